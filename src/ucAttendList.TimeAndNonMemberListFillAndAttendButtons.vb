' Fills two list views from stored procedures: time-based coupon deductions and non-member visits.
' It also sizes the last day columns of the attendance board and handles the buttons and pickers
' on the daily, hourly, board and coupon tabs. Both fill methods follow the same order: wait
' cursor, query into the shared field dt, BeginUpdate and Clear, one item per row with its DataRow
' wrapped in an RcCode tag, and progress reported through BackgroundWorker1 via the shared fields
' intWork and intWorkRate. They finish with status-strip totals, then EndUpdate and the cursor
' reset in Finally. Most handlers funnel into update_list, while modify and delete act on the
' fields intMemberKey, intMemberDataKey and intTableYear. Exceptions go to
' FUNC_COMMON.fnErrorReport with this control's Text.
Option Explicit On

Imports System.Data.SqlClient
Imports RiverControl

Partial Public Class ucAttendList
    Inherits uc00UserControl

#Region "프로시저 : UpdateList_Time()"

    ''' <summary>
    ''' Loads deduction rows for the member whose key sits in btnTimeSearchMember.Tag, within the
    ''' dtpTimeDate range and keyword filter. It shows one line per deduction and puts the row count
    ''' and the summed UseCount in stTime.
    ''' </summary>
    Private Sub UpdateList_Time()

        Try
            Me.Cursor = Cursors.WaitCursor

            ' The result replaces the shared dt field, so any other code reading dt afterwards
            ' sees this query's rows. The keyword is sent with every percent sign removed.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_ATTEND_SELECT_COUPON", {
                    New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                    New SqlParameter("@MemberKey", btnTimeSearchMember.Tag),
                    New SqlParameter("@AllMemberTF", VARS_MENUUSE.VARS_ALL_MEMBER_TF),
                    New SqlParameter("@AllGroupTF", VARS_MENUUSE.VARS_ALL_GROUP_TF),
                    New SqlParameter("@LoginUserKey", VARS.VARS_LOGIN_LOGINUSER_KEY),
                    New SqlParameter("@ProductType", 3),
                    New SqlParameter("@StartDate", dtpTimeDate.fnGetStartDate),
                    New SqlParameter("@EndDate", dtpTimeDate.fnGetEndDate),
                    New SqlParameter("@SearchKeyword", txtTimeKeyword.Text.Replace("%", ""))
            })

            ' BeginUpdate suspends repainting while the whole list is rebuilt. The Finally block
            ' always pairs it with EndUpdate, even when a row conversion throws partway through.
            lvAttendTime.BeginUpdate()
            lvAttendTime.Items.Clear()
            Dim UseCountSum As Integer = 0

            If dt.Rows.Count > 0 Then

                Dim ListViewItem As ListViewItem

                For Each Row As DataRow In dt.Rows

                    ' intWork and intWorkRate are fields, not locals. The rate is intWork divided
                    ' by this result's row count, times 100. A report goes out only on the last
                    ' row or when the floored rate differs from ProgressBar1.Value. Example with
                    ' 200 rows, intWork starting at 0, and the bar at 0: row 1 gives 0.5, which
                    ' floors to 0, so no report; row 2 gives 1.0 and reports 1.
                    intWork += 1 : intWorkRate = (intWork / dt.Rows.Count) * 100
                    If intWork = dt.Rows.Count Or Math.Floor(intWorkRate) <> ProgressBar1.Value Then BackgroundWorker1.ReportProgress(CInt(intWorkRate))

                    ListViewItem = lvAttendTime.Items.Add("", 0)
                    ' Without this, the item's own colours override every subitem, and the
                    ' per-cell ForeColor and BackColor set below would not show.
                    ListViewItem.UseItemStyleForSubItems = False

                    ' Keeps the whole DataRow on the item. Other handlers in this file read values
                    ' such as MemberKey, AttendKey and TableYear back through
                    ' RcCode.fnCtype(Tag).fnCode(name).
                    ListViewItem.Tag = New RcCode("", Row)
                    ListViewItem.Text = Row("MemberNo").ToString

                    ' The two conditions are complements, so exactly one cell is added. An empty
                    ' name becomes a light-gray "(모름)" placeholder, which keeps the later columns
                    ' in place.
                    If Row("MemberName").ToString.Length > 0 Then
                        ListViewItem.SubItems.Add(FUNC_MEMBER.fnGetName(CInt(Row("MemberKey")), CStr(Row("MemberName"))))
                    ElseIf Row("MemberName").ToString.Length = 0 Then
                        ListViewItem.SubItems.Add("(모름)").ForeColor = Color.LightGray
                    End If

                    ListViewItem.SubItems.Add(Row("CallName").ToString)
                    ListViewItem.SubItems.Add(Row("NickName").ToString)
                    ' GroupBackColor is stored as an ARGB integer and becomes the cell's
                    ' background through Color.FromArgb.
                    ListViewItem.SubItems.Add(Row("GroupName").ToString).BackColor = Color.FromArgb(CInt(Row("GroupBackColor")))

                    ' Gender 0 shows an orange-red "여", 1 a blue "남", and any other value a silver
                    ' "모름". Every row gets exactly one gender cell.
                    Select Case CInt(Row("Gender"))
                        Case 0 : ListViewItem.SubItems.Add("여").ForeColor = Color.OrangeRed
                        Case 1 : ListViewItem.SubItems.Add("남").ForeColor = Color.DodgerBlue
                        Case Else : ListViewItem.SubItems.Add("모름").ForeColor = Color.Silver
                    End Select

                    ListViewItem.SubItems.Add(Row("AgeRangeName").ToString).ForeColor = Color.FromArgb(CInt(Row("AgeRangeTextColor")))
                    ' The mask flag VARS_MOBILE_MASK_LIST_TF is passed through, so whether the
                    ' number is masked follows that menu setting.
                    ListViewItem.SubItems.Add(RcUserLib.fnFormatPhoneNumber(Row("Mobile1").ToString, VARS_MENUUSE.VARS_MOBILE_MASK_LIST_TF))
                    ListViewItem.SubItems.Add(Row("ProductName").ToString)
                    ListViewItem.SubItems.Add(RcUserLib.fnFormatComma(Row("UseCount").ToString))

                    ListViewItem.SubItems.Add(CDate(Row("AttendDate")).ToString("yyyy-MM-dd HH:mm"))

                    ' Adds the raw UseCount object to the running total. The total is shown as
                    ' "총차감 N시간"; for example, rows of 2, 3 and 1 give "총차감 6시간".
                    UseCountSum += Row("UseCount")

                Next
            End If

            ' The status strip is cleared before the new count and total are written, so no text
            ' from an earlier search remains.
            stTime.fnClear()
            stTime.fnSetText1(CStr(dt.Rows.Count) & "건")
            stTime.fnSetText2("총차감 " & CStr(UseCountSum) & "시간")

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            lvAttendTime.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try

    End Sub

#End Region

#Region "프로시저 : UpdateList_NonMember()"

    ''' <summary>
    ''' Loads non-member visits in the dtpNonMemberDate range that match the keyword. It shows entry
    ''' or exit, a rounded body temperature and the health answers, then totals all rows, entries
    ''' and exits in stAttendNonMember.
    ''' </summary>
    Private Sub UpdateList_NonMember()

        Try
            Me.Cursor = Cursors.WaitCursor

            ' The result overwrites the shared dt field, as in UpdateList_Time, and percent signs
            ' are again stripped from the keyword.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_NONMEMBER_ATTEND_SELECT", {
                    New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                    New SqlParameter("@StartDate", dtpNonMemberDate.fnGetStartDate),
                    New SqlParameter("@EndDate", dtpNonMemberDate.fnGetEndDate),
                    New SqlParameter("@SearchKeyword", txtNonMemberKeyword.Text.Replace("%", ""))
            })

            lvAttendNonMember.BeginUpdate()
            lvAttendNonMember.Items.Clear()

            ' intIn and intOut count rows by AttendType, while the total shown later is the full
            ' row count.
            Dim intIn As Integer = 0 : Dim intOut As Integer = 0
            Dim temp As Single = 0

            If dt.Rows.Count > 0 Then
                Dim ListViewItem As ListViewItem

                For Each Row As DataRow In dt.Rows

                    ' Uses the same progress rule as UpdateList_Time: the shared counter divided
                    ' by this result's row count, reported at the end or when the floored
                    ' percentage changes.
                    intWork += 1 : intWorkRate = (intWork / dt.Rows.Count) * 100
                    If intWork = dt.Rows.Count Or Math.Floor(intWorkRate) <> ProgressBar1.Value Then BackgroundWorker1.ReportProgress(CInt(intWorkRate))

                    ListViewItem = lvAttendNonMember.Items.Add("", 0)
                    ListViewItem.UseItemStyleForSubItems = False

                    ListViewItem.Tag = New RcCode("", Row)
                    ' The first column holds the formatted date and the next holds only HH:mm, so
                    ' the date and the time of day sort and display as separate columns.
                    ListViewItem.Text = RcUserLib.fnFormatDate(Row("AttendDate"))
                    ListViewItem.SubItems.Add(CDate(Row("AttendDate")).ToString("HH:mm"))

                    ' AttendType 0 is an entry: a blue "입장" with image 8, counted in intIn.
                    ' AttendType 1 is an exit: an orange-red "퇴장" with image 7, counted in intOut.
                    Select Case CInt(Row("AttendType"))
                        Case 0
                            ListViewItem.SubItems.Add("입장").ForeColor = Color.DodgerBlue
                            ListViewItem.ImageIndex = 8
                            intIn += 1
                        Case 1
                            ListViewItem.SubItems.Add("퇴장").ForeColor = Color.OrangeRed
                            ListViewItem.ImageIndex = 7
                            intOut += 1
                    End Select

                    ' An empty name is replaced by the light-gray "(모름)". The conditions are
                    ' complements, so one cell is always added.
                    If Row("NonMemberName").ToString.Length > 0 Then
                        ListViewItem.SubItems.Add(Row("NonMemberName").ToString)
                    ElseIf Row("NonMemberName").ToString.Length = 0 Then
                        ListViewItem.SubItems.Add("(모름)").ForeColor = Color.LightGray
                    End If

                    ListViewItem.SubItems.Add(RcUserLib.fnFormatPhoneNumber(Row("NonMemberMobile").ToString, VARS_MENUUSE.VARS_MOBILE_MASK_LIST_TF))

                    ' Rounds the temperature to one decimal by scaling by 10, converting to
                    ' Integer and dividing back. CInt rounds halves to even. Example: 36.54
                    ' becomes 365.4, then 365, then 36.5. A value of 37.46 becomes 374.6, then
                    ' 375, then 37.5, which reaches the orange-red branch.
                    temp = CInt(Row("BodyTemp") * 10) / 10

                    ' A rounded 0 leaves the cell blank. Below 37.5 the cell is green, and 37.5 or
                    ' above is orange-red. The "00.0℃" format pads to two integer digits, so 9.8
                    ' prints as "09.8℃".
                    If temp = 0 Then
                        ListViewItem.SubItems.Add("")
                    ElseIf temp < 37.5 Then
                        ListViewItem.SubItems.Add(temp.ToString("00.0℃")).ForeColor = Color.MediumSeaGreen
                    Else
                        ListViewItem.SubItems.Add(temp.ToString("00.0℃")).ForeColor = Color.OrangeRed
                    End If

                    ListViewItem.SubItems.Add(Row("VisitTitle").ToString)
                    ListViewItem.SubItems.Add(Row("AttendResult").ToString)

                    ' Both branches add exactly four cells, so the columns after the check stay
                    ' aligned. When the check was done, a green ○ is followed by the three
                    ' answers, with yes (○) in orange-red and no (×) in green. When it was not
                    ' done, an orange-red × is followed by three blank WhiteSmoke cells.
                    If CBool(Row("Covid19CheckTF")) = True Then
                        ListViewItem.SubItems.Add("○").ForeColor = Color.MediumSeaGreen
                        If CBool(Row("Ask1")) = True Then ListViewItem.SubItems.Add("○").ForeColor = Color.OrangeRed Else ListViewItem.SubItems.Add("×").ForeColor = Color.MediumSeaGreen
                        If CBool(Row("Ask2")) = True Then ListViewItem.SubItems.Add("○").ForeColor = Color.OrangeRed Else ListViewItem.SubItems.Add("×").ForeColor = Color.MediumSeaGreen
                        If CBool(Row("Ask3")) = True Then ListViewItem.SubItems.Add("○").ForeColor = Color.OrangeRed Else ListViewItem.SubItems.Add("×").ForeColor = Color.MediumSeaGreen
                    Else
                        ListViewItem.SubItems.Add("×").ForeColor = Color.OrangeRed

                        ListViewItem.SubItems.Add("").BackColor = Color.WhiteSmoke
                        ListViewItem.SubItems.Add("").BackColor = Color.WhiteSmoke
                        ListViewItem.SubItems.Add("").BackColor = Color.WhiteSmoke
                    End If

                Next
            End If

            stAttendNonMember.fnClear()
            ' The "명" total is every returned row, entries and exits together. The next two lines
            ' split that total by type.
            stAttendNonMember.fnSetText1(CStr(dt.Rows.Count) & "명")
            stAttendNonMember.fnSetText2("입장 " & CStr(intIn) & "명")
            stAttendNonMember.fnSetText3("퇴장 " & CStr(intOut) & "명")

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            lvAttendNonMember.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try

    End Sub

