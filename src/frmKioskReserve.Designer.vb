<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmKioskReserve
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
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.lblMobile = New System.Windows.Forms.Label()
        Me.txtMobile = New RiverControl.RiverTextBox()
        Me.btnFind = New RiverControl.RiverButton()
        Me.lblMember = New System.Windows.Forms.Label()
        Me.txtMemberName = New System.Windows.Forms.Label()
        Me.lblDate = New System.Windows.Forms.Label()
        Me.dtpReserveDate = New System.Windows.Forms.DateTimePicker()
        Me.lblTime = New System.Windows.Forms.Label()
        Me.cboReserveTime = New RiverControl.RiverCombo()
        Me.lblRoom = New System.Windows.Forms.Label()
        Me.cboReserveRoom = New RiverControl.RiverCombo()
        Me.txtMessage = New System.Windows.Forms.Label()
        Me.btnReserve = New RiverControl.RiverButton()
        Me.btnClose = New RiverControl.RiverButton()
        Me.SuspendLayout()
        '
        'lblTitle
        '
        Me.lblTitle.BackColor = System.Drawing.Color.SteelBlue
        Me.lblTitle.ForeColor = System.Drawing.Color.White
        Me.lblTitle.Font = New System.Drawing.Font("맑은 고딕", 18!, System.Drawing.FontStyle.Bold)
        Me.lblTitle.Location = New System.Drawing.Point(0, 0)
        Me.lblTitle.Size = New System.Drawing.Size(640, 56)
        Me.lblTitle.Text = "예약 접수"
        Me.lblTitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblTitle.Name = "lblTitle"
        '
        'lblMobile
        '
        Me.lblMobile.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblMobile.ForeColor = System.Drawing.Color.DimGray
        Me.lblMobile.Location = New System.Drawing.Point(24, 80)
        Me.lblMobile.Size = New System.Drawing.Size(160, 40)
        Me.lblMobile.Text = "휴대폰 번호"
        Me.lblMobile.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMobile.Name = "lblMobile"
        '
        'txtMobile
        '
        Me.txtMobile.Location = New System.Drawing.Point(192, 80)
        Me.txtMobile.Size = New System.Drawing.Size(264, 40)
        Me.txtMobile.Font = New System.Drawing.Font("맑은 고딕", 14!, System.Drawing.FontStyle.Bold)
        Me.txtMobile.MaxLength = 13
        Me.txtMobile.Name = "txtMobile"
        Me.txtMobile.TabIndex = 0
        '
        'btnFind
        '
        Me.btnFind.Location = New System.Drawing.Point(464, 80)
        Me.btnFind.Size = New System.Drawing.Size(152, 40)
        Me.btnFind.Text = "회원 조회"
        Me.btnFind.Name = "btnFind"
        Me.btnFind.TabIndex = 1
        '
        'lblMember
        '
        Me.lblMember.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblMember.ForeColor = System.Drawing.Color.DimGray
        Me.lblMember.Location = New System.Drawing.Point(24, 136)
        Me.lblMember.Size = New System.Drawing.Size(160, 40)
        Me.lblMember.Text = "회원"
        Me.lblMember.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMember.Name = "lblMember"
        '
        'txtMemberName
        '
        Me.txtMemberName.BackColor = System.Drawing.Color.White
        Me.txtMemberName.ForeColor = System.Drawing.Color.Black
        Me.txtMemberName.Location = New System.Drawing.Point(192, 136)
        Me.txtMemberName.Size = New System.Drawing.Size(424, 40)
        Me.txtMemberName.Text = ""
        Me.txtMemberName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtMemberName.Font = New System.Drawing.Font("맑은 고딕", 14!, System.Drawing.FontStyle.Bold)
        Me.txtMemberName.Name = "txtMemberName"
        '
        'lblDate
        '
        Me.lblDate.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblDate.ForeColor = System.Drawing.Color.DimGray
        Me.lblDate.Location = New System.Drawing.Point(24, 192)
        Me.lblDate.Size = New System.Drawing.Size(160, 40)
        Me.lblDate.Text = "예약일"
        Me.lblDate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblDate.Name = "lblDate"
        '
        'dtpReserveDate
        '
        Me.dtpReserveDate.Location = New System.Drawing.Point(192, 192)
        Me.dtpReserveDate.Size = New System.Drawing.Size(264, 40)
        Me.dtpReserveDate.Name = "dtpReserveDate"
        Me.dtpReserveDate.TabIndex = 2
        '
        'lblTime
        '
        Me.lblTime.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblTime.ForeColor = System.Drawing.Color.DimGray
        Me.lblTime.Location = New System.Drawing.Point(24, 248)
        Me.lblTime.Size = New System.Drawing.Size(160, 40)
        Me.lblTime.Text = "시간"
        Me.lblTime.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblTime.Name = "lblTime"
        '
        'cboReserveTime
        '
        Me.cboReserveTime.Location = New System.Drawing.Point(192, 248)
        Me.cboReserveTime.Size = New System.Drawing.Size(264, 40)
        Me.cboReserveTime.Name = "cboReserveTime"
        Me.cboReserveTime.TabIndex = 3
        '
        'lblRoom
        '
        Me.lblRoom.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblRoom.ForeColor = System.Drawing.Color.DimGray
        Me.lblRoom.Location = New System.Drawing.Point(24, 304)
        Me.lblRoom.Size = New System.Drawing.Size(160, 40)
        Me.lblRoom.Text = "예약실"
        Me.lblRoom.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRoom.Name = "lblRoom"
        '
        'cboReserveRoom
        '
        Me.cboReserveRoom.Location = New System.Drawing.Point(192, 304)
        Me.cboReserveRoom.Size = New System.Drawing.Size(264, 40)
        Me.cboReserveRoom.Name = "cboReserveRoom"
        Me.cboReserveRoom.TabIndex = 4
        '
        'txtMessage
        '
        Me.txtMessage.BackColor = System.Drawing.Color.White
        Me.txtMessage.ForeColor = System.Drawing.Color.OrangeRed
        Me.txtMessage.Location = New System.Drawing.Point(24, 360)
        Me.txtMessage.Size = New System.Drawing.Size(592, 40)
        Me.txtMessage.Text = ""
        Me.txtMessage.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtMessage.Name = "txtMessage"
        '
        'btnReserve
        '
        Me.btnReserve.Location = New System.Drawing.Point(192, 416)
        Me.btnReserve.Size = New System.Drawing.Size(264, 48)
        Me.btnReserve.Text = "예약하기"
        Me.btnReserve.Name = "btnReserve"
        Me.btnReserve.TabIndex = 5
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(464, 416)
        Me.btnClose.Size = New System.Drawing.Size(152, 48)
        Me.btnClose.Text = "닫기"
        Me.btnClose.Name = "btnClose"
        Me.btnClose.TabIndex = 6
        '
        'frmKioskReserve
        '
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnReserve)
        Me.Controls.Add(Me.txtMessage)
        Me.Controls.Add(Me.cboReserveRoom)
        Me.Controls.Add(Me.lblRoom)
        Me.Controls.Add(Me.cboReserveTime)
        Me.Controls.Add(Me.lblTime)
        Me.Controls.Add(Me.dtpReserveDate)
        Me.Controls.Add(Me.lblDate)
        Me.Controls.Add(Me.txtMemberName)
        Me.Controls.Add(Me.lblMember)
        Me.Controls.Add(Me.btnFind)
        Me.Controls.Add(Me.txtMobile)
        Me.Controls.Add(Me.lblMobile)
        Me.Controls.Add(Me.lblTitle)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(640, 480)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Font = New System.Drawing.Font("맑은 고딕", 12!)
        Me.Name = "frmKioskReserve"
        Me.Text = "키오스크 예약"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents lblMobile As System.Windows.Forms.Label
    Friend WithEvents txtMobile As RiverControl.RiverTextBox
    Friend WithEvents btnFind As RiverControl.RiverButton
    Friend WithEvents lblMember As System.Windows.Forms.Label
    Friend WithEvents txtMemberName As System.Windows.Forms.Label
    Friend WithEvents lblDate As System.Windows.Forms.Label
    Friend WithEvents dtpReserveDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblTime As System.Windows.Forms.Label
    Friend WithEvents cboReserveTime As RiverControl.RiverCombo
    Friend WithEvents lblRoom As System.Windows.Forms.Label
    Friend WithEvents cboReserveRoom As RiverControl.RiverCombo
    Friend WithEvents txtMessage As System.Windows.Forms.Label
    Friend WithEvents btnReserve As RiverControl.RiverButton
    Friend WithEvents btnClose As RiverControl.RiverButton
End Class
