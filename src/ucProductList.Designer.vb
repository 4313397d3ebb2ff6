Partial Class ucProductList
    Inherits RenriLia.uc00UserControl

    'Windows Form 디자이너를 사용하여 수정할 수 있습니다.  
    '코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucProductList))
        Me.btnOptionOrderUp.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnOptionOrderUp.SetFocusMark = True
        Me.btnOptionOrderUp.SetImageXGap = 0
        Me.btnOptionOrderUp.SetImageYGap = 0
        Me.btnOptionOrderUp.SetLeftRounding = True
        Me.btnOptionOrderUp.SetOnOff = True
        Me.btnOptionOrderUp.SetRightRounding = True
        Me.btnOptionOrderUp.SetSubTextMode = False
        Me.btnOptionOrderUp.SetXGap = 0
        Me.btnOptionOrderUp.SetYGap = 0
        Me.btnOptionOrderUp.Size = New System.Drawing.Size(32, 24)
        Me.btnOptionOrderUp.TabIndex = 61
        Me.btnOptionOrderUp.Text = " "
        Me.btnOptionOrderUp.UseVisualStyleBackColor = False
        '
        'btnOptionRemove
        '
        Me.btnOptionRemove.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnOptionRemove.ForeColor = System.Drawing.Color.Black
        Me.btnOptionRemove.Location = New System.Drawing.Point(104, 8)
        Me.btnOptionRemove.Name = "btnOptionRemove"
        Me.btnOptionRemove.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.T04_Black
        Me.btnOptionRemove.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnOptionRemove.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnOptionRemove.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnOptionRemove.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnOptionRemove.SetFocusMark = True
        Me.btnOptionRemove.SetImageXGap = 0
        Me.btnOptionRemove.SetImageYGap = 0
        Me.btnOptionRemove.SetLeftRounding = True
        Me.btnOptionRemove.SetOnOff = True
        Me.btnOptionRemove.SetRightRounding = True
        Me.btnOptionRemove.SetSubTextMode = False
        Me.btnOptionRemove.SetXGap = 0
        Me.btnOptionRemove.SetYGap = 0
        Me.btnOptionRemove.Size = New System.Drawing.Size(40, 24)
        Me.btnOptionRemove.TabIndex = 60
        Me.btnOptionRemove.Text = "삭제"
        Me.btnOptionRemove.UseVisualStyleBackColor = False
        '
        'btnOptionModify
        '
        Me.btnOptionModify.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnOptionModify.ForeColor = System.Drawing.Color.Black
        Me.btnOptionModify.Location = New System.Drawing.Point(56, 8)
        Me.btnOptionModify.Name = "btnOptionModify"
        Me.btnOptionModify.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.T04_Black
        Me.btnOptionModify.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnOptionModify.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnOptionModify.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnOptionModify.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnOptionModify.SetFocusMark = True
        Me.btnOptionModify.SetImageXGap = 0
        Me.btnOptionModify.SetImageYGap = 0
        Me.btnOptionModify.SetLeftRounding = True
        Me.btnOptionModify.SetOnOff = True
        Me.btnOptionModify.SetRightRounding = True
        Me.btnOptionModify.SetSubTextMode = False
        Me.btnOptionModify.SetXGap = 0
        Me.btnOptionModify.SetYGap = 0
        Me.btnOptionModify.Size = New System.Drawing.Size(40, 24)
        Me.btnOptionModify.TabIndex = 59
        Me.btnOptionModify.Text = "수정"
        Me.btnOptionModify.UseVisualStyleBackColor = False
        '
        'btnOptionAdd
        '
        Me.btnOptionAdd.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnOptionAdd.ForeColor = System.Drawing.Color.Black
        Me.btnOptionAdd.Location = New System.Drawing.Point(8, 8)
        Me.btnOptionAdd.Name = "btnOptionAdd"
        Me.btnOptionAdd.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.T04_Black
        Me.btnOptionAdd.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnOptionAdd.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnOptionAdd.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnOptionAdd.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnOptionAdd.SetFocusMark = True
        Me.btnOptionAdd.SetImageXGap = 0
        Me.btnOptionAdd.SetImageYGap = 0
        Me.btnOptionAdd.SetLeftRounding = True
        Me.btnOptionAdd.SetOnOff = True
        Me.btnOptionAdd.SetRightRounding = True
        Me.btnOptionAdd.SetSubTextMode = False
        Me.btnOptionAdd.SetXGap = 0
        Me.btnOptionAdd.SetYGap = 0
        Me.btnOptionAdd.Size = New System.Drawing.Size(40, 24)
        Me.btnOptionAdd.TabIndex = 58
        Me.btnOptionAdd.Text = "등록"
        Me.btnOptionAdd.UseVisualStyleBackColor = False
        '
        'pnlProductGroup
        '
        Me.pnlProductGroup.Controls.Add(Me.lvProductGroup)
        Me.pnlProductGroup.Controls.Add(Me.Panel18)
        Me.pnlProductGroup.Dock = System.Windows.Forms.DockStyle.Left
        Me.pnlProductGroup.Location = New System.Drawing.Point(1, 41)
        Me.pnlProductGroup.Name = "pnlProductGroup"
        Me.pnlProductGroup.Size = New System.Drawing.Size(231, 487)
        Me.pnlProductGroup.TabIndex = 54
        '
        'lvProductGroup
        '
        Me.lvProductGroup.AllowColumnReorder = True
        Me.lvProductGroup.AutoNoResult = False
        Me.lvProductGroup.AutoSort = True
        Me.lvProductGroup.AutoSortEndUpdate = True
        Me.lvProductGroup.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lvProductGroup.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader24, Me.ColumnHeader131})
        Me.lvProductGroup.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lvProductGroup.fnSetColumnSizeSaveTF = True
        Me.lvProductGroup.fnSetCopyTF = True
        Me.lvProductGroup.fnSetDelTF = True
        Me.lvProductGroup.fnUseFilterTF = False
        Me.lvProductGroup.FullRowSelect = True
        Me.lvProductGroup.GridLines = True
        Me.lvProductGroup.HideSelection = False
        Me.lvProductGroup.Location = New System.Drawing.Point(0, 40)
        Me.lvProductGroup.MultiSelect = False
        Me.lvProductGroup.Name = "lvProductGroup"
        Me.lvProductGroup.Size = New System.Drawing.Size(231, 447)
        Me.lvProductGroup.TabIndex = 38
        Me.lvProductGroup.UseCompatibleStateImageBehavior = False
        Me.lvProductGroup.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader24
        '
        Me.ColumnHeader24.Text = "상품그룹"
        Me.ColumnHeader24.Width = 140
        '
        'ColumnHeader131
        '
        Me.ColumnHeader131.Text = "상품"
        Me.ColumnHeader131.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel18
        '
        Me.Panel18.BackColor = System.Drawing.Color.Transparent
        Me.Panel18.BackgroundImage = CType(resources.GetObject("Panel18.BackgroundImage"), System.Drawing.Image)
        Me.Panel18.Controls.Add(Me.btnProductGroupOrderDown)
        Me.Panel18.Controls.Add(Me.btnProductGroupOrderUp)
        Me.Panel18.Controls.Add(Me.btnProductGroupRemove)
        Me.Panel18.Controls.Add(Me.btnProductGroupModify)
        Me.Panel18.Controls.Add(Me.btnProductGroupAdd)
        Me.Panel18.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel18.Location = New System.Drawing.Point(0, 0)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(231, 40)
        Me.Panel18.TabIndex = 0
        '
        'btnProductGroupOrderDown
        '
        Me.btnProductGroupOrderDown.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnProductGroupOrderDown.ForeColor = System.Drawing.Color.Black
        Me.btnProductGroupOrderDown.Image = CType(resources.GetObject("btnProductGroupOrderDown.Image"), System.Drawing.Image)
        Me.btnProductGroupOrderDown.Location = New System.Drawing.Point(192, 8)
        Me.btnProductGroupOrderDown.Name = "btnProductGroupOrderDown"
        Me.btnProductGroupOrderDown.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.T04_Black
        Me.btnProductGroupOrderDown.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnProductGroupOrderDown.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnProductGroupOrderDown.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnProductGroupOrderDown.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnProductGroupOrderDown.SetFocusMark = True
        Me.btnProductGroupOrderDown.SetImageXGap = 0
        Me.btnProductGroupOrderDown.SetImageYGap = 0
        Me.btnProductGroupOrderDown.SetLeftRounding = True
        Me.btnProductGroupOrderDown.SetOnOff = True
        Me.btnProductGroupOrderDown.SetRightRounding = True
        Me.btnProductGroupOrderDown.SetSubTextMode = False
        Me.btnProductGroupOrderDown.SetXGap = 0
        Me.btnProductGroupOrderDown.SetYGap = 0
        Me.btnProductGroupOrderDown.Size = New System.Drawing.Size(32, 24)
        Me.btnProductGroupOrderDown.TabIndex = 4
        Me.btnProductGroupOrderDown.Text = " "
        Me.btnProductGroupOrderDown.UseVisualStyleBackColor = False
        '
        'btnProductGroupOrderUp
        '
        Me.btnProductGroupOrderUp.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnProductGroupOrderUp.ForeColor = System.Drawing.Color.Black
        Me.btnProductGroupOrderUp.Image = CType(resources.GetObject("btnProductGroupOrderUp.Image"), System.Drawing.Image)
        Me.btnProductGroupOrderUp.Location = New System.Drawing.Point(152, 8)
        Me.btnProductGroupOrderUp.Name = "btnProductGroupOrderUp"
        Me.btnProductGroupOrderUp.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.T04_Black
        Me.btnProductGroupOrderUp.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnProductGroupOrderUp.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnProductGroupOrderUp.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnProductGroupOrderUp.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnProductGroupOrderUp.SetFocusMark = True
        Me.btnProductGroupOrderUp.SetImageXGap = 0
        Me.btnProductGroupOrderUp.SetImageYGap = 0
        Me.btnProductGroupOrderUp.SetLeftRounding = True
        Me.btnProductGroupOrderUp.SetOnOff = True
        Me.btnProductGroupOrderUp.SetRightRounding = True
        Me.btnProductGroupOrderUp.SetSubTextMode = False
        Me.btnProductGroupOrderUp.SetXGap = 0
        Me.btnProductGroupOrderUp.SetYGap = 0
        Me.btnProductGroupOrderUp.Size = New System.Drawing.Size(32, 24)
        Me.btnProductGroupOrderUp.TabIndex = 3
        Me.btnProductGroupOrderUp.Text = " "
        Me.btnProductGroupOrderUp.UseVisualStyleBackColor = False
        '
        'btnProductGroupRemove
        '
        Me.btnProductGroupRemove.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnProductGroupRemove.ForeColor = System.Drawing.Color.Black
        Me.btnProductGroupRemove.Location = New System.Drawing.Point(104, 8)
        Me.btnProductGroupRemove.Name = "btnProductGroupRemove"
        Me.btnProductGroupRemove.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.T04_Black
        Me.btnProductGroupRemove.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnProductGroupRemove.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnProductGroupRemove.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnProductGroupRemove.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnProductGroupRemove.SetFocusMark = True
        Me.btnProductGroupRemove.SetImageXGap = 0
        Me.btnProductGroupRemove.SetImageYGap = 0
        Me.btnProductGroupRemove.SetLeftRounding = True
        Me.btnProductGroupRemove.SetOnOff = True
        Me.btnProductGroupRemove.SetRightRounding = True
        Me.btnProductGroupRemove.SetSubTextMode = False
        Me.btnProductGroupRemove.SetXGap = 0
        Me.btnProductGroupRemove.SetYGap = 0
        Me.btnProductGroupRemove.Size = New System.Drawing.Size(40, 24)
        Me.btnProductGroupRemove.TabIndex = 2
        Me.btnProductGroupRemove.Text = "삭제"
        Me.btnProductGroupRemove.UseVisualStyleBackColor = False
        '
        'btnProductGroupModify
        '
        Me.btnProductGroupModify.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnProductGroupModify.ForeColor = System.Drawing.Color.Black
        Me.btnProductGroupModify.Location = New System.Drawing.Point(56, 8)
        Me.btnProductGroupModify.Name = "btnProductGroupModify"
        Me.btnProductGroupModify.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.T04_Black
        Me.btnProductGroupModify.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnProductGroupModify.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnProductGroupModify.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnProductGroupModify.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnProductGroupModify.SetFocusMark = True
        Me.btnProductGroupModify.SetImageXGap = 0
        Me.btnProductGroupModify.SetImageYGap = 0
        Me.btnProductGroupModify.SetLeftRounding = True
        Me.btnProductGroupModify.SetOnOff = True
        Me.btnProductGroupModify.SetRightRounding = True
        Me.btnProductGroupModify.SetSubTextMode = False
        Me.btnProductGroupModify.SetXGap = 0
        Me.btnProductGroupModify.SetYGap = 0
        Me.btnProductGroupModify.Size = New System.Drawing.Size(40, 24)
        Me.btnProductGroupModify.TabIndex = 1
        Me.btnProductGroupModify.Text = "수정"
        Me.btnProductGroupModify.UseVisualStyleBackColor = False
        '
        'btnProductGroupAdd
        '
        Me.btnProductGroupAdd.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnProductGroupAdd.ForeColor = System.Drawing.Color.Black
        Me.btnProductGroupAdd.Location = New System.Drawing.Point(8, 8)
        Me.btnProductGroupAdd.Name = "btnProductGroupAdd"
        Me.btnProductGroupAdd.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.T04_Black
        Me.btnProductGroupAdd.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnProductGroupAdd.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnProductGroupAdd.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnProductGroupAdd.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnProductGroupAdd.SetFocusMark = True
        Me.btnProductGroupAdd.SetImageXGap = 0
        Me.btnProductGroupAdd.SetImageYGap = 0
        Me.btnProductGroupAdd.SetLeftRounding = True
        Me.btnProductGroupAdd.SetOnOff = True
        Me.btnProductGroupAdd.SetRightRounding = True
        Me.btnProductGroupAdd.SetSubTextMode = False
        Me.btnProductGroupAdd.SetXGap = 0
        Me.btnProductGroupAdd.SetYGap = 0
        Me.btnProductGroupAdd.Size = New System.Drawing.Size(40, 24)
        Me.btnProductGroupAdd.TabIndex = 0
        Me.btnProductGroupAdd.Text = "등록"
        Me.btnProductGroupAdd.UseVisualStyleBackColor = False
        '
        'Panel5
        '
        Me.Panel5.BackgroundImage = My.Resources.Resources.tab_search
        Me.Panel5.Controls.Add(Me.cboTaxFreeTF)
        Me.Panel5.Controls.Add(Me.cboUseTF)
        Me.Panel5.Controls.Add(Me.btnKeywordSearch)
        Me.Panel5.Controls.Add(Me.txtSearchKeyword)
        Me.Panel5.Controls.Add(Me.cboProductType)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel5.Location = New System.Drawing.Point(1, 1)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(1385, 40)
        Me.Panel5.TabIndex = 0
        '
        'cboTaxFreeTF
        '
        Me.cboTaxFreeTF.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboTaxFreeTF.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTaxFreeTF.fnSetDefaultTextColor = True
        Me.cboTaxFreeTF.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboTaxFreeTF.ItemHeight = 19
        Me.cboTaxFreeTF.Location = New System.Drawing.Point(264, 8)
        Me.cboTaxFreeTF.Name = "cboTaxFreeTF"
        Me.cboTaxFreeTF.Size = New System.Drawing.Size(120, 25)
        Me.cboTaxFreeTF.TabIndex = 10
        '
        'cboUseTF
        '
        Me.cboUseTF.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboUseTF.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboUseTF.fnSetDefaultTextColor = True
        Me.cboUseTF.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboUseTF.ItemHeight = 19
        Me.cboUseTF.Location = New System.Drawing.Point(8, 8)
        Me.cboUseTF.Name = "cboUseTF"
        Me.cboUseTF.Size = New System.Drawing.Size(120, 25)
        Me.cboUseTF.TabIndex = 9
        '
        'btnKeywordSearch
        '
        Me.btnKeywordSearch.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnKeywordSearch.ForeColor = System.Drawing.Color.Black
        Me.btnKeywordSearch.Image = My.Resources.Resources.magnifier
        Me.btnKeywordSearch.Location = New System.Drawing.Point(520, 8)
        Me.btnKeywordSearch.Name = "btnKeywordSearch"
        Me.btnKeywordSearch.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.T04_Black
        Me.btnKeywordSearch.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnKeywordSearch.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnKeywordSearch.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnKeywordSearch.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnKeywordSearch.SetFocusMark = True
        Me.btnKeywordSearch.SetImageXGap = 0
        Me.btnKeywordSearch.SetImageYGap = 0
        Me.btnKeywordSearch.SetLeftRounding = True
        Me.btnKeywordSearch.SetOnOff = True
        Me.btnKeywordSearch.SetRightRounding = True
        Me.btnKeywordSearch.SetSubTextMode = False
        Me.btnKeywordSearch.SetXGap = 0
        Me.btnKeywordSearch.SetYGap = 0
        Me.btnKeywordSearch.Size = New System.Drawing.Size(64, 25)
        Me.btnKeywordSearch.TabIndex = 8
        Me.btnKeywordSearch.Text = "찾기"
        Me.btnKeywordSearch.UseVisualStyleBackColor = False
        '
        'txtSearchKeyword
        '
        Me.txtSearchKeyword.BackColor = System.Drawing.Color.White
        Me.txtSearchKeyword.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtSearchKeyword.ForeColor = System.Drawing.Color.Black
        Me.txtSearchKeyword.Location = New System.Drawing.Point(392, 8)
        Me.txtSearchKeyword.MaxLength = 40
        Me.txtSearchKeyword.Name = "txtSearchKeyword"
        Me.txtSearchKeyword.SetBackColor = System.Drawing.Color.White
        Me.txtSearchKeyword.SetBackColorChange = True
        Me.txtSearchKeyword.SetEnterToTabTF = False
        Me.txtSearchKeyword.SetForeColor = System.Drawing.Color.Black
        Me.txtSearchKeyword.SetInputAutoComma = False
        Me.txtSearchKeyword.SetInputDecimalPoint = False
        Me.txtSearchKeyword.SetInputMinus = False
        Me.txtSearchKeyword.SetInputNumber = False
        Me.txtSearchKeyword.SetInputPlus = False
        Me.txtSearchKeyword.Size = New System.Drawing.Size(120, 25)
        Me.txtSearchKeyword.TabIndex = 7
        Me.txtSearchKeyword.TextDefault = "검색어"
        '
        'cboProductType
        '
        Me.cboProductType.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboProductType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboProductType.fnSetDefaultTextColor = True
        Me.cboProductType.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboProductType.ItemHeight = 19
        Me.cboProductType.Location = New System.Drawing.Point(136, 8)
        Me.cboProductType.Name = "cboProductType"
        Me.cboProductType.Size = New System.Drawing.Size(120, 25)
        Me.cboProductType.TabIndex = 1
        '
        'stProduct
        '
        Me.stProduct.BackColor = System.Drawing.Color.Transparent
        Me.stProduct.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.stProduct.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.stProduct.Location = New System.Drawing.Point(1, 528)
        Me.stProduct.Name = "stProduct"
        Me.stProduct.Size = New System.Drawing.Size(1385, 23)
        Me.stProduct.TabIndex = 59
        '
        'tabProductStock
        '
        Me.tabProductStock.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.tabProductStock.Controls.Add(Me.RiverPanel2)
        Me.tabProductStock.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.tabProductStock.Location = New System.Drawing.Point(4, 34)
        Me.tabProductStock.Margin = New System.Windows.Forms.Padding(0)
        Me.tabProductStock.Name = "tabProductStock"
        Me.tabProductStock.Padding = New System.Windows.Forms.Padding(5, 7, 7, 6)
        Me.tabProductStock.Size = New System.Drawing.Size(1399, 565)
        Me.tabProductStock.TabIndex = 5
        Me.tabProductStock.Text = "재고 관리"
        '
        'RiverPanel2
        '
        Me.RiverPanel2.Controls.Add(Me.lvProductStock)
        Me.RiverPanel2.Controls.Add(Me.stProductStock)
        Me.RiverPanel2.Controls.Add(Me.Panel1)
        Me.RiverPanel2.Controls.Add(Me.Panel3)
        Me.RiverPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RiverPanel2.fnSetDiameter = 0
        Me.RiverPanel2.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.RiverPanel2.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.RiverPanel2.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.RiverPanel2.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.RiverPanel2.Location = New System.Drawing.Point(5, 7)
        Me.RiverPanel2.Name = "RiverPanel2"
        Me.RiverPanel2.Padding = New System.Windows.Forms.Padding(1)
        Me.RiverPanel2.Size = New System.Drawing.Size(1387, 552)
        Me.RiverPanel2.TabIndex = 0
        '
        'lvProductStock
        '
        Me.lvProductStock.AllowColumnReorder = True
        Me.lvProductStock.AutoNoResult = False
        Me.lvProductStock.AutoSort = True
        Me.lvProductStock.AutoSortEndUpdate = True
        Me.lvProductStock.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lvProductStock.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader16, Me.ColumnHeader13, Me.ColumnHeader14, Me.ColumnHeader15, Me.ColumnHeader23, Me.ColumnHeader17, Me.ColumnHeader18, Me.ColumnHeader19, Me.ColumnHeader20, Me.ColumnHeader21, Me.ColumnHeader22})
        Me.lvProductStock.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lvProductStock.fnSetColumnSizeSaveTF = True
        Me.lvProductStock.fnSetCopyTF = True
        Me.lvProductStock.fnSetDelTF = True
        Me.lvProductStock.fnUseFilterTF = False
        Me.lvProductStock.FullRowSelect = True
        Me.lvProductStock.GridLines = True
        Me.lvProductStock.HideSelection = False
        Me.lvProductStock.Location = New System.Drawing.Point(1, 89)
        Me.lvProductStock.MultiSelect = False
        Me.lvProductStock.Name = "lvProductStock"
        Me.lvProductStock.Size = New System.Drawing.Size(1385, 439)
        Me.lvProductStock.TabIndex = 2
        Me.lvProductStock.UseCompatibleStateImageBehavior = False
        Me.lvProductStock.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader16
        '
        Me.ColumnHeader16.Text = "매입처"
        Me.ColumnHeader16.Width = 150
        '
        'ColumnHeader13
        '
        Me.ColumnHeader13.Text = "상품코드"
        Me.ColumnHeader13.Width = 80
        '
        'ColumnHeader14
        '
        Me.ColumnHeader14.Text = "상품명"
        Me.ColumnHeader14.Width = 150
        '
        'ColumnHeader15
        '
        Me.ColumnHeader15.Text = "규격"
        Me.ColumnHeader15.Width = 80
        '
        'ColumnHeader23
        '
        Me.ColumnHeader23.Text = "단위"
        Me.ColumnHeader23.Width = 80
        '
        'ColumnHeader17
        '
        Me.ColumnHeader17.Text = "브랜드"
        Me.ColumnHeader17.Width = 80
        '
        'ColumnHeader18
        '
        Me.ColumnHeader18.Text = "현재고"
        Me.ColumnHeader18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader18.Width = 80
        '
        'ColumnHeader19
        '
        Me.ColumnHeader19.Text = "안정재고"
        Me.ColumnHeader19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader19.Width = 80
        '
        'ColumnHeader20
        '
        Me.ColumnHeader20.Text = "매입가"
        Me.ColumnHeader20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader20.Width = 80
        '
        'ColumnHeader21
        '
        Me.ColumnHeader21.Text = "판매가"
        Me.ColumnHeader21.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader21.Width = 80
        '
        'ColumnHeader22
        '
        Me.ColumnHeader22.Text = "과세"
        Me.ColumnHeader22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'stProductStock
        '
        Me.stProductStock.BackColor = System.Drawing.Color.Transparent
        Me.stProductStock.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.stProductStock.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.stProductStock.Location = New System.Drawing.Point(1, 528)
        Me.stProductStock.Name = "stProductStock"
        Me.stProductStock.Size = New System.Drawing.Size(1385, 23)
        Me.stProductStock.TabIndex = 3
        '
        'Panel1
        '
        Me.Panel1.BackgroundImage = My.Resources.Resources.tab_search
        Me.Panel1.Controls.Add(Me.btnAgentSearch)
        Me.Panel1.Controls.Add(Me.cboProductStockStd)
        Me.Panel1.Controls.Add(Me.cboProductStockBrand)
        Me.Panel1.Controls.Add(Me.cboProductStockProductGroup)
        Me.Panel1.Controls.Add(Me.btnProductStockKeyword)
        Me.Panel1.Controls.Add(Me.txtProductStockKeyword)
        Me.Panel1.Controls.Add(Me.cboProductStockAgent)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(1, 49)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1385, 40)
        Me.Panel1.TabIndex = 1
        '
        'btnAgentSearch
        '
        Me.btnAgentSearch.BackColor = System.Drawing.Color.White
        Me.btnAgentSearch.ForeColor = System.Drawing.Color.Black
        Me.btnAgentSearch.Location = New System.Drawing.Point(264, 8)
        Me.btnAgentSearch.Name = "btnAgentSearch"
        Me.btnAgentSearch.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.T04_Black
        Me.btnAgentSearch.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnAgentSearch.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnAgentSearch.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnAgentSearch.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnAgentSearch.SetFocusMark = True
        Me.btnAgentSearch.SetImageXGap = 0
        Me.btnAgentSearch.SetImageYGap = 0
        Me.btnAgentSearch.SetLeftRounding = True
        Me.btnAgentSearch.SetOnOff = True
        Me.btnAgentSearch.SetRightRounding = True
        Me.btnAgentSearch.SetSubTextMode = False
        Me.btnAgentSearch.SetXGap = 0
        Me.btnAgentSearch.SetYGap = 0
        Me.btnAgentSearch.Size = New System.Drawing.Size(64, 24)
        Me.btnAgentSearch.TabIndex = 14
        Me.btnAgentSearch.Text = "검색"
        Me.btnAgentSearch.UseVisualStyleBackColor = False
        '
        'cboProductStockStd
        '
        Me.cboProductStockStd.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboProductStockStd.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboProductStockStd.fnSetDefaultTextColor = True
        Me.cboProductStockStd.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboProductStockStd.ItemHeight = 19
        Me.cboProductStockStd.Location = New System.Drawing.Point(336, 8)
        Me.cboProductStockStd.Name = "cboProductStockStd"
        Me.cboProductStockStd.Size = New System.Drawing.Size(120, 25)
        Me.cboProductStockStd.TabIndex = 2
        '
        'cboProductStockBrand
        '
        Me.cboProductStockBrand.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboProductStockBrand.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboProductStockBrand.fnSetDefaultTextColor = True
        Me.cboProductStockBrand.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboProductStockBrand.ItemHeight = 19
        Me.cboProductStockBrand.Location = New System.Drawing.Point(464, 8)
        Me.cboProductStockBrand.Name = "cboProductStockBrand"
        Me.cboProductStockBrand.Size = New System.Drawing.Size(120, 25)
        Me.cboProductStockBrand.TabIndex = 3
        '
        'cboProductStockProductGroup
        '
        Me.cboProductStockProductGroup.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboProductStockProductGroup.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboProductStockProductGroup.fnSetDefaultTextColor = True
        Me.cboProductStockProductGroup.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboProductStockProductGroup.ItemHeight = 19
        Me.cboProductStockProductGroup.Location = New System.Drawing.Point(8, 8)
        Me.cboProductStockProductGroup.Name = "cboProductStockProductGroup"
        Me.cboProductStockProductGroup.Size = New System.Drawing.Size(120, 25)
        Me.cboProductStockProductGroup.TabIndex = 0
        '
        'btnProductStockKeyword
        '
        Me.btnProductStockKeyword.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnProductStockKeyword.ForeColor = System.Drawing.Color.Black
        Me.btnProductStockKeyword.Image = My.Resources.Resources.magnifier
        Me.btnProductStockKeyword.Location = New System.Drawing.Point(720, 8)
        Me.btnProductStockKeyword.Name = "btnProductStockKeyword"
        Me.btnProductStockKeyword.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.T04_Black
        Me.btnProductStockKeyword.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnProductStockKeyword.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnProductStockKeyword.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnProductStockKeyword.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnProductStockKeyword.SetFocusMark = True
        Me.btnProductStockKeyword.SetImageXGap = 0
        Me.btnProductStockKeyword.SetImageYGap = 0
        Me.btnProductStockKeyword.SetLeftRounding = True
        Me.btnProductStockKeyword.SetOnOff = True
        Me.btnProductStockKeyword.SetRightRounding = True
        Me.btnProductStockKeyword.SetSubTextMode = False
        Me.btnProductStockKeyword.SetXGap = 0
        Me.btnProductStockKeyword.SetYGap = 0
        Me.btnProductStockKeyword.Size = New System.Drawing.Size(64, 25)
        Me.btnProductStockKeyword.TabIndex = 5
        Me.btnProductStockKeyword.Text = "찾기"
        Me.btnProductStockKeyword.UseVisualStyleBackColor = False
        '
        'txtProductStockKeyword
        '
        Me.txtProductStockKeyword.BackColor = System.Drawing.Color.White
        Me.txtProductStockKeyword.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtProductStockKeyword.ForeColor = System.Drawing.Color.Black
        Me.txtProductStockKeyword.Location = New System.Drawing.Point(592, 8)
        Me.txtProductStockKeyword.MaxLength = 40
        Me.txtProductStockKeyword.Name = "txtProductStockKeyword"
        Me.txtProductStockKeyword.SetBackColor = System.Drawing.Color.White
        Me.txtProductStockKeyword.SetBackColorChange = True
        Me.txtProductStockKeyword.SetEnterToTabTF = False
        Me.txtProductStockKeyword.SetForeColor = System.Drawing.Color.Black
        Me.txtProductStockKeyword.SetInputAutoComma = False
        Me.txtProductStockKeyword.SetInputDecimalPoint = False
        Me.txtProductStockKeyword.SetInputMinus = False
        Me.txtProductStockKeyword.SetInputNumber = False
        Me.txtProductStockKeyword.SetInputPlus = False
        Me.txtProductStockKeyword.Size = New System.Drawing.Size(120, 25)
        Me.txtProductStockKeyword.TabIndex = 4
        Me.txtProductStockKeyword.TextDefault = "검색어"
        '
        'cboProductStockAgent
        '
        Me.cboProductStockAgent.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboProductStockAgent.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboProductStockAgent.fnSetDefaultTextColor = True
        Me.cboProductStockAgent.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboProductStockAgent.ItemHeight = 19
        Me.cboProductStockAgent.Location = New System.Drawing.Point(136, 8)
        Me.cboProductStockAgent.Name = "cboProductStockAgent"
        Me.cboProductStockAgent.Size = New System.Drawing.Size(120, 25)
        Me.cboProductStockAgent.TabIndex = 1
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.DarkGray
        Me.Panel3.BackgroundImage = My.Resources.Resources.back_buttons
        Me.Panel3.Controls.Add(Me.btnProductStockStockCheck)
        Me.Panel3.Controls.Add(Me.btnProductStockProductModify)
        Me.Panel3.Controls.Add(Me.btnProductStockBrandList)
        Me.Panel3.Controls.Add(Me.btnProductStockUnitList)
        Me.Panel3.Controls.Add(Me.btnProductStockStdList)
        Me.Panel3.Controls.Add(Me.Label13)
        Me.Panel3.Controls.Add(Me.btnProductStockPrint)
        Me.Panel3.Controls.Add(Me.btnProductStockStockOut)
        Me.Panel3.Controls.Add(Me.btnProductStockStockIn)
        Me.Panel3.Controls.Add(Me.Label5)
        Me.Panel3.Controls.Add(Me.btnProductStockExcel)
        Me.Panel3.Controls.Add(Me.btnProductStockProductDetail)
        Me.Panel3.Controls.Add(Me.btnProductStockRefresh)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(1, 1)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1385, 48)
        Me.Panel3.TabIndex = 0
        '
        'btnProductStockStockCheck
        '
        Me.btnProductStockStockCheck.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnProductStockStockCheck.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Center
        Me.btnProductStockStockCheck.fnHelpButton = False
        Me.btnProductStockStockCheck.fnRightPadding = 0
        Me.btnProductStockStockCheck.fnSoftButton = True
        Me.btnProductStockStockCheck.Location = New System.Drawing.Point(448, 8)
        Me.btnProductStockStockCheck.Name = "btnProductStockStockCheck"
        Me.btnProductStockStockCheck.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Center
        Me.btnProductStockStockCheck.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnProductStockStockCheck.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnProductStockStockCheck.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnProductStockStockCheck.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnProductStockStockCheck.SetFocusMark = True
        Me.btnProductStockStockCheck.SetImageXGap = 0
        Me.btnProductStockStockCheck.SetImageYGap = 0
        Me.btnProductStockStockCheck.SetLeftRounding = True
        Me.btnProductStockStockCheck.SetOnOff = True
        Me.btnProductStockStockCheck.SetRightRounding = True
        Me.btnProductStockStockCheck.SetSubTextMode = False
        Me.btnProductStockStockCheck.SetXGap = 0
        Me.btnProductStockStockCheck.SetYGap = 0
        Me.btnProductStockStockCheck.Size = New System.Drawing.Size(72, 32)
        Me.btnProductStockStockCheck.TabIndex = 6
        Me.btnProductStockStockCheck.Text = "재고 실사"
        Me.btnProductStockStockCheck.UseVisualStyleBackColor = False
        '
        'btnProductStockProductModify
        '
        Me.btnProductStockProductModify.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnProductStockProductModify.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Center
        Me.btnProductStockProductModify.fnHelpButton = False
        Me.btnProductStockProductModify.fnRightPadding = 0
        Me.btnProductStockProductModify.fnSoftButton = True
        Me.btnProductStockProductModify.Location = New System.Drawing.Point(168, 8)
        Me.btnProductStockProductModify.Name = "btnProductStockProductModify"
        Me.btnProductStockProductModify.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Center
        Me.btnProductStockProductModify.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnProductStockProductModify.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnProductStockProductModify.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnProductStockProductModify.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnProductStockProductModify.SetFocusMark = True
        Me.btnProductStockProductModify.SetImageXGap = 0
        Me.btnProductStockProductModify.SetImageYGap = 0
        Me.btnProductStockProductModify.SetLeftRounding = True
        Me.btnProductStockProductModify.SetOnOff = True
        Me.btnProductStockProductModify.SetRightRounding = True
        Me.btnProductStockProductModify.SetSubTextMode = False
        Me.btnProductStockProductModify.SetXGap = 0
        Me.btnProductStockProductModify.SetYGap = 0
        Me.btnProductStockProductModify.Size = New System.Drawing.Size(112, 32)
        Me.btnProductStockProductModify.TabIndex = 3
        Me.btnProductStockProductModify.Text = "품목 정보 수정"
        Me.btnProductStockProductModify.UseVisualStyleBackColor = False
        '
        'btnProductStockBrandList
        '
        Me.btnProductStockBrandList.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnProductStockBrandList.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Left
        Me.btnProductStockBrandList.fnHelpButton = False
        Me.btnProductStockBrandList.fnRightPadding = 0
        Me.btnProductStockBrandList.fnSoftButton = True
        Me.btnProductStockBrandList.Location = New System.Drawing.Point(720, 8)
        Me.btnProductStockBrandList.Name = "btnProductStockBrandList"
        Me.btnProductStockBrandList.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Center
        Me.btnProductStockBrandList.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnProductStockBrandList.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnProductStockBrandList.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnProductStockBrandList.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnProductStockBrandList.SetFocusMark = True
        Me.btnProductStockBrandList.SetImageXGap = 0
        Me.btnProductStockBrandList.SetImageYGap = 0
        Me.btnProductStockBrandList.SetLeftRounding = True
        Me.btnProductStockBrandList.SetOnOff = True
        Me.btnProductStockBrandList.SetRightRounding = True
        Me.btnProductStockBrandList.SetSubTextMode = False
        Me.btnProductStockBrandList.SetXGap = 0
        Me.btnProductStockBrandList.SetYGap = 0
        Me.btnProductStockBrandList.Size = New System.Drawing.Size(80, 32)
        Me.btnProductStockBrandList.TabIndex = 10
        Me.btnProductStockBrandList.Text = "브랜드 관리"
        Me.btnProductStockBrandList.UseVisualStyleBackColor = False
        '
        'btnProductStockUnitList
        '
        Me.btnProductStockUnitList.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnProductStockUnitList.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Left
        Me.btnProductStockUnitList.fnHelpButton = False
        Me.btnProductStockUnitList.fnRightPadding = 0
        Me.btnProductStockUnitList.fnSoftButton = True
        Me.btnProductStockUnitList.Location = New System.Drawing.Point(632, 8)
        Me.btnProductStockUnitList.Name = "btnProductStockUnitList"
        Me.btnProductStockUnitList.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Center
        Me.btnProductStockUnitList.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnProductStockUnitList.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnProductStockUnitList.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnProductStockUnitList.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnProductStockUnitList.SetFocusMark = True
        Me.btnProductStockUnitList.SetImageXGap = 0
        Me.btnProductStockUnitList.SetImageYGap = 0
        Me.btnProductStockUnitList.SetLeftRounding = True
        Me.btnProductStockUnitList.SetOnOff = True
        Me.btnProductStockUnitList.SetRightRounding = True
        Me.btnProductStockUnitList.SetSubTextMode = False
        Me.btnProductStockUnitList.SetXGap = 0
        Me.btnProductStockUnitList.SetYGap = 0
        Me.btnProductStockUnitList.Size = New System.Drawing.Size(80, 32)
        Me.btnProductStockUnitList.TabIndex = 9
        Me.btnProductStockUnitList.Text = "단위 관리"
        Me.btnProductStockUnitList.UseVisualStyleBackColor = False
        '
        'btnProductStockStdList
        '
        Me.btnProductStockStdList.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnProductStockStdList.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Left
        Me.btnProductStockStdList.fnHelpButton = False
        Me.btnProductStockStdList.fnRightPadding = 0
        Me.btnProductStockStdList.fnSoftButton = True
        Me.btnProductStockStdList.Location = New System.Drawing.Point(544, 8)
        Me.btnProductStockStdList.Name = "btnProductStockStdList"
        Me.btnProductStockStdList.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Center
        Me.btnProductStockStdList.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnProductStockStdList.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnProductStockStdList.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnProductStockStdList.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnProductStockStdList.SetFocusMark = True
        Me.btnProductStockStdList.SetImageXGap = 0
        Me.btnProductStockStdList.SetImageYGap = 0
        Me.btnProductStockStdList.SetLeftRounding = True
        Me.btnProductStockStdList.SetOnOff = True
        Me.btnProductStockStdList.SetRightRounding = True
        Me.btnProductStockStdList.SetSubTextMode = False
        Me.btnProductStockStdList.SetXGap = 0
        Me.btnProductStockStdList.SetYGap = 0
        Me.btnProductStockStdList.Size = New System.Drawing.Size(80, 32)
        Me.btnProductStockStdList.TabIndex = 8
        Me.btnProductStockStdList.Text = "규격 관리"
        Me.btnProductStockStdList.UseVisualStyleBackColor = False
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label13.Image = CType(resources.GetObject("Label13.Image"), System.Drawing.Image)
        Me.Label13.Location = New System.Drawing.Point(152, 8)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(8, 32)
        Me.Label13.TabIndex = 2
        '
        'btnProductStockPrint
        '
        Me.btnProductStockPrint.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnProductStockPrint.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Right
        Me.btnProductStockPrint.fnHelpButton = False
        Me.btnProductStockPrint.fnRightPadding = 0
        Me.btnProductStockPrint.fnSoftButton = True
        Me.btnProductStockPrint.Location = New System.Drawing.Point(904, 8)
        Me.btnProductStockPrint.Name = "btnProductStockPrint"
        Me.btnProductStockPrint.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Center
        Me.btnProductStockPrint.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnProductStockPrint.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnProductStockPrint.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnProductStockPrint.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnProductStockPrint.SetFocusMark = True
        Me.btnProductStockPrint.SetImageXGap = 0
        Me.btnProductStockPrint.SetImageYGap = 0
        Me.btnProductStockPrint.SetLeftRounding = True
        Me.btnProductStockPrint.SetOnOff = True
        Me.btnProductStockPrint.SetRightRounding = True
        Me.btnProductStockPrint.SetSubTextMode = False
        Me.btnProductStockPrint.SetXGap = 0
        Me.btnProductStockPrint.SetYGap = 0
        Me.btnProductStockPrint.Size = New System.Drawing.Size(72, 32)
        Me.btnProductStockPrint.TabIndex = 13
        Me.btnProductStockPrint.Text = "출력"
        Me.btnProductStockPrint.UseVisualStyleBackColor = False
        '
        'btnProductStockStockOut
        '
        Me.btnProductStockStockOut.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnProductStockStockOut.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Center
        Me.btnProductStockStockOut.fnHelpButton = False
        Me.btnProductStockStockOut.fnRightPadding = 0
        Me.btnProductStockStockOut.fnSoftButton = True
        Me.btnProductStockStockOut.Location = New System.Drawing.Point(368, 8)
        Me.btnProductStockStockOut.Name = "btnProductStockStockOut"
        Me.btnProductStockStockOut.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Center
        Me.btnProductStockStockOut.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnProductStockStockOut.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnProductStockStockOut.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnProductStockStockOut.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnProductStockStockOut.SetFocusMark = True
        Me.btnProductStockStockOut.SetImageXGap = 0
        Me.btnProductStockStockOut.SetImageYGap = 0
        Me.btnProductStockStockOut.SetLeftRounding = True
        Me.btnProductStockStockOut.SetOnOff = True
        Me.btnProductStockStockOut.SetRightRounding = True
        Me.btnProductStockStockOut.SetSubTextMode = False
        Me.btnProductStockStockOut.SetXGap = 0
        Me.btnProductStockStockOut.SetYGap = 0
        Me.btnProductStockStockOut.Size = New System.Drawing.Size(72, 32)
        Me.btnProductStockStockOut.TabIndex = 5
        Me.btnProductStockStockOut.Text = "출고"
        Me.btnProductStockStockOut.UseVisualStyleBackColor = False
        '
        'btnProductStockStockIn
        '
        Me.btnProductStockStockIn.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnProductStockStockIn.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Center
        Me.btnProductStockStockIn.fnHelpButton = False
        Me.btnProductStockStockIn.fnRightPadding = 0
        Me.btnProductStockStockIn.fnSoftButton = True
        Me.btnProductStockStockIn.Location = New System.Drawing.Point(288, 8)
        Me.btnProductStockStockIn.Name = "btnProductStockStockIn"
        Me.btnProductStockStockIn.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Center
        Me.btnProductStockStockIn.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnProductStockStockIn.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnProductStockStockIn.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnProductStockStockIn.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnProductStockStockIn.SetFocusMark = True
        Me.btnProductStockStockIn.SetImageXGap = 0
    End Sub

End Class
