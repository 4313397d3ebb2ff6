' Builds the payment dialog's list of selected products and totals their prices, then takes a
' payment from the OK button through the method dialog, an external payment path and the database
' steps. update_menu_selected rebuilds the item tiles from arrSelected and fills the shared price
' fields that btnOk_Click, sbPaymentCheck and sbPayProcess later read. update_reserve_product and
' update_payment_product seed the list from a stored reservation or payment through MenuClick.
' btnOk_Click validates the selection, builds the title and tax-free amount, opens
' frmMemberPaymentAddMethod and puts the payable amount into either the card or the cash field.
' sbPaymentCheck then chooses InnoPay, a cash-receipt-only InnoPay request, KSNET or a plain
' record. sbPayProcess gets a transaction key and, only when it is positive, runs the coupon,
' point, payment, SMS, print and push steps and closes the form.
Imports System.Data.SqlClient
Imports RiverControl

Partial Public Class frmMemberPaymentAddNew
    Inherits frm00ShowDialog


    ''' <summary>
    ''' 메뉴 리스트를 초기화한다.
    ''' </summary>
    Private Sub update_menu_selected()
        Try
            Me.Cursor = Cursors.WaitCursor

            ' Totals are reset because each rebuild recomputes them from arrSelected alone; later
            ' steps read these fields as this method leaves them.
            intPriceSum = 0
            intPriceSale = 0
            intPriceUncollect = 0
            intPricePoint = 0
            intProductPoint = 0

            Dim dr As DataRow

            ' Disposing a child control also removes it from the panel's Controls, so the count
            ' drops on each pass and the loop ends when the panel is empty.
            Do While pnlSelected.Controls.Count > 0
                pnlSelected.Controls(0).Dispose()
            Loop
            pnlSelected.Controls.Clear()

            Dim intProductKey As Integer = 0
            Dim intProductType As Integer = 0
            Dim intCountSum As Integer = 0
            Dim intPriceProduct As Integer = 0

            ' When a kiosk is active it receives the same selection list before the tiles are
            ' built.
            If frmKioskPayment.fnValidKiosk() Then
                frmKioskPayment.fnSetProduct(arrSelected)
            End If

            For Each dt As RcCode In arrSelected
                ' An entry with no DataRow in slot 0 gets key 0 and type 5, which gives it the
                ' silver tile; otherwise the key and type come from the row's columns.
                If dt.fnCode(0) Is Nothing Then
                    dr = Nothing
                    intProductKey = 0
                    intProductType = 5
                Else
                    dr = dt.fnCode(0)
                    intProductKey = dr("ProductKey")
                    intProductType = dr("ProductType")
                End If

                intCountSum += 1

                ' Slots 1 and 2 are passed as text and slots 3 to 8 through CInt, so a slot that
                ' cannot convert raises into the Catch, leaving the tiles built so far and partly
                ' summed totals.
                Dim subItem As New ucProductItem(intProductKey, dt.fnCode(1).ToString, dt.fnCode(2).ToString,
                                                     CInt(dt.fnCode(3)), CInt(dt.fnCode(4)), CInt(dt.fnCode(5)), CInt(dt.fnCode(6)), CInt(dt.fnCode(7)), CInt(dt.fnCode(8)))
                With subItem
                    .Size = New Size(VARS_PAY_ITEM_SIZE, 72)
                    .Margin = New Padding(0, 0, 8, 0)
                    .fnSetDataRow(dr)

                    ' Only types 0, 4 and 5 set a colour; any other type keeps the tile's default.
                    Select Case intProductType
                        Case 0
                            .fnSetBackColor(Color.MediumSeaGreen)
                        Case 4
                            .fnSetBackColor(Color.DarkOrange)
                        Case 5
                            .fnSetBackColor(Color.Silver)
                    End Select

                    intProductCount += 1

                    ' The net line amount is slot 4 times slot 3 minus slots 5 and 6. For example,
                    ' 10,000 × 2 − 1,000 − 500 gives 18,500 added to intPriceSum, 1,000 added to
                    ' intPriceSale and 500 added to intPriceUncollect.
                    intPriceProduct = (dt.fnCode(4) * dt.fnCode(3)) - dt.fnCode(5) - dt.fnCode(6)
                    intPriceSum += intPriceProduct
                    intPriceSale += dt.fnCode(5)
                    intPriceUncollect += dt.fnCode(6)
                    ' A slot 7 of -1 adds the whole net line amount to intPricePoint; any other
                    ' value is itself added to intProductPoint, so each line counts toward exactly
                    ' one of the two point fields.
                    If dt.fnCode(7) = -1 Then
                        intPricePoint += intPriceProduct
                    Else
                        intProductPoint += dt.fnCode(7)
                    End If

                    ' Handlers go only on the new tiles, since the old ones were disposed above.
                    AddHandler .Click, AddressOf SelectedClick
                    AddHandler .PriceUpdate, AddressOf SelectedPriceUpdate
                End With
                pnlSelected.Controls.Add(subItem)
            Next

            ' Only the sum, discount and uncollected totals are shown; the two point totals go to
            ' the method dialog in btnOk_Click.
            txtPayPrice.Text = RcUserLib.fnFormatComma(intPriceSum)
            txtSalePrice.Text = RcUserLib.fnFormatComma(intPriceSale)
            txtUnCollectPrice.Text = RcUserLib.fnFormatComma(intPriceUncollect)
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub update_reserve_product()
        Try
            Me.Cursor = Cursors.WaitCursor

            ' This query only supplies the memo and uses the form-level dt; with several rows, the
            ' last row's EtcMemo is kept.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_RESERVE_SELECT",
                                            New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                            New SqlParameter("@ReserveKey", intReserveKey))

            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    strEtcMemo = dr("EtcMemo")
                Next
            End If

            ' Each reserved product row goes through MenuClick with ProductPrice, SalePrice and
            ' MemberPoint, and zero in the two other numeric positions.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_RESERVE_PRODUCT_SELECT",
                                            New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                            New SqlParameter("@ReserveKey", intReserveKey))
            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    MenuClick(dr("ProductKey"), dr, dr("ProductName"), dr("OptionName"), dr("PayCount"),
                              dr("ProductPrice"), dr("SalePrice"), 0, dr("MemberPoint"), 0)
                Next
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex, "CS_MEMBER_RESERVE_PRODUCT_SELECT")
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub update_payment_product()
        Try
            Me.Cursor = Cursors.WaitCursor
            ' Same pattern as the reservation loader, but the price comes from PayPrice, and no
            ' memo is read.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_PAYMENT_SELECT_NEWPAY",
                                            New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                            New SqlParameter("@PaymentKey", intPaymentKey))

            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    MenuClick(dr("ProductKey"), dr, dr("ProductName"), dr("OptionName"), dr("PayCount"),
                                dr("PayPrice"), dr("SalePrice"), 0, dr("MemberPoint"), 0)
                Next
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex, "CS_MEMBER_PAYMENT_SELECT_NEWPAY")
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Function fnFormValidCheck() As Boolean
        ' The controls are disabled before the check. On failure the caller turns them back on; on
        ' success the Finally in btnOk_Click does.
        pnlMain.Enabled = False
        btnOk.Enabled = False
        btnCancel.Enabled = False

        If arrSelected.Count = 0 Then
            ShowMsg("선택한 상품이 없습니다. 상품을 등록하여 주세요.", MsgBoxStyle.Exclamation)

            Return False
        Else
            Return True
        End If
    End Function

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        If fnFormValidCheck() = False Then
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True

            Exit Sub
        End If

        Try
            '예약 결제 시
            If intMemberKey = -99 Then
                ' For member key -99 the dialog returns OK with no method dialog and no payment
                ' record; Exit Sub inside the Try still runs the Finally.
                DialogResult = DialogResult.OK
                Exit Sub
            End If

            '결제 방법 선택 Form 오픈
            If arrSelected.Count = 1 Then
                ' With one product the title is its slot 1 text; with more, the suffix adds the
                ' count of the others, so three products give the first title plus 2.
                strProductTitle = RcCode.fnCtype(arrSelected(0)).fnCode(1)
            Else
                strProductTitle = RcCode.fnCtype(arrSelected(0)).fnCode(1) & " 외 " & (arrSelected.Count - 1) & "건"
            End If

            '비과세 상품 결제금액 조회
            intPriceTaxFree = 0
            ' Only entries with a DataRow whose TaxFreeTF is false add their net amount, by the
            ' same formula as update_menu_selected; entries without a DataRow are skipped.
            For Each dt As RcCode In arrSelected
                If dt.fnCode(0) IsNot Nothing Then
                    If Not CType(dt.fnCode(0), DataRow)("TaxFreeTF") Then
                        '객단가 * 수량 - 할인금액 - 보류금액
                        intPriceTaxFree += (dt.fnCode(4) * dt.fnCode(3)) - dt.fnCode(5) - dt.fnCode(6)
                    End If
                End If
            Next
            ' Capped so the amount passed on as duty-free never exceeds the total due.
            If intPriceTaxFree > intPriceSum Then
                intPriceTaxFree = intPriceSum
            End If

            ' The dialog receives all five totals and the memo; on OK the memo it returns replaces
            ' strEtcMemo.
            frmPayMethod = New frmMemberPaymentAddMethod(intMemberKey, intPriceSum, intPriceSale, intPriceUncollect, intPricePoint, intProductPoint, strEtcMemo)
            If frmPayMethod.ShowDialog() = DialogResult.OK Then
                strEtcMemo = frmPayMethod.fnGetEtcMemo
                ' Points spent are taken off the total first. For example, 18,500 with 2,000
                ' points leaves 16,500, all of it card for the card method and all of it cash
                ' otherwise.
                intPayPrice = intPriceSum - frmPayMethod.fnGetPayPoint
                intPayCredit = 0
                intPayCash = 0
                If frmPayMethod.fnGetPayMethod = "카드" Then
                    intPayCredit = intPayPrice
                Else
                    intPayCash = intPayPrice
                End If

                '결제 정보 확인
                sbPaymentCheck()
            Else
                ' On cancel, a kiosk's point use and deposit are reset to zero.
                If frmKioskPayment.fnValidKiosk() Then
                    frmKioskPayment.fnSetPointUse(0)
                    frmKioskPayment.fnSetPointDeposit(0)
                End If
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
            Exit Sub
        Finally
            ' The controls are turned back on after success, cancel, error or the reservation
            ' exit.
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
        End Try
    End Sub

    Private Sub sbPaymentCheck()
        Try
            ' Starts at 0, so sbPayProcess treats the sale as non-KSNET unless the terminal reply
            ' below sets a key.
            intKsCatKey = 0
            ' The KSNET object is loaded on every path, and sbPayProcess later reads its result
            ' fields for printing.
            ksnet.fnSetMemberKey = intMemberKey
            ksnet.fnSetArrayList(arrSelected)
            ksnet.strPayUserName = frmPayMethod.fnGetPaymentUserName
            ksnet.intPointDeposit = frmPayMethod.fnGetDepositPoint
            ksnet.intPointUse = frmPayMethod.fnGetPayPoint
            ksnet.intInstallment = frmPayMethod.fnGetCreditInstall
            ksnet.intConsumer = frmPayMethod.fnGetCashReceiptConsumer
            ksnet.intAmount = intPayPrice
            ksnet.intAmountTaxFree = intPriceTaxFree

            '이노페이
            If frmPayMethod.fnGetPayMethod = "이노페이" And VAR_INNOPAY_MID.Length > 0 Then
                Dim strUserName As String = UcSideMemberInfo1.fnGetMemberName
                Dim strUserPhone As String = UcSideMemberInfo1.fnGetMemberMobile

                ' With no member mobile, the non-member dialog asks for a name and phone; if it is
                ' cancelled the phone stays empty and the message below is shown.
                If UcSideMemberInfo1.fnGetMemberMobile.Length = 0 Then
                    Dim frmInnoInfo As New frmNonMemberInnoPayInfo()
                    frmInnoInfo.strMemberName = strUserName
                    If frmInnoInfo.ShowDialog = DialogResult.OK Then
                        strUserName = frmInnoInfo.fnGetMemberName
                        strUserPhone = frmInnoInfo.fnGetMemberMobile
                    End If
                End If

                If strUserPhone.Length > 0 Then
                    inno = New InnoPay(15, VARS_LOGIN_USER_KEY)
                    inno.intMemberKey = intMemberKey
                    inno.strMemberNo = UcSideMemberInfo1.fnGetMemberNo
                    inno.strMemberName = strUserName
                    inno.strNickName = UcSideMemberInfo1.fnGetNickName
                    If frmPayMethod.fnGetCashCreditTF Then
                        ' The expiry is the dialog's minute count when the cash-credit flag is
                        ' set, and ten minutes from now otherwise; 30 gives now plus 30 minutes.
                        inno.payExpDate = Now.AddMinutes(frmPayMethod.fnGetPayExpDate)
                    Else
                        inno.payExpDate = Now.AddMinutes(10)
                    End If
                    inno.goodsName = strProductTitle
                    inno.goodsAmt = intPayPrice
                    inno.dutyFreeAmt = intPriceTaxFree
                    inno.buyerName = strUserName
                    inno.buyerPhoneNo = strUserPhone
                    inno.buyerEmail = UcSideMemberInfo1.fnGetMemberEmail
                    ' This branch hands off to fnInnoPayReq and does not call sbPayProcess itself.
                    fnInnoPayReq()
                Else
                    ShowMsg("휴대폰 번호를 입력하여야 진행이 가능합니다.", vbExclamation)
                End If
                '현금영수증만 사용할 경우
            ElseIf frmPayMethod.fnGetCashReceiptTF And VAR_INNOPAY_MID.Length > 0 Then
                Dim strUserName As String = UcSideMemberInfo1.fnGetMemberName
                Dim strUserPhone As String = UcSideMemberInfo1.fnGetMemberMobile

                If UcSideMemberInfo1.fnGetMemberMobile.Length = 0 Then
                    Dim frmInnoInfo As New frmNonMemberInnoPayInfo()
                    frmInnoInfo.strMemberName = strUserName
                    If frmInnoInfo.ShowDialog = DialogResult.OK Then
                        strUserName = frmInnoInfo.fnGetMemberName
                        strUserPhone = frmInnoInfo.fnGetMemberMobile
                    End If
                End If

                If strUserPhone.Length > 0 Then
                    inno = New InnoPay(15, VARS_LOGIN_USER_KEY)
                    inno.intMemberKey = intMemberKey
                    inno.strMemberNo = UcSideMemberInfo1.fnGetMemberNo
                    inno.strMemberName = strUserName
                    inno.strNickName = UcSideMemberInfo1.fnGetNickName
                    inno.goodsName = strProductTitle
                    inno.goodsAmt = intPayPrice
                    inno.dutyFreeAmt = intPriceTaxFree
                    inno.buyerName = strUserName
                    inno.buyerPhoneNo = strUserPhone
                    ' The receipt type is the consumer choice plus one, so choice 0 becomes 1; the
                    ' phone number is also the receipt identity.
                    inno.receiptType = frmPayMethod.fnGetCashReceiptConsumer + 1
                    inno.receiptIdentity = strUserPhone

                    ' Only a successful call with code 0000 records the sale, with an empty
                    ' company and installment 0; any other outcome shows a message and writes
                    ' nothing.
                    innoRes = inno.fnCashReceiptReq()
                    If innoRes.result Then
                        If innoRes.resultCode = "0000" Then
                            'DB Proc
                            sbPayProcess("", 0)
                        Else
                            ShowMsg(innoRes.resultMsg, vbExclamation)
                        End If
                    Else
                        ShowMsg("현금영수증을 처리할 수 없습니다.", vbExclamation)
                    End If
                Else
                    ShowMsg("휴대폰 번호를 입력하여야 진행이 가능합니다.", vbExclamation)
                End If
            Else
                '이노페이 미사용
                'KSNET 미사용 및 설치 안됨
                If Not VAR_KSNET_VALID_TF Then
                    ' Without KSNET the sale is recorded at once, using the dialog's bank and
                    ' installment.
                    sbPayProcess("", -1)

                    '이노페이 미사용
                    'KSNET 설치 됨
                ElseIf VAR_KSNET_VALID_TF Then
                    Dim strCreditError As String = ""
                    Dim proceedKsnetTF As Boolean = False

                    '카드 결제 시 카드 결제
                    If frmPayMethod.fnGetPayMethod = "카드" Then
                        ' Card amounts of 10 or less and cash amounts of 1 or less skip the
                        ' terminal and fall through to a plain record.
                        If intPayCredit > 10 Then
                            proceedKsnetTF = True
                        End If
                        '카드 결제 아닌 경우 현금영수증 체크 시 현금 결제
                    ElseIf Not frmPayMethod.fnGetPayMethod = "카드" And
                            frmPayMethod.fnGetCashReceiptTF Then
                        If intPayCash > 1 Then
                            proceedKsnetTF = True
                        End If
                    End If

                    ' A terminal id of the text "0" turns off terminal use whatever the method.
                    If My.Settings.CONFIG_KSCAT_ID = "0" Then
                        proceedKsnetTF = False
                    End If

                    If proceedKsnetTF = True Then
                        ' The processing panel covers the form during the terminal request;
                        ' sbPayProcess hides it in its Finally.
                        pnlProcessing.Dock = DockStyle.Fill
                        pnlProcessing.Visible = True
                        pnlProcessing.BringToFront()

                        ' The reply is read as a key and a text separated by a colon. For 12:ABC
                        ' the key becomes 12, and ABC is passed to sbPayProcess as the credit
                        ' company with installment -1, so the dialog's installment is used. A
                        ' reply with no colon raises at index 1 into the Catch.
                        strCreditError = ksnet.fnKsNetReq(frmPayMethod.fnGetPayMethod = "카드", True)

                        If strCreditError.Length > 0 Then
                            intKsCatKey = CInt(strCreditError.Split(":"c)(0))
                            Dim strErrMsg As String = strCreditError.Split(":"c)(1)
                            ' An empty text after the colon hides the panel and records nothing.
                            If strErrMsg.Length > 0 Then
                                sbPayProcess(strErrMsg, -1)
                            Else
                                pnlProcessing.Visible = False
                            End If
                        Else
                            ' An empty reply lets the user record the sale without the terminal,
                            ' or abandon it.
                            If ShowMsg("KSNET 결제 연동을 진행할 수 없습니다." & vbCrLf &
                                            "판매 정보만 등록하시겠습니까?", vbQuestion Or vbYesNo) = DialogResult.Yes Then
                                'DB Proc
                                sbPayProcess("", -1)
                            Else
                                pnlProcessing.Visible = False
                            End If
                        End If
                    Else
                        'DB Proc
                        sbPayProcess("", -1)
                    End If
                End If
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub sbPayProcess(Optional ByVal strResultCreditCom As String = "", Optional ByVal intResultCreditInstall As Integer = -1)
        Try
            Me.Cursor = Cursors.WaitCursor

            Dim strResultCreditComSend As String = ""
            Dim intResultCreditInstallSend As Integer = 0
            ' One random 8-character number per call, passed to both sbPayment and sbSmsSend so
            ' the two share it.
            Dim strPaymentNum As String = RcUserLib.fnGetRandomString(8, False)

            ' A non-empty passed company wins; otherwise the dialog's bank is used.
            If strResultCreditCom.Length > 0 Then
                strResultCreditComSend = strResultCreditCom
            Else
                strResultCreditComSend = frmPayMethod.fnGetBank
            End If

            ' -1 means "take the dialog's installment"; the cash-receipt path passes 0, so its
            ' installment is 0.
            If intResultCreditInstall = -1 Then
                intResultCreditInstallSend = frmPayMethod.fnGetCreditInstall
            Else
                intResultCreditInstallSend = intResultCreditInstall
            End If

            Dim intTransactionKey As Integer =
                sbTransactionAdd(strProductTitle, intPayCash, intPayCredit,
                                 strResultCreditComSend, intResultCreditInstallSend)

            ' Every later step needs a positive transaction key; otherwise only an error is shown
            ' and the dialog stays open.
            If intTransactionKey > 0 Then
                intResultTranKey = intTransactionKey

                If frmKioskPayment.fnValidKiosk() Then
                    frmKioskPayment.fnSetPay()
                End If

                ' A coupon is consumed only when one is set, while sbCouponPublish runs on every
                ' successful sale with the charged amount.
                If intCouponKey > 0 Then
                    sbCouponUse()
                End If
                sbCouponPublish(intPayPrice)
                ' Points and the payment record share the transaction key and the dialog's dates,
                ' flags and memo.
                sbPointUse(intTransactionKey, strProductTitle, frmPayMethod.fnGetPayPoint, frmPayMethod.fnGetDepositPoint,
                           frmPayMethod.fnGetSellDate, frmPayMethod.fnGetPointReqTF)

                sbPayment(intTransactionKey, intKsCatKey, frmPayMethod.fnGetPayPoint, frmPayMethod.fnGetPayMethod,
                          strResultCreditComSend, intResultCreditInstallSend, frmPayMethod.fnGetSellDate, frmPayMethod.fnGetPayDate,
                          frmPayMethod.fnGetCashReceiptTF, frmPayMethod.fnGetTaxReceiptTF, frmPayMethod.fnGetCashCreditTF,
                          frmPayMethod.fnGetPaymentUserName, strPaymentNum, strEtcMemo)

                sbSmsSend(strProductTitle, frmPayMethod.fnGetPayDate, intPayPrice,
                          frmPayMethod.fnGetDepositPoint, strPaymentNum)

                ' Printing goes to the KSNET terminal when a terminal sale exists and terminal
                ' printing is on. Otherwise it uses the terminal's stand-alone print when KSNET is
                ' valid, and PrintReceipt in every other case.
                If frmPayMethod.fnGetPrintTF = True Then
                    '결제 연동 진행
                    If intKsCatKey > 0 And My.Settings.CONFIG_KSCAT_PRINT_TF Then
                        'KS-NET
                        ksnet.fnKsNetPrint()
                    ElseIf VAR_KSNET_VALID_TF And My.Settings.CONFIG_KSCAT_PRINT_TF Then
                        ' The pay date is sent as 12 digits in yyMMddHHmmss form, so 5 Mar 2024
                        ' 14:07:09 becomes 240305140709.
                        ksnet.fnKsNetPrintWithoutTran("X1", frmPayMethod.fnGetPayDate.ToString("yyMMddHHmmss"))
                    Else
                        '이노페이 출력 및 기타 출력
                        Dim frmPrint As New PrintReceipt(intMemberKey, arrSelected, frmPayMethod.fnGetPayDate,
                         frmPayMethod.fnGetPayMethod, frmPayMethod.fnGetPaymentUserName,
                         frmPayMethod.fnGetDepositPoint(), frmPayMethod.fnGetPayPoint(), False)
                        ' The KSNET result fields reach the receipt only when a terminal key
                        ' exists, which here means terminal printing is off.
                        If intKsCatKey > 0 Then
                            frmPrint.strCode = ksnet.strCode
                            frmPrint.intInstallment = ksnet.intInstallment
                            frmPrint.intConsumer = ksnet.intConsumer
                            frmPrint.strResultAuthDateFull = ksnet.strResultAuthDateFull
                            frmPrint.strResultAuthDate = ksnet.strResultAuthDate
                            frmPrint.strResultAuthNum = ksnet.strResultAuthNum
                            frmPrint.strResultVanTR = ksnet.strResultVanTR
                            frmPrint.strResultCreditComFull = ksnet.strResultCreditComFull
                            frmPrint.strResultCreditCom = ksnet.strResultCreditCom
                            frmPrint.strResultCreditNum = ksnet.strResultCreditNum
                        End If
                        frmPrint.sbPrintDocument()
                    End If
                End If

                ' A KSNET sale asks for the card to be removed; otherwise the cash-credit flag
                ' picks the invoice message over the plain sale message.
                If intKsCatKey > 0 Then
                    fnAddWorking(WORK_INSERT, "상품 판매(" & strProductTitle & "/KSNET)", intMemberKey, 0, 0, 0, False)
                    ShowMsg("상품 판매가 완료되었습니다. 결제한 카드를 제거하여 주세요.", vbInformation)
                Else
                    If frmPayMethod.fnGetCashCreditTF Then
                        fnAddWorking(WORK_INSERT, "상품 판매(" & strProductTitle & ")", intMemberKey, 0, 0, 0, False)
                        ShowMsg("청구서 등록이 완료되었습니다.", vbInformation)
                    Else
                        fnAddWorking(WORK_INSERT, "상품 판매(" & strProductTitle & ")", intMemberKey, 0, 0, 0, False)
                        ShowMsg("상품 판매가 완료되었습니다.", vbInformation)
                    End If
                End If

                '푸시 전송
                If VARS_LOGIN_TEST_MODE_TF = False Then
                    ' IIf evaluates both arguments, then uses the member name when it is non-empty
                    ' and the mobile otherwise.
                    Dim strMsgPaySend As String = IIf(UcSideMemberInfo1.fnGetMemberName.Length > 0,
                                                     UcSideMemberInfo1.fnGetMemberName,
                                                     UcSideMemberInfo1.fnGetMemberMobile) &
                                                 "님께 " & strProductTitle & "(" & RcUserLib.fnFormatComma(intPayPrice) & ")" & " 판매 정보가 등록되었습니다."

                    Dim strUserRegId As String = frmPayMethod.fnGetPaymentUserRegId()

                    ' Notification errors are swallowed so that a failed push never stops the
                    ' settings save and dialog close that follow.
                    Try
                        Dim ReceiveNotification As New rcFcm(VARS_FCM_APIKEY, VARS_FCM_SENDERID)

                        ' The admin device is notified for setting 1 or 3 and the paying user's
                        ' device for 2 or 3; the user is skipped when the ID equals the admin's,
                        ' so one device gets one push.
                        If VARS_LOGIN_USER_REGID_ADMIN.Length > 0 And (PUSH_NEWPAY_TF = 1 Or PUSH_NEWPAY_TF = 3) Then
                            ReceiveNotification.SendNotify(VARS_LOGIN_USER_REGID_ADMIN, "판매 등록", strMsgPaySend, Nothing)
                        End If

                        If strUserRegId.Length > 0 And VARS_LOGIN_USER_REGID_ADMIN <> strUserRegId And (PUSH_NEWPAY_TF = 2 Or PUSH_NEWPAY_TF = 3) Then
                            ReceiveNotification.SendNotify(strUserRegId, "판매 등록", strMsgPaySend, Nothing)
                        End If
                    Catch ex As Exception

                    End Try
                End If

                ' The product type is stored and saved at once.
                My.Settings.PAYNEW_TYPE = intProductType
                My.Settings.Save()

                DialogResult = DialogResult.OK
                ' A modal dialog ends through DialogResult; a non-modal one has to be closed
                ' explicitly.
                If Me.Modal = False Then
                    Me.Close()
                End If
            Else
                ShowMsg("결제 DB 처리중 오류가 발생하였습니다.", vbInformation)
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            ' Both processing panels are hidden on every outcome, including a failed transaction
            ' key or an error.
            pnlProcessing.Visible = False
            pnlProcessingInnoPay.Visible = False
            Me.Cursor = Cursors.Default
        End Try
    End Sub


End Class
