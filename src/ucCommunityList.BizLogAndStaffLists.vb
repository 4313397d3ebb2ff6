' Fills the business-log, staff attendance, holiday, pay and board-category lists on the community
' screen from procedures on the main server. Each method runs one procedure with the current user
' key, and for the staff lists also the logged-in staff key and the date range from that list's
' picker. It then rebuilds one ListView between BeginUpdate and EndUpdate, wrapping each source
' row in an RcCode stored in the item's Tag. All five methods write the class-level dt table, so
' each call replaces the previous result. Errors go to FUNC_COMMON.fnErrorReport, and the Finally
' block restores the list and the cursor.
Imports System.Net.Mail
Imports System.Security
Imports System.Security.Cryptography
Imports System.Drawing.Printing
Imports System.Data.SqlClient
Imports RiverControl


Partial Public Class ucCommunityList
    Inherits uc00UserControl

    ''' <summary>
    ''' Rebuilds lvBizLog from CS_BIZLOG_SELECT, filtered by the name chosen in cboUserName, the
    ''' date range in dtpBizLogDate and the keyword box. Unlike the staff lists below, it runs even
    ''' when the staff key is 0.
    ''' </summary>
    Private Sub UpdateList_BizLog()

        Dim i As Integer
        Dim lv As ListViewItem

        Try
            Me.Cursor = Cursors.WaitCursor

            ' Both the user key and the logged-in staff key are sent, with the admin flag, so the
            ' procedure can decide which entries this login may see and mark as read.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_BIZLOG_SELECT",
                                             New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                             New SqlParameter("@ReadLoginKey", VARS_LOGIN_LOGINUSER_KEY),
                                             New SqlParameter("@AdminPermitTF", VARS_ADMIN_PERMIT_TF),
                                             New SqlParameter("@BizLogName", RcCode.fnGetComboTextValue(cboUserName)),
                                             New SqlParameter("@StartDate", dtpBizLogDate.fnGetStartDate),
                                             New SqlParameter("@EndDate", dtpBizLogDate.fnGetEndDate),
                                             New SqlParameter("@Keyword", txtBizLogKeyword.Text))



            lvBizLog.BeginUpdate()
            lvBizLog.Items.Clear()

            If dt.Rows.Count > 0 Then
                For Each r As DataRow In dt.Rows
                    ' intWork is a class-level counter, and intWorkRate is its percentage of the
                    ' row count. For example, starting from 0 with 4 rows, the third row gives 75.
                    ' A report is sent on the last row, or when the floored rate differs from
                    ' ProgressBar1's current value, so repeats within the same whole percent are
                    ' skipped.
                    intWork += 1
                    intWorkRate = (intWork / dt.Rows.Count) * 100

                    If intWork = dt.Rows.Count Or Math.Floor(intWorkRate) <> ProgressBar1.Value Then
                        BackgroundWorker1.ReportProgress(intWorkRate)
                    End If


                    lv = lvBizLog.Items.Add("", 0)
                    lv.UseItemStyleForSubItems = False
                    ' The whole DataRow stays reachable through the item's Tag, so handlers can
                    ' read any column without another query.
                    lv.Tag = New RcCode("", r)

                    lv.Text = RcUserLib.fnFormatDate(r("BizLogDate"))

                    ' A LoginKey of 0 shows the name in DodgerBlue. With any other key, an empty
                    ' name is replaced by a fixed label in OrangeRed.
                    If r("LoginKey") = 0 Then
                        lv.SubItems.Add(r("BizLogName").ToString).ForeColor = Color.DodgerBlue
                    Else
                        If r("BizLogName").ToString.Length > 0 Then
                            lv.SubItems.Add(r("BizLogName").ToString)
                        Else
                            lv.SubItems.Add("삭제됨").ForeColor = Color.OrangeRed
                        End If
                    End If

                    lv.SubItems.Add(r("BizLogDesc").ToString)

                    lv.SubItems.Add(r("BizLogPlan").ToString)
                    lv.SubItems.Add(r("EtcMemo").ToString)

                    ' The read and confirm columns each show their timestamp in MediumSeaGreen
                    ' when the flag is set, and a × in OrangeRed otherwise, so both columns are
                    ' always filled.
                    If r("ReadTF") Then
                        lv.SubItems.Add(RcUserLib.fnFormatDateTime(r("ReadDate"), "yyyy-MM-dd HH:mm")).ForeColor = Color.MediumSeaGreen
                    Else
                        lv.SubItems.Add("×").ForeColor = Color.OrangeRed
                    End If

                    If r("ConfirmTF") Then
                        lv.SubItems.Add(RcUserLib.fnFormatDateTime(r("ConfirmDate"), "yyyy-MM-dd HH:mm")).ForeColor = Color.MediumSeaGreen
                    Else
                        lv.SubItems.Add("×").ForeColor = Color.OrangeRed
                    End If

                    lv.SubItems.Add(RcUserLib.fnFormatDateTime(r("RegDate"), "yyyy-MM-dd HH:mm")).ForeColor = Color.MediumSeaGreen

                    lv = Nothing
                Next
            End If

        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            lvBizLog.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try

    End Sub

    ''' <summary>
    ''' Rebuilds lvStaffAttend and the calStaffAttend calendar from the same
    ''' CS_LOGINUSER_ATTEND_SELECT rows for the range in dtpAttendDate.
    ''' </summary>
    Private Sub UpdateList_StaffAttend()

        Dim i As Integer
        Dim lv As ListViewItem

        Dim sc As RiverSchedule.Data.AppointmentList

        ' Without a logged-in staff key there is nothing to query, so the list and calendar are
        ' left as they were.
        If VARS_LOGIN_LOGINUSER_KEY = 0 Then
            Exit Sub
        End If

        Dim wc As String = ""

        Try
            Me.Cursor = Cursors.WaitCursor

            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_LOGINUSER_ATTEND_SELECT",
                                             New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                             New SqlParameter("@LoginKey", VARS_LOGIN_LOGINUSER_KEY),
                                             New SqlParameter("@StartDate", dtpAttendDate.fnGetStartDate),
                                             New SqlParameter("@EndDate", dtpAttendDate.fnGetEndDate))


            lvStaffAttend.BeginUpdate()
            lvStaffAttend.Items.Clear()

            ' The calendar is moved to the start of the picked range before its appointments are
            ' replaced.
            calStaffAttend.setDate = dtpAttendDate.fnGetStartDate

            sc = New RiverSchedule.Data.AppointmentList

            Dim intCheckIN As Integer = 0
            Dim intCheckOUT As Integer = 0
            Dim dblTemp As Single = 0

            If dt.Rows.Count > 0 Then

                For Each r As DataRow In dt.Rows

                    ' Each row becomes a one-hour appointment starting at AttendDate, with the row
                    ' as its Tag. Only types 0 and 1 get a subject and colours; other types are
                    ' added without them.
                    Dim a As New RiverSchedule.Data.Appointment()
                    a.Tag = r
                    a.DateStart = r("AttendDate")
                    a.DateEnd = CDate(r("AttendDate")).AddHours(1)

                    ' Type 0 is a check-in and type 1 a check-out. LateEarlyTF picks between each
                    ' type's two labels, and the subject is the time as HH:mm followed by the
                    ' label.
                    Select Case CInt(r("AttendType"))
                        Case 0
                            If r("LateEarlyTF") Then
                                a.Subject = CDate(r("AttendDate")).ToString("HH:mm") + " 지각"
                            Else
                                a.Subject = CDate(r("AttendDate")).ToString("HH:mm") + " 출근"
                            End If
                            a.ColorTextBrush = New System.Drawing.SolidBrush(Color.DodgerBlue)
                            a.ColorBlockBrush = New System.Drawing.SolidBrush(Color.DodgerBlue)
                            a.ColorBlockBrushLight = New System.Drawing.SolidBrush(Color.White)

                        Case 1
                            If r("LateEarlyTF") Then
                                a.Subject = CDate(r("AttendDate")).ToString("HH:mm") + " 조퇴"
                            Else
                                a.Subject = CDate(r("AttendDate")).ToString("HH:mm") + " 퇴근"
                            End If
                            a.ColorTextBrush = New System.Drawing.SolidBrush(Color.OrangeRed)
                            a.ColorBlockBrush = New System.Drawing.SolidBrush(Color.OrangeRed)
                            a.ColorBlockBrushLight = New System.Drawing.SolidBrush(Color.White)
                    End Select

                    sc.Add(a)

                    lv = lvStaffAttend.Items.Add("", 0)
                    lv.UseItemStyleForSubItems = False
                    lv.Tag = New RcCode("", r)

                    ' The first column is only the day of the month, so the list relies on the
                    ' picked range to identify the month.
                    lv.Text = CDate(r("AttendDate")).Day.ToString
                    lv.SubItems.Add(CDate(r("AttendDate")).ToString("HH:mm"))
                    Select Case CInt(r("AttendType"))
                        Case 0
                            lv.SubItems.Add("출근").ForeColor = Color.DodgerBlue
                            If r("LateEarlyTF") Then
                                lv.SubItems.Add("지각").ForeColor = Color.OrangeRed
                            Else
                                lv.SubItems.Add("")
                            End If
                            ' Check-ins use image 7 and check-outs image 8. Each also adds to its
                            ' own counter.
                            lv.ImageIndex = 8
                            intCheckIN += 1
                        Case 1
                            lv.SubItems.Add("퇴근").ForeColor = Color.OrangeRed
                            If r("LateEarlyTF") Then
                                lv.SubItems.Add("조퇴").ForeColor = Color.OrangeRed
                            Else
                                lv.SubItems.Add("")
                            End If
                            lv.ImageIndex = 7
                            intCheckOUT += 1
                        ' Types -1 and -2 add two empty subitems here, as types 0 and 1 add two, so
                        ' the temperature on these rows stays in its own column.
                        Case -2, -1
                            lv.SubItems.Add("")
                            lv.SubItems.Add("")
                    End Select

                    ' Multiplying by 10, rounding with CInt and dividing by 10 rounds to one
                    ' decimal; for example, 36.54 gives 365.4, then 365, then 36.5.
                    dblTemp = (CInt((r("BodyTemp") * 10)) / 10)
                    ' A value of 0 leaves the column blank. Values below 37.5 show in
                    ' MediumSeaGreen and 37.5 or above in OrangeRed, formatted with two integer
                    ' digits and the degree sign.
                    If dblTemp = 0.0 Then
                        lv.SubItems.Add("")
                    ElseIf dblTemp < 37.5 Then
                        lv.SubItems.Add(dblTemp.ToString("00.0℃")).ForeColor = Color.MediumSeaGreen
                    Else
                        lv.SubItems.Add(dblTemp.ToString("00.0℃")).ForeColor = Color.OrangeRed
                    End If

                    lv = Nothing
                Next

            End If

            ' The appointments are sorted before being handed to the calendar as one list.
            sc.SortAppointments()

            calStaffAttend.getCalendar.Appointments = sc

        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            lvStaffAttend.EndUpdate()
            ' The calendar is repainted in Finally, so it is redrawn even when loading failed
            ' partway.
            calStaffAttend.getCalendar.Invalidate()
            Me.Cursor = Cursors.Default
        End Try

    End Sub

    ''' <summary>
    ''' Rebuilds lvStaffHoliday from CS_LOGINUSER_HOLIDAY_SELECT for the range in dtpHolidayDate. It
    ''' exits early when no staff key is logged in.
    ''' </summary>
    Private Sub UpdateList_StaffHoliday()

        Dim i As Integer
        Dim lv As ListViewItem

        If VARS_LOGIN_LOGINUSER_KEY = 0 Then
            Exit Sub
        End If

        Dim wc As String = ""

        Try
            Me.Cursor = Cursors.WaitCursor

            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_LOGINUSER_HOLIDAY_SELECT",
                                             New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                             New SqlParameter("@LoginKey", VARS_LOGIN_LOGINUSER_KEY),
                                             New SqlParameter("@StartDate", dtpHolidayDate.fnGetStartDate),
                                             New SqlParameter("@EndDate", dtpHolidayDate.fnGetEndDate))


            lvStaffHoliday.BeginUpdate()
            lvStaffHoliday.Items.Clear()

            Dim dblApprove As Single = 0

            If dt.Rows.Count > 0 Then

                For Each r As DataRow In dt.Rows

                    lv = lvStaffHoliday.Items.Add("", 0)
                    lv.UseItemStyleForSubItems = False
                    lv.Tag = New RcCode("", r)

                    ' HolidayDiv values 1 to 8 map to fixed labels. Any other value leaves the
                    ' first column empty.
                    Select Case CInt(r("HolidayDiv"))
                        Case 1
                            lv.Text = "연차"
                        Case 2
                            lv.Text = "월차"
                        Case 3
                            lv.Text = "경조"
                        Case 4
                            lv.Text = "공가"
                        Case 5
                            lv.Text = "병가"
                        Case 6
                            lv.Text = "포상"
                        Case 7
                            lv.Text = "특별"
                        Case 8
                            lv.Text = "기타"
                    End Select
                    ' The four known status strings each get their own colour. Any other status is
                    ' shown as stored, in the default colour.
                    Select Case r("HolidayStatus").ToString
                        Case "신청"
                            lv.SubItems.Add("신청").ForeColor = Color.DodgerBlue
                        Case "승인"
                            lv.SubItems.Add("승인").ForeColor = Color.MediumSeaGreen
                            ' Only approved rows add their UseDays to dblApprove.
                            dblApprove += r("UseDays")
                        Case "반려"
                            lv.SubItems.Add("반려").ForeColor = Color.OrangeRed
                        Case "취소"
                            lv.SubItems.Add("취소").ForeColor = Color.Silver
                        Case Else
                            lv.SubItems.Add(r("HolidayStatus").ToString)
                    End Select

                    lv.SubItems.Add(RcUserLib.fnFormatDate(r("StartDate")))
                    lv.SubItems.Add(RcUserLib.fnFormatDate(r("EndDate")))
                    lv.SubItems.Add(r("UseDays").ToString)

                    lv.SubItems.Add(r("UseReason").ToString)
                    lv.SubItems.Add(r("EmergencyCall").ToString)
                    lv.SubItems.Add(RcUserLib.fnFormatDate(r("ApplyDate")))

                    lv = Nothing
                Next


            End If


        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            lvStaffHoliday.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try

    End Sub

    ''' <summary>
    ''' Rebuilds lvStaffPay from CS_LOGINUSER_PAY_SELECT for the range in dtpStaffPay, one row per
    ''' pay date. It exits early when no staff key is logged in.
    ''' </summary>
    Private Sub UpdateList_StaffPay()

        Dim i As Integer
        Dim lv As ListViewItem

        If VARS_LOGIN_LOGINUSER_KEY = 0 Then
            Exit Sub
        End If

        Dim wc As String = ""

        Try
            Me.Cursor = Cursors.WaitCursor

            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_LOGINUSER_PAY_SELECT",
                                             New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                             New SqlParameter("@LoginKey", VARS_LOGIN_LOGINUSER_KEY),
                                             New SqlParameter("@StartDate", dtpStaffPay.fnGetStartDate),
                                             New SqlParameter("@EndDate", dtpStaffPay.fnGetEndDate))


            lvStaffPay.BeginUpdate()
            lvStaffPay.Items.Clear()

            If dt.Rows.Count > 0 Then

                For Each r As DataRow In dt.Rows
                    lv = lvStaffPay.Items.Add("", 0)
                    lv.UseItemStyleForSubItems = False
                    lv.Tag = New RcCode("", r)

                    lv.Text = RcUserLib.fnFormatDate(r("PayDate"))
                    lv.SubItems.Add(r("PayYearMonth").ToString)

                    ' The four amount columns pass through fnFormatComma, which gives them
                    ' thousands separators.
                    lv.SubItems.Add(RcUserLib.fnFormatComma(r("SalaryBase")))
                    lv.SubItems.Add(RcUserLib.fnFormatComma(r("SalaryAllowance")))
                    lv.SubItems.Add(RcUserLib.fnFormatComma(r("SalaryDeduction")))
                    lv.SubItems.Add(RcUserLib.fnFormatComma(r("SalaryRealPay")))

                    lv = Nothing
                Next
            End If


        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            lvStaffPay.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try

    End Sub

    ''' <summary>
    ''' Rebuilds lvBoardDiv with a fixed first item for all boards, followed by one item per
    ''' category from CS_BOARD_CATEGORY_SELECT.
    ''' </summary>
    Private Sub UpdateList_BoardCategory()

        Dim i As Integer
        Dim lv As ListViewItem = Nothing

        Try
            Me.Cursor = Cursors.WaitCursor

            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_BOARD_CATEGORY_SELECT",
                                            New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY))


            lvBoardDiv.BeginUpdate()
            lvBoardDiv.Items.Clear()

            '//----- 전체게시물 -----
            lv = lvBoardDiv.Items.Add("", 0)
            lv.UseItemStyleForSubItems = False
            ' The all-boards item carries an RcCode built without a DataRow, which sets it apart
            ' from the category items after it.
            lv.Tag = New RcCode("")
            lv.Text = "전체게시판"
            lv.SubItems.Add("")
            lv = Nothing


            If dt.Rows.Count > 0 Then
                Dim strNewTF As String

                For Each r As DataRow In dt.Rows
                    lv = lvBoardDiv.Items.Add("", 0)
                    lv.UseItemStyleForSubItems = False
                    lv.Tag = New RcCode("", r)

                    lv.Text = r("CategoryName").ToString

                    ' A category whose latest article is less than 48 hours old, measured from the
                    ' current time rather than by calendar day, gets image 1.
                    If r("RecentRegDate") > Now.AddDays(-2) Then
                        lv.ImageIndex = 1
                    End If
                    ' The article count is shown in brackets and in Silver beside the category
                    ' name.
                    lv.SubItems.Add("(" & RcUserLib.fnFormatComma(r("ArticleCount").ToString) & ")").ForeColor = Color.Silver

                    lv = Nothing
                Next

                ' Item 0 is the all-boards entry. It is selected only when at least one category
                ' was returned.
                lvBoardDiv.Items(0).Selected = True
            End If


        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            lvBoardDiv.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try

    End Sub

End Class
