<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBoardCategoryAdd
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
        Me.txtCategoryName = New RiverControl.RiverTextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtDocTemplate = New RiverControl.RiverTextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(480, 216)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(368, 216)
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.txtDocTemplate)
        Me.pnlMain.Controls.Add(Me.Label3)
        Me.pnlMain.Controls.Add(Me.txtCategoryName)
        Me.pnlMain.Controls.Add(Me.Label2)
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Size = New System.Drawing.Size(576, 200)
        '
        'txtCategoryName
        '
        Me.txtCategoryName.BackColor = System.Drawing.Color.White
        Me.txtCategoryName.ForeColor = System.Drawing.Color.Black
        Me.txtCategoryName.Location = New System.Drawing.Point(120, 40)
        Me.txtCategoryName.MaxLength = 20
        Me.txtCategoryName.Name = "txtCategoryName"
        Me.txtCategoryName.SetBackColor = System.Drawing.Color.White
        Me.txtCategoryName.SetBackColorChange = True
        Me.txtCategoryName.SetEnterToTabTF = False
        Me.txtCategoryName.SetForeColor = System.Drawing.Color.Black
        Me.txtCategoryName.SetInputAutoComma = False
        Me.txtCategoryName.SetInputDecimalPoint = False
        Me.txtCategoryName.SetInputMinus = False
        Me.txtCategoryName.SetInputNumber = False
        Me.txtCategoryName.SetInputPlus = False
        Me.txtCategoryName.Size = New System.Drawing.Size(200, 25)
        Me.txtCategoryName.TabIndex = 2
        Me.txtCategoryName.TextDefault = ""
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
        Me.Label2.Text = "게시판명"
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
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "게시판"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtDocTemplate
        '
        Me.txtDocTemplate.AcceptsReturn = True
        Me.txtDocTemplate.BackColor = System.Drawing.Color.White
        Me.txtDocTemplate.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.txtDocTemplate.ForeColor = System.Drawing.Color.Black
        Me.txtDocTemplate.Location = New System.Drawing.Point(120, 72)
        Me.txtDocTemplate.MaxLength = 200
        Me.txtDocTemplate.Multiline = True
        Me.txtDocTemplate.Name = "txtDocTemplate"
        Me.txtDocTemplate.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtDocTemplate.SetBackColor = System.Drawing.Color.White
        Me.txtDocTemplate.SetBackColorChange = True
        Me.txtDocTemplate.SetEnterToTabTF = False
        Me.txtDocTemplate.SetForeColor = System.Drawing.Color.Black
        Me.txtDocTemplate.SetInputAutoComma = True
        Me.txtDocTemplate.SetInputDecimalPoint = False
        Me.txtDocTemplate.SetInputMinus = False
        Me.txtDocTemplate.SetInputNumber = False
        Me.txtDocTemplate.SetInputPlus = False
        Me.txtDocTemplate.Size = New System.Drawing.Size(448, 120)
        Me.txtDocTemplate.TabIndex = 5
        Me.txtDocTemplate.TextDefault = ""
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label3.ForeColor = System.Drawing.Color.DimGray
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(8, 72)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(104, 24)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "입력 기본값"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmBoardCategoryAdd
        '
        Me.ClientSize = New System.Drawing.Size(592, 256)
        Me.Name = "frmBoardCategoryAdd"
        Me.Text = "게시판 추가"
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents txtCategoryName As RiverControl.RiverTextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents txtDocTemplate As RiverControl.RiverTextBox
    Friend WithEvents Label3 As Label
End Class
