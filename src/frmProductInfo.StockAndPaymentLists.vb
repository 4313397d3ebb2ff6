' Loads the stock movements, physical stock counts, stock chart, member payments and monthly
' payment chart for the current product. Each loader calls a stored procedure with the logged-in
' user key and intProductKey, then rebuilds a ListView or the Series1 chart series from the
' returned rows. Loaders share the dt field (the payment list uses dtData) and show a wait cursor.
' They release the control's BeginUpdate or BeginInit in Finally, so it is released even when the
' query throws, and they pass exceptions to FUNC_COMMON.fnErrorReport. Search and refresh handlers
' call update_info_detail rather than a loader, and edits and removals go through FUNC_STOCK
' functions whose True result triggers the reload.
Imports System.Data.SqlClient
Imports RiverControl

Partial Public Class frmProductInfo
    Inherits frm00ShowDialog

#Region " [ 상품 재고 ] "

    ''' <summary>
    ''' Rebuilds the stock movement list from CS_ACCOUNT_STOCK_SELECT_LIST, filtered by the selected
    ''' stock division and the keyword box, then writes the row count to the status strip.
    ''' </summary>
    Private Sub update_stock()
        Try
            Me.Cursor = Cursors.WaitCursor

            ' The result goes into the shared dt field, so any later loader that also uses dt
            ' replaces these rows.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_ACCOUNT_STOCK_SELECT_LIST",
                        New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                        New SqlParameter("@ProductKey", intProductKey),
                        New SqlParameter("@StockDiv", cboStockDiv.fnGetSelectedKey),
                        New SqlParameter("@SearchKeyword", txtProductStockKeyword.Text))

            ' BeginUpdate here pairs with EndUpdate in Finally, so the list repaints once even if
            ' adding a row throws.
            lvProductStock.BeginUpdate()
            lvProductStock.Items.Clear()

            Dim p As Integer = 0

            ' With no rows the list is only cleared, and the status strip still reports zero.
            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    p += 1
                    ' Progress is the floored share of rows done; with 3 rows the reports are 33,
                    ' 66 and 100.
                    BackgroundWorker1.ReportProgress(CInt(Math.Floor((p / dt.Rows.Count) * 100)))

                    With lvProductStock.Items.Add("", 0)
                        ' Turned off so each sub-item's own ForeColor is drawn instead of the
                        ' item's colour.
                        .UseItemStyleForSubItems = False
                        .Tag = New RcCode("", dr)

                        ' StockDiv is used as a boolean: true shows the inbound label in blue,
                        ' false the outbound label in red.
                        If dr("StockDiv") Then
                            .Text = "입고"
                            .ForeColor = Color.DodgerBlue
                        Else
                            .Text = "출고"
                            .ForeColor = Color.OrangeRed
                        End If

                        ' Sub-items are added in a fixed order, one per column, and each branch
                        ' below adds exactly one cell, so the columns stay aligned.
                        .SubItems.Add(RcUserLib.fnFormatDate(dr("StockDate")))
                        .SubItems.Add(RcUserLib.fnFormatDateTime(dr("StockDate"), "HH:mm"))
                        .SubItems.Add(dr("AgentTitle").ToString)
                        .SubItems.Add(RcUserLib.fnFormatComma(dr("StockCount").ToString))
                        .SubItems.Add(RcUserLib.fnFormatComma(dr("StockResult").ToString))
                        .SubItems.Add(RcUserLib.fnFormatComma(dr("PriceOne").ToString))
                        ' The stored PriceSum already includes VAT (frmProductStockAdd sends net
                        ' plus VAT), so it is shown as it is, as the stock tab shows it.
                        .SubItems.Add(RcUserLib.fnFormatComma(dr("PriceSum")))
                        .SubItems.Add(RcUserLib.fnFormatComma(dr("PriceVat").ToString))

                        ' The paid flag shows ○ in green when true and × in red otherwise.
                        If dr("PayTF") Then
                            .SubItems.Add("○").ForeColor = Color.MediumSeaGreen
                        Else
                            .SubItems.Add("×").ForeColor = Color.OrangeRed
                        End If

                        ' The three known payment method texts get their own colours, and any
                        ' other stored text is shown as it is in violet.
                        Select Case dr("PayMethod").ToString
                            Case "현금"
                                .SubItems.Add("현금").ForeColor = Color.MediumSeaGreen
                            Case "카드"
                                .SubItems.Add("카드").ForeColor = Color.OrangeRed
                            Case "무통장"
                                .SubItems.Add("무통장").ForeColor = Color.DodgerBlue
                            Case Else
                                .SubItems.Add(dr("PayMethod").ToString).ForeColor = Color.Violet

                        End Select

                        .SubItems.Add(RcUserLib.fnFormatDate(dr("PayDate")))

                        ' TaxTF and StateTF each show the issued label in green when true and × in
                        ' red otherwise.
                        If dr("TaxTF") Then
                            .SubItems.Add("발행").ForeColor = Color.MediumSeaGreen
                        Else
                            .SubItems.Add("×").ForeColor = Color.OrangeRed
                        End If

                        If dr("StateTF") Then
                            .SubItems.Add("발행").ForeColor = Color.MediumSeaGreen
                        Else
                            .SubItems.Add("×").ForeColor = Color.OrangeRed
                        End If

                        .SubItems.Add(dr("EtcMemo").ToString)
                    End With
                Next

            End If

            stProductStock.fnClear()
            stProductStock.fnSetText1("검색 " & dt.Rows.Count & "건")


        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            lvProductStock.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' The keyword button and the Enter key both reload through update_info_detail instead of
    ''' calling update_stock directly.
    ''' </summary>
    Private Sub btnProductStockKeyword_Click(sender As Object, e As EventArgs) Handles btnProductStockKeyword.Click
        update_info_detail()
    End Sub

    Private Sub txtProductStockKeyword_KeyEnter(sender As Object, e As EventArgs) Handles txtProductStockKeyword.KeyEnter
        update_info_detail()
    End Sub

    Private Sub btnProductStockAdd_Click(sender As Object, e As EventArgs) Handles btnProductStockAdd.Click
        ' A successful add refreshes both the header info and the detail lists. A cancelled or
        ' failed add leaves them as they are.
        If FUNC_STOCK.fnProductStockAdd(intProductKey, True) Then
            update_info()
            update_info_detail()
        End If
    End Sub

    Private Sub btnProductStockModify_Click(sender As Object, e As EventArgs) Handles btnProductStockModify.Click
        sbProductStockModify()
    End Sub

    ''' <summary>
    ''' Double-clicking a row does the same as the modify button.
    ''' </summary>
    Private Sub lvProductStock_DoubleClick(sender As Object, e As EventArgs) Handles lvProductStock.DoubleClick
        sbProductStockModify()
    End Sub

    Private Sub sbProductStockModify()
        ' This edits the entry selected in this list.
        If FUNC_STOCK.fnAccountStockModify(CInt(lvProductStock.fnSelectKey("StockKey"))) Then
            ' Only the detail lists reload after an edit. The header info is left unchanged,
            ' unlike after an add or a removal.
            update_info_detail()
        End If
    End Sub

    Private Sub btnProductStockRemove_Click(sender As Object, e As EventArgs) Handles btnProductStockRemove.Click
        ' Removal also works on the row selected in this list. The header and the list reload only
        ' when the removal returns True.
        If FUNC_STOCK.fnAccountStockRemove(CInt(lvProductStock.fnSelectKey("StockKey")), True) Then
            update_info()
            update_info_detail()
        End If
    End Sub

#End Region

#Region " [ 실시간 재고 ] "

    ''' <summary>
    ''' Rebuilds the physical count list from CS_ACCOUNT_REALSTOCK_SELECT, showing for each count
    ''' the recorded and counted quantities and their difference.
    ''' </summary>
    Private Sub update_realstock()
        ' Holds the counted quantity minus the recorded quantity for the row being added.
        Dim iDf As Integer

        Try
            Me.Cursor = Cursors.WaitCursor

            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_ACCOUNT_REALSTOCK_SELECT",
                        New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                        New SqlParameter("@ProductKey", intProductKey),
                        New SqlParameter("@SearchKeyword", txtStockRealKeyword.Text))

            lvStockReal.BeginUpdate()
            lvStockReal.Items.Clear()

            iDf = 0
            Dim iCount As Integer = 0

            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    iCount += 1
                    BackgroundWorker1.ReportProgress(CInt(Math.Floor((iCount / dt.Rows.Count) * 100)))

                    With lvStockReal.Items.Add("", 0)
                        .UseItemStyleForSubItems = False
                        .Tag = New RcCode("", dr)

                        .Text = RcUserLib.fnFormatDate(dr("RealDate"))
                        .SubItems.Add(RcUserLib.fnFormatDateTime(dr("RealDate"), "HH:mm"))
                        .SubItems.Add(RcUserLib.fnFormatComma(dr("SourceStockCount").ToString))
                        .SubItems.Add(RcUserLib.fnFormatComma(dr("RealStockCount").ToString))

                        ' Counted minus recorded. With a recorded 100 and a counted 97 this gives
                        ' -3; with a counted 105 it gives 5.
                        iDf = dr("RealStockCount") - dr("SourceStockCount")

                        ' A surplus is drawn in red. A zero or negative difference is drawn in
                        ' blue.
                        If iDf > 0 Then
                            .SubItems.Add(RcUserLib.fnFormatComma(iDf)).ForeColor = Color.OrangeRed
                        Else
                            .SubItems.Add(RcUserLib.fnFormatComma(iDf)).ForeColor = Color.DodgerBlue
                        End If

                        .SubItems.Add(dr("RealEtcMemo").ToString)

                    End With
                Next
            End If

            stStockReal.fnClear()
            stStockReal.fnSetText1("검색 " & dt.Rows.Count & "건")

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            lvStockReal.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try
    End Sub
#End Region

#Region " [ 매입/폐기 ] "

    ''' <summary>
    ''' Replots the stock chart from CS_STOCK_SELECT_CHART for the date range picked in
    ''' dtpStockChart.
    ''' </summary>
    Private Sub update_stock_graph()
        Dim strX As String = ""

        Try
            Me.Cursor = Cursors.WaitCursor

            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_STOCK_SELECT_CHART",
                        New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                        New SqlParameter("@ProductKey", intProductKey),
                        New SqlParameter("@StartDate", dtpStockChart.fnGetStartDate),
                        New SqlParameter("@EndDate", dtpStockChart.fnGetEndDate))

            chartStockGraph.BeginInit()
            ' Clearing the points first makes each reload replace the series instead of appending
            ' to it.
            chartStockGraph.Series("Series1").Points.Clear()
            strX = ""

            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    strX = RcUserLib.fnFormatDate(dr("StockDate"))

                    ' Each row adds one point, with its formatted date as the X label and
                    ' StockResult as the Y value, in the order the procedure returns the rows.
                    chartStockGraph.Series("Series1").Points.AddXY(strX, CInt(dr("StockResult")))
                Next
            End If

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            chartStockGraph.EndInit()
            Me.Cursor = Cursors.Default
        End Try
    End Sub


#End Region

#Region " [ 상품 결제 ] "

    ''' <summary>
    ''' Rebuilds the member payment list for the product and the selected date range, then shows the
    ''' row count and the discount, unpaid and paid totals in the status strip.
    ''' </summary>
    Private Sub UpdateList_Member_Payment()
        ' Nothing runs until FORM_LOAD_COMPLETE_TF is set, so events raised while the form is
        ' still loading do not query the database.
        If FORM_LOAD_COMPLETE_TF = True Then
            Try
                Me.Cursor = Cursors.WaitCursor

                ' The menu permission flags and the login user key go to the procedure together
                ' with the product, the date range and the keyword.
                dtData = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_PAYMENT_SELECT",
                            New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                            New SqlParameter("@AllMemberTF", VARS_MENUUSE.VARS_ALL_MEMBER_TF),
                            New SqlParameter("@AllGroupTF", VARS_MENUUSE.VARS_ALL_GROUP_TF),
                            New SqlParameter("@LoginUserKey", VARS.VARS_LOGIN_LOGINUSER_KEY),
                            New SqlParameter("@ProductKey", intProductKey),
                            New SqlParameter("@StartDate", dtpMemberPayment.fnGetStartDate),
                            New SqlParameter("@EndDate", dtpMemberPayment.fnGetEndDate),
                            New SqlParameter("@SearchKeyword", txtMemberPaymentKeyword.Text))

                lvMemberPayment.BeginUpdate()
                lvMemberPayment.Items.Clear()

                ' Running totals are summed across the rows. Long is used so large totals do not
                ' overflow Integer.
                Dim pCount As Long = 0
                Dim pDiscount As Long = 0
                Dim pUnPayPrice As Long = 0
                Dim pPayPrice As Long = 0

                If dtData.Rows.Count > 0 Then
                    For Each dr As DataRow In dtData.Rows

                        With lvMemberPayment.Items.Add("", 0)
                            .UseItemStyleForSubItems = False
                            .Tag = New RcCode("", dr)
                            .Text = RcUserLib.fnFormatDate(dr("PayDate"))

                            .SubItems.Add(RcUserLib.fnFormatDateTime(dr("PayDate"), "HH:mm"))

                            ' A name is shown in grey when MemberKey is -1 and in black otherwise.
                            ' An empty name shows the unknown placeholder in grey.
                            If dr("MemberName").ToString.Length > 0 Then
                                .SubItems.Add(dr("MemberName").ToString).ForeColor = IIf(dr("MemberKey") = -1, Color.LightGray, Color.Black)
                            ElseIf dr("MemberName").ToString.Length = 0 Then
                                .SubItems.Add("(모름)").ForeColor = Color.LightGray
                            End If

                            .SubItems.Add(dr("PayCount").ToString)

                            .SubItems.Add(RcUserLib.fnFormatComma(dr("SalePrice").ToString)).ForeColor = Color.MediumSeaGreen
                            .SubItems.Add(RcUserLib.fnFormatComma(dr("UnPayPrice").ToString)).ForeColor = Color.DodgerBlue
                            .SubItems.Add(RcUserLib.fnFormatComma(dr("PayPrice").ToString)).ForeColor = Color.OrangeRed

                            ' Credit sales show the credit label plus two blank cells. The other
                            ' branch fills the method, bank and date cells, so both branches add
                            ' three columns.
                            If dr("CashCreditTF") Then
                                .SubItems.Add("외상").ForeColor = Color.Gray
                                .SubItems.Add("")
                                .SubItems.Add("")
                            Else
                                Select Case dr("PayMethod").ToString
                                    Case "현금"
                                        .SubItems.Add("현금").ForeColor = Color.MediumSeaGreen
                                    Case "카드"
                                        .SubItems.Add("카드").ForeColor = Color.OrangeRed
                                    Case Else
                                        .SubItems.Add(dr("PayMethod").ToString).ForeColor = Color.Violet
                                End Select

                                .SubItems.Add(dr("PayBank").ToString)
                                .SubItems.Add(RcUserLib.fnFormatDate(dr("PayDate")))
                            End If

                            ' The remaining-entitlement cell depends on ProductType: blank for 0,
                            ' the limit date for 1, a remaining count for 2 and remaining hours
                            ' for 3.
                            Select Case CInt(dr("ProductType"))
                                Case 0
                                    .SubItems.Add("")
                                Case 1

                                    .SubItems.Add(RcUserLib.fnFormatDate(dr("LimitDate")))
                                Case 2
                                    .SubItems.Add(dr("RemainCount").ToString & "회")
                                Case 3
                                    .SubItems.Add(dr("RemainTime").ToString & "시간")
                            End Select

                            .SubItems.Add(dr("EtcMemo").ToString)

                            .SubItems.Add(dr("PaymentUserName").ToString)

                            If dr("CashReceiptTF") Then
                                .SubItems.Add("발행").ForeColor = Color.MediumSeaGreen
                            Else
                                .SubItems.Add("×").ForeColor = Color.OrangeRed
                            End If

                            If dr("TaxReceiptTF") Then
                                .SubItems.Add("발행").ForeColor = Color.MediumSeaGreen
                            Else
                                .SubItems.Add("×").ForeColor = Color.OrangeRed
                            End If

                            .SubItems.Add(dr("LogisName").ToString)

                            pCount += dr("PayCount")
                            ' The discount total is the sum of SalePrice, which is the column the
                            ' status strip labels as the discount.
                            pDiscount += dr("SalePrice")
                            pUnPayPrice += dr("UnPayPrice")
                            pPayPrice += dr("PayPrice")
                        End With
                    Next
                End If

                stMemberPayment.fnClear()
                stMemberPayment.fnSetText1(dtData.Rows.Count & "건")
                ' With two rows paying 10,000 and 5,000, the fourth status field reads the total
                ' label followed by 15,000원.
                stMemberPayment.fnSetText2("할인 " & RcUserLib.fnFormatComma(pDiscount.ToString) & "원")
                stMemberPayment.fnSetText3("미납 " & RcUserLib.fnFormatComma(pUnPayPrice.ToString) & "원")
                stMemberPayment.fnSetText4("합계 " & RcUserLib.fnFormatComma(pPayPrice.ToString) & "원")

            Catch ex As Exception
                FUNC_COMMON.fnErrorReport(Me.Text, ex)
            Finally
                lvMemberPayment.EndUpdate()
                Me.Cursor = Cursors.Default
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Replots the monthly payment chart from CS_MEMBER_PAYMENT_SELECT_GRAPH_PRODUCT_COUNT for the
    ''' year of dtpMemberChart's start date.
    ''' </summary>
    Private Sub update_member_graph()
        Try
            Me.Cursor = Cursors.WaitCursor

            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_PAYMENT_SELECT_GRAPH_PRODUCT_COUNT",
                        New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                        New SqlParameter("@ProductKey", intProductKey),
                        New SqlParameter("@PayYear", CDate(dtpMemberChart.fnGetStartDate).Year))

            chartMemberGraph.BeginInit()
            chartMemberGraph.Series("Series1").Points.Clear()

            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    ' Each row is read as one year of columns Price1 through Price12, and adds
                    ' twelve points labelled by month. For example, column Price3 becomes the
                    ' point "3월". More than one row appends another twelve points.
                    For i As Integer = 1 To 12
                        chartMemberGraph.Series("Series1").Points.AddXY(String.Format("{0}월", i), CInt(dr(String.Format("Price{0}", i))))
                    Next
                Next
            End If

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            chartMemberGraph.EndInit()
            Me.Cursor = Cursors.Default
        End Try
    End Sub

#End Region

#Region " [ 매입/폐기 ] "

    ''' <summary>
    ''' A date change, the Enter key and the search button all reload through update_info_detail.
    ''' </summary>
    Private Sub dtpStockList_DateValueChanged(sender As Object, e As EventArgs) Handles dtpStockList.DateValueChanged
        update_info_detail()
    End Sub

    Private Sub txtStockListKeyword_KeyEnter(sender As Object, e As EventArgs) Handles txtStockListKeyword.KeyEnter
        update_info_detail()
    End Sub

    Private Sub btnStockListKeyword_Click(sender As Object, e As EventArgs) Handles btnStockListKeyword.Click
        update_info_detail()
    End Sub

    Private Sub btnStockListModify_Click(sender As Object, e As EventArgs) Handles btnStockListModify.Click
        sbStockListModify()
    End Sub

    Private Sub lvStockList_DoubleClick(sender As Object, e As EventArgs) Handles lvStockList.DoubleClick
        sbStockListModify()
    End Sub

    ''' <summary>
    ''' Opens the editor that matches the selected transaction type for the TranKey selected in
    ''' lvStockList.
    ''' </summary>
    Private Sub sbStockListModify()
        intMemberDataKey = CInt(lvStockList.fnSelectKey("TranKey"))
        ' An Integer compared with Nothing is compared with 0. A key or type of 0 is therefore
        ' treated as no selection, and the method stops after a warning.
        If intMemberDataKey = Nothing Or intTranDiv = Nothing Then
            FUNC_MSGBOX.ShowMsg("수정할 거래를 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Return
        End If

        ' Type 1 opens the stock entry editor and type 2 is refused with a message. Type 3 opens
        ' the physical count editor with the product key. Any other type does nothing.
        Select Case intTranDiv
            Case 1
                If FUNC_STOCK.fnAccountStockModify(intMemberDataKey) Then
                    update_info_detail()
                End If
            Case 2
                FUNC_MSGBOX.ShowMsg("회원 판매 내역은 수정할 수 없습니다.", MsgBoxStyle.Information)
            Case 3
                If FUNC_STOCK.fnProductRealStockModify(intProductKey, intMemberDataKey) Then
                    update_info_detail()
                End If
        End Select
    End Sub

    Private Sub btnStockListExcel_Click(sender As Object, e As EventArgs) Handles btnStockListExcel.Click
        ' The export file name is the product code plus a fixed suffix, and the code page comes
        ' from the user settings.
        RcExcel.fnExcelOutput(lvStockList, txtProductCode.Text & "_재고변동현황", My.Settings.CONFIG_EXCEL_CODEPAGE)
    End Sub

    Private Sub btnStockListPrint_Click(sender As Object, e As EventArgs) Handles btnStockListPrint.Click
        Dim pUserDefine As String = ""
        pUserDefine = pUserDefine.Trim().TrimEnd("/"c)

        ' Prints lvStockList as it is now shown, with the product code, the item count and the
        ' company title passed in for the printed page.
        Dim print = New RcPrintV2(lvStockList, "재고변동현황", txtProductCode.Text, pUserDefine, "", lvStockList.Items.Count & "건", VARS.VARS_LOGIN_COMPANY_TITLE, True)
        print.sbPrintDocument()
    End Sub


#End Region


End Class
