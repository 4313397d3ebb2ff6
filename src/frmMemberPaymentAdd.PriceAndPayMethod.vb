' Handles the discount, coupon, point and payment-method controls of the member payment dialog,
' with most changes ending in a call to sbCalSumPrice. Each lvBuyList row carries an RcCode in its
' Tag. Its slot 2 is the price that gets summed, slot 3 a point value, slot 12 the discount and
' slot 13 the unpaid amount. The discount and coupon handlers write slot 12 and the sale column
' and then recompute. sbCalSumPrice refreshes the fields intProductPriceSum, intPayPoint and
' intProductPayPrice, which the point-use and change handlers read, so those handlers only see
' current figures after it has run.
Imports RiverControl

Partial Public Class frmMemberPaymentAdd
    Inherits frm00ShowDialog

#Region "CONTROL"
    ''' <summary>
    ''' Overwrites slot 12 of every row, replacing any earlier discount or coupon amount. The two
    ''' radio buttons pick the mode: both off means a percent of the whole, Div1 alone a percent of
    ''' each item, both on a fixed amount for each item, and Div2 alone a fixed total spread over
    ''' the items.
    ''' </summary>
    Private Sub btnDiscountApply_Click(sender As Object, e As EventArgs) Handles btnDiscountApply.Click
        Try
            Dim f As New frmMemberDiscountApply
            If f.ShowDialog = DialogResult.OK Then
                ' Takes the gross total shown in txtSumPrice, not the net field, so a percent
                ' discount is taken on the full price.
                Dim intProductPriceSum As Integer = txtSumPrice.GetMoneyValue
                Dim intDCTotalPrice As Integer = f.fnGetDiscountPrice
                Dim intCtypeDcPrice As Integer = f.fnGetDiscountPrice
                Dim lngCtypeListItemPrice As Long = 0

                ' Converts a whole-order percent into an amount, which the loop then spreads like
                ' a fixed total. For example, 10 percent of 30000 gives 3000. The / yields a
                ' Double that is rounded back to Integer on assignment.
                If f.rsDiscountDiv1.Checked = False And f.rsDiscountDiv2.Checked = False Then
                    ''할인 방식 퍼센트 전체
                    intDCTotalPrice = intProductPriceSum * intDCTotalPrice / 100
                    intCtypeDcPrice = intDCTotalPrice
                End If

                For Each itemRow As ListViewItem In lvBuyList.Items

                    ' Slot 2 holds the row's price, and this is the cap for the spread modes.
                    lngCtypeListItemPrice = RcCode.fnCtype(itemRow.Tag).fnCode(2)

                    ' With Div1 and Div2 both checked, intCtypeDcPrice keeps the dialog's raw
                    ' amount, so each row gets that same fixed discount.
                    If f.rsDiscountDiv1.Checked = True Then
                        ''전체 할인 방식
                        If f.rsDiscountDiv2.Checked = False Then
                            ''할인 방식 퍼센트
                            intCtypeDcPrice = lngCtypeListItemPrice * intDCTotalPrice / 100
                        End If
                    Else
                        ''정량 할인 방식
                        If lngCtypeListItemPrice >= intDCTotalPrice Then
                            intCtypeDcPrice = intDCTotalPrice
                            intDCTotalPrice = 0
                        Else
                            intDCTotalPrice = intDCTotalPrice - lngCtypeListItemPrice
                            intCtypeDcPrice = lngCtypeListItemPrice
                        End If
                    End If

                    ' Writes slot 12 before the sale column, because sbCalSumPrice reads the
                    ' discount back from slot 12.
                    RcCode.fnCtype(itemRow.Tag).fnCode(12) = intCtypeDcPrice
                    itemRow.SubItems(chSale.Index).Text = RcUserLib.fnFormatComma(intCtypeDcPrice)
                Next
                sbCalSumPrice()
            End If

        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub
    ''' <summary>
    ''' Accepts only one coupon per dialog, since a nonzero intCouponKey skips the handler. The
    ''' coupon dialog gets the member key and the current gross total.
    ''' </summary>
    Private Sub btnCouponApply_Click(sender As Object, e As EventArgs) Handles btnCouponApply.Click
        If intCouponKey = 0 Then
            Dim f As New frmMemberCouponApply(intMemberKey, txtSumPrice.GetMoneyValue)
            If f.ShowDialog = Windows.Forms.DialogResult.OK Then
                intCouponKey = f.fnGetCouponKey
                intCouponNumberKey = f.fnGetCouponNumberKey

                Dim intDCTotalPrice As Long = f.fnGetSalePrice

                ' Locks every control that edits the buy list, so the coupon spread below cannot
                ' be undone by adding, removing or recounting items.
                btnBarCodeSearch.Enabled = False
                btnProductAdd.Enabled = False
                btnProductModify.Enabled = False
                btnProductRemove.Enabled = False
                btnCouponApply.Enabled = False
                btnCountPlus.Enabled = False
                btnCountMinus.Enabled = False


                For Each itemRow As ListViewItem In lvBuyList.Items
                    Dim lngCtypeListItemPrice As RiverControl.RcCode = RcCode.fnCtype(itemRow.Tag)

                    ' Adds to slot 12 rather than replacing it, so the coupon stacks on any
                    ' earlier discount. Each row's share is capped at its slot 2 price. For a 7000
                    ' coupon on items of 5000 and 4000, the first row gets +5000 and the second
                    ' +2000.
                    If CLng(lngCtypeListItemPrice.fnCode(2)) < intDCTotalPrice Then
                        lngCtypeListItemPrice.fnCode(12) += lngCtypeListItemPrice.fnCode(2)
                        intDCTotalPrice -= lngCtypeListItemPrice.fnCode(2)
                    Else
                        lngCtypeListItemPrice.fnCode(12) += intDCTotalPrice
                        intDCTotalPrice = 0
                    End If

                    itemRow.SubItems(chSale.Index).Text = RcUserLib.fnFormatComma(lngCtypeListItemPrice.fnCode(12))
                    lngCtypeListItemPrice = Nothing
                    ' Stops once the coupon is used up, so later rows are left untouched.
                    If intDCTotalPrice = 0 Then
                        Exit For
                    End If
                Next
                sbCalSumPrice()
            End If
        End If

    End Sub
    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
