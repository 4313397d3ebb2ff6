<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmKakaoButtonSet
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
        Me.lblButtonName = New System.Windows.Forms.Label()
        Me.txtButtonName = New RiverControl.RiverTextBox()
        Me.lblButtonUrl = New System.Windows.Forms.Label()
        Me.txtButtonUrl = New RiverControl.RiverTextBox()
        Me.pnlMain.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(240, 136)
        Me.btnOk.Text = "확인"
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(352, 136)
        Me.btnCancel.Text = "취소"
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.txtButtonUrl)
        Me.pnlMain.Controls.Add(Me.lblButtonUrl)
        Me.pnlMain.Controls.Add(Me.txtButtonName)
        Me.pnlMain.Controls.Add(Me.lblButtonName)
        Me.pnlMain.Controls.Add(Me.lblTitle)
        Me.pnlMain.Size = New System.Drawing.Size(448, 120)
        '
        'lblTitle
        '
        Me.lblTitle.BackColor = System.Drawing.Color.Transparent
        Me.lblTitle.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.lblTitle.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblTitle.Size = New System.Drawing.Size(300, 23)
        Me.lblTitle.Text = "링크 버튼 설정"
        Me.lblTitle.Name = "lblTitle"
        '
        'lblButtonName
        '
        Me.lblButtonName.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblButtonName.ForeColor = System.Drawing.Color.DimGray
        Me.lblButtonName.Location = New System.Drawing.Point(8, 40)
        Me.lblButtonName.Size = New System.Drawing.Size(104, 24)
        Me.lblButtonName.Text = "버튼 이름"
        Me.lblButtonName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblButtonName.Name = "lblButtonName"
        '
        'txtButtonName
        '
        Me.txtButtonName.Location = New System.Drawing.Point(120, 40)
        Me.txtButtonName.Size = New System.Drawing.Size(320, 24)
        Me.txtButtonName.MaxLength = 14
        Me.txtButtonName.Name = "txtButtonName"
        Me.txtButtonName.TabIndex = 0
        '
        'lblButtonUrl
        '
        Me.lblButtonUrl.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblButtonUrl.ForeColor = System.Drawing.Color.DimGray
        Me.lblButtonUrl.Location = New System.Drawing.Point(8, 72)
        Me.lblButtonUrl.Size = New System.Drawing.Size(104, 24)
        Me.lblButtonUrl.Text = "연결 주소"
        Me.lblButtonUrl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblButtonUrl.Name = "lblButtonUrl"
        '
        'txtButtonUrl
        '
        Me.txtButtonUrl.Location = New System.Drawing.Point(120, 72)
        Me.txtButtonUrl.Size = New System.Drawing.Size(320, 24)
        Me.txtButtonUrl.Name = "txtButtonUrl"
        Me.txtButtonUrl.TabIndex = 1
        '
        'frmKakaoButtonSet
        '
        Me.ClientSize = New System.Drawing.Size(464, 176)
        Me.Name = "frmKakaoButtonSet"
        Me.Text = "버튼 설정"
        Me.pnlMain.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents lblButtonName As System.Windows.Forms.Label
    Friend WithEvents txtButtonName As RiverControl.RiverTextBox
    Friend WithEvents lblButtonUrl As System.Windows.Forms.Label
    Friend WithEvents txtButtonUrl As RiverControl.RiverTextBox
End Class
