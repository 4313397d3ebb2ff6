Partial Class frmConfigSystem
    Inherits frm00ShowDialog

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmConfigSystem))
        Me.txtAdverChannel.SetInputAutoComma = False
        Me.txtAdverChannel.SetInputDecimalPoint = False
        Me.txtAdverChannel.SetInputMinus = False
        Me.txtAdverChannel.SetInputNumber = False
        Me.txtAdverChannel.SetInputPlus = False
        Me.txtAdverChannel.Size = New System.Drawing.Size(120, 25)
        Me.txtAdverChannel.TabIndex = 27
        Me.txtAdverChannel.TextDefault = ""
        '
        'Label57
        '
        Me.Label57.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label57.ForeColor = System.Drawing.Color.DimGray
        Me.Label57.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label57.Location = New System.Drawing.Point(240, 224)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(88, 24)
        Me.Label57.TabIndex = 24
        Me.Label57.Text = "등록 목적"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtRegReason
        '
        Me.txtRegReason.BackColor = System.Drawing.Color.White
        Me.txtRegReason.ForeColor = System.Drawing.Color.Black
        Me.txtRegReason.Location = New System.Drawing.Point(336, 224)
        Me.txtRegReason.MaxLength = 10
        Me.txtRegReason.Name = "txtRegReason"
        Me.txtRegReason.SetBackColor = System.Drawing.Color.White
        Me.txtRegReason.SetBackColorChange = True
        Me.txtRegReason.SetEnterToTabTF = False
        Me.txtRegReason.SetForeColor = System.Drawing.Color.Black
        Me.txtRegReason.SetInputAutoComma = False
        Me.txtRegReason.SetInputDecimalPoint = False
        Me.txtRegReason.SetInputMinus = False
        Me.txtRegReason.SetInputNumber = False
        Me.txtRegReason.SetInputPlus = False
        Me.txtRegReason.Size = New System.Drawing.Size(120, 25)
        Me.txtRegReason.TabIndex = 25
        Me.txtRegReason.TextDefault = ""
        '
        'Label54
        '
        Me.Label54.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label54.ForeColor = System.Drawing.Color.DimGray
        Me.Label54.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label54.Location = New System.Drawing.Point(8, 192)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(88, 24)
        Me.Label54.TabIndex = 10
        Me.Label54.Text = "그룹"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMemberGroup
        '
        Me.txtMemberGroup.BackColor = System.Drawing.Color.White
        Me.txtMemberGroup.ForeColor = System.Drawing.Color.Black
        Me.txtMemberGroup.Location = New System.Drawing.Point(104, 192)
        Me.txtMemberGroup.MaxLength = 10
        Me.txtMemberGroup.Name = "txtMemberGroup"
        Me.txtMemberGroup.SetBackColor = System.Drawing.Color.White
        Me.txtMemberGroup.SetBackColorChange = True
        Me.txtMemberGroup.SetEnterToTabTF = False
        Me.txtMemberGroup.SetForeColor = System.Drawing.Color.Black
        Me.txtMemberGroup.SetInputAutoComma = False
        Me.txtMemberGroup.SetInputDecimalPoint = False
        Me.txtMemberGroup.SetInputMinus = False
        Me.txtMemberGroup.SetInputNumber = False
        Me.txtMemberGroup.SetInputPlus = False
        Me.txtMemberGroup.Size = New System.Drawing.Size(120, 25)
        Me.txtMemberGroup.TabIndex = 11
        Me.txtMemberGroup.TextDefault = ""
        '
        'Label52
        '
        Me.Label52.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label52.ForeColor = System.Drawing.Color.DimGray
        Me.Label52.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label52.Location = New System.Drawing.Point(8, 160)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(88, 24)
        Me.Label52.TabIndex = 8
        Me.Label52.Text = "별명"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtNickName
        '
        Me.txtNickName.BackColor = System.Drawing.Color.White
        Me.txtNickName.ForeColor = System.Drawing.Color.Black
        Me.txtNickName.Location = New System.Drawing.Point(104, 160)
        Me.txtNickName.MaxLength = 10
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
        Me.txtNickName.TabIndex = 9
        Me.txtNickName.TextDefault = ""
        '
        'Label50
        '
        Me.Label50.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label50.ForeColor = System.Drawing.Color.DimGray
        Me.Label50.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label50.Location = New System.Drawing.Point(8, 128)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(88, 24)
        Me.Label50.TabIndex = 6
        Me.Label50.Text = "호칭"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtCallName
        '
        Me.txtCallName.BackColor = System.Drawing.Color.White
        Me.txtCallName.ForeColor = System.Drawing.Color.Black
        Me.txtCallName.Location = New System.Drawing.Point(104, 128)
        Me.txtCallName.MaxLength = 10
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
        Me.txtCallName.Size = New System.Drawing.Size(120, 25)
        Me.txtCallName.TabIndex = 7
        Me.txtCallName.TextDefault = ""
        '
        'Label48
        '
        Me.Label48.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label48.ForeColor = System.Drawing.Color.DimGray
        Me.Label48.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label48.Location = New System.Drawing.Point(8, 96)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(88, 24)
        Me.Label48.TabIndex = 4
        Me.Label48.Text = "이름"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMemberName
        '
        Me.txtMemberName.BackColor = System.Drawing.Color.White
        Me.txtMemberName.ForeColor = System.Drawing.Color.Black
        Me.txtMemberName.Location = New System.Drawing.Point(104, 96)
        Me.txtMemberName.MaxLength = 10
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
        'Label47
        '
        Me.Label47.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label47.ForeColor = System.Drawing.Color.DimGray
        Me.Label47.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label47.Location = New System.Drawing.Point(8, 64)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(88, 24)
        Me.Label47.TabIndex = 2
        Me.Label47.Text = "회원번호"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMemberNo
        '
        Me.txtMemberNo.BackColor = System.Drawing.Color.White
        Me.txtMemberNo.ForeColor = System.Drawing.Color.Black
        Me.txtMemberNo.Location = New System.Drawing.Point(104, 64)
        Me.txtMemberNo.MaxLength = 10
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
        Me.txtMemberNo.TabIndex = 3
        Me.txtMemberNo.TextDefault = ""
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.Color.Transparent
        Me.Label37.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.Label37.ForeColor = System.Drawing.Color.DimGray
        Me.Label37.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label37.Location = New System.Drawing.Point(8, 32)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(680, 23)
        Me.Label37.TabIndex = 1
        Me.Label37.Text = "비타민CRM을 고유 명칭을 사용자에 맞게 변경합니다."
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label53
        '
        Me.Label53.BackColor = System.Drawing.Color.Transparent
        Me.Label53.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label53.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label53.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label53.Location = New System.Drawing.Point(8, 8)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(680, 23)
        Me.Label53.TabIndex = 0
        Me.Label53.Text = "명칭 변경"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ProgressBar
        '
        Me.ProgressBar.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ProgressBar.Location = New System.Drawing.Point(0, 548)
        Me.ProgressBar.Name = "ProgressBar"
        Me.ProgressBar.Size = New System.Drawing.Size(912, 4)
        Me.ProgressBar.TabIndex = 49
        Me.ProgressBar.Visible = False
        '
        'pnlLoginLogo
        '
        Me.pnlLoginLogo.Controls.Add(Me.lblProgramNameHelp)
        Me.pnlLoginLogo.Controls.Add(Me.txtProgramName)
        Me.pnlLoginLogo.Controls.Add(Me.Label23)
        Me.pnlLoginLogo.Controls.Add(Me.Label22)
        Me.pnlLoginLogo.Controls.Add(Me.btnMainImageRemove)
        Me.pnlLoginLogo.Controls.Add(Me.RiverPanel2)
        Me.pnlLoginLogo.Controls.Add(Me.lblMainLogoHelp)
        Me.pnlLoginLogo.Controls.Add(Me.btnMainImage)
        Me.pnlLoginLogo.Controls.Add(Me.Label20)
        Me.pnlLoginLogo.Controls.Add(Me.btnLoginImageRemove)
        Me.pnlLoginLogo.Controls.Add(Me.RiverPanel1)
        Me.pnlLoginLogo.Controls.Add(Me.RcCommentLabel10)
        Me.pnlLoginLogo.Controls.Add(Me.btnLoginImage)
        Me.pnlLoginLogo.Controls.Add(Me.Label51)
        Me.pnlLoginLogo.Controls.Add(Me.Label15)
        Me.pnlLoginLogo.fnSetDiameter = 0
        Me.pnlLoginLogo.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.pnlLoginLogo.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.pnlLoginLogo.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.pnlLoginLogo.Location = New System.Drawing.Point(208, 8)
        Me.pnlLoginLogo.Name = "pnlLoginLogo"
        Me.pnlLoginLogo.Size = New System.Drawing.Size(696, 496)
        Me.pnlLoginLogo.TabIndex = 51
        Me.pnlLoginLogo.Visible = False
        '
        'lblProgramNameHelp
        '
        Me.lblProgramNameHelp.BackColor = System.Drawing.Color.Transparent
        Me.lblProgramNameHelp.fnSetText = "메인 화면에 표시되는 이름을 변경합니다."
        Me.lblProgramNameHelp.Location = New System.Drawing.Point(344, 465)
        Me.lblProgramNameHelp.Name = "lblProgramNameHelp"
        Me.lblProgramNameHelp.Size = New System.Drawing.Size(344, 24)
        Me.lblProgramNameHelp.TabIndex = 71
        '
        'txtProgramName
        '
        Me.txtProgramName.BackColor = System.Drawing.Color.White
        Me.txtProgramName.ForeColor = System.Drawing.Color.Black
        Me.txtProgramName.Location = New System.Drawing.Point(120, 465)
        Me.txtProgramName.MaxLength = 20
        Me.txtProgramName.Name = "txtProgramName"
        Me.txtProgramName.SetBackColor = System.Drawing.Color.White
        Me.txtProgramName.SetBackColorChange = True
        Me.txtProgramName.SetEnterToTabTF = False
        Me.txtProgramName.SetForeColor = System.Drawing.Color.Black
        Me.txtProgramName.SetInputAutoComma = False
        Me.txtProgramName.SetInputDecimalPoint = False
        Me.txtProgramName.SetInputMinus = False
        Me.txtProgramName.SetInputNumber = False
        Me.txtProgramName.SetInputPlus = False
        Me.txtProgramName.Size = New System.Drawing.Size(216, 25)
        Me.txtProgramName.TabIndex = 70
        Me.txtProgramName.TextDefault = "비타민CRM"
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label23.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.DimGray
        Me.Label23.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label23.Location = New System.Drawing.Point(9, 465)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(104, 24)
        Me.Label23.TabIndex = 67
        Me.Label23.Text = "프로그램 이름"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label22.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.DimGray
        Me.Label22.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label22.Location = New System.Drawing.Point(8, 352)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(104, 24)
        Me.Label22.TabIndex = 66
        Me.Label22.Text = "메인 화면"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnMainImageRemove
        '
        Me.btnMainImageRemove.ForeColor = System.Drawing.Color.Black
        Me.btnMainImageRemove.Location = New System.Drawing.Point(232, 352)
        Me.btnMainImageRemove.Name = "btnMainImageRemove"
        Me.btnMainImageRemove.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.UserCoustomColor
        Me.btnMainImageRemove.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMainImageRemove.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMainImageRemove.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMainImageRemove.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMainImageRemove.SetFocusMark = True
        Me.btnMainImageRemove.SetImageXGap = 0
        Me.btnMainImageRemove.SetImageYGap = 0
        Me.btnMainImageRemove.SetLeftRounding = True
        Me.btnMainImageRemove.SetOnOff = True
        Me.btnMainImageRemove.SetRightRounding = True
        Me.btnMainImageRemove.SetSubTextMode = False
        Me.btnMainImageRemove.SetXGap = 0
        Me.btnMainImageRemove.SetYGap = 0
        Me.btnMainImageRemove.Size = New System.Drawing.Size(104, 24)
        Me.btnMainImageRemove.TabIndex = 65
        Me.btnMainImageRemove.Text = "로고 삭제"
        Me.btnMainImageRemove.UseVisualStyleBackColor = True
        '
        'RiverPanel2
        '
        Me.RiverPanel2.BackgroundImage = CType(resources.GetObject("RiverPanel2.BackgroundImage"), System.Drawing.Image)
        Me.RiverPanel2.Controls.Add(Me.Panel1)
        Me.RiverPanel2.fnSetDiameter = 0
        Me.RiverPanel2.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.RiverPanel2.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.RiverPanel2.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.RiverPanel2.Location = New System.Drawing.Point(120, 384)
        Me.RiverPanel2.Name = "RiverPanel2"
        Me.RiverPanel2.Padding = New System.Windows.Forms.Padding(1)
        Me.RiverPanel2.Size = New System.Drawing.Size(130, 74)
        Me.RiverPanel2.TabIndex = 64
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.BackgroundImage = CType(resources.GetObject("Panel1.BackgroundImage"), System.Drawing.Image)
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel1.Controls.Add(Me.pnlMainLogoPreview)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(1, 1)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(128, 72)
        Me.Panel1.TabIndex = 59
        '
        'pnlMainLogoPreview
        '
        Me.pnlMainLogoPreview.BackColor = System.Drawing.Color.Transparent
        Me.pnlMainLogoPreview.BackgroundImage = Global.RenriLia.My.Resources.Resources.main_top_logo
        Me.pnlMainLogoPreview.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.pnlMainLogoPreview.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlMainLogoPreview.Location = New System.Drawing.Point(0, 0)
        Me.pnlMainLogoPreview.Name = "pnlMainLogoPreview"
        Me.pnlMainLogoPreview.Size = New System.Drawing.Size(128, 72)
        Me.pnlMainLogoPreview.TabIndex = 58
        '
        'lblMainLogoHelp
        '
        Me.lblMainLogoHelp.BackColor = System.Drawing.Color.Transparent
        Me.lblMainLogoHelp.fnSetText = "최적 사이즈 128px × 72px PNG 파일 (알파 있음)"
        Me.lblMainLogoHelp.Location = New System.Drawing.Point(344, 352)
        Me.lblMainLogoHelp.Name = "lblMainLogoHelp"
        Me.lblMainLogoHelp.Size = New System.Drawing.Size(344, 24)
        Me.lblMainLogoHelp.TabIndex = 63
        '
        'btnMainImage
        '
        Me.btnMainImage.ForeColor = System.Drawing.Color.Black
        Me.btnMainImage.Location = New System.Drawing.Point(120, 352)
        Me.btnMainImage.Name = "btnMainImage"
        Me.btnMainImage.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.UserCoustomColor
        Me.btnMainImage.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMainImage.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMainImage.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMainImage.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMainImage.SetFocusMark = True
        Me.btnMainImage.SetImageXGap = 0
        Me.btnMainImage.SetImageYGap = 0
        Me.btnMainImage.SetLeftRounding = True
        Me.btnMainImage.SetOnOff = True
        Me.btnMainImage.SetRightRounding = True
        Me.btnMainImage.SetSubTextMode = False
        Me.btnMainImage.SetXGap = 0
        Me.btnMainImage.SetYGap = 0
        Me.btnMainImage.Size = New System.Drawing.Size(104, 24)
        Me.btnMainImage.TabIndex = 62
        Me.btnMainImage.Text = "로고 등록"
        Me.btnMainImage.UseVisualStyleBackColor = True
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label20.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.DimGray
        Me.Label20.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label20.Location = New System.Drawing.Point(8, 64)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(104, 24)
        Me.Label20.TabIndex = 61
        Me.Label20.Text = "로그인"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnLoginImageRemove
        '
        Me.btnLoginImageRemove.ForeColor = System.Drawing.Color.Black
        Me.btnLoginImageRemove.Location = New System.Drawing.Point(232, 64)
        Me.btnLoginImageRemove.Name = "btnLoginImageRemove"
        Me.btnLoginImageRemove.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.UserCoustomColor
        Me.btnLoginImageRemove.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnLoginImageRemove.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnLoginImageRemove.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnLoginImageRemove.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnLoginImageRemove.SetFocusMark = True
        Me.btnLoginImageRemove.SetImageXGap = 0
        Me.btnLoginImageRemove.SetImageYGap = 0
        Me.btnLoginImageRemove.SetLeftRounding = True
        Me.btnLoginImageRemove.SetOnOff = True
        Me.btnLoginImageRemove.SetRightRounding = True
        Me.btnLoginImageRemove.SetSubTextMode = False
        Me.btnLoginImageRemove.SetXGap = 0
        Me.btnLoginImageRemove.SetYGap = 0
        Me.btnLoginImageRemove.Size = New System.Drawing.Size(104, 24)
        Me.btnLoginImageRemove.TabIndex = 60
        Me.btnLoginImageRemove.Text = "로고 삭제"
        Me.btnLoginImageRemove.UseVisualStyleBackColor = True
        '
        'RiverPanel1
        '
        Me.RiverPanel1.Controls.Add(Me.pnlLoginLogoPreview)
        Me.RiverPanel1.fnSetDiameter = 0
        Me.RiverPanel1.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.RiverPanel1.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.RiverPanel1.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.RiverPanel1.Location = New System.Drawing.Point(120, 96)
        Me.RiverPanel1.Name = "RiverPanel1"
        Me.RiverPanel1.Padding = New System.Windows.Forms.Padding(1)
        Me.RiverPanel1.Size = New System.Drawing.Size(380, 251)
        Me.RiverPanel1.TabIndex = 59
        '
        'pnlLoginLogoPreview
        '
        Me.pnlLoginLogoPreview.BackgroundImage = CType(resources.GetObject("pnlLoginLogoPreview.BackgroundImage"), System.Drawing.Image)
        Me.pnlLoginLogoPreview.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.pnlLoginLogoPreview.Controls.Add(Me.btnClose)
        Me.pnlLoginLogoPreview.Controls.Add(Me.picVitaminLogo)
        Me.pnlLoginLogoPreview.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlLoginLogoPreview.Location = New System.Drawing.Point(1, 1)
        Me.pnlLoginLogoPreview.Name = "pnlLoginLogoPreview"
        Me.pnlLoginLogoPreview.Size = New System.Drawing.Size(378, 249)
        Me.pnlLoginLogoPreview.TabIndex = 58
        '
        'btnClose
        '
        Me.btnClose.BackColor = System.Drawing.Color.Transparent
        Me.btnClose.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.Location = New System.Drawing.Point(338, 8)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(32, 32)
        Me.btnClose.TabIndex = 13
        '
        'picVitaminLogo
        '
        Me.picVitaminLogo.BackColor = System.Drawing.Color.Transparent
        Me.picVitaminLogo.Image = CType(resources.GetObject("picVitaminLogo.Image"), System.Drawing.Image)
        Me.picVitaminLogo.Location = New System.Drawing.Point(8, 8)
        Me.picVitaminLogo.Name = "picVitaminLogo"
        Me.picVitaminLogo.Size = New System.Drawing.Size(80, 23)
        Me.picVitaminLogo.TabIndex = 42
        Me.picVitaminLogo.TabStop = False
        Me.picVitaminLogo.Visible = False
        '
        'RcCommentLabel10
        '
        Me.RcCommentLabel10.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel10.fnSetText = "최적 사이즈 378px × 249px JPG 파일 (알파 없음)"
        Me.RcCommentLabel10.Location = New System.Drawing.Point(344, 64)
        Me.RcCommentLabel10.Name = "RcCommentLabel10"
        Me.RcCommentLabel10.Size = New System.Drawing.Size(344, 24)
        Me.RcCommentLabel10.TabIndex = 56
        '
        'btnLoginImage
        '
        Me.btnLoginImage.ForeColor = System.Drawing.Color.Black
        Me.btnLoginImage.Location = New System.Drawing.Point(120, 64)
        Me.btnLoginImage.Name = "btnLoginImage"
        Me.btnLoginImage.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.UserCoustomColor
        Me.btnLoginImage.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnLoginImage.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnLoginImage.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnLoginImage.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnLoginImage.SetFocusMark = True
        Me.btnLoginImage.SetImageXGap = 0
        Me.btnLoginImage.SetImageYGap = 0
        Me.btnLoginImage.SetLeftRounding = True
        Me.btnLoginImage.SetOnOff = True
        Me.btnLoginImage.SetRightRounding = True
        Me.btnLoginImage.SetSubTextMode = False
        Me.btnLoginImage.SetXGap = 0
        Me.btnLoginImage.SetYGap = 0
        Me.btnLoginImage.Size = New System.Drawing.Size(104, 24)
        Me.btnLoginImage.TabIndex = 54
        Me.btnLoginImage.Text = "로고 등록"
        Me.btnLoginImage.UseVisualStyleBackColor = True
        '
        'Label51
        '
        Me.Label51.BackColor = System.Drawing.Color.Transparent
        Me.Label51.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label51.ForeColor = System.Drawing.Color.DimGray
        Me.Label51.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label51.Location = New System.Drawing.Point(8, 32)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(680, 23)
        Me.Label51.TabIndex = 1
        Me.Label51.Text = "프로그램 이름 변경 및 로고를 등록하여 전용 프로그램처럼 보이게 변경할 수 있습니다."
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label15.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label15.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label15.Location = New System.Drawing.Point(8, 8)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(680, 23)
        Me.Label15.TabIndex = 0
        Me.Label15.Text = "로고 설정"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'OpenFileDialog3
        '
        Me.OpenFileDialog3.Filter = "png 파일|*.png"
        Me.OpenFileDialog3.Title = "파일 선택"
        '
        'pnlInstallSale
        '
        Me.pnlInstallSale.Controls.Add(Me.RcCommentLabel5)
        Me.pnlInstallSale.Controls.Add(Me.chkInstallSaleAutoMembershipTF)
        Me.pnlInstallSale.Controls.Add(Me.rsInstallSalePopupTF)
        Me.pnlInstallSale.Controls.Add(Me.Label107)
        Me.pnlInstallSale.Controls.Add(Me.chkInstallSaleAutoMemberTF)
        Me.pnlInstallSale.Controls.Add(Me.Label106)
        Me.pnlInstallSale.Controls.Add(Me.Label109)
        Me.pnlInstallSale.Controls.Add(Me.Label110)
        Me.pnlInstallSale.fnSetDiameter = 0
        Me.pnlInstallSale.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.pnlInstallSale.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.pnlInstallSale.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.pnlInstallSale.Location = New System.Drawing.Point(208, 8)
        Me.pnlInstallSale.Name = "pnlInstallSale"
        Me.pnlInstallSale.Size = New System.Drawing.Size(696, 496)
        Me.pnlInstallSale.TabIndex = 55
        Me.pnlInstallSale.Visible = False
        '
        'RcCommentLabel5
        '
        Me.RcCommentLabel5.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel5.fnSetText = "시간형 회원권을 선택하여 차감 처리할 수 있습니다."
        Me.RcCommentLabel5.Location = New System.Drawing.Point(120, 160)
        Me.RcCommentLabel5.Name = "RcCommentLabel5"
        Me.RcCommentLabel5.Size = New System.Drawing.Size(568, 24)
        Me.RcCommentLabel5.TabIndex = 81
        '
        'chkInstallSaleAutoMembershipTF
        '
        Me.chkInstallSaleAutoMembershipTF.BackColor = System.Drawing.Color.Transparent
        Me.chkInstallSaleAutoMembershipTF.Checked = False
        Me.chkInstallSaleAutoMembershipTF.EventEnabled = True
        Me.chkInstallSaleAutoMembershipTF.fnGetText = "회원권 자동 선택"
        Me.chkInstallSaleAutoMembershipTF.Location = New System.Drawing.Point(120, 128)
        Me.chkInstallSaleAutoMembershipTF.Name = "chkInstallSaleAutoMembershipTF"
        Me.chkInstallSaleAutoMembershipTF.Size = New System.Drawing.Size(168, 24)
        Me.chkInstallSaleAutoMembershipTF.TabIndex = 80
        '
        'rsInstallSalePopupTF
        '
        Me.rsInstallSalePopupTF.BackColor = System.Drawing.Color.Transparent
        Me.rsInstallSalePopupTF.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.rsInstallSalePopupTF.Checked = True
        Me.rsInstallSalePopupTF.fn3rdStatus = False
        Me.rsInstallSalePopupTF.fnChecked = True
        Me.rsInstallSalePopupTF.fnSelected = 0
        Me.rsInstallSalePopupTF.fnSet3rdText = "Center"
        Me.rsInstallSalePopupTF.fnSet3rdValue = "1"
        Me.rsInstallSalePopupTF.fnSetOffText = "새 창으로 띄움"
        Me.rsInstallSalePopupTF.fnSetOffValue = "2"
        Me.rsInstallSalePopupTF.fnSetOnText = "메인 창에 고정"
        Me.rsInstallSalePopupTF.fnSetOnValue = "0"
        Me.rsInstallSalePopupTF.Location = New System.Drawing.Point(120, 64)
        Me.rsInstallSalePopupTF.Name = "rsInstallSalePopupTF"
        Me.rsInstallSalePopupTF.Selected = 0
        Me.rsInstallSalePopupTF.Size = New System.Drawing.Size(264, 24)
        Me.rsInstallSalePopupTF.TabIndex = 79
        '
        'Label107
        '
        Me.Label107.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label107.ForeColor = System.Drawing.Color.DimGray
        Me.Label107.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label107.Location = New System.Drawing.Point(8, 64)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(104, 24)
        Me.Label107.TabIndex = 78
        Me.Label107.Text = "창 표시"
        Me.Label107.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkInstallSaleAutoMemberTF
        '
        Me.chkInstallSaleAutoMemberTF.BackColor = System.Drawing.Color.Transparent
        Me.chkInstallSaleAutoMemberTF.Checked = False
        Me.chkInstallSaleAutoMemberTF.EventEnabled = True
        Me.chkInstallSaleAutoMemberTF.fnGetText = "회원 자동 선택"
        Me.chkInstallSaleAutoMemberTF.Location = New System.Drawing.Point(120, 96)
        Me.chkInstallSaleAutoMemberTF.Name = "chkInstallSaleAutoMemberTF"
        Me.chkInstallSaleAutoMemberTF.Size = New System.Drawing.Size(168, 24)
        Me.chkInstallSaleAutoMemberTF.TabIndex = 77
        '
        'Label106
        '
        Me.Label106.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label106.ForeColor = System.Drawing.Color.DimGray
        Me.Label106.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label106.Location = New System.Drawing.Point(8, 96)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(104, 24)
        Me.Label106.TabIndex = 76
        Me.Label106.Text = "시작시"
        Me.Label106.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label109
        '
        Me.Label109.BackColor = System.Drawing.Color.Transparent
        Me.Label109.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.Label109.ForeColor = System.Drawing.Color.DimGray
        Me.Label109.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label109.Location = New System.Drawing.Point(8, 32)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(680, 23)
        Me.Label109.TabIndex = 75
        Me.Label109.Text = "후불 판매 기능의 편리한 사용을 위해 설정을 변경할 수 있습니다."
        Me.Label109.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label110
        '
        Me.Label110.BackColor = System.Drawing.Color.Transparent
        Me.Label110.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label110.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label110.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label110.Location = New System.Drawing.Point(8, 8)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(680, 23)
        Me.Label110.TabIndex = 10
        Me.Label110.Text = "후불 판매 설정"
        Me.Label110.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlUiUx
        '
        Me.pnlUiUx.Controls.Add(Me.cboFastAdd)
        Me.pnlUiUx.Controls.Add(Me.Label10)
        Me.pnlUiUx.Controls.Add(Me.Label131)
        Me.pnlUiUx.Controls.Add(Me.Label137)
        Me.pnlUiUx.Controls.Add(Me.cboDoubleClickCounselTF)
        Me.pnlUiUx.Controls.Add(Me.Label2)
        Me.pnlUiUx.Controls.Add(Me.Label86)
        Me.pnlUiUx.Controls.Add(Me.cboMemberInfoViewMode)
        Me.pnlUiUx.Controls.Add(Me.Label83)
        Me.pnlUiUx.Controls.Add(Me.RcCommentLabel4)
        Me.pnlUiUx.Controls.Add(Me.cboDoubleClickPopupTF)
        Me.pnlUiUx.Controls.Add(Me.RcCommentLabel16)
        Me.pnlUiUx.Controls.Add(Me.Label9)
        Me.pnlUiUx.Controls.Add(Me.Label75)
        Me.pnlUiUx.Controls.Add(Me.cboUseAutoMemberOverTF)
        Me.pnlUiUx.Controls.Add(Me.chkMainMemberListTF)
        Me.pnlUiUx.Controls.Add(Me.Label82)
        Me.pnlUiUx.Controls.Add(Me.Label135)
        Me.pnlUiUx.Controls.Add(Me.RcCommentLabel13)
        Me.pnlUiUx.Controls.Add(Me.Label18)
        Me.pnlUiUx.Controls.Add(Me.cboPayItemSize)
        Me.pnlUiUx.Controls.Add(Me.cboPayUIType)
        Me.pnlUiUx.Controls.Add(Me.Label80)
        Me.pnlUiUx.Controls.Add(Me.RcCommentLabel7)
        Me.pnlUiUx.Controls.Add(Me.RcCommentLabel6)
        Me.pnlUiUx.Controls.Add(Me.cboDefaultSort)
        Me.pnlUiUx.Controls.Add(Me.cboHeavyResultOption)
        Me.pnlUiUx.Controls.Add(Me.RcCommentLabel14)
        Me.pnlUiUx.Controls.Add(Me.Label78)
        Me.pnlUiUx.fnSetDiameter = 0
        Me.pnlUiUx.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.pnlUiUx.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.pnlUiUx.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.pnlUiUx.Location = New System.Drawing.Point(208, 8)
        Me.pnlUiUx.Name = "pnlUiUx"
        Me.pnlUiUx.Size = New System.Drawing.Size(696, 496)
        Me.pnlUiUx.TabIndex = 57
        Me.pnlUiUx.Visible = False
        '
        'cboFastAdd
        '
        Me.cboFastAdd.BackColor = System.Drawing.SystemColors.Window
        Me.cboFastAdd.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboFastAdd.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboFastAdd.fnSetDefaultTextColor = True
        Me.cboFastAdd.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.cboFastAdd.ItemHeight = 19
        Me.cboFastAdd.Location = New System.Drawing.Point(120, 256)
        Me.cboFastAdd.Name = "cboFastAdd"
        Me.cboFastAdd.Size = New System.Drawing.Size(176, 25)
        Me.cboFastAdd.TabIndex = 76
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label10.ForeColor = System.Drawing.Color.DimGray
        Me.Label10.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label10.Location = New System.Drawing.Point(8, 256)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(104, 24)
        Me.Label10.TabIndex = 75
        Me.Label10.Text = "빠른 실행"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label131
        '
        Me.Label131.BackColor = System.Drawing.Color.Transparent
        Me.Label131.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.Label131.ForeColor = System.Drawing.Color.DimGray
        Me.Label131.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label131.Location = New System.Drawing.Point(8, 32)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(680, 23)
        Me.Label131.TabIndex = 48
        Me.Label131.Text = "비타민CRM에 화면을 사용자에 맞게 설정합니다."
        Me.Label131.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label137
        '
        Me.Label137.BackColor = System.Drawing.Color.Transparent
        Me.Label137.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label137.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label137.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label137.Location = New System.Drawing.Point(8, 8)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(680, 23)
        Me.Label137.TabIndex = 20
        Me.Label137.Text = "작동 설정"
        Me.Label137.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlVitaHome
        '
        Me.pnlVitaHome.Controls.Add(Me.pnlOutReserve)
        Me.pnlVitaHome.Controls.Add(Me.chkVitaHomeTF)
        Me.pnlVitaHome.Controls.Add(Me.Label12)
        Me.pnlVitaHome.Controls.Add(Me.Label14)
        Me.pnlVitaHome.Controls.Add(Me.Label44)
        Me.pnlVitaHome.fnSetDiameter = 0
        Me.pnlVitaHome.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.pnlVitaHome.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.pnlVitaHome.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.pnlVitaHome.Location = New System.Drawing.Point(208, 8)
        Me.pnlVitaHome.Name = "pnlVitaHome"
        Me.pnlVitaHome.Size = New System.Drawing.Size(696, 496)
        Me.pnlVitaHome.TabIndex = 58
        Me.pnlVitaHome.Visible = False
        '
        'pnlOutReserve
        '
        Me.pnlOutReserve.Controls.Add(Me.RcCommentLabel11)
        Me.pnlOutReserve.Controls.Add(Me.Label58)
        Me.pnlOutReserve.Controls.Add(Me.RcCommentLabel1)
        Me.pnlOutReserve.Controls.Add(Me.chkInnoPayTF)
        Me.pnlOutReserve.Controls.Add(Me.Label19)
        Me.pnlOutReserve.Controls.Add(Me.chkCompanyInfoTF)
        Me.pnlOutReserve.Controls.Add(Me.chkOutReserveTF)
        Me.pnlOutReserve.Controls.Add(Me.Label17)
        Me.pnlOutReserve.Controls.Add(Me.btnCompanyInfo)
        Me.pnlOutReserve.Controls.Add(Me.btnShopInfo)
        Me.pnlOutReserve.Controls.Add(Me.Label24)
        Me.pnlOutReserve.Controls.Add(Me.btnOutReserveUrlCopy)
        Me.pnlOutReserve.Controls.Add(Me.btnOutReserveUrlShow)
        Me.pnlOutReserve.Controls.Add(Me.txtOutReserveUrl)
        Me.pnlOutReserve.Controls.Add(Me.Label3)
        Me.pnlOutReserve.Controls.Add(Me.Label5)
        Me.pnlOutReserve.Controls.Add(Me.btnOutReserveUrlDupliCheck)
        Me.pnlOutReserve.Controls.Add(Me.lblSmtpHelp)
        Me.pnlOutReserve.Controls.Add(Me.Label11)
        Me.pnlOutReserve.Controls.Add(Me.txtNoticeMent)
        Me.pnlOutReserve.Location = New System.Drawing.Point(8, 88)
        Me.pnlOutReserve.Name = "pnlOutReserve"
        Me.pnlOutReserve.Size = New System.Drawing.Size(680, 400)
        Me.pnlOutReserve.TabIndex = 4
        '
        'RcCommentLabel11
        '
        Me.RcCommentLabel11.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel11.fnSetText = "비타홈 하단 등록된 사업자 정보를 표시합니다."
        Me.RcCommentLabel11.Location = New System.Drawing.Point(112, 216)
        Me.RcCommentLabel11.Name = "RcCommentLabel11"
        Me.RcCommentLabel11.Size = New System.Drawing.Size(568, 24)
        Me.RcCommentLabel11.TabIndex = 27
        Me.RcCommentLabel11.TabStop = False
        '
        'Label58
        '
        Me.Label58.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label58.ForeColor = System.Drawing.Color.DimGray
        Me.Label58.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label58.Location = New System.Drawing.Point(0, 184)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(104, 24)
        Me.Label58.TabIndex = 26
        Me.Label58.Text = "사업자 정보"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RcCommentLabel1
        '
        Me.RcCommentLabel1.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel1.fnSetText = "이노페이 가맹점만 이용할 수 있습니다."
        Me.RcCommentLabel1.Location = New System.Drawing.Point(112, 312)
        Me.RcCommentLabel1.Name = "RcCommentLabel1"
        Me.RcCommentLabel1.Size = New System.Drawing.Size(568, 24)
        Me.RcCommentLabel1.TabIndex = 25
        Me.RcCommentLabel1.TabStop = False
        '
        'chkInnoPayTF
        '
        Me.chkInnoPayTF.BackColor = System.Drawing.Color.Transparent
        Me.chkInnoPayTF.Checked = False
        Me.chkInnoPayTF.EventEnabled = True
        Me.chkInnoPayTF.fnGetText = "사용"
        Me.chkInnoPayTF.Location = New System.Drawing.Point(112, 280)
        Me.chkInnoPayTF.Name = "chkInnoPayTF"
        Me.chkInnoPayTF.Size = New System.Drawing.Size(150, 24)
        Me.chkInnoPayTF.TabIndex = 24
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label19.ForeColor = System.Drawing.Color.DimGray
        Me.Label19.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label19.Location = New System.Drawing.Point(0, 280)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(104, 24)
        Me.Label19.TabIndex = 23
        Me.Label19.Text = "예약 결제"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkCompanyInfoTF
        '
        Me.chkCompanyInfoTF.BackColor = System.Drawing.Color.Transparent
        Me.chkCompanyInfoTF.Checked = False
        Me.chkCompanyInfoTF.EventEnabled = True
        Me.chkCompanyInfoTF.fnGetText = "표시"
        Me.chkCompanyInfoTF.Location = New System.Drawing.Point(112, 184)
        Me.chkCompanyInfoTF.Name = "chkCompanyInfoTF"
        Me.chkCompanyInfoTF.Size = New System.Drawing.Size(150, 24)
        Me.chkCompanyInfoTF.TabIndex = 22
        '
        'chkOutReserveTF
        '
        Me.chkOutReserveTF.BackColor = System.Drawing.Color.Transparent
        Me.chkOutReserveTF.Checked = False
        Me.chkOutReserveTF.EventEnabled = True
        Me.chkOutReserveTF.fnGetText = "사용"
        Me.chkOutReserveTF.Location = New System.Drawing.Point(112, 248)
        Me.chkOutReserveTF.Name = "chkOutReserveTF"
        Me.chkOutReserveTF.Size = New System.Drawing.Size(150, 24)
        Me.chkOutReserveTF.TabIndex = 20
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label17.ForeColor = System.Drawing.Color.DimGray
        Me.Label17.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label17.Location = New System.Drawing.Point(0, 248)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(104, 24)
        Me.Label17.TabIndex = 19
        Me.Label17.Text = "예약 연동"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnCompanyInfo
        '
        Me.btnCompanyInfo.BackColor = System.Drawing.Color.White
        Me.btnCompanyInfo.ForeColor = System.Drawing.Color.Black
        Me.btnCompanyInfo.Location = New System.Drawing.Point(240, 8)
        Me.btnCompanyInfo.Name = "btnCompanyInfo"
        Me.btnCompanyInfo.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.UserCoustomColor
        Me.btnCompanyInfo.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnCompanyInfo.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnCompanyInfo.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnCompanyInfo.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnCompanyInfo.SetFocusMark = True
        Me.btnCompanyInfo.SetImageXGap = 0
        Me.btnCompanyInfo.SetImageYGap = 0
        Me.btnCompanyInfo.SetLeftRounding = True
        Me.btnCompanyInfo.SetOnOff = True
        Me.btnCompanyInfo.SetRightRounding = True
        Me.btnCompanyInfo.SetSubTextMode = False
        Me.btnCompanyInfo.SetXGap = 0
        Me.btnCompanyInfo.SetYGap = 0
        Me.btnCompanyInfo.Size = New System.Drawing.Size(120, 24)
        Me.btnCompanyInfo.TabIndex = 2
        Me.btnCompanyInfo.Text = "사업자 정보 수정"
        Me.btnCompanyInfo.UseVisualStyleBackColor = False
        '
        'btnShopInfo
        '
        Me.btnShopInfo.BackColor = System.Drawing.Color.White
        Me.btnShopInfo.ForeColor = System.Drawing.Color.Black
        Me.btnShopInfo.Location = New System.Drawing.Point(112, 8)
        Me.btnShopInfo.Name = "btnShopInfo"
        Me.btnShopInfo.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.UserCoustomColor
        Me.btnShopInfo.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnShopInfo.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnShopInfo.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnShopInfo.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnShopInfo.SetFocusMark = True
        Me.btnShopInfo.SetImageXGap = 0
        Me.btnShopInfo.SetImageYGap = 0
        Me.btnShopInfo.SetLeftRounding = True
        Me.btnShopInfo.SetOnOff = True
        Me.btnShopInfo.SetRightRounding = True
        Me.btnShopInfo.SetSubTextMode = False
        Me.btnShopInfo.SetXGap = 0
        Me.btnShopInfo.SetYGap = 0
        Me.btnShopInfo.Size = New System.Drawing.Size(120, 24)
        Me.btnShopInfo.TabIndex = 1
        Me.btnShopInfo.Text = "매장 정보 수정"
        Me.btnShopInfo.UseVisualStyleBackColor = False
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label24.ForeColor = System.Drawing.Color.DimGray
        Me.Label24.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label24.Location = New System.Drawing.Point(0, 8)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(104, 24)
        Me.Label24.TabIndex = 0
        Me.Label24.Text = "기본 정보"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnOutReserveUrlCopy
        '
        Me.btnOutReserveUrlCopy.BackColor = System.Drawing.Color.White
        Me.btnOutReserveUrlCopy.Enabled = False
        Me.btnOutReserveUrlCopy.ForeColor = System.Drawing.Color.Black
        Me.btnOutReserveUrlCopy.Location = New System.Drawing.Point(592, 40)
        Me.btnOutReserveUrlCopy.Name = "btnOutReserveUrlCopy"
        Me.btnOutReserveUrlCopy.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.UserCoustomColor
        Me.btnOutReserveUrlCopy.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnOutReserveUrlCopy.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnOutReserveUrlCopy.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnOutReserveUrlCopy.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnOutReserveUrlCopy.SetFocusMark = True
        Me.btnOutReserveUrlCopy.SetImageXGap = 0
        Me.btnOutReserveUrlCopy.SetImageYGap = 0
        Me.btnOutReserveUrlCopy.SetLeftRounding = True
        Me.btnOutReserveUrlCopy.SetOnOff = True
        Me.btnOutReserveUrlCopy.SetRightRounding = True
        Me.btnOutReserveUrlCopy.SetSubTextMode = False
        Me.btnOutReserveUrlCopy.SetXGap = 0
        Me.btnOutReserveUrlCopy.SetYGap = 0
        Me.btnOutReserveUrlCopy.Size = New System.Drawing.Size(88, 24)
        Me.btnOutReserveUrlCopy.TabIndex = 8
        Me.btnOutReserveUrlCopy.Text = "주소 복사"
        Me.btnOutReserveUrlCopy.UseVisualStyleBackColor = False
        '
        'btnOutReserveUrlShow
        '
        Me.btnOutReserveUrlShow.BackColor = System.Drawing.Color.White
        Me.btnOutReserveUrlShow.Enabled = False
        Me.btnOutReserveUrlShow.ForeColor = System.Drawing.Color.Black
        Me.btnOutReserveUrlShow.Location = New System.Drawing.Point(496, 40)
        Me.btnOutReserveUrlShow.Name = "btnOutReserveUrlShow"
        Me.btnOutReserveUrlShow.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.UserCoustomColor
        Me.btnOutReserveUrlShow.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnOutReserveUrlShow.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnOutReserveUrlShow.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnOutReserveUrlShow.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnOutReserveUrlShow.SetFocusMark = True
        Me.btnOutReserveUrlShow.SetImageXGap = 0
        Me.btnOutReserveUrlShow.SetImageYGap = 0
        Me.btnOutReserveUrlShow.SetLeftRounding = True
        Me.btnOutReserveUrlShow.SetOnOff = True
        Me.btnOutReserveUrlShow.SetRightRounding = True
        Me.btnOutReserveUrlShow.SetSubTextMode = False
        Me.btnOutReserveUrlShow.SetXGap = 0
        Me.btnOutReserveUrlShow.SetYGap = 0
        Me.btnOutReserveUrlShow.Size = New System.Drawing.Size(88, 24)
        Me.btnOutReserveUrlShow.TabIndex = 7
        Me.btnOutReserveUrlShow.Text = "링크 접속"
        Me.btnOutReserveUrlShow.UseVisualStyleBackColor = False
        '
        'txtOutReserveUrl
        '
        Me.txtOutReserveUrl.BackColor = System.Drawing.Color.White
        Me.txtOutReserveUrl.ForeColor = System.Drawing.Color.Black
        Me.txtOutReserveUrl.Location = New System.Drawing.Point(240, 40)
    End Sub

End Class
