' Connects the member list control's tab buttons and list views to shared actions. On the locker
' and event tabs, the refresh button, the search box's Enter key and the search button all reload
' through update_list. On the bank, locker and event tabs, the Excel, print and SMS buttons act on
' that tab's own list view. Selecting a row in any list copies its MemberKey into intMemberKey,
' and some lists also copy a payment, memo, file or delay key into intMemberDataKey; the modify,
' popup, SMS and locker actions read intMemberKey. Product lists on the term and rent tabs store
' intProductKey and reload the member list.
Partial Public Class ucMemberList
    Inherits RenriLia.uc00UserControl

    ''' <summary>
    ''' Handlers of this delegate receive a member key and the phone number as a string.
    ''' </summary>
    Public Delegate Sub MemberPhoneCallEventHandler(intMemberKey As Integer, strPhoneNumber As String)

#Region "바로ERP"

    ''' <summary>
    ''' Two-step flow: the transfer dialog runs first, and the result dialog opens only if it
    ''' returns OK. The result dialog takes that dialog's TranKey and ErpRegNo. Any exception in
    ''' either step goes to fnErrorReport, labelled with this control's Text.
    ''' </summary>
    Private Sub btnBaroErpTransfer_Click(sender As Object, e As EventArgs) Handles btnBaroErpTransfer.Click
        Try

            Dim oDialog As New frmBaroErpTransfer

            If oDialog.ShowDialog = DialogResult.OK Then

                Dim oDialogResult As New frmBaroErpTranResult

                oDialogResult.TranKey = oDialog.TranKey
                oDialogResult.ErpRegNo = oDialog.ErpRegNo
                oDialogResult.ShowDialog()

            End If

        Catch ex As Exception

            FUNC_COMMON.fnErrorReport(Me.Text, ex)

        End Try
    End Sub

#End Region

#Region "계좌정보"

    Private Sub btnBankSms_Click(sender As Object, e As EventArgs) Handles btnBankSms.Click

        ' Passes the current intMemberKey together with the bank list view, so what is sent
        ' depends on both the selected row and the list's contents.
        FUNC_MEMBER.fnMemberSmsSend(Me.ParentForm, intMemberKey, lvMemberListBank, False)

    End Sub

    Private Sub btnBankExcel_Click(sender As Object, e As EventArgs) Handles btnBankExcel.Click

        RiverControl.RcExcel.fnExcelOutput(lvMemberListBank, "회원계좌현황", My.Settings.CONFIG_EXCEL_CODEPAGE)

        ' The work-log entry is written after the Excel call returns. Its numeric arguments are
        ' all zero, so no member or record key is logged.
        FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_RUN, "회원 계좌 현황 엑셀 변환", 0, 0, 0, 0, False)

    End Sub

    Private Sub btnBankPrint_Click(sender As Object, e As EventArgs) Handles btnBankPrint.Click
        ' The printed header takes the group and bank names currently shown in the two combos,
        ' plus the row count with a "명" suffix, for example "12명" for 12 rows.
        Dim oPrintItem As New RiverControl.RcPrintV2(lvMemberListBank, "회원계좌현황", "", cboMemberGroupBank.fnGetSelectedText, cboBankName.fnGetSelectedText, lvMemberListBank.Items.Count & "명", VARS.VARS_LOGIN_COMPANY_TITLE, True)

        oPrintItem.sbPrintDocument()
    End Sub

#End Region

