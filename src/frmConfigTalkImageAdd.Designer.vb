<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmConfigTalkImageAdd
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
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txtImageTitle = New RiverControl.RiverTextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.btnImageFileName = New RiverControl.RiverButton()
        Me.txtImageFileName = New RiverControl.RiverTextBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.RcCommentLabel4 = New RiverControl.rcCommentLabel()
        Me.RcCommentLabel1 = New RiverControl.rcCommentLabel()
        Me.RcCommentLabel2 = New RiverControl.rcCommentLabel()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.ProgressBar = New System.Windows.Forms.ProgressBar()
        Me.chkUseTF = New RiverControl.rcCheckBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(480, 272)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(368, 272)
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.chkUseTF)
        Me.pnlMain.Controls.Add(Me.Label11)
        Me.pnlMain.Controls.Add(Me.RcCommentLabel2)
        Me.pnlMain.Controls.Add(Me.RcCommentLabel1)
        Me.pnlMain.Controls.Add(Me.RcCommentLabel4)
        Me.pnlMain.Controls.Add(Me.btnImageFileName)
        Me.pnlMain.Controls.Add(Me.txtImageFileName)
        Me.pnlMain.Controls.Add(Me.Label39)
        Me.pnlMain.Controls.Add(Me.txtImageTitle)
        Me.pnlMain.Controls.Add(Me.Label3)
        Me.pnlMain.Controls.Add(Me.Label13)
        Me.pnlMain.Controls.Add(Me.Label17)
        Me.pnlMain.Size = New System.Drawing.Size(576, 256)
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.DimGray
        Me.Label13.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label13.Location = New System.Drawing.Point(8, 32)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(560, 23)
        Me.Label13.TabIndex = 3
        Me.Label13.Text = "카카오톡 메시지 발송 시 이미지를 첨부하려면 먼저 이미지를 등록하여야 합니다."
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label17.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label17.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label17.Location = New System.Drawing.Point(8, 8)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(560, 23)
        Me.Label17.TabIndex = 2
        Me.Label17.Text = "카카오톡 이미지 등록"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtImageTitle
        '
        Me.txtImageTitle.BackColor = System.Drawing.Color.White
        Me.txtImageTitle.ForeColor = System.Drawing.Color.Black
        Me.txtImageTitle.Location = New System.Drawing.Point(120, 64)
        Me.txtImageTitle.MaxLength = 20
        Me.txtImageTitle.Name = "txtImageTitle"
        Me.txtImageTitle.SetBackColor = System.Drawing.Color.White
        Me.txtImageTitle.SetBackColorChange = True
        Me.txtImageTitle.SetEnterToTabTF = False
        Me.txtImageTitle.SetForeColor = System.Drawing.Color.Black
        Me.txtImageTitle.SetInputAutoComma = False
        Me.txtImageTitle.SetInputDecimalPoint = False
        Me.txtImageTitle.SetInputMinus = False
        Me.txtImageTitle.SetInputNumber = False
        Me.txtImageTitle.SetInputPlus = False
        Me.txtImageTitle.Size = New System.Drawing.Size(352, 25)
        Me.txtImageTitle.TabIndex = 10
        Me.txtImageTitle.TextDefault = ""
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label3.ForeColor = System.Drawing.Color.DimGray
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(8, 64)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(104, 24)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "이미지 이름"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnImageFileName
        '
        Me.btnImageFileName.ForeColor = System.Drawing.Color.Black
        Me.btnImageFileName.Location = New System.Drawing.Point(480, 96)
        Me.btnImageFileName.Name = "btnImageFileName"
        Me.btnImageFileName.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Blue
        Me.btnImageFileName.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnImageFileName.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnImageFileName.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnImageFileName.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnImageFileName.SetFocusMark = True
        Me.btnImageFileName.SetImageXGap = 0
        Me.btnImageFileName.SetImageYGap = 0
        Me.btnImageFileName.SetLeftRounding = True
        Me.btnImageFileName.SetOnOff = True
        Me.btnImageFileName.SetRightRounding = True
        Me.btnImageFileName.SetSubTextMode = False
        Me.btnImageFileName.SetXGap = 0
        Me.btnImageFileName.SetYGap = 0
        Me.btnImageFileName.Size = New System.Drawing.Size(88, 24)
        Me.btnImageFileName.TabIndex = 13
        Me.btnImageFileName.Text = "불러오기"
        Me.btnImageFileName.UseVisualStyleBackColor = True
        '
        'txtImageFileName
        '
        Me.txtImageFileName.BackColor = System.Drawing.Color.White
        Me.txtImageFileName.ForeColor = System.Drawing.Color.Black
        Me.txtImageFileName.Location = New System.Drawing.Point(120, 96)
        Me.txtImageFileName.MaxLength = 200
        Me.txtImageFileName.Name = "txtImageFileName"
        Me.txtImageFileName.ReadOnly = True
        Me.txtImageFileName.SetBackColor = System.Drawing.Color.White
        Me.txtImageFileName.SetBackColorChange = True
        Me.txtImageFileName.SetEnterToTabTF = False
        Me.txtImageFileName.SetForeColor = System.Drawing.Color.Black
        Me.txtImageFileName.SetInputAutoComma = False
        Me.txtImageFileName.SetInputDecimalPoint = False
        Me.txtImageFileName.SetInputMinus = False
        Me.txtImageFileName.SetInputNumber = False
        Me.txtImageFileName.SetInputPlus = False
        Me.txtImageFileName.Size = New System.Drawing.Size(352, 25)
        Me.txtImageFileName.TabIndex = 12
        Me.txtImageFileName.TabStop = False
        Me.txtImageFileName.TextDefault = ""
        '
        'Label39
        '
        Me.Label39.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label39.ForeColor = System.Drawing.Color.DimGray
        Me.Label39.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label39.Location = New System.Drawing.Point(8, 96)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(104, 24)
        Me.Label39.TabIndex = 11
        Me.Label39.Text = "이미지 파일"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RcCommentLabel4
        '
        Me.RcCommentLabel4.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel4.fnSetText = "권장 사이즈: 720px × 720px"
        Me.RcCommentLabel4.Location = New System.Drawing.Point(120, 128)
        Me.RcCommentLabel4.Name = "RcCommentLabel4"
        Me.RcCommentLabel4.Size = New System.Drawing.Size(448, 24)
        Me.RcCommentLabel4.TabIndex = 23
        '
        'RcCommentLabel1
        '
        Me.RcCommentLabel1.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel1.fnSetText = "제한 사이즈: 가로 500px 미만 또는 가로:세로 비율이 2:1 미만"
        Me.RcCommentLabel1.Location = New System.Drawing.Point(120, 160)
        Me.RcCommentLabel1.Name = "RcCommentLabel1"
        Me.RcCommentLabel1.Size = New System.Drawing.Size(448, 24)
        Me.RcCommentLabel1.TabIndex = 24
        '
        'RcCommentLabel2
        '
        Me.RcCommentLabel2.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel2.fnSetText = "파일 크기: 최대 500KB"
        Me.RcCommentLabel2.Location = New System.Drawing.Point(120, 192)
        Me.RcCommentLabel2.Name = "RcCommentLabel2"
        Me.RcCommentLabel2.Size = New System.Drawing.Size(448, 24)
        Me.RcCommentLabel2.TabIndex = 25
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "jpg 파일|*.jpg"
        Me.OpenFileDialog1.Title = "파일 선택"
        '
        'ProgressBar
        '
        Me.ProgressBar.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ProgressBar.Location = New System.Drawing.Point(0, 308)
        Me.ProgressBar.Name = "ProgressBar"
        Me.ProgressBar.Size = New System.Drawing.Size(592, 4)
        Me.ProgressBar.TabIndex = 7
        Me.ProgressBar.Visible = False
        '
        'chkUseTF
        '
        Me.chkUseTF.BackColor = System.Drawing.Color.Transparent
        Me.chkUseTF.Checked = True
        Me.chkUseTF.EventEnabled = True
        Me.chkUseTF.fnGetText = "사용"
        Me.chkUseTF.Location = New System.Drawing.Point(120, 224)
        Me.chkUseTF.Name = "chkUseTF"
        Me.chkUseTF.Size = New System.Drawing.Size(150, 23)
        Me.chkUseTF.TabIndex = 27
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label11.ForeColor = System.Drawing.Color.DimGray
        Me.Label11.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label11.Location = New System.Drawing.Point(8, 224)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(104, 24)
        Me.Label11.TabIndex = 26
        Me.Label11.Text = "사용"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmConfigTalkImageAdd
        '
        Me.ClientSize = New System.Drawing.Size(592, 312)
        Me.Controls.Add(Me.ProgressBar)
        Me.Name = "frmConfigTalkImageAdd"
        Me.Text = "카카오톡 이미지 등록"
        Me.Controls.SetChildIndex(Me.pnlMain, 0)
        Me.Controls.SetChildIndex(Me.btnOk, 0)
        Me.Controls.SetChildIndex(Me.btnCancel, 0)
        Me.Controls.SetChildIndex(Me.ProgressBar, 0)
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Label13 As Label
    Friend WithEvents Label17 As Label
    Friend WithEvents txtImageTitle As RiverControl.RiverTextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents btnImageFileName As RiverControl.RiverButton
    Friend WithEvents txtImageFileName As RiverControl.RiverTextBox
    Friend WithEvents Label39 As Label
    Friend WithEvents RcCommentLabel2 As RiverControl.rcCommentLabel
    Friend WithEvents RcCommentLabel1 As RiverControl.rcCommentLabel
    Friend WithEvents RcCommentLabel4 As RiverControl.rcCommentLabel
    Friend WithEvents OpenFileDialog1 As OpenFileDialog
    Friend WithEvents ProgressBar As System.Windows.Forms.ProgressBar
    Friend WithEvents chkUseTF As RiverControl.rcCheckBox
    Friend WithEvents Label11 As Label
End Class
