<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmProductUnitAdd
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
        Me.txtUnitName = New RiverControl.RiverTextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(336, 192)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(224, 192)
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.txtUnitName)
        Me.pnlMain.Controls.Add(Me.Label2)
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Size = New System.Drawing.Size(432, 176)
        '
        'txtUnitName
        '
        Me.txtUnitName.BackColor = System.Drawing.Color.White
        Me.txtUnitName.ForeColor = System.Drawing.Color.Black
        Me.txtUnitName.Location = New System.Drawing.Point(120, 41)
        Me.txtUnitName.MaxLength = 20
        Me.txtUnitName.Name = "txtUnitName"
        Me.txtUnitName.SetBackColorChange = True
        Me.txtUnitName.SetEnterToTabTF = False
        Me.txtUnitName.SetForeColor = System.Drawing.Color.Black
        Me.txtUnitName.SetInputAutoComma = False
        Me.txtUnitName.SetInputDecimalPoint = False
        Me.txtUnitName.SetInputMinus = False
        Me.txtUnitName.SetInputNumber = False
        Me.txtUnitName.SetInputPlus = False
        Me.txtUnitName.Size = New System.Drawing.Size(304, 25)
        Me.txtUnitName.TabIndex = 5
        Me.txtUnitName.TextDefault = ""
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.ForeColor = System.Drawing.Color.DimGray
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Location = New System.Drawing.Point(8, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(104, 24)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "단위명"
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
        Me.Label14.Size = New System.Drawing.Size(416, 23)
        Me.Label14.TabIndex = 3
        Me.Label14.Text = "단위 등록"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmProductUnitAdd
        '
        Me.ClientSize = New System.Drawing.Size(448, 232)
        Me.Name = "frmProductUnitAdd"
        Me.Text = "단위 등록"
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents txtUnitName As RiverControl.RiverTextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents Label14 As Label
End Class
