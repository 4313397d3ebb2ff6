<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmConfigVisitPurposeAdd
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
        Me.txtVisitTitle = New RiverControl.RiverTextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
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
        Me.pnlMain.Controls.Add(Me.txtVisitTitle)
        Me.pnlMain.Controls.Add(Me.Label2)
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Size = New System.Drawing.Size(408, 152)
        '
        'txtVisitTitle
        '
        Me.txtVisitTitle.BackColor = System.Drawing.Color.White
        Me.txtVisitTitle.ForeColor = System.Drawing.Color.Black
        Me.txtVisitTitle.Location = New System.Drawing.Point(120, 40)
        Me.txtVisitTitle.MaxLength = 10
        Me.txtVisitTitle.Name = "txtVisitTitle"
        Me.txtVisitTitle.SetBackColor = System.Drawing.Color.White
        Me.txtVisitTitle.SetBackColorChange = True
        Me.txtVisitTitle.SetEnterToTabTF = False
        Me.txtVisitTitle.SetForeColor = System.Drawing.Color.Black
        Me.txtVisitTitle.SetInputAutoComma = False
        Me.txtVisitTitle.SetInputDecimalPoint = False
        Me.txtVisitTitle.SetInputMinus = False
        Me.txtVisitTitle.SetInputNumber = False
        Me.txtVisitTitle.SetInputPlus = False
        Me.txtVisitTitle.Size = New System.Drawing.Size(280, 25)
        Me.txtVisitTitle.TabIndex = 5
        Me.txtVisitTitle.TextDefault = ""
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
        Me.Label2.Text = "방문 목적명"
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
        Me.Label14.Size = New System.Drawing.Size(392, 23)
        Me.Label14.TabIndex = 3
        Me.Label14.Text = "방문 목적 설정"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmConfigVisitPurposeAdd
        '
        Me.ClientSize = New System.Drawing.Size(424, 208)
        Me.Name = "frmConfigVisitPurposeAdd"
        Me.Text = "방문 목적 설정"
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents txtVisitTitle As RiverControl.RiverTextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents Label14 As Label
End Class
