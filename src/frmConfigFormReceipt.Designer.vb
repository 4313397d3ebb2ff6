<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmConfigFormReceipt
    Inherits frm00ShowDialog

    'Form은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmConfigFormReceipt))
        Me.pnlPreview = New RiverControl.RiverPanel()
        Me.txtRate = New RiverControl.RiverTextBox()
        Me.btnLineUpRight = New RiverControl.RiverButton()
        Me.btnLineUpCenter = New RiverControl.RiverButton()
        Me.btnLineUpLeft = New RiverControl.RiverButton()
        Me.chkMouseLocationTF = New RiverControl.rcCheckBox()
        Me.btnAlignRight = New RiverControl.RiverButton()
        Me.btnAlignCenter = New RiverControl.RiverButton()
        Me.btnAlignLeft = New RiverControl.RiverButton()
        Me.chkItemBoxTF = New RiverControl.rcCheckBox()
        Me.btnClearBackground = New RiverControl.RiverButton()
        Me.btnLoadBackground = New RiverControl.RiverButton()
        Me.chkShowGuideTF = New RiverControl.rcCheckBox()
        Me.RiverPanel2 = New RiverControl.RiverPanel()
        Me.pnlBase = New System.Windows.Forms.Panel()
        Me.pnlBackgroundOpacity = New RiverControl.RiverPanel()
        Me.TrackBar1 = New System.Windows.Forms.TrackBar()
        Me.picPrint = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lvFormItem = New RiverControl.RiverLsitView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Label96 = New System.Windows.Forms.Label()
        Me.btnFormItemRemove = New RiverControl.RiverButton()
        Me.btnFormItemModify = New RiverControl.RiverButton()
        Me.btnFormItemAdd = New RiverControl.RiverButton()
        Me.btnFormItemDown = New RiverControl.RiverButton()
        Me.btnFormItemUp = New RiverControl.RiverButton()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlPreview.SuspendLayout()
        Me.RiverPanel2.SuspendLayout()
        Me.pnlBase.SuspendLayout()
        Me.pnlBackgroundOpacity.SuspendLayout()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picPrint, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnCancel.Location = New System.Drawing.Point(1304, 824)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(1160, 824)
        Me.btnOk.Size = New System.Drawing.Size(136, 32)
        Me.btnOk.Text = "테스트 출력"
        '
        'pnlMain
        '
        Me.pnlMain.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Top) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlMain.Controls.Add(Me.btnFormItemDown)
        Me.pnlMain.Controls.Add(Me.btnFormItemUp)
        Me.pnlMain.Controls.Add(Me.btnFormItemRemove)
        Me.pnlMain.Controls.Add(Me.btnFormItemModify)
        Me.pnlMain.Controls.Add(Me.btnFormItemAdd)
        Me.pnlMain.Controls.Add(Me.Label96)
        Me.pnlMain.Controls.Add(Me.lvFormItem)
        Me.pnlMain.Size = New System.Drawing.Size(352, 808)
        '
        'pnlPreview
        '
        Me.pnlPreview.Anchor = CType((((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Top) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlPreview.Controls.Add(Me.txtRate)
        Me.pnlPreview.Controls.Add(Me.btnLineUpRight)
        Me.pnlPreview.Controls.Add(Me.btnLineUpCenter)
        Me.pnlPreview.Controls.Add(Me.btnLineUpLeft)
        Me.pnlPreview.Controls.Add(Me.chkMouseLocationTF)
        Me.pnlPreview.Controls.Add(Me.btnAlignRight)
        Me.pnlPreview.Controls.Add(Me.btnAlignCenter)
        Me.pnlPreview.Controls.Add(Me.btnAlignLeft)
        Me.pnlPreview.Controls.Add(Me.chkItemBoxTF)
        Me.pnlPreview.Controls.Add(Me.btnClearBackground)
        Me.pnlPreview.Controls.Add(Me.btnLoadBackground)
        Me.pnlPreview.Controls.Add(Me.chkShowGuideTF)
        Me.pnlPreview.Controls.Add(Me.RiverPanel2)
        Me.pnlPreview.Controls.Add(Me.Label1)
        Me.pnlPreview.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.pnlPreview.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.pnlPreview.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.pnlPreview.Location = New System.Drawing.Point(368, 8)
        Me.pnlPreview.Name = "pnlPreview"
        Me.pnlPreview.Size = New System.Drawing.Size(1040, 808)
        Me.pnlPreview.TabIndex = 3
        '
        'txtRate
        '
        Me.txtRate.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtRate.BackColor = System.Drawing.Color.White
        Me.txtRate.ForeColor = System.Drawing.Color.Black
        Me.txtRate.Location = New System.Drawing.Point(920, 9)
        Me.txtRate.MaxLength = 20
        Me.txtRate.Name = "txtRate"
        Me.txtRate.ReadOnly = True
        Me.txtRate.SetBackColor = System.Drawing.Color.White
        Me.txtRate.SetBackColorChange = True
        Me.txtRate.SetEnterToTabTF = False
        Me.txtRate.SetForeColor = System.Drawing.Color.Black
        Me.txtRate.SetInputAutoComma = False
        Me.txtRate.SetInputDecimalPoint = False
        Me.txtRate.SetInputMinus = False
        Me.txtRate.SetInputNumber = False
        Me.txtRate.SetInputPlus = False
        Me.txtRate.Size = New System.Drawing.Size(113, 25)
        Me.txtRate.TabIndex = 48
        Me.txtRate.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtRate.TextDefault = ""
        Me.txtRate.Visible = False
        '
        'btnLineUpRight
        '
        Me.btnLineUpRight.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnLineUpRight.ForeColor = System.Drawing.Color.Black
        Me.btnLineUpRight.Image = CType(resources.GetObject("btnLineUpRight.Image"), System.Drawing.Image)
        Me.btnLineUpRight.Location = New System.Drawing.Point(432, 776)
        Me.btnLineUpRight.Name = "btnLineUpRight"
        Me.btnLineUpRight.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.StripeGray
        Me.btnLineUpRight.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnLineUpRight.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnLineUpRight.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnLineUpRight.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnLineUpRight.SetImageXGap = 0
        Me.btnLineUpRight.SetImageYGap = 0
        Me.btnLineUpRight.SetLeftRounding = True
        Me.btnLineUpRight.SetOnOff = True
        Me.btnLineUpRight.SetRightRounding = True
        Me.btnLineUpRight.SetSubTextMode = False
        Me.btnLineUpRight.SetXGap = 0
        Me.btnLineUpRight.SetYGap = 0
        Me.btnLineUpRight.Size = New System.Drawing.Size(32, 24)
        Me.btnLineUpRight.TabIndex = 47
        Me.btnLineUpRight.Text = " "
        Me.btnLineUpRight.UseVisualStyleBackColor = True
        '
        'btnLineUpCenter
        '
        Me.btnLineUpCenter.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnLineUpCenter.ForeColor = System.Drawing.Color.Black
        Me.btnLineUpCenter.Image = CType(resources.GetObject("btnLineUpCenter.Image"), System.Drawing.Image)
        Me.btnLineUpCenter.Location = New System.Drawing.Point(392, 776)
        Me.btnLineUpCenter.Name = "btnLineUpCenter"
        Me.btnLineUpCenter.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.StripeGray
        Me.btnLineUpCenter.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnLineUpCenter.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnLineUpCenter.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnLineUpCenter.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnLineUpCenter.SetImageXGap = 0
        Me.btnLineUpCenter.SetImageYGap = 0
        Me.btnLineUpCenter.SetLeftRounding = True
        Me.btnLineUpCenter.SetOnOff = True
        Me.btnLineUpCenter.SetRightRounding = True
        Me.btnLineUpCenter.SetSubTextMode = False
        Me.btnLineUpCenter.SetXGap = 0
        Me.btnLineUpCenter.SetYGap = 0
        Me.btnLineUpCenter.Size = New System.Drawing.Size(32, 24)
        Me.btnLineUpCenter.TabIndex = 46
        Me.btnLineUpCenter.Text = " "
        Me.btnLineUpCenter.UseVisualStyleBackColor = True
        '
        'btnLineUpLeft
        '
        Me.btnLineUpLeft.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnLineUpLeft.ForeColor = System.Drawing.Color.Black
        Me.btnLineUpLeft.Image = CType(resources.GetObject("btnLineUpLeft.Image"), System.Drawing.Image)
        Me.btnLineUpLeft.Location = New System.Drawing.Point(352, 776)
        Me.btnLineUpLeft.Name = "btnLineUpLeft"
        Me.btnLineUpLeft.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.StripeGray
        Me.btnLineUpLeft.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnLineUpLeft.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnLineUpLeft.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnLineUpLeft.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnLineUpLeft.SetImageXGap = 0
        Me.btnLineUpLeft.SetImageYGap = 0
        Me.btnLineUpLeft.SetLeftRounding = True
        Me.btnLineUpLeft.SetOnOff = True
        Me.btnLineUpLeft.SetRightRounding = True
        Me.btnLineUpLeft.SetSubTextMode = False
        Me.btnLineUpLeft.SetXGap = 0
        Me.btnLineUpLeft.SetYGap = 0
        Me.btnLineUpLeft.Size = New System.Drawing.Size(32, 24)
        Me.btnLineUpLeft.TabIndex = 45
        Me.btnLineUpLeft.Text = " "
        Me.btnLineUpLeft.UseVisualStyleBackColor = True
        '
        'chkMouseLocationTF
        '
        Me.chkMouseLocationTF.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkMouseLocationTF.BackColor = System.Drawing.Color.Transparent
        Me.chkMouseLocationTF.Checked = False
        Me.chkMouseLocationTF.EventEnabled = True
        Me.chkMouseLocationTF.fnGetText = "마우스 위치 조정"
        Me.chkMouseLocationTF.Location = New System.Drawing.Point(896, 777)
        Me.chkMouseLocationTF.Name = "chkMouseLocationTF"
        Me.chkMouseLocationTF.Size = New System.Drawing.Size(136, 23)
        Me.chkMouseLocationTF.TabIndex = 44
        '
        'btnAlignRight
        '
        Me.btnAlignRight.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnAlignRight.ForeColor = System.Drawing.Color.Black
        Me.btnAlignRight.Image = CType(resources.GetObject("btnAlignRight.Image"), System.Drawing.Image)
        Me.btnAlignRight.Location = New System.Drawing.Point(311, 776)
        Me.btnAlignRight.Name = "btnAlignRight"
        Me.btnAlignRight.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.StripeGray
        Me.btnAlignRight.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnAlignRight.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnAlignRight.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnAlignRight.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnAlignRight.SetImageXGap = 0
        Me.btnAlignRight.SetImageYGap = 0
        Me.btnAlignRight.SetLeftRounding = True
        Me.btnAlignRight.SetOnOff = True
        Me.btnAlignRight.SetRightRounding = True
        Me.btnAlignRight.SetSubTextMode = False
        Me.btnAlignRight.SetXGap = 0
        Me.btnAlignRight.SetYGap = 0
        Me.btnAlignRight.Size = New System.Drawing.Size(33, 24)
        Me.btnAlignRight.TabIndex = 43
        Me.btnAlignRight.Text = " "
        Me.btnAlignRight.UseVisualStyleBackColor = True
        '
        'btnAlignCenter
        '
        Me.btnAlignCenter.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnAlignCenter.ForeColor = System.Drawing.Color.Black
        Me.btnAlignCenter.Image = CType(resources.GetObject("btnAlignCenter.Image"), System.Drawing.Image)
        Me.btnAlignCenter.Location = New System.Drawing.Point(271, 776)
        Me.btnAlignCenter.Name = "btnAlignCenter"
        Me.btnAlignCenter.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.StripeGray
        Me.btnAlignCenter.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnAlignCenter.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnAlignCenter.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnAlignCenter.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnAlignCenter.SetImageXGap = 0
        Me.btnAlignCenter.SetImageYGap = 0
        Me.btnAlignCenter.SetLeftRounding = True
        Me.btnAlignCenter.SetOnOff = True
        Me.btnAlignCenter.SetRightRounding = True
        Me.btnAlignCenter.SetSubTextMode = False
        Me.btnAlignCenter.SetXGap = 0
        Me.btnAlignCenter.SetYGap = 0
        Me.btnAlignCenter.Size = New System.Drawing.Size(33, 24)
        Me.btnAlignCenter.TabIndex = 42
        Me.btnAlignCenter.Text = " "
        Me.btnAlignCenter.UseVisualStyleBackColor = True
        '
        'btnAlignLeft
        '
        Me.btnAlignLeft.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnAlignLeft.ForeColor = System.Drawing.Color.Black
        Me.btnAlignLeft.Image = CType(resources.GetObject("btnAlignLeft.Image"), System.Drawing.Image)
        Me.btnAlignLeft.Location = New System.Drawing.Point(232, 776)
        Me.btnAlignLeft.Name = "btnAlignLeft"
        Me.btnAlignLeft.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.StripeGray
        Me.btnAlignLeft.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnAlignLeft.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnAlignLeft.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnAlignLeft.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnAlignLeft.SetImageXGap = 0
        Me.btnAlignLeft.SetImageYGap = 0
        Me.btnAlignLeft.SetLeftRounding = True
        Me.btnAlignLeft.SetOnOff = True
        Me.btnAlignLeft.SetRightRounding = True
        Me.btnAlignLeft.SetSubTextMode = False
        Me.btnAlignLeft.SetXGap = 0
        Me.btnAlignLeft.SetYGap = 0
        Me.btnAlignLeft.Size = New System.Drawing.Size(32, 24)
        Me.btnAlignLeft.TabIndex = 41
        Me.btnAlignLeft.Text = " "
        Me.btnAlignLeft.UseVisualStyleBackColor = True
        '
        'chkItemBoxTF
        '
        Me.chkItemBoxTF.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkItemBoxTF.BackColor = System.Drawing.Color.Transparent
        Me.chkItemBoxTF.Checked = True
        Me.chkItemBoxTF.EventEnabled = True
        Me.chkItemBoxTF.fnGetText = "항목 크기"
        Me.chkItemBoxTF.Location = New System.Drawing.Point(704, 777)
        Me.chkItemBoxTF.Name = "chkItemBoxTF"
        Me.chkItemBoxTF.Size = New System.Drawing.Size(97, 23)
        Me.chkItemBoxTF.TabIndex = 40
        '
        'btnClearBackground
        '
        Me.btnClearBackground.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnClearBackground.ForeColor = System.Drawing.Color.Black
        Me.btnClearBackground.Location = New System.Drawing.Point(120, 777)
        Me.btnClearBackground.Name = "btnClearBackground"
        Me.btnClearBackground.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.StripeGray
        Me.btnClearBackground.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnClearBackground.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnClearBackground.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnClearBackground.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnClearBackground.SetImageXGap = 0
        Me.btnClearBackground.SetImageYGap = 0
        Me.btnClearBackground.SetLeftRounding = True
        Me.btnClearBackground.SetOnOff = True
        Me.btnClearBackground.SetRightRounding = True
        Me.btnClearBackground.SetSubTextMode = False
        Me.btnClearBackground.SetXGap = 0
        Me.btnClearBackground.SetYGap = 0
        Me.btnClearBackground.Size = New System.Drawing.Size(104, 24)
        Me.btnClearBackground.TabIndex = 39
        Me.btnClearBackground.Text = "배경 삭제"
        Me.btnClearBackground.UseVisualStyleBackColor = True
        '
        'btnLoadBackground
        '
        Me.btnLoadBackground.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnLoadBackground.ForeColor = System.Drawing.Color.Black
        Me.btnLoadBackground.Location = New System.Drawing.Point(9, 777)
        Me.btnLoadBackground.Name = "btnLoadBackground"
        Me.btnLoadBackground.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.StripeGray
        Me.btnLoadBackground.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnLoadBackground.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnLoadBackground.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnLoadBackground.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnLoadBackground.SetImageXGap = 0
        Me.btnLoadBackground.SetImageYGap = 0
        Me.btnLoadBackground.SetLeftRounding = True
        Me.btnLoadBackground.SetOnOff = True
        Me.btnLoadBackground.SetRightRounding = True
        Me.btnLoadBackground.SetSubTextMode = False
        Me.btnLoadBackground.SetXGap = 0
        Me.btnLoadBackground.SetYGap = 0
        Me.btnLoadBackground.Size = New System.Drawing.Size(103, 24)
        Me.btnLoadBackground.TabIndex = 38
        Me.btnLoadBackground.Text = "배경 불러오기"
        Me.btnLoadBackground.UseVisualStyleBackColor = True
        '
        'chkShowGuideTF
        '
        Me.chkShowGuideTF.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkShowGuideTF.BackColor = System.Drawing.Color.Transparent
        Me.chkShowGuideTF.Checked = True
        Me.chkShowGuideTF.EventEnabled = True
        Me.chkShowGuideTF.fnGetText = "가이드"
        Me.chkShowGuideTF.Location = New System.Drawing.Point(808, 776)
        Me.chkShowGuideTF.Name = "chkShowGuideTF"
        Me.chkShowGuideTF.Size = New System.Drawing.Size(80, 23)
        Me.chkShowGuideTF.TabIndex = 36
        '
        'RiverPanel2
        '
        Me.RiverPanel2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Top) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RiverPanel2.Controls.Add(Me.pnlBase)
        Me.RiverPanel2.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.RiverPanel2.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.RiverPanel2.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.RiverPanel2.Location = New System.Drawing.Point(8, 40)
        Me.RiverPanel2.Name = "RiverPanel2"
        Me.RiverPanel2.Padding = New System.Windows.Forms.Padding(1)
        Me.RiverPanel2.Size = New System.Drawing.Size(1024, 728)
        Me.RiverPanel2.TabIndex = 35
        '
        'pnlBase
        '
        Me.pnlBase.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.pnlBase.Controls.Add(Me.pnlBackgroundOpacity)
        Me.pnlBase.Controls.Add(Me.picPrint)
        Me.pnlBase.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlBase.Location = New System.Drawing.Point(1, 1)
        Me.pnlBase.Name = "pnlBase"
        Me.pnlBase.Size = New System.Drawing.Size(1022, 726)
        Me.pnlBase.TabIndex = 78
        '
        'pnlBackgroundOpacity
        '
        Me.pnlBackgroundOpacity.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlBackgroundOpacity.BackColor = System.Drawing.Color.White
        Me.pnlBackgroundOpacity.Controls.Add(Me.TrackBar1)
        Me.pnlBackgroundOpacity.fnSetGradientColor = System.Drawing.Color.White
        Me.pnlBackgroundOpacity.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.pnlBackgroundOpacity.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.pnlBackgroundOpacity.Location = New System.Drawing.Point(8, 682)
        Me.pnlBackgroundOpacity.Name = "pnlBackgroundOpacity"
        Me.pnlBackgroundOpacity.Size = New System.Drawing.Size(144, 36)
        Me.pnlBackgroundOpacity.TabIndex = 78
        '
        'TrackBar1
        '
        Me.TrackBar1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TrackBar1.AutoSize = False
        Me.TrackBar1.BackColor = System.Drawing.Color.White
        Me.TrackBar1.Location = New System.Drawing.Point(8, 8)
        Me.TrackBar1.Minimum = 1
        Me.TrackBar1.Name = "TrackBar1"
        Me.TrackBar1.Size = New System.Drawing.Size(128, 24)
        Me.TrackBar1.TabIndex = 49
        Me.TrackBar1.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TrackBar1.Value = 10
        '
        'picPrint
        '
        Me.picPrint.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.picPrint.BackColor = System.Drawing.Color.White
        Me.picPrint.Location = New System.Drawing.Point(136, 104)
        Me.picPrint.Name = "picPrint"
        Me.picPrint.Size = New System.Drawing.Size(784, 480)
        Me.picPrint.TabIndex = 77
        Me.picPrint.TabStop = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(8, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(312, 23)
        Me.Label1.TabIndex = 34
        Me.Label1.Text = "출력 항목 미리보기 및 위치 설정"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lvFormItem
        '
        Me.lvFormItem.AllowColumnReorder = True
        Me.lvFormItem.Anchor = CType((((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Top) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvFormItem.AutoNoResult = False
        Me.lvFormItem.AutoSort = True
        Me.lvFormItem.AutoSortEndUpdate = True
        Me.lvFormItem.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3})
        Me.lvFormItem.fnSetColumnSizeSaveTF = True
        Me.lvFormItem.FullRowSelect = True
        Me.lvFormItem.GridLines = True
        Me.lvFormItem.HideSelection = False
        Me.lvFormItem.Location = New System.Drawing.Point(8, 40)
        Me.lvFormItem.Name = "lvFormItem"
        Me.lvFormItem.Size = New System.Drawing.Size(336, 728)
        Me.lvFormItem.TabIndex = 32
        Me.lvFormItem.UseCompatibleStateImageBehavior = False
        Me.lvFormItem.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "No"
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "구분"
        Me.ColumnHeader2.Width = 80
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "항목"
        Me.ColumnHeader3.Width = 120
        '
        'Label96
        '
        Me.Label96.BackColor = System.Drawing.Color.Transparent
        Me.Label96.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label96.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label96.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label96.Location = New System.Drawing.Point(8, 8)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(304, 23)
        Me.Label96.TabIndex = 33
        Me.Label96.Text = "출력 항목"
        Me.Label96.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnFormItemRemove
        '
        Me.btnFormItemRemove.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnFormItemRemove.ForeColor = System.Drawing.Color.Black
        Me.btnFormItemRemove.Location = New System.Drawing.Point(184, 776)
        Me.btnFormItemRemove.Name = "btnFormItemRemove"
        Me.btnFormItemRemove.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.StripeGray
        Me.btnFormItemRemove.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnFormItemRemove.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnFormItemRemove.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnFormItemRemove.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnFormItemRemove.SetImageXGap = 0
        Me.btnFormItemRemove.SetImageYGap = 0
        Me.btnFormItemRemove.SetLeftRounding = True
        Me.btnFormItemRemove.SetOnOff = True
        Me.btnFormItemRemove.SetRightRounding = True
        Me.btnFormItemRemove.SetSubTextMode = False
        Me.btnFormItemRemove.SetXGap = 0
        Me.btnFormItemRemove.SetYGap = 0
        Me.btnFormItemRemove.Size = New System.Drawing.Size(80, 24)
        Me.btnFormItemRemove.TabIndex = 36
        Me.btnFormItemRemove.Text = "삭제"
        Me.btnFormItemRemove.UseVisualStyleBackColor = True
        '
        'btnFormItemModify
        '
        Me.btnFormItemModify.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnFormItemModify.ForeColor = System.Drawing.Color.Black
        Me.btnFormItemModify.Location = New System.Drawing.Point(96, 776)
        Me.btnFormItemModify.Name = "btnFormItemModify"
        Me.btnFormItemModify.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.StripeGray
        Me.btnFormItemModify.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnFormItemModify.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnFormItemModify.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnFormItemModify.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnFormItemModify.SetImageXGap = 0
        Me.btnFormItemModify.SetImageYGap = 0
        Me.btnFormItemModify.SetLeftRounding = True
        Me.btnFormItemModify.SetOnOff = True
        Me.btnFormItemModify.SetRightRounding = True
        Me.btnFormItemModify.SetSubTextMode = False
        Me.btnFormItemModify.SetXGap = 0
        Me.btnFormItemModify.SetYGap = 0
        Me.btnFormItemModify.Size = New System.Drawing.Size(80, 24)
        Me.btnFormItemModify.TabIndex = 35
        Me.btnFormItemModify.Text = "수정"
        Me.btnFormItemModify.UseVisualStyleBackColor = True
        '
        'btnFormItemAdd
        '
        Me.btnFormItemAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnFormItemAdd.ForeColor = System.Drawing.Color.Black
        Me.btnFormItemAdd.Location = New System.Drawing.Point(8, 776)
        Me.btnFormItemAdd.Name = "btnFormItemAdd"
        Me.btnFormItemAdd.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.StripeGray
        Me.btnFormItemAdd.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnFormItemAdd.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnFormItemAdd.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnFormItemAdd.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnFormItemAdd.SetImageXGap = 0
        Me.btnFormItemAdd.SetImageYGap = 0
        Me.btnFormItemAdd.SetLeftRounding = True
        Me.btnFormItemAdd.SetOnOff = True
        Me.btnFormItemAdd.SetRightRounding = True
        Me.btnFormItemAdd.SetSubTextMode = False
        Me.btnFormItemAdd.SetXGap = 0
        Me.btnFormItemAdd.SetYGap = 0
        Me.btnFormItemAdd.Size = New System.Drawing.Size(80, 24)
        Me.btnFormItemAdd.TabIndex = 34
        Me.btnFormItemAdd.Text = "등록"
        Me.btnFormItemAdd.UseVisualStyleBackColor = True
        '
        'btnFormItemDown
        '
        Me.btnFormItemDown.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnFormItemDown.ForeColor = System.Drawing.Color.Black
        Me.btnFormItemDown.Image = My.Resources.Resources.arrow_down
        Me.btnFormItemDown.Location = New System.Drawing.Point(312, 776)
        Me.btnFormItemDown.Name = "btnFormItemDown"
        Me.btnFormItemDown.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.StripeGray
        Me.btnFormItemDown.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnFormItemDown.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnFormItemDown.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnFormItemDown.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnFormItemDown.SetImageXGap = 0
        Me.btnFormItemDown.SetImageYGap = 0
        Me.btnFormItemDown.SetLeftRounding = True
        Me.btnFormItemDown.SetOnOff = True
        Me.btnFormItemDown.SetRightRounding = True
        Me.btnFormItemDown.SetSubTextMode = False
        Me.btnFormItemDown.SetXGap = 0
        Me.btnFormItemDown.SetYGap = 0
        Me.btnFormItemDown.Size = New System.Drawing.Size(32, 24)
        Me.btnFormItemDown.TabIndex = 83
        Me.btnFormItemDown.Text = " "
        Me.btnFormItemDown.UseVisualStyleBackColor = True
        '
        'btnFormItemUp
        '
        Me.btnFormItemUp.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnFormItemUp.ForeColor = System.Drawing.Color.Black
        Me.btnFormItemUp.Image = My.Resources.Resources.arrow_up
        Me.btnFormItemUp.Location = New System.Drawing.Point(272, 776)
        Me.btnFormItemUp.Name = "btnFormItemUp"
        Me.btnFormItemUp.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.StripeGray
        Me.btnFormItemUp.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnFormItemUp.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnFormItemUp.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnFormItemUp.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnFormItemUp.SetImageXGap = 0
        Me.btnFormItemUp.SetImageYGap = 0
        Me.btnFormItemUp.SetLeftRounding = True
        Me.btnFormItemUp.SetOnOff = True
        Me.btnFormItemUp.SetRightRounding = True
        Me.btnFormItemUp.SetSubTextMode = False
        Me.btnFormItemUp.SetXGap = 0
        Me.btnFormItemUp.SetYGap = 0
        Me.btnFormItemUp.Size = New System.Drawing.Size(32, 24)
        Me.btnFormItemUp.TabIndex = 82
        Me.btnFormItemUp.Text = " "
        Me.btnFormItemUp.UseVisualStyleBackColor = True
        '
        'frmConfigFormReceipt
        '
        Me.ClientSize = New System.Drawing.Size(1416, 864)
        Me.Controls.Add(Me.pnlPreview)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Sizable
        Me.KeyPreview = True
        Me.MaximizeBox = True
        Me.MinimizeBox = True
        Me.Name = "frmConfigFormReceipt"
        Me.Text = "폼 세부 설정"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Controls.SetChildIndex(Me.pnlPreview, 0)
        Me.Controls.SetChildIndex(Me.pnlMain, 0)
        Me.Controls.SetChildIndex(Me.btnOk, 0)
        Me.Controls.SetChildIndex(Me.btnCancel, 0)
        Me.pnlMain.ResumeLayout(False)
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlPreview.ResumeLayout(False)
        Me.pnlPreview.PerformLayout()
        Me.RiverPanel2.ResumeLayout(False)
        Me.pnlBase.ResumeLayout(False)
        Me.pnlBackgroundOpacity.ResumeLayout(False)
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picPrint, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents pnlPreview As RiverControl.RiverPanel
    Friend WithEvents lvFormItem As RiverControl.RiverLsitView
    Friend WithEvents Label96 As Label
    Friend WithEvents ColumnHeader1 As ColumnHeader
    Friend WithEvents ColumnHeader2 As ColumnHeader
    Friend WithEvents ColumnHeader3 As ColumnHeader
    Friend WithEvents RiverPanel2 As RiverControl.RiverPanel
    Friend WithEvents Label1 As Label
    Friend WithEvents btnFormItemRemove As RiverControl.RiverButton
    Friend WithEvents btnFormItemModify As RiverControl.RiverButton
    Friend WithEvents btnFormItemAdd As RiverControl.RiverButton
    Friend WithEvents btnClearBackground As RiverControl.RiverButton
    Friend WithEvents btnLoadBackground As RiverControl.RiverButton
    Friend WithEvents chkShowGuideTF As RiverControl.rcCheckBox
    Friend WithEvents picPrint As PictureBox
    Friend WithEvents pnlBase As Panel
    Friend WithEvents chkItemBoxTF As RiverControl.rcCheckBox
    Friend WithEvents btnAlignRight As RiverControl.RiverButton
    Friend WithEvents btnAlignCenter As RiverControl.RiverButton
    Friend WithEvents btnAlignLeft As RiverControl.RiverButton
    Friend WithEvents chkMouseLocationTF As RiverControl.rcCheckBox
    Friend WithEvents btnLineUpRight As RiverControl.RiverButton
    Friend WithEvents btnLineUpCenter As RiverControl.RiverButton
    Friend WithEvents btnLineUpLeft As RiverControl.RiverButton
    Friend WithEvents txtRate As RiverControl.RiverTextBox
    Friend WithEvents TrackBar1 As TrackBar
    Friend WithEvents pnlBackgroundOpacity As RiverControl.RiverPanel
    Friend WithEvents btnFormItemDown As RiverControl.RiverButton
    Friend WithEvents btnFormItemUp As RiverControl.RiverButton
    Friend WithEvents ColumnHeader4 As ColumnHeader
End Class
