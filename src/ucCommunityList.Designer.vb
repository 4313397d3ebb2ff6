Partial Class ucCommunityList
    Inherits RenriLia.uc00UserControl

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucCommunityList))
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.tabBizPlan = New System.Windows.Forms.TabPage()
        Me.RiverPanel2 = New RiverControl.RiverPanel()
        Me.lvPlan = New RiverControl.RiverLsitView()
        Me.ColumnHeader18 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader15 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader14 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader19 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader28 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader13 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader9 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader10 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader11 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader12 = New System.Windows.Forms.ColumnHeader()
        Me.UcCalendar1 = New ucCalendar()
        Me.lblNoticeLine = New System.Windows.Forms.Label()
        Me.pnlNoticeParent = New RiverControl.RiverPanel()
        Me.pnlNotice = New System.Windows.Forms.Panel()
        Me.txtNoticeTitle = New System.Windows.Forms.Label()
        Me.txtNoticeText = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.cboPlanCalendarCount = New RiverControl.RiverCombo()
        Me.chkMemberTF = New RiverControl.rcCheckBox()
        Me.rsPlanViewDiv = New RiverControl.rcSwitch()
        Me.chkCompleteTF = New RiverControl.rcCheckBox()
        Me.dtpPlanDate = New RiverControl.rcDateTermSearch()
        Me.chkShareTF = New RiverControl.rcCheckBox()
        Me.btnPlanSearch = New RiverControl.RiverButton()
        Me.txtPlanKeyword = New RiverControl.RiverTextBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.btnBizTemplate = New RiverControl.RiverButtonTop()
        Me.btnPlanPopup = New RiverControl.RiverButtonTop()
        Me.btnPlanPrint = New RiverControl.RiverButtonTop()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.btnPlanExcel = New RiverControl.RiverButtonTop()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.btnNoticeModify = New RiverControl.RiverButtonTop()
        Me.btnPlanRefresh = New RiverControl.RiverButtonTop()
        Me.btnPlanRemove = New RiverControl.RiverButtonTop()
        Me.btnPlanModify = New RiverControl.RiverButtonTop()
        Me.btnPlanAdd = New RiverControl.RiverButtonTop()
        Me.tabBizLog = New System.Windows.Forms.TabPage()
        Me.RiverPanel1 = New RiverControl.RiverPanel()
        Me.lvBizLog = New RiverControl.RiverLsitView()
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader4 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader5 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader6 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader7 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader59 = New System.Windows.Forms.ColumnHeader()
        Me.pnlSearchOption = New System.Windows.Forms.Panel()
        Me.dtpBizLogDate = New RiverControl.rcDateTermSearch()
        Me.btnBizLogSearch = New RiverControl.RiverButton()
        Me.txtBizLogKeyword = New RiverControl.RiverTextBox()
        Me.cboUserName = New RiverControl.RiverCombo()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.btnBizLogConfirm = New RiverControl.RiverButtonTop()
        Me.btnBizLogRefresh = New RiverControl.RiverButtonTop()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.btnBizLogRemove = New RiverControl.RiverButtonTop()
        Me.btnBizLogModify = New RiverControl.RiverButtonTop()
        Me.btnBizLogAdd = New RiverControl.RiverButtonTop()
        Me.btnBizLogExcel = New RiverControl.RiverButtonTop()
        Me.tabStaffAttend = New System.Windows.Forms.TabPage()
        Me.RiverPanel8 = New RiverControl.RiverPanel()
        Me.calStaffAttend = New ucCalendar()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.lvStaffAttend = New RiverControl.RiverLsitView()
        Me.ColumnHeader29 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader30 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader33 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader36 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader43 = New System.Windows.Forms.ColumnHeader()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.dtpAttendDate = New RiverControl.rcDateTermSearch()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.btnStaffAttendExcel = New RiverControl.RiverButtonTop()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.btnStaffAttendRefresh = New RiverControl.RiverButtonTop()
        Me.tabStaffHoliday = New System.Windows.Forms.TabPage()
        Me.RiverPanel10 = New RiverControl.RiverPanel()
        Me.lvStaffHoliday = New RiverControl.RiverLsitView()
        Me.ColumnHeader45 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader57 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader46 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader47 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader48 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader52 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader55 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader56 = New System.Windows.Forms.ColumnHeader()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.dtpHolidayDate = New RiverControl.rcDateTermSearch()
        Me.Panel18 = New System.Windows.Forms.Panel()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.btnHolidayCancel = New RiverControl.RiverButtonTop()
        Me.btnHolidayModify = New RiverControl.RiverButtonTop()
        Me.btnHolidayReq = New RiverControl.RiverButtonTop()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.btnStaffHolidayRefresh = New RiverControl.RiverButtonTop()
        Me.btnStaffHolidayExccel = New RiverControl.RiverButtonTop()
        Me.tabStaffPay = New System.Windows.Forms.TabPage()
        Me.RiverPanel9 = New RiverControl.RiverPanel()
        Me.lvStaffPay = New RiverControl.RiverLsitView()
        Me.ColumnHeader37 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader38 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader39 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader40 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader41 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader42 = New System.Windows.Forms.ColumnHeader()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.dtpStaffPay = New RiverControl.rcDateTermSearch()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.btnStaffPayDetail = New RiverControl.RiverButtonTop()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.btnStaffPayRefresh = New RiverControl.RiverButtonTop()
        Me.btnStaffPayExcel = New RiverControl.RiverButtonTop()
        Me.tabBoard = New System.Windows.Forms.TabPage()
        Me.RiverPanel4 = New RiverControl.RiverPanel()
        Me.lvBoard = New RiverControl.RiverLsitView()
        Me.ColumnHeader49 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader50 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader31 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader54 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader51 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader53 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader32 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader58 = New System.Windows.Forms.ColumnHeader()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lvBoardDiv = New System.Windows.Forms.ListView()
        Me.ColumnHeader34 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader35 = New System.Windows.Forms.ColumnHeader()
        Me.imgConfigType = New System.Windows.Forms.ImageList(Me.components)
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.dtpBoardDate = New RiverControl.rcDateTermSearch()
        Me.chkMyArticleTF = New RiverControl.rcCheckBox()
        Me.btnBoardSearch = New RiverControl.RiverButton()
        Me.txtBoardKeyword = New RiverControl.RiverTextBox()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.btnBoardCategory = New RiverControl.RiverButtonTop()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.btnBoardDetail = New RiverControl.RiverButtonTop()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.btnBoardRefresh = New RiverControl.RiverButtonTop()
        Me.btnBoardRemove = New RiverControl.RiverButtonTop()
        Me.btnBoardModify = New RiverControl.RiverButtonTop()
        Me.btnBoardAdd = New RiverControl.RiverButtonTop()
        Me.tabMemo = New System.Windows.Forms.TabPage()
        Me.RiverPanel3 = New RiverControl.RiverPanel()
        Me.lvMemo = New RiverControl.RiverLsitView()
        Me.ColumnHeader20 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader8 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader21 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader44 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader22 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader23 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader24 = New System.Windows.Forms.ColumnHeader()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.txtMemoContents = New System.Windows.Forms.TextBox()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.cboMemoGroup = New RiverControl.RiverCombo()
        Me.btnMemoSearch = New RiverControl.RiverButton()
        Me.txtMemoKeyword = New RiverControl.RiverTextBox()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.btnMemoGroup = New RiverControl.RiverButtonTop()
        Me.btnMemoRefresh = New RiverControl.RiverButtonTop()
        Me.btnMemoRemove = New RiverControl.RiverButtonTop()
        Me.btnMemoModify = New RiverControl.RiverButtonTop()
        Me.btnMemoAdd = New RiverControl.RiverButtonTop()
        Me.btnMemoExcel = New RiverControl.RiverButtonTop()
        Me.tabBell = New System.Windows.Forms.TabPage()
        Me.RiverPanel5 = New RiverControl.RiverPanel()
        Me.RiverPanel6 = New RiverControl.RiverPanel()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.lvSun = New RiverControl.RiverLsitView()
        Me.chSun = New System.Windows.Forms.ColumnHeader()
        Me.imgBell = New System.Windows.Forms.ImageList(Me.components)
        Me.lvWed = New RiverControl.RiverLsitView()
        Me.chWed = New System.Windows.Forms.ColumnHeader()
        Me.lvTue = New RiverControl.RiverLsitView()
        Me.chTue = New System.Windows.Forms.ColumnHeader()
        Me.lvMon = New RiverControl.RiverLsitView()
        Me.chMon = New System.Windows.Forms.ColumnHeader()
        Me.lvFri = New RiverControl.RiverLsitView()
        Me.chFri = New System.Windows.Forms.ColumnHeader()
        Me.lvThu = New RiverControl.RiverLsitView()
        Me.chThu = New System.Windows.Forms.ColumnHeader()
        Me.lblSun = New System.Windows.Forms.Label()
        Me.lblMon = New System.Windows.Forms.Label()
        Me.lblTue = New System.Windows.Forms.Label()
        Me.lblWed = New System.Windows.Forms.Label()
        Me.lblThu = New System.Windows.Forms.Label()
        Me.lblFri = New System.Windows.Forms.Label()
        Me.lblSat = New System.Windows.Forms.Label()
        Me.lvSat = New RiverControl.RiverLsitView()
        Me.chSat = New System.Windows.Forms.ColumnHeader()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.btnTimeTableStop = New RiverControl.RiverButton()
        Me.btnTimeTableStart = New RiverControl.RiverButton()
        Me.txtTimeDivName = New RiverControl.RiverTextBox()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.btnTimeTableInit = New RiverControl.RiverButtonTop()
        Me.btnBellTypeList = New RiverControl.RiverButtonTop()
        Me.btnTimeTableAdd = New RiverControl.RiverButtonTop()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.btnTimeDivList = New RiverControl.RiverButtonTop()
        Me.btnTimeTableRefresh = New RiverControl.RiverButtonTop()
        Me.btnTimeTableRemove = New RiverControl.RiverButtonTop()
        Me.btnTimeTableModify = New RiverControl.RiverButtonTop()
        Me.btnTimeTableAddMulti = New RiverControl.RiverButtonTop()
        Me.imgNew = New System.Windows.Forms.ImageList(Me.components)
        Me.imgAttend = New System.Windows.Forms.ImageList(Me.components)
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.Label1 = New System.Windows.Forms.Label()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.tabBizPlan.SuspendLayout()
        Me.RiverPanel2.SuspendLayout()
        Me.pnlNoticeParent.SuspendLayout()
        Me.pnlNotice.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.tabBizLog.SuspendLayout()
        Me.RiverPanel1.SuspendLayout()
        Me.pnlSearchOption.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.tabStaffAttend.SuspendLayout()
        Me.RiverPanel8.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.Panel15.SuspendLayout()
        Me.tabStaffHoliday.SuspendLayout()
        Me.RiverPanel10.SuspendLayout()
        Me.Panel17.SuspendLayout()
        Me.Panel18.SuspendLayout()
        Me.tabStaffPay.SuspendLayout()
        Me.RiverPanel9.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.Panel16.SuspendLayout()
        Me.tabBoard.SuspendLayout()
        Me.RiverPanel4.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.tabMemo.SuspendLayout()
        Me.RiverPanel3.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.tabBell.SuspendLayout()
        Me.RiverPanel5.SuspendLayout()
        Me.RiverPanel6.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.tabBizPlan)
        Me.TabControl1.Controls.Add(Me.tabBizLog)
        Me.TabControl1.Controls.Add(Me.tabStaffAttend)
        Me.TabControl1.Controls.Add(Me.tabStaffHoliday)
        Me.TabControl1.Controls.Add(Me.tabStaffPay)
        Me.TabControl1.Controls.Add(Me.tabBoard)
        Me.TabControl1.Controls.Add(Me.tabMemo)
        Me.TabControl1.Controls.Add(Me.tabBell)
        Me.TabControl1.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.TabControl1.ImageList = Me.imgNew
        Me.TabControl1.Location = New System.Drawing.Point(-1, -1)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.Padding = New System.Drawing.Point(12, 8)
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1204, 603)
        Me.TabControl1.TabIndex = 0
        '
        'tabBizPlan
        '
        Me.tabBizPlan.BackColor = System.Drawing.Color.FromArgb(249, 249, 249)
        Me.tabBizPlan.Controls.Add(Me.RiverPanel2)
        Me.tabBizPlan.Location = New System.Drawing.Point(4, 34)
        Me.tabBizPlan.Margin = New System.Windows.Forms.Padding(0)
        Me.tabBizPlan.Name = "tabBizPlan"
        Me.tabBizPlan.Padding = New System.Windows.Forms.Padding(5, 7, 7, 6)
        Me.tabBizPlan.Size = New System.Drawing.Size(1196, 565)
        Me.tabBizPlan.TabIndex = 5
        Me.tabBizPlan.Text = "회사일정"
        '
        'RiverPanel2
        '
        Me.RiverPanel2.Controls.Add(Me.lvPlan)
        Me.RiverPanel2.Controls.Add(Me.UcCalendar1)
        Me.RiverPanel2.Controls.Add(Me.lblNoticeLine)
        Me.RiverPanel2.Controls.Add(Me.pnlNoticeParent)
        Me.RiverPanel2.Controls.Add(Me.Panel2)
        Me.RiverPanel2.Controls.Add(Me.Panel3)
        Me.RiverPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RiverPanel2.fnSetDiameter = 0
        Me.RiverPanel2.fnSetGradientColor = System.Drawing.Color.FromArgb(246, 245, 242)
        Me.RiverPanel2.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.RiverPanel2.fnSetOutLineColor = System.Drawing.Color.FromArgb(180, 180, 180)
        Me.RiverPanel2.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.RiverPanel2.Location = New System.Drawing.Point(5, 7)
        Me.RiverPanel2.Name = "RiverPanel2"
        Me.RiverPanel2.Padding = New System.Windows.Forms.Padding(1)
        Me.RiverPanel2.Size = New System.Drawing.Size(1184, 552)
        Me.RiverPanel2.TabIndex = 2
        '
        'lvPlan
        '
        Me.lvPlan.AllowColumnReorder = True
        Me.lvPlan.AutoNoResult = False
        Me.lvPlan.AutoSort = True
        Me.lvPlan.AutoSortEndUpdate = True
        Me.lvPlan.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lvPlan.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader18, Me.ColumnHeader15, Me.ColumnHeader14, Me.ColumnHeader19, Me.ColumnHeader28, Me.ColumnHeader13, Me.ColumnHeader9, Me.ColumnHeader10, Me.ColumnHeader11, Me.ColumnHeader12})
        Me.lvPlan.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lvPlan.fnSetColumnSizeSaveTF = True
        Me.lvPlan.fnSetCopyTF = True
        Me.lvPlan.fnSetDelTF = True
        Me.lvPlan.fnUseFilterTF = False
        Me.lvPlan.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lvPlan.FullRowSelect = True
        Me.lvPlan.GridLines = True
        Me.lvPlan.HideSelection = False
        Me.lvPlan.Location = New System.Drawing.Point(1, 89)
        Me.lvPlan.MultiSelect = False
        Me.lvPlan.Name = "lvPlan"
        Me.lvPlan.Size = New System.Drawing.Size(869, 462)
        Me.lvPlan.TabIndex = 32
        Me.lvPlan.UseCompatibleStateImageBehavior = False
        Me.lvPlan.View = System.Windows.Forms.View.Details
        Me.lvPlan.Visible = False
        '
        'ColumnHeader18
        '
        Me.ColumnHeader18.Text = "일정"
        Me.ColumnHeader18.Width = 100
        '
        'ColumnHeader15
        '
        Me.ColumnHeader15.Text = "요일"
        Me.ColumnHeader15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader15.Width = 40
        '
        'ColumnHeader14
        '
        Me.ColumnHeader14.Text = "시간"
        Me.ColumnHeader14.Width = 80
        '
        'ColumnHeader19
        '
        Me.ColumnHeader19.Text = "제목"
        Me.ColumnHeader19.Width = 240
        '
        'ColumnHeader28
        '
        Me.ColumnHeader28.Text = "장소"
        Me.ColumnHeader28.Width = 100
        '
        'ColumnHeader13
        '
        Me.ColumnHeader13.Text = "대상"
        Me.ColumnHeader13.Width = 100
        '
        'ColumnHeader9
        '
        Me.ColumnHeader9.Text = "메모"
        Me.ColumnHeader9.Width = 300
        '
        'ColumnHeader10
        '
        Me.ColumnHeader10.Text = "중요"
        Me.ColumnHeader10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ColumnHeader11
        '
        Me.ColumnHeader11.Text = "완료"
        Me.ColumnHeader11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ColumnHeader12
        '
        Me.ColumnHeader12.Text = "작성자"
        Me.ColumnHeader12.Width = 100
        '
        'UcCalendar1
        '
        Me.UcCalendar1.BackColor = System.Drawing.Color.White
        Me.UcCalendar1.Cursor = System.Windows.Forms.Cursors.Default
        Me.UcCalendar1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UcCalendar1.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.UcCalendar1.Location = New System.Drawing.Point(1, 89)
        Me.UcCalendar1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.UcCalendar1.Name = "UcCalendar1"
        Me.UcCalendar1.Size = New System.Drawing.Size(869, 462)
        Me.UcCalendar1.TabIndex = 54
        '
        'lblNoticeLine
        '
        Me.lblNoticeLine.BackColor = System.Drawing.Color.FromArgb(180, 180, 180)
        Me.lblNoticeLine.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblNoticeLine.Location = New System.Drawing.Point(870, 89)
        Me.lblNoticeLine.Name = "lblNoticeLine"
        Me.lblNoticeLine.Size = New System.Drawing.Size(1, 462)
        Me.lblNoticeLine.TabIndex = 34
        '
        'pnlNoticeParent
        '
        Me.pnlNoticeParent.Controls.Add(Me.pnlNotice)
        Me.pnlNoticeParent.Dock = System.Windows.Forms.DockStyle.Right
        Me.pnlNoticeParent.fnSetDiameter = 0
        Me.pnlNoticeParent.fnSetGradientColor = System.Drawing.Color.FromArgb(246, 245, 242)
        Me.pnlNoticeParent.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.pnlNoticeParent.fnSetOutLineColor = System.Drawing.Color.FromArgb(180, 180, 180)
        Me.pnlNoticeParent.Location = New System.Drawing.Point(871, 89)
        Me.pnlNoticeParent.Name = "pnlNoticeParent"
        Me.pnlNoticeParent.Size = New System.Drawing.Size(312, 462)
        Me.pnlNoticeParent.TabIndex = 33
        '
        'pnlNotice
        '
        Me.pnlNotice.BackColor = System.Drawing.SystemColors.Info
        Me.pnlNotice.Controls.Add(Me.txtNoticeTitle)
        Me.pnlNotice.Controls.Add(Me.txtNoticeText)
        Me.pnlNotice.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlNotice.Location = New System.Drawing.Point(0, 0)
        Me.pnlNotice.Name = "pnlNotice"
        Me.pnlNotice.Size = New System.Drawing.Size(312, 462)
        Me.pnlNotice.TabIndex = 0
        '
        'txtNoticeTitle
        '
        Me.txtNoticeTitle.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtNoticeTitle.Dock = System.Windows.Forms.DockStyle.Top
        Me.txtNoticeTitle.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtNoticeTitle.Location = New System.Drawing.Point(0, 0)
        Me.txtNoticeTitle.Name = "txtNoticeTitle"
        Me.txtNoticeTitle.Size = New System.Drawing.Size(312, 32)
        Me.txtNoticeTitle.TabIndex = 1
        Me.txtNoticeTitle.Text = " 공지사항"
        Me.txtNoticeTitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtNoticeText
        '
        Me.txtNoticeText.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNoticeText.Font = New System.Drawing.Font("맑은 고딕", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtNoticeText.Location = New System.Drawing.Point(8, 40)
        Me.txtNoticeText.Name = "txtNoticeText"
        Me.txtNoticeText.Size = New System.Drawing.Size(298, 416)
        Me.txtNoticeText.TabIndex = 0
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.BackgroundImage = My.Resources.Resources.tab_search
        Me.Panel2.Controls.Add(Me.cboPlanCalendarCount)
        Me.Panel2.Controls.Add(Me.chkMemberTF)
        Me.Panel2.Controls.Add(Me.rsPlanViewDiv)
        Me.Panel2.Controls.Add(Me.chkCompleteTF)
        Me.Panel2.Controls.Add(Me.dtpPlanDate)
        Me.Panel2.Controls.Add(Me.chkShareTF)
        Me.Panel2.Controls.Add(Me.btnPlanSearch)
        Me.Panel2.Controls.Add(Me.txtPlanKeyword)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(1, 49)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1182, 40)
        Me.Panel2.TabIndex = 1
        '
        'cboPlanCalendarCount
        '
        Me.cboPlanCalendarCount.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboPlanCalendarCount.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPlanCalendarCount.fnSetDefaultTextColor = True
        Me.cboPlanCalendarCount.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboPlanCalendarCount.ItemHeight = 19
        Me.cboPlanCalendarCount.Location = New System.Drawing.Point(448, 8)
        Me.cboPlanCalendarCount.Name = "cboPlanCalendarCount"
        Me.cboPlanCalendarCount.Size = New System.Drawing.Size(120, 25)
        Me.cboPlanCalendarCount.TabIndex = 16
        '
        'chkMemberTF
        '
        Me.chkMemberTF.BackColor = System.Drawing.Color.Transparent
        Me.chkMemberTF.Checked = True
        Me.chkMemberTF.EventEnabled = True
        Me.chkMemberTF.fnGetText = "회원 일정 표시"
        Me.chkMemberTF.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkMemberTF.Location = New System.Drawing.Point(912, 8)
        Me.chkMemberTF.Name = "chkMemberTF"
        Me.chkMemberTF.Size = New System.Drawing.Size(128, 24)
        Me.chkMemberTF.TabIndex = 15
        '
        'rsPlanViewDiv
        '
        Me.rsPlanViewDiv.BackColor = System.Drawing.Color.Transparent
        Me.rsPlanViewDiv.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.rsPlanViewDiv.Checked = True
        Me.rsPlanViewDiv.fn3rdStatus = False
        Me.rsPlanViewDiv.fnChecked = True
        Me.rsPlanViewDiv.fnSelected = 0
        Me.rsPlanViewDiv.fnSet3rdText = "Center"
        Me.rsPlanViewDiv.fnSet3rdValue = "1"
        Me.rsPlanViewDiv.fnSetOffText = "목록보기"
        Me.rsPlanViewDiv.fnSetOffValue = "2"
        Me.rsPlanViewDiv.fnSetOnText = "달력보기"
        Me.rsPlanViewDiv.fnSetOnValue = "0"
        Me.rsPlanViewDiv.Location = New System.Drawing.Point(8, 8)
        Me.rsPlanViewDiv.Name = "rsPlanViewDiv"
        Me.rsPlanViewDiv.Selected = 0
        Me.rsPlanViewDiv.Size = New System.Drawing.Size(128, 24)
        Me.rsPlanViewDiv.TabIndex = 14
        '
        'chkCompleteTF
        '
        Me.chkCompleteTF.BackColor = System.Drawing.Color.Transparent
        Me.chkCompleteTF.Checked = True
        Me.chkCompleteTF.EventEnabled = True
        Me.chkCompleteTF.fnGetText = "완료 일정 표시"
        Me.chkCompleteTF.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkCompleteTF.Location = New System.Drawing.Point(1048, 8)
        Me.chkCompleteTF.Name = "chkCompleteTF"
        Me.chkCompleteTF.Size = New System.Drawing.Size(128, 24)
        Me.chkCompleteTF.TabIndex = 5
        '
        'dtpPlanDate
        '
        Me.dtpPlanDate.BackColor = System.Drawing.Color.White
        Me.dtpPlanDate.fnSetFastDateView = True
        Me.dtpPlanDate.fnSetViewMode = RiverControl.rcDateTermSearch.ViewMode.Month
        Me.dtpPlanDate.Location = New System.Drawing.Point(144, 8)
        Me.dtpPlanDate.Name = "dtpPlanDate"
        Me.dtpPlanDate.Size = New System.Drawing.Size(304, 25)
        Me.dtpPlanDate.TabIndex = 4
        '
        'chkShareTF
        '
        Me.chkShareTF.BackColor = System.Drawing.Color.Transparent
        Me.chkShareTF.Checked = False
        Me.chkShareTF.EventEnabled = True
        Me.chkShareTF.fnGetText = "내 일정만 표시"
        Me.chkShareTF.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkShareTF.Location = New System.Drawing.Point(776, 8)
        Me.chkShareTF.Name = "chkShareTF"
        Me.chkShareTF.Size = New System.Drawing.Size(128, 24)
        Me.chkShareTF.TabIndex = 3
        '
        'btnPlanSearch
        '
        Me.btnPlanSearch.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnPlanSearch.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnPlanSearch.ForeColor = System.Drawing.Color.Black
        Me.btnPlanSearch.Image = My.Resources.Resources.magnifier
        Me.btnPlanSearch.Location = New System.Drawing.Point(704, 8)
        Me.btnPlanSearch.Name = "btnPlanSearch"
        Me.btnPlanSearch.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Flat
        Me.btnPlanSearch.SetFlatColorClick = System.Drawing.Color.FromArgb(29, 99, 164)
        Me.btnPlanSearch.SetFlatColorNormal = System.Drawing.Color.FromArgb(42, 42, 42)
        Me.btnPlanSearch.SetFlatColorOutline = System.Drawing.Color.FromArgb(204, 204, 204)
        Me.btnPlanSearch.SetFlatColorOver = System.Drawing.Color.FromArgb(70, 146, 216)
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
        Me.btnPlanSearch.TabIndex = 2
        Me.btnPlanSearch.Text = "찾기"
        Me.btnPlanSearch.UseVisualStyleBackColor = False
        '
        'txtPlanKeyword
        '
        Me.txtPlanKeyword.BackColor = System.Drawing.Color.White
        Me.txtPlanKeyword.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtPlanKeyword.ForeColor = System.Drawing.Color.Black
        Me.txtPlanKeyword.Location = New System.Drawing.Point(576, 8)
        Me.txtPlanKeyword.MaxLength = 40
        Me.txtPlanKeyword.Name = "txtPlanKeyword"
        Me.txtPlanKeyword.SetBackColor = System.Drawing.Color.White
        Me.txtPlanKeyword.SetBackColorChange = True
        Me.txtPlanKeyword.SetEnterToTabTF = False
        Me.txtPlanKeyword.SetForeColor = System.Drawing.Color.Black
        Me.txtPlanKeyword.SetInputAutoComma = False
        Me.txtPlanKeyword.SetInputDecimalPoint = False
        Me.txtPlanKeyword.SetInputMinus = False
        Me.txtPlanKeyword.SetInputNumber = False
        Me.txtPlanKeyword.SetInputPlus = False
        Me.txtPlanKeyword.Size = New System.Drawing.Size(120, 25)
        Me.txtPlanKeyword.TabIndex = 1
        Me.txtPlanKeyword.TextDefault = "검색어"
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel3.BackgroundImage = My.Resources.Resources.back_buttons
        Me.Panel3.Controls.Add(Me.btnBizTemplate)
        Me.Panel3.Controls.Add(Me.btnPlanPopup)
        Me.Panel3.Controls.Add(Me.btnPlanPrint)
        Me.Panel3.Controls.Add(Me.Label12)
        Me.Panel3.Controls.Add(Me.btnPlanExcel)
        Me.Panel3.Controls.Add(Me.Label11)
        Me.Panel3.Controls.Add(Me.Label3)
        Me.Panel3.Controls.Add(Me.btnNoticeModify)
        Me.Panel3.Controls.Add(Me.btnPlanRefresh)
        Me.Panel3.Controls.Add(Me.btnPlanRemove)
        Me.Panel3.Controls.Add(Me.btnPlanModify)
        Me.Panel3.Controls.Add(Me.btnPlanAdd)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(1, 1)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1182, 48)
        Me.Panel3.TabIndex = 0
        '
        'btnBizTemplate
        '
        Me.btnBizTemplate.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Sub
        Me.btnBizTemplate.fnHelpButton = False
        Me.btnBizTemplate.fnRightPadding = 0
        Me.btnBizTemplate.fnSoftButton = True
        Me.btnBizTemplate.Location = New System.Drawing.Point(576, 8)
        Me.btnBizTemplate.Name = "btnBizTemplate"
        Me.btnBizTemplate.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Normal
        Me.btnBizTemplate.SetFlatColorClick = System.Drawing.Color.FromArgb(29, 99, 164)
        Me.btnBizTemplate.SetFlatColorNormal = System.Drawing.Color.FromArgb(42, 42, 42)
        Me.btnBizTemplate.SetFlatColorOutline = System.Drawing.Color.FromArgb(204, 204, 204)
        Me.btnBizTemplate.SetFlatColorOver = System.Drawing.Color.FromArgb(70, 146, 216)
        Me.btnBizTemplate.SetFocusMark = True
        Me.btnBizTemplate.SetImageXGap = 0
        Me.btnBizTemplate.SetImageYGap = 0
        Me.btnBizTemplate.SetLeftRounding = True
        Me.btnBizTemplate.SetOnOff = True
        Me.btnBizTemplate.SetRightRounding = True
        Me.btnBizTemplate.SetSubTextMode = False
        Me.btnBizTemplate.SetXGap = 0
        Me.btnBizTemplate.SetYGap = 0
        Me.btnBizTemplate.Size = New System.Drawing.Size(72, 32)
        Me.btnBizTemplate.TabIndex = 13
        Me.btnBizTemplate.Text = "입력 양식"
        '
        'btnPlanPopup
        '
        Me.btnPlanPopup.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Main
        Me.btnPlanPopup.fnHelpButton = False
        Me.btnPlanPopup.fnRightPadding = 0
        Me.btnPlanPopup.fnSoftButton = True
        Me.btnPlanPopup.Location = New System.Drawing.Point(440, 8)
        Me.btnPlanPopup.Name = "btnPlanPopup"
        Me.btnPlanPopup.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Normal
        Me.btnPlanPopup.SetFlatColorClick = System.Drawing.Color.FromArgb(29, 99, 164)
        Me.btnPlanPopup.SetFlatColorNormal = System.Drawing.Color.FromArgb(42, 42, 42)
        Me.btnPlanPopup.SetFlatColorOutline = System.Drawing.Color.FromArgb(204, 204, 204)
        Me.btnPlanPopup.SetFlatColorOver = System.Drawing.Color.FromArgb(70, 146, 216)
        Me.btnPlanPopup.SetFocusMark = True
        Me.btnPlanPopup.SetImageXGap = 0
        Me.btnPlanPopup.SetImageYGap = 0
        Me.btnPlanPopup.SetLeftRounding = True
        Me.btnPlanPopup.SetOnOff = True
        Me.btnPlanPopup.SetRightRounding = True
        Me.btnPlanPopup.SetSubTextMode = False
        Me.btnPlanPopup.SetXGap = 0
        Me.btnPlanPopup.SetYGap = 0
        Me.btnPlanPopup.Size = New System.Drawing.Size(112, 32)
        Me.btnPlanPopup.TabIndex = 12
        Me.btnPlanPopup.Text = "알림창 띄우기"
        '
        'btnPlanPrint
        '
        Me.btnPlanPrint.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Sub
        Me.btnPlanPrint.fnHelpButton = False
        Me.btnPlanPrint.fnRightPadding = 0
        Me.btnPlanPrint.fnSoftButton = True
        Me.btnPlanPrint.Location = New System.Drawing.Point(736, 8)
        Me.btnPlanPrint.Name = "btnPlanPrint"
        Me.btnPlanPrint.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Normal
        Me.btnPlanPrint.SetFlatColorClick = System.Drawing.Color.FromArgb(29, 99, 164)
        Me.btnPlanPrint.SetFlatColorNormal = System.Drawing.Color.FromArgb(42, 42, 42)
        Me.btnPlanPrint.SetFlatColorOutline = System.Drawing.Color.FromArgb(204, 204, 204)
        Me.btnPlanPrint.SetFlatColorOver = System.Drawing.Color.FromArgb(70, 146, 216)
        Me.btnPlanPrint.SetFocusMark = True
        Me.btnPlanPrint.SetImageXGap = 0
        Me.btnPlanPrint.SetImageYGap = 0
        Me.btnPlanPrint.SetLeftRounding = True
        Me.btnPlanPrint.SetOnOff = True
        Me.btnPlanPrint.SetRightRounding = True
        Me.btnPlanPrint.SetSubTextMode = False
        Me.btnPlanPrint.SetXGap = 0
        Me.btnPlanPrint.SetYGap = 0
        Me.btnPlanPrint.Size = New System.Drawing.Size(72, 32)
        Me.btnPlanPrint.TabIndex = 11
        Me.btnPlanPrint.Text = "출력"
        '
        'Label12
        '
        Me.Label12.Image = CType(resources.GetObject("Label12.Image"), System.Drawing.Image)
        Me.Label12.Location = New System.Drawing.Point(560, 8)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(8, 32)
        Me.Label12.TabIndex = 9
        '
        'btnPlanExcel
        '
        Me.btnPlanExcel.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Sub
        Me.btnPlanExcel.fnHelpButton = False
        Me.btnPlanExcel.fnRightPadding = 0
        Me.btnPlanExcel.fnSoftButton = True
        Me.btnPlanExcel.Location = New System.Drawing.Point(656, 8)
        Me.btnPlanExcel.Name = "btnPlanExcel"
        Me.btnPlanExcel.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Normal
        Me.btnPlanExcel.SetFlatColorClick = System.Drawing.Color.FromArgb(29, 99, 164)
        Me.btnPlanExcel.SetFlatColorNormal = System.Drawing.Color.FromArgb(42, 42, 42)
        Me.btnPlanExcel.SetFlatColorOutline = System.Drawing.Color.FromArgb(204, 204, 204)
        Me.btnPlanExcel.SetFlatColorOver = System.Drawing.Color.FromArgb(70, 146, 216)
        Me.btnPlanExcel.SetFocusMark = True
        Me.btnPlanExcel.SetImageXGap = 0
        Me.btnPlanExcel.SetImageYGap = 0
        Me.btnPlanExcel.SetLeftRounding = True
        Me.btnPlanExcel.SetOnOff = True
        Me.btnPlanExcel.SetRightRounding = True
        Me.btnPlanExcel.SetSubTextMode = False
        Me.btnPlanExcel.SetXGap = 0
        Me.btnPlanExcel.SetYGap = 0
        Me.btnPlanExcel.Size = New System.Drawing.Size(72, 32)
        Me.btnPlanExcel.TabIndex = 10
        Me.btnPlanExcel.Text = "엑셀"
        '
        'Label11
        '
        Me.Label11.Image = CType(resources.GetObject("Label11.Image"), System.Drawing.Image)
        Me.Label11.Location = New System.Drawing.Point(48, 8)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(8, 32)
        Me.Label11.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.Image = CType(resources.GetObject("Label3.Image"), System.Drawing.Image)
        Me.Label3.Location = New System.Drawing.Point(304, 8)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(8, 32)
        Me.Label3.TabIndex = 5
        '
        'btnNoticeModify
        '
        Me.btnNoticeModify.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Main
        Me.btnNoticeModify.fnHelpButton = False
        Me.btnNoticeModify.fnRightPadding = 0
        Me.btnNoticeModify.fnSoftButton = True
        Me.btnNoticeModify.Location = New System.Drawing.Point(320, 8)
        Me.btnNoticeModify.Name = "btnNoticeModify"
        Me.btnNoticeModify.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Normal
        Me.btnNoticeModify.SetFlatColorClick = System.Drawing.Color.FromArgb(29, 99, 164)
        Me.btnNoticeModify.SetFlatColorNormal = System.Drawing.Color.FromArgb(42, 42, 42)
        Me.btnNoticeModify.SetFlatColorOutline = System.Drawing.Color.FromArgb(204, 204, 204)
        Me.btnNoticeModify.SetFlatColorOver = System.Drawing.Color.FromArgb(70, 146, 216)
        Me.btnNoticeModify.SetFocusMark = True
        Me.btnNoticeModify.SetImageXGap = 0
        Me.btnNoticeModify.SetImageYGap = 0
        Me.btnNoticeModify.SetLeftRounding = True
        Me.btnNoticeModify.SetOnOff = True
        Me.btnNoticeModify.SetRightRounding = True
        Me.btnNoticeModify.SetSubTextMode = False
        Me.btnNoticeModify.SetXGap = 0
        Me.btnNoticeModify.SetYGap = 0
        Me.btnNoticeModify.Size = New System.Drawing.Size(112, 32)
        Me.btnNoticeModify.TabIndex = 6
        Me.btnNoticeModify.Text = "공지사항 수정"
        '
        'btnPlanRefresh
        '
        Me.btnPlanRefresh.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Icon
        Me.btnPlanRefresh.fnHelpButton = False
        Me.btnPlanRefresh.fnRightPadding = 0
        Me.btnPlanRefresh.fnSoftButton = True
        Me.btnPlanRefresh.Image = My.Resources.Resources.arrow_refresh
        Me.btnPlanRefresh.Location = New System.Drawing.Point(8, 8)
        Me.btnPlanRefresh.Name = "btnPlanRefresh"
        Me.btnPlanRefresh.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Normal
        Me.btnPlanRefresh.SetFlatColorClick = System.Drawing.Color.FromArgb(29, 99, 164)
        Me.btnPlanRefresh.SetFlatColorNormal = System.Drawing.Color.FromArgb(42, 42, 42)
        Me.btnPlanRefresh.SetFlatColorOutline = System.Drawing.Color.FromArgb(204, 204, 204)
        Me.btnPlanRefresh.SetFlatColorOver = System.Drawing.Color.FromArgb(70, 146, 216)
        Me.btnPlanRefresh.SetFocusMark = True
        Me.btnPlanRefresh.SetImageXGap = 0
        Me.btnPlanRefresh.SetImageYGap = 0
        Me.btnPlanRefresh.SetLeftRounding = True
        Me.btnPlanRefresh.SetOnOff = True
        Me.btnPlanRefresh.SetRightRounding = True
        Me.btnPlanRefresh.SetSubTextMode = False
        Me.btnPlanRefresh.SetXGap = 0
        Me.btnPlanRefresh.SetYGap = 0
        Me.btnPlanRefresh.Size = New System.Drawing.Size(32, 32)
        Me.btnPlanRefresh.TabIndex = 0
        Me.btnPlanRefresh.Text = " "
        '
        'btnPlanRemove
        '
        Me.btnPlanRemove.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Basic
        Me.btnPlanRemove.fnHelpButton = False
        Me.btnPlanRemove.fnRightPadding = 0
        Me.btnPlanRemove.fnSoftButton = True
        Me.btnPlanRemove.Location = New System.Drawing.Point(224, 8)
        Me.btnPlanRemove.Name = "btnPlanRemove"
        Me.btnPlanRemove.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Normal
        Me.btnPlanRemove.SetFlatColorClick = System.Drawing.Color.FromArgb(29, 99, 164)
        Me.btnPlanRemove.SetFlatColorNormal = System.Drawing.Color.FromArgb(42, 42, 42)
        Me.btnPlanRemove.SetFlatColorOutline = System.Drawing.Color.FromArgb(204, 204, 204)
        Me.btnPlanRemove.SetFlatColorOver = System.Drawing.Color.FromArgb(70, 146, 216)
        Me.btnPlanRemove.SetFocusMark = True
        Me.btnPlanRemove.SetImageXGap = 0
        Me.btnPlanRemove.SetImageYGap = 0
        Me.btnPlanRemove.SetLeftRounding = True
        Me.btnPlanRemove.SetOnOff = True
        Me.btnPlanRemove.SetRightRounding = True
        Me.btnPlanRemove.SetSubTextMode = False
        Me.btnPlanRemove.SetXGap = 0
        Me.btnPlanRemove.SetYGap = 0
        Me.btnPlanRemove.Size = New System.Drawing.Size(72, 32)
        Me.btnPlanRemove.TabIndex = 4
        Me.btnPlanRemove.Text = "삭제"
        '
        'btnPlanModify
        '
        Me.btnPlanModify.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Basic
        Me.btnPlanModify.fnHelpButton = False
        Me.btnPlanModify.fnRightPadding = 0
        Me.btnPlanModify.fnSoftButton = True
        Me.btnPlanModify.Location = New System.Drawing.Point(144, 8)
        Me.btnPlanModify.Name = "btnPlanModify"
        Me.btnPlanModify.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Normal
        Me.btnPlanModify.SetFlatColorClick = System.Drawing.Color.FromArgb(29, 99, 164)
        Me.btnPlanModify.SetFlatColorNormal = System.Drawing.Color.FromArgb(42, 42, 42)
        Me.btnPlanModify.SetFlatColorOutline = System.Drawing.Color.FromArgb(204, 204, 204)
        Me.btnPlanModify.SetFlatColorOver = System.Drawing.Color.FromArgb(70, 146, 216)
        Me.btnPlanModify.SetFocusMark = True
        Me.btnPlanModify.SetImageXGap = 0
        Me.btnPlanModify.SetImageYGap = 0
        Me.btnPlanModify.SetLeftRounding = True
        Me.btnPlanModify.SetOnOff = True
        Me.btnPlanModify.SetRightRounding = True
        Me.btnPlanModify.SetSubTextMode = False
        Me.btnPlanModify.SetXGap = 0
        Me.btnPlanModify.SetYGap = 0
        Me.btnPlanModify.Size = New System.Drawing.Size(72, 32)
        Me.btnPlanModify.TabIndex = 3
        Me.btnPlanModify.Text = "수정"
        '
        'btnPlanAdd
        '
        Me.btnPlanAdd.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Basic
        Me.btnPlanAdd.fnHelpButton = False
        Me.btnPlanAdd.fnRightPadding = 0
        Me.btnPlanAdd.fnSoftButton = True
        Me.btnPlanAdd.Location = New System.Drawing.Point(64, 8)
        Me.btnPlanAdd.Name = "btnPlanAdd"
        Me.btnPlanAdd.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Normal
        Me.btnPlanAdd.SetFlatColorClick = System.Drawing.Color.FromArgb(29, 99, 164)
        Me.btnPlanAdd.SetFlatColorNormal = System.Drawing.Color.FromArgb(42, 42, 42)
        Me.btnPlanAdd.SetFlatColorOutline = System.Drawing.Color.FromArgb(204, 204, 204)
        Me.btnPlanAdd.SetFlatColorOver = System.Drawing.Color.FromArgb(70, 146, 216)
        Me.btnPlanAdd.SetFocusMark = True
        Me.btnPlanAdd.SetImageXGap = 0
        Me.btnPlanAdd.SetImageYGap = 0
        Me.btnPlanAdd.SetLeftRounding = True
        Me.btnPlanAdd.SetOnOff = True
        Me.btnPlanAdd.SetRightRounding = True
        Me.btnPlanAdd.SetSubTextMode = False
        Me.btnPlanAdd.SetXGap = 0
        Me.btnPlanAdd.SetYGap = 0
        Me.btnPlanAdd.Size = New System.Drawing.Size(72, 32)
        Me.btnPlanAdd.TabIndex = 2
        Me.btnPlanAdd.Text = "새 일정"
        '
        'tabBizLog
        '
        Me.tabBizLog.BackColor = System.Drawing.Color.FromArgb(249, 249, 249)
        Me.tabBizLog.Controls.Add(Me.RiverPanel1)
        Me.tabBizLog.Location = New System.Drawing.Point(4, 34)
        Me.tabBizLog.Margin = New System.Windows.Forms.Padding(0)
        Me.tabBizLog.Name = "tabBizLog"
        Me.tabBizLog.Padding = New System.Windows.Forms.Padding(5, 7, 7, 6)
        Me.tabBizLog.Size = New System.Drawing.Size(1196, 565)
        Me.tabBizLog.TabIndex = 0
        Me.tabBizLog.Text = "업무일지"
        '
        'RiverPanel1
        '
        Me.RiverPanel1.Controls.Add(Me.lvBizLog)
        Me.RiverPanel1.Controls.Add(Me.pnlSearchOption)
        Me.RiverPanel1.Controls.Add(Me.Panel1)
        Me.RiverPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RiverPanel1.fnSetDiameter = 0
        Me.RiverPanel1.fnSetGradientColor = System.Drawing.Color.FromArgb(246, 245, 242)
        Me.RiverPanel1.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.RiverPanel1.fnSetOutLineColor = System.Drawing.Color.FromArgb(180, 180, 180)
        Me.RiverPanel1.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.RiverPanel1.Location = New System.Drawing.Point(5, 7)
        Me.RiverPanel1.Name = "RiverPanel1"
        Me.RiverPanel1.Padding = New System.Windows.Forms.Padding(1)
        Me.RiverPanel1.Size = New System.Drawing.Size(1184, 552)
        Me.RiverPanel1.TabIndex = 0
        '
        'lvBizLog
        '
        Me.lvBizLog.AllowColumnReorder = True
        Me.lvBizLog.AutoNoResult = True
        Me.lvBizLog.AutoSort = True
        Me.lvBizLog.AutoSortEndUpdate = True
        Me.lvBizLog.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lvBizLog.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4, Me.ColumnHeader5, Me.ColumnHeader6, Me.ColumnHeader7, Me.ColumnHeader59})
        Me.lvBizLog.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lvBizLog.fnSetColumnSizeSaveTF = True
        Me.lvBizLog.fnSetCopyTF = True
        Me.lvBizLog.fnSetDelTF = True
        Me.lvBizLog.fnUseFilterTF = False
        Me.lvBizLog.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lvBizLog.FullRowSelect = True
        Me.lvBizLog.GridLines = True
        Me.lvBizLog.HideSelection = False
        Me.lvBizLog.Location = New System.Drawing.Point(1, 89)
        Me.lvBizLog.Name = "lvBizLog"
        Me.lvBizLog.Size = New System.Drawing.Size(1182, 462)
        Me.lvBizLog.TabIndex = 2
        Me.lvBizLog.UseCompatibleStateImageBehavior = False
        Me.lvBizLog.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "업무일자"
        Me.ColumnHeader1.Width = 100
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "작성자"
        Me.ColumnHeader2.Width = 100
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "업무내용"
        Me.ColumnHeader3.Width = 300
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "예정사항"
        Me.ColumnHeader4.Width = 300
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "특이사항"
        Me.ColumnHeader5.Width = 200
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "읽음"
        Me.ColumnHeader6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader6.Width = 100
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = "승인"
        Me.ColumnHeader7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader7.Width = 100
        '
        'ColumnHeader59
        '
        Me.ColumnHeader59.Text = "작성일시"
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
    End Sub
End Class
