<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmConfigCounselChartAdd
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
        Me.txtChartName = New RiverControl.RiverTextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.RcCommentLabel1 = New RiverControl.rcCommentLabel()
        Me.btnFileOpen = New RiverControl.RiverButton()
        Me.txtChartFileName = New RiverControl.RiverTextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ProgressBar = New System.Windows.Forms.ProgressBar()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(472, 152)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(360, 152)
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.RcCommentLabel1)
        Me.pnlMain.Controls.Add(Me.btnFileOpen)
        Me.pnlMain.Controls.Add(Me.txtChartFileName)
        Me.pnlMain.Controls.Add(Me.Label3)
        Me.pnlMain.Controls.Add(Me.txtChartName)
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Controls.Add(Me.Label2)
        Me.pnlMain.Size = New System.Drawing.Size(568, 136)
        '
        'txtChartName
        '
        Me.txtChartName.BackColor = System.Drawing.Color.White
        Me.txtChartName.ForeColor = System.Drawing.Color.Black
        Me.txtChartName.Location = New System.Drawing.Point(120, 40)
        Me.txtChartName.MaxLength = 10
        Me.txtChartName.Name = "txtChartName"
        Me.txtChartName.SetBackColor = System.Drawing.Color.White
        Me.txtChartName.SetBackColorChange = True
        Me.txtChartName.SetEnterToTabTF = False
        Me.txtChartName.SetForeColor = System.Drawing.Color.Black
        Me.txtChartName.SetInputAutoComma = False
        Me.txtChartName.SetInputDecimalPoint = False
        Me.txtChartName.SetInputMinus = False
        Me.txtChartName.SetInputNumber = False
        Me.txtChartName.SetInputPlus = False
        Me.txtChartName.Size = New System.Drawing.Size(440, 25)
        Me.txtChartName.TabIndex = 2
        Me.txtChartName.TextDefault = ""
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
        Me.Label14.Text = "상담 차트 등록"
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
        Me.Label2.Text = "차트명"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RcCommentLabel1
        '
        Me.RcCommentLabel1.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel1.fnSetText = "2MB 이하의 JPG 파일만 등록할 수 있습니다."
        Me.RcCommentLabel1.Location = New System.Drawing.Point(120, 104)
        Me.RcCommentLabel1.Name = "RcCommentLabel1"
        Me.RcCommentLabel1.Size = New System.Drawing.Size(440, 24)
        Me.RcCommentLabel1.TabIndex = 6
        '
        'btnFileOpen
        '
        Me.btnFileOpen.BackColor = System.Drawing.Color.White
        Me.btnFileOpen.ForeColor = System.Drawing.Color.Black
        Me.btnFileOpen.Location = New System.Drawing.Point(464, 72)
        Me.btnFileOpen.Name = "btnFileOpen"
        Me.btnFileOpen.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.GlassBlue
        Me.btnFileOpen.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnFileOpen.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnFileOpen.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnFileOpen.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnFileOpen.SetImageXGap = 0
        Me.btnFileOpen.SetImageYGap = 0
        Me.btnFileOpen.SetLeftRounding = True
        Me.btnFileOpen.SetOnOff = True
        Me.btnFileOpen.SetRightRounding = True
        Me.btnFileOpen.SetSubTextMode = False
        Me.btnFileOpen.SetXGap = 0
        Me.btnFileOpen.SetYGap = 0
        Me.btnFileOpen.Size = New System.Drawing.Size(96, 24)
        Me.btnFileOpen.TabIndex = 5
        Me.btnFileOpen.Text = "불러오기"
        Me.btnFileOpen.UseVisualStyleBackColor = False
        '
        'txtChartFileName
        '
        Me.txtChartFileName.BackColor = System.Drawing.Color.White
        Me.txtChartFileName.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.txtChartFileName.ForeColor = System.Drawing.Color.Black
        Me.txtChartFileName.Location = New System.Drawing.Point(120, 73)
        Me.txtChartFileName.MaxLength = 200
        Me.txtChartFileName.Name = "txtChartFileName"
        Me.txtChartFileName.ReadOnly = True
        Me.txtChartFileName.SetBackColor = System.Drawing.Color.White
        Me.txtChartFileName.SetBackColorChange = True
        Me.txtChartFileName.SetEnterToTabTF = False
        Me.txtChartFileName.SetForeColor = System.Drawing.Color.Black
        Me.txtChartFileName.SetInputAutoComma = True
        Me.txtChartFileName.SetInputDecimalPoint = False
        Me.txtChartFileName.SetInputMinus = False
        Me.txtChartFileName.SetInputNumber = False
        Me.txtChartFileName.SetInputPlus = False
        Me.txtChartFileName.Size = New System.Drawing.Size(336, 23)
        Me.txtChartFileName.TabIndex = 4
        Me.txtChartFileName.TabStop = False
        Me.txtChartFileName.TextDefault = ""
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label3.ForeColor = System.Drawing.Color.DimGray
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(8, 72)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(104, 24)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "차트 이미지"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ProgressBar
        '
        Me.ProgressBar.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ProgressBar.Location = New System.Drawing.Point(0, 188)
        Me.ProgressBar.Name = "ProgressBar"
        Me.ProgressBar.Size = New System.Drawing.Size(584, 4)
        Me.ProgressBar.TabIndex = 3
        Me.ProgressBar.Value = 40
        Me.ProgressBar.Visible = False
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "jpg 파일|*.jpg"
        Me.OpenFileDialog1.Title = "파일 선택"
        '
        'frmConfigCounselChartAdd
        '
        Me.ClientSize = New System.Drawing.Size(584, 192)
        Me.Controls.Add(Me.ProgressBar)
        Me.Name = "frmConfigCounselChartAdd"
        Me.Text = "상담 차트 등록"
        Me.Controls.SetChildIndex(Me.pnlMain, 0)
        Me.Controls.SetChildIndex(Me.btnOk, 0)
        Me.Controls.SetChildIndex(Me.btnCancel, 0)
        Me.Controls.SetChildIndex(Me.ProgressBar, 0)
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents txtChartName As RiverControl.RiverTextBox
    Friend WithEvents Label14 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents RcCommentLabel1 As RiverControl.rcCommentLabel
    Friend WithEvents btnFileOpen As RiverControl.RiverButton
    Friend WithEvents txtChartFileName As RiverControl.RiverTextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents ProgressBar As ProgressBar
    Friend WithEvents OpenFileDialog1 As OpenFileDialog
End Class
