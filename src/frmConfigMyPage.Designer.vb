Partial Class frmConfigMyPage
    Inherits frm00ShowDialog

    'Windows Form 디자이너를 사용하여 수정할 수 있습니다.  
    'code 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmConfigMyPage))
        Me.lvConfig = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.imgConfigType = New System.Windows.Forms.ImageList(Me.components)
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtUserName = New RiverControl.RiverTextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtUserMobile = New RiverControl.RiverTextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtRegDate = New RiverControl.RiverTextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.btnUserPasswordChange = New RiverControl.RiverButton()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.cboUserDiv = New RiverControl.RiverCombo()
        Me.btnMobileAuth = New RiverControl.RiverButton()
        Me.txtUserTel = New RiverControl.RiverTextBox()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.RiverTextBox1 = New RiverControl.RiverTextBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.txtUserEmail = New RiverControl.RiverTextBox()
        Me.lblHeadUserUseTF = New System.Windows.Forms.Label()
        Me.chkHeadUserUseTF = New RiverControl.rcCheckBox()
        Me.clHeadUserUse3 = New RiverControl.rcCommentLabel()
        Me.cboAddrIdx = New RiverControl.RiverCombo()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.txtUserEmailId = New RiverControl.RiverTextBox()
        Me.btnUserNameAuth = New RiverControl.RiverButton()
        Me.RcCommentLabel11 = New RiverControl.rcCommentLabel()
        Me.btnCertification = New RiverControl.RiverButton()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtSmsEventTF = New RiverControl.RiverTextBox()
        Me.btnSmsEventAgree = New RiverControl.RiverButton()
        Me.btnSmsEventDeny = New System.Windows.Forms.Label()
        Me.txtRealName = New RiverControl.RiverTextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.pnlUserInfo = New RiverControl.RiverPanel()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.pnlShopInfo = New RiverControl.RiverPanel()
        Me.btnShopDown = New RiverControl.RiverButton()
        Me.btnShopUp = New RiverControl.RiverButton()
        Me.btnShopRemove = New RiverControl.RiverButton()
        Me.btnShopModify = New RiverControl.RiverButton()
        Me.lvShop = New RiverControl.RiverLsitView()
        Me.ColumnHeader13 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader25 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.btnShopAdd = New RiverControl.RiverButton()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.lvPayment = New RiverControl.RiverLsitView()
        Me.ColumnHeader29 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader30 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader31 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader33 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader32 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader34 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader35 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader36 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.btnPgReceipt = New RiverControl.RiverButton()
        Me.btnReceipt = New RiverControl.RiverButton()
        Me.btnTranReceipt = New RiverControl.RiverButton()
        Me.btnPay = New RiverControl.RiverButton()
        Me.pnlUserPayment = New RiverControl.RiverPanel()
        Me.btnTranEstimate = New RiverControl.RiverButton()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.chkUnknownIpMobileTF = New RiverControl.rcCheckBox()
        Me.RcCommentLabel13 = New RiverControl.rcCommentLabel()
        Me.pnlSecurity = New RiverControl.RiverPanel()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.txtCompanyTitle = New RiverControl.RiverTextBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.txtOwnerName = New RiverControl.RiverTextBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.txtBusinessType = New RiverControl.RiverTextBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.txtBusinessItem = New RiverControl.RiverTextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.txtBusinessNum1 = New RiverControl.RiverTextBox()
        Me.txtBusinessNum2 = New RiverControl.RiverTextBox()
        Me.txtBusinessNum3 = New RiverControl.RiverTextBox()
        Me.txtCompanyAddress = New RiverControl.RiverTextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.txtDojangImage = New RiverControl.RiverTextBox()
        Me.btnDojangImage = New RiverControl.RiverButton()
        Me.RcCommentLabel12 = New RiverControl.rcCommentLabel()
        Me.RcDottedLine2 = New RiverControl.rcDottedLine()
        Me.txteSeroEmail = New RiverControl.RiverTextBox()
        Me.btnCompanyInfoModify = New RiverControl.RiverButton()
        Me.pnlCompanyInfo = New RiverControl.RiverPanel()
        Me.pnlConfigAutoPush = New RiverControl.RiverPanel()
        Me.cboEndMemberDayGap = New RiverControl.RiverCombo()
        Me.Label126 = New System.Windows.Forms.Label()
        Me.chkPremiumReportTF = New RiverControl.rcCheckBox()
        Me.Label125 = New System.Windows.Forms.Label()
        Me.chkPremiumReport3 = New RiverControl.rcCheckBox()
        Me.chkPremiumReport2 = New RiverControl.rcCheckBox()
        Me.chkPremiumReport1 = New RiverControl.rcCheckBox()
        Me.Label124 = New System.Windows.Forms.Label()
        Me.Label123 = New System.Windows.Forms.Label()
        Me.chkEndMemberAlertTF = New RiverControl.rcCheckBox()
        Me.Label121 = New System.Windows.Forms.Label()
        Me.chkBirthMemberAlertTF = New RiverControl.rcCheckBox()
        Me.Label120 = New System.Windows.Forms.Label()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.cboPushNewDelayTF = New RiverControl.RiverCombo()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.cboPushNewAttendTF = New RiverControl.RiverCombo()
        Me.Label112 = New System.Windows.Forms.Label()
        Me.cboPushNewCounselTF = New RiverControl.RiverCombo()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.cboPushNewReserveTF = New RiverControl.RiverCombo()
        Me.Label114 = New System.Windows.Forms.Label()
        Me.cboPushNewPayTF = New RiverControl.RiverCombo()
        Me.Label115 = New System.Windows.Forms.Label()
        Me.cboPushNewMemTF = New RiverControl.RiverCombo()
        Me.Label116 = New System.Windows.Forms.Label()
        Me.cboPushLoginTF = New RiverControl.RiverCombo()
        Me.Label117 = New System.Windows.Forms.Label()
        Me.Label118 = New System.Windows.Forms.Label()
        Me.Label119 = New System.Windows.Forms.Label()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.ProgressBar = New System.Windows.Forms.ProgressBar()
        Me.pnlHeadCompanyTF = New RiverControl.RiverPanel()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.RiverPanel2 = New RiverControl.RiverPanel()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.pnlAutoMessage = New RiverControl.RiverPanel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtPlan2Title = New System.Windows.Forms.Label()
        Me.txtPlan2Price = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.pnlUserPlan = New RiverControl.RiverPanel()
        Me.btnMoneyRecharge = New RiverControl.RiverButton()
        Me.btnMemberRelease = New RiverControl.RiverButton()
        Me.btnLimitDate = New RiverControl.RiverButton()
        Me.txtTalkImg = New RiverControl.RiverTextBox()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.txtSumPrice = New RiverControl.RiverTextBox()
        Me.txtHeadUserPrice = New RiverControl.RiverTextBox()
        Me.txtMonthPrice = New RiverControl.RiverTextBox()
        Me.txtCurrentDate = New RiverControl.RiverTextBox()
        Me.txtLimitPriceName = New RiverControl.RiverTextBox()
        Me.txtPriceName = New RiverControl.RiverTextBox()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.txtSmsMoneyService = New RiverControl.RiverTextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.txtTalkF = New RiverControl.RiverTextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.txtTalk = New RiverControl.RiverTextBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.txtMms = New RiverControl.RiverTextBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.txtLms = New RiverControl.RiverTextBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.txtSms = New RiverControl.RiverTextBox()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.RcDottedLine3 = New RiverControl.rcDottedLine()
        Me.RcDottedLine1 = New RiverControl.rcDottedLine()
        Me.lblSmsMoneyService = New System.Windows.Forms.Label()
        Me.txtSmsMoneyPay = New RiverControl.RiverTextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.txtSmsMoney = New RiverControl.RiverTextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.lblHeadUserPrice = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlUserInfo.SuspendLayout()
        Me.pnlShopInfo.SuspendLayout()
        Me.pnlUserPayment.SuspendLayout()
        Me.pnlSecurity.SuspendLayout()
        Me.pnlCompanyInfo.SuspendLayout()
        Me.pnlConfigAutoPush.SuspendLayout()
        Me.pnlHeadCompanyTF.SuspendLayout()
        Me.RiverPanel2.SuspendLayout()
        Me.pnlAutoMessage.SuspendLayout()
        Me.pnlUserPlan.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(800, 512)
        Me.btnCancel.TabIndex = 1
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(688, 512)
        Me.btnOk.TabIndex = 0
        '
        'pnlMain
        '
        Me.pnlMain.BackColor = System.Drawing.Color.Violet
        Me.pnlMain.Location = New System.Drawing.Point(568, 512)
        Me.pnlMain.Size = New System.Drawing.Size(112, 32)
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
        Me.lvConfig.TabIndex = 2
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
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label4.ForeColor = System.Drawing.Color.DimGray
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.Location = New System.Drawing.Point(8, 128)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(104, 24)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "아이디"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label7.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label7.Location = New System.Drawing.Point(8, 8)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(680, 23)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "내 정보"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(8, 160)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 24)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "비밀번호"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtUserName
        '
        Me.txtUserName.BackColor = System.Drawing.Color.White
        Me.txtUserName.ForeColor = System.Drawing.Color.Black
        Me.txtUserName.Location = New System.Drawing.Point(120, 64)
        Me.txtUserName.MaxLength = 40
        Me.txtUserName.Name = "txtUserName"
        Me.txtUserName.SetBackColor = System.Drawing.Color.White
        Me.txtUserName.SetBackColorChange = True
        Me.txtUserName.SetEnterToTabTF = False
        Me.txtUserName.SetForeColor = System.Drawing.Color.Black
        Me.txtUserName.SetInputAutoComma = False
        Me.txtUserName.SetInputDecimalPoint = False
        Me.txtUserName.SetInputMinus = False
        Me.txtUserName.SetInputNumber = False
        Me.txtUserName.SetInputPlus = False
        Me.txtUserName.Size = New System.Drawing.Size(152, 25)
        Me.txtUserName.TabIndex = 3
        Me.txtUserName.TextDefault = ""
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.ForeColor = System.Drawing.Color.DimGray
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Location = New System.Drawing.Point(8, 64)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(104, 24)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "이름"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtUserMobile
        '
        Me.txtUserMobile.BackColor = System.Drawing.Color.White
        Me.txtUserMobile.ForeColor = System.Drawing.Color.Black
        Me.txtUserMobile.Location = New System.Drawing.Point(120, 256)
        Me.txtUserMobile.MaxLength = 40
        Me.txtUserMobile.Name = "txtUserMobile"
        Me.txtUserMobile.ReadOnly = True
        Me.txtUserMobile.SetBackColor = System.Drawing.Color.White
        Me.txtUserMobile.SetBackColorChange = True
        Me.txtUserMobile.SetEnterToTabTF = False
        Me.txtUserMobile.SetForeColor = System.Drawing.Color.Black
        Me.txtUserMobile.SetInputAutoComma = False
        Me.txtUserMobile.SetInputDecimalPoint = False
        Me.txtUserMobile.SetInputMinus = False
        Me.txtUserMobile.SetInputNumber = False
        Me.txtUserMobile.SetInputPlus = False
        Me.txtUserMobile.Size = New System.Drawing.Size(152, 25)
        Me.txtUserMobile.TabIndex = 15
        Me.txtUserMobile.TabStop = False
        Me.txtUserMobile.TextDefault = ""
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label3.ForeColor = System.Drawing.Color.DimGray
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(8, 256)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(104, 24)
        Me.Label3.TabIndex = 14
        Me.Label3.Text = "휴대폰"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtRegDate
        '
        Me.txtRegDate.BackColor = System.Drawing.Color.White
        Me.txtRegDate.ForeColor = System.Drawing.Color.Black
        Me.txtRegDate.Location = New System.Drawing.Point(120, 352)
        Me.txtRegDate.MaxLength = 40
        Me.txtRegDate.Name = "txtRegDate"
        Me.txtRegDate.ReadOnly = True
        Me.txtRegDate.SetBackColor = System.Drawing.Color.White
        Me.txtRegDate.SetBackColorChange = True
        Me.txtRegDate.SetEnterToTabTF = False
        Me.txtRegDate.SetForeColor = System.Drawing.Color.Black
        Me.txtRegDate.SetInputAutoComma = False
        Me.txtRegDate.SetInputDecimalPoint = False
        Me.txtRegDate.SetInputMinus = False
        Me.txtRegDate.SetInputNumber = False
        Me.txtRegDate.SetInputPlus = False
        Me.txtRegDate.Size = New System.Drawing.Size(152, 25)
        Me.txtRegDate.TabIndex = 20
        Me.txtRegDate.TabStop = False
        Me.txtRegDate.TextDefault = ""
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label8.ForeColor = System.Drawing.Color.DimGray
        Me.Label8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label8.Location = New System.Drawing.Point(8, 352)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(104, 24)
        Me.Label8.TabIndex = 19
        Me.Label8.Text = "등록 일자"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnUserPasswordChange
        '
        Me.btnUserPasswordChange.ForeColor = System.Drawing.Color.Black
        Me.btnUserPasswordChange.Location = New System.Drawing.Point(280, 160)
        Me.btnUserPasswordChange.Name = "btnUserPasswordChange"
        Me.btnUserPasswordChange.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.DefaultWhite
        Me.btnUserPasswordChange.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnUserPasswordChange.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnUserPasswordChange.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnUserPasswordChange.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnUserPasswordChange.SetFocusMark = True
        Me.btnUserPasswordChange.SetImageXGap = 0
        Me.btnUserPasswordChange.SetImageYGap = 0
        Me.btnUserPasswordChange.SetLeftRounding = True
        Me.btnUserPasswordChange.SetOnOff = True
        Me.btnUserPasswordChange.SetRightRounding = True
        Me.btnUserPasswordChange.SetSubTextMode = False
        Me.btnUserPasswordChange.SetXGap = 0
        Me.btnUserPasswordChange.SetYGap = 0
        Me.btnUserPasswordChange.Size = New System.Drawing.Size(104, 24)
        Me.btnUserPasswordChange.TabIndex = 9
        Me.btnUserPasswordChange.Text = "비밀번호 변경"
        Me.btnUserPasswordChange.UseVisualStyleBackColor = True
        '
        'Label50
        '
        Me.Label50.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label50.ForeColor = System.Drawing.Color.DimGray
        Me.Label50.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label50.Location = New System.Drawing.Point(8, 288)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(104, 24)
        Me.Label50.TabIndex = 17
        Me.Label50.Text = "업종 분류"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboUserDiv
        '
        Me.cboUserDiv.BackColor = System.Drawing.SystemColors.Window
        Me.cboUserDiv.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboUserDiv.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboUserDiv.fnSetDefaultTextColor = True
        Me.cboUserDiv.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.cboUserDiv.ItemHeight = 19
        Me.cboUserDiv.Location = New System.Drawing.Point(120, 288)
        Me.cboUserDiv.Name = "cboUserDiv"
        Me.cboUserDiv.Size = New System.Drawing.Size(152, 25)
        Me.cboUserDiv.TabIndex = 18
        '
        'btnMobileAuth
        '
        Me.btnMobileAuth.ForeColor = System.Drawing.Color.Black
        Me.btnMobileAuth.Location = New System.Drawing.Point(280, 256)
        Me.btnMobileAuth.Name = "btnMobileAuth"
        Me.btnMobileAuth.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.DefaultWhite
        Me.btnMobileAuth.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMobileAuth.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMobileAuth.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMobileAuth.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMobileAuth.SetFocusMark = True
        Me.btnMobileAuth.SetImageXGap = 0
        Me.btnMobileAuth.SetImageYGap = 0
        Me.btnMobileAuth.SetLeftRounding = True
        Me.btnMobileAuth.SetOnOff = True
        Me.btnMobileAuth.SetRightRounding = True
        Me.btnMobileAuth.SetSubTextMode = False
        Me.btnMobileAuth.SetXGap = 0
        Me.btnMobileAuth.SetYGap = 0
        Me.btnMobileAuth.Size = New System.Drawing.Size(104, 24)
        Me.btnMobileAuth.TabIndex = 16
        Me.btnMobileAuth.Text = "휴대폰 변경"
        Me.btnMobileAuth.UseVisualStyleBackColor = True
        '
        'txtUserTel
        '
        Me.txtUserTel.BackColor = System.Drawing.Color.White
        Me.txtUserTel.ForeColor = System.Drawing.Color.Black
        Me.txtUserTel.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtUserTel.Location = New System.Drawing.Point(120, 191)
        Me.txtUserTel.MaxLength = 40
        Me.txtUserTel.Name = "txtUserTel"
        Me.txtUserTel.SetBackColor = System.Drawing.Color.White
        Me.txtUserTel.SetBackColorChange = True
        Me.txtUserTel.SetEnterToTabTF = False
        Me.txtUserTel.SetForeColor = System.Drawing.Color.Black
        Me.txtUserTel.SetInputAutoComma = False
        Me.txtUserTel.SetInputDecimalPoint = False
        Me.txtUserTel.SetInputMinus = False
        Me.txtUserTel.SetInputNumber = True
        Me.txtUserTel.SetInputPlus = False
        Me.txtUserTel.Size = New System.Drawing.Size(152, 25)
        Me.txtUserTel.TabIndex = 11
        Me.txtUserTel.TextDefault = ""
        '
        'Label63
        '
        Me.Label63.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label63.ForeColor = System.Drawing.Color.DimGray
        Me.Label63.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label63.Location = New System.Drawing.Point(8, 192)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(104, 24)
        Me.Label63.TabIndex = 10
        Me.Label63.Text = "연락처"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RiverTextBox1
        '
        Me.RiverTextBox1.BackColor = System.Drawing.Color.White
        Me.RiverTextBox1.Enabled = False
        Me.RiverTextBox1.ForeColor = System.Drawing.Color.Black
        Me.RiverTextBox1.Location = New System.Drawing.Point(120, 160)
        Me.RiverTextBox1.MaxLength = 40
        Me.RiverTextBox1.Name = "RiverTextBox1"
        Me.RiverTextBox1.SetBackColor = System.Drawing.Color.White
        Me.RiverTextBox1.SetBackColorChange = True
        Me.RiverTextBox1.SetEnterToTabTF = False
        Me.RiverTextBox1.SetForeColor = System.Drawing.Color.Black
        Me.RiverTextBox1.SetInputAutoComma = False
        Me.RiverTextBox1.SetInputDecimalPoint = False
        Me.RiverTextBox1.SetInputMinus = False
        Me.RiverTextBox1.SetInputNumber = False
        Me.RiverTextBox1.SetInputPlus = False
        Me.RiverTextBox1.Size = New System.Drawing.Size(152, 25)
        Me.RiverTextBox1.TabIndex = 8
        Me.RiverTextBox1.Text = "암호화됨"
        Me.RiverTextBox1.TextDefault = ""
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label37.ForeColor = System.Drawing.Color.DimGray
        Me.Label37.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label37.Location = New System.Drawing.Point(8, 224)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(104, 24)
        Me.Label37.TabIndex = 12
        Me.Label37.Text = "이메일"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label72
        '
        Me.Label72.BackColor = System.Drawing.Color.Transparent
        Me.Label72.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label72.ForeColor = System.Drawing.Color.DimGray
        Me.Label72.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label72.Location = New System.Drawing.Point(8, 32)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(680, 23)
        Me.Label72.TabIndex = 1
        Me.Label72.Text = "비타민CRM에 등록된 회원님의 정보입니다. 항상 최신 상태를 유지하여 주세요."
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtUserEmail
        '
        Me.txtUserEmail.BackColor = System.Drawing.Color.White
        Me.txtUserEmail.ForeColor = System.Drawing.Color.Black
        Me.txtUserEmail.Location = New System.Drawing.Point(120, 224)
        Me.txtUserEmail.MaxLength = 40
        Me.txtUserEmail.Name = "txtUserEmail"
        Me.txtUserEmail.SetBackColor = System.Drawing.Color.White
        Me.txtUserEmail.SetBackColorChange = True
        Me.txtUserEmail.SetEnterToTabTF = False
        Me.txtUserEmail.SetForeColor = System.Drawing.Color.Black
        Me.txtUserEmail.SetInputAutoComma = False
        Me.txtUserEmail.SetInputDecimalPoint = False
        Me.txtUserEmail.SetInputMinus = False
        Me.txtUserEmail.SetInputNumber = False
        Me.txtUserEmail.SetInputPlus = False
        Me.txtUserEmail.Size = New System.Drawing.Size(152, 25)
        Me.txtUserEmail.TabIndex = 13
        Me.txtUserEmail.TextDefault = ""
        '
        'lblHeadUserUseTF
        '
        Me.lblHeadUserUseTF.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblHeadUserUseTF.ForeColor = System.Drawing.Color.DimGray
        Me.lblHeadUserUseTF.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblHeadUserUseTF.Location = New System.Drawing.Point(8, 64)
        Me.lblHeadUserUseTF.Name = "lblHeadUserUseTF"
        Me.lblHeadUserUseTF.Size = New System.Drawing.Size(104, 24)
        Me.lblHeadUserUseTF.TabIndex = 23
        Me.lblHeadUserUseTF.Text = "멀티 스토어"
        Me.lblHeadUserUseTF.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkHeadUserUseTF
        '
        Me.chkHeadUserUseTF.BackColor = System.Drawing.Color.Transparent
        Me.chkHeadUserUseTF.Checked = False
        Me.chkHeadUserUseTF.EventEnabled = True
        Me.chkHeadUserUseTF.fnGetText = "사용"
        Me.chkHeadUserUseTF.Location = New System.Drawing.Point(120, 64)
        Me.chkHeadUserUseTF.Name = "chkHeadUserUseTF"
        Me.chkHeadUserUseTF.Size = New System.Drawing.Size(152, 24)
        Me.chkHeadUserUseTF.TabIndex = 24
        '
        'clHeadUserUse3
        '
        Me.clHeadUserUse3.BackColor = System.Drawing.Color.Transparent
        Me.clHeadUserUse3.fnSetText = "사용시 프로그램 메인 상단 매장 관리 아이콘이 활성화 됩니다."
        Me.clHeadUserUse3.Location = New System.Drawing.Point(120, 96)
        Me.clHeadUserUse3.Name = "clHeadUserUse3"
        Me.clHeadUserUse3.Size = New System.Drawing.Size(568, 24)
        Me.clHeadUserUse3.TabIndex = 35
        '
        'cboAddrIdx
        '
        Me.cboAddrIdx.BackColor = System.Drawing.SystemColors.Window
        Me.cboAddrIdx.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboAddrIdx.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboAddrIdx.fnSetDefaultTextColor = True
        Me.cboAddrIdx.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.cboAddrIdx.ItemHeight = 19
        Me.cboAddrIdx.Location = New System.Drawing.Point(120, 320)
        Me.cboAddrIdx.Name = "cboAddrIdx"
        Me.cboAddrIdx.Size = New System.Drawing.Size(152, 25)
        Me.cboAddrIdx.TabIndex = 36
        '
        'Label40
        '
        Me.Label40.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label40.ForeColor = System.Drawing.Color.DimGray
        Me.Label40.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label40.Location = New System.Drawing.Point(8, 320)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(104, 24)
        Me.Label40.TabIndex = 37
        Me.Label40.Text = "지역"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtUserEmailId
        '
        Me.txtUserEmailId.BackColor = System.Drawing.Color.White
        Me.txtUserEmailId.Enabled = False
        Me.txtUserEmailId.ForeColor = System.Drawing.Color.Black
        Me.txtUserEmailId.Location = New System.Drawing.Point(120, 128)
        Me.txtUserEmailId.MaxLength = 40
        Me.txtUserEmailId.Name = "txtUserEmailId"
        Me.txtUserEmailId.SetBackColor = System.Drawing.Color.White
        Me.txtUserEmailId.SetBackColorChange = True
        Me.txtUserEmailId.SetEnterToTabTF = False
        Me.txtUserEmailId.SetForeColor = System.Drawing.Color.Black
        Me.txtUserEmailId.SetInputAutoComma = False
        Me.txtUserEmailId.SetInputDecimalPoint = False
        Me.txtUserEmailId.SetInputMinus = False
        Me.txtUserEmailId.SetInputNumber = False
        Me.txtUserEmailId.SetInputPlus = False
        Me.txtUserEmailId.Size = New System.Drawing.Size(152, 25)
        Me.txtUserEmailId.TabIndex = 38
        Me.txtUserEmailId.TextDefault = ""
        '
        'btnUserNameAuth
        '
        Me.btnUserNameAuth.ForeColor = System.Drawing.Color.Black
        Me.btnUserNameAuth.Location = New System.Drawing.Point(280, 96)
        Me.btnUserNameAuth.Name = "btnUserNameAuth"
        Me.btnUserNameAuth.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.DefaultWhite
        Me.btnUserNameAuth.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnUserNameAuth.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnUserNameAuth.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnUserNameAuth.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnUserNameAuth.SetFocusMark = True
        Me.btnUserNameAuth.SetImageXGap = 0
        Me.btnUserNameAuth.SetImageYGap = 0
        Me.btnUserNameAuth.SetLeftRounding = True
        Me.btnUserNameAuth.SetOnOff = True
        Me.btnUserNameAuth.SetRightRounding = True
        Me.btnUserNameAuth.SetSubTextMode = False
        Me.btnUserNameAuth.SetXGap = 0
        Me.btnUserNameAuth.SetYGap = 0
        Me.btnUserNameAuth.Size = New System.Drawing.Size(104, 24)
        Me.btnUserNameAuth.TabIndex = 4
        Me.btnUserNameAuth.Text = "본인 확인"
        Me.btnUserNameAuth.UseVisualStyleBackColor = True
        '
        'RcCommentLabel11
        '
        Me.RcCommentLabel11.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel11.fnSetText = "아이디는 변경할 수 없습니다."
        Me.RcCommentLabel11.Location = New System.Drawing.Point(280, 128)
        Me.RcCommentLabel11.Name = "RcCommentLabel11"
        Me.RcCommentLabel11.Size = New System.Drawing.Size(408, 24)
        Me.RcCommentLabel11.TabIndex = 42
        '
        'btnCertification
        '
        Me.btnCertification.ForeColor = System.Drawing.Color.Black
        Me.btnCertification.Location = New System.Drawing.Point(392, 96)
        Me.btnCertification.Name = "btnCertification"
        Me.btnCertification.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.DefaultWhite
        Me.btnCertification.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnCertification.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnCertification.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnCertification.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnCertification.SetFocusMark = True
        Me.btnCertification.SetImageXGap = 0
        Me.btnCertification.SetImageYGap = 0
        Me.btnCertification.SetLeftRounding = True
        Me.btnCertification.SetOnOff = True
        Me.btnCertification.SetRightRounding = True
        Me.btnCertification.SetSubTextMode = False
        Me.btnCertification.SetXGap = 0
        Me.btnCertification.SetYGap = 0
        Me.btnCertification.Size = New System.Drawing.Size(104, 24)
        Me.btnCertification.TabIndex = 45
        Me.btnCertification.Text = "가입증명서"
        Me.btnCertification.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label10.ForeColor = System.Drawing.Color.DimGray
        Me.Label10.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label10.Location = New System.Drawing.Point(8, 384)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(104, 24)
        Me.Label10.TabIndex = 46
        Me.Label10.Text = "마케팅 알림"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtSmsEventTF
        '
        Me.txtSmsEventTF.BackColor = System.Drawing.Color.White
        Me.txtSmsEventTF.ForeColor = System.Drawing.Color.Black
        Me.txtSmsEventTF.Location = New System.Drawing.Point(120, 384)
        Me.txtSmsEventTF.MaxLength = 40
        Me.txtSmsEventTF.Name = "txtSmsEventTF"
        Me.txtSmsEventTF.ReadOnly = True
        Me.txtSmsEventTF.SetBackColor = System.Drawing.Color.White
        Me.txtSmsEventTF.SetBackColorChange = False
        Me.txtSmsEventTF.SetEnterToTabTF = False
        Me.txtSmsEventTF.SetForeColor = System.Drawing.Color.Black
        Me.txtSmsEventTF.SetInputAutoComma = False
        Me.txtSmsEventTF.SetInputDecimalPoint = False
        Me.txtSmsEventTF.SetInputMinus = False
        Me.txtSmsEventTF.SetInputNumber = False
        Me.txtSmsEventTF.SetInputPlus = False
        Me.txtSmsEventTF.Size = New System.Drawing.Size(152, 25)
        Me.txtSmsEventTF.TabIndex = 47
        Me.txtSmsEventTF.TabStop = False
        Me.txtSmsEventTF.TextDefault = ""
        '
        'btnSmsEventAgree
        '
        Me.btnSmsEventAgree.ForeColor = System.Drawing.Color.Black
        Me.btnSmsEventAgree.Location = New System.Drawing.Point(280, 384)
        Me.btnSmsEventAgree.Name = "btnSmsEventAgree"
        Me.btnSmsEventAgree.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.DefaultWhite
        Me.btnSmsEventAgree.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnSmsEventAgree.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnSmsEventAgree.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnSmsEventAgree.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnSmsEventAgree.SetFocusMark = True
        Me.btnSmsEventAgree.SetImageXGap = 0
        Me.btnSmsEventAgree.SetImageYGap = 0
        Me.btnSmsEventAgree.SetLeftRounding = True
        Me.btnSmsEventAgree.SetOnOff = True
        Me.btnSmsEventAgree.SetRightRounding = True
        Me.btnSmsEventAgree.SetSubTextMode = False
        Me.btnSmsEventAgree.SetXGap = 0
        Me.btnSmsEventAgree.SetYGap = 0
        Me.btnSmsEventAgree.Size = New System.Drawing.Size(104, 24)
        Me.btnSmsEventAgree.TabIndex = 48
        Me.btnSmsEventAgree.Text = "수신 동의"
        Me.btnSmsEventAgree.UseVisualStyleBackColor = True
        Me.btnSmsEventAgree.Visible = False
        '
        'btnSmsEventDeny
        '
        Me.btnSmsEventDeny.BackColor = System.Drawing.Color.Transparent
        Me.btnSmsEventDeny.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnSmsEventDeny.ForeColor = System.Drawing.Color.DimGray
        Me.btnSmsEventDeny.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSmsEventDeny.Location = New System.Drawing.Point(280, 384)
        Me.btnSmsEventDeny.Name = "btnSmsEventDeny"
        Me.btnSmsEventDeny.Size = New System.Drawing.Size(64, 24)
        Me.btnSmsEventDeny.TabIndex = 49
        Me.btnSmsEventDeny.Text = "수신 거부"
        Me.btnSmsEventDeny.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSmsEventDeny.Visible = False
        '
        'txtRealName
        '
        Me.txtRealName.BackColor = System.Drawing.Color.White
        Me.txtRealName.ForeColor = System.Drawing.Color.Black
        Me.txtRealName.Location = New System.Drawing.Point(120, 96)
        Me.txtRealName.MaxLength = 40
        Me.txtRealName.Name = "txtRealName"
        Me.txtRealName.ReadOnly = True
        Me.txtRealName.SetBackColor = System.Drawing.Color.White
        Me.txtRealName.SetBackColorChange = True
        Me.txtRealName.SetEnterToTabTF = False
        Me.txtRealName.SetForeColor = System.Drawing.Color.Black
        Me.txtRealName.SetInputAutoComma = False
        Me.txtRealName.SetInputDecimalPoint = False
        Me.txtRealName.SetInputMinus = False
        Me.txtRealName.SetInputNumber = False
        Me.txtRealName.SetInputPlus = False
        Me.txtRealName.Size = New System.Drawing.Size(152, 25)
        Me.txtRealName.TabIndex = 51
        Me.txtRealName.TabStop = False
        Me.txtRealName.TextDefault = ""
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label14.ForeColor = System.Drawing.Color.DimGray
        Me.Label14.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label14.Location = New System.Drawing.Point(8, 96)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(104, 24)
        Me.Label14.TabIndex = 50
        Me.Label14.Text = "실명"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlUserInfo
        '
        Me.pnlUserInfo.Controls.Add(Me.Label14)
        Me.pnlUserInfo.Controls.Add(Me.txtRealName)
        Me.pnlUserInfo.Controls.Add(Me.btnSmsEventDeny)
        Me.pnlUserInfo.Controls.Add(Me.btnSmsEventAgree)
        Me.pnlUserInfo.Controls.Add(Me.txtSmsEventTF)
        Me.pnlUserInfo.Controls.Add(Me.Label10)
        Me.pnlUserInfo.Controls.Add(Me.btnCertification)
        Me.pnlUserInfo.Controls.Add(Me.RcCommentLabel11)
        Me.pnlUserInfo.Controls.Add(Me.btnUserNameAuth)
        Me.pnlUserInfo.Controls.Add(Me.txtUserEmailId)
        Me.pnlUserInfo.Controls.Add(Me.Label40)
        Me.pnlUserInfo.Controls.Add(Me.cboAddrIdx)
        Me.pnlUserInfo.Controls.Add(Me.txtUserEmail)
        Me.pnlUserInfo.Controls.Add(Me.Label72)
        Me.pnlUserInfo.Controls.Add(Me.Label37)
        Me.pnlUserInfo.Controls.Add(Me.RiverTextBox1)
        Me.pnlUserInfo.Controls.Add(Me.Label63)
        Me.pnlUserInfo.Controls.Add(Me.txtUserTel)
        Me.pnlUserInfo.Controls.Add(Me.btnMobileAuth)
        Me.pnlUserInfo.Controls.Add(Me.cboUserDiv)
        Me.pnlUserInfo.Controls.Add(Me.Label50)
        Me.pnlUserInfo.Controls.Add(Me.btnUserPasswordChange)
        Me.pnlUserInfo.Controls.Add(Me.Label8)
        Me.pnlUserInfo.Controls.Add(Me.txtRegDate)
        Me.pnlUserInfo.Controls.Add(Me.Label3)
        Me.pnlUserInfo.Controls.Add(Me.txtUserMobile)
        Me.pnlUserInfo.Controls.Add(Me.Label2)
        Me.pnlUserInfo.Controls.Add(Me.txtUserName)
        Me.pnlUserInfo.Controls.Add(Me.Label1)
        Me.pnlUserInfo.Controls.Add(Me.Label7)
        Me.pnlUserInfo.Controls.Add(Me.Label4)
        Me.pnlUserInfo.fnSetDiameter = 0
        Me.pnlUserInfo.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.pnlUserInfo.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.pnlUserInfo.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.pnlUserInfo.Location = New System.Drawing.Point(208, 8)
        Me.pnlUserInfo.Name = "pnlUserInfo"
        Me.pnlUserInfo.Size = New System.Drawing.Size(696, 496)
        Me.pnlUserInfo.TabIndex = 3
        Me.pnlUserInfo.Visible = False
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label31.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label31.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label31.Location = New System.Drawing.Point(8, 8)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(680, 23)
        Me.Label31.TabIndex = 0
        Me.Label31.Text = "매장 정보"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.Label27.ForeColor = System.Drawing.Color.DimGray
        Me.Label27.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label27.Location = New System.Drawing.Point(8, 32)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(680, 23)
        Me.Label27.TabIndex = 1
        Me.Label27.Text = "우리 매장의 이용 정보를 입력하여 주세요."
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlShopInfo
        '
        Me.pnlShopInfo.Controls.Add(Me.btnShopDown)
        Me.pnlShopInfo.Controls.Add(Me.btnShopUp)
        Me.pnlShopInfo.Controls.Add(Me.btnShopRemove)
        Me.pnlShopInfo.Controls.Add(Me.btnShopModify)
        Me.pnlShopInfo.Controls.Add(Me.lvShop)
        Me.pnlShopInfo.Controls.Add(Me.btnShopAdd)
        Me.pnlShopInfo.Controls.Add(Me.Label27)
        Me.pnlShopInfo.Controls.Add(Me.Label31)
        Me.pnlShopInfo.fnSetDiameter = 0
        Me.pnlShopInfo.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.pnlShopInfo.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.pnlShopInfo.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.pnlShopInfo.Location = New System.Drawing.Point(208, 8)
        Me.pnlShopInfo.Name = "pnlShopInfo"
        Me.pnlShopInfo.Size = New System.Drawing.Size(696, 496)
        Me.pnlShopInfo.TabIndex = 3
        Me.pnlShopInfo.Visible = False
        '
        'btnShopDown
        '
        Me.btnShopDown.ForeColor = System.Drawing.Color.Black
        Me.btnShopDown.Image = My.Resources.Resources.arrow_down
        Me.btnShopDown.Location = New System.Drawing.Point(656, 464)
        Me.btnShopDown.Name = "btnShopDown"
        Me.btnShopDown.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.DefaultWhite
        Me.btnShopDown.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnShopDown.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnShopDown.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnShopDown.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnShopDown.SetFocusMark = True
        Me.btnShopDown.SetImageXGap = 0
        Me.btnShopDown.SetImageYGap = 0
        Me.btnShopDown.SetLeftRounding = True
        Me.btnShopDown.SetOnOff = True
        Me.btnShopDown.SetRightRounding = True
        Me.btnShopDown.SetSubTextMode = False
        Me.btnShopDown.SetXGap = 0
        Me.btnShopDown.SetYGap = 0
        Me.btnShopDown.Size = New System.Drawing.Size(32, 24)
        Me.btnShopDown.TabIndex = 43
        Me.btnShopDown.Text = " "
        Me.btnShopDown.UseVisualStyleBackColor = True
        '
        'btnShopUp
        '
        Me.btnShopUp.ForeColor = System.Drawing.Color.Black
        Me.btnShopUp.Image = My.Resources.Resources.arrow_up
        Me.btnShopUp.Location = New System.Drawing.Point(616, 464)
        Me.btnShopUp.Name = "btnShopUp"
        Me.btnShopUp.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.DefaultWhite
        Me.btnShopUp.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnShopUp.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnShopUp.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnShopUp.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnShopUp.SetFocusMark = True
        Me.btnShopUp.SetImageXGap = 0
        Me.btnShopUp.SetImageYGap = 0
        Me.btnShopUp.SetLeftRounding = True
        Me.btnShopUp.SetOnOff = True
        Me.btnShopUp.SetRightRounding = True
        Me.btnShopUp.SetSubTextMode = False
        Me.btnShopUp.SetXGap = 0
        Me.btnShopUp.SetYGap = 0
        Me.btnShopUp.Size = New System.Drawing.Size(32, 24)
        Me.btnShopUp.TabIndex = 42
        Me.btnShopUp.Text = " "
        Me.btnShopUp.UseVisualStyleBackColor = True
        '
        'btnShopRemove
        '
        Me.btnShopRemove.ForeColor = System.Drawing.Color.Black
        Me.btnShopRemove.Location = New System.Drawing.Point(200, 464)
        Me.btnShopRemove.Name = "btnShopRemove"
        Me.btnShopRemove.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.DefaultWhite
        Me.btnShopRemove.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnShopRemove.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnShopRemove.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnShopRemove.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnShopRemove.SetFocusMark = True
        Me.btnShopRemove.SetImageXGap = 0
        Me.btnShopRemove.SetImageYGap = 0
        Me.btnShopRemove.SetLeftRounding = True
        Me.btnShopRemove.SetOnOff = True
        Me.btnShopRemove.SetRightRounding = True
        Me.btnShopRemove.SetSubTextMode = False
        Me.btnShopRemove.SetXGap = 0
        Me.btnShopRemove.SetYGap = 0
        Me.btnShopRemove.Size = New System.Drawing.Size(88, 24)
        Me.btnShopRemove.TabIndex = 41
        Me.btnShopRemove.Text = "삭제"
        Me.btnShopRemove.UseVisualStyleBackColor = True
        '
        'btnShopModify
        '
        Me.btnShopModify.ForeColor = System.Drawing.Color.Black
        Me.btnShopModify.Location = New System.Drawing.Point(104, 464)
        Me.btnShopModify.Name = "btnShopModify"
        Me.btnShopModify.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.DefaultWhite
        Me.btnShopModify.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnShopModify.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnShopModify.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnShopModify.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnShopModify.SetFocusMark = True
        Me.btnShopModify.SetImageXGap = 0
        Me.btnShopModify.SetImageYGap = 0
        Me.btnShopModify.SetLeftRounding = True
        Me.btnShopModify.SetOnOff = True
        Me.btnShopModify.SetRightRounding = True
        Me.btnShopModify.SetSubTextMode = False
        Me.btnShopModify.SetXGap = 0
        Me.btnShopModify.SetYGap = 0
        Me.btnShopModify.Size = New System.Drawing.Size(88, 24)
        Me.btnShopModify.TabIndex = 40
        Me.btnShopModify.Text = "수정"
        Me.btnShopModify.UseVisualStyleBackColor = True
        '
        'lvShop
        '
        Me.lvShop.AllowColumnReorder = True
        Me.lvShop.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvShop.AutoNoResult = False
        Me.lvShop.AutoSort = True
        Me.lvShop.AutoSortEndUpdate = True
        Me.lvShop.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader13, Me.ColumnHeader25, Me.ColumnHeader3, Me.ColumnHeader4})
        Me.lvShop.fnSetColumnSizeSaveTF = True
        Me.lvShop.fnSetCopyTF = True
        Me.lvShop.fnSetDelTF = True
        Me.lvShop.fnUseFilterTF = False
        Me.lvShop.FullRowSelect = True
        Me.lvShop.GridLines = True
        Me.lvShop.HideSelection = False
        Me.lvShop.Location = New System.Drawing.Point(8, 64)
        Me.lvShop.MultiSelect = False
        Me.lvShop.Name = "lvShop"
        Me.lvShop.Size = New System.Drawing.Size(680, 392)
        Me.lvShop.TabIndex = 39
        Me.lvShop.UseCompatibleStateImageBehavior = False
        Me.lvShop.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader13
        '
        Me.ColumnHeader13.Text = "매장명"
        Me.ColumnHeader13.Width = 150
        '
        'ColumnHeader25
        '
        Me.ColumnHeader25.Text = "전화"
        Me.ColumnHeader25.Width = 100
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "매장 주소"
        Me.ColumnHeader3.Width = 300
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "등록일자"
        Me.ColumnHeader4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader4.Width = 100
        '
        'btnShopAdd
        '
        Me.btnShopAdd.ForeColor = System.Drawing.Color.Black
        Me.btnShopAdd.Location = New System.Drawing.Point(8, 464)
        Me.btnShopAdd.Name = "btnShopAdd"
        Me.btnShopAdd.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.DefaultWhite
        Me.btnShopAdd.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnShopAdd.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnShopAdd.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnShopAdd.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnShopAdd.SetFocusMark = True
        Me.btnShopAdd.SetImageXGap = 0
        Me.btnShopAdd.SetImageYGap = 0
        Me.btnShopAdd.SetLeftRounding = True
        Me.btnShopAdd.SetOnOff = True
        Me.btnShopAdd.SetRightRounding = True
        Me.btnShopAdd.SetSubTextMode = False
        Me.btnShopAdd.SetXGap = 0
        Me.btnShopAdd.SetYGap = 0
        Me.btnShopAdd.Size = New System.Drawing.Size(88, 24)
        Me.btnShopAdd.TabIndex = 38
        Me.btnShopAdd.Text = "등록"
        Me.btnShopAdd.UseVisualStyleBackColor = True
        '
        'Label58
        '
        Me.Label58.BackColor = System.Drawing.Color.Transparent
        Me.Label58.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label58.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label58.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label58.Location = New System.Drawing.Point(8, 8)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(680, 23)
        Me.Label58.TabIndex = 0
        Me.Label58.Text = "결제 내역"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label41
        '
        Me.Label41.BackColor = System.Drawing.Color.Transparent
        Me.Label41.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.Label41.ForeColor = System.Drawing.Color.DimGray
        Me.Label41.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label41.Location = New System.Drawing.Point(8, 32)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(680, 23)
        Me.Label41.TabIndex = 2
        Me.Label41.Text = "문자 충전 등으로 결제한 내역을 확인할 수 있습니다."
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lvPayment
        '
        Me.lvPayment.AllowColumnReorder = True
        Me.lvPayment.AutoNoResult = False
        Me.lvPayment.AutoSort = True
        Me.lvPayment.AutoSortEndUpdate = True
        Me.lvPayment.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader29, Me.ColumnHeader30, Me.ColumnHeader31, Me.ColumnHeader33, Me.ColumnHeader32, Me.ColumnHeader34, Me.ColumnHeader35, Me.ColumnHeader36})
        Me.lvPayment.fnSetColumnSizeSaveTF = True
        Me.lvPayment.fnSetCopyTF = True
        Me.lvPayment.fnSetDelTF = True
        Me.lvPayment.fnUseFilterTF = False
        Me.lvPayment.FullRowSelect = True
        Me.lvPayment.GridLines = True
        Me.lvPayment.HideSelection = False
        Me.lvPayment.Location = New System.Drawing.Point(8, 64)
        Me.lvPayment.MultiSelect = False
        Me.lvPayment.Name = "lvPayment"
        Me.lvPayment.Size = New System.Drawing.Size(680, 392)
        Me.lvPayment.TabIndex = 7
        Me.lvPayment.UseCompatibleStateImageBehavior = False
        Me.lvPayment.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader29
        '
        Me.ColumnHeader29.Text = "신청일자"
        Me.ColumnHeader29.Width = 100
        '
        'ColumnHeader30
        '
        Me.ColumnHeader30.Text = "구분"
        '
        'ColumnHeader31
        '
        Me.ColumnHeader31.Text = "신청금액"
        Me.ColumnHeader31.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader31.Width = 80
        '
        'ColumnHeader33
        '
        Me.ColumnHeader33.Text = "입금자"
        Me.ColumnHeader33.Width = 80
        '
        'ColumnHeader32
        '
        Me.ColumnHeader32.Text = "결제상태"
        Me.ColumnHeader32.Width = 80
        '
        'ColumnHeader34
        '
        Me.ColumnHeader34.Text = "처리일자"
        Me.ColumnHeader34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader34.Width = 80
        '
        'ColumnHeader35
        '
        Me.ColumnHeader35.Text = "결제방법"
        Me.ColumnHeader35.Width = 80
        '
        'ColumnHeader36
        '
        Me.ColumnHeader36.Text = "영수증"
        Me.ColumnHeader36.Width = 100
        '
        'btnPgReceipt
        '
        Me.btnPgReceipt.ForeColor = System.Drawing.Color.Black
        Me.btnPgReceipt.Location = New System.Drawing.Point(120, 464)
        Me.btnPgReceipt.Name = "btnPgReceipt"
        Me.btnPgReceipt.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.DefaultWhite
        Me.btnPgReceipt.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnPgReceipt.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnPgReceipt.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnPgReceipt.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnPgReceipt.SetFocusMark = True
        Me.btnPgReceipt.SetImageXGap = 0
        Me.btnPgReceipt.SetImageYGap = 0
        Me.btnPgReceipt.SetLeftRounding = True
        Me.btnPgReceipt.SetOnOff = True
        Me.btnPgReceipt.SetRightRounding = True
        Me.btnPgReceipt.SetSubTextMode = False
        Me.btnPgReceipt.SetXGap = 0
        Me.btnPgReceipt.SetYGap = 0
        Me.btnPgReceipt.Size = New System.Drawing.Size(88, 24)
        Me.btnPgReceipt.TabIndex = 12
        Me.btnPgReceipt.Text = "영수증"
        Me.btnPgReceipt.UseVisualStyleBackColor = True
        '
        'btnReceipt
        '
        Me.btnReceipt.ForeColor = System.Drawing.Color.Black
        Me.btnReceipt.Location = New System.Drawing.Point(216, 464)
        Me.btnReceipt.Name = "btnReceipt"
        Me.btnReceipt.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.DefaultWhite
        Me.btnReceipt.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnReceipt.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnReceipt.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnReceipt.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnReceipt.SetFocusMark = True
        Me.btnReceipt.SetImageXGap = 0
        Me.btnReceipt.SetImageYGap = 0
        Me.btnReceipt.SetLeftRounding = True
        Me.btnReceipt.SetOnOff = True
        Me.btnReceipt.SetRightRounding = True
        Me.btnReceipt.SetSubTextMode = False
        Me.btnReceipt.SetXGap = 0
        Me.btnReceipt.SetYGap = 0
        Me.btnReceipt.Size = New System.Drawing.Size(88, 24)
        Me.btnReceipt.TabIndex = 13
        Me.btnReceipt.Text = "구매영수증"
        Me.btnReceipt.UseVisualStyleBackColor = True
        '
        'btnTranReceipt
        '
        Me.btnTranReceipt.ForeColor = System.Drawing.Color.Black
        Me.btnTranReceipt.Location = New System.Drawing.Point(312, 464)
        Me.btnTranReceipt.Name = "btnTranReceipt"
        Me.btnTranReceipt.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.DefaultWhite
        Me.btnTranReceipt.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnTranReceipt.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnTranReceipt.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnTranReceipt.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnTranReceipt.SetFocusMark = True
        Me.btnTranReceipt.SetImageXGap = 0
        Me.btnTranReceipt.SetImageYGap = 0
        Me.btnTranReceipt.SetLeftRounding = True
        Me.btnTranReceipt.SetOnOff = True
        Me.btnTranReceipt.SetRightRounding = True
        Me.btnTranReceipt.SetSubTextMode = False
        Me.btnTranReceipt.SetXGap = 0
        Me.btnTranReceipt.SetYGap = 0
        Me.btnTranReceipt.Size = New System.Drawing.Size(104, 24)
        Me.btnTranReceipt.TabIndex = 16
        Me.btnTranReceipt.Text = "거래명세표"
        Me.btnTranReceipt.UseVisualStyleBackColor = True
        '
        'btnPay
        '
        Me.btnPay.ForeColor = System.Drawing.Color.Black
        Me.btnPay.Location = New System.Drawing.Point(8, 464)
        Me.btnPay.Name = "btnPay"
        Me.btnPay.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.DefaultWhite
        Me.btnPay.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnPay.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnPay.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnPay.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnPay.SetFocusMark = True
        Me.btnPay.SetImageXGap = 0
        Me.btnPay.SetImageYGap = 0
        Me.btnPay.SetLeftRounding = True
        Me.btnPay.SetOnOff = True
        Me.btnPay.SetRightRounding = True
        Me.btnPay.SetSubTextMode = False
        Me.btnPay.SetXGap = 0
        Me.btnPay.SetYGap = 0
        Me.btnPay.Size = New System.Drawing.Size(104, 24)
        Me.btnPay.TabIndex = 17
        Me.btnPay.Text = "결제하기"
        Me.btnPay.UseVisualStyleBackColor = True
        '
        'pnlUserPayment
        '
        Me.pnlUserPayment.Controls.Add(Me.btnTranEstimate)
        Me.pnlUserPayment.Controls.Add(Me.btnPay)
        Me.pnlUserPayment.Controls.Add(Me.btnTranReceipt)
        Me.pnlUserPayment.Controls.Add(Me.btnReceipt)
        Me.pnlUserPayment.Controls.Add(Me.btnPgReceipt)
        Me.pnlUserPayment.Controls.Add(Me.lvPayment)
        Me.pnlUserPayment.Controls.Add(Me.Label41)
        Me.pnlUserPayment.Controls.Add(Me.Label58)
        Me.pnlUserPayment.fnSetDiameter = 0
        Me.pnlUserPayment.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.pnlUserPayment.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.pnlUserPayment.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.pnlUserPayment.Location = New System.Drawing.Point(208, 8)
        Me.pnlUserPayment.Name = "pnlUserPayment"
        Me.pnlUserPayment.Size = New System.Drawing.Size(696, 496)
        Me.pnlUserPayment.TabIndex = 45
        '
        'btnTranEstimate
        '
        Me.btnTranEstimate.ForeColor = System.Drawing.Color.Black
        Me.btnTranEstimate.Location = New System.Drawing.Point(424, 464)
        Me.btnTranEstimate.Name = "btnTranEstimate"
        Me.btnTranEstimate.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.DefaultWhite
        Me.btnTranEstimate.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnTranEstimate.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnTranEstimate.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnTranEstimate.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnTranEstimate.SetFocusMark = True
        Me.btnTranEstimate.SetImageXGap = 0
        Me.btnTranEstimate.SetImageYGap = 0
        Me.btnTranEstimate.SetLeftRounding = True
        Me.btnTranEstimate.SetOnOff = True
        Me.btnTranEstimate.SetRightRounding = True
        Me.btnTranEstimate.SetSubTextMode = False
        Me.btnTranEstimate.SetXGap = 0
        Me.btnTranEstimate.SetYGap = 0
        Me.btnTranEstimate.Size = New System.Drawing.Size(104, 24)
        Me.btnTranEstimate.TabIndex = 18
        Me.btnTranEstimate.Text = "견적서"
        Me.btnTranEstimate.UseVisualStyleBackColor = True
        '
        'Label65
        '
        Me.Label65.BackColor = System.Drawing.Color.Transparent
        Me.Label65.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label65.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label65.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label65.Location = New System.Drawing.Point(8, 8)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(680, 23)
        Me.Label65.TabIndex = 0
        Me.Label65.Text = "보안 설정"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label64
        '
        Me.Label64.BackColor = System.Drawing.Color.Transparent
        Me.Label64.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label64.ForeColor = System.Drawing.Color.DimGray
        Me.Label64.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label64.Location = New System.Drawing.Point(8, 32)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(680, 23)
        Me.Label64.TabIndex = 1
        Me.Label64.Text = "비타민CRM을 더욱 안전하게 사용할 수 있습니다."
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label62
        '
        Me.Label62.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label62.ForeColor = System.Drawing.Color.DimGray
        Me.Label62.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label62.Location = New System.Drawing.Point(8, 64)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(104, 24)
        Me.Label62.TabIndex = 8
        Me.Label62.Text = "로그인 이력"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkUnknownIpMobileTF
        '
        Me.chkUnknownIpMobileTF.BackColor = System.Drawing.Color.Transparent
        Me.chkUnknownIpMobileTF.Checked = True
        Me.chkUnknownIpMobileTF.EventEnabled = True
        Me.chkUnknownIpMobileTF.fnGetText = "로그인한 이력이 없는 아이피 로그인시 모바일 인증"
        Me.chkUnknownIpMobileTF.Location = New System.Drawing.Point(120, 64)
        Me.chkUnknownIpMobileTF.Name = "chkUnknownIpMobileTF"
        Me.chkUnknownIpMobileTF.Size = New System.Drawing.Size(384, 24)
        Me.chkUnknownIpMobileTF.TabIndex = 9
        '
        'RcCommentLabel13
        '
        Me.RcCommentLabel13.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel13.fnSetText = "최근 3개월내 로그인한 이력이 없는 아이피 로그인시 인증합니다."
        Me.RcCommentLabel13.Location = New System.Drawing.Point(120, 96)
        Me.RcCommentLabel13.Name = "RcCommentLabel13"
        Me.RcCommentLabel13.Size = New System.Drawing.Size(568, 24)
        Me.RcCommentLabel13.TabIndex = 10
        '
        'pnlSecurity
        '
        Me.pnlSecurity.Controls.Add(Me.RcCommentLabel13)
        Me.pnlSecurity.Controls.Add(Me.chkUnknownIpMobileTF)
        Me.pnlSecurity.Controls.Add(Me.Label62)
        Me.pnlSecurity.Controls.Add(Me.Label64)
        Me.pnlSecurity.Controls.Add(Me.Label65)
        Me.pnlSecurity.fnSetDiameter = 0
        Me.pnlSecurity.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.pnlSecurity.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.pnlSecurity.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.pnlSecurity.Location = New System.Drawing.Point(208, 8)
        Me.pnlSecurity.Name = "pnlSecurity"
        Me.pnlSecurity.Size = New System.Drawing.Size(696, 496)
        Me.pnlSecurity.TabIndex = 43
        Me.pnlSecurity.Visible = False
        '
        'Label48
        '
        Me.Label48.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label48.ForeColor = System.Drawing.Color.DimGray
        Me.Label48.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label48.Location = New System.Drawing.Point(8, 64)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(104, 24)
        Me.Label48.TabIndex = 2
        Me.Label48.Text = "상호"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label47
        '
        Me.Label47.BackColor = System.Drawing.Color.Transparent
        Me.Label47.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label47.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label47.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label47.Location = New System.Drawing.Point(8, 8)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(680, 23)
        Me.Label47.TabIndex = 0
        Me.Label47.Text = "사업자 정보"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label46
        '
        Me.Label46.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label46.ForeColor = System.Drawing.Color.DimGray
        Me.Label46.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label46.Location = New System.Drawing.Point(8, 96)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(104, 24)
        Me.Label46.TabIndex = 4
        Me.Label46.Text = "대표"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtCompanyTitle
        '
        Me.txtCompanyTitle.BackColor = System.Drawing.Color.White
        Me.txtCompanyTitle.ForeColor = System.Drawing.Color.Black
        Me.txtCompanyTitle.Location = New System.Drawing.Point(120, 64)
        Me.txtCompanyTitle.MaxLength = 40
        Me.txtCompanyTitle.Name = "txtCompanyTitle"
        Me.txtCompanyTitle.ReadOnly = True
        Me.txtCompanyTitle.SetBackColor = System.Drawing.Color.White
        Me.txtCompanyTitle.SetBackColorChange = True
        Me.txtCompanyTitle.SetEnterToTabTF = False
        Me.txtCompanyTitle.SetForeColor = System.Drawing.Color.Black
        Me.txtCompanyTitle.SetInputAutoComma = False
        Me.txtCompanyTitle.SetInputDecimalPoint = False
        Me.txtCompanyTitle.SetInputMinus = False
        Me.txtCompanyTitle.SetInputNumber = False
        Me.txtCompanyTitle.SetInputPlus = False
        Me.txtCompanyTitle.Size = New System.Drawing.Size(424, 25)
        Me.txtCompanyTitle.TabIndex = 3
        Me.txtCompanyTitle.TabStop = False
        Me.txtCompanyTitle.TextDefault = ""
        '
        'Label45
        '
        Me.Label45.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label45.ForeColor = System.Drawing.Color.DimGray
        Me.Label45.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label45.Location = New System.Drawing.Point(8, 128)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(104, 24)
        Me.Label45.TabIndex = 6
        Me.Label45.Text = "등록번호"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtOwnerName
        '
        Me.txtOwnerName.BackColor = System.Drawing.Color.White
        Me.txtOwnerName.ForeColor = System.Drawing.Color.Black
        Me.txtOwnerName.Location = New System.Drawing.Point(120, 96)
        Me.txtOwnerName.MaxLength = 40
        Me.txtOwnerName.Name = "txtOwnerName"
        Me.txtOwnerName.ReadOnly = True
        Me.txtOwnerName.SetBackColor = System.Drawing.Color.White
        Me.txtOwnerName.SetBackColorChange = True
        Me.txtOwnerName.SetEnterToTabTF = False
        Me.txtOwnerName.SetForeColor = System.Drawing.Color.Black
        Me.txtOwnerName.SetInputAutoComma = False
        Me.txtOwnerName.SetInputDecimalPoint = False
        Me.txtOwnerName.SetInputMinus = False
        Me.txtOwnerName.SetInputNumber = False
        Me.txtOwnerName.SetInputPlus = False
        Me.txtOwnerName.Size = New System.Drawing.Size(120, 25)
        Me.txtOwnerName.TabIndex = 5
        Me.txtOwnerName.TabStop = False
        Me.txtOwnerName.TextDefault = ""
        '
        'Label44
        '
        Me.Label44.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label44.ForeColor = System.Drawing.Color.DimGray
        Me.Label44.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label44.Location = New System.Drawing.Point(8, 160)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(104, 24)
        Me.Label44.TabIndex = 10
        Me.Label44.Text = "소재지"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtBusinessType
        '
        Me.txtBusinessType.BackColor = System.Drawing.Color.White
        Me.txtBusinessType.ForeColor = System.Drawing.Color.Black
        Me.txtBusinessType.Location = New System.Drawing.Point(120, 192)
        Me.txtBusinessType.MaxLength = 40
        Me.txtBusinessType.Name = "txtBusinessType"
        Me.txtBusinessType.ReadOnly = True
        Me.txtBusinessType.SetBackColor = System.Drawing.Color.White
        Me.txtBusinessType.SetBackColorChange = True
        Me.txtBusinessType.SetEnterToTabTF = False
        Me.txtBusinessType.SetForeColor = System.Drawing.Color.Black
        Me.txtBusinessType.SetInputAutoComma = False
        Me.txtBusinessType.SetInputDecimalPoint = False
        Me.txtBusinessType.SetInputMinus = False
        Me.txtBusinessType.SetInputNumber = False
        Me.txtBusinessType.SetInputPlus = False
        Me.txtBusinessType.Size = New System.Drawing.Size(120, 25)
        Me.txtBusinessType.TabIndex = 13
        Me.txtBusinessType.TabStop = False
        Me.txtBusinessType.TextDefault = ""
        '
        'Label42
        '
        Me.Label42.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label42.ForeColor = System.Drawing.Color.DimGray
        Me.Label42.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label42.Location = New System.Drawing.Point(8, 192)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(104, 24)
        Me.Label42.TabIndex = 12
        Me.Label42.Text = "업태"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtBusinessItem
        '
        Me.txtBusinessItem.BackColor = System.Drawing.Color.White
        Me.txtBusinessItem.ForeColor = System.Drawing.Color.Black
        Me.txtBusinessItem.Location = New System.Drawing.Point(120, 224)
        Me.txtBusinessItem.MaxLength = 40
        Me.txtBusinessItem.Name = "txtBusinessItem"
        Me.txtBusinessItem.ReadOnly = True
        Me.txtBusinessItem.SetBackColor = System.Drawing.Color.White
        Me.txtBusinessItem.SetBackColorChange = True
        Me.txtBusinessItem.SetEnterToTabTF = False
        Me.txtBusinessItem.SetForeColor = System.Drawing.Color.Black
        Me.txtBusinessItem.SetInputAutoComma = False
        Me.txtBusinessItem.SetInputDecimalPoint = False
        Me.txtBusinessItem.SetInputMinus = False
        Me.txtBusinessItem.SetInputNumber = False
        Me.txtBusinessItem.SetInputPlus = False
        Me.txtBusinessItem.Size = New System.Drawing.Size(120, 25)
        Me.txtBusinessItem.TabIndex = 15
        Me.txtBusinessItem.TabStop = False
        Me.txtBusinessItem.TextDefault = ""
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label35.ForeColor = System.Drawing.Color.DimGray
        Me.Label35.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label35.Location = New System.Drawing.Point(8, 224)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(104, 24)
        Me.Label35.TabIndex = 14
        Me.Label35.Text = "종목"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtBusinessNum1
        '
        Me.txtBusinessNum1.BackColor = System.Drawing.Color.White
        Me.txtBusinessNum1.ForeColor = System.Drawing.Color.Black
        Me.txtBusinessNum1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtBusinessNum1.Location = New System.Drawing.Point(120, 128)
        Me.txtBusinessNum1.MaxLength = 3
        Me.txtBusinessNum1.Name = "txtBusinessNum1"
        Me.txtBusinessNum1.ReadOnly = True
        Me.txtBusinessNum1.SetBackColor = System.Drawing.Color.White
        Me.txtBusinessNum1.SetBackColorChange = True
        Me.txtBusinessNum1.SetEnterToTabTF = False
        Me.txtBusinessNum1.SetForeColor = System.Drawing.Color.Black
        Me.txtBusinessNum1.SetInputAutoComma = False
        Me.txtBusinessNum1.SetInputDecimalPoint = False
        Me.txtBusinessNum1.SetInputMinus = False
        Me.txtBusinessNum1.SetInputNumber = True
        Me.txtBusinessNum1.SetInputPlus = False
        Me.txtBusinessNum1.Size = New System.Drawing.Size(64, 25)
        Me.txtBusinessNum1.TabIndex = 7
        Me.txtBusinessNum1.TabStop = False
        Me.txtBusinessNum1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtBusinessNum1.TextDefault = ""
        '
        'txtBusinessNum2
        '
        Me.txtBusinessNum2.BackColor = System.Drawing.Color.White
        Me.txtBusinessNum2.ForeColor = System.Drawing.Color.Black
        Me.txtBusinessNum2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtBusinessNum2.Location = New System.Drawing.Point(192, 128)
        Me.txtBusinessNum2.MaxLength = 2
        Me.txtBusinessNum2.Name = "txtBusinessNum2"
        Me.txtBusinessNum2.ReadOnly = True
        Me.txtBusinessNum2.SetBackColor = System.Drawing.Color.White
        Me.txtBusinessNum2.SetBackColorChange = True
        Me.txtBusinessNum2.SetEnterToTabTF = False
        Me.txtBusinessNum2.SetForeColor = System.Drawing.Color.Black
        Me.txtBusinessNum2.SetInputAutoComma = False
        Me.txtBusinessNum2.SetInputDecimalPoint = False
        Me.txtBusinessNum2.SetInputMinus = False
        Me.txtBusinessNum2.SetInputNumber = True
        Me.txtBusinessNum2.SetInputPlus = False
        Me.txtBusinessNum2.Size = New System.Drawing.Size(48, 25)
        Me.txtBusinessNum2.TabIndex = 8
        Me.txtBusinessNum2.TabStop = False
        Me.txtBusinessNum2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtBusinessNum2.TextDefault = ""
        '
        'txtBusinessNum3
        '
        Me.txtBusinessNum3.BackColor = System.Drawing.Color.White
        Me.txtBusinessNum3.ForeColor = System.Drawing.Color.Black
        Me.txtBusinessNum3.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtBusinessNum3.Location = New System.Drawing.Point(248, 128)
        Me.txtBusinessNum3.MaxLength = 5
        Me.txtBusinessNum3.Name = "txtBusinessNum3"
        Me.txtBusinessNum3.ReadOnly = True
        Me.txtBusinessNum3.SetBackColor = System.Drawing.Color.White
        Me.txtBusinessNum3.SetBackColorChange = True
        Me.txtBusinessNum3.SetEnterToTabTF = False
        Me.txtBusinessNum3.SetForeColor = System.Drawing.Color.Black
        Me.txtBusinessNum3.SetInputAutoComma = False
        Me.txtBusinessNum3.SetInputDecimalPoint = False
        Me.txtBusinessNum3.SetInputMinus = False
        Me.txtBusinessNum3.SetInputNumber = True
        Me.txtBusinessNum3.SetInputPlus = False
        Me.txtBusinessNum3.Size = New System.Drawing.Size(96, 25)
        Me.txtBusinessNum3.TabIndex = 9
        Me.txtBusinessNum3.TabStop = False
        Me.txtBusinessNum3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtBusinessNum3.TextDefault = ""
        '
        'txtCompanyAddress
        '
        Me.txtCompanyAddress.BackColor = System.Drawing.Color.White
        Me.txtCompanyAddress.ForeColor = System.Drawing.Color.Black
        Me.txtCompanyAddress.Location = New System.Drawing.Point(120, 160)
        Me.txtCompanyAddress.MaxLength = 40
        Me.txtCompanyAddress.Name = "txtCompanyAddress"
        Me.txtCompanyAddress.ReadOnly = True
        Me.txtCompanyAddress.SetBackColor = System.Drawing.Color.White
        Me.txtCompanyAddress.SetBackColorChange = True
        Me.txtCompanyAddress.SetEnterToTabTF = False
        Me.txtCompanyAddress.SetForeColor = System.Drawing.Color.Black
        Me.txtCompanyAddress.SetInputAutoComma = False
        Me.txtCompanyAddress.SetInputDecimalPoint = False
        Me.txtCompanyAddress.SetInputMinus = False
        Me.txtCompanyAddress.SetInputNumber = False
        Me.txtCompanyAddress.SetInputPlus = False
        Me.txtCompanyAddress.Size = New System.Drawing.Size(568, 25)
        Me.txtCompanyAddress.TabIndex = 11
        Me.txtCompanyAddress.TabStop = False
        Me.txtCompanyAddress.TextDefault = ""
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label23.ForeColor = System.Drawing.Color.DimGray
        Me.Label23.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label23.Location = New System.Drawing.Point(8, 256)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(104, 24)
        Me.Label23.TabIndex = 16
        Me.Label23.Text = "이메일"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.DimGray
        Me.Label6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label6.Location = New System.Drawing.Point(8, 32)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(680, 23)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "세금계산서 발행을 원할 경우 사업자등록정보를 정확히 입력하여 주시기 바랍니다."
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label51
        '
        Me.Label51.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label51.ForeColor = System.Drawing.Color.DimGray
        Me.Label51.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label51.Location = New System.Drawing.Point(8, 304)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(104, 24)
        Me.Label51.TabIndex = 19
        Me.Label51.Text = "도장 이미지"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtDojangImage
        '
        Me.txtDojangImage.BackColor = System.Drawing.Color.White
        Me.txtDojangImage.ForeColor = System.Drawing.Color.Black
        Me.txtDojangImage.Location = New System.Drawing.Point(120, 304)
        Me.txtDojangImage.MaxLength = 20
        Me.txtDojangImage.Name = "txtDojangImage"
        Me.txtDojangImage.ReadOnly = True
        Me.txtDojangImage.SetBackColor = System.Drawing.Color.White
        Me.txtDojangImage.SetBackColorChange = True
        Me.txtDojangImage.SetEnterToTabTF = False
        Me.txtDojangImage.SetForeColor = System.Drawing.Color.Black
        Me.txtDojangImage.SetInputAutoComma = False
        Me.txtDojangImage.SetInputDecimalPoint = False
        Me.txtDojangImage.SetInputMinus = False
        Me.txtDojangImage.SetInputNumber = False
        Me.txtDojangImage.SetInputPlus = False
        Me.txtDojangImage.Size = New System.Drawing.Size(424, 25)
        Me.txtDojangImage.TabIndex = 52
        Me.txtDojangImage.TextDefault = ""
        '
        'btnDojangImage
        '
        Me.btnDojangImage.ForeColor = System.Drawing.Color.Black
        Me.btnDojangImage.Location = New System.Drawing.Point(552, 304)
        Me.btnDojangImage.Name = "btnDojangImage"
        Me.btnDojangImage.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.DefaultWhite
        Me.btnDojangImage.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnDojangImage.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnDojangImage.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnDojangImage.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnDojangImage.SetFocusMark = True
        Me.btnDojangImage.SetImageXGap = 0
        Me.btnDojangImage.SetImageYGap = 0
        Me.btnDojangImage.SetLeftRounding = True
        Me.btnDojangImage.SetOnOff = True
        Me.btnDojangImage.SetRightRounding = True
        Me.btnDojangImage.SetSubTextMode = False
        Me.btnDojangImage.SetXGap = 0
        Me.btnDojangImage.SetYGap = 0
        Me.btnDojangImage.Size = New System.Drawing.Size(136, 24)
        Me.btnDojangImage.TabIndex = 53
        Me.btnDojangImage.Text = "불러오기"
        Me.btnDojangImage.UseVisualStyleBackColor = True
        '
        'RcCommentLabel12
        '
        Me.RcCommentLabel12.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel12.fnSetText = "이미지를 등록하면 명세서 출력시 이미지가 출력됩니다."
        Me.RcCommentLabel12.Location = New System.Drawing.Point(120, 336)
        Me.RcCommentLabel12.Name = "RcCommentLabel12"
        Me.RcCommentLabel12.Size = New System.Drawing.Size(568, 24)
        Me.RcCommentLabel12.TabIndex = 54
        '
        'RcDottedLine2
        '
        Me.RcDottedLine2.BackColor = System.Drawing.Color.Transparent
        Me.RcDottedLine2.BackgroundImage = CType(resources.GetObject("RcDottedLine2.BackgroundImage"), System.Drawing.Image)
        Me.RcDottedLine2.Location = New System.Drawing.Point(8, 288)
        Me.RcDottedLine2.Name = "RcDottedLine2"
        Me.RcDottedLine2.Size = New System.Drawing.Size(680, 9)
        Me.RcDottedLine2.TabIndex = 55
        Me.RcDottedLine2.TabStop = False
        '
        'txteSeroEmail
        '
        Me.txteSeroEmail.BackColor = System.Drawing.Color.White
        Me.txteSeroEmail.ForeColor = System.Drawing.Color.Black
        Me.txteSeroEmail.Location = New System.Drawing.Point(120, 256)
        Me.txteSeroEmail.MaxLength = 40
        Me.txteSeroEmail.Name = "txteSeroEmail"
        Me.txteSeroEmail.ReadOnly = True
        Me.txteSeroEmail.SetBackColor = System.Drawing.Color.White
        Me.txteSeroEmail.SetBackColorChange = True
        Me.txteSeroEmail.SetEnterToTabTF = False
        Me.txteSeroEmail.SetForeColor = System.Drawing.Color.Black
        Me.txteSeroEmail.SetInputAutoComma = False
        Me.txteSeroEmail.SetInputDecimalPoint = False
        Me.txteSeroEmail.SetInputMinus = False
        Me.txteSeroEmail.SetInputNumber = False
        Me.txteSeroEmail.SetInputPlus = False
        Me.txteSeroEmail.Size = New System.Drawing.Size(224, 25)
        Me.txteSeroEmail.TabIndex = 56
        Me.txteSeroEmail.TabStop = False
        Me.txteSeroEmail.TextDefault = ""
        '
        'btnCompanyInfoModify
        '
        Me.btnCompanyInfoModify.ForeColor = System.Drawing.Color.Black
        Me.btnCompanyInfoModify.Location = New System.Drawing.Point(552, 64)
        Me.btnCompanyInfoModify.Name = "btnCompanyInfoModify"
        Me.btnCompanyInfoModify.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.DefaultWhite
        Me.btnCompanyInfoModify.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnCompanyInfoModify.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnCompanyInfoModify.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnCompanyInfoModify.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnCompanyInfoModify.SetFocusMark = True
        Me.btnCompanyInfoModify.SetImageXGap = 0
        Me.btnCompanyInfoModify.SetImageYGap = 0
        Me.btnCompanyInfoModify.SetLeftRounding = True
        Me.btnCompanyInfoModify.SetOnOff = True
        Me.btnCompanyInfoModify.SetRightRounding = True
        Me.btnCompanyInfoModify.SetSubTextMode = False
        Me.btnCompanyInfoModify.SetXGap = 0
        Me.btnCompanyInfoModify.SetYGap = 0
        Me.btnCompanyInfoModify.Size = New System.Drawing.Size(136, 24)
        Me.btnCompanyInfoModify.TabIndex = 57
        Me.btnCompanyInfoModify.Text = "사업자정보 변경"
        Me.btnCompanyInfoModify.UseVisualStyleBackColor = True
        '
        'pnlCompanyInfo
        '
        Me.pnlCompanyInfo.Controls.Add(Me.btnCompanyInfoModify)
        Me.pnlCompanyInfo.Controls.Add(Me.txteSeroEmail)
        Me.pnlCompanyInfo.Controls.Add(Me.RcDottedLine2)
        Me.pnlCompanyInfo.Controls.Add(Me.RcCommentLabel12)
        Me.pnlCompanyInfo.Controls.Add(Me.btnDojangImage)
        Me.pnlCompanyInfo.Controls.Add(Me.txtDojangImage)
        Me.pnlCompanyInfo.Controls.Add(Me.Label51)
        Me.pnlCompanyInfo.Controls.Add(Me.Label6)
        Me.pnlCompanyInfo.Controls.Add(Me.Label23)
        Me.pnlCompanyInfo.Controls.Add(Me.txtCompanyAddress)
        Me.pnlCompanyInfo.Controls.Add(Me.txtBusinessNum3)
        Me.pnlCompanyInfo.Controls.Add(Me.txtBusinessNum2)
        Me.pnlCompanyInfo.Controls.Add(Me.txtBusinessNum1)
        Me.pnlCompanyInfo.Controls.Add(Me.Label35)
        Me.pnlCompanyInfo.Controls.Add(Me.txtBusinessItem)
        Me.pnlCompanyInfo.Controls.Add(Me.Label42)
        Me.pnlCompanyInfo.Controls.Add(Me.txtBusinessType)
        Me.pnlCompanyInfo.Controls.Add(Me.Label44)
        Me.pnlCompanyInfo.Controls.Add(Me.txtOwnerName)
        Me.pnlCompanyInfo.Controls.Add(Me.Label45)
        Me.pnlCompanyInfo.Controls.Add(Me.txtCompanyTitle)
        Me.pnlCompanyInfo.Controls.Add(Me.Label46)
        Me.pnlCompanyInfo.Controls.Add(Me.Label47)
        Me.pnlCompanyInfo.Controls.Add(Me.Label48)
        Me.pnlCompanyInfo.fnSetDiameter = 0
        Me.pnlCompanyInfo.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.pnlCompanyInfo.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.pnlCompanyInfo.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.pnlCompanyInfo.Location = New System.Drawing.Point(208, 8)
        Me.pnlCompanyInfo.Name = "pnlCompanyInfo"
        Me.pnlCompanyInfo.Size = New System.Drawing.Size(696, 496)
        Me.pnlCompanyInfo.TabIndex = 3
        Me.pnlCompanyInfo.Visible = False
        '
        'pnlConfigAutoPush
        '
        Me.pnlConfigAutoPush.Controls.Add(Me.cboEndMemberDayGap)
        Me.pnlConfigAutoPush.Controls.Add(Me.Label126)
        Me.pnlConfigAutoPush.Controls.Add(Me.chkPremiumReportTF)
        Me.pnlConfigAutoPush.Controls.Add(Me.Label125)
        Me.pnlConfigAutoPush.Controls.Add(Me.chkPremiumReport3)
        Me.pnlConfigAutoPush.Controls.Add(Me.chkPremiumReport2)
        Me.pnlConfigAutoPush.Controls.Add(Me.chkPremiumReport1)
        Me.pnlConfigAutoPush.Controls.Add(Me.Label124)
        Me.pnlConfigAutoPush.Controls.Add(Me.Label123)
        Me.pnlConfigAutoPush.Controls.Add(Me.chkEndMemberAlertTF)
        Me.pnlConfigAutoPush.Controls.Add(Me.Label121)
        Me.pnlConfigAutoPush.Controls.Add(Me.chkBirthMemberAlertTF)
        Me.pnlConfigAutoPush.Controls.Add(Me.Label120)
        Me.pnlConfigAutoPush.Controls.Add(Me.Label108)
        Me.pnlConfigAutoPush.Controls.Add(Me.cboPushNewDelayTF)
        Me.pnlConfigAutoPush.Controls.Add(Me.Label111)
        Me.pnlConfigAutoPush.Controls.Add(Me.cboPushNewAttendTF)
        Me.pnlConfigAutoPush.Controls.Add(Me.Label112)
        Me.pnlConfigAutoPush.Controls.Add(Me.cboPushNewCounselTF)
        Me.pnlConfigAutoPush.Controls.Add(Me.Label113)
        Me.pnlConfigAutoPush.Controls.Add(Me.cboPushNewReserveTF)
        Me.pnlConfigAutoPush.Controls.Add(Me.Label114)
        Me.pnlConfigAutoPush.Controls.Add(Me.cboPushNewPayTF)
        Me.pnlConfigAutoPush.Controls.Add(Me.Label115)
        Me.pnlConfigAutoPush.Controls.Add(Me.cboPushNewMemTF)
        Me.pnlConfigAutoPush.Controls.Add(Me.Label116)
        Me.pnlConfigAutoPush.Controls.Add(Me.cboPushLoginTF)
        Me.pnlConfigAutoPush.Controls.Add(Me.Label117)
        Me.pnlConfigAutoPush.Controls.Add(Me.Label118)
        Me.pnlConfigAutoPush.Controls.Add(Me.Label119)
        Me.pnlConfigAutoPush.fnSetDiameter = 0
        Me.pnlConfigAutoPush.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.pnlConfigAutoPush.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.pnlConfigAutoPush.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.pnlConfigAutoPush.Location = New System.Drawing.Point(208, 8)
        Me.pnlConfigAutoPush.Name = "pnlConfigAutoPush"
        Me.pnlConfigAutoPush.Size = New System.Drawing.Size(696, 496)
        Me.pnlConfigAutoPush.TabIndex = 57
        Me.pnlConfigAutoPush.Visible = False
        '
        'cboEndMemberDayGap
        '
        Me.cboEndMemberDayGap.BackColor = System.Drawing.SystemColors.Window
        Me.cboEndMemberDayGap.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboEndMemberDayGap.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboEndMemberDayGap.fnSetDefaultTextColor = True
        Me.cboEndMemberDayGap.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.cboEndMemberDayGap.ItemHeight = 19
        Me.cboEndMemberDayGap.Location = New System.Drawing.Point(328, 360)
        Me.cboEndMemberDayGap.Name = "cboEndMemberDayGap"
        Me.cboEndMemberDayGap.Size = New System.Drawing.Size(128, 25)
        Me.cboEndMemberDayGap.TabIndex = 89
        '
        'Label126
        '
        Me.Label126.BackColor = System.Drawing.Color.Transparent
        Me.Label126.ForeColor = System.Drawing.Color.DimGray
        Me.Label126.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label126.Location = New System.Drawing.Point(248, 432)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(440, 24)
        Me.Label126.TabIndex = 88
        Me.Label126.Text = "*매일 11:30에 전날 현황을 카카오톡으로 발송해 드립니다."
        Me.Label126.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkPremiumReportTF
        '
        Me.chkPremiumReportTF.BackColor = System.Drawing.Color.Transparent
        Me.chkPremiumReportTF.Checked = True
        Me.chkPremiumReportTF.EventEnabled = True
        Me.chkPremiumReportTF.fnGetText = "카카오톡 전송"
        Me.chkPremiumReportTF.Location = New System.Drawing.Point(120, 433)
        Me.chkPremiumReportTF.Name = "chkPremiumReportTF"
        Me.chkPremiumReportTF.Size = New System.Drawing.Size(120, 23)
        Me.chkPremiumReportTF.TabIndex = 87
        '
        'Label125
        '
        Me.Label125.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label125.ForeColor = System.Drawing.Color.DimGray
        Me.Label125.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label125.Location = New System.Drawing.Point(8, 464)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(104, 24)
        Me.Label125.TabIndex = 86
        Me.Label125.Text = "세부 페이지"
        Me.Label125.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkPremiumReport3
        '
        Me.chkPremiumReport3.BackColor = System.Drawing.Color.Transparent
        Me.chkPremiumReport3.Checked = True
        Me.chkPremiumReport3.EventEnabled = True
        Me.chkPremiumReport3.fnGetText = "예약 현황"
        Me.chkPremiumReport3.Location = New System.Drawing.Point(328, 465)
        Me.chkPremiumReport3.Name = "chkPremiumReport3"
        Me.chkPremiumReport3.Size = New System.Drawing.Size(96, 23)
        Me.chkPremiumReport3.TabIndex = 85
        '
        'chkPremiumReport2
        '
        Me.chkPremiumReport2.BackColor = System.Drawing.Color.Transparent
        Me.chkPremiumReport2.Checked = True
        Me.chkPremiumReport2.EventEnabled = True
        Me.chkPremiumReport2.fnGetText = "회원 현황"
        Me.chkPremiumReport2.Location = New System.Drawing.Point(224, 465)
        Me.chkPremiumReport2.Name = "chkPremiumReport2"
        Me.chkPremiumReport2.Size = New System.Drawing.Size(96, 23)
        Me.chkPremiumReport2.TabIndex = 84
        '
        'chkPremiumReport1
        '
        Me.chkPremiumReport1.BackColor = System.Drawing.Color.Transparent
        Me.chkPremiumReport1.Checked = True
        Me.chkPremiumReport1.EventEnabled = True
        Me.chkPremiumReport1.fnGetText = "매출 현황"
        Me.chkPremiumReport1.Location = New System.Drawing.Point(120, 465)
        Me.chkPremiumReport1.Name = "chkPremiumReport1"
        Me.chkPremiumReport1.Size = New System.Drawing.Size(96, 23)
        Me.chkPremiumReport1.TabIndex = 83
        '
        'Label124
        '
        Me.Label124.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label124.ForeColor = System.Drawing.Color.DimGray
        Me.Label124.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label124.Location = New System.Drawing.Point(8, 432)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(104, 24)
        Me.Label124.TabIndex = 82
        Me.Label124.Text = "일일 리포트"
        Me.Label124.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label123
        '
        Me.Label123.BackColor = System.Drawing.Color.Transparent
        Me.Label123.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label123.ForeColor = System.Drawing.Color.Black
        Me.Label123.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label123.Location = New System.Drawing.Point(8, 400)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(680, 24)
        Me.Label123.TabIndex = 81
        Me.Label123.Text = "일일 리포트 알림"
        Me.Label123.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkEndMemberAlertTF
        '
        Me.chkEndMemberAlertTF.BackColor = System.Drawing.Color.Transparent
        Me.chkEndMemberAlertTF.Checked = True
        Me.chkEndMemberAlertTF.EventEnabled = True
        Me.chkEndMemberAlertTF.fnGetText = "시작 시 만기예정자 표시"
        Me.chkEndMemberAlertTF.Location = New System.Drawing.Point(120, 361)
        Me.chkEndMemberAlertTF.Name = "chkEndMemberAlertTF"
        Me.chkEndMemberAlertTF.Size = New System.Drawing.Size(256, 23)
        Me.chkEndMemberAlertTF.TabIndex = 80
        '
        'Label121
        '
        Me.Label121.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label121.ForeColor = System.Drawing.Color.DimGray
        Me.Label121.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label121.Location = New System.Drawing.Point(8, 360)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(104, 24)
        Me.Label121.TabIndex = 79
        Me.Label121.Text = "만기 알림"
        Me.Label121.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkBirthMemberAlertTF
        '
        Me.chkBirthMemberAlertTF.BackColor = System.Drawing.Color.Transparent
        Me.chkBirthMemberAlertTF.Checked = True
        Me.chkBirthMemberAlertTF.EventEnabled = True
        Me.chkBirthMemberAlertTF.fnGetText = "시작 시 생일자 표시"
        Me.chkBirthMemberAlertTF.Location = New System.Drawing.Point(120, 329)
        Me.chkBirthMemberAlertTF.Name = "chkBirthMemberAlertTF"
        Me.chkBirthMemberAlertTF.Size = New System.Drawing.Size(256, 23)
        Me.chkBirthMemberAlertTF.TabIndex = 78
        '
        'Label120
        '
        Me.Label120.BackColor = System.Drawing.Color.Transparent
        Me.Label120.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label120.ForeColor = System.Drawing.Color.Black
        Me.Label120.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label120.Location = New System.Drawing.Point(8, 296)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(680, 24)
        Me.Label120.TabIndex = 20
        Me.Label120.Text = "팝업 알림 설정"
        Me.Label120.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label108
        '
        Me.Label108.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label108.ForeColor = System.Drawing.Color.DimGray
        Me.Label108.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label108.Location = New System.Drawing.Point(8, 328)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(104, 24)
        Me.Label108.TabIndex = 77
        Me.Label108.Text = "생일 알림"
        Me.Label108.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboPushNewDelayTF
        '
        Me.cboPushNewDelayTF.BackColor = System.Drawing.SystemColors.Window
        Me.cboPushNewDelayTF.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboPushNewDelayTF.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPushNewDelayTF.fnSetDefaultTextColor = True
        Me.cboPushNewDelayTF.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.cboPushNewDelayTF.ItemHeight = 19
        Me.cboPushNewDelayTF.Location = New System.Drawing.Point(120, 256)
        Me.cboPushNewDelayTF.Name = "cboPushNewDelayTF"
        Me.cboPushNewDelayTF.Size = New System.Drawing.Size(200, 25)
        Me.cboPushNewDelayTF.TabIndex = 19
        '
        'Label111
        '
        Me.Label111.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label111.ForeColor = System.Drawing.Color.DimGray
        Me.Label111.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label111.Location = New System.Drawing.Point(8, 256)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(104, 24)
        Me.Label111.TabIndex = 18
        Me.Label111.Text = "연기 등록"
        Me.Label111.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboPushNewAttendTF
        '
        Me.cboPushNewAttendTF.BackColor = System.Drawing.SystemColors.Window
        Me.cboPushNewAttendTF.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboPushNewAttendTF.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPushNewAttendTF.fnSetDefaultTextColor = True
        Me.cboPushNewAttendTF.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.cboPushNewAttendTF.ItemHeight = 19
        Me.cboPushNewAttendTF.Location = New System.Drawing.Point(120, 224)
        Me.cboPushNewAttendTF.Name = "cboPushNewAttendTF"
        Me.cboPushNewAttendTF.Size = New System.Drawing.Size(200, 25)
        Me.cboPushNewAttendTF.TabIndex = 13
        '
        'Label112
        '
        Me.Label112.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label112.ForeColor = System.Drawing.Color.DimGray
        Me.Label112.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label112.Location = New System.Drawing.Point(8, 224)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(104, 24)
        Me.Label112.TabIndex = 12
        Me.Label112.Text = "출입 등록"
        Me.Label112.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboPushNewCounselTF
        '
        Me.cboPushNewCounselTF.BackColor = System.Drawing.SystemColors.Window
        Me.cboPushNewCounselTF.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboPushNewCounselTF.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPushNewCounselTF.fnSetDefaultTextColor = True
        Me.cboPushNewCounselTF.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.cboPushNewCounselTF.ItemHeight = 19
        Me.cboPushNewCounselTF.Location = New System.Drawing.Point(120, 192)
        Me.cboPushNewCounselTF.Name = "cboPushNewCounselTF"
        Me.cboPushNewCounselTF.Size = New System.Drawing.Size(200, 25)
        Me.cboPushNewCounselTF.TabIndex = 11
        '
        'Label113
        '
        Me.Label113.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label113.ForeColor = System.Drawing.Color.DimGray
        Me.Label113.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label113.Location = New System.Drawing.Point(8, 192)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(104, 24)
        Me.Label113.TabIndex = 10
        Me.Label113.Text = "상담 등록"
        Me.Label113.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboPushNewReserveTF
        '
        Me.cboPushNewReserveTF.BackColor = System.Drawing.SystemColors.Window
        Me.cboPushNewReserveTF.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboPushNewReserveTF.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPushNewReserveTF.fnSetDefaultTextColor = True
        Me.cboPushNewReserveTF.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.cboPushNewReserveTF.ItemHeight = 19
        Me.cboPushNewReserveTF.Location = New System.Drawing.Point(120, 160)
        Me.cboPushNewReserveTF.Name = "cboPushNewReserveTF"
        Me.cboPushNewReserveTF.Size = New System.Drawing.Size(200, 25)
        Me.cboPushNewReserveTF.TabIndex = 9
        '
        'Label114
        '
        Me.Label114.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label114.ForeColor = System.Drawing.Color.DimGray
        Me.Label114.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label114.Location = New System.Drawing.Point(8, 160)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(104, 24)
        Me.Label114.TabIndex = 8
        Me.Label114.Text = "예약 등록"
        Me.Label114.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboPushNewPayTF
        '
        Me.cboPushNewPayTF.BackColor = System.Drawing.SystemColors.Window
        Me.cboPushNewPayTF.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboPushNewPayTF.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPushNewPayTF.fnSetDefaultTextColor = True
        Me.cboPushNewPayTF.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.cboPushNewPayTF.ItemHeight = 19
        Me.cboPushNewPayTF.Location = New System.Drawing.Point(120, 128)
        Me.cboPushNewPayTF.Name = "cboPushNewPayTF"
        Me.cboPushNewPayTF.Size = New System.Drawing.Size(200, 25)
        Me.cboPushNewPayTF.TabIndex = 7
        '
        'Label115
        '
        Me.Label115.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label115.ForeColor = System.Drawing.Color.DimGray
        Me.Label115.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label115.Location = New System.Drawing.Point(8, 128)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(104, 24)
        Me.Label115.TabIndex = 6
        Me.Label115.Text = "판매 등록"
        Me.Label115.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboPushNewMemTF
        '
        Me.cboPushNewMemTF.BackColor = System.Drawing.SystemColors.Window
        Me.cboPushNewMemTF.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboPushNewMemTF.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPushNewMemTF.fnSetDefaultTextColor = True
        Me.cboPushNewMemTF.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.cboPushNewMemTF.ItemHeight = 19
        Me.cboPushNewMemTF.Location = New System.Drawing.Point(120, 96)
        Me.cboPushNewMemTF.Name = "cboPushNewMemTF"
        Me.cboPushNewMemTF.Size = New System.Drawing.Size(200, 25)
        Me.cboPushNewMemTF.TabIndex = 5
        '
        'Label116
        '
        Me.Label116.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label116.ForeColor = System.Drawing.Color.DimGray
        Me.Label116.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label116.Location = New System.Drawing.Point(8, 96)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(104, 24)
        Me.Label116.TabIndex = 4
        Me.Label116.Text = "회원 등록"
        Me.Label116.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboPushLoginTF
        '
        Me.cboPushLoginTF.BackColor = System.Drawing.SystemColors.Window
        Me.cboPushLoginTF.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboPushLoginTF.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPushLoginTF.fnSetDefaultTextColor = True
        Me.cboPushLoginTF.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.cboPushLoginTF.ItemHeight = 19
        Me.cboPushLoginTF.Location = New System.Drawing.Point(120, 64)
        Me.cboPushLoginTF.Name = "cboPushLoginTF"
        Me.cboPushLoginTF.Size = New System.Drawing.Size(200, 25)
        Me.cboPushLoginTF.TabIndex = 3
        '
        'Label117
        '
        Me.Label117.BackColor = System.Drawing.Color.Transparent
        Me.Label117.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label117.ForeColor = System.Drawing.Color.DimGray
        Me.Label117.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label117.Location = New System.Drawing.Point(8, 32)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(680, 23)
        Me.Label117.TabIndex = 1
        Me.Label117.Text = "알림은 관리자앱 푸시 알림 및 PC 팝업 알림 등을 설정할 수 있습니다."
        Me.Label117.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label118
        '
        Me.Label118.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label118.ForeColor = System.Drawing.Color.DimGray
        Me.Label118.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label118.Location = New System.Drawing.Point(8, 64)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(104, 24)
        Me.Label118.TabIndex = 2
        Me.Label118.Text = "로그인"
        Me.Label118.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label119
        '
        Me.Label119.BackColor = System.Drawing.Color.Transparent
        Me.Label119.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label119.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label119.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label119.Location = New System.Drawing.Point(8, 8)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(680, 23)
        Me.Label119.TabIndex = 0
        Me.Label119.Text = "알림 설정"
        Me.Label119.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.ProgressBar.TabIndex = 41
        Me.ProgressBar.Visible = False
        '
        'pnlHeadCompanyTF
        '
        Me.pnlHeadCompanyTF.Controls.Add(Me.Label19)
        Me.pnlHeadCompanyTF.Controls.Add(Me.RiverPanel2)
        Me.pnlHeadCompanyTF.Controls.Add(Me.pnlAutoMessage)
        Me.pnlHeadCompanyTF.Controls.Add(Me.Label21)
        Me.pnlHeadCompanyTF.Controls.Add(Me.Label54)
        Me.pnlHeadCompanyTF.Controls.Add(Me.lblHeadUserUseTF)
        Me.pnlHeadCompanyTF.Controls.Add(Me.chkHeadUserUseTF)
        Me.pnlHeadCompanyTF.Controls.Add(Me.clHeadUserUse3)
        Me.pnlHeadCompanyTF.fnSetDiameter = 0
        Me.pnlHeadCompanyTF.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.pnlHeadCompanyTF.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.pnlHeadCompanyTF.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.pnlHeadCompanyTF.Location = New System.Drawing.Point(208, 8)
        Me.pnlHeadCompanyTF.Name = "pnlHeadCompanyTF"
        Me.pnlHeadCompanyTF.Size = New System.Drawing.Size(696, 496)
        Me.pnlHeadCompanyTF.TabIndex = 58
        Me.pnlHeadCompanyTF.Visible = False
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label19.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label19.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label19.Location = New System.Drawing.Point(8, 136)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(680, 23)
        Me.Label19.TabIndex = 38
        Me.Label19.Text = "멀티 스토어와 매장의 차이는 아래와 같습니다."
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RiverPanel2
        '
        Me.RiverPanel2.Controls.Add(Me.Label9)
        Me.RiverPanel2.Controls.Add(Me.Label22)
        Me.RiverPanel2.Controls.Add(Me.Label15)
        Me.RiverPanel2.Controls.Add(Me.Label16)
        Me.RiverPanel2.Controls.Add(Me.Label17)
        Me.RiverPanel2.fnSetDiameter = 0
        Me.RiverPanel2.fnSetGradientColor = System.Drawing.Color.LavenderBlush
        Me.RiverPanel2.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.RiverPanel2.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.RiverPanel2.Location = New System.Drawing.Point(352, 168)
        Me.RiverPanel2.Name = "RiverPanel2"
        Me.RiverPanel2.Size = New System.Drawing.Size(336, 320)
        Me.RiverPanel2.TabIndex = 37
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.OrangeRed
        Me.Label9.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label9.Location = New System.Drawing.Point(16, 96)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(312, 24)
        Me.Label9.TabIndex = 5
        Me.Label9.Text = "메인 매장만 비타라이프 연동"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.DimGray
        Me.Label22.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label22.Location = New System.Drawing.Point(16, 128)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(312, 96)
        Me.Label22.TabIndex = 4
        Me.Label22.Text = "한 사장님께서 여러 매장을 운영하는 경우 매출, 예약의 지점 관리만 하고 통합된 회원을 관" &
    "리하는 용도입니다."
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.OrangeRed
        Me.Label15.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label15.Location = New System.Drawing.Point(16, 48)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(312, 24)
        Me.Label15.TabIndex = 3
        Me.Label15.Text = "무료"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("맑은 고딕", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Image = My.Resources.Resources.user_gray
        Me.Label16.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label16.Location = New System.Drawing.Point(16, 16)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(144, 24)
        Me.Label16.TabIndex = 0
        Me.Label16.Text = "   매장"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.OrangeRed
        Me.Label17.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label17.Location = New System.Drawing.Point(16, 72)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(312, 24)
        Me.Label17.TabIndex = 1
        Me.Label17.Text = "회원 정보가 공유됨"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlAutoMessage
        '
        Me.pnlAutoMessage.Controls.Add(Me.Label5)
        Me.pnlAutoMessage.Controls.Add(Me.Label20)
        Me.pnlAutoMessage.Controls.Add(Me.Label13)
        Me.pnlAutoMessage.Controls.Add(Me.txtPlan2Title)
        Me.pnlAutoMessage.Controls.Add(Me.txtPlan2Price)
        Me.pnlAutoMessage.fnSetDiameter = 0
        Me.pnlAutoMessage.fnSetGradientColor = System.Drawing.Color.Honeydew
        Me.pnlAutoMessage.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.pnlAutoMessage.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.pnlAutoMessage.Location = New System.Drawing.Point(8, 168)
        Me.pnlAutoMessage.Name = "pnlAutoMessage"
        Me.pnlAutoMessage.Size = New System.Drawing.Size(336, 320)
        Me.pnlAutoMessage.TabIndex = 36
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.OrangeRed
        Me.Label5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.Location = New System.Drawing.Point(16, 96)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(312, 24)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "스토어별 비타라이프 연동"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.DimGray
        Me.Label20.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label20.Location = New System.Drawing.Point(16, 128)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(312, 96)
        Me.Label20.TabIndex = 3
        Me.Label20.Text = "프랜차이즈, 체인점 형태로 개별 대표가 존재하여 본사 개념의 관리가 필요한 경우에 사용하는" &
    " 기능입니다." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "스토어와 매장은 1:n의 관계로 하나의 스토어에 여러개의 매장이 존재할 수 있습니다."
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.OrangeRed
        Me.Label13.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label13.Location = New System.Drawing.Point(16, 48)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(312, 24)
        Me.Label13.TabIndex = 2
        Me.Label13.Text = "월 5,500원/스토어 (VAT 포함)"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPlan2Title
        '
        Me.txtPlan2Title.BackColor = System.Drawing.Color.Transparent
        Me.txtPlan2Title.Font = New System.Drawing.Font("맑은 고딕", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtPlan2Title.ForeColor = System.Drawing.Color.Black
        Me.txtPlan2Title.Image = My.Resources.Resources.application_double
        Me.txtPlan2Title.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtPlan2Title.Location = New System.Drawing.Point(16, 16)
        Me.txtPlan2Title.Name = "txtPlan2Title"
        Me.txtPlan2Title.Size = New System.Drawing.Size(144, 24)
        Me.txtPlan2Title.TabIndex = 0
        Me.txtPlan2Title.Text = "   멀티 스토어"
        Me.txtPlan2Title.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPlan2Price
        '
        Me.txtPlan2Price.BackColor = System.Drawing.Color.Transparent
        Me.txtPlan2Price.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtPlan2Price.ForeColor = System.Drawing.Color.OrangeRed
        Me.txtPlan2Price.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtPlan2Price.Location = New System.Drawing.Point(16, 72)
        Me.txtPlan2Price.Name = "txtPlan2Price"
        Me.txtPlan2Price.Size = New System.Drawing.Size(312, 24)
        Me.txtPlan2Price.TabIndex = 1
        Me.txtPlan2Price.Text = "회원 정보 공유 불가"
        Me.txtPlan2Price.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.DimGray
        Me.Label21.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label21.Location = New System.Drawing.Point(8, 32)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(680, 23)
        Me.Label21.TabIndex = 1
        Me.Label21.Text = "회원 정보 공유가 되지 않는 통합 관리가 필요한 경우 멀티 스토어를 사용할 수 있습니다."
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label54
        '
        Me.Label54.BackColor = System.Drawing.Color.Transparent
        Me.Label54.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label54.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label54.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label54.Location = New System.Drawing.Point(8, 8)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(680, 23)
        Me.Label54.TabIndex = 0
        Me.Label54.Text = "멀티 스토어"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlUserPlan
        '
        Me.pnlUserPlan.Controls.Add(Me.btnMoneyRecharge)
        Me.pnlUserPlan.Controls.Add(Me.btnMemberRelease)
        Me.pnlUserPlan.Controls.Add(Me.btnLimitDate)
        Me.pnlUserPlan.Controls.Add(Me.txtTalkImg)
        Me.pnlUserPlan.Controls.Add(Me.Label53)
        Me.pnlUserPlan.Controls.Add(Me.txtSumPrice)
        Me.pnlUserPlan.Controls.Add(Me.txtHeadUserPrice)
        Me.pnlUserPlan.Controls.Add(Me.txtMonthPrice)
        Me.pnlUserPlan.Controls.Add(Me.txtCurrentDate)
        Me.pnlUserPlan.Controls.Add(Me.txtLimitPriceName)
        Me.pnlUserPlan.Controls.Add(Me.txtPriceName)
        Me.pnlUserPlan.Controls.Add(Me.Label55)
        Me.pnlUserPlan.Controls.Add(Me.txtSmsMoneyService)
        Me.pnlUserPlan.Controls.Add(Me.Label33)
        Me.pnlUserPlan.Controls.Add(Me.Label34)
        Me.pnlUserPlan.Controls.Add(Me.txtTalkF)
        Me.pnlUserPlan.Controls.Add(Me.Label36)
        Me.pnlUserPlan.Controls.Add(Me.txtTalk)
        Me.pnlUserPlan.Controls.Add(Me.Label38)
        Me.pnlUserPlan.Controls.Add(Me.txtMms)
        Me.pnlUserPlan.Controls.Add(Me.Label43)
        Me.pnlUserPlan.Controls.Add(Me.txtLms)
        Me.pnlUserPlan.Controls.Add(Me.Label49)
        Me.pnlUserPlan.Controls.Add(Me.txtSms)
        Me.pnlUserPlan.Controls.Add(Me.Label52)
        Me.pnlUserPlan.Controls.Add(Me.RcDottedLine3)
        Me.pnlUserPlan.Controls.Add(Me.RcDottedLine1)
        Me.pnlUserPlan.Controls.Add(Me.lblSmsMoneyService)
        Me.pnlUserPlan.Controls.Add(Me.txtSmsMoneyPay)
        Me.pnlUserPlan.Controls.Add(Me.Label30)
        Me.pnlUserPlan.Controls.Add(Me.txtSmsMoney)
        Me.pnlUserPlan.Controls.Add(Me.Label32)
        Me.pnlUserPlan.Controls.Add(Me.lblHeadUserPrice)
        Me.pnlUserPlan.Controls.Add(Me.Label18)
        Me.pnlUserPlan.Controls.Add(Me.Label24)
        Me.pnlUserPlan.Controls.Add(Me.Label25)
        Me.pnlUserPlan.Controls.Add(Me.Label26)
        Me.pnlUserPlan.Controls.Add(Me.Label28)
        Me.pnlUserPlan.Controls.Add(Me.Label39)
        Me.pnlUserPlan.fnSetDiameter = 0
        Me.pnlUserPlan.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.pnlUserPlan.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.pnlUserPlan.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.pnlUserPlan.Location = New System.Drawing.Point(208, 8)
        Me.pnlUserPlan.Name = "pnlUserPlan"
        Me.pnlUserPlan.Size = New System.Drawing.Size(696, 496)
        Me.pnlUserPlan.TabIndex = 59
        Me.pnlUserPlan.Visible = False
        '
        'btnMoneyRecharge
        '
        Me.btnMoneyRecharge.ForeColor = System.Drawing.Color.Black
        Me.btnMoneyRecharge.Location = New System.Drawing.Point(256, 272)
        Me.btnMoneyRecharge.Name = "btnMoneyRecharge"
        Me.btnMoneyRecharge.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.DefaultWhite
        Me.btnMoneyRecharge.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMoneyRecharge.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMoneyRecharge.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMoneyRecharge.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMoneyRecharge.SetFocusMark = True
        Me.btnMoneyRecharge.SetImageXGap = 0
        Me.btnMoneyRecharge.SetImageYGap = 0
        Me.btnMoneyRecharge.SetLeftRounding = True
        Me.btnMoneyRecharge.SetOnOff = True
        Me.btnMoneyRecharge.SetRightRounding = True
        Me.btnMoneyRecharge.SetSubTextMode = False
        Me.btnMoneyRecharge.SetXGap = 0
        Me.btnMoneyRecharge.SetYGap = 0
        Me.btnMoneyRecharge.Size = New System.Drawing.Size(104, 24)
        Me.btnMoneyRecharge.TabIndex = 64
        Me.btnMoneyRecharge.Text = "잔액 충전"
        Me.btnMoneyRecharge.UseVisualStyleBackColor = True
        '
        'btnMemberRelease
        '
        Me.btnMemberRelease.ForeColor = System.Drawing.Color.Black
        Me.btnMemberRelease.Location = New System.Drawing.Point(256, 96)
        Me.btnMemberRelease.Name = "btnMemberRelease"
        Me.btnMemberRelease.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.DefaultWhite
        Me.btnMemberRelease.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMemberRelease.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMemberRelease.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMemberRelease.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMemberRelease.SetFocusMark = True
        Me.btnMemberRelease.SetImageXGap = 0
        Me.btnMemberRelease.SetImageYGap = 0
        Me.btnMemberRelease.SetLeftRounding = True
        Me.btnMemberRelease.SetOnOff = True
        Me.btnMemberRelease.SetRightRounding = True
        Me.btnMemberRelease.SetSubTextMode = False
        Me.btnMemberRelease.SetXGap = 0
        Me.btnMemberRelease.SetYGap = 0
        Me.btnMemberRelease.Size = New System.Drawing.Size(104, 24)
        Me.btnMemberRelease.TabIndex = 63
        Me.btnMemberRelease.Text = "한도 추가"
        Me.btnMemberRelease.UseVisualStyleBackColor = True
        '
        'btnLimitDate
        '
        Me.btnLimitDate.ForeColor = System.Drawing.Color.Black
        Me.btnLimitDate.Location = New System.Drawing.Point(256, 128)
        Me.btnLimitDate.Name = "btnLimitDate"
        Me.btnLimitDate.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.DefaultWhite
        Me.btnLimitDate.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnLimitDate.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnLimitDate.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnLimitDate.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnLimitDate.SetFocusMark = True
        Me.btnLimitDate.SetImageXGap = 0
        Me.btnLimitDate.SetImageYGap = 0
        Me.btnLimitDate.SetLeftRounding = True
        Me.btnLimitDate.SetOnOff = True
        Me.btnLimitDate.SetRightRounding = True
        Me.btnLimitDate.SetSubTextMode = False
        Me.btnLimitDate.SetXGap = 0
        Me.btnLimitDate.SetYGap = 0
        Me.btnLimitDate.Size = New System.Drawing.Size(104, 24)
        Me.btnLimitDate.TabIndex = 62
        Me.btnLimitDate.Text = "기간 연장"
        Me.btnLimitDate.UseVisualStyleBackColor = True
        '
        'txtTalkImg
        '
        Me.txtTalkImg.BackColor = System.Drawing.Color.White
        Me.txtTalkImg.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtTalkImg.ForeColor = System.Drawing.Color.Black
        Me.txtTalkImg.Location = New System.Drawing.Point(368, 448)
        Me.txtTalkImg.MaxLength = 10
        Me.txtTalkImg.Name = "txtTalkImg"
        Me.txtTalkImg.ReadOnly = True
        Me.txtTalkImg.SetBackColor = System.Drawing.Color.White
        Me.txtTalkImg.SetBackColorChange = False
        Me.txtTalkImg.SetEnterToTabTF = False
        Me.txtTalkImg.SetForeColor = System.Drawing.Color.Black
        Me.txtTalkImg.SetInputAutoComma = False
        Me.txtTalkImg.SetInputDecimalPoint = False
        Me.txtTalkImg.SetInputMinus = False
        Me.txtTalkImg.SetInputNumber = False
        Me.txtTalkImg.SetInputPlus = False
        Me.txtTalkImg.Size = New System.Drawing.Size(128, 25)
        Me.txtTalkImg.TabIndex = 61
        Me.txtTalkImg.TabStop = False
        Me.txtTalkImg.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTalkImg.TextDefault = ""
        '
        'Label53
        '
        Me.Label53.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label53.ForeColor = System.Drawing.Color.DimGray
        Me.Label53.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label53.Location = New System.Drawing.Point(256, 448)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(104, 24)
        Me.Label53.TabIndex = 60
        Me.Label53.Text = "친구톡-이미지"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtSumPrice
        '
        Me.txtSumPrice.BackColor = System.Drawing.Color.White
        Me.txtSumPrice.ForeColor = System.Drawing.Color.Black
        Me.txtSumPrice.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSumPrice.Location = New System.Drawing.Point(120, 224)
        Me.txtSumPrice.MaxLength = 10
        Me.txtSumPrice.Name = "txtSumPrice"
        Me.txtSumPrice.ReadOnly = True
        Me.txtSumPrice.SetBackColor = System.Drawing.Color.White
        Me.txtSumPrice.SetBackColorChange = False
        Me.txtSumPrice.SetEnterToTabTF = False
        Me.txtSumPrice.SetForeColor = System.Drawing.Color.Black
        Me.txtSumPrice.SetInputAutoComma = False
        Me.txtSumPrice.SetInputDecimalPoint = False
        Me.txtSumPrice.SetInputMinus = False
        Me.txtSumPrice.SetInputNumber = True
        Me.txtSumPrice.SetInputPlus = False
        Me.txtSumPrice.Size = New System.Drawing.Size(128, 25)
        Me.txtSumPrice.TabIndex = 59
        Me.txtSumPrice.TabStop = False
        Me.txtSumPrice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSumPrice.TextDefault = ""
        '
        'txtHeadUserPrice
        '
        Me.txtHeadUserPrice.BackColor = System.Drawing.Color.White
        Me.txtHeadUserPrice.ForeColor = System.Drawing.Color.Black
        Me.txtHeadUserPrice.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtHeadUserPrice.Location = New System.Drawing.Point(120, 192)
        Me.txtHeadUserPrice.MaxLength = 10
        Me.txtHeadUserPrice.Name = "txtHeadUserPrice"
        Me.txtHeadUserPrice.ReadOnly = True
        Me.txtHeadUserPrice.SetBackColor = System.Drawing.Color.White
        Me.txtHeadUserPrice.SetBackColorChange = False
        Me.txtHeadUserPrice.SetEnterToTabTF = False
        Me.txtHeadUserPrice.SetForeColor = System.Drawing.Color.Black
        Me.txtHeadUserPrice.SetInputAutoComma = False
        Me.txtHeadUserPrice.SetInputDecimalPoint = False
        Me.txtHeadUserPrice.SetInputMinus = False
        Me.txtHeadUserPrice.SetInputNumber = True
        Me.txtHeadUserPrice.SetInputPlus = False
        Me.txtHeadUserPrice.Size = New System.Drawing.Size(128, 25)
        Me.txtHeadUserPrice.TabIndex = 58
        Me.txtHeadUserPrice.TabStop = False
        Me.txtHeadUserPrice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtHeadUserPrice.TextDefault = ""
        '
        'txtMonthPrice
        '
        Me.txtMonthPrice.BackColor = System.Drawing.Color.White
        Me.txtMonthPrice.ForeColor = System.Drawing.Color.Black
        Me.txtMonthPrice.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtMonthPrice.Location = New System.Drawing.Point(120, 160)
        Me.txtMonthPrice.MaxLength = 10
        Me.txtMonthPrice.Name = "txtMonthPrice"
        Me.txtMonthPrice.ReadOnly = True
        Me.txtMonthPrice.SetBackColor = System.Drawing.Color.White
        Me.txtMonthPrice.SetBackColorChange = False
        Me.txtMonthPrice.SetEnterToTabTF = False
        Me.txtMonthPrice.SetForeColor = System.Drawing.Color.Black
        Me.txtMonthPrice.SetInputAutoComma = False
        Me.txtMonthPrice.SetInputDecimalPoint = False
        Me.txtMonthPrice.SetInputMinus = False
        Me.txtMonthPrice.SetInputNumber = True
        Me.txtMonthPrice.SetInputPlus = False
        Me.txtMonthPrice.Size = New System.Drawing.Size(128, 25)
        Me.txtMonthPrice.TabIndex = 57
        Me.txtMonthPrice.TabStop = False
        Me.txtMonthPrice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtMonthPrice.TextDefault = ""
        '
        'txtCurrentDate
        '
        Me.txtCurrentDate.BackColor = System.Drawing.Color.White
        Me.txtCurrentDate.ForeColor = System.Drawing.Color.Black
        Me.txtCurrentDate.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtCurrentDate.Location = New System.Drawing.Point(120, 128)
        Me.txtCurrentDate.MaxLength = 10
        Me.txtCurrentDate.Name = "txtCurrentDate"
        Me.txtCurrentDate.ReadOnly = True
        Me.txtCurrentDate.SetBackColor = System.Drawing.Color.White
        Me.txtCurrentDate.SetBackColorChange = False
        Me.txtCurrentDate.SetEnterToTabTF = False
        Me.txtCurrentDate.SetForeColor = System.Drawing.Color.Black
        Me.txtCurrentDate.SetInputAutoComma = False
        Me.txtCurrentDate.SetInputDecimalPoint = False
        Me.txtCurrentDate.SetInputMinus = False
        Me.txtCurrentDate.SetInputNumber = True
        Me.txtCurrentDate.SetInputPlus = False
        Me.txtCurrentDate.Size = New System.Drawing.Size(128, 25)
        Me.txtCurrentDate.TabIndex = 56
        Me.txtCurrentDate.TabStop = False
        Me.txtCurrentDate.TextDefault = ""
        '
        'txtLimitPriceName
        '
        Me.txtLimitPriceName.BackColor = System.Drawing.Color.White
        Me.txtLimitPriceName.ForeColor = System.Drawing.Color.Black
        Me.txtLimitPriceName.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtLimitPriceName.Location = New System.Drawing.Point(120, 96)
        Me.txtLimitPriceName.MaxLength = 10
        Me.txtLimitPriceName.Name = "txtLimitPriceName"
        Me.txtLimitPriceName.ReadOnly = True
        Me.txtLimitPriceName.SetBackColor = System.Drawing.Color.White
        Me.txtLimitPriceName.SetBackColorChange = False
        Me.txtLimitPriceName.SetEnterToTabTF = False
        Me.txtLimitPriceName.SetForeColor = System.Drawing.Color.Black
        Me.txtLimitPriceName.SetInputAutoComma = False
        Me.txtLimitPriceName.SetInputDecimalPoint = False
        Me.txtLimitPriceName.SetInputMinus = False
        Me.txtLimitPriceName.SetInputNumber = True
        Me.txtLimitPriceName.SetInputPlus = False
        Me.txtLimitPriceName.Size = New System.Drawing.Size(128, 25)
        Me.txtLimitPriceName.TabIndex = 55
        Me.txtLimitPriceName.TabStop = False
        Me.txtLimitPriceName.TextDefault = ""
        '
        'txtPriceName
        '
        Me.txtPriceName.BackColor = System.Drawing.Color.White
        Me.txtPriceName.ForeColor = System.Drawing.Color.Black
        Me.txtPriceName.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtPriceName.Location = New System.Drawing.Point(120, 64)
        Me.txtPriceName.MaxLength = 10
        Me.txtPriceName.Name = "txtPriceName"
        Me.txtPriceName.ReadOnly = True
        Me.txtPriceName.SetBackColor = System.Drawing.Color.White
        Me.txtPriceName.SetBackColorChange = False
        Me.txtPriceName.SetEnterToTabTF = False
        Me.txtPriceName.SetForeColor = System.Drawing.Color.Black
        Me.txtPriceName.SetInputAutoComma = False
        Me.txtPriceName.SetInputDecimalPoint = False
        Me.txtPriceName.SetInputMinus = False
        Me.txtPriceName.SetInputNumber = True
        Me.txtPriceName.SetInputPlus = False
        Me.txtPriceName.Size = New System.Drawing.Size(128, 25)
        Me.txtPriceName.TabIndex = 54
        Me.txtPriceName.TabStop = False
        Me.txtPriceName.TextDefault = ""
        '
        'Label55
        '
        Me.Label55.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label55.ForeColor = System.Drawing.Color.DimGray
        Me.Label55.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label55.Location = New System.Drawing.Point(8, 224)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(104, 24)
        Me.Label55.TabIndex = 53
        Me.Label55.Text = "합계 이용료"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtSmsMoneyService
        '
        Me.txtSmsMoneyService.BackColor = System.Drawing.Color.White
        Me.txtSmsMoneyService.ForeColor = System.Drawing.Color.Black
        Me.txtSmsMoneyService.Location = New System.Drawing.Point(368, 304)
        Me.txtSmsMoneyService.MaxLength = 10
        Me.txtSmsMoneyService.Name = "txtSmsMoneyService"
        Me.txtSmsMoneyService.ReadOnly = True
        Me.txtSmsMoneyService.SetBackColor = System.Drawing.Color.White
        Me.txtSmsMoneyService.SetBackColorChange = False
        Me.txtSmsMoneyService.SetEnterToTabTF = False
        Me.txtSmsMoneyService.SetForeColor = System.Drawing.Color.Black
        Me.txtSmsMoneyService.SetInputAutoComma = False
        Me.txtSmsMoneyService.SetInputDecimalPoint = False
        Me.txtSmsMoneyService.SetInputMinus = False
        Me.txtSmsMoneyService.SetInputNumber = False
        Me.txtSmsMoneyService.SetInputPlus = False
        Me.txtSmsMoneyService.Size = New System.Drawing.Size(128, 25)
        Me.txtSmsMoneyService.TabIndex = 52
        Me.txtSmsMoneyService.TabStop = False
        Me.txtSmsMoneyService.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSmsMoneyService.TextDefault = ""
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.Color.LightYellow
        Me.Label33.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.Black
        Me.Label33.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label33.Location = New System.Drawing.Point(368, 352)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(128, 24)
        Me.Label33.TabIndex = 41
        Me.Label33.Text = "카카오톡"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.Color.Honeydew
        Me.Label34.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.Black
        Me.Label34.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label34.Location = New System.Drawing.Point(120, 352)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(128, 24)
        Me.Label34.TabIndex = 40
        Me.Label34.Text = "문자"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtTalkF
        '
        Me.txtTalkF.BackColor = System.Drawing.Color.White
        Me.txtTalkF.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtTalkF.ForeColor = System.Drawing.Color.Black
        Me.txtTalkF.Location = New System.Drawing.Point(368, 416)
        Me.txtTalkF.MaxLength = 10
        Me.txtTalkF.Name = "txtTalkF"
        Me.txtTalkF.ReadOnly = True
        Me.txtTalkF.SetBackColor = System.Drawing.Color.White
        Me.txtTalkF.SetBackColorChange = False
        Me.txtTalkF.SetEnterToTabTF = False
        Me.txtTalkF.SetForeColor = System.Drawing.Color.Black
        Me.txtTalkF.SetInputAutoComma = False
        Me.txtTalkF.SetInputDecimalPoint = False
        Me.txtTalkF.SetInputMinus = False
        Me.txtTalkF.SetInputNumber = False
        Me.txtTalkF.SetInputPlus = False
        Me.txtTalkF.Size = New System.Drawing.Size(128, 25)
        Me.txtTalkF.TabIndex = 49
        Me.txtTalkF.TabStop = False
        Me.txtTalkF.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTalkF.TextDefault = ""
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label36.ForeColor = System.Drawing.Color.DimGray
        Me.Label36.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label36.Location = New System.Drawing.Point(256, 416)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(104, 24)
        Me.Label36.TabIndex = 48
        Me.Label36.Text = "친구톡-텍스트"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtTalk
        '
        Me.txtTalk.BackColor = System.Drawing.Color.White
        Me.txtTalk.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtTalk.ForeColor = System.Drawing.Color.Black
        Me.txtTalk.Location = New System.Drawing.Point(368, 384)
        Me.txtTalk.MaxLength = 10
        Me.txtTalk.Name = "txtTalk"
        Me.txtTalk.ReadOnly = True
        Me.txtTalk.SetBackColor = System.Drawing.Color.White
        Me.txtTalk.SetBackColorChange = False
        Me.txtTalk.SetEnterToTabTF = False
        Me.txtTalk.SetForeColor = System.Drawing.Color.Black
        Me.txtTalk.SetInputAutoComma = False
        Me.txtTalk.SetInputDecimalPoint = False
        Me.txtTalk.SetInputMinus = False
        Me.txtTalk.SetInputNumber = False
        Me.txtTalk.SetInputPlus = False
        Me.txtTalk.Size = New System.Drawing.Size(128, 25)
        Me.txtTalk.TabIndex = 45
        Me.txtTalk.TabStop = False
        Me.txtTalk.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTalk.TextDefault = ""
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label38.ForeColor = System.Drawing.Color.DimGray
        Me.Label38.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label38.Location = New System.Drawing.Point(256, 384)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(104, 24)
        Me.Label38.TabIndex = 44
        Me.Label38.Text = "알림톡"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMms
        '
        Me.txtMms.BackColor = System.Drawing.Color.White
        Me.txtMms.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtMms.ForeColor = System.Drawing.Color.Black
        Me.txtMms.Location = New System.Drawing.Point(120, 448)
        Me.txtMms.MaxLength = 10
        Me.txtMms.Name = "txtMms"
        Me.txtMms.ReadOnly = True
        Me.txtMms.SetBackColor = System.Drawing.Color.White
        Me.txtMms.SetBackColorChange = False
        Me.txtMms.SetEnterToTabTF = False
        Me.txtMms.SetForeColor = System.Drawing.Color.Black
        Me.txtMms.SetInputAutoComma = False
        Me.txtMms.SetInputDecimalPoint = False
        Me.txtMms.SetInputMinus = False
        Me.txtMms.SetInputNumber = False
        Me.txtMms.SetInputPlus = False
        Me.txtMms.Size = New System.Drawing.Size(128, 25)
        Me.txtMms.TabIndex = 51
        Me.txtMms.TabStop = False
        Me.txtMms.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtMms.TextDefault = ""
        '
        'Label43
        '
        Me.Label43.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label43.ForeColor = System.Drawing.Color.DimGray
        Me.Label43.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label43.Location = New System.Drawing.Point(8, 448)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(104, 24)
        Me.Label43.TabIndex = 50
        Me.Label43.Text = "MMS"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtLms
        '
        Me.txtLms.BackColor = System.Drawing.Color.White
        Me.txtLms.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtLms.ForeColor = System.Drawing.Color.Black
        Me.txtLms.Location = New System.Drawing.Point(120, 416)
        Me.txtLms.MaxLength = 10
        Me.txtLms.Name = "txtLms"
        Me.txtLms.ReadOnly = True
        Me.txtLms.SetBackColor = System.Drawing.Color.White
        Me.txtLms.SetBackColorChange = False
        Me.txtLms.SetEnterToTabTF = False
        Me.txtLms.SetForeColor = System.Drawing.Color.Black
        Me.txtLms.SetInputAutoComma = False
        Me.txtLms.SetInputDecimalPoint = False
        Me.txtLms.SetInputMinus = False
        Me.txtLms.SetInputNumber = False
        Me.txtLms.SetInputPlus = False
        Me.txtLms.Size = New System.Drawing.Size(128, 25)
        Me.txtLms.TabIndex = 47
        Me.txtLms.TabStop = False
        Me.txtLms.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtLms.TextDefault = ""
        '
        'Label49
        '
        Me.Label49.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label49.ForeColor = System.Drawing.Color.DimGray
        Me.Label49.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label49.Location = New System.Drawing.Point(8, 416)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(104, 24)
        Me.Label49.TabIndex = 46
        Me.Label49.Text = "LMS"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtSms
        '
        Me.txtSms.BackColor = System.Drawing.Color.White
        Me.txtSms.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtSms.ForeColor = System.Drawing.Color.Black
        Me.txtSms.Location = New System.Drawing.Point(120, 384)
        Me.txtSms.MaxLength = 10
        Me.txtSms.Name = "txtSms"
        Me.txtSms.ReadOnly = True
        Me.txtSms.SetBackColor = System.Drawing.Color.White
        Me.txtSms.SetBackColorChange = False
        Me.txtSms.SetEnterToTabTF = False
        Me.txtSms.SetForeColor = System.Drawing.Color.Black
        Me.txtSms.SetInputAutoComma = False
        Me.txtSms.SetInputDecimalPoint = False
        Me.txtSms.SetInputMinus = False
        Me.txtSms.SetInputNumber = False
        Me.txtSms.SetInputPlus = False
        Me.txtSms.Size = New System.Drawing.Size(128, 25)
        Me.txtSms.TabIndex = 43
        Me.txtSms.TabStop = False
        Me.txtSms.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSms.TextDefault = ""
        '
        'Label52
        '
        Me.Label52.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label52.ForeColor = System.Drawing.Color.DimGray
        Me.Label52.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label52.Location = New System.Drawing.Point(8, 384)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(104, 24)
        Me.Label52.TabIndex = 42
        Me.Label52.Text = "SMS"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RcDottedLine3
        '
        Me.RcDottedLine3.BackColor = System.Drawing.Color.Transparent
        Me.RcDottedLine3.BackgroundImage = CType(resources.GetObject("RcDottedLine3.BackgroundImage"), System.Drawing.Image)
        Me.RcDottedLine3.Location = New System.Drawing.Point(8, 336)
        Me.RcDottedLine3.Name = "RcDottedLine3"
        Me.RcDottedLine3.Size = New System.Drawing.Size(680, 9)
        Me.RcDottedLine3.TabIndex = 39
        Me.RcDottedLine3.TabStop = False
        '
        'RcDottedLine1
        '
        Me.RcDottedLine1.BackColor = System.Drawing.Color.Transparent
        Me.RcDottedLine1.BackgroundImage = CType(resources.GetObject("RcDottedLine1.BackgroundImage"), System.Drawing.Image)
        Me.RcDottedLine1.Location = New System.Drawing.Point(8, 256)
        Me.RcDottedLine1.Name = "RcDottedLine1"
        Me.RcDottedLine1.Size = New System.Drawing.Size(680, 9)
        Me.RcDottedLine1.TabIndex = 38
        Me.RcDottedLine1.TabStop = False
        '
        'lblSmsMoneyService
        '
        Me.lblSmsMoneyService.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblSmsMoneyService.ForeColor = System.Drawing.Color.DimGray
        Me.lblSmsMoneyService.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSmsMoneyService.Location = New System.Drawing.Point(256, 304)
        Me.lblSmsMoneyService.Name = "lblSmsMoneyService"
        Me.lblSmsMoneyService.Size = New System.Drawing.Size(104, 24)
        Me.lblSmsMoneyService.TabIndex = 37
        Me.lblSmsMoneyService.Text = "서비스성"
        Me.lblSmsMoneyService.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtSmsMoneyPay
        '
        Me.txtSmsMoneyPay.BackColor = System.Drawing.Color.White
        Me.txtSmsMoneyPay.ForeColor = System.Drawing.Color.Black
        Me.txtSmsMoneyPay.Location = New System.Drawing.Point(120, 304)
        Me.txtSmsMoneyPay.MaxLength = 10
        Me.txtSmsMoneyPay.Name = "txtSmsMoneyPay"
        Me.txtSmsMoneyPay.ReadOnly = True
        Me.txtSmsMoneyPay.SetBackColor = System.Drawing.Color.White
        Me.txtSmsMoneyPay.SetBackColorChange = False
        Me.txtSmsMoneyPay.SetEnterToTabTF = False
        Me.txtSmsMoneyPay.SetForeColor = System.Drawing.Color.Black
        Me.txtSmsMoneyPay.SetInputAutoComma = False
        Me.txtSmsMoneyPay.SetInputDecimalPoint = False
        Me.txtSmsMoneyPay.SetInputMinus = False
        Me.txtSmsMoneyPay.SetInputNumber = False
        Me.txtSmsMoneyPay.SetInputPlus = False
        Me.txtSmsMoneyPay.Size = New System.Drawing.Size(128, 25)
        Me.txtSmsMoneyPay.TabIndex = 36
        Me.txtSmsMoneyPay.TabStop = False
        Me.txtSmsMoneyPay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSmsMoneyPay.TextDefault = ""
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label30.ForeColor = System.Drawing.Color.DimGray
        Me.Label30.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label30.Location = New System.Drawing.Point(8, 304)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(104, 24)
        Me.Label30.TabIndex = 35
        Me.Label30.Text = "현금성"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtSmsMoney
        '
        Me.txtSmsMoney.BackColor = System.Drawing.Color.White
        Me.txtSmsMoney.ForeColor = System.Drawing.Color.Black
        Me.txtSmsMoney.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSmsMoney.Location = New System.Drawing.Point(120, 272)
        Me.txtSmsMoney.MaxLength = 10
        Me.txtSmsMoney.Name = "txtSmsMoney"
        Me.txtSmsMoney.ReadOnly = True
        Me.txtSmsMoney.SetBackColor = System.Drawing.Color.White
        Me.txtSmsMoney.SetBackColorChange = False
        Me.txtSmsMoney.SetEnterToTabTF = False
        Me.txtSmsMoney.SetForeColor = System.Drawing.Color.Black
        Me.txtSmsMoney.SetInputAutoComma = False
        Me.txtSmsMoney.SetInputDecimalPoint = False
        Me.txtSmsMoney.SetInputMinus = False
        Me.txtSmsMoney.SetInputNumber = True
        Me.txtSmsMoney.SetInputPlus = False
        Me.txtSmsMoney.Size = New System.Drawing.Size(128, 25)
        Me.txtSmsMoney.TabIndex = 34
        Me.txtSmsMoney.TabStop = False
        Me.txtSmsMoney.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSmsMoney.TextDefault = ""
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label32.ForeColor = System.Drawing.Color.DimGray
        Me.Label32.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label32.Location = New System.Drawing.Point(8, 272)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(104, 24)
        Me.Label32.TabIndex = 33
        Me.Label32.Text = "현재 잔액"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblHeadUserPrice
        '
        Me.lblHeadUserPrice.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblHeadUserPrice.ForeColor = System.Drawing.Color.DimGray
        Me.lblHeadUserPrice.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblHeadUserPrice.Location = New System.Drawing.Point(8, 192)
        Me.lblHeadUserPrice.Name = "lblHeadUserPrice"
        Me.lblHeadUserPrice.Size = New System.Drawing.Size(104, 24)
        Me.lblHeadUserPrice.TabIndex = 31
        Me.lblHeadUserPrice.Text = "멀티 이용료"
        Me.lblHeadUserPrice.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label18.ForeColor = System.Drawing.Color.DimGray
        Me.Label18.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label18.Location = New System.Drawing.Point(8, 160)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(104, 24)
        Me.Label18.TabIndex = 27
        Me.Label18.Text = "기본 이용료"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label24.ForeColor = System.Drawing.Color.DimGray
        Me.Label24.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label24.Location = New System.Drawing.Point(8, 96)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(104, 24)
        Me.Label24.TabIndex = 23
        Me.Label24.Text = "회원 제한"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label25.ForeColor = System.Drawing.Color.DimGray
        Me.Label25.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label25.Location = New System.Drawing.Point(8, 64)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(104, 24)
        Me.Label25.TabIndex = 21
        Me.Label25.Text = "플랜"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label26.ForeColor = System.Drawing.Color.DimGray
        Me.Label26.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label26.Location = New System.Drawing.Point(8, 128)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(104, 24)
        Me.Label26.TabIndex = 25
        Me.Label26.Text = "이용 기간"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.DimGray
        Me.Label28.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label28.Location = New System.Drawing.Point(8, 32)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(680, 23)
        Me.Label28.TabIndex = 1
        Me.Label28.Text = "현재 가입하신 고객님의 이용 정보입니다."
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label39
        '
        Me.Label39.BackColor = System.Drawing.Color.Transparent
        Me.Label39.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label39.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label39.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label39.Location = New System.Drawing.Point(8, 8)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(680, 23)
        Me.Label39.TabIndex = 0
        Me.Label39.Text = "이용 정보"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmConfigMyPage
        '
        Me.ClientSize = New System.Drawing.Size(912, 552)
        Me.Controls.Add(Me.ProgressBar)
        Me.Controls.Add(Me.lvConfig)
        Me.Controls.Add(Me.pnlUserPlan)
        Me.Controls.Add(Me.pnlCompanyInfo)
        Me.Controls.Add(Me.pnlSecurity)
        Me.Controls.Add(Me.pnlConfigAutoPush)
        Me.Controls.Add(Me.pnlUserPayment)
        Me.Controls.Add(Me.pnlShopInfo)
        Me.Controls.Add(Me.pnlHeadCompanyTF)
        Me.Controls.Add(Me.pnlUserInfo)
        Me.Name = "frmConfigMyPage"
        Me.Text = "마이 페이지"
        Me.Controls.SetChildIndex(Me.pnlUserInfo, 0)
        Me.Controls.SetChildIndex(Me.pnlHeadCompanyTF, 0)
        Me.Controls.SetChildIndex(Me.pnlShopInfo, 0)
        Me.Controls.SetChildIndex(Me.pnlUserPayment, 0)
        Me.Controls.SetChildIndex(Me.pnlConfigAutoPush, 0)
        Me.Controls.SetChildIndex(Me.pnlSecurity, 0)
        Me.Controls.SetChildIndex(Me.pnlCompanyInfo, 0)
        Me.Controls.SetChildIndex(Me.pnlUserPlan, 0)
        Me.Controls.SetChildIndex(Me.lvConfig, 0)
        Me.Controls.SetChildIndex(Me.ProgressBar, 0)
        Me.Controls.SetChildIndex(Me.pnlMain, 0)
        Me.Controls.SetChildIndex(Me.btnOk, 0)
        Me.Controls.SetChildIndex(Me.btnCancel, 0)
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlUserInfo.ResumeLayout(False)
        Me.pnlUserInfo.PerformLayout()
        Me.pnlShopInfo.ResumeLayout(False)
        Me.pnlUserPayment.ResumeLayout(False)
        Me.pnlSecurity.ResumeLayout(False)
        Me.pnlCompanyInfo.ResumeLayout(False)
        Me.pnlCompanyInfo.PerformLayout()
        Me.pnlConfigAutoPush.ResumeLayout(False)
        Me.pnlHeadCompanyTF.ResumeLayout(False)
        Me.RiverPanel2.ResumeLayout(False)
        Me.pnlAutoMessage.ResumeLayout(False)
        Me.pnlUserPlan.ResumeLayout(False)
        Me.pnlUserPlan.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
