<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLogin
    Inherits System.Windows.Forms.Form

    'Form은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    '참고: 다음 프로시저는 Windows Form 디자이너에 필요합니다.
    '수정하려면 Windows Form 디자이너를 사용하십시오.  
    '코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmLogin))
        Me.btnUserIdPwdFind = New System.Windows.Forms.Label()
        Me.btnClose = New System.Windows.Forms.Label()
        Me.btnLogin = New System.Windows.Forms.Label()
        Me.btnUserRegister = New System.Windows.Forms.Label()
        Me.btnGuestLogin = New System.Windows.Forms.Label()
        Me.picVitaminLogo = New System.Windows.Forms.PictureBox()
        Me.pnlLoginLogo = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.chkAutoLoginTF = New RiverControl.rcCheckBox()
        Me.txtUserPwd = New RiverControl.RiverTextBox()
        Me.txtUserId = New RiverControl.RiverTextBox()
        CType(Me.picVitaminLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlLoginLogo.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnUserIdPwdFind
        '
        Me.btnUserIdPwdFind.BackColor = System.Drawing.Color.Transparent
        Me.btnUserIdPwdFind.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnUserIdPwdFind.Font = New System.Drawing.Font("맑은 고딕", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnUserIdPwdFind.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnUserIdPwdFind.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnUserIdPwdFind.Location = New System.Drawing.Point(218, 544)
        Me.btnUserIdPwdFind.Name = "btnUserIdPwdFind"
        Me.btnUserIdPwdFind.Size = New System.Drawing.Size(120, 23)
        Me.btnUserIdPwdFind.TabIndex = 14
        Me.btnUserIdPwdFind.Text = "아이디·비밀번호 찾기"
        Me.btnUserIdPwdFind.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnClose
        '
        Me.btnClose.BackColor = System.Drawing.Color.Transparent
        Me.btnClose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.Location = New System.Drawing.Point(338, 8)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(32, 32)
        Me.btnClose.TabIndex = 13
        '
        'btnLogin
        '
        Me.btnLogin.BackColor = System.Drawing.Color.Transparent
        Me.btnLogin.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnLogin.Image = CType(resources.GetObject("btnLogin.Image"), System.Drawing.Image)
        Me.btnLogin.Location = New System.Drawing.Point(50, 392)
        Me.btnLogin.Name = "btnLogin"
        Me.btnLogin.Size = New System.Drawing.Size(280, 50)
        Me.btnLogin.TabIndex = 12
        '
        'btnUserRegister
        '
        Me.btnUserRegister.BackColor = System.Drawing.Color.Transparent
        Me.btnUserRegister.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnUserRegister.Font = New System.Drawing.Font("맑은 고딕", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnUserRegister.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnUserRegister.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnUserRegister.Location = New System.Drawing.Point(42, 544)
        Me.btnUserRegister.Name = "btnUserRegister"
        Me.btnUserRegister.Size = New System.Drawing.Size(64, 23)
        Me.btnUserRegister.TabIndex = 16
        Me.btnUserRegister.Text = "회원 가입"
        Me.btnUserRegister.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnGuestLogin
        '
        Me.btnGuestLogin.BackColor = System.Drawing.Color.Transparent
        Me.btnGuestLogin.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnGuestLogin.Font = New System.Drawing.Font("맑은 고딕", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnGuestLogin.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnGuestLogin.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnGuestLogin.Location = New System.Drawing.Point(130, 544)
        Me.btnGuestLogin.Name = "btnGuestLogin"
        Me.btnGuestLogin.Size = New System.Drawing.Size(64, 23)
        Me.btnGuestLogin.TabIndex = 18
        Me.btnGuestLogin.Text = "데모 체험"
        Me.btnGuestLogin.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'picVitaminLogo
        '
        Me.picVitaminLogo.BackColor = System.Drawing.Color.Transparent
        Me.picVitaminLogo.Image = CType(resources.GetObject("picVitaminLogo.Image"), System.Drawing.Image)
        Me.picVitaminLogo.Location = New System.Drawing.Point(8, 8)
        Me.picVitaminLogo.Name = "picVitaminLogo"
        Me.picVitaminLogo.Size = New System.Drawing.Size(80, 23)
        Me.picVitaminLogo.TabIndex = 42
        Me.picVitaminLogo.TabStop = False
        Me.picVitaminLogo.Visible = False
        '
        'pnlLoginLogo
        '
        Me.pnlLoginLogo.BackColor = System.Drawing.Color.White
        Me.pnlLoginLogo.BackgroundImage = CType(resources.GetObject("pnlLoginLogo.BackgroundImage"), System.Drawing.Image)
        Me.pnlLoginLogo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.pnlLoginLogo.Controls.Add(Me.btnClose)
        Me.pnlLoginLogo.Controls.Add(Me.picVitaminLogo)
        Me.pnlLoginLogo.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlLoginLogo.Location = New System.Drawing.Point(1, 1)
        Me.pnlLoginLogo.Name = "pnlLoginLogo"
        Me.pnlLoginLogo.Size = New System.Drawing.Size(378, 249)
        Me.pnlLoginLogo.TabIndex = 43
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label1.Font = New System.Drawing.Font("맑은 고딕", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Silver
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(114, 544)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(8, 23)
        Me.Label1.TabIndex = 44
        Me.Label1.Text = "|"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label2.Font = New System.Drawing.Font("맑은 고딕", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Silver
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Location = New System.Drawing.Point(202, 544)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(8, 23)
        Me.Label2.TabIndex = 45
        Me.Label2.Text = "|"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkAutoLoginTF
        '
        Me.chkAutoLoginTF.BackColor = System.Drawing.Color.Transparent
        Me.chkAutoLoginTF.Checked = False
        Me.chkAutoLoginTF.EventEnabled = True
        Me.chkAutoLoginTF.fnGetText = "자동 로그인"
        Me.chkAutoLoginTF.Font = New System.Drawing.Font("맑은 고딕", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkAutoLoginTF.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.chkAutoLoginTF.Location = New System.Drawing.Point(50, 456)
        Me.chkAutoLoginTF.Name = "chkAutoLoginTF"
        Me.chkAutoLoginTF.Size = New System.Drawing.Size(124, 24)
        Me.chkAutoLoginTF.TabIndex = 40
        '
        'txtUserPwd
        '
        Me.txtUserPwd.BackColor = System.Drawing.Color.White
        Me.txtUserPwd.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtUserPwd.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.txtUserPwd.ForeColor = System.Drawing.Color.Black
        Me.txtUserPwd.Location = New System.Drawing.Point(66, 348)
        Me.txtUserPwd.MaxLength = 30
        Me.txtUserPwd.Name = "txtUserPwd"
        Me.txtUserPwd.PasswordChar = Global.Microsoft.VisualBasic.ChrW(9679)
        Me.txtUserPwd.SetBackColor = System.Drawing.Color.White
        Me.txtUserPwd.SetBackColorChange = False
        Me.txtUserPwd.SetEnterToTabTF = False
        Me.txtUserPwd.SetForeColor = System.Drawing.Color.Black
        Me.txtUserPwd.SetInputAutoComma = False
        Me.txtUserPwd.SetInputDecimalPoint = False
        Me.txtUserPwd.SetInputMinus = False
        Me.txtUserPwd.SetInputNumber = False
        Me.txtUserPwd.SetInputPlus = False
        Me.txtUserPwd.Size = New System.Drawing.Size(248, 20)
        Me.txtUserPwd.TabIndex = 9
        Me.txtUserPwd.TextDefault = "비밀번호"
        '
        'txtUserId
        '
        Me.txtUserId.BackColor = System.Drawing.Color.White
        Me.txtUserId.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtUserId.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.txtUserId.ForeColor = System.Drawing.Color.Black
        Me.txtUserId.Location = New System.Drawing.Point(66, 304)
        Me.txtUserId.MaxLength = 40
        Me.txtUserId.Name = "txtUserId"
        Me.txtUserId.SetBackColor = System.Drawing.Color.White
        Me.txtUserId.SetBackColorChange = False
        Me.txtUserId.SetEnterToTabTF = False
        Me.txtUserId.SetForeColor = System.Drawing.Color.Black
        Me.txtUserId.SetInputAutoComma = False
        Me.txtUserId.SetInputDecimalPoint = False
        Me.txtUserId.SetInputMinus = False
        Me.txtUserId.SetInputNumber = False
        Me.txtUserId.SetInputPlus = False
        Me.txtUserId.Size = New System.Drawing.Size(248, 20)
        Me.txtUserId.TabIndex = 8
        Me.txtUserId.TextDefault = "아이디"
        '
        'frmLogin
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(380, 600)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.pnlLoginLogo)
        Me.Controls.Add(Me.chkAutoLoginTF)
        Me.Controls.Add(Me.btnGuestLogin)
        Me.Controls.Add(Me.btnUserRegister)
        Me.Controls.Add(Me.btnUserIdPwdFind)
        Me.Controls.Add(Me.btnLogin)
        Me.Controls.Add(Me.txtUserPwd)
        Me.Controls.Add(Me.txtUserId)
        Me.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmLogin"
        Me.Padding = New System.Windows.Forms.Padding(1)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "비타민CRM 로그인"
        CType(Me.picVitaminLogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlLoginLogo.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnUserIdPwdFind As Label
    Friend WithEvents btnClose As Label
    Friend WithEvents btnLogin As Label
    Friend WithEvents txtUserPwd As RiverControl.RiverTextBox
    Friend WithEvents txtUserId As RiverControl.RiverTextBox
    Friend WithEvents btnUserRegister As Label
    Friend WithEvents btnGuestLogin As Label
    Friend WithEvents chkAutoLoginTF As RiverControl.rcCheckBox
    Friend WithEvents picVitaminLogo As PictureBox
    Friend WithEvents pnlLoginLogo As Panel
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
End Class
