' Backs four settings lists on the configuration form (registration purposes, inflow channels,
' discount coupons and accounts), each with add, edit, delete and reorder handlers that either
' open a sub-dialog or run a stored procedure on SV_MAIN for the logged-in user. All four lists
' share the form field intKey as the selected row key. Selection handlers write it from their own
' list, and the edit, delete and move handlers read it, so it must hold a key from the list being
' acted on. After a successful change, each handler calls that list's update_ routine. Exceptions
' go to fnErrorReport with the form caption instead of propagating.
Imports System.Data.SqlClient

Partial Public Class frmConfigBasic
    Inherits frm00ShowDialog

#Region "Sub : 등록 목적"
    ''' <summary>
    ''' Opens the registration-purpose dialog and passes intInsertKey through unchanged; callers
    ''' that give no argument send 0. The cap check tests equality with 100, so a list holding
    ''' exactly 100 items blocks the dialog and shows the limit message instead.
    ''' </summary>
    Private Sub sbRegReasonAdd(Optional ByVal intInsertKey As Integer = 0)
        If lvRegReason.Items.Count = 100 Then
            ShowMsg("최대 100개까지만 등록을 할 수 있습니다.", MsgBoxStyle.Exclamation)
        Else
            Try
                Dim frmSub As New frmConfigRegReasonAdd()

                ' The insert position is set on the dialog before ShowDialog starts its modal
                ' loop.
                frmSub.intInsertKey = intInsertKey

                ' Only an OK result triggers update_regreason; cancelling or closing the dialog
                ' skips the refresh.
                If frmSub.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    update_regreason()
                End If
            Catch ex As Exception
                fnErrorReport(Me.Text, ex)
            End Try
        End If
    End Sub

    Private Sub btnRegReasonModify_Click(sender As Object, e As EventArgs) Handles btnRegReasonModify.Click
        sbRegReasonModify()
    End Sub

    Private Sub lvRegReason_DoubleClick(sender As Object, e As EventArgs) Handles lvRegReason.DoubleClick
        sbRegReasonModify()
    End Sub

    ''' <summary>
    ''' Shared by the modify button and a double-click on the list. An intKey of 0 means no entry is
    ''' selected, so the user is asked to pick one first and no dialog opens.
    ''' </summary>
    Private Sub sbRegReasonModify()
        If intKey = 0 Then
            ShowMsg("수정할 구분을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
        Else
            Try
                Dim frmSub As New frmConfigRegReasonAdd()

                ' The add path sets intInsertKey on this same dialog class, while this path sets
                ' the existing entry's key.
                frmSub.intRegReasonKey = intKey

                If frmSub.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    update_regreason()
                End If
            Catch ex As Exception
                fnErrorReport(Me.Text, ex)
            End Try
        End If
    End Sub

    Private Sub btnRegReasonRemove_Click(sender As Object, e As EventArgs) Handles btnRegReasonRemove.Click
        ' An intKey of 0 stops the delete before any confirmation is asked.
        If intKey = 0 Then
            ShowMsg("삭제할 구분을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
        ElseIf Not ShowMsg("선택한 구분을 삭제하시겠습니까?" & vbNewLine & "(마지막 확인 질문입니다.)", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = Windows.Forms.DialogResult.No Then
            Try
                Me.Cursor = Cursors.WaitCursor

                ' The delete procedure returns a scalar that CInt converts. A value above 0 counts
                ' as success, and 0 or less falls to the generic error message. A DBNull result
                ' would make CInt throw and land in the Catch.
                Dim intReturn As Integer = CInt(fnGetExecProcScalar(SV_MAIN, "CS_USER_REGREASON_DELETE", New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY) _
                                                                                                , New SqlParameter("@RegReasonKey", intKey)))
                If intReturn > 0 Then
                    ' Clearing intKey after a successful delete stops later modify, delete or move
                    ' clicks from using the removed key until the user selects again.
                    intKey = 0

                    ' Records the deletion in the work log, with 0 for its four numeric arguments
                    ' and False for the last one.
                    fnAddWorking(WORK_DELETE, "[설정] 등록 목적 삭제", 0, 0, 0, 0, False)

                    ShowMsg("선택한 등록 목적이 삭제되었습니다.", MsgBoxStyle.Information)
                    update_regreason()
                Else
                    ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
                End If
            Catch ex As Exception
                fnErrorReport(Me.Text, ex)
            Finally
                ' Finally restores the default cursor whether the delete succeeded, was refused or
                ' threw.
                Me.Cursor = Cursors.Default
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Swaps the selected entry with the one above it. Or evaluates both sides. The selection-count
    ''' check keeps SelectedItems(0) from being read when nothing is selected, even if intKey still
    ''' holds a value.
    ''' </summary>
    Private Sub btnRegReasonUp_Click(sender As Object, e As EventArgs) Handles btnRegReasonUp.Click
        If intKey = 0 Or lvRegReason.SelectedItems.Count = 0 Then
            ShowMsg("순서를 변경할 구분을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
        Else
            Try
                Dim intSubKey As Integer = 0

                ' The top item at index 0 has no neighbour above, so the click does nothing and
                ' shows no message.
                If Not lvRegReason.SelectedItems(0).Index = 0 Then
                    ' The neighbour's key comes from the row object in its Tag. If the selected
                    ' item is at index 3, this reads item 2's RegReasonKey column and sends it as
                    ' @Key2, with the selected key as @Key1.
                    intSubKey = CInt(RiverControl.RcCode.fnCtype(lvRegReason.Items(lvRegReason.SelectedItems(0).Index - 1).Tag).fnCodeRow.Item("RegReasonKey"))

                    ' The swap procedure's return value is not checked; update_regreason runs
                    ' whenever the call does not throw.
                    fnGetExecProcScalar(SV_MAIN, "CS_USER_REGREASON_UPDATE_SWAP", New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY) _
                                                                          , New SqlParameter("@Key1", intKey) _
                                                                          , New SqlParameter("@Key2", intSubKey))

                    update_regreason()
                End If
            Catch ex As Exception
                fnErrorReport(Me.Text, ex)
            Finally
                Me.Cursor = Cursors.Default
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Mirror of the up handler that swaps with the item below instead.
    ''' </summary>
    Private Sub btnRegReasonDown_Click(sender As Object, e As EventArgs) Handles btnRegReasonDown.Click
        If intKey = 0 Or lvRegReason.SelectedItems.Count = 0 Then
            ShowMsg("순서를 변경할 구분을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
        Else
            Try
                Dim intSubKey As Integer = 0

                ' The last item has nothing below it. With 5 items, indexes 0 to 3 pass this test
                ' and index 4 is skipped without a message.
                If lvRegReason.SelectedItems(0).Index < lvRegReason.Items.Count - 1 Then
                    ' Reads the RegReasonKey of the item one index lower in the list from its Tag
                    ' row.
                    intSubKey = CInt(RiverControl.RcCode.fnCtype(lvRegReason.Items(lvRegReason.SelectedItems(0).Index + 1).Tag).fnCodeRow.Item("RegReasonKey"))

                    fnGetExecProcScalar(SV_MAIN, "CS_USER_REGREASON_UPDATE_SWAP", New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY) _
                                                                          , New SqlParameter("@Key1", intKey) _
                                                                          , New SqlParameter("@Key2", intSubKey))

                    update_regreason()
                End If
            Catch ex As Exception
                fnErrorReport(Me.Text, ex)
            Finally
                Me.Cursor = Cursors.Default
            End Try
        End If
    End Sub
#End Region

#Region "Sub : 유입 경로"
    ''' <summary>
    ''' Keeps intKey in step with the inflow-channel selection by reading the AdverChannelKey column
    ''' of the selected row. This overwrites any key set earlier from another list.
    ''' </summary>
    Private Sub lvAdverChannel_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvAdverChannel.SelectedIndexChanged
        intKey = CInt(lvAdverChannel.fnSelectKey("AdverChannelKey"))
    End Sub

    Private Sub btnAdverChannelAdd_Click(sender As Object, e As EventArgs) Handles btnAdverChannelAdd.Click
        sbAdverChannelAdd()
    End Sub

    ''' <summary>
    ''' Insert needs a selected channel, whose key is handed to the add dialog as the insert
    ''' position; the plain add button passes 0 instead.
    ''' </summary>
    Private Sub btnAdverChannelInsert_Click(sender As Object, e As EventArgs) Handles btnAdverChannelInsert.Click
        If intKey = 0 Then
            ShowMsg("삽입할 위치를 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
        Else
            sbAdverChannelAdd(intKey)
        End If
    End Sub

    ''' <summary>
    ''' Follows the same flow and 100-item cap as sbRegReasonAdd, using the channel dialog.
    ''' </summary>
    Private Sub sbAdverChannelAdd(Optional ByVal intInsertKey As Integer = 0)
        If lvAdverChannel.Items.Count = 100 Then
            ShowMsg("최대 100개까지만 등록을 할 수 있습니다.", MsgBoxStyle.Exclamation)
        Else
            Try
                Dim frmSub As New frmConfigAdverChannelAdd()

                frmSub.intInsertKey = intInsertKey

                If frmSub.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    ' Unlike the registration-purpose add, the dialog's channel key is copied into
                    ' intKey before the refresh, so follow-up modify, delete or move clicks target
                    ' that channel.
                    intKey = frmSub.intAdverChannelKey

                    update_adverchannel()
                End If
            Catch ex As Exception
                fnErrorReport(Me.Text, ex)
            End Try
        End If
    End Sub

    Private Sub btnAdverChannelModify_Click(sender As Object, e As EventArgs) Handles btnAdverChannelModify.Click
        sbAdverChannelModify()
    End Sub

    Private Sub lvAdverChannel_DoubleClick(sender As Object, e As EventArgs) Handles lvAdverChannel.DoubleClick
        sbAdverChannelModify()
    End Sub

    ''' <summary>
    ''' Edits the channel in intKey, reached from the modify button or a double-click; 0 means
    ''' nothing is selected.
    ''' </summary>
    Private Sub sbAdverChannelModify()
        If intKey = 0 Then
            ShowMsg("수정할 구분을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
        Else
            Try
                Dim frmSub As New frmConfigAdverChannelAdd()

                ' Setting intAdverChannelKey, rather than intInsertKey, puts the dialog on the
                ' existing channel.
                frmSub.intAdverChannelKey = intKey

                If frmSub.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    update_adverchannel()
                End If
            Catch ex As Exception
                fnErrorReport(Me.Text, ex)
            End Try
        End If
    End Sub

    Private Sub btnAdverChannelRemove_Click(sender As Object, e As EventArgs) Handles btnAdverChannelRemove.Click
        ' Same guard as the other deletes: a missing selection stops before the confirmation
        ' question.
        If intKey = 0 Then
            ShowMsg("삭제할 구분을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
        ElseIf Not ShowMsg("선택한 구분을 삭제하시겠습니까?" & vbNewLine & "(마지막 확인 질문입니다.)", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = Windows.Forms.DialogResult.No Then
            Try
                Me.Cursor = Cursors.WaitCursor

                ' Succeeds only when the channel delete procedure returns a value above 0. On
                ' success, intKey is cleared, the deletion is logged and the list is refreshed.
                Dim intReturn As Integer = CInt(fnGetExecProcScalar(SV_MAIN, "CS_USER_ADVERCHANNEL_DELETE", New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY) _
                                                                                                   , New SqlParameter("@AdverChannelKey", intKey)))
                If intReturn > 0 Then
                    intKey = 0

                    fnAddWorking(WORK_DELETE, "[설정] 유입 경로 삭제", 0, 0, 0, 0, False)

                    ShowMsg("선택한 유입 경로가 삭제되었습니다.", MsgBoxStyle.Information)
                    update_adverchannel()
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
    ''' Same swap logic as the registration-purpose up handler, using the AdverChannelKey column of
    ''' the item above and the channel swap procedure.
    ''' </summary>
    Private Sub btnAdverChannelUp_Click(sender As Object, e As EventArgs) Handles btnAdverChannelUp.Click
        If intKey = 0 Or lvAdverChannel.SelectedItems.Count = 0 Then
            ShowMsg("순서를 변경할 구분을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
        Else
            Try
                Dim intSubKey As Integer = 0

                ' Index 0 is the first channel, so there is nothing to swap with and nothing
                ' happens.
                If Not lvAdverChannel.SelectedItems(0).Index = 0 Then
                    intSubKey = CInt(RiverControl.RcCode.fnCtype(lvAdverChannel.Items(lvAdverChannel.SelectedItems(0).Index - 1).Tag).fnCodeRow.Item("AdverChannelKey"))

                    fnGetExecProcScalar(SV_MAIN, "CS_USER_ADVERCHANNEL_UPDATE_SWAP", New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY) _
                                                                             , New SqlParameter("@Key1", intKey) _
                                                                             , New SqlParameter("@Key2", intSubKey))

                    update_adverchannel()
                End If
            Catch ex As Exception
                fnErrorReport(Me.Text, ex)
            Finally
                Me.Cursor = Cursors.Default
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Swaps the selected channel with the one below. With 5 channels, selecting index 4 does
    ''' nothing because it fails the Count - 1 test.
    ''' </summary>
    Private Sub btnAdverChannelDown_Click(sender As Object, e As EventArgs) Handles btnAdverChannelDown.Click
        If intKey = 0 Or lvAdverChannel.SelectedItems.Count = 0 Then
            ShowMsg("순서를 변경할 구분을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
        Else
            Try
                Dim intSubKey As Integer = 0

                ' Uses Count - 1 because the last valid index is one less than the item count.
                If lvAdverChannel.SelectedItems(0).Index < lvAdverChannel.Items.Count - 1 Then
                    intSubKey = CInt(RiverControl.RcCode.fnCtype(lvAdverChannel.Items(lvAdverChannel.SelectedItems(0).Index + 1).Tag).fnCodeRow.Item("AdverChannelKey"))

                    fnGetExecProcScalar(SV_MAIN, "CS_USER_ADVERCHANNEL_UPDATE_SWAP", New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY) _
                                                                             , New SqlParameter("@Key1", intKey) _
                                                                             , New SqlParameter("@Key2", intSubKey))

                    update_adverchannel()
                End If
            Catch ex As Exception
                fnErrorReport(Me.Text, ex)
            Finally
                Me.Cursor = Cursors.Default
            End Try
        End If
    End Sub
#End Region

#Region "Sub : 할인 쿠폰"
    ''' <summary>
    ''' Points intKey at the selected coupon's AutoCouponKey, replacing any key taken from another
    ''' list.
    ''' </summary>
    Private Sub lvAutoCoupon_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvAutoCoupon.SelectedIndexChanged
        intKey = CInt(lvAutoCoupon.fnSelectKey("AutoCouponKey"))
    End Sub

    ''' <summary>
    ''' The coupon dialog takes its key through the constructor, with 0 passed for a new coupon. The
    ''' same equality test against 100 blocks adding once the list is full.
    ''' </summary>
    Private Sub btnAutoCouponAdd_Click(sender As Object, e As EventArgs) Handles btnAutoCouponAdd.Click
        If lvAutoCoupon.Items.Count = 100 Then
            ShowMsg("최대 100개까지만 등록을 할 수 있습니다.", MsgBoxStyle.Exclamation)
        Else
            Try
                Dim frmSub As New frmConfigAutoCouponAdd(0)

                If frmSub.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    update_autocoupon()
                End If
            Catch ex As Exception
                fnErrorReport(Me.Text, ex)
            End Try
        End If
    End Sub

    Private Sub btnAutoCouponModify_Click(sender As Object, e As EventArgs) Handles btnAutoCouponModify.Click
        sbAutoCouponModify()
    End Sub

    Private Sub lvAutoCoupon_DoubleClick(sender As Object, e As EventArgs) Handles lvAutoCoupon.DoubleClick
        sbAutoCouponModify()
    End Sub

    Private Sub sbAutoCouponModify()
        ' Shared by the modify button and double-click; an intKey of 0 is refused before the
        ' dialog is built.
        If intKey = 0 Then
            ShowMsg("수정할 할인쿠폰을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
        Else
            Try
                ' Passing intKey to the constructor opens the dialog on the selected coupon rather
                ' than a new one.
                Dim frmSub As New frmConfigAutoCouponAdd(intKey)

                If frmSub.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    update_autocoupon()
                End If
            Catch ex As Exception
                fnErrorReport(Me.Text, ex)
            End Try
        End If
    End Sub

    Private Sub btnAutoCouponRemove_Click(sender As Object, e As EventArgs) Handles btnAutoCouponRemove.Click
        ' No confirmation is shown until a coupon is selected.
        If intKey = 0 Then
            ShowMsg("삭제할 할인쿠폰을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
        ElseIf Not ShowMsg("선택한 할인쿠폰을 삭제하시겠습니까?" & vbNewLine & "(마지막 확인 질문입니다.)", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = Windows.Forms.DialogResult.No Then
            Try
                Me.Cursor = Cursors.WaitCursor

                ' The coupon delete counts as successful only for a scalar above 0, like the other
                ' deletes in this form.
                Dim intReturn As Integer = CInt(fnGetExecProcScalar(SV_MAIN, "CS_USER_AUTOCOUPON_DELETE", New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY) _
                                                                                                 , New SqlParameter("@AutoCouponKey", intKey)))
                If intReturn > 0 Then
                    ' Cleared so that later clicks cannot refer to the coupon just removed.
                    intKey = 0

                    fnAddWorking(WORK_DELETE, "[설정] 할인 쿠폰 삭제", 0, 0, 0, 0, False)

                    ShowMsg("선택한 할인 쿠폰이 삭제되었습니다.", MsgBoxStyle.Information)
                    update_autocoupon()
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
    ''' Swaps the selected coupon with the one above it, reading AutoCouponKey from the previous
    ''' item's Tag row.
    ''' </summary>
    Private Sub btnAutoCouponUp_Click(sender As Object, e As EventArgs) Handles btnAutoCouponUp.Click
        If intKey = 0 Or lvAutoCoupon.SelectedItems.Count = 0 Then
            ShowMsg("순서를 변경할 할인쿠폰을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
        Else
            Try
                Dim intSubKey As Integer = 0

                ' The first coupon has no predecessor, so the handler exits without a message.
                If Not lvAutoCoupon.SelectedItems(0).Index = 0 Then
                    intSubKey = CInt(RiverControl.RcCode.fnCtype(lvAutoCoupon.Items(lvAutoCoupon.SelectedItems(0).Index - 1).Tag).fnCodeRow.Item("AutoCouponKey"))

                    fnGetExecProcScalar(SV_MAIN, "CS_USER_AUTOCOUPON_UPDATE_SWAP", New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY) _
                                                                           , New SqlParameter("@Key1", intKey) _
                                                                           , New SqlParameter("@Key2", intSubKey))

                    update_autocoupon()
                End If
            Catch ex As Exception
                fnErrorReport(Me.Text, ex)
            Finally
                Me.Cursor = Cursors.Default
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Swaps the selected coupon with the one below it; the last coupon fails the index test and
    ''' nothing happens.
    ''' </summary>
    Private Sub btnAutoCouponDown_Click(sender As Object, e As EventArgs) Handles btnAutoCouponDown.Click
        If intKey = 0 Or lvAutoCoupon.SelectedItems.Count = 0 Then
            ShowMsg("순서를 변경할 할인쿠폰을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
        Else
            Try
                Dim intSubKey As Integer = 0

                If lvAutoCoupon.SelectedItems(0).Index < lvAutoCoupon.Items.Count - 1 Then
                    intSubKey = CInt(RiverControl.RcCode.fnCtype(lvAutoCoupon.Items(lvAutoCoupon.SelectedItems(0).Index + 1).Tag).fnCodeRow.Item("AutoCouponKey"))

                    ' The selected key is sent as @Key1 and the neighbour's as @Key2, and the
                    ' result is not inspected before update_autocoupon runs.
                    fnGetExecProcScalar(SV_MAIN, "CS_USER_AUTOCOUPON_UPDATE_SWAP", New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY) _
                                                                           , New SqlParameter("@Key1", intKey) _
                                                                           , New SqlParameter("@Key2", intSubKey))

                    update_autocoupon()
                End If
            Catch ex As Exception
                fnErrorReport(Me.Text, ex)
            Finally
                Me.Cursor = Cursors.Default
            End Try
        End If
    End Sub
#End Region

#Region "Sub : 계정"
    ''' <summary>
    ''' Points intKey at the selected account's AccountDivKey.
    ''' </summary>
    Private Sub lvAccountDiv_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvAccountDiv.SelectedIndexChanged
        intKey = CInt(lvAccountDiv.fnSelectKey("AccountDivKey"))
    End Sub

    ''' <summary>
    ''' Unlike the other three lists, adding an account has no item-count check here; the dialog is
    ''' constructed with key 0.
    ''' </summary>
    Private Sub btnAccountAdd_Click(sender As Object, e As EventArgs) Handles btnAccountAdd.Click
        Try
            Dim frmSub As New frmConfigAccountDivAdd(0)

            ' update_accountdiv runs only when the dialog returns OK.
            If frmSub.ShowDialog() = Windows.Forms.DialogResult.OK Then
                update_accountdiv()
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub btnAccountModify_Click(sender As Object, e As EventArgs) Handles btnAccountModify.Click
        sbAccountModify()
    End Sub

    Private Sub lvAccountDiv_DoubleClick(sender As Object, e As EventArgs) Handles lvAccountDiv.DoubleClick
        sbAccountModify()
    End Sub

    ''' <summary>
    ''' Edits the account in intKey; 0 means no selection and shows the prompt instead.
    ''' </summary>
    Private Sub sbAccountModify()
        If intKey = 0 Then
            ShowMsg("수정할 계정을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
        Else
            Try
                ' The constructor receives the selected key so the dialog opens on that account.
                Dim frmSub As New frmConfigAccountDivAdd(intKey)

                If frmSub.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    update_accountdiv()
                End If
            Catch ex As Exception
                fnErrorReport(Me.Text, ex)
            End Try
        End If
    End Sub

    Private Sub btnAccountRemove_Click(sender As Object, e As EventArgs) Handles btnAccountRemove.Click
        ' A missing selection is refused before the confirmation question.
        If intKey = 0 Then
            ShowMsg("삭제할 계정을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
        ElseIf Not ShowMsg("선택한 계정을 삭제하시겠습니까?" & vbNewLine & "(마지막 확인 질문입니다.)", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = Windows.Forms.DialogResult.No Then
            Try
                Me.Cursor = Cursors.WaitCursor

                ' Success means the account delete procedure returned a value above 0. Any other
                ' value shows the generic error, and intKey is kept.
                Dim intReturn As Integer = CInt(fnGetExecProcScalar(SV_MAIN, "CS_USER_ACCOUNTDIV_DELETE", New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY) _
                                                                  , New SqlParameter("@AccountDivKey", intKey)))
                If intReturn > 0 Then
                    ' Reset so that later account actions need a fresh selection.
                    intKey = 0

                    fnAddWorking(WORK_DELETE, "[설정] 계정 삭제", 0, 0, 0, 0, False)

                    ShowMsg("선택한 계정이 삭제되었습니다.", MsgBoxStyle.Information)
                    update_accountdiv()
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
    ''' Swaps the selected account with the one above it, using the same neighbour lookup and key
    ''' checks as the other up handlers.
    ''' </summary>
    Private Sub btnAccountOrderUp_Click(sender As Object, e As EventArgs) Handles btnAccountOrderUp.Click
        If intKey = 0 Or lvAccountDiv.SelectedItems.Count = 0 Then
            ShowMsg("순서를 변경할 계정을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
        Else
            Try
                Dim intSubKey As Integer = 0

                ' The first account (index 0) cannot move up, so the click is ignored.
                If Not lvAccountDiv.SelectedItems(0).Index = 0 Then
                    ' If the selected account is at index 2, the key comes from item 1's
                    ' AccountDivKey and is swapped with intKey.
                    intSubKey = CInt(RiverControl.RcCode.fnCtype(lvAccountDiv.Items(lvAccountDiv.SelectedItems(0).Index - 1).Tag).fnCodeRow.Item("AccountDivKey"))

                    fnGetExecProcScalar(SV_MAIN, "CS_USER_ACCOUNTDIV_UPDATE_SWAP", New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY) _
                                                                           , New SqlParameter("@Key1", intKey) _
                                                                           , New SqlParameter("@Key2", intSubKey))

                    update_accountdiv()
                End If
            Catch ex As Exception
                fnErrorReport(Me.Text, ex)
            Finally
                Me.Cursor = Cursors.Default
            End Try
        End If
    End Sub
#End Region
End Class
