' Sends one text or talk message to a phone number typed into the form rather than to a stored
' member. On load the form fills the sender list and reads the account's balance, spam flags and
' per-type prices. It then shows whether the balance covers one message of the current type.
' Pressing OK runs fnFormValidCheck, which locks the form and may prompt the user. If a local MMS
' image is attached, it is first uploaded by FTP; sbSendSms then builds the final text, sends it
' and shows the outcome in a result dialog. strMsgType is set only by UcMsgBox1's MsgTypeChange
' event, and it drives both the balance warning and the price shown after sending.
Imports FluentFTP
Imports RiverControl
Imports System.Data.SqlClient

Public Class frmSmsSendNoMember
    Inherits frm00ShowDialog

    ''' <summary>
    ''' Number handed to the constructor; copied into the recipient box at the end of load, but only
    ''' when it is not empty.
    ''' </summary>
    Private strSeedNumber As String = ""
    ''' <summary>
    ''' Current type reported by UcMsgBox1: "SMS", "LMS", "MMS", "TALK", "TALKF" or "TALKIMG". It
    ''' stays empty until MsgTypeChange fires, and while empty no price case matches, so the price
    ''' is 0.
    ''' </summary>
    Private strMsgType As String = ""

    ''' <summary>
    ''' Key of the saved message last picked. sbSendSms uses it to build the server image name
    ''' "saved_{user}_{key}.jpg".
    ''' </summary>
    Private intMessageKey As Integer = 0

    ''' <summary>
    ''' Balance read in sbMessagePrice and refreshed by fnGetSmsMoney during validation.
    ''' sbContentsPriceCal compares it with the unit price.
    ''' </summary>
    Private intSmsMoney As Integer = 0
    ''' <summary>
    ''' Unit prices per message type, filled by sbMessagePrice. They stay 0 if the query returns no
    ''' row.
    ''' </summary>
    Private intPriceTalk As Integer = 0
    Private intPriceTalkF As Integer = 0
    Private intPriceTalkImg As Integer = 0
    Private intPriceSms As Integer = 0
    Private intPriceLms As Integer = 0
    Private intPriceMms As Integer = 0

    ''' <summary>
    ''' Reset at the start of every validation. It becomes True only when the user confirms sending
    ''' text flagged with the "보이스피싱" keyword, and then sbSendSms delays the send by 30 minutes.
    ''' </summary>
    Private blnFishingTF As Boolean = False

    ''' <summary>
    ''' Stays False while Load sets chkAdverTF from saved settings, so the SMS advertising warning
    ''' is not shown then.
    ''' </summary>
    Private FORM_LOAD_COMPLETE_TF As Boolean = False

    Public Sub New(Optional ByVal SeedNumber As String = "")
        InitializeComponent()
        strSeedNumber = SeedNumber
    End Sub

    ''' <summary>
    ''' Order matters here: prices must be loaded by sbMessagePrice before sbContentsPriceCal
    ''' compares them with the balance. The completion flag is set last.
    ''' </summary>
    Private Sub frmSmsSend_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        cboSender.Items.Clear()
        fnSetAutoComboSmsSender(cboSender, "")

        Me.UcMsgBox1.fnSetAdverTF = My.Settings.SMS_SEND_ADVER_TF
        ' Setting Checked raises chkAdverTF_CheckedChanged, which pushes the same value into
        ' UcMsgBox1 again; no warning appears because the load flag is still False.
        chkAdverTF.Checked = My.Settings.SMS_SEND_ADVER_TF

        ' Reservation defaults to the same clock time tomorrow. It only matters when chkReserveTF
        ' is checked.
        dtpReserveDate.Value = Now.AddDays(+1)
        dtpReserveTime.Value = Now

        Me.btnOk.Enabled = UcMsgBox1.fnGetValidTF

        ' Test-mode logins cannot open the recharge or sender-list dialogs from here.
        If VARS_LOGIN_TEST_MODE_TF Then
            btnSmsRecharge.Enabled = False
            btnSenderList.Enabled = False
        End If

        sbMessagePrice()
        sbContentsPriceCal()

        If strSeedNumber.Length > 0 Then
            txtUnMemberMobile.Text = strSeedNumber
        End If

        FORM_LOAD_COMPLETE_TF = True
    End Sub

    ''' <summary>
    ''' Reads the user's usage row, then fills the balance text, the global spam flags later checked
    ''' by fnFormValidCheck, and the six unit prices. If several rows come back, the last one wins.
    ''' </summary>
    Private Sub sbMessagePrice()
        Try
            dt = fnGetExecProcSelect(0, "CS_USER_USEINFO_SELECT",
                                     New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY))
            If dt.Rows.Count > 0 Then
                For Each Row As DataRow In dt.Rows
                    ' A DBNull in any column makes CType throw. The Catch reports it, and every
                    ' field after that column keeps its previous value.
                    intSmsMoney = CType(Row.Item("SmsMoney"), Integer)
                    txtRemidInfo.Text = fnFormatComma(CStr(intSmsMoney)) & "원"

                    VARS_LOGIN_SPAMWARN_TF = CBool(Row.Item("SpamWarnTF"))
                    VARS_LOGIN_SPAMBLOCK_TF = CBool(Row.Item("SpamBlockTF"))

                    intPriceTalk = CType(Row.Item("talk"), Integer)
                    intPriceTalkF = CType(Row.Item("talkF"), Integer)
                    intPriceTalkImg = CType(Row.Item("talkImg"), Integer)
                    intPriceSms = CType(Row.Item("sms"), Integer)
                    intPriceLms = CType(Row.Item("lms"), Integer)
                    intPriceMms = CType(Row.Item("mms"), Integer)
                Next
            End If
        Catch ex As Exception
            fnErrorReport(Text, ex)
        End Try
    End Sub

    ''' <summary>
    ''' After the payment request returns, UcMsgBox1 re-reads its status and the OK button follows
    ''' its validity again.
    ''' </summary>
    Private Sub btnSmsRecharge_Click(sender As Object, e As EventArgs) Handles btnSmsRecharge.Click
        Try
            sbSmsPayReq(0, "")
            UcMsgBox1.sbInitSmsStatus()
            Me.btnOk.Enabled = UcMsgBox1.fnGetValidTF
        Catch ex As Exception
            fnErrorReport(Text, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the sender configuration dialog in mode "D", then rebuilds the sender combo so it
    ''' reflects any numbers added or removed there.
    ''' </summary>
    Private Sub btnSenderList_Click(sender As Object, e As EventArgs) Handles btnSenderList.Click
        Try
            Dim frmSub As New frmConfigMessage("D")
            frmSub.ShowDialog()

            UcMsgBox1.sbInitSmsStatus()
            Me.btnOk.Enabled = UcMsgBox1.fnGetValidTF

            cboSender.Items.Clear()
            fnSetAutoComboSmsSender(cboSender, "")
        Catch ex As Exception
            fnErrorReport(Text, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Runs only when the saved-message dialog returns OK. It copies the key, text, sender and
    ''' advertising flag into the form.
    ''' </summary>
    Private Sub btnSavedMessage_Click(sender As Object, e As EventArgs) Handles btnSavedMessage.Click
        Try
            Dim frmSub As New frmSavedMessageList()
            If frmSub.ShowDialog() = DialogResult.OK Then
                intMessageKey = frmSub.fnGetMessageKey

                UcMsgBox1.fnSetContents = frmSub.fnGetMessage
                RcCode.fnSetComboValue(cboSender, frmSub.fnGetSender, "SenderNumber")
                chkAdverTF.Checked = frmSub.fnGetAdverTF

                ' Only text messages carry an image. A stored image is attached from the server
                ' using the saved key; otherwise any current image is removed.
                If UcMsgBox1.fnSetMsgDiv Then
                    If frmSub.fnGetMmsImage.Length > 0 Then
                        UcMsgBox1.fnSetMmsImageServer(intMessageKey, frmSub.fnGetMmsImage)
                    Else
                        UcMsgBox1.sbCallImageRemove()
                    End If
                End If
            End If
        Catch ex As Exception
            fnErrorReport(Text, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Disables the panels and buttons first so nothing can be clicked during the prompts. On
    ''' False, btnOk_Click re-enables them itself; on True, its Finally does. Checks run in order
    ''' and the first failure returns False.
    ''' </summary>
    Private Function fnFormValidCheck() As Boolean
        blnFishingTF = False
        Me.pnlMain.Enabled = False
        Me.pnlMsgInfo.Enabled = False
        Me.btnOk.Enabled = False
        Me.btnCancel.Enabled = False

        If UcMsgBox1.fnSetContents.Length = 0 Then
            ShowMsg("전송할 메시지 내용을 먼저 작성하여 주세요.", MsgBoxStyle.Exclamation)
            Return False
        ElseIf VARS_LOGIN_SPAMWARN_TF Then
            ShowMsg("스팸 신고된 계정으로 메시지 발송 제한 조치되었습니다. 관리자 아이디로 로그인하여 발송 제한을 해제하시기 바랍니다.",
                        MsgBoxStyle.Exclamation)
            Return False
        ElseIf VARS_LOGIN_SPAMBLOCK_TF Then
            ShowMsg("스팸 신고된 계정으로 메시지 발송 제한 조치되었습니다.", MsgBoxStyle.Exclamation)
            Return False
        ElseIf txtUnMemberMobile.Text.Length = 0 Then
            ShowMsg("받는 사람 연락처를 입력하여 주세요.", MsgBoxStyle.Exclamation)
            Return False
        Else
            Try
                ' For text messages, a sender marked FakePreventTF is refused unless the user
                ' confirms the extra service was cancelled. In that case the flag is cleared on
                ' the server and the sender data is reloaded before continuing.
                If UcMsgBox1.fnSetMsgDiv Then
                    Dim senderCode As RcCode = RcCode.fnCtype(Me.cboSender.SelectedItem)
                    If CBool(senderCode.fnCode("FakePreventTF")) Then
                        ShowMsg(String.Format("선택한 발신번호 [{0}]는 발신번호변작방지 부가서비스에 가입된 번호입니다. 이 경우 일괄 발송 실패 처리가 되니 해당 부가서비스를 해지하신 후 이용하시기 바랍니다.", senderCode.fnCode("SenderNumber")), MsgBoxStyle.Exclamation)
                        If ShowMsg("만약 부가서비스를 이미 해지하였다면 [예]를 선택하여 메시지를 전송할 수 있습니다.", MsgBoxStyle.Question Or MsgBoxStyle.YesNo) = DialogResult.Yes Then
                            fnSenderFakePreventUpdate(CStr(senderCode.fnCode("SenderNumber")), False)
                            fnInitDataSetSender()
                        Else
                            Return False
                        End If
                    End If
                    senderCode = Nothing
                Else
                    ' Talk messages need a registered sender key. Without a template code, the
                    ' user must also accept that delivery cannot be known in advance.
                    If VARS_KAKAO_SENDER_KEY.Length = 0 Then
                        ShowMsg("카카오톡 메시지를 보내기 위해서는 카카오톡 발신 아이디를 먼저 등록하셔야 합니다." & vbNewLine & "(메뉴 - 충전신청 - [카카오톡 등록]에서 등록할 수 있습니다.)", MsgBoxStyle.Exclamation)
                        Return False
                    Else
                        If UcMsgBox1.fnGetKakaoTempCode.Length = 0 Then
                            If ShowMsg("카카오톡 메시지 전송은 카카오를 사용하지 않거나, 수신자가 카카오 친구로 추가하지 않은 경우 전송되지 않습니다." & vbNewLine & "카카오톡 사용 여부 및 친구 추가 여부는 미리 알 수 없습니다.", MsgBoxStyle.Question Or MsgBoxStyle.YesNo) <> DialogResult.Yes Then
                                Return False
                            End If
                        End If
                    End If
                End If

                ' Advertising is blocked when the hour is 21 to 23 or 0 to 7. For example, 20:59
                ' passes, 21:00 and 07:59 are refused, and 08:00 passes. For reservations only the
                ' time picker's hour is read, not the date.
                If chkAdverTF.Checked Then ' 광고성 정보인 경우 21시~익일8시 사이는 발송 안됨
                    If chkReserveTF.Checked Then ' 사용자 설정
                        If dtpReserveTime.Value.Hour >= 21 Or dtpReserveTime.Value.Hour < 8 Then
                            ShowMsg("광고 메시지 전송은 야간 발송(21:00~익일 08:00)을 할 수 없습니다.", MsgBoxStyle.Exclamation)
                            Return False
                        End If
                    Else ' 즉시 발송
                        ' 바로 전송 불가 메시지
                        If Now.Hour >= 21 Or Now.Hour < 8 Then
                            ShowMsg("광고 메시지 전송은 야간 발송(21:00~익일 08:00)을 할 수 없습니다.", MsgBoxStyle.Exclamation)
                            Return False
                        End If
                    End If
                End If

                ' The balance is refreshed here but not compared with any price in this method.
                intSmsMoney = fnGetSmsMoney("SmsMoney")
            Catch ex As Exception
                fnErrorReport(Text, ex)
                Return False
            End Try

            ' The keyword check runs only when there is no talk template code. A "보이스피싱" match,
            ' once confirmed, sets blnFishingTF and records the message. A "주식투자" match, once
            ' confirmed, only records it. Any other non-empty keyword passes without a prompt.
            If UcMsgBox1.fnGetKakaoTempCode.Length = 0 Then
                Dim strSpamKeyword As String = fnCheckSmsSpamKeyword(UcMsgBox1.fnSetContents)
                If strSpamKeyword.Length > 0 Then
                    If strSpamKeyword = "보이스피싱" Then
                        If ShowMsg("[페이, 결제, 승인] 등의 문구가 포함된 경우 보이스피싱 의심 메시지로 관리자가 확인을 합니다. " &
                           "해당 메시지가 아니라면 정상 전송됩니다. 계속 전송하시겠습니까?",
                           MsgBoxStyle.Question Or MsgBoxStyle.YesNo) = DialogResult.Yes Then
                            blnFishingTF = True
                            fnUpdateFishingMsg(UcMsgBox1.fnSetContents)
                            fnSpamSupposedMsgAdd("보이스피싱의심", UcMsgBox1.fnSetContents,
                                                 RcCode.fnCtype(Me.cboSender.SelectedItem).fnCode("SenderNumber").ToString, 1)
                        Else
                            Return False
                        End If
                    ElseIf strSpamKeyword = "주식투자" Then
                        If ShowMsg("비타민CRM으로 유사투자정보 등의 불법행위와 관련된 내용을 전송할 수 없습니다. " &
                           "만약, 해당 메시지라면 관리자 확인 후 전송 차단이 됩니다. 계속 전송하시겠습니까?",
                           MsgBoxStyle.Question Or MsgBoxStyle.YesNo) = DialogResult.Yes Then
                            fnSpamSupposedMsgAdd("주식투자", UcMsgBox1.fnSetContents,
                                                 RcCode.fnCtype(Me.cboSender.SelectedItem).fnCode("SenderNumber").ToString, 1)
                        Else
                            Return False
                        End If
                    End If
                End If
            End If

            Return True
        End If
    End Function

    ''' <summary>
    ''' Uploads the image when needed, then sends. Both Finally blocks restore the cursor and
    ''' controls whether sending succeeds, fails or throws.
    ''' </summary>
    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        If Not fnFormValidCheck() Then
            Me.pnlMain.Enabled = True
            Me.pnlMsgInfo.Enabled = True
            Me.btnOk.Enabled = True
            Me.btnCancel.Enabled = True
            Exit Sub
        End If

        Try
            Me.Cursor = Cursors.WaitCursor

            ' No upload is needed when the image already lives on the server or when no local file
            ' is chosen. VB's Or evaluates both operands.
            If UcMsgBox1.fnGetSavedImage Or UcMsgBox1.fnGetMmsFileName.Length = 0 Then
                sbSendSms()
            Else
                Try
                    Me.Cursor = Cursors.WaitCursor
                    pbUpload.Visible = True
                    pbUpload.Invalidate()

                    ' Uploads to FtpWorkDir & "mms/mms_{user}_{uuid}.jpg", overwriting any
                    ' existing file. sbSendSms refers to the same name without the folder, so both
                    ' name formats must change together.
                    Using Ftp As FtpClient = New FtpClient(FtpHostname, FtpPort, FtpUsername, FtpPassword)
                        ' The progress callback clamps the reported percentage into 0..100 before
                        ' setting the bar.
                        Dim progress = New Action(Of FtpProgress)(Sub(p)
                                                                      If p.Progress = 100 Then
                                                                          pbUpload.Value = 100
                                                                          pbUpload.Invalidate()
                                                                      Else
                                                                          pbUpload.Value = Math.Min(100, Math.Max(0, CInt(p.Progress)))
                                                                          pbUpload.Invalidate()
                                                                      End If
                                                                  End Sub)
                        Ftp.Connect()
                        Dim stat = Ftp.UploadFile(UcMsgBox1.fnGetMmsFileName, FtpWorkDir & "mms/mms_" & VARS_LOGIN_USER_KEY & "_" & UcMsgBox1.fnGetMmsUUID & ".jpg", FtpRemoteExists.Overwrite, True, FtpVerify.None, progress)
                        ' Only Success goes on to send; Failed shows a retry message. Any other
                        ' status, such as Skipped, neither sends nor warns.
                        If stat = FtpStatus.Success Then
                            sbSendSms()
                        ElseIf stat = FtpStatus.Failed Then
                            ShowMsg("파일 업로드에 실패하였습니다. 잠시 후 다시 시도해 보시기 바랍니다.", MsgBoxStyle.Exclamation)
                        End If
                    End Using
                Catch ex As Exception
                    fnErrorReport(Me.Text, ex)
                Finally
                    pbUpload.Visible = False
                    Me.Cursor = Cursors.Default
                End Try
            End If
        Catch ex As Exception
            fnErrorReport(Text, ex)
        Finally
            Me.pnlMain.Enabled = True
            Me.pnlMsgInfo.Enabled = True
            Me.btnOk.Enabled = True
            Me.btnCancel.Enabled = True
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Builds the send time and checks the send through fnCheckSmsValidate. If allowed, it saves
    ''' the sender settings, composes the text, calls the text or talk sender and maps the returned
    ''' code to a counter. The results dialog appears only when the check returned 0.
    ''' </summary>
    Private Sub sbSendSms()
        Dim intSuccessCount As Integer = 0
        Dim intNoTargetDirectorCount As Integer = 0
        Dim intInvalidCellphoneCount As Integer = 0
        Dim intChangeCellphoneCount As Integer = 0
        Dim intNoAgreeAdverCount As Integer = 0
        Dim intNoEntranceAdverCount As Integer = 0
        Dim intDuplicateCount As Integer = 0

        Dim strMsgDiv As String = IIf(UcMsgBox1.fnSetMsgDiv, "문자", "카카오톡")

        Dim dtReserveDate As Date = Now
        Dim intResult As Integer = 0
        Dim intSendResult As Integer = 0

        Try
            ' The date comes from the date picker and the hour and minute from the time picker,
            ' with seconds set to zero.
            dtReserveDate = New Date(dtpReserveDate.Value.Year, dtpReserveDate.Value.Month, dtpReserveDate.Value.Day,
                                 dtpReserveTime.Value.Hour, dtpReserveTime.Value.Minute, 0)
            If chkReserveTF.Checked = False Then dtReserveDate = Now
            ' The voice-phishing delay also applies to immediate sends. Sent now at 14:10, the
            ' message goes at 14:40; reserved for 09:00, it goes at 09:30.
            If blnFishingTF Then dtReserveDate = dtReserveDate.AddMinutes(30)

            ' 전송가능여부 확인
            intResult = fnCheckSmsValidate(1, UcMsgBox1.fnSetContents, "1", chkReserveTF.Checked, dtReserveDate)
            ' Any non-zero code skips sending and is logged by fnAddWorking at the end.
            If intResult = 0 Then
                Dim strSendNumber As String = RcCode.fnCtype(cboSender.SelectedItem).fnCode("SenderNumber").ToString
                Dim strTo As String = ""
                Dim strMmsImage As String = ""

                ' Failures while saving the settings are ignored, so they never stop the send.
                Try
                    My.Settings.SMS_SENDER_NUMBER = strSendNumber
                    My.Settings.SMS_SEND_ADVER_TF = chkAdverTF.Checked
                    My.Settings.Save()
                Catch ex As Exception

                End Try

                If strSendNumber.Length > 0 Then
                    If UcMsgBox1.fnSetMsgDiv Then      ' 문자
                        If chkAdverTF.Checked Then ' 광고
                            ' Advertising text gets the "(광고)" prefix unless it already starts
                            ' with it, plus a footer with the free opt-out number. Text of four
                            ' characters or fewer always gets the prefix added.
                            If UcMsgBox1.fnSetContents.Length > 4 Then
                                If UcMsgBox1.fnSetContents.Substring(0, 4) = "(광고)" Then
                                    strTo = UcMsgBox1.fnSetContents & vbNewLine & "무료수신거부" & vbNewLine & fnFormatPhoneNumber(VARS_ARS_080_NUMBER)
                                Else
                                    strTo = "(광고)" & UcMsgBox1.fnSetContents & vbNewLine & "무료수신거부" & vbNewLine & fnFormatPhoneNumber(VARS_ARS_080_NUMBER)
                                End If
                            Else
                                strTo = "(광고)" & UcMsgBox1.fnSetContents & vbNewLine & "무료수신거부" & vbNewLine & fnFormatPhoneNumber(VARS_ARS_080_NUMBER)
                            End If
                        Else
                            strTo = UcMsgBox1.fnSetContents
                        End If
                    Else    ' 카카오톡
                        strTo = UcMsgBox1.fnSetContents
                    End If

                    ' 이미지 파일
                    If UcMsgBox1.fnGetSavedImage Then
                        ' The folder is the user key mod 10. For example, user 1234 with message
                        ' 56 gives "4/saved_1234_56.jpg".
                        strMmsImage = String.Format("{0}/saved_{1}_{2}.jpg", VARS_LOGIN_USER_KEY Mod 10, VARS_LOGIN_USER_KEY, intMessageKey)
                    ElseIf UcMsgBox1.fnGetMmsFileName.Length > 0 Then
                        ' Must match the file name uploaded in btnOk_Click.
                        strMmsImage = "mms_" & VARS_LOGIN_USER_KEY & "_" & UcMsgBox1.fnGetMmsUUID & ".jpg"
                    End If

                    If UcMsgBox1.fnSetMsgDiv Then
                        intSendResult = fnSmsSend(
                        txtUnMemberMobile.Text,
                        strSendNumber, strTo, -1, txtUnMemberName.Text, dtReserveDate, strMmsImage, False)
                    Else
                        intSendResult = fnTalkSend(
                        txtUnMemberMobile.Text,
                        strSendNumber, strTo, -1, txtUnMemberName.Text, dtReserveDate,
                        UcMsgBox1.fnGetKakaoButtonName,
                        UcMsgBox1.fnGetKakaoButtonUrl,
                        UcMsgBox1.fnGetKakaoTempCode,
                        chkAdverTF.Checked,
                        False,
                        UcMsgBox1.fnGetKakaoImageUrl,
                        UcMsgBox1.fnGetKakaoImageLink)
                    End If

                    ' Positive means sent. Codes -1 and -2 both count as an invalid number, and -7
                    ' goes into intChangeCellphoneCount. Zero, or anything below -7, counts
                    ' nowhere.
                    If intSendResult > 0 Then
                        ' 전송성공
                        intSuccessCount += 1
                    ElseIf intSendResult = -1 Then
                        ' 수신대상이 디렉터 정보에 없는 경우
                        intInvalidCellphoneCount += 1
                    ElseIf intSendResult = -2 Then
                        ' 수신대상 휴대폰 번호가 유효하지 않음
                        intInvalidCellphoneCount += 1
                    ElseIf intSendResult = -3 Then
                        ' 수신대상 휴대폰번호 통신사 확인되지 않음
                        intNoTargetDirectorCount += 1
                    ElseIf intSendResult = -4 Then
                        ' 명의도용 방지
                        intDuplicateCount += 1
                    ElseIf intSendResult = -5 Then
                        ' 광고정보 동의 없음
                        intNoAgreeAdverCount += 1
                    ElseIf intSendResult = -6 Then
                        ' 광고정보 수신 가능 시간대 아님
                        intNoEntranceAdverCount += 1
                    ElseIf intSendResult = -7 Then
                        ' 스팸 키워드인데 관리자가 허용 처리
                        intChangeCellphoneCount += 1
                    End If
                End If
            End If

        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try

        ' Price is the success count times the unit price for strMsgType. With one recipient it is
        ' 0 or one unit: for example, LMS at 30 with one success gives 30. An unknown type gives
        ' 0.
        If intResult = 0 Then
            Dim intPrice As Integer = 0
            Dim msgType As String = strMsgType
            Select Case msgType
                Case "SMS"
                    intPrice = intSuccessCount * intPriceSms
                Case "LMS"
                    intPrice = intSuccessCount * intPriceLms
                Case "MMS"
                    intPrice = intSuccessCount * intPriceMms
                Case "TALK"
                    intPrice = intSuccessCount * intPriceTalk
                Case "TALKF"
                    intPrice = intSuccessCount * intPriceTalkF
                Case "TALKIMG"
                    intPrice = intSuccessCount * intPriceTalkImg
            End Select

            Dim frmSub As New frmSmsSendResult(strMsgType,
                                           intSuccessCount,
                                           intPrice,
                                           intNoTargetDirectorCount,
                                           intInvalidCellphoneCount,
                                           intNoAgreeAdverCount,
                                           intNoEntranceAdverCount,
                                           intChangeCellphoneCount,
                                           intDuplicateCount)
            frmSub.ShowDialog()
        Else
            ' 예약 실패
            fnAddWorking(WORK_RUN, String.Format("메시지 전송 불가(코드:{0})", intResult), 0, 0, 0, 0, False)
        End If
    End Sub

    ''' <summary>
    ''' After load, switching advertising on for SMS warns that the added prefix and footer can turn
    ''' the message into an LMS. The value is always passed on to UcMsgBox1.
    ''' </summary>
    Private Sub chkAdverTF_CheckedChanged() Handles chkAdverTF.CheckedChanged
        If FORM_LOAD_COMPLETE_TF Then
            If chkAdverTF.Checked And strMsgType = "SMS" Then
                ShowMsg("광고 문자로 전송시 광고 문구 및 수신거부번호가 추가되어 LMS로 전송될 수 있습니다.", MsgBoxStyle.Exclamation)
            End If
        End If

        UcMsgBox1.fnSetAdverTF = chkAdverTF.Checked
    End Sub

    ''' <summary>
    ''' When UcMsgBox1 disallows advertising, the box is cleared and locked. That change raises
    ''' CheckedChanged, which pushes False back to the control.
    ''' </summary>
    Private Sub UcMsgBox1_AdverEnabledChange(AdverEnableTF As Boolean) Handles UcMsgBox1.AdverEnabledChange
        If AdverEnableTF Then
            chkAdverTF.Enabled = True
        Else
            chkAdverTF.Checked = False
            chkAdverTF.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Each type change re-runs the price check and the saved-message button rule.
    ''' </summary>
    Private Sub UcMsgBox1_MsgTypeChange(MsgType As String) Handles UcMsgBox1.MsgTypeChange
        strMsgType = MsgType
        sbContentsPriceCal()
    End Sub

    ''' <summary>
    ''' Looks up the unit price for strMsgType and disables saved messages only for plain "TALK".
    ''' The balance label is shown unless the balance strictly exceeds the price, so a balance of 20
    ''' with SMS at 20 still shows it.
    ''' </summary>
    Private Sub sbContentsPriceCal()
        Try
            Dim intPrice As Integer = 0
            Select Case strMsgType
                Case "SMS"
                    intPrice = intPriceSms
                Case "LMS"
                    intPrice = intPriceLms
                Case "MMS"
                    intPrice = intPriceMms
                Case "TALK"
                    intPrice = intPriceTalk
                Case "TALKF"
                    intPrice = intPriceTalkF
                Case "TALKIMG"
                    intPrice = intPriceTalkImg
            End Select

            If strMsgType.Equals("TALK") Then
                btnSavedMessage.Enabled = False
            Else
                btnSavedMessage.Enabled = True
            End If

            If intSmsMoney > intPrice Then
                clNoMoney.Visible = False
            Else
                clNoMoney.Visible = True
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    ''' <summary>
    ''' The reservation pickers are enabled only while reserving. Unchecked, sbSendSms uses the
    ''' current time.
    ''' </summary>
    Private Sub chkReserveTF_CheckedChanged() Handles chkReserveTF.CheckedChanged
        dtpReserveDate.Enabled = chkReserveTF.Checked
        dtpReserveTime.Enabled = chkReserveTF.Checked
    End Sub
End Class
