Imports RiverControl

''' <summary>
''' Product tile with two modes, display (shows stock) and cart (shows count, editable through a
''' dialog); the control's BackColor acts as its border.
''' </summary>
Public Class ucProductItem
    Private blnDisplayModeTF As Boolean = False '화면 표시만 하는 모드인지 - True : 장바구니에 추가할 수 있게
    Private intProductKey As Integer = 0 '상품번호
    Private strProductName As String = "" '상품명
    Private strOptionName As String = "" '옵션명
    Private strProductDescUrl As String = "" '상품 상세 정보 표시 URL
    Private intProductCount As Integer = 0 '구매수량
    Private intProductPrice As Integer = 0 '상품금액
    Private intProductSale As Integer = 0 '할인금액
    Private intProductUnCollect As Integer = 0 '미수금
    Private intProductPriceSum As Integer = 0 '상품최종금액
    Private intProductPoint As Integer = 0 '적립금
    Private intOptionCount As Integer = 0 '옵션 수
    ''' <summary>
    ''' Holds the stock flag as an Integer; any nonzero value counts as true where it is tested.
    ''' </summary>
    Private blnStockTF As Integer = 0
    Private intStockCount As Integer = 0
    Private drItem As DataRow
    Private colOver As Color = Color.White '활성 색상
    Private colClick As Color = Color.White '클릭 색상

    '===== 이벤트 =====
    '클릭 이벤트
    Public Event Click(ByVal ProductKey As Integer, ByVal drItem As DataRow, ByVal ProductName As String, ByVal OptionName As String, ByVal ProductCount As Integer, ByVal ProductPrice As Integer, ByVal ProductSale As Integer, ByVal ProductUnCollect As Integer, ByVal ProductPoint As Integer, ByVal OptionCount As Integer)
    '금액 업데이트(수량변경, 할인금액 입력 등)
    Public Event PriceUpdate(ByVal ProductKey As Integer, ByVal drItem As DataRow, ByVal ProductName As String, ByVal OldOptionName As String, ByVal OptionName As String, ByVal ProductCount As Integer, ByVal ProductPrice As Integer, ByVal ProductSale As Integer, ByVal ProductUnCollect As Integer, ByVal ProductPoint As Integer, ByVal OptionCount As Integer)
    '상품 정보 업데이트
    Public Event ProductModified()
    ''' <summary>
    ''' Leaves key 0 and cart mode, so no hover button and no context menu until fnSetProduct
    ''' supplies a key.
    ''' </summary>
    Public Sub New()

        ' 디자이너에서 이 호출이 필요합니다.
        InitializeComponent()
    End Sub
    ''' <summary>
    ''' 상품 항목 생성자 (상품 즐겨찾기에서 추가시 사용)
    ''' </summary>
    ''' <param name="ProductKey">상품번호</param>
    ''' <param name="ProductName">상품명</param>
    ''' <param name="ProductDesc">상품설명</param>
    ''' <param name="ProductDescUrl">상세정보URL</param>
    ''' <param name="ProductPrice">판매금액</param>
    Public Sub New(ByVal ProductKey As Integer, ByVal ProductName As String, ByVal ProductDesc As String, ByVal ProductDescUrl As String, ByVal ProductPrice As Integer, ByVal ProductPoint As Integer, ByVal StockTF As Boolean, ByVal StockCount As Integer, ByVal OptionCount As Integer)

        ' 디자이너에서 이 호출이 필요합니다.
        InitializeComponent()

        ' Display mode: stock replaces the count, and hovering offers the detail-page button
        ' instead of the quantity editor.
        blnDisplayModeTF = True '화면 표시만 하는 모드인지 - True : 장바구니에 추가할 수 있게
        intProductKey = ProductKey '상품번호
        strProductName = ProductName '상품명
        strOptionName = ProductDesc '옵션명
        strProductDescUrl = ProductDescUrl '상품 상세 정보 표시 URL
        intProductCount = 1 '구입수량 1로
        intProductPrice = ProductPrice '상품금액
        intProductSale = 0 '할인금액
        intProductUnCollect = 0 '미수금
        ' With count 1 and no sale, the total is just the unit price.
        intProductPriceSum = ProductPrice
        intProductPoint = ProductPoint
        ' Stock is shown only when both this product's flag and the global stock setting are on.
        blnStockTF = StockTF And VARS_USE_STOCK_TF
        intStockCount = StockCount
        intOptionCount = OptionCount


        '마우스 오른쪽 클릭시 상품 수정 메뉴 표시
        pnlProduct.ContextMenuStrip = ContextMenuStrip1
        ' Only this constructor attaches the menu, so tiles built the other ways never show it.
        txtProductTitle.ContextMenuStrip = ContextMenuStrip1
        txtOptionName.ContextMenuStrip = ContextMenuStrip1

    End Sub
    ''' <summary>
    ''' 상품 항목 생성자 (결제완료 옵션 업데이트에서 추가시 사용)
    ''' </summary>
    ''' <param name="ProductKey">상품번호</param>
    ''' <param name="ProductName">상품명</param>
    ''' <param name="OptionName">옵션명</param>
    ''' <param name="ProductCount">구입수량</param>
    ''' <param name="ProductPrice">상품금액</param>
    ''' <param name="ProductSale">할인금액</param>
    ''' <param name="ProductUnCollect">미수금액</param>
    ''' <param name="ProductPoint">적립금</param>
    Public Sub New(ByVal ProductKey As Integer, ByVal ProductName As String, ByVal OptionName As String, ByVal ProductCount As Integer, ByVal ProductPrice As Integer, ByVal ProductSale As Integer, ByVal ProductUnCollect As Integer, ByVal ProductPoint As Integer, ByVal OptionCount As Integer)

        ' 디자이너에서 이 호출이 필요합니다.
        InitializeComponent()

        blnDisplayModeTF = False '화면 표시만 하는 모드인지 - True : 장바구니에 추가할 수 있게
        intProductKey = ProductKey '상품번호
        strProductName = ProductName '상품명
        strOptionName = OptionName '옵션명
        intProductCount = ProductCount '구입수량
        intProductPrice = ProductPrice '상품금액
        intProductSale = ProductSale '할인금액
        intProductUnCollect = ProductUnCollect '미수금
        ' Final amount = price × count − sale − uncollected, e.g. 10,000 × 3 − 2,000 − 5,000 =
        ' 23,000. Integer arithmetic is checked, so a result beyond Integer range throws
        ' OverflowException.
        intProductPriceSum = ProductPrice * ProductCount - ProductSale - ProductUnCollect
        intProductPoint = ProductPoint
        intOptionCount = OptionCount

    End Sub


    ''' <summary>
    ''' 색상 변경
    ''' </summary>
    ''' <param name="colBack">기본배경</param>
    Public Sub fnSetBackColor(ByVal colBack As Color)
        ' The panel fills the control inside a 1-pixel padding, so this colour shows only as the
        ' tile's border.
        BackColor = colBack '기본배경 변경
        ' Until this method is called both colours stay White, so hover and press make no visible
        ' change.
        colOver = ControlPaint.Light(colBack, 1.8) '활성 배경 변경
        colClick = ControlPaint.Light(colBack, 1.4) '클릭 배경 변경

    End Sub

    ''' <summary>
    ''' 상품 구입 정보 직접 수정
    ''' </summary>
    ''' <param name="ProductKey">상품 번호</param>
    ''' <param name="ProductName">상품 명</param>
    ''' <param name="OptionName">옵션 명</param>
    ''' <param name="ProductCount">구입수량</param>
    ''' <param name="ProductPrice">상품금액</param>
    ''' <param name="ProductSale">할인금액</param>
    ''' <param name="ProductUnCollect">미수금</param>
    ''' <param name="ProductPoint">적립금</param>
    Public Sub fnSetProduct(ByVal ProductKey As Integer, ByVal ProductName As String, ByVal OptionName As String,
                            ByVal ProductCount As Integer, ByVal ProductPrice As Integer, ByVal ProductSale As Integer,
                            ByVal ProductUnCollect As Integer, ByVal ProductPoint As Integer)
        ' Always switches the tile to cart mode. Option count, stock values and drItem are left as
        ' they were.
        blnDisplayModeTF = False '화면 표시만 하는 모드인지 - True : 장바구니에 추가할 수 있게
        intProductKey = ProductKey '상품번호
        strProductName = ProductName '상품명
        strOptionName = OptionName '옵션명
        intProductCount = ProductCount '구입수량
        intProductPrice = ProductPrice '상품금액
        intProductSale = ProductSale '할인금액
        intProductUnCollect = ProductUnCollect '미수금
        intProductPriceSum = ProductPrice * ProductCount - ProductSale - ProductUnCollect
        intProductPoint = ProductPoint

        ' Load refreshes the labels only once, so later changes must be redrawn here.
        sbUpdateProductInfo() '정보 갱신
    End Sub
    ''' <summary>
    ''' DataRow 정보 설정
    ''' </summary>
    ''' <param name="Item">DataRow</param>
    Public Sub fnSetDataRow(ByVal Item As DataRow)
        ' A row set here decides how Click behaves; without one, Click passes Nothing.
        drItem = Item
    End Sub

    Private Sub ucProductItem_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.SetStyle(ControlStyles.OptimizedDoubleBuffer, True)
        Me.SetStyle(ControlStyles.EnableNotifyMessage, True)
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint, True)
        Me.UpdateStyles()

        ' The constructors only store values; the labels are first filled here, when the control
        ' loads.
        sbUpdateProductInfo()

    End Sub
    ''' <summary>
    ''' 상품 수량 수정 창 띄우기
    ''' </summary>
    Private Sub btnProductCountModify_Click(sender As Object, e As EventArgs) Handles btnProductCountModify.Click
        Try
            ' The hover look is cleared before the modal dialog opens, so the tile isn't left
            ' highlighted behind it.
            pnlProduct.BackColor = Color.White
            btnProductCountModify.Visible = False
            ' Kept before the dialog can change the option, so PriceUpdate carries both the old
            ' and the new option name.
            Dim strOldOption = strOptionName
            Using frmNewPay As New frmMemberPaymentProductCountModify(intProductKey, strProductName, strOptionName, intProductCount, intProductPrice, intProductSale, intProductUnCollect)
            ' On cancel no field changes and no event is raised.
            If frmNewPay.ShowDialog() <> DialogResult.OK Then Exit Sub

            strOptionName = frmNewPay.fnGetProductOption()
            intProductCount = frmNewPay.fnGetProductCount
            intProductPrice = frmNewPay.fnGetProductPrice
            intProductSale = frmNewPay.fnGetSalePrice
            intProductUnCollect = frmNewPay.fnGetUnPayPrice
            ' Same formula as the constructors, so the sum stays consistent with the count, price,
            ' sale and uncollected values raised below.
            intProductPriceSum = frmNewPay.fnGetProductPrice * frmNewPay.fnGetProductCount - frmNewPay.fnGetSalePrice - frmNewPay.fnGetUnPayPrice
            sbUpdateProductInfo() '상품 정보 업데이트

            ' Point and option count are passed on unchanged, since the dialog does not return
            ' them.
            RaiseEvent PriceUpdate(intProductKey, drItem, strProductName, strOldOption, strOptionName, intProductCount, intProductPrice, intProductSale, intProductUnCollect, intProductPoint, intOptionCount) '금액 재계산 이벤트 호출
            End Using

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub
    ''' <summary>
    ''' 상품 설명 웹브라우저에서 열어주기
    ''' </summary>
    Private Sub btnProductDescUrl_Click(sender As Object, e As EventArgs) Handles btnProductDescUrl.Click
        ' Reached only with a non-empty URL, because the button stays hidden otherwise.
        RcUserLib.fnShowWebPage(strProductDescUrl)
    End Sub
    ''' <summary>
    ''' 상품 정보 업데이트
    ''' </summary>
    Private Sub sbUpdateProductInfo()
        txtProductTitle.Text = strProductName
        txtOptionName.Text = strOptionName

        If blnDisplayModeTF = True Then '=== 화면 출력 모드인 경우
            txtOptionName.ForeColor = Color.SteelBlue
            If blnStockTF Then
                ' Stock display: 0 or less shows sold out, 1 to 999 shows the number, and 1000 or
                ' more is capped as "999+".
                If intStockCount <= 0 Then
                    txtProductCount.Text = "품절"
                    txtProductCount.ForeColor = Color.OrangeRed
                ElseIf intStockCount < 1000 Then
                    txtProductCount.Text = intStockCount.ToString
                    txtProductCount.ForeColor = Color.MediumSeaGreen
                Else
                    txtProductCount.Text = "999+"
                    txtProductCount.ForeColor = Color.MediumSeaGreen
                End If
            Else
                ' With stock tracking off, the count label stays blank in display mode.
                txtProductCount.Text = ""
            End If
        Else '==== 장바구니에 추가
            txtOptionName.ForeColor = Color.Gray

            ' A count of 0 or 1 shows nothing. Any other count shows as "x N", e.g. "x 3".
            If intProductCount = 0 Or intProductCount = 1 Then
                txtProductCount.Text = ""
            Else
                txtProductCount.Text = "x " & intProductCount
                txtProductCount.ForeColor = Color.Black
            End If
        End If

        ' 상품 금액은 계속 출력
        txtPriceSum.Text = RcUserLib.fnFormatComma(intProductPriceSum)
    End Sub
    ''' <summary>
    ''' 마우스 영역에서 벗어날때 배경 리셋
    ''' </summary>
    Private Sub pnlProduct_MouseLeave(sender As Object, e As EventArgs) Handles pnlProduct.MouseLeave, Me.MouseLeave
        ' Handled for the control as well as the panel, because the panel fills it. Moving onto a
        ' label also raises this, and the labels' MouseEnter then restores the hover look.
        pnlProduct.BackColor = Color.White
        btnProductDescUrl.Visible = False
        btnProductCountModify.Visible = False
    End Sub
    ''' <summary>
    ''' 포커스 아웃시 배경 리셋
    ''' </summary>
    Private Sub ucProductItem_Leave(sender As Object, e As EventArgs) Handles Me.Leave
        pnlProduct.BackColor = Color.White
        btnProductDescUrl.Visible = False
        btnProductCountModify.Visible = False
    End Sub
    ''' <summary>
    ''' 마우스가 영역에 들어갔을때
    ''' </summary>
    Private Sub pnlProduct_MouseEnter(sender As Object, e As EventArgs) Handles pnlProduct.MouseEnter, txtProductTitle.MouseEnter,
                                                                                txtPriceSum.MouseEnter,
                                                                                txtProductCount.MouseEnter, txtOptionName.MouseEnter
        ' The title label is 144 pixels wide and long names are clipped, so the full name goes in
        ' the tooltip.
        ToolTip1.SetToolTip(txtProductTitle, strProductName)
        pnlProduct.BackColor = colOver

        ' Key 0 shows neither button. Both buttons sit at the same spot and the mode picks which
        ' one appears; the info button also needs a non-empty URL.
        If intProductKey > 0 Then
            If blnDisplayModeTF = True Then
                btnProductDescUrl.Visible = (strProductDescUrl.Length > 0)
            Else
                btnProductCountModify.Visible = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' 상품 클릭
    ''' </summary>
    Private Sub pnlProduct_Click(sender As Object, e As EventArgs) Handles pnlProduct.Click,
                                                                                txtProductTitle.Click, txtOptionName.Click,
                                                                                txtPriceSum.Click,
                                                                                txtProductCount.Click

        If drItem Is Nothing Then
            RaiseEvent Click(intProductKey, Nothing, strProductName, strOptionName, intProductCount, intProductPrice, intProductSale, intProductUnCollect, intProductPoint, intOptionCount)
        ElseIf drItem("ProductType") <> 99 Then
            RaiseEvent Click(intProductKey, drItem, strProductName, strOptionName, intProductCount, intProductPrice, intProductSale, intProductUnCollect, intProductPoint, intOptionCount)
        Else
            Try
                Me.Cursor = Cursors.WaitCursor
                Dim dtItemSet = fnGetExecProcSelect(SV_MAIN, "CS_USER_PRODUCT_SET_SELECT_NEWPAY",
                                                    New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                                    New SqlClient.SqlParameter("@ProductKey", intProductKey))
                If dtItemSet.Rows.Count > 0 Then
                    For Each dr As DataRow In dtItemSet.Rows
                        ' The set tile never raises Click for itself. Each returned row is raised
                        ' as its own item, with uncollected amount and option count 0. No rows
                        ' means no event at all.
                        RaiseEvent Click(dr("ProductKey"), dr, dr("ProductName"), dr("OptionName"), dr("PayCount"), dr("PayPrice"), dr("SalePrice"), 0, dr("MemberPoint"), 0)
                    Next
                End If
            Catch ex As Exception
                FUNC_COMMON.fnErrorReport(Me.Text, ex)
            Finally
                ' Restored in Finally, so an error during the query doesn't leave the wait cursor
                ' showing.
                Me.Cursor = Cursors.Default
            End Try
        End If
    End Sub
    ''' <summary>
    ''' 라벨 클릭시 패널에 마우스 다운 전달
    ''' </summary>
    Private Sub txtProductTitle_MouseDown(sender As Object, e As MouseEventArgs) Handles pnlProduct.MouseDown,
                                                                                         txtProductTitle.MouseDown,
                                                                                         txtOptionName.MouseDown,
                                                                                         txtPriceSum.MouseDown,
                                                                                         txtProductCount.MouseDown
        ' Pressed colour on mouse down; mouse up returns to the hover colour.
        pnlProduct.BackColor = colClick
    End Sub
    ''' <summary>
    ''' 라벨 클릭시 패널에 마우스 업 전달
    ''' </summary>
    Private Sub txtProductTitle_MouseUp(sender As Object, e As MouseEventArgs) Handles pnlProduct.MouseUp, txtProductTitle.MouseUp,
                                                                                          txtOptionName.MouseUp,
                                                                                          txtPriceSum.MouseUp,
                                                                                          txtProductCount.MouseUp
        pnlProduct.BackColor = colOver
    End Sub


    Private Sub mnuProductModify_Click(sender As Object, e As EventArgs) Handles mnuProductModify.Click
        If intProductKey = 0 Then
            ShowMsg("수정할 수 있는 상품이 아닙니다.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        ' The menu is attached only in display mode, but fnSetProduct can later switch the tile to
        ' cart mode, so the mode is checked again here.
        If Not blnDisplayModeTF Then
            ShowMsg("수정할 수 있는 상품이 아닙니다.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Try
            Using frmAdd As New frmProductAdd(intProductKey)
            ' On cancel ProductModified is not raised. This tile's own fields are not refreshed
            ' here either way.
            If frmAdd.ShowDialog() <> DialogResult.OK Then Exit Sub

            '수정 완료시 이벤트 처리할 수 있도록 처리
            RaiseEvent ProductModified()
            End Using

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub
End Class
