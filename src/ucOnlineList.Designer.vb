Partial Class ucOnlineList
    Inherits RenriLia.uc00UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucOnlineList))
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.tabNotice = New System.Windows.Forms.TabPage()
        Me.RiverPanel2 = New RiverControl.RiverPanel()
        Me.lvNotice = New RiverControl.RiverLsitView()
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader8 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader9 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.lblNoticeLine = New System.Windows.Forms.Label()
        Me.pnlNoticeParent = New RiverControl.RiverPanel()
        Me.pnlNotice = New System.Windows.Forms.Panel()
        Me.Splitter1 = New System.Windows.Forms.Splitter()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.txtNoticeText = New System.Windows.Forms.Label()
        Me.pnlNoticeImage = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.picNoticeImage = New System.Windows.Forms.PictureBox()
        Me.txtNoticeTitle = New System.Windows.Forms.Label()
        Me.stAttendDay = New RiverControl.rcStatusLabel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.btnPlanSearch = New RiverControl.RiverButton()
        Me.txtNoticeKeyword = New RiverControl.RiverTextBox()
        Me.dtpNoticeDate = New RiverControl.rcDateTermSearch()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.btnNorlaLioAppMsgSend = New RiverControl.RiverButtonTop()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.btnNoticeRemove = New RiverControl.RiverButtonTop()
        Me.btnNoticeModify = New RiverControl.RiverButtonTop()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.btnOnlineShopInfo = New RiverControl.RiverButtonTop()
        Me.btnOnlineMemberAppConfig = New RiverControl.RiverButtonTop()
        Me.btnNoticeAdd = New RiverControl.RiverButtonTop()
        Me.btnNoticeRefresh = New RiverControl.RiverButtonTop()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.tabCustomerList = New System.Windows.Forms.TabPage()
        Me.RiverPanel1 = New RiverControl.RiverPanel()
        Me.lvCustomer = New RiverControl.RiverLsitView()
        Me.ColumnHeader20 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader26 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader21 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader22 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader23 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader24 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader25 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.stAttendList = New RiverControl.rcStatusLabel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.dtpCustomerDate = New RiverControl.rcDateTermSearch()
        Me.btnCustomerSearch = New RiverControl.RiverButton()
        Me.txtCustomerKeyword = New RiverControl.RiverTextBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.btnCustomerAppMemberInfo = New RiverControl.RiverButtonTop()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.btnCustomerDetail = New RiverControl.RiverButtonTop()
        Me.btnCustomerRemove = New RiverControl.RiverButtonTop()
        Me.btnCustomerRefresh = New RiverControl.RiverButtonTop()
        Me.tabMemberReq = New System.Windows.Forms.TabPage()
        Me.RiverPanel5 = New RiverControl.RiverPanel()
        Me.lvMemberReq = New RiverControl.RiverLsitView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader16 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader27 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader6 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader7 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader12 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader10 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader11 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader13 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader14 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader15 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader38 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader18 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader19 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.stCoupon = New RiverControl.rcStatusLabel()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.cboJoinStatus = New RiverControl.RiverCombo()
        Me.btnMemberReqSearch = New RiverControl.RiverButton()
        Me.txtMemberReqKeyword = New RiverControl.RiverTextBox()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.btnMemberReqPush = New RiverControl.RiverButtonTop()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.btnMemberReqDelete = New RiverControl.RiverButtonTop()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.btnMemberReqCancel = New RiverControl.RiverButtonTop()
        Me.btnMemberReqAppMemberInfo = New RiverControl.RiverButtonTop()
        Me.btnMemberReqRej = New RiverControl.RiverButtonTop()
        Me.btnMemberReqCom = New RiverControl.RiverButtonTop()
        Me.btnMemberReqMemberPopup = New RiverControl.RiverButtonTop()
        Me.btnMemberReqRefresh = New RiverControl.RiverButtonTop()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.tabAlbum = New System.Windows.Forms.TabPage()
        Me.RiverPanel3 = New RiverControl.RiverPanel()
        Me.lvAlbum = New RiverControl.RiverLsitView()
        Me.ColumnHeader17 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader28 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader29 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader30 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Label11 = New System.Windows.Forms.Label()
        Me.RiverPanel4 = New RiverControl.RiverPanel()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.pnlPhotoList = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.RcStatusLabel1 = New RiverControl.rcStatusLabel()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.dtpAlbumDate = New RiverControl.rcDateTermSearch()
        Me.btnAlbumSearch = New RiverControl.RiverButton()
        Me.txtAlbumKeyword = New RiverControl.RiverTextBox()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.btnAlbumRemove = New RiverControl.RiverButtonTop()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.btnAlbumAdd = New RiverControl.RiverButtonTop()
        Me.btnAlbumModify = New RiverControl.RiverButtonTop()
        Me.btnAlbumRefresh = New RiverControl.RiverButtonTop()
        Me.tabPushList = New System.Windows.Forms.TabPage()
        Me.RiverPanel6 = New RiverControl.RiverPanel()
        Me.lvOnlinePushList = New RiverControl.RiverLsitView()
        Me.ColumnHeader31 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader36 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader37 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader32 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader33 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader34 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader35 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.statusSms = New RiverControl.rcStatusLabel()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.btnPushSearchMember = New RiverControl.RiverButton()
        Me.dtpSendDate = New RiverControl.rcDateTermSearch()
        Me.btnPushSearchKeyword = New RiverControl.RiverButton()
        Me.txtPushSearchKeyword = New RiverControl.RiverTextBox()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.btnTalkSendSms = New RiverControl.RiverButtonTop()
        Me.btnPushAppMemberInfo = New RiverControl.RiverButtonTop()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.btnPushMemberPopup = New RiverControl.RiverButtonTop()
        Me.btnPushRefresh = New RiverControl.RiverButtonTop()
        Me.imgNew = New System.Windows.Forms.ImageList(Me.components)
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.tabNotice.SuspendLayout()
        Me.RiverPanel2.SuspendLayout()
        Me.pnlNoticeParent.SuspendLayout()
        Me.pnlNotice.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.pnlNoticeImage.SuspendLayout()
        CType(Me.picNoticeImage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.tabCustomerList.SuspendLayout()
        Me.RiverPanel1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.tabMemberReq.SuspendLayout()
        Me.RiverPanel5.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.tabAlbum.SuspendLayout()
        Me.RiverPanel3.SuspendLayout()
        Me.RiverPanel4.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.tabPushList.SuspendLayout()
        Me.RiverPanel6.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlProgress
        '
        Me.pnlProgress.Location = New System.Drawing.Point(501, 251)
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.tabNotice)
        Me.TabControl1.Controls.Add(Me.tabCustomerList)
        Me.TabControl1.Controls.Add(Me.tabMemberReq)
        Me.TabControl1.Controls.Add(Me.tabAlbum)
        Me.TabControl1.Controls.Add(Me.tabPushList)
        Me.TabControl1.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.TabControl1.ImageList = Me.imgNew
        Me.TabControl1.Location = New System.Drawing.Point(-1, -1)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.Padding = New System.Drawing.Point(12, 8)
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1334, 663)
        Me.TabControl1.TabIndex = 1
        '
        'tabNotice
        '
        Me.tabNotice.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.tabNotice.Controls.Add(Me.RiverPanel2)
        Me.tabNotice.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.tabNotice.Location = New System.Drawing.Point(4, 34)
        Me.tabNotice.Margin = New System.Windows.Forms.Padding(0)
        Me.tabNotice.Name = "tabNotice"
        Me.tabNotice.Padding = New System.Windows.Forms.Padding(5, 7, 7, 6)
        Me.tabNotice.Size = New System.Drawing.Size(1326, 625)
        Me.tabNotice.TabIndex = 4
        Me.tabNotice.Text = "공지사항"
        '
        'RiverPanel2
        '
        Me.RiverPanel2.Controls.Add(Me.lvNotice)
        Me.RiverPanel2.Controls.Add(Me.lblNoticeLine)
        Me.RiverPanel2.Controls.Add(Me.pnlNoticeParent)
        Me.RiverPanel2.Controls.Add(Me.stAttendDay)
        Me.RiverPanel2.Controls.Add(Me.Panel3)
        Me.RiverPanel2.Controls.Add(Me.Panel4)
        Me.RiverPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RiverPanel2.fnSetDiameter = 0
        Me.RiverPanel2.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.RiverPanel2.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.RiverPanel2.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.RiverPanel2.Location = New System.Drawing.Point(5, 7)
        Me.RiverPanel2.Name = "RiverPanel2"
        Me.RiverPanel2.Padding = New System.Windows.Forms.Padding(1)
        Me.RiverPanel2.Size = New System.Drawing.Size(1314, 612)
        Me.RiverPanel2.TabIndex = 3
        '
        'lvNotice
        '
        Me.lvNotice.AllowColumnReorder = True
        Me.lvNotice.AutoNoResult = True
        Me.lvNotice.AutoSort = True
        Me.lvNotice.AutoSortEndUpdate = True
        Me.lvNotice.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lvNotice.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader8, Me.ColumnHeader9})
        Me.lvNotice.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lvNotice.fnSetColumnSizeSaveTF = True
        Me.lvNotice.fnSetCopyTF = True
        Me.lvNotice.fnSetDelTF = True
        Me.lvNotice.fnUseFilterTF = False
        Me.lvNotice.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lvNotice.FullRowSelect = True
        Me.lvNotice.GridLines = True
        Me.lvNotice.HideSelection = False
        Me.lvNotice.Location = New System.Drawing.Point(1, 89)
        Me.lvNotice.Name = "lvNotice"
        Me.lvNotice.Size = New System.Drawing.Size(864, 499)
        Me.lvNotice.TabIndex = 2
        Me.lvNotice.UseCompatibleStateImageBehavior = False
        Me.lvNotice.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "No"
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "제목"
        Me.ColumnHeader3.Width = 400
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Text = "조회"
        Me.ColumnHeader8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader8.Width = 80
        '
        'ColumnHeader9
        '
        Me.ColumnHeader9.Text = "등록일시"
        Me.ColumnHeader9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader9.Width = 120
        '
        'lblNoticeLine
        '
        Me.lblNoticeLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.lblNoticeLine.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblNoticeLine.Location = New System.Drawing.Point(865, 89)
        Me.lblNoticeLine.Name = "lblNoticeLine"
        Me.lblNoticeLine.Size = New System.Drawing.Size(1, 499)
        Me.lblNoticeLine.TabIndex = 35
        '
        'pnlNoticeParent
        '
        Me.pnlNoticeParent.Controls.Add(Me.pnlNotice)
        Me.pnlNoticeParent.Dock = System.Windows.Forms.DockStyle.Right
        Me.pnlNoticeParent.fnSetDiameter = 0
        Me.pnlNoticeParent.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.pnlNoticeParent.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.pnlNoticeParent.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.pnlNoticeParent.Location = New System.Drawing.Point(866, 89)
        Me.pnlNoticeParent.Name = "pnlNoticeParent"
        Me.pnlNoticeParent.Size = New System.Drawing.Size(447, 499)
        Me.pnlNoticeParent.TabIndex = 34
        '
        'pnlNotice
        '
        Me.pnlNotice.BackColor = System.Drawing.SystemColors.Info
        Me.pnlNotice.Controls.Add(Me.Splitter1)
        Me.pnlNotice.Controls.Add(Me.Panel6)
        Me.pnlNotice.Controls.Add(Me.pnlNoticeImage)
        Me.pnlNotice.Controls.Add(Me.txtNoticeTitle)
        Me.pnlNotice.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlNotice.Location = New System.Drawing.Point(0, 0)
        Me.pnlNotice.Name = "pnlNotice"
        Me.pnlNotice.Size = New System.Drawing.Size(447, 499)
        Me.pnlNotice.TabIndex = 0
        '
        'Splitter1
        '
        Me.Splitter1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Splitter1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Splitter1.Location = New System.Drawing.Point(0, 240)
        Me.Splitter1.Name = "Splitter1"
        Me.Splitter1.Size = New System.Drawing.Size(447, 1)
        Me.Splitter1.TabIndex = 4
        Me.Splitter1.TabStop = False
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.txtNoticeText)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel6.Location = New System.Drawing.Point(0, 240)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Padding = New System.Windows.Forms.Padding(8, 8, 8, 0)
        Me.Panel6.Size = New System.Drawing.Size(447, 259)
        Me.Panel6.TabIndex = 3
        '
        'txtNoticeText
        '
        Me.txtNoticeText.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtNoticeText.Font = New System.Drawing.Font("맑은 고딕", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtNoticeText.Location = New System.Drawing.Point(8, 8)
        Me.txtNoticeText.Name = "txtNoticeText"
        Me.txtNoticeText.Size = New System.Drawing.Size(431, 251)
        Me.txtNoticeText.TabIndex = 0
        '
        'pnlNoticeImage
        '
        Me.pnlNoticeImage.Controls.Add(Me.Label1)
        Me.pnlNoticeImage.Controls.Add(Me.picNoticeImage)
        Me.pnlNoticeImage.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlNoticeImage.Location = New System.Drawing.Point(0, 32)
        Me.pnlNoticeImage.Name = "pnlNoticeImage"
        Me.pnlNoticeImage.Size = New System.Drawing.Size(447, 208)
        Me.pnlNoticeImage.TabIndex = 2
        Me.pnlNoticeImage.Visible = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(447, 1)
        Me.Label1.TabIndex = 36
        '
        'picNoticeImage
        '
        Me.picNoticeImage.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.picNoticeImage.Location = New System.Drawing.Point(8, 8)
        Me.picNoticeImage.Name = "picNoticeImage"
        Me.picNoticeImage.Size = New System.Drawing.Size(312, 168)
        Me.picNoticeImage.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picNoticeImage.TabIndex = 0
        Me.picNoticeImage.TabStop = False
        '
        'txtNoticeTitle
        '
        Me.txtNoticeTitle.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtNoticeTitle.Dock = System.Windows.Forms.DockStyle.Top
        Me.txtNoticeTitle.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtNoticeTitle.Location = New System.Drawing.Point(0, 0)
        Me.txtNoticeTitle.Name = "txtNoticeTitle"
        Me.txtNoticeTitle.Size = New System.Drawing.Size(447, 32)
        Me.txtNoticeTitle.TabIndex = 1
        Me.txtNoticeTitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'stAttendDay
        '
        Me.stAttendDay.BackColor = System.Drawing.Color.Transparent
        Me.stAttendDay.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.stAttendDay.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.stAttendDay.Location = New System.Drawing.Point(1, 588)
        Me.stAttendDay.Name = "stAttendDay"
        Me.stAttendDay.Size = New System.Drawing.Size(1312, 23)
        Me.stAttendDay.TabIndex = 3
        '
        'Panel3
        '
        Me.Panel3.BackgroundImage = My.Resources.Resources.tab_search
        Me.Panel3.Controls.Add(Me.btnPlanSearch)
        Me.Panel3.Controls.Add(Me.txtNoticeKeyword)
        Me.Panel3.Controls.Add(Me.dtpNoticeDate)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(1, 49)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1312, 40)
        Me.Panel3.TabIndex = 1
        '
        'btnPlanSearch
        '
        Me.btnPlanSearch.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnPlanSearch.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnPlanSearch.ForeColor = System.Drawing.Color.Black
        Me.btnPlanSearch.Image = My.Resources.Resources.magnifier
        Me.btnPlanSearch.Location = New System.Drawing.Point(440, 8)
        Me.btnPlanSearch.Name = "btnPlanSearch"
        Me.btnPlanSearch.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.FlatGlossy
        Me.btnPlanSearch.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnPlanSearch.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnPlanSearch.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnPlanSearch.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnPlanSearch.SetFocusMark = True
        Me.btnPlanSearch.SetImageXGap = 0
        Me.btnPlanSearch.SetImageYGap = 0
        Me.btnPlanSearch.SetLeftRounding = True
        Me.btnPlanSearch.SetOnOff = True
        Me.btnPlanSearch.SetRightRounding = True
        Me.btnPlanSearch.SetSubTextMode = False
        Me.btnPlanSearch.SetXGap = 0
        Me.btnPlanSearch.SetYGap = 0
        Me.btnPlanSearch.Size = New System.Drawing.Size(64, 25)
        Me.btnPlanSearch.TabIndex = 7
        Me.btnPlanSearch.Text = "찾기"
        Me.btnPlanSearch.UseVisualStyleBackColor = False
        '
        'txtNoticeKeyword
        '
        Me.txtNoticeKeyword.BackColor = System.Drawing.Color.White
        Me.txtNoticeKeyword.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtNoticeKeyword.ForeColor = System.Drawing.Color.Black
        Me.txtNoticeKeyword.Location = New System.Drawing.Point(312, 8)
        Me.txtNoticeKeyword.MaxLength = 40
        Me.txtNoticeKeyword.Name = "txtNoticeKeyword"
        Me.txtNoticeKeyword.SetBackColor = System.Drawing.Color.White
        Me.txtNoticeKeyword.SetBackColorChange = True
        Me.txtNoticeKeyword.SetEnterToTabTF = False
        Me.txtNoticeKeyword.SetForeColor = System.Drawing.Color.Black
        Me.txtNoticeKeyword.SetInputAutoComma = False
        Me.txtNoticeKeyword.SetInputDecimalPoint = False
        Me.txtNoticeKeyword.SetInputMinus = False
        Me.txtNoticeKeyword.SetInputNumber = False
        Me.txtNoticeKeyword.SetInputPlus = False
        Me.txtNoticeKeyword.Size = New System.Drawing.Size(120, 25)
        Me.txtNoticeKeyword.TabIndex = 6
        Me.txtNoticeKeyword.TextDefault = "검색어"
        '
        'dtpNoticeDate
        '
        Me.dtpNoticeDate.BackColor = System.Drawing.Color.White
        Me.dtpNoticeDate.fnSetFastDateView = True
        Me.dtpNoticeDate.fnSetViewMode = RiverControl.rcDateTermSearch.ViewMode.TermMonth
        Me.dtpNoticeDate.Location = New System.Drawing.Point(8, 8)
        Me.dtpNoticeDate.Name = "dtpNoticeDate"
        Me.dtpNoticeDate.Size = New System.Drawing.Size(304, 25)
        Me.dtpNoticeDate.TabIndex = 5
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel4.BackgroundImage = My.Resources.Resources.back_buttons
        Me.Panel4.Controls.Add(Me.btnNorlaLioAppMsgSend)
        Me.Panel4.Controls.Add(Me.Label9)
        Me.Panel4.Controls.Add(Me.btnNoticeRemove)
        Me.Panel4.Controls.Add(Me.btnNoticeModify)
        Me.Panel4.Controls.Add(Me.Label4)
        Me.Panel4.Controls.Add(Me.btnOnlineShopInfo)
        Me.Panel4.Controls.Add(Me.btnOnlineMemberAppConfig)
        Me.Panel4.Controls.Add(Me.btnNoticeAdd)
        Me.Panel4.Controls.Add(Me.btnNoticeRefresh)
        Me.Panel4.Controls.Add(Me.Label2)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel4.Location = New System.Drawing.Point(1, 1)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(1312, 48)
        Me.Panel4.TabIndex = 0
        '
        'btnNorlaLioAppMsgSend
        '
        Me.btnNorlaLioAppMsgSend.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.ImageAndText_Line
        Me.btnNorlaLioAppMsgSend.fnHelpButton = False
        Me.btnNorlaLioAppMsgSend.fnRightPadding = 0
        Me.btnNorlaLioAppMsgSend.fnSoftButton = True
        Me.btnNorlaLioAppMsgSend.Location = New System.Drawing.Point(512, 8)
        Me.btnNorlaLioAppMsgSend.Name = "btnNorlaLioAppMsgSend"
        Me.btnNorlaLioAppMsgSend.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Normal
        Me.btnNorlaLioAppMsgSend.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnNorlaLioAppMsgSend.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnNorlaLioAppMsgSend.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnNorlaLioAppMsgSend.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnNorlaLioAppMsgSend.SetFocusMark = True
        Me.btnNorlaLioAppMsgSend.SetImageXGap = 0
        Me.btnNorlaLioAppMsgSend.SetImageYGap = 0
        Me.btnNorlaLioAppMsgSend.SetLeftRounding = True
        Me.btnNorlaLioAppMsgSend.SetOnOff = True
        Me.btnNorlaLioAppMsgSend.SetRightRounding = True
        Me.btnNorlaLioAppMsgSend.SetSubTextMode = False
        Me.btnNorlaLioAppMsgSend.SetXGap = 0
        Me.btnNorlaLioAppMsgSend.SetYGap = 0
        Me.btnNorlaLioAppMsgSend.Size = New System.Drawing.Size(96, 32)
        Me.btnNorlaLioAppMsgSend.TabIndex = 24
        Me.btnNorlaLioAppMsgSend.Text = "회원앱 알림"
        '
        'Label9
        '
        Me.Label9.Image = CType(resources.GetObject("Label9.Image"), System.Drawing.Image)
        Me.Label9.Location = New System.Drawing.Point(496, 8)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(8, 32)
        Me.Label9.TabIndex = 23
        '
        'btnNoticeRemove
        '
        Me.btnNoticeRemove.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.TextOnly
        Me.btnNoticeRemove.fnHelpButton = False
        Me.btnNoticeRemove.fnRightPadding = 0
        Me.btnNoticeRemove.fnSoftButton = True
        Me.btnNoticeRemove.Location = New System.Drawing.Point(224, 8)
        Me.btnNoticeRemove.Name = "btnNoticeRemove"
        Me.btnNoticeRemove.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Normal
        Me.btnNoticeRemove.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnNoticeRemove.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnNoticeRemove.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnNoticeRemove.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnNoticeRemove.SetFocusMark = True
        Me.btnNoticeRemove.SetImageXGap = 0
        Me.btnNoticeRemove.SetImageYGap = 0
        Me.btnNoticeRemove.SetLeftRounding = True
        Me.btnNoticeRemove.SetOnOff = True
        Me.btnNoticeRemove.SetRightRounding = True
        Me.btnNoticeRemove.SetSubTextMode = False
        Me.btnNoticeRemove.SetXGap = 0
        Me.btnNoticeRemove.SetYGap = 0
        Me.btnNoticeRemove.Size = New System.Drawing.Size(72, 32)
        Me.btnNoticeRemove.TabIndex = 21
        Me.btnNoticeRemove.Text = "삭제"
        '
        'btnNoticeModify
        '
        Me.btnNoticeModify.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.TextOnly
        Me.btnNoticeModify.fnHelpButton = False
        Me.btnNoticeModify.fnRightPadding = 0
        Me.btnNoticeModify.fnSoftButton = True
        Me.btnNoticeModify.Location = New System.Drawing.Point(144, 8)
        Me.btnNoticeModify.Name = "btnNoticeModify"
        Me.btnNoticeModify.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Normal
        Me.btnNoticeModify.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnNoticeModify.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnNoticeModify.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnNoticeModify.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnNoticeModify.SetFocusMark = True
        Me.btnNoticeModify.SetImageXGap = 0
        Me.btnNoticeModify.SetImageYGap = 0
        Me.btnNoticeModify.SetLeftRounding = True
        Me.btnNoticeModify.SetOnOff = True
        Me.btnNoticeModify.SetRightRounding = True
        Me.btnNoticeModify.SetSubTextMode = False
        Me.btnNoticeModify.SetXGap = 0
        Me.btnNoticeModify.SetYGap = 0
        Me.btnNoticeModify.Size = New System.Drawing.Size(72, 32)
        Me.btnNoticeModify.TabIndex = 20
        Me.btnNoticeModify.Text = "수정"
        '
        'Label4
        '
        Me.Label4.Image = CType(resources.GetObject("Label4.Image"), System.Drawing.Image)
        Me.Label4.Location = New System.Drawing.Point(48, 8)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(8, 32)
        Me.Label4.TabIndex = 2
        '
        'btnOnlineShopInfo
        '
        Me.btnOnlineShopInfo.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.ImageAndText
        Me.btnOnlineShopInfo.fnHelpButton = False
        Me.btnOnlineShopInfo.fnRightPadding = 0
        Me.btnOnlineShopInfo.fnSoftButton = True
        Me.btnOnlineShopInfo.Location = New System.Drawing.Point(416, 8)
        Me.btnOnlineShopInfo.Name = "btnOnlineShopInfo"
        Me.btnOnlineShopInfo.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Normal
        Me.btnOnlineShopInfo.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnOnlineShopInfo.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnOnlineShopInfo.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnOnlineShopInfo.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnOnlineShopInfo.SetFocusMark = True
        Me.btnOnlineShopInfo.SetImageXGap = 0
        Me.btnOnlineShopInfo.SetImageYGap = 0
        Me.btnOnlineShopInfo.SetLeftRounding = True
        Me.btnOnlineShopInfo.SetOnOff = True
        Me.btnOnlineShopInfo.SetRightRounding = True
        Me.btnOnlineShopInfo.SetSubTextMode = False
        Me.btnOnlineShopInfo.SetXGap = 0
        Me.btnOnlineShopInfo.SetYGap = 0
        Me.btnOnlineShopInfo.Size = New System.Drawing.Size(72, 32)
        Me.btnOnlineShopInfo.TabIndex = 6
        Me.btnOnlineShopInfo.Text = "매장 정보"
        '
        'btnOnlineMemberAppConfig
        '
        Me.btnOnlineMemberAppConfig.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.ImageAndText
        Me.btnOnlineMemberAppConfig.fnHelpButton = False
        Me.btnOnlineMemberAppConfig.fnRightPadding = 0
        Me.btnOnlineMemberAppConfig.fnSoftButton = True
        Me.btnOnlineMemberAppConfig.Location = New System.Drawing.Point(320, 8)
        Me.btnOnlineMemberAppConfig.Name = "btnOnlineMemberAppConfig"
        Me.btnOnlineMemberAppConfig.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Normal
        Me.btnOnlineMemberAppConfig.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnOnlineMemberAppConfig.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnOnlineMemberAppConfig.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnOnlineMemberAppConfig.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnOnlineMemberAppConfig.SetFocusMark = True
        Me.btnOnlineMemberAppConfig.SetImageXGap = 0
        Me.btnOnlineMemberAppConfig.SetImageYGap = 0
        Me.btnOnlineMemberAppConfig.SetLeftRounding = True
        Me.btnOnlineMemberAppConfig.SetOnOff = True
        Me.btnOnlineMemberAppConfig.SetRightRounding = True
        Me.btnOnlineMemberAppConfig.SetSubTextMode = False
        Me.btnOnlineMemberAppConfig.SetXGap = 0
        Me.btnOnlineMemberAppConfig.SetYGap = 0
        Me.btnOnlineMemberAppConfig.Size = New System.Drawing.Size(88, 32)
        Me.btnOnlineMemberAppConfig.TabIndex = 5
        Me.btnOnlineMemberAppConfig.Text = "회원앱 설정"
        '
        'btnNoticeAdd
        '
        Me.btnNoticeAdd.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.TextOnly
        Me.btnNoticeAdd.fnHelpButton = False
        Me.btnNoticeAdd.fnRightPadding = 0
        Me.btnNoticeAdd.fnSoftButton = True
        Me.btnNoticeAdd.Location = New System.Drawing.Point(64, 8)
        Me.btnNoticeAdd.Name = "btnNoticeAdd"
        Me.btnNoticeAdd.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Normal
        Me.btnNoticeAdd.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnNoticeAdd.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnNoticeAdd.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnNoticeAdd.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnNoticeAdd.SetFocusMark = True
        Me.btnNoticeAdd.SetImageXGap = 0
        Me.btnNoticeAdd.SetImageYGap = 0
        Me.btnNoticeAdd.SetLeftRounding = True
        Me.btnNoticeAdd.SetOnOff = True
        Me.btnNoticeAdd.SetRightRounding = True
        Me.btnNoticeAdd.SetSubTextMode = False
        Me.btnNoticeAdd.SetXGap = 0
        Me.btnNoticeAdd.SetYGap = 0
        Me.btnNoticeAdd.Size = New System.Drawing.Size(72, 32)
        Me.btnNoticeAdd.TabIndex = 3
        Me.btnNoticeAdd.Text = "새 공지"
        '
        'btnNoticeRefresh
        '
        Me.btnNoticeRefresh.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.ImageOnly
        Me.btnNoticeRefresh.fnHelpButton = False
        Me.btnNoticeRefresh.fnRightPadding = 0
        Me.btnNoticeRefresh.fnSoftButton = True
        Me.btnNoticeRefresh.Image = My.Resources.Resources.arrow_refresh
        Me.btnNoticeRefresh.Location = New System.Drawing.Point(8, 8)
        Me.btnNoticeRefresh.Name = "btnNoticeRefresh"
        Me.btnNoticeRefresh.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Normal
        Me.btnNoticeRefresh.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnNoticeRefresh.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnNoticeRefresh.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnNoticeRefresh.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnNoticeRefresh.SetFocusMark = True
        Me.btnNoticeRefresh.SetImageXGap = 0
        Me.btnNoticeRefresh.SetImageYGap = 0
        Me.btnNoticeRefresh.SetLeftRounding = True
        Me.btnNoticeRefresh.SetOnOff = True
        Me.btnNoticeRefresh.SetRightRounding = True
        Me.btnNoticeRefresh.SetSubTextMode = False
        Me.btnNoticeRefresh.SetXGap = 0
        Me.btnNoticeRefresh.SetYGap = 0
        Me.btnNoticeRefresh.Size = New System.Drawing.Size(32, 32)
        Me.btnNoticeRefresh.TabIndex = 0
        Me.btnNoticeRefresh.Text = " "
        '
        'Label2
        '
        Me.Label2.Image = CType(resources.GetObject("Label2.Image"), System.Drawing.Image)
        Me.Label2.Location = New System.Drawing.Point(304, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(8, 32)
        Me.Label2.TabIndex = 4
        '
        'tabCustomerList
        '
        Me.tabCustomerList.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.tabCustomerList.Controls.Add(Me.RiverPanel1)
        Me.tabCustomerList.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.tabCustomerList.Location = New System.Drawing.Point(4, 34)
        Me.tabCustomerList.Margin = New System.Windows.Forms.Padding(0)
        Me.tabCustomerList.Name = "tabCustomerList"
        Me.tabCustomerList.Padding = New System.Windows.Forms.Padding(5, 7, 7, 6)
        Me.tabCustomerList.Size = New System.Drawing.Size(1326, 625)
        Me.tabCustomerList.TabIndex = 3
        Me.tabCustomerList.Text = "이용문의"
        '
        'RiverPanel1
        '
        Me.RiverPanel1.Controls.Add(Me.lvCustomer)
        Me.RiverPanel1.Controls.Add(Me.stAttendList)
        Me.RiverPanel1.Controls.Add(Me.Panel1)
        Me.RiverPanel1.Controls.Add(Me.Panel2)
        Me.RiverPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RiverPanel1.fnSetDiameter = 0
        Me.RiverPanel1.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.RiverPanel1.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.RiverPanel1.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.RiverPanel1.Location = New System.Drawing.Point(5, 7)
        Me.RiverPanel1.Name = "RiverPanel1"
        Me.RiverPanel1.Padding = New System.Windows.Forms.Padding(1)
        Me.RiverPanel1.Size = New System.Drawing.Size(1314, 612)
        Me.RiverPanel1.TabIndex = 2
        '
        'lvCustomer
        '
        Me.lvCustomer.AllowColumnReorder = True
        Me.lvCustomer.AutoNoResult = True
        Me.lvCustomer.AutoSort = True
        Me.lvCustomer.AutoSortEndUpdate = True
        Me.lvCustomer.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lvCustomer.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader20, Me.ColumnHeader26, Me.ColumnHeader21, Me.ColumnHeader22, Me.ColumnHeader23, Me.ColumnHeader24, Me.ColumnHeader25})
        Me.lvCustomer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lvCustomer.fnSetColumnSizeSaveTF = True
        Me.lvCustomer.fnSetCopyTF = True
        Me.lvCustomer.fnSetDelTF = True
        Me.lvCustomer.fnUseFilterTF = False
        Me.lvCustomer.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lvCustomer.FullRowSelect = True
        Me.lvCustomer.GridLines = True
        Me.lvCustomer.HideSelection = False
        Me.lvCustomer.Location = New System.Drawing.Point(1, 89)
        Me.lvCustomer.Name = "lvCustomer"
        Me.lvCustomer.Size = New System.Drawing.Size(1312, 499)
        Me.lvCustomer.TabIndex = 2
        Me.lvCustomer.UseCompatibleStateImageBehavior = False
        Me.lvCustomer.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader20
        '
        Me.ColumnHeader20.Text = "No"
        '
        'ColumnHeader26
        '
        Me.ColumnHeader26.Text = "상태"
        Me.ColumnHeader26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ColumnHeader21
        '
        Me.ColumnHeader21.Text = "제목"
        Me.ColumnHeader21.Width = 400
        '
        'ColumnHeader22
        '
        Me.ColumnHeader22.Text = "작성자"
        Me.ColumnHeader22.Width = 100
        '
        'ColumnHeader23
        '
        Me.ColumnHeader23.Text = "작성일시"
        Me.ColumnHeader23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader23.Width = 120
        '
        'ColumnHeader24
        '
        Me.ColumnHeader24.Text = "읽음"
        Me.ColumnHeader24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader24.Width = 100
        '
        'ColumnHeader25
        '
        Me.ColumnHeader25.Text = "답변"
        Me.ColumnHeader25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader25.Width = 100
        '
        'stAttendList
        '
        Me.stAttendList.BackColor = System.Drawing.Color.Transparent
        Me.stAttendList.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.stAttendList.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.stAttendList.Location = New System.Drawing.Point(1, 588)
        Me.stAttendList.Name = "stAttendList"
        Me.stAttendList.Size = New System.Drawing.Size(1312, 23)
        Me.stAttendList.TabIndex = 3
        '
        'Panel1
        '
        Me.Panel1.BackgroundImage = My.Resources.Resources.tab_search
        Me.Panel1.Controls.Add(Me.dtpCustomerDate)
        Me.Panel1.Controls.Add(Me.btnCustomerSearch)
        Me.Panel1.Controls.Add(Me.txtCustomerKeyword)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(1, 49)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1312, 40)
        Me.Panel1.TabIndex = 1
        '
        'dtpCustomerDate
        '
        Me.dtpCustomerDate.BackColor = System.Drawing.Color.White
        Me.dtpCustomerDate.fnSetFastDateView = True
        Me.dtpCustomerDate.fnSetViewMode = RiverControl.rcDateTermSearch.ViewMode.TermYear
        Me.dtpCustomerDate.Location = New System.Drawing.Point(8, 8)
        Me.dtpCustomerDate.Name = "dtpCustomerDate"
        Me.dtpCustomerDate.Size = New System.Drawing.Size(304, 25)
        Me.dtpCustomerDate.TabIndex = 6
        '
        'btnCustomerSearch
        '
        Me.btnCustomerSearch.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnCustomerSearch.ForeColor = System.Drawing.Color.Black
        Me.btnCustomerSearch.Image = My.Resources.Resources.magnifier
        Me.btnCustomerSearch.Location = New System.Drawing.Point(440, 8)
        Me.btnCustomerSearch.Name = "btnCustomerSearch"
        Me.btnCustomerSearch.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.FlatGlossy
        Me.btnCustomerSearch.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnCustomerSearch.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnCustomerSearch.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnCustomerSearch.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnCustomerSearch.SetFocusMark = True
        Me.btnCustomerSearch.SetImageXGap = 0
        Me.btnCustomerSearch.SetImageYGap = 0
        Me.btnCustomerSearch.SetLeftRounding = True
        Me.btnCustomerSearch.SetOnOff = True
        Me.btnCustomerSearch.SetRightRounding = True
        Me.btnCustomerSearch.SetSubTextMode = False
        Me.btnCustomerSearch.SetXGap = 0
        Me.btnCustomerSearch.SetYGap = 0
        Me.btnCustomerSearch.Size = New System.Drawing.Size(64, 25)
        Me.btnCustomerSearch.TabIndex = 4
        Me.btnCustomerSearch.Text = "찾기"
        Me.btnCustomerSearch.UseVisualStyleBackColor = False
        '
        'txtCustomerKeyword
        '
        Me.txtCustomerKeyword.BackColor = System.Drawing.Color.White
        Me.txtCustomerKeyword.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtCustomerKeyword.ForeColor = System.Drawing.Color.Black
        Me.txtCustomerKeyword.Location = New System.Drawing.Point(312, 8)
        Me.txtCustomerKeyword.MaxLength = 40
        Me.txtCustomerKeyword.Name = "txtCustomerKeyword"
        Me.txtCustomerKeyword.SetBackColor = System.Drawing.Color.White
        Me.txtCustomerKeyword.SetBackColorChange = True
        Me.txtCustomerKeyword.SetEnterToTabTF = False
        Me.txtCustomerKeyword.SetForeColor = System.Drawing.Color.Black
        Me.txtCustomerKeyword.SetInputAutoComma = False
        Me.txtCustomerKeyword.SetInputDecimalPoint = False
        Me.txtCustomerKeyword.SetInputMinus = False
        Me.txtCustomerKeyword.SetInputNumber = False
        Me.txtCustomerKeyword.SetInputPlus = False
        Me.txtCustomerKeyword.Size = New System.Drawing.Size(120, 25)
        Me.txtCustomerKeyword.TabIndex = 3
        Me.txtCustomerKeyword.TextDefault = "검색어"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel2.BackgroundImage = My.Resources.Resources.back_buttons
        Me.Panel2.Controls.Add(Me.btnCustomerAppMemberInfo)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.btnCustomerDetail)
        Me.Panel2.Controls.Add(Me.btnCustomerRemove)
        Me.Panel2.Controls.Add(Me.btnCustomerRefresh)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(1, 1)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1312, 48)
        Me.Panel2.TabIndex = 0
        '
        'btnCustomerAppMemberInfo
        '
        Me.btnCustomerAppMemberInfo.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.ImageOnly
        Me.btnCustomerAppMemberInfo.fnHelpButton = False
        Me.btnCustomerAppMemberInfo.fnRightPadding = 0
        Me.btnCustomerAppMemberInfo.fnSoftButton = True
        Me.btnCustomerAppMemberInfo.Image = My.Resources.Resources.application_double
        Me.btnCustomerAppMemberInfo.Location = New System.Drawing.Point(48, 8)
        Me.btnCustomerAppMemberInfo.Name = "btnCustomerAppMemberInfo"
        Me.btnCustomerAppMemberInfo.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Normal
        Me.btnCustomerAppMemberInfo.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnCustomerAppMemberInfo.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnCustomerAppMemberInfo.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnCustomerAppMemberInfo.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnCustomerAppMemberInfo.SetFocusMark = True
        Me.btnCustomerAppMemberInfo.SetImageXGap = 0
        Me.btnCustomerAppMemberInfo.SetImageYGap = 0
        Me.btnCustomerAppMemberInfo.SetLeftRounding = True
        Me.btnCustomerAppMemberInfo.SetOnOff = True
        Me.btnCustomerAppMemberInfo.SetRightRounding = True
        Me.btnCustomerAppMemberInfo.SetSubTextMode = False
        Me.btnCustomerAppMemberInfo.SetXGap = 0
        Me.btnCustomerAppMemberInfo.SetYGap = 0
        Me.btnCustomerAppMemberInfo.Size = New System.Drawing.Size(88, 32)
        Me.btnCustomerAppMemberInfo.TabIndex = 22
        Me.btnCustomerAppMemberInfo.Text = "앱회원"
        '
        'Label5
        '
        Me.Label5.Image = CType(resources.GetObject("Label5.Image"), System.Drawing.Image)
        Me.Label5.Location = New System.Drawing.Point(144, 8)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(8, 32)
        Me.Label5.TabIndex = 2
        '
        'btnCustomerDetail
        '
        Me.btnCustomerDetail.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.TextOnly
        Me.btnCustomerDetail.fnHelpButton = False
        Me.btnCustomerDetail.fnRightPadding = 0
        Me.btnCustomerDetail.fnSoftButton = True
        Me.btnCustomerDetail.Location = New System.Drawing.Point(160, 8)
        Me.btnCustomerDetail.Name = "btnCustomerDetail"
        Me.btnCustomerDetail.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Normal
        Me.btnCustomerDetail.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnCustomerDetail.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnCustomerDetail.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnCustomerDetail.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnCustomerDetail.SetFocusMark = True
        Me.btnCustomerDetail.SetImageXGap = 0
        Me.btnCustomerDetail.SetImageYGap = 0
        Me.btnCustomerDetail.SetLeftRounding = True
        Me.btnCustomerDetail.SetOnOff = True
        Me.btnCustomerDetail.SetRightRounding = True
        Me.btnCustomerDetail.SetSubTextMode = False
        Me.btnCustomerDetail.SetXGap = 0
        Me.btnCustomerDetail.SetYGap = 0
        Me.btnCustomerDetail.Size = New System.Drawing.Size(72, 32)
        Me.btnCustomerDetail.TabIndex = 3
        Me.btnCustomerDetail.Text = "내용 확인"
        '
        'btnCustomerRemove
        '
        Me.btnCustomerRemove.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.TextOnly
        Me.btnCustomerRemove.fnHelpButton = False
        Me.btnCustomerRemove.fnRightPadding = 0
        Me.btnCustomerRemove.fnSoftButton = True
        Me.btnCustomerRemove.Location = New System.Drawing.Point(240, 8)
        Me.btnCustomerRemove.Name = "btnCustomerRemove"
        Me.btnCustomerRemove.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Normal
        Me.btnCustomerRemove.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnCustomerRemove.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnCustomerRemove.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnCustomerRemove.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnCustomerRemove.SetFocusMark = True
        Me.btnCustomerRemove.SetImageXGap = 0
        Me.btnCustomerRemove.SetImageYGap = 0
        Me.btnCustomerRemove.SetLeftRounding = True
        Me.btnCustomerRemove.SetOnOff = True
        Me.btnCustomerRemove.SetRightRounding = True
        Me.btnCustomerRemove.SetSubTextMode = False
        Me.btnCustomerRemove.SetXGap = 0
        Me.btnCustomerRemove.SetYGap = 0
        Me.btnCustomerRemove.Size = New System.Drawing.Size(72, 32)
        Me.btnCustomerRemove.TabIndex = 4
        Me.btnCustomerRemove.Text = "삭제"
        '
        'btnCustomerRefresh
        '
        Me.btnCustomerRefresh.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.ImageOnly
        Me.btnCustomerRefresh.fnHelpButton = False
        Me.btnCustomerRefresh.fnRightPadding = 0
        Me.btnCustomerRefresh.fnSoftButton = True
        Me.btnCustomerRefresh.Image = My.Resources.Resources.arrow_refresh
        Me.btnCustomerRefresh.Location = New System.Drawing.Point(8, 8)
        Me.btnCustomerRefresh.Name = "btnCustomerRefresh"
        Me.btnCustomerRefresh.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Normal
        Me.btnCustomerRefresh.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnCustomerRefresh.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnCustomerRefresh.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnCustomerRefresh.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnCustomerRefresh.SetFocusMark = True
        Me.btnCustomerRefresh.SetImageXGap = 0
        Me.btnCustomerRefresh.SetImageYGap = 0
        Me.btnCustomerRefresh.SetLeftRounding = True
        Me.btnCustomerRefresh.SetOnOff = True
        Me.btnCustomerRefresh.SetRightRounding = True
        Me.btnCustomerRefresh.SetSubTextMode = False
        Me.btnCustomerRefresh.SetXGap = 0
        Me.btnCustomerRefresh.SetYGap = 0
        Me.btnCustomerRefresh.Size = New System.Drawing.Size(32, 32)
        Me.btnCustomerRefresh.TabIndex = 0
        Me.btnCustomerRefresh.Text = " "
        '
        'tabMemberReq
        '
        Me.tabMemberReq.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.tabMemberReq.Controls.Add(Me.RiverPanel5)
        Me.tabMemberReq.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.tabMemberReq.Location = New System.Drawing.Point(4, 34)
        Me.tabMemberReq.Margin = New System.Windows.Forms.Padding(0)
        Me.tabMemberReq.Name = "tabMemberReq"
        Me.tabMemberReq.Padding = New System.Windows.Forms.Padding(5, 7, 7, 6)
        Me.tabMemberReq.Size = New System.Drawing.Size(1326, 625)
        Me.tabMemberReq.TabIndex = 6
        Me.tabMemberReq.Text = "회원연결"
        '
        'RiverPanel5
        '
        Me.RiverPanel5.Controls.Add(Me.lvMemberReq)
        Me.RiverPanel5.Controls.Add(Me.stCoupon)
        Me.RiverPanel5.Controls.Add(Me.Panel9)
        Me.RiverPanel5.Controls.Add(Me.Panel10)
        Me.RiverPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RiverPanel5.fnSetDiameter = 0
        Me.RiverPanel5.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.RiverPanel5.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.RiverPanel5.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.RiverPanel5.Location = New System.Drawing.Point(5, 7)
        Me.RiverPanel5.Name = "RiverPanel5"
        Me.RiverPanel5.Padding = New System.Windows.Forms.Padding(1)
        Me.RiverPanel5.Size = New System.Drawing.Size(1314, 612)
        Me.RiverPanel5.TabIndex = 2
        '
        'lvMemberReq
        '
        Me.lvMemberReq.AllowColumnReorder = True
        Me.lvMemberReq.AutoNoResult = True
        Me.lvMemberReq.AutoSort = True
        Me.lvMemberReq.AutoSortEndUpdate = True
        Me.lvMemberReq.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lvMemberReq.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader16, Me.ColumnHeader4, Me.ColumnHeader5, Me.ColumnHeader27, Me.ColumnHeader6, Me.ColumnHeader7, Me.ColumnHeader12, Me.ColumnHeader10, Me.ColumnHeader11, Me.ColumnHeader13, Me.ColumnHeader14, Me.ColumnHeader15, Me.ColumnHeader38, Me.ColumnHeader18, Me.ColumnHeader19})
        Me.lvMemberReq.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lvMemberReq.fnSetColumnSizeSaveTF = True
        Me.lvMemberReq.fnSetCopyTF = True
        Me.lvMemberReq.fnSetDelTF = True
        Me.lvMemberReq.fnUseFilterTF = False
        Me.lvMemberReq.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lvMemberReq.FullRowSelect = True
        Me.lvMemberReq.GridLines = True
        Me.lvMemberReq.HideSelection = False
        Me.lvMemberReq.Location = New System.Drawing.Point(1, 89)
        Me.lvMemberReq.Name = "lvMemberReq"
        Me.lvMemberReq.Size = New System.Drawing.Size(1312, 499)
        Me.lvMemberReq.TabIndex = 2
        Me.lvMemberReq.UseCompatibleStateImageBehavior = False
        Me.lvMemberReq.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "No"
        '
        'ColumnHeader16
        '
        Me.ColumnHeader16.Text = "상태"
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "이름"
        Me.ColumnHeader4.Width = 80
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "관계"
        Me.ColumnHeader5.Width = 80
        '
        'ColumnHeader27
        '
        Me.ColumnHeader27.Text = "휴대폰"
        Me.ColumnHeader27.Width = 100
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "등록일자"
        Me.ColumnHeader6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader6.Width = 100
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = "회원번호"
        Me.ColumnHeader7.Width = 100
        '
        'ColumnHeader12
        '
        Me.ColumnHeader12.Text = "회원이름"
        Me.ColumnHeader12.Width = 80
        '
        'ColumnHeader10
        '
        Me.ColumnHeader10.Text = "호칭"
        Me.ColumnHeader10.Width = 80
        '
        'ColumnHeader11
        '
        Me.ColumnHeader11.Text = "별명"
        Me.ColumnHeader11.Width = 80
        '
        'ColumnHeader13
        '
        Me.ColumnHeader13.Text = "그룹"
        Me.ColumnHeader13.Width = 80
        '
        'ColumnHeader14
        '
        Me.ColumnHeader14.Text = "휴대폰1"
        Me.ColumnHeader14.Width = 100
        '
        'ColumnHeader15
        '
        Me.ColumnHeader15.Text = "휴대폰2"
        Me.ColumnHeader15.Width = 100
        '
        'ColumnHeader38
        '
        Me.ColumnHeader38.Text = "포인트"
        Me.ColumnHeader38.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader38.Width = 80
        '
        'ColumnHeader18
        '
        Me.ColumnHeader18.Text = "등록일자"
        Me.ColumnHeader18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader18.Width = 100
        '
        'ColumnHeader19
        '
        Me.ColumnHeader19.Text = "만기일자"
        Me.ColumnHeader19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader19.Width = 100
        '
        'stCoupon
        '
        Me.stCoupon.BackColor = System.Drawing.Color.Transparent
        Me.stCoupon.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.stCoupon.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.stCoupon.Location = New System.Drawing.Point(1, 588)
        Me.stCoupon.Name = "stCoupon"
        Me.stCoupon.Size = New System.Drawing.Size(1312, 23)
        Me.stCoupon.TabIndex = 3
        '
        'Panel9
        '
        Me.Panel9.BackgroundImage = My.Resources.Resources.tab_search
        Me.Panel9.Controls.Add(Me.cboJoinStatus)
        Me.Panel9.Controls.Add(Me.btnMemberReqSearch)
        Me.Panel9.Controls.Add(Me.txtMemberReqKeyword)
        Me.Panel9.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel9.Location = New System.Drawing.Point(1, 49)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(1312, 40)
        Me.Panel9.TabIndex = 1
        '
        'cboJoinStatus
        '
        Me.cboJoinStatus.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboJoinStatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboJoinStatus.fnSetDefaultTextColor = True
        Me.cboJoinStatus.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboJoinStatus.ItemHeight = 19
        Me.cboJoinStatus.Location = New System.Drawing.Point(8, 8)
        Me.cboJoinStatus.Name = "cboJoinStatus"
        Me.cboJoinStatus.Size = New System.Drawing.Size(120, 25)
        Me.cboJoinStatus.TabIndex = 3
        '
        'btnMemberReqSearch
        '
        Me.btnMemberReqSearch.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnMemberReqSearch.ForeColor = System.Drawing.Color.Black
        Me.btnMemberReqSearch.Image = My.Resources.Resources.magnifier
        Me.btnMemberReqSearch.Location = New System.Drawing.Point(264, 8)
        Me.btnMemberReqSearch.Name = "btnMemberReqSearch"
        Me.btnMemberReqSearch.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.FlatGlossy
        Me.btnMemberReqSearch.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMemberReqSearch.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMemberReqSearch.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMemberReqSearch.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMemberReqSearch.SetFocusMark = True
        Me.btnMemberReqSearch.SetImageXGap = 0
        Me.btnMemberReqSearch.SetImageYGap = 0
        Me.btnMemberReqSearch.SetLeftRounding = True
        Me.btnMemberReqSearch.SetOnOff = True
        Me.btnMemberReqSearch.SetRightRounding = True
        Me.btnMemberReqSearch.SetSubTextMode = False
        Me.btnMemberReqSearch.SetXGap = 0
        Me.btnMemberReqSearch.SetYGap = 0
        Me.btnMemberReqSearch.Size = New System.Drawing.Size(64, 25)
        Me.btnMemberReqSearch.TabIndex = 2
        Me.btnMemberReqSearch.Text = "찾기"
        Me.btnMemberReqSearch.UseVisualStyleBackColor = False
        '
        'txtMemberReqKeyword
        '
        Me.txtMemberReqKeyword.BackColor = System.Drawing.Color.White
        Me.txtMemberReqKeyword.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtMemberReqKeyword.ForeColor = System.Drawing.Color.Black
        Me.txtMemberReqKeyword.Location = New System.Drawing.Point(136, 8)
        Me.txtMemberReqKeyword.MaxLength = 40
        Me.txtMemberReqKeyword.Name = "txtMemberReqKeyword"
        Me.txtMemberReqKeyword.SetBackColor = System.Drawing.Color.White
        Me.txtMemberReqKeyword.SetBackColorChange = True
        Me.txtMemberReqKeyword.SetEnterToTabTF = False
        Me.txtMemberReqKeyword.SetForeColor = System.Drawing.Color.Black
        Me.txtMemberReqKeyword.SetInputAutoComma = False
        Me.txtMemberReqKeyword.SetInputDecimalPoint = False
        Me.txtMemberReqKeyword.SetInputMinus = False
        Me.txtMemberReqKeyword.SetInputNumber = False
        Me.txtMemberReqKeyword.SetInputPlus = False
        Me.txtMemberReqKeyword.Size = New System.Drawing.Size(120, 25)
        Me.txtMemberReqKeyword.TabIndex = 1
        Me.txtMemberReqKeyword.TextDefault = "검색어"
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel10.BackgroundImage = My.Resources.Resources.back_buttons
        Me.Panel10.Controls.Add(Me.btnMemberReqPush)
        Me.Panel10.Controls.Add(Me.Label8)
        Me.Panel10.Controls.Add(Me.btnMemberReqDelete)
        Me.Panel10.Controls.Add(Me.Label3)
        Me.Panel10.Controls.Add(Me.btnMemberReqCancel)
        Me.Panel10.Controls.Add(Me.btnMemberReqAppMemberInfo)
        Me.Panel10.Controls.Add(Me.btnMemberReqRej)
        Me.Panel10.Controls.Add(Me.btnMemberReqCom)
        Me.Panel10.Controls.Add(Me.btnMemberReqMemberPopup)
        Me.Panel10.Controls.Add(Me.btnMemberReqRefresh)
        Me.Panel10.Controls.Add(Me.Label6)
        Me.Panel10.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel10.Location = New System.Drawing.Point(1, 1)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(1312, 48)
        Me.Panel10.TabIndex = 0
        '
        'btnMemberReqPush
        '
        Me.btnMemberReqPush.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.ImageAndText_Line
        Me.btnMemberReqPush.fnHelpButton = False
        Me.btnMemberReqPush.fnRightPadding = 0
        Me.btnMemberReqPush.fnSoftButton = True
        Me.btnMemberReqPush.Location = New System.Drawing.Point(608, 8)
        Me.btnMemberReqPush.Name = "btnMemberReqPush"
        Me.btnMemberReqPush.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Normal
        Me.btnMemberReqPush.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMemberReqPush.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMemberReqPush.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMemberReqPush.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMemberReqPush.SetFocusMark = True
        Me.btnMemberReqPush.SetImageXGap = 0
        Me.btnMemberReqPush.SetImageYGap = 0
        Me.btnMemberReqPush.SetLeftRounding = True
        Me.btnMemberReqPush.SetOnOff = True
        Me.btnMemberReqPush.SetRightRounding = True
        Me.btnMemberReqPush.SetSubTextMode = False
        Me.btnMemberReqPush.SetXGap = 0
        Me.btnMemberReqPush.SetYGap = 0
        Me.btnMemberReqPush.Size = New System.Drawing.Size(72, 32)
        Me.btnMemberReqPush.TabIndex = 32
        Me.btnMemberReqPush.Text = "푸시"
        '
        'Label8
        '
        Me.Label8.Image = My.Resources.Resources.menu_div
        Me.Label8.Location = New System.Drawing.Point(592, 8)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(8, 32)
        Me.Label8.TabIndex = 31
        '
        'btnMemberReqDelete
        '
        Me.btnMemberReqDelete.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.ImageAndText
        Me.btnMemberReqDelete.fnHelpButton = False
        Me.btnMemberReqDelete.fnRightPadding = 0
        Me.btnMemberReqDelete.fnSoftButton = True
        Me.btnMemberReqDelete.Location = New System.Drawing.Point(512, 8)
        Me.btnMemberReqDelete.Name = "btnMemberReqDelete"
        Me.btnMemberReqDelete.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Normal
        Me.btnMemberReqDelete.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMemberReqDelete.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMemberReqDelete.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMemberReqDelete.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMemberReqDelete.SetFocusMark = True
        Me.btnMemberReqDelete.SetImageXGap = 0
        Me.btnMemberReqDelete.SetImageYGap = 0
        Me.btnMemberReqDelete.SetLeftRounding = True
        Me.btnMemberReqDelete.SetOnOff = True
        Me.btnMemberReqDelete.SetRightRounding = True
        Me.btnMemberReqDelete.SetSubTextMode = False
        Me.btnMemberReqDelete.SetXGap = 0
        Me.btnMemberReqDelete.SetYGap = 0
        Me.btnMemberReqDelete.Size = New System.Drawing.Size(72, 32)
        Me.btnMemberReqDelete.TabIndex = 30
        Me.btnMemberReqDelete.Text = "삭제"
        '
        'Label3
        '
        Me.Label3.Image = My.Resources.Resources.menu_div
        Me.Label3.Location = New System.Drawing.Point(496, 8)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(8, 32)
        Me.Label3.TabIndex = 29
        '
        'btnMemberReqCancel
        '
        Me.btnMemberReqCancel.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.TextOnly
        Me.btnMemberReqCancel.fnHelpButton = False
        Me.btnMemberReqCancel.fnRightPadding = 0
        Me.btnMemberReqCancel.fnSoftButton = True
        Me.btnMemberReqCancel.Location = New System.Drawing.Point(416, 8)
        Me.btnMemberReqCancel.Name = "btnMemberReqCancel"
        Me.btnMemberReqCancel.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Normal
        Me.btnMemberReqCancel.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMemberReqCancel.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMemberReqCancel.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMemberReqCancel.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMemberReqCancel.SetFocusMark = True
        Me.btnMemberReqCancel.SetImageXGap = 0
        Me.btnMemberReqCancel.SetImageYGap = 0
        Me.btnMemberReqCancel.SetLeftRounding = True
        Me.btnMemberReqCancel.SetOnOff = True
        Me.btnMemberReqCancel.SetRightRounding = True
        Me.btnMemberReqCancel.SetSubTextMode = False
        Me.btnMemberReqCancel.SetXGap = 0
        Me.btnMemberReqCancel.SetYGap = 0
        Me.btnMemberReqCancel.Size = New System.Drawing.Size(72, 32)
        Me.btnMemberReqCancel.TabIndex = 28
        Me.btnMemberReqCancel.Text = "취소"
        '
        'btnMemberReqAppMemberInfo
        '
        Me.btnMemberReqAppMemberInfo.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.ImageOnly
        Me.btnMemberReqAppMemberInfo.fnHelpButton = False
        Me.btnMemberReqAppMemberInfo.fnRightPadding = 0
        Me.btnMemberReqAppMemberInfo.fnSoftButton = True
        Me.btnMemberReqAppMemberInfo.Image = My.Resources.Resources.application_double
        Me.btnMemberReqAppMemberInfo.Location = New System.Drawing.Point(48, 8)
        Me.btnMemberReqAppMemberInfo.Name = "btnMemberReqAppMemberInfo"
        Me.btnMemberReqAppMemberInfo.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Normal
        Me.btnMemberReqAppMemberInfo.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMemberReqAppMemberInfo.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMemberReqAppMemberInfo.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMemberReqAppMemberInfo.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMemberReqAppMemberInfo.SetFocusMark = True
        Me.btnMemberReqAppMemberInfo.SetImageXGap = 0
        Me.btnMemberReqAppMemberInfo.SetImageYGap = 0
        Me.btnMemberReqAppMemberInfo.SetLeftRounding = True
        Me.btnMemberReqAppMemberInfo.SetOnOff = True
        Me.btnMemberReqAppMemberInfo.SetRightRounding = True
        Me.btnMemberReqAppMemberInfo.SetSubTextMode = False
        Me.btnMemberReqAppMemberInfo.SetXGap = 0
        Me.btnMemberReqAppMemberInfo.SetYGap = 0
        Me.btnMemberReqAppMemberInfo.Size = New System.Drawing.Size(88, 32)
        Me.btnMemberReqAppMemberInfo.TabIndex = 27
        Me.btnMemberReqAppMemberInfo.Text = "앱회원"
        '
        'btnMemberReqRej
        '
        Me.btnMemberReqRej.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.TextOnly
        Me.btnMemberReqRej.fnHelpButton = False
        Me.btnMemberReqRej.fnRightPadding = 0
        Me.btnMemberReqRej.fnSoftButton = True
        Me.btnMemberReqRej.Location = New System.Drawing.Point(336, 8)
        Me.btnMemberReqRej.Name = "btnMemberReqRej"
        Me.btnMemberReqRej.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Normal
        Me.btnMemberReqRej.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMemberReqRej.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMemberReqRej.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMemberReqRej.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMemberReqRej.SetFocusMark = True
        Me.btnMemberReqRej.SetImageXGap = 0
        Me.btnMemberReqRej.SetImageYGap = 0
        Me.btnMemberReqRej.SetLeftRounding = True
        Me.btnMemberReqRej.SetOnOff = True
        Me.btnMemberReqRej.SetRightRounding = True
        Me.btnMemberReqRej.SetSubTextMode = False
        Me.btnMemberReqRej.SetXGap = 0
        Me.btnMemberReqRej.SetYGap = 0
        Me.btnMemberReqRej.Size = New System.Drawing.Size(72, 32)
        Me.btnMemberReqRej.TabIndex = 23
        Me.btnMemberReqRej.Text = "거절"
        '
        'btnMemberReqCom
        '
        Me.btnMemberReqCom.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.TextOnly
        Me.btnMemberReqCom.fnHelpButton = False
        Me.btnMemberReqCom.fnRightPadding = 0
        Me.btnMemberReqCom.fnSoftButton = True
        Me.btnMemberReqCom.Location = New System.Drawing.Point(256, 8)
        Me.btnMemberReqCom.Name = "btnMemberReqCom"
        Me.btnMemberReqCom.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Normal
        Me.btnMemberReqCom.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMemberReqCom.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMemberReqCom.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMemberReqCom.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMemberReqCom.SetFocusMark = True
        Me.btnMemberReqCom.SetImageXGap = 0
        Me.btnMemberReqCom.SetImageYGap = 0
        Me.btnMemberReqCom.SetLeftRounding = True
        Me.btnMemberReqCom.SetOnOff = True
        Me.btnMemberReqCom.SetRightRounding = True
        Me.btnMemberReqCom.SetSubTextMode = False
        Me.btnMemberReqCom.SetXGap = 0
        Me.btnMemberReqCom.SetYGap = 0
        Me.btnMemberReqCom.Size = New System.Drawing.Size(72, 32)
        Me.btnMemberReqCom.TabIndex = 22
        Me.btnMemberReqCom.Text = "승인"
        '
        'btnMemberReqMemberPopup
        '
        Me.btnMemberReqMemberPopup.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.ImageOnly
        Me.btnMemberReqMemberPopup.fnHelpButton = False
        Me.btnMemberReqMemberPopup.fnRightPadding = 0
        Me.btnMemberReqMemberPopup.fnSoftButton = True
        Me.btnMemberReqMemberPopup.Image = My.Resources.Resources.application_double
        Me.btnMemberReqMemberPopup.Location = New System.Drawing.Point(144, 8)
        Me.btnMemberReqMemberPopup.Name = "btnMemberReqMemberPopup"
        Me.btnMemberReqMemberPopup.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Normal
        Me.btnMemberReqMemberPopup.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMemberReqMemberPopup.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMemberReqMemberPopup.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMemberReqMemberPopup.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMemberReqMemberPopup.SetFocusMark = True
        Me.btnMemberReqMemberPopup.SetImageXGap = 0
        Me.btnMemberReqMemberPopup.SetImageYGap = 0
        Me.btnMemberReqMemberPopup.SetLeftRounding = True
        Me.btnMemberReqMemberPopup.SetOnOff = True
        Me.btnMemberReqMemberPopup.SetRightRounding = True
        Me.btnMemberReqMemberPopup.SetSubTextMode = False
        Me.btnMemberReqMemberPopup.SetXGap = 0
        Me.btnMemberReqMemberPopup.SetYGap = 0
        Me.btnMemberReqMemberPopup.Size = New System.Drawing.Size(88, 32)
        Me.btnMemberReqMemberPopup.TabIndex = 1
        Me.btnMemberReqMemberPopup.Text = "회원정보"
        '
        'btnMemberReqRefresh
        '
        Me.btnMemberReqRefresh.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.ImageOnly
        Me.btnMemberReqRefresh.fnHelpButton = False
        Me.btnMemberReqRefresh.fnRightPadding = 0
        Me.btnMemberReqRefresh.fnSoftButton = True
        Me.btnMemberReqRefresh.Image = My.Resources.Resources.arrow_refresh
        Me.btnMemberReqRefresh.Location = New System.Drawing.Point(8, 8)
        Me.btnMemberReqRefresh.Name = "btnMemberReqRefresh"
        Me.btnMemberReqRefresh.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Normal
        Me.btnMemberReqRefresh.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMemberReqRefresh.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMemberReqRefresh.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMemberReqRefresh.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMemberReqRefresh.SetFocusMark = True
        Me.btnMemberReqRefresh.SetImageXGap = 0
        Me.btnMemberReqRefresh.SetImageYGap = 0
        Me.btnMemberReqRefresh.SetLeftRounding = True
        Me.btnMemberReqRefresh.SetOnOff = True
        Me.btnMemberReqRefresh.SetRightRounding = True
        Me.btnMemberReqRefresh.SetSubTextMode = False
        Me.btnMemberReqRefresh.SetXGap = 0
        Me.btnMemberReqRefresh.SetYGap = 0
        Me.btnMemberReqRefresh.Size = New System.Drawing.Size(32, 32)
        Me.btnMemberReqRefresh.TabIndex = 0
        Me.btnMemberReqRefresh.Text = " "
        '
        'Label6
        '
        Me.Label6.Image = My.Resources.Resources.menu_div
        Me.Label6.Location = New System.Drawing.Point(240, 8)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(8, 32)
        Me.Label6.TabIndex = 2
        '
        'tabAlbum
        '
        Me.tabAlbum.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.tabAlbum.Controls.Add(Me.RiverPanel3)
        Me.tabAlbum.Location = New System.Drawing.Point(4, 34)
        Me.tabAlbum.Margin = New System.Windows.Forms.Padding(0)
        Me.tabAlbum.Name = "tabAlbum"
        Me.tabAlbum.Padding = New System.Windows.Forms.Padding(5, 7, 7, 6)
        Me.tabAlbum.Size = New System.Drawing.Size(1326, 625)
        Me.tabAlbum.TabIndex = 7
        Me.tabAlbum.Text = "앨범"
        '
        'RiverPanel3
        '
        Me.RiverPanel3.Controls.Add(Me.lvAlbum)
        Me.RiverPanel3.Controls.Add(Me.Label11)
        Me.RiverPanel3.Controls.Add(Me.RiverPanel4)
        Me.RiverPanel3.Controls.Add(Me.RcStatusLabel1)
        Me.RiverPanel3.Controls.Add(Me.Panel5)
        Me.RiverPanel3.Controls.Add(Me.Panel7)
        Me.RiverPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RiverPanel3.fnSetDiameter = 0
        Me.RiverPanel3.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.RiverPanel3.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.RiverPanel3.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.RiverPanel3.Location = New System.Drawing.Point(5, 7)
        Me.RiverPanel3.Name = "RiverPanel3"
        Me.RiverPanel3.Padding = New System.Windows.Forms.Padding(1)
        Me.RiverPanel3.Size = New System.Drawing.Size(1314, 612)
        Me.RiverPanel3.TabIndex = 3
        '
        'lvAlbum
        '
        Me.lvAlbum.AllowColumnReorder = True
        Me.lvAlbum.AutoNoResult = True
        Me.lvAlbum.AutoSort = True
        Me.lvAlbum.AutoSortEndUpdate = True
        Me.lvAlbum.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lvAlbum.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader17, Me.ColumnHeader28, Me.ColumnHeader29, Me.ColumnHeader30})
        Me.lvAlbum.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lvAlbum.fnSetColumnSizeSaveTF = True
        Me.lvAlbum.fnSetCopyTF = True
        Me.lvAlbum.fnSetDelTF = True
        Me.lvAlbum.fnUseFilterTF = False
        Me.lvAlbum.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lvAlbum.FullRowSelect = True
        Me.lvAlbum.GridLines = True
        Me.lvAlbum.HideSelection = False
        Me.lvAlbum.Location = New System.Drawing.Point(1, 89)
        Me.lvAlbum.Name = "lvAlbum"
        Me.lvAlbum.Size = New System.Drawing.Size(864, 499)
        Me.lvAlbum.TabIndex = 2
        Me.lvAlbum.UseCompatibleStateImageBehavior = False
        Me.lvAlbum.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader17
        '
        Me.ColumnHeader17.Text = "No"
        '
        'ColumnHeader28
        '
        Me.ColumnHeader28.Text = "제목"
        Me.ColumnHeader28.Width = 300
        '
        'ColumnHeader29
        '
        Me.ColumnHeader29.Text = "사진"
        Me.ColumnHeader29.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader29.Width = 80
        '
        'ColumnHeader30
        '
        Me.ColumnHeader30.Text = "등록일자"
        Me.ColumnHeader30.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader30.Width = 100
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.Label11.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label11.Location = New System.Drawing.Point(865, 89)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(1, 499)
        Me.Label11.TabIndex = 36
        '
        'RiverPanel4
        '
        Me.RiverPanel4.Controls.Add(Me.Panel8)
        Me.RiverPanel4.Dock = System.Windows.Forms.DockStyle.Right
        Me.RiverPanel4.fnSetDiameter = 0
        Me.RiverPanel4.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.RiverPanel4.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.RiverPanel4.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.RiverPanel4.Location = New System.Drawing.Point(866, 89)
        Me.RiverPanel4.Name = "RiverPanel4"
        Me.RiverPanel4.Size = New System.Drawing.Size(447, 499)
        Me.RiverPanel4.TabIndex = 35
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.SystemColors.Info
        Me.Panel8.Controls.Add(Me.pnlPhotoList)
        Me.Panel8.Controls.Add(Me.Label10)
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel8.Location = New System.Drawing.Point(0, 0)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(447, 499)
        Me.Panel8.TabIndex = 0
        '
        'pnlPhotoList
        '
        Me.pnlPhotoList.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.pnlPhotoList.AutoScroll = True
        Me.pnlPhotoList.Location = New System.Drawing.Point(8, 40)
        Me.pnlPhotoList.Margin = New System.Windows.Forms.Padding(0)
        Me.pnlPhotoList.Name = "pnlPhotoList"
        Me.pnlPhotoList.Size = New System.Drawing.Size(432, 450)
        Me.pnlPhotoList.TabIndex = 2
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.Label10.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label10.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label10.Location = New System.Drawing.Point(0, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(447, 32)
        Me.Label10.TabIndex = 1
        Me.Label10.Text = " 앨범"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RcStatusLabel1
        '
        Me.RcStatusLabel1.BackColor = System.Drawing.Color.Transparent
        Me.RcStatusLabel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.RcStatusLabel1.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.RcStatusLabel1.Location = New System.Drawing.Point(1, 588)
        Me.RcStatusLabel1.Name = "RcStatusLabel1"
        Me.RcStatusLabel1.Size = New System.Drawing.Size(1312, 23)
        Me.RcStatusLabel1.TabIndex = 3
        '
        'Panel5
        '
        Me.Panel5.BackgroundImage = My.Resources.Resources.tab_search
        Me.Panel5.Controls.Add(Me.dtpAlbumDate)
        Me.Panel5.Controls.Add(Me.btnAlbumSearch)
        Me.Panel5.Controls.Add(Me.txtAlbumKeyword)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel5.Location = New System.Drawing.Point(1, 49)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(1312, 40)
        Me.Panel5.TabIndex = 1
        '
        'dtpAlbumDate
        '
        Me.dtpAlbumDate.BackColor = System.Drawing.Color.White
        Me.dtpAlbumDate.fnSetFastDateView = True
        Me.dtpAlbumDate.fnSetViewMode = RiverControl.rcDateTermSearch.ViewMode.TermMonth
        Me.dtpAlbumDate.Location = New System.Drawing.Point(8, 8)
        Me.dtpAlbumDate.Name = "dtpAlbumDate"
        Me.dtpAlbumDate.Size = New System.Drawing.Size(304, 25)
        Me.dtpAlbumDate.TabIndex = 6
        '
        'btnAlbumSearch
        '
        Me.btnAlbumSearch.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnAlbumSearch.ForeColor = System.Drawing.Color.Black
        Me.btnAlbumSearch.Image = My.Resources.Resources.magnifier
        Me.btnAlbumSearch.Location = New System.Drawing.Point(440, 8)
        Me.btnAlbumSearch.Name = "btnAlbumSearch"
        Me.btnAlbumSearch.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.FlatGlossy
        Me.btnAlbumSearch.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnAlbumSearch.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnAlbumSearch.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnAlbumSearch.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnAlbumSearch.SetFocusMark = True
        Me.btnAlbumSearch.SetImageXGap = 0
        Me.btnAlbumSearch.SetImageYGap = 0
        Me.btnAlbumSearch.SetLeftRounding = True
        Me.btnAlbumSearch.SetOnOff = True
        Me.btnAlbumSearch.SetRightRounding = True
        Me.btnAlbumSearch.SetSubTextMode = False
        Me.btnAlbumSearch.SetXGap = 0
        Me.btnAlbumSearch.SetYGap = 0
        Me.btnAlbumSearch.Size = New System.Drawing.Size(64, 25)
        Me.btnAlbumSearch.TabIndex = 4
        Me.btnAlbumSearch.Text = "찾기"
        Me.btnAlbumSearch.UseVisualStyleBackColor = False
        '
        'txtAlbumKeyword
        '
        Me.txtAlbumKeyword.BackColor = System.Drawing.Color.White
        Me.txtAlbumKeyword.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtAlbumKeyword.ForeColor = System.Drawing.Color.Black
        Me.txtAlbumKeyword.Location = New System.Drawing.Point(312, 8)
        Me.txtAlbumKeyword.MaxLength = 40
        Me.txtAlbumKeyword.Name = "txtAlbumKeyword"
        Me.txtAlbumKeyword.SetBackColor = System.Drawing.Color.White
        Me.txtAlbumKeyword.SetBackColorChange = True
        Me.txtAlbumKeyword.SetEnterToTabTF = False
        Me.txtAlbumKeyword.SetForeColor = System.Drawing.Color.Black
        Me.txtAlbumKeyword.SetInputAutoComma = False
        Me.txtAlbumKeyword.SetInputDecimalPoint = False
        Me.txtAlbumKeyword.SetInputMinus = False
        Me.txtAlbumKeyword.SetInputNumber = False
        Me.txtAlbumKeyword.SetInputPlus = False
        Me.txtAlbumKeyword.Size = New System.Drawing.Size(120, 25)
        Me.txtAlbumKeyword.TabIndex = 3
        Me.txtAlbumKeyword.TextDefault = "검색어"
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel7.BackgroundImage = My.Resources.Resources.back_buttons
        Me.Panel7.Controls.Add(Me.btnAlbumRemove)
        Me.Panel7.Controls.Add(Me.Label7)
        Me.Panel7.Controls.Add(Me.btnAlbumAdd)
        Me.Panel7.Controls.Add(Me.btnAlbumModify)
        Me.Panel7.Controls.Add(Me.btnAlbumRefresh)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel7.Location = New System.Drawing.Point(1, 1)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(1312, 48)
        Me.Panel7.TabIndex = 0
        '
        'btnAlbumRemove
        '
        Me.btnAlbumRemove.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.TextOnly
        Me.btnAlbumRemove.fnHelpButton = False
        Me.btnAlbumRemove.fnRightPadding = 0
        Me.btnAlbumRemove.fnSoftButton = True
        Me.btnAlbumRemove.Location = New System.Drawing.Point(224, 8)
        Me.btnAlbumRemove.Name = "btnAlbumRemove"
        Me.btnAlbumRemove.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Normal
        Me.btnAlbumRemove.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnAlbumRemove.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnAlbumRemove.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnAlbumRemove.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnAlbumRemove.SetFocusMark = True
        Me.btnAlbumRemove.SetImageXGap = 0
        Me.btnAlbumRemove.SetImageYGap = 0
        Me.btnAlbumRemove.SetLeftRounding = True
        Me.btnAlbumRemove.SetOnOff = True
        Me.btnAlbumRemove.SetRightRounding = True
        Me.btnAlbumRemove.SetSubTextMode = False
        Me.btnAlbumRemove.SetXGap = 0
        Me.btnAlbumRemove.SetYGap = 0
        Me.btnAlbumRemove.Size = New System.Drawing.Size(72, 32)
        Me.btnAlbumRemove.TabIndex = 5
        Me.btnAlbumRemove.Text = "삭제"
        '
        'Label7
        '
        Me.Label7.Image = CType(resources.GetObject("Label7.Image"), System.Drawing.Image)
        Me.Label7.Location = New System.Drawing.Point(48, 8)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(8, 32)
        Me.Label7.TabIndex = 2
        '
        'btnAlbumAdd
        '
        Me.btnAlbumAdd.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.TextOnly
        Me.btnAlbumAdd.fnHelpButton = False
        Me.btnAlbumAdd.fnRightPadding = 0
        Me.btnAlbumAdd.fnSoftButton = True
        Me.btnAlbumAdd.Location = New System.Drawing.Point(64, 8)
        Me.btnAlbumAdd.Name = "btnAlbumAdd"
        Me.btnAlbumAdd.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Normal
        Me.btnAlbumAdd.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnAlbumAdd.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnAlbumAdd.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnAlbumAdd.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnAlbumAdd.SetFocusMark = True
        Me.btnAlbumAdd.SetImageXGap = 0
        Me.btnAlbumAdd.SetImageYGap = 0
        Me.btnAlbumAdd.SetLeftRounding = True
        Me.btnAlbumAdd.SetOnOff = True
        Me.btnAlbumAdd.SetRightRounding = True
        Me.btnAlbumAdd.SetSubTextMode = False
        Me.btnAlbumAdd.SetXGap = 0
        Me.btnAlbumAdd.SetYGap = 0
        Me.btnAlbumAdd.Size = New System.Drawing.Size(72, 32)
        Me.btnAlbumAdd.TabIndex = 3
        Me.btnAlbumAdd.Text = "새 앨범"
        '
        'btnAlbumModify
        '
        Me.btnAlbumModify.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.TextOnly
        Me.btnAlbumModify.fnHelpButton = False
        Me.btnAlbumModify.fnRightPadding = 0
        Me.btnAlbumModify.fnSoftButton = True
        Me.btnAlbumModify.Location = New System.Drawing.Point(144, 8)
        Me.btnAlbumModify.Name = "btnAlbumModify"
        Me.btnAlbumModify.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Normal
        Me.btnAlbumModify.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnAlbumModify.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnAlbumModify.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnAlbumModify.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnAlbumModify.SetFocusMark = True
        Me.btnAlbumModify.SetImageXGap = 0
        Me.btnAlbumModify.SetImageYGap = 0
        Me.btnAlbumModify.SetLeftRounding = True
        Me.btnAlbumModify.SetOnOff = True
        Me.btnAlbumModify.SetRightRounding = True
        Me.btnAlbumModify.SetSubTextMode = False
        Me.btnAlbumModify.SetXGap = 0
        Me.btnAlbumModify.SetYGap = 0
        Me.btnAlbumModify.Size = New System.Drawing.Size(72, 32)
        Me.btnAlbumModify.TabIndex = 4
        Me.btnAlbumModify.Text = "수정"
        '
        'btnAlbumRefresh
        '
        Me.btnAlbumRefresh.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.ImageOnly
        Me.btnAlbumRefresh.fnHelpButton = False
        Me.btnAlbumRefresh.fnRightPadding = 0
        Me.btnAlbumRefresh.fnSoftButton = True
        Me.btnAlbumRefresh.Image = My.Resources.Resources.arrow_refresh
        Me.btnAlbumRefresh.Location = New System.Drawing.Point(8, 8)
        Me.btnAlbumRefresh.Name = "btnAlbumRefresh"
        Me.btnAlbumRefresh.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Normal
        Me.btnAlbumRefresh.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnAlbumRefresh.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnAlbumRefresh.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnAlbumRefresh.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnAlbumRefresh.SetFocusMark = True
        Me.btnAlbumRefresh.SetImageXGap = 0
        Me.btnAlbumRefresh.SetImageYGap = 0
        Me.btnAlbumRefresh.SetLeftRounding = True
        Me.btnAlbumRefresh.SetOnOff = True
        Me.btnAlbumRefresh.SetRightRounding = True
        Me.btnAlbumRefresh.SetSubTextMode = False
        Me.btnAlbumRefresh.SetXGap = 0
        Me.btnAlbumRefresh.SetYGap = 0
        Me.btnAlbumRefresh.Size = New System.Drawing.Size(32, 32)
        Me.btnAlbumRefresh.TabIndex = 0
        Me.btnAlbumRefresh.Text = " "
        '
        'tabPushList
        '
        Me.tabPushList.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.tabPushList.Controls.Add(Me.RiverPanel6)
        Me.tabPushList.Location = New System.Drawing.Point(4, 34)
        Me.tabPushList.Name = "tabPushList"
        Me.tabPushList.Padding = New System.Windows.Forms.Padding(5, 7, 7, 6)
        Me.tabPushList.Size = New System.Drawing.Size(1326, 625)
        Me.tabPushList.TabIndex = 8
        Me.tabPushList.Text = "푸시내역"
        '
        'RiverPanel6
        '
        Me.RiverPanel6.Controls.Add(Me.lvOnlinePushList)
        Me.RiverPanel6.Controls.Add(Me.statusSms)
        Me.RiverPanel6.Controls.Add(Me.Panel11)
        Me.RiverPanel6.Controls.Add(Me.Panel12)
        Me.RiverPanel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RiverPanel6.fnSetDiameter = 0
        Me.RiverPanel6.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.RiverPanel6.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.RiverPanel6.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.RiverPanel6.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.RiverPanel6.Location = New System.Drawing.Point(5, 7)
        Me.RiverPanel6.Name = "RiverPanel6"
        Me.RiverPanel6.Padding = New System.Windows.Forms.Padding(1)
        Me.RiverPanel6.Size = New System.Drawing.Size(1314, 612)
        Me.RiverPanel6.TabIndex = 2
        '
        'lvOnlinePushList
        '
        Me.lvOnlinePushList.AllowColumnReorder = True
        Me.lvOnlinePushList.AutoNoResult = True
        Me.lvOnlinePushList.AutoSort = True
        Me.lvOnlinePushList.AutoSortEndUpdate = True
        Me.lvOnlinePushList.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lvOnlinePushList.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader31, Me.ColumnHeader36, Me.ColumnHeader37, Me.ColumnHeader32, Me.ColumnHeader33, Me.ColumnHeader34, Me.ColumnHeader35})
        Me.lvOnlinePushList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lvOnlinePushList.fnSetColumnSizeSaveTF = True
        Me.lvOnlinePushList.fnSetCopyTF = True
        Me.lvOnlinePushList.fnSetDelTF = True
        Me.lvOnlinePushList.fnUseFilterTF = False
        Me.lvOnlinePushList.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lvOnlinePushList.FullRowSelect = True
        Me.lvOnlinePushList.GridLines = True
        Me.lvOnlinePushList.HideSelection = False
        Me.lvOnlinePushList.Location = New System.Drawing.Point(1, 89)
        Me.lvOnlinePushList.Name = "lvOnlinePushList"
        Me.lvOnlinePushList.Size = New System.Drawing.Size(1312, 499)
        Me.lvOnlinePushList.TabIndex = 30
        Me.lvOnlinePushList.UseCompatibleStateImageBehavior = False
        Me.lvOnlinePushList.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader31
        '
        Me.ColumnHeader31.Text = "시간"
        Me.ColumnHeader31.Width = 80
        '
        'ColumnHeader36
        '
        Me.ColumnHeader36.Text = "이름"
        Me.ColumnHeader36.Width = 80
        '
        'ColumnHeader37
        '
        Me.ColumnHeader37.Text = "관계"
        '
        'ColumnHeader32
        '
        Me.ColumnHeader32.Text = "회원이름"
        Me.ColumnHeader32.Width = 80
        '
        'ColumnHeader33
        '
        Me.ColumnHeader33.Text = "구분"
        Me.ColumnHeader33.Width = 80
        '
        'ColumnHeader34
        '
        Me.ColumnHeader34.Text = "메시지"
        Me.ColumnHeader34.Width = 600
        '
        'ColumnHeader35
        '
        Me.ColumnHeader35.Text = "읽음"
        Me.ColumnHeader35.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader35.Width = 100
        '
        'statusSms
        '
        Me.statusSms.BackColor = System.Drawing.Color.Transparent
        Me.statusSms.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.statusSms.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.statusSms.Location = New System.Drawing.Point(1, 588)
        Me.statusSms.Name = "statusSms"
        Me.statusSms.Size = New System.Drawing.Size(1312, 23)
        Me.statusSms.TabIndex = 46
        '
        'Panel11
        '
        Me.Panel11.BackgroundImage = My.Resources.Resources.tab_search
        Me.Panel11.Controls.Add(Me.btnPushSearchMember)
        Me.Panel11.Controls.Add(Me.dtpSendDate)
        Me.Panel11.Controls.Add(Me.btnPushSearchKeyword)
        Me.Panel11.Controls.Add(Me.txtPushSearchKeyword)
        Me.Panel11.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel11.Location = New System.Drawing.Point(1, 49)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(1312, 40)
        Me.Panel11.TabIndex = 29
        '
        'btnPushSearchMember
        '
        Me.btnPushSearchMember.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnPushSearchMember.ForeColor = System.Drawing.Color.Silver
        Me.btnPushSearchMember.Image = My.Resources.Resources.user_gray
        Me.btnPushSearchMember.Location = New System.Drawing.Point(520, 8)
        Me.btnPushSearchMember.Name = "btnPushSearchMember"
        Me.btnPushSearchMember.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.FlatGlossy
        Me.btnPushSearchMember.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnPushSearchMember.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnPushSearchMember.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnPushSearchMember.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnPushSearchMember.SetFocusMark = True
        Me.btnPushSearchMember.SetImageXGap = 0
        Me.btnPushSearchMember.SetImageYGap = 0
        Me.btnPushSearchMember.SetLeftRounding = True
        Me.btnPushSearchMember.SetOnOff = True
        Me.btnPushSearchMember.SetRightRounding = True
        Me.btnPushSearchMember.SetSubTextMode = False
        Me.btnPushSearchMember.SetXGap = 0
        Me.btnPushSearchMember.SetYGap = 0
        Me.btnPushSearchMember.Size = New System.Drawing.Size(96, 25)
        Me.btnPushSearchMember.TabIndex = 29
        Me.btnPushSearchMember.Tag = "0"
        Me.btnPushSearchMember.Text = "회원선택"
        Me.btnPushSearchMember.UseVisualStyleBackColor = False
        '
        'dtpSendDate
        '
        Me.dtpSendDate.BackColor = System.Drawing.Color.White
        Me.dtpSendDate.fnSetFastDateView = True
        Me.dtpSendDate.fnSetViewMode = RiverControl.rcDateTermSearch.ViewMode.TermDay
        Me.dtpSendDate.Location = New System.Drawing.Point(8, 8)
        Me.dtpSendDate.Name = "dtpSendDate"
        Me.dtpSendDate.Size = New System.Drawing.Size(304, 25)
        Me.dtpSendDate.TabIndex = 28
        '
        'btnPushSearchKeyword
        '
        Me.btnPushSearchKeyword.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnPushSearchKeyword.ForeColor = System.Drawing.Color.Black
        Me.btnPushSearchKeyword.Image = My.Resources.Resources.magnifier
        Me.btnPushSearchKeyword.Location = New System.Drawing.Point(448, 8)
        Me.btnPushSearchKeyword.Name = "btnPushSearchKeyword"
        Me.btnPushSearchKeyword.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.FlatGlossy
        Me.btnPushSearchKeyword.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnPushSearchKeyword.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnPushSearchKeyword.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnPushSearchKeyword.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnPushSearchKeyword.SetFocusMark = True
        Me.btnPushSearchKeyword.SetImageXGap = 0
        Me.btnPushSearchKeyword.SetImageYGap = 0
        Me.btnPushSearchKeyword.SetLeftRounding = True
        Me.btnPushSearchKeyword.SetOnOff = True
        Me.btnPushSearchKeyword.SetRightRounding = True
        Me.btnPushSearchKeyword.SetSubTextMode = False
        Me.btnPushSearchKeyword.SetXGap = 0
        Me.btnPushSearchKeyword.SetYGap = 0
        Me.btnPushSearchKeyword.Size = New System.Drawing.Size(64, 25)
        Me.btnPushSearchKeyword.TabIndex = 4
        Me.btnPushSearchKeyword.Text = "찾기"
        Me.btnPushSearchKeyword.UseVisualStyleBackColor = False
        '
        'txtPushSearchKeyword
        '
        Me.txtPushSearchKeyword.BackColor = System.Drawing.Color.White
        Me.txtPushSearchKeyword.ForeColor = System.Drawing.Color.Black
        Me.txtPushSearchKeyword.Location = New System.Drawing.Point(312, 8)
        Me.txtPushSearchKeyword.MaxLength = 40
        Me.txtPushSearchKeyword.Name = "txtPushSearchKeyword"
        Me.txtPushSearchKeyword.SetBackColor = System.Drawing.Color.White
        Me.txtPushSearchKeyword.SetBackColorChange = True
        Me.txtPushSearchKeyword.SetEnterToTabTF = False
        Me.txtPushSearchKeyword.SetForeColor = System.Drawing.Color.Black
        Me.txtPushSearchKeyword.SetInputAutoComma = False
        Me.txtPushSearchKeyword.SetInputDecimalPoint = False
        Me.txtPushSearchKeyword.SetInputMinus = False
        Me.txtPushSearchKeyword.SetInputNumber = False
        Me.txtPushSearchKeyword.SetInputPlus = False
        Me.txtPushSearchKeyword.Size = New System.Drawing.Size(128, 25)
        Me.txtPushSearchKeyword.TabIndex = 3
        Me.txtPushSearchKeyword.TextDefault = "검색어"
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel12.BackgroundImage = My.Resources.Resources.back_buttons
        Me.Panel12.Controls.Add(Me.btnTalkSendSms)
        Me.Panel12.Controls.Add(Me.btnPushAppMemberInfo)
        Me.Panel12.Controls.Add(Me.Label19)
        Me.Panel12.Controls.Add(Me.btnPushMemberPopup)
        Me.Panel12.Controls.Add(Me.btnPushRefresh)
        Me.Panel12.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel12.Location = New System.Drawing.Point(1, 1)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(1312, 48)
        Me.Panel12.TabIndex = 28
        '
        'btnTalkSendSms
        '
        Me.btnTalkSendSms.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnTalkSendSms.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.TextOnly
        Me.btnTalkSendSms.fnHelpButton = False
        Me.btnTalkSendSms.fnRightPadding = 0
        Me.btnTalkSendSms.fnSoftButton = True
        Me.btnTalkSendSms.Location = New System.Drawing.Point(256, 8)
        Me.btnTalkSendSms.Name = "btnTalkSendSms"
        Me.btnTalkSendSms.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Normal
        Me.btnTalkSendSms.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnTalkSendSms.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnTalkSendSms.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnTalkSendSms.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnTalkSendSms.SetFocusMark = True
        Me.btnTalkSendSms.SetImageXGap = 0
        Me.btnTalkSendSms.SetImageYGap = 0
        Me.btnTalkSendSms.SetLeftRounding = True
        Me.btnTalkSendSms.SetOnOff = True
        Me.btnTalkSendSms.SetRightRounding = True
        Me.btnTalkSendSms.SetSubTextMode = False
        Me.btnTalkSendSms.SetXGap = 0
        Me.btnTalkSendSms.SetYGap = 0
        Me.btnTalkSendSms.Size = New System.Drawing.Size(104, 32)
        Me.btnTalkSendSms.TabIndex = 37
        Me.btnTalkSendSms.Text = "문자로 재전송"
        Me.btnTalkSendSms.UseVisualStyleBackColor = False
        '
        'btnPushAppMemberInfo
        '
        Me.btnPushAppMemberInfo.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.ImageOnly
        Me.btnPushAppMemberInfo.fnHelpButton = False
        Me.btnPushAppMemberInfo.fnRightPadding = 0
        Me.btnPushAppMemberInfo.fnSoftButton = True
        Me.btnPushAppMemberInfo.Image = My.Resources.Resources.application_double
        Me.btnPushAppMemberInfo.Location = New System.Drawing.Point(48, 8)
        Me.btnPushAppMemberInfo.Name = "btnPushAppMemberInfo"
        Me.btnPushAppMemberInfo.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Normal
        Me.btnPushAppMemberInfo.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnPushAppMemberInfo.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnPushAppMemberInfo.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnPushAppMemberInfo.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnPushAppMemberInfo.SetFocusMark = True
        Me.btnPushAppMemberInfo.SetImageXGap = 0
        Me.btnPushAppMemberInfo.SetImageYGap = 0
        Me.btnPushAppMemberInfo.SetLeftRounding = True
        Me.btnPushAppMemberInfo.SetOnOff = True
        Me.btnPushAppMemberInfo.SetRightRounding = True
        Me.btnPushAppMemberInfo.SetSubTextMode = False
        Me.btnPushAppMemberInfo.SetXGap = 0
        Me.btnPushAppMemberInfo.SetYGap = 0
        Me.btnPushAppMemberInfo.Size = New System.Drawing.Size(88, 32)
        Me.btnPushAppMemberInfo.TabIndex = 36
        Me.btnPushAppMemberInfo.Text = "앱회원"
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label19.Image = CType(resources.GetObject("Label19.Image"), System.Drawing.Image)
        Me.Label19.Location = New System.Drawing.Point(240, 8)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(8, 32)
        Me.Label19.TabIndex = 28
        '
        'btnPushMemberPopup
        '
        Me.btnPushMemberPopup.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnPushMemberPopup.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.ImageOnly
        Me.btnPushMemberPopup.fnHelpButton = False
        Me.btnPushMemberPopup.fnRightPadding = 0
        Me.btnPushMemberPopup.fnSoftButton = True
        Me.btnPushMemberPopup.Image = My.Resources.Resources.application_double
        Me.btnPushMemberPopup.Location = New System.Drawing.Point(144, 8)
        Me.btnPushMemberPopup.Name = "btnPushMemberPopup"
        Me.btnPushMemberPopup.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Normal
        Me.btnPushMemberPopup.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnPushMemberPopup.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnPushMemberPopup.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnPushMemberPopup.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnPushMemberPopup.SetFocusMark = True
        Me.btnPushMemberPopup.SetImageXGap = 0
        Me.btnPushMemberPopup.SetImageYGap = 0
        Me.btnPushMemberPopup.SetLeftRounding = True
        Me.btnPushMemberPopup.SetOnOff = True
        Me.btnPushMemberPopup.SetRightRounding = True
        Me.btnPushMemberPopup.SetSubTextMode = False
        Me.btnPushMemberPopup.SetXGap = 0
        Me.btnPushMemberPopup.SetYGap = 0
        Me.btnPushMemberPopup.Size = New System.Drawing.Size(88, 32)
        Me.btnPushMemberPopup.TabIndex = 27
        Me.btnPushMemberPopup.Text = "회원정보"
        Me.btnPushMemberPopup.UseVisualStyleBackColor = False
        '
        'btnPushRefresh
        '
        Me.btnPushRefresh.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnPushRefresh.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.ImageOnly
        Me.btnPushRefresh.fnHelpButton = False
        Me.btnPushRefresh.fnRightPadding = 0
        Me.btnPushRefresh.fnSoftButton = True
        Me.btnPushRefresh.Image = My.Resources.Resources.arrow_refresh
        Me.btnPushRefresh.Location = New System.Drawing.Point(8, 8)
        Me.btnPushRefresh.Name = "btnPushRefresh"
        Me.btnPushRefresh.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Normal
        Me.btnPushRefresh.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnPushRefresh.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnPushRefresh.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnPushRefresh.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnPushRefresh.SetFocusMark = True
        Me.btnPushRefresh.SetImageXGap = 0
        Me.btnPushRefresh.SetImageYGap = 0
        Me.btnPushRefresh.SetLeftRounding = True
        Me.btnPushRefresh.SetOnOff = True
        Me.btnPushRefresh.SetRightRounding = True
        Me.btnPushRefresh.SetSubTextMode = False
        Me.btnPushRefresh.SetXGap = 0
        Me.btnPushRefresh.SetYGap = 0
        Me.btnPushRefresh.Size = New System.Drawing.Size(32, 32)
        Me.btnPushRefresh.TabIndex = 5
        Me.btnPushRefresh.Text = " "
        Me.btnPushRefresh.UseVisualStyleBackColor = False
        '
        'imgNew
        '
        Me.imgNew.ImageStream = CType(resources.GetObject("imgNew.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgNew.TransparentColor = System.Drawing.Color.Transparent
        Me.imgNew.Images.SetKeyName(0, "default_newarticle_10x10.png")
        '
        'BackgroundWorker1
        '
        Me.BackgroundWorker1.WorkerReportsProgress = True
        Me.BackgroundWorker1.WorkerSupportsCancellation = True
        '
        'ucOnlineList
        '
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "ucOnlineList"
        Me.Size = New System.Drawing.Size(1330, 660)
        Me.Controls.SetChildIndex(Me.TabControl1, 0)
        Me.Controls.SetChildIndex(Me.pnlProgress, 0)
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.tabNotice.ResumeLayout(False)
        Me.RiverPanel2.ResumeLayout(False)
        Me.pnlNoticeParent.ResumeLayout(False)
        Me.pnlNotice.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.pnlNoticeImage.ResumeLayout(False)
        CType(Me.picNoticeImage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.tabCustomerList.ResumeLayout(False)
        Me.RiverPanel1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.tabMemberReq.ResumeLayout(False)
        Me.RiverPanel5.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.Panel10.ResumeLayout(False)
        Me.tabAlbum.ResumeLayout(False)
        Me.RiverPanel3.ResumeLayout(False)
        Me.RiverPanel4.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.tabPushList.ResumeLayout(False)
        Me.RiverPanel6.ResumeLayout(False)
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        Me.Panel12.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
