<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmInstallSaleRoomMove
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
        Me.cboRoomName = New RiverControl.RiverCombo()
        Me.Label109 = New System.Windows.Forms.Label()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(312, 168)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(200, 168)
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.Label109)
        Me.pnlMain.Controls.Add(Me.cboRoomName)
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Size = New System.Drawing.Size(408, 152)
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label14.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label14.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label14.Location = New System.Drawing.Point(8, 8)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(392, 23)
        Me.Label14.TabIndex = 6
        Me.Label14.Text = "호실 이동"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboRoomName
        '
        Me.cboRoomName.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboRoomName.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboRoomName.fnSetDefaultTextColor = False
        Me.cboRoomName.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboRoomName.ItemHeight = 19
        Me.cboRoomName.Location = New System.Drawing.Point(64, 88)
        Me.cboRoomName.Name = "cboRoomName"
        Me.cboRoomName.Size = New System.Drawing.Size(280, 25)
        Me.cboRoomName.TabIndex = 8
        '
        'Label109
        '
        Me.Label109.BackColor = System.Drawing.Color.Transparent
        Me.Label109.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.Label109.ForeColor = System.Drawing.Color.DimGray
        Me.Label109.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label109.Location = New System.Drawing.Point(8, 32)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(392, 23)
        Me.Label109.TabIndex = 77
        Me.Label109.Text = "이동할 호실을 선택하여 주세요."
        Me.Label109.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmInstallSaleRoomMove
        '
        Me.ClientSize = New System.Drawing.Size(424, 208)
        Me.Name = "frmInstallSaleRoomMove"
        Me.Text = "호실 이동"
        Me.pnlMain.ResumeLayout(False)
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents cboRoomName As RiverControl.RiverCombo
    Friend WithEvents Label109 As System.Windows.Forms.Label
End Class
