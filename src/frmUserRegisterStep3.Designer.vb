<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmUserRegisterStep3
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
        Me.lblInfo = New System.Windows.Forms.Label()
        Me.lblUserId = New System.Windows.Forms.Label()
        Me.txtUserId = New RiverControl.RiverTextBox()
        Me.lblUserPwd = New System.Windows.Forms.Label()
        Me.txtUserPwd = New RiverControl.RiverTextBox()
        Me.lblUserPwd2 = New System.Windows.Forms.Label()
        Me.txtUserPwd2 = New RiverControl.RiverTextBox()
        Me.btnDupliCheck = New RiverControl.RiverButton()
        Me.pnlMain.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(320, 196)
        Me.btnCancel.Text = "취소"
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(208, 196)
        Me.btnOk.Text = "가입하기"
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.lblInfo)
        Me.pnlMain.Controls.Add(Me.lblUserId)
        Me.pnlMain.Controls.Add(Me.txtUserId)
        Me.pnlMain.Controls.Add(Me.lblUserPwd)
        Me.pnlMain.Controls.Add(Me.txtUserPwd)
        Me.pnlMain.Controls.Add(Me.lblUserPwd2)
        Me.pnlMain.Controls.Add(Me.txtUserPwd2)
        Me.pnlMain.Controls.Add(Me.btnDupliCheck)
        Me.pnlMain.Size = New System.Drawing.Size(416, 180)
        '
        'lblInfo
        '
        Me.lblInfo.BackColor = System.Drawing.Color.Transparent
        Me.lblInfo.ForeColor = System.Drawing.Color.Gray
        Me.lblInfo.Location = New System.Drawing.Point(16, 16)
        Me.lblInfo.Name = "lblInfo"
        Me.lblInfo.Size = New System.Drawing.Size(384, 40)
        Me.lblInfo.TabIndex = 0
        Me.lblInfo.Text = "아이디는 6자 이상, 비밀번호는 6자 이상으로 입력하여 주세요."
        Me.lblInfo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblUserId
        '
        Me.lblUserId.BackColor = System.Drawing.Color.Transparent
        Me.lblUserId.Location = New System.Drawing.Point(16, 64)
        Me.lblUserId.Name = "lblUserId"
        Me.lblUserId.Size = New System.Drawing.Size(120, 28)
        Me.lblUserId.TabIndex = 1
        Me.lblUserId.Text = "아이디"
        Me.lblUserId.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtUserId
        '
        Me.txtUserId.Location = New System.Drawing.Point(144, 64)
        Me.txtUserId.MaxLength = 50
        Me.txtUserId.Name = "txtUserId"
        Me.txtUserId.Size = New System.Drawing.Size(176, 28)
        Me.txtUserId.TabIndex = 2
        Me.txtUserId.Text = ""
        '
        'lblUserPwd
        '
        Me.lblUserPwd.BackColor = System.Drawing.Color.Transparent
        Me.lblUserPwd.Location = New System.Drawing.Point(16, 100)
        Me.lblUserPwd.Name = "lblUserPwd"
        Me.lblUserPwd.Size = New System.Drawing.Size(120, 28)
        Me.lblUserPwd.TabIndex = 3
        Me.lblUserPwd.Text = "비밀번호"
        Me.lblUserPwd.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtUserPwd
        '
        Me.txtUserPwd.Location = New System.Drawing.Point(144, 100)
        Me.txtUserPwd.MaxLength = 30
        Me.txtUserPwd.Name = "txtUserPwd"
        Me.txtUserPwd.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtUserPwd.Size = New System.Drawing.Size(240, 28)
        Me.txtUserPwd.TabIndex = 4
        Me.txtUserPwd.Text = ""
        '
        'lblUserPwd2
        '
        Me.lblUserPwd2.BackColor = System.Drawing.Color.Transparent
        Me.lblUserPwd2.Location = New System.Drawing.Point(16, 136)
        Me.lblUserPwd2.Name = "lblUserPwd2"
        Me.lblUserPwd2.Size = New System.Drawing.Size(120, 28)
        Me.lblUserPwd2.TabIndex = 5
        Me.lblUserPwd2.Text = "비밀번호 확인"
        Me.lblUserPwd2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtUserPwd2
        '
        Me.txtUserPwd2.Location = New System.Drawing.Point(144, 136)
        Me.txtUserPwd2.MaxLength = 30
        Me.txtUserPwd2.Name = "txtUserPwd2"
        Me.txtUserPwd2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtUserPwd2.Size = New System.Drawing.Size(240, 28)
        Me.txtUserPwd2.TabIndex = 6
        Me.txtUserPwd2.Text = ""
        '
        'btnDupliCheck
        '
        Me.btnDupliCheck.Location = New System.Drawing.Point(328, 64)
        Me.btnDupliCheck.Name = "btnDupliCheck"
        Me.btnDupliCheck.Size = New System.Drawing.Size(72, 28)
        Me.btnDupliCheck.TabIndex = 7
        Me.btnDupliCheck.Text = "중복 확인"
        Me.btnDupliCheck.UseVisualStyleBackColor = True
        '
        'frmUserRegisterStep3
        '
        Me.ClientSize = New System.Drawing.Size(432, 236)
        Me.Name = "frmUserRegisterStep3"
        Me.Text = "회원 가입 (3/3) - 로그인 정보"
        Me.pnlMain.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblInfo As System.Windows.Forms.Label
    Friend WithEvents lblUserId As System.Windows.Forms.Label
    Friend WithEvents txtUserId As RiverControl.RiverTextBox
    Friend WithEvents lblUserPwd As System.Windows.Forms.Label
    Friend WithEvents txtUserPwd As RiverControl.RiverTextBox
    Friend WithEvents lblUserPwd2 As System.Windows.Forms.Label
    Friend WithEvents txtUserPwd2 As RiverControl.RiverTextBox
    Friend WithEvents btnDupliCheck As RiverControl.RiverButton
End Class
