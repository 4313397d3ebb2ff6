<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRfCardModify
    Inherits RenriLia.frm00ShowDialog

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
        Me.txtOldCard = New RiverControl.RiverTextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtNewCard = New RiverControl.RiverTextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.RcCommentLabel1 = New RiverControl.rcCommentLabel()
        Me.RcCommentLabel2 = New RiverControl.rcCommentLabel()
        Me.txtKioskPwd = New RiverControl.RiverTextBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.RcCommentLabel3 = New RiverControl.rcCommentLabel()
        Me.RcCommentLabel4 = New RiverControl.rcCommentLabel()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(384, 280)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(272, 280)
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.RcCommentLabel4)
        Me.pnlMain.Controls.Add(Me.RcCommentLabel3)
        Me.pnlMain.Controls.Add(Me.txtKioskPwd)
        Me.pnlMain.Controls.Add(Me.Label40)
        Me.pnlMain.Controls.Add(Me.RcCommentLabel2)
        Me.pnlMain.Controls.Add(Me.RcCommentLabel1)
        Me.pnlMain.Controls.Add(Me.txtOldCard)
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Controls.Add(Me.txtNewCard)
        Me.pnlMain.Controls.Add(Me.Label5)
        Me.pnlMain.Controls.Add(Me.Label2)
        Me.pnlMain.Size = New System.Drawing.Size(480, 264)
        '
        'txtOldCard
        '
        Me.txtOldCard.BackColor = System.Drawing.Color.White
        Me.txtOldCard.ForeColor = System.Drawing.Color.Black
        Me.txtOldCard.Location = New System.Drawing.Point(120, 40)
        Me.txtOldCard.MaxLength = 100
        Me.txtOldCard.Name = "txtOldCard"
        Me.txtOldCard.ReadOnly = True
        Me.txtOldCard.SetBackColorChange = True
        Me.txtOldCard.SetEnterToTabTF = False
        Me.txtOldCard.SetForeColor = System.Drawing.Color.Black
        Me.txtOldCard.SetInputAutoComma = False
        Me.txtOldCard.SetInputDecimalPoint = False
        Me.txtOldCard.SetInputMinus = False
        Me.txtOldCard.SetInputNumber = False
        Me.txtOldCard.SetInputPlus = False
        Me.txtOldCard.Size = New System.Drawing.Size(152, 25)
        Me.txtOldCard.TabIndex = 2
        Me.txtOldCard.TabStop = False
        Me.txtOldCard.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtOldCard.TextDefault = ""
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label14.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label14.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label14.Location = New System.Drawing.Point(8, 8)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(432, 23)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "출입 카드 등록"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtNewCard
        '
        Me.txtNewCard.BackColor = System.Drawing.Color.White
        Me.txtNewCard.ForeColor = System.Drawing.Color.Black
        Me.txtNewCard.Location = New System.Drawing.Point(120, 72)
        Me.txtNewCard.MaxLength = 100
        Me.txtNewCard.Name = "txtNewCard"
        Me.txtNewCard.SetBackColorChange = True
        Me.txtNewCard.SetEnterToTabTF = False
        Me.txtNewCard.SetForeColor = System.Drawing.Color.Black
        Me.txtNewCard.SetInputAutoComma = False
        Me.txtNewCard.SetInputDecimalPoint = False
        Me.txtNewCard.SetInputMinus = False
        Me.txtNewCard.SetInputNumber = False
        Me.txtNewCard.SetInputPlus = False
        Me.txtNewCard.Size = New System.Drawing.Size(152, 25)
        Me.txtNewCard.TabIndex = 4
        Me.txtNewCard.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtNewCard.TextDefault = ""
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
        Me.Label5.Text = "변경할 카드"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.Label2.Text = "기존 카드"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RcCommentLabel1
        '
        Me.RcCommentLabel1.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel1.fnSetText = "등록할 카드를 리더기로 읽어주세요."
        Me.RcCommentLabel1.Location = New System.Drawing.Point(120, 104)
        Me.RcCommentLabel1.Name = "RcCommentLabel1"
        Me.RcCommentLabel1.Size = New System.Drawing.Size(352, 24)
        Me.RcCommentLabel1.TabIndex = 5
        '
        'RcCommentLabel2
        '
        Me.RcCommentLabel2.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel2.fnSetText = "임의의 번호를 키보드로 입력하여도 됩니다."
        Me.RcCommentLabel2.Location = New System.Drawing.Point(120, 136)
        Me.RcCommentLabel2.Name = "RcCommentLabel2"
        Me.RcCommentLabel2.Size = New System.Drawing.Size(352, 24)
        Me.RcCommentLabel2.TabIndex = 6
        '
        'txtKioskPwd
        '
        Me.txtKioskPwd.BackColor = System.Drawing.Color.White
        Me.txtKioskPwd.ForeColor = System.Drawing.Color.Black
        Me.txtKioskPwd.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtKioskPwd.Location = New System.Drawing.Point(120, 168)
        Me.txtKioskPwd.MaxLength = 4
        Me.txtKioskPwd.Name = "txtKioskPwd"
        Me.txtKioskPwd.SetBackColorChange = True
        Me.txtKioskPwd.SetEnterToTabTF = False
        Me.txtKioskPwd.SetForeColor = System.Drawing.Color.Black
        Me.txtKioskPwd.SetInputAutoComma = False
        Me.txtKioskPwd.SetInputDecimalPoint = False
        Me.txtKioskPwd.SetInputMinus = False
        Me.txtKioskPwd.SetInputNumber = True
        Me.txtKioskPwd.SetInputPlus = False
        Me.txtKioskPwd.Size = New System.Drawing.Size(152, 25)
        Me.txtKioskPwd.TabIndex = 22
        Me.txtKioskPwd.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtKioskPwd.TextDefault = ""
        '
        'Label40
        '
        Me.Label40.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label40.ForeColor = System.Drawing.Color.DimGray
        Me.Label40.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label40.Location = New System.Drawing.Point(8, 168)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(104, 24)
        Me.Label40.TabIndex = 21
        Me.Label40.Text = "출입 비번"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RcCommentLabel3
        '
        Me.RcCommentLabel3.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel3.fnSetText = "키오스크 인증용 비밀번호입니다."
        Me.RcCommentLabel3.Location = New System.Drawing.Point(120, 200)
        Me.RcCommentLabel3.Name = "RcCommentLabel3"
        Me.RcCommentLabel3.Size = New System.Drawing.Size(352, 24)
        Me.RcCommentLabel3.TabIndex = 23
        '
        'RcCommentLabel4
        '
        Me.RcCommentLabel4.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel4.fnSetText = "사용하지 않을 경우 비워두시면 됩니다."
        Me.RcCommentLabel4.Location = New System.Drawing.Point(120, 232)
        Me.RcCommentLabel4.Name = "RcCommentLabel4"
        Me.RcCommentLabel4.Size = New System.Drawing.Size(352, 24)
        Me.RcCommentLabel4.TabIndex = 24
        '
        'frmRfCardModify
        '
        Me.ClientSize = New System.Drawing.Size(496, 320)
        Me.Name = "frmRfCardModify"
        Me.Text = "출입 카드 등록"
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents txtOldCard As RiverControl.RiverTextBox
    Friend WithEvents Label14 As Label
    Friend WithEvents txtNewCard As RiverControl.RiverTextBox
    Friend WithEvents Label5 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents RcCommentLabel2 As RiverControl.rcCommentLabel
    Friend WithEvents RcCommentLabel1 As RiverControl.rcCommentLabel
    Friend WithEvents RcCommentLabel4 As RiverControl.rcCommentLabel
    Friend WithEvents RcCommentLabel3 As RiverControl.rcCommentLabel
    Friend WithEvents txtKioskPwd As RiverControl.RiverTextBox
    Friend WithEvents Label40 As Label
End Class
