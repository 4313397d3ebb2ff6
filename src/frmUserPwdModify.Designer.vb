<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmUserPwdModify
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
        Me.components = New System.ComponentModel.Container()
        Me.lblUserId = New System.Windows.Forms.Label()
        Me.txtUserId = New RiverControl.RiverTextBox()
        Me.lblOldPwd = New System.Windows.Forms.Label()
        Me.txtOldPwd = New RiverControl.RiverTextBox()
        Me.lblNewPwd = New System.Windows.Forms.Label()
        Me.txtNewPwd = New RiverControl.RiverTextBox()
        Me.lblNewPwd2 = New System.Windows.Forms.Label()
        Me.txtNewPwd2 = New RiverControl.RiverTextBox()
        Me.lblInfo = New System.Windows.Forms.Label()
        Me.pnlMain.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(320, 220)
        Me.btnCancel.Text = "취소"
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(208, 220)
        Me.btnOk.Text = "변경"
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.lblUserId)
        Me.pnlMain.Controls.Add(Me.txtUserId)
        Me.pnlMain.Controls.Add(Me.lblOldPwd)
        Me.pnlMain.Controls.Add(Me.txtOldPwd)
        Me.pnlMain.Controls.Add(Me.lblNewPwd)
        Me.pnlMain.Controls.Add(Me.txtNewPwd)
        Me.pnlMain.Controls.Add(Me.lblNewPwd2)
        Me.pnlMain.Controls.Add(Me.txtNewPwd2)
        Me.pnlMain.Controls.Add(Me.lblInfo)
        Me.pnlMain.Size = New System.Drawing.Size(416, 204)
        '
        'lblUserId
        '
        Me.lblUserId.BackColor = System.Drawing.Color.Transparent
        Me.lblUserId.Location = New System.Drawing.Point(16, 16)
        Me.lblUserId.Name = "lblUserId"
        Me.lblUserId.Size = New System.Drawing.Size(120, 28)
        Me.lblUserId.TabIndex = 0
        Me.lblUserId.Text = "아이디"
        Me.lblUserId.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtUserId
        '
        Me.txtUserId.Location = New System.Drawing.Point(144, 16)
        Me.txtUserId.Name = "txtUserId"
        Me.txtUserId.ReadOnly = True
        Me.txtUserId.Size = New System.Drawing.Size(240, 28)
        Me.txtUserId.TabIndex = 1
        Me.txtUserId.Text = ""
        '
        'lblOldPwd
        '
        Me.lblOldPwd.BackColor = System.Drawing.Color.Transparent
        Me.lblOldPwd.Location = New System.Drawing.Point(16, 52)
        Me.lblOldPwd.Name = "lblOldPwd"
        Me.lblOldPwd.Size = New System.Drawing.Size(120, 28)
        Me.lblOldPwd.TabIndex = 2
        Me.lblOldPwd.Text = "현재 비밀번호"
        Me.lblOldPwd.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtOldPwd
        '
        Me.txtOldPwd.Location = New System.Drawing.Point(144, 52)
        Me.txtOldPwd.MaxLength = 30
        Me.txtOldPwd.Name = "txtOldPwd"
        Me.txtOldPwd.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtOldPwd.Size = New System.Drawing.Size(240, 28)
        Me.txtOldPwd.TabIndex = 3
        Me.txtOldPwd.Text = ""
        '
        'lblNewPwd
        '
        Me.lblNewPwd.BackColor = System.Drawing.Color.Transparent
        Me.lblNewPwd.Location = New System.Drawing.Point(16, 88)
        Me.lblNewPwd.Name = "lblNewPwd"
        Me.lblNewPwd.Size = New System.Drawing.Size(120, 28)
        Me.lblNewPwd.TabIndex = 4
        Me.lblNewPwd.Text = "새 비밀번호"
        Me.lblNewPwd.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtNewPwd
        '
        Me.txtNewPwd.Location = New System.Drawing.Point(144, 88)
        Me.txtNewPwd.MaxLength = 30
        Me.txtNewPwd.Name = "txtNewPwd"
        Me.txtNewPwd.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtNewPwd.Size = New System.Drawing.Size(240, 28)
        Me.txtNewPwd.TabIndex = 5
        Me.txtNewPwd.Text = ""
        '
        'lblNewPwd2
        '
        Me.lblNewPwd2.BackColor = System.Drawing.Color.Transparent
        Me.lblNewPwd2.Location = New System.Drawing.Point(16, 124)
        Me.lblNewPwd2.Name = "lblNewPwd2"
        Me.lblNewPwd2.Size = New System.Drawing.Size(120, 28)
        Me.lblNewPwd2.TabIndex = 6
        Me.lblNewPwd2.Text = "비밀번호 확인"
        Me.lblNewPwd2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtNewPwd2
        '
        Me.txtNewPwd2.Location = New System.Drawing.Point(144, 124)
        Me.txtNewPwd2.MaxLength = 30
        Me.txtNewPwd2.Name = "txtNewPwd2"
        Me.txtNewPwd2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtNewPwd2.Size = New System.Drawing.Size(240, 28)
        Me.txtNewPwd2.TabIndex = 7
        Me.txtNewPwd2.Text = ""
        '
        'lblInfo
        '
        Me.lblInfo.BackColor = System.Drawing.Color.Transparent
        Me.lblInfo.ForeColor = System.Drawing.Color.Gray
        Me.lblInfo.Location = New System.Drawing.Point(16, 160)
        Me.lblInfo.Name = "lblInfo"
        Me.lblInfo.Size = New System.Drawing.Size(384, 28)
        Me.lblInfo.TabIndex = 8
        Me.lblInfo.Text = "새 비밀번호는 6자 이상으로 입력하여 주세요."
        Me.lblInfo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmUserPwdModify
        '
        Me.ClientSize = New System.Drawing.Size(432, 260)
        Me.Name = "frmUserPwdModify"
        Me.Text = "비밀번호 변경"
        Me.pnlMain.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblUserId As System.Windows.Forms.Label
    Friend WithEvents txtUserId As RiverControl.RiverTextBox
    Friend WithEvents lblOldPwd As System.Windows.Forms.Label
    Friend WithEvents txtOldPwd As RiverControl.RiverTextBox
    Friend WithEvents lblNewPwd As System.Windows.Forms.Label
    Friend WithEvents txtNewPwd As RiverControl.RiverTextBox
    Friend WithEvents lblNewPwd2 As System.Windows.Forms.Label
    Friend WithEvents txtNewPwd2 As RiverControl.RiverTextBox
    Friend WithEvents lblInfo As System.Windows.Forms.Label
End Class
