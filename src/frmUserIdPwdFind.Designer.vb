<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmUserIdPwdFind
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
        Me.lblFindId = New System.Windows.Forms.Label()
        Me.btnFindId = New RiverControl.RiverButton()
        Me.lblFindName = New System.Windows.Forms.Label()
        Me.txtFindName = New RiverControl.RiverTextBox()
        Me.lblFindMobile = New System.Windows.Forms.Label()
        Me.txtFindMobile = New RiverControl.RiverTextBox()
        Me.lblFoundId = New System.Windows.Forms.Label()
        Me.txtFoundId = New RiverControl.RiverTextBox()
        Me.lblFindPwd = New System.Windows.Forms.Label()
        Me.btnPwdReset = New RiverControl.RiverButton()
        Me.lblPwdUserId = New System.Windows.Forms.Label()
        Me.txtPwdUserId = New RiverControl.RiverTextBox()
        Me.lblPwdName = New System.Windows.Forms.Label()
        Me.txtPwdName = New RiverControl.RiverTextBox()
        Me.lblPwdMobile = New System.Windows.Forms.Label()
        Me.txtPwdMobile = New RiverControl.RiverTextBox()
        Me.lblNewPwd = New System.Windows.Forms.Label()
        Me.txtNewPwd = New RiverControl.RiverTextBox()
        Me.lblNewPwd2 = New System.Windows.Forms.Label()
        Me.txtNewPwd2 = New RiverControl.RiverTextBox()
        Me.pnlMain.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(320, 408)
        Me.btnCancel.Text = "창 닫기"
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(208, 408)
        Me.btnOk.Visible = False
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.lblFindId)
        Me.pnlMain.Controls.Add(Me.btnFindId)
        Me.pnlMain.Controls.Add(Me.lblFindName)
        Me.pnlMain.Controls.Add(Me.txtFindName)
        Me.pnlMain.Controls.Add(Me.lblFindMobile)
        Me.pnlMain.Controls.Add(Me.txtFindMobile)
        Me.pnlMain.Controls.Add(Me.lblFoundId)
        Me.pnlMain.Controls.Add(Me.txtFoundId)
        Me.pnlMain.Controls.Add(Me.lblFindPwd)
        Me.pnlMain.Controls.Add(Me.btnPwdReset)
        Me.pnlMain.Controls.Add(Me.lblPwdUserId)
        Me.pnlMain.Controls.Add(Me.txtPwdUserId)
        Me.pnlMain.Controls.Add(Me.lblPwdName)
        Me.pnlMain.Controls.Add(Me.txtPwdName)
        Me.pnlMain.Controls.Add(Me.lblPwdMobile)
        Me.pnlMain.Controls.Add(Me.txtPwdMobile)
        Me.pnlMain.Controls.Add(Me.lblNewPwd)
        Me.pnlMain.Controls.Add(Me.txtNewPwd)
        Me.pnlMain.Controls.Add(Me.lblNewPwd2)
        Me.pnlMain.Controls.Add(Me.txtNewPwd2)
        Me.pnlMain.Size = New System.Drawing.Size(416, 392)
        '
        'lblFindId
        '
        Me.lblFindId.BackColor = System.Drawing.Color.Transparent
        Me.lblFindId.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblFindId.Location = New System.Drawing.Point(16, 16)
        Me.lblFindId.Name = "lblFindId"
        Me.lblFindId.Size = New System.Drawing.Size(280, 28)
        Me.lblFindId.TabIndex = 0
        Me.lblFindId.Text = "아이디 찾기"
        Me.lblFindId.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnFindId
        '
        Me.btnFindId.Location = New System.Drawing.Point(296, 12)
        Me.btnFindId.Name = "btnFindId"
        Me.btnFindId.Size = New System.Drawing.Size(104, 32)
        Me.btnFindId.TabIndex = 1
        Me.btnFindId.Text = "아이디 찾기"
        Me.btnFindId.UseVisualStyleBackColor = True
        '
        'lblFindName
        '
        Me.lblFindName.BackColor = System.Drawing.Color.Transparent
        Me.lblFindName.Location = New System.Drawing.Point(16, 48)
        Me.lblFindName.Name = "lblFindName"
        Me.lblFindName.Size = New System.Drawing.Size(120, 28)
        Me.lblFindName.TabIndex = 2
        Me.lblFindName.Text = "이름"
        Me.lblFindName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtFindName
        '
        Me.txtFindName.Location = New System.Drawing.Point(144, 48)
        Me.txtFindName.MaxLength = 20
        Me.txtFindName.Name = "txtFindName"
        Me.txtFindName.Size = New System.Drawing.Size(240, 28)
        Me.txtFindName.TabIndex = 3
        Me.txtFindName.Text = ""
        '
        'lblFindMobile
        '
        Me.lblFindMobile.BackColor = System.Drawing.Color.Transparent
        Me.lblFindMobile.Location = New System.Drawing.Point(16, 84)
        Me.lblFindMobile.Name = "lblFindMobile"
        Me.lblFindMobile.Size = New System.Drawing.Size(120, 28)
        Me.lblFindMobile.TabIndex = 4
        Me.lblFindMobile.Text = "휴대폰 번호"
        Me.lblFindMobile.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtFindMobile
        '
        Me.txtFindMobile.Location = New System.Drawing.Point(144, 84)
        Me.txtFindMobile.MaxLength = 13
        Me.txtFindMobile.Name = "txtFindMobile"
        Me.txtFindMobile.Size = New System.Drawing.Size(240, 28)
        Me.txtFindMobile.TabIndex = 5
        Me.txtFindMobile.Text = ""
        '
        'lblFoundId
        '
        Me.lblFoundId.BackColor = System.Drawing.Color.Transparent
        Me.lblFoundId.Location = New System.Drawing.Point(16, 120)
        Me.lblFoundId.Name = "lblFoundId"
        Me.lblFoundId.Size = New System.Drawing.Size(120, 28)
        Me.lblFoundId.TabIndex = 6
        Me.lblFoundId.Text = "찾은 아이디"
        Me.lblFoundId.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtFoundId
        '
        Me.txtFoundId.Location = New System.Drawing.Point(144, 120)
        Me.txtFoundId.Name = "txtFoundId"
        Me.txtFoundId.ReadOnly = True
        Me.txtFoundId.Size = New System.Drawing.Size(240, 28)
        Me.txtFoundId.TabIndex = 7
        Me.txtFoundId.Text = ""
        '
        'lblFindPwd
        '
        Me.lblFindPwd.BackColor = System.Drawing.Color.Transparent
        Me.lblFindPwd.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblFindPwd.Location = New System.Drawing.Point(16, 172)
        Me.lblFindPwd.Name = "lblFindPwd"
        Me.lblFindPwd.Size = New System.Drawing.Size(280, 28)
        Me.lblFindPwd.TabIndex = 8
        Me.lblFindPwd.Text = "비밀번호 재설정"
        Me.lblFindPwd.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnPwdReset
        '
        Me.btnPwdReset.Location = New System.Drawing.Point(296, 168)
        Me.btnPwdReset.Name = "btnPwdReset"
        Me.btnPwdReset.Size = New System.Drawing.Size(104, 32)
        Me.btnPwdReset.TabIndex = 9
        Me.btnPwdReset.Text = "비밀번호 변경"
        Me.btnPwdReset.UseVisualStyleBackColor = True
        '
        'lblPwdUserId
        '
        Me.lblPwdUserId.BackColor = System.Drawing.Color.Transparent
        Me.lblPwdUserId.Location = New System.Drawing.Point(16, 204)
        Me.lblPwdUserId.Name = "lblPwdUserId"
        Me.lblPwdUserId.Size = New System.Drawing.Size(120, 28)
        Me.lblPwdUserId.TabIndex = 10
        Me.lblPwdUserId.Text = "아이디"
        Me.lblPwdUserId.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPwdUserId
        '
        Me.txtPwdUserId.Location = New System.Drawing.Point(144, 204)
        Me.txtPwdUserId.MaxLength = 50
        Me.txtPwdUserId.Name = "txtPwdUserId"
        Me.txtPwdUserId.Size = New System.Drawing.Size(240, 28)
        Me.txtPwdUserId.TabIndex = 11
        Me.txtPwdUserId.Text = ""
        '
        'lblPwdName
        '
        Me.lblPwdName.BackColor = System.Drawing.Color.Transparent
        Me.lblPwdName.Location = New System.Drawing.Point(16, 240)
        Me.lblPwdName.Name = "lblPwdName"
        Me.lblPwdName.Size = New System.Drawing.Size(120, 28)
        Me.lblPwdName.TabIndex = 12
        Me.lblPwdName.Text = "이름"
        Me.lblPwdName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPwdName
        '
        Me.txtPwdName.Location = New System.Drawing.Point(144, 240)
        Me.txtPwdName.MaxLength = 20
        Me.txtPwdName.Name = "txtPwdName"
        Me.txtPwdName.Size = New System.Drawing.Size(240, 28)
        Me.txtPwdName.TabIndex = 13
        Me.txtPwdName.Text = ""
        '
        'lblPwdMobile
        '
        Me.lblPwdMobile.BackColor = System.Drawing.Color.Transparent
        Me.lblPwdMobile.Location = New System.Drawing.Point(16, 276)
        Me.lblPwdMobile.Name = "lblPwdMobile"
        Me.lblPwdMobile.Size = New System.Drawing.Size(120, 28)
        Me.lblPwdMobile.TabIndex = 14
        Me.lblPwdMobile.Text = "휴대폰 번호"
        Me.lblPwdMobile.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPwdMobile
        '
        Me.txtPwdMobile.Location = New System.Drawing.Point(144, 276)
        Me.txtPwdMobile.MaxLength = 13
        Me.txtPwdMobile.Name = "txtPwdMobile"
        Me.txtPwdMobile.Size = New System.Drawing.Size(240, 28)
        Me.txtPwdMobile.TabIndex = 15
        Me.txtPwdMobile.Text = ""
        '
        'lblNewPwd
        '
        Me.lblNewPwd.BackColor = System.Drawing.Color.Transparent
        Me.lblNewPwd.Location = New System.Drawing.Point(16, 312)
        Me.lblNewPwd.Name = "lblNewPwd"
        Me.lblNewPwd.Size = New System.Drawing.Size(120, 28)
        Me.lblNewPwd.TabIndex = 16
        Me.lblNewPwd.Text = "새 비밀번호"
        Me.lblNewPwd.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtNewPwd
        '
        Me.txtNewPwd.Location = New System.Drawing.Point(144, 312)
        Me.txtNewPwd.MaxLength = 30
        Me.txtNewPwd.Name = "txtNewPwd"
        Me.txtNewPwd.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtNewPwd.Size = New System.Drawing.Size(240, 28)
        Me.txtNewPwd.TabIndex = 17
        Me.txtNewPwd.Text = ""
        '
        'lblNewPwd2
        '
        Me.lblNewPwd2.BackColor = System.Drawing.Color.Transparent
        Me.lblNewPwd2.Location = New System.Drawing.Point(16, 348)
        Me.lblNewPwd2.Name = "lblNewPwd2"
        Me.lblNewPwd2.Size = New System.Drawing.Size(120, 28)
        Me.lblNewPwd2.TabIndex = 18
        Me.lblNewPwd2.Text = "비밀번호 확인"
        Me.lblNewPwd2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtNewPwd2
        '
        Me.txtNewPwd2.Location = New System.Drawing.Point(144, 348)
        Me.txtNewPwd2.MaxLength = 30
        Me.txtNewPwd2.Name = "txtNewPwd2"
        Me.txtNewPwd2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtNewPwd2.Size = New System.Drawing.Size(240, 28)
        Me.txtNewPwd2.TabIndex = 19
        Me.txtNewPwd2.Text = ""
        '
        'frmUserIdPwdFind
        '
        Me.ClientSize = New System.Drawing.Size(432, 448)
        Me.Name = "frmUserIdPwdFind"
        Me.Text = "아이디·비밀번호 찾기"
        Me.pnlMain.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblFindId As System.Windows.Forms.Label
    Friend WithEvents btnFindId As RiverControl.RiverButton
    Friend WithEvents lblFindName As System.Windows.Forms.Label
    Friend WithEvents txtFindName As RiverControl.RiverTextBox
    Friend WithEvents lblFindMobile As System.Windows.Forms.Label
    Friend WithEvents txtFindMobile As RiverControl.RiverTextBox
    Friend WithEvents lblFoundId As System.Windows.Forms.Label
    Friend WithEvents txtFoundId As RiverControl.RiverTextBox
    Friend WithEvents lblFindPwd As System.Windows.Forms.Label
    Friend WithEvents btnPwdReset As RiverControl.RiverButton
    Friend WithEvents lblPwdUserId As System.Windows.Forms.Label
    Friend WithEvents txtPwdUserId As RiverControl.RiverTextBox
    Friend WithEvents lblPwdName As System.Windows.Forms.Label
    Friend WithEvents txtPwdName As RiverControl.RiverTextBox
    Friend WithEvents lblPwdMobile As System.Windows.Forms.Label
    Friend WithEvents txtPwdMobile As RiverControl.RiverTextBox
    Friend WithEvents lblNewPwd As System.Windows.Forms.Label
    Friend WithEvents txtNewPwd As RiverControl.RiverTextBox
    Friend WithEvents lblNewPwd2 As System.Windows.Forms.Label
    Friend WithEvents txtNewPwd2 As RiverControl.RiverTextBox
End Class
