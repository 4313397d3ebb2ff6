<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmLabelAdd
    Inherits RenriLia.frm00ShowDialog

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmLabelAdd))
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtLabelName = New RiverControl.RiverTextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtLabelWidth = New RiverControl.RiverTextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtLabelHeight = New RiverControl.RiverTextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.RiverPanel1 = New RiverControl.RiverPanel()
        Me.lblLabelPreview = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtCountY = New RiverControl.RiverTextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtCountX = New RiverControl.RiverTextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtMarginLeft = New RiverControl.RiverTextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txtMarginTop = New RiverControl.RiverTextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.txtGapVertical = New RiverControl.RiverTextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.txtGapHorizon = New RiverControl.RiverTextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.txtEtcMemo = New RiverControl.RiverTextBox()
        Me.txtSizeWidth = New System.Windows.Forms.Label()
        Me.txtSizeHeight = New System.Windows.Forms.Label()
        Me.RcDottedLine1 = New RiverControl.rcDottedLine()
        Me.RcDottedLine2 = New RiverControl.rcDottedLine()
        Me.RcDottedLine3 = New RiverControl.rcDottedLine()
        Me.RcDottedLine4 = New RiverControl.rcDottedLine()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RiverPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(480, 480)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(368, 480)
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.txtSizeWidth)
        Me.pnlMain.Controls.Add(Me.RcDottedLine4)
        Me.pnlMain.Controls.Add(Me.txtSizeHeight)
        Me.pnlMain.Controls.Add(Me.RcDottedLine3)
        Me.pnlMain.Controls.Add(Me.RiverPanel1)
        Me.pnlMain.Controls.Add(Me.RcDottedLine2)
        Me.pnlMain.Controls.Add(Me.RcDottedLine1)
        Me.pnlMain.Controls.Add(Me.Label20)
        Me.pnlMain.Controls.Add(Me.txtEtcMemo)
        Me.pnlMain.Controls.Add(Me.Label16)
        Me.pnlMain.Controls.Add(Me.Label17)
        Me.pnlMain.Controls.Add(Me.Label18)
        Me.pnlMain.Controls.Add(Me.txtGapVertical)
        Me.pnlMain.Controls.Add(Me.Label19)
        Me.pnlMain.Controls.Add(Me.txtGapHorizon)
        Me.pnlMain.Controls.Add(Me.Label11)
        Me.pnlMain.Controls.Add(Me.Label12)
        Me.pnlMain.Controls.Add(Me.Label13)
        Me.pnlMain.Controls.Add(Me.txtMarginLeft)
        Me.pnlMain.Controls.Add(Me.Label15)
        Me.pnlMain.Controls.Add(Me.txtMarginTop)
        Me.pnlMain.Controls.Add(Me.Label7)
        Me.pnlMain.Controls.Add(Me.Label8)
        Me.pnlMain.Controls.Add(Me.Label9)
        Me.pnlMain.Controls.Add(Me.txtCountY)
        Me.pnlMain.Controls.Add(Me.Label10)
        Me.pnlMain.Controls.Add(Me.txtCountX)
        Me.pnlMain.Controls.Add(Me.Label5)
        Me.pnlMain.Controls.Add(Me.Label4)
        Me.pnlMain.Controls.Add(Me.Label3)
        Me.pnlMain.Controls.Add(Me.txtLabelHeight)
        Me.pnlMain.Controls.Add(Me.Label1)
        Me.pnlMain.Controls.Add(Me.txtLabelWidth)
        Me.pnlMain.Controls.Add(Me.Label2)
        Me.pnlMain.Controls.Add(Me.txtLabelName)
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Size = New System.Drawing.Size(576, 464)
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label14.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label14.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label14.Location = New System.Drawing.Point(8, 8)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(304, 23)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "라벨 등록"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.ForeColor = System.Drawing.Color.DimGray
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Location = New System.Drawing.Point(8, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(104, 24)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "이름"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtLabelName
        '
        Me.txtLabelName.BackColor = System.Drawing.Color.White
        Me.txtLabelName.ForeColor = System.Drawing.Color.Black
        Me.txtLabelName.Location = New System.Drawing.Point(120, 40)
        Me.txtLabelName.MaxLength = 40
        Me.txtLabelName.Name = "txtLabelName"
        Me.txtLabelName.SetBackColorChange = True
        Me.txtLabelName.SetEnterToTabTF = False
        Me.txtLabelName.SetForeColor = System.Drawing.Color.Black
        Me.txtLabelName.SetInputAutoComma = False
        Me.txtLabelName.SetInputDecimalPoint = False
        Me.txtLabelName.SetInputMinus = False
        Me.txtLabelName.SetInputNumber = False
        Me.txtLabelName.SetInputPlus = False
        Me.txtLabelName.Size = New System.Drawing.Size(192, 25)
        Me.txtLabelName.TabIndex = 2
        Me.txtLabelName.TextDefault = ""
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(8, 88)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 24)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "가로 크기"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtLabelWidth
        '
        Me.txtLabelWidth.BackColor = System.Drawing.Color.White
        Me.txtLabelWidth.ForeColor = System.Drawing.Color.Black
        Me.txtLabelWidth.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtLabelWidth.Location = New System.Drawing.Point(120, 88)
        Me.txtLabelWidth.MaxLength = 4
        Me.txtLabelWidth.Name = "txtLabelWidth"
        Me.txtLabelWidth.SetBackColorChange = True
        Me.txtLabelWidth.SetEnterToTabTF = False
        Me.txtLabelWidth.SetForeColor = System.Drawing.Color.Black
        Me.txtLabelWidth.SetInputAutoComma = False
        Me.txtLabelWidth.SetInputDecimalPoint = True
        Me.txtLabelWidth.SetInputMinus = False
        Me.txtLabelWidth.SetInputNumber = True
        Me.txtLabelWidth.SetInputPlus = False
        Me.txtLabelWidth.Size = New System.Drawing.Size(96, 25)
        Me.txtLabelWidth.TabIndex = 4
        Me.txtLabelWidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtLabelWidth.TextDefault = ""
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label3.ForeColor = System.Drawing.Color.DimGray
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(8, 120)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(104, 24)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "세로 크기"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtLabelHeight
        '
        Me.txtLabelHeight.BackColor = System.Drawing.Color.White
        Me.txtLabelHeight.ForeColor = System.Drawing.Color.Black
        Me.txtLabelHeight.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtLabelHeight.Location = New System.Drawing.Point(120, 120)
        Me.txtLabelHeight.MaxLength = 4
        Me.txtLabelHeight.Name = "txtLabelHeight"
        Me.txtLabelHeight.SetBackColorChange = True
        Me.txtLabelHeight.SetEnterToTabTF = False
        Me.txtLabelHeight.SetForeColor = System.Drawing.Color.Black
        Me.txtLabelHeight.SetInputAutoComma = False
        Me.txtLabelHeight.SetInputDecimalPoint = True
        Me.txtLabelHeight.SetInputMinus = False
        Me.txtLabelHeight.SetInputNumber = True
        Me.txtLabelHeight.SetInputPlus = False
        Me.txtLabelHeight.Size = New System.Drawing.Size(96, 25)
        Me.txtLabelHeight.TabIndex = 7
        Me.txtLabelHeight.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtLabelHeight.TextDefault = ""
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.ForeColor = System.Drawing.Color.DimGray
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.Location = New System.Drawing.Point(216, 88)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(56, 24)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "cm"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.ForeColor = System.Drawing.Color.DimGray
        Me.Label5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.Location = New System.Drawing.Point(216, 120)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(56, 24)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "cm"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RiverPanel1
        '
        Me.RiverPanel1.Controls.Add(Me.lblLabelPreview)
        Me.RiverPanel1.fnSetGradientColor = System.Drawing.Color.AliceBlue
        Me.RiverPanel1.fnSetGradientColorEnd = System.Drawing.Color.AliceBlue
        Me.RiverPanel1.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.RiverPanel1.Location = New System.Drawing.Point(326, 41)
        Me.RiverPanel1.Name = "RiverPanel1"
        Me.RiverPanel1.Padding = New System.Windows.Forms.Padding(1)
        Me.RiverPanel1.Size = New System.Drawing.Size(242, 343)
        Me.RiverPanel1.TabIndex = 14
        '
        'lblLabelPreview
        '
        Me.lblLabelPreview.BackColor = System.Drawing.Color.White
        Me.lblLabelPreview.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblLabelPreview.ForeColor = System.Drawing.Color.DimGray
        Me.lblLabelPreview.Image = Global.RenriLia.My.Resources.Resources.label_empty
        Me.lblLabelPreview.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLabelPreview.Location = New System.Drawing.Point(1, 1)
        Me.lblLabelPreview.Name = "lblLabelPreview"
        Me.lblLabelPreview.Size = New System.Drawing.Size(240, 341)
        Me.lblLabelPreview.TabIndex = 0
        Me.lblLabelPreview.Text = " "
        Me.lblLabelPreview.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.ForeColor = System.Drawing.Color.DimGray
        Me.Label7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label7.Location = New System.Drawing.Point(216, 200)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(56, 24)
        Me.Label7.TabIndex = 14
        Me.Label7.Text = "개"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.ForeColor = System.Drawing.Color.DimGray
        Me.Label8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label8.Location = New System.Drawing.Point(216, 168)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(56, 24)
        Me.Label8.TabIndex = 11
        Me.Label8.Text = "개"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label9.ForeColor = System.Drawing.Color.DimGray
        Me.Label9.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label9.Location = New System.Drawing.Point(8, 200)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(104, 24)
        Me.Label9.TabIndex = 12
        Me.Label9.Text = "세로 갯수"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtCountY
        '
        Me.txtCountY.BackColor = System.Drawing.Color.White
        Me.txtCountY.ForeColor = System.Drawing.Color.Black
        Me.txtCountY.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtCountY.Location = New System.Drawing.Point(120, 200)
        Me.txtCountY.MaxLength = 4
        Me.txtCountY.Name = "txtCountY"
        Me.txtCountY.SetBackColorChange = True
        Me.txtCountY.SetEnterToTabTF = False
        Me.txtCountY.SetForeColor = System.Drawing.Color.Black
        Me.txtCountY.SetInputAutoComma = False
        Me.txtCountY.SetInputDecimalPoint = True
        Me.txtCountY.SetInputMinus = False
        Me.txtCountY.SetInputNumber = True
        Me.txtCountY.SetInputPlus = False
        Me.txtCountY.Size = New System.Drawing.Size(96, 25)
        Me.txtCountY.TabIndex = 13
        Me.txtCountY.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtCountY.TextDefault = ""
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label10.ForeColor = System.Drawing.Color.DimGray
        Me.Label10.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label10.Location = New System.Drawing.Point(8, 168)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(104, 24)
        Me.Label10.TabIndex = 9
        Me.Label10.Text = "가로 갯수"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtCountX
        '
        Me.txtCountX.BackColor = System.Drawing.Color.White
        Me.txtCountX.ForeColor = System.Drawing.Color.Black
        Me.txtCountX.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtCountX.Location = New System.Drawing.Point(120, 168)
        Me.txtCountX.MaxLength = 4
        Me.txtCountX.Name = "txtCountX"
        Me.txtCountX.SetBackColorChange = True
        Me.txtCountX.SetEnterToTabTF = False
        Me.txtCountX.SetForeColor = System.Drawing.Color.Black
        Me.txtCountX.SetInputAutoComma = False
        Me.txtCountX.SetInputDecimalPoint = True
        Me.txtCountX.SetInputMinus = False
        Me.txtCountX.SetInputNumber = True
        Me.txtCountX.SetInputPlus = False
        Me.txtCountX.Size = New System.Drawing.Size(96, 25)
        Me.txtCountX.TabIndex = 10
        Me.txtCountX.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtCountX.TextDefault = ""
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.ForeColor = System.Drawing.Color.DimGray
        Me.Label11.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label11.Location = New System.Drawing.Point(216, 280)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(56, 24)
        Me.Label11.TabIndex = 20
        Me.Label11.Text = "cm"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.ForeColor = System.Drawing.Color.DimGray
        Me.Label12.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label12.Location = New System.Drawing.Point(216, 248)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(56, 24)
        Me.Label12.TabIndex = 17
        Me.Label12.Text = "cm"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label13.ForeColor = System.Drawing.Color.DimGray
        Me.Label13.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label13.Location = New System.Drawing.Point(8, 280)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(104, 24)
        Me.Label13.TabIndex = 18
        Me.Label13.Text = "좌측 여백"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMarginLeft
        '
        Me.txtMarginLeft.BackColor = System.Drawing.Color.White
        Me.txtMarginLeft.ForeColor = System.Drawing.Color.Black
        Me.txtMarginLeft.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtMarginLeft.Location = New System.Drawing.Point(120, 280)
        Me.txtMarginLeft.MaxLength = 4
        Me.txtMarginLeft.Name = "txtMarginLeft"
        Me.txtMarginLeft.SetBackColorChange = True
        Me.txtMarginLeft.SetEnterToTabTF = False
        Me.txtMarginLeft.SetForeColor = System.Drawing.Color.Black
        Me.txtMarginLeft.SetInputAutoComma = False
        Me.txtMarginLeft.SetInputDecimalPoint = True
        Me.txtMarginLeft.SetInputMinus = False
        Me.txtMarginLeft.SetInputNumber = True
        Me.txtMarginLeft.SetInputPlus = False
        Me.txtMarginLeft.Size = New System.Drawing.Size(96, 25)
        Me.txtMarginLeft.TabIndex = 19
        Me.txtMarginLeft.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtMarginLeft.TextDefault = ""
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label15.ForeColor = System.Drawing.Color.DimGray
        Me.Label15.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label15.Location = New System.Drawing.Point(8, 248)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(104, 24)
        Me.Label15.TabIndex = 15
        Me.Label15.Text = "상단 여백"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMarginTop
        '
        Me.txtMarginTop.BackColor = System.Drawing.Color.White
        Me.txtMarginTop.ForeColor = System.Drawing.Color.Black
        Me.txtMarginTop.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtMarginTop.Location = New System.Drawing.Point(120, 248)
        Me.txtMarginTop.MaxLength = 4
        Me.txtMarginTop.Name = "txtMarginTop"
        Me.txtMarginTop.SetBackColorChange = True
        Me.txtMarginTop.SetEnterToTabTF = False
        Me.txtMarginTop.SetForeColor = System.Drawing.Color.Black
        Me.txtMarginTop.SetInputAutoComma = False
        Me.txtMarginTop.SetInputDecimalPoint = True
        Me.txtMarginTop.SetInputMinus = False
        Me.txtMarginTop.SetInputNumber = True
        Me.txtMarginTop.SetInputPlus = False
        Me.txtMarginTop.Size = New System.Drawing.Size(96, 25)
        Me.txtMarginTop.TabIndex = 16
        Me.txtMarginTop.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtMarginTop.TextDefault = ""
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.ForeColor = System.Drawing.Color.DimGray
        Me.Label16.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label16.Location = New System.Drawing.Point(216, 360)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(56, 24)
        Me.Label16.TabIndex = 26
        Me.Label16.Text = "cm"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.ForeColor = System.Drawing.Color.DimGray
        Me.Label17.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label17.Location = New System.Drawing.Point(216, 328)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(56, 24)
        Me.Label17.TabIndex = 23
        Me.Label17.Text = "cm"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label18.ForeColor = System.Drawing.Color.DimGray
        Me.Label18.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label18.Location = New System.Drawing.Point(8, 360)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(104, 24)
        Me.Label18.TabIndex = 24
        Me.Label18.Text = "세로 간격"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtGapVertical
        '
        Me.txtGapVertical.BackColor = System.Drawing.Color.White
        Me.txtGapVertical.ForeColor = System.Drawing.Color.Black
        Me.txtGapVertical.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtGapVertical.Location = New System.Drawing.Point(120, 360)
        Me.txtGapVertical.MaxLength = 4
        Me.txtGapVertical.Name = "txtGapVertical"
        Me.txtGapVertical.SetBackColorChange = True
        Me.txtGapVertical.SetEnterToTabTF = False
        Me.txtGapVertical.SetForeColor = System.Drawing.Color.Black
        Me.txtGapVertical.SetInputAutoComma = False
        Me.txtGapVertical.SetInputDecimalPoint = True
        Me.txtGapVertical.SetInputMinus = False
        Me.txtGapVertical.SetInputNumber = True
        Me.txtGapVertical.SetInputPlus = False
        Me.txtGapVertical.Size = New System.Drawing.Size(96, 25)
        Me.txtGapVertical.TabIndex = 25
        Me.txtGapVertical.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtGapVertical.TextDefault = ""
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label19.ForeColor = System.Drawing.Color.DimGray
        Me.Label19.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label19.Location = New System.Drawing.Point(8, 328)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(104, 24)
        Me.Label19.TabIndex = 21
        Me.Label19.Text = "가로 간격"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtGapHorizon
        '
        Me.txtGapHorizon.BackColor = System.Drawing.Color.White
        Me.txtGapHorizon.ForeColor = System.Drawing.Color.Black
        Me.txtGapHorizon.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtGapHorizon.Location = New System.Drawing.Point(120, 328)
        Me.txtGapHorizon.MaxLength = 4
        Me.txtGapHorizon.Name = "txtGapHorizon"
        Me.txtGapHorizon.SetBackColorChange = True
        Me.txtGapHorizon.SetEnterToTabTF = False
        Me.txtGapHorizon.SetForeColor = System.Drawing.Color.Black
        Me.txtGapHorizon.SetInputAutoComma = False
        Me.txtGapHorizon.SetInputDecimalPoint = True
        Me.txtGapHorizon.SetInputMinus = False
        Me.txtGapHorizon.SetInputNumber = True
        Me.txtGapHorizon.SetInputPlus = False
        Me.txtGapHorizon.Size = New System.Drawing.Size(96, 25)
        Me.txtGapHorizon.TabIndex = 22
        Me.txtGapHorizon.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtGapHorizon.TextDefault = ""
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label20.ForeColor = System.Drawing.Color.DimGray
        Me.Label20.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label20.Location = New System.Drawing.Point(8, 392)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(104, 24)
        Me.Label20.TabIndex = 27
        Me.Label20.Text = "메모"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtEtcMemo
        '
        Me.txtEtcMemo.AcceptsReturn = True
        Me.txtEtcMemo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtEtcMemo.BackColor = System.Drawing.Color.White
        Me.txtEtcMemo.ForeColor = System.Drawing.Color.Black
        Me.txtEtcMemo.Location = New System.Drawing.Point(120, 393)
        Me.txtEtcMemo.MaxLength = 800
        Me.txtEtcMemo.Multiline = True
        Me.txtEtcMemo.Name = "txtEtcMemo"
        Me.txtEtcMemo.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtEtcMemo.SetBackColorChange = True
        Me.txtEtcMemo.SetEnterToTabTF = False
        Me.txtEtcMemo.SetForeColor = System.Drawing.Color.Black
        Me.txtEtcMemo.SetInputAutoComma = False
        Me.txtEtcMemo.SetInputDecimalPoint = False
        Me.txtEtcMemo.SetInputMinus = False
        Me.txtEtcMemo.SetInputNumber = False
        Me.txtEtcMemo.SetInputPlus = False
        Me.txtEtcMemo.Size = New System.Drawing.Size(448, 63)
        Me.txtEtcMemo.TabIndex = 28
        Me.txtEtcMemo.TextDefault = ""
        '
        'txtSizeWidth
        '
        Me.txtSizeWidth.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtSizeWidth.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSizeWidth.ForeColor = System.Drawing.Color.OrangeRed
        Me.txtSizeWidth.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtSizeWidth.Location = New System.Drawing.Point(422, 30)
        Me.txtSizeWidth.Name = "txtSizeWidth"
        Me.txtSizeWidth.Size = New System.Drawing.Size(56, 23)
        Me.txtSizeWidth.TabIndex = 29
        Me.txtSizeWidth.Text = "-"
        Me.txtSizeWidth.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtSizeHeight
        '
        Me.txtSizeHeight.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtSizeHeight.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSizeHeight.ForeColor = System.Drawing.Color.OrangeRed
        Me.txtSizeHeight.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtSizeHeight.Location = New System.Drawing.Point(294, 209)
        Me.txtSizeHeight.Name = "txtSizeHeight"
        Me.txtSizeHeight.Size = New System.Drawing.Size(56, 23)
        Me.txtSizeHeight.TabIndex = 30
        Me.txtSizeHeight.Text = "-"
        Me.txtSizeHeight.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RcDottedLine1
        '
        Me.RcDottedLine1.BackColor = System.Drawing.Color.Transparent
        Me.RcDottedLine1.BackgroundImage = CType(resources.GetObject("RcDottedLine1.BackgroundImage"), System.Drawing.Image)
        Me.RcDottedLine1.Location = New System.Drawing.Point(8, 72)
        Me.RcDottedLine1.Name = "RcDottedLine1"
        Me.RcDottedLine1.Size = New System.Drawing.Size(304, 9)
        Me.RcDottedLine1.TabIndex = 31
        Me.RcDottedLine1.TabStop = False
        '
        'RcDottedLine2
        '
        Me.RcDottedLine2.BackColor = System.Drawing.Color.Transparent
        Me.RcDottedLine2.BackgroundImage = CType(resources.GetObject("RcDottedLine2.BackgroundImage"), System.Drawing.Image)
        Me.RcDottedLine2.Location = New System.Drawing.Point(8, 152)
        Me.RcDottedLine2.Name = "RcDottedLine2"
        Me.RcDottedLine2.Size = New System.Drawing.Size(304, 9)
        Me.RcDottedLine2.TabIndex = 32
        Me.RcDottedLine2.TabStop = False
        '
        'RcDottedLine3
        '
        Me.RcDottedLine3.BackColor = System.Drawing.Color.Transparent
        Me.RcDottedLine3.BackgroundImage = CType(resources.GetObject("RcDottedLine3.BackgroundImage"), System.Drawing.Image)
        Me.RcDottedLine3.Location = New System.Drawing.Point(8, 232)
        Me.RcDottedLine3.Name = "RcDottedLine3"
        Me.RcDottedLine3.Size = New System.Drawing.Size(304, 9)
        Me.RcDottedLine3.TabIndex = 33
        Me.RcDottedLine3.TabStop = False
        '
        'RcDottedLine4
        '
        Me.RcDottedLine4.BackColor = System.Drawing.Color.Transparent
        Me.RcDottedLine4.BackgroundImage = CType(resources.GetObject("RcDottedLine4.BackgroundImage"), System.Drawing.Image)
        Me.RcDottedLine4.Location = New System.Drawing.Point(8, 312)
        Me.RcDottedLine4.Name = "RcDottedLine4"
        Me.RcDottedLine4.Size = New System.Drawing.Size(304, 9)
        Me.RcDottedLine4.TabIndex = 34
        Me.RcDottedLine4.TabStop = False
        '
        'frmLabelAdd
        '
        Me.ClientSize = New System.Drawing.Size(592, 520)
        Me.Name = "frmLabelAdd"
        Me.Text = "라벨 등록"
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RiverPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label14 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents txtLabelName As RiverControl.RiverTextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents txtLabelHeight As RiverControl.RiverTextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents txtLabelWidth As RiverControl.RiverTextBox
    Friend WithEvents Label5 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents RiverPanel1 As RiverControl.RiverPanel
    Friend WithEvents lblLabelPreview As Label
    Friend WithEvents Label16 As Label
    Friend WithEvents Label17 As Label
    Friend WithEvents Label18 As Label
    Friend WithEvents txtGapVertical As RiverControl.RiverTextBox
    Friend WithEvents Label19 As Label
    Friend WithEvents txtGapHorizon As RiverControl.RiverTextBox
    Friend WithEvents Label11 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents txtMarginLeft As RiverControl.RiverTextBox
    Friend WithEvents Label15 As Label
    Friend WithEvents txtMarginTop As RiverControl.RiverTextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents txtCountY As RiverControl.RiverTextBox
    Friend WithEvents Label10 As Label
    Friend WithEvents txtCountX As RiverControl.RiverTextBox
    Friend WithEvents Label20 As Label
    Friend WithEvents txtEtcMemo As RiverControl.RiverTextBox
    Friend WithEvents txtSizeHeight As Label
    Friend WithEvents txtSizeWidth As Label
    Friend WithEvents RcDottedLine4 As RiverControl.rcDottedLine
    Friend WithEvents RcDottedLine3 As RiverControl.rcDottedLine
    Friend WithEvents RcDottedLine2 As RiverControl.rcDottedLine
    Friend WithEvents RcDottedLine1 As RiverControl.rcDottedLine
End Class
