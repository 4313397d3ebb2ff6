Partial Class ucSms
    Inherits RenriLia.uc00UserControl

    'Windows Form 디자이너를 사용하여 수정할 수 있습니다.  
    'Windows Form 디자이너를 사용하여 수정할 수 있습니다. 
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucSms))
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.tabSmsList = New System.Windows.Forms.TabPage
        Me.RiverPanel2 = New RiverControl.RiverPanel
        Me.lvSmsSmsList = New RiverControl.RiverLsitView
        Me.ColumnHeader9 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.chMemberNameSms = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.chMobile1Sms = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader6 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader12 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader13 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader14 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.statusSms = New RiverControl.rcStatusLabel
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.rsShowDivTF = New RiverControl.rcSwitch
        Me.btnSmsSearchMember = New RiverControl.RiverButton
        Me.chkSendingViewTF = New RiverControl.rcCheckBox
        Me.cboSendSender = New RiverControl.RiverCombo
        Me.dtpSendDate = New RiverControl.rcDateTermSearch
        Me.btnSmsSearch = New RiverControl.RiverButton
        Me.txtSmsKeyword = New RiverControl.RiverTextBox
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.btnMmsImageView = New RiverControl.RiverButtonTop
        Me.btnSmsCall = New RiverControl.RiverButtonTop
        Me.btnSmsSms = New RiverControl.RiverButtonTop
        Me.Label19 = New System.Windows.Forms.Label
        Me.btnSmsMemberPopup = New RiverControl.RiverButtonTop
        Me.btnSmsDetail = New RiverControl.RiverButtonTop
        Me.Label12 = New System.Windows.Forms.Label
        Me.btnMemberModify = New RiverControl.RiverButtonTop
        Me.btnSmsCancel = New RiverControl.RiverButtonTop
        Me.btnSmsRefresh = New RiverControl.RiverButtonTop
        Me.Label2 = New System.Windows.Forms.Label
        Me.btnSmsExcel = New RiverControl.RiverButtonTop
        Me.tabSmsSend = New System.Windows.Forms.TabPage
        Me.RiverPanel1 = New RiverControl.RiverPanel
        Me.lvSmsMember = New RiverControl.RiverLsitView
        Me.chMemberNo = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.chMemberName = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.chNickName = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.chMemberGroup = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.chMobile1 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.chMobile2 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader29 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.chMemberPoint = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.chEtcInfo1 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.chEtcInfo2 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader28 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.Label4 = New System.Windows.Forms.Label
        Me.Panel15 = New System.Windows.Forms.Panel
        Me.pbUpload = New System.Windows.Forms.ProgressBar
        Me.UcMsgBox1 = New ucMsgBox
        Me.RcCheckBox1 = New RiverControl.rcCheckBox
        Me.clNoMoney = New RiverControl.rcCommentLabel
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.RcDottedLine2 = New RiverControl.rcDottedLine
        Me.cboSender = New RiverControl.RiverCombo
        Me.btnSmsSend = New RiverControl.RiverButton
        Me.chkDelayTF = New RiverControl.rcCheckBox
        Me.chkAdverTF = New RiverControl.rcCheckBox
        Me.txtMemberCount = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.dtpReserveDate = New System.Windows.Forms.DateTimePicker
        Me.chkReserveTF = New RiverControl.rcCheckBox
        Me.dtpReserveTime = New System.Windows.Forms.DateTimePicker
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.cboReceiver = New RiverControl.RiverCombo
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.btnMemberSearchDetailAll = New RiverControl.RiverButton
        Me.cboMarketingTF = New RiverControl.RiverCombo
        Me.cboMemberTag = New RiverControl.RiverCombo
        Me.cboMemberStatus = New RiverControl.RiverCombo
        Me.btnKeywordSearch = New RiverControl.RiverButton
        Me.txtSearchKeyword = New RiverControl.RiverTextBox
        Me.cboUserName = New RiverControl.RiverCombo
        Me.cboMemberGroup = New RiverControl.RiverCombo
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Label37 = New System.Windows.Forms.Label
        Me.btnAutoReleaseDenyMarketing = New RiverControl.RiverButtonTop
        Me.btnAutoReleaseDeny = New RiverControl.RiverButtonTop
        Me.Label20 = New System.Windows.Forms.Label
        Me.btnMemberPopup = New RiverControl.RiverButtonTop
        Me.btnSenderList = New RiverControl.RiverButtonTop
        Me.btnSelectReverse = New RiverControl.RiverButtonTop
        Me.btnDeSelectAll = New RiverControl.RiverButtonTop
        Me.btnSelectAll = New RiverControl.RiverButtonTop
        Me.btnSavedMessage = New RiverControl.RiverButtonTop
        Me.Label9 = New System.Windows.Forms.Label
        Me.btnAutoCheckParent = New RiverControl.RiverButtonTop
        Me.btnAutoCheckMember = New RiverControl.RiverButtonTop
        Me.btnSmsRecharge = New RiverControl.RiverButtonTop
        Me.btnSmsSendRefresh = New RiverControl.RiverButtonTop
        Me.slSmsMember = New RiverControl.rcStatusLabel
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.tabCoupon = New System.Windows.Forms.TabPage
        Me.RiverPanel4 = New RiverControl.RiverPanel
        Me.lvSmsCouponMember = New RiverControl.RiverLsitView
        Me.chMemberNoCoupon = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.chMemberNameCoupon = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.chNickNameCoupon = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.chMemberGroupCoupon = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.chMobile1Coupon = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader30 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader16 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader17 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.Label11 = New System.Windows.Forms.Label
        Me.lvSmsCoupon = New RiverControl.RiverLsitView
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader7 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader18 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader15 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader19 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.dtpCouponDate = New RiverControl.rcDateTermSearch
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.Label18 = New System.Windows.Forms.Label
        Me.btnCouponMemberPopup = New RiverControl.RiverButtonTop
        Me.btnCouponSmsSend = New RiverControl.RiverButtonTop
        Me.Label6 = New System.Windows.Forms.Label
        Me.btnCouponModify = New RiverControl.RiverButtonTop
        Me.btnCouponAdd = New RiverControl.RiverButtonTop
        Me.btnCouponRefresh = New RiverControl.RiverButtonTop
        Me.tabTalk = New System.Windows.Forms.TabPage
        Me.RiverPanel10 = New RiverControl.RiverPanel
        Me.lvSmsTalkList = New RiverControl.RiverLsitView
        Me.ColumnHeader51 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.chMemberNameTalk = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.chMobile1Talk = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader60 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader55 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader56 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader57 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader54 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.statusTalk = New RiverControl.rcStatusLabel
        Me.Panel13 = New System.Windows.Forms.Panel
        Me.rsTalkShowDivTF = New RiverControl.rcSwitch
        Me.btnTalkSearchMember = New RiverControl.RiverButton
        Me.chkTalkSendingViewTF = New RiverControl.rcCheckBox
        Me.dtpTalkDate = New RiverControl.rcDateTermSearch
        Me.btnTalkSearch = New RiverControl.RiverButton
        Me.txtTalkKeyword = New RiverControl.RiverTextBox
        Me.Panel14 = New System.Windows.Forms.Panel
        Me.Label21 = New System.Windows.Forms.Label
        Me.btnTalkMemberPopup = New RiverControl.RiverButtonTop
        Me.btnTalkCancel = New RiverControl.RiverButtonTop
        Me.btnMemberModifyTalk = New RiverControl.RiverButtonTop
        Me.Label15 = New System.Windows.Forms.Label
        Me.btnTalkSendSms = New RiverControl.RiverButtonTop
        Me.btnTalkDetail = New RiverControl.RiverButtonTop
        Me.btnTalkRefresh = New RiverControl.RiverButtonTop
        Me.Label16 = New System.Windows.Forms.Label
        Me.btnTalkExcel = New RiverControl.RiverButtonTop
        Me.tabCallList = New System.Windows.Forms.TabPage
        Me.RiverPanel6 = New RiverControl.RiverPanel
        Me.lvSmsCallList = New RiverControl.RiverLsitView
        Me.ColumnHeader20 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader21 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader25 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader32 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.chMemberNameCall = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.chNickNameCall = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.chMemberGroupCall = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader61 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader62 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.chUserNameCall = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader63 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader64 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader65 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.statusCall = New RiverControl.rcStatusLabel
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.cboRcvUserName = New RiverControl.RiverCombo
        Me.btnCallSearch = New RiverControl.RiverButton
        Me.txtCallKeyword = New RiverControl.RiverTextBox
        Me.dtpCallDate = New RiverControl.rcDateTermSearch
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.btnCallKeyIn = New RiverControl.RiverButtonTop
        Me.btnReserveAdd = New RiverControl.RiverButtonTop
        Me.btnUsMemberCallList = New RiverControl.RiverButtonTop
        Me.btnCallCall = New RiverControl.RiverButtonTop
        Me.btnCallSms = New RiverControl.RiverButtonTop
        Me.Label22 = New System.Windows.Forms.Label
        Me.btnCallMemberPopup = New RiverControl.RiverButtonTop
        Me.btnMemberAdd = New RiverControl.RiverButtonTop
        Me.Label8 = New System.Windows.Forms.Label
        Me.btnCallModify = New RiverControl.RiverButtonTop
        Me.btnCallRefresh = New RiverControl.RiverButtonTop
        Me.Label7 = New System.Windows.Forms.Label
        Me.btnCallExcel = New RiverControl.RiverButtonTop
        Me.tabRecordList = New System.Windows.Forms.TabPage
        Me.RiverPanel13 = New RiverControl.RiverPanel
        Me.lvRecordOn = New RiverControl.RiverLsitView
        Me.ColumnHeader68 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader69 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader70 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader71 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader72 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader73 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader74 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader75 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader79 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.statusRecord = New RiverControl.rcStatusLabel
        Me.Panel22 = New System.Windows.Forms.Panel
        Me.chkMemberMatchTF = New RiverControl.rcCheckBox
        Me.cboRecordRcvDiv = New RiverControl.RiverCombo
        Me.RiverButton1 = New RiverControl.RiverButton
        Me.txtRecordSearchKeyword = New RiverControl.RiverTextBox
        Me.dtpRecordDate = New RiverControl.rcDateTermSearch
        Me.Panel23 = New System.Windows.Forms.Panel
        Me.btnRecordStop = New RiverControl.RiverButtonTop
        Me.Label34 = New System.Windows.Forms.Label
        Me.btnRecordDownload = New RiverControl.RiverButtonTop
        Me.btnRecordCall = New RiverControl.RiverButtonTop
        Me.btnRecordSms = New RiverControl.RiverButtonTop
        Me.Label32 = New System.Windows.Forms.Label
        Me.RiverButtonTop4 = New RiverControl.RiverButtonTop
        Me.btnRecordPlay = New RiverControl.RiverButtonTop
        Me.btnRecordRefresh = New RiverControl.RiverButtonTop
        Me.Label35 = New System.Windows.Forms.Label
        Me.btnRecordExcel = New RiverControl.RiverButtonTop
        Me.tabGiftList = New System.Windows.Forms.TabPage
        Me.UcGiftCouponList1 = New RiverControl.ucGiftCouponList
        Me.tabFaxList = New System.Windows.Forms.TabPage
        Me.RiverPanel9 = New RiverControl.RiverPanel
        Me.lvSmsFaxList = New RiverControl.RiverLsitView
        Me.ColumnHeader43 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader44 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.chMemberNameFax = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.chFaxFax = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader46 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader47 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader50 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader49 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.statusFax = New RiverControl.rcStatusLabel
        Me.Panel11 = New System.Windows.Forms.Panel
        Me.dtpFaxFade = New RiverControl.rcDateTermSearch
        Me.btnFaxSearch = New RiverControl.RiverButton
        Me.txtFaxKeyword = New RiverControl.RiverTextBox
        Me.Panel12 = New System.Windows.Forms.Panel
        Me.btnFaxMemberPopup = New RiverControl.RiverButtonTop
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.btnFaxDetail = New RiverControl.RiverButtonTop
        Me.btnFaxCancel = New RiverControl.RiverButtonTop
        Me.btnFaxRefresh = New RiverControl.RiverButtonTop
        Me.btnFaxExcel = New RiverControl.RiverButtonTop
        Me.tabEmailList = New System.Windows.Forms.TabPage
        Me.RiverPanel12 = New RiverControl.RiverPanel
        Me.lvSmsEmailList = New RiverControl.RiverLsitView
        Me.ColumnHeader59 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader34 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader35 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader45 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader52 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader53 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader48 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader58 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader66 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader67 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.stSmsEmailList = New RiverControl.rcStatusLabel
        Me.Panel20 = New System.Windows.Forms.Panel
        Me.dtpEmailDate = New RiverControl.rcDateTermSearch
        Me.btnEmailKeyword = New RiverControl.RiverButton
        Me.txtEmailKeyword = New RiverControl.RiverTextBox
        Me.Panel21 = New System.Windows.Forms.Panel
        Me.btnEmailCall = New RiverControl.RiverButtonTop
        Me.btnEmailSms = New RiverControl.RiverButtonTop
        Me.Label31 = New System.Windows.Forms.Label
        Me.btnEmailMemberPopup = New RiverControl.RiverButtonTop
        Me.btnEmailDetail = New RiverControl.RiverButtonTop
        Me.btnEmailRefresh = New RiverControl.RiverButtonTop
        Me.Label33 = New System.Windows.Forms.Label
        Me.btnEmailExcel = New RiverControl.RiverButtonTop
        Me.tab080Deny = New System.Windows.Forms.TabPage
        Me.RiverPanel3 = New RiverControl.RiverPanel
        Me.lvDenyList = New RiverControl.RiverLsitView
        Me.chMemberNoBank = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.chMemberNameBank = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.chCallNameBank = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.chNickNameBank = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.chDenyMemberGroup = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.chGenderBank = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.chMobile1Bank = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader8 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader10 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader11 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.slDeny = New RiverControl.rcStatusLabel
        Me.Panel16 = New System.Windows.Forms.Panel
        Me.btnDenyKeyword = New RiverControl.RiverButton
        Me.txtDenyKeyword = New RiverControl.RiverTextBox
        Me.Panel17 = New System.Windows.Forms.Panel
        Me.btnDenyMemberModify = New RiverControl.RiverButtonTop
        Me.btnDenyCall = New RiverControl.RiverButtonTop
        Me.btnDenySms = New RiverControl.RiverButtonTop
        Me.Label27 = New System.Windows.Forms.Label
        Me.btnDenyMemberPopup = New RiverControl.RiverButtonTop
        Me.Label28 = New System.Windows.Forms.Label
        Me.btnDenyRefresh = New RiverControl.RiverButtonTop
        Me.btnDenyExcel = New RiverControl.RiverButtonTop
        Me.tabMsgStatus = New System.Windows.Forms.TabPage
        Me.RiverPanel8 = New RiverControl.RiverPanel
        Me.chartMessage = New System.Windows.Forms.DataVisualization.Charting.Chart
        Me.Label29 = New System.Windows.Forms.Label
        Me.lvSmsMsgStatus = New RiverControl.RiverLsitView
        Me.ColumnHeader22 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader23 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader24 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader26 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader27 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader31 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader76 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader33 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.Panel18 = New System.Windows.Forms.Panel
        Me.cboMsgStatusSender = New RiverControl.RiverCombo
        Me.dtpMsgStatusDate = New RiverControl.rcDateTermSearch
        Me.Panel19 = New System.Windows.Forms.Panel
        Me.Label30 = New System.Windows.Forms.Label
        Me.btnMsgStatusExcel = New RiverControl.RiverButtonTop
        Me.btnMsgStatusRefresh = New RiverControl.RiverButtonTop
        Me.tabCallStatus = New System.Windows.Forms.TabPage
        Me.RiverPanel7 = New RiverControl.RiverPanel
        Me.chartCall = New System.Windows.Forms.DataVisualization.Charting.Chart
        Me.Label17 = New System.Windows.Forms.Label
        Me.lvSmsCallStatus = New RiverControl.RiverLsitView
        Me.ColumnHeader36 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader37 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader38 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader39 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader40 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader41 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader42 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.Panel9 = New System.Windows.Forms.Panel
        Me.dtpCallStatusDate = New RiverControl.rcDateTermSearch
        Me.Panel10 = New System.Windows.Forms.Panel
        Me.Label10 = New System.Windows.Forms.Label
        Me.btnCallStatusExcel = New RiverControl.RiverButtonTop
        Me.btnCallStatusRefresh = New RiverControl.RiverButtonTop
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabSmsList.SuspendLayout()
        Me.RiverPanel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.tabSmsSend.SuspendLayout()
        Me.RiverPanel1.SuspendLayout()
        Me.Panel15.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.tabCoupon.SuspendLayout()
        Me.RiverPanel4.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.tabTalk.SuspendLayout()
        Me.RiverPanel10.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.tabCallList.SuspendLayout()
        Me.RiverPanel6.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.tabRecordList.SuspendLayout()
        Me.RiverPanel13.SuspendLayout()
        Me.Panel22.SuspendLayout()
        Me.Panel23.SuspendLayout()
        Me.tabGiftList.SuspendLayout()
        Me.tabFaxList.SuspendLayout()
        Me.RiverPanel9.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.tabEmailList.SuspendLayout()
        Me.RiverPanel12.SuspendLayout()
        Me.Panel20.SuspendLayout()
        Me.Panel21.SuspendLayout()
        Me.tab080Deny.SuspendLayout()
        Me.RiverPanel3.SuspendLayout()
        Me.Panel16.SuspendLayout()
        Me.Panel17.SuspendLayout()
        Me.tabMsgStatus.SuspendLayout()
        Me.RiverPanel8.SuspendLayout()
        CType(Me.chartMessage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel18.SuspendLayout()
        Me.Panel19.SuspendLayout()
        Me.tabCallStatus.SuspendLayout()
        Me.RiverPanel7.SuspendLayout()
        CType(Me.chartCall, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel9.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlProgress
        '
        Me.pnlProgress.Location = New System.Drawing.Point(542, 251)
        '
        'BackgroundWorker1
        '
        Me.BackgroundWorker1.WorkerReportsProgress = True
        Me.BackgroundWorker1.WorkerSupportsCancellation = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "이미지 파일|*.jpg;"
        Me.OpenFileDialog1.Title = "이미지 선택"
        '
        'tabSmsList
        '
        Me.tabSmsList.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.tabSmsList.Controls.Add(Me.RiverPanel2)
        Me.tabSmsList.Location = New System.Drawing.Point(4, 34)
        Me.tabSmsList.Margin = New System.Windows.Forms.Padding(0)
        Me.tabSmsList.Name = "tabSmsList"
        Me.tabSmsList.Padding = New System.Windows.Forms.Padding(5, 7, 7, 6)
        Me.tabSmsList.Size = New System.Drawing.Size(1408, 625)
        Me.tabSmsList.TabIndex = 1
        Me.tabSmsList.Text = "문자 현황"
        '
        'RiverPanel2
        '
        Me.RiverPanel2.Controls.Add(Me.lvSmsSmsList)
        Me.RiverPanel2.Controls.Add(Me.statusSms)
        Me.RiverPanel2.Controls.Add(Me.Panel1)
        Me.RiverPanel2.Controls.Add(Me.Panel3)
        Me.RiverPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RiverPanel2.fnSetDiameter = 0
        Me.RiverPanel2.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.RiverPanel2.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.RiverPanel2.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.RiverPanel2.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.RiverPanel2.Location = New System.Drawing.Point(5, 7)
        Me.RiverPanel2.Name = "RiverPanel2"
        Me.RiverPanel2.Padding = New System.Windows.Forms.Padding(1)
        Me.RiverPanel2.Size = New System.Drawing.Size(1396, 612)
        Me.RiverPanel2.TabIndex = 1
        '
        'lvSmsSmsList
        '
        Me.lvSmsSmsList.AllowColumnReorder = True
        Me.lvSmsSmsList.AutoNoResult = True
        Me.lvSmsSmsList.AutoSort = True
        Me.lvSmsSmsList.AutoSortEndUpdate = True
        Me.lvSmsSmsList.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lvSmsSmsList.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader9, Me.chMemberNameSms, Me.chMobile1Sms, Me.ColumnHeader6, Me.ColumnHeader12, Me.ColumnHeader13, Me.ColumnHeader14})
        Me.lvSmsSmsList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lvSmsSmsList.fnSetColumnSizeSaveTF = True
        Me.lvSmsSmsList.fnSetCopyTF = True
        Me.lvSmsSmsList.fnSetDelTF = True
        Me.lvSmsSmsList.fnUseFilterTF = False
        Me.lvSmsSmsList.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lvSmsSmsList.FullRowSelect = True
        Me.lvSmsSmsList.GridLines = True
        Me.lvSmsSmsList.HideSelection = False
        Me.lvSmsSmsList.Location = New System.Drawing.Point(1, 89)
        Me.lvSmsSmsList.Name = "lvSmsSmsList"
        Me.lvSmsSmsList.Size = New System.Drawing.Size(1394, 499)
        Me.lvSmsSmsList.TabIndex = 30
        Me.lvSmsSmsList.UseCompatibleStateImageBehavior = False
        Me.lvSmsSmsList.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader9
        '
        Me.ColumnHeader9.Text = "시간"
        Me.ColumnHeader9.Width = 100
        '
        'chMemberNameSms
        '
        Me.chMemberNameSms.Text = "이름"
        Me.chMemberNameSms.Width = 80
        '
        'chMobile1Sms
        '
        Me.chMobile1Sms.Text = "전화번호"
        Me.chMobile1Sms.Width = 100
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "구분"
        '
        'ColumnHeader12
        '
        Me.ColumnHeader12.Text = "전송결과"
        Me.ColumnHeader12.Width = 100
        '
        'ColumnHeader13
        '
        Me.ColumnHeader13.Text = "메시지"
        Me.ColumnHeader13.Width = 600
        '
        'ColumnHeader14
        '
        Me.ColumnHeader14.Text = "발송번호"
        Me.ColumnHeader14.Width = 100
        '
        'statusSms
        '
        Me.statusSms.BackColor = System.Drawing.Color.Transparent
        Me.statusSms.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.statusSms.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.statusSms.Location = New System.Drawing.Point(1, 588)
        Me.statusSms.Name = "statusSms"
        Me.statusSms.Size = New System.Drawing.Size(1394, 23)
        Me.statusSms.TabIndex = 46
        '
        'Panel1
        '
        Me.Panel1.BackgroundImage = My.Resources.Resources.tab_search
        Me.Panel1.Controls.Add(Me.rsShowDivTF)
        Me.Panel1.Controls.Add(Me.btnSmsSearchMember)
        Me.Panel1.Controls.Add(Me.chkSendingViewTF)
        Me.Panel1.Controls.Add(Me.cboSendSender)
        Me.Panel1.Controls.Add(Me.dtpSendDate)
        Me.Panel1.Controls.Add(Me.btnSmsSearch)
        Me.Panel1.Controls.Add(Me.txtSmsKeyword)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(1, 49)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1394, 40)
        Me.Panel1.TabIndex = 29
        '
        'rsShowDivTF
        '
        Me.rsShowDivTF.BackColor = System.Drawing.Color.Transparent
        Me.rsShowDivTF.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.rsShowDivTF.Checked = True
        Me.rsShowDivTF.fn3rdStatus = False
        Me.rsShowDivTF.fnChecked = True
        Me.rsShowDivTF.fnSelected = CType(0, Short)
        Me.rsShowDivTF.fnSet3rdText = "Center"
        Me.rsShowDivTF.fnSet3rdValue = "1"
        Me.rsShowDivTF.fnSetOffText = "월별"
        Me.rsShowDivTF.fnSetOffValue = "2"
        Me.rsShowDivTF.fnSetOnText = "일별"
        Me.rsShowDivTF.fnSetOnValue = "0"
        Me.rsShowDivTF.Location = New System.Drawing.Point(8, 8)
        Me.rsShowDivTF.Name = "rsShowDivTF"
        Me.rsShowDivTF.Selected = CType(0, Short)
        Me.rsShowDivTF.Size = New System.Drawing.Size(128, 24)
        Me.rsShowDivTF.TabIndex = 62
        '
        'btnSmsSearchMember
        '
        Me.btnSmsSearchMember.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnSmsSearchMember.ForeColor = System.Drawing.Color.Silver
        Me.btnSmsSearchMember.Image = My.Resources.Resources.user_gray
        Me.btnSmsSearchMember.Location = New System.Drawing.Point(792, 8)
        Me.btnSmsSearchMember.Name = "btnSmsSearchMember"
        Me.btnSmsSearchMember.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.gray
        Me.btnSmsSearchMember.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnSmsSearchMember.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnSmsSearchMember.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnSmsSearchMember.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnSmsSearchMember.SetFocusMark = True
        Me.btnSmsSearchMember.SetImageXGap = 0
        Me.btnSmsSearchMember.SetImageYGap = 0
        Me.btnSmsSearchMember.SetLeftRounding = True
        Me.btnSmsSearchMember.SetOnOff = True
        Me.btnSmsSearchMember.SetRightRounding = True
        Me.btnSmsSearchMember.SetSubTextMode = False
        Me.btnSmsSearchMember.SetXGap = 0
        Me.btnSmsSearchMember.SetYGap = 0
        Me.btnSmsSearchMember.Size = New System.Drawing.Size(96, 25)
        Me.btnSmsSearchMember.TabIndex = 61
        Me.btnSmsSearchMember.Tag = "0"
        Me.btnSmsSearchMember.Text = "회원선택"
        Me.btnSmsSearchMember.UseVisualStyleBackColor = False
        '
        'chkSendingViewTF
        '
        Me.chkSendingViewTF.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.chkSendingViewTF.BackColor = System.Drawing.Color.Transparent
        Me.chkSendingViewTF.Checked = True
        Me.chkSendingViewTF.EventEnabled = True
        Me.chkSendingViewTF.fnGetText = "예약 현황"
        Me.chkSendingViewTF.Location = New System.Drawing.Point(896, 9)
        Me.chkSendingViewTF.Name = "chkSendingViewTF"
        Me.chkSendingViewTF.Size = New System.Drawing.Size(96, 23)
        Me.chkSendingViewTF.TabIndex = 60
        '
        'cboSendSender
        '
        Me.cboSendSender.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cboSendSender.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboSendSender.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSendSender.fnSetDefaultTextColor = True
        Me.cboSendSender.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.cboSendSender.FormattingEnabled = True
        Me.cboSendSender.ItemHeight = 19
        Me.cboSendSender.Location = New System.Drawing.Point(448, 8)
        Me.cboSendSender.Name = "cboSendSender"
        Me.cboSendSender.Size = New System.Drawing.Size(128, 25)
        Me.cboSendSender.TabIndex = 29
        '
        'dtpSendDate
        '
        Me.dtpSendDate.BackColor = System.Drawing.Color.White
        Me.dtpSendDate.fnSetFastDateView = True
        Me.dtpSendDate.fnSetViewMode = RiverControl.rcDateTermSearch.ViewMode.RangeView_Month
        Me.dtpSendDate.Location = New System.Drawing.Point(144, 8)
        Me.dtpSendDate.Name = "dtpSendDate"
        Me.dtpSendDate.Size = New System.Drawing.Size(304, 25)
        Me.dtpSendDate.TabIndex = 28
        '
        'btnSmsSearch
        '
        Me.btnSmsSearch.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnSmsSearch.ForeColor = System.Drawing.Color.Black
        Me.btnSmsSearch.Image = My.Resources.Resources.magnifier
        Me.btnSmsSearch.Location = New System.Drawing.Point(720, 8)
        Me.btnSmsSearch.Name = "btnSmsSearch"
        Me.btnSmsSearch.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.gray
        Me.btnSmsSearch.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnSmsSearch.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnSmsSearch.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnSmsSearch.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnSmsSearch.SetFocusMark = True
        Me.btnSmsSearch.SetImageXGap = 0
        Me.btnSmsSearch.SetImageYGap = 0
        Me.btnSmsSearch.SetLeftRounding = True
        Me.btnSmsSearch.SetOnOff = True
        Me.btnSmsSearch.SetRightRounding = True
        Me.btnSmsSearch.SetSubTextMode = False
        Me.btnSmsSearch.SetXGap = 0
        Me.btnSmsSearch.SetYGap = 0
        Me.btnSmsSearch.Size = New System.Drawing.Size(64, 25)
        Me.btnSmsSearch.TabIndex = 4
        Me.btnSmsSearch.Text = "찾기"
        Me.btnSmsSearch.UseVisualStyleBackColor = False
        '
        'txtSmsKeyword
        '
        Me.txtSmsKeyword.BackColor = System.Drawing.Color.White
        Me.txtSmsKeyword.ForeColor = System.Drawing.Color.Black
        Me.txtSmsKeyword.Location = New System.Drawing.Point(584, 8)
        Me.txtSmsKeyword.MaxLength = 40
        Me.txtSmsKeyword.Name = "txtSmsKeyword"
        Me.txtSmsKeyword.SetBackColor = System.Drawing.Color.White
        Me.txtSmsKeyword.SetBackColorChange = True
        Me.txtSmsKeyword.SetEnterToTabTF = False
        Me.txtSmsKeyword.SetForeColor = System.Drawing.Color.Black
        Me.txtSmsKeyword.SetInputAutoComma = False
        Me.txtSmsKeyword.SetInputDecimalPoint = False
        Me.txtSmsKeyword.SetInputMinus = False
        Me.txtSmsKeyword.SetInputNumber = False
        Me.txtSmsKeyword.SetInputPlus = False
        Me.txtSmsKeyword.Size = New System.Drawing.Size(128, 25)
        Me.txtSmsKeyword.TabIndex = 3
        Me.txtSmsKeyword.TextDefault = "검색어"
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.DarkGray
        Me.Panel3.BackgroundImage = My.Resources.Resources.back_buttons
        Me.Panel3.Controls.Add(Me.btnMmsImageView)
        Me.Panel3.Controls.Add(Me.btnSmsCall)
        Me.Panel3.Controls.Add(Me.btnSmsSms)
        Me.Panel3.Controls.Add(Me.Label19)
        Me.Panel3.Controls.Add(Me.btnSmsMemberPopup)
        Me.Panel3.Controls.Add(Me.btnSmsDetail)
        Me.Panel3.Controls.Add(Me.Label12)
        Me.Panel3.Controls.Add(Me.btnMemberModify)
        Me.Panel3.Controls.Add(Me.btnSmsCancel)
        Me.Panel3.Controls.Add(Me.btnSmsRefresh)
        Me.Panel3.Controls.Add(Me.Label2)
        Me.Panel3.Controls.Add(Me.btnSmsExcel)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(1, 1)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1394, 48)
        Me.Panel3.TabIndex = 28
        '
        'btnMmsImageView
        '
        Me.btnMmsImageView.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnMmsImageView.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.basic
        Me.btnMmsImageView.fnHelpButton = False
        Me.btnMmsImageView.fnRightPadding = 0
        Me.btnMmsImageView.fnSoftButton = True
        Me.btnMmsImageView.Location = New System.Drawing.Point(352, 8)
        Me.btnMmsImageView.Name = "btnMmsImageView"
        Me.btnMmsImageView.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.red
        Me.btnMmsImageView.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMmsImageView.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMmsImageView.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMmsImageView.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMmsImageView.SetFocusMark = True
        Me.btnMmsImageView.SetImageXGap = 0
        Me.btnMmsImageView.SetImageYGap = 0
        Me.btnMmsImageView.SetLeftRounding = True
        Me.btnMmsImageView.SetOnOff = True
        Me.btnMmsImageView.SetRightRounding = True
        Me.btnMmsImageView.SetSubTextMode = False
        Me.btnMmsImageView.SetXGap = 0
        Me.btnMmsImageView.SetYGap = 0
        Me.btnMmsImageView.Size = New System.Drawing.Size(112, 32)
        Me.btnMmsImageView.TabIndex = 35
        Me.btnMmsImageView.Text = "첨부 이미지 보기"
        Me.btnMmsImageView.UseVisualStyleBackColor = False
        '
        'btnSmsCall
        '
        Me.btnSmsCall.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnSmsCall.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.correct
        Me.btnSmsCall.fnHelpButton = False
        Me.btnSmsCall.fnRightPadding = 8
        Me.btnSmsCall.fnSoftButton = True
        Me.btnSmsCall.Location = New System.Drawing.Point(584, 8)
        Me.btnSmsCall.Name = "btnSmsCall"
        Me.btnSmsCall.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.red
        Me.btnSmsCall.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnSmsCall.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnSmsCall.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnSmsCall.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnSmsCall.SetFocusMark = True
        Me.btnSmsCall.SetImageXGap = 0
        Me.btnSmsCall.SetImageYGap = 0
        Me.btnSmsCall.SetLeftRounding = True
        Me.btnSmsCall.SetOnOff = True
        Me.btnSmsCall.SetRightRounding = True
        Me.btnSmsCall.SetSubTextMode = False
        Me.btnSmsCall.SetXGap = 0
        Me.btnSmsCall.SetYGap = 0
        Me.btnSmsCall.Size = New System.Drawing.Size(80, 32)
        Me.btnSmsCall.TabIndex = 34
        Me.btnSmsCall.Text = "전화걸기"
        Me.btnSmsCall.UseVisualStyleBackColor = False
        '
        'btnSmsSms
        '
        Me.btnSmsSms.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnSmsSms.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.correct
        Me.btnSmsSms.fnHelpButton = False
        Me.btnSmsSms.fnRightPadding = 8
        Me.btnSmsSms.fnSoftButton = True
        Me.btnSmsSms.Location = New System.Drawing.Point(664, 8)
        Me.btnSmsSms.Name = "btnSmsSms"
        Me.btnSmsSms.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.red
        Me.btnSmsSms.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnSmsSms.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnSmsSms.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnSmsSms.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnSmsSms.SetFocusMark = True
        Me.btnSmsSms.SetImageXGap = 0
        Me.btnSmsSms.SetImageYGap = 0
        Me.btnSmsSms.SetLeftRounding = True
        Me.btnSmsSms.SetOnOff = True
        Me.btnSmsSms.SetRightRounding = True
        Me.btnSmsSms.SetSubTextMode = False
        Me.btnSmsSms.SetXGap = 0
        Me.btnSmsSms.SetYGap = 0
        Me.btnSmsSms.Size = New System.Drawing.Size(80, 32)
        Me.btnSmsSms.TabIndex = 33
        Me.btnSmsSms.Text = "메시지"
        Me.btnSmsSms.UseVisualStyleBackColor = False
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label19.Image = CType(resources.GetObject("Label19.Image"), System.Drawing.Image)
        Me.Label19.Location = New System.Drawing.Point(144, 8)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(8, 32)
        Me.Label19.TabIndex = 28
        '
        'btnSmsMemberPopup
        '
        Me.btnSmsMemberPopup.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnSmsMemberPopup.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.favorite
        Me.btnSmsMemberPopup.fnHelpButton = False
        Me.btnSmsMemberPopup.fnRightPadding = 0
        Me.btnSmsMemberPopup.fnSoftButton = True
        Me.btnSmsMemberPopup.Image = My.Resources.Resources.application_double
        Me.btnSmsMemberPopup.Location = New System.Drawing.Point(48, 8)
        Me.btnSmsMemberPopup.Name = "btnSmsMemberPopup"
        Me.btnSmsMemberPopup.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.red
        Me.btnSmsMemberPopup.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnSmsMemberPopup.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnSmsMemberPopup.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnSmsMemberPopup.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnSmsMemberPopup.SetFocusMark = True
        Me.btnSmsMemberPopup.SetImageXGap = 0
        Me.btnSmsMemberPopup.SetImageYGap = 0
        Me.btnSmsMemberPopup.SetLeftRounding = True
        Me.btnSmsMemberPopup.SetOnOff = True
        Me.btnSmsMemberPopup.SetRightRounding = True
        Me.btnSmsMemberPopup.SetSubTextMode = False
        Me.btnSmsMemberPopup.SetXGap = 0
        Me.btnSmsMemberPopup.SetYGap = 0
        Me.btnSmsMemberPopup.Size = New System.Drawing.Size(88, 32)
        Me.btnSmsMemberPopup.TabIndex = 27
        Me.btnSmsMemberPopup.Text = "회원정보"
        Me.btnSmsMemberPopup.UseVisualStyleBackColor = False
        '
        'btnSmsDetail
        '
        Me.btnSmsDetail.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnSmsDetail.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.basic
        Me.btnSmsDetail.fnHelpButton = False
        Me.btnSmsDetail.fnRightPadding = 0
        Me.btnSmsDetail.fnSoftButton = True
        Me.btnSmsDetail.Location = New System.Drawing.Point(160, 8)
        Me.btnSmsDetail.Name = "btnSmsDetail"
        Me.btnSmsDetail.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.red
        Me.btnSmsDetail.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnSmsDetail.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnSmsDetail.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnSmsDetail.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnSmsDetail.SetFocusMark = True
        Me.btnSmsDetail.SetImageXGap = 0
        Me.btnSmsDetail.SetImageYGap = 0
        Me.btnSmsDetail.SetLeftRounding = True
        Me.btnSmsDetail.SetOnOff = True
        Me.btnSmsDetail.SetRightRounding = True
        Me.btnSmsDetail.SetSubTextMode = False
        Me.btnSmsDetail.SetXGap = 0
        Me.btnSmsDetail.SetYGap = 0
        Me.btnSmsDetail.Size = New System.Drawing.Size(72, 32)
        Me.btnSmsDetail.TabIndex = 13
        Me.btnSmsDetail.Text = "상세 정보"
        Me.btnSmsDetail.UseVisualStyleBackColor = False
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label12.Image = CType(resources.GetObject("Label12.Image"), System.Drawing.Image)
        Me.Label12.Location = New System.Drawing.Point(472, 8)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(8, 32)
        Me.Label12.TabIndex = 12
        '
        'btnMemberModify
        '
        Me.btnMemberModify.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnMemberModify.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.modify
        Me.btnMemberModify.fnHelpButton = False
        Me.btnMemberModify.fnRightPadding = 0
        Me.btnMemberModify.fnSoftButton = True
        Me.btnMemberModify.Location = New System.Drawing.Point(488, 8)
        Me.btnMemberModify.Name = "btnMemberModify"
        Me.btnMemberModify.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.red
        Me.btnMemberModify.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMemberModify.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMemberModify.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMemberModify.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMemberModify.SetFocusMark = True
        Me.btnMemberModify.SetImageXGap = 0
        Me.btnMemberModify.SetImageYGap = 0
        Me.btnMemberModify.SetLeftRounding = True
        Me.btnMemberModify.SetOnOff = True
        Me.btnMemberModify.SetRightRounding = True
        Me.btnMemberModify.SetSubTextMode = False
        Me.btnMemberModify.SetXGap = 0
        Me.btnMemberModify.SetYGap = 0
        Me.btnMemberModify.Size = New System.Drawing.Size(72, 32)
        Me.btnMemberModify.TabIndex = 11
        Me.btnMemberModify.Text = "번호 수정"
        Me.btnMemberModify.UseVisualStyleBackColor = False
        '
        'btnSmsCancel
        '
        Me.btnSmsCancel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnSmsCancel.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.basic
        Me.btnSmsCancel.fnHelpButton = False
        Me.btnSmsCancel.fnRightPadding = 0
        Me.btnSmsCancel.fnSoftButton = True
        Me.btnSmsCancel.Location = New System.Drawing.Point(240, 8)
        Me.btnSmsCancel.Name = "btnSmsCancel"
        Me.btnSmsCancel.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.red
        Me.btnSmsCancel.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnSmsCancel.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnSmsCancel.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnSmsCancel.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnSmsCancel.SetFocusMark = True
        Me.btnSmsCancel.SetImageXGap = 0
        Me.btnSmsCancel.SetImageYGap = 0
        Me.btnSmsCancel.SetLeftRounding = True
        Me.btnSmsCancel.SetOnOff = True
        Me.btnSmsCancel.SetRightRounding = True
        Me.btnSmsCancel.SetSubTextMode = False
        Me.btnSmsCancel.SetXGap = 0
        Me.btnSmsCancel.SetYGap = 0
        Me.btnSmsCancel.Size = New System.Drawing.Size(104, 32)
        Me.btnSmsCancel.TabIndex = 10
        Me.btnSmsCancel.Text = "예약 전송 취소"
        Me.btnSmsCancel.UseVisualStyleBackColor = False
        '
        'btnSmsRefresh
        '
        Me.btnSmsRefresh.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnSmsRefresh.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.favorite
        Me.btnSmsRefresh.fnHelpButton = False
        Me.btnSmsRefresh.fnRightPadding = 0
        Me.btnSmsRefresh.fnSoftButton = True
        Me.btnSmsRefresh.Image = My.Resources.Resources.arrow_refresh
        Me.btnSmsRefresh.Location = New System.Drawing.Point(8, 8)
        Me.btnSmsRefresh.Name = "btnSmsRefresh"
        Me.btnSmsRefresh.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.red
        Me.btnSmsRefresh.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnSmsRefresh.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnSmsRefresh.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnSmsRefresh.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnSmsRefresh.SetFocusMark = True
        Me.btnSmsRefresh.SetImageXGap = 0
        Me.btnSmsRefresh.SetImageYGap = 0
        Me.btnSmsRefresh.SetLeftRounding = True
        Me.btnSmsRefresh.SetOnOff = True
        Me.btnSmsRefresh.SetRightRounding = True
        Me.btnSmsRefresh.SetSubTextMode = False
        Me.btnSmsRefresh.SetXGap = 0
        Me.btnSmsRefresh.SetYGap = 0
        Me.btnSmsRefresh.Size = New System.Drawing.Size(32, 32)
        Me.btnSmsRefresh.TabIndex = 5
        Me.btnSmsRefresh.Text = " "
        Me.btnSmsRefresh.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.Image = CType(resources.GetObject("Label2.Image"), System.Drawing.Image)
        Me.Label2.Location = New System.Drawing.Point(568, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(8, 32)
        Me.Label2.TabIndex = 1
        '
        'btnSmsExcel
        '
        Me.btnSmsExcel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnSmsExcel.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.correct
        Me.btnSmsExcel.fnHelpButton = False
        Me.btnSmsExcel.fnRightPadding = 0
        Me.btnSmsExcel.fnSoftButton = True
        Me.btnSmsExcel.Location = New System.Drawing.Point(744, 8)
        Me.btnSmsExcel.Name = "btnSmsExcel"
        Me.btnSmsExcel.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.red
        Me.btnSmsExcel.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
    End Sub
End Class
