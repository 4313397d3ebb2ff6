<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSmsDetail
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
        Me.lblSendDiv = New System.Windows.Forms.Label()
        Me.txtSendDiv = New System.Windows.Forms.Label()
        Me.lblMember = New System.Windows.Forms.Label()
        Me.txtMemberName = New System.Windows.Forms.Label()
        Me.lblPhone = New System.Windows.Forms.Label()
        Me.txtPhone = New System.Windows.Forms.Label()
        Me.lblSender = New System.Windows.Forms.Label()
        Me.txtSender = New System.Windows.Forms.Label()
        Me.lblSendDate = New System.Windows.Forms.Label()
        Me.txtSendDate = New System.Windows.Forms.Label()
        Me.lblResult = New System.Windows.Forms.Label()
        Me.txtResult = New System.Windows.Forms.Label()
        Me.lblMessage = New System.Windows.Forms.Label()
        Me.txtMessage = New RiverControl.RiverTextBox()
        Me.pnlMain.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(240, 376)
        Me.btnOk.Text = "확인"
        Me.btnOk.Visible = False
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(352, 376)
        Me.btnCancel.Text = "창 닫기"
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.txtMessage)
        Me.pnlMain.Controls.Add(Me.lblMessage)
        Me.pnlMain.Controls.Add(Me.txtResult)
        Me.pnlMain.Controls.Add(Me.lblResult)
        Me.pnlMain.Controls.Add(Me.txtSendDate)
        Me.pnlMain.Controls.Add(Me.lblSendDate)
        Me.pnlMain.Controls.Add(Me.txtSender)
        Me.pnlMain.Controls.Add(Me.lblSender)
        Me.pnlMain.Controls.Add(Me.txtPhone)
        Me.pnlMain.Controls.Add(Me.lblPhone)
        Me.pnlMain.Controls.Add(Me.txtMemberName)
        Me.pnlMain.Controls.Add(Me.lblMember)
        Me.pnlMain.Controls.Add(Me.txtSendDiv)
        Me.pnlMain.Controls.Add(Me.lblSendDiv)
        Me.pnlMain.Controls.Add(Me.lblTitle)
        Me.pnlMain.Size = New System.Drawing.Size(448, 360)
        '
        'lblTitle
        '
        Me.lblTitle.BackColor = System.Drawing.Color.Transparent
        Me.lblTitle.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.lblTitle.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblTitle.Size = New System.Drawing.Size(300, 23)
        Me.lblTitle.Text = "문자 상세"
        Me.lblTitle.Name = "lblTitle"
        '
        'lblSendDiv
        '
        Me.lblSendDiv.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblSendDiv.ForeColor = System.Drawing.Color.DimGray
        Me.lblSendDiv.Location = New System.Drawing.Point(8, 40)
        Me.lblSendDiv.Size = New System.Drawing.Size(104, 24)
        Me.lblSendDiv.Text = "구분"
        Me.lblSendDiv.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSendDiv.Name = "lblSendDiv"
        '
        'txtSendDiv
        '
        Me.txtSendDiv.BackColor = System.Drawing.Color.White
        Me.txtSendDiv.ForeColor = System.Drawing.Color.Black
        Me.txtSendDiv.Location = New System.Drawing.Point(120, 40)
        Me.txtSendDiv.Size = New System.Drawing.Size(320, 24)
        Me.txtSendDiv.Text = ""
        Me.txtSendDiv.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtSendDiv.Name = "txtSendDiv"
        '
        'lblMember
        '
        Me.lblMember.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblMember.ForeColor = System.Drawing.Color.DimGray
        Me.lblMember.Location = New System.Drawing.Point(8, 72)
        Me.lblMember.Size = New System.Drawing.Size(104, 24)
        Me.lblMember.Text = "회원"
        Me.lblMember.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMember.Name = "lblMember"
        '
        'txtMemberName
        '
        Me.txtMemberName.BackColor = System.Drawing.Color.White
        Me.txtMemberName.ForeColor = System.Drawing.Color.Black
        Me.txtMemberName.Location = New System.Drawing.Point(120, 72)
        Me.txtMemberName.Size = New System.Drawing.Size(320, 24)
        Me.txtMemberName.Text = ""
        Me.txtMemberName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtMemberName.Name = "txtMemberName"
        '
        'lblPhone
        '
        Me.lblPhone.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblPhone.ForeColor = System.Drawing.Color.DimGray
        Me.lblPhone.Location = New System.Drawing.Point(8, 104)
        Me.lblPhone.Size = New System.Drawing.Size(104, 24)
        Me.lblPhone.Text = "수신 번호"
        Me.lblPhone.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPhone.Name = "lblPhone"
        '
        'txtPhone
        '
        Me.txtPhone.BackColor = System.Drawing.Color.White
        Me.txtPhone.ForeColor = System.Drawing.Color.Black
        Me.txtPhone.Location = New System.Drawing.Point(120, 104)
        Me.txtPhone.Size = New System.Drawing.Size(320, 24)
        Me.txtPhone.Text = ""
        Me.txtPhone.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtPhone.Name = "txtPhone"
        '
        'lblSender
        '
        Me.lblSender.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblSender.ForeColor = System.Drawing.Color.DimGray
        Me.lblSender.Location = New System.Drawing.Point(8, 136)
        Me.lblSender.Size = New System.Drawing.Size(104, 24)
        Me.lblSender.Text = "발신 번호"
        Me.lblSender.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSender.Name = "lblSender"
        '
        'txtSender
        '
        Me.txtSender.BackColor = System.Drawing.Color.White
        Me.txtSender.ForeColor = System.Drawing.Color.Black
        Me.txtSender.Location = New System.Drawing.Point(120, 136)
        Me.txtSender.Size = New System.Drawing.Size(320, 24)
        Me.txtSender.Text = ""
        Me.txtSender.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtSender.Name = "txtSender"
        '
        'lblSendDate
        '
        Me.lblSendDate.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblSendDate.ForeColor = System.Drawing.Color.DimGray
        Me.lblSendDate.Location = New System.Drawing.Point(8, 168)
        Me.lblSendDate.Size = New System.Drawing.Size(104, 24)
        Me.lblSendDate.Text = "전송 일시"
        Me.lblSendDate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSendDate.Name = "lblSendDate"
        '
        'txtSendDate
        '
        Me.txtSendDate.BackColor = System.Drawing.Color.White
        Me.txtSendDate.ForeColor = System.Drawing.Color.Black
        Me.txtSendDate.Location = New System.Drawing.Point(120, 168)
        Me.txtSendDate.Size = New System.Drawing.Size(320, 24)
        Me.txtSendDate.Text = ""
        Me.txtSendDate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtSendDate.Name = "txtSendDate"
        '
        'lblResult
        '
        Me.lblResult.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblResult.ForeColor = System.Drawing.Color.DimGray
        Me.lblResult.Location = New System.Drawing.Point(8, 200)
        Me.lblResult.Size = New System.Drawing.Size(104, 24)
        Me.lblResult.Text = "결과"
        Me.lblResult.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblResult.Name = "lblResult"
        '
        'txtResult
        '
        Me.txtResult.BackColor = System.Drawing.Color.White
        Me.txtResult.ForeColor = System.Drawing.Color.Black
        Me.txtResult.Location = New System.Drawing.Point(120, 200)
        Me.txtResult.Size = New System.Drawing.Size(320, 24)
        Me.txtResult.Text = ""
        Me.txtResult.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtResult.Name = "txtResult"
        '
        'lblMessage
        '
        Me.lblMessage.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblMessage.ForeColor = System.Drawing.Color.DimGray
        Me.lblMessage.Location = New System.Drawing.Point(8, 232)
        Me.lblMessage.Size = New System.Drawing.Size(104, 24)
        Me.lblMessage.Text = "내용"
        Me.lblMessage.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMessage.Name = "lblMessage"
        '
        'txtMessage
        '
        Me.txtMessage.Location = New System.Drawing.Point(120, 232)
        Me.txtMessage.Size = New System.Drawing.Size(320, 120)
        Me.txtMessage.Multiline = True
        Me.txtMessage.ReadOnly = True
        Me.txtMessage.Name = "txtMessage"
        Me.txtMessage.TabIndex = 0
        '
        'frmSmsDetail
        '
        Me.ClientSize = New System.Drawing.Size(464, 416)
        Me.Name = "frmSmsDetail"
        Me.Text = "문자 상세"
        Me.pnlMain.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents lblSendDiv As System.Windows.Forms.Label
    Friend WithEvents txtSendDiv As System.Windows.Forms.Label
    Friend WithEvents lblMember As System.Windows.Forms.Label
    Friend WithEvents txtMemberName As System.Windows.Forms.Label
    Friend WithEvents lblPhone As System.Windows.Forms.Label
    Friend WithEvents txtPhone As System.Windows.Forms.Label
    Friend WithEvents lblSender As System.Windows.Forms.Label
    Friend WithEvents txtSender As System.Windows.Forms.Label
    Friend WithEvents lblSendDate As System.Windows.Forms.Label
    Friend WithEvents txtSendDate As System.Windows.Forms.Label
    Friend WithEvents lblResult As System.Windows.Forms.Label
    Friend WithEvents txtResult As System.Windows.Forms.Label
    Friend WithEvents lblMessage As System.Windows.Forms.Label
    Friend WithEvents txtMessage As RiverControl.RiverTextBox
End Class
