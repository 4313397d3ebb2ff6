Partial Class ucCommunityList
    Inherits RenriLia.uc00UserControl

    '참고: 다음 프로시저는 Windows Form 디자이너에 필요합니다.
    '수정하려면 Windows Form 디자이너를 사용하십시오.  
    '코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucCommunityList))
        Me.btnStaffPayRefresh.SetOnOff = True
        Me.btnStaffPayRefresh.SetRightRounding = True
        Me.btnStaffPayRefresh.SetSubTextMode = False
        Me.btnStaffPayRefresh.SetXGap = 0
        Me.btnStaffPayRefresh.SetYGap = 0
        Me.btnStaffPayRefresh.Size = New System.Drawing.Size(32, 32)
        Me.btnStaffPayRefresh.TabIndex = 0
        Me.btnStaffPayRefresh.Text = " "
        Me.btnStaffPayExcel.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.FunctionStyle
        Me.btnStaffPayExcel.fnHelpButton = False
        Me.btnStaffPayExcel.fnRightPadding = 0
        Me.btnStaffPayExcel.fnSoftButton = True
        Me.btnStaffPayExcel.Location = New System.Drawing.Point(160, 8)
        Me.btnStaffPayExcel.Name = "btnStaffPayExcel"
        Me.btnStaffPayExcel.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Normal
        Me.btnStaffPayExcel.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnStaffPayExcel.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnStaffPayExcel.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnStaffPayExcel.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnStaffPayExcel.SetFocusMark = True
        Me.btnStaffPayExcel.SetImageXGap = 0
        Me.btnStaffPayExcel.SetImageYGap = 0
        Me.btnStaffPayExcel.SetLeftRounding = True
        Me.btnStaffPayExcel.SetOnOff = True
        Me.btnStaffPayExcel.SetRightRounding = True
        Me.btnStaffPayExcel.SetSubTextMode = False
        Me.btnStaffPayExcel.SetXGap = 0
        Me.btnStaffPayExcel.SetYGap = 0
        Me.btnStaffPayExcel.Size = New System.Drawing.Size(72, 32)
        Me.btnStaffPayExcel.TabIndex = 8
        Me.btnStaffPayExcel.Text = "엑셀"
        '
        'tabBoard
        '
        Me.tabBoard.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.tabBoard.Controls.Add(Me.RiverPanel4)
        Me.tabBoard.Location = New System.Drawing.Point(4, 34)
        Me.tabBoard.Margin = New System.Windows.Forms.Padding(0)
        Me.tabBoard.Name = "tabBoard"
        Me.tabBoard.Padding = New System.Windows.Forms.Padding(5, 7, 7, 6)
        Me.tabBoard.Size = New System.Drawing.Size(1196, 565)
        Me.tabBoard.TabIndex = 8
        Me.tabBoard.Text = "사내게시판"
        '
        'RiverPanel4
        '
        Me.RiverPanel4.Controls.Add(Me.lvBoard)
        Me.RiverPanel4.Controls.Add(Me.Label6)
        Me.RiverPanel4.Controls.Add(Me.lvBoardDiv)
        Me.RiverPanel4.Controls.Add(Me.Panel6)
        Me.RiverPanel4.Controls.Add(Me.Panel10)
        Me.RiverPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RiverPanel4.fnSetDiameter = 0
        Me.RiverPanel4.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.RiverPanel4.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.RiverPanel4.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.RiverPanel4.Location = New System.Drawing.Point(5, 7)
        Me.RiverPanel4.Name = "RiverPanel4"
        Me.RiverPanel4.Padding = New System.Windows.Forms.Padding(1)
        Me.RiverPanel4.Size = New System.Drawing.Size(1184, 552)
        Me.RiverPanel4.TabIndex = 1
        '
        'lvBoard
        '
        Me.lvBoard.AllowColumnReorder = True
        Me.lvBoard.AutoNoResult = False
        Me.lvBoard.AutoSort = True
        Me.lvBoard.AutoSortEndUpdate = True
        Me.lvBoard.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lvBoard.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader49, Me.ColumnHeader50, Me.ColumnHeader31, Me.ColumnHeader54, Me.ColumnHeader51, Me.ColumnHeader53, Me.ColumnHeader32, Me.ColumnHeader58})
        Me.lvBoard.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lvBoard.fnSetColumnSizeSaveTF = True
        Me.lvBoard.fnSetCopyTF = True
        Me.lvBoard.fnSetDelTF = True
        Me.lvBoard.fnUseFilterTF = False
        Me.lvBoard.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lvBoard.FullRowSelect = True
        Me.lvBoard.GridLines = True
        Me.lvBoard.HideSelection = False
        Me.lvBoard.Location = New System.Drawing.Point(209, 89)
        Me.lvBoard.Name = "lvBoard"
        Me.lvBoard.Size = New System.Drawing.Size(974, 462)
        Me.lvBoard.TabIndex = 3
        Me.lvBoard.UseCompatibleStateImageBehavior = False
        Me.lvBoard.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader49
        '
        Me.ColumnHeader49.Text = "No"
        Me.ColumnHeader49.Width = 100
        '
        'ColumnHeader50
        '
        Me.ColumnHeader50.Text = "제목"
        Me.ColumnHeader50.Width = 400
        '
        'ColumnHeader31
        '
        Me.ColumnHeader31.Text = "첨부"
        Me.ColumnHeader31.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader31.Width = 40
        '
        'ColumnHeader54
        '
        Me.ColumnHeader54.Text = "작성자"
        Me.ColumnHeader54.Width = 100
        '
        'ColumnHeader51
        '
        Me.ColumnHeader51.Text = "조회"
        Me.ColumnHeader51.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ColumnHeader53
        '
        Me.ColumnHeader53.Text = "작성일자"
        Me.ColumnHeader53.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader53.Width = 100
        '
        'ColumnHeader32
        '
        Me.ColumnHeader32.Text = "댓글"
        Me.ColumnHeader32.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ColumnHeader58
        '
        Me.ColumnHeader58.Text = "댓글작성"
        Me.ColumnHeader58.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader58.Width = 100
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label6.Location = New System.Drawing.Point(208, 89)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(1, 462)
        Me.Label6.TabIndex = 54
        '
        'lvBoardDiv
        '
        Me.lvBoardDiv.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lvBoardDiv.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader34, Me.ColumnHeader35})
        Me.lvBoardDiv.Dock = System.Windows.Forms.DockStyle.Left
        Me.lvBoardDiv.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lvBoardDiv.FullRowSelect = True
        Me.lvBoardDiv.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.lvBoardDiv.HideSelection = False
        Me.lvBoardDiv.Location = New System.Drawing.Point(1, 89)
        Me.lvBoardDiv.MultiSelect = False
        Me.lvBoardDiv.Name = "lvBoardDiv"
        Me.lvBoardDiv.Size = New System.Drawing.Size(207, 462)
        Me.lvBoardDiv.SmallImageList = Me.imgConfigType
        Me.lvBoardDiv.TabIndex = 4
        Me.lvBoardDiv.UseCompatibleStateImageBehavior = False
        Me.lvBoardDiv.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader34
        '
        Me.ColumnHeader34.Text = "설정"
        Me.ColumnHeader34.Width = 150
        '
        'ColumnHeader35
        '
        Me.ColumnHeader35.Text = "게시물"
        Me.ColumnHeader35.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader35.Width = 50
        '
        'imgConfigType
        '
        Me.imgConfigType.ImageStream = CType(resources.GetObject("imgConfigType.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgConfigType.TransparentColor = System.Drawing.Color.Transparent
        Me.imgConfigType.Images.SetKeyName(0, "default_1arrow.png")
        Me.imgConfigType.Images.SetKeyName(1, "default_7new.png")
        '
        'Panel6
        '
        Me.Panel6.BackgroundImage = My.Resources.Resources.tab_search
        Me.Panel6.Controls.Add(Me.dtpBoardDate)
        Me.Panel6.Controls.Add(Me.chkMyArticleTF)
        Me.Panel6.Controls.Add(Me.btnBoardSearch)
        Me.Panel6.Controls.Add(Me.txtBoardKeyword)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel6.Location = New System.Drawing.Point(1, 49)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(1182, 40)
        Me.Panel6.TabIndex = 1
        '
        'dtpBoardDate
        '
        Me.dtpBoardDate.BackColor = System.Drawing.Color.White
        Me.dtpBoardDate.fnSetFastDateView = True
        Me.dtpBoardDate.fnSetViewMode = RiverControl.rcDateTermSearch.ViewMode.DateViewMode
        Me.dtpBoardDate.Location = New System.Drawing.Point(8, 8)
        Me.dtpBoardDate.Name = "dtpBoardDate"
        Me.dtpBoardDate.Size = New System.Drawing.Size(408, 25)
        Me.dtpBoardDate.TabIndex = 5
        '
        'chkMyArticleTF
        '
        Me.chkMyArticleTF.BackColor = System.Drawing.Color.Transparent
        Me.chkMyArticleTF.Checked = False
        Me.chkMyArticleTF.EventEnabled = True
        Me.chkMyArticleTF.fnGetText = "내 글만 보기"
        Me.chkMyArticleTF.Location = New System.Drawing.Point(616, 8)
        Me.chkMyArticleTF.Name = "chkMyArticleTF"
        Me.chkMyArticleTF.Size = New System.Drawing.Size(150, 24)
        Me.chkMyArticleTF.TabIndex = 4
        '
        'btnBoardSearch
        '
        Me.btnBoardSearch.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnBoardSearch.ForeColor = System.Drawing.Color.Black
        Me.btnBoardSearch.Image = My.Resources.Resources.magnifier
        Me.btnBoardSearch.Location = New System.Drawing.Point(544, 8)
        Me.btnBoardSearch.Name = "btnBoardSearch"
        Me.btnBoardSearch.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.FlatMode
        Me.btnBoardSearch.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnBoardSearch.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnBoardSearch.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnBoardSearch.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnBoardSearch.SetFocusMark = True
        Me.btnBoardSearch.SetImageXGap = 0
        Me.btnBoardSearch.SetImageYGap = 0
        Me.btnBoardSearch.SetLeftRounding = True
        Me.btnBoardSearch.SetOnOff = True
        Me.btnBoardSearch.SetRightRounding = True
        Me.btnBoardSearch.SetSubTextMode = False
        Me.btnBoardSearch.SetXGap = 0
        Me.btnBoardSearch.SetYGap = 0
        Me.btnBoardSearch.Size = New System.Drawing.Size(64, 25)
        Me.btnBoardSearch.TabIndex = 3
        Me.btnBoardSearch.Text = "찾기"
        Me.btnBoardSearch.UseVisualStyleBackColor = False
        '
        'txtBoardKeyword
        '
        Me.txtBoardKeyword.BackColor = System.Drawing.Color.White
        Me.txtBoardKeyword.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtBoardKeyword.ForeColor = System.Drawing.Color.Black
        Me.txtBoardKeyword.Location = New System.Drawing.Point(416, 8)
        Me.txtBoardKeyword.MaxLength = 40
        Me.txtBoardKeyword.Name = "txtBoardKeyword"
        Me.txtBoardKeyword.SetBackColor = System.Drawing.Color.White
        Me.txtBoardKeyword.SetBackColorChange = True
        Me.txtBoardKeyword.SetEnterToTabTF = False
        Me.txtBoardKeyword.SetForeColor = System.Drawing.Color.Black
        Me.txtBoardKeyword.SetInputAutoComma = False
        Me.txtBoardKeyword.SetInputDecimalPoint = False
        Me.txtBoardKeyword.SetInputMinus = False
        Me.txtBoardKeyword.SetInputNumber = False
        Me.txtBoardKeyword.SetInputPlus = False
        Me.txtBoardKeyword.Size = New System.Drawing.Size(120, 25)
        Me.txtBoardKeyword.TabIndex = 2
        Me.txtBoardKeyword.TextDefault = "검색어"
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel10.BackgroundImage = My.Resources.Resources.back_buttons
        Me.Panel10.Controls.Add(Me.Label20)
        Me.Panel10.Controls.Add(Me.btnBoardCategory)
        Me.Panel10.Controls.Add(Me.Label17)
        Me.Panel10.Controls.Add(Me.btnBoardDetail)
        Me.Panel10.Controls.Add(Me.Label18)
        Me.Panel10.Controls.Add(Me.btnBoardRefresh)
        Me.Panel10.Controls.Add(Me.btnBoardRemove)
        Me.Panel10.Controls.Add(Me.btnBoardModify)
        Me.Panel10.Controls.Add(Me.btnBoardAdd)
        Me.Panel10.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel10.Location = New System.Drawing.Point(1, 1)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(1182, 48)
        Me.Panel10.TabIndex = 0
        '
        'Label20
        '
        Me.Label20.Image = CType(resources.GetObject("Label20.Image"), System.Drawing.Image)
        Me.Label20.Location = New System.Drawing.Point(400, 8)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(8, 32)
        Me.Label20.TabIndex = 11
        '
        'btnBoardCategory
        '
        Me.btnBoardCategory.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.FunctionStyle
        Me.btnBoardCategory.fnHelpButton = False
        Me.btnBoardCategory.fnRightPadding = 0
        Me.btnBoardCategory.fnSoftButton = True
        Me.btnBoardCategory.Location = New System.Drawing.Point(416, 8)
        Me.btnBoardCategory.Name = "btnBoardCategory"
        Me.btnBoardCategory.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Normal
        Me.btnBoardCategory.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnBoardCategory.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnBoardCategory.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnBoardCategory.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnBoardCategory.SetFocusMark = True
        Me.btnBoardCategory.SetImageXGap = 0
        Me.btnBoardCategory.SetImageYGap = 0
        Me.btnBoardCategory.SetLeftRounding = True
        Me.btnBoardCategory.SetOnOff = True
        Me.btnBoardCategory.SetRightRounding = True
        Me.btnBoardCategory.SetSubTextMode = False
        Me.btnBoardCategory.SetXGap = 0
        Me.btnBoardCategory.SetYGap = 0
        Me.btnBoardCategory.Size = New System.Drawing.Size(112, 32)
        Me.btnBoardCategory.TabIndex = 10
        Me.btnBoardCategory.Text = "게시판 관리"
        '
        'Label17
        '
        Me.Label17.Image = CType(resources.GetObject("Label17.Image"), System.Drawing.Image)
        Me.Label17.Location = New System.Drawing.Point(304, 8)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(8, 32)
        Me.Label17.TabIndex = 5
        '
        'btnBoardDetail
        '
        Me.btnBoardDetail.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.ImageAndText
        Me.btnBoardDetail.fnHelpButton = False
        Me.btnBoardDetail.fnRightPadding = 0
        Me.btnBoardDetail.fnSoftButton = True
        Me.btnBoardDetail.Location = New System.Drawing.Point(320, 8)
        Me.btnBoardDetail.Name = "btnBoardDetail"
        Me.btnBoardDetail.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Normal
        Me.btnBoardDetail.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnBoardDetail.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnBoardDetail.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnBoardDetail.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnBoardDetail.SetFocusMark = True
        Me.btnBoardDetail.SetImageXGap = 0
        Me.btnBoardDetail.SetImageYGap = 0
        Me.btnBoardDetail.SetLeftRounding = True
        Me.btnBoardDetail.SetOnOff = True
        Me.btnBoardDetail.SetRightRounding = True
        Me.btnBoardDetail.SetSubTextMode = False
        Me.btnBoardDetail.SetXGap = 0
        Me.btnBoardDetail.SetYGap = 0
        Me.btnBoardDetail.Size = New System.Drawing.Size(72, 32)
        Me.btnBoardDetail.TabIndex = 6
        Me.btnBoardDetail.Text = "글 확인"
        '
        'Label18
        '
        Me.Label18.Image = CType(resources.GetObject("Label18.Image"), System.Drawing.Image)
        Me.Label18.Location = New System.Drawing.Point(48, 8)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(8, 32)
        Me.Label18.TabIndex = 1
        '
        'btnBoardRefresh
        '
        Me.btnBoardRefresh.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.SalesStyle
        Me.btnBoardRefresh.fnHelpButton = False
        Me.btnBoardRefresh.fnRightPadding = 0
        Me.btnBoardRefresh.fnSoftButton = True
        Me.btnBoardRefresh.Image = My.Resources.Resources.arrow_refresh
        Me.btnBoardRefresh.Location = New System.Drawing.Point(8, 8)
        Me.btnBoardRefresh.Name = "btnBoardRefresh"
        Me.btnBoardRefresh.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Normal
        Me.btnBoardRefresh.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnBoardRefresh.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnBoardRefresh.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnBoardRefresh.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnBoardRefresh.SetFocusMark = True
        Me.btnBoardRefresh.SetImageXGap = 0
        Me.btnBoardRefresh.SetImageYGap = 0
        Me.btnBoardRefresh.SetLeftRounding = True
        Me.btnBoardRefresh.SetOnOff = True
        Me.btnBoardRefresh.SetRightRounding = True
        Me.btnBoardRefresh.SetSubTextMode = False
        Me.btnBoardRefresh.SetXGap = 0
        Me.btnBoardRefresh.SetYGap = 0
        Me.btnBoardRefresh.Size = New System.Drawing.Size(32, 32)
        Me.btnBoardRefresh.TabIndex = 0
        Me.btnBoardRefresh.Text = " "
        '
        'btnBoardRemove
        '
        Me.btnBoardRemove.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.FocusMode
        Me.btnBoardRemove.fnHelpButton = False
        Me.btnBoardRemove.fnRightPadding = 0
        Me.btnBoardRemove.fnSoftButton = True
        Me.btnBoardRemove.Location = New System.Drawing.Point(224, 8)
        Me.btnBoardRemove.Name = "btnBoardRemove"
        Me.btnBoardRemove.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Normal
        Me.btnBoardRemove.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnBoardRemove.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnBoardRemove.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnBoardRemove.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnBoardRemove.SetFocusMark = True
        Me.btnBoardRemove.SetImageXGap = 0
        Me.btnBoardRemove.SetImageYGap = 0
        Me.btnBoardRemove.SetLeftRounding = True
        Me.btnBoardRemove.SetOnOff = True
        Me.btnBoardRemove.SetRightRounding = True
        Me.btnBoardRemove.SetSubTextMode = False
        Me.btnBoardRemove.SetXGap = 0
        Me.btnBoardRemove.SetYGap = 0
        Me.btnBoardRemove.Size = New System.Drawing.Size(72, 32)
        Me.btnBoardRemove.TabIndex = 4
        Me.btnBoardRemove.Text = "삭제"
        '
        'btnBoardModify
        '
        Me.btnBoardModify.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.FocusMode
        Me.btnBoardModify.fnHelpButton = False
        Me.btnBoardModify.fnRightPadding = 0
        Me.btnBoardModify.fnSoftButton = True
        Me.btnBoardModify.Location = New System.Drawing.Point(144, 8)
        Me.btnBoardModify.Name = "btnBoardModify"
        Me.btnBoardModify.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Normal
        Me.btnBoardModify.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnBoardModify.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnBoardModify.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnBoardModify.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnBoardModify.SetFocusMark = True
        Me.btnBoardModify.SetImageXGap = 0
        Me.btnBoardModify.SetImageYGap = 0
        Me.btnBoardModify.SetLeftRounding = True
        Me.btnBoardModify.SetOnOff = True
        Me.btnBoardModify.SetRightRounding = True
        Me.btnBoardModify.SetSubTextMode = False
        Me.btnBoardModify.SetXGap = 0
        Me.btnBoardModify.SetYGap = 0
        Me.btnBoardModify.Size = New System.Drawing.Size(72, 32)
        Me.btnBoardModify.TabIndex = 3
        Me.btnBoardModify.Text = "수정"
        '
        'btnBoardAdd
        '
        Me.btnBoardAdd.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.FocusMode
        Me.btnBoardAdd.fnHelpButton = False
        Me.btnBoardAdd.fnRightPadding = 0
        Me.btnBoardAdd.fnSoftButton = True
        Me.btnBoardAdd.Location = New System.Drawing.Point(64, 8)
        Me.btnBoardAdd.Name = "btnBoardAdd"
        Me.btnBoardAdd.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Normal
        Me.btnBoardAdd.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnBoardAdd.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnBoardAdd.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnBoardAdd.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnBoardAdd.SetFocusMark = True
        Me.btnBoardAdd.SetImageXGap = 0
        Me.btnBoardAdd.SetImageYGap = 0
        Me.btnBoardAdd.SetLeftRounding = True
        Me.btnBoardAdd.SetOnOff = True
        Me.btnBoardAdd.SetRightRounding = True
        Me.btnBoardAdd.SetSubTextMode = False
        Me.btnBoardAdd.SetXGap = 0
        Me.btnBoardAdd.SetYGap = 0
        Me.btnBoardAdd.Size = New System.Drawing.Size(72, 32)
        Me.btnBoardAdd.TabIndex = 2
        Me.btnBoardAdd.Text = "글 작성"
        '
        'tabMemo
        '
        Me.tabMemo.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.tabMemo.Controls.Add(Me.RiverPanel3)
        Me.tabMemo.Location = New System.Drawing.Point(4, 34)
        Me.tabMemo.Margin = New System.Windows.Forms.Padding(0)
        Me.tabMemo.Name = "tabMemo"
        Me.tabMemo.Padding = New System.Windows.Forms.Padding(5, 7, 7, 6)
        Me.tabMemo.Size = New System.Drawing.Size(1196, 565)
        Me.tabMemo.TabIndex = 4
        Me.tabMemo.Text = "업무메모"
        '
        'RiverPanel3
        '
        Me.RiverPanel3.Controls.Add(Me.lvMemo)
        Me.RiverPanel3.Controls.Add(Me.Label7)
        Me.RiverPanel3.Controls.Add(Me.Panel9)
        Me.RiverPanel3.Controls.Add(Me.Panel4)
        Me.RiverPanel3.Controls.Add(Me.Panel5)
        Me.RiverPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RiverPanel3.fnSetDiameter = 0
        Me.RiverPanel3.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.RiverPanel3.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.RiverPanel3.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.RiverPanel3.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.RiverPanel3.Location = New System.Drawing.Point(5, 7)
        Me.RiverPanel3.Name = "RiverPanel3"
        Me.RiverPanel3.Padding = New System.Windows.Forms.Padding(1)
        Me.RiverPanel3.Size = New System.Drawing.Size(1184, 552)
        Me.RiverPanel3.TabIndex = 0
        '
        'lvMemo
        '
        Me.lvMemo.AllowColumnReorder = True
        Me.lvMemo.AutoNoResult = True
        Me.lvMemo.AutoSort = True
        Me.lvMemo.AutoSortEndUpdate = True
        Me.lvMemo.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lvMemo.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader20, Me.ColumnHeader8, Me.ColumnHeader21, Me.ColumnHeader44, Me.ColumnHeader22, Me.ColumnHeader23, Me.ColumnHeader24})
        Me.lvMemo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lvMemo.fnSetColumnSizeSaveTF = True
        Me.lvMemo.fnSetCopyTF = True
        Me.lvMemo.fnSetDelTF = True
        Me.lvMemo.fnUseFilterTF = False
        Me.lvMemo.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lvMemo.FullRowSelect = True
        Me.lvMemo.GridLines = True
        Me.lvMemo.HideSelection = False
        Me.lvMemo.Location = New System.Drawing.Point(1, 89)
        Me.lvMemo.MultiSelect = False
        Me.lvMemo.Name = "lvMemo"
        Me.lvMemo.Size = New System.Drawing.Size(823, 462)
        Me.lvMemo.TabIndex = 2
        Me.lvMemo.UseCompatibleStateImageBehavior = False
        Me.lvMemo.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader20
        '
        Me.ColumnHeader20.Text = "등록일자"
        Me.ColumnHeader20.Width = 100
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Text = "분류"
        Me.ColumnHeader8.Width = 100
        '
        'ColumnHeader21
        '
        Me.ColumnHeader21.Text = "내용"
        Me.ColumnHeader21.Width = 300
        '
        'ColumnHeader44
        '
        Me.ColumnHeader44.Text = "작성자"
        Me.ColumnHeader44.Width = 100
        '
        'ColumnHeader22
        '
        Me.ColumnHeader22.Text = "수정"
        Me.ColumnHeader22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ColumnHeader23
        '
        Me.ColumnHeader23.Text = "마지막 수정"
        Me.ColumnHeader23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader23.Width = 100
        '
        'ColumnHeader24
        '
        Me.ColumnHeader24.Text = "중요"
        Me.ColumnHeader24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.Label7.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label7.Location = New System.Drawing.Point(824, 89)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(1, 462)
        Me.Label7.TabIndex = 34
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.SystemColors.Info
        Me.Panel9.Controls.Add(Me.txtMemoContents)
        Me.Panel9.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel9.Location = New System.Drawing.Point(825, 89)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Padding = New System.Windows.Forms.Padding(8, 8, 0, 8)
        Me.Panel9.Size = New System.Drawing.Size(358, 462)
        Me.Panel9.TabIndex = 4
        '
        'txtMemoContents
        '
        Me.txtMemoContents.BackColor = System.Drawing.SystemColors.Info
        Me.txtMemoContents.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtMemoContents.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtMemoContents.Font = New System.Drawing.Font("맑은 고딕", 12.0!)
        Me.txtMemoContents.Location = New System.Drawing.Point(8, 8)
        Me.txtMemoContents.Multiline = True
        Me.txtMemoContents.Name = "txtMemoContents"
        Me.txtMemoContents.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtMemoContents.Size = New System.Drawing.Size(350, 446)
        Me.txtMemoContents.TabIndex = 3
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.White
        Me.Panel4.BackgroundImage = My.Resources.Resources.tab_search
        Me.Panel4.Controls.Add(Me.cboMemoGroup)
        Me.Panel4.Controls.Add(Me.btnMemoSearch)
        Me.Panel4.Controls.Add(Me.txtMemoKeyword)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel4.Location = New System.Drawing.Point(1, 49)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(1182, 40)
        Me.Panel4.TabIndex = 1
        '
        'cboMemoGroup
        '
        Me.cboMemoGroup.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboMemoGroup.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMemoGroup.fnSetDefaultTextColor = True
        Me.cboMemoGroup.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboMemoGroup.ItemHeight = 19
        Me.cboMemoGroup.Location = New System.Drawing.Point(8, 8)
        Me.cboMemoGroup.Name = "cboMemoGroup"
        Me.cboMemoGroup.Size = New System.Drawing.Size(120, 25)
        Me.cboMemoGroup.TabIndex = 0
        '
        'btnMemoSearch
        '
        Me.btnMemoSearch.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnMemoSearch.ForeColor = System.Drawing.Color.Black
        Me.btnMemoSearch.Image = My.Resources.Resources.magnifier
        Me.btnMemoSearch.Location = New System.Drawing.Point(264, 8)
        Me.btnMemoSearch.Name = "btnMemoSearch"
        Me.btnMemoSearch.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.FlatMode
        Me.btnMemoSearch.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMemoSearch.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMemoSearch.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMemoSearch.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMemoSearch.SetFocusMark = True
        Me.btnMemoSearch.SetImageXGap = 0
        Me.btnMemoSearch.SetImageYGap = 0
        Me.btnMemoSearch.SetLeftRounding = True
        Me.btnMemoSearch.SetOnOff = True
        Me.btnMemoSearch.SetRightRounding = True
        Me.btnMemoSearch.SetSubTextMode = False
        Me.btnMemoSearch.SetXGap = 0
        Me.btnMemoSearch.SetYGap = 0
        Me.btnMemoSearch.Size = New System.Drawing.Size(64, 25)
        Me.btnMemoSearch.TabIndex = 2
        Me.btnMemoSearch.Text = "찾기"
        Me.btnMemoSearch.UseVisualStyleBackColor = False
        '
        'txtMemoKeyword
        '
        Me.txtMemoKeyword.BackColor = System.Drawing.Color.White
        Me.txtMemoKeyword.ForeColor = System.Drawing.Color.Black
        Me.txtMemoKeyword.Location = New System.Drawing.Point(136, 8)
        Me.txtMemoKeyword.MaxLength = 40
        Me.txtMemoKeyword.Name = "txtMemoKeyword"
        Me.txtMemoKeyword.SetBackColor = System.Drawing.Color.White
        Me.txtMemoKeyword.SetBackColorChange = True
        Me.txtMemoKeyword.SetEnterToTabTF = False
        Me.txtMemoKeyword.SetForeColor = System.Drawing.Color.Black
        Me.txtMemoKeyword.SetInputAutoComma = False
        Me.txtMemoKeyword.SetInputDecimalPoint = False
        Me.txtMemoKeyword.SetInputMinus = False
        Me.txtMemoKeyword.SetInputNumber = False
        Me.txtMemoKeyword.SetInputPlus = False
        Me.txtMemoKeyword.Size = New System.Drawing.Size(120, 25)
        Me.txtMemoKeyword.TabIndex = 1
        Me.txtMemoKeyword.TextDefault = "검색어"
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel5.BackgroundImage = My.Resources.Resources.back_buttons
        Me.Panel5.Controls.Add(Me.Label19)
        Me.Panel5.Controls.Add(Me.Label8)
        Me.Panel5.Controls.Add(Me.Label4)
        Me.Panel5.Controls.Add(Me.btnMemoGroup)
        Me.Panel5.Controls.Add(Me.btnMemoRefresh)
        Me.Panel5.Controls.Add(Me.btnMemoRemove)
        Me.Panel5.Controls.Add(Me.btnMemoModify)
        Me.Panel5.Controls.Add(Me.btnMemoAdd)
        Me.Panel5.Controls.Add(Me.btnMemoExcel)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel5.Location = New System.Drawing.Point(1, 1)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(1182, 48)
        Me.Panel5.TabIndex = 0
        '
        'Label19
        '
        Me.Label19.Image = CType(resources.GetObject("Label19.Image"), System.Drawing.Image)
        Me.Label19.Location = New System.Drawing.Point(400, 8)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(8, 32)
        Me.Label19.TabIndex = 9
        '
        'Label8
        '
        Me.Label8.Image = CType(resources.GetObject("Label8.Image"), System.Drawing.Image)
        Me.Label8.Location = New System.Drawing.Point(48, 8)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(8, 32)
        Me.Label8.TabIndex = 1
        '
        'Label4
        '
        Me.Label4.Image = CType(resources.GetObject("Label4.Image"), System.Drawing.Image)
        Me.Label4.Location = New System.Drawing.Point(304, 8)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(8, 32)
        Me.Label4.TabIndex = 5
        '
        'btnMemoGroup
        '
        Me.btnMemoGroup.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.ImageAndText
        Me.btnMemoGroup.fnHelpButton = False
        Me.btnMemoGroup.fnRightPadding = 0
        Me.btnMemoGroup.fnSoftButton = True
        Me.btnMemoGroup.Location = New System.Drawing.Point(320, 8)
        Me.btnMemoGroup.Name = "btnMemoGroup"
        Me.btnMemoGroup.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Normal
        Me.btnMemoGroup.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMemoGroup.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMemoGroup.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMemoGroup.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMemoGroup.SetFocusMark = True
        Me.btnMemoGroup.SetImageXGap = 0
        Me.btnMemoGroup.SetImageYGap = 0
        Me.btnMemoGroup.SetLeftRounding = True
        Me.btnMemoGroup.SetOnOff = True
        Me.btnMemoGroup.SetRightRounding = True
        Me.btnMemoGroup.SetSubTextMode = False
        Me.btnMemoGroup.SetXGap = 0
        Me.btnMemoGroup.SetYGap = 0
        Me.btnMemoGroup.Size = New System.Drawing.Size(72, 32)
        Me.btnMemoGroup.TabIndex = 6
        Me.btnMemoGroup.Text = "메모 분류"
        '
        'btnMemoRefresh
        '
        Me.btnMemoRefresh.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.SalesStyle
        Me.btnMemoRefresh.fnHelpButton = False
        Me.btnMemoRefresh.fnRightPadding = 0
        Me.btnMemoRefresh.fnSoftButton = True
        Me.btnMemoRefresh.Image = My.Resources.Resources.arrow_refresh
        Me.btnMemoRefresh.Location = New System.Drawing.Point(8, 8)
        Me.btnMemoRefresh.Name = "btnMemoRefresh"
        Me.btnMemoRefresh.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Normal
        Me.btnMemoRefresh.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMemoRefresh.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMemoRefresh.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMemoRefresh.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMemoRefresh.SetFocusMark = True
        Me.btnMemoRefresh.SetImageXGap = 0
        Me.btnMemoRefresh.SetImageYGap = 0
        Me.btnMemoRefresh.SetLeftRounding = True
        Me.btnMemoRefresh.SetOnOff = True
        Me.btnMemoRefresh.SetRightRounding = True
        Me.btnMemoRefresh.SetSubTextMode = False
        Me.btnMemoRefresh.SetXGap = 0
        Me.btnMemoRefresh.SetYGap = 0
        Me.btnMemoRefresh.Size = New System.Drawing.Size(32, 32)
        Me.btnMemoRefresh.TabIndex = 0
        Me.btnMemoRefresh.Text = " "
        '
        'btnMemoRemove
        '
        Me.btnMemoRemove.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.FocusMode
        Me.btnMemoRemove.fnHelpButton = False
        Me.btnMemoRemove.fnRightPadding = 0
        Me.btnMemoRemove.fnSoftButton = True
        Me.btnMemoRemove.Location = New System.Drawing.Point(224, 8)
        Me.btnMemoRemove.Name = "btnMemoRemove"
        Me.btnMemoRemove.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Normal
        Me.btnMemoRemove.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMemoRemove.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMemoRemove.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMemoRemove.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMemoRemove.SetFocusMark = True
        Me.btnMemoRemove.SetImageXGap = 0
        Me.btnMemoRemove.SetImageYGap = 0
        Me.btnMemoRemove.SetLeftRounding = True
        Me.btnMemoRemove.SetOnOff = True
        Me.btnMemoRemove.SetRightRounding = True
        Me.btnMemoRemove.SetSubTextMode = False
        Me.btnMemoRemove.SetXGap = 0
        Me.btnMemoRemove.SetYGap = 0
        Me.btnMemoRemove.Size = New System.Drawing.Size(72, 32)
        Me.btnMemoRemove.TabIndex = 4
        Me.btnMemoRemove.Text = "삭제"
        '
        'btnMemoModify
        '
        Me.btnMemoModify.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.FocusMode
        Me.btnMemoModify.fnHelpButton = False
        Me.btnMemoModify.fnRightPadding = 0
        Me.btnMemoModify.fnSoftButton = True
        Me.btnMemoModify.Location = New System.Drawing.Point(144, 8)
        Me.btnMemoModify.Name = "btnMemoModify"
        Me.btnMemoModify.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Normal
        Me.btnMemoModify.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMemoModify.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMemoModify.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMemoModify.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMemoModify.SetFocusMark = True
        Me.btnMemoModify.SetImageXGap = 0
        Me.btnMemoModify.SetImageYGap = 0
        Me.btnMemoModify.SetLeftRounding = True
        Me.btnMemoModify.SetOnOff = True
        Me.btnMemoModify.SetRightRounding = True
        Me.btnMemoModify.SetSubTextMode = False
        Me.btnMemoModify.SetXGap = 0
        Me.btnMemoModify.SetYGap = 0
        Me.btnMemoModify.Size = New System.Drawing.Size(72, 32)
        Me.btnMemoModify.TabIndex = 3
        Me.btnMemoModify.Text = "수정"
        '
        'btnMemoAdd
        '
        Me.btnMemoAdd.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.FocusMode
        Me.btnMemoAdd.fnHelpButton = False
        Me.btnMemoAdd.fnRightPadding = 0
        Me.btnMemoAdd.fnSoftButton = True
        Me.btnMemoAdd.Location = New System.Drawing.Point(64, 8)
        Me.btnMemoAdd.Name = "btnMemoAdd"
        Me.btnMemoAdd.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Normal
        Me.btnMemoAdd.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMemoAdd.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMemoAdd.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMemoAdd.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMemoAdd.SetFocusMark = True
        Me.btnMemoAdd.SetImageXGap = 0
        Me.btnMemoAdd.SetImageYGap = 0
        Me.btnMemoAdd.SetLeftRounding = True
        Me.btnMemoAdd.SetOnOff = True
        Me.btnMemoAdd.SetRightRounding = True
        Me.btnMemoAdd.SetSubTextMode = False
        Me.btnMemoAdd.SetXGap = 0
        Me.btnMemoAdd.SetYGap = 0
        Me.btnMemoAdd.Size = New System.Drawing.Size(72, 32)
        Me.btnMemoAdd.TabIndex = 2
        Me.btnMemoAdd.Text = "새 메모"
        '
        'btnMemoExcel
        '
        Me.btnMemoExcel.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.FunctionStyle
        Me.btnMemoExcel.fnHelpButton = False
        Me.btnMemoExcel.fnRightPadding = 0
        Me.btnMemoExcel.fnSoftButton = True
        Me.btnMemoExcel.Location = New System.Drawing.Point(416, 8)
        Me.btnMemoExcel.Name = "btnMemoExcel"
        Me.btnMemoExcel.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Normal
        Me.btnMemoExcel.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMemoExcel.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMemoExcel.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMemoExcel.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMemoExcel.SetFocusMark = True
        Me.btnMemoExcel.SetImageXGap = 0
        Me.btnMemoExcel.SetImageYGap = 0
        Me.btnMemoExcel.SetLeftRounding = True
        Me.btnMemoExcel.SetOnOff = True
        Me.btnMemoExcel.SetRightRounding = True
        Me.btnMemoExcel.SetSubTextMode = False
        Me.btnMemoExcel.SetXGap = 0
        Me.btnMemoExcel.SetYGap = 0
        Me.btnMemoExcel.Size = New System.Drawing.Size(72, 32)
        Me.btnMemoExcel.TabIndex = 8
        Me.btnMemoExcel.Text = "엑셀"
        '
        'tabBell
        '
        Me.tabBell.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.tabBell.Controls.Add(Me.RiverPanel5)
        Me.tabBell.Location = New System.Drawing.Point(4, 34)
        Me.tabBell.Margin = New System.Windows.Forms.Padding(0)
        Me.tabBell.Name = "tabBell"
        Me.tabBell.Padding = New System.Windows.Forms.Padding(5, 7, 7, 6)
        Me.tabBell.Size = New System.Drawing.Size(1196, 565)
        Me.tabBell.TabIndex = 6
        Me.tabBell.Text = "차임벨"
        '
        'RiverPanel5
        '
        Me.RiverPanel5.Controls.Add(Me.RiverPanel6)
        Me.RiverPanel5.Controls.Add(Me.Panel7)
        Me.RiverPanel5.Controls.Add(Me.Panel8)
        Me.RiverPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RiverPanel5.fnSetDiameter = 0
        Me.RiverPanel5.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.RiverPanel5.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.RiverPanel5.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.RiverPanel5.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.RiverPanel5.Location = New System.Drawing.Point(5, 7)
        Me.RiverPanel5.Name = "RiverPanel5"
        Me.RiverPanel5.Padding = New System.Windows.Forms.Padding(1)
        Me.RiverPanel5.Size = New System.Drawing.Size(1184, 552)
        Me.RiverPanel5.TabIndex = 0
        '
        'RiverPanel6
        '
        Me.RiverPanel6.Controls.Add(Me.TableLayoutPanel1)
        Me.RiverPanel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RiverPanel6.fnSetDiameter = 0
        Me.RiverPanel6.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.RiverPanel6.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.RiverPanel6.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.RiverPanel6.Location = New System.Drawing.Point(1, 89)
        Me.RiverPanel6.Name = "RiverPanel6"
        Me.RiverPanel6.Size = New System.Drawing.Size(1182, 462)
        Me.RiverPanel6.TabIndex = 2
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.TableLayoutPanel1.ColumnCount = 7
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel1.Controls.Add(Me.lvSun, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.lvWed, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.lvTue, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.lvMon, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.lvFri, 5, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.lvThu, 4, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.lblSun, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblMon, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblTue, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblWed, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblThu, 4, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblFri, 5, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblSat, 6, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lvSat, 6, 1)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1182, 462)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'lvSun
        '
        Me.lvSun.Activation = System.Windows.Forms.ItemActivation.OneClick
        Me.lvSun.AllowColumnReorder = True
        Me.lvSun.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lvSun.AutoNoResult = False
        Me.lvSun.AutoSort = True
        Me.lvSun.AutoSortEndUpdate = True
        Me.lvSun.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lvSun.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.chSun})
        Me.lvSun.fnSetColumnSizeSaveTF = True
        Me.lvSun.fnSetCopyTF = True
        Me.lvSun.fnSetDelTF = True
        Me.lvSun.fnUseFilterTF = False
        Me.lvSun.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lvSun.FullRowSelect = True
        Me.lvSun.GridLines = True
        Me.lvSun.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.lvSun.HideSelection = False
        Me.lvSun.Location = New System.Drawing.Point(0, 28)
        Me.lvSun.Margin = New System.Windows.Forms.Padding(0, 0, 1, 0)
        Me.lvSun.MultiSelect = False
        Me.lvSun.Name = "lvSun"
        Me.lvSun.Scrollable = False
    End Sub
End Class
