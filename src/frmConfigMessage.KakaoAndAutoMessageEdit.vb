' Manages the Kakao channel ID, the Kakao image list, the notification-talk template list and the
' automatic SMS and talk message lists on the configuration form. Each handler checks the
' selection and the channel state held in form fields, then either calls a stored procedure or
' opens an edit dialog. On success it reloads the affected list through update_kakao,
' update_kakao_image, update_kakao_template, update_auto_sms or update_talk. The image, auto SMS
' and talk lists share the field intKey, while templates use intKakaoTempKey. Exceptions go to
' fnErrorReport with the form caption.
Imports System.Data.SqlClient
Imports RiverControl

Partial Public Class frmConfigMessage
    Inherits RenriLia.frm00ShowDialog

    Private Sub btnSenderIdRemove_Click(sender As Object, e As EventArgs) Handles btnSenderIdRemove.Click
        ' The deletion goes ahead for any answer except No. The procedure's scalar result must be
        ' exactly 1 to count as success, and any other value shows the generic error message.
        If ShowMsg("카카오톡채널 아이디를 삭제하시겠습니까?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo) <> System.Windows.Forms.DialogResult.No Then
            Try
                ' CInt throws if the procedure returns nothing convertible, and the Catch below
                ' reports that. The channel list is refreshed through update_kakao only on the
                ' success path.
                If CInt(fnGetExecProcScalar(SV_MAIN, "CS_USER_KAKAO_DELETE", New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY))) = 1 Then
                    fnAddWorking(WORK_DELETE, "[설정] 카카오채널 아이디 삭제", 0, 0, 0, 0, False)
                    ShowMsg("카카오채널 아이디가 삭제되었습니다.", MsgBoxStyle.Information)
                    update_kakao()
                Else
                    ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
                End If
            Catch ex As Exception
                fnErrorReport(Me.Text, ex)
            Finally

            End Try
        End If
    End Sub

    Private Sub lvKakaoImage_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvKakaoImage.SelectedIndexChanged
        ' intKey is shared with the auto SMS and talk lists, so after this line it holds an
        ' ImageKey. Each image action therefore also checks that lvKakaoImage has a selection, so
        ' it does not act on a key taken from another list.
        intKey = CInt(lvKakaoImage.fnSelectKey("ImageKey"))
    End Sub

    Private Sub btnKakaoImageAdd_Click(sender As Object, e As EventArgs) Handles btnKakaoImageAdd.Click
        ' An image can only be added once a channel sender key is loaded. Unlike the template
        ' actions, the channel's blocked or deleted status is not checked here.
        If strKakaoSenderKey.Length = 0 Then
            ShowMsg("카카오채널을 먼저 등록 완료하여 주세요.", MsgBoxStyle.Exclamation)
            Return
        End If

        Dim frmSel As New frmConfigTalkImageAdd
        ' The list is reloaded only when the dialog returns OK. Cancelling leaves the list as it
        ' was.
        If frmSel.ShowDialog = DialogResult.OK Then
            update_kakao_image()
        End If
    End Sub

    Private Sub btnKakaoImageModify_Click(sender As Object, e As EventArgs) Handles btnKakaoImageModify.Click
        sbKakaoImageModify()
    End Sub

    Private Sub lvKakaoImage_DoubleClick(sender As Object, e As EventArgs) Handles lvKakaoImage.DoubleClick
        sbKakaoImageModify()
    End Sub

    Private Sub sbKakaoImageModify()
        ' Both conditions guard against intKey holding a key written by another list's selection
        ' handler. `Or` evaluates both sides, which is harmless here because neither side has side
        ' effects.
        If intKey = 0 Or lvKakaoImage.SelectedItems.Count = 0 Then
            ShowMsg("수정할 이미지를 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Return
        End If

        Try
            ' Setting intImageKey before ShowDialog puts the add dialog into edit mode for this
            ' image. The same dialog class is used for adding and editing.
            Dim frmSel As New frmConfigTalkImageAdd() With {.intImageKey = intKey}
            If frmSel.ShowDialog() = DialogResult.OK Then
                update_kakao_image()
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally

        End Try
    End Sub

    Private Sub btnKakaoImageRemove_Click(sender As Object, e As EventArgs) Handles btnKakaoImageRemove.Click
        If intKey = 0 Or lvKakaoImage.SelectedItems.Count = 0 Then
            ShowMsg("삭제할 이미지를 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Return
        End If

        ' This is a single confirmation. The appended line tells the user it is the last question
        ' before deletion.
        If ShowMsg("선택한 이미지를 삭제하시겠습니까?" & ControlChars.CrLf &
                   "(마지막 확인 질문입니다.)", MsgBoxStyle.Question Or MsgBoxStyle.YesNo) <> DialogResult.No Then
            Try
                Me.Cursor = Cursors.WaitCursor

                ' Success here is any positive count, not exactly 1 as in the other deletes.
                If CInt(fnGetExecProcScalar(SV_MAIN, "CS_USER_AUTOTALK_IMAGE_DELETE",
                                            New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                            New SqlParameter("@ImageKey", intKey))) > 0 Then
                    ' intKey is cleared before the reload, because the deleted key must not be
                    ' reused by a later modify, remove or reorder.
                    intKey = 0

                    fnAddWorking(WORK_DELETE, "[설정] 카카오톡 이미지 삭제", 0, 0, 0, 0, False)
                    ShowMsg("선택한 이미지가 삭제되었습니다.", MsgBoxStyle.Information)
                    update_kakao_image()
                Else
                    ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
                End If

            Catch ex As Exception
                fnErrorReport(Me.Text, ex)
            Finally
                Me.Cursor = Cursors.Default
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Moves the selected image one place up by swapping its stored order with the item just above
    ''' it, then reloads the list from the database.
    ''' </summary>
    Private Sub btnKakaoImageUp_Click(sender As Object, e As EventArgs) Handles btnKakaoImageUp.Click
        If intKey = 0 Or lvKakaoImage.SelectedItems.Count = 0 Then
            ShowMsg("순서를 변경할 이미지를 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Return
        End If

        Try
            Dim nSpare As Integer = 0
            ' On the top item (index 0) nothing happens. For example, if the selected item is at
            ' index 2, its key is sent as Key1 and the key of the item at index 1 as Key2.
            If lvKakaoImage.SelectedItems.Item(0).Index > 0 Then
                ' The neighbour's ImageKey is read from the row data stored in that list item's
                ' Tag, not from intKey. This relies on the list order matching the stored order.
                nSpare = CInt(RcCode.fnCtype(lvKakaoImage.Items(lvKakaoImage.SelectedItems.Item(0).Index - 1).Tag).fnCodeRow("ImageKey"))
                ' The procedure's return value is ignored, so a swap that changes nothing gives no
                ' message. The reload afterwards shows whatever order is now stored.
                fnGetExecProcScalar(SV_MAIN, "CS_USER_AUTOTALK_IMAGE_UPDATE_SWAP",
                                    New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                    New SqlParameter("@Key1", intKey),
                                    New SqlParameter("@Key2", nSpare))
                update_kakao_image()
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' This mirrors the Up handler but swaps with the item just below the selection.
    ''' </summary>
    Private Sub btnKakaoImageDown_Click(sender As Object, e As EventArgs) Handles btnKakaoImageDown.Click
        If intKey = 0 Or lvKakaoImage.SelectedItems.Count = 0 Then
            ShowMsg("순서를 변경할 이미지를 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Return
        End If

        Try
            Dim nSpare As Integer = 0
            ' On the last item nothing happens. With 5 items, index 4 fails the check 4 < 4, while
            ' index 3 swaps with index 4.
            If lvKakaoImage.SelectedItems.Item(0).Index < lvKakaoImage.Items.Count - 1 Then
                nSpare = CInt(RcCode.fnCtype(lvKakaoImage.Items(lvKakaoImage.SelectedItems.Item(0).Index + 1).Tag).fnCodeRow("ImageKey"))
                fnGetExecProcScalar(SV_MAIN, "CS_USER_AUTOTALK_IMAGE_UPDATE_SWAP",
                                    New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                    New SqlParameter("@Key1", intKey),
                                    New SqlParameter("@Key2", nSpare))
                update_kakao_image()
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Keeps intKakaoTempKey in step with the template list. It is reset to 0 when the selection is
    ''' cleared, so the guards below can rely on 0 meaning nothing is selected.
    ''' </summary>
    Private Sub lvKakaoTemplate_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvKakaoTemplate.SelectedIndexChanged
        If lvKakaoTemplate.SelectedItems.Count = 0 Then
            intKakaoTempKey = 0
            Return
        End If

        Try
            intKakaoTempKey = CInt(RcCode.fnCtype(lvKakaoTemplate.SelectedItems.Item(0).Tag).fnCodeRow("TempKey"))
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub btnTemplateAdd_Click(sender As Object, e As EventArgs) Handles btnTemplateAdd.Click
        If strKakaoSenderKey.Length = 0 Then
            ShowMsg("카카오채널을 먼저 등록 완료하여 주세요.", MsgBoxStyle.Exclamation)
            Return
        End If

        ' Three checks must pass, in order, before any template dialog opens: a sender key exists,
        ' the channel is active, and template registration is allowed. Each check that fails shows
        ' its own message and stops.
        If Not blnKakaoSenderStatus Then
            ShowMsg("카카오채널이 차단 또는 삭제되었습니다.", MsgBoxStyle.Exclamation)
            Return
        End If

        If Not blnTalkTemplateAddTF Then
            ShowMsg("카카오채널을 먼저 등록해 주시기 바랍니다.", MsgBoxStyle.Exclamation)
            Return
        End If

        Try
            ' The sender key is passed to the dialog so the new template is created under the
            ' current channel.
            Dim frmSel As New frmConfigTalkTemplateAdd(strKakaoSenderKey)
            If frmSel.ShowDialog() = DialogResult.OK Then
                update_kakao_template()
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally

        End Try
    End Sub

    Private Sub btnTemplateModify_Click(sender As Object, e As EventArgs) Handles btnTemplateModify.Click
        sbTemplateModify()
    End Sub

    Private Sub lvKakaoTemplate_DoubleClick(sender As Object, e As EventArgs) Handles lvKakaoTemplate.DoubleClick
        sbTemplateModify()
    End Sub

    ''' <summary>
    ''' Opened from both the Modify button and a double-click. It repeats the three channel checks
    ''' used for adding, then requires a selected template.
    ''' </summary>
    Private Sub sbTemplateModify()
        If strKakaoSenderKey.Length = 0 Then
            ShowMsg("카카오채널을 먼저 등록 완료하여 주세요.", MsgBoxStyle.Exclamation)
            Return
        End If

        If Not blnKakaoSenderStatus Then
            ShowMsg("카카오채널이 차단 또는 삭제되었습니다.", MsgBoxStyle.Exclamation)
            Return
        End If

        If Not blnTalkTemplateAddTF Then
            ShowMsg("카카오채널을 먼저 등록해 주시기 바랍니다.", MsgBoxStyle.Exclamation)
            Return
        End If

        If intKakaoTempKey = 0 Or lvKakaoTemplate.SelectedItems.Count = 0 Then
            ShowMsg("수정할 템플릿을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Return
        End If

        Try
            ' Both the sender key and the template key are passed, so the modify dialog works on
            ' the template selected here.
            Dim frmSel As New frmConfigTalkTemplateModify(strKakaoSenderKey, intKakaoTempKey)
            If frmSel.ShowDialog() = DialogResult.OK Then
                update_kakao_template()
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally

        End Try
    End Sub

    Private Sub btnTemplateRemove_Click(sender As Object, e As EventArgs) Handles btnTemplateRemove.Click
        ' Removal checks only the selection and the registration flag. It does not check the
        ' sender key or the channel status.
        If intKakaoTempKey = 0 Or lvKakaoTemplate.SelectedItems.Count = 0 Then
            ShowMsg("삭제할 템플릿을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Return
        End If

        If Not blnTalkTemplateAddTF Then
            ShowMsg("카카오채널을 먼저 등록해 주시기 바랍니다.", MsgBoxStyle.Exclamation)
            Return
        End If

        If ShowMsg("템플릿을 삭제하시겠습니까?" & ControlChars.CrLf &
                   "(마지막 확인 질문입니다.)", MsgBoxStyle.Question Or MsgBoxStyle.YesNo) <> DialogResult.No Then
            Try
                ' The template code and status are read from the selected item's row data at the
                ' moment of deletion, not from intKakaoTempKey.
                Dim strTempCode As String = CStr(RcCode.fnCtype(lvKakaoTemplate.SelectedItems.Item(0).Tag).fnCodeRow("TempCode"))
                Dim strTempStatus As String = CStr(RcCode.fnCtype(lvKakaoTemplate.SelectedItems.Item(0).Tag).fnCodeRow("TempStatus"))
                ' Only templates with status REG, APL or REJ may be deleted. Every other status
                ' falls through to the "cannot delete in its current state" message.
                If strTempStatus = "REG" Or strTempStatus = "APL" Or strTempStatus = "REJ" Then

                    ' The template is removed on the Kakao side first. The local row is deleted
                    ' only if that call succeeds, so a failed remote delete leaves both copies in
                    ' place.
                    If RcKakao.fnKakaoTemplateDelete(strKakaoSenderKey, strTempCode) Then
                        ' If the remote delete succeeded but this procedure does not return 1, the
                        ' generic error message is shown while the local row may remain.
                        If CInt(fnGetExecProcScalar(SV_MAIN, "CS_USER_AUTOTALK_TEMPLATE_DELETE",
                                                    New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                                    New SqlParameter("@TempKey", intKakaoTempKey))) = 1 Then
                            ' The key is cleared so later actions cannot target the deleted
                            ' template before a new selection is made.
                            intKakaoTempKey = 0

                            fnAddWorking(WORK_DELETE, "[설정] 알림톡 템플릿 삭제", 0, 0, 0, 0, False)
                            ShowMsg("알림톡 템플릿이 삭제되었습니다.", MsgBoxStyle.Information)
                            update_kakao_template()
                        Else
                            ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
                        End If
                    Else
                        ShowMsg("선택한 템플릿은 현재 삭제할 수 없는 상태입니다..", MsgBoxStyle.Exclamation)
                    End If
                Else
                    ShowMsg("선택한 템플릿은 현재 삭제할 수 없는 상태입니다..", MsgBoxStyle.Exclamation)
                End If

            Catch ex As Exception
                fnErrorReport(Me.Text, ex)
            End Try
        End If
    End Sub

    Private Sub btnTemplateUp_Click(sender As Object, e As EventArgs) Handles btnTemplateUp.Click
        If intKakaoTempKey = 0 Or lvKakaoTemplate.SelectedItems.Count = 0 Then
            ShowMsg("순서를 변경할 템플릿을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Return
        End If

        Try
            Dim nSpare As Integer = 0
            ' This works like the image reorder. Nothing happens on the top item, and otherwise
            ' the selected TempKey swaps stored order with the template just above it.
            If lvKakaoTemplate.SelectedItems.Item(0).Index > 0 Then
                nSpare = CInt(RcCode.fnCtype(lvKakaoTemplate.Items(lvKakaoTemplate.SelectedItems.Item(0).Index - 1).Tag).fnCodeRow("TempKey"))
                fnGetExecProcScalar(SV_MAIN, "CS_USER_AUTOTALK_TEMPLATE_UPDATE_SWAP",
                                    New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                    New SqlParameter("@Key1", intKakaoTempKey),
                                    New SqlParameter("@Key2", nSpare))
                update_kakao_template()
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub btnTemplateDown_Click(sender As Object, e As EventArgs) Handles btnTemplateDown.Click
        If intKakaoTempKey = 0 Or lvKakaoTemplate.SelectedItems.Count = 0 Then
            ShowMsg("순서를 변경할 템플릿을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Return
        End If

        Try
            Dim nSpare As Integer = 0
            ' Nothing happens on the last template, and otherwise the selected template swaps with
            ' the one just below it.
            If lvKakaoTemplate.SelectedItems.Item(0).Index < lvKakaoTemplate.Items.Count - 1 Then
                nSpare = CInt(RcCode.fnCtype(lvKakaoTemplate.Items(lvKakaoTemplate.SelectedItems.Item(0).Index + 1).Tag).fnCodeRow("TempKey"))
                fnGetExecProcScalar(SV_MAIN, "CS_USER_AUTOTALK_TEMPLATE_UPDATE_SWAP",
                                    New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                    New SqlParameter("@Key1", intKakaoTempKey),
                                    New SqlParameter("@Key2", nSpare))
                update_kakao_template()
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub cboSmsMsgGroup_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboSmsMsgGroup.SelectedIndexChanged
        ' Changing the group reloads the auto SMS list. The reload may change or clear the
        ' selection that intKey depends on.
        update_auto_sms()
    End Sub

    Private Sub lvAutoSms_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvAutoSms.SelectedIndexChanged
        If lvAutoSms.SelectedItems.Count = 0 Then
            intKey = 0
            Return
        End If

        Try
            ' For this list intKey holds the SmsType value of the selected row, not a database row
            ' key. That value identifies which automatic message the edit dialog opens.
            intKey = CInt(RcCode.fnCtype(lvAutoSms.SelectedItems.Item(0).Tag).fnCodeRow("SmsType"))
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub btnAutoSmsModify_Click(sender As Object, e As EventArgs) Handles btnAutoSmsModify.Click
        sbAutoSmsModify()
    End Sub

    Private Sub lvAutoSms_DoubleClick(sender As Object, e As EventArgs) Handles lvAutoSms.DoubleClick
        sbAutoSmsModify()
    End Sub

    Private Sub sbAutoSmsModify()
        ' An SmsType of 0 is treated the same as having no selection.
        If intKey = 0 Or lvAutoSms.SelectedItems.Count = 0 Then
            ShowMsg("수정할 문자 항목을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Return
        End If

        Try
            ' The dialog receives the SmsType and returns OK when a change was saved, which
            ' triggers a reload of the current group.
            Dim frmSel As New frmConfigAutoSmsEdit(intKey)
            If frmSel.ShowDialog() = DialogResult.OK Then
                update_auto_sms()
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally

        End Try
    End Sub

    Private Sub cboTalkMsgGroup_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboTalkMsgGroup.SelectedIndexChanged
        update_talk()
    End Sub

    Private Sub lvTalk_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvTalk.SelectedIndexChanged
        If lvTalk.SelectedItems.Count = 0 Then
            intKey = 0
            Return
        End If

        Try
            ' For the talk list intKey holds the TalkType of the selected row.
            intKey = CInt(RcCode.fnCtype(lvTalk.SelectedItems.Item(0).Tag).fnCodeRow("TalkType"))
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub btnTalkModify_Click(sender As Object, e As EventArgs) Handles btnTalkModify.Click
        sbAutoTalkModify()
    End Sub

    Private Sub lvTalk_DoubleClick(sender As Object, e As EventArgs) Handles lvTalk.DoubleClick
        sbAutoTalkModify()
    End Sub

    Private Sub sbAutoTalkModify()
        If intKey = 0 Or lvTalk.SelectedItems.Count = 0 Then
            ShowMsg("수정할 알림톡 항목을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Return
        End If

        ' The sender key is checked after the selection check, so editing an automatic talk
        ' message needs a registered channel. Automatic SMS editing has no such requirement.
        If strKakaoSenderKey.Length = 0 Then
            ShowMsg("카카오톡 알림 사용을 위해서 [카카오톡 관리]에서 카카오톡 채널을 먼저 등록해 주세요.", MsgBoxStyle.Exclamation)
            Return
        End If

        Try
            ' The dialog is opened for the chosen TalkType, and the talk list is reloaded only
            ' when it returns OK.
            Dim frmSel As New frmConfigAutoTalkEdit(intKey)
            If frmSel.ShowDialog() = DialogResult.OK Then
                update_talk()
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally

        End Try
    End Sub
End Class
