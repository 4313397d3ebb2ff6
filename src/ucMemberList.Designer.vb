Partial Class ucMemberList
    Inherits RenriLia.uc00UserControl

    Friend WithEvents lvMemberListModify As RiverControl.RiverLsitView
    Friend WithEvents chMemberNoModify As System.Windows.Forms.ColumnHeader
    Friend WithEvents chMemberNameModify As System.Windows.Forms.ColumnHeader
    Friend WithEvents chCallNameModify As System.Windows.Forms.ColumnHeader
    Friend WithEvents chNickNameModify As System.Windows.Forms.ColumnHeader
    Friend WithEvents chMemberGroupModify As System.Windows.Forms.ColumnHeader
    Friend WithEvents chGenderModify As System.Windows.Forms.ColumnHeader
    Friend WithEvents chAgeRangeModify As System.Windows.Forms.ColumnHeader
    Friend WithEvents chUserNameModify As System.Windows.Forms.ColumnHeader
    Friend WithEvents chMobile1Modify As System.Windows.Forms.ColumnHeader
    Friend WithEvents chMobile2Modify As System.Windows.Forms.ColumnHeader
    Friend WithEvents chTelModify As System.Windows.Forms.ColumnHeader
    Friend WithEvents chFaxModify As System.Windows.Forms.ColumnHeader
    Friend WithEvents chTelMemoModify As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader9 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader10 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader11 As System.Windows.Forms.ColumnHeader
    Friend WithEvents chCarNameModify As System.Windows.Forms.ColumnHeader
    Friend WithEvents chCarNumberModify As System.Windows.Forms.ColumnHeader
    Friend WithEvents chBirthModify As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader13 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader66 As System.Windows.Forms.ColumnHeader
    Friend WithEvents chEtc1Modify As Windows.Forms.ColumnHeader
    Friend WithEvents chEtc2Modify As Windows.Forms.ColumnHeader
    Friend WithEvents chMemberPointModify As Windows.Forms.ColumnHeader
    Friend WithEvents chRegReasonModify As Windows.Forms.ColumnHeader
    Friend WithEvents chAdverChannelModify As Windows.Forms.ColumnHeader
    Friend WithEvents chMemberMemoModify As Windows.Forms.ColumnHeader
    Friend WithEvents chRegDateModify As Windows.Forms.ColumnHeader
    Friend WithEvents chEndDateModify As Windows.Forms.ColumnHeader
    Friend WithEvents BackgroundWorker1 As ComponentModel.BackgroundWorker
    Friend WithEvents TabControl1 As Windows.Forms.TabControl
    Friend WithEvents tabMemberListAll As Windows.Forms.TabPage
    Friend WithEvents RiverPanel2 As RiverControl.RiverPanel
    Friend WithEvents statusMember0 As RiverControl.rcStatusLabel
    Friend WithEvents btnMemberSearchDetailAll As RiverControl.RiverButton
    Friend WithEvents cboMemberAreaAll As RiverControl.RiverCombo
    Friend WithEvents cboMemberTagAll As RiverControl.RiverCombo
    Friend WithEvents cboMemberStatusAll As RiverControl.RiverCombo
    Friend WithEvents btnMemberSearchAll As RiverControl.RiverButton
    Friend WithEvents txtMemberSearchAll As RiverControl.RiverTextBox
    Friend WithEvents cboUserNameAll As RiverControl.RiverCombo
    Friend WithEvents cboMemberGroupAll As RiverControl.RiverCombo
    Friend WithEvents tabMemberListTerm As Windows.Forms.TabPage
    Friend WithEvents RiverPanel7 As RiverControl.RiverPanel
    Friend WithEvents Panel16 As Windows.Forms.Panel
    Friend WithEvents lvMemberListTerm As RiverControl.RiverLsitView
    Friend WithEvents chMemberNoTerm As Windows.Forms.ColumnHeader
    Friend WithEvents chMemberNameTerm As Windows.Forms.ColumnHeader
    Friend WithEvents chCallNameTerm As Windows.Forms.ColumnHeader
    Friend WithEvents chNickNameTerm As Windows.Forms.ColumnHeader
    Friend WithEvents chMemberGroupTerm As Windows.Forms.ColumnHeader
    Friend WithEvents chGenderTerm As Windows.Forms.ColumnHeader
    Friend WithEvents chAgeRangeTerm As Windows.Forms.ColumnHeader
    Friend WithEvents chMobile1Term As Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader74 As Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader76 As Windows.Forms.ColumnHeader
    Friend WithEvents chPayPriceTerm As Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader80 As Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader78 As Windows.Forms.ColumnHeader
    Friend WithEvents chRemainCount As Windows.Forms.ColumnHeader
    Friend WithEvents chRemainTime As Windows.Forms.ColumnHeader
    Friend WithEvents chUserNameTerm As Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader129 As Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader130 As Windows.Forms.ColumnHeader
    Friend WithEvents chkViewExpireTF As RiverControl.rcCheckBox
    Friend WithEvents rsTermDiv As RiverControl.rcSwitch
    Friend WithEvents dtpMemberListTerm As RiverControl.rcDateTermSearch
    Friend WithEvents chkTermDiv As RiverControl.rcCheckBox
    Friend WithEvents dtpMemberListTermReg As RiverControl.rcDateTermSearch
    Friend WithEvents chkRegDateTF As RiverControl.rcCheckBox
    Friend WithEvents LineSplitter As Windows.Forms.Label
    Friend WithEvents Panel17 As Windows.Forms.Panel
    Friend WithEvents lvMemberListProductTerm As RiverControl.RiverLsitView
    Friend WithEvents ColumnHeader81 As Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader82 As Windows.Forms.ColumnHeader
    Friend WithEvents chProductPriceTerm As Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader84 As Windows.Forms.ColumnHeader
    Friend WithEvents cboProductGroupTerm As RiverControl.RiverCombo
    Friend WithEvents statusMemberTerm As RiverControl.rcStatusLabel
    Friend WithEvents cboMemberTagTerm As RiverControl.RiverCombo
    Friend WithEvents cboAdverChannelTerm As RiverControl.RiverCombo
    Friend WithEvents cboRegReasonTerm As RiverControl.RiverCombo
    Friend WithEvents btnMemberSearchTerm As RiverControl.RiverButton
    Friend WithEvents txtMemberSearchTerm As RiverControl.RiverTextBox
    Friend WithEvents cboUserNameTerm As RiverControl.RiverCombo
    Friend WithEvents cboGenderTerm As RiverControl.RiverCombo
    Friend WithEvents cboAgeRangeTerm As RiverControl.RiverCombo
    Friend WithEvents cboMemberGroupTerm As RiverControl.RiverCombo
    Friend WithEvents tabMemberListRent As Windows.Forms.TabPage
    Friend WithEvents RiverPanel12 As RiverControl.RiverPanel
    Friend WithEvents Panel25 As Windows.Forms.Panel
    Friend WithEvents lvMemberListRent As RiverControl.RiverLsitView
    Friend WithEvents chMemberNoRent As Windows.Forms.ColumnHeader
    Friend WithEvents chMemberNameRent As Windows.Forms.ColumnHeader
    Friend WithEvents chCallNameRent As Windows.Forms.ColumnHeader
    Friend WithEvents chNickNameRent As Windows.Forms.ColumnHeader
    Friend WithEvents chMemberGroupRent As Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader5 As Windows.Forms.ColumnHeader
    Friend WithEvents chAgeRangeRent As Windows.Forms.ColumnHeader
    Friend WithEvents chMobile1Rent As Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader12 As Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader15 As Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader16 As Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader17 As Windows.Forms.ColumnHeader
    Friend WithEvents chUserNameRent As Windows.Forms.ColumnHeader
    Friend WithEvents chkViewRentTF As RiverControl.rcCheckBox
    Friend WithEvents rsRentDiv As RiverControl.rcSwitch
    Friend WithEvents dtpMemberListRent As RiverControl.rcDateTermSearch
    Friend WithEvents Label26 As Windows.Forms.Label
    Friend WithEvents Panel26 As Windows.Forms.Panel
    Friend WithEvents lvMemberListProductRent As RiverControl.RiverLsitView
    Friend WithEvents ColumnHeader14 As Windows.Forms.ColumnHeader
    Friend WithEvents chProductPriceRent As Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader20 As Windows.Forms.ColumnHeader
    Friend WithEvents cboProductGroupRent As RiverControl.RiverCombo
    Friend WithEvents statusMemberRent As RiverControl.rcStatusLabel
    Friend WithEvents cboMemberTagRent As RiverControl.RiverCombo
    Friend WithEvents cboAdverChannelRent As RiverControl.RiverCombo
    Friend WithEvents cboRegReasonRent As RiverControl.RiverCombo
    Friend WithEvents btnMemberSearchRent As RiverControl.RiverButton
    Friend WithEvents txtMemberSearchRent As RiverControl.RiverTextBox
    Friend WithEvents cboUserNameRent As RiverControl.RiverCombo
    Friend WithEvents cboGenderRent As RiverControl.RiverCombo
    Friend WithEvents cboAgeRangeRent As RiverControl.RiverCombo
    Friend WithEvents cboMemberGroupRent As RiverControl.RiverCombo
    Friend WithEvents tabMemberListModify As Windows.Forms.TabPage
    Friend WithEvents RiverPanel1 As RiverControl.RiverPanel
    Friend WithEvents stMember As RiverControl.rcStatusLabel
    Friend WithEvents btnMemberSearchDetailModify As RiverControl.RiverButton
    Friend WithEvents cboMemberTagModify As RiverControl.RiverCombo
    Friend WithEvents cboMemberStatusModify As RiverControl.RiverCombo
    Friend WithEvents btnMemberSearchModify As RiverControl.RiverButton
    Friend WithEvents txtMemberSearchModify As RiverControl.RiverTextBox
    Friend WithEvents cboUserNameModify As RiverControl.RiverCombo
    Friend WithEvents cboMemberGroupModify As RiverControl.RiverCombo
    Friend WithEvents tabMemberListAddr As Windows.Forms.TabPage
    Friend WithEvents RiverPanel8 As RiverControl.RiverPanel
    Friend WithEvents lvMemberListAddr As RiverControl.RiverLsitView
    Friend WithEvents chMemberNoAddr As Windows.Forms.ColumnHeader
    Friend WithEvents chMemberNameAddr As Windows.Forms.ColumnHeader
    Friend WithEvents chCallNameAddr As Windows.Forms.ColumnHeader
    Friend WithEvents chNickNameAddr As Windows.Forms.ColumnHeader
    Friend WithEvents chMemberGroupAddr As Windows.Forms.ColumnHeader
    Friend WithEvents chGenderAddr As Windows.Forms.ColumnHeader
    Friend WithEvents chAgeRangeAddr As Windows.Forms.ColumnHeader
    Friend WithEvents chAgeAddr As Windows.Forms.ColumnHeader
    Friend WithEvents chMobile1Addr As Windows.Forms.ColumnHeader
    Friend WithEvents chZipAddr As Windows.Forms.ColumnHeader
    Friend WithEvents chAddressAddr As Windows.Forms.ColumnHeader
    Friend WithEvents chRegDateAddr As Windows.Forms.ColumnHeader
    Friend WithEvents statusAddr As RiverControl.rcStatusLabel
    Friend WithEvents cboMemberTagAddr As RiverControl.RiverCombo
    Friend WithEvents cboMemberStatusAddr As RiverControl.RiverCombo
    Friend WithEvents cboAdverChannelAddr As RiverControl.RiverCombo
    Friend WithEvents cboRegReasonAddr As RiverControl.RiverCombo
    Friend WithEvents btnMemberSearchAddr As RiverControl.RiverButton
    Friend WithEvents txtMemberSearchAddr As RiverControl.RiverTextBox
    Friend WithEvents cboUserNameAddr As RiverControl.RiverCombo
    Friend WithEvents cboGenderAddr As RiverControl.RiverCombo
    Friend WithEvents cboAgeRangeAddr As RiverControl.RiverCombo
    Friend WithEvents cboMemberGroupAddr As RiverControl.RiverCombo
    Friend WithEvents tabMemberListTag As Windows.Forms.TabPage
    Friend WithEvents RiverPanel13 As RiverControl.RiverPanel
    Friend WithEvents lvMemberListTag As RiverControl.RiverLsitView
    Friend WithEvents chMemberNoTag As Windows.Forms.ColumnHeader
    Friend WithEvents chMemberNameTag As Windows.Forms.ColumnHeader
    Friend WithEvents chCallNameTag As Windows.Forms.ColumnHeader
    Friend WithEvents chNickNameTag As Windows.Forms.ColumnHeader
    Friend WithEvents chMemberGroupTag As Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader24 As Windows.Forms.ColumnHeader
    Friend WithEvents chAgeRangeTag As Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader28 As Windows.Forms.ColumnHeader
    Friend WithEvents chUserNameTag As Windows.Forms.ColumnHeader
    Friend WithEvents chMobile1Tag As Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader31 As Windows.Forms.ColumnHeader
    Friend WithEvents statusMemberTag As RiverControl.rcStatusLabel
    Friend WithEvents cboMemberTagTag As RiverControl.RiverCombo
    Friend WithEvents cboMemberStatusTag As RiverControl.RiverCombo
    Friend WithEvents cboAdverChannelTag As RiverControl.RiverCombo
    Friend WithEvents cboRegReasonTag As RiverControl.RiverCombo
    Friend WithEvents btnMemberSearchTag As RiverControl.RiverButton
    Friend WithEvents txtMemberSearchTag As RiverControl.RiverTextBox
    Friend WithEvents cboUserNameTag As RiverControl.RiverCombo
    Friend WithEvents cboGenderTag As RiverControl.RiverCombo
    Friend WithEvents cboAgeRangeTag As RiverControl.RiverCombo
    Friend WithEvents cboMemberGroupTag As RiverControl.RiverCombo
    Friend WithEvents tabAlbumList As Windows.Forms.TabPage
    Friend WithEvents RiverPanel9 As RiverControl.RiverPanel
    Friend WithEvents pnlContainer As Windows.Forms.Panel
    Friend WithEvents pnlGallery As Windows.Forms.FlowLayoutPanel
    Friend WithEvents pnlAlbumMember As Windows.Forms.Panel
    Friend WithEvents cboMemberStatusAlbum As RiverControl.RiverCombo
    Friend WithEvents cboMemberTagAlbum As RiverControl.RiverCombo
    Friend WithEvents cboMemberGroupAlbum As RiverControl.RiverCombo
    Friend WithEvents cboAgeRangeAlbum As RiverControl.RiverCombo
    Friend WithEvents cboAdverChannelAlbum As RiverControl.RiverCombo
    Friend WithEvents cboGenderAlbum As RiverControl.RiverCombo
    Friend WithEvents cboRegReasonAlbum As RiverControl.RiverCombo
    Friend WithEvents cboUserNameAlbum As RiverControl.RiverCombo
    Friend WithEvents btnMemberSearchAlbum As RiverControl.RiverButton
    Friend WithEvents txtMemberSearchAlbum As RiverControl.RiverTextBox
    Friend WithEvents pnlAlbumReg As Windows.Forms.Panel
    Friend WithEvents chkImportantTF As Windows.Forms.Label
    Friend WithEvents btnMemberSearchPhoto As RiverControl.RiverButton
    Friend WithEvents txtMemberSearchPhoto As RiverControl.RiverTextBox
    Friend WithEvents dtpPhotoRegDate As RiverControl.rcDateTermSearch
    Friend WithEvents chkPhotoAlbumDiv As RiverControl.rcSwitch
    Friend WithEvents tabMemberPrivacy As Windows.Forms.TabPage
    Friend WithEvents RiverPanel15 As RiverControl.RiverPanel
    Friend WithEvents lvMemberListPrivacy As RiverControl.RiverLsitView
    Friend WithEvents chMemberNoPrivacy As Windows.Forms.ColumnHeader
    Friend WithEvents chMemberNamePrivacy As Windows.Forms.ColumnHeader
    Friend WithEvents chCallNamePrivacy As Windows.Forms.ColumnHeader
    Friend WithEvents chNickNamePrivacy As Windows.Forms.ColumnHeader
    Friend WithEvents chMemberGroupPrivacy As Windows.Forms.ColumnHeader
    Friend WithEvents chGenderPrivacy As Windows.Forms.ColumnHeader
    Friend WithEvents chAgeRangePrivacy As Windows.Forms.ColumnHeader
    Friend WithEvents chMobile1Privacy As Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader72 As Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader79 As Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader83 As Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader85 As Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader86 As Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader88 As Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader89 As Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader104 As Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader105 As Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader106 As Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader107 As Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader115 As Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader116 As Windows.Forms.ColumnHeader
    Friend WithEvents statusPrivacy As RiverControl.rcStatusLabel
    Friend WithEvents cboAgreeStatus As RiverControl.RiverCombo
    Friend WithEvents btnMemberSearchDetailPrivacy As RiverControl.RiverButton
    Friend WithEvents cboMemberTagPrivacy As RiverControl.RiverCombo
    Friend WithEvents cboMemberStatusPrivacy As RiverControl.RiverCombo
    Friend WithEvents btnMemberSearchPrivacy As RiverControl.RiverButton
    Friend WithEvents txtMemberSearchPrivacy As RiverControl.RiverTextBox
    Friend WithEvents cboUserNamePrivacy As RiverControl.RiverCombo
    Friend WithEvents cboMemberGroupPrivacy As RiverControl.RiverCombo
    Friend WithEvents tabCompanyList As Windows.Forms.TabPage
    Friend WithEvents RiverPanel5 As RiverControl.RiverPanel
    Friend WithEvents lvMemberListCompany As RiverControl.RiverLsitView
    Friend WithEvents chMemberNoCompany As Windows.Forms.ColumnHeader
    Friend WithEvents chMemberNameCompany As Windows.Forms.ColumnHeader
    Friend WithEvents chCallNameCompany As Windows.Forms.ColumnHeader
    Friend WithEvents chNickNameCompany As Windows.Forms.ColumnHeader
    Friend WithEvents chGenderCompany As Windows.Forms.ColumnHeader
    Friend WithEvents chAgeRangeCompany As Windows.Forms.ColumnHeader
    Friend WithEvents chMobile1Company As Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader67 As Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader56 As Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader38 As Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader39 As Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader127 As Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader57 As Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader58 As Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader59 As Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader60 As Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader61 As Windows.Forms.ColumnHeader
    Friend WithEvents cboUserNameCompany As RiverControl.RiverCombo
    Friend WithEvents cboMemberTagCompany As RiverControl.RiverCombo
    Friend WithEvents cboMemberStatusCompany As RiverControl.RiverCombo
    Friend WithEvents btnSearchKeywordCompany As RiverControl.RiverButton
    Friend WithEvents txtSearchKeywordCompany As RiverControl.RiverTextBox
    Friend WithEvents cboMemberGroupCompany As RiverControl.RiverCombo
    Friend WithEvents tabMemberMemo As Windows.Forms.TabPage
    Friend WithEvents RiverPanel10 As RiverControl.RiverPanel
    Friend WithEvents lvMemberListMemo As RiverControl.RiverLsitView
    Friend WithEvents chMemberNoMemo As Windows.Forms.ColumnHeader
    Friend WithEvents chMemberNameMemo As Windows.Forms.ColumnHeader
    Friend WithEvents chCallNameMemo As Windows.Forms.ColumnHeader
    Friend WithEvents chNickNameMemo As Windows.Forms.ColumnHeader
    Friend WithEvents chMemberGroupMemo As Windows.Forms.ColumnHeader
    Friend WithEvents chGenderMemo As Windows.Forms.ColumnHeader
    Friend WithEvents chAgeRangeMemo As Windows.Forms.ColumnHeader
    Friend WithEvents chMobile1Memo As Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader108 As Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader109 As Windows.Forms.ColumnHeader
    Friend WithEvents chUserNameMemo As Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader120 As Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader8 As Windows.Forms.ColumnHeader
    Friend WithEvents chkMemoOnlyTF As RiverControl.rcCheckBox
    Friend WithEvents cboUserNameMemo As RiverControl.RiverCombo
    Friend WithEvents cboMemberGroupMemo As RiverControl.RiverCombo
    Friend WithEvents btnMemoSearch As RiverControl.RiverButton
    Friend WithEvents txtMemoKeyword As RiverControl.RiverTextBox
    Friend WithEvents dtpMemoDate As RiverControl.rcDateTermSearch
    Friend WithEvents tabMemberDoc As Windows.Forms.TabPage
    Friend WithEvents RiverPanel11 As RiverControl.RiverPanel
    Friend WithEvents lvMemberListFile As RiverControl.RiverLsitView
    Friend WithEvents chMemberNoFile As Windows.Forms.ColumnHeader
    Friend WithEvents chMemberNameFile As Windows.Forms.ColumnHeader
    Friend WithEvents chCallNameFile As Windows.Forms.ColumnHeader
    Friend WithEvents chNickNameFile As Windows.Forms.ColumnHeader
    Friend WithEvents chMemberGroupFile As Windows.Forms.ColumnHeader
    Friend WithEvents chGenderFile As Windows.Forms.ColumnHeader
    Friend WithEvents chAgeRangeFile As Windows.Forms.ColumnHeader
    Friend WithEvents chMobile1File As Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader110 As Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader111 As Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader112 As Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader113 As Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader114 As Windows.Forms.ColumnHeader
    Friend WithEvents dtpFileDate As RiverControl.rcDateTermSearch
    Friend WithEvents cboUserNameFile As RiverControl.RiverCombo
    Friend WithEvents cboMemberGroupFile As RiverControl.RiverCombo
    Friend WithEvents btnFileSearch As RiverControl.RiverButton
    Friend WithEvents txtFileKeyword As RiverControl.RiverTextBox
    Friend WithEvents btnFileMemberPopup As RiverControl.RiverButtonTop
    Friend WithEvents btnFileRefresh As RiverControl.RiverButtonTop
    Friend WithEvents btnFileModify As RiverControl.RiverButtonTop
    Friend WithEvents Label25 As Windows.Forms.Label
    Friend WithEvents tabMemberDelay As Windows.Forms.TabPage
    Friend WithEvents RiverPanel14 As RiverControl.RiverPanel
    Friend WithEvents lvMemberDelay As RiverControl.RiverLsitView
    Friend WithEvents chMemberNoDelay As Windows.Forms.ColumnHeader
    Friend WithEvents chMemberNameDelay As Windows.Forms.ColumnHeader
    Friend WithEvents chCallNameDelay As Windows.Forms.ColumnHeader
    Friend WithEvents chNickNameDelay As Windows.Forms.ColumnHeader
    Friend WithEvents chMemberGroupDelay As Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader21 As Windows.Forms.ColumnHeader
    Friend WithEvents chAgeRangeDelay As Windows.Forms.ColumnHeader
    Friend WithEvents chMobile1Delay As Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader37 As Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader35 As Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader36 As Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader23 As Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader29 As Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader30 As Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader34 As Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader32 As Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader33 As Windows.Forms.ColumnHeader
    Friend WithEvents btnDelaySearch As RiverControl.RiverButton
    Friend WithEvents txtDelayKeyword As RiverControl.RiverTextBox
    Friend WithEvents dtpDelayDate As RiverControl.rcDateTermSearch
    Friend WithEvents tabBankList As Windows.Forms.TabPage
    Friend WithEvents RiverPanel6 As RiverControl.RiverPanel
    Friend WithEvents lvMemberListBank As RiverControl.RiverLsitView
    Friend WithEvents chMemberNoBank As Windows.Forms.ColumnHeader
    Friend WithEvents chMemberNameBank As Windows.Forms.ColumnHeader
    Friend WithEvents chCallNameBank As Windows.Forms.ColumnHeader
    Friend WithEvents chNickNameBank As Windows.Forms.ColumnHeader
    Friend WithEvents chMemberGroupBank As Windows.Forms.ColumnHeader
    Friend WithEvents chGenderBank As Windows.Forms.ColumnHeader
    Friend WithEvents chAgeRangeBank As Windows.Forms.ColumnHeader
    Friend WithEvents chMobile1Bank As Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader50 As Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader51 As Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader52 As Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader63 As Windows.Forms.ColumnHeader
    Friend WithEvents cboUserNameBank As RiverControl.RiverCombo
    Friend WithEvents cboMemberTagBank As RiverControl.RiverCombo
    Friend WithEvents cboMemberStatusBank As RiverControl.RiverCombo
    Friend WithEvents cboBankName As RiverControl.RiverCombo
    Friend WithEvents btnSearchKeywordBank As RiverControl.RiverButton
    Friend WithEvents txtSearchKeywordBank As RiverControl.RiverTextBox
    Friend WithEvents cboMemberGroupBank As RiverControl.RiverCombo
    Friend WithEvents tabLockerList As Windows.Forms.TabPage
    Friend WithEvents RiverPanel4 As RiverControl.RiverPanel
    Friend WithEvents lvMemberListLocker As RiverControl.RiverLsitView
    Friend WithEvents chMemberNoLocker As Windows.Forms.ColumnHeader
    Friend WithEvents chMemberNameLocker As Windows.Forms.ColumnHeader
    Friend WithEvents chCallNameLocker As Windows.Forms.ColumnHeader
    Friend WithEvents chNickNameLocker As Windows.Forms.ColumnHeader
    Friend WithEvents chMemberGroupLocker As Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader73 As Windows.Forms.ColumnHeader
    Friend WithEvents chAgeRangeLocker As Windows.Forms.ColumnHeader
    Friend WithEvents chMobile1Locker As Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader40 As Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader41 As Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader42 As Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader45 As Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader1 As Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader47 As Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader48 As Windows.Forms.ColumnHeader
    Friend WithEvents statusLocker As RiverControl.rcStatusLabel
    Friend WithEvents cboMemberTagLocker As RiverControl.RiverCombo
    Friend WithEvents cboMemberGroupLocker As RiverControl.RiverCombo
    Friend WithEvents btnLockerSearch As RiverControl.RiverButton
    Friend WithEvents txtLockerSearch As RiverControl.RiverTextBox
    Friend WithEvents cboGenderDiv As RiverControl.RiverCombo
    Friend WithEvents cboUseTF As RiverControl.RiverCombo
    Friend WithEvents tabAnniDay As Windows.Forms.TabPage
    Friend WithEvents RiverPanel3 As RiverControl.RiverPanel
    Friend WithEvents lvMemberListEvent As RiverControl.RiverLsitView
    Friend WithEvents chMemberNoEvent As Windows.Forms.ColumnHeader
    Friend WithEvents chMemberNameEvent As Windows.Forms.ColumnHeader
    Friend WithEvents chCallNameEvent As Windows.Forms.ColumnHeader
    Friend WithEvents chNickNameEvent As Windows.Forms.ColumnHeader
    Friend WithEvents chMemberGroupEvent As Windows.Forms.ColumnHeader
    Friend WithEvents chGenderEvent As Windows.Forms.ColumnHeader
    Friend WithEvents chAgeRangeEvent As Windows.Forms.ColumnHeader
    Friend WithEvents chAgeEvent As Windows.Forms.ColumnHeader
    Friend WithEvents chMobile1Event As Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader25 As Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader26 As Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader126 As Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader77 As Windows.Forms.ColumnHeader
    Friend WithEvents chMemberMemoEvent As Windows.Forms.ColumnHeader
    Friend WithEvents statusEvent As RiverControl.rcStatusLabel
    Friend WithEvents cboMemberTagEvent As RiverControl.RiverCombo
    Friend WithEvents cboMemberStatusEvent As RiverControl.RiverCombo
    Friend WithEvents cboEventMonth As RiverControl.RiverCombo
    Friend WithEvents btnSearchKeywordEvent As RiverControl.RiverButton
    Friend WithEvents txtSearchKeywordEvent As RiverControl.RiverTextBox
    Friend WithEvents cboUserNameEvent As RiverControl.RiverCombo
    Friend WithEvents cboMemberGroupEvent As RiverControl.RiverCombo
    Friend WithEvents cboEventDay As RiverControl.RiverCombo
    Friend WithEvents cboEventDiv As RiverControl.RiverCombo
    Friend WithEvents OpenFileDialog1 As Windows.Forms.OpenFileDialog
    Friend WithEvents ColumnHeader87 As Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader53 As Windows.Forms.ColumnHeader
    Friend WithEvents BackgroundWorker2 As ComponentModel.BackgroundWorker
    Friend WithEvents BackgroundWorker3 As ComponentModel.BackgroundWorker
    Friend WithEvents ToolTip1 As Windows.Forms.ToolTip
    Friend WithEvents BackgroundWorker4 As ComponentModel.BackgroundWorker
    Friend WithEvents BackgroundWorker5 As ComponentModel.BackgroundWorker

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.lvMemberListModify = New RiverControl.RiverLsitView()
        Me.chMemberNoModify = New System.Windows.Forms.ColumnHeader()
        Me.chMemberNameModify = New System.Windows.Forms.ColumnHeader()
        Me.chCallNameModify = New System.Windows.Forms.ColumnHeader()
        Me.chNickNameModify = New System.Windows.Forms.ColumnHeader()
        Me.chMemberGroupModify = New System.Windows.Forms.ColumnHeader()
        Me.chGenderModify = New System.Windows.Forms.ColumnHeader()
        Me.chAgeRangeModify = New System.Windows.Forms.ColumnHeader()
        Me.chUserNameModify = New System.Windows.Forms.ColumnHeader()
        Me.chMobile1Modify = New System.Windows.Forms.ColumnHeader()
        Me.chMobile2Modify = New System.Windows.Forms.ColumnHeader()
        Me.chTelModify = New System.Windows.Forms.ColumnHeader()
        Me.chFaxModify = New System.Windows.Forms.ColumnHeader()
        Me.chTelMemoModify = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader9 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader10 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader11 = New System.Windows.Forms.ColumnHeader()
        Me.chCarNameModify = New System.Windows.Forms.ColumnHeader()
        Me.chCarNumberModify = New System.Windows.Forms.ColumnHeader()
        Me.chBirthModify = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader13 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader66 = New System.Windows.Forms.ColumnHeader()
        Me.chEtc1Modify = New System.Windows.Forms.ColumnHeader()
        Me.chEtc2Modify = New System.Windows.Forms.ColumnHeader()
        Me.chMemberPointModify = New System.Windows.Forms.ColumnHeader()
        Me.chRegReasonModify = New System.Windows.Forms.ColumnHeader()
        Me.chAdverChannelModify = New System.Windows.Forms.ColumnHeader()
        Me.chMemberMemoModify = New System.Windows.Forms.ColumnHeader()
        Me.chRegDateModify = New System.Windows.Forms.ColumnHeader()
        Me.chEndDateModify = New System.Windows.Forms.ColumnHeader()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.tabMemberListAll = New System.Windows.Forms.TabPage()
        Me.RiverPanel2 = New RiverControl.RiverPanel()
        Me.lvMemberListAll = New RiverControl.RiverLsitView()
        Me.chMemberNoAll = New System.Windows.Forms.ColumnHeader()
        Me.chMemberNameAll = New System.Windows.Forms.ColumnHeader()
        Me.chCallNameAll = New System.Windows.Forms.ColumnHeader()
        Me.chNickNameAll = New System.Windows.Forms.ColumnHeader()
        Me.chMemberGroupAll = New System.Windows.Forms.ColumnHeader()
        Me.chGenderAll = New System.Windows.Forms.ColumnHeader()
        Me.chAgeRangeAll = New System.Windows.Forms.ColumnHeader()
        Me.chAgeAll = New System.Windows.Forms.ColumnHeader()
        Me.chUserNameAll = New System.Windows.Forms.ColumnHeader()
        Me.chMobile1All = New System.Windows.Forms.ColumnHeader()
        Me.chMobile2All = New System.Windows.Forms.ColumnHeader()
        Me.chEmailAll = New System.Windows.Forms.ColumnHeader()
        Me.chCarNameAll = New System.Windows.Forms.ColumnHeader()
        Me.chCarNumberAll = New System.Windows.Forms.ColumnHeader()
        Me.chBirthAll = New System.Windows.Forms.ColumnHeader()
        Me.chMemberAddrAll = New System.Windows.Forms.ColumnHeader()
        Me.chLastPayment = New System.Windows.Forms.ColumnHeader()
        Me.chLastPayPrice = New System.Windows.Forms.ColumnHeader()
        Me.chLastPayDate = New System.Windows.Forms.ColumnHeader()
        Me.chLastPayType = New System.Windows.Forms.ColumnHeader()
        Me.chLastPayRemain = New System.Windows.Forms.ColumnHeader()
        Me.chAttendToday = New System.Windows.Forms.ColumnHeader()
        Me.chAttendLast = New System.Windows.Forms.ColumnHeader()
        Me.chMemberPointAll = New System.Windows.Forms.ColumnHeader()
        Me.chRegReasonAll = New System.Windows.Forms.ColumnHeader()
        Me.chAdverChannelAll = New System.Windows.Forms.ColumnHeader()
        Me.chMemberMemoAll = New System.Windows.Forms.ColumnHeader()
        Me.chRegDateAll = New System.Windows.Forms.ColumnHeader()
        Me.chEndDateAll = New System.Windows.Forms.ColumnHeader()
        Me.statusMember0 = New RiverControl.rcStatusLabel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.btnMemberSearchDetailAll = New RiverControl.RiverButton()
        Me.cboMemberAreaAll = New RiverControl.RiverCombo()
        Me.cboMemberTagAll = New RiverControl.RiverCombo()
        Me.cboMemberStatusAll = New RiverControl.RiverCombo()
        Me.btnMemberSearchAll = New RiverControl.RiverButton()
        Me.txtMemberSearchAll = New RiverControl.RiverTextBox()
        Me.cboUserNameAll = New RiverControl.RiverCombo()
        Me.cboMemberGroupAll = New RiverControl.RiverCombo()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.btnAllPrint = New RiverControl.RiverButtonTop()
        Me.btnAllFormPrint = New RiverControl.RiverButtonTop()
        Me.btnAllExcel = New RiverControl.RiverButtonTop()
        Me.btnEmailSend = New RiverControl.RiverButtonTop()
        Me.btnAllSms = New RiverControl.RiverButtonTop()
        Me.btnAllCall = New RiverControl.RiverButtonTop()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.btnTagSet = New RiverControl.RiverButtonTop()
        Me.btnMemberPoint = New RiverControl.RiverButtonTop()
        Me.btnMemberAttend = New RiverControl.RiverButtonTop()
        Me.btnCounselAdd = New RiverControl.RiverButtonTop()
        Me.btnReserveAdd = New RiverControl.RiverButtonTop()
        Me.btnPaymentAdd = New RiverControl.RiverButtonTop()
        Me.btnPaymentAddService = New RiverControl.RiverButtonTop()
        Me.lblLine2 = New System.Windows.Forms.Label()
        Me.btnMemberRemoveAll = New RiverControl.RiverButtonTop()
        Me.btnMemberModifyAll = New RiverControl.RiverButtonTop()
        Me.btnMemberAddAll = New RiverControl.RiverButtonTop()
        Me.lblLine1 = New System.Windows.Forms.Label()
        Me.btnAllMemberInfoPopup = New RiverControl.RiverButtonTop()
        Me.btnAllRefresh = New RiverControl.RiverButtonTop()
        Me.tabMemberListTerm = New System.Windows.Forms.TabPage()
        Me.RiverPanel7 = New RiverControl.RiverPanel()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.lvMemberListTerm = New RiverControl.RiverLsitView()
        Me.chMemberNoTerm = New System.Windows.Forms.ColumnHeader()
        Me.chMemberNameTerm = New System.Windows.Forms.ColumnHeader()
        Me.chCallNameTerm = New System.Windows.Forms.ColumnHeader()
        Me.chNickNameTerm = New System.Windows.Forms.ColumnHeader()
        Me.chMemberGroupTerm = New System.Windows.Forms.ColumnHeader()
        Me.chGenderTerm = New System.Windows.Forms.ColumnHeader()
        Me.chAgeRangeTerm = New System.Windows.Forms.ColumnHeader()
        Me.chMobile1Term = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader74 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader76 = New System.Windows.Forms.ColumnHeader()
        Me.chPayPriceTerm = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader80 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader78 = New System.Windows.Forms.ColumnHeader()
        Me.chRemainCount = New System.Windows.Forms.ColumnHeader()
        Me.chRemainTime = New System.Windows.Forms.ColumnHeader()
        Me.chUserNameTerm = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader129 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader130 = New System.Windows.Forms.ColumnHeader()
        Me.Panel30 = New System.Windows.Forms.Panel()
        Me.chkViewExpireTF = New RiverControl.rcCheckBox()
        Me.rsTermDiv = New RiverControl.rcSwitch()
        Me.dtpMemberListTerm = New RiverControl.rcDateTermSearch()
        Me.chkTermDiv = New RiverControl.rcCheckBox()
        Me.dtpMemberListTermReg = New RiverControl.rcDateTermSearch()
        Me.chkRegDateTF = New RiverControl.rcCheckBox()
        Me.LineSplitter = New System.Windows.Forms.Label()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.lvMemberListProductTerm = New RiverControl.RiverLsitView()
        Me.ColumnHeader81 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader82 = New System.Windows.Forms.ColumnHeader()
        Me.chProductPriceTerm = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader84 = New System.Windows.Forms.ColumnHeader()
        Me.Panel18 = New System.Windows.Forms.Panel()
        Me.cboProductGroupTerm = New RiverControl.RiverCombo()
        Me.statusMemberTerm = New RiverControl.rcStatusLabel()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.cboMemberTagTerm = New RiverControl.RiverCombo()
        Me.cboAdverChannelTerm = New RiverControl.RiverCombo()
        Me.cboRegReasonTerm = New RiverControl.RiverCombo()
        Me.btnMemberSearchTerm = New RiverControl.RiverButton()
        Me.txtMemberSearchTerm = New RiverControl.RiverTextBox()
        Me.cboUserNameTerm = New RiverControl.RiverCombo()
        Me.cboGenderTerm = New RiverControl.RiverCombo()
        Me.cboAgeRangeTerm = New RiverControl.RiverCombo()
        Me.cboMemberGroupTerm = New RiverControl.RiverCombo()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.btnTermPrint = New RiverControl.RiverButtonTop()
        Me.btnTermExcel = New RiverControl.RiverButtonTop()
        Me.btnTermSms = New RiverControl.RiverButtonTop()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.btnServiceUse = New RiverControl.RiverButtonTop()
        Me.btnTermsDelayAdd = New RiverControl.RiverButtonTop()
        Me.btnPaymentAddTerm = New RiverControl.RiverButtonTop()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.btnPaymentRemoveTerm = New RiverControl.RiverButtonTop()
        Me.btnPaymentModifyTerm = New RiverControl.RiverButtonTop()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.btnMemberInfoPopupTerm = New RiverControl.RiverButtonTop()
        Me.btnRefreshTerm = New RiverControl.RiverButtonTop()
        Me.tabMemberListRent = New System.Windows.Forms.TabPage()
        Me.RiverPanel12 = New RiverControl.RiverPanel()
        Me.Panel25 = New System.Windows.Forms.Panel()
        Me.lvMemberListRent = New RiverControl.RiverLsitView()
        Me.chMemberNoRent = New System.Windows.Forms.ColumnHeader()
        Me.chMemberNameRent = New System.Windows.Forms.ColumnHeader()
        Me.chCallNameRent = New System.Windows.Forms.ColumnHeader()
        Me.chNickNameRent = New System.Windows.Forms.ColumnHeader()
        Me.chMemberGroupRent = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader5 = New System.Windows.Forms.ColumnHeader()
        Me.chAgeRangeRent = New System.Windows.Forms.ColumnHeader()
        Me.chMobile1Rent = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader12 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader15 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader16 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader17 = New System.Windows.Forms.ColumnHeader()
        Me.chUserNameRent = New System.Windows.Forms.ColumnHeader()
        Me.Panel31 = New System.Windows.Forms.Panel()
        Me.chkViewRentTF = New RiverControl.rcCheckBox()
        Me.rsRentDiv = New RiverControl.rcSwitch()
        Me.dtpMemberListRent = New RiverControl.rcDateTermSearch()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Panel26 = New System.Windows.Forms.Panel()
        Me.lvMemberListProductRent = New RiverControl.RiverLsitView()
        Me.ColumnHeader14 = New System.Windows.Forms.ColumnHeader()
        Me.chProductPriceRent = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader20 = New System.Windows.Forms.ColumnHeader()
        Me.Panel27 = New System.Windows.Forms.Panel()
        Me.cboProductGroupRent = New RiverControl.RiverCombo()
        Me.statusMemberRent = New RiverControl.rcStatusLabel()
        Me.Panel28 = New System.Windows.Forms.Panel()
        Me.cboMemberTagRent = New RiverControl.RiverCombo()
        Me.cboAdverChannelRent = New RiverControl.RiverCombo()
        Me.cboRegReasonRent = New RiverControl.RiverCombo()
        Me.btnMemberSearchRent = New RiverControl.RiverButton()
        Me.txtMemberSearchRent = New RiverControl.RiverTextBox()
        Me.cboUserNameRent = New RiverControl.RiverCombo()
        Me.cboGenderRent = New RiverControl.RiverCombo()
        Me.cboAgeRangeRent = New RiverControl.RiverCombo()
        Me.cboMemberGroupRent = New RiverControl.RiverCombo()
        Me.Panel29 = New System.Windows.Forms.Panel()
        Me.btnRentPrint = New RiverControl.RiverButtonTop()
        Me.btnRentExcel = New RiverControl.RiverButtonTop()
        Me.btnRentSms = New RiverControl.RiverButtonTop()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.btnPayReturn = New RiverControl.RiverButtonTop()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.btnPaymentRemoveRent = New RiverControl.RiverButtonTop()
        Me.btnPaymentModifyRent = New RiverControl.RiverButtonTop()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.btnMemberInfoPopupRent = New RiverControl.RiverButtonTop()
        Me.btnRefreshRent = New RiverControl.RiverButtonTop()
        Me.tabMemberListModify = New System.Windows.Forms.TabPage()
        Me.RiverPanel1 = New RiverControl.RiverPanel()
        Me.stMember = New RiverControl.rcStatusLabel()
        Me.pnlSearchOption = New System.Windows.Forms.Panel()
        Me.btnMemberSearchDetailModify = New RiverControl.RiverButton()
        Me.cboMemberTagModify = New RiverControl.RiverCombo()
        Me.cboMemberStatusModify = New RiverControl.RiverCombo()
        Me.btnMemberSearchModify = New RiverControl.RiverButton()
        Me.txtMemberSearchModify = New RiverControl.RiverTextBox()
        Me.cboUserNameModify = New RiverControl.RiverCombo()
        Me.cboMemberGroupModify = New RiverControl.RiverCombo()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.btnMemberPointAdd = New RiverControl.RiverButtonTop()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.btnPaymentAddAll = New RiverControl.RiverButtonTop()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.btnDelayAddAll = New RiverControl.RiverButtonTop()
        Me.btnMemberPointInit = New RiverControl.RiverButtonTop()
        Me.btnModifyTagModifyAll = New RiverControl.RiverButtonTop()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.btnModifyMemberInfoPopup = New RiverControl.RiverButtonTop()
        Me.btnModifyPrint = New RiverControl.RiverButtonTop()
        Me.btnModifyRefresh = New RiverControl.RiverButtonTop()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.btnModifyMemberRemoveAll = New RiverControl.RiverButtonTop()
        Me.btnModifyMemberModifyAll = New RiverControl.RiverButtonTop()
        Me.btnModifyMemberModify = New RiverControl.RiverButtonTop()
        Me.lblSep = New System.Windows.Forms.Label()
        Me.btnModifyExcel = New RiverControl.RiverButtonTop()
        Me.tabMemberListAddr = New System.Windows.Forms.TabPage()
        Me.RiverPanel8 = New RiverControl.RiverPanel()
        Me.lvMemberListAddr = New RiverControl.RiverLsitView()
        Me.chMemberNoAddr = New System.Windows.Forms.ColumnHeader()
        Me.chMemberNameAddr = New System.Windows.Forms.ColumnHeader()
        Me.chCallNameAddr = New System.Windows.Forms.ColumnHeader()
        Me.chNickNameAddr = New System.Windows.Forms.ColumnHeader()
        Me.chMemberGroupAddr = New System.Windows.Forms.ColumnHeader()
        Me.chGenderAddr = New System.Windows.Forms.ColumnHeader()
        Me.chAgeRangeAddr = New System.Windows.Forms.ColumnHeader()
        Me.chAgeAddr = New System.Windows.Forms.ColumnHeader()
        Me.chMobile1Addr = New System.Windows.Forms.ColumnHeader()
        Me.chZipAddr = New System.Windows.Forms.ColumnHeader()
        Me.chAddressAddr = New System.Windows.Forms.ColumnHeader()
        Me.chRegDateAddr = New System.Windows.Forms.ColumnHeader()
        Me.statusAddr = New RiverControl.rcStatusLabel()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.cboMemberTagAddr = New RiverControl.RiverCombo()
        Me.cboMemberStatusAddr = New RiverControl.RiverCombo()
        Me.cboAdverChannelAddr = New RiverControl.RiverCombo()
        Me.cboRegReasonAddr = New RiverControl.RiverCombo()
        Me.btnMemberSearchAddr = New RiverControl.RiverButton()
        Me.txtMemberSearchAddr = New RiverControl.RiverTextBox()
        Me.cboUserNameAddr = New RiverControl.RiverCombo()
        Me.cboGenderAddr = New RiverControl.RiverCombo()
        Me.cboAgeRangeAddr = New RiverControl.RiverCombo()
        Me.cboMemberGroupAddr = New RiverControl.RiverCombo()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.btnAddrMemberInfoPopup = New RiverControl.RiverButtonTop()
        Me.btnAddrLabelPrint = New RiverControl.RiverButtonTop()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.btnAddrLabelList = New RiverControl.RiverButtonTop()
        Me.btnAddrExcel = New RiverControl.RiverButtonTop()
        Me.btnAddrSms = New RiverControl.RiverButtonTop()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.btnAddrMemberRemove = New RiverControl.RiverButtonTop()
        Me.btnAddrMemberModify = New RiverControl.RiverButtonTop()
        Me.btnAddrRefresh = New RiverControl.RiverButtonTop()
        Me.tabMemberListTag = New System.Windows.Forms.TabPage()
        Me.RiverPanel13 = New RiverControl.RiverPanel()
        Me.lvMemberListTag = New RiverControl.RiverLsitView()
        Me.chMemberNoTag = New System.Windows.Forms.ColumnHeader()
        Me.chMemberNameTag = New System.Windows.Forms.ColumnHeader()
        Me.chCallNameTag = New System.Windows.Forms.ColumnHeader()
        Me.chNickNameTag = New System.Windows.Forms.ColumnHeader()
        Me.chMemberGroupTag = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader24 = New System.Windows.Forms.ColumnHeader()
        Me.chAgeRangeTag = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader28 = New System.Windows.Forms.ColumnHeader()
        Me.chUserNameTag = New System.Windows.Forms.ColumnHeader()
        Me.chMobile1Tag = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader31 = New System.Windows.Forms.ColumnHeader()
        Me.statusMemberTag = New RiverControl.rcStatusLabel()
        Me.Panel32 = New System.Windows.Forms.Panel()
        Me.cboMemberTagTag = New RiverControl.RiverCombo()
        Me.cboMemberStatusTag = New RiverControl.RiverCombo()
        Me.cboAdverChannelTag = New RiverControl.RiverCombo()
        Me.cboRegReasonTag = New RiverControl.RiverCombo()
        Me.btnMemberSearchTag = New RiverControl.RiverButton()
        Me.txtMemberSearchTag = New RiverControl.RiverTextBox()
        Me.cboUserNameTag = New RiverControl.RiverCombo()
        Me.cboGenderTag = New RiverControl.RiverCombo()
        Me.cboAgeRangeTag = New RiverControl.RiverCombo()
        Me.cboMemberGroupTag = New RiverControl.RiverCombo()
        Me.Panel33 = New System.Windows.Forms.Panel()
        Me.btnPrintTag = New RiverControl.RiverButtonTop()
        Me.btnExcelTag = New RiverControl.RiverButtonTop()
        Me.btnSmsTag = New RiverControl.RiverButtonTop()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.btnTagSetTeg = New RiverControl.RiverButtonTop()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.btnMemberRemoveTag = New RiverControl.RiverButtonTop()
        Me.btnMemberModifyTag = New RiverControl.RiverButtonTop()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.btnMemberInfoPopupTag = New RiverControl.RiverButtonTop()
        Me.btnRefreshTag = New RiverControl.RiverButtonTop()
        Me.tabAlbumList = New System.Windows.Forms.TabPage()
        Me.RiverPanel9 = New RiverControl.RiverPanel()
        Me.pnlContainer = New System.Windows.Forms.Panel()
        Me.pnlGallery = New System.Windows.Forms.FlowLayoutPanel()
        Me.Panel19 = New System.Windows.Forms.Panel()
        Me.pnlAlbumMember = New System.Windows.Forms.Panel()
        Me.cboMemberStatusAlbum = New RiverControl.RiverCombo()
        Me.cboMemberTagAlbum = New RiverControl.RiverCombo()
        Me.cboMemberGroupAlbum = New RiverControl.RiverCombo()
        Me.cboAgeRangeAlbum = New RiverControl.RiverCombo()
        Me.cboAdverChannelAlbum = New RiverControl.RiverCombo()
        Me.cboGenderAlbum = New RiverControl.RiverCombo()
        Me.cboRegReasonAlbum = New RiverControl.RiverCombo()
        Me.cboUserNameAlbum = New RiverControl.RiverCombo()
        Me.btnMemberSearchAlbum = New RiverControl.RiverButton()
        Me.txtMemberSearchAlbum = New RiverControl.RiverTextBox()
        Me.pnlAlbumReg = New System.Windows.Forms.Panel()
        Me.chkImportantTF = New System.Windows.Forms.Label()
        Me.btnMemberSearchPhoto = New RiverControl.RiverButton()
        Me.txtMemberSearchPhoto = New RiverControl.RiverTextBox()
        Me.dtpPhotoRegDate = New RiverControl.rcDateTermSearch()
        Me.chkPhotoAlbumDiv = New RiverControl.rcSwitch()
        Me.Panel20 = New System.Windows.Forms.Panel()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.btnPhotoSaveAll = New RiverControl.RiverButtonTop()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.btnAlbumMemberPopup = New RiverControl.RiverButtonTop()
        Me.btnAlbumMemberPhotoAdd = New RiverControl.RiverButtonTop()
        Me.btnAlbumRefresh = New RiverControl.RiverButtonTop()
        Me.tabMemberPrivacy = New System.Windows.Forms.TabPage()
        Me.RiverPanel15 = New RiverControl.RiverPanel()
        Me.lvMemberListPrivacy = New RiverControl.RiverLsitView()
        Me.chMemberNoPrivacy = New System.Windows.Forms.ColumnHeader()
        Me.chMemberNamePrivacy = New System.Windows.Forms.ColumnHeader()
        Me.chCallNamePrivacy = New System.Windows.Forms.ColumnHeader()
        Me.chNickNamePrivacy = New System.Windows.Forms.ColumnHeader()
        Me.chMemberGroupPrivacy = New System.Windows.Forms.ColumnHeader()
        Me.chGenderPrivacy = New System.Windows.Forms.ColumnHeader()
        Me.chAgeRangePrivacy = New System.Windows.Forms.ColumnHeader()
        Me.chMobile1Privacy = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader72 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader79 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader83 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader85 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader86 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader88 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader89 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader104 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader105 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader106 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader107 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader115 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader116 = New System.Windows.Forms.ColumnHeader()
        Me.statusPrivacy = New RiverControl.rcStatusLabel()
        Me.Panel36 = New System.Windows.Forms.Panel()
        Me.cboAgreeStatus = New RiverControl.RiverCombo()
        Me.btnMemberSearchDetailPrivacy = New RiverControl.RiverButton()
        Me.cboMemberTagPrivacy = New RiverControl.RiverCombo()
        Me.cboMemberStatusPrivacy = New RiverControl.RiverCombo()
        Me.btnMemberSearchPrivacy = New RiverControl.RiverButton()
        Me.txtMemberSearchPrivacy = New RiverControl.RiverTextBox()
        Me.cboUserNamePrivacy = New RiverControl.RiverCombo()
        Me.cboMemberGroupPrivacy = New RiverControl.RiverCombo()
        Me.Panel37 = New System.Windows.Forms.Panel()
        Me.btnPrivacyMemberRemoveAll = New RiverControl.RiverButtonTop()
        Me.btnPrivacyMsgReq = New RiverControl.RiverButtonTop()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.btnPrivacyMemberInfoPopup = New RiverControl.RiverButtonTop()
        Me.btnPrivacyPrint = New RiverControl.RiverButtonTop()
        Me.btnPrivacyRefresh = New RiverControl.RiverButtonTop()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.btnPrivacyMemberModifyAll = New RiverControl.RiverButtonTop()
        Me.btnPrivacyMemberRcvModify = New RiverControl.RiverButtonTop()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.btnPrivacyExcel = New RiverControl.RiverButtonTop()
        Me.tabCompanyList = New System.Windows.Forms.TabPage()
        Me.RiverPanel5 = New RiverControl.RiverPanel()
        Me.lvMemberListCompany = New RiverControl.RiverLsitView()
        Me.chMemberNoCompany = New System.Windows.Forms.ColumnHeader()
        Me.chMemberNameCompany = New System.Windows.Forms.ColumnHeader()
        Me.chCallNameCompany = New System.Windows.Forms.ColumnHeader()
        Me.chNickNameCompany = New System.Windows.Forms.ColumnHeader()
        Me.chGenderCompany = New System.Windows.Forms.ColumnHeader()
        Me.chAgeRangeCompany = New System.Windows.Forms.ColumnHeader()
        Me.chMobile1Company = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader67 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader56 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader38 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader39 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader127 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader57 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader58 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader59 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader60 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader61 = New System.Windows.Forms.ColumnHeader()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.cboUserNameCompany = New RiverControl.RiverCombo()
        Me.cboMemberTagCompany = New RiverControl.RiverCombo()
        Me.cboMemberStatusCompany = New RiverControl.RiverCombo()
        Me.btnSearchKeywordCompany = New RiverControl.RiverButton()
        Me.txtSearchKeywordCompany = New RiverControl.RiverTextBox()
        Me.cboMemberGroupCompany = New RiverControl.RiverCombo()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.btnCompanyMemberPopup = New RiverControl.RiverButtonTop()
        Me.btnCompanyPrint = New RiverControl.RiverButtonTop()
        Me.btnCompanySms = New RiverControl.RiverButtonTop()
        Me.btnCompanyRefresh = New RiverControl.RiverButtonTop()
        Me.btnCompanyModify = New RiverControl.RiverButtonTop()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.btnCompanyExcel = New RiverControl.RiverButtonTop()
        Me.tabMemberMemo = New System.Windows.Forms.TabPage()
        Me.RiverPanel10 = New RiverControl.RiverPanel()
        Me.lvMemberListMemo = New RiverControl.RiverLsitView()
        Me.chMemberNoMemo = New System.Windows.Forms.ColumnHeader()
        Me.chMemberNameMemo = New System.Windows.Forms.ColumnHeader()
        Me.chCallNameMemo = New System.Windows.Forms.ColumnHeader()
        Me.chNickNameMemo = New System.Windows.Forms.ColumnHeader()
        Me.chMemberGroupMemo = New System.Windows.Forms.ColumnHeader()
        Me.chGenderMemo = New System.Windows.Forms.ColumnHeader()
        Me.chAgeRangeMemo = New System.Windows.Forms.ColumnHeader()
        Me.chMobile1Memo = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader108 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader109 = New System.Windows.Forms.ColumnHeader()
        Me.chUserNameMemo = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader120 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader8 = New System.Windows.Forms.ColumnHeader()
        Me.Panel21 = New System.Windows.Forms.Panel()
        Me.chkMemoOnlyTF = New RiverControl.rcCheckBox()
        Me.cboUserNameMemo = New RiverControl.RiverCombo()
        Me.cboMemberGroupMemo = New RiverControl.RiverCombo()
        Me.btnMemoSearch = New RiverControl.RiverButton()
        Me.txtMemoKeyword = New RiverControl.RiverTextBox()
        Me.dtpMemoDate = New RiverControl.rcDateTermSearch()
        Me.Panel22 = New System.Windows.Forms.Panel()
        Me.btnMemoRemove = New RiverControl.RiverButtonTop()
        Me.btnMemoRemoveAll = New RiverControl.RiverButtonTop()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.btnMemoMemberPopup = New RiverControl.RiverButtonTop()
        Me.btnMemoPrint = New RiverControl.RiverButtonTop()
        Me.btnMemoSms = New RiverControl.RiverButtonTop()
        Me.btnMemoRefresh = New RiverControl.RiverButtonTop()
        Me.btnMemoModify = New RiverControl.RiverButtonTop()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.btnMemoExcel = New RiverControl.RiverButtonTop()
        Me.tabMemberDoc = New System.Windows.Forms.TabPage()
        Me.RiverPanel11 = New RiverControl.RiverPanel()
        Me.lvMemberListFile = New RiverControl.RiverLsitView()
        Me.chMemberNoFile = New System.Windows.Forms.ColumnHeader()
        Me.chMemberNameFile = New System.Windows.Forms.ColumnHeader()
        Me.chCallNameFile = New System.Windows.Forms.ColumnHeader()
        Me.chNickNameFile = New System.Windows.Forms.ColumnHeader()
        Me.chMemberGroupFile = New System.Windows.Forms.ColumnHeader()
        Me.chGenderFile = New System.Windows.Forms.ColumnHeader()
        Me.chAgeRangeFile = New System.Windows.Forms.ColumnHeader()
        Me.chMobile1File = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader110 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader111 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader112 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader113 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader114 = New System.Windows.Forms.ColumnHeader()
        Me.Panel23 = New System.Windows.Forms.Panel()
        Me.dtpFileDate = New RiverControl.rcDateTermSearch()
        Me.cboUserNameFile = New RiverControl.RiverCombo()
        Me.cboMemberGroupFile = New RiverControl.RiverCombo()
        Me.btnFileSearch = New RiverControl.RiverButton()
        Me.txtFileKeyword = New RiverControl.RiverTextBox()
        Me.Panel24 = New System.Windows.Forms.Panel()
        Me.btnFileRemoveAll = New RiverControl.RiverButtonTop()
        Me.btnFileRemove = New RiverControl.RiverButtonTop()
        Me.btnFileDownload = New RiverControl.RiverButtonTop()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.btnFileMemberPopup = New RiverControl.RiverButtonTop()
        Me.btnFilePrint = New RiverControl.RiverButtonTop()
        Me.btnFileSms = New RiverControl.RiverButtonTop()
        Me.btnFileRefresh = New RiverControl.RiverButtonTop()
        Me.btnFileModify = New RiverControl.RiverButtonTop()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.btnFileExcel = New RiverControl.RiverButtonTop()
        Me.tabMemberDelay = New System.Windows.Forms.TabPage()
        Me.RiverPanel14 = New RiverControl.RiverPanel()
        Me.lvMemberDelay = New RiverControl.RiverLsitView()
        Me.chMemberNoDelay = New System.Windows.Forms.ColumnHeader()
        Me.chMemberNameDelay = New System.Windows.Forms.ColumnHeader()
        Me.chCallNameDelay = New System.Windows.Forms.ColumnHeader()
        Me.chNickNameDelay = New System.Windows.Forms.ColumnHeader()
        Me.chMemberGroupDelay = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader21 = New System.Windows.Forms.ColumnHeader()
        Me.chAgeRangeDelay = New System.Windows.Forms.ColumnHeader()
        Me.chMobile1Delay = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader37 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader35 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader36 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader23 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader29 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader30 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader34 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader32 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader33 = New System.Windows.Forms.ColumnHeader()
        Me.Panel34 = New System.Windows.Forms.Panel()
        Me.btnDelaySearch = New RiverControl.RiverButton()
        Me.txtDelayKeyword = New RiverControl.RiverTextBox()
        Me.dtpDelayDate = New RiverControl.rcDateTermSearch()
        Me.Panel35 = New System.Windows.Forms.Panel()
        Me.btnDelayRemove = New RiverControl.RiverButtonTop()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.btnDelayMemberPopup = New RiverControl.RiverButtonTop()
        Me.btnDelayPrint = New RiverControl.RiverButtonTop()
        Me.btnDelaySms = New RiverControl.RiverButtonTop()
        Me.btnDelayRefresh = New RiverControl.RiverButtonTop()
        Me.btnDelayModify = New RiverControl.RiverButtonTop()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.btnDelayExcel = New RiverControl.RiverButtonTop()
        Me.tabBankList = New System.Windows.Forms.TabPage()
        Me.RiverPanel6 = New RiverControl.RiverPanel()
        Me.lvMemberListBank = New RiverControl.RiverLsitView()
        Me.chMemberNoBank = New System.Windows.Forms.ColumnHeader()
        Me.chMemberNameBank = New System.Windows.Forms.ColumnHeader()
        Me.chCallNameBank = New System.Windows.Forms.ColumnHeader()
        Me.chNickNameBank = New System.Windows.Forms.ColumnHeader()
        Me.chMemberGroupBank = New System.Windows.Forms.ColumnHeader()
        Me.chGenderBank = New System.Windows.Forms.ColumnHeader()
        Me.chAgeRangeBank = New System.Windows.Forms.ColumnHeader()
        Me.chMobile1Bank = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader50 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader51 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader52 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader63 = New System.Windows.Forms.ColumnHeader()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.cboUserNameBank = New RiverControl.RiverCombo()
        Me.cboMemberTagBank = New RiverControl.RiverCombo()
        Me.cboMemberStatusBank = New RiverControl.RiverCombo()
        Me.cboBankName = New RiverControl.RiverCombo()
        Me.btnSearchKeywordBank = New RiverControl.RiverButton()
        Me.txtSearchKeywordBank = New RiverControl.RiverTextBox()
        Me.cboMemberGroupBank = New RiverControl.RiverCombo()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.btnBaroErpTransfer = New RiverControl.RiverButtonTop()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.btnBankMemberPopup = New RiverControl.RiverButtonTop()
        Me.btnBankPrint = New RiverControl.RiverButtonTop()
        Me.btnBankSms = New RiverControl.RiverButtonTop()
        Me.btnBankRefresh = New RiverControl.RiverButtonTop()
        Me.btnBankMemberModify = New RiverControl.RiverButtonTop()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.btnBankExcel = New RiverControl.RiverButtonTop()
        Me.tabLockerList = New System.Windows.Forms.TabPage()
        Me.RiverPanel4 = New RiverControl.RiverPanel()
        Me.lvMemberListLocker = New RiverControl.RiverLsitView()
        Me.chMemberNoLocker = New System.Windows.Forms.ColumnHeader()
        Me.chMemberNameLocker = New System.Windows.Forms.ColumnHeader()
        Me.chCallNameLocker = New System.Windows.Forms.ColumnHeader()
        Me.chNickNameLocker = New System.Windows.Forms.ColumnHeader()
        Me.chMemberGroupLocker = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader73 = New System.Windows.Forms.ColumnHeader()
        Me.chAgeRangeLocker = New System.Windows.Forms.ColumnHeader()
        Me.chMobile1Locker = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader40 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader41 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader42 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader45 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader47 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader48 = New System.Windows.Forms.ColumnHeader()
        Me.statusLocker = New RiverControl.rcStatusLabel()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.cboMemberTagLocker = New RiverControl.RiverCombo()
        Me.cboMemberGroupLocker = New RiverControl.RiverCombo()
        Me.btnLockerSearch = New RiverControl.RiverButton()
        Me.txtLockerSearch = New RiverControl.RiverTextBox()
        Me.cboGenderDiv = New RiverControl.RiverCombo()
        Me.cboUseTF = New RiverControl.RiverCombo()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.btnLockerMemberModify = New RiverControl.RiverButtonTop()
        Me.btnLockerMemberPopup = New RiverControl.RiverButtonTop()
        Me.btnLockerPrint = New RiverControl.RiverButtonTop()
        Me.btnLockerSms = New RiverControl.RiverButtonTop()
        Me.btnLockerRefresh = New RiverControl.RiverButtonTop()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.btnLockerModify = New RiverControl.RiverButtonTop()
        Me.btnLockerExcel = New RiverControl.RiverButtonTop()
        Me.tabAnniDay = New System.Windows.Forms.TabPage()
        Me.RiverPanel3 = New RiverControl.RiverPanel()
        Me.lvMemberListEvent = New RiverControl.RiverLsitView()
        Me.chMemberNoEvent = New System.Windows.Forms.ColumnHeader()
        Me.chMemberNameEvent = New System.Windows.Forms.ColumnHeader()
        Me.chCallNameEvent = New System.Windows.Forms.ColumnHeader()
        Me.chNickNameEvent = New System.Windows.Forms.ColumnHeader()
        Me.chMemberGroupEvent = New System.Windows.Forms.ColumnHeader()
        Me.chGenderEvent = New System.Windows.Forms.ColumnHeader()
        Me.chAgeRangeEvent = New System.Windows.Forms.ColumnHeader()
        Me.chAgeEvent = New System.Windows.Forms.ColumnHeader()
        Me.chMobile1Event = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader25 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader26 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader126 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader77 = New System.Windows.Forms.ColumnHeader()
        Me.chMemberMemoEvent = New System.Windows.Forms.ColumnHeader()
        Me.statusEvent = New RiverControl.rcStatusLabel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.cboMemberTagEvent = New RiverControl.RiverCombo()
        Me.cboMemberStatusEvent = New RiverControl.RiverCombo()
        Me.cboEventMonth = New RiverControl.RiverCombo()
        Me.btnSearchKeywordEvent = New RiverControl.RiverButton()
        Me.txtSearchKeywordEvent = New RiverControl.RiverTextBox()
        Me.cboUserNameEvent = New RiverControl.RiverCombo()
        Me.cboMemberGroupEvent = New RiverControl.RiverCombo()
        Me.cboEventDay = New RiverControl.RiverCombo()
        Me.cboEventDiv = New RiverControl.RiverCombo()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.btnCouponSmsSend = New RiverControl.RiverButtonTop()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.btnEventMemberModify = New RiverControl.RiverButtonTop()
        Me.btnEventMemberPopup = New RiverControl.RiverButtonTop()
        Me.btnEventPrint = New RiverControl.RiverButtonTop()
        Me.btnEventSms = New RiverControl.RiverButtonTop()
        Me.btnEventRefresh = New RiverControl.RiverButtonTop()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.btnEventExcel = New RiverControl.RiverButtonTop()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.ColumnHeader87 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader53 = New System.Windows.Forms.ColumnHeader()
        Me.BackgroundWorker2 = New System.ComponentModel.BackgroundWorker()
        Me.BackgroundWorker3 = New System.ComponentModel.BackgroundWorker()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.BackgroundWorker4 = New System.ComponentModel.BackgroundWorker()
        Me.BackgroundWorker5 = New System.ComponentModel.BackgroundWorker()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.tabMemberListAll.SuspendLayout()
        Me.RiverPanel2.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.tabMemberListTerm.SuspendLayout()
        Me.RiverPanel7.SuspendLayout()
        Me.Panel16.SuspendLayout()
        Me.Panel30.SuspendLayout()
        Me.Panel17.SuspendLayout()
        Me.Panel18.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.tabMemberListRent.SuspendLayout()
        Me.RiverPanel12.SuspendLayout()
        Me.Panel25.SuspendLayout()
        Me.Panel31.SuspendLayout()
        Me.Panel26.SuspendLayout()
        Me.Panel27.SuspendLayout()
        Me.Panel28.SuspendLayout()
        Me.Panel29.SuspendLayout()
        Me.tabMemberListModify.SuspendLayout()
        Me.RiverPanel1.SuspendLayout()
        Me.pnlSearchOption.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.tabMemberListAddr.SuspendLayout()
        Me.RiverPanel8.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.Panel15.SuspendLayout()
        Me.tabMemberListTag.SuspendLayout()
        Me.RiverPanel13.SuspendLayout()
        Me.Panel32.SuspendLayout()
        Me.Panel33.SuspendLayout()
        Me.tabAlbumList.SuspendLayout()
        Me.RiverPanel9.SuspendLayout()
        Me.pnlContainer.SuspendLayout()
        Me.Panel19.SuspendLayout()
        Me.pnlAlbumMember.SuspendLayout()
        Me.pnlAlbumReg.SuspendLayout()
        Me.Panel20.SuspendLayout()
        Me.tabMemberPrivacy.SuspendLayout()
        Me.RiverPanel15.SuspendLayout()
        Me.Panel36.SuspendLayout()
        Me.Panel37.SuspendLayout()
        Me.tabCompanyList.SuspendLayout()
        Me.RiverPanel5.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.tabMemberMemo.SuspendLayout()
        Me.RiverPanel10.SuspendLayout()
        Me.Panel21.SuspendLayout()
        Me.Panel22.SuspendLayout()
        Me.tabMemberDoc.SuspendLayout()
        Me.RiverPanel11.SuspendLayout()
        Me.Panel23.SuspendLayout()
        Me.Panel24.SuspendLayout()
        Me.tabMemberDelay.SuspendLayout()
        Me.RiverPanel14.SuspendLayout()
        Me.Panel34.SuspendLayout()
        Me.Panel35.SuspendLayout()
        Me.tabBankList.SuspendLayout()
        Me.RiverPanel6.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.tabLockerList.SuspendLayout()
        Me.RiverPanel4.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.tabAnniDay.SuspendLayout()
        Me.RiverPanel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.SuspendLayout()
        Me.pnlProgress.Location = New System.Drawing.Point(594, 221)
        Me.lvMemberListModify.AllowColumnReorder = True
        Me.lvMemberListModify.AutoNoResult = True
        Me.lvMemberListModify.AutoSort = True
        Me.lvMemberListModify.AutoSortEndUpdate = True
        Me.lvMemberListModify.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lvMemberListModify.CheckBoxes = True
        Me.lvMemberListModify.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.chMemberNoModify, Me.chMemberNameModify, Me.chCallNameModify, Me.chNickNameModify, Me.chMemberGroupModify, Me.chGenderModify, Me.chAgeRangeModify, Me.chUserNameModify, Me.chMobile1Modify, Me.chMobile2Modify, Me.chTelModify, Me.chFaxModify, Me.chTelMemoModify, Me.ColumnHeader9, Me.ColumnHeader10, Me.ColumnHeader11, Me.chCarNameModify, Me.chCarNumberModify, Me.chBirthModify, Me.ColumnHeader13, Me.ColumnHeader66, Me.chEtc1Modify, Me.chEtc2Modify, Me.chMemberPointModify, Me.chRegReasonModify, Me.chAdverChannelModify, Me.chMemberMemoModify, Me.chRegDateModify, Me.chEndDateModify})
        Me.lvMemberListModify.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lvMemberListModify.fnSetColumnSizeSaveTF = True
        Me.lvMemberListModify.fnSetCopyTF = False
        Me.lvMemberListModify.fnSetDelTF = True
        Me.lvMemberListModify.fnUseFilterTF = False
        Me.lvMemberListModify.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lvMemberListModify.FullRowSelect = True
        Me.lvMemberListModify.GridLines = True
        Me.lvMemberListModify.HideSelection = False
        Me.lvMemberListModify.Location = New System.Drawing.Point(1, 89)
        Me.lvMemberListModify.Name = "lvMemberListModify"
        Me.lvMemberListModify.Size = New System.Drawing.Size(1498, 439)
        Me.lvMemberListModify.TabIndex = 2
        Me.lvMemberListModify.UseCompatibleStateImageBehavior = False
        Me.lvMemberListModify.View = System.Windows.Forms.View.Details
        Me.chMemberNoModify.Text = "회원번호"
        Me.chMemberNoModify.Width = 100
        Me.chMemberNameModify.Text = "이름"
        Me.chMemberNameModify.Width = 80
        Me.chCallNameModify.Text = "호칭"
        Me.chNickNameModify.Text = "별명"
        Me.chNickNameModify.Width = 80
        Me.chMemberGroupModify.Text = "그룹"
        Me.chMemberGroupModify.Width = 80
        Me.chGenderModify.Text = "성별"
        Me.chGenderModify.Width = 50
        Me.chAgeRangeModify.Text = "연령"
        Me.chAgeRangeModify.Width = 50
        Me.chUserNameModify.Text = "담당자"
        Me.chUserNameModify.Width = 80
        Me.chMobile1Modify.Text = "휴대폰1"
        Me.chMobile1Modify.Width = 100
        Me.chMobile2Modify.Text = "휴대폰2"
        Me.chMobile2Modify.Width = 100
        Me.chTelModify.Text = "전화"
        Me.chTelModify.Width = 100
        Me.chFaxModify.Text = "팩스"
        Me.chFaxModify.Width = 100
        Me.chTelMemoModify.Text = "전화메모"
        Me.chTelMemoModify.Width = 150
        Me.ColumnHeader9.Text = "주소"
        Me.ColumnHeader9.Width = 200
        Me.ColumnHeader10.Text = "이메일"
        Me.ColumnHeader10.Width = 200
        Me.ColumnHeader11.Text = "홈페이지"
        Me.ColumnHeader11.Width = 200
        Me.chCarNameModify.Text = "자동차"
        Me.chCarNameModify.Width = 80
        Me.chCarNumberModify.Text = "차량 번호"
        Me.chCarNumberModify.Width = 80
        Me.chBirthModify.Text = "생일"
        Me.chBirthModify.Width = 100
        Me.ColumnHeader13.Text = "계좌정보"
        Me.ColumnHeader13.Width = 150
        Me.ColumnHeader66.Text = "출입카드"
        Me.ColumnHeader66.Width = 80
        Me.chEtc1Modify.Text = "기타1"
        Me.chEtc1Modify.Width = 100
        Me.chEtc2Modify.Text = "기타2"
        Me.chEtc2Modify.Width = 100
        Me.chMemberPointModify.Text = "포인트"
        Me.chMemberPointModify.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.chMemberPointModify.Width = 100
        Me.chRegReasonModify.Text = "등록 목적"
        Me.chRegReasonModify.Width = 100
        Me.chAdverChannelModify.Text = "유입 경로"
        Me.chAdverChannelModify.Width = 100
        Me.chMemberMemoModify.Text = "메모"
        Me.chMemberMemoModify.Width = 200
        Me.chRegDateModify.Text = "등록일자"
        Me.chRegDateModify.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.chRegDateModify.Width = 100
        Me.chEndDateModify.Text = "만기일자"
        Me.chEndDateModify.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.chEndDateModify.Width = 100
        Me.BackgroundWorker1.WorkerReportsProgress = True
        Me.BackgroundWorker1.WorkerSupportsCancellation = True
        Me.TabControl1.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.TabControl1.Controls.Add(Me.tabMemberListAll)
        Me.TabControl1.Controls.Add(Me.tabMemberListTerm)
        Me.TabControl1.Controls.Add(Me.tabMemberListRent)
        Me.TabControl1.Controls.Add(Me.tabMemberListModify)
        Me.TabControl1.Controls.Add(Me.tabMemberListAddr)
        Me.TabControl1.Controls.Add(Me.tabMemberListTag)
        Me.TabControl1.Controls.Add(Me.tabAlbumList)
        Me.TabControl1.Controls.Add(Me.tabMemberPrivacy)
        Me.TabControl1.Controls.Add(Me.tabCompanyList)
        Me.TabControl1.Controls.Add(Me.tabMemberMemo)
        Me.TabControl1.Controls.Add(Me.tabMemberDoc)
        Me.TabControl1.Controls.Add(Me.tabMemberDelay)
        Me.TabControl1.Controls.Add(Me.tabBankList)
        Me.TabControl1.Controls.Add(Me.tabLockerList)
        Me.TabControl1.Controls.Add(Me.tabAnniDay)
        Me.TabControl1.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(-1, -1)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.Padding = New System.Drawing.Point(12, 8)
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1520, 603)
        Me.TabControl1.TabIndex = 0
        Me.tabMemberListAll.BackColor = System.Drawing.Color.FromArgb(249, 249, 249)
        Me.tabMemberListAll.Controls.Add(Me.RiverPanel2)
        Me.tabMemberListAll.Location = New System.Drawing.Point(4, 34)
        Me.tabMemberListAll.Margin = New System.Windows.Forms.Padding(0)
        Me.tabMemberListAll.Name = "tabMemberListAll"
        Me.tabMemberListAll.Padding = New System.Windows.Forms.Padding(5, 7, 7, 6)
        Me.tabMemberListAll.Size = New System.Drawing.Size(1512, 565)
        Me.tabMemberListAll.TabIndex = 5
        Me.tabMemberListAll.Text = "전체 회원 조회"
        Me.RiverPanel2.Controls.Add(Me.lvMemberListAll)
        Me.RiverPanel2.Controls.Add(Me.statusMember0)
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
        Me.RiverPanel2.Size = New System.Drawing.Size(1500, 552)
        Me.RiverPanel2.TabIndex = 0
        Me.lvMemberListAll.AllowColumnReorder = True
        Me.lvMemberListAll.AutoNoResult = True
        Me.lvMemberListAll.AutoSort = True
        Me.lvMemberListAll.AutoSortEndUpdate = True
        Me.lvMemberListAll.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lvMemberListAll.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.chMemberNoAll, Me.chMemberNameAll, Me.chCallNameAll, Me.chNickNameAll, Me.chMemberGroupAll, Me.chGenderAll, Me.chAgeRangeAll, Me.chAgeAll, Me.chUserNameAll, Me.chMobile1All, Me.chMobile2All, Me.chEmailAll, Me.chCarNameAll, Me.chCarNumberAll, Me.chBirthAll, Me.chMemberAddrAll, Me.chLastPayment, Me.chLastPayPrice, Me.chLastPayDate, Me.chLastPayType, Me.chLastPayRemain, Me.chAttendToday, Me.chAttendLast, Me.chMemberPointAll, Me.chRegReasonAll, Me.chAdverChannelAll, Me.chMemberMemoAll, Me.chRegDateAll, Me.chEndDateAll})
        Me.lvMemberListAll.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lvMemberListAll.fnSetColumnSizeSaveTF = True
        Me.lvMemberListAll.fnSetCopyTF = True
        Me.lvMemberListAll.fnSetDelTF = True
        Me.lvMemberListAll.fnUseFilterTF = True
        Me.lvMemberListAll.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lvMemberListAll.FullRowSelect = True
        Me.lvMemberListAll.GridLines = True
        Me.lvMemberListAll.HideSelection = False
        Me.lvMemberListAll.Location = New System.Drawing.Point(1, 89)
        Me.lvMemberListAll.MultiSelect = False
        Me.lvMemberListAll.Name = "lvMemberListAll"
        Me.lvMemberListAll.Size = New System.Drawing.Size(1498, 439)
        Me.lvMemberListAll.TabIndex = 2
        Me.lvMemberListAll.UseCompatibleStateImageBehavior = False
        Me.lvMemberListAll.View = System.Windows.Forms.View.Details
        Me.chMemberNoAll.Text = "회원번호"
        Me.chMemberNoAll.Width = 100
        Me.chMemberNameAll.Text = "이름"
        Me.chMemberNameAll.Width = 80
        Me.chCallNameAll.Text = "호칭"
        Me.chNickNameAll.Text = "별명"
        Me.chNickNameAll.Width = 80
        Me.chMemberGroupAll.Text = "그룹"
        Me.chMemberGroupAll.Width = 80
        Me.chGenderAll.Text = "성별"
        Me.chGenderAll.Width = 50
        Me.chAgeRangeAll.Text = "연령"
        Me.chAgeRangeAll.Width = 50
        Me.chAgeAll.Text = "나이"
        Me.chAgeAll.Width = 50
        Me.chUserNameAll.Text = "담당자"
        Me.chUserNameAll.Width = 80
        Me.chMobile1All.Text = "휴대폰1"
        Me.chMobile1All.Width = 100
        Me.chMobile2All.Text = "휴대폰2"
        Me.chMobile2All.Width = 100
        Me.chEmailAll.Text = "이메일"
        Me.chEmailAll.Width = 150
        Me.chCarNameAll.Text = "자동차"
        Me.chCarNameAll.Width = 80
        Me.chCarNumberAll.Text = "차량번호"
        Me.chCarNumberAll.Width = 80
        Me.chBirthAll.Text = "생일"
        Me.chBirthAll.Width = 100
        Me.chMemberAddrAll.Text = "주소"
        Me.chMemberAddrAll.Width = 200
        Me.chLastPayment.Text = "마지막 판매"
        Me.chLastPayment.Width = 120
        Me.chLastPayPrice.Text = "판매금액"
        Me.chLastPayPrice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.chLastPayPrice.Width = 80
        Me.chLastPayDate.Text = "판매일자"
        Me.chLastPayDate.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
        InitializeComponentPart8()
        InitializeComponentPart9()
        InitializeComponentPart10()
        InitializeComponentPart11()
    End Sub
End Class
