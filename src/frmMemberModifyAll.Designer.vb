<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMemberModifyAll
    Inherits frm00ShowDialog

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
        Me.Label14 = New System.Windows.Forms.Label()
        Me.cboMemberGroup = New RiverControl.RiverCombo()
        Me.chkMemberGroupTF = New RiverControl.rcCheckBox()
        Me.txtTelMemo = New RiverControl.RiverTextBox()
        Me.txtNickName = New RiverControl.RiverTextBox()
        Me.dtpRegDate = New System.Windows.Forms.DateTimePicker()
        Me.txtEtcInfo2 = New RiverControl.RiverTextBox()
        Me.txtEtcInfo1 = New RiverControl.RiverTextBox()
        Me.txtJobPart = New RiverControl.RiverTextBox()
        Me.txtCompanyTitle = New RiverControl.RiverTextBox()
        Me.chkNickNameTF = New RiverControl.rcCheckBox()
        Me.chkTelMemoTF = New RiverControl.rcCheckBox()
        Me.chkCompanyTitleTF = New RiverControl.rcCheckBox()
        Me.chkJobPartTF = New RiverControl.rcCheckBox()
        Me.chkRegDateTF = New RiverControl.rcCheckBox()
        Me.chkEtcInfo1TF = New RiverControl.rcCheckBox()
        Me.chkEtcInfo2TF = New RiverControl.rcCheckBox()
        Me.chkGenderTF = New RiverControl.rcCheckBox()
        Me.chkUserNameTF = New RiverControl.rcCheckBox()
        Me.cboUserName = New RiverControl.RiverCombo()
        Me.cboAgeRange = New RiverControl.RiverCombo()
        Me.chkAgeRangeTF = New RiverControl.rcCheckBox()
        Me.chkRegReasonTF = New RiverControl.rcCheckBox()
        Me.chkAdverChannelTF = New RiverControl.rcCheckBox()
        Me.cboAdverChannel = New RiverControl.RiverCombo()
        Me.cboRegReason = New RiverControl.RiverCombo()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.chkEndTF = New RiverControl.rcCheckBox()
        Me.chkEndDate = New RiverControl.rcCheckBox()
        Me.dtpEndDate = New System.Windows.Forms.DateTimePicker()
        Me.rsEndTF = New RiverControl.rcSwitch()
        Me.chkCallNameTF = New RiverControl.rcCheckBox()
        Me.txtCallName = New RiverControl.RiverTextBox()
        Me.rsGender = New RiverControl.rcSwitch()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(584, 336)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(472, 336)
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.rsGender)
        Me.pnlMain.Controls.Add(Me.chkCallNameTF)
        Me.pnlMain.Controls.Add(Me.txtCallName)
        Me.pnlMain.Controls.Add(Me.rsEndTF)
        Me.pnlMain.Controls.Add(Me.chkEndDate)
        Me.pnlMain.Controls.Add(Me.dtpEndDate)
        Me.pnlMain.Controls.Add(Me.Label3)
        Me.pnlMain.Controls.Add(Me.chkEndTF)
        Me.pnlMain.Controls.Add(Me.chkTelMemoTF)
        Me.pnlMain.Controls.Add(Me.dtpRegDate)
        Me.pnlMain.Controls.Add(Me.cboAdverChannel)
        Me.pnlMain.Controls.Add(Me.chkRegDateTF)
        Me.pnlMain.Controls.Add(Me.txtTelMemo)
        Me.pnlMain.Controls.Add(Me.cboRegReason)
        Me.pnlMain.Controls.Add(Me.chkAdverChannelTF)
        Me.pnlMain.Controls.Add(Me.chkRegReasonTF)
        Me.pnlMain.Controls.Add(Me.chkAgeRangeTF)
        Me.pnlMain.Controls.Add(Me.cboAgeRange)
        Me.pnlMain.Controls.Add(Me.chkUserNameTF)
        Me.pnlMain.Controls.Add(Me.cboUserName)
        Me.pnlMain.Controls.Add(Me.chkGenderTF)
        Me.pnlMain.Controls.Add(Me.chkEtcInfo2TF)
        Me.pnlMain.Controls.Add(Me.chkEtcInfo1TF)
        Me.pnlMain.Controls.Add(Me.chkJobPartTF)
        Me.pnlMain.Controls.Add(Me.chkCompanyTitleTF)
        Me.pnlMain.Controls.Add(Me.chkNickNameTF)
        Me.pnlMain.Controls.Add(Me.txtEtcInfo2)
        Me.pnlMain.Controls.Add(Me.txtEtcInfo1)
        Me.pnlMain.Controls.Add(Me.txtJobPart)
        Me.pnlMain.Controls.Add(Me.txtCompanyTitle)
        Me.pnlMain.Controls.Add(Me.txtNickName)
        Me.pnlMain.Controls.Add(Me.chkMemberGroupTF)
        Me.pnlMain.Controls.Add(Me.cboMemberGroup)
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Size = New System.Drawing.Size(680, 320)
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label14.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label14.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label14.Location = New System.Drawing.Point(8, 8)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(664, 23)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "회원 정보 일괄 수정"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboMemberGroup
        '
        Me.cboMemberGroup.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboMemberGroup.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMemberGroup.Enabled = False
        Me.cboMemberGroup.fnSetDefaultTextColor = True
        Me.cboMemberGroup.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboMemberGroup.ItemHeight = 19
        Me.cboMemberGroup.Location = New System.Drawing.Point(120, 128)
        Me.cboMemberGroup.Name = "cboMemberGroup"
        Me.cboMemberGroup.Size = New System.Drawing.Size(176, 25)
        Me.cboMemberGroup.TabIndex = 7
        '
        'chkMemberGroupTF
        '
        Me.chkMemberGroupTF.AutoSize = True
        Me.chkMemberGroupTF.BackColor = System.Drawing.Color.WhiteSmoke
        Me.chkMemberGroupTF.Checked = False
        Me.chkMemberGroupTF.EventEnabled = True
        Me.chkMemberGroupTF.fnGetText = "그룹"
        Me.chkMemberGroupTF.ForeColor = System.Drawing.Color.DimGray
        Me.chkMemberGroupTF.Location = New System.Drawing.Point(8, 128)
        Me.chkMemberGroupTF.Name = "chkMemberGroupTF"
        Me.chkMemberGroupTF.Size = New System.Drawing.Size(104, 24)
        Me.chkMemberGroupTF.TabIndex = 6
        '
        'txtTelMemo
        '
        Me.txtTelMemo.BackColor = System.Drawing.Color.White
        Me.txtTelMemo.Enabled = False
        Me.txtTelMemo.ForeColor = System.Drawing.Color.Black
        Me.txtTelMemo.Location = New System.Drawing.Point(496, 64)
        Me.txtTelMemo.MaxLength = 40
        Me.txtTelMemo.Name = "txtTelMemo"
        Me.txtTelMemo.SetBackColor = System.Drawing.Color.White
        Me.txtTelMemo.SetBackColorChange = True
        Me.txtTelMemo.SetEnterToTabTF = False
        Me.txtTelMemo.SetForeColor = System.Drawing.Color.Black
        Me.txtTelMemo.SetInputAutoComma = False
        Me.txtTelMemo.SetInputDecimalPoint = False
        Me.txtTelMemo.SetInputMinus = False
        Me.txtTelMemo.SetInputNumber = False
        Me.txtTelMemo.SetInputPlus = False
        Me.txtTelMemo.Size = New System.Drawing.Size(176, 25)
        Me.txtTelMemo.TabIndex = 19
        Me.txtTelMemo.TextDefault = ""
        '
        'txtNickName
        '
        Me.txtNickName.BackColor = System.Drawing.Color.White
        Me.txtNickName.Enabled = False
        Me.txtNickName.ForeColor = System.Drawing.Color.Black
        Me.txtNickName.Location = New System.Drawing.Point(120, 96)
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
        Me.txtNickName.Size = New System.Drawing.Size(176, 25)
        Me.txtNickName.TabIndex = 5
        Me.txtNickName.TextDefault = ""
        '
        'dtpRegDate
        '
        Me.dtpRegDate.Enabled = False
        Me.dtpRegDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpRegDate.Location = New System.Drawing.Point(496, 224)
        Me.dtpRegDate.Name = "dtpRegDate"
        Me.dtpRegDate.Size = New System.Drawing.Size(176, 25)
        Me.dtpRegDate.TabIndex = 29
        '
        'txtEtcInfo2
        '
        Me.txtEtcInfo2.BackColor = System.Drawing.Color.White
        Me.txtEtcInfo2.Enabled = False
        Me.txtEtcInfo2.ForeColor = System.Drawing.Color.Black
        Me.txtEtcInfo2.Location = New System.Drawing.Point(496, 128)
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
        Me.txtEtcInfo2.Size = New System.Drawing.Size(176, 25)
        Me.txtEtcInfo2.TabIndex = 23
        Me.txtEtcInfo2.TextDefault = ""
        '
        'txtEtcInfo1
        '
        Me.txtEtcInfo1.BackColor = System.Drawing.Color.White
        Me.txtEtcInfo1.Enabled = False
        Me.txtEtcInfo1.ForeColor = System.Drawing.Color.Black
        Me.txtEtcInfo1.Location = New System.Drawing.Point(496, 96)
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
        Me.txtEtcInfo1.Size = New System.Drawing.Size(176, 25)
        Me.txtEtcInfo1.TabIndex = 21
        Me.txtEtcInfo1.TextDefault = ""
        '
        'txtJobPart
        '
        Me.txtJobPart.BackColor = System.Drawing.Color.White
        Me.txtJobPart.Enabled = False
        Me.txtJobPart.ForeColor = System.Drawing.Color.Black
        Me.txtJobPart.Location = New System.Drawing.Point(496, 192)
        Me.txtJobPart.MaxLength = 40
        Me.txtJobPart.Name = "txtJobPart"
        Me.txtJobPart.SetBackColor = System.Drawing.Color.White
        Me.txtJobPart.SetBackColorChange = True
        Me.txtJobPart.SetEnterToTabTF = False
        Me.txtJobPart.SetForeColor = System.Drawing.Color.Black
        Me.txtJobPart.SetInputAutoComma = False
        Me.txtJobPart.SetInputDecimalPoint = False
        Me.txtJobPart.SetInputMinus = False
        Me.txtJobPart.SetInputNumber = False
        Me.txtJobPart.SetInputPlus = False
        Me.txtJobPart.Size = New System.Drawing.Size(176, 25)
        Me.txtJobPart.TabIndex = 27
        Me.txtJobPart.TextDefault = ""
        '
        'txtCompanyTitle
        '
        Me.txtCompanyTitle.BackColor = System.Drawing.Color.White
        Me.txtCompanyTitle.Enabled = False
        Me.txtCompanyTitle.ForeColor = System.Drawing.Color.Black
        Me.txtCompanyTitle.Location = New System.Drawing.Point(496, 160)
        Me.txtCompanyTitle.MaxLength = 40
        Me.txtCompanyTitle.Name = "txtCompanyTitle"
        Me.txtCompanyTitle.SetBackColor = System.Drawing.Color.White
        Me.txtCompanyTitle.SetBackColorChange = True
        Me.txtCompanyTitle.SetEnterToTabTF = False
        Me.txtCompanyTitle.SetForeColor = System.Drawing.Color.Black
        Me.txtCompanyTitle.SetInputAutoComma = False
        Me.txtCompanyTitle.SetInputDecimalPoint = False
        Me.txtCompanyTitle.SetInputMinus = False
        Me.txtCompanyTitle.SetInputNumber = False
        Me.txtCompanyTitle.SetInputPlus = False
        Me.txtCompanyTitle.Size = New System.Drawing.Size(176, 25)
        Me.txtCompanyTitle.TabIndex = 25
        Me.txtCompanyTitle.TextDefault = ""
        '
        'chkNickNameTF
        '
        Me.chkNickNameTF.AutoSize = True
        Me.chkNickNameTF.BackColor = System.Drawing.Color.WhiteSmoke
        Me.chkNickNameTF.Checked = False
        Me.chkNickNameTF.EventEnabled = True
        Me.chkNickNameTF.fnGetText = "별명"
        Me.chkNickNameTF.ForeColor = System.Drawing.Color.DimGray
        Me.chkNickNameTF.Location = New System.Drawing.Point(8, 96)
        Me.chkNickNameTF.Name = "chkNickNameTF"
        Me.chkNickNameTF.Size = New System.Drawing.Size(104, 24)
        Me.chkNickNameTF.TabIndex = 4
        '
        'chkTelMemoTF
        '
        Me.chkTelMemoTF.AutoSize = True
        Me.chkTelMemoTF.BackColor = System.Drawing.Color.WhiteSmoke
        Me.chkTelMemoTF.Checked = False
        Me.chkTelMemoTF.EventEnabled = True
        Me.chkTelMemoTF.fnGetText = "전화 메모"
        Me.chkTelMemoTF.ForeColor = System.Drawing.Color.DimGray
        Me.chkTelMemoTF.Location = New System.Drawing.Point(384, 64)
        Me.chkTelMemoTF.Name = "chkTelMemoTF"
        Me.chkTelMemoTF.Size = New System.Drawing.Size(104, 24)
        Me.chkTelMemoTF.TabIndex = 18
        '
        'chkCompanyTitleTF
        '
        Me.chkCompanyTitleTF.AutoSize = True
        Me.chkCompanyTitleTF.BackColor = System.Drawing.Color.WhiteSmoke
        Me.chkCompanyTitleTF.Checked = False
        Me.chkCompanyTitleTF.EventEnabled = True
        Me.chkCompanyTitleTF.fnGetText = "회사명"
        Me.chkCompanyTitleTF.ForeColor = System.Drawing.Color.DimGray
        Me.chkCompanyTitleTF.Location = New System.Drawing.Point(384, 160)
        Me.chkCompanyTitleTF.Name = "chkCompanyTitleTF"
        Me.chkCompanyTitleTF.Size = New System.Drawing.Size(104, 24)
        Me.chkCompanyTitleTF.TabIndex = 24
        '
        'chkJobPartTF
        '
        Me.chkJobPartTF.AutoSize = True
        Me.chkJobPartTF.BackColor = System.Drawing.Color.WhiteSmoke
        Me.chkJobPartTF.Checked = False
        Me.chkJobPartTF.EventEnabled = True
        Me.chkJobPartTF.fnGetText = "부서"
        Me.chkJobPartTF.ForeColor = System.Drawing.Color.DimGray
        Me.chkJobPartTF.Location = New System.Drawing.Point(384, 192)
        Me.chkJobPartTF.Name = "chkJobPartTF"
        Me.chkJobPartTF.Size = New System.Drawing.Size(104, 24)
        Me.chkJobPartTF.TabIndex = 26
        '
        'chkRegDateTF
        '
        Me.chkRegDateTF.AutoSize = True
        Me.chkRegDateTF.BackColor = System.Drawing.Color.WhiteSmoke
        Me.chkRegDateTF.Checked = False
        Me.chkRegDateTF.EventEnabled = True
        Me.chkRegDateTF.fnGetText = "등록일자"
        Me.chkRegDateTF.ForeColor = System.Drawing.Color.DimGray
        Me.chkRegDateTF.Location = New System.Drawing.Point(384, 224)
        Me.chkRegDateTF.Name = "chkRegDateTF"
        Me.chkRegDateTF.Size = New System.Drawing.Size(104, 24)
        Me.chkRegDateTF.TabIndex = 28
        '
        'chkEtcInfo1TF
        '
        Me.chkEtcInfo1TF.AutoSize = True
        Me.chkEtcInfo1TF.BackColor = System.Drawing.Color.WhiteSmoke
        Me.chkEtcInfo1TF.Checked = False
        Me.chkEtcInfo1TF.EventEnabled = True
        Me.chkEtcInfo1TF.fnGetText = "기타1"
        Me.chkEtcInfo1TF.ForeColor = System.Drawing.Color.DimGray
        Me.chkEtcInfo1TF.Location = New System.Drawing.Point(384, 96)
        Me.chkEtcInfo1TF.Name = "chkEtcInfo1TF"
        Me.chkEtcInfo1TF.Size = New System.Drawing.Size(104, 24)
        Me.chkEtcInfo1TF.TabIndex = 20
        '
        'chkEtcInfo2TF
        '
        Me.chkEtcInfo2TF.AutoSize = True
        Me.chkEtcInfo2TF.BackColor = System.Drawing.Color.WhiteSmoke
        Me.chkEtcInfo2TF.Checked = False
        Me.chkEtcInfo2TF.EventEnabled = True
        Me.chkEtcInfo2TF.fnGetText = "기타2"
        Me.chkEtcInfo2TF.ForeColor = System.Drawing.Color.DimGray
        Me.chkEtcInfo2TF.Location = New System.Drawing.Point(384, 128)
        Me.chkEtcInfo2TF.Name = "chkEtcInfo2TF"
        Me.chkEtcInfo2TF.Size = New System.Drawing.Size(104, 24)
        Me.chkEtcInfo2TF.TabIndex = 22
        '
        'chkGenderTF
        '
        Me.chkGenderTF.AutoSize = True
        Me.chkGenderTF.BackColor = System.Drawing.Color.WhiteSmoke
        Me.chkGenderTF.Checked = False
        Me.chkGenderTF.EventEnabled = True
        Me.chkGenderTF.fnGetText = "성별"
        Me.chkGenderTF.ForeColor = System.Drawing.Color.DimGray
        Me.chkGenderTF.Location = New System.Drawing.Point(8, 160)
        Me.chkGenderTF.Name = "chkGenderTF"
        Me.chkGenderTF.Size = New System.Drawing.Size(104, 24)
        Me.chkGenderTF.TabIndex = 8
        '
        'chkUserNameTF
        '
        Me.chkUserNameTF.AutoSize = True
        Me.chkUserNameTF.BackColor = System.Drawing.Color.WhiteSmoke
        Me.chkUserNameTF.Checked = False
        Me.chkUserNameTF.EventEnabled = True
        Me.chkUserNameTF.fnGetText = "담당자"
        Me.chkUserNameTF.ForeColor = System.Drawing.Color.DimGray
        Me.chkUserNameTF.Location = New System.Drawing.Point(8, 224)
        Me.chkUserNameTF.Name = "chkUserNameTF"
        Me.chkUserNameTF.Size = New System.Drawing.Size(104, 24)
        Me.chkUserNameTF.TabIndex = 12
        '
        'cboUserName
        '
        Me.cboUserName.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboUserName.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboUserName.Enabled = False
        Me.cboUserName.fnSetDefaultTextColor = True
        Me.cboUserName.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboUserName.ItemHeight = 19
        Me.cboUserName.Location = New System.Drawing.Point(120, 224)
        Me.cboUserName.Name = "cboUserName"
        Me.cboUserName.Size = New System.Drawing.Size(176, 25)
        Me.cboUserName.TabIndex = 13
        '
        'cboAgeRange
        '
        Me.cboAgeRange.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboAgeRange.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboAgeRange.fnSetDefaultTextColor = True
        Me.cboAgeRange.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboAgeRange.ItemHeight = 19
        Me.cboAgeRange.Location = New System.Drawing.Point(120, 192)
        Me.cboAgeRange.Name = "cboAgeRange"
        Me.cboAgeRange.Size = New System.Drawing.Size(176, 25)
        Me.cboAgeRange.TabIndex = 11
        '
        'chkAgeRangeTF
        '
        Me.chkAgeRangeTF.AutoSize = True
        Me.chkAgeRangeTF.BackColor = System.Drawing.Color.WhiteSmoke
        Me.chkAgeRangeTF.Checked = False
        Me.chkAgeRangeTF.EventEnabled = True
        Me.chkAgeRangeTF.fnGetText = "연령"
        Me.chkAgeRangeTF.ForeColor = System.Drawing.Color.DimGray
        Me.chkAgeRangeTF.Location = New System.Drawing.Point(8, 192)
        Me.chkAgeRangeTF.Name = "chkAgeRangeTF"
        Me.chkAgeRangeTF.Size = New System.Drawing.Size(104, 24)
        Me.chkAgeRangeTF.TabIndex = 10
        '
        'chkRegReasonTF
        '
        Me.chkRegReasonTF.AutoSize = True
        Me.chkRegReasonTF.BackColor = System.Drawing.Color.WhiteSmoke
        Me.chkRegReasonTF.Checked = False
        Me.chkRegReasonTF.EventEnabled = True
        Me.chkRegReasonTF.fnGetText = "등록목적"
        Me.chkRegReasonTF.ForeColor = System.Drawing.Color.DimGray
        Me.chkRegReasonTF.Location = New System.Drawing.Point(8, 256)
        Me.chkRegReasonTF.Name = "chkRegReasonTF"
        Me.chkRegReasonTF.Size = New System.Drawing.Size(104, 24)
        Me.chkRegReasonTF.TabIndex = 14
        '
        'chkAdverChannelTF
        '
        Me.chkAdverChannelTF.AutoSize = True
        Me.chkAdverChannelTF.BackColor = System.Drawing.Color.WhiteSmoke
        Me.chkAdverChannelTF.Checked = False
        Me.chkAdverChannelTF.EventEnabled = True
        Me.chkAdverChannelTF.fnGetText = "유입경로"
        Me.chkAdverChannelTF.ForeColor = System.Drawing.Color.DimGray
        Me.chkAdverChannelTF.Location = New System.Drawing.Point(8, 288)
        Me.chkAdverChannelTF.Name = "chkAdverChannelTF"
        Me.chkAdverChannelTF.Size = New System.Drawing.Size(104, 24)
        Me.chkAdverChannelTF.TabIndex = 16
        '
        'cboAdverChannel
        '
        Me.cboAdverChannel.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboAdverChannel.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboAdverChannel.fnSetDefaultTextColor = True
        Me.cboAdverChannel.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboAdverChannel.ItemHeight = 19
        Me.cboAdverChannel.Location = New System.Drawing.Point(120, 288)
        Me.cboAdverChannel.Name = "cboAdverChannel"
        Me.cboAdverChannel.Size = New System.Drawing.Size(176, 25)
        Me.cboAdverChannel.TabIndex = 17
        '
        'cboRegReason
        '
        Me.cboRegReason.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboRegReason.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboRegReason.fnSetDefaultTextColor = True
        Me.cboRegReason.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboRegReason.ItemHeight = 19
        Me.cboRegReason.Location = New System.Drawing.Point(120, 256)
        Me.cboRegReason.Name = "cboRegReason"
        Me.cboRegReason.Size = New System.Drawing.Size(176, 25)
        Me.cboRegReason.TabIndex = 15
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.White
        Me.Label3.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.DimGray
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(8, 32)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(664, 24)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "수정을 원하는 항목을 체크한 후 수정할 데이터를 입력하여 주세요."
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkEndTF
        '
        Me.chkEndTF.AutoSize = True
        Me.chkEndTF.BackColor = System.Drawing.Color.WhiteSmoke
        Me.chkEndTF.Checked = False
        Me.chkEndTF.EventEnabled = True
        Me.chkEndTF.fnGetText = "만기상태"
        Me.chkEndTF.ForeColor = System.Drawing.Color.DimGray
        Me.chkEndTF.Location = New System.Drawing.Point(384, 256)
        Me.chkEndTF.Name = "chkEndTF"
        Me.chkEndTF.Size = New System.Drawing.Size(104, 24)
        Me.chkEndTF.TabIndex = 30
        '
        'chkEndDate
        '
        Me.chkEndDate.AutoSize = True
        Me.chkEndDate.BackColor = System.Drawing.Color.WhiteSmoke
        Me.chkEndDate.Checked = False
        Me.chkEndDate.EventEnabled = True
        Me.chkEndDate.fnGetText = "만기일자"
        Me.chkEndDate.ForeColor = System.Drawing.Color.DimGray
        Me.chkEndDate.Location = New System.Drawing.Point(384, 288)
        Me.chkEndDate.Name = "chkEndDate"
        Me.chkEndDate.Size = New System.Drawing.Size(104, 24)
        Me.chkEndDate.TabIndex = 32
        '
        'dtpEndDate
        '
        Me.dtpEndDate.Enabled = False
        Me.dtpEndDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpEndDate.Location = New System.Drawing.Point(496, 288)
        Me.dtpEndDate.Name = "dtpEndDate"
        Me.dtpEndDate.Size = New System.Drawing.Size(176, 25)
        Me.dtpEndDate.TabIndex = 33
        '
        'rsEndTF
        '
        Me.rsEndTF.BackColor = System.Drawing.Color.Transparent
        Me.rsEndTF.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.rsEndTF.Checked = True
        Me.rsEndTF.fn3rdStatus = False
        Me.rsEndTF.fnChecked = True
        Me.rsEndTF.fnSelected = 0
        Me.rsEndTF.fnSet3rdText = "Center"
        Me.rsEndTF.fnSet3rdValue = "1"
        Me.rsEndTF.fnSetOffText = "등록"
        Me.rsEndTF.fnSetOffValue = "2"
        Me.rsEndTF.fnSetOnText = "만기"
        Me.rsEndTF.fnSetOnValue = "0"
        Me.rsEndTF.Location = New System.Drawing.Point(496, 256)
        Me.rsEndTF.Name = "rsEndTF"
        Me.rsEndTF.Selected = 0
        Me.rsEndTF.Size = New System.Drawing.Size(176, 24)
        Me.rsEndTF.TabIndex = 31
        '
        'chkCallNameTF
        '
        Me.chkCallNameTF.AutoSize = True
        Me.chkCallNameTF.BackColor = System.Drawing.Color.WhiteSmoke
        Me.chkCallNameTF.Checked = False
        Me.chkCallNameTF.EventEnabled = True
        Me.chkCallNameTF.fnGetText = "호칭"
        Me.chkCallNameTF.ForeColor = System.Drawing.Color.DimGray
        Me.chkCallNameTF.Location = New System.Drawing.Point(8, 64)
        Me.chkCallNameTF.Name = "chkCallNameTF"
        Me.chkCallNameTF.Size = New System.Drawing.Size(104, 24)
        Me.chkCallNameTF.TabIndex = 2
        '
        'txtCallName
        '
        Me.txtCallName.BackColor = System.Drawing.Color.White
        Me.txtCallName.Enabled = False
        Me.txtCallName.ForeColor = System.Drawing.Color.Black
        Me.txtCallName.Location = New System.Drawing.Point(120, 64)
        Me.txtCallName.MaxLength = 40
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
        Me.txtCallName.Size = New System.Drawing.Size(176, 25)
        Me.txtCallName.TabIndex = 3
        Me.txtCallName.TextDefault = ""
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
        Me.rsGender.Location = New System.Drawing.Point(120, 160)
        Me.rsGender.Name = "rsGender"
        Me.rsGender.Selected = 0
        Me.rsGender.Size = New System.Drawing.Size(176, 24)
        Me.rsGender.TabIndex = 9
        '
        'frmMemberModifyAll
        '
        Me.ClientSize = New System.Drawing.Size(696, 376)
        Me.Name = "frmMemberModifyAll"
        Me.Text = "회원 정보 일괄 수정"
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label14 As Label
    Friend WithEvents chkMemberGroupTF As RiverControl.rcCheckBox
    Friend WithEvents txtTelMemo As RiverControl.RiverTextBox
    Friend WithEvents txtNickName As RiverControl.RiverTextBox
    Friend WithEvents chkEtcInfo2TF As RiverControl.rcCheckBox
    Friend WithEvents chkEtcInfo1TF As RiverControl.rcCheckBox
    Friend WithEvents chkRegDateTF As RiverControl.rcCheckBox
    Friend WithEvents chkJobPartTF As RiverControl.rcCheckBox
    Friend WithEvents chkCompanyTitleTF As RiverControl.rcCheckBox
    Friend WithEvents chkTelMemoTF As RiverControl.rcCheckBox
    Friend WithEvents chkNickNameTF As RiverControl.rcCheckBox
    Friend WithEvents dtpRegDate As DateTimePicker
    Friend WithEvents txtEtcInfo2 As RiverControl.RiverTextBox
    Friend WithEvents txtEtcInfo1 As RiverControl.RiverTextBox
    Friend WithEvents txtJobPart As RiverControl.RiverTextBox
    Friend WithEvents txtCompanyTitle As RiverControl.RiverTextBox
    Friend WithEvents chkGenderTF As RiverControl.rcCheckBox
    Friend WithEvents chkUserNameTF As RiverControl.rcCheckBox
    Friend WithEvents chkAgeRangeTF As RiverControl.rcCheckBox
    Friend WithEvents chkAdverChannelTF As RiverControl.rcCheckBox
    Friend WithEvents chkRegReasonTF As RiverControl.rcCheckBox
    Friend WithEvents Label3 As Label
    Friend WithEvents cboMemberGroup As RiverControl.RiverCombo
    Friend WithEvents cboUserName As RiverControl.RiverCombo
    Friend WithEvents cboAgeRange As RiverControl.RiverCombo
    Friend WithEvents cboAdverChannel As RiverControl.RiverCombo
    Friend WithEvents cboRegReason As RiverControl.RiverCombo
    Friend WithEvents rsEndTF As RiverControl.rcSwitch
    Friend WithEvents chkEndDate As RiverControl.rcCheckBox
    Friend WithEvents dtpEndDate As DateTimePicker
    Friend WithEvents chkEndTF As RiverControl.rcCheckBox
    Friend WithEvents chkCallNameTF As RiverControl.rcCheckBox
    Friend WithEvents txtCallName As RiverControl.RiverTextBox
    Friend WithEvents rsGender As RiverControl.rcSwitch
End Class
