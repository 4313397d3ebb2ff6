' Handles the caller ID, recording, email and terminal parts of the settings dialog. Button clicks
' test a provider login, open help pages or pickers, and send a test mail. Selection-change
' handlers enable, hide or fill controls to match the chosen option. The provider choice in
' cboCidDiv drives sbCidStatus, which clears the credentials and sets checkbox rules that
' chkMultiCidTF_CheckedChanged and chkUnRegSmsSendTF_CheckedChanged reapply later, so the three
' must stay consistent. The selected row of cboEmailServer supplies host, port, help address, SSL
' flag and ID format, and is read both when the selection changes and when a test mail is sent.
Imports RiverControl

Partial Public Class frmConfigService
    Inherits frm00ShowDialog

    ''' <summary>
    ''' Checks that the ID and password are filled in, then acts only for provider code A. It logs
    ''' in through the KTPCBizX COM object, records the result through fnAddWorking and fnCidLogin,
    ''' and logs out at once on success. blnKtTestLoginTF is set only on success here and is cleared
    ''' by sbCidStatus whenever code A is chosen. For other codes nothing happens past the input
    ''' checks.
    ''' </summary>
    Private Sub btnTestLogin_Click(sender As Object, e As EventArgs) Handles btnTestLogin.Click
        ' An empty ID focuses that field and stops; the message points the user to the sign-up
        ' button.
        If txtCidId.Text.Length = 0 Then
            ShowMsg("아이디를 입력하여 주세요. 아이디가 없으면, 회선청약을 클릭하여 아이디를 발급할 수 있습니다.", vbExclamation)
            txtCidId.Focus() : Exit Sub
        End If
        If txtCidPwd.Text.Length = 0 Then
            ShowMsg("비밀번호를 입력하여 주세요.", vbExclamation)
            txtCidPwd.Focus() : Exit Sub
        End If
        Dim strTemp As String = cboCidDiv.fnGetSelectedCode
        If strTemp = "A" Then   'KT
            Try
                ' The COM component is registered from the bundled DLL only when the lookup finds
                ' nothing and the file exists. regsvr32 runs as a separate process that this code
                ' waits for before looking the module up again.
                If RcUserLib.fnOcxTF("KTPCBiz").Length = 0 AndAlso IO.File.Exists(Application.StartupPath + "\KT\KTOpenAPI.dll") Then
                    Process.Start("regsvr32", """" + Application.StartupPath + "\KT\KTOpenAPI.dll""").WaitForExit()
                End If
                ' Checked again after the possible registration, so a module that is still missing
                ' reaches the not-installed branch below instead of failing when the object is
                ' created.
                If RcUserLib.fnOcxTF("KTPCBiz").Length > 0 Then
                    Me.Cursor = Cursors.WaitCursor
                    Dim KtApi As New KTPCBizLib.KTPCBizX

                    ' Login returns a numeric status: 200 is treated as success, and every other
                    ' value goes to the failure branch.
                    Dim intRst As Integer = KtApi.Login(1, "YOUR_KT_AUTH_KEY", txtCidId.Text, txtCidPwd.Text)
                    If intRst = 200 Then
                        fnAddWorking(WORK_RUN, "[설정] KT 테스트 로그인 성공", 0, 0, 0, 0, False)
                        blnKtTestLoginTF = True
                        fnCidLogin("A", txtCidId.Text, "")
                        ShowMsg("로그인에 성공하였습니다.", vbInformation)
                        ' The test session is closed straight away; the success survives only in
                        ' blnKtTestLoginTF and in the fnCidLogin record.
                        KtApi.Logout()
                    Else
                        Dim strErrMsg As String = ""
                        ' Codes without a case, for example 404, fall through to the generic
                        ' failure text.
                        Select Case intRst
                            Case 301 : strErrMsg = "다른 위치에서 로그인 중"
                            Case 401 : strErrMsg = "미등록 아이디"
                            Case 402 : strErrMsg = "비밀번호 오류 횟수 초과"
                            Case 405 : strErrMsg = "비밀번호 오류"
                            Case 407 : strErrMsg = "접속 IP 오류"
                            Case 408 : strErrMsg = "미등록 PC"
                            Case 1000 : strErrMsg = "이미 로그인"
                            Case 1001 : strErrMsg = "서버 타입 에러"
                            Case 1502 : strErrMsg = "협정 만료일 지남"
                            Case 1503 : strErrMsg = "인증키 유효기간 지남"
                            Case 1504 : strErrMsg = "인증키 비활성"
                            Case 1505 : strErrMsg = "인증키 타입이 틀림"
                            Case 1506, 1507 : strErrMsg = "잘못된 인증키 타입"
                            Case Else : strErrMsg = "기타 요청 실패"
                        End Select
                        fnAddWorking(WORK_RUN, "[설정] KT 테스트 로그인 실패(" + strErrMsg + ")", 0, 0, 0, 0, False)
                        ' The failure is recorded with its message as the third argument, whereas
                        ' the success call passes an empty string.
                        fnCidLogin("A", txtCidId.Text, strErrMsg)
                        ' On 301 the user may force the other session out. On Yes the kickout is
                        ' followed by a programmatic click on this button, so the whole handler
                        ' runs again with the same ID and password, and Exit Sub returns before
                        ' the fields are cleared. On No the fields are cleared with no further
                        ' message.
                        If intRst = 301 Then
                            If ShowMsg("다른 PC에서 로그인 중이거나 이전에 로그인한 세션이 정상 종료되지 않았습니다. 강제 로그아웃을 진행하시겠습니까?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = DialogResult.Yes Then
                                KtApi.LoginKickOut()
                                btnTestLogin.PerformClick()
                                Exit Sub
                            End If
                        Else
                            ShowMsg("로그인을 할 수 없습니다." + vbCrLf + "(" + strErrMsg + ")", vbExclamation)
                        End If
                        ' Clearing both fields after any failure makes the user type them again
                        ' before the next attempt.
                        txtCidId.Text = ""
                        txtCidPwd.Text = ""
                    End If
                Else
                    ' Reached when the module is still not found after the registration attempt;
                    ' the failure is logged and recorded like a login error.
                    fnAddWorking(WORK_RUN, "[설정] KT 테스트 로그인 실패(KT 발신번호표시 모듈 미설치)", 0, 0, 0, 0, False)
                    fnCidLogin("A", txtCidId.Text, "KT 발신번호표시 모듈 미설치")
                    ShowMsg("KT 발신번호표시 모듈이 설치되지 않았습니다. 프로그램을 재설치하여 주세요.", vbExclamation)
                End If
            Catch ex As Exception
                fnErrorReport(Me.Text, ex)
                ' An exception mentioning CLASSNOTREG triggers an unregister and a fresh
                ' registration of the bundled DLL. This only happens when the DLL file is present.
                ' The unregister is waited for before the registration starts.
                If ex.Message.IndexOf("CLASSNOTREG") > 0 AndAlso
                    IO.File.Exists(Application.StartupPath + "\KT\KTOpenAPI.dll") Then
                    Process.Start("regsvr32", """" + Application.StartupPath + "\KT\KTOpenAPI.dll"" /u").WaitForExit()
                    Process.Start("regsvr32", """" + Application.StartupPath + "\KT\KTOpenAPI.dll""")
                End If
            Finally
                ' Finally restores the cursor on every path, including the Exit Sub after a
                ' kickout and any exception.
                Me.Cursor = Cursors.Default
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Opens the provider's password recovery through the same COM object. It registers the bundled
    ''' DLL first when the lookup finds nothing, in the same way as btnTestLogin_Click. Unlike the
    ''' login, it checks neither the provider selection nor the input fields.
    ''' </summary>
    Private Sub btnKtPwdFind_Click(sender As Object, e As EventArgs) Handles btnKtPwdFind.Click
        Try
            If RcUserLib.fnOcxTF("KTPCBiz").Length = 0 AndAlso IO.File.Exists(Application.StartupPath + "\KT\KTOpenAPI.dll") Then
                Process.Start("regsvr32", """" + Application.StartupPath + "\KT\KTOpenAPI.dll""").WaitForExit()
            End If
            If RcUserLib.fnOcxTF("KTPCBiz").Length > 0 Then
                Dim KtApi As New KTPCBizLib.KTPCBizX
                KtApi.FindPasswdEx(1)
            Else
                ShowMsg("KT 발신번호표시 모듈이 설치되지 않았습니다. 프로그램을 재설치하여 주세요.", vbExclamation)
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Opens a fixed help page through RcUserLib.fnShowWebPage.
    ''' </summary>
    Private Sub btnBaroErpHelp_Click(sender As Object, e As EventArgs) Handles btnBaroErpHelp.Click
        RcUserLib.fnShowWebPage("https://blog.example/crmhelp/1001")
    End Sub

    Private Sub btnRecordOnService_Click(sender As Object, e As EventArgs) Handles btnRecordOnService.Click
        RcUserLib.fnShowWebPage("https://blog.example/crmhelp/1002")
        Exit Sub
    End Sub

    Private Sub btnRecordOnApply_Click(sender As Object, e As EventArgs) Handles btnRecordOnApply.Click
        Try
            ' Shows frmStoreContactAdd modally with the logged-in user key and this form's icon;
            ' nothing is read back from it afterwards.
            Dim frmTemp As New RiverControl.frmStoreContactAdd(1, 15, VARS_LOGIN_USER_KEY, Me.Icon)
            frmTemp.ShowDialog()
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub btnRecordOnPath_Click(sender As Object, e As EventArgs) Handles btnRecordOnPath.Click
        Try
            Dim frmTemp As New FolderBrowserDialog
            ' Only an OK result replaces the path, so cancelling keeps the current text.
            If frmTemp.ShowDialog = DialogResult.OK Then
                txtRecordOnPath.Text = frmTemp.SelectedPath

            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub btnEmailHelp_Click(sender As Object, e As EventArgs) Handles btnEmailHelp.Click
        ' A blank selected code means no server is chosen. Otherwise the page address comes from
        ' column 2 of the selected row, the same column cboEmailServer_SelectedIndexChanged checks
        ' to enable this button.
        If cboEmailServer.fnGetSelectedCode().ToString.Length = 0 Then ShowMsg("이메일 전송 서버를 선택하여 주세요.", vbExclamation) : Exit Sub
        RcUserLib.fnShowWebPage(cboEmailServer.fnGetSelectedRcCode.fnCode(2).ToString)
    End Sub

    ''' <summary>
    ''' Sends a test message using either the typed SMTP settings or those stored with the selected
    ''' server. fnSendMail's return value reports the result: empty means sent, and any other text
    ''' is shown as the error.
    ''' </summary>
    Private Sub btnEmailTest_Click(sender As Object, e As EventArgs) Handles btnEmailTest.Click
        Dim strBody As String = ""
        Try
            Me.Cursor = Cursors.WaitCursor
            Dim strSmtpServer As String = "", intSmtpPort As Integer = 0,
                strEmailId As String = txtEmailId.Text,
                strEmailAfterAt As String = txtEmailId.Text,
                blnEmailUsedSsl As Boolean = chkSmtpSslTF.Checked
            ' Code "-" marks a manual server, so host, port and SSL come from the text boxes and
            ' checkbox. Otherwise columns 0, 1 and 3 of the selected row supply them, and the
            ' row's SSL value overrides the checkbox.
            If CType(cboEmailServer.fnGetSelectedRcCode.fnCode(0), String) = "-" Then
                strSmtpServer = txtSmtpServer.Text
                intSmtpPort = txtSmtpPort.GetMoneyValue
            Else
                cboEmailServer.fnGetSelectedText()
                strSmtpServer = cboEmailServer.fnGetSelectedRcCode.fnCode(0)
                intSmtpPort = cboEmailServer.fnGetSelectedRcCode.fnCode(1)
                blnEmailUsedSsl = cboEmailServer.fnGetSelectedRcCode.fnCode(3)
            End If
            If strEmailAfterAt.IndexOf("@") = -1 Then
                Select Case strSmtpServer
                    Case "smtp.naver.com" : strEmailAfterAt &= "@naver.com"        '네이버 SMTP 서버 주소
                    Case "smtp.gmail.com" : strEmailAfterAt &= "@gmail.com"        '지메일 SMTP 서버 주소
                    Case "smtp.daum.net" : strEmailAfterAt &= "@daum.net" '다음 SMTP 서버 주소
                    Case "smtp.hanmail.net" : strEmailAfterAt &= "@hanmail.net"      '한메일 SMTP 서버 주소
                    Case "smtp.mail.nate.com" : strEmailAfterAt &= "@nate.com"     '네이트 SMTP 서버 주소
                End Select
            End If
            ' Wraps the test text and title in the mail template. strBody is then reused below to
            ' hold the send result.
            strBody = RcEmail.fnGetZalsanixMailForm("이 메일은 비타민CRM의 이메일 설정을 위한 테스트 메일입니다. 본 메일을 수신 하였으면 정상 설정입니다. 프로그램에서 확인을 눌러 입력한 정보를 저장하여 주세요. 감사합니다.", "비타민CRM 이메일 설정 테스트", 1)

            strBody = RcEmail.fnSendMail(strSmtpServer, intSmtpPort, strEmailId, txtEmailPwd.Text, strEmailAfterAt, strEmailAfterAt, "비타민CRM 이메일 설정 테스트", strBody, "", VARS_LOGIN_COMPANY_TITLE, VARS_LOGIN_COMPANY_TITLE, "", blnEmailUsedSsl)
            If strBody.Length = 0 Then
                ShowMsg("메일이 정상적으로 발송되었습니다. 메일함에서 실제 수신 여부를 확인하여 주세요.", vbInformation)
            Else
                ShowMsg("메일 전송에 실패하였습니다." + vbCrLf + "(" + strBody + ")", vbExclamation)
            End If
        Catch ex As Exception
            fnErrorReport(MyBase.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Key 0 means nothing is selected and clears the description. Otherwise the model name and the
    ''' receipt-print flag come from the selected row by column name, and the flag chooses between
    ''' the two wordings.
    ''' </summary>
    Private Sub cboKsCatId_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboKsCatId.SelectedIndexChanged
        If cboKsCatId.fnGetSelectedKey = 0 Then
            txtKaCatModel.Text = ""
        Else
            With cboKsCatId.fnGetSelectedRcCode
                txtKaCatModel.Text = String.Format("{0} (영수증 출력 {1})",
                                                    .fnCode("KsCatModel"),
                                                   IIf(.fnCode("PrintTF"), "가능", "불가능"))
            End With

        End If
    End Sub


    Private Sub cboCidDiv_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboCidDiv.SelectedIndexChanged
        sbCidStatus()
    End Sub
    ''' <summary>
    ''' Clears the ID and password, then sets labels, help text, button visibility and checkbox
    ''' availability for the provider code. Code Z disables the credential fields. A shows its three
    ''' buttons, clears the test-login flag, and turns multi-PC off and locks it. B shows its own
    ''' button and unlocks multi-PC. Any other code keeps the labels and help texts left by the
    ''' previous choice.
    ''' </summary>
    Private Sub sbCidStatus()
        txtCidId.Text = "" : txtCidPwd.Text = ""

        ' With "Z", the ID and password are locked, the view checkboxes follow the multi-PC
        ' option, the call and SMS checkboxes are locked, and unknown-caller texts are turned off.
        If cboCidDiv.fnGetSelectedCode() = "Z" Then
            lblCidId.Text = "아이디" : lblCidPwd.Text = "비밀번호"
            txtCidHelp.Text = ""
            txtCidId.Enabled = False : txtCidPwd.Enabled = False
            chkViewAlertTF.Enabled = chkMultiCidTF.Checked : chkViewMemberTF.Enabled = chkMultiCidTF.Checked : chkViewPopupTF.Enabled = chkMultiCidTF.Checked
            chkCallAlertTF.Enabled = False : chkCallMemberTF.Enabled = False : chkCallPopupTF.Enabled = False
            chkSmsAlertTF.Enabled = False : chkSmsSoundTF.Enabled = False
            chkUnRegSmsSendTF.Enabled = False
        Else
            txtCidId.Enabled = True : txtCidPwd.Enabled = True
            chkViewAlertTF.Enabled = True : chkViewMemberTF.Enabled = True : chkViewPopupTF.Enabled = True
            chkCallAlertTF.Enabled = True : chkCallMemberTF.Enabled = True : chkCallPopupTF.Enabled = True
            chkSmsAlertTF.Enabled = True : chkSmsSoundTF.Enabled = True
            chkUnRegSmsSendTF.Enabled = True
        End If
        ' Every provider button is hidden first, so only the ones for the chosen code are shown by
        ' the Select below.
        btnShowKtJoin.Visible = False
        btnTestLogin.Visible = False
        btnKtPwdFind.Visible = False
        btnShowLGU.Visible = False

        Select Case cboCidDiv.fnGetSelectedCode()
            Case "A" 'KT
                lblCidId.Text = "KT 아이디" : lblCidPwd.Text = "KT 비밀번호"
                btnShowKtJoin.Visible = True
                btnTestLogin.Visible = True
                btnKtPwdFind.Visible = True
                blnKtTestLoginTF = False

                txtCidHelp.Text = "기존 KT의 ""통화매니저""를 사용중인 고객님은 KT 고객센터로 연락하셔서 ""통화매니저""를 해지하고, ""통화매니저API""를 가입해 주셔야 합니다. (PC 청약 불가)" + vbCrLf +
                                    vbCrLf +
                                    "CP코드 : YOUR_CP_CODE  /  솔루션코드 : YOUR_SOLUTION_CODE"
                ' Unchecking here raises chkMultiCidTF_CheckedChanged when the box was checked, so
                ' its rules are applied again for code A.
                chkMultiCidTF.Checked = False : chkMultiCidTF.Enabled = False

                txtMultiCidHelp.Text = "KT는 여러 PC 알림 기능을 사용할 수 없습니다. 발신번호표시 서비스가 정상 연동하여 로그인 후 프로그램 하단 CID 설정에서 KT의 조직관리를 통하여 최대 4대의 PC에 발신번호를 표시할 수가 있습니다."

            ' Code B leaves the multi-PC box as it was and only unlocks it.
            Case "B" 'LG U+
                lblCidId.Text = "LG 아이디" : lblCidPwd.Text = "LG 비밀번호"
                btnShowLGU.Visible = True

                txtCidHelp.Text = "LG U+는 기업형 상품 고급형센트릭스 가입자만 발신 연동이 가능합니다. (일반형 연동 불가, DCS 미지원) "
                chkMultiCidTF.Enabled = True
                txtMultiCidHelp.Text = "멀티 PC 알림 사용시 위 발신번호설정은 메인 PC 1대만 설정을 하고, 발신번호가 설정된 PC가 가장 먼저 로그인을 하여야 합니다. 이 후 다른 PC가 로그인시 메인 PC에 접속을 하게됩니다." + vbCrLf +
                                        vbCrLf +
                                        "하나의 공유기로 공유된 동일 네트워크상에서만 작동합니다."
        End Select

        ' Refreshes the message, number and image fields to match the unknown-caller option after the
        ' provider change.
        txtUnRegSmsMessage.Enabled = chkUnRegSmsSendTF.Checked And chkUnRegSmsSendTF.Enabled
        ' These enables stay false when the unknown-caller box was disabled under code Z, even if
        ' it is still checked.
        cboUnRegSmsNumber.Enabled = chkUnRegSmsSendTF.Checked And chkUnRegSmsSendTF.Enabled
        txtUnRegSmsImage.Enabled = chkUnRegSmsSendTF.Checked And chkUnRegSmsSendTF.Enabled
        btnUnRegSmsImage.Enabled = chkUnRegSmsSendTF.Checked And chkUnRegSmsSendTF.Enabled
    End Sub
    ''' <summary>
    ''' Reapplies the code-Z rule from sbCidStatus whenever the multi-PC box changes: under Z only
    ''' the three view boxes follow its state, and the call and SMS boxes stay locked.
    ''' chkUnRegSmsSendTF is left alone; only sbCidStatus enables or disables it.
    ''' </summary>
    Private Sub chkMultiCidTF_CheckedChanged() Handles chkMultiCidTF.CheckedChanged
        If cboCidDiv.fnGetSelectedCode() = "Z" Then
            chkViewAlertTF.Enabled = chkMultiCidTF.Checked : chkViewMemberTF.Enabled = chkMultiCidTF.Checked : chkViewPopupTF.Enabled = chkMultiCidTF.Checked
            chkCallAlertTF.Enabled = False : chkCallMemberTF.Enabled = False : chkCallPopupTF.Enabled = False
            chkSmsAlertTF.Enabled = False : chkSmsSoundTF.Enabled = False
        Else
            chkViewAlertTF.Enabled = True : chkViewMemberTF.Enabled = True : chkViewPopupTF.Enabled = True
            chkCallAlertTF.Enabled = True : chkCallMemberTF.Enabled = True : chkCallPopupTF.Enabled = True
            chkSmsAlertTF.Enabled = True : chkSmsSoundTF.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' The four unknown-caller SMS controls are enabled only when the box is both checked and
    ''' enabled; for example, checked but disabled gives False for all four.
    ''' </summary>
    Private Sub chkUnRegSmsSendTF_CheckedChanged() Handles chkUnRegSmsSendTF.CheckedChanged
        txtUnRegSmsMessage.Enabled = chkUnRegSmsSendTF.Checked And chkUnRegSmsSendTF.Enabled
        cboUnRegSmsNumber.Enabled = chkUnRegSmsSendTF.Checked And chkUnRegSmsSendTF.Enabled
        txtUnRegSmsImage.Enabled = chkUnRegSmsSendTF.Checked And chkUnRegSmsSendTF.Enabled
        btnUnRegSmsImage.Enabled = chkUnRegSmsSendTF.Checked And chkUnRegSmsSendTF.Enabled
    End Sub

    ''' <summary>
    ''' Column 0 of the selected row decides the layout. Empty means no server and disables
    ''' everything. "-" enables the manual host, port and SSL fields and clears the sender. Any
    ''' other host allows only the ID, the password and the test. Column 2 enables the help button,
    ''' and column 4 chooses whether the ID hint asks for a full address or the bare ID.
    ''' </summary>
    Private Sub cboEmailServer_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboEmailServer.SelectedIndexChanged
        If CType(cboEmailServer.fnGetSelectedRcCode.fnCode(0), String).Length = 0 Then
            txtSmtpServer.Enabled = False
            txtSmtpPort.Enabled = False
            chkSmtpSslTF.Enabled = False
            lblSmtpHelp.Visible = False
            txtEmailId.Enabled = False
            lblSmtpIdHelp.Visible = False
            txtEmailPwd.Enabled = False
            btnEmailTest.Enabled = False
            txtEmailSender.Enabled = False
        ElseIf CType(cboEmailServer.fnGetSelectedRcCode.fnCode(0), String) = "-" Then
            txtSmtpServer.Enabled = True
            txtSmtpPort.Enabled = True
            chkSmtpSslTF.Enabled = True
            lblSmtpHelp.Visible = True
            txtEmailId.Enabled = True
            lblSmtpIdHelp.Visible = True
            txtEmailPwd.Enabled = True
            btnEmailTest.Enabled = True
            txtEmailSender.Enabled = True
            txtEmailSender.Text = ""
        Else
            txtSmtpServer.Enabled = False
            txtSmtpPort.Enabled = False
            chkSmtpSslTF.Enabled = False
            lblSmtpHelp.Visible = False
            txtEmailId.Enabled = True
            lblSmtpIdHelp.Visible = True
            txtEmailPwd.Enabled = True
            btnEmailTest.Enabled = True
            txtEmailSender.Enabled = False
        End If
        If CType(cboEmailServer.fnGetSelectedRcCode.fnCode(2), String).Length = 0 Then
            btnEmailHelp.Enabled = False
        Else
            btnEmailHelp.Enabled = True
        End If
        If cboEmailServer.fnGetSelectedRcCode.fnCode(4) = True Then
            lblSmtpIdHelp.fnSetText = "id@domain.com 형태로 메일 주소 전체를 입력하세요."
        Else
            lblSmtpIdHelp.fnSetText = "id 형태로 도메인을 제외한 아이디만 입력하세요."
        End If
    End Sub

    ''' <summary>
    ''' Shows the panel whose key matches the selected item's tag, and sets intKey back to 0. Count
    ''' is used as a Boolean, so nothing happens while the selection is empty, as it briefly is when
    ''' the selection moves between items.
    ''' </summary>
    Private Sub lvConfig_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvConfig.SelectedIndexChanged
        If lvConfig.SelectedItems.Count Then
            Try
                strCurrentMenuIndex = lvConfig.SelectedItems(0).Tag.ToString
                intKey = 0
                ' All panels are hidden first so that only the chosen one ends up visible. The
                ' callers open page "S" for the online payment service and "G" for caller ID;
                ' btnOk_Click returns to "G" and "P".
                pnlInnoPay.Visible = False
                pnlKsCat.Visible = False
                pnlCid.Visible = False
                pnlETax.Visible = False
                pnlEmail.Visible = False
                pnlRecordOn.Visible = False
                pnlBaroErp.Visible = False
                pnlIcReader.Visible = False

                ' A tag with no case, for example "X", leaves every panel hidden.
                Select Case strCurrentMenuIndex
                    Case "S"
                        pnlInnoPay.Visible = True
                    Case "G"
                        pnlCid.Visible = True
                    Case "P"
                        pnlKsCat.Visible = True
                    Case "I"
                        pnlIcReader.Visible = True
                    Case "T"
                        pnlETax.Visible = True
                    Case "E"
                        pnlEmail.Visible = True
                    Case "R"
                        pnlRecordOn.Visible = True
                    Case "B"
                        pnlBaroErp.Visible = True
                End Select
            Catch ex As Exception
                fnErrorReport(Me.Text, ex)
            End Try
        End If
    End Sub

End Class
