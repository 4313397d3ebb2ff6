' Records a new leave request for one staff member, or edits an existing one, in a dialog. On load
' it fills the read-only staff fields and the leave balance from one stored procedure, and then
' fills the request fields from a second procedure, but only when a holiday key above zero was
' passed. The eight leave-type check boxes behave as a single choice. The start and end pickers
' keep start no later than end and recompute the day count. OK sends every field to one insert
' procedure and sets DialogResult to OK when the procedure returns a positive value.
Imports System.Data.SqlClient
Imports RiverControl

Public Class frmStaffHolidayAdd

    Dim intLoginKey As Integer = 0, intHolidayKey As Integer = 0
    Dim FORM_LOAD_COMPLETE_TF As Boolean = False


    ''' <summary>
    ''' Omitting HolidayKey leaves it at 0, which opens the form in new-request mode.
    ''' </summary>
    Public Sub New(ByVal LoginKey As Integer, Optional ByVal HolidayKey As Integer = 0)

        ' 이 호출은 디자이너에 필요합니다.
        InitializeComponent()

        ' InitializeComponent() 호출 뒤에 초기화 코드를 추가하세요.
        intLoginKey = LoginKey
        intHolidayKey = HolidayKey

    End Sub

    Private Sub frmStaffHolidayAdd_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        update_staff()

        FORM_LOAD_COMPLETE_TF = True

        ' Request fields are loaded only when editing; a new request keeps the designer defaults.
        If intHolidayKey > 0 Then
            update_attend()
        End If

    End Sub

    Private Sub update_staff()
        Try
            Me.Cursor = Cursors.WaitCursor

            ' @UserKey is the logged-in user and @LoginKey the staff member shown. If no row comes
            ' back, the fields stay blank; if several rows come back, the last row's values
            ' remain.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_LOGINUSER_SELECT_DETAIL", New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                                                             New SqlParameter("@LoginKey", intLoginKey))
            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    txtStaffCode.Text = dr("StaffCode").ToString
                    txtLoginGroupName.Text = (dr("LoginGroupName").ToString & " " & dr("LoginGradeName").ToString).Trim
                    txtLoginName.Text = (dr("LoginName").ToString & " " & dr("LoginPositionName").ToString).Trim
                    txtStartDate.Text = RcUserLib.fnFormatDate(dr("StartDate"))
                    Dim HolidayCount As Integer = dr("HolidayCount")

                    ' A HolidayCount of -1 means the entitlement is derived from service years.
                    ' DateDiff with Year counts calendar-year boundaries crossed, not full years,
                    ' so a December start counts as 1 year the following January.
                    If HolidayCount = -1 Then
                        If DateDiff(DateInterval.Year, dr("StartDate"), Now) < 1 Then
                            HolidayCount = 0
                        Else
                            ' For y counted years the entitlement is (y-1)/2+15, capped at 25.
                            ' CInt rounds halves to even, so y=1 gives 15, y=2 gives 15.5 and then
                            ' 16, y=4 gives 16.5 and then 16, and y=20 gives 24.5 and then 24. The
                            ' cap of 25 is reached at y=21.
                            HolidayCount = Math.Min(CInt(((DateDiff(DateInterval.Year, dr("StartDate"), Now) - 1) / 2) + 15), 25)
                        End If
                    End If
                    ' The text shows days used over days entitled, for example "3 / 15일".
                    txtHolidayInfo.Text = dr("HoliUseDays") & " / " & HolidayCount.ToString & "일"

                Next
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally

            Me.Cursor = Cursors.Default
        End Try
    End Sub
    Private Sub update_attend()
        Try
            Me.Cursor = Cursors.WaitCursor

            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_LOGINUSER_HOLIDAY_SELECT", New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                                                         New SqlParameter("@LoginKey", intLoginKey),
                                                                         New SqlParameter("@HolidayKey", intHolidayKey))

            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows

                    ' Codes 1 to 8 map to the matching box. Any other code leaves every box
                    ' unchecked.
                    Select Case CInt(dr("HolidayDiv"))
                        Case 1
                            chkHolidayDiv1.Checked = True
                        Case 2
                            chkHolidayDiv2.Checked = True
                        Case 3
                            chkHolidayDiv3.Checked = True
                        Case 4
                            chkHolidayDiv4.Checked = True
                        Case 5
                            chkHolidayDiv5.Checked = True
                        Case 6
                            chkHolidayDiv6.Checked = True
                        Case 7
                            chkHolidayDiv7.Checked = True
                        Case 8
                            chkHolidayDiv8.Checked = True
                    End Select

                    ' Setting the start before the end means that a stored start later than the
                    ' current end first pushes the end forward. The stored end then replaces it.
                    dtpStartDate.Value = dr("StartDate")
                    dtpEndDate.Value = dr("EndDate")
                    ' This line runs after both pickers are set, so the stored UseDays overwrites
                    ' the count that their ValueChanged handlers calculated.
                    txtUseDays.Text = dr("UseDays")
                    txtUseReason.Text = dr("UseReason")
                    txtEmergencyCall.Text = dr("EmergencyCall")
                    txtEtcMemo.Text = dr("EtcMemo")
                    dtpApplyDate.Value = dr("ApplyDate")

                Next
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally

            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Function fnFormValidCheck() As Boolean
        ' The panel and buttons are disabled before the save so that no second click starts
        ' another one. A False result makes the caller re-enable them, and after a save the
        ' Finally block re-enables them.
        pnlMain.Enabled = False : btnOk.Enabled = False : btnCancel.Enabled = False

        Return True
    End Function

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        Dim rtnVal As Integer = 0

        If fnFormValidCheck() = False Then
            pnlMain.Enabled = True : btnOk.Enabled = True : btnCancel.Enabled = True
            Exit Sub
        End If

        Try
            Me.Cursor = Cursors.WaitCursor

            ' If no box is checked the code stays 0. If several are checked, the highest number
            ' wins because each later If overrides the earlier ones.
            Dim iHolidayDiv As Integer = 0
            If chkHolidayDiv1.Checked = True Then iHolidayDiv = 1
            If chkHolidayDiv2.Checked = True Then iHolidayDiv = 2
            If chkHolidayDiv3.Checked = True Then iHolidayDiv = 3
            If chkHolidayDiv4.Checked = True Then iHolidayDiv = 4
            If chkHolidayDiv5.Checked = True Then iHolidayDiv = 5
            If chkHolidayDiv6.Checked = True Then iHolidayDiv = 6
            If chkHolidayDiv7.Checked = True Then iHolidayDiv = 7
            If chkHolidayDiv8.Checked = True Then iHolidayDiv = 8


            ' One procedure serves both insert and update, told apart by @HolidayKey being 0 or
            ' not. Success is read from a positive scalar return.
            rtnVal = DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_LOGINUSER_HOLIDAY_INSERT", New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                                                       New SqlParameter("@HolidayKey", intHolidayKey),
                                                                       New SqlParameter("@LoginKey", intLoginKey),
                                                                       New SqlParameter("@HolidayDiv", iHolidayDiv),
                                                                       New SqlParameter("@StartDate", dtpStartDate.Value),
                                                                       New SqlParameter("@EndDate", dtpEndDate.Value),
                                                                       New SqlParameter("@UseDays", txtUseDays.GetMoneyValue),
                                                                       New SqlParameter("@UseReason", txtUseReason.Text),
                                                                       New SqlParameter("@EmergencyCall", txtEmergencyCall.Text),
                                                                       New SqlParameter("@EtcMemo", txtEtcMemo.Text),
                                                                       New SqlParameter("@ApplyDate", dtpApplyDate.Value))

            If rtnVal > 0 Then


                If intHolidayKey = 0 Then
                    fnAddWorking(WORK_INSERT, "휴가 등록", 0, 0, 0, 0, False)
                    ShowMsg("휴가 등록이 완료되었습니다.", MsgBoxStyle.Information)
                Else
                    fnAddWorking(WORK_UPDATE, "휴가 수정", 0, 0, 0, 0, False)
                    ShowMsg("휴가 수정이 완료되었습니다.", MsgBoxStyle.Information)
                End If

                Me.DialogResult = DialogResult.OK
                ' For a modal dialog, setting DialogResult already closes the form, so an explicit
                ' Close is needed only when the form is modeless.
                If Not Me.Modal Then Me.Close()


            Else

                ' A non-positive return keeps the dialog open with the entries intact so the user
                ' can retry.
                ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)

            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            pnlMain.Enabled = True : btnOk.Enabled = True : btnCancel.Enabled = True


            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' One handler serves all eight boxes. It clears every box and then checks the sender, so the
    ''' boxes act like radio buttons. Clicking the box that is already checked leaves it checked.
    ''' </summary>
    Private Sub chkHolidayDiv_CheckClick(sender As Object) Handles chkHolidayDiv1.CheckClick, chkHolidayDiv8.CheckClick, chkHolidayDiv7.CheckClick, chkHolidayDiv6.CheckClick, chkHolidayDiv5.CheckClick, chkHolidayDiv4.CheckClick, chkHolidayDiv3.CheckClick, chkHolidayDiv2.CheckClick
        chkHolidayDiv1.Checked = False
        chkHolidayDiv2.Checked = False
        chkHolidayDiv3.Checked = False
        chkHolidayDiv4.Checked = False
        chkHolidayDiv5.Checked = False
        chkHolidayDiv6.Checked = False
        chkHolidayDiv7.Checked = False
        chkHolidayDiv8.Checked = False
        sender.Checked = True
    End Sub

    Private Sub dtpStartDate_ValueChanged(sender As Object, e As EventArgs) Handles dtpStartDate.ValueChanged

        ' Moving the end date raises dtpEndDate_ValueChanged. That handler finds the dates equal
        ' and recalculates too, so the count is computed twice, with the same result.
        If DateTime.Compare(dtpStartDate.Value, dtpEndDate.Value) > 0 Then
            dtpEndDate.Value = dtpStartDate.Value
        End If

        sbCalcUseDays()
    End Sub

    Private Sub dtpEndDate_ValueChanged(sender As Object, e As EventArgs) Handles dtpEndDate.ValueChanged
        If DateTime.Compare(dtpStartDate.Value, dtpEndDate.Value) > 0 Then
            dtpStartDate.Value = dtpEndDate.Value
        End If

        sbCalcUseDays()
    End Sub

    Private Sub sbCalcUseDays()
        ' The count is inclusive: the same start and end day gives 1, and a start on the 3rd with
        ' an end on the 5th gives 3. Weekends are not excluded.
        txtUseDays.Text = DateDiff(DateInterval.Day, dtpStartDate.Value, dtpEndDate.Value) + 1
    End Sub
End Class
