' Handles the save and account actions of the my-page settings dialog. It loads company info and
' payment history into controls, validates and saves the user's profile, and opens the sub-dialogs
' for phone authentication, password, plan, points, company info and shops. Saving calls
' fnFormValidCheck first, which disables the panel and both buttons; the click handler turns them
' back on, on failure or in its Finally block. The image button switches between upload and delete
' depending on whether txtDojangImage holds a name, and both paths then write that name to the
' database. Most account actions reload page data only when their dialog or call reports success.
Imports FluentFTP
Imports Newtonsoft.Json
Imports System.Data.SqlClient
Imports System.IO

Partial Public Class frmConfigMyPage
    Inherits frm00ShowDialog


#Region "수정"
    ''' <summary>
    ''' Loads the company record for the logged-in user into the company fields. The rows are
    ''' looped, so when several rows come back the last one's values stay on screen.
    ''' </summary>
    Private Sub update_company()
        Try
            Me.Cursor = Cursors.WaitCursor

            ' dt is a form-level field that update_payment also overwrites, so its contents only
            ' reflect the most recent loader.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_COMPANYINFO_SELECT", {
                New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY)
            })

            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    ' Keeps the company flag in the form field blnCompanyTF, outside the text
                    ' boxes.
                    blnCompanyTF = dr("CompanyTF")

                    txtCompanyTitle.Text = dr("CompanyTitle").ToString
                    txtOwnerName.Text = dr("OwnerName").ToString
                    ' The number is split on hyphens into three boxes, for example "123-45-67890"
                    ' gives "123", "45" and "67890". An empty value leaves the boxes as they were.
                    If dr("BusinessNum").ToString.Length > 0 Then
                        txtBusinessNum1.Text = dr("BusinessNum").ToString.Split("-"c)(0)
                        txtBusinessNum2.Text = dr("BusinessNum").ToString.Split("-"c)(1)
                        txtBusinessNum3.Text = dr("BusinessNum").ToString.Split("-"c)(2)
                    End If
                    txtCompanyAddress.Text = dr("CompanyAddress").ToString
                    txtBusinessType.Text = dr("BusinessType").ToString
                    txtBusinessItem.Text = dr("BusinessItem").ToString
                    txteSeroEmail.Text = dr("eSeroEmail").ToString
                    txtDojangImage.Text = dr("DojangImage").ToString
                    ' Setting the delete caption makes the next btnDojangImage_Click take its
                    ' delete branch. An empty name does not reset the caption here.
                    If txtDojangImage.Text.Length > 0 Then
                        btnDojangImage.Text = "이미지삭제"
                    End If
                Next
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds lvPayment from the payment rows. After the date, pay type, requested price and user
    ''' name columns, every branch adds exactly four more sub-items (status, pay date, method,
    ''' receipt), so the columns line up, except the bank-transfer case where no receipt flag is
    ''' set.
    ''' </summary>
    Private Sub update_payment()
        Try
            Me.Cursor = Cursors.WaitCursor

            dt = DBCONN.fnGetExecProcSelect(1, "CO_CALROFEN..CS_PAY_SELECT", {
                New SqlParameter("@ProjectKey", 15),
                New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                New SqlParameter("@CancelTF", 0)
            })

            ' BeginUpdate holds off redraws while items are added, and EndUpdate sits in Finally
            ' so the list is not left suspended when a row throws.
            lvPayment.BeginUpdate()
            lvPayment.Items.Clear()

            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    With lvPayment.Items.Add("", 0)
                        .UseItemStyleForSubItems = False
                        ' Attaches an RcCode built from the whole row to the item, so later code
                        ' can reach the row's values from the list item.
                        .Tag = New RiverControl.RcCode("", dr)
                        .Text = RiverControl.RcUserLib.fnFormatDate(dr("RegDate"))
                        ' The label color comes from the row's stored ARGB integer via
                        ' Color.FromArgb.
                        .SubItems.Add(dr("PayDivName")).ForeColor = Color.FromArgb(dr("PayTextColor"))
                        .SubItems.Add(RiverControl.RcUserLib.fnFormatComma(dr("ReqPrice").ToString))
                        .SubItems.Add(dr("UserName").ToString)

                        ' Settled rows: paid or refunded with a non-zero amount. The sign picks
                        ' the label, for example PayPrice 30000 shows a green completed status and
                        ' -30000 shows a red refund.
                        If (dr("PayTF") Or dr("RefundTF")) And dr("PayPrice") <> 0 Then
                            If dr("PayPrice") >= 0 Then
                                .SubItems.Add("결제 완료").ForeColor = Color.MediumSeaGreen
                            Else
                                .SubItems.Add("환불").ForeColor = Color.OrangeRed
                            End If
                            .SubItems.Add(RiverControl.RcUserLib.fnFormatDate(dr("PayDate")))

                            ' Known method codes become readable names. Any other value is shown
                            ' as stored, which is how the "무통장" text checked below reaches the
                            ' list.
                            Select Case dr("PayMethod").ToString
                                Case "SC0010"
                                    .SubItems.Add("신용카드")
                                Case "SC0030"
                                    .SubItems.Add("계좌이체")
                                Case "SC0040"
                                    .SubItems.Add("가상계좌")
                                Case "SC0060"
                                    .SubItems.Add("휴대폰")
                                Case Else
                                    .SubItems.Add(dr("PayMethod").ToString)
                            End Select

                            ' For that method the receipt column shows the first flag that is set,
                            ' in this order: tax invoice issued, cash receipt issued, tax invoice
                            ' requested, cash receipt requested.
                            If dr("PayMethod").ToString = "무통장" Then
                                If dr("TaxTF") Then
                                    .SubItems.Add("세금계산서 발행").ForeColor = Color.MediumSeaGreen
                                ElseIf dr("CashTF") Then
                                    .SubItems.Add("현금영수증 발행").ForeColor = Color.MediumSeaGreen
                                ElseIf dr("TaxReqTF") Then
                                    .SubItems.Add("세금계산서 요청").ForeColor = Color.OrangeRed
                                ElseIf dr("CashReqTF") Then
                                    .SubItems.Add("현금영수증 요청").ForeColor = Color.OrangeRed
                                End If
                            Else
                                ' Other methods always show an issued receipt, a payment receipt
                                ' for zero or positive amounts and a cancellation receipt for
                                ' negative ones.
                                If dr("PayPrice") >= 0 Then
                                    .SubItems.Add("결제영수증 발행").ForeColor = Color.MediumSeaGreen
                                Else
                                    .SubItems.Add("취소영수증 발행").ForeColor = Color.MediumSeaGreen
                                End If
                            End If
                        ElseIf dr("PayTF") And dr("PayPrice") = 0 Then
                            .SubItems.Add("서비스").ForeColor = Color.MediumSeaGreen
                            .SubItems.Add(RiverControl.RcUserLib.fnFormatDate(dr("PayDate")))
                            .SubItems.Add("")
                            .SubItems.Add("")
                        Else
                            ' Rows that are neither settled nor free are cancelled when CancelTF
                            ' is set. Otherwise they are shown as awaiting deposit.
                            If dr("CancelTF") Then
                                .SubItems.Add("취소").ForeColor = Color.Gray
                                .SubItems.Add("")
                                .SubItems.Add("")
                                .SubItems.Add("")
                            Else
                                .SubItems.Add("입금 대기").ForeColor = Color.DodgerBlue
                                .SubItems.Add("")
                                .SubItems.Add("")
                                .SubItems.Add("")
                            End If
                        End If
                    End With
                Next
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            lvPayment.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try
    End Sub

