''' <summary>
''' Signs a user in against the server and loads the session's shared state before the rest of the
''' application runs. Load fetches an optional logo and takes one server status reading into the
''' result field. It may also start an automatic sign-in from a stored hash. The Enter keys, the
''' login button and the demo button all pass a hashed password to sbUserLogin. That method checks
''' the input, the server status and a stored error code, calls the login procedure, fills VARS,
''' VARS_MENUUSE and the auto-login settings, and reports success by setting DialogResult to OK.
''' Registration, account lookup and demo login check the same status before opening their own
''' dialogs.
''' </summary>
Public Class frmLogin
    ''' <summary>
    ''' Scratch table that each query overwrites. No method reads what an earlier query left in it,
    ''' so a query's rows have to be read before the next query runs.
    ''' </summary>
    Dim dt As New DataTable
    ''' <summary>
    ''' Status reading taken once in Load and never refreshed. Every gate in this form compares its
    ''' Result with "OFF", "UNABLE" and "LOGOUT", so a status change after the form opened is not
    ''' seen here.
    ''' </summary>
    Dim result As RiverControl.RcServerStatus.ServerStatus

    Private Sub frmLogin_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' The logo is fetched only when no auto-login hash is stored and a logo address is
            ' configured. Any failure is swallowed, so the form still opens with its designed
            ' background.
            If My.Settings.CONFIG_AUTO_LOGIN_TF.Length = 0 AndAlso My.Settings.CONFIG_LOGIN_LOGO_IMAGE.Length > 0 Then
                pnlLoginLogo.BackgroundImage = RiverControl.RcUserLib.fnGetUrlImage(My.Settings.CONFIG_LOGIN_LOGO_IMAGE)
                picVitaminLogo.Visible = True
            End If
        Catch ex As Exception
        End Try

        Try
            ' A failed check is swallowed, and result keeps whatever it held before. The later
            ' gates act on that value as it stands.
            result = RiverControl.RcServerStatus.fnServerStatusCheck(80)
        Catch ex As Exception
        End Try

        ' Prefills the ID that the last successful non-test login saved.
        txtUserId.Text = My.Settings.CONFIG_AUTO_LOGIN_ID
        ' A non-empty CONFIG_AUTO_LOGIN_TF holds the hash saved by an earlier login with
        ' auto-login checked. It goes straight to sbUserLogin with no typed password. This is why
        ' sbUserLogin skips its empty-password check while this setting is set.
        If My.Settings.CONFIG_AUTO_LOGIN_TF.Length > 0 Then
            chkAutoLoginTF.Checked = True
            Call sbUserLogin(My.Settings.CONFIG_AUTO_LOGIN_TF)
        Else
            ' When only the ID is remembered, focus moves to the password box so the user can type
            ' it at once.
            If My.Settings.CONFIG_AUTO_LOGIN_ID.Length > 0 Then
                txtUserPwd.Focus()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Runs each time the form becomes active, not just once. It moves focus back to the password
    ''' box whenever an ID is present, for example after a dialog opened from this form closes.
    ''' </summary>
    Private Sub frmLogin_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        If txtUserId.Text.Length > 0 Then
            txtUserPwd.Focus()
        End If
    End Sub

#Region "로그인폼 상단 드래그 드롭 설정"
    ''' <summary>
    ''' HTCAPTION together with WM_NCLBUTTONDOWN tells Windows that a press landed on the title bar.
    ''' The form and the logo panel can then be dragged like a caption.
    ''' </summary>
    Const HTCAPTION As Integer = 2
    Const WM_NCLBUTTONDOWN As Integer = &HA1

    ''' <summary>
    ''' Wired to both the form and the logo panel, so pressing on either starts a window drag. Only
    ''' the left button does this.
    ''' </summary>
    Private Sub frmLogin_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles Me.MouseDown, pnlLoginLogo.MouseDown
        If e.Button = MouseButtons.Left Then
            Call ReleaseCapture()
            ' ReleaseCapture frees the mouse from the control first. Otherwise the caption message
            ' would not start the system move loop.
            SendMessage(Handle.ToInt32, WM_NCLBUTTONDOWN, HTCAPTION, 0)

            Dim 이동전x As Integer = Me.Location.X
            Dim 이동전y As Integer = Me.Location.Y

            Dim 이동후x As Integer = Me.Location.X
            Dim 이동후y As Integer = Me.Location.Y

            '이동끝나면 처리.
            If Not (이동전x = 이동후x) Or Not (이동전y = 이동후y) Then
                Me.Location = New System.Drawing.Point(이동후x, 이동후y)
            End If
        End If
    End Sub
#End Region

#Region "로그인 처리"
    ''' <summary>
    ''' With the password box empty, Enter only moves focus there. Otherwise it logs in. The
    ''' password is wrapped in the same fixed prefix and suffix as in the other handlers and the
    ''' demo login. The saved auto-login value is this same hash, so every caller must build it the
    ''' same way or stored values stop matching.
    ''' </summary>
    Private Sub txtUserId_KeyEnter(sender As Object, e As EventArgs) Handles txtUserId.KeyEnter
        If txtUserPwd.Text.Length = 0 Then
            txtUserPwd.Focus()
        Else
            sbUserLogin(RiverControl.RcUserLib.fnGetMD5("ho" & txtUserPwd.Text & "use"))
        End If
    End Sub

    ''' <summary>
    ''' Mirror of the ID box handler. An empty ID sends focus back to that box instead of logging
    ''' in.
    ''' </summary>
    Private Sub txtUserPwd_KeyEnter(sender As Object, e As EventArgs) Handles txtUserPwd.KeyEnter
        If txtUserId.Text.Length = 0 Then
            txtUserId.Focus()
        Else
            sbUserLogin(RiverControl.RcUserLib.fnGetMD5("ho" & txtUserPwd.Text & "use"))
        End If
    End Sub

    ''' <summary>
    ''' Hashes whatever is in the box, even when it is empty. sbUserLogin then rejects an empty box
    ''' unless an auto-login value is stored.
    ''' </summary>
    Private Sub btnLogin_Click(sender As Object, e As EventArgs) Handles btnLogin.Click
        sbUserLogin(RiverControl.RcUserLib.fnGetMD5("ho" & txtUserPwd.Text & "use"))
    End Sub
#End Region

#Region "아이디·비밀번호 찾기"
    ''' <summary>
    ''' Refuses to open the lookup dialog while the stored status is "OFF", and shows the status
    ''' popup for "UNABLE" or "LOGOUT". Any other Result value falls through to the dialog.
    ''' </summary>
    Private Sub btnUserIdPwdFind_Click(sender As Object, e As EventArgs) Handles btnUserIdPwdFind.Click
        Select Case result.Result
            Case "OFF"
                MsgBox("현재 서버가 OFF된 상태입니다. 자세한 내용은 공지를 참고하여 주시기 바랍니다.", MsgBoxStyle.Critical + vbOKOnly)
                Exit Sub
            Case "UNABLE", "LOGOUT"
                Dim frm = New RiverControl.frmServerStatusPopup(Me.Icon, result)
                frm.ShowDialog()
                Exit Sub
        End Select

        Try
            Dim frm As New frmUserIdPwdFind
            frm.ShowDialog()
        Catch ex As Exception
            ' Errors from the dialog are reported with this form's title so the report shows where
            ' they came from.
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub
#End Region

#Region "회원가입"
    ''' <summary>
    ''' Registration runs as a chain of modal dialogs. Each one must return OK before the next
    ''' opens, and cancelling any of them ends the flow before a server request is made.
    ''' </summary>
    Private Sub btnUserRegister_Click(sender As Object, e As EventArgs) Handles btnUserRegister.Click
        Try
            ' Checked before the server status, so an offline machine gets the network message
            ' instead of a status popup.
            If Not My.Computer.Network.IsAvailable Then
                Call FUNC_MSGBOX.ShowMsg("비타민CRM은 온라인상에서만 이용할 수 있습니다. 네트워크 접속 상태를 확인하여 주세요.", vbExclamation)
                Exit Sub
            End If

            Select Case result.Result
                Case "OFF"
                    MsgBox("현재 서버가 OFF된 상태입니다. 자세한 내용은 공지를 참고하여 주시기 바랍니다.", MsgBoxStyle.Critical + vbOKOnly)
                    Exit Sub
                Case "UNABLE", "LOGOUT"
                    Dim frm = New RiverControl.frmServerStatusPopup(Me.Icon, result)
                    frm.ShowDialog()
                    Exit Sub
            End Select

            ' Reads the error code left by the last DBREQ request, with no new request made here.
            ' The value "-930" is shown to the user as a PC clock mismatch and stops registration.
            If DBREQ.VARS_DBREQ_ERROR_CODE.Equals("-930") Then
                Call FUNC_MSGBOX.ShowMsg("PC 시간이 대한민국 표준시와 맞지 않습니다. PC 시간을 확인하여 주세요.", vbCritical)
                Exit Sub
            End If

            Dim agree As New RiverControl.frmAgreementV2(My.Resources.vitamin_icon)
            If agree.ShowDialog = DialogResult.OK Then
                Dim step1 As New frmUserRegisterStep1
                If step1.ShowDialog = DialogResult.OK Then
                    Dim step2 As New frmUserRegisterStep2
                    If step2.ShowDialog = DialogResult.OK Then
                        Dim step3 As New frmUserRegisterStep3
                        If step3.ShowDialog = DialogResult.OK Then
                            ' Stays 0 if the insert throws or returns no rows. That case falls to
                            ' the final generic message below.
                            Dim nLoginHeadKey As Integer = 0

                            Try
                                ' Gathers fields from all three steps and the agreement. The
                                ' single advertising-consent flag is sent for both the SMS and the
                                ' email event parameter.
                                dt = DBREQ.fnGetServerReqSelect("CS_USER_INSERT" _
                                                                , New SqlClient.SqlParameter("@UserName", step1.fnGetUserName) _
                                                                , New SqlClient.SqlParameter("@UserMobile", step1.fnGetUserMobile) _
                                                                , New SqlClient.SqlParameter("@CompanyTitle", step2.fnGetCompanyTitle) _
                                                                , New SqlClient.SqlParameter("@UserDivKey", step2.fnGetUserDivKey) _
                                                                , New SqlClient.SqlParameter("@UserAddrIdx", step2.fnGetAddrIdx) _
                                                                , New SqlClient.SqlParameter("@UserEmailId", step3.fnGetUserId) _
                                                                , New SqlClient.SqlParameter("@UserPwd", step3.fnGetUserPwd) _
                                                                , New SqlClient.SqlParameter("@UserPwdMask", step3.fnGetUserPwdMask) _
                                                                , New SqlClient.SqlParameter("@SmsEventTF", agree.fnGetAdMsgTF) _
                                                                , New SqlClient.SqlParameter("@EmailEventTF", agree.fnGetAdMsgTF)
                                                                )
                                ' If several rows come back, the last row's key and auth id win.
                                ' The auth id is stored in DBREQ for later requests.
                                If dt.Rows.Count > 0 Then
                                    For Each row As DataRow In dt.Rows
                                        nLoginHeadKey = row("UserKey")
                                        DBREQ.VARS_SERVER_AUTH_ID = row("AuthId").ToString
                                    Next
                                End If
                            Catch ex As Exception
                                ' The mobile number is attached to the report so the failed
                                ' sign-up can be traced.
                                FUNC_COMMON.fnErrorReport(Me.Text, ex, step1.fnGetUserMobile)
                            End Try

                            ' The insert returns a code. A positive value is the new account key.
                            ' The values -99, -1 and -2 each have their own message, and any other
                            ' value, including the 0 left by a failure, gets the generic retry
                            ' message.
                            If nLoginHeadKey > 0 Then
                                ' The new key and the chosen user division are passed to the menu
                                ' setup dialog before the finish screen.
                                Dim configMenuUse As New frmConfigMenuUse(nLoginHeadKey, step2.fnGetUserDivKey)
                                configMenuUse.ShowDialog()

                                Dim finish As New frmUserRegisterFinish(nLoginHeadKey, step1.fnGetUserName, step2.fnGetCompanyTitle, step3.fnGetUserId)
                                finish.ShowDialog()

                                ' After the dialogs, real-name verification runs for the new key.
                                ' The new ID is then put in the ID box, and the password box is
                                ' left as it was.
                                Call FUNC_SMS.fnAuthRealName(nLoginHeadKey, step3.fnGetUserId)
                                txtUserId.Text = step3.fnGetUserId

                            ElseIf nLoginHeadKey = -99 Then
                                Call FUNC_MSGBOX.ShowMsg("필수 입력 정보가 누락되었습니다.", vbExclamation)
                            ElseIf nLoginHeadKey = -1 Then
                                Call FUNC_MSGBOX.ShowMsg("사용할 수 없는 아이디입니다.", vbExclamation)
                            ElseIf nLoginHeadKey = -2 Then
                                Call FUNC_MSGBOX.ShowMsg("회원 가입을 할 수 없습니다. (DB 오류 발생)", vbExclamation)
                            Else
                                Call FUNC_MSGBOX.ShowMsg("회원 가입을 할 수 없습니다. 잠시 후 다시 시도해 보시기 바랍니다. 오류가 계속되면 고객센터로 문의하여 주세요.", vbExclamation)
                            End If
                        End If
                    End If
                End If
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub
#End Region

#Region "데모 체험"
    ''' <summary>
    ''' The demo login goes through the same status gate as the other buttons before anything else.
    ''' </summary>
    Private Sub btnGuestLogin_Click(sender As Object, e As EventArgs) Handles btnGuestLogin.Click
        Select Case result.Result
            Case "OFF"
                MsgBox("현재 서버가 OFF된 상태입니다. 자세한 내용은 공지를 참고하여 주시기 바랍니다.", MsgBoxStyle.Critical + vbOKOnly)
                Exit Sub
            Case "UNABLE", "LOGOUT"
                Dim frm = New RiverControl.frmServerStatusPopup(Me.Icon, result)
                frm.ShowDialog()
                Exit Sub
        End Select

        ' Any answer other than No continues. The warning says that a shared demo account should
        ' not be given personal data.
        Dim nRes As DialogResult = FUNC_MSGBOX.ShowMsg("데모 체험은 누구나 접속하여 비타민CRM을 테스트 할 수 있습니다. 따라서, 테스트시에 개인정보를 입력하지 않도록 주의하여 주시기 바랍니다." & vbNewLine & "또한, 일부 기능의 사용 제한이 있습니다.", vbQuestion + vbYesNo)
        If nRes <> DialogResult.No Then
            ' Filling both boxes lets sbUserLogin's empty checks pass. It also means the ID sent
            ' to the server is the demo ID.
            txtUserId.Text = "demo.account@mail.example"
            txtUserPwd.Text = "123456"
            Call sbUserLogin(RiverControl.RcUserLib.fnGetMD5("ho" & "123456" & "use"))
        End If
    End Sub
