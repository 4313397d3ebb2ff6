Partial Class frmMemberPaymentAddSimple
    Inherits RenriLia.frm00ShowDialog

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMemberPaymentAddSimple))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.pnlProduct = New RiverControl.RiverPanel()
        Me.cboShopKey = New RiverControl.RiverCombo()
        Me.lblShopKey = New System.Windows.Forms.Label()
        Me.lblPosModeStatus = New System.Windows.Forms.Label()
        Me.txtUnPayPrice = New RiverControl.RiverTextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtSalePrice = New RiverControl.RiverTextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.btnNumDelete = New RiverControl.RiverButton()
        Me.btnNumInit = New RiverControl.RiverButton()
        Me.btnNum0 = New RiverControl.RiverButton()
        Me.btnNum9 = New RiverControl.RiverButton()
        Me.btnNum8 = New RiverControl.RiverButton()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtProductPoint = New RiverControl.RiverTextBox()
        Me.RcDottedLine3 = New RiverControl.rcDottedLine()
        Me.txtTakePrice = New RiverControl.RiverTextBox()
        Me.btnNum7 = New RiverControl.RiverButton()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtChargePrice = New System.Windows.Forms.Label()
        Me.btnNum6 = New RiverControl.RiverButton()
        Me.chkAutoPointTF = New RiverControl.rcCheckBox()
        Me.btnNum5 = New RiverControl.RiverButton()
        Me.chkPointDepositTF = New RiverControl.rcCheckBox()
        Me.btnNum4 = New RiverControl.RiverButton()
        Me.txtMemberUsePoint = New RiverControl.RiverTextBox()
        Me.btnNum3 = New RiverControl.RiverButton()
        Me.btnCouponApply = New RiverControl.RiverButton()
        Me.btnNum2 = New RiverControl.RiverButton()
        Me.btnNum1 = New RiverControl.RiverButton()
        Me.txtSumPrice = New RiverControl.RiverTextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.chkPointUseTF = New RiverControl.rcCheckBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtProductTitle = New RiverControl.RiverTextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.lblFormTitle = New System.Windows.Forms.Label()
        Me.chkPointReqTF = New RiverControl.rcCheckBox()
        Me.lblPayPrice = New System.Windows.Forms.Label()
        Me.txtPayPrice = New System.Windows.Forms.Label()
        Me.UcSideMemberInfo1 = New RenriLia.ucSideMemberInfo()
        Me.pnlPayment = New RiverControl.RiverPanel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.chkSameSellDateTF = New RiverControl.rcCheckBox()
        Me.cboCashReceiptConsumer = New RiverControl.RiverCombo()
        Me.btnPayMethod4 = New RiverControl.RiverButton()
        Me.btnPayMethod3 = New RiverControl.RiverButton()
        Me.btnPayMethod2 = New RiverControl.RiverButton()
        Me.btnPayMethod1 = New RiverControl.RiverButton()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.cboCreditInstall = New RiverControl.RiverCombo()
        Me.chkEReceiptTF = New RiverControl.rcCheckBox()
        Me.dtpSellDate = New System.Windows.Forms.DateTimePicker()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.RcDottedLine2 = New RiverControl.rcDottedLine()
        Me.chkTaxReceiptTF = New RiverControl.rcCheckBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.chkPrintTF = New RiverControl.rcCheckBox()
        Me.chkCashReceiptTF = New RiverControl.rcCheckBox()
        Me.cboBank = New RiverControl.RiverCombo()
        Me.cboPaymentUserName = New RiverControl.RiverCombo()
        Me.lblPaymentUserName = New System.Windows.Forms.Label()
        Me.chkCashCreditTF = New RiverControl.rcCheckBox()
        Me.lblPayTitle = New System.Windows.Forms.Label()
        Me.dtpPayDate = New System.Windows.Forms.DateTimePicker()
        Me.lblPayDate = New System.Windows.Forms.Label()
        Me.lblPayMethod = New System.Windows.Forms.Label()
        Me.txtMemo = New RiverControl.RiverTextBox()
        Me.lblMemo = New System.Windows.Forms.Label()
        Me.btnPayAddSimple = New RiverControl.RiverButton()
        Me.pnlProcessing = New System.Windows.Forms.Panel()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.ProgressBar = New System.Windows.Forms.ProgressBar()
        Me.Label16 = New System.Windows.Forms.Label()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.pnlProduct.SuspendLayout()
        Me.pnlPayment.SuspendLayout()
        Me.pnlProcessing.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(904, 520)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(792, 520)
        '
        'pnlMain
        '
        Me.pnlMain.Location = New System.Drawing.Point(488, 524)
        Me.pnlMain.Size = New System.Drawing.Size(112, 24)
        Me.pnlMain.Visible = False
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.pnlProduct)
        Me.Panel1.Controls.Add(Me.UcSideMemberInfo1)
        Me.Panel1.Controls.Add(Me.pnlPayment)
        Me.Panel1.Location = New System.Drawing.Point(8, 8)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1000, 504)
        Me.Panel1.TabIndex = 3
        '
        'pnlProduct
        '
        Me.pnlProduct.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.pnlProduct.Controls.Add(Me.Label16)
        Me.pnlProduct.Controls.Add(Me.cboShopKey)
        Me.pnlProduct.Controls.Add(Me.lblShopKey)
        Me.pnlProduct.Controls.Add(Me.lblPosModeStatus)
        Me.pnlProduct.Controls.Add(Me.txtUnPayPrice)
        Me.pnlProduct.Controls.Add(Me.Label14)
        Me.pnlProduct.Controls.Add(Me.txtSalePrice)
        Me.pnlProduct.Controls.Add(Me.Label13)
        Me.pnlProduct.Controls.Add(Me.btnNumDelete)
        Me.pnlProduct.Controls.Add(Me.btnNumInit)
        Me.pnlProduct.Controls.Add(Me.btnNum0)
        Me.pnlProduct.Controls.Add(Me.btnNum9)
        Me.pnlProduct.Controls.Add(Me.btnNum8)
        Me.pnlProduct.Controls.Add(Me.Label7)
        Me.pnlProduct.Controls.Add(Me.txtProductPoint)
        Me.pnlProduct.Controls.Add(Me.RcDottedLine3)
        Me.pnlProduct.Controls.Add(Me.txtTakePrice)
        Me.pnlProduct.Controls.Add(Me.btnNum7)
        Me.pnlProduct.Controls.Add(Me.Label4)
        Me.pnlProduct.Controls.Add(Me.Label2)
        Me.pnlProduct.Controls.Add(Me.txtChargePrice)
        Me.pnlProduct.Controls.Add(Me.btnNum6)
        Me.pnlProduct.Controls.Add(Me.chkAutoPointTF)
        Me.pnlProduct.Controls.Add(Me.btnNum5)
        Me.pnlProduct.Controls.Add(Me.chkPointDepositTF)
        Me.pnlProduct.Controls.Add(Me.btnNum4)
        Me.pnlProduct.Controls.Add(Me.txtMemberUsePoint)
        Me.pnlProduct.Controls.Add(Me.btnNum3)
        Me.pnlProduct.Controls.Add(Me.btnCouponApply)
        Me.pnlProduct.Controls.Add(Me.btnNum2)
        Me.pnlProduct.Controls.Add(Me.btnNum1)
        Me.pnlProduct.Controls.Add(Me.txtSumPrice)
        Me.pnlProduct.Controls.Add(Me.Label12)
        Me.pnlProduct.Controls.Add(Me.chkPointUseTF)
        Me.pnlProduct.Controls.Add(Me.Label10)
        Me.pnlProduct.Controls.Add(Me.txtProductTitle)
        Me.pnlProduct.Controls.Add(Me.Label9)
        Me.pnlProduct.Controls.Add(Me.lblFormTitle)
        Me.pnlProduct.Controls.Add(Me.chkPointReqTF)
        Me.pnlProduct.Controls.Add(Me.lblPayPrice)
        Me.pnlProduct.Controls.Add(Me.txtPayPrice)
        Me.pnlProduct.fnSetDiameter = 0
        Me.pnlProduct.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.pnlProduct.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.pnlProduct.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.pnlProduct.Location = New System.Drawing.Point(240, 0)
        Me.pnlProduct.Name = "pnlProduct"
        Me.pnlProduct.Size = New System.Drawing.Size(392, 504)
        Me.pnlProduct.TabIndex = 1
        '
        'cboShopKey
        '
        Me.cboShopKey.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboShopKey.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboShopKey.fnSetDefaultTextColor = True
        Me.cboShopKey.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboShopKey.ItemHeight = 19
        Me.cboShopKey.Location = New System.Drawing.Point(104, 8)
        Me.cboShopKey.Name = "cboShopKey"
        Me.cboShopKey.Size = New System.Drawing.Size(136, 25)
        Me.cboShopKey.TabIndex = 77
        Me.cboShopKey.Visible = False
        '
        'lblShopKey
        '
        Me.lblShopKey.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblShopKey.ForeColor = System.Drawing.Color.DimGray
        Me.lblShopKey.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblShopKey.Location = New System.Drawing.Point(8, 8)
        Me.lblShopKey.Name = "lblShopKey"
        Me.lblShopKey.Size = New System.Drawing.Size(88, 24)
        Me.lblShopKey.TabIndex = 78
        Me.lblShopKey.Text = "매장"
        Me.lblShopKey.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblShopKey.Visible = False
        '
        'lblPosModeStatus
        '
        Me.lblPosModeStatus.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblPosModeStatus.BackColor = System.Drawing.Color.Transparent
        Me.lblPosModeStatus.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.lblPosModeStatus.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblPosModeStatus.Image = My.Resources.Resources.pos_off
        Me.lblPosModeStatus.Location = New System.Drawing.Point(304, 8)
        Me.lblPosModeStatus.Name = "lblPosModeStatus"
        Me.lblPosModeStatus.Size = New System.Drawing.Size(80, 24)
        Me.lblPosModeStatus.TabIndex = 76
        Me.lblPosModeStatus.Text = " "
        Me.lblPosModeStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPosModeStatus.Visible = False
        '
        'txtUnPayPrice
        '
        Me.txtUnPayPrice.BackColor = System.Drawing.Color.AliceBlue
        Me.txtUnPayPrice.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtUnPayPrice.ForeColor = System.Drawing.Color.Black
        Me.txtUnPayPrice.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtUnPayPrice.Location = New System.Drawing.Point(104, 288)
        Me.txtUnPayPrice.MaxLength = 200
        Me.txtUnPayPrice.Name = "txtUnPayPrice"
        Me.txtUnPayPrice.SetBackColor = System.Drawing.Color.AliceBlue
        Me.txtUnPayPrice.SetBackColorChange = False
        Me.txtUnPayPrice.SetEnterToTabTF = False
        Me.txtUnPayPrice.SetForeColor = System.Drawing.Color.Black
        Me.txtUnPayPrice.SetInputAutoComma = True
        Me.txtUnPayPrice.SetInputDecimalPoint = False
        Me.txtUnPayPrice.SetInputMinus = False
        Me.txtUnPayPrice.SetInputNumber = True
        Me.txtUnPayPrice.SetInputPlus = False
        Me.txtUnPayPrice.Size = New System.Drawing.Size(136, 25)
        Me.txtUnPayPrice.TabIndex = 53
        Me.txtUnPayPrice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtUnPayPrice.TextDefault = ""
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label14.ForeColor = System.Drawing.Color.DimGray
        Me.Label14.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label14.Location = New System.Drawing.Point(8, 288)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(88, 24)
        Me.Label14.TabIndex = 52
        Me.Label14.Text = "미납 금액"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtSalePrice
        '
        Me.txtSalePrice.BackColor = System.Drawing.Color.Honeydew
        Me.txtSalePrice.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtSalePrice.ForeColor = System.Drawing.Color.Black
        Me.txtSalePrice.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSalePrice.Location = New System.Drawing.Point(104, 256)
        Me.txtSalePrice.MaxLength = 200
        Me.txtSalePrice.Name = "txtSalePrice"
        Me.txtSalePrice.SetBackColor = System.Drawing.Color.Honeydew
        Me.txtSalePrice.SetBackColorChange = False
        Me.txtSalePrice.SetEnterToTabTF = False
        Me.txtSalePrice.SetForeColor = System.Drawing.Color.Black
        Me.txtSalePrice.SetInputAutoComma = True
        Me.txtSalePrice.SetInputDecimalPoint = False
        Me.txtSalePrice.SetInputMinus = False
        Me.txtSalePrice.SetInputNumber = True
        Me.txtSalePrice.SetInputPlus = False
        Me.txtSalePrice.Size = New System.Drawing.Size(136, 25)
        Me.txtSalePrice.TabIndex = 51
        Me.txtSalePrice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSalePrice.TextDefault = ""
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label13.ForeColor = System.Drawing.Color.DimGray
        Me.Label13.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label13.Location = New System.Drawing.Point(8, 256)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(88, 24)
        Me.Label13.TabIndex = 50
        Me.Label13.Text = "할인 금액"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnNumDelete
        '
        Me.btnNumDelete.Font = New System.Drawing.Font("맑은 고딕", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnNumDelete.ForeColor = System.Drawing.Color.Black
        Me.btnNumDelete.Image = My.Resources.Resources.delete_key
        Me.btnNumDelete.Location = New System.Drawing.Point(320, 152)
        Me.btnNumDelete.Name = "btnNumDelete"
        Me.btnNumDelete.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Yellow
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
        Me.btnNumDelete.Size = New System.Drawing.Size(64, 40)
        Me.btnNumDelete.TabIndex = 49
        Me.btnNumDelete.Text = " "
        Me.btnNumDelete.UseVisualStyleBackColor = True
        '
        'btnNumInit
        '
        Me.btnNumInit.Font = New System.Drawing.Font("맑은 고딕", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnNumInit.ForeColor = System.Drawing.Color.OrangeRed
        Me.btnNumInit.Location = New System.Drawing.Point(320, 104)
        Me.btnNumInit.Name = "btnNumInit"
        Me.btnNumInit.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Yellow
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
        Me.btnNumInit.Size = New System.Drawing.Size(64, 40)
        Me.btnNumInit.TabIndex = 48
        Me.btnNumInit.Text = "초기화"
        Me.btnNumInit.UseVisualStyleBackColor = True
        '
        'btnNum0
        '
        Me.btnNum0.Font = New System.Drawing.Font("맑은 고딕", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnNum0.ForeColor = System.Drawing.Color.Black
        Me.btnNum0.Location = New System.Drawing.Point(320, 200)
        Me.btnNum0.Name = "btnNum0"
        Me.btnNum0.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Yellow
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
        Me.btnNum0.Size = New System.Drawing.Size(64, 40)
        Me.btnNum0.TabIndex = 47
        Me.btnNum0.Text = "0"
        Me.btnNum0.UseVisualStyleBackColor = True
        '
        'btnNum9
        '
        Me.btnNum9.Font = New System.Drawing.Font("맑은 고딕", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnNum9.ForeColor = System.Drawing.Color.Black
        Me.btnNum9.Location = New System.Drawing.Point(248, 200)
        Me.btnNum9.Name = "btnNum9"
        Me.btnNum9.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Yellow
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
        Me.btnNum9.Size = New System.Drawing.Size(64, 40)
        Me.btnNum9.TabIndex = 46
        Me.btnNum9.Text = "9"
        Me.btnNum9.UseVisualStyleBackColor = True
        '
        'btnNum8
        '
        Me.btnNum8.Font = New System.Drawing.Font("맑은 고딕", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnNum8.ForeColor = System.Drawing.Color.Black
        Me.btnNum8.Location = New System.Drawing.Point(176, 200)
        Me.btnNum8.Name = "btnNum8"
        Me.btnNum8.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Yellow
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
        Me.btnNum8.Size = New System.Drawing.Size(64, 40)
        Me.btnNum8.TabIndex = 45
        Me.btnNum8.Text = "8"
        Me.btnNum8.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.White
        Me.Label7.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label7.Location = New System.Drawing.Point(8, 440)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(136, 24)
        Me.Label7.TabIndex = 43
        Me.Label7.Text = "거스름돈 계산기"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtProductPoint
        '
        Me.txtProductPoint.BackColor = System.Drawing.Color.White
        Me.txtProductPoint.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtProductPoint.ForeColor = System.Drawing.Color.Black
        Me.txtProductPoint.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtProductPoint.Location = New System.Drawing.Point(104, 384)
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
        Me.txtProductPoint.Size = New System.Drawing.Size(136, 25)
        Me.txtProductPoint.TabIndex = 15
        Me.txtProductPoint.Text = "0"
        Me.txtProductPoint.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtProductPoint.TextDefault = ""
        '
        'RcDottedLine3
        '
        Me.RcDottedLine3.BackColor = System.Drawing.Color.Transparent
        Me.RcDottedLine3.BackgroundImage = CType(resources.GetObject("RcDottedLine3.BackgroundImage"), System.Drawing.Image)
        Me.RcDottedLine3.Location = New System.Drawing.Point(8, 424)
        Me.RcDottedLine3.Name = "RcDottedLine3"
        Me.RcDottedLine3.Size = New System.Drawing.Size(376, 9)
        Me.RcDottedLine3.TabIndex = 42
        Me.RcDottedLine3.TabStop = False
        '
        'txtTakePrice
        '
        Me.txtTakePrice.BackColor = System.Drawing.Color.White
        Me.txtTakePrice.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtTakePrice.ForeColor = System.Drawing.Color.Black
        Me.txtTakePrice.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtTakePrice.Location = New System.Drawing.Point(104, 471)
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
        Me.txtTakePrice.Size = New System.Drawing.Size(136, 25)
        Me.txtTakePrice.TabIndex = 45
        Me.txtTakePrice.Text = "0"
        Me.txtTakePrice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTakePrice.TextDefault = ""
        '
        'btnNum7
        '
        Me.btnNum7.Font = New System.Drawing.Font("맑은 고딕", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnNum7.ForeColor = System.Drawing.Color.Black
        Me.btnNum7.Location = New System.Drawing.Point(104, 200)
        Me.btnNum7.Name = "btnNum7"
        Me.btnNum7.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Yellow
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
        Me.btnNum7.Size = New System.Drawing.Size(64, 40)
        Me.btnNum7.TabIndex = 44
        Me.btnNum7.Text = "7"
        Me.btnNum7.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label4.ForeColor = System.Drawing.Color.DimGray
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.Location = New System.Drawing.Point(8, 471)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(88, 24)
        Me.Label4.TabIndex = 44
        Me.Label4.Text = "받은 금액"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.ForeColor = System.Drawing.Color.DimGray
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Location = New System.Drawing.Point(8, 384)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(88, 24)
        Me.Label2.TabIndex = 14
        Me.Label2.Text = "적립 포인트"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtChargePrice
        '
        Me.txtChargePrice.BackColor = System.Drawing.Color.AliceBlue
        Me.txtChargePrice.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtChargePrice.ForeColor = System.Drawing.Color.DodgerBlue
        Me.txtChargePrice.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtChargePrice.Location = New System.Drawing.Point(248, 472)
        Me.txtChargePrice.Name = "txtChargePrice"
        Me.txtChargePrice.Size = New System.Drawing.Size(136, 23)
        Me.txtChargePrice.TabIndex = 47
        Me.txtChargePrice.Text = "0"
        Me.txtChargePrice.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnNum6
        '
        Me.btnNum6.Font = New System.Drawing.Font("맑은 고딕", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnNum6.ForeColor = System.Drawing.Color.Black
        Me.btnNum6.Location = New System.Drawing.Point(248, 152)
        Me.btnNum6.Name = "btnNum6"
        Me.btnNum6.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Yellow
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
        Me.btnNum6.Size = New System.Drawing.Size(64, 40)
        Me.btnNum6.TabIndex = 43
        Me.btnNum6.Text = "6"
        Me.btnNum6.UseVisualStyleBackColor = True
        '
        'chkAutoPointTF
        '
        Me.chkAutoPointTF.BackColor = System.Drawing.Color.Transparent
        Me.chkAutoPointTF.Checked = True
        Me.chkAutoPointTF.EventEnabled = True
        Me.chkAutoPointTF.fnGetText = "자동"
        Me.chkAutoPointTF.Location = New System.Drawing.Point(320, 384)
        Me.chkAutoPointTF.Name = "chkAutoPointTF"
        Me.chkAutoPointTF.Size = New System.Drawing.Size(56, 24)
        Me.chkAutoPointTF.TabIndex = 17
        '
        'btnNum5
        '
        Me.btnNum5.Font = New System.Drawing.Font("맑은 고딕", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnNum5.ForeColor = System.Drawing.Color.Black
        Me.btnNum5.Location = New System.Drawing.Point(176, 152)
        Me.btnNum5.Name = "btnNum5"
        Me.btnNum5.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Yellow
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
        Me.btnNum5.Size = New System.Drawing.Size(64, 40)
        Me.btnNum5.TabIndex = 42
        Me.btnNum5.Text = "5"
        Me.btnNum5.UseVisualStyleBackColor = True
        '
        'chkPointDepositTF
        '
        Me.chkPointDepositTF.BackColor = System.Drawing.Color.Transparent
        Me.chkPointDepositTF.Checked = True
        Me.chkPointDepositTF.EventEnabled = True
        Me.chkPointDepositTF.fnGetText = "적립"
        Me.chkPointDepositTF.Location = New System.Drawing.Point(248, 384)
        Me.chkPointDepositTF.Name = "chkPointDepositTF"
        Me.chkPointDepositTF.Size = New System.Drawing.Size(88, 24)
        Me.chkPointDepositTF.TabIndex = 16
        '
        'btnNum4
        '
        Me.btnNum4.Font = New System.Drawing.Font("맑은 고딕", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnNum4.ForeColor = System.Drawing.Color.Black
        Me.btnNum4.Location = New System.Drawing.Point(104, 152)
        Me.btnNum4.Name = "btnNum4"
        Me.btnNum4.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Yellow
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
        Me.btnNum4.Size = New System.Drawing.Size(64, 40)
        Me.btnNum4.TabIndex = 41
        Me.btnNum4.Text = "4"
        Me.btnNum4.UseVisualStyleBackColor = True
        '
        'txtMemberUsePoint
        '
        Me.txtMemberUsePoint.BackColor = System.Drawing.Color.White
        Me.txtMemberUsePoint.Enabled = False
        Me.txtMemberUsePoint.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtMemberUsePoint.ForeColor = System.Drawing.Color.Black
        Me.txtMemberUsePoint.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtMemberUsePoint.Location = New System.Drawing.Point(104, 320)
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
        Me.txtMemberUsePoint.Size = New System.Drawing.Size(136, 25)
        Me.txtMemberUsePoint.TabIndex = 10
        Me.txtMemberUsePoint.Text = "0"
        Me.txtMemberUsePoint.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtMemberUsePoint.TextDefault = ""
        '
        'btnNum3
        '
        Me.btnNum3.Font = New System.Drawing.Font("맑은 고딕", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnNum3.ForeColor = System.Drawing.Color.Black
        Me.btnNum3.Location = New System.Drawing.Point(248, 104)
        Me.btnNum3.Name = "btnNum3"
        Me.btnNum3.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Yellow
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
        Me.btnNum3.Size = New System.Drawing.Size(64, 40)
        Me.btnNum3.TabIndex = 40
        Me.btnNum3.Text = "3"
        Me.btnNum3.UseVisualStyleBackColor = True
        '
        'btnCouponApply
        '
        Me.btnCouponApply.ForeColor = System.Drawing.Color.Black
        Me.btnCouponApply.Location = New System.Drawing.Point(248, 72)
        Me.btnCouponApply.Name = "btnCouponApply"
        Me.btnCouponApply.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Yellow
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
        Me.btnCouponApply.Size = New System.Drawing.Size(136, 24)
        Me.btnCouponApply.TabIndex = 3
        Me.btnCouponApply.Text = "할인쿠폰 사용"
        Me.btnCouponApply.UseVisualStyleBackColor = True
        '
        'btnNum2
        '
        Me.btnNum2.Font = New System.Drawing.Font("맑은 고딕", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnNum2.ForeColor = System.Drawing.Color.Black
        Me.btnNum2.Location = New System.Drawing.Point(176, 104)
        Me.btnNum2.Name = "btnNum2"
        Me.btnNum2.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Yellow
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
        Me.btnNum2.Size = New System.Drawing.Size(64, 40)
        Me.btnNum2.TabIndex = 39
        Me.btnNum2.Text = "2"
        Me.btnNum2.UseVisualStyleBackColor = True
        '
        'btnNum1
        '
        Me.btnNum1.Font = New System.Drawing.Font("맑은 고딕", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnNum1.ForeColor = System.Drawing.Color.Black
        Me.btnNum1.Location = New System.Drawing.Point(104, 104)
        Me.btnNum1.Name = "btnNum1"
        Me.btnNum1.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Yellow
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
        Me.btnNum1.Size = New System.Drawing.Size(64, 40)
        Me.btnNum1.TabIndex = 38
        Me.btnNum1.Text = "1"
        Me.btnNum1.UseVisualStyleBackColor = True
        '
        'txtSumPrice
        '
        Me.txtSumPrice.BackColor = System.Drawing.Color.White
        Me.txtSumPrice.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtSumPrice.ForeColor = System.Drawing.Color.Black
        Me.txtSumPrice.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSumPrice.Location = New System.Drawing.Point(104, 72)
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
        Me.txtSumPrice.Size = New System.Drawing.Size(136, 25)
        Me.txtSumPrice.TabIndex = 37
        Me.txtSumPrice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSumPrice.TextDefault = ""
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label12.ForeColor = System.Drawing.Color.DimGray
        Me.Label12.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label12.Location = New System.Drawing.Point(8, 320)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(88, 24)
        Me.Label12.TabIndex = 9
        Me.Label12.Text = "포인트 사용"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkPointUseTF
        '
        Me.chkPointUseTF.BackColor = System.Drawing.Color.Transparent
        Me.chkPointUseTF.Checked = False
        Me.chkPointUseTF.EventEnabled = True
        Me.chkPointUseTF.fnGetText = "사용"
        Me.chkPointUseTF.Location = New System.Drawing.Point(248, 320)
        Me.chkPointUseTF.Name = "chkPointUseTF"
        Me.chkPointUseTF.Size = New System.Drawing.Size(120, 24)
        Me.chkPointUseTF.TabIndex = 11
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label10.ForeColor = System.Drawing.Color.DimGray
        Me.Label10.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label10.Location = New System.Drawing.Point(8, 72)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(88, 24)
        Me.Label10.TabIndex = 36
        Me.Label10.Text = "매출 금액"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtProductTitle
        '
        Me.txtProductTitle.BackColor = System.Drawing.Color.White
        Me.txtProductTitle.ForeColor = System.Drawing.Color.Black
        Me.txtProductTitle.Location = New System.Drawing.Point(104, 40)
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
        Me.txtProductTitle.Size = New System.Drawing.Size(280, 25)
        Me.txtProductTitle.TabIndex = 35
        Me.txtProductTitle.TextDefault = ""
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label9.ForeColor = System.Drawing.Color.DimGray
        Me.Label9.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label9.Location = New System.Drawing.Point(8, 40)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(88, 24)
        Me.Label9.TabIndex = 34
        Me.Label9.Text = "내역"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.lblFormTitle.Size = New System.Drawing.Size(232, 23)
        Me.lblFormTitle.TabIndex = 6
        Me.lblFormTitle.Text = "매출 내역"
        Me.lblFormTitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkPointReqTF
        '
        Me.chkPointReqTF.BackColor = System.Drawing.Color.Transparent
        Me.chkPointReqTF.Checked = False
        Me.chkPointReqTF.EventEnabled = True
        Me.chkPointReqTF.fnGetText = "적립 요청 전송"
        Me.chkPointReqTF.Location = New System.Drawing.Point(248, 384)
        Me.chkPointReqTF.Name = "chkPointReqTF"
        Me.chkPointReqTF.Size = New System.Drawing.Size(120, 24)
        Me.chkPointReqTF.TabIndex = 53
        Me.chkPointReqTF.Visible = False
        '
        'lblPayPrice
        '
        Me.lblPayPrice.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblPayPrice.ForeColor = System.Drawing.Color.DimGray
        Me.lblPayPrice.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPayPrice.Location = New System.Drawing.Point(8, 352)
        Me.lblPayPrice.Name = "lblPayPrice"
        Me.lblPayPrice.Size = New System.Drawing.Size(88, 24)
        Me.lblPayPrice.TabIndex = 12
        Me.lblPayPrice.Text = "결제할 금액"
        Me.lblPayPrice.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPayPrice
        '
        Me.txtPayPrice.BackColor = System.Drawing.Color.LavenderBlush
        Me.txtPayPrice.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtPayPrice.ForeColor = System.Drawing.Color.OrangeRed
        Me.txtPayPrice.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtPayPrice.Location = New System.Drawing.Point(104, 352)
        Me.txtPayPrice.Name = "txtPayPrice"
        Me.txtPayPrice.Size = New System.Drawing.Size(136, 24)
        Me.txtPayPrice.TabIndex = 13
        Me.txtPayPrice.Text = "0"
        Me.txtPayPrice.TextAlign = System.Drawing.ContentAlignment.MiddleRight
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
        Me.UcSideMemberInfo1.Size = New System.Drawing.Size(232, 504)
        Me.UcSideMemberInfo1.TabIndex = 2
        '
        'pnlPayment
        '
        Me.pnlPayment.Controls.Add(Me.Label5)
        Me.pnlPayment.Controls.Add(Me.chkSameSellDateTF)
        Me.pnlPayment.Controls.Add(Me.cboCashReceiptConsumer)
        Me.pnlPayment.Controls.Add(Me.btnPayMethod4)
        Me.pnlPayment.Controls.Add(Me.btnPayMethod3)
        Me.pnlPayment.Controls.Add(Me.btnPayMethod2)
        Me.pnlPayment.Controls.Add(Me.btnPayMethod1)
        Me.pnlPayment.Controls.Add(Me.Label8)
        Me.pnlPayment.Controls.Add(Me.cboCreditInstall)
        Me.pnlPayment.Controls.Add(Me.chkEReceiptTF)
        Me.pnlPayment.Controls.Add(Me.dtpSellDate)
        Me.pnlPayment.Controls.Add(Me.Label18)
        Me.pnlPayment.Controls.Add(Me.RcDottedLine2)
        Me.pnlPayment.Controls.Add(Me.chkTaxReceiptTF)
        Me.pnlPayment.Controls.Add(Me.Label6)
        Me.pnlPayment.Controls.Add(Me.Label3)
        Me.pnlPayment.Controls.Add(Me.Label1)
        Me.pnlPayment.Controls.Add(Me.chkPrintTF)
        Me.pnlPayment.Controls.Add(Me.chkCashReceiptTF)
        Me.pnlPayment.Controls.Add(Me.cboBank)
        Me.pnlPayment.Controls.Add(Me.cboPaymentUserName)
        Me.pnlPayment.Controls.Add(Me.lblPaymentUserName)
        Me.pnlPayment.Controls.Add(Me.chkCashCreditTF)
        Me.pnlPayment.Controls.Add(Me.lblPayTitle)
        Me.pnlPayment.Controls.Add(Me.dtpPayDate)
        Me.pnlPayment.Controls.Add(Me.lblPayDate)
        Me.pnlPayment.Controls.Add(Me.lblPayMethod)
        Me.pnlPayment.Controls.Add(Me.txtMemo)
        Me.pnlPayment.Controls.Add(Me.lblMemo)
        Me.pnlPayment.Dock = System.Windows.Forms.DockStyle.Right
        Me.pnlPayment.fnSetDiameter = 0
        Me.pnlPayment.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.pnlPayment.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.pnlPayment.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.pnlPayment.Location = New System.Drawing.Point(640, 0)
        Me.pnlPayment.Name = "pnlPayment"
        Me.pnlPayment.Size = New System.Drawing.Size(360, 504)
        Me.pnlPayment.TabIndex = 0
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label5.ForeColor = System.Drawing.Color.DimGray
        Me.Label5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.Location = New System.Drawing.Point(8, 104)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(88, 24)
        Me.Label5.TabIndex = 60
        Me.Label5.Text = "할부"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkSameSellDateTF
        '
        Me.chkSameSellDateTF.BackColor = System.Drawing.Color.Transparent
        Me.chkSameSellDateTF.Checked = True
        Me.chkSameSellDateTF.EventEnabled = True
        Me.chkSameSellDateTF.fnGetText = "판매일과 같음"
        Me.chkSameSellDateTF.Location = New System.Drawing.Point(232, 168)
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
        Me.cboCashReceiptConsumer.Location = New System.Drawing.Point(232, 440)
        Me.cboCashReceiptConsumer.Name = "cboCashReceiptConsumer"
        Me.cboCashReceiptConsumer.Size = New System.Drawing.Size(120, 25)
        Me.cboCashReceiptConsumer.TabIndex = 58
        Me.cboCashReceiptConsumer.Visible = False
        '
        'btnPayMethod4
        '
        Me.btnPayMethod4.ForeColor = System.Drawing.Color.White
        Me.btnPayMethod4.Location = New System.Drawing.Point(296, 40)
        Me.btnPayMethod4.Name = "btnPayMethod4"
        Me.btnPayMethod4.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Gray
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
        Me.btnPayMethod3.Location = New System.Drawing.Point(232, 40)
        Me.btnPayMethod3.Name = "btnPayMethod3"
        Me.btnPayMethod3.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Gray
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
        Me.btnPayMethod2.Location = New System.Drawing.Point(168, 40)
        Me.btnPayMethod2.Name = "btnPayMethod2"
        Me.btnPayMethod2.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Gray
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
        Me.btnPayMethod1.Location = New System.Drawing.Point(104, 40)
        Me.btnPayMethod1.Name = "btnPayMethod1"
        Me.btnPayMethod1.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Gray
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
        Me.Label8.Location = New System.Drawing.Point(8, 72)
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
        Me.cboCreditInstall.Location = New System.Drawing.Point(104, 104)
        Me.cboCreditInstall.Name = "cboCreditInstall"
        Me.cboCreditInstall.Size = New System.Drawing.Size(120, 25)
        Me.cboCreditInstall.TabIndex = 23
        '
        'chkEReceiptTF
        '
        Me.chkEReceiptTF.BackColor = System.Drawing.Color.Transparent
        Me.chkEReceiptTF.Checked = False
        Me.chkEReceiptTF.EventEnabled = True
        Me.chkEReceiptTF.fnGetText = "전자영수증"
        Me.chkEReceiptTF.Location = New System.Drawing.Point(232, 472)
        Me.chkEReceiptTF.Name = "chkEReceiptTF"
        Me.chkEReceiptTF.Size = New System.Drawing.Size(120, 24)
        Me.chkEReceiptTF.TabIndex = 52
        '
        'dtpSellDate
        '
        Me.dtpSellDate.CustomFormat = "yyyy-MM-dd HH:mm"
        Me.dtpSellDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpSellDate.Location = New System.Drawing.Point(104, 136)
        Me.dtpSellDate.Name = "dtpSellDate"
        Me.dtpSellDate.Size = New System.Drawing.Size(120, 25)
        Me.dtpSellDate.TabIndex = 25
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label18.ForeColor = System.Drawing.Color.DimGray
        Me.Label18.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label18.Location = New System.Drawing.Point(8, 136)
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
        Me.RcDottedLine2.Location = New System.Drawing.Point(8, 392)
        Me.RcDottedLine2.Name = "RcDottedLine2"
        Me.RcDottedLine2.Size = New System.Drawing.Size(344, 9)
        Me.RcDottedLine2.TabIndex = 34
        Me.RcDottedLine2.TabStop = False
        '
        'chkTaxReceiptTF
        '
        Me.chkTaxReceiptTF.BackColor = System.Drawing.Color.Transparent
        Me.chkTaxReceiptTF.Checked = False
        Me.chkTaxReceiptTF.EventEnabled = True
        Me.chkTaxReceiptTF.fnGetText = "세금계산서"
        Me.chkTaxReceiptTF.Location = New System.Drawing.Point(232, 440)
        Me.chkTaxReceiptTF.Name = "chkTaxReceiptTF"
        Me.chkTaxReceiptTF.Size = New System.Drawing.Size(120, 24)
        Me.chkTaxReceiptTF.TabIndex = 39
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label6.ForeColor = System.Drawing.Color.DimGray
        Me.Label6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label6.Location = New System.Drawing.Point(8, 408)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(88, 24)
        Me.Label6.TabIndex = 35
        Me.Label6.Text = "외상"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label3.ForeColor = System.Drawing.Color.DimGray
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(8, 440)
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
        Me.Label1.Location = New System.Drawing.Point(8, 472)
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
        Me.chkPrintTF.Location = New System.Drawing.Point(104, 472)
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
        Me.chkCashReceiptTF.Location = New System.Drawing.Point(104, 440)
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
        Me.cboBank.Location = New System.Drawing.Point(104, 72)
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
        Me.cboPaymentUserName.Location = New System.Drawing.Point(104, 200)
        Me.cboPaymentUserName.Name = "cboPaymentUserName"
        Me.cboPaymentUserName.Size = New System.Drawing.Size(120, 25)
        Me.cboPaymentUserName.TabIndex = 31
        '
        'lblPaymentUserName
        '
        Me.lblPaymentUserName.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblPaymentUserName.ForeColor = System.Drawing.Color.DimGray
        Me.lblPaymentUserName.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPaymentUserName.Location = New System.Drawing.Point(8, 200)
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
        Me.chkCashCreditTF.fnGetText = "외상 거래"
        Me.chkCashCreditTF.Location = New System.Drawing.Point(104, 408)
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
        'dtpPayDate
        '
        Me.dtpPayDate.CustomFormat = "yyyy-MM-dd HH:mm"
        Me.dtpPayDate.Enabled = False
        Me.dtpPayDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpPayDate.Location = New System.Drawing.Point(104, 168)
        Me.dtpPayDate.Name = "dtpPayDate"
        Me.dtpPayDate.Size = New System.Drawing.Size(120, 25)
        Me.dtpPayDate.TabIndex = 28
        '
        'lblPayDate
        '
        Me.lblPayDate.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblPayDate.ForeColor = System.Drawing.Color.DimGray
        Me.lblPayDate.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPayDate.Location = New System.Drawing.Point(8, 168)
        Me.lblPayDate.Name = "lblPayDate"
        Me.lblPayDate.Size = New System.Drawing.Size(88, 24)
        Me.lblPayDate.TabIndex = 27
        Me.lblPayDate.Text = "납부 일자"
        Me.lblPayDate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPayMethod
        '
        Me.lblPayMethod.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblPayMethod.ForeColor = System.Drawing.Color.DimGray
        Me.lblPayMethod.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPayMethod.Location = New System.Drawing.Point(8, 40)
        Me.lblPayMethod.Name = "lblPayMethod"
        Me.lblPayMethod.Size = New System.Drawing.Size(88, 24)
        Me.lblPayMethod.TabIndex = 19
        Me.lblPayMethod.Text = "납부 방법"
        Me.lblPayMethod.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMemo
        '
        Me.txtMemo.AcceptsReturn = True
        Me.txtMemo.BackColor = System.Drawing.Color.White
        Me.txtMemo.ForeColor = System.Drawing.Color.Black
        Me.txtMemo.Location = New System.Drawing.Point(104, 232)
        Me.txtMemo.MaxLength = 500
        Me.txtMemo.Multiline = True
        Me.txtMemo.Name = "txtMemo"
        Me.txtMemo.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtMemo.SetBackColor = System.Drawing.Color.White
        Me.txtMemo.SetBackColorChange = True
        Me.txtMemo.SetEnterToTabTF = False
        Me.txtMemo.SetForeColor = System.Drawing.Color.Black
        Me.txtMemo.SetInputAutoComma = False
        Me.txtMemo.SetInputDecimalPoint = False
        Me.txtMemo.SetInputMinus = False
        Me.txtMemo.SetInputNumber = False
        Me.txtMemo.SetInputPlus = False
        Me.txtMemo.Size = New System.Drawing.Size(248, 152)
        Me.txtMemo.TabIndex = 33
        Me.txtMemo.TextDefault = ""
        '
        'lblMemo
        '
        Me.lblMemo.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblMemo.ForeColor = System.Drawing.Color.DimGray
        Me.lblMemo.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMemo.Location = New System.Drawing.Point(8, 232)
        Me.lblMemo.Name = "lblMemo"
        Me.lblMemo.Size = New System.Drawing.Size(88, 24)
        Me.lblMemo.TabIndex = 32
        Me.lblMemo.Text = "납부 메모"
        Me.lblMemo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnPayAddSimple
        '
        Me.btnPayAddSimple.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPayAddSimple.BackColor = System.Drawing.Color.White
        Me.btnPayAddSimple.ForeColor = System.Drawing.Color.White
        Me.btnPayAddSimple.Location = New System.Drawing.Point(680, 520)
        Me.btnPayAddSimple.Name = "btnPayAddSimple"
        Me.btnPayAddSimple.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Blue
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
        Me.btnPayAddSimple.TabIndex = 10
        Me.btnPayAddSimple.Text = "상품 판매 등록"
        Me.btnPayAddSimple.UseVisualStyleBackColor = False
        '
        'pnlProcessing
        '
        Me.pnlProcessing.Controls.Add(Me.Label15)
        Me.pnlProcessing.Controls.Add(Me.Label11)
        Me.pnlProcessing.Controls.Add(Me.ProgressBar)
        Me.pnlProcessing.Location = New System.Drawing.Point(8, 520)
        Me.pnlProcessing.Name = "pnlProcessing"
        Me.pnlProcessing.Size = New System.Drawing.Size(504, 272)
        Me.pnlProcessing.TabIndex = 11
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
        'Label11
        '
        Me.Label11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label11.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label11.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label11.Location = New System.Drawing.Point(80, 72)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(344, 72)
        Me.Label11.TabIndex = 68
        Me.Label11.Text = "결제중"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.ForeColor = System.Drawing.Color.OrangeRed
        Me.Label16.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label16.Location = New System.Drawing.Point(248, 352)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(120, 24)
        Me.Label16.TabIndex = 79
        Me.Label16.Text = "(VAT 포함)"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmMemberPaymentAddSimple
        '
        Me.ClientSize = New System.Drawing.Size(1016, 560)
        Me.Controls.Add(Me.pnlProcessing)
        Me.Controls.Add(Me.btnPayAddSimple)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Sizable
        Me.MaximizeBox = True
        Me.MinimizeBox = True
        Me.Name = "frmMemberPaymentAddSimple"
        Me.Text = "매출 등록"
        Me.Controls.SetChildIndex(Me.pnlMain, 0)
        Me.Controls.SetChildIndex(Me.btnOk, 0)
        Me.Controls.SetChildIndex(Me.btnCancel, 0)
        Me.Controls.SetChildIndex(Me.Panel1, 0)
        Me.Controls.SetChildIndex(Me.btnPayAddSimple, 0)
        Me.Controls.SetChildIndex(Me.pnlProcessing, 0)
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.pnlProduct.ResumeLayout(False)
        Me.pnlProduct.PerformLayout()
        Me.pnlPayment.ResumeLayout(False)
        Me.pnlPayment.PerformLayout()
        Me.pnlProcessing.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
