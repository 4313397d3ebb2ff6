<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmStaffWorkTypeAdd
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
    '이 프로시저는 Windows Form 디자이너를 사용하여 수정할 수 있습니다.  
    '코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.txtWorkTypeName = New RiverControl.RiverTextBox()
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
        Me.pnlMain.Controls.Add(Me.txtWorkTypeName)
        Me.pnlMain.Controls.Add(Me.Label2)
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Size = New System.Drawing.Size(432, 176)
        '
        'txtWorkTypeName
        '
        Me.txtWorkTypeName.BackColor = System.Drawing.Color.White
        Me.txtWorkTypeName.ForeColor = System.Drawing.Color.Black
        Me.txtWorkTypeName.Location = New System.Drawing.Point(120, 41)
        Me.txtWorkTypeName.MaxLength = 20
        Me.txtWorkTypeName.Name = "txtWorkTypeName"
        Me.txtWorkTypeName.SetBackColor = System.Drawing.Color.White
        Me.txtWorkTypeName.SetBackColorChange = True
        Me.txtWorkTypeName.SetEnterToTabTF = False
        Me.txtWorkTypeName.SetForeColor = System.Drawing.Color.Black
        Me.txtWorkTypeName.SetInputAutoComma = False
        Me.txtWorkTypeName.SetInputDecimalPoint = False
        Me.txtWorkTypeName.SetInputMinus = False
        Me.txtWorkTypeName.SetInputNumber = False
        Me.txtWorkTypeName.SetInputPlus = False
        Me.txtWorkTypeName.Size = New System.Drawing.Size(304, 25)
        Me.txtWorkTypeName.TabIndex = 8
        Me.txtWorkTypeName.TextDefault = ""
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.ForeColor = System.Drawing.Color.DimGray
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Location = New System.Drawing.Point(8, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(104, 24)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "고용 형태"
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
        Me.Label14.TabIndex = 6
        Me.Label14.Text = "고용 형태 등록"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmStaffWorkTypeAdd
        '
        Me.ClientSize = New System.Drawing.Size(448, 232)
        Me.Name = "frmStaffWorkTypeAdd"
        Me.Text = "고용 형태 등록"
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents txtWorkTypeName As RiverControl.RiverTextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
End Class
