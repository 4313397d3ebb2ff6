' Loads product data for the member payment dialog and fills its product list and buy list.
' update_product queries the catalog using the search controls and draws colored, optionally
' grouped rows in lvProduct. update_reserve_product and update_payment_product copy the rows of a
' reservation or an earlier payment into lvBuyList. update_product_barcode adds a scanned product
' to the buy list, or raises its count if it is already there. Every buy-list row carries an
' RcCode tag whose array has a fixed positional layout that later code reads by index. All of the
' queries reuse the shared dt field.
Imports System.Data.SqlClient

Partial Public Class frmMemberPaymentAdd
    Inherits RenriLia.frm00ShowDialog


    '----------------------------------------------------------------------------------------------------'회원 정보 업데이트
    '----------------------------------------------------------------------------------------------------
    Private Sub update_member()
        Try
            Me.Cursor = Cursors.WaitCursor

            ' Reads the saved payment info for the member in intMemberKey. The result replaces
            ' whatever the shared dt field held before.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_PAYMENT_SELECT_PAYINFO", {
                                                        New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                                        New SqlParameter("@MemberKey", intMemberKey)
                                                    })
            If dt.Rows.Count > 0 Then
                ' Each row overwrites the button choice and the bank text, so when several rows
                ' come back, the last row decides what the form shows.
                For Each dr As DataRow In dt.Rows
                    ' The method is chosen with PerformClick rather than by setting state
                    ' directly, so each button's own Click handler runs. A PayMethod string that
                    ' matches none of the four cases clicks nothing and leaves the current method
                    ' as it is.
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

                    cboBank.Text = dr("PayBank").ToString()
                Next

            End If


        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex, "CS_MEMBER_PAYMENT_SELECT_PAYINFO")
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub


    '----------------------------------------------------------------------------------------------------'정기기간 상품 업데이트
    '----------------------------------------------------------------------------------------------------
    Private Sub update_product()
        Try
            Me.Cursor = Cursors.WaitCursor

            ' -1 is the value sent to the procedure when no specific group is chosen. It is also
            ' what remains if the parse below throws, because CInt fails before any assignment.
            Dim intGroupKey As Integer = -1
            Try
                ' The inner Try lets a bad group value be reported while the product search still
                ' runs with -1.
                Dim strGroupKey As String = RiverControl.RcCode.fnGetComboValue(cboProductGroup)

                ' An empty combo value maps to -1. For example, "" gives -1 and "5" gives 5.
                If strGroupKey.Length = 0 Then
                    intGroupKey = -1
                Else
                    intGroupKey = CInt(strGroupKey)
                End If

                ' A group key of 0 is also sent as -1, so selecting group 0 searches the same way
                ' as selecting no group.
                If intGroupKey = 0 Then intGroupKey = -1
            Catch ex As Exception
                FUNC_COMMON.fnErrorReport(Me.Text, ex, "intGroupKey: " & CStr(intGroupKey))
            End Try

            ' BeginUpdate suspends redrawing while groups and items are rebuilt. The matching
            ' EndUpdate is in Finally so the list repaints even if a query throws.
            lvProduct.BeginUpdate()
            lvProduct.Groups.Clear()
            lvProduct.Items.Clear()

            ' Groups are only built in group view. Each group's key is the GroupKey text, so items
            ' can later be looked up by the same string.
            If chkGroupViewTF.Checked = True Then
                'DB Retrieving Data
                dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_PRODUCT_GROUP_SELECT", {
                                                        New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY)
                                                    })
                If dt.Rows.Count > 0 Then
                    For Each dr As DataRow In dt.Rows
                        lvProduct.Groups.Add(dr("GroupKey").ToString, dr("GroupName").ToString)
                    Next
                End If
                ' The extra group with key "0" is added after the database groups. Products whose
                ' GroupKey is 0 then have a group to fall into.
                lvProduct.Groups.Add("0", "그룹 없음")
            End If

            'DB Retrieving Data
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_PRODUCT_SELECT", {
                                                    New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                                    New SqlParameter("@ProductType", RiverControl.RcCode.fnGetComboValue(cboProductType)),
                                                    New SqlParameter("@GroupKey", intGroupKey),
                                                    New SqlParameter("@SearchKeyword", txtSearchKeyword.Text),
                                                    New SqlParameter("@SoldOutTF", chkSoldOutTF.Checked),
                                                    New SqlParameter("@UseOnlyTF", True)
                                                })
            ' Each product row becomes one list item with subitems in this order: type label,
            ' name, stock, option count, price, period, and count or time.
            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    Dim lv As ListViewItem = lvProduct.Items.Add("", 0)
                    lv.UseItemStyleForSubItems = False
                    ' The whole DataRow is kept in the item's tag, so later code can read any
                    ' product column without querying again.
                    lv.Tag = New RiverControl.RcCode("", dr)
                    ' The group lookup uses the same GroupKey string that keyed the groups above,
                    ' so it only runs when those groups were created.
                    If chkGroupViewTF.Checked = True Then
                        lv.Group = lvProduct.Groups(dr("GroupKey").ToString)
                    End If

                    ' ProductType values 0 to 4 each get a Korean label and a color. Any other
                    ' value leaves the type text empty.
                    Select Case CInt(dr("ProductType"))
                        Case 0 : lv.Text = "판매" : lv.ForeColor = Color.MediumSeaGreen
                        Case 1 : lv.Text = "기간" : lv.ForeColor = Color.DodgerBlue
                        Case 2 : lv.Text = "쿠폰" : lv.ForeColor = Color.OrangeRed
                        Case 3 : lv.Text = "시간" : lv.ForeColor = Color.MediumOrchid
                        Case 4 : lv.Text = "대여" : lv.ForeColor = Color.DarkOrange
                    End Select
                    lv.SubItems.Add(dr("ProductName").ToString)
                    ' Stock is only shown for products that track it. With StockCount 3 and
                    ' StableCount 5 the count is blue; 0 is orange-red; 5 or more is green.
                    If CBool(dr("StockTF")) = True Then
                        If dr("StockCount") = 0 Then
                            lv.SubItems.Add(dr("StockCount").ToString).ForeColor = Color.OrangeRed
                        ElseIf dr("StockCount") < dr("StableCount") Then
                            lv.SubItems.Add(dr("StockCount").ToString).ForeColor = Color.DodgerBlue
                        Else
                            lv.SubItems.Add(dr("StockCount").ToString).ForeColor = Color.MediumSeaGreen
                        End If
                    Else
                        lv.SubItems.Add("")
                    End If
                    If CInt(dr("OptionCount")) = 0 Then
                        lv.SubItems.Add("")
                    Else
                        lv.SubItems.Add("+" & dr("OptionCount").ToString).ForeColor = Color.DodgerBlue
                    End If

                    lv.SubItems.Add(RiverControl.RcUserLib.fnFormatComma(dr("ProductPrice").ToString))
                    ' Type 0 products have no period or usage limit, so both of those columns are
                    ' left blank to keep the column positions aligned.
                    If CInt(dr("ProductType")) = 0 Then
                        lv.SubItems.Add("")
                        lv.SubItems.Add("")
                    Else
                        ' The period text combines months and days. LimitMonth 1 with LimitDay 15
                        ' gives "1개월 15일", only months gives "1개월", and when both are 0 the
                        ' product is shown as unlimited in orange-red.
                        If CInt(dr("LimitMonth")) > 0 And CInt(dr("LimitDay")) > 0 Then
                            lv.SubItems.Add(dr("LimitMonth").ToString() & "개월 " & dr("LimitDay").ToString() & "일")
                        ElseIf CInt(dr("LimitMonth")) > 0 Then
                            lv.SubItems.Add(dr("LimitMonth").ToString() & "개월")
                        ElseIf CInt(dr("LimitDay")) > 0 Then
                            lv.SubItems.Add(dr("LimitDay").ToString() & "일")
                        Else
                            lv.SubItems.Add("무기한").ForeColor = Color.OrangeRed
                        End If

                        ' The last column shows a use count for type 2 and hours for type 3. Every
                        ' other type gets an empty cell.
                        If CInt(dr("ProductType")) = 2 Then
                            lv.SubItems.Add(dr("LimitCount").ToString() & "회")
                        ElseIf CInt(dr("ProductType")) = 3 Then
                            lv.SubItems.Add(dr("LimitTime").ToString() & "시간")
                        Else
                            lv.SubItems.Add("")
                        End If
                    End If

                    ' The row whose key matches the class-level intProductKey is selected, so the
                    ' current product stays highlighted after a refresh.
                    If intProductKey = CInt(dr("ProductKey")) Then lv.Selected = True

                    lv = Nothing
                Next
            End If

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex, "CS_USER_PRODUCT_SELECT")
        Finally
            lvProduct.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try
    End Sub


    '----------------------------------------------------------------------------------------------------'예약된 상품 업데이트
    '----------------------------------------------------------------------------------------------------
    Private Sub update_reserve_product()
        Try
            Me.Cursor = Cursors.WaitCursor

            ' Loads the products of the reservation in intReserveKey. Each row is appended to
            ' lvBuyList; existing rows are not cleared first.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_RESERVE_PRODUCT_SELECT", {
                                        New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                        New SqlParameter("@ReserveKey", intReserveKey)
                                    })
            Dim intProductType As Integer = 0
            Dim intPurchaseCount As Integer = 0
            Dim strProductName As String = ""
            Dim strOptionName As String = ""
            Dim intProductPrice As Long = 0
            Dim intSalePrice As Long = 0
            Dim intMemberPoint As Integer = 0
            Dim intLimitMonth As Integer = 0
            Dim intLimitDay As Integer = 0
            Dim intLimitCount As Integer = 0
            Dim intLimitTime As Integer = 0
            Dim bolTaxFreeTF As Boolean = False
            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    ' intProductKey is the class-level field, so after the loop it holds the key
                    ' of the last reserved product.
                    intProductKey = CInt(dr("ProductKey"))
                    intPurchaseCount = CInt(dr("PayCount"))
                    intProductType = CInt(dr("ProductType"))

                    strProductName = dr("ProductName").ToString()
                    strOptionName = dr("OptionName").ToString()

                    intProductPrice = CInt(dr("ProductPrice"))
                    intSalePrice = CInt(dr("SalePrice"))
                    intMemberPoint = CInt(dr("MemberPoint"))
                    intLimitMonth = CInt(dr("LimitMonth"))
                    intLimitDay = CInt(dr("LimitDay"))
                    intLimitCount = CInt(dr("LimitCount"))
                    intLimitTime = CInt(dr("LimitTime"))
                    bolTaxFreeTF = CBool(dr("TaxFreeTF"))

                    Dim lv As ListViewItem = lvBuyList.Items.Add("", 0)
                    lv.UseItemStyleForSubItems = False
                    ' Tag array layout: 0 key, 1 count, 2 count times unit price, 3 total points,
                    ' 4 type, 5 and 6 month and day limits, 7 count limit, 8 time limit, 9 unit
                    ' price, 10 unit points, 11 option name, 12 sale price, 13 zero, 14 tax-free
                    ' flag. A point value of -1 is kept as -1 rather than multiplied. For example,
                    ' 3 units at 10000 with 100 points store 30000 and 300.
                    lv.Tag = New RiverControl.RcCode(strProductName, {intProductKey, intPurchaseCount, intPurchaseCount * intProductPrice, IIf(intMemberPoint = -1, -1, intPurchaseCount * intMemberPoint), intProductType, intLimitMonth, intLimitDay, intLimitCount, intLimitTime, intProductPrice, intMemberPoint, strOptionName, intSalePrice, 0, bolTaxFreeTF})
                    lv.Text = strProductName
                    lv.SubItems.Add(strOptionName)
                    lv.SubItems.Add(intPurchaseCount)
                    lv.SubItems.Add(RiverControl.RcUserLib.fnFormatComma(intPurchaseCount * intProductPrice))
                    ' The sale amount from the reservation is shown in green. The next column
                    ' starts at "0" in blue, matching position 13 of the tag.
                    lv.SubItems.Add(RiverControl.RcUserLib.fnFormatComma(intSalePrice.ToString)).ForeColor = Color.MediumSeaGreen
                    lv.SubItems.Add("0").ForeColor = Color.DodgerBlue

                    lv = Nothing
                Next

                ' sbCalSumPrice runs once after all reserved rows are added, and only when at
                ' least one row came back.
                sbCalSumPrice()
            End If

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex, "CS_MEMBER_RESERVE_PRODUCT_SELECT")
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub


    '----------------------------------------------------------------------------------------------------'기존 결제된 상품 업데이트
    '----------------------------------------------------------------------------------------------------
    Private Sub update_payment_product()
        Try
            Me.Cursor = Cursors.WaitCursor

            ' Loads the items of the earlier payment in intPaymentKey into the buy list. The unit
            ' price comes from PayPrice, the price actually paid, not the current catalog price.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_PAYMENT_SELECT_NEWPAY", {
                                        New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                        New SqlParameter("@PaymentKey", intPaymentKey)
                                    })
            Dim intProductType As Integer = 0
            Dim intPurchaseCount As Integer = 0
            Dim strProductName As String = ""
            Dim strOptionName As String = ""
            Dim intProductPrice As Long = 0
            Dim intSalePrice As Long = 0
            Dim intMemberPoint As Integer = 0
            Dim intSumMemberPoint As Integer = 0
            Dim intLimitMonth As Integer = 0
            Dim intLimitDay As Integer = 0
            Dim intLimitCount As Integer = 0
            Dim intLimitTime As Integer = 0
            Dim bolTaxFreeTF As Boolean = False
            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    intProductKey = CInt(dr("ProductKey"))
                    intPurchaseCount = CInt(dr("PayCount"))
                    intProductType = CInt(dr("ProductType"))

                    strProductName = dr("ProductName").ToString()
                    strOptionName = dr("OptionName").ToString()

                    intProductPrice = CInt(dr("PayPrice"))
                    intSalePrice = CInt(dr("SalePrice"))
                    intMemberPoint = CInt(dr("MemberPoint"))
                    intLimitMonth = CInt(dr("LimitMonth"))
                    intLimitDay = CInt(dr("LimitDay"))
                    intLimitCount = CInt(dr("LimitCount"))
                    intLimitTime = CInt(dr("LimitTime"))
                    bolTaxFreeTF = CBool(dr("TaxFreeTF"))

                    If intMemberPoint <> -1 Then intSumMemberPoint = intPurchaseCount * intMemberPoint

                    Dim lv As ListViewItem = lvBuyList.Items.Add("", 0)
                    lv.UseItemStyleForSubItems = False
                    ' Uses the same positional tag layout as the reservation loader. Position 3
                    ' holds intSumMemberPoint, which is computed in the line just above the item
                    ' being created.
                    lv.Tag = New RiverControl.RcCode(strProductName, {intProductKey, intPurchaseCount, intPurchaseCount * intProductPrice, intSumMemberPoint, intProductType, intLimitMonth, intLimitDay, intLimitCount, intLimitTime, intProductPrice, intMemberPoint, strOptionName, intSalePrice, 0, bolTaxFreeTF})
                    lv.Text = strProductName
                    lv.SubItems.Add(strOptionName)
                    lv.SubItems.Add(intPurchaseCount)
                    lv.SubItems.Add(RiverControl.RcUserLib.fnFormatComma(intPurchaseCount * intProductPrice))
                    lv.SubItems.Add(RiverControl.RcUserLib.fnFormatComma(intSalePrice.ToString)).ForeColor = Color.MediumSeaGreen
                    lv.SubItems.Add("0").ForeColor = Color.DodgerBlue

                    lv = Nothing
                Next

                ' As with reservations, the summary routine runs only when the payment returned
                ' rows.
                sbCalSumPrice()
            End If

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex, "CS_MEMBER_PAYMENT_SELECT_NEWPAY")
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    '----------------------------------------------------------------------------------------------------'바코드 상품 업데이트
    '----------------------------------------------------------------------------------------------------
    Private Sub update_product_barcode(intSearchProductKey As Integer)
        ' Called with the product key raised by the barcode dialog. A scanned product is either
        ' added as a new buy-list row or, if it is already listed, its count goes up by one.
        Try
            Me.Cursor = Cursors.WaitCursor

            'DB Retrieving Data
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_PRODUCT_SELECT", {
                                                    New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                                    New SqlParameter("@ProductKey", intSearchProductKey)
                                                })
            ' Each row has its own Try, so a row whose columns fail to convert is reported and the
            ' remaining rows are still processed.
            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    Try
                        Dim intProductType As Integer = 0
                        Dim strProductName As String = ""
                        Dim strOptionName As String = ""
                        Dim intProductPrice As Long = 0
                        Dim intMemberPoint As Integer = 0
                        Dim intLimitMonth As Integer = 0
                        Dim intLimitDay As Integer = 0
                        Dim intLimitCount As Integer = 0
                        Dim intLimitTime As Integer = 0
                        Dim bolTaxFreeTF As Boolean = False

                        Dim bolDuplicate As Boolean = False
                        intProductKey = CInt(dr("ProductKey"))
                        intProductType = CInt(dr("ProductType"))
                        strProductName = CStr(dr("ProductName"))
                        ' Scanned products are added without an option, so the option name is
                        ' always empty here.
                        strOptionName = ""
                        intProductPrice = CLng(dr("ProductPrice"))
                        intMemberPoint = CInt(dr("MemberPoint"))
                        intLimitMonth = CInt(dr("LimitMonth"))
                        intLimitDay = CInt(dr("LimitDay"))
                        intLimitCount = CInt(dr("LimitCount"))
                        intLimitTime = CInt(dr("LimitTime"))
                        bolTaxFreeTF = CBool(dr("TaxFreeTF"))

                        ' A row counts as a duplicate when tag position 0 equals the scanned key.
                        ' The loop does not stop at the first match, so every matching row is
                        ' updated.
                        For Each lv As ListViewItem In lvBuyList.Items
                            If intProductKey = RiverControl.RcCode.fnCtype(lv.Tag).fnCode(0) Then
                                bolDuplicate = True

                                ' The count goes up by one and the total is recalculated from the
                                ' catalog price. For example, an existing count of 2 at 5000
                                ' becomes 3 and 15000.
                                Dim intCount As Integer = RiverControl.RcCode.fnCtype(lv.Tag).fnCode(1) + 1

                                RiverControl.RcCode.fnCtype(lv.Tag).fnCode(1) = intCount
                                RiverControl.RcCode.fnCtype(lv.Tag).fnCode(2) = intCount * intProductPrice

                                ' A point value of -1 is stored as -1 instead of being multiplied,
                                ' so the marker stays the same in the tag.
                                If intMemberPoint = -1 Then
                                    RiverControl.RcCode.fnCtype(lv.Tag).fnCode(3) = -1
                                Else
                                    RiverControl.RcCode.fnCtype(lv.Tag).fnCode(3) = intCount * intMemberPoint
                                End If

                                ' Cells are located by the column headers' Index, so the count and
                                ' price columns are updated wherever those columns sit.
                                lv.SubItems(chCount.Index).Text = intCount.ToString
                                lv.SubItems(chPrice.Index).Text = RiverControl.RcUserLib.fnFormatComma(intCount * intProductPrice)

                            End If
                        Next

                        ' A new row starts with count 1, and positions 2 and 9 both hold the unit
                        ' price. Sale price and the position-13 value start at 0.
                        If bolDuplicate = False Then
                            Dim lv As ListViewItem = lvBuyList.Items.Add("", 0)
                            lv.UseItemStyleForSubItems = False
                            lv.Tag = New RiverControl.RcCode(strProductName, {intProductKey, 1, intProductPrice, intMemberPoint, intProductType, intLimitMonth, intLimitDay, intLimitCount, intLimitTime, intProductPrice, intMemberPoint, strOptionName, 0, 0, bolTaxFreeTF})
                            lv.Text = strProductName
                            lv.SubItems.Add("")
                            lv.SubItems.Add(1)
                            lv.SubItems.Add(RiverControl.RcUserLib.fnFormatComma(intProductPrice.ToString()))
                            lv.SubItems.Add("0").ForeColor = Color.MediumSeaGreen
                            lv.SubItems.Add("0").ForeColor = Color.DodgerBlue

                            lv = Nothing
                        End If

                    Catch ex As Exception
                        FUNC_COMMON.fnErrorReport(Me.Text, ex)
                    End Try

                Next

                ' intProductKey is cleared after a scan, so a later update_product call does not
                ' preselect the scanned product.
                intProductKey = 0

                sbCalSumPrice()
            End If

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex, "CS_USER_PRODUCT_SELECT")
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub


    '----------------------------------------------------------------------------------------------------'Handles 키워드 입력 처리(txtSearchKeyword에 포커싱 되었을때)
    '----------------------------------------------------------------------------------------------------
    Private Sub txtSearchKeyword_GotFocus(sender As Object, e As EventArgs) Handles txtSearchKeyword.GotFocus
        ' While the search box has focus, Enter triggers the keyword search instead of the
        ' dialog's OK button.
        Me.AcceptButton = btnKeywordSearch
    End Sub


    '----------------------------------------------------------------------------------------------------'Handles 키워드 입력 처리(txtSearchKeyword에 포커싱 Leave 되었을때)
    '----------------------------------------------------------------------------------------------------
    Private Sub txtSearchKeyword_Leave(sender As Object, e As EventArgs) Handles txtSearchKeyword.Leave
        ' Leaving the search box makes Enter confirm the dialog again.
        Me.AcceptButton = btnOk
    End Sub


    '----------------------------------------------------------------------------------------------------'Handles 키워드 입력 처리(Enter 키허용)
    '----------------------------------------------------------------------------------------------------
    Private Sub txtSearchKeyword_KeyEnter(sender As Object, e As EventArgs) Handles txtSearchKeyword.KeyEnter
        ' Enter inside the search box runs the same search as the search button.
        update_product()
    End Sub


    '----------------------------------------------------------------------------------------------------'Handles 키워드 입력 처리(키워드 검색 버튼 클릭 이벹트)
    '----------------------------------------------------------------------------------------------------
    Private Sub btnKeywordSearch_Click(sender As Object, e As EventArgs) Handles btnKeywordSearch.Click
        update_product()
    End Sub


    '----------------------------------------------------------------------------------------------------'Handles btnConfigProductAdd_Click
    '----------------------------------------------------------------------------------------------------
    Private Sub btnConfigProductAdd_Click(sender As Object, e As EventArgs) Handles btnConfigProductAdd.Click
        Try
            Dim frmProductAdds As New frmProductAdd(0)
            ' The product list is reloaded only when the add-product dialog returns OK, so a
            ' cancelled dialog leaves the list unchanged.
            If (frmProductAdds.ShowDialog() = DialogResult.OK) Then update_product()
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    '----------------------------------------------------------------------------------------------------'Handles btnBarCodeSearch_Click
    '----------------------------------------------------------------------------------------------------
    Private Sub btnBarCodeSearch_Click(sender As Object, e As EventArgs) Handles btnBarCodeSearch.Click
        Try
            Dim frmProductSearchBarcodes As New frmProductSearchBarcode
            ' Each BardCodeScanned event the dialog raises calls update_product_barcode with the
            ' scanned key. The handler is attached to a new dialog instance on every click.
            AddHandler frmProductSearchBarcodes.BardCodeScanned, AddressOf update_product_barcode
            frmProductSearchBarcodes.ShowDialog()

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex, "sbCallBardCode")
        End Try
    End Sub


    '----------------------------------------------------------------------------------------------------'Handles btnProductAdd_Click
    '----------------------------------------------------------------------------------------------------
    Private Sub btnProductAdd_Click(sender As Object, e As EventArgs) Handles btnProductAdd.Click
        ' The button and the double-click on lvProduct both go through sbProductAdd.
        sbProductAdd()
    End Sub


    '----------------------------------------------------------------------------------------------------'Handles lvProduct_DoubleClick
    '----------------------------------------------------------------------------------------------------
    Private Sub lvProduct_DoubleClick(sender As Object, e As EventArgs) Handles lvProduct.DoubleClick
        sbProductAdd()
    End Sub
End Class
