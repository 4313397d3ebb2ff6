' Loads one month of counsel, attendance or company-plan records into a caller-supplied schedule
' appointment list, and refreshes three home-screen list views (new members, upcoming
' reservations, recent notices) from stored procedures. The calendar loaders keep their query
' result in a local table and advance the shared intWork counter to feed
' BackgroundWorker1.ReportProgress. They also rewrite lblCalendar and txtCalendarStatus with the
' month title and row count. The list loaders instead assign the control's dt field and rebuild
' their list view between BeginUpdate and EndUpdate. Every method catches its own exceptions and
' passes them to fnErrorReport, so a failure keeps whatever was already added.
Imports System.Data.SqlClient
Imports RiverControl
Imports RiverControl.RcUserLib

Partial Public Class ucHome
    Inherits uc00UserControl

#Region "캘린더"

    ''' <summary>
    ''' Turns each counsel row of the month shown by dtpCalendar into one appointment starting and
    ''' ending at RegDate, coloured by CounselStatus, and appends it to appts.
    ''' </summary>
    Private Sub update_calendar_counsel(appts As RiverSchedule.Data.AppointmentList)
        Dim dt As DataTable ' the worker's own: the lists read the control's dt on the screen's thread meanwhile
        Try

            lblCalendar.Text = String.Format(" {0} 상담 현황", dtpCalendar.ToString("yyyy년 MM월"))
            ' The date range covers the whole displayed month: StartDate is the 1st, and EndDate
            ' is the 1st of the next month minus one day at 23:59:59, so a 30-day month ends on
            ' day 30 at 23:59:59.
            dt = fnGetExecProcSelect(SV_MAIN,
                                     "CS_MEMBER_COUNSEL_SELECT",
                                     New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                     New SqlParameter("@AllMemberTF", VARS_ALL_MEMBER_TF),
                                     New SqlParameter("@AllGroupTF", VARS_ALL_GROUP_TF),
                                     New SqlParameter("@LoginUserKey", VARS_LOGIN_LOGINUSER_KEY),
                                     New SqlParameter("@StartDate", dtpCalendar.ToString("yyyy-MM-01")),
                                     New SqlParameter("@EndDate", CDate(dtpCalendar.AddMonths(1).ToString("yyyy-MM-01")).AddDays(-1).ToString("yyyy-MM-dd 23:59:59")))
            '상담이력
            Dim dblColor As Color = Color.Gainsboro

            If dt.Rows.Count > 0 Then
                For Each drRow As DataRow In dt.Rows
                    ' intWork is a field shared with the other loaders and is not reset here.
                    ' Progress is reported on the last row, or when the whole-number percentage
                    ' differs from the bar's current value. With 4 rows the rates are 25, 50, 75
                    ' and 100, so each row reports; with 1000 rows most rows share a floor value
                    ' and are skipped.
                    intWork += 1
                    intWorkRate = intWork / dt.Rows.Count * 100
                    If intWork = dt.Rows.Count Or Math.Floor(intWorkRate) <> ProgressBar1.Value Then
                        BackgroundWorker1.ReportProgress(intWorkRate)
                    End If


                    ' Tag carries the source row so a handler reading the appointment can get back
                    ' to every column, not only the text built here.
                    Dim Appointment As New RiverSchedule.Data.Appointment()
                    Appointment.Tag = drRow
                    Appointment.DateStart = drRow("RegDate")
                    Appointment.DateEnd = drRow("RegDate")
                    If drRow("MemberName").ToString.Length > 0 Then
                        String.Format("[{0}] {1}", drRow("CounselStatus"), fnGetName(drRow("MemberKey"), drRow("MemberName")))
                    Else
                        String.Format("[{0}] (모름)", drRow("CounselStatus"))
                    End If
                    ' The subject shown in the calendar cell is the time plus the name from
                    ' fnGetName; the full details go into Contents below.
                    Appointment.Subject = CDate(drRow("RegDate")).ToString("HH:mm") & " " & fnGetName(drRow("MemberKey"), drRow("MemberName"))

                    Appointment.Contents = String.Concat(CUSTOM_NAME_MEMBERNAME, ": ", drRow("MemberName").ToString, vbCrLf,
                                                         CUSTOM_NAME_NICKNAME, ": ", drRow("NickName").ToString, vbCrLf,
                                                         CUSTOM_NAME_MOBILE1, ": ", fnFormatPhoneNumber(drRow("Mobile1").ToString, VARS_MOBILE_MASK_INFO_TF), vbCrLf &
                                                         "──────────────────────" & vbCrLf &
                                                         "상태: ", drRow("CounselStatus").ToString, vbCrLf &
                                                         "구분: ", drRow("CounselDivName").ToString, vbCrLf &
                                                         "방법: ", drRow("CounselMethod").ToString, vbCrLf &
                                                         "일시: ", CDate(drRow("RegDate")).ToString("yyyy-MM-dd HH:mm"), vbCrLf,
                                                         CUSTOM_NAME_USERNAME, ": ", drRow("CounselUserName").ToString, vbCrLf &
                                                         "상담내용: ", drRow("CounselContents").ToString)

                    ' Any status not listed, including completed and cancelled, falls back to
                    ' gray.
                    Select Case drRow("CounselStatus").ToString
                        Case "요청"
                            dblColor = Color.DodgerBlue
                        Case "접수", "접수완료"
                            dblColor = Color.OrangeRed
                        Case "처리중"
                            dblColor = Color.MediumSeaGreen
                        Case "처리완료"
                            dblColor = Color.Gray
                        Case "취소"
                            dblColor = Color.Gray
                        Case Else
                            dblColor = Color.Gray
                    End Select
                    Appointment.ColorBlockBrush = New SolidBrush(dblColor)
                    ' Alpha 32 out of 255 gives the light block brush about one eighth of the
                    ' status colour's opacity, over the same RGB.
                    Appointment.ColorBlockBrushLight = New SolidBrush(Color.FromArgb(32, dblColor.R, dblColor.G, dblColor.B))

                    appts.Add(Appointment)
                Next
            End If
            ' The count is the number of rows returned, which equals the number of appointments
            ' added when no row failed.
            txtCalendarStatus.Text = "상담 " & fnFormatComma(dt.Rows.Count) & "건"
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub


    ''' <summary>
    ''' Adds two appointments per attendance row, one for the entry count (OrangeRed) and one for
    ''' the exit count (DodgerBlue), both placed on day AttendDay of the displayed month.
    ''' </summary>
    Private Sub update_calendar_attend(appts As RiverSchedule.Data.AppointmentList)
        Dim dt As DataTable ' the worker's own: the lists read the control's dt on the screen's thread meanwhile
        Try
            lblCalendar.Text = String.Format(" {0} 출입 현황", dtpCalendar.ToString("yyyy년 MM월"))
            ' The procedure is queried by year and month numbers, not by a date range, so
            ' AttendDay holds only the day of the month.
            dt = fnGetExecProcSelect(SV_MAIN,
                                     "CS_MEMBER_ATTEND_SELECT_PAYCAL",
                                     New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                     New SqlParameter("@RegYear", dtpCalendar.Year),
                                     New SqlParameter("@RegMonth", dtpCalendar.Month))
            '출입
            If dt.Rows.Count > 0 Then
                For Each drRow As DataRow In dt.Rows
                    intWork += 1
                    intWorkRate = intWork / dt.Rows.Count * 100
                    If intWork = dt.Rows.Count Or Math.Floor(intWorkRate) <> ProgressBar1.Value Then
                        BackgroundWorker1.ReportProgress(intWorkRate)
                    End If

                    Dim Appointment As New RiverSchedule.Data.Appointment()
                    Appointment.Tag = drRow
                    ' New Date throws if AttendDay is not a valid day of this month; the Catch
                    ' then reports it, and appointments added for earlier rows stay in appts.
                    Appointment.DateStart = New Date(dtpCalendar.Year, dtpCalendar.Month, drRow("AttendDay"))
                    Appointment.DateEnd = New Date(dtpCalendar.Year, dtpCalendar.Month, drRow("AttendDay"))
                    Appointment.Subject = VARS_ATTEND_IN_NAME & " " & drRow("AttendInCount") & "건"
                    Appointment.ColorTextBrush = New SolidBrush(Color.OrangeRed)
                    Appointment.ColorBlockBrush = New SolidBrush(Color.OrangeRed)
                    Appointment.ColorBlockBrushLight = New SolidBrush(Color.White)
                    appts.Add(Appointment)
                    ' A fresh object is needed for the exit entry; reusing the first would change
                    ' the appointment already added to appts.
                    Appointment = New RiverSchedule.Data.Appointment()
                    Appointment.Tag = drRow
                    Appointment.DateStart = New Date(dtpCalendar.Year, dtpCalendar.Month, drRow("AttendDay"))
                    Appointment.DateEnd = New Date(dtpCalendar.Year, dtpCalendar.Month, drRow("AttendDay"))
                    Appointment.Subject = VARS_ATTEND_OUT_NAME & " " & drRow("AttendOutCount") & "건"
                    Appointment.ColorTextBrush = New SolidBrush(Color.DodgerBlue)
                    Appointment.ColorBlockBrush = New SolidBrush(Color.DodgerBlue)
                    Appointment.ColorBlockBrushLight = New SolidBrush(Color.White)
                    appts.Add(Appointment)
                Next
            End If
            ' This counts rows (days), not appointments, so it is half the number of entries
            ' added.
            txtCalendarStatus.Text = "출입 " & fnFormatComma(dt.Rows.Count) & "건"
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Adds the month's company plans to appts, colours each one by completion, importance and
    ''' PlanBackColor, and caps how many plans are shown per day, replacing the overflow with a
    ''' single "더보기" entry.
    ''' </summary>
    Private Sub update_calendar_plan(appts As RiverSchedule.Data.AppointmentList)
        Dim dt As DataTable ' the worker's own: the lists read the control's dt on the screen's thread meanwhile
        Try
            lblCalendar.Text = String.Format(" {0} 회사 일정", dtpCalendar.ToString("yyyy년 MM월"))
            dt = fnGetExecProcSelect(SV_MAIN,
                                     "CS_USER_PLAN_SELECT",
                                     New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                     New SqlParameter("@LoginKey", VARS_LOGIN_LOGINUSER_KEY),
                                     New SqlParameter("@StartDate", dtpCalendar.ToString("yyyy-MM-01")),
                                     New SqlParameter("@EndDate", CDate(dtpCalendar.AddMonths(1).ToString("yyyy-MM-01")).AddDays(-1).ToString("yyyy-MM-dd 23:59:59")),
                                     New SqlParameter("@CompleteTF", True),
                                     New SqlParameter("@MemberTF", blnCalMemberPlanTF),
                                     New SqlParameter("@Keyword", ""))

            ' intLastDay and intPlanDayCount track runs of consecutive rows with the same day
            ' number. The cap therefore works only if the procedure returns rows grouped by day.
            Dim intLastDay As Integer = 0
            Dim intPlanDayCount As Integer = 0
            Dim strMemo As String = ""

            ' These colours live outside the loop, so a PlanBackColor value other than 0 to 4
            ' keeps the previous row's back colours, or white for the first row.
            Dim dblCharColor As Color = Color.Black
            Dim dblBackColor As Color = Color.White
            Dim dblBackColorLight As Color = Color.White
            If dt.Rows.Count > 0 Then
                For Each drRow As DataRow In dt.Rows
                    intWork += 1
                    intWorkRate = intWork / dt.Rows.Count * 100
                    If intWork = dt.Rows.Count Or Math.Floor(intWorkRate) <> ProgressBar1.Value Then
                        BackgroundWorker1.ReportProgress(intWorkRate)
                    End If

                    ' Completed plans are greyed out whatever their importance; only open plans
                    ' can show as important in OrangeRed.
                    If drRow("CompleteTF") Then
                        dblCharColor = Color.Gainsboro
                    Else
                        If drRow("ImportantTF") Then
                            dblCharColor = Color.OrangeRed
                        Else
                            dblCharColor = Color.Black
                        End If
                    End If
                    Select Case CInt(drRow("PlanBackColor"))
                        Case 0
                            dblBackColor = Color.Gainsboro
                            dblBackColorLight = Color.FromArgb(32, dblBackColor.R, dblBackColor.G, dblBackColor.B)
                        Case 1
                            dblBackColor = Color.FromArgb(194, 188, 119)
                            dblBackColorLight = Color.FromArgb(254, 250, 203)
                        Case 2
                            dblBackColor = Color.FromArgb(156, 210, 156)
                            dblBackColorLight = Color.FromArgb(230, 255, 230)
                        Case 3
                            dblBackColor = Color.FromArgb(210, 156, 188)
                            dblBackColorLight = Color.FromArgb(255, 230, 245)
                        Case 4
                            dblBackColor = Color.FromArgb(156, 210, 210)
                            dblBackColorLight = Color.FromArgb(230, 255, 255)
                    End Select

                    Dim Appointment As New RiverSchedule.Data.Appointment()
                    Appointment.Tag = drRow
                    Appointment.DateStart = drRow("PlanDate")
                    ' Every plan is given a one-hour span from PlanDate, even an all-day one.
                    Appointment.DateEnd = CDate(drRow("PlanDate")).AddHours(1)
                    strMemo = ""
                    ' A non-empty PlanMember is prefixed in brackets, for example "[name] 10:30
                    ' title", or "[name] title" for an all-day plan.
                    If drRow("PlanMember").ToString.Length > 0 Then
                        strMemo = String.Format("[{0}] ", drRow("PlanMember"))
                    End If

                    If drRow("DayAllTF") Then
                        strMemo = strMemo & drRow("PlanTitle").ToString
                    Else
                        strMemo = strMemo & CDate(drRow("PlanDate")).ToString("HH:mm") & " " & drRow("PlanTitle").ToString
                    End If
                    Appointment.Subject = strMemo
                    Appointment.Contents = drRow("PlanMemo").ToString
                    Appointment.ColorTextBrush = New SolidBrush(dblCharColor)
                    Appointment.ColorBlockBrush = New SolidBrush(dblBackColor)
                    Appointment.ColorBlockBrushLight = New SolidBrush(dblBackColorLight)


                    ' Day numbers start at 1 while intLastDay starts at 0, so the first row always
                    ' starts a new run with count 0. With CONFIG_CALENDAR_ITEM_COUNT = 3, counts
                    ' 0, 1 and 2 are added, count 3 becomes the "더보기" entry, and counts 4 and up
                    ' are dropped.
                    If intLastDay = CDate(drRow("PlanDate")).Day Then
                        intPlanDayCount += 1
                    Else
                        intLastDay = CDate(drRow("PlanDate")).Day
                        intPlanDayCount = 0
                    End If

                    If intPlanDayCount < My.Settings.CONFIG_CALENDAR_ITEM_COUNT Then
                        appts.Add(Appointment)
                    ElseIf intPlanDayCount = My.Settings.CONFIG_CALENDAR_ITEM_COUNT Then
                        ' The overflow entry reuses this row's appointment but replaces its Tag
                        ' with the string "MORE", so code reading Tag must check for that string
                        ' before treating it as a DataRow.
                        Appointment.IconImage = My.Resources.arrow_plus
                        Appointment.Subject = "더보기"
                        Appointment.Tag = "MORE"
                        Appointment.Contents = ""
                        Appointment.ColorTextBrush = New SolidBrush(Color.Black)
                        Appointment.ColorBlockBrush = New SolidBrush(Color.WhiteSmoke)
                        Appointment.ColorBlockBrushLight = New SolidBrush(Color.WhiteSmoke)
                        appts.Add(Appointment)
                    End If
                Next
            End If
            ' The count includes plans hidden by the per-day cap, so it can exceed the number of
            ' entries shown.
            txtCalendarStatus.Text = "일정 " & fnFormatComma(dt.Rows.Count) & "건"

        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub

#End Region
#Region "신규회원상담 리스트"
    ''' <summary>
    ''' Fills lvMemberNew with members registered within intListNewMemberDay, one item per row
    ''' showing the name and phone number. The method does nothing when VARS_MENU_STATUS_TF is off.
    ''' </summary>
    Private Sub UpdateList_NewMember()
        If VARS_MENU_STATUS_TF = False Then Exit Sub
        Try

            Cursor = Cursors.WaitCursor
            ' The result goes into the control's dt field, unlike the calendar loaders, which keep
            ' theirs local.
            dt = fnGetExecProcSelect(SV_MAIN, "CS_MEMBER_SELECT_LIST_NEW",
                                     New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                     New SqlParameter("@AllMemberTF", VARS_ALL_MEMBER_TF),
                                     New SqlParameter("@AllGroupTF", VARS_ALL_GROUP_TF),
                                     New SqlParameter("@LoginUserKey", VARS_LOGIN_LOGINUSER_KEY),
                                     New SqlParameter("@RegTerm", intListNewMemberDay))

            lvMemberNew.BeginUpdate()
            lvMemberNew.Items.Clear()

            If dt.Rows.Count > 0 Then
                For Each drRow As DataRow In dt.Rows
                    ' The image index follows Gender: 1 gives 10, 0 gives 9, and any other value
                    ' gives 0. IIf evaluates both branches, so each comparison runs whatever the
                    ' outcome.
                    With lvMemberNew.Items.Add("", IIf(drRow("Gender") = 1, 10, IIf(drRow("Gender") = 0, 9, 0)))
                        .UseItemStyleForSubItems = False
                        .Tag = New RcCode("", drRow)
                        ' Trim removes the trailing space when the formatted phone number is
                        ' empty.
                        .Text = (fnGetName(drRow("MemberKey"), drRow("MemberName")) & " " & fnFormatPhoneNumber(drRow("Mobile1").ToString, VARS_MOBILE_MASK_LIST_TF)).Trim
                    End With
                Next
            End If

            ' txtMemberNewCount is updated only after a successful load; if the query fails the
            ' list is not cleared and the old count stays.
            txtMemberNewCount.Text = "인원 " & dt.Rows.Count & "명"
        Catch ex As System.Exception
            fnErrorReport(Me.Text, ex)
        Finally
            ' Finally ends the list update and restores the cursor even when the query or the loop
            ' throws.
            lvMemberNew.EndUpdate()
            Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Lists reservations still marked "예약중" from now until intListReserveDay days after dtpYes,
    ''' and does nothing when VARS_MENU_RESERVE_TF is off.
    ''' </summary>
    Private Sub UpdateList_Reserve()
        If VARS_MENU_RESERVE_TF = False Then Exit Sub
        Try
            Cursor = Cursors.WaitCursor
            dt = fnGetExecProcSelect(SV_MAIN, "CS_MEMBER_RESERVE_SELECT",
                                     New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                     New SqlParameter("@AllMemberTF", VARS_ALL_MEMBER_TF),
                                     New SqlParameter("@AllGroupTF", VARS_ALL_GROUP_TF),
                                     New SqlParameter("@LoginUserKey", VARS_LOGIN_LOGINUSER_KEY),
                                     New SqlParameter("@ReserveStatus", "예약중"),
                                     New SqlParameter("@StartDate", Now),
                                     New SqlParameter("@EndDate", dtpYes.AddDays(intListReserveDay)))

            lvReserve.BeginUpdate()
            lvReserve.Items.Clear()
            If dt.Rows.Count > 0 Then
                For Each drRow As DataRow In dt.Rows
                    With lvReserve.Items.Add("", IIf(drRow("Gender") = 1, 10, IIf(drRow("Gender") = 0, 9, 0)))
                        .UseItemStyleForSubItems = False
                        .Tag = New RcCode("", drRow)
                        ' The time is formatted as the day number plus "일" and then
                        ' VARS_RESERVE_24HOUR_FORMAT, so only the day, not the month, appears
                        ' beside the name and product.
                        .Text = (fnGetName(drRow("MemberKey"), drRow("MemberName")) & " " & CDate(drRow("ReserveDate")).ToString(String.Format("dd일 {0}", VARS_RESERVE_24HOUR_FORMAT)) & " " & drRow("ProductName").ToString).Trim
                    End With
                Next
            End If
            txtReserveCount.Text = "인원 " & dt.Rows.Count & "명"
        Catch ex As System.Exception
            fnErrorReport(Me.Text, ex)
        Finally
            lvReserve.EndUpdate()
            Cursor = Cursors.Default
        End Try
    End Sub

#End Region
#Region "공지사항 리스트"

    ''' <summary>
    ''' Shows the titles of notices from the last six months, with no menu flag check and no count
    ''' label.
    ''' </summary>
    Private Sub UpdateList_Notice()
        Try
            Cursor = Cursors.WaitCursor
            ' This query goes to SV_CSID rather than SV_MAIN and names the procedure with a
            ' database-qualified name, with the program code passed as a fixed value.
            dt = fnGetExecProcSelect(SV_CSID, "CO_CALROFEN..CS_NOTICE_SELECT",
                                     New SqlParameter("@ProgramCode", "RenriLia"),
                                     New SqlParameter("@StartDate", Now.AddMonths(-6)),
                                     New SqlParameter("@EndDate", Now))
            lvNotice.BeginUpdate()
            lvNotice.Items.Clear()
            If dt.Rows.Count > 0 Then
                For Each drRow As DataRow In dt.Rows
                    ' All notices share image index 0; the full row is kept in Tag through RcCode,
                    ' as in the other lists.
                    With lvNotice.Items.Add("", 0)
                        .UseItemStyleForSubItems = False
                        .Tag = New RcCode("", drRow)
                        .Text = (drRow("NoticeTitle").ToString)
                    End With
                Next
            End If
        Catch ex As System.Exception
            fnErrorReport(Me.Text, ex)
        Finally
            lvNotice.EndUpdate()
            Cursor = Cursors.Default
        End Try
    End Sub

#End Region

End Class
