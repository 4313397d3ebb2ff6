<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCallKeyIn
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
        Me.pnlKtHelp = New System.Windows.Forms.Panel()
        Me.txtTelNum = New RiverControl.RiverTextBox()
        Me.btnNum7 = New RiverControl.RiverButton()
        Me.btnNum8 = New RiverControl.RiverButton()
        Me.btnNum9 = New RiverControl.RiverButton()
        Me.btnNum6 = New RiverControl.RiverButton()
        Me.btnNum5 = New RiverControl.RiverButton()
        Me.btnNum4 = New RiverControl.RiverButton()
        Me.btnNum3 = New RiverControl.RiverButton()
        Me.btnNum2 = New RiverControl.RiverButton()
        Me.btnNum1 = New RiverControl.RiverButton()
        Me.btnDel = New RiverControl.RiverButton()
        Me.btnNum0 = New RiverControl.RiverButton()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlKtHelp.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(272, 480)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(160, 480)
        Me.btnOk.Text = "전화걸기"
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.btnDel)
        Me.pnlMain.Controls.Add(Me.btnNum0)
        Me.pnlMain.Controls.Add(Me.btnNum3)
        Me.pnlMain.Controls.Add(Me.btnNum2)
        Me.pnlMain.Controls.Add(Me.btnNum1)
        Me.pnlMain.Controls.Add(Me.btnNum6)
        Me.pnlMain.Controls.Add(Me.btnNum5)
        Me.pnlMain.Controls.Add(Me.btnNum4)
        Me.pnlMain.Controls.Add(Me.btnNum9)
        Me.pnlMain.Controls.Add(Me.btnNum8)
        Me.pnlMain.Controls.Add(Me.btnNum7)
        Me.pnlMain.Controls.Add(Me.pnlKtHelp)
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Size = New System.Drawing.Size(368, 464)
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label14.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label14.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label14.Location = New System.Drawing.Point(8, 8)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(344, 23)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "번호 입력"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlKtHelp
        '
        Me.pnlKtHelp.BackColor = System.Drawing.Color.DimGray
        Me.pnlKtHelp.Controls.Add(Me.txtTelNum)
        Me.pnlKtHelp.Location = New System.Drawing.Point(8, 40)
        Me.pnlKtHelp.Name = "pnlKtHelp"
        Me.pnlKtHelp.Size = New System.Drawing.Size(352, 64)
        Me.pnlKtHelp.TabIndex = 1
        '
        'txtTelNum
        '
        Me.txtTelNum.BackColor = System.Drawing.Color.DimGray
        Me.txtTelNum.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtTelNum.Font = New System.Drawing.Font("맑은 고딕", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtTelNum.ForeColor = System.Drawing.Color.Gold
        Me.txtTelNum.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtTelNum.Location = New System.Drawing.Point(8, 7)
        Me.txtTelNum.MaxLength = 20
        Me.txtTelNum.Name = "txtTelNum"
        Me.txtTelNum.SetBackColor = System.Drawing.Color.DimGray
        Me.txtTelNum.SetBackColorChange = False
        Me.txtTelNum.SetEnterToTabTF = False
        Me.txtTelNum.SetForeColor = System.Drawing.Color.Gold
        Me.txtTelNum.SetInputAutoComma = False
        Me.txtTelNum.SetInputDecimalPoint = False
        Me.txtTelNum.SetInputMinus = False
        Me.txtTelNum.SetInputNumber = True
        Me.txtTelNum.SetInputPlus = False
        Me.txtTelNum.Size = New System.Drawing.Size(336, 43)
        Me.txtTelNum.TabIndex = 0
        Me.txtTelNum.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtTelNum.TextDefault = ""
        '
        'btnNum7
        '
        Me.btnNum7.BackColor = System.Drawing.Color.White
        Me.btnNum7.Font = New System.Drawing.Font("맑은 고딕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnNum7.ForeColor = System.Drawing.Color.Black
        Me.btnNum7.Location = New System.Drawing.Point(8, 112)
        Me.btnNum7.Name = "btnNum7"
        Me.btnNum7.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Style_B1
        Me.btnNum7.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnNum7.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnNum7.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnNum7.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnNum7.SetImageXGap = 0
        Me.btnNum7.SetImageYGap = 0
        Me.btnNum7.SetLeftRounding = True
        Me.btnNum7.SetOnOff = True
        Me.btnNum7.SetRightRounding = True
        Me.btnNum7.SetSubTextMode = False
        Me.btnNum7.SetXGap = 0
        Me.btnNum7.SetYGap = 0
        Me.btnNum7.Size = New System.Drawing.Size(112, 80)
        Me.btnNum7.TabIndex = 2
        Me.btnNum7.Text = "7"
        Me.btnNum7.UseVisualStyleBackColor = False
        '
        'btnNum8
        '
        Me.btnNum8.BackColor = System.Drawing.Color.White
        Me.btnNum8.Font = New System.Drawing.Font("맑은 고딕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnNum8.ForeColor = System.Drawing.Color.Black
        Me.btnNum8.Location = New System.Drawing.Point(128, 112)
        Me.btnNum8.Name = "btnNum8"
        Me.btnNum8.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Style_B1
        Me.btnNum8.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnNum8.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnNum8.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnNum8.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnNum8.SetImageXGap = 0
        Me.btnNum8.SetImageYGap = 0
        Me.btnNum8.SetLeftRounding = True
        Me.btnNum8.SetOnOff = True
        Me.btnNum8.SetRightRounding = True
        Me.btnNum8.SetSubTextMode = False
        Me.btnNum8.SetXGap = 0
        Me.btnNum8.SetYGap = 0
        Me.btnNum8.Size = New System.Drawing.Size(112, 80)
        Me.btnNum8.TabIndex = 3
        Me.btnNum8.Text = "8"
        Me.btnNum8.UseVisualStyleBackColor = False
        '
        'btnNum9
        '
        Me.btnNum9.BackColor = System.Drawing.Color.White
        Me.btnNum9.Font = New System.Drawing.Font("맑은 고딕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnNum9.ForeColor = System.Drawing.Color.Black
        Me.btnNum9.Location = New System.Drawing.Point(248, 112)
        Me.btnNum9.Name = "btnNum9"
        Me.btnNum9.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Style_B1
        Me.btnNum9.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnNum9.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnNum9.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnNum9.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnNum9.SetImageXGap = 0
        Me.btnNum9.SetImageYGap = 0
        Me.btnNum9.SetLeftRounding = True
        Me.btnNum9.SetOnOff = True
        Me.btnNum9.SetRightRounding = True
        Me.btnNum9.SetSubTextMode = False
        Me.btnNum9.SetXGap = 0
        Me.btnNum9.SetYGap = 0
        Me.btnNum9.Size = New System.Drawing.Size(112, 80)
        Me.btnNum9.TabIndex = 4
        Me.btnNum9.Text = "9"
        Me.btnNum9.UseVisualStyleBackColor = False
        '
        'btnNum6
        '
        Me.btnNum6.BackColor = System.Drawing.Color.White
        Me.btnNum6.Font = New System.Drawing.Font("맑은 고딕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnNum6.ForeColor = System.Drawing.Color.Black
        Me.btnNum6.Location = New System.Drawing.Point(248, 200)
        Me.btnNum6.Name = "btnNum6"
        Me.btnNum6.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Style_B1
        Me.btnNum6.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnNum6.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnNum6.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnNum6.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnNum6.SetImageXGap = 0
        Me.btnNum6.SetImageYGap = 0
        Me.btnNum6.SetLeftRounding = True
        Me.btnNum6.SetOnOff = True
        Me.btnNum6.SetRightRounding = True
        Me.btnNum6.SetSubTextMode = False
        Me.btnNum6.SetXGap = 0
        Me.btnNum6.SetYGap = 0
        Me.btnNum6.Size = New System.Drawing.Size(112, 80)
        Me.btnNum6.TabIndex = 7
        Me.btnNum6.Text = "6"
        Me.btnNum6.UseVisualStyleBackColor = False
        '
        'btnNum5
        '
        Me.btnNum5.BackColor = System.Drawing.Color.White
        Me.btnNum5.Font = New System.Drawing.Font("맑은 고딕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnNum5.ForeColor = System.Drawing.Color.Black
        Me.btnNum5.Location = New System.Drawing.Point(128, 200)
        Me.btnNum5.Name = "btnNum5"
        Me.btnNum5.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Style_B1
        Me.btnNum5.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnNum5.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnNum5.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnNum5.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnNum5.SetImageXGap = 0
        Me.btnNum5.SetImageYGap = 0
        Me.btnNum5.SetLeftRounding = True
        Me.btnNum5.SetOnOff = True
        Me.btnNum5.SetRightRounding = True
        Me.btnNum5.SetSubTextMode = False
        Me.btnNum5.SetXGap = 0
        Me.btnNum5.SetYGap = 0
        Me.btnNum5.Size = New System.Drawing.Size(112, 80)
        Me.btnNum5.TabIndex = 6
        Me.btnNum5.Text = "5"
        Me.btnNum5.UseVisualStyleBackColor = False
        '
        'btnNum4
        '
        Me.btnNum4.BackColor = System.Drawing.Color.White
        Me.btnNum4.Font = New System.Drawing.Font("맑은 고딕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnNum4.ForeColor = System.Drawing.Color.Black
        Me.btnNum4.Location = New System.Drawing.Point(8, 200)
        Me.btnNum4.Name = "btnNum4"
        Me.btnNum4.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Style_B1
        Me.btnNum4.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnNum4.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnNum4.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnNum4.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnNum4.SetImageXGap = 0
        Me.btnNum4.SetImageYGap = 0
        Me.btnNum4.SetLeftRounding = True
        Me.btnNum4.SetOnOff = True
        Me.btnNum4.SetRightRounding = True
        Me.btnNum4.SetSubTextMode = False
        Me.btnNum4.SetXGap = 0
        Me.btnNum4.SetYGap = 0
        Me.btnNum4.Size = New System.Drawing.Size(112, 80)
        Me.btnNum4.TabIndex = 5
        Me.btnNum4.Text = "4"
        Me.btnNum4.UseVisualStyleBackColor = False
        '
        'btnNum3
        '
        Me.btnNum3.BackColor = System.Drawing.Color.White
        Me.btnNum3.Font = New System.Drawing.Font("맑은 고딕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnNum3.ForeColor = System.Drawing.Color.Black
        Me.btnNum3.Location = New System.Drawing.Point(248, 288)
        Me.btnNum3.Name = "btnNum3"
        Me.btnNum3.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Style_B1
        Me.btnNum3.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnNum3.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnNum3.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnNum3.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnNum3.SetImageXGap = 0
        Me.btnNum3.SetImageYGap = 0
        Me.btnNum3.SetLeftRounding = True
        Me.btnNum3.SetOnOff = True
        Me.btnNum3.SetRightRounding = True
        Me.btnNum3.SetSubTextMode = False
        Me.btnNum3.SetXGap = 0
        Me.btnNum3.SetYGap = 0
        Me.btnNum3.Size = New System.Drawing.Size(112, 80)
        Me.btnNum3.TabIndex = 10
        Me.btnNum3.Text = "3"
        Me.btnNum3.UseVisualStyleBackColor = False
        '
        'btnNum2
        '
        Me.btnNum2.BackColor = System.Drawing.Color.White
        Me.btnNum2.Font = New System.Drawing.Font("맑은 고딕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnNum2.ForeColor = System.Drawing.Color.Black
        Me.btnNum2.Location = New System.Drawing.Point(128, 288)
        Me.btnNum2.Name = "btnNum2"
        Me.btnNum2.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Style_B1
        Me.btnNum2.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnNum2.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnNum2.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnNum2.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnNum2.SetImageXGap = 0
        Me.btnNum2.SetImageYGap = 0
        Me.btnNum2.SetLeftRounding = True
        Me.btnNum2.SetOnOff = True
        Me.btnNum2.SetRightRounding = True
        Me.btnNum2.SetSubTextMode = False
        Me.btnNum2.SetXGap = 0
        Me.btnNum2.SetYGap = 0
        Me.btnNum2.Size = New System.Drawing.Size(112, 80)
        Me.btnNum2.TabIndex = 9
        Me.btnNum2.Text = "2"
        Me.btnNum2.UseVisualStyleBackColor = False
        '
        'btnNum1
        '
        Me.btnNum1.BackColor = System.Drawing.Color.White
        Me.btnNum1.Font = New System.Drawing.Font("맑은 고딕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnNum1.ForeColor = System.Drawing.Color.Black
        Me.btnNum1.Location = New System.Drawing.Point(8, 288)
        Me.btnNum1.Name = "btnNum1"
        Me.btnNum1.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Style_B1
        Me.btnNum1.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnNum1.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnNum1.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnNum1.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnNum1.SetImageXGap = 0
        Me.btnNum1.SetImageYGap = 0
        Me.btnNum1.SetLeftRounding = True
        Me.btnNum1.SetOnOff = True
        Me.btnNum1.SetRightRounding = True
        Me.btnNum1.SetSubTextMode = False
        Me.btnNum1.SetXGap = 0
        Me.btnNum1.SetYGap = 0
        Me.btnNum1.Size = New System.Drawing.Size(112, 80)
        Me.btnNum1.TabIndex = 8
        Me.btnNum1.Text = "1"
        Me.btnNum1.UseVisualStyleBackColor = False
        '
        'btnDel
        '
        Me.btnDel.BackColor = System.Drawing.Color.White
        Me.btnDel.Font = New System.Drawing.Font("맑은 고딕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnDel.ForeColor = System.Drawing.Color.Black
        Me.btnDel.Image = Global.RenriLia.My.Resources.Resources.delete_key
        Me.btnDel.Location = New System.Drawing.Point(248, 376)
        Me.btnDel.Name = "btnDel"
        Me.btnDel.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Style_B1
        Me.btnDel.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnDel.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnDel.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnDel.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnDel.SetImageXGap = 40
        Me.btnDel.SetImageYGap = 0
        Me.btnDel.SetLeftRounding = True
        Me.btnDel.SetOnOff = True
        Me.btnDel.SetRightRounding = True
        Me.btnDel.SetSubTextMode = False
        Me.btnDel.SetXGap = 0
        Me.btnDel.SetYGap = 0
        Me.btnDel.Size = New System.Drawing.Size(112, 80)
        Me.btnDel.TabIndex = 12
        Me.btnDel.Text = "확인"
        Me.btnDel.UseVisualStyleBackColor = False
        '
        'btnNum0
        '
        Me.btnNum0.BackColor = System.Drawing.Color.White
        Me.btnNum0.Font = New System.Drawing.Font("맑은 고딕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnNum0.ForeColor = System.Drawing.Color.Black
        Me.btnNum0.Location = New System.Drawing.Point(8, 376)
        Me.btnNum0.Name = "btnNum0"
        Me.btnNum0.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Style_B1
        Me.btnNum0.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnNum0.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnNum0.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnNum0.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnNum0.SetImageXGap = 0
        Me.btnNum0.SetImageYGap = 0
        Me.btnNum0.SetLeftRounding = True
        Me.btnNum0.SetOnOff = True
        Me.btnNum0.SetRightRounding = True
        Me.btnNum0.SetSubTextMode = False
        Me.btnNum0.SetXGap = 0
        Me.btnNum0.SetYGap = 0
        Me.btnNum0.Size = New System.Drawing.Size(232, 80)
        Me.btnNum0.TabIndex = 11
        Me.btnNum0.Text = "0"
        Me.btnNum0.UseVisualStyleBackColor = False
        '
        'frmCallKeyIn
        '
        Me.ClientSize = New System.Drawing.Size(384, 520)
        Me.Name = "frmCallKeyIn"
        Me.Text = "번호 입력"
        Me.pnlMain.ResumeLayout(False)
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlKtHelp.ResumeLayout(False)
        Me.pnlKtHelp.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Label14 As Label
    Friend WithEvents pnlKtHelp As Panel
    Friend WithEvents txtTelNum As RiverControl.RiverTextBox
    Friend WithEvents btnDel As RiverControl.RiverButton
    Friend WithEvents btnNum0 As RiverControl.RiverButton
    Friend WithEvents btnNum3 As RiverControl.RiverButton
    Friend WithEvents btnNum2 As RiverControl.RiverButton
    Friend WithEvents btnNum1 As RiverControl.RiverButton
    Friend WithEvents btnNum6 As RiverControl.RiverButton
    Friend WithEvents btnNum5 As RiverControl.RiverButton
    Friend WithEvents btnNum4 As RiverControl.RiverButton
    Friend WithEvents btnNum9 As RiverControl.RiverButton
    Friend WithEvents btnNum8 As RiverControl.RiverButton
    Friend WithEvents btnNum7 As RiverControl.RiverButton
End Class
