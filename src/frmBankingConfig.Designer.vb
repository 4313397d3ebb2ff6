<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBankingConfig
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
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.chkPayTF = New RiverControl.rcCheckBox()
        Me.RcCheckBox1 = New RiverControl.rcCheckBox()
        Me.RcCheckBox2 = New RiverControl.rcCheckBox()
        Me.RcCheckBox3 = New RiverControl.rcCheckBox()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(336, 400)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(224, 400)
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.RcCheckBox3)
        Me.pnlMain.Controls.Add(Me.RcCheckBox2)
        Me.pnlMain.Controls.Add(Me.RcCheckBox1)
        Me.pnlMain.Controls.Add(Me.chkPayTF)
        Me.pnlMain.Controls.Add(Me.Label6)
        Me.pnlMain.Controls.Add(Me.Label2)
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Size = New System.Drawing.Size(432, 384)
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label14.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label14.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label14.Location = New System.Drawing.Point(8, 8)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(416, 23)
        Me.Label14.TabIndex = 2
        Me.Label14.Text = "입출금 문자 설정"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.ForeColor = System.Drawing.Color.DimGray
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Location = New System.Drawing.Point(8, 64)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(104, 24)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "문자 수신"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.DimGray
        Me.Label6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label6.Location = New System.Drawing.Point(8, 32)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(416, 23)
        Me.Label6.TabIndex = 41
        Me.Label6.Text = "입출금 문자를 수신하여 통장 거래 내역에 자동으로 등록합니다."
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkPayTF
        '
        Me.chkPayTF.BackColor = System.Drawing.Color.Transparent
        Me.chkPayTF.Checked = False
        Me.chkPayTF.EventEnabled = True
        Me.chkPayTF.fnGetText = "국민은행"
        Me.chkPayTF.Location = New System.Drawing.Point(120, 64)
        Me.chkPayTF.Name = "chkPayTF"
        Me.chkPayTF.Size = New System.Drawing.Size(128, 24)
        Me.chkPayTF.TabIndex = 42
        '
        'RcCheckBox1
        '
        Me.RcCheckBox1.BackColor = System.Drawing.Color.Transparent
        Me.RcCheckBox1.Checked = False
        Me.RcCheckBox1.EventEnabled = True
        Me.RcCheckBox1.fnGetText = "신한은행"
        Me.RcCheckBox1.Location = New System.Drawing.Point(120, 96)
        Me.RcCheckBox1.Name = "RcCheckBox1"
        Me.RcCheckBox1.Size = New System.Drawing.Size(128, 24)
        Me.RcCheckBox1.TabIndex = 43
        '
        'RcCheckBox2
        '
        Me.RcCheckBox2.BackColor = System.Drawing.Color.Transparent
        Me.RcCheckBox2.Checked = False
        Me.RcCheckBox2.Enabled = False
        Me.RcCheckBox2.EventEnabled = True
        Me.RcCheckBox2.fnGetText = "우리은행"
        Me.RcCheckBox2.Location = New System.Drawing.Point(120, 128)
        Me.RcCheckBox2.Name = "RcCheckBox2"
        Me.RcCheckBox2.Size = New System.Drawing.Size(128, 24)
        Me.RcCheckBox2.TabIndex = 44
        '
        'RcCheckBox3
        '
        Me.RcCheckBox3.BackColor = System.Drawing.Color.Transparent
        Me.RcCheckBox3.Checked = False
        Me.RcCheckBox3.Enabled = False
        Me.RcCheckBox3.EventEnabled = True
        Me.RcCheckBox3.fnGetText = "농협"
        Me.RcCheckBox3.Location = New System.Drawing.Point(120, 160)
        Me.RcCheckBox3.Name = "RcCheckBox3"
        Me.RcCheckBox3.Size = New System.Drawing.Size(128, 24)
        Me.RcCheckBox3.TabIndex = 45
        '
        'frmBankingConfig
        '
        Me.ClientSize = New System.Drawing.Size(448, 440)
        Me.Name = "frmBankingConfig"
        Me.Text = "입출금 문자 설정"
        Me.pnlMain.ResumeLayout(False)
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label14 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents RcCheckBox3 As RiverControl.rcCheckBox
    Friend WithEvents RcCheckBox2 As RiverControl.rcCheckBox
    Friend WithEvents RcCheckBox1 As RiverControl.rcCheckBox
    Friend WithEvents chkPayTF As RiverControl.rcCheckBox
End Class
