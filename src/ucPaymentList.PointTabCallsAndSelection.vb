' Backs the point-history tab, the phone-call buttons on every payment list, and the selection
' handlers shared by all lists in this control. Each list's SelectedIndexChanged handler copies
' keys from the selected row into shared fields such as intMemberKey, intPaymentKey and
' intPointKey, and the button handlers later read those fields, so a row must be selected before
' an action runs. Since many lists write intMemberKey, its value is whichever list changed
' selection last. Every call button checks for a selected row and the masking setting, then passes
' that row's phone number to sbKtCall, which strips separators and raises MemberPhoneCall. Actions
' that change data call update_list afterwards, but only when the FUNC_* call reports success.
Imports RiverControl

Partial Public Class ucPaymentList
    Inherits uc00UserControl

    '변수-------------------------------------------------------------------------------------------------------------------------------------
    '------------------------------------------------------------------------------------------------------------------------------------------

    Public Delegate Sub MemberPhoneCallEventHandler(intMemberKey As Integer, strPhoneNumber As String)

    '------------------------------------------------------------------------------------------------------------------------------------------
    ' 로비 물류 발주  
    '------------------------------------------------------------------------------------------------------------------------------------------
    Private Sub btnLogisLogisAdd_Click(sender As Object, e As EventArgs) Handles btnLogisLogisAdd.Click
        ' For an Integer field, Nothing compares as 0, so this rejects a zero payment key as well
        ' as an empty lvLogisExcel selection; intPaymentKey is written by several list handlers,
        ' and this one relies on lvLogisExcel having been selected last.
        If intPaymentKey = Nothing OrElse lvLogisExcel.SelectedItems.Count = 0 Then
            ShowMsg("발송할 판매 내역을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Dim intLogisKey As Integer = 0
        ' This local intLogisKey shadows the field of the same name set in
        ' lvLogis_SelectedIndexChanged; the key comes only from the Tag of the first selected
        ' lvLogisExcel row.
        intLogisKey = CInt(RcCode.fnCtype(lvLogisExcel.SelectedItems(0).Tag).fnCode("LogisKey"))
        ' The list is refreshed only when the add call returns True, so a failed add leaves the
        ' current view unchanged.
        If FUNC_LOGIS.fnMemberLogisAdd(intMemberKey, intLogisKey, intPaymentKey) Then
            update_list()
        End If
    End Sub

    '------------------------------------------------------------------------------------------------------------------------------------------
    ' 포인트 리스트
    '------------------------------------------------------------------------------------------------------------------------------------------

    Private Sub btnExcelError_Click(sender As Object, e As EventArgs) Handles btnExcelError.Click
        ' Opens an external web page through RcUserLib; nothing in the control changes.
        RcUserLib.fnShowWebPage("http://blog.naver.com/brimeto/220898425531")
    End Sub

    ''' <summary>
    ''' A manual refresh reloads with the current filters and date.
    ''' </summary>
    Private Sub txtPointRefresh_Click(sender As Object, e As EventArgs) Handles txtPointRefresh.Click
        update_list()
    End Sub

    ''' <summary>
    ''' Changing the point date reloads at once, so the list always matches the picker.
    ''' </summary>
    Private Sub dtpPointDate_DateValueChanged(sender As Object, e As EventArgs) Handles dtpPointDate.DateValueChanged
        update_list()
    End Sub

    Private Sub btnPointMemberPopup_Click(sender As Object, e As EventArgs) Handles btnPointMemberPopup.Click
        ' Opens the popup for the member most recently selected in any list of this control, not
        ' just the point list.
        FUNC_MEMBER.fnMemberPopup(Me.ParentForm, intMemberKey)
    End Sub

    ''' <summary>
    ''' The button and a double-click on the point list share one routine, so both follow the same
    ''' selection check.
    ''' </summary>
    Private Sub btnMemberPointModify_Click(sender As Object, e As EventArgs) Handles btnMemberPointModify.Click
        sbMemberPointModify()
    End Sub

    Private Sub lvPaymentMemberPoint_DoubleClick(sender As Object, e As EventArgs) Handles lvPaymentMemberPoint.DoubleClick
        sbMemberPointModify()
    End Sub

    ''' <summary>
    ''' 회원 포인트 수정
    ''' </summary>
    Private Sub sbMemberPointModify()
        ' A point key of 0 (Integer Nothing) means no point row has been selected yet.
        If intPointKey = Nothing Then
            ShowMsg("수정할 포인트 내역을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        ' The add function is passed the existing point key, which is what makes this an edit; the
        ' list reloads only on a True result.
        If FUNC_POINT.fnMemberPointAdd(Me.ParentForm, intMemberKey, intPointKey) Then
            update_list()
        End If
    End Sub

    Private Sub btnMemberPointRemove_Click(sender As Object, e As EventArgs) Handles btnMemberPointRemove.Click
        If intPointKey = Nothing Then
            ShowMsg("삭제할 내역을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        ' Only an explicit No cancels; the Yes/No box has no other result.
        If ShowMsg("선택한 내역을 삭제하시겠습니까?" + vbNewLine + "(마지막 확인 질문입니다.)", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = DialogResult.No Then Exit Sub

        If FUNC_POINT.fnMemberPointRemove(intMemberKey, intPointKey) Then
            ' The key is cleared before reloading so a later edit or delete cannot target the
            ' removed row until a new one is selected.
            intPointKey = Nothing
            update_list()
        End If
    End Sub

    Private Sub txtPointSms_Click(sender As Object, e As EventArgs) Handles btnPointSms.Click
        ' The point list view itself is handed to the SMS routine along with the current member
        ' key.
        FUNC_MEMBER.fnMemberSmsSend(Me.ParentForm, intMemberKey, lvPaymentMemberPoint, False)
    End Sub

    Private Sub txtPointExcel_Click(sender As Object, e As EventArgs) Handles btnPointExcel.Click
        ' The export writes the visible point list using the code page from settings, then records
        ' the export in the work log.
        RcExcel.fnExcelOutput(lvPaymentMemberPoint, "포인트현황", My.Settings.CONFIG_EXCEL_CODEPAGE)
        FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_RUN, "회원 포인트 현황 엑셀 변환", 0, 0, 0, 0, False)
    End Sub

    Private Sub btnPrintPoint_Click(sender As Object, e As EventArgs) Handles btnPrintPoint.Click
        Dim strFilter As String = ""
        ' Builds a filter caption from the non-empty combo texts. With group "A" and type "B", the
        ' string becomes "A / B / ", Trim gives "A / B /", and TrimEnd drops the slash, leaving "A
        ' / B ". With both combos empty it stays "".
        If cboMemberGroupPoint.fnGetSelectedText.Length > 0 Then strFilter = strFilter + cboMemberGroupPoint.fnGetSelectedText + " / "
        If cboPointDiv.fnGetSelectedText.Length > 0 Then strFilter = strFilter + cboPointDiv.fnGetSelectedText + " / "
        strFilter = strFilter.Trim.TrimEnd("/"c)

        ' Prints the main point list with its row count as "N건" and True as the last argument,
        ' whereas the status print below passes an empty count and False.
        Dim objPrint As New RcPrintV2(lvPaymentMemberPoint, "포인트현황", dtpPointDate.fnGetPrintDate, strFilter, "", CStr(lvPaymentMemberPoint.Items.Count) + "건", VARS_LOGIN_COMPANY_TITLE, True)
        objPrint.sbPrintDocument()
    End Sub

    Private Sub btnPrintPointRight_Click(sender As Object, e As EventArgs) Handles btnPrintPointRight.Click
        Dim strFilter As String = ""
        If cboMemberGroupPoint.fnGetSelectedText.Length > 0 Then strFilter = strFilter + cboMemberGroupPoint.fnGetSelectedText + " / "
        If cboPointDiv.fnGetSelectedText.Length > 0 Then strFilter = strFilter + cboPointDiv.fnGetSelectedText + " / "
        strFilter = strFilter.Trim.TrimEnd("/"c)

        ' Same filter caption as the left print, but applied to lvPaymentMemberPointStatus.
        Dim objPrint As New RcPrintV2(lvPaymentMemberPointStatus, "포인트현황", dtpPointDate.fnGetPrintDate, strFilter, "", "", VARS_LOGIN_COMPANY_TITLE, False)
        objPrint.sbPrintDocument()
    End Sub

    Private Sub btnPaymentCall_Click(sender As Object, e As EventArgs) Handles btnPaymentCall.Click
        ' The phone number is read from the selected row's Tag, so there must be a selection.
        If lvPaymentPaymentList.SelectedItems.Count = 0 Then
            ShowMsg("납부 내역을 먼저 선택하여주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        ' Any value above 0 for the masking option blocks every call button in this file, since
        ' the shown number is masked.
        If VARS_MENUUSE.VARS_MOBILE_MASK_INFO_TF > 0 Then
            ShowMsg("마스킹된 번호로 전화를 걸 수 없습니다.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        '--------------------------------------------------------------------------------------------------------------------------------------------
        ' 전화 걸기 (KT)
        '--------------------------------------------------------------------------------------------------------------------------------------------
        sbKtCall(RcCode.fnCtype(lvPaymentPaymentList.SelectedItems(0).Tag).fnCode("Mobile1"))
    End Sub

    Private Sub sbKtCall(strPhoneNumber As String)
        ' An empty number is rejected here, before any cleanup or event, so listeners never
        ' receive "".
        If strPhoneNumber.Length = 0 Then
            ShowMsg("전화번호가 없습니다.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Try
            ' Separators are removed one by one; for example "02.123-45 67" becomes "021234567"
            ' before it is raised.
            strPhoneNumber = strPhoneNumber.Replace(".", "")
            strPhoneNumber = strPhoneNumber.Replace("_", "")
            strPhoneNumber = strPhoneNumber.Replace("-", "")
            strPhoneNumber = strPhoneNumber.Replace(" ", "")

            ' The member key sent is the shared intMemberKey, which the selecting list's handler
            ' set from the same row the number came from, provided no other list changed selection
            ' in between.
            RaiseEvent MemberPhoneCall(intMemberKey, strPhoneNumber)
        Catch ex As Exception
            ' Exceptions from this block, including those thrown by event subscribers, are
            ' reported under the control's Text instead of escaping the click handler.
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub


    ''' <summary>
    ''' Same flow as the payment-list call, with the number taken from the Mobile1 code of the
    ''' selected install-sale row.
    ''' </summary>
    Private Sub btnInstallCall_Click(sender As Object, e As EventArgs) Handles btnInstallCall.Click
        If lvPaymentInstallSale.SelectedItems.Count = 0 Then
            ShowMsg("판매 내역을 먼저 선택하여주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        If VARS_MENUUSE.VARS_MOBILE_MASK_INFO_TF > 0 Then
            ShowMsg("마스킹된 번호로 전화를 걸 수 없습니다.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        '--------------------------------------------------------------------------------------------------------------------------------------------
        ' 전화 걸기 (KT)
        '--------------------------------------------------------------------------------------------------------------------------------------------
        sbKtCall(RcCode.fnCtype(lvPaymentInstallSale.SelectedItems(0).Tag).fnCode("Mobile1"))
    End Sub

    ''' <summary>
    ''' InnoPay rows store the number under buyerPhoneNo, not Mobile1 as in the other lists.
    ''' </summary>
    Private Sub btnInnoPayCall_Click(sender As Object, e As EventArgs) Handles btnInnoPayCall.Click
        If lvInnoPay.SelectedItems.Count = 0 Then
            ShowMsg("회원을 먼저 선택하여주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        If VARS_MENUUSE.VARS_MOBILE_MASK_INFO_TF > 0 Then
            ShowMsg("마스킹된 번호로 전화를 걸 수 없습니다.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        '--------------------------------------------------------------------------------------------------------------------------------------------
        ' 전화 걸기 (KT)
        '--------------------------------------------------------------------------------------------------------------------------------------------
        sbKtCall(RcCode.fnCtype(lvInnoPay.SelectedItems(0).Tag).fnCode("buyerPhoneNo"))
    End Sub

    ''' <summary>
    ''' Same selection and masking checks; the number is read from the KsCat row's Mobile1 code.
    ''' </summary>
    Private Sub btnKsCatCall_Click(sender As Object, e As EventArgs) Handles btnKsCatCall.Click
        If lvKsCat.SelectedItems.Count = 0 Then
            ShowMsg("회원을 먼저 선택하여주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        If VARS_MENUUSE.VARS_MOBILE_MASK_INFO_TF > 0 Then
            ShowMsg("마스킹된 번호로 전화를 걸 수 없습니다.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        '--------------------------------------------------------------------------------------------------------------------------------------------
        ' 전화 걸기 (KT)
        '--------------------------------------------------------------------------------------------------------------------------------------------
        sbKtCall(RcCode.fnCtype(lvKsCat.SelectedItems(0).Tag).fnCode("Mobile1"))
    End Sub

    ''' <summary>
    ''' Calls the member selected in the member-total list, using its Mobile1 code.
    ''' </summary>
    Private Sub btnTotalCall_Click(sender As Object, e As EventArgs) Handles btnTotalCall.Click
        If lvPaymentMemberTotal.SelectedItems.Count = 0 Then
            ShowMsg("회원을 먼저 선택하여주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        If VARS_MENUUSE.VARS_MOBILE_MASK_INFO_TF > 0 Then
            ShowMsg("마스킹된 번호로 전화를 걸 수 없습니다.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        '--------------------------------------------------------------------------------------------------------------------------------------------
        ' 전화 걸기 (KT)
        '--------------------------------------------------------------------------------------------------------------------------------------------
        sbKtCall(RcCode.fnCtype(lvPaymentMemberTotal.SelectedItems(0).Tag).fnCode("Mobile1"))
    End Sub

    ''' <summary>
    ''' Calls the member selected in the unpaid list, using its Mobile1 code.
    ''' </summary>
    Private Sub btnUnPayCall_Click(sender As Object, e As EventArgs) Handles btnUnPayCall.Click
        If lvPaymentUnPay.SelectedItems.Count = 0 Then
            ShowMsg("회원을 먼저 선택하여주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        If VARS_MENUUSE.VARS_MOBILE_MASK_INFO_TF > 0 Then
            ShowMsg("마스킹된 번호로 전화를 걸 수 없습니다.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        '--------------------------------------------------------------------------------------------------------------------------------------------
        ' 전화 걸기 (KT)
        '--------------------------------------------------------------------------------------------------------------------------------------------
        sbKtCall(RcCode.fnCtype(lvPaymentUnPay.SelectedItems(0).Tag).fnCode("Mobile1"))
    End Sub

    ''' <summary>
    ''' Calls the member selected in the cash/credit list, using its Mobile1 code.
    ''' </summary>
    Private Sub btnCashCreditCall_Click(sender As Object, e As EventArgs) Handles btnCashCreditCall.Click
        If lvPaymentCashCredit.SelectedItems.Count = 0 Then
            ShowMsg("회원을 먼저 선택하여주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        If VARS_MENUUSE.VARS_MOBILE_MASK_INFO_TF > 0 Then
            ShowMsg("마스킹된 번호로 전화를 걸 수 없습니다.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        '--------------------------------------------------------------------------------------------------------------------------------------------
        ' 전화 걸기 (KT)
        '--------------------------------------------------------------------------------------------------------------------------------------------
        sbKtCall(RcCode.fnCtype(lvPaymentCashCredit.SelectedItems(0).Tag).fnCode("Mobile1"))
    End Sub

    ''' <summary>
    ''' Calls the member selected in the logistics list, using its Mobile1 code.
    ''' </summary>
    Private Sub btnLogisCall_Click(sender As Object, e As EventArgs) Handles btnLogisCall.Click
        If lvPaymentLogis.SelectedItems.Count = 0 Then
            ShowMsg("회원을 먼저 선택하여주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        If VARS_MENUUSE.VARS_MOBILE_MASK_INFO_TF > 0 Then
            ShowMsg("마스킹된 번호로 전화를 걸 수 없습니다.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        '--------------------------------------------------------------------------------------------------------------------------------------------
        ' 전화 걸기 (KT)
        '--------------------------------------------------------------------------------------------------------------------------------------------
        sbKtCall(RcCode.fnCtype(lvPaymentLogis.SelectedItems(0).Tag).fnCode("Mobile1"))
    End Sub

    ''' <summary>
    ''' Calls the member selected in the point list, using its Mobile1 code.
    ''' </summary>
    Private Sub btnPointCall_Click(sender As Object, e As EventArgs) Handles btnPointCall.Click
        If lvPaymentMemberPoint.SelectedItems.Count = 0 Then
            ShowMsg("회원을 먼저 선택하여주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        If VARS_MENUUSE.VARS_MOBILE_MASK_INFO_TF > 0 Then
            ShowMsg("마스킹된 번호로 전화를 걸 수 없습니다.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        '--------------------------------------------------------------------------------------------------------------------------------------------
        ' 전화 걸기 (KT)
        '--------------------------------------------------------------------------------------------------------------------------------------------
        sbKtCall(RcCode.fnCtype(lvPaymentMemberPoint.SelectedItems(0).Tag).fnCode("Mobile1"))
    End Sub
    '------------------------------------------------------------------------------------------------------------------------------------------
    ' Click 모음
    '------------------------------------------------------------------------------------------------------------------------------------------
#Region "Listview Click 모음"


    ''' <summary>
    ''' Each handler below overwrites the shared key fields from its own list's selected row, so the
    ''' buttons act on the last list the user clicked.
    ''' </summary>
    Private Sub lvAccount_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvPaymentAccount.SelectedIndexChanged
        intMemberKey = lvPaymentAccount.fnSelectKey("MemberKey")
        intAccountKey = lvPaymentAccount.fnSelectKey("AccountKey")
    End Sub

    Private Sub lvPaymentPaymentList_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvPaymentPaymentList.SelectedIndexChanged
        intMemberKey = lvPaymentPaymentList.fnSelectKey("MemberKey")
        intPaymentKey = lvPaymentPaymentList.fnSelectKey("PaymentKey")
        intTransactionKey = lvPaymentPaymentList.fnSelectKey("TransactionKey")
        ' The payment list also sets intKsCatKey, the same field the KsCat list writes.
        intKsCatKey = lvPaymentPaymentList.fnSelectKey("KsCatKey")
    End Sub

    Private Sub lvPaymentBanking_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvPaymentBanking.SelectedIndexChanged
        ' The banking list sets only its own key and leaves intMemberKey as it was.
        intBankingKey = lvPaymentBanking.fnSelectKey("BankingKey")
    End Sub

    Private Sub lvPaymentInstallSale_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvPaymentInstallSale.SelectedIndexChanged
        intMemberKey = lvPaymentInstallSale.fnSelectKey("MemberKey")
        intTransactionKey = lvPaymentInstallSale.fnSelectKey("TransactionKey")
    End Sub

    Private Sub lvInnoPay_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvInnoPay.SelectedIndexChanged
        intMemberKey = lvInnoPay.fnSelectKey("MemberKey")
        ' The row's Trankey code is stored as the InnoPay key.
        intInnoPayKey = lvInnoPay.fnSelectKey("Trankey")
    End Sub

    Private Sub lvKsCat_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvKsCat.SelectedIndexChanged
        intMemberKey = lvKsCat.fnSelectKey("MemberKey")
        intKsCatKey = lvKsCat.fnSelectKey("KsCatKey")
    End Sub

    Private Sub lvMemberTotal_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvPaymentMemberTotal.SelectedIndexChanged
        intMemberKey = lvPaymentMemberTotal.fnSelectKey("MemberKey")
    End Sub

    Private Sub lvCashCredit_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvPaymentCashCredit.SelectedIndexChanged
        intMemberKey = lvPaymentCashCredit.fnSelectKey("MemberKey")
        intPaymentKey = lvPaymentCashCredit.fnSelectKey("PaymentKey")
    End Sub

    Private Sub lvUnPay_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvPaymentUnPay.SelectedIndexChanged
        intMemberKey = lvPaymentUnPay.fnSelectKey("MemberKey")
        intPaymentKey = lvPaymentUnPay.fnSelectKey("PaymentKey")
    End Sub

    Private Sub lvLogis_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvPaymentLogis.SelectedIndexChanged
        intMemberKey = lvPaymentLogis.fnSelectKey("MemberKey")
        ' This sets the logistics-key field; btnLogisLogisAdd_Click reads its own local variable
        ' instead.
        intLogisKey = lvPaymentLogis.fnSelectKey("LogisKey")
    End Sub

    Private Sub lvLogisExcel_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvLogisExcel.SelectedIndexChanged
        intMemberKey = lvLogisExcel.fnSelectKey("MemberKey")
        ' Selecting here sets intPaymentKey, which btnLogisLogisAdd_Click checks before adding.
        intPaymentKey = lvLogisExcel.fnSelectKey("PaymentKey")
    End Sub

    Private Sub lvMemberPoint_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvPaymentMemberPoint.SelectedIndexChanged
        intMemberKey = lvPaymentMemberPoint.fnSelectKey("MemberKey")
        ' This sets intPointKey, the key that sbMemberPointModify and btnMemberPointRemove_Click
        ' require.
        intPointKey = lvPaymentMemberPoint.fnSelectKey("PointKey")
    End Sub

    Private Sub cboPayMethod_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboPayMethod.SelectedIndexChanged
        ' Returns early while the method combo is still empty, for example while it is being
        ' filled.
        If cboPayMethod.Items.Count = 0 Then Exit Sub
        Try
            ' The combo's value text decides the second combo. "무통장" loads banks, "카드" loads
            ' cards, and any other method disables it. Items are cleared first so that refilling
            ' does not duplicate entries.
            If RcCode.fnGetComboValue(cboPayMethod) = "무통장" Then
                cboPayBank.Items.Clear()
                FUNC_COMBO.fnSetAutoComboBank(cboPayBank, "은행 선택")
                cboPayBank.Enabled = True
            ElseIf RcCode.fnGetComboValue(cboPayMethod) = "카드" Then
                cboPayBank.Items.Clear()
                FUNC_COMBO.fnSetAutoComboCredit(cboPayBank, "카드 선택")
                cboPayBank.Enabled = True
            Else
                cboPayBank.Enabled = False
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub chkViewPaymentTF_CheckedChanged() Handles chkViewPaymentTF.CheckedChanged
        ' Skips work until the form has finished loading, so setting the initial checkbox state
        ' from settings does not save or reload.
        If Not FORM_LOAD_COMPLETE_TF Then Exit Sub

        ' The setting is saved right away so the choice persists, then the list reloads to apply
        ' it.
        My.Settings.OPTION_PAYMENTLIST_VIEWPAYTF = chkViewPaymentTF.Checked
        My.Settings.Save()
        update_list()
    End Sub

    Private Sub chkViewStockTF_CheckedChanged() Handles chkViewStockTF.CheckedChanged
        ' Same load guard as the payment checkbox, for the stock-view option.
        If Not FORM_LOAD_COMPLETE_TF Then Exit Sub

        My.Settings.OPTION_PAYMENTLIST_VIEWSTOCKTF = chkViewStockTF.Checked
        My.Settings.Save()
        update_list()
    End Sub

#End Region
End Class