#Region "사물함"

    Private Sub btnLockerRefresh_Click(sender As Object, e As EventArgs) Handles btnLockerRefresh.Click
        Call update_list()
    End Sub

    Private Sub txtLockerSearch_KeyEnter(sender As Object, e As EventArgs) Handles txtLockerSearch.KeyEnter
        Call update_list()
    End Sub

    Private Sub btnLockerSearch_Click(sender As Object, e As EventArgs) Handles btnLockerSearch.Click
        Call update_list()
    End Sub

    Private Sub btnLockerMemberModify_Click(sender As Object, e As EventArgs) Handles btnLockerMemberModify.Click
        ' Uses whatever intMemberKey the last row selection stored; nothing here checks it for
        ' zero.
        FUNC_MEMBER.fnMemberModify(Me.ParentForm, intMemberKey)

    End Sub

    Private Sub btnLockerMemberPopup_Click(sender As Object, e As EventArgs) Handles btnLockerMemberPopup.Click
        FUNC_MEMBER.fnMemberPopup(Me.ParentForm, intMemberKey)

    End Sub

    Private Sub btnLockerModify_Click(sender As Object, e As EventArgs) Handles btnLockerModify.Click

        sbModifyLocker()

    End Sub

    Private Sub lvLocker_DoubleClick(sender As Object, e As EventArgs) Handles lvMemberListLocker.DoubleClick

        sbModifyLocker()

    End Sub

    ''' <summary>
    ''' Shared by the modify button and a double-click on the locker list. intMemberKey = 0 is
    ''' treated as "no member selected": the method shows a warning and opens no dialog.
    ''' </summary>
    Private Sub sbModifyLocker()

        Dim oDialog As DialogResult

        If intMemberKey = 0 Then
            FUNC_MSGBOX.ShowMsg("사물함을 등록할 회원을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Dim f As New frmMemberLockerModify(intMemberKey)

        ' ShowDialog blocks until the locker form closes. The list reloads only on OK, so a
        ' cancelled edit leaves the current rows and selection untouched.
        oDialog = f.ShowDialog

        If oDialog = Windows.Forms.DialogResult.OK Then
            Call update_list()
        End If

    End Sub


    Private Sub btnLockerSms_Click(sender As Object, e As EventArgs) Handles btnLockerSms.Click

        FUNC_MEMBER.fnMemberSmsSend(Me.ParentForm, intMemberKey, lvMemberListLocker, False)

    End Sub

    Private Sub btnLockerExcel_Click(sender As Object, e As EventArgs) Handles btnLockerExcel.Click

        RiverControl.RcExcel.fnExcelOutput(lvMemberListLocker, "사물함현황", My.Settings.CONFIG_EXCEL_CODEPAGE)

        FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_RUN, "사물함 현황 엑셀 변환", 0, 0, 0, 0, False)

    End Sub

    Private Sub btnLockerPrint_Click(sender As Object, e As EventArgs) Handles btnLockerPrint.Click

        ' Unlike the bank print, the three header fields after the title are empty; only the row
        ' count and company title are filled.
        Dim oPrintItem As New RiverControl.RcPrintV2(lvMemberListLocker, "사물함현황", "", "", "", lvMemberListLocker.Items.Count & "명", VARS.VARS_LOGIN_COMPANY_TITLE, True)

        oPrintItem.sbPrintDocument()

    End Sub

#End Region

#Region "회원기념일"

    Private Sub btnEventRefresh_Click(sender As Object, e As EventArgs) Handles btnEventRefresh.Click
        Call update_list()
    End Sub

    Private Sub txtMemberSearch8_KeyEnter(sender As Object, e As EventArgs) Handles txtSearchKeywordEvent.KeyEnter
        Call update_list()
    End Sub

    Private Sub btnMemberSearch8_Click(sender As Object, e As EventArgs) Handles btnSearchKeywordEvent.Click
        Call update_list()
    End Sub

    Private Sub btnEventMemberModify_Click(sender As Object, e As EventArgs) Handles btnEventMemberModify.Click
        FUNC_MEMBER.fnMemberModify(Me.ParentForm, intMemberKey)
    End Sub

    Private Sub btnEventMemberPopup_Click(sender As Object, e As EventArgs) Handles btnEventMemberPopup.Click
        FUNC_MEMBER.fnMemberPopup(Me.ParentForm, intMemberKey)
    End Sub

    ''' <summary>
    ''' VARS_DOUBLE_POPUP picks the double-click action: 1 opens member modify, 2 opens the member
    ''' popup, and any other value does nothing.
    ''' </summary>
    Private Sub lvEvent_DoubleClick(sender As Object, e As EventArgs) Handles lvMemberListEvent.DoubleClick
        If VARS.VARS_DOUBLE_POPUP = 1 Then
            FUNC_MEMBER.fnMemberModify(Me.ParentForm, intMemberKey)
        ElseIf VARS.VARS_DOUBLE_POPUP = 2 Then
            FUNC_MEMBER.fnMemberPopup(Me.ParentForm, intMemberKey)
        End If
    End Sub

    Private Sub btnEventSmsSend_Click(sender As Object, e As EventArgs) Handles btnEventSms.Click

        FUNC_MEMBER.fnMemberSmsSend(Me.ParentForm, intMemberKey, lvMemberListEvent, False)

    End Sub

    Private Sub btnCouponSmsSend_Click(sender As Object, e As EventArgs) Handles btnCouponSmsSend.Click

        ' Called with fixed arguments (True, 0 and three empty strings); the selected member and
        ' the event list are not passed.
        FUNC_COUPON.fnCouponPub(True, 0, "", "", "")

    End Sub

    Private Sub btnEventExcel_Click(sender As Object, e As EventArgs) Handles btnEventExcel.Click

        RiverControl.RcExcel.fnExcelOutput(lvMemberListEvent, "회원기념일", My.Settings.CONFIG_EXCEL_CODEPAGE)

        FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_RUN, "회원 기념일 엑셀 변환", 0, 0, 0, 0, False)

    End Sub

    Private Sub btnEventPrint_Click(sender As Object, e As EventArgs) Handles btnEventPrint.Click

        ' The month header is built from the combo's selected key, not its text, for example a key
        ' of 3 gives "3월".
        Dim oPrintItem As New RiverControl.RcPrintV2(lvMemberListEvent, "회원기념일", cboEventMonth.fnGetSelectedKey & "월", cboMemberGroupEvent.fnGetSelectedText, cboUserNameEvent.fnGetSelectedText, lvMemberListEvent.Items.Count & "명", VARS.VARS_LOGIN_COMPANY_TITLE, True)

        oPrintItem.sbPrintDocument()

    End Sub

