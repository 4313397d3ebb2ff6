Partial Class frmMemberAddNew
    Inherits RenriLia.frm00ShowDialog

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMemberAddNew))
        Me.lblMemberNo = New System.Windows.Forms.Label()
        Me.txtMemberNo = New RiverControl.RiverTextBox()
        Me.chkAutoMemberNo = New RiverControl.rcCheckBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.btnDupliCheckMobile = New RiverControl.RiverButton()
        Me.lblMobile2 = New System.Windows.Forms.Label()
        Me.txtMobile2 = New RiverControl.RiverTextBox()
        Me.lblMobile1 = New System.Windows.Forms.Label()
        Me.txtMobile1 = New RiverControl.RiverTextBox()
        Me.lblNickName = New System.Windows.Forms.Label()
        Me.txtNickName = New RiverControl.RiverTextBox()
        Me.lblMemberName = New System.Windows.Forms.Label()
        Me.txtMemberName = New RiverControl.RiverTextBox()
        Me.cboMemberGroup = New RiverControl.RiverCombo()
        Me.lblMemberGroup = New System.Windows.Forms.Label()
        Me.lblAgeRange = New System.Windows.Forms.Label()
        Me.cboAgeRange = New RiverControl.RiverCombo()
        Me.cboUserName = New RiverControl.RiverCombo()
        Me.lblUserName = New System.Windows.Forms.Label()
        Me.cboAdverChannel = New RiverControl.RiverCombo()
        Me.lblAdverChannel = New System.Windows.Forms.Label()
        Me.cboRegReason = New RiverControl.RiverCombo()
        Me.lblRegReason = New System.Windows.Forms.Label()
        Me.lblFax = New System.Windows.Forms.Label()
        Me.txtFaxNum = New RiverControl.RiverTextBox()
        Me.lblTel = New System.Windows.Forms.Label()
        Me.txtTelNum = New RiverControl.RiverTextBox()
        Me.txtTelMemo = New RiverControl.RiverTextBox()
        Me.lblTelMemo = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtHomepage = New RiverControl.RiverTextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtEmail = New RiverControl.RiverTextBox()
        Me.lblEtc1 = New System.Windows.Forms.Label()
        Me.txtEtcInfo2 = New RiverControl.RiverTextBox()
        Me.txtEtcInfo1 = New RiverControl.RiverTextBox()
        Me.lblEtc2 = New System.Windows.Forms.Label()
        Me.dtpEndDate = New System.Windows.Forms.DateTimePicker()
        Me.chkEndTF = New RiverControl.rcCheckBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.dtpRegDate = New System.Windows.Forms.DateTimePicker()
        Me.txtMemberPoint = New RiverControl.RiverTextBox()
        Me.lblMemberPoint = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.txtCardNumber = New RiverControl.RiverTextBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.txtKioskPwd = New RiverControl.RiverTextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtMemberZip = New RiverControl.RiverTextBox()
        Me.btnZipSearch = New RiverControl.RiverButton()
        Me.txtMemberAddr = New RiverControl.RiverTextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtMemberMemo = New RiverControl.RiverTextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.cboBankName = New RiverControl.RiverCombo()
        Me.txtAccountNumber = New RiverControl.RiverTextBox()
        Me.txtBankOwner = New RiverControl.RiverTextBox()
        Me.txtBankNickname = New RiverControl.RiverTextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.lblBirth = New System.Windows.Forms.Label()
        Me.txtCarName = New RiverControl.RiverTextBox()
        Me.lblCarName = New System.Windows.Forms.Label()
        Me.lblWedding = New System.Windows.Forms.Label()
        Me.cboBirthMonth = New RiverControl.RiverCombo()
        Me.cboWeddingMonth = New RiverControl.RiverCombo()
        Me.dtpCounselReserve = New System.Windows.Forms.DateTimePicker()
        Me.chkCounselTF = New RiverControl.rcCheckBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.chkEmailTF = New RiverControl.rcCheckBox()
        Me.chkSmsTF = New RiverControl.rcCheckBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.txtCarNumber = New RiverControl.RiverTextBox()
        Me.lblCarNumber = New System.Windows.Forms.Label()
        Me.pnlCompanyInfo = New System.Windows.Forms.Panel()
        Me.txtCompanyOwner = New RiverControl.RiverTextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtCompanyNum = New RiverControl.RiverTextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtMajorTask = New RiverControl.RiverTextBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.txtCompanyTel = New RiverControl.RiverTextBox()
        Me.RcDottedLine1 = New RiverControl.rcDottedLine()
        Me.txtCompanyFax = New RiverControl.RiverTextBox()
        Me.txtCompanyAddr = New RiverControl.RiverTextBox()
        Me.txtJobPart = New RiverControl.RiverTextBox()
        Me.txtJobPosition = New RiverControl.RiverTextBox()
        Me.txtJobName = New RiverControl.RiverTextBox()
        Me.txtCompanyTitle = New RiverControl.RiverTextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.rsInputMode = New RiverControl.rcSwitch()
        Me.txtCallName = New RiverControl.RiverTextBox()
        Me.lblCallName = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.btnOkAfterMenu = New RiverControl.RiverButton()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.mnuOk = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuOkPayment = New System.Windows.Forms.ToolStripMenuItem()
        Me.munOkReserve = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuOkCounsel = New System.Windows.Forms.ToolStripMenuItem()
        Me.chkLunarTF = New RiverControl.rcCheckBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.chkMarketingTF = New RiverControl.rcCheckBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.btnTagSet = New RiverControl.RiverButton()
        Me.chkPushTF = New RiverControl.rcCheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.chkMarketingPushTF = New RiverControl.rcCheckBox()
        Me.chkMarketingEmailTF = New RiverControl.rcCheckBox()
        Me.btnDupliCheckName = New RiverControl.RiverButton()
        Me.btnBankConfirm = New RiverControl.RiverButton()
        Me.rsGender = New RiverControl.rcSwitch()
        Me.BackgroundWorkerMemberInfo = New System.ComponentModel.BackgroundWorker()
        Me.txtBirthYear = New RiverControl.RiverTextBox()
        Me.txtWeddingYear = New RiverControl.RiverTextBox()
        Me.chkMarketingFaxTF = New RiverControl.rcCheckBox()
        Me.txtWeddingDay = New RiverControl.RiverTextBox()
        Me.txtBirthDay = New RiverControl.RiverTextBox()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlCompanyInfo.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(808, 680)
        Me.btnCancel.TabIndex = 4
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(624, 680)
        Me.btnOk.Size = New System.Drawing.Size(145, 32)
        Me.btnOk.TabIndex = 2
        Me.btnOk.Text = "회원 등록"
        '
        'pnlMain
        '
        Me.pnlMain.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlMain.Controls.Add(Me.txtWeddingDay)
        Me.pnlMain.Controls.Add(Me.txtBirthDay)
        Me.pnlMain.Controls.Add(Me.chkMarketingFaxTF)
        Me.pnlMain.Controls.Add(Me.txtWeddingYear)
        Me.pnlMain.Controls.Add(Me.txtBirthYear)
        Me.pnlMain.Controls.Add(Me.rsGender)
        Me.pnlMain.Controls.Add(Me.btnBankConfirm)
        Me.pnlMain.Controls.Add(Me.btnDupliCheckName)
        Me.pnlMain.Controls.Add(Me.chkMarketingPushTF)
        Me.pnlMain.Controls.Add(Me.chkMarketingEmailTF)
        Me.pnlMain.Controls.Add(Me.Label1)
        Me.pnlMain.Controls.Add(Me.chkPushTF)
        Me.pnlMain.Controls.Add(Me.btnTagSet)
        Me.pnlMain.Controls.Add(Me.Label43)
        Me.pnlMain.Controls.Add(Me.chkMarketingTF)
        Me.pnlMain.Controls.Add(Me.Label41)
        Me.pnlMain.Controls.Add(Me.Label25)
        Me.pnlMain.Controls.Add(Me.chkLunarTF)
        Me.pnlMain.Controls.Add(Me.Label38)
        Me.pnlMain.Controls.Add(Me.chkCounselTF)
        Me.pnlMain.Controls.Add(Me.dtpCounselReserve)
        Me.pnlMain.Controls.Add(Me.Label28)
        Me.pnlMain.Controls.Add(Me.txtCallName)
        Me.pnlMain.Controls.Add(Me.Label29)
        Me.pnlMain.Controls.Add(Me.txtAccountNumber)
        Me.pnlMain.Controls.Add(Me.Label15)
        Me.pnlMain.Controls.Add(Me.lblCallName)
        Me.pnlMain.Controls.Add(Me.dtpRegDate)
        Me.pnlMain.Controls.Add(Me.txtBankOwner)
        Me.pnlMain.Controls.Add(Me.pnlCompanyInfo)
        Me.pnlMain.Controls.Add(Me.chkEndTF)
        Me.pnlMain.Controls.Add(Me.Label32)
        Me.pnlMain.Controls.Add(Me.cboBankName)
        Me.pnlMain.Controls.Add(Me.Label33)
        Me.pnlMain.Controls.Add(Me.txtCarNumber)
        Me.pnlMain.Controls.Add(Me.dtpEndDate)
        Me.pnlMain.Controls.Add(Me.chkEmailTF)
        Me.pnlMain.Controls.Add(Me.lblCarNumber)
        Me.pnlMain.Controls.Add(Me.txtBankNickname)
        Me.pnlMain.Controls.Add(Me.chkSmsTF)
        Me.pnlMain.Controls.Add(Me.lblEtc1)
        Me.pnlMain.Controls.Add(Me.lblEtc2)
        Me.pnlMain.Controls.Add(Me.Label18)
        Me.pnlMain.Controls.Add(Me.cboWeddingMonth)
        Me.pnlMain.Controls.Add(Me.txtEtcInfo1)
        Me.pnlMain.Controls.Add(Me.txtEtcInfo2)
        Me.pnlMain.Controls.Add(Me.cboBirthMonth)
        Me.pnlMain.Controls.Add(Me.lblWedding)
        Me.pnlMain.Controls.Add(Me.txtCarName)
        Me.pnlMain.Controls.Add(Me.lblCarName)
        Me.pnlMain.Controls.Add(Me.lblBirth)
        Me.pnlMain.Controls.Add(Me.txtMemberMemo)
        Me.pnlMain.Controls.Add(Me.Label12)
        Me.pnlMain.Controls.Add(Me.txtMemberAddr)
        Me.pnlMain.Controls.Add(Me.btnZipSearch)
        Me.pnlMain.Controls.Add(Me.txtMemberZip)
        Me.pnlMain.Controls.Add(Me.Label3)
        Me.pnlMain.Controls.Add(Me.txtKioskPwd)
        Me.pnlMain.Controls.Add(Me.txtCardNumber)
        Me.pnlMain.Controls.Add(Me.txtMemberPoint)
        Me.pnlMain.Controls.Add(Me.txtTelMemo)
        Me.pnlMain.Controls.Add(Me.txtHomepage)
        Me.pnlMain.Controls.Add(Me.txtEmail)
        Me.pnlMain.Controls.Add(Me.lblTelMemo)
        Me.pnlMain.Controls.Add(Me.Label11)
        Me.pnlMain.Controls.Add(Me.Label10)
        Me.pnlMain.Controls.Add(Me.txtFaxNum)
        Me.pnlMain.Controls.Add(Me.txtTelNum)
        Me.pnlMain.Controls.Add(Me.lblFax)
        Me.pnlMain.Controls.Add(Me.lblTel)
        Me.pnlMain.Controls.Add(Me.cboAdverChannel)
        Me.pnlMain.Controls.Add(Me.lblAdverChannel)
        Me.pnlMain.Controls.Add(Me.cboRegReason)
        Me.pnlMain.Controls.Add(Me.lblRegReason)
        Me.pnlMain.Controls.Add(Me.cboUserName)
        Me.pnlMain.Controls.Add(Me.lblUserName)
        Me.pnlMain.Controls.Add(Me.cboAgeRange)
        Me.pnlMain.Controls.Add(Me.lblAgeRange)
        Me.pnlMain.Controls.Add(Me.cboMemberGroup)
        Me.pnlMain.Controls.Add(Me.lblMemberGroup)
        Me.pnlMain.Controls.Add(Me.btnDupliCheckMobile)
        Me.pnlMain.Controls.Add(Me.txtMobile2)
        Me.pnlMain.Controls.Add(Me.txtMobile1)
        Me.pnlMain.Controls.Add(Me.txtNickName)
        Me.pnlMain.Controls.Add(Me.txtMemberName)
        Me.pnlMain.Controls.Add(Me.txtMemberNo)
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Controls.Add(Me.chkAutoMemberNo)
        Me.pnlMain.Controls.Add(Me.lblMobile2)
        Me.pnlMain.Controls.Add(Me.lblMobile1)
        Me.pnlMain.Controls.Add(Me.lblNickName)
        Me.pnlMain.Controls.Add(Me.lblMemberName)
        Me.pnlMain.Controls.Add(Me.lblMemberNo)
        Me.pnlMain.Controls.Add(Me.Label40)
        Me.pnlMain.Controls.Add(Me.Label39)
        Me.pnlMain.Controls.Add(Me.lblMemberPoint)
        Me.pnlMain.Size = New System.Drawing.Size(904, 664)
        '
        'lblMemberNo
        '
        Me.lblMemberNo.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblMemberNo.ForeColor = System.Drawing.Color.DimGray
        Me.lblMemberNo.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMemberNo.Location = New System.Drawing.Point(8, 40)
        Me.lblMemberNo.Name = "lblMemberNo"
        Me.lblMemberNo.Size = New System.Drawing.Size(80, 24)
        Me.lblMemberNo.TabIndex = 1
        Me.lblMemberNo.Text = "회원 번호"
        Me.lblMemberNo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMemberNo
        '
        Me.txtMemberNo.BackColor = System.Drawing.Color.White
        Me.txtMemberNo.ForeColor = System.Drawing.Color.Black
        Me.txtMemberNo.Location = New System.Drawing.Point(96, 40)
        Me.txtMemberNo.MaxLength = 20
        Me.txtMemberNo.Name = "txtMemberNo"
        Me.txtMemberNo.SetBackColor = System.Drawing.Color.White
        Me.txtMemberNo.SetBackColorChange = True
        Me.txtMemberNo.SetEnterToTabTF = False
        Me.txtMemberNo.SetForeColor = System.Drawing.Color.Black
        Me.txtMemberNo.SetInputAutoComma = False
        Me.txtMemberNo.SetInputDecimalPoint = False
        Me.txtMemberNo.SetInputMinus = False
        Me.txtMemberNo.SetInputNumber = False
        Me.txtMemberNo.SetInputPlus = False
        Me.txtMemberNo.Size = New System.Drawing.Size(136, 25)
        Me.txtMemberNo.TabIndex = 2
        Me.txtMemberNo.TextDefault = ""
        '
        'chkAutoMemberNo
        '
        Me.chkAutoMemberNo.BackColor = System.Drawing.Color.Transparent
        Me.chkAutoMemberNo.Checked = False
        Me.chkAutoMemberNo.EventEnabled = True
        Me.chkAutoMemberNo.fnGetText = "자동"
        Me.chkAutoMemberNo.Location = New System.Drawing.Point(240, 40)
        Me.chkAutoMemberNo.Name = "chkAutoMemberNo"
        Me.chkAutoMemberNo.Size = New System.Drawing.Size(72, 24)
        Me.chkAutoMemberNo.TabIndex = 3
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label14.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label14.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label14.Location = New System.Drawing.Point(8, 8)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(432, 23)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "회원 등록"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnDupliCheckMobile
        '
        Me.btnDupliCheckMobile.BackColor = System.Drawing.Color.White
        Me.btnDupliCheckMobile.ForeColor = System.Drawing.Color.Black
        Me.btnDupliCheckMobile.Location = New System.Drawing.Point(576, 40)
        Me.btnDupliCheckMobile.Name = "btnDupliCheckMobile"
        Me.btnDupliCheckMobile.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.TypeA3
        Me.btnDupliCheckMobile.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnDupliCheckMobile.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnDupliCheckMobile.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnDupliCheckMobile.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnDupliCheckMobile.SetFocusMark = True
        Me.btnDupliCheckMobile.SetImageXGap = 0
        Me.btnDupliCheckMobile.SetImageYGap = 0
        Me.btnDupliCheckMobile.SetLeftRounding = True
        Me.btnDupliCheckMobile.SetOnOff = True
        Me.btnDupliCheckMobile.SetRightRounding = True
        Me.btnDupliCheckMobile.SetSubTextMode = False
        Me.btnDupliCheckMobile.SetXGap = 0
        Me.btnDupliCheckMobile.SetYGap = 0
        Me.btnDupliCheckMobile.Size = New System.Drawing.Size(56, 24)
        Me.btnDupliCheckMobile.TabIndex = 41
        Me.btnDupliCheckMobile.Text = "중복"
        Me.btnDupliCheckMobile.UseVisualStyleBackColor = False
        '
        'lblMobile2
        '
        Me.lblMobile2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblMobile2.ForeColor = System.Drawing.Color.DimGray
        Me.lblMobile2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMobile2.Location = New System.Drawing.Point(344, 72)
        Me.lblMobile2.Name = "lblMobile2"
        Me.lblMobile2.Size = New System.Drawing.Size(80, 24)
        Me.lblMobile2.TabIndex = 42
        Me.lblMobile2.Text = "휴대폰2"
        Me.lblMobile2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMobile2
        '
        Me.txtMobile2.BackColor = System.Drawing.Color.White
        Me.txtMobile2.ForeColor = System.Drawing.Color.Black
        Me.txtMobile2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtMobile2.Location = New System.Drawing.Point(432, 72)
        Me.txtMobile2.MaxLength = 40
        Me.txtMobile2.Name = "txtMobile2"
        Me.txtMobile2.SetBackColor = System.Drawing.Color.White
        Me.txtMobile2.SetBackColorChange = True
        Me.txtMobile2.SetEnterToTabTF = False
        Me.txtMobile2.SetForeColor = System.Drawing.Color.Black
        Me.txtMobile2.SetInputAutoComma = False
        Me.txtMobile2.SetInputDecimalPoint = False
        Me.txtMobile2.SetInputMinus = False
        Me.txtMobile2.SetInputNumber = True
        Me.txtMobile2.SetInputPlus = False
        Me.txtMobile2.Size = New System.Drawing.Size(136, 25)
        Me.txtMobile2.TabIndex = 43
        Me.txtMobile2.TextDefault = ""
        '
        'lblMobile1
        '
        Me.lblMobile1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblMobile1.ForeColor = System.Drawing.Color.DimGray
        Me.lblMobile1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMobile1.Location = New System.Drawing.Point(344, 40)
        Me.lblMobile1.Name = "lblMobile1"
        Me.lblMobile1.Size = New System.Drawing.Size(80, 24)
        Me.lblMobile1.TabIndex = 39
        Me.lblMobile1.Text = "휴대폰1"
        Me.lblMobile1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMobile1
        '
        Me.txtMobile1.BackColor = System.Drawing.Color.White
        Me.txtMobile1.ForeColor = System.Drawing.Color.Black
        Me.txtMobile1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtMobile1.Location = New System.Drawing.Point(432, 40)
        Me.txtMobile1.MaxLength = 40
        Me.txtMobile1.Name = "txtMobile1"
        Me.txtMobile1.SetBackColor = System.Drawing.Color.White
        Me.txtMobile1.SetBackColorChange = True
        Me.txtMobile1.SetEnterToTabTF = False
        Me.txtMobile1.SetForeColor = System.Drawing.Color.Black
        Me.txtMobile1.SetInputAutoComma = False
        Me.txtMobile1.SetInputDecimalPoint = False
        Me.txtMobile1.SetInputMinus = False
        Me.txtMobile1.SetInputNumber = True
        Me.txtMobile1.SetInputPlus = False
        Me.txtMobile1.Size = New System.Drawing.Size(136, 25)
        Me.txtMobile1.TabIndex = 40
        Me.txtMobile1.TextDefault = ""
        '
        'lblNickName
        '
        Me.lblNickName.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblNickName.ForeColor = System.Drawing.Color.DimGray
        Me.lblNickName.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblNickName.Location = New System.Drawing.Point(8, 136)
        Me.lblNickName.Name = "lblNickName"
        Me.lblNickName.Size = New System.Drawing.Size(80, 24)
        Me.lblNickName.TabIndex = 9
        Me.lblNickName.Text = "별명"
        Me.lblNickName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtNickName
        '
        Me.txtNickName.BackColor = System.Drawing.Color.White
        Me.txtNickName.ForeColor = System.Drawing.Color.Black
        Me.txtNickName.Location = New System.Drawing.Point(96, 136)
        Me.txtNickName.MaxLength = 50
        Me.txtNickName.Name = "txtNickName"
        Me.txtNickName.SetBackColor = System.Drawing.Color.White
        Me.txtNickName.SetBackColorChange = True
        Me.txtNickName.SetEnterToTabTF = False
        Me.txtNickName.SetForeColor = System.Drawing.Color.Black
        Me.txtNickName.SetInputAutoComma = False
        Me.txtNickName.SetInputDecimalPoint = False
        Me.txtNickName.SetInputMinus = False
        Me.txtNickName.SetInputNumber = False
        Me.txtNickName.SetInputPlus = False
        Me.txtNickName.Size = New System.Drawing.Size(136, 25)
        Me.txtNickName.TabIndex = 10
        Me.txtNickName.TextDefault = ""
        '
        'lblMemberName
        '
        Me.lblMemberName.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblMemberName.ForeColor = System.Drawing.Color.DimGray
        Me.lblMemberName.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMemberName.Location = New System.Drawing.Point(8, 72)
        Me.lblMemberName.Name = "lblMemberName"
        Me.lblMemberName.Size = New System.Drawing.Size(80, 24)
        Me.lblMemberName.TabIndex = 4
        Me.lblMemberName.Text = "이름"
        Me.lblMemberName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMemberName
        '
        Me.txtMemberName.BackColor = System.Drawing.Color.White
        Me.txtMemberName.ForeColor = System.Drawing.Color.Black
        Me.txtMemberName.Location = New System.Drawing.Point(96, 72)
        Me.txtMemberName.MaxLength = 40
        Me.txtMemberName.Name = "txtMemberName"
        Me.txtMemberName.SetBackColor = System.Drawing.Color.White
        Me.txtMemberName.SetBackColorChange = True
        Me.txtMemberName.SetEnterToTabTF = False
        Me.txtMemberName.SetForeColor = System.Drawing.Color.Black
        Me.txtMemberName.SetInputAutoComma = False
        Me.txtMemberName.SetInputDecimalPoint = False
        Me.txtMemberName.SetInputMinus = False
        Me.txtMemberName.SetInputNumber = False
        Me.txtMemberName.SetInputPlus = False
        Me.txtMemberName.Size = New System.Drawing.Size(136, 25)
        Me.txtMemberName.TabIndex = 5
        Me.txtMemberName.TextDefault = ""
        '
        'cboMemberGroup
        '
        Me.cboMemberGroup.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboMemberGroup.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMemberGroup.fnSetDefaultTextColor = True
        Me.cboMemberGroup.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboMemberGroup.ItemHeight = 19
        Me.cboMemberGroup.Location = New System.Drawing.Point(96, 168)
        Me.cboMemberGroup.Name = "cboMemberGroup"
        Me.cboMemberGroup.Size = New System.Drawing.Size(136, 25)
        Me.cboMemberGroup.TabIndex = 12
        '
        'lblMemberGroup
        '
        Me.lblMemberGroup.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblMemberGroup.ForeColor = System.Drawing.Color.DimGray
        Me.lblMemberGroup.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMemberGroup.Location = New System.Drawing.Point(8, 168)
        Me.lblMemberGroup.Name = "lblMemberGroup"
        Me.lblMemberGroup.Size = New System.Drawing.Size(80, 24)
        Me.lblMemberGroup.TabIndex = 11
        Me.lblMemberGroup.Text = "그룹"
        Me.lblMemberGroup.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblAgeRange
        '
        Me.lblAgeRange.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblAgeRange.ForeColor = System.Drawing.Color.DimGray
        Me.lblAgeRange.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblAgeRange.Location = New System.Drawing.Point(8, 232)
        Me.lblAgeRange.Name = "lblAgeRange"
        Me.lblAgeRange.Size = New System.Drawing.Size(80, 24)
        Me.lblAgeRange.TabIndex = 15
        Me.lblAgeRange.Text = "연령"
        Me.lblAgeRange.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboAgeRange
        '
        Me.cboAgeRange.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboAgeRange.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboAgeRange.fnSetDefaultTextColor = True
        Me.cboAgeRange.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboAgeRange.ItemHeight = 19
        Me.cboAgeRange.Location = New System.Drawing.Point(96, 232)
        Me.cboAgeRange.Name = "cboAgeRange"
        Me.cboAgeRange.Size = New System.Drawing.Size(136, 25)
        Me.cboAgeRange.TabIndex = 16
        '
        'cboUserName
        '
        Me.cboUserName.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboUserName.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboUserName.fnSetDefaultTextColor = True
        Me.cboUserName.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboUserName.ItemHeight = 19
        Me.cboUserName.Location = New System.Drawing.Point(96, 264)
        Me.cboUserName.Name = "cboUserName"
        Me.cboUserName.Size = New System.Drawing.Size(136, 25)
        Me.cboUserName.TabIndex = 18
        '
        'lblUserName
        '
        Me.lblUserName.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblUserName.ForeColor = System.Drawing.Color.DimGray
        Me.lblUserName.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblUserName.Location = New System.Drawing.Point(8, 264)
        Me.lblUserName.Name = "lblUserName"
        Me.lblUserName.Size = New System.Drawing.Size(80, 24)
        Me.lblUserName.TabIndex = 17
        Me.lblUserName.Text = "담당자"
        Me.lblUserName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboAdverChannel
        '
        Me.cboAdverChannel.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboAdverChannel.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboAdverChannel.fnSetDefaultTextColor = True
        Me.cboAdverChannel.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboAdverChannel.ItemHeight = 19
        Me.cboAdverChannel.Location = New System.Drawing.Point(96, 328)
        Me.cboAdverChannel.Name = "cboAdverChannel"
        Me.cboAdverChannel.Size = New System.Drawing.Size(136, 25)
        Me.cboAdverChannel.TabIndex = 22
        '
        'lblAdverChannel
        '
        Me.lblAdverChannel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblAdverChannel.ForeColor = System.Drawing.Color.DimGray
        Me.lblAdverChannel.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblAdverChannel.Location = New System.Drawing.Point(8, 328)
        Me.lblAdverChannel.Name = "lblAdverChannel"
        Me.lblAdverChannel.Size = New System.Drawing.Size(80, 24)
        Me.lblAdverChannel.TabIndex = 21
        Me.lblAdverChannel.Text = "유입 경로"
        Me.lblAdverChannel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboRegReason
        '
        Me.cboRegReason.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboRegReason.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboRegReason.fnSetDefaultTextColor = True
        Me.cboRegReason.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboRegReason.ItemHeight = 19
        Me.cboRegReason.Location = New System.Drawing.Point(96, 296)
        Me.cboRegReason.Name = "cboRegReason"
        Me.cboRegReason.Size = New System.Drawing.Size(136, 25)
        Me.cboRegReason.TabIndex = 20
        '
        'lblRegReason
        '
        Me.lblRegReason.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblRegReason.ForeColor = System.Drawing.Color.DimGray
        Me.lblRegReason.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRegReason.Location = New System.Drawing.Point(8, 296)
        Me.lblRegReason.Name = "lblRegReason"
        Me.lblRegReason.Size = New System.Drawing.Size(80, 24)
        Me.lblRegReason.TabIndex = 19
        Me.lblRegReason.Text = "등록 목적"
        Me.lblRegReason.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblFax
        '
        Me.lblFax.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblFax.ForeColor = System.Drawing.Color.DimGray
        Me.lblFax.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFax.Location = New System.Drawing.Point(344, 136)
        Me.lblFax.Name = "lblFax"
        Me.lblFax.Size = New System.Drawing.Size(80, 24)
        Me.lblFax.TabIndex = 46
        Me.lblFax.Text = "팩스"
        Me.lblFax.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtFaxNum
        '
        Me.txtFaxNum.BackColor = System.Drawing.Color.White
        Me.txtFaxNum.ForeColor = System.Drawing.Color.Black
        Me.txtFaxNum.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtFaxNum.Location = New System.Drawing.Point(432, 136)
        Me.txtFaxNum.MaxLength = 40
        Me.txtFaxNum.Name = "txtFaxNum"
        Me.txtFaxNum.SetBackColor = System.Drawing.Color.White
        Me.txtFaxNum.SetBackColorChange = True
        Me.txtFaxNum.SetEnterToTabTF = False
        Me.txtFaxNum.SetForeColor = System.Drawing.Color.Black
        Me.txtFaxNum.SetInputAutoComma = False
        Me.txtFaxNum.SetInputDecimalPoint = False
        Me.txtFaxNum.SetInputMinus = False
        Me.txtFaxNum.SetInputNumber = True
        Me.txtFaxNum.SetInputPlus = False
        Me.txtFaxNum.Size = New System.Drawing.Size(136, 25)
        Me.txtFaxNum.TabIndex = 47
        Me.txtFaxNum.TextDefault = ""
        '
        'lblTel
        '
        Me.lblTel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblTel.ForeColor = System.Drawing.Color.DimGray
        Me.lblTel.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblTel.Location = New System.Drawing.Point(344, 104)
        Me.lblTel.Name = "lblTel"
        Me.lblTel.Size = New System.Drawing.Size(80, 24)
        Me.lblTel.TabIndex = 44
        Me.lblTel.Text = "전화"
        Me.lblTel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtTelNum
        '
        Me.txtTelNum.BackColor = System.Drawing.Color.White
        Me.txtTelNum.ForeColor = System.Drawing.Color.Black
        Me.txtTelNum.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtTelNum.Location = New System.Drawing.Point(432, 104)
        Me.txtTelNum.MaxLength = 40
        Me.txtTelNum.Name = "txtTelNum"
        Me.txtTelNum.SetBackColor = System.Drawing.Color.White
        Me.txtTelNum.SetBackColorChange = True
        Me.txtTelNum.SetEnterToTabTF = False
        Me.txtTelNum.SetForeColor = System.Drawing.Color.Black
        Me.txtTelNum.SetInputAutoComma = False
        Me.txtTelNum.SetInputDecimalPoint = False
        Me.txtTelNum.SetInputMinus = False
        Me.txtTelNum.SetInputNumber = True
        Me.txtTelNum.SetInputPlus = False
        Me.txtTelNum.Size = New System.Drawing.Size(136, 25)
        Me.txtTelNum.TabIndex = 45
        Me.txtTelNum.TextDefault = ""
        '
        'txtTelMemo
        '
        Me.txtTelMemo.BackColor = System.Drawing.Color.White
        Me.txtTelMemo.ForeColor = System.Drawing.Color.Black
        Me.txtTelMemo.Location = New System.Drawing.Point(432, 168)
        Me.txtTelMemo.MaxLength = 40
        Me.txtTelMemo.Name = "txtTelMemo"
        Me.txtTelMemo.SetBackColor = System.Drawing.Color.White
        Me.txtTelMemo.SetBackColorChange = True
        Me.txtTelMemo.SetEnterToTabTF = False
        Me.txtTelMemo.SetForeColor = System.Drawing.Color.Black
        Me.txtTelMemo.SetInputAutoComma = False
        Me.txtTelMemo.SetInputDecimalPoint = False
        Me.txtTelMemo.SetInputMinus = False
        Me.txtTelMemo.SetInputNumber = False
        Me.txtTelMemo.SetInputPlus = False
        Me.txtTelMemo.Size = New System.Drawing.Size(136, 25)
        Me.txtTelMemo.TabIndex = 49
        Me.txtTelMemo.TextDefault = ""
        '
        'lblTelMemo
        '
        Me.lblTelMemo.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblTelMemo.ForeColor = System.Drawing.Color.DimGray
        Me.lblTelMemo.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblTelMemo.Location = New System.Drawing.Point(344, 168)
        Me.lblTelMemo.Name = "lblTelMemo"
        Me.lblTelMemo.Size = New System.Drawing.Size(80, 24)
        Me.lblTelMemo.TabIndex = 48
        Me.lblTelMemo.Text = "전화 메모"
        Me.lblTelMemo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label11.ForeColor = System.Drawing.Color.DimGray
        Me.Label11.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label11.Location = New System.Drawing.Point(344, 232)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(80, 24)
        Me.Label11.TabIndex = 52
        Me.Label11.Text = "홈페이지"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtHomepage
        '
        Me.txtHomepage.BackColor = System.Drawing.Color.White
        Me.txtHomepage.ForeColor = System.Drawing.Color.Black
        Me.txtHomepage.Location = New System.Drawing.Point(432, 232)
        Me.txtHomepage.MaxLength = 40
        Me.txtHomepage.Name = "txtHomepage"
        Me.txtHomepage.SetBackColor = System.Drawing.Color.White
        Me.txtHomepage.SetBackColorChange = True
        Me.txtHomepage.SetEnterToTabTF = False
        Me.txtHomepage.SetForeColor = System.Drawing.Color.Black
        Me.txtHomepage.SetInputAutoComma = False
        Me.txtHomepage.SetInputDecimalPoint = False
        Me.txtHomepage.SetInputMinus = False
        Me.txtHomepage.SetInputNumber = False
        Me.txtHomepage.SetInputPlus = False
        Me.txtHomepage.Size = New System.Drawing.Size(136, 25)
        Me.txtHomepage.TabIndex = 53
        Me.txtHomepage.TextDefault = ""
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label10.ForeColor = System.Drawing.Color.DimGray
        Me.Label10.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label10.Location = New System.Drawing.Point(344, 200)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(80, 24)
        Me.Label10.TabIndex = 50
        Me.Label10.Text = "이메일"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtEmail
        '
        Me.txtEmail.BackColor = System.Drawing.Color.White
        Me.txtEmail.ForeColor = System.Drawing.Color.Black
        Me.txtEmail.Location = New System.Drawing.Point(432, 200)
        Me.txtEmail.MaxLength = 40
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.SetBackColor = System.Drawing.Color.White
        Me.txtEmail.SetBackColorChange = True
        Me.txtEmail.SetEnterToTabTF = False
        Me.txtEmail.SetForeColor = System.Drawing.Color.Black
        Me.txtEmail.SetInputAutoComma = False
        Me.txtEmail.SetInputDecimalPoint = False
        Me.txtEmail.SetInputMinus = False
        Me.txtEmail.SetInputNumber = False
        Me.txtEmail.SetInputPlus = False
        Me.txtEmail.Size = New System.Drawing.Size(136, 25)
        Me.txtEmail.TabIndex = 51
        Me.txtEmail.TextDefault = ""
        '
        'lblEtc1
        '
        Me.lblEtc1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblEtc1.ForeColor = System.Drawing.Color.DimGray
        Me.lblEtc1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblEtc1.Location = New System.Drawing.Point(672, 136)
        Me.lblEtc1.Name = "lblEtc1"
        Me.lblEtc1.Size = New System.Drawing.Size(80, 24)
        Me.lblEtc1.TabIndex = 77
        Me.lblEtc1.Text = "기타1"
        Me.lblEtc1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtEtcInfo2
        '
        Me.txtEtcInfo2.BackColor = System.Drawing.Color.White
        Me.txtEtcInfo2.ForeColor = System.Drawing.Color.Black
        Me.txtEtcInfo2.Location = New System.Drawing.Point(760, 168)
        Me.txtEtcInfo2.MaxLength = 40
        Me.txtEtcInfo2.Name = "txtEtcInfo2"
        Me.txtEtcInfo2.SetBackColor = System.Drawing.Color.White
        Me.txtEtcInfo2.SetBackColorChange = True
        Me.txtEtcInfo2.SetEnterToTabTF = False
        Me.txtEtcInfo2.SetForeColor = System.Drawing.Color.Black
        Me.txtEtcInfo2.SetInputAutoComma = False
        Me.txtEtcInfo2.SetInputDecimalPoint = False
        Me.txtEtcInfo2.SetInputMinus = False
        Me.txtEtcInfo2.SetInputNumber = False
        Me.txtEtcInfo2.SetInputPlus = False
        Me.txtEtcInfo2.Size = New System.Drawing.Size(136, 25)
        Me.txtEtcInfo2.TabIndex = 80
        Me.txtEtcInfo2.TextDefault = ""
        '
        'txtEtcInfo1
        '
        Me.txtEtcInfo1.BackColor = System.Drawing.Color.White
        Me.txtEtcInfo1.ForeColor = System.Drawing.Color.Black
        Me.txtEtcInfo1.Location = New System.Drawing.Point(760, 136)
        Me.txtEtcInfo1.MaxLength = 40
        Me.txtEtcInfo1.Name = "txtEtcInfo1"
        Me.txtEtcInfo1.SetBackColor = System.Drawing.Color.White
        Me.txtEtcInfo1.SetBackColorChange = True
        Me.txtEtcInfo1.SetEnterToTabTF = False
        Me.txtEtcInfo1.SetForeColor = System.Drawing.Color.Black
        Me.txtEtcInfo1.SetInputAutoComma = False
        Me.txtEtcInfo1.SetInputDecimalPoint = False
        Me.txtEtcInfo1.SetInputMinus = False
        Me.txtEtcInfo1.SetInputNumber = False
        Me.txtEtcInfo1.SetInputPlus = False
        Me.txtEtcInfo1.Size = New System.Drawing.Size(136, 25)
        Me.txtEtcInfo1.TabIndex = 78
        Me.txtEtcInfo1.TextDefault = ""
        '
        'lblEtc2
        '
        Me.lblEtc2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblEtc2.ForeColor = System.Drawing.Color.DimGray
        Me.lblEtc2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblEtc2.Location = New System.Drawing.Point(672, 168)
        Me.lblEtc2.Name = "lblEtc2"
        Me.lblEtc2.Size = New System.Drawing.Size(80, 24)
        Me.lblEtc2.TabIndex = 79
        Me.lblEtc2.Text = "기타2"
        Me.lblEtc2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'dtpEndDate
        '
        Me.dtpEndDate.Enabled = False
        Me.dtpEndDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpEndDate.Location = New System.Drawing.Point(96, 392)
        Me.dtpEndDate.Name = "dtpEndDate"
        Me.dtpEndDate.Size = New System.Drawing.Size(136, 25)
        Me.dtpEndDate.TabIndex = 26
        '
        'chkEndTF
        '
        Me.chkEndTF.BackColor = System.Drawing.Color.Transparent
        Me.chkEndTF.Checked = False
        Me.chkEndTF.EventEnabled = True
        Me.chkEndTF.fnGetText = "만기"
        Me.chkEndTF.Location = New System.Drawing.Point(240, 392)
        Me.chkEndTF.Name = "chkEndTF"
        Me.chkEndTF.Size = New System.Drawing.Size(72, 24)
        Me.chkEndTF.TabIndex = 27
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label15.ForeColor = System.Drawing.Color.DimGray
        Me.Label15.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label15.Location = New System.Drawing.Point(8, 392)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(80, 24)
        Me.Label15.TabIndex = 25
        Me.Label15.Text = "만기 일자"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label29.ForeColor = System.Drawing.Color.DimGray
        Me.Label29.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label29.Location = New System.Drawing.Point(8, 360)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(80, 24)
        Me.Label29.TabIndex = 23
        Me.Label29.Text = "등록 일자"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'dtpRegDate
        '
        Me.dtpRegDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpRegDate.Location = New System.Drawing.Point(96, 360)
        Me.dtpRegDate.Name = "dtpRegDate"
        Me.dtpRegDate.Size = New System.Drawing.Size(136, 25)
        Me.dtpRegDate.TabIndex = 24
        '
        'txtMemberPoint
        '
        Me.txtMemberPoint.BackColor = System.Drawing.Color.White
        Me.txtMemberPoint.ForeColor = System.Drawing.Color.Black
        Me.txtMemberPoint.Location = New System.Drawing.Point(760, 40)
        Me.txtMemberPoint.MaxLength = 40
        Me.txtMemberPoint.Name = "txtMemberPoint"
        Me.txtMemberPoint.ReadOnly = True
        Me.txtMemberPoint.SetBackColor = System.Drawing.Color.White
        Me.txtMemberPoint.SetBackColorChange = True
        Me.txtMemberPoint.SetEnterToTabTF = False
        Me.txtMemberPoint.SetForeColor = System.Drawing.Color.Black
        Me.txtMemberPoint.SetInputAutoComma = False
        Me.txtMemberPoint.SetInputDecimalPoint = False
        Me.txtMemberPoint.SetInputMinus = False
        Me.txtMemberPoint.SetInputNumber = False
        Me.txtMemberPoint.SetInputPlus = False
        Me.txtMemberPoint.Size = New System.Drawing.Size(136, 25)
        Me.txtMemberPoint.TabIndex = 72
        Me.txtMemberPoint.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtMemberPoint.TextDefault = ""
        '
        'lblMemberPoint
        '
        Me.lblMemberPoint.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblMemberPoint.ForeColor = System.Drawing.Color.DimGray
        Me.lblMemberPoint.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMemberPoint.Location = New System.Drawing.Point(672, 40)
        Me.lblMemberPoint.Name = "lblMemberPoint"
        Me.lblMemberPoint.Size = New System.Drawing.Size(80, 24)
        Me.lblMemberPoint.TabIndex = 71
        Me.lblMemberPoint.Text = "포인트"
        Me.lblMemberPoint.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label39
        '
        Me.Label39.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label39.ForeColor = System.Drawing.Color.DimGray
        Me.Label39.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label39.Location = New System.Drawing.Point(672, 72)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(80, 24)
        Me.Label39.TabIndex = 73
        Me.Label39.Text = "출입 카드"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtCardNumber
        '
        Me.txtCardNumber.BackColor = System.Drawing.Color.White
        Me.txtCardNumber.ForeColor = System.Drawing.Color.Black
        Me.txtCardNumber.Location = New System.Drawing.Point(760, 72)
        Me.txtCardNumber.MaxLength = 10
        Me.txtCardNumber.Name = "txtCardNumber"
        Me.txtCardNumber.SetBackColor = System.Drawing.Color.White
        Me.txtCardNumber.SetBackColorChange = True
        Me.txtCardNumber.SetEnterToTabTF = False
        Me.txtCardNumber.SetForeColor = System.Drawing.Color.Black
        Me.txtCardNumber.SetInputAutoComma = False
        Me.txtCardNumber.SetInputDecimalPoint = False
        Me.txtCardNumber.SetInputMinus = False
        Me.txtCardNumber.SetInputNumber = False
        Me.txtCardNumber.SetInputPlus = False
        Me.txtCardNumber.Size = New System.Drawing.Size(136, 25)
        Me.txtCardNumber.TabIndex = 74
        Me.txtCardNumber.TextDefault = ""
        '
        'Label40
        '
        Me.Label40.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label40.ForeColor = System.Drawing.Color.DimGray
        Me.Label40.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label40.Location = New System.Drawing.Point(672, 104)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(80, 24)
        Me.Label40.TabIndex = 75
        Me.Label40.Text = "출입 비번"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtKioskPwd
        '
        Me.txtKioskPwd.BackColor = System.Drawing.Color.White
        Me.txtKioskPwd.ForeColor = System.Drawing.Color.Black
        Me.txtKioskPwd.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtKioskPwd.Location = New System.Drawing.Point(760, 104)
        Me.txtKioskPwd.MaxLength = 4
        Me.txtKioskPwd.Name = "txtKioskPwd"
        Me.txtKioskPwd.SetBackColor = System.Drawing.Color.White
        Me.txtKioskPwd.SetBackColorChange = True
        Me.txtKioskPwd.SetEnterToTabTF = False
        Me.txtKioskPwd.SetForeColor = System.Drawing.Color.Black
        Me.txtKioskPwd.SetInputAutoComma = False
        Me.txtKioskPwd.SetInputDecimalPoint = False
        Me.txtKioskPwd.SetInputMinus = False
        Me.txtKioskPwd.SetInputNumber = True
        Me.txtKioskPwd.SetInputPlus = False
        Me.txtKioskPwd.Size = New System.Drawing.Size(136, 25)
        Me.txtKioskPwd.TabIndex = 76
        Me.txtKioskPwd.TextDefault = ""
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label3.ForeColor = System.Drawing.Color.DimGray
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(344, 392)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(80, 24)
        Me.Label3.TabIndex = 67
        Me.Label3.Text = "주소"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMemberZip
        '
        Me.txtMemberZip.BackColor = System.Drawing.Color.White
        Me.txtMemberZip.ForeColor = System.Drawing.Color.Black
        Me.txtMemberZip.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtMemberZip.Location = New System.Drawing.Point(432, 392)
        Me.txtMemberZip.MaxLength = 40
        Me.txtMemberZip.Name = "txtMemberZip"
        Me.txtMemberZip.SetBackColor = System.Drawing.Color.White
        Me.txtMemberZip.SetBackColorChange = True
        Me.txtMemberZip.SetEnterToTabTF = False
        Me.txtMemberZip.SetForeColor = System.Drawing.Color.Black
        Me.txtMemberZip.SetInputAutoComma = False
        Me.txtMemberZip.SetInputDecimalPoint = False
        Me.txtMemberZip.SetInputMinus = False
        Me.txtMemberZip.SetInputNumber = True
        Me.txtMemberZip.SetInputPlus = False
        Me.txtMemberZip.Size = New System.Drawing.Size(72, 25)
        Me.txtMemberZip.TabIndex = 68
        Me.txtMemberZip.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtMemberZip.TextDefault = ""
        '
        'btnZipSearch
        '
        Me.btnZipSearch.BackColor = System.Drawing.Color.White
        Me.btnZipSearch.ForeColor = System.Drawing.Color.Black
        Me.btnZipSearch.Location = New System.Drawing.Point(512, 392)
        Me.btnZipSearch.Name = "btnZipSearch"
        Me.btnZipSearch.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.TypeA3
        Me.btnZipSearch.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnZipSearch.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnZipSearch.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnZipSearch.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnZipSearch.SetFocusMark = True
        Me.btnZipSearch.SetImageXGap = 0
        Me.btnZipSearch.SetImageYGap = 0
        Me.btnZipSearch.SetLeftRounding = True
        Me.btnZipSearch.SetOnOff = True
        Me.btnZipSearch.SetRightRounding = True
        Me.btnZipSearch.SetSubTextMode = False
        Me.btnZipSearch.SetXGap = 0
        Me.btnZipSearch.SetYGap = 0
        Me.btnZipSearch.Size = New System.Drawing.Size(56, 24)
        Me.btnZipSearch.TabIndex = 69
        Me.btnZipSearch.Text = "검색"
        Me.btnZipSearch.UseVisualStyleBackColor = False
        '
        'txtMemberAddr
        '
        Me.txtMemberAddr.BackColor = System.Drawing.Color.White
        Me.txtMemberAddr.ForeColor = System.Drawing.Color.Black
        Me.txtMemberAddr.Location = New System.Drawing.Point(576, 392)
        Me.txtMemberAddr.MaxLength = 200
        Me.txtMemberAddr.Name = "txtMemberAddr"
        Me.txtMemberAddr.SetBackColor = System.Drawing.Color.White
        Me.txtMemberAddr.SetBackColorChange = True
        Me.txtMemberAddr.SetEnterToTabTF = False
        Me.txtMemberAddr.SetForeColor = System.Drawing.Color.Black
        Me.txtMemberAddr.SetInputAutoComma = False
        Me.txtMemberAddr.SetInputDecimalPoint = False
        Me.txtMemberAddr.SetInputMinus = False
        Me.txtMemberAddr.SetInputNumber = False
        Me.txtMemberAddr.SetInputPlus = False
        Me.txtMemberAddr.Size = New System.Drawing.Size(320, 25)
        Me.txtMemberAddr.TabIndex = 70
        Me.txtMemberAddr.TextDefault = ""
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label12.ForeColor = System.Drawing.Color.DimGray
        Me.Label12.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label12.Location = New System.Drawing.Point(344, 424)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(80, 24)
        Me.Label12.TabIndex = 92
        Me.Label12.Text = "메모"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMemberMemo
        '
        Me.txtMemberMemo.AcceptsReturn = True
        Me.txtMemberMemo.BackColor = System.Drawing.Color.White
        Me.txtMemberMemo.ForeColor = System.Drawing.Color.Black
        Me.txtMemberMemo.Location = New System.Drawing.Point(432, 424)
        Me.txtMemberMemo.MaxLength = 1000
        Me.txtMemberMemo.Multiline = True
        Me.txtMemberMemo.Name = "txtMemberMemo"
        Me.txtMemberMemo.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtMemberMemo.SetBackColor = System.Drawing.Color.White
        Me.txtMemberMemo.SetBackColorChange = True
        Me.txtMemberMemo.SetEnterToTabTF = False
        Me.txtMemberMemo.SetForeColor = System.Drawing.Color.Black
        Me.txtMemberMemo.SetInputAutoComma = False
        Me.txtMemberMemo.SetInputDecimalPoint = False
        Me.txtMemberMemo.SetInputMinus = False
        Me.txtMemberMemo.SetInputNumber = False
        Me.txtMemberMemo.SetInputPlus = False
        Me.txtMemberMemo.Size = New System.Drawing.Size(464, 88)
        Me.txtMemberMemo.TabIndex = 93
        Me.txtMemberMemo.TextDefault = ""
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label32.ForeColor = System.Drawing.Color.DimGray
        Me.Label32.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label32.Location = New System.Drawing.Point(672, 232)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(80, 24)
        Me.Label32.TabIndex = 83
        Me.Label32.Text = "은행"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboBankName
        '
        Me.cboBankName.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboBankName.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboBankName.fnSetDefaultTextColor = True
        Me.cboBankName.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboBankName.ItemHeight = 19
        Me.cboBankName.Location = New System.Drawing.Point(760, 232)
        Me.cboBankName.Name = "cboBankName"
        Me.cboBankName.Size = New System.Drawing.Size(136, 25)
        Me.cboBankName.TabIndex = 84
        '
        'txtAccountNumber
        '
        Me.txtAccountNumber.BackColor = System.Drawing.Color.White
        Me.txtAccountNumber.ForeColor = System.Drawing.Color.Black
        Me.txtAccountNumber.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtAccountNumber.Location = New System.Drawing.Point(760, 296)
        Me.txtAccountNumber.MaxLength = 20
        Me.txtAccountNumber.Name = "txtAccountNumber"
        Me.txtAccountNumber.SetBackColor = System.Drawing.Color.White
        Me.txtAccountNumber.SetBackColorChange = True
        Me.txtAccountNumber.SetEnterToTabTF = False
        Me.txtAccountNumber.SetForeColor = System.Drawing.Color.Black
        Me.txtAccountNumber.SetInputAutoComma = False
        Me.txtAccountNumber.SetInputDecimalPoint = False
        Me.txtAccountNumber.SetInputMinus = True
        Me.txtAccountNumber.SetInputNumber = True
        Me.txtAccountNumber.SetInputPlus = False
        Me.txtAccountNumber.Size = New System.Drawing.Size(136, 25)
        Me.txtAccountNumber.TabIndex = 88
        Me.txtAccountNumber.TextDefault = ""
        '
        'txtBankOwner
        '
        Me.txtBankOwner.BackColor = System.Drawing.Color.White
        Me.txtBankOwner.ForeColor = System.Drawing.Color.Black
        Me.txtBankOwner.Location = New System.Drawing.Point(760, 264)
        Me.txtBankOwner.MaxLength = 20
        Me.txtBankOwner.Name = "txtBankOwner"
        Me.txtBankOwner.SetBackColor = System.Drawing.Color.White
        Me.txtBankOwner.SetBackColorChange = True
        Me.txtBankOwner.SetEnterToTabTF = False
        Me.txtBankOwner.SetForeColor = System.Drawing.Color.Black
        Me.txtBankOwner.SetInputAutoComma = False
        Me.txtBankOwner.SetInputDecimalPoint = False
        Me.txtBankOwner.SetInputMinus = False
        Me.txtBankOwner.SetInputNumber = False
        Me.txtBankOwner.SetInputPlus = False
        Me.txtBankOwner.Size = New System.Drawing.Size(136, 25)
        Me.txtBankOwner.TabIndex = 86
        Me.txtBankOwner.TextDefault = ""
        '
        'txtBankNickname
        '
        Me.txtBankNickname.BackColor = System.Drawing.Color.White
        Me.txtBankNickname.ForeColor = System.Drawing.Color.Black
        Me.txtBankNickname.Location = New System.Drawing.Point(760, 200)
        Me.txtBankNickname.MaxLength = 20
        Me.txtBankNickname.Name = "txtBankNickname"
        Me.txtBankNickname.SetBackColor = System.Drawing.Color.White
        Me.txtBankNickname.SetBackColorChange = True
        Me.txtBankNickname.SetEnterToTabTF = False
        Me.txtBankNickname.SetForeColor = System.Drawing.Color.Black
        Me.txtBankNickname.SetInputAutoComma = False
        Me.txtBankNickname.SetInputDecimalPoint = False
        Me.txtBankNickname.SetInputMinus = False
        Me.txtBankNickname.SetInputNumber = False
        Me.txtBankNickname.SetInputPlus = False
        Me.txtBankNickname.Size = New System.Drawing.Size(136, 25)
        Me.txtBankNickname.TabIndex = 82
        Me.txtBankNickname.TextDefault = ""
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label33.ForeColor = System.Drawing.Color.DimGray
        Me.Label33.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label33.Location = New System.Drawing.Point(672, 200)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(80, 24)
        Me.Label33.TabIndex = 81
        Me.Label33.Text = "계좌 별칭"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblBirth
        '
        Me.lblBirth.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblBirth.ForeColor = System.Drawing.Color.DimGray
        Me.lblBirth.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblBirth.Location = New System.Drawing.Point(344, 328)
        Me.lblBirth.Name = "lblBirth"
        Me.lblBirth.Size = New System.Drawing.Size(80, 24)
        Me.lblBirth.TabIndex = 58
        Me.lblBirth.Text = "생일"
        Me.lblBirth.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtCarName
        '
        Me.txtCarName.BackColor = System.Drawing.Color.White
        Me.txtCarName.ForeColor = System.Drawing.Color.Black
        Me.txtCarName.Location = New System.Drawing.Point(432, 264)
        Me.txtCarName.MaxLength = 40
        Me.txtCarName.Name = "txtCarName"
        Me.txtCarName.SetBackColor = System.Drawing.Color.White
        Me.txtCarName.SetBackColorChange = True
        Me.txtCarName.SetEnterToTabTF = False
        Me.txtCarName.SetForeColor = System.Drawing.Color.Black
        Me.txtCarName.SetInputAutoComma = False
        Me.txtCarName.SetInputDecimalPoint = False
        Me.txtCarName.SetInputMinus = False
        Me.txtCarName.SetInputNumber = False
        Me.txtCarName.SetInputPlus = False
        Me.txtCarName.Size = New System.Drawing.Size(136, 25)
        Me.txtCarName.TabIndex = 55
        Me.txtCarName.TextDefault = ""
        '
        'lblCarName
        '
        Me.lblCarName.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblCarName.ForeColor = System.Drawing.Color.DimGray
        Me.lblCarName.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblCarName.Location = New System.Drawing.Point(344, 264)
        Me.lblCarName.Name = "lblCarName"
        Me.lblCarName.Size = New System.Drawing.Size(80, 24)
        Me.lblCarName.TabIndex = 54
        Me.lblCarName.Text = "자동차"
        Me.lblCarName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblWedding
        '
        Me.lblWedding.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblWedding.ForeColor = System.Drawing.Color.DimGray
        Me.lblWedding.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblWedding.Location = New System.Drawing.Point(344, 360)
        Me.lblWedding.Name = "lblWedding"
        Me.lblWedding.Size = New System.Drawing.Size(80, 24)
        Me.lblWedding.TabIndex = 63
        Me.lblWedding.Text = "결혼"
        Me.lblWedding.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboBirthMonth
        '
        Me.cboBirthMonth.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboBirthMonth.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboBirthMonth.fnSetDefaultTextColor = True
        Me.cboBirthMonth.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboBirthMonth.ItemHeight = 19
        Me.cboBirthMonth.Location = New System.Drawing.Point(512, 328)
        Me.cboBirthMonth.Name = "cboBirthMonth"
        Me.cboBirthMonth.Size = New System.Drawing.Size(56, 25)
        Me.cboBirthMonth.TabIndex = 60
        '
        'cboWeddingMonth
        '
        Me.cboWeddingMonth.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboWeddingMonth.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboWeddingMonth.fnSetDefaultTextColor = True
        Me.cboWeddingMonth.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboWeddingMonth.ItemHeight = 19
        Me.cboWeddingMonth.Location = New System.Drawing.Point(512, 360)
        Me.cboWeddingMonth.Name = "cboWeddingMonth"
        Me.cboWeddingMonth.Size = New System.Drawing.Size(56, 25)
        Me.cboWeddingMonth.TabIndex = 65
        '
        'dtpCounselReserve
        '
        Me.dtpCounselReserve.Enabled = False
        Me.dtpCounselReserve.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpCounselReserve.Location = New System.Drawing.Point(96, 424)
        Me.dtpCounselReserve.Name = "dtpCounselReserve"
        Me.dtpCounselReserve.Size = New System.Drawing.Size(136, 25)
        Me.dtpCounselReserve.TabIndex = 29
        '
        'chkCounselTF
        '
        Me.chkCounselTF.BackColor = System.Drawing.Color.Transparent
        Me.chkCounselTF.Checked = False
        Me.chkCounselTF.EventEnabled = True
        Me.chkCounselTF.fnGetText = "예약"
        Me.chkCounselTF.Location = New System.Drawing.Point(240, 424)
        Me.chkCounselTF.Name = "chkCounselTF"
        Me.chkCounselTF.Size = New System.Drawing.Size(72, 24)
        Me.chkCounselTF.TabIndex = 30
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label38.ForeColor = System.Drawing.Color.DimGray
        Me.Label38.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label38.Location = New System.Drawing.Point(8, 424)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(80, 24)
        Me.Label38.TabIndex = 28
        Me.Label38.Text = "상담 예정"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkEmailTF
        '
        Me.chkEmailTF.BackColor = System.Drawing.Color.Transparent
        Me.chkEmailTF.Checked = True
        Me.chkEmailTF.EventEnabled = True
        Me.chkEmailTF.fnGetText = "이메일"
        Me.chkEmailTF.Location = New System.Drawing.Point(240, 456)
        Me.chkEmailTF.Name = "chkEmailTF"
        Me.chkEmailTF.Size = New System.Drawing.Size(72, 24)
        Me.chkEmailTF.TabIndex = 34
        '
        'chkSmsTF
        '
        Me.chkSmsTF.BackColor = System.Drawing.Color.Transparent
        Me.chkSmsTF.Checked = True
        Me.chkSmsTF.EventEnabled = True
        Me.chkSmsTF.fnGetText = "문자"
        Me.chkSmsTF.Location = New System.Drawing.Point(96, 456)
        Me.chkSmsTF.Name = "chkSmsTF"
        Me.chkSmsTF.Size = New System.Drawing.Size(64, 24)
        Me.chkSmsTF.TabIndex = 32
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label18.ForeColor = System.Drawing.Color.DimGray
        Me.Label18.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label18.Location = New System.Drawing.Point(8, 456)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(80, 24)
        Me.Label18.TabIndex = 31
        Me.Label18.Text = "수신 동의"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtCarNumber
        '
        Me.txtCarNumber.BackColor = System.Drawing.Color.White
        Me.txtCarNumber.ForeColor = System.Drawing.Color.Black
        Me.txtCarNumber.Location = New System.Drawing.Point(432, 296)
        Me.txtCarNumber.MaxLength = 40
        Me.txtCarNumber.Name = "txtCarNumber"
        Me.txtCarNumber.SetBackColor = System.Drawing.Color.White
        Me.txtCarNumber.SetBackColorChange = True
        Me.txtCarNumber.SetEnterToTabTF = False
        Me.txtCarNumber.SetForeColor = System.Drawing.Color.Black
        Me.txtCarNumber.SetInputAutoComma = False
        Me.txtCarNumber.SetInputDecimalPoint = False
        Me.txtCarNumber.SetInputMinus = False
        Me.txtCarNumber.SetInputNumber = False
        Me.txtCarNumber.SetInputPlus = False
        Me.txtCarNumber.Size = New System.Drawing.Size(136, 25)
        Me.txtCarNumber.TabIndex = 57
        Me.txtCarNumber.TextDefault = ""
        '
        'lblCarNumber
        '
        Me.lblCarNumber.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblCarNumber.ForeColor = System.Drawing.Color.DimGray
        Me.lblCarNumber.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblCarNumber.Location = New System.Drawing.Point(344, 296)
        Me.lblCarNumber.Name = "lblCarNumber"
        Me.lblCarNumber.Size = New System.Drawing.Size(80, 24)
        Me.lblCarNumber.TabIndex = 56
        Me.lblCarNumber.Text = "차량 번호"
        Me.lblCarNumber.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlCompanyInfo
        '
        Me.pnlCompanyInfo.Controls.Add(Me.txtCompanyOwner)
        Me.pnlCompanyInfo.Controls.Add(Me.Label4)
        Me.pnlCompanyInfo.Controls.Add(Me.txtCompanyNum)
        Me.pnlCompanyInfo.Controls.Add(Me.Label2)
        Me.pnlCompanyInfo.Controls.Add(Me.txtMajorTask)
        Me.pnlCompanyInfo.Controls.Add(Me.Label42)
        Me.pnlCompanyInfo.Controls.Add(Me.txtCompanyTel)
        Me.pnlCompanyInfo.Controls.Add(Me.RcDottedLine1)
        Me.pnlCompanyInfo.Controls.Add(Me.txtCompanyFax)
        Me.pnlCompanyInfo.Controls.Add(Me.txtCompanyAddr)
        Me.pnlCompanyInfo.Controls.Add(Me.txtJobPart)
        Me.pnlCompanyInfo.Controls.Add(Me.txtJobPosition)
        Me.pnlCompanyInfo.Controls.Add(Me.txtJobName)
        Me.pnlCompanyInfo.Controls.Add(Me.txtCompanyTitle)
        Me.pnlCompanyInfo.Controls.Add(Me.Label22)
        Me.pnlCompanyInfo.Controls.Add(Me.Label19)
        Me.pnlCompanyInfo.Controls.Add(Me.Label35)
        Me.pnlCompanyInfo.Controls.Add(Me.Label24)
        Me.pnlCompanyInfo.Controls.Add(Me.Label34)
        Me.pnlCompanyInfo.Controls.Add(Me.Label20)
        Me.pnlCompanyInfo.Controls.Add(Me.Label23)
        Me.pnlCompanyInfo.Location = New System.Drawing.Point(8, 512)
        Me.pnlCompanyInfo.Name = "pnlCompanyInfo"
        Me.pnlCompanyInfo.Size = New System.Drawing.Size(894, 150)
        Me.pnlCompanyInfo.TabIndex = 0
        '
        'txtCompanyOwner
        '
        Me.txtCompanyOwner.BackColor = System.Drawing.Color.White
        Me.txtCompanyOwner.ForeColor = System.Drawing.Color.Black
        Me.txtCompanyOwner.Location = New System.Drawing.Point(752, 56)
        Me.txtCompanyOwner.MaxLength = 40
        Me.txtCompanyOwner.Name = "txtCompanyOwner"
        Me.txtCompanyOwner.SetBackColor = System.Drawing.Color.White
        Me.txtCompanyOwner.SetBackColorChange = True
        Me.txtCompanyOwner.SetEnterToTabTF = False
        Me.txtCompanyOwner.SetForeColor = System.Drawing.Color.Black
        Me.txtCompanyOwner.SetInputAutoComma = False
        Me.txtCompanyOwner.SetInputDecimalPoint = False
        Me.txtCompanyOwner.SetInputMinus = False
        Me.txtCompanyOwner.SetInputNumber = False
        Me.txtCompanyOwner.SetInputPlus = False
        Me.txtCompanyOwner.Size = New System.Drawing.Size(136, 25)
        Me.txtCompanyOwner.TabIndex = 16
        Me.txtCompanyOwner.TextDefault = ""
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label4.ForeColor = System.Drawing.Color.DimGray
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.Location = New System.Drawing.Point(664, 56)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(80, 24)
        Me.Label4.TabIndex = 15
        Me.Label4.Text = "대표"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtCompanyNum
        '
        Me.txtCompanyNum.BackColor = System.Drawing.Color.White
        Me.txtCompanyNum.ForeColor = System.Drawing.Color.Black
        Me.txtCompanyNum.Location = New System.Drawing.Point(424, 56)
        Me.txtCompanyNum.MaxLength = 40
        Me.txtCompanyNum.Name = "txtCompanyNum"
        Me.txtCompanyNum.SetBackColor = System.Drawing.Color.White
        Me.txtCompanyNum.SetBackColorChange = True
        Me.txtCompanyNum.SetEnterToTabTF = False
        Me.txtCompanyNum.SetForeColor = System.Drawing.Color.Black
        Me.txtCompanyNum.SetInputAutoComma = False
        Me.txtCompanyNum.SetInputDecimalPoint = False
        Me.txtCompanyNum.SetInputMinus = False
        Me.txtCompanyNum.SetInputNumber = False
        Me.txtCompanyNum.SetInputPlus = False
        Me.txtCompanyNum.Size = New System.Drawing.Size(136, 25)
        Me.txtCompanyNum.TabIndex = 10
        Me.txtCompanyNum.TextDefault = ""
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.ForeColor = System.Drawing.Color.DimGray
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Location = New System.Drawing.Point(336, 56)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(80, 24)
        Me.Label2.TabIndex = 9
        Me.Label2.Text = "등록번호"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMajorTask
        '
        Me.txtMajorTask.BackColor = System.Drawing.Color.White
        Me.txtMajorTask.ForeColor = System.Drawing.Color.Black
        Me.txtMajorTask.Location = New System.Drawing.Point(88, 88)
        Me.txtMajorTask.MaxLength = 40
        Me.txtMajorTask.Name = "txtMajorTask"
        Me.txtMajorTask.SetBackColor = System.Drawing.Color.White
        Me.txtMajorTask.SetBackColorChange = True
        Me.txtMajorTask.SetEnterToTabTF = False
        Me.txtMajorTask.SetForeColor = System.Drawing.Color.Black
        Me.txtMajorTask.SetInputAutoComma = False
        Me.txtMajorTask.SetInputDecimalPoint = False
        Me.txtMajorTask.SetInputMinus = False
        Me.txtMajorTask.SetInputNumber = False
        Me.txtMajorTask.SetInputPlus = False
        Me.txtMajorTask.Size = New System.Drawing.Size(136, 25)
        Me.txtMajorTask.TabIndex = 6
        Me.txtMajorTask.TextDefault = ""
        '
        'Label42
        '
        Me.Label42.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label42.ForeColor = System.Drawing.Color.DimGray
        Me.Label42.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label42.Location = New System.Drawing.Point(0, 88)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(80, 24)
        Me.Label42.TabIndex = 5
        Me.Label42.Text = "주요 업무"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtCompanyTel
        '
        Me.txtCompanyTel.BackColor = System.Drawing.Color.White
        Me.txtCompanyTel.ForeColor = System.Drawing.Color.Black
        Me.txtCompanyTel.Location = New System.Drawing.Point(424, 88)
        Me.txtCompanyTel.MaxLength = 40
        Me.txtCompanyTel.Name = "txtCompanyTel"
        Me.txtCompanyTel.SetBackColor = System.Drawing.Color.White
        Me.txtCompanyTel.SetBackColorChange = True
        Me.txtCompanyTel.SetEnterToTabTF = False
        Me.txtCompanyTel.SetForeColor = System.Drawing.Color.Black
        Me.txtCompanyTel.SetInputAutoComma = False
        Me.txtCompanyTel.SetInputDecimalPoint = False
        Me.txtCompanyTel.SetInputMinus = False
        Me.txtCompanyTel.SetInputNumber = False
        Me.txtCompanyTel.SetInputPlus = False
        Me.txtCompanyTel.Size = New System.Drawing.Size(136, 25)
        Me.txtCompanyTel.TabIndex = 12
        Me.txtCompanyTel.TextDefault = ""
        '
        'RcDottedLine1
        '
        Me.RcDottedLine1.BackColor = System.Drawing.Color.Transparent
        Me.RcDottedLine1.BackgroundImage = CType(resources.GetObject("RcDottedLine1.BackgroundImage"), System.Drawing.Image)
        Me.RcDottedLine1.Location = New System.Drawing.Point(0, 8)
        Me.RcDottedLine1.Name = "RcDottedLine1"
        Me.RcDottedLine1.Size = New System.Drawing.Size(888, 9)
        Me.RcDottedLine1.TabIndex = 0
        Me.RcDottedLine1.TabStop = False
        '
        'txtCompanyFax
        '
        Me.txtCompanyFax.BackColor = System.Drawing.Color.White
        Me.txtCompanyFax.ForeColor = System.Drawing.Color.Black
        Me.txtCompanyFax.Location = New System.Drawing.Point(752, 88)
        Me.txtCompanyFax.MaxLength = 40
        Me.txtCompanyFax.Name = "txtCompanyFax"
        Me.txtCompanyFax.SetBackColor = System.Drawing.Color.White
        Me.txtCompanyFax.SetBackColorChange = True
        Me.txtCompanyFax.SetEnterToTabTF = False
        Me.txtCompanyFax.SetForeColor = System.Drawing.Color.Black
        Me.txtCompanyFax.SetInputAutoComma = False
        Me.txtCompanyFax.SetInputDecimalPoint = False
        Me.txtCompanyFax.SetInputMinus = False
        Me.txtCompanyFax.SetInputNumber = False
        Me.txtCompanyFax.SetInputPlus = False
        Me.txtCompanyFax.Size = New System.Drawing.Size(136, 25)
        Me.txtCompanyFax.TabIndex = 18
        Me.txtCompanyFax.TextDefault = ""
        '
        'txtCompanyAddr
        '
        Me.txtCompanyAddr.BackColor = System.Drawing.Color.White
        Me.txtCompanyAddr.ForeColor = System.Drawing.Color.Black
        Me.txtCompanyAddr.Location = New System.Drawing.Point(424, 120)
        Me.txtCompanyAddr.MaxLength = 40
        Me.txtCompanyAddr.Name = "txtCompanyAddr"
        Me.txtCompanyAddr.SetBackColor = System.Drawing.Color.White
        Me.txtCompanyAddr.SetBackColorChange = True
        Me.txtCompanyAddr.SetEnterToTabTF = False
        Me.txtCompanyAddr.SetForeColor = System.Drawing.Color.Black
        Me.txtCompanyAddr.SetInputAutoComma = False
        Me.txtCompanyAddr.SetInputDecimalPoint = False
        Me.txtCompanyAddr.SetInputMinus = False
        Me.txtCompanyAddr.SetInputNumber = False
        Me.txtCompanyAddr.SetInputPlus = False
        Me.txtCompanyAddr.Size = New System.Drawing.Size(464, 25)
        Me.txtCompanyAddr.TabIndex = 20
        Me.txtCompanyAddr.TextDefault = ""
        '
        'txtJobPart
        '
        Me.txtJobPart.BackColor = System.Drawing.Color.White
        Me.txtJobPart.ForeColor = System.Drawing.Color.Black
        Me.txtJobPart.Location = New System.Drawing.Point(424, 24)
        Me.txtJobPart.MaxLength = 40
        Me.txtJobPart.Name = "txtJobPart"
        Me.txtJobPart.SetBackColor = System.Drawing.Color.White
        Me.txtJobPart.SetBackColorChange = True
        Me.txtJobPart.SetEnterToTabTF = False
        Me.txtJobPart.SetForeColor = System.Drawing.Color.Black
        Me.txtJobPart.SetInputAutoComma = False
        Me.txtJobPart.SetInputDecimalPoint = False
        Me.txtJobPart.SetInputMinus = False
        Me.txtJobPart.SetInputNumber = False
        Me.txtJobPart.SetInputPlus = False
        Me.txtJobPart.Size = New System.Drawing.Size(136, 25)
        Me.txtJobPart.TabIndex = 8
        Me.txtJobPart.TextDefault = ""
        '
        'txtJobPosition
        '
        Me.txtJobPosition.BackColor = System.Drawing.Color.White
        Me.txtJobPosition.ForeColor = System.Drawing.Color.Black
        Me.txtJobPosition.Location = New System.Drawing.Point(752, 24)
        Me.txtJobPosition.MaxLength = 40
        Me.txtJobPosition.Name = "txtJobPosition"
        Me.txtJobPosition.SetBackColor = System.Drawing.Color.White
        Me.txtJobPosition.SetBackColorChange = True
        Me.txtJobPosition.SetEnterToTabTF = False
        Me.txtJobPosition.SetForeColor = System.Drawing.Color.Black
        Me.txtJobPosition.SetInputAutoComma = False
        Me.txtJobPosition.SetInputDecimalPoint = False
        Me.txtJobPosition.SetInputMinus = False
        Me.txtJobPosition.SetInputNumber = False
        Me.txtJobPosition.SetInputPlus = False
        Me.txtJobPosition.Size = New System.Drawing.Size(136, 25)
        Me.txtJobPosition.TabIndex = 14
        Me.txtJobPosition.TextDefault = ""
        '
        'txtJobName
        '
        Me.txtJobName.BackColor = System.Drawing.Color.White
        Me.txtJobName.ForeColor = System.Drawing.Color.Black
        Me.txtJobName.Location = New System.Drawing.Point(88, 24)
        Me.txtJobName.MaxLength = 40
        Me.txtJobName.Name = "txtJobName"
        Me.txtJobName.SetBackColor = System.Drawing.Color.White
        Me.txtJobName.SetBackColorChange = True
        Me.txtJobName.SetEnterToTabTF = False
        Me.txtJobName.SetForeColor = System.Drawing.Color.Black
        Me.txtJobName.SetInputAutoComma = False
        Me.txtJobName.SetInputDecimalPoint = False
        Me.txtJobName.SetInputMinus = False
        Me.txtJobName.SetInputNumber = False
        Me.txtJobName.SetInputPlus = False
        Me.txtJobName.Size = New System.Drawing.Size(136, 25)
        Me.txtJobName.TabIndex = 2
        Me.txtJobName.TextDefault = ""
        '
        'txtCompanyTitle
        '
        Me.txtCompanyTitle.BackColor = System.Drawing.Color.White
        Me.txtCompanyTitle.ForeColor = System.Drawing.Color.Black
        Me.txtCompanyTitle.Location = New System.Drawing.Point(88, 56)
        Me.txtCompanyTitle.MaxLength = 40
        Me.txtCompanyTitle.Name = "txtCompanyTitle"
        Me.txtCompanyTitle.SetBackColor = System.Drawing.Color.White
        Me.txtCompanyTitle.SetBackColorChange = True
        Me.txtCompanyTitle.SetEnterToTabTF = False
        Me.txtCompanyTitle.SetForeColor = System.Drawing.Color.Black
        Me.txtCompanyTitle.SetInputAutoComma = False
        Me.txtCompanyTitle.SetInputDecimalPoint = False
        Me.txtCompanyTitle.SetInputMinus = False
        Me.txtCompanyTitle.SetInputNumber = False
        Me.txtCompanyTitle.SetInputPlus = False
        Me.txtCompanyTitle.Size = New System.Drawing.Size(136, 25)
        Me.txtCompanyTitle.TabIndex = 4
        Me.txtCompanyTitle.TextDefault = ""
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label22.ForeColor = System.Drawing.Color.DimGray
        Me.Label22.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label22.Location = New System.Drawing.Point(0, 24)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(80, 24)
        Me.Label22.TabIndex = 1
        Me.Label22.Text = "직업"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label19.ForeColor = System.Drawing.Color.DimGray
        Me.Label19.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label19.Location = New System.Drawing.Point(0, 56)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(80, 24)
        Me.Label19.TabIndex = 3
        Me.Label19.Text = "회사명"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label35.ForeColor = System.Drawing.Color.DimGray
        Me.Label35.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label35.Location = New System.Drawing.Point(664, 24)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(80, 24)
        Me.Label35.TabIndex = 13
        Me.Label35.Text = "직급"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label24.ForeColor = System.Drawing.Color.DimGray
        Me.Label24.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label24.Location = New System.Drawing.Point(336, 24)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(80, 24)
        Me.Label24.TabIndex = 7
        Me.Label24.Text = "부서"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label34.ForeColor = System.Drawing.Color.DimGray
        Me.Label34.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label34.Location = New System.Drawing.Point(336, 88)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(80, 24)
        Me.Label34.TabIndex = 11
        Me.Label34.Text = "직장 전화"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label20.ForeColor = System.Drawing.Color.DimGray
        Me.Label20.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label20.Location = New System.Drawing.Point(664, 88)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(80, 24)
        Me.Label20.TabIndex = 17
        Me.Label20.Text = "직장 팩스"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label23.ForeColor = System.Drawing.Color.DimGray
        Me.Label23.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label23.Location = New System.Drawing.Point(336, 120)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(80, 24)
        Me.Label23.TabIndex = 19
        Me.Label23.Text = "직장 주소"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'rsInputMode
        '
        Me.rsInputMode.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.rsInputMode.BackColor = System.Drawing.Color.Transparent
        Me.rsInputMode.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.rsInputMode.Checked = True
        Me.rsInputMode.fn3rdStatus = False
        Me.rsInputMode.fnChecked = True
        Me.rsInputMode.fnSelected = RiverControl.rcSwitch.enSwitchStatus.TypeOn
        Me.rsInputMode.fnSet3rdText = "Center"
        Me.rsInputMode.fnSet3rdValue = "1"
        Me.rsInputMode.fnSetOffText = "간편모드"
        Me.rsInputMode.fnSetOffValue = "2"
        Me.rsInputMode.fnSetOnText = "상세모드"
        Me.rsInputMode.fnSetOnValue = "0"
        Me.rsInputMode.Location = New System.Drawing.Point(8, 684)
        Me.rsInputMode.Name = "rsInputMode"
        Me.rsInputMode.Selected = RiverControl.rcSwitch.enSwitchStatus.TypeOn
        Me.rsInputMode.Size = New System.Drawing.Size(160, 24)
        Me.rsInputMode.TabIndex = 1
        '
        'txtCallName
        '
        Me.txtCallName.BackColor = System.Drawing.Color.White
        Me.txtCallName.ForeColor = System.Drawing.Color.Black
        Me.txtCallName.Location = New System.Drawing.Point(96, 104)
        Me.txtCallName.MaxLength = 20
        Me.txtCallName.Name = "txtCallName"
        Me.txtCallName.SetBackColor = System.Drawing.Color.White
        Me.txtCallName.SetBackColorChange = True
        Me.txtCallName.SetEnterToTabTF = False
        Me.txtCallName.SetForeColor = System.Drawing.Color.Black
        Me.txtCallName.SetInputAutoComma = False
        Me.txtCallName.SetInputDecimalPoint = False
        Me.txtCallName.SetInputMinus = False
        Me.txtCallName.SetInputNumber = False
        Me.txtCallName.SetInputPlus = False
        Me.txtCallName.Size = New System.Drawing.Size(136, 25)
        Me.txtCallName.TabIndex = 8
        Me.txtCallName.TextDefault = "~씨, ~님 등"
        '
        'lblCallName
        '
        Me.lblCallName.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblCallName.ForeColor = System.Drawing.Color.DimGray
        Me.lblCallName.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblCallName.Location = New System.Drawing.Point(8, 104)
        Me.lblCallName.Name = "lblCallName"
        Me.lblCallName.Size = New System.Drawing.Size(80, 24)
        Me.lblCallName.TabIndex = 7
        Me.lblCallName.Text = "호칭"
        Me.lblCallName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label28.ForeColor = System.Drawing.Color.DimGray
        Me.Label28.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label28.Location = New System.Drawing.Point(8, 200)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(80, 24)
        Me.Label28.TabIndex = 13
        Me.Label28.Text = "성별"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnOkAfterMenu
        '
        Me.btnOkAfterMenu.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOkAfterMenu.BackColor = System.Drawing.Color.White
        Me.btnOkAfterMenu.ForeColor = System.Drawing.Color.White
        Me.btnOkAfterMenu.Location = New System.Drawing.Point(768, 680)
        Me.btnOkAfterMenu.Name = "btnOkAfterMenu"
        Me.btnOkAfterMenu.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.TypeA
        Me.btnOkAfterMenu.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnOkAfterMenu.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnOkAfterMenu.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnOkAfterMenu.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnOkAfterMenu.SetFocusMark = True
        Me.btnOkAfterMenu.SetImageXGap = 0
        Me.btnOkAfterMenu.SetImageYGap = 0
        Me.btnOkAfterMenu.SetLeftRounding = True
        Me.btnOkAfterMenu.SetOnOff = True
        Me.btnOkAfterMenu.SetRightRounding = True
        Me.btnOkAfterMenu.SetSubTextMode = False
        Me.btnOkAfterMenu.SetXGap = 0
        Me.btnOkAfterMenu.SetYGap = 0
        Me.btnOkAfterMenu.Size = New System.Drawing.Size(33, 32)
        Me.btnOkAfterMenu.TabIndex = 3
        Me.btnOkAfterMenu.Text = "▼"
        Me.btnOkAfterMenu.UseVisualStyleBackColor = False
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuOk, Me.ToolStripSeparator1, Me.mnuOkPayment, Me.munOkReserve, Me.mnuOkCounsel})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(231, 98)
        '
        'mnuOk
        '
        Me.mnuOk.Name = "mnuOk"
        Me.mnuOk.Size = New System.Drawing.Size(230, 22)
        Me.mnuOk.Text = "확인 (아무 작업도 하지 않음)"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(227, 6)
        '
        'mnuOkPayment
        '
        Me.mnuOkPayment.Name = "mnuOkPayment"
        Me.mnuOkPayment.Size = New System.Drawing.Size(230, 22)
        Me.mnuOkPayment.Text = "판매 등록"
        '
        'munOkReserve
        '
        Me.munOkReserve.Name = "munOkReserve"
        Me.munOkReserve.Size = New System.Drawing.Size(230, 22)
        Me.munOkReserve.Text = "예약 등록"
        '
        'mnuOkCounsel
        '
        Me.mnuOkCounsel.Name = "mnuOkCounsel"
        Me.mnuOkCounsel.Size = New System.Drawing.Size(230, 22)
        Me.mnuOkCounsel.Text = "상담 등록"
        '
        'chkLunarTF
        '
        Me.chkLunarTF.BackColor = System.Drawing.Color.Transparent
        Me.chkLunarTF.Checked = False
        Me.chkLunarTF.EventEnabled = True
        Me.chkLunarTF.fnGetText = "음력"
        Me.chkLunarTF.Location = New System.Drawing.Point(640, 328)
        Me.chkLunarTF.Name = "chkLunarTF"
        Me.chkLunarTF.Size = New System.Drawing.Size(64, 24)
        Me.chkLunarTF.TabIndex = 62
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label25.ForeColor = System.Drawing.Color.DimGray
        Me.Label25.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label25.Location = New System.Drawing.Point(672, 264)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(80, 24)
        Me.Label25.TabIndex = 85
        Me.Label25.Text = "예금주"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label41
        '
        Me.Label41.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label41.ForeColor = System.Drawing.Color.DimGray
        Me.Label41.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label41.Location = New System.Drawing.Point(672, 296)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(80, 24)
        Me.Label41.TabIndex = 87
        Me.Label41.Text = "계좌번호"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkMarketingTF
        '
        Me.chkMarketingTF.BackColor = System.Drawing.Color.Transparent
        Me.chkMarketingTF.Checked = True
        Me.chkMarketingTF.EventEnabled = True
        Me.chkMarketingTF.fnGetText = "문자"
        Me.chkMarketingTF.Location = New System.Drawing.Point(96, 488)
        Me.chkMarketingTF.Name = "chkMarketingTF"
        Me.chkMarketingTF.Size = New System.Drawing.Size(64, 24)
        Me.chkMarketingTF.TabIndex = 36
        '
        'Label43
        '
        Me.Label43.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label43.ForeColor = System.Drawing.Color.DimGray
        Me.Label43.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label43.Location = New System.Drawing.Point(672, 360)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(80, 24)
        Me.Label43.TabIndex = 90
        Me.Label43.Text = "회원 태그"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label43.Visible = False
        '
        'btnTagSet
        '
        Me.btnTagSet.BackColor = System.Drawing.Color.White
        Me.btnTagSet.ForeColor = System.Drawing.Color.Black
        Me.btnTagSet.Location = New System.Drawing.Point(760, 360)
        Me.btnTagSet.Name = "btnTagSet"
        Me.btnTagSet.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.TypeA3
        Me.btnTagSet.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnTagSet.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnTagSet.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnTagSet.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnTagSet.SetFocusMark = True
        Me.btnTagSet.SetImageXGap = 0
        Me.btnTagSet.SetImageYGap = 0
        Me.btnTagSet.SetLeftRounding = True
        Me.btnTagSet.SetOnOff = True
        Me.btnTagSet.SetRightRounding = True
        Me.btnTagSet.SetSubTextMode = False
        Me.btnTagSet.SetXGap = 0
        Me.btnTagSet.SetYGap = 0
        Me.btnTagSet.Size = New System.Drawing.Size(136, 24)
        Me.btnTagSet.TabIndex = 91
        Me.btnTagSet.Text = "태그 설정"
        Me.btnTagSet.UseVisualStyleBackColor = False
        Me.btnTagSet.Visible = False
        '
        'chkPushTF
        '
        Me.chkPushTF.BackColor = System.Drawing.Color.Transparent
        Me.chkPushTF.Checked = True
        Me.chkPushTF.EventEnabled = True
        Me.chkPushTF.fnGetText = "카톡"
        Me.chkPushTF.Location = New System.Drawing.Point(168, 456)
        Me.chkPushTF.Name = "chkPushTF"
        Me.chkPushTF.Size = New System.Drawing.Size(64, 24)
        Me.chkPushTF.TabIndex = 33
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(8, 488)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(80, 24)
        Me.Label1.TabIndex = 35
        Me.Label1.Text = "광고 동의"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkMarketingPushTF
        '
        Me.chkMarketingPushTF.BackColor = System.Drawing.Color.Transparent
        Me.chkMarketingPushTF.Checked = True
        Me.chkMarketingPushTF.EventEnabled = True
        Me.chkMarketingPushTF.fnGetText = "카톡"
        Me.chkMarketingPushTF.Location = New System.Drawing.Point(168, 488)
        Me.chkMarketingPushTF.Name = "chkMarketingPushTF"
        Me.chkMarketingPushTF.Size = New System.Drawing.Size(64, 24)
        Me.chkMarketingPushTF.TabIndex = 37
        '
        'chkMarketingEmailTF
        '
        Me.chkMarketingEmailTF.BackColor = System.Drawing.Color.Transparent
        Me.chkMarketingEmailTF.Checked = True
        Me.chkMarketingEmailTF.EventEnabled = True
        Me.chkMarketingEmailTF.fnGetText = "이메일"
        Me.chkMarketingEmailTF.Location = New System.Drawing.Point(240, 488)
        Me.chkMarketingEmailTF.Name = "chkMarketingEmailTF"
        Me.chkMarketingEmailTF.Size = New System.Drawing.Size(72, 24)
        Me.chkMarketingEmailTF.TabIndex = 38
        '
        'btnDupliCheckName
        '
        Me.btnDupliCheckName.BackColor = System.Drawing.Color.White
        Me.btnDupliCheckName.ForeColor = System.Drawing.Color.Black
        Me.btnDupliCheckName.Location = New System.Drawing.Point(240, 72)
        Me.btnDupliCheckName.Name = "btnDupliCheckName"
        Me.btnDupliCheckName.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.TypeA3
        Me.btnDupliCheckName.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnDupliCheckName.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnDupliCheckName.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnDupliCheckName.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnDupliCheckName.SetFocusMark = True
        Me.btnDupliCheckName.SetImageXGap = 0
        Me.btnDupliCheckName.SetImageYGap = 0
        Me.btnDupliCheckName.SetLeftRounding = True
        Me.btnDupliCheckName.SetOnOff = True
        Me.btnDupliCheckName.SetRightRounding = True
        Me.btnDupliCheckName.SetSubTextMode = False
        Me.btnDupliCheckName.SetXGap = 0
        Me.btnDupliCheckName.SetYGap = 0
        Me.btnDupliCheckName.Size = New System.Drawing.Size(56, 24)
        Me.btnDupliCheckName.TabIndex = 6
        Me.btnDupliCheckName.Text = "중복"
        Me.btnDupliCheckName.UseVisualStyleBackColor = False
        '
        'btnBankConfirm
        '
        Me.btnBankConfirm.BackColor = System.Drawing.Color.White
        Me.btnBankConfirm.ForeColor = System.Drawing.Color.Black
        Me.btnBankConfirm.Location = New System.Drawing.Point(760, 328)
        Me.btnBankConfirm.Name = "btnBankConfirm"
        Me.btnBankConfirm.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.TypeA3
        Me.btnBankConfirm.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnBankConfirm.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnBankConfirm.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnBankConfirm.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnBankConfirm.SetFocusMark = True
        Me.btnBankConfirm.SetImageXGap = 0
        Me.btnBankConfirm.SetImageYGap = 0
        Me.btnBankConfirm.SetLeftRounding = True
        Me.btnBankConfirm.SetOnOff = True
        Me.btnBankConfirm.SetRightRounding = True
        Me.btnBankConfirm.SetSubTextMode = False
        Me.btnBankConfirm.SetXGap = 0
        Me.btnBankConfirm.SetYGap = 0
        Me.btnBankConfirm.Size = New System.Drawing.Size(136, 24)
        Me.btnBankConfirm.TabIndex = 89
        Me.btnBankConfirm.Text = "계좌 확인"
        Me.btnBankConfirm.UseVisualStyleBackColor = False
        '
        'rsGender
        '
        Me.rsGender.BackColor = System.Drawing.Color.Transparent
        Me.rsGender.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.rsGender.Checked = True
        Me.rsGender.fn3rdStatus = True
        Me.rsGender.fnChecked = True
        Me.rsGender.fnSelected = RiverControl.rcSwitch.enSwitchStatus.TypeOn
        Me.rsGender.fnSet3rdText = "남"
        Me.rsGender.fnSet3rdValue = "1"
        Me.rsGender.fnSetOffText = "여"
        Me.rsGender.fnSetOffValue = "0"
        Me.rsGender.fnSetOnText = "모름"
        Me.rsGender.fnSetOnValue = "-1"
        Me.rsGender.Location = New System.Drawing.Point(96, 200)
        Me.rsGender.Name = "rsGender"
        Me.rsGender.Selected = RiverControl.rcSwitch.enSwitchStatus.TypeOn
        Me.rsGender.Size = New System.Drawing.Size(136, 24)
        Me.rsGender.TabIndex = 14
        '
        'BackgroundWorkerMemberInfo
        '
        Me.BackgroundWorkerMemberInfo.WorkerSupportsCancellation = True
        '
        'txtBirthYear
        '
        Me.txtBirthYear.BackColor = System.Drawing.Color.White
        Me.txtBirthYear.ForeColor = System.Drawing.Color.Black
        Me.txtBirthYear.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtBirthYear.Location = New System.Drawing.Point(432, 328)
        Me.txtBirthYear.MaxLength = 4
        Me.txtBirthYear.Name = "txtBirthYear"
        Me.txtBirthYear.SetBackColor = System.Drawing.Color.White
        Me.txtBirthYear.SetBackColorChange = True
        Me.txtBirthYear.SetEnterToTabTF = False
        Me.txtBirthYear.SetForeColor = System.Drawing.Color.Black
        Me.txtBirthYear.SetInputAutoComma = False
        Me.txtBirthYear.SetInputDecimalPoint = False
        Me.txtBirthYear.SetInputMinus = False
        Me.txtBirthYear.SetInputNumber = True
        Me.txtBirthYear.SetInputPlus = False
        Me.txtBirthYear.Size = New System.Drawing.Size(72, 25)
        Me.txtBirthYear.TabIndex = 59
        Me.txtBirthYear.TextDefault = "년"
        '
        'txtWeddingYear
        '
        Me.txtWeddingYear.BackColor = System.Drawing.Color.White
        Me.txtWeddingYear.ForeColor = System.Drawing.Color.Black
        Me.txtWeddingYear.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtWeddingYear.Location = New System.Drawing.Point(432, 360)
        Me.txtWeddingYear.MaxLength = 4
        Me.txtWeddingYear.Name = "txtWeddingYear"
        Me.txtWeddingYear.SetBackColor = System.Drawing.Color.White
        Me.txtWeddingYear.SetBackColorChange = True
        Me.txtWeddingYear.SetEnterToTabTF = False
        Me.txtWeddingYear.SetForeColor = System.Drawing.Color.Black
        Me.txtWeddingYear.SetInputAutoComma = False
        Me.txtWeddingYear.SetInputDecimalPoint = False
        Me.txtWeddingYear.SetInputMinus = False
        Me.txtWeddingYear.SetInputNumber = True
        Me.txtWeddingYear.SetInputPlus = False
        Me.txtWeddingYear.Size = New System.Drawing.Size(72, 25)
        Me.txtWeddingYear.TabIndex = 64
        Me.txtWeddingYear.TextDefault = "년"
        '
        'chkMarketingFaxTF
        '
        Me.chkMarketingFaxTF.BackColor = System.Drawing.Color.Transparent
        Me.chkMarketingFaxTF.Checked = True
        Me.chkMarketingFaxTF.EventEnabled = True
        Me.chkMarketingFaxTF.fnGetText = "팩스"
        Me.chkMarketingFaxTF.Location = New System.Drawing.Point(320, 488)
        Me.chkMarketingFaxTF.Name = "chkMarketingFaxTF"
        Me.chkMarketingFaxTF.Size = New System.Drawing.Size(72, 24)
        Me.chkMarketingFaxTF.TabIndex = 94
        '
        'txtWeddingDay
        '
        Me.txtWeddingDay.BackColor = System.Drawing.Color.White
        Me.txtWeddingDay.ForeColor = System.Drawing.Color.Black
        Me.txtWeddingDay.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtWeddingDay.Location = New System.Drawing.Point(576, 360)
        Me.txtWeddingDay.MaxLength = 2
        Me.txtWeddingDay.Name = "txtWeddingDay"
        Me.txtWeddingDay.SetBackColor = System.Drawing.Color.White
        Me.txtWeddingDay.SetBackColorChange = True
        Me.txtWeddingDay.SetEnterToTabTF = False
        Me.txtWeddingDay.SetForeColor = System.Drawing.Color.Black
        Me.txtWeddingDay.SetInputAutoComma = False
        Me.txtWeddingDay.SetInputDecimalPoint = False
        Me.txtWeddingDay.SetInputMinus = False
        Me.txtWeddingDay.SetInputNumber = True
        Me.txtWeddingDay.SetInputPlus = False
        Me.txtWeddingDay.Size = New System.Drawing.Size(56, 25)
        Me.txtWeddingDay.TabIndex = 66
        Me.txtWeddingDay.TextDefault = "일"
        '
        'txtBirthDay
        '
        Me.txtBirthDay.BackColor = System.Drawing.Color.White
        Me.txtBirthDay.ForeColor = System.Drawing.Color.Black
        Me.txtBirthDay.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtBirthDay.Location = New System.Drawing.Point(576, 328)
        Me.txtBirthDay.MaxLength = 2
        Me.txtBirthDay.Name = "txtBirthDay"
        Me.txtBirthDay.SetBackColor = System.Drawing.Color.White
        Me.txtBirthDay.SetBackColorChange = True
        Me.txtBirthDay.SetEnterToTabTF = False
        Me.txtBirthDay.SetForeColor = System.Drawing.Color.Black
        Me.txtBirthDay.SetInputAutoComma = False
        Me.txtBirthDay.SetInputDecimalPoint = False
        Me.txtBirthDay.SetInputMinus = False
        Me.txtBirthDay.SetInputNumber = True
        Me.txtBirthDay.SetInputPlus = False
        Me.txtBirthDay.Size = New System.Drawing.Size(56, 25)
        Me.txtBirthDay.TabIndex = 61
        Me.txtBirthDay.TextDefault = "일"
        '
        'frmMemberAddNew
        '
        Me.AutoTabReOrderTF = False
        Me.ClientSize = New System.Drawing.Size(920, 720)
        Me.Controls.Add(Me.btnOkAfterMenu)
        Me.Controls.Add(Me.rsInputMode)
        Me.HelpButton = True
        Me.Name = "frmMemberAddNew"
        Me.Text = "회원 등록"
        Me.Controls.SetChildIndex(Me.rsInputMode, 0)
        Me.Controls.SetChildIndex(Me.btnOkAfterMenu, 0)
        Me.Controls.SetChildIndex(Me.pnlMain, 0)
        Me.Controls.SetChildIndex(Me.btnOk, 0)
        Me.Controls.SetChildIndex(Me.btnCancel, 0)
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlCompanyInfo.ResumeLayout(False)
        Me.pnlCompanyInfo.PerformLayout()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
