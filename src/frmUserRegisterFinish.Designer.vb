<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmUserRegisterFinish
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
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.lblUserName = New System.Windows.Forms.Label()
        Me.txtUserName = New RiverControl.RiverTextBox()
        Me.lblCompanyTitle = New System.Windows.Forms.Label()
        Me.txtCompanyTitle = New RiverControl.RiverTextBox()
        Me.lblUserId = New System.Windows.Forms.Label()
        Me.txtUserId = New RiverControl.RiverTextBox()
        Me.lblInfo = New System.Windows.Forms.Label()
        Me.pnlMain.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(320, 248)
        Me.btnCancel.Text = "확인"
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(208, 248)
        Me.btnOk.Visible = False
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.lblTitle)
        Me.pnlMain.Controls.Add(Me.lblUserName)
        Me.pnlMain.Controls.Add(Me.txtUserName)
        Me.pnlMain.Controls.Add(Me.lblCompanyTitle)
        Me.pnlMain.Controls.Add(Me.txtCompanyTitle)
        Me.pnlMain.Controls.Add(Me.lblUserId)
        Me.pnlMain.Controls.Add(Me.txtUserId)
        Me.pnlMain.Controls.Add(Me.lblInfo)
        Me.pnlMain.Size = New System.Drawing.Size(416, 232)
        '
        'lblTitle
        '
        Me.lblTitle.BackColor = System.Drawing.Color.Transparent
        Me.lblTitle.Font = New System.Drawing.Font("맑은 고딕", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(16, 16)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(384, 32)
        Me.lblTitle.TabIndex = 0
        Me.lblTitle.Text = "회원 가입이 완료되었습니다."
        Me.lblTitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.txtUserName.Name = "txtUserName"
        Me.txtUserName.ReadOnly = True
        Me.txtUserName.Size = New System.Drawing.Size(240, 28)
        Me.txtUserName.TabIndex = 2
        Me.txtUserName.Text = ""
        '
        'lblCompanyTitle
        '
        Me.lblCompanyTitle.BackColor = System.Drawing.Color.Transparent
        Me.lblCompanyTitle.Location = New System.Drawing.Point(16, 100)
        Me.lblCompanyTitle.Name = "lblCompanyTitle"
        Me.lblCompanyTitle.Size = New System.Drawing.Size(120, 28)
        Me.lblCompanyTitle.TabIndex = 3
        Me.lblCompanyTitle.Text = "매장명"
        Me.lblCompanyTitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtCompanyTitle
        '
        Me.txtCompanyTitle.Location = New System.Drawing.Point(144, 100)
        Me.txtCompanyTitle.Name = "txtCompanyTitle"
        Me.txtCompanyTitle.ReadOnly = True
        Me.txtCompanyTitle.Size = New System.Drawing.Size(240, 28)
        Me.txtCompanyTitle.TabIndex = 4
        Me.txtCompanyTitle.Text = ""
        '
        'lblUserId
        '
        Me.lblUserId.BackColor = System.Drawing.Color.Transparent
        Me.lblUserId.Location = New System.Drawing.Point(16, 136)
        Me.lblUserId.Name = "lblUserId"
        Me.lblUserId.Size = New System.Drawing.Size(120, 28)
        Me.lblUserId.TabIndex = 5
        Me.lblUserId.Text = "아이디"
        Me.lblUserId.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtUserId
        '
        Me.txtUserId.Location = New System.Drawing.Point(144, 136)
        Me.txtUserId.Name = "txtUserId"
        Me.txtUserId.ReadOnly = True
        Me.txtUserId.Size = New System.Drawing.Size(240, 28)
        Me.txtUserId.TabIndex = 6
        Me.txtUserId.Text = ""
        '
        'lblInfo
        '
        Me.lblInfo.BackColor = System.Drawing.Color.Transparent
        Me.lblInfo.ForeColor = System.Drawing.Color.Gray
        Me.lblInfo.Location = New System.Drawing.Point(16, 176)
        Me.lblInfo.Name = "lblInfo"
        Me.lblInfo.Size = New System.Drawing.Size(384, 40)
        Me.lblInfo.TabIndex = 7
        Me.lblInfo.Text = "가입하신 아이디로 로그인하여 서비스를 이용하여 주세요."
        Me.lblInfo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmUserRegisterFinish
        '
        Me.ClientSize = New System.Drawing.Size(432, 288)
        Me.Name = "frmUserRegisterFinish"
        Me.Text = "회원 가입 완료"
        Me.pnlMain.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents lblUserName As System.Windows.Forms.Label
    Friend WithEvents txtUserName As RiverControl.RiverTextBox
    Friend WithEvents lblCompanyTitle As System.Windows.Forms.Label
    Friend WithEvents txtCompanyTitle As RiverControl.RiverTextBox
    Friend WithEvents lblUserId As System.Windows.Forms.Label
    Friend WithEvents txtUserId As RiverControl.RiverTextBox
    Friend WithEvents lblInfo As System.Windows.Forms.Label
End Class
