' Validates and saves the service-integration settings, and opens sign-up pages, registration
' wizards and purchase flows for the payment and caller-ID services. The OK handler checks inputs
' in a fixed order. The first failing check shows a message, switches the dialog to the panel ("G"
' or "P") holding that field, and stops. Once every check passes, it writes local settings, then
' runs several stored procedures keyed by the logged-in user, then copies some values into shared
' variables and closes with OK. The settings save and the database writes sit in separate Try
' blocks, so a settings failure is reported but the database writes still run. The registration
' and purchase flows chain modal dialogs, and each step runs only when the previous dialog
' returned OK.
Imports RiverControl

Partial Public Class frmConfigService
    Inherits frm00ShowDialog

    ''' <summary>
    ''' Nothing is written to settings or the database until every validation below has passed,
    ''' because each failing check exits the handler.
    ''' </summary>
    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        ' Code "Z" skips all credential checks. "A" requires an ID, a password and a passed test
        ' login, read from blnKtTestLoginTF. Any other code requires only the ID and password.
        If cboCidDiv.fnGetSelectedCode <> "Z" Then
            If cboCidDiv.fnGetSelectedCode = "A" Then
                If txtCidId.Text.Length = 0 Then
                    ShowMsg("발신번호표시 연동할 KT 아이디를 입력하여 주세요." & vbCrLf & "아이디는 회선청약을 통하여 KT 통화매니저 부가서비스에 가입하여 생성할 수 있습니다.", MsgBoxStyle.Exclamation)
                    ViewPnlConfig("G")
                    Exit Sub
                End If
                If txtCidPwd.Text.Length = 0 Then
                    ShowMsg("발신번호표시 연동할 KT 비밀번호를 입력하여 주세요.", MsgBoxStyle.Exclamation)
                    ViewPnlConfig("G")
                    Exit Sub
                End If
                If blnKtTestLoginTF = False Then
                    ShowMsg("테스트 로그인을 클릭하여 아이디/비밀번호를 검증하여 주세요.", MsgBoxStyle.Exclamation)
                    ViewPnlConfig("G")
                    Exit Sub
                End If
            Else
                If txtCidId.Text.Length = 0 Then
                    ShowMsg("발신번호표시 연동할 LG 아이디(전화번호)를 입력하여 주세요.", MsgBoxStyle.Exclamation)
                    ViewPnlConfig("G")
                    Exit Sub
                End If
                If txtCidPwd.Text.Length = 0 Then
                    ShowMsg("발신번호표시 연동할 LG 비밀번호를 입력하여 주세요.", MsgBoxStyle.Exclamation)
                    ViewPnlConfig("G")
                    Exit Sub
                End If
            End If
        End If
        ' Forcing a disabled checkbox off means the Checked value read later for the saved flag
        ' and for @UnRegSmsSendTF never carries a choice the user could not change.
        If chkUnRegSmsSendTF.Enabled = False Then chkUnRegSmsSendTF.Checked = False
        If chkUnRegSmsSendTF.Checked And chkUnRegSmsSendTF.Enabled = True Then
            If txtUnRegSmsMessage.Text.Length = 0 Then
                ShowMsg("미등록 번호 수신시 전송할 메시지를 입력하여 주세요.", MsgBoxStyle.Exclamation)
                ViewPnlConfig("G")
                Exit Sub
            End If
            ' Key 0 means no sender number was chosen. The same key test further down decides
            ' whether strSenderNumber stays empty.
            If cboUnRegSmsNumber.fnGetSelectedKey = 0 Then
                ShowMsg("미등록 번호 메시지 전송시의 발신번호를 선택하여 주세요.", MsgBoxStyle.Exclamation)
                ViewPnlConfig("G")
                Exit Sub
            End If
        End If
        ' The terminal check applies only while the option is both checked and enabled. A selected
        ' code of "0" counts as no terminal.
        If chkKsCatUseTF.Checked And chkKsCatUseTF.Enabled Then
            If cboKsCatId.fnGetSelectedCode = "0" Then
                ShowMsg("카드결제용 단말기를 선택하여 주세요.", MsgBoxStyle.Exclamation)
                ViewPnlConfig("P")
                Exit Sub
            End If
        End If
        If txtKsVatEmail.Text.Length > 0 Then
            If txtKsVatEmail.Text.Contains("@") = False Or txtKsVatEmail.Text.Contains(".") = False Then
                ShowMsg("이메일 주소를 정확히 입력하여 주세요.", MsgBoxStyle.Exclamation)
                ViewPnlConfig("P")
                Exit Sub
            End If
        End If

        Try
            My.Settings.CONFIG_CID_USEDIV = cboCidDiv.fnGetSelectedCode
            My.Settings.CONFIG_CID_ID = txtCidId.Text
            My.Settings.CONFIG_CID_PW = txtCidPwd.Text
            My.Settings.CONFIG_CID_ALERT_TF = chkViewAlertTF.Checked
            My.Settings.CONFIG_CID_MEMBER_TF = chkViewMemberTF.Checked
            My.Settings.CONFIG_CID_POPUP_TF = chkViewPopupTF.Checked
            My.Settings.CONFIG_CALL_ALERT_TF = chkCallAlertTF.Checked
            My.Settings.CONFIG_CALL_MEMBER_TF = chkCallMemberTF.Checked
            My.Settings.CONFIG_CALL_POPUP_TF = chkCallPopupTF.Checked
            My.Settings.CONFIG_SMS_ALERT_TF = chkSmsAlertTF.Checked
            My.Settings.CONFIG_SMS_SOUND_TF = chkSmsSoundTF.Checked
            My.Settings.CONFIG_CID_ALERT_TIME = cboCidAlertTime.fnGetSelectedKey

            ' Stored as Checked And Enabled, so a disabled option saves False even when its box is
            ' ticked.
            My.Settings.CONFIG_KSCAT_USE_TF = chkKsCatUseTF.Checked And chkKsCatUseTF.Enabled
            My.Settings.CONFIG_KSCAT_ID = cboKsCatId.fnGetSelectedCode
            ' Reads the PrintTF field of the selected terminal row. An empty field becomes False;
            ' any other value goes through CBool, and if that throws, the Catch below reports it
            ' and Save is skipped.
            My.Settings.CONFIG_KSCAT_PRINT_TF = IIf(Convert.ToString(cboKsCatId.fnGetSelectedRcCode.fnCode("PrintTF")).Length = 0, False, CBool(cboKsCatId.fnGetSelectedRcCode.fnCode("PrintTF")))
            My.Settings.CONFIG_KSCAT_IP = txtKsCatIp.Text()
            ' Read as the SMTP port below is, so an empty port is stored as 0.
            My.Settings.CONFIG_KSCAT_PORT = txtKsCatPort.GetMoneyValue

            ' Save is reached only if every assignment above succeeded. Either way, execution
            ' continues to the database block.
            My.Settings.Save()
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try

        ' The procedures run one after another. If one throws, the later ones, the shared-variable
        ' updates and the OK result are all skipped, but the calls that already ran stay applied.
        Try
            Me.Cursor = Cursors.WaitCursor
            Dim strSenderNumber As String = ""
            ' The sender number comes from the "SenderNumber" field of the selected item only when
            ' its key is above 0. Otherwise an empty string is both sent and cached below.
            If cboUnRegSmsNumber.fnGetSelectedKey > 0 Then
                strSenderNumber = RcCode.fnCtype(cboUnRegSmsNumber.SelectedItem).fnCode("SenderNumber").ToString
            End If
            fnGetExecProcScalar(SV_MAIN, "CS_USER_UPDATE_CID",
             New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
             New SqlClient.SqlParameter("@CidDiv", cboCidDiv.fnGetSelectedCode),
             New SqlClient.SqlParameter("@CidId", txtCidId.Text),
             New SqlClient.SqlParameter("@MultiCidTF", chkMultiCidTF.Checked),
             New SqlClient.SqlParameter("@UnRegSmsSendTF", chkUnRegSmsSendTF.Checked),
             New SqlClient.SqlParameter("@UnRegSmsNumber", strSenderNumber),
             New SqlClient.SqlParameter("@UnRegSmsMessage", txtUnRegSmsMessage.Text),
             New SqlClient.SqlParameter("@MissCallPushTF", chkMissCallPushTF.Checked)
            )
            fnGetExecProcScalar(SV_MAIN, "CS_USER_KSCAT_UPDATE_VATEMAIL",
             New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
             New SqlClient.SqlParameter("@KsVatEmail", txtKsVatEmail.Text)
            )

            ' The ID and password are passed through fnGetEncryptAES before being sent, while
            ' VAR_BAROERP_ID and VAR_BAROERP_PWD further down hold the text as typed.
            fnGetExecProcScalar(SV_MAIN, "CS_USER_BAROERP_INSERT",
             New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
             New SqlClient.SqlParameter("@BaroErpId", RcUserLib.fnGetEncryptAES(txtBaroErpId.Text, "vcrm")),
             New SqlClient.SqlParameter("@BaroErpPwd", RcUserLib.fnGetEncryptAES(txtBaroErpPwd.Text, "vcrm"))
            )

            fnGetExecProcScalar(SV_MAIN, "CS_USER_RECORDON_UPDATE",
             New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
             New SqlClient.SqlParameter("@RecordOnPath", txtRecordOnPath.Text)
            )

            ' These defaults hold only until one of the two branches below overwrites all four
            ' values.
            Dim strserver_name As String = ""
            Dim strserver_url As String = ""
            Dim intserver_port As Integer = 0
            Dim blnserver_ssl As Boolean = False

            Dim strserver_id As String = txtEmailId.Text
            ' Field 0 of the selected mail-server row is the SMTP host. "-" marks a custom entry,
            ' whose host, port and SSL flag come from the text boxes and which is saved with an
            ' empty server name. Otherwise, row fields 0, 1 and 3 give the host, port and SSL
            ' flag, and the row's display text is the name.
            If cboEmailServer.fnGetSelectedRcCode.fnCode(0).ToString = "-" Then
                strserver_name = ""
                strserver_url = txtSmtpServer.Text
                intserver_port = txtSmtpPort.GetMoneyValue
                blnserver_ssl = chkSmtpSslTF.Checked
            Else
                strserver_name = cboEmailServer.fnGetSelectedText
                strserver_url = cboEmailServer.fnGetSelectedRcCode.fnCode(0)
                intserver_port = cboEmailServer.fnGetSelectedRcCode.fnCode(1)
                blnserver_ssl = cboEmailServer.fnGetSelectedRcCode.fnCode(3)
            End If
            ' A login ID without "@" gets a domain appended only when a preset host is chosen and
            ' appears in this list. For example, "user" with the first listed host becomes "user"
            ' plus that host's domain. Custom hosts and unlisted presets leave the ID as typed.
            If strserver_id.IndexOf("@") = -1 Then
                If cboEmailServer.fnGetSelectedRcCode.fnCode(0).ToString <> "-" Then
                    Select Case cboEmailServer.fnGetSelectedRcCode.fnCode(0)
                        Case "smtp.naver.com"
                            strserver_id &= "@naver.com"
                        Case "smtp.gmail.com"
                            strserver_id &= "@gmail.com"
                        Case "smtp.daum.net"
                            strserver_id &= "@daum.net"
                        Case "smtp.hanmail.net"
                            strserver_id &= "@hanmail.net"
                        Case "smtp.mail.nate.com"
                            strserver_id &= "@nate.com"
                    End Select
                End If
            End If
            ' The password is encrypted with fnGetEncryptAES before being sent. The ID is sent as
            ' built above, with any added domain.
            fnGetExecProcScalar(SV_MAIN, "CS_USER_EMAIL_INSERT",
             New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
             New SqlClient.SqlParameter("@EmailServerName", strserver_name),
             New SqlClient.SqlParameter("@EmailServerUrl", strserver_url),
             New SqlClient.SqlParameter("@EmailPort", intserver_port),
             New SqlClient.SqlParameter("@EmailSslTF", blnserver_ssl),
             New SqlClient.SqlParameter("@EmailId", strserver_id),
             New SqlClient.SqlParameter("@EmailPwd", RcUserLib.fnGetEncryptAES(txtEmailPwd.Text, "zensatec")),
             New SqlClient.SqlParameter("@EmailSender", txtEmailSender.Text)
            )

            ' These shared values are updated only after every procedure above returned without
            ' throwing, so they match what was just stored.
            VAR_CID_UNREG_SMS_SEND_TF = chkUnRegSmsSendTF.Checked
            VAR_CID_UNREG_SMS_NUMBER = strSenderNumber
            VAR_CID_UNREG_SMS_MESSAGE = txtUnRegSmsMessage.Text
            VAR_CID_MISS_CALL_PUSH_TF = chkMissCallPushTF.Checked

            VAR_BAROERP_ID = txtBaroErpId.Text
            VAR_BAROERP_PWD = txtBaroErpPwd.Text

            ' The work entry and the message come before DialogResult is set. Assigning OK closes
            ' the form when it was opened with ShowDialog.
            fnAddWorking(WORK_RUN, "[설정] 서비스 연동 설정", 0, 0, 0, 0, False)
            ShowMsg("설정 정보가 변경되었습니다.", MsgBoxStyle.Information)
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Opens the service information page in the browser through fnShowWebPage.
    ''' </summary>
    Private Sub btnInnoPayService_Click(sender As Object, e As EventArgs) Handles btnInnoPayService.Click
        RcUserLib.fnShowWebPage("https://www.vendor.example/innopay.aspx")
    End Sub

    Private Sub btnInnoPayReg_Click(sender As Object, e As EventArgs) Handles btnInnoPayReg.Click
        RcUserLib.fnShowWebPage("https://ap.innopay.co.kr/ContractReq.ipay?reqCl=YOUR_INNOPAY_REQ_CODE")
    End Sub

    ''' <summary>
    ''' Opens the merchant-add request dialog for the current user. The form is refreshed through
    ''' update_info only when that dialog returns OK.
    ''' </summary>
    Private Sub btnInnoPayMerchantAddReq_Click(sender As Object, e As EventArgs) Handles btnInnoPayMerchantAddReq.Click
        Try
            Dim frmR As New frmInnoPayMerchantAddReq
            ' Project key 15 is also passed to frmCalroFenBankView and to the pay check in
            ' btnKsNetBuy_Click. Keep them the same.
            frmR.intProjectKey = 15
            frmR.intUserKey = VARS_LOGIN_USER_KEY
            frmR.strUserName = VARS_LOGIN_USER_NAME
            If frmR.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                update_info()
            End If
        Catch ex As Exception
            ' Any exception in this flow ends the handler without a message or report.
            Exit Sub
        End Try
    End Sub

    Private Sub btnInnoPayAdmin_Click(sender As Object, e As EventArgs) Handles btnInnoPayAdmin.Click
        RcUserLib.fnShowWebPage("https://admin.innopay.co.kr")
    End Sub

    ''' <summary>
    ''' Clicking this button and pressing Enter in txtNotiUrl do the same copy, so a change to the
    ''' text or the message must be made in both handlers.
    ''' </summary>
    Private Sub btnCopy_Click(sender As Object, e As EventArgs) Handles btnCopy.Click
        Dim strUrl As String = txtNotiUrl.Text
        Clipboard.SetText(strUrl)
        MsgBox("결제 데이터 통보 URL이 복사되었습니다. 가맹점 관리자에 붙여넣기하여 주세요.", MsgBoxStyle.Information)
    End Sub

    Private Sub txtNotiUrl_KeyEnter(sender As Object, e As EventArgs) Handles txtNotiUrl.KeyEnter
        Dim strUrl As String = txtNotiUrl.Text
        Clipboard.SetText(strUrl)
        MsgBox("결제 데이터 통보 URL이 복사되었습니다. 가맹점 관리자에 붙여넣기하여 주세요.", MsgBoxStyle.Information)
    End Sub

    Private Sub btnKsNetService_Click(sender As Object, e As EventArgs)
        RcUserLib.fnShowWebPage("https://www.vendor.example/payments.aspx")
    End Sub

    ''' <summary>
    ''' Runs the registration wizard: preview, then VAN check, then the register form, then one of
    ''' two company-type forms, then the finish form. Each step opens only when the previous one
    ''' returned OK, and any exception ends the flow silently.
    ''' </summary>
    Private Sub btnKsNetReg_Click(sender As Object, e As EventArgs) Handles btnKsNetReg.Click
        Try
            Dim dr As DialogResult
            Dim frmP As New frmKsNetPreview
            dr = frmP.ShowDialog()
            If dr = Windows.Forms.DialogResult.OK Then
                Dim intVanDiv As Integer = 0
                Dim frmV As New frmKsNetVanCheck()
                dr = frmV.ShowDialog()
                If dr = Windows.Forms.DialogResult.OK Then
                    intVanDiv = frmV.fnGetVanDiv
                    ' A VAN value of 2 stops the wizard with a message before the register form
                    ' opens.
                    If intVanDiv = 2 Then
                        ShowMsg("기존 KSNET 가맹점은 비타민CRM과 연동하여 서비스를 이용할 수 없습니다. 자세한 내용은 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation) : Exit Sub
                    End If
                    Dim frmR As New frmKsNetRegister()
                    dr = frmR.ShowDialog()
                    If dr = Windows.Forms.DialogResult.OK Then
                        ' ComDiv 0 selects the first company-type form and any other value the
                        ' second. Both receive intVanDiv, and both write their result into dr for
                        ' the check that follows.
                        If frmR.fnGetComDiv = 0 Then
                            Dim frmC1 As New frmKsNetRegComDiv1(intVanDiv)
                            dr = frmC1.ShowDialog()
                        Else
                            Dim frmC2 As New frmKsNetRegComDiv2(intVanDiv)
                            dr = frmC2.ShowDialog()
                        End If
                        If dr = Windows.Forms.DialogResult.OK Then
                            Dim frmF As New frmKsNetFinish
                            frmF.ShowDialog()
                            ' The form is refreshed after the finish dialog whatever that dialog
                            ' returns. Answering Yes calls the purchase handler directly, so the
                            ' purchase flow starts without a click.
                            update_info()
                            If ShowMsg("지금 단말기 구매를 진행하시겠습니까?" & vbCrLf & "(단말기 미구매시 가맹점 등록 진행이 되지 않습니다.)", MsgBoxStyle.Question Or MsgBoxStyle.YesNo) = Windows.Forms.DialogResult.Yes Then
                                btnKsNetBuy_Click(btnKsNetBuy, EventArgs.Empty)
                            End If
                        End If
                    End If
                End If
            End If
        Catch ex As Exception
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' Opens the paper-request dialog. Its result is not used, and any exception is ignored.
    ''' </summary>
    Private Sub btnPrintPaperReq_Click(sender As Object, e As EventArgs) Handles btnPrintPaperReq.Click
        Try
            Dim frmP As New frmKsNetPrintPaperReq()
            frmP.ShowDialog()
        Catch ex As Exception
            Exit Sub
        End Try
    End Sub

    Private Sub btnKsNetMyJangbu_Click(sender As Object, e As EventArgs) Handles btnKsNetMyJangbu.Click
        RcUserLib.fnShowWebPage("https://myjangbu.ksnet.co.kr/")
    End Sub

    ''' <summary>
    ''' Runs the purchase flow. The product dialog supplies the price and payment option, step 2
    ''' collects the buyer's name, mobile and email, and step 3 takes the payment and reports the
    ''' method. Each step depends on the previous one returning OK.
    ''' </summary>
    Private Sub btnKsNetBuy_Click(sender As Object, e As EventArgs) Handles btnKsNetBuy.Click
        Try
            Dim strService As String = "단말기"

            Dim frmP As New frmKsNetPrinterBuy
            If frmP.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                Dim frmA As New frmSmsPayStep2("")
                If frmA.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                    Dim frmC As New frmSmsPayStep3(VARS_LOGIN_USER_KEY, frmA.fnGetUserName, frmA.fnGetUserMobile, frmA.fnGetUserEmail, "ksnet", strService, frmP.fnGetPayPrice, False)
                    frmC.PayOption = frmP.fnGetPayOption
                    If frmC.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                        Select Case frmC.fnGetPayMethod()
                            ' The bank-transfer method only shows the bank account view, with
                            ' project key 15 and the price. It does not run the payment check.
                            Case "무통장"
                                With New frmCalroFenBankView(15, frmA.fnGetUserName, frmP.fnGetPayPrice, My.Resources.vitamin_icon)
                                    .ShowDialog()
                                End With
                            Case Else
                                ' For any other method, the result dialog is shown first, and then
                                ' a paycheck count is read for the pay key. A count above 0
                                ' confirms payment.
                                Dim frmR As New frmSmsPayResult(frmC.fnGetPayKey, frmA.fnGetUserName, frmA.fnGetUserMobile, strService, frmP.fnGetPayPrice, frmC.fnGetPayReqUrl)
                                frmR.ShowDialog()
                                Try
                                    Dim intCnt As Integer = fnGetExecProcScalar(1, "CO_CALROFEN..CS_PAY_SELECT_PAYCHECK", New SqlClient.SqlParameter("@ProjectKey", 15),
                                                                                    New SqlClient.SqlParameter("@PayKey", frmC.fnGetPayKey))
                                    If intCnt > 0 Then ShowMsg("결제가 완료되었습니다. 감사합니다.", MsgBoxStyle.Information) Else ShowMsg("결제 처리가 되지 않았습니다.", MsgBoxStyle.Information)
                                Catch ex As Exception
                                End Try
                        End Select
                    End If
                End If
            End If
        Catch ex As Exception
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' Opens the terminal driver setup download in the browser.
    ''' </summary>
    Private Sub btnKsCatDownload_Click(sender As Object, e As EventArgs) Handles btnKsCatDownload.Click
        RcUserLib.fnShowWebPage("https://download.vendor.example:14010/setup/KSCAT_Setup.msi")
    End Sub

    ''' <summary>
    ''' Opens the terminal manual page in the browser.
    ''' </summary>
    Private Sub btnKsCatManual_Click(sender As Object, e As EventArgs) Handles btnKsCatManual.Click
        RcUserLib.fnShowWebPage("https://manual.vendor.example/KSCAT")
    End Sub

    ''' <summary>
    ''' Starts the carrier line subscription through the COM component. It first tries to make the
    ''' component available, then asks for confirmation before calling LineJoin.
    ''' </summary>
    Private Sub btnShowKtJoin_Click(sender As Object, e As EventArgs) Handles btnShowKtJoin.Click
        Try
            ' An empty result from fnOcxTF leads to registering the bundled DLL with regsvr32, but
            ' only if the file exists. The wait lets the check below see the registration result.
            If RcUserLib.fnOcxTF("KTPCBiz").Length = 0 Then
                If IO.File.Exists(Application.StartupPath & "\KT\KTOpenAPI.dll") Then Process.Start("regsvr32", Chr(34) & Application.StartupPath & "\KT\KTOpenAPI.dll" & Chr(34)).WaitForExit()
            End If
            ' If the component is still missing after the registration attempt, the user is told
            ' to reinstall and the handler stops.
            If RcUserLib.fnOcxTF("KTPCBiz").Length > 0 Then
                ' Answering No exits before the COM object is created, so no subscription call is
                ' made.
                If ShowMsg("KT 회선청약은 KT의 통화매니저API 유료 부가서비스(월 4,000원)를 가입합니다." &
                       "자세한 내용은 청약시 KT의 약관을 확인하시기 바랍니다." & vbCrLf &
                       "회선청약을 계속하시겠습니까?", MsgBoxStyle.Question Or vbYesNo) = Windows.Forms.DialogResult.No Then Exit Sub
                Dim obj As New KTPCBizLib.KTPCBizXClass
                obj.LineJoin("YOUR_KT_API_KEY")
            Else
                ShowMsg("KT 발신번호표시 모듈이 설치되지 않았습니다. 프로그램을 재설치하여 주세요.", MsgBoxStyle.Exclamation)
                Exit Sub
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
            ' On a class-not-registered error, the DLL is unregistered and registered again so a
            ' later click can find the class. The unregister is waited for before the registration
            ' starts.
            If ex.Message.IndexOf("CLASSNOTREG") > 0 Then
                If IO.File.Exists(Application.StartupPath & "\KT\KTOpenAPI.dll") Then
                    Process.Start("regsvr32", Chr(34) & Application.StartupPath & "\KT\KTOpenAPI.dll" & Chr(34) & " /u").WaitForExit()
                    Process.Start("regsvr32", Chr(34) & Application.StartupPath & "\KT\KTOpenAPI.dll" & Chr(34))
                End If
            End If
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' Opens the carrier's centrex page in the browser.
    ''' </summary>
    Private Sub btnShowLGU_Click(sender As Object, e As EventArgs) Handles btnShowLGU.Click
        RcUserLib.fnShowWebPage("http://centrex.uplus.co.kr")
    End Sub
End Class
