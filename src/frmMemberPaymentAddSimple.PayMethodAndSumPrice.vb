' Sets up the payment part of the form: sbPayMethodChange enables or fills cboBank, the
' installment combo and the receipt checkboxes according to strPayMethod, then ends by calling
' sbCalSumPrice. sbCalSumPrice turns the sum, sale, unpaid and point boxes into the shared fields
' intProductPriceSum, intPayPoint and intProductPayPrice, and fills the point and pay-price boxes.
' txtTakePrice_TextChanged reads intProductPayPrice to show change due, so its result is only
' current after sbCalSumPrice has run.
Option Explicit On

Partial Public Class frmMemberPaymentAddSimple
    Inherits frm00ShowDialog

    ''' <summary>
    ''' 결재수단 변경에 따른 상태값 체크
    ''' </summary>
    Private Sub sbPayMethodChange()
        Try
            If strPayMethod = "무통장" Then
                ' The list is cleared before refilling so that items loaded for an earlier method
                ' do not stay in cboBank.
                cboBank.Items.Clear()
                FUNC_COMBO.fnSetAutoComboBank(cboBank, "은행 선택")
                cboBank.Enabled = True
                cboCreditInstall.Enabled = False

                chkCashReceiptTF.Enabled = True
                chkTaxReceiptTF.Enabled = True
            ElseIf strPayMethod = "카드" Then
                ' With VAR_KSNET_VALID_TF set, cboBank is disabled and printing is forced on.
                ' Otherwise cboBank is refilled with card choices.
                If VAR_KSNET_VALID_TF Then
                    cboBank.Enabled = False
                    cboCreditInstall.Enabled = True

                    chkPrintTF.Checked = True
                Else
                    cboBank.Items.Clear()
                    FUNC_COMBO.fnSetAutoComboCredit(cboBank, "카드 선택")
                    cboBank.Enabled = True
                    cboCreditInstall.Enabled = True
                End If

                ' For 카드 both receipt boxes are unchecked as well as disabled, so a receipt flag
                ' set earlier cannot carry over.
                chkCashReceiptTF.Checked = False
                chkCashReceiptTF.Enabled = False
                chkTaxReceiptTF.Checked = False
                chkTaxReceiptTF.Enabled = False

            ElseIf strPayMethod = "기타" Then
                cboBank.Items.Clear()
                FUNC_COMBO.fnSetAutoComboPayEtc(cboBank, "기타 선택")
                cboBank.Enabled = True
                cboCreditInstall.Enabled = False

                chkCashReceiptTF.Enabled = True
                chkTaxReceiptTF.Enabled = True
            Else
                ' Any other method string, such as 현금, disables both combos but leaves the receipt
                ' boxes usable.
                cboBank.Enabled = False
                cboCreditInstall.Enabled = False

                chkCashReceiptTF.Enabled = True
                chkTaxReceiptTF.Enabled = True
            End If

            ' The totals are recomputed because the point rate depends on strPayMethod.
            sbCalSumPrice()
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub chkCashReceiptTF_CheckedChanged() Handles chkCashReceiptTF.CheckedChanged
        If chkCashReceiptTF.Checked Then
            ' The consumer combo appears only when both flags are true. Unchecking the box always
            ' hides it.
            If VAR_KSNET_VALID_TF And My.Settings.CONFIG_KSCAT_PRINT_TF Then
                cboCashReceiptConsumer.Visible = True
                chkPrintTF.Checked = True
            Else
                cboCashReceiptConsumer.Visible = False
            End If
        Else
            cboCashReceiptConsumer.Visible = False
        End If

    End Sub

    Private Sub txtTakePrice_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtTakePrice.TextChanged
        ' Both values must be positive, otherwise the change box is cleared. For example, taking
        ' 50,000 against 43,000 shows 7,000 in blue, while taking 40,000 shows 금액 부족 in
        ' orange-red.
        If txtTakePrice.GetMoneyValue > 0 And intProductPayPrice > 0 Then
            Dim intChargePrice As Integer = 0

            If txtTakePrice.GetMoneyValue >= intProductPayPrice Then
                intChargePrice = txtTakePrice.GetMoneyValue - intProductPayPrice
                txtChargePrice.Text = RcUserLib.fnFormatComma(CStr(intChargePrice))
                txtChargePrice.ForeColor = Color.DodgerBlue
            Else
                txtChargePrice.Text = "금액 부족"
                txtChargePrice.ForeColor = Color.OrangeRed
            End If
        Else
            txtChargePrice.Text = ""
        End If
    End Sub

    Private Sub sbCalSumPrice()
        Dim intSumPrice As Long = txtSumPrice.GetMoneyValueInt
        Dim intSalePrice As Long = txtSalePrice.GetMoneyValueInt
        Dim intUnPayPrice As Long = txtUnPayPrice.GetMoneyValueInt

        Dim intPointMoney As Long = 0

        Try
            ' An empty point box is set to "0" before it is read.
            If txtMemberUsePoint.Text.Length = 0 Then
                txtMemberUsePoint.Text = "0"
            End If

            ' intProductPriceSum leaves points out, while intProductPayPrice also subtracts them.
            ' For example, 100,000 − 10,000 − 5,000 gives 85,000, and with 2,000 points it gives
            ' 83,000.
            intProductPriceSum = intSumPrice - intSalePrice - intUnPayPrice

            txtSumPrice.SetMoneyValue = CStr(intSumPrice)
            txtSalePrice.Text = RcUserLib.fnFormatComma(CStr(intSalePrice))
            txtUnPayPrice.Text = RcUserLib.fnFormatComma(CStr(intUnPayPrice))


            If chkPointUseTF.Checked Then
                intPayPoint = txtMemberUsePoint.GetMoneyValue
            Else
                intPayPoint = 0
            End If

            intProductPayPrice = intSumPrice - intSalePrice - intUnPayPrice - intPayPoint

            ' If chkAutoPointTF is unchecked, txtProductPoint keeps whatever it holds. 현금 and 무통장
            ' use the cash rate and all other methods use the credit rate, so 83,000 at a rate of
            ' 5 gives 4,150.
            If chkPointDepositTF.Checked Or chkPointReqTF.Checked Then
                If chkAutoPointTF.Checked Then
                    If strPayMethod = "현금" Or strPayMethod = "무통장" Then
                        intPointMoney = CLng(intProductPayPrice * VAR_POINT_CASH_PER / 100)
                    Else
                        intPointMoney = CLng(intProductPayPrice * VAR_POINT_CREDIT_PER / 100)
                    End If
                    txtProductPoint.SetMoneyValue = CStr(intPointMoney)
                End If
            Else
                intPointMoney = 0
                txtProductPoint.SetMoneyValue = CStr(intPointMoney)
            End If

            txtPayPrice.Text = RcUserLib.fnFormatComma(CStr(intProductPayPrice))

        Catch ex As Exception
            fnErrorReport(Me.Text, ex, "3")
        End Try
    End Sub
End Class
