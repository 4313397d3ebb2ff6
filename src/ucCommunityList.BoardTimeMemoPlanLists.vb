' Loads the board, weekly chime timetable, memo and plan lists of this control from stored
' procedures, and handles the plan and business-log buttons and the calendar events. Each
' UpdateList_ routine runs a SELECT into the class field dt, rebuilds its ListView between
' BeginUpdate and EndUpdate, raises progress through BackgroundWorker1 with the class counters
' intWork and intWorkRate, and passes any exception to fnErrorReport. Calendar and list events
' store the chosen plan in intPlanKey and intPlanGroupKey, which the modify, delete and popup
' actions then read. Calendar entries carry either their DataRow or the string "MORE" in Tag, and
' every calendar handler tells the two apart by the Tag's type name.
Imports RiverControl
Imports RiverControl.CtLib

Partial Public Class ucCommunityList
    Inherits RenriLia.uc00UserControl

#Region "게시판"
    ''' <summary>
    ''' Fills lvBoard with the articles of category intCategoryKey whose dates fall in
    ''' dtpBoardDate's range and that match the keyword, optionally limited to the login user's own
    ''' articles by chkMyArticleTF. Notices show "공지" in place of their article number.
    ''' </summary>
    Private Sub UpdateList_BoardArticle()
        Try
            Me.Cursor = Cursors.WaitCursor
            ' The result goes into the shared dt field, so whatever another list loaded there
            ' before is replaced.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_BOARD_ARTICLE_SELECT",
                                            New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                            New SqlClient.SqlParameter("@CategoryKey", intCategoryKey),
                                            New SqlClient.SqlParameter("@MyArticleTF", chkMyArticleTF.Checked),
                                            New SqlClient.SqlParameter("@LoginUserKey", VARS_LOGIN_LOGINUSER_KEY),
                                            New SqlClient.SqlParameter("@StartDate", dtpBoardDate.fnGetStartDate()),
                                            New SqlClient.SqlParameter("@EndDate", dtpBoardDate.fnGetEndDate()),
                                            New SqlClient.SqlParameter("@SearchKeyword", txtBoardKeyword.Text))
            lvBoard.BeginUpdate()
            lvBoard.Items.Clear()
            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    ' intWork is class-level and is not reset here, so the percentage counts from
                    ' whatever it held on entry. Starting from 0 with 40 rows, the 10th row gives
                    ' 10 / 40 * 100 = 25.
                    intWork += 1 : intWorkRate = intWork / dt.Rows.Count * 100
                    ' Progress is only reported when the whole-number percentage differs from the
                    ' bar or on the last row, so a long list does not post one report per row.
                    If intWork = dt.Rows.Count Or Math.Floor(intWorkRate) <> Me.ProgressBar1.Value Then BackgroundWorker1.ReportProgress(intWorkRate)
                    With lvBoard.Items.Add("", 0)
                        ' Without this, the ForeColor values set on single subitems below would be
                        ' ignored and the item's own colour used for every cell.
                        .UseItemStyleForSubItems = False
                        .Tag = New RiverControl.RcCode("", dr)
                        If dr("NoticeTF") Then
                            .Text = "공지" : .ForeColor = Color.OrangeRed
                        Else
                            .Text = dr("ArticleKey").ToString
                        End If
                        ' Marks recent articles. At Wednesday 10:00 an article registered after
                        ' Monday 10:00 gets image 6.
                        If dr("RegDate") > Now.AddDays(-2) Then .ImageIndex = 6
                        .SubItems.Add(dr("ArticleTitle").ToString)
                        ' An "@" in green marks an article with an attached document, meaning a
                        ' non-empty DocFileName.
                        If dr("DocFileName").ToString.Length > 0 Then
                            .SubItems.Add("@").ForeColor = Color.MediumSeaGreen
                        Else
                            .SubItems.Add("")
                        End If
                        .SubItems.Add(dr("UserName").ToString)
                        ' Zero reads are shown as a silver "0" rather than a formatted number.
                        If dr("ReadCount") = 0 Then
                            .SubItems.Add("0").ForeColor = Color.Silver
                        Else
                            .SubItems.Add(fnFormatComma(dr("ReadCount")))
                        End If
                        .SubItems.Add(fnFormatDateTime(dr("RegDate"), "MM-dd HH:mm"))
                        ' With no comments, no comment-date cell is added, so that row ends one
                        ' cell early.
                        If dr("CommentCount") = 0 Then
                            .SubItems.Add("0").ForeColor = Color.Silver
                        Else
                            ' A comment newer than two days turns the count orange-red, using the
                            ' same window as the new-article icon.
                            If dr("CommentDate") > Now.AddDays(-2) Then
                                .SubItems.Add(fnFormatComma(dr("CommentCount"))).ForeColor = Color.OrangeRed
                            Else
                                .SubItems.Add(fnFormatComma(dr("CommentCount")))
                            End If
                            .SubItems.Add(fnFormatDateTime(dr("CommentDate"), "MM-dd HH:mm"))
                        End If
                    End With
                Next
            End If
        Catch ex As Exception
            ' Errors are reported and not rethrown, so the list keeps whatever rows were added
            ' before the failure.
            fnErrorReport(Me.Text, ex)
        Finally
            ' Always runs, so the list is redrawn and the cursor restored even after an error.
            lvBoard.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try
    End Sub
#End Region
#Region "시간"
    ''' <summary>
    ''' Shows the active chime timetable as seven weekday lists, with today's column highlighted and
    ''' today's chimes that are still to come marked.
    ''' </summary>
    Private Sub UpdateList_Time()
        Try
            Me.Cursor = Cursors.WaitCursor
            ' Looks up the user's active time division. That division's key, stored in
            ' intTimeDivKey, selects the timetable loaded below.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_TIME_TIMEDIV_SELECT",
                                            New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                            New SqlClient.SqlParameter("@ActiveTF", 1))
            If dt.Rows.Count > 0 Then
                ' If several active divisions come back, each row overwrites the previous one and
                ' the last row's key and name are kept.
                For Each dr As DataRow In dt.Rows
                    intTimeDivKey = dr("TimeDivKey")
                    txtTimeDivName.Text = dr("TimeDivName")
                Next
            Else
                ' intTimeDivKey is not touched here, so the timetable query below depends only on
                ' the value it already holds.
                txtTimeDivName.Text = "시간 구성을 먼저 설정하여 주세요."
            End If

            ' All seven lists are frozen and emptied before any row is placed, because one query
            ' fills all of them.
            lvSun.BeginUpdate() : lvSun.Items.Clear()
            lvMon.BeginUpdate() : lvMon.Items.Clear()
            lvTue.BeginUpdate() : lvTue.Items.Clear()
            lvWed.BeginUpdate() : lvWed.Items.Clear()
            lvThu.BeginUpdate() : lvThu.Items.Clear()
            lvFri.BeginUpdate() : lvFri.Items.Clear()
            lvSat.BeginUpdate() : lvSat.Items.Clear()
            sbInitColumnSize()
            ' Every day label is reset first, so the highlight moved by the Select below ends up
            ' on one label only.
            lblSun.BackColor = Color.WhiteSmoke
            lblMon.BackColor = Color.WhiteSmoke
            lblTue.BackColor = Color.WhiteSmoke
            lblWed.BackColor = Color.WhiteSmoke
            lblThu.BackColor = Color.WhiteSmoke
            lblFri.BackColor = Color.WhiteSmoke
            lblSat.BackColor = Color.WhiteSmoke

            Dim intImageIndex As Integer = 0
            ' colFore0 to colFore6 follow DayOfWeek numbering, Sunday = 0 to Saturday = 6. Only
            ' today's entry turns black, and the rest stay gray.
            Dim colFore0, colFore1, colFore2, colFore3, colFore4, colFore5, colFore6 As Color
            colFore0 = Color.Gray : colFore1 = Color.Gray : colFore2 = Color.Gray : colFore3 = Color.Gray : colFore4 = Color.Gray : colFore5 = Color.Gray : colFore6 = Color.Gray
            Dim colItemBack As Color = Color.White
            Select Case Now.DayOfWeek
                Case DayOfWeek.Sunday : lblSun.BackColor = Color.PaleGreen : colFore0 = Color.Black
                Case DayOfWeek.Monday : lblMon.BackColor = Color.PaleGreen : colFore1 = Color.Black
                Case DayOfWeek.Tuesday : lblTue.BackColor = Color.PaleGreen : colFore2 = Color.Black
                Case DayOfWeek.Wednesday : lblWed.BackColor = Color.PaleGreen : colFore3 = Color.Black
                Case DayOfWeek.Thursday : lblThu.BackColor = Color.PaleGreen : colFore4 = Color.Black
                Case DayOfWeek.Friday : lblFri.BackColor = Color.PaleGreen : colFore5 = Color.Black
                Case DayOfWeek.Saturday : lblSat.BackColor = Color.PaleGreen : colFore6 = Color.Black
            End Select

            ' The timetable is read only when a positive division key is set; otherwise the seven
            ' lists stay empty.
            If intTimeDivKey > 0 Then
                dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_TIME_TIMETABLE_SELECT",
                                                New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                                New SqlClient.SqlParameter("@TimeDivKey", intTimeDivKey))
                If dt.Rows.Count > 0 Then
                    For Each dr As DataRow In dt.Rows
                        intWork += 1 : intWorkRate = intWork / dt.Rows.Count * 100
                        If intWork = dt.Rows.Count Or Math.Floor(intWorkRate) <> Me.ProgressBar1.Value Then BackgroundWorker1.ReportProgress(intWorkRate)
                        ' The colour and icon are reset on each row, so a highlight never carries
                        ' over to the next chime.
                        colItemBack = Color.White : intImageIndex = 0
                        ' WeekDate holds a DayOfWeek number, so it is compared directly with
                        ' today's day.
                        If Now.DayOfWeek = CInt(dr("WeekDate")) Then
                            ' Times are compared as HHmm integers. At 14:05 (1405) a 15:30 chime
                            ' (1530) is still ahead and gets a light-yellow background. A 14:05
                            ' chime is equal and counts as passed.
                            If CInt(Date.Now.ToString("HHmm")) < CInt(CDate(dr("ChimeTime")).ToString("HHmm")) Then
                                colItemBack = Color.LightYellow
                                ' Icon 1 marks an upcoming chime whose bell sound file exists on
                                ' disk, and icon 2 one whose file is missing.
                                If IO.File.Exists(dr("BellFilePath").ToString) Then
                                    intImageIndex = 1
                                Else
                                    intImageIndex = 2
                                End If
                            End If
                        End If
                        ' The item text is "HH:mm name", for example "09:00 조회".
                        Dim lvItem As New ListViewItem(CDate(dr("ChimeTime")).ToString("HH:mm") & " " & dr("TimeTableName").ToString, intImageIndex)
                        With lvItem
                            .Tag = New RiverControl.RcCode("", dr)
                            .BackColor = colItemBack
                            ' A WeekDate outside 0 to 6 matches no case, and that chime is not
                            ' added to any list.
                            Select Case CInt(dr("WeekDate"))
                                ' Items.Add returns the same item, so the day's text colour is set
                                ' on the item just placed.
                                Case DayOfWeek.Sunday : lvSun.Items.Add(lvItem).ForeColor = colFore0
                                Case DayOfWeek.Monday : lvMon.Items.Add(lvItem).ForeColor = colFore1
                                Case DayOfWeek.Tuesday : lvTue.Items.Add(lvItem).ForeColor = colFore2
                                Case DayOfWeek.Wednesday : lvWed.Items.Add(lvItem).ForeColor = colFore3
                                Case DayOfWeek.Thursday : lvThu.Items.Add(lvItem).ForeColor = colFore4
                                Case DayOfWeek.Friday : lvFri.Items.Add(lvItem).ForeColor = colFore5
                                Case DayOfWeek.Saturday : lvSat.Items.Add(lvItem).ForeColor = colFore6
                            End Select
                        End With
                    Next
                End If
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            ' Each of the seven lists gets EndUpdate here, matching the seven BeginUpdate calls
            ' above.
            lvSun.EndUpdate() : lvMon.EndUpdate() : lvTue.EndUpdate() : lvWed.EndUpdate()
            lvThu.EndUpdate() : lvFri.EndUpdate() : lvSat.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try
    End Sub
#End Region
#Region "메모"
    ''' <summary>
    ''' Fills lvMemo with the memos of the group chosen in cboMemoGroup that match the keyword.
    ''' </summary>
    Private Sub UpdateList_Memo()
        Try
            Me.Cursor = Cursors.WaitCursor
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_MEMO_SELECT",
                                            New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                            New SqlClient.SqlParameter("@LoginKey", VARS_LOGIN_LOGINUSER_KEY),
                                            New SqlClient.SqlParameter("@MemoGroupKey", RiverControl.RcCode.fnGetComboValue(cboMemoGroup)),
                                            New SqlClient.SqlParameter("@SearchKeyword", txtMemoKeyword.Text))
            lvMemo.BeginUpdate()
            lvMemo.Items.Clear()
            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    intWork += 1 : intWorkRate = intWork / dt.Rows.Count * 100
                    If intWork = dt.Rows.Count Or Math.Floor(intWorkRate) <> Me.ProgressBar1.Value Then BackgroundWorker1.ReportProgress(intWorkRate)
                    With lvMemo.Items.Add("", 0)
                        .UseItemStyleForSubItems = False
                        .Tag = New RiverControl.RcCode("", dr)
                        ' The first column shows the registration date in fnFormatDate form.
                        .Text = fnFormatDate(dr("RegDate"))
                        .SubItems.Add(dr("MemoGroupName").ToString)
                        .SubItems.Add(dr("MemoContents").ToString)
                        .SubItems.Add(dr("LoginName").ToString)
                        ' An unmodified memo shows "없음" in gray and an empty date cell, so the
                        ' Important column stays in the same position as on modified rows.
                        If CInt(dr("ModifyCount")) = 0 Then
                            .SubItems.Add("없음").ForeColor = Color.Gray
                            .SubItems.Add("")
                        Else
                            ' A modified memo shows its count with "회", for example "3회", followed
                            ' by its last modify date.
                            .SubItems.Add(dr("ModifyCount").ToString & "회")
                            .SubItems.Add(fnFormatDate(dr("ModifyDate")))
                        End If
                        ' Important memos get an orange-red "중요" in the last column.
                        If dr("ImportantTF") Then
                            .SubItems.Add("중요").ForeColor = Color.OrangeRed
                        Else
                            .SubItems.Add("")
                        End If
                    End With
                Next
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            lvMemo.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try
    End Sub

