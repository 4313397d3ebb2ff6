<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmInstallSaleMemoInput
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
        Me.txtMemo = New RiverControl.RiverTextBox()
        Me.pnlMain.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(192, 184)
        Me.btnOk.Text = "확인"
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(304, 184)
        Me.btnCancel.Text = "취소"
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.txtMemo)
        Me.pnlMain.Controls.Add(Me.lblTitle)
        Me.pnlMain.Size = New System.Drawing.Size(400, 168)
        '
        'lblTitle
        '
        Me.lblTitle.BackColor = System.Drawing.Color.Transparent
        Me.lblTitle.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.lblTitle.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblTitle.Size = New System.Drawing.Size(300, 23)
        Me.lblTitle.Text = "메모 입력"
        Me.lblTitle.Name = "lblTitle"
        '
        'txtMemo
        '
        Me.txtMemo.Location = New System.Drawing.Point(8, 40)
        Me.txtMemo.Size = New System.Drawing.Size(384, 120)
        Me.txtMemo.Multiline = True
        Me.txtMemo.MaxLength = 200
        Me.txtMemo.Name = "txtMemo"
        Me.txtMemo.TabIndex = 0
        '
        'frmInstallSaleMemoInput
        '
        Me.ClientSize = New System.Drawing.Size(416, 224)
        Me.Name = "frmInstallSaleMemoInput"
        Me.Text = "메모 입력"
        Me.pnlMain.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents txtMemo As RiverControl.RiverTextBox
End Class
