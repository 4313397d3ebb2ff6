<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmMemberFileAdd
    Inherits RenriLia.frm00ShowDialog

    'Form은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMemberFileAdd))
        Me.RcDottedLine2 = New RiverControl.rcDottedLine()
        Me.txtMemberMobile = New System.Windows.Forms.Label()
        Me.lblMobile1 = New System.Windows.Forms.Label()
        Me.txtMemberName = New System.Windows.Forms.Label()
        Me.lblMemberName = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtDocTitle = New RiverControl.RiverTextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtEtcMemo = New RiverControl.RiverTextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtDocFileName = New RiverControl.RiverTextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.btnFileOpen = New RiverControl.RiverButton()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.txtTimeTableDesc = New System.Windows.Forms.Label()
        Me.ProgressBar = New System.Windows.Forms.ProgressBar()
        Me.RcCommentLabel1 = New RiverControl.rcCommentLabel()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(376, 440)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(264, 440)
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.RcCommentLabel1)
        Me.pnlMain.Controls.Add(Me.Panel4)
        Me.pnlMain.Controls.Add(Me.btnFileOpen)
        Me.pnlMain.Controls.Add(Me.txtDocFileName)
        Me.pnlMain.Controls.Add(Me.Label3)
        Me.pnlMain.Controls.Add(Me.txtEtcMemo)
        Me.pnlMain.Controls.Add(Me.Label2)
        Me.pnlMain.Controls.Add(Me.txtDocTitle)
        Me.pnlMain.Controls.Add(Me.Label1)
        Me.pnlMain.Controls.Add(Me.RcDottedLine2)
        Me.pnlMain.Controls.Add(Me.txtMemberMobile)
        Me.pnlMain.Controls.Add(Me.lblMobile1)
        Me.pnlMain.Controls.Add(Me.txtMemberName)
        Me.pnlMain.Controls.Add(Me.lblMemberName)
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Size = New System.Drawing.Size(472, 424)
        '
        'RcDottedLine2
        '
        Me.RcDottedLine2.BackColor = System.Drawing.Color.Transparent
        Me.RcDottedLine2.BackgroundImage = CType(resources.GetObject("RcDottedLine2.BackgroundImage"), System.Drawing.Image)
        Me.RcDottedLine2.Location = New System.Drawing.Point(8, 104)
        Me.RcDottedLine2.Name = "RcDottedLine2"
        Me.RcDottedLine2.Size = New System.Drawing.Size(456, 9)
        Me.RcDottedLine2.TabIndex = 5
        Me.RcDottedLine2.TabStop = False
        '
        'txtMemberMobile
        '
        Me.txtMemberMobile.BackColor = System.Drawing.Color.Transparent
        Me.txtMemberMobile.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtMemberMobile.ForeColor = System.Drawing.Color.Black
        Me.txtMemberMobile.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtMemberMobile.Location = New System.Drawing.Point(120, 72)
        Me.txtMemberMobile.Name = "txtMemberMobile"
        Me.txtMemberMobile.Size = New System.Drawing.Size(160, 24)
        Me.txtMemberMobile.TabIndex = 4
        Me.txtMemberMobile.Text = "[휴대폰]"
        Me.txtMemberMobile.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMobile1
        '
        Me.lblMobile1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblMobile1.ForeColor = System.Drawing.Color.DimGray
        Me.lblMobile1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMobile1.Location = New System.Drawing.Point(8, 72)
        Me.lblMobile1.Name = "lblMobile1"
        Me.lblMobile1.Size = New System.Drawing.Size(104, 24)
        Me.lblMobile1.TabIndex = 3
        Me.lblMobile1.Text = "휴대폰"
        Me.lblMobile1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMemberName
        '
        Me.txtMemberName.BackColor = System.Drawing.Color.Transparent
        Me.txtMemberName.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtMemberName.ForeColor = System.Drawing.Color.Black
        Me.txtMemberName.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtMemberName.Location = New System.Drawing.Point(120, 40)
        Me.txtMemberName.Name = "txtMemberName"
        Me.txtMemberName.Size = New System.Drawing.Size(160, 24)
        Me.txtMemberName.TabIndex = 2
        Me.txtMemberName.Text = "[이름]"
        Me.txtMemberName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMemberName
        '
        Me.lblMemberName.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblMemberName.ForeColor = System.Drawing.Color.DimGray
        Me.lblMemberName.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMemberName.Location = New System.Drawing.Point(8, 40)
        Me.lblMemberName.Name = "lblMemberName"
        Me.lblMemberName.Size = New System.Drawing.Size(104, 24)
        Me.lblMemberName.TabIndex = 1
        Me.lblMemberName.Text = "이름"
        Me.lblMemberName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label14.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label14.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label14.Location = New System.Drawing.Point(8, 8)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(360, 23)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "문서 등록"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtDocTitle
        '
        Me.txtDocTitle.BackColor = System.Drawing.Color.White
        Me.txtDocTitle.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.txtDocTitle.ForeColor = System.Drawing.Color.Black
        Me.txtDocTitle.Location = New System.Drawing.Point(120, 193)
        Me.txtDocTitle.MaxLength = 100
        Me.txtDocTitle.Name = "txtDocTitle"
        Me.txtDocTitle.SetBackColorChange = True
        Me.txtDocTitle.SetEnterToTabTF = False
        Me.txtDocTitle.SetForeColor = System.Drawing.Color.Black
        Me.txtDocTitle.SetInputAutoComma = True
        Me.txtDocTitle.SetInputDecimalPoint = False
        Me.txtDocTitle.SetInputMinus = False
        Me.txtDocTitle.SetInputNumber = False
        Me.txtDocTitle.SetInputPlus = False
        Me.txtDocTitle.Size = New System.Drawing.Size(344, 23)
        Me.txtDocTitle.TabIndex = 11
        Me.txtDocTitle.TextDefault = ""
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(8, 192)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 24)
        Me.Label1.TabIndex = 10
        Me.Label1.Text = "문서 제목"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtEtcMemo
        '
        Me.txtEtcMemo.AcceptsReturn = True
        Me.txtEtcMemo.BackColor = System.Drawing.Color.White
        Me.txtEtcMemo.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.txtEtcMemo.ForeColor = System.Drawing.Color.Black
        Me.txtEtcMemo.Location = New System.Drawing.Point(120, 224)
        Me.txtEtcMemo.MaxLength = 1000
        Me.txtEtcMemo.Multiline = True
        Me.txtEtcMemo.Name = "txtEtcMemo"
        Me.txtEtcMemo.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtEtcMemo.SetBackColorChange = True
        Me.txtEtcMemo.SetEnterToTabTF = False
        Me.txtEtcMemo.SetForeColor = System.Drawing.Color.Black
        Me.txtEtcMemo.SetInputAutoComma = True
        Me.txtEtcMemo.SetInputDecimalPoint = False
        Me.txtEtcMemo.SetInputMinus = False
        Me.txtEtcMemo.SetInputNumber = False
        Me.txtEtcMemo.SetInputPlus = False
        Me.txtEtcMemo.Size = New System.Drawing.Size(344, 112)
        Me.txtEtcMemo.TabIndex = 13
        Me.txtEtcMemo.TextDefault = ""
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.ForeColor = System.Drawing.Color.DimGray
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Location = New System.Drawing.Point(8, 224)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(104, 24)
        Me.Label2.TabIndex = 12
        Me.Label2.Text = "문서 메모"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtDocFileName
        '
        Me.txtDocFileName.BackColor = System.Drawing.Color.White
        Me.txtDocFileName.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.txtDocFileName.ForeColor = System.Drawing.Color.Black
        Me.txtDocFileName.Location = New System.Drawing.Point(120, 121)
        Me.txtDocFileName.MaxLength = 200
        Me.txtDocFileName.Name = "txtDocFileName"
        Me.txtDocFileName.ReadOnly = True
        Me.txtDocFileName.SetBackColorChange = True
        Me.txtDocFileName.SetEnterToTabTF = False
        Me.txtDocFileName.SetForeColor = System.Drawing.Color.Black
        Me.txtDocFileName.SetInputAutoComma = True
        Me.txtDocFileName.SetInputDecimalPoint = False
        Me.txtDocFileName.SetInputMinus = False
        Me.txtDocFileName.SetInputNumber = False
        Me.txtDocFileName.SetInputPlus = False
        Me.txtDocFileName.Size = New System.Drawing.Size(240, 23)
        Me.txtDocFileName.TabIndex = 7
        Me.txtDocFileName.TabStop = False
        Me.txtDocFileName.TextDefault = ""
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label3.ForeColor = System.Drawing.Color.DimGray
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(8, 120)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(104, 24)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "첨부 문서"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnFileOpen
        '
        Me.btnFileOpen.BackColor = System.Drawing.Color.White
        Me.btnFileOpen.ForeColor = System.Drawing.Color.Black
        Me.btnFileOpen.Location = New System.Drawing.Point(368, 120)
        Me.btnFileOpen.Name = "btnFileOpen"
        Me.btnFileOpen.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.CUSTOM_COLOR
        Me.btnFileOpen.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnFileOpen.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnFileOpen.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnFileOpen.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnFileOpen.SetImageXGap = 0
        Me.btnFileOpen.SetImageYGap = 0
        Me.btnFileOpen.SetOnOff = True
        Me.btnFileOpen.SetSubTextMode = False
        Me.btnFileOpen.SetXGap = 0
        Me.btnFileOpen.SetYGap = 0
        Me.btnFileOpen.Size = New System.Drawing.Size(96, 24)
        Me.btnFileOpen.TabIndex = 8
        Me.btnFileOpen.Text = "불러오기"
        Me.btnFileOpen.UseVisualStyleBackColor = False
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "모든 파일|*.*"
        Me.OpenFileDialog1.Title = "파일 선택"
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.DimGray
        Me.Panel4.Controls.Add(Me.txtTimeTableDesc)
        Me.Panel4.Location = New System.Drawing.Point(8, 360)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(456, 56)
        Me.Panel4.TabIndex = 14
        '
        'txtTimeTableDesc
        '
        Me.txtTimeTableDesc.BackColor = System.Drawing.Color.Transparent
        Me.txtTimeTableDesc.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.txtTimeTableDesc.ForeColor = System.Drawing.Color.Gold
        Me.txtTimeTableDesc.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtTimeTableDesc.Location = New System.Drawing.Point(8, 8)
        Me.txtTimeTableDesc.Name = "txtTimeTableDesc"
        Me.txtTimeTableDesc.Size = New System.Drawing.Size(440, 48)
        Me.txtTimeTableDesc.TabIndex = 0
        Me.txtTimeTableDesc.Text = "문서 관리 기능은 회원 관리의 편의성을 위해서 제공되는 기능으로 파일의 안전한 저장을 보장하지 않습니다. 중요 파일은 반드시 별도로 보관하시기 바랍니다."
        '
        'ProgressBar
        '
        Me.ProgressBar.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ProgressBar.Location = New System.Drawing.Point(0, 476)
        Me.ProgressBar.Name = "ProgressBar"
        Me.ProgressBar.Size = New System.Drawing.Size(488, 4)
        Me.ProgressBar.TabIndex = 4
        Me.ProgressBar.Value = 40
        Me.ProgressBar.Visible = False
        '
        'RcCommentLabel1
        '
        Me.RcCommentLabel1.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel1.fnSetText = "5MB 이하의 파일만 등록할 수 있습니다."
        Me.RcCommentLabel1.Location = New System.Drawing.Point(120, 152)
        Me.RcCommentLabel1.Name = "RcCommentLabel1"
        Me.RcCommentLabel1.Size = New System.Drawing.Size(344, 24)
        Me.RcCommentLabel1.TabIndex = 15
        '
        'frmMemberFileAdd
        '
        Me.ClientSize = New System.Drawing.Size(488, 480)
        Me.Controls.Add(Me.ProgressBar)
        Me.Name = "frmMemberFileAdd"
        Me.Text = "문서 등록"
        Me.Controls.SetChildIndex(Me.pnlMain, 0)
        Me.Controls.SetChildIndex(Me.btnOk, 0)
        Me.Controls.SetChildIndex(Me.btnCancel, 0)
        Me.Controls.SetChildIndex(Me.ProgressBar, 0)
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents RcDottedLine2 As RiverControl.rcDottedLine
    Friend WithEvents txtMemberMobile As Label
    Friend WithEvents lblMobile1 As Label
    Friend WithEvents txtMemberName As Label
    Friend WithEvents lblMemberName As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents txtEtcMemo As RiverControl.RiverTextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents txtDocTitle As RiverControl.RiverTextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents txtDocFileName As RiverControl.RiverTextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents btnFileOpen As RiverControl.RiverButton
    Friend WithEvents OpenFileDialog1 As OpenFileDialog
    Friend WithEvents Panel4 As Panel
    Friend WithEvents txtTimeTableDesc As Label
    Friend WithEvents ProgressBar As ProgressBar
    Friend WithEvents RcCommentLabel1 As RiverControl.rcCommentLabel
End Class
