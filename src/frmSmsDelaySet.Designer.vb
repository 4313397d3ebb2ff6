<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSmsDelaySet
    Inherits frm00ShowDialog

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
        Me.Label13 = New System.Windows.Forms.Label()
        Me.cboDelayCount = New RiverControl.RiverCombo()
        Me.cboDelayMinute = New RiverControl.RiverCombo()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(336, 144)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(224, 144)
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.Label3)
        Me.pnlMain.Controls.Add(Me.Label2)
        Me.pnlMain.Controls.Add(Me.cboDelayMinute)
        Me.pnlMain.Controls.Add(Me.cboDelayCount)
        Me.pnlMain.Controls.Add(Me.Label13)
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Size = New System.Drawing.Size(432, 128)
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
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "지연 전송"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.DimGray
        Me.Label13.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label13.Location = New System.Drawing.Point(8, 32)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(416, 23)
        Me.Label13.TabIndex = 1
        Me.Label13.Text = "SMS 전송간에 지연 시간을 두어 콜센터 부하를 줄일 수 있습니다."
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboDelayCount
        '
        Me.cboDelayCount.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboDelayCount.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDelayCount.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboDelayCount.ItemHeight = 19
        Me.cboDelayCount.Location = New System.Drawing.Point(120, 64)
        Me.cboDelayCount.Name = "cboDelayCount"
        Me.cboDelayCount.Size = New System.Drawing.Size(128, 25)
        Me.cboDelayCount.TabIndex = 2
        '
        'cboDelayMinute
        '
        Me.cboDelayMinute.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboDelayMinute.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDelayMinute.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboDelayMinute.ItemHeight = 19
        Me.cboDelayMinute.Location = New System.Drawing.Point(120, 96)
        Me.cboDelayMinute.Name = "cboDelayMinute"
        Me.cboDelayMinute.Size = New System.Drawing.Size(128, 25)
        Me.cboDelayMinute.TabIndex = 4
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.ForeColor = System.Drawing.Color.DimGray
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Location = New System.Drawing.Point(8, 64)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(104, 24)
        Me.Label2.TabIndex = 53
        Me.Label2.Text = "건수"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label3.ForeColor = System.Drawing.Color.DimGray
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(8, 96)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(104, 24)
        Me.Label3.TabIndex = 54
        Me.Label3.Text = "시간"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmSmsDelaySet
        '
        Me.ClientSize = New System.Drawing.Size(448, 184)
        Me.Name = "frmSmsDelaySet"
        Me.Text = "지연 전송"
        Me.pnlMain.ResumeLayout(False)
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label14 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents cboDelayCount As RiverControl.RiverCombo
    Friend WithEvents cboDelayMinute As RiverControl.RiverCombo
End Class
