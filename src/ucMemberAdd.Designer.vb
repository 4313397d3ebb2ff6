<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucMemberAdd
    Inherits System.Windows.Forms.UserControl

    'UserControl은 구성 요소 목록을 정리하는 Dispose를 재정의합니다.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    '참고: 다음 프로시저는 Windows Form 디자이너에 필요합니다.
    '수정하려면 Windows Form 디자이너를 사용하십시오.  
    '코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.pnlMemberInfo = New RiverControl.RiverPanel()
        Me.chkSmsSendTF = New RiverControl.rcCheckBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.chkMarketingTF = New RiverControl.rcCheckBox()
        Me.rsGender = New RiverControl.rcSwitch()
        Me.cboAdverChannel = New RiverControl.RiverCombo()
        Me.lblAdverChannel = New System.Windows.Forms.Label()
        Me.cboRegReason = New RiverControl.RiverCombo()
        Me.lblRegReason = New System.Windows.Forms.Label()
        Me.txtMemberMemo = New RiverControl.RiverTextBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.btnDupliCheckMobile = New RiverControl.RiverButton()
        Me.lblEtc1 = New System.Windows.Forms.Label()
        Me.lblEtc2 = New System.Windows.Forms.Label()
        Me.txtEtcInfo1 = New RiverControl.RiverTextBox()
        Me.txtEtcInfo2 = New RiverControl.RiverTextBox()
        Me.cboAgeRange = New RiverControl.RiverCombo()
        Me.lblAgeRange = New System.Windows.Forms.Label()
        Me.txtNickName = New RiverControl.RiverTextBox()
        Me.lblNickName = New System.Windows.Forms.Label()
        Me.cboMemberGroup = New RiverControl.RiverCombo()
        Me.lblMemberGroup = New System.Windows.Forms.Label()
        Me.txtMobile1 = New RiverControl.RiverTextBox()
        Me.lblMobile1 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txtMemberName = New RiverControl.RiverTextBox()
        Me.lblMemberName = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.lblMemberNo = New System.Windows.Forms.Label()
        Me.chkAutoMemberNo = New RiverControl.rcCheckBox()
        Me.txtMemberNo = New RiverControl.RiverTextBox()
        Me.pnlMemberInfo.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlMemberInfo
        '
        Me.pnlMemberInfo.Controls.Add(Me.chkSmsSendTF)
        Me.pnlMemberInfo.Controls.Add(Me.Label16)
        Me.pnlMemberInfo.Controls.Add(Me.chkMarketingTF)
        Me.pnlMemberInfo.Controls.Add(Me.rsGender)
        Me.pnlMemberInfo.Controls.Add(Me.cboAdverChannel)
        Me.pnlMemberInfo.Controls.Add(Me.lblAdverChannel)
        Me.pnlMemberInfo.Controls.Add(Me.cboRegReason)
        Me.pnlMemberInfo.Controls.Add(Me.lblRegReason)
        Me.pnlMemberInfo.Controls.Add(Me.txtMemberMemo)
        Me.pnlMemberInfo.Controls.Add(Me.Label46)
        Me.pnlMemberInfo.Controls.Add(Me.btnDupliCheckMobile)
        Me.pnlMemberInfo.Controls.Add(Me.lblEtc1)
        Me.pnlMemberInfo.Controls.Add(Me.lblEtc2)
        Me.pnlMemberInfo.Controls.Add(Me.txtEtcInfo1)
        Me.pnlMemberInfo.Controls.Add(Me.txtEtcInfo2)
        Me.pnlMemberInfo.Controls.Add(Me.cboAgeRange)
        Me.pnlMemberInfo.Controls.Add(Me.lblAgeRange)
        Me.pnlMemberInfo.Controls.Add(Me.txtNickName)
        Me.pnlMemberInfo.Controls.Add(Me.lblNickName)
        Me.pnlMemberInfo.Controls.Add(Me.cboMemberGroup)
        Me.pnlMemberInfo.Controls.Add(Me.lblMemberGroup)
        Me.pnlMemberInfo.Controls.Add(Me.txtMobile1)
        Me.pnlMemberInfo.Controls.Add(Me.lblMobile1)
        Me.pnlMemberInfo.Controls.Add(Me.Label15)
        Me.pnlMemberInfo.Controls.Add(Me.txtMemberName)
        Me.pnlMemberInfo.Controls.Add(Me.lblMemberName)
        Me.pnlMemberInfo.Controls.Add(Me.Label13)
        Me.pnlMemberInfo.Controls.Add(Me.lblMemberNo)
        Me.pnlMemberInfo.Controls.Add(Me.chkAutoMemberNo)
        Me.pnlMemberInfo.Controls.Add(Me.txtMemberNo)
        Me.pnlMemberInfo.fnSetDiameter = 0
        Me.pnlMemberInfo.fnSetGradientColor = System.Drawing.Color.Honeydew
        Me.pnlMemberInfo.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.pnlMemberInfo.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.pnlMemberInfo.Location = New System.Drawing.Point(0, 0)
        Me.pnlMemberInfo.Name = "pnlMemberInfo"
        Me.pnlMemberInfo.Size = New System.Drawing.Size(232, 664)
        Me.pnlMemberInfo.TabIndex = 0
        '
        'chkSmsSendTF
        '
        Me.chkSmsSendTF.BackColor = System.Drawing.Color.Transparent
        Me.chkSmsSendTF.Checked = True
        Me.chkSmsSendTF.EventEnabled = True
        Me.chkSmsSendTF.fnGetText = "등록 알림 전송"
        Me.chkSmsSendTF.Location = New System.Drawing.Point(104, 488)
        Me.chkSmsSendTF.Name = "chkSmsSendTF"
        Me.chkSmsSendTF.Size = New System.Drawing.Size(120, 24)
        Me.chkSmsSendTF.TabIndex = 28
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label16.ForeColor = System.Drawing.Color.DimGray
        Me.Label16.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label16.Location = New System.Drawing.Point(8, 488)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(88, 24)
        Me.Label16.TabIndex = 27
        Me.Label16.Text = "회원 알림"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkMarketingTF
        '
        Me.chkMarketingTF.BackColor = System.Drawing.Color.Transparent
        Me.chkMarketingTF.Checked = True
        Me.chkMarketingTF.EventEnabled = True
        Me.chkMarketingTF.fnGetText = "광고 동의"
        Me.chkMarketingTF.Location = New System.Drawing.Point(104, 456)
        Me.chkMarketingTF.Name = "chkMarketingTF"
        Me.chkMarketingTF.Size = New System.Drawing.Size(120, 24)
        Me.chkMarketingTF.TabIndex = 26
        '
        'rsGender
        '
        Me.rsGender.BackColor = System.Drawing.Color.Transparent
        Me.rsGender.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.rsGender.Checked = True
        Me.rsGender.fn3rdStatus = True
        Me.rsGender.fnChecked = True
        Me.rsGender.fnSelected = RiverControl.rcSwitch.ONOFF.Third
        Me.rsGender.fnSet3rdText = "남"
        Me.rsGender.fnSet3rdValue = "1"
        Me.rsGender.fnSetOffText = "여"
        Me.rsGender.fnSetOffValue = "0"
        Me.rsGender.fnSetOnText = "모름"
        Me.rsGender.fnSetOnValue = "-1"
        Me.rsGender.Location = New System.Drawing.Point(104, 136)
        Me.rsGender.Name = "rsGender"
        Me.rsGender.Selected = RiverControl.rcSwitch.ONOFF.Third
        Me.rsGender.Size = New System.Drawing.Size(120, 24)
        Me.rsGender.TabIndex = 7
        '
        'cboAdverChannel
        '
        Me.cboAdverChannel.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboAdverChannel.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboAdverChannel.fnSetDefaultTextColor = True
        Me.cboAdverChannel.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboAdverChannel.ItemHeight = 19
        Me.cboAdverChannel.Location = New System.Drawing.Point(104, 360)
        Me.cboAdverChannel.Name = "cboAdverChannel"
        Me.cboAdverChannel.Size = New System.Drawing.Size(120, 25)
        Me.cboAdverChannel.TabIndex = 20
        '
        'lblAdverChannel
        '
        Me.lblAdverChannel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblAdverChannel.ForeColor = System.Drawing.Color.DimGray
        Me.lblAdverChannel.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblAdverChannel.Location = New System.Drawing.Point(8, 360)
        Me.lblAdverChannel.Name = "lblAdverChannel"
        Me.lblAdverChannel.Size = New System.Drawing.Size(88, 24)
        Me.lblAdverChannel.TabIndex = 19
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
        Me.cboRegReason.Location = New System.Drawing.Point(104, 328)
        Me.cboRegReason.Name = "cboRegReason"
        Me.cboRegReason.Size = New System.Drawing.Size(120, 25)
        Me.cboRegReason.TabIndex = 18
        '
        'lblRegReason
        '
        Me.lblRegReason.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblRegReason.ForeColor = System.Drawing.Color.DimGray
        Me.lblRegReason.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRegReason.Location = New System.Drawing.Point(8, 328)
        Me.lblRegReason.Name = "lblRegReason"
        Me.lblRegReason.Size = New System.Drawing.Size(88, 24)
        Me.lblRegReason.TabIndex = 17
        Me.lblRegReason.Text = "등록 목적"
        Me.lblRegReason.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMemberMemo
        '
        Me.txtMemberMemo.AcceptsReturn = True
        Me.txtMemberMemo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtMemberMemo.BackColor = System.Drawing.Color.White
        Me.txtMemberMemo.ForeColor = System.Drawing.Color.Black
        Me.txtMemberMemo.Location = New System.Drawing.Point(8, 520)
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
        Me.txtMemberMemo.Size = New System.Drawing.Size(216, 136)
        Me.txtMemberMemo.TabIndex = 29
        Me.txtMemberMemo.TextDefault = ""
        '
        'Label46
        '
        Me.Label46.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label46.ForeColor = System.Drawing.Color.DimGray
        Me.Label46.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label46.Location = New System.Drawing.Point(8, 456)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(88, 24)
        Me.Label46.TabIndex = 25
        Me.Label46.Text = "메모"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnDupliCheckMobile
        '
        Me.btnDupliCheckMobile.BackColor = System.Drawing.Color.White
        Me.btnDupliCheckMobile.ForeColor = System.Drawing.Color.Black
        Me.btnDupliCheckMobile.Location = New System.Drawing.Point(104, 200)
        Me.btnDupliCheckMobile.Name = "btnDupliCheckMobile"
        Me.btnDupliCheckMobile.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.ImageButton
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
        Me.btnDupliCheckMobile.Size = New System.Drawing.Size(120, 24)
        Me.btnDupliCheckMobile.TabIndex = 10
        Me.btnDupliCheckMobile.Text = "중복"
        Me.btnDupliCheckMobile.UseVisualStyleBackColor = False
        '
        'lblEtc1
        '
        Me.lblEtc1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblEtc1.ForeColor = System.Drawing.Color.DimGray
        Me.lblEtc1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblEtc1.Location = New System.Drawing.Point(8, 392)
        Me.lblEtc1.Name = "lblEtc1"
        Me.lblEtc1.Size = New System.Drawing.Size(88, 24)
        Me.lblEtc1.TabIndex = 21
        Me.lblEtc1.Text = "기타1"
        Me.lblEtc1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblEtc2
        '
        Me.lblEtc2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblEtc2.ForeColor = System.Drawing.Color.DimGray
        Me.lblEtc2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblEtc2.Location = New System.Drawing.Point(8, 424)
        Me.lblEtc2.Name = "lblEtc2"
        Me.lblEtc2.Size = New System.Drawing.Size(88, 24)
        Me.lblEtc2.TabIndex = 23
        Me.lblEtc2.Text = "기타2"
        Me.lblEtc2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtEtcInfo1
        '
        Me.txtEtcInfo1.BackColor = System.Drawing.Color.White
        Me.txtEtcInfo1.ForeColor = System.Drawing.Color.Black
        Me.txtEtcInfo1.Location = New System.Drawing.Point(104, 392)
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
        Me.txtEtcInfo1.Size = New System.Drawing.Size(120, 25)
        Me.txtEtcInfo1.TabIndex = 22
        Me.txtEtcInfo1.TextDefault = ""
        '
        'txtEtcInfo2
        '
        Me.txtEtcInfo2.BackColor = System.Drawing.Color.White
        Me.txtEtcInfo2.ForeColor = System.Drawing.Color.Black
        Me.txtEtcInfo2.Location = New System.Drawing.Point(104, 424)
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
        Me.txtEtcInfo2.Size = New System.Drawing.Size(120, 25)
        Me.txtEtcInfo2.TabIndex = 24
        Me.txtEtcInfo2.TextDefault = ""
        '
        'cboAgeRange
        '
        Me.cboAgeRange.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboAgeRange.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboAgeRange.fnSetDefaultTextColor = True
        Me.cboAgeRange.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboAgeRange.ItemHeight = 19
        Me.cboAgeRange.Location = New System.Drawing.Point(104, 296)
        Me.cboAgeRange.Name = "cboAgeRange"
        Me.cboAgeRange.Size = New System.Drawing.Size(120, 25)
        Me.cboAgeRange.TabIndex = 16
        '
        'lblAgeRange
        '
        Me.lblAgeRange.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblAgeRange.ForeColor = System.Drawing.Color.DimGray
        Me.lblAgeRange.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblAgeRange.Location = New System.Drawing.Point(8, 296)
        Me.lblAgeRange.Name = "lblAgeRange"
        Me.lblAgeRange.Size = New System.Drawing.Size(88, 24)
        Me.lblAgeRange.TabIndex = 15
        Me.lblAgeRange.Text = "연령"
        Me.lblAgeRange.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtNickName
        '
        Me.txtNickName.BackColor = System.Drawing.Color.White
        Me.txtNickName.ForeColor = System.Drawing.Color.Black
        Me.txtNickName.Location = New System.Drawing.Point(104, 264)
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
        Me.txtNickName.Size = New System.Drawing.Size(120, 25)
        Me.txtNickName.TabIndex = 14
        Me.txtNickName.TextDefault = ""
        '
        'lblNickName
        '
        Me.lblNickName.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblNickName.ForeColor = System.Drawing.Color.DimGray
        Me.lblNickName.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblNickName.Location = New System.Drawing.Point(8, 264)
        Me.lblNickName.Name = "lblNickName"
        Me.lblNickName.Size = New System.Drawing.Size(88, 24)
        Me.lblNickName.TabIndex = 13
        Me.lblNickName.Text = "별명"
        Me.lblNickName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboMemberGroup
        '
        Me.cboMemberGroup.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboMemberGroup.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMemberGroup.fnSetDefaultTextColor = True
        Me.cboMemberGroup.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboMemberGroup.ItemHeight = 19
        Me.cboMemberGroup.Location = New System.Drawing.Point(104, 232)
        Me.cboMemberGroup.Name = "cboMemberGroup"
        Me.cboMemberGroup.Size = New System.Drawing.Size(120, 25)
        Me.cboMemberGroup.TabIndex = 12
        '
        'lblMemberGroup
        '
        Me.lblMemberGroup.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblMemberGroup.ForeColor = System.Drawing.Color.DimGray
        Me.lblMemberGroup.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMemberGroup.Location = New System.Drawing.Point(8, 232)
        Me.lblMemberGroup.Name = "lblMemberGroup"
        Me.lblMemberGroup.Size = New System.Drawing.Size(88, 24)
        Me.lblMemberGroup.TabIndex = 11
        Me.lblMemberGroup.Text = "그룹"
        Me.lblMemberGroup.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMobile1
        '
        Me.txtMobile1.BackColor = System.Drawing.Color.White
        Me.txtMobile1.ForeColor = System.Drawing.Color.Black
        Me.txtMobile1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtMobile1.Location = New System.Drawing.Point(104, 168)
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
        Me.txtMobile1.Size = New System.Drawing.Size(120, 25)
        Me.txtMobile1.TabIndex = 9
        Me.txtMobile1.TextDefault = ""
        '
        'lblMobile1
        '
        Me.lblMobile1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblMobile1.ForeColor = System.Drawing.Color.DimGray
        Me.lblMobile1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMobile1.Location = New System.Drawing.Point(8, 168)
        Me.lblMobile1.Name = "lblMobile1"
        Me.lblMobile1.Size = New System.Drawing.Size(88, 24)
        Me.lblMobile1.TabIndex = 8
        Me.lblMobile1.Text = "휴대폰"
        Me.lblMobile1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label15.ForeColor = System.Drawing.Color.DimGray
        Me.Label15.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label15.Location = New System.Drawing.Point(8, 136)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(88, 24)
        Me.Label15.TabIndex = 6
        Me.Label15.Text = "성별"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMemberName
        '
        Me.txtMemberName.BackColor = System.Drawing.Color.White
        Me.txtMemberName.ForeColor = System.Drawing.Color.Black
        Me.txtMemberName.Location = New System.Drawing.Point(104, 104)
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
        Me.txtMemberName.Size = New System.Drawing.Size(120, 25)
        Me.txtMemberName.TabIndex = 5
        Me.txtMemberName.TextDefault = ""
        '
        'lblMemberName
        '
        Me.lblMemberName.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblMemberName.ForeColor = System.Drawing.Color.DimGray
        Me.lblMemberName.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMemberName.Location = New System.Drawing.Point(8, 104)
        Me.lblMemberName.Name = "lblMemberName"
        Me.lblMemberName.Size = New System.Drawing.Size(88, 24)
        Me.lblMemberName.TabIndex = 4
        Me.lblMemberName.Text = "이름"
        Me.lblMemberName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label13.ForeColor = System.Drawing.Color.MediumSeaGreen
        Me.Label13.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label13.Location = New System.Drawing.Point(8, 8)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(216, 23)
        Me.Label13.TabIndex = 0
        Me.Label13.Text = "회원 등록"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMemberNo
        '
        Me.lblMemberNo.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblMemberNo.ForeColor = System.Drawing.Color.DimGray
        Me.lblMemberNo.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMemberNo.Location = New System.Drawing.Point(8, 40)
        Me.lblMemberNo.Name = "lblMemberNo"
        Me.lblMemberNo.Size = New System.Drawing.Size(88, 24)
        Me.lblMemberNo.TabIndex = 1
        Me.lblMemberNo.Text = "회원 번호"
        Me.lblMemberNo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkAutoMemberNo
        '
        Me.chkAutoMemberNo.BackColor = System.Drawing.Color.Transparent
        Me.chkAutoMemberNo.Checked = False
        Me.chkAutoMemberNo.EventEnabled = True
        Me.chkAutoMemberNo.fnGetText = "자동"
        Me.chkAutoMemberNo.Location = New System.Drawing.Point(104, 72)
        Me.chkAutoMemberNo.Name = "chkAutoMemberNo"
        Me.chkAutoMemberNo.Size = New System.Drawing.Size(88, 24)
        Me.chkAutoMemberNo.TabIndex = 3
        Me.chkAutoMemberNo.TabStop = False
        '
        'txtMemberNo
        '
        Me.txtMemberNo.BackColor = System.Drawing.Color.White
        Me.txtMemberNo.ForeColor = System.Drawing.Color.Black
        Me.txtMemberNo.Location = New System.Drawing.Point(104, 40)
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
        Me.txtMemberNo.Size = New System.Drawing.Size(120, 25)
        Me.txtMemberNo.TabIndex = 2
        Me.txtMemberNo.TextDefault = ""
        '
        'ucMemberAdd
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.pnlMemberInfo)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Name = "ucMemberAdd"
        Me.Size = New System.Drawing.Size(232, 664)
        Me.pnlMemberInfo.ResumeLayout(False)
        Me.pnlMemberInfo.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents pnlMemberInfo As RiverControl.RiverPanel
    Friend WithEvents chkSmsSendTF As RiverControl.rcCheckBox
    Friend WithEvents Label16 As Label
    Friend WithEvents chkMarketingTF As RiverControl.rcCheckBox
    Friend WithEvents rsGender As RiverControl.rcSwitch
    Friend WithEvents cboAdverChannel As RiverControl.RiverCombo
    Friend WithEvents lblAdverChannel As Label
    Friend WithEvents cboRegReason As RiverControl.RiverCombo
    Friend WithEvents lblRegReason As Label
    Friend WithEvents txtMemberMemo As RiverControl.RiverTextBox
    Friend WithEvents Label46 As Label
    Friend WithEvents btnDupliCheckMobile As RiverControl.RiverButton
    Friend WithEvents lblEtc1 As Label
    Friend WithEvents lblEtc2 As Label
    Friend WithEvents txtEtcInfo1 As RiverControl.RiverTextBox
    Friend WithEvents txtEtcInfo2 As RiverControl.RiverTextBox
    Friend WithEvents cboAgeRange As RiverControl.RiverCombo
    Friend WithEvents lblAgeRange As Label
    Friend WithEvents txtNickName As RiverControl.RiverTextBox
    Friend WithEvents lblNickName As Label
    Friend WithEvents cboMemberGroup As RiverControl.RiverCombo
    Friend WithEvents lblMemberGroup As Label
    Friend WithEvents txtMobile1 As RiverControl.RiverTextBox
    Friend WithEvents lblMobile1 As Label
    Friend WithEvents Label15 As Label
    Friend WithEvents txtMemberName As RiverControl.RiverTextBox
    Friend WithEvents lblMemberName As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents lblMemberNo As Label
    Friend WithEvents chkAutoMemberNo As RiverControl.rcCheckBox
    Friend WithEvents txtMemberNo As RiverControl.RiverTextBox
End Class
