Partial Class frmConfigSystem
    Inherits RenriLia.frm00ShowDialog

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmConfigSystem))
        Me.lvConfig = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.imgConfigType = New System.Windows.Forms.ImageList(Me.components)
        Me.pnlStartUp = New RiverControl.RiverPanel()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.cboExcelCodePage = New RiverControl.RiverCombo()
        Me.chkProgramExitConfirmTF = New RiverControl.rcCheckBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label122 = New System.Windows.Forms.Label()
        Me.cboConfigDuplicateRunType = New RiverControl.RiverCombo()
        Me.chkBetaUserTF = New RiverControl.rcCheckBox()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.chkAutoStartTF = New RiverControl.rcCheckBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.chkMsgBoxSoundTF = New RiverControl.rcCheckBox()
        Me.cboDoubleClickCounselTF = New RiverControl.RiverCombo()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.RcCommentLabel16 = New RiverControl.rcCommentLabel()
        Me.cboUseAutoMemberOverTF = New RiverControl.RiverCombo()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.RcCommentLabel13 = New RiverControl.rcCommentLabel()
        Me.cboPayItemSize = New RiverControl.RiverCombo()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.RcCommentLabel6 = New RiverControl.rcCommentLabel()
        Me.cboHeavyResultOption = New RiverControl.RiverCombo()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.RcCommentLabel14 = New RiverControl.rcCommentLabel()
        Me.cboDefaultSort = New RiverControl.RiverCombo()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.RcCommentLabel7 = New RiverControl.rcCommentLabel()
        Me.cboPayUIType = New RiverControl.RiverCombo()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.RcCommentLabel4 = New RiverControl.rcCommentLabel()
        Me.cboMemberInfoViewMode = New RiverControl.RiverCombo()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label135 = New System.Windows.Forms.Label()
        Me.chkMainMemberListTF = New RiverControl.rcCheckBox()
        Me.cboDoubleClickPopupTF = New RiverControl.RiverCombo()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtEtc2Name = New RiverControl.RiverTextBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.txtEtc1Name = New RiverControl.RiverTextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.pnlLoginUser = New RiverControl.RiverPanel()
        Me.RcCommentLabel20 = New RiverControl.rcCommentLabel()
        Me.RcCommentLabel19 = New RiverControl.rcCommentLabel()
        Me.RcDottedLine1 = New RiverControl.rcDottedLine()
        Me.rsAdminUserUseComboTF = New RiverControl.rcSwitch()
        Me.btnLoginUserDown = New RiverControl.RiverButton()
        Me.btnLoginUserUp = New RiverControl.RiverButton()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.btnLoginUserRemove = New RiverControl.RiverButton()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.btnLoginUserModify = New RiverControl.RiverButton()
        Me.lvLoginUser = New RiverControl.RiverLsitView()
        Me.ColumnHeader27 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader26 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader6 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader28 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader29 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.txtUserName = New RiverControl.RiverTextBox()
        Me.btnLoginUserAdd = New RiverControl.RiverButton()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.pnlMenuUse = New RiverControl.RiverPanel()
        Me.chkUseTagTF = New RiverControl.rcCheckBox()
        Me.chkUseFriendTF = New RiverControl.rcCheckBox()
        Me.chkUseMsgTF = New RiverControl.rcCheckBox()
        Me.chkUseNorlaLioTF = New RiverControl.rcCheckBox()
        Me.chkUsePlanTF = New RiverControl.rcCheckBox()
        Me.chkUseBizTF = New RiverControl.rcCheckBox()
        Me.chkUsePhotoTF = New RiverControl.rcCheckBox()
        Me.chkUseStaffTF = New RiverControl.rcCheckBox()
        Me.chkUseAgentTF = New RiverControl.rcCheckBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.chkUseFileTF = New RiverControl.rcCheckBox()
        Me.chkUseMemoTF = New RiverControl.rcCheckBox()
        Me.chkUseStockTF = New RiverControl.rcCheckBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.RcCommentLabel9 = New RiverControl.rcCommentLabel()
        Me.RcCommentLabel8 = New RiverControl.rcCommentLabel()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.chkUseUnMemberTF = New RiverControl.rcCheckBox()
        Me.chkUsePointTF = New RiverControl.rcCheckBox()
        Me.chkUseLogisTF = New RiverControl.rcCheckBox()
        Me.chkUseCidTF = New RiverControl.rcCheckBox()
        Me.chkUseAttendTF = New RiverControl.rcCheckBox()
        Me.chkUseAgreeTF = New RiverControl.rcCheckBox()
        Me.chkUseCounselTF = New RiverControl.rcCheckBox()
        Me.chkUseReserveTF = New RiverControl.rcCheckBox()
        Me.chkUsePaymentTF = New RiverControl.rcCheckBox()
        Me.chkUseLockerTF = New RiverControl.rcCheckBox()
        Me.chkUseCompanyTF = New RiverControl.rcCheckBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.OpenFileDialog2 = New System.Windows.Forms.OpenFileDialog()
        Me.pnlCustomeName = New RiverControl.RiverPanel()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.txtUserNameCustom = New RiverControl.RiverTextBox()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.txtAgeRange = New RiverControl.RiverTextBox()
        Me.RcCommentLabel23 = New RiverControl.rcCommentLabel()
        Me.RcCommentLabel22 = New RiverControl.rcCommentLabel()
        Me.RcCommentLabel21 = New RiverControl.rcCommentLabel()
        Me.RcCommentLabel3 = New RiverControl.rcCommentLabel()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.txtMemberPoint = New RiverControl.RiverTextBox()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.txtWedding = New RiverControl.RiverTextBox()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.txtBirth = New RiverControl.RiverTextBox()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.txtCarNumber = New RiverControl.RiverTextBox()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.txtCarName = New RiverControl.RiverTextBox()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.txtTelMemo = New RiverControl.RiverTextBox()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.txtFax = New RiverControl.RiverTextBox()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.txtTel = New RiverControl.RiverTextBox()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.txtMobile2 = New RiverControl.RiverTextBox()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.txtMobile1 = New RiverControl.RiverTextBox()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.txtAdverChannel = New RiverControl.RiverTextBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.txtRegReason = New RiverControl.RiverTextBox()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.txtMemberGroup = New RiverControl.RiverTextBox()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.txtNickName = New RiverControl.RiverTextBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.txtCallName = New RiverControl.RiverTextBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.txtMemberName = New RiverControl.RiverTextBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.txtMemberNo = New RiverControl.RiverTextBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.ProgressBar = New System.Windows.Forms.ProgressBar()
        Me.pnlLoginLogo = New RiverControl.RiverPanel()
        Me.lblProgramNameHelp = New RiverControl.rcCommentLabel()
        Me.txtProgramName = New RiverControl.RiverTextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.btnMainImageRemove = New RiverControl.RiverButton()
        Me.RiverPanel2 = New RiverControl.RiverPanel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.pnlMainLogoPreview = New System.Windows.Forms.Panel()
        Me.lblMainLogoHelp = New RiverControl.rcCommentLabel()
        Me.btnMainImage = New RiverControl.RiverButton()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.btnLoginImageRemove = New RiverControl.RiverButton()
        Me.RiverPanel1 = New RiverControl.RiverPanel()
        Me.pnlLoginLogoPreview = New System.Windows.Forms.Panel()
        Me.btnClose = New System.Windows.Forms.Label()
        Me.picVitaminLogo = New System.Windows.Forms.PictureBox()
        Me.RcCommentLabel10 = New RiverControl.rcCommentLabel()
        Me.btnLoginImage = New RiverControl.RiverButton()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.OpenFileDialog3 = New System.Windows.Forms.OpenFileDialog()
        Me.pnlInstallSale = New RiverControl.RiverPanel()
        Me.RcCommentLabel5 = New RiverControl.rcCommentLabel()
        Me.chkInstallSaleAutoMembershipTF = New RiverControl.rcCheckBox()
        Me.rsInstallSalePopupTF = New RiverControl.rcSwitch()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.chkInstallSaleAutoMemberTF = New RiverControl.rcCheckBox()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.Label109 = New System.Windows.Forms.Label()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.pnlUiUx = New RiverControl.RiverPanel()
        Me.cboFastAdd = New RiverControl.RiverCombo()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label131 = New System.Windows.Forms.Label()
        Me.Label137 = New System.Windows.Forms.Label()
        Me.pnlVitaHome = New RiverControl.RiverPanel()
        Me.pnlOutReserve = New System.Windows.Forms.Panel()
        Me.RcCommentLabel11 = New RiverControl.rcCommentLabel()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.RcCommentLabel1 = New RiverControl.rcCommentLabel()
        Me.chkInnoPayTF = New RiverControl.rcCheckBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.chkCompanyInfoTF = New RiverControl.rcCheckBox()
        Me.chkOutReserveTF = New RiverControl.rcCheckBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.btnCompanyInfo = New RiverControl.RiverButton()
        Me.btnShopInfo = New RiverControl.RiverButton()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.btnOutReserveUrlCopy = New RiverControl.RiverButton()
        Me.btnOutReserveUrlShow = New RiverControl.RiverButton()
        Me.txtOutReserveUrl = New RiverControl.RiverTextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.btnOutReserveUrlDupliCheck = New RiverControl.RiverButton()
        Me.lblSmtpHelp = New RiverControl.rcCommentLabel()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtNoticeMent = New RiverControl.RiverTextBox()
        Me.chkVitaHomeTF = New RiverControl.rcCheckBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.pnlKiosk = New RiverControl.RiverPanel()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.cboPaymentTableAlign = New RiverControl.RiverCombo()
        Me.RcCommentLabel2 = New RiverControl.rcCommentLabel()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.chkKeypadHiddenTF = New RiverControl.rcCheckBox()
        Me.txtFooterTitle = New RiverControl.RiverTextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.chkShowPointTF = New RiverControl.rcCheckBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.cboPaymentTableSize = New RiverControl.RiverCombo()
        Me.chkKioskTopMost = New RiverControl.rcCheckBox()
        Me.chkKioskTaskBar = New RiverControl.rcCheckBox()
        Me.txtOneLineNotice = New RiverControl.RiverTextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.txtKioskTitle = New RiverControl.RiverTextBox()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.chkKioskAutoStart = New RiverControl.rcCheckBox()
        Me.btnOpenBackFile = New RiverControl.RiverButton()
        Me.cboKioskBackType = New RiverControl.RiverCombo()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.txtKioskBackUserFile = New RiverControl.RiverTextBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.chkShowMemberNameTF = New RiverControl.rcCheckBox()
        Me.pnlVitaHomeGallery = New RiverControl.RiverPanel()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.btnGalleryDown = New RiverControl.RiverButton()
        Me.btnGalleryUp = New RiverControl.RiverButton()
        Me.btnGalleryRemove = New RiverControl.RiverButton()
        Me.btnGalleryModify = New RiverControl.RiverButton()
        Me.lvGallery = New RiverControl.RiverLsitView()
        Me.ColumnHeader13 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader25 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.btnGalleryAdd = New RiverControl.RiverButton()
        Me.Label42 = New System.Windows.Forms.Label()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlStartUp.SuspendLayout()
        Me.pnlLoginUser.SuspendLayout()
        Me.pnlMenuUse.SuspendLayout()
        Me.pnlCustomeName.SuspendLayout()
        Me.pnlLoginLogo.SuspendLayout()
        Me.RiverPanel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.RiverPanel1.SuspendLayout()
        Me.pnlLoginLogoPreview.SuspendLayout()
        CType(Me.picVitaminLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlInstallSale.SuspendLayout()
        Me.pnlUiUx.SuspendLayout()
        Me.pnlVitaHome.SuspendLayout()
        Me.pnlOutReserve.SuspendLayout()
        Me.pnlKiosk.SuspendLayout()
        Me.pnlVitaHomeGallery.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(800, 512)
        Me.btnCancel.TabIndex = 1
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(688, 512)
        Me.btnOk.TabIndex = 0
        '
        'pnlMain
        '
        Me.pnlMain.Location = New System.Drawing.Point(8, 512)
        Me.pnlMain.Size = New System.Drawing.Size(136, 32)
        Me.pnlMain.Visible = False
        '
        'lvConfig
        '
        Me.lvConfig.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1})
        Me.lvConfig.FullRowSelect = True
        Me.lvConfig.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.lvConfig.HideSelection = False
        Me.lvConfig.Location = New System.Drawing.Point(8, 8)
        Me.lvConfig.MultiSelect = False
        Me.lvConfig.Name = "lvConfig"
        Me.lvConfig.Size = New System.Drawing.Size(192, 496)
        Me.lvConfig.SmallImageList = Me.imgConfigType
        Me.lvConfig.TabIndex = 2
        Me.lvConfig.UseCompatibleStateImageBehavior = False
        Me.lvConfig.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "설정"
        Me.ColumnHeader1.Width = 144
        '
        'imgConfigType
        '
        Me.imgConfigType.ImageStream = CType(resources.GetObject("imgConfigType.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgConfigType.TransparentColor = System.Drawing.Color.Transparent
        Me.imgConfigType.Images.SetKeyName(0, "default_1arrow.png")
        '
        'pnlStartUp
        '
        Me.pnlStartUp.Controls.Add(Me.Label46)
        Me.pnlStartUp.Controls.Add(Me.cboExcelCodePage)
        Me.pnlStartUp.Controls.Add(Me.chkProgramExitConfirmTF)
        Me.pnlStartUp.Controls.Add(Me.Label45)
        Me.pnlStartUp.Controls.Add(Me.Label122)
        Me.pnlStartUp.Controls.Add(Me.cboConfigDuplicateRunType)
        Me.pnlStartUp.Controls.Add(Me.chkBetaUserTF)
        Me.pnlStartUp.Controls.Add(Me.Label99)
        Me.pnlStartUp.Controls.Add(Me.Label4)
        Me.pnlStartUp.Controls.Add(Me.chkAutoStartTF)
        Me.pnlStartUp.Controls.Add(Me.Label6)
        Me.pnlStartUp.Controls.Add(Me.Label21)
        Me.pnlStartUp.Controls.Add(Me.Label77)
        Me.pnlStartUp.Controls.Add(Me.chkMsgBoxSoundTF)
        Me.pnlStartUp.fnSetDiameter = 0
        Me.pnlStartUp.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.pnlStartUp.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.pnlStartUp.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.pnlStartUp.Location = New System.Drawing.Point(208, 8)
        Me.pnlStartUp.Name = "pnlStartUp"
        Me.pnlStartUp.Size = New System.Drawing.Size(696, 496)
        Me.pnlStartUp.TabIndex = 2
        Me.pnlStartUp.Visible = False
        '
        'Label46
        '
        Me.Label46.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label46.ForeColor = System.Drawing.Color.DimGray
        Me.Label46.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label46.Location = New System.Drawing.Point(8, 64)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(104, 24)
        Me.Label46.TabIndex = 81
        Me.Label46.Text = "엑셀 인코딩"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboExcelCodePage
        '
        Me.cboExcelCodePage.BackColor = System.Drawing.SystemColors.Window
        Me.cboExcelCodePage.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboExcelCodePage.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboExcelCodePage.fnSetDefaultTextColor = False
        Me.cboExcelCodePage.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.cboExcelCodePage.ItemHeight = 19
        Me.cboExcelCodePage.Location = New System.Drawing.Point(120, 64)
        Me.cboExcelCodePage.Name = "cboExcelCodePage"
        Me.cboExcelCodePage.Size = New System.Drawing.Size(224, 25)
        Me.cboExcelCodePage.TabIndex = 82
        '
        'chkProgramExitConfirmTF
        '
        Me.chkProgramExitConfirmTF.BackColor = System.Drawing.Color.Transparent
        Me.chkProgramExitConfirmTF.Checked = True
        Me.chkProgramExitConfirmTF.EventEnabled = True
        Me.chkProgramExitConfirmTF.fnGetText = "프로그램 종료 시 확인 창 표시"
        Me.chkProgramExitConfirmTF.Location = New System.Drawing.Point(120, 160)
        Me.chkProgramExitConfirmTF.Name = "chkProgramExitConfirmTF"
        Me.chkProgramExitConfirmTF.Size = New System.Drawing.Size(224, 23)
        Me.chkProgramExitConfirmTF.TabIndex = 80
        '
        'Label45
        '
        Me.Label45.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label45.ForeColor = System.Drawing.Color.DimGray
        Me.Label45.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label45.Location = New System.Drawing.Point(8, 159)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(104, 24)
        Me.Label45.TabIndex = 79
        Me.Label45.Text = "종료 설정"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label122
        '
        Me.Label122.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label122.ForeColor = System.Drawing.Color.DimGray
        Me.Label122.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label122.Location = New System.Drawing.Point(8, 95)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(104, 24)
        Me.Label122.TabIndex = 77
        Me.Label122.Text = "중복 실행"
        Me.Label122.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboConfigDuplicateRunType
        '
        Me.cboConfigDuplicateRunType.BackColor = System.Drawing.SystemColors.Window
        Me.cboConfigDuplicateRunType.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboConfigDuplicateRunType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboConfigDuplicateRunType.fnSetDefaultTextColor = False
        Me.cboConfigDuplicateRunType.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.cboConfigDuplicateRunType.ItemHeight = 19
        Me.cboConfigDuplicateRunType.Location = New System.Drawing.Point(120, 95)
        Me.cboConfigDuplicateRunType.Name = "cboConfigDuplicateRunType"
        Me.cboConfigDuplicateRunType.Size = New System.Drawing.Size(224, 25)
        Me.cboConfigDuplicateRunType.TabIndex = 78
        '
        'chkBetaUserTF
        '
        Me.chkBetaUserTF.BackColor = System.Drawing.Color.Transparent
        Me.chkBetaUserTF.Checked = False
        Me.chkBetaUserTF.EventEnabled = True
        Me.chkBetaUserTF.fnGetText = "정식 출시전 베타 버전 업데이트 사용"
        Me.chkBetaUserTF.Location = New System.Drawing.Point(120, 191)
        Me.chkBetaUserTF.Name = "chkBetaUserTF"
        Me.chkBetaUserTF.Size = New System.Drawing.Size(424, 23)
        Me.chkBetaUserTF.TabIndex = 76
        '
        'Label99
        '
        Me.Label99.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label99.ForeColor = System.Drawing.Color.DimGray
        Me.Label99.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label99.Location = New System.Drawing.Point(8, 190)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(104, 24)
        Me.Label99.TabIndex = 75
        Me.Label99.Text = "베타 기능"
        Me.Label99.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.Label4.ForeColor = System.Drawing.Color.DimGray
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.Location = New System.Drawing.Point(8, 32)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(680, 23)
        Me.Label4.TabIndex = 48
        Me.Label4.Text = "비타민CRM을 보다 편리하게 사용하기 위한 설정입니다."
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkAutoStartTF
        '
        Me.chkAutoStartTF.BackColor = System.Drawing.Color.Transparent
        Me.chkAutoStartTF.Checked = True
        Me.chkAutoStartTF.EventEnabled = True
        Me.chkAutoStartTF.fnGetText = "윈도우즈 시작 시 자동 실행"
        Me.chkAutoStartTF.Location = New System.Drawing.Point(120, 128)
        Me.chkAutoStartTF.Name = "chkAutoStartTF"
        Me.chkAutoStartTF.Size = New System.Drawing.Size(224, 23)
        Me.chkAutoStartTF.TabIndex = 2
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label6.ForeColor = System.Drawing.Color.DimGray
        Me.Label6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label6.Location = New System.Drawing.Point(8, 127)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(104, 24)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "시작 설정"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label21.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label21.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label21.Location = New System.Drawing.Point(8, 8)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(680, 23)
        Me.Label21.TabIndex = 20
        Me.Label21.Text = "기타 항목 설정"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label77
        '
        Me.Label77.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label77.ForeColor = System.Drawing.Color.DimGray
        Me.Label77.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label77.Location = New System.Drawing.Point(8, 223)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(104, 24)
        Me.Label77.TabIndex = 61
        Me.Label77.Text = "메시지창"
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkMsgBoxSoundTF
        '
        Me.chkMsgBoxSoundTF.BackColor = System.Drawing.Color.Transparent
        Me.chkMsgBoxSoundTF.Checked = True
        Me.chkMsgBoxSoundTF.EventEnabled = True
        Me.chkMsgBoxSoundTF.fnGetText = "메시지창 표시시 경고음 출력"
        Me.chkMsgBoxSoundTF.Location = New System.Drawing.Point(120, 224)
        Me.chkMsgBoxSoundTF.Name = "chkMsgBoxSoundTF"
        Me.chkMsgBoxSoundTF.Size = New System.Drawing.Size(224, 23)
        Me.chkMsgBoxSoundTF.TabIndex = 62
        '
        'cboDoubleClickCounselTF
        '
        Me.cboDoubleClickCounselTF.BackColor = System.Drawing.SystemColors.Window
        Me.cboDoubleClickCounselTF.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboDoubleClickCounselTF.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDoubleClickCounselTF.fnSetDefaultTextColor = False
        Me.cboDoubleClickCounselTF.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.cboDoubleClickCounselTF.ItemHeight = 19
        Me.cboDoubleClickCounselTF.Location = New System.Drawing.Point(120, 384)
        Me.cboDoubleClickCounselTF.Name = "cboDoubleClickCounselTF"
        Me.cboDoubleClickCounselTF.Size = New System.Drawing.Size(176, 25)
        Me.cboDoubleClickCounselTF.TabIndex = 74
        '
        'Label86
        '
        Me.Label86.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label86.ForeColor = System.Drawing.Color.DimGray
        Me.Label86.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label86.Location = New System.Drawing.Point(8, 384)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(104, 24)
        Me.Label86.TabIndex = 73
        Me.Label86.Text = "상담 목록"
        Me.Label86.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label83
        '
        Me.Label83.BackColor = System.Drawing.Color.Transparent
        Me.Label83.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label83.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label83.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label83.Location = New System.Drawing.Point(8, 320)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(680, 23)
        Me.Label83.TabIndex = 72
        Me.Label83.Text = "더블클릭 작동"
        Me.Label83.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RcCommentLabel16
        '
        Me.RcCommentLabel16.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel16.fnSetText = "회원권의 만기일자를 회원정보와 연동합니다."
        Me.RcCommentLabel16.Location = New System.Drawing.Point(304, 224)
        Me.RcCommentLabel16.Name = "RcCommentLabel16"
        Me.RcCommentLabel16.Size = New System.Drawing.Size(384, 24)
        Me.RcCommentLabel16.TabIndex = 71
        '
        'cboUseAutoMemberOverTF
        '
        Me.cboUseAutoMemberOverTF.BackColor = System.Drawing.SystemColors.Window
        Me.cboUseAutoMemberOverTF.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboUseAutoMemberOverTF.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboUseAutoMemberOverTF.fnSetDefaultTextColor = True
        Me.cboUseAutoMemberOverTF.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.cboUseAutoMemberOverTF.ItemHeight = 19
        Me.cboUseAutoMemberOverTF.Location = New System.Drawing.Point(120, 224)
        Me.cboUseAutoMemberOverTF.Name = "cboUseAutoMemberOverTF"
        Me.cboUseAutoMemberOverTF.Size = New System.Drawing.Size(176, 25)
        Me.cboUseAutoMemberOverTF.TabIndex = 70
        '
        'Label82
        '
        Me.Label82.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label82.ForeColor = System.Drawing.Color.DimGray
        Me.Label82.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label82.Location = New System.Drawing.Point(8, 224)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(104, 24)
        Me.Label82.TabIndex = 69
        Me.Label82.Text = "만기 일자"
        Me.Label82.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RcCommentLabel13
        '
        Me.RcCommentLabel13.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel13.fnSetText = "판매 상품명의 글자수가 많으면 크게를 선택하세요."
        Me.RcCommentLabel13.Location = New System.Drawing.Point(304, 192)
        Me.RcCommentLabel13.Name = "RcCommentLabel13"
        Me.RcCommentLabel13.Size = New System.Drawing.Size(384, 24)
        Me.RcCommentLabel13.TabIndex = 68
        '
        'cboPayItemSize
        '
        Me.cboPayItemSize.BackColor = System.Drawing.SystemColors.Window
        Me.cboPayItemSize.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboPayItemSize.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPayItemSize.fnSetDefaultTextColor = True
        Me.cboPayItemSize.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.cboPayItemSize.ItemHeight = 19
        Me.cboPayItemSize.Location = New System.Drawing.Point(120, 192)
        Me.cboPayItemSize.Name = "cboPayItemSize"
        Me.cboPayItemSize.Size = New System.Drawing.Size(176, 25)
        Me.cboPayItemSize.TabIndex = 67
        '
        'Label80
        '
        Me.Label80.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label80.ForeColor = System.Drawing.Color.DimGray
        Me.Label80.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label80.Location = New System.Drawing.Point(8, 192)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(104, 24)
        Me.Label80.TabIndex = 66
        Me.Label80.Text = "납부 항목 크기"
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RcCommentLabel6
        '
        Me.RcCommentLabel6.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel6.fnSetText = "검색 결과가 많은 경우 화면 표시 방법을 설정합니다."
        Me.RcCommentLabel6.Location = New System.Drawing.Point(304, 128)
        Me.RcCommentLabel6.Name = "RcCommentLabel6"
        Me.RcCommentLabel6.Size = New System.Drawing.Size(384, 24)
        Me.RcCommentLabel6.TabIndex = 65
        '
        'cboHeavyResultOption
        '
        Me.cboHeavyResultOption.BackColor = System.Drawing.SystemColors.Window
        Me.cboHeavyResultOption.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboHeavyResultOption.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboHeavyResultOption.fnSetDefaultTextColor = False
        Me.cboHeavyResultOption.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.cboHeavyResultOption.ItemHeight = 19
        Me.cboHeavyResultOption.Location = New System.Drawing.Point(120, 128)
        Me.cboHeavyResultOption.Name = "cboHeavyResultOption"
        Me.cboHeavyResultOption.Size = New System.Drawing.Size(176, 25)
        Me.cboHeavyResultOption.TabIndex = 64
        '
        'Label78
        '
        Me.Label78.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label78.ForeColor = System.Drawing.Color.DimGray
        Me.Label78.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label78.Location = New System.Drawing.Point(8, 128)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(104, 24)
        Me.Label78.TabIndex = 63
        Me.Label78.Text = "대량 검색"
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RcCommentLabel14
        '
        Me.RcCommentLabel14.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel14.fnSetText = "회원 목록의 이름, 회원번호 등의 기본 정렬 방식을 선택합니다."
        Me.RcCommentLabel14.Location = New System.Drawing.Point(304, 96)
        Me.RcCommentLabel14.Name = "RcCommentLabel14"
        Me.RcCommentLabel14.Size = New System.Drawing.Size(384, 24)
        Me.RcCommentLabel14.TabIndex = 60
        '
        'cboDefaultSort
        '
        Me.cboDefaultSort.BackColor = System.Drawing.SystemColors.Window
        Me.cboDefaultSort.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboDefaultSort.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDefaultSort.fnSetDefaultTextColor = True
        Me.cboDefaultSort.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.cboDefaultSort.ItemHeight = 19
        Me.cboDefaultSort.Location = New System.Drawing.Point(120, 96)
        Me.cboDefaultSort.Name = "cboDefaultSort"
        Me.cboDefaultSort.Size = New System.Drawing.Size(176, 25)
        Me.cboDefaultSort.TabIndex = 59
        '
        'Label75
        '
        Me.Label75.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label75.ForeColor = System.Drawing.Color.DimGray
        Me.Label75.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label75.Location = New System.Drawing.Point(8, 96)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(104, 24)
        Me.Label75.TabIndex = 58
        Me.Label75.Text = "기본 정렬"
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RcCommentLabel7
        '
        Me.RcCommentLabel7.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel7.fnSetText = "회원 판매 등록 창의 모드를 변경합니다."
        Me.RcCommentLabel7.Location = New System.Drawing.Point(304, 160)
        Me.RcCommentLabel7.Name = "RcCommentLabel7"
        Me.RcCommentLabel7.Size = New System.Drawing.Size(384, 24)
        Me.RcCommentLabel7.TabIndex = 56
        '
        'cboPayUIType
        '
        Me.cboPayUIType.BackColor = System.Drawing.SystemColors.Window
        Me.cboPayUIType.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboPayUIType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPayUIType.fnSetDefaultTextColor = True
        Me.cboPayUIType.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.cboPayUIType.ItemHeight = 19
        Me.cboPayUIType.Location = New System.Drawing.Point(120, 160)
        Me.cboPayUIType.Name = "cboPayUIType"
        Me.cboPayUIType.Size = New System.Drawing.Size(176, 25)
        Me.cboPayUIType.TabIndex = 55
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label18.ForeColor = System.Drawing.Color.DimGray
        Me.Label18.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label18.Location = New System.Drawing.Point(8, 160)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(104, 24)
        Me.Label18.TabIndex = 54
        Me.Label18.Text = "납부 UI"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RcCommentLabel4
        '
        Me.RcCommentLabel4.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel4.fnSetText = "회원 정보의 기본 정보와 상세 정보의 배치 방향을 설정합니다."
        Me.RcCommentLabel4.Location = New System.Drawing.Point(304, 64)
        Me.RcCommentLabel4.Name = "RcCommentLabel4"
        Me.RcCommentLabel4.Size = New System.Drawing.Size(384, 24)
        Me.RcCommentLabel4.TabIndex = 50
        '
        'cboMemberInfoViewMode
        '
        Me.cboMemberInfoViewMode.BackColor = System.Drawing.SystemColors.Window
        Me.cboMemberInfoViewMode.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboMemberInfoViewMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMemberInfoViewMode.fnSetDefaultTextColor = True
        Me.cboMemberInfoViewMode.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.cboMemberInfoViewMode.ItemHeight = 19
        Me.cboMemberInfoViewMode.Location = New System.Drawing.Point(120, 64)
        Me.cboMemberInfoViewMode.Name = "cboMemberInfoViewMode"
        Me.cboMemberInfoViewMode.Size = New System.Drawing.Size(176, 25)
        Me.cboMemberInfoViewMode.TabIndex = 42
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.ForeColor = System.Drawing.Color.DimGray
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Location = New System.Drawing.Point(8, 64)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(104, 24)
        Me.Label2.TabIndex = 41
        Me.Label2.Text = "화면 모드"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label135
        '
        Me.Label135.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label135.ForeColor = System.Drawing.Color.DimGray
        Me.Label135.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label135.Location = New System.Drawing.Point(8, 288)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(104, 24)
        Me.Label135.TabIndex = 40
        Me.Label135.Text = "사이드바"
        Me.Label135.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkMainMemberListTF
        '
        Me.chkMainMemberListTF.AutoSize = True
        Me.chkMainMemberListTF.BackColor = System.Drawing.Color.Transparent
        Me.chkMainMemberListTF.Checked = True
        Me.chkMainMemberListTF.EventEnabled = True
        Me.chkMainMemberListTF.fnGetText = "출입한 회원 목록 보기"
        Me.chkMainMemberListTF.Location = New System.Drawing.Point(120, 289)
        Me.chkMainMemberListTF.Name = "chkMainMemberListTF"
        Me.chkMainMemberListTF.Size = New System.Drawing.Size(216, 23)
        Me.chkMainMemberListTF.TabIndex = 39
        '
        'cboDoubleClickPopupTF
        '
        Me.cboDoubleClickPopupTF.BackColor = System.Drawing.SystemColors.Window
        Me.cboDoubleClickPopupTF.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboDoubleClickPopupTF.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDoubleClickPopupTF.fnSetDefaultTextColor = False
        Me.cboDoubleClickPopupTF.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.cboDoubleClickPopupTF.ItemHeight = 19
        Me.cboDoubleClickPopupTF.Location = New System.Drawing.Point(120, 352)
        Me.cboDoubleClickPopupTF.Name = "cboDoubleClickPopupTF"
        Me.cboDoubleClickPopupTF.Size = New System.Drawing.Size(176, 25)
        Me.cboDoubleClickPopupTF.TabIndex = 27
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label9.ForeColor = System.Drawing.Color.DimGray
        Me.Label9.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label9.Location = New System.Drawing.Point(8, 352)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(104, 24)
        Me.Label9.TabIndex = 26
        Me.Label9.Text = "회원 목록"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtEtc2Name
        '
        Me.txtEtc2Name.BackColor = System.Drawing.Color.White
        Me.txtEtc2Name.ForeColor = System.Drawing.Color.Black
        Me.txtEtc2Name.Location = New System.Drawing.Point(568, 256)
        Me.txtEtc2Name.MaxLength = 10
        Me.txtEtc2Name.Name = "txtEtc2Name"
        Me.txtEtc2Name.SetBackColor = System.Drawing.Color.White
        Me.txtEtc2Name.SetBackColorChange = True
        Me.txtEtc2Name.SetEnterToTabTF = False
        Me.txtEtc2Name.SetForeColor = System.Drawing.Color.Black
        Me.txtEtc2Name.SetInputAutoComma = False
        Me.txtEtc2Name.SetInputDecimalPoint = False
        Me.txtEtc2Name.SetInputMinus = False
        Me.txtEtc2Name.SetInputNumber = False
        Me.txtEtc2Name.SetInputPlus = False
        Me.txtEtc2Name.Size = New System.Drawing.Size(120, 25)
        Me.txtEtc2Name.TabIndex = 41
        Me.txtEtc2Name.TextDefault = ""
        '
        'Label49
        '
        Me.Label49.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label49.ForeColor = System.Drawing.Color.DimGray
        Me.Label49.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label49.Location = New System.Drawing.Point(472, 256)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(88, 24)
        Me.Label49.TabIndex = 40
        Me.Label49.Text = "기타2"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtEtc1Name
        '
        Me.txtEtc1Name.BackColor = System.Drawing.Color.White
        Me.txtEtc1Name.ForeColor = System.Drawing.Color.Black
        Me.txtEtc1Name.Location = New System.Drawing.Point(568, 224)
        Me.txtEtc1Name.MaxLength = 10
        Me.txtEtc1Name.Name = "txtEtc1Name"
        Me.txtEtc1Name.SetBackColor = System.Drawing.Color.White
        Me.txtEtc1Name.SetBackColorChange = True
        Me.txtEtc1Name.SetEnterToTabTF = False
        Me.txtEtc1Name.SetForeColor = System.Drawing.Color.Black
        Me.txtEtc1Name.SetInputAutoComma = False
        Me.txtEtc1Name.SetInputDecimalPoint = False
        Me.txtEtc1Name.SetInputMinus = False
        Me.txtEtc1Name.SetInputNumber = False
        Me.txtEtc1Name.SetInputPlus = False
        Me.txtEtc1Name.Size = New System.Drawing.Size(120, 25)
        Me.txtEtc1Name.TabIndex = 39
        Me.txtEtc1Name.TextDefault = ""
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label33.ForeColor = System.Drawing.Color.DimGray
        Me.Label33.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label33.Location = New System.Drawing.Point(472, 224)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(88, 24)
        Me.Label33.TabIndex = 38
        Me.Label33.Text = "기타1"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlLoginUser
        '
        Me.pnlLoginUser.Controls.Add(Me.RcCommentLabel20)
        Me.pnlLoginUser.Controls.Add(Me.RcCommentLabel19)
        Me.pnlLoginUser.Controls.Add(Me.RcDottedLine1)
        Me.pnlLoginUser.Controls.Add(Me.rsAdminUserUseComboTF)
        Me.pnlLoginUser.Controls.Add(Me.btnLoginUserDown)
        Me.pnlLoginUser.Controls.Add(Me.btnLoginUserUp)
        Me.pnlLoginUser.Controls.Add(Me.Label34)
        Me.pnlLoginUser.Controls.Add(Me.Label79)
        Me.pnlLoginUser.Controls.Add(Me.btnLoginUserRemove)
        Me.pnlLoginUser.Controls.Add(Me.Label31)
        Me.pnlLoginUser.Controls.Add(Me.btnLoginUserModify)
        Me.pnlLoginUser.Controls.Add(Me.lvLoginUser)
        Me.pnlLoginUser.Controls.Add(Me.txtUserName)
        Me.pnlLoginUser.Controls.Add(Me.btnLoginUserAdd)
        Me.pnlLoginUser.Controls.Add(Me.Label43)
        Me.pnlLoginUser.Controls.Add(Me.Label28)
        Me.pnlLoginUser.fnSetDiameter = 0
        Me.pnlLoginUser.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.pnlLoginUser.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.pnlLoginUser.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.pnlLoginUser.Location = New System.Drawing.Point(208, 8)
        Me.pnlLoginUser.Name = "pnlLoginUser"
        Me.pnlLoginUser.Size = New System.Drawing.Size(696, 496)
        Me.pnlLoginUser.TabIndex = 30
        Me.pnlLoginUser.Visible = False
        '
        'RcCommentLabel20
        '
        Me.RcCommentLabel20.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel20.fnSetText = "사용시 담당자 목록에 표시됩니다."
        Me.RcCommentLabel20.Location = New System.Drawing.Point(280, 464)
        Me.RcCommentLabel20.Name = "RcCommentLabel20"
        Me.RcCommentLabel20.Size = New System.Drawing.Size(408, 24)
        Me.RcCommentLabel20.TabIndex = 49
        '
        'RcCommentLabel19
        '
        Me.RcCommentLabel19.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel19.fnSetText = "이름은 내 정보에서 변경 가능합니다."
        Me.RcCommentLabel19.Location = New System.Drawing.Point(280, 432)
        Me.RcCommentLabel19.Name = "RcCommentLabel19"
        Me.RcCommentLabel19.Size = New System.Drawing.Size(408, 24)
        Me.RcCommentLabel19.TabIndex = 48
        '
        'RcDottedLine1
        '
        Me.RcDottedLine1.BackColor = System.Drawing.Color.Transparent
        Me.RcDottedLine1.BackgroundImage = CType(resources.GetObject("RcDottedLine1.BackgroundImage"), System.Drawing.Image)
        Me.RcDottedLine1.Location = New System.Drawing.Point(8, 384)
        Me.RcDottedLine1.Name = "RcDottedLine1"
        Me.RcDottedLine1.Size = New System.Drawing.Size(680, 9)
        Me.RcDottedLine1.TabIndex = 47
        Me.RcDottedLine1.TabStop = False
        '
        'rsAdminUserUseComboTF
        '
        Me.rsAdminUserUseComboTF.BackColor = System.Drawing.Color.Transparent
        Me.rsAdminUserUseComboTF.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.rsAdminUserUseComboTF.Checked = True
        Me.rsAdminUserUseComboTF.fn3rdStatus = False
        Me.rsAdminUserUseComboTF.fnChecked = True
        Me.rsAdminUserUseComboTF.fnSelected = 0
        Me.rsAdminUserUseComboTF.fnSet3rdText = "Center"
        Me.rsAdminUserUseComboTF.fnSet3rdValue = "1"
        Me.rsAdminUserUseComboTF.fnSetOffText = "미사용"
        Me.rsAdminUserUseComboTF.fnSetOffValue = "2"
        Me.rsAdminUserUseComboTF.fnSetOnText = "사용"
        Me.rsAdminUserUseComboTF.fnSetOnValue = "0"
        Me.rsAdminUserUseComboTF.Location = New System.Drawing.Point(120, 464)
        Me.rsAdminUserUseComboTF.Name = "rsAdminUserUseComboTF"
        Me.rsAdminUserUseComboTF.Selected = 0
        Me.rsAdminUserUseComboTF.Size = New System.Drawing.Size(152, 24)
        Me.rsAdminUserUseComboTF.TabIndex = 46
        '
        'btnLoginUserDown
        '
        Me.btnLoginUserDown.ForeColor = System.Drawing.Color.Black
        Me.btnLoginUserDown.Image = My.Resources.Resources.arrow_down
        Me.btnLoginUserDown.Location = New System.Drawing.Point(656, 352)
        Me.btnLoginUserDown.Name = "btnLoginUserDown"
        Me.btnLoginUserDown.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Blue_Style
        Me.btnLoginUserDown.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnLoginUserDown.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnLoginUserDown.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnLoginUserDown.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnLoginUserDown.SetFocusMark = True
        Me.btnLoginUserDown.SetImageXGap = 0
        Me.btnLoginUserDown.SetImageYGap = 0
        Me.btnLoginUserDown.SetLeftRounding = True
        Me.btnLoginUserDown.SetOnOff = True
        Me.btnLoginUserDown.SetRightRounding = True
        Me.btnLoginUserDown.SetSubTextMode = False
        Me.btnLoginUserDown.SetXGap = 0
        Me.btnLoginUserDown.SetYGap = 0
        Me.btnLoginUserDown.Size = New System.Drawing.Size(32, 24)
        Me.btnLoginUserDown.TabIndex = 41
        Me.btnLoginUserDown.Text = " "
        Me.btnLoginUserDown.UseVisualStyleBackColor = True
        '
        'btnLoginUserUp
        '
        Me.btnLoginUserUp.ForeColor = System.Drawing.Color.Black
        Me.btnLoginUserUp.Image = My.Resources.Resources.arrow_up
        Me.btnLoginUserUp.Location = New System.Drawing.Point(616, 352)
        Me.btnLoginUserUp.Name = "btnLoginUserUp"
        Me.btnLoginUserUp.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Blue_Style
        Me.btnLoginUserUp.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnLoginUserUp.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnLoginUserUp.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnLoginUserUp.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnLoginUserUp.SetFocusMark = True
        Me.btnLoginUserUp.SetImageXGap = 0
        Me.btnLoginUserUp.SetImageYGap = 0
        Me.btnLoginUserUp.SetLeftRounding = True
        Me.btnLoginUserUp.SetOnOff = True
        Me.btnLoginUserUp.SetRightRounding = True
        Me.btnLoginUserUp.SetSubTextMode = False
        Me.btnLoginUserUp.SetXGap = 0
        Me.btnLoginUserUp.SetYGap = 0
        Me.btnLoginUserUp.Size = New System.Drawing.Size(32, 24)
        Me.btnLoginUserUp.TabIndex = 40
        Me.btnLoginUserUp.Text = " "
        Me.btnLoginUserUp.UseVisualStyleBackColor = True
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label34.ForeColor = System.Drawing.Color.DimGray
        Me.Label34.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label34.Location = New System.Drawing.Point(8, 464)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(104, 24)
        Me.Label34.TabIndex = 45
        Me.Label34.Text = "담당자 표시"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label79
        '
        Me.Label79.BackColor = System.Drawing.Color.Transparent
        Me.Label79.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label79.ForeColor = System.Drawing.Color.DimGray
        Me.Label79.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label79.Location = New System.Drawing.Point(8, 32)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(680, 23)
        Me.Label79.TabIndex = 39
        Me.Label79.Text = "담당자를 등록합니다. 담당자에게는 아이디를 부여할 수 없습니다. 아이디를 부여하려면 직원으로 등록해 주세요."
        Me.Label79.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnLoginUserRemove
        '
        Me.btnLoginUserRemove.ForeColor = System.Drawing.Color.Black
        Me.btnLoginUserRemove.Location = New System.Drawing.Point(200, 352)
        Me.btnLoginUserRemove.Name = "btnLoginUserRemove"
        Me.btnLoginUserRemove.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Blue_Style
        Me.btnLoginUserRemove.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnLoginUserRemove.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnLoginUserRemove.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnLoginUserRemove.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnLoginUserRemove.SetFocusMark = True
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
    End Sub

End Class
