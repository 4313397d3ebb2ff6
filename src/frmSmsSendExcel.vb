' Sends one message to every phone number listed in a column of an Excel sheet, as a text message
' (SMS, LMS or MMS) or as a KakaoTalk message. btnLoad_Click fills ds and the sheet combo.
' Choosing a sheet fills the name and mobile column combos, and choosing the mobile column counts
' valid numbers into intMemberCount and reprices through sbContentsPriceCal. btnOk_Click runs
' fnFormValidCheck, uploads a local MMS image by FTP if needed, then calls sbSendSms, which
' normalises, de-duplicates and sends each row and shows a result form with counts and cost. The
' balance, unit prices and spam flags loaded by sbMessagePrice, strMsgType from UcMsgBox1, the
' delay settings and the two flags set during validation are shared across these steps.
Imports System.Data.SqlClient
Imports RiverControl

Public Class frmSmsSendExcel
    Inherits frm00ShowDialog

    ''' <summary>
    ''' Holds the loaded workbook; each sheet is a DataTable looked up by the code of the selected
    ''' cboExcelSheet item, which is the table name.
    ''' </summary>
    Dim ds As DataSet = New DataSet
    ''' <summary>
    ''' Set only by UcMsgBox1_MsgTypeChange; the code matches SMS, LMS, MMS, TALK, TALKF and
    ''' TALKIMG. Any value outside the first three is sent through the KakaoTalk call in sbSendSms,
    ''' and an unmatched value prices at 0.
    ''' </summary>
    Private strMsgType As String = ""
    ''' <summary>
    ''' Key of the message picked in the saved-message list; sbSendSms uses it to build the
    ''' saved-image path.
    ''' </summary>
    Private intMessageKey As Integer = 0
    ''' <summary>
    ''' Number of rows whose mobile cell passes the phone-number filter, counted with repeats;
    ''' drives the cost shown, the bulk-send limits and the confirmation prompt.
    ''' </summary>
    Private intMemberCount As Integer = 0
    ''' <summary>
    ''' Balance in won as read by sbMessagePrice; sbContentsPriceCal compares it with the total
    ''' cost.
    ''' </summary>
    Private intSmsMoney As Integer = 0
    Private intPriceTalk As Integer = 0

    Private intPriceTalkF As Integer = 0
    Private intPriceTalkImg As Integer = 0
    Private intPriceSms As Integer = 0
    Private intPriceLms As Integer = 0
    Private intPriceMms As Integer = 0
    ''' <summary>
    ''' Set together by the delay dialog: after every intDelayCount successful sends, the
    ''' reservation time moves intDelayMinute minutes later. Both are zero while delayed sending is
    ''' off.
    ''' </summary>
    Private intDelayCount As Integer = 0
    Private intDelayMinute As Integer = 0
    ''' <summary>
    ''' Both flags are reset at the start of each fnFormValidCheck and set there when the user
    ''' accepts a warning; sbSendSms reads them to push the reservation time back.
    ''' </summary>
    Private blnFishingTF As Boolean = False
    Private blnSpamDelayTF As Boolean = False

    ''' <summary>
    ''' Stays False until Load ends, so checkbox changes made while the form loads don't raise the
    ''' SMS advertising warning.
    ''' </summary>
    Private FORM_LOAD_COMPLETE_TF As Boolean = False

    Private Sub frmSmsSendExcel_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        cboSender.Items.Clear()
        FUNC_COMBO.fnSetAutoComboSmsSender(cboSender, "")

        ' Setting the checkbox here raises chkAdverTF_CheckedChanged before FORM_LOAD_COMPLETE_TF
        ' is True, so UcMsgBox1 is updated but no warning appears.
        UcMsgBox1.fnSetAdverTF = My.Settings.SMS_SEND_ADVER_TF
        chkAdverTF.Checked = My.Settings.SMS_SEND_ADVER_TF

        ' Defaults the reservation to tomorrow at the current time; sbSendSms takes the date from
        ' one picker and the hour and minute from the other.
        dtpReserveDate.Value = Now.AddDays(1)
        dtpReserveTime.Value = Now

        btnOk.Enabled = UcMsgBox1.fnGetValidTF

        If VARS_LOGIN_TEST_MODE_TF = True Then
            btnSmsRecharge.Enabled = False
            btnSenderList.Enabled = False
        End If

        ' Prices and balance must be loaded before sbContentsPriceCal so the first cost line uses
        ' server prices instead of zeros.
        sbMessagePrice()
        sbContentsPriceCal()
        FORM_LOAD_COMPLETE_TF = True      '폼화면 다 로드되었음
    End Sub

    ''' <summary>
    ''' Reads the user's balance, spam flags and unit prices for each message type from a stored
    ''' procedure. If several rows come back, the last row's values win; if none do, every field
    ''' keeps its previous value. Load calls it, and fnFormValidCheck calls it again so the spam
    ''' flags and balance are current just before sending.
    ''' </summary>
    Private Sub sbMessagePrice()
        Try
            dt = DBCONN.fnGetExecProcSelect(0, "CS_USER_USEINFO_SELECT", New SqlClient.SqlParameter() _
            {New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY)})
            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    intSmsMoney = dr("SmsMoney")
                    txtRemidInfo.Text = RcUserLib.fnFormatComma(intSmsMoney) & "원"
                    VARS_LOGIN_SPAMWARN_TF = dr("SpamWarnTF")
                    VARS_LOGIN_SPAMBLOCK_TF = dr("SpamBlockTF")
                    intPriceTalk = dr("talk")
                    intPriceTalkF = dr("talkF")
                    intPriceTalkImg = dr("talkImg")
                    intPriceSms = dr("sms")
                    intPriceLms = dr("lms")
                    intPriceMms = dr("mms")
                Next
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Runs the pre-send checks in a fixed order: empty content, spam flags, the sender's
    ''' FakePreventTF flag, balance, advertising or KakaoTalk prompts, the advertising night window,
    ''' bulk-send limits, the final confirmation and spam keywords. It returns True only if every
    ''' check passes or the user accepts every prompt. Controls are disabled first; on False,
    ''' btnOk_Click re-enables them, and on True the Finally in btnOk_Click does.
    ''' </summary>
    Private Function fnFormValidCheck() As Boolean
        pnlMain.Enabled = False
        pnlMsgInfo.Enabled = False
        btnOk.Enabled = False
        btnCancel.Enabled = False
        blnFishingTF = False
        blnSpamDelayTF = False

        If UcMsgBox1.fnSetContents.Length = 0 Then
            FUNC_MSGBOX.ShowMsg("전송할 메시지 내용을 먼저 작성하여 주세요.", MsgBoxStyle.Exclamation)
            Return False
        End If

        '스팸방지조치 차단 상태에서는 문자 전송 할 수 없음
        If VARS_LOGIN_SPAMWARN_TF = True Then
            FUNC_MSGBOX.ShowMsg("스팸 신고된 계정으로 메시지 발송 제한 조치되었습니다. 관리자 아이디로 로그인하여 발송 제한을 해제하시기 바랍니다.", MsgBoxStyle.Exclamation)
            Return False
        End If
        If VARS_LOGIN_SPAMBLOCK_TF = True Then
            FUNC_MSGBOX.ShowMsg("스팸 신고된 계정으로 메시지 발송 제한 조치되었습니다.", MsgBoxStyle.Exclamation)
            Return False
        End If

        Dim objRes As DialogResult

        Try
            ' fnSetMsgDiv True selects the text-message path and False the KakaoTalk path, the
            ' same mapping sbSendSms uses for its label.
            If UcMsgBox1.fnSetMsgDiv = True Then
                Dim objRcCode As RcCode = RcCode.fnCtype(cboSender.SelectedItem)
                ' For a sender flagged FakePreventTF, answering Yes clears the flag through
                ' fnSenderFakePreventUpdate and reloads the sender data; No stops the send. An
                ' exception in this block is ignored and the remaining checks still run.
                If objRcCode.fnCode("FakePreventTF") Then
                    FUNC_MSGBOX.ShowMsg(String.Format("선택한 발신번호 [{0}]는 발신번호변작방지 부가서비스에 가입된 번호입니다. 이 경우 일괄 발송 실패 처리가 되니 해당 부가서비스를 해지하신 후 이용하시기 바랍니다.", objRcCode.fnCode("SenderNumber")), MsgBoxStyle.Exclamation)

                    objRes = FUNC_MSGBOX.ShowMsg("만약 부가서비스를 이미 해지하였다면 [예]를 선택하여 메시지를 전송할 수 있습니다.", MsgBoxStyle.Question + MsgBoxStyle.YesNo)
                    If objRes = Windows.Forms.DialogResult.Yes Then
                        FUNC_SMS.fnSenderFakePreventUpdate(objRcCode.fnCode("SenderNumber"), False)
                        VARS_COMBO.fnInitDataSetSender()
                    Else
                        Return False
                    End If
                End If
                objRcCode = Nothing
            End If
        Catch ex As Exception

        End Try

        Try
            ' Reloads the balance and spam flags; clNoMoney is shown by sbContentsPriceCal when
            ' the balance does not exceed the total cost. Answering Yes opens recharging and stops
            ' the send, while No goes on sending.
            sbMessagePrice()

            If clNoMoney.Visible = True Then
                If clNoMoney.Visible = True Then
                    objRes = FUNC_MSGBOX.ShowMsg("현재 현금성 잔액 " & RcUserLib.fnFormatComma(intSmsMoney) & "원으로 선택한 회원에게 메시지를 모두 전송할 수 없습니다." & vbNewLine & "지금 전송을 취소하고 충전하시겠습니까?", MsgBoxStyle.Question + MsgBoxStyle.YesNo)
                    If objRes = Windows.Forms.DialogResult.Yes Then
                        btnSmsRecharge.PerformClick()
                        Return False
                    ElseIf objRes = Windows.Forms.DialogResult.Cancel Then
                        Return False
                    End If
                End If
            End If

        Catch ex As Exception

        End Try

        Try
            If UcMsgBox1.fnSetMsgDiv = True Then
                ' For a text message to more than one recipient that isn't marked as advertising,
                ' the notice dialog must return OK. Otherwise the user may switch to advertising,
                ' and ticking the checkbox also pushes the flag into UcMsgBox1 through its
                ' CheckedChanged handler.
                If intMemberCount > 1 And chkAdverTF.Checked = False Then
                    If New frmSmsNotice(My.Resources.vitamin_icon).ShowDialog = Windows.Forms.DialogResult.OK Then

                    Else
                        objRes = FUNC_MSGBOX.ShowMsg("광고 메시지를 체크하면 간편하게, 정보통신망법을 준수하여 메시지를 보낼 수 있습니다." & vbNewLine & "광고 메시지로 전송하시겠습니까? (별도 비용이 발생하지 않으나, 34바이트가 추가되어 LMS로 전송될 수 있습니다.)", MsgBoxStyle.Question + MsgBoxStyle.YesNo)
                        If objRes = Windows.Forms.DialogResult.Yes Then
                            chkAdverTF.Checked = True
                        Else
                            Return False
                        End If
                    End If
                End If
            Else
                ' KakaoTalk sending needs a registered sender key. An empty template code marks a
                ' friend-talk message, whose delivery can't be known in advance, so the user must
                ' accept that before sending.
                If VARS_KAKAO_SENDER_KEY.Length = 0 Then
                    FUNC_MSGBOX.ShowMsg("카카오톡 메시지를 보내기 위해서는 카카오톡 발신 아이디를 먼저 등록하셔야 합니다." & vbNewLine & "(메뉴 - 회원정보 - [카카오톡 관리]에서 등록할 수 있습니다.)", MsgBoxStyle.Exclamation)
                    Return False
                End If

                If UcMsgBox1.fnGetKakaoTempCode.Length = 0 Then
                    objRes = FUNC_MSGBOX.ShowMsg("친구톡 전송은 카카오를 사용하지 않거나, 수신자가 카카오채널을 친구로 추가하지 않은 경우 전송되지 않습니다." & vbNewLine & "카카오톡 사용 여부 및 친구 추가 여부는 미리 알 수 없습니다.", MsgBoxStyle.Question + MsgBoxStyle.YesNo)
                    If objRes <> System.Windows.Forms.DialogResult.Yes Then
                        Return False
                    End If
                End If
            End If

            '광고메시지 관련 조건 처리
            If chkAdverTF.Checked = True Then
                ' Advertising may not go out from 21:00 to 07:59. An immediate send checks the
                ' current hour; a reserved send checks the time picker's hour, the same hour
                ' sbSendSms puts into dtReserve. For example, 20:59 passes, and both 21:00 and
                ' 07:30 are refused.
                If chkReserveTF.Checked = False Then
                    If Now.Hour >= 21 Or Now.Hour < 8 Then
                        FUNC_MSGBOX.ShowMsg("광고 메시지 전송은 야간 발송(21:00~익일 08:00)을 할 수 없습니다.", MsgBoxStyle.Exclamation)
                        Return False
                    End If
                Else
                    If dtpReserveTime.Value.Hour >= 21 Or dtpReserveTime.Value.Hour < 8 Then
                        FUNC_MSGBOX.ShowMsg("광고 메시지 전송은 야간 발송(21:00~익일 08:00)을 할 수 없습니다.", MsgBoxStyle.Exclamation)
                        Return False
                    End If
                End If
            End If

        Catch ex As Exception

        End Try

        '1000명보다 크면 아예 정지
        '300~1000명 구간이면 인증코드를 화면에서 입력하도록
        If VARS_LOGIN_WHITE_TF = False Then
            ' For accounts with VARS_LOGIN_WHITE_TF False: 1001 or more numbers are refused, and
            ' 300 to 1000 need phone authentication. Passing authentication sets blnSpamDelayTF,
            ' which adds 5 minutes to the reservation, and logs the send as a suspected bulk send.
            ' For example, 1000 needs authentication and 1001 is refused.
            If intMemberCount > 1000 Then
                FUNC_MSGBOX.ShowMsg("한번에 최대 1,000건의 메시지를 전송할 수 있습니다.", MsgBoxStyle.Exclamation)
                Return False
            ElseIf intMemberCount >= 300 Then
                Dim objFrmMobileAuth As frmMobileAuth = New frmMobileAuth("비타민CRM", VARS_LOGIN_USER_MOBILE, My.Resources.vitamin_icon)
                If objFrmMobileAuth.ShowDialog = System.Windows.Forms.DialogResult.OK Then
                    blnSpamDelayTF = True
                    FUNC_SMS.fnSpamSupposedMsgAdd("대량발송", UcMsgBox1.fnSetContents, RcCode.fnCtype(cboSender.SelectedItem).fnCode("SenderNumber").ToString(), intMemberCount)
                Else
                    FUNC_MSGBOX.ShowMsg("300건 이상 대량 메시지 전송시 휴대폰 인증을 하셔야 합니다.", MsgBoxStyle.Exclamation)
                    Return False
                End If
            End If
        Else
            ' Accounts with VARS_LOGIN_WHITE_TF True have no cap; sends to 1000 or more numbers
            ' are only logged as suspected bulk sends.
            If intMemberCount >= 1000 Then
                FUNC_SMS.fnSpamSupposedMsgAdd("대량발송", UcMsgBox1.fnSetContents, RcCode.fnCtype(cboSender.SelectedItem).fnCode("SenderNumber").ToString(), intMemberCount)
            End If
        End If

        '복수건 이상 전송만 체크
        If intMemberCount > 1 Then
            ' Single-recipient sends skip this confirmation.
            objRes = FUNC_MSGBOX.ShowMsg(intMemberCount & "명의 회원에게 메시지를 전송합니다." & vbNewLine & vbNewLine & "전송하시겠습니까?", MsgBoxStyle.Question + MsgBoxStyle.YesNo)
            If objRes <> Windows.Forms.DialogResult.Yes Then
                Return False
            End If
        End If

        '보이스피싱 단어 포함 되었는지 체크 후 사용자 경고 메시지 출력
        '보이스피싱 추정되면 30분 미루기
        If UcMsgBox1.fnGetKakaoTempCode.Length = 0 Then
            ' The keyword check runs only when there is no KakaoTalk template code.
            ' fnCheckSmsSpamKeyword returns a category name or an empty string; only the two
            ' categories below prompt, and any other returned category passes.
            Dim strKeyword As String = FUNC_SMS.fnCheckSmsSpamKeyword(UcMsgBox1.fnSetContents)
            If strKeyword.Length > 0 Then
                If strKeyword = "보이스피싱" Then
                    objRes = FUNC_MSGBOX.ShowMsg("[페이, 결제, 승인] 등의 문구가 포함된 경우 보이스피싱 의심 메시지로 관리자가 확인을 합니다. 해당 메시지가 아니라면 정상 전송됩니다. 계속 전송하시겠습니까?", MsgBoxStyle.Question + MsgBoxStyle.YesNo)
                    If objRes = Windows.Forms.DialogResult.Yes Then
                        ' Accepting the voice-phishing warning sets blnFishingTF, so sbSendSms
                        ' delays the reservation by 30 minutes; the content is also reported and
                        ' logged.
                        blnFishingTF = True
                        FUNC_SMS.fnUpdateFishingMsg(UcMsgBox1.fnSetContents)
                        FUNC_SMS.fnSpamSupposedMsgAdd("보이스피싱의심", UcMsgBox1.fnSetContents, RcCode.fnCtype(cboSender.SelectedItem).fnCode("SenderNumber").ToString(), intMemberCount)
                    Else
                        Return False
                    End If
                ElseIf strKeyword = "주식투자" Then
                    objRes = FUNC_MSGBOX.ShowMsg("비타민CRM으로 유사투자정보 등의 불법행위와 관련된 내용을 전송할 수 없습니다. 만약, 해당 메시지라면 관리자 확인 후 전송 차단이 됩니다. 계속 전송하시겠습니까?", MsgBoxStyle.Question + MsgBoxStyle.YesNo)
                    If objRes = Windows.Forms.DialogResult.Yes Then
                        FUNC_SMS.fnSpamSupposedMsgAdd("주식투자", UcMsgBox1.fnSetContents, RcCode.fnCtype(cboSender.SelectedItem).fnCode("SenderNumber").ToString(), intMemberCount)
                    Else
                        Return False
                    End If
                End If
            End If
        End If

        Return True
    End Function

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click

        If fnFormValidCheck() = False Then
            pnlMain.Enabled = True
            pnlMsgInfo.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Exit Sub
        End If

        Try
            Me.Cursor = Cursors.WaitCursor

            ' A saved server image, or no image at all, needs no upload. Only a local MMS file is
            ' uploaded first.
            If UcMsgBox1.fnGetSavedImage = True Or UcMsgBox1.fnGetMmsFileName.Length = 0 Then
                sbSendSms()
            Else
                Try
                    Me.Cursor = Cursors.WaitCursor

                    pbUpload.Visible = True
                    pbUpload.Invalidate()

                    Using objFtpClient = New FluentFTP.FtpClient(VARS_FTP.FtpHostname, VARS_FTP.FtpPort, VARS_FTP.FtpUsername, VARS_FTP.FtpPassword)
                        ' Keeps the reported progress within 0 to 100 before it reaches the
                        ' progress bar's Value.
                        Dim fnProgressCallback As Action(Of FluentFTP.FtpProgress) = Sub(percentage As FluentFTP.FtpProgress)
                                                                                          If percentage.Progress = 100 Then
                                                                                              pbUpload.Value = 100
                                                                                              pbUpload.Invalidate()
                                                                                          Else
                                                                                              pbUpload.Value = Math.Min(100, Math.Max(0, CInt(percentage.Progress)))
                                                                                              pbUpload.Invalidate()
                                                                                          End If
                                                                                      End Sub

                        objFtpClient.Connect()

                        ' The remote name mms_<user key>_<UUID>.jpg must match the path sbSendSms
                        ' builds for each message, so the image is found when the MMS is sent; an
                        ' existing file of that name is overwritten.
                        Dim resFtp As FluentFTP.FtpStatus = objFtpClient.UploadFile(UcMsgBox1.fnGetMmsFileName, VARS_FTP.FtpWorkDir & "mms/mms_" & VARS_LOGIN_USER_KEY & "_" & UcMsgBox1.fnGetMmsUUID & ".jpg", FluentFTP.FtpRemoteExists.Overwrite, True, FluentFTP.FtpVerify.None, fnProgressCallback)
                        ' Messages are sent only after a Success status; Failed shows a message,
                        ' and any other status sends nothing and shows nothing.
                        If resFtp = FluentFTP.FtpStatus.Success Then
                            sbSendSms()
                        ElseIf resFtp = FluentFTP.FtpStatus.Failed Then
                            FUNC_MSGBOX.ShowMsg("파일 업로드에 실패하였습니다. 잠시 후 다시 시도해 보시기 바랍니다.", MsgBoxStyle.Exclamation)
                        End If
                    End Using
                Catch ex As Exception
                    FUNC_COMMON.fnErrorReport(Me.Text, ex)
                Finally
                    pbUpload.Visible = False
                    Me.Cursor = Cursors.Default
                End Try
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            pnlMain.Enabled = True
            pnlMsgInfo.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Works out the reservation time, asks fnCheckSmsValidate for a result code, and on 0 sends to
    ''' every distinct valid number in the selected sheet. It tallies successes and each failure
    ''' kind, then shows frmSmsSendResult. A non-zero code only writes a work-log entry. An
    ''' exception inside the loop is reported, and the result form still shows the counts reached so
    ''' far.
    ''' </summary>
    Private Sub sbSendSms()
        Dim intSuccessCount As Integer = 0
        Dim intNotHaveSmsServer As Integer = 0
        Dim intNotHaveSmsUser As Integer = 0
        Dim intOverSendServer As Integer = 0
        Dim intLimitOverSend As Integer = 0
        Dim intOverLengthSend As Integer = 0
        Dim intLimitCallServer As Integer = 0

        Dim strMsg As String = IIf(UcMsgBox1.fnSetMsgDiv = True, "문자", "카카오톡")
        Dim dtReserve As DateTime = Now
        Dim intResultCode As Integer = 0 : Dim intMsgKey As Integer = 0

        Try
            ' Combines the date picker's day with the time picker's hour and minute, with seconds
            ' at 0; an unreserved send uses Now instead. For example, a picker time of 14:37 gives
            ' 14:37:00 on the chosen day.
            dtReserve = New DateTime(dtpReserveDate.Value.Year, dtpReserveDate.Value.Month, dtpReserveDate.Value.Day, dtpReserveTime.Value.Hour, dtpReserveTime.Value.Minute, 0)
            If chkReserveTF.Checked = False Then
                dtReserve = Now
            End If

            '보이스피싱 전송 허용시 30분 예약전송으로 전환
            If blnFishingTF = True Then
                dtReserve = dtReserve.AddMinutes(30)
            End If

            '스팸후보 전송허용시 5분 딜레이 예약전송으로 전환
            If blnSpamDelayTF = True Then
                dtReserve = dtReserve.AddMinutes(5)
            End If

            intResultCode = FUNC_SMS.fnCheckSmsValidate(intMemberCount, UcMsgBox1.fnSetContents, "1", chkReserveTF.Checked, dtReserve)

            If intResultCode = 0 Then
                Dim strToName As String = ""
                Dim strToMobile As String = ""

                Dim strFromMobile As String = RcCode.fnCtype(cboSender.SelectedItem).fnCode("SenderNumber").ToString
                Dim strMobile As String = ""
                Dim strFilepath As String = ""
                Dim arrMobile As ArrayList = New ArrayList
                Try
                    ' Remembers the sender and advertising choice for the next session; a failure
                    ' to save settings does not stop sending.
                    My.Settings.SMS_SENDER_NUMBER = strFromMobile
                    My.Settings.SMS_SEND_ADVER_TF = chkAdverTF.Checked
                    My.Settings.Save()
                Catch ex As Exception

                End Try

                If strFromMobile.Length > 0 Then
                    For intRows As Integer = 0 To ds.Tables(cboExcelSheet.fnGetSelectedCode).Rows.Count - 1
                        strToName = ds.Tables(cboExcelSheet.fnGetSelectedCode).Rows(intRows)(cboExcelColumnName.fnGetSelectedCode).ToString.Trim
                        strMobile = ds.Tables(cboExcelSheet.fnGetSelectedCode).Rows(intRows)(cboExcelColumnMobile.fnGetSelectedCode).ToString.Trim

                        ' Strips dashes and dots, then keeps only numbers longer than 8 characters
                        ' that start with 010, 011, 016, 017, 018 or 019. A leading "10" gets a
                        ' zero added back, which restores numbers stored as numeric cells. For
                        ' example, 10-1234-5678 becomes 01012345678 and is accepted, while
                        ' 02-123-4567 becomes 021234567 and is skipped because of its prefix.
                        strMobile = strMobile.Trim.Replace("-", "").Replace(".", "")
                        If strMobile.Length > 8 Then
                            If strMobile.Substring(0, 2).Equals("10") = True Then strMobile = "0" & strMobile
                            Dim strPrefix3 As String = strMobile.Substring(0, 3)
                            If strPrefix3.Equals("010") Or strPrefix3.Equals("011") Or strPrefix3.Equals("016") Or strPrefix3.Equals("017") Or strPrefix3.Equals("018") Or strPrefix3.Equals("019") Then
                                strToMobile = strMobile
                                ' arrMobile holds every number already attempted, whatever the
                                ' result, so a repeated number is skipped and counted neither as
                                ' success nor as failure.
                                If arrMobile.Contains(strToMobile) Then
                                    strToMobile = ""
                                End If

                                If strToMobile.Length > 0 Then
                                    Dim strSmsMsg As String = ""
                                    If UcMsgBox1.fnSetMsgDiv = True Then
                                        ' Advertising text gets the "(광고)" prefix unless the
                                        ' content already starts with those 4 characters, plus an
                                        ' opt-out footer with the formatted VARS_ARS_080_NUMBER.
                                        ' Content of 4 characters or fewer always gets the prefix.
                                        If chkAdverTF.Checked = True Then
                                            If UcMsgBox1.fnSetContents.Length > 4 Then
                                                If UcMsgBox1.fnSetContents.Substring(0, 4) = "(광고)" Then
                                                    strSmsMsg = UcMsgBox1.fnSetContents & vbNewLine & "무료수신거부" & vbNewLine & RcUserLib.fnFormatPhoneNumber(VARS_ARS_080_NUMBER)
                                                Else
                                                    strSmsMsg = "(광고)" & UcMsgBox1.fnSetContents & vbNewLine & "무료수신거부" & vbNewLine & RcUserLib.fnFormatPhoneNumber(VARS_ARS_080_NUMBER)
                                                End If
                                            Else
                                                strSmsMsg = "(광고)" & UcMsgBox1.fnSetContents & vbNewLine & "무료수신거부" & vbNewLine & RcUserLib.fnFormatPhoneNumber(VARS_ARS_080_NUMBER)
                                            End If
                                        Else
                                            strSmsMsg = UcMsgBox1.fnSetContents
                                        End If
                                    Else
                                        strSmsMsg = UcMsgBox1.fnSetContents
                                    End If

                                    ' Turns "#{" into "{" so both placeholder styles work, then
                                    ' puts the row's name in place of the three name placeholders.
                                    ' For example, "#{이름}님" becomes "{이름}님" and then "<name>님".
                                    strSmsMsg = strSmsMsg.Replace("#{", "{")
                                    strSmsMsg = strSmsMsg.Replace("{이름}", strToName)
                                    strSmsMsg = strSmsMsg.Replace("{성명}", strToName)
                                    strSmsMsg = strSmsMsg.Replace("{홍길동}", strToName)

                                    If UcMsgBox1.fnGetSavedImage = True Then
                                        ' Saved images live in a folder named by the user key mod
                                        ' 10; user key 1234 with message key 56 gives
                                        ' "4/saved_1234_56.jpg".
                                        strFilepath = String.Format("{0}/saved_{1}_{2}.jpg", VARS_LOGIN_USER_KEY Mod 10, VARS_LOGIN_USER_KEY, intMessageKey)
                                    ElseIf UcMsgBox1.fnGetMmsFileName.Length > 0 Then
                                        strFilepath = "mms_" & VARS_LOGIN_USER_KEY & "_" & UcMsgBox1.fnGetMmsUUID & ".jpg"
                                    End If

                                    ' Only the three text types use fnSmsSend; every other
                                    ' strMsgType value goes through fnTalkSend with the KakaoTalk
                                    ' button, template and image settings.
                                    If strMsgType = "SMS" Or strMsgType = "LMS" Or strMsgType = "MMS" Then
                                        intMsgKey = FUNC_SMS.fnSmsSend(strToMobile, strFromMobile, strSmsMsg, 0, strToName, dtReserve, strFilepath, False)
                                    Else
                                        '카카오톡 발송
                                        intMsgKey = FUNC_SMS.fnTalkSend(strToMobile, strFromMobile, strSmsMsg, 0, strToName, dtReserve, UcMsgBox1.fnGetKakaoButtonName, UcMsgBox1.fnGetKakaoButtonUrl, UcMsgBox1.fnGetKakaoTempCode, chkAdverTF.Checked, False, UcMsgBox1.fnGetKakaoImageUrl, UcMsgBox1.fnGetKakaoImageLink)
                                    End If

                                    arrMobile.Add(strToMobile)

                                    ' A positive key means success. The negative codes -1 to -7
                                    ' are added to failure counters, with -2 and -4 both counted
                                    ' as intLimitCallServer; 0 or any other value is counted
                                    ' nowhere.
                                    If intMsgKey > 0 Then
                                        '전송성공건
                                        intSuccessCount += 1
                                    Else
                                        '전송실패건
                                        Select Case intMsgKey
                                            Case -1
                                                intNotHaveSmsUser += 1

                                            Case -2
                                                intLimitCallServer += 1

                                            Case -3
                                                intNotHaveSmsServer += 1

                                            Case -4
                                                intLimitCallServer += 1

                                            Case -5
                                                intOverSendServer += 1

                                            Case -6
                                                intLimitOverSend += 1

                                            Case -7
                                                intOverLengthSend += 1

                                            Case Else
                                        End Select
                                    End If

                                    If chkDelayTF.Checked = True Then
                                        ' Every intDelayCount successes move the reservation for
                                        ' later rows. For example, with 100 and 10 minutes, rows
                                        ' after the 100th success go 10 minutes later and rows
                                        ' after the 200th go 20 minutes later.
                                        If intSuccessCount > 0 And intSuccessCount Mod intDelayCount = 0 Then
                                            dtReserve = dtReserve.AddMinutes(intDelayMinute)
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    Next
                End If
            End If


        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try

        ' Cost is charged on successful sends, not on intMemberCount. For example, 50 successes at
        ' an intPriceSms of 20 give 1000.
        If intResultCode = 0 Then
            '광고 메시지 건수 증가시키기
            If chkAdverTF.Checked = True And intSuccessCount > 0 Then
                FUNC_SMS.fnUpdateAdverMsg()
            End If

            Dim intPrice As Integer = 0
            Select Case strMsgType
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

            Dim objFrm As RenriLia.frmSmsSendResult = New RenriLia.frmSmsSendResult(strMsgType, intSuccessCount, intPrice, intNotHaveSmsServer, intNotHaveSmsUser, intOverSendServer, intLimitOverSend, intOverLengthSend, intLimitCallServer)
            objFrm.ShowDialog()
        Else
            FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_RUN, "메시지 전송 불가(코드:" & intResultCode & ")", 0, 0, 0, 0, False)
        End If
    End Sub

    ''' <summary>
    ''' ds is replaced only once a chosen file loads. Load errors are matched against both Korean and
    ''' English framework messages. A message mentioning a process usually means the file is locked
    ''' by Excel.
    ''' </summary>
    Private Sub btnLoad_Click(sender As Object, e As EventArgs) Handles btnLoad.Click
        Try
            OpenFileDialog1.Filter = "Excel file (*.xls;*.xlsx)|*.xls;*.xlsx|All files (*.*)|*.*"
            If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
                ds = RcExcel.fnGetExcelDataSet(OpenFileDialog1.FileName, True)
                cboExcelSheet.Items.Clear()
                ' The placeholder item has an empty code, so index 0 means no sheet is chosen.
                ' Selecting it raises cboExcelSheet_SelectedIndexChanged, which clears and
                ' disables both column combos.
                cboExcelSheet.Items.Add(New RcCode("시트를 선택하세요.", ""))

                For Each dt As DataTable In ds.Tables
                    cboExcelSheet.Items.Add(New RcCode(dt.TableName, dt.TableName))
                Next
                cboExcelSheet.SelectedIndex = 0
                cboExcelSheet.Enabled = True
            End If
        Catch ex As AccessViolationException
            FUNC_MSGBOX.ShowMsg(ex.Message & vbNewLine & "선택한 파일은 엑세스할 수 없습니다. 아래 [엑셀 등록이 안될 경우] 버튼을 클릭하여 해결 방법을 확인하여 주세요.", MsgBoxStyle.Exclamation)
        Catch ex As UnauthorizedAccessException
            FUNC_MSGBOX.ShowMsg(ex.Message & vbNewLine & "선택한 파일은 엑세스할 수 없습니다. 아래 [엑셀 등록이 안될 경우] 버튼을 클릭하여 해결 방법을 확인하여 주세요.", MsgBoxStyle.Exclamation)
        Catch ex As Exception
            If ex.Message = "0 테이블을 찾을 수 없습니다." Or ex.Message = "Cannot find table 0." Then
                FUNC_MSGBOX.ShowMsg(ex.Message & vbNewLine & "선택한 파일은 엑세스할 수 없습니다. 아래 [엑셀 등록이 안될 경우] 버튼을 클릭하여 해결 방법을 확인하여 주세요.", MsgBoxStyle.Exclamation)
            ElseIf InStr(ex.Message, "process") Or InStr(ex.Message, "프로세스") Then
                FUNC_MSGBOX.ShowMsg(ex.Message & vbNewLine & "선택한 파일은 엑세스할 수 없습니다. 엑셀 파일이 열려있는 경우 엑셀 프로그램을 종료 후에 파일을 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Else
                FUNC_COMMON.fnErrorReport(Me.Text, ex)
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds both column combos from the selected sheet's columns, each headed by a placeholder
    ''' whose code is empty. Selecting index 0 in the freshly cleared mobile combo raises its change
    ''' handler, which resets intMemberCount and the cost line.
    ''' </summary>
    Private Sub cboExcelSheet_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboExcelSheet.SelectedIndexChanged
        cboExcelColumnName.Items.Clear()
        cboExcelColumnName.Items.Add(New RcCode("이름열을 선택하세요.", ""))
        cboExcelColumnMobile.Items.Clear()
        cboExcelColumnMobile.Items.Add(New RcCode("전화번호열을 선택하세요.", ""))

        If cboExcelSheet.fnGetSelectedCode.Length = 0 Then
            cboExcelColumnName.SelectedIndex = 0
            cboExcelColumnName.Enabled = False
            cboExcelColumnMobile.SelectedIndex = 0
            cboExcelColumnMobile.Enabled = False
        Else
            For Each dt As DataColumn In ds.Tables(cboExcelSheet.fnGetSelectedCode).Columns
                cboExcelColumnName.Items.Add(New RcCode(dt.ColumnName, dt.ColumnName))
                cboExcelColumnMobile.Items.Add(New RcCode(dt.ColumnName, dt.ColumnName))
            Next
            cboExcelColumnName.SelectedIndex = 0
            cboExcelColumnName.Enabled = True
            cboExcelColumnMobile.SelectedIndex = 0
            cboExcelColumnMobile.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Counts the mobile cells that pass the same normalisation and prefix rule sbSendSms uses,
    ''' without removing repeats, so a number listed twice counts twice here but is sent once. The
    ''' new count is repriced through sbContentsPriceCal.
    ''' </summary>
    Private Sub cboExcelColumn_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboExcelColumnMobile.SelectedIndexChanged
        If cboExcelColumnMobile.fnGetSelectedCode.Length = 0 Then
            intMemberCount = 0
        Else
            Dim intMobileCount As Integer = 0
            Dim strToMobile As String = ""
            Dim strPrefix3 As String = ""

            For intRows As Integer = 0 To ds.Tables(cboExcelSheet.fnGetSelectedCode).Rows.Count - 1
                strToMobile = ds.Tables(cboExcelSheet.fnGetSelectedCode).Rows(intRows)(cboExcelColumnMobile.fnGetSelectedCode).ToString.Trim
                strToMobile = strToMobile.Trim.Replace("-", "").Replace(".", "")
                If strToMobile.Length > 8 Then
                    If strToMobile.Substring(0, 2).Equals("10") = True Then strToMobile = "0" & strToMobile
                    strPrefix3 = strToMobile.Substring(0, 3)
                    If strPrefix3.Equals("010") Or strPrefix3.Equals("011") Or strPrefix3.Equals("016") Or strPrefix3.Equals("017") Or strPrefix3.Equals("018") Or strPrefix3.Equals("019") Then
                        intMobileCount += 1
                    End If
                End If
            Next

            intMemberCount = intMobileCount
            If intMemberCount = 0 Then
                FUNC_MSGBOX.ShowMsg("선택한 열에 전화번호로 보이는 데이터가 없습니다.", MsgBoxStyle.Exclamation)
            End If
        End If
        sbContentsPriceCal()
    End Sub

    Private Sub btnSmsRecharge_Click(sender As Object, e As EventArgs) Handles btnSmsRecharge.Click
        Try
            ' After the payment request, UcMsgBox1 is re-initialised and the OK button follows its
            ' validity; the balance is reloaded by the next sbMessagePrice call, which
            ' fnFormValidCheck makes.
            FUNC_PAY.sbSmsPayReq(0, "")
            UcMsgBox1.sbInitSmsStatus()
            btnOk.Enabled = UcMsgBox1.fnGetValidTF
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub btnSenderList_Click(sender As Object, e As EventArgs) Handles btnSenderList.Click
        Try
            ' After the sender settings dialog closes, the sender combo is rebuilt so added or
            ' removed numbers show up.
            Dim objFrm As frmConfigMessage = New frmConfigMessage("D")
            objFrm.ShowDialog()

            UcMsgBox1.sbInitSmsStatus()
            btnOk.Enabled = UcMsgBox1.fnGetValidTF

            cboSender.Items.Clear()
            FUNC_COMBO.fnSetAutoComboSmsSender(cboSender, "")
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub btnSavedMessage_Click(sender As Object, e As EventArgs) Handles btnSavedMessage.Click
        Try
            Dim objFrm As frmSavedMessageList = New frmSavedMessageList
            If objFrm.ShowDialog = System.Windows.Forms.DialogResult.OK Then
                ' Copies the saved message's key, text, sender and advertising flag into the form.
                ' For a text message, the saved server image is attached by message key, or any
                ' current image is removed.
                intMessageKey = objFrm.fnGetMessageKey
                UcMsgBox1.fnSetContents = objFrm.fnGetMessage
                RcCode.fnSetComboValue(cboSender, objFrm.fnGetSender, "SenderNumber")
                chkAdverTF.Checked = objFrm.fnGetAdverTF
                If UcMsgBox1.fnSetMsgDiv = True Then
                    If objFrm.fnGetMmsImage.Length > 0 Then
                        UcMsgBox1.fnSetMmsImageServer(intMessageKey, objFrm.fnGetMmsImage)
                    Else
                        UcMsgBox1.sbCallImageRemove()
                    End If
                End If
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub btnExcelError_Click(sender As Object, e As EventArgs) Handles btnExcelError.Click
        RcUserLib.fnShowWebPage("http://help.example/excel-upload")
    End Sub

    Private Sub chkAdverTF_CheckedChanged() Handles chkAdverTF.CheckedChanged
        ' Warns only after loading and only for SMS, because the advertising prefix and footer can
        ' push the text into LMS; the flag is always passed to UcMsgBox1.
        If FORM_LOAD_COMPLETE_TF = True Then
            If chkAdverTF.Checked = True And strMsgType = "SMS" Then
                FUNC_MSGBOX.ShowMsg("광고 문자로 전송시 광고 문구 및 수신거부번호가 추가되어 LMS로 전송될 수 있습니다.", MsgBoxStyle.Exclamation)
            End If
        End If
        UcMsgBox1.fnSetAdverTF = chkAdverTF.Checked
    End Sub

    Private Sub UcMsgBox1_AdverEnabledChange(AdverEnableTF As Boolean) Handles UcMsgBox1.AdverEnabledChange
        If AdverEnableTF = True Then
            chkAdverTF.Enabled = True
        Else
            ' Unchecking first raises chkAdverTF_CheckedChanged, so UcMsgBox1 also loses the
            ' advertising flag before the box is disabled.
            chkAdverTF.Checked = False
            chkAdverTF.Enabled = False
        End If
    End Sub

    Private Sub UcMsgBox1_MsgTypeChange(MsgType As String) Handles UcMsgBox1.MsgTypeChange
        ' Every type change reprices, because the unit price depends on strMsgType.
        strMsgType = MsgType
        sbContentsPriceCal()
    End Sub

    ''' <summary>
    ''' Total cost is intMemberCount times the unit price for strMsgType; an empty or unmatched type
    ''' gives 0. For example, 150 numbers at an LMS price of 50 show "150명 (비용 7,500원)". clNoMoney
    ''' is shown when the balance is not greater than the cost, so a balance exactly equal to the
    ''' cost counts as short; fnFormValidCheck reads that visibility.
    ''' </summary>
    Private Sub sbContentsPriceCal()
        Try
            Dim intTotPrice As Integer = 0
            Dim strMemberInfo As String = ""

            Select Case strMsgType
                Case "SMS"
                    intTotPrice = intMemberCount * intPriceSms
                Case "LMS"
                    intTotPrice = intMemberCount * intPriceLms
                Case "MMS"
                    intTotPrice = intMemberCount * intPriceMms
                Case "TALK"
                    intTotPrice = intMemberCount * intPriceTalk
                Case "TALKF"
                    intTotPrice = intMemberCount * intPriceTalkF
                Case "TALKIMG"
                    intTotPrice = intMemberCount * intPriceTalkImg
            End Select

            ' Only the TALK type disables the saved-message list.
            If strMsgType.Equals("TALK") Then
                btnSavedMessage.Enabled = False
            Else
                btnSavedMessage.Enabled = True
            End If

            strMemberInfo = RcUserLib.fnFormatComma(intMemberCount) & "명" & " (비용 " & RcUserLib.fnFormatComma(intTotPrice) & "원)"
            txtMemberCount.Text = strMemberInfo

            If intSmsMoney > intTotPrice Then
                txtMemberCount.ForeColor = Color.SteelBlue
                clNoMoney.Visible = False
            Else
                txtMemberCount.ForeColor = Color.OrangeRed
                clNoMoney.Visible = True
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub chkReserveTF_CheckedChanged() Handles chkReserveTF.CheckedChanged
        ' The pickers are editable only while reservation is ticked; sbSendSms uses Now otherwise.
        dtpReserveDate.Enabled = chkReserveTF.Checked
        dtpReserveTime.Enabled = chkReserveTF.Checked
    End Sub

    Private Sub chkDelayTF_CheckedChanged() Handles chkDelayTF.CheckedChanged
        ' Ticking opens the delay dialog. Cancelling unticks the box, which runs this handler
        ' again through the Else branch and zeroes both delay values.
        If chkDelayTF.Checked = True Then
            Try
                Dim objFrmDelay As frmSmsDelaySet = New frmSmsDelaySet
                If objFrmDelay.ShowDialog = System.Windows.Forms.DialogResult.OK Then
                    intDelayCount = objFrmDelay.fnGetDelayCount
                    intDelayMinute = objFrmDelay.fnGetDelayMinute
                Else
                    chkDelayTF.Checked = False
                End If
            Catch ex As Exception
                FUNC_COMMON.fnErrorReport(Me.Text, ex)
            End Try
        Else
            Me.chkDelayTF.Text = "지연 전송"
            intDelayCount = 0
            intDelayMinute = 0
        End If
    End Sub

End Class
