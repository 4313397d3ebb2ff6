<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMemberAlertNew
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
        Me.lblCallDiv = New System.Windows.Forms.Label()
        Me.txtCallDiv = New System.Windows.Forms.Label()
        Me.lblPhoneNumber = New System.Windows.Forms.Label()
        Me.txtPhoneNumber = New System.Windows.Forms.Label()
        Me.lblMemberName = New System.Windows.Forms.Label()
        Me.txtMemberName = New System.Windows.Forms.Label()
        Me.lblMemberGroup = New System.Windows.Forms.Label()
        Me.txtMemberGroup = New System.Windows.Forms.Label()
        Me.lblNotice = New System.Windows.Forms.Label()
        Me.txtNotice = New System.Windows.Forms.Label()
        Me.btnMemberInfo = New RiverControl.RiverButton()
        Me.btnCounselAdd = New RiverControl.RiverButton()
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
        Me.lblFormTitle.Text = "전화 알림"
        Me.lblFormTitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFormTitle.Name = "lblFormTitle"
        '
        'lblCallDiv
        '
        Me.lblCallDiv.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblCallDiv.ForeColor = System.Drawing.Color.DimGray
        Me.lblCallDiv.Location = New System.Drawing.Point(16, 44)
        Me.lblCallDiv.Size = New System.Drawing.Size(104, 24)
        Me.lblCallDiv.Text = "구분"
        Me.lblCallDiv.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblCallDiv.Name = "lblCallDiv"
        '
        'txtCallDiv
        '
        Me.txtCallDiv.BackColor = System.Drawing.Color.White
        Me.txtCallDiv.ForeColor = System.Drawing.Color.Black
        Me.txtCallDiv.Location = New System.Drawing.Point(128, 44)
        Me.txtCallDiv.Size = New System.Drawing.Size(456, 24)
        Me.txtCallDiv.Text = ""
        Me.txtCallDiv.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtCallDiv.Name = "txtCallDiv"
        '
        'lblPhoneNumber
        '
        Me.lblPhoneNumber.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblPhoneNumber.ForeColor = System.Drawing.Color.DimGray
        Me.lblPhoneNumber.Location = New System.Drawing.Point(16, 74)
        Me.lblPhoneNumber.Size = New System.Drawing.Size(104, 24)
        Me.lblPhoneNumber.Text = "전화번호"
        Me.lblPhoneNumber.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPhoneNumber.Name = "lblPhoneNumber"
        '
        'txtPhoneNumber
        '
        Me.txtPhoneNumber.BackColor = System.Drawing.Color.White
        Me.txtPhoneNumber.ForeColor = System.Drawing.Color.Black
        Me.txtPhoneNumber.Location = New System.Drawing.Point(128, 74)
        Me.txtPhoneNumber.Size = New System.Drawing.Size(456, 24)
        Me.txtPhoneNumber.Text = ""
        Me.txtPhoneNumber.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtPhoneNumber.Name = "txtPhoneNumber"
        '
        'lblMemberName
        '
        Me.lblMemberName.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblMemberName.ForeColor = System.Drawing.Color.DimGray
        Me.lblMemberName.Location = New System.Drawing.Point(16, 104)
        Me.lblMemberName.Size = New System.Drawing.Size(104, 24)
        Me.lblMemberName.Text = "회원"
        Me.lblMemberName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMemberName.Name = "lblMemberName"
        '
        'txtMemberName
        '
        Me.txtMemberName.BackColor = System.Drawing.Color.White
        Me.txtMemberName.ForeColor = System.Drawing.Color.Black
        Me.txtMemberName.Location = New System.Drawing.Point(128, 104)
        Me.txtMemberName.Size = New System.Drawing.Size(456, 24)
        Me.txtMemberName.Text = ""
        Me.txtMemberName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtMemberName.Name = "txtMemberName"
        '
        'lblMemberGroup
        '
        Me.lblMemberGroup.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblMemberGroup.ForeColor = System.Drawing.Color.DimGray
        Me.lblMemberGroup.Location = New System.Drawing.Point(16, 134)
        Me.lblMemberGroup.Size = New System.Drawing.Size(104, 24)
        Me.lblMemberGroup.Text = "그룹"
        Me.lblMemberGroup.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMemberGroup.Name = "lblMemberGroup"
        '
        'txtMemberGroup
        '
        Me.txtMemberGroup.BackColor = System.Drawing.Color.White
        Me.txtMemberGroup.ForeColor = System.Drawing.Color.Black
        Me.txtMemberGroup.Location = New System.Drawing.Point(128, 134)
        Me.txtMemberGroup.Size = New System.Drawing.Size(456, 24)
        Me.txtMemberGroup.Text = ""
        Me.txtMemberGroup.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtMemberGroup.Name = "txtMemberGroup"
        '
        'lblNotice
        '
        Me.lblNotice.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblNotice.ForeColor = System.Drawing.Color.DimGray
        Me.lblNotice.Location = New System.Drawing.Point(16, 164)
        Me.lblNotice.Size = New System.Drawing.Size(104, 48)
        Me.lblNotice.Text = "알림"
        Me.lblNotice.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblNotice.Name = "lblNotice"
        '
        'txtNotice
        '
        Me.txtNotice.BackColor = System.Drawing.Color.White
        Me.txtNotice.ForeColor = System.Drawing.Color.Black
        Me.txtNotice.Location = New System.Drawing.Point(128, 164)
        Me.txtNotice.Size = New System.Drawing.Size(456, 48)
        Me.txtNotice.Text = ""
        Me.txtNotice.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtNotice.Name = "txtNotice"
        '
        'btnMemberInfo
        '
        Me.btnMemberInfo.Location = New System.Drawing.Point(16, 308)
        Me.btnMemberInfo.Size = New System.Drawing.Size(112, 32)
        Me.btnMemberInfo.Text = "회원 정보"
        Me.btnMemberInfo.Name = "btnMemberInfo"
        Me.btnMemberInfo.TabIndex = 0
        '
        'btnCounselAdd
        '
        Me.btnCounselAdd.Location = New System.Drawing.Point(136, 308)
        Me.btnCounselAdd.Size = New System.Drawing.Size(112, 32)
        Me.btnCounselAdd.Text = "상담 등록"
        Me.btnCounselAdd.Name = "btnCounselAdd"
        Me.btnCounselAdd.TabIndex = 1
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
        'frmMemberAlertNew
        '
        Me.Controls.Add(Me.ProgressBar)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnPin)
        Me.Controls.Add(Me.btnCounselAdd)
        Me.Controls.Add(Me.btnMemberInfo)
        Me.Controls.Add(Me.txtNotice)
        Me.Controls.Add(Me.lblNotice)
        Me.Controls.Add(Me.txtMemberGroup)
        Me.Controls.Add(Me.lblMemberGroup)
        Me.Controls.Add(Me.txtMemberName)
        Me.Controls.Add(Me.lblMemberName)
        Me.Controls.Add(Me.txtPhoneNumber)
        Me.Controls.Add(Me.lblPhoneNumber)
        Me.Controls.Add(Me.txtCallDiv)
        Me.Controls.Add(Me.lblCallDiv)
        Me.Controls.Add(Me.lblFormTitle)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(600, 380)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.TopMost = True
        Me.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.Name = "frmMemberAlertNew"
        Me.Text = "전화 알림"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents lblFormTitle As System.Windows.Forms.Label
    Friend WithEvents lblCallDiv As System.Windows.Forms.Label
    Friend WithEvents txtCallDiv As System.Windows.Forms.Label
    Friend WithEvents lblPhoneNumber As System.Windows.Forms.Label
    Friend WithEvents txtPhoneNumber As System.Windows.Forms.Label
    Friend WithEvents lblMemberName As System.Windows.Forms.Label
    Friend WithEvents txtMemberName As System.Windows.Forms.Label
    Friend WithEvents lblMemberGroup As System.Windows.Forms.Label
    Friend WithEvents txtMemberGroup As System.Windows.Forms.Label
    Friend WithEvents lblNotice As System.Windows.Forms.Label
    Friend WithEvents txtNotice As System.Windows.Forms.Label
    Friend WithEvents btnMemberInfo As RiverControl.RiverButton
    Friend WithEvents btnCounselAdd As RiverControl.RiverButton
    Friend WithEvents btnPin As RiverControl.RiverButton
    Friend WithEvents btnClose As RiverControl.RiverButton
    Friend WithEvents ProgressBar As System.Windows.Forms.ProgressBar
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
End Class
