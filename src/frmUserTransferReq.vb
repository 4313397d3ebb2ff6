''' <summary>
''' Walks the logged-in head user through transferring account ownership as a staged wizard, where
''' each step enables the next group of controls. Loading checks eligibility. An SMS code with a
''' 180-second countdown then verifies the current holder. Choosing a new login ID, or keeping the
''' current one, creates a transfer record whose key, intTransKey, links the new holder's identity
''' check to the final update. The handlers share state through form-level fields, so they only work
''' in that order, which the Enabled flags enforce; intAuthErrorCnt counts failures for both
''' verification steps and is reset when the record is created.
''' </summary>
Public Class frmUserTransferReq
    ''' <summary>
    ''' Key returned by CS_USER_TRANSFER_INSERT; stays 0 until an ID step succeeds, then goes to the
    ''' identity dialog, the auth lookup and the final run procedure.
    ''' </summary>
    Dim intTransKey As Integer = 0
    ''' <summary>
    ''' Raw mobile number kept unformatted because it is the SMS destination, while the text box
    ''' shows the formatted version.
    ''' </summary>
    Dim strUserMobile As String = ""
    ''' <summary>
    ''' Sender number passed to the SMS call.
    ''' </summary>
    Dim strCustomerTel As String = "15000000"
    ''' <summary>
    ''' Code from the last send; each resend replaces it, so only the newest code matches.
    ''' </summary>
    Dim strAuthNum As String = ""
    ''' <summary>
    ''' Failed attempts for the current verification step, compared with exactly 5.
    ''' </summary>
    Dim intAuthErrorCnt As Integer = 0
    ''' <summary>
    ''' Countdown seconds, reset to 180 on each successful send.
    ''' </summary>
    Dim intRemaindTime As Integer = 180

    Private Sub frmUserTransferReq_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        update_info()
    End Sub

    ''' <summary>
    ''' Runs three lookups for the head user and leaves btnSendAuthNum enabled only if none of them
    ''' blocks the transfer; each check shows its own warning, so an account failing two checks sees
    ''' two messages.
    ''' </summary>
    Private Sub update_info()
        Try
            Me.Cursor = Cursors.WaitCursor

            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_SELECT", _
                                           New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_HEADUSER_KEY))
            ' If several rows come back, the last row's values are the ones kept.
            If dt.Rows.Count > 0 Then
                For Each row As System.Data.DataRow In dt.Rows
                    txtUserName.Text = row.Item("UserName").ToString
                    strUserMobile = row.Item("UserMobile").ToString
                    txtUserMobile.Text = RiverControl.RcUserLib.fnFormatPhoneNumber(strUserMobile, 1)
                Next
            End If

            dt = DBCONN.fnGetExecProcSelect(0, "CS_USER_NAMEAUTH_SELECT", _
                                           New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_HEADUSER_KEY))
            ' Having no name-auth row is treated the same as NameAuthTF being false.
            If dt.Rows.Count > 0 Then
                For Each row As System.Data.DataRow In dt.Rows
                    If CBool(row.Item("NameAuthTF")) = False Then
                        FUNC_MSGBOX.ShowMsg("본인 인증 정보가 없는 계정은 명의 변경이 불가합니다.", MsgBoxStyle.Exclamation)
                        btnSendAuthNum.Enabled = False
                    End If
                Next
            Else
                FUNC_MSGBOX.ShowMsg("본인 인증 정보가 없는 계정은 명의 변경이 불가합니다.", MsgBoxStyle.Exclamation)
                btnSendAuthNum.Enabled = False
            End If

            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_TRANSFER_SELECT_RECENT", _
                                           New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_HEADUSER_KEY))
            If dt.Rows.Count > 0 Then
                For Each row As System.Data.DataRow In dt.Rows
                    ' Any recent-transfer row with a positive TransKey blocks a new request.
                    If CInt(row.Item("TransKey")) > 0 Then
                        FUNC_MSGBOX.ShowMsg("최근 30일내 명의를 변경한 경우 재변경을 할 수 없습니다.", MsgBoxStyle.Exclamation)
                        btnSendAuthNum.Enabled = False
                    End If
                Next
            End If


        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try


    End Sub

    Private Sub btnSendAuthNum_Click(sender As Object, e As EventArgs) Handles btnSendAuthNum.Click
        Try
            Dim strMessage As String = ""
            Dim blnSendSuc As Boolean = False

            ' The code is stored before sending so btnAuthConfirm_Click can compare against it.
            strAuthNum = RiverControl.RcUserLib.fnGetRandomString(4, True)

            strMessage = "[비타민CRM] 명의변경을 위한 인증번호 [" & strAuthNum & "]를 정확히 입력하여 주세요."
            If RiverControl.RcSms.fnSmsSendAdmin(strUserMobile, strCustomerTel, strMessage, "", "명의변경", "", 0, "S") Then
                FUNC_MSGBOX.ShowMsg("인증번호가 전송되었습니다. 확인 후에 정확히 입력하여 주세요." & vbCrLf & "(발신번호가 070 번호로 전송이 됩니다. SMS가 수신되지 않을 경우 스팸 메시지함을 확인하여 주시기 바랍니다.)", MsgBoxStyle.Information)
                blnSendSuc = True
            Else
                FUNC_MSGBOX.ShowMsg("인증번호 전송에 실패하였습니다. 잠시 후 다시 시도해 보시기 바랍니다.", MsgBoxStyle.Exclamation)
            End If

            ' Only after a confirmed send do the counter and countdown restart; the send button
            ' locks so no new code replaces this one during the countdown, and code entry opens.
            If blnSendSuc = True Then
                intAuthErrorCnt = 0
                intRemaindTime = 180
                Timer_1000.Start()
                btnSendAuthNum.Enabled = False
                txtAuthNum.Enabled = True
                txtAuthNum.Text = ""
                txtAuthNum.Focus()
                btnAuthConfirm.Enabled = True
            End If

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub btnAuthConfirm_Click(sender As Object, e As EventArgs) Handles btnAuthConfirm.Click
        ' Exact string comparison, so leading or trailing spaces count as a mismatch.
        If strAuthNum <> txtAuthNum.Text Then
            intAuthErrorCnt += 1
            ' On the fifth miss, an admin push notice is sent with the logged-in user's name, key,
            ' ID and mobile, and then Cancel is clicked; misses one to four only show a warning.
            If intAuthErrorCnt = 5 Then
                Dim strErrContent As String = "명의변경 등록시 인증번호 입력을 5회 실패하였습니다." & vbCrLf
                strErrContent += "▶솔루션: 비타민CRM" & vbCrLf
                strErrContent += "▶사용자: " & VARS_LOGIN_USER_NAME & " (UserKey: " & VARS_LOGIN_USER_KEY & ")" & vbCrLf
                strErrContent += "▶아이디: " & VARS_LOGIN_USER_ID & vbCrLf
                strErrContent += "▶연락처: " & VARS_LOGIN_USER_MOBILE & vbCrLf

                Dim dic As New Dictionary(Of String, String)()
                dic.Add("msgType", "userinfo")
                dic.Add("projectKey", (15).ToString())
                dic.Add("userKey", VARS_LOGIN_USER_KEY.ToString())
                dic.Add("etcKey", "0")
                RiverControl.RcSms.fnPushSendAdmin("01000000000", "명의변경실패", strErrContent, dic)

                FUNC_MSGBOX.ShowMsg("유효한 발신번호를 확인한 후 등록하여 주시기 바랍니다.", MsgBoxStyle.Critical)
                btnCancel.PerformClick()
            Else
                FUNC_MSGBOX.ShowMsg("인증번호를 정확히 입력하여 주세요.", MsgBoxStyle.Exclamation)
            End If
            Exit Sub
        End If

        ' Success locks code entry and stops the countdown so the timer cannot later cancel the
        ' form, then opens the ID step.
        txtAuthNum.Enabled = False
        btnAuthConfirm.Enabled = False
        Timer_1000.Stop()
        txtRemainTime.Visible = False

        txtUserId.Enabled = True
        btnDupliCheck.Enabled = True
        btnUserIdNotChange.Enabled = True
        FUNC_MSGBOX.ShowMsg("인증번호가 확인되었습니다. 변경할 관리자 아이디를 입력하여 주세요.", MsgBoxStyle.Information)
    End Sub

    Private Sub btnDupliCheck_Click(sender As Object, e As EventArgs) Handles btnDupliCheck.Click
        ' Length and special-character checks run locally before any server call; for example,
        ' "abc12" has five characters and is rejected here.
        If txtUserId.Text.Length < 6 Then
            FUNC_MSGBOX.ShowMsg("아이디는 6자 이상으로 입력하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        If RiverControl.RcUserLib.fnValidSpCharTF(txtUserId.Text) = False Then
            FUNC_MSGBOX.ShowMsg("아이디에 특수 문자는 사용할 수 없습니다.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Try
            Me.Cursor = Cursors.WaitCursor

            ' Lowercased before both the duplicate check and the insert, so the stored ID and the
            ' text later saved for auto-login use the same case.
            txtUserId.Text = txtUserId.Text.ToLower()

            If CInt(DBREQ.fnGetServerReqScalar("CS_USER_SELECT_DUPLICHECK", _
                                           New SqlClient.SqlParameter("@UserId", txtUserId.Text))) > 0 Then

                FUNC_MSGBOX.ShowMsg("아쉽지만 누군가 사용중인 아이디입니다.", MsgBoxStyle.Exclamation)
                txtUserId.Focus()
                Exit Sub
            End If

            ' A positive key means the record exists; the ID controls then lock so the ID cannot
            ' change under this key, and the counter resets for the identity step.
            intTransKey = CInt(DBREQ.fnGetServerReqScalar("CS_USER_TRANSFER_INSERT", _
                                           New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_HEADUSER_KEY), _
                                           New SqlClient.SqlParameter("@NewUserId", txtUserId.Text)))

            If intTransKey > 0 Then
                FUNC_MSGBOX.ShowMsg("멋진 아이디입니다. 이제 양수인 본인 확인을 통하여 양수인 정보를 등록하여 주세요.", MsgBoxStyle.Information)
                txtUserId.Enabled = False
                btnUserIdNotChange.Enabled = False
                btnDupliCheck.Enabled = False
                btnNewUserAuth.Enabled = True
                intAuthErrorCnt = 0
            Else
                FUNC_MSGBOX.ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
                ' A key of zero or less is treated as failure, and the whole request is abandoned
                ' through Cancel.
                btnCancel.PerformClick()
            End If


        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub btnUserIdNotChange_Click(sender As Object, e As EventArgs) Handles btnUserIdNotChange.Click
        ' Same insert with an empty @NewUserId, which keeps the current ID; clearing txtUserId
        ' makes btnOk_Click skip saving an auto-login ID.
        intTransKey = CInt(DBREQ.fnGetServerReqScalar("CS_USER_TRANSFER_INSERT", _
                                           New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_HEADUSER_KEY), _
                                           New SqlClient.SqlParameter("@NewUserId", "")))
        If intTransKey > 0 Then
            FUNC_MSGBOX.ShowMsg("현재 아이디를 변경하지 않습니다.", MsgBoxStyle.Information)
            txtUserId.Text = ""
            txtUserId.Enabled = False
            btnUserIdNotChange.Enabled = False
            btnDupliCheck.Enabled = False
            btnNewUserAuth.Enabled = True
            intAuthErrorCnt = 0
        Else
            FUNC_MSGBOX.ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
            btnCancel.PerformClick()
        End If
    End Sub

    Private Sub btnNewUserAuth_Click(sender As Object, e As EventArgs) Handles btnNewUserAuth.Click
        Try
            Dim strUrl As String = ""
            Dim strEncParam As String = ""
            Dim strTmpHash As String = ""

            ' MD5 over a fixed prefix, the head user key, the login ID and a constant; it is
            ' carried inside the encrypted query.
            strTmpHash = RiverControl.RcUserLib.fnGetMD5("VC" & VARS_LOGIN_HEADUSER_KEY & VARS_LOGIN_USER_ID & "<HASH_SALT>")
            ' The whole query string is AES-encrypted, so the URL carries a single opaque q
            ' parameter.
            strEncParam = RiverControl.RcUserLib.fnGetEncryptAES("ProgramDiv=VC&UserKey=" & VARS_LOGIN_HEADUSER_KEY & "&Mode=TRANS" & "&hash=" & strTmpHash, "<AES_KEY>")
            strUrl = "https://auth.example/auth/?q=" & strEncParam

            ' The dialog receives the transfer key and the procedure name for looking up results;
            ' ShowDialog blocks until it closes.
            Dim frm As New RiverControl.frmNameAuthWaiting(My.Resources.Resources.vitamin_icon, "PJ_RenriLia", _
                                                           "CS_USER_TRANSFER_SELECT_AUTH", VARS_LOGIN_HEADUSER_KEY, strUrl)
            frm.strMode = "TRANS"
            frm.intTransKey = intTransKey
            frm.ShowDialog()

            ' If the dialog returned no name, the transfer record is queried directly, so a name
            ' already stored for this key still counts.
            If frm.strNewUserName.Length = 0 Then
                dt = DBCONN.fnGetExecProcSelect(0, "CS_USER_TRANSFER_SELECT_AUTH", _
                                       New SqlClient.SqlParameter("@TransKey", intTransKey))
                If dt.Rows.Count > 0 Then
                    For Each row As System.Data.DataRow In dt.Rows
                        frm.strNewUserName = row.Item("NewUserName").ToString
                    Next
                End If
            End If

            ' A name from either source completes the step and enables Ok; otherwise it counts as
            ' a failure under the same five-strike rule used for the SMS code.
            If frm.strNewUserName.Length > 0 Then
                txtNewUserName.Text = frm.strNewUserName
                btnNewUserAuth.Enabled = False
                btnOk.Enabled = True
            Else
                intAuthErrorCnt += 1
                If intAuthErrorCnt = 5 Then
                    Dim strErrContent As String = "명의변경 등록시 본인확인을 5회 실패하였습니다." & vbCrLf
                    strErrContent += "▶솔루션: 비타민CRM" & vbCrLf
                    strErrContent += "▶사용자: " & VARS_LOGIN_USER_NAME & " (UserKey: " & VARS_LOGIN_USER_KEY & ")" & vbCrLf
                    strErrContent += "▶아이디: " & VARS_LOGIN_USER_ID & vbCrLf
                    strErrContent += "▶연락처: " & VARS_LOGIN_USER_MOBILE & vbCrLf

                    Dim dic As New Dictionary(Of String, String)()
                    dic.Add("msgType", "userinfo")
                    dic.Add("projectKey", (15).ToString())
                    dic.Add("userKey", VARS_LOGIN_USER_KEY.ToString())
                    dic.Add("etcKey", "0")
                    RiverControl.RcSms.fnPushSendAdmin("01000000000", "명의변경본인확인실패", strErrContent, dic)

                    FUNC_MSGBOX.ShowMsg("본인 확인을 진행할 수 없으면 명의 변경을 할 수 없습니다.", MsgBoxStyle.Critical)
                    btnCancel.PerformClick()
                Else
                    FUNC_MSGBOX.ShowMsg("본인 확인이 완료되지 않았습니다. 양수인 본인 확인을 완료하여 주세요.", MsgBoxStyle.Exclamation)
                End If
            End If
            ' Disposed only after its name has been read.
            frm.Dispose()

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Disables the panel and both buttons before asking, so nothing can be clicked while the two
    ''' Yes/No prompts are open; a No at either prompt returns False, and btnOk_Click re-enables the
    ''' controls.
    ''' </summary>
    Private Function fnFormValidCheck() As Boolean
        pnlMain.Enabled = False
        btnOk.Enabled = False
        btnCancel.Enabled = False

        If FUNC_MSGBOX.ShowMsg("비타민CRM의 명의를 " & txtUserName.Text & "님에서 " & txtNewUserName.Text & "님으로 변경합니다. 계속하시겠습니까?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = System.Windows.Forms.DialogResult.No Then
            Return False
        End If

        If FUNC_MSGBOX.ShowMsg("정말로 명의 변경을 진행하시겠습니까? (마지막 확인 질문입니다.)", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = System.Windows.Forms.DialogResult.No Then
            Return False
        End If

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

            ' A positive scalar from the run procedure means the transfer was applied.
            If CInt(DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_TRANSFER_UPDATE_RUN", _
                                                 New SqlClient.SqlParameter("@TransKey", intTransKey))) > 0 Then

                Call FUNC_WORKLOG.fnAddWorking(WORK_RUN, "명의 변경 완료", 0, 0, 0, 0, False)
                FUNC_MSGBOX.ShowMsg("명의 변경 처리가 완료되었습니다. 프로그램은 자동으로 로그아웃합니다. 변경된 정보로 다시 로그인하여 주시기 바랍니다. 감사합니다.", MsgBoxStyle.Information)
                ' Only a newly chosen ID is saved as the auto-login ID; an empty box means the
                ' current ID was kept.
                If txtUserId.Text.Length > 0 Then
                    My.Settings.CONFIG_AUTO_LOGIN_ID = txtUserId.Text
                    My.Settings.Save()
                End If
                ' Setting DialogResult on a modal form closes it and returns OK to the caller.
                DialogResult = System.Windows.Forms.DialogResult.OK
            Else
                FUNC_MSGBOX.ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
            End If


        Catch ex As Exception
            '에러로그 출력
            FUNC_COMMON.fnErrorReport(Me.Text, ex)

        Finally

            ' Re-enabled in every outcome, including success just before the form closes.
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True

            Me.Cursor = Cursors.Default
        End Try

    End Sub

    Private Sub Timer_1000_Tick(sender As Object, e As EventArgs) Handles Timer_1000.Tick
        Try
            ' Decrements before displaying, so the first tick after a send shows 179 seconds:
            ' Floor(179/60)=2 and 179 Mod 60=59, each padded to two digits, giving 02 and 59.
            intRemaindTime -= 1

            txtRemainTime.fnSetText = "제한 시간 " & Math.Floor(intRemaindTime / 60).ToString().PadLeft(2, "0"c) & "분 " & (intRemaindTime Mod 60).ToString().PadLeft(2, "0"c) & "초"
            txtRemainTime.Visible = True

            ' At zero the timer stops before the message box so no further tick fires, and then
            ' Cancel is clicked.
            If intRemaindTime = 0 Then
                Timer_1000.Stop()
                FUNC_MSGBOX.ShowMsg("입력 가능한 시간을 초과하였습니다.", MsgBoxStyle.Exclamation)
                btnCancel.PerformClick()
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub
End Class