#End Region

#Region "OPTION"


#End Region


#Region "PRODUCT LIST VIEW"
    ''' <summary>
    ''' Every product filter change goes through update_product.
    ''' </summary>
    Private Sub chkGroupViewTF_CheckedChanged() Handles chkGroupViewTF.CheckedChanged
        update_product()

    End Sub
    Private Sub cboProductType_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboProductType.SelectedIndexChanged
        update_product()

    End Sub
    Private Sub cboProductGroup_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboProductGroup.SelectedIndexChanged
        update_product()

    End Sub
    Private Sub chkSoldOutTF_CheckedChanged() Handles chkSoldOutTF.CheckedChanged
        update_product()
    End Sub


    Private Sub lvProduct_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvProduct.SelectedIndexChanged
        ' Resets intProductKey to 0 when the selection clears, so no stale key stays behind.
        If lvProduct.SelectedItems.Count = 0 Then
            intProductKey = 0
            Exit Sub
        Else
            Try
                ' Reads the key from the row's named "ProductKey" column, not from a numbered
                ' slot.
                intProductKey = RcCode.fnCtype(lvProduct.SelectedItems(0).Tag).fnCodeRow("ProductKey")
            Catch ex As Exception
                fnErrorReport(Me.Text, ex)
                Exit Sub
            End Try
        End If
    End Sub

#End Region

#Region "PRODUCT LIST VIEW 우측"

    Private Sub chkAutoPointTF_CheckedChanged() Handles chkAutoPointTF.CheckedChanged
        ' When auto points is on, the point box becomes read-only because sbCalSumPrice fills it.
        txtProductPoint.ReadOnly = chkAutoPointTF.Checked
        sbCalSumPrice()
    End Sub
    Private Sub chkPointDepositTF_CheckedChanged() Handles chkPointDepositTF.CheckedChanged
        sbCalSumPrice()
    End Sub
    Private Sub chkPointUseTF_CheckedChanged() Handles chkPointUseTF.CheckedChanged
        txtMemberUsePoint.Enabled = chkPointUseTF.Checked
        ' Pre-fills the smaller of the member's points and the net price from the last
        ' sbCalSumPrice run. A member with 8000 points on a 5000 net order gets 5000.
        If chkPointUseTF.Checked = True Then
            If UcSideMemberInfo1.fnGetMemberPoint > intProductPriceSum Then
                txtMemberUsePoint.SetMoneyValue = intProductPriceSum
            Else
                txtMemberUsePoint.SetMoneyValue = UcSideMemberInfo1.fnGetMemberPoint
            End If
        Else
            txtMemberUsePoint.SetMoneyValue = 0
        End If

        sbCalSumPrice()
    End Sub

    Private Sub txtProductPoint_KeyEnter(sender As Object, e As EventArgs) Handles txtProductPoint.KeyEnter
        ' Skips recomputing on an empty box, which avoids parsing a blank value.
        If txtProductPoint.Text.Length <> 0 Then
            sbCalSumPrice()
        End If
    End Sub

    Private Sub txtMemberUsePoint_TextChanged(sender As Object, e As EventArgs) Handles txtMemberUsePoint.TextChanged
        If txtMemberUsePoint.Text.Length <> 0 Then
            sbCalSumPrice()
        End If
    End Sub
    Private Sub txtSalePrice_TextChanged(sender As Object, e As EventArgs) Handles txtSalePrice.TextChanged
        If txtSalePrice.Text.Length <> 0 Then
            sbCalSumPrice()
        End If
    End Sub
    Private Sub txtUnPayPrice_TextChanged(sender As Object, e As EventArgs) Handles txtUnPayPrice.TextChanged
        If txtUnPayPrice.Text.Length <> 0 Then
            sbCalSumPrice()
        End If
    End Sub

    Private Sub chkSameAccountDateTF_CheckedChanged() Handles chkSameSellDateTF.CheckedChanged
        ' The pay date can only be edited while it is not tied to the sell date.
        dtpPayDate.Enabled = chkSameSellDateTF.Checked = False
        If chkSameSellDateTF.Checked Then
            dtpPayDate.Value = dtpSellDate.Value
        End If
    End Sub
    ''' <summary>
    ''' Keeps the pay date following the sell date while the link checkbox is on.
    ''' </summary>
    Private Sub dtpAccountDate_ValueChanged(sender As Object, e As EventArgs) Handles dtpSellDate.ValueChanged
        sbSameAccountDate()
    End Sub
    Private Sub sbSameAccountDate()
        If chkSameSellDateTF.Checked Then
            dtpPayDate.Value = dtpSellDate.Value
        End If
    End Sub
    Private Sub rsModal_CheckedChanged() Handles rsModal.CheckedChanged
        ' Ignores events raised during form load. Afterwards, unchecking sets DialogResult to No,
        ' which closes the modal dialog.
        If FORM_LOAD_COMPLETE_TF = True Then
            If Not rsModal.Checked Then
                Me.DialogResult = DialogResult.No
            End If
        End If

    End Sub
