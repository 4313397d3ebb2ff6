<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMemberPaymentAddServiceNew
    Inherits RenriLia.frm00ShowDialog

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.pnlProduct = New RiverControl.RiverPanel()
        Me.cboShopKey = New RiverControl.RiverCombo()
        Me.lblPosModeStatus = New System.Windows.Forms.Label()
        Me.btnDiscountInit = New RiverControl.RiverButton()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtUnCollectPrice = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtSalePrice = New System.Windows.Forms.Label()
        Me.btnCouponApply = New RiverControl.RiverButton()
        Me.btnDiscountApply = New RiverControl.RiverButton()
        Me.lblPayPrice = New System.Windows.Forms.Label()
        Me.txtPayPrice = New System.Windows.Forms.Label()
        Me.btnProductType3 = New RiverControl.RiverButton()
        Me.btnProductType2 = New RiverControl.RiverButton()
        Me.btnProductType1 = New RiverControl.RiverButton()
        Me.RiverPanel3 = New RiverControl.RiverPanel()
        Me.pnlCategory = New System.Windows.Forms.FlowLayoutPanel()
        Me.btnConfigProductAdd = New RiverControl.RiverButton()
        Me.txtSearchKeyword = New RiverControl.RiverTextBox()
        Me.btnKeywordSearch = New RiverControl.RiverButton()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.RiverPanel1 = New RiverControl.RiverPanel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.piSelected = New RenriLia.ucProductItem()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.dtpStartDate = New System.Windows.Forms.DateTimePicker()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.nudLimitTime = New System.Windows.Forms.NumericUpDown()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.nudLimitCount = New System.Windows.Forms.NumericUpDown()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.dtpLimitDate = New System.Windows.Forms.DateTimePicker()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.RiverPanel2 = New RiverControl.RiverPanel()
        Me.pnlMenu = New System.Windows.Forms.FlowLayoutPanel()
        Me.pnlTooManyProduct = New System.Windows.Forms.Panel()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.lblFormTitle = New System.Windows.Forms.Label()
        Me.UcSideMemberInfo1 = New RenriLia.ucSideMemberInfo()
        Me.pnlProcessing = New System.Windows.Forms.Panel()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.ProgressBar = New System.Windows.Forms.ProgressBar()
        Me.pnlProcessingInnoPay = New System.Windows.Forms.Panel()
        Me.btnTranCancelReq = New RiverControl.RiverButton()
        Me.btnTranProcess = New RiverControl.RiverButton()
        Me.btnInnoPayUrl = New RiverControl.RiverButton()
        Me.lblPayExpDate = New System.Windows.Forms.Label()
        Me.lblInnoPayMessage = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.txtInnoPayProduct = New System.Windows.Forms.Label()
        Me.TimerInnoPay = New System.Windows.Forms.Timer(Me.components)
        CType(dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.pnlProduct.SuspendLayout()
        Me.RiverPanel3.SuspendLayout()
        Me.RiverPanel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.nudLimitTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudLimitCount, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RiverPanel2.SuspendLayout()
        Me.pnlTooManyProduct.SuspendLayout()
        Me.pnlProcessing.SuspendLayout()
        Me.pnlProcessingInnoPay.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(1000, 648)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(888, 648)
        Me.btnOk.Text = "다음"
        '
        'pnlMain
        '
        Me.pnlMain.Location = New System.Drawing.Point(688, 656)
        Me.pnlMain.Size = New System.Drawing.Size(128, 24)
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
        Me.Panel1.Size = New System.Drawing.Size(1096, 632)
        Me.Panel1.TabIndex = 4
        '
        'pnlProduct
        '
        Me.pnlProduct.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlProduct.Controls.Add(Me.cboShopKey)
        Me.pnlProduct.Controls.Add(Me.lblPosModeStatus)
        Me.pnlProduct.Controls.Add(Me.btnDiscountInit)
        Me.pnlProduct.Controls.Add(Me.Label5)
        Me.pnlProduct.Controls.Add(Me.txtUnCollectPrice)
        Me.pnlProduct.Controls.Add(Me.Label6)
        Me.pnlProduct.Controls.Add(Me.txtSalePrice)
        Me.pnlProduct.Controls.Add(Me.btnCouponApply)
        Me.pnlProduct.Controls.Add(Me.btnDiscountApply)
        Me.pnlProduct.Controls.Add(Me.lblPayPrice)
        Me.pnlProduct.Controls.Add(Me.txtPayPrice)
        Me.pnlProduct.Controls.Add(Me.btnProductType3)
        Me.pnlProduct.Controls.Add(Me.btnProductType2)
        Me.pnlProduct.Controls.Add(Me.btnProductType1)
        Me.pnlProduct.Controls.Add(Me.RiverPanel3)
        Me.pnlProduct.Controls.Add(Me.btnConfigProductAdd)
        Me.pnlProduct.Controls.Add(Me.txtSearchKeyword)
        Me.pnlProduct.Controls.Add(Me.btnKeywordSearch)
        Me.pnlProduct.Controls.Add(Me.Label2)
        Me.pnlProduct.Controls.Add(Me.RiverPanel1)
        Me.pnlProduct.Controls.Add(Me.RiverPanel2)
        Me.pnlProduct.Controls.Add(Me.lblFormTitle)
        Me.pnlProduct.fnSetDiameter = 0
        Me.pnlProduct.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.pnlProduct.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.pnlProduct.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.pnlProduct.Location = New System.Drawing.Point(240, 0)
        Me.pnlProduct.Name = "pnlProduct"
        Me.pnlProduct.Size = New System.Drawing.Size(856, 632)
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
        Me.cboShopKey.Size = New System.Drawing.Size(220, 25)
        Me.cboShopKey.TabIndex = 76
        Me.cboShopKey.Visible = False
        '
        'lblPosModeStatus
        '
        Me.lblPosModeStatus.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblPosModeStatus.BackColor = System.Drawing.Color.Transparent
        Me.lblPosModeStatus.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.lblPosModeStatus.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblPosModeStatus.Image = My.Resources.Resources.pos_off
        Me.lblPosModeStatus.Location = New System.Drawing.Point(769, 8)
        Me.lblPosModeStatus.Name = "lblPosModeStatus"
        Me.lblPosModeStatus.Size = New System.Drawing.Size(80, 24)
        Me.lblPosModeStatus.TabIndex = 75
        Me.lblPosModeStatus.Text = " "
        Me.lblPosModeStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPosModeStatus.Visible = False
        '
        'btnDiscountInit
        '
        Me.btnDiscountInit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDiscountInit.ForeColor = System.Drawing.Color.Black
        Me.btnDiscountInit.Location = New System.Drawing.Point(768, 488)
        Me.btnDiscountInit.Name = "btnDiscountInit"
        Me.btnDiscountInit.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Flat_Rounding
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
        Me.btnDiscountInit.TabIndex = 74
        Me.btnDiscountInit.Text = "초기화"
        Me.btnDiscountInit.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label5.BackColor = System.Drawing.Color.AliceBlue
        Me.Label5.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Label5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.Location = New System.Drawing.Point(394, 488)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(34, 24)
        Me.Label5.TabIndex = 73
        Me.Label5.Text = "미납"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtUnCollectPrice
        '
        Me.txtUnCollectPrice.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtUnCollectPrice.BackColor = System.Drawing.Color.AliceBlue
        Me.txtUnCollectPrice.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtUnCollectPrice.ForeColor = System.Drawing.Color.DodgerBlue
        Me.txtUnCollectPrice.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtUnCollectPrice.Location = New System.Drawing.Point(392, 488)
        Me.txtUnCollectPrice.Name = "txtUnCollectPrice"
        Me.txtUnCollectPrice.Size = New System.Drawing.Size(136, 24)
        Me.txtUnCollectPrice.TabIndex = 72
        Me.txtUnCollectPrice.Text = "0"
        Me.txtUnCollectPrice.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label6.BackColor = System.Drawing.Color.Honeydew
        Me.Label6.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.MediumSeaGreen
        Me.Label6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label6.Location = New System.Drawing.Point(250, 488)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(34, 24)
        Me.Label6.TabIndex = 71
        Me.Label6.Text = "할인"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtSalePrice
        '
        Me.txtSalePrice.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtSalePrice.BackColor = System.Drawing.Color.Honeydew
        Me.txtSalePrice.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtSalePrice.ForeColor = System.Drawing.Color.MediumSeaGreen
        Me.txtSalePrice.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtSalePrice.Location = New System.Drawing.Point(248, 488)
        Me.txtSalePrice.Name = "txtSalePrice"
        Me.txtSalePrice.Size = New System.Drawing.Size(136, 24)
        Me.txtSalePrice.TabIndex = 70
        Me.txtSalePrice.Text = "0"
        Me.txtSalePrice.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnCouponApply
        '
        Me.btnCouponApply.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCouponApply.ForeColor = System.Drawing.Color.Black
        Me.btnCouponApply.Location = New System.Drawing.Point(680, 488)
        Me.btnCouponApply.Name = "btnCouponApply"
        Me.btnCouponApply.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Flat_Rounding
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
        Me.btnCouponApply.TabIndex = 69
        Me.btnCouponApply.Text = "할인 쿠폰"
        Me.btnCouponApply.UseVisualStyleBackColor = True
        '
        'btnDiscountApply
        '
        Me.btnDiscountApply.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDiscountApply.ForeColor = System.Drawing.Color.Black
        Me.btnDiscountApply.Location = New System.Drawing.Point(592, 488)
        Me.btnDiscountApply.Name = "btnDiscountApply"
        Me.btnDiscountApply.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Flat_Rounding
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
        Me.btnDiscountApply.TabIndex = 68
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
        Me.lblPayPrice.TabIndex = 67
        Me.lblPayPrice.Text = "합계"
        Me.lblPayPrice.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.txtPayPrice.Size = New System.Drawing.Size(136, 24)
        Me.txtPayPrice.TabIndex = 66
        Me.txtPayPrice.Text = "0"
        Me.txtPayPrice.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnProductType3
        '
        Me.btnProductType3.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnProductType3.ForeColor = System.Drawing.Color.Black
        Me.btnProductType3.Location = New System.Drawing.Point(233, 40)
        Me.btnProductType3.Name = "btnProductType3"
        Me.btnProductType3.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Flat_Rounding_ColumnLeft
        Me.btnProductType3.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnProductType3.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnProductType3.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnProductType3.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnProductType3.SetFocusMark = True
        Me.btnProductType3.SetImageXGap = 0
        Me.btnProductType3.SetImageYGap = 0
        Me.btnProductType3.SetLeftRounding = True
        Me.btnProductType3.SetOnOff = False
        Me.btnProductType3.SetRightRounding = False
        Me.btnProductType3.SetSubTextMode = False
        Me.btnProductType3.SetXGap = 0
        Me.btnProductType3.SetYGap = 0
        Me.btnProductType3.Size = New System.Drawing.Size(104, 24)
        Me.btnProductType3.TabIndex = 25
        Me.btnProductType3.Text = "시간형"
        Me.btnProductType3.UseVisualStyleBackColor = True
        '
        'btnProductType2
        '
        Me.btnProductType2.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnProductType2.ForeColor = System.Drawing.Color.Black
        Me.btnProductType2.Location = New System.Drawing.Point(121, 40)
        Me.btnProductType2.Name = "btnProductType2"
        Me.btnProductType2.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Flat_Rounding_ColumnLeft
        Me.btnProductType2.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnProductType2.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnProductType2.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnProductType2.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnProductType2.SetFocusMark = True
        Me.btnProductType2.SetImageXGap = 0
        Me.btnProductType2.SetImageYGap = 0
        Me.btnProductType2.SetLeftRounding = True
        Me.btnProductType2.SetOnOff = False
        Me.btnProductType2.SetRightRounding = False
        Me.btnProductType2.SetSubTextMode = False
        Me.btnProductType2.SetXGap = 0
        Me.btnProductType2.SetYGap = 0
        Me.btnProductType2.Size = New System.Drawing.Size(104, 24)
        Me.btnProductType2.TabIndex = 24
        Me.btnProductType2.Text = "쿠폰형"
        Me.btnProductType2.UseVisualStyleBackColor = True
        '
        'btnProductType1
        '
        Me.btnProductType1.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnProductType1.ForeColor = System.Drawing.Color.Black
        Me.btnProductType1.Location = New System.Drawing.Point(8, 40)
        Me.btnProductType1.Name = "btnProductType1"
        Me.btnProductType1.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Flat_Rounding_ColumnLeft
        Me.btnProductType1.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnProductType1.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnProductType1.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnProductType1.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnProductType1.SetFocusMark = True
        Me.btnProductType1.SetImageXGap = 0
        Me.btnProductType1.SetImageYGap = 0
        Me.btnProductType1.SetLeftRounding = True
        Me.btnProductType1.SetOnOff = True
        Me.btnProductType1.SetRightRounding = False
        Me.btnProductType1.SetSubTextMode = False
        Me.btnProductType1.SetXGap = 0
        Me.btnProductType1.SetYGap = 0
        Me.btnProductType1.Size = New System.Drawing.Size(104, 24)
        Me.btnProductType1.TabIndex = 23
        Me.btnProductType1.Text = "기간형"
        Me.btnProductType1.UseVisualStyleBackColor = True
        '
        'RiverPanel3
        '
        Me.RiverPanel3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RiverPanel3.Controls.Add(Me.pnlCategory)
        Me.RiverPanel3.fnSetDiameter = 0
        Me.RiverPanel3.fnSetGradientColor = System.Drawing.Color.Honeydew
        Me.RiverPanel3.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.RiverPanel3.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.RiverPanel3.Location = New System.Drawing.Point(8, 72)
        Me.RiverPanel3.Name = "RiverPanel3"
        Me.RiverPanel3.Padding = New System.Windows.Forms.Padding(1)
        Me.RiverPanel3.Size = New System.Drawing.Size(840, 72)
        Me.RiverPanel3.TabIndex = 22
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
        Me.pnlCategory.Size = New System.Drawing.Size(838, 70)
        Me.pnlCategory.TabIndex = 7
        '
        'btnConfigProductAdd
        '
        Me.btnConfigProductAdd.BackColor = System.Drawing.Color.White
        Me.btnConfigProductAdd.ForeColor = System.Drawing.Color.Black
        Me.btnConfigProductAdd.Image = My.Resources.Resources.add
        Me.btnConfigProductAdd.Location = New System.Drawing.Point(552, 40)
        Me.btnConfigProductAdd.Name = "btnConfigProductAdd"
        Me.btnConfigProductAdd.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Flat_Rounding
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
        Me.btnConfigProductAdd.Size = New System.Drawing.Size(95, 24)
        Me.btnConfigProductAdd.TabIndex = 21
        Me.btnConfigProductAdd.Text = "상품 등록"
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
        Me.txtSearchKeyword.Size = New System.Drawing.Size(120, 25)
        Me.txtSearchKeyword.TabIndex = 19
        Me.txtSearchKeyword.TextDefault = "검색어"
        '
        'btnKeywordSearch
        '
        Me.btnKeywordSearch.BackColor = System.Drawing.Color.White
        Me.btnKeywordSearch.ForeColor = System.Drawing.Color.Black
        Me.btnKeywordSearch.Image = My.Resources.Resources.magnifier
        Me.btnKeywordSearch.Location = New System.Drawing.Point(472, 40)
        Me.btnKeywordSearch.Name = "btnKeywordSearch"
        Me.btnKeywordSearch.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Flat_Rounding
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
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.ForeColor = System.Drawing.Color.DimGray
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Location = New System.Drawing.Point(8, 488)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(88, 24)
        Me.Label2.TabIndex = 17
        Me.Label2.Text = "선택한 상품"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RiverPanel1
        '
        Me.RiverPanel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RiverPanel1.Controls.Add(Me.Panel2)
        Me.RiverPanel1.fnSetDiameter = 0
        Me.RiverPanel1.fnSetGradientColor = System.Drawing.Color.Honeydew
        Me.RiverPanel1.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.RiverPanel1.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.RiverPanel1.Location = New System.Drawing.Point(8, 519)
        Me.RiverPanel1.Name = "RiverPanel1"
        Me.RiverPanel1.Padding = New System.Windows.Forms.Padding(1)
        Me.RiverPanel1.Size = New System.Drawing.Size(840, 104)
        Me.RiverPanel1.TabIndex = 12
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.piSelected)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.dtpStartDate)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.Label14)
        Me.Panel2.Controls.Add(Me.nudLimitTime)
        Me.Panel2.Controls.Add(Me.Label15)
        Me.Panel2.Controls.Add(Me.nudLimitCount)
        Me.Panel2.Controls.Add(Me.Label9)
        Me.Panel2.Controls.Add(Me.Label13)
        Me.Panel2.Controls.Add(Me.Label7)
        Me.Panel2.Controls.Add(Me.dtpLimitDate)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(1, 1)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(838, 102)
        Me.Panel2.TabIndex = 0
        '
        'piSelected
        '
        Me.piSelected.BackColor = System.Drawing.Color.LightGray
        Me.piSelected.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.piSelected.Location = New System.Drawing.Point(16, 16)
        Me.piSelected.Margin = New System.Windows.Forms.Padding(0)
        Me.piSelected.Name = "piSelected"
        Me.piSelected.Padding = New System.Windows.Forms.Padding(1)
        Me.piSelected.Size = New System.Drawing.Size(152, 72)
        Me.piSelected.TabIndex = 57
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(496, 23)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(56, 23)
        Me.Label1.TabIndex = 56
        Me.Label1.Text = "부터"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'dtpStartDate
        '
        Me.dtpStartDate.CustomFormat = "yyyy-MM-dd"
        Me.dtpStartDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpStartDate.Location = New System.Drawing.Point(368, 23)
        Me.dtpStartDate.Name = "dtpStartDate"
        Me.dtpStartDate.Size = New System.Drawing.Size(120, 25)
        Me.dtpStartDate.TabIndex = 55
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label3.ForeColor = System.Drawing.Color.DimGray
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(272, 23)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(88, 24)
        Me.Label3.TabIndex = 54
        Me.Label3.Text = "시작 일자"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.ForeColor = System.Drawing.Color.DimGray
        Me.Label14.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label14.Location = New System.Drawing.Point(496, 55)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(56, 23)
        Me.Label14.TabIndex = 47
        Me.Label14.Text = "까지"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'nudLimitTime
        '
        Me.nudLimitTime.Enabled = False
        Me.nudLimitTime.Location = New System.Drawing.Point(656, 55)
        Me.nudLimitTime.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.nudLimitTime.Name = "nudLimitTime"
        Me.nudLimitTime.Size = New System.Drawing.Size(120, 25)
        Me.nudLimitTime.TabIndex = 52
        Me.nudLimitTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nudLimitTime.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label15.ForeColor = System.Drawing.Color.DimGray
        Me.Label15.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label15.Location = New System.Drawing.Point(560, 55)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(88, 24)
        Me.Label15.TabIndex = 51
        Me.Label15.Text = "시간"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'nudLimitCount
        '
        Me.nudLimitCount.Enabled = False
        Me.nudLimitCount.Location = New System.Drawing.Point(656, 23)
        Me.nudLimitCount.Maximum = New Decimal(New Integer() {2500, 0, 0, 0})
        Me.nudLimitCount.Name = "nudLimitCount"
        Me.nudLimitCount.Size = New System.Drawing.Size(120, 25)
        Me.nudLimitCount.TabIndex = 49
        Me.nudLimitCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nudLimitCount.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label9.ForeColor = System.Drawing.Color.DimGray
        Me.Label9.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label9.Location = New System.Drawing.Point(560, 23)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(88, 24)
        Me.Label9.TabIndex = 48
        Me.Label9.Text = "쿠폰"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.ForeColor = System.Drawing.Color.DimGray
        Me.Label13.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label13.Location = New System.Drawing.Point(784, 55)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(48, 24)
        Me.Label13.TabIndex = 53
        Me.Label13.Text = "시간"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.ForeColor = System.Drawing.Color.DimGray
        Me.Label7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label7.Location = New System.Drawing.Point(784, 23)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(48, 24)
        Me.Label7.TabIndex = 50
        Me.Label7.Text = "회"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'dtpLimitDate
        '
        Me.dtpLimitDate.CustomFormat = "yyyy-MM-dd"
        Me.dtpLimitDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpLimitDate.Location = New System.Drawing.Point(368, 55)
        Me.dtpLimitDate.Name = "dtpLimitDate"
        Me.dtpLimitDate.Size = New System.Drawing.Size(120, 25)
        Me.dtpLimitDate.TabIndex = 46
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label4.ForeColor = System.Drawing.Color.DimGray
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.Location = New System.Drawing.Point(272, 55)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(88, 24)
        Me.Label4.TabIndex = 45
        Me.Label4.Text = "만기 일자"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RiverPanel2
        '
        Me.RiverPanel2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RiverPanel2.Controls.Add(Me.pnlMenu)
        Me.RiverPanel2.Controls.Add(Me.pnlTooManyProduct)
        Me.RiverPanel2.fnSetDiameter = 0
        Me.RiverPanel2.fnSetGradientColor = System.Drawing.Color.Honeydew
        Me.RiverPanel2.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.RiverPanel2.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.RiverPanel2.Location = New System.Drawing.Point(8, 152)
        Me.RiverPanel2.Name = "RiverPanel2"
        Me.RiverPanel2.Padding = New System.Windows.Forms.Padding(1)
        Me.RiverPanel2.Size = New System.Drawing.Size(840, 320)
        Me.RiverPanel2.TabIndex = 10
        '
        'pnlMenu
        '
        Me.pnlMenu.AutoScroll = True
        Me.pnlMenu.BackColor = System.Drawing.Color.WhiteSmoke
        Me.pnlMenu.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlMenu.Location = New System.Drawing.Point(1, 32)
        Me.pnlMenu.Name = "pnlMenu"
        Me.pnlMenu.Padding = New System.Windows.Forms.Padding(8)
        Me.pnlMenu.Size = New System.Drawing.Size(838, 287)
        Me.pnlMenu.TabIndex = 8
        '
        'pnlTooManyProduct
        '
        Me.pnlTooManyProduct.BackColor = System.Drawing.SystemColors.Info
        Me.pnlTooManyProduct.Controls.Add(Me.Label8)
        Me.pnlTooManyProduct.Controls.Add(Me.Label10)
        Me.pnlTooManyProduct.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlTooManyProduct.Location = New System.Drawing.Point(1, 1)
        Me.pnlTooManyProduct.Name = "pnlTooManyProduct"
        Me.pnlTooManyProduct.Size = New System.Drawing.Size(838, 31)
        Me.pnlTooManyProduct.TabIndex = 10
        Me.pnlTooManyProduct.Visible = False
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.Label8.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Label8.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label8.Location = New System.Drawing.Point(0, 30)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(838, 1)
        Me.Label8.TabIndex = 67
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label10.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Image = My.Resources.Resources.information
        Me.Label10.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label10.Location = New System.Drawing.Point(0, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Padding = New System.Windows.Forms.Padding(8)
        Me.Label10.Size = New System.Drawing.Size(838, 31)
        Me.Label10.TabIndex = 66
        Me.Label10.Text = "     상품이 너무 많아서 100건만 표시하였습니다. 검색어를 입력하여 주세요."
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.lblFormTitle.Size = New System.Drawing.Size(712, 23)
        Me.lblFormTitle.TabIndex = 6
        Me.lblFormTitle.Text = "회원권 등록"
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
        Me.pnlProcessing.Controls.Add(Me.Label11)
        Me.pnlProcessing.Controls.Add(Me.Label12)
        Me.pnlProcessing.Controls.Add(Me.ProgressBar)
        Me.pnlProcessing.Location = New System.Drawing.Point(8, 648)
        Me.pnlProcessing.Name = "pnlProcessing"
        Me.pnlProcessing.Size = New System.Drawing.Size(504, 272)
        Me.pnlProcessing.TabIndex = 5
        Me.pnlProcessing.Visible = False
        '
        'Label11
        '
        Me.Label11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.DimGray
        Me.Label11.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label11.Location = New System.Drawing.Point(80, 128)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(344, 23)
        Me.Label11.TabIndex = 69
        Me.Label11.Text = "카드 단말기에서 결제를 진행해 주세요."
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label12.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label12.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label12.Location = New System.Drawing.Point(80, 72)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(344, 72)
        Me.Label12.TabIndex = 68
        Me.Label12.Text = "결제중"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        'pnlProcessingInnoPay
        '
        Me.pnlProcessingInnoPay.Controls.Add(Me.btnTranCancelReq)
        Me.pnlProcessingInnoPay.Controls.Add(Me.btnTranProcess)
        Me.pnlProcessingInnoPay.Controls.Add(Me.btnInnoPayUrl)
        Me.pnlProcessingInnoPay.Controls.Add(Me.lblPayExpDate)
        Me.pnlProcessingInnoPay.Controls.Add(Me.lblInnoPayMessage)
        Me.pnlProcessingInnoPay.Controls.Add(Me.Label16)
        Me.pnlProcessingInnoPay.Controls.Add(Me.ProgressBar1)
        Me.pnlProcessingInnoPay.Controls.Add(Me.txtInnoPayProduct)
        Me.pnlProcessingInnoPay.Location = New System.Drawing.Point(104, 112)
        Me.pnlProcessingInnoPay.Name = "pnlProcessingInnoPay"
        Me.pnlProcessingInnoPay.Size = New System.Drawing.Size(504, 480)
        Me.pnlProcessingInnoPay.TabIndex = 6
        Me.pnlProcessingInnoPay.Visible = False
        '
        'btnTranCancelReq
        '
        Me.btnTranCancelReq.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnTranCancelReq.BackColor = System.Drawing.Color.White
        Me.btnTranCancelReq.ForeColor = System.Drawing.Color.Black
        Me.btnTranCancelReq.Location = New System.Drawing.Point(332, 312)
        Me.btnTranCancelReq.Name = "btnTranCancelReq"
        Me.btnTranCancelReq.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Flat_Rounding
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
        Me.btnTranCancelReq.TabIndex = 78
        Me.btnTranCancelReq.Text = "결제 요청 취소"
        Me.btnTranCancelReq.UseVisualStyleBackColor = False
        '
        'btnTranProcess
        '
        Me.btnTranProcess.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnTranProcess.BackColor = System.Drawing.Color.White
        Me.btnTranProcess.ForeColor = System.Drawing.Color.Black
        Me.btnTranProcess.Location = New System.Drawing.Point(180, 312)
        Me.btnTranProcess.Name = "btnTranProcess"
        Me.btnTranProcess.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Flat_Rounding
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
        Me.btnTranProcess.TabIndex = 77
        Me.btnTranProcess.Text = "판매 정보 우선 등록"
        Me.btnTranProcess.UseVisualStyleBackColor = False
        '
        'btnInnoPayUrl
        '
        Me.btnInnoPayUrl.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnInnoPayUrl.BackColor = System.Drawing.Color.White
        Me.btnInnoPayUrl.ForeColor = System.Drawing.Color.Black
        Me.btnInnoPayUrl.Location = New System.Drawing.Point(28, 312)
        Me.btnInnoPayUrl.Name = "btnInnoPayUrl"
        Me.btnInnoPayUrl.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Flat_Rounding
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
        Me.lblPayExpDate.Location = New System.Drawing.Point(80, 272)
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
        Me.lblInnoPayMessage.Location = New System.Drawing.Point(8, 184)
        Me.lblInnoPayMessage.Name = "lblInnoPayMessage"
        Me.lblInnoPayMessage.Size = New System.Drawing.Size(488, 23)
        Me.lblInnoPayMessage.TabIndex = 69
        Me.lblInnoPayMessage.Text = "카드 단말기에서 결제를 진행해 주세요."
        Me.lblInnoPayMessage.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16
        '
        Me.Label16.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label16.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label16.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label16.Location = New System.Drawing.Point(80, 112)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(344, 40)
        Me.Label16.TabIndex = 68
        Me.Label16.Text = "결제중"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ProgressBar1.Location = New System.Drawing.Point(136, 240)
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
        Me.txtInnoPayProduct.Location = New System.Drawing.Point(8, 128)
        Me.txtInnoPayProduct.Name = "txtInnoPayProduct"
        Me.txtInnoPayProduct.Size = New System.Drawing.Size(488, 72)
        Me.txtInnoPayProduct.TabIndex = 74
        Me.txtInnoPayProduct.Text = "상품 금액"
        Me.txtInnoPayProduct.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TimerInnoPay
        '
        Me.TimerInnoPay.Interval = 3000
        '
        'frmMemberPaymentAddServiceNew
        '
        Me.ClientSize = New System.Drawing.Size(1112, 688)
        Me.Controls.Add(Me.pnlProcessingInnoPay)
        Me.Controls.Add(Me.pnlProcessing)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Sizable
        Me.MaximizeBox = True
        Me.MinimizeBox = True
        Me.MinimumSize = New System.Drawing.Size(800, 600)
        Me.Name = "frmMemberPaymentAddServiceNew"
        Me.Text = "회원권 등록"
        Me.Controls.SetChildIndex(Me.pnlMain, 0)
        Me.Controls.SetChildIndex(Me.btnOk, 0)
        Me.Controls.SetChildIndex(Me.btnCancel, 0)
        Me.Controls.SetChildIndex(Me.Panel1, 0)
        Me.Controls.SetChildIndex(Me.pnlProcessing, 0)
        Me.Controls.SetChildIndex(Me.pnlProcessingInnoPay, 0)
        CType(dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.pnlProduct.ResumeLayout(False)
        Me.pnlProduct.PerformLayout()
        Me.RiverPanel3.ResumeLayout(False)
        Me.RiverPanel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        CType(Me.nudLimitTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudLimitCount, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RiverPanel2.ResumeLayout(False)
        Me.pnlTooManyProduct.ResumeLayout(False)
        Me.pnlProcessing.ResumeLayout(False)
        Me.pnlProcessingInnoPay.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Panel1 As Panel
    Friend WithEvents pnlProduct As RiverControl.RiverPanel
    Friend WithEvents RiverPanel3 As RiverControl.RiverPanel
    Friend WithEvents pnlCategory As FlowLayoutPanel
    Friend WithEvents btnConfigProductAdd As RiverControl.RiverButton
    Friend WithEvents txtSearchKeyword As RiverControl.RiverTextBox
    Friend WithEvents btnKeywordSearch As RiverControl.RiverButton
    Friend WithEvents Label2 As Label
    Friend WithEvents RiverPanel1 As RiverControl.RiverPanel
    Friend WithEvents RiverPanel2 As RiverControl.RiverPanel
    Friend WithEvents pnlMenu As FlowLayoutPanel
    Friend WithEvents lblFormTitle As Label
    Friend WithEvents UcSideMemberInfo1 As ucSideMemberInfo
    Friend WithEvents btnProductType1 As RiverControl.RiverButton
    Friend WithEvents btnProductType3 As RiverControl.RiverButton
    Friend WithEvents btnProductType2 As RiverControl.RiverButton
    Friend WithEvents Panel2 As Panel
    Friend WithEvents Label1 As Label
    Friend WithEvents dtpStartDate As DateTimePicker
    Friend WithEvents Label3 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents nudLimitTime As NumericUpDown
    Friend WithEvents Label15 As Label
    Friend WithEvents nudLimitCount As NumericUpDown
    Friend WithEvents Label9 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents dtpLimitDate As DateTimePicker
    Friend WithEvents Label4 As Label
    Friend WithEvents piSelected As ucProductItem
    Friend WithEvents btnDiscountInit As RiverControl.RiverButton
    Friend WithEvents Label5 As Label
    Friend WithEvents txtUnCollectPrice As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents txtSalePrice As Label
    Friend WithEvents btnCouponApply As RiverControl.RiverButton
    Friend WithEvents btnDiscountApply As RiverControl.RiverButton
    Friend WithEvents lblPayPrice As Label
    Friend WithEvents txtPayPrice As Label
    Friend WithEvents pnlTooManyProduct As Panel
    Friend WithEvents Label8 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents pnlProcessing As Panel
    Friend WithEvents Label11 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents ProgressBar As ProgressBar
    Friend WithEvents lblPosModeStatus As Label
    Friend WithEvents pnlProcessingInnoPay As Panel
    Friend WithEvents btnInnoPayUrl As RiverControl.RiverButton
    Friend WithEvents lblPayExpDate As Label
    Friend WithEvents lblInnoPayMessage As Label
    Friend WithEvents Label16 As Label
    Friend WithEvents ProgressBar1 As ProgressBar
    Friend WithEvents TimerInnoPay As Timer
    Friend WithEvents txtInnoPayProduct As Label
    Friend WithEvents btnTranProcess As RiverControl.RiverButton
    Friend WithEvents btnTranCancelReq As RiverControl.RiverButton
    Friend WithEvents cboShopKey As RiverControl.RiverCombo
End Class
