' Handles the sales and payment lists of the member detail control and the payment pop-up menu
' they share. Selecting a row stores its keys in the shared fields intMemberDataKey and
' intKsCatKey, and the menu actions read these fields later, so a row must be selected before an
' action runs. Each "more" button opens the same cmsPayment menu and sets which items are visible
' for its tab. The menu handlers pick the list from TabControl1's selected tab name and pass it to
' an sb helper. Each helper checks the member and the selection before calling the shared payment
' functions. After a change succeeds, intDisplayDataKey is reset to 0 and update_info_detail
' reloads the view.
Imports RiverControl

Partial Public Class ucMemberInfoDetail
    Inherits System.Windows.Forms.UserControl

#Region "판매"

    Private Sub lvPayNew_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvPayNew.SelectedIndexChanged
        ' The keys stored here are the ones that sbDelayAdd, sbPaymentReturn and sbLogisAdd pass
        ' on later, not values read again from the row.
        intMemberDataKey = lvPayNew.fnSelectKey("PaymentKey")
        intKsCatKey = lvPayNew.fnSelectKey("KsCatKey")
    End Sub

    Private Sub lvPayNew_DoubleClick(sender As Object, e As EventArgs) Handles lvPayNew.DoubleClick
        sbMemberPaymentModify()
    End Sub

    Private Sub btnPayNewPrint_Click(sender As Object, e As EventArgs) Handles btnPayNewPrint.Click
        Dim ArgumentString As String = ""

        ArgumentString = ArgumentString.Trim.TrimEnd("/")

        ' Prints whatever rows lvPayNew holds, titled "매출", with the row count plus "건" as the
        ' summary text (for example 12 rows gives "12건").
        Dim rcPrintV2 As New RcPrintV2(lvPayNew, "매출", txtMemberName.Text, ArgumentString, "", lvPayNew.Items.Count & "건", VARS_LOGIN_COMPANY_TITLE, True)
        rcPrintV2.sbPrintDocument()
    End Sub

    Private Sub btnPayNewMore_Click(sender As Object, e As EventArgs) Handles btnPayNewMore.Click
        ' The menu opens 24 pixels below the button's top-left corner, and its items are set while
        ' it is open. From the transaction tab, the delay, return, logistics and pay-line items
        ' are hidden, and card cancel follows VAR_KSNET_VALID_TF.
        cmsPayment.Show(btnPayNewMore, New Point(0, 24))

        mnuDelayAdd.Visible = False
        mnuPaymentReturn.Visible = False
        mnuLogisAdd.Visible = False
        mnuPayLine.Visible = False
        mnuKsCatCancel.Visible = VAR_KSNET_VALID_TF
    End Sub

    Private Sub btnPayNewExcel_Click(sender As Object, e As EventArgs) Handles btnPayNewExcel.Click
        RiverControl.RcExcel.fnExcelOutput(lvPayNew, txtMemberName.Text & "_매출", My.Settings.CONFIG_EXCEL_CODEPAGE)
    End Sub

#End Region

#Region "회원 결재"
    Private Sub lvMemberPayment_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvMemberInfoPayment.SelectedIndexChanged
        intMemberDataKey = lvMemberInfoPayment.fnSelectKey("PaymentKey")
        intKsCatKey = lvMemberInfoPayment.fnSelectKey("KsCatKey")
    End Sub

    Private Sub btnMemberPaymentAdd_Click(sender As Object, e As EventArgs) Handles btnMemberPaymentAdd.Click
        ' The detail is cleared and reloaded only when the add returns True. The new-product tab
        ' makes the same call with 0 instead of -1 as the last argument.
        If fnMemberPaymentAdd(ParentForm, intMemberKey, 0, 0, -1) = True Then
            intDisplayDataKey = 0
            update_info_detail()
        End If
    End Sub

    Private Sub btnCouponUseList_Click(sender As Object, e As EventArgs) Handles btnCouponUseList.Click
        sbCouponUseList(lvMemberInfoPayment)
    End Sub

    Private Sub btnPaymentMore_Click(sender As Object, e As EventArgs) Handles btnPaymentMore.Click
        cmsPayment.Show(btnPaymentMore, New Point(0, 24))

        ' From the payment tab, delay and pay-line are always shown. Return is shown only when
        ' VARS_PAYMENT_RENT_COUNT is above 0, and logistics only when both logistics flags are
        ' True.
        mnuDelayAdd.Visible = True
        If VARS_PAYMENT_RENT_COUNT > 0 Then
            mnuPaymentReturn.Visible = True
        End If
        If VARS_USE_LOGIS_TF And VARS_MENU_LOGIS_TF Then
            mnuLogisAdd.Visible = True
        End If
        mnuPayLine.Visible = True
        mnuKsCatCancel.Visible = VAR_KSNET_VALID_TF
    End Sub
