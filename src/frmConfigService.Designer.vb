Partial Class frmConfigService
    Inherits frm00ShowDialog

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmConfigService))
        Me.pnlInnoPay = New RiverControl.RiverPanel()
        Me.btnCopy = New RiverControl.RiverButton()
        Me.RcCommentLabel3 = New RiverControl.rcCommentLabel()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.RiverTextBox4 = New RiverControl.RiverTextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.RiverTextBox3 = New RiverControl.RiverTextBox()
        Me.txtNotiUrl = New RiverControl.RiverTextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.RcDottedLine1 = New RiverControl.rcDottedLine()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.txtInnoPayErrorText = New System.Windows.Forms.Label()
        Me.btnInnoPayReg = New RiverControl.RiverButton()
        Me.btnInnoPayAdmin = New RiverControl.RiverButton()
        Me.btnInnoPayService = New RiverControl.RiverButton()
        Me.btnInnoPayMerchantAddReq = New RiverControl.RiverButton()
        Me.txtInnoPayStatus = New System.Windows.Forms.Label()
        Me.Label140 = New System.Windows.Forms.Label()
        Me.Label141 = New System.Windows.Forms.Label()
        Me.Label143 = New System.Windows.Forms.Label()
        Me.pnlKsCat = New RiverControl.RiverPanel()
        Me.RcCommentLabel4 = New RiverControl.rcCommentLabel()
        Me.txtKsVatEmail = New RiverControl.RiverTextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.btnPrintPaperReq = New RiverControl.RiverButton()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.txtKsCatErrText = New System.Windows.Forms.Label()
        Me.btnKsNetMyJangbu = New RiverControl.RiverButton()
        Me.btnKsNetReg = New RiverControl.RiverButton()
        Me.txtKsCatStatus = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.txtKsCatIp = New RiverControl.RiverTextBox()
        Me.txtKsCatPort = New RiverControl.RiverTextBox()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.cboKsCatId = New RiverControl.RiverCombo()
        Me.btnKsNetBuy = New RiverControl.RiverButton()
        Me.chkKsCatUseTF = New RiverControl.rcCheckBox()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.pnlCid = New RiverControl.RiverPanel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.chkSmsAlertTF = New RiverControl.rcCheckBox()
        Me.chkSmsSoundTF = New RiverControl.rcCheckBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.chkCallAlertTF = New RiverControl.rcCheckBox()
        Me.chkCallMemberTF = New RiverControl.rcCheckBox()
        Me.chkCallPopupTF = New RiverControl.rcCheckBox()
        Me.RcCommentLabel2 = New RiverControl.rcCommentLabel()
        Me.RcCommentLabel1 = New RiverControl.rcCommentLabel()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.btnShowKtJoin = New RiverControl.RiverButton()
        Me.txtCidId = New RiverControl.RiverTextBox()
        Me.lblCidId = New System.Windows.Forms.Label()
        Me.cboCidAlertTime = New RiverControl.RiverCombo()
        Me.txtCidPwd = New RiverControl.RiverTextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblCidPwd = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.btnShowLGU = New RiverControl.RiverButton()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.chkViewAlertTF = New RiverControl.rcCheckBox()
        Me.chkViewMemberTF = New RiverControl.rcCheckBox()
        Me.pnlKtHelp = New System.Windows.Forms.Panel()
        Me.txtCidHelp = New System.Windows.Forms.Label()
        Me.cboCidDiv = New RiverControl.RiverCombo()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnTestLogin = New RiverControl.RiverButton()
        Me.chkViewPopupTF = New RiverControl.rcCheckBox()
        Me.btnKtPwdFind = New RiverControl.RiverButton()
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.chkMissCallPushTF = New RiverControl.rcCheckBox()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.btnUnRegSmsImage = New RiverControl.RiverButton()
        Me.txtUnRegSmsImage = New RiverControl.RiverTextBox()
        Me.cboUnRegSmsNumber = New RiverControl.RiverCombo()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.chkUnRegSmsSendTF = New RiverControl.rcCheckBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.txtUnRegSmsMessage = New RiverControl.RiverTextBox()
        Me.tabMultiCid = New System.Windows.Forms.TabPage()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.txtMultiCidHelp = New System.Windows.Forms.Label()
        Me.chkMultiCidTF = New RiverControl.rcCheckBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.lvConfig = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.imgConfigType = New System.Windows.Forms.ImageList(Me.components)
        Me.pnlETax = New RiverControl.RiverPanel()
        Me.RcCommentLabel12 = New RiverControl.rcCommentLabel()
        Me.txtETaxStatus = New System.Windows.Forms.Label()
        Me.RcCommentLabel11 = New RiverControl.rcCommentLabel()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.btnETaxSignReg = New RiverControl.RiverButton()
        Me.chkETaxUseTF = New RiverControl.rcCheckBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.pnlEmail = New RiverControl.RiverPanel()
        Me.RcCommentLabel5 = New RiverControl.rcCommentLabel()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.txtEmailSender = New RiverControl.RiverTextBox()
        Me.lblSmtpHelp = New RiverControl.rcCommentLabel()
        Me.chkSmtpSslTF = New RiverControl.rcCheckBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.txtSmtpPort = New RiverControl.RiverTextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.txtSmtpServer = New RiverControl.RiverTextBox()
        Me.lblSmtpIdHelp = New RiverControl.rcCommentLabel()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.btnEmailTest = New RiverControl.RiverButton()
        Me.cboEmailServer = New RiverControl.RiverCombo()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.btnEmailHelp = New RiverControl.RiverButton()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.txtEmailPwd = New RiverControl.RiverTextBox()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.txtEmailId = New RiverControl.RiverTextBox()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.pnlRecordOn = New RiverControl.RiverPanel()
        Me.RcCommentLabel15 = New RiverControl.rcCommentLabel()
        Me.txtRecordOnPath = New RiverControl.RiverTextBox()
        Me.btnRecordOnPath = New RiverControl.RiverButton()
        Me.btnRecordOnService = New RiverControl.RiverButton()
        Me.btnRecordOnApply = New RiverControl.RiverButton()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.txtRecordOnStatus = New System.Windows.Forms.Label()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.pnlBaroErp = New RiverControl.RiverPanel()
        Me.lblBanner = New System.Windows.Forms.Label()
        Me.RcCommentLabel24 = New RiverControl.rcCommentLabel()
        Me.RcCommentLabel18 = New RiverControl.rcCommentLabel()
        Me.RcCommentLabel17 = New RiverControl.rcCommentLabel()
        Me.txtBaroErpPwd = New RiverControl.RiverTextBox()
        Me.txtBaroErpId = New RiverControl.RiverTextBox()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.btnBaroErpHelp = New RiverControl.RiverButton()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.pnlIcReader = New RiverControl.RiverPanel()
        Me.txtKaCatModel = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.btnKsCatManual = New RiverControl.RiverButton()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.btnKsCatDownload = New RiverControl.RiverButton()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.RcDottedLine2 = New RiverControl.rcDottedLine()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.RcDottedLine3 = New RiverControl.rcDottedLine()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlInnoPay.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.pnlKsCat.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.pnlCid.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.pnlKtHelp.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.tabMultiCid.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.pnlETax.SuspendLayout()
        Me.pnlEmail.SuspendLayout()
        Me.pnlRecordOn.SuspendLayout()
        Me.pnlBaroErp.SuspendLayout()
        Me.pnlIcReader.SuspendLayout()
        Me.SuspendLayout()
        'btnCancel
        Me.btnCancel.Location = New System.Drawing.Point(800, 512)
        'btnOk
        Me.btnOk.Location = New System.Drawing.Point(688, 512)
        'pnlMain
        Me.pnlMain.Location = New System.Drawing.Point(8, 536)
        Me.pnlMain.Size = New System.Drawing.Size(208, 8)
        Me.pnlMain.Visible = False
        'pnlInnoPay
        Me.pnlInnoPay.Controls.Add(Me.btnCopy)
        Me.pnlInnoPay.Controls.Add(Me.RcCommentLabel3)
        Me.pnlInnoPay.Controls.Add(Me.Label9)
        Me.pnlInnoPay.Controls.Add(Me.RiverTextBox4)
        Me.pnlInnoPay.Controls.Add(Me.Label8)
        Me.pnlInnoPay.Controls.Add(Me.RiverTextBox3)
        Me.pnlInnoPay.Controls.Add(Me.txtNotiUrl)
        Me.pnlInnoPay.Controls.Add(Me.Label7)
        Me.pnlInnoPay.Controls.Add(Me.Label6)
        Me.pnlInnoPay.Controls.Add(Me.Label2)
        Me.pnlInnoPay.Controls.Add(Me.RcDottedLine1)
        Me.pnlInnoPay.Controls.Add(Me.Panel3)
        Me.pnlInnoPay.Controls.Add(Me.btnInnoPayReg)
        Me.pnlInnoPay.Controls.Add(Me.btnInnoPayAdmin)
        Me.pnlInnoPay.Controls.Add(Me.btnInnoPayService)
        Me.pnlInnoPay.Controls.Add(Me.btnInnoPayMerchantAddReq)
        Me.pnlInnoPay.Controls.Add(Me.txtInnoPayStatus)
        Me.pnlInnoPay.Controls.Add(Me.Label140)
        Me.pnlInnoPay.Controls.Add(Me.Label141)
        Me.pnlInnoPay.Controls.Add(Me.Label143)
        Me.pnlInnoPay.fnSetDiameter = 0
        Me.pnlInnoPay.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.pnlInnoPay.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.pnlInnoPay.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.pnlInnoPay.Location = New System.Drawing.Point(208, 8)
        Me.pnlInnoPay.Name = "pnlInnoPay"
        Me.pnlInnoPay.Size = New System.Drawing.Size(696, 496)
        Me.pnlInnoPay.TabIndex = 74
        Me.pnlInnoPay.Visible = False
        'btnCopy
        Me.btnCopy.BackColor = System.Drawing.Color.White
        Me.btnCopy.ForeColor = System.Drawing.Color.Black
        Me.btnCopy.Location = New System.Drawing.Point(416, 296)
        Me.btnCopy.Name = "btnCopy"
        Me.btnCopy.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.NomalColor
        Me.btnCopy.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnCopy.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnCopy.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnCopy.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnCopy.SetFocusMark = True
        Me.btnCopy.SetImageXGap = 0
        Me.btnCopy.SetImageYGap = 0
        Me.btnCopy.SetLeftRounding = True
        Me.btnCopy.SetOnOff = True
        Me.btnCopy.SetRightRounding = True
        Me.btnCopy.SetSubTextMode = False
        Me.btnCopy.SetXGap = 0
        Me.btnCopy.SetYGap = 0
        Me.btnCopy.Size = New System.Drawing.Size(136, 24)
        Me.btnCopy.TabIndex = 95
        Me.btnCopy.Text = "복사하기"
        Me.btnCopy.UseVisualStyleBackColor = False
        'RcCommentLabel3
        Me.RcCommentLabel3.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel3.fnSetText = "위 URL을 복사하여 가맹점 관리자에 입력하여 주세요."
        Me.RcCommentLabel3.Location = New System.Drawing.Point(120, 328)
        Me.RcCommentLabel3.Name = "RcCommentLabel3"
        Me.RcCommentLabel3.Size = New System.Drawing.Size(568, 24)
        Me.RcCommentLabel3.TabIndex = 94
        'Label9
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.ForeColor = System.Drawing.Color.DimGray
        Me.Label9.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label9.Location = New System.Drawing.Point(656, 296)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(32, 24)
        Me.Label9.TabIndex = 93
        Me.Label9.Text = "회"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'RiverTextBox4
        Me.RiverTextBox4.BackColor = System.Drawing.Color.White
        Me.RiverTextBox4.Enabled = False
        Me.RiverTextBox4.ForeColor = System.Drawing.Color.Black
        Me.RiverTextBox4.Location = New System.Drawing.Point(624, 296)
        Me.RiverTextBox4.MaxLength = 20
        Me.RiverTextBox4.Name = "RiverTextBox4"
        Me.RiverTextBox4.ReadOnly = True
        Me.RiverTextBox4.SetBackColor = System.Drawing.Color.White
        Me.RiverTextBox4.SetBackColorChange = True
        Me.RiverTextBox4.SetEnterToTabTF = False
        Me.RiverTextBox4.SetForeColor = System.Drawing.Color.Black
        Me.RiverTextBox4.SetInputAutoComma = False
        Me.RiverTextBox4.SetInputDecimalPoint = False
        Me.RiverTextBox4.SetInputMinus = False
        Me.RiverTextBox4.SetInputNumber = False
        Me.RiverTextBox4.SetInputPlus = False
        Me.RiverTextBox4.Size = New System.Drawing.Size(32, 25)
        Me.RiverTextBox4.TabIndex = 92
        Me.RiverTextBox4.Text = "5"
        Me.RiverTextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.RiverTextBox4.TextDefault = ""
        'Label8
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.ForeColor = System.Drawing.Color.DimGray
        Me.Label8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label8.Location = New System.Drawing.Point(592, 296)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(32, 24)
        Me.Label8.TabIndex = 91
        Me.Label8.Text = "분"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'RiverTextBox3
        Me.RiverTextBox3.BackColor = System.Drawing.Color.White
        Me.RiverTextBox3.Enabled = False
        Me.RiverTextBox3.ForeColor = System.Drawing.Color.Black
        Me.RiverTextBox3.Location = New System.Drawing.Point(560, 296)
        Me.RiverTextBox3.MaxLength = 20
        Me.RiverTextBox3.Name = "RiverTextBox3"
        Me.RiverTextBox3.ReadOnly = True
        Me.RiverTextBox3.SetBackColor = System.Drawing.Color.White
        Me.RiverTextBox3.SetBackColorChange = True
        Me.RiverTextBox3.SetEnterToTabTF = False
        Me.RiverTextBox3.SetForeColor = System.Drawing.Color.Black
        Me.RiverTextBox3.SetInputAutoComma = False
        Me.RiverTextBox3.SetInputDecimalPoint = False
        Me.RiverTextBox3.SetInputMinus = False
        Me.RiverTextBox3.SetInputNumber = False
        Me.RiverTextBox3.SetInputPlus = False
        Me.RiverTextBox3.Size = New System.Drawing.Size(32, 25)
        Me.RiverTextBox3.TabIndex = 90
        Me.RiverTextBox3.Text = "1"
        Me.RiverTextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.RiverTextBox3.TextDefault = ""
        'txtNotiUrl
        Me.txtNotiUrl.BackColor = System.Drawing.Color.White
        Me.txtNotiUrl.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtNotiUrl.ForeColor = System.Drawing.Color.Black
        Me.txtNotiUrl.Location = New System.Drawing.Point(120, 296)
        Me.txtNotiUrl.MaxLength = 20
        Me.txtNotiUrl.Name = "txtNotiUrl"
        Me.txtNotiUrl.ReadOnly = True
        Me.txtNotiUrl.SetBackColor = System.Drawing.Color.White
        Me.txtNotiUrl.SetBackColorChange = True
        Me.txtNotiUrl.SetEnterToTabTF = False
        Me.txtNotiUrl.SetForeColor = System.Drawing.Color.Black
        Me.txtNotiUrl.SetInputAutoComma = False
        Me.txtNotiUrl.SetInputDecimalPoint = False
        Me.txtNotiUrl.SetInputMinus = False
        Me.txtNotiUrl.SetInputNumber = False
        Me.txtNotiUrl.SetInputPlus = False
        Me.txtNotiUrl.Size = New System.Drawing.Size(288, 25)
        Me.txtNotiUrl.TabIndex = 89
        Me.txtNotiUrl.Text = "https://crm-service.example/innopay/callback.aspx"
        Me.txtNotiUrl.TextDefault = ""
        'Label7
        Me.Label7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label7.ForeColor = System.Drawing.Color.DimGray
        Me.Label7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label7.Location = New System.Drawing.Point(8, 296)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(104, 24)
        Me.Label7.TabIndex = 88
        Me.Label7.Text = "통보 URL"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label6
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(8, 224)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(624, 24)
        Me.Label6.TabIndex = 86
        Me.Label6.Text = "결제 데이터 통보 URL 등록"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label2
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.DimGray
        Me.Label2.Location = New System.Drawing.Point(8, 248)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(680, 40)
        Me.Label2.TabIndex = 87
        Me.Label2.Text = "가맹점 관리자의 기본정보 하단의 결제 데이터 통보 항목에 아래의 URL을 입력하여 주" & _
    "세요. 모든 지불 수단에 URL을 입력하고, 재전송 간격 1분, 재전송횟수 5를 입력하여 주세요."
        'RcDottedLine1
        Me.RcDottedLine1.BackColor = System.Drawing.Color.Transparent
        Me.RcDottedLine1.BackgroundImage = CType(resources.GetObject("RcDottedLine1.BackgroundImage"), System.Drawing.Image)
        Me.RcDottedLine1.Location = New System.Drawing.Point(8, 208)
        Me.RcDottedLine1.Name = "RcDottedLine1"
        Me.RcDottedLine1.Size = New System.Drawing.Size(680, 9)
        Me.RcDottedLine1.TabIndex = 85
        Me.RcDottedLine1.TabStop = False
        'Panel3
        Me.Panel3.BackColor = System.Drawing.Color.DimGray
        Me.Panel3.Controls.Add(Me.txtInnoPayErrorText)
        Me.Panel3.Location = New System.Drawing.Point(120, 128)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(568, 72)
        Me.Panel3.TabIndex = 84
        'txtInnoPayErrorText
        Me.txtInnoPayErrorText.BackColor = System.Drawing.Color.Transparent
        Me.txtInnoPayErrorText.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.txtInnoPayErrorText.ForeColor = System.Drawing.Color.Gold
        Me.txtInnoPayErrorText.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtInnoPayErrorText.Location = New System.Drawing.Point(8, 8)
        Me.txtInnoPayErrorText.Name = "txtInnoPayErrorText"
        Me.txtInnoPayErrorText.Size = New System.Drawing.Size(552, 64)
        Me.txtInnoPayErrorText.TabIndex = 0
        Me.txtInnoPayErrorText.Text = "비타민CRM 전자 결제 연동은 이노페이 가맹점으로 등록을 하여야 사용할 수 있는 기능입니다."
        'btnInnoPayReg
        Me.btnInnoPayReg.BackColor = System.Drawing.Color.White
        Me.btnInnoPayReg.Enabled = False
        Me.btnInnoPayReg.ForeColor = System.Drawing.Color.Black
        Me.btnInnoPayReg.Location = New System.Drawing.Point(264, 96)
        Me.btnInnoPayReg.Name = "btnInnoPayReg"
        Me.btnInnoPayReg.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.NomalColor
        Me.btnInnoPayReg.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnInnoPayReg.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnInnoPayReg.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnInnoPayReg.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnInnoPayReg.SetFocusMark = True
        Me.btnInnoPayReg.SetImageXGap = 0
        Me.btnInnoPayReg.SetImageYGap = 0
        Me.btnInnoPayReg.SetLeftRounding = True
        Me.btnInnoPayReg.SetOnOff = True
        Me.btnInnoPayReg.SetRightRounding = True
        Me.btnInnoPayReg.SetSubTextMode = False
        Me.btnInnoPayReg.SetXGap = 0
        Me.btnInnoPayReg.SetYGap = 0
        Me.btnInnoPayReg.Size = New System.Drawing.Size(136, 24)
        Me.btnInnoPayReg.TabIndex = 83
        Me.btnInnoPayReg.Text = "이노페이 가맹점 신청"
        Me.btnInnoPayReg.UseVisualStyleBackColor = False
        'btnInnoPayAdmin
        Me.btnInnoPayAdmin.BackColor = System.Drawing.Color.White
        Me.btnInnoPayAdmin.ForeColor = System.Drawing.Color.Black
        Me.btnInnoPayAdmin.Location = New System.Drawing.Point(552, 96)
        Me.btnInnoPayAdmin.Name = "btnInnoPayAdmin"
        Me.btnInnoPayAdmin.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.NomalColor
        Me.btnInnoPayAdmin.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnInnoPayAdmin.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnInnoPayAdmin.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnInnoPayAdmin.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnInnoPayAdmin.SetFocusMark = True
        Me.btnInnoPayAdmin.SetImageXGap = 0
        Me.btnInnoPayAdmin.SetImageYGap = 0
        Me.btnInnoPayAdmin.SetLeftRounding = True
        Me.btnInnoPayAdmin.SetOnOff = True
        Me.btnInnoPayAdmin.SetRightRounding = True
        Me.btnInnoPayAdmin.SetSubTextMode = False
        Me.btnInnoPayAdmin.SetXGap = 0
        Me.btnInnoPayAdmin.SetYGap = 0
        Me.btnInnoPayAdmin.Size = New System.Drawing.Size(136, 24)
        Me.btnInnoPayAdmin.TabIndex = 82
        Me.btnInnoPayAdmin.Text = "가맹점 관리자"
        Me.btnInnoPayAdmin.UseVisualStyleBackColor = False
        'btnInnoPayService
        Me.btnInnoPayService.BackColor = System.Drawing.Color.White
        Me.btnInnoPayService.ForeColor = System.Drawing.Color.Black
        Me.btnInnoPayService.Location = New System.Drawing.Point(120, 96)
        Me.btnInnoPayService.Name = "btnInnoPayService"
        Me.btnInnoPayService.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.NomalColor
        Me.btnInnoPayService.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnInnoPayService.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnInnoPayService.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnInnoPayService.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnInnoPayService.SetFocusMark = True
        Me.btnInnoPayService.SetImageXGap = 0
        Me.btnInnoPayService.SetImageYGap = 0
        Me.btnInnoPayService.SetLeftRounding = True
        Me.btnInnoPayService.SetOnOff = True
        Me.btnInnoPayService.SetRightRounding = True
        Me.btnInnoPayService.SetSubTextMode = False
        Me.btnInnoPayService.SetXGap = 0
        Me.btnInnoPayService.SetYGap = 0
        Me.btnInnoPayService.Size = New System.Drawing.Size(136, 24)
        Me.btnInnoPayService.TabIndex = 81
        Me.btnInnoPayService.Text = "이노페이 안내"
        Me.btnInnoPayService.UseVisualStyleBackColor = False
        'btnInnoPayMerchantAddReq
        Me.btnInnoPayMerchantAddReq.BackColor = System.Drawing.Color.White
        Me.btnInnoPayMerchantAddReq.ForeColor = System.Drawing.Color.Black
        Me.btnInnoPayMerchantAddReq.Location = New System.Drawing.Point(408, 96)
        Me.btnInnoPayMerchantAddReq.Name = "btnInnoPayMerchantAddReq"
        Me.btnInnoPayMerchantAddReq.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.NomalColor
        Me.btnInnoPayMerchantAddReq.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnInnoPayMerchantAddReq.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnInnoPayMerchantAddReq.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnInnoPayMerchantAddReq.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnInnoPayMerchantAddReq.SetFocusMark = True
        Me.btnInnoPayMerchantAddReq.SetImageXGap = 0
        Me.btnInnoPayMerchantAddReq.SetImageYGap = 0
        Me.btnInnoPayMerchantAddReq.SetLeftRounding = True
        Me.btnInnoPayMerchantAddReq.SetOnOff = True
        Me.btnInnoPayMerchantAddReq.SetRightRounding = True
        Me.btnInnoPayMerchantAddReq.SetSubTextMode = False
        Me.btnInnoPayMerchantAddReq.SetXGap = 0
        Me.btnInnoPayMerchantAddReq.SetYGap = 0
        Me.btnInnoPayMerchantAddReq.Size = New System.Drawing.Size(136, 24)
        Me.btnInnoPayMerchantAddReq.TabIndex = 79
        Me.btnInnoPayMerchantAddReq.Text = "상점 정보 등록"
        Me.btnInnoPayMerchantAddReq.UseVisualStyleBackColor = False
        'txtInnoPayStatus
        Me.txtInnoPayStatus.BackColor = System.Drawing.Color.Transparent
        Me.txtInnoPayStatus.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtInnoPayStatus.ForeColor = System.Drawing.Color.Black
        Me.txtInnoPayStatus.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtInnoPayStatus.Location = New System.Drawing.Point(120, 64)
        Me.txtInnoPayStatus.Name = "txtInnoPayStatus"
        Me.txtInnoPayStatus.Size = New System.Drawing.Size(120, 24)
        Me.txtInnoPayStatus.TabIndex = 5
        Me.txtInnoPayStatus.Text = "미등록"
        Me.txtInnoPayStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label140
        Me.Label140.BackColor = System.Drawing.Color.Transparent
        Me.Label140.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label140.ForeColor = System.Drawing.Color.DimGray
        Me.Label140.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label140.Location = New System.Drawing.Point(8, 32)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(680, 23)
        Me.Label140.TabIndex = 1
        Me.Label140.Text = "이노페이 전자결제를 연동하여 비대면 및 오프라인 단말기로 결제를 할 수 있습니다."
        Me.Label140.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label141
        Me.Label141.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label141.ForeColor = System.Drawing.Color.DimGray
        Me.Label141.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label141.Location = New System.Drawing.Point(8, 64)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(104, 24)
        Me.Label141.TabIndex = 2
        Me.Label141.Text = "등록상태"
        Me.Label141.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label143
        Me.Label143.BackColor = System.Drawing.Color.Transparent
        Me.Label143.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label143.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label143.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label143.Location = New System.Drawing.Point(8, 8)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(680, 23)
        Me.Label143.TabIndex = 0
        Me.Label143.Text = "이노페이"
        Me.Label143.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'pnlKsCat
        Me.pnlKsCat.Controls.Add(Me.RcCommentLabel4)
        Me.pnlKsCat.Controls.Add(Me.txtKsVatEmail)
        Me.pnlKsCat.Controls.Add(Me.Label4)
        Me.pnlKsCat.Controls.Add(Me.btnPrintPaperReq)
        Me.pnlKsCat.Controls.Add(Me.Label14)
        Me.pnlKsCat.Controls.Add(Me.Panel5)
        Me.pnlKsCat.Controls.Add(Me.btnKsNetMyJangbu)
        Me.pnlKsCat.Controls.Add(Me.btnKsNetReg)
        Me.pnlKsCat.Controls.Add(Me.txtKsCatStatus)
        Me.pnlKsCat.Controls.Add(Me.Label59)
        Me.pnlKsCat.Controls.Add(Me.Label60)
        Me.pnlKsCat.Controls.Add(Me.Label96)
        Me.pnlKsCat.fnSetDiameter = 0
        Me.pnlKsCat.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.pnlKsCat.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.pnlKsCat.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.pnlKsCat.Location = New System.Drawing.Point(208, 8)
        Me.pnlKsCat.Name = "pnlKsCat"
        Me.pnlKsCat.Size = New System.Drawing.Size(696, 496)
        Me.pnlKsCat.TabIndex = 66
        Me.pnlKsCat.Visible = False
        'RcCommentLabel4
        Me.RcCommentLabel4.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel4.fnSetText = "부가세 신고기간 도래시 자료를 메일로 발송해 드립니다. (세무대리인 등의 이메일 주소를 입력)"
        Me.RcCommentLabel4.Location = New System.Drawing.Point(120, 232)
        Me.RcCommentLabel4.Name = "RcCommentLabel4"
        Me.RcCommentLabel4.Size = New System.Drawing.Size(568, 24)
        Me.RcCommentLabel4.TabIndex = 91
        'txtKsVatEmail
        Me.txtKsVatEmail.BackColor = System.Drawing.Color.White
        Me.txtKsVatEmail.Enabled = False
        Me.txtKsVatEmail.ForeColor = System.Drawing.Color.Black
        Me.txtKsVatEmail.Location = New System.Drawing.Point(120, 200)
        Me.txtKsVatEmail.MaxLength = 40
        Me.txtKsVatEmail.Name = "txtKsVatEmail"
        Me.txtKsVatEmail.SetBackColor = System.Drawing.Color.White
        Me.txtKsVatEmail.SetBackColorChange = True
        Me.txtKsVatEmail.SetEnterToTabTF = False
        Me.txtKsVatEmail.SetForeColor = System.Drawing.Color.Black
        Me.txtKsVatEmail.SetInputAutoComma = False
        Me.txtKsVatEmail.SetInputDecimalPoint = False
        Me.txtKsVatEmail.SetInputMinus = False
        Me.txtKsVatEmail.SetInputNumber = False
        Me.txtKsVatEmail.SetInputPlus = False
        Me.txtKsVatEmail.Size = New System.Drawing.Size(568, 25)
        Me.txtKsVatEmail.TabIndex = 90
        Me.txtKsVatEmail.TextDefault = ""
        'Label4
        Me.Label4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label4.ForeColor = System.Drawing.Color.DimGray
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.Location = New System.Drawing.Point(8, 200)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(104, 24)
        Me.Label4.TabIndex = 89
        Me.Label4.Text = "부가세 이메일"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'btnPrintPaperReq
        Me.btnPrintPaperReq.BackColor = System.Drawing.Color.White
        Me.btnPrintPaperReq.Enabled = False
        Me.btnPrintPaperReq.ForeColor = System.Drawing.Color.Black
        Me.btnPrintPaperReq.Location = New System.Drawing.Point(120, 264)
        Me.btnPrintPaperReq.Name = "btnPrintPaperReq"
        Me.btnPrintPaperReq.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.NomalColor
        Me.btnPrintPaperReq.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnPrintPaperReq.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnPrintPaperReq.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnPrintPaperReq.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnPrintPaperReq.SetFocusMark = True
        Me.btnPrintPaperReq.SetImageXGap = 0
        Me.btnPrintPaperReq.SetImageYGap = 0
        Me.btnPrintPaperReq.SetLeftRounding = True
        Me.btnPrintPaperReq.SetOnOff = True
        Me.btnPrintPaperReq.SetRightRounding = True
        Me.btnPrintPaperReq.SetSubTextMode = False
        Me.btnPrintPaperReq.SetXGap = 0
        Me.btnPrintPaperReq.SetYGap = 0
        Me.btnPrintPaperReq.Size = New System.Drawing.Size(152, 24)
        Me.btnPrintPaperReq.TabIndex = 82
        Me.btnPrintPaperReq.Text = "감열지 신청하기"
        Me.btnPrintPaperReq.UseVisualStyleBackColor = False
        'Label14
        Me.Label14.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label14.ForeColor = System.Drawing.Color.DimGray
        Me.Label14.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label14.Location = New System.Drawing.Point(8, 264)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(104, 24)
        Me.Label14.TabIndex = 81
        Me.Label14.Text = "감열지 신청"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Panel5
        Me.Panel5.BackColor = System.Drawing.Color.DimGray
        Me.Panel5.Controls.Add(Me.txtKsCatErrText)
        Me.Panel5.Location = New System.Drawing.Point(120, 128)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(568, 64)
        Me.Panel5.TabIndex = 14
        'txtKsCatErrText
        Me.txtKsCatErrText.BackColor = System.Drawing.Color.Transparent
        Me.txtKsCatErrText.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.txtKsCatErrText.ForeColor = System.Drawing.Color.Gold
        Me.txtKsCatErrText.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtKsCatErrText.Location = New System.Drawing.Point(8, 8)
        Me.txtKsCatErrText.Name = "txtKsCatErrText"
        Me.txtKsCatErrText.Size = New System.Drawing.Size(552, 64)
        Me.txtKsCatErrText.TabIndex = 0
        Me.txtKsCatErrText.Text = "비타민CRM 신용카드 결제 연동은 KSNET 가맹점으로 등록을 하여야 사용할 수 있는 기능입니다."
        'btnKsNetMyJangbu
        Me.btnKsNetMyJangbu.BackColor = System.Drawing.Color.White
        Me.btnKsNetMyJangbu.ForeColor = System.Drawing.Color.Black
        Me.btnKsNetMyJangbu.Location = New System.Drawing.Point(264, 96)
        Me.btnKsNetMyJangbu.Name = "btnKsNetMyJangbu"
        Me.btnKsNetMyJangbu.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.NomalColor
        Me.btnKsNetMyJangbu.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnKsNetMyJangbu.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnKsNetMyJangbu.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnKsNetMyJangbu.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnKsNetMyJangbu.SetFocusMark = True
        Me.btnKsNetMyJangbu.SetImageXGap = 0
        Me.btnKsNetMyJangbu.SetImageYGap = 0
        Me.btnKsNetMyJangbu.SetLeftRounding = True
        Me.btnKsNetMyJangbu.SetOnOff = True
        Me.btnKsNetMyJangbu.SetRightRounding = True
        Me.btnKsNetMyJangbu.SetSubTextMode = False
        Me.btnKsNetMyJangbu.SetXGap = 0
        Me.btnKsNetMyJangbu.SetYGap = 0
        Me.btnKsNetMyJangbu.Size = New System.Drawing.Size(136, 24)
        Me.btnKsNetMyJangbu.TabIndex = 13
        Me.btnKsNetMyJangbu.Text = "마이장부 바로가기"
        Me.btnKsNetMyJangbu.UseVisualStyleBackColor = False
        'btnKsNetReg
        Me.btnKsNetReg.BackColor = System.Drawing.Color.White
        Me.btnKsNetReg.Enabled = False
        Me.btnKsNetReg.ForeColor = System.Drawing.Color.Black
        Me.btnKsNetReg.Location = New System.Drawing.Point(120, 96)
        Me.btnKsNetReg.Name = "btnKsNetReg"
        Me.btnKsNetReg.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.NomalColor
        Me.btnKsNetReg.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnKsNetReg.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnKsNetReg.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnKsNetReg.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnKsNetReg.SetFocusMark = True
        Me.btnKsNetReg.SetImageXGap = 0
        Me.btnKsNetReg.SetImageYGap = 0
        Me.btnKsNetReg.SetLeftRounding = True
        Me.btnKsNetReg.SetOnOff = True
        Me.btnKsNetReg.SetRightRounding = True
        Me.btnKsNetReg.SetSubTextMode = False
        Me.btnKsNetReg.SetXGap = 0
        Me.btnKsNetReg.SetYGap = 0
        Me.btnKsNetReg.Size = New System.Drawing.Size(136, 24)
        Me.btnKsNetReg.TabIndex = 11
        Me.btnKsNetReg.Text = "KSNET 가맹점 등록"
        Me.btnKsNetReg.UseVisualStyleBackColor = False
        'txtKsCatStatus
        Me.txtKsCatStatus.BackColor = System.Drawing.Color.Transparent
        Me.txtKsCatStatus.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtKsCatStatus.ForeColor = System.Drawing.Color.Black
        Me.txtKsCatStatus.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtKsCatStatus.Location = New System.Drawing.Point(120, 64)
        Me.txtKsCatStatus.Name = "txtKsCatStatus"
        Me.txtKsCatStatus.Size = New System.Drawing.Size(120, 24)
        Me.txtKsCatStatus.TabIndex = 5
        Me.txtKsCatStatus.Text = "미등록"
        Me.txtKsCatStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label59
        Me.Label59.BackColor = System.Drawing.Color.Transparent
        Me.Label59.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label59.ForeColor = System.Drawing.Color.DimGray
        Me.Label59.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label59.Location = New System.Drawing.Point(8, 32)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(680, 23)
        Me.Label59.TabIndex = 1
        Me.Label59.Text = "KSNET 가맹점으로 등록하여 카드 결제를 연동할 수 있습니다."
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label60
        Me.Label60.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label60.ForeColor = System.Drawing.Color.DimGray
        Me.Label60.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label60.Location = New System.Drawing.Point(8, 64)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(104, 24)
        Me.Label60.TabIndex = 2
        Me.Label60.Text = "등록상태"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label96
        Me.Label96.BackColor = System.Drawing.Color.Transparent
        Me.Label96.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label96.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label96.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label96.Location = New System.Drawing.Point(8, 8)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(680, 23)
        Me.Label96.TabIndex = 0
        Me.Label96.Text = "KSNET"
        Me.Label96.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label94
        Me.Label94.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label94.ForeColor = System.Drawing.Color.DimGray
        Me.Label94.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label94.Location = New System.Drawing.Point(8, 208)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(104, 24)
        Me.Label94.TabIndex = 6
        Me.Label94.Text = "KSCAT IP"
        Me.Label94.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label61
        Me.Label61.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label61.ForeColor = System.Drawing.Color.DimGray
        Me.Label61.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label61.Location = New System.Drawing.Point(8, 240)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(104, 24)
        Me.Label61.TabIndex = 7
        Me.Label61.Text = "KSCAT PORT"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'txtKsCatIp
        Me.txtKsCatIp.BackColor = System.Drawing.Color.White
        Me.txtKsCatIp.Enabled = False
        Me.txtKsCatIp.ForeColor = System.Drawing.Color.Black
        Me.txtKsCatIp.Location = New System.Drawing.Point(120, 208)
        Me.txtKsCatIp.MaxLength = 20
        Me.txtKsCatIp.Name = "txtKsCatIp"
        Me.txtKsCatIp.SetBackColor = System.Drawing.Color.White
        Me.txtKsCatIp.SetBackColorChange = True
        Me.txtKsCatIp.SetEnterToTabTF = False
        Me.txtKsCatIp.SetForeColor = System.Drawing.Color.Black
        Me.txtKsCatIp.SetInputAutoComma = False
        Me.txtKsCatIp.SetInputDecimalPoint = False
        Me.txtKsCatIp.SetInputMinus = False
        Me.txtKsCatIp.SetInputNumber = False
        Me.txtKsCatIp.SetInputPlus = False
        Me.txtKsCatIp.Size = New System.Drawing.Size(152, 25)
        Me.txtKsCatIp.TabIndex = 8
        Me.txtKsCatIp.Text = "127.0.0.1"
        Me.txtKsCatIp.TextDefault = ""
        'txtKsCatPort
        Me.txtKsCatPort.BackColor = System.Drawing.Color.White
        Me.txtKsCatPort.Enabled = False
        Me.txtKsCatPort.ForeColor = System.Drawing.Color.Black
        Me.txtKsCatPort.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtKsCatPort.Location = New System.Drawing.Point(120, 240)
        Me.txtKsCatPort.MaxLength = 6
        Me.txtKsCatPort.Name = "txtKsCatPort"
        Me.txtKsCatPort.SetBackColor = System.Drawing.Color.White
        Me.txtKsCatPort.SetBackColorChange = True
        Me.txtKsCatPort.SetEnterToTabTF = False
        Me.txtKsCatPort.SetForeColor = System.Drawing.Color.Black
        Me.txtKsCatPort.SetInputAutoComma = False
        Me.txtKsCatPort.SetInputDecimalPoint = False
        Me.txtKsCatPort.SetInputMinus = False
        Me.txtKsCatPort.SetInputNumber = True
        Me.txtKsCatPort.SetInputPlus = False
        Me.txtKsCatPort.Size = New System.Drawing.Size(152, 25)
        Me.txtKsCatPort.TabIndex = 9
        Me.txtKsCatPort.Text = "27015"
        Me.txtKsCatPort.TextDefault = ""
        'Label97
        Me.Label97.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label97.ForeColor = System.Drawing.Color.DimGray
        Me.Label97.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label97.Location = New System.Drawing.Point(8, 144)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(104, 24)
        Me.Label97.TabIndex = 75
        Me.Label97.Text = "단말기"
        Me.Label97.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'cboKsCatId
        Me.cboKsCatId.BackColor = System.Drawing.SystemColors.Window
        Me.cboKsCatId.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboKsCatId.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboKsCatId.fnSetDefaultTextColor = True
        Me.cboKsCatId.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.cboKsCatId.ItemHeight = 19
        Me.cboKsCatId.Location = New System.Drawing.Point(120, 144)
        Me.cboKsCatId.Name = "cboKsCatId"
        Me.cboKsCatId.Size = New System.Drawing.Size(152, 25)
        Me.cboKsCatId.TabIndex = 76
        'btnKsNetBuy
        Me.btnKsNetBuy.BackColor = System.Drawing.Color.White
        Me.btnKsNetBuy.ForeColor = System.Drawing.Color.Black
        Me.btnKsNetBuy.Location = New System.Drawing.Point(120, 64)
        Me.btnKsNetBuy.Name = "btnKsNetBuy"
        Me.btnKsNetBuy.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.NomalColor
        Me.btnKsNetBuy.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnKsNetBuy.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnKsNetBuy.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnKsNetBuy.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnKsNetBuy.SetFocusMark = True
        Me.btnKsNetBuy.SetImageXGap = 0
        Me.btnKsNetBuy.SetImageYGap = 0
        Me.btnKsNetBuy.SetLeftRounding = True
        Me.btnKsNetBuy.SetOnOff = True
        Me.btnKsNetBuy.SetRightRounding = True
        Me.btnKsNetBuy.SetSubTextMode = False
        Me.btnKsNetBuy.SetXGap = 0
        Me.btnKsNetBuy.SetYGap = 0
        Me.btnKsNetBuy.Size = New System.Drawing.Size(152, 24)
        Me.btnKsNetBuy.TabIndex = 12
        Me.btnKsNetBuy.Text = "단말기 구매"
        Me.btnKsNetBuy.UseVisualStyleBackColor = False
        'chkKsCatUseTF
        Me.chkKsCatUseTF.BackColor = System.Drawing.Color.Transparent
        Me.chkKsCatUseTF.Checked = False
        Me.chkKsCatUseTF.Enabled = False
        Me.chkKsCatUseTF.EventEnabled = True
        Me.chkKsCatUseTF.fnGetText = "사용"
        Me.chkKsCatUseTF.Location = New System.Drawing.Point(120, 112)
        Me.chkKsCatUseTF.Name = "chkKsCatUseTF"
        Me.chkKsCatUseTF.Size = New System.Drawing.Size(120, 24)
        Me.chkKsCatUseTF.TabIndex = 3
        'Label95
        Me.Label95.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label95.ForeColor = System.Drawing.Color.DimGray
        Me.Label95.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label95.Location = New System.Drawing.Point(8, 112)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(104, 24)
        Me.Label95.TabIndex = 4
        Me.Label95.Text = "연동"
        Me.Label95.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'pnlCid
        Me.pnlCid.Controls.Add(Me.Panel4)
        Me.pnlCid.fnSetDiameter = 0
        Me.pnlCid.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.pnlCid.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.pnlCid.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.pnlCid.Location = New System.Drawing.Point(208, 8)
        Me.pnlCid.Name = "pnlCid"
        Me.pnlCid.Padding = New System.Windows.Forms.Padding(1)
        Me.pnlCid.Size = New System.Drawing.Size(696, 496)
        Me.pnlCid.TabIndex = 61
        Me.pnlCid.Visible = False
        'Panel4
        Me.Panel4.Controls.Add(Me.TabControl1)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel4.Location = New System.Drawing.Point(1, 1)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(694, 494)
        Me.Panel4.TabIndex = 52
        'TabControl1
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage8)
        Me.TabControl1.Controls.Add(Me.tabMultiCid)
        Me.TabControl1.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(-1, -1)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.Padding = New System.Drawing.Point(12, 8)
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(699, 498)
        Me.TabControl1.TabIndex = 51
        'TabPage6
        Me.TabPage6.BackColor = System.Drawing.Color.White
        Me.TabPage6.Controls.Add(Me.Label76)
        Me.TabPage6.Controls.Add(Me.chkSmsAlertTF)
        Me.TabPage6.Controls.Add(Me.chkSmsSoundTF)
        Me.TabPage6.Controls.Add(Me.Label17)
        Me.TabPage6.Controls.Add(Me.chkCallAlertTF)
        Me.TabPage6.Controls.Add(Me.chkCallMemberTF)
        Me.TabPage6.Controls.Add(Me.chkCallPopupTF)
        Me.TabPage6.Controls.Add(Me.RcCommentLabel2)
        Me.TabPage6.Controls.Add(Me.RcCommentLabel1)
        Me.TabPage6.Controls.Add(Me.Label56)
        Me.TabPage6.Controls.Add(Me.btnShowKtJoin)
        Me.TabPage6.Controls.Add(Me.txtCidId)
        Me.TabPage6.Controls.Add(Me.lblCidId)
        Me.TabPage6.Controls.Add(Me.cboCidAlertTime)
        Me.TabPage6.Controls.Add(Me.txtCidPwd)
        Me.TabPage6.Controls.Add(Me.Label3)
        Me.TabPage6.Controls.Add(Me.lblCidPwd)
        Me.TabPage6.Controls.Add(Me.Label19)
        Me.TabPage6.Controls.Add(Me.btnShowLGU)
        Me.TabPage6.Controls.Add(Me.Label5)
        Me.TabPage6.Controls.Add(Me.chkViewAlertTF)
        Me.TabPage6.Controls.Add(Me.chkViewMemberTF)
        Me.TabPage6.Controls.Add(Me.pnlKtHelp)
        Me.TabPage6.Controls.Add(Me.cboCidDiv)
        Me.TabPage6.Controls.Add(Me.Label1)
        Me.TabPage6.Controls.Add(Me.btnTestLogin)
        Me.TabPage6.Controls.Add(Me.chkViewPopupTF)
        Me.TabPage6.Controls.Add(Me.btnKtPwdFind)
        Me.TabPage6.Location = New System.Drawing.Point(4, 34)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(691, 460)
        Me.TabPage6.TabIndex = 4
        Me.TabPage6.Text = "발신번호표시"
        'Label76
        Me.Label76.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label76.ForeColor = System.Drawing.Color.DimGray
        Me.Label76.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label76.Location = New System.Drawing.Point(8, 328)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(104, 24)
        Me.Label76.TabIndex = 82
        Me.Label76.Text = "문자 수신"
        Me.Label76.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'chkSmsAlertTF
        Me.chkSmsAlertTF.BackColor = System.Drawing.Color.Transparent
        Me.chkSmsAlertTF.Checked = True
        Me.chkSmsAlertTF.EventEnabled = True
        Me.chkSmsAlertTF.fnGetText = "알림창 표시"
        Me.chkSmsAlertTF.Location = New System.Drawing.Point(120, 327)
        Me.chkSmsAlertTF.Name = "chkSmsAlertTF"
        Me.chkSmsAlertTF.Size = New System.Drawing.Size(150, 24)
        Me.chkSmsAlertTF.TabIndex = 83
        'chkSmsSoundTF
        Me.chkSmsSoundTF.BackColor = System.Drawing.Color.Transparent
        Me.chkSmsSoundTF.Checked = True
        Me.chkSmsSoundTF.EventEnabled = True
        Me.chkSmsSoundTF.fnGetText = "알림음 출력"
        Me.chkSmsSoundTF.Location = New System.Drawing.Point(280, 327)
        Me.chkSmsSoundTF.Name = "chkSmsSoundTF"
        Me.chkSmsSoundTF.Size = New System.Drawing.Size(150, 24)
        Me.chkSmsSoundTF.TabIndex = 84
        'Label17
        Me.Label17.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label17.ForeColor = System.Drawing.Color.DimGray
        Me.Label17.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label17.Location = New System.Drawing.Point(8, 296)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(104, 24)
        Me.Label17.TabIndex = 78
        Me.Label17.Text = "전화 발신"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'chkCallAlertTF
        Me.chkCallAlertTF.BackColor = System.Drawing.Color.Transparent
        Me.chkCallAlertTF.Checked = True
        Me.chkCallAlertTF.EventEnabled = True
        Me.chkCallAlertTF.fnGetText = "알림창 표시"
        Me.chkCallAlertTF.Location = New System.Drawing.Point(120, 295)
        Me.chkCallAlertTF.Name = "chkCallAlertTF"
        Me.chkCallAlertTF.Size = New System.Drawing.Size(150, 24)
        Me.chkCallAlertTF.TabIndex = 79
        'chkCallMemberTF
        Me.chkCallMemberTF.BackColor = System.Drawing.Color.Transparent
        Me.chkCallMemberTF.Checked = False
        Me.chkCallMemberTF.EventEnabled = True
        Me.chkCallMemberTF.fnGetText = "회원 자동 선택"
        Me.chkCallMemberTF.Location = New System.Drawing.Point(280, 295)
        Me.chkCallMemberTF.Name = "chkCallMemberTF"
        Me.chkCallMemberTF.Size = New System.Drawing.Size(150, 24)
        Me.chkCallMemberTF.TabIndex = 80
        'chkCallPopupTF
        Me.chkCallPopupTF.BackColor = System.Drawing.Color.Transparent
        Me.chkCallPopupTF.Checked = False
        Me.chkCallPopupTF.EventEnabled = True
        Me.chkCallPopupTF.fnGetText = "회원 정보 새창보기"
        Me.chkCallPopupTF.Location = New System.Drawing.Point(440, 295)
        Me.chkCallPopupTF.Name = "chkCallPopupTF"
        Me.chkCallPopupTF.Size = New System.Drawing.Size(150, 24)
        Me.chkCallPopupTF.TabIndex = 81
        'RcCommentLabel2
        Me.RcCommentLabel2.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel2.fnSetText = "정상적인 발신번호표시 작동을 위해서 비타민CRM이 관리자 권한으로 실행되어야 합니다."
        Me.RcCommentLabel2.Location = New System.Drawing.Point(8, 396)
        Me.RcCommentLabel2.Name = "RcCommentLabel2"
        Me.RcCommentLabel2.Size = New System.Drawing.Size(672, 24)
        Me.RcCommentLabel2.TabIndex = 77
        Me.RcCommentLabel2.TabStop = False
        'RcCommentLabel1
        Me.RcCommentLabel1.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel1.fnSetText = "이 설정은 비타민CRM을 재시작하셔야 적용됩니다."
        Me.RcCommentLabel1.Location = New System.Drawing.Point(8, 428)
        Me.RcCommentLabel1.Name = "RcCommentLabel1"
        Me.RcCommentLabel1.Size = New System.Drawing.Size(672, 24)
        Me.RcCommentLabel1.TabIndex = 73
        Me.RcCommentLabel1.TabStop = False
        'Label56
        Me.Label56.BackColor = System.Drawing.Color.Transparent
        Me.Label56.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label56.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label56.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label56.Location = New System.Drawing.Point(8, 8)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(680, 23)
        Me.Label56.TabIndex = 0
        Me.Label56.Text = "발신 번호 표시"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'btnShowKtJoin
        Me.btnShowKtJoin.BackColor = System.Drawing.Color.White
        Me.btnShowKtJoin.ForeColor = System.Drawing.Color.Black
        Me.btnShowKtJoin.Location = New System.Drawing.Point(280, 95)
        Me.btnShowKtJoin.Name = "btnShowKtJoin"
        Me.btnShowKtJoin.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.NomalColor
        Me.btnShowKtJoin.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnShowKtJoin.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnShowKtJoin.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnShowKtJoin.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnShowKtJoin.SetFocusMark = True
        Me.btnShowKtJoin.SetImageXGap = 0
        Me.btnShowKtJoin.SetImageYGap = 0
        Me.btnShowKtJoin.SetLeftRounding = True
        Me.btnShowKtJoin.SetOnOff = True
        Me.btnShowKtJoin.SetRightRounding = True
        Me.btnShowKtJoin.SetSubTextMode = False
        Me.btnShowKtJoin.SetXGap = 0
        Me.btnShowKtJoin.SetYGap = 0
        Me.btnShowKtJoin.Size = New System.Drawing.Size(152, 24)
        Me.btnShowKtJoin.TabIndex = 7
        Me.btnShowKtJoin.Text = "KT 회선 청약"
        Me.btnShowKtJoin.UseVisualStyleBackColor = False
        'txtCidId
        Me.txtCidId.BackColor = System.Drawing.Color.White
        Me.txtCidId.ForeColor = System.Drawing.Color.Black
        Me.txtCidId.Location = New System.Drawing.Point(120, 95)
        Me.txtCidId.MaxLength = 40
        Me.txtCidId.Name = "txtCidId"
        Me.txtCidId.SetBackColor = System.Drawing.Color.White
        Me.txtCidId.SetBackColorChange = True
        Me.txtCidId.SetEnterToTabTF = False
        Me.txtCidId.SetForeColor = System.Drawing.Color.Black
        Me.txtCidId.SetInputAutoComma = False
        Me.txtCidId.SetInputDecimalPoint = False
        Me.txtCidId.SetInputMinus = False
        Me.txtCidId.SetInputNumber = False
        Me.txtCidId.SetInputPlus = False
        Me.txtCidId.Size = New System.Drawing.Size(152, 23)
        Me.txtCidId.TabIndex = 6
        Me.txtCidId.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtCidId.TextDefault = ""
        'lblCidId
        Me.lblCidId.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblCidId.ForeColor = System.Drawing.Color.DimGray
        Me.lblCidId.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblCidId.Location = New System.Drawing.Point(8, 96)
        Me.lblCidId.Name = "lblCidId"
        Me.lblCidId.Size = New System.Drawing.Size(104, 24)
        Me.lblCidId.TabIndex = 5
        Me.lblCidId.Text = "아이디"
        Me.lblCidId.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'cboCidAlertTime
        Me.cboCidAlertTime.BackColor = System.Drawing.SystemColors.Window
        Me.cboCidAlertTime.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboCidAlertTime.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCidAlertTime.fnSetDefaultTextColor = False
        Me.cboCidAlertTime.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.cboCidAlertTime.ItemHeight = 19
        Me.cboCidAlertTime.Location = New System.Drawing.Point(120, 360)
        Me.cboCidAlertTime.Name = "cboCidAlertTime"
        Me.cboCidAlertTime.Size = New System.Drawing.Size(152, 25)
        Me.cboCidAlertTime.TabIndex = 75
        'txtCidPwd
        Me.txtCidPwd.BackColor = System.Drawing.Color.White
        Me.txtCidPwd.ForeColor = System.Drawing.Color.Black
        Me.txtCidPwd.Location = New System.Drawing.Point(120, 127)
        Me.txtCidPwd.MaxLength = 40
        Me.txtCidPwd.Name = "txtCidPwd"
        Me.txtCidPwd.PasswordChar = Global.Microsoft.VisualBasic.ChrW(9679)
        Me.txtCidPwd.SetBackColor = System.Drawing.Color.White
        Me.txtCidPwd.SetBackColorChange = True
        Me.txtCidPwd.SetEnterToTabTF = False
        Me.txtCidPwd.SetForeColor = System.Drawing.Color.Black
        Me.txtCidPwd.SetInputAutoComma = False
        Me.txtCidPwd.SetInputDecimalPoint = False
        Me.txtCidPwd.SetInputMinus = False
        Me.txtCidPwd.SetInputNumber = False
        Me.txtCidPwd.SetInputPlus = False
        Me.txtCidPwd.Size = New System.Drawing.Size(152, 23)
        Me.txtCidPwd.TabIndex = 9
        Me.txtCidPwd.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtCidPwd.TextDefault = ""
        'Label3
        Me.Label3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label3.ForeColor = System.Drawing.Color.DimGray
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(8, 360)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(104, 24)
        Me.Label3.TabIndex = 74
        Me.Label3.Text = "알림창 표시 시간"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lblCidPwd
        Me.lblCidPwd.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblCidPwd.ForeColor = System.Drawing.Color.DimGray
        Me.lblCidPwd.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblCidPwd.Location = New System.Drawing.Point(8, 128)
        Me.lblCidPwd.Name = "lblCidPwd"
        Me.lblCidPwd.Size = New System.Drawing.Size(104, 24)
        Me.lblCidPwd.TabIndex = 8
        Me.lblCidPwd.Text = "비밀번호"
        Me.lblCidPwd.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label19
        Me.Label19.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label19.ForeColor = System.Drawing.Color.DimGray
        Me.Label19.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label19.Location = New System.Drawing.Point(8, 264)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(104, 24)
        Me.Label19.TabIndex = 13
        Me.Label19.Text = "전화 수신"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'btnShowLGU
        Me.btnShowLGU.BackColor = System.Drawing.Color.White
        Me.btnShowLGU.ForeColor = System.Drawing.Color.Black
        Me.btnShowLGU.Location = New System.Drawing.Point(280, 63)
        Me.btnShowLGU.Name = "btnShowLGU"
        Me.btnShowLGU.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.NomalColor
        Me.btnShowLGU.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnShowLGU.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnShowLGU.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnShowLGU.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnShowLGU.SetFocusMark = True
        Me.btnShowLGU.SetImageXGap = 0
        Me.btnShowLGU.SetImageYGap = 0
        Me.btnShowLGU.SetLeftRounding = True
        Me.btnShowLGU.SetOnOff = True
        Me.btnShowLGU.SetRightRounding = True
        Me.btnShowLGU.SetSubTextMode = False
        Me.btnShowLGU.SetXGap = 0
        Me.btnShowLGU.SetYGap = 0
        Me.btnShowLGU.Size = New System.Drawing.Size(152, 24)
        Me.btnShowLGU.TabIndex = 4
        Me.btnShowLGU.Text = "센트릭스 홈페이지"
        Me.btnShowLGU.UseVisualStyleBackColor = False
        'Label5
        Me.Label5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label5.ForeColor = System.Drawing.Color.DimGray
        Me.Label5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.Location = New System.Drawing.Point(8, 64)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(104, 24)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "통신사"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'chkViewAlertTF
        Me.chkViewAlertTF.BackColor = System.Drawing.Color.Transparent
        Me.chkViewAlertTF.Checked = True
        Me.chkViewAlertTF.EventEnabled = True
        Me.chkViewAlertTF.fnGetText = "알림창 표시"
        Me.chkViewAlertTF.Location = New System.Drawing.Point(120, 263)
        Me.chkViewAlertTF.Name = "chkViewAlertTF"
        Me.chkViewAlertTF.Size = New System.Drawing.Size(150, 24)
        Me.chkViewAlertTF.TabIndex = 14
        'chkViewMemberTF
        Me.chkViewMemberTF.BackColor = System.Drawing.Color.Transparent
        Me.chkViewMemberTF.Checked = True
        Me.chkViewMemberTF.EventEnabled = True
        Me.chkViewMemberTF.fnGetText = "회원 자동 선택"
        Me.chkViewMemberTF.Location = New System.Drawing.Point(280, 263)
        Me.chkViewMemberTF.Name = "chkViewMemberTF"
        Me.chkViewMemberTF.Size = New System.Drawing.Size(150, 24)
        Me.chkViewMemberTF.TabIndex = 15
        'pnlKtHelp
        Me.pnlKtHelp.BackColor = System.Drawing.Color.DimGray
        Me.pnlKtHelp.Controls.Add(Me.txtCidHelp)
        Me.pnlKtHelp.Location = New System.Drawing.Point(120, 160)
        Me.pnlKtHelp.Name = "pnlKtHelp"
        Me.pnlKtHelp.Size = New System.Drawing.Size(560, 96)
        Me.pnlKtHelp.TabIndex = 12
        'txtCidHelp
        Me.txtCidHelp.BackColor = System.Drawing.Color.Transparent
        Me.txtCidHelp.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.txtCidHelp.ForeColor = System.Drawing.Color.Gold
        Me.txtCidHelp.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtCidHelp.Location = New System.Drawing.Point(8, 8)
        Me.txtCidHelp.Name = "txtCidHelp"
        Me.txtCidHelp.Size = New System.Drawing.Size(552, 80)
        Me.txtCidHelp.TabIndex = 0
        Me.txtCidHelp.Text = "기존 KT의 ""통화매니저""를 사용중인 고객님은 KT 고객센터로 연락하셔서 ""통화매니저""를 해지하고, ""통화매니저API""를 가입해 주셔야 합니다. (PC 청약 불가)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "CP코드 : 70040  /  솔루션코드 : 11"
        'cboCidDiv
        Me.cboCidDiv.BackColor = System.Drawing.SystemColors.Window
        Me.cboCidDiv.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboCidDiv.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCidDiv.fnSetDefaultTextColor = True
        Me.cboCidDiv.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.cboCidDiv.ItemHeight = 19
        Me.cboCidDiv.Location = New System.Drawing.Point(120, 63)
        Me.cboCidDiv.Name = "cboCidDiv"
        Me.cboCidDiv.Size = New System.Drawing.Size(152, 25)
        Me.cboCidDiv.TabIndex = 3
        'Label1
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(8, 32)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(680, 23)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "발신번호서비스를 연동하여 전화가 오면 누구의 전화인지 바로 알 수 있습니다."
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'btnTestLogin
        Me.btnTestLogin.BackColor = System.Drawing.Color.White
        Me.btnTestLogin.ForeColor = System.Drawing.Color.Black
        Me.btnTestLogin.Location = New System.Drawing.Point(280, 127)
        Me.btnTestLogin.Name = "btnTestLogin"
        Me.btnTestLogin.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.NomalColor
        Me.btnTestLogin.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnTestLogin.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnTestLogin.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnTestLogin.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnTestLogin.SetFocusMark = True
        Me.btnTestLogin.SetImageXGap = 0
        Me.btnTestLogin.SetImageYGap = 0
        Me.btnTestLogin.SetLeftRounding = True
        Me.btnTestLogin.SetOnOff = True
        Me.btnTestLogin.SetRightRounding = True
        Me.btnTestLogin.SetSubTextMode = False
        Me.btnTestLogin.SetXGap = 0
        Me.btnTestLogin.SetYGap = 0
        Me.btnTestLogin.Size = New System.Drawing.Size(152, 24)
        Me.btnTestLogin.TabIndex = 10
        Me.btnTestLogin.Text = "테스트 로그인"
        Me.btnTestLogin.UseVisualStyleBackColor = False
        'chkViewPopupTF
        Me.chkViewPopupTF.BackColor = System.Drawing.Color.Transparent
        Me.chkViewPopupTF.Checked = False
        Me.chkViewPopupTF.EventEnabled = True
        Me.chkViewPopupTF.fnGetText = "회원 정보 새창보기"
        Me.chkViewPopupTF.Location = New System.Drawing.Point(440, 263)
        Me.chkViewPopupTF.Name = "chkViewPopupTF"
        Me.chkViewPopupTF.Size = New System.Drawing.Size(150, 24)
        Me.chkViewPopupTF.TabIndex = 16
        'btnKtPwdFind
        Me.btnKtPwdFind.BackColor = System.Drawing.Color.White
        Me.btnKtPwdFind.ForeColor = System.Drawing.Color.Black
        Me.btnKtPwdFind.Location = New System.Drawing.Point(440, 127)
        Me.btnKtPwdFind.Name = "btnKtPwdFind"
        Me.btnKtPwdFind.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.NomalColor
        Me.btnKtPwdFind.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnKtPwdFind.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnKtPwdFind.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnKtPwdFind.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnKtPwdFind.SetFocusMark = True
        Me.btnKtPwdFind.SetImageXGap = 0
        Me.btnKtPwdFind.SetImageYGap = 0
        Me.btnKtPwdFind.SetLeftRounding = True
        Me.btnKtPwdFind.SetOnOff = True
        Me.btnKtPwdFind.SetRightRounding = True
        Me.btnKtPwdFind.SetSubTextMode = False
        Me.btnKtPwdFind.SetXGap = 0
        Me.btnKtPwdFind.SetYGap = 0
        Me.btnKtPwdFind.Size = New System.Drawing.Size(152, 24)
        Me.btnKtPwdFind.TabIndex = 11
        Me.btnKtPwdFind.Text = "비밀번호 찾기"
        Me.btnKtPwdFind.UseVisualStyleBackColor = False
        'TabPage8
        Me.TabPage8.BackColor = System.Drawing.Color.White
        Me.TabPage8.Controls.Add(Me.chkMissCallPushTF)
        Me.TabPage8.Controls.Add(Me.Label91)
        Me.TabPage8.Controls.Add(Me.Label89)
        Me.TabPage8.Controls.Add(Me.Label90)
        Me.TabPage8.Controls.Add(Me.Label32)
        Me.TabPage8.Controls.Add(Me.Label10)
        Me.TabPage8.Controls.Add(Me.Label12)
        Me.TabPage8.Controls.Add(Me.Label29)
        Me.TabPage8.Controls.Add(Me.btnUnRegSmsImage)
        Me.TabPage8.Controls.Add(Me.txtUnRegSmsImage)
        Me.TabPage8.Controls.Add(Me.cboUnRegSmsNumber)
        Me.TabPage8.Controls.Add(Me.Label11)
        Me.TabPage8.Controls.Add(Me.chkUnRegSmsSendTF)
        Me.TabPage8.Controls.Add(Me.Label35)
        Me.TabPage8.Controls.Add(Me.txtUnRegSmsMessage)
        Me.TabPage8.Location = New System.Drawing.Point(4, 34)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Size = New System.Drawing.Size(691, 460)
        Me.TabPage8.TabIndex = 3
        Me.TabPage8.Text = "통화 알림"
        'chkMissCallPushTF
        Me.chkMissCallPushTF.BackColor = System.Drawing.Color.Transparent
        Me.chkMissCallPushTF.Checked = True
        Me.chkMissCallPushTF.EventEnabled = True
        Me.chkMissCallPushTF.fnGetText = "관리자 푸시 알림"
        Me.chkMissCallPushTF.Location = New System.Drawing.Point(120, 320)
        Me.chkMissCallPushTF.Name = "chkMissCallPushTF"
        Me.chkMissCallPushTF.Size = New System.Drawing.Size(150, 24)
        Me.chkMissCallPushTF.TabIndex = 86
        'Label91
        Me.Label91.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label91.ForeColor = System.Drawing.Color.DimGray
        Me.Label91.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label91.Location = New System.Drawing.Point(8, 320)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(104, 24)
        Me.Label91.TabIndex = 87
        Me.Label91.Text = "부재중 알림"
        Me.Label91.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label89
        Me.Label89.BackColor = System.Drawing.Color.Transparent
        Me.Label89.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label89.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label89.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label89.Location = New System.Drawing.Point(8, 264)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(680, 23)
        Me.Label89.TabIndex = 84
        Me.Label89.Text = "부재중 통화"
        Me.Label89.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label90
        Me.Label90.BackColor = System.Drawing.Color.Transparent
        Me.Label90.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label90.ForeColor = System.Drawing.Color.DimGray
        Me.Label90.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label90.Location = New System.Drawing.Point(8, 288)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(680, 23)
        Me.Label90.TabIndex = 85
        Me.Label90.Text = "부재중 통화시 관리자에게 알림을 전송합니다."
        Me.Label90.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label32
        Me.Label32.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label32.ForeColor = System.Drawing.Color.DimGray
        Me.Label32.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label32.Location = New System.Drawing.Point(8, 216)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(104, 24)
        Me.Label32.TabIndex = 83
        Me.Label32.Text = "발신 번호"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label10
        Me.Label10.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label10.ForeColor = System.Drawing.Color.DimGray
        Me.Label10.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label10.Location = New System.Drawing.Point(8, 96)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(104, 24)
        Me.Label10.TabIndex = 82
        Me.Label10.Text = "발송 내용"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label12
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label12.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label12.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label12.Location = New System.Drawing.Point(8, 8)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(680, 23)
        Me.Label12.TabIndex = 80
        Me.Label12.Text = "첫통화 문자"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label29
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.DimGray
        Me.Label29.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label29.Location = New System.Drawing.Point(8, 32)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(680, 23)
        Me.Label29.TabIndex = 81
        Me.Label29.Text = "최근 1년간 통화 이력이 없는 고객에게 매장을 소개할 수 있는 메시지를 발송할 수 있" & _
    "습니다."
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'btnUnRegSmsImage
        Me.btnUnRegSmsImage.ForeColor = System.Drawing.Color.Black
        Me.btnUnRegSmsImage.Location = New System.Drawing.Point(592, 248)
        Me.btnUnRegSmsImage.Name = "btnUnRegSmsImage"
        Me.btnUnRegSmsImage.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.NomalColor
        Me.btnUnRegSmsImage.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnUnRegSmsImage.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnUnRegSmsImage.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnUnRegSmsImage.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnUnRegSmsImage.SetFocusMark = True
        Me.btnUnRegSmsImage.SetImageXGap = 0
        Me.btnUnRegSmsImage.SetImageYGap = 0
        Me.btnUnRegSmsImage.SetLeftRounding = True
        Me.btnUnRegSmsImage.SetOnOff = True
        Me.btnUnRegSmsImage.SetRightRounding = True
        Me.btnUnRegSmsImage.SetSubTextMode = False
        Me.btnUnRegSmsImage.SetXGap = 0
        Me.btnUnRegSmsImage.SetYGap = 0
        Me.btnUnRegSmsImage.Size = New System.Drawing.Size(88, 24)
        Me.btnUnRegSmsImage.TabIndex = 79
        Me.btnUnRegSmsImage.Text = "불러오기"
        Me.btnUnRegSmsImage.UseVisualStyleBackColor = True
        Me.btnUnRegSmsImage.Visible = False
        'txtUnRegSmsImage
        Me.txtUnRegSmsImage.BackColor = System.Drawing.Color.White
        Me.txtUnRegSmsImage.ForeColor = System.Drawing.Color.Black
        Me.txtUnRegSmsImage.Location = New System.Drawing.Point(120, 249)
        Me.txtUnRegSmsImage.MaxLength = 20
        Me.txtUnRegSmsImage.Name = "txtUnRegSmsImage"
        Me.txtUnRegSmsImage.ReadOnly = True
        Me.txtUnRegSmsImage.SetBackColor = System.Drawing.Color.White
        Me.txtUnRegSmsImage.SetBackColorChange = True
        Me.txtUnRegSmsImage.SetEnterToTabTF = False
        Me.txtUnRegSmsImage.SetForeColor = System.Drawing.Color.Black
        Me.txtUnRegSmsImage.SetInputAutoComma = False
        Me.txtUnRegSmsImage.SetInputDecimalPoint = False
        Me.txtUnRegSmsImage.SetInputMinus = False
        Me.txtUnRegSmsImage.SetInputNumber = False
        Me.txtUnRegSmsImage.SetInputPlus = False
        Me.txtUnRegSmsImage.Size = New System.Drawing.Size(464, 23)
        Me.txtUnRegSmsImage.TabIndex = 78
        Me.txtUnRegSmsImage.TextDefault = ""
        Me.txtUnRegSmsImage.Visible = False
        'cboUnRegSmsNumber
        Me.cboUnRegSmsNumber.BackColor = System.Drawing.SystemColors.Window
        Me.cboUnRegSmsNumber.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboUnRegSmsNumber.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboUnRegSmsNumber.fnSetDefaultTextColor = True
        Me.cboUnRegSmsNumber.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.cboUnRegSmsNumber.ItemHeight = 19
        Me.cboUnRegSmsNumber.Location = New System.Drawing.Point(120, 216)
        Me.cboUnRegSmsNumber.Name = "cboUnRegSmsNumber"
        Me.cboUnRegSmsNumber.Size = New System.Drawing.Size(272, 25)
        Me.cboUnRegSmsNumber.TabIndex = 72
        'Label11
        Me.Label11.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label11.ForeColor = System.Drawing.Color.DimGray
        Me.Label11.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label11.Location = New System.Drawing.Point(8, 248)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(104, 24)
        Me.Label11.TabIndex = 77
        Me.Label11.Text = "파일 첨부"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label11.Visible = False
        'chkUnRegSmsSendTF
        Me.chkUnRegSmsSendTF.BackColor = System.Drawing.Color.Transparent
        Me.chkUnRegSmsSendTF.Checked = True
        Me.chkUnRegSmsSendTF.EventEnabled = True
        Me.chkUnRegSmsSendTF.fnGetText = "사용"
        Me.chkUnRegSmsSendTF.Location = New System.Drawing.Point(120, 64)
        Me.chkUnRegSmsSendTF.Name = "chkUnRegSmsSendTF"
        Me.chkUnRegSmsSendTF.Size = New System.Drawing.Size(150, 24)
        Me.chkUnRegSmsSendTF.TabIndex = 68
        'Label35
        Me.Label35.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label35.ForeColor = System.Drawing.Color.DimGray
        Me.Label35.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label35.Location = New System.Drawing.Point(8, 64)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(104, 24)
        Me.Label35.TabIndex = 68
        Me.Label35.Text = "문자 발송"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'txtUnRegSmsMessage
        Me.txtUnRegSmsMessage.AcceptsReturn = True
        Me.txtUnRegSmsMessage.BackColor = System.Drawing.Color.White
        Me.txtUnRegSmsMessage.ForeColor = System.Drawing.Color.Black
        Me.txtUnRegSmsMessage.Location = New System.Drawing.Point(120, 96)
        Me.txtUnRegSmsMessage.MaxLength = 1000
        Me.txtUnRegSmsMessage.Multiline = True
        Me.txtUnRegSmsMessage.Name = "txtUnRegSmsMessage"
        Me.txtUnRegSmsMessage.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtUnRegSmsMessage.SetBackColor = System.Drawing.Color.White
        Me.txtUnRegSmsMessage.SetBackColorChange = True
        Me.txtUnRegSmsMessage.SetEnterToTabTF = False
        Me.txtUnRegSmsMessage.SetForeColor = System.Drawing.Color.Black
        Me.txtUnRegSmsMessage.SetInputAutoComma = False
        Me.txtUnRegSmsMessage.SetInputDecimalPoint = False
        Me.txtUnRegSmsMessage.SetInputMinus = False
        Me.txtUnRegSmsMessage.SetInputNumber = False
        Me.txtUnRegSmsMessage.SetInputPlus = False
        Me.txtUnRegSmsMessage.Size = New System.Drawing.Size(272, 112)
        Me.txtUnRegSmsMessage.TabIndex = 70
        Me.txtUnRegSmsMessage.TextDefault = "첫전화 감사 메시지"
        'tabMultiCid
        Me.tabMultiCid.Controls.Add(Me.Label93)
        Me.tabMultiCid.Controls.Add(Me.Label55)
        Me.tabMultiCid.Controls.Add(Me.Panel2)
        Me.tabMultiCid.Controls.Add(Me.chkMultiCidTF)
        Me.tabMultiCid.Controls.Add(Me.Label36)
        Me.tabMultiCid.Location = New System.Drawing.Point(4, 34)
        Me.tabMultiCid.Name = "tabMultiCid"
        Me.tabMultiCid.Size = New System.Drawing.Size(691, 460)
        Me.tabMultiCid.TabIndex = 5
        Me.tabMultiCid.Text = "여러 PC 알림"
        Me.tabMultiCid.UseVisualStyleBackColor = True
        'Label93
        Me.Label93.BackColor = System.Drawing.Color.Transparent
        Me.Label93.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label93.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label93.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label93.Location = New System.Drawing.Point(8, 8)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(680, 23)
        Me.Label93.TabIndex = 0
        Me.Label93.Text = "여러 PC 알림"
        Me.Label93.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label55
        Me.Label55.BackColor = System.Drawing.Color.Transparent
        Me.Label55.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label55.ForeColor = System.Drawing.Color.DimGray
        Me.Label55.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label55.Location = New System.Drawing.Point(8, 32)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(680, 23)
        Me.Label55.TabIndex = 1
        Me.Label55.Text = "발신번호표시는 한대의 PC에서만 표시되지만, 내부 통신을 통하여 여러 PC에 표시할 수" & _
    " 있습니다."
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Panel2
        Me.Panel2.BackColor = System.Drawing.Color.DimGray
        Me.Panel2.Controls.Add(Me.txtMultiCidHelp)
        Me.Panel2.Location = New System.Drawing.Point(120, 96)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(560, 136)
        Me.Panel2.TabIndex = 21
        'txtMultiCidHelp
        Me.txtMultiCidHelp.BackColor = System.Drawing.Color.Transparent
        Me.txtMultiCidHelp.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.txtMultiCidHelp.ForeColor = System.Drawing.Color.Gold
        Me.txtMultiCidHelp.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtMultiCidHelp.Location = New System.Drawing.Point(8, 8)
        Me.txtMultiCidHelp.Name = "txtMultiCidHelp"
        Me.txtMultiCidHelp.Size = New System.Drawing.Size(552, 120)
        Me.txtMultiCidHelp.TabIndex = 0
        Me.txtMultiCidHelp.Text = "멀티 PC 알림 사용시 위 발신번호설정은 메인 PC 1대만 설정을 하고, 발신번호가 설정" & _
    "된 PC가 가장 먼저 로그인을 하여야 합니다. 이 후 다른 PC가 로그인시 메인 PC에 접속을 하게" & _
    "됩니다." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "하나의 공유기로 공유된 동일 네트워크상에서만 작동합니다."
        'chkMultiCidTF
        Me.chkMultiCidTF.BackColor = System.Drawing.Color.Transparent
        Me.chkMultiCidTF.Checked = True
        Me.chkMultiCidTF.EventEnabled = True
        Me.chkMultiCidTF.fnGetText = "사용"
        Me.chkMultiCidTF.Location = New System.Drawing.Point(120, 64)
        Me.chkMultiCidTF.Name = "chkMultiCidTF"
        Me.chkMultiCidTF.Size = New System.Drawing.Size(150, 24)
        Me.chkMultiCidTF.TabIndex = 20
        'Label36
        Me.Label36.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label36.ForeColor = System.Drawing.Color.DimGray
        Me.Label36.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label36.Location = New System.Drawing.Point(8, 64)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(104, 24)
        Me.Label36.TabIndex = 19
        Me.Label36.Text = "여러 PC 알림"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lvConfig
        Me.lvConfig.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1})
        Me.lvConfig.FullRowSelect = True
        Me.lvConfig.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.lvConfig.HideSelection = False
        Me.lvConfig.Location = New System.Drawing.Point(8, 8)
        Me.lvConfig.MultiSelect = False
        Me.lvConfig.Name = "lvConfig"
        Me.lvConfig.Size = New System.Drawing.Size(192, 496)
        Me.lvConfig.SmallImageList = Me.imgConfigType
        Me.lvConfig.TabIndex = 59
        Me.lvConfig.UseCompatibleStateImageBehavior = False
        Me.lvConfig.View = System.Windows.Forms.View.Details
        'ColumnHeader1
        Me.ColumnHeader1.Text = "설정"
        Me.ColumnHeader1.Width = 144
        'imgConfigType
        Me.imgConfigType.ImageStream = CType(resources.GetObject("imgConfigType.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgConfigType.TransparentColor = System.Drawing.Color.Transparent
        Me.imgConfigType.Images.SetKeyName(0, "default_1arrow.png")
        'pnlETax
        Me.pnlETax.Controls.Add(Me.RcCommentLabel12)
        Me.pnlETax.Controls.Add(Me.txtETaxStatus)
        Me.pnlETax.Controls.Add(Me.RcCommentLabel11)
        Me.pnlETax.Controls.Add(Me.Label39)
        Me.pnlETax.Controls.Add(Me.btnETaxSignReg)
        Me.pnlETax.Controls.Add(Me.chkETaxUseTF)
        Me.pnlETax.Controls.Add(Me.Label41)
        Me.pnlETax.Controls.Add(Me.Label42)
        Me.pnlETax.Controls.Add(Me.Label44)
        Me.pnlETax.Controls.Add(Me.Label45)
        Me.pnlETax.Controls.Add(Me.Label46)
        Me.pnlETax.fnSetDiameter = 0
        Me.pnlETax.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.pnlETax.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.pnlETax.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.pnlETax.Location = New System.Drawing.Point(208, 8)
        Me.pnlETax.Name = "pnlETax"
        Me.pnlETax.Size = New System.Drawing.Size(696, 496)
        Me.pnlETax.TabIndex = 63
        Me.pnlETax.Visible = False
        'RcCommentLabel12
        Me.RcCommentLabel12.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel12.fnSetText = "자신의 사업자 정보를 확인하여 정확하게 입력하여 주세요."
        Me.RcCommentLabel12.Location = New System.Drawing.Point(120, 224)
        Me.RcCommentLabel12.Name = "RcCommentLabel12"
        Me.RcCommentLabel12.Size = New System.Drawing.Size(568, 24)
        Me.RcCommentLabel12.TabIndex = 11
        Me.RcCommentLabel12.TabStop = False
        'txtETaxStatus
        Me.txtETaxStatus.BackColor = System.Drawing.Color.Transparent
        Me.txtETaxStatus.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtETaxStatus.ForeColor = System.Drawing.Color.Black
        Me.txtETaxStatus.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtETaxStatus.Location = New System.Drawing.Point(120, 96)
        Me.txtETaxStatus.Name = "txtETaxStatus"
        Me.txtETaxStatus.Size = New System.Drawing.Size(120, 24)
        Me.txtETaxStatus.TabIndex = 5
        Me.txtETaxStatus.Text = "미등록"
        Me.txtETaxStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'RcCommentLabel11
        Me.RcCommentLabel11.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel11.fnSetText = "전자세금계산서 발행용 공인인증서를 등록하여 주세요."
        Me.RcCommentLabel11.Location = New System.Drawing.Point(120, 160)
        Me.RcCommentLabel11.Name = "RcCommentLabel11"
        Me.RcCommentLabel11.Size = New System.Drawing.Size(568, 24)
        Me.RcCommentLabel11.TabIndex = 8
        Me.RcCommentLabel11.TabStop = False
        'Label39
        Me.Label39.BackColor = System.Drawing.Color.Transparent
        Me.Label39.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.DimGray
        Me.Label39.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label39.Location = New System.Drawing.Point(8, 32)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(680, 23)
        Me.Label39.TabIndex = 1
        Me.Label39.Text = "비타민CRM에서 간편하게 국세청 연동 전자세금계산서를 발행할 수 있습니다."
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'btnETaxSignReg
        Me.btnETaxSignReg.BackColor = System.Drawing.Color.White
        Me.btnETaxSignReg.ForeColor = System.Drawing.Color.Black
        Me.btnETaxSignReg.Location = New System.Drawing.Point(120, 128)
        Me.btnETaxSignReg.Name = "btnETaxSignReg"
        Me.btnETaxSignReg.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.NomalColor
        Me.btnETaxSignReg.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnETaxSignReg.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnETaxSignReg.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnETaxSignReg.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnETaxSignReg.SetFocusMark = True
        Me.btnETaxSignReg.SetImageXGap = 0
        Me.btnETaxSignReg.SetImageYGap = 0
        Me.btnETaxSignReg.SetLeftRounding = True
        Me.btnETaxSignReg.SetOnOff = True
        Me.btnETaxSignReg.SetRightRounding = True
        Me.btnETaxSignReg.SetSubTextMode = False
        Me.btnETaxSignReg.SetXGap = 0
        Me.btnETaxSignReg.SetYGap = 0
        Me.btnETaxSignReg.Size = New System.Drawing.Size(120, 24)
        Me.btnETaxSignReg.TabIndex = 7
        Me.btnETaxSignReg.Text = "인증서 등록"
        Me.btnETaxSignReg.UseVisualStyleBackColor = False
        'chkETaxUseTF
        Me.chkETaxUseTF.BackColor = System.Drawing.Color.Transparent
        Me.chkETaxUseTF.Checked = True
        Me.chkETaxUseTF.EventEnabled = True
        Me.chkETaxUseTF.fnGetText = "사용"
        Me.chkETaxUseTF.Location = New System.Drawing.Point(120, 64)
        Me.chkETaxUseTF.Name = "chkETaxUseTF"
        Me.chkETaxUseTF.Size = New System.Drawing.Size(120, 24)
        Me.chkETaxUseTF.TabIndex = 3
        'Label41
        Me.Label41.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label41.ForeColor = System.Drawing.Color.DimGray
        Me.Label41.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label41.Location = New System.Drawing.Point(8, 64)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(104, 24)
        Me.Label41.TabIndex = 2
        Me.Label41.Text = "사용"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label42
        Me.Label42.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label42.ForeColor = System.Drawing.Color.DimGray
        Me.Label42.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label42.Location = New System.Drawing.Point(8, 192)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(104, 24)
        Me.Label42.TabIndex = 9
        Me.Label42.Text = "사업자정보"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label44
        Me.Label44.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label44.ForeColor = System.Drawing.Color.DimGray
        Me.Label44.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label44.Location = New System.Drawing.Point(8, 128)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(104, 24)
        Me.Label44.TabIndex = 6
        Me.Label44.Text = "인증서"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label45
        Me.Label45.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label45.ForeColor = System.Drawing.Color.DimGray
        Me.Label45.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label45.Location = New System.Drawing.Point(8, 96)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(104, 24)
        Me.Label45.TabIndex = 4
        Me.Label45.Text = "등록상태"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label46
        Me.Label46.BackColor = System.Drawing.Color.Transparent
        Me.Label46.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label46.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label46.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label46.Location = New System.Drawing.Point(8, 8)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(680, 23)
        Me.Label46.TabIndex = 0
        Me.Label46.Text = "전자세금계산서"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'pnlEmail
        Me.pnlEmail.Controls.Add(Me.RcCommentLabel5)
        Me.pnlEmail.Controls.Add(Me.Label20)
        Me.pnlEmail.Controls.Add(Me.txtEmailSender)
        Me.pnlEmail.Controls.Add(Me.lblSmtpHelp)
        Me.pnlEmail.Controls.Add(Me.chkSmtpSslTF)
        Me.pnlEmail.Controls.Add(Me.Label24)
        Me.pnlEmail.Controls.Add(Me.Label25)
        Me.pnlEmail.Controls.Add(Me.txtSmtpPort)
        Me.pnlEmail.Controls.Add(Me.Label26)
        Me.pnlEmail.Controls.Add(Me.txtSmtpServer)
        Me.pnlEmail.Controls.Add(Me.lblSmtpIdHelp)
        Me.pnlEmail.Controls.Add(Me.Label27)
        Me.pnlEmail.Controls.Add(Me.btnEmailTest)
        Me.pnlEmail.Controls.Add(Me.cboEmailServer)
        Me.pnlEmail.Controls.Add(Me.Label38)
        Me.pnlEmail.Controls.Add(Me.btnEmailHelp)
        Me.pnlEmail.Controls.Add(Me.Label40)
        Me.pnlEmail.Controls.Add(Me.txtEmailPwd)
        Me.pnlEmail.Controls.Add(Me.Label65)
        Me.pnlEmail.Controls.Add(Me.txtEmailId)
        Me.pnlEmail.Controls.Add(Me.Label66)
        Me.pnlEmail.fnSetDiameter = 0
        Me.pnlEmail.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.pnlEmail.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.pnlEmail.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.pnlEmail.Location = New System.Drawing.Point(208, 8)
        Me.pnlEmail.Name = "pnlEmail"
        Me.pnlEmail.Size = New System.Drawing.Size(696, 496)
        Me.pnlEmail.TabIndex = 68
        Me.pnlEmail.Visible = False
        'RcCommentLabel5
        Me.RcCommentLabel5.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel5.fnSetText = "메일 전송 시 보내는 메일 주소를 지정합니다."
        Me.RcCommentLabel5.Location = New System.Drawing.Point(320, 256)
        Me.RcCommentLabel5.Name = "RcCommentLabel5"
        Me.RcCommentLabel5.Size = New System.Drawing.Size(368, 24)
        Me.RcCommentLabel5.TabIndex = 20
        Me.RcCommentLabel5.TabStop = False
        'Label20
        Me.Label20.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label20.ForeColor = System.Drawing.Color.DimGray
        Me.Label20.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label20.Location = New System.Drawing.Point(8, 256)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(104, 24)
        Me.Label20.TabIndex = 18
        Me.Label20.Text = "보내는 메일"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'txtEmailSender
        Me.txtEmailSender.BackColor = System.Drawing.Color.White
        Me.txtEmailSender.ForeColor = System.Drawing.Color.Black
        Me.txtEmailSender.Location = New System.Drawing.Point(120, 256)
        Me.txtEmailSender.MaxLength = 40
        Me.txtEmailSender.Name = "txtEmailSender"
        Me.txtEmailSender.SetBackColor = System.Drawing.Color.White
        Me.txtEmailSender.SetBackColorChange = True
        Me.txtEmailSender.SetEnterToTabTF = False
        Me.txtEmailSender.SetForeColor = System.Drawing.Color.Black
        Me.txtEmailSender.SetInputAutoComma = False
        Me.txtEmailSender.SetInputDecimalPoint = False
        Me.txtEmailSender.SetInputMinus = False
        Me.txtEmailSender.SetInputNumber = False
        Me.txtEmailSender.SetInputPlus = False
        Me.txtEmailSender.Size = New System.Drawing.Size(192, 25)
        Me.txtEmailSender.TabIndex = 19
        Me.txtEmailSender.TextDefault = ""
        'lblSmtpHelp
        Me.lblSmtpHelp.BackColor = System.Drawing.Color.Transparent
        Me.lblSmtpHelp.fnSetText = "smtp.domain.com 등의 메일 전송 서버 주소를 입력하세요."
        Me.lblSmtpHelp.Location = New System.Drawing.Point(320, 96)
        Me.lblSmtpHelp.Name = "lblSmtpHelp"
        Me.lblSmtpHelp.Size = New System.Drawing.Size(368, 24)
        Me.lblSmtpHelp.TabIndex = 7
        Me.lblSmtpHelp.TabStop = False
        'chkSmtpSslTF
        Me.chkSmtpSslTF.BackColor = System.Drawing.Color.Transparent
        Me.chkSmtpSslTF.Checked = True
        Me.chkSmtpSslTF.EventEnabled = True
        Me.chkSmtpSslTF.fnGetText = "사용"
        Me.chkSmtpSslTF.Location = New System.Drawing.Point(120, 160)
        Me.chkSmtpSslTF.Name = "chkSmtpSslTF"
        Me.chkSmtpSslTF.Size = New System.Drawing.Size(192, 23)
        Me.chkSmtpSslTF.TabIndex = 11
        'Label24
        Me.Label24.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label24.ForeColor = System.Drawing.Color.DimGray
        Me.Label24.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label24.Location = New System.Drawing.Point(8, 159)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(104, 24)
        Me.Label24.TabIndex = 10
        Me.Label24.Text = "보안 연결"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label25
        Me.Label25.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label25.ForeColor = System.Drawing.Color.DimGray
        Me.Label25.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label25.Location = New System.Drawing.Point(8, 127)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(104, 24)
        Me.Label25.TabIndex = 8
        Me.Label25.Text = "SMTP 포트"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'txtSmtpPort
        Me.txtSmtpPort.BackColor = System.Drawing.Color.White
        Me.txtSmtpPort.ForeColor = System.Drawing.Color.Black
        Me.txtSmtpPort.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSmtpPort.Location = New System.Drawing.Point(120, 127)
        Me.txtSmtpPort.MaxLength = 40
        Me.txtSmtpPort.Name = "txtSmtpPort"
        Me.txtSmtpPort.SetBackColor = System.Drawing.Color.White
        Me.txtSmtpPort.SetBackColorChange = True
        Me.txtSmtpPort.SetEnterToTabTF = False
        Me.txtSmtpPort.SetForeColor = System.Drawing.Color.Black
        Me.txtSmtpPort.SetInputAutoComma = False
        Me.txtSmtpPort.SetInputDecimalPoint = False
        Me.txtSmtpPort.SetInputMinus = False
        Me.txtSmtpPort.SetInputNumber = True
        Me.txtSmtpPort.SetInputPlus = False
        Me.txtSmtpPort.Size = New System.Drawing.Size(192, 25)
        Me.txtSmtpPort.TabIndex = 9
        Me.txtSmtpPort.TextDefault = ""
        'Label26
        Me.Label26.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label26.ForeColor = System.Drawing.Color.DimGray
        Me.Label26.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label26.Location = New System.Drawing.Point(8, 96)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(104, 24)
        Me.Label26.TabIndex = 5
        Me.Label26.Text = "SMTP 서버"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'txtSmtpServer
        Me.txtSmtpServer.BackColor = System.Drawing.Color.White
        Me.txtSmtpServer.ForeColor = System.Drawing.Color.Black
        Me.txtSmtpServer.Location = New System.Drawing.Point(120, 96)
        Me.txtSmtpServer.MaxLength = 40
        Me.txtSmtpServer.Name = "txtSmtpServer"
        Me.txtSmtpServer.SetBackColor = System.Drawing.Color.White
        Me.txtSmtpServer.SetBackColorChange = True
        Me.txtSmtpServer.SetEnterToTabTF = False
        Me.txtSmtpServer.SetForeColor = System.Drawing.Color.Black
        Me.txtSmtpServer.SetInputAutoComma = False
        Me.txtSmtpServer.SetInputDecimalPoint = False
        Me.txtSmtpServer.SetInputMinus = False
        Me.txtSmtpServer.SetInputNumber = False
        Me.txtSmtpServer.SetInputPlus = False
        Me.txtSmtpServer.Size = New System.Drawing.Size(192, 25)
        Me.txtSmtpServer.TabIndex = 6
        Me.txtSmtpServer.TextDefault = ""
        'lblSmtpIdHelp
        Me.lblSmtpIdHelp.BackColor = System.Drawing.Color.Transparent
        Me.lblSmtpIdHelp.fnSetText = ""
        Me.lblSmtpIdHelp.Location = New System.Drawing.Point(320, 192)
        Me.lblSmtpIdHelp.Name = "lblSmtpIdHelp"
        Me.lblSmtpIdHelp.Size = New System.Drawing.Size(368, 24)
        Me.lblSmtpIdHelp.TabIndex = 14
        Me.lblSmtpIdHelp.TabStop = False
        'Label27
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.DimGray
        Me.Label27.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label27.Location = New System.Drawing.Point(8, 32)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(680, 23)
        Me.Label27.TabIndex = 1
        Me.Label27.Text = "상담 답변시 답변 내용을 이메일로 전송할 수 있습니다."
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'btnEmailTest
        Me.btnEmailTest.BackColor = System.Drawing.Color.White
        Me.btnEmailTest.ForeColor = System.Drawing.Color.Black
        Me.btnEmailTest.Location = New System.Drawing.Point(320, 224)
        Me.btnEmailTest.Name = "btnEmailTest"
        Me.btnEmailTest.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.NomalColor
        Me.btnEmailTest.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnEmailTest.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnEmailTest.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnEmailTest.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnEmailTest.SetFocusMark = True
        Me.btnEmailTest.SetImageXGap = 0
        Me.btnEmailTest.SetImageYGap = 0
        Me.btnEmailTest.SetLeftRounding = True
        Me.btnEmailTest.SetOnOff = True
        Me.btnEmailTest.SetRightRounding = True
        Me.btnEmailTest.SetSubTextMode = False
        Me.btnEmailTest.SetXGap = 0
        Me.btnEmailTest.SetYGap = 0
        Me.btnEmailTest.Size = New System.Drawing.Size(152, 24)
        Me.btnEmailTest.TabIndex = 17
        Me.btnEmailTest.Text = "테스트 메일 전송"
        Me.btnEmailTest.UseVisualStyleBackColor = False
        'cboEmailServer
        Me.cboEmailServer.BackColor = System.Drawing.SystemColors.Window
        Me.cboEmailServer.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboEmailServer.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboEmailServer.fnSetDefaultTextColor = True
        Me.cboEmailServer.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.cboEmailServer.ItemHeight = 19
        Me.cboEmailServer.Location = New System.Drawing.Point(120, 64)
        Me.cboEmailServer.Name = "cboEmailServer"
        Me.cboEmailServer.Size = New System.Drawing.Size(192, 25)
        Me.cboEmailServer.TabIndex = 3
        'Label38
        Me.Label38.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label38.ForeColor = System.Drawing.Color.DimGray
        Me.Label38.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label38.Location = New System.Drawing.Point(8, 64)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(104, 24)
        Me.Label38.TabIndex = 2
        Me.Label38.Text = "서버"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'btnEmailHelp
        Me.btnEmailHelp.BackColor = System.Drawing.Color.White
        Me.btnEmailHelp.ForeColor = System.Drawing.Color.Black
        Me.btnEmailHelp.Location = New System.Drawing.Point(320, 64)
        Me.btnEmailHelp.Name = "btnEmailHelp"
        Me.btnEmailHelp.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.NomalColor
        Me.btnEmailHelp.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnEmailHelp.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnEmailHelp.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnEmailHelp.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnEmailHelp.SetFocusMark = True
        Me.btnEmailHelp.SetImageXGap = 0
        Me.btnEmailHelp.SetImageYGap = 0
        Me.btnEmailHelp.SetLeftRounding = True
        Me.btnEmailHelp.SetOnOff = True
        Me.btnEmailHelp.SetRightRounding = True
        Me.btnEmailHelp.SetSubTextMode = False
        Me.btnEmailHelp.SetXGap = 0
        Me.btnEmailHelp.SetYGap = 0
        Me.btnEmailHelp.Size = New System.Drawing.Size(152, 24)
        Me.btnEmailHelp.TabIndex = 4
        Me.btnEmailHelp.Text = "도움말"
        Me.btnEmailHelp.UseVisualStyleBackColor = False
        'Label40
        Me.Label40.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label40.ForeColor = System.Drawing.Color.DimGray
        Me.Label40.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label40.Location = New System.Drawing.Point(8, 224)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(104, 24)
        Me.Label40.TabIndex = 15
        Me.Label40.Text = "비밀번호"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'txtEmailPwd
        Me.txtEmailPwd.BackColor = System.Drawing.Color.White
        Me.txtEmailPwd.ForeColor = System.Drawing.Color.Black
        Me.txtEmailPwd.Location = New System.Drawing.Point(120, 224)
        Me.txtEmailPwd.MaxLength = 40
        Me.txtEmailPwd.Name = "txtEmailPwd"
        Me.txtEmailPwd.PasswordChar = Global.Microsoft.VisualBasic.ChrW(9679)
        Me.txtEmailPwd.SetBackColor = System.Drawing.Color.White
        Me.txtEmailPwd.SetBackColorChange = True
        Me.txtEmailPwd.SetEnterToTabTF = False
        Me.txtEmailPwd.SetForeColor = System.Drawing.Color.Black
        Me.txtEmailPwd.SetInputAutoComma = False
        Me.txtEmailPwd.SetInputDecimalPoint = False
        Me.txtEmailPwd.SetInputMinus = False
        Me.txtEmailPwd.SetInputNumber = False
        Me.txtEmailPwd.SetInputPlus = False
        Me.txtEmailPwd.Size = New System.Drawing.Size(192, 25)
        Me.txtEmailPwd.TabIndex = 16
        Me.txtEmailPwd.TextDefault = ""
        'Label65
        Me.Label65.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label65.ForeColor = System.Drawing.Color.DimGray
        Me.Label65.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label65.Location = New System.Drawing.Point(8, 191)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(104, 24)
        Me.Label65.TabIndex = 12
        Me.Label65.Text = "아이디"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'txtEmailId
        Me.txtEmailId.BackColor = System.Drawing.Color.White
        Me.txtEmailId.ForeColor = System.Drawing.Color.Black
        Me.txtEmailId.Location = New System.Drawing.Point(120, 191)
        Me.txtEmailId.MaxLength = 40
        Me.txtEmailId.Name = "txtEmailId"
        Me.txtEmailId.SetBackColor = System.Drawing.Color.White
        Me.txtEmailId.SetBackColorChange = True
        Me.txtEmailId.SetEnterToTabTF = False
        Me.txtEmailId.SetForeColor = System.Drawing.Color.Black
        Me.txtEmailId.SetInputAutoComma = False
        Me.txtEmailId.SetInputDecimalPoint = False
        Me.txtEmailId.SetInputMinus = False
        Me.txtEmailId.SetInputNumber = False
        Me.txtEmailId.SetInputPlus = False
        Me.txtEmailId.Size = New System.Drawing.Size(192, 25)
        Me.txtEmailId.TabIndex = 13
        Me.txtEmailId.TextDefault = ""
        'Label66
        Me.Label66.BackColor = System.Drawing.Color.Transparent
        Me.Label66.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label66.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label66.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label66.Location = New System.Drawing.Point(8, 8)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(680, 23)
        Me.Label66.TabIndex = 0
        Me.Label66.Text = "이메일 설정"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'pnlRecordOn
        Me.pnlRecordOn.Controls.Add(Me.RcCommentLabel15)
        Me.pnlRecordOn.Controls.Add(Me.txtRecordOnPath)
        Me.pnlRecordOn.Controls.Add(Me.btnRecordOnPath)
        Me.pnlRecordOn.Controls.Add(Me.btnRecordOnService)
        Me.pnlRecordOn.Controls.Add(Me.btnRecordOnApply)
        Me.pnlRecordOn.Controls.Add(Me.Label81)
        Me.pnlRecordOn.Controls.Add(Me.txtRecordOnStatus)
        Me.pnlRecordOn.Controls.Add(Me.Label84)
        Me.pnlRecordOn.Controls.Add(Me.Label85)
        Me.pnlRecordOn.Controls.Add(Me.Label87)
        Me.pnlRecordOn.Controls.Add(Me.Label88)
        Me.pnlRecordOn.fnSetDiameter = 0
        Me.pnlRecordOn.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.pnlRecordOn.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.pnlRecordOn.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.pnlRecordOn.Location = New System.Drawing.Point(208, 8)
        Me.pnlRecordOn.Name = "pnlRecordOn"
        Me.pnlRecordOn.Size = New System.Drawing.Size(696, 496)
        Me.pnlRecordOn.TabIndex = 69
        Me.pnlRecordOn.Visible = False
        'RcCommentLabel15
        Me.RcCommentLabel15.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel15.fnSetText = "C:\RecOnData 형태의 레코드온 환경설정의 설정된 폴더를 선택해 주세요."
        Me.RcCommentLabel15.Location = New System.Drawing.Point(120, 184)
        Me.RcCommentLabel15.Name = "RcCommentLabel15"
        Me.RcCommentLabel15.Size = New System.Drawing.Size(568, 24)
        Me.RcCommentLabel15.TabIndex = 82
        'txtRecordOnPath
        Me.txtRecordOnPath.BackColor = System.Drawing.Color.White
        Me.txtRecordOnPath.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtRecordOnPath.ForeColor = System.Drawing.Color.Black
        Me.txtRecordOnPath.Location = New System.Drawing.Point(120, 152)
        Me.txtRecordOnPath.MaxLength = 10
        Me.txtRecordOnPath.Name = "txtRecordOnPath"
        Me.txtRecordOnPath.ReadOnly = True
        Me.txtRecordOnPath.SetBackColor = System.Drawing.Color.White
        Me.txtRecordOnPath.SetBackColorChange = True
        Me.txtRecordOnPath.SetEnterToTabTF = False
        Me.txtRecordOnPath.SetForeColor = System.Drawing.Color.Black
        Me.txtRecordOnPath.SetInputAutoComma = False
        Me.txtRecordOnPath.SetInputDecimalPoint = False
        Me.txtRecordOnPath.SetInputMinus = False
        Me.txtRecordOnPath.SetInputNumber = False
        Me.txtRecordOnPath.SetInputPlus = False
        Me.txtRecordOnPath.Size = New System.Drawing.Size(424, 25)
        Me.txtRecordOnPath.TabIndex = 81
        Me.txtRecordOnPath.TabStop = False
        Me.txtRecordOnPath.TextDefault = ""
        'btnRecordOnPath
        Me.btnRecordOnPath.BackColor = System.Drawing.Color.White
        Me.btnRecordOnPath.ForeColor = System.Drawing.Color.Black
        Me.btnRecordOnPath.Location = New System.Drawing.Point(552, 152)
        Me.btnRecordOnPath.Name = "btnRecordOnPath"
        Me.btnRecordOnPath.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.NomalColor
        Me.btnRecordOnPath.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnRecordOnPath.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnRecordOnPath.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnRecordOnPath.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnRecordOnPath.SetFocusMark = True
        Me.btnRecordOnPath.SetImageXGap = 0
        Me.btnRecordOnPath.SetImageYGap = 0
        Me.btnRecordOnPath.SetLeftRounding = True
        Me.btnRecordOnPath.SetOnOff = True
        Me.btnRecordOnPath.SetRightRounding = True
        Me.btnRecordOnPath.SetSubTextMode = False
        Me.btnRecordOnPath.SetXGap = 0
        Me.btnRecordOnPath.SetYGap = 0
        Me.btnRecordOnPath.Size = New System.Drawing.Size(136, 24)
        Me.btnRecordOnPath.TabIndex = 80
        Me.btnRecordOnPath.Text = "폴더 선택"
        Me.btnRecordOnPath.UseVisualStyleBackColor = False
        'btnRecordOnService
        Me.btnRecordOnService.BackColor = System.Drawing.Color.White
        Me.btnRecordOnService.ForeColor = System.Drawing.Color.Black
        Me.btnRecordOnService.Location = New System.Drawing.Point(120, 120)
        Me.btnRecordOnService.Name = "btnRecordOnService"
        Me.btnRecordOnService.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.NomalColor
        Me.btnRecordOnService.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnRecordOnService.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnRecordOnService.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnRecordOnService.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnRecordOnService.SetFocusMark = True
        Me.btnRecordOnService.SetImageXGap = 0
        Me.btnRecordOnService.SetImageYGap = 0
        Me.btnRecordOnService.SetLeftRounding = True
        Me.btnRecordOnService.SetOnOff = True
        Me.btnRecordOnService.SetRightRounding = True
        Me.btnRecordOnService.SetSubTextMode = False
        Me.btnRecordOnService.SetXGap = 0
        Me.btnRecordOnService.SetYGap = 0
        Me.btnRecordOnService.Size = New System.Drawing.Size(136, 24)
        Me.btnRecordOnService.TabIndex = 79
        Me.btnRecordOnService.Text = "레코드온 안내"
        Me.btnRecordOnService.UseVisualStyleBackColor = False
        'btnRecordOnApply
        Me.btnRecordOnApply.BackColor = System.Drawing.Color.White
        Me.btnRecordOnApply.ForeColor = System.Drawing.Color.Black
        Me.btnRecordOnApply.Location = New System.Drawing.Point(264, 120)
        Me.btnRecordOnApply.Name = "btnRecordOnApply"
        Me.btnRecordOnApply.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.NomalColor
        Me.btnRecordOnApply.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnRecordOnApply.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnRecordOnApply.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnRecordOnApply.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnRecordOnApply.SetFocusMark = True
        Me.btnRecordOnApply.SetImageXGap = 0
        Me.btnRecordOnApply.SetImageYGap = 0
        Me.btnRecordOnApply.SetLeftRounding = True
        Me.btnRecordOnApply.SetOnOff = True
        Me.btnRecordOnApply.SetRightRounding = True
        Me.btnRecordOnApply.SetSubTextMode = False
        Me.btnRecordOnApply.SetXGap = 0
        Me.btnRecordOnApply.SetYGap = 0
        Me.btnRecordOnApply.Size = New System.Drawing.Size(136, 24)
        Me.btnRecordOnApply.TabIndex = 11
        Me.btnRecordOnApply.Text = "서비스 신청"
        Me.btnRecordOnApply.UseVisualStyleBackColor = False
        'Label81
        Me.Label81.BackColor = System.Drawing.Color.Transparent
        Me.Label81.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label81.ForeColor = System.Drawing.Color.DimGray
        Me.Label81.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label81.Location = New System.Drawing.Point(8, 56)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(680, 23)
        Me.Label81.TabIndex = 10
        Me.Label81.Text = "녹취를 위해서 별도의 장치 설치 및 서비스를 가입해 주셔야 합니다."
        'txtRecordOnStatus
        Me.txtRecordOnStatus.BackColor = System.Drawing.Color.Transparent
        Me.txtRecordOnStatus.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtRecordOnStatus.ForeColor = System.Drawing.Color.Black
        Me.txtRecordOnStatus.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtRecordOnStatus.Location = New System.Drawing.Point(120, 88)
        Me.txtRecordOnStatus.Name = "txtRecordOnStatus"
        Me.txtRecordOnStatus.Size = New System.Drawing.Size(120, 24)
        Me.txtRecordOnStatus.TabIndex = 5
        Me.txtRecordOnStatus.Text = "미등록"
        Me.txtRecordOnStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label84
        Me.Label84.BackColor = System.Drawing.Color.Transparent
        Me.Label84.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label84.ForeColor = System.Drawing.Color.DimGray
        Me.Label84.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label84.Location = New System.Drawing.Point(8, 32)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(680, 23)
        Me.Label84.TabIndex = 1
        Me.Label84.Text = "비타민CRM의 녹취 서비스는 (주)비플의 레코드온 서비스와 제휴하여 제공됩니다."
        Me.Label84.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label85
        Me.Label85.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label85.ForeColor = System.Drawing.Color.DimGray
        Me.Label85.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label85.Location = New System.Drawing.Point(8, 88)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(104, 24)
        Me.Label85.TabIndex = 2
        Me.Label85.Text = "등록상태"
        Me.Label85.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label87
        Me.Label87.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label87.ForeColor = System.Drawing.Color.DimGray
        Me.Label87.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label87.Location = New System.Drawing.Point(8, 152)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(104, 24)
        Me.Label87.TabIndex = 4
        Me.Label87.Text = "저장 경로"
        Me.Label87.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label88
        Me.Label88.BackColor = System.Drawing.Color.Transparent
        Me.Label88.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label88.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label88.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label88.Location = New System.Drawing.Point(8, 8)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(680, 23)
        Me.Label88.TabIndex = 0
        Me.Label88.Text = "레코드온"
        Me.Label88.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'pnlBaroErp
        Me.pnlBaroErp.Controls.Add(Me.lblBanner)
        Me.pnlBaroErp.Controls.Add(Me.RcCommentLabel24)
        Me.pnlBaroErp.Controls.Add(Me.RcCommentLabel18)
        Me.pnlBaroErp.Controls.Add(Me.RcCommentLabel17)
        Me.pnlBaroErp.Controls.Add(Me.txtBaroErpPwd)
        Me.pnlBaroErp.Controls.Add(Me.txtBaroErpId)
        Me.pnlBaroErp.Controls.Add(Me.Label105)
        Me.pnlBaroErp.Controls.Add(Me.Label104)
        Me.pnlBaroErp.Controls.Add(Me.btnBaroErpHelp)
        Me.pnlBaroErp.Controls.Add(Me.Label100)
        Me.pnlBaroErp.Controls.Add(Me.Label101)
        Me.pnlBaroErp.fnSetDiameter = 0
        Me.pnlBaroErp.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.pnlBaroErp.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.pnlBaroErp.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.pnlBaroErp.Location = New System.Drawing.Point(208, 8)
        Me.pnlBaroErp.Name = "pnlBaroErp"
        Me.pnlBaroErp.Padding = New System.Windows.Forms.Padding(1)
        Me.pnlBaroErp.Size = New System.Drawing.Size(696, 496)
        Me.pnlBaroErp.TabIndex = 70
        Me.pnlBaroErp.Visible = False
        'lblBanner
        Me.lblBanner.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblBanner.Image = CType(resources.GetObject("lblBanner.Image"), System.Drawing.Image)
        Me.lblBanner.Location = New System.Drawing.Point(1, 1)
        Me.lblBanner.Name = "lblBanner"
        Me.lblBanner.Size = New System.Drawing.Size(694, 200)
        Me.lblBanner.TabIndex = 90
        Me.lblBanner.Text = " "
        Me.lblBanner.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'RcCommentLabel24
        Me.RcCommentLabel24.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel24.fnSetText = "입력한 아이디, 비밀번호는 암호화되어 안전하게 보관, 관리됩니다."
        Me.RcCommentLabel24.Location = New System.Drawing.Point(120, 400)
        Me.RcCommentLabel24.Name = "RcCommentLabel24"
        Me.RcCommentLabel24.Size = New System.Drawing.Size(568, 24)
        Me.RcCommentLabel24.TabIndex = 89
        'RcCommentLabel18
        Me.RcCommentLabel18.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel18.fnSetText = "KB국민은행 스타CMS 로그인 비밀번호를 입력해 주세요. 미입력시 매번 확인을 합니다."
        Me.RcCommentLabel18.Location = New System.Drawing.Point(120, 368)
        Me.RcCommentLabel18.Name = "RcCommentLabel18"
        Me.RcCommentLabel18.Size = New System.Drawing.Size(568, 24)
        Me.RcCommentLabel18.TabIndex = 88
        'RcCommentLabel17
        Me.RcCommentLabel17.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel17.fnSetText = "KB국민은행 스타CMS 로그인 아이디를 입력해 주세요."
        Me.RcCommentLabel17.Location = New System.Drawing.Point(120, 304)
        Me.RcCommentLabel17.Name = "RcCommentLabel17"
        Me.RcCommentLabel17.Size = New System.Drawing.Size(568, 24)
        Me.RcCommentLabel17.TabIndex = 87
        'txtBaroErpPwd
        Me.txtBaroErpPwd.BackColor = System.Drawing.Color.White
        Me.txtBaroErpPwd.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtBaroErpPwd.ForeColor = System.Drawing.Color.Black
        Me.txtBaroErpPwd.Location = New System.Drawing.Point(120, 336)
        Me.txtBaroErpPwd.MaxLength = 20
        Me.txtBaroErpPwd.Name = "txtBaroErpPwd"
        Me.txtBaroErpPwd.PasswordChar = Global.Microsoft.VisualBasic.ChrW(9679)
        Me.txtBaroErpPwd.SetBackColor = System.Drawing.Color.White
        Me.txtBaroErpPwd.SetBackColorChange = True
        Me.txtBaroErpPwd.SetEnterToTabTF = False
        Me.txtBaroErpPwd.SetForeColor = System.Drawing.Color.Black
        Me.txtBaroErpPwd.SetInputAutoComma = False
        Me.txtBaroErpPwd.SetInputDecimalPoint = False
        Me.txtBaroErpPwd.SetInputMinus = False
        Me.txtBaroErpPwd.SetInputNumber = False
        Me.txtBaroErpPwd.SetInputPlus = False
        Me.txtBaroErpPwd.Size = New System.Drawing.Size(136, 25)
        Me.txtBaroErpPwd.TabIndex = 86
        Me.txtBaroErpPwd.TabStop = False
        Me.txtBaroErpPwd.TextDefault = ""
        'txtBaroErpId
        Me.txtBaroErpId.BackColor = System.Drawing.Color.White
        Me.txtBaroErpId.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtBaroErpId.ForeColor = System.Drawing.Color.Black
        Me.txtBaroErpId.Location = New System.Drawing.Point(120, 272)
        Me.txtBaroErpId.MaxLength = 20
        Me.txtBaroErpId.Name = "txtBaroErpId"
        Me.txtBaroErpId.SetBackColor = System.Drawing.Color.White
        Me.txtBaroErpId.SetBackColorChange = True
        Me.txtBaroErpId.SetEnterToTabTF = False
        Me.txtBaroErpId.SetForeColor = System.Drawing.Color.Black
        Me.txtBaroErpId.SetInputAutoComma = False
        Me.txtBaroErpId.SetInputDecimalPoint = False
        Me.txtBaroErpId.SetInputMinus = False
        Me.txtBaroErpId.SetInputNumber = False
        Me.txtBaroErpId.SetInputPlus = False
        Me.txtBaroErpId.Size = New System.Drawing.Size(136, 25)
        Me.txtBaroErpId.TabIndex = 85
        Me.txtBaroErpId.TabStop = False
        Me.txtBaroErpId.TextDefault = ""
        'Label105
        Me.Label105.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label105.ForeColor = System.Drawing.Color.DimGray
        Me.Label105.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label105.Location = New System.Drawing.Point(8, 336)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(104, 24)
        Me.Label105.TabIndex = 84
        Me.Label105.Text = "비밀번호"
        Me.Label105.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label104
        Me.Label104.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label104.ForeColor = System.Drawing.Color.DimGray
        Me.Label104.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label104.Location = New System.Drawing.Point(8, 272)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(104, 24)
        Me.Label104.TabIndex = 83
        Me.Label104.Text = "아이디"
        Me.Label104.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'btnBaroErpHelp
        Me.btnBaroErpHelp.BackColor = System.Drawing.Color.White
        Me.btnBaroErpHelp.ForeColor = System.Drawing.Color.Black
        Me.btnBaroErpHelp.Location = New System.Drawing.Point(120, 240)
        Me.btnBaroErpHelp.Name = "btnBaroErpHelp"
        Me.btnBaroErpHelp.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.NomalColor
        Me.btnBaroErpHelp.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnBaroErpHelp.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnBaroErpHelp.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnBaroErpHelp.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnBaroErpHelp.SetFocusMark = True
        Me.btnBaroErpHelp.SetImageXGap = 0
        Me.btnBaroErpHelp.SetImageYGap = 0
        Me.btnBaroErpHelp.SetLeftRounding = True
        Me.btnBaroErpHelp.SetOnOff = True
        Me.btnBaroErpHelp.SetRightRounding = True
        Me.btnBaroErpHelp.SetSubTextMode = False
        Me.btnBaroErpHelp.SetXGap = 0
        Me.btnBaroErpHelp.SetYGap = 0
        Me.btnBaroErpHelp.Size = New System.Drawing.Size(136, 24)
        Me.btnBaroErpHelp.TabIndex = 79
        Me.btnBaroErpHelp.Text = "바로ERP 안내"
        Me.btnBaroErpHelp.UseVisualStyleBackColor = False
        'Label100
        Me.Label100.BackColor = System.Drawing.Color.Transparent
        Me.Label100.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label100.ForeColor = System.Drawing.Color.DimGray
        Me.Label100.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label100.Location = New System.Drawing.Point(8, 208)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(680, 23)
        Me.Label100.TabIndex = 1
        Me.Label100.Text = "비타민CRM은 KB국민은행과 제휴하여 바로ERP 서비스로 금융 거래 정보를 연동할 수 있" & _
    "습니다."
        Me.Label100.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label101
        Me.Label101.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label101.ForeColor = System.Drawing.Color.DimGray
        Me.Label101.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label101.Location = New System.Drawing.Point(8, 240)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(104, 24)
        Me.Label101.TabIndex = 2
        Me.Label101.Text = "바로ERP"
        Me.Label101.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'pnlIcReader
        Me.pnlIcReader.Controls.Add(Me.txtKaCatModel)
        Me.pnlIcReader.Controls.Add(Me.Label18)
        Me.pnlIcReader.Controls.Add(Me.btnKsCatManual)
        Me.pnlIcReader.Controls.Add(Me.Label16)
        Me.pnlIcReader.Controls.Add(Me.btnKsCatDownload)
        Me.pnlIcReader.Controls.Add(Me.Label13)
        Me.pnlIcReader.Controls.Add(Me.Label15)
        Me.pnlIcReader.Controls.Add(Me.RcDottedLine2)
        Me.pnlIcReader.Controls.Add(Me.Label94)
        Me.pnlIcReader.Controls.Add(Me.Label28)
        Me.pnlIcReader.Controls.Add(Me.Label61)
        Me.pnlIcReader.Controls.Add(Me.txtKsCatIp)
        Me.pnlIcReader.Controls.Add(Me.RcDottedLine3)
        Me.pnlIcReader.Controls.Add(Me.txtKsCatPort)
        Me.pnlIcReader.Controls.Add(Me.Label31)
        Me.pnlIcReader.Controls.Add(Me.Label97)
        Me.pnlIcReader.Controls.Add(Me.cboKsCatId)
        Me.pnlIcReader.Controls.Add(Me.btnKsNetBuy)
        Me.pnlIcReader.Controls.Add(Me.Label37)
        Me.pnlIcReader.Controls.Add(Me.Label95)
        Me.pnlIcReader.Controls.Add(Me.chkKsCatUseTF)
        Me.pnlIcReader.fnSetDiameter = 0
        Me.pnlIcReader.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.pnlIcReader.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.pnlIcReader.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.pnlIcReader.Location = New System.Drawing.Point(208, 8)
        Me.pnlIcReader.Name = "pnlIcReader"
        Me.pnlIcReader.Size = New System.Drawing.Size(696, 496)
        Me.pnlIcReader.TabIndex = 75
        Me.pnlIcReader.Visible = False
        'txtKaCatModel
        Me.txtKaCatModel.BackColor = System.Drawing.Color.White
        Me.txtKaCatModel.ForeColor = System.Drawing.Color.DodgerBlue
        Me.txtKaCatModel.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtKaCatModel.Location = New System.Drawing.Point(120, 176)
        Me.txtKaCatModel.Name = "txtKaCatModel"
        Me.txtKaCatModel.Size = New System.Drawing.Size(328, 24)
        Me.txtKaCatModel.TabIndex = 100
        Me.txtKaCatModel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label18
        Me.Label18.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label18.ForeColor = System.Drawing.Color.DimGray
        Me.Label18.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label18.Location = New System.Drawing.Point(8, 176)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(104, 24)
        Me.Label18.TabIndex = 99
        Me.Label18.Text = "모델명"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'btnKsCatManual
        Me.btnKsCatManual.BackColor = System.Drawing.Color.White
        Me.btnKsCatManual.ForeColor = System.Drawing.Color.Black
        Me.btnKsCatManual.Location = New System.Drawing.Point(280, 360)
        Me.btnKsCatManual.Name = "btnKsCatManual"
        Me.btnKsCatManual.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.NomalColor
        Me.btnKsCatManual.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnKsCatManual.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnKsCatManual.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnKsCatManual.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnKsCatManual.SetFocusMark = True
        Me.btnKsCatManual.SetImageXGap = 0
        Me.btnKsCatManual.SetImageYGap = 0
        Me.btnKsCatManual.SetLeftRounding = True
        Me.btnKsCatManual.SetOnOff = True
        Me.btnKsCatManual.SetRightRounding = True
        Me.btnKsCatManual.SetSubTextMode = False
        Me.btnKsCatManual.SetXGap = 0
        Me.btnKsCatManual.SetYGap = 0
        Me.btnKsCatManual.Size = New System.Drawing.Size(152, 24)
        Me.btnKsCatManual.TabIndex = 98
        Me.btnKsCatManual.Text = "설치 및 설정 매뉴얼"
        Me.btnKsCatManual.UseVisualStyleBackColor = False
        'Label16
        Me.Label16.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label16.ForeColor = System.Drawing.Color.DimGray
        Me.Label16.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label16.Location = New System.Drawing.Point(8, 360)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(104, 24)
        Me.Label16.TabIndex = 97
        Me.Label16.Text = "KSCAT"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'btnKsCatDownload
        Me.btnKsCatDownload.BackColor = System.Drawing.Color.White
        Me.btnKsCatDownload.ForeColor = System.Drawing.Color.Black
        Me.btnKsCatDownload.Location = New System.Drawing.Point(120, 360)
        Me.btnKsCatDownload.Name = "btnKsCatDownload"
        Me.btnKsCatDownload.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.NomalColor
        Me.btnKsCatDownload.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnKsCatDownload.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnKsCatDownload.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnKsCatDownload.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnKsCatDownload.SetFocusMark = True
        Me.btnKsCatDownload.SetImageXGap = 0
        Me.btnKsCatDownload.SetImageYGap = 0
        Me.btnKsCatDownload.SetLeftRounding = True
        Me.btnKsCatDownload.SetOnOff = True
        Me.btnKsCatDownload.SetRightRounding = True
        Me.btnKsCatDownload.SetSubTextMode = False
        Me.btnKsCatDownload.SetXGap = 0
        Me.btnKsCatDownload.SetYGap = 0
        Me.btnKsCatDownload.Size = New System.Drawing.Size(152, 24)
        Me.btnKsCatDownload.TabIndex = 96
        Me.btnKsCatDownload.Text = "다운로드"
        Me.btnKsCatDownload.UseVisualStyleBackColor = False
        'Label13
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(8, 288)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(624, 24)
        Me.Label13.TabIndex = 94
        Me.Label13.Text = "KSCAT 설치 안내"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label15
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.DimGray
        Me.Label15.Location = New System.Drawing.Point(8, 312)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(680, 40)
        Me.Label15.TabIndex = 95
        Me.Label15.Text = "비타민CRM에서 단말기, 멀티서명패드 등으로 결제를 하기 위해서는 KSCAT 프로그램을 추" & _
    "가로 설치해 주셔야 합니다. 만약, 설치 전이라면 아래 버튼을 클릭하여 설치를 하여 주세요."
        'RcDottedLine2
        Me.RcDottedLine2.BackColor = System.Drawing.Color.Transparent
        Me.RcDottedLine2.BackgroundImage = CType(resources.GetObject("RcDottedLine2.BackgroundImage"), System.Drawing.Image)
        Me.RcDottedLine2.Location = New System.Drawing.Point(8, 272)
        Me.RcDottedLine2.Name = "RcDottedLine2"
        Me.RcDottedLine2.Size = New System.Drawing.Size(680, 9)
        Me.RcDottedLine2.TabIndex = 93
        Me.RcDottedLine2.TabStop = False
        'Label28
        Me.Label28.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label28.ForeColor = System.Drawing.Color.DimGray
        Me.Label28.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label28.Location = New System.Drawing.Point(8, 64)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(104, 24)
        Me.Label28.TabIndex = 92
        Me.Label28.Text = "단말기 구매"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'RcDottedLine3
        Me.RcDottedLine3.BackColor = System.Drawing.Color.Transparent
        Me.RcDottedLine3.BackgroundImage = CType(resources.GetObject("RcDottedLine3.BackgroundImage"), System.Drawing.Image)
        Me.RcDottedLine3.Location = New System.Drawing.Point(8, 96)
        Me.RcDottedLine3.Name = "RcDottedLine3"
        Me.RcDottedLine3.Size = New System.Drawing.Size(680, 9)
        Me.RcDottedLine3.TabIndex = 80
        Me.RcDottedLine3.TabStop = False
        'Label31
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.DimGray
        Me.Label31.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label31.Location = New System.Drawing.Point(8, 32)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(680, 23)
        Me.Label31.TabIndex = 1
        Me.Label31.Text = "이노페이, KSNET 가맹점의 경우 단말기를 PC와 연동하여 포스 시스템을 구축할 수 있" & _
    "습니다."
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label37
        Me.Label37.BackColor = System.Drawing.Color.Transparent
        Me.Label37.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label37.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label37.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label37.Location = New System.Drawing.Point(8, 8)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(680, 23)
        Me.Label37.TabIndex = 0
        Me.Label37.Text = "포스결제"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'frmConfigService
        Me.ClientSize = New System.Drawing.Size(912, 552)
        Me.Controls.Add(Me.pnlKsCat)
        Me.Controls.Add(Me.lvConfig)
        Me.Controls.Add(Me.pnlCid)
        Me.Controls.Add(Me.pnlETax)
        Me.Controls.Add(Me.pnlRecordOn)
        Me.Controls.Add(Me.pnlBaroErp)
        Me.Controls.Add(Me.pnlInnoPay)
        Me.Controls.Add(Me.pnlIcReader)
        Me.Controls.Add(Me.pnlEmail)
        Me.Name = "frmConfigService"
        Me.Text = "서비스 연동"
        Me.Controls.SetChildIndex(Me.pnlEmail, 0)
        Me.Controls.SetChildIndex(Me.pnlIcReader, 0)
        Me.Controls.SetChildIndex(Me.pnlInnoPay, 0)
        Me.Controls.SetChildIndex(Me.pnlBaroErp, 0)
        Me.Controls.SetChildIndex(Me.pnlRecordOn, 0)
        Me.Controls.SetChildIndex(Me.pnlETax, 0)
        Me.Controls.SetChildIndex(Me.pnlCid, 0)
        Me.Controls.SetChildIndex(Me.lvConfig, 0)
        Me.Controls.SetChildIndex(Me.pnlMain, 0)
        Me.Controls.SetChildIndex(Me.btnOk, 0)
        Me.Controls.SetChildIndex(Me.btnCancel, 0)
        Me.Controls.SetChildIndex(Me.pnlKsCat, 0)
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlInnoPay.ResumeLayout(False)
        Me.pnlInnoPay.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.pnlKsCat.ResumeLayout(False)
        Me.pnlKsCat.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.pnlCid.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        Me.pnlKtHelp.ResumeLayout(False)
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage8.PerformLayout()
        Me.tabMultiCid.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.pnlETax.ResumeLayout(False)
        Me.pnlEmail.ResumeLayout(False)
        Me.pnlEmail.PerformLayout()
        Me.pnlRecordOn.ResumeLayout(False)
        Me.pnlRecordOn.PerformLayout()
        Me.pnlBaroErp.ResumeLayout(False)
        Me.pnlBaroErp.PerformLayout()
        Me.pnlIcReader.ResumeLayout(False)
        Me.pnlIcReader.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
