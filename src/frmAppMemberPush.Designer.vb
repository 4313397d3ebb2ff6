<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAppMemberPush
    Inherits RenriLia.frm00ShowDialog

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtPushMsg = New RiverControl.RiverTextBox()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(480, 185)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(368, 185)
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.txtPushMsg)
        Me.pnlMain.Controls.Add(Me.Label7)
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Size = New System.Drawing.Size(576, 168)
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label14.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label14.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label14.Location = New System.Drawing.Point(8, 8)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(328, 23)
        Me.Label14.TabIndex = 96
        Me.Label14.Text = "푸시 전송"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.Label7.ForeColor = System.Drawing.Color.DimGray
        Me.Label7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label7.Location = New System.Drawing.Point(8, 32)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(560, 23)
        Me.Label7.TabIndex = 97
        Me.Label7.Text = "회원앱을 사용중인 회원에게 푸시 알림을 전송합니다."
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPushMsg
        '
        Me.txtPushMsg.AcceptsReturn = True
        Me.txtPushMsg.BackColor = System.Drawing.Color.White
        Me.txtPushMsg.ForeColor = System.Drawing.Color.Black
        Me.txtPushMsg.Location = New System.Drawing.Point(8, 64)
        Me.txtPushMsg.MaxLength = 1000
        Me.txtPushMsg.Multiline = True
        Me.txtPushMsg.Name = "txtPushMsg"
        Me.txtPushMsg.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtPushMsg.SetBackColor = System.Drawing.Color.White
        Me.txtPushMsg.SetBackColorChange = True
        Me.txtPushMsg.SetEnterToTabTF = False
        Me.txtPushMsg.SetForeColor = System.Drawing.Color.Black
        Me.txtPushMsg.SetInputAutoComma = False
        Me.txtPushMsg.SetInputDecimalPoint = False
        Me.txtPushMsg.SetInputMinus = False
        Me.txtPushMsg.SetInputNumber = False
        Me.txtPushMsg.SetInputPlus = False
        Me.txtPushMsg.Size = New System.Drawing.Size(560, 96)
        Me.txtPushMsg.TabIndex = 98
        Me.txtPushMsg.TextDefault = ""
        '
        'frmAppMemberPush
        '
        Me.ClientSize = New System.Drawing.Size(592, 225)
        Me.Name = "frmAppMemberPush"
        Me.Text = "푸시 전송"
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label14 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents txtPushMsg As RiverControl.RiverTextBox
End Class
