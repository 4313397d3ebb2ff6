' A modal payment dialog takes a sale's amounts from its caller and lets the operator choose a
' payment method, point use, point deposit, receipts and dates. It hands those choices back
' through the public fnGet methods after it closes with DialogResult.OK. The constructor stores
' the amounts, and Load fills the combos and gates controls by member key and payment settings.
' For a positive member key, update_member reads the point balance and the stored method, then
' clicks the matching method button. Every method button goes through sbPayMethodChange, which
' reconfigures the controls and reruns sbCalSumPrice and sbCalSumPoint; point edits rerun them
' too, and intPricePay is the shared amount the validation, change and installment rules read.
Imports RiverControl

Public Class frmMemberPaymentAddMethod
    Inherits RenriLia.frm00ShowDialog


    ''' <summary>
    ''' Member key from the caller. -1 locks the point options in Load, and only values above zero
    ''' load member data and save the checkbox settings.
    ''' </summary>
    Private intMemberKey As Integer = 0
    ''' <summary>
    ''' Member's point balance. It stays 0 unless update_member reads it, so without the lookup any
    ''' positive point entry exceeds it.
    ''' </summary>
    Private intMemberPoint As Integer = 0
    ''' <summary>
    ''' Gross total. The constructor adds the sale and uncollected amounts back onto the pay amount,
    ''' and sbCalSumPrice subtracts them again.
    ''' </summary>
    Private intPriceSum As Integer = 0
    Private intPriceSale As Integer = 0
    Private intPriceUncollect As Integer = 0
    ''' <summary>
    ''' Amount still to pay after the sale amount, uncollected amount and used points. It starts as
    ''' the caller's PriceSum and is recomputed by sbCalSumPrice, so it goes negative when points
    ''' exceed the rest.
    ''' </summary>
    Private intPricePay As Integer = 0
    ''' <summary>
    ''' Base amount that the automatic point percentage is applied to in sbCalSumPoint.
    ''' </summary>
    Private intPricePoint As Integer = 0
    ''' <summary>
    ''' Fixed points added to every deposit, with or without the automatic part.
    ''' </summary>
    Private intProductPoint As Integer = 0

    Private strEtcMemo As String = ""
    ''' <summary>
    ''' Current method string, set by the button handlers and read by sbPayMethodChange, the
    ''' installment rule and the point-rate choice. It starts as the string btnPayMethod1 sets.
    ''' </summary>
    Private strPayMethod As String = "현금"


    Public Sub New(MemberKey As Integer, PriceSum As Integer, PriceSale As Integer, PriceUncollect As Integer, PricePoint As Integer, ProductPoint As Integer, EtcMemo As String)

        ' 디자이너에서 이 호출이 필요합니다.
        InitializeComponent()

        intMemberKey = MemberKey
        ' Example: PriceSum 30000, PriceSale 5000 and PriceUncollect 2000 give intPriceSum 37000.
        ' sbCalSumPrice then shows -5000 and -2000 and returns to a pay amount of 37000 - 5000 -
        ' 2000 = 30000 while no points are used.
        intPriceSum = PriceSum + PriceSale + PriceUncollect : intPriceSale = PriceSale
        intPriceUncollect = PriceUncollect
        intPricePay = PriceSum
        intPricePoint = PricePoint
        intProductPoint = ProductPoint
        strEtcMemo = EtcMemo

    End Sub

    Private Sub frmMemberPaymentAddMethod_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        FUNC_COMBO.fnSetAutoComboLoginUserName(cboPaymentUserName, "미지정", True)
        FUNC_COMBO.fnSetAutoComboCredit(cboBank, "카드 선택")
        FUNC_COMBO.fnSetAutoComboPayCreditInstall(cboCreditInstall, "")

        ' Keys are minutes, so 1440 * 3 = 4320 is three days. Key 0 is the placeholder that
        ' fnFormValidCheck rejects for the request method.
        cboPayExpDate.Items.Add(New RcCode("결제기간", 0))
        cboPayExpDate.Items.Add(New RcCode("10분", 10))
        cboPayExpDate.Items.Add(New RcCode("1시간", 60))
        cboPayExpDate.Items.Add(New RcCode("3시간", 180))
        cboPayExpDate.Items.Add(New RcCode("6시간", 360))
        cboPayExpDate.Items.Add(New RcCode("1일", 1440))
        cboPayExpDate.Items.Add(New RcCode("3일", 1440 * 3))
        cboPayExpDate.Items.Add(New RcCode("5일", 1440 * 5))
        cboPayExpDate.Items.Add(New RcCode("7일", 1440 * 7))
        cboPayExpDate.Items.Add(New RcCode("10일", 1440 * 10))
        cboPayExpDate.SelectedIndex = 0

        ' The keys of these two items are what fnGetCashReceiptConsumer returns for the selected
        ' receipt purpose.
        cboCashReceiptConsumer.Items.Add(New RcCode("소비자소득공제", "0"))
        cboCashReceiptConsumer.Items.Add(New RcCode("사업자지출증빙", "1"))
        cboCashReceiptConsumer.SelectedIndex = 0

        cboPaymentUserName.Text = VARS_LOGIN_USER_NAME

        ' Point deposit and receipt printing start from the saved settings, which btnOk_Click
        ' writes back only for a positive member key.
        chkPointDepositTF.Checked = My.Settings.CONFIG_PAYMENT_POINT_TF

        chkPrintTF.Checked = My.Settings.CONFIG_PRINT_RECEIPT_TF

        If VARS_MENUUSE.VARS_USE_POINT_TF = False Then
            txtMemberUsePoint.Enabled = False
            chkPointDepositTF.Enabled = False
            chkAutoPointTF.Enabled = False
        End If

        ' With key -1, point use and manual deposit are locked off and the automatic point is
        ' forced on. When VARS_APP_USE_TF is set, chkPointReqTF replaces both deposit boxes and
        ' starts checked.
        If intMemberKey = -1 Then
            chkPointUseTF.Checked = False
            chkPointUseTF.Enabled = False

            chkPointDepositTF.Checked = False
            chkPointDepositTF.Enabled = False
            chkAutoPointTF.Checked = True
            chkAutoPointTF.Enabled = False

            If VARS_APP_POINT.VARS_APP_USE_TF Then
                chkPointDepositTF.Visible = False
                chkAutoPointTF.Visible = False
                chkPointReqTF.Visible = True
                chkPointReqTF.Checked = True
            End If
        Else
            If frmKioskPayment.fnValidKiosk() Then
                btnPointDepositFixed.Visible = True
            End If
        End If


        ' The consumer combo shows only when one of the two payment settings is present and the
        ' cash receipt box is checked. chkCashReceiptTF_CheckedChanged keeps this in step later.
        If VARS_KSNET.VAR_KSNET_VALID_TF Or VARS_KSNET.VAR_INNOPAY_MID.Length > 0 Then
            If chkCashReceiptTF.Checked = True Then
                cboCashReceiptConsumer.Visible = True
            End If
        Else
            cboCashReceiptConsumer.Visible = False
        End If


        If VARS_KSNET.VAR_INNOPAY_MID.Length > 0 Then
            pnlInnoPayOn.Visible = True
            btnInnoPayReq.Visible = True
        Else
            pnlInnoPayOn.Visible = False
            btnInnoPayReq.Visible = False
        End If

        txtMemo.Text = strEtcMemo

        ' Totals are computed before member data loads. The button click inside update_member
        ' recomputes them once the balance is known.
        sbCalSumPrice()
        sbCalSumPoint()

        ' Zero and negative keys skip the lookup, leaving the balance at 0.
        If intMemberKey > 0 Then
            update_member()
        End If


    End Sub
    ''' <summary>
    ''' Reads the member's point balance and payment info for the logged-in user. It selects the
    ''' method by clicking its button, so sbPayMethodChange and the totals run as they would for a
    ''' user click.
    ''' </summary>
    Private Sub update_member()
        Try
            Me.Cursor = Cursors.WaitCursor

            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_PAYMENT_SELECT_PAYINFO",
                                      New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                      New SqlClient.SqlParameter("@MemberKey", intMemberKey))
            If dt.Rows.Count > 0 Then

                ' Each row overwrites the same fields, so with several rows the last one decides
                ' the balance, method and bank.
                For Each dr As DataRow In dt.Rows

                    intMemberPoint = dr("MemberPoint")
                    txtMemberPoint.SetMoneyValue = intMemberPoint

                    ' The Visible test keeps this click from applying when Load hid the request
                    ' button because VAR_INNOPAY_MID is empty.
                    If CType(dr("InnoPayTF"), Boolean) = True And btnInnoPayReq.Visible = True Then
                        btnInnoPayReq.PerformClick()
                    Else

                        ' A method string matching none of the four cases leaves the current
                        ' method in place.
                        Select Case dr("PayMethod").ToString
                            Case "현금"
                                btnPayMethod1.PerformClick()
                            Case "카드"
                                btnPayMethod2.PerformClick()
                            Case "무통장"
                                btnPayMethod3.PerformClick()
                            Case "기타"
                                btnPayMethod4.PerformClick()
                        End Select

                    End If

                    ' Set after the click because sbPayMethodChange may clear and refill cboBank.
                    cboBank.Text = dr("PayBank").ToString
                Next
            End If

        Catch ex As Exception
            ' Errors are reported with the procedure name, and the dialog stays open with whatever
            ' was loaded.
            FUNC_COMMON.fnErrorReport(Me.Text, ex, "CS_MEMBER_PAYMENT_SELECT_PAYINFO")
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Locks the form before checking so nothing changes while a prompt is open. On False the
    ''' caller unlocks it, and on True the dialog closes; the rules run in order and the first
    ''' failure returns.
    ''' </summary>
    Private Function fnFormValidCheck() As Boolean

        pnlMain.Enabled = False
        pnlPoint.Enabled = False
        pnlReceipt.Enabled = False
        pnlCharge.Enabled = False
        btnOk.Enabled = False
        btnCancel.Enabled = False


        If chkPointUseTF.Checked = True Then
            If txtMemberUsePoint.GetMoneyValue = 0 Then
                ShowMsg("사용할 " & CUSTOM_NAME_MEMBERPOINT & "을(를) 입력하여 주세요.", MsgBoxStyle.Exclamation)
                Return False
            ElseIf txtMemberUsePoint.GetMoneyValue > intMemberPoint Then
                ShowMsg("회원의 " & CUSTOM_NAME_MEMBERPOINT & " 보다 더 많은 " & CUSTOM_NAME_MEMBERPOINT & "(을)를 입력하였습니다.", MsgBoxStyle.Exclamation)
                Return False
            ElseIf txtMemberUsePoint.GetMoneyValue > 0 And intPricePay < 0 Then
                ShowMsg("전체 구매 비용보다 더 많은 " & CUSTOM_NAME_MEMBERPOINT & "(을)를 입력하였습니다.", MsgBoxStyle.Exclamation)
                Return False
            End If
        End If

        ' A negative total passes only after the user answers Yes.
        If intPricePay < 0 Then
            If ShowMsg("결제 금액이 마이너스입니다. 그대로 판매 등록을 하시겠습니까?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo) = DialogResult.No Then
                Return False
            End If
        End If

        ' Card installments need a pay amount of at least 50000; keys 0 and 1 always pass.
        ' Example: 30000 with key 3 is rejected, while 50000 with key 3 passes. sbCalSumPrice
        ' applies the same rule to disable OK early.
        If strPayMethod = "카드" And intPricePay < 50000 And cboCreditInstall.fnGetSelectedKey > 1 Then
            ShowMsg("5만원 미만 결제시 할부를 할 수 없습니다.", MsgBoxStyle.Exclamation)
            Return False
        End If

        If chkCashReceiptTF.Checked = True And chkTaxReceiptTF.Checked = True Then
            If ShowMsg("현금영수증과 세금계산서를 동시에 선택하였습니다. 계속하시겠습니까?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo) = DialogResult.No Then
                Return False
            End If
        End If

        ' For the method set by btnInnoPayReq with the cash-credit box checked, an expiry period
        ' other than the placeholder is required.
        If strPayMethod = "이노페이" Then
            If chkCashCreditTF.Checked Then
                If cboPayExpDate.fnGetSelectedKey = 0 Then
                    ShowMsg("결제 유효기간을 선택하여 주세요.", MsgBoxStyle.Exclamation)
                    Return False
                End If
            End If

        End If


        Return True

    End Function

    ''' <summary>
    ''' On a failed check every panel and both buttons are unlocked again so the user can correct
    ''' the input.
    ''' </summary>
    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        If fnFormValidCheck() = False Then
            pnlMain.Enabled = True
            pnlPoint.Enabled = True
            pnlReceipt.Enabled = True
            pnlCharge.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True

            Return
        End If

        ' Settings persist only for positive member keys, so other sales leave the saved defaults
        ' alone.
        If intMemberKey > 0 Then
            My.Settings.CONFIG_PAYMENT_POINT_TF = chkPointDepositTF.Checked
            My.Settings.CONFIG_PRINT_RECEIPT_TF = chkPrintTF.Checked
            My.Settings.Save()
        End If

        ' Setting DialogResult closes the modal form, and the caller then reads the results
        ' through the fnGet methods.
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    ''' <summary>
    ''' Pushes the current deposit amount to the kiosk form. Load shows this button only for keys
    ''' other than -1 when fnValidKiosk is true.
    ''' </summary>
    Private Sub btnPointDepositFixed_Click(sender As Object, e As EventArgs) Handles btnPointDepositFixed.Click
        If frmKioskPayment.fnValidKiosk Then
            frmKioskPayment.fnSetPointDeposit(txtPointDeposit.GetMoneyValueInt)
        End If
    End Sub

    Public Function fnGetPayMethod() As String
        Return strPayMethod
    End Function
    ''' <summary>
    ''' Changes only the stored string, without updating the buttons or controls the way the method
    ''' buttons do.
    ''' </summary>
    Public Sub fnSetPayMethod(strValue As String)
        strPayMethod = strValue
    End Sub
    ''' <summary>
    ''' Returns the typed amount even when chkPointUseTF is off, although unchecking that box sets
    ''' the amount to 0.
    ''' </summary>
    Public Function fnGetPayPoint() As Integer
        Return txtMemberUsePoint.GetMoneyValueInt
    End Function

    Public Function fnGetBank() As String
        Return RcCode.fnGetComboTextValue(cboBank)
    End Function
    Public Function fnGetCreditInstall() As Integer
        Return cboCreditInstall.fnGetSelectedKey
    End Function

    Public Sub fnSetCreditInstall(intValue As Integer)
        cboCreditInstall.fnSetKey("") = intValue
    End Sub

    ''' <summary>
    ''' Takes the date from one picker and the hour and minute from the other, with seconds zeroed.
    ''' </summary>
    Public Function fnGetSellDate() As DateTime
        Return New DateTime(dtpSellDate.Value.Year, dtpSellDate.Value.Month, dtpSellDate.Value.Day, dtpSellTime.Value.Hour, dtpSellTime.Value.Minute, 0)
    End Function
    Public Function fnGetPayDate() As DateTime
        Return New DateTime(dtpPayDate.Value.Year, dtpPayDate.Value.Month, dtpPayDate.Value.Day, dtpPayTime.Value.Hour, dtpPayTime.Value.Minute, 0)
    End Function

    Public Function fnGetPaymentUserName() As String
        Return RcCode.fnGetComboTextValue(cboPaymentUserName)
    End Function

    ''' <summary>
    ''' Returns the GcmRegId code of the selected user item. It returns an empty string when nothing
    ''' is selected or the item has no such code.
    ''' </summary>
    Public Function fnGetPaymentUserRegId() As String

        If cboPaymentUserName.SelectedIndex > -1 Then
            If RcCode.fnCtype(cboPaymentUserName.SelectedItem).fnCodeExists("GcmRegId") Then
                Return RcCode.fnCtype(cboPaymentUserName.SelectedItem).fnCode("GcmRegId").ToString()
            End If
        End If

        Return ""
    End Function


    Public Function fnGetEtcMemo() As String


        Return txtMemo.Text

    End Function
    ''' <summary>
    ''' Minutes from the expiry list, or 0 when the placeholder is selected.
    ''' </summary>
    Public Function fnGetPayExpDate() As Integer
        Return cboPayExpDate.fnGetSelectedKey
    End Function
    Public Function fnGetDepositPoint() As Integer
        Return txtPointDeposit.GetMoneyValueInt
    End Function

    Public Function fnGetPointReqTF() As Boolean
        Return chkPointReqTF.Checked
    End Function

    Public Function fnGetCashCreditTF() As Boolean
        Return chkCashCreditTF.Checked
    End Function
    Public Function fnGetCashReceiptTF() As Boolean
        Return chkCashReceiptTF.Checked
    End Function

    Public Function fnGetCashReceiptConsumer() As Integer
        Return cboCashReceiptConsumer.fnGetSelectedKey
    End Function

    Public Function fnGetTaxReceiptTF() As Boolean
        Return chkTaxReceiptTF.Checked
    End Function

    Public Function fnGetPrintTF() As Boolean
        Return chkPrintTF.Checked
    End Function


    ''' <summary>
    ''' The four method buttons and the request button work as one exclusive group. Each handler
    ''' sets the method string, lights only its own button and reconfigures the form through
    ''' sbPayMethodChange.
    ''' </summary>
    Private Sub btnPayMethod1_Click(sender As Object, e As EventArgs) Handles btnPayMethod1.Click
        strPayMethod = "현금"
        btnPayMethod1.SetOnOff = True
        btnPayMethod2.SetOnOff = False
        btnPayMethod3.SetOnOff = False
        btnPayMethod4.SetOnOff = False
        btnInnoPayReq.SetOnOff = False
        sbPayMethodChange()
    End Sub
    Private Sub btnPayMethod2_Click(sender As Object, e As EventArgs) Handles btnPayMethod2.Click
        strPayMethod = "카드"
        btnPayMethod1.SetOnOff = False
        btnPayMethod2.SetOnOff = True
        btnPayMethod3.SetOnOff = False
        btnPayMethod4.SetOnOff = False
        btnInnoPayReq.SetOnOff = False
        sbPayMethodChange()
    End Sub
    Private Sub btnPayMethod3_Click(sender As Object, e As EventArgs) Handles btnPayMethod3.Click
        strPayMethod = "무통장"
        btnPayMethod1.SetOnOff = False
        btnPayMethod2.SetOnOff = False
        btnPayMethod3.SetOnOff = True
        btnPayMethod4.SetOnOff = False
        btnInnoPayReq.SetOnOff = False
        sbPayMethodChange()
    End Sub

    Private Sub btnPayMethod4_Click(sender As Object, e As EventArgs) Handles btnPayMethod4.Click
        strPayMethod = "기타"
        btnPayMethod1.SetOnOff = False
        btnPayMethod2.SetOnOff = False
        btnPayMethod3.SetOnOff = False
        btnPayMethod4.SetOnOff = True
        btnInnoPayReq.SetOnOff = False
        sbPayMethodChange()
    End Sub

    ''' <summary>
    ''' Also hides pnlInnoPayOn once this method is chosen.
    ''' </summary>
    Private Sub btnInnoPayReq_Click(sender As Object, e As EventArgs) Handles btnInnoPayReq.Click
        strPayMethod = "이노페이"
        pnlInnoPayOn.Visible = False
        btnPayMethod1.SetOnOff = False
        btnPayMethod2.SetOnOff = False
        btnPayMethod3.SetOnOff = False
        btnPayMethod4.SetOnOff = False
        btnInnoPayReq.SetOnOff = True
        sbPayMethodChange()
    End Sub

    ''' <summary>
    ''' Sets which controls apply to the current method and refills cboBank with that method's list.
    ''' It then recomputes totals and points, because the installment rule and the point rate depend
    ''' on the method.
    ''' </summary>
    Private Sub sbPayMethodChange()
        Try
            If strPayMethod = "무통장" Then
                cboBank.Items.Clear()
                FUNC_COMBO.fnSetAutoComboBank(cboBank, "은행 선택")
                cboBank.Enabled = True
                cboCreditInstall.Enabled = False
                chkCashReceiptTF.Enabled = True
                chkTaxReceiptTF.Enabled = True
                cboPayExpDate.Visible = False
            ElseIf strPayMethod = "카드" Then

                ' When VAR_KSNET_VALID_TF is set, the bank combo is locked and only installments
                ' stay editable.
                If VARS_KSNET.VAR_KSNET_VALID_TF Then
                    cboBank.Enabled = False
                    cboCreditInstall.Enabled = True
                Else
                    cboBank.Items.Clear()
                    FUNC_COMBO.fnSetAutoComboCredit(cboBank, "카드 선택")
                    cboBank.Enabled = True
                    cboCreditInstall.Enabled = True
                End If
                ' Card and the request method clear and lock both receipt boxes. Unchecking the
                ' cash receipt box also hides the consumer combo through its handler.
                chkCashReceiptTF.Checked = False
                chkCashReceiptTF.Enabled = False
                chkTaxReceiptTF.Checked = False
                chkTaxReceiptTF.Enabled = False
                cboPayExpDate.Visible = False
            ElseIf strPayMethod = "기타" Then
                cboBank.Items.Clear()
                FUNC_COMBO.fnSetAutoComboPayEtc(cboBank, "기타 선택")
                cboBank.Enabled = True
                cboCreditInstall.Enabled = False
                chkCashReceiptTF.Enabled = True
                chkTaxReceiptTF.Enabled = True
                cboPayExpDate.Visible = False
            ElseIf strPayMethod = "이노페이" Then
                cboBank.Enabled = False
                cboCreditInstall.Enabled = False
                chkCashReceiptTF.Checked = False
                chkCashReceiptTF.Enabled = False
                chkTaxReceiptTF.Checked = False
                chkTaxReceiptTF.Enabled = False
                cboPayExpDate.Visible = True
            Else
                cboBank.Enabled = False
                cboCreditInstall.Enabled = False
                chkCashReceiptTF.Enabled = True
                chkTaxReceiptTF.Enabled = True
                cboPayExpDate.Visible = False
            End If

            sbCalSumPrice()
            sbCalSumPoint()

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try


    End Sub

    ''' <summary>
    ''' The expiry combo is editable only while the cash-credit box is checked.
    ''' </summary>
    Private Sub chkCashCreditTF_CheckedChanged() Handles chkCashCreditTF.CheckedChanged
        cboPayExpDate.Enabled = chkCashCreditTF.Checked

    End Sub

    Private Sub chkCashReceiptTF_CheckedChanged() Handles chkCashReceiptTF.CheckedChanged

        If chkCashReceiptTF.Checked Then
            If VARS_KSNET.VAR_KSNET_VALID_TF Or VARS_KSNET.VAR_INNOPAY_MID.Length > 0 Then
                cboCashReceiptConsumer.Visible = True
            Else
                cboCashReceiptConsumer.Visible = False
            End If
        Else
            cboCashReceiptConsumer.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Shows the gross, sale and uncollected amounts, negating the last two, and recomputes
    ''' intPricePay; points count only while chkPointUseTF is checked. It then enables or disables
    ''' OK and, on a kiosk, mirrors the used points.
    ''' </summary>
    Private Sub sbCalSumPrice()
        Try

            txtSumPrice.Text = RcUserLib.fnFormatComma(intPriceSum)
            txtSalePrice.Text = RcUserLib.fnFormatComma(intPriceSale * -1)
            txtPayUncollect.Text = RcUserLib.fnFormatComma(intPriceUncollect * -1)
            Dim intPointUse As Integer = 0
            If chkPointUseTF.Checked Then
                intPointUse = txtMemberUsePoint.GetMoneyValueInt
            End If

            intPricePay = intPriceSum - intPriceSale - intPriceUncollect - intPointUse
            txtPayPrice.Text = RcUserLib.fnFormatComma(intPricePay)
            ' The balance test runs first, so its message wins when both errors apply. OK turns
            ' back on only when neither applies.
            If intMemberPoint < txtMemberUsePoint.GetMoneyValueInt Then
                rcPriceError.Visible = True
                rcPriceError.fnSetText = "보유한 포인트보다 많은 포인트를 입력했습니다."
                btnOk.Enabled = False
            ElseIf strPayMethod = "카드" And intPricePay < 50000 And cboCreditInstall.fnGetSelectedKey > 1 Then
                rcPriceError.Visible = True
                rcPriceError.fnSetText = "카드 결제 5만원 미만시 할부를 할 수 없습니다."
                btnOk.Enabled = False
            Else
                rcPriceError.Visible = False
                btnOk.Enabled = True
            End If

            If frmKioskPayment.fnValidKiosk Then
                If chkPointUseTF.Checked Then
                    frmKioskPayment.fnSetPointUse(txtMemberUsePoint.GetMoneyValueInt)
                Else
                    frmKioskPayment.fnSetPointUse(0)
                End If
            End If


        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try


    End Sub

    ''' <summary>
    ''' Each change to the used points recomputes both the pay amount and the deposit, because the
    ''' deposit base subtracts used points.
    ''' </summary>
    Private Sub txtPayCash_TextChanged(sender As Object, e As EventArgs) Handles txtMemberUsePoint.TextChanged
        sbCalSumPrice()
        sbCalSumPoint()
    End Sub

    ''' <summary>
    ''' Checking the box fills in the most points usable, the smaller of balance and pay amount.
    ''' Example: balance 8000 with pay 5000 gives 5000, and balance 3000 gives 3000. intPricePay has
    ''' no points subtracted yet because the last calculation ran with the box unchecked.
    ''' </summary>
    Private Sub chkPointUseTF_CheckedChanged() Handles chkPointUseTF.CheckedChanged

        txtMemberUsePoint.Enabled = chkPointUseTF.Checked

        If chkPointUseTF.Checked Then
            If intMemberPoint > intPricePay Then
                txtMemberUsePoint.SetMoneyValue = intPricePay
            Else
                txtMemberUsePoint.SetMoneyValue = intMemberPoint
            End If
        Else
            txtMemberUsePoint.SetMoneyValue = 0
        End If
        sbCalSumPrice()


    End Sub

    ''' <summary>
    ''' Automatic mode makes the deposit read-only. Turning it off clears the field, then
    ''' sbCalSumPoint writes intProductPoint back.
    ''' </summary>
    Private Sub chkAutoPointTF_CheckedChanged() Handles chkAutoPointTF.CheckedChanged

        txtPointDeposit.ReadOnly = chkAutoPointTF.Checked

        If chkAutoPointTF.Checked = False Then
            txtPointDeposit.SetMoneyValue = 0
        End If

        sbCalSumPoint()
    End Sub

    ''' <summary>
    ''' The automatic option and the deposit field are usable only while the deposit box is checked.
    ''' </summary>
    Private Sub chkPointDepositTF_CheckedChanged() Handles chkPointDepositTF.CheckedChanged
        chkAutoPointTF.Enabled = chkPointDepositTF.Checked
        txtPointDeposit.Enabled = chkPointDepositTF.Checked
        sbCalSumPoint()
    End Sub

    ''' <summary>
    ''' The deposit is intProductPoint plus, in automatic mode, the method's percentage of the base.
    ''' It is 0 when neither the deposit box nor the request box is checked. The 현금 and 무통장 methods
    ''' use VAR_POINT_CASH_PER, and every other method uses VAR_POINT_CREDIT_PER.
    ''' </summary>
    Private Sub sbCalSumPoint()

        Dim CalAutoPoint As Long = 0

        If chkPointDepositTF.Checked Or chkPointReqTF.Checked Then
            If chkAutoPointTF.Checked Then
                If strPayMethod = "현금" Or strPayMethod = "무통장" Then
                    '포인트 = (계산된 상품 금액 - 사용 포인트) * 적립퍼센트
                    CalAutoPoint = (intPricePoint - txtMemberUsePoint.GetMoneyValueInt) * VAR_POINT_CASH_PER / 100
                Else
                    CalAutoPoint = (intPricePoint - txtMemberUsePoint.GetMoneyValueInt) * VAR_POINT_CREDIT_PER / 100
                End If

            End If
            ' Example: intPricePoint 20000, 2000 points used and a rate of 5 give 18000 * 5 / 100
            ' = 900, and with intProductPoint 100 the field shows 1000. The / is not integer
            ' division, so the result is rounded when stored in the Long.
            txtPointDeposit.SetMoneyValue = intProductPoint + CalAutoPoint
        Else
            txtPointDeposit.SetMoneyValue = 0

        End If


    End Sub

    ''' <summary>
    ''' Change is shown only when both the received amount and the pay amount are above zero.
    ''' Example: pay 27000 and received 30000 show 3000, while received 20000 shows the shortage
    ''' text.
    ''' </summary>
    Private Sub txtTakePrice_TextChanged(sender As Object, e As EventArgs) Handles txtTakePrice.TextChanged

        If txtTakePrice.GetMoneyValueInt > 0 And intPricePay > 0 Then

            Dim intChargePrice As Integer = 0

            If txtTakePrice.GetMoneyValueInt >= intPricePay Then
                intChargePrice = txtTakePrice.GetMoneyValueInt - intPricePay
                txtChargePrice.Text = RcUserLib.fnFormatComma(intChargePrice)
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
    ''' While the box is checked, the pay pickers are locked and copy the sale date and time.
    ''' sbSameAccountDate keeps them following later edits.
    ''' </summary>
    Private Sub chkSameAccountDateTF_CheckedChanged() Handles chkSameAccountDateTF.CheckedChanged
        dtpPayDate.Enabled = (chkSameAccountDateTF.Checked = False)
        dtpPayTime.Enabled = (chkSameAccountDateTF.Checked = False)

        If chkSameAccountDateTF.Checked Then
            dtpPayDate.Value = dtpSellDate.Value
            dtpPayTime.Value = dtpSellTime.Value
        End If

    End Sub

    ''' <summary>
    ''' A change to either sale picker re-syncs the pay date and time when the same-date box is
    ''' checked.
    ''' </summary>
    Private Sub dtpSellDate_ValueChanged(sender As Object, e As EventArgs) Handles dtpSellDate.ValueChanged
        sbSameAccountDate()
    End Sub

    Private Sub dtpSellTime_ValueChanged(sender As Object, e As EventArgs) Handles dtpSellTime.ValueChanged
        sbSameAccountDate()
    End Sub

    Private Sub sbSameAccountDate()
        If chkSameAccountDateTF.Checked Then
            dtpPayDate.Value = dtpSellDate.Value
            dtpPayTime.Value = dtpSellTime.Value
        End If
    End Sub

End Class
