<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmConfigAdverChannelAdd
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
        Me.txtAdverChannel = New RiverControl.RiverTextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.btnColorPicker = New RiverControl.rcColorPicker()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.pnlMain.SuspendLayout()
        CType(dt, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.pnlMain.Controls.Add(Me.btnColorPicker)
        Me.pnlMain.Controls.Add(Me.Label1)
        Me.pnlMain.Controls.Add(Me.txtAdverChannel)
        Me.pnlMain.Controls.Add(Me.Label2)
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Size = New System.Drawing.Size(408, 152)
        '
        'txtAdverChannel
        '
        Me.txtAdverChannel.BackColor = System.Drawing.Color.White
        Me.txtAdverChannel.ForeColor = System.Drawing.Color.Black
        Me.txtAdverChannel.Location = New System.Drawing.Point(120, 40)
        Me.txtAdverChannel.MaxLength = 10
        Me.txtAdverChannel.Name = "txtAdverChannel"
        Me.txtAdverChannel.SetBackColor = System.Drawing.Color.White
        Me.txtAdverChannel.SetBackColorChange = True
        Me.txtAdverChannel.SetEnterToTabTF = False
        Me.txtAdverChannel.SetForeColor = System.Drawing.Color.Black
        Me.txtAdverChannel.SetInputAutoComma = False
        Me.txtAdverChannel.SetInputDecimalPoint = False
        Me.txtAdverChannel.SetInputMinus = False
        Me.txtAdverChannel.SetInputNumber = False
        Me.txtAdverChannel.SetInputPlus = False
        Me.txtAdverChannel.Size = New System.Drawing.Size(280, 25)
        Me.txtAdverChannel.TabIndex = 2
        Me.txtAdverChannel.TextDefault = ""
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.ForeColor = System.Drawing.Color.DimGray
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Location = New System.Drawing.Point(8, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(104, 24)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "유입경로명"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label14.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label14.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label14.Location = New System.Drawing.Point(8, 8)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(384, 23)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "유입 경로 설정"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnColorPicker
        '
        Me.btnColorPicker.BackColor = System.Drawing.SystemColors.Control
        Me.btnColorPicker.fnSetText = "변경"
        Me.btnColorPicker.Location = New System.Drawing.Point(120, 72)
        Me.btnColorPicker.Name = "btnColorPicker"
        Me.btnColorPicker.Size = New System.Drawing.Size(88, 24)
        Me.btnColorPicker.TabIndex = 8
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(8, 72)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 24)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "글자색"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmConfigAdverChannelAdd
        '
        Me.ClientSize = New System.Drawing.Size(424, 208)
        Me.Name = "frmConfigAdverChannelAdd"
        Me.Text = "유입 경로 설정"
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents txtAdverChannel As RiverControl.RiverTextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents btnColorPicker As RiverControl.rcColorPicker
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
