<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMemberAddSimple
    Inherits RenriLia.frm00ShowDialog

    'Form은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    '참고: 다음 프로시저는 Windows Form 디자이너에 필요합니다.
    '수정하려면 Windows Form 디자이너를 사용하십시오.  
    '코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.txtKioskPwd = New RiverControl.RiverTextBox()
        Me.txtCardNumber = New RiverControl.RiverTextBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.txtMemberMemo = New RiverControl.RiverTextBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.cboUserName = New RiverControl.RiverCombo()
        Me.lblUserName = New System.Windows.Forms.Label()
        Me.cboAgeRange = New RiverControl.RiverCombo()
        Me.lblAgeRange = New System.Windows.Forms.Label()
        Me.btnDupliCheckMobile = New RiverControl.RiverButton()
        Me.txtMobile1 = New RiverControl.RiverTextBox()
        Me.lblMobile1 = New System.Windows.Forms.Label()
        Me.cboMemberGroup = New RiverControl.RiverCombo()
        Me.lblMemberGroup = New System.Windows.Forms.Label()
        Me.txtNickName = New RiverControl.RiverTextBox()
        Me.lblNickName = New System.Windows.Forms.Label()
        Me.txtMemberName = New RiverControl.RiverTextBox()
        Me.lblMemberName = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.rsInputMode = New RiverControl.rcSwitch()
        Me.cboAdverChannel = New RiverControl.RiverCombo()
        Me.lblAdverChannel = New System.Windows.Forms.Label()
        Me.cboRegReason = New RiverControl.RiverCombo()
        Me.lblRegReason = New System.Windows.Forms.Label()
        Me.lblEtc1 = New System.Windows.Forms.Label()
        Me.lblEtc2 = New System.Windows.Forms.Label()
        Me.txtEtcInfo1 = New RiverControl.RiverTextBox()
        Me.txtEtcInfo2 = New RiverControl.RiverTextBox()
        Me.txtMemberNo = New RiverControl.RiverTextBox()
        Me.chkAutoMemberNo = New RiverControl.rcCheckBox()
        Me.lblMemberNo = New System.Windows.Forms.Label()
        Me.txtMemberAddr = New RiverControl.RiverTextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.chkPushTF = New RiverControl.rcCheckBox()
        Me.chkMarketingTF = New RiverControl.rcCheckBox()
        Me.chkEmailTF = New RiverControl.rcCheckBox()
        Me.chkSmsTF = New RiverControl.rcCheckBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.btnOkAfterMenu = New RiverControl.RiverButton()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.mnuOk = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuOkPayment = New System.Windows.Forms.ToolStripMenuItem()
        Me.munOkReserve = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuOkCounsel = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.txtCallName = New RiverControl.RiverTextBox()
        Me.lblCallName = New System.Windows.Forms.Label()
        Me.btnDupliCheckName = New RiverControl.RiverButton()
        Me.rsGender = New RiverControl.rcSwitch()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(552, 472)
        Me.btnCancel.TabIndex = 3
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(368, 472)
        Me.btnOk.Size = New System.Drawing.Size(145, 32)
        Me.btnOk.Text = "회원 등록"
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.rsGender)
        Me.pnlMain.Controls.Add(Me.btnDupliCheckName)
        Me.pnlMain.Controls.Add(Me.txtCallName)
        Me.pnlMain.Controls.Add(Me.lblCallName)
        Me.pnlMain.Controls.Add(Me.Label28)
        Me.pnlMain.Controls.Add(Me.chkPushTF)
        Me.pnlMain.Controls.Add(Me.chkMarketingTF)
        Me.pnlMain.Controls.Add(Me.chkEmailTF)
        Me.pnlMain.Controls.Add(Me.chkSmsTF)
        Me.pnlMain.Controls.Add(Me.Label18)
        Me.pnlMain.Controls.Add(Me.txtMemberAddr)
        Me.pnlMain.Controls.Add(Me.Label3)
        Me.pnlMain.Controls.Add(Me.lblEtc1)
        Me.pnlMain.Controls.Add(Me.lblEtc2)
        Me.pnlMain.Controls.Add(Me.txtEtcInfo1)
        Me.pnlMain.Controls.Add(Me.txtEtcInfo2)
        Me.pnlMain.Controls.Add(Me.cboAdverChannel)
        Me.pnlMain.Controls.Add(Me.lblAdverChannel)
        Me.pnlMain.Controls.Add(Me.cboRegReason)
        Me.pnlMain.Controls.Add(Me.lblRegReason)
        Me.pnlMain.Controls.Add(Me.txtKioskPwd)
        Me.pnlMain.Controls.Add(Me.txtCardNumber)
        Me.pnlMain.Controls.Add(Me.Label47)
        Me.pnlMain.Controls.Add(Me.Label48)
        Me.pnlMain.Controls.Add(Me.txtMemberMemo)
        Me.pnlMain.Controls.Add(Me.Label46)
        Me.pnlMain.Controls.Add(Me.cboUserName)
        Me.pnlMain.Controls.Add(Me.lblUserName)
        Me.pnlMain.Controls.Add(Me.cboAgeRange)
        Me.pnlMain.Controls.Add(Me.lblAgeRange)
        Me.pnlMain.Controls.Add(Me.btnDupliCheckMobile)
        Me.pnlMain.Controls.Add(Me.txtMobile1)
        Me.pnlMain.Controls.Add(Me.lblMobile1)
        Me.pnlMain.Controls.Add(Me.cboMemberGroup)
        Me.pnlMain.Controls.Add(Me.lblMemberGroup)
        Me.pnlMain.Controls.Add(Me.txtNickName)
        Me.pnlMain.Controls.Add(Me.lblNickName)
        Me.pnlMain.Controls.Add(Me.txtMemberName)
        Me.pnlMain.Controls.Add(Me.lblMemberName)
        Me.pnlMain.Controls.Add(Me.txtMemberNo)
        Me.pnlMain.Controls.Add(Me.chkAutoMemberNo)
        Me.pnlMain.Controls.Add(Me.lblMemberNo)
        Me.pnlMain.Controls.Add(Me.Label21)
        Me.pnlMain.fnSetGradientColor = System.Drawing.Color.Honeydew
        Me.pnlMain.Size = New System.Drawing.Size(648, 456)
        '
        'txtKioskPwd
        '
        Me.txtKioskPwd.BackColor = System.Drawing.Color.White
        Me.txtKioskPwd.ForeColor = System.Drawing.Color.Black
        Me.txtKioskPwd.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtKioskPwd.Location = New System.Drawing.Point(504, 200)
        Me.txtKioskPwd.MaxLength = 4
        Me.txtKioskPwd.Name = "txtKioskPwd"
        Me.txtKioskPwd.SetBackColor = System.Drawing.Color.White
        Me.txtKioskPwd.SetBackColorChange = True
        Me.txtKioskPwd.SetEnterToTabTF = False
        Me.txtKioskPwd.SetForeColor = System.Drawing.Color.Black
        Me.txtKioskPwd.SetInputAutoComma = False
        Me.txtKioskPwd.SetInputDecimalPoint = False
        Me.txtKioskPwd.SetInputMinus = False
        Me.txtKioskPwd.SetInputNumber = True
        Me.txtKioskPwd.SetInputPlus = False
        Me.txtKioskPwd.Size = New System.Drawing.Size(136, 25)
        Me.txtKioskPwd.TabIndex = 29
        Me.txtKioskPwd.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtKioskPwd.TextDefault = ""
        '
        'txtCardNumber
        '
        Me.txtCardNumber.BackColor = System.Drawing.Color.White
        Me.txtCardNumber.ForeColor = System.Drawing.Color.Black
        Me.txtCardNumber.Location = New System.Drawing.Point(504, 168)
        Me.txtCardNumber.MaxLength = 10
        Me.txtCardNumber.Name = "txtCardNumber"
        Me.txtCardNumber.SetBackColor = System.Drawing.Color.White
        Me.txtCardNumber.SetBackColorChange = True
        Me.txtCardNumber.SetEnterToTabTF = False
        Me.txtCardNumber.SetForeColor = System.Drawing.Color.Black
        Me.txtCardNumber.SetInputAutoComma = False
        Me.txtCardNumber.SetInputDecimalPoint = False
        Me.txtCardNumber.SetInputMinus = False
        Me.txtCardNumber.SetInputNumber = False
        Me.txtCardNumber.SetInputPlus = False
        Me.txtCardNumber.Size = New System.Drawing.Size(136, 25)
        Me.txtCardNumber.TabIndex = 27
        Me.txtCardNumber.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtCardNumber.TextDefault = ""
        '
        'Label47
        '
        Me.Label47.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label47.ForeColor = System.Drawing.Color.DimGray
        Me.Label47.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label47.Location = New System.Drawing.Point(392, 200)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(104, 24)
        Me.Label47.TabIndex = 28
        Me.Label47.Text = "출입 비번"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label48
        '
        Me.Label48.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label48.ForeColor = System.Drawing.Color.DimGray
        Me.Label48.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label48.Location = New System.Drawing.Point(392, 168)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(104, 24)
        Me.Label48.TabIndex = 26
        Me.Label48.Text = "출입 카드"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMemberMemo
        '
        Me.txtMemberMemo.AcceptsReturn = True
        Me.txtMemberMemo.BackColor = System.Drawing.Color.White
        Me.txtMemberMemo.ForeColor = System.Drawing.Color.Black
        Me.txtMemberMemo.Location = New System.Drawing.Point(120, 360)
        Me.txtMemberMemo.MaxLength = 1000
        Me.txtMemberMemo.Multiline = True
        Me.txtMemberMemo.Name = "txtMemberMemo"
        Me.txtMemberMemo.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtMemberMemo.SetBackColor = System.Drawing.Color.White
        Me.txtMemberMemo.SetBackColorChange = True
        Me.txtMemberMemo.SetEnterToTabTF = False
        Me.txtMemberMemo.SetForeColor = System.Drawing.Color.Black
        Me.txtMemberMemo.SetInputAutoComma = False
        Me.txtMemberMemo.SetInputDecimalPoint = False
        Me.txtMemberMemo.SetInputMinus = False
        Me.txtMemberMemo.SetInputNumber = False
        Me.txtMemberMemo.SetInputPlus = False
        Me.txtMemberMemo.Size = New System.Drawing.Size(520, 88)
        Me.txtMemberMemo.TabIndex = 41
        Me.txtMemberMemo.TextDefault = ""
        '
        'Label46
        '
        Me.Label46.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label46.ForeColor = System.Drawing.Color.DimGray
        Me.Label46.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label46.Location = New System.Drawing.Point(8, 360)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(104, 24)
        Me.Label46.TabIndex = 32
        Me.Label46.Text = "메모"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboUserName
        '
        Me.cboUserName.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboUserName.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboUserName.fnSetDefaultTextColor = True
        Me.cboUserName.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboUserName.ItemHeight = 19
        Me.cboUserName.Location = New System.Drawing.Point(504, 136)
        Me.cboUserName.Name = "cboUserName"
        Me.cboUserName.Size = New System.Drawing.Size(136, 25)
        Me.cboUserName.TabIndex = 25
        '
        'lblUserName
        '
        Me.lblUserName.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblUserName.ForeColor = System.Drawing.Color.DimGray
        Me.lblUserName.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblUserName.Location = New System.Drawing.Point(392, 136)
        Me.lblUserName.Name = "lblUserName"
        Me.lblUserName.Size = New System.Drawing.Size(104, 24)
        Me.lblUserName.TabIndex = 24
        Me.lblUserName.Text = "담당자"
        Me.lblUserName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboAgeRange
        '
        Me.cboAgeRange.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboAgeRange.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboAgeRange.fnSetDefaultTextColor = True
        Me.cboAgeRange.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboAgeRange.ItemHeight = 19
        Me.cboAgeRange.Location = New System.Drawing.Point(120, 200)
        Me.cboAgeRange.Name = "cboAgeRange"
        Me.cboAgeRange.Size = New System.Drawing.Size(136, 25)
        Me.cboAgeRange.TabIndex = 15
        '
        'lblAgeRange
        '
        Me.lblAgeRange.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblAgeRange.ForeColor = System.Drawing.Color.DimGray
        Me.lblAgeRange.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblAgeRange.Location = New System.Drawing.Point(8, 200)
        Me.lblAgeRange.Name = "lblAgeRange"
        Me.lblAgeRange.Size = New System.Drawing.Size(104, 24)
        Me.lblAgeRange.TabIndex = 14
        Me.lblAgeRange.Text = "연령"
        Me.lblAgeRange.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnDupliCheckMobile
        '
        Me.btnDupliCheckMobile.BackColor = System.Drawing.Color.White
        Me.btnDupliCheckMobile.ForeColor = System.Drawing.Color.Black
        Me.btnDupliCheckMobile.Location = New System.Drawing.Point(264, 136)
        Me.btnDupliCheckMobile.Name = "btnDupliCheckMobile"
        Me.btnDupliCheckMobile.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.action
        Me.btnDupliCheckMobile.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnDupliCheckMobile.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnDupliCheckMobile.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnDupliCheckMobile.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnDupliCheckMobile.SetFocusMark = True
        Me.btnDupliCheckMobile.SetImageXGap = 0
        Me.btnDupliCheckMobile.SetImageYGap = 0
        Me.btnDupliCheckMobile.SetLeftRounding = True
        Me.btnDupliCheckMobile.SetOnOff = True
        Me.btnDupliCheckMobile.SetRightRounding = True
        Me.btnDupliCheckMobile.SetSubTextMode = False
        Me.btnDupliCheckMobile.SetXGap = 0
        Me.btnDupliCheckMobile.SetYGap = 0
        Me.btnDupliCheckMobile.Size = New System.Drawing.Size(56, 24)
        Me.btnDupliCheckMobile.TabIndex = 11
        Me.btnDupliCheckMobile.Text = "중복"
        Me.btnDupliCheckMobile.UseVisualStyleBackColor = False
        '
        'txtMobile1
        '
        Me.txtMobile1.BackColor = System.Drawing.Color.White
        Me.txtMobile1.ForeColor = System.Drawing.Color.Black
        Me.txtMobile1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtMobile1.Location = New System.Drawing.Point(120, 136)
        Me.txtMobile1.MaxLength = 40
        Me.txtMobile1.Name = "txtMobile1"
        Me.txtMobile1.SetBackColor = System.Drawing.Color.White
        Me.txtMobile1.SetBackColorChange = True
        Me.txtMobile1.SetEnterToTabTF = False
        Me.txtMobile1.SetForeColor = System.Drawing.Color.Black
        Me.txtMobile1.SetInputAutoComma = False
        Me.txtMobile1.SetInputDecimalPoint = False
        Me.txtMobile1.SetInputMinus = False
        Me.txtMobile1.SetInputNumber = True
        Me.txtMobile1.SetInputPlus = False
        Me.txtMobile1.Size = New System.Drawing.Size(136, 25)
        Me.txtMobile1.TabIndex = 10
        Me.txtMobile1.TextDefault = ""
        '
        'lblMobile1
        '
        Me.lblMobile1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblMobile1.ForeColor = System.Drawing.Color.DimGray
        Me.lblMobile1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMobile1.Location = New System.Drawing.Point(8, 136)
        Me.lblMobile1.Name = "lblMobile1"
        Me.lblMobile1.Size = New System.Drawing.Size(104, 24)
        Me.lblMobile1.TabIndex = 9
        Me.lblMobile1.Text = "휴대폰"
        Me.lblMobile1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboMemberGroup
        '
        Me.cboMemberGroup.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboMemberGroup.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMemberGroup.fnSetDefaultTextColor = True
        Me.cboMemberGroup.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboMemberGroup.ItemHeight = 19
        Me.cboMemberGroup.Location = New System.Drawing.Point(504, 104)
        Me.cboMemberGroup.Name = "cboMemberGroup"
        Me.cboMemberGroup.Size = New System.Drawing.Size(136, 25)
        Me.cboMemberGroup.TabIndex = 23
        '
        'lblMemberGroup
        '
        Me.lblMemberGroup.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblMemberGroup.ForeColor = System.Drawing.Color.DimGray
        Me.lblMemberGroup.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMemberGroup.Location = New System.Drawing.Point(392, 104)
        Me.lblMemberGroup.Name = "lblMemberGroup"
        Me.lblMemberGroup.Size = New System.Drawing.Size(104, 24)
        Me.lblMemberGroup.TabIndex = 22
        Me.lblMemberGroup.Text = "그룹"
        Me.lblMemberGroup.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtNickName
        '
        Me.txtNickName.BackColor = System.Drawing.Color.White
        Me.txtNickName.ForeColor = System.Drawing.Color.Black
        Me.txtNickName.Location = New System.Drawing.Point(120, 168)
        Me.txtNickName.MaxLength = 40
        Me.txtNickName.Name = "txtNickName"
        Me.txtNickName.SetBackColor = System.Drawing.Color.White
        Me.txtNickName.SetBackColorChange = True
        Me.txtNickName.SetEnterToTabTF = False
        Me.txtNickName.SetForeColor = System.Drawing.Color.Black
        Me.txtNickName.SetInputAutoComma = False
        Me.txtNickName.SetInputDecimalPoint = False
        Me.txtNickName.SetInputMinus = False
        Me.txtNickName.SetInputNumber = False
        Me.txtNickName.SetInputPlus = False
        Me.txtNickName.Size = New System.Drawing.Size(136, 25)
        Me.txtNickName.TabIndex = 13
        Me.txtNickName.TextDefault = ""
        '
        'lblNickName
        '
        Me.lblNickName.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblNickName.ForeColor = System.Drawing.Color.DimGray
        Me.lblNickName.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblNickName.Location = New System.Drawing.Point(8, 168)
        Me.lblNickName.Name = "lblNickName"
        Me.lblNickName.Size = New System.Drawing.Size(104, 24)
        Me.lblNickName.TabIndex = 12
        Me.lblNickName.Text = "별명"
        Me.lblNickName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMemberName
        '
        Me.txtMemberName.BackColor = System.Drawing.Color.White
        Me.txtMemberName.ForeColor = System.Drawing.Color.Black
        Me.txtMemberName.Location = New System.Drawing.Point(120, 72)
        Me.txtMemberName.MaxLength = 40
        Me.txtMemberName.Name = "txtMemberName"
        Me.txtMemberName.SetBackColor = System.Drawing.Color.White
        Me.txtMemberName.SetBackColorChange = True
        Me.txtMemberName.SetEnterToTabTF = False
        Me.txtMemberName.SetForeColor = System.Drawing.Color.Black
        Me.txtMemberName.SetInputAutoComma = False
        Me.txtMemberName.SetInputDecimalPoint = False
        Me.txtMemberName.SetInputMinus = False
        Me.txtMemberName.SetInputNumber = False
        Me.txtMemberName.SetInputPlus = False
        Me.txtMemberName.Size = New System.Drawing.Size(136, 25)
        Me.txtMemberName.TabIndex = 5
        Me.txtMemberName.TextDefault = ""
        '
        'lblMemberName
        '
        Me.lblMemberName.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblMemberName.ForeColor = System.Drawing.Color.DimGray
        Me.lblMemberName.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMemberName.Location = New System.Drawing.Point(8, 72)
        Me.lblMemberName.Name = "lblMemberName"
        Me.lblMemberName.Size = New System.Drawing.Size(104, 24)
        Me.lblMemberName.TabIndex = 4
        Me.lblMemberName.Text = "이름"
        Me.lblMemberName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label21.ForeColor = System.Drawing.Color.MediumSeaGreen
        Me.Label21.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label21.Location = New System.Drawing.Point(8, 8)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(432, 23)
        Me.Label21.TabIndex = 0
        Me.Label21.Text = "회원 등록 (간편모드)"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'rsInputMode
        '
        Me.rsInputMode.BackColor = System.Drawing.Color.Transparent
        Me.rsInputMode.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.rsInputMode.Checked = True
        Me.rsInputMode.fn3rdStatus = False
        Me.rsInputMode.fnChecked = True
        Me.rsInputMode.fnSelected = 0
        Me.rsInputMode.fnSet3rdText = "Center"
        Me.rsInputMode.fnSet3rdValue = "1"
        Me.rsInputMode.fnSetOffText = "간편모드"
        Me.rsInputMode.fnSetOffValue = "2"
        Me.rsInputMode.fnSetOnText = "상세모드"
        Me.rsInputMode.fnSetOnValue = "0"
        Me.rsInputMode.Location = New System.Drawing.Point(8, 476)
        Me.rsInputMode.Name = "rsInputMode"
        Me.rsInputMode.Selected = 0
        Me.rsInputMode.Size = New System.Drawing.Size(160, 24)
        Me.rsInputMode.TabIndex = 4
        '
        'cboAdverChannel
        '
        Me.cboAdverChannel.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboAdverChannel.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboAdverChannel.fnSetDefaultTextColor = True
        Me.cboAdverChannel.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboAdverChannel.ItemHeight = 19
        Me.cboAdverChannel.Location = New System.Drawing.Point(120, 264)
        Me.cboAdverChannel.Name = "cboAdverChannel"
        Me.cboAdverChannel.Size = New System.Drawing.Size(136, 25)
        Me.cboAdverChannel.TabIndex = 19
        '
        'lblAdverChannel
        '
        Me.lblAdverChannel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblAdverChannel.ForeColor = System.Drawing.Color.DimGray
        Me.lblAdverChannel.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblAdverChannel.Location = New System.Drawing.Point(8, 264)
        Me.lblAdverChannel.Name = "lblAdverChannel"
        Me.lblAdverChannel.Size = New System.Drawing.Size(104, 24)
        Me.lblAdverChannel.TabIndex = 18
        Me.lblAdverChannel.Text = "유입 경로"
        Me.lblAdverChannel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboRegReason
        '
        Me.cboRegReason.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboRegReason.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboRegReason.fnSetDefaultTextColor = True
        Me.cboRegReason.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboRegReason.ItemHeight = 19
        Me.cboRegReason.Location = New System.Drawing.Point(120, 232)
        Me.cboRegReason.Name = "cboRegReason"
        Me.cboRegReason.Size = New System.Drawing.Size(136, 25)
        Me.cboRegReason.TabIndex = 17
        '
        'lblRegReason
        '
        Me.lblRegReason.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblRegReason.ForeColor = System.Drawing.Color.DimGray
        Me.lblRegReason.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRegReason.Location = New System.Drawing.Point(8, 232)
        Me.lblRegReason.Name = "lblRegReason"
        Me.lblRegReason.Size = New System.Drawing.Size(104, 24)
        Me.lblRegReason.TabIndex = 16
        Me.lblRegReason.Text = "등록 목적"
        Me.lblRegReason.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblEtc1
        '
        Me.lblEtc1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblEtc1.ForeColor = System.Drawing.Color.DimGray
        Me.lblEtc1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblEtc1.Location = New System.Drawing.Point(392, 232)
        Me.lblEtc1.Name = "lblEtc1"
        Me.lblEtc1.Size = New System.Drawing.Size(104, 24)
        Me.lblEtc1.TabIndex = 30
        Me.lblEtc1.Text = "기타1"
        Me.lblEtc1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblEtc2
        '
        Me.lblEtc2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblEtc2.ForeColor = System.Drawing.Color.DimGray
        Me.lblEtc2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblEtc2.Location = New System.Drawing.Point(392, 264)
        Me.lblEtc2.Name = "lblEtc2"
        Me.lblEtc2.Size = New System.Drawing.Size(104, 24)
        Me.lblEtc2.TabIndex = 32
        Me.lblEtc2.Text = "기타2"
        Me.lblEtc2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtEtcInfo1
        '
        Me.txtEtcInfo1.BackColor = System.Drawing.Color.White
        Me.txtEtcInfo1.ForeColor = System.Drawing.Color.Black
        Me.txtEtcInfo1.Location = New System.Drawing.Point(504, 232)
        Me.txtEtcInfo1.MaxLength = 40
        Me.txtEtcInfo1.Name = "txtEtcInfo1"
        Me.txtEtcInfo1.SetBackColor = System.Drawing.Color.White
        Me.txtEtcInfo1.SetBackColorChange = True
        Me.txtEtcInfo1.SetEnterToTabTF = False
        Me.txtEtcInfo1.SetForeColor = System.Drawing.Color.Black
        Me.txtEtcInfo1.SetInputAutoComma = False
        Me.txtEtcInfo1.SetInputDecimalPoint = False
        Me.txtEtcInfo1.SetInputMinus = False
        Me.txtEtcInfo1.SetInputNumber = False
        Me.txtEtcInfo1.SetInputPlus = False
        Me.txtEtcInfo1.Size = New System.Drawing.Size(136, 25)
        Me.txtEtcInfo1.TabIndex = 31
        Me.txtEtcInfo1.TextDefault = ""
        '
        'txtEtcInfo2
        '
        Me.txtEtcInfo2.BackColor = System.Drawing.Color.White
        Me.txtEtcInfo2.ForeColor = System.Drawing.Color.Black
        Me.txtEtcInfo2.Location = New System.Drawing.Point(504, 264)
        Me.txtEtcInfo2.MaxLength = 40
        Me.txtEtcInfo2.Name = "txtEtcInfo2"
        Me.txtEtcInfo2.SetBackColor = System.Drawing.Color.White
        Me.txtEtcInfo2.SetBackColorChange = True
        Me.txtEtcInfo2.SetEnterToTabTF = False
        Me.txtEtcInfo2.SetForeColor = System.Drawing.Color.Black
        Me.txtEtcInfo2.SetInputAutoComma = False
        Me.txtEtcInfo2.SetInputDecimalPoint = False
        Me.txtEtcInfo2.SetInputMinus = False
        Me.txtEtcInfo2.SetInputNumber = False
        Me.txtEtcInfo2.SetInputPlus = False
        Me.txtEtcInfo2.Size = New System.Drawing.Size(136, 25)
        Me.txtEtcInfo2.TabIndex = 33
        Me.txtEtcInfo2.TextDefault = ""
        '
        'txtMemberNo
        '
        Me.txtMemberNo.BackColor = System.Drawing.Color.White
        Me.txtMemberNo.ForeColor = System.Drawing.Color.Black
        Me.txtMemberNo.Location = New System.Drawing.Point(120, 40)
        Me.txtMemberNo.MaxLength = 20
        Me.txtMemberNo.Name = "txtMemberNo"
        Me.txtMemberNo.SetBackColor = System.Drawing.Color.White
        Me.txtMemberNo.SetBackColorChange = True
        Me.txtMemberNo.SetEnterToTabTF = False
        Me.txtMemberNo.SetForeColor = System.Drawing.Color.Black
        Me.txtMemberNo.SetInputAutoComma = False
        Me.txtMemberNo.SetInputDecimalPoint = False
        Me.txtMemberNo.SetInputMinus = False
        Me.txtMemberNo.SetInputNumber = False
        Me.txtMemberNo.SetInputPlus = False
        Me.txtMemberNo.Size = New System.Drawing.Size(136, 25)
        Me.txtMemberNo.TabIndex = 2
        Me.txtMemberNo.TextDefault = ""
        '
        'chkAutoMemberNo
        '
        Me.chkAutoMemberNo.BackColor = System.Drawing.Color.Transparent
        Me.chkAutoMemberNo.Checked = False
        Me.chkAutoMemberNo.EventEnabled = True
        Me.chkAutoMemberNo.fnGetText = "자동"
        Me.chkAutoMemberNo.Location = New System.Drawing.Point(264, 40)
        Me.chkAutoMemberNo.Name = "chkAutoMemberNo"
        Me.chkAutoMemberNo.Size = New System.Drawing.Size(88, 24)
        Me.chkAutoMemberNo.TabIndex = 3
        Me.chkAutoMemberNo.TabStop = False
        '
        'lblMemberNo
        '
        Me.lblMemberNo.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblMemberNo.ForeColor = System.Drawing.Color.DimGray
        Me.lblMemberNo.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMemberNo.Location = New System.Drawing.Point(8, 40)
        Me.lblMemberNo.Name = "lblMemberNo"
        Me.lblMemberNo.Size = New System.Drawing.Size(104, 24)
        Me.lblMemberNo.TabIndex = 1
        Me.lblMemberNo.Text = "회원 번호"
        Me.lblMemberNo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMemberAddr
        '
        Me.txtMemberAddr.BackColor = System.Drawing.Color.White
        Me.txtMemberAddr.ForeColor = System.Drawing.Color.Black
        Me.txtMemberAddr.Location = New System.Drawing.Point(120, 296)
        Me.txtMemberAddr.MaxLength = 200
        Me.txtMemberAddr.Name = "txtMemberAddr"
        Me.txtMemberAddr.SetBackColor = System.Drawing.Color.White
        Me.txtMemberAddr.SetBackColorChange = True
        Me.txtMemberAddr.SetEnterToTabTF = False
        Me.txtMemberAddr.SetForeColor = System.Drawing.Color.Black
        Me.txtMemberAddr.SetInputAutoComma = False
        Me.txtMemberAddr.SetInputDecimalPoint = False
        Me.txtMemberAddr.SetInputMinus = False
        Me.txtMemberAddr.SetInputNumber = False
        Me.txtMemberAddr.SetInputPlus = False
        Me.txtMemberAddr.Size = New System.Drawing.Size(520, 25)
        Me.txtMemberAddr.TabIndex = 35
        Me.txtMemberAddr.TextDefault = ""
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label3.ForeColor = System.Drawing.Color.DimGray
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(8, 296)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(104, 24)
        Me.Label3.TabIndex = 34
        Me.Label3.Text = "주소"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkPushTF
        '
        Me.chkPushTF.BackColor = System.Drawing.Color.Transparent
        Me.chkPushTF.Checked = True
        Me.chkPushTF.EventEnabled = True
        Me.chkPushTF.fnGetText = "카톡"
        Me.chkPushTF.Location = New System.Drawing.Point(192, 328)
        Me.chkPushTF.Name = "chkPushTF"
        Me.chkPushTF.Size = New System.Drawing.Size(64, 24)
        Me.chkPushTF.TabIndex = 38
        '
        'chkMarketingTF
        '
        Me.chkMarketingTF.BackColor = System.Drawing.Color.Transparent
        Me.chkMarketingTF.Checked = True
        Me.chkMarketingTF.EventEnabled = True
        Me.chkMarketingTF.fnGetText = "광고"
        Me.chkMarketingTF.Location = New System.Drawing.Point(344, 328)
        Me.chkMarketingTF.Name = "chkMarketingTF"
        Me.chkMarketingTF.Size = New System.Drawing.Size(104, 24)
        Me.chkMarketingTF.TabIndex = 40
        '
        'chkEmailTF
        '
        Me.chkEmailTF.BackColor = System.Drawing.Color.Transparent
        Me.chkEmailTF.Checked = True
        Me.chkEmailTF.EventEnabled = True
        Me.chkEmailTF.fnGetText = "이메일"
        Me.chkEmailTF.Location = New System.Drawing.Point(264, 328)
        Me.chkEmailTF.Name = "chkEmailTF"
        Me.chkEmailTF.Size = New System.Drawing.Size(72, 24)
        Me.chkEmailTF.TabIndex = 39
        '
        'chkSmsTF
        '
        Me.chkSmsTF.BackColor = System.Drawing.Color.Transparent
        Me.chkSmsTF.Checked = True
        Me.chkSmsTF.EventEnabled = True
        Me.chkSmsTF.fnGetText = "문자"
        Me.chkSmsTF.Location = New System.Drawing.Point(120, 328)
        Me.chkSmsTF.Name = "chkSmsTF"
        Me.chkSmsTF.Size = New System.Drawing.Size(64, 24)
        Me.chkSmsTF.TabIndex = 37
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label18.ForeColor = System.Drawing.Color.DimGray
        Me.Label18.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label18.Location = New System.Drawing.Point(8, 328)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(104, 24)
        Me.Label18.TabIndex = 36
        Me.Label18.Text = "동의"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnOkAfterMenu
        '
        Me.btnOkAfterMenu.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOkAfterMenu.BackColor = System.Drawing.Color.White
        Me.btnOkAfterMenu.ForeColor = System.Drawing.Color.White
        Me.btnOkAfterMenu.Location = New System.Drawing.Point(512, 472)
        Me.btnOkAfterMenu.Name = "btnOkAfterMenu"
        Me.btnOkAfterMenu.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.common
        Me.btnOkAfterMenu.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnOkAfterMenu.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnOkAfterMenu.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnOkAfterMenu.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnOkAfterMenu.SetFocusMark = True
        Me.btnOkAfterMenu.SetImageXGap = 0
        Me.btnOkAfterMenu.SetImageYGap = 0
        Me.btnOkAfterMenu.SetLeftRounding = True
        Me.btnOkAfterMenu.SetOnOff = True
        Me.btnOkAfterMenu.SetRightRounding = True
        Me.btnOkAfterMenu.SetSubTextMode = False
        Me.btnOkAfterMenu.SetXGap = 0
        Me.btnOkAfterMenu.SetYGap = 0
        Me.btnOkAfterMenu.Size = New System.Drawing.Size(33, 32)
        Me.btnOkAfterMenu.TabIndex = 2
        Me.btnOkAfterMenu.Text = "▼"
        Me.btnOkAfterMenu.UseVisualStyleBackColor = False
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuOk, Me.ToolStripSeparator1, Me.mnuOkPayment, Me.munOkReserve, Me.mnuOkCounsel})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(231, 98)
        '
        'mnuOk
        '
        Me.mnuOk.Name = "mnuOk"
        Me.mnuOk.Size = New System.Drawing.Size(230, 22)
        Me.mnuOk.Text = "확인 (아무 작업도 하지 않음)"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(227, 6)
        '
        'mnuOkPayment
        '
        Me.mnuOkPayment.Name = "mnuOkPayment"
        Me.mnuOkPayment.Size = New System.Drawing.Size(230, 22)
        Me.mnuOkPayment.Text = "판매 등록"
        '
        'munOkReserve
        '
        Me.munOkReserve.Name = "munOkReserve"
        Me.munOkReserve.Size = New System.Drawing.Size(230, 22)
        Me.munOkReserve.Text = "예약 등록"
        '
        'mnuOkCounsel
        '
        Me.mnuOkCounsel.Name = "mnuOkCounsel"
        Me.mnuOkCounsel.Size = New System.Drawing.Size(230, 22)
        Me.mnuOkCounsel.Text = "상담 등록"
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label28.ForeColor = System.Drawing.Color.DimGray
        Me.Label28.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label28.Location = New System.Drawing.Point(392, 72)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(104, 24)
        Me.Label28.TabIndex = 20
        Me.Label28.Text = "성별"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtCallName
        '
        Me.txtCallName.BackColor = System.Drawing.Color.White
        Me.txtCallName.ForeColor = System.Drawing.Color.Black
        Me.txtCallName.Location = New System.Drawing.Point(120, 104)
        Me.txtCallName.MaxLength = 20
        Me.txtCallName.Name = "txtCallName"
        Me.txtCallName.SetBackColor = System.Drawing.Color.White
        Me.txtCallName.SetBackColorChange = True
        Me.txtCallName.SetEnterToTabTF = False
        Me.txtCallName.SetForeColor = System.Drawing.Color.Black
        Me.txtCallName.SetInputAutoComma = False
        Me.txtCallName.SetInputDecimalPoint = False
        Me.txtCallName.SetInputMinus = False
        Me.txtCallName.SetInputNumber = False
        Me.txtCallName.SetInputPlus = False
        Me.txtCallName.Size = New System.Drawing.Size(136, 25)
        Me.txtCallName.TabIndex = 8
        Me.txtCallName.TextDefault = "~씨, ~님 등"
        '
        'lblCallName
        '
        Me.lblCallName.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblCallName.ForeColor = System.Drawing.Color.DimGray
        Me.lblCallName.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblCallName.Location = New System.Drawing.Point(8, 104)
        Me.lblCallName.Name = "lblCallName"
        Me.lblCallName.Size = New System.Drawing.Size(104, 24)
        Me.lblCallName.TabIndex = 7
        Me.lblCallName.Text = "호칭"
        Me.lblCallName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnDupliCheckName
        '
        Me.btnDupliCheckName.BackColor = System.Drawing.Color.White
        Me.btnDupliCheckName.ForeColor = System.Drawing.Color.Black
        Me.btnDupliCheckName.Location = New System.Drawing.Point(264, 72)
        Me.btnDupliCheckName.Name = "btnDupliCheckName"
        Me.btnDupliCheckName.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.action
        Me.btnDupliCheckName.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnDupliCheckName.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnDupliCheckName.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnDupliCheckName.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnDupliCheckName.SetFocusMark = True
        Me.btnDupliCheckName.SetImageXGap = 0
        Me.btnDupliCheckName.SetImageYGap = 0
        Me.btnDupliCheckName.SetLeftRounding = True
        Me.btnDupliCheckName.SetOnOff = True
        Me.btnDupliCheckName.SetRightRounding = True
        Me.btnDupliCheckName.SetSubTextMode = False
        Me.btnDupliCheckName.SetXGap = 0
        Me.btnDupliCheckName.SetYGap = 0
        Me.btnDupliCheckName.Size = New System.Drawing.Size(56, 24)
        Me.btnDupliCheckName.TabIndex = 6
        Me.btnDupliCheckName.Text = "중복"
        Me.btnDupliCheckName.UseVisualStyleBackColor = False
        '
        'rsGender
        '
        Me.rsGender.BackColor = System.Drawing.Color.Transparent
        Me.rsGender.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.rsGender.Checked = True
        Me.rsGender.fn3rdStatus = True
        Me.rsGender.fnChecked = True
        Me.rsGender.fnSelected = 0
        Me.rsGender.fnSet3rdText = "남"
        Me.rsGender.fnSet3rdValue = "1"
        Me.rsGender.fnSetOffText = "여"
        Me.rsGender.fnSetOffValue = "0"
        Me.rsGender.fnSetOnText = "모름"
        Me.rsGender.fnSetOnValue = "-1"
        Me.rsGender.Location = New System.Drawing.Point(504, 72)
        Me.rsGender.Name = "rsGender"
        Me.rsGender.Selected = 0
        Me.rsGender.Size = New System.Drawing.Size(136, 24)
        Me.rsGender.TabIndex = 21
        '
        'frmMemberAddSimple
        '
        Me.ClientSize = New System.Drawing.Size(664, 512)
        Me.Controls.Add(Me.btnOkAfterMenu)
        Me.Controls.Add(Me.rsInputMode)
        Me.Name = "frmMemberAddSimple"
        Me.Text = "회원 등록"
        Me.Controls.SetChildIndex(Me.rsInputMode, 0)
        Me.Controls.SetChildIndex(Me.btnOkAfterMenu, 0)
        Me.Controls.SetChildIndex(Me.pnlMain, 0)
        Me.Controls.SetChildIndex(Me.btnOk, 0)
        Me.Controls.SetChildIndex(Me.btnCancel, 0)
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents txtKioskPwd As RiverControl.RiverTextBox
    Friend WithEvents txtCardNumber As RiverControl.RiverTextBox
    Friend WithEvents Label47 As Label
    Friend WithEvents Label48 As Label
    Friend WithEvents txtMemberMemo As RiverControl.RiverTextBox
    Friend WithEvents Label46 As Label
    Friend WithEvents cboUserName As RiverControl.RiverCombo
    Friend WithEvents lblUserName As Label
    Friend WithEvents cboAgeRange As RiverControl.RiverCombo
    Friend WithEvents lblAgeRange As Label
    Friend WithEvents btnDupliCheckMobile As RiverControl.RiverButton
    Friend WithEvents txtMobile1 As RiverControl.RiverTextBox
    Friend WithEvents lblMobile1 As Label
    Friend WithEvents cboMemberGroup As RiverControl.RiverCombo
    Friend WithEvents lblMemberGroup As Label
    Friend WithEvents txtNickName As RiverControl.RiverTextBox
    Friend WithEvents lblNickName As Label
    Friend WithEvents txtMemberName As RiverControl.RiverTextBox
    Friend WithEvents lblMemberName As Label
    Friend WithEvents Label21 As Label
    Friend WithEvents rsInputMode As RiverControl.rcSwitch
    Friend WithEvents cboAdverChannel As RiverControl.RiverCombo
    Friend WithEvents lblAdverChannel As Label
    Friend WithEvents cboRegReason As RiverControl.RiverCombo
    Friend WithEvents lblRegReason As Label
    Friend WithEvents lblEtc1 As Label
    Friend WithEvents lblEtc2 As Label
    Friend WithEvents txtEtcInfo1 As RiverControl.RiverTextBox
    Friend WithEvents txtEtcInfo2 As RiverControl.RiverTextBox
    Friend WithEvents txtMemberNo As RiverControl.RiverTextBox
    Friend WithEvents chkAutoMemberNo As RiverControl.rcCheckBox
    Friend WithEvents lblMemberNo As Label
    Friend WithEvents txtMemberAddr As RiverControl.RiverTextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents chkPushTF As RiverControl.rcCheckBox
    Friend WithEvents chkMarketingTF As RiverControl.rcCheckBox
    Friend WithEvents chkEmailTF As RiverControl.rcCheckBox
    Friend WithEvents chkSmsTF As RiverControl.rcCheckBox
    Friend WithEvents Label18 As Label
    Friend WithEvents btnOkAfterMenu As RiverControl.RiverButton
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents mnuOk As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents mnuOkPayment As ToolStripMenuItem
    Friend WithEvents munOkReserve As ToolStripMenuItem
    Friend WithEvents mnuOkCounsel As ToolStripMenuItem
    Friend WithEvents Label28 As Label
    Friend WithEvents txtCallName As RiverControl.RiverTextBox
    Friend WithEvents lblCallName As Label
    Friend WithEvents btnDupliCheckName As RiverControl.RiverButton
    Friend WithEvents rsGender As RiverControl.rcSwitch
End Class
