<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSmsSendNew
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSmsSendNew))
        Me.btnSenderList = New RiverControl.RiverButton()
        Me.RcDottedLine2 = New RiverControl.rcDottedLine()
        Me.btnSmsRecharge = New RiverControl.RiverButton()
        Me.cboSender = New RiverControl.RiverCombo()
        Me.chkAdverTF = New RiverControl.rcCheckBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtRemidInfo = New System.Windows.Forms.Label()
        Me.dtpReserveDate = New System.Windows.Forms.DateTimePicker()
        Me.dtpReserveTime = New System.Windows.Forms.DateTimePicker()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.chkReserveTF = New RiverControl.rcCheckBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lvMacro = New RiverControl.RiverLsitView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.TabControl2 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.RiverPanel8 = New RiverControl.RiverPanel()
        Me.lvSmsMember = New RiverControl.RiverLsitView()
        Me.chMemberName = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chNickName = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chGender = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chAgeRange = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chMobile1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chMobile2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.stMember = New RiverControl.rcStatusLabel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.btnGiftSend = New RiverControl.RiverButton()
        Me.btnAutoReleaseDeny = New RiverControl.RiverButton()
        Me.btnSelectReverse = New RiverControl.RiverButton()
        Me.btnSelectAll = New RiverControl.RiverButton()
        Me.btnDeSelectAll = New RiverControl.RiverButton()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.RiverPanel2 = New RiverControl.RiverPanel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.cboReceiver = New RiverControl.RiverCombo()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.rsModal = New RiverControl.rcSwitch()
        Me.chkDelayTF = New RiverControl.rcCheckBox()
        Me.txtModalMsg = New RiverControl.rcCommentLabel()
        Me.RiverPanel4 = New RiverControl.RiverPanel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.RcDottedLine3 = New RiverControl.rcDottedLine()
        Me.RcCheckBox1 = New RiverControl.rcCheckBox()
        Me.clNoMoney = New RiverControl.rcCommentLabel()
        Me.txtMemberCount = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.UcMsgBox1 = New RenriLia.ucMsgBox()
        Me.pbUpload = New System.Windows.Forms.ProgressBar()
        Me.btnSavedMessage = New RiverControl.RiverButton()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl2.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.RiverPanel8.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.RiverPanel2.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.RiverPanel4.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(936, 648)
        Me.btnCancel.TabIndex = 3
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(760, 648)
        Me.btnOk.Size = New System.Drawing.Size(168, 32)
        Me.btnOk.TabIndex = 2
        Me.btnOk.Text = "메시지 전송"
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.btnSavedMessage)
        Me.pnlMain.Controls.Add(Me.UcMsgBox1)
        Me.pnlMain.Controls.Add(Me.clNoMoney)
        Me.pnlMain.Controls.Add(Me.txtMemberCount)
        Me.pnlMain.Controls.Add(Me.Label13)
        Me.pnlMain.Controls.Add(Me.RcCheckBox1)
        Me.pnlMain.Controls.Add(Me.RcDottedLine3)
        Me.pnlMain.Controls.Add(Me.Label6)
        Me.pnlMain.Controls.Add(Me.Label4)
        Me.pnlMain.Controls.Add(Me.chkDelayTF)
        Me.pnlMain.Controls.Add(Me.btnSenderList)
        Me.pnlMain.Controls.Add(Me.cboReceiver)
        Me.pnlMain.Controls.Add(Me.RcDottedLine2)
        Me.pnlMain.Controls.Add(Me.btnSmsRecharge)
        Me.pnlMain.Controls.Add(Me.cboSender)
        Me.pnlMain.Controls.Add(Me.chkAdverTF)
        Me.pnlMain.Controls.Add(Me.Label2)
        Me.pnlMain.Controls.Add(Me.Label1)
        Me.pnlMain.Controls.Add(Me.txtRemidInfo)
        Me.pnlMain.Controls.Add(Me.dtpReserveDate)
        Me.pnlMain.Controls.Add(Me.dtpReserveTime)
        Me.pnlMain.Controls.Add(Me.Label5)
        Me.pnlMain.Controls.Add(Me.chkReserveTF)
        Me.pnlMain.Size = New System.Drawing.Size(368, 632)
        '
        'btnSenderList
        '
        Me.btnSenderList.BackColor = System.Drawing.Color.White
        Me.btnSenderList.ForeColor = System.Drawing.Color.Black
        Me.btnSenderList.Location = New System.Drawing.Point(248, 600)
        Me.btnSenderList.Name = "btnSenderList"
        Me.btnSenderList.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.MonoRight
        Me.btnSenderList.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnSenderList.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnSenderList.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnSenderList.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnSenderList.SetFocusMark = True
        Me.btnSenderList.SetImageXGap = 0
        Me.btnSenderList.SetImageYGap = 0
        Me.btnSenderList.SetLeftRounding = True
        Me.btnSenderList.SetOnOff = True
        Me.btnSenderList.SetRightRounding = True
        Me.btnSenderList.SetSubTextMode = False
        Me.btnSenderList.SetXGap = 0
        Me.btnSenderList.SetYGap = 0
        Me.btnSenderList.Size = New System.Drawing.Size(112, 24)
        Me.btnSenderList.TabIndex = 14
        Me.btnSenderList.Text = "발신번호 등록"
        Me.btnSenderList.UseVisualStyleBackColor = False
        '
        'RcDottedLine2
        '
        Me.RcDottedLine2.BackColor = System.Drawing.Color.Transparent
        Me.RcDottedLine2.BackgroundImage = CType(resources.GetObject("RcDottedLine2.BackgroundImage"), System.Drawing.Image)
        Me.RcDottedLine2.Location = New System.Drawing.Point(8, 376)
        Me.RcDottedLine2.Name = "RcDottedLine2"
        Me.RcDottedLine2.Size = New System.Drawing.Size(352, 9)
        Me.RcDottedLine2.TabIndex = 6
        Me.RcDottedLine2.TabStop = False
        '
        'btnSmsRecharge
        '
        Me.btnSmsRecharge.BackColor = System.Drawing.Color.White
        Me.btnSmsRecharge.ForeColor = System.Drawing.Color.Black
        Me.btnSmsRecharge.Location = New System.Drawing.Point(128, 600)
        Me.btnSmsRecharge.Name = "btnSmsRecharge"
        Me.btnSmsRecharge.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.MonoRight
        Me.btnSmsRecharge.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnSmsRecharge.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnSmsRecharge.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnSmsRecharge.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnSmsRecharge.SetFocusMark = True
        Me.btnSmsRecharge.SetImageXGap = 0
        Me.btnSmsRecharge.SetImageYGap = 0
        Me.btnSmsRecharge.SetLeftRounding = True
        Me.btnSmsRecharge.SetOnOff = True
        Me.btnSmsRecharge.SetRightRounding = True
        Me.btnSmsRecharge.SetSubTextMode = False
        Me.btnSmsRecharge.SetXGap = 0
        Me.btnSmsRecharge.SetYGap = 0
        Me.btnSmsRecharge.Size = New System.Drawing.Size(112, 24)
        Me.btnSmsRecharge.TabIndex = 9
        Me.btnSmsRecharge.Text = "충전 신청"
        Me.btnSmsRecharge.UseVisualStyleBackColor = False
        '
        'cboSender
        '
        Me.cboSender.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboSender.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSender.fnSetDefaultTextColor = True
        Me.cboSender.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.cboSender.FormattingEnabled = True
        Me.cboSender.ItemHeight = 19
        Me.cboSender.Location = New System.Drawing.Point(120, 488)
        Me.cboSender.Name = "cboSender"
        Me.cboSender.Size = New System.Drawing.Size(240, 25)
        Me.cboSender.TabIndex = 13
        '
        'chkAdverTF
        '
        Me.chkAdverTF.BackColor = System.Drawing.Color.Transparent
        Me.chkAdverTF.Checked = False
        Me.chkAdverTF.EventEnabled = True
        Me.chkAdverTF.fnGetText = "광고"
        Me.chkAdverTF.Location = New System.Drawing.Point(120, 552)
        Me.chkAdverTF.Name = "chkAdverTF"
        Me.chkAdverTF.Size = New System.Drawing.Size(64, 24)
        Me.chkAdverTF.TabIndex = 18
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.ForeColor = System.Drawing.Color.DimGray
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Location = New System.Drawing.Point(8, 456)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(104, 24)
        Me.Label2.TabIndex = 10
        Me.Label2.Text = "받는 사람"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(8, 392)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 24)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "충전 잔액"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtRemidInfo
        '
        Me.txtRemidInfo.BackColor = System.Drawing.Color.Transparent
        Me.txtRemidInfo.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtRemidInfo.ForeColor = System.Drawing.Color.SteelBlue
        Me.txtRemidInfo.Location = New System.Drawing.Point(120, 393)
        Me.txtRemidInfo.Name = "txtRemidInfo"
        Me.txtRemidInfo.Size = New System.Drawing.Size(240, 23)
        Me.txtRemidInfo.TabIndex = 8
        Me.txtRemidInfo.Text = "0원"
        Me.txtRemidInfo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'dtpReserveDate
        '
        Me.dtpReserveDate.Enabled = False
        Me.dtpReserveDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpReserveDate.Location = New System.Drawing.Point(144, 520)
        Me.dtpReserveDate.Name = "dtpReserveDate"
        Me.dtpReserveDate.Size = New System.Drawing.Size(96, 25)
        Me.dtpReserveDate.TabIndex = 16
        '
        'dtpReserveTime
        '
        Me.dtpReserveTime.CustomFormat = "tt hh시 mm분"
        Me.dtpReserveTime.Enabled = False
        Me.dtpReserveTime.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpReserveTime.Location = New System.Drawing.Point(248, 520)
        Me.dtpReserveTime.Name = "dtpReserveTime"
        Me.dtpReserveTime.ShowUpDown = True
        Me.dtpReserveTime.Size = New System.Drawing.Size(112, 25)
        Me.dtpReserveTime.TabIndex = 17
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label5.ForeColor = System.Drawing.Color.DimGray
        Me.Label5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.Location = New System.Drawing.Point(8, 488)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(104, 24)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "보내는 사람"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkReserveTF
        '
        Me.chkReserveTF.BackColor = System.Drawing.Color.Transparent
        Me.chkReserveTF.Checked = False
        Me.chkReserveTF.EventEnabled = True
        Me.chkReserveTF.fnGetText = " "
        Me.chkReserveTF.Location = New System.Drawing.Point(120, 521)
        Me.chkReserveTF.Name = "chkReserveTF"
        Me.chkReserveTF.Size = New System.Drawing.Size(64, 23)
        Me.chkReserveTF.TabIndex = 15
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.DimGray
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(8, 9)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(584, 23)
        Me.Label3.TabIndex = 14
        Me.Label3.Text = "매크로는 메시지 전송시 회원의 실데이터로 변경되어 전송됩니다."
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lvMacro
        '
        Me.lvMacro.AllowColumnReorder = True
        Me.lvMacro.AutoNoResult = False
        Me.lvMacro.AutoSort = True
        Me.lvMacro.AutoSortEndUpdate = True
        Me.lvMacro.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lvMacro.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2})
        Me.lvMacro.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lvMacro.fnSetColumnSizeSaveTF = True
        Me.lvMacro.fnSetCopyTF = True
        Me.lvMacro.fnSetDelTF = True
        Me.lvMacro.fnUseFilterTF = False
        Me.lvMacro.FullRowSelect = True
        Me.lvMacro.GridLines = True
        Me.lvMacro.HideSelection = False
        Me.lvMacro.Location = New System.Drawing.Point(1, 41)
        Me.lvMacro.Name = "lvMacro"
        Me.lvMacro.Size = New System.Drawing.Size(636, 538)
        Me.lvMacro.TabIndex = 13
        Me.lvMacro.UseCompatibleStateImageBehavior = False
        Me.lvMacro.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "매크로"
        Me.ColumnHeader1.Width = 100
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "설명"
        Me.ColumnHeader2.Width = 400
        '
        'TabControl2
        '
        Me.TabControl2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl2.Controls.Add(Me.TabPage1)
        Me.TabControl2.Controls.Add(Me.TabPage3)
        Me.TabControl2.Location = New System.Drawing.Point(-1, -1)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.Padding = New System.Drawing.Point(12, 8)
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(658, 633)
        Me.TabControl2.TabIndex = 1
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.TabPage1.Controls.Add(Me.RiverPanel8)
        Me.TabPage1.Location = New System.Drawing.Point(4, 36)
        Me.TabPage1.Margin = New System.Windows.Forms.Padding(0)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(5, 7, 7, 6)
        Me.TabPage1.Size = New System.Drawing.Size(650, 593)
        Me.TabPage1.TabIndex = 1
        Me.TabPage1.Text = "전송 대상"
        '
        'RiverPanel8
        '
        Me.RiverPanel8.Controls.Add(Me.lvSmsMember)
        Me.RiverPanel8.Controls.Add(Me.stMember)
        Me.RiverPanel8.Controls.Add(Me.Panel3)
        Me.RiverPanel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RiverPanel8.fnSetDiameter = 0
        Me.RiverPanel8.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.RiverPanel8.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.RiverPanel8.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.RiverPanel8.Location = New System.Drawing.Point(5, 7)
        Me.RiverPanel8.Name = "RiverPanel8"
        Me.RiverPanel8.Padding = New System.Windows.Forms.Padding(1)
        Me.RiverPanel8.Size = New System.Drawing.Size(638, 580)
        Me.RiverPanel8.TabIndex = 40
        '
        'lvSmsMember
        '
        Me.lvSmsMember.AllowColumnReorder = True
        Me.lvSmsMember.AutoNoResult = False
        Me.lvSmsMember.AutoSort = True
        Me.lvSmsMember.AutoSortEndUpdate = True
        Me.lvSmsMember.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lvSmsMember.CheckBoxes = True
        Me.lvSmsMember.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.chMemberName, Me.chNickName, Me.chGender, Me.chAgeRange, Me.chMobile1, Me.chMobile2, Me.ColumnHeader4, Me.ColumnHeader3})
        Me.lvSmsMember.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lvSmsMember.fnSetColumnSizeSaveTF = True
        Me.lvSmsMember.fnSetCopyTF = False
        Me.lvSmsMember.fnSetDelTF = True
        Me.lvSmsMember.fnUseFilterTF = False
        Me.lvSmsMember.FullRowSelect = True
        Me.lvSmsMember.GridLines = True
        Me.lvSmsMember.HideSelection = False
        Me.lvSmsMember.Location = New System.Drawing.Point(1, 41)
        Me.lvSmsMember.Name = "lvSmsMember"
        Me.lvSmsMember.Size = New System.Drawing.Size(636, 515)
        Me.lvSmsMember.TabIndex = 1
        Me.lvSmsMember.UseCompatibleStateImageBehavior = False
        Me.lvSmsMember.View = System.Windows.Forms.View.Details
        '
        'chMemberName
        '
        Me.chMemberName.Text = "이름"
        Me.chMemberName.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.chMemberName.Width = 100
        '
        'chNickName
        '
        Me.chNickName.Text = "별명"
        Me.chNickName.Width = 80
        '
        'chGender
        '
        Me.chGender.Text = "성별"
        Me.chGender.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'chAgeRange
        '
        Me.chAgeRange.Text = "연령"
        Me.chAgeRange.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'chMobile1
        '
        Me.chMobile1.Text = "휴대폰1"
        Me.chMobile1.Width = 100
        '
        'chMobile2
        '
        Me.chMobile2.Text = "휴대폰2"
        Me.chMobile2.Width = 100
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "수신"
        Me.ColumnHeader4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader4.Width = 50
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "광고"
        Me.ColumnHeader3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader3.Width = 50
        '
        'stMember
        '
        Me.stMember.BackColor = System.Drawing.Color.Transparent
        Me.stMember.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.stMember.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.stMember.Location = New System.Drawing.Point(1, 556)
        Me.stMember.Name = "stMember"
        Me.stMember.Size = New System.Drawing.Size(636, 23)
        Me.stMember.TabIndex = 2
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel3.BackgroundImage = CType(resources.GetObject("Panel3.BackgroundImage"), System.Drawing.Image)
        Me.Panel3.Controls.Add(Me.btnGiftSend)
        Me.Panel3.Controls.Add(Me.btnAutoReleaseDeny)
        Me.Panel3.Controls.Add(Me.btnSelectReverse)
        Me.Panel3.Controls.Add(Me.btnSelectAll)
        Me.Panel3.Controls.Add(Me.btnDeSelectAll)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(1, 1)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(636, 40)
        Me.Panel3.TabIndex = 0
        '
        'btnGiftSend
        '
        Me.btnGiftSend.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnGiftSend.BackColor = System.Drawing.Color.White
        Me.btnGiftSend.ForeColor = System.Drawing.Color.Black
        Me.btnGiftSend.Image = CType(resources.GetObject("btnGiftSend.Image"), System.Drawing.Image)
        Me.btnGiftSend.Location = New System.Drawing.Point(538, 8)
        Me.btnGiftSend.Name = "btnGiftSend"
        Me.btnGiftSend.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.MonoRight
        Me.btnGiftSend.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnGiftSend.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnGiftSend.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnGiftSend.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnGiftSend.SetFocusMark = True
        Me.btnGiftSend.SetImageXGap = 0
        Me.btnGiftSend.SetImageYGap = 0
        Me.btnGiftSend.SetLeftRounding = True
        Me.btnGiftSend.SetOnOff = True
        Me.btnGiftSend.SetRightRounding = True
        Me.btnGiftSend.SetSubTextMode = False
        Me.btnGiftSend.SetXGap = 0
        Me.btnGiftSend.SetYGap = 0
        Me.btnGiftSend.Size = New System.Drawing.Size(88, 24)
        Me.btnGiftSend.TabIndex = 70
        Me.btnGiftSend.Text = "선물하기"
        Me.btnGiftSend.UseVisualStyleBackColor = False
        '
        'btnAutoReleaseDeny
        '
        Me.btnAutoReleaseDeny.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnAutoReleaseDeny.ForeColor = System.Drawing.Color.Black
        Me.btnAutoReleaseDeny.Location = New System.Drawing.Point(296, 8)
        Me.btnAutoReleaseDeny.Name = "btnAutoReleaseDeny"
        Me.btnAutoReleaseDeny.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.MonoRight
        Me.btnAutoReleaseDeny.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnAutoReleaseDeny.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnAutoReleaseDeny.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnAutoReleaseDeny.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnAutoReleaseDeny.SetFocusMark = True
        Me.btnAutoReleaseDeny.SetImageXGap = 0
        Me.btnAutoReleaseDeny.SetImageYGap = 0
        Me.btnAutoReleaseDeny.SetLeftRounding = True
        Me.btnAutoReleaseDeny.SetOnOff = True
        Me.btnAutoReleaseDeny.SetRightRounding = True
        Me.btnAutoReleaseDeny.SetSubTextMode = False
        Me.btnAutoReleaseDeny.SetXGap = 0
        Me.btnAutoReleaseDeny.SetYGap = 0
        Me.btnAutoReleaseDeny.Size = New System.Drawing.Size(112, 24)
        Me.btnAutoReleaseDeny.TabIndex = 3
        Me.btnAutoReleaseDeny.Text = "수신거부자 제외"
        Me.btnAutoReleaseDeny.UseVisualStyleBackColor = False
        '
        'btnSelectReverse
        '
        Me.btnSelectReverse.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnSelectReverse.ForeColor = System.Drawing.Color.Black
        Me.btnSelectReverse.Location = New System.Drawing.Point(200, 8)
        Me.btnSelectReverse.Name = "btnSelectReverse"
        Me.btnSelectReverse.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.MonoRight
        Me.btnSelectReverse.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnSelectReverse.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnSelectReverse.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnSelectReverse.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnSelectReverse.SetFocusMark = True
        Me.btnSelectReverse.SetImageXGap = 0
        Me.btnSelectReverse.SetImageYGap = 0
        Me.btnSelectReverse.SetLeftRounding = True
        Me.btnSelectReverse.SetOnOff = True
        Me.btnSelectReverse.SetRightRounding = True
        Me.btnSelectReverse.SetSubTextMode = False
        Me.btnSelectReverse.SetXGap = 0
        Me.btnSelectReverse.SetYGap = 0
        Me.btnSelectReverse.Size = New System.Drawing.Size(88, 24)
        Me.btnSelectReverse.TabIndex = 2
        Me.btnSelectReverse.Text = "선택 반전"
        Me.btnSelectReverse.UseVisualStyleBackColor = False
        '
        'btnSelectAll
        '
        Me.btnSelectAll.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnSelectAll.ForeColor = System.Drawing.Color.Black
        Me.btnSelectAll.Location = New System.Drawing.Point(8, 8)
        Me.btnSelectAll.Name = "btnSelectAll"
        Me.btnSelectAll.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.MonoRight
        Me.btnSelectAll.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnSelectAll.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnSelectAll.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnSelectAll.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnSelectAll.SetFocusMark = True
        Me.btnSelectAll.SetImageXGap = 0
        Me.btnSelectAll.SetImageYGap = 0
        Me.btnSelectAll.SetLeftRounding = True
        Me.btnSelectAll.SetOnOff = True
        Me.btnSelectAll.SetRightRounding = True
        Me.btnSelectAll.SetSubTextMode = False
        Me.btnSelectAll.SetXGap = 0
        Me.btnSelectAll.SetYGap = 0
        Me.btnSelectAll.Size = New System.Drawing.Size(88, 24)
        Me.btnSelectAll.TabIndex = 0
        Me.btnSelectAll.Text = "전체 선택"
        Me.btnSelectAll.UseVisualStyleBackColor = False
        '
        'btnDeSelectAll
        '
        Me.btnDeSelectAll.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnDeSelectAll.ForeColor = System.Drawing.Color.Black
        Me.btnDeSelectAll.Location = New System.Drawing.Point(104, 8)
        Me.btnDeSelectAll.Name = "btnDeSelectAll"
        Me.btnDeSelectAll.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.MonoRight
        Me.btnDeSelectAll.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnDeSelectAll.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnDeSelectAll.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnDeSelectAll.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnDeSelectAll.SetFocusMark = True
        Me.btnDeSelectAll.SetImageXGap = 0
        Me.btnDeSelectAll.SetImageYGap = 0
        Me.btnDeSelectAll.SetLeftRounding = True
        Me.btnDeSelectAll.SetOnOff = True
        Me.btnDeSelectAll.SetRightRounding = True
        Me.btnDeSelectAll.SetSubTextMode = False
        Me.btnDeSelectAll.SetXGap = 0
        Me.btnDeSelectAll.SetYGap = 0
        Me.btnDeSelectAll.Size = New System.Drawing.Size(88, 24)
        Me.btnDeSelectAll.TabIndex = 1
        Me.btnDeSelectAll.Text = "전체 해제"
        Me.btnDeSelectAll.UseVisualStyleBackColor = False
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.TabPage3.Controls.Add(Me.RiverPanel2)
        Me.TabPage3.Location = New System.Drawing.Point(4, 36)
        Me.TabPage3.Margin = New System.Windows.Forms.Padding(0)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(5, 7, 7, 6)
        Me.TabPage3.Size = New System.Drawing.Size(650, 593)
        Me.TabPage3.TabIndex = 3
        Me.TabPage3.Text = "매크로"
        '
        'RiverPanel2
        '
        Me.RiverPanel2.Controls.Add(Me.lvMacro)
        Me.RiverPanel2.Controls.Add(Me.Panel2)
        Me.RiverPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RiverPanel2.fnSetDiameter = 0
        Me.RiverPanel2.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.RiverPanel2.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.RiverPanel2.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.RiverPanel2.Location = New System.Drawing.Point(5, 7)
        Me.RiverPanel2.Name = "RiverPanel2"
        Me.RiverPanel2.Padding = New System.Windows.Forms.Padding(1)
        Me.RiverPanel2.Size = New System.Drawing.Size(638, 580)
        Me.RiverPanel2.TabIndex = 41
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel2.BackgroundImage = CType(resources.GetObject("Panel2.BackgroundImage"), System.Drawing.Image)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(1, 1)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(636, 40)
        Me.Panel2.TabIndex = 0
        '
        'cboReceiver
        '
        Me.cboReceiver.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboReceiver.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboReceiver.fnSetDefaultTextColor = False
        Me.cboReceiver.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboReceiver.ItemHeight = 19
        Me.cboReceiver.Location = New System.Drawing.Point(120, 456)
        Me.cboReceiver.Name = "cboReceiver"
        Me.cboReceiver.Size = New System.Drawing.Size(240, 25)
        Me.cboReceiver.TabIndex = 11
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "이미지 파일|*.jpg;"
        Me.OpenFileDialog1.Title = "이미지 선택"
        '
        'rsModal
        '
        Me.rsModal.BackColor = System.Drawing.Color.Transparent
        Me.rsModal.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.rsModal.Checked = True
        Me.rsModal.fn3rdStatus = False
        Me.rsModal.fnChecked = True
        Me.rsModal.fnSelected = RiverControl.rcSwitch.SwitchStatus.[On]
        Me.rsModal.fnSet3rdText = "Center"
        Me.rsModal.fnSet3rdValue = "1"
        Me.rsModal.fnSetOffText = "해제"
        Me.rsModal.fnSetOffValue = "2"
        Me.rsModal.fnSetOnText = "고정"
        Me.rsModal.fnSetOnValue = "0"
        Me.rsModal.Location = New System.Drawing.Point(10, 652)
        Me.rsModal.Name = "rsModal"
        Me.rsModal.Selected = RiverControl.rcSwitch.SwitchStatus.[On]
        Me.rsModal.Size = New System.Drawing.Size(78, 24)
        Me.rsModal.TabIndex = 5
        '
        'chkDelayTF
        '
        Me.chkDelayTF.BackColor = System.Drawing.Color.Transparent
        Me.chkDelayTF.Checked = False
        Me.chkDelayTF.EventEnabled = True
        Me.chkDelayTF.fnGetText = "지연 전송"
        Me.chkDelayTF.Location = New System.Drawing.Point(184, 552)
        Me.chkDelayTF.Name = "chkDelayTF"
        Me.chkDelayTF.Size = New System.Drawing.Size(104, 24)
        Me.chkDelayTF.TabIndex = 19
        '
        'txtModalMsg
        '
        Me.txtModalMsg.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtModalMsg.BackColor = System.Drawing.Color.Transparent
        Me.txtModalMsg.fnSetText = "창 고정이 해제되었습니다."
        Me.txtModalMsg.Location = New System.Drawing.Point(10, 652)
        Me.txtModalMsg.Name = "txtModalMsg"
        Me.txtModalMsg.Size = New System.Drawing.Size(200, 24)
        Me.txtModalMsg.TabIndex = 8
        Me.txtModalMsg.Visible = False
        '
        'RiverPanel4
        '
        Me.RiverPanel4.Controls.Add(Me.Panel4)
        Me.RiverPanel4.fnSetDiameter = 0
        Me.RiverPanel4.fnSetGradientColor = System.Drawing.Color.White
        Me.RiverPanel4.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.RiverPanel4.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.RiverPanel4.Location = New System.Drawing.Point(384, 8)
        Me.RiverPanel4.Name = "RiverPanel4"
        Me.RiverPanel4.Padding = New System.Windows.Forms.Padding(1)
        Me.RiverPanel4.Size = New System.Drawing.Size(656, 632)
        Me.RiverPanel4.TabIndex = 9
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.TabControl2)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel4.Location = New System.Drawing.Point(1, 1)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(654, 630)
        Me.Panel4.TabIndex = 0
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label4.ForeColor = System.Drawing.Color.DimGray
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.Location = New System.Drawing.Point(8, 520)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(104, 24)
        Me.Label4.TabIndex = 22
        Me.Label4.Text = "예약 전송"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label6.ForeColor = System.Drawing.Color.DimGray
        Me.Label6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label6.Location = New System.Drawing.Point(8, 552)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(104, 24)
        Me.Label6.TabIndex = 23
        Me.Label6.Text = "전송 옵션"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RcDottedLine3
        '
        Me.RcDottedLine3.BackColor = System.Drawing.Color.Transparent
        Me.RcDottedLine3.BackgroundImage = CType(resources.GetObject("RcDottedLine3.BackgroundImage"), System.Drawing.Image)
        Me.RcDottedLine3.Location = New System.Drawing.Point(8, 584)
        Me.RcDottedLine3.Name = "RcDottedLine3"
        Me.RcDottedLine3.Size = New System.Drawing.Size(352, 9)
        Me.RcDottedLine3.TabIndex = 24
        Me.RcDottedLine3.TabStop = False
        '
        'RcCheckBox1
        '
        Me.RcCheckBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.RcCheckBox1.BackColor = System.Drawing.Color.Transparent
        Me.RcCheckBox1.Checked = True
        Me.RcCheckBox1.Enabled = False
        Me.RcCheckBox1.EventEnabled = True
        Me.RcCheckBox1.fnGetText = "중복 제거"
        Me.RcCheckBox1.Location = New System.Drawing.Point(280, 553)
        Me.RcCheckBox1.Name = "RcCheckBox1"
        Me.RcCheckBox1.Size = New System.Drawing.Size(96, 23)
        Me.RcCheckBox1.TabIndex = 59
        '
        'clNoMoney
        '
        Me.clNoMoney.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.clNoMoney.BackColor = System.Drawing.Color.Transparent
        Me.clNoMoney.fnSetText = "잔액부족"
        Me.clNoMoney.Location = New System.Drawing.Point(280, 424)
        Me.clNoMoney.Name = "clNoMoney"
        Me.clNoMoney.Size = New System.Drawing.Size(80, 24)
        Me.clNoMoney.TabIndex = 62
        Me.clNoMoney.Visible = False
        '
        'txtMemberCount
        '
        Me.txtMemberCount.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtMemberCount.BackColor = System.Drawing.Color.Transparent
        Me.txtMemberCount.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtMemberCount.ForeColor = System.Drawing.Color.SteelBlue
        Me.txtMemberCount.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtMemberCount.Location = New System.Drawing.Point(120, 424)
        Me.txtMemberCount.Name = "txtMemberCount"
        Me.txtMemberCount.Size = New System.Drawing.Size(240, 24)
        Me.txtMemberCount.TabIndex = 61
        Me.txtMemberCount.Text = "0명"
        Me.txtMemberCount.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label13.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label13.ForeColor = System.Drawing.Color.DimGray
        Me.Label13.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label13.Location = New System.Drawing.Point(8, 424)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(104, 24)
        Me.Label13.TabIndex = 60
        Me.Label13.Text = "선택 인원"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UcMsgBox1
        '
        Me.UcMsgBox1.BackColor = System.Drawing.Color.White
        Me.UcMsgBox1.fnSetAdverTF = False
        Me.UcMsgBox1.fnSetContents = ""
        Me.UcMsgBox1.fnSetMsgDiv = True
        Me.UcMsgBox1.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.UcMsgBox1.Location = New System.Drawing.Point(8, 8)
        Me.UcMsgBox1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.UcMsgBox1.Name = "UcMsgBox1"
        Me.UcMsgBox1.Size = New System.Drawing.Size(352, 360)
        Me.UcMsgBox1.TabIndex = 63
        '
        'pbUpload
        '
        Me.pbUpload.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pbUpload.Location = New System.Drawing.Point(0, 684)
        Me.pbUpload.Name = "pbUpload"
        Me.pbUpload.Size = New System.Drawing.Size(1048, 4)
        Me.pbUpload.TabIndex = 15
        Me.pbUpload.Value = 40
        Me.pbUpload.Visible = False
        '
        'btnSavedMessage
        '
        Me.btnSavedMessage.BackColor = System.Drawing.Color.White
        Me.btnSavedMessage.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.btnSavedMessage.ForeColor = System.Drawing.Color.Black
        Me.btnSavedMessage.Location = New System.Drawing.Point(8, 600)
        Me.btnSavedMessage.Name = "btnSavedMessage"
        Me.btnSavedMessage.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.MonoRight
        Me.btnSavedMessage.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnSavedMessage.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnSavedMessage.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnSavedMessage.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnSavedMessage.SetFocusMark = True
        Me.btnSavedMessage.SetImageXGap = 0
        Me.btnSavedMessage.SetImageYGap = 0
        Me.btnSavedMessage.SetLeftRounding = True
        Me.btnSavedMessage.SetOnOff = True
        Me.btnSavedMessage.SetRightRounding = True
        Me.btnSavedMessage.SetSubTextMode = False
        Me.btnSavedMessage.SetXGap = 0
        Me.btnSavedMessage.SetYGap = 0
        Me.btnSavedMessage.Size = New System.Drawing.Size(112, 24)
        Me.btnSavedMessage.TabIndex = 66
        Me.btnSavedMessage.Text = "저장 메시지"
        Me.btnSavedMessage.UseVisualStyleBackColor = False
        '
        'frmSmsSendNew
        '
        Me.ClientSize = New System.Drawing.Size(1048, 688)
        Me.Controls.Add(Me.pbUpload)
        Me.Controls.Add(Me.RiverPanel4)
        Me.Controls.Add(Me.rsModal)
        Me.Controls.Add(Me.txtModalMsg)
        Me.Name = "frmSmsSendNew"
        Me.Text = "메시지 전송"
        Me.Controls.SetChildIndex(Me.txtModalMsg, 0)
        Me.Controls.SetChildIndex(Me.pnlMain, 0)
        Me.Controls.SetChildIndex(Me.btnOk, 0)
        Me.Controls.SetChildIndex(Me.btnCancel, 0)
        Me.Controls.SetChildIndex(Me.rsModal, 0)
        Me.Controls.SetChildIndex(Me.RiverPanel4, 0)
        Me.Controls.SetChildIndex(Me.pbUpload, 0)
        Me.pnlMain.ResumeLayout(False)
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl2.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.RiverPanel8.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.RiverPanel2.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.RiverPanel4.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnSenderList As RiverControl.RiverButton
    Friend WithEvents RcDottedLine2 As RiverControl.rcDottedLine
    Friend WithEvents btnSmsRecharge As RiverControl.RiverButton
    Friend WithEvents cboSender As RiverControl.RiverCombo
    Friend WithEvents chkAdverTF As RiverControl.rcCheckBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtRemidInfo As System.Windows.Forms.Label
    Friend WithEvents dtpReserveDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpReserveTime As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents chkReserveTF As RiverControl.rcCheckBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lvMacro As RiverControl.RiverLsitView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents TabControl2 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents RiverPanel8 As RiverControl.RiverPanel
    Friend WithEvents stMember As RiverControl.rcStatusLabel
    Public WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents btnSelectReverse As RiverControl.RiverButton
    Friend WithEvents btnSelectAll As RiverControl.RiverButton
    Friend WithEvents btnDeSelectAll As RiverControl.RiverButton
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents lvSmsMember As RiverControl.RiverLsitView
    Friend WithEvents chMemberName As System.Windows.Forms.ColumnHeader
    Friend WithEvents chNickName As System.Windows.Forms.ColumnHeader
    Friend WithEvents chGender As System.Windows.Forms.ColumnHeader
    Friend WithEvents chAgeRange As System.Windows.Forms.ColumnHeader
    Friend WithEvents chMobile1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents RiverPanel2 As RiverControl.RiverPanel
    Public WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents chMobile2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents cboReceiver As RiverControl.RiverCombo
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents rsModal As RiverControl.rcSwitch
    Friend WithEvents chkDelayTF As RiverControl.rcCheckBox
    Friend WithEvents RcDottedLine3 As RiverControl.rcDottedLine
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtModalMsg As RiverControl.rcCommentLabel
    Friend WithEvents RiverPanel4 As RiverControl.RiverPanel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents btnAutoReleaseDeny As RiverControl.RiverButton
    Friend WithEvents RcCheckBox1 As RiverControl.rcCheckBox
    Friend WithEvents clNoMoney As RiverControl.rcCommentLabel
    Friend WithEvents txtMemberCount As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents UcMsgBox1 As ucMsgBox
    Friend WithEvents pbUpload As ProgressBar
    Friend WithEvents btnGiftSend As RiverControl.RiverButton
    Friend WithEvents btnSavedMessage As RiverControl.RiverButton
End Class
