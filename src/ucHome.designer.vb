Partial Class ucHome
    Inherits uc00UserControl

    'Microsoft Windows Form 디자이너를 사용하여 수정할 수 있습니다.  
    '코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucHome))
        Me.txtCompanyTitle = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.pnlInnoPay = New System.Windows.Forms.Panel
        Me.Label13 = New System.Windows.Forms.Label
        Me.btnInnoPayReg = New RiverControl.RiverButton
        Me.Panel9 = New System.Windows.Forms.Panel
        Me.Label8 = New System.Windows.Forms.Label
        Me.txtSmsMoney = New System.Windows.Forms.Label
        Me.btnSmsRecharge = New RiverControl.RiverButton
        Me.pnlUsePlan = New System.Windows.Forms.Panel
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtLimitDate = New System.Windows.Forms.Label
        Me.btnUsePlanPay = New RiverControl.RiverButton
        Me.lblUseInfo = New System.Windows.Forms.Label
        Me.Panel10 = New System.Windows.Forms.Panel
        Me.btnMobileAppAndroid = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.btnMobileAppIOS = New System.Windows.Forms.Label
        Me.lblCounsel = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.txtCounselCount = New System.Windows.Forms.Label
        Me.lvCounsel = New RiverControl.RiverLsitView
        Me.chCounsel = CType(New System.Windows.Forms.ColumnHeader,System.Windows.Forms.ColumnHeader)
        Me.txtMemberNewCount = New System.Windows.Forms.Label
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.lvReserve = New RiverControl.RiverLsitView
        Me.chReserve = CType(New System.Windows.Forms.ColumnHeader,System.Windows.Forms.ColumnHeader)
        Me.txtReserveCount = New System.Windows.Forms.Label
        Me.lblReserve = New System.Windows.Forms.Label
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.lvNotice = New RiverControl.RiverLsitView
        Me.chNotice = CType(New System.Windows.Forms.ColumnHeader,System.Windows.Forms.ColumnHeader)
        Me.lblNotice = New System.Windows.Forms.Label
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.lvPayment = New RiverControl.RiverLsitView
        Me.chPayment = CType(New System.Windows.Forms.ColumnHeader,System.Windows.Forms.ColumnHeader)
        Me.txtPayCount = New System.Windows.Forms.Label
        Me.lblPayment = New System.Windows.Forms.Label
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.lvMemberNew = New RiverControl.RiverLsitView
        Me.chMemberNew = CType(New System.Windows.Forms.ColumnHeader,System.Windows.Forms.ColumnHeader)
        Me.lblNewMember = New System.Windows.Forms.Label
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.btnPay = New System.Windows.Forms.Label
        Me.btnCounsel = New System.Windows.Forms.Label
        Me.btnReserve = New System.Windows.Forms.Label
        Me.btnSchedule = New System.Windows.Forms.Label
        Me.btnAttend = New System.Windows.Forms.Label
        Me.btnMember = New System.Windows.Forms.Label
        Me.imgPay = New System.Windows.Forms.ImageList(Me.components)
        Me.btnKakaoTalk = New RiverControl.RiverButton
        Me.btnManual = New RiverControl.RiverButton
        Me.btnRefresh = New RiverControl.RiverButton
        Me.pnlPayment = New System.Windows.Forms.Panel
        Me.btnNextMonth = New RiverControl.RiverButton
        Me.btnPrevMonth = New RiverControl.RiverButton
        Me.lblCalendar = New System.Windows.Forms.Label
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.btnHomeConfig = New RiverControl.RiverButton
        Me.LineSplitter = New System.Windows.Forms.Label
        Me.pnlCalendar = New System.Windows.Forms.Panel
        Me.UcCalendar1 = New RenriLia.ucCalendar
        Me.txtCalendarStatus = New System.Windows.Forms.Label
        Me.Splitter1 = New System.Windows.Forms.Splitter
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker
        Me.imgReserve = New System.Windows.Forms.ImageList(Me.components)
        CType(Me.dt,System.ComponentModel.ISupportInitialize).BeginInit
        Me.Panel1.SuspendLayout
        Me.Panel7.SuspendLayout
        Me.pnlInnoPay.SuspendLayout
        Me.Panel9.SuspendLayout
        Me.pnlUsePlan.SuspendLayout
        Me.Panel10.SuspendLayout
        Me.Panel2.SuspendLayout
        Me.Panel3.SuspendLayout
        Me.Panel4.SuspendLayout
        Me.Panel5.SuspendLayout
        Me.Panel6.SuspendLayout
        Me.TableLayoutPanel1.SuspendLayout
        Me.pnlPayment.SuspendLayout
        Me.Panel8.SuspendLayout
        Me.pnlCalendar.SuspendLayout
        Me.SuspendLayout
        '
        'pnlProgress
        '
        Me.pnlProgress.Location = New System.Drawing.Point(552, 376)
        '
        'txtCompanyTitle
        '
        Me.txtCompanyTitle.BackColor = System.Drawing.Color.Transparent
        Me.txtCompanyTitle.Font = New System.Drawing.Font("맑은 고딕", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129,Byte))
        Me.txtCompanyTitle.ForeColor = System.Drawing.Color.SteelBlue
        Me.txtCompanyTitle.Location = New System.Drawing.Point(8, 8)
        Me.txtCompanyTitle.Name = "txtCompanyTitle"
        Me.txtCompanyTitle.Size = New System.Drawing.Size(392, 40)
        Me.txtCompanyTitle.TabIndex = 10
        Me.txtCompanyTitle.Text = "비타민CRM 홈"
        Me.txtCompanyTitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Silver
        Me.Panel1.Controls.Add(Me.Panel7)
        Me.Panel1.Controls.Add(Me.lblUseInfo)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(554, 348)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(278, 348)
        Me.Panel1.TabIndex = 5
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.White
        Me.Panel7.Controls.Add(Me.pnlInnoPay)
        Me.Panel7.Controls.Add(Me.Panel9)
        Me.Panel7.Controls.Add(Me.pnlUsePlan)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel7.Location = New System.Drawing.Point(0, 40)
        Me.Panel7.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Padding = New System.Windows.Forms.Padding(8)
        Me.Panel7.Size = New System.Drawing.Size(278, 308)
        Me.Panel7.TabIndex = 7
        '
        'pnlInnoPay
        '
        Me.pnlInnoPay.Controls.Add(Me.Label13)
        Me.pnlInnoPay.Controls.Add(Me.btnInnoPayReg)
        Me.pnlInnoPay.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlInnoPay.Location = New System.Drawing.Point(8, 216)
        Me.pnlInnoPay.Name = "pnlInnoPay"
        Me.pnlInnoPay.Size = New System.Drawing.Size(262, 72)
        Me.pnlInnoPay.TabIndex = 39
        '
        'Label13
        '
        Me.Label13.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left)  _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129,Byte))
        Me.Label13.ForeColor = System.Drawing.Color.DimGray
        Me.Label13.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label13.Location = New System.Drawing.Point(0, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(262, 24)
        Me.Label13.TabIndex = 9
        Me.Label13.Text = "결제 연동"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnInnoPayReg
        '
        Me.btnInnoPayReg.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left)  _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.btnInnoPayReg.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129,Byte))
        Me.btnInnoPayReg.ForeColor = System.Drawing.Color.OrangeRed
        Me.btnInnoPayReg.Location = New System.Drawing.Point(0, 32)
        Me.btnInnoPayReg.Name = "btnInnoPayReg"
        Me.btnInnoPayReg.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.BlackStyle
        Me.btnInnoPayReg.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29,Byte),Integer), CType(CType(99,Byte),Integer), CType(CType(164,Byte),Integer))
        Me.btnInnoPayReg.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42,Byte),Integer), CType(CType(42,Byte),Integer), CType(CType(42,Byte),Integer))
        Me.btnInnoPayReg.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204,Byte),Integer), CType(CType(204,Byte),Integer), CType(CType(204,Byte),Integer))
        Me.btnInnoPayReg.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70,Byte),Integer), CType(CType(146,Byte),Integer), CType(CType(216,Byte),Integer))
        Me.btnInnoPayReg.SetFocusMark = true
        Me.btnInnoPayReg.SetImageXGap = 0
        Me.btnInnoPayReg.SetImageYGap = 0
        Me.btnInnoPayReg.SetLeftRounding = true
        Me.btnInnoPayReg.SetOnOff = true
        Me.btnInnoPayReg.SetRightRounding = true
        Me.btnInnoPayReg.SetSubTextMode = false
        Me.btnInnoPayReg.SetXGap = 0
        Me.btnInnoPayReg.SetYGap = 0
        Me.btnInnoPayReg.Size = New System.Drawing.Size(262, 32)
        Me.btnInnoPayReg.TabIndex = 13
        Me.btnInnoPayReg.TabStop = false
        Me.btnInnoPayReg.Text = "이노페이 가맹점 등록"
        Me.btnInnoPayReg.UseVisualStyleBackColor = true
        '
        'Panel9
        '
        Me.Panel9.Controls.Add(Me.Label8)
        Me.Panel9.Controls.Add(Me.txtSmsMoney)
        Me.Panel9.Controls.Add(Me.btnSmsRecharge)
        Me.Panel9.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel9.Location = New System.Drawing.Point(8, 112)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(262, 104)
        Me.Panel9.TabIndex = 18
        '
        'Label8
        '
        Me.Label8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left)  _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129,Byte))
        Me.Label8.ForeColor = System.Drawing.Color.DimGray
        Me.Label8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label8.Location = New System.Drawing.Point(0, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(262, 24)
        Me.Label8.TabIndex = 9
        Me.Label8.Text = "충전 잔액"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtSmsMoney
        '
        Me.txtSmsMoney.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left)  _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.txtSmsMoney.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtSmsMoney.Font = New System.Drawing.Font("맑은 고딕", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129,Byte))
        Me.txtSmsMoney.ForeColor = System.Drawing.Color.Gray
        Me.txtSmsMoney.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.txtSmsMoney.Location = New System.Drawing.Point(0, 24)
        Me.txtSmsMoney.Name = "txtSmsMoney"
        Me.txtSmsMoney.Size = New System.Drawing.Size(262, 32)
        Me.txtSmsMoney.TabIndex = 11
        Me.txtSmsMoney.Text = "0원"
        Me.txtSmsMoney.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnSmsRecharge
        '
        Me.btnSmsRecharge.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left)  _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.btnSmsRecharge.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129,Byte))
        Me.btnSmsRecharge.Location = New System.Drawing.Point(0, 64)
        Me.btnSmsRecharge.Name = "btnSmsRecharge"
        Me.btnSmsRecharge.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.BlackStyle
        Me.btnSmsRecharge.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29,Byte),Integer), CType(CType(99,Byte),Integer), CType(CType(164,Byte),Integer))
        Me.btnSmsRecharge.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42,Byte),Integer), CType(CType(42,Byte),Integer), CType(CType(42,Byte),Integer))
        Me.btnSmsRecharge.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204,Byte),Integer), CType(CType(204,Byte),Integer), CType(CType(204,Byte),Integer))
        Me.btnSmsRecharge.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70,Byte),Integer), CType(CType(146,Byte),Integer), CType(CType(216,Byte),Integer))
        Me.btnSmsRecharge.SetFocusMark = true
        Me.btnSmsRecharge.SetImageXGap = 0
        Me.btnSmsRecharge.SetImageYGap = 0
        Me.btnSmsRecharge.SetLeftRounding = true
        Me.btnSmsRecharge.SetOnOff = true
        Me.btnSmsRecharge.SetRightRounding = true
        Me.btnSmsRecharge.SetSubTextMode = false
        Me.btnSmsRecharge.SetXGap = 0
        Me.btnSmsRecharge.SetYGap = 0
        Me.btnSmsRecharge.Size = New System.Drawing.Size(262, 32)
        Me.btnSmsRecharge.TabIndex = 13
        Me.btnSmsRecharge.TabStop = false
        Me.btnSmsRecharge.Text = "충전 신청"
        Me.btnSmsRecharge.UseVisualStyleBackColor = true
        '
        'pnlUsePlan
        '
        Me.pnlUsePlan.Controls.Add(Me.Label2)
        Me.pnlUsePlan.Controls.Add(Me.txtLimitDate)
        Me.pnlUsePlan.Controls.Add(Me.btnUsePlanPay)
        Me.pnlUsePlan.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlUsePlan.Location = New System.Drawing.Point(8, 8)
        Me.pnlUsePlan.Name = "pnlUsePlan"
        Me.pnlUsePlan.Size = New System.Drawing.Size(262, 104)
        Me.pnlUsePlan.TabIndex = 40
        '
        'Label2
        '
        Me.Label2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left)  _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129,Byte))
        Me.Label2.ForeColor = System.Drawing.Color.DimGray
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Location = New System.Drawing.Point(0, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(262, 24)
        Me.Label2.TabIndex = 9
        Me.Label2.Text = "이용 기간"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtLimitDate
        '
        Me.txtLimitDate.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left)  _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.txtLimitDate.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtLimitDate.Font = New System.Drawing.Font("맑은 고딕", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129,Byte))
        Me.txtLimitDate.ForeColor = System.Drawing.Color.Gray
        Me.txtLimitDate.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.txtLimitDate.Location = New System.Drawing.Point(0, 24)
        Me.txtLimitDate.Name = "txtLimitDate"
        Me.txtLimitDate.Size = New System.Drawing.Size(262, 32)
        Me.txtLimitDate.TabIndex = 11
        Me.txtLimitDate.Text = "0000년 00월 00일"
        Me.txtLimitDate.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnUsePlanPay
        '
        Me.btnUsePlanPay.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left)  _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.btnUsePlanPay.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129,Byte))
        Me.btnUsePlanPay.Location = New System.Drawing.Point(0, 64)
        Me.btnUsePlanPay.Name = "btnUsePlanPay"
        Me.btnUsePlanPay.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.BlackStyle
        Me.btnUsePlanPay.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29,Byte),Integer), CType(CType(99,Byte),Integer), CType(CType(164,Byte),Integer))
        Me.btnUsePlanPay.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42,Byte),Integer), CType(CType(42,Byte),Integer), CType(CType(42,Byte),Integer))
        Me.btnUsePlanPay.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204,Byte),Integer), CType(CType(204,Byte),Integer), CType(CType(204,Byte),Integer))
        Me.btnUsePlanPay.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70,Byte),Integer), CType(CType(146,Byte),Integer), CType(CType(216,Byte),Integer))
        Me.btnUsePlanPay.SetFocusMark = true
        Me.btnUsePlanPay.SetImageXGap = 0
        Me.btnUsePlanPay.SetImageYGap = 0
        Me.btnUsePlanPay.SetLeftRounding = true
        Me.btnUsePlanPay.SetOnOff = true
        Me.btnUsePlanPay.SetRightRounding = true
        Me.btnUsePlanPay.SetSubTextMode = false
        Me.btnUsePlanPay.SetXGap = 0
        Me.btnUsePlanPay.SetYGap = 0
        Me.btnUsePlanPay.Size = New System.Drawing.Size(262, 32)
        Me.btnUsePlanPay.TabIndex = 13
        Me.btnUsePlanPay.TabStop = false
        Me.btnUsePlanPay.Text = "기간 연장"
        Me.btnUsePlanPay.UseVisualStyleBackColor = true
        '
        'lblUseInfo
        '
        Me.lblUseInfo.BackColor = System.Drawing.Color.Gray
        Me.lblUseInfo.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblUseInfo.Font = New System.Drawing.Font("맑은 고딕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129,Byte))
        Me.lblUseInfo.ForeColor = System.Drawing.Color.White
        Me.lblUseInfo.Location = New System.Drawing.Point(0, 0)
        Me.lblUseInfo.Name = "lblUseInfo"
        Me.lblUseInfo.Size = New System.Drawing.Size(278, 40)
        Me.lblUseInfo.TabIndex = 6
        Me.lblUseInfo.Text = " 이용 정보"
        Me.lblUseInfo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel10
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel10, 3)
        Me.Panel10.Controls.Add(Me.btnMobileAppAndroid)
        Me.Panel10.Controls.Add(Me.Label10)
        Me.Panel10.Controls.Add(Me.Label9)
        Me.Panel10.Controls.Add(Me.Label7)
        Me.Panel10.Controls.Add(Me.btnMobileAppIOS)
        Me.Panel10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel10.Location = New System.Drawing.Point(0, 696)
        Me.Panel10.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(832, 158)
        Me.Panel10.TabIndex = 38
        '
        'btnMobileAppAndroid
        '
        Me.btnMobileAppAndroid.BackColor = System.Drawing.Color.Transparent
        Me.btnMobileAppAndroid.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnMobileAppAndroid.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129,Byte))
        Me.btnMobileAppAndroid.ForeColor = System.Drawing.Color.Black
        Me.btnMobileAppAndroid.Image = CType(resources.GetObject("btnMobileAppAndroid.Image"),System.Drawing.Image)
        Me.btnMobileAppAndroid.Location = New System.Drawing.Point(8, 48)
        Me.btnMobileAppAndroid.Margin = New System.Windows.Forms.Padding(0)
        Me.btnMobileAppAndroid.Name = "btnMobileAppAndroid"
        Me.btnMobileAppAndroid.Size = New System.Drawing.Size(74, 74)
        Me.btnMobileAppAndroid.TabIndex = 15
        Me.btnMobileAppAndroid.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.btnMobileAppAndroid, "비타민CRM")
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129,Byte))
        Me.Label10.ForeColor = System.Drawing.Color.DimGray
        Me.Label10.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label10.Location = New System.Drawing.Point(96, 128)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(74, 24)
        Me.Label10.TabIndex = 18
        Me.Label10.Text = "iOS"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129,Byte))
        Me.Label9.ForeColor = System.Drawing.Color.DimGray
        Me.Label9.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label9.Location = New System.Drawing.Point(8, 128)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(74, 24)
        Me.Label9.TabIndex = 17
        Me.Label9.Text = "안드로이드"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left)  _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.Label7.BackColor = System.Drawing.Color.Gray
        Me.Label7.Font = New System.Drawing.Font("맑은 고딕", 14.25!, System.Drawing.FontStyle.Bold)
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label7.Location = New System.Drawing.Point(0, -3)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(832, 40)
        Me.Label7.TabIndex = 14
        Me.Label7.Text = " 모바일앱"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnMobileAppIOS
        '
        Me.btnMobileAppIOS.BackColor = System.Drawing.Color.Transparent
        Me.btnMobileAppIOS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnMobileAppIOS.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129,Byte))
        Me.btnMobileAppIOS.ForeColor = System.Drawing.Color.Black
        Me.btnMobileAppIOS.Image = CType(resources.GetObject("btnMobileAppIOS.Image"),System.Drawing.Image)
        Me.btnMobileAppIOS.Location = New System.Drawing.Point(96, 48)
        Me.btnMobileAppIOS.Margin = New System.Windows.Forms.Padding(0)
        Me.btnMobileAppIOS.Name = "btnMobileAppIOS"
        Me.btnMobileAppIOS.Size = New System.Drawing.Size(74, 74)
        Me.btnMobileAppIOS.TabIndex = 16
        Me.btnMobileAppIOS.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.btnMobileAppIOS, "비타민CRM 출석체크")
        '
        'lblCounsel
        '
        Me.lblCounsel.BackColor = System.Drawing.Color.SteelBlue
        Me.lblCounsel.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblCounsel.Font = New System.Drawing.Font("맑은 고딕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129,Byte))
        Me.lblCounsel.ForeColor = System.Drawing.Color.White
        Me.lblCounsel.Location = New System.Drawing.Point(0, 0)
        Me.lblCounsel.Name = "lblCounsel"
        Me.lblCounsel.Size = New System.Drawing.Size(276, 40)
        Me.lblCounsel.TabIndex = 5
        Me.lblCounsel.Text = " 상담중 목록"
        Me.lblCounsel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Silver
        Me.Panel2.Controls.Add(Me.txtCounselCount)
        Me.Panel2.Controls.Add(Me.lvCounsel)
        Me.Panel2.Controls.Add(Me.lblCounsel)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Padding = New System.Windows.Forms.Padding(0, 0, 1, 1)
        Me.Panel2.Size = New System.Drawing.Size(277, 348)
        Me.Panel2.TabIndex = 6
        '
        'txtCounselCount
        '
        Me.txtCounselCount.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtCounselCount.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.txtCounselCount.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129,Byte))
        Me.txtCounselCount.ForeColor = System.Drawing.Color.Gray
        Me.txtCounselCount.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.txtCounselCount.Location = New System.Drawing.Point(0, 319)
        Me.txtCounselCount.Name = "txtCounselCount"
        Me.txtCounselCount.Size = New System.Drawing.Size(276, 28)
        Me.txtCounselCount.TabIndex = 10
        Me.txtCounselCount.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lvCounsel
        '
        Me.lvCounsel.AllowColumnReorder = true
        Me.lvCounsel.AutoNoResult = false
        Me.lvCounsel.AutoSort = true
        Me.lvCounsel.AutoSortEndUpdate = true
        Me.lvCounsel.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lvCounsel.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.chCounsel})
        Me.lvCounsel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lvCounsel.fnSetColumnSizeSaveTF = true
        Me.lvCounsel.fnSetCopyTF = true
        Me.lvCounsel.fnSetDelTF = true
        Me.lvCounsel.fnUseFilterTF = false
        Me.lvCounsel.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129,Byte))
        Me.lvCounsel.ForeColor = System.Drawing.Color.Gray
        Me.lvCounsel.FullRowSelect = true
        Me.lvCounsel.GridLines = true
        Me.lvCounsel.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.lvCounsel.HideSelection = false
        Me.lvCounsel.Location = New System.Drawing.Point(0, 40)
        Me.lvCounsel.Name = "lvCounsel"
        Me.lvCounsel.Size = New System.Drawing.Size(276, 307)
        Me.lvCounsel.TabIndex = 6
        Me.lvCounsel.UseCompatibleStateImageBehavior = false
        Me.lvCounsel.View = System.Windows.Forms.View.Details
        '
        'chCounsel
        '
        Me.chCounsel.Width = 80
        '
        'txtMemberNewCount
        '
        Me.txtMemberNewCount.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtMemberNewCount.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.txtMemberNewCount.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129,Byte))
        Me.txtMemberNewCount.ForeColor = System.Drawing.Color.Gray
        Me.txtMemberNewCount.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.txtMemberNewCount.Location = New System.Drawing.Point(0, 320)
        Me.txtMemberNewCount.Name = "txtMemberNewCount"
        Me.txtMemberNewCount.Size = New System.Drawing.Size(276, 28)
        Me.txtMemberNewCount.TabIndex = 9
        Me.txtMemberNewCount.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Silver
        Me.Panel3.Controls.Add(Me.lvReserve)
        Me.Panel3.Controls.Add(Me.txtReserveCount)
        Me.Panel3.Controls.Add(Me.lblReserve)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(277, 0)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Padding = New System.Windows.Forms.Padding(0, 0, 1, 1)
        Me.Panel3.Size = New System.Drawing.Size(277, 348)
        Me.Panel3.TabIndex = 7
        '
        'lvReserve
        '
        Me.lvReserve.AllowColumnReorder = true
        Me.lvReserve.AutoNoResult = false
        Me.lvReserve.AutoSort = true
        Me.lvReserve.AutoSortEndUpdate = true
        Me.lvReserve.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lvReserve.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.chReserve})
        Me.lvReserve.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lvReserve.fnSetColumnSizeSaveTF = true
        Me.lvReserve.fnSetCopyTF = true
        Me.lvReserve.fnSetDelTF = true
        Me.lvReserve.fnUseFilterTF = false
        Me.lvReserve.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129,Byte))
        Me.lvReserve.ForeColor = System.Drawing.Color.Gray
        Me.lvReserve.FullRowSelect = true
        Me.lvReserve.GridLines = true
        Me.lvReserve.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.lvReserve.HideSelection = false
        Me.lvReserve.Location = New System.Drawing.Point(0, 40)
        Me.lvReserve.Name = "lvReserve"
        Me.lvReserve.Size = New System.Drawing.Size(276, 279)
        Me.lvReserve.TabIndex = 6
        Me.lvReserve.UseCompatibleStateImageBehavior = false
        Me.lvReserve.View = System.Windows.Forms.View.Details
        '
        'chReserve
        '
        Me.chReserve.Text = "이름"
        Me.chReserve.Width = 150
        '
        'txtReserveCount
        '
        Me.txtReserveCount.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtReserveCount.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.txtReserveCount.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129,Byte))
        Me.txtReserveCount.ForeColor = System.Drawing.Color.Gray
        Me.txtReserveCount.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.txtReserveCount.Location = New System.Drawing.Point(0, 319)
        Me.txtReserveCount.Name = "txtReserveCount"
        Me.txtReserveCount.Size = New System.Drawing.Size(276, 28)
        Me.txtReserveCount.TabIndex = 10
        Me.txtReserveCount.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblReserve
        '
        Me.lblReserve.BackColor = System.Drawing.Color.SteelBlue
        Me.lblReserve.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblReserve.Font = New System.Drawing.Font("맑은 고딕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129,Byte))
        Me.lblReserve.ForeColor = System.Drawing.Color.White
        Me.lblReserve.Location = New System.Drawing.Point(0, 0)
        Me.lblReserve.Name = "lblReserve"
        Me.lblReserve.Size = New System.Drawing.Size(276, 40)
        Me.lblReserve.TabIndex = 5
        Me.lblReserve.Text = " 예약중 목록"
        Me.lblReserve.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Silver
        Me.Panel4.Controls.Add(Me.lvNotice)
        Me.Panel4.Controls.Add(Me.lblNotice)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel4.Location = New System.Drawing.Point(554, 0)
        Me.Panel4.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Padding = New System.Windows.Forms.Padding(0, 0, 0, 1)
        Me.Panel4.Size = New System.Drawing.Size(278, 348)
        Me.Panel4.TabIndex = 8
        '
        'lvNotice
        '
        Me.lvNotice.AllowColumnReorder = true
        Me.lvNotice.AutoNoResult = false
        Me.lvNotice.AutoSort = true
        Me.lvNotice.AutoSortEndUpdate = true
        Me.lvNotice.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lvNotice.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.chNotice})
        Me.lvNotice.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lvNotice.fnSetColumnSizeSaveTF = true
        Me.lvNotice.fnSetCopyTF = true
        Me.lvNotice.fnSetDelTF = true
        Me.lvNotice.fnUseFilterTF = false
        Me.lvNotice.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129,Byte))
        Me.lvNotice.ForeColor = System.Drawing.Color.Gray
        Me.lvNotice.FullRowSelect = true
        Me.lvNotice.GridLines = true
        Me.lvNotice.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.lvNotice.HideSelection = false
        Me.lvNotice.Location = New System.Drawing.Point(0, 40)
        Me.lvNotice.Name = "lvNotice"
        Me.lvNotice.Size = New System.Drawing.Size(278, 307)
        Me.lvNotice.TabIndex = 6
        Me.lvNotice.UseCompatibleStateImageBehavior = false
        Me.lvNotice.View = System.Windows.Forms.View.Details
        '
        'chNotice
        '
        Me.chNotice.Text = "제목"
        Me.chNotice.Width = 250
        '
        'lblNotice
        '
        Me.lblNotice.BackColor = System.Drawing.Color.Gray
        Me.lblNotice.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblNotice.Font = New System.Drawing.Font("맑은 고딕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129,Byte))
        Me.lblNotice.ForeColor = System.Drawing.Color.White
        Me.lblNotice.Location = New System.Drawing.Point(0, 0)
        Me.lblNotice.Name = "lblNotice"
        Me.lblNotice.Size = New System.Drawing.Size(278, 40)
        Me.lblNotice.TabIndex = 5
        Me.lblNotice.Text = " 공지사항"
        Me.lblNotice.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.Silver
        Me.Panel5.Controls.Add(Me.lvPayment)
        Me.Panel5.Controls.Add(Me.txtPayCount)
        Me.Panel5.Controls.Add(Me.lblPayment)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel5.Location = New System.Drawing.Point(0, 348)
        Me.Panel5.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Padding = New System.Windows.Forms.Padding(0, 0, 1, 0)
        Me.Panel5.Size = New System.Drawing.Size(277, 348)
        Me.Panel5.TabIndex = 9
        '
        'lvPayment
        '
        Me.lvPayment.AllowColumnReorder = true
        Me.lvPayment.AutoNoResult = false
        Me.lvPayment.AutoSort = true
        Me.lvPayment.AutoSortEndUpdate = true
        Me.lvPayment.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lvPayment.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.chPayment})
        Me.lvPayment.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lvPayment.fnSetColumnSizeSaveTF = true
        Me.lvPayment.fnSetCopyTF = true
        Me.lvPayment.fnSetDelTF = true
        Me.lvPayment.fnUseFilterTF = false
        Me.lvPayment.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129,Byte))
        Me.lvPayment.ForeColor = System.Drawing.Color.Gray
        Me.lvPayment.FullRowSelect = true
        Me.lvPayment.GridLines = true
        Me.lvPayment.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.lvPayment.HideSelection = false
        Me.lvPayment.Location = New System.Drawing.Point(0, 40)
        Me.lvPayment.Name = "lvPayment"
        Me.lvPayment.Size = New System.Drawing.Size(276, 280)
        Me.lvPayment.TabIndex = 6
        Me.lvPayment.UseCompatibleStateImageBehavior = false
        Me.lvPayment.View = System.Windows.Forms.View.Details
        '
        'chPayment
        '
        Me.chPayment.Width = 150
        '
        'txtPayCount
        '
        Me.txtPayCount.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtPayCount.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.txtPayCount.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129,Byte))
        Me.txtPayCount.ForeColor = System.Drawing.Color.Gray
        Me.txtPayCount.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.txtPayCount.Location = New System.Drawing.Point(0, 320)
        Me.txtPayCount.Name = "txtPayCount"
        Me.txtPayCount.Size = New System.Drawing.Size(276, 28)
        Me.txtPayCount.TabIndex = 10
        Me.txtPayCount.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPayment
        '
        Me.lblPayment.BackColor = System.Drawing.Color.SteelBlue
        Me.lblPayment.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblPayment.Font = New System.Drawing.Font("맑은 고딕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129,Byte))
        Me.lblPayment.ForeColor = System.Drawing.Color.White
        Me.lblPayment.Location = New System.Drawing.Point(0, 0)
        Me.lblPayment.Name = "lblPayment"
        Me.lblPayment.Size = New System.Drawing.Size(276, 40)
        Me.lblPayment.TabIndex = 5
        Me.lblPayment.Text = " 전일 수입"
        Me.lblPayment.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.Silver
        Me.Panel6.Controls.Add(Me.lvMemberNew)
        Me.Panel6.Controls.Add(Me.lblNewMember)
        Me.Panel6.Controls.Add(Me.txtMemberNewCount)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel6.Location = New System.Drawing.Point(277, 348)
        Me.Panel6.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Padding = New System.Windows.Forms.Padding(0, 0, 1, 0)
        Me.Panel6.Size = New System.Drawing.Size(277, 348)
        Me.Panel6.TabIndex = 10
        '
        'lvMemberNew
        '
        Me.lvMemberNew.AllowColumnReorder = true
        Me.lvMemberNew.AutoNoResult = false
        Me.lvMemberNew.AutoSort = true
        Me.lvMemberNew.AutoSortEndUpdate = true
        Me.lvMemberNew.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lvMemberNew.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.chMemberNew})
        Me.lvMemberNew.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lvMemberNew.fnSetColumnSizeSaveTF = true
        Me.lvMemberNew.fnSetCopyTF = true
        Me.lvMemberNew.fnSetDelTF = true
        Me.lvMemberNew.fnUseFilterTF = false
        Me.lvMemberNew.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129,Byte))
        Me.lvMemberNew.ForeColor = System.Drawing.Color.Gray
        Me.lvMemberNew.FullRowSelect = true
        Me.lvMemberNew.GridLines = true
        Me.lvMemberNew.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.lvMemberNew.HideSelection = false
        Me.lvMemberNew.Location = New System.Drawing.Point(0, 40)
        Me.lvMemberNew.Name = "lvMemberNew"
        Me.lvMemberNew.Size = New System.Drawing.Size(276, 280)
        Me.lvMemberNew.TabIndex = 6
        Me.lvMemberNew.UseCompatibleStateImageBehavior = false
        Me.lvMemberNew.View = System.Windows.Forms.View.Details
        '
        'chMemberNew
        '
        Me.chMemberNew.Text = "이름"
        Me.chMemberNew.Width = 150
        '
        'lblNewMember
        '
        Me.lblNewMember.BackColor = System.Drawing.Color.SteelBlue
        Me.lblNewMember.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblNewMember.Font = New System.Drawing.Font("맑은 고딕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129,Byte))
        Me.lblNewMember.ForeColor = System.Drawing.Color.White
        Me.lblNewMember.Location = New System.Drawing.Point(0, 0)
        Me.lblNewMember.Name = "lblNewMember"
        Me.lblNewMember.Size = New System.Drawing.Size(276, 40)
        Me.lblNewMember.TabIndex = 5
        Me.lblNewMember.Text = " 신규 등록"
        Me.lblNewMember.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel1.Controls.Add(Me.Panel6, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel5, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel3, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel2, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel4, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel1, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel10, 0, 2)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Right
        Me.TableLayoutPanel1.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129,Byte))
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(600, 57)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 3
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 158!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(832, 854)
        Me.TableLayoutPanel1.TabIndex = 9
        '
        'btnPay
        '
        Me.btnPay.AutoEllipsis = true
        Me.btnPay.BackColor = System.Drawing.Color.Transparent
        Me.btnPay.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnPay.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnPay.Font = New System.Drawing.Font("맑은 고딕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129,Byte))
        Me.btnPay.ForeColor = System.Drawing.Color.White
        Me.btnPay.Image = CType(resources.GetObject("btnPay.Image"),System.Drawing.Image)
        Me.btnPay.Location = New System.Drawing.Point(413, 0)
        Me.btnPay.Name = "btnPay"
        Me.btnPay.Padding = New System.Windows.Forms.Padding(0, 0, 8, 0)
        Me.btnPay.Size = New System.Drawing.Size(31, 40)
        Me.btnPay.TabIndex = 35
        Me.btnPay.Text = " "
        Me.btnPay.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.btnPay, "정산 달력")
        '
        'btnCounsel
        '
        Me.btnCounsel.AutoEllipsis = true
        Me.btnCounsel.BackColor = System.Drawing.Color.Transparent
        Me.btnCounsel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCounsel.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnCounsel.Font = New System.Drawing.Font("맑은 고딕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129,Byte))
        Me.btnCounsel.ForeColor = System.Drawing.Color.White
        Me.btnCounsel.Image = CType(resources.GetObject("btnCounsel.Image"),System.Drawing.Image)
        Me.btnCounsel.Location = New System.Drawing.Point(506, 0)
        Me.btnCounsel.Name = "btnCounsel"
        Me.btnCounsel.Padding = New System.Windows.Forms.Padding(0, 0, 8, 0)
        Me.btnCounsel.Size = New System.Drawing.Size(31, 40)
        Me.btnCounsel.TabIndex = 36
        Me.btnCounsel.Text = " "
        Me.btnCounsel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.btnCounsel, "상담 현황")
        '
        'btnReserve
        '
        Me.btnReserve.AutoEllipsis = true
        Me.btnReserve.BackColor = System.Drawing.Color.Transparent
        Me.btnReserve.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnReserve.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnReserve.Font = New System.Drawing.Font("맑은 고딕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129,Byte))
        Me.btnReserve.ForeColor = System.Drawing.Color.White
        Me.btnReserve.Image = CType(resources.GetObject("btnReserve.Image"),System.Drawing.Image)
        Me.btnReserve.Location = New System.Drawing.Point(475, 0)
        Me.btnReserve.Name = "btnReserve"
        Me.btnReserve.Padding = New System.Windows.Forms.Padding(0, 0, 8, 0)
        Me.btnReserve.Size = New System.Drawing.Size(31, 40)
        Me.btnReserve.TabIndex = 37
        Me.btnReserve.Text = " "
        Me.btnReserve.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.btnReserve, "예약 현황")
        '
        'btnSchedule
        '
        Me.btnSchedule.AutoEllipsis = true
        Me.btnSchedule.BackColor = System.Drawing.Color.Transparent
        Me.btnSchedule.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSchedule.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnSchedule.Font = New System.Drawing.Font("맑은 고딕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129,Byte))
        Me.btnSchedule.ForeColor = System.Drawing.Color.White
        Me.btnSchedule.Image = CType(resources.GetObject("btnSchedule.Image"),System.Drawing.Image)
        Me.btnSchedule.Location = New System.Drawing.Point(568, 0)
        Me.btnSchedule.Name = "btnSchedule"
        Me.btnSchedule.Padding = New System.Windows.Forms.Padding(0, 0, 8, 0)
        Me.btnSchedule.Size = New System.Drawing.Size(31, 40)
        Me.btnSchedule.TabIndex = 38
        Me.btnSchedule.Text = " "
        Me.btnSchedule.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.btnSchedule, "회사 일정")
        '
        'btnAttend
        '
        Me.btnAttend.AutoEllipsis = true
        Me.btnAttend.BackColor = System.Drawing.Color.Transparent
        Me.btnAttend.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAttend.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnAttend.Font = New System.Drawing.Font("맑은 고딕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129,Byte))
        Me.btnAttend.ForeColor = System.Drawing.Color.White
        Me.btnAttend.Image = CType(resources.GetObject("btnAttend.Image"),System.Drawing.Image)
        Me.btnAttend.Location = New System.Drawing.Point(537, 0)
        Me.btnAttend.Name = "btnAttend"
        Me.btnAttend.Padding = New System.Windows.Forms.Padding(0, 0, 8, 0)
        Me.btnAttend.Size = New System.Drawing.Size(31, 40)
        Me.btnAttend.TabIndex = 41
        Me.btnAttend.Text = " "
        Me.btnAttend.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.btnAttend, "출입 현황")
        '
        'btnMember
        '
        Me.btnMember.AutoEllipsis = true
        Me.btnMember.BackColor = System.Drawing.Color.Transparent
        Me.btnMember.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnMember.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnMember.Font = New System.Drawing.Font("맑은 고딕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129,Byte))
        Me.btnMember.ForeColor = System.Drawing.Color.White
        Me.btnMember.Image = CType(resources.GetObject("btnMember.Image"),System.Drawing.Image)
        Me.btnMember.Location = New System.Drawing.Point(444, 0)
        Me.btnMember.Name = "btnMember"
        Me.btnMember.Padding = New System.Windows.Forms.Padding(0, 0, 8, 0)
        Me.btnMember.Size = New System.Drawing.Size(31, 40)
        Me.btnMember.TabIndex = 42
        Me.btnMember.Text = " "
        Me.btnMember.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.btnMember, "회원 현황")
        '
        'imgPay
        '
        Me.imgPay.ImageStream = CType(resources.GetObject("imgPay.ImageStream"),System.Windows.Forms.ImageListStreamer)
        Me.imgPay.TransparentColor = System.Drawing.Color.Transparent
        Me.imgPay.Images.SetKeyName(0, "ic_pay_up.png")
        Me.imgPay.Images.SetKeyName(1, "ic_pay_down.png")
        Me.imgPay.Images.SetKeyName(2, "accept.png")
        Me.imgPay.Images.SetKeyName(3, "ic_weather_1.png")
        Me.imgPay.Images.SetKeyName(4, "ic_weather_2.png")
        Me.imgPay.Images.SetKeyName(5, "ic_weather_3.png")
        Me.imgPay.Images.SetKeyName(6, "ic_weather_4.png")
        Me.imgPay.Images.SetKeyName(7, "ic_weather_5.png")
        Me.imgPay.Images.SetKeyName(8, "ic_weather_6.png")
        Me.imgPay.Images.SetKeyName(9, "ic_weather_7.png")
        '
        'btnKakaoTalk
        '
        Me.btnKakaoTalk.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.btnKakaoTalk.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129,Byte))
        Me.btnKakaoTalk.Image = CType(resources.GetObject("btnKakaoTalk.Image"),System.Drawing.Image)
        Me.btnKakaoTalk.Location = New System.Drawing.Point(1224, 8)
        Me.btnKakaoTalk.Name = "btnKakaoTalk"
        Me.btnKakaoTalk.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.BlackStyle
        Me.btnKakaoTalk.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29,Byte),Integer), CType(CType(99,Byte),Integer), CType(CType(164,Byte),Integer))
        Me.btnKakaoTalk.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42,Byte),Integer), CType(CType(42,Byte),Integer), CType(CType(42,Byte),Integer))
        Me.btnKakaoTalk.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204,Byte),Integer), CType(CType(204,Byte),Integer), CType(CType(204,Byte),Integer))
        Me.btnKakaoTalk.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70,Byte),Integer), CType(CType(146,Byte),Integer), CType(CType(216,Byte),Integer))
        Me.btnKakaoTalk.SetFocusMark = true
        Me.btnKakaoTalk.SetImageXGap = 0
        Me.btnKakaoTalk.SetImageYGap = 0
        Me.btnKakaoTalk.SetLeftRounding = true
        Me.btnKakaoTalk.SetOnOff = true
        Me.btnKakaoTalk.SetRightRounding = true
        Me.btnKakaoTalk.SetSubTextMode = false
        Me.btnKakaoTalk.SetXGap = 0
        Me.btnKakaoTalk.SetYGap = 0
        Me.btnKakaoTalk.Size = New System.Drawing.Size(96, 40)
        Me.btnKakaoTalk.TabIndex = 37
        Me.btnKakaoTalk.Text = "카톡상담"
        Me.btnKakaoTalk.UseVisualStyleBackColor = true
        '
        'btnManual
        '
        Me.btnManual.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.btnManual.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129,Byte))
        Me.btnManual.Image = CType(resources.GetObject("btnManual.Image"),System.Drawing.Image)
        Me.btnManual.Location = New System.Drawing.Point(1120, 8)
        Me.btnManual.Name = "btnManual"
        Me.btnManual.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.BlackStyle
        Me.btnManual.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29,Byte),Integer), CType(CType(99,Byte),Integer), CType(CType(164,Byte),Integer))
        Me.btnManual.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42,Byte),Integer), CType(CType(42,Byte),Integer), CType(CType(42,Byte),Integer))
        Me.btnManual.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204,Byte),Integer), CType(CType(204,Byte),Integer), CType(CType(204,Byte),Integer))
        Me.btnManual.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70,Byte),Integer), CType(CType(146,Byte),Integer), CType(CType(216,Byte),Integer))
        Me.btnManual.SetFocusMark = true
        Me.btnManual.SetImageXGap = 0
        Me.btnManual.SetImageYGap = 0
        Me.btnManual.SetLeftRounding = true
        Me.btnManual.SetOnOff = true
        Me.btnManual.SetRightRounding = true
        Me.btnManual.SetSubTextMode = false
        Me.btnManual.SetXGap = 0
        Me.btnManual.SetYGap = 0
        Me.btnManual.Size = New System.Drawing.Size(96, 40)
        Me.btnManual.TabIndex = 36
        Me.btnManual.Text = "매뉴얼"
        Me.btnManual.UseVisualStyleBackColor = true
        '
        'btnRefresh
        '
        Me.btnRefresh.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.btnRefresh.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129,Byte))
        Me.btnRefresh.Image = CType(resources.GetObject("btnRefresh.Image"),System.Drawing.Image)
        Me.btnRefresh.Location = New System.Drawing.Point(1016, 8)
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.BlackStyle
        Me.btnRefresh.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29,Byte),Integer), CType(CType(99,Byte),Integer), CType(CType(164,Byte),Integer))
        Me.btnRefresh.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42,Byte),Integer), CType(CType(42,Byte),Integer), CType(CType(42,Byte),Integer))
        Me.btnRefresh.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204,Byte),Integer), CType(CType(204,Byte),Integer), CType(CType(204,Byte),Integer))
        Me.btnRefresh.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70,Byte),Integer), CType(CType(146,Byte),Integer), CType(CType(216,Byte),Integer))
        Me.btnRefresh.SetFocusMark = true
        Me.btnRefresh.SetImageXGap = 0
        Me.btnRefresh.SetImageYGap = 0
        Me.btnRefresh.SetLeftRounding = true
        Me.btnRefresh.SetOnOff = true
        Me.btnRefresh.SetRightRounding = true
        Me.btnRefresh.SetSubTextMode = false
        Me.btnRefresh.SetXGap = 0
        Me.btnRefresh.SetYGap = 0
        Me.btnRefresh.Size = New System.Drawing.Size(96, 40)
        Me.btnRefresh.TabIndex = 34
        Me.btnRefresh.Text = "새로고침"
        Me.btnRefresh.UseVisualStyleBackColor = true
        '
        'pnlPayment
        '
        Me.pnlPayment.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.pnlPayment.Controls.Add(Me.btnPay)
        Me.pnlPayment.Controls.Add(Me.btnMember)
        Me.pnlPayment.Controls.Add(Me.btnReserve)
        Me.pnlPayment.Controls.Add(Me.btnCounsel)
        Me.pnlPayment.Controls.Add(Me.btnAttend)
        Me.pnlPayment.Controls.Add(Me.btnNextMonth)
        Me.pnlPayment.Controls.Add(Me.btnPrevMonth)
        Me.pnlPayment.Controls.Add(Me.btnSchedule)
        Me.pnlPayment.Controls.Add(Me.lblCalendar)
        Me.pnlPayment.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlPayment.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129,Byte))
        Me.pnlPayment.Location = New System.Drawing.Point(0, 0)
        Me.pnlPayment.Name = "pnlPayment"
        Me.pnlPayment.Size = New System.Drawing.Size(599, 40)
        Me.pnlPayment.TabIndex = 38
        '
        'btnNextMonth
        '
        Me.btnNextMonth.ForeColor = System.Drawing.Color.White
        Me.btnNextMonth.Image = My.Resources.Resources.arrow_right
        Me.btnNextMonth.Location = New System.Drawing.Point(40, 8)
        Me.btnNextMonth.Name = "btnNextMonth"
        Me.btnNextMonth.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.BlackStyle
        Me.btnNextMonth.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29,Byte),Integer), CType(CType(99,Byte),Integer), CType(CType(164,Byte),Integer))
        Me.btnNextMonth.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42,Byte),Integer), CType(CType(42,Byte),Integer), CType(CType(42,Byte),Integer))
        Me.btnNextMonth.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204,Byte),Integer), CType(CType(204,Byte),Integer), CType(CType(204,Byte),Integer))
        Me.btnNextMonth.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70,Byte),Integer), CType(CType(146,Byte),Integer), CType(CType(216,Byte),Integer))
        Me.btnNextMonth.SetFocusMark = true
        Me.btnNextMonth.SetImageXGap = 0
        Me.btnNextMonth.SetImageYGap = 0
        Me.btnNextMonth.SetLeftRounding = false
        Me.btnNextMonth.SetOnOff = true
        Me.btnNextMonth.SetRightRounding = true
        Me.btnNextMonth.SetSubTextMode = false
        Me.btnNextMonth.SetXGap = 0
        Me.btnNextMonth.SetYGap = 0
        Me.btnNextMonth.Size = New System.Drawing.Size(32, 24)
        Me.btnNextMonth.TabIndex = 40
        Me.btnNextMonth.Text = " "
        Me.btnNextMonth.UseVisualStyleBackColor = true
        '
        'btnPrevMonth
        '
        Me.btnPrevMonth.ForeColor = System.Drawing.Color.White
        Me.btnPrevMonth.Image = My.Resources.Resources.arrow_left
        Me.btnPrevMonth.Location = New System.Drawing.Point(9, 8)
        Me.btnPrevMonth.Name = "btnPrevMonth"
        Me.btnPrevMonth.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.BlackStyle
        Me.btnPrevMonth.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29,Byte),Integer), CType(CType(99,Byte),Integer), CType(CType(164,Byte),Integer))
        Me.btnPrevMonth.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42,Byte),Integer), CType(CType(42,Byte),Integer), CType(CType(42,Byte),Integer))
        Me.btnPrevMonth.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204,Byte),Integer), CType(CType(204,Byte),Integer), CType(CType(204,Byte),Integer))
        Me.btnPrevMonth.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70,Byte),Integer), CType(CType(146,Byte),Integer), CType(CType(216,Byte),Integer))
        Me.btnPrevMonth.SetFocusMark = true
        Me.btnPrevMonth.SetImageXGap = 0
        Me.btnPrevMonth.SetImageYGap = 0
        Me.btnPrevMonth.SetLeftRounding = true
        Me.btnPrevMonth.SetOnOff = true
        Me.btnPrevMonth.SetRightRounding = false
        Me.btnPrevMonth.SetSubTextMode = false
        Me.btnPrevMonth.SetXGap = 0
        Me.btnPrevMonth.SetYGap = 0
        Me.btnPrevMonth.Size = New System.Drawing.Size(32, 24)
        Me.btnPrevMonth.TabIndex = 39
        Me.btnPrevMonth.Text = " "
        Me.btnPrevMonth.UseVisualStyleBackColor = true
        '
        'lblCalendar
        '
        Me.lblCalendar.BackColor = System.Drawing.Color.Transparent
        Me.lblCalendar.Font = New System.Drawing.Font("맑은 고딕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129,Byte))
        Me.lblCalendar.ForeColor = System.Drawing.Color.White
        Me.lblCalendar.Location = New System.Drawing.Point(80, 8)
        Me.lblCalendar.Name = "lblCalendar"
        Me.lblCalendar.Size = New System.Drawing.Size(248, 24)
        Me.lblCalendar.TabIndex = 34
        Me.lblCalendar.Text = "정산 달력"
        Me.lblCalendar.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel8.Controls.Add(Me.btnHomeConfig)
        Me.Panel8.Controls.Add(Me.txtCompanyTitle)
        Me.Panel8.Controls.Add(Me.btnManual)
        Me.Panel8.Controls.Add(Me.btnKakaoTalk)
        Me.Panel8.Controls.Add(Me.btnRefresh)
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel8.Location = New System.Drawing.Point(0, 0)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(1432, 56)
        Me.Panel8.TabIndex = 40
        '
        'btnHomeConfig
        '
        Me.btnHomeConfig.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.btnHomeConfig.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129,Byte))
        Me.btnHomeConfig.Image = My.Resources.Resources.cog
        Me.btnHomeConfig.Location = New System.Drawing.Point(1328, 8)
        Me.btnHomeConfig.Name = "btnHomeConfig"
        Me.btnHomeConfig.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.BlackStyle
        Me.btnHomeConfig.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29,Byte),Integer), CType(CType(99,Byte),Integer), CType(CType(164,Byte),Integer))
        Me.btnHomeConfig.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42,Byte),Integer), CType(CType(42,Byte),Integer), CType(CType(42,Byte),Integer))
        Me.btnHomeConfig.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204,Byte),Integer), CType(CType(204,Byte),Integer), CType(CType(204,Byte),Integer))
        Me.btnHomeConfig.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70,Byte),Integer), CType(CType(146,Byte),Integer), CType(CType(216,Byte),Integer))
        Me.btnHomeConfig.SetFocusMark = true
        Me.btnHomeConfig.SetImageXGap = 0
        Me.btnHomeConfig.SetImageYGap = 0
        Me.btnHomeConfig.SetLeftRounding = true
        Me.btnHomeConfig.SetOnOff = true
        Me.btnHomeConfig.SetRightRounding = true
        Me.btnHomeConfig.SetSubTextMode = false
        Me.btnHomeConfig.SetXGap = 0
        Me.btnHomeConfig.SetYGap = 0
        Me.btnHomeConfig.Size = New System.Drawing.Size(96, 40)
        Me.btnHomeConfig.TabIndex = 38
        Me.btnHomeConfig.Text = "홈 설정"
        Me.btnHomeConfig.UseVisualStyleBackColor = true
        '
        'LineSplitter
        '
        Me.LineSplitter.BackColor = System.Drawing.Color.FromArgb(CType(CType(180,Byte),Integer), CType(CType(180,Byte),Integer), CType(CType(180,Byte),Integer))
        Me.LineSplitter.Dock = System.Windows.Forms.DockStyle.Top
        Me.LineSplitter.Location = New System.Drawing.Point(0, 56)
        Me.LineSplitter.Name = "LineSplitter"
        Me.LineSplitter.Size = New System.Drawing.Size(1432, 1)
        Me.LineSplitter.TabIndex = 52
        '
        'pnlCalendar
        '
        Me.pnlCalendar.Controls.Add(Me.UcCalendar1)
        Me.pnlCalendar.Controls.Add(Me.txtCalendarStatus)
        Me.pnlCalendar.Controls.Add(Me.pnlPayment)
        Me.pnlCalendar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlCalendar.Location = New System.Drawing.Point(0, 57)
        Me.pnlCalendar.Name = "pnlCalendar"
        Me.pnlCalendar.Size = New System.Drawing.Size(599, 854)
        Me.pnlCalendar.TabIndex = 53
        '
        'UcCalendar1
        '
        Me.UcCalendar1.BackColor = System.Drawing.Color.White
        Me.UcCalendar1.Cursor = System.Windows.Forms.Cursors.Default
        Me.UcCalendar1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UcCalendar1.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.UcCalendar1.Location = New System.Drawing.Point(0, 40)
        Me.UcCalendar1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.UcCalendar1.Name = "UcCalendar1"
        Me.UcCalendar1.Size = New System.Drawing.Size(599, 786)
        Me.UcCalendar1.TabIndex = 55
        '
        'txtCalendarStatus
        '
        Me.txtCalendarStatus.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtCalendarStatus.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.txtCalendarStatus.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129,Byte))
        Me.txtCalendarStatus.ForeColor = System.Drawing.Color.Gray
        Me.txtCalendarStatus.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.txtCalendarStatus.Location = New System.Drawing.Point(0, 826)
        Me.txtCalendarStatus.Name = "txtCalendarStatus"
        Me.txtCalendarStatus.Size = New System.Drawing.Size(599, 28)
        Me.txtCalendarStatus.TabIndex = 39
        Me.txtCalendarStatus.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Splitter1
        '
        Me.Splitter1.BackColor = System.Drawing.Color.FromArgb(CType(CType(180,Byte),Integer), CType(CType(180,Byte),Integer), CType(CType(180,Byte),Integer))
        Me.Splitter1.Dock = System.Windows.Forms.DockStyle.Right
        Me.Splitter1.Location = New System.Drawing.Point(599, 57)
        Me.Splitter1.MinExtra = 300
        Me.Splitter1.MinSize = 300
        Me.Splitter1.Name = "Splitter1"
        Me.Splitter1.Size = New System.Drawing.Size(1, 854)
        Me.Splitter1.TabIndex = 54
        Me.Splitter1.TabStop = false
        '
        'BackgroundWorker1
        '
        Me.BackgroundWorker1.WorkerReportsProgress = true
        Me.BackgroundWorker1.WorkerSupportsCancellation = true
        '
        'imgReserve
        '
        Me.imgReserve.ImageStream = CType(resources.GetObject("imgReserve.ImageStream"),System.Windows.Forms.ImageListStreamer)
        Me.imgReserve.TransparentColor = System.Drawing.Color.Transparent
        Me.imgReserve.Images.SetKeyName(0, "icon_reserve_ing.png")
        Me.imgReserve.Images.SetKeyName(1, "icon_reserve_new.png")
        '
        'ucHome
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.pnlCalendar)
        Me.Controls.Add(Me.Splitter1)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.LineSplitter)
        Me.Controls.Add(Me.Panel8)
        Me.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.Name = "ucHome"
        Me.Size = New System.Drawing.Size(1432, 911)
        Me.Controls.SetChildIndex(Me.Panel8, 0)
        Me.Controls.SetChildIndex(Me.LineSplitter, 0)
        Me.Controls.SetChildIndex(Me.TableLayoutPanel1, 0)
        Me.Controls.SetChildIndex(Me.Splitter1, 0)
        Me.Controls.SetChildIndex(Me.pnlCalendar, 0)
        Me.Controls.SetChildIndex(Me.pnlProgress, 0)
        CType(Me.dt,System.ComponentModel.ISupportInitialize).EndInit
        Me.Panel1.ResumeLayout(false)
        Me.Panel7.ResumeLayout(false)
        Me.pnlInnoPay.ResumeLayout(false)
        Me.Panel9.ResumeLayout(false)
        Me.pnlUsePlan.ResumeLayout(false)
        Me.Panel10.ResumeLayout(false)
        Me.Panel2.ResumeLayout(false)
        Me.Panel3.ResumeLayout(false)
        Me.Panel4.ResumeLayout(false)
        Me.Panel5.ResumeLayout(false)
        Me.Panel6.ResumeLayout(false)
        Me.TableLayoutPanel1.ResumeLayout(false)
        Me.pnlPayment.ResumeLayout(false)
        Me.Panel8.ResumeLayout(false)
        Me.pnlCalendar.ResumeLayout(false)
        Me.ResumeLayout(false)

End Sub
End Class
