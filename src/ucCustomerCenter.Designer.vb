<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucCustomerCenter
    Inherits RenriLia.uc00UserControl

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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.lblBoardDiv = New System.Windows.Forms.Label()
        Me.cboBoardDiv = New RiverControl.RiverCombo()
        Me.lblKeyword = New System.Windows.Forms.Label()
        Me.txtKeyword = New RiverControl.RiverTextBox()
        Me.btnSearch = New RiverControl.RiverButton()
        Me.lvArticle = New RiverControl.RiverLsitView()
        Me.chArticleKey = New System.Windows.Forms.ColumnHeader()
        Me.chArticleTitle = New System.Windows.Forms.ColumnHeader()
        Me.chUserNickName = New System.Windows.Forms.ColumnHeader()
        Me.chRegDate = New System.Windows.Forms.ColumnHeader()
        Me.chCommentTF = New System.Windows.Forms.ColumnHeader()
        Me.lblArticleTitle = New System.Windows.Forms.Label()
        Me.txtArticleTitle = New RiverControl.RiverTextBox()
        Me.txtArticleContents = New RiverControl.RiverTextBox()
        Me.btnArticleAdd = New RiverControl.RiverButton()
        Me.SuspendLayout()
        '
        'lblTitle
        '
        Me.lblTitle.BackColor = System.Drawing.Color.Transparent
        Me.lblTitle.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.lblTitle.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblTitle.Size = New System.Drawing.Size(432, 23)
        Me.lblTitle.Text = "고객센터"
        Me.lblTitle.Name = "lblTitle"
        '
        'lblBoardDiv
        '
        Me.lblBoardDiv.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblBoardDiv.ForeColor = System.Drawing.Color.DimGray
        Me.lblBoardDiv.Location = New System.Drawing.Point(8, 40)
        Me.lblBoardDiv.Size = New System.Drawing.Size(80, 24)
        Me.lblBoardDiv.Text = "게시판"
        Me.lblBoardDiv.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblBoardDiv.Name = "lblBoardDiv"
        '
        'cboBoardDiv
        '
        Me.cboBoardDiv.Location = New System.Drawing.Point(96, 40)
        Me.cboBoardDiv.Size = New System.Drawing.Size(200, 24)
        Me.cboBoardDiv.Name = "cboBoardDiv"
        Me.cboBoardDiv.TabIndex = 0
        '
        'lblKeyword
        '
        Me.lblKeyword.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblKeyword.ForeColor = System.Drawing.Color.DimGray
        Me.lblKeyword.Location = New System.Drawing.Point(304, 40)
        Me.lblKeyword.Size = New System.Drawing.Size(80, 24)
        Me.lblKeyword.Text = "검색어"
        Me.lblKeyword.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblKeyword.Name = "lblKeyword"
        '
        'txtKeyword
        '
        Me.txtKeyword.Location = New System.Drawing.Point(392, 40)
        Me.txtKeyword.Size = New System.Drawing.Size(240, 24)
        Me.txtKeyword.Name = "txtKeyword"
        Me.txtKeyword.TabIndex = 1
        '
        'btnSearch
        '
        Me.btnSearch.Location = New System.Drawing.Point(640, 36)
        Me.btnSearch.Size = New System.Drawing.Size(104, 32)
        Me.btnSearch.Text = "찾기"
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.TabIndex = 2
        '
        'lvArticle
        '
        Me.lvArticle.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.chArticleKey, Me.chArticleTitle, Me.chUserNickName, Me.chRegDate, Me.chCommentTF})
        Me.lvArticle.Location = New System.Drawing.Point(8, 80)
        Me.lvArticle.Size = New System.Drawing.Size(984, 400)
        Me.lvArticle.MultiSelect = False
        Me.lvArticle.Anchor = CType(15, System.Windows.Forms.AnchorStyles)
        Me.lvArticle.Name = "lvArticle"
        Me.lvArticle.TabIndex = 3
        Me.lvArticle.FullRowSelect = True
        Me.lvArticle.GridLines = True
        Me.lvArticle.HideSelection = False
        Me.lvArticle.View = System.Windows.Forms.View.Details
        Me.chArticleKey.Text = "번호"
        Me.chArticleKey.Width = 70
        Me.chArticleTitle.Text = "제목"
        Me.chArticleTitle.Width = 520
        Me.chUserNickName.Text = "작성자"
        Me.chUserNickName.Width = 140
        Me.chRegDate.Text = "작성일"
        Me.chRegDate.Width = 140
        Me.chCommentTF.Text = "답변"
        Me.chCommentTF.Width = 80
        '
        'lblArticleTitle, txtArticleTitle, txtArticleContents, btnArticleAdd: a new question
        '
        Me.lblArticleTitle.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblArticleTitle.ForeColor = System.Drawing.Color.DimGray
        Me.lblArticleTitle.Location = New System.Drawing.Point(8, 488)
        Me.lblArticleTitle.Size = New System.Drawing.Size(80, 24)
        Me.lblArticleTitle.Text = "문의"
        Me.lblArticleTitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblArticleTitle.Anchor = CType(6, System.Windows.Forms.AnchorStyles)
        Me.lblArticleTitle.Name = "lblArticleTitle"
        Me.txtArticleTitle.Location = New System.Drawing.Point(96, 488)
        Me.txtArticleTitle.Size = New System.Drawing.Size(784, 24)
        Me.txtArticleTitle.Anchor = CType(14, System.Windows.Forms.AnchorStyles)
        Me.txtArticleTitle.Name = "txtArticleTitle"
        Me.txtArticleTitle.TabIndex = 4
        Me.txtArticleContents.Location = New System.Drawing.Point(96, 520)
        Me.txtArticleContents.Size = New System.Drawing.Size(784, 112)
        Me.txtArticleContents.Multiline = True
        Me.txtArticleContents.Anchor = CType(14, System.Windows.Forms.AnchorStyles)
        Me.txtArticleContents.Name = "txtArticleContents"
        Me.txtArticleContents.TabIndex = 5
        Me.btnArticleAdd.Location = New System.Drawing.Point(888, 484)
        Me.btnArticleAdd.Size = New System.Drawing.Size(104, 32)
        Me.btnArticleAdd.Text = "문의하기"
        Me.btnArticleAdd.Anchor = CType(10, System.Windows.Forms.AnchorStyles)
        Me.btnArticleAdd.Name = "btnArticleAdd"
        Me.btnArticleAdd.TabIndex = 6
        '
        'ucCustomerCenter
        '
        Me.Controls.Add(Me.btnArticleAdd)
        Me.Controls.Add(Me.txtArticleContents)
        Me.Controls.Add(Me.txtArticleTitle)
        Me.Controls.Add(Me.lblArticleTitle)
        Me.Controls.Add(Me.lvArticle)
        Me.Controls.Add(Me.btnSearch)
        Me.Controls.Add(Me.txtKeyword)
        Me.Controls.Add(Me.lblKeyword)
        Me.Controls.Add(Me.cboBoardDiv)
        Me.Controls.Add(Me.lblBoardDiv)
        Me.Controls.Add(Me.lblTitle)
        Me.BackColor = System.Drawing.Color.White
        Me.Size = New System.Drawing.Size(1000, 640)
        Me.Name = "ucCustomerCenter"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents lblBoardDiv As System.Windows.Forms.Label
    Friend WithEvents cboBoardDiv As RiverControl.RiverCombo
    Friend WithEvents lblKeyword As System.Windows.Forms.Label
    Friend WithEvents txtKeyword As RiverControl.RiverTextBox
    Friend WithEvents btnSearch As RiverControl.RiverButton
    Friend WithEvents lvArticle As RiverControl.RiverLsitView
    Friend WithEvents chArticleKey As System.Windows.Forms.ColumnHeader
    Friend WithEvents chArticleTitle As System.Windows.Forms.ColumnHeader
    Friend WithEvents chUserNickName As System.Windows.Forms.ColumnHeader
    Friend WithEvents chRegDate As System.Windows.Forms.ColumnHeader
    Friend WithEvents chCommentTF As System.Windows.Forms.ColumnHeader
    Friend WithEvents lblArticleTitle As System.Windows.Forms.Label
    Friend WithEvents txtArticleTitle As RiverControl.RiverTextBox
    Friend WithEvents txtArticleContents As RiverControl.RiverTextBox
    Friend WithEvents btnArticleAdd As RiverControl.RiverButton
End Class
