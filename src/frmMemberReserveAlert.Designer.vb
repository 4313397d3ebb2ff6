<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMemberReserveAlert
    Inherits System.Windows.Forms.Form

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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.lblFormTitle = New System.Windows.Forms.Label()
        Me.lblMemberName = New System.Windows.Forms.Label()
        Me.txtMemberName = New System.Windows.Forms.Label()
        Me.lblMemberMobile = New System.Windows.Forms.Label()
        Me.txtMemberMobile = New System.Windows.Forms.Label()
        Me.lblReserveDate = New System.Windows.Forms.Label()
        Me.txtReserveDate = New System.Windows.Forms.Label()
        Me.lblReserveRoom = New System.Windows.Forms.Label()
        Me.txtReserveRoom = New System.Windows.Forms.Label()
        Me.lblReserveUser = New System.Windows.Forms.Label()
        Me.txtReserveUser = New System.Windows.Forms.Label()
        Me.lblReserveProduct = New System.Windows.Forms.Label()
        Me.txtReserveProduct = New System.Windows.Forms.Label()
        Me.btnReserveView = New RiverControl.RiverButton()
        Me.btnMemberInfo = New RiverControl.RiverButton()
        Me.btnPin = New RiverControl.RiverButton()
        Me.btnClose = New RiverControl.RiverButton()
        Me.ProgressBar = New System.Windows.Forms.ProgressBar()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'lblFormTitle
        '
        Me.lblFormTitle.BackColor = System.Drawing.Color.SteelBlue
        Me.lblFormTitle.ForeColor = System.Drawing.Color.White
        Me.lblFormTitle.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.lblFormTitle.Location = New System.Drawing.Point(0, 0)
        Me.lblFormTitle.Size = New System.Drawing.Size(600, 32)
        Me.lblFormTitle.Text = "예약 알림"
        Me.lblFormTitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFormTitle.Name = "lblFormTitle"
        '
        'lblMemberName
        '
        Me.lblMemberName.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblMemberName.ForeColor = System.Drawing.Color.DimGray
        Me.lblMemberName.Location = New System.Drawing.Point(16, 44)
        Me.lblMemberName.Size = New System.Drawing.Size(104, 24)
        Me.lblMemberName.Text = "회원"
        Me.lblMemberName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMemberName.Name = "lblMemberName"
        '
        'txtMemberName
        '
        Me.txtMemberName.BackColor = System.Drawing.Color.White
        Me.txtMemberName.ForeColor = System.Drawing.Color.Black
        Me.txtMemberName.Location = New System.Drawing.Point(128, 44)
        Me.txtMemberName.Size = New System.Drawing.Size(456, 24)
        Me.txtMemberName.Text = ""
        Me.txtMemberName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtMemberName.Name = "txtMemberName"
        '
        'lblMemberMobile
        '
        Me.lblMemberMobile.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblMemberMobile.ForeColor = System.Drawing.Color.DimGray
        Me.lblMemberMobile.Location = New System.Drawing.Point(16, 74)
        Me.lblMemberMobile.Size = New System.Drawing.Size(104, 24)
        Me.lblMemberMobile.Text = "휴대폰"
        Me.lblMemberMobile.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMemberMobile.Name = "lblMemberMobile"
        '
        'txtMemberMobile
        '
        Me.txtMemberMobile.BackColor = System.Drawing.Color.White
        Me.txtMemberMobile.ForeColor = System.Drawing.Color.Black
        Me.txtMemberMobile.Location = New System.Drawing.Point(128, 74)
        Me.txtMemberMobile.Size = New System.Drawing.Size(456, 24)
        Me.txtMemberMobile.Text = ""
        Me.txtMemberMobile.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtMemberMobile.Name = "txtMemberMobile"
        '
        'lblReserveDate
        '
        Me.lblReserveDate.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblReserveDate.ForeColor = System.Drawing.Color.DimGray
        Me.lblReserveDate.Location = New System.Drawing.Point(16, 104)
        Me.lblReserveDate.Size = New System.Drawing.Size(104, 24)
        Me.lblReserveDate.Text = "예약 일시"
        Me.lblReserveDate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblReserveDate.Name = "lblReserveDate"
        '
        'txtReserveDate
        '
        Me.txtReserveDate.BackColor = System.Drawing.Color.White
        Me.txtReserveDate.ForeColor = System.Drawing.Color.Black
        Me.txtReserveDate.Location = New System.Drawing.Point(128, 104)
        Me.txtReserveDate.Size = New System.Drawing.Size(456, 24)
        Me.txtReserveDate.Text = ""
        Me.txtReserveDate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtReserveDate.Name = "txtReserveDate"
        '
        'lblReserveRoom
        '
        Me.lblReserveRoom.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblReserveRoom.ForeColor = System.Drawing.Color.DimGray
        Me.lblReserveRoom.Location = New System.Drawing.Point(16, 134)
        Me.lblReserveRoom.Size = New System.Drawing.Size(104, 24)
        Me.lblReserveRoom.Text = "예약실"
        Me.lblReserveRoom.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblReserveRoom.Name = "lblReserveRoom"
        '
        'txtReserveRoom
        '
        Me.txtReserveRoom.BackColor = System.Drawing.Color.White
        Me.txtReserveRoom.ForeColor = System.Drawing.Color.Black
        Me.txtReserveRoom.Location = New System.Drawing.Point(128, 134)
        Me.txtReserveRoom.Size = New System.Drawing.Size(456, 24)
        Me.txtReserveRoom.Text = ""
        Me.txtReserveRoom.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtReserveRoom.Name = "txtReserveRoom"
        '
        'lblReserveUser
        '
        Me.lblReserveUser.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblReserveUser.ForeColor = System.Drawing.Color.DimGray
        Me.lblReserveUser.Location = New System.Drawing.Point(16, 164)
        Me.lblReserveUser.Size = New System.Drawing.Size(104, 24)
        Me.lblReserveUser.Text = "담당자"
        Me.lblReserveUser.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblReserveUser.Name = "lblReserveUser"
        '
        'txtReserveUser
        '
        Me.txtReserveUser.BackColor = System.Drawing.Color.White
        Me.txtReserveUser.ForeColor = System.Drawing.Color.Black
        Me.txtReserveUser.Location = New System.Drawing.Point(128, 164)
        Me.txtReserveUser.Size = New System.Drawing.Size(456, 24)
        Me.txtReserveUser.Text = ""
        Me.txtReserveUser.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtReserveUser.Name = "txtReserveUser"
        '
        'lblReserveProduct
        '
        Me.lblReserveProduct.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblReserveProduct.ForeColor = System.Drawing.Color.DimGray
        Me.lblReserveProduct.Location = New System.Drawing.Point(16, 194)
        Me.lblReserveProduct.Size = New System.Drawing.Size(104, 48)
        Me.lblReserveProduct.Text = "예약 내용"
        Me.lblReserveProduct.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblReserveProduct.Name = "lblReserveProduct"
        '
        'txtReserveProduct
        '
        Me.txtReserveProduct.BackColor = System.Drawing.Color.White
        Me.txtReserveProduct.ForeColor = System.Drawing.Color.Black
        Me.txtReserveProduct.Location = New System.Drawing.Point(128, 194)
        Me.txtReserveProduct.Size = New System.Drawing.Size(456, 48)
        Me.txtReserveProduct.Text = ""
        Me.txtReserveProduct.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtReserveProduct.Name = "txtReserveProduct"
        '
        'btnReserveView
        '
        Me.btnReserveView.Location = New System.Drawing.Point(16, 308)
        Me.btnReserveView.Size = New System.Drawing.Size(112, 32)
        Me.btnReserveView.Text = "예약 보기"
        Me.btnReserveView.Name = "btnReserveView"
        Me.btnReserveView.TabIndex = 0
        '
        'btnMemberInfo
        '
        Me.btnMemberInfo.Location = New System.Drawing.Point(136, 308)
        Me.btnMemberInfo.Size = New System.Drawing.Size(112, 32)
        Me.btnMemberInfo.Text = "회원 정보"
        Me.btnMemberInfo.Name = "btnMemberInfo"
        Me.btnMemberInfo.TabIndex = 1
        '
        'btnPin
        '
        Me.btnPin.Location = New System.Drawing.Point(360, 308)
        Me.btnPin.Size = New System.Drawing.Size(104, 32)
        Me.btnPin.Text = "고정"
        Me.btnPin.Name = "btnPin"
        Me.btnPin.TabIndex = 2
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(472, 308)
        Me.btnClose.Size = New System.Drawing.Size(112, 32)
        Me.btnClose.Text = "닫기"
        Me.btnClose.Name = "btnClose"
        Me.btnClose.TabIndex = 3
        '
        'ProgressBar
        '
        Me.ProgressBar.Location = New System.Drawing.Point(0, 372)
        Me.ProgressBar.Size = New System.Drawing.Size(600, 8)
        Me.ProgressBar.Name = "ProgressBar"
        Me.ProgressBar.TabIndex = 4
        '
        'Timer1
        '
        '
        'frmMemberReserveAlert
        '
        Me.Controls.Add(Me.ProgressBar)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnPin)
        Me.Controls.Add(Me.btnMemberInfo)
        Me.Controls.Add(Me.btnReserveView)
        Me.Controls.Add(Me.txtReserveProduct)
        Me.Controls.Add(Me.lblReserveProduct)
        Me.Controls.Add(Me.txtReserveUser)
        Me.Controls.Add(Me.lblReserveUser)
        Me.Controls.Add(Me.txtReserveRoom)
        Me.Controls.Add(Me.lblReserveRoom)
        Me.Controls.Add(Me.txtReserveDate)
        Me.Controls.Add(Me.lblReserveDate)
        Me.Controls.Add(Me.txtMemberMobile)
        Me.Controls.Add(Me.lblMemberMobile)
        Me.Controls.Add(Me.txtMemberName)
        Me.Controls.Add(Me.lblMemberName)
        Me.Controls.Add(Me.lblFormTitle)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(600, 380)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.TopMost = True
        Me.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.Name = "frmMemberReserveAlert"
        Me.Text = "예약 알림"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents lblFormTitle As System.Windows.Forms.Label
    Friend WithEvents lblMemberName As System.Windows.Forms.Label
    Friend WithEvents txtMemberName As System.Windows.Forms.Label
    Friend WithEvents lblMemberMobile As System.Windows.Forms.Label
    Friend WithEvents txtMemberMobile As System.Windows.Forms.Label
    Friend WithEvents lblReserveDate As System.Windows.Forms.Label
    Friend WithEvents txtReserveDate As System.Windows.Forms.Label
    Friend WithEvents lblReserveRoom As System.Windows.Forms.Label
    Friend WithEvents txtReserveRoom As System.Windows.Forms.Label
    Friend WithEvents lblReserveUser As System.Windows.Forms.Label
    Friend WithEvents txtReserveUser As System.Windows.Forms.Label
    Friend WithEvents lblReserveProduct As System.Windows.Forms.Label
    Friend WithEvents txtReserveProduct As System.Windows.Forms.Label
    Friend WithEvents btnReserveView As RiverControl.RiverButton
    Friend WithEvents btnMemberInfo As RiverControl.RiverButton
    Friend WithEvents btnPin As RiverControl.RiverButton
    Friend WithEvents btnClose As RiverControl.RiverButton
    Friend WithEvents ProgressBar As System.Windows.Forms.ProgressBar
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
End Class
