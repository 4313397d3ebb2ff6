' Loads a member's payment history, memos and plans from stored procedures and fills three list
' views in this control. Each routine returns at once until FORM_LOAD_COMPLETE_TF is set, shows a
' wait cursor, and fetches rows through DBCONN.fnGetExecProcSelect into the shared dtData field,
' so each call replaces whatever the previous one loaded. It then clears and refills its ListView
' between BeginUpdate and EndUpdate. Any exception goes to fnErrorReport, and the Finally block
' always restores the list and the cursor. The payment routine also writes a count and amount
' totals to a status strip, and the memo routine saves its filter checkbox to user settings.
Option Explicit On

Imports RiverControl

Partial Public Class ucMemberInfoDetail
    Inherits UserControl

    ''' <summary>
    ''' Builds one row per payment record. Every branch below adds the same number of subitems, so
    ''' the columns stay aligned: the credit branch and the normal branch each add four, and the
    ''' limit section adds two whether or not the product type is a sale.
    ''' </summary>
    Private Sub UpdateList_Member_Payment()
        ' Until the form reports that loading is complete, the call does nothing and the list
        ' keeps its current contents.
        If FORM_LOAD_COMPLETE_TF = False Then Exit Sub
        Try
            Me.Cursor = Cursors.WaitCursor
            ' When chkMemberInfoPayment is unchecked, the start date is sent as DBNull, which
            ' leaves the range open at the start. The end date is always sent. IIf evaluates both
            ' branches, so fnGetStartDate runs either way.
            dtData = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_PAYMENT_SELECT", New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                                                                             New SqlClient.SqlParameter("@AllMemberTF", VARS_MENUUSE.VARS_ALL_MEMBER_TF),
                                                                                             New SqlClient.SqlParameter("@AllGroupTF", VARS_MENUUSE.VARS_ALL_GROUP_TF),
                                                                                             New SqlClient.SqlParameter("@LoginUserKey", VARS.VARS_LOGIN_LOGINUSER_KEY),
                                                                                             New SqlClient.SqlParameter("@MemberKey", intMemberKey),
                                                                                             New SqlClient.SqlParameter("@ProductType", cboProductType.fnGetSelectedKey),
                                                                                             New SqlClient.SqlParameter("@StartDate", IIf(chkMemberInfoPayment.Checked, dtpMemberInfoPayment.fnGetStartDate, DBNull.Value)),
                                                                                             New SqlClient.SqlParameter("@EndDate", dtpMemberInfoPayment.fnGetEndDate))
            ''''에러 아니면 아래 수행
            lvMemberInfoPayment.BeginUpdate()
            lvMemberInfoPayment.Items.Clear()
            ' Starts at -1 so the first row never counts as part of the previous transaction. The
            ' comparison later relies on the procedure returning a refund directly after the rows
            ' of the same transaction.
            Dim intPrevTransaction As Integer = -1
            Dim strLimitDisplay As String = ""
            Dim fcLimitColor As Color = Color.Black
            ' The totals are Long despite the int prefix, and they add up signed values from every
            ' row.
            Dim intSumSaleProduct As Long = 0, intSumUnPayPrice As Long = 0, intSumCredit As Long = 0, intSumPayPrice As Long = 0
            If dtData.Rows.Count > 0 Then
                Dim lvItem As ListViewItem
                For Each drData As DataRow In dtData.Rows
                    lvItem = lvMemberInfoPayment.Items.Add("", 0)
                    lvItem.UseItemStyleForSubItems = False ''이부분 개별 설정필요할때
                    lvItem.Tag = New RcCode("", drData)
                    ' A refund is detected either by RefundTF or by a negative PayPrice, and that
                    ' check wins over the product type. For example, a row with PayPrice -5000 and
                    ' RefundTF false still shows the refund label. A product type outside 1–4, 0
                    ' and 99 leaves the first column blank in its default colour.
                    If drData.Item("RefundTF") = True Or CInt(drData.Item("PayPrice")) < 0 Then
                        lvItem.Text = "환불"
                        lvItem.ForeColor = Color.Silver
                    Else
                        Select Case CInt(drData.Item("ProductType"))
                            Case 1
                                lvItem.Text = "기간"
                                lvItem.ForeColor = Color.DodgerBlue
                            Case 2
                                lvItem.Text = "쿠폰"
                                lvItem.ForeColor = Color.OrangeRed
                            Case 3
                                lvItem.Text = "시간"
                                lvItem.ForeColor = Color.MediumOrchid
                            Case 4
                                lvItem.Text = "대여"
                                lvItem.ForeColor = Color.DarkOrange
                            Case 0, 99
                                lvItem.Text = "판매"
                                lvItem.ForeColor = Color.MediumSeaGreen
                        End Select
                    End If
                    ' Reset on every row so that an expiry tag from the previous row does not
                    ' carry over.
                    strLimitDisplay = ""
                    fcLimitColor = Color.Black
                    Select Case CInt(drData.Item("ProductType"))
                        Case 1
                            ' Today is formatted as yyyy-MM-dd and parsed back, which gives
                            ' midnight, so only limit dates before today count as expired. A limit
                            ' of today at 10:00 is still valid; one of yesterday gets "[만기]".
                            If CDate(drData.Item("LimitDate")) < CDate(Now.ToString("yyyy-MM-dd")) Then ''만료
                                strLimitDisplay = "[만기] "
                                fcLimitColor = Color.DarkGray
                            End If
                        Case 2
                            ' A coupon counts as expired either by date or when RemainCount
                            ' reaches 0, even if its date has not passed yet.
                            If CDate(drData.Item("LimitDate")) < CDate(Now.ToString("yyyy-MM-dd")) Or drData.Item("RemainCount") = 0 Then ''만료
                                strLimitDisplay = "[만기] "
                                fcLimitColor = Color.DarkGray
                            End If
                        Case 3
                            ' A time product expires the same way, but it is judged by RemainTime
                            ' instead of a count.
                            If CDate(drData.Item("LimitDate")) < CDate(Now.ToString("yyyy-MM-dd")) Or drData.Item("RemainTime") = 0 Then ''만료
                                strLimitDisplay = "[만기] "
                                fcLimitColor = Color.DarkGray
                            End If
                        Case 4
                            ' For rentals, being returned takes priority. The overdue tag appears
                            ' only if ReturnTF is 0 and the limit date is before today. Any other
                            ' ReturnTF value gets no tag.
                            If drData.Item("ReturnTF") = 1 Then
                                strLimitDisplay = "[반납] "
                                fcLimitColor = Color.DarkGray
                            Else
                                If CDate(drData.Item("LimitDate")) < CDate(Now.ToString("yyyy-MM-dd")) And drData.Item("ReturnTF") = 0 Then ''만료
                                    strLimitDisplay = "[연체] "
                                    fcLimitColor = Color.OrangeRed
                                End If
                            End If
                    End Select
                    ' When a product name exists, refunds are drawn in silver and get a "└" prefix
                    ' if they share a TransactionKey with the row just above. Non-refunds use the
                    ' expiry colour, or orchid when ProductKey is not positive. Without a name,
                    ' the text is chosen from the pay method and the product key.
                    If drData.Item("ProductName").ToString.Length > 0 Then
                        If drData.Item("RefundTF") = True Then
                            If intPrevTransaction = drData.Item("TransactionKey") Then
                                lvItem.SubItems.Add("└" & strLimitDisplay & drData.Item("ProductName").ToString & " 환불").ForeColor = Color.Silver
                            Else
                                lvItem.SubItems.Add(strLimitDisplay & drData.Item("ProductName").ToString & " 환불").ForeColor = Color.Silver
                            End If
                        Else
                            If drData.Item("ProductKey") > 0 Then
                                lvItem.SubItems.Add(strLimitDisplay & drData.Item("ProductName").ToString).ForeColor = fcLimitColor
                            Else
                                lvItem.SubItems.Add(strLimitDisplay & drData.Item("ProductName").ToString).ForeColor = Color.MediumOrchid
                            End If
                        End If
                    Else
                        ' A point payment takes priority. After that, a positive ProductKey with
                        ' no name means the product record is gone, and anything else is a sale
                        ' entered without a product.
                        If drData.Item("PayMethod").ToString = "포인트" Then
                            lvItem.SubItems.Add("포인트 결제").ForeColor = Color.MediumSeaGreen
                        ElseIf drData.Item("ProductKey") > 0 Then
                            lvItem.SubItems.Add("상품 정보 삭제됨").ForeColor = Color.OrangeRed
                        Else
                            lvItem.SubItems.Add("단순 매출 등록").ForeColor = Color.MediumOrchid
                        End If
                    End If
                    ' The next columns hold option, count, and then the sale, unpaid, point and
                    ' paid amounts with thousands separators, followed by the sell date.
                    lvItem.SubItems.Add(drData.Item("OptionName").ToString)
                    lvItem.SubItems.Add(drData.Item("PayCount").ToString)
                    lvItem.SubItems.Add(RcUserLib.fnFormatComma(drData.Item("SalePrice").ToString)).ForeColor = Color.MediumSeaGreen
                    lvItem.SubItems.Add(RcUserLib.fnFormatComma(drData.Item("UnPayPrice").ToString)).ForeColor = Color.DodgerBlue
                    lvItem.SubItems.Add(RcUserLib.fnFormatComma(drData.Item("PayPoint").ToString)).ForeColor = Color.MediumPurple
                    lvItem.SubItems.Add(RcUserLib.fnFormatComma(drData.Item("PayPrice").ToString)).ForeColor = Color.OrangeRed
                    lvItem.SubItems.Add(RcUserLib.fnFormatDate(CDate(drData.Item("SellDate"))))
                    ' Credit sales leave the method-detail, bank, installment and pay-date columns
                    ' blank, so the payment date is never read for them. Their PayPrice goes into
                    ' the credit total and is also still added to the overall paid total further
                    ' down.
                    If drData.Item("CashCreditTF") = True Then
                        lvItem.SubItems.Add("외상").ForeColor = Color.Gray
                        lvItem.SubItems.Add("")
                        lvItem.SubItems.Add("")
                        lvItem.SubItems.Add("")
                        intSumCredit += drData.Item("PayPrice")
                    Else
                        ' The cash and card labels get fixed colours. Any other method text is
                        ' shown as stored, in violet.
                        Select Case drData.Item("PayMethod").ToString
                            Case "현금"
                                lvItem.SubItems.Add("현금").ForeColor = Color.MediumSeaGreen
                            Case "카드"
                                lvItem.SubItems.Add("카드").ForeColor = Color.OrangeRed
                            Case Else
                                lvItem.SubItems.Add(drData.Item("PayMethod").ToString).ForeColor = Color.Violet
                        End Select
                        lvItem.SubItems.Add(drData.Item("PayBank").ToString)
                        If drData.Item("PayMethod").ToString = "카드" Then ''카드
                            ' An installment count of 2 or more is shown as that number of months;
                            ' 0 or 1 is shown as a lump-sum payment.
                            If CInt(drData.Item("CreditInstall")) > 1 Then
                                lvItem.SubItems.Add(drData.Item("CreditInstall").ToString & "개월").ForeColor = Color.DodgerBlue
                            Else
                                lvItem.SubItems.Add("일시불")
                            End If
                        Else
                            lvItem.SubItems.Add("")
                        End If
                        lvItem.SubItems.Add(RcUserLib.fnFormatDate(CDate(drData.Item("PayDate"))))
                    End If

                    ' Sale types 0 and 99 have no validity period, so the limit and remaining
                    ' columns are left blank.
                    If CInt(drData.Item("ProductType")) = 0 Or CInt(drData.Item("ProductType")) = 99 Then
                        lvItem.SubItems.Add("")
                        lvItem.SubItems.Add("")
                    Else
                        ' Uses the same midnight comparison as the expiry tag, so past limit dates
                        ' show in orange-red.
                        If CDate(drData.Item("LimitDate")) < CDate(Now.ToString("yyyy-MM-dd")) Then ''만료
                            lvItem.SubItems.Add(RcUserLib.fnFormatDate(CDate(drData.Item("LimitDate")))).ForeColor = Color.OrangeRed
                        Else
                            lvItem.SubItems.Add(RcUserLib.fnFormatDate(CDate(drData.Item("LimitDate"))))
                        End If
                        ' Coupons show their remaining uses and time products their remaining
                        ' time. Period and rental products leave this column blank.
                        If CInt(drData.Item("ProductType")) = 2 Then
                            lvItem.SubItems.Add(drData.Item("RemainCount").ToString & "회")
                        ElseIf CInt(drData.Item("ProductType")) = 3 Then
                            ' LimitMinuteTF only changes the unit label; the RemainTime number is
                            ' shown unchanged.
                            If drData.Item("LimitMinuteTF") = True Then
                                lvItem.SubItems.Add(drData.Item("RemainTime").ToString & "분")
                            Else
                                lvItem.SubItems.Add(drData.Item("RemainTime").ToString & "시간")
                            End If
                        Else
                            lvItem.SubItems.Add("")
                        End If
                    End If
                    lvItem.SubItems.Add(drData.Item("EtcMemo").ToString)
                    lvItem.SubItems.Add(drData.Item("PaymentUserName").ToString)
                    ' The cash receipt and tax invoice flags each show as issued or as a cross.
                    If drData.Item("CashReceiptTF") = True Then
                        lvItem.SubItems.Add("발행").ForeColor = Color.MediumSeaGreen
                    Else
                        lvItem.SubItems.Add("×").ForeColor = Color.OrangeRed
                    End If
                    If drData.Item("TaxReceiptTF") = True Then
                        lvItem.SubItems.Add("발행").ForeColor = Color.MediumSeaGreen
                    Else
                        lvItem.SubItems.Add("×").ForeColor = Color.OrangeRed
                    End If
                    ' If there is no delivery name, the delivery type is shown instead, in blue.
                    If drData.Item("LogisName").ToString.Length > 0 Then
                        lvItem.SubItems.Add(drData.Item("LogisName").ToString)
                    Else
                        lvItem.SubItems.Add(drData.Item("LogisType").ToString).ForeColor = Color.DodgerBlue
                    End If
                    ' Because the totals add signed amounts, a 30000 sale followed by its refund
                    ' row with PayPrice -30000 gives a paid total of 0.
                    intSumSaleProduct += drData.Item("SalePrice")
                    intSumUnPayPrice += drData.Item("UnPayPrice")
                    intSumPayPrice += drData.Item("PayPrice")
                    lvItem = Nothing
                    ' Saved after the row is built, so the next row can be compared against it for
                    ' the refund prefix.
                    intPrevTransaction = CInt(drData.Item("TransactionKey"))

                Next drData
            End If
            ' The status strip is filled even when there are no rows, showing 0 records and zero
            ' amounts.
            stMemberInfoPayment.fnClear()
            stMemberInfoPayment.fnSetText1(dtData.Rows.Count & "건")
            stMemberInfoPayment.fnSetText2("할인 " & RcUserLib.fnFormatComma(intSumSaleProduct.ToString) & "원")
            stMemberInfoPayment.fnSetText3("미납 " & RcUserLib.fnFormatComma(intSumUnPayPrice.ToString) & "원")
            stMemberInfoPayment.fnSetText4("합계 " & RcUserLib.fnFormatComma(intSumPayPrice.ToString) & "원")
            stMemberInfoPayment.fnSetText5("외상 " & RcUserLib.fnFormatComma(intSumCredit.ToString) & "원")
        Catch ex As Exception
            ' If a row fails part-way, the rows already added stay in the list, and the status
            ' strip is not updated.
            fnErrorReport(Me.Text, ex)
        Finally
            ' EndUpdate runs in Finally so the list view repaints even after an error.
            lvMemberInfoPayment.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try
    End Sub
    ''' <summary>
    ''' ㅁ 고객 메모 업데이트
    ''' </summary>
    Private Sub UpdateList_Member_Memo()
        ' Like the payment list, this waits until form loading is complete.
        If FORM_LOAD_COMPLETE_TF = False Then Exit Sub
        Try
            Me.Cursor = Cursors.WaitCursor
            ' MemoOnlyTF is sent as 1 when the checkbox is checked and -1 otherwise. The keyword
            ' is passed as typed, even when it is empty.
            dtData = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_MEMO_SELECT_VIEW",
                                                New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                                New SqlClient.SqlParameter("@MemberKey", intMemberKey),
                                                New SqlClient.SqlParameter("@SearchKeyword", txtMemberMemoKeyword.Text),
                                                New SqlClient.SqlParameter("@MemoOnlyTF", IIf(chkMemoOnlyTF.Checked, 1, -1)))
            lvMemberInfoMemo.BeginUpdate()
            lvMemberInfoMemo.Items.Clear()
            If dtData.Rows.Count > 0 Then
                Dim lvItem As ListViewItem
                For Each drData As DataRow In dtData.Rows
                    lvItem = lvMemberInfoMemo.Items.Add("", 0)
                    lvItem.UseItemStyleForSubItems = False  ''''각 리스트바다 색 변경
                    lvItem.Tag = New RcCode("", drData)
                    ' Important memos use image 4 from the list view's image list. All other rows
                    ' keep image 0 from Add.
                    If drData.Item("ImportantTF") = True Then lvItem.ImageIndex = 4
                    ' The memo timestamp is split into a date column and a time column.
                    lvItem.Text = RcUserLib.fnFormatDate(drData.Item("MemoDate"))
                    lvItem.SubItems.Add(RcUserLib.fnFormatTime(drData.Item("MemoDate")))
                    ' Known MemoDiv codes are mapped to labels. Any other code is shown as it is,
                    ' in the same green.
                    Select Case drData.Item("MemoDiv").ToString
                        Case "MEMO"
                            lvItem.SubItems.Add("메모").ForeColor = Color.DodgerBlue
                        Case "PAY"
                            lvItem.SubItems.Add("납부").ForeColor = Color.MediumSeaGreen
                        Case "POINT"
                            lvItem.SubItems.Add("포인트").ForeColor = Color.MediumSeaGreen
                        Case "RESERVE"
                            lvItem.SubItems.Add("예약").ForeColor = Color.MediumSeaGreen
                        Case "CALL"
                            lvItem.SubItems.Add("통화").ForeColor = Color.MediumSeaGreen
                        Case "LOGIS"
                            lvItem.SubItems.Add("배송").ForeColor = Color.MediumSeaGreen
                        Case Else
                            lvItem.SubItems.Add(drData.Item("MemoDiv").ToString).ForeColor = Color.MediumSeaGreen
                    End Select
                    ' MemoBackColor is stored as one ARGB integer, and Color.FromArgb(Int32) takes
                    ' the alpha from its high byte. A stored 0 therefore gives a fully transparent
                    ' black.
                    lvItem.SubItems.Add(drData.Item("MemberMemo").ToString).BackColor = Color.FromArgb(CInt(drData.Item("MemoBackColor")))
                    lvItem.SubItems.Add(drData.Item("MemoUserName").ToString)
                    lvItem = Nothing
                Next drData
            End If
            stMemberInfoMemo.fnClear()
            stMemberInfoMemo.fnSetText1(dtData.Rows.Count & "건")
            ' The checkbox state is saved only after the list has filled successfully, so it is
            ' restored the next time the application runs.
            My.Settings.CONFIG_MEMBER_MEMO_ONLY_TF = chkMemoOnlyTF.Checked
            My.Settings.Save()
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            lvMemberInfoMemo.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try
    End Sub
    ''' <summary>
    ''' Loads the member's plans for the date range of dtpMemberPlanDate. Unlike the other two
    ''' lists, this one updates no status strip.
    ''' </summary>
    Private Sub UpdateList_Member_Plan()

        If FORM_LOAD_COMPLETE_TF = False Then Exit Sub
        Try
            Me.Cursor = Cursors.WaitCursor
            ' Both ends of the range always come from the date picker; there is no checkbox to
            ' leave the start open.
            dtData = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_PLAN_SELECT", New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                                                                        New SqlClient.SqlParameter("@MemberKey", intMemberKey),
                                                                                        New SqlClient.SqlParameter("@StartDate", dtpMemberPlanDate.fnGetStartDate),
                                                                                        New SqlClient.SqlParameter("@EndDate", dtpMemberPlanDate.fnGetEndDate))
            lvMemberInfoPlan.BeginUpdate()
            lvMemberInfoPlan.Items.Clear()
            Dim fcForeColor As Color = Color.Black
            Dim fcBackColor As Color = Color.White

            If dtData.Rows.Count > 0 Then
                Dim lvItem As ListViewItem
                For Each drData As DataRow In dtData.Rows
                    lvItem = lvMemberInfoPlan.Items.Add("", 0)
                    lvItem.UseItemStyleForSubItems = False ''이부분 개별 설정필요할때
                    lvItem.Tag = New RcCode("", drData)
                    ' PlanDate holds both the date and the time, so it feeds the date, weekday and
                    ' time columns.
                    lvItem.Text = RcUserLib.fnFormatDate(CDate(drData.Item("PlanDate")))
                    lvItem.SubItems.Add(RcUserLib.fnFormatWeekday(CDate(drData.Item("PlanDate")))).ForeColor = RcUserLib.fnFormatWeekdayColor(CDate(drData.Item("PlanDate")), False)
                    ' All-day plans show a label instead of the HH:mm time.
                    If drData.Item("DayAllTF") = True Then
                        lvItem.SubItems.Add("종일").ForeColor = Color.DodgerBlue
                    Else
                        lvItem.SubItems.Add(RcUserLib.fnFormatDateTime(CDate(drData.Item("PlanDate")), "HH:mm"))
                    End If
                    ' Codes 0 to 4 pick white or one of four pastel backgrounds for the title
                    ' cell.
                    Select Case CInt(drData.Item("PlanBackColor"))
                        Case 0 : fcBackColor = Color.White
                        Case 1 : fcBackColor = Color.FromArgb(254, 250, 203)
                        Case 2 : fcBackColor = Color.FromArgb(230, 255, 230)
                        Case 3 : fcBackColor = Color.FromArgb(255, 230, 245)
                        Case 4 : fcBackColor = Color.FromArgb(230, 255, 255)
                    End Select
                    lvItem.SubItems.Add(drData.Item("PlanTitle").ToString).BackColor = fcBackColor
                    ' A reminder shows as set whenever NotifyTime is greater than 0.
                    If CInt(drData.Item("NotifyTime")) > 0 Then
                        lvItem.SubItems.Add("○").ForeColor = Color.MediumSeaGreen
                    Else
                        lvItem.SubItems.Add("×").ForeColor = Color.OrangeRed
                    End If
                    ' An unimportant plan shows an empty cell instead of a cross, unlike the
                    ' reminder and completion columns.
                    If drData.Item("ImportantTF") = True Then
                        lvItem.SubItems.Add("○").ForeColor = Color.MediumSeaGreen
                    Else
                        lvItem.SubItems.Add("").ForeColor = Color.OrangeRed
                    End If
                    If drData.Item("CompleteTF") = True Then
                        lvItem.SubItems.Add("○").ForeColor = Color.MediumSeaGreen
                    Else
                        lvItem.SubItems.Add("×").ForeColor = Color.OrangeRed
                    End If
                    lvItem = Nothing
                Next drData
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            ' Restores the list and the cursor even if the query or the row loop threw.
            lvMemberInfoPlan.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try
    End Sub
End Class