#End Region


#Region "입력 양식 검사"
    ''' <summary>
    ''' Returns False at the first failing check, after showing a message. Most field checks also
    ''' switch to the panel that holds the field ("A" for profile, "F" for report settings). The
    ''' multi-store and demo checks show only the message. The controls it disables are re-enabled
    ''' by btnOk_Click.
    ''' </summary>
    Private Function fnFormValidCheck() As Boolean
        pnlMain.Enabled = False
        btnOk.Enabled = False
        btnCancel.Enabled = False

        If txtUserName.Text.Length = 0 Then
            FUNC_MSGBOX.ShowMsg("이름을 입력하여 주세요.", MsgBoxStyle.Exclamation)
            ViewPnlConfig("A")
            Return False
        End If

        ' A key of -1 means no region is selected.
        If cboAddrIdx.fnGetSelectedKey = -1 Then
            FUNC_MSGBOX.ShowMsg("지역을 선택하여 주세요.", MsgBoxStyle.Exclamation)
            ViewPnlConfig("A")
            Return False
        End If

        ' Multi-store needs a paid plan. A price key of 0 is rejected.
        If chkHeadUserUseTF.Checked Then
            If VARS_USEPLAN.VARS_PRICE_KEY = 0 Then
                FUNC_MSGBOX.ShowMsg("현재 플랜으로는 멀티 스토어를 이용할 수 없습니다. 유료화를 먼저 진행하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
                Return False
            End If
        End If

        ' The phone is optional. When given, anything under 8 characters is rejected before the
        ' format check, for example "0212345" (7 characters) fails here.
        If txtUserTel.Text.Length > 0 Then
            If txtUserTel.Text.Length < 8 Then
                FUNC_MSGBOX.ShowMsg("연락처는 식별번호를 포함하여 양식에 맞추어 입력하여 주세요.", MsgBoxStyle.Exclamation)
                ViewPnlConfig("A")
                Return False
            End If
            If Not RiverControl.RcUserLib.fnValidPhoneNumber(txtUserTel.Text) Then
                FUNC_MSGBOX.ShowMsg("잘못된 형식의 연락처입니다.", MsgBoxStyle.Exclamation)
                ViewPnlConfig("A")
                Return False
            End If
        End If

        If chkPremiumReportTF.Checked Then
            ' Turning on the daily report requires at least one of its three detail pages to be
            ' checked.
            If chkPremiumReport1.Checked = False And chkPremiumReport2.Checked = False And chkPremiumReport3.Checked = False Then
                FUNC_MSGBOX.ShowMsg("일일 리포트 알림 수신시 최소 하나 이상의 세부 페이지를 체크하여 주세요.", MsgBoxStyle.Exclamation)
                ViewPnlConfig("F")
                Return False
            End If
        End If

        ' Demo mode is checked last, so field errors are still shown to demo users before the save
        ' is refused.
        If VARS.VARS_LOGIN_TEST_MODE_TF Then
            FUNC_MSGBOX.ShowMsg("데모 모드에서는 수정할 수 없습니다.", MsgBoxStyle.Exclamation)
            Return False
        End If

        Return True
    End Function

#End Region


#Region "DB저장"

    ''' <summary>
    ''' Saves the profile to the server, then updates the local session values and settings. Nothing
    ''' past the first procedure runs unless validation passes and that procedure returns a positive
    ''' value.
    ''' </summary>
    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        If Not fnFormValidCheck() Then
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Exit Sub
        End If

        Try
            Me.Cursor = Cursors.WaitCursor
            ' Phone numbers are sent with hyphens removed, for example "010-1234-5678" goes out as
            ' "01012345678".
            If CInt(DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_UPDATE_USERINFO", {
                New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                New SqlParameter("@UserName", txtUserName.Text),
                New SqlParameter("@UserTel", txtUserTel.Text.Replace("-", "")),
                New SqlParameter("@UserMobile", txtUserMobile.Text.Replace("-", "")),
                New SqlParameter("@UserEmail", txtUserEmail.Text),
                New SqlParameter("@HeadUserUseTF", chkHeadUserUseTF.Checked),
                New SqlParameter("@UserDivKey", CInt(RiverControl.RcCode.fnGetComboValue(cboUserDiv))),
                New SqlParameter("@UserAddrIdx", cboAddrIdx.fnGetSelectedKey)
            })) > 0 Then
                ' The push, report and security updates run only after the main update succeeds.
                ' Their return values are not checked.
                DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_AUTOPUSH_UPDATE", {
                    New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                    New SqlParameter("@PushLoginTF", CInt(RiverControl.RcCode.fnGetComboValue(cboPushLoginTF))),
                    New SqlParameter("@PushNewMemTF", CInt(RiverControl.RcCode.fnGetComboValue(cboPushNewMemTF))),
                    New SqlParameter("@PushNewPayTF", CInt(RiverControl.RcCode.fnGetComboValue(cboPushNewPayTF))),
                    New SqlParameter("@PushNewReserveTF", CInt(RiverControl.RcCode.fnGetComboValue(cboPushNewReserveTF))),
                    New SqlParameter("@PushNewCounselTF", CInt(RiverControl.RcCode.fnGetComboValue(cboPushNewCounselTF))),
                    New SqlParameter("@PushNewAttendTF", CInt(RiverControl.RcCode.fnGetComboValue(cboPushNewAttendTF))),
                    New SqlParameter("@PushNewDelayTF", CInt(RiverControl.RcCode.fnGetComboValue(cboPushNewDelayTF)))
                })
                DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_PREMIUM_UPDATE_REPORT", {
                    New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                    New SqlParameter("@PremiumReportTF", chkPremiumReportTF.Checked),
                    New SqlParameter("@Report1TF", chkPremiumReport1.Checked),
                    New SqlParameter("@Report2TF", chkPremiumReport2.Checked),
                    New SqlParameter("@Report3TF", chkPremiumReport3.Checked)
                })
                DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_SECURITY_UPDATE", {
                    New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                    New SqlParameter("@UnknownIpMobileTF", chkUnknownIpMobileTF.Checked)
                })

                ' The session copies keep the text exactly as typed, hyphens included, unlike the
                ' values sent to the server.
                VARS.VARS_LOGIN_USER_NAME = txtUserName.Text
                VARS.VARS_LOGIN_USER_TEL = txtUserTel.Text
                VARS.VARS_LOGIN_USER_MOBILE = txtUserMobile.Text

                ' The birthday and expiry alert options are stored only in local user settings,
                ' not on the server, and are saved only on a successful update.
                My.Settings.CONFIG_BIRTH_MEMBER_TF = chkBirthMemberAlertTF.Checked
                My.Settings.CONFIG_END_MEMBER_TF = chkEndMemberAlertTF.Checked
                My.Settings.CONFIG_END_MEMBER_DAYGAP = cboEndMemberDayGap.fnGetSelectedKey
                My.Settings.Save()

                FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_UPDATE, "[설정] 내 정보 변경", 0, 0, 0, 0, False)
                FUNC_MSGBOX.ShowMsg("내 정보가 변경되었습니다.", MsgBoxStyle.Information)
                ' Setting DialogResult on this modal form closes it with OK.
                Me.DialogResult = Windows.Forms.DialogResult.OK
            Else
                ' A non-positive result from the main update lands here, and nothing else is
                ' written.
                FUNC_MSGBOX.ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            ' Runs on every path after validation passes, including errors, so the form never
            ' stays locked.
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Me.Cursor = Cursors.Default
        End Try
    End Sub

#End Region


#Region "본인인증"

    ''' <summary>
    ''' The mobile number box is filled only when the authentication dialog returns OK and gives a
    ''' number.
    ''' </summary>
    Private Sub btnMobileAuth_Click(sender As Object, e As EventArgs) Handles btnMobileAuth.Click
        Try
            Dim frm As New RiverControl.frmMobileAuth(15, "비타민CRM", My.Resources.vitamin_icon)
            If frm.ShowDialog() = Windows.Forms.DialogResult.OK Then
                Me.txtUserMobile.Text = frm.fnGetNumber
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

#End Region


#Region "비밀번호 변경"

    ''' <summary>
    ''' The password dialog's result is ignored, and nothing on this page is reloaded afterwards.
    ''' </summary>
    Private Sub btnUserPasswordChange_Click(sender As Object, e As EventArgs) Handles btnUserPasswordChange.Click
        Try
            Dim frm As New frmUserPwdModify
            frm.ShowDialog()
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

#End Region


#Region "마케팅 알림 수신 동의"
    ''' <summary>
    ''' Agreeing records consent at once without a confirmation prompt. The message shows today's
    ''' date from the local clock, formatted as year, month and day.
    ''' </summary>
    Private Sub btnSmsEventModify_Click(sender As Object, e As EventArgs) Handles btnSmsEventAgree.Click
        FUNC_COMMON.sbSetEventSmsUpdate(True)
        FUNC_MSGBOX.ShowMsg("고객님께서 " & Now.ToString("yyyy년 MM월 dd일") & "에 마케팅 정보 수신을 동의하셨습니다. 감사합니다.", MsgBoxStyle.Information)

        update_info()
    End Sub

    ''' <summary>
    ''' Refusing asks Yes/No first. Nothing changes unless Yes is chosen.
    ''' </summary>
    Private Sub btnSmsEventDeny_Click(sender As Object, e As EventArgs) Handles btnSmsEventDeny.Click
        If FUNC_MSGBOX.ShowMsg("다양한 혜택, 이벤트 알림 수신을 거부하시겠습니까?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo) = Windows.Forms.DialogResult.Yes Then
            FUNC_COMMON.sbSetEventSmsUpdate(False)
            FUNC_MSGBOX.ShowMsg("고객님께서 " & Now.ToString("yyyy년 MM월 dd일") & "에 마케팅 정보 수신을 거부하셨습니다. 감사합니다.", MsgBoxStyle.Information)

            update_info()
        End If
    End Sub
#End Region


#Region "회원 해제"

    ''' <summary>
    ''' update_info runs only when the plan call returns True.
    ''' </summary>
    Private Sub btnMemberRelease_Click(sender As Object, e As EventArgs) Handles btnMemberRelease.Click
        If FUNC_USEPLAN.sbCallUsePlanUpgrade(True) Then
            update_info()
        End If
    End Sub

#End Region


#Region "이용기간 연장"

    ''' <summary>
    ''' update_info runs only when the payment call returns True.
    ''' </summary>
    Private Sub btnLimitDate_Click(sender As Object, e As EventArgs) Handles btnLimitDate.Click
        If FUNC_USEPLAN.sbCallUsePlanPay() Then
            update_info()
        End If
    End Sub

#End Region


#Region "포인트 충전"

    ''' <summary>
    ''' update_info runs only when the point request returns True.
    ''' </summary>
    Private Sub btnMoneyRecharge_Click(sender As Object, e As EventArgs) Handles btnMoneyRecharge.Click
        If FUNC_PAY.sbSmsPayReq(0, "") Then
            update_info()
        End If
    End Sub

#End Region


#Region "문자 발송 사업자 정보"

    ''' <summary>
    ''' The company fields are reloaded only when the company info dialog returns OK.
    ''' </summary>
    Private Sub btnCompanyInfoModify_Click(sender As Object, e As EventArgs) Handles btnCompanyInfoModify.Click
        Try
            Dim frm As New frmConfigCompanyInfo(0)
            If frm.ShowDialog() = Windows.Forms.DialogResult.OK Then
                update_company()
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

#End Region


#Region "사업자등록증 이미지"

    ''' <summary>
    ''' Works as a toggle. An empty name means upload, and a present name means delete the remote
    ''' file and clear the name.
    ''' </summary>
    Private Sub btnDojangImage_Click(sender As Object, e As EventArgs) Handles btnDojangImage.Click
        Try
            If txtDojangImage.Text.Length = 0 Then
                If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    Dim fileinfo As New FileInfo(OpenFileDialog1.FileName)

                    ' 819200 bytes is 800 × 1024. For example a 900,000-byte file is refused
                    ' before any upload starts.
                    If fileinfo.Length > 819200 Then '800KB
                        FUNC_MSGBOX.ShowMsg("첨부파일은 최대 800KB까지 등록할 수 있습니다.", MsgBoxStyle.Exclamation)
                        Exit Sub
                    End If

                    ' sbDocUpdate shows its own result messages. Its success is read from
                    ' blnDojangUploaded right after the call.
                    sbDocUpdate(OpenFileDialog1.FileName)
                    If Not blnDojangUploaded Then
                        Exit Sub
                    End If
                    ' Only the local file name is stored, while the remote copy always takes the
                    ' fixed dojang_<key>.jpg name, whatever the picked file's extension.
                    txtDojangImage.Text = OpenFileDialog1.SafeFileName
                    btnDojangImage.Text = "이미지삭제"
                End If
            Else
                Try
                    ' The remote path uses the user key mod 10 as a folder, for example key 12345
                    ' maps to image/5/dojang_12345.jpg.
                    Using client As New FtpClient(VARS_FTP.FtpHostname, VARS_FTP.FtpPort, VARS_FTP.FtpUsername, VARS_FTP.FtpPassword)
                        client.Connect()
                        client.DeleteFile(VARS_FTP.FtpWorkDir + "image/" & VARS.VARS_LOGIN_USER_KEY Mod 10 & "/dojang_" & VARS.VARS_LOGIN_USER_KEY & ".jpg")
                    End Using
                Catch ex As Exception

                End Try
                ' Any error from connecting or deleting is swallowed, so the name and caption are
                ' cleared even when the remote file was not removed.
                txtDojangImage.Text = ""
                btnDojangImage.Text = "불러오기"
            End If

            ' This runs after both branches. sbDocUpdate reports its own errors, and a failed
            ' upload exits above, so only an uploaded file name is stored. A cancelled
            ' file dialog also reaches here and stores the still-empty name.
            DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_COMPANYINFO_UPDATE_IMAGE", {
                New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                New SqlParameter("@DojangImage", txtDojangImage.Text)
            })
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Set by sbDocUpdate and read by btnDojangImage_Click right after the call. It is True only
    ''' when the last upload returned Success.
    ''' </summary>
    Private blnDojangUploaded As Boolean = False

    ''' <summary>
    ''' Uploads the chosen file to the user's fixed remote image path, overwriting any earlier file
    ''' and creating missing folders, while showing progress on ProgressBar.
    ''' </summary>
    Private Sub sbDocUpdate(strFileName As String)
        ' Reset first so a success from an earlier upload cannot carry over if this one throws or
        ' is skipped.
        blnDojangUploaded = False
        Try
            Me.Cursor = Cursors.WaitCursor
            ProgressBar.Visible = True

            ProgressBar.Invalidate()
            Using client As New FtpClient(VARS_FTP.FtpHostname, VARS_FTP.FtpPort, VARS_FTP.FtpUsername, VARS_FTP.FtpPassword)
                Dim uploadProgress As Action(Of FtpProgress) = Sub(p)
                                                                   ' Progress is clamped to the bar's 0 to 100 range,
                                                                   ' for example 37.6 becomes 38 and a negative value
                                                                   ' becomes 0.
                                                                   If p.Progress = 100.0 Then
                                                                       ProgressBar.Value = 100
                                                                       ProgressBar.Invalidate()
                                                                   Else
                                                                       ProgressBar.Value = Math.Min(100, Math.Max(0, CInt(p.Progress)))
                                                                       ProgressBar.Invalidate()
                                                                   End If
                                                               End Sub

                client.Connect()
                Dim fs As FtpStatus = client.UploadFile(strFileName, VARS_FTP.FtpWorkDir & "image/" & VARS.VARS_LOGIN_USER_KEY Mod 10 & "/dojang_" & VARS.VARS_LOGIN_USER_KEY & ".jpg", FtpRemoteExists.Overwrite, True, FtpVerify.None, uploadProgress)

                ' A status other than Success or Failed shows no message and leaves the flag
                ' False, so the caller exits without storing a name.
                If fs = FtpStatus.Success Then
                    blnDojangUploaded = True
                    FUNC_MSGBOX.ShowMsg("이미지가 등록되었습니다.", MsgBoxStyle.Information)
                ElseIf fs = FtpStatus.Failed Then
                    FUNC_MSGBOX.ShowMsg("파일 업로드에 실패하였습니다. 잠시 후 다시 시도해 보시기 바랍니다.", MsgBoxStyle.Exclamation)
                End If
            End Using
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            ' The bar and cursor are restored on every path, including exceptions.
            ProgressBar.Visible = False
            Me.Cursor = Cursors.Default
        End Try
    End Sub

#End Region


#Region "지점 등록"

    Private Sub lvShop_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvShop.SelectedIndexChanged
        ' intKey holds the selected shop's key. sbShopModify treats 0 as no selection.
        intKey = lvShop.fnSelectKey("ShopKey")
    End Sub

    Private Sub btnShopAdd_Click(sender As Object, e As EventArgs) Handles btnShopAdd.Click
        ' The limit is enforced against the rows currently in the list, so the eleventh add is
        ' refused.
        If lvShop.Items.Count = 10 Then
            FUNC_MSGBOX.ShowMsg("최대 10개까지만 등록을 할 수 있습니다.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Try
            ' The shop dialog opens with no shop key for a new shop. The list is reloaded only
            ' when it returns OK.
            Dim frm As New frmConfigShopInfo(0)
            If frm.ShowDialog() = Windows.Forms.DialogResult.OK Then
                update_shop()
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub btnShopModify_Click(sender As Object, e As EventArgs) Handles btnShopModify.Click
        sbShopModify()
    End Sub

    Private Sub lvShop_DoubleClick(sender As Object, e As EventArgs) Handles lvShop.DoubleClick
        sbShopModify()
    End Sub

    ''' <summary>
    ''' Shared by the modify button and a double-click on the list, so both paths have the same
    ''' selection check.
    ''' </summary>
    Private Sub sbShopModify()
        If intKey = 0 Then
            FUNC_MSGBOX.ShowMsg("수정할 매장을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Try
            ' Passing intShopKey opens the same dialog in edit mode for the selected shop.
            Dim frm As New frmConfigShopInfo(0) With {
                .intShopKey = intKey
            }
            If frm.ShowDialog() = Windows.Forms.DialogResult.OK Then
                update_shop()
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

#End Region

End Class