#End Region

#Region "신규 판매"

    Private Sub lvPayNewProduct_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvPayNewProduct.SelectedIndexChanged
        ' With no row selected the key becomes 0, which sbLogisAdd and sbReceiptPrint treat as
        ' "nothing selected".
        If lvPayNewProduct.SelectedItems.Count = 0 Then
            intMemberDataKey = 0
        Else
            Try
                ' If the Tag cannot be read as an RcCode with a PaymentKey, the error is reported
                ' and intMemberDataKey keeps its previous value.
                intMemberDataKey = RcCode.fnCtype(lvPayNewProduct.SelectedItems(0).Tag).fnCodeRow("PaymentKey")
            Catch ex As Exception
                fnErrorReport(Text, ex)
            End Try
        End If
    End Sub

    Private Sub btnPayNewProductAdd_Click(sender As Object, e As EventArgs) Handles btnPayNewProductAdd.Click
        If fnMemberPaymentAdd(ParentForm, intMemberKey, 0, 0, 0) = True Then
            intDisplayDataKey = 0
            update_info_detail()
        End If
    End Sub

    Private Sub lvPayNewProduct_DoubleClick(sender As Object, e As EventArgs) Handles lvPayNewProduct.DoubleClick
        sbMemberPaymentModify()
    End Sub

    Private Sub btnPayNewProductLogisAdd_Click(sender As Object, e As EventArgs) Handles btnPayNewProductLogisAdd.Click
        sbLogisAdd(lvPayNewProduct)
    End Sub

    Private Sub btnPayNewProductMore_Click(sender As Object, e As EventArgs) Handles btnPayNewProductMore.Click
        ' From the new-product tab, delay and return are always hidden. Logistics and pay-line are
        ' shown together only when both logistics flags are True, and card cancel is always
        ' hidden.
        cmsPayment.Show(btnPayNewProductMore, New Point(0, 24))

        mnuDelayAdd.Visible = False
        mnuPaymentReturn.Visible = False
        If VARS_USE_LOGIS_TF And VARS_MENU_LOGIS_TF Then
            mnuLogisAdd.Visible = True
            mnuPayLine.Visible = True
        Else
            mnuLogisAdd.Visible = False
            mnuPayLine.Visible = False
        End If
        mnuKsCatCancel.Visible = False
    End Sub

    Private Sub btnPayNewProductLogisAddExcel_Click(sender As Object, e As EventArgs) Handles btnPayNewProductExcel.Click
        RiverControl.RcExcel.fnExcelOutput(lvPayNewProduct, txtMemberName.Text & "_판매", My.Settings.CONFIG_EXCEL_CODEPAGE)
    End Sub

    Private Sub btnPayNewProductPrint_Click(sender As Object, e As EventArgs) Handles btnPayNewProductPrint.Click
        Dim ArgumentString As String = ""

        ArgumentString = ArgumentString.Trim.TrimEnd("/")

        Dim rcPrintV2 As New RcPrintV2(lvPayNewProduct, "판매", txtMemberName.Text, ArgumentString, "", lvPayNewProduct.Items.Count & "건", VARS_LOGIN_COMPANY_TITLE, True)
        rcPrintV2.sbPrintDocument()
    End Sub
