Partial Class frmMainMdi5
    Inherits System.Windows.Forms.Form

    'Windows Form 디자이너를 사용하여 수정할 수 있습니다. 
    'Windows Form 디자이너를 사용하여 코드를 수정하지 마십시오. 
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMainMdi5))
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.sslProgramVersion = New System.Windows.Forms.ToolStripStatusLabel()
        Me.sslUserName = New System.Windows.Forms.ToolStripStatusLabel()
        Me.sslShopKey = New System.Windows.Forms.ToolStripDropDownButton()
        Me.sslLimitDate = New System.Windows.Forms.ToolStripStatusLabel()
        Me.sslRemaindSms = New System.Windows.Forms.ToolStripStatusLabel()
        Me.sslCidStatus = New System.Windows.Forms.ToolStripStatusLabel()
        Me.sslCidConfig = New System.Windows.Forms.ToolStripStatusLabel()
        Me.sslChime = New System.Windows.Forms.ToolStripStatusLabel()
        Me.sslEtcMemo = New System.Windows.Forms.ToolStripStatusLabel()
        Me.lblCompanyZalsanix = New System.Windows.Forms.ToolStripStatusLabel()
        Me.TimerSmsCheck = New System.Windows.Forms.Timer(Me.components)
        Me.pnlMainContainer = New System.Windows.Forms.Panel()
        Me.imgCid = New System.Windows.Forms.ImageList(Me.components)
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.splMemberAttend = New System.Windows.Forms.Splitter()
        Me.pnlMainMenu = New System.Windows.Forms.Panel()
        Me.btnUsePlan = New RenriLia.ucMenuItem()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.btnTool = New RenriLia.ucMenuItem()
        Me.btnStaff = New RenriLia.ucMenuItem()
        Me.btnProduct = New RenriLia.ucMenuItem()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnStatus = New RenriLia.ucMenuItem()
        Me.btnPayment = New RenriLia.ucMenuItem()
        Me.btnAttend = New RenriLia.ucMenuItem()
        Me.btnCounsel = New RenriLia.ucMenuItem()
        Me.btnReserve = New RenriLia.ucMenuItem()
        Me.btnMessage = New RenriLia.ucMenuItem()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.btnNonMember = New RenriLia.ucMenuItem()
        Me.btnOnlineMember = New RenriLia.ucMenuItem()
        Me.btnMemberList = New RenriLia.ucMenuItem()
        Me.btnMemberInfo = New RenriLia.ucMenuItem()
        Me.btnCommunity = New RenriLia.ucMenuItem()
        Me.btnHome = New RenriLia.ucMenuItem()
        Me.btnFastAdd = New System.Windows.Forms.Label()
        Me.cmsTool = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.mnuCardAttend = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuInstallSalePay = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuAppPointSend = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuAutoProductReturn = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuKioskAttend = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuKioskReserve = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuKioskPayment = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuBaroErpTransfer = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuBaroErpTranCheck = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuBlackList = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuHolidayList = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuMemberExcelAdd = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuProductExcelAdd = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuAgentExcelAdd = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuPaymentExcelAdd = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuSmsSendExcel = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmsNonMember = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.mnuNonPaymentAdd = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuNonReserveAdd = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuNonCounselAdd = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuNonAttendAdd = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuNonMemberLine = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuNonSmsSend = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuNonMemberPayment = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuNoMemberModify = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmsStatus = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.mnuStatusMember = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuStatusPayment = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuStatusReserve = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuStatusCounsel = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuStatusPaymentForShop = New System.Windows.Forms.ToolStripMenuItem()
        Me.txtLog = New System.Windows.Forms.TextBox()
        Me.pnlAdmin = New System.Windows.Forms.Panel()
        Me.btnDummyMobileEnabled = New RiverControl.RiverButton()
        Me.btnInnoPaySms = New RiverControl.RiverButton()
        Me.btnAdminCallSend = New RiverControl.RiverButton()
        Me.btnAdminCallSpam = New RiverControl.RiverButton()
        Me.btnAdminCallCidAd = New RiverControl.RiverButton()
        Me.btnAdminCallFormAd = New RiverControl.RiverButton()
        Me.btnAdminCallCidLG = New RiverControl.RiverButton()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.RcDottedLine1 = New RiverControl.rcDottedLine()
        Me.btnAdminCallCid = New RiverControl.RiverButton()
        Me.btnAdminClose = New RiverControl.RiverButton()
        Me.cmsUsePlan = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.mnuUsePlanPay = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuMoneyRecharge = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuUsePlanUpgrade = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuUseMemberLimit = New System.Windows.Forms.ToolStripMenuItem()
        Me.UcAttendMember1 = New RenriLia.ucAttendMember()
        Me.UcMainTopNew1 = New RenriLia.ucMainTopNew()
        Me.mnuNonFaxSend = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatusStrip1.SuspendLayout()
        Me.pnlMainMenu.SuspendLayout()
        Me.cmsTool.SuspendLayout()
        Me.cmsNonMember.SuspendLayout()
        Me.cmsStatus.SuspendLayout()
        Me.pnlAdmin.SuspendLayout()
        Me.cmsUsePlan.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.sslProgramVersion, Me.sslUserName, Me.sslShopKey, Me.sslLimitDate, Me.sslRemaindSms, Me.sslCidStatus, Me.sslCidConfig, Me.sslChime, Me.sslEtcMemo, Me.lblCompanyZalsanix})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 861)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.ManagerRenderMode
        Me.StatusStrip1.ShowItemToolTips = True
        Me.StatusStrip1.Size = New System.Drawing.Size(1273, 23)
        Me.StatusStrip1.TabIndex = 44
        '
        'sslProgramVersion
        '
        Me.sslProgramVersion.AutoSize = False
        Me.sslProgramVersion.AutoToolTip = True
        Me.sslProgramVersion.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Right
        Me.sslProgramVersion.BorderStyle = System.Windows.Forms.Border3DStyle.SunkenInner
        Me.sslProgramVersion.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.sslProgramVersion.ForeColor = System.Drawing.Color.DimGray
        Me.sslProgramVersion.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.sslProgramVersion.Margin = New System.Windows.Forms.Padding(4, 3, 0, 2)
        Me.sslProgramVersion.Name = "sslProgramVersion"
        Me.sslProgramVersion.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.sslProgramVersion.Size = New System.Drawing.Size(200, 18)
        Me.sslProgramVersion.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sslUserName
        '
        Me.sslUserName.AutoSize = False
        Me.sslUserName.AutoToolTip = True
        Me.sslUserName.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Right
        Me.sslUserName.BorderStyle = System.Windows.Forms.Border3DStyle.SunkenInner
        Me.sslUserName.ForeColor = System.Drawing.Color.DimGray
        Me.sslUserName.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.sslUserName.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.sslUserName.Margin = New System.Windows.Forms.Padding(4, 3, 0, 2)
        Me.sslUserName.Name = "sslUserName"
        Me.sslUserName.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.sslUserName.Size = New System.Drawing.Size(150, 18)
        Me.sslUserName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sslShopKey
        '
        Me.sslShopKey.AutoSize = False
        Me.sslShopKey.Image = My.Resources.Resources.home1
        Me.sslShopKey.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.sslShopKey.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.sslShopKey.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.sslShopKey.Margin = New System.Windows.Forms.Padding(4, 2, 0, 1)
        Me.sslShopKey.Name = "sslShopKey"
        Me.sslShopKey.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.sslShopKey.Size = New System.Drawing.Size(150, 20)
        Me.sslShopKey.Text = "매장 선택"
        Me.sslShopKey.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sslLimitDate
        '
        Me.sslLimitDate.AutoSize = False
        Me.sslLimitDate.AutoToolTip = True
        Me.sslLimitDate.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Right
        Me.sslLimitDate.BorderStyle = System.Windows.Forms.Border3DStyle.SunkenInner
        Me.sslLimitDate.ForeColor = System.Drawing.Color.DimGray
        Me.sslLimitDate.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.sslLimitDate.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.sslLimitDate.Margin = New System.Windows.Forms.Padding(4, 3, 0, 2)
        Me.sslLimitDate.Name = "sslLimitDate"
        Me.sslLimitDate.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.sslLimitDate.Size = New System.Drawing.Size(150, 18)
        Me.sslLimitDate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sslRemaindSms
        '
        Me.sslRemaindSms.AutoSize = False
        Me.sslRemaindSms.AutoToolTip = True
        Me.sslRemaindSms.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Right
        Me.sslRemaindSms.BorderStyle = System.Windows.Forms.Border3DStyle.SunkenInner
        Me.sslRemaindSms.ForeColor = System.Drawing.Color.DimGray
        Me.sslRemaindSms.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.sslRemaindSms.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.sslRemaindSms.Margin = New System.Windows.Forms.Padding(4, 3, 0, 2)
        Me.sslRemaindSms.Name = "sslRemaindSms"
        Me.sslRemaindSms.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.sslRemaindSms.Size = New System.Drawing.Size(150, 18)
        Me.sslRemaindSms.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sslCidStatus
        '
        Me.sslCidStatus.AutoSize = False
        Me.sslCidStatus.AutoToolTip = True
        Me.sslCidStatus.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Right
        Me.sslCidStatus.BorderStyle = System.Windows.Forms.Border3DStyle.SunkenInner
        Me.sslCidStatus.ForeColor = System.Drawing.Color.DimGray
        Me.sslCidStatus.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.sslCidStatus.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.sslCidStatus.Margin = New System.Windows.Forms.Padding(4, 3, 0, 2)
        Me.sslCidStatus.Name = "sslCidStatus"
        Me.sslCidStatus.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.sslCidStatus.Size = New System.Drawing.Size(150, 18)
        Me.sslCidStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sslCidConfig
        '
        Me.sslCidConfig.AutoSize = False
        Me.sslCidConfig.AutoToolTip = True
        Me.sslCidConfig.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Right
        Me.sslCidConfig.BorderStyle = System.Windows.Forms.Border3DStyle.SunkenInner
        Me.sslCidConfig.ForeColor = System.Drawing.Color.DimGray
        Me.sslCidConfig.Image = CType(resources.GetObject("sslCidConfig.Image"), System.Drawing.Image)
        Me.sslCidConfig.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.sslCidConfig.Name = "sslCidConfig"
        Me.sslCidConfig.Size = New System.Drawing.Size(20, 18)
        Me.sslCidConfig.ToolTipText = "발신번호표시 환경설정"
        '
        'sslChime
        '
        Me.sslChime.AutoSize = False
        Me.sslChime.AutoToolTip = True
        Me.sslChime.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Right
        Me.sslChime.BorderStyle = System.Windows.Forms.Border3DStyle.SunkenInner
        Me.sslChime.ForeColor = System.Drawing.Color.DimGray
        Me.sslChime.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.sslChime.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.sslChime.Margin = New System.Windows.Forms.Padding(4, 3, 0, 2)
        Me.sslChime.Name = "sslChime"
        Me.sslChime.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.sslChime.Size = New System.Drawing.Size(102, 18)
        Me.sslChime.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sslEtcMemo
        '
        Me.sslEtcMemo.AutoToolTip = True
        Me.sslEtcMemo.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Right
        Me.sslEtcMemo.BorderStyle = System.Windows.Forms.Border3DStyle.SunkenInner
        Me.sslEtcMemo.ForeColor = System.Drawing.Color.DimGray
        Me.sslEtcMemo.Name = "sslEtcMemo"
        Me.sslEtcMemo.Size = New System.Drawing.Size(18, 18)
        Me.sslEtcMemo.Spring = True
        Me.sslEtcMemo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCompanyZalsanix
        '
        Me.lblCompanyZalsanix.AutoSize = False
        Me.lblCompanyZalsanix.BackColor = System.Drawing.SystemColors.Control
        Me.lblCompanyZalsanix.BorderStyle = System.Windows.Forms.Border3DStyle.Etched
        Me.lblCompanyZalsanix.ForeColor = System.Drawing.Color.DimGray
        Me.lblCompanyZalsanix.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblCompanyZalsanix.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.lblCompanyZalsanix.Name = "lblCompanyZalsanix"
        Me.lblCompanyZalsanix.Size = New System.Drawing.Size(140, 18)
        Me.lblCompanyZalsanix.Text = "ZALSANIX"
        Me.lblCompanyZalsanix.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblCompanyZalsanix.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        '
        'TimerSmsCheck
        '
        Me.TimerSmsCheck.Interval = 1000
        '
        'pnlMainContainer
        '
        Me.pnlMainContainer.BackColor = System.Drawing.Color.White
        Me.pnlMainContainer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlMainContainer.Location = New System.Drawing.Point(128, 72)
        Me.pnlMainContainer.Name = "pnlMainContainer"
        Me.pnlMainContainer.Size = New System.Drawing.Size(968, 624)
        Me.pnlMainContainer.TabIndex = 1
        '
        'imgCid
        '
        Me.imgCid.ImageStream = CType(resources.GetObject("imgCid.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgCid.TransparentColor = System.Drawing.Color.Transparent
        Me.imgCid.Images.SetKeyName(0, "cid_off.png")
        Me.imgCid.Images.SetKeyName(1, "cid_on.png")
        Me.imgCid.Images.SetKeyName(2, "chime.png")
        Me.imgCid.Images.SetKeyName(3, "cid_error.png")
        Me.imgCid.Images.SetKeyName(4, "sms.png")
        Me.imgCid.Images.SetKeyName(5, "ic_premium.png")
        Me.imgCid.Images.SetKeyName(6, "user.png")
        Me.imgCid.Images.SetKeyName(7, "ic_limitdate.png")
        '
        'splMemberAttend
        '
        Me.splMemberAttend.BackColor = System.Drawing.Color.DarkGray
        Me.splMemberAttend.Dock = System.Windows.Forms.DockStyle.Right
        Me.splMemberAttend.Location = New System.Drawing.Point(1096, 72)
        Me.splMemberAttend.MinExtra = 180
        Me.splMemberAttend.MinSize = 180
        Me.splMemberAttend.Name = "splMemberAttend"
        Me.splMemberAttend.Size = New System.Drawing.Size(1, 789)
        Me.splMemberAttend.TabIndex = 4
        Me.splMemberAttend.TabStop = False
        '
        'pnlMainMenu
        '
        Me.pnlMainMenu.AutoScroll = True
        Me.pnlMainMenu.BackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.pnlMainMenu.Controls.Add(Me.btnUsePlan)
        Me.pnlMainMenu.Controls.Add(Me.Label2)
        Me.pnlMainMenu.Controls.Add(Me.btnTool)
        Me.pnlMainMenu.Controls.Add(Me.btnStaff)
        Me.pnlMainMenu.Controls.Add(Me.btnProduct)
        Me.pnlMainMenu.Controls.Add(Me.Label1)
        Me.pnlMainMenu.Controls.Add(Me.btnStatus)
        Me.pnlMainMenu.Controls.Add(Me.btnPayment)
        Me.pnlMainMenu.Controls.Add(Me.btnAttend)
        Me.pnlMainMenu.Controls.Add(Me.btnCounsel)
        Me.pnlMainMenu.Controls.Add(Me.btnReserve)
        Me.pnlMainMenu.Controls.Add(Me.btnMessage)
        Me.pnlMainMenu.Controls.Add(Me.Label9)
        Me.pnlMainMenu.Controls.Add(Me.btnNonMember)
        Me.pnlMainMenu.Controls.Add(Me.btnOnlineMember)
        Me.pnlMainMenu.Controls.Add(Me.btnMemberList)
        Me.pnlMainMenu.Controls.Add(Me.btnMemberInfo)
        Me.pnlMainMenu.Controls.Add(Me.btnCommunity)
        Me.pnlMainMenu.Controls.Add(Me.btnHome)
        Me.pnlMainMenu.Controls.Add(Me.btnFastAdd)
        Me.pnlMainMenu.Dock = System.Windows.Forms.DockStyle.Left
        Me.pnlMainMenu.Location = New System.Drawing.Point(0, 72)
        Me.pnlMainMenu.Name = "pnlMainMenu"
        Me.pnlMainMenu.Padding = New System.Windows.Forms.Padding(8)
        Me.pnlMainMenu.Size = New System.Drawing.Size(128, 789)
        Me.pnlMainMenu.TabIndex = 46
        '
        'btnUsePlan
        '
        Me.btnUsePlan.BackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.btnUsePlan.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnUsePlan.fnSetText = "이용플랜"
        Me.btnUsePlan.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.btnUsePlan.Location = New System.Drawing.Point(8, 665)
        Me.btnUsePlan.Margin = New System.Windows.Forms.Padding(0)
        Me.btnUsePlan.Name = "btnUsePlan"
        Me.btnUsePlan.Size = New System.Drawing.Size(112, 40)
        Me.btnUsePlan.TabIndex = 74
        '
        'Label2
        '
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label2.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label2.Image = My.Resources.Resources.menu_line
        Me.Label2.Location = New System.Drawing.Point(8, 662)
        Me.Label2.Margin = New System.Windows.Forms.Padding(0)
        Me.Label2.Name = "Label2"
        Me.Label2.Padding = New System.Windows.Forms.Padding(4)
        Me.Label2.Size = New System.Drawing.Size(112, 3)
        Me.Label2.TabIndex = 75
        Me.Label2.Text = "통계"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnTool
        '
        Me.btnTool.BackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.btnTool.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnTool.fnSetText = "도구"
        Me.btnTool.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.btnTool.Location = New System.Drawing.Point(8, 622)
        Me.btnTool.Margin = New System.Windows.Forms.Padding(0)
        Me.btnTool.Name = "btnTool"
        Me.btnTool.Size = New System.Drawing.Size(112, 40)
        Me.btnTool.TabIndex = 71
        '
        'btnStaff
        '
        Me.btnStaff.BackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.btnStaff.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnStaff.fnSetText = "직원"
        Me.btnStaff.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.btnStaff.Location = New System.Drawing.Point(8, 582)
        Me.btnStaff.Margin = New System.Windows.Forms.Padding(0)
        Me.btnStaff.Name = "btnStaff"
        Me.btnStaff.Size = New System.Drawing.Size(112, 40)
        Me.btnStaff.TabIndex = 73
        Me.btnStaff.Visible = False
        '
        'btnProduct
        '
        Me.btnProduct.BackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.btnProduct.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnProduct.fnSetText = "상품"
        Me.btnProduct.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.btnProduct.Location = New System.Drawing.Point(8, 542)
        Me.btnProduct.Margin = New System.Windows.Forms.Padding(0)
        Me.btnProduct.Name = "btnProduct"
        Me.btnProduct.Size = New System.Drawing.Size(112, 40)
        Me.btnProduct.TabIndex = 72
        '
        'Label1
        '
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label1.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label1.Image = My.Resources.Resources.menu_line
        Me.Label1.Location = New System.Drawing.Point(8, 539)
        Me.Label1.Margin = New System.Windows.Forms.Padding(0)
        Me.Label1.Name = "Label1"
        Me.Label1.Padding = New System.Windows.Forms.Padding(4)
        Me.Label1.Size = New System.Drawing.Size(112, 3)
        Me.Label1.TabIndex = 68
        Me.Label1.Text = "통계"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnStatus
        '
        Me.btnStatus.BackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.btnStatus.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnStatus.fnSetText = "통계"
        Me.btnStatus.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.btnStatus.Location = New System.Drawing.Point(8, 499)
        Me.btnStatus.Margin = New System.Windows.Forms.Padding(0)
        Me.btnStatus.Name = "btnStatus"
        Me.btnStatus.Size = New System.Drawing.Size(112, 40)
        Me.btnStatus.TabIndex = 67
        '
        'btnPayment
        '
        Me.btnPayment.BackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.btnPayment.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnPayment.fnSetText = "회계"
        Me.btnPayment.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.btnPayment.Location = New System.Drawing.Point(8, 459)
        Me.btnPayment.Margin = New System.Windows.Forms.Padding(0)
        Me.btnPayment.Name = "btnPayment"
        Me.btnPayment.Size = New System.Drawing.Size(112, 40)
        Me.btnPayment.TabIndex = 66
        '
        'btnAttend
        '
        Me.btnAttend.BackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.btnAttend.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnAttend.fnSetText = "출입"
        Me.btnAttend.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.btnAttend.Location = New System.Drawing.Point(8, 419)
        Me.btnAttend.Margin = New System.Windows.Forms.Padding(0)
        Me.btnAttend.Name = "btnAttend"
        Me.btnAttend.Size = New System.Drawing.Size(112, 40)
        Me.btnAttend.TabIndex = 65
        '
        'btnCounsel
        '
        Me.btnCounsel.BackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.btnCounsel.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnCounsel.fnSetText = "상담"
        Me.btnCounsel.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.btnCounsel.Location = New System.Drawing.Point(8, 379)
        Me.btnCounsel.Margin = New System.Windows.Forms.Padding(0)
        Me.btnCounsel.Name = "btnCounsel"
        Me.btnCounsel.Size = New System.Drawing.Size(112, 40)
        Me.btnCounsel.TabIndex = 64
        '
        'btnReserve
        '
        Me.btnReserve.BackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.btnReserve.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnReserve.fnSetText = "예약"
        Me.btnReserve.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.btnReserve.Location = New System.Drawing.Point(8, 339)
        Me.btnReserve.Margin = New System.Windows.Forms.Padding(0)
        Me.btnReserve.Name = "btnReserve"
        Me.btnReserve.Size = New System.Drawing.Size(112, 40)
        Me.btnReserve.TabIndex = 63
        '
        'btnMessage
        '
        Me.btnMessage.BackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.btnMessage.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnMessage.fnSetText = "메시지"
        Me.btnMessage.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.btnMessage.Location = New System.Drawing.Point(8, 299)
        Me.btnMessage.Margin = New System.Windows.Forms.Padding(0)
        Me.btnMessage.Name = "btnMessage"
        Me.btnMessage.Size = New System.Drawing.Size(112, 40)
        Me.btnMessage.TabIndex = 62
        '
        'Label9
        '
        Me.Label9.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label9.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label9.Image = My.Resources.Resources.menu_line
        Me.Label9.Location = New System.Drawing.Point(8, 296)
        Me.Label9.Margin = New System.Windows.Forms.Padding(0)
        Me.Label9.Name = "Label9"
        Me.Label9.Padding = New System.Windows.Forms.Padding(4)
        Me.Label9.Size = New System.Drawing.Size(112, 3)
        Me.Label9.TabIndex = 57
        Me.Label9.Text = "통계"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnNonMember
        '
        Me.btnNonMember.BackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.btnNonMember.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnNonMember.fnSetText = "비회원"
        Me.btnNonMember.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.btnNonMember.Location = New System.Drawing.Point(8, 256)
        Me.btnNonMember.Margin = New System.Windows.Forms.Padding(0)
        Me.btnNonMember.Name = "btnNonMember"
        Me.btnNonMember.Size = New System.Drawing.Size(112, 40)
        Me.btnNonMember.TabIndex = 59
        '
        'btnOnlineMember
        '
        Me.btnOnlineMember.BackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.btnOnlineMember.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnOnlineMember.fnSetText = "비타라이프"
        Me.btnOnlineMember.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.btnOnlineMember.Location = New System.Drawing.Point(8, 216)
        Me.btnOnlineMember.Margin = New System.Windows.Forms.Padding(0)
        Me.btnOnlineMember.Name = "btnOnlineMember"
        Me.btnOnlineMember.Size = New System.Drawing.Size(112, 40)
        Me.btnOnlineMember.TabIndex = 76
        '
        'btnMemberList
        '
        Me.btnMemberList.BackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.btnMemberList.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnMemberList.fnSetText = "회원 조회"
        Me.btnMemberList.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.btnMemberList.Location = New System.Drawing.Point(8, 176)
        Me.btnMemberList.Margin = New System.Windows.Forms.Padding(0)
        Me.btnMemberList.Name = "btnMemberList"
        Me.btnMemberList.Size = New System.Drawing.Size(112, 40)
        Me.btnMemberList.TabIndex = 61
        '
        'btnMemberInfo
        '
        Me.btnMemberInfo.BackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.btnMemberInfo.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnMemberInfo.fnSetText = "회원 정보"
        Me.btnMemberInfo.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.btnMemberInfo.Location = New System.Drawing.Point(8, 136)
        Me.btnMemberInfo.Margin = New System.Windows.Forms.Padding(0)
        Me.btnMemberInfo.Name = "btnMemberInfo"
        Me.btnMemberInfo.Size = New System.Drawing.Size(112, 40)
        Me.btnMemberInfo.TabIndex = 60
        '
        'btnCommunity
        '
        Me.btnCommunity.BackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.btnCommunity.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnCommunity.fnSetText = "업무"
        Me.btnCommunity.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.btnCommunity.Location = New System.Drawing.Point(8, 96)
        Me.btnCommunity.Margin = New System.Windows.Forms.Padding(0)
        Me.btnCommunity.Name = "btnCommunity"
        Me.btnCommunity.Size = New System.Drawing.Size(112, 40)
        Me.btnCommunity.TabIndex = 58
        '
        'btnHome
        '
        Me.btnHome.BackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.btnHome.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnHome.fnSetText = "홈"
        Me.btnHome.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.btnHome.Location = New System.Drawing.Point(8, 56)
        Me.btnHome.Margin = New System.Windows.Forms.Padding(0)
        Me.btnHome.Name = "btnHome"
        Me.btnHome.Size = New System.Drawing.Size(112, 40)
        Me.btnHome.TabIndex = 47
        '
        'btnFastAdd
        '
        Me.btnFastAdd.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(56, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.btnFastAdd.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnFastAdd.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnFastAdd.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnFastAdd.ForeColor = System.Drawing.Color.White
        Me.btnFastAdd.Image = CType(resources.GetObject("btnFastAdd.Image"), System.Drawing.Image)
        Me.btnFastAdd.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnFastAdd.Location = New System.Drawing.Point(8, 8)
        Me.btnFastAdd.Margin = New System.Windows.Forms.Padding(0)
        Me.btnFastAdd.Name = "btnFastAdd"
        Me.btnFastAdd.Padding = New System.Windows.Forms.Padding(4, 8, 4, 8)
        Me.btnFastAdd.Size = New System.Drawing.Size(112, 48)
        Me.btnFastAdd.TabIndex = 78
        Me.btnFastAdd.Text = "빠른 실행"
        Me.btnFastAdd.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'cmsTool
        '
        Me.cmsTool.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuCardAttend, Me.mnuInstallSalePay, Me.mnuAppPointSend, Me.mnuAutoProductReturn, Me.ToolStripSeparator8, Me.mnuKioskAttend, Me.mnuKioskReserve, Me.mnuKioskPayment, Me.ToolStripSeparator2, Me.mnuBaroErpTransfer, Me.mnuBaroErpTranCheck, Me.mnuBlackList, Me.mnuHolidayList, Me.ToolStripSeparator1, Me.mnuMemberExcelAdd, Me.mnuProductExcelAdd, Me.mnuAgentExcelAdd, Me.mnuPaymentExcelAdd, Me.ToolStripSeparator4, Me.mnuSmsSendExcel})
        Me.cmsTool.Name = "ContextMenuStrip1"
        Me.cmsTool.Size = New System.Drawing.Size(183, 380)
        '
        'mnuCardAttend
        '
        Me.mnuCardAttend.Name = "mnuCardAttend"
        Me.mnuCardAttend.Size = New System.Drawing.Size(182, 22)
        Me.mnuCardAttend.Text = "카드 출석"
        '
        'mnuInstallSalePay
        '
        Me.mnuInstallSalePay.Name = "mnuInstallSalePay"
        Me.mnuInstallSalePay.Size = New System.Drawing.Size(182, 22)
        Me.mnuInstallSalePay.Text = "후불 판매"
        '
        'mnuAppPointSend
        '
        Me.mnuAppPointSend.Name = "mnuAppPointSend"
        Me.mnuAppPointSend.Size = New System.Drawing.Size(182, 22)
        Me.mnuAppPointSend.Text = "포인트적립 앱발송"
        '
        'mnuAutoProductReturn
        '
        Me.mnuAutoProductReturn.Name = "mnuAutoProductReturn"
        Me.mnuAutoProductReturn.Size = New System.Drawing.Size(182, 22)
        Me.mnuAutoProductReturn.Text = "대여상품 자동 반납"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(179, 6)
        '
        'mnuKioskAttend
        '
        Me.mnuKioskAttend.Name = "mnuKioskAttend"
        Me.mnuKioskAttend.Size = New System.Drawing.Size(182, 22)
        Me.mnuKioskAttend.Text = "키오스크 출석 체크"
        '
        'mnuKioskReserve
        '
        Me.mnuKioskReserve.Name = "mnuKioskReserve"
        Me.mnuKioskReserve.Size = New System.Drawing.Size(182, 22)
        Me.mnuKioskReserve.Text = "키오스크 예약 현황"
        '
        'mnuKioskPayment
        '
        Me.mnuKioskPayment.Name = "mnuKioskPayment"
        Me.mnuKioskPayment.Size = New System.Drawing.Size(182, 22)
        Me.mnuKioskPayment.Text = "키오스크 판매 정보"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(179, 6)
        '
        'mnuBaroErpTransfer
        '
        Me.mnuBaroErpTransfer.Name = "mnuBaroErpTransfer"
        Me.mnuBaroErpTransfer.Size = New System.Drawing.Size(182, 22)
        Me.mnuBaroErpTransfer.Text = "바로ERP 대량이체"
        '
        'mnuBaroErpTranCheck
        '
        Me.mnuBaroErpTranCheck.Name = "mnuBaroErpTranCheck"
        Me.mnuBaroErpTranCheck.Size = New System.Drawing.Size(182, 22)
        Me.mnuBaroErpTranCheck.Text = "무통장 입금확인"
        '
        'mnuBlackList
        '
        Me.mnuBlackList.Name = "mnuBlackList"
        Me.mnuBlackList.Size = New System.Drawing.Size(182, 22)
        Me.mnuBlackList.Text = "블랙리스트 관리"
        '
        'mnuHolidayList
        '
        Me.mnuHolidayList.Name = "mnuHolidayList"
        Me.mnuHolidayList.Size = New System.Drawing.Size(182, 22)
        Me.mnuHolidayList.Text = "휴무일 설정"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(179, 6)
        '
        'mnuMemberExcelAdd
        '
        Me.mnuMemberExcelAdd.Name = "mnuMemberExcelAdd"
        Me.mnuMemberExcelAdd.Size = New System.Drawing.Size(182, 22)
        Me.mnuMemberExcelAdd.Text = "회원 엑셀 입력"
        '
        'mnuProductExcelAdd
        '
        Me.mnuProductExcelAdd.Name = "mnuProductExcelAdd"
        Me.mnuProductExcelAdd.Size = New System.Drawing.Size(182, 22)
        Me.mnuProductExcelAdd.Text = "상품 엑셀 입력"
        '
        'mnuAgentExcelAdd
        '
        Me.mnuAgentExcelAdd.Name = "mnuAgentExcelAdd"
        Me.mnuAgentExcelAdd.Size = New System.Drawing.Size(182, 22)
        Me.mnuAgentExcelAdd.Text = "거래처 엑셀 입력"
        '
        'mnuPaymentExcelAdd
        '
        Me.mnuPaymentExcelAdd.Name = "mnuPaymentExcelAdd"
        Me.mnuPaymentExcelAdd.Size = New System.Drawing.Size(182, 22)
        Me.mnuPaymentExcelAdd.Text = "회원 판매 엑셀 입력"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(179, 6)
        '
        'mnuSmsSendExcel
        '
        Me.mnuSmsSendExcel.Name = "mnuSmsSendExcel"
        Me.mnuSmsSendExcel.Size = New System.Drawing.Size(182, 22)
        Me.mnuSmsSendExcel.Text = "엑셀 문자 전송"
        '
        'cmsNonMember
        '
        Me.cmsNonMember.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuNonPaymentAdd, Me.mnuNonReserveAdd, Me.mnuNonCounselAdd, Me.mnuNonAttendAdd, Me.mnuNonMemberLine, Me.mnuNonSmsSend, Me.mnuNonFaxSend, Me.ToolStripSeparator6, Me.mnuNonMemberPayment, Me.mnuNoMemberModify})
        Me.cmsNonMember.Name = "ContextMenuStrip1"
        Me.cmsNonMember.Size = New System.Drawing.Size(181, 214)
        '
        'mnuNonPaymentAdd
        '
        Me.mnuNonPaymentAdd.Name = "mnuNonPaymentAdd"
        Me.mnuNonPaymentAdd.Size = New System.Drawing.Size(180, 22)
        Me.mnuNonPaymentAdd.Text = "판매 등록"
        '
        'mnuNonReserveAdd
        '
        Me.mnuNonReserveAdd.Name = "mnuNonReserveAdd"
        Me.mnuNonReserveAdd.Size = New System.Drawing.Size(180, 22)
        Me.mnuNonReserveAdd.Text = "예약 등록"
        '
        'mnuNonCounselAdd
        '
        Me.mnuNonCounselAdd.Name = "mnuNonCounselAdd"
        Me.mnuNonCounselAdd.Size = New System.Drawing.Size(180, 22)
        Me.mnuNonCounselAdd.Text = "상담 등록"
        '
        'mnuNonAttendAdd
        '
        Me.mnuNonAttendAdd.Name = "mnuNonAttendAdd"
        Me.mnuNonAttendAdd.Size = New System.Drawing.Size(180, 22)
        Me.mnuNonAttendAdd.Text = "출입 등록"
        '
        'mnuNonMemberLine
        '
        Me.mnuNonMemberLine.Name = "mnuNonMemberLine"
        Me.mnuNonMemberLine.Size = New System.Drawing.Size(177, 6)
        '
        'mnuNonSmsSend
        '
        Me.mnuNonSmsSend.Name = "mnuNonSmsSend"
        Me.mnuNonSmsSend.Size = New System.Drawing.Size(180, 22)
        Me.mnuNonSmsSend.Text = "메시지 전송"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(177, 6)
        '
        'mnuNonMemberPayment
        '
        Me.mnuNonMemberPayment.Name = "mnuNonMemberPayment"
        Me.mnuNonMemberPayment.Size = New System.Drawing.Size(180, 22)
        Me.mnuNonMemberPayment.Text = "비회원 판매 현황"
        '
        'mnuNoMemberModify
        '
        Me.mnuNoMemberModify.Name = "mnuNoMemberModify"
        Me.mnuNoMemberModify.Size = New System.Drawing.Size(180, 22)
        Me.mnuNoMemberModify.Text = "비회원 표시명 변경"
        '
        'cmsStatus
        '
        Me.cmsStatus.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuStatusMember, Me.mnuStatusPayment, Me.mnuStatusReserve, Me.mnuStatusCounsel, Me.ToolStripSeparator5, Me.mnuStatusPaymentForShop})
        Me.cmsStatus.Name = "ContextMenuStrip1"
        Me.cmsStatus.Size = New System.Drawing.Size(139, 120)
        '
        'mnuStatusMember
        '
        Me.mnuStatusMember.Name = "mnuStatusMember"
        Me.mnuStatusMember.Size = New System.Drawing.Size(138, 22)
        Me.mnuStatusMember.Text = "회원 통계"
        '
        'mnuStatusPayment
        '
        Me.mnuStatusPayment.Name = "mnuStatusPayment"
        Me.mnuStatusPayment.Size = New System.Drawing.Size(138, 22)
        Me.mnuStatusPayment.Text = "판매 통계"
        '
        'mnuStatusReserve
        '
        Me.mnuStatusReserve.Name = "mnuStatusReserve"
        Me.mnuStatusReserve.Size = New System.Drawing.Size(138, 22)
        Me.mnuStatusReserve.Text = "예약 통계"
        '
        'mnuStatusCounsel
        '
        Me.mnuStatusCounsel.Name = "mnuStatusCounsel"
        Me.mnuStatusCounsel.Size = New System.Drawing.Size(138, 22)
        Me.mnuStatusCounsel.Text = "상담 통계"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(135, 6)
        '
        'mnuStatusPaymentForShop
        '
        Me.mnuStatusPaymentForShop.Name = "mnuStatusPaymentForShop"
        Me.mnuStatusPaymentForShop.Size = New System.Drawing.Size(138, 22)
        Me.mnuStatusPaymentForShop.Text = "매장별 통계"
        '
        'txtLog
        '
        Me.txtLog.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtLog.BackColor = System.Drawing.Color.White
        Me.txtLog.ForeColor = System.Drawing.Color.Black
        Me.txtLog.Location = New System.Drawing.Point(448, 32)
        Me.txtLog.Multiline = True
        Me.txtLog.Name = "txtLog"
        Me.txtLog.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtLog.Size = New System.Drawing.Size(512, 128)
        Me.txtLog.TabIndex = 5
        Me.txtLog.TabStop = False
        '
        'pnlAdmin
        '
        Me.pnlAdmin.Controls.Add(Me.btnDummyMobileEnabled)
        Me.pnlAdmin.Controls.Add(Me.btnInnoPaySms)
        Me.pnlAdmin.Controls.Add(Me.btnAdminCallSend)
        Me.pnlAdmin.Controls.Add(Me.btnAdminCallSpam)
        Me.pnlAdmin.Controls.Add(Me.btnAdminCallCidAd)
        Me.pnlAdmin.Controls.Add(Me.btnAdminCallFormAd)
        Me.pnlAdmin.Controls.Add(Me.btnAdminCallCidLG)
        Me.pnlAdmin.Controls.Add(Me.Label6)
        Me.pnlAdmin.Controls.Add(Me.RcDottedLine1)
        Me.pnlAdmin.Controls.Add(Me.btnAdminCallCid)
        Me.pnlAdmin.Controls.Add(Me.btnAdminClose)
        Me.pnlAdmin.Controls.Add(Me.txtLog)
        Me.pnlAdmin.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlAdmin.Location = New System.Drawing.Point(128, 696)
        Me.pnlAdmin.Name = "pnlAdmin"
        Me.pnlAdmin.Size = New System.Drawing.Size(968, 165)
        Me.pnlAdmin.TabIndex = 47
        Me.pnlAdmin.Visible = False
        '
        'btnDummyMobileEnabled
        '
        Me.btnDummyMobileEnabled.ForeColor = System.Drawing.Color.Black
        Me.btnDummyMobileEnabled.Location = New System.Drawing.Point(152, 128)
        Me.btnDummyMobileEnabled.Name = "btnDummyMobileEnabled"
        Me.btnDummyMobileEnabled.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.ButtonColorStyle_Cyan
        Me.btnDummyMobileEnabled.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnDummyMobileEnabled.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnDummyMobileEnabled.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnDummyMobileEnabled.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnDummyMobileEnabled.SetFocusMark = True
        Me.btnDummyMobileEnabled.SetImageXGap = 0
        Me.btnDummyMobileEnabled.SetImageYGap = 0
        Me.btnDummyMobileEnabled.SetLeftRounding = True
        Me.btnDummyMobileEnabled.SetOnOff = True
        Me.btnDummyMobileEnabled.SetRightRounding = True
        Me.btnDummyMobileEnabled.SetSubTextMode = False
        Me.btnDummyMobileEnabled.SetXGap = 0
        Me.btnDummyMobileEnabled.SetYGap = 0
        Me.btnDummyMobileEnabled.Size = New System.Drawing.Size(136, 32)
        Me.btnDummyMobileEnabled.TabIndex = 43
        Me.btnDummyMobileEnabled.Text = "더미 번호 표시"
        Me.btnDummyMobileEnabled.UseVisualStyleBackColor = True
        '
        'btnInnoPaySms
        '
        Me.btnInnoPaySms.ForeColor = System.Drawing.Color.Black
        Me.btnInnoPaySms.Location = New System.Drawing.Point(296, 88)
        Me.btnInnoPaySms.Name = "btnInnoPaySms"
        Me.btnInnoPaySms.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.ButtonColorStyle_Cyan
        Me.btnInnoPaySms.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnInnoPaySms.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnInnoPaySms.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnInnoPaySms.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnInnoPaySms.SetFocusMark = True
        Me.btnInnoPaySms.SetImageXGap = 0
        Me.btnInnoPaySms.SetImageYGap = 0
        Me.btnInnoPaySms.SetLeftRounding = True
        Me.btnInnoPaySms.SetOnOff = True
        Me.btnInnoPaySms.SetRightRounding = True
        Me.btnInnoPaySms.SetSubTextMode = False
        Me.btnInnoPaySms.SetXGap = 0
        Me.btnInnoPaySms.SetYGap = 0
        Me.btnInnoPaySms.Size = New System.Drawing.Size(136, 32)
        Me.btnInnoPaySms.TabIndex = 42
        Me.btnInnoPaySms.Text = "이노페이SMS"
        Me.btnInnoPaySms.UseVisualStyleBackColor = True
        '
        'btnAdminCallSend
        '
        Me.btnAdminCallSend.ForeColor = System.Drawing.Color.Black
        Me.btnAdminCallSend.Location = New System.Drawing.Point(296, 48)
        Me.btnAdminCallSend.Name = "btnAdminCallSend"
        Me.btnAdminCallSend.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.ButtonColorStyle_Cyan
        Me.btnAdminCallSend.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnAdminCallSend.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnAdminCallSend.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnAdminCallSend.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnAdminCallSend.SetFocusMark = True
        Me.btnAdminCallSend.SetImageXGap = 0
        Me.btnAdminCallSend.SetImageYGap = 0
        Me.btnAdminCallSend.SetLeftRounding = True
        Me.btnAdminCallSend.SetOnOff = True
        Me.btnAdminCallSend.SetRightRounding = True
        Me.btnAdminCallSend.SetSubTextMode = False
        Me.btnAdminCallSend.SetXGap = 0
        Me.btnAdminCallSend.SetYGap = 0
        Me.btnAdminCallSend.Size = New System.Drawing.Size(136, 32)
        Me.btnAdminCallSend.TabIndex = 41
        Me.btnAdminCallSend.Text = "전화걸기호출"
        Me.btnAdminCallSend.UseVisualStyleBackColor = True
        '
        'btnAdminCallSpam
        '
        Me.btnAdminCallSpam.ForeColor = System.Drawing.Color.Black
        Me.btnAdminCallSpam.Location = New System.Drawing.Point(8, 128)
        Me.btnAdminCallSpam.Name = "btnAdminCallSpam"
        Me.btnAdminCallSpam.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.ButtonColorStyle_Cyan
        Me.btnAdminCallSpam.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnAdminCallSpam.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnAdminCallSpam.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnAdminCallSpam.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnAdminCallSpam.SetFocusMark = True
        Me.btnAdminCallSpam.SetImageXGap = 0
        Me.btnAdminCallSpam.SetImageYGap = 0
        Me.btnAdminCallSpam.SetLeftRounding = True
        Me.btnAdminCallSpam.SetOnOff = True
        Me.btnAdminCallSpam.SetRightRounding = True
        Me.btnAdminCallSpam.SetSubTextMode = False
        Me.btnAdminCallSpam.SetXGap = 0
        Me.btnAdminCallSpam.SetYGap = 0
        Me.btnAdminCallSpam.Size = New System.Drawing.Size(136, 32)
        Me.btnAdminCallSpam.TabIndex = 40
        Me.btnAdminCallSpam.Text = "스팸제한해제"
        Me.btnAdminCallSpam.UseVisualStyleBackColor = True
        '
        'btnAdminCallCidAd
        '
        Me.btnAdminCallCidAd.ForeColor = System.Drawing.Color.Black
        Me.btnAdminCallCidAd.Location = New System.Drawing.Point(152, 88)
        Me.btnAdminCallCidAd.Name = "btnAdminCallCidAd"
        Me.btnAdminCallCidAd.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.ButtonColorStyle_Cyan
        Me.btnAdminCallCidAd.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnAdminCallCidAd.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnAdminCallCidAd.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnAdminCallCidAd.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnAdminCallCidAd.SetFocusMark = True
        Me.btnAdminCallCidAd.SetImageXGap = 0
        Me.btnAdminCallCidAd.SetImageYGap = 0
        Me.btnAdminCallCidAd.SetLeftRounding = True
        Me.btnAdminCallCidAd.SetOnOff = True
        Me.btnAdminCallCidAd.SetRightRounding = True
        Me.btnAdminCallCidAd.SetSubTextMode = False
        Me.btnAdminCallCidAd.SetXGap = 0
        Me.btnAdminCallCidAd.SetYGap = 0
        Me.btnAdminCallCidAd.Size = New System.Drawing.Size(136, 32)
        Me.btnAdminCallCidAd.TabIndex = 39
        Me.btnAdminCallCidAd.Text = "발신번호광고호출"
        Me.btnAdminCallCidAd.UseVisualStyleBackColor = True
        '
        'btnAdminCallFormAd
        '
        Me.btnAdminCallFormAd.ForeColor = System.Drawing.Color.Black
        Me.btnAdminCallFormAd.Location = New System.Drawing.Point(152, 48)
        Me.btnAdminCallFormAd.Name = "btnAdminCallFormAd"
        Me.btnAdminCallFormAd.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.ButtonColorStyle_Cyan
        Me.btnAdminCallFormAd.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnAdminCallFormAd.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnAdminCallFormAd.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnAdminCallFormAd.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnAdminCallFormAd.SetFocusMark = True
        Me.btnAdminCallFormAd.SetImageXGap = 0
        Me.btnAdminCallFormAd.SetImageYGap = 0
        Me.btnAdminCallFormAd.SetLeftRounding = True
        Me.btnAdminCallFormAd.SetOnOff = True
        Me.btnAdminCallFormAd.SetRightRounding = True
        Me.btnAdminCallFormAd.SetSubTextMode = False
        Me.btnAdminCallFormAd.SetXGap = 0
        Me.btnAdminCallFormAd.SetYGap = 0
        Me.btnAdminCallFormAd.Size = New System.Drawing.Size(136, 32)
        Me.btnAdminCallFormAd.TabIndex = 37
        Me.btnAdminCallFormAd.Text = "랜덤폼광고호출"
        Me.btnAdminCallFormAd.UseVisualStyleBackColor = True
        '
        'btnAdminCallCidLG
        '
        Me.btnAdminCallCidLG.ForeColor = System.Drawing.Color.Black
        Me.btnAdminCallCidLG.Location = New System.Drawing.Point(8, 88)
        Me.btnAdminCallCidLG.Name = "btnAdminCallCidLG"
        Me.btnAdminCallCidLG.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.ButtonColorStyle_Cyan
        Me.btnAdminCallCidLG.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnAdminCallCidLG.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnAdminCallCidLG.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnAdminCallCidLG.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnAdminCallCidLG.SetFocusMark = True
        Me.btnAdminCallCidLG.SetImageXGap = 0
        Me.btnAdminCallCidLG.SetImageYGap = 0
        Me.btnAdminCallCidLG.SetLeftRounding = True
        Me.btnAdminCallCidLG.SetOnOff = True
        Me.btnAdminCallCidLG.SetRightRounding = True
        Me.btnAdminCallCidLG.SetSubTextMode = False
        Me.btnAdminCallCidLG.SetXGap = 0
        Me.btnAdminCallCidLG.SetYGap = 0
        Me.btnAdminCallCidLG.Size = New System.Drawing.Size(136, 32)
        Me.btnAdminCallCidLG.TabIndex = 36
        Me.btnAdminCallCidLG.Text = "LG발신번호호출"
        Me.btnAdminCallCidLG.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label6.Location = New System.Drawing.Point(448, 8)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(104, 24)
        Me.Label6.TabIndex = 35
        Me.Label6.Text = "로그"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RcDottedLine1
        '
        Me.RcDottedLine1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RcDottedLine1.BackColor = System.Drawing.Color.Transparent
        Me.RcDottedLine1.BackgroundImage = CType(resources.GetObject("RcDottedLine1.BackgroundImage"), System.Drawing.Image)
        Me.RcDottedLine1.Location = New System.Drawing.Point(0, -4)
        Me.RcDottedLine1.Name = "RcDottedLine1"
        Me.RcDottedLine1.Size = New System.Drawing.Size(968, 9)
        Me.RcDottedLine1.TabIndex = 34
        Me.RcDottedLine1.TabStop = False
        '
        'btnAdminCallCid
        '
        Me.btnAdminCallCid.ForeColor = System.Drawing.Color.Black
        Me.btnAdminCallCid.Location = New System.Drawing.Point(8, 48)
        Me.btnAdminCallCid.Name = "btnAdminCallCid"
        Me.btnAdminCallCid.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.ButtonColorStyle_Cyan
        Me.btnAdminCallCid.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnAdminCallCid.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnAdminCallCid.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnAdminCallCid.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnAdminCallCid.SetFocusMark = True
        Me.btnAdminCallCid.SetImageXGap = 0
        Me.btnAdminCallCid.SetImageYGap = 0
        Me.btnAdminCallCid.SetLeftRounding = True
        Me.btnAdminCallCid.SetOnOff = True
        Me.btnAdminCallCid.SetRightRounding = True
        Me.btnAdminCallCid.SetSubTextMode = False
        Me.btnAdminCallCid.SetXGap = 0
        Me.btnAdminCallCid.SetYGap = 0
        Me.btnAdminCallCid.Size = New System.Drawing.Size(136, 32)
        Me.btnAdminCallCid.TabIndex = 33
        Me.btnAdminCallCid.Text = "KT발신번호호출"
        Me.btnAdminCallCid.UseVisualStyleBackColor = True
        '
        'btnAdminClose
        '
        Me.btnAdminClose.ForeColor = System.Drawing.Color.Black
        Me.btnAdminClose.Location = New System.Drawing.Point(8, 8)
        Me.btnAdminClose.Name = "btnAdminClose"
        Me.btnAdminClose.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.ButtonColorStyle_Cyan
        Me.btnAdminClose.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnAdminClose.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnAdminClose.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnAdminClose.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnAdminClose.SetFocusMark = True
        Me.btnAdminClose.SetImageXGap = 0
        Me.btnAdminClose.SetImageYGap = 0
        Me.btnAdminClose.SetLeftRounding = True
        Me.btnAdminClose.SetOnOff = True
        Me.btnAdminClose.SetRightRounding = True
        Me.btnAdminClose.SetSubTextMode = False
        Me.btnAdminClose.SetXGap = 0
        Me.btnAdminClose.SetYGap = 0
        Me.btnAdminClose.Size = New System.Drawing.Size(136, 32)
        Me.btnAdminClose.TabIndex = 32
        Me.btnAdminClose.Text = "관리자패널닫기"
        Me.btnAdminClose.UseVisualStyleBackColor = True
        '
        'cmsUsePlan
        '
        Me.cmsUsePlan.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuUsePlanPay, Me.mnuMoneyRecharge, Me.ToolStripSeparator3, Me.mnuUsePlanUpgrade, Me.mnuUseMemberLimit})
        Me.cmsUsePlan.Name = "ContextMenuStrip1"
        Me.cmsUsePlan.Size = New System.Drawing.Size(155, 98)
        '
        'mnuUsePlanPay
        '
        Me.mnuUsePlanPay.Name = "mnuUsePlanPay"
        Me.mnuUsePlanPay.Size = New System.Drawing.Size(154, 22)
        Me.mnuUsePlanPay.Text = "기간 연장"
        '
        'mnuMoneyRecharge
        '
        Me.mnuMoneyRecharge.Name = "mnuMoneyRecharge"
        Me.mnuMoneyRecharge.Size = New System.Drawing.Size(154, 22)
        Me.mnuMoneyRecharge.Text = "충전"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(151, 6)
        '
        'mnuUsePlanUpgrade
        '
        Me.mnuUsePlanUpgrade.Name = "mnuUsePlanUpgrade"
        Me.mnuUsePlanUpgrade.Size = New System.Drawing.Size(154, 22)
        Me.mnuUsePlanUpgrade.Text = "이용 플랜 변경"
        '
        'mnuUseMemberLimit
        '
        Me.mnuUseMemberLimit.Name = "mnuUseMemberLimit"
        Me.mnuUseMemberLimit.Size = New System.Drawing.Size(154, 22)
        Me.mnuUseMemberLimit.Text = "회원 제한 해제"
        '
        'UcAttendMember1
        '
        Me.UcAttendMember1.BackColor = System.Drawing.Color.White
        Me.UcAttendMember1.Cursor = System.Windows.Forms.Cursors.Default
        Me.UcAttendMember1.Dock = System.Windows.Forms.DockStyle.Right
        Me.UcAttendMember1.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.UcAttendMember1.Location = New System.Drawing.Point(1097, 72)
        Me.UcAttendMember1.Name = "UcAttendMember1"
        Me.UcAttendMember1.Size = New System.Drawing.Size(176, 789)
        Me.UcAttendMember1.TabIndex = 3
        Me.UcAttendMember1.TabStop = False
        '
        'UcMainTopNew1
        '
        Me.UcMainTopNew1.BackColor = System.Drawing.Color.FromArgb(CType(CType(101, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.UcMainTopNew1.Cursor = System.Windows.Forms.Cursors.Default
        Me.UcMainTopNew1.Dock = System.Windows.Forms.DockStyle.Top
        Me.UcMainTopNew1.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.UcMainTopNew1.Location = New System.Drawing.Point(0, 0)
        Me.UcMainTopNew1.Name = "UcMainTopNew1"
        Me.UcMainTopNew1.Size = New System.Drawing.Size(1273, 72)
        Me.UcMainTopNew1.TabIndex = 45
        '
        'mnuNonFaxSend
        '
        Me.mnuNonFaxSend.Name = "mnuNonFaxSend"
        Me.mnuNonFaxSend.Size = New System.Drawing.Size(180, 22)
        Me.mnuNonFaxSend.Text = "팩스 전송"
        '
        'frmMainMdi5
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(1273, 884)
        Me.Controls.Add(Me.pnlMainContainer)
        Me.Controls.Add(Me.pnlAdmin)
        Me.Controls.Add(Me.splMemberAttend)
        Me.Controls.Add(Me.UcAttendMember1)
        Me.Controls.Add(Me.pnlMainMenu)
        Me.Controls.Add(Me.UcMainTopNew1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MinimumSize = New System.Drawing.Size(800, 600)
        Me.Name = "frmMainMdi5"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "비타민CRM"
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.pnlMainMenu.ResumeLayout(False)
        Me.cmsTool.ResumeLayout(False)
        Me.cmsNonMember.ResumeLayout(False)
        Me.cmsStatus.ResumeLayout(False)
        Me.pnlAdmin.ResumeLayout(False)
        Me.pnlAdmin.PerformLayout()
        Me.cmsUsePlan.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