#End Region
#Region "일정"
    ''' <summary>
    ''' Fills the plan calendar and the plan list with the plans in the range of dtpPlanDate, as
    ''' the home calendar and the day detail do. With "내 일정만 표시" checked only the login
    ''' user's own plans are kept. The calendar shows at most CONFIG_CALENDAR_ITEM_COUNT plans a day
    ''' and then one "더보기" entry, whose Tag is "MORE".
    ''' </summary>
    Private Sub UpdateList_Plan()
        ' sc collects the calendar entries and replaces the calendar's whole appointment list once
        ' the loop ends.
        Dim sc As RiverSchedule.Data.AppointmentList
        Try
            Me.Cursor = Cursors.WaitCursor
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_PLAN_SELECT",
                                            New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                            New SqlClient.SqlParameter("@LoginKey", VARS_LOGIN_LOGINUSER_KEY),
                                            New SqlClient.SqlParameter("@StartDate", dtpPlanDate.fnGetStartDate()),
                                            New SqlClient.SqlParameter("@EndDate", dtpPlanDate.fnGetEndDate()),
                                            New SqlClient.SqlParameter("@MemberTF", chkMemberTF.Checked),
                                            New SqlClient.SqlParameter("@CompleteTF", chkCompleteTF.Checked),
                                            New SqlClient.SqlParameter("@Keyword", txtPlanKeyword.Text))
            lvPlan.BeginUpdate()
            lvPlan.Items.Clear()
            ' The calendar moves to the start of the selected range before the new entries are
            ' assigned.
            UcCalendar1.setDate = CDate(dtpPlanDate.fnGetStartDate())
            sc = New RiverSchedule.Data.AppointmentList

            Dim intLastDay As Integer = 0
            Dim intPlanDayCount As Integer = 0
            Dim strSubject As String
            Dim colText As Color
            Dim colBack As Color = Color.White
            ' colBack and colBackLight live outside the loop. A PlanBackColor outside 0 to 4
            ' matches no case below, so that row reuses the previous row's colours, or white for
            ' the first row.
            Dim colBackLight As Color = Color.White
            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    ' Rows skipped by the share filter below still count toward progress.
                    intWork += 1 : intWorkRate = intWork / dt.Rows.Count * 100
                    If intWork = dt.Rows.Count Or Math.Floor(intWorkRate) <> Me.ProgressBar1.Value Then BackgroundWorker1.ReportProgress(intWorkRate)
                    ' The filter runs before either list is filled, so skipped plans appear
                    ' neither in lvPlan nor in the calendar.
                    If chkShareTF.Checked And VARS_LOGIN_LOGINUSER_KEY <> CInt(dr("LoginKey")) Then Continue For

                    ' Completion is checked first, so a completed important plan shows gainsboro
                    ' and not orange-red.
                    If dr("CompleteTF") Then
                        colText = Color.Gainsboro
                    ElseIf dr("ImportantTF") Then
                        colText = Color.OrangeRed
                    Else
                        colText = Color.Black
                    End If
                    ' Each palette code gives a darker block colour for the calendar and a lighter
                    ' one, which is also used behind the list's title cell.
                    Select Case CInt(dr("PlanBackColor"))
                        Case 0
                            colBack = Color.Gainsboro : colBackLight = Color.White
                        Case 1
                            colBack = Color.FromArgb(194, 188, 119) : colBackLight = Color.FromArgb(254, 250, 203)
                        Case 2
                            colBack = Color.FromArgb(156, 210, 156) : colBackLight = Color.FromArgb(230, 255, 230)
                        Case 3
                            colBack = Color.FromArgb(210, 156, 188) : colBackLight = Color.FromArgb(255, 230, 245)
                        Case 4
                            colBack = Color.FromArgb(156, 210, 210) : colBackLight = Color.FromArgb(230, 255, 255)
                    End Select

                    With lvPlan.Items.Add("", 0)
                        .UseItemStyleForSubItems = False
                        .Tag = New RiverControl.RcCode("", dr)
                        .Text = fnFormatDate(dr("PlanDate"))
                        ' The weekday column uses the "ddd" abbreviation of the current culture.
                        .SubItems.Add(CDate(dr("PlanDate")).ToString("ddd"))
                        If dr("DayAllTF") Then
                            .SubItems.Add("종일")
                        Else
                            .SubItems.Add(fnFormatDateTime(dr("PlanDate"), "HH:mm"))
                        End If
                        .SubItems.Add(dr("PlanTitle").ToString).BackColor = colBackLight
                        .SubItems.Add(dr("PlanPlace").ToString)
                        .SubItems.Add(dr("PlanMember").ToString)
                        .SubItems.Add(dr("PlanMemo").ToString)
                        If dr("ImportantTF") Then
                            .SubItems.Add("○").ForeColor = Color.MediumSeaGreen
                        Else
                            .SubItems.Add("")
                        End If
                        ' The completion column shows a green ○ when done and an orange-red ×
                        ' otherwise.
                        If dr("CompleteTF") Then
                            .SubItems.Add("○").ForeColor = Color.MediumSeaGreen
                        Else
                            .SubItems.Add("×").ForeColor = Color.OrangeRed
                        End If
                        .SubItems.Add(dr("LoginName").ToString)
                    End With

                    ' The DataRow goes into Tag so the calendar event handlers can read PlanKey
                    ' and PlanGroupKey back from it.
                    Dim a As New RiverSchedule.Data.Appointment()
                    a.Tag = dr
                    a.DateStart = dr("PlanDate")
                    ' Each entry is drawn as a one-hour block from PlanDate, whatever the plan's
                    ' real length.
                    a.DateEnd = CDate(dr("PlanDate")).AddHours(1)
                    strSubject = ""
                    ' A plan with members gets a bracketed prefix. Members "영업팀" at 09:30 with
                    ' title "회의" give "[영업팀] 09:30 회의", or "[영업팀] 회의" when the plan is all-day.
                    If dr("PlanMember").ToString.Length > 0 Then strSubject = String.Format("[{0}] ", dr("PlanMember"))
                    If dr("DayAllTF") Then
                        strSubject &= dr("PlanTitle").ToString
                    Else
                        strSubject &= CDate(dr("PlanDate")).ToString("HH:mm") & " " & dr("PlanTitle").ToString
                    End If
                    a.Subject = strSubject
                    a.Contents = dr("PlanMemo").ToString
                    a.ColorTextBrush = New SolidBrush(colText)
                    a.ColorBlockBrush = New SolidBrush(colBack)
                    a.ColorBlockBrushLight = New SolidBrush(colBackLight)

                    ' Rows of one day arrive together, so only the previous row's day is compared.
                    If intLastDay = CDate(dr("PlanDate")).Day Then
                        ' intPlanDayCount is 0 for a day's first row and 1 for its second.
                        intPlanDayCount += 1
                    Else
                        intLastDay = CDate(dr("PlanDate")).Day
                        intPlanDayCount = 0
                    End If
                    ' With CONFIG_CALENDAR_ITEM_COUNT = 3, counts 0 to 2 are added as plans, count
                    ' 3 becomes the "더보기" entry, and later rows of that day go to lvPlan only.
                    If intPlanDayCount < My.Settings.CONFIG_CALENDAR_ITEM_COUNT Then
                        sc.Add(a)
                    ElseIf intPlanDayCount = My.Settings.CONFIG_CALENDAR_ITEM_COUNT Then
                        ' The overflow entry keeps this row's DateStart, so clicking it opens the
                        ' day detail for that date. Its string Tag replaces the DataRow, so the
                        ' edit and move handlers ignore it.
                        a.IconImage = My.Resources.arrow_plus
                        a.Subject = "더보기"
                        a.Tag = "MORE"
                        a.Contents = ""
                        a.ColorTextBrush = New SolidBrush(Color.Black)
                        a.ColorBlockBrush = New SolidBrush(Color.WhiteSmoke)
                        a.ColorBlockBrushLight = New SolidBrush(Color.WhiteSmoke)
                        sc.Add(a)
                    End If
                Next
            End If
            ' Entries are sorted before being handed to the calendar, because they were added in
            ' row order.
            sc.SortAppointments()
            UcCalendar1.getCalendar.Appointments = sc
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            lvPlan.EndUpdate()
            ' The calendar is repainted even when loading failed, so it never shows a
            ' half-assigned state.
            UcCalendar1.getCalendar.Invalidate()
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Shows the notice written in frmNoticeModify in the plan tab's notice panel, in its saved
    ''' font size, until the end of its LimitDate. Without a current notice the panel is blank.
    ''' </summary>
    Private Sub update_notice()
        Try
            ' Several notices may come back. Each row still in date overwrites the text, so the
            ' last such row is the one shown.
            Dim dtNotice As DataTable = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_NOTICE_SELECT",
                                                                   New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY))
            ' Clearing first leaves the panel blank when every notice has expired.
            txtNoticeText.Text = ""
            For Each dr As DataRow In dtNotice.Rows
                ' Only dates are compared, so a notice whose LimitDate is today still shows all of
                ' today.
                If CDate(dr("LimitDate")).Date >= Now.Date Then
                    ' CR characters are removed and each LF becomes CRLF, so both "a\r\nb" and
                    ' "a\nb" show as two lines in the text box, while "a\rb" becomes "ab".
                    txtNoticeText.Text = dr("NoticeText").ToString.Replace(vbCr, "").Replace(vbLf, vbCrLf)
                    ' A size of zero or less leaves the current font in place, which may still be
                    ' the size of a notice shown earlier.
                    If CSng(dr("FontSize")) > 0 Then txtNoticeText.Font = New Font(txtNoticeText.Font.FontFamily, CSng(dr("FontSize")), txtNoticeText.Font.Style)
                End If
            Next
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    ''' <summary>
    ''' A click on the "더보기" entry opens the day detail with the current filters. A click on a real
    ''' plan only records its keys for the modify, delete and popup buttons.
    ''' </summary>
    Private Sub UcCalendar1_PlanSelected(ByVal sender As Object, ByVal e As RiverSchedule.Events.AppointmentEditEventArgs) Handles UcCalendar1.PlanSelected
        If e.Appointment.Tag.GetType.ToString.Equals("System.String") Then
            If e.Appointment.Tag.ToString.Equals("MORE") Then
                Try
                    With New frmPlanDayDetail
                        ' The day detail gets the clicked entry's date along with the share,
                        ' member, complete and keyword settings of this tab, so it can show the
                        ' same filtered plans.
                        .dtpPlanDate = e.Appointment.DateStart
                        .blnShareTF = chkShareTF.Checked
                        .blnMemberTF = chkMemberTF.Checked
                        .blnCompleteTF = chkCompleteTF.Checked
                        .strSearchKeyword = txtPlanKeyword.Text
                        .ShowDialog()
                    End With
                Catch ex As Exception
                    fnErrorReport(Me.Text, ex)
                End Try
            End If
        Else
            ' Both keys are read from the DataRow stored in Tag while UpdateList_Plan built the
            ' calendar.
            intPlanKey = CType(e.Appointment.Tag, DataRow)("PlanKey")
            intPlanGroupKey = CType(e.Appointment.Tag, DataRow)("PlanGroupKey")
        End If
    End Sub

    Private Sub UcCalendar1_PlanAdd(ByVal sender As Object, ByVal e As RiverSchedule.Events.AppointmentCreateEventArgs) Handles UcCalendar1.PlanAdd
        ' Nothing happens when the calendar reports no date. The date is passed on as text and
        ' turned back into a date by sbPlanAdd.
        If e.Date.HasValue Then sbPlanAdd(e.Date.Value.ToString("yyyy-MM-dd HH:mm:ss"))
    End Sub
    Private Sub UcCalendar1_PlanEdit(ByVal sender As Object, ByVal e As RiverSchedule.Events.AppointmentEditEventArgs) Handles UcCalendar1.PlanEdit
        ' String tags mark the "더보기" entry, which has no plan behind it.
        If Not e.Appointment.Tag.GetType.ToString.Equals("System.String") Then
            intPlanKey = CType(e.Appointment.Tag, DataRow)("PlanKey")
            intPlanGroupKey = CType(e.Appointment.Tag, DataRow)("PlanGroupKey")
            ' The keys are set before sbPlanModify runs, because it reads them instead of taking
            ' arguments.
            sbPlanModify()
        End If
    End Sub

    Private Sub UcCalendar1_PlanMove(ByVal sender As Object, ByVal e As RiverSchedule.Events.AppointmentMoveEventArgs) Handles UcCalendar1.PlanMove
        If Not e.Appointment.Tag.GetType.ToString.Equals("System.String") Then
            intPlanKey = CType(e.Appointment.Tag, DataRow)("PlanKey")
            intPlanGroupKey = CType(e.Appointment.Tag, DataRow)("PlanGroupKey")
            ' The new position is not saved here. It goes to the edit form as its seed date, and
            ' the data is reloaded only if that form returns OK.
            Dim strSeedDate As String = e.NewDate.ToString("yyyy-MM-dd HH:mm:ss")
            sbPlanModify(strSeedDate)
        End If
    End Sub

    Private Sub btnPlanRefresh_Click(sender As Object, e As EventArgs) Handles btnPlanRefresh.Click
        ' Each refresh, date, keyword, search and checkbox handler below reloads through
        ' update_list on every change.
        Me.update_list()
    End Sub

    Private Sub dtpPlanDate_DateValueChanged(sender As Object, e As EventArgs) Handles dtpPlanDate.DateValueChanged
        Me.update_list()
    End Sub

    Private Sub txtPlanKeyword_KeyEnter(sender As Object, e As EventArgs) Handles txtPlanKeyword.KeyEnter
        Me.update_list()
    End Sub

    Private Sub btnPlanSearch_Click(sender As Object, e As EventArgs) Handles btnPlanSearch.Click
        Me.update_list()
    End Sub

    Private Sub chkShareTF_CheckedChanged() Handles chkShareTF.CheckedChanged
        Me.update_list()
    End Sub

    Private Sub chkMemberTF_CheckedChanged() Handles chkMemberTF.CheckedChanged
        Me.update_list()
    End Sub
    Private Sub chkCompleteTF_CheckedChanged() Handles chkCompleteTF.CheckedChanged
        Me.update_list()
    End Sub

    Private Sub btnPlanAdd_Click(sender As Object, e As EventArgs) Handles btnPlanAdd.Click
        sbPlanAdd()
    End Sub
    ''' <summary>
    ''' An empty seed means the calendar's selected date is used. Calendar callers pass the clicked
    ''' date as "yyyy-MM-dd HH:mm:ss".
    ''' </summary>
    Private Sub sbPlanAdd(Optional strSeedDate As String = "")
        Try
            If strSeedDate.Length = 0 Then strSeedDate = UcCalendar1.getCalendar.DateSelected.ToString("yyyy-MM-dd HH:mm:ss")

            With New frmPlanAdd(CDate(strSeedDate))
                If .ShowDialog() = DialogResult.OK Then
                    ' On OK the lists are reloaded and sbCheckNewPlan runs; a cancelled dialog
                    ' changes nothing.
                    Me.update_list()
                    sbCheckNewPlan()
                End If
            End With
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub btnPlanModify_Click(sender As Object, e As EventArgs) Handles btnPlanModify.Click
        sbPlanModify()
    End Sub

    Private Sub lvPlan_DoubleClick(sender As Object, e As EventArgs) Handles lvPlan.DoubleClick
        sbPlanModify()
    End Sub
    Private Sub sbPlanModify(Optional strSeedDate As String = "")
        ' intPlanKey is 0 until a plan has been picked, and again after a delete.
        If intPlanKey = 0 Then
            ShowMsg("수정할 일정을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation) : Exit Sub
        End If

        Try
            ' The form gets the stored plan key and the optional seed date from a drag in the
            ' calendar, which is empty for button and double-click edits.
            With New frmPlanAdd(intPlanKey, strSeedDate)
                If .ShowDialog() = DialogResult.OK Then
                    Me.update_list()
                    sbCheckNewPlan()
                End If
            End With
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub btnPlanRemove_Click(sender As Object, e As EventArgs) Handles btnPlanRemove.Click
        If intPlanKey = 0 Then
            ShowMsg("삭제할 일정을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation) : Exit Sub
        End If

        ' Answering No stops the delete before anything reaches the database.
        If ShowMsg("선택한 일정을 삭제하시겠습니까?" & vbCrLf & "(마지막 확인 질문입니다.)", MsgBoxStyle.YesNo Or MsgBoxStyle.Question) = Windows.Forms.DialogResult.No Then Exit Sub

        Try
            Dim intSelectType As Integer = 0
            ' Only a plan that belongs to a group asks which plans to remove. Cancelling that
            ' dialog stops the delete, and a plan without a group is sent with type 0.
            If intPlanKey > 0 And intPlanGroupKey > 0 Then
                Dim frm = New frmPlanLoopModifyOption()
                If frm.ShowDialog = DialogResult.OK Then
                    intSelectType = frm.intSelectType
                Else
                    Exit Sub
                End If
            End If

            ' The procedure's return value is not used.
            DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_PLAN_DELETE",
                                       New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                       New SqlClient.SqlParameter("@PlanGroupKey", intPlanGroupKey),
                                       New SqlClient.SqlParameter("@PlanKey", intPlanKey),
                                       New SqlClient.SqlParameter("@GroupModifyType", intSelectType))
            fnAddWorking(WORK_DELETE, "일정 삭제", 0, 0, 0, 0, False)
            ' Both keys are cleared, so a later modify, delete or popup asks for a new selection
            ' instead of acting on the removed plan.
            intPlanKey = 0 : intPlanGroupKey = 0
            Me.update_list()
            sbCheckNewPlan()
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub btnNoticeModify_Click(sender As Object, e As EventArgs) Handles btnNoticeModify.Click
        Try
            With New frmNoticeModify
                If .ShowDialog() = DialogResult.OK Then
                    ' The notice panel is reloaded only when the dialog returns OK.
                    update_notice()
                End If
            End With
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub btnPlanPopup_Click(sender As Object, e As EventArgs) Handles btnPlanPopup.Click
        If intPlanKey = 0 Then
            ShowMsg("일정을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation) : Exit Sub
        End If

        Try
            Dim intOpenCnt As Integer = 0
            ' Counts the alert windows of the five listed kinds owned by the parent form. The
            ' names must match each form's Name exactly.
            For Each frm As Form In Me.ParentForm.OwnedForms
                If frm.Name.Equals("frmMemberAlertNew") Or frm.Name.Equals("frmMemberAlertSms") Or frm.Name.Equals("frmMemberReserveAlert") Or
                    frm.Name.Equals("frmPlanAlert") Or frm.Name.Equals("frmMemberCounselAlert") Then
                    intOpenCnt += 1
                End If
            Next
            With New frmPlanAlert(intPlanKey)
                .TopMost = False
                ' Alerts stack upward from the bottom-right corner, 385 pixels per open alert. On
                ' a 1920×1040 working area with one alert open, the new one goes to (1315, 270).
                .Location = New Point(Screen.PrimaryScreen.WorkingArea.Width - 600 - 5, Screen.PrimaryScreen.WorkingArea.Height - 380 - 5 - (intOpenCnt * 385))
                ' Setting Owner puts this alert in OwnedForms, so it is included when the next
                ' popup counts open alerts.
                .Owner = Me.ParentForm
                .Show()
                .BringToFront()
            End With
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub btnBizTemplate_Click(sender As Object, e As EventArgs) Handles btnBizTemplate.Click
        Try
            Dim frm As New frmConfigBizTemplate
            frm.ShowDialog()
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub btnPlanExcel_Click(sender As Object, e As EventArgs) Handles btnPlanExcel.Click
        ' Exports the rows lvPlan shows now, after filtering, using the configured code page, and
        ' then logs the export as a run entry.
        RiverControl.RcExcel.fnExcelOutput(lvPlan, "회사일정", My.Settings.CONFIG_EXCEL_CODEPAGE)
        fnAddWorking(WORK_RUN, "회사일정 엑셀 변환", 0, 0, 0, 0, False)
    End Sub

    Private Sub btnPlanPrint_Click(sender As Object, e As EventArgs) Handles btnPlanPrint.Click
        ' Prints the calendar as it is drawn, including "더보기" entries in place of plans hidden by
        ' the per-day limit.
        UcCalendar1.getCalendar.Print()
    End Sub
#End Region
#Region "업무일지"
    ''' <summary>
    ''' These four handlers reload the business-log view through update_list whenever its date
    ''' range, keyword or buttons are used.
    ''' </summary>
    Private Sub btnBizLogRefresh_Click(sender As Object, e As EventArgs) Handles btnBizLogRefresh.Click
        Me.update_list()
    End Sub

    Private Sub dtpBizLogDate_DateValueChanged(sender As Object, e As EventArgs) Handles dtpBizLogDate.DateValueChanged
        Me.update_list()
    End Sub

    Private Sub txtBizLogKeyword_KeyEnter(sender As Object, e As EventArgs) Handles txtBizLogKeyword.KeyEnter
        Me.update_list()
    End Sub

    Private Sub btnBizLogSearch_Click(sender As Object, e As EventArgs) Handles btnBizLogSearch.Click
        Me.update_list()
    End Sub

    Private Sub btnBizLogAdd_Click(sender As Object, e As EventArgs) Handles btnBizLogAdd.Click
        Try
            With New frmBizLogAdd
                If .ShowDialog() = DialogResult.OK Then
                    ' The list is reloaded only when the add form returns OK.
                    Me.update_list()
                End If
            End With
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub btnBizLogModify_Click(sender As Object, e As EventArgs) Handles btnBizLogModify.Click
        sbBizLogModify()
    End Sub

    Private Sub lvBizLog_DoubleClick(sender As Object, e As EventArgs) Handles lvBizLog.DoubleClick
        sbBizLogModify()
    End Sub

    Private Sub sbBizLogModify()
        ' intBizLogKey must hold a selected log's key. At 0 the user is warned and no form opens.
        If intBizLogKey = 0 Then
            ShowMsg("수정할 업무일지를 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation) : Exit Sub
        End If

        Try
            ' The key goes to the same form used for adding, which is opened here to edit the
            ' existing log.
            With New frmBizLogAdd(intBizLogKey)
                If .ShowDialog() = DialogResult.OK Then
                    Me.update_list()
                End If
            End With
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub
#End Region
End Class
