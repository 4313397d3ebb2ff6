<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMemberAlertSms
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
        Me.lblPhoneNumber = New System.Windows.Forms.Label()
        Me.txtPhoneNumber = New System.Windows.Forms.Label()
        Me.lblMemberName = New System.Windows.Forms.Label()
        Me.txtMemberName = New System.Windows.Forms.Label()
        Me.lblReceiveDate = New System.Windows.Forms.Label()
        Me.txtReceiveDate = New System.Windows.Forms.Label()
        Me.txtMessage = New RiverControl.RiverTextBox()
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
        Me.lblFormTitle.Text = "문자 수신 알림"
        Me.lblFormTitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFormTitle.Name = "lblFormTitle"
        '
        'lblPhoneNumber
        '
        Me.lblPhoneNumber.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblPhoneNumber.ForeColor = System.Drawing.Color.DimGray
        Me.lblPhoneNumber.Location = New System.Drawing.Point(16, 44)
        Me.lblPhoneNumber.Size = New System.Drawing.Size(104, 24)
        Me.lblPhoneNumber.Text = "보낸 번호"
        Me.lblPhoneNumber.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPhoneNumber.Name = "lblPhoneNumber"
        '
        'txtPhoneNumber
        '
        Me.txtPhoneNumber.BackColor = System.Drawing.Color.White
        Me.txtPhoneNumber.ForeColor = System.Drawing.Color.Black
        Me.txtPhoneNumber.Location = New System.Drawing.Point(128, 44)
        Me.txtPhoneNumber.Size = New System.Drawing.Size(456, 24)
        Me.txtPhoneNumber.Text = ""
        Me.txtPhoneNumber.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtPhoneNumber.Name = "txtPhoneNumber"
        '
        'lblMemberName
        '
        Me.lblMemberName.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblMemberName.ForeColor = System.Drawing.Color.DimGray
        Me.lblMemberName.Location = New System.Drawing.Point(16, 74)
        Me.lblMemberName.Size = New System.Drawing.Size(104, 24)
        Me.lblMemberName.Text = "회원"
        Me.lblMemberName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMemberName.Name = "lblMemberName"
        '
        'txtMemberName
        '
        Me.txtMemberName.BackColor = System.Drawing.Color.White
        Me.txtMemberName.ForeColor = System.Drawing.Color.Black
        Me.txtMemberName.Location = New System.Drawing.Point(128, 74)
        Me.txtMemberName.Size = New System.Drawing.Size(456, 24)
        Me.txtMemberName.Text = ""
        Me.txtMemberName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtMemberName.Name = "txtMemberName"
        '
        'lblReceiveDate
        '
        Me.lblReceiveDate.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblReceiveDate.ForeColor = System.Drawing.Color.DimGray
        Me.lblReceiveDate.Location = New System.Drawing.Point(16, 104)
        Me.lblReceiveDate.Size = New System.Drawing.Size(104, 24)
        Me.lblReceiveDate.Text = "수신 일시"
        Me.lblReceiveDate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblReceiveDate.Name = "lblReceiveDate"
        '
        'txtReceiveDate
        '
        Me.txtReceiveDate.BackColor = System.Drawing.Color.White
        Me.txtReceiveDate.ForeColor = System.Drawing.Color.Black
        Me.txtReceiveDate.Location = New System.Drawing.Point(128, 104)
        Me.txtReceiveDate.Size = New System.Drawing.Size(456, 24)
        Me.txtReceiveDate.Text = ""
        Me.txtReceiveDate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtReceiveDate.Name = "txtReceiveDate"
        '
        'txtMessage
        '
        Me.txtMessage.Location = New System.Drawing.Point(16, 134)
        Me.txtMessage.Size = New System.Drawing.Size(568, 120)
        Me.txtMessage.Multiline = True
        Me.txtMessage.ReadOnly = True
        Me.txtMessage.BackColor = System.Drawing.Color.White
        Me.txtMessage.Name = "txtMessage"
        Me.txtMessage.TabIndex = 0
        '
        'btnMemberInfo
        '
        Me.btnMemberInfo.Location = New System.Drawing.Point(16, 308)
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
        'frmMemberAlertSms
        '
        Me.Controls.Add(Me.ProgressBar)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnPin)
        Me.Controls.Add(Me.btnMemberInfo)
        Me.Controls.Add(Me.txtMessage)
        Me.Controls.Add(Me.txtReceiveDate)
        Me.Controls.Add(Me.lblReceiveDate)
        Me.Controls.Add(Me.txtMemberName)
        Me.Controls.Add(Me.lblMemberName)
        Me.Controls.Add(Me.txtPhoneNumber)
        Me.Controls.Add(Me.lblPhoneNumber)
        Me.Controls.Add(Me.lblFormTitle)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(600, 380)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.TopMost = True
        Me.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.Name = "frmMemberAlertSms"
        Me.Text = "문자 수신 알림"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents lblFormTitle As System.Windows.Forms.Label
    Friend WithEvents lblPhoneNumber As System.Windows.Forms.Label
    Friend WithEvents txtPhoneNumber As System.Windows.Forms.Label
    Friend WithEvents lblMemberName As System.Windows.Forms.Label
    Friend WithEvents txtMemberName As System.Windows.Forms.Label
    Friend WithEvents lblReceiveDate As System.Windows.Forms.Label
    Friend WithEvents txtReceiveDate As System.Windows.Forms.Label
    Friend WithEvents txtMessage As RiverControl.RiverTextBox
    Friend WithEvents btnMemberInfo As RiverControl.RiverButton
    Friend WithEvents btnPin As RiverControl.RiverButton
    Friend WithEvents btnClose As RiverControl.RiverButton
    Friend WithEvents ProgressBar As System.Windows.Forms.ProgressBar
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
End Class
