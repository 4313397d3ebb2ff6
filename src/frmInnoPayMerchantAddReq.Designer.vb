<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmInnoPayMerchantAddReq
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
        Me.lblMid = New System.Windows.Forms.Label()
        Me.txtMid = New RiverControl.RiverTextBox()
        Me.lblCompanyTitle = New System.Windows.Forms.Label()
        Me.txtCompanyTitle = New RiverControl.RiverTextBox()
        Me.lblBusinessNum1 = New System.Windows.Forms.Label()
        Me.txtBusinessNum1 = New RiverControl.RiverTextBox()
        Me.txtBusinessNum2 = New RiverControl.RiverTextBox()
        Me.txtBusinessNum3 = New RiverControl.RiverTextBox()
        Me.lblUserName = New System.Windows.Forms.Label()
        Me.txtUserName = New RiverControl.RiverTextBox()
        Me.lblUserMobile = New System.Windows.Forms.Label()
        Me.txtUserMobile = New RiverControl.RiverTextBox()
        Me.pnlMain.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(320, 268)
        Me.btnCancel.Text = "취소"
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(208, 268)
        Me.btnOk.Text = "요청"
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.lblInfo)
        Me.pnlMain.Controls.Add(Me.lblMid)
        Me.pnlMain.Controls.Add(Me.txtMid)
        Me.pnlMain.Controls.Add(Me.lblCompanyTitle)
        Me.pnlMain.Controls.Add(Me.txtCompanyTitle)
        Me.pnlMain.Controls.Add(Me.lblBusinessNum1)
        Me.pnlMain.Controls.Add(Me.txtBusinessNum1)
        Me.pnlMain.Controls.Add(Me.txtBusinessNum2)
        Me.pnlMain.Controls.Add(Me.txtBusinessNum3)
        Me.pnlMain.Controls.Add(Me.lblUserName)
        Me.pnlMain.Controls.Add(Me.txtUserName)
        Me.pnlMain.Controls.Add(Me.lblUserMobile)
        Me.pnlMain.Controls.Add(Me.txtUserMobile)
        Me.pnlMain.Size = New System.Drawing.Size(416, 252)
        '
        'lblInfo
        '
        Me.lblInfo.BackColor = System.Drawing.Color.Transparent
        Me.lblInfo.ForeColor = System.Drawing.Color.Gray
        Me.lblInfo.Location = New System.Drawing.Point(16, 16)
        Me.lblInfo.Name = "lblInfo"
        Me.lblInfo.Size = New System.Drawing.Size(384, 40)
        Me.lblInfo.TabIndex = 0
        Me.lblInfo.Text = "이미 가맹하신 이노페이 상점 정보를 입력하여 주세요. 확인 후 연동해 드립니다."
        Me.lblInfo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMid
        '
        Me.lblMid.BackColor = System.Drawing.Color.Transparent
        Me.lblMid.Location = New System.Drawing.Point(16, 64)
        Me.lblMid.Name = "lblMid"
        Me.lblMid.Size = New System.Drawing.Size(120, 28)
        Me.lblMid.TabIndex = 1
        Me.lblMid.Text = "상점 ID (MID)"
        Me.lblMid.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMid
        '
        Me.txtMid.Location = New System.Drawing.Point(144, 64)
        Me.txtMid.MaxLength = 20
        Me.txtMid.Name = "txtMid"
        Me.txtMid.Size = New System.Drawing.Size(240, 28)
        Me.txtMid.TabIndex = 2
        Me.txtMid.Text = ""
        '
        'lblCompanyTitle
        '
        Me.lblCompanyTitle.BackColor = System.Drawing.Color.Transparent
        Me.lblCompanyTitle.Location = New System.Drawing.Point(16, 100)
        Me.lblCompanyTitle.Name = "lblCompanyTitle"
        Me.lblCompanyTitle.Size = New System.Drawing.Size(120, 28)
        Me.lblCompanyTitle.TabIndex = 3
        Me.lblCompanyTitle.Text = "상호"
        Me.lblCompanyTitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtCompanyTitle
        '
        Me.txtCompanyTitle.Location = New System.Drawing.Point(144, 100)
        Me.txtCompanyTitle.MaxLength = 50
        Me.txtCompanyTitle.Name = "txtCompanyTitle"
        Me.txtCompanyTitle.Size = New System.Drawing.Size(240, 28)
        Me.txtCompanyTitle.TabIndex = 4
        Me.txtCompanyTitle.Text = ""
        '
        'lblBusinessNum1
        '
        Me.lblBusinessNum1.BackColor = System.Drawing.Color.Transparent
        Me.lblBusinessNum1.Location = New System.Drawing.Point(16, 136)
        Me.lblBusinessNum1.Name = "lblBusinessNum1"
        Me.lblBusinessNum1.Size = New System.Drawing.Size(120, 28)
        Me.lblBusinessNum1.TabIndex = 5
        Me.lblBusinessNum1.Text = "사업자번호"
        Me.lblBusinessNum1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtBusinessNum1
        '
        Me.txtBusinessNum1.Location = New System.Drawing.Point(144, 136)
        Me.txtBusinessNum1.MaxLength = 3
        Me.txtBusinessNum1.Name = "txtBusinessNum1"
        Me.txtBusinessNum1.Size = New System.Drawing.Size(48, 28)
        Me.txtBusinessNum1.TabIndex = 6
        Me.txtBusinessNum1.Text = ""
        '
        'txtBusinessNum2
        '
        Me.txtBusinessNum2.Location = New System.Drawing.Point(200, 136)
        Me.txtBusinessNum2.MaxLength = 2
        Me.txtBusinessNum2.Name = "txtBusinessNum2"
        Me.txtBusinessNum2.Size = New System.Drawing.Size(40, 28)
        Me.txtBusinessNum2.TabIndex = 7
        Me.txtBusinessNum2.Text = ""
        '
        'txtBusinessNum3
        '
        Me.txtBusinessNum3.Location = New System.Drawing.Point(248, 136)
        Me.txtBusinessNum3.MaxLength = 5
        Me.txtBusinessNum3.Name = "txtBusinessNum3"
        Me.txtBusinessNum3.Size = New System.Drawing.Size(72, 28)
        Me.txtBusinessNum3.TabIndex = 8
        Me.txtBusinessNum3.Text = ""
        '
        'lblUserName
        '
        Me.lblUserName.BackColor = System.Drawing.Color.Transparent
        Me.lblUserName.Location = New System.Drawing.Point(16, 172)
        Me.lblUserName.Name = "lblUserName"
        Me.lblUserName.Size = New System.Drawing.Size(120, 28)
        Me.lblUserName.TabIndex = 9
        Me.lblUserName.Text = "담당자"
        Me.lblUserName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtUserName
        '
        Me.txtUserName.Location = New System.Drawing.Point(144, 172)
        Me.txtUserName.MaxLength = 20
        Me.txtUserName.Name = "txtUserName"
        Me.txtUserName.Size = New System.Drawing.Size(240, 28)
        Me.txtUserName.TabIndex = 10
        Me.txtUserName.Text = ""
        '
        'lblUserMobile
        '
        Me.lblUserMobile.BackColor = System.Drawing.Color.Transparent
        Me.lblUserMobile.Location = New System.Drawing.Point(16, 208)
        Me.lblUserMobile.Name = "lblUserMobile"
        Me.lblUserMobile.Size = New System.Drawing.Size(120, 28)
        Me.lblUserMobile.TabIndex = 11
        Me.lblUserMobile.Text = "연락처"
        Me.lblUserMobile.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtUserMobile
        '
        Me.txtUserMobile.Location = New System.Drawing.Point(144, 208)
        Me.txtUserMobile.MaxLength = 13
        Me.txtUserMobile.Name = "txtUserMobile"
        Me.txtUserMobile.Size = New System.Drawing.Size(240, 28)
        Me.txtUserMobile.TabIndex = 12
        Me.txtUserMobile.Text = ""
        '
        'frmInnoPayMerchantAddReq
        '
        Me.ClientSize = New System.Drawing.Size(432, 308)
        Me.Name = "frmInnoPayMerchantAddReq"
        Me.Text = "이노페이 가맹점 등록 요청"
        Me.pnlMain.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblInfo As System.Windows.Forms.Label
    Friend WithEvents lblMid As System.Windows.Forms.Label
    Friend WithEvents txtMid As RiverControl.RiverTextBox
    Friend WithEvents lblCompanyTitle As System.Windows.Forms.Label
    Friend WithEvents txtCompanyTitle As RiverControl.RiverTextBox
    Friend WithEvents lblBusinessNum1 As System.Windows.Forms.Label
    Friend WithEvents txtBusinessNum1 As RiverControl.RiverTextBox
    Friend WithEvents txtBusinessNum2 As RiverControl.RiverTextBox
    Friend WithEvents txtBusinessNum3 As RiverControl.RiverTextBox
    Friend WithEvents lblUserName As System.Windows.Forms.Label
    Friend WithEvents txtUserName As RiverControl.RiverTextBox
    Friend WithEvents lblUserMobile As System.Windows.Forms.Label
    Friend WithEvents txtUserMobile As RiverControl.RiverTextBox
End Class
