Partial Class ucCounselList
    Inherits RenriLia.uc00UserControl

    '참고: 다음 프로시저는 Windows Form 디자이너에 필요합니다.
    '수정하려면 Windows Form 디자이너를 사용하십시오.  
    '코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()

        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucCounselList))
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.tabCounseling = New System.Windows.Forms.TabPage()
        Me.RiverPanel2 = New RiverControl.RiverPanel()
        Me.lvCounselCounseling = New RiverControl.RiverLsitView()
        Me.chMemberNoCounseling = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chMemberNameCounseling = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chCallNameCounseling = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chNickNameCounseling = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chMemberGroupCounseling = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader29 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chAgeRangeCounseling = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chMobile1Counseling = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader15 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader16 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader17 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader19 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader21 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader27 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chUserNameCounseling = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader25 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.btnKeywordSearchMember2 = New RiverControl.RiverButton()
        Me.dtpCounselDate2 = New RiverControl.rcDateTermSearch()
        Me.cboCounselUserName2 = New RiverControl.RiverCombo()
        Me.btnKeywordSearch2 = New RiverControl.RiverButton()
        Me.txtSearchKeyword2 = New RiverControl.RiverTextBox()
        Me.cboMemberGroup2 = New RiverControl.RiverCombo()
        Me.cboCounselMethod2 = New RiverControl.RiverCombo()
        Me.cboCounselDiv2 = New RiverControl.RiverCombo()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.btnCounsellingCounselAddNew = New RiverControl.RiverButtonTop()
        Me.btnCounsellingCounselAdd = New RiverControl.RiverButtonTop()
        Me.btnCounselingDetail = New RiverControl.RiverButtonTop()
        Me.btnCounselTextCounselling = New RiverControl.RiverButtonTop()
        Me.btnCounselingFormPrint = New RiverControl.RiverButtonTop()
        Me.btnCounselingCall = New RiverControl.RiverButtonTop()
        Me.btnCounselReply = New RiverControl.RiverButtonTop()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.btnCounselingMemberPopup = New RiverControl.RiverButtonTop()
        Me.btnCounselingModifyCancel = New RiverControl.RiverButtonTop()
        Me.btnCounselingModifyProcess = New RiverControl.RiverButtonTop()
        Me.btnCounselingModifyComplete = New RiverControl.RiverButtonTop()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.btnCounselingSms = New RiverControl.RiverButtonTop()
        Me.btnCounselingExcel = New RiverControl.RiverButtonTop()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.btnCounselingRemove = New RiverControl.RiverButtonTop()
        Me.btnCounselingModify = New RiverControl.RiverButtonTop()
        Me.btnCounselingRefresh = New RiverControl.RiverButtonTop()
        Me.stCounseling = New RiverControl.rcStatusLabel()
        Me.tabTable = New System.Windows.Forms.TabPage()
        Me.RiverPanel1 = New RiverControl.RiverPanel()
        Me.lvCounselMember = New RiverControl.RiverLsitView()
        Me.chMemberNo = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chMemberName = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chCallName = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chNickName = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chMemberGroup = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader39 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chAgeRange = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chMobile1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader6 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader7 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader8 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader9 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader20 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader10 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader28 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader23 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chUserName = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader24 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.stMember = New RiverControl.rcStatusLabel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.btnCounselSearchMember = New RiverControl.RiverButton()
        Me.cboCounselUserName = New RiverControl.RiverCombo()
        Me.chkImportantTF = New RiverControl.rcCheckBox()
        Me.btnKeywordSearch = New RiverControl.RiverButton()
        Me.txtSearchKeyword = New RiverControl.RiverTextBox()
        Me.cboMemberGroup = New RiverControl.RiverCombo()
        Me.cboCounselMethod = New RiverControl.RiverCombo()
        Me.cboCounselDiv = New RiverControl.RiverCombo()
        Me.cboCounselStatus = New RiverControl.RiverCombo()
        Me.dtpCounselDate = New RiverControl.rcDateTermSearch()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.btnCounselDetail = New RiverControl.RiverButtonTop()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.btnCounselText = New RiverControl.RiverButtonTop()
        Me.btnCounselFormPrint = New RiverControl.RiverButtonTop()
        Me.btnCounselCall = New RiverControl.RiverButtonTop()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.btnMemberPopup = New RiverControl.RiverButtonTop()
        Me.btnCounselAttachFile = New RiverControl.RiverButtonTop()
        Me.btnCounselModifyCancel = New RiverControl.RiverButtonTop()
        Me.btnCounselSms = New RiverControl.RiverButtonTop()
        Me.btnCounselModifyProcess = New RiverControl.RiverButtonTop()
        Me.btnCounselModifyReceipt = New RiverControl.RiverButtonTop()
        Me.btnCounselModifyComplete = New RiverControl.RiverButtonTop()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.btnCounselExcel = New RiverControl.RiverButtonTop()
        Me.btnCounselRemove = New RiverControl.RiverButtonTop()
        Me.btnCounselModify = New RiverControl.RiverButtonTop()
        Me.btnCounselRefresh = New RiverControl.RiverButtonTop()
        Me.tabCounselReserve = New System.Windows.Forms.TabPage()
        Me.RiverPanel7 = New RiverControl.RiverPanel()
        Me.lvReserveCounsel = New RiverControl.RiverLsitView()
        Me.chMemberNoReserve = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chMemberNameReserve = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chCallNameReserve = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chNickNameReserve = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chMemberGroupReserve = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chGenderReserve = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chAgeRangeReserve = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chUserNameReserve = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chMobile1Reserve = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader63 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader76 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader40 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.dtpReserveCounselDate = New RiverControl.rcDateTermSearch()
        Me.btnReserveSearchKeyword = New RiverControl.RiverButton()
        Me.txtReserveSearchKeyword = New RiverControl.RiverTextBox()
        Me.cboReserveMemberGroup = New RiverControl.RiverCombo()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.btnReserveCounselDetail = New RiverControl.RiverButtonTop()
        Me.btnReserveCall = New RiverControl.RiverButtonTop()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.btnReserveCounselDateModify = New RiverControl.RiverButtonTop()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.btnReserveMemberPopup = New RiverControl.RiverButtonTop()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.btnReserveSms = New RiverControl.RiverButtonTop()
        Me.btnReserveExcel = New RiverControl.RiverButtonTop()
        Me.btnReserveCounselAdd = New RiverControl.RiverButtonTop()
        Me.btnReserveRefresh = New RiverControl.RiverButtonTop()
        Me.stReserveCounsel = New RiverControl.rcStatusLabel()
        Me.tabMonthly = New System.Windows.Forms.TabPage()
        Me.RiverPanel6 = New RiverControl.RiverPanel()
        Me.lvCounselMonthly = New RiverControl.RiverLsitView()
        Me.chMemberNoMonthly = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chMemberNameMonthly = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chCallNameMonthly = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chNickNameMonthly = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chMemberGroupMonthly = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader43 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chAgeRangeMonthly = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chMobile1Monthly = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader42 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader32 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader33 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader34 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader36 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader45 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader46 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chUserNameMonthly = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader50 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.cboMonthlyMemberTag = New RiverControl.RiverCombo()
        Me.cboMonthlyMemberStatus = New RiverControl.RiverCombo()
        Me.cboMonthlyUserName = New RiverControl.RiverCombo()
        Me.btnMonthlyMemberSearch = New RiverControl.RiverButton()
        Me.txtMonthlyMemberSearch = New RiverControl.RiverTextBox()
        Me.cboMonthlyMemberGroup = New RiverControl.RiverCombo()
        Me.dtpMonthlyDate = New RiverControl.rcDateTermSearch()
        Me.stMonthly = New RiverControl.rcStatusLabel()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.btnMonthlyDetail = New RiverControl.RiverButtonTop()
        Me.btnMonthlyCall = New RiverControl.RiverButtonTop()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.btnMonthlyMemberPopup = New RiverControl.RiverButtonTop()
        Me.btnMonthlyAdd = New RiverControl.RiverButtonTop()
        Me.btnMonthlyAttachFile = New RiverControl.RiverButtonTop()
        Me.btnMonthlyModifyCancel = New RiverControl.RiverButtonTop()
        Me.btnMonthlySms = New RiverControl.RiverButtonTop()
        Me.btnMonthlyModifyProcess = New RiverControl.RiverButtonTop()
        Me.btnMonthlyModifyReceipt = New RiverControl.RiverButtonTop()
        Me.btnMonthlyModifyComplete = New RiverControl.RiverButtonTop()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.btnMonthlyExcel = New RiverControl.RiverButtonTop()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.btnMonthlyRemove = New RiverControl.RiverButtonTop()
        Me.btnMonthlyModify = New RiverControl.RiverButtonTop()
        Me.btnMonthlyRefresh = New RiverControl.RiverButtonTop()
        Me.tabCounselQues = New System.Windows.Forms.TabPage()
        Me.RiverPanel3 = New RiverControl.RiverPanel()
        Me.lvCounselMemberQues = New RiverControl.RiverLsitView()
        Me.chMemberNoQuesList = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chMemberNameQuesList = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chCallNameQuesList = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chNickNameQuesList = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chMemberGroupQuesList = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chAgeRangeQuesList = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chMobile1QuesList = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader13 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader14 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader22 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader26 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader31 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader37 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chUserNameQuesList = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.btnCounselSearchMemberQues = New RiverControl.RiverButton()
        Me.chkImportantTFQues = New RiverControl.rcCheckBox()
        Me.cboCounselUserNameQues = New RiverControl.RiverCombo()
        Me.cboMemberGroupQues = New RiverControl.RiverCombo()
        Me.cboCounselMethodQues = New RiverControl.RiverCombo()
        Me.cboCounselDivQues = New RiverControl.RiverCombo()
        Me.cboCounselStatusQues = New RiverControl.RiverCombo()
        Me.dtpCounselDateQues = New RiverControl.rcDateTermSearch()
        Me.btnQuesListMemberSearch = New RiverControl.RiverButton()
        Me.txtQuesListMemberSearch = New RiverControl.RiverTextBox()
        Me.stCounselQuesList = New RiverControl.rcStatusLabel()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.btnQuesListDetail = New RiverControl.RiverButtonTop()
        Me.btnQuesListCall = New RiverControl.RiverButtonTop()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.btnQuesListMemberPopup = New RiverControl.RiverButtonTop()
        Me.btnQuesListAttachFile = New RiverControl.RiverButtonTop()
        Me.btnQuesListCancel = New RiverControl.RiverButtonTop()
        Me.btnQuesListSms = New RiverControl.RiverButtonTop()
        Me.btnQuesListProcess = New RiverControl.RiverButtonTop()
        Me.btnQuesListReceipt = New RiverControl.RiverButtonTop()
        Me.btnQuesListComplete = New RiverControl.RiverButtonTop()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.btnQuesListExcel = New RiverControl.RiverButtonTop()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.btnQuesListRemove = New RiverControl.RiverButtonTop()
        Me.btnQuesListModify = New RiverControl.RiverButtonTop()
        Me.btnQuesListRefresh = New RiverControl.RiverButtonTop()
        Me.tabQues = New System.Windows.Forms.TabPage()
        Me.RiverPanel8 = New RiverControl.RiverPanel()
        Me.lvCounselQuesMember = New RiverControl.RiverLsitView()
        Me.chMemberNoQues = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chMemberNameQues = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chCallNameQues = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chNickNameQues = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chMemberGroupQues = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chAgeRangeQues = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chMobile1Ques = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader52 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader53 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader54 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader55 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader56 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader57 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader58 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chUserNameQues = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader60 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.LineSplitter = New System.Windows.Forms.Label()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.lvCounselQuesAnswer = New RiverControl.RiverLsitView()
        Me.ColumnHeader61 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader62 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Panel18 = New System.Windows.Forms.Panel()
        Me.cboCounselQues = New RiverControl.RiverCombo()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.dtpQuesDate = New RiverControl.rcDateTermSearch()
        Me.stCounselQues = New RiverControl.rcStatusLabel()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.btnQuesDetail = New RiverControl.RiverButtonTop()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.btnCounselQuesMemberPopup = New RiverControl.RiverButtonTop()
        Me.btnQuesAttachFile = New RiverControl.RiverButtonTop()
        Me.btnQuesSms = New RiverControl.RiverButtonTop()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.btnQuesExcel = New RiverControl.RiverButtonTop()
        Me.btnQuesRemove = New RiverControl.RiverButtonTop()
        Me.btnQuesModify = New RiverControl.RiverButtonTop()
        Me.btnQuesRefresh = New RiverControl.RiverButtonTop()
        Me.tabGallery = New System.Windows.Forms.TabPage()
        Me.RiverPanel5 = New RiverControl.RiverPanel()
        Me.pnlContainer = New System.Windows.Forms.Panel()
        Me.pnlGallery = New System.Windows.Forms.FlowLayoutPanel()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.dtpCounselDateGallery = New RiverControl.rcDateTermSearch()
        Me.cboMemberGroupGallery = New RiverControl.RiverCombo()
        Me.btnKeywordSearchGallery = New RiverControl.RiverButton()
        Me.txtSearchKeywordGallery = New RiverControl.RiverTextBox()
        Me.cboCounselUserNameGallery = New RiverControl.RiverCombo()
        Me.cboCounselDivGallery = New RiverControl.RiverCombo()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.btnPhotoSaveAll = New RiverControl.RiverButtonTop()
        Me.btnGallerySms = New RiverControl.RiverButtonTop()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.btnGalleryDetail = New RiverControl.RiverButtonTop()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.btnMemberPopupGallery = New RiverControl.RiverButtonTop()
        Me.btnCounselModifyGallery = New RiverControl.RiverButtonTop()
        Me.btnRefreshGallery = New RiverControl.RiverButtonTop()
        Me.imgNew = New System.Windows.Forms.ImageList(Me.components)
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnCounselRemoveAll = New RiverControl.RiverButtonTop()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.tabCounseling.SuspendLayout()
        Me.RiverPanel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.tabTable.SuspendLayout()
        Me.RiverPanel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.tabCounselReserve.SuspendLayout()
        Me.RiverPanel7.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.tabMonthly.SuspendLayout()
        Me.RiverPanel6.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.tabCounselQues.SuspendLayout()
        Me.RiverPanel3.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.tabQues.SuspendLayout()
        Me.RiverPanel8.SuspendLayout()
        Me.Panel17.SuspendLayout()
        Me.Panel18.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.tabGallery.SuspendLayout()
        Me.RiverPanel5.SuspendLayout()
        Me.pnlContainer.SuspendLayout()
        Me.Panel15.SuspendLayout()
        Me.Panel16.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlProgress
        '
        Me.pnlProgress.Location = New System.Drawing.Point(501, 221)
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.tabCounseling)
        Me.TabControl1.Controls.Add(Me.tabTable)
        Me.TabControl1.Controls.Add(Me.tabCounselReserve)
        Me.TabControl1.Controls.Add(Me.tabMonthly)
        Me.TabControl1.Controls.Add(Me.tabCounselQues)
        Me.TabControl1.Controls.Add(Me.tabQues)
        Me.TabControl1.Controls.Add(Me.tabGallery)
        Me.TabControl1.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.TabControl1.ImageList = Me.imgNew
        Me.TabControl1.Location = New System.Drawing.Point(-1, -1)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.Padding = New System.Drawing.Point(12, 8)
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1334, 603)
        Me.TabControl1.TabIndex = 0
        '
        'tabCounseling
        '
        Me.tabCounseling.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.tabCounseling.Controls.Add(Me.RiverPanel2)
        Me.tabCounseling.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.tabCounseling.Location = New System.Drawing.Point(4, 34)
        Me.tabCounseling.Margin = New System.Windows.Forms.Padding(0)
        Me.tabCounseling.Name = "tabCounseling"
        Me.tabCounseling.Padding = New System.Windows.Forms.Padding(5, 7, 7, 6)
        Me.tabCounseling.Size = New System.Drawing.Size(1326, 565)
        Me.tabCounseling.TabIndex = 1
        Me.tabCounseling.Text = "상담중 현황"
        '
        'RiverPanel2
        '
        Me.RiverPanel2.Controls.Add(Me.lvCounselCounseling)
        Me.RiverPanel2.Controls.Add(Me.Panel1)
        Me.RiverPanel2.Controls.Add(Me.Panel3)
        Me.RiverPanel2.Controls.Add(Me.stCounseling)
        Me.RiverPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RiverPanel2.fnSetDiameter = 0
        Me.RiverPanel2.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.RiverPanel2.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.RiverPanel2.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.RiverPanel2.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.RiverPanel2.Location = New System.Drawing.Point(5, 7)
        Me.RiverPanel2.Name = "RiverPanel2"
        Me.RiverPanel2.Padding = New System.Windows.Forms.Padding(1)
        Me.RiverPanel2.Size = New System.Drawing.Size(1314, 552)
        Me.RiverPanel2.TabIndex = 1
        '
        'lvCounselCounseling
        '
        Me.lvCounselCounseling.AllowColumnReorder = True
        Me.lvCounselCounseling.AutoNoResult = True
        Me.lvCounselCounseling.AutoSort = True
        Me.lvCounselCounseling.AutoSortEndUpdate = True
        Me.lvCounselCounseling.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lvCounselCounseling.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.chMemberNoCounseling, Me.chMemberNameCounseling, Me.chCallNameCounseling, Me.chNickNameCounseling, Me.chMemberGroupCounseling, Me.ColumnHeader29, Me.chAgeRangeCounseling, Me.chMobile1Counseling, Me.ColumnHeader15, Me.ColumnHeader16, Me.ColumnHeader17, Me.ColumnHeader19, Me.ColumnHeader21, Me.ColumnHeader27, Me.chUserNameCounseling, Me.ColumnHeader25})
        Me.lvCounselCounseling.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lvCounselCounseling.fnSetColumnSizeSaveTF = True
        Me.lvCounselCounseling.fnSetCopyTF = True
        Me.lvCounselCounseling.fnSetDelTF = True
        Me.lvCounselCounseling.fnUseFilterTF = False
        Me.lvCounselCounseling.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lvCounselCounseling.FullRowSelect = True
        Me.lvCounselCounseling.GridLines = True
        Me.lvCounselCounseling.HideSelection = False
        Me.lvCounselCounseling.Location = New System.Drawing.Point(1, 89)
        Me.lvCounselCounseling.Name = "lvCounselCounseling"
        Me.lvCounselCounseling.Size = New System.Drawing.Size(1312, 439)
        Me.lvCounselCounseling.TabIndex = 2
        Me.lvCounselCounseling.UseCompatibleStateImageBehavior = False
        Me.lvCounselCounseling.View = System.Windows.Forms.View.Details
        '
        'chMemberNoCounseling
        '
        Me.chMemberNoCounseling.Text = "회원번호"
        Me.chMemberNoCounseling.Width = 100
        '
        'chMemberNameCounseling
        '
        Me.chMemberNameCounseling.Text = "이름"
        Me.chMemberNameCounseling.Width = 80
        '
        'chCallNameCounseling
        '
        Me.chCallNameCounseling.Text = "호칭"
        '
        'chNickNameCounseling
        '
        Me.chNickNameCounseling.Text = "별명"
        Me.chNickNameCounseling.Width = 80
        '
        'chMemberGroupCounseling
        '
        Me.chMemberGroupCounseling.Text = "그룹"
        Me.chMemberGroupCounseling.Width = 80
        '
        'ColumnHeader29
        '
        Me.ColumnHeader29.Text = "성별"
        Me.ColumnHeader29.Width = 50
        '
        'chAgeRangeCounseling
        '
        Me.chAgeRangeCounseling.Text = "연령"
        Me.chAgeRangeCounseling.Width = 50
        '
        'chMobile1Counseling
        '
        Me.chMobile1Counseling.Text = "휴대폰"
        Me.chMobile1Counseling.Width = 100
        '
        'ColumnHeader15
        '
        Me.ColumnHeader15.Text = "상담상태"
        Me.ColumnHeader15.Width = 80
        '
        'ColumnHeader16
        '
        Me.ColumnHeader16.Text = "상담구분"
        Me.ColumnHeader16.Width = 80
        '
        'ColumnHeader17
        '
        Me.ColumnHeader17.Text = "상담방법"
        Me.ColumnHeader17.Width = 80
        '
        'ColumnHeader19
        '
        Me.ColumnHeader19.Text = "상담내용"
        Me.ColumnHeader19.Width = 300
        '
        'ColumnHeader21
        '
        Me.ColumnHeader21.Text = "상담일시"
        Me.ColumnHeader21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader21.Width = 120
        '
        'ColumnHeader27
        '
        Me.ColumnHeader27.Text = "중요"
        Me.ColumnHeader27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader27.Width = 40
        '
        'chUserNameCounseling
        '
        Me.chUserNameCounseling.Text = "담당자"
        Me.chUserNameCounseling.Width = 80
        '
        'ColumnHeader25
        '
        Me.ColumnHeader25.Text = "상담예정일시"
        Me.ColumnHeader25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader25.Width = 120
        '
        'Panel1
        '
        Me.Panel1.BackgroundImage = My.Resources.Resources.tab_search
        Me.Panel1.Controls.Add(Me.btnKeywordSearchMember2)
        Me.Panel1.Controls.Add(Me.dtpCounselDate2)
        Me.Panel1.Controls.Add(Me.cboCounselUserName2)
        Me.Panel1.Controls.Add(Me.btnKeywordSearch2)
        Me.Panel1.Controls.Add(Me.txtSearchKeyword2)
        Me.Panel1.Controls.Add(Me.cboMemberGroup2)
        Me.Panel1.Controls.Add(Me.cboCounselMethod2)
        Me.Panel1.Controls.Add(Me.cboCounselDiv2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(1, 49)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1312, 40)
        Me.Panel1.TabIndex = 1
        '
        'btnKeywordSearchMember2
        '
        Me.btnKeywordSearchMember2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnKeywordSearchMember2.ForeColor = System.Drawing.Color.Silver
        Me.btnKeywordSearchMember2.Image = My.Resources.Resources.user_gray
        Me.btnKeywordSearchMember2.Location = New System.Drawing.Point(1024, 8)
        Me.btnKeywordSearchMember2.Name = "btnKeywordSearchMember2"
        Me.btnKeywordSearchMember2.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.SkyBlue
        Me.btnKeywordSearchMember2.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnKeywordSearchMember2.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnKeywordSearchMember2.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnKeywordSearchMember2.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnKeywordSearchMember2.SetFocusMark = True
        Me.btnKeywordSearchMember2.SetImageXGap = 0
        Me.btnKeywordSearchMember2.SetImageYGap = 0
        Me.btnKeywordSearchMember2.SetLeftRounding = True
        Me.btnKeywordSearchMember2.SetOnOff = True
        Me.btnKeywordSearchMember2.SetRightRounding = True
        Me.btnKeywordSearchMember2.SetSubTextMode = False
        Me.btnKeywordSearchMember2.SetXGap = 0
        Me.btnKeywordSearchMember2.SetYGap = 0
        Me.btnKeywordSearchMember2.Size = New System.Drawing.Size(96, 25)
        Me.btnKeywordSearchMember2.TabIndex = 31
        Me.btnKeywordSearchMember2.Tag = "0"
        Me.btnKeywordSearchMember2.Text = "회원선택"
        Me.btnKeywordSearchMember2.UseVisualStyleBackColor = False
        '
        'dtpCounselDate2
        '
        Me.dtpCounselDate2.BackColor = System.Drawing.Color.White
        Me.dtpCounselDate2.fnSetFastDateView = False
        Me.dtpCounselDate2.fnSetViewMode = RiverControl.rcDateTermSearch.ViewMode.Month
        Me.dtpCounselDate2.Location = New System.Drawing.Point(8, 8)
        Me.dtpCounselDate2.Name = "dtpCounselDate2"
        Me.dtpCounselDate2.Size = New System.Drawing.Size(304, 25)
        Me.dtpCounselDate2.TabIndex = 10
        '
        'cboCounselUserName2
        '
        Me.cboCounselUserName2.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboCounselUserName2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCounselUserName2.fnSetDefaultTextColor = True
        Me.cboCounselUserName2.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboCounselUserName2.ItemHeight = 19
        Me.cboCounselUserName2.Location = New System.Drawing.Point(696, 8)
        Me.cboCounselUserName2.Name = "cboCounselUserName2"
        Me.cboCounselUserName2.Size = New System.Drawing.Size(120, 25)
        Me.cboCounselUserName2.TabIndex = 3
        '
        'btnKeywordSearch2
        '
        Me.btnKeywordSearch2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnKeywordSearch2.ForeColor = System.Drawing.Color.Black
        Me.btnKeywordSearch2.Image = My.Resources.Resources.magnifier
        Me.btnKeywordSearch2.Location = New System.Drawing.Point(952, 8)
        Me.btnKeywordSearch2.Name = "btnKeywordSearch2"
        Me.btnKeywordSearch2.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.SkyBlue
        Me.btnKeywordSearch2.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnKeywordSearch2.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnKeywordSearch2.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnKeywordSearch2.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnKeywordSearch2.SetFocusMark = True
        Me.btnKeywordSearch2.SetImageXGap = 0
        Me.btnKeywordSearch2.SetImageYGap = 0
        Me.btnKeywordSearch2.SetLeftRounding = True
        Me.btnKeywordSearch2.SetOnOff = True
        Me.btnKeywordSearch2.SetRightRounding = True
        Me.btnKeywordSearch2.SetSubTextMode = False
        Me.btnKeywordSearch2.SetXGap = 0
        Me.btnKeywordSearch2.SetYGap = 0
        Me.btnKeywordSearch2.Size = New System.Drawing.Size(64, 25)
        Me.btnKeywordSearch2.TabIndex = 5
        Me.btnKeywordSearch2.Text = "찾기"
        Me.btnKeywordSearch2.UseVisualStyleBackColor = False
        '
        'txtSearchKeyword2
        '
        Me.txtSearchKeyword2.BackColor = System.Drawing.Color.White
        Me.txtSearchKeyword2.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtSearchKeyword2.ForeColor = System.Drawing.Color.Black
        Me.txtSearchKeyword2.Location = New System.Drawing.Point(824, 8)
        Me.txtSearchKeyword2.MaxLength = 40
        Me.txtSearchKeyword2.Name = "txtSearchKeyword2"
        Me.txtSearchKeyword2.SetBackColor = System.Drawing.Color.White
        Me.txtSearchKeyword2.SetBackColorChange = True
        Me.txtSearchKeyword2.SetEnterToTabTF = False
        Me.txtSearchKeyword2.SetForeColor = System.Drawing.Color.Black
        Me.txtSearchKeyword2.SetInputAutoComma = False
        Me.txtSearchKeyword2.SetInputDecimalPoint = False
        Me.txtSearchKeyword2.SetInputMinus = False
        Me.txtSearchKeyword2.SetInputNumber = False
        Me.txtSearchKeyword2.SetInputPlus = False
        Me.txtSearchKeyword2.Size = New System.Drawing.Size(120, 25)
        Me.txtSearchKeyword2.TabIndex = 4
        Me.txtSearchKeyword2.TextDefault = "검색어"
        '
        'cboMemberGroup2
        '
        Me.cboMemberGroup2.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboMemberGroup2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMemberGroup2.fnSetDefaultTextColor = True
        Me.cboMemberGroup2.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboMemberGroup2.ItemHeight = 19
        Me.cboMemberGroup2.Location = New System.Drawing.Point(312, 8)
        Me.cboMemberGroup2.Name = "cboMemberGroup2"
        Me.cboMemberGroup2.Size = New System.Drawing.Size(120, 25)
        Me.cboMemberGroup2.TabIndex = 0
        '
        'cboCounselMethod2
        '
        Me.cboCounselMethod2.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboCounselMethod2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCounselMethod2.fnSetDefaultTextColor = True
        Me.cboCounselMethod2.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboCounselMethod2.ItemHeight = 19
        Me.cboCounselMethod2.Location = New System.Drawing.Point(568, 8)
        Me.cboCounselMethod2.Name = "cboCounselMethod2"
        Me.cboCounselMethod2.Size = New System.Drawing.Size(120, 25)
        Me.cboCounselMethod2.TabIndex = 2
        '
        'cboCounselDiv2
        '
        Me.cboCounselDiv2.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboCounselDiv2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCounselDiv2.fnSetDefaultTextColor = True
        Me.cboCounselDiv2.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboCounselDiv2.ItemHeight = 19
        Me.cboCounselDiv2.Location = New System.Drawing.Point(440, 8)
        Me.cboCounselDiv2.Name = "cboCounselDiv2"
        Me.cboCounselDiv2.Size = New System.Drawing.Size(120, 25)
        Me.cboCounselDiv2.TabIndex = 1
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel3.BackgroundImage = My.Resources.Resources.back_buttons
        Me.Panel3.Controls.Add(Me.btnCounsellingCounselAddNew)
        Me.Panel3.Controls.Add(Me.btnCounsellingCounselAdd)
        Me.Panel3.Controls.Add(Me.btnCounselingDetail)
        Me.Panel3.Controls.Add(Me.btnCounselTextCounselling)
        Me.Panel3.Controls.Add(Me.btnCounselingFormPrint)
        Me.Panel3.Controls.Add(Me.btnCounselingCall)
        Me.Panel3.Controls.Add(Me.btnCounselReply)
        Me.Panel3.Controls.Add(Me.Label9)
        Me.Panel3.Controls.Add(Me.btnCounselingMemberPopup)
        Me.Panel3.Controls.Add(Me.btnCounselingModifyCancel)
        Me.Panel3.Controls.Add(Me.btnCounselingModifyProcess)
        Me.Panel3.Controls.Add(Me.btnCounselingModifyComplete)
        Me.Panel3.Controls.Add(Me.Label3)
        Me.Panel3.Controls.Add(Me.btnCounselingSms)
        Me.Panel3.Controls.Add(Me.btnCounselingExcel)
        Me.Panel3.Controls.Add(Me.Label4)
        Me.Panel3.Controls.Add(Me.btnCounselingRemove)
        Me.Panel3.Controls.Add(Me.btnCounselingModify)
        Me.Panel3.Controls.Add(Me.btnCounselingRefresh)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(1, 1)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1312, 48)
        Me.Panel3.TabIndex = 0
        '
        'btnCounsellingCounselAddNew
        '
        Me.btnCounsellingCounselAddNew.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnCounsellingCounselAddNew.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.NormalButton
        Me.btnCounsellingCounselAddNew.fnHelpButton = False
        Me.btnCounsellingCounselAddNew.fnRightPadding = 0
        Me.btnCounsellingCounselAddNew.fnSoftButton = True
        Me.btnCounsellingCounselAddNew.Location = New System.Drawing.Point(352, 8)
        Me.btnCounsellingCounselAddNew.Name = "btnCounsellingCounselAddNew"
        Me.btnCounsellingCounselAddNew.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.NonColor
        Me.btnCounsellingCounselAddNew.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnCounsellingCounselAddNew.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnCounsellingCounselAddNew.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnCounsellingCounselAddNew.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnCounsellingCounselAddNew.SetFocusMark = True
        Me.btnCounsellingCounselAddNew.SetImageXGap = 0
        Me.btnCounsellingCounselAddNew.SetImageYGap = 0
        Me.btnCounsellingCounselAddNew.SetLeftRounding = True
        Me.btnCounsellingCounselAddNew.SetOnOff = True
        Me.btnCounsellingCounselAddNew.SetRightRounding = True
        Me.btnCounsellingCounselAddNew.SetSubTextMode = False
        Me.btnCounsellingCounselAddNew.SetXGap = 0
        Me.btnCounsellingCounselAddNew.SetYGap = 0
        Me.btnCounsellingCounselAddNew.Size = New System.Drawing.Size(88, 32)
        Me.btnCounsellingCounselAddNew.TabIndex = 5
        Me.btnCounsellingCounselAddNew.Text = "신규회원 상담"
        Me.btnCounsellingCounselAddNew.UseVisualStyleBackColor = False
        '
        'btnCounsellingCounselAdd
        '
        Me.btnCounsellingCounselAdd.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnCounsellingCounselAdd.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.NormalButton
        Me.btnCounsellingCounselAdd.fnHelpButton = False
        Me.btnCounsellingCounselAdd.fnRightPadding = 0
        Me.btnCounsellingCounselAdd.fnSoftButton = True
        Me.btnCounsellingCounselAdd.Location = New System.Drawing.Point(256, 8)
        Me.btnCounsellingCounselAdd.Name = "btnCounsellingCounselAdd"
        Me.btnCounsellingCounselAdd.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.NonColor
        Me.btnCounsellingCounselAdd.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnCounsellingCounselAdd.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnCounsellingCounselAdd.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnCounsellingCounselAdd.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnCounsellingCounselAdd.SetFocusMark = True
        Me.btnCounsellingCounselAdd.SetImageXGap = 0
        Me.btnCounsellingCounselAdd.SetImageYGap = 0
        Me.btnCounsellingCounselAdd.SetLeftRounding = True
        Me.btnCounsellingCounselAdd.SetOnOff = True
        Me.btnCounsellingCounselAdd.SetRightRounding = True
        Me.btnCounsellingCounselAdd.SetSubTextMode = False
        Me.btnCounsellingCounselAdd.SetXGap = 0
        Me.btnCounsellingCounselAdd.SetYGap = 0
        Me.btnCounsellingCounselAdd.Size = New System.Drawing.Size(88, 32)
        Me.btnCounsellingCounselAdd.TabIndex = 4
        Me.btnCounsellingCounselAdd.Text = "기존회원 상담"
        Me.btnCounsellingCounselAdd.UseVisualStyleBackColor = False
        '
        'btnCounselingDetail
        '
        Me.btnCounselingDetail.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnCounselingDetail.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.NormalButton
        Me.btnCounselingDetail.fnHelpButton = False
        Me.btnCounselingDetail.fnRightPadding = 0
        Me.btnCounselingDetail.fnSoftButton = True
        Me.btnCounselingDetail.Image = My.Resources.Resources.chart_pie
        Me.btnCounselingDetail.Location = New System.Drawing.Point(144, 8)
        Me.btnCounselingDetail.Name = "btnCounselingDetail"
        Me.btnCounselingDetail.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.NonColor
        Me.btnCounselingDetail.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnCounselingDetail.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnCounselingDetail.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnCounselingDetail.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnCounselingDetail.SetFocusMark = True
        Me.btnCounselingDetail.SetImageXGap = 0
        Me.btnCounselingDetail.SetImageYGap = 0
        Me.btnCounselingDetail.SetLeftRounding = True
        Me.btnCounselingDetail.SetOnOff = True
        Me.btnCounselingDetail.SetRightRounding = True
        Me.btnCounselingDetail.SetSubTextMode = False
        Me.btnCounselingDetail.SetXGap = 0
        Me.btnCounselingDetail.SetYGap = 0
        Me.btnCounselingDetail.Size = New System.Drawing.Size(88, 32)
        Me.btnCounselingDetail.TabIndex = 2
        Me.btnCounselingDetail.Text = "상담차트"
        Me.btnCounselingDetail.UseVisualStyleBackColor = False
        '
        'btnCounselTextCounselling
        '
        Me.btnCounselTextCounselling.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnCounselTextCounselling.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.RedButton
        Me.btnCounselTextCounselling.fnHelpButton = False
        Me.btnCounselTextCounselling.fnRightPadding = 0
        Me.btnCounselTextCounselling.fnSoftButton = True
        Me.btnCounselTextCounselling.Location = New System.Drawing.Point(920, 8)
        Me.btnCounselTextCounselling.Name = "btnCounselTextCounselling"
        Me.btnCounselTextCounselling.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.NonColor
        Me.btnCounselTextCounselling.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnCounselTextCounselling.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnCounselTextCounselling.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnCounselTextCounselling.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnCounselTextCounselling.SetFocusMark = True
        Me.btnCounselTextCounselling.SetImageXGap = 0
        Me.btnCounselTextCounselling.SetImageYGap = 0
        Me.btnCounselTextCounselling.SetLeftRounding = True
        Me.btnCounselTextCounselling.SetOnOff = True
        Me.btnCounselTextCounselling.SetRightRounding = True
        Me.btnCounselTextCounselling.SetSubTextMode = False
        Me.btnCounselTextCounselling.SetXGap = 0
        Me.btnCounselTextCounselling.SetYGap = 0
        Me.btnCounselTextCounselling.Size = New System.Drawing.Size(80, 32)
        Me.btnCounselTextCounselling.TabIndex = 13
        Me.btnCounselTextCounselling.Text = "텍스트요약"
        Me.btnCounselTextCounselling.UseVisualStyleBackColor = False
        '
        'btnCounselingFormPrint
        '
        Me.btnCounselingFormPrint.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnCounselingFormPrint.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.GreenButton
        Me.btnCounselingFormPrint.fnHelpButton = False
        Me.btnCounselingFormPrint.fnRightPadding = 0
        Me.btnCounselingFormPrint.fnSoftButton = True
        Me.btnCounselingFormPrint.Location = New System.Drawing.Point(1264, 8)
        Me.btnCounselingFormPrint.Name = "btnCounselingFormPrint"
        Me.btnCounselingFormPrint.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.NonColor
        Me.btnCounselingFormPrint.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnCounselingFormPrint.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnCounselingFormPrint.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnCounselingFormPrint.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnCounselingFormPrint.SetFocusMark = True
        Me.btnCounselingFormPrint.SetImageXGap = 0
        Me.btnCounselingFormPrint.SetImageYGap = 0
        Me.btnCounselingFormPrint.SetLeftRounding = True
        Me.btnCounselingFormPrint.SetOnOff = True
        Me.btnCounselingFormPrint.SetRightRounding = True
        Me.btnCounselingFormPrint.SetSubTextMode = False
        Me.btnCounselingFormPrint.SetXGap = 0
        Me.btnCounselingFormPrint.SetYGap = 0
        Me.btnCounselingFormPrint.Size = New System.Drawing.Size(72, 32)
        Me.btnCounselingFormPrint.TabIndex = 18
        Me.btnCounselingFormPrint.Text = "폼출력"
        Me.btnCounselingFormPrint.UseVisualStyleBackColor = False
        '
        'btnCounselingCall
        '
        Me.btnCounselingCall.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnCounselingCall.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.GreenButton
        Me.btnCounselingCall.fnHelpButton = False
        Me.btnCounselingCall.fnRightPadding = 0
        Me.btnCounselingCall.fnSoftButton = True
        Me.btnCounselingCall.Location = New System.Drawing.Point(1024, 8)
        Me.btnCounselingCall.Name = "btnCounselingCall"
        Me.btnCounselingCall.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.NonColor
        Me.btnCounselingCall.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnCounselingCall.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnCounselingCall.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnCounselingCall.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnCounselingCall.SetFocusMark = True
        Me.btnCounselingCall.SetImageXGap = 0
        Me.btnCounselingCall.SetImageYGap = 0
        Me.btnCounselingCall.SetLeftRounding = True
        Me.btnCounselingCall.SetOnOff = True
        Me.btnCounselingCall.SetRightRounding = True
        Me.btnCounselingCall.SetSubTextMode = False
        Me.btnCounselingCall.SetXGap = 0
        Me.btnCounselingCall.SetYGap = 0
        Me.btnCounselingCall.Size = New System.Drawing.Size(72, 32)
        Me.btnCounselingCall.TabIndex = 15
        Me.btnCounselingCall.Text = "전화걸기"
        Me.btnCounselingCall.UseVisualStyleBackColor = False
        '
        'btnCounselReply
        '
        Me.btnCounselReply.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnCounselReply.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.RedButton
        Me.btnCounselReply.fnHelpButton = False
        Me.btnCounselReply.fnRightPadding = 0
        Me.btnCounselReply.fnSoftButton = True
        Me.btnCounselReply.Location = New System.Drawing.Point(624, 8)
        Me.btnCounselReply.Name = "btnCounselReply"
        Me.btnCounselReply.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.NonColor
        Me.btnCounselReply.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnCounselReply.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnCounselReply.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnCounselReply.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnCounselReply.SetFocusMark = True
        Me.btnCounselReply.SetImageXGap = 0
        Me.btnCounselReply.SetImageYGap = 0
        Me.btnCounselReply.SetLeftRounding = True
        Me.btnCounselReply.SetOnOff = True
        Me.btnCounselReply.SetRightRounding = True
        Me.btnCounselReply.SetSubTextMode = False
        Me.btnCounselReply.SetXGap = 0
        Me.btnCounselReply.SetYGap = 0
        Me.btnCounselReply.Size = New System.Drawing.Size(72, 32)
        Me.btnCounselReply.TabIndex = 9
        Me.btnCounselReply.Text = "답변하기"
        Me.btnCounselReply.UseVisualStyleBackColor = False
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label9.Image = CType(resources.GetObject("Label9.Image"), System.Drawing.Image)
        Me.Label9.Location = New System.Drawing.Point(240, 8)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(8, 32)
        Me.Label9.TabIndex = 3
        '
        'btnCounselingMemberPopup
        '
        Me.btnCounselingMemberPopup.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnCounselingMemberPopup.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.TransparentButton
        Me.btnCounselingMemberPopup.fnHelpButton = False
        Me.btnCounselingMemberPopup.fnRightPadding = 0
        Me.btnCounselingMemberPopup.fnSoftButton = True
        Me.btnCounselingMemberPopup.Image = My.Resources.Resources.application_double
        Me.btnCounselingMemberPopup.Location = New System.Drawing.Point(48, 8)
        Me.btnCounselingMemberPopup.Name = "btnCounselingMemberPopup"
        Me.btnCounselingMemberPopup.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.NonColor
        Me.btnCounselingMemberPopup.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnCounselingMemberPopup.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnCounselingMemberPopup.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnCounselingMemberPopup.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnCounselingMemberPopup.SetFocusMark = True
        Me.btnCounselingMemberPopup.SetImageXGap = 0
        Me.btnCounselingMemberPopup.SetImageYGap = 0
        Me.btnCounselingMemberPopup.SetLeftRounding = True
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
    End Sub

End Class
