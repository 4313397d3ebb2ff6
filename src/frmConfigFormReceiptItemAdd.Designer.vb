<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmConfigFormReceiptItemAdd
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
        Me.Label96 = New System.Windows.Forms.Label()
        Me.cboItemType = New RiverControl.RiverCombo()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.txtLocationX = New RiverControl.RiverTextBox()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.txtLocationY = New RiverControl.RiverTextBox()
        Me.txtBoxHeight = New RiverControl.RiverTextBox()
        Me.txtBoxWidth = New RiverControl.RiverTextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.btnBackColor = New RiverControl.rcColorPicker()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.chkBorderLeftTF = New RiverControl.rcCheckBox()
        Me.chkBorderRightTF = New RiverControl.rcCheckBox()
        Me.chkBorderTopTF = New RiverControl.rcCheckBox()
        Me.chkBorderBottomTF = New RiverControl.rcCheckBox()
        Me.btnBorderColor = New RiverControl.rcColorPicker()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.cboBorderStyle = New RiverControl.RiverCombo()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.btnFontModify = New RiverControl.RiverButton()
        Me.txtFontInfo = New RiverControl.RiverTextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.btnTextColor = New RiverControl.rcColorPicker()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.cboTextAlign = New RiverControl.RiverCombo()
        Me.lblMemberItemKey = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txtPrintItemName = New RiverControl.RiverTextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.btnOpenItemImage = New RiverControl.RiverButton()
        Me.txtItemImage = New RiverControl.RiverTextBox()
        Me.chkUseTF = New RiverControl.rcCheckBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.cboMemberItemKey = New RiverControl.RiverCombo()
        Me.cboCounselAnswerKey = New RiverControl.RiverCombo()
        Me.lblCounselAnswerKey = New System.Windows.Forms.Label()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.cboTextVAlign = New RiverControl.RiverCombo()
        Me.chkPaddingTF = New RiverControl.rcCheckBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.cboProductItemKey = New RiverControl.RiverCombo()
        Me.lblProductItemKey = New System.Windows.Forms.Label()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(480, 600)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(368, 600)
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.cboProductItemKey)
        Me.pnlMain.Controls.Add(Me.lblProductItemKey)
        Me.pnlMain.Controls.Add(Me.chkPaddingTF)
        Me.pnlMain.Controls.Add(Me.Label20)
        Me.pnlMain.Controls.Add(Me.cboTextVAlign)
        Me.pnlMain.Controls.Add(Me.cboCounselAnswerKey)
        Me.pnlMain.Controls.Add(Me.lblCounselAnswerKey)
        Me.pnlMain.Controls.Add(Me.cboMemberItemKey)
        Me.pnlMain.Controls.Add(Me.chkUseTF)
        Me.pnlMain.Controls.Add(Me.Label18)
        Me.pnlMain.Controls.Add(Me.btnOpenItemImage)
        Me.pnlMain.Controls.Add(Me.txtItemImage)
        Me.pnlMain.Controls.Add(Me.Label17)
        Me.pnlMain.Controls.Add(Me.txtPrintItemName)
        Me.pnlMain.Controls.Add(Me.Label16)
        Me.pnlMain.Controls.Add(Me.lblMemberItemKey)
        Me.pnlMain.Controls.Add(Me.cboTextAlign)
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Controls.Add(Me.btnTextColor)
        Me.pnlMain.Controls.Add(Me.Label13)
        Me.pnlMain.Controls.Add(Me.txtFontInfo)
        Me.pnlMain.Controls.Add(Me.btnFontModify)
        Me.pnlMain.Controls.Add(Me.Label12)
        Me.pnlMain.Controls.Add(Me.cboBorderStyle)
        Me.pnlMain.Controls.Add(Me.Label11)
        Me.pnlMain.Controls.Add(Me.btnBorderColor)
        Me.pnlMain.Controls.Add(Me.Label10)
        Me.pnlMain.Controls.Add(Me.chkBorderBottomTF)
        Me.pnlMain.Controls.Add(Me.chkBorderTopTF)
        Me.pnlMain.Controls.Add(Me.chkBorderRightTF)
        Me.pnlMain.Controls.Add(Me.chkBorderLeftTF)
        Me.pnlMain.Controls.Add(Me.Label9)
        Me.pnlMain.Controls.Add(Me.btnBackColor)
        Me.pnlMain.Controls.Add(Me.Label8)
        Me.pnlMain.Controls.Add(Me.txtBoxHeight)
        Me.pnlMain.Controls.Add(Me.txtLocationY)
        Me.pnlMain.Controls.Add(Me.Label7)
        Me.pnlMain.Controls.Add(Me.Label6)
        Me.pnlMain.Controls.Add(Me.Label5)
        Me.pnlMain.Controls.Add(Me.Label3)
        Me.pnlMain.Controls.Add(Me.Label2)
        Me.pnlMain.Controls.Add(Me.Label4)
        Me.pnlMain.Controls.Add(Me.txtBoxWidth)
        Me.pnlMain.Controls.Add(Me.Label1)
        Me.pnlMain.Controls.Add(Me.txtLocationX)
        Me.pnlMain.Controls.Add(Me.Label94)
        Me.pnlMain.Controls.Add(Me.cboItemType)
        Me.pnlMain.Controls.Add(Me.Label97)
        Me.pnlMain.Controls.Add(Me.Label96)
        Me.pnlMain.Size = New System.Drawing.Size(576, 584)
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
        Me.Label96.TabIndex = 0
        Me.Label96.Text = "출력 항목 등록"
        Me.Label96.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboItemType
        '
        Me.cboItemType.BackColor = System.Drawing.SystemColors.Window
        Me.cboItemType.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboItemType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboItemType.fnSetDefaultTextColor = True
        Me.cboItemType.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.cboItemType.ItemHeight = 19
        Me.cboItemType.Location = New System.Drawing.Point(120, 40)
        Me.cboItemType.Name = "cboItemType"
        Me.cboItemType.Size = New System.Drawing.Size(160, 25)
        Me.cboItemType.TabIndex = 2
        '
        'Label97
        '
        Me.Label97.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label97.ForeColor = System.Drawing.Color.DimGray
        Me.Label97.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label97.Location = New System.Drawing.Point(8, 40)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(104, 24)
        Me.Label97.TabIndex = 1
        Me.Label97.Text = "타입"
        Me.Label97.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtLocationX
        '
        Me.txtLocationX.BackColor = System.Drawing.Color.White
        Me.txtLocationX.ForeColor = System.Drawing.Color.Black
        Me.txtLocationX.Location = New System.Drawing.Point(120, 232)
        Me.txtLocationX.MaxLength = 20
        Me.txtLocationX.Name = "txtLocationX"
        Me.txtLocationX.SetBackColor = System.Drawing.Color.White
        Me.txtLocationX.SetBackColorChange = True
        Me.txtLocationX.SetEnterToTabTF = False
        Me.txtLocationX.SetForeColor = System.Drawing.Color.Black
        Me.txtLocationX.SetInputAutoComma = False
        Me.txtLocationX.SetInputDecimalPoint = False
        Me.txtLocationX.SetInputMinus = False
        Me.txtLocationX.SetInputNumber = False
        Me.txtLocationX.SetInputPlus = False
        Me.txtLocationX.Size = New System.Drawing.Size(88, 25)
        Me.txtLocationX.TabIndex = 8
        Me.txtLocationX.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtLocationX.TextDefault = ""
        '
        'Label94
        '
        Me.Label94.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label94.ForeColor = System.Drawing.Color.DimGray
        Me.Label94.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label94.Location = New System.Drawing.Point(8, 232)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(104, 24)
        Me.Label94.TabIndex = 7
        Me.Label94.Text = "위치"
        Me.Label94.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtLocationY
        '
        Me.txtLocationY.BackColor = System.Drawing.Color.White
        Me.txtLocationY.ForeColor = System.Drawing.Color.Black
        Me.txtLocationY.Location = New System.Drawing.Point(280, 232)
        Me.txtLocationY.MaxLength = 20
        Me.txtLocationY.Name = "txtLocationY"
        Me.txtLocationY.SetBackColor = System.Drawing.Color.White
        Me.txtLocationY.SetBackColorChange = True
        Me.txtLocationY.SetEnterToTabTF = False
        Me.txtLocationY.SetForeColor = System.Drawing.Color.Black
        Me.txtLocationY.SetInputAutoComma = False
        Me.txtLocationY.SetInputDecimalPoint = False
        Me.txtLocationY.SetInputMinus = False
        Me.txtLocationY.SetInputNumber = False
        Me.txtLocationY.SetInputPlus = False
        Me.txtLocationY.Size = New System.Drawing.Size(88, 25)
        Me.txtLocationY.TabIndex = 11
        Me.txtLocationY.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtLocationY.TextDefault = ""
        '
        'txtBoxHeight
        '
        Me.txtBoxHeight.BackColor = System.Drawing.Color.White
        Me.txtBoxHeight.ForeColor = System.Drawing.Color.Black
        Me.txtBoxHeight.Location = New System.Drawing.Point(280, 264)
        Me.txtBoxHeight.MaxLength = 20
        Me.txtBoxHeight.Name = "txtBoxHeight"
        Me.txtBoxHeight.SetBackColor = System.Drawing.Color.White
        Me.txtBoxHeight.SetBackColorChange = True
        Me.txtBoxHeight.SetEnterToTabTF = False
        Me.txtBoxHeight.SetForeColor = System.Drawing.Color.Black
        Me.txtBoxHeight.SetInputAutoComma = False
        Me.txtBoxHeight.SetInputDecimalPoint = False
        Me.txtBoxHeight.SetInputMinus = False
        Me.txtBoxHeight.SetInputNumber = False
        Me.txtBoxHeight.SetInputPlus = False
        Me.txtBoxHeight.Size = New System.Drawing.Size(88, 25)
        Me.txtBoxHeight.TabIndex = 17
        Me.txtBoxHeight.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtBoxHeight.TextDefault = ""
        '
        'txtBoxWidth
        '
        Me.txtBoxWidth.BackColor = System.Drawing.Color.White
        Me.txtBoxWidth.ForeColor = System.Drawing.Color.Black
        Me.txtBoxWidth.Location = New System.Drawing.Point(120, 264)
        Me.txtBoxWidth.MaxLength = 20
        Me.txtBoxWidth.Name = "txtBoxWidth"
        Me.txtBoxWidth.SetBackColor = System.Drawing.Color.White
        Me.txtBoxWidth.SetBackColorChange = True
        Me.txtBoxWidth.SetEnterToTabTF = False
        Me.txtBoxWidth.SetForeColor = System.Drawing.Color.Black
        Me.txtBoxWidth.SetInputAutoComma = False
        Me.txtBoxWidth.SetInputDecimalPoint = False
        Me.txtBoxWidth.SetInputMinus = False
        Me.txtBoxWidth.SetInputNumber = False
        Me.txtBoxWidth.SetInputPlus = False
        Me.txtBoxWidth.Size = New System.Drawing.Size(88, 25)
        Me.txtBoxWidth.TabIndex = 14
        Me.txtBoxWidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtBoxWidth.TextDefault = ""
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(8, 264)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 24)
        Me.Label1.TabIndex = 13
        Me.Label1.Text = "크기"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.ForeColor = System.Drawing.Color.DimGray
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.Location = New System.Drawing.Point(208, 232)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(56, 24)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "mm"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.ForeColor = System.Drawing.Color.DimGray
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Location = New System.Drawing.Point(208, 264)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(56, 24)
        Me.Label2.TabIndex = 15
        Me.Label2.Text = "mm"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.ForeColor = System.Drawing.Color.DimGray
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(368, 232)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(56, 24)
        Me.Label3.TabIndex = 12
        Me.Label3.Text = "mm"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.ForeColor = System.Drawing.Color.DimGray
        Me.Label5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.Location = New System.Drawing.Point(368, 264)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(56, 24)
        Me.Label5.TabIndex = 18
        Me.Label5.Text = "mm"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.ForeColor = System.Drawing.Color.DimGray
        Me.Label6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label6.Location = New System.Drawing.Point(248, 232)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(56, 24)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "×"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.ForeColor = System.Drawing.Color.DimGray
        Me.Label7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label7.Location = New System.Drawing.Point(248, 264)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(56, 24)
        Me.Label7.TabIndex = 16
        Me.Label7.Text = "×"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label8.ForeColor = System.Drawing.Color.DimGray
        Me.Label8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label8.Location = New System.Drawing.Point(8, 296)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(104, 24)
        Me.Label8.TabIndex = 19
        Me.Label8.Text = "배경색"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnBackColor
        '
        Me.btnBackColor.BackColor = System.Drawing.SystemColors.Control
        Me.btnBackColor.fnSetText = "변경"
        Me.btnBackColor.Location = New System.Drawing.Point(120, 296)
        Me.btnBackColor.Name = "btnBackColor"
        Me.btnBackColor.Size = New System.Drawing.Size(88, 24)
        Me.btnBackColor.TabIndex = 20
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label9.ForeColor = System.Drawing.Color.DimGray
        Me.Label9.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label9.Location = New System.Drawing.Point(8, 328)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(104, 24)
        Me.Label9.TabIndex = 21
        Me.Label9.Text = "테두리"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkBorderLeftTF
        '
        Me.chkBorderLeftTF.BackColor = System.Drawing.Color.Transparent
        Me.chkBorderLeftTF.Checked = False
        Me.chkBorderLeftTF.EventEnabled = True
        Me.chkBorderLeftTF.fnGetText = "좌"
        Me.chkBorderLeftTF.Location = New System.Drawing.Point(120, 329)
        Me.chkBorderLeftTF.Name = "chkBorderLeftTF"
        Me.chkBorderLeftTF.Size = New System.Drawing.Size(80, 23)
        Me.chkBorderLeftTF.TabIndex = 22
        '
        'chkBorderRightTF
        '
        Me.chkBorderRightTF.BackColor = System.Drawing.Color.Transparent
        Me.chkBorderRightTF.Checked = False
        Me.chkBorderRightTF.EventEnabled = True
        Me.chkBorderRightTF.fnGetText = "우"
        Me.chkBorderRightTF.Location = New System.Drawing.Point(208, 329)
        Me.chkBorderRightTF.Name = "chkBorderRightTF"
        Me.chkBorderRightTF.Size = New System.Drawing.Size(80, 23)
        Me.chkBorderRightTF.TabIndex = 23
        '
        'chkBorderTopTF
        '
        Me.chkBorderTopTF.BackColor = System.Drawing.Color.Transparent
        Me.chkBorderTopTF.Checked = False
        Me.chkBorderTopTF.EventEnabled = True
        Me.chkBorderTopTF.fnGetText = "상"
        Me.chkBorderTopTF.Location = New System.Drawing.Point(296, 329)
        Me.chkBorderTopTF.Name = "chkBorderTopTF"
        Me.chkBorderTopTF.Size = New System.Drawing.Size(80, 23)
        Me.chkBorderTopTF.TabIndex = 24
        '
        'chkBorderBottomTF
        '
        Me.chkBorderBottomTF.BackColor = System.Drawing.Color.Transparent
        Me.chkBorderBottomTF.Checked = False
        Me.chkBorderBottomTF.EventEnabled = True
        Me.chkBorderBottomTF.fnGetText = "하"
        Me.chkBorderBottomTF.Location = New System.Drawing.Point(384, 329)
        Me.chkBorderBottomTF.Name = "chkBorderBottomTF"
        Me.chkBorderBottomTF.Size = New System.Drawing.Size(80, 23)
        Me.chkBorderBottomTF.TabIndex = 25
        '
        'btnBorderColor
        '
        Me.btnBorderColor.BackColor = System.Drawing.SystemColors.Control
        Me.btnBorderColor.fnSetText = "변경"
        Me.btnBorderColor.Location = New System.Drawing.Point(120, 360)
        Me.btnBorderColor.Name = "btnBorderColor"
        Me.btnBorderColor.Size = New System.Drawing.Size(88, 24)
        Me.btnBorderColor.TabIndex = 27
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label10.ForeColor = System.Drawing.Color.DimGray
        Me.Label10.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label10.Location = New System.Drawing.Point(8, 360)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(104, 24)
        Me.Label10.TabIndex = 26
        Me.Label10.Text = "테두리 색"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboBorderStyle
        '
        Me.cboBorderStyle.BackColor = System.Drawing.SystemColors.Window
        Me.cboBorderStyle.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboBorderStyle.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboBorderStyle.fnSetDefaultTextColor = True
        Me.cboBorderStyle.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.cboBorderStyle.ItemHeight = 19
        Me.cboBorderStyle.Location = New System.Drawing.Point(120, 392)
        Me.cboBorderStyle.Name = "cboBorderStyle"
        Me.cboBorderStyle.Size = New System.Drawing.Size(88, 25)
        Me.cboBorderStyle.TabIndex = 29
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label11.ForeColor = System.Drawing.Color.DimGray
        Me.Label11.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label11.Location = New System.Drawing.Point(8, 392)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(104, 24)
        Me.Label11.TabIndex = 28
        Me.Label11.Text = "테두리 스타일"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label12.ForeColor = System.Drawing.Color.DimGray
        Me.Label12.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label12.Location = New System.Drawing.Point(8, 424)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(104, 24)
        Me.Label12.TabIndex = 30
        Me.Label12.Text = "폰트"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnFontModify
        '
        Me.btnFontModify.ForeColor = System.Drawing.Color.Black
        Me.btnFontModify.Location = New System.Drawing.Point(288, 424)
        Me.btnFontModify.Name = "btnFontModify"
        Me.btnFontModify.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.FLAT
        Me.btnFontModify.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnFontModify.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnFontModify.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnFontModify.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnFontModify.SetFocusMark = True
        Me.btnFontModify.SetImageXGap = 0
        Me.btnFontModify.SetImageYGap = 0
        Me.btnFontModify.SetLeftRounding = True
        Me.btnFontModify.SetOnOff = True
        Me.btnFontModify.SetRightRounding = True
        Me.btnFontModify.SetSubTextMode = False
        Me.btnFontModify.SetXGap = 0
        Me.btnFontModify.SetYGap = 0
        Me.btnFontModify.Size = New System.Drawing.Size(96, 24)
        Me.btnFontModify.TabIndex = 32
        Me.btnFontModify.Text = "변경"
        Me.btnFontModify.UseVisualStyleBackColor = True
        '
        'txtFontInfo
        '
        Me.txtFontInfo.BackColor = System.Drawing.Color.White
        Me.txtFontInfo.Enabled = False
        Me.txtFontInfo.ForeColor = System.Drawing.Color.Black
        Me.txtFontInfo.Location = New System.Drawing.Point(120, 424)
        Me.txtFontInfo.MaxLength = 20
        Me.txtFontInfo.Name = "txtFontInfo"
        Me.txtFontInfo.SetBackColor = System.Drawing.Color.White
        Me.txtFontInfo.SetBackColorChange = True
        Me.txtFontInfo.SetEnterToTabTF = False
        Me.txtFontInfo.SetForeColor = System.Drawing.Color.Black
        Me.txtFontInfo.SetInputAutoComma = False
        Me.txtFontInfo.SetInputDecimalPoint = False
        Me.txtFontInfo.SetInputMinus = False
        Me.txtFontInfo.SetInputNumber = False
        Me.txtFontInfo.SetInputPlus = False
        Me.txtFontInfo.Size = New System.Drawing.Size(160, 25)
        Me.txtFontInfo.TabIndex = 31
        Me.txtFontInfo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtFontInfo.TextDefault = ""
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label13.ForeColor = System.Drawing.Color.DimGray
        Me.Label13.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label13.Location = New System.Drawing.Point(8, 456)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(104, 24)
        Me.Label13.TabIndex = 33
        Me.Label13.Text = "글자색"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnTextColor
        '
        Me.btnTextColor.BackColor = System.Drawing.SystemColors.Control
        Me.btnTextColor.fnSetText = "변경"
        Me.btnTextColor.Location = New System.Drawing.Point(120, 456)
        Me.btnTextColor.Name = "btnTextColor"
        Me.btnTextColor.Size = New System.Drawing.Size(88, 24)
        Me.btnTextColor.TabIndex = 34
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label14.ForeColor = System.Drawing.Color.DimGray
        Me.Label14.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label14.Location = New System.Drawing.Point(8, 488)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(104, 24)
        Me.Label14.TabIndex = 35
        Me.Label14.Text = "정렬"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboTextAlign
        '
        Me.cboTextAlign.BackColor = System.Drawing.SystemColors.Window
        Me.cboTextAlign.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboTextAlign.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTextAlign.fnSetDefaultTextColor = True
        Me.cboTextAlign.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.cboTextAlign.ItemHeight = 19
        Me.cboTextAlign.Location = New System.Drawing.Point(120, 488)
        Me.cboTextAlign.Name = "cboTextAlign"
        Me.cboTextAlign.Size = New System.Drawing.Size(160, 25)
        Me.cboTextAlign.TabIndex = 36
        '
        'lblMemberItemKey
        '
        Me.lblMemberItemKey.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblMemberItemKey.ForeColor = System.Drawing.Color.DimGray
        Me.lblMemberItemKey.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMemberItemKey.Location = New System.Drawing.Point(8, 168)
        Me.lblMemberItemKey.Name = "lblMemberItemKey"
        Me.lblMemberItemKey.Size = New System.Drawing.Size(104, 24)
        Me.lblMemberItemKey.TabIndex = 3
        Me.lblMemberItemKey.Text = "회원 정보"
        Me.lblMemberItemKey.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label16.ForeColor = System.Drawing.Color.DimGray
        Me.Label16.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label16.Location = New System.Drawing.Point(8, 72)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(104, 24)
        Me.Label16.TabIndex = 5
        Me.Label16.Text = "직접 입력"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPrintItemName
        '
        Me.txtPrintItemName.AcceptsReturn = True
        Me.txtPrintItemName.BackColor = System.Drawing.Color.White
        Me.txtPrintItemName.Enabled = False
        Me.txtPrintItemName.ForeColor = System.Drawing.Color.Black
        Me.txtPrintItemName.Location = New System.Drawing.Point(120, 72)
        Me.txtPrintItemName.MaxLength = 200
        Me.txtPrintItemName.Multiline = True
        Me.txtPrintItemName.Name = "txtPrintItemName"
        Me.txtPrintItemName.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtPrintItemName.SetBackColor = System.Drawing.Color.White
        Me.txtPrintItemName.SetBackColorChange = True
        Me.txtPrintItemName.SetEnterToTabTF = False
        Me.txtPrintItemName.SetForeColor = System.Drawing.Color.Black
        Me.txtPrintItemName.SetInputAutoComma = False
        Me.txtPrintItemName.SetInputDecimalPoint = False
        Me.txtPrintItemName.SetInputMinus = False
        Me.txtPrintItemName.SetInputNumber = False
        Me.txtPrintItemName.SetInputPlus = False
        Me.txtPrintItemName.Size = New System.Drawing.Size(448, 88)
        Me.txtPrintItemName.TabIndex = 6
        Me.txtPrintItemName.TextDefault = ""
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label17.ForeColor = System.Drawing.Color.DimGray
        Me.Label17.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label17.Location = New System.Drawing.Point(8, 200)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(104, 24)
        Me.Label17.TabIndex = 37
        Me.Label17.Text = "이미지"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnOpenItemImage
        '
        Me.btnOpenItemImage.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnOpenItemImage.ForeColor = System.Drawing.Color.Black
        Me.btnOpenItemImage.Location = New System.Drawing.Point(480, 200)
        Me.btnOpenItemImage.Name = "btnOpenItemImage"
        Me.btnOpenItemImage.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.FLAT
        Me.btnOpenItemImage.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnOpenItemImage.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnOpenItemImage.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnOpenItemImage.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnOpenItemImage.SetFocusMark = True
        Me.btnOpenItemImage.SetImageXGap = 0
        Me.btnOpenItemImage.SetImageYGap = 0
        Me.btnOpenItemImage.SetLeftRounding = True
        Me.btnOpenItemImage.SetOnOff = True
        Me.btnOpenItemImage.SetRightRounding = True
        Me.btnOpenItemImage.SetSubTextMode = False
        Me.btnOpenItemImage.SetXGap = 0
        Me.btnOpenItemImage.SetYGap = 0
        Me.btnOpenItemImage.Size = New System.Drawing.Size(88, 24)
        Me.btnOpenItemImage.TabIndex = 39
        Me.btnOpenItemImage.Text = "파일 찾기"
        Me.btnOpenItemImage.UseVisualStyleBackColor = True
        '
        'txtItemImage
        '
        Me.txtItemImage.BackColor = System.Drawing.Color.White
        Me.txtItemImage.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtItemImage.ForeColor = System.Drawing.Color.Black
        Me.txtItemImage.Location = New System.Drawing.Point(120, 200)
        Me.txtItemImage.MaxLength = 10
        Me.txtItemImage.Name = "txtItemImage"
        Me.txtItemImage.ReadOnly = True
        Me.txtItemImage.SetBackColor = System.Drawing.Color.White
        Me.txtItemImage.SetBackColorChange = True
        Me.txtItemImage.SetEnterToTabTF = False
        Me.txtItemImage.SetForeColor = System.Drawing.Color.Black
        Me.txtItemImage.SetInputAutoComma = False
        Me.txtItemImage.SetInputDecimalPoint = False
        Me.txtItemImage.SetInputMinus = False
        Me.txtItemImage.SetInputNumber = False
        Me.txtItemImage.SetInputPlus = False
        Me.txtItemImage.Size = New System.Drawing.Size(352, 25)
        Me.txtItemImage.TabIndex = 38
        Me.txtItemImage.TabStop = False
        Me.txtItemImage.TextDefault = ""
        '
        'chkUseTF
        '
        Me.chkUseTF.BackColor = System.Drawing.Color.Transparent
        Me.chkUseTF.Checked = True
        Me.chkUseTF.EventEnabled = True
        Me.chkUseTF.fnGetText = "사용"
        Me.chkUseTF.Location = New System.Drawing.Point(120, 553)
        Me.chkUseTF.Name = "chkUseTF"
        Me.chkUseTF.Size = New System.Drawing.Size(80, 23)
        Me.chkUseTF.TabIndex = 41
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label18.ForeColor = System.Drawing.Color.DimGray
        Me.Label18.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label18.Location = New System.Drawing.Point(8, 552)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(104, 24)
        Me.Label18.TabIndex = 40
        Me.Label18.Text = "사용 여부"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboMemberItemKey
        '
        Me.cboMemberItemKey.BackColor = System.Drawing.SystemColors.Window
        Me.cboMemberItemKey.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboMemberItemKey.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMemberItemKey.fnSetDefaultTextColor = True
        Me.cboMemberItemKey.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.cboMemberItemKey.ItemHeight = 19
        Me.cboMemberItemKey.Location = New System.Drawing.Point(120, 168)
        Me.cboMemberItemKey.Name = "cboMemberItemKey"
        Me.cboMemberItemKey.Size = New System.Drawing.Size(160, 25)
        Me.cboMemberItemKey.TabIndex = 42
        '
        'cboCounselAnswerKey
        '
        Me.cboCounselAnswerKey.BackColor = System.Drawing.SystemColors.Window
        Me.cboCounselAnswerKey.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboCounselAnswerKey.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCounselAnswerKey.fnSetDefaultTextColor = True
        Me.cboCounselAnswerKey.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.cboCounselAnswerKey.ItemHeight = 19
        Me.cboCounselAnswerKey.Location = New System.Drawing.Point(120, 168)
        Me.cboCounselAnswerKey.Name = "cboCounselAnswerKey"
        Me.cboCounselAnswerKey.Size = New System.Drawing.Size(160, 25)
        Me.cboCounselAnswerKey.TabIndex = 44
        Me.cboCounselAnswerKey.Visible = False
        '
        'lblCounselAnswerKey
        '
        Me.lblCounselAnswerKey.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblCounselAnswerKey.ForeColor = System.Drawing.Color.DimGray
        Me.lblCounselAnswerKey.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblCounselAnswerKey.Location = New System.Drawing.Point(8, 168)
        Me.lblCounselAnswerKey.Name = "lblCounselAnswerKey"
        Me.lblCounselAnswerKey.Size = New System.Drawing.Size(104, 24)
        Me.lblCounselAnswerKey.TabIndex = 43
        Me.lblCounselAnswerKey.Text = "상담 항목"
        Me.lblCounselAnswerKey.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblCounselAnswerKey.Visible = False
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "jpg 파일|*.jpg"
        Me.OpenFileDialog1.Title = "파일 선택"
        '
        'cboTextVAlign
        '
        Me.cboTextVAlign.BackColor = System.Drawing.SystemColors.Window
        Me.cboTextVAlign.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboTextVAlign.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTextVAlign.fnSetDefaultTextColor = True
        Me.cboTextVAlign.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.cboTextVAlign.ItemHeight = 19
        Me.cboTextVAlign.Location = New System.Drawing.Point(288, 488)
        Me.cboTextVAlign.Name = "cboTextVAlign"
        Me.cboTextVAlign.Size = New System.Drawing.Size(160, 25)
        Me.cboTextVAlign.TabIndex = 45
        '
        'chkPaddingTF
        '
        Me.chkPaddingTF.BackColor = System.Drawing.Color.Transparent
        Me.chkPaddingTF.Checked = False
        Me.chkPaddingTF.EventEnabled = True
        Me.chkPaddingTF.fnGetText = "테두리 안쪽에 일정 간격의 여백을 줍니다."
        Me.chkPaddingTF.Location = New System.Drawing.Point(120, 521)
        Me.chkPaddingTF.Name = "chkPaddingTF"
        Me.chkPaddingTF.Size = New System.Drawing.Size(328, 23)
        Me.chkPaddingTF.TabIndex = 48
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label20.ForeColor = System.Drawing.Color.DimGray
        Me.Label20.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label20.Location = New System.Drawing.Point(8, 520)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(104, 24)
        Me.Label20.TabIndex = 47
        Me.Label20.Text = "안쪽 여백"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboProductItemKey
        '
        Me.cboProductItemKey.BackColor = System.Drawing.SystemColors.Window
        Me.cboProductItemKey.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboProductItemKey.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboProductItemKey.fnSetDefaultTextColor = True
        Me.cboProductItemKey.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.cboProductItemKey.ItemHeight = 19
        Me.cboProductItemKey.Location = New System.Drawing.Point(120, 168)
        Me.cboProductItemKey.Name = "cboProductItemKey"
        Me.cboProductItemKey.Size = New System.Drawing.Size(160, 25)
        Me.cboProductItemKey.TabIndex = 50
        Me.cboProductItemKey.Visible = False
        '
        'lblProductItemKey
        '
        Me.lblProductItemKey.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblProductItemKey.ForeColor = System.Drawing.Color.DimGray
        Me.lblProductItemKey.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblProductItemKey.Location = New System.Drawing.Point(8, 168)
        Me.lblProductItemKey.Name = "lblProductItemKey"
        Me.lblProductItemKey.Size = New System.Drawing.Size(104, 24)
        Me.lblProductItemKey.TabIndex = 49
        Me.lblProductItemKey.Text = "상품 정보"
        Me.lblProductItemKey.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblProductItemKey.Visible = False
        '
        'frmConfigFormReceiptItemAdd
        '
        Me.ClientSize = New System.Drawing.Size(592, 640)
        Me.Name = "frmConfigFormReceiptItemAdd"
        Me.Text = "출력 항목 등록"
        Me.TopMost = True
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label96 As Label
    Friend WithEvents cboItemType As RiverControl.RiverCombo
    Friend WithEvents Label97 As Label
    Friend WithEvents txtBoxHeight As RiverControl.RiverTextBox
    Friend WithEvents txtBoxWidth As RiverControl.RiverTextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents txtLocationY As RiverControl.RiverTextBox
    Friend WithEvents txtLocationX As RiverControl.RiverTextBox
    Friend WithEvents Label94 As Label
    Friend WithEvents chkBorderBottomTF As RiverControl.rcCheckBox
    Friend WithEvents chkBorderTopTF As RiverControl.rcCheckBox
    Friend WithEvents chkBorderRightTF As RiverControl.rcCheckBox
    Friend WithEvents chkBorderLeftTF As RiverControl.rcCheckBox
    Friend WithEvents Label9 As Label
    Friend WithEvents btnBackColor As RiverControl.rcColorPicker
    Friend WithEvents Label8 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents cboBorderStyle As RiverControl.RiverCombo
    Friend WithEvents Label11 As Label
    Friend WithEvents btnBorderColor As RiverControl.rcColorPicker
    Friend WithEvents Label10 As Label
    Friend WithEvents btnFontModify As RiverControl.RiverButton
    Friend WithEvents txtFontInfo As RiverControl.RiverTextBox
    Friend WithEvents txtPrintItemName As RiverControl.RiverTextBox
    Friend WithEvents Label16 As Label
    Friend WithEvents lblMemberItemKey As Label
    Friend WithEvents cboTextAlign As RiverControl.RiverCombo
    Friend WithEvents Label14 As Label
    Friend WithEvents btnTextColor As RiverControl.rcColorPicker
    Friend WithEvents Label13 As Label
    Friend WithEvents Label17 As Label
    Friend WithEvents btnOpenItemImage As RiverControl.RiverButton
    Friend WithEvents txtItemImage As RiverControl.RiverTextBox
    Friend WithEvents chkUseTF As RiverControl.rcCheckBox
    Friend WithEvents Label18 As Label
    Friend WithEvents cboMemberItemKey As RiverControl.RiverCombo
    Friend WithEvents cboCounselAnswerKey As RiverControl.RiverCombo
    Friend WithEvents lblCounselAnswerKey As Label
    Friend WithEvents OpenFileDialog1 As OpenFileDialog
    Friend WithEvents cboTextVAlign As RiverControl.RiverCombo
    Friend WithEvents chkPaddingTF As RiverControl.rcCheckBox
    Friend WithEvents Label20 As Label
    Friend WithEvents cboProductItemKey As RiverControl.RiverCombo
    Friend WithEvents lblProductItemKey As Label
End Class
