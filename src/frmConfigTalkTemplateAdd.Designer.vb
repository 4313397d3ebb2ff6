<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmConfigTalkTemplateAdd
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
        Me.lblTempName = New System.Windows.Forms.Label()
        Me.txtTempName = New RiverControl.RiverTextBox()
        Me.lblTempMessage = New System.Windows.Forms.Label()
        Me.txtTempMessage = New RiverControl.RiverTextBox()
        Me.chkButtonTF = New System.Windows.Forms.CheckBox()
        Me.lblButtonName = New System.Windows.Forms.Label()
        Me.txtButtonName = New RiverControl.RiverTextBox()
        Me.lblButtonLink = New System.Windows.Forms.Label()
        Me.txtButtonLink = New RiverControl.RiverTextBox()
        Me.pnlMain.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(240, 400)
        Me.btnOk.Text = "등록 신청"
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(352, 400)
        Me.btnCancel.Text = "취소"
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.txtButtonLink)
        Me.pnlMain.Controls.Add(Me.lblButtonLink)
        Me.pnlMain.Controls.Add(Me.txtButtonName)
        Me.pnlMain.Controls.Add(Me.lblButtonName)
        Me.pnlMain.Controls.Add(Me.chkButtonTF)
        Me.pnlMain.Controls.Add(Me.txtTempMessage)
        Me.pnlMain.Controls.Add(Me.lblTempMessage)
        Me.pnlMain.Controls.Add(Me.txtTempName)
        Me.pnlMain.Controls.Add(Me.lblTempName)
        Me.pnlMain.Controls.Add(Me.lblTitle)
        Me.pnlMain.Size = New System.Drawing.Size(448, 384)
        '
        'lblTitle
        '
        Me.lblTitle.BackColor = System.Drawing.Color.Transparent
        Me.lblTitle.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.lblTitle.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblTitle.Size = New System.Drawing.Size(300, 23)
        Me.lblTitle.Text = "알림톡 템플릿 등록"
        Me.lblTitle.Name = "lblTitle"
        '
        'lblTempName
        '
        Me.lblTempName.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblTempName.ForeColor = System.Drawing.Color.DimGray
        Me.lblTempName.Location = New System.Drawing.Point(8, 40)
        Me.lblTempName.Size = New System.Drawing.Size(104, 24)
        Me.lblTempName.Text = "템플릿 이름"
        Me.lblTempName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblTempName.Name = "lblTempName"
        '
        'txtTempName
        '
        Me.txtTempName.Location = New System.Drawing.Point(120, 40)
        Me.txtTempName.Size = New System.Drawing.Size(320, 24)
        Me.txtTempName.MaxLength = 30
        Me.txtTempName.Name = "txtTempName"
        Me.txtTempName.TabIndex = 0
        '
        'lblTempMessage
        '
        Me.lblTempMessage.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblTempMessage.ForeColor = System.Drawing.Color.DimGray
        Me.lblTempMessage.Location = New System.Drawing.Point(8, 72)
        Me.lblTempMessage.Size = New System.Drawing.Size(104, 24)
        Me.lblTempMessage.Text = "템플릿 내용"
        Me.lblTempMessage.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblTempMessage.Name = "lblTempMessage"
        '
        'txtTempMessage
        '
        Me.txtTempMessage.Location = New System.Drawing.Point(120, 72)
        Me.txtTempMessage.Size = New System.Drawing.Size(320, 208)
        Me.txtTempMessage.Multiline = True
        Me.txtTempMessage.MaxLength = 1000
        Me.txtTempMessage.Name = "txtTempMessage"
        Me.txtTempMessage.TabIndex = 1
        '
        'chkButtonTF
        '
        Me.chkButtonTF.Location = New System.Drawing.Point(120, 288)
        Me.chkButtonTF.Size = New System.Drawing.Size(320, 24)
        Me.chkButtonTF.Text = "링크 버튼 사용"
        Me.chkButtonTF.Name = "chkButtonTF"
        Me.chkButtonTF.TabIndex = 2
        '
        'lblButtonName
        '
        Me.lblButtonName.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblButtonName.ForeColor = System.Drawing.Color.DimGray
        Me.lblButtonName.Location = New System.Drawing.Point(8, 320)
        Me.lblButtonName.Size = New System.Drawing.Size(104, 24)
        Me.lblButtonName.Text = "버튼 이름"
        Me.lblButtonName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblButtonName.Name = "lblButtonName"
        '
        'txtButtonName
        '
        Me.txtButtonName.Location = New System.Drawing.Point(120, 320)
        Me.txtButtonName.Size = New System.Drawing.Size(320, 24)
        Me.txtButtonName.MaxLength = 14
        Me.txtButtonName.Enabled = False
        Me.txtButtonName.Name = "txtButtonName"
        Me.txtButtonName.TabIndex = 3
        '
        'lblButtonLink
        '
        Me.lblButtonLink.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblButtonLink.ForeColor = System.Drawing.Color.DimGray
        Me.lblButtonLink.Location = New System.Drawing.Point(8, 352)
        Me.lblButtonLink.Size = New System.Drawing.Size(104, 24)
        Me.lblButtonLink.Text = "연결 주소"
        Me.lblButtonLink.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblButtonLink.Name = "lblButtonLink"
        '
        'txtButtonLink
        '
        Me.txtButtonLink.Location = New System.Drawing.Point(120, 352)
        Me.txtButtonLink.Size = New System.Drawing.Size(320, 24)
        Me.txtButtonLink.Enabled = False
        Me.txtButtonLink.Name = "txtButtonLink"
        Me.txtButtonLink.TabIndex = 4
        '
        'frmConfigTalkTemplateAdd
        '
        Me.ClientSize = New System.Drawing.Size(464, 440)
        Me.Name = "frmConfigTalkTemplateAdd"
        Me.Text = "알림톡 템플릿 등록"
        Me.pnlMain.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents lblTempName As System.Windows.Forms.Label
    Friend WithEvents txtTempName As RiverControl.RiverTextBox
    Friend WithEvents lblTempMessage As System.Windows.Forms.Label
    Friend WithEvents txtTempMessage As RiverControl.RiverTextBox
    Friend WithEvents chkButtonTF As System.Windows.Forms.CheckBox
    Friend WithEvents lblButtonName As System.Windows.Forms.Label
    Friend WithEvents txtButtonName As RiverControl.RiverTextBox
    Friend WithEvents lblButtonLink As System.Windows.Forms.Label
    Friend WithEvents txtButtonLink As RiverControl.RiverTextBox
End Class