#End Region

#Region "List"

    Private Sub lvMemberListAll_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvMemberListAll.SelectedIndexChanged

        ' Stores the member key and the payment key from the same row, so both describe one
        ' selection.
        intMemberKey = lvMemberListAll.fnSelectKey("MemberKey")
        intMemberDataKey = lvMemberListAll.fnSelectKey("PaymentKey")

    End Sub
#End Region

#Region "기간제"

    Private Sub cboProductGroupTerm_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboProductGroupTerm.SelectedIndexChanged

        ' Until FORM_LOAD_COMPLETE_TF is True, selection changes are ignored, so setting up the
        ' combo during loading does not trigger a product reload. An empty combo is skipped as
        ' well.
        If FORM_LOAD_COMPLETE_TF = True Then
            If cboProductGroupTerm.Items.Count <> 0 Then
                Call update_product_term()
            End If

        End If

    End Sub

    Private Sub lvMemberListProductTerm_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvMemberListProductTerm.SelectedIndexChanged

        ' Stored before the member list reloads below, so update_list can filter by the newly
        ' chosen product.
        intProductKey = lvMemberListProductTerm.fnSelectKey("ProductKey")

        ' The product type sets the column layout, where a width of 0 hides a column. Type "1"
        ' hides both remaining columns and disables service use. Type "2" shows only remaining
        ' count at width 80 and enables the button. Type "3" shows only remaining time and enables
        ' the button. Any other value shows both columns but keeps the button disabled.
        Select Case lvMemberListProductTerm.fnSelectKey("ProductType").ToString

            Case "1"

                btnServiceUse.Enabled = False
                chRemainCount.Width = 0
                chRemainTime.Width = 0

            Case "2"

                btnServiceUse.Enabled = True
                chRemainCount.Width = 80
                chRemainTime.Width = 0

            Case "3"

                btnServiceUse.Enabled = True
                chRemainCount.Width = 0
                chRemainTime.Width = 80

            Case Else

                btnServiceUse.Enabled = False
                chRemainCount.Width = 80
                chRemainTime.Width = 80

        End Select

        ' Runs after the column widths change, so the reloaded rows appear with the layout that
        ' matches the product type.
        Call update_list()

    End Sub

    Private Sub lvMemberListTerm_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvMemberListTerm.SelectedIndexChanged

        intMemberKey = lvMemberListTerm.fnSelectKey("MemberKey")
        ' Keeps the term tab's keys in the same pair as the all-members list: MemberKey and
        ' PaymentKey.
        intMemberDataKey = lvMemberListTerm.fnSelectKey("PaymentKey")

    End Sub

#End Region

