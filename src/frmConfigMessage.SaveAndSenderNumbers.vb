' Refreshes the message-settings dialog's lists and handles its sender-number actions. Four
' update_ routines each run a stored procedure for the logged-in user key, rebuild one ListView
' from the rows, keep each row in its item's Tag, and reselect the item whose key matches a form
' field. The sender-number handlers share intSenderKey, which the list's selection event sets.
' They read the selected item's stored row to check status flags before opening a child dialog,
' and call update_sendernum to reload after success. Every load overwrites the form-level dt
' field, and demo mode blocks most changes.
Imports RiverControl

Partial Public Class frmConfigMessage
    Inherits frm00ShowDialog

    Private Sub update_kakao_image()
        Try
            Me.Cursor = Cursors.WaitCursor

            ' The result replaces the shared dt field, so any earlier query result held there is
            ' gone after this call.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_AUTOTALK_IMAGE_SELECT",
                                            New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY))

            ' BeginUpdate suspends repainting while the list is rebuilt. The matching EndUpdate is
            ' in Finally, so the list repaints even when the query or a row conversion throws.
            lvKakaoImage.BeginUpdate()
            lvKakaoImage.Items.Clear()

            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    With lvKakaoImage.Items.Add("", 0)
                        ' Turning this off lets each sub-item keep its own ForeColor. Otherwise
                        ' the item's style would override the status colors set below.
                        .UseItemStyleForSubItems = False
                        ' The item keeps its source row in Tag so later handlers can read row
                        ' fields without querying again.
                        .Tag = New RcCode("", dr)

                        .Text = dr("ImageTitle").ToString
                        ' CBool throws on a DBNull UseTF. The Catch then reports it, and the list
                        ' keeps only the rows added before that one.
                        If CBool(dr("UseTF")) Then
                            .SubItems.Add("○").ForeColor = Color.MediumSeaGreen
                        Else
                            .SubItems.Add("×").ForeColor = Color.OrangeRed
                        End If
                        .SubItems.Add(RcUserLib.fnFormatDate(dr("RegDate")))

                        ' intKey restores the selection after a reload. When no row's ImageKey
                        ' equals it, no item is selected.
                        If intKey = CInt(dr("ImageKey")) Then
                            .Selected = True
                            .EnsureVisible()
                        End If
                    End With
                Next
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            lvKakaoImage.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub update_kakao_template()
        Try
            Me.Cursor = Cursors.WaitCursor

            ' Same rebuild as the image list, but the selection is restored by comparing
            ' intKakaoTempKey with TempKey.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_AUTOTALK_TEMPLATE_SELECT",
                                            New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY))

            lvKakaoTemplate.BeginUpdate()
            lvKakaoTemplate.Items.Clear()

            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    With lvKakaoTemplate.Items.Add("", 0)
                        .UseItemStyleForSubItems = False
                        .Tag = New RcCode("", dr)

                        .Text = dr("TempName").ToString
                        ' Five known status codes get fixed labels: REG, APL and INS in blue, COM
                        ' in green and REJ in orange-red. Any other code is shown as its raw text
                        ' in the default color.
                        Select Case dr("TempStatus").ToString
                            Case "REG"
                                .SubItems.Add("접수").ForeColor = Color.DodgerBlue
                            Case "APL"
                                .SubItems.Add("등록").ForeColor = Color.DodgerBlue
                            Case "INS"
                                .SubItems.Add("검수중").ForeColor = Color.DodgerBlue
                            Case "COM"
                                .SubItems.Add("승인").ForeColor = Color.MediumSeaGreen
                            Case "REJ"
                                .SubItems.Add("반려").ForeColor = Color.OrangeRed
                            Case Else
                                .SubItems.Add(dr("TempStatus").ToString)
                        End Select

                        .SubItems.Add(dr("TempMessage").ToString)

                        ' An empty sub-item is still added for a visible template so the
                        ' registration date always lands in the same column.
                        If CBool(dr("HiddenTF")) Then
                            .SubItems.Add("숨김").ForeColor = Color.OrangeRed
                        Else
                            .SubItems.Add("")
                        End If

                        .SubItems.Add(RcUserLib.fnFormatDate(dr("RegDate")))

                        If intKakaoTempKey = CInt(dr("TempKey")) Then
                            .Selected = True
                            .EnsureVisible()
                        End If
                    End With
                Next
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            lvKakaoTemplate.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub update_auto_sms()
        Try
            Me.Cursor = Cursors.WaitCursor

            ' The rows are filtered by the group chosen in cboSmsMsgGroup, so calling this again
            ' after changing that combo shows a different set.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_AUTOSMS_SELECT", New SqlClient.SqlParameter() {
                                            New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                            New SqlClient.SqlParameter("@MsgGroupKey", cboSmsMsgGroup.fnGetSelectedKey)})

            lvAutoSms.BeginUpdate()
            lvAutoSms.Items.Clear()

            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    With lvAutoSms.Items.Add("", 0)
                        .UseItemStyleForSubItems = False
                        .Tag = New RcCode("", dr)

                        .Text = dr("SmsTypeName").ToString
                        .SubItems.Add(dr("SmsTypeDesc").ToString)
                        .SubItems.Add(RcUserLib.fnFormatPhoneNumber(dr("Sender").ToString))

                        ' Three states: when UseTF is false the item shows unused in silver and
                        ' ValidTF is never read. When UseTF is true, ValidTF splits it into in use
                        ' (green) or sender-number error (orange-red).
                        If CBool(dr("UseTF")) Then
                            If CBool(dr("ValidTF")) Then
                                .SubItems.Add("사용").ForeColor = Color.MediumSeaGreen
                            Else
                                .SubItems.Add("발신번호오류").ForeColor = Color.OrangeRed
                            End If
                        Else
                            .SubItems.Add("미사용").ForeColor = Color.Silver
                        End If

                        ' intKey is the same field the image and talk lists compare against. Here
                        ' it is matched to SmsType.
                        If intKey = CInt(dr("SmsType")) Then
                            .Selected = True
                            .EnsureVisible()
                        End If
                    End With
                Next
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            lvAutoSms.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub update_talk()
        Try
            Me.Cursor = Cursors.WaitCursor

            ' The talk list is filtered by cboTalkMsgGroup the same way the SMS list is filtered
            ' by its own group combo.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_AUTOTALK_SELECT", New SqlClient.SqlParameter() {
                                            New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                            New SqlClient.SqlParameter("@MsgGroupKey", cboTalkMsgGroup.fnGetSelectedKey)})

            lvTalk.BeginUpdate()
            lvTalk.Items.Clear()

            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    With lvTalk.Items.Add("", 0)
                        .UseItemStyleForSubItems = False
                        .Tag = New RcCode("", dr)

                        .Text = dr("TalkTypeName").ToString
                        .SubItems.Add(dr("TalkTypeDesc").ToString)

                        If CBool(dr("UseTF")) Then
                            If CBool(dr("ValidTF")) Then
                                .SubItems.Add("사용").ForeColor = Color.MediumSeaGreen
                            Else
                                .SubItems.Add("발신번호오류").ForeColor = Color.OrangeRed
                            End If
                        Else
                            .SubItems.Add("미사용").ForeColor = Color.Silver
                        End If

                        ' For this list the restored selection is the row whose TalkType equals
                        ' intKey.
                        If intKey = CInt(dr("TalkType")) Then
                            .Selected = True
                            .EnsureVisible()
                        End If
                    End With
                Next
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            lvTalk.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Disables the main panel and both buttons before checking, so re-enabling is the caller's
    ''' job. btnOk_Click does it directly on failure and in its Finally otherwise. Demo mode is the
    ''' only condition checked.
    ''' </summary>
    Private Function fnFormValidCheck() As Boolean
        pnlMain.Enabled = False
        btnOk.Enabled = False
        btnCancel.Enabled = False

        If VARS.VARS_LOGIN_TEST_MODE_TF Then
            ShowMsg("데모 모드에서는 수정할 수 없습니다.", MsgBoxStyle.Exclamation)
            Return False
        Else
            Return True
        End If
    End Function

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        ' The controls disabled by the check are turned back on here, because the Try/Finally
        ' below is not reached on this path.
        If fnFormValidCheck() = False Then
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True

            Exit Sub
        End If

        Try
            Me.Cursor = Cursors.WaitCursor

            ' Setting DialogResult on a modally shown form closes it and returns OK to the caller.
            ' This handler writes nothing to the database.
            DialogResult = DialogResult.OK

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True

            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub lvSenderNum_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvSenderNum.SelectedIndexChanged
        ' fnSelectKey reads SenderKey from the current selection. The handlers below also test
        ' SelectedItems.Count, so a leftover nonzero key alone does not pass their checks.
        intSenderKey = lvSenderNum.fnSelectKey("SenderKey")
    End Sub

    ''' <summary>
    ''' Checks run in this order: demo mode, then identity verification through
    ''' VARS_LOGIN_NAME_AUTH_TF, then the count limit. With intSenderLimit 3 and three numbers
    ''' listed, Count 3 &gt;= 3 refuses a fourth.
    ''' </summary>
    Private Function fnSenderValidCheck() As Boolean
        If VARS.VARS_LOGIN_TEST_MODE_TF Then
            ShowMsg("데모 모드에서는 번호를 등록할 수 없습니다.", MsgBoxStyle.Exclamation)
            Return False
        ElseIf VARS.VARS_LOGIN_NAME_AUTH_TF = False Then
            ShowMsg("발신번호 등록을 위해서 본인 인증을 먼저 진행해 주세요.", MsgBoxStyle.Exclamation)
            Return False
        ElseIf lvSenderNum.Items.Count >= intSenderLimit Then
            ShowMsg("발신번호는 최대 " & intSenderLimit & "개까지 등록할 수 있습니다." &
                    "더 많은 발신번호 등록을 위해서는 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
            Return False
        Else
            Return True
        End If
    End Function

    Private Sub btnSenderPhoneAdd_Click(sender As Object, e As EventArgs) Handles btnSenderPhoneAdd.Click
        If fnSenderValidCheck() = False Then Exit Sub

        Try
            Dim strMobileURL As String = ""
            Dim strParamEncrypt As String = ""
            Dim strHash As String = ""
            ' An MD5 of a fixed prefix, the user key and the user id is built first. It then goes
            ' inside the AES-encrypted query string with the user key and mode SENDER, and that
            ' ciphertext becomes the q parameter.
            strHash = RcUserLib.fnGetMD5("VC" & VARS.VARS_LOGIN_USER_KEY & VARS.VARS_LOGIN_USER_ID & "HASH_SALT_PLACEHOLDER")
            strParamEncrypt = RcUserLib.fnGetEncryptAES("ProgramDiv=VC&UserKey=" & VARS.VARS_LOGIN_USER_KEY & "&Mode=SENDER&hash=" & strHash, "AES_KEY_PLACEHOLDER")

            strMobileURL = "https://auth.example/auth/?q=" & strParamEncrypt

            ' The waiting dialog receives the procedure name and user key. After it closes, its
            ' intSenderKey and blnValidCheckTF report what was registered.
            Dim frm As New frmNameAuthWaiting(My.Resources.vitamin_icon, "PJ_RenriLia",
                                              "CS_USER_SENDERNUM_SELECT_NEW", VARS.VARS_LOGIN_USER_KEY, strMobileURL) With {
                .strMode = "SENDER"
            }
            frm.ShowDialog()

            ' A key of 0 means nothing was registered and no reload happens. A verified number
            ' only reloads the list. An unverified one opens the document dialog first, and the
            ' list reloads whatever that dialog returns.
            If frm.intSenderKey > 0 Then
                If frm.blnValidCheckTF Then
                    update_sendernum()
                Else
                    Dim frm1 As New frmConfigSenderNumDocAdd(frm.intSenderKey)
                    frm1.ShowDialog()
                    frm1.Dispose()

                    update_sendernum()
                End If
            End If
            frm.Dispose()
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub btnSenderCoPhoneAdd_Click(sender As Object, e As EventArgs) Handles btnSenderCoPhoneAdd.Click
        If fnSenderValidCheck() = False Then Exit Sub

        Try
            ' SMS mode. After OK, the new key from fnGetSenderKey goes to the document dialog, and
            ' the list reloads whatever that dialog returns.
            Dim frm As New frmConfigSenderNumAdd("SMS")
            If frm.ShowDialog = DialogResult.OK Then
                Dim frm1 As New frmConfigSenderNumDocAdd(frm.fnGetSenderKey)
                frm1.ShowDialog()

                update_sendernum()
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub btnSenderNumAdd_Click(sender As Object, e As EventArgs) Handles btnSenderNumAdd.Click
        If fnSenderValidCheck() = False Then Exit Sub

        Try
            ' Same flow as the SMS button, but the add dialog opens in ARS mode.
            Dim frm As New frmConfigSenderNumAdd("ARS")
            If frm.ShowDialog = DialogResult.OK Then
                Dim frm1 As New frmConfigSenderNumDocAdd(frm.fnGetSenderKey)
                frm1.ShowDialog()

                update_sendernum()
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub btnSenderExpire_Click(sender As Object, e As EventArgs) Handles btnSenderExpire.Click
        If VARS.VARS_LOGIN_TEST_MODE_TF Then
            ShowMsg("데모 모드에서는 유효기간을 연장할 수 없습니다.", MsgBoxStyle.Exclamation)
            Exit Sub

        ElseIf intSenderKey = 0 Or lvSenderNum.SelectedItems.Count = 0 Then
            ShowMsg("유효기간을 연장할 발신번호를 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Try
            ' The status checks read the row stored when the list was last loaded, not a fresh
            ' query.
            Dim code = RcCode.fnCtype(lvSenderNum.SelectedItems(0).Tag)

            ' The checks run in order, and the first that matches shows its message and stops.
            ' Blocked is tested before any ValidStatus value.
            If CBool(code.fnCodeRow("BlockTF")) Then
                ShowMsg("차단된 번호는 연장할 수 없습니다.", MsgBoxStyle.Exclamation)
                Exit Sub

            ElseIf code.fnCodeRow("ValidStatus").ToString.Length = 0 Then
                ' An empty ValidStatus, which includes a DBNull value since its ToString is empty,
                ' means the number can never be extended here.
                ShowMsg("선택한 번호는 유효기간을 연장할 수 없습니다. 삭제 후 재등록하여 주세요.", MsgBoxStyle.Exclamation)
                Exit Sub

            ElseIf code.fnCodeRow("ValidStatus").ToString = "REQ" Then
                ShowMsg("서류 확인중인 번호는 연장할 수 없습니다.", MsgBoxStyle.Exclamation)
                Exit Sub

            ElseIf code.fnCodeRow("ValidStatus").ToString = "REJ" Then
                ShowMsg("반려된 번호는 연장할 수 없습니다.", MsgBoxStyle.Exclamation)
                Exit Sub

            ElseIf code.fnCodeRow("ValidStatus").ToString = "EXP" Then
                ShowMsg("이미 만료된 번호는 연장할 수 없습니다.", MsgBoxStyle.Exclamation)
                Exit Sub

            ElseIf CDate(code.fnCodeRow("LimitDate")).AddDays(10) < Now Then
                ' With LimitDate L, a number more than 10 days past L is refused first. The next
                ' test only allows L-10 <= Now < L+1. A number 4 days before L passes, while one 5
                ' days after L passes the first test but fails the second with the 10-days-before
                ' message.
                ShowMsg("만료 후 10일내에만 연장할 수 있습니다.", MsgBoxStyle.Exclamation)
                Exit Sub

            ElseIf Not (CDate(code.fnCodeRow("LimitDate")).AddDays(-10) <= Now And
                    CDate(code.fnCodeRow("LimitDate")).AddDays(1) > Now) Then

                ShowMsg("만료 10일전부터 연장할 수 있습니다.", MsgBoxStyle.Exclamation)
                Exit Sub
            End If

            ' True opens the add dialog in extension mode for the selected key. sbSenderNumModify
            ' passes False for plain editing.
            Dim frm As New frmConfigSenderNumAdd(intSenderKey, True)
            If frm.ShowDialog = DialogResult.OK Then
                update_sendernum()
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub btnSenderDocAdd_Click(sender As Object, e As EventArgs) Handles btnSenderDocAdd.Click
        If VARS.VARS_LOGIN_TEST_MODE_TF Then
            ShowMsg("데모 모드에서는 서류를 등록할 수 없습니다.", MsgBoxStyle.Exclamation)
            Exit Sub

        ElseIf intSenderKey = 0 Or lvSenderNum.SelectedItems.Count = 0 Then
            ShowMsg("서류를 제출할 발신번호를 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Try
            Dim code = RcCode.fnCtype(lvSenderNum.SelectedItems(0).Tag)

            ' Checks run in order: already validated, blocked, under review (REQ), expired (EXP).
            ' REJ is not refused here, so a rejected number can submit documents again.
            If CBool(code.fnCodeRow("ValidCheckTF")) Then
                ShowMsg("등록 완료된 번호는 서류를 수정할 수 없습니다.", MsgBoxStyle.Exclamation)
                Exit Sub

            ElseIf CBool(code.fnCodeRow("BlockTF")) Then
                ShowMsg("차단된 번호는 서류를 제출할 수 없습니다.", MsgBoxStyle.Exclamation)
                Exit Sub

            ElseIf code.fnCodeRow("ValidStatus").ToString = "REQ" Then
                ShowMsg("현재 제출하신 서류를 검토중입니다.", MsgBoxStyle.Exclamation)
                Exit Sub

            ElseIf code.fnCodeRow("ValidStatus").ToString = "EXP" Then
                ShowMsg("만료된 번호는 서류를 등록할 수 없습니다.", MsgBoxStyle.Exclamation)
                Exit Sub
            End If

            Dim frm As New frmConfigSenderNumDocAdd(intSenderKey)
            If frm.ShowDialog = DialogResult.OK Then
                update_sendernum()
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub btnSenderNumModify_Click(sender As Object, e As EventArgs) Handles btnSenderNumModify.Click
        ' The button and a double-click on the list share one path through sbSenderNumModify.
        sbSenderNumModify()
    End Sub

    Private Sub lvSenderNum_DoubleClick(sender As Object, e As EventArgs) Handles lvSenderNum.DoubleClick
        sbSenderNumModify()
    End Sub

    Private Sub sbSenderNumModify()
        ' In demo mode this returns without any message, so a double-click there does nothing
        ' visible.
        If VARS.VARS_LOGIN_TEST_MODE_TF Then Exit Sub

        If intSenderKey = 0 Or lvSenderNum.SelectedItems.Count = 0 Then
            ShowMsg("수정할 발신번호를 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Dim code As RcCode

        Try
            code = RcCode.fnCtype(lvSenderNum.SelectedItems(0).Tag)

            If CBool(code.fnCodeRow("BlockTF")) Then
                ShowMsg("차단된 번호는 수정할 수 없습니다.", MsgBoxStyle.Exclamation)
                Exit Sub
            End If

            Dim frm As New frmConfigSenderNumAdd(intSenderKey, False)
            If frm.ShowDialog = DialogResult.OK Then
                update_sendernum()
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub btnSenderNumRemove_Click(sender As Object, e As EventArgs) Handles btnSenderNumRemove.Click
        If intSenderKey = 0 Or lvSenderNum.SelectedItems.Count = 0 Then
            ShowMsg("삭제할 발신번호를 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub

        ElseIf ShowMsg("발신번호를 삭제하시겠습니까?" & ControlChars.NewLine &
                       "(마지막 확인 질문입니다.)", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = DialogResult.No Then

            Exit Sub
        End If

        Dim code As RcCode
        Dim intRtn As Integer

        Try
            code = RcCode.fnCtype(lvSenderNum.SelectedItems(0).Tag)

            If CBool(code.fnCodeRow("BlockTF")) Then
                ShowMsg("차단된 번호는 삭제할 수 없습니다.", MsgBoxStyle.Exclamation)
                Exit Sub
            Else
                ' The procedure's scalar decides the outcome: 1 means deleted, -1 means refused
                ' for a number registered through identity verification, and any other value is
                ' reported as a program error.
                intRtn = DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_SENDERNUM_DELETE", New SqlClient.SqlParameter() {
                                                        New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                                        New SqlClient.SqlParameter("@SenderKey", intSenderKey)})

                If intRtn = 1 Then
                    ' Nothing gives the integer key its default of 0, so the sender handlers treat
                    ' the selection as empty until another item is picked.
                    intSenderKey = Nothing
                    ' The deletion is written to the work log before the message and reload.
                    FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_DELETE, "[설정] 발신 번호 삭제", 0, 0, 0, 0, False)
                    ShowMsg("발신번호가 삭제되었습니다.", MsgBoxStyle.Information)
                    update_sendernum()
                ElseIf intRtn = -1 Then
                    ShowMsg("본인 인증으로 등록된 발신번호는 삭제할 수 없습니다.", MsgBoxStyle.Exclamation)
                Else
                    ShowMsg("프로그램 오류가 발생하였습니다. " &
                            "같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
                End If
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub btnSenderIdAdd_Click(sender As Object, e As EventArgs) Handles btnSenderIdAdd.Click
        sbYellowIdModify()
    End Sub

    Private Sub sbYellowIdModify()
        Try
            Dim frm As New frmConfigSenderYellowIdAdd()
            ' Only an OK result reloads the Kakao section through update_kakao. Cancelling leaves
            ' it as it is.
            If frm.ShowDialog = DialogResult.OK Then
                update_kakao()
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

End Class
