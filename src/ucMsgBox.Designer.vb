<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucMsgBox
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucMsgBox))
        Me.txtSmsDiv = New System.Windows.Forms.Label()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.btnSpCharAdd = New RiverControl.RiverButton()
        Me.RiverPanel5 = New RiverControl.RiverPanel()
        Me.pnlContents = New System.Windows.Forms.Panel()
        Me.txtContents = New System.Windows.Forms.TextBox()
        Me.lblKakaoTalk = New System.Windows.Forms.Label()
        Me.pnlKakaoButton = New System.Windows.Forms.Panel()
        Me.RiverPanel3 = New RiverControl.RiverPanel()
        Me.txtKaKaoButton = New System.Windows.Forms.Label()
        Me.lblAdverHeader = New System.Windows.Forms.Label()
        Me.pnlMmsImage = New System.Windows.Forms.Panel()
        Me.pbUpload = New System.Windows.Forms.ProgressBar()
        Me.RcDottedLine1 = New RiverControl.rcDottedLine()
        Me.txtMmsFileRemove = New System.Windows.Forms.Label()
        Me.txtMmsFileName = New System.Windows.Forms.Label()
        Me.picMmsImage = New System.Windows.Forms.PictureBox()
        Me.lblAdverFooter = New System.Windows.Forms.Label()
        Me.rsMessageDiv = New RiverControl.rcSwitch()
        Me.btnKakaoEmoticon = New RiverControl.RiverButton()
        Me.btnAttachLinkButton = New RiverControl.RiverButton()
        Me.btnKakaoTemplateSelect = New RiverControl.RiverButton()
        Me.btnAttachImage = New RiverControl.RiverButton()
        Me.RiverPanel5.SuspendLayout()
        Me.pnlContents.SuspendLayout()
        Me.pnlKakaoButton.SuspendLayout()
        Me.RiverPanel3.SuspendLayout()
        Me.pnlMmsImage.SuspendLayout()
        CType(Me.picMmsImage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtSmsDiv
        '
        Me.txtSmsDiv.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtSmsDiv.BackColor = System.Drawing.Color.Transparent
        Me.txtSmsDiv.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtSmsDiv.ForeColor = System.Drawing.Color.SteelBlue
        Me.txtSmsDiv.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtSmsDiv.Location = New System.Drawing.Point(0, 368)
        Me.txtSmsDiv.Name = "txtSmsDiv"
        Me.txtSmsDiv.Size = New System.Drawing.Size(136, 24)
        Me.txtSmsDiv.TabIndex = 64
        Me.txtSmsDiv.Text = "단문"
        Me.txtSmsDiv.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "이미지 파일|*.jpg;"
        Me.OpenFileDialog1.Title = "이미지 선택"
        '
        'btnSpCharAdd
        '
        Me.btnSpCharAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSpCharAdd.BackColor = System.Drawing.Color.White
        Me.btnSpCharAdd.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btnSpCharAdd.ForeColor = System.Drawing.Color.Black
        Me.btnSpCharAdd.Location = New System.Drawing.Point(48, 392)
        Me.btnSpCharAdd.Name = "btnSpCharAdd"
        Me.btnSpCharAdd.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.NM_Style
        Me.btnSpCharAdd.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnSpCharAdd.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnSpCharAdd.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnSpCharAdd.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnSpCharAdd.SetFocusMark = True
        Me.btnSpCharAdd.SetImageXGap = 0
        Me.btnSpCharAdd.SetImageYGap = 0
        Me.btnSpCharAdd.SetLeftRounding = True
        Me.btnSpCharAdd.SetOnOff = True
        Me.btnSpCharAdd.SetRightRounding = True
        Me.btnSpCharAdd.SetSubTextMode = False
        Me.btnSpCharAdd.SetXGap = 0
        Me.btnSpCharAdd.SetYGap = 0
        Me.btnSpCharAdd.Size = New System.Drawing.Size(40, 24)
        Me.btnSpCharAdd.TabIndex = 67
        Me.btnSpCharAdd.Text = "※"
        Me.btnSpCharAdd.UseVisualStyleBackColor = False
        '
        'RiverPanel5
        '
        Me.RiverPanel5.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RiverPanel5.BackColor = System.Drawing.Color.White
        Me.RiverPanel5.Controls.Add(Me.pnlContents)
        Me.RiverPanel5.Controls.Add(Me.lblAdverHeader)
        Me.RiverPanel5.Controls.Add(Me.pnlMmsImage)
        Me.RiverPanel5.Controls.Add(Me.lblAdverFooter)
        Me.RiverPanel5.fnSetDiameter = 4
        Me.RiverPanel5.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.RiverPanel5.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.RiverPanel5.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.RiverPanel5.Location = New System.Drawing.Point(0, 32)
        Me.RiverPanel5.Name = "RiverPanel5"
        Me.RiverPanel5.Padding = New System.Windows.Forms.Padding(1)
        Me.RiverPanel5.Size = New System.Drawing.Size(352, 336)
        Me.RiverPanel5.TabIndex = 2
        '
        'pnlContents
        '
        Me.pnlContents.BackColor = System.Drawing.Color.WhiteSmoke
        Me.pnlContents.Controls.Add(Me.txtContents)
        Me.pnlContents.Controls.Add(Me.lblKakaoTalk)
        Me.pnlContents.Controls.Add(Me.pnlKakaoButton)
        Me.pnlContents.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlContents.Location = New System.Drawing.Point(1, 120)
        Me.pnlContents.Name = "pnlContents"
        Me.pnlContents.Padding = New System.Windows.Forms.Padding(8)
        Me.pnlContents.Size = New System.Drawing.Size(350, 179)
        Me.pnlContents.TabIndex = 38
        '
        'txtContents
        '
        Me.txtContents.AcceptsReturn = True
        Me.txtContents.BackColor = System.Drawing.Color.White
        Me.txtContents.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtContents.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtContents.Font = New System.Drawing.Font("맑은 고딕", 12.0!)
        Me.txtContents.Location = New System.Drawing.Point(8, 48)
        Me.txtContents.MaxLength = 1000
        Me.txtContents.Multiline = True
        Me.txtContents.Name = "txtContents"
        Me.txtContents.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtContents.Size = New System.Drawing.Size(334, 76)
        Me.txtContents.TabIndex = 31
        '
        'lblKakaoTalk
        '
        Me.lblKakaoTalk.BackColor = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblKakaoTalk.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblKakaoTalk.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblKakaoTalk.ForeColor = System.Drawing.Color.Black
        Me.lblKakaoTalk.Image = My.Resources.Resources.talk_alarm1
        Me.lblKakaoTalk.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblKakaoTalk.Location = New System.Drawing.Point(8, 8)
        Me.lblKakaoTalk.Name = "lblKakaoTalk"
        Me.lblKakaoTalk.Size = New System.Drawing.Size(334, 40)
        Me.lblKakaoTalk.TabIndex = 37
        Me.lblKakaoTalk.Text = " 알림톡 도착"
        Me.lblKakaoTalk.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblKakaoTalk.Visible = False
        '
        'pnlKakaoButton
        '
        Me.pnlKakaoButton.BackColor = System.Drawing.Color.White
        Me.pnlKakaoButton.Controls.Add(Me.RiverPanel3)
        Me.pnlKakaoButton.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlKakaoButton.Location = New System.Drawing.Point(8, 124)
        Me.pnlKakaoButton.Name = "pnlKakaoButton"
        Me.pnlKakaoButton.Padding = New System.Windows.Forms.Padding(8)
        Me.pnlKakaoButton.Size = New System.Drawing.Size(334, 47)
        Me.pnlKakaoButton.TabIndex = 36
        Me.pnlKakaoButton.Visible = False
        '
        'RiverPanel3
        '
        Me.RiverPanel3.Controls.Add(Me.txtKaKaoButton)
        Me.RiverPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RiverPanel3.fnSetDiameter = 6
        Me.RiverPanel3.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.RiverPanel3.fnSetGradientColorEnd = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.RiverPanel3.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.RiverPanel3.Location = New System.Drawing.Point(8, 8)
        Me.RiverPanel3.Name = "RiverPanel3"
        Me.RiverPanel3.Size = New System.Drawing.Size(318, 31)
        Me.RiverPanel3.TabIndex = 0
        '
        'txtKaKaoButton
        '
        Me.txtKaKaoButton.BackColor = System.Drawing.Color.Transparent
        Me.txtKaKaoButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtKaKaoButton.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.txtKaKaoButton.ForeColor = System.Drawing.Color.Black
        Me.txtKaKaoButton.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtKaKaoButton.Location = New System.Drawing.Point(11, 5)
        Me.txtKaKaoButton.Name = "txtKaKaoButton"
        Me.txtKaKaoButton.Size = New System.Drawing.Size(296, 23)
        Me.txtKaKaoButton.TabIndex = 0
        Me.txtKaKaoButton.Text = "버튼이름"
        Me.txtKaKaoButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAdverHeader
        '
        Me.lblAdverHeader.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblAdverHeader.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblAdverHeader.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.lblAdverHeader.ForeColor = System.Drawing.Color.Gray
        Me.lblAdverHeader.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblAdverHeader.Location = New System.Drawing.Point(1, 96)
        Me.lblAdverHeader.Name = "lblAdverHeader"
        Me.lblAdverHeader.Padding = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblAdverHeader.Size = New System.Drawing.Size(350, 24)
        Me.lblAdverHeader.TabIndex = 34
        Me.lblAdverHeader.Text = "(광고)"
        Me.lblAdverHeader.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.lblAdverHeader.Visible = False
        '
        'pnlMmsImage
        '
        Me.pnlMmsImage.Controls.Add(Me.pbUpload)
        Me.pnlMmsImage.Controls.Add(Me.RcDottedLine1)
        Me.pnlMmsImage.Controls.Add(Me.txtMmsFileRemove)
        Me.pnlMmsImage.Controls.Add(Me.txtMmsFileName)
        Me.pnlMmsImage.Controls.Add(Me.picMmsImage)
        Me.pnlMmsImage.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlMmsImage.Location = New System.Drawing.Point(1, 1)
        Me.pnlMmsImage.Name = "pnlMmsImage"
        Me.pnlMmsImage.Size = New System.Drawing.Size(350, 95)
        Me.pnlMmsImage.TabIndex = 33
        Me.pnlMmsImage.Visible = False
        '
        'pbUpload
        '
        Me.pbUpload.Location = New System.Drawing.Point(120, 64)
        Me.pbUpload.Name = "pbUpload"
        Me.pbUpload.Size = New System.Drawing.Size(224, 16)
        Me.pbUpload.TabIndex = 50
        Me.pbUpload.Visible = False
        '
        'RcDottedLine1
        '
        Me.RcDottedLine1.BackColor = System.Drawing.Color.Transparent
        Me.RcDottedLine1.BackgroundImage = CType(resources.GetObject("RcDottedLine1.BackgroundImage"), System.Drawing.Image)
        Me.RcDottedLine1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.RcDottedLine1.Location = New System.Drawing.Point(0, 86)
        Me.RcDottedLine1.Name = "RcDottedLine1"
        Me.RcDottedLine1.Size = New System.Drawing.Size(350, 9)
        Me.RcDottedLine1.TabIndex = 49
        Me.RcDottedLine1.TabStop = False
        '
        'txtMmsFileRemove
        '
        Me.txtMmsFileRemove.BackColor = System.Drawing.Color.Transparent
        Me.txtMmsFileRemove.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtMmsFileRemove.Font = New System.Drawing.Font("맑은 고딕", 8.25!, System.Drawing.FontStyle.Underline)
        Me.txtMmsFileRemove.ForeColor = System.Drawing.Color.SteelBlue
        Me.txtMmsFileRemove.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtMmsFileRemove.Location = New System.Drawing.Point(120, 24)
        Me.txtMmsFileRemove.Name = "txtMmsFileRemove"
        Me.txtMmsFileRemove.Size = New System.Drawing.Size(72, 19)
        Me.txtMmsFileRemove.TabIndex = 48
        Me.txtMmsFileRemove.Text = "이미지 삭제"
        Me.txtMmsFileRemove.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMmsFileName
        '
        Me.txtMmsFileName.BackColor = System.Drawing.Color.Transparent
        Me.txtMmsFileName.ForeColor = System.Drawing.Color.DimGray
        Me.txtMmsFileName.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtMmsFileName.Location = New System.Drawing.Point(120, 8)
        Me.txtMmsFileName.Name = "txtMmsFileName"
        Me.txtMmsFileName.Size = New System.Drawing.Size(224, 24)
        Me.txtMmsFileName.TabIndex = 47
        Me.txtMmsFileName.Text = "이미지가 첨부되었습니다."
        '
        'picMmsImage
        '
        Me.picMmsImage.BackColor = System.Drawing.Color.Transparent
        Me.picMmsImage.Location = New System.Drawing.Point(8, 8)
        Me.picMmsImage.Name = "picMmsImage"
        Me.picMmsImage.Size = New System.Drawing.Size(104, 72)
        Me.picMmsImage.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picMmsImage.TabIndex = 32
        Me.picMmsImage.TabStop = False
        '
        'lblAdverFooter
        '
        Me.lblAdverFooter.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblAdverFooter.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblAdverFooter.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lblAdverFooter.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.lblAdverFooter.ForeColor = System.Drawing.Color.Gray
        Me.lblAdverFooter.Image = My.Resources.Resources.help
        Me.lblAdverFooter.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblAdverFooter.Location = New System.Drawing.Point(1, 299)
        Me.lblAdverFooter.Name = "lblAdverFooter"
        Me.lblAdverFooter.Padding = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblAdverFooter.Size = New System.Drawing.Size(350, 36)
        Me.lblAdverFooter.TabIndex = 35
        Me.lblAdverFooter.Text = "무료수신거부" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "080"
        Me.lblAdverFooter.Visible = False
        '
        'rsMessageDiv
        '
        Me.rsMessageDiv.BackColor = System.Drawing.Color.Transparent
        Me.rsMessageDiv.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.rsMessageDiv.Checked = True
        Me.rsMessageDiv.fn3rdStatus = False
        Me.rsMessageDiv.fnChecked = True
        Me.rsMessageDiv.fnSelected = RiverControl.rcSwitch.kSelectType.kSelectType0
        Me.rsMessageDiv.fnSet3rdText = "Center"
        Me.rsMessageDiv.fnSet3rdValue = "1"
        Me.rsMessageDiv.fnSetOffText = "카카오톡 전송"
        Me.rsMessageDiv.fnSetOffValue = "2"
        Me.rsMessageDiv.fnSetOnText = "문자 전송"
        Me.rsMessageDiv.fnSetOnValue = "0"
        Me.rsMessageDiv.Location = New System.Drawing.Point(0, 0)
        Me.rsMessageDiv.Name = "rsMessageDiv"
        Me.rsMessageDiv.Selected = 0
        Me.rsMessageDiv.Size = New System.Drawing.Size(352, 24)
        Me.rsMessageDiv.TabIndex = 1
        '
        'btnKakaoEmoticon
        '
        Me.btnKakaoEmoticon.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnKakaoEmoticon.BackColor = System.Drawing.Color.White
        Me.btnKakaoEmoticon.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btnKakaoEmoticon.ForeColor = System.Drawing.Color.Black
        Me.btnKakaoEmoticon.Image = CType(resources.GetObject("btnKakaoEmoticon.Image"), System.Drawing.Image)
        Me.btnKakaoEmoticon.Location = New System.Drawing.Point(0, 392)
        Me.btnKakaoEmoticon.Name = "btnKakaoEmoticon"
        Me.btnKakaoEmoticon.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.NM_Style
        Me.btnKakaoEmoticon.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnKakaoEmoticon.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnKakaoEmoticon.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnKakaoEmoticon.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnKakaoEmoticon.SetFocusMark = True
        Me.btnKakaoEmoticon.SetImageXGap = 4
        Me.btnKakaoEmoticon.SetImageYGap = 0
        Me.btnKakaoEmoticon.SetLeftRounding = True
        Me.btnKakaoEmoticon.SetOnOff = True
        Me.btnKakaoEmoticon.SetRightRounding = True
        Me.btnKakaoEmoticon.SetSubTextMode = False
        Me.btnKakaoEmoticon.SetXGap = 0
        Me.btnKakaoEmoticon.SetYGap = 0
        Me.btnKakaoEmoticon.Size = New System.Drawing.Size(40, 24)
        Me.btnKakaoEmoticon.TabIndex = 69
        Me.btnKakaoEmoticon.Text = " "
        Me.btnKakaoEmoticon.UseVisualStyleBackColor = False
        '
        'btnAttachLinkButton
        '
        Me.btnAttachLinkButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAttachLinkButton.BackColor = System.Drawing.Color.White
        Me.btnAttachLinkButton.Enabled = False
        Me.btnAttachLinkButton.ForeColor = System.Drawing.Color.Black
        Me.btnAttachLinkButton.Image = My.Resources.Resources.control_play_blue
        Me.btnAttachLinkButton.Location = New System.Drawing.Point(272, 392)
        Me.btnAttachLinkButton.Name = "btnAttachLinkButton"
        Me.btnAttachLinkButton.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.NM_Style
        Me.btnAttachLinkButton.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnAttachLinkButton.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnAttachLinkButton.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnAttachLinkButton.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnAttachLinkButton.SetFocusMark = True
        Me.btnAttachLinkButton.SetImageXGap = 0
        Me.btnAttachLinkButton.SetImageYGap = 0
        Me.btnAttachLinkButton.SetLeftRounding = True
        Me.btnAttachLinkButton.SetOnOff = True
        Me.btnAttachLinkButton.SetRightRounding = True
        Me.btnAttachLinkButton.SetSubTextMode = False
        Me.btnAttachLinkButton.SetXGap = 0
        Me.btnAttachLinkButton.SetYGap = 0
        Me.btnAttachLinkButton.Size = New System.Drawing.Size(80, 24)
        Me.btnAttachLinkButton.TabIndex = 66
        Me.btnAttachLinkButton.Text = "버튼"
        Me.btnAttachLinkButton.UseVisualStyleBackColor = False
        '
        'btnKakaoTemplateSelect
        '
        Me.btnKakaoTemplateSelect.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnKakaoTemplateSelect.BackColor = System.Drawing.Color.White
        Me.btnKakaoTemplateSelect.Enabled = False
        Me.btnKakaoTemplateSelect.ForeColor = System.Drawing.Color.Black
        Me.btnKakaoTemplateSelect.Image = My.Resources.Resources.talk
        Me.btnKakaoTemplateSelect.Location = New System.Drawing.Point(184, 392)
        Me.btnKakaoTemplateSelect.Name = "btnKakaoTemplateSelect"
        Me.btnKakaoTemplateSelect.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.NM_Style
        Me.btnKakaoTemplateSelect.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnKakaoTemplateSelect.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnKakaoTemplateSelect.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnKakaoTemplateSelect.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnKakaoTemplateSelect.SetFocusMark = True
        Me.btnKakaoTemplateSelect.SetImageXGap = 0
        Me.btnKakaoTemplateSelect.SetImageYGap = 0
        Me.btnKakaoTemplateSelect.SetLeftRounding = True
        Me.btnKakaoTemplateSelect.SetOnOff = True
        Me.btnKakaoTemplateSelect.SetRightRounding = True
        Me.btnKakaoTemplateSelect.SetSubTextMode = False
        Me.btnKakaoTemplateSelect.SetXGap = 0
        Me.btnKakaoTemplateSelect.SetYGap = 0
        Me.btnKakaoTemplateSelect.Size = New System.Drawing.Size(80, 24)
        Me.btnKakaoTemplateSelect.TabIndex = 68
        Me.btnKakaoTemplateSelect.Text = "알림톡"
        Me.btnKakaoTemplateSelect.UseVisualStyleBackColor = False
        '
        'btnAttachImage
        '
        Me.btnAttachImage.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnAttachImage.BackColor = System.Drawing.Color.White
        Me.btnAttachImage.ForeColor = System.Drawing.Color.Black
        Me.btnAttachImage.Image = CType(resources.GetObject("btnAttachImage.Image"), System.Drawing.Image)
        Me.btnAttachImage.Location = New System.Drawing.Point(96, 392)
        Me.btnAttachImage.Name = "btnAttachImage"
        Me.btnAttachImage.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.NM_Style
        Me.btnAttachImage.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnAttachImage.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnAttachImage.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnAttachImage.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnAttachImage.SetFocusMark = True
        Me.btnAttachImage.SetImageXGap = 0
        Me.btnAttachImage.SetImageYGap = 0
        Me.btnAttachImage.SetLeftRounding = True
        Me.btnAttachImage.SetOnOff = True
        Me.btnAttachImage.SetRightRounding = True
        Me.btnAttachImage.SetSubTextMode = False
        Me.btnAttachImage.SetXGap = 0
        Me.btnAttachImage.SetYGap = 0
        Me.btnAttachImage.Size = New System.Drawing.Size(80, 24)
        Me.btnAttachImage.TabIndex = 65
        Me.btnAttachImage.Text = "이미지"
        Me.btnAttachImage.UseVisualStyleBackColor = False
        '
        'ucMsgBox
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.btnKakaoEmoticon)
        Me.Controls.Add(Me.btnSpCharAdd)
        Me.Controls.Add(Me.btnAttachLinkButton)
        Me.Controls.Add(Me.RiverPanel5)
        Me.Controls.Add(Me.rsMessageDiv)
        Me.Controls.Add(Me.btnKakaoTemplateSelect)
        Me.Controls.Add(Me.btnAttachImage)
        Me.Controls.Add(Me.txtSmsDiv)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.Name = "ucMsgBox"
        Me.Size = New System.Drawing.Size(352, 416)
        Me.RiverPanel5.ResumeLayout(False)
        Me.pnlContents.ResumeLayout(False)
        Me.pnlContents.PerformLayout()
        Me.pnlKakaoButton.ResumeLayout(False)
        Me.RiverPanel3.ResumeLayout(False)
        Me.pnlMmsImage.ResumeLayout(False)
        CType(Me.picMmsImage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents rsMessageDiv As RiverControl.rcSwitch
    Friend WithEvents RiverPanel5 As RiverControl.RiverPanel
    Friend WithEvents txtContents As TextBox
    Friend WithEvents lblAdverFooter As Label
    Friend WithEvents lblAdverHeader As Label
    Friend WithEvents pnlMmsImage As Panel
    Friend WithEvents pbUpload As ProgressBar
    Friend WithEvents RcDottedLine1 As RiverControl.rcDottedLine
    Friend WithEvents txtMmsFileRemove As Label
    Friend WithEvents txtMmsFileName As Label
    Friend WithEvents picMmsImage As PictureBox
    Friend WithEvents pnlKakaoButton As Panel
    Friend WithEvents RiverPanel3 As RiverControl.RiverPanel
    Friend WithEvents txtKaKaoButton As Label
    Friend WithEvents lblKakaoTalk As Label
    Friend WithEvents btnKakaoTemplateSelect As RiverControl.RiverButton
    Friend WithEvents btnSpCharAdd As RiverControl.RiverButton
    Friend WithEvents btnAttachLinkButton As RiverControl.RiverButton
    Friend WithEvents btnAttachImage As RiverControl.RiverButton
    Friend WithEvents txtSmsDiv As Label
    Friend WithEvents OpenFileDialog1 As OpenFileDialog
    Friend WithEvents btnKakaoEmoticon As RiverControl.RiverButton
    Friend WithEvents pnlContents As Panel
End Class
