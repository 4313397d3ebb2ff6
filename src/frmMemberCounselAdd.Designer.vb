<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMemberCounselAdd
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
        Me.lblMember = New System.Windows.Forms.Label()
        Me.txtMemberName = New RiverControl.RiverTextBox()
        Me.btnMemberSelect = New RiverControl.RiverButton()
        Me.lblCounselStatus = New System.Windows.Forms.Label()
        Me.cboCounselStatus = New RiverControl.RiverCombo()
        Me.lblCounselDiv = New System.Windows.Forms.Label()
        Me.cboCounselDiv = New RiverControl.RiverCombo()
        Me.lblCounselMethod = New System.Windows.Forms.Label()
        Me.cboCounselMethod = New RiverControl.RiverCombo()
        Me.lblCounselUserName = New System.Windows.Forms.Label()
        Me.cboCounselUserName = New RiverControl.RiverCombo()
        Me.lblCounselContents = New System.Windows.Forms.Label()
        Me.txtCounselContents = New RiverControl.RiverTextBox()
        Me.lblCounselSolution = New System.Windows.Forms.Label()
        Me.txtCounselSolution = New RiverControl.RiverTextBox()
        Me.pnlMain.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(368, 400)
        Me.btnOk.Text = "저장"
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(480, 400)
        Me.btnCancel.Text = "창 닫기"
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.txtCounselSolution)
        Me.pnlMain.Controls.Add(Me.lblCounselSolution)
        Me.pnlMain.Controls.Add(Me.txtCounselContents)
        Me.pnlMain.Controls.Add(Me.lblCounselContents)
        Me.pnlMain.Controls.Add(Me.cboCounselUserName)
        Me.pnlMain.Controls.Add(Me.lblCounselUserName)
        Me.pnlMain.Controls.Add(Me.cboCounselMethod)
        Me.pnlMain.Controls.Add(Me.lblCounselMethod)
        Me.pnlMain.Controls.Add(Me.cboCounselDiv)
        Me.pnlMain.Controls.Add(Me.lblCounselDiv)
        Me.pnlMain.Controls.Add(Me.cboCounselStatus)
        Me.pnlMain.Controls.Add(Me.lblCounselStatus)
        Me.pnlMain.Controls.Add(Me.btnMemberSelect)
        Me.pnlMain.Controls.Add(Me.txtMemberName)
        Me.pnlMain.Controls.Add(Me.lblMember)
        Me.pnlMain.Controls.Add(Me.lblTitle)
        Me.pnlMain.Size = New System.Drawing.Size(576, 384)
        '
        'lblTitle
        '
        Me.lblTitle.BackColor = System.Drawing.Color.Transparent
        Me.lblTitle.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.lblTitle.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblTitle.Size = New System.Drawing.Size(432, 23)
        Me.lblTitle.Text = "상담 등록"
        Me.lblTitle.Name = "lblTitle"
        '
        'lblMember
        '
        Me.lblMember.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblMember.ForeColor = System.Drawing.Color.DimGray
        Me.lblMember.Location = New System.Drawing.Point(8, 40)
        Me.lblMember.Size = New System.Drawing.Size(104, 24)
        Me.lblMember.Text = "회원"
        Me.lblMember.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMember.Name = "lblMember"
        '
        'txtMemberName
        '
        Me.txtMemberName.Location = New System.Drawing.Point(120, 40)
        Me.txtMemberName.Size = New System.Drawing.Size(336, 24)
        Me.txtMemberName.ReadOnly = True
        Me.txtMemberName.Name = "txtMemberName"
        Me.txtMemberName.TabIndex = 0
        '
        'btnMemberSelect
        '
        Me.btnMemberSelect.Location = New System.Drawing.Point(464, 36)
        Me.btnMemberSelect.Size = New System.Drawing.Size(104, 32)
        Me.btnMemberSelect.Text = "회원선택"
        Me.btnMemberSelect.Name = "btnMemberSelect"
        Me.btnMemberSelect.TabIndex = 1
        '
        'lblCounselStatus
        '
        Me.lblCounselStatus.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblCounselStatus.ForeColor = System.Drawing.Color.DimGray
        Me.lblCounselStatus.Location = New System.Drawing.Point(8, 80)
        Me.lblCounselStatus.Size = New System.Drawing.Size(104, 24)
        Me.lblCounselStatus.Text = "접수 상태"
        Me.lblCounselStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblCounselStatus.Name = "lblCounselStatus"
        '
        'cboCounselStatus
        '
        Me.cboCounselStatus.Location = New System.Drawing.Point(120, 80)
        Me.cboCounselStatus.Size = New System.Drawing.Size(160, 24)
        Me.cboCounselStatus.Name = "cboCounselStatus"
        Me.cboCounselStatus.TabIndex = 2
        '
        'lblCounselDiv
        '
        Me.lblCounselDiv.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblCounselDiv.ForeColor = System.Drawing.Color.DimGray
        Me.lblCounselDiv.Location = New System.Drawing.Point(296, 80)
        Me.lblCounselDiv.Size = New System.Drawing.Size(104, 24)
        Me.lblCounselDiv.Text = "상담 구분"
        Me.lblCounselDiv.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblCounselDiv.Name = "lblCounselDiv"
        '
        'cboCounselDiv
        '
        Me.cboCounselDiv.Location = New System.Drawing.Point(408, 80)
        Me.cboCounselDiv.Size = New System.Drawing.Size(160, 24)
        Me.cboCounselDiv.Name = "cboCounselDiv"
        Me.cboCounselDiv.TabIndex = 3
        '
        'lblCounselMethod
        '
        Me.lblCounselMethod.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblCounselMethod.ForeColor = System.Drawing.Color.DimGray
        Me.lblCounselMethod.Location = New System.Drawing.Point(8, 112)
        Me.lblCounselMethod.Size = New System.Drawing.Size(104, 24)
        Me.lblCounselMethod.Text = "상담 방법"
        Me.lblCounselMethod.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblCounselMethod.Name = "lblCounselMethod"
        '
        'cboCounselMethod
        '
        Me.cboCounselMethod.Location = New System.Drawing.Point(120, 112)
        Me.cboCounselMethod.Size = New System.Drawing.Size(160, 24)
        Me.cboCounselMethod.Name = "cboCounselMethod"
        Me.cboCounselMethod.TabIndex = 4
        '
        'lblCounselUserName
        '
        Me.lblCounselUserName.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblCounselUserName.ForeColor = System.Drawing.Color.DimGray
        Me.lblCounselUserName.Location = New System.Drawing.Point(296, 112)
        Me.lblCounselUserName.Size = New System.Drawing.Size(104, 24)
        Me.lblCounselUserName.Text = "담당자"
        Me.lblCounselUserName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblCounselUserName.Name = "lblCounselUserName"
        '
        'cboCounselUserName
        '
        Me.cboCounselUserName.Location = New System.Drawing.Point(408, 112)
        Me.cboCounselUserName.Size = New System.Drawing.Size(160, 24)
        Me.cboCounselUserName.Name = "cboCounselUserName"
        Me.cboCounselUserName.TabIndex = 5
        '
        'lblCounselContents
        '
        Me.lblCounselContents.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblCounselContents.ForeColor = System.Drawing.Color.DimGray
        Me.lblCounselContents.Location = New System.Drawing.Point(8, 144)
        Me.lblCounselContents.Size = New System.Drawing.Size(104, 24)
        Me.lblCounselContents.Text = "상담 내용"
        Me.lblCounselContents.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblCounselContents.Name = "lblCounselContents"
        '
        'txtCounselContents
        '
        Me.txtCounselContents.Location = New System.Drawing.Point(120, 144)
        Me.txtCounselContents.Size = New System.Drawing.Size(448, 128)
        Me.txtCounselContents.Multiline = True
        Me.txtCounselContents.Name = "txtCounselContents"
        Me.txtCounselContents.TabIndex = 6
        '
        'lblCounselSolution
        '
        Me.lblCounselSolution.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblCounselSolution.ForeColor = System.Drawing.Color.DimGray
        Me.lblCounselSolution.Location = New System.Drawing.Point(8, 280)
        Me.lblCounselSolution.Size = New System.Drawing.Size(104, 24)
        Me.lblCounselSolution.Text = "처리 내용"
        Me.lblCounselSolution.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblCounselSolution.Name = "lblCounselSolution"
        '
        'txtCounselSolution
        '
        Me.txtCounselSolution.Location = New System.Drawing.Point(120, 280)
        Me.txtCounselSolution.Size = New System.Drawing.Size(448, 96)
        Me.txtCounselSolution.Multiline = True
        Me.txtCounselSolution.Name = "txtCounselSolution"
        Me.txtCounselSolution.TabIndex = 7
        '
        'frmMemberCounselAdd
        '
        Me.ClientSize = New System.Drawing.Size(592, 440)
        Me.Name = "frmMemberCounselAdd"
        Me.Text = "상담 등록"
        Me.pnlMain.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents lblMember As System.Windows.Forms.Label
    Friend WithEvents txtMemberName As RiverControl.RiverTextBox
    Friend WithEvents btnMemberSelect As RiverControl.RiverButton
    Friend WithEvents lblCounselStatus As System.Windows.Forms.Label
    Friend WithEvents cboCounselStatus As RiverControl.RiverCombo
    Friend WithEvents lblCounselDiv As System.Windows.Forms.Label
    Friend WithEvents cboCounselDiv As RiverControl.RiverCombo
    Friend WithEvents lblCounselMethod As System.Windows.Forms.Label
    Friend WithEvents cboCounselMethod As RiverControl.RiverCombo
    Friend WithEvents lblCounselUserName As System.Windows.Forms.Label
    Friend WithEvents cboCounselUserName As RiverControl.RiverCombo
    Friend WithEvents lblCounselContents As System.Windows.Forms.Label
    Friend WithEvents txtCounselContents As RiverControl.RiverTextBox
    Friend WithEvents lblCounselSolution As System.Windows.Forms.Label
    Friend WithEvents txtCounselSolution As RiverControl.RiverTextBox
End Class
