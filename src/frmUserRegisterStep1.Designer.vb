<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmUserRegisterStep1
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
        Me.lblUserName = New System.Windows.Forms.Label()
        Me.txtUserName = New RiverControl.RiverTextBox()
        Me.lblUserMobile = New System.Windows.Forms.Label()
        Me.txtUserMobile = New RiverControl.RiverTextBox()
        Me.pnlMain.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(320, 160)
        Me.btnCancel.Text = "취소"
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(208, 160)
        Me.btnOk.Text = "다음"
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.lblInfo)
        Me.pnlMain.Controls.Add(Me.lblUserName)
        Me.pnlMain.Controls.Add(Me.txtUserName)
        Me.pnlMain.Controls.Add(Me.lblUserMobile)
        Me.pnlMain.Controls.Add(Me.txtUserMobile)
        Me.pnlMain.Size = New System.Drawing.Size(416, 144)
        '
        'lblInfo
        '
        Me.lblInfo.BackColor = System.Drawing.Color.Transparent
        Me.lblInfo.ForeColor = System.Drawing.Color.Gray
        Me.lblInfo.Location = New System.Drawing.Point(16, 16)
        Me.lblInfo.Name = "lblInfo"
        Me.lblInfo.Size = New System.Drawing.Size(384, 40)
        Me.lblInfo.TabIndex = 0
        Me.lblInfo.Text = "서비스를 이용하실 분의 이름과 휴대폰 번호를 입력하여 주세요."
        Me.lblInfo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblUserName
        '
        Me.lblUserName.BackColor = System.Drawing.Color.Transparent
        Me.lblUserName.Location = New System.Drawing.Point(16, 64)
        Me.lblUserName.Name = "lblUserName"
        Me.lblUserName.Size = New System.Drawing.Size(120, 28)
        Me.lblUserName.TabIndex = 1
        Me.lblUserName.Text = "이름"
        Me.lblUserName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtUserName
        '
        Me.txtUserName.Location = New System.Drawing.Point(144, 64)
        Me.txtUserName.MaxLength = 20
        Me.txtUserName.Name = "txtUserName"
        Me.txtUserName.Size = New System.Drawing.Size(240, 28)
        Me.txtUserName.TabIndex = 2
        Me.txtUserName.Text = ""
        '
        'lblUserMobile
        '
        Me.lblUserMobile.BackColor = System.Drawing.Color.Transparent
        Me.lblUserMobile.Location = New System.Drawing.Point(16, 100)
        Me.lblUserMobile.Name = "lblUserMobile"
        Me.lblUserMobile.Size = New System.Drawing.Size(120, 28)
        Me.lblUserMobile.TabIndex = 3
        Me.lblUserMobile.Text = "휴대폰 번호"
        Me.lblUserMobile.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtUserMobile
        '
        Me.txtUserMobile.Location = New System.Drawing.Point(144, 100)
        Me.txtUserMobile.MaxLength = 13
        Me.txtUserMobile.Name = "txtUserMobile"
        Me.txtUserMobile.Size = New System.Drawing.Size(240, 28)
        Me.txtUserMobile.TabIndex = 4
        Me.txtUserMobile.Text = ""
        '
        'frmUserRegisterStep1
        '
        Me.ClientSize = New System.Drawing.Size(432, 200)
        Me.Name = "frmUserRegisterStep1"
        Me.Text = "회원 가입 (1/3) - 본인 정보"
        Me.pnlMain.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblInfo As System.Windows.Forms.Label
    Friend WithEvents lblUserName As System.Windows.Forms.Label
    Friend WithEvents txtUserName As RiverControl.RiverTextBox
    Friend WithEvents lblUserMobile As System.Windows.Forms.Label
    Friend WithEvents txtUserMobile As RiverControl.RiverTextBox
End Class
