''' <summary>
''' A modal dialog that builds a cart of products for a member reservation and hands it back to the
''' caller through its public fn* functions once OK closes it. The left list, lvProduct, shows
''' catalogue rows filtered by type, group, keyword and reserve-only. They reach the right list,
''' lvBuyList, by double-click, the add button or a barcode scan. Each cart line keeps its data in
''' an RcCode tag whose code array follows the RC_ index order. The intProductKey field carries the
''' chosen product key from the selection handler to the add routines. Every change ends in
''' sbCalSumPrice, which rebuilds the single summary row kept as the last item of lvBuyList.
''' </summary>
Public Class frmMemberReserveProductSelect
    ''' <summary>
    ''' Key of the reservation being edited; 0 means a new reservation, so Load leaves the cart
    ''' empty instead of reading saved lines.
    ''' </summary>
    Private intReserveKey As Integer = 0
    ''' <summary>
    ''' Product key shared between the lvProduct selection handler, sbProductAdd and
    ''' update_product_barcode; 0 means nothing is chosen and makes sbProductAdd refuse to add.
    ''' </summary>
    Private intProductKey As Integer = 0

    '상품 목록 ListView 내 구분자
    Const RC_ProductKey = 0
    ''' <summary>
    ''' These indexes, starting with the product key at 0, must match the order of the array built
    ''' in update_reserve_product, update_product_barcode and sbProductAdd; several methods use the
    ''' literal numbers 2 to 6 for the same slots, so renumbering means updating those too.
    ''' </summary>
    Const RC_ProductType = 1
    Const RC_ProductCount = 2
    Const RC_ProductPrice = 3
    Const RC_ProductSale = 4
    Const RC_ProductPriceSum = 5
    Const RC_ProductOption = 6

    '폼로드가 완료되었는지 판단
    Private FORM_LOAD_COMPLETE_TF As Boolean = False

    ''' <summary>
    ''' Only stores the key here; the saved lines are loaded later by the Load handler, after the
    ''' lists and columns exist.
    ''' </summary>
    Public Sub New(ReserveKey As Integer)
        ' 디자이너에서 InitializeComponent() 호출은 필수입니다.
        InitializeComponent()

        '넘어온 예약 정보 키를 전역변수에 설정
        intReserveKey = ReserveKey

        ' InitializeComponent() 호출 뒤에 초기화 코드를 추가하세요.

    End Sub

    ''' <summary>
    ''' Counts cart lines by excluding the summary row that sbCalSumPrice always appends, e.g. 4
    ''' items means 3 products; an empty list stays 0.
    ''' </summary>
    Public Function fnGetProductCount() As Integer
        Dim intProductCount As Integer = 0
        intProductCount = lvBuyList.Items.Count
        If intProductCount > 0 Then
            intProductCount = intProductCount - 1
        End If
        Return intProductCount
    End Function

    ''' <summary>
    ''' Builds a comma-separated label of the cart, adding the quantity in brackets only when it is
    ''' not 1, e.g. "Towel, Drink(3)".
    ''' </summary>
    Public Function fnGetProductText() As String
        Dim strProductName As String = ""
        For Each lvItem As ListViewItem In lvBuyList.Items
            ' Only items whose tag is an RcCode are products; the summary row has a String tag and
            ' is skipped this way throughout the form.
            If InStr(lvItem.Tag.GetType.ToString.ToUpper, "RCCODE") > 0 Then
                Dim rc As RiverControl.RcCode = RiverControl.RcCode.fnCtype(lvItem.Tag)
                If rc.fnCode(2) = 1 Then
                    strProductName = strProductName & rc.fnText & ", "
                Else
                    strProductName = strProductName & rc.fnText & "(" & rc.fnCode(2) & ")" & ", "
                End If
                rc = Nothing
            End If
        Next
        ' Trim drops the trailing space and TrimEnd then removes the last comma, so an empty cart
        ' returns "".
        strProductName = strProductName.Trim.TrimEnd(",")
        Return strProductName
    End Function


    ''' <summary>
    ''' Sums each line's stored total (count times price minus sale) from code slot 5, ignoring the
    ''' summary row.
    ''' </summary>
    Public Function fnGetProductPrice() As Integer
        Dim sumprice As Integer = 0
        For Each lvItem As ListViewItem In lvBuyList.Items
            If InStr(lvItem.Tag.GetType.ToString.ToUpper, "RCCODE") > 0 Then
                Dim rc As RiverControl.RcCode = RiverControl.RcCode.fnCtype(lvItem.Tag)
                sumprice += rc.fnCode(5)
                rc = Nothing
            End If
        Next
        Return sumprice
    End Function

    ''' <summary>
    ''' Returns the live ListView itself, summary row included, so the caller must apply the same
    ''' RcCode tag test to skip it.
    ''' </summary>
    Public Function fnGetProductList() As ListView
        Return lvBuyList
    End Function

    ''' <summary>
    ''' Fills the filter combos before the first query so update_product can read their values.
    ''' </summary>
    Private Sub frmMemberReserveProductSelect_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        fnSetAutoComboProductType(cboProductType, "판매 형태")
        fnSetAutoComboProductGroup(cboProductGroup, "상품 그룹")

        ' Only one of the stock and option columns is visible, depending on whether stock tracking
        ' is switched on.
        If VARS_MENUUSE.VARS_USE_STOCK_TF Then
            chProductStock.Width = 60
            chProductOption.Width = 0
        Else
            chProductStock.Width = 0
            chProductOption.Width = 60
        End If

        update_product()
        ' Saved lines are read only for an existing reservation; a new one starts with an empty
        ' cart and no summary row until the first add.
        If intReserveKey > 0 Then update_reserve_product()
        FORM_LOAD_COMPLETE_TF = True

    End Sub

    ''' <summary>
    ''' Reloads the catalogue list from the current filters; every filter control's change event
    ''' calls it again.
    ''' </summary>
    Private Sub update_product()
        Try
            Me.Cursor = Cursors.WaitCursor
            Dim intGroupKey As Integer = -1
            Try
                ' An empty combo value or 0 becomes -1 for the query's group filter; if the value
                ' cannot convert to an integer, the error is reported and the key stays -1.
                Dim strGroupKey As String = RiverControl.RcCode.fnGetComboValue(cboProductGroup)
                If strGroupKey.Length = 0 Then
                    intGroupKey = -1
                Else
                    intGroupKey = strGroupKey
                End If
                If intGroupKey = 0 Then intGroupKey = -1
            Catch ex As Exception
                fnErrorReport(Me.Text, ex, "intGroupKey: " & intGroupKey)
            End Try
            lvProduct.BeginUpdate()
            lvProduct.Groups.Clear()
            lvProduct.Items.Clear()

            ' In group view, the groups are keyed by the GroupKey text so items can be placed by
            ' key, plus a key "0" group for products without one.
            If chkGroupViewTF.Checked Then
                dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_PRODUCT_GROUP_SELECT", New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY))
                If dt.Rows.Count > 0 Then
                    For Each row As DataRow In dt.Rows
                        lvProduct.Groups.Add(row.Item("GroupKey").ToString, row.Item("GroupName").ToString)
                    Next
                End If
                lvProduct.Groups.Add("0", "그룹 없음")
            End If

            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_PRODUCT_SELECT",
                                            New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                            New SqlClient.SqlParameter("@ProductType", RiverControl.RcCode.fnGetComboValue(cboProductType)),
                                            New SqlClient.SqlParameter("@GroupKey", intGroupKey),
                                            New SqlClient.SqlParameter("@SearchKeyword", txtSearchKeyword.Text),
                                            New SqlClient.SqlParameter("@UseOnlyTF", True),
                                            New SqlClient.SqlParameter("@OutReserveTF", IIf(chkReserveOnlyTF.Checked, 1, -1)))

            If dt.Rows.Count > 0 Then
                For Each row As DataRow In dt.Rows
                    Dim lvItem As ListViewItem = lvProduct.Items.Add("", 0)
                    lvItem.UseItemStyleForSubItems = False
                    ' The tag wraps the whole DataRow, which sbProductAdd and the selection
                    ' handler read back through fnCodeRow.
                    lvItem.Tag = New RiverControl.RcCode("", row)
                    If chkGroupViewTF.Checked Then lvItem.Group = lvProduct.Groups(row.Item("GroupKey").ToString)

                    ' Product type codes 0 to 4 become the sale, period, coupon, time and rental
                    ' labels, each with its own colour; other codes leave the first column blank.
                    Select Case CInt(row.Item("ProductType"))
                        Case 0
                            lvItem.Text = "판매"
                            lvItem.ForeColor = Color.MediumSeaGreen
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
                    End Select
                    lvItem.SubItems.Add(row.Item("ProductName").ToString)
                    ' Stock cells are coloured by level: 0 is orange-red, below StableCount is
                    ' blue and anything else is green; products without stock tracking get an
                    ' empty cell.
                    If CBool(row.Item("StockTF")) Then
                        If row.Item("StockCount") = 0 Then
                            lvItem.SubItems.Add(row.Item("StockCount").ToString).ForeColor = Color.OrangeRed
                        ElseIf row.Item("StockCount") < row.Item("StableCount") Then
                            lvItem.SubItems.Add(row.Item("StockCount").ToString).ForeColor = Color.DodgerBlue
                        Else
                            lvItem.SubItems.Add(row.Item("StockCount").ToString).ForeColor = Color.MediumSeaGreen
                        End If
                    Else
                        lvItem.SubItems.Add("")
                    End If

                    If CInt(row.Item("OptionCount")) = 0 Then
                        lvItem.SubItems.Add("")
                    Else
                        lvItem.SubItems.Add("+" & row.Item("OptionCount").ToString).ForeColor = Color.DodgerBlue
                    End If


                    lvItem.SubItems.Add(RiverControl.RcUserLib.fnFormatComma(row.Item("ProductPrice").ToString))

                    ' The limit column depends on type: period shows months and/or days, coupon a
                    ' use count, time hours; sale gets an empty cell, and rental, or a period
                    ' product with both limits at 0, gets none.
                    Select Case CInt(row.Item("ProductType"))
                        Case 0
                            lvItem.SubItems.Add("")
                        Case 1
                            If CInt(row.Item("LimitMonth")) > 0 And CInt(row.Item("LimitDay")) > 0 Then
                                lvItem.SubItems.Add(row.Item("LimitMonth").ToString & "개월 " & row.Item("LimitDay").ToString & "일")
                            ElseIf CInt(row.Item("LimitMonth")) > 0 Then
                                lvItem.SubItems.Add(row.Item("LimitMonth").ToString & "개월")
                            ElseIf CInt(row.Item("LimitDay")) > 0 Then
                                lvItem.SubItems.Add(row.Item("LimitDay").ToString & "일")
                            End If
                        Case 2
                            lvItem.SubItems.Add(row.Item("LimitCount").ToString & "회")
                        Case 3
                            lvItem.SubItems.Add(row.Item("LimitTime").ToString & "시간")
                    End Select

                Next
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex, "CS_USER_PRODUCT_SELECT")
        Finally
            ' Runs even when a query fails, so the list is never left in update mode and the
            ' cursor is always restored.
            lvProduct.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Replaces the cart with the reservation's saved lines and then appends a fresh summary row.
    ''' </summary>
    Sub update_reserve_product()
        Try
            Me.Cursor = Cursors.WaitCursor

            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_RESERVE_PRODUCT_SELECT", New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), New SqlClient.SqlParameter("@ReserveKey", intReserveKey))
            lvBuyList.BeginUpdate()
            lvBuyList.Items.Clear()
            If dt.Rows.Count > 0 Then
                For Each row As DataRow In dt.Rows
                    Dim lvItem As ListViewItem = lvBuyList.Items.Add("", 0)
                    ' Per-item style is off so the sale cell can keep its own colour; the total
                    ' stored in the tag is count times price minus sale, e.g. 3 × 5,000 − 1,000 =
                    ' 14,000.
                    lvItem.UseItemStyleForSubItems = False
                    '//상품명, 상품키, 유형구분, 수량, 단가, 할인, 합계금액, 옵션내용
                    lvItem.Tag = New RiverControl.RcCode(row.Item("ProductName").ToString,
                                                         {row.Item("ProductKey"),
                                                         row.Item("ProductType"),
                                                         row.Item("PayCount"),
                                                         row.Item("ProductPrice"),
                                                         row.Item("SalePrice"),
                                                         (row.Item("PayCount") * row.Item("ProductPrice")) - row.Item("SalePrice"),
                                                         row.Item("OptionName").ToString})

                    ' Cells follow the cart columns: name, option, unit price, count, sale and
                    ' line total.
                    lvItem.Text = row.Item("ProductName").ToString
                    lvItem.SubItems.Add(row.Item("OptionName").ToString)
                    lvItem.SubItems.Add(RiverControl.RcUserLib.fnFormatComma(row.Item("ProductPrice")))
                    lvItem.SubItems.Add(row.Item("PayCount"))
                    lvItem.SubItems.Add(RiverControl.RcUserLib.fnFormatComma(row.Item("SalePrice"))).ForeColor = Color.MediumSeaGreen
                    lvItem.SubItems.Add(RiverControl.RcUserLib.fnFormatComma((row.Item("PayCount") * row.Item("ProductPrice")) - row.Item("SalePrice")))
                Next
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex, "CS_MEMBER_RESERVE_PRODUCT_SELECT")
        Finally
            lvBuyList.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try
        ' Called outside the Try so a summary row is added even when the query fails.
        sbCalSumPrice()
    End Sub

    ''' <summary>
    ''' Handler for each scan raised by the barcode dialog; it adds the scanned product, or merges
    ''' it, the same way sbProductAdd does.
    ''' </summary>
    Private Sub update_product_barcode(ByVal intSearchProductKey As Integer)
        Try
            Me.Cursor = Cursors.WaitCursor

            ' Looks up one product by key instead of using the list filters.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_PRODUCT_SELECT",
                                            New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                            New SqlClient.SqlParameter("@ProductKey", intSearchProductKey))
            If dt.Rows.Count > 0 Then
                For Each row As DataRow In dt.Rows
                    ' A failure on one row is reported and the loop moves on to the next row.
                    Try
                        Dim intProductType As Integer = 0
                        Dim intProductCount As Integer = 1
                        Dim strProductName As String = ""
                        Dim strProductOption As String = ""
                        Dim lngProductPrice As Long = 0
                        Dim lngSalePrice As Long = 0
                        Dim lngProductSum As Long = 0

                        Dim _
                            bGroup As Boolean = False

                        With row
                            ' The scanned key is written to the shared field because the merge
                            ' loop below compares against it.
                            intProductKey = CInt(row.Item("ProductKey"))
                            intProductType = CInt(row.Item("ProductType"))
                            strProductName = row.Item("ProductName")
                            strProductOption = ""
                            lngProductPrice = CInt(row.Item("ProductPrice"))
                            ' A new line starts at count 1 with no sale, so its total equals the
                            ' price.
                            lngProductSum = intProductCount * lngProductPrice - lngSalePrice
                        End With
                        For Each lvItem As ListViewItem In lvBuyList.Items
                            If InStr(lvItem.Tag.GetType.ToString.ToUpper, "RCCODE") > 0 Then
                                If intProductKey = RiverControl.RcCode.fnCtype(lvItem.Tag).fnCode(RC_ProductKey) Then
                                    bGroup = True
                                    '등록된 상품인 경우 수량 증가 (일반 증가 형태)
                                    If intProductType = 0 Then
                                        ' A repeated sale-type product keeps the cart's existing
                                        ' price and sale and only gains one unit, e.g. 2 × 3,000 −
                                        ' 500 becomes 3 × 3,000 − 500 = 8,500.
                                        intProductCount = RiverControl.RcCode.fnCtype(lvItem.Tag).fnCode(RC_ProductCount) + 1
                                        lngProductPrice = RiverControl.RcCode.fnCtype(lvItem.Tag).fnCode(RC_ProductPrice)
                                        lngSalePrice = RiverControl.RcCode.fnCtype(lvItem.Tag).fnCode(RC_ProductSale)
                                        lngProductSum = intProductCount * lngProductPrice - lngSalePrice
                                        RiverControl.RcCode.fnCtype(lvItem.Tag).fnCode(RC_ProductCount) = intProductCount
                                        RiverControl.RcCode.fnCtype(lvItem.Tag).fnCode(RC_ProductPriceSum) = lngProductSum
                                        lvItem.SubItems(chPrice.Index).Text = RiverControl.RcUserLib.fnFormatComma(lngProductPrice)
                                        lvItem.SubItems(chCount.Index).Text = intProductCount.ToString
                                        lvItem.SubItems(chPriceSum.Index).Text = RiverControl.RcUserLib.fnFormatComma(lngProductSum)
                                    Else
                                        ' Period, coupon, time and rental products may appear only
                                        ' once, so a repeat is refused here with a warning.
                                        FUNC_MSGBOX.ShowMsg("이미 등록된 상품입니다. 쿠폰, 기간, 시간형 상품은 하나만 판매 가능합니다.", MsgBoxStyle.Exclamation)
                                    End If
                                End If
                            End If
                        Next

                        ' The count includes the summary row, so 20 product lines plus the summary
                        ' (21 items) blocks a new line, while merging into an existing line is
                        ' still allowed.
                        If Not bGroup AndAlso lvBuyList.Items.Count > 20 Then
                            ShowMsg("한번에 최대 20종류의 상품만 판매할 수 있습니다.", MsgBoxStyle.Exclamation)
                        ElseIf Not bGroup Then
                            Dim lvItem As ListViewItem = lvBuyList.Items.Add("", 0)
                            lvItem.UseItemStyleForSubItems = False
                            lvItem.Tag = New RiverControl.RcCode(strProductName, {intProductKey, intProductType, intProductCount, lngProductPrice,
                                                                                  lngSalePrice, lngProductSum, strProductOption})
                            lvItem.Text = strProductName
                            lvItem.SubItems.Add("")
                            lvItem.SubItems.Add(RiverControl.RcUserLib.fnFormatComma(lngProductPrice))
                            lvItem.SubItems.Add(intProductCount.ToString)
                            lvItem.SubItems.Add(lngSalePrice.ToString).ForeColor = Color.MediumSeaGreen
                            lvItem.SubItems.Add(RiverControl.RcUserLib.fnFormatComma(lngProductSum))
                        End If
                    Catch ex As Exception
                        fnErrorReport(Me.Text, ex)
                    End Try
                Next
                ' Clears the shared key once the scan is processed, so the add button needs a
                ' fresh selection in the catalogue.
                intProductKey = 0
                sbCalSumPrice()
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex, "CS_USER_PRODUCT_SELECT")
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Locks the panel and buttons while the question is open; the caller unlocks them on both
    ''' outcomes.
    ''' </summary>
    Private Function fnFormValidCheck() As Boolean
        pnlMain.Enabled = False
        btnOk.Enabled = False
        btnCancel.Enabled = False

        Dim bResult As Boolean = True

        ' An empty cart is allowed only if the user answers Yes; otherwise the result is False.
        If fnGetProductCount() = 0 Then
            If ShowMsg("선택한 상품이 없습니다. 계속하시겠습니까?", vbQuestion + vbYesNo) = Windows.Forms.DialogResult.No Then
                bResult = False
            End If
        End If
        Return bResult

    End Function

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        If Not fnFormValidCheck() Then
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True

            Exit Sub
        End If
        pnlMain.Enabled = True
        btnOk.Enabled = True
        btnCancel.Enabled = True

        ' Setting DialogResult closes the modal form with OK, after which the owner reads the cart
        ' through the public functions.
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    ''' <summary>
    ''' While the keyword box has focus, Enter runs the search instead of confirming the dialog.
    ''' </summary>
    Private Sub txtSearchKeyword_GotFocus(sender As Object, e As System.EventArgs) Handles txtSearchKeyword.GotFocus
        Me.AcceptButton = btnKeywordSearch
    End Sub

    ''' <summary>
    ''' Leaving the box gives Enter back to the OK button.
    ''' </summary>
    Private Sub txtSearchKeyword_Leave(sender As Object, e As System.EventArgs) Handles txtSearchKeyword.Leave
        Me.AcceptButton = btnOk
    End Sub

    Private Sub txtSearchKeyword_KeyEnter(sender As Object, e As System.EventArgs) Handles txtSearchKeyword.KeyEnter
        update_product()
    End Sub

    Private Sub btnKeywordSearch_Click(sender As System.Object, e As System.EventArgs) Handles btnKeywordSearch.Click
        update_product()
    End Sub

    ''' <summary>
    ''' The Using block disposes of the scanner dialog; scans are handled only while it is shown.
    ''' </summary>
    Private Sub btnBarCodeSearch_Click(sender As System.Object, e As System.EventArgs) Handles btnBarCodeSearch.Click
        Try
            Using frm As New frmProductSearchBarcode()
                ' Each scan calls update_product_barcode with the product key the dialog raises.
                AddHandler frm.BardCodeScanned, AddressOf update_product_barcode
                frm.ShowDialog()
            End Using
        Catch ex As Exception
            fnErrorReport(Me.Text, ex, "sbCallBardCode")
        End Try
    End Sub

    Private Sub btnProductAdd_Click(sender As System.Object, e As System.EventArgs) Handles btnProductAdd.Click
        sbProductAdd()
    End Sub

    Private Sub lvProduct_DoubleClick(sender As Object, e As System.EventArgs) Handles lvProduct.DoubleClick
        sbProductAdd()
    End Sub

    ''' <summary>
    ''' Adds the selected catalogue product to the cart, or raises its count if it is a sale-type
    ''' product already there.
    ''' </summary>
    Private Sub sbProductAdd()
        ' Needs both a key set by the selection handler and a selected item; either one missing
        ' stops the add.
        If intProductKey = 0 Or lvProduct.SelectedItems.Count = 0 Then
            ShowMsg("장바구니에 담을 상품을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Return
        End If
        ' Unlike the barcode path, this check runs before the merge test, so with 20 lines even a
        ' quantity increase is refused.
        If lvBuyList.Items.Count > 20 Then
            ShowMsg("한번에 최대 20종류의 상품만 판매할 수 있습니다.", MsgBoxStyle.Exclamation)
            Return
        End If
        Try
            Dim intProductType As Integer = 0
            Dim intProductCount As Integer = 1
            Dim strProductName As String = ""
            Dim strProductOption As String = ""
            Dim lngProductPrice As Long = 0
            Dim lngSalePrice As Long = 0
            Dim lngProductSum As Long = 0

            Dim _
                bGroup As Boolean = False
            With lvProduct.SelectedItems(0)
                ' Type, name and price come from the DataRow kept in the catalogue item's tag.
                intProductType = CInt(RiverControl.RcCode.fnCtype(lvProduct.SelectedItems(0).Tag).fnCodeRow("ProductType"))
                strProductName = CStr(RiverControl.RcCode.fnCtype(lvProduct.SelectedItems(0).Tag).fnCodeRow("ProductName"))
                strProductOption = ""
                lngProductPrice = CInt(RiverControl.RcCode.fnCtype(lvProduct.SelectedItems(0).Tag).fnCodeRow("ProductPrice"))
                lngProductSum = intProductCount * lngProductPrice - lngSalePrice
            End With
            For Each lvItem As ListViewItem In lvBuyList.Items
                If InStr(lvItem.Tag.GetType.ToString.ToUpper, "RCCODE") > 0 Then
                    ' Matching is by product key alone, so the same product always merges into its
                    ' one existing line.
                    If intProductKey = RiverControl.RcCode.fnCtype(lvItem.Tag).fnCode(RC_ProductKey) Then
                        bGroup = True
                        '등록된 상품인 경우 수량 증가 (일반 증가 형태)
                        If intProductType = 0 Then
                            intProductCount = RiverControl.RcCode.fnCtype(lvItem.Tag).fnCode(RC_ProductCount) + 1
                            lngProductPrice = RiverControl.RcCode.fnCtype(lvItem.Tag).fnCode(RC_ProductPrice)
                            lngSalePrice = RiverControl.RcCode.fnCtype(lvItem.Tag).fnCode(RC_ProductSale)
                            lngProductSum = intProductCount * lngProductPrice - lngSalePrice
                            RiverControl.RcCode.fnCtype(lvItem.Tag).fnCode(RC_ProductCount) = intProductCount
                            RiverControl.RcCode.fnCtype(lvItem.Tag).fnCode(RC_ProductPriceSum) = lngProductSum
                            lvItem.SubItems(chPrice.Index).Text = RiverControl.RcUserLib.fnFormatComma(lngProductPrice)
                            lvItem.SubItems(chCount.Index).Text = intProductCount.ToString
                            lvItem.SubItems(chPriceSum.Index).Text = RiverControl.RcUserLib.fnFormatComma(lngProductSum)
                        Else
                            ' Non-sale types are limited to one line, so a repeat only shows a
                            ' warning.
                            FUNC_MSGBOX.ShowMsg("이미 등록된 상품입니다. 쿠폰, 기간, 시간형 상품은 하나만 판매 가능합니다.", MsgBoxStyle.Exclamation)
                        End If
                    End If
                End If
            Next

            ' A new line follows the RC_ array order, with count 1, no sale and total equal to the
            ' price.
            If Not bGroup Then
                Dim lvItem As ListViewItem = lvBuyList.Items.Add("", 0)
                lvItem.UseItemStyleForSubItems = False
                lvItem.Tag = New RiverControl.RcCode(strProductName, {intProductKey, intProductType, intProductCount, lngProductPrice,
                                                                      lngSalePrice, lngProductSum, strProductOption})
                lvItem.Text = strProductName
                lvItem.SubItems.Add("")
                lvItem.SubItems.Add(RiverControl.RcUserLib.fnFormatComma(lngProductPrice))
                lvItem.SubItems.Add(intProductCount.ToString)
                lvItem.SubItems.Add(lngSalePrice.ToString).ForeColor = Color.MediumSeaGreen
                lvItem.SubItems.Add(RiverControl.RcUserLib.fnFormatComma(lngProductSum))
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
        ' Runs even after a failure, so the summary row always reflects the current lines.
        sbCalSumPrice()
    End Sub


    Private Sub btnProductModify_Click(sender As System.Object, e As System.EventArgs) Handles btnProductModify.Click
        sbProductModify()
    End Sub

    Private Sub lvBuyList_DoubleClick(sender As Object, e As System.EventArgs) Handles lvBuyList.DoubleClick
        sbProductModify()
    End Sub
    ''' <summary>
    ''' Edits the selected cart line through the count dialog, then writes the new values back to
    ''' both the tag and the cells.
    ''' </summary>
    Private Sub sbProductModify()
        If lvBuyList.SelectedItems.Count = 0 Then
            ShowMsg("수량을 수정할 장바구니 목록을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Return
        End If
        Try
            ' The tag test stops the summary row from being edited.
            If InStr(lvBuyList.SelectedItems(0).Tag.GetType.ToString.ToUpper, "RCCODE") > 0 Then
                With RiverControl.RcCode.fnCtype(lvBuyList.SelectedItems(0).Tag)
                    ' Passes key, name, option, count, price and sale from code slots 0, 6, 2, 3
                    ' and 4, plus -1.
                    Dim frmNew = New frmMemberPaymentProductCountModify(.fnCode(RC_ProductKey), _
                                                                        .fnText, _
                                                                        .fnCode(RC_ProductOption), _
                                                                        .fnCode(2), _
                                                                        .fnCode(3), _
                                                                        .fnCode(4), -1)
                    ' Only OK applies changes; on cancel the line is left as it was.
                    If frmNew.ShowDialog = Windows.Forms.DialogResult.OK Then
                        Dim strOption As String = frmNew.fnGetProductOption
                        Dim lngCount As Long = frmNew.fnGetProductCount
                        Dim lngPrice As Long = frmNew.fnGetProductPrice
                        Dim lngSale As Long = frmNew.fnGetSalePrice
                        .fnCode(RC_ProductCount) = lngCount
                        .fnCode(RC_ProductPrice) = lngPrice
                        .fnCode(RC_ProductSale) = lngSale
                        ' The stored total is recomputed the same way as on load, e.g. 2 × 4,000 −
                        ' 1,000 = 7,000.
                        .fnCode(RC_ProductPriceSum) = (lngCount * lngPrice) - lngSale
                        .fnCode(6) = strOption
                        ' The option column is widened when an option is set and is never narrowed
                        ' here.
                        If strOption.Length > 0 Then
                            chOption.Width = 80
                        End If
                        lvBuyList.SelectedItems(0).SubItems(chOption.Index).Text = strOption

                        lvBuyList.SelectedItems(0).SubItems(chPrice.Index).Text = RiverControl.RcUserLib.fnFormatComma(lngPrice)
                        lvBuyList.SelectedItems(0).SubItems(chCount.Index).Text = lngCount
                        lvBuyList.SelectedItems(0).SubItems(chSale.Index).Text = RiverControl.RcUserLib.fnFormatComma(lngSale)
                        lvBuyList.SelectedItems(0).SubItems(chPriceSum.Index).Text = RiverControl.RcUserLib.fnFormatComma((lngCount * lngPrice) - lngSale)
                    End If
                End With
            End If
            ' Runs whether or not the dialog was confirmed, rebuilding the summary row each time.
            sbCalSumPrice()
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub


    Private Sub btnProductRemove_Click(sender As System.Object, e As System.EventArgs) Handles btnProductRemove.Click
        sbProductRemove()
    End Sub
    Private Sub sbProductRemove()
        If lvBuyList.SelectedItems.Count = 0 Then
            ShowMsg("삭제할 장바구니 목록을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Return
        End If
        Try
            ' The tag test keeps the summary row from being removed.
            If InStr(lvBuyList.SelectedItems(0).Tag.GetType.ToString.ToUpper, "RCCODE") > 0 Then
                lvBuyList.SelectedItems(0).Remove()
                sbCalSumPrice()
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub


    Private Sub chkGroupViewTF_CheckedChanged() Handles chkGroupViewTF.CheckedChanged
        update_product()
    End Sub

    Private Sub chkReserveOnlyTF_CheckedChanged() Handles chkReserveOnlyTF.CheckedChanged
        update_product()
    End Sub

    Private Sub cboProductType_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cboProductType.SelectedIndexChanged
        update_product()
    End Sub

    Private Sub cboProductGroup_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cboProductGroup.SelectedIndexChanged
        update_product()
    End Sub

    ''' <summary>
    ''' Keeps intProductKey in step with the catalogue selection; with no selection, or a tag that
    ''' is not an RcCode, it is set to 0.
    ''' </summary>
    Private Sub lvProduct_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles lvProduct.SelectedIndexChanged
        If lvProduct.SelectedItems.Count = 0 Then
            intProductKey = 0
            Exit Sub
        End If
        Try
            If InStr(lvProduct.SelectedItems(0).Tag.GetType.ToString.ToUpper, "RCCODE") > 0 Then
                intProductKey = CInt(RiverControl.RcCode.fnCtype(lvProduct.SelectedItems(0).Tag).fnCodeRow("ProductKey"))
            Else
                intProductKey = 0
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the summary row: removes any item whose tag is not an RcCode, then appends one new
    ''' row with the sale total and the line total.
    ''' </summary>
    Private Sub sbCalSumPrice()
        Dim lngSumPrice As Long = 0
        Dim lngSumSale As Long = 0
        Try
            ' Over a copy: under Mono removing the old 합계 row mid-loop skipped the line after it.
            For Each lvItem As ListViewItem In lvBuyList.Items.Cast(Of ListViewItem)().ToList()
                ' Only product lines contribute; empty code values are skipped rather than added.
                If InStr(lvItem.Tag.GetType.ToString.ToUpper, "RCCODE") > 0 Then
                    Dim rc As RiverControl.RcCode = RiverControl.RcCode.fnCtype(lvItem.Tag)
                    If CStr(rc.fnCode(RC_ProductSale)).ToString.Length > 0 Then
                        ' This variable collects the sale amounts, which end up under the sale
                        ' column.
                        lngSumPrice += rc.fnCode(RC_ProductSale)
                    End If
                    If CStr(rc.fnCode(RC_ProductPriceSum)).ToString.Length > 0 Then
                        ' This variable collects the line totals, which end up under the total
                        ' column, e.g. lines of 8,500 and 7,000 give 15,500.
                        lngSumSale += rc.fnCode(RC_ProductPriceSum)
                    End If
                    rc = Nothing
                Else
                    ' Dropping the previous summary row here is what keeps exactly one summary row
                    ' at the end of the list.
                    lvItem.Remove()
                End If
            Next
            Dim lvItemSumTotal As ListViewItem = lvBuyList.Items.Add("합계", 3)
            lvItemSumTotal.UseItemStyleForSubItems = True
            ' A String tag marks this row as not a product, so every RcCode type test in the form
            ' skips it.
            lvItemSumTotal.Tag = ""
            lvItemSumTotal.BackColor = Color.LightYellow
            lvItemSumTotal.SubItems.Add("")
            lvItemSumTotal.SubItems.Add("")
            lvItemSumTotal.SubItems.Add("")
            ' Three empty cells shift the two sums under the sale and total columns.
            lvItemSumTotal.SubItems.Add(RiverControl.RcUserLib.fnFormatComma(lngSumPrice))
            lvItemSumTotal.SubItems.Add(RiverControl.RcUserLib.fnFormatComma(lngSumSale))
        Catch ex As Exception
            fnErrorReport(Me.Text, ex, "2")
        End Try
    End Sub

End Class
