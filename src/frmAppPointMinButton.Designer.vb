<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAppPointMinButton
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAppPointMinButton))
        Me.btnOpenMain = New System.Windows.Forms.Label()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(128, 104)
        Me.btnCancel.Visible = False
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(16, 104)
        Me.btnOk.Visible = False
        '
        'pnlMain
        '
        Me.pnlMain.Location = New System.Drawing.Point(169, 75)
        Me.pnlMain.Size = New System.Drawing.Size(56, 32)
        Me.pnlMain.Visible = False
        '
        'btnOpenMain
        '
        Me.btnOpenMain.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnOpenMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnOpenMain.Image = CType(resources.GetObject("btnOpenMain.Image"), System.Drawing.Image)
        Me.btnOpenMain.Location = New System.Drawing.Point(0, 0)
        Me.btnOpenMain.MaximumSize = New System.Drawing.Size(80, 80)
        Me.btnOpenMain.MinimumSize = New System.Drawing.Size(80, 80)
        Me.btnOpenMain.Name = "btnOpenMain"
        Me.btnOpenMain.Size = New System.Drawing.Size(80, 80)
        Me.btnOpenMain.TabIndex = 4
        Me.btnOpenMain.Text = " "
        Me.btnOpenMain.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmAppPointMinButton
        '
        Me.ClientSize = New System.Drawing.Size(80, 80)
        Me.Controls.Add(Me.btnOpenMain)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmAppPointMinButton"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.TopMost = True
        Me.Controls.SetChildIndex(Me.pnlMain, 0)
        Me.Controls.SetChildIndex(Me.btnOk, 0)
        Me.Controls.SetChildIndex(Me.btnCancel, 0)
        Me.Controls.SetChildIndex(Me.btnOpenMain, 0)
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnOpenMain As Label
End Class
