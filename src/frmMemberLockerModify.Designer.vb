<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMemberLockerModify
    Inherits RenriLia.frm00ShowDialog

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.chkLockerTF = New RiverControl.rcCheckBox()
        Me.pnlLocker = New System.Windows.Forms.Panel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.rdoLockerGender2 = New System.Windows.Forms.RadioButton()
        Me.rdoLockerGender1 = New System.Windows.Forms.RadioButton()
        Me.rdoLockerGender0 = New System.Windows.Forms.RadioButton()
        Me.chkUnlimitTF = New RiverControl.rcCheckBox()
        Me.nudLockerNumber = New System.Windows.Forms.NumericUpDown()
        Me.dtpLockerEndDate = New System.Windows.Forms.DateTimePicker()
        Me.txtLockerPrice = New RiverControl.RiverTextBox()
        Me.txtLockerPassword = New RiverControl.RiverTextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlLocker.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.nudLockerNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(280, 248)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(168, 248)
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.chkLockerTF)
        Me.pnlMain.Controls.Add(Me.pnlLocker)
        Me.pnlMain.Controls.Add(Me.Label6)
        Me.pnlMain.Controls.Add(Me.Label4)
        Me.pnlMain.Controls.Add(Me.Label3)
        Me.pnlMain.Controls.Add(Me.Label2)
        Me.pnlMain.Controls.Add(Me.Label1)
        Me.pnlMain.Controls.Add(Me.Label5)
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Size = New System.Drawing.Size(376, 232)
        '
        'chkLockerTF
        '
        Me.chkLockerTF.BackColor = System.Drawing.Color.Transparent
        Me.chkLockerTF.Checked = False
        Me.chkLockerTF.EventEnabled = True
        Me.chkLockerTF.fnGetText = "사물함 사용"
        Me.chkLockerTF.Location = New System.Drawing.Point(120, 40)
        Me.chkLockerTF.Name = "chkLockerTF"
        Me.chkLockerTF.Size = New System.Drawing.Size(208, 24)
        Me.chkLockerTF.TabIndex = 2
        '
        'pnlLocker
        '
        Me.pnlLocker.Controls.Add(Me.Panel1)
        Me.pnlLocker.Controls.Add(Me.chkUnlimitTF)
        Me.pnlLocker.Controls.Add(Me.nudLockerNumber)
        Me.pnlLocker.Controls.Add(Me.dtpLockerEndDate)
        Me.pnlLocker.Controls.Add(Me.txtLockerPrice)
        Me.pnlLocker.Controls.Add(Me.txtLockerPassword)
        Me.pnlLocker.Enabled = False
        Me.pnlLocker.Location = New System.Drawing.Point(120, 64)
        Me.pnlLocker.Name = "pnlLocker"
        Me.pnlLocker.Size = New System.Drawing.Size(248, 160)
        Me.pnlLocker.TabIndex = 4
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.rdoLockerGender2)
        Me.Panel1.Controls.Add(Me.rdoLockerGender1)
        Me.Panel1.Controls.Add(Me.rdoLockerGender0)
        Me.Panel1.Location = New System.Drawing.Point(0, 8)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(240, 32)
        Me.Panel1.TabIndex = 1
        '
        'rdoLockerGender2
        '
        Me.rdoLockerGender2.AutoSize = True
        Me.rdoLockerGender2.Dock = System.Windows.Forms.DockStyle.Left
        Me.rdoLockerGender2.Location = New System.Drawing.Point(123, 0)
        Me.rdoLockerGender2.Name = "rdoLockerGender2"
        Me.rdoLockerGender2.Padding = New System.Windows.Forms.Padding(0, 0, 16, 0)
        Me.rdoLockerGender2.Size = New System.Drawing.Size(55, 32)
        Me.rdoLockerGender2.TabIndex = 2
        Me.rdoLockerGender2.TabStop = True
        Me.rdoLockerGender2.Text = "여"
        Me.rdoLockerGender2.UseVisualStyleBackColor = True
        '
        'rdoLockerGender1
        '
        Me.rdoLockerGender1.AutoSize = True
        Me.rdoLockerGender1.Dock = System.Windows.Forms.DockStyle.Left
        Me.rdoLockerGender1.Location = New System.Drawing.Point(68, 0)
        Me.rdoLockerGender1.Name = "rdoLockerGender1"
        Me.rdoLockerGender1.Padding = New System.Windows.Forms.Padding(0, 0, 16, 0)
        Me.rdoLockerGender1.Size = New System.Drawing.Size(55, 32)
        Me.rdoLockerGender1.TabIndex = 1
        Me.rdoLockerGender1.TabStop = True
        Me.rdoLockerGender1.Text = "남"
        Me.rdoLockerGender1.UseVisualStyleBackColor = True
        '
        'rdoLockerGender0
        '
        Me.rdoLockerGender0.AutoSize = True
        Me.rdoLockerGender0.Checked = True
        Me.rdoLockerGender0.Dock = System.Windows.Forms.DockStyle.Left
        Me.rdoLockerGender0.Location = New System.Drawing.Point(0, 0)
        Me.rdoLockerGender0.Name = "rdoLockerGender0"
        Me.rdoLockerGender0.Padding = New System.Windows.Forms.Padding(0, 0, 16, 0)
        Me.rdoLockerGender0.Size = New System.Drawing.Size(68, 32)
        Me.rdoLockerGender0.TabIndex = 0
        Me.rdoLockerGender0.TabStop = True
        Me.rdoLockerGender0.Text = "공용"
        Me.rdoLockerGender0.UseVisualStyleBackColor = True
        '
        'chkUnlimitTF
        '
        Me.chkUnlimitTF.BackColor = System.Drawing.Color.Transparent
        Me.chkUnlimitTF.Checked = True
        Me.chkUnlimitTF.EventEnabled = True
        Me.chkUnlimitTF.fnGetText = "무기한"
        Me.chkUnlimitTF.Location = New System.Drawing.Point(152, 72)
        Me.chkUnlimitTF.Name = "chkUnlimitTF"
        Me.chkUnlimitTF.Size = New System.Drawing.Size(88, 24)
        Me.chkUnlimitTF.TabIndex = 4
        '
        'nudLockerNumber
        '
        Me.nudLockerNumber.Location = New System.Drawing.Point(0, 40)
        Me.nudLockerNumber.Maximum = New Decimal(New Integer() {3000, 0, 0, 0})
        Me.nudLockerNumber.Name = "nudLockerNumber"
        Me.nudLockerNumber.Size = New System.Drawing.Size(144, 25)
        Me.nudLockerNumber.TabIndex = 2
        Me.nudLockerNumber.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'dtpLockerEndDate
        '
        Me.dtpLockerEndDate.CustomFormat = "yyyy년 MM월 dd일"
        Me.dtpLockerEndDate.Enabled = False
        Me.dtpLockerEndDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpLockerEndDate.Location = New System.Drawing.Point(0, 72)
        Me.dtpLockerEndDate.Name = "dtpLockerEndDate"
        Me.dtpLockerEndDate.Size = New System.Drawing.Size(144, 25)
        Me.dtpLockerEndDate.TabIndex = 3
        '
        'txtLockerPrice
        '
        Me.txtLockerPrice.BackColor = System.Drawing.Color.White
        Me.txtLockerPrice.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.txtLockerPrice.ForeColor = System.Drawing.Color.Black
        Me.txtLockerPrice.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtLockerPrice.Location = New System.Drawing.Point(0, 104)
        Me.txtLockerPrice.MaxLength = 10
        Me.txtLockerPrice.Name = "txtLockerPrice"
        Me.txtLockerPrice.SetBackColor = System.Drawing.Color.White
        Me.txtLockerPrice.SetBackColorChange = True
        Me.txtLockerPrice.SetEnterToTabTF = False
        Me.txtLockerPrice.SetForeColor = System.Drawing.Color.Black
        Me.txtLockerPrice.SetInputAutoComma = True
        Me.txtLockerPrice.SetInputDecimalPoint = False
        Me.txtLockerPrice.SetInputMinus = False
        Me.txtLockerPrice.SetInputNumber = True
        Me.txtLockerPrice.SetInputPlus = False
        Me.txtLockerPrice.Size = New System.Drawing.Size(144, 23)
        Me.txtLockerPrice.TabIndex = 5
        Me.txtLockerPrice.Text = "0"
        Me.txtLockerPrice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtLockerPrice.TextDefault = ""
        '
        'txtLockerPassword
        '
        Me.txtLockerPassword.BackColor = System.Drawing.Color.White
        Me.txtLockerPassword.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.txtLockerPassword.ForeColor = System.Drawing.Color.Black
        Me.txtLockerPassword.Location = New System.Drawing.Point(0, 136)
        Me.txtLockerPassword.MaxLength = 10
        Me.txtLockerPassword.Name = "txtLockerPassword"
        Me.txtLockerPassword.SetBackColor = System.Drawing.Color.White
        Me.txtLockerPassword.SetBackColorChange = True
        Me.txtLockerPassword.SetEnterToTabTF = False
        Me.txtLockerPassword.SetForeColor = System.Drawing.Color.Black
        Me.txtLockerPassword.SetInputAutoComma = True
        Me.txtLockerPassword.SetInputDecimalPoint = False
        Me.txtLockerPassword.SetInputMinus = False
        Me.txtLockerPassword.SetInputNumber = False
        Me.txtLockerPassword.SetInputPlus = False
        Me.txtLockerPassword.Size = New System.Drawing.Size(144, 23)
        Me.txtLockerPassword.TabIndex = 0
        Me.txtLockerPassword.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtLockerPassword.TextDefault = ""
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label6.ForeColor = System.Drawing.Color.DimGray
        Me.Label6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label6.Location = New System.Drawing.Point(8, 40)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(104, 24)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "사용 여부"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label4.ForeColor = System.Drawing.Color.DimGray
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.Location = New System.Drawing.Point(8, 136)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(104, 24)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "이용 기간"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label3.ForeColor = System.Drawing.Color.DimGray
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(8, 200)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(104, 24)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "열쇠 비밀번호"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.ForeColor = System.Drawing.Color.DimGray
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Location = New System.Drawing.Point(8, 168)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(104, 24)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "보증금"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(8, 104)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 24)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "사물함 번호"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label5.ForeColor = System.Drawing.Color.DimGray
        Me.Label5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.Location = New System.Drawing.Point(8, 72)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(104, 24)
        Me.Label5.TabIndex = 3
        Me.Label5.Text = "남여 구분"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label14.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label14.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label14.Location = New System.Drawing.Point(8, 8)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(328, 23)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "사물함 변경"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmMemberLockerModify
        '
        Me.ClientSize = New System.Drawing.Size(392, 288)
        Me.Name = "frmMemberLockerModify"
        Me.Text = "사물함 변경"
        Me.pnlMain.ResumeLayout(False)
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlLocker.ResumeLayout(False)
        Me.pnlLocker.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.nudLockerNumber, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents chkLockerTF As RiverControl.rcCheckBox
    Friend WithEvents pnlLocker As System.Windows.Forms.Panel
    Friend WithEvents chkUnlimitTF As RiverControl.rcCheckBox
    Friend WithEvents nudLockerNumber As System.Windows.Forms.NumericUpDown
    Friend WithEvents rdoLockerGender0 As System.Windows.Forms.RadioButton
    Friend WithEvents rdoLockerGender1 As System.Windows.Forms.RadioButton
    Friend WithEvents rdoLockerGender2 As System.Windows.Forms.RadioButton
    Friend WithEvents dtpLockerEndDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents txtLockerPrice As RiverControl.RiverTextBox
    Friend WithEvents txtLockerPassword As RiverControl.RiverTextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
End Class
