<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBoardArticleAdd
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
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.pgbUpload = New System.Windows.Forms.ProgressBar()
        Me.lblBoardCategory = New RiverControl.rcCommentLabel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtUserName = New RiverControl.RiverTextBox()
        Me.cboBoardCategory = New RiverControl.RiverCombo()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.btnFileOpen = New RiverControl.RiverButton()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtBoardImageFile = New RiverControl.RiverTextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtBoardTitle = New RiverControl.RiverTextBox()
        Me.txtBoardContents = New RiverControl.RiverTextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.chkNoticeTF = New RiverControl.rcCheckBox()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(488, 504)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(376, 504)
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.chkNoticeTF)
        Me.pnlMain.Controls.Add(Me.Label4)
        Me.pnlMain.Controls.Add(Me.lblBoardCategory)
        Me.pnlMain.Controls.Add(Me.Label1)
        Me.pnlMain.Controls.Add(Me.txtUserName)
        Me.pnlMain.Controls.Add(Me.cboBoardCategory)
        Me.pnlMain.Controls.Add(Me.Label6)
        Me.pnlMain.Controls.Add(Me.btnFileOpen)
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Controls.Add(Me.txtBoardImageFile)
        Me.pnlMain.Controls.Add(Me.Label3)
        Me.pnlMain.Controls.Add(Me.Label2)
        Me.pnlMain.Controls.Add(Me.txtBoardTitle)
        Me.pnlMain.Controls.Add(Me.txtBoardContents)
        Me.pnlMain.Size = New System.Drawing.Size(584, 488)
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "모든 파일|*.*"
        Me.OpenFileDialog1.Title = "파일 선택"
        '
        'pgbUpload
        '
        Me.pgbUpload.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pgbUpload.Location = New System.Drawing.Point(0, 540)
        Me.pgbUpload.Name = "pgbUpload"
        Me.pgbUpload.Size = New System.Drawing.Size(600, 4)
        Me.pgbUpload.TabIndex = 4
        Me.pgbUpload.Value = 40
        Me.pgbUpload.Visible = False
        '
        'lblBoardCategory
        '
        Me.lblBoardCategory.BackColor = System.Drawing.Color.Transparent
        Me.lblBoardCategory.fnSetText = "게시판을 선택하여 주세요."
        Me.lblBoardCategory.Location = New System.Drawing.Point(280, 40)
        Me.lblBoardCategory.Name = "lblBoardCategory"
        Me.lblBoardCategory.Size = New System.Drawing.Size(296, 24)
        Me.lblBoardCategory.TabIndex = 32
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(8, 72)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 24)
        Me.Label1.TabIndex = 21
        Me.Label1.Text = "작성자"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtUserName
        '
        Me.txtUserName.BackColor = System.Drawing.Color.White
        Me.txtUserName.ForeColor = System.Drawing.Color.Black
        Me.txtUserName.Location = New System.Drawing.Point(120, 72)
        Me.txtUserName.MaxLength = 40
        Me.txtUserName.Name = "txtUserName"
        Me.txtUserName.ReadOnly = True
        Me.txtUserName.SetBackColor = System.Drawing.Color.White
        Me.txtUserName.SetBackColorChange = True
        Me.txtUserName.SetEnterToTabTF = False
        Me.txtUserName.SetForeColor = System.Drawing.Color.Black
        Me.txtUserName.SetInputAutoComma = False
        Me.txtUserName.SetInputDecimalPoint = False
        Me.txtUserName.SetInputMinus = False
        Me.txtUserName.SetInputNumber = False
        Me.txtUserName.SetInputPlus = False
        Me.txtUserName.Size = New System.Drawing.Size(152, 25)
        Me.txtUserName.TabIndex = 22
        Me.txtUserName.TextDefault = ""
        '
        'cboBoardCategory
        '
        Me.cboBoardCategory.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboBoardCategory.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboBoardCategory.fnSetDefaultTextColor = True
        Me.cboBoardCategory.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboBoardCategory.ItemHeight = 19
        Me.cboBoardCategory.Location = New System.Drawing.Point(120, 40)
        Me.cboBoardCategory.Name = "cboBoardCategory"
        Me.cboBoardCategory.Size = New System.Drawing.Size(152, 25)
        Me.cboBoardCategory.TabIndex = 20
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label6.ForeColor = System.Drawing.Color.DimGray
        Me.Label6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label6.Location = New System.Drawing.Point(8, 40)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(104, 24)
        Me.Label6.TabIndex = 19
        Me.Label6.Text = "게시판"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnFileOpen
        '
        Me.btnFileOpen.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnFileOpen.ForeColor = System.Drawing.Color.Black
        Me.btnFileOpen.Location = New System.Drawing.Point(488, 424)
        Me.btnFileOpen.Name = "btnFileOpen"
        Me.btnFileOpen.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Color7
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
        Me.btnFileOpen.Size = New System.Drawing.Size(88, 24)
        Me.btnFileOpen.TabIndex = 31
        Me.btnFileOpen.Text = "파일 선택"
        Me.btnFileOpen.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label14.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label14.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label14.Location = New System.Drawing.Point(8, 8)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(400, 23)
        Me.Label14.TabIndex = 18
        Me.Label14.Text = "글 작성"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtBoardImageFile
        '
        Me.txtBoardImageFile.BackColor = System.Drawing.Color.White
        Me.txtBoardImageFile.ForeColor = System.Drawing.Color.Black
        Me.txtBoardImageFile.Location = New System.Drawing.Point(120, 424)
        Me.txtBoardImageFile.MaxLength = 40
        Me.txtBoardImageFile.Name = "txtBoardImageFile"
        Me.txtBoardImageFile.ReadOnly = True
        Me.txtBoardImageFile.SetBackColor = System.Drawing.Color.White
        Me.txtBoardImageFile.SetBackColorChange = True
        Me.txtBoardImageFile.SetEnterToTabTF = False
        Me.txtBoardImageFile.SetForeColor = System.Drawing.Color.Black
        Me.txtBoardImageFile.SetInputAutoComma = False
        Me.txtBoardImageFile.SetInputDecimalPoint = False
        Me.txtBoardImageFile.SetInputMinus = False
        Me.txtBoardImageFile.SetInputNumber = False
        Me.txtBoardImageFile.SetInputPlus = False
        Me.txtBoardImageFile.Size = New System.Drawing.Size(360, 25)
        Me.txtBoardImageFile.TabIndex = 30
        Me.txtBoardImageFile.TextDefault = ""
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label3.ForeColor = System.Drawing.Color.DimGray
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(8, 424)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(104, 24)
        Me.Label3.TabIndex = 29
        Me.Label3.Text = "첨부 파일"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.ForeColor = System.Drawing.Color.DimGray
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Location = New System.Drawing.Point(8, 104)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(104, 24)
        Me.Label2.TabIndex = 25
        Me.Label2.Text = "제목"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtBoardTitle
        '
        Me.txtBoardTitle.BackColor = System.Drawing.Color.White
        Me.txtBoardTitle.ForeColor = System.Drawing.Color.Black
        Me.txtBoardTitle.Location = New System.Drawing.Point(120, 104)
        Me.txtBoardTitle.MaxLength = 80
        Me.txtBoardTitle.Name = "txtBoardTitle"
        Me.txtBoardTitle.SetBackColor = System.Drawing.Color.White
        Me.txtBoardTitle.SetBackColorChange = True
        Me.txtBoardTitle.SetEnterToTabTF = False
        Me.txtBoardTitle.SetForeColor = System.Drawing.Color.Black
        Me.txtBoardTitle.SetInputAutoComma = False
        Me.txtBoardTitle.SetInputDecimalPoint = False
        Me.txtBoardTitle.SetInputMinus = False
        Me.txtBoardTitle.SetInputNumber = False
        Me.txtBoardTitle.SetInputPlus = False
        Me.txtBoardTitle.Size = New System.Drawing.Size(456, 25)
        Me.txtBoardTitle.TabIndex = 26
        Me.txtBoardTitle.TextDefault = ""
        '
        'txtBoardContents
        '
        Me.txtBoardContents.AcceptsReturn = True
        Me.txtBoardContents.BackColor = System.Drawing.Color.White
        Me.txtBoardContents.ForeColor = System.Drawing.Color.Black
        Me.txtBoardContents.Location = New System.Drawing.Point(8, 136)
        Me.txtBoardContents.MaxLength = 2000
        Me.txtBoardContents.Multiline = True
        Me.txtBoardContents.Name = "txtBoardContents"
        Me.txtBoardContents.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtBoardContents.SetBackColor = System.Drawing.Color.White
        Me.txtBoardContents.SetBackColorChange = True
        Me.txtBoardContents.SetEnterToTabTF = False
        Me.txtBoardContents.SetForeColor = System.Drawing.Color.Black
        Me.txtBoardContents.SetInputAutoComma = False
        Me.txtBoardContents.SetInputDecimalPoint = False
        Me.txtBoardContents.SetInputMinus = False
        Me.txtBoardContents.SetInputNumber = False
        Me.txtBoardContents.SetInputPlus = False
        Me.txtBoardContents.Size = New System.Drawing.Size(568, 280)
        Me.txtBoardContents.TabIndex = 28
        Me.txtBoardContents.TextDefault = ""
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label4.ForeColor = System.Drawing.Color.DimGray
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.Location = New System.Drawing.Point(8, 456)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(104, 24)
        Me.Label4.TabIndex = 33
        Me.Label4.Text = "게시물 옵션"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkNoticeTF
        '
        Me.chkNoticeTF.BackColor = System.Drawing.Color.Transparent
        Me.chkNoticeTF.Checked = True
        Me.chkNoticeTF.EventEnabled = True
        Me.chkNoticeTF.fnGetText = "공지로 등록"
        Me.chkNoticeTF.Location = New System.Drawing.Point(120, 457)
        Me.chkNoticeTF.Name = "chkNoticeTF"
        Me.chkNoticeTF.Size = New System.Drawing.Size(150, 23)
        Me.chkNoticeTF.TabIndex = 34
        '
        'frmBoardArticleAdd
        '
        Me.ClientSize = New System.Drawing.Size(600, 544)
        Me.Controls.Add(Me.pgbUpload)
        Me.Name = "frmBoardArticleAdd"
        Me.Text = "글 작성"
        Me.Controls.SetChildIndex(Me.pnlMain, 0)
        Me.Controls.SetChildIndex(Me.btnOk, 0)
        Me.Controls.SetChildIndex(Me.btnCancel, 0)
        Me.Controls.SetChildIndex(Me.pgbUpload, 0)
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents OpenFileDialog1 As OpenFileDialog
    Friend WithEvents pgbUpload As ProgressBar
    Friend WithEvents lblBoardCategory As RiverControl.rcCommentLabel
    Friend WithEvents Label1 As Label
    Friend WithEvents txtUserName As RiverControl.RiverTextBox
    Friend WithEvents cboBoardCategory As RiverControl.RiverCombo
    Friend WithEvents Label6 As Label
    Friend WithEvents btnFileOpen As RiverControl.RiverButton
    Friend WithEvents Label14 As Label
    Friend WithEvents txtBoardImageFile As RiverControl.RiverTextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents txtBoardTitle As RiverControl.RiverTextBox
    Friend WithEvents txtBoardContents As RiverControl.RiverTextBox
    Friend WithEvents chkNoticeTF As RiverControl.rcCheckBox
    Friend WithEvents Label4 As Label
End Class