#Region "대관"

    Private Sub cboProductGroupRent_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboProductGroupRent.SelectedIndexChanged

        ' Same load-complete and non-empty guard as the term group combo, here reloading rent
        ' products.
        If FORM_LOAD_COMPLETE_TF = True Then
            If cboProductGroupRent.Items.Count <> 0 Then
                Call update_product_rent()
            End If

        End If

    End Sub

    Private Sub lvMemberListProductRent_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvMemberListProductRent.SelectedIndexChanged

        ' Unlike the term product list, this sets no columns or buttons; it only stores the
        ' product key and reloads.
        intProductKey = lvMemberListProductRent.fnSelectKey("ProductKey")

        Call update_list()

    End Sub

    Private Sub lvMemberListRent_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvMemberListRent.SelectedIndexChanged

        intMemberKey = lvMemberListRent.fnSelectKey("MemberKey")
        intMemberDataKey = lvMemberListRent.fnSelectKey("PaymentKey")

    End Sub

#End Region

#Region "수정 회원"

    Private Sub lvMemberListModify_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvMemberListModify.SelectedIndexChanged

        ' Only intMemberKey changes here. intMemberDataKey keeps the value stored by whichever
        ' list last set it.
        intMemberKey = lvMemberListModify.fnSelectKey("MemberKey")

    End Sub

#End Region

#Region "주소"

    Private Sub lvMemberAddr_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvMemberListAddr.SelectedIndexChanged

        intMemberKey = lvMemberListAddr.fnSelectKey("MemberKey")

    End Sub

#End Region

#Region "라벨"

    Private Sub lvMemberListTag_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvMemberListTag.SelectedIndexChanged

        intMemberKey = lvMemberListTag.fnSelectKey("MemberKey")

    End Sub
#End Region

#Region "개인정보"

    Private Sub lvMemberListPrivacy_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvMemberListPrivacy.SelectedIndexChanged

        intMemberKey = lvMemberListPrivacy.fnSelectKey("MemberKey")

    End Sub
#End Region

#Region "회사정보"

    Private Sub lvMemberCompany_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvMemberListCompany.SelectedIndexChanged

        intMemberKey = lvMemberListCompany.fnSelectKey("MemberKey")

    End Sub

#End Region

#Region "메모"

    Private Sub lvMemberListMemo_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvMemberListMemo.SelectedIndexChanged

        intMemberKey = lvMemberListMemo.fnSelectKey("MemberKey")
        ' intMemberDataKey holds a different kind of key depending on which list last set it:
        ' PaymentKey, MemoKey, FileKey or DelayKey.
        intMemberDataKey = lvMemberListMemo.fnSelectKey("MemoKey")

    End Sub

#End Region

#Region "파일"

    Private Sub lvMemberListFile_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvMemberListFile.SelectedIndexChanged

        intMemberKey = lvMemberListFile.fnSelectKey("MemberKey")
        ' MemberKey and FileKey come from the same selected row.
        intMemberDataKey = lvMemberListFile.fnSelectKey("FileKey")

    End Sub

#End Region

#Region "자동부과 이력"
    Private Sub lvMemberDelay_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvMemberDelay.SelectedIndexChanged

        intMemberKey = lvMemberDelay.fnSelectKey("MemberKey")
        ' MemberKey and DelayKey come from the same selected row.
        intMemberDataKey = lvMemberDelay.fnSelectKey("DelayKey")

    End Sub
#End Region

#Region "계좌"

    Private Sub lvBank_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvMemberListBank.SelectedIndexChanged

        ' This is the key that the bank tab's SMS button sends with.
        intMemberKey = lvMemberListBank.fnSelectKey("MemberKey")

    End Sub

#End Region

#Region "사물함"

    Private Sub lvLocker_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvMemberListLocker.SelectedIndexChanged

        ' Feeds sbModifyLocker and the locker tab's modify, popup and SMS buttons. While no
        ' nonzero key has been stored, sbModifyLocker refuses to open.
        intMemberKey = lvMemberListLocker.fnSelectKey("MemberKey")

    End Sub
#End Region

#Region "회원"

    Private Sub lvEvent_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvMemberListEvent.SelectedIndexChanged

        ' Supplies the key used by the event tab's modify, popup, double-click and SMS actions.
        intMemberKey = lvMemberListEvent.fnSelectKey("MemberKey")

    End Sub
#End Region

End Class
