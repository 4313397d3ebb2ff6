<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmKsNetRegister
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
        Me.rdoComDiv0 = New System.Windows.Forms.RadioButton()
        Me.rdoComDiv1 = New System.Windows.Forms.RadioButton()
        Me.pnlMain.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(320, 152)
        Me.btnCancel.Text = "취소"
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(208, 152)
        Me.btnOk.Text = "다음"
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.lblInfo)
        Me.pnlMain.Controls.Add(Me.rdoComDiv0)
        Me.pnlMain.Controls.Add(Me.rdoComDiv1)
        Me.pnlMain.Size = New System.Drawing.Size(416, 136)
        '
        'lblInfo
        '
        Me.lblInfo.BackColor = System.Drawing.Color.Transparent
        Me.lblInfo.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblInfo.Location = New System.Drawing.Point(16, 16)
        Me.lblInfo.Name = "lblInfo"
        Me.lblInfo.Size = New System.Drawing.Size(384, 28)
        Me.lblInfo.TabIndex = 0
        Me.lblInfo.Text = "가맹 신청하실 사업자 구분을 선택하여 주세요."
        Me.lblInfo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'rdoComDiv0
        '
        Me.rdoComDiv0.Location = New System.Drawing.Point(32, 56)
        Me.rdoComDiv0.Name = "rdoComDiv0"
        Me.rdoComDiv0.Size = New System.Drawing.Size(368, 28)
        Me.rdoComDiv0.TabIndex = 1
        Me.rdoComDiv0.Text = "개인 사업자"
        '
        'rdoComDiv1
        '
        Me.rdoComDiv1.Location = New System.Drawing.Point(32, 92)
        Me.rdoComDiv1.Name = "rdoComDiv1"
        Me.rdoComDiv1.Size = New System.Drawing.Size(368, 28)
        Me.rdoComDiv1.TabIndex = 2
        Me.rdoComDiv1.Text = "법인 사업자"
        '
        'frmKsNetRegister
        '
        Me.ClientSize = New System.Drawing.Size(432, 192)
        Me.Name = "frmKsNetRegister"
        Me.Text = "사업자 구분 선택"
        Me.pnlMain.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblInfo As System.Windows.Forms.Label
    Friend WithEvents rdoComDiv0 As System.Windows.Forms.RadioButton
    Friend WithEvents rdoComDiv1 As System.Windows.Forms.RadioButton
End Class
