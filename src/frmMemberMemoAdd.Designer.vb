<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMemberMemoAdd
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
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtMemberMemo = New RiverControl.RiverTextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.chkImportantTF = New RiverControl.rcCheckBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnMemoColorB = New System.Windows.Forms.RadioButton()
        Me.btnMemoColorR = New System.Windows.Forms.RadioButton()
        Me.btnMemoColorG = New System.Windows.Forms.RadioButton()
        Me.btnMemoColorY = New System.Windows.Forms.RadioButton()
        Me.btnMemoColorW = New System.Windows.Forms.RadioButton()
        Me.txtMemoLength = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.dtpMemoDate = New System.Windows.Forms.DateTimePicker()
        Me.dtpMemoTime = New System.Windows.Forms.DateTimePicker()
        Me.lblUserName = New System.Windows.Forms.Label()
        Me.txtUserName = New RiverControl.RiverTextBox()
        Me.pnlMain.SuspendLayout()
        CType(dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.lblUserName)
        Me.pnlMain.Controls.Add(Me.txtUserName)
        Me.pnlMain.Controls.Add(Me.dtpMemoTime)
        Me.pnlMain.Controls.Add(Me.dtpMemoDate)
        Me.pnlMain.Controls.Add(Me.Label2)
        Me.pnlMain.Controls.Add(Me.txtMemoLength)
        Me.pnlMain.Controls.Add(Me.btnMemoColorW)
        Me.pnlMain.Controls.Add(Me.btnMemoColorB)
        Me.pnlMain.Controls.Add(Me.btnMemoColorR)
        Me.pnlMain.Controls.Add(Me.btnMemoColorG)
        Me.pnlMain.Controls.Add(Me.btnMemoColorY)
        Me.pnlMain.Controls.Add(Me.Label1)
        Me.pnlMain.Controls.Add(Me.txtMemberMemo)
        Me.pnlMain.Controls.Add(Me.chkImportantTF)
        Me.pnlMain.Controls.Add(Me.Label5)
        Me.pnlMain.Controls.Add(Me.Label4)
        Me.pnlMain.Controls.Add(Me.Label14)
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label4.ForeColor = System.Drawing.Color.DimGray
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.Location = New System.Drawing.Point(8, 40)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(104, 24)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "메모"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMemberMemo
        '
        Me.txtMemberMemo.AcceptsReturn = True
        Me.txtMemberMemo.BackColor = System.Drawing.Color.White
        Me.txtMemberMemo.ForeColor = System.Drawing.Color.Black
        Me.txtMemberMemo.Location = New System.Drawing.Point(120, 40)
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
        Me.txtMemberMemo.Size = New System.Drawing.Size(448, 208)
        Me.txtMemberMemo.TabIndex = 2
        Me.txtMemberMemo.TextDefault = ""
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label14.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label14.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label14.Location = New System.Drawing.Point(8, 8)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(520, 23)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "회원 메모 등록"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkImportantTF
        '
        Me.chkImportantTF.BackColor = System.Drawing.Color.Transparent
        Me.chkImportantTF.Checked = False
        Me.chkImportantTF.EventEnabled = True
        Me.chkImportantTF.fnGetText = "중요 메모"
        Me.chkImportantTF.Location = New System.Drawing.Point(120, 352)
        Me.chkImportantTF.Name = "chkImportantTF"
        Me.chkImportantTF.Size = New System.Drawing.Size(150, 24)
        Me.chkImportantTF.TabIndex = 13
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label5.ForeColor = System.Drawing.Color.DimGray
        Me.Label5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.Location = New System.Drawing.Point(8, 352)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(104, 24)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "옵션"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(8, 320)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 24)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "색상"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnMemoColorB
        '
        Me.btnMemoColorB.Appearance = System.Windows.Forms.Appearance.Button
        Me.btnMemoColorB.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnMemoColorB.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.btnMemoColorB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnMemoColorB.Location = New System.Drawing.Point(280, 320)
        Me.btnMemoColorB.Name = "btnMemoColorB"
        Me.btnMemoColorB.Size = New System.Drawing.Size(32, 24)
        Me.btnMemoColorB.TabIndex = 11
        Me.btnMemoColorB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnMemoColorB.UseVisualStyleBackColor = False
        '
        'btnMemoColorR
        '
        Me.btnMemoColorR.Appearance = System.Windows.Forms.Appearance.Button
        Me.btnMemoColorR.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.btnMemoColorR.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.btnMemoColorR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnMemoColorR.Location = New System.Drawing.Point(240, 320)
        Me.btnMemoColorR.Name = "btnMemoColorR"
        Me.btnMemoColorR.Size = New System.Drawing.Size(32, 24)
        Me.btnMemoColorR.TabIndex = 10
        Me.btnMemoColorR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnMemoColorR.UseVisualStyleBackColor = False
        '
        'btnMemoColorG
        '
        Me.btnMemoColorG.Appearance = System.Windows.Forms.Appearance.Button
        Me.btnMemoColorG.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.btnMemoColorG.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.btnMemoColorG.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnMemoColorG.Location = New System.Drawing.Point(200, 320)
        Me.btnMemoColorG.Name = "btnMemoColorG"
        Me.btnMemoColorG.Size = New System.Drawing.Size(32, 24)
        Me.btnMemoColorG.TabIndex = 9
        Me.btnMemoColorG.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnMemoColorG.UseVisualStyleBackColor = False
        '
        'btnMemoColorY
        '
        Me.btnMemoColorY.Appearance = System.Windows.Forms.Appearance.Button
        Me.btnMemoColorY.BackColor = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(203, Byte), Integer))
        Me.btnMemoColorY.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.btnMemoColorY.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnMemoColorY.Location = New System.Drawing.Point(160, 320)
        Me.btnMemoColorY.Name = "btnMemoColorY"
        Me.btnMemoColorY.Size = New System.Drawing.Size(32, 24)
        Me.btnMemoColorY.TabIndex = 8
        Me.btnMemoColorY.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnMemoColorY.UseVisualStyleBackColor = False
        '
        'btnMemoColorW
        '
        Me.btnMemoColorW.Appearance = System.Windows.Forms.Appearance.Button
        Me.btnMemoColorW.BackColor = System.Drawing.Color.White
        Me.btnMemoColorW.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.btnMemoColorW.FlatAppearance.BorderSize = 2
        Me.btnMemoColorW.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnMemoColorW.Location = New System.Drawing.Point(120, 320)
        Me.btnMemoColorW.Name = "btnMemoColorW"
        Me.btnMemoColorW.Size = New System.Drawing.Size(32, 24)
        Me.btnMemoColorW.TabIndex = 7
        Me.btnMemoColorW.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnMemoColorW.UseVisualStyleBackColor = False
        '
        'txtMemoLength
        '
        Me.txtMemoLength.BackColor = System.Drawing.Color.Transparent
        Me.txtMemoLength.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.txtMemoLength.ForeColor = System.Drawing.Color.SteelBlue
        Me.txtMemoLength.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtMemoLength.Location = New System.Drawing.Point(408, 256)
        Me.txtMemoLength.Name = "txtMemoLength"
        Me.txtMemoLength.Size = New System.Drawing.Size(160, 23)
        Me.txtMemoLength.TabIndex = 5
        Me.txtMemoLength.Text = "0 / 1,000Bytes"
        Me.txtMemoLength.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.ForeColor = System.Drawing.Color.DimGray
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Location = New System.Drawing.Point(8, 288)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(104, 24)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "메모 일자"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'dtpMemoDate
        '
        Me.dtpMemoDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpMemoDate.Location = New System.Drawing.Point(120, 288)
        Me.dtpMemoDate.Name = "dtpMemoDate"
        Me.dtpMemoDate.Size = New System.Drawing.Size(112, 25)
        Me.dtpMemoDate.TabIndex = 4
        '
        'dtpMemoTime
        '
        Me.dtpMemoTime.CustomFormat = "HH:mm"
        Me.dtpMemoTime.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpMemoTime.Location = New System.Drawing.Point(240, 288)
        Me.dtpMemoTime.Name = "dtpMemoTime"
        Me.dtpMemoTime.ShowUpDown = True
        Me.dtpMemoTime.Size = New System.Drawing.Size(72, 25)
        Me.dtpMemoTime.TabIndex = 28
        '
        'lblUserName
        '
        Me.lblUserName.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblUserName.ForeColor = System.Drawing.Color.DimGray
        Me.lblUserName.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblUserName.Location = New System.Drawing.Point(8, 256)
        Me.lblUserName.Name = "lblUserName"
        Me.lblUserName.Size = New System.Drawing.Size(104, 24)
        Me.lblUserName.TabIndex = 29
        Me.lblUserName.Text = "담당자"
        Me.lblUserName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtUserName
        '
        Me.txtUserName.BackColor = System.Drawing.Color.White
        Me.txtUserName.ForeColor = System.Drawing.Color.Black
        Me.txtUserName.Location = New System.Drawing.Point(120, 256)
        Me.txtUserName.MaxLength = 40
        Me.txtUserName.Name = "txtUserName"
        Me.txtUserName.SetBackColor = System.Drawing.Color.White
        Me.txtUserName.SetBackColorChange = True
        Me.txtUserName.SetEnterToTabTF = False
        Me.txtUserName.SetForeColor = System.Drawing.Color.Black
        Me.txtUserName.SetInputAutoComma = False
        Me.txtUserName.SetInputDecimalPoint = False
        Me.txtUserName.SetInputMinus = False
        Me.txtUserName.SetInputNumber = False
        Me.txtUserName.SetInputPlus = False
        Me.txtUserName.Size = New System.Drawing.Size(192, 25)
        Me.txtUserName.TabIndex = 30
        Me.txtUserName.TextDefault = ""
        '
        'frmMemberMemoAdd
        '
        Me.ClientSize = New System.Drawing.Size(592, 440)
        Me.Name = "frmMemberMemoAdd"
        Me.Text = "회원 메모 등록"
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtMemberMemo As RiverControl.RiverTextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents chkImportantTF As RiverControl.rcCheckBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents btnMemoColorW As System.Windows.Forms.RadioButton
    Friend WithEvents btnMemoColorB As System.Windows.Forms.RadioButton
    Friend WithEvents btnMemoColorR As System.Windows.Forms.RadioButton
    Friend WithEvents btnMemoColorG As System.Windows.Forms.RadioButton
    Friend WithEvents btnMemoColorY As System.Windows.Forms.RadioButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtMemoLength As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents dtpMemoDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpMemoTime As DateTimePicker
    Friend WithEvents lblUserName As Label
    Friend WithEvents txtUserName As RiverControl.RiverTextBox
End Class
