<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmKsNetVanCheck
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
        Me.rdoVanDiv0 = New System.Windows.Forms.RadioButton()
        Me.rdoVanDiv1 = New System.Windows.Forms.RadioButton()
        Me.rdoVanDiv2 = New System.Windows.Forms.RadioButton()
        Me.pnlMain.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(320, 188)
        Me.btnCancel.Text = "취소"
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(208, 188)
        Me.btnOk.Text = "다음"
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.lblInfo)
        Me.pnlMain.Controls.Add(Me.rdoVanDiv0)
        Me.pnlMain.Controls.Add(Me.rdoVanDiv1)
        Me.pnlMain.Controls.Add(Me.rdoVanDiv2)
        Me.pnlMain.Size = New System.Drawing.Size(416, 172)
        '
        'lblInfo
        '
        Me.lblInfo.BackColor = System.Drawing.Color.Transparent
        Me.lblInfo.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblInfo.Location = New System.Drawing.Point(16, 16)
        Me.lblInfo.Name = "lblInfo"
        Me.lblInfo.Size = New System.Drawing.Size(384, 28)
        Me.lblInfo.TabIndex = 0
        Me.lblInfo.Text = "현재 매장에서 사용 중인 카드 단말기가 있습니까?"
        Me.lblInfo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'rdoVanDiv0
        '
        Me.rdoVanDiv0.Location = New System.Drawing.Point(32, 56)
        Me.rdoVanDiv0.Name = "rdoVanDiv0"
        Me.rdoVanDiv0.Size = New System.Drawing.Size(368, 28)
        Me.rdoVanDiv0.TabIndex = 1
        Me.rdoVanDiv0.Text = "사용 중인 카드 단말기가 없습니다. (신규)"
        '
        'rdoVanDiv1
        '
        Me.rdoVanDiv1.Location = New System.Drawing.Point(32, 92)
        Me.rdoVanDiv1.Name = "rdoVanDiv1"
        Me.rdoVanDiv1.Size = New System.Drawing.Size(368, 28)
        Me.rdoVanDiv1.TabIndex = 2
        Me.rdoVanDiv1.Text = "다른 VAN사의 카드 단말기를 사용 중입니다."
        '
        'rdoVanDiv2
        '
        Me.rdoVanDiv2.Location = New System.Drawing.Point(32, 128)
        Me.rdoVanDiv2.Name = "rdoVanDiv2"
        Me.rdoVanDiv2.Size = New System.Drawing.Size(368, 28)
        Me.rdoVanDiv2.TabIndex = 3
        Me.rdoVanDiv2.Text = "KSNET 카드 단말기를 사용 중입니다."
        '
        'frmKsNetVanCheck
        '
        Me.ClientSize = New System.Drawing.Size(432, 228)
        Me.Name = "frmKsNetVanCheck"
        Me.Text = "VAN 사용 확인"
        Me.pnlMain.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblInfo As System.Windows.Forms.Label
    Friend WithEvents rdoVanDiv0 As System.Windows.Forms.RadioButton
    Friend WithEvents rdoVanDiv1 As System.Windows.Forms.RadioButton
    Friend WithEvents rdoVanDiv2 As System.Windows.Forms.RadioButton
End Class
