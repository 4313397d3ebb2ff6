Partial Class frmConfigReceipt
    Inherits frm00ShowDialog

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmConfigReceipt))
        Me.lvConfig = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.imgConfigType = New System.Windows.Forms.ImageList(Me.components)
        Me.pnlForm = New RiverControl.RiverPanel()
        Me.btnFormAddShare = New RiverControl.RiverButton()
        Me.btnFormDetail = New RiverControl.RiverButton()
        Me.btnGroupDown = New RiverControl.RiverButton()
        Me.btnGroupUp = New RiverControl.RiverButton()
        Me.btnFormRemove = New RiverControl.RiverButton()
        Me.btnFormModify = New RiverControl.RiverButton()
        Me.lvForm = New RiverControl.RiverLsitView()
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.btnFormAdd = New RiverControl.RiverButton()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.pnlKsNet = New RiverControl.RiverPanel()
        Me.btnKsNetSignPath = New RiverControl.RiverButton()
        Me.txtKsNetSignPath = New RiverControl.RiverTextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.cboKsSignType = New RiverControl.RiverCombo()
        Me.Label117 = New System.Windows.Forms.Label()
        Me.RcDottedLine2 = New RiverControl.rcDottedLine()
        Me.chkKsPrintPointTF = New RiverControl.rcCheckBox()
        Me.chkKsPrintPayServiceTF = New RiverControl.rcCheckBox()
        Me.Label114 = New System.Windows.Forms.Label()
        Me.rsKsPrintBarCodeType = New RiverControl.rcSwitch()
        Me.chkKsPrintBarCodeTF = New RiverControl.rcCheckBox()
        Me.chkKsPrintMemberTF = New RiverControl.rcCheckBox()
        Me.Label115 = New System.Windows.Forms.Label()
        Me.chkKsPrintComTF = New RiverControl.rcCheckBox()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.txtKsPrintReceiptMent = New RiverControl.RiverTextBox()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.txtKsPrintRefundMent = New RiverControl.RiverTextBox()
        Me.Label109 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.pnlSam4s = New RiverControl.RiverPanel()
        Me.chkReceiptViewPointTF = New RiverControl.rcCheckBox()
        Me.chkReceiptViewPayServiceTF = New RiverControl.rcCheckBox()
        Me.RcCommentLabel1 = New RiverControl.rcCommentLabel()
        Me.RcCommentLabel10 = New RiverControl.rcCommentLabel()
        Me.chkReceiptViewTaxTF = New RiverControl.rcCheckBox()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.cboPrintReceiptPrinter = New RiverControl.RiverCombo()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.txtPrintReceiptMent = New RiverControl.RiverTextBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.txtPrintReceiptTitle = New RiverControl.RiverTextBox()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.chkReceiptDetailListTF = New RiverControl.rcCheckBox()
        Me.chkReceiptViewMemberTF = New RiverControl.rcCheckBox()
        Me.pnlEReceipt = New RiverControl.RiverPanel()
        Me.chkeReceiptCompanyInfoTF = New RiverControl.rcCheckBox()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.rseReceiptBarCodeType = New RiverControl.rcSwitch()
        Me.chkeReceiptViewBarCodeTF = New RiverControl.rcCheckBox()
        Me.chkeReceiptViewPointTF = New RiverControl.rcCheckBox()
        Me.txteReceiptMent = New RiverControl.RiverTextBox()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.chkeReceiptViewPayServiceTF = New RiverControl.rcCheckBox()
        Me.chkeReceiptViewTaxTF = New RiverControl.rcCheckBox()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.txteReceiptGreeting = New RiverControl.RiverTextBox()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.txteReceiptTitle = New RiverControl.RiverTextBox()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.chkeReceiptDetailListTF = New RiverControl.rcCheckBox()
        Me.chkeReceiptViewMemberTF = New RiverControl.rcCheckBox()
        Me.pnlAutoCoupon = New RiverControl.RiverPanel()
        Me.chkReceiptAutoCouponTF = New RiverControl.rcCheckBox()
        Me.pnlReceiptAutoCouponTF = New System.Windows.Forms.Panel()
        Me.txtReceiptCouponCaseHelp = New RiverControl.rcCommentLabel()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.cboReceiptCouponCase = New RiverControl.RiverCombo()
        Me.cboCouponLimitDate = New RiverControl.RiverCombo()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.txtReceiptCouponCaseValue = New RiverControl.RiverTextBox()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.Label122 = New System.Windows.Forms.Label()
        Me.txtMinPayPrice = New RiverControl.RiverTextBox()
        Me.rdoSaleType = New RiverControl.rcSwitch()
        Me.txtSalePrice = New RiverControl.RiverTextBox()
        Me.Label121 = New System.Windows.Forms.Label()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.txtSaleRate = New RiverControl.RiverTextBox()
        Me.txtMaxSalePrice = New RiverControl.RiverTextBox()
        Me.Label120 = New System.Windows.Forms.Label()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.ProgressBar = New System.Windows.Forms.ProgressBar()
        Me.pnlTranReceipt = New RiverControl.RiverPanel()
        Me.chkPrintItemSellerBankTF = New RiverControl.rcCheckBox()
        Me.chkPrintItemValidDateTF = New RiverControl.rcCheckBox()
        Me.chkPrintItemPayDateTF = New RiverControl.rcCheckBox()
        Me.chkPrintItemAddrTF = New RiverControl.rcCheckBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.RcCommentLabel2 = New RiverControl.rcCommentLabel()
        Me.chkContainVatTF = New RiverControl.rcSwitch()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.btnOpenTranWatermarkImage = New RiverControl.RiverButton()
        Me.txtTranWatermarkImage = New RiverControl.RiverTextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtEtcMemo = New RiverControl.RiverTextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.txtBuyerValidDate = New RiverControl.RiverTextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.txtBuyerPayMessage = New RiverControl.RiverTextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.chkSplitPrintTF = New RiverControl.rcCheckBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.btnReset = New RiverControl.RiverButton()
        Me.btnPreset3 = New RiverControl.RiverButton()
        Me.btnPreset2 = New RiverControl.RiverButton()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.btnPreset1 = New RiverControl.RiverButton()
        Me.txtPrintTitle = New RiverControl.RiverTextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.pnlLabel = New RiverControl.RiverPanel()
        Me.btnLabelAddShare = New RiverControl.RiverButton()
        Me.btnLabelDetail = New RiverControl.RiverButton()
        Me.btnLabelDown = New RiverControl.RiverButton()
        Me.btnLabelUp = New RiverControl.RiverButton()
        Me.btnLabelRemove = New RiverControl.RiverButton()
        Me.btnLabelModify = New RiverControl.RiverButton()
        Me.lvLabel = New RiverControl.RiverLsitView()
        Me.ColumnHeader6 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader7 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader8 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader9 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.btnLabelAdd = New RiverControl.RiverButton()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlForm.SuspendLayout()
        Me.pnlKsNet.SuspendLayout()
        Me.pnlSam4s.SuspendLayout()
        Me.pnlEReceipt.SuspendLayout()
        Me.pnlAutoCoupon.SuspendLayout()
        Me.pnlReceiptAutoCouponTF.SuspendLayout()
        Me.pnlTranReceipt.SuspendLayout()
        Me.pnlLabel.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(800, 512)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(688, 512)
        '
        'pnlMain
        '
        Me.pnlMain.Location = New System.Drawing.Point(184, 520)
        Me.pnlMain.Size = New System.Drawing.Size(96, 24)
        Me.pnlMain.Visible = False
        '
        'lvConfig
        '
        Me.lvConfig.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1})
        Me.lvConfig.FullRowSelect = True
        Me.lvConfig.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.lvConfig.HideSelection = False
        Me.lvConfig.Location = New System.Drawing.Point(8, 8)
        Me.lvConfig.MultiSelect = False
        Me.lvConfig.Name = "lvConfig"
        Me.lvConfig.Size = New System.Drawing.Size(192, 496)
        Me.lvConfig.SmallImageList = Me.imgConfigType
        Me.lvConfig.TabIndex = 3
        Me.lvConfig.UseCompatibleStateImageBehavior = False
        Me.lvConfig.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "설정"
        Me.ColumnHeader1.Width = 144
        '
        'imgConfigType
        '
        Me.imgConfigType.ImageStream = CType(resources.GetObject("imgConfigType.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgConfigType.TransparentColor = System.Drawing.Color.Transparent
        Me.imgConfigType.Images.SetKeyName(0, "default_1arrow.png")
        '
        'pnlForm
        '
        Me.pnlForm.Controls.Add(Me.btnFormAddShare)
        Me.pnlForm.Controls.Add(Me.btnFormDetail)
        Me.pnlForm.Controls.Add(Me.btnGroupDown)
        Me.pnlForm.Controls.Add(Me.btnGroupUp)
        Me.pnlForm.Controls.Add(Me.btnFormRemove)
        Me.pnlForm.Controls.Add(Me.btnFormModify)
        Me.pnlForm.Controls.Add(Me.lvForm)
        Me.pnlForm.Controls.Add(Me.btnFormAdd)
        Me.pnlForm.Controls.Add(Me.Label7)
        Me.pnlForm.Controls.Add(Me.Label16)
        Me.pnlForm.fnSetDiameter = 0
        Me.pnlForm.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.pnlForm.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.pnlForm.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.pnlForm.Location = New System.Drawing.Point(208, 8)
        Me.pnlForm.Name = "pnlForm"
        Me.pnlForm.Size = New System.Drawing.Size(696, 496)
        Me.pnlForm.TabIndex = 36
        Me.pnlForm.Visible = False
        '
        'btnFormAddShare
        '
        Me.btnFormAddShare.ForeColor = System.Drawing.Color.Black
        Me.btnFormAddShare.Location = New System.Drawing.Point(8, 464)
        Me.btnFormAddShare.Name = "btnFormAddShare"
        Me.btnFormAddShare.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Standard
        Me.btnFormAddShare.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnFormAddShare.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnFormAddShare.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnFormAddShare.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnFormAddShare.SetFocusMark = True
        Me.btnFormAddShare.SetImageXGap = 0
        Me.btnFormAddShare.SetImageYGap = 0
        Me.btnFormAddShare.SetLeftRounding = True
        Me.btnFormAddShare.SetOnOff = True
        Me.btnFormAddShare.SetRightRounding = True
        Me.btnFormAddShare.SetSubTextMode = False
        Me.btnFormAddShare.SetXGap = 0
        Me.btnFormAddShare.SetYGap = 0
        Me.btnFormAddShare.Size = New System.Drawing.Size(120, 24)
        Me.btnFormAddShare.TabIndex = 83
        Me.btnFormAddShare.Text = "공유폼 가져오기"
        Me.btnFormAddShare.UseVisualStyleBackColor = True
        '
        'btnFormDetail
        '
        Me.btnFormDetail.ForeColor = System.Drawing.Color.Black
        Me.btnFormDetail.Location = New System.Drawing.Point(232, 464)
        Me.btnFormDetail.Name = "btnFormDetail"
        Me.btnFormDetail.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Standard
        Me.btnFormDetail.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnFormDetail.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnFormDetail.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnFormDetail.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnFormDetail.SetFocusMark = True
        Me.btnFormDetail.SetImageXGap = 0
        Me.btnFormDetail.SetImageYGap = 0
        Me.btnFormDetail.SetLeftRounding = True
        Me.btnFormDetail.SetOnOff = True
        Me.btnFormDetail.SetRightRounding = True
        Me.btnFormDetail.SetSubTextMode = False
        Me.btnFormDetail.SetXGap = 0
        Me.btnFormDetail.SetYGap = 0
        Me.btnFormDetail.Size = New System.Drawing.Size(88, 24)
        Me.btnFormDetail.TabIndex = 82
        Me.btnFormDetail.Text = "세부 설정"
        Me.btnFormDetail.UseVisualStyleBackColor = True
        '
        'btnGroupDown
        '
        Me.btnGroupDown.ForeColor = System.Drawing.Color.Black
        Me.btnGroupDown.Image = My.Resources.Resources.arrow_down
        Me.btnGroupDown.Location = New System.Drawing.Point(656, 464)
        Me.btnGroupDown.Name = "btnGroupDown"
        Me.btnGroupDown.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Standard
        Me.btnGroupDown.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnGroupDown.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnGroupDown.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnGroupDown.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnGroupDown.SetFocusMark = True
        Me.btnGroupDown.SetImageXGap = 0
        Me.btnGroupDown.SetImageYGap = 0
        Me.btnGroupDown.SetLeftRounding = True
        Me.btnGroupDown.SetOnOff = True
        Me.btnGroupDown.SetRightRounding = True
        Me.btnGroupDown.SetSubTextMode = False
        Me.btnGroupDown.SetXGap = 0
        Me.btnGroupDown.SetYGap = 0
        Me.btnGroupDown.Size = New System.Drawing.Size(32, 24)
        Me.btnGroupDown.TabIndex = 81
        Me.btnGroupDown.Text = " "
        Me.btnGroupDown.UseVisualStyleBackColor = True
        '
        'btnGroupUp
        '
        Me.btnGroupUp.ForeColor = System.Drawing.Color.Black
        Me.btnGroupUp.Image = My.Resources.Resources.arrow_up
        Me.btnGroupUp.Location = New System.Drawing.Point(616, 464)
        Me.btnGroupUp.Name = "btnGroupUp"
        Me.btnGroupUp.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Standard
        Me.btnGroupUp.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnGroupUp.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnGroupUp.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnGroupUp.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnGroupUp.SetFocusMark = True
        Me.btnGroupUp.SetImageXGap = 0
        Me.btnGroupUp.SetImageYGap = 0
        Me.btnGroupUp.SetLeftRounding = True
        Me.btnGroupUp.SetOnOff = True
        Me.btnGroupUp.SetRightRounding = True
        Me.btnGroupUp.SetSubTextMode = False
        Me.btnGroupUp.SetXGap = 0
        Me.btnGroupUp.SetYGap = 0
        Me.btnGroupUp.Size = New System.Drawing.Size(32, 24)
        Me.btnGroupUp.TabIndex = 80
        Me.btnGroupUp.Text = " "
        Me.btnGroupUp.UseVisualStyleBackColor = True
        '
        'btnFormRemove
        '
        Me.btnFormRemove.ForeColor = System.Drawing.Color.Black
        Me.btnFormRemove.Location = New System.Drawing.Point(424, 464)
        Me.btnFormRemove.Name = "btnFormRemove"
        Me.btnFormRemove.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Standard
        Me.btnFormRemove.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnFormRemove.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnFormRemove.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnFormRemove.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnFormRemove.SetFocusMark = True
        Me.btnFormRemove.SetImageXGap = 0
        Me.btnFormRemove.SetImageYGap = 0
        Me.btnFormRemove.SetLeftRounding = True
        Me.btnFormRemove.SetOnOff = True
        Me.btnFormRemove.SetRightRounding = True
        Me.btnFormRemove.SetSubTextMode = False
        Me.btnFormRemove.SetXGap = 0
        Me.btnFormRemove.SetYGap = 0
        Me.btnFormRemove.Size = New System.Drawing.Size(88, 24)
        Me.btnFormRemove.TabIndex = 79
        Me.btnFormRemove.Text = "삭제"
        Me.btnFormRemove.UseVisualStyleBackColor = True
        '
        'btnFormModify
        '
        Me.btnFormModify.ForeColor = System.Drawing.Color.Black
        Me.btnFormModify.Location = New System.Drawing.Point(328, 464)
        Me.btnFormModify.Name = "btnFormModify"
        Me.btnFormModify.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Standard
        Me.btnFormModify.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnFormModify.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnFormModify.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnFormModify.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnFormModify.SetFocusMark = True
        Me.btnFormModify.SetImageXGap = 0
        Me.btnFormModify.SetImageYGap = 0
        Me.btnFormModify.SetLeftRounding = True
        Me.btnFormModify.SetOnOff = True
        Me.btnFormModify.SetRightRounding = True
        Me.btnFormModify.SetSubTextMode = False
        Me.btnFormModify.SetXGap = 0
        Me.btnFormModify.SetYGap = 0
        Me.btnFormModify.Size = New System.Drawing.Size(88, 24)
        Me.btnFormModify.TabIndex = 78
        Me.btnFormModify.Text = "수정"
        Me.btnFormModify.UseVisualStyleBackColor = True
        '
        'lvForm
        '
        Me.lvForm.AllowColumnReorder = True
        Me.lvForm.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvForm.AutoNoResult = False
        Me.lvForm.AutoSort = True
        Me.lvForm.AutoSortEndUpdate = True
        Me.lvForm.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader5, Me.ColumnHeader4})
        Me.lvForm.fnSetColumnSizeSaveTF = True
        Me.lvForm.fnSetCopyTF = True
        Me.lvForm.fnSetDelTF = True
        Me.lvForm.fnUseFilterTF = False
        Me.lvForm.FullRowSelect = True
        Me.lvForm.GridLines = True
        Me.lvForm.HideSelection = False
        Me.lvForm.Location = New System.Drawing.Point(8, 64)
        Me.lvForm.MultiSelect = False
        Me.lvForm.Name = "lvForm"
        Me.lvForm.Size = New System.Drawing.Size(680, 392)
        Me.lvForm.TabIndex = 77
        Me.lvForm.UseCompatibleStateImageBehavior = False
        Me.lvForm.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "폼이름"
        Me.ColumnHeader2.Width = 150
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "출력 방향"
        Me.ColumnHeader3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader3.Width = 100
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "연동 항목"
        Me.ColumnHeader5.Width = 150
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "사용"
        Me.ColumnHeader4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnFormAdd
        '
        Me.btnFormAdd.ForeColor = System.Drawing.Color.Black
        Me.btnFormAdd.Location = New System.Drawing.Point(136, 464)
        Me.btnFormAdd.Name = "btnFormAdd"
        Me.btnFormAdd.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Standard
        Me.btnFormAdd.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnFormAdd.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnFormAdd.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnFormAdd.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnFormAdd.SetFocusMark = True
        Me.btnFormAdd.SetImageXGap = 0
        Me.btnFormAdd.SetImageYGap = 0
        Me.btnFormAdd.SetLeftRounding = True
        Me.btnFormAdd.SetOnOff = True
        Me.btnFormAdd.SetRightRounding = True
        Me.btnFormAdd.SetSubTextMode = False
        Me.btnFormAdd.SetXGap = 0
        Me.btnFormAdd.SetYGap = 0
        Me.btnFormAdd.Size = New System.Drawing.Size(88, 24)
        Me.btnFormAdd.TabIndex = 76
        Me.btnFormAdd.Text = "등록"
        Me.btnFormAdd.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.Label7.ForeColor = System.Drawing.Color.DimGray
        Me.Label7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label7.Location = New System.Drawing.Point(8, 32)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(680, 23)
        Me.Label7.TabIndex = 75
        Me.Label7.Text = "다양한 양식에 대응하는 출력물을 직접 만들어서 사용할 수 있습니다."
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label16.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label16.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label16.Location = New System.Drawing.Point(8, 8)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(680, 23)
        Me.Label16.TabIndex = 10
        Me.Label16.Text = "출력폼 설정"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlKsNet
        '
        Me.pnlKsNet.Controls.Add(Me.btnKsNetSignPath)
        Me.pnlKsNet.Controls.Add(Me.txtKsNetSignPath)
        Me.pnlKsNet.Controls.Add(Me.Label10)
        Me.pnlKsNet.Controls.Add(Me.cboKsSignType)
        Me.pnlKsNet.Controls.Add(Me.Label117)
        Me.pnlKsNet.Controls.Add(Me.RcDottedLine2)
        Me.pnlKsNet.Controls.Add(Me.chkKsPrintPointTF)
        Me.pnlKsNet.Controls.Add(Me.chkKsPrintPayServiceTF)
        Me.pnlKsNet.Controls.Add(Me.Label114)
        Me.pnlKsNet.Controls.Add(Me.rsKsPrintBarCodeType)
        Me.pnlKsNet.Controls.Add(Me.chkKsPrintBarCodeTF)
        Me.pnlKsNet.Controls.Add(Me.chkKsPrintMemberTF)
        Me.pnlKsNet.Controls.Add(Me.Label115)
        Me.pnlKsNet.Controls.Add(Me.chkKsPrintComTF)
        Me.pnlKsNet.Controls.Add(Me.Label113)
        Me.pnlKsNet.Controls.Add(Me.txtKsPrintReceiptMent)
        Me.pnlKsNet.Controls.Add(Me.Label111)
        Me.pnlKsNet.Controls.Add(Me.txtKsPrintRefundMent)
        Me.pnlKsNet.Controls.Add(Me.Label109)
        Me.pnlKsNet.Controls.Add(Me.Label1)
        Me.pnlKsNet.Controls.Add(Me.Label2)
        Me.pnlKsNet.fnSetDiameter = 0
        Me.pnlKsNet.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.pnlKsNet.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.pnlKsNet.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.pnlKsNet.Location = New System.Drawing.Point(208, 8)
        Me.pnlKsNet.Name = "pnlKsNet"
        Me.pnlKsNet.Size = New System.Drawing.Size(696, 496)
        Me.pnlKsNet.TabIndex = 37
        Me.pnlKsNet.Visible = False
        '
        'btnKsNetSignPath
        '
        Me.btnKsNetSignPath.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnKsNetSignPath.ForeColor = System.Drawing.Color.Black
        Me.btnKsNetSignPath.Location = New System.Drawing.Point(600, 336)
        Me.btnKsNetSignPath.Name = "btnKsNetSignPath"
        Me.btnKsNetSignPath.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Standard
        Me.btnKsNetSignPath.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnKsNetSignPath.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnKsNetSignPath.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnKsNetSignPath.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnKsNetSignPath.SetFocusMark = True
        Me.btnKsNetSignPath.SetImageXGap = 0
        Me.btnKsNetSignPath.SetImageYGap = 0
        Me.btnKsNetSignPath.SetLeftRounding = True
        Me.btnKsNetSignPath.SetOnOff = True
        Me.btnKsNetSignPath.SetRightRounding = True
        Me.btnKsNetSignPath.SetSubTextMode = False
        Me.btnKsNetSignPath.SetXGap = 0
        Me.btnKsNetSignPath.SetYGap = 0
        Me.btnKsNetSignPath.Size = New System.Drawing.Size(88, 24)
        Me.btnKsNetSignPath.TabIndex = 112
        Me.btnKsNetSignPath.Text = "경로 선택"
        Me.btnKsNetSignPath.UseVisualStyleBackColor = True
        '
        'txtKsNetSignPath
        '
        Me.txtKsNetSignPath.BackColor = System.Drawing.Color.White
        Me.txtKsNetSignPath.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtKsNetSignPath.ForeColor = System.Drawing.Color.Black
        Me.txtKsNetSignPath.Location = New System.Drawing.Point(120, 336)
        Me.txtKsNetSignPath.MaxLength = 100
        Me.txtKsNetSignPath.Name = "txtKsNetSignPath"
        Me.txtKsNetSignPath.ReadOnly = True
        Me.txtKsNetSignPath.SetBackColor = System.Drawing.Color.White
        Me.txtKsNetSignPath.SetBackColorChange = True
        Me.txtKsNetSignPath.SetEnterToTabTF = False
        Me.txtKsNetSignPath.SetForeColor = System.Drawing.Color.Black
        Me.txtKsNetSignPath.SetInputAutoComma = False
        Me.txtKsNetSignPath.SetInputDecimalPoint = False
        Me.txtKsNetSignPath.SetInputMinus = False
        Me.txtKsNetSignPath.SetInputNumber = False
        Me.txtKsNetSignPath.SetInputPlus = False
        Me.txtKsNetSignPath.Size = New System.Drawing.Size(472, 25)
        Me.txtKsNetSignPath.TabIndex = 111
        Me.txtKsNetSignPath.TextDefault = "기본값 사용"
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label10.ForeColor = System.Drawing.Color.DimGray
        Me.Label10.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label10.Location = New System.Drawing.Point(8, 336)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(104, 24)
        Me.Label10.TabIndex = 110
        Me.Label10.Text = "전자서명경로"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboKsSignType
        '
        Me.cboKsSignType.BackColor = System.Drawing.SystemColors.Window
        Me.cboKsSignType.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboKsSignType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboKsSignType.fnSetDefaultTextColor = True
        Me.cboKsSignType.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.cboKsSignType.ItemHeight = 19
        Me.cboKsSignType.Location = New System.Drawing.Point(120, 304)
        Me.cboKsSignType.Name = "cboKsSignType"
        Me.cboKsSignType.Size = New System.Drawing.Size(152, 25)
        Me.cboKsSignType.TabIndex = 109
        '
        'Label117
        '
        Me.Label117.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label117.ForeColor = System.Drawing.Color.DimGray
        Me.Label117.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label117.Location = New System.Drawing.Point(8, 304)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(104, 24)
        Me.Label117.TabIndex = 108
        Me.Label117.Text = "전자서명"
        Me.Label117.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RcDottedLine2
        '
        Me.RcDottedLine2.BackColor = System.Drawing.Color.Transparent
        Me.RcDottedLine2.BackgroundImage = CType(resources.GetObject("RcDottedLine2.BackgroundImage"), System.Drawing.Image)
        Me.RcDottedLine2.Location = New System.Drawing.Point(8, 288)
        Me.RcDottedLine2.Name = "RcDottedLine2"
        Me.RcDottedLine2.Size = New System.Drawing.Size(680, 9)
        Me.RcDottedLine2.TabIndex = 107
        Me.RcDottedLine2.TabStop = False
        '
        'chkKsPrintPointTF
        '
        Me.chkKsPrintPointTF.AutoSize = True
        Me.chkKsPrintPointTF.BackColor = System.Drawing.Color.Transparent
        Me.chkKsPrintPointTF.Checked = True
        Me.chkKsPrintPointTF.EventEnabled = True
        Me.chkKsPrintPointTF.fnGetText = "회원 포인트 정보"
        Me.chkKsPrintPointTF.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkKsPrintPointTF.Location = New System.Drawing.Point(120, 192)
        Me.chkKsPrintPointTF.Name = "chkKsPrintPointTF"
        Me.chkKsPrintPointTF.Size = New System.Drawing.Size(176, 24)
        Me.chkKsPrintPointTF.TabIndex = 103
        '
        'chkKsPrintPayServiceTF
        '
        Me.chkKsPrintPayServiceTF.AutoSize = True
        Me.chkKsPrintPayServiceTF.BackColor = System.Drawing.Color.Transparent
        Me.chkKsPrintPayServiceTF.Checked = False
        Me.chkKsPrintPayServiceTF.EventEnabled = True
        Me.chkKsPrintPayServiceTF.fnGetText = "회원권 정보"
        Me.chkKsPrintPayServiceTF.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkKsPrintPayServiceTF.Location = New System.Drawing.Point(472, 232)
        Me.chkKsPrintPayServiceTF.Name = "chkKsPrintPayServiceTF"
        Me.chkKsPrintPayServiceTF.Size = New System.Drawing.Size(176, 24)
        Me.chkKsPrintPayServiceTF.TabIndex = 101
        Me.chkKsPrintPayServiceTF.Visible = False
        '
        'Label114
        '
        Me.Label114.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label114.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label114.ForeColor = System.Drawing.Color.DimGray
        Me.Label114.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label114.Location = New System.Drawing.Point(8, 224)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(104, 24)
        Me.Label114.TabIndex = 106
        Me.Label114.Text = "바코드"
        Me.Label114.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'rsKsPrintBarCodeType
        '
        Me.rsKsPrintBarCodeType.BackColor = System.Drawing.Color.Transparent
        Me.rsKsPrintBarCodeType.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.rsKsPrintBarCodeType.Checked = True
        Me.rsKsPrintBarCodeType.fn3rdStatus = False
        Me.rsKsPrintBarCodeType.fnChecked = True
        Me.rsKsPrintBarCodeType.fnSelected = 0
        Me.rsKsPrintBarCodeType.fnSet3rdText = "Center"
        Me.rsKsPrintBarCodeType.fnSet3rdValue = "1"
        Me.rsKsPrintBarCodeType.fnSetOffText = "휴대폰번호"
        Me.rsKsPrintBarCodeType.fnSetOffValue = "2"
        Me.rsKsPrintBarCodeType.fnSetOnText = "카드번호"
        Me.rsKsPrintBarCodeType.fnSetOnValue = "0"
        Me.rsKsPrintBarCodeType.Location = New System.Drawing.Point(120, 256)
        Me.rsKsPrintBarCodeType.Name = "rsKsPrintBarCodeType"
        Me.rsKsPrintBarCodeType.Selected = 0
        Me.rsKsPrintBarCodeType.Size = New System.Drawing.Size(224, 24)
        Me.rsKsPrintBarCodeType.TabIndex = 105
        '
        'chkKsPrintBarCodeTF
        '
        Me.chkKsPrintBarCodeTF.AutoSize = True
        Me.chkKsPrintBarCodeTF.BackColor = System.Drawing.Color.Transparent
        Me.chkKsPrintBarCodeTF.Checked = True
        Me.chkKsPrintBarCodeTF.EventEnabled = True
        Me.chkKsPrintBarCodeTF.fnGetText = "바코드 표시"
        Me.chkKsPrintBarCodeTF.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkKsPrintBarCodeTF.Location = New System.Drawing.Point(120, 224)
        Me.chkKsPrintBarCodeTF.Name = "chkKsPrintBarCodeTF"
        Me.chkKsPrintBarCodeTF.Size = New System.Drawing.Size(176, 24)
        Me.chkKsPrintBarCodeTF.TabIndex = 104
        '
        'chkKsPrintMemberTF
        '
        Me.chkKsPrintMemberTF.AutoSize = True
        Me.chkKsPrintMemberTF.BackColor = System.Drawing.Color.Transparent
        Me.chkKsPrintMemberTF.Checked = True
        Me.chkKsPrintMemberTF.EventEnabled = True
        Me.chkKsPrintMemberTF.fnGetText = "회원 정보"
        Me.chkKsPrintMemberTF.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkKsPrintMemberTF.Location = New System.Drawing.Point(360, 232)
        Me.chkKsPrintMemberTF.Name = "chkKsPrintMemberTF"
        Me.chkKsPrintMemberTF.Size = New System.Drawing.Size(176, 24)
        Me.chkKsPrintMemberTF.TabIndex = 102
        Me.chkKsPrintMemberTF.Visible = False
        '
        'Label115
        '
        Me.Label115.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label115.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label115.ForeColor = System.Drawing.Color.DimGray
        Me.Label115.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label115.Location = New System.Drawing.Point(8, 192)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(104, 24)
        Me.Label115.TabIndex = 100
        Me.Label115.Text = "출력 항목"
        Me.Label115.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkKsPrintComTF
        '
        Me.chkKsPrintComTF.AutoSize = True
        Me.chkKsPrintComTF.BackColor = System.Drawing.Color.Transparent
        Me.chkKsPrintComTF.Checked = False
        Me.chkKsPrintComTF.EventEnabled = True
        Me.chkKsPrintComTF.fnGetText = "가맹점용 출력"
        Me.chkKsPrintComTF.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkKsPrintComTF.Location = New System.Drawing.Point(120, 160)
        Me.chkKsPrintComTF.Name = "chkKsPrintComTF"
        Me.chkKsPrintComTF.Size = New System.Drawing.Size(120, 24)
        Me.chkKsPrintComTF.TabIndex = 99
        '
        'Label113
        '
        Me.Label113.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label113.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label113.ForeColor = System.Drawing.Color.DimGray
        Me.Label113.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label113.Location = New System.Drawing.Point(8, 160)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(104, 24)
        Me.Label113.TabIndex = 98
        Me.Label113.Text = "출력"
        Me.Label113.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtKsPrintReceiptMent
        '
        Me.txtKsPrintReceiptMent.BackColor = System.Drawing.Color.White
        Me.txtKsPrintReceiptMent.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtKsPrintReceiptMent.ForeColor = System.Drawing.Color.Black
        Me.txtKsPrintReceiptMent.Location = New System.Drawing.Point(120, 128)
        Me.txtKsPrintReceiptMent.MaxLength = 100
        Me.txtKsPrintReceiptMent.Name = "txtKsPrintReceiptMent"
        Me.txtKsPrintReceiptMent.SetBackColor = System.Drawing.Color.White
        Me.txtKsPrintReceiptMent.SetBackColorChange = True
        Me.txtKsPrintReceiptMent.SetEnterToTabTF = False
        Me.txtKsPrintReceiptMent.SetForeColor = System.Drawing.Color.Black
        Me.txtKsPrintReceiptMent.SetInputAutoComma = False
        Me.txtKsPrintReceiptMent.SetInputDecimalPoint = False
        Me.txtKsPrintReceiptMent.SetInputMinus = False
        Me.txtKsPrintReceiptMent.SetInputNumber = False
        Me.txtKsPrintReceiptMent.SetInputPlus = False
        Me.txtKsPrintReceiptMent.Size = New System.Drawing.Size(568, 25)
        Me.txtKsPrintReceiptMent.TabIndex = 97
        Me.txtKsPrintReceiptMent.TextDefault = ""
        '
        'Label111
        '
        Me.Label111.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label111.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label111.ForeColor = System.Drawing.Color.DimGray
        Me.Label111.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label111.Location = New System.Drawing.Point(8, 128)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(104, 24)
        Me.Label111.TabIndex = 96
        Me.Label111.Text = "인사말"
        Me.Label111.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtKsPrintRefundMent
        '
        Me.txtKsPrintRefundMent.AcceptsReturn = True
        Me.txtKsPrintRefundMent.BackColor = System.Drawing.Color.White
        Me.txtKsPrintRefundMent.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtKsPrintRefundMent.ForeColor = System.Drawing.Color.Black
        Me.txtKsPrintRefundMent.Location = New System.Drawing.Point(120, 64)
        Me.txtKsPrintRefundMent.MaxLength = 100
        Me.txtKsPrintRefundMent.Multiline = True
        Me.txtKsPrintRefundMent.Name = "txtKsPrintRefundMent"
        Me.txtKsPrintRefundMent.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtKsPrintRefundMent.SetBackColor = System.Drawing.Color.White
        Me.txtKsPrintRefundMent.SetBackColorChange = True
        Me.txtKsPrintRefundMent.SetEnterToTabTF = False
        Me.txtKsPrintRefundMent.SetForeColor = System.Drawing.Color.Black
        Me.txtKsPrintRefundMent.SetInputAutoComma = False
        Me.txtKsPrintRefundMent.SetInputDecimalPoint = False
        Me.txtKsPrintRefundMent.SetInputMinus = False
        Me.txtKsPrintRefundMent.SetInputNumber = False
        Me.txtKsPrintRefundMent.SetInputPlus = False
        Me.txtKsPrintRefundMent.Size = New System.Drawing.Size(568, 56)
        Me.txtKsPrintRefundMent.TabIndex = 95
        Me.txtKsPrintRefundMent.TextDefault = ""
        '
        'Label109
        '
        Me.Label109.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label109.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label109.ForeColor = System.Drawing.Color.DimGray
        Me.Label109.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label109.Location = New System.Drawing.Point(8, 64)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(104, 24)
        Me.Label109.TabIndex = 94
        Me.Label109.Text = "환불안내"
        Me.Label109.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(8, 32)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(680, 23)
        Me.Label1.TabIndex = 75
        Me.Label1.Text = "영수증 출력 기능이 포함된 단말기를 사용할 경우 설정 옵션입니다."
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label2.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Location = New System.Drawing.Point(8, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(680, 23)
        Me.Label2.TabIndex = 10
        Me.Label2.Text = "단말기 출력"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlSam4s
        '
        Me.pnlSam4s.Controls.Add(Me.chkReceiptViewPointTF)
        Me.pnlSam4s.Controls.Add(Me.chkReceiptViewPayServiceTF)
        Me.pnlSam4s.Controls.Add(Me.RcCommentLabel1)
        Me.pnlSam4s.Controls.Add(Me.RcCommentLabel10)
        Me.pnlSam4s.Controls.Add(Me.chkReceiptViewTaxTF)
        Me.pnlSam4s.Controls.Add(Me.Label82)
        Me.pnlSam4s.Controls.Add(Me.cboPrintReceiptPrinter)
        Me.pnlSam4s.Controls.Add(Me.Label65)
        Me.pnlSam4s.Controls.Add(Me.txtPrintReceiptMent)
        Me.pnlSam4s.Controls.Add(Me.Label51)
        Me.pnlSam4s.Controls.Add(Me.txtPrintReceiptTitle)
        Me.pnlSam4s.Controls.Add(Me.Label78)
        Me.pnlSam4s.Controls.Add(Me.Label3)
        Me.pnlSam4s.Controls.Add(Me.Label4)
        Me.pnlSam4s.Controls.Add(Me.chkReceiptDetailListTF)
        Me.pnlSam4s.Controls.Add(Me.chkReceiptViewMemberTF)
        Me.pnlSam4s.fnSetDiameter = 0
        Me.pnlSam4s.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.pnlSam4s.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.pnlSam4s.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.pnlSam4s.Location = New System.Drawing.Point(208, 8)
        Me.pnlSam4s.Name = "pnlSam4s"
        Me.pnlSam4s.Size = New System.Drawing.Size(696, 496)
        Me.pnlSam4s.TabIndex = 38
        Me.pnlSam4s.Visible = False
        '
        'chkReceiptViewPointTF
        '
        Me.chkReceiptViewPointTF.AutoSize = True
        Me.chkReceiptViewPointTF.BackColor = System.Drawing.Color.Transparent
        Me.chkReceiptViewPointTF.Checked = False
        Me.chkReceiptViewPointTF.EventEnabled = True
        Me.chkReceiptViewPointTF.fnGetText = "포인트 정보"
        Me.chkReceiptViewPointTF.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkReceiptViewPointTF.Location = New System.Drawing.Point(376, 256)
        Me.chkReceiptViewPointTF.Name = "chkReceiptViewPointTF"
        Me.chkReceiptViewPointTF.Size = New System.Drawing.Size(136, 24)
        Me.chkReceiptViewPointTF.TabIndex = 87
        '
        'chkReceiptViewPayServiceTF
        '
        Me.chkReceiptViewPayServiceTF.AutoSize = True
        Me.chkReceiptViewPayServiceTF.BackColor = System.Drawing.Color.Transparent
        Me.chkReceiptViewPayServiceTF.Checked = True
        Me.chkReceiptViewPayServiceTF.EventEnabled = True
        Me.chkReceiptViewPayServiceTF.fnGetText = "회원권 정보"
        Me.chkReceiptViewPayServiceTF.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkReceiptViewPayServiceTF.Location = New System.Drawing.Point(248, 256)
        Me.chkReceiptViewPayServiceTF.Name = "chkReceiptViewPayServiceTF"
        Me.chkReceiptViewPayServiceTF.Size = New System.Drawing.Size(120, 24)
        Me.chkReceiptViewPayServiceTF.TabIndex = 91
        '
        'RcCommentLabel1
        '
        Me.RcCommentLabel1.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel1.fnSetText = "시소이드는 SAM4S GIANT-100를 판매하지 않습니다. 인터넷으로 직접 구매하시기 바랍니다."
        Me.RcCommentLabel1.Location = New System.Drawing.Point(120, 128)
        Me.RcCommentLabel1.Name = "RcCommentLabel1"
        Me.RcCommentLabel1.Size = New System.Drawing.Size(568, 24)
        Me.RcCommentLabel1.TabIndex = 89
        '
        'RcCommentLabel10
        '
        Me.RcCommentLabel10.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel10.fnSetText = "일반 프린터로 출력할 수도 있지만, 출력물은 SAM4S GIANT-100 최적화되어 있습니다."
        Me.RcCommentLabel10.Location = New System.Drawing.Point(120, 96)
        Me.RcCommentLabel10.Name = "RcCommentLabel10"
        Me.RcCommentLabel10.Size = New System.Drawing.Size(568, 24)
        Me.RcCommentLabel10.TabIndex = 88
        '
        'chkReceiptViewTaxTF
        '
        Me.chkReceiptViewTaxTF.AutoSize = True
        Me.chkReceiptViewTaxTF.BackColor = System.Drawing.Color.Transparent
        Me.chkReceiptViewTaxTF.Checked = False
        Me.chkReceiptViewTaxTF.EventEnabled = True
        Me.chkReceiptViewTaxTF.fnGetText = "부가세 정보"
        Me.chkReceiptViewTaxTF.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkReceiptViewTaxTF.Location = New System.Drawing.Point(248, 224)
        Me.chkReceiptViewTaxTF.Name = "chkReceiptViewTaxTF"
        Me.chkReceiptViewTaxTF.Size = New System.Drawing.Size(120, 24)
        Me.chkReceiptViewTaxTF.TabIndex = 86
        '
        'Label82
        '
        Me.Label82.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label82.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label82.ForeColor = System.Drawing.Color.DimGray
        Me.Label82.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label82.Location = New System.Drawing.Point(8, 224)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(104, 24)
        Me.Label82.TabIndex = 85
        Me.Label82.Text = "출력 항목"
        Me.Label82.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboPrintReceiptPrinter
        '
        Me.cboPrintReceiptPrinter.BackColor = System.Drawing.SystemColors.Window
        Me.cboPrintReceiptPrinter.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboPrintReceiptPrinter.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPrintReceiptPrinter.fnSetDefaultTextColor = True
        Me.cboPrintReceiptPrinter.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.cboPrintReceiptPrinter.ItemHeight = 19
        Me.cboPrintReceiptPrinter.Location = New System.Drawing.Point(120, 64)
        Me.cboPrintReceiptPrinter.Name = "cboPrintReceiptPrinter"
        Me.cboPrintReceiptPrinter.Size = New System.Drawing.Size(224, 25)
        Me.cboPrintReceiptPrinter.TabIndex = 84
        '
        'Label65
        '
        Me.Label65.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label65.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label65.ForeColor = System.Drawing.Color.DimGray
        Me.Label65.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label65.Location = New System.Drawing.Point(8, 64)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(104, 24)
        Me.Label65.TabIndex = 83
        Me.Label65.Text = "프린터"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPrintReceiptMent
        '
        Me.txtPrintReceiptMent.BackColor = System.Drawing.Color.White
        Me.txtPrintReceiptMent.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtPrintReceiptMent.ForeColor = System.Drawing.Color.Black
        Me.txtPrintReceiptMent.Location = New System.Drawing.Point(120, 191)
        Me.txtPrintReceiptMent.MaxLength = 100
        Me.txtPrintReceiptMent.Name = "txtPrintReceiptMent"
        Me.txtPrintReceiptMent.SetBackColor = System.Drawing.Color.White
        Me.txtPrintReceiptMent.SetBackColorChange = True
        Me.txtPrintReceiptMent.SetEnterToTabTF = False
        Me.txtPrintReceiptMent.SetForeColor = System.Drawing.Color.Black
        Me.txtPrintReceiptMent.SetInputAutoComma = False
        Me.txtPrintReceiptMent.SetInputDecimalPoint = False
        Me.txtPrintReceiptMent.SetInputMinus = False
        Me.txtPrintReceiptMent.SetInputNumber = False
        Me.txtPrintReceiptMent.SetInputPlus = False
        Me.txtPrintReceiptMent.Size = New System.Drawing.Size(568, 25)
        Me.txtPrintReceiptMent.TabIndex = 82
        Me.txtPrintReceiptMent.TextDefault = ""
        '
        'Label51
        '
        Me.Label51.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label51.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label51.ForeColor = System.Drawing.Color.DimGray
        Me.Label51.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label51.Location = New System.Drawing.Point(8, 191)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(104, 24)
        Me.Label51.TabIndex = 81
        Me.Label51.Text = "인사말"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPrintReceiptTitle
        '
        Me.txtPrintReceiptTitle.BackColor = System.Drawing.Color.White
        Me.txtPrintReceiptTitle.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtPrintReceiptTitle.ForeColor = System.Drawing.Color.Black
        Me.txtPrintReceiptTitle.Location = New System.Drawing.Point(120, 160)
        Me.txtPrintReceiptTitle.MaxLength = 20
        Me.txtPrintReceiptTitle.Name = "txtPrintReceiptTitle"
        Me.txtPrintReceiptTitle.SetBackColor = System.Drawing.Color.White
        Me.txtPrintReceiptTitle.SetBackColorChange = True
        Me.txtPrintReceiptTitle.SetEnterToTabTF = False
        Me.txtPrintReceiptTitle.SetForeColor = System.Drawing.Color.Black
        Me.txtPrintReceiptTitle.SetInputAutoComma = False
        Me.txtPrintReceiptTitle.SetInputDecimalPoint = False
        Me.txtPrintReceiptTitle.SetInputMinus = False
        Me.txtPrintReceiptTitle.SetInputNumber = False
        Me.txtPrintReceiptTitle.SetInputPlus = False
        Me.txtPrintReceiptTitle.Size = New System.Drawing.Size(224, 25)
        Me.txtPrintReceiptTitle.TabIndex = 80
        Me.txtPrintReceiptTitle.TextDefault = ""
        '
        'Label78
        '
        Me.Label78.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label78.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label78.ForeColor = System.Drawing.Color.DimGray
        Me.Label78.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label78.Location = New System.Drawing.Point(8, 160)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(104, 24)
        Me.Label78.TabIndex = 79
        Me.Label78.Text = "제목"
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.Label3.ForeColor = System.Drawing.Color.DimGray
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(8, 32)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(680, 23)
        Me.Label3.TabIndex = 75
        Me.Label3.Text = "매출 정보 등록 시 영수증 출력 옵션을 설정할 수 있어요."
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label4.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.Location = New System.Drawing.Point(8, 8)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(680, 23)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "영수증 설정"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkReceiptDetailListTF
        '
        Me.chkReceiptDetailListTF.AutoSize = True
        Me.chkReceiptDetailListTF.BackColor = System.Drawing.Color.Transparent
        Me.chkReceiptDetailListTF.Checked = True
        Me.chkReceiptDetailListTF.EventEnabled = True
        Me.chkReceiptDetailListTF.fnGetText = "판매 내역"
        Me.chkReceiptDetailListTF.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkReceiptDetailListTF.Location = New System.Drawing.Point(120, 224)
        Me.chkReceiptDetailListTF.Name = "chkReceiptDetailListTF"
        Me.chkReceiptDetailListTF.Size = New System.Drawing.Size(176, 24)
        Me.chkReceiptDetailListTF.TabIndex = 97
        '
        'chkReceiptViewMemberTF
        '
        Me.chkReceiptViewMemberTF.AutoSize = True
        Me.chkReceiptViewMemberTF.BackColor = System.Drawing.Color.Transparent
        Me.chkReceiptViewMemberTF.Checked = True
        Me.chkReceiptViewMemberTF.EventEnabled = True
        Me.chkReceiptViewMemberTF.fnGetText = "회원 정보"
        Me.chkReceiptViewMemberTF.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkReceiptViewMemberTF.Location = New System.Drawing.Point(120, 256)
        Me.chkReceiptViewMemberTF.Name = "chkReceiptViewMemberTF"
        Me.chkReceiptViewMemberTF.Size = New System.Drawing.Size(136, 24)
        Me.chkReceiptViewMemberTF.TabIndex = 90
        '
        'pnlEReceipt
        '
        Me.pnlEReceipt.Controls.Add(Me.chkeReceiptCompanyInfoTF)
        Me.pnlEReceipt.Controls.Add(Me.Label91)
        Me.pnlEReceipt.Controls.Add(Me.Label87)
        Me.pnlEReceipt.Controls.Add(Me.rseReceiptBarCodeType)
        Me.pnlEReceipt.Controls.Add(Me.chkeReceiptViewBarCodeTF)
        Me.pnlEReceipt.Controls.Add(Me.chkeReceiptViewPointTF)
        Me.pnlEReceipt.Controls.Add(Me.txteReceiptMent)
        Me.pnlEReceipt.Controls.Add(Me.Label84)
        Me.pnlEReceipt.Controls.Add(Me.chkeReceiptViewPayServiceTF)
        Me.pnlEReceipt.Controls.Add(Me.chkeReceiptViewTaxTF)
        Me.pnlEReceipt.Controls.Add(Me.Label77)
        Me.pnlEReceipt.Controls.Add(Me.txteReceiptGreeting)
        Me.pnlEReceipt.Controls.Add(Me.Label80)
        Me.pnlEReceipt.Controls.Add(Me.txteReceiptTitle)
        Me.pnlEReceipt.Controls.Add(Me.Label81)
        Me.pnlEReceipt.Controls.Add(Me.Label5)
        Me.pnlEReceipt.Controls.Add(Me.Label6)
        Me.pnlEReceipt.Controls.Add(Me.chkeReceiptDetailListTF)
        Me.pnlEReceipt.Controls.Add(Me.chkeReceiptViewMemberTF)
        Me.pnlEReceipt.fnSetDiameter = 0
        Me.pnlEReceipt.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.pnlEReceipt.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.pnlEReceipt.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.pnlEReceipt.Location = New System.Drawing.Point(208, 8)
        Me.pnlEReceipt.Name = "pnlEReceipt"
        Me.pnlEReceipt.Size = New System.Drawing.Size(696, 496)
        Me.pnlEReceipt.TabIndex = 39
        Me.pnlEReceipt.Visible = False
        '
        'chkeReceiptCompanyInfoTF
        '
        Me.chkeReceiptCompanyInfoTF.BackColor = System.Drawing.Color.Transparent
        Me.chkeReceiptCompanyInfoTF.Checked = True
        Me.chkeReceiptCompanyInfoTF.EventEnabled = True
        Me.chkeReceiptCompanyInfoTF.fnGetText = "표시"
        Me.chkeReceiptCompanyInfoTF.Location = New System.Drawing.Point(120, 160)
        Me.chkeReceiptCompanyInfoTF.Name = "chkeReceiptCompanyInfoTF"
        Me.chkeReceiptCompanyInfoTF.Size = New System.Drawing.Size(96, 24)
        Me.chkeReceiptCompanyInfoTF.TabIndex = 95
        '
        'Label91
        '
        Me.Label91.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label91.ForeColor = System.Drawing.Color.DimGray
        Me.Label91.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label91.Location = New System.Drawing.Point(8, 160)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(104, 24)
        Me.Label91.TabIndex = 94
        Me.Label91.Text = "사업자 정보"
        Me.Label91.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label87
        '
        Me.Label87.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label87.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label87.ForeColor = System.Drawing.Color.DimGray
        Me.Label87.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label87.Location = New System.Drawing.Point(8, 256)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(104, 24)
        Me.Label87.TabIndex = 90
        Me.Label87.Text = "바코드"
        Me.Label87.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'rseReceiptBarCodeType
        '
        Me.rseReceiptBarCodeType.BackColor = System.Drawing.Color.Transparent
        Me.rseReceiptBarCodeType.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.rseReceiptBarCodeType.Checked = True
        Me.rseReceiptBarCodeType.fn3rdStatus = False
        Me.rseReceiptBarCodeType.fnChecked = True
        Me.rseReceiptBarCodeType.fnSelected = 0
        Me.rseReceiptBarCodeType.fnSet3rdText = "Center"
        Me.rseReceiptBarCodeType.fnSet3rdValue = "1"
        Me.rseReceiptBarCodeType.fnSetOffText = "휴대폰번호"
        Me.rseReceiptBarCodeType.fnSetOffValue = "2"
        Me.rseReceiptBarCodeType.fnSetOnText = "카드번호"
        Me.rseReceiptBarCodeType.fnSetOnValue = "0"
        Me.rseReceiptBarCodeType.Location = New System.Drawing.Point(120, 288)
        Me.rseReceiptBarCodeType.Name = "rseReceiptBarCodeType"
        Me.rseReceiptBarCodeType.Selected = 0
        Me.rseReceiptBarCodeType.Size = New System.Drawing.Size(224, 24)
        Me.rseReceiptBarCodeType.TabIndex = 89
        '
        'chkeReceiptViewBarCodeTF
        '
        Me.chkeReceiptViewBarCodeTF.AutoSize = True
        Me.chkeReceiptViewBarCodeTF.BackColor = System.Drawing.Color.Transparent
        Me.chkeReceiptViewBarCodeTF.Checked = True
        Me.chkeReceiptViewBarCodeTF.EventEnabled = True
        Me.chkeReceiptViewBarCodeTF.fnGetText = "바코드 표시"
        Me.chkeReceiptViewBarCodeTF.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkeReceiptViewBarCodeTF.Location = New System.Drawing.Point(120, 256)
        Me.chkeReceiptViewBarCodeTF.Name = "chkeReceiptViewBarCodeTF"
        Me.chkeReceiptViewBarCodeTF.Size = New System.Drawing.Size(176, 24)
        Me.chkeReceiptViewBarCodeTF.TabIndex = 88
        '
        'chkeReceiptViewPointTF
        '
        Me.chkeReceiptViewPointTF.AutoSize = True
        Me.chkeReceiptViewPointTF.BackColor = System.Drawing.Color.Transparent
        Me.chkeReceiptViewPointTF.Checked = True
        Me.chkeReceiptViewPointTF.EventEnabled = True
        Me.chkeReceiptViewPointTF.fnGetText = "포인트 정보"
        Me.chkeReceiptViewPointTF.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkeReceiptViewPointTF.Location = New System.Drawing.Point(376, 224)
        Me.chkeReceiptViewPointTF.Name = "chkeReceiptViewPointTF"
        Me.chkeReceiptViewPointTF.Size = New System.Drawing.Size(176, 24)
        Me.chkeReceiptViewPointTF.TabIndex = 87
        '
        'txteReceiptMent
        '
        Me.txteReceiptMent.BackColor = System.Drawing.Color.White
        Me.txteReceiptMent.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txteReceiptMent.ForeColor = System.Drawing.Color.Black
        Me.txteReceiptMent.Location = New System.Drawing.Point(120, 128)
        Me.txteReceiptMent.MaxLength = 100
        Me.txteReceiptMent.Name = "txteReceiptMent"
        Me.txteReceiptMent.SetBackColor = System.Drawing.Color.White
        Me.txteReceiptMent.SetBackColorChange = True
        Me.txteReceiptMent.SetEnterToTabTF = False
        Me.txteReceiptMent.SetForeColor = System.Drawing.Color.Black
        Me.txteReceiptMent.SetInputAutoComma = False
        Me.txteReceiptMent.SetInputDecimalPoint = False
        Me.txteReceiptMent.SetInputMinus = False
        Me.txteReceiptMent.SetInputNumber = False
        Me.txteReceiptMent.SetInputPlus = False
        Me.txteReceiptMent.Size = New System.Drawing.Size(568, 25)
        Me.txteReceiptMent.TabIndex = 85
        Me.txteReceiptMent.TextDefault = ""
        '
        'Label84
        '
        Me.Label84.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label84.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label84.ForeColor = System.Drawing.Color.DimGray
        Me.Label84.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label84.Location = New System.Drawing.Point(8, 128)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(104, 24)
        Me.Label84.TabIndex = 84
        Me.Label84.Text = "인사말"
        Me.Label84.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkeReceiptViewPayServiceTF
        '
        Me.chkeReceiptViewPayServiceTF.AutoSize = True
        Me.chkeReceiptViewPayServiceTF.BackColor = System.Drawing.Color.Transparent
        Me.chkeReceiptViewPayServiceTF.Checked = True
        Me.chkeReceiptViewPayServiceTF.EventEnabled = True
        Me.chkeReceiptViewPayServiceTF.fnGetText = "회원권 정보"
        Me.chkeReceiptViewPayServiceTF.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkeReceiptViewPayServiceTF.Location = New System.Drawing.Point(248, 224)
        Me.chkeReceiptViewPayServiceTF.Name = "chkeReceiptViewPayServiceTF"
        Me.chkeReceiptViewPayServiceTF.Size = New System.Drawing.Size(176, 24)
        Me.chkeReceiptViewPayServiceTF.TabIndex = 83
        '
        'chkeReceiptViewTaxTF
        '
        Me.chkeReceiptViewTaxTF.AutoSize = True
        Me.chkeReceiptViewTaxTF.BackColor = System.Drawing.Color.Transparent
        Me.chkeReceiptViewTaxTF.Checked = True
        Me.chkeReceiptViewTaxTF.EventEnabled = True
        Me.chkeReceiptViewTaxTF.fnGetText = "부가세 정보"
        Me.chkeReceiptViewTaxTF.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkeReceiptViewTaxTF.Location = New System.Drawing.Point(248, 192)
        Me.chkeReceiptViewTaxTF.Name = "chkeReceiptViewTaxTF"
        Me.chkeReceiptViewTaxTF.Size = New System.Drawing.Size(176, 24)
        Me.chkeReceiptViewTaxTF.TabIndex = 82
        '
        'Label77
        '
        Me.Label77.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label77.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label77.ForeColor = System.Drawing.Color.DimGray
        Me.Label77.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label77.Location = New System.Drawing.Point(8, 192)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(104, 24)
        Me.Label77.TabIndex = 81
        Me.Label77.Text = "출력 항목"
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txteReceiptGreeting
        '
        Me.txteReceiptGreeting.BackColor = System.Drawing.Color.White
        Me.txteReceiptGreeting.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txteReceiptGreeting.ForeColor = System.Drawing.Color.Black
        Me.txteReceiptGreeting.Location = New System.Drawing.Point(120, 95)
        Me.txteReceiptGreeting.MaxLength = 100
        Me.txteReceiptGreeting.Name = "txteReceiptGreeting"
        Me.txteReceiptGreeting.SetBackColor = System.Drawing.Color.White
        Me.txteReceiptGreeting.SetBackColorChange = True
        Me.txteReceiptGreeting.SetEnterToTabTF = False
        Me.txteReceiptGreeting.SetForeColor = System.Drawing.Color.Black
        Me.txteReceiptGreeting.SetInputAutoComma = False
        Me.txteReceiptGreeting.SetInputDecimalPoint = False
        Me.txteReceiptGreeting.SetInputMinus = False
        Me.txteReceiptGreeting.SetInputNumber = False
        Me.txteReceiptGreeting.SetInputPlus = False
        Me.txteReceiptGreeting.Size = New System.Drawing.Size(568, 25)
        Me.txteReceiptGreeting.TabIndex = 80
        Me.txteReceiptGreeting.TextDefault = ""
        '
        'Label80
        '
        Me.Label80.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label80.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label80.ForeColor = System.Drawing.Color.DimGray
        Me.Label80.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label80.Location = New System.Drawing.Point(8, 95)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(104, 24)
        Me.Label80.TabIndex = 79
        Me.Label80.Text = "머릿말"
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txteReceiptTitle
        '
        Me.txteReceiptTitle.BackColor = System.Drawing.Color.White
        Me.txteReceiptTitle.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txteReceiptTitle.ForeColor = System.Drawing.Color.Black
        Me.txteReceiptTitle.Location = New System.Drawing.Point(120, 64)
        Me.txteReceiptTitle.MaxLength = 20
        Me.txteReceiptTitle.Name = "txteReceiptTitle"
        Me.txteReceiptTitle.SetBackColor = System.Drawing.Color.White
        Me.txteReceiptTitle.SetBackColorChange = True
        Me.txteReceiptTitle.SetEnterToTabTF = False
        Me.txteReceiptTitle.SetForeColor = System.Drawing.Color.Black
        Me.txteReceiptTitle.SetInputAutoComma = False
        Me.txteReceiptTitle.SetInputDecimalPoint = False
        Me.txteReceiptTitle.SetInputMinus = False
        Me.txteReceiptTitle.SetInputNumber = False
        Me.txteReceiptTitle.SetInputPlus = False
        Me.txteReceiptTitle.Size = New System.Drawing.Size(224, 25)
        Me.txteReceiptTitle.TabIndex = 78
        Me.txteReceiptTitle.TextDefault = ""
        '
        'Label81
        '
        Me.Label81.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label81.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label81.ForeColor = System.Drawing.Color.DimGray
        Me.Label81.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label81.Location = New System.Drawing.Point(8, 64)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(104, 24)
        Me.Label81.TabIndex = 77
        Me.Label81.Text = "제목"
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.Label5.ForeColor = System.Drawing.Color.DimGray
        Me.Label5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.Location = New System.Drawing.Point(8, 32)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(680, 23)
        Me.Label5.TabIndex = 75
        Me.Label5.Text = "전자영수증은 판매 등록시 영수증 URL을 첨부하여 전송하는 기능으로 회원권 등으로 활용할 수 있습니다."
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label6.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label6.Location = New System.Drawing.Point(8, 8)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(680, 23)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "전자영수증 설정"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkeReceiptDetailListTF
        '
        Me.chkeReceiptDetailListTF.AutoSize = True
        Me.chkeReceiptDetailListTF.BackColor = System.Drawing.Color.Transparent
        Me.chkeReceiptDetailListTF.Checked = True
        Me.chkeReceiptDetailListTF.EventEnabled = True
        Me.chkeReceiptDetailListTF.fnGetText = "판매 내역"
        Me.chkeReceiptDetailListTF.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkeReceiptDetailListTF.Location = New System.Drawing.Point(120, 192)
        Me.chkeReceiptDetailListTF.Name = "chkeReceiptDetailListTF"
        Me.chkeReceiptDetailListTF.Size = New System.Drawing.Size(176, 24)
        Me.chkeReceiptDetailListTF.TabIndex = 96
        '
        'chkeReceiptViewMemberTF
        '
        Me.chkeReceiptViewMemberTF.AutoSize = True
        Me.chkeReceiptViewMemberTF.BackColor = System.Drawing.Color.Transparent
        Me.chkeReceiptViewMemberTF.Checked = True
        Me.chkeReceiptViewMemberTF.EventEnabled = True
        Me.chkeReceiptViewMemberTF.fnGetText = "회원 정보"
        Me.chkeReceiptViewMemberTF.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkeReceiptViewMemberTF.Location = New System.Drawing.Point(120, 224)
        Me.chkeReceiptViewMemberTF.Name = "chkeReceiptViewMemberTF"
        Me.chkeReceiptViewMemberTF.Size = New System.Drawing.Size(176, 24)
        Me.chkeReceiptViewMemberTF.TabIndex = 86
        '
        'pnlAutoCoupon
        '
        Me.pnlAutoCoupon.Controls.Add(Me.chkReceiptAutoCouponTF)
        Me.pnlAutoCoupon.Controls.Add(Me.pnlReceiptAutoCouponTF)
        Me.pnlAutoCoupon.Controls.Add(Me.Label83)
        Me.pnlAutoCoupon.Controls.Add(Me.Label8)
        Me.pnlAutoCoupon.Controls.Add(Me.Label9)
        Me.pnlAutoCoupon.fnSetDiameter = 0
        Me.pnlAutoCoupon.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.pnlAutoCoupon.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.pnlAutoCoupon.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.pnlAutoCoupon.Location = New System.Drawing.Point(208, 8)
        Me.pnlAutoCoupon.Name = "pnlAutoCoupon"
        Me.pnlAutoCoupon.Size = New System.Drawing.Size(696, 496)
        Me.pnlAutoCoupon.TabIndex = 40
        Me.pnlAutoCoupon.Visible = False
        '
        'chkReceiptAutoCouponTF
        '
        Me.chkReceiptAutoCouponTF.AutoSize = True
        Me.chkReceiptAutoCouponTF.BackColor = System.Drawing.Color.Transparent
        Me.chkReceiptAutoCouponTF.Checked = False
        Me.chkReceiptAutoCouponTF.EventEnabled = True
        Me.chkReceiptAutoCouponTF.fnGetText = "사용"
        Me.chkReceiptAutoCouponTF.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkReceiptAutoCouponTF.Location = New System.Drawing.Point(120, 64)
        Me.chkReceiptAutoCouponTF.Name = "chkReceiptAutoCouponTF"
        Me.chkReceiptAutoCouponTF.Size = New System.Drawing.Size(120, 24)
        Me.chkReceiptAutoCouponTF.TabIndex = 77
        '
        'pnlReceiptAutoCouponTF
        '
        Me.pnlReceiptAutoCouponTF.Controls.Add(Me.txtReceiptCouponCaseHelp)
        Me.pnlReceiptAutoCouponTF.Controls.Add(Me.Label85)
        Me.pnlReceiptAutoCouponTF.Controls.Add(Me.cboReceiptCouponCase)
        Me.pnlReceiptAutoCouponTF.Controls.Add(Me.cboCouponLimitDate)
        Me.pnlReceiptAutoCouponTF.Controls.Add(Me.Label86)
        Me.pnlReceiptAutoCouponTF.Controls.Add(Me.Label88)
        Me.pnlReceiptAutoCouponTF.Controls.Add(Me.txtReceiptCouponCaseValue)
        Me.pnlReceiptAutoCouponTF.Controls.Add(Me.Label89)
        Me.pnlReceiptAutoCouponTF.Controls.Add(Me.Label122)
        Me.pnlReceiptAutoCouponTF.Controls.Add(Me.txtMinPayPrice)
        Me.pnlReceiptAutoCouponTF.Controls.Add(Me.rdoSaleType)
        Me.pnlReceiptAutoCouponTF.Controls.Add(Me.txtSalePrice)
        Me.pnlReceiptAutoCouponTF.Controls.Add(Me.Label121)
        Me.pnlReceiptAutoCouponTF.Controls.Add(Me.Label110)
        Me.pnlReceiptAutoCouponTF.Controls.Add(Me.txtSaleRate)
        Me.pnlReceiptAutoCouponTF.Controls.Add(Me.txtMaxSalePrice)
        Me.pnlReceiptAutoCouponTF.Controls.Add(Me.Label120)
        Me.pnlReceiptAutoCouponTF.Location = New System.Drawing.Point(8, 88)
        Me.pnlReceiptAutoCouponTF.Name = "pnlReceiptAutoCouponTF"
        Me.pnlReceiptAutoCouponTF.Size = New System.Drawing.Size(680, 232)
        Me.pnlReceiptAutoCouponTF.TabIndex = 78
        '
        'txtReceiptCouponCaseHelp
        '
        Me.txtReceiptCouponCaseHelp.BackColor = System.Drawing.Color.Transparent
        Me.txtReceiptCouponCaseHelp.fnSetText = "조건을 설정하여 주세요."
        Me.txtReceiptCouponCaseHelp.Location = New System.Drawing.Point(344, 40)
        Me.txtReceiptCouponCaseHelp.Name = "txtReceiptCouponCaseHelp"
        Me.txtReceiptCouponCaseHelp.Size = New System.Drawing.Size(336, 24)
        Me.txtReceiptCouponCaseHelp.TabIndex = 77
        '
        'Label85
        '
        Me.Label85.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label85.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label85.ForeColor = System.Drawing.Color.DimGray
        Me.Label85.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label85.Location = New System.Drawing.Point(0, 8)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(104, 24)
        Me.Label85.TabIndex = 13
        Me.Label85.Text = "발행 조건"
        Me.Label85.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboReceiptCouponCase
        '
        Me.cboReceiptCouponCase.BackColor = System.Drawing.SystemColors.Window
        Me.cboReceiptCouponCase.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboReceiptCouponCase.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboReceiptCouponCase.fnSetDefaultTextColor = False
        Me.cboReceiptCouponCase.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.cboReceiptCouponCase.ItemHeight = 19
        Me.cboReceiptCouponCase.Location = New System.Drawing.Point(112, 8)
        Me.cboReceiptCouponCase.Name = "cboReceiptCouponCase"
        Me.cboReceiptCouponCase.Size = New System.Drawing.Size(224, 25)
        Me.cboReceiptCouponCase.TabIndex = 14
        '
        'cboCouponLimitDate
        '
        Me.cboCouponLimitDate.BackColor = System.Drawing.SystemColors.Window
        Me.cboCouponLimitDate.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboCouponLimitDate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCouponLimitDate.fnSetDefaultTextColor = False
        Me.cboCouponLimitDate.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.cboCouponLimitDate.ItemHeight = 19
        Me.cboCouponLimitDate.Location = New System.Drawing.Point(112, 200)
        Me.cboCouponLimitDate.Name = "cboCouponLimitDate"
        Me.cboCouponLimitDate.Size = New System.Drawing.Size(224, 25)
        Me.cboCouponLimitDate.TabIndex = 28
        '
        'Label86
        '
        Me.Label86.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label86.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label86.ForeColor = System.Drawing.Color.DimGray
        Me.Label86.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label86.Location = New System.Drawing.Point(0, 40)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(104, 24)
        Me.Label86.TabIndex = 15
        Me.Label86.Text = "조건"
        Me.Label86.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label88
        '
        Me.Label88.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label88.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label88.ForeColor = System.Drawing.Color.DimGray
        Me.Label88.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label88.Location = New System.Drawing.Point(0, 200)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(104, 24)
        Me.Label88.TabIndex = 27
        Me.Label88.Text = "유효 기간"
        Me.Label88.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtReceiptCouponCaseValue
        '
        Me.txtReceiptCouponCaseValue.BackColor = System.Drawing.Color.White
        Me.txtReceiptCouponCaseValue.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtReceiptCouponCaseValue.ForeColor = System.Drawing.Color.Black
        Me.txtReceiptCouponCaseValue.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtReceiptCouponCaseValue.Location = New System.Drawing.Point(112, 40)
        Me.txtReceiptCouponCaseValue.MaxLength = 8
        Me.txtReceiptCouponCaseValue.Name = "txtReceiptCouponCaseValue"
        Me.txtReceiptCouponCaseValue.SetBackColor = System.Drawing.Color.White
        Me.txtReceiptCouponCaseValue.SetBackColorChange = True
        Me.txtReceiptCouponCaseValue.SetEnterToTabTF = False
        Me.txtReceiptCouponCaseValue.SetForeColor = System.Drawing.Color.Black
        Me.txtReceiptCouponCaseValue.SetInputAutoComma = False
        Me.txtReceiptCouponCaseValue.SetInputDecimalPoint = False
        Me.txtReceiptCouponCaseValue.SetInputMinus = False
        Me.txtReceiptCouponCaseValue.SetInputNumber = True
        Me.txtReceiptCouponCaseValue.SetInputPlus = False
        Me.txtReceiptCouponCaseValue.Size = New System.Drawing.Size(224, 25)
        Me.txtReceiptCouponCaseValue.TabIndex = 16
        Me.txtReceiptCouponCaseValue.TextDefault = ""
        '
        'Label89
        '
        Me.Label89.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label89.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label89.ForeColor = System.Drawing.Color.DimGray
        Me.Label89.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label89.Location = New System.Drawing.Point(0, 168)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(104, 24)
        Me.Label89.TabIndex = 25
        Me.Label89.Text = "최소 결제 금액"
        Me.Label89.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label122
        '
        Me.Label122.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label122.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label122.ForeColor = System.Drawing.Color.DimGray
        Me.Label122.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label122.Location = New System.Drawing.Point(0, 72)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(104, 24)
        Me.Label122.TabIndex = 17
        Me.Label122.Text = "할인 설정"
        Me.Label122.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMinPayPrice
        '
        Me.txtMinPayPrice.BackColor = System.Drawing.Color.White
        Me.txtMinPayPrice.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtMinPayPrice.ForeColor = System.Drawing.Color.Black
        Me.txtMinPayPrice.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtMinPayPrice.Location = New System.Drawing.Point(112, 168)
        Me.txtMinPayPrice.MaxLength = 10
        Me.txtMinPayPrice.Name = "txtMinPayPrice"
        Me.txtMinPayPrice.SetBackColor = System.Drawing.Color.White
        Me.txtMinPayPrice.SetBackColorChange = True
        Me.txtMinPayPrice.SetEnterToTabTF = False
        Me.txtMinPayPrice.SetForeColor = System.Drawing.Color.Black
        Me.txtMinPayPrice.SetInputAutoComma = True
        Me.txtMinPayPrice.SetInputDecimalPoint = False
        Me.txtMinPayPrice.SetInputMinus = False
        Me.txtMinPayPrice.SetInputNumber = True
        Me.txtMinPayPrice.SetInputPlus = False
        Me.txtMinPayPrice.Size = New System.Drawing.Size(112, 25)
        Me.txtMinPayPrice.TabIndex = 26
        Me.txtMinPayPrice.Text = "0"
        Me.txtMinPayPrice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtMinPayPrice.TextDefault = ""
        '
        'rdoSaleType
        '
        Me.rdoSaleType.BackColor = System.Drawing.Color.Transparent
        Me.rdoSaleType.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.rdoSaleType.Checked = True
        Me.rdoSaleType.fn3rdStatus = False
        Me.rdoSaleType.fnChecked = True
        Me.rdoSaleType.fnSelected = 0
        Me.rdoSaleType.fnSet3rdText = "Center"
        Me.rdoSaleType.fnSet3rdValue = "1"
        Me.rdoSaleType.fnSetOffText = "금액 할인"
        Me.rdoSaleType.fnSetOffValue = "2"
        Me.rdoSaleType.fnSetOnText = "퍼센트 할인"
        Me.rdoSaleType.fnSetOnValue = "0"
        Me.rdoSaleType.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.rdoSaleType.Location = New System.Drawing.Point(112, 72)
        Me.rdoSaleType.Name = "rdoSaleType"
        Me.rdoSaleType.Selected = 0
        Me.rdoSaleType.Size = New System.Drawing.Size(224, 24)
        Me.rdoSaleType.TabIndex = 18
        '
        'txtSalePrice
        '
        Me.txtSalePrice.BackColor = System.Drawing.Color.White
        Me.txtSalePrice.Enabled = False
        Me.txtSalePrice.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtSalePrice.ForeColor = System.Drawing.Color.Black
        Me.txtSalePrice.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSalePrice.Location = New System.Drawing.Point(112, 136)
        Me.txtSalePrice.MaxLength = 10
        Me.txtSalePrice.Name = "txtSalePrice"
        Me.txtSalePrice.SetBackColor = System.Drawing.Color.White
        Me.txtSalePrice.SetBackColorChange = True
        Me.txtSalePrice.SetEnterToTabTF = False
        Me.txtSalePrice.SetForeColor = System.Drawing.Color.Black
        Me.txtSalePrice.SetInputAutoComma = True
        Me.txtSalePrice.SetInputDecimalPoint = False
        Me.txtSalePrice.SetInputMinus = False
        Me.txtSalePrice.SetInputNumber = True
        Me.txtSalePrice.SetInputPlus = False
        Me.txtSalePrice.Size = New System.Drawing.Size(112, 25)
        Me.txtSalePrice.TabIndex = 24
        Me.txtSalePrice.Text = "0"
        Me.txtSalePrice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSalePrice.TextDefault = ""
        '
        'Label121
        '
        Me.Label121.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label121.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label121.ForeColor = System.Drawing.Color.DimGray
        Me.Label121.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label121.Location = New System.Drawing.Point(0, 104)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(104, 24)
        Me.Label121.TabIndex = 19
        Me.Label121.Text = "할인률"
        Me.Label121.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label110
        '
        Me.Label110.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label110.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label110.ForeColor = System.Drawing.Color.DimGray
        Me.Label110.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label110.Location = New System.Drawing.Point(0, 136)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(104, 24)
        Me.Label110.TabIndex = 23
        Me.Label110.Text = "할인 금액"
        Me.Label110.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtSaleRate
        '
        Me.txtSaleRate.BackColor = System.Drawing.Color.White
        Me.txtSaleRate.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtSaleRate.ForeColor = System.Drawing.Color.Black
        Me.txtSaleRate.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSaleRate.Location = New System.Drawing.Point(112, 104)
        Me.txtSaleRate.MaxLength = 10
        Me.txtSaleRate.Name = "txtSaleRate"
        Me.txtSaleRate.SetBackColor = System.Drawing.Color.White
        Me.txtSaleRate.SetBackColorChange = True
        Me.txtSaleRate.SetEnterToTabTF = False
        Me.txtSaleRate.SetForeColor = System.Drawing.Color.Black
        Me.txtSaleRate.SetInputAutoComma = True
        Me.txtSaleRate.SetInputDecimalPoint = False
        Me.txtSaleRate.SetInputMinus = False
        Me.txtSaleRate.SetInputNumber = True
        Me.txtSaleRate.SetInputPlus = False
        Me.txtSaleRate.Size = New System.Drawing.Size(112, 25)
        Me.txtSaleRate.TabIndex = 20
        Me.txtSaleRate.Text = "0"
        Me.txtSaleRate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSaleRate.TextDefault = ""
        '
        'txtMaxSalePrice
        '
        Me.txtMaxSalePrice.BackColor = System.Drawing.Color.White
        Me.txtMaxSalePrice.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtMaxSalePrice.ForeColor = System.Drawing.Color.Black
        Me.txtMaxSalePrice.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtMaxSalePrice.Location = New System.Drawing.Point(344, 104)
        Me.txtMaxSalePrice.MaxLength = 10
        Me.txtMaxSalePrice.Name = "txtMaxSalePrice"
        Me.txtMaxSalePrice.SetBackColor = System.Drawing.Color.White
        Me.txtMaxSalePrice.SetBackColorChange = True
        Me.txtMaxSalePrice.SetEnterToTabTF = False
        Me.txtMaxSalePrice.SetForeColor = System.Drawing.Color.Black
        Me.txtMaxSalePrice.SetInputAutoComma = True
        Me.txtMaxSalePrice.SetInputDecimalPoint = False
        Me.txtMaxSalePrice.SetInputMinus = False
        Me.txtMaxSalePrice.SetInputNumber = True
        Me.txtMaxSalePrice.SetInputPlus = False
        Me.txtMaxSalePrice.Size = New System.Drawing.Size(112, 25)
        Me.txtMaxSalePrice.TabIndex = 22
        Me.txtMaxSalePrice.Text = "0"
        Me.txtMaxSalePrice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtMaxSalePrice.TextDefault = ""
        '
        'Label120
        '
        Me.Label120.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label120.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label120.ForeColor = System.Drawing.Color.DimGray
        Me.Label120.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label120.Location = New System.Drawing.Point(232, 104)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(104, 24)
        Me.Label120.TabIndex = 21
        Me.Label120.Text = "최대 할인 금액"
        Me.Label120.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label83
        '
        Me.Label83.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label83.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label83.ForeColor = System.Drawing.Color.DimGray
        Me.Label83.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label83.Location = New System.Drawing.Point(8, 64)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(104, 24)
        Me.Label83.TabIndex = 76
        Me.Label83.Text = "자동 발행"
        Me.Label83.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.Label8.ForeColor = System.Drawing.Color.DimGray
        Me.Label8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label8.Location = New System.Drawing.Point(8, 32)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(680, 23)
        Me.Label8.TabIndex = 75
        Me.Label8.Text = "영수증에 할인 쿠폰을 발행할 수 있습니다."
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label9.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label9.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label9.Location = New System.Drawing.Point(8, 8)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(680, 23)
        Me.Label9.TabIndex = 10
        Me.Label9.Text = "할인 쿠폰 설정"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "jpg 파일|*.jpg"
        Me.OpenFileDialog1.Title = "파일 선택"
        '
        'ProgressBar
        '
        Me.ProgressBar.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ProgressBar.Location = New System.Drawing.Point(0, 548)
        Me.ProgressBar.Name = "ProgressBar"
        Me.ProgressBar.Size = New System.Drawing.Size(912, 4)
        Me.ProgressBar.TabIndex = 50
        Me.ProgressBar.Visible = False
        '
        'pnlTranReceipt
        '
        Me.pnlTranReceipt.Controls.Add(Me.chkPrintItemSellerBankTF)
        Me.pnlTranReceipt.Controls.Add(Me.chkPrintItemValidDateTF)
        Me.pnlTranReceipt.Controls.Add(Me.chkPrintItemPayDateTF)
        Me.pnlTranReceipt.Controls.Add(Me.chkPrintItemAddrTF)
        Me.pnlTranReceipt.Controls.Add(Me.Label27)
        Me.pnlTranReceipt.Controls.Add(Me.RcCommentLabel2)
        Me.pnlTranReceipt.Controls.Add(Me.chkContainVatTF)
        Me.pnlTranReceipt.Controls.Add(Me.Label13)
        Me.pnlTranReceipt.Controls.Add(Me.btnOpenTranWatermarkImage)
        Me.pnlTranReceipt.Controls.Add(Me.txtTranWatermarkImage)
        Me.pnlTranReceipt.Controls.Add(Me.Label11)
        Me.pnlTranReceipt.Controls.Add(Me.txtEtcMemo)
        Me.pnlTranReceipt.Controls.Add(Me.Label29)
        Me.pnlTranReceipt.Controls.Add(Me.txtBuyerValidDate)
        Me.pnlTranReceipt.Controls.Add(Me.Label18)
        Me.pnlTranReceipt.Controls.Add(Me.txtBuyerPayMessage)
        Me.pnlTranReceipt.Controls.Add(Me.Label20)
        Me.pnlTranReceipt.Controls.Add(Me.chkSplitPrintTF)
        Me.pnlTranReceipt.Controls.Add(Me.Label19)
        Me.pnlTranReceipt.Controls.Add(Me.btnReset)
        Me.pnlTranReceipt.Controls.Add(Me.btnPreset3)
        Me.pnlTranReceipt.Controls.Add(Me.btnPreset2)
        Me.pnlTranReceipt.Controls.Add(Me.Label12)
        Me.pnlTranReceipt.Controls.Add(Me.btnPreset1)
        Me.pnlTranReceipt.Controls.Add(Me.txtPrintTitle)
        Me.pnlTranReceipt.Controls.Add(Me.Label21)
        Me.pnlTranReceipt.Controls.Add(Me.Label15)
        Me.pnlTranReceipt.Controls.Add(Me.Label17)
        Me.pnlTranReceipt.fnSetDiameter = 0
        Me.pnlTranReceipt.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.pnlTranReceipt.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.pnlTranReceipt.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.pnlTranReceipt.Location = New System.Drawing.Point(208, 8)
        Me.pnlTranReceipt.Name = "pnlTranReceipt"
        Me.pnlTranReceipt.Size = New System.Drawing.Size(696, 496)
        Me.pnlTranReceipt.TabIndex = 51
        Me.pnlTranReceipt.Visible = False
        '
        'chkPrintItemSellerBankTF
        '
        Me.chkPrintItemSellerBankTF.BackColor = System.Drawing.Color.Transparent
        Me.chkPrintItemSellerBankTF.Checked = True
        Me.chkPrintItemSellerBankTF.EventEnabled = True
        Me.chkPrintItemSellerBankTF.fnGetText = "계좌번호"
        Me.chkPrintItemSellerBankTF.Location = New System.Drawing.Point(432, 161)
        Me.chkPrintItemSellerBankTF.Name = "chkPrintItemSellerBankTF"
        Me.chkPrintItemSellerBankTF.Size = New System.Drawing.Size(96, 23)
        Me.chkPrintItemSellerBankTF.TabIndex = 117
        '
        'chkPrintItemValidDateTF
        '
        Me.chkPrintItemValidDateTF.BackColor = System.Drawing.Color.Transparent
        Me.chkPrintItemValidDateTF.Checked = True
        Me.chkPrintItemValidDateTF.EventEnabled = True
        Me.chkPrintItemValidDateTF.fnGetText = "유효기간"
        Me.chkPrintItemValidDateTF.Location = New System.Drawing.Point(328, 161)
        Me.chkPrintItemValidDateTF.Name = "chkPrintItemValidDateTF"
        Me.chkPrintItemValidDateTF.Size = New System.Drawing.Size(96, 23)
        Me.chkPrintItemValidDateTF.TabIndex = 116
        '
        'chkPrintItemPayDateTF
        '
        Me.chkPrintItemPayDateTF.BackColor = System.Drawing.Color.Transparent
        Me.chkPrintItemPayDateTF.Checked = True
        Me.chkPrintItemPayDateTF.EventEnabled = True
        Me.chkPrintItemPayDateTF.fnGetText = "납품일자"
        Me.chkPrintItemPayDateTF.Location = New System.Drawing.Point(224, 161)
        Me.chkPrintItemPayDateTF.Name = "chkPrintItemPayDateTF"
        Me.chkPrintItemPayDateTF.Size = New System.Drawing.Size(96, 23)
        Me.chkPrintItemPayDateTF.TabIndex = 115
        '
        'chkPrintItemAddrTF
        '
        Me.chkPrintItemAddrTF.BackColor = System.Drawing.Color.Transparent
        Me.chkPrintItemAddrTF.Checked = True
        Me.chkPrintItemAddrTF.EventEnabled = True
        Me.chkPrintItemAddrTF.fnGetText = "납품처"
        Me.chkPrintItemAddrTF.Location = New System.Drawing.Point(120, 161)
        Me.chkPrintItemAddrTF.Name = "chkPrintItemAddrTF"
        Me.chkPrintItemAddrTF.Size = New System.Drawing.Size(96, 23)
        Me.chkPrintItemAddrTF.TabIndex = 114
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label27.ForeColor = System.Drawing.Color.DimGray
        Me.Label27.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label27.Location = New System.Drawing.Point(8, 160)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(104, 24)
        Me.Label27.TabIndex = 113
        Me.Label27.Text = "출력 항목"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RcCommentLabel2
        '
        Me.RcCommentLabel2.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel2.fnSetText = "출력 시 단가 항목에 부가세를 포함 금액을 표시할 수 있습니다."
        Me.RcCommentLabel2.Location = New System.Drawing.Point(120, 224)
        Me.RcCommentLabel2.Name = "RcCommentLabel2"
        Me.RcCommentLabel2.Size = New System.Drawing.Size(568, 24)
        Me.RcCommentLabel2.TabIndex = 112
        '
        'chkContainVatTF
        '
        Me.chkContainVatTF.BackColor = System.Drawing.Color.Transparent
        Me.chkContainVatTF.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.chkContainVatTF.Checked = True
        Me.chkContainVatTF.fn3rdStatus = False
        Me.chkContainVatTF.fnChecked = True
        Me.chkContainVatTF.fnSelected = 0
        Me.chkContainVatTF.fnSet3rdText = "Center"
        Me.chkContainVatTF.fnSet3rdValue = "1"
        Me.chkContainVatTF.fnSetOffText = "부가세 별도"
        Me.chkContainVatTF.fnSetOffValue = "2"
        Me.chkContainVatTF.fnSetOnText = "부가세 포함"
        Me.chkContainVatTF.fnSetOnValue = "0"
        Me.chkContainVatTF.Location = New System.Drawing.Point(120, 192)
        Me.chkContainVatTF.Name = "chkContainVatTF"
        Me.chkContainVatTF.Selected = 0
        Me.chkContainVatTF.Size = New System.Drawing.Size(264, 24)
        Me.chkContainVatTF.TabIndex = 111
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label13.ForeColor = System.Drawing.Color.DimGray
        Me.Label13.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label13.Location = New System.Drawing.Point(8, 192)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(104, 24)
        Me.Label13.TabIndex = 110
        Me.Label13.Text = "단가 기준"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnOpenTranWatermarkImage
        '
        Me.btnOpenTranWatermarkImage.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnOpenTranWatermarkImage.ForeColor = System.Drawing.Color.Black
        Me.btnOpenTranWatermarkImage.Location = New System.Drawing.Point(600, 432)
        Me.btnOpenTranWatermarkImage.Name = "btnOpenTranWatermarkImage"
        Me.btnOpenTranWatermarkImage.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Standard
        Me.btnOpenTranWatermarkImage.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnOpenTranWatermarkImage.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnOpenTranWatermarkImage.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnOpenTranWatermarkImage.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnOpenTranWatermarkImage.SetFocusMark = True
        Me.btnOpenTranWatermarkImage.SetImageXGap = 0
        Me.btnOpenTranWatermarkImage.SetImageYGap = 0
        Me.btnOpenTranWatermarkImage.SetLeftRounding = True
        Me.btnOpenTranWatermarkImage.SetOnOff = True
        Me.btnOpenTranWatermarkImage.SetRightRounding = True
        Me.btnOpenTranWatermarkImage.SetSubTextMode = False
        Me.btnOpenTranWatermarkImage.SetXGap = 0
        Me.btnOpenTranWatermarkImage.SetYGap = 0
        Me.btnOpenTranWatermarkImage.Size = New System.Drawing.Size(88, 24)
        Me.btnOpenTranWatermarkImage.TabIndex = 109
        Me.btnOpenTranWatermarkImage.Text = "파일 찾기"
        Me.btnOpenTranWatermarkImage.UseVisualStyleBackColor = True
        '
        'txtTranWatermarkImage
        '
        Me.txtTranWatermarkImage.BackColor = System.Drawing.Color.White
        Me.txtTranWatermarkImage.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtTranWatermarkImage.ForeColor = System.Drawing.Color.Black
        Me.txtTranWatermarkImage.Location = New System.Drawing.Point(120, 432)
        Me.txtTranWatermarkImage.MaxLength = 10
        Me.txtTranWatermarkImage.Name = "txtTranWatermarkImage"
        Me.txtTranWatermarkImage.ReadOnly = True
        Me.txtTranWatermarkImage.SetBackColor = System.Drawing.Color.White
        Me.txtTranWatermarkImage.SetBackColorChange = True
        Me.txtTranWatermarkImage.SetEnterToTabTF = False
        Me.txtTranWatermarkImage.SetForeColor = System.Drawing.Color.Black
        Me.txtTranWatermarkImage.SetInputAutoComma = False
        Me.txtTranWatermarkImage.SetInputDecimalPoint = False
        Me.txtTranWatermarkImage.SetInputMinus = False
        Me.txtTranWatermarkImage.SetInputNumber = False
        Me.txtTranWatermarkImage.SetInputPlus = False
        Me.txtTranWatermarkImage.Size = New System.Drawing.Size(472, 25)
        Me.txtTranWatermarkImage.TabIndex = 108
        Me.txtTranWatermarkImage.TabStop = False
        Me.txtTranWatermarkImage.TextDefault = ""
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label11.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.DimGray
        Me.Label11.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label11.Location = New System.Drawing.Point(8, 432)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(104, 24)
        Me.Label11.TabIndex = 107
        Me.Label11.Text = "워터마크"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtEtcMemo
        '
        Me.txtEtcMemo.AcceptsReturn = True
        Me.txtEtcMemo.BackColor = System.Drawing.Color.White
        Me.txtEtcMemo.ForeColor = System.Drawing.Color.Black
        Me.txtEtcMemo.Location = New System.Drawing.Point(120, 320)
        Me.txtEtcMemo.MaxLength = 1000
        Me.txtEtcMemo.Multiline = True
        Me.txtEtcMemo.Name = "txtEtcMemo"
        Me.txtEtcMemo.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtEtcMemo.SetBackColor = System.Drawing.Color.White
        Me.txtEtcMemo.SetBackColorChange = True
        Me.txtEtcMemo.SetEnterToTabTF = False
        Me.txtEtcMemo.SetForeColor = System.Drawing.Color.Black
        Me.txtEtcMemo.SetInputAutoComma = False
        Me.txtEtcMemo.SetInputDecimalPoint = False
        Me.txtEtcMemo.SetInputMinus = False
        Me.txtEtcMemo.SetInputNumber = False
        Me.txtEtcMemo.SetInputPlus = False
        Me.txtEtcMemo.Size = New System.Drawing.Size(568, 104)
        Me.txtEtcMemo.TabIndex = 106
        Me.txtEtcMemo.TextDefault = "여기에 내용을 입력하면 명세서 출력 시 기본적으로 표시가 됩니다."
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label29.ForeColor = System.Drawing.Color.DimGray
        Me.Label29.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label29.Location = New System.Drawing.Point(8, 320)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(104, 24)
        Me.Label29.TabIndex = 105
        Me.Label29.Text = "비고"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtBuyerValidDate
        '
        Me.txtBuyerValidDate.BackColor = System.Drawing.Color.White
        Me.txtBuyerValidDate.ForeColor = System.Drawing.Color.Black
        Me.txtBuyerValidDate.Location = New System.Drawing.Point(120, 256)
        Me.txtBuyerValidDate.MaxLength = 40
        Me.txtBuyerValidDate.Name = "txtBuyerValidDate"
        Me.txtBuyerValidDate.SetBackColor = System.Drawing.Color.White
        Me.txtBuyerValidDate.SetBackColorChange = True
        Me.txtBuyerValidDate.SetEnterToTabTF = False
        Me.txtBuyerValidDate.SetForeColor = System.Drawing.Color.Black
        Me.txtBuyerValidDate.SetInputAutoComma = False
        Me.txtBuyerValidDate.SetInputDecimalPoint = False
        Me.txtBuyerValidDate.SetInputMinus = False
        Me.txtBuyerValidDate.SetInputNumber = False
        Me.txtBuyerValidDate.SetInputPlus = False
        Me.txtBuyerValidDate.Size = New System.Drawing.Size(264, 25)
        Me.txtBuyerValidDate.TabIndex = 102
        Me.txtBuyerValidDate.TextDefault = "1개월"
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label18.ForeColor = System.Drawing.Color.DimGray
        Me.Label18.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label18.Location = New System.Drawing.Point(8, 256)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(104, 24)
        Me.Label18.TabIndex = 101
        Me.Label18.Text = "유효기간"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtBuyerPayMessage
        '
        Me.txtBuyerPayMessage.BackColor = System.Drawing.Color.White
        Me.txtBuyerPayMessage.ForeColor = System.Drawing.Color.Black
        Me.txtBuyerPayMessage.Location = New System.Drawing.Point(120, 288)
        Me.txtBuyerPayMessage.MaxLength = 40
        Me.txtBuyerPayMessage.Name = "txtBuyerPayMessage"
        Me.txtBuyerPayMessage.SetBackColor = System.Drawing.Color.White
        Me.txtBuyerPayMessage.SetBackColorChange = True
        Me.txtBuyerPayMessage.SetEnterToTabTF = False
        Me.txtBuyerPayMessage.SetForeColor = System.Drawing.Color.Black
        Me.txtBuyerPayMessage.SetInputAutoComma = False
        Me.txtBuyerPayMessage.SetInputDecimalPoint = False
        Me.txtBuyerPayMessage.SetInputMinus = False
        Me.txtBuyerPayMessage.SetInputNumber = False
        Me.txtBuyerPayMessage.SetInputPlus = False
        Me.txtBuyerPayMessage.Size = New System.Drawing.Size(264, 25)
        Me.txtBuyerPayMessage.TabIndex = 104
        Me.txtBuyerPayMessage.TextDefault = "아래와 같이 계산합니다."
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label20.ForeColor = System.Drawing.Color.DimGray
        Me.Label20.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label20.Location = New System.Drawing.Point(8, 288)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(104, 24)
        Me.Label20.TabIndex = 103
        Me.Label20.Text = "납품문구"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkSplitPrintTF
        '
        Me.chkSplitPrintTF.BackColor = System.Drawing.Color.Transparent
        Me.chkSplitPrintTF.Checked = True
        Me.chkSplitPrintTF.EventEnabled = True
        Me.chkSplitPrintTF.fnGetText = "공급자/공급받는자 분리 출력"
        Me.chkSplitPrintTF.Location = New System.Drawing.Point(120, 129)
        Me.chkSplitPrintTF.Name = "chkSplitPrintTF"
        Me.chkSplitPrintTF.Size = New System.Drawing.Size(264, 23)
        Me.chkSplitPrintTF.TabIndex = 100
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label19.ForeColor = System.Drawing.Color.DimGray
        Me.Label19.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label19.Location = New System.Drawing.Point(8, 128)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(104, 24)
        Me.Label19.TabIndex = 99
        Me.Label19.Text = "옵션"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnReset
        '
        Me.btnReset.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnReset.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnReset.ForeColor = System.Drawing.Color.Black
        Me.btnReset.Location = New System.Drawing.Point(120, 64)
        Me.btnReset.Name = "btnReset"
        Me.btnReset.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Standard
        Me.btnReset.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnReset.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnReset.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnReset.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnReset.SetFocusMark = True
        Me.btnReset.SetImageXGap = 0
        Me.btnReset.SetImageYGap = 0
        Me.btnReset.SetLeftRounding = True
        Me.btnReset.SetOnOff = True
        Me.btnReset.SetRightRounding = True
        Me.btnReset.SetSubTextMode = False
        Me.btnReset.SetXGap = 0
        Me.btnReset.SetYGap = 0
        Me.btnReset.Size = New System.Drawing.Size(96, 24)
        Me.btnReset.TabIndex = 95
        Me.btnReset.Text = "개별 설정"
        Me.btnReset.UseVisualStyleBackColor = False
        '
        'btnPreset3
        '
        Me.btnPreset3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPreset3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnPreset3.ForeColor = System.Drawing.Color.Black
        Me.btnPreset3.Location = New System.Drawing.Point(432, 64)
        Me.btnPreset3.Name = "btnPreset3"
        Me.btnPreset3.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Standard
        Me.btnPreset3.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnPreset3.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnPreset3.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnPreset3.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnPreset3.SetFocusMark = True
        Me.btnPreset3.SetImageXGap = 0
        Me.btnPreset3.SetImageYGap = 0
        Me.btnPreset3.SetLeftRounding = True
        Me.btnPreset3.SetOnOff = True
        Me.btnPreset3.SetRightRounding = True
        Me.btnPreset3.SetSubTextMode = False
        Me.btnPreset3.SetXGap = 0
        Me.btnPreset3.SetYGap = 0
        Me.btnPreset3.Size = New System.Drawing.Size(96, 24)
        Me.btnPreset3.TabIndex = 98
        Me.btnPreset3.Text = "청구서"
        Me.btnPreset3.UseVisualStyleBackColor = False
        '
        'btnPreset2
        '
        Me.btnPreset2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPreset2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnPreset2.ForeColor = System.Drawing.Color.Black
        Me.btnPreset2.Location = New System.Drawing.Point(328, 64)
        Me.btnPreset2.Name = "btnPreset2"
        Me.btnPreset2.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Standard
        Me.btnPreset2.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnPreset2.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnPreset2.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnPreset2.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnPreset2.SetFocusMark = True
        Me.btnPreset2.SetImageXGap = 0
        Me.btnPreset2.SetImageYGap = 0
        Me.btnPreset2.SetLeftRounding = True
        Me.btnPreset2.SetOnOff = True
        Me.btnPreset2.SetRightRounding = True
        Me.btnPreset2.SetSubTextMode = False
        Me.btnPreset2.SetXGap = 0
        Me.btnPreset2.SetYGap = 0
        Me.btnPreset2.Size = New System.Drawing.Size(96, 24)
        Me.btnPreset2.TabIndex = 97
        Me.btnPreset2.Text = "견적서"
        Me.btnPreset2.UseVisualStyleBackColor = False
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label12.ForeColor = System.Drawing.Color.DimGray
        Me.Label12.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label12.Location = New System.Drawing.Point(8, 64)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(104, 24)
        Me.Label12.TabIndex = 94
        Me.Label12.Text = "양식"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnPreset1
        '
        Me.btnPreset1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPreset1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnPreset1.ForeColor = System.Drawing.Color.Black
        Me.btnPreset1.Location = New System.Drawing.Point(224, 64)
        Me.btnPreset1.Name = "btnPreset1"
        Me.btnPreset1.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Standard
        Me.btnPreset1.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnPreset1.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnPreset1.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnPreset1.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnPreset1.SetFocusMark = True
        Me.btnPreset1.SetImageXGap = 0
        Me.btnPreset1.SetImageYGap = 0
        Me.btnPreset1.SetLeftRounding = True
        Me.btnPreset1.SetOnOff = True
        Me.btnPreset1.SetRightRounding = True
        Me.btnPreset1.SetSubTextMode = False
        Me.btnPreset1.SetXGap = 0
        Me.btnPreset1.SetYGap = 0
        Me.btnPreset1.Size = New System.Drawing.Size(96, 24)
        Me.btnPreset1.TabIndex = 96
        Me.btnPreset1.Text = "거래명세표"
        Me.btnPreset1.UseVisualStyleBackColor = False
        '
        'txtPrintTitle
        '
        Me.txtPrintTitle.BackColor = System.Drawing.Color.White
        Me.txtPrintTitle.ForeColor = System.Drawing.Color.Black
        Me.txtPrintTitle.Location = New System.Drawing.Point(120, 96)
        Me.txtPrintTitle.MaxLength = 20
        Me.txtPrintTitle.Name = "txtPrintTitle"
        Me.txtPrintTitle.SetBackColor = System.Drawing.Color.White
        Me.txtPrintTitle.SetBackColorChange = True
        Me.txtPrintTitle.SetEnterToTabTF = False
        Me.txtPrintTitle.SetForeColor = System.Drawing.Color.Black
        Me.txtPrintTitle.SetInputAutoComma = False
        Me.txtPrintTitle.SetInputDecimalPoint = False
        Me.txtPrintTitle.SetInputMinus = False
        Me.txtPrintTitle.SetInputNumber = False
        Me.txtPrintTitle.SetInputPlus = False
        Me.txtPrintTitle.Size = New System.Drawing.Size(264, 25)
        Me.txtPrintTitle.TabIndex = 93
        Me.txtPrintTitle.TextDefault = "거래명세표"
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label21.ForeColor = System.Drawing.Color.DimGray
        Me.Label21.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label21.Location = New System.Drawing.Point(8, 96)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(104, 24)
        Me.Label21.TabIndex = 92
        Me.Label21.Text = "제목"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.Label15.ForeColor = System.Drawing.Color.DimGray
        Me.Label15.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label15.Location = New System.Drawing.Point(8, 32)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(680, 23)
        Me.Label15.TabIndex = 75
        Me.Label15.Text = "명세서 출력시 기볼값을 설정할 수 있습니다."
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label17.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label17.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label17.Location = New System.Drawing.Point(8, 8)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(680, 23)
        Me.Label17.TabIndex = 10
        Me.Label17.Text = "명세서 설정"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlLabel
        '
        Me.pnlLabel.Controls.Add(Me.btnLabelAddShare)
        Me.pnlLabel.Controls.Add(Me.btnLabelDetail)
        Me.pnlLabel.Controls.Add(Me.btnLabelDown)
        Me.pnlLabel.Controls.Add(Me.btnLabelUp)
        Me.pnlLabel.Controls.Add(Me.btnLabelRemove)
        Me.pnlLabel.Controls.Add(Me.btnLabelModify)
        Me.pnlLabel.Controls.Add(Me.lvLabel)
        Me.pnlLabel.Controls.Add(Me.btnLabelAdd)
        Me.pnlLabel.Controls.Add(Me.Label14)
        Me.pnlLabel.Controls.Add(Me.Label22)
        Me.pnlLabel.fnSetDiameter = 0
        Me.pnlLabel.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.pnlLabel.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.pnlLabel.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.pnlLabel.Location = New System.Drawing.Point(208, 8)
        Me.pnlLabel.Name = "pnlLabel"
        Me.pnlLabel.Size = New System.Drawing.Size(696, 496)
        Me.pnlLabel.TabIndex = 52
        Me.pnlLabel.Visible = False
        '
        'btnLabelAddShare
        '
        Me.btnLabelAddShare.ForeColor = System.Drawing.Color.Black
        Me.btnLabelAddShare.Location = New System.Drawing.Point(8, 464)
        Me.btnLabelAddShare.Name = "btnLabelAddShare"
        Me.btnLabelAddShare.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Standard
        Me.btnLabelAddShare.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnLabelAddShare.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnLabelAddShare.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnLabelAddShare.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnLabelAddShare.SetFocusMark = True
        Me.btnLabelAddShare.SetImageXGap = 0
        Me.btnLabelAddShare.SetImageYGap = 0
        Me.btnLabelAddShare.SetLeftRounding = True
        Me.btnLabelAddShare.SetOnOff = True
        Me.btnLabelAddShare.SetRightRounding = True
        Me.btnLabelAddShare.SetSubTextMode = False
        Me.btnLabelAddShare.SetXGap = 0
        Me.btnLabelAddShare.SetYGap = 0
        Me.btnLabelAddShare.Size = New System.Drawing.Size(120, 24)
        Me.btnLabelAddShare.TabIndex = 83
        Me.btnLabelAddShare.Text = "공유라벨 가져오기"
        Me.btnLabelAddShare.UseVisualStyleBackColor = True
        '
        'btnLabelDetail
        '
        Me.btnLabelDetail.ForeColor = System.Drawing.Color.Black
        Me.btnLabelDetail.Location = New System.Drawing.Point(232, 464)
        Me.btnLabelDetail.Name = "btnLabelDetail"
        Me.btnLabelDetail.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Standard
        Me.btnLabelDetail.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnLabelDetail.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnLabelDetail.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnLabelDetail.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnLabelDetail.SetFocusMark = True
        Me.btnLabelDetail.SetImageXGap = 0
        Me.btnLabelDetail.SetImageYGap = 0
        Me.btnLabelDetail.SetLeftRounding = True
        Me.btnLabelDetail.SetOnOff = True
        Me.btnLabelDetail.SetRightRounding = True
        Me.btnLabelDetail.SetSubTextMode = False
        Me.btnLabelDetail.SetXGap = 0
        Me.btnLabelDetail.SetYGap = 0
        Me.btnLabelDetail.Size = New System.Drawing.Size(88, 24)
        Me.btnLabelDetail.TabIndex = 82
        Me.btnLabelDetail.Text = "세부 설정"
        Me.btnLabelDetail.UseVisualStyleBackColor = True
        '
        'btnLabelDown
        '
        Me.btnLabelDown.ForeColor = System.Drawing.Color.Black
        Me.btnLabelDown.Image = My.Resources.Resources.arrow_down
        Me.btnLabelDown.Location = New System.Drawing.Point(656, 464)
        Me.btnLabelDown.Name = "btnLabelDown"
        Me.btnLabelDown.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Standard
        Me.btnLabelDown.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnLabelDown.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnLabelDown.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnLabelDown.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnLabelDown.SetFocusMark = True
        Me.btnLabelDown.SetImageXGap = 0
        Me.btnLabelDown.SetImageYGap = 0
        Me.btnLabelDown.SetLeftRounding = True
        Me.btnLabelDown.SetOnOff = True
        Me.btnLabelDown.SetRightRounding = True
        Me.btnLabelDown.SetSubTextMode = False
        Me.btnLabelDown.SetXGap = 0
        Me.btnLabelDown.SetYGap = 0
        Me.btnLabelDown.Size = New System.Drawing.Size(32, 24)
        Me.btnLabelDown.TabIndex = 81
        Me.btnLabelDown.Text = " "
        Me.btnLabelDown.UseVisualStyleBackColor = True
        '
        'btnLabelUp
        '
        Me.btnLabelUp.ForeColor = System.Drawing.Color.Black
        Me.btnLabelUp.Image = My.Resources.Resources.arrow_up
        Me.btnLabelUp.Location = New System.Drawing.Point(616, 464)
        Me.btnLabelUp.Name = "btnLabelUp"
        Me.btnLabelUp.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Standard
        Me.btnLabelUp.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnLabelUp.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnLabelUp.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnLabelUp.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnLabelUp.SetFocusMark = True
        Me.btnLabelUp.SetImageXGap = 0
        Me.btnLabelUp.SetImageYGap = 0
        Me.btnLabelUp.SetLeftRounding = True
        Me.btnLabelUp.SetOnOff = True
        Me.btnLabelUp.SetRightRounding = True
        Me.btnLabelUp.SetSubTextMode = False
        Me.btnLabelUp.SetXGap = 0
        Me.btnLabelUp.SetYGap = 0
        Me.btnLabelUp.Size = New System.Drawing.Size(32, 24)
        Me.btnLabelUp.TabIndex = 80
        Me.btnLabelUp.Text = " "
        Me.btnLabelUp.UseVisualStyleBackColor = True
        '
        'btnLabelRemove
        '
        Me.btnLabelRemove.ForeColor = System.Drawing.Color.Black
        Me.btnLabelRemove.Location = New System.Drawing.Point(424, 464)
        Me.btnLabelRemove.Name = "btnLabelRemove"
        Me.btnLabelRemove.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Standard
        Me.btnLabelRemove.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnLabelRemove.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnLabelRemove.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnLabelRemove.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnLabelRemove.SetFocusMark = True
        Me.btnLabelRemove.SetImageXGap = 0
        Me.btnLabelRemove.SetImageYGap = 0
        Me.btnLabelRemove.SetLeftRounding = True
        Me.btnLabelRemove.SetOnOff = True
        Me.btnLabelRemove.SetRightRounding = True
        Me.btnLabelRemove.SetSubTextMode = False
        Me.btnLabelRemove.SetXGap = 0
        Me.btnLabelRemove.SetYGap = 0
        Me.btnLabelRemove.Size = New System.Drawing.Size(88, 24)
        Me.btnLabelRemove.TabIndex = 79
        Me.btnLabelRemove.Text = "삭제"
        Me.btnLabelRemove.UseVisualStyleBackColor = True
        '
        'btnLabelModify
        '
        Me.btnLabelModify.ForeColor = System.Drawing.Color.Black
        Me.btnLabelModify.Location = New System.Drawing.Point(328, 464)
        Me.btnLabelModify.Name = "btnLabelModify"
        Me.btnLabelModify.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Standard
        Me.btnLabelModify.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnLabelModify.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnLabelModify.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnLabelModify.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnLabelModify.SetFocusMark = True
        Me.btnLabelModify.SetImageXGap = 0
        Me.btnLabelModify.SetImageYGap = 0
        Me.btnLabelModify.SetLeftRounding = True
        Me.btnLabelModify.SetOnOff = True
        Me.btnLabelModify.SetRightRounding = True
        Me.btnLabelModify.SetSubTextMode = False
        Me.btnLabelModify.SetXGap = 0
        Me.btnLabelModify.SetYGap = 0
        Me.btnLabelModify.Size = New System.Drawing.Size(88, 24)
        Me.btnLabelModify.TabIndex = 78
        Me.btnLabelModify.Text = "수정"
        Me.btnLabelModify.UseVisualStyleBackColor = True
        '
        'lvLabel
        '
        Me.lvLabel.AllowColumnReorder = True
        Me.lvLabel.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvLabel.AutoNoResult = False
        Me.lvLabel.AutoSort = True
        Me.lvLabel.AutoSortEndUpdate = True
        Me.lvLabel.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader6, Me.ColumnHeader7, Me.ColumnHeader8, Me.ColumnHeader9})
        Me.lvLabel.fnSetColumnSizeSaveTF = True
        Me.lvLabel.fnSetCopyTF = True
        Me.lvLabel.fnSetDelTF = True
        Me.lvLabel.fnUseFilterTF = False
        Me.lvLabel.FullRowSelect = True
        Me.lvLabel.GridLines = True
        Me.lvLabel.HideSelection = False
        Me.lvLabel.Location = New System.Drawing.Point(8, 64)
        Me.lvLabel.MultiSelect = False
        Me.lvLabel.Name = "lvLabel"
        Me.lvLabel.Size = New System.Drawing.Size(680, 392)
        Me.lvLabel.TabIndex = 77
        Me.lvLabel.UseCompatibleStateImageBehavior = False
        Me.lvLabel.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "라벨이름"
        Me.ColumnHeader6.Width = 150
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = "가로"
        Me.ColumnHeader7.Width = 80
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Text = "세로"
        Me.ColumnHeader8.Width = 80
        '
        'ColumnHeader9
        '
        Me.ColumnHeader9.Text = "사용"
        Me.ColumnHeader9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnLabelAdd
        '
        Me.btnLabelAdd.ForeColor = System.Drawing.Color.Black
        Me.btnLabelAdd.Location = New System.Drawing.Point(136, 464)
        Me.btnLabelAdd.Name = "btnLabelAdd"
        Me.btnLabelAdd.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Standard
        Me.btnLabelAdd.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnLabelAdd.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnLabelAdd.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnLabelAdd.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnLabelAdd.SetFocusMark = True
        Me.btnLabelAdd.SetImageXGap = 0
        Me.btnLabelAdd.SetImageYGap = 0
        Me.btnLabelAdd.SetLeftRounding = True
        Me.btnLabelAdd.SetOnOff = True
        Me.btnLabelAdd.SetRightRounding = True
        Me.btnLabelAdd.SetSubTextMode = False
        Me.btnLabelAdd.SetXGap = 0
        Me.btnLabelAdd.SetYGap = 0
        Me.btnLabelAdd.Size = New System.Drawing.Size(88, 24)
        Me.btnLabelAdd.TabIndex = 76
        Me.btnLabelAdd.Text = "등록"
        Me.btnLabelAdd.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.Label14.ForeColor = System.Drawing.Color.DimGray
        Me.Label14.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label14.Location = New System.Drawing.Point(8, 32)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(680, 23)
        Me.Label14.TabIndex = 75
        Me.Label14.Text = "효과적인 재고관리를 위하여 라벨을 설정하여 출력할 수 있습니다."
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label22.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label22.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label22.Location = New System.Drawing.Point(8, 8)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(680, 23)
        Me.Label22.TabIndex = 10
        Me.Label22.Text = "상품라벨 설정"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmConfigReceipt
        '
        Me.ClientSize = New System.Drawing.Size(912, 552)
        Me.Controls.Add(Me.pnlLabel)
        Me.Controls.Add(Me.ProgressBar)
        Me.Controls.Add(Me.lvConfig)
        Me.Controls.Add(Me.pnlForm)
        Me.Controls.Add(Me.pnlEReceipt)
        Me.Controls.Add(Me.pnlTranReceipt)
        Me.Controls.Add(Me.pnlSam4s)
        Me.Controls.Add(Me.pnlKsNet)
        Me.Controls.Add(Me.pnlAutoCoupon)
        Me.Name = "frmConfigReceipt"
        Me.Text = "출력물 설정"
        Me.Controls.SetChildIndex(Me.pnlAutoCoupon, 0)
        Me.Controls.SetChildIndex(Me.pnlKsNet, 0)
        Me.Controls.SetChildIndex(Me.pnlSam4s, 0)
        Me.Controls.SetChildIndex(Me.pnlTranReceipt, 0)
        Me.Controls.SetChildIndex(Me.pnlEReceipt, 0)
        Me.Controls.SetChildIndex(Me.pnlForm, 0)
        Me.Controls.SetChildIndex(Me.lvConfig, 0)
        Me.Controls.SetChildIndex(Me.ProgressBar, 0)
        Me.Controls.SetChildIndex(Me.pnlMain, 0)
        Me.Controls.SetChildIndex(Me.btnOk, 0)
        Me.Controls.SetChildIndex(Me.btnCancel, 0)
        Me.Controls.SetChildIndex(Me.pnlLabel, 0)
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlForm.ResumeLayout(False)
        Me.pnlKsNet.ResumeLayout(False)
        Me.pnlKsNet.PerformLayout()
        Me.pnlSam4s.ResumeLayout(False)
        Me.pnlSam4s.PerformLayout()
        Me.pnlEReceipt.ResumeLayout(False)
        Me.pnlEReceipt.PerformLayout()
        Me.pnlAutoCoupon.ResumeLayout(False)
        Me.pnlAutoCoupon.PerformLayout()
        Me.pnlReceiptAutoCouponTF.ResumeLayout(False)
        Me.pnlReceiptAutoCouponTF.PerformLayout()
        Me.pnlTranReceipt.ResumeLayout(False)
        Me.pnlTranReceipt.PerformLayout()
        Me.pnlLabel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
