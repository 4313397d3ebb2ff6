Partial Class ucStaffList
    Inherits RenriLia.uc00UserControl

    'Windows Form 디자이너에 필요합니다.
    'Windows Form 디자이너를 사용하여 수정할 수 있습니다.  
    'コードエディターを使用して変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucStaffList))
        Me.pnlListSize = New System.Windows.Forms.Panel()
        Me.btnExpand = New System.Windows.Forms.Label()
        Me.imgArrow = New System.Windows.Forms.ImageList(Me.components)
        Me.lvStaff = New RiverControl.RiverLsitView()
        Me.chStaffCode = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chLoginName = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chLoginId = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chLoginGroupName = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chLoginPositionName = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chLoginGradeName = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chWorkTypeName = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chLoginMobile = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chLoginEmail = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chBirthYear = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chEtcInfo1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chEtcInfo2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chStartDate = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chEndDate = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.txtMemberCount = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Splitter1 = New System.Windows.Forms.Splitter()
        Me.pnlBase = New System.Windows.Forms.Panel()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.chkPrintTF = New RiverControl.RiverButton()
        Me.chkExcelTF = New RiverControl.RiverButton()
        Me.chkSmsTF = New RiverControl.RiverButton()
        Me.chkOutReserveTF = New RiverControl.RiverButton()
        Me.chkMasterTF = New RiverControl.RiverButton()
        Me.chkAllGroupShowTF = New RiverControl.RiverButton()
        Me.chkAllMemberShowTF = New RiverControl.RiverButton()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.chkAdminPermitTF = New RiverControl.RiverButton()
        Me.Splitter3 = New System.Windows.Forms.Splitter()
        Me.btnExpandV = New System.Windows.Forms.Label()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtLoginId = New RiverControl.RiverTextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtGenderAge = New RiverControl.RiverTextBox()
        Me.txtMajorTask = New RiverControl.RiverTextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtLoginGrade = New RiverControl.RiverTextBox()
        Me.txtLoginEtcMemo = New RiverControl.RiverTextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.lblTel = New System.Windows.Forms.Label()
        Me.lblMobile1 = New System.Windows.Forms.Label()
        Me.lblMemberNo = New System.Windows.Forms.Label()
        Me.txtBankName = New RiverControl.RiverTextBox()
        Me.lblNickName = New System.Windows.Forms.Label()
        Me.btnMapView = New RiverControl.RiverButton()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.txtStaffAddr = New RiverControl.RiverTextBox()
        Me.txtAccountNumber = New RiverControl.RiverTextBox()
        Me.txtStaffCode = New RiverControl.RiverTextBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.lblRegReason = New System.Windows.Forms.Label()
        Me.txtLoginName = New RiverControl.RiverTextBox()
        Me.txtLoginGroup = New RiverControl.RiverTextBox()
        Me.lblAdverChannel = New System.Windows.Forms.Label()
        Me.txtStaffTel = New RiverControl.RiverTextBox()
        Me.btnCallTel = New RiverControl.RiverButton()
        Me.txtLoginMobile = New RiverControl.RiverTextBox()
        Me.txtLoginPosition = New RiverControl.RiverTextBox()
        Me.txtWorkType = New RiverControl.RiverTextBox()
        Me.txtBirthday = New RiverControl.RiverTextBox()
        Me.txtEndDate = New RiverControl.RiverTextBox()
        Me.txtStartDate = New RiverControl.RiverTextBox()
        Me.lblEtc1 = New System.Windows.Forms.Label()
        Me.btnCallMobile = New RiverControl.RiverButton()
        Me.lblEtc2 = New System.Windows.Forms.Label()
        Me.txtEtcInfo1 = New RiverControl.RiverTextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.lblBirth = New System.Windows.Forms.Label()
        Me.txtEtcInfo2 = New RiverControl.RiverTextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txtLoginEmail = New RiverControl.RiverTextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Splitter2 = New System.Windows.Forms.Splitter()
        Me.pnlDetail = New System.Windows.Forms.Panel()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.tabMember = New System.Windows.Forms.TabPage()
        Me.RiverPanel5 = New RiverControl.RiverPanel()
        Me.chartMemberData = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.cboStatusDiv = New RiverControl.RiverCombo()
        Me.dtpMemberDate = New RiverControl.rcDateTermSearch()
        Me.tabStaffAttend = New System.Windows.Forms.TabPage()
        Me.RiverPanel3 = New RiverControl.RiverPanel()
        Me.calStaffAttend = New RenriLia.ucCalendar()
        Me.lvStaffAttend = New RiverControl.RiverLsitView()
        Me.ColumnHeader35 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader38 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader39 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader9 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader40 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader113 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader30 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader31 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader32 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader33 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.stStaffAttend = New RiverControl.rcStatusLabel()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.dtpAttendDate = New RiverControl.rcDateTermSearch()
        Me.btnMemberAttendExcel = New RiverControl.RiverButton()
        Me.btnMemberAttendPrint = New RiverControl.RiverButton()
        Me.rsAttendView = New RiverControl.rcSwitch()
        Me.btnMemberAttendRemove = New RiverControl.RiverButton()
        Me.btnMemberAttendModify = New RiverControl.RiverButton()
        Me.tabStaffHoliday = New System.Windows.Forms.TabPage()
        Me.RiverPanel1 = New RiverControl.RiverPanel()
        Me.lvStaffHoliday = New RiverControl.RiverLsitView()
        Me.ColumnHeader34 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader46 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader36 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader37 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader41 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader42 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader45 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader43 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader44 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.stStaffHoliday = New RiverControl.rcStatusLabel()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.btnStaffHolidayDeny = New RiverControl.RiverButton()
        Me.btnStaffHolidayAccept = New RiverControl.RiverButton()
        Me.btnStaffHolidayModify = New RiverControl.RiverButton()
        Me.btnStaffHolidayRemove = New RiverControl.RiverButton()
        Me.dtpStaffHoliday = New RiverControl.rcDateTermSearch()
        Me.btnStaffHolidayPrint = New RiverControl.RiverButton()
        Me.btnStaffHolidayExcel = New RiverControl.RiverButton()
        Me.tabStaffPay = New System.Windows.Forms.TabPage()
        Me.RiverPanel2 = New RiverControl.RiverPanel()
        Me.lvStaffPay = New RiverControl.RiverLsitView()
        Me.ColumnHeader22 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader23 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader25 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader26 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader27 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader28 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader29 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.btnStaffPayPrint = New RiverControl.RiverButton()
        Me.btnStaffPayExcel = New RiverControl.RiverButton()
        Me.btnStaffPayModify = New RiverControl.RiverButton()
        Me.btnStaffPayRemove = New RiverControl.RiverButton()
        Me.dtpStaffPay = New RiverControl.rcDateTermSearch()
        Me.tabStaffSalary = New System.Windows.Forms.TabPage()
        Me.RiverPanel4 = New RiverControl.RiverPanel()
        Me.lvStaffSalary = New RiverControl.RiverLsitView()
        Me.ColumnHeader10 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader11 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader12 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader21 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader15 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader19 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader20 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.btnStaffSalaryPrint = New RiverControl.RiverButton()
        Me.btnStaffSalaryExcel = New RiverControl.RiverButton()
        Me.btnStaffSalaryModify = New RiverControl.RiverButton()
        Me.btnStaffSalaryRemove = New RiverControl.RiverButton()
        Me.tabStaffFile = New System.Windows.Forms.TabPage()
        Me.RiverPanel12 = New RiverControl.RiverPanel()
        Me.lvMemberInfoFile = New RiverControl.RiverLsitView()
        Me.ColumnHeader69 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader70 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader71 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader72 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader73 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.stMemberInfoFile = New RiverControl.rcStatusLabel()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.btnMemberFileKeyword = New RiverControl.RiverButton()
        Me.txtMemberFileKeyword = New RiverControl.RiverTextBox()
        Me.btnMemberFileAdd = New RiverControl.RiverButton()
        Me.btnMemberFilePrint = New RiverControl.RiverButton()
        Me.btnMemberFileExcel = New RiverControl.RiverButton()
        Me.btnMemberFileDownload = New RiverControl.RiverButton()
        Me.btnMemberFileModify = New RiverControl.RiverButton()
        Me.btnMemberFileRemove = New RiverControl.RiverButton()
        Me.tabWorkLog = New System.Windows.Forms.TabPage()
        Me.RiverPanel6 = New RiverControl.RiverPanel()
        Me.lvWorkLog = New RiverControl.RiverLsitView()
        Me.ColumnHeader47 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader48 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader49 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader52 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader53 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader54 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.btnWorkLogKeyword = New RiverControl.RiverButton()
        Me.txtWorkLogKeyword = New RiverControl.RiverTextBox()
        Me.btnWorkLogPrint = New RiverControl.RiverButton()
        Me.btnWorkLogExcel = New RiverControl.RiverButton()
        Me.dtpWorkDate = New RiverControl.rcDateTermSearch()
        Me.imgAttend = New System.Windows.Forms.ImageList(Me.components)
        Me.BackgroundWorkerList = New System.ComponentModel.BackgroundWorker()
        Me.pnlSearchOption = New System.Windows.Forms.Panel()
        Me.cboLoginAbleDiv = New RiverControl.RiverCombo()
        Me.txtSearchKeywordName = New RiverControl.RiverTextBox()
        Me.cboStaffStatus = New RiverControl.RiverCombo()
        Me.cboLoginGroupKey = New RiverControl.RiverCombo()
        Me.btnKeywordSearch = New RiverControl.RiverButton()
        Me.cboWorkTypeKey = New RiverControl.RiverCombo()
        Me.txtSearchKeywordAll = New RiverControl.RiverTextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.btnStaffPrint = New RiverControl.RiverButtonTop()
        Me.btnStaffExcel = New RiverControl.RiverButtonTop()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.btnGiftSend = New RiverControl.RiverButtonTop()
        Me.btnStaffPayAdd = New RiverControl.RiverButtonTop()
        Me.lblLine3 = New System.Windows.Forms.Label()
        Me.btnStaffMemberGroupPermit = New RiverControl.RiverButtonTop()
        Me.btnStaffSalary = New RiverControl.RiverButtonTop()
        Me.btnStaffAttendRule = New RiverControl.RiverButtonTop()
        Me.btnStaffHoliday = New RiverControl.RiverButtonTop()
        Me.btnStaffAttend = New RiverControl.RiverButtonTop()
        Me.lblLine2 = New System.Windows.Forms.Label()
        Me.btnStaffRemove = New RiverControl.RiverButtonTop()
        Me.btnStaffModify = New RiverControl.RiverButtonTop()
        Me.btnStaffAdd = New RiverControl.RiverButtonTop()
        Me.lblLine1 = New System.Windows.Forms.Label()
        Me.btnRefresh = New RiverControl.RiverButtonTop()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlListSize.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.pnlBase.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.pnlDetail.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.tabMember.SuspendLayout()
        Me.RiverPanel5.SuspendLayout()
        CType(Me.chartMemberData, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        Me.tabStaffAttend.SuspendLayout()
        Me.RiverPanel3.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.tabStaffHoliday.SuspendLayout()
        Me.RiverPanel1.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.tabStaffPay.SuspendLayout()
        Me.RiverPanel2.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.tabStaffSalary.SuspendLayout()
        Me.RiverPanel4.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.tabStaffFile.SuspendLayout()
        Me.RiverPanel12.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.tabWorkLog.SuspendLayout()
        Me.RiverPanel6.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.pnlSearchOption.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlProgress
        '
        Me.pnlProgress.Location = New System.Drawing.Point(655, 293)
        '
        'pnlListSize
        '
        Me.pnlListSize.Controls.Add(Me.btnExpand)
        Me.pnlListSize.Controls.Add(Me.lvStaff)
        Me.pnlListSize.Controls.Add(Me.Panel4)
        Me.pnlListSize.Dock = System.Windows.Forms.DockStyle.Left
        Me.pnlListSize.Location = New System.Drawing.Point(0, 88)
        Me.pnlListSize.Name = "pnlListSize"
        Me.pnlListSize.Size = New System.Drawing.Size(456, 657)
        Me.pnlListSize.TabIndex = 3
        '
        'btnExpand
        '
        Me.btnExpand.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.btnExpand.BackColor = System.Drawing.Color.Transparent
        Me.btnExpand.ForeColor = System.Drawing.Color.DimGray
        Me.btnExpand.ImageIndex = 1
        Me.btnExpand.ImageList = Me.imgArrow
        Me.btnExpand.Location = New System.Drawing.Point(416, 320)
        Me.btnExpand.Name = "btnExpand"
        Me.btnExpand.Size = New System.Drawing.Size(16, 16)
        Me.btnExpand.TabIndex = 99
        Me.btnExpand.Text = " "
        Me.btnExpand.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'imgArrow
        '
        Me.imgArrow.ImageStream = CType(resources.GetObject("imgArrow.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgArrow.TransparentColor = System.Drawing.Color.Transparent
        Me.imgArrow.Images.SetKeyName(0, "arrow_left.png")
        Me.imgArrow.Images.SetKeyName(1, "arrow_right.png")
        Me.imgArrow.Images.SetKeyName(2, "arrow_up.png")
        Me.imgArrow.Images.SetKeyName(3, "arrow_down.png")
        '
        'lvStaff
        '
        Me.lvStaff.AllowColumnReorder = True
        Me.lvStaff.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvStaff.AutoNoResult = True
        Me.lvStaff.AutoSort = True
        Me.lvStaff.AutoSortEndUpdate = True
        Me.lvStaff.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lvStaff.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.chStaffCode, Me.chLoginName, Me.chLoginId, Me.chLoginGroupName, Me.chLoginPositionName, Me.chLoginGradeName, Me.chWorkTypeName, Me.chLoginMobile, Me.chLoginEmail, Me.chBirthYear, Me.chEtcInfo1, Me.chEtcInfo2, Me.chStartDate, Me.chEndDate})
        Me.lvStaff.fnSetColumnSizeSaveTF = False
        Me.lvStaff.fnSetCopyTF = True
        Me.lvStaff.fnSetDelTF = True
        Me.lvStaff.fnUseFilterTF = False
        Me.lvStaff.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lvStaff.FullRowSelect = True
        Me.lvStaff.GridLines = True
        Me.lvStaff.HideSelection = False
        Me.lvStaff.Location = New System.Drawing.Point(0, 0)
        Me.lvStaff.MultiSelect = False
        Me.lvStaff.Name = "lvStaff"
        Me.lvStaff.Size = New System.Drawing.Size(456, 617)
        Me.lvStaff.TabIndex = 0
        Me.lvStaff.UseCompatibleStateImageBehavior = False
        Me.lvStaff.View = System.Windows.Forms.View.Details
        '
        'chStaffCode
        '
        Me.chStaffCode.Tag = "chStaffCode"
        Me.chStaffCode.Text = "직원 코드"
        Me.chStaffCode.Width = 100
        '
        'chLoginName
        '
        Me.chLoginName.Tag = "chLoginName"
        Me.chLoginName.Text = "이름"
        Me.chLoginName.Width = 80
        '
        'chLoginId
        '
        Me.chLoginId.Tag = "chLoginId"
        Me.chLoginId.Text = "아이디"
        Me.chLoginId.Width = 80
        '
        'chLoginGroupName
        '
        Me.chLoginGroupName.Tag = "chLoginGroupName"
        Me.chLoginGroupName.Text = "부서"
        Me.chLoginGroupName.Width = 80
        '
        'chLoginPositionName
        '
        Me.chLoginPositionName.Tag = "chLoginPositionName"
        Me.chLoginPositionName.Text = "직책"
        Me.chLoginPositionName.Width = 80
        '
        'chLoginGradeName
        '
        Me.chLoginGradeName.Tag = "chLoginGradeName"
        Me.chLoginGradeName.Text = "직위"
        Me.chLoginGradeName.Width = 80
        '
        'chWorkTypeName
        '
        Me.chWorkTypeName.Tag = "chWorkTypeName"
        Me.chWorkTypeName.Text = "고용형태"
        Me.chWorkTypeName.Width = 80
        '
        'chLoginMobile
        '
        Me.chLoginMobile.Tag = "chLoginMobile"
        Me.chLoginMobile.Text = "휴대폰"
        Me.chLoginMobile.Width = 100
        '
        'chLoginEmail
        '
        Me.chLoginEmail.Tag = "chLoginEmail"
        Me.chLoginEmail.Text = "이메일"
        Me.chLoginEmail.Width = 100
        '
        'chBirthYear
        '
        Me.chBirthYear.Tag = "chBirthYear"
        Me.chBirthYear.Text = "생일"
        Me.chBirthYear.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.chBirthYear.Width = 100
        '
        'chEtcInfo1
        '
        Me.chEtcInfo1.Tag = "chEtcInfo1"
        Me.chEtcInfo1.Text = "기타1"
        Me.chEtcInfo1.Width = 80
        '
        'chEtcInfo2
        '
        Me.chEtcInfo2.Tag = "chEtcInfo2"
        Me.chEtcInfo2.Text = "기타2"
        Me.chEtcInfo2.Width = 80
        '
        'chStartDate
        '
        Me.chStartDate.Tag = "chStartDate"
        Me.chStartDate.Text = "입사일자"
        Me.chStartDate.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.chStartDate.Width = 100
        '
        'chEndDate
        '
        Me.chEndDate.Tag = "chEndDate"
        Me.chEndDate.Text = "퇴사일자"
        Me.chEndDate.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.chEndDate.Width = 100
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.DimGray
        Me.Panel4.Controls.Add(Me.txtMemberCount)
        Me.Panel4.Controls.Add(Me.Label29)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel4.Location = New System.Drawing.Point(0, 617)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(456, 40)
        Me.Panel4.TabIndex = 1
        '
        'txtMemberCount
        '
        Me.txtMemberCount.BackColor = System.Drawing.Color.Transparent
        Me.txtMemberCount.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtMemberCount.ForeColor = System.Drawing.Color.Gold
        Me.txtMemberCount.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtMemberCount.Location = New System.Drawing.Point(40, 10)
        Me.txtMemberCount.Name = "txtMemberCount"
        Me.txtMemberCount.Size = New System.Drawing.Size(80, 23)
        Me.txtMemberCount.TabIndex = 1
        Me.txtMemberCount.Text = "0명"
        Me.txtMemberCount.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.ForeColor = System.Drawing.Color.White
        Me.Label29.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label29.Location = New System.Drawing.Point(8, 10)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(104, 23)
        Me.Label29.TabIndex = 0
        Me.Label29.Text = "인원"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Splitter1
        '
        Me.Splitter1.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.Splitter1.Location = New System.Drawing.Point(456, 88)
        Me.Splitter1.MinExtra = 200
        Me.Splitter1.MinSize = 200
        Me.Splitter1.Name = "Splitter1"
        Me.Splitter1.Size = New System.Drawing.Size(1, 657)
        Me.Splitter1.TabIndex = 4
        Me.Splitter1.TabStop = False
        '
        'pnlBase
        '
        Me.pnlBase.Controls.Add(Me.Panel9)
        Me.pnlBase.Controls.Add(Me.Splitter3)
        Me.pnlBase.Controls.Add(Me.btnExpandV)
        Me.pnlBase.Controls.Add(Me.Panel14)
        Me.pnlBase.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlBase.Location = New System.Drawing.Point(457, 88)
        Me.pnlBase.Name = "pnlBase"
        Me.pnlBase.Size = New System.Drawing.Size(1182, 296)
        Me.pnlBase.TabIndex = 5
        '
        'Panel9
        '
        Me.Panel9.Controls.Add(Me.chkPrintTF)
        Me.Panel9.Controls.Add(Me.chkExcelTF)
        Me.Panel9.Controls.Add(Me.chkSmsTF)
        Me.Panel9.Controls.Add(Me.chkOutReserveTF)
        Me.Panel9.Controls.Add(Me.chkMasterTF)
        Me.Panel9.Controls.Add(Me.chkAllGroupShowTF)
        Me.Panel9.Controls.Add(Me.chkAllMemberShowTF)
        Me.Panel9.Controls.Add(Me.Label3)
        Me.Panel9.Controls.Add(Me.chkAdminPermitTF)
        Me.Panel9.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel9.Location = New System.Drawing.Point(817, 0)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(135, 296)
        Me.Panel9.TabIndex = 99
        '
        'chkPrintTF
        '
        Me.chkPrintTF.BackColor = System.Drawing.Color.White
        Me.chkPrintTF.ForeColor = System.Drawing.Color.Black
        Me.chkPrintTF.Location = New System.Drawing.Point(8, 264)
        Me.chkPrintTF.Name = "chkPrintTF"
        Me.chkPrintTF.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Input
        Me.chkPrintTF.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.chkPrintTF.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.chkPrintTF.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.chkPrintTF.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.chkPrintTF.SetFocusMark = True
        Me.chkPrintTF.SetImageXGap = 0
        Me.chkPrintTF.SetImageYGap = 0
        Me.chkPrintTF.SetLeftRounding = True
        Me.chkPrintTF.SetOnOff = False
        Me.chkPrintTF.SetRightRounding = True
        Me.chkPrintTF.SetSubTextMode = False
        Me.chkPrintTF.SetXGap = 0
        Me.chkPrintTF.SetYGap = 0
        Me.chkPrintTF.Size = New System.Drawing.Size(120, 24)
        Me.chkPrintTF.TabIndex = 91
        Me.chkPrintTF.Text = "리스트 출력"
        Me.chkPrintTF.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.chkPrintTF.UseVisualStyleBackColor = False
        '
        'chkExcelTF
        '
        Me.chkExcelTF.BackColor = System.Drawing.Color.White
        Me.chkExcelTF.ForeColor = System.Drawing.Color.Black
        Me.chkExcelTF.Location = New System.Drawing.Point(8, 232)
        Me.chkExcelTF.Name = "chkExcelTF"
        Me.chkExcelTF.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Input
        Me.chkExcelTF.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.chkExcelTF.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.chkExcelTF.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.chkExcelTF.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.chkExcelTF.SetFocusMark = True
        Me.chkExcelTF.SetImageXGap = 0
        Me.chkExcelTF.SetImageYGap = 0
        Me.chkExcelTF.SetLeftRounding = True
        Me.chkExcelTF.SetOnOff = False
        Me.chkExcelTF.SetRightRounding = True
        Me.chkExcelTF.SetSubTextMode = False
        Me.chkExcelTF.SetXGap = 0
        Me.chkExcelTF.SetYGap = 0
        Me.chkExcelTF.Size = New System.Drawing.Size(120, 24)
        Me.chkExcelTF.TabIndex = 90
        Me.chkExcelTF.Text = "엑셀 저장"
        Me.chkExcelTF.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.chkExcelTF.UseVisualStyleBackColor = False
        '
        'chkSmsTF
        '
        Me.chkSmsTF.BackColor = System.Drawing.Color.White
        Me.chkSmsTF.ForeColor = System.Drawing.Color.Black
        Me.chkSmsTF.Location = New System.Drawing.Point(8, 200)
        Me.chkSmsTF.Name = "chkSmsTF"
        Me.chkSmsTF.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Input
        Me.chkSmsTF.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.chkSmsTF.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.chkSmsTF.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.chkSmsTF.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.chkSmsTF.SetFocusMark = True
        Me.chkSmsTF.SetImageXGap = 0
        Me.chkSmsTF.SetImageYGap = 0
        Me.chkSmsTF.SetLeftRounding = True
        Me.chkSmsTF.SetOnOff = False
        Me.chkSmsTF.SetRightRounding = True
        Me.chkSmsTF.SetSubTextMode = False
        Me.chkSmsTF.SetXGap = 0
        Me.chkSmsTF.SetYGap = 0
        Me.chkSmsTF.Size = New System.Drawing.Size(120, 24)
        Me.chkSmsTF.TabIndex = 89
        Me.chkSmsTF.Text = "메시지 전송"
        Me.chkSmsTF.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.chkSmsTF.UseVisualStyleBackColor = False
        '
        'chkOutReserveTF
        '
        Me.chkOutReserveTF.BackColor = System.Drawing.Color.White
        Me.chkOutReserveTF.ForeColor = System.Drawing.Color.Black
        Me.chkOutReserveTF.Location = New System.Drawing.Point(8, 168)
        Me.chkOutReserveTF.Name = "chkOutReserveTF"
        Me.chkOutReserveTF.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Input
        Me.chkOutReserveTF.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.chkOutReserveTF.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.chkOutReserveTF.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.chkOutReserveTF.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.chkOutReserveTF.SetFocusMark = True
        Me.chkOutReserveTF.SetImageXGap = 0
        Me.chkOutReserveTF.SetImageYGap = 0
        Me.chkOutReserveTF.SetLeftRounding = True
        Me.chkOutReserveTF.SetOnOff = False
        Me.chkOutReserveTF.SetRightRounding = True
        Me.chkOutReserveTF.SetSubTextMode = False
        Me.chkOutReserveTF.SetXGap = 0
        Me.chkOutReserveTF.SetYGap = 0
        Me.chkOutReserveTF.Size = New System.Drawing.Size(120, 24)
        Me.chkOutReserveTF.TabIndex = 88
        Me.chkOutReserveTF.Text = "비타홈 담당자"
        Me.chkOutReserveTF.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.chkOutReserveTF.UseVisualStyleBackColor = False
        '
        'chkMasterTF
        '
        Me.chkMasterTF.BackColor = System.Drawing.Color.White
        Me.chkMasterTF.ForeColor = System.Drawing.Color.Black
        Me.chkMasterTF.Location = New System.Drawing.Point(8, 136)
        Me.chkMasterTF.Name = "chkMasterTF"
        Me.chkMasterTF.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Input
        Me.chkMasterTF.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.chkMasterTF.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.chkMasterTF.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.chkMasterTF.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.chkMasterTF.SetFocusMark = True
        Me.chkMasterTF.SetImageXGap = 0
        Me.chkMasterTF.SetImageYGap = 0
        Me.chkMasterTF.SetLeftRounding = True
        Me.chkMasterTF.SetOnOff = False
        Me.chkMasterTF.SetRightRounding = True
        Me.chkMasterTF.SetSubTextMode = False
        Me.chkMasterTF.SetXGap = 0
        Me.chkMasterTF.SetYGap = 0
        Me.chkMasterTF.Size = New System.Drawing.Size(120, 24)
        Me.chkMasterTF.TabIndex = 87
        Me.chkMasterTF.Text = "담당자로 표시"
        Me.chkMasterTF.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.chkMasterTF.UseVisualStyleBackColor = False
        '
        'chkAllGroupShowTF
        '
        Me.chkAllGroupShowTF.BackColor = System.Drawing.Color.White
        Me.chkAllGroupShowTF.ForeColor = System.Drawing.Color.Black
        Me.chkAllGroupShowTF.Location = New System.Drawing.Point(8, 104)
        Me.chkAllGroupShowTF.Name = "chkAllGroupShowTF"
        Me.chkAllGroupShowTF.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Input
        Me.chkAllGroupShowTF.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.chkAllGroupShowTF.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.chkAllGroupShowTF.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.chkAllGroupShowTF.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.chkAllGroupShowTF.SetFocusMark = True
        Me.chkAllGroupShowTF.SetImageXGap = 0
        Me.chkAllGroupShowTF.SetImageYGap = 0
        Me.chkAllGroupShowTF.SetLeftRounding = True
        Me.chkAllGroupShowTF.SetOnOff = False
        Me.chkAllGroupShowTF.SetRightRounding = True
        Me.chkAllGroupShowTF.SetSubTextMode = False
        Me.chkAllGroupShowTF.SetXGap = 0
        Me.chkAllGroupShowTF.SetYGap = 0
        Me.chkAllGroupShowTF.Size = New System.Drawing.Size(120, 24)
        Me.chkAllGroupShowTF.TabIndex = 86
        Me.chkAllGroupShowTF.Text = "모든 그룹 조회"
        Me.chkAllGroupShowTF.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.chkAllGroupShowTF.UseVisualStyleBackColor = False
        '
        'chkAllMemberShowTF
        '
        Me.chkAllMemberShowTF.BackColor = System.Drawing.Color.White
        Me.chkAllMemberShowTF.ForeColor = System.Drawing.Color.Black
        Me.chkAllMemberShowTF.Location = New System.Drawing.Point(8, 72)
        Me.chkAllMemberShowTF.Name = "chkAllMemberShowTF"
        Me.chkAllMemberShowTF.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Input
        Me.chkAllMemberShowTF.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.chkAllMemberShowTF.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.chkAllMemberShowTF.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.chkAllMemberShowTF.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.chkAllMemberShowTF.SetFocusMark = True
        Me.chkAllMemberShowTF.SetImageXGap = 0
        Me.chkAllMemberShowTF.SetImageYGap = 0
        Me.chkAllMemberShowTF.SetLeftRounding = True
        Me.chkAllMemberShowTF.SetOnOff = False
        Me.chkAllMemberShowTF.SetRightRounding = True
        Me.chkAllMemberShowTF.SetSubTextMode = False
        Me.chkAllMemberShowTF.SetXGap = 0
        Me.chkAllMemberShowTF.SetYGap = 0
        Me.chkAllMemberShowTF.Size = New System.Drawing.Size(120, 24)
        Me.chkAllMemberShowTF.TabIndex = 85
        Me.chkAllMemberShowTF.Text = "모든 회원 조회"
        Me.chkAllMemberShowTF.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.chkAllMemberShowTF.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label3.ForeColor = System.Drawing.Color.DimGray
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(8, 8)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(120, 24)
        Me.Label3.TabIndex = 84
        Me.Label3.Text = "권한 정보"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkAdminPermitTF
        '
        Me.chkAdminPermitTF.BackColor = System.Drawing.Color.White
        Me.chkAdminPermitTF.ForeColor = System.Drawing.Color.Black
        Me.chkAdminPermitTF.Location = New System.Drawing.Point(8, 40)
        Me.chkAdminPermitTF.Name = "chkAdminPermitTF"
        Me.chkAdminPermitTF.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Input
        Me.chkAdminPermitTF.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.chkAdminPermitTF.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.chkAdminPermitTF.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.chkAdminPermitTF.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.chkAdminPermitTF.SetFocusMark = True
        Me.chkAdminPermitTF.SetImageXGap = 0
        Me.chkAdminPermitTF.SetImageYGap = 0
        Me.chkAdminPermitTF.SetLeftRounding = True
        Me.chkAdminPermitTF.SetOnOff = False
        Me.chkAdminPermitTF.SetRightRounding = True
        Me.chkAdminPermitTF.SetSubTextMode = False
        Me.chkAdminPermitTF.SetXGap = 0
        Me.chkAdminPermitTF.SetYGap = 0
        Me.chkAdminPermitTF.Size = New System.Drawing.Size(120, 24)
        Me.chkAdminPermitTF.TabIndex = 25
        Me.chkAdminPermitTF.Text = "관리자 권한"
        Me.chkAdminPermitTF.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.chkAdminPermitTF.UseVisualStyleBackColor = False
        '
        'Splitter3
        '
        Me.Splitter3.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.Splitter3.Location = New System.Drawing.Point(816, 0)
        Me.Splitter3.MinExtra = 200
        Me.Splitter3.MinSize = 200
        Me.Splitter3.Name = "Splitter3"
        Me.Splitter3.Size = New System.Drawing.Size(1, 296)
        Me.Splitter3.TabIndex = 100
        Me.Splitter3.TabStop = False
        '
        'btnExpandV
        '
        Me.btnExpandV.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnExpandV.BackColor = System.Drawing.Color.Transparent
        Me.btnExpandV.ForeColor = System.Drawing.Color.DimGray
        Me.btnExpandV.ImageIndex = 3
        Me.btnExpandV.ImageList = Me.imgArrow
        Me.btnExpandV.Location = New System.Drawing.Point(583, 271)
        Me.btnExpandV.Name = "btnExpandV"
        Me.btnExpandV.Size = New System.Drawing.Size(16, 16)
        Me.btnExpandV.TabIndex = 98
        Me.btnExpandV.Text = " "
        Me.btnExpandV.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel14
        '
        Me.Panel14.Controls.Add(Me.Label22)
        Me.Panel14.Controls.Add(Me.Label5)
        Me.Panel14.Controls.Add(Me.txtLoginId)
        Me.Panel14.Controls.Add(Me.Label6)
        Me.Panel14.Controls.Add(Me.txtGenderAge)
        Me.Panel14.Controls.Add(Me.txtMajorTask)
        Me.Panel14.Controls.Add(Me.Label1)
        Me.Panel14.Controls.Add(Me.txtLoginGrade)
        Me.Panel14.Controls.Add(Me.txtLoginEtcMemo)
        Me.Panel14.Controls.Add(Me.Label12)
        Me.Panel14.Controls.Add(Me.lblTel)
        Me.Panel14.Controls.Add(Me.lblMobile1)
        Me.Panel14.Controls.Add(Me.lblMemberNo)
        Me.Panel14.Controls.Add(Me.txtBankName)
        Me.Panel14.Controls.Add(Me.lblNickName)
        Me.Panel14.Controls.Add(Me.btnMapView)
        Me.Panel14.Controls.Add(Me.Label41)
        Me.Panel14.Controls.Add(Me.Label20)
        Me.Panel14.Controls.Add(Me.txtStaffAddr)
        Me.Panel14.Controls.Add(Me.txtAccountNumber)
        Me.Panel14.Controls.Add(Me.txtStaffCode)
        Me.Panel14.Controls.Add(Me.Label39)
        Me.Panel14.Controls.Add(Me.Label30)
        Me.Panel14.Controls.Add(Me.lblRegReason)
        Me.Panel14.Controls.Add(Me.txtLoginName)
        Me.Panel14.Controls.Add(Me.txtLoginGroup)
        Me.Panel14.Controls.Add(Me.lblAdverChannel)
        Me.Panel14.Controls.Add(Me.txtStaffTel)
        Me.Panel14.Controls.Add(Me.btnCallTel)
        Me.Panel14.Controls.Add(Me.txtLoginMobile)
        Me.Panel14.Controls.Add(Me.txtLoginPosition)
        Me.Panel14.Controls.Add(Me.txtWorkType)
        Me.Panel14.Controls.Add(Me.txtBirthday)
        Me.Panel14.Controls.Add(Me.txtEndDate)
        Me.Panel14.Controls.Add(Me.txtStartDate)
        Me.Panel14.Controls.Add(Me.lblEtc1)
        Me.Panel14.Controls.Add(Me.btnCallMobile)
        Me.Panel14.Controls.Add(Me.lblEtc2)
        Me.Panel14.Controls.Add(Me.txtEtcInfo1)
        Me.Panel14.Controls.Add(Me.Label32)
        Me.Panel14.Controls.Add(Me.lblBirth)
        Me.Panel14.Controls.Add(Me.txtEtcInfo2)
        Me.Panel14.Controls.Add(Me.Label17)
        Me.Panel14.Controls.Add(Me.txtLoginEmail)
        Me.Panel14.Controls.Add(Me.Label11)
        Me.Panel14.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel14.Location = New System.Drawing.Point(0, 0)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(816, 296)
        Me.Panel14.TabIndex = 93
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label22.ForeColor = System.Drawing.Color.DimGray
        Me.Label22.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label22.Location = New System.Drawing.Point(8, 168)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(72, 24)
        Me.Label22.TabIndex = 117
        Me.Label22.Text = "직무"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label5.ForeColor = System.Drawing.Color.DimGray
        Me.Label5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.Location = New System.Drawing.Point(552, 136)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(72, 24)
        Me.Label5.TabIndex = 92
        Me.Label5.Text = "아이디"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtLoginId
        '
        Me.txtLoginId.BackColor = System.Drawing.Color.White
        Me.txtLoginId.ForeColor = System.Drawing.Color.Black
        Me.txtLoginId.Location = New System.Drawing.Point(632, 136)
        Me.txtLoginId.MaxLength = 10
        Me.txtLoginId.Name = "txtLoginId"
        Me.txtLoginId.ReadOnly = True
        Me.txtLoginId.SetBackColor = System.Drawing.Color.White
        Me.txtLoginId.SetBackColorChange = True
        Me.txtLoginId.SetEnterToTabTF = False
        Me.txtLoginId.SetForeColor = System.Drawing.Color.Black
        Me.txtLoginId.SetInputAutoComma = False
        Me.txtLoginId.SetInputDecimalPoint = False
        Me.txtLoginId.SetInputMinus = False
        Me.txtLoginId.SetInputNumber = False
        Me.txtLoginId.SetInputPlus = False
        Me.txtLoginId.Size = New System.Drawing.Size(120, 25)
        Me.txtLoginId.TabIndex = 93
        Me.txtLoginId.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtLoginId.TextDefault = ""
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label6.ForeColor = System.Drawing.Color.DimGray
        Me.Label6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label6.Location = New System.Drawing.Point(280, 136)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(72, 24)
        Me.Label6.TabIndex = 8
        Me.Label6.Text = "연령"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtGenderAge
        '
        Me.txtGenderAge.BackColor = System.Drawing.Color.White
        Me.txtGenderAge.ForeColor = System.Drawing.Color.Black
        Me.txtGenderAge.Location = New System.Drawing.Point(360, 136)
        Me.txtGenderAge.MaxLength = 40
        Me.txtGenderAge.Name = "txtGenderAge"
        Me.txtGenderAge.ReadOnly = True
        Me.txtGenderAge.SetBackColor = System.Drawing.Color.White
        Me.txtGenderAge.SetBackColorChange = True
        Me.txtGenderAge.SetEnterToTabTF = False
        Me.txtGenderAge.SetForeColor = System.Drawing.Color.Black
        Me.txtGenderAge.SetInputAutoComma = False
        Me.txtGenderAge.SetInputDecimalPoint = False
        Me.txtGenderAge.SetInputMinus = False
        Me.txtGenderAge.SetInputNumber = False
        Me.txtGenderAge.SetInputPlus = False
        Me.txtGenderAge.Size = New System.Drawing.Size(120, 25)
        Me.txtGenderAge.TabIndex = 9
        Me.txtGenderAge.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtGenderAge.TextDefault = ""
        '
        'txtMajorTask
        '
        Me.txtMajorTask.BackColor = System.Drawing.Color.White
        Me.txtMajorTask.ForeColor = System.Drawing.Color.Black
        Me.txtMajorTask.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtMajorTask.Location = New System.Drawing.Point(88, 168)
        Me.txtMajorTask.MaxLength = 20
        Me.txtMajorTask.Name = "txtMajorTask"
        Me.txtMajorTask.ReadOnly = True
        Me.txtMajorTask.SetBackColor = System.Drawing.Color.White
        Me.txtMajorTask.SetBackColorChange = True
        Me.txtMajorTask.SetEnterToTabTF = False
        Me.txtMajorTask.SetForeColor = System.Drawing.Color.Black
        Me.txtMajorTask.SetInputAutoComma = False
        Me.txtMajorTask.SetInputDecimalPoint = False
        Me.txtMajorTask.SetInputMinus = True
        Me.txtMajorTask.SetInputNumber = True
        Me.txtMajorTask.SetInputPlus = False
        Me.txtMajorTask.Size = New System.Drawing.Size(120, 25)
        Me.txtMajorTask.TabIndex = 118
        Me.txtMajorTask.TextDefault = ""
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(8, 136)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(72, 24)
        Me.Label1.TabIndex = 94
        Me.Label1.Text = "직위"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtLoginGrade
        '
        Me.txtLoginGrade.BackColor = System.Drawing.Color.White
        Me.txtLoginGrade.ForeColor = System.Drawing.Color.Black
        Me.txtLoginGrade.Location = New System.Drawing.Point(88, 136)
        Me.txtLoginGrade.MaxLength = 40
        Me.txtLoginGrade.Name = "txtLoginGrade"
        Me.txtLoginGrade.ReadOnly = True
        Me.txtLoginGrade.SetBackColor = System.Drawing.Color.White
        Me.txtLoginGrade.SetBackColorChange = True
        Me.txtLoginGrade.SetEnterToTabTF = False
        Me.txtLoginGrade.SetForeColor = System.Drawing.Color.Black
        Me.txtLoginGrade.SetInputAutoComma = False
        Me.txtLoginGrade.SetInputDecimalPoint = False
        Me.txtLoginGrade.SetInputMinus = False
        Me.txtLoginGrade.SetInputNumber = False
        Me.txtLoginGrade.SetInputPlus = False
        Me.txtLoginGrade.Size = New System.Drawing.Size(120, 25)
        Me.txtLoginGrade.TabIndex = 95
        Me.txtLoginGrade.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtLoginGrade.TextDefault = ""
        '
        'txtLoginEtcMemo
        '
        Me.txtLoginEtcMemo.AcceptsReturn = True
        Me.txtLoginEtcMemo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtLoginEtcMemo.BackColor = System.Drawing.Color.White
        Me.txtLoginEtcMemo.ForeColor = System.Drawing.Color.Black
        Me.txtLoginEtcMemo.Location = New System.Drawing.Point(360, 200)
        Me.txtLoginEtcMemo.MaxLength = 1000
        Me.txtLoginEtcMemo.Multiline = True
        Me.txtLoginEtcMemo.Name = "txtLoginEtcMemo"
        Me.txtLoginEtcMemo.ReadOnly = True
        Me.txtLoginEtcMemo.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtLoginEtcMemo.SetBackColor = System.Drawing.Color.White
        Me.txtLoginEtcMemo.SetBackColorChange = True
        Me.txtLoginEtcMemo.SetEnterToTabTF = False
        Me.txtLoginEtcMemo.SetForeColor = System.Drawing.Color.Black
        Me.txtLoginEtcMemo.SetInputAutoComma = False
        Me.txtLoginEtcMemo.SetInputDecimalPoint = False
        Me.txtLoginEtcMemo.SetInputMinus = False
        Me.txtLoginEtcMemo.SetInputNumber = False
        Me.txtLoginEtcMemo.SetInputPlus = False
        Me.txtLoginEtcMemo.Size = New System.Drawing.Size(392, 88)
        Me.txtLoginEtcMemo.TabIndex = 91
        Me.txtLoginEtcMemo.TextDefault = ""
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label12.ForeColor = System.Drawing.Color.DimGray
        Me.Label12.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label12.Location = New System.Drawing.Point(280, 200)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(72, 24)
        Me.Label12.TabIndex = 90
        Me.Label12.Text = "메모"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTel
        '
        Me.lblTel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblTel.ForeColor = System.Drawing.Color.DimGray
        Me.lblTel.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblTel.Location = New System.Drawing.Point(280, 40)
        Me.lblTel.Name = "lblTel"
        Me.lblTel.Size = New System.Drawing.Size(72, 24)
        Me.lblTel.TabIndex = 28
        Me.lblTel.Text = "전화"
        Me.lblTel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMobile1
        '
        Me.lblMobile1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblMobile1.ForeColor = System.Drawing.Color.DimGray
        Me.lblMobile1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMobile1.Location = New System.Drawing.Point(280, 8)
        Me.lblMobile1.Name = "lblMobile1"
        Me.lblMobile1.Size = New System.Drawing.Size(72, 24)
        Me.lblMobile1.TabIndex = 22
        Me.lblMobile1.Text = "휴대폰"
        Me.lblMobile1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMemberNo
        '
        Me.lblMemberNo.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblMemberNo.ForeColor = System.Drawing.Color.DimGray
        Me.lblMemberNo.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMemberNo.Location = New System.Drawing.Point(8, 8)
        Me.lblMemberNo.Name = "lblMemberNo"
        Me.lblMemberNo.Size = New System.Drawing.Size(72, 24)
        Me.lblMemberNo.TabIndex = 1
        Me.lblMemberNo.Text = "직원 코드"
        Me.lblMemberNo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtBankName
        '
        Me.txtBankName.BackColor = System.Drawing.Color.White
        Me.txtBankName.ForeColor = System.Drawing.Color.Black
        Me.txtBankName.Location = New System.Drawing.Point(632, 8)
        Me.txtBankName.MaxLength = 20
        Me.txtBankName.Name = "txtBankName"
        Me.txtBankName.ReadOnly = True
        Me.txtBankName.SetBackColor = System.Drawing.Color.White
        Me.txtBankName.SetBackColorChange = True
        Me.txtBankName.SetEnterToTabTF = False
        Me.txtBankName.SetForeColor = System.Drawing.Color.Black
        Me.txtBankName.SetInputAutoComma = False
        Me.txtBankName.SetInputDecimalPoint = False
        Me.txtBankName.SetInputMinus = False
        Me.txtBankName.SetInputNumber = False
        Me.txtBankName.SetInputPlus = False
        Me.txtBankName.Size = New System.Drawing.Size(120, 25)
        Me.txtBankName.TabIndex = 89
        Me.txtBankName.TextDefault = ""
        '
        'lblNickName
        '
        Me.lblNickName.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblNickName.ForeColor = System.Drawing.Color.DimGray
        Me.lblNickName.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblNickName.Location = New System.Drawing.Point(8, 40)
        Me.lblNickName.Name = "lblNickName"
        Me.lblNickName.Size = New System.Drawing.Size(72, 24)
        Me.lblNickName.TabIndex = 3
        Me.lblNickName.Text = "이름"
        Me.lblNickName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnMapView
        '
        Me.btnMapView.BackColor = System.Drawing.Color.White
        Me.btnMapView.ForeColor = System.Drawing.Color.Black
        Me.btnMapView.Location = New System.Drawing.Point(760, 168)
        Me.btnMapView.Name = "btnMapView"
        Me.btnMapView.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.SubText
        Me.btnMapView.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMapView.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMapView.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMapView.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMapView.SetFocusMark = True
        Me.btnMapView.SetImageXGap = 0
        Me.btnMapView.SetImageYGap = 0
        Me.btnMapView.SetLeftRounding = True
        Me.btnMapView.SetOnOff = True
        Me.btnMapView.SetRightRounding = True
        Me.btnMapView.SetSubTextMode = False
        Me.btnMapView.SetXGap = 0
        Me.btnMapView.SetYGap = 0
        Me.btnMapView.Size = New System.Drawing.Size(48, 24)
        Me.btnMapView.TabIndex = 22
        Me.btnMapView.Text = "지도"
        Me.btnMapView.UseVisualStyleBackColor = False
        '
        'Label41
        '
        Me.Label41.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label41.ForeColor = System.Drawing.Color.DimGray
        Me.Label41.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label41.Location = New System.Drawing.Point(552, 40)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(72, 24)
        Me.Label41.TabIndex = 87
        Me.Label41.Text = "계좌번호"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label20.ForeColor = System.Drawing.Color.DimGray
        Me.Label20.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label20.Location = New System.Drawing.Point(280, 168)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(72, 24)
        Me.Label20.TabIndex = 20
        Me.Label20.Text = "주소"
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
    End Sub

End Class
