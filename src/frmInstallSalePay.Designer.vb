<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmInstallSalePay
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
        Me.UcInstallSalePay1 = New RenriLia.ucInstallSalePay()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(1144, 848)
        Me.btnCancel.Visible = False
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(1032, 848)
        Me.btnOk.Visible = False
        '
        'pnlMain
        '
        Me.pnlMain.Location = New System.Drawing.Point(904, 848)
        Me.pnlMain.Size = New System.Drawing.Size(120, 32)
        Me.pnlMain.Visible = False
        '
        'UcInstallSalePay1
        '
        Me.UcInstallSalePay1.BackColor = System.Drawing.Color.White
        Me.UcInstallSalePay1.Cursor = System.Windows.Forms.Cursors.Default
        Me.UcInstallSalePay1.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.UcInstallSalePay1.Location = New System.Drawing.Point(8, 8)
        Me.UcInstallSalePay1.Name = "UcInstallSalePay1"
        Me.UcInstallSalePay1.Size = New System.Drawing.Size(1240, 808)
        Me.UcInstallSalePay1.TabIndex = 3
        '
        'frmInstallSalePay
        '
        Me.ClientSize = New System.Drawing.Size(1256, 824)
        Me.Controls.Add(Me.UcInstallSalePay1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Sizable
        Me.MaximizeBox = True
        Me.MinimizeBox = True
        Me.Name = "frmInstallSalePay"
        Me.Text = "후불 판매"
        Me.Controls.SetChildIndex(Me.pnlMain, 0)
        Me.Controls.SetChildIndex(Me.btnOk, 0)
        Me.Controls.SetChildIndex(Me.btnCancel, 0)
        Me.Controls.SetChildIndex(Me.UcInstallSalePay1, 0)
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents UcInstallSalePay1 As RenriLia.ucInstallSalePay
End Class