#End Region

#Region "프로시저 : UpdateList_AttendInit()"

    ''' <summary>
    ''' Shows or hides the 29, 30 and 31 day columns of the board to match the month of
    ''' dtpAttendDateBoard's start date. A hidden column gets empty text and a width of 0.
    ''' </summary>
    Private Sub UpdateList_AttendInit()

        Try
            ' Each threshold is checked on its own. A 28-day February hides all three columns, a
            ' 29-day February shows only 29, a 30-day month such as April shows 29 and 30, and a
            ' 31-day month shows all three at width 27.
            If Date.DaysInMonth(CDate(dtpAttendDateBoard.fnGetStartDate).Year, CDate(dtpAttendDateBoard.fnGetStartDate).Month) > 28 Then
                ch29.Text = "29" : ch29.Width = 27
            Else
                ch29.Text = "" : ch29.Width = 0
            End If
            If Date.DaysInMonth(CDate(dtpAttendDateBoard.fnGetStartDate).Year, CDate(dtpAttendDateBoard.fnGetStartDate).Month) > 29 Then
                ch30.Text = "30" : ch30.Width = 27
            Else
                ch30.Text = "" : ch30.Width = 0
            End If
            If Date.DaysInMonth(CDate(dtpAttendDateBoard.fnGetStartDate).Year, CDate(dtpAttendDateBoard.fnGetStartDate).Month) > 30 Then
                ch31.Text = "31" : ch31.Width = 27
            Else
                ch31.Text = "" : ch31.Width = 0
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try

    End Sub