#End Region

    Private Sub mnuDelayAdd_Click(sender As Object, e As EventArgs) Handles mnuDelayAdd.Click
        ' Dispatches on the selected tab's name to one of five lists. Any other tab does nothing.
        Select Case TabControl1.SelectedTab.Name
            Case tabMemberPayNewService.Name
                sbDelayAdd(lvPayNewService)
            Case tabMemberPayNew.Name
                sbDelayAdd(lvPayNewProduct)
            Case tabMemberPayRent.Name
                sbDelayAdd(lvPayNewRent)
            Case tabMemberPayTransaction.Name
                sbDelayAdd(lvPayNew)
            Case tabMemberPayment.Name
                sbDelayAdd(lvMemberInfoPayment)
        End Select
    End Sub

    ''' <summary>
    ''' Runs three checks in order: a member is loaded, a row is selected, and the row's product
    ''' type is allowed. Only then does it call the delay function.
    ''' </summary>
    Private Sub sbDelayAdd(ByVal lvTargetList As ListView)
        If intMemberKey = 0 Then
            ShowMsg("회원을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly)
        ElseIf lvTargetList.SelectedItems.Count = 0 Then
            ShowMsg("연기할 판매 내역을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly)
        Else
            ' If the row has no ProductType code, the type check is skipped and the delay goes
            ' ahead.
            If RcCode.fnCtype(lvTargetList.SelectedItems(0).Tag).fnCodeExists("ProductType") = True Then
                Select Case RcCode.fnCtype(lvTargetList.SelectedItems(0).Tag).fnCode("ProductType")
                    ' Types 1 to 4 pass. A row with ProductType 5, for example, gets the message
                    ' and the method exits without calling the delay function.
                    Case 1, 2, 3, 4
                    Case Else
                        ShowMsg("선택한 상품은 회원권 상품이 아닙니다. 다른 상품을 선택하여 주세요.", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly)
                        Exit Sub
                End Select
            End If

            ' Passes intMemberDataKey set by the last selection event rather than a key read from
            ' the selected row.
            If fnMemberPaymentDelayAdd(ParentForm, intMemberKey, intMemberDataKey) = True Then
                intDisplayDataKey = 0
                update_info_detail()
            End If
        End If
    End Sub

    Private Sub mnuPaymentReturn_Click(sender As Object, e As EventArgs) Handles mnuPaymentReturn.Click
        Select Case TabControl1.SelectedTab.Name
            Case tabMemberPayNewService.Name
                sbPaymentReturn(lvPayNewService)
            Case tabMemberPayNew.Name
                sbPaymentReturn(lvPayNewProduct)
            Case tabMemberPayRent.Name
                sbPaymentReturn(lvPayNewRent)
            Case tabMemberPayTransaction.Name
                sbPaymentReturn(lvPayNew)
            Case tabMemberPayment.Name
                sbPaymentReturn(lvMemberInfoPayment)
        End Select
    End Sub

    Private Sub sbPaymentReturn(ByVal lvTargetList As ListView)
        If intMemberKey = 0 Then
            ShowMsg("회원을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly)
        ElseIf lvTargetList.SelectedItems.Count = 0 Then
            ShowMsg("상품을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly)
        Else
            Dim rcTarget As RcCode
            rcTarget = RcCode.fnCtype(lvTargetList.SelectedItems(0).Tag)

            ' Only rows that carry a PaymentKey are checked, and they must have ProductType 4.
            ' Rows without a PaymentKey go straight to the dialog.
            If rcTarget.fnCodeExists("PaymentKey") = True AndAlso rcTarget.fnCode("ProductType") <> 4 Then
                ShowMsg("선택한 상품은 대여형 상품이 아닙니다. 다른 상품을 선택하여 주세요.", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly)
            Else
                Try
                    ' The return dialog gets the member and intMemberDataKey. After it closes, the
                    ' view is reloaded whatever the dialog did.
                    Dim frmNew As New frmMemberPaymentReturn(intMemberKey, intMemberDataKey)
                    frmNew.ShowDialog()

                    intDisplayDataKey = 0
                    update_info_detail()
                Catch ex As Exception
                    fnErrorReport(Text, ex)
                End Try
            End If
        End If
    End Sub

    Private Sub mnuLogisAdd_Click(sender As Object, e As EventArgs) Handles mnuLogisAdd.Click
        Select Case TabControl1.SelectedTab.Name
            Case tabMemberPayNewService.Name
                sbLogisAdd(lvPayNewService)
            Case tabMemberPayNew.Name
                sbLogisAdd(lvPayNewProduct)
            Case tabMemberPayRent.Name
                sbLogisAdd(lvPayNewRent)
            Case tabMemberPayTransaction.Name
                sbLogisAdd(lvPayNew)
            Case tabMemberPayment.Name
                sbLogisAdd(lvMemberInfoPayment)
        End Select
    End Sub

    Private Sub sbLogisAdd(ByVal lvTarget As ListView)
        If intMemberKey = 0 Then
            ShowMsg("회원을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly)
        ElseIf intMemberDataKey = 0 OrElse lvTarget.SelectedItems.Count = 0 Then
            ShowMsg("발송할 판매 내역을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly)
        Else
            Dim LogisKey As Integer = 0

            ' LogisKey is read from the row only for a positive key. A negative key leaves
            ' LogisKey at 0.
            If intMemberDataKey > 0 Then
                LogisKey = RcCode.fnCtype(lvTarget.SelectedItems(0).Tag).fnCode("LogisKey")
            End If

            ' Reloads only when the logistics function returns True.
            If fnMemberLogisAdd(intMemberKey, LogisKey, intMemberDataKey) = True Then
                intDisplayDataKey = 0
                update_info_detail()
            End If
        End If
    End Sub

    Private Sub mnuReceiptPrint_Click(sender As Object, e As EventArgs) Handles mnuReceiptPrint.Click
        Select Case TabControl1.SelectedTab.Name
            Case tabMemberPayNewService.Name
                sbReceiptPrint(lvPayNewService)
            Case tabMemberPayNew.Name
                sbReceiptPrint(lvPayNewProduct)
            Case tabMemberPayRent.Name
                sbReceiptPrint(lvPayNewRent)
            Case tabMemberPayTransaction.Name
                sbReceiptPrint(lvPayNew)
            Case tabMemberPayment.Name
                sbReceiptPrint(lvMemberInfoPayment)
        End Select
    End Sub

    Private Sub sbReceiptPrint(ByVal lvTarget As ListView)
        If intMemberKey = 0 Then
            ShowMsg("회원을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly)
        ElseIf intMemberDataKey = 0 Or lvTarget.SelectedItems.Count = 0 Then
            ShowMsg("출력할 판매 내역을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly)
        Else
            Try
                Dim rcTarget As RcCode
                Dim intTransactionKey As Integer
                ' This local intKsCatKey hides the field of the same name. The receipt uses the
                ' value from the selected row's Tag, not the value stored by the selection events.
                Dim intKsCatKey As Integer

                rcTarget = RcCode.fnCtype(lvTarget.SelectedItems(0).Tag)

                intTransactionKey = rcTarget.fnCode("TransactionKey")
                intKsCatKey = rcTarget.fnCode("KsCatKey")

                ' Passes the transaction and card keys read from the row, with an empty final
                ' argument. Any failure in reading the Tag or printing is reported through
                ' fnErrorReport.
                fnMemberPaymentPrintReceipt(ParentForm, intMemberKey, intTransactionKey, intKsCatKey, "")
            Catch ex As Exception
                fnErrorReport(Text, ex)
            End Try
        End If
    End Sub

    Private Sub mnuTranPrint_Click(sender As Object, e As EventArgs) Handles mnuTranPrint.Click
        ' Uses the same five-tab dispatch as the other menu items, passing the matching list to
        ' sbTranPrint.
        Select Case TabControl1.SelectedTab.Name
            Case tabMemberPayNewService.Name
                sbTranPrint(lvPayNewService)
            Case tabMemberPayNew.Name
                sbTranPrint(lvPayNewProduct)
            Case tabMemberPayRent.Name
                sbTranPrint(lvPayNewRent)
            Case tabMemberPayTransaction.Name
                sbTranPrint(lvPayNew)
            Case tabMemberPayment.Name
                sbTranPrint(lvMemberInfoPayment)
        End Select
    End Sub
End Class
