''' <summary>
''' Edits one member's locker assignment in a modal dialog. The constructor stores the member key,
''' which is used both to read the current locker row and to save the edited values through stored
''' procedures. On load, permission flags from global settings decide whether the OK button is
''' shown, then the controls are filled from the database. OK checks and clamps the input, saves it,
''' writes a work-log entry and closes the dialog with OK only when the save reports success. Two
''' checkbox handlers keep the locker panel and the end-date picker enabled only while their
''' checkbox allows it.
''' </summary>
Public Class frmMemberLockerModify
    Private intMemberKey As Integer = 0

#Region " INITI SETTING "

    Sub New(ByVal InMemberKey As Integer)
        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        intMemberKey = InMemberKey

    End Sub
    ''' <summary>
    ''' Permissions are applied before the data is read. Neither step depends on the other's output,
    ''' because update_locker only writes control values.
    ''' </summary>
    Private Sub frmMemberLockerModify_Load(sender As Object, e As EventArgs) Handles Me.Load

        Call sbInitCombo()

        Call sbInitPermit()

        update_locker()

    End Sub
    Private Sub sbInitPermit()

        ' Inside the designer the global settings are not read, so the form still opens there with
        ' its designer-time control states.
        If DesignMode = False Then


            Dim USABLE_MEMBER_LIST As Boolean = VARS_ADMIN_TF

            Dim USABLE_ADMIN_OWNER_LIST As Boolean = VARS_LOGIN_LOGINUSER_KEY > 0 And VARS_ADMIN_PERMIT_TF = False
            '토탈업체총괄관리자, 업체관리는 총괄관리자만 생성 가능
            Dim VISIBLE_COMPANY_LIST As Boolean = VARS_USE_COMPANY_TF = True
            Dim USABLE_COMPANY_LIST As Boolean = VARS_USE_COMPANY_TF = True

            Dim VISIBLE_MEMBER_LOCKER As Boolean = VARS_USE_LOCKER_TF
            Dim USABLE_MEMBER_LOCKER As Boolean = VARS_USE_LOCKER_TF

            Dim VISIBLE_MEMBER_PAYMENT_TIME As Boolean = VARS_USE_PAYMENT_TF
            Dim USABLE_MEMBER_PAYMENT_TIME As Boolean = VARS_MENU_MEMBER_PAYMENT_TF
            Dim USABLE_MEMBER_PAYMENT_TIME_BUTTON As Boolean = VARS_MENU_MEMBER_PAYMENT_TF And VARS_USE_PAYMENT_TF

            Dim paymentRentCount As Integer = VARS_PAYMENT_RENT_COUNT
            Dim paymentServiceCount As Integer = VARS_PAYMENT_SERVICE_COUNT

            Dim USABLE_MEMO_SELECT As Boolean = VARS_USE_MEMO_TF
            Dim USABLE_MEMO_INSERT As Boolean = VARS_USE_MEMO_TF

            Dim USABLE_RESERVE_LIST As Boolean = VARS_USE_RESERVE_TF
            Dim VISIBLE_RESERVE_LIST As Boolean = VARS_MENU_RESERVE_TF

            Dim USABLE_COUNSEL_LIST As Boolean = VARS_USE_COUNSEL_TF
            Dim VISIBLE_COUNSEL_LIST As Boolean = VARS_MENU_COUNSEL_TF

            Dim USABLE_ATTEND_LIST As Boolean = VARS_USE_ATTEND_TF
            Dim VISIBLE_ATTEND_LIST As Boolean = VARS_MENU_ATTEND_TF

            Dim USABLE_POINT_LIST As Boolean = VARS_USE_POINT_TF
            Dim VISIBLE_POINT_LIST As Boolean = VARS_MENU_POINT_TF

            Dim USABLE_FILE_LIST As Boolean = VARS_USE_FILE_TF
            Dim VISIBLE_FILE_LIST As Boolean = VARS_MENU_FILE_TF
            Dim USABLE_FILE_INSERT As Boolean = VARS_USE_FILE_TF

            Dim USABLE_LOGIS_LIST As Boolean = VARS_USE_LOGIS_TF
            Dim VISIBLE_LOGIS_LIST As Boolean = VARS_MENU_LOGIS_TF
            Dim USABLE_LOGIS_INSERT As Boolean = VARS_USE_LOGIS_TF And VARS_MENU_LOGIS_TF

            Dim USABLE_MEMBER_INSERT As Boolean = VARS_PERMIT_MEMBER_ADD_TF
            Dim USABLE_MEMBER_REMOVE As Boolean = VARS_PERMIT_MEMBER_REMOVE_TF
            Dim USABLE_INFO_INSERT As Boolean = VARS_PERMIT_INFO_ADD_TF
            ' Of the flags computed in this block, only this one reaches a control. Without
            ' info-add permission the OK button is both disabled and hidden, so the dialog becomes
            ' read-only.
            btnOk.Enabled = VARS_PERMIT_INFO_ADD_TF
            btnOk.Visible = VARS_PERMIT_INFO_ADD_TF
            Dim USABLE_INFO_REMOVE As Boolean = VARS_PERMIT_INFO_REMOVE_TF

            Dim USABLE_SMS_TF As Boolean = VARS_SMS_TF
            Dim USABLE_EXCEL_TF As Boolean = VARS_EXCEL_TF
            Dim USABLE_PRINT_TF As Boolean = VARS_PRINT_TF
            Dim USABLE_PRINT_FORM_TF As Boolean = VARS_PRINT_FORM_TF

            Dim USABLE_DASH_PAYMENT_TF As Boolean = VARS_MENU_PAYMENT_TF
            Dim USABLE_DASH_STATUS_TF As Boolean = VARS_MENU_STATUS_TF
            Dim USABLE_DASH_PRODUCT_TF As Boolean = VARS_MENU_PRODUCT_TF

            Dim USABLE_STOCK_LIST As Boolean = VARS_USE_STOCK_TF
            Dim VISIBLE_STOCK_LIST As Boolean = VARS_MENU_STOCK_TF

            Dim USABLE_AGENT_LIST As Boolean = VARS_USE_AGENT_TF
            Dim VISIBLE_AGENT_LIST As Boolean = VARS_MENU_AGENT_TF

            '토탈업체총괄관리자, 업체관리는 총괄관리자만 생성 가능

            Dim VISIBLE_ACCOUNT_LIST As Boolean = VARS_MENU_ACCOUNT_TF
            Dim USABLE_NONMEMBER_LIST As Boolean = VARS_USE_NONMEMBER_TF

            Dim USABLE_CID As Boolean = VAR_CID_OPEN

            Dim USABLE_KAKAO_SEND As Integer = VARS_KAKAO_SENDER_KEY.Length

            Dim TEST_MODE As Boolean = VARS_LOGIN_TEST_MODE_TF

        End If

    End Sub
    Private Sub sbInitCombo()


    End Sub

#End Region

#Region " SUB,FUNCTION "

    Private Sub update_locker()

        Try

            Cursor = Cursors.WaitCursor

            ' The select is scoped by the logged-in user and the all-member and all-group flags as
            ' well as the member key, so a member outside the user's scope can return no rows and
            ' leave the controls at their defaults.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_LOCKER_SELECT",
                                            New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                            New SqlClient.SqlParameter("@AllMemberTF", VARS_ALL_MEMBER_TF),
                                            New SqlClient.SqlParameter("@AllGroupTF", VARS_ALL_GROUP_TF),
                                            New SqlClient.SqlParameter("@LoginUserKey", VARS_LOGIN_LOGINUSER_KEY),
                                            New SqlClient.SqlParameter("@MemberKey", intMemberKey))
            If dt.Rows.Count > 0 Then
                ' Every row is copied into the same controls, so if several rows come back the
                ' last one's values are what remain.
                For Each row As DataRow In dt.Rows

                    ' Setting Checked here fires the CheckedChanged handlers whenever the value
                    ' actually changes, which also enables or disables the locker panel and the
                    ' date picker.
                    chkLockerTF.Checked = CBool(row("LockerTF"))
                    ' Stored gender codes 0, 1 and 2 map to the three radio buttons, and
                    ' btnOk_Click maps them back the same way. Any other code leaves the radios as
                    ' they were.
                    Select Case CInt(row("LockerGender"))
                        Case 0
                            rdoLockerGender0.Checked = True
                        Case 1
                            rdoLockerGender1.Checked = True
                        Case 2
                            rdoLockerGender2.Checked = True
                    End Select
                    nudLockerNumber.Value = CDec(row("LockerNumber"))
                    ' A null end date or another unconvertible column makes the cast throw. The
                    ' Catch reports the error, and the controls already filled keep their values.
                    dtpLockerEndDate.Value = CDate(row("LockerEndDate"))
                    chkUnlimitTF.Checked = CBool(row("UnlimitTF"))
                    txtLockerPrice.SetMoneyValue = CStr(row("LockerPrice"))
                    txtLockerPassword.Text = CStr(row("LockerPassword"))

                Next
            End If

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Cursor = Cursors.Default
        End Try


    End Sub

#End Region

#Region " FORM VALID CHECK "

    ''' <summary>
    ''' Locks the form while a save is in progress; btnOk_Click's Finally re-enables the controls
    ''' afterwards.
    ''' </summary>
    Private Function fnFormValidCheck() As Boolean

        pnlMain.Enabled = False
        btnOk.Enabled = False
        btnCancel.Enabled = False

        ' Caps the locker number before it is sent, e.g. an entered 3500 is stored as 3000;
        ' smaller values pass through unchanged.
        If nudLockerNumber.Value > 3000 Then
            nudLockerNumber.Value = 3000
        End If

        ' The only check here is the clamp above, so this always returns True.
        Return True

    End Function

#End Region

#Region " EVENT "

    Private Sub btnOk_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnOk.Click
        If Not fnFormValidCheck() Then
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Return
        End If

        Try
            Cursor = Cursors.WaitCursor

            ' If no radio is checked, the gender falls back to 0, the same as the first option.
            Dim LockerGender As Integer = 0
            If rdoLockerGender0.Checked Then
                LockerGender = 0
            ElseIf rdoLockerGender1.Checked Then
                LockerGender = 1
            ElseIf rdoLockerGender2.Checked Then
                LockerGender = 2
            End If

            ' The procedure's scalar result decides the outcome: 1 means saved and -1 means the
            ' locker number is already taken.
            Dim retVal As Object = DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_MEMBER_LOCKER_INSERT",
                                                New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                                New SqlClient.SqlParameter("@MemberKey", intMemberKey),
                                                New SqlClient.SqlParameter("@LockerTF", chkLockerTF.Checked),
                                                New SqlClient.SqlParameter("@LockerGender", LockerGender),
                                                New SqlClient.SqlParameter("@LockerNumber", nudLockerNumber.Value),
                                                New SqlClient.SqlParameter("@LockerEndDate", dtpLockerEndDate.Value),
                                                New SqlClient.SqlParameter("@UnlimitTF", chkUnlimitTF.Checked),
                                                New SqlClient.SqlParameter("@LockerPrice", txtLockerPrice.GetMoneyValue),
                                                New SqlClient.SqlParameter("@LockerPassword", txtLockerPassword.Text))
            ' On success the change is logged against the member key before the message is shown.
            ' Setting DialogResult to OK then closes a dialog shown with ShowDialog.
            If retVal = 1 Then
                Call FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_UPDATE, "사물함 변경", intMemberKey, 0, 0, 0, False)

                FUNC_MSGBOX.ShowMsg("사물함 등록이 완료되었습니다.", MsgBoxStyle.Information)
                Me.DialogResult = Windows.Forms.DialogResult.OK
            ElseIf retVal = -1 Then
                FUNC_MSGBOX.ShowMsg("사용중인 사물함입니다.", MsgBoxStyle.Exclamation)
            End If

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            ' Runs after success, a duplicate locker and exceptions alike, undoing the lock that
            ' fnFormValidCheck applied.
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Cursor = Cursors.Default
        End Try


    End Sub

    ''' <summary>
    ''' When the locker checkbox is cleared, every locker detail control in the panel is disabled,
    ''' but their values are still sent on save.
    ''' </summary>
    Private Sub chkLockerTF_CheckedChanged() Handles chkLockerTF.CheckedChanged
        pnlLocker.Enabled = chkLockerTF.Checked
    End Sub

    Private Sub chkUnlimitTF_CheckedChanged() Handles chkUnlimitTF.CheckedChanged
        ' An unlimited locker has no meaningful end date, so the picker is disabled. Its current
        ' value is still saved as @LockerEndDate.
        dtpLockerEndDate.Enabled = Not chkUnlimitTF.Checked
    End Sub

#End Region


End Class