#End Region

#Region "PAY METHOD"

    Private Sub btnPayAddSimple_Click(sender As Object, e As EventArgs) Handles btnPayAddSimple.Click
        ' Setting DialogResult to Yes closes the dialog, but only once loading has finished.
        If FORM_LOAD_COMPLETE_TF = True Then
            Me.DialogResult = DialogResult.Yes
        End If
    End Sub
    Private Sub btnPayMethod1_Click(sender As Object, e As EventArgs) Handles btnPayMethod1.Click
        ' The four method buttons behave like radio buttons: each sets strPayMethod, turns on only
        ' its own button, and then reapplies the method-dependent controls.
        strPayMethod = "현금"
        btnPayMethod1.SetOnOff = True
        btnPayMethod2.SetOnOff = False
        btnPayMethod3.SetOnOff = False
        btnPayMethod4.SetOnOff = False
        sbPayMethodChange()
    End Sub
    Private Sub btnPayMethod2_Click(sender As Object, e As EventArgs) Handles btnPayMethod2.Click
        strPayMethod = "카드"
        btnPayMethod1.SetOnOff = False
        btnPayMethod2.SetOnOff = True
        btnPayMethod3.SetOnOff = False
        btnPayMethod4.SetOnOff = False

        sbPayMethodChange()
    End Sub
    Private Sub btnPayMethod3_Click(sender As Object, e As EventArgs) Handles btnPayMethod3.Click
        strPayMethod = "무통장"

        btnPayMethod1.SetOnOff = False
        btnPayMethod2.SetOnOff = False
        btnPayMethod3.SetOnOff = True
        btnPayMethod4.SetOnOff = False

        sbPayMethodChange()
    End Sub
    Private Sub btnPayMethod4_Click(sender As Object, e As EventArgs) Handles btnPayMethod4.Click
        strPayMethod = "기타"

        btnPayMethod1.SetOnOff = False
        btnPayMethod2.SetOnOff = False
        btnPayMethod3.SetOnOff = False
        btnPayMethod4.SetOnOff = True

        sbPayMethodChange()
    End Sub
    ''' <summary>
    ''' Reuses cboBank for three different lists: banks for transfer, cards when VAR_KSNET_VALID_TF
    ''' is off, and other methods for "기타". The list is cleared before each refill, so entries never
    ''' pile up. Cash falls to the last branch and disables both combos. It ends by recomputing,
    ''' because the point rate depends on the method.
    ''' </summary>
    Private Sub sbPayMethodChange()
        Try
            If strPayMethod = "무통장" Then
                cboBank.Items.Clear()
                fnSetAutoComboBank(cboBank, "은행 선택")
                cboBank.Enabled = True
                cboCreditInstall.Enabled = False
                chkCashReceiptTF.Enabled = True
                chkTaxReceiptTF.Enabled = True
            ElseIf strPayMethod = "카드" Then
                If VAR_KSNET_VALID_TF = True Then
                    cboBank.Enabled = False
                    cboCreditInstall.Enabled = True
                    chkPrintTF.Checked = True
                Else
                    cboBank.Items.Clear()
                    fnSetAutoComboCredit(cboBank, "카드 선택")
                    cboBank.Enabled = True
                    cboCreditInstall.Enabled = True
                End If
                ' Card payment clears and locks both receipt checkboxes.
                chkCashReceiptTF.Checked = False
                chkCashReceiptTF.Enabled = False
                chkTaxReceiptTF.Checked = False
                chkTaxReceiptTF.Enabled = False
            ElseIf strPayMethod = "기타" Then
                cboBank.Items.Clear()
                fnSetAutoComboPayEtc(cboBank, "기타 선택")
                cboBank.Enabled = True
                cboCreditInstall.Enabled = False
                chkCashReceiptTF.Enabled = True
                chkTaxReceiptTF.Enabled = True
            Else
                cboBank.Enabled = False
                cboCreditInstall.Enabled = False
                chkCashReceiptTF.Enabled = True
                chkTaxReceiptTF.Enabled = True
            End If
            sbCalSumPrice()
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub chkCashReceiptTF_CheckedChanged() Handles chkCashReceiptTF.CheckedChanged
        If chkCashReceiptTF.Checked Then
            ' The consumer selector is shown only when both VAR_KSNET_VALID_TF and the print
            ' setting are on, and in that case printing is forced on.
            If VAR_KSNET_VALID_TF = True And My.Settings.CONFIG_KSCAT_PRINT_TF = True Then
                cboCashReceiptConsumer.Visible = True
                chkPrintTF.Checked = True
            Else
                cboCashReceiptConsumer.Visible = False
            End If
        Else
            cboCashReceiptConsumer.Visible = False
        End If
    End Sub

    Private Sub txtTakePrice_TextChanged(sender As Object, e As EventArgs) Handles txtTakePrice.TextChanged
        ' Shows change only when both amounts are positive. Taking 50000 against 43000 due shows
        ' 7000. Any shortfall shows a warning in red.
        If txtTakePrice.GetMoneyValue > 0 And intProductPayPrice > 0 Then
            Dim intChange As Integer = 0
            If txtTakePrice.GetMoneyValue >= intProductPayPrice Then
                intChange = txtTakePrice.GetMoneyValue - intProductPayPrice
                txtChargePrice.Text = RcUserLib.fnFormatComma(intChange)
                txtChargePrice.ForeColor = Color.DodgerBlue
            Else
                txtChargePrice.Text = "금액 부족"
                txtChargePrice.ForeColor = Color.OrangeRed
            End If
        Else
            txtChargePrice.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Runs in two guarded stages, so an error summing the rows still lets the display update with
    ''' partial totals.
    ''' </summary>
    Private Sub sbCalSumPrice()
        ' This local shadows the field of the same name and holds the gross total. The field gets
        ' the net value below.
        Dim intProductPriceSum As Long = 0
        Dim intProductPriceSale As Long = 0
        Dim intProductPriceUnPaid As Long = 0
        Dim intProductPricePoint As Long = 0
        Dim intProductAddPoint As Long = 0

        Try
            For Each itemRow As ListViewItem In lvBuyList.Items
                Dim ITEM_ROW_CTYPE As RcCode = RcCode.fnCtype(itemRow.Tag)

                ' Blank slots are skipped, so CLng only sees filled values.
                If ITEM_ROW_CTYPE.fnCode(2).ToString.Length > 0 Then
                    intProductPriceSum += CLng(ITEM_ROW_CTYPE.fnCode(2))
                End If
                If ITEM_ROW_CTYPE.fnCode(3).ToString.Length > 0 Then
                    ' Rows with a point value of zero or more count their price as already covered
                    ' by a fixed point value. Their price is excluded from the auto-point base
                    ' below, and their own points are added as is.
                    If CInt(ITEM_ROW_CTYPE.fnCode(3).ToString) >= 0 Then
                        intProductPricePoint += CLng(ITEM_ROW_CTYPE.fnCode(2))
                        intProductAddPoint += CLng(ITEM_ROW_CTYPE.fnCode(3))
                    End If
                End If
                If ITEM_ROW_CTYPE.fnCode(12).ToString.Length > 0 Then
                    intProductPriceSale += CLng(ITEM_ROW_CTYPE.fnCode(12))
                End If
                If ITEM_ROW_CTYPE.fnCode(13).ToString.Length > 0 Then
                    intProductPriceUnPaid += CLng(ITEM_ROW_CTYPE.fnCode(13))
                End If
                ITEM_ROW_CTYPE = Nothing
            Next
        Catch ex As Exception
            fnErrorReport(Me.Text, ex, "2")
        End Try

        Try
            ' Puts "0" into a blank point box so GetMoneyValue reads a number.
            If txtMemberUsePoint.Text.Length = 0 Then
                txtMemberUsePoint.Text = "0"
            End If

            ' Net price before points, which chkPointUseTF uses as the cap on points.
            Me.intProductPriceSum = intProductPriceSum - intProductPriceSale - intProductPriceUnPaid

            txtSumPrice.SetMoneyValue = intProductPriceSum
            txtSalePrice.Text = RcUserLib.fnFormatComma(intProductPriceSale)
            txtUnPayPrice.Text = RcUserLib.fnFormatComma(intProductPriceUnPaid)

            If chkPointUseTF.Checked Then
                intPayPoint = txtMemberUsePoint.GetMoneyValue
            Else
                intPayPoint = 0
            End If
            ' Amount due is gross minus discount, unpaid amount and points used. For example,
            ' 50000 - 5000 - 0 - 2000 = 43000.
            intProductPayPrice = intProductPriceSum - intProductPriceSale - intProductPriceUnPaid - intPayPoint


            ' When auto points is off but either checkbox is on, the point box keeps whatever the
            ' user typed.
            If chkPointDepositTF.Checked = True Or chkPointReqTF.Checked Then
                If chkAutoPointTF.Checked = True Then
                    ''현금 결제는 적립금 기존 증가분 + 카드 상품금액
                    If strPayMethod = "현금" Or strPayMethod = "무통장" Then
                        ' Cash and bank transfer use VAR_POINT_CASH_PER, and every other method
                        ' uses the credit rate. The base is the amount due minus the prices of
                        ' rows with their own points. For example, (43000 - 10000) * 5 / 100 adds
                        ' 1650.
                        intProductAddPoint += ((intProductPayPrice - intProductPricePoint) * VAR_POINT_CASH_PER) / 100
                    Else
                        ''그 외는 카드
                        intProductAddPoint += ((intProductPayPrice - intProductPricePoint) * VAR_POINT_CREDIT_PER) / 100
                    End If
                    txtProductPoint.SetMoneyValue = intProductAddPoint
                End If
            Else
                intProductAddPoint = 0
                txtProductPoint.SetMoneyValue = intProductAddPoint
            End If

            txtPayPrice.Text = RcUserLib.fnFormatComma(intProductPayPrice)

        Catch ex As Exception
            fnErrorReport(Me.Text, ex, "3")
        End Try

    End Sub

    Private Sub Form_HelpButtonClicked(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles MyBase.HelpButtonClicked
        RcUserLib.fnShowWebPage("https://help.example/payment/220993141660")
        ' Cancelling the event suppresses the default help-cursor mode after the page opens.
        e.Cancel = True
    End Sub
#End Region

End Class
