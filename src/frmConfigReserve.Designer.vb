Partial Class frmConfigReserve
    Inherits RenriLia.frm00ShowDialog

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmConfigReserve))
        Me.Label57 = New System.Windows.Forms.Label()
        Me.chkOutReserveSunTF = New RiverControl.rcCheckBox()
        Me.chkOutReserveMonTF = New RiverControl.rcCheckBox()
        Me.chkOutReserveTueTF = New RiverControl.rcCheckBox()
        Me.chkOutReserveWedTF = New RiverControl.rcCheckBox()
        Me.chkOutReserveThuTF = New RiverControl.rcCheckBox()
        Me.chkOutReserveFriTF = New RiverControl.rcCheckBox()
        Me.chkOutReserveSatTF = New RiverControl.rcCheckBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.cboMinuteGap = New RiverControl.RiverCombo()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.chkOutUseTypeTF = New RiverControl.rcCheckBox()
        Me.chkOutUseRoomTF = New RiverControl.rcCheckBox()
        Me.chkOutUseCountTF = New RiverControl.rcCheckBox()
        Me.chkOutUseUserTF = New RiverControl.rcCheckBox()
        Me.chkOutUseProductTF = New RiverControl.rcCheckBox()
        Me.cboOutReserveLimit = New RiverControl.RiverCombo()
        Me.imgConfigType = New System.Windows.Forms.ImageList(Me.components)
        Me.lvConfig = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.pnlReserveRoom = New RiverControl.RiverPanel()
        Me.btnReserveRoomDown = New RiverControl.RiverButton()
        Me.btnReserveRoomUp = New RiverControl.RiverButton()
        Me.btnReserveRoomRemove = New RiverControl.RiverButton()
        Me.btnReserveRoomModify = New RiverControl.RiverButton()
        Me.lvReserveRoom = New RiverControl.RiverLsitView()
        Me.ColumnHeader10 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader6 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.btnReserveRoomAdd = New RiverControl.RiverButton()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.pnlReserveType = New RiverControl.RiverPanel()
        Me.btnReserveTypeDown = New RiverControl.RiverButton()
        Me.btnReserveTypeUp = New RiverControl.RiverButton()
        Me.btnReserveTypeRemove = New RiverControl.RiverButton()
        Me.btnReserveTypeMofidy = New RiverControl.RiverButton()
        Me.lvReserveType = New RiverControl.RiverLsitView()
        Me.ColumnHeader8 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader9 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.btnReserveTypeAdd = New RiverControl.RiverButton()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.pnlReserveInfo = New RiverControl.RiverPanel()
        Me.chkReserveNotifyAlarmTF = New RiverControl.rcCheckBox()
        Me.RcCommentLabel3 = New RiverControl.rcCommentLabel()
        Me.chkReserveNotifyTF = New RiverControl.rcCheckBox()
        Me.RcCommentLabel2 = New RiverControl.rcCommentLabel()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.cboReserveCalendarView = New RiverControl.RiverCombo()
        Me.RcCommentLabel12 = New RiverControl.rcCommentLabel()
        Me.RcCommentLabel11 = New RiverControl.rcCommentLabel()
        Me.RcCommentLabel10 = New RiverControl.rcCommentLabel()
        Me.chkReservePopupTF = New RiverControl.rcCheckBox()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label123 = New System.Windows.Forms.Label()
        Me.cboBizHourEnd = New RiverControl.RiverCombo()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.chkEndTimeTF = New RiverControl.rcCheckBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.cboBizHourStart = New RiverControl.RiverCombo()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.pnlKiosk = New RiverControl.RiverPanel()
        Me.txtReserveOneLineNotice = New RiverControl.RiverTextBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.cboReserveTableSize = New RiverControl.RiverCombo()
        Me.chkShowPhoneTF = New RiverControl.rcCheckBox()
        Me.chkShowUserTF = New RiverControl.rcCheckBox()
        Me.chkShowProductTF = New RiverControl.rcCheckBox()
        Me.chkShowMemberCountTF = New RiverControl.rcCheckBox()
        Me.chkShowNameTF = New RiverControl.rcCheckBox()
        Me.chkShowTypeTF = New RiverControl.rcCheckBox()
        Me.chkShowTimeTF = New RiverControl.rcCheckBox()
        Me.chkShowNoTF = New RiverControl.rcCheckBox()
        Me.chkShowPastReserveTF = New RiverControl.rcCheckBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.chkShowPhoneMaskTF = New RiverControl.rcCheckBox()
        Me.chkShowWaitCountTF = New RiverControl.rcCheckBox()
        Me.Label131 = New System.Windows.Forms.Label()
        Me.chkShowNameMaskTF = New RiverControl.rcCheckBox()
        Me.txtReserveCompanyTel = New RiverControl.RiverTextBox()
        Me.rsReserveCompanyTelColor = New RiverControl.rcSwitch()
        Me.chkReserveCompanyTelShowTF = New RiverControl.rcCheckBox()
        Me.Label129 = New System.Windows.Forms.Label()
        Me.txtReserveCompanyTitle = New RiverControl.RiverTextBox()
        Me.Label125 = New System.Windows.Forms.Label()
        Me.Label126 = New System.Windows.Forms.Label()
        Me.chkReserveKioskTitleShowTF = New RiverControl.rcCheckBox()
        Me.txtReserveKioskTitle = New RiverControl.RiverTextBox()
        Me.Label128 = New System.Windows.Forms.Label()
        Me.rsReserveKioskTitleColor = New RiverControl.rcSwitch()
        Me.chkReserveKioskAutoStart = New RiverControl.rcCheckBox()
        Me.cboReserveTableColor = New RiverControl.RiverCombo()
        Me.chkReserveKioskTaskBar = New RiverControl.rcCheckBox()
        Me.Label132 = New System.Windows.Forms.Label()
        Me.chkReserveKioskTopMost = New RiverControl.rcCheckBox()
        Me.btnOpenBackFileReserve = New RiverControl.RiverButton()
        Me.cboReserveKioskBackType = New RiverControl.RiverCombo()
        Me.Label133 = New System.Windows.Forms.Label()
        Me.Label134 = New System.Windows.Forms.Label()
        Me.cboReserveTableAlign = New RiverControl.RiverCombo()
        Me.txtReserveKioskBackUserFile = New RiverControl.RiverTextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.pnlReserveProduct = New RiverControl.RiverPanel()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.btnProductDown = New RiverControl.RiverButton()
        Me.btnProductUp = New RiverControl.RiverButton()
        Me.btnProductModify = New RiverControl.RiverButton()
        Me.lvProduct = New RiverControl.RiverLsitView()
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Label13 = New System.Windows.Forms.Label()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.cboOutMinuteGap = New RiverControl.RiverCombo()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.txtCompleteMent = New RiverControl.RiverTextBox()
        Me.RcCommentLabel4 = New RiverControl.rcCommentLabel()
        Me.cboSmsReserveCancel = New RiverControl.RiverCombo()
        Me.cboSmsReserveAdd = New RiverControl.RiverCombo()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.pnlOutDetail = New RiverControl.RiverPanel()
        Me.btnReserveClose = New RiverControl.RiverButton()
        Me.chkOutUseProductPhotoTF = New RiverControl.rcCheckBox()
        Me.cboFixedRunTime = New RiverControl.RiverCombo()
        Me.cboTimeCalcMethod = New RiverControl.RiverCombo()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.cboOutDupliCheckMax = New RiverControl.RiverCombo()
        Me.chkOut24hourTF = New RiverControl.rcSwitch()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.btnReserveWeekTimeSet = New RiverControl.RiverButton()
        Me.cboTotalCalcMethod = New RiverControl.RiverCombo()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.cboOutDupliCheckTF = New RiverControl.RiverCombo()
        Me.chkOutReserveTodayTF = New RiverControl.rcCheckBox()
        Me.cboOutUseCountMax = New RiverControl.RiverCombo()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.chkOutUseProductRequireTF = New RiverControl.rcCheckBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.txtOutUseTypeName = New RiverControl.RiverTextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.txtOutUseRoomName = New RiverControl.RiverTextBox()
        Me.txtOutUseCountName = New RiverControl.RiverTextBox()
        Me.txtOutUseUserName = New RiverControl.RiverTextBox()
        Me.txtOutUseProductName = New RiverControl.RiverTextBox()
        Me.rsOutReserveStatusTF = New RiverControl.rcSwitch()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.pnlOutReserveNotify = New RiverControl.RiverPanel()
        Me.cboSmsReserveCancelType = New RiverControl.RiverCombo()
        Me.cboSmsReserveAddType = New RiverControl.RiverCombo()
        Me.cboSmsReserveCancelSender = New RiverControl.RiverCombo()
        Me.cboSmsReserveAddSender = New RiverControl.RiverCombo()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.pnlReserveConfirm = New RiverControl.RiverPanel()
        Me.chkConfirmCancelTodayTF = New RiverControl.rcCheckBox()
        Me.chkConfirmAutoCloseTF = New RiverControl.rcCheckBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.chkConfirmCancelTF = New RiverControl.rcCheckBox()
        Me.chkConfirmRequestTF = New RiverControl.rcCheckBox()
        Me.chkConfirmProductTF = New RiverControl.rcCheckBox()
        Me.chkConfirmUserNameTF = New RiverControl.rcCheckBox()
        Me.chkConfirmGuestTF = New RiverControl.rcCheckBox()
        Me.chkConfirmRoomTF = New RiverControl.rcCheckBox()
        Me.chkConfirmTypeTF = New RiverControl.rcCheckBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.chkConfirmStatusTF = New RiverControl.rcCheckBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.txtConfirmMent = New RiverControl.RiverTextBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.pnlReserveMember = New RiverControl.RiverPanel()
        Me.cboAuthSender = New RiverControl.RiverCombo()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.chkMobileAuthTF = New RiverControl.rcCheckBox()
        Me.RcDottedLine4 = New RiverControl.rcDottedLine()
        Me.txtRequestMentDesc = New RiverControl.RiverTextBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.txtRequestMentCustom = New RiverControl.RiverTextBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.chkRequestMentTF = New RiverControl.rcCheckBox()
        Me.chkAddrUpdateTF = New RiverControl.rcCheckBox()
        Me.RcDottedLine1 = New RiverControl.rcDottedLine()
        Me.txtAddrDesc = New RiverControl.RiverTextBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.txtAddrCustom = New RiverControl.RiverTextBox()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.chkAddrTF = New RiverControl.rcCheckBox()
        Me.chkNickNameUpdateTF = New RiverControl.rcCheckBox()
        Me.chkMemberNameUpdateTF = New RiverControl.rcCheckBox()
        Me.RcCommentLabel8 = New RiverControl.rcCommentLabel()
        Me.RcDottedLine3 = New RiverControl.rcDottedLine()
        Me.RcDottedLine2 = New RiverControl.rcDottedLine()
        Me.txtNickNameDesc = New RiverControl.RiverTextBox()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.txtNickNameCustom = New RiverControl.RiverTextBox()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.chkNickNameTF = New RiverControl.rcCheckBox()
        Me.txtMobileDesc = New RiverControl.RiverTextBox()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.txtMobileCustom = New RiverControl.RiverTextBox()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.RcCheckBox2 = New RiverControl.rcCheckBox()
        Me.txtMemberNameDesc = New RiverControl.RiverTextBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.txtMemberNameCustom = New RiverControl.RiverTextBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.chkMemberNameTF = New RiverControl.rcCheckBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.chkOutReserveTF = New RiverControl.rcCheckBox()
        Me.lblSmtpHelp = New RiverControl.rcCommentLabel()
        Me.RcCommentLabel5 = New RiverControl.rcCommentLabel()
        Me.pnlOutReserve = New System.Windows.Forms.Panel()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txtReserveAgreement = New RiverControl.RiverTextBox()
        Me.RcCommentLabel7 = New RiverControl.rcCommentLabel()
        Me.RcCommentLabel1 = New RiverControl.rcCommentLabel()
        Me.btnHolidayList = New RiverControl.RiverButton()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.RcCommentLabel6 = New RiverControl.rcCommentLabel()
        Me.pnlCancelReason = New RiverControl.RiverPanel()
        Me.btnCancelReasonDown = New RiverControl.RiverButton()
        Me.btnCancelReasonUp = New RiverControl.RiverButton()
        Me.btnCancelReasonRemove = New RiverControl.RiverButton()
        Me.btnCancelReasonModify = New RiverControl.RiverButton()
        Me.lvCancelReason = New RiverControl.RiverLsitView()
        Me.ColumnHeader7 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader11 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.btnCancelReasonAdd = New RiverControl.RiverButton()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.RcCommentLabel9 = New RiverControl.rcCommentLabel()
        Me.chkReservePrePushTF = New RiverControl.rcCheckBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.chkReserve24hourTF = New RiverControl.rcSwitch()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.RcCommentLabel13 = New RiverControl.rcCommentLabel()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlReserveRoom.SuspendLayout()
        Me.pnlReserveType.SuspendLayout()
        Me.pnlReserveInfo.SuspendLayout()
        Me.pnlKiosk.SuspendLayout()
        Me.pnlReserveProduct.SuspendLayout()
        Me.pnlOutDetail.SuspendLayout()
        Me.pnlOutReserveNotify.SuspendLayout()
        Me.pnlReserveConfirm.SuspendLayout()
        Me.pnlReserveMember.SuspendLayout()
        Me.pnlOutReserve.SuspendLayout()
        Me.pnlCancelReason.SuspendLayout()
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
        Me.pnlMain.Controls.Add(Me.pnlOutReserve)
        Me.pnlMain.Controls.Add(Me.RcCommentLabel5)
        Me.pnlMain.Controls.Add(Me.chkOutReserveTF)
        Me.pnlMain.Controls.Add(Me.Label1)
        Me.pnlMain.Controls.Add(Me.Label30)
        Me.pnlMain.Controls.Add(Me.Label44)
        Me.pnlMain.Location = New System.Drawing.Point(208, 8)
        Me.pnlMain.Size = New System.Drawing.Size(696, 496)
        Me.pnlMain.TabIndex = 3
        Me.pnlMain.Visible = False
        '
        'Label57
        '
        Me.Label57.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label57.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label57.ForeColor = System.Drawing.Color.DimGray
        Me.Label57.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label57.Location = New System.Drawing.Point(8, 64)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(104, 24)
        Me.Label57.TabIndex = 19
        Me.Label57.Text = "예약 가능 요일"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkOutReserveSunTF
        '
        Me.chkOutReserveSunTF.BackColor = System.Drawing.Color.Transparent
        Me.chkOutReserveSunTF.Checked = False
        Me.chkOutReserveSunTF.EventEnabled = True
        Me.chkOutReserveSunTF.fnGetText = "일"
        Me.chkOutReserveSunTF.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkOutReserveSunTF.ForeColor = System.Drawing.Color.OrangeRed
        Me.chkOutReserveSunTF.Location = New System.Drawing.Point(120, 64)
        Me.chkOutReserveSunTF.Name = "chkOutReserveSunTF"
        Me.chkOutReserveSunTF.Size = New System.Drawing.Size(56, 24)
        Me.chkOutReserveSunTF.TabIndex = 20
        '
        'chkOutReserveMonTF
        '
        Me.chkOutReserveMonTF.BackColor = System.Drawing.Color.Transparent
        Me.chkOutReserveMonTF.Checked = True
        Me.chkOutReserveMonTF.EventEnabled = True
        Me.chkOutReserveMonTF.fnGetText = "월"
        Me.chkOutReserveMonTF.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkOutReserveMonTF.Location = New System.Drawing.Point(184, 64)
        Me.chkOutReserveMonTF.Name = "chkOutReserveMonTF"
        Me.chkOutReserveMonTF.Size = New System.Drawing.Size(56, 24)
        Me.chkOutReserveMonTF.TabIndex = 21
        '
        'chkOutReserveTueTF
        '
        Me.chkOutReserveTueTF.BackColor = System.Drawing.Color.Transparent
        Me.chkOutReserveTueTF.Checked = True
        Me.chkOutReserveTueTF.EventEnabled = True
        Me.chkOutReserveTueTF.fnGetText = "화"
        Me.chkOutReserveTueTF.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkOutReserveTueTF.Location = New System.Drawing.Point(248, 64)
        Me.chkOutReserveTueTF.Name = "chkOutReserveTueTF"
        Me.chkOutReserveTueTF.Size = New System.Drawing.Size(56, 24)
        Me.chkOutReserveTueTF.TabIndex = 22
        '
        'chkOutReserveWedTF
        '
        Me.chkOutReserveWedTF.BackColor = System.Drawing.Color.Transparent
        Me.chkOutReserveWedTF.Checked = True
        Me.chkOutReserveWedTF.EventEnabled = True
        Me.chkOutReserveWedTF.fnGetText = "수"
        Me.chkOutReserveWedTF.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkOutReserveWedTF.Location = New System.Drawing.Point(312, 64)
        Me.chkOutReserveWedTF.Name = "chkOutReserveWedTF"
        Me.chkOutReserveWedTF.Size = New System.Drawing.Size(56, 24)
        Me.chkOutReserveWedTF.TabIndex = 23
        '
        'chkOutReserveThuTF
        '
        Me.chkOutReserveThuTF.BackColor = System.Drawing.Color.Transparent
        Me.chkOutReserveThuTF.Checked = True
        Me.chkOutReserveThuTF.EventEnabled = True
        Me.chkOutReserveThuTF.fnGetText = "목"
        Me.chkOutReserveThuTF.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkOutReserveThuTF.Location = New System.Drawing.Point(376, 64)
        Me.chkOutReserveThuTF.Name = "chkOutReserveThuTF"
        Me.chkOutReserveThuTF.Size = New System.Drawing.Size(56, 24)
        Me.chkOutReserveThuTF.TabIndex = 24
        '
        'chkOutReserveFriTF
        '
        Me.chkOutReserveFriTF.BackColor = System.Drawing.Color.Transparent
        Me.chkOutReserveFriTF.Checked = True
        Me.chkOutReserveFriTF.EventEnabled = True
        Me.chkOutReserveFriTF.fnGetText = "금"
        Me.chkOutReserveFriTF.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkOutReserveFriTF.Location = New System.Drawing.Point(440, 64)
        Me.chkOutReserveFriTF.Name = "chkOutReserveFriTF"
        Me.chkOutReserveFriTF.Size = New System.Drawing.Size(56, 24)
        Me.chkOutReserveFriTF.TabIndex = 25
        '
        'chkOutReserveSatTF
        '
        Me.chkOutReserveSatTF.BackColor = System.Drawing.Color.Transparent
        Me.chkOutReserveSatTF.Checked = False
        Me.chkOutReserveSatTF.EventEnabled = True
        Me.chkOutReserveSatTF.fnGetText = "토"
        Me.chkOutReserveSatTF.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkOutReserveSatTF.ForeColor = System.Drawing.Color.DodgerBlue
        Me.chkOutReserveSatTF.Location = New System.Drawing.Point(504, 64)
        Me.chkOutReserveSatTF.Name = "chkOutReserveSatTF"
        Me.chkOutReserveSatTF.Size = New System.Drawing.Size(56, 24)
        Me.chkOutReserveSatTF.TabIndex = 26
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label3.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.DimGray
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(8, 96)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(104, 24)
        Me.Label3.TabIndex = 27
        Me.Label3.Text = "예약 가능 시간"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label32.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.DimGray
        Me.Label32.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label32.Location = New System.Drawing.Point(8, 128)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(104, 24)
        Me.Label32.TabIndex = 52
        Me.Label32.Text = "예약 가능 기간"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboMinuteGap
        '
        Me.cboMinuteGap.BackColor = System.Drawing.SystemColors.Window
        Me.cboMinuteGap.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboMinuteGap.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMinuteGap.fnSetDefaultTextColor = True
        Me.cboMinuteGap.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.cboMinuteGap.ItemHeight = 19
        Me.cboMinuteGap.Location = New System.Drawing.Point(120, 192)
        Me.cboMinuteGap.Name = "cboMinuteGap"
        Me.cboMinuteGap.Size = New System.Drawing.Size(232, 25)
        Me.cboMinuteGap.TabIndex = 7
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label12.ForeColor = System.Drawing.Color.DimGray
        Me.Label12.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label12.Location = New System.Drawing.Point(8, 256)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(104, 24)
        Me.Label12.TabIndex = 55
        Me.Label12.Text = "입력 항목"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkOutUseTypeTF
        '
        Me.chkOutUseTypeTF.BackColor = System.Drawing.Color.Transparent
        Me.chkOutUseTypeTF.Checked = False
        Me.chkOutUseTypeTF.EventEnabled = True
        Me.chkOutUseTypeTF.fnGetText = "유형"
        Me.chkOutUseTypeTF.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkOutUseTypeTF.Location = New System.Drawing.Point(120, 256)
        Me.chkOutUseTypeTF.Name = "chkOutUseTypeTF"
        Me.chkOutUseTypeTF.Size = New System.Drawing.Size(88, 24)
        Me.chkOutUseTypeTF.TabIndex = 56
        '
        'chkOutUseRoomTF
        '
        Me.chkOutUseRoomTF.BackColor = System.Drawing.Color.Transparent
        Me.chkOutUseRoomTF.Checked = False
        Me.chkOutUseRoomTF.EventEnabled = True
        Me.chkOutUseRoomTF.fnGetText = "호실"
        Me.chkOutUseRoomTF.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkOutUseRoomTF.Location = New System.Drawing.Point(120, 288)
        Me.chkOutUseRoomTF.Name = "chkOutUseRoomTF"
        Me.chkOutUseRoomTF.Size = New System.Drawing.Size(88, 24)
        Me.chkOutUseRoomTF.TabIndex = 57
        '
        'chkOutUseCountTF
        '
        Me.chkOutUseCountTF.BackColor = System.Drawing.Color.Transparent
        Me.chkOutUseCountTF.Checked = False
        Me.chkOutUseCountTF.EventEnabled = True
        Me.chkOutUseCountTF.fnGetText = "인원"
        Me.chkOutUseCountTF.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkOutUseCountTF.Location = New System.Drawing.Point(120, 320)
        Me.chkOutUseCountTF.Name = "chkOutUseCountTF"
        Me.chkOutUseCountTF.Size = New System.Drawing.Size(88, 24)
        Me.chkOutUseCountTF.TabIndex = 58
        '
        'chkOutUseUserTF
        '
        Me.chkOutUseUserTF.BackColor = System.Drawing.Color.Transparent
        Me.chkOutUseUserTF.Checked = False
        Me.chkOutUseUserTF.EventEnabled = True
        Me.chkOutUseUserTF.fnGetText = "담당자"
        Me.chkOutUseUserTF.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkOutUseUserTF.Location = New System.Drawing.Point(120, 352)
        Me.chkOutUseUserTF.Name = "chkOutUseUserTF"
        Me.chkOutUseUserTF.Size = New System.Drawing.Size(88, 24)
        Me.chkOutUseUserTF.TabIndex = 59
        '
        'chkOutUseProductTF
        '
        Me.chkOutUseProductTF.BackColor = System.Drawing.Color.Transparent
        Me.chkOutUseProductTF.Checked = False
        Me.chkOutUseProductTF.EventEnabled = True
        Me.chkOutUseProductTF.fnGetText = "상품"
        Me.chkOutUseProductTF.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkOutUseProductTF.Location = New System.Drawing.Point(120, 384)
        Me.chkOutUseProductTF.Name = "chkOutUseProductTF"
        Me.chkOutUseProductTF.Size = New System.Drawing.Size(88, 24)
        Me.chkOutUseProductTF.TabIndex = 60
        '
        'cboOutReserveLimit
        '
        Me.cboOutReserveLimit.BackColor = System.Drawing.SystemColors.Window
        Me.cboOutReserveLimit.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboOutReserveLimit.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboOutReserveLimit.fnSetDefaultTextColor = True
        Me.cboOutReserveLimit.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.cboOutReserveLimit.ItemHeight = 19
        Me.cboOutReserveLimit.Location = New System.Drawing.Point(120, 128)
        Me.cboOutReserveLimit.Name = "cboOutReserveLimit"
        Me.cboOutReserveLimit.Size = New System.Drawing.Size(112, 25)
        Me.cboOutReserveLimit.TabIndex = 53
        '
        'imgConfigType
        '
        Me.imgConfigType.ImageStream = CType(resources.GetObject("imgConfigType.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgConfigType.TransparentColor = System.Drawing.Color.Transparent
        Me.imgConfigType.Images.SetKeyName(0, "default_1arrow.png")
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
        'pnlReserveRoom
        '
        Me.pnlReserveRoom.Controls.Add(Me.btnReserveRoomDown)
        Me.pnlReserveRoom.Controls.Add(Me.btnReserveRoomUp)
        Me.pnlReserveRoom.Controls.Add(Me.btnReserveRoomRemove)
        Me.pnlReserveRoom.Controls.Add(Me.btnReserveRoomModify)
        Me.pnlReserveRoom.Controls.Add(Me.lvReserveRoom)
        Me.pnlReserveRoom.Controls.Add(Me.btnReserveRoomAdd)
        Me.pnlReserveRoom.Controls.Add(Me.Label7)
        Me.pnlReserveRoom.fnSetDiameter = 0
        Me.pnlReserveRoom.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.pnlReserveRoom.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.pnlReserveRoom.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.pnlReserveRoom.Location = New System.Drawing.Point(208, 8)
        Me.pnlReserveRoom.Name = "pnlReserveRoom"
        Me.pnlReserveRoom.Size = New System.Drawing.Size(696, 496)
        Me.pnlReserveRoom.TabIndex = 3
        '
        'btnReserveRoomDown
        '
        Me.btnReserveRoomDown.ForeColor = System.Drawing.Color.Black
        Me.btnReserveRoomDown.Image = My.Resources.Resources.arrow_down
        Me.btnReserveRoomDown.Location = New System.Drawing.Point(656, 464)
        Me.btnReserveRoomDown.Name = "btnReserveRoomDown"
        Me.btnReserveRoomDown.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Inside
        Me.btnReserveRoomDown.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnReserveRoomDown.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnReserveRoomDown.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnReserveRoomDown.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnReserveRoomDown.SetFocusMark = True
        Me.btnReserveRoomDown.SetImageXGap = 0
        Me.btnReserveRoomDown.SetImageYGap = 0
        Me.btnReserveRoomDown.SetLeftRounding = True
        Me.btnReserveRoomDown.SetOnOff = True
        Me.btnReserveRoomDown.SetRightRounding = True
        Me.btnReserveRoomDown.SetSubTextMode = False
        Me.btnReserveRoomDown.SetXGap = 0
        Me.btnReserveRoomDown.SetYGap = 0
        Me.btnReserveRoomDown.Size = New System.Drawing.Size(32, 24)
        Me.btnReserveRoomDown.TabIndex = 6
        Me.btnReserveRoomDown.Text = " "
        Me.btnReserveRoomDown.UseVisualStyleBackColor = True
        '
        'btnReserveRoomUp
        '
        Me.btnReserveRoomUp.ForeColor = System.Drawing.Color.Black
        Me.btnReserveRoomUp.Image = My.Resources.Resources.arrow_up
        Me.btnReserveRoomUp.Location = New System.Drawing.Point(616, 464)
        Me.btnReserveRoomUp.Name = "btnReserveRoomUp"
        Me.btnReserveRoomUp.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Inside
        Me.btnReserveRoomUp.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnReserveRoomUp.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnReserveRoomUp.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnReserveRoomUp.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnReserveRoomUp.SetFocusMark = True
        Me.btnReserveRoomUp.SetImageXGap = 0
        Me.btnReserveRoomUp.SetImageYGap = 0
        Me.btnReserveRoomUp.SetLeftRounding = True
        Me.btnReserveRoomUp.SetOnOff = True
        Me.btnReserveRoomUp.SetRightRounding = True
        Me.btnReserveRoomUp.SetSubTextMode = False
        Me.btnReserveRoomUp.SetXGap = 0
        Me.btnReserveRoomUp.SetYGap = 0
        Me.btnReserveRoomUp.Size = New System.Drawing.Size(32, 24)
        Me.btnReserveRoomUp.TabIndex = 5
        Me.btnReserveRoomUp.Text = " "
        Me.btnReserveRoomUp.UseVisualStyleBackColor = True
        '
        'btnReserveRoomRemove
        '
        Me.btnReserveRoomRemove.ForeColor = System.Drawing.Color.Black
        Me.btnReserveRoomRemove.Location = New System.Drawing.Point(200, 464)
        Me.btnReserveRoomRemove.Name = "btnReserveRoomRemove"
        Me.btnReserveRoomRemove.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Inside
        Me.btnReserveRoomRemove.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnReserveRoomRemove.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnReserveRoomRemove.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnReserveRoomRemove.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnReserveRoomRemove.SetFocusMark = True
        Me.btnReserveRoomRemove.SetImageXGap = 0
        Me.btnReserveRoomRemove.SetImageYGap = 0
        Me.btnReserveRoomRemove.SetLeftRounding = True
        Me.btnReserveRoomRemove.SetOnOff = True
        Me.btnReserveRoomRemove.SetRightRounding = True
        Me.btnReserveRoomRemove.SetSubTextMode = False
        Me.btnReserveRoomRemove.SetXGap = 0
        Me.btnReserveRoomRemove.SetYGap = 0
        Me.btnReserveRoomRemove.Size = New System.Drawing.Size(88, 24)
        Me.btnReserveRoomRemove.TabIndex = 4
        Me.btnReserveRoomRemove.Text = "삭제"
        Me.btnReserveRoomRemove.UseVisualStyleBackColor = True
        '
        'btnReserveRoomModify
        '
        Me.btnReserveRoomModify.ForeColor = System.Drawing.Color.Black
        Me.btnReserveRoomModify.Location = New System.Drawing.Point(104, 464)
        Me.btnReserveRoomModify.Name = "btnReserveRoomModify"
        Me.btnReserveRoomModify.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Inside
        Me.btnReserveRoomModify.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnReserveRoomModify.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnReserveRoomModify.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnReserveRoomModify.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnReserveRoomModify.SetFocusMark = True
        Me.btnReserveRoomModify.SetImageXGap = 0
        Me.btnReserveRoomModify.SetImageYGap = 0
        Me.btnReserveRoomModify.SetLeftRounding = True
        Me.btnReserveRoomModify.SetOnOff = True
        Me.btnReserveRoomModify.SetRightRounding = True
        Me.btnReserveRoomModify.SetSubTextMode = False
        Me.btnReserveRoomModify.SetXGap = 0
        Me.btnReserveRoomModify.SetYGap = 0
        Me.btnReserveRoomModify.Size = New System.Drawing.Size(88, 24)
        Me.btnReserveRoomModify.TabIndex = 3
        Me.btnReserveRoomModify.Text = "수정"
        Me.btnReserveRoomModify.UseVisualStyleBackColor = True
        '
        'lvReserveRoom
        '
        Me.lvReserveRoom.AllowColumnReorder = True
        Me.lvReserveRoom.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lvReserveRoom.AutoNoResult = False
        Me.lvReserveRoom.AutoSort = True
        Me.lvReserveRoom.AutoSortEndUpdate = True
        Me.lvReserveRoom.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader10, Me.ColumnHeader6})
        Me.lvReserveRoom.fnSetColumnSizeSaveTF = True
        Me.lvReserveRoom.fnSetCopyTF = True
        Me.lvReserveRoom.fnSetDelTF = True
        Me.lvReserveRoom.fnUseFilterTF = False
        Me.lvReserveRoom.FullRowSelect = True
        Me.lvReserveRoom.GridLines = True
        Me.lvReserveRoom.HideSelection = False
        Me.lvReserveRoom.Location = New System.Drawing.Point(8, 40)
        Me.lvReserveRoom.MultiSelect = False
        Me.lvReserveRoom.Name = "lvReserveRoom"
        Me.lvReserveRoom.Size = New System.Drawing.Size(680, 416)
        Me.lvReserveRoom.TabIndex = 1
        Me.lvReserveRoom.UseCompatibleStateImageBehavior = False
        Me.lvReserveRoom.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader10
        '
        Me.ColumnHeader10.Text = "방이름"
        Me.ColumnHeader10.Width = 150
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "비밀번호"
        Me.ColumnHeader6.Width = 100
        '
        'btnReserveRoomAdd
        '
        Me.btnReserveRoomAdd.ForeColor = System.Drawing.Color.Black
        Me.btnReserveRoomAdd.Location = New System.Drawing.Point(8, 464)
        Me.btnReserveRoomAdd.Name = "btnReserveRoomAdd"
        Me.btnReserveRoomAdd.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Inside
        Me.btnReserveRoomAdd.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnReserveRoomAdd.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnReserveRoomAdd.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnReserveRoomAdd.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnReserveRoomAdd.SetFocusMark = True
        Me.btnReserveRoomAdd.SetImageXGap = 0
        Me.btnReserveRoomAdd.SetImageYGap = 0
        Me.btnReserveRoomAdd.SetLeftRounding = True
        Me.btnReserveRoomAdd.SetOnOff = True
        Me.btnReserveRoomAdd.SetRightRounding = True
        Me.btnReserveRoomAdd.SetSubTextMode = False
        Me.btnReserveRoomAdd.SetXGap = 0
        Me.btnReserveRoomAdd.SetYGap = 0
        Me.btnReserveRoomAdd.Size = New System.Drawing.Size(88, 24)
        Me.btnReserveRoomAdd.TabIndex = 2
        Me.btnReserveRoomAdd.Text = "등록"
        Me.btnReserveRoomAdd.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label7.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label7.Location = New System.Drawing.Point(8, 8)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(568, 23)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "예약 호실 설정"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlReserveType
        '
        Me.pnlReserveType.Controls.Add(Me.btnReserveTypeDown)
        Me.pnlReserveType.Controls.Add(Me.btnReserveTypeUp)
        Me.pnlReserveType.Controls.Add(Me.btnReserveTypeRemove)
        Me.pnlReserveType.Controls.Add(Me.btnReserveTypeMofidy)
        Me.pnlReserveType.Controls.Add(Me.lvReserveType)
        Me.pnlReserveType.Controls.Add(Me.btnReserveTypeAdd)
        Me.pnlReserveType.Controls.Add(Me.Label6)
        Me.pnlReserveType.fnSetDiameter = 0
        Me.pnlReserveType.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.pnlReserveType.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.pnlReserveType.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.pnlReserveType.Location = New System.Drawing.Point(208, 8)
        Me.pnlReserveType.Name = "pnlReserveType"
        Me.pnlReserveType.Size = New System.Drawing.Size(696, 496)
        Me.pnlReserveType.TabIndex = 3
        '
        'btnReserveTypeDown
        '
        Me.btnReserveTypeDown.ForeColor = System.Drawing.Color.Black
        Me.btnReserveTypeDown.Image = My.Resources.Resources.arrow_down
        Me.btnReserveTypeDown.Location = New System.Drawing.Point(656, 464)
        Me.btnReserveTypeDown.Name = "btnReserveTypeDown"
        Me.btnReserveTypeDown.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Inside
        Me.btnReserveTypeDown.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnReserveTypeDown.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnReserveTypeDown.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnReserveTypeDown.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnReserveTypeDown.SetFocusMark = True
        Me.btnReserveTypeDown.SetImageXGap = 0
        Me.btnReserveTypeDown.SetImageYGap = 0
        Me.btnReserveTypeDown.SetLeftRounding = True
        Me.btnReserveTypeDown.SetOnOff = True
        Me.btnReserveTypeDown.SetRightRounding = True
        Me.btnReserveTypeDown.SetSubTextMode = False
        Me.btnReserveTypeDown.SetXGap = 0
        Me.btnReserveTypeDown.SetYGap = 0
        Me.btnReserveTypeDown.Size = New System.Drawing.Size(32, 24)
        Me.btnReserveTypeDown.TabIndex = 6
        Me.btnReserveTypeDown.Text = " "
        Me.btnReserveTypeDown.UseVisualStyleBackColor = True
        '
        'btnReserveTypeUp
        '
        Me.btnReserveTypeUp.ForeColor = System.Drawing.Color.Black
        Me.btnReserveTypeUp.Image = My.Resources.Resources.arrow_up
        Me.btnReserveTypeUp.Location = New System.Drawing.Point(616, 464)
        Me.btnReserveTypeUp.Name = "btnReserveTypeUp"
        Me.btnReserveTypeUp.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Inside
        Me.btnReserveTypeUp.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnReserveTypeUp.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnReserveTypeUp.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnReserveTypeUp.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnReserveTypeUp.SetFocusMark = True
        Me.btnReserveTypeUp.SetImageXGap = 0
        Me.btnReserveTypeUp.SetImageYGap = 0
        Me.btnReserveTypeUp.SetLeftRounding = True
        Me.btnReserveTypeUp.SetOnOff = True
        Me.btnReserveTypeUp.SetRightRounding = True
        Me.btnReserveTypeUp.SetSubTextMode = False
        Me.btnReserveTypeUp.SetXGap = 0
        Me.btnReserveTypeUp.SetYGap = 0
        Me.btnReserveTypeUp.Size = New System.Drawing.Size(32, 24)
        Me.btnReserveTypeUp.TabIndex = 5
        Me.btnReserveTypeUp.Text = " "
        Me.btnReserveTypeUp.UseVisualStyleBackColor = True
        '
        'btnReserveTypeRemove
        '
        Me.btnReserveTypeRemove.ForeColor = System.Drawing.Color.Black
        Me.btnReserveTypeRemove.Location = New System.Drawing.Point(200, 464)
        Me.btnReserveTypeRemove.Name = "btnReserveTypeRemove"
        Me.btnReserveTypeRemove.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Inside
        Me.btnReserveTypeRemove.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnReserveTypeRemove.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnReserveTypeRemove.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnReserveTypeRemove.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnReserveTypeRemove.SetFocusMark = True
        Me.btnReserveTypeRemove.SetImageXGap = 0
        Me.btnReserveTypeRemove.SetImageYGap = 0
        Me.btnReserveTypeRemove.SetLeftRounding = True
        Me.btnReserveTypeRemove.SetOnOff = True
        Me.btnReserveTypeRemove.SetRightRounding = True
        Me.btnReserveTypeRemove.SetSubTextMode = False
        Me.btnReserveTypeRemove.SetXGap = 0
        Me.btnReserveTypeRemove.SetYGap = 0
        Me.btnReserveTypeRemove.Size = New System.Drawing.Size(88, 24)
        Me.btnReserveTypeRemove.TabIndex = 4
        Me.btnReserveTypeRemove.Text = "삭제"
        Me.btnReserveTypeRemove.UseVisualStyleBackColor = True
        '
        'btnReserveTypeMofidy
        '
        Me.btnReserveTypeMofidy.ForeColor = System.Drawing.Color.Black
        Me.btnReserveTypeMofidy.Location = New System.Drawing.Point(104, 464)
        Me.btnReserveTypeMofidy.Name = "btnReserveTypeMofidy"
        Me.btnReserveTypeMofidy.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Inside
        Me.btnReserveTypeMofidy.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnReserveTypeMofidy.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnReserveTypeMofidy.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnReserveTypeMofidy.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnReserveTypeMofidy.SetFocusMark = True
        Me.btnReserveTypeMofidy.SetImageXGap = 0
        Me.btnReserveTypeMofidy.SetImageYGap = 0
        Me.btnReserveTypeMofidy.SetLeftRounding = True
        Me.btnReserveTypeMofidy.SetOnOff = True
        Me.btnReserveTypeMofidy.SetRightRounding = True
        Me.btnReserveTypeMofidy.SetSubTextMode = False
        Me.btnReserveTypeMofidy.SetXGap = 0
        Me.btnReserveTypeMofidy.SetYGap = 0
        Me.btnReserveTypeMofidy.Size = New System.Drawing.Size(88, 24)
        Me.btnReserveTypeMofidy.TabIndex = 3
        Me.btnReserveTypeMofidy.Text = "수정"
        Me.btnReserveTypeMofidy.UseVisualStyleBackColor = True
        '
        'lvReserveType
        '
        Me.lvReserveType.AllowColumnReorder = True
        Me.lvReserveType.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lvReserveType.AutoNoResult = False
        Me.lvReserveType.AutoSort = True
        Me.lvReserveType.AutoSortEndUpdate = True
        Me.lvReserveType.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader8, Me.ColumnHeader9})
        Me.lvReserveType.fnSetColumnSizeSaveTF = True
        Me.lvReserveType.fnSetCopyTF = True
        Me.lvReserveType.fnSetDelTF = True
        Me.lvReserveType.fnUseFilterTF = False
        Me.lvReserveType.FullRowSelect = True
        Me.lvReserveType.GridLines = True
        Me.lvReserveType.HideSelection = False
        Me.lvReserveType.Location = New System.Drawing.Point(8, 40)
        Me.lvReserveType.MultiSelect = False
        Me.lvReserveType.Name = "lvReserveType"
        Me.lvReserveType.Size = New System.Drawing.Size(680, 416)
        Me.lvReserveType.TabIndex = 1
        Me.lvReserveType.UseCompatibleStateImageBehavior = False
        Me.lvReserveType.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Text = "예약유형명"
        Me.ColumnHeader8.Width = 150
        '
        'ColumnHeader9
        '
        Me.ColumnHeader9.Text = "배경색"
        Me.ColumnHeader9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader9.Width = 100
        '
        'btnReserveTypeAdd
        '
        Me.btnReserveTypeAdd.ForeColor = System.Drawing.Color.Black
        Me.btnReserveTypeAdd.Location = New System.Drawing.Point(8, 464)
        Me.btnReserveTypeAdd.Name = "btnReserveTypeAdd"
        Me.btnReserveTypeAdd.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Inside
        Me.btnReserveTypeAdd.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnReserveTypeAdd.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnReserveTypeAdd.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnReserveTypeAdd.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnReserveTypeAdd.SetFocusMark = True
        Me.btnReserveTypeAdd.SetImageXGap = 0
        Me.btnReserveTypeAdd.SetImageYGap = 0
        Me.btnReserveTypeAdd.SetLeftRounding = True
        Me.btnReserveTypeAdd.SetOnOff = True
        Me.btnReserveTypeAdd.SetRightRounding = True
        Me.btnReserveTypeAdd.SetSubTextMode = False
        Me.btnReserveTypeAdd.SetXGap = 0
        Me.btnReserveTypeAdd.SetYGap = 0
        Me.btnReserveTypeAdd.Size = New System.Drawing.Size(88, 24)
        Me.btnReserveTypeAdd.TabIndex = 2
        Me.btnReserveTypeAdd.Text = "등록"
        Me.btnReserveTypeAdd.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label6.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label6.Location = New System.Drawing.Point(8, 8)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(568, 23)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "예약 유형 설정"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlReserveInfo
        '
        Me.pnlReserveInfo.Controls.Add(Me.RcCommentLabel13)
        Me.pnlReserveInfo.Controls.Add(Me.chkReserve24hourTF)
        Me.pnlReserveInfo.Controls.Add(Me.Label41)
        Me.pnlReserveInfo.Controls.Add(Me.RcCommentLabel2)
        Me.pnlReserveInfo.Controls.Add(Me.Label61)
        Me.pnlReserveInfo.Controls.Add(Me.cboReserveCalendarView)
        Me.pnlReserveInfo.Controls.Add(Me.RcCommentLabel11)
        Me.pnlReserveInfo.Controls.Add(Me.RcCommentLabel10)
        Me.pnlReserveInfo.Controls.Add(Me.Label64)
        Me.pnlReserveInfo.Controls.Add(Me.cboBizHourEnd)
        Me.pnlReserveInfo.Controls.Add(Me.cboMinuteGap)
        Me.pnlReserveInfo.Controls.Add(Me.Label9)
        Me.pnlReserveInfo.Controls.Add(Me.Label10)
        Me.pnlReserveInfo.Controls.Add(Me.chkEndTimeTF)
        Me.pnlReserveInfo.Controls.Add(Me.Label38)
        Me.pnlReserveInfo.Controls.Add(Me.cboBizHourStart)
        Me.pnlReserveInfo.Controls.Add(Me.Label8)
        Me.pnlReserveInfo.Controls.Add(Me.Label5)
        Me.pnlReserveInfo.fnSetDiameter = 0
        Me.pnlReserveInfo.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.pnlReserveInfo.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
    End Sub
End Class
