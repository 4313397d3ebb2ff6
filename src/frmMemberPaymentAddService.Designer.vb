<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmMemberPaymentAddService
    Inherits RenriLia.frm00ShowDialog

    'Form은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    '참고: 다음 프로시저는 Windows Form 디자이너에 필요합니다.
    '수정하려면 Windows Form 디자이너를 사용하십시오.  
    '코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMemberPaymentAddService))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.pnlProduct = New RiverControl.RiverPanel()
        Me.cboShopKey = New RiverControl.RiverCombo()
        Me.lblPosModeStatus = New System.Windows.Forms.Label()
        Me.chkGroupViewTF = New RiverControl.rcCheckBox()
        Me.lblFormTitle = New System.Windows.Forms.Label()
        Me.lvProduct = New RiverControl.RiverLsitView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader7 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader10 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.btnKeywordSearch = New RiverControl.RiverButton()
        Me.txtSearchKeyword = New RiverControl.RiverTextBox()
        Me.cboProductGroup = New RiverControl.RiverCombo()
        Me.UcSideMemberInfo1 = New RenriLia.ucSideMemberInfo()
        Me.pnlPayment = New RiverControl.RiverPanel()
        Me.dtpStartDate = New System.Windows.Forms.DateTimePicker()
        Me.cboCashReceiptConsumer = New RiverControl.RiverCombo()
        Me.btnPayMethod4 = New RiverControl.RiverButton()
        Me.btnPayMethod3 = New RiverControl.RiverButton()
        Me.btnPayMethod2 = New RiverControl.RiverButton()
        Me.btnPayMethod1 = New RiverControl.RiverButton()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.cboCreditInstall = New RiverControl.RiverCombo()
        Me.cboProductOption = New RiverControl.RiverCombo()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.dtpSellTime = New System.Windows.Forms.DateTimePicker()
        Me.dtpSellDate = New System.Windows.Forms.DateTimePicker()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtUnPayPrice = New RiverControl.RiverTextBox()
        Me.txtSalePrice = New RiverControl.RiverTextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.chkCashCreditTF = New RiverControl.rcCheckBox()
        Me.RcDottedLine3 = New RiverControl.rcDottedLine()
        Me.chkCashReceiptTF = New RiverControl.rcCheckBox()
        Me.nudLimitTime = New System.Windows.Forms.NumericUpDown()
        Me.chkPrintTF = New RiverControl.rcCheckBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.nudLimitCount = New System.Windows.Forms.NumericUpDown()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.chkTaxReceiptTF = New RiverControl.rcCheckBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.dtpLimitDate = New System.Windows.Forms.DateTimePicker()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtProductPoint = New RiverControl.RiverTextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.chkAutoPointTF = New RiverControl.rcCheckBox()
        Me.chkPointDepositTF = New RiverControl.rcCheckBox()
        Me.txtMemberUsePoint = New RiverControl.RiverTextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.chkPointUseTF = New RiverControl.rcCheckBox()
        Me.dtpPayTime = New System.Windows.Forms.DateTimePicker()
        Me.RcDottedLine2 = New RiverControl.rcDottedLine()
        Me.RcDottedLine1 = New RiverControl.rcDottedLine()
        Me.btnCouponApply = New RiverControl.RiverButton()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtPayPrice = New System.Windows.Forms.Label()
        Me.lblPayPrice = New System.Windows.Forms.Label()
        Me.lblUnPayPrice = New System.Windows.Forms.Label()
        Me.cboBank = New RiverControl.RiverCombo()
        Me.cboPaymentUserName = New RiverControl.RiverCombo()
        Me.lblPaymentUserName = New System.Windows.Forms.Label()
        Me.lblPayTitle = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.dtpPayDate = New System.Windows.Forms.DateTimePicker()
        Me.lblPayDate = New System.Windows.Forms.Label()
        Me.txtSumPrice = New RiverControl.RiverTextBox()
        Me.lblPayMethod = New System.Windows.Forms.Label()
        Me.txtMemo = New RiverControl.RiverTextBox()
        Me.lblMemo = New System.Windows.Forms.Label()
        Me.rsModal = New RiverControl.rcSwitch()
        Me.txtModalMsg = New RiverControl.rcCommentLabel()
        Me.pnlProcessing = New System.Windows.Forms.Panel()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.ProgressBar = New System.Windows.Forms.ProgressBar()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.pnlProduct.SuspendLayout()
        Me.pnlPayment.SuspendLayout()
        CType(Me.nudLimitTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudLimitCount, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlProcessing.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(1016, 712)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(904, 712)
        '
        'pnlMain
        '
        Me.pnlMain.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlMain.Location = New System.Drawing.Point(680, 712)
        Me.pnlMain.Size = New System.Drawing.Size(104, 32)
        Me.pnlMain.Visible = False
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
        Me.Panel1.Size = New System.Drawing.Size(1112, 696)
        Me.Panel1.TabIndex = 0
        '
        'pnlProduct
        '
        Me.pnlProduct.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlProduct.Controls.Add(Me.cboShopKey)
        Me.pnlProduct.Controls.Add(Me.lblPosModeStatus)
        Me.pnlProduct.Controls.Add(Me.chkGroupViewTF)
        Me.pnlProduct.Controls.Add(Me.lblFormTitle)
        Me.pnlProduct.Controls.Add(Me.lvProduct)
        Me.pnlProduct.Controls.Add(Me.btnKeywordSearch)
        Me.pnlProduct.Controls.Add(Me.txtSearchKeyword)
        Me.pnlProduct.Controls.Add(Me.cboProductGroup)
        Me.pnlProduct.fnSetDiameter = 0
        Me.pnlProduct.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.pnlProduct.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.pnlProduct.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.pnlProduct.Location = New System.Drawing.Point(240, 0)
        Me.pnlProduct.Name = "pnlProduct"
        Me.pnlProduct.Size = New System.Drawing.Size(504, 696)
        Me.pnlProduct.TabIndex = 0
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
        Me.cboShopKey.Size = New System.Drawing.Size(232, 25)
        Me.cboShopKey.TabIndex = 75
        Me.cboShopKey.Visible = False
        '
        'lblPosModeStatus
        '
        Me.lblPosModeStatus.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblPosModeStatus.BackColor = System.Drawing.Color.Transparent
        Me.lblPosModeStatus.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.lblPosModeStatus.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblPosModeStatus.Image = My.Resources.Resources.pos_off
        Me.lblPosModeStatus.Location = New System.Drawing.Point(416, 8)
        Me.lblPosModeStatus.Name = "lblPosModeStatus"
        Me.lblPosModeStatus.Size = New System.Drawing.Size(80, 24)
        Me.lblPosModeStatus.TabIndex = 71
        Me.lblPosModeStatus.Text = " "
        Me.lblPosModeStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPosModeStatus.Visible = False
        '
        'chkGroupViewTF
        '
        Me.chkGroupViewTF.BackColor = System.Drawing.Color.Transparent
        Me.chkGroupViewTF.Checked = True
        Me.chkGroupViewTF.EventEnabled = True
        Me.chkGroupViewTF.fnGetText = "그룹"
        Me.chkGroupViewTF.Location = New System.Drawing.Point(328, 38)
        Me.chkGroupViewTF.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.chkGroupViewTF.Name = "chkGroupViewTF"
        Me.chkGroupViewTF.Size = New System.Drawing.Size(64, 29)
        Me.chkGroupViewTF.TabIndex = 5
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
        Me.lblFormTitle.Size = New System.Drawing.Size(384, 23)
        Me.lblFormTitle.TabIndex = 0
        Me.lblFormTitle.Text = "회원권 판매"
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
        Me.lvProduct.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader7, Me.ColumnHeader10, Me.ColumnHeader3})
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
        Me.lvProduct.Size = New System.Drawing.Size(488, 616)
        Me.lvProduct.TabIndex = 6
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
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = "가격"
        Me.ColumnHeader7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader7.Width = 80
        '
        'ColumnHeader10
        '
        Me.ColumnHeader10.Text = "이용기간"
        Me.ColumnHeader10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader10.Width = 80
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "이용횟수"
        Me.ColumnHeader3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader3.Width = 80
        '
        'btnKeywordSearch
        '
        Me.btnKeywordSearch.BackColor = System.Drawing.Color.White
        Me.btnKeywordSearch.ForeColor = System.Drawing.Color.Black
        Me.btnKeywordSearch.Image = My.Resources.Resources.magnifier
        Me.btnKeywordSearch.Location = New System.Drawing.Point(248, 40)
        Me.btnKeywordSearch.Name = "btnKeywordSearch"
        Me.btnKeywordSearch.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.btn_lbsq_normal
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
        Me.btnKeywordSearch.TabIndex = 4
        Me.btnKeywordSearch.Text = "찾기"
        Me.btnKeywordSearch.UseVisualStyleBackColor = False
        '
        'txtSearchKeyword
        '
        Me.txtSearchKeyword.BackColor = System.Drawing.Color.White
        Me.txtSearchKeyword.ForeColor = System.Drawing.Color.Black
        Me.txtSearchKeyword.Location = New System.Drawing.Point(128, 40)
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
        Me.txtSearchKeyword.TabIndex = 3
        Me.txtSearchKeyword.TextDefault = "검색어"
        '
        'cboProductGroup
        '
        Me.cboProductGroup.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboProductGroup.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboProductGroup.fnSetDefaultTextColor = True
        Me.cboProductGroup.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboProductGroup.ItemHeight = 19
        Me.cboProductGroup.Location = New System.Drawing.Point(8, 40)
        Me.cboProductGroup.Name = "cboProductGroup"
        Me.cboProductGroup.Size = New System.Drawing.Size(112, 25)
        Me.cboProductGroup.TabIndex = 2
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
        Me.UcSideMemberInfo1.Size = New System.Drawing.Size(232, 696)
        Me.UcSideMemberInfo1.TabIndex = 2
        '
        'pnlPayment
        '
        Me.pnlPayment.Controls.Add(Me.dtpStartDate)
        Me.pnlPayment.Controls.Add(Me.cboCashReceiptConsumer)
        Me.pnlPayment.Controls.Add(Me.btnPayMethod4)
        Me.pnlPayment.Controls.Add(Me.btnPayMethod3)
        Me.pnlPayment.Controls.Add(Me.btnPayMethod2)
        Me.pnlPayment.Controls.Add(Me.btnPayMethod1)
        Me.pnlPayment.Controls.Add(Me.Label16)
        Me.pnlPayment.Controls.Add(Me.cboCreditInstall)
        Me.pnlPayment.Controls.Add(Me.cboProductOption)
        Me.pnlPayment.Controls.Add(Me.Label17)
        Me.pnlPayment.Controls.Add(Me.dtpSellTime)
        Me.pnlPayment.Controls.Add(Me.dtpSellDate)
        Me.pnlPayment.Controls.Add(Me.Label10)
        Me.pnlPayment.Controls.Add(Me.txtUnPayPrice)
        Me.pnlPayment.Controls.Add(Me.txtSalePrice)
        Me.pnlPayment.Controls.Add(Me.Label6)
        Me.pnlPayment.Controls.Add(Me.chkCashCreditTF)
        Me.pnlPayment.Controls.Add(Me.RcDottedLine3)
        Me.pnlPayment.Controls.Add(Me.chkCashReceiptTF)
        Me.pnlPayment.Controls.Add(Me.nudLimitTime)
        Me.pnlPayment.Controls.Add(Me.chkPrintTF)
        Me.pnlPayment.Controls.Add(Me.Label15)
        Me.pnlPayment.Controls.Add(Me.Label1)
        Me.pnlPayment.Controls.Add(Me.nudLimitCount)
        Me.pnlPayment.Controls.Add(Me.Label3)
        Me.pnlPayment.Controls.Add(Me.Label9)
        Me.pnlPayment.Controls.Add(Me.chkTaxReceiptTF)
        Me.pnlPayment.Controls.Add(Me.Label13)
        Me.pnlPayment.Controls.Add(Me.Label7)
        Me.pnlPayment.Controls.Add(Me.dtpLimitDate)
        Me.pnlPayment.Controls.Add(Me.Label4)
        Me.pnlPayment.Controls.Add(Me.txtProductPoint)
        Me.pnlPayment.Controls.Add(Me.Label2)
        Me.pnlPayment.Controls.Add(Me.chkAutoPointTF)
        Me.pnlPayment.Controls.Add(Me.chkPointDepositTF)
        Me.pnlPayment.Controls.Add(Me.txtMemberUsePoint)
        Me.pnlPayment.Controls.Add(Me.Label12)
        Me.pnlPayment.Controls.Add(Me.chkPointUseTF)
        Me.pnlPayment.Controls.Add(Me.dtpPayTime)
        Me.pnlPayment.Controls.Add(Me.RcDottedLine2)
        Me.pnlPayment.Controls.Add(Me.RcDottedLine1)
        Me.pnlPayment.Controls.Add(Me.btnCouponApply)
        Me.pnlPayment.Controls.Add(Me.Label11)
        Me.pnlPayment.Controls.Add(Me.txtPayPrice)
        Me.pnlPayment.Controls.Add(Me.lblPayPrice)
        Me.pnlPayment.Controls.Add(Me.lblUnPayPrice)
        Me.pnlPayment.Controls.Add(Me.cboBank)
        Me.pnlPayment.Controls.Add(Me.cboPaymentUserName)
        Me.pnlPayment.Controls.Add(Me.lblPaymentUserName)
        Me.pnlPayment.Controls.Add(Me.lblPayTitle)
        Me.pnlPayment.Controls.Add(Me.Label5)
        Me.pnlPayment.Controls.Add(Me.dtpPayDate)
        Me.pnlPayment.Controls.Add(Me.lblPayDate)
        Me.pnlPayment.Controls.Add(Me.txtSumPrice)
        Me.pnlPayment.Controls.Add(Me.lblPayMethod)
        Me.pnlPayment.Controls.Add(Me.txtMemo)
        Me.pnlPayment.Controls.Add(Me.lblMemo)
        Me.pnlPayment.Dock = System.Windows.Forms.DockStyle.Right
        Me.pnlPayment.fnSetDiameter = 0
        Me.pnlPayment.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.pnlPayment.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.pnlPayment.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.pnlPayment.Location = New System.Drawing.Point(752, 0)
        Me.pnlPayment.Name = "pnlPayment"
        Me.pnlPayment.Size = New System.Drawing.Size(360, 696)
        Me.pnlPayment.TabIndex = 1
        '
        'dtpStartDate
        '
        Me.dtpStartDate.CustomFormat = "yyyy-MM-dd"
        Me.dtpStartDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpStartDate.Location = New System.Drawing.Point(104, 488)
        Me.dtpStartDate.Name = "dtpStartDate"
        Me.dtpStartDate.Size = New System.Drawing.Size(120, 25)
        Me.dtpStartDate.TabIndex = 63
        '
        'cboCashReceiptConsumer
        '
        Me.cboCashReceiptConsumer.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboCashReceiptConsumer.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCashReceiptConsumer.fnSetDefaultTextColor = True
        Me.cboCashReceiptConsumer.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboCashReceiptConsumer.ItemHeight = 19
        Me.cboCashReceiptConsumer.Location = New System.Drawing.Point(232, 632)
        Me.cboCashReceiptConsumer.Name = "cboCashReceiptConsumer"
        Me.cboCashReceiptConsumer.Size = New System.Drawing.Size(120, 25)
        Me.cboCashReceiptConsumer.TabIndex = 62
        Me.cboCashReceiptConsumer.Visible = False
        '
        'btnPayMethod4
        '
        Me.btnPayMethod4.ForeColor = System.Drawing.Color.White
        Me.btnPayMethod4.Location = New System.Drawing.Point(296, 280)
        Me.btnPayMethod4.Name = "btnPayMethod4"
        Me.btnPayMethod4.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.btn_lbsq_whitered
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
        Me.btnPayMethod4.TabIndex = 61
        Me.btnPayMethod4.Text = "기타"
        Me.btnPayMethod4.UseVisualStyleBackColor = True
        '
        'btnPayMethod3
        '
        Me.btnPayMethod3.ForeColor = System.Drawing.Color.White
        Me.btnPayMethod3.Location = New System.Drawing.Point(232, 280)
        Me.btnPayMethod3.Name = "btnPayMethod3"
        Me.btnPayMethod3.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.btn_lbsq_whitered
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
        Me.btnPayMethod3.TabIndex = 60
        Me.btnPayMethod3.Text = "무통장"
        Me.btnPayMethod3.UseVisualStyleBackColor = True
        '
        'btnPayMethod2
        '
        Me.btnPayMethod2.ForeColor = System.Drawing.Color.White
        Me.btnPayMethod2.Location = New System.Drawing.Point(168, 280)
        Me.btnPayMethod2.Name = "btnPayMethod2"
        Me.btnPayMethod2.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.btn_lbsq_whitered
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
        Me.btnPayMethod2.TabIndex = 59
        Me.btnPayMethod2.Text = "카드"
        Me.btnPayMethod2.UseVisualStyleBackColor = True
        '
        'btnPayMethod1
        '
        Me.btnPayMethod1.ForeColor = System.Drawing.Color.White
        Me.btnPayMethod1.Location = New System.Drawing.Point(104, 280)
        Me.btnPayMethod1.Name = "btnPayMethod1"
        Me.btnPayMethod1.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.btn_lbsq_whitered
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
        Me.btnPayMethod1.TabIndex = 58
        Me.btnPayMethod1.Text = "현금"
        Me.btnPayMethod1.UseVisualStyleBackColor = True
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label16.ForeColor = System.Drawing.Color.DimGray
        Me.Label16.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label16.Location = New System.Drawing.Point(8, 312)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(88, 24)
        Me.Label16.TabIndex = 22
        Me.Label16.Text = "금융 기관"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboCreditInstall
        '
        Me.cboCreditInstall.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboCreditInstall.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCreditInstall.Enabled = False
        Me.cboCreditInstall.fnSetDefaultTextColor = True
        Me.cboCreditInstall.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboCreditInstall.ItemHeight = 19
        Me.cboCreditInstall.Location = New System.Drawing.Point(232, 312)
        Me.cboCreditInstall.Name = "cboCreditInstall"
        Me.cboCreditInstall.Size = New System.Drawing.Size(120, 25)
        Me.cboCreditInstall.TabIndex = 24
        '
        'cboProductOption
        '
        Me.cboProductOption.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboProductOption.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboProductOption.fnSetDefaultTextColor = True
        Me.cboProductOption.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboProductOption.ItemHeight = 19
        Me.cboProductOption.Location = New System.Drawing.Point(104, 40)
        Me.cboProductOption.Name = "cboProductOption"
        Me.cboProductOption.Size = New System.Drawing.Size(120, 25)
        Me.cboProductOption.TabIndex = 2
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label17.ForeColor = System.Drawing.Color.DimGray
        Me.Label17.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label17.Location = New System.Drawing.Point(8, 40)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(88, 24)
        Me.Label17.TabIndex = 1
        Me.Label17.Text = "옵션"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'dtpSellTime
        '
        Me.dtpSellTime.CustomFormat = "HH:mm"
        Me.dtpSellTime.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpSellTime.Location = New System.Drawing.Point(232, 344)
        Me.dtpSellTime.Name = "dtpSellTime"
        Me.dtpSellTime.ShowUpDown = True
        Me.dtpSellTime.Size = New System.Drawing.Size(120, 25)
        Me.dtpSellTime.TabIndex = 27
        '
        'dtpSellDate
        '
        Me.dtpSellDate.CustomFormat = "yyyy-MM-dd"
        Me.dtpSellDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpSellDate.Location = New System.Drawing.Point(104, 344)
        Me.dtpSellDate.Name = "dtpSellDate"
        Me.dtpSellDate.Size = New System.Drawing.Size(120, 25)
        Me.dtpSellDate.TabIndex = 26
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label10.ForeColor = System.Drawing.Color.DimGray
        Me.Label10.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label10.Location = New System.Drawing.Point(8, 344)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(88, 24)
        Me.Label10.TabIndex = 25
        Me.Label10.Text = "판매 일자"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtUnPayPrice
        '
        Me.txtUnPayPrice.BackColor = System.Drawing.Color.AliceBlue
        Me.txtUnPayPrice.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtUnPayPrice.ForeColor = System.Drawing.Color.DodgerBlue
        Me.txtUnPayPrice.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtUnPayPrice.Location = New System.Drawing.Point(104, 136)
        Me.txtUnPayPrice.MaxLength = 10
        Me.txtUnPayPrice.Name = "txtUnPayPrice"
        Me.txtUnPayPrice.SetBackColor = System.Drawing.Color.AliceBlue
        Me.txtUnPayPrice.SetBackColorChange = False
        Me.txtUnPayPrice.SetEnterToTabTF = False
        Me.txtUnPayPrice.SetForeColor = System.Drawing.Color.DodgerBlue
        Me.txtUnPayPrice.SetInputAutoComma = True
        Me.txtUnPayPrice.SetInputDecimalPoint = False
        Me.txtUnPayPrice.SetInputMinus = False
        Me.txtUnPayPrice.SetInputNumber = True
        Me.txtUnPayPrice.SetInputPlus = False
        Me.txtUnPayPrice.Size = New System.Drawing.Size(120, 25)
        Me.txtUnPayPrice.TabIndex = 9
        Me.txtUnPayPrice.Text = "0"
        Me.txtUnPayPrice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtUnPayPrice.TextDefault = ""
        '
        'txtSalePrice
        '
        Me.txtSalePrice.BackColor = System.Drawing.Color.Honeydew
        Me.txtSalePrice.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtSalePrice.ForeColor = System.Drawing.Color.MediumSeaGreen
        Me.txtSalePrice.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSalePrice.Location = New System.Drawing.Point(104, 104)
        Me.txtSalePrice.MaxLength = 10
        Me.txtSalePrice.Name = "txtSalePrice"
        Me.txtSalePrice.SetBackColor = System.Drawing.Color.Honeydew
        Me.txtSalePrice.SetBackColorChange = False
        Me.txtSalePrice.SetEnterToTabTF = False
        Me.txtSalePrice.SetForeColor = System.Drawing.Color.MediumSeaGreen
        Me.txtSalePrice.SetInputAutoComma = True
        Me.txtSalePrice.SetInputDecimalPoint = False
        Me.txtSalePrice.SetInputMinus = False
        Me.txtSalePrice.SetInputNumber = True
        Me.txtSalePrice.SetInputPlus = False
        Me.txtSalePrice.Size = New System.Drawing.Size(120, 25)
        Me.txtSalePrice.TabIndex = 7
        Me.txtSalePrice.Text = "0"
        Me.txtSalePrice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSalePrice.TextDefault = ""
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label6.ForeColor = System.Drawing.Color.DimGray
        Me.Label6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label6.Location = New System.Drawing.Point(8, 600)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(88, 24)
        Me.Label6.TabIndex = 46
        Me.Label6.Text = "청구서"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkCashCreditTF
        '
        Me.chkCashCreditTF.BackColor = System.Drawing.Color.Transparent
        Me.chkCashCreditTF.Checked = False
        Me.chkCashCreditTF.EventEnabled = True
        Me.chkCashCreditTF.fnGetText = "청구서 거래"
        Me.chkCashCreditTF.Location = New System.Drawing.Point(104, 600)
        Me.chkCashCreditTF.Name = "chkCashCreditTF"
        Me.chkCashCreditTF.Size = New System.Drawing.Size(120, 24)
        Me.chkCashCreditTF.TabIndex = 47
        '
        'RcDottedLine3
        '
        Me.RcDottedLine3.BackColor = System.Drawing.Color.Transparent
        Me.RcDottedLine3.BackgroundImage = CType(resources.GetObject("RcDottedLine3.BackgroundImage"), System.Drawing.Image)
        Me.RcDottedLine3.Location = New System.Drawing.Point(8, 472)
        Me.RcDottedLine3.Name = "RcDottedLine3"
        Me.RcDottedLine3.Size = New System.Drawing.Size(344, 9)
        Me.RcDottedLine3.TabIndex = 35
        Me.RcDottedLine3.TabStop = False
        '
        'chkCashReceiptTF
        '
        Me.chkCashReceiptTF.BackColor = System.Drawing.Color.Transparent
        Me.chkCashReceiptTF.Checked = False
        Me.chkCashReceiptTF.EventEnabled = True
        Me.chkCashReceiptTF.fnGetText = "현금영수증"
        Me.chkCashReceiptTF.Location = New System.Drawing.Point(104, 632)
        Me.chkCashReceiptTF.Name = "chkCashReceiptTF"
        Me.chkCashReceiptTF.Size = New System.Drawing.Size(120, 24)
        Me.chkCashReceiptTF.TabIndex = 49
        '
        'nudLimitTime
        '
        Me.nudLimitTime.Enabled = False
        Me.nudLimitTime.Location = New System.Drawing.Point(104, 552)
        Me.nudLimitTime.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.nudLimitTime.Name = "nudLimitTime"
        Me.nudLimitTime.Size = New System.Drawing.Size(120, 25)
        Me.nudLimitTime.TabIndex = 43
        Me.nudLimitTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nudLimitTime.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'chkPrintTF
        '
        Me.chkPrintTF.BackColor = System.Drawing.Color.Transparent
        Me.chkPrintTF.Checked = False
        Me.chkPrintTF.EventEnabled = True
        Me.chkPrintTF.fnGetText = "영수증"
        Me.chkPrintTF.Location = New System.Drawing.Point(104, 664)
        Me.chkPrintTF.Name = "chkPrintTF"
        Me.chkPrintTF.Size = New System.Drawing.Size(120, 24)
        Me.chkPrintTF.TabIndex = 52
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label15.ForeColor = System.Drawing.Color.DimGray
        Me.Label15.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label15.Location = New System.Drawing.Point(8, 552)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(88, 24)
        Me.Label15.TabIndex = 42
        Me.Label15.Text = "시간"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(8, 664)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(88, 24)
        Me.Label1.TabIndex = 51
        Me.Label1.Text = "출력물"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'nudLimitCount
        '
        Me.nudLimitCount.Enabled = False
        Me.nudLimitCount.Location = New System.Drawing.Point(104, 520)
        Me.nudLimitCount.Maximum = New Decimal(New Integer() {2500, 0, 0, 0})
        Me.nudLimitCount.Minimum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.nudLimitCount.Name = "nudLimitCount"
        Me.nudLimitCount.Size = New System.Drawing.Size(120, 25)
        Me.nudLimitCount.TabIndex = 40
        Me.nudLimitCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nudLimitCount.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label3.ForeColor = System.Drawing.Color.DimGray
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(8, 632)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(88, 24)
        Me.Label3.TabIndex = 48
        Me.Label3.Text = "영수증"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label9.ForeColor = System.Drawing.Color.DimGray
        Me.Label9.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label9.Location = New System.Drawing.Point(8, 520)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(88, 24)
        Me.Label9.TabIndex = 39
        Me.Label9.Text = "쿠폰"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkTaxReceiptTF
        '
        Me.chkTaxReceiptTF.BackColor = System.Drawing.Color.Transparent
        Me.chkTaxReceiptTF.Checked = False
        Me.chkTaxReceiptTF.EventEnabled = True
        Me.chkTaxReceiptTF.fnGetText = "세금계산서"
        Me.chkTaxReceiptTF.Location = New System.Drawing.Point(232, 632)
        Me.chkTaxReceiptTF.Name = "chkTaxReceiptTF"
        Me.chkTaxReceiptTF.Size = New System.Drawing.Size(120, 24)
        Me.chkTaxReceiptTF.TabIndex = 50
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.ForeColor = System.Drawing.Color.DimGray
        Me.Label13.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label13.Location = New System.Drawing.Point(232, 552)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(48, 24)
        Me.Label13.TabIndex = 44
        Me.Label13.Text = "시간"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.ForeColor = System.Drawing.Color.DimGray
        Me.Label7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label7.Location = New System.Drawing.Point(232, 520)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(48, 24)
        Me.Label7.TabIndex = 41
        Me.Label7.Text = "회"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'dtpLimitDate
        '
        Me.dtpLimitDate.CustomFormat = "yyyy-MM-dd"
        Me.dtpLimitDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpLimitDate.Location = New System.Drawing.Point(232, 488)
        Me.dtpLimitDate.Name = "dtpLimitDate"
        Me.dtpLimitDate.Size = New System.Drawing.Size(120, 25)
        Me.dtpLimitDate.TabIndex = 37
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label4.ForeColor = System.Drawing.Color.DimGray
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.Location = New System.Drawing.Point(8, 488)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(88, 24)
        Me.Label4.TabIndex = 36
        Me.Label4.Text = "이용 기간"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtProductPoint
        '
        Me.txtProductPoint.BackColor = System.Drawing.Color.White
        Me.txtProductPoint.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtProductPoint.ForeColor = System.Drawing.Color.Black
        Me.txtProductPoint.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtProductPoint.Location = New System.Drawing.Point(104, 232)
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
        Me.txtProductPoint.TabIndex = 16
        Me.txtProductPoint.Text = "0"
        Me.txtProductPoint.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtProductPoint.TextDefault = ""
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.ForeColor = System.Drawing.Color.DimGray
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Location = New System.Drawing.Point(8, 232)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(88, 24)
        Me.Label2.TabIndex = 15
        Me.Label2.Text = "적립 포인트"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkAutoPointTF
        '
        Me.chkAutoPointTF.BackColor = System.Drawing.Color.Transparent
        Me.chkAutoPointTF.Checked = True
        Me.chkAutoPointTF.EventEnabled = True
        Me.chkAutoPointTF.fnGetText = "자동"
        Me.chkAutoPointTF.Location = New System.Drawing.Point(296, 232)
        Me.chkAutoPointTF.Name = "chkAutoPointTF"
        Me.chkAutoPointTF.Size = New System.Drawing.Size(56, 24)
        Me.chkAutoPointTF.TabIndex = 18
        '
        'chkPointDepositTF
        '
        Me.chkPointDepositTF.BackColor = System.Drawing.Color.Transparent
        Me.chkPointDepositTF.Checked = True
        Me.chkPointDepositTF.EventEnabled = True
        Me.chkPointDepositTF.fnGetText = "적립"
        Me.chkPointDepositTF.Location = New System.Drawing.Point(232, 232)
        Me.chkPointDepositTF.Name = "chkPointDepositTF"
        Me.chkPointDepositTF.Size = New System.Drawing.Size(88, 24)
        Me.chkPointDepositTF.TabIndex = 17
        '
        'txtMemberUsePoint
        '
        Me.txtMemberUsePoint.BackColor = System.Drawing.Color.White
        Me.txtMemberUsePoint.Enabled = False
        Me.txtMemberUsePoint.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtMemberUsePoint.ForeColor = System.Drawing.Color.Black
        Me.txtMemberUsePoint.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtMemberUsePoint.Location = New System.Drawing.Point(104, 168)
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
        Me.txtMemberUsePoint.TabIndex = 11
        Me.txtMemberUsePoint.Text = "0"
        Me.txtMemberUsePoint.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtMemberUsePoint.TextDefault = ""
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label12.ForeColor = System.Drawing.Color.DimGray
        Me.Label12.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label12.Location = New System.Drawing.Point(8, 168)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(88, 24)
        Me.Label12.TabIndex = 10
        Me.Label12.Text = "포인트 사용"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkPointUseTF
        '
        Me.chkPointUseTF.BackColor = System.Drawing.Color.Transparent
        Me.chkPointUseTF.Checked = False
        Me.chkPointUseTF.EventEnabled = True
        Me.chkPointUseTF.fnGetText = "사용"
        Me.chkPointUseTF.Location = New System.Drawing.Point(232, 168)
        Me.chkPointUseTF.Name = "chkPointUseTF"
        Me.chkPointUseTF.Size = New System.Drawing.Size(120, 24)
        Me.chkPointUseTF.TabIndex = 12
        '
        'dtpPayTime
        '
        Me.dtpPayTime.CustomFormat = "HH:mm"
        Me.dtpPayTime.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpPayTime.Location = New System.Drawing.Point(232, 376)
        Me.dtpPayTime.Name = "dtpPayTime"
        Me.dtpPayTime.ShowUpDown = True
        Me.dtpPayTime.Size = New System.Drawing.Size(120, 25)
        Me.dtpPayTime.TabIndex = 30
        '
        'RcDottedLine2
        '
        Me.RcDottedLine2.BackColor = System.Drawing.Color.Transparent
        Me.RcDottedLine2.BackgroundImage = CType(resources.GetObject("RcDottedLine2.BackgroundImage"), System.Drawing.Image)
        Me.RcDottedLine2.Location = New System.Drawing.Point(8, 584)
        Me.RcDottedLine2.Name = "RcDottedLine2"
        Me.RcDottedLine2.Size = New System.Drawing.Size(344, 9)
        Me.RcDottedLine2.TabIndex = 45
        Me.RcDottedLine2.TabStop = False
        '
        'RcDottedLine1
        '
        Me.RcDottedLine1.BackColor = System.Drawing.Color.Transparent
        Me.RcDottedLine1.BackgroundImage = CType(resources.GetObject("RcDottedLine1.BackgroundImage"), System.Drawing.Image)
        Me.RcDottedLine1.Location = New System.Drawing.Point(8, 264)
        Me.RcDottedLine1.Name = "RcDottedLine1"
        Me.RcDottedLine1.Size = New System.Drawing.Size(344, 9)
        Me.RcDottedLine1.TabIndex = 19
        Me.RcDottedLine1.TabStop = False
        '
        'btnCouponApply
        '
        Me.btnCouponApply.ForeColor = System.Drawing.Color.Black
        Me.btnCouponApply.Location = New System.Drawing.Point(232, 72)
        Me.btnCouponApply.Name = "btnCouponApply"
        Me.btnCouponApply.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.btn_lbsq_normal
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
        Me.btnCouponApply.TabIndex = 5
        Me.btnCouponApply.Text = "할인쿠폰 사용"
        Me.btnCouponApply.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label11.ForeColor = System.Drawing.Color.DimGray
        Me.Label11.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label11.Location = New System.Drawing.Point(8, 104)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(88, 24)
        Me.Label11.TabIndex = 6
        Me.Label11.Text = "할인 금액"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPayPrice
        '
        Me.txtPayPrice.BackColor = System.Drawing.Color.LavenderBlush
        Me.txtPayPrice.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtPayPrice.ForeColor = System.Drawing.Color.OrangeRed
        Me.txtPayPrice.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtPayPrice.Location = New System.Drawing.Point(104, 200)
        Me.txtPayPrice.Name = "txtPayPrice"
        Me.txtPayPrice.Size = New System.Drawing.Size(120, 24)
        Me.txtPayPrice.TabIndex = 14
        Me.txtPayPrice.Text = "0"
        Me.txtPayPrice.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPayPrice
        '
        Me.lblPayPrice.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblPayPrice.ForeColor = System.Drawing.Color.DimGray
        Me.lblPayPrice.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPayPrice.Location = New System.Drawing.Point(8, 200)
        Me.lblPayPrice.Name = "lblPayPrice"
        Me.lblPayPrice.Size = New System.Drawing.Size(88, 24)
        Me.lblPayPrice.TabIndex = 13
        Me.lblPayPrice.Text = "결제할 금액"
        Me.lblPayPrice.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblUnPayPrice
        '
        Me.lblUnPayPrice.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblUnPayPrice.ForeColor = System.Drawing.Color.DimGray
        Me.lblUnPayPrice.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblUnPayPrice.Location = New System.Drawing.Point(8, 136)
        Me.lblUnPayPrice.Name = "lblUnPayPrice"
        Me.lblUnPayPrice.Size = New System.Drawing.Size(88, 24)
        Me.lblUnPayPrice.TabIndex = 8
        Me.lblUnPayPrice.Text = "미납 금액"
        Me.lblUnPayPrice.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboBank
        '
        Me.cboBank.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboBank.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboBank.Enabled = False
        Me.cboBank.fnSetDefaultTextColor = True
        Me.cboBank.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboBank.ItemHeight = 19
        Me.cboBank.Location = New System.Drawing.Point(104, 312)
        Me.cboBank.Name = "cboBank"
        Me.cboBank.Size = New System.Drawing.Size(120, 25)
        Me.cboBank.TabIndex = 23
        '
        'cboPaymentUserName
        '
        Me.cboPaymentUserName.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboPaymentUserName.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPaymentUserName.fnSetDefaultTextColor = True
        Me.cboPaymentUserName.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboPaymentUserName.ItemHeight = 19
        Me.cboPaymentUserName.Location = New System.Drawing.Point(104, 408)
        Me.cboPaymentUserName.Name = "cboPaymentUserName"
        Me.cboPaymentUserName.Size = New System.Drawing.Size(120, 25)
        Me.cboPaymentUserName.TabIndex = 32
        '
        'lblPaymentUserName
        '
        Me.lblPaymentUserName.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblPaymentUserName.ForeColor = System.Drawing.Color.DimGray
        Me.lblPaymentUserName.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPaymentUserName.Location = New System.Drawing.Point(8, 408)
        Me.lblPaymentUserName.Name = "lblPaymentUserName"
        Me.lblPaymentUserName.Size = New System.Drawing.Size(88, 24)
        Me.lblPaymentUserName.TabIndex = 31
        Me.lblPaymentUserName.Text = "수납자"
        Me.lblPaymentUserName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label5.ForeColor = System.Drawing.Color.DimGray
        Me.Label5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.Location = New System.Drawing.Point(8, 72)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(88, 24)
        Me.Label5.TabIndex = 3
        Me.Label5.Text = "정상 금액"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'dtpPayDate
        '
        Me.dtpPayDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpPayDate.Location = New System.Drawing.Point(104, 376)
        Me.dtpPayDate.Name = "dtpPayDate"
        Me.dtpPayDate.Size = New System.Drawing.Size(120, 25)
        Me.dtpPayDate.TabIndex = 29
        '
        'lblPayDate
        '
        Me.lblPayDate.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblPayDate.ForeColor = System.Drawing.Color.DimGray
        Me.lblPayDate.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPayDate.Location = New System.Drawing.Point(8, 376)
        Me.lblPayDate.Name = "lblPayDate"
        Me.lblPayDate.Size = New System.Drawing.Size(88, 24)
        Me.lblPayDate.TabIndex = 28
        Me.lblPayDate.Text = "납부 일자"
        Me.lblPayDate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtSumPrice
        '
        Me.txtSumPrice.BackColor = System.Drawing.Color.White
        Me.txtSumPrice.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtSumPrice.ForeColor = System.Drawing.Color.Black
        Me.txtSumPrice.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSumPrice.Location = New System.Drawing.Point(104, 72)
        Me.txtSumPrice.MaxLength = 10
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
        Me.txtSumPrice.Size = New System.Drawing.Size(120, 25)
        Me.txtSumPrice.TabIndex = 4
        Me.txtSumPrice.Text = "0"
        Me.txtSumPrice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSumPrice.TextDefault = ""
        '
        'lblPayMethod
        '
        Me.lblPayMethod.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblPayMethod.ForeColor = System.Drawing.Color.DimGray
        Me.lblPayMethod.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPayMethod.Location = New System.Drawing.Point(8, 280)
        Me.lblPayMethod.Name = "lblPayMethod"
        Me.lblPayMethod.Size = New System.Drawing.Size(88, 24)
        Me.lblPayMethod.TabIndex = 20
        Me.lblPayMethod.Text = "납부 방법"
        Me.lblPayMethod.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMemo
        '
        Me.txtMemo.BackColor = System.Drawing.Color.White
        Me.txtMemo.ForeColor = System.Drawing.Color.Black
        Me.txtMemo.Location = New System.Drawing.Point(104, 440)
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
        Me.txtMemo.TabIndex = 34
        Me.txtMemo.TextDefault = ""
        '
        'lblMemo
        '
        Me.lblMemo.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblMemo.ForeColor = System.Drawing.Color.DimGray
        Me.lblMemo.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMemo.Location = New System.Drawing.Point(8, 440)
        Me.lblMemo.Name = "lblMemo"
        Me.lblMemo.Size = New System.Drawing.Size(88, 24)
        Me.lblMemo.TabIndex = 33
        Me.lblMemo.Text = "납부 메모"
        Me.lblMemo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'rsModal
        '
        Me.rsModal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.rsModal.BackColor = System.Drawing.Color.Transparent
        Me.rsModal.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.rsModal.Checked = True
        Me.rsModal.fn3rdStatus = False
        Me.rsModal.fnChecked = True
        Me.rsModal.fnSelected = RiverControl.rcSwitch.OnOffSelect.ON
        Me.rsModal.fnSet3rdText = "Center"
        Me.rsModal.fnSet3rdValue = "1"
        Me.rsModal.fnSetOffText = "해제"
        Me.rsModal.fnSetOffValue = "2"
        Me.rsModal.fnSetOnText = "고정"
        Me.rsModal.fnSetOnValue = "0"
        Me.rsModal.Location = New System.Drawing.Point(8, 716)
        Me.rsModal.Name = "rsModal"
        Me.rsModal.Selected = RiverControl.rcSwitch.OnOffSelect.ON
        Me.rsModal.Size = New System.Drawing.Size(80, 24)
        Me.rsModal.TabIndex = 5
        '
        'txtModalMsg
        '
        Me.txtModalMsg.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtModalMsg.BackColor = System.Drawing.Color.Transparent
        Me.txtModalMsg.fnSetText = "창 고정이 해제되었습니다."
        Me.txtModalMsg.Location = New System.Drawing.Point(8, 716)
        Me.txtModalMsg.Name = "txtModalMsg"
        Me.txtModalMsg.Size = New System.Drawing.Size(200, 24)
        Me.txtModalMsg.TabIndex = 4
        Me.txtModalMsg.Visible = False
        '
        'pnlProcessing
        '
        Me.pnlProcessing.Controls.Add(Me.Label14)
        Me.pnlProcessing.Controls.Add(Me.Label18)
        Me.pnlProcessing.Controls.Add(Me.ProgressBar)
        Me.pnlProcessing.Location = New System.Drawing.Point(192, 712)
        Me.pnlProcessing.Name = "pnlProcessing"
        Me.pnlProcessing.Size = New System.Drawing.Size(504, 272)
        Me.pnlProcessing.TabIndex = 12
        Me.pnlProcessing.Visible = False
        '
        'Label14
        '
        Me.Label14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.DimGray
        Me.Label14.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label14.Location = New System.Drawing.Point(80, 128)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(344, 23)
        Me.Label14.TabIndex = 69
        Me.Label14.Text = "카드 단말기에서 결제를 진행해 주세요."
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label18
        '
        Me.Label18.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label18.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label18.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label18.Location = New System.Drawing.Point(80, 72)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(344, 72)
        Me.Label18.TabIndex = 68
        Me.Label18.Text = "결제중"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        'frmMemberPaymentAddService
        '
        Me.ClientSize = New System.Drawing.Size(1128, 752)
        Me.Controls.Add(Me.pnlProcessing)
        Me.Controls.Add(Me.rsModal)
        Me.Controls.Add(Me.txtModalMsg)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Sizable
        Me.MaximizeBox = True
        Me.MinimizeBox = True
        Me.MinimumSize = New System.Drawing.Size(800, 600)
        Me.Name = "frmMemberPaymentAddService"
        Me.Text = "회원권 판매"
        Me.Controls.SetChildIndex(Me.Panel1, 0)
        Me.Controls.SetChildIndex(Me.pnlMain, 0)
        Me.Controls.SetChildIndex(Me.btnOk, 0)
        Me.Controls.SetChildIndex(Me.btnCancel, 0)
        Me.Controls.SetChildIndex(Me.txtModalMsg, 0)
        Me.Controls.SetChildIndex(Me.rsModal, 0)
        Me.Controls.SetChildIndex(Me.pnlProcessing, 0)
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.pnlProduct.ResumeLayout(False)
        Me.pnlProduct.PerformLayout()
        Me.pnlPayment.ResumeLayout(False)
        Me.pnlPayment.PerformLayout()
        CType(Me.nudLimitTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudLimitCount, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlProcessing.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As Panel
    Friend WithEvents pnlProduct As RiverControl.RiverPanel
    Friend WithEvents chkGroupViewTF As RiverControl.rcCheckBox
    Friend WithEvents lblFormTitle As Label
    Friend WithEvents lvProduct As RiverControl.RiverLsitView
    Friend WithEvents ColumnHeader1 As ColumnHeader
    Friend WithEvents ColumnHeader2 As ColumnHeader
    Friend WithEvents ColumnHeader7 As ColumnHeader
    Friend WithEvents ColumnHeader10 As ColumnHeader
    Friend WithEvents ColumnHeader3 As ColumnHeader
    Friend WithEvents btnKeywordSearch As RiverControl.RiverButton
    Friend WithEvents txtSearchKeyword As RiverControl.RiverTextBox
    Friend WithEvents cboProductGroup As RiverControl.RiverCombo
    Friend WithEvents UcSideMemberInfo1 As ucSideMemberInfo
    Friend WithEvents pnlPayment As RiverControl.RiverPanel
    Friend WithEvents txtProductPoint As RiverControl.RiverTextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents chkAutoPointTF As RiverControl.rcCheckBox
    Friend WithEvents chkPointDepositTF As RiverControl.rcCheckBox
    Friend WithEvents txtMemberUsePoint As RiverControl.RiverTextBox
    Friend WithEvents Label12 As Label
    Friend WithEvents chkPointUseTF As RiverControl.rcCheckBox
    Friend WithEvents dtpPayTime As DateTimePicker
    Friend WithEvents RcDottedLine2 As RiverControl.rcDottedLine
    Friend WithEvents RcDottedLine1 As RiverControl.rcDottedLine
    Friend WithEvents btnCouponApply As RiverControl.RiverButton
    Friend WithEvents Label11 As Label
    Friend WithEvents chkTaxReceiptTF As RiverControl.rcCheckBox
    Friend WithEvents txtPayPrice As Label
    Friend WithEvents lblPayPrice As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents lblUnPayPrice As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents chkPrintTF As RiverControl.rcCheckBox
    Friend WithEvents chkCashReceiptTF As RiverControl.rcCheckBox
    Friend WithEvents cboBank As RiverControl.RiverCombo
    Friend WithEvents cboPaymentUserName As RiverControl.RiverCombo
    Friend WithEvents lblPaymentUserName As Label
    Friend WithEvents chkCashCreditTF As RiverControl.rcCheckBox
    Friend WithEvents lblPayTitle As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents dtpPayDate As DateTimePicker
    Friend WithEvents lblPayDate As Label
    Friend WithEvents txtSumPrice As RiverControl.RiverTextBox
    Friend WithEvents lblPayMethod As Label
    Friend WithEvents txtMemo As RiverControl.RiverTextBox
    Friend WithEvents lblMemo As Label
    Friend WithEvents dtpLimitDate As DateTimePicker
    Friend WithEvents Label4 As Label
    Friend WithEvents nudLimitTime As NumericUpDown
    Friend WithEvents Label15 As Label
    Friend WithEvents nudLimitCount As NumericUpDown
    Friend WithEvents Label9 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents txtUnPayPrice As RiverControl.RiverTextBox
    Friend WithEvents txtSalePrice As RiverControl.RiverTextBox
    Friend WithEvents RcDottedLine3 As RiverControl.rcDottedLine
    Friend WithEvents dtpSellTime As DateTimePicker
    Friend WithEvents dtpSellDate As DateTimePicker
    Friend WithEvents Label10 As Label
    Friend WithEvents rsModal As RiverControl.rcSwitch
    Friend WithEvents txtModalMsg As RiverControl.rcCommentLabel
    Friend WithEvents cboProductOption As RiverControl.RiverCombo
    Friend WithEvents Label17 As Label
    Friend WithEvents Label16 As Label
    Friend WithEvents cboCreditInstall As RiverControl.RiverCombo
    Friend WithEvents btnPayMethod4 As RiverControl.RiverButton
    Friend WithEvents btnPayMethod3 As RiverControl.RiverButton
    Friend WithEvents btnPayMethod2 As RiverControl.RiverButton
    Friend WithEvents btnPayMethod1 As RiverControl.RiverButton
    Friend WithEvents cboCashReceiptConsumer As RiverControl.RiverCombo
    Friend WithEvents dtpStartDate As DateTimePicker
    Friend WithEvents pnlProcessing As Panel
    Friend WithEvents Label14 As Label
    Friend WithEvents Label18 As Label
    Friend WithEvents ProgressBar As ProgressBar
    Friend WithEvents lblPosModeStatus As Label
    Friend WithEvents cboShopKey As RiverControl.RiverCombo
End Class
