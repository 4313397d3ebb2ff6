' Manages the cart list of a member payment dialog, then checks and prepares the sale when OK is
' pressed. Each cart row keeps an RcCode in its Tag with these slots: product key (0), count (1),
' line total (2), point total (3), product type (4), limits (5–8), unit price (9), unit points
' (10), option text (11), sale amount (12), unpaid amount (13) and a tax flag (14). The add,
' modify, count-change and remove paths each rewrite these slots and the visible subitems
' together, then call sbCalSumPrice. Every cart edit is refused while intCouponKey is above zero.
' On OK, fnFormValidCheck disables the controls and runs its checks in order; btnOk_Click then
' totals the flagged rows, splits the entered amount into cash or card, and calls sbPaymentCheck.
Option Explicit On

Imports RiverControl

Partial Public Class frmMemberPaymentAdd
    Inherits frm00ShowDialog

#Region " 장바구니 관련 "
    ''' <summary>
    ''' Reads the selected product's fields and may ask for an option. A product already in the cart
    ''' with the same option has its count raised by one; any other product is added as a new row of
    ''' count 1.
    ''' </summary>
    Private Sub sbProductAdd()

        '바우처 선택시에는 스포츠 선택불가
        If Me.intCouponKey > 0 Then Exit Sub

        ' Both a product key and a selected row are needed, because every field below is read from
        ' SelectedItems(0).
        If Me.intProductKey = 0 Or Me.lvProduct.SelectedItems.Count = 0 Then
            Call FUNC_MSGBOX.ShowMsg("장바구니에 담을 상품을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Try
            Dim intProductType As Integer = 0
            Dim strProductName As String = ""
            Dim intOptionCount As Integer = 0
            Dim strProductOption As String = ""
            Dim longProductPrice As Long = 0
            Dim longMemberPoint As Integer = 0
            Dim longLimitMonth As Integer = 0
            Dim longLimitDay As Integer = 0
            Dim longLimitCount As Integer = 0
            Dim longLimitTime As Integer = 0
            Dim bolTaxFree As Boolean = True

            Dim bolSkipAdd As Boolean = False

            ' Each value is read by column name from the selected item's Tag row. The key stored
            ' in the cart comes from Me.intProductKey, not from this row.
            intProductType = RcCode.fnCtype(Me.lvProduct.SelectedItems.Item(0).Tag).fnCodeRow("ProductType")
            strProductName = RcCode.fnCtype(Me.lvProduct.SelectedItems.Item(0).Tag).fnCodeRow("ProductName")
            intOptionCount = RcCode.fnCtype(Me.lvProduct.SelectedItems.Item(0).Tag).fnCodeRow("OptionCount")
            strProductOption = ""
            ' The price passes through CInt, so a value beyond Integer range throws here and is
            ' reported by the Catch. In that case the cart is left unchanged.
            longProductPrice = CInt(RcCode.fnCtype(Me.lvProduct.SelectedItems.Item(0).Tag).fnCodeRow("ProductPrice"))
            longMemberPoint = RcCode.fnCtype(Me.lvProduct.SelectedItems.Item(0).Tag).fnCodeRow("MemberPoint")
            longLimitMonth = RcCode.fnCtype(Me.lvProduct.SelectedItems.Item(0).Tag).fnCodeRow("LimitMonth")
            longLimitDay = RcCode.fnCtype(Me.lvProduct.SelectedItems.Item(0).Tag).fnCodeRow("LimitDay")
            longLimitCount = RcCode.fnCtype(Me.lvProduct.SelectedItems.Item(0).Tag).fnCodeRow("LimitCount")
            longLimitTime = RcCode.fnCtype(Me.lvProduct.SelectedItems.Item(0).Tag).fnCodeRow("LimitTime")
            bolTaxFree = RcCode.fnCtype(Me.lvProduct.SelectedItems.Item(0).Tag).fnCodeRow("TaxFreeTF")

            ' The option dialog opens only when option view is checked and the product has
            ' options. It may replace the price with the option's price. Cancelling it sets
            ' bolSkipAdd, so nothing is added or incremented.
            If Me.chkOptionViewTF.Checked And intOptionCount > 0 Then
                Dim frmProductOptionSelector As New frmMemberPaymentProductOptionSelector(Me.intProductKey, strProductName, longProductPrice)
                If frmProductOptionSelector.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    strProductOption = frmProductOptionSelector.fnGetProductOption()
                    longProductPrice = frmProductOptionSelector.fnGetProductPrice()
                Else
                    bolSkipAdd = True
                End If
            End If

            If bolSkipAdd = False Then
                ' A row matches only when both the key and the option text are equal. For example,
                ' key 5 with no option and key 5 with option "L" end up as two separate rows.
                For Each itemList As ListViewItem In Me.lvBuyList.Items
                    Dim objCode As RcCode = RcCode.fnCtype(itemList.Tag)
                    If Me.intProductKey = CInt(objCode.fnCode(0)) And strProductOption = objCode.fnCode(11).ToString Then
                        bolSkipAdd = True   '이미 담은 상품이면 리턴

                        ' On a match the unit price is taken from the row's slot 9, not from the
                        ' freshly read price, so a price set in sbProductModify is kept. For
                        ' example, count 2 at 30000 becomes count 3 with a slot 2 of 90000.
                        Dim intCount As Integer = RcCode.fnCtype(itemList.Tag).fnCode(1) + 1
                        longProductPrice = RcCode.fnCtype(itemList.Tag).fnCode(9)

                        RcCode.fnCtype(itemList.Tag).fnCode(1) = intCount
                        RcCode.fnCtype(itemList.Tag).fnCode(2) = (intCount * longProductPrice)

                        ' A unit point of -1 is kept as a marker rather than multiplied. Otherwise
                        ' the point total is count times unit points.
                        If longMemberPoint = -1 Then
                            RcCode.fnCtype(itemList.Tag).fnCode(3) = -1
                        Else
                            RcCode.fnCtype(itemList.Tag).fnCode(3) = (intCount * longMemberPoint)
                        End If

                        itemList.SubItems(chCount.Index).Text = intCount.ToString
                        itemList.SubItems(chPrice.Index).Text = RcUserLib.fnFormatComma((intCount * longProductPrice))
                    End If
                    objCode = Nothing
                Next
            End If

            If bolSkipAdd = False Then
                ' At 20 rows a new kind is refused; a product already listed still counts up.
                If Me.lvBuyList.Items.Count >= 20 Then
                    Call FUNC_MSGBOX.ShowMsg("한번에 최대 20종류의 상품만 판매할 수 있습니다.", MsgBoxStyle.Exclamation)
                    Exit Try
                End If

                ' The new row's subitems are the option, count, unit price and two zero columns.
                ' Those zeros match slots 12 and 13.
                Dim objLvi As ListViewItem = Me.lvBuyList.Items.Add("", 0)
                ' Must be False for the ForeColor set on the subitems below to show. With True the
                ' item's own style would override them.
                objLvi.UseItemStyleForSubItems = False
                objLvi.Tag = New RcCode(strProductName,
                                        Me.intProductKey,                                               '0
                                        1,                                                              '1
                                        longProductPrice * 1,                                           '2
                                        IIf(longMemberPoint = -1, -1, longMemberPoint * 1),             '3
                                        intProductType,                                                 '4
                                        longLimitMonth,                                                 '5
                                        longLimitDay,                                                   '6
                                        longLimitCount,                                                 '7
                                        longLimitTime,                                                  '8
                                        longProductPrice,                                               '9
                                        longMemberPoint,                                                '10
                                        strProductOption,                                               '11
                                        0,                                                              '12
                                        0,                                                              '13
                                        bolTaxFree)                                                     '14

                objLvi.Text = strProductName
                objLvi.SubItems.Add(strProductOption)
                objLvi.SubItems.Add(1)
                objLvi.SubItems.Add(RcUserLib.fnFormatComma(longProductPrice.ToString))


                objLvi.SubItems.Add("0").ForeColor = Color.MediumSeaGreen
                objLvi.SubItems.Add("0").ForeColor = Color.DodgerBlue

                objLvi = Nothing
            End If

        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try

        ' Runs after the Try in every case that passed the guards, including the 20-row refusal
        ' (Exit Try) and a reported error.
        Call Me.sbCalSumPrice()

    End Sub

    Private Sub btnProductModify_Click(sender As Object, e As EventArgs) Handles btnProductModify.Click
        Call Me.sbProductModify()
    End Sub

    Private Sub lvBuyList_DoubleClick(sender As Object, e As EventArgs) Handles lvBuyList.DoubleClick
        Call Me.sbProductModify()
    End Sub

    ''' <summary>
    ''' If no row is selected and the cart has exactly one row, that row is picked. The row's key,
    ''' name, option, count, unit price, sale and unpaid amounts go to the count dialog. On OK the
    ''' returned values are written back. Unit points (slot 10) are not changed here.
    ''' </summary>
    Private Sub sbProductModify()
        '바우처 선택시에는 스포츠 선택불가
        If Me.intCouponKey > 0 Then Exit Sub

        ' Auto-selecting the only row lets the buttons work without an explicit click. With two or
        ' more rows and none selected, a message is shown and nothing changes.
        If Me.lvBuyList.SelectedItems.Count = 0 Then
            If Me.lvBuyList.Items.Count = 1 Then
                Me.lvBuyList.Items.Item(0).Selected = True
            Else
                Call FUNC_MSGBOX.ShowMsg("수량을 수정할 장바구니 목록을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
                Exit Sub
            End If
        End If

        Try
            Dim frmModify As New frmMemberPaymentProductCountModify(RcCode.fnCtype(Me.lvBuyList.SelectedItems.Item(0).Tag).fnCode(0), RcCode.fnCtype(Me.lvBuyList.SelectedItems.Item(0).Tag).fnText, RcCode.fnCtype(Me.lvBuyList.SelectedItems.Item(0).Tag).fnCode(11), CLng(RcCode.fnCtype(Me.lvBuyList.SelectedItems.Item(0).Tag).fnCode(1)), CLng(RcCode.fnCtype(Me.lvBuyList.SelectedItems.Item(0).Tag).fnCode(9)), CLng(RcCode.fnCtype(Me.lvBuyList.SelectedItems.Item(0).Tag).fnCode(12)), CLng(RcCode.fnCtype(Me.lvBuyList.SelectedItems.Item(0).Tag).fnCode(13)))
            If frmModify.ShowDialog = Windows.Forms.DialogResult.OK Then
                Dim strProductOption As String = frmModify.fnGetProductOption()
                Dim longProductCount As Long = frmModify.fnGetProductCount()
                Dim longProductPrice As Long = frmModify.fnGetProductPrice()
                Dim longProductMember As Long = RcCode.fnCtype(Me.lvBuyList.SelectedItems.Item(0).Tag).fnCode(10)
                Dim longSalePrice As Long = frmModify.fnGetSalePrice()
                Dim longUnPayValue As Long = frmModify.fnGetUnPayPrice()

                RcCode.fnCtype(Me.lvBuyList.SelectedItems.Item(0).Tag).fnCode(1) = longProductCount
                ' The line total is count times unit price only. Sale and unpaid amounts stay in
                ' slots 12 and 13 and are subtracted only in btnOk_Click. For example, 3 × 10000
                ' with a sale of 2000 still stores 30000 here.
                RcCode.fnCtype(Me.lvBuyList.SelectedItems.Item(0).Tag).fnCode(2) = longProductCount * longProductPrice

                If longProductMember = -1 Then
                    RcCode.fnCtype(Me.lvBuyList.SelectedItems.Item(0).Tag).fnCode(3) = -1
                Else
                    RcCode.fnCtype(Me.lvBuyList.SelectedItems.Item(0).Tag).fnCode(3) = longProductCount * longProductMember
                End If

                RcCode.fnCtype(Me.lvBuyList.SelectedItems.Item(0).Tag).fnCode(9) = longProductPrice
                RcCode.fnCtype(Me.lvBuyList.SelectedItems.Item(0).Tag).fnCode(11) = strProductOption
                RcCode.fnCtype(Me.lvBuyList.SelectedItems.Item(0).Tag).fnCode(12) = longSalePrice
                RcCode.fnCtype(Me.lvBuyList.SelectedItems.Item(0).Tag).fnCode(13) = longUnPayValue

                Me.lvBuyList.SelectedItems.Item(0).SubItems(chOption.Index).Text = strProductOption
                Me.lvBuyList.SelectedItems.Item(0).SubItems(chCount.Index).Text = longProductCount
                Me.lvBuyList.SelectedItems.Item(0).SubItems(chPrice.Index).Text = RcUserLib.fnFormatComma(longProductCount * longProductPrice)
                Me.lvBuyList.SelectedItems.Item(0).SubItems(chSale.Index).Text = RcUserLib.fnFormatComma(longSalePrice)
                Me.lvBuyList.SelectedItems.Item(0).SubItems(chUnPay.Index).Text = RcUserLib.fnFormatComma(longUnPayValue)
            End If

            ' Called whether or not the dialog was confirmed.
            Call Me.sbCalSumPrice()

        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub btnCountPlus_Click(sender As Object, e As EventArgs) Handles btnCountPlus.Click
        Call Me.sbProductCountModify(1)
    End Sub

    Private Sub btnCountMinus_Click(sender As Object, e As EventArgs) Handles btnCountMinus.Click
        Call Me.sbProductCountModify(-1)
    End Sub

    ''' <summary>
    ''' intAdd is +1 or -1 from the plus and minus buttons. The new count is capped at 1000. A count
    ''' that reaches 0 either removes the row or is put back to 1.
    ''' </summary>
    Private Sub sbProductCountModify(ByVal intAdd As Integer)
        '바우처 선택시에는 스포츠 선택불가
        If Me.intCouponKey > 0 Then Exit Sub

        If Me.lvBuyList.SelectedItems.Count = 0 Then
            If Me.lvBuyList.Items.Count = 1 Then
                Me.lvBuyList.Items.Item(0).Selected = True
            Else
                Call FUNC_MSGBOX.ShowMsg("수량을 수정할 장바구니 목록을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
                Exit Sub
            End If
        End If

        Try
            Dim longProductCount As Long = RcCode.fnCtype(Me.lvBuyList.SelectedItems.Item(0).Tag).fnCode(1)
            Dim longProductPrice As Long = RcCode.fnCtype(Me.lvBuyList.SelectedItems.Item(0).Tag).fnCode(9)
            Dim longProductMemberPoint As Long = RcCode.fnCtype(Me.lvBuyList.SelectedItems.Item(0).Tag).fnCode(10)

            longProductCount = longProductCount + intAdd

            If longProductCount > 1000 Then
                longProductCount = 1000
            End If

            ' Example: count 1 with minus gives 0, and a prompt appears. Yes removes the row and
            ' exits. No sets the count to 1 and rewrites the row below.
            If longProductCount = 0 Then
                If FUNC_MSGBOX.ShowMsg("선택한 상품을 목록에서 제거하시겠습니까?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = Windows.Forms.DialogResult.Yes Then
                    Call Me.sbProductRemove()
                    Call Me.sbCalSumPrice()
                    Exit Sub
                Else
                    longProductCount = 1
                End If
            End If

            RcCode.fnCtype(Me.lvBuyList.SelectedItems.Item(0).Tag).fnCode(1) = longProductCount
            ' Slots 12 and 13 are not touched, so sale and unpaid amounts stay fixed whatever the
            ' count becomes.
            RcCode.fnCtype(Me.lvBuyList.SelectedItems.Item(0).Tag).fnCode(2) = longProductCount * longProductPrice

            If longProductMemberPoint = -1 Then
                RcCode.fnCtype(Me.lvBuyList.SelectedItems.Item(0).Tag).fnCode(3) = -1
            Else
                RcCode.fnCtype(Me.lvBuyList.SelectedItems.Item(0).Tag).fnCode(3) = longProductCount * longProductMemberPoint
            End If

            ' Only the count and price columns are refreshed; the option, sale and unpaid columns
            ' are not changed by a count step.
            Me.lvBuyList.SelectedItems.Item(0).SubItems(chCount.Index).Text = longProductCount
            Me.lvBuyList.SelectedItems.Item(0).SubItems(chPrice.Index).Text = RcUserLib.fnFormatComma(longProductCount * longProductPrice)

            Call Me.sbCalSumPrice()

        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub btnProductRemove_Click(sender As Object, e As EventArgs) Handles btnProductRemove.Click
        Call Me.sbProductRemove()
    End Sub

    ''' <summary>
    ''' Removes only the first selected row. The same single-row auto-selection applies as in the
    ''' other edit paths.
    ''' </summary>
    Private Sub sbProductRemove()
        '바우처 선택시에는 스포츠 선택불가
        If Me.intCouponKey > 0 Then Exit Sub

        If Me.lvBuyList.SelectedItems.Count = 0 Then
            If Me.lvBuyList.Items.Count = 1 Then
                Me.lvBuyList.Items.Item(0).Selected = True
            Else
                Call FUNC_MSGBOX.ShowMsg("삭제할 장바구니 목록을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
                Exit Sub
            End If
        End If

        Try
            ' Removing the item also drops its Tag, so the row's slot data leaves the cart with
            ' it.
            Me.lvBuyList.SelectedItems.Item(0).Remove()

            Call Me.sbCalSumPrice()

        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub
#End Region


    ''' <summary>
    ''' Disables the panels and buttons first. Returns False at the first failing check and leaves
    ''' them disabled for btnOk_Click to re-enable. The checks run in this order: empty cart, point
    ''' use, negative pay amount, credit SMS question, card installments, receipt pair.
    ''' </summary>
    Private Function fnFormValidCheck() As Boolean
        'Windows Hangul Problem - Disable All Controls
        Me.pnlMain.Enabled = False
        Me.pnlPayment.Enabled = False
        Me.btnOk.Enabled = False
        Me.btnCancel.Enabled = False

        If Me.lvBuyList.Items.Count = 0 Then
            Call FUNC_MSGBOX.ShowMsg("구매할 상품이 없습니다. 왼쪽 목록에서 선택하여 담아주세요.", MsgBoxStyle.Exclamation)
            Return False
        End If


        If Me.chkPointUseTF.Checked Then    '포인트 사용
            ' When point use is checked, the entered points must be non-zero, no more than the
            ' member's balance and no more than intProductPriceSum. For example, a balance of 3000
            ' with 5000 entered is refused.
            If Me.txtMemberUsePoint.GetMoneyValue = 0 Then
                Call FUNC_MSGBOX.ShowMsg("사용할 " & VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERPOINT & "을(를) 입력하여 주세요.", MsgBoxStyle.Exclamation)
                Return False
            End If

            If Me.txtMemberUsePoint.GetMoneyValue > Me.UcSideMemberInfo1.fnGetMemberPoint() Then
                Call FUNC_MSGBOX.ShowMsg("회원의 " & VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERPOINT & " 보다 더 많은 " & VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERPOINT & "(을)를 입력하였습니다.", MsgBoxStyle.Exclamation)
                Return False
            End If

            If Me.txtMemberUsePoint.GetMoneyValue > Me.intProductPriceSum Then
                Call FUNC_MSGBOX.ShowMsg("전체 구매 비용보다 더 많은 " & VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERPOINT & "(을)를 입력하였습니다.", MsgBoxStyle.Exclamation)
                Return False
            End If
        End If

        ' A negative pay amount does not fail on its own; answering Yes lets the sale continue.
        If Me.intProductPayPrice < 0 Then
            If FUNC_MSGBOX.ShowMsg("결제 금액이 마이너스입니다. 그대로 판매 등록을 하시겠습니까?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = Windows.Forms.DialogResult.No Then Return False
        End If

        ' This question never fails validation. Answering No only clears the member's SMS
        ' checkbox.
        If Me.chkCashCreditTF.Checked And Me.UcSideMemberInfo1.fnGetSmsSendTF Then
            If FUNC_MSGBOX.ShowMsg("외상 거래를 선택하였습니다. 상품 판매 알림 메시지를 전송하시겠습니까?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = Windows.Forms.DialogResult.No Then Me.UcSideMemberInfo1.sbSetSmsSendChecked(False)
        End If

        ' A card payment under 50000 is refused when the installment key is above 1. For example,
        ' 49000 with key 3 fails, while key 1 passes.
        If Me.strPayMethod = "카드" And Me.intProductPayPrice < 50000 And Me.cboCreditInstall.fnGetSelectedKey > 1 Then
            Call FUNC_MSGBOX.ShowMsg("5만원 미만 결제시 할부를 할 수 없습니다.", MsgBoxStyle.Exclamation)
            Return False
        End If

        ' Choosing both receipt types only asks for confirmation; No stops the sale.
        If Me.chkCashReceiptTF.Checked And Me.chkTaxReceiptTF.Checked Then
            If FUNC_MSGBOX.ShowMsg("현금영수증과 세금계산서를 동시에 선택하였습니다. 계속하시겠습니까?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = Windows.Forms.DialogResult.No Then Return False
        End If

        Return True
    End Function

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        ' A failed check leaves the controls disabled, so they are re-enabled here. The Finally
        ' below only covers the Try.
        If Me.fnFormValidCheck() = False Then
            'Windows Hangul Problem - Enable All Controls
            Me.pnlMain.Enabled = True
            Me.pnlPayment.Enabled = True
            Me.btnOk.Enabled = True
            Me.btnCancel.Enabled = True

            Exit Sub
        End If

        Try
            ' Reset before summing so that a repeated OK click does not add onto the previous
            ' total.
            Me.intPriceTaxFree = 0

            For Each itemBuy As ListViewItem In Me.lvBuyList.Items
                Dim objRc As RcCode = RcCode.fnCtype(itemBuy.Tag)
                ' Adds the net amount of each row whose slot 14 is False, which is line total
                ' minus sale minus unpaid. For example, 30000 − 2000 − 5000 adds 23000.
                If CBool(objRc.fnCode(14)) = False Then
                    Me.intPriceTaxFree += CInt(objRc.fnCode(2)) - CInt(objRc.fnCode(12)) - CInt(objRc.fnCode(13))
                End If
                objRc = Nothing
            Next

            ' The whole entered amount goes to one side: card when strPayMethod equals the card
            ' literal, cash otherwise.
            If Me.strPayMethod = "카드" Then
                Me.intPayCash = 0
                Me.intPayCredit = RcUserLib.fnFormatInteger(Me.txtPayPrice.Text)
            Else
                Me.intPayCash = RcUserLib.fnFormatInteger(Me.txtPayPrice.Text)
                Me.intPayCredit = 0
            End If

            ' Caps the summed amount at the total paid. For example, a sum of 23000 with 20000
            ' paid becomes 20000.
            If Me.intPriceTaxFree > Me.intPayCredit + Me.intPayCash Then Me.intPriceTaxFree = Me.intPayCredit + Me.intPayCash

            ' Called only after the tax sum and the cash or card split are set above.
            Call Me.sbPaymentCheck()

        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            'Windows Hangul Problem - Enable All Controls
            Me.pnlMain.Enabled = True
            Me.pnlPayment.Enabled = True
            Me.btnOk.Enabled = True
            Me.btnCancel.Enabled = True
        End Try
    End Sub
End Class
