' Shows a staff member's remaining holiday balance and lets a new holiday request be entered, or
' an existing one (non-zero HolidayKey) be reloaded and resubmitted. On load, update_staff fills
' the name and balance, then update_attend fills the request fields. The date pickers keep start
' no later than end and recompute the inclusive day count. btnOk_Click saves through a single
' procedure, logs the work, and may push notifications. Both loaders reuse the shared dt field, so
' each call overwrites the previous result.
Imports System.Data.SqlClient

Public Class frmStaffHolidayRequest : Inherits frm00ShowDialog

    Private intLoginKey As Integer = 0
    ''' <summary>
    ''' Zero means a new request; any other value is the key of the request to reload and resubmit.
    ''' </summary>
    Private intHolidayKey As Integer = 0

    Public Sub New(ByVal LoginKey As Integer, Optional ByVal HolidayKey As Integer = 0)

        ' 이 호출은 디자이너에 필요합니다.
        InitializeComponent()

        ' InitializeComponent() 호출 뒤에 초기화 코드를 추가하세요.
        intLoginKey = LoginKey
        intHolidayKey = HolidayKey
    End Sub

    Private FORM_LOAD_COMPLETE_TF As Boolean = False

    Private Sub frmStaffHolidayAdd_Load(sender As Object, e As EventArgs) Handles Me.Load

        ' The staff balance loads before the request, and the request loads only for a non-zero
        ' key.
        update_staff()

        FORM_LOAD_COMPLETE_TF = True

        If intHolidayKey > 0 Then update_attend()

    End Sub

    Private Sub update_staff()
        Try
            Me.Cursor = Cursors.WaitCursor

            dt = DBCONN.fnGetExecProcSelect(SV_MAIN, "CS_LOGINUSER_SELECT_DETAIL",
                                            {New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                            New SqlParameter("@LoginKey", intLoginKey)})
            ' With several rows, each one overwrites the text boxes, so the last row is what
            ' shows.
            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    txtLoginName.Text = (dr("LoginName").ToString + " " + dr("LoginPositionName").ToString).Trim
                    Dim Holiday = CInt(dr("HolidayCount"))
                    ' A HolidayCount of -1 means the entitlement is computed from StartDate; any
                    ' other value is used as stored.
                    If Holiday = -1 Then
                        ' DateDiff by year counts calendar-year boundaries crossed, not full
                        ' anniversaries, so a start on Dec 31 already counts as 1 on Jan 1.
                        If DateDiff(DateInterval.Year, CDate(dr("StartDate")), Now(), FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1) < 1 Then
                            Holiday = 0
                        Else
                            ' Floating division, then CInt with half-to-even rounding, then a cap
                            ' of 25. For example, 1 year gives 15, 2 years gives 15.5 and rounds
                            ' to 16, and 4 years gives 16.5 and also rounds to 16. The cap is
                            ' reached at 21 years.
                            Holiday = Math.Min(CInt(((DateDiff(DateInterval.Year, CDate(dr("StartDate")), Now(), FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1) - 1) / 2) + 15), 25)
                        End If
                    End If
                    ' Remaining balance is the entitlement minus days already used, shown with the
                    ' "일" suffix.
                    txtHolidayInfo.Text = (Holiday - dr("HoliUseDays")) & "일"
                Next
            End If

        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try

    End Sub

    Private Sub update_attend()
        Try
            Me.Cursor = Cursors.WaitCursor

            dt = DBCONN.fnGetExecProcSelect(SV_MAIN, "CS_LOGINUSER_HOLIDAY_SELECT",
                                            {New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                            New SqlParameter("@LoginKey", intLoginKey),
                                            New SqlParameter("@HolidayKey", intHolidayKey)})
            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    ' A HolidayDiv outside 1 to 8 leaves every option unchecked.
                    Select Case CInt(dr("HolidayDiv"))
                        Case 1 : chkHolidayDiv1.Checked = True
                        Case 2 : chkHolidayDiv2.Checked = True
                        Case 3 : chkHolidayDiv3.Checked = True
                        Case 4 : chkHolidayDiv4.Checked = True
                        Case 5 : chkHolidayDiv5.Checked = True
                        Case 6 : chkHolidayDiv6.Checked = True
                        Case 7 : chkHolidayDiv7.Checked = True
                        Case 8 : chkHolidayDiv8.Checked = True
                    End Select
                    ' Setting the pickers fires their ValueChanged handlers, which overwrite
                    ' txtUseDays. The stored UseDays is assigned afterwards so it wins.
                    dtpStartDate.Value = CDate(dr("StartDate"))
                    dtpEndDate.Value = CDate(dr("EndDate"))
                    txtUseDays.Text = CStr(dr("UseDays"))
                    txtUseReason.Text = CStr(dr("UseReason"))
                    txtEmergencyCall.Text = CStr(dr("EmergencyCall"))

                Next
            End If

        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try

    End Sub

    Private Function fnFormValidCheck() As Boolean

        ' Locks the form while saving and always returns True. The caller re-enables the controls
        ' on False, and the Finally block in btnOk_Click re-enables them otherwise.
        pnlMain.Enabled = False
        btnOk.Enabled = False
        btnCancel.Enabled = False

        Return True

    End Function

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        If fnFormValidCheck() = False Then
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Exit Sub
        End If
        Try
            Me.Cursor = Cursors.WaitCursor

            ' The last checked option wins. With none checked, 0 is sent.
            Dim intDiv As Integer = 0
            If chkHolidayDiv1.Checked Then intDiv = 1
            If chkHolidayDiv2.Checked Then intDiv = 2
            If chkHolidayDiv3.Checked Then intDiv = 3
            If chkHolidayDiv4.Checked Then intDiv = 4
            If chkHolidayDiv5.Checked Then intDiv = 5
            If chkHolidayDiv6.Checked Then intDiv = 6
            If chkHolidayDiv7.Checked Then intDiv = 7
            If chkHolidayDiv8.Checked Then intDiv = 8

            ' The same procedure serves both insert and update: HolidayKey 0 creates a request,
            ' otherwise the keyed one is replaced. Status is always "신청". A result greater than 0
            ' means success.
            Dim ReturnValue As Integer = DBCONN.fnGetExecProcScalar(SV_MAIN, "CS_LOGINUSER_HOLIDAY_INSERT",
                                           {New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                             New SqlParameter("@HolidayKey", intHolidayKey),
                                             New SqlParameter("@LoginKey", intLoginKey),
                                             New SqlParameter("@HolidayStatus", "신청"),
                                             New SqlParameter("@HolidayDiv", intDiv),
                                             New SqlParameter("@StartDate", dtpStartDate.Value),
                                             New SqlParameter("@EndDate", dtpEndDate.Value),
                                             New SqlParameter("@UseDays", txtUseDays.GetMoneyValue),
                                             New SqlParameter("@UseReason", txtUseReason.Text),
                                             New SqlParameter("@EmergencyCall", txtEmergencyCall.Text),
                                             New SqlParameter("@EtcMemo", ""),
                                             New SqlParameter("@ApplyDate", Now())})

            If ReturnValue > 0 Then
                Dim FcmTitle As String = ""
                Dim FcmMsg As String = ""
                ' The key, not the result, decides whether the message, work-log entry and notice
                ' describe a new request or a change.
                If intHolidayKey = 0 Then
                    FcmTitle = "휴가신청"
                    FcmMsg = txtLoginName.Text + "님께서 " + dtpStartDate.Value.ToString("MM월 dd일") + "부터 " + txtUseDays.Text + "일간 휴가를 신청하였습니다."
                    Call FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_INSERT, "휴가 신청", 0, 0, 0, 0, False)
                    Call FUNC_MSGBOX.ShowMsg("휴가 신청이 완료되었습니다.", MsgBoxStyle.Information)
                Else
                    FcmTitle = "휴가신청수정"
                    FcmMsg = txtLoginName.Text + "님께서 " + dtpStartDate.Value.ToString("MM월 dd일") + "부터 " + txtUseDays.Text + "일간 휴가를 변경하였습니다."
                    Call FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_UPDATE, "휴가 신청 수정", 0, 0, 0, 0, False)
                    Call FUNC_MSGBOX.ShowMsg("휴가 신청이 수정되었습니다.", MsgBoxStyle.Information)
                End If
                ' Push notifications are sent only outside test mode and for non-admin users. Each
                ' registration ID is sent to only when it is non-empty.
                If VARS_LOGIN_TEST_MODE_TF = False And VARS_ADMIN_TF = False Then
                    Dim FCMUtil As New RiverControl.rcFcm(VARS_FCM_APIKEY, VARS_FCM_SENDERID)
                    If VARS_LOGIN_USER_REGID_ADMIN.Length > 0 Then
                        Call FCMUtil.SendNotify(VARS_LOGIN_USER_REGID_ADMIN, FcmTitle, FcmMsg, Nothing)
                    End If
                    If VARS_LOGIN_USER_REGID.Length > 0 Then
                        Call FCMUtil.SendNotify(VARS_LOGIN_USER_REGID, FcmTitle, FcmMsg, Nothing)
                    End If
                End If

                ' Setting DialogResult ends a modal dialog. A modeless form has to be closed
                ' explicitly.
                DialogResult = DialogResult.OK
                If Me.Modal = False Then Me.Close()
            Else
                Call FUNC_MSGBOX.ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
            End If

        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            ' Runs even after success or an exception, so the controls are unlocked whether or not
            ' the form is closing.
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Me.Cursor = Cursors.Default
        End Try

    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click

        Me.Close()

    End Sub

    ''' <summary>
    ''' Makes the eight checkboxes act as one exclusive choice. Clicking the already checked box
    ''' leaves it checked, so one option stays selected.
    ''' </summary>
    Private Sub chkHolidayDiv_CheckClick(sender As Object) Handles chkHolidayDiv1.CheckClick, chkHolidayDiv2.CheckClick, chkHolidayDiv3.CheckClick, chkHolidayDiv4.CheckClick, chkHolidayDiv5.CheckClick, chkHolidayDiv6.CheckClick, chkHolidayDiv7.CheckClick, chkHolidayDiv8.CheckClick
        chkHolidayDiv1.Checked = False
        chkHolidayDiv2.Checked = False
        chkHolidayDiv3.Checked = False
        chkHolidayDiv4.Checked = False
        chkHolidayDiv5.Checked = False
        chkHolidayDiv6.Checked = False
        chkHolidayDiv7.Checked = False
        chkHolidayDiv8.Checked = False
        ' sender is Object, so Checked is resolved by late binding at run time.
        sender.Checked = True
    End Sub

    Private Sub dtpStartDate_ValueChanged(sender As Object, e As EventArgs) Handles dtpStartDate.ValueChanged
        ' Pulling the end date forward fires dtpEndDate_ValueChanged. That handler then finds the
        ' dates equal and makes no further change, so there is no loop.
        If dtpStartDate.Value > dtpEndDate.Value Then dtpEndDate.Value = dtpStartDate.Value
        Call sbCalcUseDays()
    End Sub

    Private Sub dtpEndDate_ValueChanged(sender As Object, e As EventArgs) Handles dtpEndDate.ValueChanged
        ' Mirrors the start handler by pulling the start date back so that start is never later
        ' than end.
        If dtpStartDate.Value > dtpEndDate.Value Then dtpStartDate.Value = dtpEndDate.Value
        Call sbCalcUseDays()
    End Sub

    Private Sub sbCalcUseDays()
        ' Inclusive count: a Mar 3 to Mar 5 range gives a DateDiff of 2 plus 1, so 3 days.
        txtUseDays.Text = CStr(DateDiff(DateInterval.Day, dtpStartDate.Value, dtpEndDate.Value, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1) + 1)
    End Sub
End Class
