Partial Class frmMemberPaymentAddNew
    Inherits frm00ShowDialog

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.pnlProduct = New RiverControl.RiverPanel()
        Me.pnlSimplePayment = New RiverControl.RiverPanel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtSumPrice = New RiverControl.RiverTextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtProductTitle = New RiverControl.RiverTextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.btnAdd = New RiverControl.RiverButton()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.btnNumDelete = New RiverControl.RiverButton()
        Me.btnNumInit = New RiverControl.RiverButton()
        Me.btnNum0 = New RiverControl.RiverButton()
        Me.btnNum9 = New RiverControl.RiverButton()
        Me.btnNum8 = New RiverControl.RiverButton()
        Me.btnNum7 = New RiverControl.RiverButton()
        Me.btnNum6 = New RiverControl.RiverButton()
        Me.btnNum5 = New RiverControl.RiverButton()
        Me.btnNum4 = New RiverControl.RiverButton()
        Me.btnNum3 = New RiverControl.RiverButton()
        Me.btnNum2 = New RiverControl.RiverButton()
        Me.btnNum1 = New RiverControl.RiverButton()
        Me.btnPrint = New RiverControl.RiverButton()
        Me.cboShopKey = New RiverControl.RiverCombo()
        Me.chkSetProductTF = New RiverControl.rcCheckBox()
        Me.lblPosModeStatus = New System.Windows.Forms.Label()
        Me.chkSoldOutTF = New RiverControl.rcCheckBox()
        Me.btnProductType5 = New RiverControl.RiverButton()
        Me.btnDiscountInit = New RiverControl.RiverButton()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtUnCollectPrice = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtSalePrice = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.btnCouponApply = New RiverControl.RiverButton()
        Me.btnDiscountApply = New RiverControl.RiverButton()
        Me.lblPayPrice = New System.Windows.Forms.Label()
        Me.btnProductType4 = New RiverControl.RiverButton()
        Me.btnProductType0 = New RiverControl.RiverButton()
        Me.btnBarCodeSearch = New RiverControl.RiverButton()
        Me.pnlGroupList = New RiverControl.RiverPanel()
        Me.pnlCategory = New System.Windows.Forms.FlowLayoutPanel()
        Me.btnConfigProductAdd = New RiverControl.RiverButton()
        Me.txtSearchKeyword = New RiverControl.RiverTextBox()
        Me.btnKeywordSearch = New RiverControl.RiverButton()
        Me.txtPayPrice = New System.Windows.Forms.Label()
        Me.RiverPanel1 = New RiverControl.RiverPanel()
        Me.pnlSelected = New System.Windows.Forms.FlowLayoutPanel()
        Me.pnlProductList = New RiverControl.RiverPanel()
        Me.pnlMenu = New System.Windows.Forms.FlowLayoutPanel()
        Me.pnlTooManyProduct = New System.Windows.Forms.Panel()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lblFormTitle = New System.Windows.Forms.Label()
        Me.UcSideMemberInfo1 = New RenriLia.ucSideMemberInfo()
        Me.pnlProcessing = New System.Windows.Forms.Panel()
        Me.lblProcessMessage = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.ProgressBar = New System.Windows.Forms.ProgressBar()
        Me.pnlProcessingInnoPay = New System.Windows.Forms.Panel()
        Me.btnTranCancelReq = New RiverControl.RiverButton()
        Me.btnTranProcess = New RiverControl.RiverButton()
        Me.btnInnoPayUrl = New RiverControl.RiverButton()
        Me.lblPayExpDate = New System.Windows.Forms.Label()
        Me.lblInnoPayMessage = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.txtInnoPayProduct = New System.Windows.Forms.Label()
        Me.TimerInnoPay = New System.Windows.Forms.Timer(Me.components)
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.pnlProduct.SuspendLayout()
        Me.pnlSimplePayment.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.pnlGroupList.SuspendLayout()
        Me.RiverPanel1.SuspendLayout()
        Me.pnlProductList.SuspendLayout()
        Me.pnlTooManyProduct.SuspendLayout()
        Me.pnlProcessing.SuspendLayout()
        Me.pnlProcessingInnoPay.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(1024, 648)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(912, 648)
        Me.btnOk.Text = "다음"
        '
        'pnlMain
        '
        Me.pnlMain.Location = New System.Drawing.Point(712, 656)
        Me.pnlMain.Size = New System.Drawing.Size(120, 16)
        Me.pnlMain.Visible = False
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.Controls.Add(Me.pnlProduct)
        Me.Panel1.Controls.Add(Me.UcSideMemberInfo1)
        Me.Panel1.Location = New System.Drawing.Point(8, 8)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1120, 632)
        Me.Panel1.TabIndex = 3
        '
        'pnlProduct
        '
        Me.pnlProduct.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlProduct.Controls.Add(Me.pnlSimplePayment)
        Me.pnlProduct.Controls.Add(Me.btnPrint)
        Me.pnlProduct.Controls.Add(Me.cboShopKey)
        Me.pnlProduct.Controls.Add(Me.chkSetProductTF)
        Me.pnlProduct.Controls.Add(Me.lblPosModeStatus)
        Me.pnlProduct.Controls.Add(Me.chkSoldOutTF)
        Me.pnlProduct.Controls.Add(Me.btnProductType5)
        Me.pnlProduct.Controls.Add(Me.btnDiscountInit)
        Me.pnlProduct.Controls.Add(Me.Label4)
        Me.pnlProduct.Controls.Add(Me.txtUnCollectPrice)
        Me.pnlProduct.Controls.Add(Me.Label1)
        Me.pnlProduct.Controls.Add(Me.txtSalePrice)
        Me.pnlProduct.Controls.Add(Me.Label2)
        Me.pnlProduct.Controls.Add(Me.btnCouponApply)
        Me.pnlProduct.Controls.Add(Me.btnDiscountApply)
        Me.pnlProduct.Controls.Add(Me.lblPayPrice)
        Me.pnlProduct.Controls.Add(Me.btnProductType4)
        Me.pnlProduct.Controls.Add(Me.btnProductType0)
        Me.pnlProduct.Controls.Add(Me.btnBarCodeSearch)
        Me.pnlProduct.Controls.Add(Me.pnlGroupList)
        Me.pnlProduct.Controls.Add(Me.btnConfigProductAdd)
        Me.pnlProduct.Controls.Add(Me.txtSearchKeyword)
        Me.pnlProduct.Controls.Add(Me.btnKeywordSearch)
        Me.pnlProduct.Controls.Add(Me.txtPayPrice)
        Me.pnlProduct.Controls.Add(Me.RiverPanel1)
        Me.pnlProduct.Controls.Add(Me.pnlProductList)
        Me.pnlProduct.Controls.Add(Me.lblFormTitle)
        Me.pnlProduct.fnSetDiameter = 0
        Me.pnlProduct.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.pnlProduct.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.pnlProduct.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.pnlProduct.Location = New System.Drawing.Point(240, 0)
        Me.pnlProduct.Name = "pnlProduct"
        Me.pnlProduct.Size = New System.Drawing.Size(880, 632)
        Me.pnlProduct.TabIndex = 1
        '
        'pnlSimplePayment
        '
        Me.pnlSimplePayment.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlSimplePayment.Controls.Add(Me.Panel2)
        Me.pnlSimplePayment.fnSetDiameter = 0
        Me.pnlSimplePayment.fnSetGradientColor = System.Drawing.Color.Honeydew
        Me.pnlSimplePayment.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.pnlSimplePayment.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.pnlSimplePayment.Location = New System.Drawing.Point(8, 72)
        Me.pnlSimplePayment.Name = "pnlSimplePayment"
        Me.pnlSimplePayment.Padding = New System.Windows.Forms.Padding(1)
        Me.pnlSimplePayment.Size = New System.Drawing.Size(864, 400)
        Me.pnlSimplePayment.TabIndex = 67
        Me.pnlSimplePayment.Visible = False
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Label8)
        Me.Panel2.Controls.Add(Me.txtSumPrice)
        Me.Panel2.Controls.Add(Me.Label10)
        Me.Panel2.Controls.Add(Me.txtProductTitle)
        Me.Panel2.Controls.Add(Me.Label9)
        Me.Panel2.Controls.Add(Me.btnAdd)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.btnNumDelete)
        Me.Panel2.Controls.Add(Me.btnNumInit)
        Me.Panel2.Controls.Add(Me.btnNum0)
        Me.Panel2.Controls.Add(Me.btnNum9)
        Me.Panel2.Controls.Add(Me.btnNum8)
        Me.Panel2.Controls.Add(Me.btnNum7)
        Me.Panel2.Controls.Add(Me.btnNum6)
        Me.Panel2.Controls.Add(Me.btnNum5)
        Me.Panel2.Controls.Add(Me.btnNum4)
        Me.Panel2.Controls.Add(Me.btnNum3)
        Me.Panel2.Controls.Add(Me.btnNum2)
        Me.Panel2.Controls.Add(Me.btnNum1)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(1, 1)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(862, 398)
        Me.Panel2.TabIndex = 0
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.ForeColor = System.Drawing.Color.OrangeRed
        Me.Label8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label8.Location = New System.Drawing.Point(360, 96)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(120, 24)
        Me.Label8.TabIndex = 69
        Me.Label8.Text = "(VAT 포함)"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtSumPrice
        '
        Me.txtSumPrice.BackColor = System.Drawing.Color.White
        Me.txtSumPrice.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtSumPrice.ForeColor = System.Drawing.Color.Black
        Me.txtSumPrice.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSumPrice.Location = New System.Drawing.Point(104, 96)
        Me.txtSumPrice.MaxLength = 200
        Me.txtSumPrice.Name = "txtSumPrice"
        Me.txtSumPrice.SetBackColor = System.Drawing.Color.White
        Me.txtSumPrice.SetBackColorChange = True
        Me.txtSumPrice.SetEnterToTabTF = False
        Me.txtSumPrice.SetForeColor = System.Drawing.Color.Black
        Me.txtSumPrice.SetInputAutoComma = True
        Me.txtSumPrice.SetInputDecimalPoint = False
        Me.txtSumPrice.SetInputMinus = False
        Me.txtSumPrice.SetInputNumber = True
        Me.txtSumPrice.SetInputPlus = False
        Me.txtSumPrice.Size = New System.Drawing.Size(248, 25)
        Me.txtSumPrice.TabIndex = 68
        Me.txtSumPrice.TextDefault = ""
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label10.ForeColor = System.Drawing.Color.DimGray
        Me.Label10.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label10.Location = New System.Drawing.Point(8, 96)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(88, 24)
        Me.Label10.TabIndex = 67
        Me.Label10.Text = "매출 금액"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtProductTitle
        '
        Me.txtProductTitle.BackColor = System.Drawing.Color.White
        Me.txtProductTitle.ForeColor = System.Drawing.Color.Black
        Me.txtProductTitle.Location = New System.Drawing.Point(104, 64)
        Me.txtProductTitle.MaxLength = 200
        Me.txtProductTitle.Name = "txtProductTitle"
        Me.txtProductTitle.SetBackColor = System.Drawing.Color.White
        Me.txtProductTitle.SetBackColorChange = True
        Me.txtProductTitle.SetEnterToTabTF = False
        Me.txtProductTitle.SetForeColor = System.Drawing.Color.Black
        Me.txtProductTitle.SetInputAutoComma = False
        Me.txtProductTitle.SetInputDecimalPoint = False
        Me.txtProductTitle.SetInputMinus = False
        Me.txtProductTitle.SetInputNumber = False
        Me.txtProductTitle.SetInputPlus = False
        Me.txtProductTitle.Size = New System.Drawing.Size(248, 25)
        Me.txtProductTitle.TabIndex = 66
        Me.txtProductTitle.TextDefault = "단순 매출"
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label9.ForeColor = System.Drawing.Color.DimGray
        Me.Label9.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label9.Location = New System.Drawing.Point(8, 64)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(88, 24)
        Me.Label9.TabIndex = 65
        Me.Label9.Text = "내역"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnAdd
        '
        Me.btnAdd.Font = New System.Drawing.Font("맑은 고딕", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnAdd.ForeColor = System.Drawing.Color.Black
        Me.btnAdd.Location = New System.Drawing.Point(616, 128)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.钮幵_음영
        Me.btnAdd.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnAdd.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnAdd.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnAdd.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnAdd.SetFocusMark = True
        Me.btnAdd.SetImageXGap = 0
        Me.btnAdd.SetImageYGap = 0
        Me.btnAdd.SetLeftRounding = True
        Me.btnAdd.SetOnOff = True
        Me.btnAdd.SetRightRounding = True
        Me.btnAdd.SetSubTextMode = False
        Me.btnAdd.SetXGap = 0
        Me.btnAdd.SetYGap = 0
        Me.btnAdd.Size = New System.Drawing.Size(120, 232)
        Me.btnAdd.TabIndex = 64
        Me.btnAdd.Text = "등록"
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.Location = New System.Drawing.Point(8, 32)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(760, 24)
        Me.Label5.TabIndex = 63
        Me.Label5.Text = "내역(선택) 및 결제할 금액(필수)을 입력하여 주세요."
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(8, 8)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(760, 24)
        Me.Label3.TabIndex = 62
        Me.Label3.Text = "별도의 상품 설정없이 금액을 입력하여 매출 내역을 입력합니다."
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnNumDelete
        '
        Me.btnNumDelete.Font = New System.Drawing.Font("맑은 고딕", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnNumDelete.ForeColor = System.Drawing.Color.Black
        Me.btnNumDelete.Location = New System.Drawing.Point(488, 208)
        Me.btnNumDelete.Name = "btnNumDelete"
        Me.btnNumDelete.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.钮幵_음영
        Me.btnNumDelete.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnNumDelete.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnNumDelete.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnNumDelete.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnNumDelete.SetFocusMark = True
        Me.btnNumDelete.SetImageXGap = 16
        Me.btnNumDelete.SetImageYGap = 0
        Me.btnNumDelete.SetLeftRounding = True
        Me.btnNumDelete.SetOnOff = True
        Me.btnNumDelete.SetRightRounding = True
        Me.btnNumDelete.SetSubTextMode = False
        Me.btnNumDelete.SetXGap = 0
        Me.btnNumDelete.SetYGap = 0
        Me.btnNumDelete.Size = New System.Drawing.Size(120, 72)
        Me.btnNumDelete.TabIndex = 61
        Me.btnNumDelete.Text = "삭제"
        Me.btnNumDelete.UseVisualStyleBackColor = True
        '
        'btnNumInit
        '
        Me.btnNumInit.Font = New System.Drawing.Font("맑은 고딕", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnNumInit.ForeColor = System.Drawing.Color.OrangeRed
        Me.btnNumInit.Location = New System.Drawing.Point(488, 128)
        Me.btnNumInit.Name = "btnNumInit"
        Me.btnNumInit.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.钮幵_음영
        Me.btnNumInit.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnNumInit.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnNumInit.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnNumInit.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnNumInit.SetFocusMark = True
        Me.btnNumInit.SetImageXGap = 0
        Me.btnNumInit.SetImageYGap = 0
        Me.btnNumInit.SetLeftRounding = True
        Me.btnNumInit.SetOnOff = True
        Me.btnNumInit.SetRightRounding = True
        Me.btnNumInit.SetSubTextMode = False
        Me.btnNumInit.SetXGap = 0
        Me.btnNumInit.SetYGap = 0
        Me.btnNumInit.Size = New System.Drawing.Size(120, 72)
        Me.btnNumInit.TabIndex = 60
        Me.btnNumInit.Text = "초기화"
        Me.btnNumInit.UseVisualStyleBackColor = True
        '
        'btnNum0
        '
        Me.btnNum0.Font = New System.Drawing.Font("맑은 고딕", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnNum0.ForeColor = System.Drawing.Color.Black
        Me.btnNum0.Location = New System.Drawing.Point(488, 288)
        Me.btnNum0.Name = "btnNum0"
        Me.btnNum0.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.钮幵_음영
        Me.btnNum0.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnNum0.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnNum0.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnNum0.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnNum0.SetFocusMark = True
        Me.btnNum0.SetImageXGap = 0
        Me.btnNum0.SetImageYGap = 0
        Me.btnNum0.SetLeftRounding = True
        Me.btnNum0.SetOnOff = True
        Me.btnNum0.SetRightRounding = True
        Me.btnNum0.SetSubTextMode = False
        Me.btnNum0.SetXGap = 0
        Me.btnNum0.SetYGap = 0
        Me.btnNum0.Size = New System.Drawing.Size(120, 72)
        Me.btnNum0.TabIndex = 59
        Me.btnNum0.Text = "0"
        Me.btnNum0.UseVisualStyleBackColor = True
        '
        'btnNum9
        '
        Me.btnNum9.Font = New System.Drawing.Font("맑은 고딕", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnNum9.ForeColor = System.Drawing.Color.Black
        Me.btnNum9.Location = New System.Drawing.Point(360, 288)
        Me.btnNum9.Name = "btnNum9"
        Me.btnNum9.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.钮幵_음영
        Me.btnNum9.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnNum9.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnNum9.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnNum9.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnNum9.SetFocusMark = True
        Me.btnNum9.SetImageXGap = 0
        Me.btnNum9.SetImageYGap = 0
        Me.btnNum9.SetLeftRounding = True
        Me.btnNum9.SetOnOff = True
        Me.btnNum9.SetRightRounding = True
        Me.btnNum9.SetSubTextMode = False
        Me.btnNum9.SetXGap = 0
        Me.btnNum9.SetYGap = 0
        Me.btnNum9.Size = New System.Drawing.Size(120, 72)
        Me.btnNum9.TabIndex = 58
        Me.btnNum9.Text = "9"
        Me.btnNum9.UseVisualStyleBackColor = True
        '
        'btnNum8
        '
        Me.btnNum8.Font = New System.Drawing.Font("맑은 고딕", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnNum8.ForeColor = System.Drawing.Color.Black
        Me.btnNum8.Location = New System.Drawing.Point(232, 288)
        Me.btnNum8.Name = "btnNum8"
        Me.btnNum8.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.钮幵_음영
        Me.btnNum8.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnNum8.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnNum8.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnNum8.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnNum8.SetFocusMark = True
        Me.btnNum8.SetImageXGap = 0
        Me.btnNum8.SetImageYGap = 0
        Me.btnNum8.SetLeftRounding = True
        Me.btnNum8.SetOnOff = True
        Me.btnNum8.SetRightRounding = True
        Me.btnNum8.SetSubTextMode = False
        Me.btnNum8.SetXGap = 0
        Me.btnNum8.SetYGap = 0
        Me.btnNum8.Size = New System.Drawing.Size(120, 72)
        Me.btnNum8.TabIndex = 57
        Me.btnNum8.Text = "8"
        Me.btnNum8.UseVisualStyleBackColor = True
        '
        'btnNum7
        '
        Me.btnNum7.Font = New System.Drawing.Font("맑은 고딕", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnNum7.ForeColor = System.Drawing.Color.Black
        Me.btnNum7.Location = New System.Drawing.Point(104, 288)
        Me.btnNum7.Name = "btnNum7"
        Me.btnNum7.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.钮幵_음영
        Me.btnNum7.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnNum7.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnNum7.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnNum7.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnNum7.SetFocusMark = True
        Me.btnNum7.SetImageXGap = 0
        Me.btnNum7.SetImageYGap = 0
        Me.btnNum7.SetLeftRounding = True
        Me.btnNum7.SetOnOff = True
        Me.btnNum7.SetRightRounding = True
        Me.btnNum7.SetSubTextMode = False
        Me.btnNum7.SetXGap = 0
        Me.btnNum7.SetYGap = 0
        Me.btnNum7.Size = New System.Drawing.Size(120, 72)
        Me.btnNum7.TabIndex = 56
        Me.btnNum7.Text = "7"
        Me.btnNum7.UseVisualStyleBackColor = True
        '
        'btnNum6
        '
        Me.btnNum6.Font = New System.Drawing.Font("맑은 고딕", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnNum6.ForeColor = System.Drawing.Color.Black
        Me.btnNum6.Location = New System.Drawing.Point(360, 208)
        Me.btnNum6.Name = "btnNum6"
        Me.btnNum6.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.钮幵_음영
        Me.btnNum6.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnNum6.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnNum6.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnNum6.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnNum6.SetFocusMark = True
        Me.btnNum6.SetImageXGap = 0
        Me.btnNum6.SetImageYGap = 0
        Me.btnNum6.SetLeftRounding = True
        Me.btnNum6.SetOnOff = True
        Me.btnNum6.SetRightRounding = True
        Me.btnNum6.SetSubTextMode = False
        Me.btnNum6.SetXGap = 0
        Me.btnNum6.SetYGap = 0
        Me.btnNum6.Size = New System.Drawing.Size(120, 72)
        Me.btnNum6.TabIndex = 55
        Me.btnNum6.Text = "6"
        Me.btnNum6.UseVisualStyleBackColor = True
        '
        'btnNum5
        '
        Me.btnNum5.Font = New System.Drawing.Font("맑은 고딕", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnNum5.ForeColor = System.Drawing.Color.Black
        Me.btnNum5.Location = New System.Drawing.Point(232, 208)
        Me.btnNum5.Name = "btnNum5"
        Me.btnNum5.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.钮幵_음영
        Me.btnNum5.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnNum5.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnNum5.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnNum5.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnNum5.SetFocusMark = True
        Me.btnNum5.SetImageXGap = 0
        Me.btnNum5.SetImageYGap = 0
        Me.btnNum5.SetLeftRounding = True
        Me.btnNum5.SetOnOff = True
        Me.btnNum5.SetRightRounding = True
        Me.btnNum5.SetSubTextMode = False
        Me.btnNum5.SetXGap = 0
        Me.btnNum5.SetYGap = 0
        Me.btnNum5.Size = New System.Drawing.Size(120, 72)
        Me.btnNum5.TabIndex = 54
        Me.btnNum5.Text = "5"
        Me.btnNum5.UseVisualStyleBackColor = True
        '
        'btnNum4
        '
        Me.btnNum4.Font = New System.Drawing.Font("맑은 고딕", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnNum4.ForeColor = System.Drawing.Color.Black
        Me.btnNum4.Location = New System.Drawing.Point(104, 208)
        Me.btnNum4.Name = "btnNum4"
        Me.btnNum4.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.钮幵_음영
        Me.btnNum4.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnNum4.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnNum4.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnNum4.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnNum4.SetFocusMark = True
        Me.btnNum4.SetImageXGap = 0
        Me.btnNum4.SetImageYGap = 0
        Me.btnNum4.SetLeftRounding = True
        Me.btnNum4.SetOnOff = True
        Me.btnNum4.SetRightRounding = True
        Me.btnNum4.SetSubTextMode = False
        Me.btnNum4.SetXGap = 0
        Me.btnNum4.SetYGap = 0
        Me.btnNum4.Size = New System.Drawing.Size(120, 72)
        Me.btnNum4.TabIndex = 53
        Me.btnNum4.Text = "4"
        Me.btnNum4.UseVisualStyleBackColor = True
        '
        'btnNum3
        '
        Me.btnNum3.Font = New System.Drawing.Font("맑은 고딕", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnNum3.ForeColor = System.Drawing.Color.Black
        Me.btnNum3.Location = New System.Drawing.Point(360, 128)
        Me.btnNum3.Name = "btnNum3"
        Me.btnNum3.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.钮幵_음영
        Me.btnNum3.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnNum3.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnNum3.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnNum3.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnNum3.SetFocusMark = True
        Me.btnNum3.SetImageXGap = 0
        Me.btnNum3.SetImageYGap = 0
        Me.btnNum3.SetLeftRounding = True
        Me.btnNum3.SetOnOff = True
        Me.btnNum3.SetRightRounding = True
        Me.btnNum3.SetSubTextMode = False
        Me.btnNum3.SetXGap = 0
        Me.btnNum3.SetYGap = 0
        Me.btnNum3.Size = New System.Drawing.Size(120, 72)
        Me.btnNum3.TabIndex = 52
        Me.btnNum3.Text = "3"
        Me.btnNum3.UseVisualStyleBackColor = True
        '
        'btnNum2
        '
        Me.btnNum2.Font = New System.Drawing.Font("맑은 고딕", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnNum2.ForeColor = System.Drawing.Color.Black
        Me.btnNum2.Location = New System.Drawing.Point(232, 128)
        Me.btnNum2.Name = "btnNum2"
        Me.btnNum2.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.钮幵_음영
        Me.btnNum2.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnNum2.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnNum2.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnNum2.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnNum2.SetFocusMark = True
        Me.btnNum2.SetImageXGap = 0
        Me.btnNum2.SetImageYGap = 0
        Me.btnNum2.SetLeftRounding = True
        Me.btnNum2.SetOnOff = True
        Me.btnNum2.SetRightRounding = True
        Me.btnNum2.SetSubTextMode = False
        Me.btnNum2.SetXGap = 0
        Me.btnNum2.SetYGap = 0
        Me.btnNum2.Size = New System.Drawing.Size(120, 72)
        Me.btnNum2.TabIndex = 51
        Me.btnNum2.Text = "2"
        Me.btnNum2.UseVisualStyleBackColor = True
        '
        'btnNum1
        '
        Me.btnNum1.Font = New System.Drawing.Font("맑은 고딕", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnNum1.ForeColor = System.Drawing.Color.Black
        Me.btnNum1.Location = New System.Drawing.Point(104, 128)
        Me.btnNum1.Name = "btnNum1"
        Me.btnNum1.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.钮幵_음영
        Me.btnNum1.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnNum1.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnNum1.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnNum1.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnNum1.SetFocusMark = True
        Me.btnNum1.SetImageXGap = 0
        Me.btnNum1.SetImageYGap = 0
        Me.btnNum1.SetLeftRounding = True
        Me.btnNum1.SetOnOff = True
        Me.btnNum1.SetRightRounding = True
        Me.btnNum1.SetSubTextMode = False
        Me.btnNum1.SetXGap = 0
        Me.btnNum1.SetYGap = 0
        Me.btnNum1.Size = New System.Drawing.Size(120, 72)
        Me.btnNum1.TabIndex = 50
        Me.btnNum1.Text = "1"
        Me.btnNum1.UseVisualStyleBackColor = True
        '
        'btnPrint
        '
        Me.btnPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrint.ForeColor = System.Drawing.Color.Black
        Me.btnPrint.Location = New System.Drawing.Point(792, 488)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.钮幵_음영
        Me.btnPrint.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnPrint.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnPrint.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnPrint.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnPrint.SetFocusMark = True
        Me.btnPrint.SetImageXGap = 0
        Me.btnPrint.SetImageYGap = 0
        Me.btnPrint.SetLeftRounding = True
        Me.btnPrint.SetOnOff = True
        Me.btnPrint.SetRightRounding = True
        Me.btnPrint.SetSubTextMode = False
        Me.btnPrint.SetXGap = 0
        Me.btnPrint.SetYGap = 0
        Me.btnPrint.Size = New System.Drawing.Size(80, 24)
        Me.btnPrint.TabIndex = 72
        Me.btnPrint.Text = "견적서"
        Me.btnPrint.UseVisualStyleBackColor = True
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
        Me.cboShopKey.Size = New System.Drawing.Size(220, 25)
        Me.cboShopKey.TabIndex = 71
        Me.cboShopKey.Visible = False
        '
        'chkSetProductTF
        '
        Me.chkSetProductTF.BackColor = System.Drawing.Color.Transparent
        Me.chkSetProductTF.Checked = True
        Me.chkSetProductTF.EventEnabled = True
        Me.chkSetProductTF.fnGetText = "세트"
        Me.chkSetProductTF.Location = New System.Drawing.Point(737, 38)
        Me.chkSetProductTF.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.chkSetProductTF.Name = "chkSetProductTF"
        Me.chkSetProductTF.Size = New System.Drawing.Size(64, 29)
        Me.chkSetProductTF.TabIndex = 70
        '
        'lblPosModeStatus
        '
        Me.lblPosModeStatus.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblPosModeStatus.BackColor = System.Drawing.Color.Transparent
        Me.lblPosModeStatus.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.lblPosModeStatus.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblPosModeStatus.Image = My.Resources.Resources.pos_off
        Me.lblPosModeStatus.Location = New System.Drawing.Point(792, 8)
        Me.lblPosModeStatus.Name = "lblPosModeStatus"
        Me.lblPosModeStatus.Size = New System.Drawing.Size(80, 24)
        Me.lblPosModeStatus.TabIndex = 69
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
        Me.chkSoldOutTF.Location = New System.Drawing.Point(808, 38)
        Me.chkSoldOutTF.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.chkSoldOutTF.Name = "chkSoldOutTF"
        Me.chkSoldOutTF.Size = New System.Drawing.Size(64, 29)
        Me.chkSoldOutTF.TabIndex = 68
        '
        'btnProductType5
        '
        Me.btnProductType5.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnProductType5.ForeColor = System.Drawing.Color.Black
        Me.btnProductType5.Location = New System.Drawing.Point(233, 40)
        Me.btnProductType5.Name = "btnProductType5"
        Me.btnProductType5.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.钮幵_음영II
        Me.btnProductType5.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnProductType5.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnProductType5.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnProductType5.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnProductType5.SetFocusMark = True
        Me.btnProductType5.SetImageXGap = 0
        Me.btnProductType5.SetImageYGap = 0
        Me.btnProductType5.SetLeftRounding = True
        Me.btnProductType5.SetOnOff = False
        Me.btnProductType5.SetRightRounding = False
        Me.btnProductType5.SetSubTextMode = False
        Me.btnProductType5.SetXGap = 0
        Me.btnProductType5.SetYGap = 0
        Me.btnProductType5.Size = New System.Drawing.Size(104, 24)
        Me.btnProductType5.TabIndex = 66
        Me.btnProductType5.Text = "단순 매출"
        Me.btnProductType5.UseVisualStyleBackColor = True
        '
        'btnDiscountInit
        '
        Me.btnDiscountInit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDiscountInit.ForeColor = System.Drawing.Color.Black
        Me.btnDiscountInit.Location = New System.Drawing.Point(704, 488)
        Me.btnDiscountInit.Name = "btnDiscountInit"
        Me.btnDiscountInit.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.钮幵_음영
        Me.btnDiscountInit.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnDiscountInit.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnDiscountInit.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnDiscountInit.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnDiscountInit.SetFocusMark = True
        Me.btnDiscountInit.SetImageXGap = 0
        Me.btnDiscountInit.SetImageYGap = 0
        Me.btnDiscountInit.SetLeftRounding = True
        Me.btnDiscountInit.SetOnOff = True
        Me.btnDiscountInit.SetRightRounding = True
        Me.btnDiscountInit.SetSubTextMode = False
        Me.btnDiscountInit.SetXGap = 0
        Me.btnDiscountInit.SetYGap = 0
        Me.btnDiscountInit.Size = New System.Drawing.Size(80, 24)
        Me.btnDiscountInit.TabIndex = 65
        Me.btnDiscountInit.Text = "초기화"
        Me.btnDiscountInit.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label4.BackColor = System.Drawing.Color.AliceBlue
        Me.Label4.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.Location = New System.Drawing.Point(376, 488)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(34, 24)
        Me.Label4.TabIndex = 64
        Me.Label4.Text = "미납"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtUnCollectPrice
        '
        Me.txtUnCollectPrice.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtUnCollectPrice.BackColor = System.Drawing.Color.AliceBlue
        Me.txtUnCollectPrice.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtUnCollectPrice.ForeColor = System.Drawing.Color.DodgerBlue
        Me.txtUnCollectPrice.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtUnCollectPrice.Location = New System.Drawing.Point(374, 488)
        Me.txtUnCollectPrice.Name = "txtUnCollectPrice"
        Me.txtUnCollectPrice.Size = New System.Drawing.Size(128, 24)
        Me.txtUnCollectPrice.TabIndex = 63
        Me.txtUnCollectPrice.Text = "0"
        Me.txtUnCollectPrice.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label1.BackColor = System.Drawing.Color.Honeydew
        Me.Label1.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.MediumSeaGreen
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(240, 488)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(34, 24)
        Me.Label1.TabIndex = 62
        Me.Label1.Text = "할인"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtSalePrice
        '
        Me.txtSalePrice.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtSalePrice.BackColor = System.Drawing.Color.Honeydew
        Me.txtSalePrice.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtSalePrice.ForeColor = System.Drawing.Color.MediumSeaGreen
        Me.txtSalePrice.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtSalePrice.Location = New System.Drawing.Point(238, 488)
        Me.txtSalePrice.Name = "txtSalePrice"
        Me.txtSalePrice.Size = New System.Drawing.Size(128, 24)
        Me.txtSalePrice.TabIndex = 61
        Me.txtSalePrice.Text = "0"
        Me.txtSalePrice.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.ForeColor = System.Drawing.Color.DimGray
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Location = New System.Drawing.Point(8, 488)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(88, 24)
        Me.Label2.TabIndex = 60
        Me.Label2.Text = "선택한 상품"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnCouponApply
        '
        Me.btnCouponApply.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCouponApply.ForeColor = System.Drawing.Color.Black
        Me.btnCouponApply.Location = New System.Drawing.Point(616, 488)
        Me.btnCouponApply.Name = "btnCouponApply"
        Me.btnCouponApply.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.钮幵_음영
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
        Me.btnCouponApply.Size = New System.Drawing.Size(80, 24)
        Me.btnCouponApply.TabIndex = 59
        Me.btnCouponApply.Text = "할인 쿠폰"
        Me.btnCouponApply.UseVisualStyleBackColor = True
        '
        'btnDiscountApply
        '
        Me.btnDiscountApply.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDiscountApply.ForeColor = System.Drawing.Color.Black
        Me.btnDiscountApply.Location = New System.Drawing.Point(528, 488)
        Me.btnDiscountApply.Name = "btnDiscountApply"
        Me.btnDiscountApply.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.钮幵_음영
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
        Me.btnDiscountApply.Size = New System.Drawing.Size(80, 24)
        Me.btnDiscountApply.TabIndex = 57
        Me.btnDiscountApply.Text = "일괄 할인"
        Me.btnDiscountApply.UseVisualStyleBackColor = True
        '
        'lblPayPrice
        '
        Me.lblPayPrice.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblPayPrice.BackColor = System.Drawing.Color.LavenderBlush
        Me.lblPayPrice.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblPayPrice.ForeColor = System.Drawing.Color.OrangeRed
        Me.lblPayPrice.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPayPrice.Location = New System.Drawing.Point(105, 488)
        Me.lblPayPrice.Name = "lblPayPrice"
        Me.lblPayPrice.Size = New System.Drawing.Size(34, 24)
        Me.lblPayPrice.TabIndex = 16
        Me.lblPayPrice.Text = "합계"
        Me.lblPayPrice.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnProductType4
        '
        Me.btnProductType4.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnProductType4.ForeColor = System.Drawing.Color.Black
        Me.btnProductType4.Location = New System.Drawing.Point(122, 40)
        Me.btnProductType4.Name = "btnProductType4"
        Me.btnProductType4.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.钮幵_음영II
        Me.btnProductType4.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnProductType4.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnProductType4.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnProductType4.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnProductType4.SetFocusMark = True
        Me.btnProductType4.SetImageXGap = 0
        Me.btnProductType4.SetImageYGap = 0
        Me.btnProductType4.SetLeftRounding = True
        Me.btnProductType4.SetOnOff = False
        Me.btnProductType4.SetRightRounding = False
        Me.btnProductType4.SetSubTextMode = False
        Me.btnProductType4.SetXGap = 0
        Me.btnProductType4.SetYGap = 0
        Me.btnProductType4.Size = New System.Drawing.Size(104, 24)
        Me.btnProductType4.TabIndex = 26
        Me.btnProductType4.Text = "대여형"
        Me.btnProductType4.UseVisualStyleBackColor = True
        '
        'btnProductType0
        '
        Me.btnProductType0.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnProductType0.ForeColor = System.Drawing.Color.Black
        Me.btnProductType0.Location = New System.Drawing.Point(8, 40)
        Me.btnProductType0.Name = "btnProductType0"
        Me.btnProductType0.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.钮幵_음영II
        Me.btnProductType0.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnProductType0.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnProductType0.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnProductType0.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnProductType0.SetFocusMark = True
        Me.btnProductType0.SetImageXGap = 0
        Me.btnProductType0.SetImageYGap = 0
        Me.btnProductType0.SetLeftRounding = True
        Me.btnProductType0.SetOnOff = True
        Me.btnProductType0.SetRightRounding = False
        Me.btnProductType0.SetSubTextMode = False
        Me.btnProductType0.SetXGap = 0
        Me.btnProductType0.SetYGap = 0
        Me.btnProductType0.Size = New System.Drawing.Size(104, 24)
        Me.btnProductType0.TabIndex = 25
        Me.btnProductType0.Text = "판매형"
        Me.btnProductType0.UseVisualStyleBackColor = True
        '
        'btnBarCodeSearch
        '
        Me.btnBarCodeSearch.BackColor = System.Drawing.Color.White
        Me.btnBarCodeSearch.ForeColor = System.Drawing.Color.Black
        Me.btnBarCodeSearch.Image = My.Resources.Resources.barcode
        Me.btnBarCodeSearch.Location = New System.Drawing.Point(640, 40)
        Me.btnBarCodeSearch.Name = "btnBarCodeSearch"
        Me.btnBarCodeSearch.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.钮幵_음영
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
        Me.btnBarCodeSearch.TabIndex = 23
        Me.btnBarCodeSearch.Text = "바코드"
        Me.btnBarCodeSearch.UseVisualStyleBackColor = False
        '
        'pnlGroupList
        '
        Me.pnlGroupList.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlGroupList.Controls.Add(Me.pnlCategory)
        Me.pnlGroupList.fnSetDiameter = 0
        Me.pnlGroupList.fnSetGradientColor = System.Drawing.Color.Honeydew
        Me.pnlGroupList.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.pnlGroupList.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.pnlGroupList.Location = New System.Drawing.Point(8, 72)
        Me.pnlGroupList.Name = "pnlGroupList"
        Me.pnlGroupList.Padding = New System.Windows.Forms.Padding(1)
        Me.pnlGroupList.Size = New System.Drawing.Size(864, 72)
        Me.pnlGroupList.TabIndex = 22
        '
        'pnlCategory
        '
        Me.pnlCategory.AutoScroll = True
        Me.pnlCategory.BackColor = System.Drawing.Color.White
        Me.pnlCategory.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlCategory.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.pnlCategory.Location = New System.Drawing.Point(1, 1)
        Me.pnlCategory.Name = "pnlCategory"
        Me.pnlCategory.Padding = New System.Windows.Forms.Padding(8)
        Me.pnlCategory.Size = New System.Drawing.Size(862, 70)
        Me.pnlCategory.TabIndex = 7
        '
        'btnConfigProductAdd
        '
        Me.btnConfigProductAdd.BackColor = System.Drawing.Color.White
        Me.btnConfigProductAdd.ForeColor = System.Drawing.Color.Black
        Me.btnConfigProductAdd.Image = My.Resources.Resources.add
        Me.btnConfigProductAdd.Location = New System.Drawing.Point(544, 40)
        Me.btnConfigProductAdd.Name = "btnConfigProductAdd"
        Me.btnConfigProductAdd.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.钮幵_음영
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
        Me.btnConfigProductAdd.Size = New System.Drawing.Size(88, 24)
        Me.btnConfigProductAdd.TabIndex = 21
        Me.btnConfigProductAdd.Text = "새 상품"
        Me.btnConfigProductAdd.UseVisualStyleBackColor = False
        '
        'txtSearchKeyword
        '
        Me.txtSearchKeyword.BackColor = System.Drawing.Color.White
        Me.txtSearchKeyword.ForeColor = System.Drawing.Color.Black
        Me.txtSearchKeyword.Location = New System.Drawing.Point(344, 40)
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
        Me.txtSearchKeyword.Size = New System.Drawing.Size(112, 25)
        Me.txtSearchKeyword.TabIndex = 19
        Me.txtSearchKeyword.TextDefault = "검색어"
        '
        'btnKeywordSearch
        '
        Me.btnKeywordSearch.BackColor = System.Drawing.Color.White
        Me.btnKeywordSearch.ForeColor = System.Drawing.Color.Black
        Me.btnKeywordSearch.Image = My.Resources.Resources.magnifier
        Me.btnKeywordSearch.Location = New System.Drawing.Point(464, 40)
        Me.btnKeywordSearch.Name = "btnKeywordSearch"
        Me.btnKeywordSearch.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.钮幵_음영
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
        Me.btnKeywordSearch.TabIndex = 20
        Me.btnKeywordSearch.Text = "찾기"
        Me.btnKeywordSearch.UseVisualStyleBackColor = False
        '
        'txtPayPrice
        '
        Me.txtPayPrice.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtPayPrice.BackColor = System.Drawing.Color.LavenderBlush
        Me.txtPayPrice.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtPayPrice.ForeColor = System.Drawing.Color.OrangeRed
        Me.txtPayPrice.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtPayPrice.Location = New System.Drawing.Point(104, 488)
        Me.txtPayPrice.Name = "txtPayPrice"
        Me.txtPayPrice.Size = New System.Drawing.Size(128, 24)
        Me.txtPayPrice.TabIndex = 14
        Me.txtPayPrice.Text = "0"
        Me.txtPayPrice.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'RiverPanel1
        '
        Me.RiverPanel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RiverPanel1.Controls.Add(Me.pnlSelected)
        Me.RiverPanel1.fnSetDiameter = 0
        Me.RiverPanel1.fnSetGradientColor = System.Drawing.Color.Honeydew
        Me.RiverPanel1.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.RiverPanel1.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.RiverPanel1.Location = New System.Drawing.Point(8, 519)
        Me.RiverPanel1.Name = "RiverPanel1"
        Me.RiverPanel1.Padding = New System.Windows.Forms.Padding(1)
        Me.RiverPanel1.Size = New System.Drawing.Size(864, 104)
        Me.RiverPanel1.TabIndex = 12
        '
        'pnlSelected
        '
        Me.pnlSelected.AutoScroll = True
        Me.pnlSelected.BackColor = System.Drawing.Color.WhiteSmoke
        Me.pnlSelected.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlSelected.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.pnlSelected.Location = New System.Drawing.Point(1, 1)
        Me.pnlSelected.Name = "pnlSelected"
        Me.pnlSelected.Padding = New System.Windows.Forms.Padding(8)
        Me.pnlSelected.Size = New System.Drawing.Size(862, 102)
        Me.pnlSelected.TabIndex = 8
        '
        'pnlProductList
        '
        Me.pnlProductList.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlProductList.Controls.Add(Me.pnlMenu)
        Me.pnlProductList.Controls.Add(Me.pnlTooManyProduct)
        Me.pnlProductList.fnSetDiameter = 0
        Me.pnlProductList.fnSetGradientColor = System.Drawing.Color.Honeydew
        Me.pnlProductList.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.pnlProductList.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.pnlProductList.Location = New System.Drawing.Point(8, 152)
        Me.pnlProductList.Name = "pnlProductList"
        Me.pnlProductList.Padding = New System.Windows.Forms.Padding(1)
        Me.pnlProductList.Size = New System.Drawing.Size(864, 320)
        Me.pnlProductList.TabIndex = 10
        '
        'pnlMenu
        '
        Me.pnlMenu.AutoScroll = True
        Me.pnlMenu.BackColor = System.Drawing.Color.WhiteSmoke
        Me.pnlMenu.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlMenu.Location = New System.Drawing.Point(1, 32)
        Me.pnlMenu.Name = "pnlMenu"
        Me.pnlMenu.Padding = New System.Windows.Forms.Padding(8)
        Me.pnlMenu.Size = New System.Drawing.Size(862, 287)
        Me.pnlMenu.TabIndex = 8
        '
        'pnlTooManyProduct
        '
        Me.pnlTooManyProduct.BackColor = System.Drawing.SystemColors.Info
        Me.pnlTooManyProduct.Controls.Add(Me.Label7)
        Me.pnlTooManyProduct.Controls.Add(Me.Label6)
        Me.pnlTooManyProduct.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlTooManyProduct.Location = New System.Drawing.Point(1, 1)
        Me.pnlTooManyProduct.Name = "pnlTooManyProduct"
        Me.pnlTooManyProduct.Size = New System.Drawing.Size(862, 31)
        Me.pnlTooManyProduct.TabIndex = 9
        Me.pnlTooManyProduct.Visible = False
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.Label7.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Label7.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label7.Location = New System.Drawing.Point(0, 30)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(862, 1)
        Me.Label7.TabIndex = 67
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label6.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Image = My.Resources.Resources.information
        Me.Label6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label6.Location = New System.Drawing.Point(0, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Padding = New System.Windows.Forms.Padding(8)
        Me.Label6.Size = New System.Drawing.Size(862, 31)
        Me.Label6.TabIndex = 66
        Me.Label6.Text = "     상품이 너무 많아서 100건만 표시하였습니다. 검색어를 입력하여 주세요."
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.lblFormTitle.Size = New System.Drawing.Size(736, 23)
        Me.lblFormTitle.TabIndex = 6
        Me.lblFormTitle.Text = "상품 판매"
        Me.lblFormTitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        'pnlProcessing
        '
        Me.pnlProcessing.Controls.Add(Me.lblProcessMessage)
        Me.pnlProcessing.Controls.Add(Me.Label14)
        Me.pnlProcessing.Controls.Add(Me.ProgressBar)
        Me.pnlProcessing.Location = New System.Drawing.Point(8, 488)
        Me.pnlProcessing.Name = "pnlProcessing"
        Me.pnlProcessing.Size = New System.Drawing.Size(504, 272)
        Me.pnlProcessing.TabIndex = 4
        Me.pnlProcessing.Visible = False
        '
        'lblProcessMessage
        '
        Me.lblProcessMessage.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblProcessMessage.BackColor = System.Drawing.Color.Transparent
        Me.lblProcessMessage.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblProcessMessage.ForeColor = System.Drawing.Color.DimGray
        Me.lblProcessMessage.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblProcessMessage.Location = New System.Drawing.Point(8, 136)
        Me.lblProcessMessage.Name = "lblProcessMessage"
        Me.lblProcessMessage.Size = New System.Drawing.Size(488, 23)
        Me.lblProcessMessage.TabIndex = 69
        Me.lblProcessMessage.Text = "카드 단말기에서 결제를 진행해 주세요."
        Me.lblProcessMessage.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label14.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label14.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label14.Location = New System.Drawing.Point(80, 80)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(344, 72)
        Me.Label14.TabIndex = 68
        Me.Label14.Text = "결제중"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ProgressBar
        '
        Me.ProgressBar.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ProgressBar.Location = New System.Drawing.Point(136, 192)
        Me.ProgressBar.MarqueeAnimationSpeed = 40
        Me.ProgressBar.Name = "ProgressBar"
        Me.ProgressBar.Size = New System.Drawing.Size(232, 4)
        Me.ProgressBar.Style = System.Windows.Forms.ProgressBarStyle.Marquee
        Me.ProgressBar.TabIndex = 67
        Me.ProgressBar.Value = 30
        '
        'pnlProcessingInnoPay
        '
        Me.pnlProcessingInnoPay.Controls.Add(Me.btnTranCancelReq)
        Me.pnlProcessingInnoPay.Controls.Add(Me.btnTranProcess)
        Me.pnlProcessingInnoPay.Controls.Add(Me.btnInnoPayUrl)
        Me.pnlProcessingInnoPay.Controls.Add(Me.lblPayExpDate)
        Me.pnlProcessingInnoPay.Controls.Add(Me.lblInnoPayMessage)
        Me.pnlProcessingInnoPay.Controls.Add(Me.Label12)
        Me.pnlProcessingInnoPay.Controls.Add(Me.ProgressBar1)
        Me.pnlProcessingInnoPay.Controls.Add(Me.txtInnoPayProduct)
        Me.pnlProcessingInnoPay.Location = New System.Drawing.Point(40, 264)
        Me.pnlProcessingInnoPay.Name = "pnlProcessingInnoPay"
        Me.pnlProcessingInnoPay.Size = New System.Drawing.Size(504, 512)
        Me.pnlProcessingInnoPay.TabIndex = 5
        Me.pnlProcessingInnoPay.Visible = False
        '
        'btnTranCancelReq
        '
        Me.btnTranCancelReq.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnTranCancelReq.BackColor = System.Drawing.Color.White
        Me.btnTranCancelReq.ForeColor = System.Drawing.Color.Black
        Me.btnTranCancelReq.Location = New System.Drawing.Point(332, 328)
        Me.btnTranCancelReq.Name = "btnTranCancelReq"
        Me.btnTranCancelReq.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.钮幵_음영
        Me.btnTranCancelReq.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnTranCancelReq.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnTranCancelReq.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnTranCancelReq.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnTranCancelReq.SetFocusMark = True
        Me.btnTranCancelReq.SetImageXGap = 0
        Me.btnTranCancelReq.SetImageYGap = 0
        Me.btnTranCancelReq.SetLeftRounding = True
        Me.btnTranCancelReq.SetOnOff = True
        Me.btnTranCancelReq.SetRightRounding = True
        Me.btnTranCancelReq.SetSubTextMode = False
        Me.btnTranCancelReq.SetXGap = 0
        Me.btnTranCancelReq.SetYGap = 0
        Me.btnTranCancelReq.Size = New System.Drawing.Size(144, 24)
        Me.btnTranCancelReq.TabIndex = 79
        Me.btnTranCancelReq.Text = "결제 요청 취소"
        Me.btnTranCancelReq.UseVisualStyleBackColor = False
        '
        'btnTranProcess
        '
        Me.btnTranProcess.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnTranProcess.BackColor = System.Drawing.Color.White
        Me.btnTranProcess.ForeColor = System.Drawing.Color.Black
        Me.btnTranProcess.Location = New System.Drawing.Point(180, 328)
        Me.btnTranProcess.Name = "btnTranProcess"
        Me.btnTranProcess.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.钮幵_음영
        Me.btnTranProcess.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnTranProcess.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnTranProcess.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnTranProcess.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnTranProcess.SetFocusMark = True
        Me.btnTranProcess.SetImageXGap = 0
        Me.btnTranProcess.SetImageYGap = 0
        Me.btnTranProcess.SetLeftRounding = True
        Me.btnTranProcess.SetOnOff = True
        Me.btnTranProcess.SetRightRounding = True
        Me.btnTranProcess.SetSubTextMode = False
        Me.btnTranProcess.SetXGap = 0
        Me.btnTranProcess.SetYGap = 0
        Me.btnTranProcess.Size = New System.Drawing.Size(144, 24)
        Me.btnTranProcess.TabIndex = 76
        Me.btnTranProcess.Text = "판매 정보 우선 등록"
        Me.btnTranProcess.UseVisualStyleBackColor = False
        '
        'btnInnoPayUrl
        '
        Me.btnInnoPayUrl.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnInnoPayUrl.BackColor = System.Drawing.Color.White
        Me.btnInnoPayUrl.ForeColor = System.Drawing.Color.Black
        Me.btnInnoPayUrl.Location = New System.Drawing.Point(28, 328)
        Me.btnInnoPayUrl.Name = "btnInnoPayUrl"
        Me.btnInnoPayUrl.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.钮幵_음영
        Me.btnInnoPayUrl.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnInnoPayUrl.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnInnoPayUrl.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnInnoPayUrl.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnInnoPayUrl.SetFocusMark = True
        Me.btnInnoPayUrl.SetImageXGap = 0
        Me.btnInnoPayUrl.SetImageYGap = 0
        Me.btnInnoPayUrl.SetLeftRounding = True
        Me.btnInnoPayUrl.SetOnOff = True
        Me.btnInnoPayUrl.SetRightRounding = True
        Me.btnInnoPayUrl.SetSubTextMode = False
        Me.btnInnoPayUrl.SetXGap = 0
        Me.btnInnoPayUrl.SetYGap = 0
        Me.btnInnoPayUrl.Size = New System.Drawing.Size(144, 24)
        Me.btnInnoPayUrl.TabIndex = 73
        Me.btnInnoPayUrl.Text = "안심결제 접속링크"
        Me.btnInnoPayUrl.UseVisualStyleBackColor = False
        '
        'lblPayExpDate
        '
        Me.lblPayExpDate.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblPayExpDate.BackColor = System.Drawing.Color.Transparent
        Me.lblPayExpDate.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblPayExpDate.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblPayExpDate.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPayExpDate.Location = New System.Drawing.Point(80, 288)
        Me.lblPayExpDate.Name = "lblPayExpDate"
        Me.lblPayExpDate.Size = New System.Drawing.Size(344, 40)
        Me.lblPayExpDate.TabIndex = 72
        Me.lblPayExpDate.Text = "결제 마감기한"
        Me.lblPayExpDate.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblInnoPayMessage
        '
        Me.lblInnoPayMessage.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblInnoPayMessage.BackColor = System.Drawing.Color.Transparent
        Me.lblInnoPayMessage.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblInnoPayMessage.ForeColor = System.Drawing.Color.DimGray
        Me.lblInnoPayMessage.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblInnoPayMessage.Location = New System.Drawing.Point(8, 200)
        Me.lblInnoPayMessage.Name = "lblInnoPayMessage"
        Me.lblInnoPayMessage.Size = New System.Drawing.Size(488, 23)
        Me.lblInnoPayMessage.TabIndex = 69
        Me.lblInnoPayMessage.Text = "카드 단말기에서 결제를 진행해 주세요."
        Me.lblInnoPayMessage.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label12.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label12.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label12.Location = New System.Drawing.Point(80, 128)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(344, 40)
        Me.Label12.TabIndex = 68
        Me.Label12.Text = "결제중"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ProgressBar1.Location = New System.Drawing.Point(136, 256)
        Me.ProgressBar1.MarqueeAnimationSpeed = 40
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(232, 4)
        Me.ProgressBar1.Style = System.Windows.Forms.ProgressBarStyle.Marquee
        Me.ProgressBar1.TabIndex = 67
        Me.ProgressBar1.Value = 30
        '
        'txtInnoPayProduct
        '
        Me.txtInnoPayProduct.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtInnoPayProduct.BackColor = System.Drawing.Color.Transparent
        Me.txtInnoPayProduct.Font = New System.Drawing.Font("맑은 고딕", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtInnoPayProduct.ForeColor = System.Drawing.Color.Black
        Me.txtInnoPayProduct.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtInnoPayProduct.Location = New System.Drawing.Point(8, 144)
        Me.txtInnoPayProduct.Name = "txtInnoPayProduct"
        Me.txtInnoPayProduct.Size = New System.Drawing.Size(488, 72)
        Me.txtInnoPayProduct.TabIndex = 75
        Me.txtInnoPayProduct.Text = "상품 금액"
        Me.txtInnoPayProduct.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TimerInnoPay
        '
        Me.TimerInnoPay.Interval = 3000
        '
        'frmMemberPaymentAddNew
        '
        Me.AcceptButton = Nothing
        Me.ClientSize = New System.Drawing.Size(1136, 688)
        Me.Controls.Add(Me.pnlProcessing)
        Me.Controls.Add(Me.pnlProcessingInnoPay)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Sizable
        Me.MaximizeBox = True
        Me.MinimizeBox = True
        Me.MinimumSize = New System.Drawing.Size(800, 600)
        Me.Name = "frmMemberPaymentAddNew"
        Me.Text = "상품 판매"
        Me.Controls.SetChildIndex(Me.pnlMain, 0)
        Me.Controls.SetChildIndex(Me.btnOk, 0)
        Me.Controls.SetChildIndex(Me.btnCancel, 0)
        Me.Controls.SetChildIndex(Me.Panel1, 0)
        Me.Controls.SetChildIndex(Me.pnlProcessingInnoPay, 0)
        Me.Controls.SetChildIndex(Me.pnlProcessing, 0)
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.pnlProduct.ResumeLayout(False)
        Me.pnlProduct.PerformLayout()
        Me.pnlSimplePayment.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.pnlGroupList.ResumeLayout(False)
        Me.RiverPanel1.ResumeLayout(False)
        Me.pnlProductList.ResumeLayout(False)
        Me.pnlTooManyProduct.ResumeLayout(False)
        Me.pnlProcessing.ResumeLayout(False)
        Me.pnlProcessingInnoPay.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
