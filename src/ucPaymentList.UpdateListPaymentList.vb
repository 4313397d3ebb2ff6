' Loads the payment records for the current shop under the filters chosen on this control and
' shows them in two list views: one row per payment in lvPaymentPaymentList, and a per-product
' breakdown followed by summary totals in lvPaymentPaymentStatus. UpdateList_List runs the stored
' procedure CS_MEMBER_PAYMENT_SELECT and walks its rows, adding list items while accumulating
' counts and sums in local variables. It then runs CS_MEMBER_PAYMENT_SELECT_PRODUCT with most of
' the same filters, lists those product rows, and writes the accumulated totals below them. The
' class-level dt holds each query result in turn, and the progress counters intWork and
' intWorkRate feed BackgroundWorker1. Both list views are released in Finally, and any exception
' goes to FUNC_COMMON.fnErrorReport.
Imports System.Data
Imports System.Data.SqlClient
Imports RiverControl

Partial Public Class ucPaymentList
    Inherits uc00UserControl

    ''' <summary>
    ''' Rebuilds both lists from the database on every call. The summary totals come from the rows
    ''' of the first query only, so they describe the payments shown in the detail list.
    ''' </summary>
    Private Sub UpdateList_List()
        Try
            ' The wait cursor covers both queries and the list filling, and the Finally block puts
            ' it back even when an error occurs.
            Me.Cursor = Cursors.WaitCursor

            ' Both keys start at 0. When the selected product item has a PType other than "P" or
            ' "G", both stay 0 and are sent as 0.
            Dim iGroupKey As Integer = 0
            Dim iProductKey As Integer = 0
            Dim strPayBank As String = ""


            ' The product combo holds both single products (PType "P") and product groups (PType
            ' "G"). The selected key goes into exactly one of the two parameters and the other is
            ' forced to 0. For example, a group with key 12 sends @GroupKey 12 and @ProductKey 0.
            If cboProduct.fnGetSelectedRcCode.fnCode("PType") = "P" Then
                iGroupKey = 0
                iProductKey = cboProduct.fnGetSelectedKey
            ElseIf cboProduct.fnGetSelectedRcCode.fnCode("PType") = "G" Then
                iGroupKey = cboProduct.fnGetSelectedKey
                iProductKey = 0
            End If


            ' The bank filter depends on the payment method. For 무통장 it sends field 2 of the
            ' selected bank item, for 카드 the bank combo's text, and otherwise an empty string.
            ' A bank combo left at its header (key 0) under 무통장 also sends an empty string.
            If RcCode.fnGetComboValue(cboPayMethod) = "무통장" Then
                If RcCode.fnGetComboValue(cboPayBank) > 0 Then
                    strPayBank = RcCode.fnCtype(cboPayBank.SelectedItem).fnCode(2)
                End If
            ElseIf RcCode.fnGetComboValue(cboPayMethod) = "카드" Then
                strPayBank = RcCode.fnGetComboTextValue(cboPayBank)
            Else
                strPayBank = ""
            End If

            ' The dtpPaymentDate range goes to exactly one pair of date parameters, and the other
            ' pair gets DBNull. With rsPaymentDateDiv checked, the range goes to
            ' @SellStartDate/@SellEndDate. Unchecked, it goes to @PayStartDate/@PayEndDate. Any %
            ' typed into the keyword box is removed before the keyword is sent.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_PAYMENT_SELECT",
                                            New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                                New SqlParameter("@ShopKey", VARS.VARS_SHOP_KEY),
                                                    New SqlParameter("@AllMemberTF", VARS_MENUUSE.VARS_ALL_MEMBER_TF),
                                                        New SqlParameter("@AllGroupTF", VARS_MENUUSE.VARS_ALL_GROUP_TF),
                                                            New SqlParameter("@LoginUserKey", VARS.VARS_LOGIN_LOGINUSER_KEY),
                                                                New SqlParameter("@UserName", RcCode.fnGetComboTextValue(cboUserName)),
                                            New SqlParameter("@MemberGroupKey", RcCode.fnGetComboValue(cboMemberGroup)),
                                            New SqlParameter("@GroupKey", iGroupKey),
                                            New SqlParameter("@ProductKey", iProductKey),
                                            New SqlParameter("@PayMethod", RcCode.fnGetComboTextValue(cboPayMethod)),
                                            New SqlParameter("@PayBank", strPayBank),
                                            New SqlParameter("@SellStartDate", IIf(rsPaymentDateDiv.Checked, dtpPaymentDate.fnGetStartDate, DBNull.Value)),
                                            New SqlParameter("@SellEndDate", IIf(rsPaymentDateDiv.Checked, dtpPaymentDate.fnGetEndDate, DBNull.Value)),
                                            New SqlParameter("@PayStartDate", IIf(rsPaymentDateDiv.Checked, DBNull.Value, dtpPaymentDate.fnGetStartDate)),
                                            New SqlParameter("@PayEndDate", IIf(rsPaymentDateDiv.Checked, DBNull.Value, dtpPaymentDate.fnGetEndDate)),
                                                                      New SqlParameter("@SearchKeyword", txtPayKeyword.Text.Replace("%", "")) _
                                              )

            ' strWork and fColor are declared once here but reset at the start of each row's
            ' status check, so one row's status text and color never carry over to the next.
            Dim fColor As Color = Color.Black
            ' The counters and sums below grow across all rows. lTotalSale and lTotalSaleNOVAT are
            ' different: they are overwritten for each row and hold only that row's amounts.
            Dim lTotalProfit As Long = 0 '이익
            Dim lTotalSale As Long = 0 '매출 총계
            Dim lTotalSaleNOVAT As Long = 0 '매출 총계(공급)
            Dim iSalerSale As Integer = 0 '할인금액 건수
            Dim lTotalSaleSaled As Long = 0 '할인금액
            Dim iUnpayedSale As Integer = 0 '미납건수
            Dim lTotalSaleUnpayed As Long = 0 '미납금액
            Dim iPointSale As Integer = 0 '포인트 건수
            Dim lTotalSalePoint As Long = 0 '포인트 금액

            ' Each non-credit row adds to exactly one of these four method pairs, so their
            ' combined count and amount make the 매출 summary row.
            Dim iCardSale As Integer = 0 '카드 건수
            Dim lTotalCardSale As Long = 0 '카드 금액
            Dim iCashSale As Integer = 0 '현금 건수
            Dim lTotalCashSale As Long = 0 '현금 금액
            Dim iPBSale As Integer = 0 '무통장 건수
            Dim lTotalPBSale As Long = 0 '무통장 금액
            Dim iETCSale As Integer = 0 '기타결제 건수
            Dim lTotalETCSale As Long = 0 '기타결제 금액

            ' Receipt counters are independent of the payment method and of each other, so one
            ' payment can count toward both the cash receipt and the tax invoice totals.
            Dim iCashReceipt As Integer = 0 '현금영수증 건수
            Dim intCashReceiptPrice As Long = 0 '현금영수증 발행가액
            Dim iTaxInvoice As Integer = 0 '세금계산서 건수
            Dim intTaxInvoicePrice As Long = 0 '세금계산서 발행가액

            ' Rows flagged CashCreditTF go only into this pair and never into the four method
            ' pairs above, so they show up as the separate 청구 summary row.
            Dim iCashCredit As Integer = 0
            Dim intCashCreditPrice As Long = 0

            Dim strWork As String = ""


            ' BeginUpdate suspends redrawing while many items are added. The matching EndUpdate
            ' sits in Finally so the list is not left frozen after an error.
            lvPaymentPaymentList.BeginUpdate()

            lvPaymentPaymentList.Items.Clear()

            ' The detail list is forced to single selection without checkboxes on every refresh,
            ' whatever state it was in before.
            lvPaymentPaymentList.CheckBoxes = False
            lvPaymentPaymentList.MultiSelect = False


            If dt.Rows.Count > 0 Then
                For Each row As DataRow In dt.Rows
                    ' intWork is a class-level counter that is incremented once per row. It is
                    ' turned into a percentage of the row count; for example, the 3rd of 200 rows
                    ' gives 3 / 200 * 100 = 1.5.
                    intWork += 1

                    intWorkRate = CSng(intWork / dt.Rows.Count * 100)

                    ' Progress is reported only when the floored percentage differs from
                    ' ProgressBar1's current value, or on the last row. With 200 rows, a rate of
                    ' 1.5 floors to 1 and sends no report if the bar already shows 1, which limits
                    ' ReportProgress calls to roughly one per whole percent.
                    If intWork = dt.Rows.Count Or (Math.Floor(intWorkRate) <> ProgressBar1.Value) Then
                        BackgroundWorker1.ReportProgress(intWorkRate)
                    End If

                    ' Columns are filled purely by the order of the SubItems.Add calls that
                    ' follow. Adding or removing one call shifts every later column, so the two
                    ' branches of each condition below add the same number of subitems.
                    Dim li As ListViewItem = lvPaymentPaymentList.Items.Add("", 0)
                    ' This must be False for the per-subitem ForeColor and BackColor settings
                    ' below to be drawn. Otherwise the item's own style would apply to every
                    ' column.
                    li.UseItemStyleForSubItems = False

                    ' The Tag keeps the whole DataRow with the item, wrapped in an RcCode, so the
                    ' row's fields stay reachable from the list item.
                    li.Tag = New RcCode("", row)
                    li.Text = row("MemberNo").ToString()

                    ' A non-empty name is formatted by FUNC_MEMBER.fnGetName from the key and
                    ' name, and is grayed when MemberKey is -1. An empty name shows "(모름)" in
                    ' light gray, so this column is always added.
                    If row("MemberName").ToString.Length > 0 Then
                        li.SubItems.Add(FUNC_MEMBER.fnGetName(CInt(row("MemberKey")), CStr(row("MemberName")))).ForeColor = IIf(row("MemberKey") = -1, Color.LightGray, Color.Black)
                    ElseIf row("MemberName").ToString.Length = 0 Then
                        li.SubItems.Add("(모름)").ForeColor = Color.LightGray
                    End If
                    li.SubItems.Add(row("NickName").ToString)
                    ' Mobile1 is preferred, and Mobile2 is used whenever Mobile1 is empty, even if
                    ' Mobile2 is empty too. VARS_MOBILE_MASK_LIST_TF decides whether the number is
                    ' masked.
                    If row("Mobile1").ToString.Length > 0 Then
                        li.SubItems.Add(RcUserLib.fnFormatPhoneNumber(row("Mobile1").ToString, VARS_MENUUSE.VARS_MOBILE_MASK_LIST_TF))
                    Else
                        li.SubItems.Add(RcUserLib.fnFormatPhoneNumber(row("Mobile2").ToString, VARS_MENUUSE.VARS_MOBILE_MASK_LIST_TF))
                    End If

                    ' A refund flag or a negative PayPrice shows "환불" in place of the product type
                    ' label, whatever the ProductType is. ProductType 99 gets the same "판매" label
                    ' and color as 0.
                    If CBool(row("RefundTF")) Or CInt(row("PayPrice")) < 0 Then
                        li.SubItems.Add("환불").ForeColor = Color.Silver
                    Else
                        Dim intU As Integer = CInt(row("ProductType"))

                        Select Case intU
                            '0: 일반결제, 1: 기간제, 2:쿠폰제, 3:사용량제, 4:대여상품
                            Case 0
                                li.SubItems.Add("판매").ForeColor = Color.MediumSeaGreen
                            Case 1
                                li.SubItems.Add("기간").ForeColor = Color.DodgerBlue
                            Case 2
                                li.SubItems.Add("쿠폰").ForeColor = Color.OrangeRed
                            Case 3
                                li.SubItems.Add("시간").ForeColor = Color.MediumOrchid
                            Case 4
                                li.SubItems.Add("대여").ForeColor = Color.DarkOrange
                            Case 99
                                li.SubItems.Add("판매").ForeColor = Color.MediumSeaGreen
                            Case Else
                        End Select
                    End If

                    ' Builds a status prefix for the product name. Types 1, 2 and 3 are marked
                    ' "[만기] " once LimitDate is before today. Type 2 is also marked when
                    ' RemainCount is 0, and type 3 when RemainTime is 0. For example, a type 2 row
                    ' with LimitDate tomorrow but RemainCount 0 still gets "[만기] ".
                    strWork = ""
                    fColor = Color.Black
                    Select Case CInt(row("ProductType"))
                        Case 1
                            ' Today is built by formatting Now as yyyy-MM-dd and parsing it back,
                            ' which drops the time of day. A LimitDate of today at midnight is
                            ' therefore not before today and does not count as expired.
                            If CDate(row("LimitDate")) < CDate(Now.ToString("yyyy-MM-dd")) Then
                                strWork = "[만기] "
                                fColor = Color.DarkGray
                            End If
                        Case 2
                            If CDate(row("LimitDate")) < CDate(Now.ToString("yyyy-MM-dd")) Or row("RemainCount") = 0 Then
                                strWork = "[만기] "
                                fColor = Color.DarkGray
                            End If
                        Case 3
                            If CDate(row("LimitDate")) < CDate(Now.ToString("yyyy-MM-dd")) Or row("RemainTime") = 0 Then
                                strWork = "[만기] "
                                fColor = Color.DarkGray
                            End If
                        Case 4
                            ' For rental items (type 4), ReturnTF 1 always gives "[반납] ".
                            ' Otherwise the row is "[연체] " in orange-red only when LimitDate is
                            ' before today.
                            If row("ReturnTF") = 1 Then
                                strWork = "[반납] "
                                fColor = Color.DarkGray
                            Else
                                If CDate(row("LimitDate")) < CDate(Now.ToString("yyyy-MM-dd")) And row("ReturnTF") = 0 Then
                                    strWork = "[연체] "
                                    fColor = Color.OrangeRed
                                End If
                            End If
                    End Select

                    ' The status color applies only to named rows with ProductKey above 0; named
                    ' rows without a positive key use orchid. An empty name becomes "포인트 결제" when
                    ' PayMethod is 포인트, "상품 정보 삭제됨" when a positive ProductKey remains, and "단순 매출
                    ' 등록" otherwise.
                    If row("ProductName").ToString.Length > 0 Then
                        If row("ProductKey") > 0 Then
                            li.SubItems.Add(strWork & row("ProductName").ToString).ForeColor = fColor
                        Else
                            li.SubItems.Add(strWork & row("ProductName").ToString).ForeColor = Color.MediumOrchid
                        End If

                    Else
                        If CStr(row("PayMethod").ToString) = "포인트" Then
                            li.SubItems.Add("포인트 결제").ForeColor = Color.MediumSeaGreen
                        ElseIf row("ProductKey") > 0 Then
                            li.SubItems.Add("상품 정보 삭제됨").ForeColor = Color.OrangeRed
                        Else
                            li.SubItems.Add("단순 매출 등록").ForeColor = Color.MediumOrchid
                        End If
                    End If
                    li.SubItems.Add(row("OptionName").ToString)
                    li.SubItems.Add(row("PayCount").ToString) '결제건수

                    ' chkSaleContainTF decides whether the discount counts toward the row's sale
                    ' amount. For example, PayPrice 9000, SalePrice 1000 and UnPayPrice 0 give
                    ' 10000 when checked and 9000 when unchecked.
                    If chkSaleContainTF.Checked Then
                        lTotalSale = row("PayPrice") + row("SalePrice") + row("UnPayPrice")
                    Else
                        lTotalSale = row("PayPrice") + row("UnPayPrice")
                    End If
                    '매출
                    li.SubItems.Add(RcUserLib.fnFormatComma(row("ProductPriceIn").ToString)).ForeColor = Color.Gray
                    ' The unit price is this row's sale amount divided by PayCount. For example,
                    ' 10000 over 4 gives 2500.
                    li.SubItems.Add(RcUserLib.fnFormatComma(lTotalSale / row("PayCount"))) '단가
                    ' When TaxFreeTF is true, the amount is split as supply = amount / 1.1,
                    ' rounded when stored in a Long, and tax = amount minus supply. For example,
                    ' 11000 gives 10000 and 1000. When it is false, the whole amount is shown as
                    ' supply and the tax column as "0".
                    If CBool(row("TaxFreeTF")) Then
                        lTotalSaleNOVAT = lTotalSale / 1.1
                        li.SubItems.Add(RcUserLib.fnFormatComma(lTotalSaleNOVAT)) '공급가
                        li.SubItems.Add(RcUserLib.fnFormatComma(lTotalSale - lTotalSaleNOVAT)) '세액
                    Else
                        li.SubItems.Add(RcUserLib.fnFormatComma(lTotalSale)) '공급가
                        li.SubItems.Add("0") '세액
                    End If
                    ' This overload of SubItems.Add sets the fore color, back color and font in
                    ' one call, so no ForeColor assignment follows.
                    li.SubItems.Add(RcUserLib.fnFormatComma(lTotalSale), Color.OrangeRed, Color.LightYellow, li.Font) '매출계
                    '할인
                    li.SubItems.Add(RcUserLib.fnFormatComma(row("SalePrice").ToString)).ForeColor = Color.MediumSeaGreen
                    ' The discount, unpaid and point counters below each count only rows whose
                    ' value is above zero. Zero or negative values are still shown but add nothing
                    ' to the totals.
                    If row("SalePrice") > 0 Then
                        iSalerSale += 1
                        lTotalSaleSaled += row("SalePrice")
                    End If
                    '미납
                    li.SubItems.Add(RcUserLib.fnFormatComma(row("UnPayPrice").ToString)).ForeColor = Color.DodgerBlue
                    If row("UnPayPrice") > 0 Then
                        iUnpayedSale += 1
                        lTotalSaleUnpayed += row("UnPayPrice")
                    End If
                    '포인트
                    li.SubItems.Add(RcUserLib.fnFormatComma(row("PayPoint").ToString), Color.MediumPurple, Color.LightYellow, li.Font)
                    If row("PayPoint") > 0 Then
                        iPointSale += 1
                        lTotalSalePoint += row("PayPoint")
                    End If

                    li.SubItems.Add(RcUserLib.fnFormatComma(row("PayPrice").ToString), Color.OrangeRed, Color.LightYellow, li.Font)

                    ' Profit is PayPrice minus the cost price times PayCount. For a negative
                    ' PayPrice, the cost term is negated so the cost is added back. With cost 3000
                    ' and count 2, a payment of 10000 gives 10000 - 6000 = 4000, and a payment of
                    ' -10000 gives -10000 + 6000 = -4000.
                    If row("PayPrice") >= 0 Then
                        li.SubItems.Add(RcUserLib.fnFormatComma(row("PayPrice") - (row("ProductPriceIn") * row("PayCount")))).ForeColor = Color.DarkRed
                        lTotalProfit += (row("PayPrice") - (row("ProductPriceIn") * row("PayCount")))
                    Else
                        li.SubItems.Add(RcUserLib.fnFormatComma(row("PayPrice") - (row("ProductPriceIn") * -1 * row("PayCount")))).ForeColor = Color.DarkRed
                        lTotalProfit += (row("PayPrice") - (row("ProductPriceIn") * -1 * row("PayCount")))
                    End If

                    li.SubItems.Add(RcUserLib.fnFormatDate(CDate(row("SellDate"))))

                    ' Credit rows show "외상" plus three blanks, and non-credit rows show method,
                    ' bank, installment and pay date. Both branches add four subitems, so the
                    ' later columns stay aligned.
                    If CBool(row("CashCreditTF")) Then
                        li.SubItems.Add("외상").ForeColor = Color.Gray
                        li.SubItems.Add("")
                        li.SubItems.Add("")
                        li.SubItems.Add("")

                        iCashCredit += 1
                        intCashCreditPrice += CInt(row("PayPrice"))
                    Else
                        ' The method is matched on exact text. Any value other than 현금, 카드 or 무통장,
                        ' including an empty one, is shown in violet and counted as 기타.
                        Select Case row("PayMethod").ToString
                            Case "현금"
                                li.SubItems.Add("현금").ForeColor = Color.MediumSeaGreen

                                iCashSale += 1
                                lTotalCashSale += CInt(row("PayPrice"))

                            Case "카드"
                                li.SubItems.Add("카드").ForeColor = Color.OrangeRed

                                iCardSale += 1
                                lTotalCardSale += CInt(row("PayPrice"))

                            Case "무통장"
                                li.SubItems.Add("무통장").ForeColor = Color.DodgerBlue

                                iPBSale += 1
                                lTotalPBSale += CInt(row("PayPrice"))

                            Case Else
                                li.SubItems.Add(row("PayMethod").ToString).ForeColor = Color.Violet

                                iETCSale += 1
                                lTotalETCSale += CInt(row("PayPrice"))
                        End Select

                        li.SubItems.Add(row("PayBank").ToString)
                        If row("PayMethod").ToString = "카드" Then
                            ' Only card payments get an installment column. An installment above 1
                            ' shows the month count, and 1 or less shows "일시불".
                            If CInt(row("CreditInstall")) > 1 Then
                                li.SubItems.Add(row("CreditInstall").ToString & "개월").ForeColor = Color.DodgerBlue
                            Else
                                li.SubItems.Add("일시불")
                            End If
                        Else
                            li.SubItems.Add("")
                        End If

                        li.SubItems.Add(RcUserLib.fnFormatDateTime(CDate(row("PayDate")), "yyyy-MM-dd HH:mm"))
                    End If

                    ' Types 0 and 99 get two blank columns for limit date and remaining amount.
                    ' Every other type shows LimitDate, in orange-red once it has passed. Type 2
                    ' shows remaining uses, and type 3 shows remaining minutes or hours depending
                    ' on LimitMinuteTF. All other types leave the remaining column blank.
                    If CInt(row("ProductType")) = 0 Or CInt(row("ProductType")) = 99 Then
                        li.SubItems.Add("")
                        li.SubItems.Add("")
                    Else
                        '0: 일반결제, 1: 기간제, 2:쿠폰제, 3:사용량제, 4:대여상품
                        If CDate(row("LimitDate")) < CDate(Now.ToString("yyyy-MM-dd")) Then
                            li.SubItems.Add(RcUserLib.fnFormatDate(CDate(row("LimitDate")))).ForeColor = Color.OrangeRed
                        Else
                            li.SubItems.Add(RcUserLib.fnFormatDate(CDate(row("LimitDate"))))
                        End If

                        If CInt(row("ProductType")) = 2 Then
                            li.SubItems.Add(row("RemainCount").ToString & "회")
                        ElseIf CInt(row("ProductType")) = 3 Then
                            If CBool(row("LimitMinuteTF")) Then
                                li.SubItems.Add(row("RemainTime").ToString & "분")
                            Else
                                li.SubItems.Add(row("RemainTime").ToString & "시간")
                            End If

                        Else
                            li.SubItems.Add("")
                        End If
                    End If

                    li.SubItems.Add(row("EtcMemo").ToString)

                    ' Each receipt flag independently adds one to its count and the row's PayPrice
                    ' to its amount, and shows "×" in orange-red when not set.
                    If CBool(row("CashReceiptTF")) Then
                        li.SubItems.Add("발행").ForeColor = Color.MediumSeaGreen
                        iCashReceipt += 1
                        intCashReceiptPrice += CInt(row("PayPrice"))
                    Else
                        li.SubItems.Add("×").ForeColor = Color.OrangeRed
                    End If
                    If CBool(row("TaxReceiptTF")) Then
                        li.SubItems.Add("발행").ForeColor = Color.MediumSeaGreen
                        iTaxInvoice += 1
                        intTaxInvoicePrice += CInt(row("PayPrice"))
                    Else
                        li.SubItems.Add("×").ForeColor = Color.OrangeRed
                    End If

                    li.SubItems.Add(row("PaymentUserName").ToString)

                    ' When LogisName is empty, the column falls back to LogisType, shown in blue
                    ' to mark the substitution.
                    If row("LogisName").ToString.Length > 0 Then
                        li.SubItems.Add(row("LogisName").ToString)
                    Else
                        li.SubItems.Add(row("LogisType").ToString).ForeColor = Color.DodgerBlue
                    End If
                    li.SubItems.Add(row("LogisNumber").ToString)
                    li.SubItems.Add(row("EtcMemo").ToString)
                    li.SubItems.Add(row("PaymentUserName").ToString)
                    ' Clearing the variable only drops the local reference; the item stays in the
                    ' list view.
                    li = Nothing

                Next
            End If


            ' The second query reuses dt and keeps the member, group, product, method and date
            ' filters of the first. It is not passed the user name, bank or keyword filters.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_PAYMENT_SELECT_PRODUCT",
                    New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                        New SqlParameter("@ShopKey", VARS.VARS_SHOP_KEY),
                            New SqlParameter("@AllMemberTF", VARS_MENUUSE.VARS_ALL_MEMBER_TF),
                                New SqlParameter("@AllGroupTF", VARS_MENUUSE.VARS_ALL_GROUP_TF),
                                    New SqlParameter("@LoginUserKey", VARS.VARS_LOGIN_LOGINUSER_KEY),
                            New SqlParameter("@MemberGroupKey", RcCode.fnGetComboValue(cboMemberGroup)),
                    New SqlParameter("@GroupKey", iGroupKey),
                    New SqlParameter("@ProductKey", iProductKey),
                    New SqlParameter("@PayMethod", RcCode.fnGetComboTextValue(cboPayMethod)),
                    New SqlParameter("@SellStartDate", IIf(rsPaymentDateDiv.Checked, dtpPaymentDate.fnGetStartDate, DBNull.Value)),
                    New SqlParameter("@SellEndDate", IIf(rsPaymentDateDiv.Checked, dtpPaymentDate.fnGetEndDate, DBNull.Value)),
                    New SqlParameter("@PayStartDate", IIf(rsPaymentDateDiv.Checked, DBNull.Value, dtpPaymentDate.fnGetStartDate)),
                    New SqlParameter("@PayEndDate", IIf(rsPaymentDateDiv.Checked, DBNull.Value, dtpPaymentDate.fnGetEndDate)))


            '선택 상품 정보 수정
            lvPaymentPaymentStatus.BeginUpdate()

            ' The status list is built as sections. Each header row uses image index 3, bold text
            ' and a light yellow background, with two empty yellow subitems so the band spans all
            ' three columns. Data rows use image index 0.
            lvPaymentPaymentStatus.Items.Clear()
            '상단
            Dim pt As ListViewItem = lvPaymentPaymentStatus.Items.Add("", 3)
            pt.UseItemStyleForSubItems = False

            pt.Text = "상품별 통계"
            pt.BackColor = Color.LightYellow
            pt.Font = New Font(pt.Font.Name, pt.Font.Size, FontStyle.Bold)

            pt.SubItems.Add("").BackColor = Color.LightYellow
            pt.SubItems.Add("").BackColor = Color.LightYellow

            pt = Nothing

            ' Product rows show name, count and amount exactly as the second query returns them.
            ' They add nothing to the locally accumulated totals.
            If dt.Rows.Count > 0 Then
                For Each row As DataRow In dt.Rows

                    Dim li As ListViewItem = lvPaymentPaymentStatus.Items.Add("", 0)
                    li.UseItemStyleForSubItems = False

                    li.Tag = New RcCode("", row)
                    li.Text = row("ProductName").ToString()
                    li.SubItems.Add(row("PayCount").ToString)
                    li.SubItems.Add(RcUserLib.fnFormatComma(row("PayPrice").ToString))
                Next
            End If

            ' The 합계 section below is filled from the totals gathered while walking the first
            ' query's rows.
            Dim ph As ListViewItem = lvPaymentPaymentStatus.Items.Add("", 3)
            ph.UseItemStyleForSubItems = False

            ph.Text = "합계"
            ph.BackColor = Color.LightYellow
            ph.Font = New Font(ph.Font.Name, ph.Font.Size, FontStyle.Bold)

            ph.SubItems.Add("").BackColor = Color.LightYellow
            ph.SubItems.Add("").BackColor = Color.LightYellow
            ph = Nothing

            '합계
            Dim p0 As ListViewItem = lvPaymentPaymentStatus.Items.Add("", 0)
            p0.UseItemStyleForSubItems = False
            p0.Text = "이익"
            p0.SubItems.Add("")
            ' The profit row leaves the count column empty and shows only the summed lTotalProfit.
            p0.SubItems.Add(RcUserLib.fnFormatComma(lTotalProfit))

            Dim p1 As ListViewItem = lvPaymentPaymentStatus.Items.Add("", 0)
            p1.UseItemStyleForSubItems = False
            p1.Text = "매출"
            ' The 매출 row adds up only the four method buckets, so credit rows are left out and
            ' appear under 청구. For example, three cash payments of 10000 and one credit of 5000
            ' give 매출 3 / 30000 and 청구 1 / 5000.
            p1.SubItems.Add((iCashSale + iCardSale + iPBSale + iETCSale))
            p1.SubItems.Add(RcUserLib.fnFormatComma(lTotalCashSale + lTotalCardSale + lTotalPBSale + lTotalETCSale))

            Dim p2 As ListViewItem = lvPaymentPaymentStatus.Items.Add("", 0)
            p2.UseItemStyleForSubItems = False
            p2.Text = "할인"
            p2.SubItems.Add(iSalerSale)
            p2.SubItems.Add(RcUserLib.fnFormatComma(lTotalSaleSaled))

            Dim p3 As ListViewItem = lvPaymentPaymentStatus.Items.Add("", 0)
            p3.UseItemStyleForSubItems = False
            p3.Text = "미납"
            p3.SubItems.Add(iUnpayedSale)
            p3.SubItems.Add(RcUserLib.fnFormatComma(lTotalSaleUnpayed))

            Dim p4 As ListViewItem = lvPaymentPaymentStatus.Items.Add("", 0)
            p4.UseItemStyleForSubItems = False
            p4.Text = "포인트"
            p4.SubItems.Add(iPointSale)
            p4.SubItems.Add(RcUserLib.fnFormatComma(lTotalSalePoint))

            Dim p5 As ListViewItem = lvPaymentPaymentStatus.Items.Add("", 0)
            p5.UseItemStyleForSubItems = False
            p5.Text = "청구"
            p5.SubItems.Add(iCashCredit)
            p5.SubItems.Add(RcUserLib.fnFormatComma(intCashCreditPrice))

            Dim ph1 As ListViewItem = lvPaymentPaymentStatus.Items.Add("", 3)
            ph1.UseItemStyleForSubItems = False

            ph1.Text = "납부 방법별 통계"
            ph1.BackColor = Color.LightYellow
            ph1.Font = New Font(ph1.Font.Name, ph1.Font.Size, FontStyle.Bold)

            ph1.SubItems.Add("").BackColor = Color.LightYellow
            ph1.SubItems.Add("").BackColor = Color.LightYellow
            ph1 = Nothing

            ' The four method rows break down the 매출 row. Their counts and amounts add up to that
            ' row's figures.
            Dim h0 As ListViewItem = lvPaymentPaymentStatus.Items.Add("", 0)
            h0.UseItemStyleForSubItems = False
            h0.Text = "현금"
            h0.SubItems.Add(iCashSale)
            h0.SubItems.Add(RcUserLib.fnFormatComma(lTotalCashSale.ToString))
            Dim h1 As ListViewItem = lvPaymentPaymentStatus.Items.Add("", 0)
            h1.UseItemStyleForSubItems = False
            h1.Text = "카드"
            h1.SubItems.Add(iCardSale)
            h1.SubItems.Add(RcUserLib.fnFormatComma(lTotalCardSale.ToString))
            Dim h2 As ListViewItem = lvPaymentPaymentStatus.Items.Add("", 0)
            h2.UseItemStyleForSubItems = False
            h2.Text = "무통장"
            h2.SubItems.Add(iPBSale)
            h2.SubItems.Add(RcUserLib.fnFormatComma(lTotalPBSale.ToString))
            Dim h3 As ListViewItem = lvPaymentPaymentStatus.Items.Add("", 0)
            h3.UseItemStyleForSubItems = False
            h3.Text = "기타"
            h3.SubItems.Add(iETCSale)
            h3.SubItems.Add(RcUserLib.fnFormatComma(lTotalETCSale.ToString))

            Dim ph2 As ListViewItem = lvPaymentPaymentStatus.Items.Add("", 3)
            ph2.UseItemStyleForSubItems = False

            ph2.Text = "영수증 처리"
            ph2.BackColor = Color.LightYellow
            ph2.Font = New Font(ph2.Font.Name, ph2.Font.Size, FontStyle.Bold)

            ph2.SubItems.Add("").BackColor = Color.LightYellow
            ph2.SubItems.Add("").BackColor = Color.LightYellow
            ph2 = Nothing

            ' The receipt rows report how many payments had each document issued and the PayPrice
            ' summed over them.
            Dim rt0 As ListViewItem = lvPaymentPaymentStatus.Items.Add("", 0)
            rt0.UseItemStyleForSubItems = False
            rt0.Text = "현금영수증"
            rt0.SubItems.Add(iCashReceipt)
            rt0.SubItems.Add(RcUserLib.fnFormatComma(intCashReceiptPrice.ToString))
            Dim rt1 As ListViewItem = lvPaymentPaymentStatus.Items.Add("", 0)
            rt1.UseItemStyleForSubItems = False
            rt1.Text = "세금계산서"
            rt1.SubItems.Add(iTaxInvoice)
            rt1.SubItems.Add(RcUserLib.fnFormatComma(intTaxInvoicePrice.ToString))

        Catch ex As Exception
            ' The control's Text is passed as context for the error report. Items added before the
            ' exception stay in the lists, because both lists were cleared earlier and are not
            ' cleared again here.
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            ' Both lists are released here, so they redraw even when an exception stopped the
            ' filling partway.
            lvPaymentPaymentStatus.EndUpdate()
            lvPaymentPaymentList.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try
    End Sub


End Class