#End Region

#Region "이벤트 : 검색 회원, 단어, 상품 테스트, 일별 출석 현황"

    ''' <summary>
    ''' One handler serves the search buttons and the Enter key in the search boxes of three tabs,
    ''' and all of them simply call update_list.
    ''' </summary>
    Private Sub txtMemberSearch(sender As Object, e As EventArgs) Handles btnMemberSearch1.Click, txtMemberSearch1.KeyEnter, btnMemberSearchDay.Click, txtMemberSearchDay.KeyEnter, btnMemberSearchBoard.Click, txtMemberSearchBoard.KeyEnter
        update_list()
    End Sub

#End Region

#Region "이벤트 : 조회, 기간, 그룹, 직원, 대상 선택, 일별 출석 현황"

    Private Sub btnAttendDayRefresh_Click(sender As Object, e As EventArgs) Handles btnAttendDayRefresh.Click
        update_list()
    End Sub

    Private Sub dtpAttendDate2_DateValueChanged(sender As Object, e As EventArgs) Handles dtpAttendDate2.DateValueChanged
        update_list()
    End Sub

    Private Sub chkAttendViewTF_CheckedChanged() Handles chkAttendViewTF.CheckedChanged
        update_list()
    End Sub

    Private Sub btnAttendDayMemberPopup_Click(sender As Object, e As EventArgs) Handles btnAttendDayMemberPopup.Click
        ' Opens the member popup for whatever intMemberKey currently holds. The same call is
        ' repeated on the hourly and board tabs.
        FUNC_MEMBER.fnMemberPopup(Me.ParentForm, intMemberKey)
    End Sub

