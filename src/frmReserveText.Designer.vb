<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmReserveText
    Inherits RenriLia.frm00ShowDialog

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.txtFormDesc = New System.Windows.Forms.Label()
        Me.txtReserveText = New RiverControl.RiverTextBox()
        Me.lblFormTitle = New System.Windows.Forms.Label()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(480, 536)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(312, 536)
        Me.btnOk.Size = New System.Drawing.Size(160, 32)
        Me.btnOk.Text = "텍스트 전체 복사하기"
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.txtFormDesc)
        Me.pnlMain.Controls.Add(Me.txtReserveText)
        Me.pnlMain.Controls.Add(Me.lblFormTitle)
        Me.pnlMain.Size = New System.Drawing.Size(576, 520)
        '
        'txtFormDesc
        '
        Me.txtFormDesc.BackColor = System.Drawing.Color.Transparent
        Me.txtFormDesc.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.txtFormDesc.ForeColor = System.Drawing.Color.DimGray
        Me.txtFormDesc.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtFormDesc.Location = New System.Drawing.Point(8, 32)
        Me.txtFormDesc.Name = "txtFormDesc"
        Me.txtFormDesc.Size = New System.Drawing.Size(560, 23)
        Me.txtFormDesc.TabIndex = 26
        Me.txtFormDesc.Text = "비타민CRM에 등록된 정보를 텍스트로 변환하여 카카오톡 등으로 전달할 수 있습니다."
        Me.txtFormDesc.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtReserveText
        '
        Me.txtReserveText.AcceptsReturn = True
        Me.txtReserveText.BackColor = System.Drawing.Color.White
        Me.txtReserveText.Font = New System.Drawing.Font("맑은 고딕", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtReserveText.ForeColor = System.Drawing.Color.Black
        Me.txtReserveText.Location = New System.Drawing.Point(8, 64)
        Me.txtReserveText.MaxLength = 0
        Me.txtReserveText.Multiline = True
        Me.txtReserveText.Name = "txtReserveText"
        Me.txtReserveText.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtReserveText.SetBackColor = System.Drawing.Color.White
        Me.txtReserveText.SetBackColorChange = True
        Me.txtReserveText.SetEnterToTabTF = False
        Me.txtReserveText.SetForeColor = System.Drawing.Color.Black
        Me.txtReserveText.SetInputAutoComma = False
        Me.txtReserveText.SetInputDecimalPoint = False
        Me.txtReserveText.SetInputMinus = False
        Me.txtReserveText.SetInputNumber = False
        Me.txtReserveText.SetInputPlus = False
        Me.txtReserveText.Size = New System.Drawing.Size(560, 448)
        Me.txtReserveText.TabIndex = 25
        Me.txtReserveText.TextDefault = ""
        '
        'lblFormTitle
        '
        Me.lblFormTitle.BackColor = System.Drawing.Color.Transparent
        Me.lblFormTitle.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.lblFormTitle.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblFormTitle.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFormTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblFormTitle.Name = "lblFormTitle"
        Me.lblFormTitle.Size = New System.Drawing.Size(560, 23)
        Me.lblFormTitle.TabIndex = 24
        Me.lblFormTitle.Text = "텍스트 요약"
        Me.lblFormTitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmReserveText
        '
        Me.ClientSize = New System.Drawing.Size(592, 576)
        Me.Name = "frmReserveText"
        Me.Text = "텍스트 요약"
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents txtFormDesc As Windows.Forms.Label
    Friend WithEvents txtReserveText As RiverControl.RiverTextBox
    Friend WithEvents lblFormTitle As Windows.Forms.Label
End Class
