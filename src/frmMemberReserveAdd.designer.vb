Partial Class frmMemberReserveAdd
    Inherits RenriLia.frm00ShowDialog

    '참고: 다음 프로시저는 Windows Form 디자이너에 필요합니다.
    '수정하려면 Windows Form 디자이너를 사용하십시오.  
    '코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMemberReserveAdd))
        Me.dtpReserveDate = New System.Windows.Forms.DateTimePicker()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtGuestCount = New RiverControl.RiverTextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtReserveMoney = New RiverControl.RiverTextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtEtcMemo = New RiverControl.RiverTextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblFormTitle = New System.Windows.Forms.Label()
        Me.cboReserveUserName = New RiverControl.RiverCombo()
        Me.lblUserName = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.rsModal = New RiverControl.rcSwitch()
        Me.lblReserveTimeTindle = New System.Windows.Forms.Label()
        Me.btnDupliCheck = New RiverControl.RiverButton()
        Me.btnSaveContinue = New RiverControl.RiverButton()
        Me.cboReserveType = New RiverControl.RiverCombo()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.cboReserveRoom = New RiverControl.RiverCombo()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.RiverPanel4 = New RiverControl.RiverPanel()
        Me.lblBookingList = New RiverControl.rcCommentLabel()
        Me.lvReserveRoom = New RiverControl.RiverLsitView()
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chRoom = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chUserName = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.txtReserveStatus = New System.Windows.Forms.Label()
        Me.UcSideMemberInfo1 = New RenriLia.ucSideMemberInfo()
        Me.txtModalMsg = New RiverControl.rcCommentLabel()
        Me.btnDateNext = New RiverControl.RiverButton()
        Me.btnDatePrev = New RiverControl.RiverButton()
        Me.btnDateTommorrow = New RiverControl.RiverButton()
        Me.btnDateToday = New RiverControl.RiverButton()
        Me.lbReserveTimeMinute = New System.Windows.Forms.ListBox()
        Me.lbReserveTimeHour = New System.Windows.Forms.ListBox()
        Me.lbReserveEndMinute = New System.Windows.Forms.ListBox()
        Me.lbReserveEndHour = New System.Windows.Forms.ListBox()
        Me.btnAdultMinus = New RiverControl.RiverButton()
        Me.btnAdultPlus = New RiverControl.RiverButton()
        Me.btnAdult4 = New RiverControl.RiverButton()
        Me.btnAdult3 = New RiverControl.RiverButton()
        Me.btnAdult2 = New RiverControl.RiverButton()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtRequestMent = New RiverControl.RiverTextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtReserveProduct = New RiverControl.RiverTextBox()
        Me.btnProductSelect = New RiverControl.RiverButton()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.chkSmsNotifyTF = New RiverControl.rcCheckBox()
        Me.btnPrintForm = New RiverControl.RiverButton()
        Me.btnReserveStatus1 = New RiverControl.RiverButton()
        Me.btnReserveStatus2 = New RiverControl.RiverButton()
        Me.btnReserveStatus4 = New RiverControl.RiverButton()
        Me.btnReserveStatus5 = New RiverControl.RiverButton()
        Me.btnDate3 = New RiverControl.RiverButton()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txtReserveTransaction = New RiverControl.RiverTextBox()
        Me.btnTransactionDetail = New RiverControl.RiverButton()
        Me.UcMemberAdd1 = New RenriLia.ucMemberAdd()
        Me.cboShopKey = New RiverControl.RiverCombo()
        Me.lblShopKey = New System.Windows.Forms.Label()
        Me.btnWorkLog = New RiverControl.RiverButton()
        Me.RiverPanel1 = New RiverControl.RiverPanel()
        Me.btnShowAgreement = New RiverControl.RiverButton()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.btnSaveLoop = New RiverControl.RiverButton()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RiverPanel4.SuspendLayout()
        Me.RiverPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(1040, 680)
        Me.btnCancel.TabIndex = 6
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(928, 680)
        Me.btnOk.TabIndex = 5
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.cboShopKey)
        Me.pnlMain.Controls.Add(Me.lblShopKey)
        Me.pnlMain.Controls.Add(Me.btnTransactionDetail)
        Me.pnlMain.Controls.Add(Me.txtReserveTransaction)
        Me.pnlMain.Controls.Add(Me.Label17)
        Me.pnlMain.Controls.Add(Me.btnDate3)
        Me.pnlMain.Controls.Add(Me.btnReserveStatus5)
        Me.pnlMain.Controls.Add(Me.btnReserveStatus4)
        Me.pnlMain.Controls.Add(Me.btnReserveStatus2)
        Me.pnlMain.Controls.Add(Me.btnReserveStatus1)
        Me.pnlMain.Controls.Add(Me.chkSmsNotifyTF)
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Controls.Add(Me.Label9)
        Me.pnlMain.Controls.Add(Me.btnProductSelect)
        Me.pnlMain.Controls.Add(Me.txtReserveProduct)
        Me.pnlMain.Controls.Add(Me.txtRequestMent)
        Me.pnlMain.Controls.Add(Me.Label8)
        Me.pnlMain.Controls.Add(Me.Label5)
        Me.pnlMain.Controls.Add(Me.btnAdultMinus)
        Me.pnlMain.Controls.Add(Me.btnAdultPlus)
        Me.pnlMain.Controls.Add(Me.btnAdult4)
        Me.pnlMain.Controls.Add(Me.btnAdult3)
        Me.pnlMain.Controls.Add(Me.btnAdult2)
        Me.pnlMain.Controls.Add(Me.lbReserveEndMinute)
        Me.pnlMain.Controls.Add(Me.lbReserveEndHour)
        Me.pnlMain.Controls.Add(Me.lbReserveTimeMinute)
        Me.pnlMain.Controls.Add(Me.lbReserveTimeHour)
        Me.pnlMain.Controls.Add(Me.btnDateNext)
        Me.pnlMain.Controls.Add(Me.btnDatePrev)
        Me.pnlMain.Controls.Add(Me.btnDateTommorrow)
        Me.pnlMain.Controls.Add(Me.btnDateToday)
        Me.pnlMain.Controls.Add(Me.cboReserveRoom)
        Me.pnlMain.Controls.Add(Me.Label12)
        Me.pnlMain.Controls.Add(Me.lblReserveTimeTindle)
        Me.pnlMain.Controls.Add(Me.cboReserveType)
        Me.pnlMain.Controls.Add(Me.Label10)
        Me.pnlMain.Controls.Add(Me.btnDupliCheck)
        Me.pnlMain.Controls.Add(Me.Label7)
        Me.pnlMain.Controls.Add(Me.Label19)
        Me.pnlMain.Controls.Add(Me.cboReserveUserName)
        Me.pnlMain.Controls.Add(Me.lblUserName)
        Me.pnlMain.Controls.Add(Me.lblFormTitle)
        Me.pnlMain.Controls.Add(Me.txtEtcMemo)
        Me.pnlMain.Controls.Add(Me.Label2)
        Me.pnlMain.Controls.Add(Me.txtReserveMoney)
        Me.pnlMain.Controls.Add(Me.Label1)
        Me.pnlMain.Controls.Add(Me.txtGuestCount)
        Me.pnlMain.Controls.Add(Me.Label3)
        Me.pnlMain.Controls.Add(Me.dtpReserveDate)
        Me.pnlMain.Controls.Add(Me.Label6)
        Me.pnlMain.Location = New System.Drawing.Point(248, 8)
        Me.pnlMain.Size = New System.Drawing.Size(520, 664)
        Me.pnlMain.TabIndex = 1
        '
        'dtpReserveDate
        '
        Me.dtpReserveDate.CustomFormat = "yyyy-MM-dd"
        Me.dtpReserveDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpReserveDate.Location = New System.Drawing.Point(120, 104)
        Me.dtpReserveDate.Name = "dtpReserveDate"
        Me.dtpReserveDate.Size = New System.Drawing.Size(144, 25)
        Me.dtpReserveDate.TabIndex = 9
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label6.ForeColor = System.Drawing.Color.DimGray
        Me.Label6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label6.Location = New System.Drawing.Point(8, 104)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(104, 24)
        Me.Label6.TabIndex = 8
        Me.Label6.Text = "예약 일자"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtGuestCount
        '
        Me.txtGuestCount.BackColor = System.Drawing.Color.White
        Me.txtGuestCount.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtGuestCount.ForeColor = System.Drawing.Color.Black
        Me.txtGuestCount.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtGuestCount.Location = New System.Drawing.Point(120, 360)
        Me.txtGuestCount.MaxLength = 10
        Me.txtGuestCount.Name = "txtGuestCount"
        Me.txtGuestCount.SetBackColor = System.Drawing.Color.White
        Me.txtGuestCount.SetBackColorChange = True
        Me.txtGuestCount.SetEnterToTabTF = False
        Me.txtGuestCount.SetForeColor = System.Drawing.Color.Black
        Me.txtGuestCount.SetInputAutoComma = True
        Me.txtGuestCount.SetInputDecimalPoint = False
        Me.txtGuestCount.SetInputMinus = False
        Me.txtGuestCount.SetInputNumber = True
        Me.txtGuestCount.SetInputPlus = False
        Me.txtGuestCount.Size = New System.Drawing.Size(144, 25)
        Me.txtGuestCount.TabIndex = 24
        Me.txtGuestCount.Text = "0"
        Me.txtGuestCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtGuestCount.TextDefault = ""
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label3.ForeColor = System.Drawing.Color.DimGray
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(8, 360)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(104, 24)
        Me.Label3.TabIndex = 23
        Me.Label3.Text = "인원"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtReserveMoney
        '
        Me.txtReserveMoney.BackColor = System.Drawing.Color.White
        Me.txtReserveMoney.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtReserveMoney.ForeColor = System.Drawing.Color.Black
        Me.txtReserveMoney.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtReserveMoney.Location = New System.Drawing.Point(120, 392)
        Me.txtReserveMoney.MaxLength = 10
        Me.txtReserveMoney.Name = "txtReserveMoney"
        Me.txtReserveMoney.SetBackColor = System.Drawing.Color.White
        Me.txtReserveMoney.SetBackColorChange = True
        Me.txtReserveMoney.SetEnterToTabTF = False
        Me.txtReserveMoney.SetForeColor = System.Drawing.Color.Black
        Me.txtReserveMoney.SetInputAutoComma = True
        Me.txtReserveMoney.SetInputDecimalPoint = False
        Me.txtReserveMoney.SetInputMinus = False
        Me.txtReserveMoney.SetInputNumber = True
        Me.txtReserveMoney.SetInputPlus = False
        Me.txtReserveMoney.Size = New System.Drawing.Size(144, 25)
        Me.txtReserveMoney.TabIndex = 31
        Me.txtReserveMoney.Text = "0"
        Me.txtReserveMoney.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtReserveMoney.TextDefault = ""
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(8, 392)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 24)
        Me.Label1.TabIndex = 30
        Me.Label1.Text = "예약금"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtEtcMemo
        '
        Me.txtEtcMemo.AcceptsReturn = True
        Me.txtEtcMemo.BackColor = System.Drawing.Color.White
        Me.txtEtcMemo.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtEtcMemo.ForeColor = System.Drawing.Color.Black
        Me.txtEtcMemo.Location = New System.Drawing.Point(120, 553)
        Me.txtEtcMemo.MaxLength = 500
        Me.txtEtcMemo.Multiline = True
        Me.txtEtcMemo.Name = "txtEtcMemo"
        Me.txtEtcMemo.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtEtcMemo.SetBackColor = System.Drawing.Color.White
        Me.txtEtcMemo.SetBackColorChange = True
        Me.txtEtcMemo.SetEnterToTabTF = False
        Me.txtEtcMemo.SetForeColor = System.Drawing.Color.Black
        Me.txtEtcMemo.SetInputAutoComma = True
        Me.txtEtcMemo.SetInputDecimalPoint = False
        Me.txtEtcMemo.SetInputMinus = False
        Me.txtEtcMemo.SetInputNumber = False
        Me.txtEtcMemo.SetInputPlus = False
        Me.txtEtcMemo.Size = New System.Drawing.Size(392, 71)
        Me.txtEtcMemo.TabIndex = 45
        Me.txtEtcMemo.TextDefault = ""
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.ForeColor = System.Drawing.Color.DimGray
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Location = New System.Drawing.Point(8, 552)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(104, 24)
        Me.Label2.TabIndex = 44
        Me.Label2.Text = "기타 메모"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblFormTitle
        '
        Me.lblFormTitle.BackColor = System.Drawing.Color.Transparent
        Me.lblFormTitle.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.lblFormTitle.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblFormTitle.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFormTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblFormTitle.Name = "lblFormTitle"
        Me.lblFormTitle.Size = New System.Drawing.Size(504, 23)
        Me.lblFormTitle.TabIndex = 0
        Me.lblFormTitle.Text = "예약 등록"
        Me.lblFormTitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboReserveUserName
        '
        Me.cboReserveUserName.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboReserveUserName.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboReserveUserName.fnSetDefaultTextColor = True
        Me.cboReserveUserName.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboReserveUserName.ItemHeight = 19
        Me.cboReserveUserName.Location = New System.Drawing.Point(120, 424)
        Me.cboReserveUserName.Name = "cboReserveUserName"
        Me.cboReserveUserName.Size = New System.Drawing.Size(144, 25)
        Me.cboReserveUserName.TabIndex = 34
        '
        'lblUserName
        '
        Me.lblUserName.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblUserName.ForeColor = System.Drawing.Color.DimGray
        Me.lblUserName.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblUserName.Location = New System.Drawing.Point(8, 424)
        Me.lblUserName.Name = "lblUserName"
        Me.lblUserName.Size = New System.Drawing.Size(104, 24)
        Me.lblUserName.TabIndex = 33
        Me.lblUserName.Text = "담당자"
        Me.lblUserName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label19.ForeColor = System.Drawing.Color.DimGray
        Me.Label19.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label19.Location = New System.Drawing.Point(8, 136)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(104, 24)
        Me.Label19.TabIndex = 15
        Me.Label19.Text = "시간"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.ForeColor = System.Drawing.Color.DimGray
        Me.Label7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label7.Location = New System.Drawing.Point(264, 393)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(104, 23)
        Me.Label7.TabIndex = 32
        Me.Label7.Text = "원"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'rsModal
        '
        Me.rsModal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.rsModal.BackColor = System.Drawing.Color.Transparent
        Me.rsModal.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.rsModal.Checked = True
        Me.rsModal.fn3rdStatus = False
        Me.rsModal.fnChecked = True
        Me.rsModal.fnSelected = RiverControl.rcSwitch.enSelect.OnStatus
        Me.rsModal.fnSet3rdText = "Center"
        Me.rsModal.fnSet3rdValue = "1"
        Me.rsModal.fnSetOffText = "해제"
        Me.rsModal.fnSetOffValue = "2"
        Me.rsModal.fnSetOnText = "고정"
        Me.rsModal.fnSetOnValue = "0"
        Me.rsModal.Location = New System.Drawing.Point(8, 684)
        Me.rsModal.Name = "rsModal"
        Me.rsModal.Selected = RiverControl.rcSwitch.enSelect.OnStatus
        Me.rsModal.Size = New System.Drawing.Size(80, 24)
        Me.rsModal.TabIndex = 7
        '
        'lblReserveTimeTindle
        '
        Me.lblReserveTimeTindle.BackColor = System.Drawing.Color.Transparent
        Me.lblReserveTimeTindle.ForeColor = System.Drawing.Color.DimGray
        Me.lblReserveTimeTindle.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblReserveTimeTindle.Location = New System.Drawing.Point(272, 136)
        Me.lblReserveTimeTindle.Name = "lblReserveTimeTindle"
        Me.lblReserveTimeTindle.Size = New System.Drawing.Size(32, 23)
        Me.lblReserveTimeTindle.TabIndex = 18
        Me.lblReserveTimeTindle.Text = "~"
        Me.lblReserveTimeTindle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnDupliCheck
        '
        Me.btnDupliCheck.BackColor = System.Drawing.Color.White
        Me.btnDupliCheck.ForeColor = System.Drawing.Color.Black
        Me.btnDupliCheck.Location = New System.Drawing.Point(272, 424)
        Me.btnDupliCheck.Name = "btnDupliCheck"
        Me.btnDupliCheck.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Violet_Blue_Round
        Me.btnDupliCheck.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnDupliCheck.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnDupliCheck.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnDupliCheck.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnDupliCheck.SetFocusMark = True
        Me.btnDupliCheck.SetImageXGap = 0
        Me.btnDupliCheck.SetImageYGap = 0
        Me.btnDupliCheck.SetLeftRounding = True
        Me.btnDupliCheck.SetOnOff = True
        Me.btnDupliCheck.SetRightRounding = True
        Me.btnDupliCheck.SetSubTextMode = False
        Me.btnDupliCheck.SetXGap = 0
        Me.btnDupliCheck.SetYGap = 0
        Me.btnDupliCheck.Size = New System.Drawing.Size(80, 24)
        Me.btnDupliCheck.TabIndex = 35
        Me.btnDupliCheck.Text = "중복 확인"
        Me.btnDupliCheck.UseVisualStyleBackColor = False
        '
        'btnSaveContinue
        '
        Me.btnSaveContinue.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSaveContinue.BackColor = System.Drawing.Color.White
        Me.btnSaveContinue.ForeColor = System.Drawing.Color.White
        Me.btnSaveContinue.Location = New System.Drawing.Point(704, 680)
        Me.btnSaveContinue.Name = "btnSaveContinue"
        Me.btnSaveContinue.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.BlueMonoToneSquare
        Me.btnSaveContinue.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnSaveContinue.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnSaveContinue.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnSaveContinue.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnSaveContinue.SetFocusMark = True
        Me.btnSaveContinue.SetImageXGap = 0
        Me.btnSaveContinue.SetImageYGap = 0
        Me.btnSaveContinue.SetLeftRounding = True
        Me.btnSaveContinue.SetOnOff = True
        Me.btnSaveContinue.SetRightRounding = True
        Me.btnSaveContinue.SetSubTextMode = False
        Me.btnSaveContinue.SetXGap = 0
        Me.btnSaveContinue.SetYGap = 0
        Me.btnSaveContinue.Size = New System.Drawing.Size(104, 32)
        Me.btnSaveContinue.TabIndex = 4
        Me.btnSaveContinue.Text = "계속 등록"
        Me.btnSaveContinue.UseVisualStyleBackColor = False
        '
        'cboReserveType
        '
        Me.cboReserveType.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboReserveType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboReserveType.fnSetDefaultTextColor = True
        Me.cboReserveType.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboReserveType.ItemHeight = 19
        Me.cboReserveType.Location = New System.Drawing.Point(120, 72)
        Me.cboReserveType.Name = "cboReserveType"
        Me.cboReserveType.Size = New System.Drawing.Size(144, 25)
        Me.cboReserveType.TabIndex = 7
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label10.ForeColor = System.Drawing.Color.DimGray
        Me.Label10.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label10.Location = New System.Drawing.Point(8, 72)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(104, 24)
        Me.Label10.TabIndex = 6
        Me.Label10.Text = "예약 유형"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboReserveRoom
        '
        Me.cboReserveRoom.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboReserveRoom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboReserveRoom.fnSetDefaultTextColor = True
        Me.cboReserveRoom.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboReserveRoom.ItemHeight = 19
        Me.cboReserveRoom.Location = New System.Drawing.Point(120, 328)
        Me.cboReserveRoom.Name = "cboReserveRoom"
        Me.cboReserveRoom.Size = New System.Drawing.Size(144, 25)
        Me.cboReserveRoom.TabIndex = 22
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label12.ForeColor = System.Drawing.Color.DimGray
        Me.Label12.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label12.Location = New System.Drawing.Point(8, 328)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(104, 24)
        Me.Label12.TabIndex = 21
        Me.Label12.Text = "호실"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RiverPanel4
        '
        Me.RiverPanel4.Controls.Add(Me.lblBookingList)
        Me.RiverPanel4.Controls.Add(Me.lvReserveRoom)
        Me.RiverPanel4.Controls.Add(Me.txtReserveStatus)
        Me.RiverPanel4.fnSetDiameter = 0
        Me.RiverPanel4.fnSetGradientColor = System.Drawing.Color.Honeydew
        Me.RiverPanel4.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.RiverPanel4.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.RiverPanel4.Location = New System.Drawing.Point(776, 8)
        Me.RiverPanel4.Name = "RiverPanel4"
        Me.RiverPanel4.Size = New System.Drawing.Size(368, 568)
        Me.RiverPanel4.TabIndex = 2
        '
        'lblBookingList
        '
        Me.lblBookingList.BackColor = System.Drawing.Color.Transparent
        Me.lblBookingList.fnSetText = "8월 30일 예약 현황입니다."
        Me.lblBookingList.Location = New System.Drawing.Point(8, 40)
        Me.lblBookingList.Name = "lblBookingList"
        Me.lblBookingList.Size = New System.Drawing.Size(352, 24)
        Me.lblBookingList.TabIndex = 1
        '
        'lvReserveRoom
        '
        Me.lvReserveRoom.AllowColumnReorder = True
        Me.lvReserveRoom.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvReserveRoom.AutoNoResult = False
        Me.lvReserveRoom.AutoSort = True
        Me.lvReserveRoom.AutoSortEndUpdate = True
        Me.lvReserveRoom.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader3, Me.ColumnHeader1, Me.chRoom, Me.chUserName, Me.ColumnHeader4})
        Me.lvReserveRoom.fnSetColumnSizeSaveTF = True
        Me.lvReserveRoom.fnSetCopyTF = True
        Me.lvReserveRoom.fnSetDelTF = True
        Me.lvReserveRoom.fnUseFilterTF = False
        Me.lvReserveRoom.FullRowSelect = True
        Me.lvReserveRoom.GridLines = True
        Me.lvReserveRoom.HideSelection = False
        Me.lvReserveRoom.Location = New System.Drawing.Point(8, 72)
        Me.lvReserveRoom.MultiSelect = False
        Me.lvReserveRoom.Name = "lvReserveRoom"
        Me.lvReserveRoom.Size = New System.Drawing.Size(352, 488)
        Me.lvReserveRoom.TabIndex = 2
        Me.lvReserveRoom.UseCompatibleStateImageBehavior = False
        Me.lvReserveRoom.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "시간"
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "이름"
        Me.ColumnHeader1.Width = 70
        '
        'chRoom
        '
        Me.chRoom.Text = "호실"
        Me.chRoom.Width = 70
        '
        'chUserName
        '
        Me.chUserName.Text = "담당자"
        Me.chUserName.Width = 70
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "인원"
        Me.ColumnHeader4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader4.Width = 40
        '
        'txtReserveStatus
        '
        Me.txtReserveStatus.BackColor = System.Drawing.Color.Transparent
        Me.txtReserveStatus.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.txtReserveStatus.ForeColor = System.Drawing.Color.MediumSeaGreen
        Me.txtReserveStatus.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtReserveStatus.Location = New System.Drawing.Point(8, 8)
        Me.txtReserveStatus.Name = "txtReserveStatus"
        Me.txtReserveStatus.Size = New System.Drawing.Size(352, 23)
        Me.txtReserveStatus.TabIndex = 0
        Me.txtReserveStatus.Text = "예약 현황"
        Me.txtReserveStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UcSideMemberInfo1
        '
        Me.UcSideMemberInfo1.BackColor = System.Drawing.Color.White
        Me.UcSideMemberInfo1.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.UcSideMemberInfo1.intCounselApply = 0
        Me.UcSideMemberInfo1.intCounselDoing = 0
        Me.UcSideMemberInfo1.Location = New System.Drawing.Point(8, 8)
        Me.UcSideMemberInfo1.Name = "UcSideMemberInfo1"
        Me.UcSideMemberInfo1.Size = New System.Drawing.Size(232, 664)
        Me.UcSideMemberInfo1.TabIndex = 3
        '
        'txtModalMsg
        '
        Me.txtModalMsg.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtModalMsg.BackColor = System.Drawing.Color.Transparent
        Me.txtModalMsg.fnSetText = "창 고정이 해제되었습니다."
        Me.txtModalMsg.Location = New System.Drawing.Point(8, 684)
        Me.txtModalMsg.Name = "txtModalMsg"
        Me.txtModalMsg.Size = New System.Drawing.Size(200, 24)
        Me.txtModalMsg.TabIndex = 0
        Me.txtModalMsg.Visible = False
        '
        'btnDateNext
        '
        Me.btnDateNext.BackColor = System.Drawing.Color.White
        Me.btnDateNext.ForeColor = System.Drawing.Color.Black
        Me.btnDateNext.Image = My.Resources.Resources.arrow_right
        Me.btnDateNext.Location = New System.Drawing.Point(312, 104)
        Me.btnDateNext.Name = "btnDateNext"
        Me.btnDateNext.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Violet_Blue_Round
        Me.btnDateNext.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnDateNext.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnDateNext.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnDateNext.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnDateNext.SetFocusMark = True
        Me.btnDateNext.SetImageXGap = 0
        Me.btnDateNext.SetImageYGap = 0
        Me.btnDateNext.SetLeftRounding = True
        Me.btnDateNext.SetOnOff = True
        Me.btnDateNext.SetRightRounding = True
        Me.btnDateNext.SetSubTextMode = False
        Me.btnDateNext.SetXGap = 0
        Me.btnDateNext.SetYGap = 0
        Me.btnDateNext.Size = New System.Drawing.Size(32, 24)
        Me.btnDateNext.TabIndex = 11
        Me.btnDateNext.Text = " "
        Me.btnDateNext.UseVisualStyleBackColor = False
        '
        'btnDatePrev
        '
        Me.btnDatePrev.BackColor = System.Drawing.Color.White
        Me.btnDatePrev.ForeColor = System.Drawing.Color.Black
        Me.btnDatePrev.Image = My.Resources.Resources.arrow_left
        Me.btnDatePrev.Location = New System.Drawing.Point(272, 104)
        Me.btnDatePrev.Name = "btnDatePrev"
        Me.btnDatePrev.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Violet_Blue_Round
        Me.btnDatePrev.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnDatePrev.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnDatePrev.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnDatePrev.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnDatePrev.SetFocusMark = True
        Me.btnDatePrev.SetImageXGap = 0
        Me.btnDatePrev.SetImageYGap = 0
        Me.btnDatePrev.SetLeftRounding = True
        Me.btnDatePrev.SetOnOff = True
        Me.btnDatePrev.SetRightRounding = True
        Me.btnDatePrev.SetSubTextMode = False
        Me.btnDatePrev.SetXGap = 0
        Me.btnDatePrev.SetYGap = 0
        Me.btnDatePrev.Size = New System.Drawing.Size(32, 24)
        Me.btnDatePrev.TabIndex = 10
        Me.btnDatePrev.Text = " "
        Me.btnDatePrev.UseVisualStyleBackColor = False
        '
        'btnDateTommorrow
        '
        Me.btnDateTommorrow.BackColor = System.Drawing.Color.White
        Me.btnDateTommorrow.ForeColor = System.Drawing.Color.Black
        Me.btnDateTommorrow.Location = New System.Drawing.Point(408, 104)
        Me.btnDateTommorrow.Name = "btnDateTommorrow"
        Me.btnDateTommorrow.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Violet_Blue_Round
        Me.btnDateTommorrow.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnDateTommorrow.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnDateTommorrow.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnDateTommorrow.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnDateTommorrow.SetFocusMark = True
        Me.btnDateTommorrow.SetImageXGap = 0
        Me.btnDateTommorrow.SetImageYGap = 0
        Me.btnDateTommorrow.SetLeftRounding = True
        Me.btnDateTommorrow.SetOnOff = True
        Me.btnDateTommorrow.SetRightRounding = True
        Me.btnDateTommorrow.SetSubTextMode = False
        Me.btnDateTommorrow.SetXGap = 0
        Me.btnDateTommorrow.SetYGap = 0
        Me.btnDateTommorrow.Size = New System.Drawing.Size(48, 24)
        Me.btnDateTommorrow.TabIndex = 13
        Me.btnDateTommorrow.Text = "내일"
        Me.btnDateTommorrow.UseVisualStyleBackColor = False
        '
        'btnDateToday
        '
        Me.btnDateToday.BackColor = System.Drawing.Color.White
        Me.btnDateToday.ForeColor = System.Drawing.Color.Black
        Me.btnDateToday.Location = New System.Drawing.Point(352, 104)
        Me.btnDateToday.Name = "btnDateToday"
        Me.btnDateToday.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Violet_Blue_Round
        Me.btnDateToday.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnDateToday.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnDateToday.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnDateToday.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnDateToday.SetFocusMark = True
        Me.btnDateToday.SetImageXGap = 0
        Me.btnDateToday.SetImageYGap = 0
        Me.btnDateToday.SetLeftRounding = True
        Me.btnDateToday.SetOnOff = True
        Me.btnDateToday.SetRightRounding = True
        Me.btnDateToday.SetSubTextMode = False
        Me.btnDateToday.SetXGap = 0
        Me.btnDateToday.SetYGap = 0
        Me.btnDateToday.Size = New System.Drawing.Size(48, 24)
        Me.btnDateToday.TabIndex = 12
        Me.btnDateToday.Text = "오늘"
        Me.btnDateToday.UseVisualStyleBackColor = False
        '
        'lbReserveTimeMinute
        '
        Me.lbReserveTimeMinute.FormattingEnabled = True
        Me.lbReserveTimeMinute.IntegralHeight = False
        Me.lbReserveTimeMinute.ItemHeight = 17
        Me.lbReserveTimeMinute.Location = New System.Drawing.Point(192, 136)
        Me.lbReserveTimeMinute.Name = "lbReserveTimeMinute"
        Me.lbReserveTimeMinute.ScrollAlwaysVisible = True
        Me.lbReserveTimeMinute.Size = New System.Drawing.Size(72, 184)
        Me.lbReserveTimeMinute.TabIndex = 17
        '
        'lbReserveTimeHour
        '
        Me.lbReserveTimeHour.FormattingEnabled = True
        Me.lbReserveTimeHour.IntegralHeight = False
        Me.lbReserveTimeHour.ItemHeight = 17
        Me.lbReserveTimeHour.Location = New System.Drawing.Point(120, 136)
        Me.lbReserveTimeHour.Name = "lbReserveTimeHour"
        Me.lbReserveTimeHour.ScrollAlwaysVisible = True
        Me.lbReserveTimeHour.Size = New System.Drawing.Size(73, 184)
        Me.lbReserveTimeHour.TabIndex = 16
        '
        'lbReserveEndMinute
        '
        Me.lbReserveEndMinute.FormattingEnabled = True
        Me.lbReserveEndMinute.IntegralHeight = False
        Me.lbReserveEndMinute.ItemHeight = 17
        Me.lbReserveEndMinute.Location = New System.Drawing.Point(384, 136)
        Me.lbReserveEndMinute.Name = "lbReserveEndMinute"
        Me.lbReserveEndMinute.ScrollAlwaysVisible = True
        Me.lbReserveEndMinute.Size = New System.Drawing.Size(72, 184)
        Me.lbReserveEndMinute.TabIndex = 20
        '
        'lbReserveEndHour
        '
        Me.lbReserveEndHour.FormattingEnabled = True
        Me.lbReserveEndHour.IntegralHeight = False
        Me.lbReserveEndHour.ItemHeight = 17
        Me.lbReserveEndHour.Location = New System.Drawing.Point(312, 136)
        Me.lbReserveEndHour.Name = "lbReserveEndHour"
        Me.lbReserveEndHour.ScrollAlwaysVisible = True
        Me.lbReserveEndHour.Size = New System.Drawing.Size(73, 184)
        Me.lbReserveEndHour.TabIndex = 19
        '
        'btnAdultMinus
        '
        Me.btnAdultMinus.BackColor = System.Drawing.Color.White
        Me.btnAdultMinus.ForeColor = System.Drawing.Color.Black
        Me.btnAdultMinus.Image = CType(resources.GetObject("btnAdultMinus.Image"), System.Drawing.Image)
        Me.btnAdultMinus.Location = New System.Drawing.Point(312, 360)
        Me.btnAdultMinus.Name = "btnAdultMinus"
        Me.btnAdultMinus.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Violet_Blue_Round
        Me.btnAdultMinus.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnAdultMinus.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnAdultMinus.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnAdultMinus.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnAdultMinus.SetFocusMark = True
        Me.btnAdultMinus.SetImageXGap = 0
        Me.btnAdultMinus.SetImageYGap = 0
        Me.btnAdultMinus.SetLeftRounding = True
        Me.btnAdultMinus.SetOnOff = True
        Me.btnAdultMinus.SetRightRounding = True
        Me.btnAdultMinus.SetSubTextMode = False
        Me.btnAdultMinus.SetXGap = 0
        Me.btnAdultMinus.SetYGap = 0
        Me.btnAdultMinus.Size = New System.Drawing.Size(32, 24)
        Me.btnAdultMinus.TabIndex = 26
        Me.btnAdultMinus.Text = " "
        Me.btnAdultMinus.UseVisualStyleBackColor = False
        '
        'btnAdultPlus
        '
        Me.btnAdultPlus.BackColor = System.Drawing.Color.White
        Me.btnAdultPlus.ForeColor = System.Drawing.Color.Black
        Me.btnAdultPlus.Image = CType(resources.GetObject("btnAdultPlus.Image"), System.Drawing.Image)
        Me.btnAdultPlus.Location = New System.Drawing.Point(272, 360)
        Me.btnAdultPlus.Name = "btnAdultPlus"
        Me.btnAdultPlus.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Violet_Blue_Round
        Me.btnAdultPlus.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnAdultPlus.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnAdultPlus.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnAdultPlus.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnAdultPlus.SetFocusMark = True
        Me.btnAdultPlus.SetImageXGap = 0
        Me.btnAdultPlus.SetImageYGap = 0
        Me.btnAdultPlus.SetLeftRounding = True
        Me.btnAdultPlus.SetOnOff = True
        Me.btnAdultPlus.SetRightRounding = True
        Me.btnAdultPlus.SetSubTextMode = False
        Me.btnAdultPlus.SetXGap = 0
        Me.btnAdultPlus.SetYGap = 0
        Me.btnAdultPlus.Size = New System.Drawing.Size(32, 24)
        Me.btnAdultPlus.TabIndex = 25
        Me.btnAdultPlus.Text = " "
        Me.btnAdultPlus.UseVisualStyleBackColor = False
        '
        'btnAdult4
        '
        Me.btnAdult4.BackColor = System.Drawing.Color.White
        Me.btnAdult4.ForeColor = System.Drawing.Color.Black
        Me.btnAdult4.Location = New System.Drawing.Point(464, 360)
        Me.btnAdult4.Name = "btnAdult4"
        Me.btnAdult4.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Violet_Blue_Round
        Me.btnAdult4.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnAdult4.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnAdult4.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnAdult4.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnAdult4.SetFocusMark = True
        Me.btnAdult4.SetImageXGap = 0
        Me.btnAdult4.SetImageYGap = 0
        Me.btnAdult4.SetLeftRounding = True
        Me.btnAdult4.SetOnOff = True
        Me.btnAdult4.SetRightRounding = True
        Me.btnAdult4.SetSubTextMode = False
        Me.btnAdult4.SetXGap = 0
        Me.btnAdult4.SetYGap = 0
        Me.btnAdult4.Size = New System.Drawing.Size(48, 24)
        Me.btnAdult4.TabIndex = 29
        Me.btnAdult4.Text = "4명"
        Me.btnAdult4.UseVisualStyleBackColor = False
        '
        'btnAdult3
        '
        Me.btnAdult3.BackColor = System.Drawing.Color.White
        Me.btnAdult3.ForeColor = System.Drawing.Color.Black
        Me.btnAdult3.Location = New System.Drawing.Point(408, 360)
        Me.btnAdult3.Name = "btnAdult3"
        Me.btnAdult3.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Violet_Blue_Round
        Me.btnAdult3.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnAdult3.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnAdult3.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnAdult3.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnAdult3.SetFocusMark = True
        Me.btnAdult3.SetImageXGap = 0
        Me.btnAdult3.SetImageYGap = 0
        Me.btnAdult3.SetLeftRounding = True
        Me.btnAdult3.SetOnOff = True
        Me.btnAdult3.SetRightRounding = True
        Me.btnAdult3.SetSubTextMode = False
        Me.btnAdult3.SetXGap = 0
        Me.btnAdult3.SetYGap = 0
        Me.btnAdult3.Size = New System.Drawing.Size(48, 24)
        Me.btnAdult3.TabIndex = 28
        Me.btnAdult3.Text = "3명"
        Me.btnAdult3.UseVisualStyleBackColor = False
        '
        'btnAdult2
        '
        Me.btnAdult2.BackColor = System.Drawing.Color.White
        Me.btnAdult2.ForeColor = System.Drawing.Color.Black
        Me.btnAdult2.Location = New System.Drawing.Point(352, 360)
        Me.btnAdult2.Name = "btnAdult2"
        Me.btnAdult2.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Violet_Blue_Round
        Me.btnAdult2.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnAdult2.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnAdult2.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnAdult2.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnAdult2.SetFocusMark = True
        Me.btnAdult2.SetImageXGap = 0
        Me.btnAdult2.SetImageYGap = 0
        Me.btnAdult2.SetLeftRounding = True
        Me.btnAdult2.SetOnOff = True
        Me.btnAdult2.SetRightRounding = True
        Me.btnAdult2.SetSubTextMode = False
        Me.btnAdult2.SetXGap = 0
        Me.btnAdult2.SetYGap = 0
        Me.btnAdult2.Size = New System.Drawing.Size(48, 24)
        Me.btnAdult2.TabIndex = 27
        Me.btnAdult2.Text = "2명"
        Me.btnAdult2.UseVisualStyleBackColor = False
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label5.ForeColor = System.Drawing.Color.DimGray
        Me.Label5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.Location = New System.Drawing.Point(8, 488)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(104, 24)
        Me.Label5.TabIndex = 38
        Me.Label5.Text = "예약 상품"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtRequestMent
        '
        Me.txtRequestMent.BackColor = System.Drawing.Color.White
        Me.txtRequestMent.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtRequestMent.ForeColor = System.Drawing.Color.Black
        Me.txtRequestMent.Location = New System.Drawing.Point(120, 456)
        Me.txtRequestMent.MaxLength = 500
        Me.txtRequestMent.Name = "txtRequestMent"
        Me.txtRequestMent.SetBackColor = System.Drawing.Color.White
        Me.txtRequestMent.SetBackColorChange = True
        Me.txtRequestMent.SetEnterToTabTF = False
        Me.txtRequestMent.SetForeColor = System.Drawing.Color.Black
        Me.txtRequestMent.SetInputAutoComma = True
        Me.txtRequestMent.SetInputDecimalPoint = False
        Me.txtRequestMent.SetInputMinus = False
        Me.txtRequestMent.SetInputNumber = False
        Me.txtRequestMent.SetInputPlus = False
        Me.txtRequestMent.Size = New System.Drawing.Size(392, 25)
        Me.txtRequestMent.TabIndex = 37
        Me.txtRequestMent.TextDefault = ""
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label8.ForeColor = System.Drawing.Color.DimGray
        Me.Label8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label8.Location = New System.Drawing.Point(8, 456)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(104, 24)
        Me.Label8.TabIndex = 36
        Me.Label8.Text = "별도 요청"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtReserveProduct
        '
        Me.txtReserveProduct.BackColor = System.Drawing.Color.White
        Me.txtReserveProduct.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtReserveProduct.ForeColor = System.Drawing.Color.Black
        Me.txtReserveProduct.Location = New System.Drawing.Point(120, 488)
        Me.txtReserveProduct.MaxLength = 200
        Me.txtReserveProduct.Name = "txtReserveProduct"
        Me.txtReserveProduct.ReadOnly = True
        Me.txtReserveProduct.SetBackColor = System.Drawing.Color.White
        Me.txtReserveProduct.SetBackColorChange = True
        Me.txtReserveProduct.SetEnterToTabTF = False
        Me.txtReserveProduct.SetForeColor = System.Drawing.Color.Black
        Me.txtReserveProduct.SetInputAutoComma = True
        Me.txtReserveProduct.SetInputDecimalPoint = False
        Me.txtReserveProduct.SetInputMinus = False
        Me.txtReserveProduct.SetInputNumber = False
        Me.txtReserveProduct.SetInputPlus = False
        Me.txtReserveProduct.Size = New System.Drawing.Size(304, 25)
        Me.txtReserveProduct.TabIndex = 39
        Me.txtReserveProduct.TabStop = False
        Me.txtReserveProduct.TextDefault = ""
        '
        'btnProductSelect
        '
        Me.btnProductSelect.BackColor = System.Drawing.Color.White
        Me.btnProductSelect.ForeColor = System.Drawing.Color.Black
        Me.btnProductSelect.Location = New System.Drawing.Point(432, 488)
        Me.btnProductSelect.Name = "btnProductSelect"
        Me.btnProductSelect.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Violet_Blue_Round
        Me.btnProductSelect.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnProductSelect.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnProductSelect.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnProductSelect.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnProductSelect.SetFocusMark = True
        Me.btnProductSelect.SetImageXGap = 0
        Me.btnProductSelect.SetImageYGap = 0
        Me.btnProductSelect.SetLeftRounding = True
        Me.btnProductSelect.SetOnOff = True
        Me.btnProductSelect.SetRightRounding = True
        Me.btnProductSelect.SetSubTextMode = False
        Me.btnProductSelect.SetXGap = 0
        Me.btnProductSelect.SetYGap = 0
        Me.btnProductSelect.Size = New System.Drawing.Size(80, 24)
        Me.btnProductSelect.TabIndex = 40
        Me.btnProductSelect.Text = "상품 선택"
        Me.btnProductSelect.UseVisualStyleBackColor = False
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label9.ForeColor = System.Drawing.Color.DimGray
        Me.Label9.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label9.Location = New System.Drawing.Point(8, 40)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(104, 24)
        Me.Label9.TabIndex = 1
        Me.Label9.Text = "예약 상태"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label14.ForeColor = System.Drawing.Color.DimGray
        Me.Label14.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label14.Location = New System.Drawing.Point(8, 632)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(104, 24)
        Me.Label14.TabIndex = 46
        Me.Label14.Text = "예약 알림"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkSmsNotifyTF
        '
        Me.chkSmsNotifyTF.BackColor = System.Drawing.Color.Transparent
        Me.chkSmsNotifyTF.Checked = True
        Me.chkSmsNotifyTF.EventEnabled = True
        Me.chkSmsNotifyTF.fnGetText = "리마인드 알림 메시지 전송"
        Me.chkSmsNotifyTF.Location = New System.Drawing.Point(120, 632)
        Me.chkSmsNotifyTF.Name = "chkSmsNotifyTF"
        Me.chkSmsNotifyTF.Size = New System.Drawing.Size(256, 24)
        Me.chkSmsNotifyTF.TabIndex = 47
        Me.chkSmsNotifyTF.TabStop = False
        '
        'btnPrintForm
        '
        Me.btnPrintForm.BackColor = System.Drawing.Color.White
        Me.btnPrintForm.ForeColor = System.Drawing.Color.Black
        Me.btnPrintForm.Location = New System.Drawing.Point(248, 40)
        Me.btnPrintForm.Name = "btnPrintForm"
        Me.btnPrintForm.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Violet_Blue_Round
        Me.btnPrintForm.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnPrintForm.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnPrintForm.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnPrintForm.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnPrintForm.SetFocusMark = True
        Me.btnPrintForm.SetImageXGap = 0
        Me.btnPrintForm.SetImageYGap = 0
        Me.btnPrintForm.SetLeftRounding = True
        Me.btnPrintForm.SetOnOff = True
        Me.btnPrintForm.SetRightRounding = True
        Me.btnPrintForm.SetSubTextMode = False
        Me.btnPrintForm.SetXGap = 0
        Me.btnPrintForm.SetYGap = 0
        Me.btnPrintForm.Size = New System.Drawing.Size(112, 24)
        Me.btnPrintForm.TabIndex = 56
        Me.btnPrintForm.Text = "폼 출력"
        Me.btnPrintForm.UseVisualStyleBackColor = False
        '
        'btnReserveStatus1
        '
        Me.btnReserveStatus1.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnReserveStatus1.ForeColor = System.Drawing.Color.Black
        Me.btnReserveStatus1.Location = New System.Drawing.Point(220, 40)
        Me.btnReserveStatus1.Name = "btnReserveStatus1"
        Me.btnReserveStatus1.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.RedMonoToneSquare
        Me.btnReserveStatus1.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnReserveStatus1.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnReserveStatus1.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnReserveStatus1.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnReserveStatus1.SetFocusMark = True
        Me.btnReserveStatus1.SetImageXGap = 0
        Me.btnReserveStatus1.SetImageYGap = 0
        Me.btnReserveStatus1.SetLeftRounding = True
        Me.btnReserveStatus1.SetOnOff = False
        Me.btnReserveStatus1.SetRightRounding = False
        Me.btnReserveStatus1.SetSubTextMode = False
        Me.btnReserveStatus1.SetXGap = 0
        Me.btnReserveStatus1.SetYGap = 0
        Me.btnReserveStatus1.Size = New System.Drawing.Size(92, 24)
        Me.btnReserveStatus1.TabIndex = 3
        Me.btnReserveStatus1.Text = "요청"
        Me.btnReserveStatus1.UseVisualStyleBackColor = True
        '
        'btnReserveStatus2
        '
        Me.btnReserveStatus2.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnReserveStatus2.ForeColor = System.Drawing.Color.Black
        Me.btnReserveStatus2.Location = New System.Drawing.Point(120, 40)
        Me.btnReserveStatus2.Name = "btnReserveStatus2"
        Me.btnReserveStatus2.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.RedMonoToneSquare
        Me.btnReserveStatus2.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnReserveStatus2.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnReserveStatus2.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnReserveStatus2.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnReserveStatus2.SetFocusMark = True
        Me.btnReserveStatus2.SetImageXGap = 0
        Me.btnReserveStatus2.SetImageYGap = 0
        Me.btnReserveStatus2.SetLeftRounding = True
        Me.btnReserveStatus2.SetOnOff = True
        Me.btnReserveStatus2.SetRightRounding = False
        Me.btnReserveStatus2.SetSubTextMode = False
        Me.btnReserveStatus2.SetXGap = 0
        Me.btnReserveStatus2.SetYGap = 0
        Me.btnReserveStatus2.Size = New System.Drawing.Size(92, 24)
        Me.btnReserveStatus2.TabIndex = 2
        Me.btnReserveStatus2.Text = "예약중"
        Me.btnReserveStatus2.UseVisualStyleBackColor = True
        '
        'btnReserveStatus4
        '
        Me.btnReserveStatus4.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnReserveStatus4.ForeColor = System.Drawing.Color.Black
        Me.btnReserveStatus4.Location = New System.Drawing.Point(320, 40)
        Me.btnReserveStatus4.Name = "btnReserveStatus4"
        Me.btnReserveStatus4.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.RedMonoToneSquare
        Me.btnReserveStatus4.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnReserveStatus4.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnReserveStatus4.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnReserveStatus4.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnReserveStatus4.SetFocusMark = True
        Me.btnReserveStatus4.SetImageXGap = 0
        Me.btnReserveStatus4.SetImageYGap = 0
        Me.btnReserveStatus4.SetLeftRounding = True
        Me.btnReserveStatus4.SetOnOff = False
        Me.btnReserveStatus4.SetRightRounding = False
        Me.btnReserveStatus4.SetSubTextMode = False
        Me.btnReserveStatus4.SetXGap = 0
        Me.btnReserveStatus4.SetYGap = 0
        Me.btnReserveStatus4.Size = New System.Drawing.Size(92, 24)
        Me.btnReserveStatus4.TabIndex = 4
        Me.btnReserveStatus4.Text = "취소"
        Me.btnReserveStatus4.UseVisualStyleBackColor = True
        '
        'btnReserveStatus5
        '
        Me.btnReserveStatus5.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnReserveStatus5.ForeColor = System.Drawing.Color.Black
        Me.btnReserveStatus5.Location = New System.Drawing.Point(420, 40)
        Me.btnReserveStatus5.Name = "btnReserveStatus5"
        Me.btnReserveStatus5.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.RedMonoToneSquare
        Me.btnReserveStatus5.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnReserveStatus5.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnReserveStatus5.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnReserveStatus5.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnReserveStatus5.SetFocusMark = True
        Me.btnReserveStatus5.SetImageXGap = 0
        Me.btnReserveStatus5.SetImageYGap = 0
        Me.btnReserveStatus5.SetLeftRounding = True
        Me.btnReserveStatus5.SetOnOff = False
        Me.btnReserveStatus5.SetRightRounding = False
        Me.btnReserveStatus5.SetSubTextMode = False
        Me.btnReserveStatus5.SetXGap = 0
        Me.btnReserveStatus5.SetYGap = 0
        Me.btnReserveStatus5.Size = New System.Drawing.Size(92, 24)
        Me.btnReserveStatus5.TabIndex = 5
        Me.btnReserveStatus5.Text = "부도"
        Me.btnReserveStatus5.UseVisualStyleBackColor = True
        '
        'btnDate3
        '
        Me.btnDate3.BackColor = System.Drawing.Color.White
        Me.btnDate3.ForeColor = System.Drawing.Color.Black
        Me.btnDate3.Location = New System.Drawing.Point(464, 104)
        Me.btnDate3.Name = "btnDate3"
        Me.btnDate3.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Violet_Blue_Round
        Me.btnDate3.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnDate3.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnDate3.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnDate3.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnDate3.SetFocusMark = True
        Me.btnDate3.SetImageXGap = 0
        Me.btnDate3.SetImageYGap = 0
        Me.btnDate3.SetLeftRounding = True
        Me.btnDate3.SetOnOff = True
        Me.btnDate3.SetRightRounding = True
        Me.btnDate3.SetSubTextMode = False
        Me.btnDate3.SetXGap = 0
        Me.btnDate3.SetYGap = 0
        Me.btnDate3.Size = New System.Drawing.Size(48, 24)
        Me.btnDate3.TabIndex = 14
        Me.btnDate3.Text = "모레"
        Me.btnDate3.UseVisualStyleBackColor = False
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label17.ForeColor = System.Drawing.Color.DimGray
        Me.Label17.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label17.Location = New System.Drawing.Point(8, 520)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(104, 24)
        Me.Label17.TabIndex = 41
        Me.Label17.Text = "결제 상태"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtReserveTransaction
        '
        Me.txtReserveTransaction.BackColor = System.Drawing.Color.White
        Me.txtReserveTransaction.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtReserveTransaction.ForeColor = System.Drawing.Color.Black
        Me.txtReserveTransaction.Location = New System.Drawing.Point(120, 520)
        Me.txtReserveTransaction.MaxLength = 200
        Me.txtReserveTransaction.Name = "txtReserveTransaction"
        Me.txtReserveTransaction.ReadOnly = True
        Me.txtReserveTransaction.SetBackColor = System.Drawing.Color.White
        Me.txtReserveTransaction.SetBackColorChange = True
        Me.txtReserveTransaction.SetEnterToTabTF = False
        Me.txtReserveTransaction.SetForeColor = System.Drawing.Color.Black
        Me.txtReserveTransaction.SetInputAutoComma = True
        Me.txtReserveTransaction.SetInputDecimalPoint = False
        Me.txtReserveTransaction.SetInputMinus = False
        Me.txtReserveTransaction.SetInputNumber = False
        Me.txtReserveTransaction.SetInputPlus = False
        Me.txtReserveTransaction.Size = New System.Drawing.Size(304, 25)
        Me.txtReserveTransaction.TabIndex = 42
        Me.txtReserveTransaction.TabStop = False
        Me.txtReserveTransaction.TextDefault = ""
        '
        'btnTransactionDetail
        '
        Me.btnTransactionDetail.BackColor = System.Drawing.Color.White
        Me.btnTransactionDetail.ForeColor = System.Drawing.Color.Black
        Me.btnTransactionDetail.Location = New System.Drawing.Point(432, 520)
        Me.btnTransactionDetail.Name = "btnTransactionDetail"
        Me.btnTransactionDetail.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Violet_Blue_Round
        Me.btnTransactionDetail.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnTransactionDetail.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnTransactionDetail.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnTransactionDetail.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnTransactionDetail.SetFocusMark = True
        Me.btnTransactionDetail.SetImageXGap = 0
        Me.btnTransactionDetail.SetImageYGap = 0
        Me.btnTransactionDetail.SetLeftRounding = True
        Me.btnTransactionDetail.SetOnOff = True
        Me.btnTransactionDetail.SetRightRounding = True
        Me.btnTransactionDetail.SetSubTextMode = False
        Me.btnTransactionDetail.SetXGap = 0
        Me.btnTransactionDetail.SetYGap = 0
        Me.btnTransactionDetail.Size = New System.Drawing.Size(80, 24)
        Me.btnTransactionDetail.TabIndex = 43
        Me.btnTransactionDetail.Text = "결제 상세"
        Me.btnTransactionDetail.UseVisualStyleBackColor = False
        '
        'UcMemberAdd1
        '
        Me.UcMemberAdd1.BackColor = System.Drawing.Color.White
        Me.UcMemberAdd1.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.UcMemberAdd1.intMemberKey = 0
        Me.UcMemberAdd1.Location = New System.Drawing.Point(8, 8)
        Me.UcMemberAdd1.Name = "UcMemberAdd1"
        Me.UcMemberAdd1.Size = New System.Drawing.Size(232, 664)
        Me.UcMemberAdd1.strCallType = "예약"
        Me.UcMemberAdd1.strSeedPhone = ""
        Me.UcMemberAdd1.TabIndex = 0
        '
        'cboShopKey
        '
        Me.cboShopKey.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboShopKey.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboShopKey.fnSetDefaultTextColor = True
        Me.cboShopKey.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboShopKey.ItemHeight = 19
        Me.cboShopKey.Location = New System.Drawing.Point(120, 8)
        Me.cboShopKey.Name = "cboShopKey"
        Me.cboShopKey.Size = New System.Drawing.Size(144, 25)
        Me.cboShopKey.TabIndex = 0
        Me.cboShopKey.Visible = False
        '
        'lblShopKey
        '
        Me.lblShopKey.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblShopKey.ForeColor = System.Drawing.Color.DimGray
        Me.lblShopKey.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblShopKey.Location = New System.Drawing.Point(8, 8)
        Me.lblShopKey.Name = "lblShopKey"
        Me.lblShopKey.Size = New System.Drawing.Size(104, 24)
        Me.lblShopKey.TabIndex = 48
        Me.lblShopKey.Text = "매장"
        Me.lblShopKey.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblShopKey.Visible = False
        '
        'btnWorkLog
        '
        Me.btnWorkLog.BackColor = System.Drawing.Color.White
        Me.btnWorkLog.ForeColor = System.Drawing.Color.Black
        Me.btnWorkLog.Location = New System.Drawing.Point(8, 40)
        Me.btnWorkLog.Name = "btnWorkLog"
        Me.btnWorkLog.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Violet_Blue_Round
        Me.btnWorkLog.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnWorkLog.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnWorkLog.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnWorkLog.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnWorkLog.SetFocusMark = True
        Me.btnWorkLog.SetImageXGap = 0
        Me.btnWorkLog.SetImageYGap = 0
        Me.btnWorkLog.SetLeftRounding = True
        Me.btnWorkLog.SetOnOff = True
        Me.btnWorkLog.SetRightRounding = True
        Me.btnWorkLog.SetSubTextMode = False
        Me.btnWorkLog.SetXGap = 0
        Me.btnWorkLog.SetYGap = 0
        Me.btnWorkLog.Size = New System.Drawing.Size(112, 24)
        Me.btnWorkLog.TabIndex = 57
        Me.btnWorkLog.Text = "예약변경 내역"
        Me.btnWorkLog.UseVisualStyleBackColor = False
        '
        'RiverPanel1
        '
        Me.RiverPanel1.Controls.Add(Me.btnShowAgreement)
        Me.RiverPanel1.Controls.Add(Me.Label4)
        Me.RiverPanel1.Controls.Add(Me.btnWorkLog)
        Me.RiverPanel1.Controls.Add(Me.btnPrintForm)
        Me.RiverPanel1.fnSetDiameter = 0
        Me.RiverPanel1.fnSetGradientColor = System.Drawing.Color.Honeydew
        Me.RiverPanel1.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.RiverPanel1.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.RiverPanel1.Location = New System.Drawing.Point(776, 584)
        Me.RiverPanel1.Name = "RiverPanel1"
        Me.RiverPanel1.Size = New System.Drawing.Size(368, 88)
        Me.RiverPanel1.TabIndex = 58
        '
        'btnShowAgreement
        '
        Me.btnShowAgreement.BackColor = System.Drawing.Color.White
        Me.btnShowAgreement.ForeColor = System.Drawing.Color.Black
        Me.btnShowAgreement.Location = New System.Drawing.Point(128, 40)
        Me.btnShowAgreement.Name = "btnShowAgreement"
        Me.btnShowAgreement.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Violet_Blue_Round
        Me.btnShowAgreement.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnShowAgreement.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnShowAgreement.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnShowAgreement.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnShowAgreement.SetFocusMark = True
        Me.btnShowAgreement.SetImageXGap = 0
        Me.btnShowAgreement.SetImageYGap = 0
        Me.btnShowAgreement.SetLeftRounding = True
        Me.btnShowAgreement.SetOnOff = True
        Me.btnShowAgreement.SetRightRounding = True
        Me.btnShowAgreement.SetSubTextMode = False
        Me.btnShowAgreement.SetXGap = 0
        Me.btnShowAgreement.SetYGap = 0
        Me.btnShowAgreement.Size = New System.Drawing.Size(112, 24)
        Me.btnShowAgreement.TabIndex = 58
        Me.btnShowAgreement.Text = "동의약관 보기"
        Me.btnShowAgreement.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label4.ForeColor = System.Drawing.Color.MediumSeaGreen
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.Location = New System.Drawing.Point(8, 8)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(352, 23)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "기타 작업"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnSaveLoop
        '
        Me.btnSaveLoop.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSaveLoop.BackColor = System.Drawing.Color.White
        Me.btnSaveLoop.ForeColor = System.Drawing.Color.White
        Me.btnSaveLoop.Location = New System.Drawing.Point(816, 680)
        Me.btnSaveLoop.Name = "btnSaveLoop"
        Me.btnSaveLoop.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.BlueMonoToneSquare
        Me.btnSaveLoop.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnSaveLoop.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnSaveLoop.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnSaveLoop.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnSaveLoop.SetFocusMark = True
        Me.btnSaveLoop.SetImageXGap = 0
        Me.btnSaveLoop.SetImageYGap = 0
        Me.btnSaveLoop.SetLeftRounding = True
        Me.btnSaveLoop.SetOnOff = True
        Me.btnSaveLoop.SetRightRounding = True
        Me.btnSaveLoop.SetSubTextMode = False
        Me.btnSaveLoop.SetXGap = 0
        Me.btnSaveLoop.SetYGap = 0
        Me.btnSaveLoop.Size = New System.Drawing.Size(104, 32)
        Me.btnSaveLoop.TabIndex = 59
        Me.btnSaveLoop.Text = "반복 일정"
        Me.btnSaveLoop.UseVisualStyleBackColor = False
        '
        'frmMemberReserveAdd
        '
        Me.ClientSize = New System.Drawing.Size(1152, 720)
        Me.Controls.Add(Me.btnSaveLoop)
        Me.Controls.Add(Me.RiverPanel1)
        Me.Controls.Add(Me.UcMemberAdd1)
        Me.Controls.Add(Me.RiverPanel4)
        Me.Controls.Add(Me.btnSaveContinue)
        Me.Controls.Add(Me.rsModal)
        Me.Controls.Add(Me.txtModalMsg)
        Me.Controls.Add(Me.UcSideMemberInfo1)
        Me.HelpButton = True
        Me.Name = "frmMemberReserveAdd"
        Me.Text = "예약 접수"
        Me.Controls.SetChildIndex(Me.UcSideMemberInfo1, 0)
        Me.Controls.SetChildIndex(Me.txtModalMsg, 0)
        Me.Controls.SetChildIndex(Me.rsModal, 0)
        Me.Controls.SetChildIndex(Me.btnSaveContinue, 0)
        Me.Controls.SetChildIndex(Me.RiverPanel4, 0)
        Me.Controls.SetChildIndex(Me.UcMemberAdd1, 0)
        Me.Controls.SetChildIndex(Me.pnlMain, 0)
        Me.Controls.SetChildIndex(Me.btnOk, 0)
        Me.Controls.SetChildIndex(Me.btnCancel, 0)
        Me.Controls.SetChildIndex(Me.RiverPanel1, 0)
        Me.Controls.SetChildIndex(Me.btnSaveLoop, 0)
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RiverPanel4.ResumeLayout(False)
        Me.RiverPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
