' Runs the simple member payment dialog: it loads defaults and the member's last payment info,
' validates the entry, then either sends the charge to the ksnet terminal object or registers the
' sale directly through sbPayProcess. Load must finish before the form is used, because it creates
' ksnet and sets the member state that validation reads. On OK, btnOk_Click calls
' fnFormValidCheck, splits the entered price into cash or card, and then calls sbPaymentCheck.
' That method fills ksnet from the form and decides whether a terminal request is needed. The
' validation disables the panels and buttons, and a Finally block restores them.
Imports System.Data.SqlClient
Imports RiverControl

Partial Public Class frmMemberPaymentAddSimple
    Inherits RenriLia.frm00ShowDialog

    ''' <summary>
    ''' The key is only stored here. Load treats -1 as a case with no coupons and no point deposit.
    ''' </summary>
    Public Sub New(MemberKey As Integer)

        ' 디자이너에서 이 호출이 필요합니다.
        InitializeComponent()

        ' InitializeComponent() 호출 뒤에 초기화 코드를 추가하세요.
        intMemberKey = MemberKey

    End Sub
    ''' <summary>
    ''' Each handler in the class reads this key, and ksnet is given it before a terminal request.
    ''' </summary>
    Dim intMemberKey As Integer = 0
    Dim intMemberPaymentKey As Integer = 0

    Dim intProductKey As Integer = 0
    ''' <summary>
    ''' Holds one of the four method strings that the PayMethod switch in update_member selects; the
    ''' card value sends the amount to intPayCredit.
    ''' </summary>
    Dim strPayMethod As String = "현금"
    Dim intPayCash As Integer = 0
    Dim intPayCredit As Integer = 0
    Dim intPriceTaxFree As Integer = 0
    Dim intProductPriceSum As Long = 0
    Dim intProductPayPrice As Long = 0
    Dim intPayPoint As Long = 0
    Dim intCouponKey As Integer = 0
    Dim intCouponNumberKey As Integer = 0

    Dim intKsCatKey As Integer = 0
    ''' <summary>
    ''' Stays False while update_member fires the pay-method button clicks, so handlers can tell
    ''' load-time clicks from user clicks.
    ''' </summary>
    Dim FORM_LOAD_COMPLETE_TF As Boolean = False
    Private Sub frmMemberPaymentAddSimple_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call sbInitCombo()

        cboPaymentUserName.Text = VARS_LOGIN_USER_NAME

        ' The point-deposit and receipt-print defaults come from user settings, and the member
        ' checks below can override them.
        chkPointDepositTF.Checked = My.Settings.CONFIG_PAYMENT_POINT_TF
        chkPrintTF.Checked = My.Settings.CONFIG_PRINT_RECEIPT_TF

        ksnet = New KsNetPrint(Me.Handle)

        '포스 연동 체크
        If VAR_KSNET_VALID_TF Then
            ' The icon shows whether the terminal port opened, and it appears only when terminal
            ' use is enabled at all.
            If ksnet.fnGetPortOpenTF Then
                lblPosModeStatus.Image = My.Resources.pos_on
            Else
                lblPosModeStatus.Image = My.Resources.pos_off
            End If
            lblPosModeStatus.Visible = True
        Else
            lblPosModeStatus.Visible = False
        End If

        ' With the point feature off, every point-related input is locked, whatever the member's
        ' balance.
        If Not VARS_MENUUSE.VARS_USE_POINT_TF Then
            txtMemberUsePoint.Enabled = False
            chkPointUseTF.Enabled = False
            txtProductPoint.Enabled = False
            chkPointDepositTF.Enabled = False
            chkAutoPointTF.Enabled = False
        End If

        Call update_member()

        FORM_LOAD_COMPLETE_TF = True

        Call UcSideMemberInfo1.sbSetMemberInfo("A", intMemberKey)
        Call UcSideMemberInfo1.sbSetSmsSend("판매 등록 알림", True)

        ' Using points is only possible when the member's balance is nonzero and the feature is
        ' on.
        If UcSideMemberInfo1.fnGetMemberPoint() = 0 Then
            chkPointUseTF.Enabled = False
        Else
            chkPointUseTF.Enabled = VARS_MENUUSE.VARS_USE_POINT_TF
        End If

        ' A member key of -1 disables coupons and point deposit and forces automatic points.
        If intMemberKey = -1 Then
            btnCouponApply.Enabled = False
            chkPointDepositTF.Checked = False
            chkPointDepositTF.Enabled = False
            chkAutoPointTF.Checked = True
            chkAutoPointTF.Enabled = False

            ' When app points are on, the request checkbox takes the place of the hidden deposit
            ' and auto checkboxes.
            If VARS_APP_POINT.VARS_APP_USE_TF Then
                chkPointDepositTF.Visible = False
                chkAutoPointTF.Visible = False

                chkPointReqTF.Visible = True
                chkPointReqTF.Checked = True
            End If
        End If

        ' The side control reports -2 for a deleted member, so the dialog closes with Cancel
        ' during load.
        If UcSideMemberInfo1.fnGetMemberKey = -2 Then
            Call FUNC_MSGBOX.ShowMsg("선택한 회원은 삭제되었습니다. 이 창을 종료합니다.", vbExclamation)
            Me.DialogResult = DialogResult.Cancel
            Me.Close()
        End If

        btnOk.Focus()
    End Sub

    Private Sub sbInitCombo()
        Call FUNC_COMBO.fnSetAutoComboShop(Me.cboShopKey, "")

        ' The shop selector appears only when there is more than one shop to choose from, and it
        ' replaces the form title. The current shop is preselected only when its key is positive.
        If Me.cboShopKey.Items.Count > 1 Then
            If VARS_SHOP_KEY > 0 Then
                Me.cboShopKey.fnSetKey("") = CStr(VARS_SHOP_KEY)
            End If

            Me.lblShopKey.Visible = True
            Me.cboShopKey.Visible = True
            Me.lblFormTitle.Visible = False
        End If

        Call FUNC_COMBO.fnSetAutoComboPayCreditInstall(Me.cboCreditInstall, "")
        Call FUNC_COMBO.fnSetAutoComboLoginUserName(Me.cboPaymentUserName, "미지정", True)

        ' The keys "0" and "1" become ksnet.intConsumer through fnGetSelectedKey in
        ' sbPaymentCheck.
        Me.cboCashReceiptConsumer.Items.Add(New RiverControl.RcCode("소비자소득공제", "0"))
        Me.cboCashReceiptConsumer.Items.Add(New RiverControl.RcCode("사업자지출증빙", "1"))
        Me.cboCashReceiptConsumer.SelectedIndex = 0

    End Sub

    Private Sub update_member()
        Try
            Me.Cursor = Cursors.WaitCursor

            ' Reads the member's stored pay info for the logged-in user, and for each row it
            ' clicks the matching method button and fills the title and bank.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN,
                                            "CS_MEMBER_PAYMENT_SELECT_PAYINFO",
                                            {
                                                New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                                New SqlParameter("@MemberKey", intMemberKey)
                                            }
                                            )

            If dt.Rows.Count > 0 Then
                ' When several rows come back, the last row's values are the ones that remain. An
                ' unknown PayMethod leaves the current method unchanged.
                For Each dr As DataRow In dt.Rows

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

                    txtProductTitle.Text = dr("ProductName").ToString
                    cboBank.Text = dr("PayBank").ToString
                Next

            End If
        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Text, ex, "CS_MEMBER_PAYMENT_SELECT_PAYINFO")
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Function fnFormValidCheck() As Boolean
        ' The inputs are locked before any prompt. A False return leaves them locked, so the
        ' caller must re-enable them.
        pnlMain.Enabled = False
        pnlPayment.Enabled = False
        btnOk.Enabled = False
        btnCancel.Enabled = False

        If chkPointUseTF.Checked Then
            If txtMemberUsePoint.GetMoneyValue = 0 Then
                Call FUNC_MSGBOX.ShowMsg("사용할 " & CUSTOM_NAME_MEMBERPOINT & "을(를) 입력하여 주세요.", vbExclamation)

                Return False
            End If

            ' Points used must be nonzero, no more than the member's balance and no more than
            ' intProductPriceSum.
            If txtMemberUsePoint.GetMoneyValue > UcSideMemberInfo1.fnGetMemberPoint() Then
                Call FUNC_MSGBOX.ShowMsg("회원의 " & CUSTOM_NAME_MEMBERPOINT & " 보다 더 많은 " & CUSTOM_NAME_MEMBERPOINT & "(을)를 입력하였습니다.", vbExclamation)

                Return False
            End If

            If txtMemberUsePoint.GetMoneyValue > intProductPriceSum Then
                Call FUNC_MSGBOX.ShowMsg("전체 구매 비용보다 더 많은 " & CUSTOM_NAME_MEMBERPOINT & "(을)를 입력하였습니다.", vbExclamation)

                Return False
            End If
        End If

        If intProductPayPrice < 0 Then
            If FUNC_MSGBOX.ShowMsg("결제 금액이 마이너스입니다. 그대로 판매 등록을 하시겠습니까?", vbQuestion + vbYesNo) = Windows.Forms.DialogResult.No Then
                Return False
            End If
        End If

        ' Answering No here only turns off the SMS notice for a credit sale; validation still
        ' continues.
        If chkCashCreditTF.Checked And UcSideMemberInfo1.fnGetSmsSendTF() Then
            If FUNC_MSGBOX.ShowMsg("외상 거래를 선택하였습니다. 상품 판매 알림 메시지를 전송하시겠습니까?", vbQuestion + vbYesNo) = Windows.Forms.DialogResult.No Then
                UcSideMemberInfo1.sbSetSmsSendChecked(False)
            End If
        End If

        ' A card payment under 50000 with an installment key above 1 is rejected; for example,
        ' 30000 with key 3 fails, and 30000 with key 1 passes.
        If strPayMethod = "카드" And intProductPayPrice < 50000 And cboCreditInstall.fnGetSelectedKey > 1 Then
            Call FUNC_MSGBOX.ShowMsg("5만원 미만 결제시 할부를 할 수 없습니다.", vbExclamation)

            Return False
        End If

        If chkCashReceiptTF.Checked And chkTaxReceiptTF.Checked Then
            If FUNC_MSGBOX.ShowMsg("현금영수증과 세금계산서를 동시에 선택하였습니다. 계속하시겠습니까?", vbQuestion + vbYesNo) = Windows.Forms.DialogResult.No Then
                Return False
            End If
        End If

        Return True
    End Function

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        If fnFormValidCheck() = False Then
            pnlMain.Enabled = True
            pnlPayment.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True

            Exit Sub
        End If

        Try
            intPriceTaxFree = 0

            ' The whole entered price goes to one side. For example, a card payment of 12000 sets
            ' credit to 12000 and cash to 0, and any other method does the reverse.
            If strPayMethod = "카드" Then
                intPayCash = 0
                intPayCredit = RcUserLib.fnFormatInteger(txtPayPrice.Text)
            Else
                intPayCash = RcUserLib.fnFormatInteger(txtPayPrice.Text)
                intPayCredit = 0
            End If

            Call sbPaymentCheck()
        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Text, ex)
        Finally
            pnlMain.Enabled = True
            pnlPayment.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
        End Try

    End Sub

    Private Sub sbPaymentCheck()
        Try

            ' This is reset each time, so a failed or skipped request never carries the previous
            ' terminal key forward.
            intKsCatKey = 0

            ksnet.fnSetMemberKey = intMemberKey
            ksnet.strProductTitle = txtProductTitle.Text
            ksnet.strPayUserName = RcCode.fnGetComboTextValue(cboPaymentUserName)

            ksnet.intPointDeposit = IIf(chkPointDepositTF.Checked, txtProductPoint.GetMoneyValue, 0)
            ksnet.intPointUse = IIf(chkPointUseTF.Checked, txtMemberUsePoint.GetMoneyValue, 0)

            ksnet.intInstallment = cboCreditInstall.fnGetSelectedKey

            ksnet.intConsumer = cboCashReceiptConsumer.fnGetSelectedKey

            ' Only one of the two amounts is nonzero after btnOk_Click, so the sum is just the
            ' entered price.
            ksnet.intAmount = intPayCredit + intPayCash
            ksnet.intAmountTaxFree = intPriceTaxFree

            If VAR_KSNET_VALID_TF Then 'KSNET 사용인 경우
                Dim strErrMsg As String = ""
                Dim blnKsNetReqTF As Boolean = False

                ' Card payments over 10 and cash-receipt payments over 1 go to the terminal; a
                ' CONFIG_KSCAT_ID of "0" turns every request off.
                If strPayMethod = "카드" Then '신용카드인경우
                    If intPayCredit > 10 Then '요청금액이 10원 초과인 경우
                        blnKsNetReqTF = True
                    End If
                Else
                    If strPayMethod <> "카드" And chkCashReceiptTF.Checked Then '현금영수증 발행인 경우
                        If intPayCash > 1 Then '요청금액이 1원 초과인 경우
                            blnKsNetReqTF = True
                        End If

                    End If

                End If

                If My.Settings.CONFIG_KSCAT_ID = "0" Then
                    blnKsNetReqTF = False
                End If

                If blnKsNetReqTF Then
                    pnlProcessing.Dock = DockStyle.Fill
                    pnlProcessing.Visible = True

                    pnlProcessing.BringToFront()

                    ' The reply is read as "key:message". For example, "123:OK" sets intKsCatKey
                    ' to 123 and passes "OK" to sbPayProcess. An empty message part means no sale
                    ' is registered.
                    strErrMsg = ksnet.fnKsNetReq(strPayMethod = "카드", True)

                    If strErrMsg.Length > 0 Then
                        intKsCatKey = CInt(strErrMsg.Split(":")(0))

                        Dim strRejtMSG As String = strErrMsg.Split(":")(1)

                        If strRejtMSG.Length > 0 Then
                            Call sbPayProcess(strRejtMSG)
                        End If
                    Else
                        ' With an empty reply the user chooses whether to register the sale
                        ' without a terminal charge, and declining just hides the processing
                        ' panel.
                        If FUNC_MSGBOX.ShowMsg("KSNET 결제 연동을 진행할 수 없습니다." & vbNewLine & "판매 정보만 등록하시겠습니까?", vbQuestion + vbYesNo) = DialogResult.Yes Then
                            Call sbPayProcess("")
                        Else
                            pnlProcessing.Visible = False
                        End If
                    End If
                Else
                    Call sbPayProcess("")
                End If
            Else
                Call sbPayProcess("")
            End If

        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Text, ex)
        Finally
            ' The form is restored and the processing overlay is hidden on every path, including
            ' after an exception.
            pnlMain.Enabled = True
            pnlPayment.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            pnlProcessing.Visible = False
        End Try
    End Sub

End Class
