' Handles the main window's session changes and its status strip. Shop switch, logout and program
' exit each write a work-log entry, stop the SMS timer and close caller-ID connections through
' sbCidServerClose. Shop switch and logout also dispose every hosted screen and null the cached
' screen fields before sbProgramStart runs again. Logout also clears the login globals and the
' auto-login setting, then shows the login dialog. Status-strip labels show the SMS balance, the
' service limit and the shop filter, and sbUpdateUseInfo forces a logout once the service period
' has ended.
Imports RiverControl

Partial Public Class frmMainMdi5
    Inherits System.Windows.Forms.Form

#Region "로그인 후 기본 작업"
    ''' <summary>
    ''' Rebuilds the main window for another shop without logging out: it writes the work log, tears
    ''' down the hosted screens and calls sbProgramStart. Unlike sbCallLogout, it leaves the login
    ''' globals and the auto-login setting untouched and sends no termination notice.
    ''' </summary>
    Private Sub UcMainTopNew1_HeadUserChange() Handles UcMainTopNew1.HeadUserChange
        Try
            FUNC_WORKLOG.fnAddWorking(WORK_RUN, "매장변경" & "(" & VARS_LOGIN_COMPANY_TITLE & ")", 0, 0, 0, 0, False)

            TimerSmsCheck.Stop()
            sbCidServerClose()

            If frmAutoAttendCheck.Visible Then frmAutoAttendCheck.Close()
            If frmKiosk.Visible Then frmKiosk.Close()
            If frmAutoProductReturn.Visible Then frmAutoProductReturn.Close()

            ' Disposing a control removes it from its parent's collection, so index 0 always holds
            ' the next control and the loop ends when the panel is empty.
            Do While pnlMainContainer.Controls.Count > 0
                pnlMainContainer.Controls(0).Dispose()
            Loop
            pnlMainContainer.Controls.Clear()
            CurrentForm = Nothing

            ' These cached screen fields are nulled to match the disposal above; otherwise they
            ' would still point at disposed controls.
            home = Nothing
            community = Nothing
            memberInfo = Nothing
            memberList = Nothing
            online = Nothing
            sms = Nothing
            reserve = Nothing
            counsel = Nothing
            attend = Nothing
            payment = Nothing

            statusMember = Nothing
            statusPayment = Nothing
            statusReserve = Nothing
            statusCounsel = Nothing
            statusPaymentShop = Nothing

            product = Nothing
            staff = Nothing
            installSale = Nothing
            customerCenter = Nothing

            sbProgramStart()

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub UcMainTopNew1_Logout() Handles UcMainTopNew1.Logout
        sbCallLogout()
    End Sub

    ''' <summary>
    ''' The order matters: log first, then stop the timer, send the termination notice and close
    ''' caller-ID. Next come the auto windows, the hosted screens, the session globals and the
    ''' auto-login setting. Only after all that is the window hidden and the login dialog shown
    ''' modally.
    ''' </summary>
    Private Sub sbCallLogout()
        Try
            FUNC_WORKLOG.fnAddWorking(WORK_RUN, "로그아웃" & "(" & My.Computer.Name & ")", 0, 0, 0, 0, False)

            TimerSmsCheck.Stop()
            sbNotifyTermination()
            sbCidServerClose()

            ' Each window close has its own empty Catch, so one failure does not skip the screen
            ' teardown and the credential reset below.
            Try
                If frmAutoAttendCheck.Visible Then frmAutoAttendCheck.Close()
            Catch ex As Exception
            End Try

            Try
                If frmKiosk.Visible Then frmKiosk.Close()
            Catch ex As Exception
            End Try

            Try
                If frmAutoProductReturn.Visible Then frmAutoProductReturn.Close()
            Catch ex As Exception
            End Try

            Do While pnlMainContainer.Controls.Count > 0
                pnlMainContainer.Controls(0).Dispose()
            Loop
            pnlMainContainer.Controls.Clear()
            CurrentForm = Nothing

            home = Nothing
            community = Nothing
            memberInfo = Nothing
            memberList = Nothing
            online = Nothing
            sms = Nothing
            reserve = Nothing
            counsel = Nothing
            attend = Nothing
            payment = Nothing

            statusMember = Nothing
            statusPayment = Nothing
            statusReserve = Nothing
            statusCounsel = Nothing
            statusPaymentShop = Nothing

            product = Nothing
            staff = Nothing
            installSale = Nothing
            customerCenter = Nothing

            ' The previous user's key, name and contact values are reset to zero or empty before
            ' the login dialog opens.
            VARS_LOGIN_USER_KEY = 0
            VARS_LOGIN_LOGINUSER_KEY = 0
            VARS_LOGIN_USER_NAME = ""
            VARS_LOGIN_USER_TEL = ""
            VARS_LOGIN_USER_MOBILE = ""
            VARS_LOGIN_USER_REGID = ""
            VARS_LOGIN_COUNT = 0

            ' Saved at once so the cleared value is kept even if the process ends while the login
            ' dialog is open.
            My.Settings.CONFIG_AUTO_LOGIN_TF = ""
            My.Settings.Save()

            Dim aform As New frmLogin
            Me.Visible = False

            ' Only an OK result restarts the session and shows the window again; any other result
            ' leaves the main form hidden.
            If aform.ShowDialog() = Windows.Forms.DialogResult.OK Then
                sbProgramStart()
                Me.Show()
            End If

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub
#End Region

#Region "프로그램 종료"
    ''' <summary>
    ''' Acts only when the form is visible and the user is closing it, so closes while hidden, such
    ''' as during logout, pass through. With the confirm setting on, answering No cancels the close;
    ''' answering Yes, or having no confirmation, runs VitaminExit.
    ''' </summary>
    Private Sub frmMainMdi_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If Me.Visible Then
            If e.CloseReason = CloseReason.UserClosing Then
                If My.Settings.CONFIG_PROGRAM_EXIT_CONFIRM_TF Then
                    If FUNC_MSGBOX.ShowMsg(VARS_PROGRAM_NAME + " 프로그램을 종료하시겠습니까?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question) = Windows.Forms.DialogResult.Yes Then
                        Call VitaminExit()
                    Else
                        e.Cancel = True
                    End If
                Else
                    Call VitaminExit()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Repeats the teardown for closes that do not go through VitaminExit; errors are swallowed
    ''' because the form is already closing.
    ''' </summary>
    Private Sub frmMainMdi5_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Try
            TimerSmsCheck.Stop()
            sbNotifyTermination()
            sbCidServerClose()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub VitaminExit()
        Try
            ' The staff attendance logout is recorded first, and only when the attendance flag is
            ' set.
            If VARS_LOGIN_ATTEND_TF Then
                Call FUNC_STAFF.fnStaffAttendAddLogout()
            End If

            FUNC_WORKLOG.fnAddWorking(WORK_RUN, "프로그램 종료" & "(" & My.Computer.Name & ")", 0, 0, 0, 0, False)

            TimerSmsCheck.Stop()
            sbNotifyTermination()
            sbCidServerClose()

            ' Geometry is saved only when the window is not minimised, so a minimised exit keeps
            ' the last saved layout. Maximised saves just the flag. Otherwise each setting packs
            ' position and size: location (100, 50) with size 1024x768 saves "100;1024" and
            ' "50;768".
            If Me.WindowState <> FormWindowState.Minimized Then
                If Me.WindowState = FormWindowState.Maximized Then
                    My.Settings.CONFIG_MAIN_MAX_TF = True
                    My.Settings.CONFIG_MAIN_X_WIDTH = ""
                    My.Settings.CONFIG_MAIN_Y_HEIGHT = ""
                Else
                    My.Settings.CONFIG_MAIN_MAX_TF = False
                    My.Settings.CONFIG_MAIN_X_WIDTH = Me.Location.X.ToString & ";" & Me.Size.Width.ToString
                    My.Settings.CONFIG_MAIN_Y_HEIGHT = Me.Location.Y.ToString & ";" & Me.Size.Height.ToString
                End If
                My.Settings.Save()
            End If

            Application.ExitThread()

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub
#End Region

#Region "마이페이지 호출"
    ''' <summary>
    ''' Opens a modal config dialog and passes SeedMenu, empty by default, to its constructor;
    ''' sbCallSystem and sbCallService below follow the same pattern.
    ''' </summary>
    Private Sub sbCallMyPage(Optional ByVal SeedMenu As String = "")
        Try
            Dim aform As New frmConfigMyPage(SeedMenu)
            aform.ShowDialog()
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub
#End Region

    Private Sub sbCallSystem(Optional ByVal SeedMenu As String = "")
        Try
            Dim aform As New frmConfigSystem(SeedMenu)
            aform.ShowDialog()
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub sbCallService(Optional ByVal SeedMenu As String = "")
        Try
            Dim aform As New frmConfigService(SeedMenu)
            aform.ShowDialog()
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Each block has its own guard flag. The multi-server and socket flags are cleared after use,
    ''' so a repeat call from logout, exit or FormClosed skips those blocks. All exceptions are
    ''' swallowed so the caller's shutdown carries on.
    ''' </summary>
    Private Sub sbCidServerClose()
        Try
            ' The multi-server logout runs only when all three flags are true; non-short-circuit
            ' And evaluates every operand.
            If VAR_CID_MULTI_TF And VAR_CID_MULTI_SERVER_TF And VAR_CID_MULTI_ON_TF Then
                Call FUNC_CID.fnCidLogout()
                VAR_CID_MULTI_ON_TF = False
                blnSocketRunTF = False
            End If

            ' When the app connection type is 2, only the app socket run flag is cleared here.
            If VARS_APP_POINT.VARS_APP_USE_TF And VARS_APP_POINT.VARS_APP_CONN_TYPE = 2 Then
                blnAppSocketRunTF = False
            End If

            ' CONFIG_CID_USEDIV, upper-cased so case does not matter, picks the device. "A" logs
            ' axKt out, "B" disconnects axLG only while it is connected, and any other value does
            ' nothing.
            If VAR_CID_OPEN Then
                Select Case (My.Settings.CONFIG_CID_USEDIV.ToUpper)
                    Case "A"
                        Call axKt.Logout()
                    Case "B"
                        If axLG.IsConnected Then
                            Call axLG.DisconnectServer()
                        End If
                End Select
            End If

            ' DISCONNECT is sent once, then the flag is cleared so later calls skip it.
            If VAR_CID_MULTI_SERVER_SOCKET_OPEN_TF Then
                Call FUNC_SOCKET.SendData("DISCONNECT")
                VAR_CID_MULTI_SERVER_SOCKET_OPEN_TF = False
            End If

        Catch ex As Exception
        End Try
    End Sub

#Region "관리자 화면으로 전환"

    ''' <summary>
    ''' Starting from 0, clicks 1 to 10 raise the counter to 10, and click 11 shows the panel. The
    ''' counter then stays at 10, so every later click shows the panel again.
    ''' </summary>
    Private Sub sslEtcMemo_Click(sender As Object, e As EventArgs) Handles sslEtcMemo.Click
        If intAdminCall < 10 Then
            intAdminCall += 1
        Else
            If intAdminCall = 10 Then
                pnlAdmin.Visible = True
            End If
        End If
    End Sub

    Private Sub btnAdminClose_Click(sender As Object, e As EventArgs) Handles btnAdminClose.Click
        pnlAdmin.Visible = False
    End Sub
#End Region

#Region "메시지 추가"
    Private Sub fnUpdateLog(ByVal strMessage As String)
        ' Each append ends in vbCrLf, so N lines split into N+1 pieces. Past 1000 lines, one line
        ' is dropped from the top per append, which keeps the log near that size. The kept text
        ' starts after the line break of the dropped line.
        If txtLog.Text.Split(ControlChars.Cr).Length > 1000 Then
            txtLog.Text = txtLog.Text.Substring(txtLog.Text.IndexOf(vbCrLf) + vbCrLf.Length)
        End If
        ' Each entry is prefixed with the HH:mm:ss time and a tab.
        txtLog.AppendText(Now.ToString("HH:mm:ss") & ControlChars.Tab & strMessage & vbCrLf)
    End Sub
#End Region

#Region "관리자 화면"
    Private Sub btnAdminCallCid_Click(sender As Object, e As EventArgs) Handles btnAdminCallCid.Click
        ' Builds a caller-ID event from fixed sample values and passes it straight to the real
        ' handler, so the incoming-call path runs without a device.
        Dim axValues As New AxKTPCBizLib._IKTPCBizXEvents_EventCIDEvent("01012345678", "07012345678", "201", "", "")
        Call AxKTPCBizX_EventCID(axKt, axValues)
    End Sub

    Private Sub btnAdminCallSend_Click(sender As Object, e As EventArgs) Handles btnAdminCallSend.Click
        Call sbViewMemberAlert(2, "01012345678", False, False, False, False, "")
    End Sub

    Private Sub btnInnoPaySms_Click(sender As Object, e As EventArgs) Handles btnInnoPaySms.Click
        ' Sends a payment request with fixed sample goods and buyer values. On success it shows
        ' the returned order URL; otherwise it shows a failure message.
        Dim xif As New InnoPay(15, VARS_LOGIN_USER_KEY)
        xif.goodsName = "테스트상품"
        xif.goodsAmt = 5000

        xif.buyerName = "홍길동"
        xif.buyerPhoneNo = "01012345678"
        xif.buyerEmail = "buyer@mail.example"

        Dim xkrStatus As InnoResult = xif.fnSmsPayReq()

        If xkrStatus.result Then
            MsgBox(xkrStatus.orderUrl & "로 접속 후 결제를 진행하세요.")
        Else
            MsgBox("결제 요청 실패")
        End If

    End Sub

    Private Sub btnAdminCallCidLG_Click(sender As Object, e As EventArgs) Handles btnAdminCallCidLG.Click
        ' Creates a bare axLG instance only when none exists, so the handler gets a non-null
        ' sender; this instance is never added to the form or connected.
        If axLG Is Nothing Then
            axLG = New AxLGUBASEOPENAPILib.AxLGUBaseOpenApi
            axLG.Name = "LGUCID"
        End If

        ' The sample ring string is passed as is to the same handler that real ring events reach.
        Dim axValues As New AxLGUBASEOPENAPILib._DLGUBaseOpenApiEvents_SendRingEventEvent("RINGEVENT|ISDIAL:0|CHANNEL:SIP/10400001-8a41|RECHANNEL:SIP/5060-b3e65ba0|INEXTEN:07012345678|AGENT:10400001|ATXFER:|CALLERID:01012345678|UNIQUEID:1346803889.1029409")
        Call AxLGUBaseOpenApi1_SendRingEvent(axLG, axValues)
    End Sub

    Private Sub btnDummyMobileEnabled_Click(sender As Object, e As EventArgs) Handles btnDummyMobileEnabled.Click
        Call FUNC_MSGBOX.ShowMsg("이제부터 화면에 보이는 연락처는 더미 연락처로 표시됩니다.", MsgBoxStyle.Information)
        ' Both mask flags are set to 2, which the message describes as dummy contacts; nothing in
        ' this file sets them back.
        VARS_MOBILE_MASK_LIST_TF = 2
        VARS_MOBILE_MASK_INFO_TF = 2
    End Sub

    Private Sub btnAdminCallSpam_Click(sender As Object, e As EventArgs) Handles btnAdminCallSpam.Click
        Call sbCallSpamWarn()
    End Sub

    Private Sub btnAdminCallFormAd_Click(sender As Object, e As EventArgs) Handles btnAdminCallFormAd.Click
        Call sbCallRandomFormAd()
    End Sub

    Private Sub btnAdminCallCidAd_Click(sender As Object, e As EventArgs) Handles btnAdminCallCidAd.Click
        Call sbCallCidAd()
    End Sub

#End Region

#Region "프로그램 정보"
    Private Sub sslProgramVersion_Click(sender As Object, e As EventArgs) Handles sslProgramVersion.Click
        Try
            Dim aform As New frmProgramInfo()
            aform.ShowDialog()
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Refreshes the limit date, then fills the labels. A balance of 4999 turns the label
    ''' orange-red, and 5000 leaves it dim gray. The limit-date label is filled only when the
    ''' logged-in user is the head user.
    ''' </summary>
    Private Sub sbUpdateUseInfo()
        Call FUNC_SMS.fnRefreshLimitDate()

        Dim xFreeSendSms As Integer = FUNC_SMS.fnGetSmsMoney("SmsMoney")
        sslRemaindSms.Image = imgCid.Images(4)

        sslRemaindSms.Text = "잔액 " + RcUserLib.fnFormatComma(xFreeSendSms.ToString) + "원"

        If xFreeSendSms < 5000 Then
            sslRemaindSms.ForeColor = Color.OrangeRed
        Else
            sslRemaindSms.ForeColor = Color.DimGray
        End If

        If VARS_LOGIN_HEADUSER_KEY = VARS_LOGIN_USER_KEY Then
            sslLimitDate.Image = imgCid.Images(7)
            sslLimitDate.Text = "~" + VARS_PRICE_LIMITDATE.ToString("yyyy-MM-dd")
            sslLimitDate.ToolTipText = "서비스 이용기간 " + VARS_PRICE_LIMITDATE.ToString("yyyy-MM-dd")
        Else
            sslLimitDate.Image = Nothing
            sslLimitDate.Text = ""
            sslLimitDate.ToolTipText = ""
        End If

        If VARS_ONETIME_PERMIT_TF = False And VARS_ADMIN_TF = False Then
            ' Compares the limit with midnight of the current date taken from VARS_PRICE_NOWDATE,
            ' so a limit on that same day does not trigger logout. Users with a one-time permit
            ' and admins skip this check.
            If VARS_PRICE_LIMITDATE < CDate(VARS_PRICE_NOWDATE.ToString("yyyy-MM-dd")) Then
                Call FUNC_MSGBOX.ShowMsg("서비스 이용 기간이 종료되었습니다. 프로그램이 로그아웃됩니다.", MsgBoxStyle.Critical)
                Call sbCallLogout()
            End If
        End If
    End Sub

    Private Sub sslUserName_Click(sender As Object, e As EventArgs) Handles sslUserName.Click
        Call sbCallMyPage("")
    End Sub

    ''' <summary>
    ''' The clicked item's Tag must convert with CInt, and 0 means all shops. Picking the shop
    ''' already selected changes nothing and shows no message.
    ''' </summary>
    Private Sub sslShopKey_DropDownItemClicked(sender As Object, e As ToolStripItemClickedEventArgs) Handles sslShopKey.DropDownItemClicked
        Dim prevKey As Integer = VARS_SHOP_KEY
        VARS_SHOP_KEY = CInt(e.ClickedItem.Tag)

        If prevKey <> VARS_SHOP_KEY Then
            If VARS_SHOP_KEY = 0 Then
                sslShopKey.Text = "전체 매장"
                sslShopKey.ForeColor = Color.DimGray
                FUNC_MSGBOX.ShowMsg("전체 매장의 입력된 정보가 표시됩니다.", MsgBoxStyle.Information)
            Else
                sslShopKey.Text = e.ClickedItem.Text
                sslShopKey.ForeColor = Color.Black
                FUNC_MSGBOX.ShowMsg(String.Format("[{0}] 매장의 입력된 정보만 표시됩니다.", e.ClickedItem.Text), MsgBoxStyle.Information)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Recharge cannot be opened in test mode.
    ''' </summary>
    Private Sub sslRemaindSms_Click(sender As Object, e As EventArgs) Handles sslRemaindSms.Click
        If VARS_LOGIN_TEST_MODE_TF = False Then
            Call sbCallSmsRecharge()
        End If
    End Sub

    ''' <summary>
    ''' Only the head user, the same user for whom the label is filled, can open plan payment.
    ''' </summary>
    Private Sub sslLimitDate_Click(sender As Object, e As EventArgs) Handles sslLimitDate.Click
        If VARS_LOGIN_HEADUSER_KEY = VARS_LOGIN_USER_KEY Then
            Call sbUsePlanPay()
        End If
    End Sub

    ''' <summary>
    ''' When device "A" is open, this opens its own info dialog; otherwise it opens the service
    ''' config at menu "G". sslCidConfig_Click below behaves the same way.
    ''' </summary>
    Private Sub sslCidStatus_Click(sender As Object, e As EventArgs) Handles sslCidStatus.Click
        If VAR_CID_OPEN And My.Settings.CONFIG_CID_USEDIV.ToUpper = "A" Then
            axKt.SetMyInfo()
        Else
            Call sbCallService("G")
        End If
    End Sub

    Private Sub sslCidConfig_Click(sender As Object, e As EventArgs) Handles sslCidConfig.Click
        If VAR_CID_OPEN And My.Settings.CONFIG_CID_USEDIV.ToUpper = "A" Then
            axKt.SetMyInfo()
        Else
            Call sbCallService("G")
        End If
    End Sub

    Private Sub lblCompanyZalsanix_Click(sender As Object, e As EventArgs) Handles lblCompanyZalsanix.Click
        Call RcUserLib.fnShowWebPage("https://www.service.example")
    End Sub
#End Region

#Region "카드스캔"
    ''' <summary>
    ''' Invoke runs fnSetCardNumber on the thread that owns frmCard and waits for it, so this method
    ''' works from a non-UI thread; nothing happens while frmCard is hidden.
    ''' </summary>
    Private Sub frmCardRead(ByVal strCardNumber As String)
        If frmCard.Visible Then
            frmCard.Invoke(New MethodInvoker(Sub() frmCard.fnSetCardNumber(strCardNumber)))
        End If
    End Sub

#End Region

#Region "출석체크기 템플릿 보기"
    ''' <summary>
    ''' Refreshes the attendance list if it is showing, resets the menu highlights, marks the
    ''' member-info button active and opens that member's info.
    ''' </summary>
    Private Sub frmMemberAttend(ByVal intMemberKey As Integer)
        If Me.UcAttendMember1.Visible Then
            Me.UcAttendMember1.UpdateListMember()
        End If

        Call sbInitMenuActive()
        btnMemberInfo.fnSetActiveTF = True
        sbCallMemberInfo(intMemberKey, "")
    End Sub
#End Region

End Class