#End Region

#Region "닫기"
    ''' <summary>
    ''' Application.Exit closes the forms. End then stops the process at once, so no code after this
    ''' handler runs.
    ''' </summary>
    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Application.Exit()
        End
    End Sub

#End Region

#Region "로그인 함수"
    ''' <summary>
    ''' UserPwd arrives already hashed. The login button is disabled on entry. Each early exit
    ''' before the Try turns it back on by hand, and inside the Try the Finally block does it. The
    ''' only sign of success is DialogResult set to OK at the end, which ends a ShowDialog call on
    ''' this form. Every failure leaves DialogResult alone.
    ''' </summary>
    Private Sub sbUserLogin(ByVal UserPwd As String)
        btnLogin.Enabled = False

        If txtUserId.Text.Length = 0 Then
            Call FUNC_MSGBOX.ShowMsg("아이디를 입력하여 주세요.", vbExclamation)
            txtUserId.Focus()
            btnLogin.Enabled = True
            Exit Sub
        End If

        ' The password check is bypassed whenever an auto-login value is stored. The Load path
        ' relies on this, since it logs in with an empty password box.
        If txtUserPwd.Text.Length = 0 And My.Settings.CONFIG_AUTO_LOGIN_TF.Length = 0 Then
            Call FUNC_MSGBOX.ShowMsg("비밀번호를 입력하여 주세요.", vbExclamation)
            txtUserPwd.Focus()
            btnLogin.Enabled = True
            Exit Sub
        End If

        ' Same status gate as the buttons. It is placed after the input checks so that an empty
        ' field is reported first.
        Select Case result.Result
            Case "OFF"
                Call FUNC_MSGBOX.ShowMsg("현재 서버가 OFF된 상태입니다. 자세한 내용은 공지를 참고하여 주시기 바랍니다.", vbCritical)
                btnLogin.Enabled = True
                Exit Sub
            Case "UNABLE", "LOGOUT"
                Dim frm = New RiverControl.frmServerStatusPopup(Me.Icon, result)
                frm.ShowDialog()
                btnLogin.Enabled = True
                Exit Sub
        End Select

        ' Same clock-error check as registration, based on the code left by the last DBREQ
        ' request.
        If DBREQ.VARS_DBREQ_ERROR_CODE.Equals("-930") Then
            Call FUNC_MSGBOX.ShowMsg("PC 시간이 대한민국 표준시와 맞지 않습니다. PC 시간을 확인하여 주세요.", vbCritical)
            btnLogin.Enabled = True
            Exit Sub
        End If

        Try
            Me.Cursor = Cursors.WaitCursor

            ' The address and its location info go to the login procedure. An empty address is
            ' used later to tell a network problem apart from a wrong password.
            Dim strIp As String = RiverControl.RcUserLib.fnGetIpAddress()
            Dim strIpLocal As String = RiverControl.RcUserLib.fnGetIpAddressInfo(strIp)

            Dim nInvalidIp As Integer = 0

            ' The ID is lowercased before it is sent, and the same lowercase form is stored as the
            ' login ID below. The program version and the machine name are sent along with it.
            dt = DBREQ.fnGetServerReqSelect("CS_USER_LOGIN_3" _
                                            , New SqlClient.SqlParameter("@UserEmailId", txtUserId.Text.ToLower) _
                                            , New SqlClient.SqlParameter("@UserPwd", UserPwd) _
                                            , New SqlClient.SqlParameter("@PcVersion", Application.ProductVersion.ToString) _
                                            , New SqlClient.SqlParameter("@UserIp", strIp) _
                                            , New SqlClient.SqlParameter("@UserLocal", strIpLocal) _
                                            , New SqlClient.SqlParameter("@UserDevice", My.Computer.Name)
                                            )

            ' The last row wins if several come back.
            If dt.Rows.Count > 0 Then
                For Each row As DataRow In dt.Rows
                    DBREQ.VARS_SERVER_AUTH_ID = row("AuthId").ToString
                    ' Both VARS_START_USER_KEY and VARS_LOGIN_USER_KEY start as the returned
                    ' UserKey.
                    VARS.VARS_LOGIN_HEADUSER_KEY = row("HeadUserKey")
                    VARS.VARS_START_USER_KEY = row("UserKey")
                    VARS.VARS_LOGIN_USER_KEY = row("UserKey")
                    VARS.VARS_LOGIN_USER_ID = row("UserId").ToString
                    ' One fixed user key turns on test mode. Test mode skips the new-address
                    ' verification, the saving of auto-login settings and the login push.
                    If VARS.VARS_LOGIN_USER_KEY = 1667 Then VARS.VARS_LOGIN_TEST_MODE_TF = True Else VARS.VARS_LOGIN_TEST_MODE_TF = False
                    VARS.VARS_ADMIN_TF = row("AdminTF")
                    VARS.VARS_LOGIN_LOGINUSER_KEY = row("LoginKey")
                    VARS.VARS_LOGIN_LOGINUSER_ID = txtUserId.Text.ToLower
                    VARS.VARS_LOGIN_COMPANY_TITLE = row("CompanyTitle").ToString
                    VARS.VARS_LOGIN_USER_NAME = row("UserName").ToString
                    VARS.VARS_LOGIN_USER_TEL = row("UserTel").ToString
                    VARS.VARS_LOGIN_USER_MOBILE = row("UserMobile").ToString
                    VARS.VARS_LOGIN_USER_REGID_ADMIN = row("UserGcmRegId").ToString
                    VARS.VARS_LOGIN_USER_REGID = row("GcmRegId").ToString
                    VARS.VARS_LOGIN_USER_REGID_POINT = row("GcmRegIdPoint").ToString
                    VARS.VARS_LOGIN_USER_REGID_PAGE = row("GcmRegIdPage").ToString
                    VARS.VARS_LOGIN_WHITE_TF = row("WhiteTF")
                    VARS.VARS_LOGIN_SPAMWARN_TF = row("SpamWarnTF")
                    VARS.VARS_LOGIN_SPAMBLOCK_TF = row("SpamBlockTF")
                    VARS.VARS_LOGIN_NAME_AUTH_TF = row("NameAuthTF")
                    VARS.VARS_LOGIN_COUNT = row("LoginCount")
                    ' A positive InvalidIp means this address counts as new for the account. It
                    ' triggers the mobile verification below.
                    nInvalidIp = row("InvalidIp")
                    ' When the user's push id equals the admin's, the user id is cleared. With the
                    ' same id in both slots, PUSH_LOGIN_TF 3 would otherwise send the login notice
                    ' to that device twice.
                    If VARS.VARS_LOGIN_USER_REGID_ADMIN = VARS.VARS_LOGIN_USER_REGID Then VARS.VARS_LOGIN_USER_REGID = ""
                Next
            Else
                ' No row means no match. The login globals are reset to zero or empty so the
                ' branch below reports the failure.
                DBREQ.VARS_SERVER_AUTH_ID = ""
                VARS.VARS_LOGIN_HEADUSER_KEY = 0
                VARS.VARS_LOGIN_USER_KEY = 0
                VARS.VARS_LOGIN_LOGINUSER_KEY = 0
                VARS.VARS_LOGIN_USER_ID = ""
                VARS.VARS_LOGIN_USER_NAME = ""
                VARS.VARS_LOGIN_USER_TEL = ""
                VARS.VARS_LOGIN_USER_MOBILE = ""
                VARS.VARS_LOGIN_USER_REGID_ADMIN = ""
                VARS.VARS_LOGIN_USER_REGID = ""
                VARS.VARS_LOGIN_NAME_AUTH_TF = False
                VARS.VARS_DOUBLE_POPUP = 1
                VARS.VARS_LOGIN_COUNT = 0
            End If

            Try
                ' A found user who has not completed real-name verification must pass it now, or
                ' the method exits. Exceptions here are swallowed, and login then continues.
                If VARS.VARS_LOGIN_USER_KEY > 0 Then
                    If VARS.VARS_LOGIN_NAME_AUTH_TF = False Then
                        If FUNC_SMS.fnAuthRealName(0, "") = False Then
                            Call FUNC_MSGBOX.ShowMsg(String.Format("본인 인증을 완료한 후 {0} 이용이 가능합니다.", "비타민CRM"), vbExclamation)
                            Exit Sub
                        End If
                    End If
                End If
            Catch ex As Exception
            End Try

            Try
                ' Skipped in test mode. A successful mobile check clears nInvalidIp and logs the
                ' login with this address. If the dialog returns anything else, nInvalidIp stays
                ' positive, and everything below is skipped with no further message.
                If VARS.VARS_LOGIN_TEST_MODE_TF = False Then
                    If nInvalidIp > 0 Then 'IP 변경
                        Call FUNC_MSGBOX.ShowMsg("최근 이 아이피에서 비타민CRM을 이용한적이 없습니다. 안전한 사용을 위하여 휴대폰 인증을 하여주세요.", vbInformation)
                        Dim alert As New RiverControl.frmMobileAuth("비타민CRM", VARS.VARS_LOGIN_USER_MOBILE, Me.Icon)
                        If alert.ShowDialog() = DialogResult.OK Then
                            nInvalidIp = 0
                            Call FUNC_MSGBOX.ShowMsg("사용자 확인이 완료되었습니다. 감사합니다.", vbInformation)
                            Call DBREQ.fnGetServerReqSelect("CS_USER_LOG_LOGIN_INSERT" _
                                                            , New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY) _
                                                            , New SqlClient.SqlParameter("@LoginKey", VARS.VARS_LOGIN_LOGINUSER_KEY) _
                                                            , New SqlClient.SqlParameter("@UserIp", strIp)
                                                            )
                        End If
                    End If
                End If
            Catch ex As Exception
            End Try

            If nInvalidIp = 0 Then
                '로그인
                If VARS.VARS_LOGIN_USER_KEY = 0 Then
                    If Not My.Computer.Network.IsAvailable OrElse strIp.Length = 0 Then
                        Call FUNC_MSGBOX.ShowMsg("컴퓨터가 네트워크에 연결되지 않은 것 같습니다. (또는 방화벽 등에 의하여 사용이 차단되었을 수 있습니다.) 비타민CRM은 온라인에서만 사용 가능하니 네트워크 접속 상태를 확인하여 주세요.", vbExclamation)
                    Else
                        Dim nServerStatus As Integer = 0
                        Try
                            nServerStatus = DBREQ.fnGetServerReqScalar("CO_CALROFEN..CS_SERVER_STATUS_SELECT")
                        Catch ex As Exception
                        End Try

                        If nServerStatus = 0 Then
                            Call FUNC_MSGBOX.ShowMsg("방화벽, 공유기 또는 보안프로그램(V3, 알약 등) 등에 의하여 프로그램의 네트워크 접속이 차단된 것 같습니다. 보안 프로그램의 차단 내역 또는 보안 설정을 확인하여 주세요.", vbExclamation)
                        Else
                            Call FUNC_MSGBOX.ShowMsg("일치하는 정보가 없습니다. 입력한 내용을 다시한번 확인해주세요.", vbExclamation)
                        End If
                    End If

                ElseIf VARS.VARS_LOGIN_USER_KEY = -1 Then
                    ' A key of -1 marks an account under a usage restriction.
                    Call FUNC_MSGBOX.ShowMsg("입력한 계정은 이용 제한 조치되었습니다. 자세한 내용은 홈페이지로 문의하여 주세요.", vbExclamation)
                Else
                    '로그인유저 정보 저장
                    If VARS.VARS_LOGIN_LOGINUSER_KEY > 0 Then
                        ' A LoginKey above zero means a sub-login whose rights come from the
                        ' server. Most flags are ORed with AdminPermitTF, so an admin-permitted
                        ' sub-login gets them all. MenuStaffTF, the two show-all flags and the
                        ' masking values are taken as they are.
                        dt = DBCONN.fnGetExecProcSelect(SV_MAIN, "CS_USER_LOGINUSER_SELECT", New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), New SqlClient.SqlParameter("@LoginKey", VARS.VARS_LOGIN_LOGINUSER_KEY))
                        If dt.Rows.Count > 0 Then
                            For Each row As DataRow In dt.Rows
                                VARS_MENUUSE.VARS_ADMIN_PERMIT_TF = row("AdminPermitTF")

                                VARS_MENUUSE.VARS_ALL_MEMBER_TF = row("AllMemberShowTF")
                                VARS_MENUUSE.VARS_ALL_GROUP_TF = row("AllGroupShowTF")

                                VARS_MENUUSE.VARS_MENU_MEMBER_PAYMENT_TF = VARS_MENUUSE.VARS_ADMIN_PERMIT_TF Or row("MenuMemberPaymentTF")
                                VARS_MENUUSE.VARS_MENU_RESERVE_TF = VARS_MENUUSE.VARS_ADMIN_PERMIT_TF Or row("MenuReserveTF")
                                VARS_MENUUSE.VARS_MENU_COUNSEL_TF = VARS_MENUUSE.VARS_ADMIN_PERMIT_TF Or row("MenuCounselTF")
                                VARS_MENUUSE.VARS_MENU_ATTEND_TF = VARS_MENUUSE.VARS_ADMIN_PERMIT_TF Or row("MenuAttendTF")
                                VARS_MENUUSE.VARS_MENU_POINT_TF = VARS_MENUUSE.VARS_ADMIN_PERMIT_TF Or row("MenuPointTF")

                                VARS_MENUUSE.VARS_MENU_FILE_TF = VARS_MENUUSE.VARS_ADMIN_PERMIT_TF Or row("MenuFileTF")
                                VARS_MENUUSE.VARS_MENU_LOGIS_TF = VARS_MENUUSE.VARS_ADMIN_PERMIT_TF Or row("MenuLogisTF")
                                VARS_MENUUSE.VARS_MENU_PAYMENT_TF = VARS_MENUUSE.VARS_ADMIN_PERMIT_TF Or row("MenuPaymentTF")

                                VARS_MENUUSE.VARS_MENU_STATUS_TF = VARS_MENUUSE.VARS_ADMIN_PERMIT_TF Or row("MenuStatusTF")
                                VARS_MENUUSE.VARS_MENU_PRODUCT_TF = VARS_MENUUSE.VARS_ADMIN_PERMIT_TF Or row("MenuProductTF")
                                VARS_MENUUSE.VARS_MENU_STOCK_TF = VARS_MENUUSE.VARS_ADMIN_PERMIT_TF Or row("MenuStockTF")

                                VARS_MENUUSE.VARS_MENU_AGENT_TF = VARS_MENUUSE.VARS_ADMIN_PERMIT_TF Or row("MenuAgentTF")
                                VARS_MENUUSE.VARS_MENU_ACCOUNT_TF = VARS_MENUUSE.VARS_ADMIN_PERMIT_TF Or row("MenuAccountTF")
                                VARS_MENUUSE.VARS_MENU_STAFF_TF = row("MenuStaffTF")

                                VARS_MENUUSE.VARS_PERMIT_MEMBER_ADD_TF = VARS_MENUUSE.VARS_ADMIN_PERMIT_TF Or row("PermitMemberAddTF")
                                VARS_MENUUSE.VARS_PERMIT_MEMBER_REMOVE_TF = VARS_MENUUSE.VARS_ADMIN_PERMIT_TF Or row("PermitMemberRemoveTF")
                                VARS_MENUUSE.VARS_PERMIT_INFO_ADD_TF = VARS_MENUUSE.VARS_ADMIN_PERMIT_TF Or row("PermitInfoAddTF")
                                VARS_MENUUSE.VARS_PERMIT_INFO_REMOVE_TF = VARS_MENUUSE.VARS_ADMIN_PERMIT_TF Or row("PermitInfoRemoveTF")
                                VARS_MENUUSE.VARS_PERMIT_MEMBER_USER_TF = VARS_MENUUSE.VARS_ADMIN_PERMIT_TF Or row("PermitMemberUserTF")

                                VARS_MENUUSE.VARS_NAME_MASK_TF = row("NameMaskingTF")
                                ' The masking flags are stored as 1 or 0. Info masking needs both
                                ' columns set. For example, MaskingListTF true and MaskingAllTF
                                ' false give a list value of 1 and an info value of 0.
                                VARS_MENUUSE.VARS_MOBILE_MASK_LIST_TF = IIf(row("MaskingListTF"), 1, 0)
                                VARS_MENUUSE.VARS_MOBILE_MASK_INFO_TF = IIf(CBool(row("MaskingListTF")) And CBool(row("MaskingAllTF")), 1, 0)
                                VARS_MENUUSE.VARS_SMS_TF = VARS_MENUUSE.VARS_ADMIN_PERMIT_TF Or row("SmsTF")
                                VARS_MENUUSE.VARS_EXCEL_TF = VARS_MENUUSE.VARS_ADMIN_PERMIT_TF Or row("ExcelTF")
                                VARS_MENUUSE.VARS_PRINT_TF = VARS_MENUUSE.VARS_ADMIN_PERMIT_TF Or row("PrintTF")
                                VARS_MENUUSE.VARS_PRINT_FORM_TF = VARS_MENUUSE.VARS_ADMIN_PERMIT_TF Or row("PrintFormTF")
                            Next
                        End If

                        ' Attendance limits apply only to rows with PcLoginTF set. The columns are
                        ' picked by the local clock's weekday, so a Wednesday login reads WedTF,
                        ' WedStart and WedEnd. If PcLoginTF is false, the attendance values are
                        ' not assigned here.
                        dt = DBCONN.fnGetExecProcSelect(SV_MAIN, "CS_LOGINUSER_ATTENDRULE_SELECT", New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), New SqlClient.SqlParameter("@LoginKey", VARS.VARS_LOGIN_LOGINUSER_KEY))
                        If dt.Rows.Count > 0 Then
                            For Each row As DataRow In dt.Rows
                                If row("PcLoginTF") Then
                                    Select Case Now.DayOfWeek
                                        Case DayOfWeek.Sunday
                                            VARS_MENUUSE.VARS_LOGIN_ATTEND_TF = row("SunTF")
                                            VARS_MENUUSE.VARS_LOGIN_ATTEND_STARTDATE = row("SunStart")
                                            VARS_MENUUSE.VARS_LOGIN_ATTEND_ENDDATE = row("SunEnd")
                                        Case DayOfWeek.Monday
                                            VARS_MENUUSE.VARS_LOGIN_ATTEND_TF = row("MonTF")
                                            VARS_MENUUSE.VARS_LOGIN_ATTEND_STARTDATE = row("MonStart")
                                            VARS_MENUUSE.VARS_LOGIN_ATTEND_ENDDATE = row("MonEnd")
                                        Case DayOfWeek.Tuesday
                                            VARS_MENUUSE.VARS_LOGIN_ATTEND_TF = row("TueTF")
                                            VARS_MENUUSE.VARS_LOGIN_ATTEND_STARTDATE = row("TueStart")
                                            VARS_MENUUSE.VARS_LOGIN_ATTEND_ENDDATE = row("TueEnd")
                                        Case DayOfWeek.Wednesday
                                            VARS_MENUUSE.VARS_LOGIN_ATTEND_TF = row("WedTF")
                                            VARS_MENUUSE.VARS_LOGIN_ATTEND_STARTDATE = row("WedStart")
                                            VARS_MENUUSE.VARS_LOGIN_ATTEND_ENDDATE = row("WedEnd")
                                        Case DayOfWeek.Thursday
                                            VARS_MENUUSE.VARS_LOGIN_ATTEND_TF = row("ThuTF")
                                            VARS_MENUUSE.VARS_LOGIN_ATTEND_STARTDATE = row("ThuStart")
                                            VARS_MENUUSE.VARS_LOGIN_ATTEND_ENDDATE = row("ThuEnd")
                                        Case DayOfWeek.Friday
                                            VARS_MENUUSE.VARS_LOGIN_ATTEND_TF = row("FriTF")
                                            VARS_MENUUSE.VARS_LOGIN_ATTEND_STARTDATE = row("FriStart")
                                            VARS_MENUUSE.VARS_LOGIN_ATTEND_ENDDATE = row("FriEnd")
                                        Case DayOfWeek.Saturday
                                            VARS_MENUUSE.VARS_LOGIN_ATTEND_TF = row("SatTF")
                                            VARS_MENUUSE.VARS_LOGIN_ATTEND_STARTDATE = row("SatStart")
                                            VARS_MENUUSE.VARS_LOGIN_ATTEND_ENDDATE = row("SatEnd")
                                    End Select
                                End If
                            Next
                        End If
                    Else
                        ' A LoginKey of 0 is the head account. It gets every permission, masking
                        ' off and no attendance limit. The staff menu flag is still set False.
                        VARS_MENUUSE.VARS_ADMIN_PERMIT_TF = True

                        VARS_MENUUSE.VARS_ALL_MEMBER_TF = True
                        VARS_MENUUSE.VARS_ALL_GROUP_TF = True

                        VARS_MENUUSE.VARS_MENU_MEMBER_PAYMENT_TF = True
                        VARS_MENUUSE.VARS_MENU_RESERVE_TF = True
                        VARS_MENUUSE.VARS_MENU_COUNSEL_TF = True
                        VARS_MENUUSE.VARS_MENU_ATTEND_TF = True
                        VARS_MENUUSE.VARS_MENU_POINT_TF = True
                        VARS_MENUUSE.VARS_MENU_FILE_TF = True
                        VARS_MENUUSE.VARS_MENU_LOGIS_TF = True
                        VARS_MENUUSE.VARS_MENU_PAYMENT_TF = True
                        VARS_MENUUSE.VARS_MENU_STATUS_TF = True
                        VARS_MENUUSE.VARS_MENU_PRODUCT_TF = True
                        VARS_MENUUSE.VARS_MENU_STOCK_TF = True
                        VARS_MENUUSE.VARS_MENU_AGENT_TF = True
                        VARS_MENUUSE.VARS_MENU_ACCOUNT_TF = True
                        VARS_MENUUSE.VARS_MENU_STAFF_TF = False

                        VARS_MENUUSE.VARS_PERMIT_MEMBER_ADD_TF = True
                        VARS_MENUUSE.VARS_PERMIT_MEMBER_REMOVE_TF = True
                        VARS_MENUUSE.VARS_PERMIT_INFO_ADD_TF = True
                        VARS_MENUUSE.VARS_PERMIT_INFO_REMOVE_TF = True
                        VARS_MENUUSE.VARS_PERMIT_MEMBER_USER_TF = True

                        VARS_MENUUSE.VARS_NAME_MASK_TF = 0
                        VARS_MENUUSE.VARS_MOBILE_MASK_LIST_TF = 0
                        VARS_MENUUSE.VARS_MOBILE_MASK_INFO_TF = 0

                        VARS_MENUUSE.VARS_SMS_TF = True
                        VARS_MENUUSE.VARS_EXCEL_TF = True
                        VARS_MENUUSE.VARS_PRINT_TF = True
                        VARS_MENUUSE.VARS_PRINT_FORM_TF = True

                        VARS_MENUUSE.VARS_LOGIN_ATTEND_TF = False
                        VARS_MENUUSE.VARS_LOGIN_ATTEND_STARTDATE = Now
                        VARS_MENUUSE.VARS_LOGIN_ATTEND_ENDDATE = Now
                    End If

                    '로그인유저별 기능키
                    Call FUNC_LOGIN.sbLoginUserConfig()

                    '자동로그인 정보 저장
                    Try
                        ' Skipped in test mode. The ID is always saved. The hash is saved only
                        ' when auto-login is checked and is cleared otherwise, so unchecking the
                        ' box stops the next automatic login. A save failure shows a message, but
                        ' login continues.
                        If VARS.VARS_LOGIN_TEST_MODE_TF = False Then
                            My.Settings.CONFIG_AUTO_LOGIN_ID = txtUserId.Text
                            If chkAutoLoginTF.Checked Then
                                My.Settings.CONFIG_AUTO_LOGIN_TF = UserPwd
                            Else
                                My.Settings.CONFIG_AUTO_LOGIN_TF = ""
                            End If

                            My.Settings.Save()
                        End If
                    Catch ex As Exception
                        Call FUNC_MSGBOX.ShowMsg("환경설정을 저장하지 못하였습니다. 이 오류가 발생하면 자동로그인을 할 수 없습니다.", vbExclamation)
                    End Try

                    '계정 사용 제한

                    Dim bLoginPermit As Boolean = True

                    ' The expiry check applies only to non-admin accounts and uses the head user's
                    ' key. Both dates come from the server. With no row, both stay Now, compare as
                    ' equal, and the account counts as not expired.
                    If VARS.VARS_ADMIN_TF = False Then
                        dt = DBCONN.fnGetExecProcSelect(SV_MAIN, "CS_USER_SELECT_LIMITDATE", New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_HEADUSER_KEY))

                        Dim dtLimit As DateTime = Now
                        Dim dtNow As DateTime = Now
                        If dt.Rows.Count > 0 Then
                            For Each row As DataRow In dt.Rows
                                dtLimit = row("LimitDate")
                                dtNow = row("NowDate")
                            Next
                        End If

                        ' The account is expired when LimitDate is before the server's NowDate.
                        ' Answering No ends the login with no message. A successful payment call
                        ' allows the login.
                        If Date.Compare(dtLimit, dtNow) < 0 Then
                            If FUNC_MSGBOX.ShowMsg("이용 기간이 만료되었습니다. 이용 기간을 연장하셔야 계속 사용할 수 있습니다." & vbNewLine & "지금 이용 기간을 연장하시겠습니까?", vbQuestion + vbYesNo) = DialogResult.No Then Exit Sub

                            Try
                                If FUNC_USEPLAN.sbCallUsePlanPay() = True Then
                                    bLoginPermit = True
                                Else
                                    ' Without payment, a limit more than seven days past is
                                    ' refused. With a now of the 10th, a limit of the 1st is
                                    ' before the 3rd and is refused. A limit of the 5th falls in
                                    ' the grace period, where one login is allowed unless
                                    ' START_ONETIME_PERMIT_TF shows it was already used.
                                    If Date.Compare(dtLimit, dtNow.AddDays(-7)) < 0 Then
                                        MsgBox("결제 완료 후에 이용할 수 있습니다. 감사합니다.", vbInformation + vbOKOnly)
                                        bLoginPermit = False
                                    Else
                                        If My.Settings.START_ONETIME_PERMIT_TF = True Then
                                            MsgBox("결제 완료 후에 이용할 수 있습니다. 감사합니다.", vbInformation + vbOKOnly)
                                            bLoginPermit = False
                                        Else
                                            MsgBox("결제 완료 후에 정상 이용이 가능하며, 지금은 1회 로그인이 허용됩니다. 감사합니다.", vbInformation + vbOKOnly)

                                            Call FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_RUN, "1회 로그인 허용", 0, 0, 0, 0, False)
                                            VARS_USEPLAN.VARS_ONETIME_PERMIT_TF = True
                                            My.Settings.START_ONETIME_PERMIT_TF = True
                                            My.Settings.Save()
                                            bLoginPermit = True
                                        End If
                                    End If
                                End If
                            Catch ex As Exception
                                Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
                            End Try
                        Else
                            ' An account that is not expired clears the one-time flag, so the
                            ' grace login becomes available again after a later expiry.
                            My.Settings.START_ONETIME_PERMIT_TF = False
                            My.Settings.Save()
                            bLoginPermit = True
                        End If
                    End If

                    If bLoginPermit = True Then
                        '로그인 성공
                        Try
                            ' Sent only for non-test, non-admin logins. PUSH_LOGIN_TF 1 notifies
                            ' the admin id, 2 the user id and 3 both. A push error is reported
                            ' with the ID but does not block the login.
                            If VARS.VARS_LOGIN_TEST_MODE_TF = False And VARS.VARS_ADMIN_TF = False Then
                                Dim strDeviceName As String = My.Computer.Name.ToString

                                Dim strSubject As String = strDeviceName & "에서 " & VARS.VARS_LOGIN_USER_NAME & "님이 로그인하였습니다."
                                Dim config As New RiverControl.rcFcm(VARS.VARS_FCM_APIKEY, VARS.VARS_FCM_SENDERID)
                                If VARS.VARS_LOGIN_USER_REGID_ADMIN.Length > 0 And (VARS_AUTOSMS.PUSH_LOGIN_TF = 1 Or VARS_AUTOSMS.PUSH_LOGIN_TF = 3) Then config.SendNotify(VARS.VARS_LOGIN_USER_REGID_ADMIN, "보안", strSubject, Nothing)
                                If VARS.VARS_LOGIN_USER_REGID.Length > 0 And (VARS_AUTOSMS.PUSH_LOGIN_TF = 2 Or VARS_AUTOSMS.PUSH_LOGIN_TF = 3) Then config.SendNotify(VARS.VARS_LOGIN_USER_REGID, "보안", strSubject, Nothing)
                            End If
                        Catch ex As Exception
                            Call FUNC_COMMON.fnErrorReport(Me.Text, ex, "푸시전송오류/" & txtUserId.Text)
                        End Try

                        Try
                            ' Puts back the bundled logo in place of any fetched one.
                            pnlLoginLogo.BackgroundImage = Nothing
                            pnlLoginLogo.BackgroundImage = My.Resources.login_logo
                        Catch ex As Exception
                        End Try

                        ' Records the machine name and program version in the work log.
                        Call FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_RUN, "로그인(" & My.Computer.Name & "/" & Application.ProductVersion.ToString & ")", 0, 0, 0, 0, False)

                        Try
                            Dim strFileName As String = ""
                            Dim strFileVersion As String = ""

                            ' Each listed file that exists has its product version logged. The
                            ' bare names resolve against the process's current directory, so a
                            ' file elsewhere is skipped without notice.
                            strFileName = "RiverControl.dll"
                            If System.IO.File.Exists(strFileName) Then
                                strFileVersion = FileVersionInfo.GetVersionInfo(strFileName).ProductVersion
                                Call FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_RUN, String.Format("{0} {1}", strFileName, strFileVersion), 0, 0, 0, 0, True)
                            End If

                            strFileName = "RiverSchedule.dll"
                            If System.IO.File.Exists(strFileName) Then
                                strFileVersion = FileVersionInfo.GetVersionInfo(strFileName).ProductVersion
                                Call FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_RUN, String.Format("{0} {1}", strFileName, strFileVersion), 0, 0, 0, 0, True)
                            End If

                            strFileName = "BrinetecUpdater.exe"
                            If System.IO.File.Exists(strFileName) Then
                                strFileVersion = FileVersionInfo.GetVersionInfo(strFileName).ProductVersion
                                Call FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_RUN, String.Format("{0} {1}", strFileName, strFileVersion), 0, 0, 0, 0, True)
                            End If
                        Catch ex As Exception
                        End Try

                        ' The single success signal. The caller sees OK only when every gate above
                        ' passed.
                        Me.DialogResult = DialogResult.OK
                    End If
                End If
            End If
        Catch ex As Exception
            ' Any unhandled error shows a general message and is reported with the ID. Finally
            ' then restores the button and cursor, which also covers the Exit Sub paths inside the
            ' Try.
            Call FUNC_MSGBOX.ShowMsg("로그인 오류가 발생하였습니다. 오류가 지속되면 고객센터로 문의하여 주시기 바랍니다.", vbExclamation)
            FUNC_COMMON.fnErrorReport(Me.Text, ex, txtUserId.Text)
        Finally
            btnLogin.Enabled = True
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub btnLogin_MouseEnter(sender As Object, e As EventArgs) Handles btnLogin.MouseEnter
        ' The hover image and the image restored on leave must stay a matching pair.
        btnLogin.Image = My.Resources.btn_login_over
    End Sub

    Private Sub btnLogin_MouseLeave(sender As Object, e As EventArgs) Handles btnLogin.MouseLeave
        btnLogin.Image = My.Resources.btn_login
    End Sub
#End Region

End Class
