' Loads a member's payment rows from the CS_MEMBER_PAYMENT_SELECT stored procedure and shows them
' in two list views on this control, each with a status strip of totals. Both methods run only
' after FORM_LOAD_COMPLETE_TF is set. Each shows a wait cursor, stores the query result in the
' shared dtData field, and rebuilds its list view between BeginUpdate and EndUpdate.
' UpdateList_Member_PayNew gives a flat product-by-product view, while
' UpdateList_Member_PayTransaction adds cost, unit price, VAT split, points and profit columns and
' shades rows by transaction. Errors go to FUNC_COMMON.fnErrorReport, and the Finally block resets
' the list and the cursor.
Imports System.Data.SqlClient
Imports RiverControl

Partial Public Class ucMemberInfoDetail
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Rebuilds lvPayNewProduct and stPayNewProduct from the current member's payments, one list
    ''' item per returned row, with sub-items added in a fixed order that must match the list view's
    ''' column order.
    ''' </summary>
    Private Sub UpdateList_Member_PayNew()

        ' Skips the query while the form is still loading, so a call made during setup leaves the
        ' list and the status strip as they are.
        If FORM_LOAD_COMPLETE_TF = True Then

            Try
                Me.Cursor = Cursors.WaitCursor

                ' @StartDate is sent as DBNull when chkMemberInfoPayNew is unchecked, so only
                ' @EndDate bounds the range; @ProductType is fixed at 0 here.
                dtData = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_PAYMENT_SELECT",
                                                    New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                                    New SqlParameter("@AllMemberTF", VARS_MENUUSE.VARS_ALL_MEMBER_TF),
                                                    New SqlParameter("@AllGroupTF", VARS_MENUUSE.VARS_ALL_GROUP_TF),
                                                    New SqlParameter("@LoginUserKey", VARS.VARS_LOGIN_LOGINUSER_KEY),
                                                    New SqlParameter("@MemberKey", intMemberKey),
                                                    New SqlParameter("@ProductType", 0),
                                                    New SqlParameter("@StartDate", IIf(chkMemberInfoPayNew.Checked = True, dtpMemberInfoPayNew.fnGetStartDate, DBNull.Value)),
                                                    New SqlParameter("@EndDate", dtpMemberInfoPayNew.fnGetEndDate))

                ' BeginUpdate suspends redraw while items are added, and Clear stops a repeated
                ' call from appending to the previous results.
                lvPayNewProduct.BeginUpdate()
                lvPayNewProduct.Items.Clear()

                ' Running totals kept in Long; they are summed with late-bound adds of the row
                ' values, so a DBNull in SalePrice, UnPayPrice or PayPrice raises an exception
                ' that the Catch reports.
                Dim lngSalePrice As Long = 0, lngUnPayPrice As Long = 0, lngCashCreditPrice As Long = 0, lngPayPrice As Long = 0

                If dtData.Rows.Count > 0 Then
                    For Each dr As DataRow In dtData.Rows

                        ' The text passed here is replaced just below by the formatted sale date;
                        ' 0 is the image index.
                        Dim item As ListViewItem = lvPayNewProduct.Items.Add("", 0)
                        ' Turned off so the ForeColor set on each sub-item below is drawn instead
                        ' of the item's own style.
                        item.UseItemStyleForSubItems = False
                        item.Tag = New RcCode("", dr)

                        '구매일
                        item.Text = RcUserLib.fnFormatDate(CDate(dr("SellDate")))

                        '상품
                        If CBool(dr("RefundTF")) = True Then
                            ' Refund rows keep the product name but get the " 환불" suffix in
                            ' OrangeRed.
                            item.SubItems.Add(dr("ProductName").ToString & " 환불").ForeColor = Color.OrangeRed
                        Else
                            item.SubItems.Add(dr("ProductName").ToString)
                        End If

                        '옵션
                        item.SubItems.Add(dr("OptionName").ToString)

                        '수량
                        item.SubItems.Add(dr("PayCount").ToString)

                        '할인
                        item.SubItems.Add(RcUserLib.fnFormatComma(dr("SalePrice").ToString)).ForeColor = Color.MediumSeaGreen

                        '미납
                        item.SubItems.Add(RcUserLib.fnFormatComma(dr("UnPayPrice").ToString)).ForeColor = Color.DodgerBlue

                        '결제
                        item.SubItems.Add(RcUserLib.fnFormatComma(dr("PayPrice").ToString)).ForeColor = Color.OrangeRed

                        '상황에 따른 결제 정보들
                        If CBool(dr("CashCreditTF")) = True Then
                            '결제일
                            item.SubItems.Add("")

                            '결제수단
                            item.SubItems.Add("외상").ForeColor = Color.Gray

                            '은행
                            item.SubItems.Add("")

                            '할부
                            item.SubItems.Add("")

                            ' Only rows flagged CashCreditTF add to this total, and they leave the
                            ' date, bank and instalment columns blank.
                            lngCashCreditPrice = lngCashCreditPrice + dr("PayPrice")
                        Else
                            '결제일
                            item.SubItems.Add(RcUserLib.fnFormatDate(CDate(dr("PayDate"))))

                            '결제수단
                            Select Case dr("PayMethod").ToString
                                ' Known methods get fixed colours; any other PayMethod text is
                                ' shown as it is, in Violet.
                                Case "현금"
                                    item.SubItems.Add("현금").ForeColor = Color.MediumSeaGreen
                                Case "카드"
                                    item.SubItems.Add("카드").ForeColor = Color.OrangeRed
                                Case Else
                                    item.SubItems.Add(dr("PayMethod").ToString).ForeColor = Color.Violet
                            End Select

                            '은행
                            item.SubItems.Add(dr("PayBank").ToString)

                            '할부
                            If dr("PayMethod").ToString = "카드" Then
                                ' A CreditInstall of 2 or more shows the month count, for example
                                ' 3 shows "3개월"; 1 or less shows "일시불".
                                If CInt(dr("CreditInstall")) > 1 Then
                                    item.SubItems.Add(dr("CreditInstall").ToString & "개월").ForeColor = Color.DodgerBlue
                                Else
                                    item.SubItems.Add("일시불")
                                End If
                            Else
                                ' Non-card payments keep the column count aligned by adding an
                                ' empty instalment cell.
                                item.SubItems.Add("")
                            End If
                        End If

                        '메모
                        item.SubItems.Add(dr("EtcMemo").ToString)

                        '담당자
                        item.SubItems.Add(dr("PaymentUserName").ToString)

                        '계산서
                        If CBool(dr("CashReceiptTF")) = True Then
                            ' The two receipt columns below use the same pattern: "발행" in green
                            ' when the flag is true, "×" in OrangeRed otherwise.
                            item.SubItems.Add("발행").ForeColor = Color.MediumSeaGreen
                        Else
                            item.SubItems.Add("×").ForeColor = Color.OrangeRed
                        End If

                        '영수증
                        If CBool(dr("TaxReceiptTF")) = True Then
                            item.SubItems.Add("발행").ForeColor = Color.MediumSeaGreen
                        Else
                            item.SubItems.Add("×").ForeColor = Color.OrangeRed
                        End If

                        '배송
                        If dr("LogisName").ToString.Length > 0 Then
                            ' A non-empty LogisName is shown as it is; when it is empty the column
                            ' falls back to LogisType in DodgerBlue.
                            item.SubItems.Add(dr("LogisName").ToString)
                        Else
                            item.SubItems.Add(dr("LogisType").ToString).ForeColor = Color.DodgerBlue
                        End If

                        '합계
                        lngSalePrice = lngSalePrice + dr("SalePrice")
                        ' These totals include every row, refunds and credit rows alike, so a
                        ' negative PayPrice on a refund lowers the sum.
                        lngUnPayPrice = lngUnPayPrice + dr("UnPayPrice")
                        lngPayPrice = lngPayPrice + dr("PayPrice")

                        item = Nothing
                    Next
                End If

                '상태값
                stPayNewProduct.fnClear()
                ' The row count comes from dtData, so it is 0 when the query returns no rows and
                ' the totals stay 0.
                stPayNewProduct.fnSetText1(dtData.Rows.Count & "건")
                stPayNewProduct.fnSetText2("할인 " & RcUserLib.fnFormatComma(lngSalePrice.ToString) & "원")
                stPayNewProduct.fnSetText3("미납 " & RcUserLib.fnFormatComma(lngUnPayPrice.ToString) & "원")
                stPayNewProduct.fnSetText4("합계 " & RcUserLib.fnFormatComma(lngPayPrice.ToString) & "원")
                stPayNewProduct.fnSetText5("외상 " & RcUserLib.fnFormatComma(lngCashCreditPrice.ToString) & "원")

            Catch EX As Exception
                ' Exceptions are reported rather than rethrown, so the list is left holding
                ' whatever items were added before the failure.
                FUNC_COMMON.fnErrorReport(Me.Text, EX)
            Finally
                ' Runs on success and failure alike, so the list view is redrawn and the wait
                ' cursor cleared.
                lvPayNewProduct.EndUpdate()
                Me.Cursor = Cursors.Default
            End Try


        End If

    End Sub


    ''' <summary>
    ''' Rebuilds lvPayNew and stPayNew with per-transaction detail: cost, unit and actual price, VAT
    ''' split, discount, unpaid, points, payment and profit, with alternating background colours per
    ''' transaction.
    ''' </summary>
    Private Sub UpdateList_Member_PayTransaction()

        If FORM_LOAD_COMPLETE_TF = True Then

            Try
                Me.Cursor = Cursors.WaitCursor

                ' Same procedure as the product list but without @ProductType, and the date range
                ' comes from chkPayNewTF and dtpPayNew.
                dtData = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_PAYMENT_SELECT",
                                                    New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                                    New SqlParameter("@AllMemberTF", VARS_MENUUSE.VARS_ALL_MEMBER_TF),
                                                    New SqlParameter("@AllGroupTF", VARS_MENUUSE.VARS_ALL_GROUP_TF),
                                                    New SqlParameter("@LoginUserKey", VARS.VARS_LOGIN_LOGINUSER_KEY),
                                                    New SqlParameter("@MemberKey", intMemberKey),
                                                    New SqlParameter("@StartDate", IIf(chkPayNewTF.Checked = True, dtpPayNew.fnGetStartDate, DBNull.Value)),
                                                    New SqlParameter("@EndDate", dtpPayNew.fnGetEndDate))

                lvPayNew.BeginUpdate()
                lvPayNew.Items.Clear()

                Dim lngSalePrice As Long = 0, lngUnPayPrice As Long = 0, lngCashCreditPrice As Long = 0, lngPayPrice As Long = 0
                ' -1 means no previous row yet, so the first row always begins a new colour band
                ' unless its TransactionKey is -1.
                Dim intLastTransaction As Integer = -1
                Dim lngProductPrice As Long = 0, lngProductPriceWithoutVat As Long = 0
                ' Seeded with Honeydew so the first transaction switches to White and LightYellow;
                ' the Pay colour shades the actual-price, point and payment cells.
                Dim intTransColor As Color = Color.Honeydew
                Dim intTransColor_Pay As Color = Color.Honeydew

                If dtData.Rows.Count > 0 Then
                    For Each dr As DataRow In dtData.Rows

                        ' The colour flips only when TransactionKey changes from the previous row,
                        ' so rows of one transaction share a band only if the procedure returns
                        ' them next to each other; for example keys 5, 5, 7 give White, White,
                        ' WhiteSmoke.
                        If intLastTransaction <> dr("TransactionKey") Then
                            If intTransColor = Color.White Then
                                intTransColor = Color.WhiteSmoke
                                intTransColor_Pay = Color.FromArgb(245, 245, 208)
                            Else
                                intTransColor = Color.White
                                intTransColor_Pay = Color.LightYellow
                            End If
                        End If

                        Dim item As ListViewItem = lvPayNew.Items.Add("", 0)
                        ' Needed so the per-sub-item fore and back colours passed below take
                        ' effect.
                        item.UseItemStyleForSubItems = False
                        item.Tag = New RcCode("", dr)

                        '구매일
                        item.Text = RcUserLib.fnFormatDate(CDate(dr("SellDate")))
                        item.BackColor = intTransColor

                        '샵
                        If blnShopShowTF = True Then
                            ' The shop column is added only when blnShopShowTF is set, so the
                            ' column count of each item depends on that flag.
                            item.SubItems.Add(VARS_COMBO.fnGetShopName(dr("ShopKey").ToString)).BackColor = intTransColor
                        End If

                        '상품
                        If CBool(dr("RefundTF")) = True Then
                            ' A refund row that continues the previous row's transaction is drawn
                            ' with a "└" prefix to show it belongs to that transaction;
                            ' intLastTransaction still holds the previous row's key here.
                            If intLastTransaction = dr("TransactionKey") Then
                                item.SubItems.Add("└" & dr("ProductName").ToString & " 환불", Color.OrangeRed, intTransColor, item.Font)
                            Else
                                item.SubItems.Add(dr("ProductName").ToString & " 환불", Color.OrangeRed, intTransColor, item.Font)
                            End If
                        Else
                            item.SubItems.Add(dr("ProductName").ToString).BackColor = intTransColor
                        End If

                        '옵션
                        item.SubItems.Add(dr("OptionName").ToString).BackColor = intTransColor

                        '수량
                        item.SubItems.Add(dr("PayCount").ToString).BackColor = intTransColor

                        ' The line total adds SalePrice only when chkSaleContainTF is checked:
                        ' PayPrice 9000, SalePrice 1000 and UnPayPrice 2000 give 12000 checked or
                        ' 11000 unchecked. The unit-price column then divides this by PayCount
                        ' with floating division, for example 12000 / 3 shows 4000.
                        If chkSaleContainTF.Checked = True Then
                            lngProductPrice = dr("PayPrice") + dr("SalePrice") + dr("UnPayPrice")    '할인 포함
                        Else
                            lngProductPrice = dr("PayPrice") + dr("UnPayPrice")
                        End If

                        '원가
                        item.SubItems.Add(RcUserLib.fnFormatComma(dr("ProductPriceIn").ToString), Color.Gray, intTransColor, item.Font)

                        '판매가
                        item.SubItems.Add(RcUserLib.fnFormatComma(lngProductPrice / dr("PayCount")), Color.Black, intTransColor, item.Font)

                        '부가세
                        If CBool(dr("TaxFreeTF")) = True Then
                            ' When TaxFreeTF is true the total is split as if it included 10% VAT:
                            ' 11000 / 1.1 gives 10000 before VAT and 1000 VAT. CLng rounds half to
                            ' even, so 11001 gives 10001 and 1000.
                            lngProductPriceWithoutVat = CLng(lngProductPrice / 1.1)
                            item.SubItems.Add(RcUserLib.fnFormatComma(lngProductPriceWithoutVat), Color.Black, intTransColor, item.Font)     '부가세 제외 금액
                            item.SubItems.Add(RcUserLib.fnFormatComma(lngProductPrice - lngProductPriceWithoutVat), Color.Black, intTransColor, item.Font)     '부가세
                        Else
                            ' Otherwise the whole total goes in the before-VAT column and the VAT
                            ' column shows "0".
                            item.SubItems.Add(RcUserLib.fnFormatComma(lngProductPrice), Color.Black, intTransColor, item.Font)     '부가세 제외 금액
                            item.SubItems.Add("0", Color.Black, intTransColor, item.Font)     '부가세
                        End If

                        '실판매가
                        item.SubItems.Add(RcUserLib.fnFormatComma(lngProductPrice), Color.OrangeRed, intTransColor_Pay, item.Font)

                        '할인
                        item.SubItems.Add(RcUserLib.fnFormatComma(dr("SalePrice").ToString), Color.MediumSeaGreen, intTransColor, item.Font)

                        '미납
                        item.SubItems.Add(RcUserLib.fnFormatComma(dr("UnPayPrice").ToString), Color.DodgerBlue, intTransColor, item.Font)

                        '적립금
                        item.SubItems.Add(RcUserLib.fnFormatComma(dr("PayPoint").ToString), Color.MediumPurple, intTransColor_Pay, item.Font)

                        '결제
                        item.SubItems.Add(RcUserLib.fnFormatComma(dr("PayPrice").ToString), Color.OrangeRed, intTransColor_Pay, item.Font)

                        '매출이익
                        ' (결제금액    - (원가             * 상품수량                                         ))
                        '또는
                        '(결제금액 * -1 - (원가             * 상품수량 * -1                         ))
                        If dr("PayPrice") >= 0 Then
                            ' Profit is payment minus cost times quantity: PayPrice 9000,
                            ' ProductPriceIn 2000 and PayCount 3 give 9000 - 6000 = 3000.
                            item.SubItems.Add(RcUserLib.fnFormatComma(dr("PayPrice") - (dr("ProductPriceIn") * dr("PayCount"))), Color.DarkRed, intTransColor, item.Font)
                        Else
                            ' For a negative payment the cost term is negated, so PayPrice -9000
                            ' with the same cost and quantity gives -9000 + 6000 = -3000, the
                            ' mirror of the sale.
                            item.SubItems.Add(RcUserLib.fnFormatComma(dr("PayPrice") - (dr("ProductPriceIn") * (-1) * dr("PayCount"))), Color.DarkRed, intTransColor, item.Font)
                        End If

                        '상황에 따른 결제 정보들
                        If CBool(dr("CashCreditTF")) = True Then
                            '결제일
                            item.SubItems.Add("").BackColor = intTransColor

                            '결제수단
                            item.SubItems.Add("외상", Color.Gray, intTransColor, item.Font)

                            '은행
                            item.SubItems.Add("").BackColor = intTransColor

                            '할부
                            item.SubItems.Add("").BackColor = intTransColor

                            ' The credit total sums PayPrice only for CashCreditTF rows, and those
                            ' rows show "외상" with blank date, bank and instalment cells.
                            lngCashCreditPrice = lngCashCreditPrice + dr("PayPrice")
                        Else
                            '결제일
                            item.SubItems.Add(RcUserLib.fnFormatDate(CDate(dr("PayDate")))).BackColor = intTransColor

                            '결제수단
                            Select Case dr("PayMethod").ToString
                                Case "현금"
                                    item.SubItems.Add("현금", Color.MediumSeaGreen, intTransColor, item.Font)
                                Case "카드"
                                    item.SubItems.Add("카드", Color.OrangeRed, intTransColor, item.Font)
                                Case Else
                                    item.SubItems.Add(dr("PayMethod").ToString, Color.Violet, intTransColor, item.Font)
                            End Select

                            '은행
                            item.SubItems.Add(dr("PayBank").ToString).BackColor = intTransColor

                            '할부
                            If dr("PayMethod").ToString = "카드" Then
                                ' Same instalment rule as the product list: 2 or more shows
                                ' months, otherwise "일시불".
                                If CInt(dr("CreditInstall")) > 1 Then
                                    item.SubItems.Add(dr("CreditInstall").ToString & "개월", Color.DodgerBlue, intTransColor, item.Font)
                                Else
                                    item.SubItems.Add("일시불").BackColor = intTransColor
                                End If
                            Else
                                item.SubItems.Add("").BackColor = intTransColor
                            End If
                        End If

                        '메모
                        item.SubItems.Add(dr("EtcMemo").ToString).BackColor = intTransColor

                        '담당자
                        item.SubItems.Add(dr("PaymentUserName").ToString).BackColor = intTransColor

                        '계산서
                        If CBool(dr("CashReceiptTF")) = True Then
                            item.SubItems.Add("발행", Color.MediumSeaGreen, intTransColor, item.Font)
                        Else
                            item.SubItems.Add("×", Color.OrangeRed, intTransColor, item.Font)
                        End If

                        '영수증
                        If CBool(dr("TaxReceiptTF")) = True Then
                            item.SubItems.Add("발행", Color.MediumSeaGreen, intTransColor, item.Font)
                        Else
                            item.SubItems.Add("×", Color.OrangeRed, intTransColor, item.Font)
                        End If


                        '합계
                        lngSalePrice = lngSalePrice + dr("SalePrice")
                        lngUnPayPrice = lngUnPayPrice + dr("UnPayPrice")
                        lngPayPrice = lngPayPrice + dr("PayPrice")

                        item = Nothing

                        ' Updated after all cells are added, because the colour check and the
                        ' refund prefix above both need the previous row's key.
                        intLastTransaction = CInt(dr("TransactionKey"))
                    Next
                End If

                '상태값
                stPayNew.fnClear()
                ' Status texts follow the same layout as stPayNewProduct: count, discount, unpaid,
                ' total paid, credit.
                stPayNew.fnSetText1(dtData.Rows.Count & "건")
                stPayNew.fnSetText2("할인 " & RcUserLib.fnFormatComma(lngSalePrice.ToString) & "원")
                stPayNew.fnSetText3("미납 " & RcUserLib.fnFormatComma(lngUnPayPrice.ToString) & "원")
                stPayNew.fnSetText4("합계 " & RcUserLib.fnFormatComma(lngPayPrice.ToString) & "원")
                stPayNew.fnSetText5("외상 " & RcUserLib.fnFormatComma(lngCashCreditPrice.ToString) & "원")

            Catch EX As Exception
                ' Reported, not rethrown; the view keeps any items added before the exception.
                FUNC_COMMON.fnErrorReport(Me.Text, EX)
            Finally
                ' Pairs with BeginUpdate above and restores the cursor whether or not the fill
                ' succeeded.
                lvPayNew.EndUpdate()
                Me.Cursor = Cursors.Default
            End Try


        End If

    End Sub


End Class
