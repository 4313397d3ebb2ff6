<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCouponSmsSend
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.lblSender = New System.Windows.Forms.Label()
        Me.cboSender = New RiverControl.RiverCombo()
        Me.lblReceiver = New System.Windows.Forms.Label()
        Me.cboReceiver = New RiverControl.RiverCombo()
        Me.lblNumberType = New System.Windows.Forms.Label()
        Me.rdoNumberType = New System.Windows.Forms.RadioButton()
        Me.rdoNumberType8 = New System.Windows.Forms.RadioButton()
        Me.lblMessage = New System.Windows.Forms.Label()
        Me.txtSmsMessage = New RiverControl.RiverTextBox()
        Me.pnlMain.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(240, 416)
        Me.btnOk.Text = "전송"
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(352, 416)
        Me.btnCancel.Text = "취소"
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.txtSmsMessage)
        Me.pnlMain.Controls.Add(Me.lblMessage)
        Me.pnlMain.Controls.Add(Me.rdoNumberType8)
        Me.pnlMain.Controls.Add(Me.rdoNumberType)
        Me.pnlMain.Controls.Add(Me.lblNumberType)
        Me.pnlMain.Controls.Add(Me.cboReceiver)
        Me.pnlMain.Controls.Add(Me.lblReceiver)
        Me.pnlMain.Controls.Add(Me.cboSender)
        Me.pnlMain.Controls.Add(Me.lblSender)
        Me.pnlMain.Controls.Add(Me.lblTitle)
        Me.pnlMain.Size = New System.Drawing.Size(448, 400)
        '
        'lblTitle
        '
        Me.lblTitle.BackColor = System.Drawing.Color.Transparent
        Me.lblTitle.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.lblTitle.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblTitle.Size = New System.Drawing.Size(300, 23)
        Me.lblTitle.Text = "할인쿠폰 전송"
        Me.lblTitle.Name = "lblTitle"
        '
        'lblSender
        '
        Me.lblSender.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblSender.ForeColor = System.Drawing.Color.DimGray
        Me.lblSender.Location = New System.Drawing.Point(8, 40)
        Me.lblSender.Size = New System.Drawing.Size(104, 24)
        Me.lblSender.Text = "발신 번호"
        Me.lblSender.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSender.Name = "lblSender"
        '
        'cboSender
        '
        Me.cboSender.Location = New System.Drawing.Point(120, 40)
        Me.cboSender.Size = New System.Drawing.Size(320, 24)
        Me.cboSender.Name = "cboSender"
        Me.cboSender.TabIndex = 0
        '
        'lblReceiver
        '
        Me.lblReceiver.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblReceiver.ForeColor = System.Drawing.Color.DimGray
        Me.lblReceiver.Location = New System.Drawing.Point(8, 72)
        Me.lblReceiver.Size = New System.Drawing.Size(104, 24)
        Me.lblReceiver.Text = "수신 번호"
        Me.lblReceiver.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblReceiver.Name = "lblReceiver"
        '
        'cboReceiver
        '
        Me.cboReceiver.Location = New System.Drawing.Point(120, 72)
        Me.cboReceiver.Size = New System.Drawing.Size(320, 24)
        Me.cboReceiver.Name = "cboReceiver"
        Me.cboReceiver.TabIndex = 1
        '
        'lblNumberType
        '
        Me.lblNumberType.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblNumberType.ForeColor = System.Drawing.Color.DimGray
        Me.lblNumberType.Location = New System.Drawing.Point(8, 104)
        Me.lblNumberType.Size = New System.Drawing.Size(104, 24)
        Me.lblNumberType.Text = "쿠폰 번호"
        Me.lblNumberType.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblNumberType.Name = "lblNumberType"
        '
        'rdoNumberType
        '
        Me.rdoNumberType.Location = New System.Drawing.Point(120, 104)
        Me.rdoNumberType.Size = New System.Drawing.Size(120, 24)
        Me.rdoNumberType.Text = "6자리"
        Me.rdoNumberType.Checked = True
        Me.rdoNumberType.Name = "rdoNumberType"
        Me.rdoNumberType.TabIndex = 2
        '
        'rdoNumberType8
        '
        Me.rdoNumberType8.Location = New System.Drawing.Point(248, 104)
        Me.rdoNumberType8.Size = New System.Drawing.Size(120, 24)
        Me.rdoNumberType8.Text = "8자리"
        Me.rdoNumberType8.Name = "rdoNumberType8"
        Me.rdoNumberType8.TabIndex = 3
        '
        'lblMessage
        '
        Me.lblMessage.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblMessage.ForeColor = System.Drawing.Color.DimGray
        Me.lblMessage.Location = New System.Drawing.Point(8, 136)
        Me.lblMessage.Size = New System.Drawing.Size(104, 24)
        Me.lblMessage.Text = "내용"
        Me.lblMessage.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMessage.Name = "lblMessage"
        '
        'txtSmsMessage
        '
        Me.txtSmsMessage.Location = New System.Drawing.Point(120, 136)
        Me.txtSmsMessage.Size = New System.Drawing.Size(320, 256)
        Me.txtSmsMessage.Multiline = True
        Me.txtSmsMessage.Name = "txtSmsMessage"
        Me.txtSmsMessage.TabIndex = 4
        '
        'frmCouponSmsSend
        '
        Me.ClientSize = New System.Drawing.Size(464, 456)
        Me.Name = "frmCouponSmsSend"
        Me.Text = "할인쿠폰 전송"
        Me.pnlMain.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents lblSender As System.Windows.Forms.Label
    Friend WithEvents cboSender As RiverControl.RiverCombo
    Friend WithEvents lblReceiver As System.Windows.Forms.Label
    Friend WithEvents cboReceiver As RiverControl.RiverCombo
    Friend WithEvents lblNumberType As System.Windows.Forms.Label
    Friend WithEvents rdoNumberType As System.Windows.Forms.RadioButton
    Friend WithEvents rdoNumberType8 As System.Windows.Forms.RadioButton
    Friend WithEvents lblMessage As System.Windows.Forms.Label
    Friend WithEvents txtSmsMessage As RiverControl.RiverTextBox
End Class
