Partial Class frmMemberPaymentAdd
    Inherits RenriLia.frm00ShowDialog

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMemberPaymentAdd))
        Me.Label12 = New System.Windows.Forms.Label()
        Me.lblPayPrice = New System.Windows.Forms.Label()
        Me.lblPayMethod = New System.Windows.Forms.Label()
        Me.lblFormTitle = New System.Windows.Forms.Label()
        Me.lvProduct = New RiverControl.RiverLsitView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chProductStock = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chProductOption = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader7 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader10 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.btnProductAdd = New RiverControl.RiverButton()
        Me.lvBuyList = New RiverControl.RiverLsitView()
        Me.chProduct = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chOption = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chCount = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chPrice = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chSale = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chUnPay = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.btnProductRemove = New RiverControl.RiverButton()
        Me.RcDottedLine1 = New RiverControl.rcDottedLine()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtProductPoint = New RiverControl.RiverTextBox()
        Me.txtMemberUsePoint = New RiverControl.RiverTextBox()
        Me.txtSumPrice = New RiverControl.RiverTextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lblMemo = New System.Windows.Forms.Label()
        Me.txtMemo = New RiverControl.RiverTextBox()
        Me.lblPayDate = New System.Windows.Forms.Label()
        Me.dtpPayDate = New System.Windows.Forms.DateTimePicker()
        Me.cboProductGroup = New RiverControl.RiverCombo()
        Me.pnlPayment = New RiverControl.RiverPanel()
        Me.chkSameSellDateTF = New RiverControl.rcCheckBox()
        Me.cboCashReceiptConsumer = New RiverControl.RiverCombo()
        Me.btnPayMethod4 = New RiverControl.RiverButton()
        Me.btnPayMethod3 = New RiverControl.RiverButton()
        Me.btnPayMethod2 = New RiverControl.RiverButton()
        Me.btnPayMethod1 = New RiverControl.RiverButton()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.cboCreditInstall = New RiverControl.RiverCombo()
        Me.chkAutoPointTF = New RiverControl.rcCheckBox()
        Me.chkPointDepositTF = New RiverControl.rcCheckBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.RcDottedLine3 = New RiverControl.rcDottedLine()
        Me.txtTakePrice = New RiverControl.RiverTextBox()
        Me.chkPointUseTF = New RiverControl.rcCheckBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtChargePrice = New System.Windows.Forms.Label()
        Me.dtpSellDate = New System.Windows.Forms.DateTimePicker()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.RcDottedLine2 = New RiverControl.rcDottedLine()
        Me.btnDiscountApply = New RiverControl.RiverButton()
        Me.btnCouponApply = New RiverControl.RiverButton()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtUnPayPrice = New System.Windows.Forms.Label()
        Me.chkTaxReceiptTF = New RiverControl.rcCheckBox()
        Me.txtSalePrice = New System.Windows.Forms.Label()
        Me.txtPayPrice = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lblUnPayPrice = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.chkPrintTF = New RiverControl.rcCheckBox()
        Me.chkCashReceiptTF = New RiverControl.rcCheckBox()
        Me.cboBank = New RiverControl.RiverCombo()
        Me.cboPaymentUserName = New RiverControl.RiverCombo()
        Me.lblPaymentUserName = New System.Windows.Forms.Label()
        Me.chkCashCreditTF = New RiverControl.rcCheckBox()
        Me.lblPayTitle = New System.Windows.Forms.Label()
        Me.chkPointReqTF = New RiverControl.rcCheckBox()
        Me.btnProductModify = New RiverControl.RiverButton()
        Me.txtSearchKeyword = New RiverControl.RiverTextBox()
        Me.btnKeywordSearch = New RiverControl.RiverButton()
        Me.cboProductType = New RiverControl.RiverCombo()
        Me.rsModal = New RiverControl.rcSwitch()
        Me.chkGroupViewTF = New RiverControl.rcCheckBox()
        Me.UcSideMemberInfo1 = New RenriLia.ucSideMemberInfo()
        Me.txtModalMsg = New RiverControl.rcCommentLabel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.pnlProduct = New RiverControl.RiverPanel()
        Me.cboShopKey = New RiverControl.RiverCombo()
        Me.lblPosModeStatus = New System.Windows.Forms.Label()
        Me.chkSoldOutTF = New RiverControl.rcCheckBox()
        Me.btnCountMinus = New RiverControl.RiverButton()
        Me.btnCountPlus = New RiverControl.RiverButton()
        Me.btnConfigProductAdd = New RiverControl.RiverButton()
        Me.chkOptionViewTF = New RiverControl.rcCheckBox()
        Me.btnBarCodeSearch = New RiverControl.RiverButton()
        Me.btnPayAddSimple = New RiverControl.RiverButton()
        Me.pnlProcessing = New System.Windows.Forms.Panel()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.ProgressBar = New System.Windows.Forms.ProgressBar()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlPayment.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.pnlProduct.SuspendLayout()
        Me.pnlProcessing.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(1136, 648)
        Me.btnCancel.TabIndex = 3
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(1024, 648)
        Me.btnOk.TabIndex = 2
        '
        'pnlMain
        '
        Me.pnlMain.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlMain.Location = New System.Drawing.Point(360, 648)
        Me.pnlMain.Size = New System.Drawing.Size(96, 32)
        Me.pnlMain.TabIndex = 1
        Me.pnlMain.Visible = False
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label12.ForeColor = System.Drawing.Color.DimGray
        Me.Label12.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label12.Location = New System.Drawing.Point(8, 136)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(88, 24)
        Me.Label12.TabIndex = 9
        Me.Label12.Text = "포인트 사용"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPayPrice
        '
        Me.lblPayPrice.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblPayPrice.ForeColor = System.Drawing.Color.DimGray
        Me.lblPayPrice.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPayPrice.Location = New System.Drawing.Point(8, 168)
        Me.lblPayPrice.Name = "lblPayPrice"
        Me.lblPayPrice.Size = New System.Drawing.Size(88, 24)
        Me.lblPayPrice.TabIndex = 12
        Me.lblPayPrice.Text = "결제할 금액"
        Me.lblPayPrice.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPayMethod
        '
        Me.lblPayMethod.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblPayMethod.ForeColor = System.Drawing.Color.DimGray
        Me.lblPayMethod.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPayMethod.Location = New System.Drawing.Point(8, 248)
        Me.lblPayMethod.Name = "lblPayMethod"
        Me.lblPayMethod.Size = New System.Drawing.Size(88, 24)
        Me.lblPayMethod.TabIndex = 19
        Me.lblPayMethod.Text = "납부 방법"
        Me.lblPayMethod.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblFormTitle
        '
        Me.lblFormTitle.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblFormTitle.BackColor = System.Drawing.Color.Transparent
        Me.lblFormTitle.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.lblFormTitle.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblFormTitle.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFormTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblFormTitle.Name = "lblFormTitle"
        Me.lblFormTitle.Size = New System.Drawing.Size(472, 23)
        Me.lblFormTitle.TabIndex = 6
        Me.lblFormTitle.Text = "상품 판매"
        Me.lblFormTitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lvProduct
        '
        Me.lvProduct.AllowColumnReorder = True
        Me.lvProduct.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvProduct.AutoNoResult = False
        Me.lvProduct.AutoSort = True
        Me.lvProduct.AutoSortEndUpdate = True
        Me.lvProduct.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.chProductStock, Me.chProductOption, Me.ColumnHeader7, Me.ColumnHeader10, Me.ColumnHeader3})
        Me.lvProduct.fnSetColumnSizeSaveTF = True
        Me.lvProduct.fnSetCopyTF = True
        Me.lvProduct.fnSetDelTF = True
        Me.lvProduct.fnUseFilterTF = False
        Me.lvProduct.FullRowSelect = True
        Me.lvProduct.GridLines = True
        Me.lvProduct.HideSelection = False
        Me.lvProduct.Location = New System.Drawing.Point(8, 72)
        Me.lvProduct.MultiSelect = False
        Me.lvProduct.Name = "lvProduct"
        Me.lvProduct.Size = New System.Drawing.Size(608, 320)
        Me.lvProduct.TabIndex = 0
        Me.lvProduct.UseCompatibleStateImageBehavior = False
        Me.lvProduct.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "유형"
        Me.ColumnHeader1.Width = 80
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "상품명"
        Me.ColumnHeader2.Width = 120
        '
        'chProductStock
        '
        Me.chProductStock.Text = "재고"
        Me.chProductStock.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'chProductOption
        '
        Me.chProductOption.Text = "옵션"
        Me.chProductOption.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = "가격"
        Me.ColumnHeader7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader7.Width = 80
        '
        'ColumnHeader10
        '
        Me.ColumnHeader10.Text = "이용 기간"
        Me.ColumnHeader10.Width = 80
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "이용 횟수"
        Me.ColumnHeader3.Width = 80
        '
        'btnProductAdd
        '
        Me.btnProductAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnProductAdd.ForeColor = System.Drawing.Color.Black
        Me.btnProductAdd.Image = My.Resources.Resources.add
        Me.btnProductAdd.Location = New System.Drawing.Point(104, 400)
        Me.btnProductAdd.Name = "btnProductAdd"
        Me.btnProductAdd.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.blue_line
        Me.btnProductAdd.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnProductAdd.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnProductAdd.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnProductAdd.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnProductAdd.SetFocusMark = True
        Me.btnProductAdd.SetImageXGap = 0
        Me.btnProductAdd.SetImageYGap = 0
        Me.btnProductAdd.SetLeftRounding = True
        Me.btnProductAdd.SetOnOff = True
        Me.btnProductAdd.SetRightRounding = True
        Me.btnProductAdd.SetSubTextMode = False
        Me.btnProductAdd.SetXGap = 0
        Me.btnProductAdd.SetYGap = 0
        Me.btnProductAdd.Size = New System.Drawing.Size(88, 24)
        Me.btnProductAdd.TabIndex = 2
        Me.btnProductAdd.Text = "추가"
        Me.btnProductAdd.UseVisualStyleBackColor = True
        '
        'lvBuyList
        '
        Me.lvBuyList.AllowColumnReorder = True
        Me.lvBuyList.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvBuyList.AutoNoResult = False
        Me.lvBuyList.AutoSort = True
        Me.lvBuyList.AutoSortEndUpdate = True
        Me.lvBuyList.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.chProduct, Me.chOption, Me.chCount, Me.chPrice, Me.chSale, Me.chUnPay})
        Me.lvBuyList.fnSetColumnSizeSaveTF = True
        Me.lvBuyList.fnSetCopyTF = True
        Me.lvBuyList.fnSetDelTF = True
        Me.lvBuyList.fnUseFilterTF = False
        Me.lvBuyList.FullRowSelect = True
        Me.lvBuyList.GridLines = True
        Me.lvBuyList.HideSelection = False
        Me.lvBuyList.Location = New System.Drawing.Point(8, 432)
        Me.lvBuyList.Name = "lvBuyList"
        Me.lvBuyList.Size = New System.Drawing.Size(608, 192)
        Me.lvBuyList.TabIndex = 5
        Me.lvBuyList.UseCompatibleStateImageBehavior = False
        Me.lvBuyList.View = System.Windows.Forms.View.Details
        '
        'chProduct
        '
        Me.chProduct.Text = "장바구니 상품"
        Me.chProduct.Width = 120
        '
        'chOption
        '
        Me.chOption.Text = "옵션"
        Me.chOption.Width = 80
        '
        'chCount
        '
        Me.chCount.Text = "수량"
        Me.chCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'chPrice
        '
        Me.chPrice.Text = "가격"
        Me.chPrice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.chPrice.Width = 80
        '
        'chSale
        '
        Me.chSale.Text = "할인"
        Me.chSale.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.chSale.Width = 80
        '
        'chUnPay
        '
        Me.chUnPay.Text = "미납"
        Me.chUnPay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.chUnPay.Width = 80
        '
        'btnProductRemove
        '
        Me.btnProductRemove.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnProductRemove.ForeColor = System.Drawing.Color.Black
        Me.btnProductRemove.Image = My.Resources.Resources.delete
        Me.btnProductRemove.Location = New System.Drawing.Point(200, 400)
        Me.btnProductRemove.Name = "btnProductRemove"
        Me.btnProductRemove.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.blue_line
        Me.btnProductRemove.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnProductRemove.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnProductRemove.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnProductRemove.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnProductRemove.SetFocusMark = True
        Me.btnProductRemove.SetImageXGap = 0
        Me.btnProductRemove.SetImageYGap = 0
        Me.btnProductRemove.SetLeftRounding = True
        Me.btnProductRemove.SetOnOff = True
        Me.btnProductRemove.SetRightRounding = True
        Me.btnProductRemove.SetSubTextMode = False
        Me.btnProductRemove.SetXGap = 0
        Me.btnProductRemove.SetYGap = 0
        Me.btnProductRemove.Size = New System.Drawing.Size(88, 24)
        Me.btnProductRemove.TabIndex = 3
        Me.btnProductRemove.Text = "삭제"
        Me.btnProductRemove.UseVisualStyleBackColor = True
        '
        'RcDottedLine1
        '
        Me.RcDottedLine1.BackColor = System.Drawing.Color.Transparent
        Me.RcDottedLine1.BackgroundImage = CType(resources.GetObject("RcDottedLine1.BackgroundImage"), System.Drawing.Image)
        Me.RcDottedLine1.Location = New System.Drawing.Point(8, 232)
        Me.RcDottedLine1.Name = "RcDottedLine1"
        Me.RcDottedLine1.Size = New System.Drawing.Size(344, 9)
        Me.RcDottedLine1.TabIndex = 18
        Me.RcDottedLine1.TabStop = False
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.ForeColor = System.Drawing.Color.DimGray
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Location = New System.Drawing.Point(8, 200)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(88, 24)
        Me.Label2.TabIndex = 14
        Me.Label2.Text = "적립 포인트"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtProductPoint
        '
        Me.txtProductPoint.BackColor = System.Drawing.Color.White
        Me.txtProductPoint.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtProductPoint.ForeColor = System.Drawing.Color.Black
        Me.txtProductPoint.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtProductPoint.Location = New System.Drawing.Point(104, 200)
        Me.txtProductPoint.MaxLength = 10
        Me.txtProductPoint.Name = "txtProductPoint"
        Me.txtProductPoint.ReadOnly = True
        Me.txtProductPoint.SetBackColor = System.Drawing.Color.White
        Me.txtProductPoint.SetBackColorChange = True
        Me.txtProductPoint.SetEnterToTabTF = False
        Me.txtProductPoint.SetForeColor = System.Drawing.Color.Black
        Me.txtProductPoint.SetInputAutoComma = True
        Me.txtProductPoint.SetInputDecimalPoint = False
        Me.txtProductPoint.SetInputMinus = False
        Me.txtProductPoint.SetInputNumber = True
        Me.txtProductPoint.SetInputPlus = False
        Me.txtProductPoint.Size = New System.Drawing.Size(120, 25)
        Me.txtProductPoint.TabIndex = 15
        Me.txtProductPoint.Text = "0"
        Me.txtProductPoint.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtProductPoint.TextDefault = ""
        '
        'txtMemberUsePoint
        '
        Me.txtMemberUsePoint.BackColor = System.Drawing.Color.White
        Me.txtMemberUsePoint.Enabled = False
        Me.txtMemberUsePoint.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtMemberUsePoint.ForeColor = System.Drawing.Color.Black
        Me.txtMemberUsePoint.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtMemberUsePoint.Location = New System.Drawing.Point(104, 136)
        Me.txtMemberUsePoint.MaxLength = 10
        Me.txtMemberUsePoint.Name = "txtMemberUsePoint"
        Me.txtMemberUsePoint.SetBackColor = System.Drawing.Color.White
        Me.txtMemberUsePoint.SetBackColorChange = True
        Me.txtMemberUsePoint.SetEnterToTabTF = False
        Me.txtMemberUsePoint.SetForeColor = System.Drawing.Color.Black
        Me.txtMemberUsePoint.SetInputAutoComma = True
        Me.txtMemberUsePoint.SetInputDecimalPoint = False
        Me.txtMemberUsePoint.SetInputMinus = False
        Me.txtMemberUsePoint.SetInputNumber = True
        Me.txtMemberUsePoint.SetInputPlus = False
        Me.txtMemberUsePoint.Size = New System.Drawing.Size(120, 25)
        Me.txtMemberUsePoint.TabIndex = 10
        Me.txtMemberUsePoint.Text = "0"
        Me.txtMemberUsePoint.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtMemberUsePoint.TextDefault = ""
        '
        'txtSumPrice
        '
        Me.txtSumPrice.BackColor = System.Drawing.Color.White
        Me.txtSumPrice.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtSumPrice.ForeColor = System.Drawing.Color.Black
        Me.txtSumPrice.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSumPrice.Location = New System.Drawing.Point(104, 40)
        Me.txtSumPrice.MaxLength = 10
        Me.txtSumPrice.Name = "txtSumPrice"
        Me.txtSumPrice.ReadOnly = True
        Me.txtSumPrice.SetBackColor = System.Drawing.Color.White
        Me.txtSumPrice.SetBackColorChange = True
        Me.txtSumPrice.SetEnterToTabTF = False
        Me.txtSumPrice.SetForeColor = System.Drawing.Color.Black
        Me.txtSumPrice.SetInputAutoComma = True
        Me.txtSumPrice.SetInputDecimalPoint = False
        Me.txtSumPrice.SetInputMinus = False
        Me.txtSumPrice.SetInputNumber = True
        Me.txtSumPrice.SetInputPlus = False
        Me.txtSumPrice.Size = New System.Drawing.Size(120, 25)
        Me.txtSumPrice.TabIndex = 2
        Me.txtSumPrice.Text = "0"
        Me.txtSumPrice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSumPrice.TextDefault = ""
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label5.ForeColor = System.Drawing.Color.DimGray
        Me.Label5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.Location = New System.Drawing.Point(8, 40)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(88, 24)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "합계 금액"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMemo
        '
        Me.lblMemo.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblMemo.ForeColor = System.Drawing.Color.DimGray
        Me.lblMemo.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMemo.Location = New System.Drawing.Point(8, 408)
        Me.lblMemo.Name = "lblMemo"
        Me.lblMemo.Size = New System.Drawing.Size(88, 24)
        Me.lblMemo.TabIndex = 32
        Me.lblMemo.Text = "납부 메모"
        Me.lblMemo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMemo
        '
        Me.txtMemo.BackColor = System.Drawing.Color.White
        Me.txtMemo.ForeColor = System.Drawing.Color.Black
        Me.txtMemo.Location = New System.Drawing.Point(104, 408)
        Me.txtMemo.MaxLength = 500
        Me.txtMemo.Name = "txtMemo"
        Me.txtMemo.SetBackColor = System.Drawing.Color.White
        Me.txtMemo.SetBackColorChange = True
        Me.txtMemo.SetEnterToTabTF = False
        Me.txtMemo.SetForeColor = System.Drawing.Color.Black
        Me.txtMemo.SetInputAutoComma = False
        Me.txtMemo.SetInputDecimalPoint = False
        Me.txtMemo.SetInputMinus = False
        Me.txtMemo.SetInputNumber = False
        Me.txtMemo.SetInputPlus = False
        Me.txtMemo.Size = New System.Drawing.Size(248, 25)
        Me.txtMemo.TabIndex = 33
        Me.txtMemo.TextDefault = ""
        '
        'lblPayDate
        '
        Me.lblPayDate.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblPayDate.ForeColor = System.Drawing.Color.DimGray
        Me.lblPayDate.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPayDate.Location = New System.Drawing.Point(8, 344)
        Me.lblPayDate.Name = "lblPayDate"
        Me.lblPayDate.Size = New System.Drawing.Size(88, 24)
        Me.lblPayDate.TabIndex = 27
        Me.lblPayDate.Text = "납부 일자"
        Me.lblPayDate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'dtpPayDate
        '
        Me.dtpPayDate.CustomFormat = "yyyy-MM-dd HH:mm"
        Me.dtpPayDate.Enabled = False
        Me.dtpPayDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpPayDate.Location = New System.Drawing.Point(104, 344)
        Me.dtpPayDate.Name = "dtpPayDate"
        Me.dtpPayDate.Size = New System.Drawing.Size(120, 25)
        Me.dtpPayDate.TabIndex = 28
        '
        'cboProductGroup
        '
        Me.cboProductGroup.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboProductGroup.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboProductGroup.fnSetDefaultTextColor = True
        Me.cboProductGroup.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboProductGroup.ItemHeight = 19
        Me.cboProductGroup.Location = New System.Drawing.Point(120, 40)
        Me.cboProductGroup.Name = "cboProductGroup"
        Me.cboProductGroup.Size = New System.Drawing.Size(104, 25)
        Me.cboProductGroup.TabIndex = 8
        '
        'pnlPayment
        '
        Me.pnlPayment.Controls.Add(Me.chkSameSellDateTF)
        Me.pnlPayment.Controls.Add(Me.cboCashReceiptConsumer)
        Me.pnlPayment.Controls.Add(Me.btnPayMethod4)
        Me.pnlPayment.Controls.Add(Me.btnPayMethod3)
        Me.pnlPayment.Controls.Add(Me.btnPayMethod2)
        Me.pnlPayment.Controls.Add(Me.btnPayMethod1)
        Me.pnlPayment.Controls.Add(Me.Label8)
        Me.pnlPayment.Controls.Add(Me.cboCreditInstall)
        Me.pnlPayment.Controls.Add(Me.txtProductPoint)
        Me.pnlPayment.Controls.Add(Me.Label2)
        Me.pnlPayment.Controls.Add(Me.chkAutoPointTF)
        Me.pnlPayment.Controls.Add(Me.chkPointDepositTF)
        Me.pnlPayment.Controls.Add(Me.txtMemberUsePoint)
        Me.pnlPayment.Controls.Add(Me.Label7)
        Me.pnlPayment.Controls.Add(Me.RcDottedLine3)
        Me.pnlPayment.Controls.Add(Me.txtTakePrice)
        Me.pnlPayment.Controls.Add(Me.Label12)
        Me.pnlPayment.Controls.Add(Me.chkPointUseTF)
        Me.pnlPayment.Controls.Add(Me.Label4)
        Me.pnlPayment.Controls.Add(Me.txtChargePrice)
        Me.pnlPayment.Controls.Add(Me.dtpSellDate)
        Me.pnlPayment.Controls.Add(Me.Label18)
        Me.pnlPayment.Controls.Add(Me.RcDottedLine2)
        Me.pnlPayment.Controls.Add(Me.RcDottedLine1)
        Me.pnlPayment.Controls.Add(Me.btnDiscountApply)
        Me.pnlPayment.Controls.Add(Me.btnCouponApply)
        Me.pnlPayment.Controls.Add(Me.Label11)
        Me.pnlPayment.Controls.Add(Me.txtUnPayPrice)
        Me.pnlPayment.Controls.Add(Me.chkTaxReceiptTF)
        Me.pnlPayment.Controls.Add(Me.txtSalePrice)
        Me.pnlPayment.Controls.Add(Me.txtPayPrice)
        Me.pnlPayment.Controls.Add(Me.lblPayPrice)
        Me.pnlPayment.Controls.Add(Me.Label6)
        Me.pnlPayment.Controls.Add(Me.lblUnPayPrice)
        Me.pnlPayment.Controls.Add(Me.Label3)
        Me.pnlPayment.Controls.Add(Me.Label1)
        Me.pnlPayment.Controls.Add(Me.chkPrintTF)
        Me.pnlPayment.Controls.Add(Me.chkCashReceiptTF)
        Me.pnlPayment.Controls.Add(Me.cboBank)
        Me.pnlPayment.Controls.Add(Me.cboPaymentUserName)
        Me.pnlPayment.Controls.Add(Me.lblPaymentUserName)
        Me.pnlPayment.Controls.Add(Me.chkCashCreditTF)
        Me.pnlPayment.Controls.Add(Me.lblPayTitle)
        Me.pnlPayment.Controls.Add(Me.Label5)
        Me.pnlPayment.Controls.Add(Me.dtpPayDate)
        Me.pnlPayment.Controls.Add(Me.lblPayDate)
        Me.pnlPayment.Controls.Add(Me.txtSumPrice)
        Me.pnlPayment.Controls.Add(Me.lblPayMethod)
        Me.pnlPayment.Controls.Add(Me.txtMemo)
        Me.pnlPayment.Controls.Add(Me.lblMemo)
        Me.pnlPayment.Controls.Add(Me.chkPointReqTF)
        Me.pnlPayment.Dock = System.Windows.Forms.DockStyle.Right
        Me.pnlPayment.fnSetDiameter = 0
        Me.pnlPayment.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.pnlPayment.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.pnlPayment.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.pnlPayment.Location = New System.Drawing.Point(872, 0)
        Me.pnlPayment.Name = "pnlPayment"
        Me.pnlPayment.Size = New System.Drawing.Size(360, 632)
        Me.pnlPayment.TabIndex = 0
        '
        'chkSameSellDateTF
        '
        Me.chkSameSellDateTF.BackColor = System.Drawing.Color.Transparent
        Me.chkSameSellDateTF.Checked = True
        Me.chkSameSellDateTF.EventEnabled = True
        Me.chkSameSellDateTF.fnGetText = "판매일과 같음"
        Me.chkSameSellDateTF.Location = New System.Drawing.Point(232, 344)
        Me.chkSameSellDateTF.Name = "chkSameSellDateTF"
        Me.chkSameSellDateTF.Size = New System.Drawing.Size(120, 24)
        Me.chkSameSellDateTF.TabIndex = 59
        '
        'cboCashReceiptConsumer
        '
        Me.cboCashReceiptConsumer.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboCashReceiptConsumer.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCashReceiptConsumer.fnSetDefaultTextColor = False
        Me.cboCashReceiptConsumer.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboCashReceiptConsumer.ItemHeight = 19
        Me.cboCashReceiptConsumer.Location = New System.Drawing.Point(232, 488)
        Me.cboCashReceiptConsumer.Name = "cboCashReceiptConsumer"
        Me.cboCashReceiptConsumer.Size = New System.Drawing.Size(120, 25)
        Me.cboCashReceiptConsumer.TabIndex = 58
        Me.cboCashReceiptConsumer.Visible = False
        '
        'btnPayMethod4
        '
        Me.btnPayMethod4.ForeColor = System.Drawing.Color.White
        Me.btnPayMethod4.Location = New System.Drawing.Point(296, 248)
        Me.btnPayMethod4.Name = "btnPayMethod4"
        Me.btnPayMethod4.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.black_line
        Me.btnPayMethod4.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnPayMethod4.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnPayMethod4.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnPayMethod4.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnPayMethod4.SetFocusMark = True
        Me.btnPayMethod4.SetImageXGap = 0
        Me.btnPayMethod4.SetImageYGap = 0
        Me.btnPayMethod4.SetLeftRounding = True
        Me.btnPayMethod4.SetOnOff = False
        Me.btnPayMethod4.SetRightRounding = True
        Me.btnPayMethod4.SetSubTextMode = False
        Me.btnPayMethod4.SetXGap = 0
        Me.btnPayMethod4.SetYGap = 0
        Me.btnPayMethod4.Size = New System.Drawing.Size(56, 24)
        Me.btnPayMethod4.TabIndex = 57
        Me.btnPayMethod4.Text = "기타"
        Me.btnPayMethod4.UseVisualStyleBackColor = True
        '
        'btnPayMethod3
        '
        Me.btnPayMethod3.ForeColor = System.Drawing.Color.White
        Me.btnPayMethod3.Location = New System.Drawing.Point(232, 248)
        Me.btnPayMethod3.Name = "btnPayMethod3"
        Me.btnPayMethod3.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.black_line
        Me.btnPayMethod3.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnPayMethod3.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnPayMethod3.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnPayMethod3.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnPayMethod3.SetFocusMark = True
        Me.btnPayMethod3.SetImageXGap = 0
        Me.btnPayMethod3.SetImageYGap = 0
        Me.btnPayMethod3.SetLeftRounding = True
        Me.btnPayMethod3.SetOnOff = False
        Me.btnPayMethod3.SetRightRounding = True
        Me.btnPayMethod3.SetSubTextMode = False
        Me.btnPayMethod3.SetXGap = 0
        Me.btnPayMethod3.SetYGap = 0
        Me.btnPayMethod3.Size = New System.Drawing.Size(56, 24)
        Me.btnPayMethod3.TabIndex = 56
        Me.btnPayMethod3.Text = "무통장"
        Me.btnPayMethod3.UseVisualStyleBackColor = True
        '
        'btnPayMethod2
        '
        Me.btnPayMethod2.ForeColor = System.Drawing.Color.White
        Me.btnPayMethod2.Location = New System.Drawing.Point(168, 248)
        Me.btnPayMethod2.Name = "btnPayMethod2"
        Me.btnPayMethod2.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.black_line
        Me.btnPayMethod2.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnPayMethod2.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnPayMethod2.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnPayMethod2.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnPayMethod2.SetFocusMark = True
        Me.btnPayMethod2.SetImageXGap = 0
        Me.btnPayMethod2.SetImageYGap = 0
        Me.btnPayMethod2.SetLeftRounding = True
        Me.btnPayMethod2.SetOnOff = False
        Me.btnPayMethod2.SetRightRounding = True
        Me.btnPayMethod2.SetSubTextMode = False
        Me.btnPayMethod2.SetXGap = 0
        Me.btnPayMethod2.SetYGap = 0
        Me.btnPayMethod2.Size = New System.Drawing.Size(56, 24)
        Me.btnPayMethod2.TabIndex = 55
        Me.btnPayMethod2.Text = "카드"
        Me.btnPayMethod2.UseVisualStyleBackColor = True
        '
        'btnPayMethod1
        '
        Me.btnPayMethod1.ForeColor = System.Drawing.Color.White
        Me.btnPayMethod1.Location = New System.Drawing.Point(104, 248)
        Me.btnPayMethod1.Name = "btnPayMethod1"
        Me.btnPayMethod1.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.black_line
        Me.btnPayMethod1.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnPayMethod1.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnPayMethod1.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnPayMethod1.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnPayMethod1.SetFocusMark = True
        Me.btnPayMethod1.SetImageXGap = 0
        Me.btnPayMethod1.SetImageYGap = 0
        Me.btnPayMethod1.SetLeftRounding = True
        Me.btnPayMethod1.SetOnOff = True
        Me.btnPayMethod1.SetRightRounding = True
        Me.btnPayMethod1.SetSubTextMode = False
        Me.btnPayMethod1.SetXGap = 0
        Me.btnPayMethod1.SetYGap = 0
        Me.btnPayMethod1.Size = New System.Drawing.Size(56, 24)
        Me.btnPayMethod1.TabIndex = 54
        Me.btnPayMethod1.Text = "현금"
        Me.btnPayMethod1.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label8.ForeColor = System.Drawing.Color.DimGray
        Me.Label8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label8.Location = New System.Drawing.Point(8, 280)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(88, 24)
        Me.Label8.TabIndex = 21
        Me.Label8.Text = "금융 기관"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboCreditInstall
        '
        Me.cboCreditInstall.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboCreditInstall.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCreditInstall.Enabled = False
        Me.cboCreditInstall.fnSetDefaultTextColor = True
        Me.cboCreditInstall.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboCreditInstall.ItemHeight = 19
        Me.cboCreditInstall.Location = New System.Drawing.Point(232, 280)
        Me.cboCreditInstall.Name = "cboCreditInstall"
        Me.cboCreditInstall.Size = New System.Drawing.Size(120, 25)
        Me.cboCreditInstall.TabIndex = 23
        '
        'chkAutoPointTF
        '
        Me.chkAutoPointTF.BackColor = System.Drawing.Color.Transparent
        Me.chkAutoPointTF.Checked = True
        Me.chkAutoPointTF.EventEnabled = True
        Me.chkAutoPointTF.fnGetText = "자동"
        Me.chkAutoPointTF.Location = New System.Drawing.Point(296, 200)
        Me.chkAutoPointTF.Name = "chkAutoPointTF"
        Me.chkAutoPointTF.Size = New System.Drawing.Size(56, 24)
        Me.chkAutoPointTF.TabIndex = 17
        '
        'chkPointDepositTF
        '
        Me.chkPointDepositTF.BackColor = System.Drawing.Color.Transparent
        Me.chkPointDepositTF.Checked = True
        Me.chkPointDepositTF.EventEnabled = True
        Me.chkPointDepositTF.fnGetText = "적립"
        Me.chkPointDepositTF.Location = New System.Drawing.Point(232, 200)
        Me.chkPointDepositTF.Name = "chkPointDepositTF"
        Me.chkPointDepositTF.Size = New System.Drawing.Size(88, 24)
        Me.chkPointDepositTF.TabIndex = 16
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.White
        Me.Label7.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label7.Location = New System.Drawing.Point(8, 568)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(136, 24)
        Me.Label7.TabIndex = 43
        Me.Label7.Text = "거스름돈 계산기"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RcDottedLine3
        '
        Me.RcDottedLine3.BackColor = System.Drawing.Color.Transparent
        Me.RcDottedLine3.BackgroundImage = CType(resources.GetObject("RcDottedLine3.BackgroundImage"), System.Drawing.Image)
        Me.RcDottedLine3.Location = New System.Drawing.Point(8, 552)
        Me.RcDottedLine3.Name = "RcDottedLine3"
        Me.RcDottedLine3.Size = New System.Drawing.Size(344, 9)
        Me.RcDottedLine3.TabIndex = 42
        Me.RcDottedLine3.TabStop = False
        '
        'txtTakePrice
        '
        Me.txtTakePrice.BackColor = System.Drawing.Color.White
        Me.txtTakePrice.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtTakePrice.ForeColor = System.Drawing.Color.Black
        Me.txtTakePrice.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtTakePrice.Location = New System.Drawing.Point(104, 599)
        Me.txtTakePrice.MaxLength = 10
        Me.txtTakePrice.Name = "txtTakePrice"
        Me.txtTakePrice.SetBackColor = System.Drawing.Color.White
        Me.txtTakePrice.SetBackColorChange = True
        Me.txtTakePrice.SetEnterToTabTF = False
        Me.txtTakePrice.SetForeColor = System.Drawing.Color.Black
        Me.txtTakePrice.SetInputAutoComma = True
        Me.txtTakePrice.SetInputDecimalPoint = False
        Me.txtTakePrice.SetInputMinus = False
        Me.txtTakePrice.SetInputNumber = True
        Me.txtTakePrice.SetInputPlus = False
        Me.txtTakePrice.Size = New System.Drawing.Size(120, 25)
        Me.txtTakePrice.TabIndex = 45
        Me.txtTakePrice.Text = "0"
        Me.txtTakePrice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTakePrice.TextDefault = ""
        '
        'chkPointUseTF
        '
        Me.chkPointUseTF.BackColor = System.Drawing.Color.Transparent
        Me.chkPointUseTF.Checked = False
        Me.chkPointUseTF.EventEnabled = True
        Me.chkPointUseTF.fnGetText = "사용"
        Me.chkPointUseTF.Location = New System.Drawing.Point(232, 136)
        Me.chkPointUseTF.Name = "chkPointUseTF"
        Me.chkPointUseTF.Size = New System.Drawing.Size(120, 24)
        Me.chkPointUseTF.TabIndex = 11
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label4.ForeColor = System.Drawing.Color.DimGray
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.Location = New System.Drawing.Point(8, 599)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(88, 24)
        Me.Label4.TabIndex = 44
        Me.Label4.Text = "받은 금액"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtChargePrice
        '
        Me.txtChargePrice.BackColor = System.Drawing.Color.AliceBlue
        Me.txtChargePrice.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtChargePrice.ForeColor = System.Drawing.Color.DodgerBlue
        Me.txtChargePrice.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtChargePrice.Location = New System.Drawing.Point(232, 600)
        Me.txtChargePrice.Name = "txtChargePrice"
        Me.txtChargePrice.Size = New System.Drawing.Size(120, 23)
        Me.txtChargePrice.TabIndex = 47
        Me.txtChargePrice.Text = "0"
        Me.txtChargePrice.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'dtpSellDate
        '
        Me.dtpSellDate.CustomFormat = "yyyy-MM-dd HH:mm"
        Me.dtpSellDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpSellDate.Location = New System.Drawing.Point(104, 312)
        Me.dtpSellDate.Name = "dtpSellDate"
        Me.dtpSellDate.Size = New System.Drawing.Size(120, 25)
        Me.dtpSellDate.TabIndex = 25
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label18.ForeColor = System.Drawing.Color.DimGray
        Me.Label18.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label18.Location = New System.Drawing.Point(8, 312)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(88, 24)
        Me.Label18.TabIndex = 24
        Me.Label18.Text = "판매 일자"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RcDottedLine2
        '
        Me.RcDottedLine2.BackColor = System.Drawing.Color.Transparent
        Me.RcDottedLine2.BackgroundImage = CType(resources.GetObject("RcDottedLine2.BackgroundImage"), System.Drawing.Image)
        Me.RcDottedLine2.Location = New System.Drawing.Point(8, 440)
        Me.RcDottedLine2.Name = "RcDottedLine2"
        Me.RcDottedLine2.Size = New System.Drawing.Size(344, 9)
        Me.RcDottedLine2.TabIndex = 34
        Me.RcDottedLine2.TabStop = False
        '
        'btnDiscountApply
        '
        Me.btnDiscountApply.ForeColor = System.Drawing.Color.Black
        Me.btnDiscountApply.Location = New System.Drawing.Point(232, 72)
        Me.btnDiscountApply.Name = "btnDiscountApply"
        Me.btnDiscountApply.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.blue_line
        Me.btnDiscountApply.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnDiscountApply.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnDiscountApply.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnDiscountApply.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnDiscountApply.SetFocusMark = True
        Me.btnDiscountApply.SetImageXGap = 0
        Me.btnDiscountApply.SetImageYGap = 0
        Me.btnDiscountApply.SetLeftRounding = True
        Me.btnDiscountApply.SetOnOff = True
        Me.btnDiscountApply.SetRightRounding = True
        Me.btnDiscountApply.SetSubTextMode = False
        Me.btnDiscountApply.SetXGap = 0
        Me.btnDiscountApply.SetYGap = 0
        Me.btnDiscountApply.Size = New System.Drawing.Size(120, 24)
        Me.btnDiscountApply.TabIndex = 6
        Me.btnDiscountApply.Text = "일괄할인 적용"
        Me.btnDiscountApply.UseVisualStyleBackColor = True
        '
        'btnCouponApply
        '
        Me.btnCouponApply.ForeColor = System.Drawing.Color.Black
        Me.btnCouponApply.Location = New System.Drawing.Point(232, 40)
        Me.btnCouponApply.Name = "btnCouponApply"
        Me.btnCouponApply.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.blue_line
        Me.btnCouponApply.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnCouponApply.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnCouponApply.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnCouponApply.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnCouponApply.SetFocusMark = True
        Me.btnCouponApply.SetImageXGap = 0
        Me.btnCouponApply.SetImageYGap = 0
        Me.btnCouponApply.SetLeftRounding = True
        Me.btnCouponApply.SetOnOff = True
        Me.btnCouponApply.SetRightRounding = True
        Me.btnCouponApply.SetSubTextMode = False
        Me.btnCouponApply.SetXGap = 0
        Me.btnCouponApply.SetYGap = 0
        Me.btnCouponApply.Size = New System.Drawing.Size(120, 24)
        Me.btnCouponApply.TabIndex = 3
        Me.btnCouponApply.Text = "할인쿠폰 사용"
        Me.btnCouponApply.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label11.ForeColor = System.Drawing.Color.DimGray
        Me.Label11.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label11.Location = New System.Drawing.Point(8, 72)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(88, 24)
        Me.Label11.TabIndex = 4
        Me.Label11.Text = "할인 합계"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtUnPayPrice
        '
        Me.txtUnPayPrice.BackColor = System.Drawing.Color.AliceBlue
        Me.txtUnPayPrice.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtUnPayPrice.ForeColor = System.Drawing.Color.DodgerBlue
        Me.txtUnPayPrice.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtUnPayPrice.Location = New System.Drawing.Point(104, 104)
        Me.txtUnPayPrice.Name = "txtUnPayPrice"
        Me.txtUnPayPrice.Size = New System.Drawing.Size(120, 24)
        Me.txtUnPayPrice.TabIndex = 8
        Me.txtUnPayPrice.Text = "0"
        Me.txtUnPayPrice.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'chkTaxReceiptTF
        '
        Me.chkTaxReceiptTF.BackColor = System.Drawing.Color.Transparent
        Me.chkTaxReceiptTF.Checked = False
        Me.chkTaxReceiptTF.EventEnabled = True
        Me.chkTaxReceiptTF.fnGetText = "세금계산서"
        Me.chkTaxReceiptTF.Location = New System.Drawing.Point(232, 488)
        Me.chkTaxReceiptTF.Name = "chkTaxReceiptTF"
        Me.chkTaxReceiptTF.Size = New System.Drawing.Size(120, 24)
        Me.chkTaxReceiptTF.TabIndex = 39
        '
        'txtSalePrice
        '
        Me.txtSalePrice.BackColor = System.Drawing.Color.Honeydew
        Me.txtSalePrice.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtSalePrice.ForeColor = System.Drawing.Color.MediumSeaGreen
        Me.txtSalePrice.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtSalePrice.Location = New System.Drawing.Point(104, 72)
        Me.txtSalePrice.Name = "txtSalePrice"
        Me.txtSalePrice.Size = New System.Drawing.Size(120, 24)
        Me.txtSalePrice.TabIndex = 5
        Me.txtSalePrice.Text = "0"
        Me.txtSalePrice.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtPayPrice
        '
        Me.txtPayPrice.BackColor = System.Drawing.Color.LavenderBlush
        Me.txtPayPrice.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtPayPrice.ForeColor = System.Drawing.Color.OrangeRed
        Me.txtPayPrice.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtPayPrice.Location = New System.Drawing.Point(104, 168)
        Me.txtPayPrice.Name = "txtPayPrice"
        Me.txtPayPrice.Size = New System.Drawing.Size(120, 24)
        Me.txtPayPrice.TabIndex = 13
        Me.txtPayPrice.Text = "0"
        Me.txtPayPrice.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label6.ForeColor = System.Drawing.Color.DimGray
        Me.Label6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label6.Location = New System.Drawing.Point(8, 456)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(88, 24)
        Me.Label6.TabIndex = 35
        Me.Label6.Text = "청구서"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblUnPayPrice
        '
        Me.lblUnPayPrice.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblUnPayPrice.ForeColor = System.Drawing.Color.DimGray
        Me.lblUnPayPrice.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblUnPayPrice.Location = New System.Drawing.Point(8, 104)
        Me.lblUnPayPrice.Name = "lblUnPayPrice"
        Me.lblUnPayPrice.Size = New System.Drawing.Size(88, 24)
        Me.lblUnPayPrice.TabIndex = 7
        Me.lblUnPayPrice.Text = "미납 합계"
        Me.lblUnPayPrice.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label3.ForeColor = System.Drawing.Color.DimGray
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(8, 488)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(88, 24)
        Me.Label3.TabIndex = 37
        Me.Label3.Text = "영수증"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(8, 520)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(88, 24)
        Me.Label1.TabIndex = 40
        Me.Label1.Text = "출력물"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkPrintTF
        '
        Me.chkPrintTF.BackColor = System.Drawing.Color.Transparent
        Me.chkPrintTF.Checked = False
        Me.chkPrintTF.EventEnabled = True
        Me.chkPrintTF.fnGetText = "영수증"
        Me.chkPrintTF.Location = New System.Drawing.Point(104, 520)
        Me.chkPrintTF.Name = "chkPrintTF"
        Me.chkPrintTF.Size = New System.Drawing.Size(120, 24)
        Me.chkPrintTF.TabIndex = 41
        '
        'chkCashReceiptTF
        '
        Me.chkCashReceiptTF.BackColor = System.Drawing.Color.Transparent
        Me.chkCashReceiptTF.Checked = False
        Me.chkCashReceiptTF.EventEnabled = True
        Me.chkCashReceiptTF.fnGetText = "현금영수증"
        Me.chkCashReceiptTF.Location = New System.Drawing.Point(104, 488)
        Me.chkCashReceiptTF.Name = "chkCashReceiptTF"
        Me.chkCashReceiptTF.Size = New System.Drawing.Size(120, 24)
        Me.chkCashReceiptTF.TabIndex = 38
        '
        'cboBank
        '
        Me.cboBank.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboBank.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboBank.Enabled = False
        Me.cboBank.fnSetDefaultTextColor = True
        Me.cboBank.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboBank.ItemHeight = 19
        Me.cboBank.Location = New System.Drawing.Point(104, 280)
        Me.cboBank.Name = "cboBank"
        Me.cboBank.Size = New System.Drawing.Size(120, 25)
        Me.cboBank.TabIndex = 22
        '
        'cboPaymentUserName
        '
        Me.cboPaymentUserName.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboPaymentUserName.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPaymentUserName.fnSetDefaultTextColor = True
        Me.cboPaymentUserName.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboPaymentUserName.ItemHeight = 19
        Me.cboPaymentUserName.Location = New System.Drawing.Point(104, 376)
        Me.cboPaymentUserName.Name = "cboPaymentUserName"
        Me.cboPaymentUserName.Size = New System.Drawing.Size(120, 25)
        Me.cboPaymentUserName.TabIndex = 31
        '
        'lblPaymentUserName
        '
        Me.lblPaymentUserName.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblPaymentUserName.ForeColor = System.Drawing.Color.DimGray
        Me.lblPaymentUserName.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPaymentUserName.Location = New System.Drawing.Point(8, 376)
        Me.lblPaymentUserName.Name = "lblPaymentUserName"
        Me.lblPaymentUserName.Size = New System.Drawing.Size(88, 24)
        Me.lblPaymentUserName.TabIndex = 30
        Me.lblPaymentUserName.Text = "수납자"
        Me.lblPaymentUserName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkCashCreditTF
        '
        Me.chkCashCreditTF.BackColor = System.Drawing.Color.Transparent
        Me.chkCashCreditTF.Checked = False
        Me.chkCashCreditTF.EventEnabled = True
        Me.chkCashCreditTF.fnGetText = "청구서 거래"
        Me.chkCashCreditTF.Location = New System.Drawing.Point(104, 456)
        Me.chkCashCreditTF.Name = "chkCashCreditTF"
        Me.chkCashCreditTF.Size = New System.Drawing.Size(120, 24)
        Me.chkCashCreditTF.TabIndex = 36
        '
        'lblPayTitle
        '
        Me.lblPayTitle.BackColor = System.Drawing.Color.Transparent
        Me.lblPayTitle.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.lblPayTitle.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblPayTitle.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPayTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblPayTitle.Name = "lblPayTitle"
        Me.lblPayTitle.Size = New System.Drawing.Size(216, 23)
        Me.lblPayTitle.TabIndex = 0
        Me.lblPayTitle.Text = "결제 정보"
        Me.lblPayTitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkPointReqTF
        '
        Me.chkPointReqTF.BackColor = System.Drawing.Color.Transparent
        Me.chkPointReqTF.Checked = False
        Me.chkPointReqTF.EventEnabled = True
        Me.chkPointReqTF.fnGetText = "적립 요청 전송"
        Me.chkPointReqTF.Location = New System.Drawing.Point(232, 200)
        Me.chkPointReqTF.Name = "chkPointReqTF"
        Me.chkPointReqTF.Size = New System.Drawing.Size(120, 24)
        Me.chkPointReqTF.TabIndex = 53
        Me.chkPointReqTF.Visible = False
        '
        'btnProductModify
        '
        Me.btnProductModify.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnProductModify.ForeColor = System.Drawing.Color.Black
        Me.btnProductModify.Location = New System.Drawing.Point(392, 400)
        Me.btnProductModify.Name = "btnProductModify"
        Me.btnProductModify.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.blue_line
        Me.btnProductModify.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnProductModify.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnProductModify.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnProductModify.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnProductModify.SetFocusMark = True
        Me.btnProductModify.SetImageXGap = 0
        Me.btnProductModify.SetImageYGap = 0
        Me.btnProductModify.SetLeftRounding = True
        Me.btnProductModify.SetOnOff = True
        Me.btnProductModify.SetRightRounding = True
        Me.btnProductModify.SetSubTextMode = False
        Me.btnProductModify.SetXGap = 0
        Me.btnProductModify.SetYGap = 0
        Me.btnProductModify.Size = New System.Drawing.Size(144, 24)
        Me.btnProductModify.TabIndex = 4
        Me.btnProductModify.Text = "수량 및 옵션 변경"
        Me.btnProductModify.UseVisualStyleBackColor = True
        '
        'txtSearchKeyword
        '
        Me.txtSearchKeyword.BackColor = System.Drawing.Color.White
        Me.txtSearchKeyword.ForeColor = System.Drawing.Color.Black
        Me.txtSearchKeyword.Location = New System.Drawing.Point(232, 40)
        Me.txtSearchKeyword.MaxLength = 200
        Me.txtSearchKeyword.Name = "txtSearchKeyword"
        Me.txtSearchKeyword.SetBackColor = System.Drawing.Color.White
        Me.txtSearchKeyword.SetBackColorChange = True
        Me.txtSearchKeyword.SetEnterToTabTF = False
        Me.txtSearchKeyword.SetForeColor = System.Drawing.Color.Black
        Me.txtSearchKeyword.SetInputAutoComma = False
        Me.txtSearchKeyword.SetInputDecimalPoint = False
        Me.txtSearchKeyword.SetInputMinus = False
        Me.txtSearchKeyword.SetInputNumber = False
        Me.txtSearchKeyword.SetInputPlus = False
        Me.txtSearchKeyword.Size = New System.Drawing.Size(104, 25)
        Me.txtSearchKeyword.TabIndex = 9
        Me.txtSearchKeyword.TextDefault = "검색어"
        '
        'btnKeywordSearch
        '
        Me.btnKeywordSearch.BackColor = System.Drawing.Color.White
        Me.btnKeywordSearch.ForeColor = System.Drawing.Color.Black
        Me.btnKeywordSearch.Image = My.Resources.Resources.magnifier
        Me.btnKeywordSearch.Location = New System.Drawing.Point(344, 40)
        Me.btnKeywordSearch.Name = "btnKeywordSearch"
        Me.btnKeywordSearch.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.blue_line
        Me.btnKeywordSearch.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnKeywordSearch.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnKeywordSearch.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnKeywordSearch.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnKeywordSearch.SetFocusMark = True
        Me.btnKeywordSearch.SetImageXGap = 0
        Me.btnKeywordSearch.SetImageYGap = 0
        Me.btnKeywordSearch.SetLeftRounding = True
        Me.btnKeywordSearch.SetOnOff = True
        Me.btnKeywordSearch.SetRightRounding = True
        Me.btnKeywordSearch.SetSubTextMode = False
        Me.btnKeywordSearch.SetXGap = 0
        Me.btnKeywordSearch.SetYGap = 0
        Me.btnKeywordSearch.Size = New System.Drawing.Size(72, 24)
        Me.btnKeywordSearch.TabIndex = 10
        Me.btnKeywordSearch.Text = "찾기"
        Me.btnKeywordSearch.UseVisualStyleBackColor = False
        '
        'cboProductType
        '
        Me.cboProductType.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboProductType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboProductType.fnSetDefaultTextColor = True
        Me.cboProductType.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboProductType.ItemHeight = 19
        Me.cboProductType.Location = New System.Drawing.Point(8, 40)
        Me.cboProductType.Name = "cboProductType"
        Me.cboProductType.Size = New System.Drawing.Size(104, 25)
        Me.cboProductType.TabIndex = 7
        '
        'rsModal
        '
        Me.rsModal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.rsModal.BackColor = System.Drawing.Color.Transparent
        Me.rsModal.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.rsModal.Checked = True
        Me.rsModal.fn3rdStatus = False
        Me.rsModal.fnChecked = True
        Me.rsModal.fnSelected = RiverControl.rcSwitchSelected.fix
        Me.rsModal.fnSet3rdText = "Center"
        Me.rsModal.fnSet3rdValue = "1"
        Me.rsModal.fnSetOffText = "해제"
        Me.rsModal.fnSetOffValue = "2"
        Me.rsModal.fnSetOnText = "고정"
        Me.rsModal.fnSetOnValue = "0"
        Me.rsModal.Location = New System.Drawing.Point(8, 652)
        Me.rsModal.Name = "rsModal"
        Me.rsModal.Selected = RiverControl.rcSwitchSelected.fix
        Me.rsModal.Size = New System.Drawing.Size(80, 24)
        Me.rsModal.TabIndex = 4
        '
        'chkGroupViewTF
        '
        Me.chkGroupViewTF.BackColor = System.Drawing.Color.Transparent
        Me.chkGroupViewTF.Checked = True
        Me.chkGroupViewTF.EventEnabled = True
        Me.chkGroupViewTF.fnGetText = "그룹"
        Me.chkGroupViewTF.Location = New System.Drawing.Point(488, 56)
        Me.chkGroupViewTF.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.chkGroupViewTF.Name = "chkGroupViewTF"
        Me.chkGroupViewTF.Size = New System.Drawing.Size(64, 29)
        Me.chkGroupViewTF.TabIndex = 11
        Me.chkGroupViewTF.Visible = False
        '
        'UcSideMemberInfo1
        '
        Me.UcSideMemberInfo1.BackColor = System.Drawing.Color.White
        Me.UcSideMemberInfo1.Dock = System.Windows.Forms.DockStyle.Left
        Me.UcSideMemberInfo1.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.UcSideMemberInfo1.intCounselApply = 0
        Me.UcSideMemberInfo1.intCounselDoing = 0
        Me.UcSideMemberInfo1.Location = New System.Drawing.Point(0, 0)
        Me.UcSideMemberInfo1.Name = "UcSideMemberInfo1"
        Me.UcSideMemberInfo1.Size = New System.Drawing.Size(232, 632)
        Me.UcSideMemberInfo1.TabIndex = 2
        '
        'txtModalMsg
        '
        Me.txtModalMsg.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtModalMsg.BackColor = System.Drawing.Color.Transparent
        Me.txtModalMsg.fnSetText = "창 고정이 해제되었습니다."
        Me.txtModalMsg.Location = New System.Drawing.Point(8, 652)
        Me.txtModalMsg.Name = "txtModalMsg"
        Me.txtModalMsg.Size = New System.Drawing.Size(200, 24)
        Me.txtModalMsg.TabIndex = 5
        Me.txtModalMsg.Visible = False
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.Controls.Add(Me.pnlProduct)
        Me.Panel1.Controls.Add(Me.UcSideMemberInfo1)
        Me.Panel1.Controls.Add(Me.pnlPayment)
        Me.Panel1.Location = New System.Drawing.Point(8, 8)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1232, 632)
        Me.Panel1.TabIndex = 0
        '
        'pnlProduct
        '
        Me.pnlProduct.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlProduct.Controls.Add(Me.cboShopKey)
        Me.pnlProduct.Controls.Add(Me.lblPosModeStatus)
        Me.pnlProduct.Controls.Add(Me.chkSoldOutTF)
        Me.pnlProduct.Controls.Add(Me.btnCountMinus)
        Me.pnlProduct.Controls.Add(Me.btnCountPlus)
        Me.pnlProduct.Controls.Add(Me.btnConfigProductAdd)
        Me.pnlProduct.Controls.Add(Me.chkOptionViewTF)
        Me.pnlProduct.Controls.Add(Me.btnBarCodeSearch)
        Me.pnlProduct.Controls.Add(Me.chkGroupViewTF)
        Me.pnlProduct.Controls.Add(Me.lblFormTitle)
        Me.pnlProduct.Controls.Add(Me.cboProductType)
        Me.pnlProduct.Controls.Add(Me.lvProduct)
        Me.pnlProduct.Controls.Add(Me.btnKeywordSearch)
        Me.pnlProduct.Controls.Add(Me.btnProductAdd)
        Me.pnlProduct.Controls.Add(Me.txtSearchKeyword)
        Me.pnlProduct.Controls.Add(Me.lvBuyList)
        Me.pnlProduct.Controls.Add(Me.btnProductRemove)
        Me.pnlProduct.Controls.Add(Me.btnProductModify)
        Me.pnlProduct.Controls.Add(Me.cboProductGroup)
        Me.pnlProduct.fnSetDiameter = 0
        Me.pnlProduct.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.pnlProduct.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.pnlProduct.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.pnlProduct.Location = New System.Drawing.Point(240, 0)
        Me.pnlProduct.Name = "pnlProduct"
        Me.pnlProduct.Size = New System.Drawing.Size(624, 632)
        Me.pnlProduct.TabIndex = 1
        '
        'cboShopKey
        '
        Me.cboShopKey.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboShopKey.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboShopKey.fnSetDefaultTextColor = True
        Me.cboShopKey.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboShopKey.ItemHeight = 19
        Me.cboShopKey.Location = New System.Drawing.Point(8, 8)
        Me.cboShopKey.Name = "cboShopKey"
        Me.cboShopKey.Size = New System.Drawing.Size(216, 25)
        Me.cboShopKey.TabIndex = 74
        Me.cboShopKey.Visible = False
        '
        'lblPosModeStatus
        '
        Me.lblPosModeStatus.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblPosModeStatus.BackColor = System.Drawing.Color.Transparent
        Me.lblPosModeStatus.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.lblPosModeStatus.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblPosModeStatus.Image = My.Resources.Resources.pos_off
        Me.lblPosModeStatus.Location = New System.Drawing.Point(536, 8)
        Me.lblPosModeStatus.Name = "lblPosModeStatus"
        Me.lblPosModeStatus.Size = New System.Drawing.Size(80, 24)
        Me.lblPosModeStatus.TabIndex = 70
        Me.lblPosModeStatus.Text = " "
        Me.lblPosModeStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPosModeStatus.Visible = False
        '
        'chkSoldOutTF
        '
        Me.chkSoldOutTF.BackColor = System.Drawing.Color.Transparent
        Me.chkSoldOutTF.Checked = True
        Me.chkSoldOutTF.EventEnabled = True
        Me.chkSoldOutTF.fnGetText = "품절"
        Me.chkSoldOutTF.Location = New System.Drawing.Point(560, 38)
        Me.chkSoldOutTF.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.chkSoldOutTF.Name = "chkSoldOutTF"
        Me.chkSoldOutTF.Size = New System.Drawing.Size(72, 29)
        Me.chkSoldOutTF.TabIndex = 16
        '
        'btnCountMinus
        '
        Me.btnCountMinus.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCountMinus.ForeColor = System.Drawing.Color.Black
        Me.btnCountMinus.Image = My.Resources.Resources.arrow_minus
        Me.btnCountMinus.Location = New System.Drawing.Point(584, 400)
        Me.btnCountMinus.Name = "btnCountMinus"
        Me.btnCountMinus.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.blue_line
        Me.btnCountMinus.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnCountMinus.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnCountMinus.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnCountMinus.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnCountMinus.SetFocusMark = True
        Me.btnCountMinus.SetImageXGap = 0
        Me.btnCountMinus.SetImageYGap = 0
        Me.btnCountMinus.SetLeftRounding = True
        Me.btnCountMinus.SetOnOff = True
        Me.btnCountMinus.SetRightRounding = True
        Me.btnCountMinus.SetSubTextMode = False
        Me.btnCountMinus.SetXGap = 0
        Me.btnCountMinus.SetYGap = 0
        Me.btnCountMinus.Size = New System.Drawing.Size(32, 24)
        Me.btnCountMinus.TabIndex = 15
        Me.btnCountMinus.Text = " "
        Me.btnCountMinus.UseVisualStyleBackColor = True
        '
        'btnCountPlus
        '
        Me.btnCountPlus.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCountPlus.ForeColor = System.Drawing.Color.Black
        Me.btnCountPlus.Image = My.Resources.Resources.arrow_plus
        Me.btnCountPlus.Location = New System.Drawing.Point(544, 400)
        Me.btnCountPlus.Name = "btnCountPlus"
        Me.btnCountPlus.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.blue_line
        Me.btnCountPlus.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnCountPlus.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnCountPlus.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnCountPlus.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnCountPlus.SetFocusMark = True
        Me.btnCountPlus.SetImageXGap = 0
        Me.btnCountPlus.SetImageYGap = 0
        Me.btnCountPlus.SetLeftRounding = True
        Me.btnCountPlus.SetOnOff = True
        Me.btnCountPlus.SetRightRounding = True
        Me.btnCountPlus.SetSubTextMode = False
        Me.btnCountPlus.SetXGap = 0
        Me.btnCountPlus.SetYGap = 0
        Me.btnCountPlus.Size = New System.Drawing.Size(32, 24)
        Me.btnCountPlus.TabIndex = 14
        Me.btnCountPlus.Text = " "
        Me.btnCountPlus.UseVisualStyleBackColor = True
        '
        'btnConfigProductAdd
        '
        Me.btnConfigProductAdd.BackColor = System.Drawing.Color.White
        Me.btnConfigProductAdd.ForeColor = System.Drawing.Color.Black
        Me.btnConfigProductAdd.Image = My.Resources.Resources.add
        Me.btnConfigProductAdd.Location = New System.Drawing.Point(424, 40)
        Me.btnConfigProductAdd.Name = "btnConfigProductAdd"
        Me.btnConfigProductAdd.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.blue_line
        Me.btnConfigProductAdd.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnConfigProductAdd.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnConfigProductAdd.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnConfigProductAdd.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnConfigProductAdd.SetFocusMark = True
        Me.btnConfigProductAdd.SetImageXGap = 0
        Me.btnConfigProductAdd.SetImageYGap = 0
        Me.btnConfigProductAdd.SetLeftRounding = True
        Me.btnConfigProductAdd.SetOnOff = True
        Me.btnConfigProductAdd.SetRightRounding = True
        Me.btnConfigProductAdd.SetSubTextMode = False
        Me.btnConfigProductAdd.SetXGap = 0
        Me.btnConfigProductAdd.SetYGap = 0
        Me.btnConfigProductAdd.Size = New System.Drawing.Size(72, 24)
        Me.btnConfigProductAdd.TabIndex = 13
        Me.btnConfigProductAdd.Text = "등록"
        Me.btnConfigProductAdd.UseVisualStyleBackColor = False
        '
        'chkOptionViewTF
        '
        Me.chkOptionViewTF.BackColor = System.Drawing.Color.Transparent
        Me.chkOptionViewTF.Checked = True
        Me.chkOptionViewTF.EventEnabled = True
        Me.chkOptionViewTF.fnGetText = "옵션"
        Me.chkOptionViewTF.Location = New System.Drawing.Point(504, 38)
        Me.chkOptionViewTF.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.chkOptionViewTF.Name = "chkOptionViewTF"
        Me.chkOptionViewTF.Size = New System.Drawing.Size(72, 29)
        Me.chkOptionViewTF.TabIndex = 12
        '
        'btnBarCodeSearch
        '
        Me.btnBarCodeSearch.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnBarCodeSearch.BackColor = System.Drawing.Color.White
        Me.btnBarCodeSearch.ForeColor = System.Drawing.Color.Black
        Me.btnBarCodeSearch.Image = My.Resources.Resources.barcode
        Me.btnBarCodeSearch.Location = New System.Drawing.Point(8, 400)
        Me.btnBarCodeSearch.Name = "btnBarCodeSearch"
        Me.btnBarCodeSearch.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.blue_line
        Me.btnBarCodeSearch.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnBarCodeSearch.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnBarCodeSearch.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnBarCodeSearch.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnBarCodeSearch.SetFocusMark = True
        Me.btnBarCodeSearch.SetImageXGap = 0
        Me.btnBarCodeSearch.SetImageYGap = 0
        Me.btnBarCodeSearch.SetLeftRounding = True
        Me.btnBarCodeSearch.SetOnOff = True
        Me.btnBarCodeSearch.SetRightRounding = True
        Me.btnBarCodeSearch.SetSubTextMode = False
        Me.btnBarCodeSearch.SetXGap = 0
        Me.btnBarCodeSearch.SetYGap = 0
        Me.btnBarCodeSearch.Size = New System.Drawing.Size(88, 24)
        Me.btnBarCodeSearch.TabIndex = 1
        Me.btnBarCodeSearch.Text = "바코드"
        Me.btnBarCodeSearch.UseVisualStyleBackColor = False
        '
        'btnPayAddSimple
        '
        Me.btnPayAddSimple.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPayAddSimple.BackColor = System.Drawing.Color.White
        Me.btnPayAddSimple.ForeColor = System.Drawing.Color.White
        Me.btnPayAddSimple.Location = New System.Drawing.Point(912, 648)
        Me.btnPayAddSimple.Name = "btnPayAddSimple"
        Me.btnPayAddSimple.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.sky_line
        Me.btnPayAddSimple.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnPayAddSimple.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnPayAddSimple.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnPayAddSimple.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnPayAddSimple.SetFocusMark = True
        Me.btnPayAddSimple.SetImageXGap = 0
        Me.btnPayAddSimple.SetImageYGap = 0
        Me.btnPayAddSimple.SetLeftRounding = True
        Me.btnPayAddSimple.SetOnOff = True
        Me.btnPayAddSimple.SetRightRounding = True
        Me.btnPayAddSimple.SetSubTextMode = False
        Me.btnPayAddSimple.SetXGap = 0
        Me.btnPayAddSimple.SetYGap = 0
        Me.btnPayAddSimple.Size = New System.Drawing.Size(104, 32)
        Me.btnPayAddSimple.TabIndex = 9
        Me.btnPayAddSimple.Text = "단순 매출 등록"
        Me.btnPayAddSimple.UseVisualStyleBackColor = False
        '
        'pnlProcessing
        '
        Me.pnlProcessing.Controls.Add(Me.Label15)
        Me.pnlProcessing.Controls.Add(Me.Label9)
        Me.pnlProcessing.Controls.Add(Me.ProgressBar)
        Me.pnlProcessing.Location = New System.Drawing.Point(232, 664)
        Me.pnlProcessing.Name = "pnlProcessing"
        Me.pnlProcessing.Size = New System.Drawing.Size(504, 272)
        Me.pnlProcessing.TabIndex = 12
        Me.pnlProcessing.Visible = False
        '
        'Label15
        '
        Me.Label15.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.DimGray
        Me.Label15.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label15.Location = New System.Drawing.Point(80, 128)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(344, 23)
        Me.Label15.TabIndex = 69
        Me.Label15.Text = "카드 단말기에서 결제를 진행해 주세요."
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label9.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label9.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label9.Location = New System.Drawing.Point(80, 72)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(344, 72)
        Me.Label9.TabIndex = 68
        Me.Label9.Text = "결제중"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ProgressBar
        '
        Me.ProgressBar.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ProgressBar.Location = New System.Drawing.Point(136, 180)
        Me.ProgressBar.MarqueeAnimationSpeed = 40
        Me.ProgressBar.Name = "ProgressBar"
        Me.ProgressBar.Size = New System.Drawing.Size(232, 4)
        Me.ProgressBar.Style = System.Windows.Forms.ProgressBarStyle.Marquee
        Me.ProgressBar.TabIndex = 67
        Me.ProgressBar.Value = 30
        '
        'frmMemberPaymentAdd
        '
        Me.AcceptButton = Nothing
        Me.ClientSize = New System.Drawing.Size(1248, 688)
        Me.Controls.Add(Me.pnlProcessing)
        Me.Controls.Add(Me.btnPayAddSimple)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.rsModal)
        Me.Controls.Add(Me.txtModalMsg)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Sizable
        Me.HelpButton = True
        Me.MaximizeBox = True
        Me.MinimumSize = New System.Drawing.Size(800, 600)
        Me.Name = "frmMemberPaymentAdd"
        Me.Text = "상품 판매"
        Me.Controls.SetChildIndex(Me.txtModalMsg, 0)
        Me.Controls.SetChildIndex(Me.rsModal, 0)
        Me.Controls.SetChildIndex(Me.pnlMain, 0)
        Me.Controls.SetChildIndex(Me.btnOk, 0)
        Me.Controls.SetChildIndex(Me.btnCancel, 0)
        Me.Controls.SetChildIndex(Me.Panel1, 0)
        Me.Controls.SetChildIndex(Me.btnPayAddSimple, 0)
        Me.Controls.SetChildIndex(Me.pnlProcessing, 0)
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlPayment.ResumeLayout(False)
        Me.pnlPayment.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.pnlProduct.ResumeLayout(False)
        Me.pnlProduct.PerformLayout()
        Me.pnlProcessing.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
