Partial Class ucMemberInfoDetail
    Inherits System.Windows.Forms.UserControl

    'NOTE: 다음 프로시저는 Windows Form 디자이너에 필요합니다.
    'Windows Form 디자이너를 사용하여 수정할 수 있습니다.  
    '코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucMemberInfoDetail))
        Me.pnlBase = New System.Windows.Forms.Panel()
        Me.pnlMemberTagMain = New System.Windows.Forms.Panel()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.pnlMemberTags = New System.Windows.Forms.FlowLayoutPanel()
        Me.btnExpand = New System.Windows.Forms.Label()
        Me.imgArrow = New System.Windows.Forms.ImageList(Me.components)
        Me.Splitter1 = New System.Windows.Forms.Splitter()
        Me.pnlMemberFriendMain = New System.Windows.Forms.Panel()
        Me.UcFriendsList1 = New RenriLia.ucFriendsList()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LineSplitter = New System.Windows.Forms.Label()
        Me.pnlMemberInfo = New System.Windows.Forms.Panel()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.pnlNoPhoto = New System.Windows.Forms.Panel()
        Me.txtCallName = New RiverControl.RiverTextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtMemberStatus2 = New System.Windows.Forms.Label()
        Me.txtMemberKey = New System.Windows.Forms.Label()
        Me.pnlMemberName = New RiverControl.RiverPanel()
        Me.txtMemberName = New System.Windows.Forms.Label()
        Me.pnlPhoto = New System.Windows.Forms.Panel()
        Me.btnMemberPhotoRemove = New System.Windows.Forms.Label()
        Me.txtMemberStatus = New System.Windows.Forms.Label()
        Me.btnMemberPhotoModify = New System.Windows.Forms.Label()
        Me.UcMemberPhoto1 = New RenriLia.ucMemberPhoto()
        Me.btnGiftSend = New RiverControl.RiverButton()
        Me.txtAge = New RiverControl.RiverTextBox()
        Me.btnCopyAccount = New RiverControl.RiverButton()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblTel = New System.Windows.Forms.Label()
        Me.lblMobile2 = New System.Windows.Forms.Label()
        Me.pnlSummaryInfo = New System.Windows.Forms.Panel()
        Me.btnSummaryLoad = New RiverControl.RiverButton()
        Me.txtMemberCounselDoing = New RiverControl.RiverTextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.txtMemberReserveNoShow = New RiverControl.RiverTextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.txtMemberPayCnt = New RiverControl.RiverTextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.txtMemberCounselCnt = New RiverControl.RiverTextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.txtMemberReserveCnt = New RiverControl.RiverTextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtMemberPaySum = New RiverControl.RiverTextBox()
        Me.RcDottedLine2 = New RiverControl.rcDottedLine()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.lblMobile1 = New System.Windows.Forms.Label()
        Me.pnlCompanyInfo = New System.Windows.Forms.Panel()
        Me.txtCompanyOwner = New RiverControl.RiverTextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtCompanyNum = New RiverControl.RiverTextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtMajorTask = New RiverControl.RiverTextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.btnCallCompanyTel = New RiverControl.RiverButton()
        Me.btnFaxSendCompany = New RiverControl.RiverButton()
        Me.txtCompanyTel = New RiverControl.RiverTextBox()
        Me.RcDottedLine1 = New RiverControl.rcDottedLine()
        Me.txtCompanyFax = New RiverControl.RiverTextBox()
        Me.txtCompanyAddr = New RiverControl.RiverTextBox()
        Me.txtJobPart = New RiverControl.RiverTextBox()
        Me.txtJobPosition = New RiverControl.RiverTextBox()
        Me.txtJobName = New RiverControl.RiverTextBox()
        Me.txtCompanyTitle = New RiverControl.RiverTextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.btnMapViewCompany = New RiverControl.RiverButton()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.lblFax = New System.Windows.Forms.Label()
        Me.btnPwdView = New RiverControl.RiverButton()
        Me.lblMemberPoint = New System.Windows.Forms.Label()
        Me.txtLastSmsMessage = New RiverControl.RiverTextBox()
        Me.lblMemberNo = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.lblCardNumber = New System.Windows.Forms.Label()
        Me.txtBankName = New RiverControl.RiverTextBox()
        Me.lblNickName = New System.Windows.Forms.Label()
        Me.btnMapView = New RiverControl.RiverButton()
        Me.lblLockerInfo = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.lblMemberGroup = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.btnCardModify = New RiverControl.RiverButton()
        Me.txtMemberAddr = New RiverControl.RiverTextBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.btnMemberPointAdd = New RiverControl.RiverButton()
        Me.txtAccountNumber = New RiverControl.RiverTextBox()
        Me.btnLockerModify = New RiverControl.RiverButton()
        Me.txtBankOwner = New RiverControl.RiverTextBox()
        Me.txtMemberNo = New RiverControl.RiverTextBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.btnFaxSend = New RiverControl.RiverButton()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.txtMemberGroup = New RiverControl.RiverTextBox()
        Me.txtBankNickname = New RiverControl.RiverTextBox()
        Me.lblUserName = New System.Windows.Forms.Label()
        Me.txtKioskPwd = New RiverControl.RiverTextBox()
        Me.lblRegReason = New System.Windows.Forms.Label()
        Me.txtNickName = New RiverControl.RiverTextBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.txtUserName = New RiverControl.RiverTextBox()
        Me.lblAdverChannel = New System.Windows.Forms.Label()
        Me.lblCarName = New System.Windows.Forms.Label()
        Me.txtMemberPoint = New RiverControl.RiverTextBox()
        Me.txtCarInfo = New RiverControl.RiverTextBox()
        Me.txtCardNumber = New RiverControl.RiverTextBox()
        Me.txtLockerInfo = New RiverControl.RiverTextBox()
        Me.txtTelNum = New RiverControl.RiverTextBox()
        Me.txtAgeRangeName = New RiverControl.RiverTextBox()
        Me.txtMobile2 = New RiverControl.RiverTextBox()
        Me.lblAgeRange = New System.Windows.Forms.Label()
        Me.btnCallTel = New RiverControl.RiverButton()
        Me.txtMobile1 = New RiverControl.RiverTextBox()
        Me.btnCallMobile2 = New RiverControl.RiverButton()
        Me.txtFaxNum = New RiverControl.RiverTextBox()
        Me.txtWeddingDay = New RiverControl.RiverTextBox()
        Me.txtRegReason = New RiverControl.RiverTextBox()
        Me.txtCounselReserve = New RiverControl.RiverTextBox()
        Me.txtAdverChannel = New RiverControl.RiverTextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.btnMemberGroupModify = New RiverControl.RiverButton()
        Me.lblWedding = New System.Windows.Forms.Label()
        Me.lblTelMemo = New System.Windows.Forms.Label()
        Me.txtBirthday = New RiverControl.RiverTextBox()
        Me.txtEndDate = New RiverControl.RiverTextBox()
        Me.txtTelMemo = New RiverControl.RiverTextBox()
        Me.txtRegDate = New RiverControl.RiverTextBox()
        Me.lblEtc1 = New System.Windows.Forms.Label()
        Me.btnCallMobile1 = New RiverControl.RiverButton()
        Me.lblEtc2 = New System.Windows.Forms.Label()
        Me.txtEtcInfo1 = New RiverControl.RiverTextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.lblBirth = New System.Windows.Forms.Label()
        Me.txtHomepage = New RiverControl.RiverTextBox()
        Me.txtEtcInfo2 = New RiverControl.RiverTextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txtEmail = New RiverControl.RiverTextBox()
        Me.btnHomepageView = New RiverControl.RiverButton()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtMsgRcvInfo = New RiverControl.RiverTextBox()
        Me.btnMsgRcvInfoModify = New RiverControl.RiverButton()
        Me.btnCounselReserveModify = New RiverControl.RiverButton()
        Me.pnlMemberPlan = New System.Windows.Forms.Panel()
        Me.lblMemberPlanLine = New System.Windows.Forms.Label()
        Me.btnMemberPlanDetail = New RiverControl.RiverButton()
        Me.txtMemberPlan = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.pnlMemberMemo = New RiverControl.RiverPanel()
        Me.txtMemberMemo = New RiverControl.RiverTextBox()
        Me.pnlMemberMemoModify = New RiverControl.RiverPanel()
        Me.txtMemoStatus = New System.Windows.Forms.Label()
        Me.btnMemoSave = New RiverControl.RiverButton()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.tabMemberPayNewService = New System.Windows.Forms.TabPage()
        Me.RiverPanel13 = New RiverControl.RiverPanel()
        Me.lvPayNewService = New RiverControl.RiverLsitView()
        Me.ColumnHeader85 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader86 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader87 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader88 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader92 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader97 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader98 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader99 = New System.Windows.Forms.ColumnHeader()
        Me.stMemberPayNewService = New RiverControl.rcStatusLabel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.btnPayNewServiceAdd = New RiverControl.RiverButton()
        Me.btnPayNewServiceMore = New RiverControl.RiverButton()
        Me.chkProductStatusTF = New RiverControl.rcCheckBox()
        Me.btnPayNewServiceCouponUseList = New RiverControl.RiverButton()
        Me.btnPayNewServicePrint = New RiverControl.RiverButton()
        Me.btnPayNewServiceExcel = New RiverControl.RiverButton()
        Me.tabMemberPayRent = New System.Windows.Forms.TabPage()
        Me.RiverPanel15 = New RiverControl.RiverPanel()
        Me.lvPayNewRent = New RiverControl.RiverLsitView()
        Me.ColumnHeader103 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader95 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader96 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader100 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader104 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader109 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader110 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader102 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader112 = New System.Windows.Forms.ColumnHeader()
        Me.stPayNewRent = New RiverControl.rcStatusLabel()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.btnPayNewRentAdd = New RiverControl.RiverButton()
        Me.btnPayNewRentMore = New RiverControl.RiverButton()
        Me.btnPayNewRentReturn = New RiverControl.RiverButton()
        Me.chkRentStatusTF = New RiverControl.rcCheckBox()
        Me.btnPayNewRentPrint = New RiverControl.RiverButton()
        Me.btnPayNewRentExcel = New RiverControl.RiverButton()
        Me.tabMemberPayNew = New System.Windows.Forms.TabPage()
        Me.RiverPanel14 = New RiverControl.RiverPanel()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.lvPayNewProduct = New RiverControl.RiverLsitView()
        Me.ColumnHeader119 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader94 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader121 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader122 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader116 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader117 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader118 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader123 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader89 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader90 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader91 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader126 = New System.Windows.Forms.ColumnHeader()
        Me.chUserNameProduct = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader128 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader129 = New System.Windows.Forms.ColumnHeader()
        Me.chLogisPayNew = New System.Windows.Forms.ColumnHeader()
        Me.stPayNewProduct = New RiverControl.rcStatusLabel()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.btnPayNewProductAdd = New RiverControl.RiverButton()
        Me.btnPayNewProductMore = New RiverControl.RiverButton()
        Me.chkMemberInfoPayNew = New RiverControl.rcCheckBox()
        Me.btnPayNewProductPrint = New RiverControl.RiverButton()
        Me.btnPayNewProductExcel = New RiverControl.RiverButton()
        Me.btnPayNewProductLogisAdd = New RiverControl.RiverButton()
        Me.dtpMemberInfoPayNew = New RiverControl.rcDateTermSearch()
        Me.tabMemberPayTransaction = New System.Windows.Forms.TabPage()
        Me.RiverPanel16 = New RiverControl.RiverPanel()
        Me.lvPayNew = New RiverControl.RiverLsitView()
        Me.ColumnHeader108 = New System.Windows.Forms.ColumnHeader()
        Me.chShopNamePay = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader101 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader93 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader132 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader5 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader141 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader142 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader46 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader105 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader106 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader153 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader107 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader125 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader120 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader133 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader114 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader115 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader124 = New System.Windows.Forms.ColumnHeader()
        Me.chUserNamePayNew = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader130 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader131 = New System.Windows.Forms.ColumnHeader()
        Me.stPayNew = New RiverControl.rcStatusLabel()
        Me.Panel18 = New System.Windows.Forms.Panel()
        Me.chkSaleContainTF = New RiverControl.rcSwitch()
        Me.btnPayNewMore = New RiverControl.RiverButton()
        Me.chkPayNewTF = New RiverControl.rcCheckBox()
        Me.btnPayNewPrint = New RiverControl.RiverButton()
        Me.btnPayNewExcel = New RiverControl.RiverButton()
        Me.dtpPayNew = New RiverControl.rcDateTermSearch()
        Me.tabMemberPayment = New System.Windows.Forms.TabPage()
        Me.RiverPanel8 = New RiverControl.RiverPanel()
        Me.lvMemberInfoPayment = New RiverControl.RiverLsitView()
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader13 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader51 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader14 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader44 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader45 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader154 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader16 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader18 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader17 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader6 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader83 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader49 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader24 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader78 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader41 = New System.Windows.Forms.ColumnHeader()
        Me.chUserNamePay = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader75 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader76 = New System.Windows.Forms.ColumnHeader()
        Me.chLogis = New System.Windows.Forms.ColumnHeader()
        Me.stMemberInfoPayment = New RiverControl.rcStatusLabel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.btnPaymentMore = New RiverControl.RiverButton()
        Me.chkMemberInfoPayment = New RiverControl.rcCheckBox()
        Me.btnCouponUseList = New RiverControl.RiverButton()
        Me.btnMemberPaymentAdd = New RiverControl.RiverButton()
        Me.btnMemberPaymentPrint = New RiverControl.RiverButton()
        Me.btnMemberPaymentExcel = New RiverControl.RiverButton()
        Me.dtpMemberInfoPayment = New RiverControl.rcDateTermSearch()
        Me.cboProductType = New RiverControl.RiverCombo()
        Me.tabMemberPlan = New System.Windows.Forms.TabPage()
        Me.RiverPanel6 = New RiverControl.RiverPanel()
        Me.lvMemberInfoPlan = New RiverControl.RiverLsitView()
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader147 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader33 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader36 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader37 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader144 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader145 = New System.Windows.Forms.ColumnHeader()
        Me.stMemberInfoPlan = New RiverControl.rcStatusLabel()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.btnMemberPlanModify = New RiverControl.RiverButton()
        Me.btnMemberPlanRemove = New RiverControl.RiverButton()
        Me.chkMemberPlanDate = New RiverControl.rcCheckBox()
        Me.btnMemberPlanAdd = New RiverControl.RiverButton()
        Me.btnMemberPlanPrint = New RiverControl.RiverButton()
        Me.btnMemberPlanExcel = New RiverControl.RiverButton()
        Me.dtpMemberPlanDate = New RiverControl.rcDateTermSearch()
        Me.tabMemberMemo = New System.Windows.Forms.TabPage()
        Me.RiverPanel11 = New RiverControl.RiverPanel()
        Me.lvMemberInfoMemo = New RiverControl.RiverLsitView()
        Me.ColumnHeader65 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader79 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader66 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader67 = New System.Windows.Forms.ColumnHeader()
        Me.chUserNameMemo = New System.Windows.Forms.ColumnHeader()
        Me.stMemberInfoMemo = New RiverControl.rcStatusLabel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.chkMemoOnlyTF = New RiverControl.rcCheckBox()
        Me.btnMemberMemoKeyword = New RiverControl.RiverButton()
        Me.txtMemberMemoKeyword = New RiverControl.RiverTextBox()
        Me.btnMemberInfoMemoAdd = New RiverControl.RiverButton()
        Me.btnMemberInfoMemoPrint = New RiverControl.RiverButton()
        Me.btnMemberInfoMemoExcel = New RiverControl.RiverButton()
        Me.btnMemberInfoMemoModify = New RiverControl.RiverButton()
        Me.btnMemberInfoMemoRemove = New RiverControl.RiverButton()
        Me.tabMemberReserve = New System.Windows.Forms.TabPage()
        Me.RiverPanel1 = New RiverControl.RiverPanel()
        Me.lvMemberInfoReserve = New RiverControl.RiverLsitView()
        Me.ColumnHeader7 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader146 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader8 = New System.Windows.Forms.ColumnHeader()
        Me.chShopNameReserve = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader68 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader9 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader74 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader11 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader111 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader10 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader12 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader15 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader77 = New System.Windows.Forms.ColumnHeader()
        Me.chUserNameReserve = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader149 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader150 = New System.Windows.Forms.ColumnHeader()
        Me.stMemberInfoReserve = New RiverControl.rcStatusLabel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.btnMemberReserveStatus = New RiverControl.RiverButton()
        Me.btnReserveMore = New RiverControl.RiverButton()
        Me.chkMemberInfoReserve = New RiverControl.rcCheckBox()
        Me.btnMemberReserveAdd = New RiverControl.RiverButton()
        Me.btnMemberReservePrint = New RiverControl.RiverButton()
        Me.btnMemberReserveExcel = New RiverControl.RiverButton()
        Me.dtpMemberInfoReserve = New RiverControl.rcDateTermSearch()
        Me.tabMemberCounsel = New System.Windows.Forms.TabPage()
        Me.RiverPanel2 = New RiverControl.RiverPanel()
        Me.lvMemberInfoCounsel = New RiverControl.RiverLsitView()
        Me.ColumnHeader19 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader20 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader21 = New System.Windows.Forms.ColumnHeader()
        Me.chUserNameCounsel = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader22 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader23 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader55 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader48 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader57 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader56 = New System.Windows.Forms.ColumnHeader()
        Me.stMemberInfoCounsel = New RiverControl.rcStatusLabel()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.btnCounselMore = New RiverControl.RiverButton()
        Me.btnMemberCounselDetail = New RiverControl.RiverButton()
        Me.chkMemberInfoCounsel = New RiverControl.rcCheckBox()
        Me.btnMemberCounselPrint = New RiverControl.RiverButton()
        Me.btnMemberCounselExcel = New RiverControl.RiverButton()
        Me.dtpMemberInfoCounsel = New RiverControl.rcDateTermSearch()
        Me.tabMemberAttend = New System.Windows.Forms.TabPage()
        Me.RiverPanel3 = New RiverControl.RiverPanel()
        Me.lvMemberInfoAttend = New RiverControl.RiverLsitView()
        Me.ColumnHeader35 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader148 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader38 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader39 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader40 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader152 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader62 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader64 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader113 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader134 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader135 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader136 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader137 = New System.Windows.Forms.ColumnHeader()
        Me.imgAttend = New System.Windows.Forms.ImageList(Me.components)
        Me.calMemberAttend = New RenriLia.ucCalendar()
        Me.stMemberInfoAttend = New RiverControl.rcStatusLabel()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.chkAttendTF = New RiverControl.rcCheckBox()
        Me.dtpAttendDate = New RiverControl.rcDateTermSearch()
        Me.btnMemberAttendAdd = New RiverControl.RiverButton()
        Me.btnMemberAttendExcel = New RiverControl.RiverButton()
        Me.btnMemberAttendPrint = New RiverControl.RiverButton()
        Me.rsAttendView = New RiverControl.rcSwitch()
        Me.btnMemberAttendRemove = New RiverControl.RiverButton()
        Me.btnMemberAttendModify = New RiverControl.RiverButton()
        Me.tabMemberPoint = New System.Windows.Forms.TabPage()
        Me.RiverPanel4 = New RiverControl.RiverPanel()
        Me.lvMemberInfoPoint = New RiverControl.RiverLsitView()
        Me.ColumnHeader34 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader151 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader30 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader31 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader32 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader138 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader139 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader140 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader52 = New System.Windows.Forms.ColumnHeader()
        Me.stMemberInfoPoint = New RiverControl.rcStatusLabel()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.chkMemberInfoPoint = New RiverControl.rcCheckBox()
        Me.btnMemberPointAdd2 = New RiverControl.RiverButton()
        Me.btnMemberPointPrint = New RiverControl.RiverButton()
        Me.btnMemberPointInit = New RiverControl.RiverButton()
        Me.btnMemberPointExcel = New RiverControl.RiverButton()
        Me.btnMemberPointModify = New RiverControl.RiverButton()
        Me.btnMemberPointDelete = New RiverControl.RiverButton()
        Me.dtpMemberInfoPoint = New RiverControl.rcDateTermSearch()
        Me.tabMemberFile = New System.Windows.Forms.TabPage()
        Me.RiverPanel12 = New RiverControl.RiverPanel()
        Me.lvMemberInfoFile = New RiverControl.RiverLsitView()
        Me.ColumnHeader69 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader70 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader71 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader72 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader73 = New System.Windows.Forms.ColumnHeader()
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
        Me.tabMemberLogis = New System.Windows.Forms.TabPage()
        Me.RiverPanel5 = New RiverControl.RiverPanel()
        Me.lvMemberInfoLogis = New RiverControl.RiverLsitView()
        Me.ColumnHeader42 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader43 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader47 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader50 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader53 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader54 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader80 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader81 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader82 = New System.Windows.Forms.ColumnHeader()
        Me.stMemberInfoLogis = New RiverControl.rcStatusLabel()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.btnLogisSearch = New RiverControl.RiverButton()
        Me.chkMemberInfoLogis = New RiverControl.rcCheckBox()
        Me.btnMemberLogisPrint = New RiverControl.RiverButton()
        Me.btnMemberLogisExcel = New RiverControl.RiverButton()
        Me.btnMemberLogisRemove = New RiverControl.RiverButton()
        Me.btnLogisAdd = New RiverControl.RiverButton()
        Me.btnMemberLogisModify = New RiverControl.RiverButton()
        Me.dtpMemberInfoLogis = New RiverControl.rcDateTermSearch()
        Me.tabMemberMessage = New System.Windows.Forms.TabPage()
        Me.RiverPanel9 = New RiverControl.RiverPanel()
        Me.lvMemberInfoTalk = New RiverControl.RiverLsitView()
        Me.ColumnHeader58 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader143 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader59 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader60 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader61 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader63 = New System.Windows.Forms.ColumnHeader()
        Me.stMemberInfoTalk = New RiverControl.rcStatusLabel()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.dtpMemberInfoTalk = New RiverControl.rcDateTermSearch()
        Me.btnMemberTalkPrint = New RiverControl.RiverButton()
        Me.btnMemberTalkExcel = New RiverControl.RiverButton()
        Me.btnMemberTalkDetail = New RiverControl.RiverButton()
        Me.tabMemberCall = New System.Windows.Forms.TabPage()
        Me.RiverPanel7 = New RiverControl.RiverPanel()
        Me.lvMemberInfoCall = New RiverControl.RiverLsitView()
        Me.ColumnHeader4 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader25 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader26 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader28 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader29 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader84 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader27 = New System.Windows.Forms.ColumnHeader()
        Me.stMemberInfoCall = New RiverControl.rcStatusLabel()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.dtpMemberCallDate = New RiverControl.rcDateTermSearch()
        Me.btnMemberCallPrint = New RiverControl.RiverButton()
        Me.btnMemberCallExcel = New RiverControl.RiverButton()
        Me.btnMemberCallModify = New RiverControl.RiverButton()
        Me.Splitter2 = New System.Windows.Forms.Splitter()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.pnlDetail = New System.Windows.Forms.Panel()
        Me.pnlMemberInfoDetail = New System.Windows.Forms.Panel()
        Me.cmsPayment = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.mnuDelayAdd = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuPaymentReturn = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuLogisAdd = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuPayLine = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuReceiptPrint = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuTranPrint = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuFormPrint = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuKsCatCancel = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuPaymentRefund = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuPaymentModify = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuPaymentRemove = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmsReserve = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.mnuMemberReservePayAdd = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuMemberReserveFix = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuMemberReserveCancel = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuMemberReserveNoShow = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuMemberReserveModify = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuMemberReserveDelete = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmsCounsel = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.mnuMemberCounselAdd = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuMemberCounselReply = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuMemberCounselAttachFile = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuMemberCounselModify = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuMemberCounselRemove = New System.Windows.Forms.ToolStripMenuItem()
        Me.BackgroundWorker2 = New System.ComponentModel.BackgroundWorker()
        Me.BackgroundWorker3 = New System.ComponentModel.BackgroundWorker()
        Me.chkMemberInfoRent = New RiverControl.rcCheckBox()
        Me.dtpMemberInfoRent = New RiverControl.rcDateTermSearch()
        Me.pnlBase.SuspendLayout()
        Me.pnlMemberTagMain.SuspendLayout()
        Me.pnlMemberFriendMain.SuspendLayout()
        Me.pnlMemberInfo.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.pnlNoPhoto.SuspendLayout()
        Me.pnlMemberName.SuspendLayout()
        Me.pnlPhoto.SuspendLayout()
        Me.pnlSummaryInfo.SuspendLayout()
        Me.pnlCompanyInfo.SuspendLayout()
        Me.pnlMemberPlan.SuspendLayout()
        Me.pnlMemberMemo.SuspendLayout()
        Me.pnlMemberMemoModify.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.tabMemberPayNewService.SuspendLayout()
        Me.RiverPanel13.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.tabMemberPayRent.SuspendLayout()
        Me.RiverPanel15.SuspendLayout()
        Me.Panel17.SuspendLayout()
        Me.tabMemberPayNew.SuspendLayout()
        Me.RiverPanel14.SuspendLayout()
        Me.Panel16.SuspendLayout()
        Me.Panel15.SuspendLayout()
        Me.tabMemberPayTransaction.SuspendLayout()
        Me.RiverPanel16.SuspendLayout()
        Me.Panel18.SuspendLayout()
        Me.tabMemberPayment.SuspendLayout()
        Me.RiverPanel8.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.tabMemberPlan.SuspendLayout()
        Me.RiverPanel6.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.tabMemberMemo.SuspendLayout()
        Me.RiverPanel11.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.tabMemberReserve.SuspendLayout()
        Me.RiverPanel1.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.tabMemberCounsel.SuspendLayout()
        Me.RiverPanel2.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.tabMemberAttend.SuspendLayout()
        Me.RiverPanel3.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.tabMemberPoint.SuspendLayout()
        Me.RiverPanel4.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.tabMemberFile.SuspendLayout()
        Me.RiverPanel12.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.tabMemberLogis.SuspendLayout()
        Me.RiverPanel5.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.tabMemberMessage.SuspendLayout()
        Me.RiverPanel9.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.tabMemberCall.SuspendLayout()
        Me.RiverPanel7.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.pnlDetail.SuspendLayout()
        Me.pnlMemberInfoDetail.SuspendLayout()
        Me.cmsPayment.SuspendLayout()
        Me.cmsReserve.SuspendLayout()
        Me.cmsCounsel.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlBase
        '
        Me.pnlBase.Controls.Add(Me.pnlMemberTagMain)
        Me.pnlBase.Controls.Add(Me.btnExpand)
        Me.pnlBase.Controls.Add(Me.Splitter1)
        Me.pnlBase.Controls.Add(Me.pnlMemberFriendMain)
        Me.pnlBase.Controls.Add(Me.LineSplitter)
        Me.pnlBase.Controls.Add(Me.pnlMemberInfo)
        Me.pnlBase.Controls.Add(Me.pnlMemberPlan)
        Me.pnlBase.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlBase.Location = New System.Drawing.Point(0, 0)
        Me.pnlBase.Name = "pnlBase"
        Me.pnlBase.Size = New System.Drawing.Size(1348, 488)
        Me.pnlBase.TabIndex = 0
        '
        'pnlMemberTagMain
        '
        Me.pnlMemberTagMain.Controls.Add(Me.Label47)
        Me.pnlMemberTagMain.Controls.Add(Me.pnlMemberTags)
        Me.pnlMemberTagMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlMemberTagMain.Location = New System.Drawing.Point(1017, 40)
        Me.pnlMemberTagMain.Name = "pnlMemberTagMain"
        Me.pnlMemberTagMain.Size = New System.Drawing.Size(331, 247)
        Me.pnlMemberTagMain.TabIndex = 91
        '
        'Label47
        '
        Me.Label47.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label47.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label47.ForeColor = System.Drawing.Color.DimGray
        Me.Label47.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label47.Location = New System.Drawing.Point(0, 0)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(331, 24)
        Me.Label47.TabIndex = 46
        Me.Label47.Text = "회원 태그"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlMemberTags
        '
        Me.pnlMemberTags.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.pnlMemberTags.AutoScroll = True
        Me.pnlMemberTags.Location = New System.Drawing.Point(8, 32)
        Me.pnlMemberTags.Margin = New System.Windows.Forms.Padding(0)
        Me.pnlMemberTags.Name = "pnlMemberTags"
        Me.pnlMemberTags.Size = New System.Drawing.Size(322, 216)
        Me.pnlMemberTags.TabIndex = 0
        '
        'btnExpand
        '
        Me.btnExpand.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnExpand.BackColor = System.Drawing.Color.Transparent
        Me.btnExpand.ForeColor = System.Drawing.Color.DimGray
        Me.btnExpand.ImageIndex = 1
        Me.btnExpand.ImageList = Me.imgArrow
        Me.btnExpand.Location = New System.Drawing.Point(666, 464)
        Me.btnExpand.Name = "btnExpand"
        Me.btnExpand.Size = New System.Drawing.Size(16, 16)
        Me.btnExpand.TabIndex = 97
        Me.btnExpand.Text = " "
        Me.btnExpand.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'imgArrow
        '
        Me.imgArrow.ImageStream = CType(resources.GetObject("imgArrow.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgArrow.TransparentColor = System.Drawing.Color.Transparent
        Me.imgArrow.Images.SetKeyName(0, "arrow_up.png")
        Me.imgArrow.Images.SetKeyName(1, "arrow_down.png")
        '
        'Splitter1
        '
        Me.Splitter1.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.Splitter1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Splitter1.Location = New System.Drawing.Point(1017, 287)
        Me.Splitter1.Name = "Splitter1"
        Me.Splitter1.Size = New System.Drawing.Size(331, 1)
        Me.Splitter1.TabIndex = 96
        Me.Splitter1.TabStop = False
        '
        'pnlMemberFriendMain
        '
        Me.pnlMemberFriendMain.Controls.Add(Me.UcFriendsList1)
        Me.pnlMemberFriendMain.Controls.Add(Me.Label1)
        Me.pnlMemberFriendMain.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlMemberFriendMain.Location = New System.Drawing.Point(1017, 288)
        Me.pnlMemberFriendMain.Name = "pnlMemberFriendMain"
        Me.pnlMemberFriendMain.Size = New System.Drawing.Size(331, 200)
        Me.pnlMemberFriendMain.TabIndex = 95
        '
        'UcFriendsList1
        '
        Me.UcFriendsList1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.UcFriendsList1.BackColor = System.Drawing.Color.White
        Me.UcFriendsList1.Location = New System.Drawing.Point(8, 32)
        Me.UcFriendsList1.Margin = New System.Windows.Forms.Padding(3, 11, 3, 11)
        Me.UcFriendsList1.Name = "UcFriendsList1"
        Me.UcFriendsList1.Size = New System.Drawing.Size(322, 168)
        Me.UcFriendsList1.TabIndex = 47
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(331, 24)
        Me.Label1.TabIndex = 46
        Me.Label1.Text = "관계"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LineSplitter
        '
        Me.LineSplitter.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.LineSplitter.Dock = System.Windows.Forms.DockStyle.Left
        Me.LineSplitter.Location = New System.Drawing.Point(1016, 40)
        Me.LineSplitter.Name = "LineSplitter"
        Me.LineSplitter.Size = New System.Drawing.Size(1, 448)
        Me.LineSplitter.TabIndex = 94
        '
        'pnlMemberInfo
        '
        Me.pnlMemberInfo.Controls.Add(Me.Panel14)
        Me.pnlMemberInfo.Controls.Add(Me.btnGiftSend)
        Me.pnlMemberInfo.Controls.Add(Me.txtAge)
        Me.pnlMemberInfo.Controls.Add(Me.btnCopyAccount)
        Me.pnlMemberInfo.Controls.Add(Me.Label2)
        Me.pnlMemberInfo.Controls.Add(Me.lblTel)
        Me.pnlMemberInfo.Controls.Add(Me.lblMobile2)
        Me.pnlMemberInfo.Controls.Add(Me.pnlSummaryInfo)
        Me.pnlMemberInfo.Controls.Add(Me.lblMobile1)
        Me.pnlMemberInfo.Controls.Add(Me.pnlCompanyInfo)
        Me.pnlMemberInfo.Controls.Add(Me.lblFax)
        Me.pnlMemberInfo.Controls.Add(Me.btnPwdView)
        Me.pnlMemberInfo.Controls.Add(Me.lblMemberPoint)
        Me.pnlMemberInfo.Controls.Add(Me.txtLastSmsMessage)
        Me.pnlMemberInfo.Controls.Add(Me.lblMemberNo)
        Me.pnlMemberInfo.Controls.Add(Me.Label37)
        Me.pnlMemberInfo.Controls.Add(Me.lblCardNumber)
        Me.pnlMemberInfo.Controls.Add(Me.txtBankName)
        Me.pnlMemberInfo.Controls.Add(Me.lblNickName)
        Me.pnlMemberInfo.Controls.Add(Me.btnMapView)
        Me.pnlMemberInfo.Controls.Add(Me.lblLockerInfo)
        Me.pnlMemberInfo.Controls.Add(Me.Label41)
        Me.pnlMemberInfo.Controls.Add(Me.lblMemberGroup)
        Me.pnlMemberInfo.Controls.Add(Me.Label20)
        Me.pnlMemberInfo.Controls.Add(Me.btnCardModify)
        Me.pnlMemberInfo.Controls.Add(Me.txtMemberAddr)
        Me.pnlMemberInfo.Controls.Add(Me.Label38)
        Me.pnlMemberInfo.Controls.Add(Me.btnMemberPointAdd)
        Me.pnlMemberInfo.Controls.Add(Me.txtAccountNumber)
        Me.pnlMemberInfo.Controls.Add(Me.btnLockerModify)
        Me.pnlMemberInfo.Controls.Add(Me.txtBankOwner)
        Me.pnlMemberInfo.Controls.Add(Me.txtMemberNo)
        Me.pnlMemberInfo.Controls.Add(Me.Label39)
        Me.pnlMemberInfo.Controls.Add(Me.btnFaxSend)
        Me.pnlMemberInfo.Controls.Add(Me.Label42)
        Me.pnlMemberInfo.Controls.Add(Me.txtMemberGroup)
        Me.pnlMemberInfo.Controls.Add(Me.txtBankNickname)
        Me.pnlMemberInfo.Controls.Add(Me.lblUserName)
        Me.pnlMemberInfo.Controls.Add(Me.txtKioskPwd)
        Me.pnlMemberInfo.Controls.Add(Me.lblRegReason)
        Me.pnlMemberInfo.Controls.Add(Me.txtNickName)
        Me.pnlMemberInfo.Controls.Add(Me.Label40)
        Me.pnlMemberInfo.Controls.Add(Me.txtUserName)
        Me.pnlMemberInfo.Controls.Add(Me.lblAdverChannel)
        Me.pnlMemberInfo.Controls.Add(Me.lblCarName)
        Me.pnlMemberInfo.Controls.Add(Me.txtMemberPoint)
        Me.pnlMemberInfo.Controls.Add(Me.txtCarInfo)
        Me.pnlMemberInfo.Controls.Add(Me.txtCardNumber)
        Me.pnlMemberInfo.Controls.Add(Me.txtLockerInfo)
        Me.pnlMemberInfo.Controls.Add(Me.txtTelNum)
        Me.pnlMemberInfo.Controls.Add(Me.txtAgeRangeName)
        Me.pnlMemberInfo.Controls.Add(Me.txtMobile2)
        Me.pnlMemberInfo.Controls.Add(Me.lblAgeRange)
        Me.pnlMemberInfo.Controls.Add(Me.btnCallTel)
        Me.pnlMemberInfo.Controls.Add(Me.txtMobile1)
        Me.pnlMemberInfo.Controls.Add(Me.btnCallMobile2)
        Me.pnlMemberInfo.Controls.Add(Me.txtFaxNum)
        Me.pnlMemberInfo.Controls.Add(Me.txtWeddingDay)
        Me.pnlMemberInfo.Controls.Add(Me.txtRegReason)
        Me.pnlMemberInfo.Controls.Add(Me.txtCounselReserve)
        Me.pnlMemberInfo.Controls.Add(Me.txtAdverChannel)
        Me.pnlMemberInfo.Controls.Add(Me.Label33)
        Me.pnlMemberInfo.Controls.Add(Me.btnMemberGroupModify)
        Me.pnlMemberInfo.Controls.Add(Me.lblWedding)
        Me.pnlMemberInfo.Controls.Add(Me.lblTelMemo)
        Me.pnlMemberInfo.Controls.Add(Me.txtBirthday)
        Me.pnlMemberInfo.Controls.Add(Me.txtEndDate)
        Me.pnlMemberInfo.Controls.Add(Me.txtTelMemo)
        Me.pnlMemberInfo.Controls.Add(Me.txtRegDate)
        Me.pnlMemberInfo.Controls.Add(Me.lblEtc1)
        Me.pnlMemberInfo.Controls.Add(Me.btnCallMobile1)
        Me.pnlMemberInfo.Controls.Add(Me.lblEtc2)
        Me.pnlMemberInfo.Controls.Add(Me.txtEtcInfo1)
        Me.pnlMemberInfo.Controls.Add(Me.Label32)
        Me.pnlMemberInfo.Controls.Add(Me.lblBirth)
        Me.pnlMemberInfo.Controls.Add(Me.txtHomepage)
        Me.pnlMemberInfo.Controls.Add(Me.txtEtcInfo2)
        Me.pnlMemberInfo.Controls.Add(Me.Label12)
        Me.pnlMemberInfo.Controls.Add(Me.Label17)
        Me.pnlMemberInfo.Controls.Add(Me.txtEmail)
        Me.pnlMemberInfo.Controls.Add(Me.btnHomepageView)
        Me.pnlMemberInfo.Controls.Add(Me.Label11)
        Me.pnlMemberInfo.Controls.Add(Me.txtMsgRcvInfo)
        Me.pnlMemberInfo.Controls.Add(Me.btnMsgRcvInfoModify)
        Me.pnlMemberInfo.Controls.Add(Me.btnCounselReserveModify)
        Me.pnlMemberInfo.Dock = System.Windows.Forms.DockStyle.Left
        Me.pnlMemberInfo.Location = New System.Drawing.Point(0, 40)
        Me.pnlMemberInfo.Name = "pnlMemberInfo"
        Me.pnlMemberInfo.Size = New System.Drawing.Size(1016, 448)
        Me.pnlMemberInfo.TabIndex = 93
        '
        'Panel14
        '
        Me.Panel14.Controls.Add(Me.pnlNoPhoto)
        Me.Panel14.Controls.Add(Me.txtMemberKey)
        Me.Panel14.Controls.Add(Me.pnlMemberName)
        Me.Panel14.Controls.Add(Me.pnlPhoto)
        Me.Panel14.Location = New System.Drawing.Point(8, 8)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Padding = New System.Windows.Forms.Padding(0, 0, 8, 0)
        Me.Panel14.Size = New System.Drawing.Size(200, 176)
        Me.Panel14.TabIndex = 97
        '
        'pnlNoPhoto
        '
        Me.pnlNoPhoto.Controls.Add(Me.txtCallName)
        Me.pnlNoPhoto.Controls.Add(Me.Label9)
        Me.pnlNoPhoto.Controls.Add(Me.Label8)
        Me.pnlNoPhoto.Controls.Add(Me.txtMemberStatus2)
        Me.pnlNoPhoto.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlNoPhoto.Location = New System.Drawing.Point(0, 176)
        Me.pnlNoPhoto.Name = "pnlNoPhoto"
        Me.pnlNoPhoto.Size = New System.Drawing.Size(192, 72)
        Me.pnlNoPhoto.TabIndex = 97
        '
        'txtCallName
        '
        Me.txtCallName.BackColor = System.Drawing.Color.White
        Me.txtCallName.ForeColor = System.Drawing.Color.Black
        Me.txtCallName.Location = New System.Drawing.Point(80, 8)
        Me.txtCallName.MaxLength = 40
        Me.txtCallName.Name = "txtCallName"
        Me.txtCallName.ReadOnly = True
        Me.txtCallName.SetBackColor = System.Drawing.Color.White
        Me.txtCallName.SetBackColorChange = True
        Me.txtCallName.SetEnterToTabTF = False
        Me.txtCallName.SetForeColor = System.Drawing.Color.Black
        Me.txtCallName.SetInputAutoComma = False
        Me.txtCallName.SetInputDecimalPoint = False
        Me.txtCallName.SetInputMinus = False
        Me.txtCallName.SetInputNumber = False
        Me.txtCallName.SetInputPlus = False
        Me.txtCallName.Size = New System.Drawing.Size(112, 25)
        Me.txtCallName.TabIndex = 100
        Me.txtCallName.TextDefault = ""
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label9.ForeColor = System.Drawing.Color.DimGray
        Me.Label9.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label9.Location = New System.Drawing.Point(0, 8)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(72, 24)
        Me.Label9.TabIndex = 99
        Me.Label9.Text = "호칭"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label8.ForeColor = System.Drawing.Color.DimGray
        Me.Label8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label8.Location = New System.Drawing.Point(0, 40)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(72, 24)
        Me.Label8.TabIndex = 97
        Me.Label8.Text = "상태"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMemberStatus2
        '
        Me.txtMemberStatus2.BackColor = System.Drawing.Color.Silver
        Me.txtMemberStatus2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMemberStatus2.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtMemberStatus2.ForeColor = System.Drawing.Color.White
        Me.txtMemberStatus2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtMemberStatus2.Location = New System.Drawing.Point(80, 40)
        Me.txtMemberStatus2.Name = "txtMemberStatus2"
        Me.txtMemberStatus2.Size = New System.Drawing.Size(114, 24)
        Me.txtMemberStatus2.TabIndex = 96
        Me.txtMemberStatus2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtMemberKey
        '
        Me.txtMemberKey.BackColor = System.Drawing.Color.Black
        Me.txtMemberKey.Font = New System.Drawing.Font("굴림", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtMemberKey.ForeColor = System.Drawing.Color.White
        Me.txtMemberKey.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtMemberKey.Location = New System.Drawing.Point(0, 0)
        Me.txtMemberKey.Name = "txtMemberKey"
        Me.txtMemberKey.Size = New System.Drawing.Size(56, 24)
        Me.txtMemberKey.TabIndex = 71
        Me.txtMemberKey.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.txtMemberKey.Visible = False
        '
        'pnlMemberName
        '
        Me.pnlMemberName.Controls.Add(Me.txtMemberName)
        Me.pnlMemberName.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlMemberName.fnSetDiameter = 0
        Me.pnlMemberName.fnSetGradientColor = System.Drawing.Color.White
        Me.pnlMemberName.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.pnlMemberName.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.pnlMemberName.Location = New System.Drawing.Point(0, 128)
        Me.pnlMemberName.Name = "pnlMemberName"
        Me.pnlMemberName.Padding = New System.Windows.Forms.Padding(1)
        Me.pnlMemberName.Size = New System.Drawing.Size(192, 48)
        Me.pnlMemberName.TabIndex = 1
        '
        'txtMemberName
        '
        Me.txtMemberName.BackColor = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.txtMemberName.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtMemberName.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtMemberName.Font = New System.Drawing.Font("맑은 고딕", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtMemberName.ForeColor = System.Drawing.Color.White
        Me.txtMemberName.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtMemberName.Location = New System.Drawing.Point(1, 1)
        Me.txtMemberName.Name = "txtMemberName"
        Me.txtMemberName.Padding = New System.Windows.Forms.Padding(0, 2, 0, 4)
        Me.txtMemberName.Size = New System.Drawing.Size(190, 46)
        Me.txtMemberName.TabIndex = 0
        Me.txtMemberName.Text = " "
        Me.txtMemberName.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlPhoto
        '
        Me.pnlPhoto.Controls.Add(Me.btnMemberPhotoRemove)
        Me.pnlPhoto.Controls.Add(Me.txtMemberStatus)
        Me.pnlPhoto.Controls.Add(Me.btnMemberPhotoModify)
        Me.pnlPhoto.Controls.Add(Me.UcMemberPhoto1)
        Me.pnlPhoto.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlPhoto.Location = New System.Drawing.Point(0, 0)
        Me.pnlPhoto.Name = "pnlPhoto"
        Me.pnlPhoto.Size = New System.Drawing.Size(192, 128)
        Me.pnlPhoto.TabIndex = 96
        '
        'btnMemberPhotoRemove
        '
        Me.btnMemberPhotoRemove.BackColor = System.Drawing.Color.Transparent
        Me.btnMemberPhotoRemove.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnMemberPhotoRemove.Image = CType(resources.GetObject("btnMemberPhotoRemove.Image"), System.Drawing.Image)
        Me.btnMemberPhotoRemove.Location = New System.Drawing.Point(170, 104)
        Me.btnMemberPhotoRemove.Name = "btnMemberPhotoRemove"
        Me.btnMemberPhotoRemove.Size = New System.Drawing.Size(16, 16)
        Me.btnMemberPhotoRemove.TabIndex = 1
        Me.btnMemberPhotoRemove.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtMemberStatus
        '
        Me.txtMemberStatus.BackColor = System.Drawing.Color.OrangeRed
        Me.txtMemberStatus.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
        Me.InitializeComponentPart7()
        Me.InitializeComponentPart8()
        Me.InitializeComponentPart9()
    End Sub

End Class
