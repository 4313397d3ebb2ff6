<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBoardArticleDetail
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBoardArticleDetail))
        Me.imgComment = New System.Windows.Forms.ImageList(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.lblCommentLine = New System.Windows.Forms.Label()
        Me.pnlComment = New RiverControl.RiverPanel()
        Me.txtCommentUserName = New RiverControl.RiverTextBox()
        Me.btnCommentAdd = New RiverControl.RiverButton()
        Me.txtCommentText = New RiverControl.RiverTextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.RcDottedLine1 = New RiverControl.rcDottedLine()
        Me.pnlContents = New System.Windows.Forms.Panel()
        Me.txtArticleContents = New RiverControl.RiverTextBox()
        Me.pnlCommentList = New System.Windows.Forms.Panel()
        Me.txtDocFileName = New System.Windows.Forms.Label()
        Me.txtUserNickName = New System.Windows.Forms.Label()
        Me.txtArticleTitle = New System.Windows.Forms.Label()
        Me.txtRegDate = New System.Windows.Forms.Label()
        Me.btnNoticeSmall = New RiverControl.RiverButton()
        Me.btnNoticeLarge = New RiverControl.RiverButton()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlComment.SuspendLayout()
        Me.pnlContents.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(536, 680)
        Me.btnCancel.TabIndex = 1
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(424, 680)
        Me.btnOk.TabIndex = 2
        Me.btnOk.Visible = False
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.pnlContents)
        Me.pnlMain.Controls.Add(Me.RcDottedLine1)
        Me.pnlMain.Controls.Add(Me.txtDocFileName)
        Me.pnlMain.Controls.Add(Me.Panel1)
        Me.pnlMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlMain.Padding = New System.Windows.Forms.Padding(1)
        Me.pnlMain.Size = New System.Drawing.Size(632, 584)
        '
        'imgComment
        '
        Me.imgComment.ImageStream = CType(resources.GetObject("imgComment.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgComment.TransparentColor = System.Drawing.Color.Transparent
        Me.imgComment.Images.SetKeyName(0, "default_comment.png")
        Me.imgComment.Images.SetKeyName(1, "default_comment_me.png")
        '
        'lblCommentLine
        '
        Me.lblCommentLine.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lblCommentLine.Location = New System.Drawing.Point(8, 592)
        Me.lblCommentLine.Name = "lblCommentLine"
        Me.lblCommentLine.Size = New System.Drawing.Size(632, 8)
        Me.lblCommentLine.TabIndex = 13
        Me.lblCommentLine.Text = " "
        '
        'pnlComment
        '
        Me.pnlComment.Controls.Add(Me.txtCommentUserName)
        Me.pnlComment.Controls.Add(Me.btnCommentAdd)
        Me.pnlComment.Controls.Add(Me.txtCommentText)
        Me.pnlComment.Controls.Add(Me.Label3)
        Me.pnlComment.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlComment.fnSetDiameter = 0
        Me.pnlComment.fnSetGradientColor = System.Drawing.Color.Honeydew
        Me.pnlComment.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.pnlComment.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.pnlComment.Location = New System.Drawing.Point(8, 600)
        Me.pnlComment.Name = "pnlComment"
        Me.pnlComment.Size = New System.Drawing.Size(632, 72)
        Me.pnlComment.TabIndex = 3
        '
        'txtCommentUserName
        '
        Me.txtCommentUserName.BackColor = System.Drawing.Color.White
        Me.txtCommentUserName.ForeColor = System.Drawing.Color.Black
        Me.txtCommentUserName.Location = New System.Drawing.Point(8, 40)
        Me.txtCommentUserName.MaxLength = 40
        Me.txtCommentUserName.Name = "txtCommentUserName"
        Me.txtCommentUserName.ReadOnly = True
        Me.txtCommentUserName.SetBackColor = System.Drawing.Color.White
        Me.txtCommentUserName.SetBackColorChange = True
        Me.txtCommentUserName.SetEnterToTabTF = False
        Me.txtCommentUserName.SetForeColor = System.Drawing.Color.Black
        Me.txtCommentUserName.SetInputAutoComma = False
        Me.txtCommentUserName.SetInputDecimalPoint = False
        Me.txtCommentUserName.SetInputMinus = False
        Me.txtCommentUserName.SetInputNumber = False
        Me.txtCommentUserName.SetInputPlus = False
        Me.txtCommentUserName.Size = New System.Drawing.Size(112, 25)
        Me.txtCommentUserName.TabIndex = 1
        Me.txtCommentUserName.TabStop = False
        Me.txtCommentUserName.TextDefault = ""
        '
        'btnCommentAdd
        '
        Me.btnCommentAdd.BackColor = System.Drawing.Color.White
        Me.btnCommentAdd.ForeColor = System.Drawing.Color.Black
        Me.btnCommentAdd.Location = New System.Drawing.Point(536, 40)
        Me.btnCommentAdd.Name = "btnCommentAdd"
        Me.btnCommentAdd.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Flat_Design
        Me.btnCommentAdd.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnCommentAdd.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnCommentAdd.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnCommentAdd.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnCommentAdd.SetImageXGap = 0
        Me.btnCommentAdd.SetImageYGap = 0
        Me.btnCommentAdd.SetLeftRounding = True
        Me.btnCommentAdd.SetOnOff = True
        Me.btnCommentAdd.SetRightRounding = True
        Me.btnCommentAdd.SetSubTextMode = False
        Me.btnCommentAdd.SetXGap = 0
        Me.btnCommentAdd.SetYGap = 0
        Me.btnCommentAdd.Size = New System.Drawing.Size(88, 24)
        Me.btnCommentAdd.TabIndex = 3
        Me.btnCommentAdd.Text = "댓글 작성"
        Me.btnCommentAdd.UseVisualStyleBackColor = False
        '
        'txtCommentText
        '
        Me.txtCommentText.BackColor = System.Drawing.Color.White
        Me.txtCommentText.ForeColor = System.Drawing.Color.Black
        Me.txtCommentText.Location = New System.Drawing.Point(128, 40)
        Me.txtCommentText.MaxLength = 400
        Me.txtCommentText.Name = "txtCommentText"
        Me.txtCommentText.SetBackColor = System.Drawing.Color.White
        Me.txtCommentText.SetBackColorChange = True
        Me.txtCommentText.SetEnterToTabTF = False
        Me.txtCommentText.SetForeColor = System.Drawing.Color.Black
        Me.txtCommentText.SetInputAutoComma = False
        Me.txtCommentText.SetInputDecimalPoint = False
        Me.txtCommentText.SetInputMinus = False
        Me.txtCommentText.SetInputNumber = False
        Me.txtCommentText.SetInputPlus = False
        Me.txtCommentText.Size = New System.Drawing.Size(400, 25)
        Me.txtCommentText.TabIndex = 2
        Me.txtCommentText.TextDefault = ""
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label3.ForeColor = System.Drawing.Color.MediumSeaGreen
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(8, 8)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(616, 23)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "댓글 작성"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel2
        '
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(8, 672)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(632, 40)
        Me.Panel2.TabIndex = 0
        '
        'RcDottedLine1
        '
        Me.RcDottedLine1.BackColor = System.Drawing.Color.Transparent
        Me.RcDottedLine1.BackgroundImage = CType(resources.GetObject("RcDottedLine1.BackgroundImage"), System.Drawing.Image)
        Me.RcDottedLine1.Dock = System.Windows.Forms.DockStyle.Top
        Me.RcDottedLine1.Location = New System.Drawing.Point(1, 88)
        Me.RcDottedLine1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.RcDottedLine1.Name = "RcDottedLine1"
        Me.RcDottedLine1.Size = New System.Drawing.Size(630, 9)
        Me.RcDottedLine1.TabIndex = 10
        Me.RcDottedLine1.TabStop = False
        '
        'pnlContents
        '
        Me.pnlContents.AutoScroll = True
        Me.pnlContents.Controls.Add(Me.txtArticleContents)
        Me.pnlContents.Controls.Add(Me.pnlCommentList)
        Me.pnlContents.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlContents.Location = New System.Drawing.Point(1, 97)
        Me.pnlContents.Name = "pnlContents"
        Me.pnlContents.Size = New System.Drawing.Size(630, 486)
        Me.pnlContents.TabIndex = 11
        '
        'txtArticleContents
        '
        Me.txtArticleContents.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtArticleContents.BackColor = System.Drawing.Color.White
        Me.txtArticleContents.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtArticleContents.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtArticleContents.ForeColor = System.Drawing.Color.Black
        Me.txtArticleContents.Location = New System.Drawing.Point(8, 8)
        Me.txtArticleContents.MaxLength = 2000
        Me.txtArticleContents.Multiline = True
        Me.txtArticleContents.Name = "txtArticleContents"
        Me.txtArticleContents.ReadOnly = True
        Me.txtArticleContents.SetBackColor = System.Drawing.Color.White
        Me.txtArticleContents.SetBackColorChange = False
        Me.txtArticleContents.SetEnterToTabTF = False
        Me.txtArticleContents.SetForeColor = System.Drawing.Color.Black
        Me.txtArticleContents.SetInputAutoComma = False
        Me.txtArticleContents.SetInputDecimalPoint = False
        Me.txtArticleContents.SetInputMinus = False
        Me.txtArticleContents.SetInputNumber = False
        Me.txtArticleContents.SetInputPlus = False
        Me.txtArticleContents.Size = New System.Drawing.Size(616, 263)
        Me.txtArticleContents.TabIndex = 0
        Me.txtArticleContents.TabStop = False
        Me.txtArticleContents.TextDefault = ""
        '
        'pnlCommentList
        '
        Me.pnlCommentList.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlCommentList.Location = New System.Drawing.Point(0, 280)
        Me.pnlCommentList.Margin = New System.Windows.Forms.Padding(0)
        Me.pnlCommentList.Name = "pnlCommentList"
        Me.pnlCommentList.Size = New System.Drawing.Size(630, 176)
        Me.pnlCommentList.TabIndex = 6
        '
        'txtDocFileName
        '
        Me.txtDocFileName.BackColor = System.Drawing.Color.White
        Me.txtDocFileName.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtDocFileName.Dock = System.Windows.Forms.DockStyle.Top
        Me.txtDocFileName.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtDocFileName.ForeColor = System.Drawing.Color.DimGray
        Me.txtDocFileName.Image = CType(resources.GetObject("txtDocFileName.Image"), System.Drawing.Image)
        Me.txtDocFileName.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtDocFileName.Location = New System.Drawing.Point(1, 64)
        Me.txtDocFileName.Name = "txtDocFileName"
        Me.txtDocFileName.Padding = New System.Windows.Forms.Padding(8, 0, 0, 0)
        Me.txtDocFileName.Size = New System.Drawing.Size(630, 24)
        Me.txtDocFileName.TabIndex = 5
        Me.txtDocFileName.Text = "     xxxx.jpg"
        Me.txtDocFileName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtDocFileName.Visible = False
        '
        'txtUserNickName
        '
        Me.txtUserNickName.BackColor = System.Drawing.Color.Transparent
        Me.txtUserNickName.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtUserNickName.ForeColor = System.Drawing.Color.Black
        Me.txtUserNickName.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtUserNickName.Location = New System.Drawing.Point(8, 32)
        Me.txtUserNickName.Name = "txtUserNickName"
        Me.txtUserNickName.Size = New System.Drawing.Size(168, 23)
        Me.txtUserNickName.TabIndex = 9
        Me.txtUserNickName.Text = "[작성자]"
        Me.txtUserNickName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtArticleTitle
        '
        Me.txtArticleTitle.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtArticleTitle.BackColor = System.Drawing.Color.Transparent
        Me.txtArticleTitle.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtArticleTitle.ForeColor = System.Drawing.Color.SteelBlue
        Me.txtArticleTitle.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtArticleTitle.Location = New System.Drawing.Point(8, 8)
        Me.txtArticleTitle.Name = "txtArticleTitle"
        Me.txtArticleTitle.Size = New System.Drawing.Size(614, 24)
        Me.txtArticleTitle.TabIndex = 8
        Me.txtArticleTitle.Text = "[제목]"
        Me.txtArticleTitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtRegDate
        '
        Me.txtRegDate.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtRegDate.BackColor = System.Drawing.Color.Transparent
        Me.txtRegDate.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtRegDate.ForeColor = System.Drawing.Color.Black
        Me.txtRegDate.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtRegDate.Location = New System.Drawing.Point(454, 32)
        Me.txtRegDate.Name = "txtRegDate"
        Me.txtRegDate.Size = New System.Drawing.Size(168, 23)
        Me.txtRegDate.TabIndex = 12
        Me.txtRegDate.Text = "[작성일시]"
        Me.txtRegDate.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnNoticeSmall
        '
        Me.btnNoticeSmall.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNoticeSmall.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.btnNoticeSmall.ForeColor = System.Drawing.Color.Black
        Me.btnNoticeSmall.Image = CType(resources.GetObject("btnNoticeSmall.Image"), System.Drawing.Image)
        Me.btnNoticeSmall.Location = New System.Drawing.Point(590, 8)
        Me.btnNoticeSmall.Name = "btnNoticeSmall"
        Me.btnNoticeSmall.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Flat_Design
        Me.btnNoticeSmall.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnNoticeSmall.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnNoticeSmall.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnNoticeSmall.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnNoticeSmall.SetImageXGap = 0
        Me.btnNoticeSmall.SetImageYGap = 0
        Me.btnNoticeSmall.SetLeftRounding = True
        Me.btnNoticeSmall.SetOnOff = True
        Me.btnNoticeSmall.SetRightRounding = True
        Me.btnNoticeSmall.SetSubTextMode = False
        Me.btnNoticeSmall.SetXGap = 0
        Me.btnNoticeSmall.SetYGap = 0
        Me.btnNoticeSmall.Size = New System.Drawing.Size(32, 24)
        Me.btnNoticeSmall.TabIndex = 14
        Me.btnNoticeSmall.TabStop = False
        Me.btnNoticeSmall.Text = " "
        Me.btnNoticeSmall.UseVisualStyleBackColor = False
        '
        'btnNoticeLarge
        '
        Me.btnNoticeLarge.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNoticeLarge.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.btnNoticeLarge.ForeColor = System.Drawing.Color.Black
        Me.btnNoticeLarge.Image = CType(resources.GetObject("btnNoticeLarge.Image"), System.Drawing.Image)
        Me.btnNoticeLarge.Location = New System.Drawing.Point(550, 8)
        Me.btnNoticeLarge.Name = "btnNoticeLarge"
        Me.btnNoticeLarge.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Flat_Design
        Me.btnNoticeLarge.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnNoticeLarge.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnNoticeLarge.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnNoticeLarge.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnNoticeLarge.SetImageXGap = 0
        Me.btnNoticeLarge.SetImageYGap = 0
        Me.btnNoticeLarge.SetLeftRounding = True
        Me.btnNoticeLarge.SetOnOff = True
        Me.btnNoticeLarge.SetRightRounding = True
        Me.btnNoticeLarge.SetSubTextMode = False
        Me.btnNoticeLarge.SetXGap = 0
        Me.btnNoticeLarge.SetYGap = 0
        Me.btnNoticeLarge.Size = New System.Drawing.Size(32, 24)
        Me.btnNoticeLarge.TabIndex = 13
        Me.btnNoticeLarge.TabStop = False
        Me.btnNoticeLarge.Text = " "
        Me.btnNoticeLarge.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.btnNoticeSmall)
        Me.Panel1.Controls.Add(Me.txtUserNickName)
        Me.Panel1.Controls.Add(Me.txtRegDate)
        Me.Panel1.Controls.Add(Me.btnNoticeLarge)
        Me.Panel1.Controls.Add(Me.txtArticleTitle)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(1, 1)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(630, 63)
        Me.Panel1.TabIndex = 15
        '
        'frmBoardArticleDetail
        '
        Me.ClientSize = New System.Drawing.Size(648, 720)
        Me.Controls.Add(Me.lblCommentLine)
        Me.Controls.Add(Me.pnlComment)
        Me.Controls.Add(Me.Panel2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Sizable
        Me.MaximizeBox = True
        Me.MinimumSize = New System.Drawing.Size(400, 300)
        Me.Name = "frmBoardArticleDetail"
        Me.Padding = New System.Windows.Forms.Padding(8)
        Me.Text = "글 확인"
        Me.Controls.SetChildIndex(Me.Panel2, 0)
        Me.Controls.SetChildIndex(Me.pnlComment, 0)
        Me.Controls.SetChildIndex(Me.lblCommentLine, 0)
        Me.Controls.SetChildIndex(Me.pnlMain, 0)
        Me.Controls.SetChildIndex(Me.btnOk, 0)
        Me.Controls.SetChildIndex(Me.btnCancel, 0)
        Me.pnlMain.ResumeLayout(False)
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlComment.ResumeLayout(False)
        Me.pnlComment.PerformLayout()
        Me.pnlContents.ResumeLayout(False)
        Me.pnlContents.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents imgComment As ImageList
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents lblCommentLine As Label
    Friend WithEvents pnlComment As RiverControl.RiverPanel
    Friend WithEvents txtCommentUserName As RiverControl.RiverTextBox
    Friend WithEvents btnCommentAdd As RiverControl.RiverButton
    Friend WithEvents txtCommentText As RiverControl.RiverTextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents Panel2 As Panel
    Friend WithEvents RcDottedLine1 As RiverControl.rcDottedLine
    Friend WithEvents pnlContents As Panel
    Friend WithEvents txtArticleContents As RiverControl.RiverTextBox
    Friend WithEvents txtDocFileName As Label
    Friend WithEvents txtUserNickName As Label
    Friend WithEvents txtArticleTitle As Label
    Friend WithEvents txtRegDate As Label
    Friend WithEvents btnNoticeSmall As RiverControl.RiverButton
    Friend WithEvents btnNoticeLarge As RiverControl.RiverButton
    Friend WithEvents pnlCommentList As Panel
    Friend WithEvents Panel1 As Panel
End Class