#End Region

#Region "이벤트 : 출석체크, 전체선택, 전체취소, 선택반전, 번호문자, 엑셀, 인쇄, 일별 출석 현황"

    ''' <summary>
    ''' Records an entry or exit for every checked member of the daily list, all with one shared
    ''' time and note taken from the frmMemberAttendAddAll dialog. It then logs each insert and
    ''' refreshes.
    ''' </summary>
    Private Sub btnAttendCheck_Click(sender As Object, e As EventArgs) Handles btnAttendCheck.Click

        ' Nothing is inserted unless at least one item is checked. The message points to the
        ' right-click menu for checking all items.
        If lvAttendDay.CheckedItems.Count = 0 Then
            FUNC_MSGBOX.ShowMsg("출석 대상 회원을 체크하여 주세요.(목록에서 마우스 우클릭을 하면, 전체 체크를 할 수 있습니다.)", MsgBoxStyle.Exclamation) : Exit Sub
        End If

        Try
            ' Using disposes the dialog after it closes, whether or not OK was pressed.
            Using frmMemberAttendAllCheck As New frmMemberAttendAddAll
            Dim dtAttendDate As Date

            If frmMemberAttendAllCheck.ShowDialog = DialogResult.OK Then

                ' Combines the date picker's date with the time picker's hour and minute, with
                ' seconds forced to 0. A time of 14:37:22 is stored as 14:37:00. When rsTimeDiv is
                ' checked, this is replaced by Now, including its seconds.
                dtAttendDate = New Date(frmMemberAttendAllCheck.dtpAttendDate.Value.Year, frmMemberAttendAllCheck.dtpAttendDate.Value.Month, frmMemberAttendAllCheck.dtpAttendDate.Value.Day, frmMemberAttendAllCheck.dtpAttendTime.Value.Hour, frmMemberAttendAllCheck.dtpAttendTime.Value.Minute, 0)
                If frmMemberAttendAllCheck.rsTimeDiv.Checked = True Then dtAttendDate = Now

                ' One insert and one work-log entry are made per checked member. If any call
                ' throws, control jumps to Catch: inserts already done remain, and neither the
                ' completion message nor update_list runs.
                For Each LvItem As ListViewItem In lvAttendDay.CheckedItems
                    ' AttendKey 0 and the zero payment fields go with every insert. AttendType is
                    ' 0 when rdoAttendType is checked and 1 otherwise. The SMS checkbox's Boolean
                    ' is passed into an Int parameter.
                    DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_MEMBER_ATTEND_INSERT", {
                       New SqlParameter("@UserKey", SqlDbType.Int) With {.Value = VARS.VARS_LOGIN_USER_KEY},
                       New SqlParameter("@AttendKey", SqlDbType.Int) With {.Value = 0},
                       New SqlParameter("@MemberKey", SqlDbType.Int) With {.Value = RcCode.fnCtype(LvItem.Tag).fnCode("MemberKey")},
                       New SqlParameter("@AttendType", SqlDbType.Int) With {.Value = IIf(frmMemberAttendAllCheck.rdoAttendType.Checked = True, 0, 1)},
                       New SqlParameter("@AttendResult", SqlDbType.VarChar, 200) With {.Value = frmMemberAttendAllCheck.txtAttendResult.Text},
                       New SqlParameter("@AttendDate", SqlDbType.DateTime) With {.Value = dtAttendDate},
                       New SqlParameter("@PaymentKey", SqlDbType.Int) With {.Value = 0},
                       New SqlParameter("@PayCheck", SqlDbType.TinyInt) With {.Value = 0},
                       New SqlParameter("@MinusCount", SqlDbType.Int) With {.Value = 0},
                       New SqlParameter("@AttendMethod", SqlDbType.VarChar, 20) With {.Value = "PC"},
                       New SqlParameter("@SendSmsTF", SqlDbType.Int) With {.Value = frmMemberAttendAllCheck.chkSmsSendTF.Checked}
                   })

                    FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_INSERT, "출입 등록", RcCode.fnCtype(LvItem.Tag).fnCode("MemberKey"), 0, 0, 0, False)

                Next

                FUNC_MSGBOX.ShowMsg("일괄 출입 체크가 완료되었습니다.", MsgBoxStyle.Information)
                update_list()
            End If
            End Using

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try

    End Sub

    ''' <summary>
    ''' Checks every item in the daily list. BeginUpdate and EndUpdate keep the list from repainting
    ''' once per item; the two handlers below use the same pattern.
    ''' </summary>
    Private Sub btnSelectAll_Click(sender As Object, e As EventArgs) Handles btnSelectAll.Click

        lvAttendDay.BeginUpdate()

        For Each LvItem As ListViewItem In lvAttendDay.Items
            LvItem.Checked = True
        Next

        lvAttendDay.EndUpdate()

    End Sub

    Private Sub btnDeSelectAll_Click(sender As Object, e As EventArgs) Handles btnDeSelectAll.Click

        lvAttendDay.BeginUpdate()

        For Each LvItem As ListViewItem In lvAttendDay.Items
            LvItem.Checked = False
        Next

        lvAttendDay.EndUpdate()

    End Sub

    Private Sub btnSelectReverse_Click(sender As Object, e As EventArgs) Handles btnSelectReverse.Click

        lvAttendDay.BeginUpdate()

        For Each LvItem As ListViewItem In lvAttendDay.Items
            ' Flips each item independently, so checked items become unchecked and unchecked items
            ' become checked.
            LvItem.Checked = Not LvItem.Checked
        Next

        lvAttendDay.EndUpdate()

    End Sub

    Private Sub btnAttendDaySms_Click(sender As Object, e As EventArgs) Handles btnAttendDaySms.Click
        FUNC_MEMBER.fnMemberSmsSend(Me.ParentForm, intMemberKey, lvAttendDay, False)
    End Sub

    Private Sub btnAttendDayExcel_Click(sender As Object, e As EventArgs) Handles btnAttendDayExcel.Click
        ' Exports the daily list with the code page from My.Settings, then records the export in
        ' the work log.
        RcExcel.fnExcelOutput(lvAttendDay, "일별출석현황", My.Settings.CONFIG_EXCEL_CODEPAGE) : FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_RUN, "일별 출석 현황 엑셀 변환", 0, 0, 0, 0, False)
    End Sub

    ''' <summary>
    ''' Builds a subtitle from the group and staff selections and sends the daily list to RcPrintV2
    ''' with its item count as "명".
    ''' </summary>
    Private Sub btnAttendDayPrint_Click(sender As Object, e As EventArgs) Handles btnAttendDayPrint.Click

        Dim strPrintTitle As String = ""

        ' Each non-empty selection is appended with a " / " separator. Trim and TrimEnd then strip
        ' the trailing slash left by the last separator. With neither combo set, the subtitle
        ' stays empty.
        If cboMemberGroupDay.fnGetSelectedText.Length > 0 Then strPrintTitle += cboMemberGroupDay.fnGetSelectedText + " / "
        If cboUserNameDay.fnGetSelectedText.Length > 0 Then strPrintTitle += cboUserNameDay.fnGetSelectedText + " / "
        strPrintTitle = strPrintTitle.Trim.TrimEnd("/"c)

        Dim frmPrintPreview As New RcPrintV2(lvAttendDay, "일별출석현황", dtpAttendDate2.fnGetPrintDate, strPrintTitle, "", lvAttendDay.Items.Count & "명", VARS.VARS_LOGIN_COMPANY_TITLE, True)
        frmPrintPreview.sbPrintDocument()

    End Sub

#End Region

#Region "이벤트 : 조회, 기간, 그룹, 직원, 대상 선택, 시간별 출석 현황"

    Private Sub btnAttendListRefresh_Click(sender As Object, e As EventArgs) Handles btnAttendListRefresh.Click
        update_list()
    End Sub

    Private Sub dtpAttendDate1_DateValueChanged(sender As Object, e As EventArgs) Handles dtpAttendDate1.DateValueChanged
        update_list()
    End Sub

    Private Sub btnAttendListMemberPopup_Click(sender As Object, e As EventArgs) Handles btnAttendListMemberPopup.Click
        FUNC_MEMBER.fnMemberPopup(Me.ParentForm, intMemberKey)
    End Sub

#End Region

#Region "이벤트 : 수정, 상세보기, 삭제, 직접삭제, 번호문자, 엑셀, 인쇄, 시간별 출석 현황"

    Private Sub btnAttendModify_Click(sender As Object, e As EventArgs) Handles btnAttendModify.Click
        sbMemberAttendModify()
    End Sub

    Private Sub lvAttendList_DoubleClick(sender As Object, e As EventArgs) Handles lvAttendList.DoubleClick
        sbMemberAttendModify()
    End Sub

    ''' <summary>
    ''' Shared by the modify button and the double-click. A zero intMemberDataKey means no
    ''' attendance row is selected. The list is refreshed only when fnMemberAttendModify returns
    ''' True.
    ''' </summary>
    Private Sub sbMemberAttendModify()
        If intMemberDataKey = 0 Then
            FUNC_MSGBOX.ShowMsg("수정할 출입 내역을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation) : Exit Sub
        End If

        If FUNC_ATTEND.fnMemberAttendModify(Me.ParentForm, intMemberKey, intMemberDataKey) = True Then update_list()
    End Sub

    ''' <summary>
    ''' Works in one of two modes, chosen by whether lvAttendList shows checkboxes, which
    ''' btnAttendRemoveAll turns on.
    ''' </summary>
    Private Sub btnAttendRemove_Click(sender As Object, e As EventArgs) Handles btnAttendRemove.Click

        ' Single mode deletes the selected record using intMemberDataKey and intTableYear. On
        ' success it clears the key, so a second click asks for a new selection instead of reusing
        ' the old one.
        If lvAttendList.CheckBoxes = False Then

            If intMemberDataKey = 0 Then
                FUNC_MSGBOX.ShowMsg("삭제할 출입 내역을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation) : Exit Sub
            End If

            If FUNC_MSGBOX.ShowMsg("선택한 내역을 삭제하시겠습니까?" + vbCrLf + "(마지막 확인 질문입니다.)", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = DialogResult.No Then Exit Sub

            If FUNC_ATTEND.fnMemberAttendRemove(intMemberDataKey, intTableYear) = True Then
                intMemberDataKey = 0
                FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_DELETE, "회원 출입 삭제", intMemberKey, 0, 0, 0, False)
                update_list()
            End If

        Else

            ' Bulk mode needs checked items, a Yes answer and a confirmed password; cancelling the
            ' frmUserPwdConfirm dialog stops before any deletion.
            If lvAttendList.CheckedItems.Count = 0 Then
                FUNC_MSGBOX.ShowMsg("삭제할 출입 내역을 먼저 체크하여 주세요.", MsgBoxStyle.Exclamation) : Exit Sub
            End If

            If FUNC_MSGBOX.ShowMsg("체크한 내역을 삭제하시겠습니까?" + vbCrLf + "(마지막 확인 질문입니다.)", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = DialogResult.No Then Exit Sub

            If New frmUserPwdConfirm().ShowDialog = DialogResult.Cancel Then Exit Sub

            Dim Remove_Count As Integer = 0

            ' Each item's own AttendKey and TableYear come from its RcCode tag. Remove_Count
            ' counts only calls that returned True, so the log and the message report successes.
            ' For example, 5 checked items with 4 successes report "4건".
            For Each LvItem As ListViewItem In lvAttendList.CheckedItems
                With RcCode.fnCtype(LvItem.Tag)
                    If FUNC_ATTEND.fnMemberAttendRemove(CInt(.fnCode("AttendKey")), CInt(.fnCode("TableYear"))) = True Then Remove_Count += 1
                End With
            Next

            FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_DELETE, "회원 출입 내역 일괄 삭제(" & Remove_Count & "건)", 0, 0, 0, 0, False)

            FUNC_MSGBOX.ShowMsg(CStr(Remove_Count) & "건의 출입 내역이 삭제되었습니다.", MsgBoxStyle.Information)
            intMemberDataKey = 0
            update_list()

        End If
    End Sub

    ''' <summary>
    ''' Only switches the list into checkbox and multi-select mode and tells the user what to do
    ''' next. The actual deletion happens in the bulk branch of btnAttendRemove_Click.
    ''' </summary>
    Private Sub btnAttendRemoveAll_Click(sender As Object, e As EventArgs) Handles btnAttendRemoveAll.Click

        lvAttendList.CheckBoxes = True
        lvAttendList.MultiSelect = True
        FUNC_MSGBOX.ShowMsg("삭제할 내역을 체크하고, [삭제] 버튼을 클릭하세요.", MsgBoxStyle.Information)

    End Sub

    Private Sub btnAttendListSms_Click(sender As Object, e As EventArgs) Handles btnAttendListSms.Click
        FUNC_MEMBER.fnMemberSmsSend(Me.ParentForm, intMemberKey, lvAttendList, False)
    End Sub

    ''' <summary>
    ''' Exports the hourly list with the code page from My.Settings and logs the run.
    ''' </summary>
    Private Sub btnAttendListExcel_Click(sender As Object, e As EventArgs) Handles btnAttendListExcel.Click
        RcExcel.fnExcelOutput(lvAttendList, "시간별출석현황", My.Settings.CONFIG_EXCEL_CODEPAGE) : FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_RUN, "시간별 출석 현황 엑셀 변환", 0, 0, 0, 0, False)
    End Sub

    ''' <summary>
    ''' Builds the subtitle from the hourly tab's group and staff selections, joined and trimmed the
    ''' same way as the daily print.
    ''' </summary>
    Private Sub btnAttendListPrint_Click(sender As Object, e As EventArgs) Handles btnAttendListPrint.Click

        Dim strPrintTitle As String = ""
        If cboMemberGroup.fnGetSelectedText.Length > 0 Then strPrintTitle += cboMemberGroup.fnGetSelectedText + " / "
        If cboUserName1.fnGetSelectedText.Length > 0 Then strPrintTitle += cboUserName1.fnGetSelectedText + " / "
        strPrintTitle = strPrintTitle.Trim.TrimEnd("/"c)

        Dim frmPrintPreview As New RcPrintV2(lvAttendList, "시간별출석현황", dtpAttendDate1.fnGetPrintDate, strPrintTitle, "", lvAttendList.Items.Count & "명", VARS.VARS_LOGIN_COMPANY_TITLE, True)
        frmPrintPreview.sbPrintDocument()

    End Sub

#End Region

#Region "이벤트 : 조회, 기간, 대상 선택, 출석부"

    Private Sub btnAttendRefresh_Click(sender As Object, e As EventArgs) Handles btnAttendRefresh.Click
        update_list()
    End Sub

    ''' <summary>
    ''' The board's date picker refreshes through update_list. UpdateList_AttendInit reads the same
    ''' picker's start date to size the day columns.
    ''' </summary>
    Private Sub dtpAttendDate3_DateValueChanged(sender As Object, e As EventArgs) Handles dtpAttendDateBoard.DateValueChanged
        update_list()
    End Sub

    Private Sub chkAttendViewBoardTF_CheckedChanged() Handles chkAttendViewBoardTF.CheckedChanged
        update_list()
    End Sub

    Private Sub btnAttendBoardMemberPopup_Click(sender As Object, e As EventArgs) Handles btnAttendBoardMemberPopup.Click
        FUNC_MEMBER.fnMemberPopup(Me.ParentForm, intMemberKey)
    End Sub

#End Region

#Region "이벤트 : 출석체크, 번호문자, 엑셀, 인쇄, 출석부"

    Private Sub btnMemberAttendAdd_Click(sender As Object, e As EventArgs) Handles btnMemberAttendAdd.Click
        ' The list is refreshed only when fnMemberAttendAdd returns True for the member in
        ' intMemberKey.
        If FUNC_ATTEND.fnMemberAttendAdd(Me.ParentForm, intMemberKey, 0) = True Then update_list()
    End Sub

    Private Sub btnAttendBoardSms_Click(sender As Object, e As EventArgs) Handles btnAttendBoardSms.Click
        FUNC_MEMBER.fnMemberSmsSend(Me.ParentForm, intMemberKey, lvAttendBoard, False)
    End Sub

    Private Sub btnAttendExcel_Click(sender As Object, e As EventArgs) Handles btnAttendBoardExcel.Click
        ' Exports the board list with the code page from My.Settings and logs the run.
        RcExcel.fnExcelOutput(lvAttendBoard, "출석부", My.Settings.CONFIG_EXCEL_CODEPAGE) : FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_RUN, "출석부 엑셀 변환", 0, 0, 0, 0, False)
    End Sub

    ''' <summary>
    ''' Prints the board with a subtitle built from its own group and staff selections and a count
    ''' of its items as "명".
    ''' </summary>
    Private Sub btnAttendBoardPrint_Click(sender As Object, e As EventArgs) Handles btnAttendBoardPrint.Click

        Dim strPrintTitle As String = ""
        If cboMemberGroupBoard.fnGetSelectedText.Length > 0 Then strPrintTitle += cboMemberGroupBoard.fnGetSelectedText + " / "
        If cboUserNameBoard.fnGetSelectedText.Length > 0 Then strPrintTitle += cboUserNameBoard.fnGetSelectedText + " / "
        strPrintTitle = strPrintTitle.Trim.TrimEnd("/"c)

        Dim frmPrintPreview As New RcPrintV2(lvAttendBoard, "출석부", dtpAttendDateBoard.fnGetPrintDate, strPrintTitle, "", lvAttendBoard.Items.Count & "명", VARS.VARS_LOGIN_COMPANY_TITLE, True)
        frmPrintPreview.sbPrintDocument()

    End Sub

#End Region

#Region "이벤트 : 갱신, 이용권 타입, 검색, 이용권 현황"

    ''' <summary>
    ''' The coupon tab's refresh button reuses the same update_list entry point as the other tabs.
    ''' </summary>
    Private Sub btnCouponRefresh_Click(sender As Object, e As EventArgs) Handles btnCouponRefresh.Click
        update_list()
    End Sub

#End Region

End Class
