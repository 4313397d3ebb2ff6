<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmUserRegisterStep2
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
        Me.lblCompanyTitle = New System.Windows.Forms.Label()
        Me.txtCompanyTitle = New RiverControl.RiverTextBox()
        Me.lblUserDiv = New System.Windows.Forms.Label()
        Me.cboUserDiv = New RiverControl.RiverCombo()
        Me.lblUserArea = New System.Windows.Forms.Label()
        Me.cboUserArea = New RiverControl.RiverCombo()
        Me.pnlMain.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(320, 196)
        Me.btnCancel.Text = "취소"
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(208, 196)
        Me.btnOk.Text = "다음"
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.lblInfo)
        Me.pnlMain.Controls.Add(Me.lblCompanyTitle)
        Me.pnlMain.Controls.Add(Me.txtCompanyTitle)
        Me.pnlMain.Controls.Add(Me.lblUserDiv)
        Me.pnlMain.Controls.Add(Me.cboUserDiv)
        Me.pnlMain.Controls.Add(Me.lblUserArea)
        Me.pnlMain.Controls.Add(Me.cboUserArea)
        Me.pnlMain.Size = New System.Drawing.Size(416, 180)
        '
        'lblInfo
        '
        Me.lblInfo.BackColor = System.Drawing.Color.Transparent
        Me.lblInfo.ForeColor = System.Drawing.Color.Gray
        Me.lblInfo.Location = New System.Drawing.Point(16, 16)
        Me.lblInfo.Name = "lblInfo"
        Me.lblInfo.Size = New System.Drawing.Size(384, 40)
        Me.lblInfo.TabIndex = 0
        Me.lblInfo.Text = "매장명과 업종, 지역을 입력하여 주세요."
        Me.lblInfo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCompanyTitle
        '
        Me.lblCompanyTitle.BackColor = System.Drawing.Color.Transparent
        Me.lblCompanyTitle.Location = New System.Drawing.Point(16, 64)
        Me.lblCompanyTitle.Name = "lblCompanyTitle"
        Me.lblCompanyTitle.Size = New System.Drawing.Size(120, 28)
        Me.lblCompanyTitle.TabIndex = 1
        Me.lblCompanyTitle.Text = "매장명"
        Me.lblCompanyTitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtCompanyTitle
        '
        Me.txtCompanyTitle.Location = New System.Drawing.Point(144, 64)
        Me.txtCompanyTitle.MaxLength = 50
        Me.txtCompanyTitle.Name = "txtCompanyTitle"
        Me.txtCompanyTitle.Size = New System.Drawing.Size(240, 28)
        Me.txtCompanyTitle.TabIndex = 2
        Me.txtCompanyTitle.Text = ""
        '
        'lblUserDiv
        '
        Me.lblUserDiv.BackColor = System.Drawing.Color.Transparent
        Me.lblUserDiv.Location = New System.Drawing.Point(16, 100)
        Me.lblUserDiv.Name = "lblUserDiv"
        Me.lblUserDiv.Size = New System.Drawing.Size(120, 28)
        Me.lblUserDiv.TabIndex = 3
        Me.lblUserDiv.Text = "업종"
        Me.lblUserDiv.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboUserDiv
        '
        Me.cboUserDiv.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboUserDiv.Location = New System.Drawing.Point(144, 100)
        Me.cboUserDiv.Name = "cboUserDiv"
        Me.cboUserDiv.Size = New System.Drawing.Size(240, 28)
        Me.cboUserDiv.TabIndex = 4
        '
        'lblUserArea
        '
        Me.lblUserArea.BackColor = System.Drawing.Color.Transparent
        Me.lblUserArea.Location = New System.Drawing.Point(16, 136)
        Me.lblUserArea.Name = "lblUserArea"
        Me.lblUserArea.Size = New System.Drawing.Size(120, 28)
        Me.lblUserArea.TabIndex = 5
        Me.lblUserArea.Text = "지역"
        Me.lblUserArea.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboUserArea
        '
        Me.cboUserArea.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboUserArea.Location = New System.Drawing.Point(144, 136)
        Me.cboUserArea.Name = "cboUserArea"
        Me.cboUserArea.Size = New System.Drawing.Size(240, 28)
        Me.cboUserArea.TabIndex = 6
        '
        'frmUserRegisterStep2
        '
        Me.ClientSize = New System.Drawing.Size(432, 236)
        Me.Name = "frmUserRegisterStep2"
        Me.Text = "회원 가입 (2/3) - 매장 정보"
        Me.pnlMain.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblInfo As System.Windows.Forms.Label
    Friend WithEvents lblCompanyTitle As System.Windows.Forms.Label
    Friend WithEvents txtCompanyTitle As RiverControl.RiverTextBox
    Friend WithEvents lblUserDiv As System.Windows.Forms.Label
    Friend WithEvents cboUserDiv As RiverControl.RiverCombo
    Friend WithEvents lblUserArea As System.Windows.Forms.Label
    Friend WithEvents cboUserArea As RiverControl.RiverCombo
End Class
