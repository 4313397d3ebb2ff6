<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmConfigCounselDivAdd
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
        Me.txtCounselDivName = New RiverControl.RiverTextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtCounselSolutionForm = New RiverControl.RiverTextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtCounselContentsForm = New RiverControl.RiverTextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.RcCommentLabel1 = New RiverControl.rcCommentLabel()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(472, 376)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(360, 376)
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.RcCommentLabel1)
        Me.pnlMain.Controls.Add(Me.txtCounselSolutionForm)
        Me.pnlMain.Controls.Add(Me.Label4)
        Me.pnlMain.Controls.Add(Me.txtCounselContentsForm)
        Me.pnlMain.Controls.Add(Me.Label3)
        Me.pnlMain.Controls.Add(Me.txtCounselDivName)
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Controls.Add(Me.Label2)
        Me.pnlMain.Size = New System.Drawing.Size(568, 360)
        '
        'txtCounselDivName
        '
        Me.txtCounselDivName.BackColor = System.Drawing.Color.White
        Me.txtCounselDivName.ForeColor = System.Drawing.Color.Black
        Me.txtCounselDivName.Location = New System.Drawing.Point(120, 40)
        Me.txtCounselDivName.MaxLength = 10
        Me.txtCounselDivName.Name = "txtCounselDivName"
        Me.txtCounselDivName.SetBackColor = System.Drawing.Color.White
        Me.txtCounselDivName.SetBackColorChange = True
        Me.txtCounselDivName.SetEnterToTabTF = False
        Me.txtCounselDivName.SetForeColor = System.Drawing.Color.Black
        Me.txtCounselDivName.SetInputAutoComma = False
        Me.txtCounselDivName.SetInputDecimalPoint = False
        Me.txtCounselDivName.SetInputMinus = False
        Me.txtCounselDivName.SetInputNumber = False
        Me.txtCounselDivName.SetInputPlus = False
        Me.txtCounselDivName.Size = New System.Drawing.Size(440, 25)
        Me.txtCounselDivName.TabIndex = 2
        Me.txtCounselDivName.TextDefault = ""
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
        Me.Label14.Text = "상담 구분 등록"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.Label2.Text = "상담구분명"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtCounselSolutionForm
        '
        Me.txtCounselSolutionForm.AcceptsReturn = True
        Me.txtCounselSolutionForm.BackColor = System.Drawing.Color.White
        Me.txtCounselSolutionForm.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.txtCounselSolutionForm.ForeColor = System.Drawing.Color.Black
        Me.txtCounselSolutionForm.Location = New System.Drawing.Point(120, 232)
        Me.txtCounselSolutionForm.MaxLength = 1000
        Me.txtCounselSolutionForm.Multiline = True
        Me.txtCounselSolutionForm.Name = "txtCounselSolutionForm"
        Me.txtCounselSolutionForm.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtCounselSolutionForm.SetBackColor = System.Drawing.Color.White
        Me.txtCounselSolutionForm.SetBackColorChange = True
        Me.txtCounselSolutionForm.SetEnterToTabTF = False
        Me.txtCounselSolutionForm.SetForeColor = System.Drawing.Color.Black
        Me.txtCounselSolutionForm.SetInputAutoComma = True
        Me.txtCounselSolutionForm.SetInputDecimalPoint = False
        Me.txtCounselSolutionForm.SetInputMinus = False
        Me.txtCounselSolutionForm.SetInputNumber = False
        Me.txtCounselSolutionForm.SetInputPlus = False
        Me.txtCounselSolutionForm.Size = New System.Drawing.Size(440, 120)
        Me.txtCounselSolutionForm.TabIndex = 7
        Me.txtCounselSolutionForm.TextDefault = ""
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label4.ForeColor = System.Drawing.Color.DimGray
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.Location = New System.Drawing.Point(8, 232)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(104, 24)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "조치사항 기본값"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtCounselContentsForm
        '
        Me.txtCounselContentsForm.AcceptsReturn = True
        Me.txtCounselContentsForm.BackColor = System.Drawing.Color.White
        Me.txtCounselContentsForm.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.txtCounselContentsForm.ForeColor = System.Drawing.Color.Black
        Me.txtCounselContentsForm.Location = New System.Drawing.Point(120, 104)
        Me.txtCounselContentsForm.MaxLength = 1000
        Me.txtCounselContentsForm.Multiline = True
        Me.txtCounselContentsForm.Name = "txtCounselContentsForm"
        Me.txtCounselContentsForm.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtCounselContentsForm.SetBackColor = System.Drawing.Color.White
        Me.txtCounselContentsForm.SetBackColorChange = True
        Me.txtCounselContentsForm.SetEnterToTabTF = False
        Me.txtCounselContentsForm.SetForeColor = System.Drawing.Color.Black
        Me.txtCounselContentsForm.SetInputAutoComma = True
        Me.txtCounselContentsForm.SetInputDecimalPoint = False
        Me.txtCounselContentsForm.SetInputMinus = False
        Me.txtCounselContentsForm.SetInputNumber = False
        Me.txtCounselContentsForm.SetInputPlus = False
        Me.txtCounselContentsForm.Size = New System.Drawing.Size(440, 120)
        Me.txtCounselContentsForm.TabIndex = 5
        Me.txtCounselContentsForm.TextDefault = ""
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label3.ForeColor = System.Drawing.Color.DimGray
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(8, 104)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(104, 24)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "상담내용 기본값"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RcCommentLabel1
        '
        Me.RcCommentLabel1.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel1.fnSetText = "구분 선택시 아래 기본값이 자동 입력됩니다."
        Me.RcCommentLabel1.Location = New System.Drawing.Point(120, 72)
        Me.RcCommentLabel1.Name = "RcCommentLabel1"
        Me.RcCommentLabel1.Size = New System.Drawing.Size(440, 24)
        Me.RcCommentLabel1.TabIndex = 3
        '
        'frmConfigCounselDivAdd
        '
        Me.ClientSize = New System.Drawing.Size(584, 416)
        Me.Name = "frmConfigCounselDivAdd"
        Me.Text = "상담 구분 등록"
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents txtCounselDivName As RiverControl.RiverTextBox
    Friend WithEvents Label14 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents RcCommentLabel1 As RiverControl.rcCommentLabel
    Friend WithEvents txtCounselSolutionForm As RiverControl.RiverTextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents txtCounselContentsForm As RiverControl.RiverTextBox
    Friend WithEvents Label3 As Label
End Class
