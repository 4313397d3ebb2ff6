' Validates a message send from the SMS screen and then hands off to sbSendSms. It checks, in
' order: message content, account spam flags, the sender number, the receiver choice, consent of
' checked members, balance, message kind (text or Kakao), the night-time rule for advertising,
' volume limits, spam keywords and final confirmation. Any stop point exits before sending. The
' fields blnFishingTF and blnSpamDelayTF are reset at the start and set along the way. When an MMS
' image is not yet saved, it is first uploaded over FTP and the send only follows a successful
' upload.
Imports RiverControl

Partial Public Class ucSms
    Inherits RenriLia.uc00UserControl

    ''' <summary>
    ''' The handler can call itself once the user agrees to switch to an advertising message. Every
    ''' check then runs again from the top with chkAdverTF checked.
    ''' </summary>
    Private Sub btnSmsSend_Click(sender As Object, e As EventArgs) Handles btnSmsSend.Click
        ' An empty body stops the send before any other check or dialog.
        If UcMsgBox1.fnSetContents.Length = 0 Then
            FUNC_MSGBOX.ShowMsg("전송할 메시지 내용을 먼저 작성하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        ' The warn flag is tested before the block flag. When both are set, the user sees the
        ' message that points to the administrator login.
        If VARS_LOGIN_SPAMWARN_TF Then
            FUNC_MSGBOX.ShowMsg("스팸 신고된 계정으로 메시지 발송 제한 조치되었습니다. 관리자 아이디로 로그인하여 발송 제한을 해제하시기 바랍니다.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        If VARS_LOGIN_SPAMBLOCK_TF Then
            FUNC_MSGBOX.ShowMsg("스팸 신고된 계정으로 메시지 발송 제한 조치되었습니다.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        ' Both flags are cleared on every entry, including the recursive one, so values from an
        ' earlier attempt do not carry into this send. They are set again below only on the
        ' bulk-authentication and phishing paths.
        blnFishingTF = False
        blnSpamDelayTF = False
        Dim dr As DialogResult

        Try


            '사용 가능하지 않은 발신번호는 등록된 경우 장문으로 전송하여도 발송 실패처리가 됨
            '번호변작 방지 서비스 이용 중인 번호라면 사전에 확인이 필요
            If UcMsgBox1.fnSetMsgDiv Then
                ' This check runs only when fnSetMsgDiv is true; the Kakao path is the Else branch
                ' further down. The selected sender item is read as an RcCode so its FakePreventTF
                ' and SenderNumber codes can be checked.
                Dim nrc As RiverControl.RcCode = RcCode.fnCtype(cboSender.SelectedItem)
                If nrc.fnCode("FakePreventTF") Then
                    FUNC_MSGBOX.ShowMsg($"선택한 발신번호 [{nrc.fnCode("SenderNumber")}]는 발신번호변작방지 부가서비스에 가입된 번호입니다. 이 경우 일괄 발송 실패 처리가 되니 해당 부가서비스를 해지하신 후 이용하시기 바랍니다.", MsgBoxStyle.Exclamation)
                    dr = FUNC_MSGBOX.ShowMsg("만약 부가서비스를 이미 해지하였다면 [예]를 선택하여 메시지를 전송할 수 있습니다.", MsgBoxStyle.Question + MsgBoxStyle.YesNo)

                    ' Yes clears the sender's FakePreventTF flag and reloads the sender data set.
                    ' The send then continues with the same selected item. Any other answer stops
                    ' the send.
                    If dr = DialogResult.Yes Then
                        FUNC_SMS.fnSenderFakePreventUpdate(nrc.fnCode("SenderNumber"), False)
                        VARS_COMBO.fnInitDataSetSender()
                    Else
                        Exit Sub
                    End If
                End If
                nrc = Nothing

            End If


            '발신번호는 검증을 하여 완료 여부를 확인하지만. 
            '수신번호는 휴대폰1과 휴대폰2 등 여러개가 될 수 있음
            '회원정보에 존재하는 번호가 문자 수신이 가능한지 자동 알림 메시지를 보내는 것임
            '빈번하게 수신번호가 잘못되어 메시지가 전송되는 경우가 있음
            '사용가능 번호의 경우 거의 복수발신이 가능하고, 다른 수신번호로 보낸 경우가 있을 수 있음
            '우선 현재 선택한 번호는 수신번호에 있으므로 휴대폰2를 확인하여 질의를 함

            If CType(RcCode.fnGetComboValue(cboReceiver), Integer) = 1 Then
                ' A receiver combo value of 1 is the phone-2 choice named in the prompt. Any
                ' answer other than Yes stops the send.
                dr = FUNC_MSGBOX.ShowMsg("받는 사람에 [휴대폰2]를 선택하였습니다. 휴대폰2에 번호가 없는 경우 메시지가 전송되지 않습니다. 계속하시겠습니까?", MsgBoxStyle.YesNo + MsgBoxStyle.Question)
                If dr <> DialogResult.Yes Then Exit Sub
            End If

            ' Counts checked members whose SmsTF is false. For example, with 10 checked and 3
            ' refusals the prompt reports 3, and Yes unchecks those 3, leaving 7 recipients. An
            ' answer that is neither Yes nor Cancel keeps them and the send continues.
            Dim intSpamCheckedLine As Integer = 0
            For Each lvi As ListViewItem In lvSmsMember.CheckedItems
                If Not CBool(RcCode.fnCtype(lvi.Tag).fnCodeRow("SmsTF")) Then
                    intSpamCheckedLine += 1
                End If
            Next
            If intSpamCheckedLine > 0 Then
                dr = FUNC_MSGBOX.ShowMsg("메시지를 수신 거부한 회원이 " & CStr(intSpamCheckedLine) & "명 포함되어 있습니다. 거부한 회원을 명단에서 제외하고 전송하시겠습니까?", MsgBoxStyle.YesNo + MsgBoxStyle.Question)
                If dr = DialogResult.Yes Then
                    Try
                        ' The redraw is suspended while unchecking. EndUpdate sits in Finally so
                        ' the list repaints even if the loop throws.
                        lvSmsMember.BeginUpdate()
                        For Each lvi As ListViewItem In lvSmsMember.CheckedItems
                            Dim nrc As RiverControl.RcCode = RcCode.fnCtype(lvi.Tag)
                            If Not CBool(nrc.fnCodeRow("SmsTF")) Then
                                lvi.Checked = False
                            End If
                        Next
                    Catch ex As Exception

                    Finally
                        lvSmsMember.EndUpdate()
                    End Try
                ElseIf dr = DialogResult.Cancel Then
                    Exit Sub
                End If
            End If

            ' Marketing consent is checked only for advertising messages. It follows the same
            ' count, prompt and uncheck pattern as the SMS-refusal pass, using MarketingTF
            ' instead.
            If chkAdverTF.Checked Then
                Dim intAdverCheckedLine As Integer = 0
                For Each lvi As ListViewItem In lvSmsMember.CheckedItems
                    If Not CBool(RcCode.fnCtype(lvi.Tag).fnCodeRow("MarketingTF")) Then
                        intAdverCheckedLine += 1
                    End If
                Next
                If intAdverCheckedLine > 0 Then
                    dr = FUNC_MSGBOX.ShowMsg("광고를 수신 거부한 회원이 " & CStr(intAdverCheckedLine) & "명 포함되어 있습니다. 거부한 회원을 명단에서 제외하고 전송하시겠습니까?", MsgBoxStyle.YesNo + MsgBoxStyle.Question)
                    If dr = DialogResult.Yes Then
                        Try
                            lvSmsMember.BeginUpdate()
                            For Each lvi As ListViewItem In lvSmsMember.CheckedItems
                                Dim nrc As RiverControl.RcCode = RcCode.fnCtype(lvi.Tag)
                                If Not CBool(nrc.fnCodeRow("MarketingTF")) Then
                                    lvi.Checked = False
                                End If
                            Next
                        Catch ex As Exception

                        Finally
                            lvSmsMember.EndUpdate()
                        End Try
                    ElseIf dr = DialogResult.Cancel Then
                        Exit Sub
                    End If
                End If
            End If

        Catch ex As Exception
            ' Any exception in the checks above is reported and the send is abandoned.
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
            Exit Sub
        End Try

        Try
            ' clNoMoney is read right after sbMessagePrice, and its visibility decides whether the
            ' low-balance prompt appears. Yes opens recharge and stops. Any other answer keeps
            ' sending despite the shortfall.
            sbMessagePrice()

            If clNoMoney.Visible Then
                dr = FUNC_MSGBOX.ShowMsg("현재 현금성 잔액 " & RcUserLib.fnFormatComma(intSmsMoney) & "원으로 선택한 회원에게 메시지를 모두 전송할 수 없습니다." & ControlChars.NewLine &
                            "지금 전송을 취소하고 충전하시겠습니까?", MsgBoxStyle.YesNo + MsgBoxStyle.Question)
                If dr = DialogResult.Yes Then
                    btnSmsRecharge.PerformClick()
                    Exit Sub
                End If

            End If
        Catch ex As Exception

        End Try

        Try
            ' For a text message to more than one recipient that is not marked as advertising,
            ' frmSmsNotice is shown first. Only a result other than OK leads to the advertising
            ' prompt.
            If UcMsgBox1.fnSetMsgDiv Then
                ' Switching to advertising here restarts the send, so the marketing-consent pass
                ' above runs for it. The night-time rule below does apply.
                If lvSmsMember.CheckedItems.Count > 1 And chkAdverTF.Checked = False Then
                    Dim f As New RiverControl.frmSmsNotice(My.Resources.vitamin_icon)

                    If f.ShowDialog() <> DialogResult.OK Then
                        dr = FUNC_MSGBOX.ShowMsg("광고 메시지를 체크하면 간편하게, 정보통신망법을 준수하여 메시지를 보낼 수 있습니다." & vbNewLine &
                                                 "광고 메시지로 전송하시겠습니까? (별도 비용이 발생하지 않으나, 34바이트가 추가되어 LMS로 전송될 수 있습니다.)", MsgBoxStyle.YesNo + MsgBoxStyle.Question)

                        ' Yes turns the message into an advertisement and restarts the send. Anything
                        ' else stops the send.
                        If dr <> DialogResult.Yes Then Exit Sub
                        chkAdverTF.Checked = True
                        btnSmsSend_Click(sender, e)
                        Exit Sub


                    End If
                End If

            ElseIf UcMsgBox1.fnSetMsgDiv = False Then
                ' The Kakao branch requires a registered Kakao sender key before anything else.
                If VARS_KAKAO_SENDER_KEY.Length = 0 Then
                    FUNC_MSGBOX.ShowMsg("카카오톡 메시지를 보내기 위해서는 카카오톡 발신 아이디를 먼저 등록하셔야 합니다." & vbNewLine & "(메뉴 - 회원정보 - [카카오톡 관리]에서 등록할 수 있습니다.)", MsgBoxStyle.Exclamation)
                    Exit Sub
                End If

                Dim strTemplateCode As String = UcMsgBox1.fnGetKakaoTempCode

                ' With no template code selected, the user must accept that delivery depends on
                ' the recipient using Kakao and having added the sender as a friend.
                If strTemplateCode.Length = 0 Then

                    dr = FUNC_MSGBOX.ShowMsg("카카오톡 메시지 전송은 카카오를 사용하지 않거나, 수신자가 카카오 친구로 추가하지 않은 경우 전송되지 않습니다." & ControlChars.NewLine &
                                               "카카오톡 사용 여부 및 친구 추가 여부는 미리 알 수 없습니다.", MsgBoxStyle.YesNo + MsgBoxStyle.Question)

                    If dr <> DialogResult.Yes Then
                        Exit Sub

                    End If

                End If


            End If

            ' Advertising is blocked when the hour is 21 through 23 or 0 through 7. For example,
            ' 20:59 (hour 20) and 08:00 pass, while 21:00 and 07:59 are refused. A reserved send
            ' is judged by the hour of dtpReserveTime instead of the current time.
            If chkAdverTF.Checked Then
                If chkReserveTF.Checked = False Then
                    If Now.Hour >= 21 Or Now.Hour < 8 Then
                        FUNC_MSGBOX.ShowMsg("광고 메시지 전송은 야간 발송(21:00~익일 08:00)을 할 수 없습니다.", MsgBoxStyle.Exclamation)
                        Exit Sub
                    End If
                Else
                    If dtpReserveTime.Value.Hour >= 21 Or dtpReserveTime.Value.Hour < 8 Then
                        FUNC_MSGBOX.ShowMsg("광고 메시지 전송은 야간 발송(21:00~익일 08:00)을 할 수 없습니다.", MsgBoxStyle.Exclamation)
                        Exit Sub
                    End If
                End If

            End If

        Catch ex As Exception

        End Try

        '대량의 발송이 검토될 경우 추가 보안 조치를 함

        If VARS_LOGIN_WHITE_TF = False Then
            ' For accounts without the white flag, the cap is the smaller of the member count and
            ' 1000. For example, 450 members gives a cap of 450, and 5000 members gives 1000.
            Dim intMaxCount As Integer = Math.Min(FUNC_MEMBER.fnGetMemberCount, 1000)
            If lvSmsMember.CheckedItems.Count > intMaxCount Then

                FUNC_MSGBOX.ShowMsg($"한번에 최대 {RcUserLib.fnFormatComma(intMaxCount)}건의 메시지를 전송할 수 있습니다.", MsgBoxStyle.Exclamation)
                Exit Sub
            Else
                ' From 300 recipients up to the cap, mobile authentication is required. On success
                ' blnSpamDelayTF is set and the send is recorded through fnSpamSupposedMsgAdd with
                ' type, content, sender number and count.
                If lvSmsMember.CheckedItems.Count >= 300 Then
                    Dim f As New RiverControl.frmMobileAuth("비타민CRM", VARS_LOGIN_USER_MOBILE, My.Resources.vitamin_icon)

                    If f.ShowDialog = DialogResult.OK Then
                        Me.blnSpamDelayTF = True
                        Dim tp As String = "대량발송"
                        Dim cont As String = UcMsgBox1.fnSetContents
                        Dim smid As String = RcCode.fnCtype(cboSender.SelectedItem).fnCode("SenderNumber").ToString
                        Dim cnt As Integer = lvSmsMember.CheckedItems.Count

                        FUNC_SMS.fnSpamSupposedMsgAdd(tp, cont, smid, cnt)
                    Else

                        FUNC_MSGBOX.ShowMsg("300건 이상 대량 메시지 전송시 휴대폰 인증을 하셔야 합니다.", MsgBoxStyle.Exclamation)
                        Exit Sub
                    End If
                End If
            End If

        Else
            ' Accounts with the white flag have no cap or authentication. Sends of 1000 or more
            ' are still recorded.
            If lvSmsMember.CheckedItems.Count >= 1000 Then
                Dim tp As String = "대량발송"
                Dim cont As String = UcMsgBox1.fnSetContents
                Dim sid As String = RcCode.fnCtype(cboSender.SelectedItem).fnCode("SenderNumber").ToString
                Dim cnt As Integer = lvSmsMember.CheckedItems.Count

                FUNC_SMS.fnSpamSupposedMsgAdd(tp, cont, sid, cnt)
            End If
        End If


        ' A single recipient skips this confirmation.
        If lvSmsMember.CheckedItems.Count > 1 Then

            dr = FUNC_MSGBOX.ShowMsg($"{lvSmsMember.CheckedItems.Count }명의 회원에게 메시지를 전송합니다.{ControlChars.NewLine}{ControlChars.NewLine}전송하시겠습니까?", MsgBoxStyle.YesNo + MsgBoxStyle.Question)
            If dr <> DialogResult.Yes Then Exit Sub
        End If

        ' The keyword check runs only when no Kakao template code is set. A non-empty result names
        ' the category and picks the branch below.
        If UcMsgBox1.fnGetKakaoTempCode.Length = 0 Then
            Dim strDiv As String = FUNC_SMS.fnCheckSmsSpamKeyword(UcMsgBox1.fnSetContents)

            '문자열에 보이스피싱 유도 단어가 들어간 경우 사전에 전송을 막는다

            If strDiv.Length > 0 Then
                If strDiv = "보이스피싱" Then
                    dr = FUNC_MSGBOX.ShowMsg("[페이, 결제, 승인] 등의 문구가 포함된 경우 보이스피싱 의심 메시지로 관리자가 확인을 합니다. " &
                                             "해당 메시지가 아니라면 정상 전송됩니다. 계속 전송하시겠습니까?", MsgBoxStyle.YesNo + MsgBoxStyle.Question)

                    If dr = DialogResult.Yes Then

                        ' Confirming a suspected phishing message sets blnFishingTF, updates the
                        ' stored message via fnUpdateFishingMsg and records it. Declining stops
                        ' the send.
                        blnFishingTF = True

                        FUNC_SMS.fnUpdateFishingMsg(UcMsgBox1.fnSetContents)

                        Dim tp As String = "보이스피싱의심"
                        Dim cont As String = UcMsgBox1.fnSetContents
                        Dim sid As String = RcCode.fnCtype(cboSender.SelectedItem).fnCode("SenderNumber").ToString
                        Dim cnt As Integer = lvSmsMember.CheckedItems.Count

                        FUNC_SMS.fnSpamSupposedMsgAdd(tp, cont, sid, cnt)
                    Else
                        Exit Sub
                    End If
                ElseIf strDiv = "주식투자" Then
                    dr = FUNC_MSGBOX.ShowMsg("비타민CRM으로 유사투자정보 등의 불법행위와 관련된 내용을 전송할 수 없습니다. " &
                                             "만약, 해당 메시지라면 관리자 확인 후 전송 차단이 됩니다. 계속 전송하시겠습니까?", MsgBoxStyle.YesNo + MsgBoxStyle.Question)

                    If dr = DialogResult.Yes Then


                        ' The investment category is recorded but, unlike the phishing case, sets
                        ' no flag.
                        Dim tp As String = "주식투자"
                        Dim cont As String = UcMsgBox1.fnSetContents
                        Dim sid As String = RcCode.fnCtype(cboSender.SelectedItem).fnCode("SenderNumber").ToString
                        Dim cnt As Integer = lvSmsMember.CheckedItems.Count

                        FUNC_SMS.fnSpamSupposedMsgAdd(tp, cont, sid, cnt)
                    Else
                        Exit Sub
                    End If
                End If
            End If
        End If


        Me.Cursor = Cursors.WaitCursor

        ' The message goes straight to sbSendSms when the image is already saved or there is no
        ' MMS file. Otherwise the local file must be uploaded first.
        If UcMsgBox1.fnGetSavedImage Or UcMsgBox1.fnGetMmsFileName.Length = 0 Then
            sbSendSms()
        Else
            Try
                Me.Cursor = Cursors.WaitCursor
                pbUpload.Visible = True
                pbUpload.Invalidate()


                ' The FTP client is created and connected with the host, port and credentials held
                ' in VARS_FTP. Using disposes it after the upload, whatever the outcome.
                Using FILE_CONTROL As New FluentFTP.FtpClient(VARS_FTP.FtpHostname, VARS_FTP.FtpPort, VARS_FTP.FtpUsername, VARS_FTP.FtpPassword)
                    FILE_CONTROL.Connect()


                    ' The progress callback clamps each reported percentage into 0 to 100 for the
                    ' bar. For example, 37.6 becomes 38 through CInt.
                    Dim pages As New Action(Of FluentFTP.FtpProgress)(Sub(p)

                                                                          If p.Progress = 100 Then
                                                                              pbUpload.Value = 100
                                                                              pbUpload.Invalidate()
                                                                          Else
                                                                              pbUpload.Value = Math.Min(100, Math.Max(0, CInt(p.Progress)))
                                                                              pbUpload.Invalidate()

                                                                          End If

                                                                      End Sub)


                    Dim ftpStatus As FluentFTP.FtpStatus

                    ' The remote name combines the work directory, an mms folder, the login user
                    ' key and the message box's UUID, as in workdir + "mms/mms_" + key + "_" +
                    ' uuid + ".jpg".
                    Dim ftpTarget = VARS_FTP.FtpWorkDir & "mms/" & "mms_" & VARS_LOGIN_USER_KEY & "_" & UcMsgBox1.fnGetMmsUUID & ".jpg"

                    ' An existing remote file is overwritten and missing remote folders are
                    ' created. No post-upload verification is done, and progress is reported
                    ' through the callback above.
                    ftpStatus = FILE_CONTROL.UploadFile(UcMsgBox1.fnGetMmsFileName,
                                                   ftpTarget, FluentFTP.FtpRemoteExists.Overwrite, True, FluentFTP.FtpVerify.None, pages)

                    ' Only Success leads to sending and only Failed shows an error. Any other
                    ' status returns without sending or a message.
                    If ftpStatus = FluentFTP.FtpStatus.Success Then
                        sbSendSms()

                    ElseIf ftpStatus = FluentFTP.FtpStatus.Failed Then
                        FUNC_MSGBOX.ShowMsg("파일 업로드에 실패하였습니다. 잠시 후 다시 시도해 보시기 바랍니다.", MsgBoxStyle.Exclamation)

                    End If

                End Using
                ' Exit Sub inside the Try still runs the Finally block, which hides the progress
                ' bar and restores the cursor.
                Exit Sub

            Catch ex As Exception
                ' Upload or connection errors are reported. The Finally block then resets the
                ' progress bar and cursor.
                FUNC_COMMON.fnErrorReport(Me.Text, ex)

            Finally
                pbUpload.Visible = False
                Me.Cursor = Cursors.Default
            End Try

        End If


    End Sub

End Class
