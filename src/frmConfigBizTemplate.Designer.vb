<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmConfigBizTemplate
    Inherits frm00ShowDialog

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
        Me.txtBizLogTemplate = New RiverControl.RiverTextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtPlanTemplate = New RiverControl.RiverTextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtBizPlanTemplate = New RiverControl.RiverTextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(480, 463)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(368, 463)
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.txtBizPlanTemplate)
        Me.pnlMain.Controls.Add(Me.Label2)
        Me.pnlMain.Controls.Add(Me.Label1)
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Controls.Add(Me.txtBizLogTemplate)
        Me.pnlMain.Controls.Add(Me.Label4)
        Me.pnlMain.Controls.Add(Me.txtPlanTemplate)
        Me.pnlMain.Controls.Add(Me.Label3)
        Me.pnlMain.Size = New System.Drawing.Size(576, 448)
        '
        'txtBizLogTemplate
        '
        Me.txtBizLogTemplate.AcceptsReturn = True
        Me.txtBizLogTemplate.BackColor = System.Drawing.Color.White
        Me.txtBizLogTemplate.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.txtBizLogTemplate.ForeColor = System.Drawing.Color.Black
        Me.txtBizLogTemplate.Location = New System.Drawing.Point(120, 192)
        Me.txtBizLogTemplate.MaxLength = 200
        Me.txtBizLogTemplate.Multiline = True
        Me.txtBizLogTemplate.Name = "txtBizLogTemplate"
        Me.txtBizLogTemplate.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtBizLogTemplate.SetBackColor = System.Drawing.Color.White
        Me.txtBizLogTemplate.SetBackColorChange = True
        Me.txtBizLogTemplate.SetEnterToTabTF = False
        Me.txtBizLogTemplate.SetForeColor = System.Drawing.Color.Black
        Me.txtBizLogTemplate.SetInputAutoComma = True
        Me.txtBizLogTemplate.SetInputDecimalPoint = False
        Me.txtBizLogTemplate.SetInputMinus = False
        Me.txtBizLogTemplate.SetInputNumber = False
        Me.txtBizLogTemplate.SetInputPlus = False
        Me.txtBizLogTemplate.Size = New System.Drawing.Size(448, 120)
        Me.txtBizLogTemplate.TabIndex = 5
        Me.txtBizLogTemplate.TextDefault = ""
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label4.ForeColor = System.Drawing.Color.DimGray
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.Location = New System.Drawing.Point(8, 192)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(104, 24)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "업무내용 기본값"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPlanTemplate
        '
        Me.txtPlanTemplate.AcceptsReturn = True
        Me.txtPlanTemplate.BackColor = System.Drawing.Color.White
        Me.txtPlanTemplate.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.txtPlanTemplate.ForeColor = System.Drawing.Color.Black
        Me.txtPlanTemplate.Location = New System.Drawing.Point(120, 64)
        Me.txtPlanTemplate.MaxLength = 200
        Me.txtPlanTemplate.Multiline = True
        Me.txtPlanTemplate.Name = "txtPlanTemplate"
        Me.txtPlanTemplate.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtPlanTemplate.SetBackColor = System.Drawing.Color.White
        Me.txtPlanTemplate.SetBackColorChange = True
        Me.txtPlanTemplate.SetEnterToTabTF = False
        Me.txtPlanTemplate.SetForeColor = System.Drawing.Color.Black
        Me.txtPlanTemplate.SetInputAutoComma = True
        Me.txtPlanTemplate.SetInputDecimalPoint = False
        Me.txtPlanTemplate.SetInputMinus = False
        Me.txtPlanTemplate.SetInputNumber = False
        Me.txtPlanTemplate.SetInputPlus = False
        Me.txtPlanTemplate.Size = New System.Drawing.Size(448, 120)
        Me.txtPlanTemplate.TabIndex = 3
        Me.txtPlanTemplate.TextDefault = ""
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label3.ForeColor = System.Drawing.Color.DimGray
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(8, 64)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(104, 24)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "일정 기본값"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.Label14.Text = "입력 양식 설정"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(8, 32)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(560, 23)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "일정, 업무일지 등록시 기본적으로 표시될 양식을 설정합니다."
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtBizPlanTemplate
        '
        Me.txtBizPlanTemplate.AcceptsReturn = True
        Me.txtBizPlanTemplate.BackColor = System.Drawing.Color.White
        Me.txtBizPlanTemplate.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.txtBizPlanTemplate.ForeColor = System.Drawing.Color.Black
        Me.txtBizPlanTemplate.Location = New System.Drawing.Point(120, 320)
        Me.txtBizPlanTemplate.MaxLength = 200
        Me.txtBizPlanTemplate.Multiline = True
        Me.txtBizPlanTemplate.Name = "txtBizPlanTemplate"
        Me.txtBizPlanTemplate.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtBizPlanTemplate.SetBackColor = System.Drawing.Color.White
        Me.txtBizPlanTemplate.SetBackColorChange = True
        Me.txtBizPlanTemplate.SetEnterToTabTF = False
        Me.txtBizPlanTemplate.SetForeColor = System.Drawing.Color.Black
        Me.txtBizPlanTemplate.SetInputAutoComma = True
        Me.txtBizPlanTemplate.SetInputDecimalPoint = False
        Me.txtBizPlanTemplate.SetInputMinus = False
        Me.txtBizPlanTemplate.SetInputNumber = False
        Me.txtBizPlanTemplate.SetInputPlus = False
        Me.txtBizPlanTemplate.Size = New System.Drawing.Size(448, 120)
        Me.txtBizPlanTemplate.TabIndex = 7
        Me.txtBizPlanTemplate.TextDefault = ""
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.ForeColor = System.Drawing.Color.DimGray
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Location = New System.Drawing.Point(8, 320)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(104, 24)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "예정사항 기본값"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmConfigBizTemplate
        '
        Me.ClientSize = New System.Drawing.Size(592, 503)
        Me.Name = "frmConfigBizTemplate"
        Me.Text = "입력 양식 설정"
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents txtBizLogTemplate As RiverControl.RiverTextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents txtPlanTemplate As RiverControl.RiverTextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents txtBizPlanTemplate As RiverControl.RiverTextBox
    Friend WithEvents Label2 As Label
End Class
