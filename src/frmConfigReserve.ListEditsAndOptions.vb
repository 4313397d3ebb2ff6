' Runs the list editing and dependent-option switching of the reservation settings dialog. It
' covers four lists: reservation types, rooms, cancel reasons and online-bookable products.
' Selecting a row in any list stores that row's key in the one shared field intKey, which the
' modify, remove and reorder handlers then read. Add and modify open a separate dialog and reload
' the list through its update_ method only when that dialog returns OK. Removal and reordering go
' through sbRemove and sbSwap, which take the procedure name, key column and reload method as
' arguments. The last region enables or disables controls that depend on a parent choice, clearing
' dependent checkboxes when the parent is switched off.
Imports RiverControl
Imports System.Data.SqlClient

Partial Public Class frmConfigReserve
    Inherits frm00ShowDialog

#Region "예약 유형"
    Private Sub lvReserveType_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvReserveType.SelectedIndexChanged
        ' All four lists write into the same intKey, so it holds the key from whichever list's
        ' selection changed last. The buttons of every list read it.
        intKey = CInt(lvReserveType.fnSelectKey("ReserveTypeKey"))
    End Sub

    Private Sub btnReserveTypeAdd_Click(sender As Object, e As EventArgs) Handles btnReserveTypeAdd.Click
        ' The cap is tested by equality with 100 before the add dialog opens, so at 100 rows the
        ' dialog is never shown.
        If lvReserveType.Items.Count = 100 Then
            FUNC_MSGBOX.ShowMsg("최대 100개까지만 등록을 할 수 있습니다.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        Try
            Dim frm As New frmConfigReserveTypeAdd
            ' The list is reloaded only when the add dialog returns OK; cancelling leaves it as it
            ' was.
            If frm.ShowDialog = DialogResult.OK Then
                update_reservetype()
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub btnReserveTypeMofidy_Click(sender As Object, e As EventArgs) Handles btnReserveTypeMofidy.Click
        sbReserveTypeModify()
    End Sub

    Private Sub lvReserveType_DoubleClick(sender As Object, e As EventArgs) Handles lvReserveType.DoubleClick
        sbReserveTypeModify()
    End Sub

    Private Sub sbReserveTypeModify()
        ' A key of 0 is treated as "nothing selected". Otherwise the key goes to the dialog's
        ' constructor so it edits that row instead of adding one.
        If intKey = 0 Then
            FUNC_MSGBOX.ShowMsg("수정할 예약 유형을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        Try
            Dim frm As New frmConfigReserveTypeAdd(intKey)
            If frm.ShowDialog = DialogResult.OK Then
                update_reservetype()
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub btnReserveTypeRemove_Click(sender As Object, e As EventArgs) Handles btnReserveTypeRemove.Click
        ' The arguments are the name for the work log, the object and subject word forms used in
        ' the messages, the delete procedure, its key parameter name, and the reload method.
        sbRemove("예약 유형", "예약 유형을", "예약 유형이", "CS_USER_RESERVETYPE_DELETE", "@ReserveTypeKey", AddressOf update_reservetype)
    End Sub

    Private Sub btnReserveTypeUp_Click(sender As Object, e As EventArgs) Handles btnReserveTypeUp.Click
        ' A step of -1 moves the row up and 1 moves it down. sbSwap pairs the selected key with
        ' the neighbour's key for the swap procedure.
        sbSwap(lvReserveType, "ReserveTypeKey", "CS_USER_RESERVETYPE_UPDATE_SWAP", -1, "예약 유형을", AddressOf update_reservetype)
    End Sub

    Private Sub btnReserveTypeDown_Click(sender As Object, e As EventArgs) Handles btnReserveTypeDown.Click
        sbSwap(lvReserveType, "ReserveTypeKey", "CS_USER_RESERVETYPE_UPDATE_SWAP", 1, "예약 유형을", AddressOf update_reservetype)
    End Sub

#End Region

#Region "예약 호실"
    Private Sub lvReserveRoom_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvReserveRoom.SelectedIndexChanged
        ' This list uses the same shared intKey, so a row chosen here replaces any key stored from
        ' another list.
        intKey = CInt(lvReserveRoom.fnSelectKey("ReserveRoomKey"))
    End Sub

    Private Sub btnReserveRoomAdd_Click(sender As Object, e As EventArgs) Handles btnReserveRoomAdd.Click
        If lvReserveRoom.Items.Count = 100 Then
            FUNC_MSGBOX.ShowMsg("최대 100개까지만 등록을 할 수 있습니다.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        Try
            Dim frm As New frmConfigReserveRoomAdd
            If frm.ShowDialog = DialogResult.OK Then
                update_reserveroom()
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub btnReserveRoomModify_Click(sender As Object, e As EventArgs) Handles btnReserveRoomModify.Click
        sbReserveRoomModify()
    End Sub

    Private Sub lvReserveRoom_DoubleClick(sender As Object, e As EventArgs) Handles lvReserveRoom.DoubleClick
        sbReserveRoomModify()
    End Sub

    Private Sub sbReserveRoomModify()
        If intKey = 0 Then
            FUNC_MSGBOX.ShowMsg("수정할 예약 호실을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        Try
            Dim frm As New frmConfigReserveRoomAdd(intKey)
            If frm.ShowDialog = DialogResult.OK Then
                update_reserveroom()
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub btnReserveRoomRemove_Click(sender As Object, e As EventArgs) Handles btnReserveRoomRemove.Click
        ' Uses the room-specific procedure and key parameter; confirmation, logging and reload are
        ' shared through sbRemove.
        sbRemove("예약 호실", "예약 호실을", "예약 호실이", "CS_USER_RESERVEROOM_DELETE", "@ReserveRoomKey", AddressOf update_reserveroom)
    End Sub

    Private Sub btnReserveRoomUp_Click(sender As Object, e As EventArgs) Handles btnReserveRoomUp.Click
        sbSwap(lvReserveRoom, "ReserveRoomKey", "CS_USER_RESERVEROOM_UPDATE_SWAP", -1, "예약 호실을", AddressOf update_reserveroom)
    End Sub

    Private Sub btnReserveRoomDown_Click(sender As Object, e As EventArgs) Handles btnReserveRoomDown.Click
        sbSwap(lvReserveRoom, "ReserveRoomKey", "CS_USER_RESERVEROOM_UPDATE_SWAP", 1, "예약 호실을", AddressOf update_reserveroom)
    End Sub

#End Region

#Region "취소 사유"
    Private Sub lvCancelReason_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvCancelReason.SelectedIndexChanged
        intKey = CInt(lvCancelReason.fnSelectKey("CancelReasonKey"))
    End Sub

    Private Sub btnCancelReasonAdd_Click(sender As Object, e As EventArgs) Handles btnCancelReasonAdd.Click
        If lvCancelReason.Items.Count = 100 Then
            FUNC_MSGBOX.ShowMsg("최대 100개까지만 등록을 할 수 있습니다.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        Try
            Dim frm As New frmConfigReserveCancelReasonAdd
            If frm.ShowDialog = DialogResult.OK Then
                update_cancelreason()
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub btnCancelReasonModify_Click(sender As Object, e As EventArgs) Handles btnCancelReasonModify.Click
        sbCancelReasonModify()
    End Sub

    Private Sub lvCancelReason_DoubleClick(sender As Object, e As EventArgs) Handles lvCancelReason.DoubleClick
        sbCancelReasonModify()
    End Sub

    Private Sub sbCancelReasonModify()
        If intKey = 0 Then
            FUNC_MSGBOX.ShowMsg("수정할 취소 사유를 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        Try
            Dim frm As New frmConfigReserveCancelReasonAdd(intKey)
            If frm.ShowDialog = DialogResult.OK Then
                update_cancelreason()
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub btnCancelReasonRemove_Click(sender As Object, e As EventArgs) Handles btnCancelReasonRemove.Click
        ' The cancel-reason procedures carry the CS_CFG_ prefix while the other lists use
        ' CS_USER_, but they are called with the same @UserKey and key parameters.
        sbRemove("취소 사유", "취소 사유를", "취소 사유가", "CS_CFG_CANCELREASON_DELETE", "@CancelReasonKey", AddressOf update_cancelreason)
    End Sub

    Private Sub btnCancelReasonUp_Click(sender As Object, e As EventArgs) Handles btnCancelReasonUp.Click
        sbSwap(lvCancelReason, "CancelReasonKey", "CS_CFG_CANCELREASON_UPDATE_SWAP", -1, "취소 사유를", AddressOf update_cancelreason)
    End Sub

    Private Sub btnCancelReasonDown_Click(sender As Object, e As EventArgs) Handles btnCancelReasonDown.Click
        sbSwap(lvCancelReason, "CancelReasonKey", "CS_CFG_CANCELREASON_UPDATE_SWAP", 1, "취소 사유를", AddressOf update_cancelreason)
    End Sub

#End Region

#Region "예약 상품"
    ''' <summary>
    ''' Products are marked for online booking in the product settings, so this list has no add or
    ''' remove; the key is the product's own.
    ''' </summary>
    Private Sub lvProduct_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvProduct.SelectedIndexChanged
        intKey = CInt(lvProduct.fnSelectKey("ProductKey"))
    End Sub

    Private Sub btnProductModify_Click(sender As Object, e As EventArgs) Handles btnProductModify.Click
        sbProductModify()
    End Sub

    Private Sub lvProduct_DoubleClick(sender As Object, e As EventArgs) Handles lvProduct.DoubleClick
        sbProductModify()
    End Sub

    Private Sub sbProductModify()
        If intKey = 0 Then
            FUNC_MSGBOX.ShowMsg("수정할 상품을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        Try
            ' Products are edited in frmProductModifyOutReserve, keyed by ProductKey, rather than
            ' through an add/modify dialog of this form.
            Dim frm As New frmProductModifyOutReserve(intKey)
            If frm.ShowDialog = DialogResult.OK Then
                update_product()
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub btnProductUp_Click(sender As Object, e As EventArgs) Handles btnProductUp.Click
        sbSwap(lvProduct, "ProductKey", "CS_USER_PRODUCT_OUTRESERVE_UPDATE_SWAP", -1, "상품을", AddressOf update_product)
    End Sub

    Private Sub btnProductDown_Click(sender As Object, e As EventArgs) Handles btnProductDown.Click
        sbSwap(lvProduct, "ProductKey", "CS_USER_PRODUCT_OUTRESERVE_UPDATE_SWAP", 1, "상품을", AddressOf update_product)
    End Sub
#End Region

#Region "삭제와 순서 변경"
    ''' <summary>Deletes the selected row after the last confirmation and reloads the list.</summary>
    Private Sub sbRemove(strName As String, strObject As String, strSubject As String, strProcName As String, strKeyParam As String, sbReload As Action)
        ' Guards against a cleared or never-set key before the confirmation is shown.
        If intKey = 0 Then
            FUNC_MSGBOX.ShowMsg("삭제할 " & strObject & " 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        ' Only a No answer stops here; the delete runs on Yes.
        If FUNC_MSGBOX.ShowMsg("선택한 " & strObject & " 삭제하시겠습니까?" & vbCrLf & "(마지막 확인 질문입니다.)", MsgBoxStyle.Question Or MsgBoxStyle.YesNo) = DialogResult.No Then Exit Sub
        Try
            Me.Cursor = Cursors.WaitCursor
            ' A scalar above 0 counts as deleted. The row key is sent under whatever parameter
            ' name the caller passed, together with the logged-in user's key.
            If CInt(DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, strProcName,
                                               New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                               New SqlParameter(strKeyParam, intKey))) > 0 Then
                ' Cleared before the reload so a later modify, remove or swap can't act on the key
                ' of the row just deleted.
                intKey = 0
                FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_DELETE, "[설정] " & strName & " 삭제", 0, 0, 0, 0, False)
                FUNC_MSGBOX.ShowMsg("선택한 " & strSubject & " 삭제되었습니다.", MsgBoxStyle.Information)
                sbReload()
            Else
                FUNC_MSGBOX.ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>Swaps the selected row with the one above (-1) or below (1) and reloads the list.</summary>
    Private Sub sbSwap(lv As RiverLsitView, strKeyColumn As String, strProcName As String, intStep As Integer, strWhat As String, sbReload As Action)
        ' Both checks are needed: the neighbour row is found from this list's selection, while
        ' @Key1 comes from the shared intKey.
        If intKey = 0 Or lv.SelectedItems.Count = 0 Then
            FUNC_MSGBOX.ShowMsg("순서를 변경할 " & strWhat & " 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        Try
            ' For example, a selected index of 2 with a step of -1 gives 1. Index 0 moving up
            ' gives -1, and the last row moving down gives Items.Count; both fall outside the
            ' range and nothing happens, with no message.
            Dim intIndex As Integer = lv.SelectedItems(0).Index + intStep
            If intIndex >= 0 AndAlso intIndex < lv.Items.Count Then
                ' The neighbour's key is read from that row's Tag by the same column name the
                ' selection handler uses.
                Dim intKey2 As Integer = CInt(RcCode.fnCtype(lv.Items(intIndex).Tag).fnCodeRow(strKeyColumn))
                ' The procedure's return value isn't checked; the list is reloaded whatever it
                ' returns.
                DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, strProcName,
                                           New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                           New SqlParameter("@Key1", intKey),
                                           New SqlParameter("@Key2", intKey2))
                sbReload()
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub
#End Region

#Region "연동 설정 창"
    Private Sub btnHolidayList_Click(sender As Object, e As EventArgs) Handles btnHolidayList.Click
        Try
            Dim frm As New frmHolidayList()
            frm.ShowDialog()
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub btnReserveClose_Click(sender As Object, e As EventArgs) Handles btnReserveClose.Click
        Try
            Dim frm As New frmReserveCloseList()
            frm.ShowDialog()
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    ''' <summary>
    ''' The week-time window requires hours for each day that is checked here.
    ''' </summary>
    Private Sub btnReserveWeekTimeSet_Click(sender As Object, e As EventArgs) Handles btnReserveWeekTimeSet.Click
        Try
            ' The seven day flags go in Sunday-to-Saturday order, which must match the
            ' constructor's parameter order. The dialog's result isn't read here.
            Dim frm As New frmConfigReserveWeekTimeSet(chkOutReserveSunTF.Checked,
                                                       chkOutReserveMonTF.Checked,
                                                       chkOutReserveTueTF.Checked,
                                                       chkOutReserveWedTF.Checked,
                                                       chkOutReserveThuTF.Checked,
                                                       chkOutReserveFriTF.Checked,
                                                       chkOutReserveSatTF.Checked)
            frm.ShowDialog()
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub btnOpenBackFileReserve_Click(sender As Object, e As EventArgs) Handles btnOpenBackFileReserve.Click
        Try
            ' Only the chosen path is stored in the text box; the file itself isn't opened here.
            If OpenFileDialog1.ShowDialog = DialogResult.OK Then
                txtReserveKioskBackUserFile.Text = OpenFileDialog1.FileName
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub
#End Region

#Region "선택에 따른 활성화"
    ''' <summary>
    ''' Key 0 is the only background that uses a chosen file; any other clears the path.
    ''' </summary>
    Private Sub cboReserveKioskBackType_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboReserveKioskBackType.SelectedIndexChanged
        If cboReserveKioskBackType.fnGetSelectedKey = 0 Then
            btnOpenBackFileReserve.Enabled = True
        Else
            btnOpenBackFileReserve.Enabled = False
            txtReserveKioskBackUserFile.Text = ""
        End If
    End Sub

    Private Sub cboOutDupliCheckTF_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboOutDupliCheckTF.SelectedIndexChanged
        ' The duplicate-check maximum applies only when the check's key is 1.
        cboOutDupliCheckMax.Enabled = (cboOutDupliCheckTF.fnGetSelectedKey = 1)
    End Sub

    Private Sub cboTimeCalcMethod_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboTimeCalcMethod.SelectedIndexChanged
        ' A fixed running time is editable only for calculation method key 1.
        cboFixedRunTime.Enabled = (cboTimeCalcMethod.fnGetSelectedKey = 1)
    End Sub

    ''' <summary>With the notice off ("0"), no sender or message kind is used.</summary>
    Private Sub cboSmsReserveAdd_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboSmsReserveAdd.SelectedIndexChanged
        cboSmsReserveAddSender.Enabled = (cboSmsReserveAdd.fnGetSelectedKey > 0)
        cboSmsReserveAddType.Enabled = (cboSmsReserveAdd.fnGetSelectedKey > 0)
    End Sub

    Private Sub cboSmsReserveCancel_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboSmsReserveCancel.SelectedIndexChanged
        cboSmsReserveCancelSender.Enabled = (cboSmsReserveCancel.fnGetSelectedKey > 0)
        cboSmsReserveCancelType.Enabled = (cboSmsReserveCancel.fnGetSelectedKey > 0)
    End Sub

    ''' <summary>
    ''' Declared without parameters, which Visual Basic allows for a Handles clause; the same sub
    ''' can also be called directly to bring the panels in line with the checkbox.
    ''' </summary>
    Private Sub chkOutReserveTF_CheckedChanged() Handles chkOutReserveTF.CheckedChanged
        ' Both panels follow the master online-reservation switch together.
        pnlOutReserve.Enabled = chkOutReserveTF.Checked
        pnlOutDetail.Enabled = chkOutReserveTF.Checked
    End Sub

    Private Sub chkOutUseTypeTF_CheckedChanged() Handles chkOutUseTypeTF.CheckedChanged
        txtOutUseTypeName.Enabled = chkOutUseTypeTF.Checked
    End Sub

    Private Sub chkOutUseRoomTF_CheckedChanged() Handles chkOutUseRoomTF.CheckedChanged
        txtOutUseRoomName.Enabled = chkOutUseRoomTF.Checked
    End Sub

    Private Sub chkOutUseCountTF_CheckedChanged() Handles chkOutUseCountTF.CheckedChanged
        ' Counting uses both a label and a maximum, so both follow the checkbox.
        txtOutUseCountName.Enabled = chkOutUseCountTF.Checked
        cboOutUseCountMax.Enabled = chkOutUseCountTF.Checked
    End Sub

    Private Sub chkOutUseUserTF_CheckedChanged() Handles chkOutUseUserTF.CheckedChanged
        txtOutUseUserName.Enabled = chkOutUseUserTF.Checked
    End Sub

    ''' <summary>The photo and required options belong to the product choice.</summary>
    Private Sub chkOutUseProductTF_CheckedChanged() Handles chkOutUseProductTF.CheckedChanged
        txtOutUseProductName.Enabled = chkOutUseProductTF.Checked
        ' The dependent boxes are cleared before they are disabled, so no disabled box can keep a
        ' checked value.
        If chkOutUseProductTF.Checked = False Then
            chkOutUseProductPhotoTF.Checked = False
            chkOutUseProductRequireTF.Checked = False
        End If
        chkOutUseProductPhotoTF.Enabled = chkOutUseProductTF.Checked
        chkOutUseProductRequireTF.Enabled = chkOutUseProductTF.Checked
    End Sub

    Private Sub chkMobileAuthTF_CheckedChanged() Handles chkMobileAuthTF.CheckedChanged
        cboAuthSender.Enabled = chkMobileAuthTF.Checked
    End Sub

    Private Sub chkNickNameTF_CheckedChanged() Handles chkNickNameTF.CheckedChanged
        txtNickNameCustom.Enabled = chkNickNameTF.Checked
        txtNickNameDesc.Enabled = chkNickNameTF.Checked
        ' Same order as for the product options: the update flag is cleared first, then disabled,
        ' so it can't stay on while the nickname field is off.
        If chkNickNameTF.Checked = False Then chkNickNameUpdateTF.Checked = False
        chkNickNameUpdateTF.Enabled = chkNickNameTF.Checked
    End Sub

    Private Sub chkAddrTF_CheckedChanged() Handles chkAddrTF.CheckedChanged
        txtAddrCustom.Enabled = chkAddrTF.Checked
        txtAddrDesc.Enabled = chkAddrTF.Checked
        ' Same clear-then-disable order for the address update flag.
        If chkAddrTF.Checked = False Then chkAddrUpdateTF.Checked = False
        chkAddrUpdateTF.Enabled = chkAddrTF.Checked
    End Sub

    Private Sub chkRequestMentTF_CheckedChanged() Handles chkRequestMentTF.CheckedChanged
        txtRequestMentCustom.Enabled = chkRequestMentTF.Checked
        txtRequestMentDesc.Enabled = chkRequestMentTF.Checked
    End Sub

    Private Sub chkConfirmCancelTF_CheckedChanged() Handles chkConfirmCancelTF.CheckedChanged
        ' Same-day cancellation can only stay on while confirmation cancelling is on.
        If chkConfirmCancelTF.Checked = False Then chkConfirmCancelTodayTF.Checked = False
        chkConfirmCancelTodayTF.Enabled = chkConfirmCancelTF.Checked
    End Sub

    ''' <summary>The alarm sound belongs to the popup; turning the popup off clears it.</summary>
    Private Sub chkReserveNotifyTF_CheckedChanged() Handles chkReserveNotifyTF.CheckedChanged
        If chkReserveNotifyTF.Checked = True Then
            chkReserveNotifyAlarmTF.Enabled = True
        Else
            chkReserveNotifyAlarmTF.Checked = False
            chkReserveNotifyAlarmTF.Enabled = False
        End If
    End Sub

    Private Sub chkShowNameTF_CheckedChanged() Handles chkShowNameTF.CheckedChanged
        ' Masking the name can't stay on while the name itself isn't shown.
        If chkShowNameTF.Checked = False Then chkShowNameMaskTF.Checked = False
        chkShowNameMaskTF.Enabled = chkShowNameTF.Checked
    End Sub

    Private Sub chkShowPhoneTF_CheckedChanged() Handles chkShowPhoneTF.CheckedChanged
        ' Masking the phone number follows its show checkbox in the same way.
        If chkShowPhoneTF.Checked = False Then chkShowPhoneMaskTF.Checked = False
        chkShowPhoneMaskTF.Enabled = chkShowPhoneTF.Checked
    End Sub
#End Region

End Class
