Partial Class ucProductList
    Inherits RenriLia.uc00UserControl

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucProductList))
        Me.btnProductStockStockIn.SetImageYGap = 0
        Me.btnProductStockStockIn.SetLeftRounding = True
        Me.btnProductStockStockIn.SetOnOff = True
        Me.btnProductStockStockIn.SetRightRounding = True
        Me.btnProductStockStockIn.SetSubTextMode = False
        Me.btnProductStockStockIn.SetXGap = 0
        Me.btnProductStockStockIn.SetYGap = 0
        Me.btnProductStockStockIn.Size = New System.Drawing.Size(72, 32)
        Me.btnProductStockStockIn.TabIndex = 4
        Me.btnProductStockStockIn.Text = "입고"
        Me.btnProductStockStockIn.UseVisualStyleBackColor = False
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label5.Image = CType(resources.GetObject("Label5.Image"), System.Drawing.Image)
        Me.Label5.Location = New System.Drawing.Point(528, 8)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(8, 32)
        Me.Label5.TabIndex = 7
        '
        'btnProductStockExcel
        '
        Me.btnProductStockExcel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnProductStockExcel.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Style_MiniIcon
        Me.btnProductStockExcel.fnHelpButton = False
        Me.btnProductStockExcel.fnRightPadding = 0
        Me.btnProductStockExcel.fnSoftButton = True
        Me.btnProductStockExcel.Location = New System.Drawing.Point(824, 8)
        Me.btnProductStockExcel.Name = "btnProductStockExcel"
        Me.btnProductStockExcel.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Colorful_Mini
        Me.btnProductStockExcel.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnProductStockExcel.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnProductStockExcel.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnProductStockExcel.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnProductStockExcel.SetFocusMark = True
        Me.btnProductStockExcel.SetImageXGap = 0
        Me.btnProductStockExcel.SetImageYGap = 0
        Me.btnProductStockExcel.SetLeftRounding = True
        Me.btnProductStockExcel.SetOnOff = True
        Me.btnProductStockExcel.SetRightRounding = True
        Me.btnProductStockExcel.SetSubTextMode = False
        Me.btnProductStockExcel.SetXGap = 0
        Me.btnProductStockExcel.SetYGap = 0
        Me.btnProductStockExcel.Size = New System.Drawing.Size(72, 32)
        Me.btnProductStockExcel.TabIndex = 12
        Me.btnProductStockExcel.Text = "엑셀"
        Me.btnProductStockExcel.UseVisualStyleBackColor = False
        '
        'btnProductStockProductDetail
        '
        Me.btnProductStockProductDetail.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnProductStockProductDetail.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Style_Default
        Me.btnProductStockProductDetail.fnHelpButton = False
        Me.btnProductStockProductDetail.fnRightPadding = 0
        Me.btnProductStockProductDetail.fnSoftButton = True
        Me.btnProductStockProductDetail.Image = My.Resources.Resources.application_double
        Me.btnProductStockProductDetail.Location = New System.Drawing.Point(48, 8)
        Me.btnProductStockProductDetail.Name = "btnProductStockProductDetail"
        Me.btnProductStockProductDetail.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Colorful_Mini
        Me.btnProductStockProductDetail.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnProductStockProductDetail.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnProductStockProductDetail.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnProductStockProductDetail.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnProductStockProductDetail.SetFocusMark = True
        Me.btnProductStockProductDetail.SetImageXGap = 0
        Me.btnProductStockProductDetail.SetImageYGap = 0
        Me.btnProductStockProductDetail.SetLeftRounding = True
        Me.btnProductStockProductDetail.SetOnOff = True
        Me.btnProductStockProductDetail.SetRightRounding = True
        Me.btnProductStockProductDetail.SetSubTextMode = False
        Me.btnProductStockProductDetail.SetXGap = 0
        Me.btnProductStockProductDetail.SetYGap = 0
        Me.btnProductStockProductDetail.Size = New System.Drawing.Size(96, 32)
        Me.btnProductStockProductDetail.TabIndex = 1
        Me.btnProductStockProductDetail.Text = "품목정보"
        Me.btnProductStockProductDetail.UseVisualStyleBackColor = False
        '
        'btnProductStockRefresh
        '
        Me.btnProductStockRefresh.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnProductStockRefresh.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Style_Default
        Me.btnProductStockRefresh.fnHelpButton = False
        Me.btnProductStockRefresh.fnRightPadding = 0
        Me.btnProductStockRefresh.fnSoftButton = True
        Me.btnProductStockRefresh.Image = My.Resources.Resources.arrow_refresh
        Me.btnProductStockRefresh.Location = New System.Drawing.Point(8, 8)
        Me.btnProductStockRefresh.Name = "btnProductStockRefresh"
        Me.btnProductStockRefresh.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Colorful_Mini
        Me.btnProductStockRefresh.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnProductStockRefresh.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnProductStockRefresh.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnProductStockRefresh.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnProductStockRefresh.SetFocusMark = True
        Me.btnProductStockRefresh.SetImageXGap = 0
        Me.btnProductStockRefresh.SetImageYGap = 0
        Me.btnProductStockRefresh.SetLeftRounding = True
        Me.btnProductStockRefresh.SetOnOff = True
        Me.btnProductStockRefresh.SetRightRounding = True
        Me.btnProductStockRefresh.SetSubTextMode = False
        Me.btnProductStockRefresh.SetXGap = 0
        Me.btnProductStockRefresh.SetYGap = 0
        Me.btnProductStockRefresh.Size = New System.Drawing.Size(32, 32)
        Me.btnProductStockRefresh.TabIndex = 0
        Me.btnProductStockRefresh.Text = " "
        Me.btnProductStockRefresh.UseVisualStyleBackColor = False
        '
        'tabAgent
        '
        Me.tabAgent.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.tabAgent.Controls.Add(Me.RiverPanel1)
        Me.tabAgent.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.tabAgent.Location = New System.Drawing.Point(4, 34)
        Me.tabAgent.Margin = New System.Windows.Forms.Padding(0)
        Me.tabAgent.Name = "tabAgent"
        Me.tabAgent.Padding = New System.Windows.Forms.Padding(5, 7, 7, 6)
        Me.tabAgent.Size = New System.Drawing.Size(1399, 565)
        Me.tabAgent.TabIndex = 1
        Me.tabAgent.Text = "거래처 관리"
        '
        'RiverPanel1
        '
        Me.RiverPanel1.Controls.Add(Me.lvAgent)
        Me.RiverPanel1.Controls.Add(Me.stAgent)
        Me.RiverPanel1.Controls.Add(Me.Panel2)
        Me.RiverPanel1.Controls.Add(Me.Panel6)
        Me.RiverPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RiverPanel1.fnSetDiameter = 0
        Me.RiverPanel1.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.RiverPanel1.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.RiverPanel1.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.RiverPanel1.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.RiverPanel1.Location = New System.Drawing.Point(5, 7)
        Me.RiverPanel1.Name = "RiverPanel1"
        Me.RiverPanel1.Padding = New System.Windows.Forms.Padding(1)
        Me.RiverPanel1.Size = New System.Drawing.Size(1387, 552)
        Me.RiverPanel1.TabIndex = 1
        '
        'lvAgent
        '
        Me.lvAgent.AllowColumnReorder = True
        Me.lvAgent.AutoNoResult = False
        Me.lvAgent.AutoSort = True
        Me.lvAgent.AutoSortEndUpdate = True
        Me.lvAgent.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lvAgent.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader12, Me.ColumnHeader25, Me.ColumnHeader26, Me.ColumnHeader27, Me.ColumnHeader28, Me.ColumnHeader29, Me.ColumnHeader30, Me.ColumnHeader31})
        Me.lvAgent.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lvAgent.fnSetColumnSizeSaveTF = True
        Me.lvAgent.fnSetCopyTF = True
        Me.lvAgent.fnSetDelTF = True
        Me.lvAgent.fnUseFilterTF = False
        Me.lvAgent.FullRowSelect = True
        Me.lvAgent.GridLines = True
        Me.lvAgent.HideSelection = False
        Me.lvAgent.Location = New System.Drawing.Point(1, 89)
        Me.lvAgent.MultiSelect = False
        Me.lvAgent.Name = "lvAgent"
        Me.lvAgent.Size = New System.Drawing.Size(1385, 439)
        Me.lvAgent.TabIndex = 2
        Me.lvAgent.UseCompatibleStateImageBehavior = False
        Me.lvAgent.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader12
        '
        Me.ColumnHeader12.Text = "구분"
        Me.ColumnHeader12.Width = 100
        '
        'ColumnHeader25
        '
        Me.ColumnHeader25.Text = "거래처"
        Me.ColumnHeader25.Width = 150
        '
        'ColumnHeader26
        '
        Me.ColumnHeader26.Text = "전화번호"
        Me.ColumnHeader26.Width = 100
        '
        'ColumnHeader27
        '
        Me.ColumnHeader27.Text = "담당자"
        Me.ColumnHeader27.Width = 80
        '
        'ColumnHeader28
        '
        Me.ColumnHeader28.Text = "휴대폰"
        Me.ColumnHeader28.Width = 100
        '
        'ColumnHeader29
        '
        Me.ColumnHeader29.Text = "이메일"
        Me.ColumnHeader29.Width = 150
        '
        'ColumnHeader30
        '
        Me.ColumnHeader30.Text = "거래처 메모"
        Me.ColumnHeader30.Width = 300
        '
        'ColumnHeader31
        '
        Me.ColumnHeader31.Text = "등록일자"
        Me.ColumnHeader31.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader31.Width = 100
        '
        'stAgent
        '
        Me.stAgent.BackColor = System.Drawing.Color.Transparent
        Me.stAgent.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.stAgent.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.stAgent.Location = New System.Drawing.Point(1, 528)
        Me.stAgent.Name = "stAgent"
        Me.stAgent.Size = New System.Drawing.Size(1385, 23)
        Me.stAgent.TabIndex = 3
        '
        'Panel2
        '
        Me.Panel2.BackgroundImage = My.Resources.Resources.tab_search
        Me.Panel2.Controls.Add(Me.cboAgentType)
        Me.Panel2.Controls.Add(Me.btnAgentKeyword)
        Me.Panel2.Controls.Add(Me.txtAgentKeyword)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(1, 49)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1385, 40)
        Me.Panel2.TabIndex = 1
        '
        'cboAgentType
        '
        Me.cboAgentType.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboAgentType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboAgentType.fnSetDefaultTextColor = True
        Me.cboAgentType.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboAgentType.ItemHeight = 19
        Me.cboAgentType.Location = New System.Drawing.Point(8, 8)
        Me.cboAgentType.Name = "cboAgentType"
        Me.cboAgentType.Size = New System.Drawing.Size(120, 25)
        Me.cboAgentType.TabIndex = 2
        '
        'btnAgentKeyword
        '
        Me.btnAgentKeyword.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnAgentKeyword.ForeColor = System.Drawing.Color.Black
        Me.btnAgentKeyword.Image = My.Resources.Resources.magnifier
        Me.btnAgentKeyword.Location = New System.Drawing.Point(264, 8)
        Me.btnAgentKeyword.Name = "btnAgentKeyword"
        Me.btnAgentKeyword.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Flat_Mini
        Me.btnAgentKeyword.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnAgentKeyword.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnAgentKeyword.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnAgentKeyword.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnAgentKeyword.SetFocusMark = True
        Me.btnAgentKeyword.SetImageXGap = 0
        Me.btnAgentKeyword.SetImageYGap = 0
        Me.btnAgentKeyword.SetLeftRounding = True
        Me.btnAgentKeyword.SetOnOff = True
        Me.btnAgentKeyword.SetRightRounding = True
        Me.btnAgentKeyword.SetSubTextMode = False
        Me.btnAgentKeyword.SetXGap = 0
        Me.btnAgentKeyword.SetYGap = 0
        Me.btnAgentKeyword.Size = New System.Drawing.Size(64, 25)
        Me.btnAgentKeyword.TabIndex = 4
        Me.btnAgentKeyword.Text = "찾기"
        Me.btnAgentKeyword.UseVisualStyleBackColor = False
        '
        'txtAgentKeyword
        '
        Me.txtAgentKeyword.BackColor = System.Drawing.Color.White
        Me.txtAgentKeyword.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtAgentKeyword.ForeColor = System.Drawing.Color.Black
        Me.txtAgentKeyword.Location = New System.Drawing.Point(136, 8)
        Me.txtAgentKeyword.MaxLength = 40
        Me.txtAgentKeyword.Name = "txtAgentKeyword"
        Me.txtAgentKeyword.SetBackColor = System.Drawing.Color.White
        Me.txtAgentKeyword.SetBackColorChange = True
        Me.txtAgentKeyword.SetEnterToTabTF = False
        Me.txtAgentKeyword.SetForeColor = System.Drawing.Color.Black
        Me.txtAgentKeyword.SetInputAutoComma = False
        Me.txtAgentKeyword.SetInputDecimalPoint = False
        Me.txtAgentKeyword.SetInputMinus = False
        Me.txtAgentKeyword.SetInputNumber = False
        Me.txtAgentKeyword.SetInputPlus = False
        Me.txtAgentKeyword.Size = New System.Drawing.Size(120, 25)
        Me.txtAgentKeyword.TabIndex = 3
        Me.txtAgentKeyword.TextDefault = "검색어"
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.DarkGray
        Me.Panel6.BackgroundImage = My.Resources.Resources.back_buttons
        Me.Panel6.Controls.Add(Me.btnAgentDetail)
        Me.Panel6.Controls.Add(Me.btnAgentAdd)
        Me.Panel6.Controls.Add(Me.btnAgentStockAdd)
        Me.Panel6.Controls.Add(Me.Label2)
        Me.Panel6.Controls.Add(Me.btnAgentPrint)
        Me.Panel6.Controls.Add(Me.btnAgentRemove)
        Me.Panel6.Controls.Add(Me.btnAgentModify)
        Me.Panel6.Controls.Add(Me.Label3)
        Me.Panel6.Controls.Add(Me.btnAgentExcel)
        Me.Panel6.Controls.Add(Me.Label4)
        Me.Panel6.Controls.Add(Me.btnAgentRefresh)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel6.Location = New System.Drawing.Point(1, 1)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(1385, 48)
        Me.Panel6.TabIndex = 0
        '
        'btnAgentDetail
        '
        Me.btnAgentDetail.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnAgentDetail.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Style_Default
        Me.btnAgentDetail.fnHelpButton = False
        Me.btnAgentDetail.fnRightPadding = 0
        Me.btnAgentDetail.fnSoftButton = True
        Me.btnAgentDetail.Image = My.Resources.Resources.application_double
        Me.btnAgentDetail.Location = New System.Drawing.Point(48, 8)
        Me.btnAgentDetail.Name = "btnAgentDetail"
        Me.btnAgentDetail.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Colorful_Mini
        Me.btnAgentDetail.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnAgentDetail.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnAgentDetail.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnAgentDetail.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnAgentDetail.SetFocusMark = True
        Me.btnAgentDetail.SetImageXGap = 0
        Me.btnAgentDetail.SetImageYGap = 0
        Me.btnAgentDetail.SetLeftRounding = True
        Me.btnAgentDetail.SetOnOff = True
        Me.btnAgentDetail.SetRightRounding = True
        Me.btnAgentDetail.SetSubTextMode = False
        Me.btnAgentDetail.SetXGap = 0
        Me.btnAgentDetail.SetYGap = 0
        Me.btnAgentDetail.Size = New System.Drawing.Size(104, 32)
        Me.btnAgentDetail.TabIndex = 14
        Me.btnAgentDetail.Text = "거래처정보"
        Me.btnAgentDetail.UseVisualStyleBackColor = False
        '
        'btnAgentAdd
        '
        Me.btnAgentAdd.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnAgentAdd.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Style_Mini
        Me.btnAgentAdd.fnHelpButton = False
        Me.btnAgentAdd.fnRightPadding = 0
        Me.btnAgentAdd.fnSoftButton = True
        Me.btnAgentAdd.Location = New System.Drawing.Point(176, 8)
        Me.btnAgentAdd.Name = "btnAgentAdd"
        Me.btnAgentAdd.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Colorful_Mini
        Me.btnAgentAdd.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnAgentAdd.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnAgentAdd.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnAgentAdd.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnAgentAdd.SetFocusMark = True
        Me.btnAgentAdd.SetImageXGap = 0
        Me.btnAgentAdd.SetImageYGap = 0
        Me.btnAgentAdd.SetLeftRounding = True
        Me.btnAgentAdd.SetOnOff = True
        Me.btnAgentAdd.SetRightRounding = True
        Me.btnAgentAdd.SetSubTextMode = False
        Me.btnAgentAdd.SetXGap = 0
        Me.btnAgentAdd.SetYGap = 0
        Me.btnAgentAdd.Size = New System.Drawing.Size(96, 32)
        Me.btnAgentAdd.TabIndex = 3
        Me.btnAgentAdd.Text = "거래처 등록"
        Me.btnAgentAdd.UseVisualStyleBackColor = False
        '
        'btnAgentStockAdd
        '
        Me.btnAgentStockAdd.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnAgentStockAdd.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Style_MiniImage
        Me.btnAgentStockAdd.fnHelpButton = False
        Me.btnAgentStockAdd.fnRightPadding = 0
        Me.btnAgentStockAdd.fnSoftButton = True
        Me.btnAgentStockAdd.Location = New System.Drawing.Point(456, 8)
        Me.btnAgentStockAdd.Name = "btnAgentStockAdd"
        Me.btnAgentStockAdd.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Colorful_Mini
        Me.btnAgentStockAdd.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnAgentStockAdd.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnAgentStockAdd.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnAgentStockAdd.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnAgentStockAdd.SetFocusMark = True
        Me.btnAgentStockAdd.SetImageXGap = 0
        Me.btnAgentStockAdd.SetImageYGap = 0
        Me.btnAgentStockAdd.SetLeftRounding = True
        Me.btnAgentStockAdd.SetOnOff = True
        Me.btnAgentStockAdd.SetRightRounding = True
        Me.btnAgentStockAdd.SetSubTextMode = False
        Me.btnAgentStockAdd.SetXGap = 0
        Me.btnAgentStockAdd.SetYGap = 0
        Me.btnAgentStockAdd.Size = New System.Drawing.Size(88, 32)
        Me.btnAgentStockAdd.TabIndex = 8
        Me.btnAgentStockAdd.Text = "거래처 거래"
        Me.btnAgentStockAdd.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.Image = CType(resources.GetObject("Label2.Image"), System.Drawing.Image)
        Me.Label2.Location = New System.Drawing.Point(160, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(8, 32)
        Me.Label2.TabIndex = 2
        '
        'btnAgentPrint
        '
        Me.btnAgentPrint.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnAgentPrint.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Style_MiniIcon
        Me.btnAgentPrint.fnHelpButton = False
        Me.btnAgentPrint.fnRightPadding = 0
        Me.btnAgentPrint.fnSoftButton = True
        Me.btnAgentPrint.Location = New System.Drawing.Point(648, 8)
        Me.btnAgentPrint.Name = "btnAgentPrint"
        Me.btnAgentPrint.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Colorful_Mini
        Me.btnAgentPrint.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnAgentPrint.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnAgentPrint.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnAgentPrint.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnAgentPrint.SetFocusMark = True
        Me.btnAgentPrint.SetImageXGap = 0
        Me.btnAgentPrint.SetImageYGap = 0
        Me.btnAgentPrint.SetLeftRounding = True
        Me.btnAgentPrint.SetOnOff = True
        Me.btnAgentPrint.SetRightRounding = True
        Me.btnAgentPrint.SetSubTextMode = False
        Me.btnAgentPrint.SetXGap = 0
        Me.btnAgentPrint.SetYGap = 0
        Me.btnAgentPrint.Size = New System.Drawing.Size(72, 32)
        Me.btnAgentPrint.TabIndex = 13
        Me.btnAgentPrint.Text = "출력"
        Me.btnAgentPrint.UseVisualStyleBackColor = False
        '
        'btnAgentRemove
        '
        Me.btnAgentRemove.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnAgentRemove.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Style_Mini
        Me.btnAgentRemove.fnHelpButton = False
        Me.btnAgentRemove.fnRightPadding = 0
        Me.btnAgentRemove.fnSoftButton = True
        Me.btnAgentRemove.Location = New System.Drawing.Point(360, 8)
        Me.btnAgentRemove.Name = "btnAgentRemove"
        Me.btnAgentRemove.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Colorful_Mini
        Me.btnAgentRemove.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnAgentRemove.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnAgentRemove.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnAgentRemove.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnAgentRemove.SetFocusMark = True
        Me.btnAgentRemove.SetImageXGap = 0
        Me.btnAgentRemove.SetImageYGap = 0
        Me.btnAgentRemove.SetLeftRounding = True
        Me.btnAgentRemove.SetOnOff = True
        Me.btnAgentRemove.SetRightRounding = True
        Me.btnAgentRemove.SetSubTextMode = False
        Me.btnAgentRemove.SetXGap = 0
        Me.btnAgentRemove.SetYGap = 0
        Me.btnAgentRemove.Size = New System.Drawing.Size(72, 32)
        Me.btnAgentRemove.TabIndex = 5
        Me.btnAgentRemove.Text = "삭제"
        Me.btnAgentRemove.UseVisualStyleBackColor = False
        '
        'btnAgentModify
        '
        Me.btnAgentModify.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnAgentModify.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Style_Mini
        Me.btnAgentModify.fnHelpButton = False
        Me.btnAgentModify.fnRightPadding = 0
        Me.btnAgentModify.fnSoftButton = True
        Me.btnAgentModify.Location = New System.Drawing.Point(280, 8)
        Me.btnAgentModify.Name = "btnAgentModify"
        Me.btnAgentModify.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Colorful_Mini
        Me.btnAgentModify.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnAgentModify.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnAgentModify.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnAgentModify.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnAgentModify.SetFocusMark = True
        Me.btnAgentModify.SetImageXGap = 0
        Me.btnAgentModify.SetImageYGap = 0
        Me.btnAgentModify.SetLeftRounding = True
        Me.btnAgentModify.SetOnOff = True
        Me.btnAgentModify.SetRightRounding = True
        Me.btnAgentModify.SetSubTextMode = False
        Me.btnAgentModify.SetXGap = 0
        Me.btnAgentModify.SetYGap = 0
        Me.btnAgentModify.Size = New System.Drawing.Size(72, 32)
        Me.btnAgentModify.TabIndex = 4
        Me.btnAgentModify.Text = "수정"
        Me.btnAgentModify.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label3.Image = CType(resources.GetObject("Label3.Image"), System.Drawing.Image)
        Me.Label3.Location = New System.Drawing.Point(440, 8)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(8, 32)
        Me.Label3.TabIndex = 7
        '
        'btnAgentExcel
        '
        Me.btnAgentExcel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnAgentExcel.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Style_MiniIcon
        Me.btnAgentExcel.fnHelpButton = False
        Me.btnAgentExcel.fnRightPadding = 0
        Me.btnAgentExcel.fnSoftButton = True
        Me.btnAgentExcel.Location = New System.Drawing.Point(568, 8)
        Me.btnAgentExcel.Name = "btnAgentExcel"
        Me.btnAgentExcel.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Colorful_Mini
        Me.btnAgentExcel.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnAgentExcel.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnAgentExcel.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnAgentExcel.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnAgentExcel.SetFocusMark = True
        Me.btnAgentExcel.SetImageXGap = 0
        Me.btnAgentExcel.SetImageYGap = 0
        Me.btnAgentExcel.SetLeftRounding = True
        Me.btnAgentExcel.SetOnOff = True
        Me.btnAgentExcel.SetRightRounding = True
        Me.btnAgentExcel.SetSubTextMode = False
        Me.btnAgentExcel.SetXGap = 0
        Me.btnAgentExcel.SetYGap = 0
        Me.btnAgentExcel.Size = New System.Drawing.Size(72, 32)
        Me.btnAgentExcel.TabIndex = 12
        Me.btnAgentExcel.Text = "엑셀"
        Me.btnAgentExcel.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label4.Image = CType(resources.GetObject("Label4.Image"), System.Drawing.Image)
        Me.Label4.Location = New System.Drawing.Point(552, 8)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(8, 32)
        Me.Label4.TabIndex = 11
        '
        'btnAgentRefresh
        '
        Me.btnAgentRefresh.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnAgentRefresh.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Style_Default
        Me.btnAgentRefresh.fnHelpButton = False
        Me.btnAgentRefresh.fnRightPadding = 0
        Me.btnAgentRefresh.fnSoftButton = True
        Me.btnAgentRefresh.Image = My.Resources.Resources.arrow_refresh
        Me.btnAgentRefresh.Location = New System.Drawing.Point(8, 8)
        Me.btnAgentRefresh.Name = "btnAgentRefresh"
        Me.btnAgentRefresh.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Colorful_Mini
        Me.btnAgentRefresh.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnAgentRefresh.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnAgentRefresh.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnAgentRefresh.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnAgentRefresh.SetFocusMark = True
        Me.btnAgentRefresh.SetImageXGap = 0
        Me.btnAgentRefresh.SetImageYGap = 0
        Me.btnAgentRefresh.SetLeftRounding = True
        Me.btnAgentRefresh.SetOnOff = True
        Me.btnAgentRefresh.SetRightRounding = True
        Me.btnAgentRefresh.SetSubTextMode = False
        Me.btnAgentRefresh.SetXGap = 0
        Me.btnAgentRefresh.SetYGap = 0
        Me.btnAgentRefresh.Size = New System.Drawing.Size(32, 32)
        Me.btnAgentRefresh.TabIndex = 0
        Me.btnAgentRefresh.Text = " "
        Me.btnAgentRefresh.UseVisualStyleBackColor = False
        '
        'tabStock
        '
        Me.tabStock.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.tabStock.Controls.Add(Me.RiverPanel4)
        Me.tabStock.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.tabStock.Location = New System.Drawing.Point(4, 34)
        Me.tabStock.Margin = New System.Windows.Forms.Padding(0)
        Me.tabStock.Name = "tabStock"
        Me.tabStock.Padding = New System.Windows.Forms.Padding(5, 7, 7, 6)
        Me.tabStock.Size = New System.Drawing.Size(1399, 565)
        Me.tabStock.TabIndex = 0
        Me.tabStock.Text = "입출고 현황"
        '
        'RiverPanel4
        '
        Me.RiverPanel4.Controls.Add(Me.lvTax)
        Me.RiverPanel4.Controls.Add(Me.lvStock)
        Me.RiverPanel4.Controls.Add(Me.stStock)
        Me.RiverPanel4.Controls.Add(Me.Panel8)
        Me.RiverPanel4.Controls.Add(Me.Panel9)
        Me.RiverPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RiverPanel4.fnSetDiameter = 0
        Me.RiverPanel4.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.RiverPanel4.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.RiverPanel4.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.RiverPanel4.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.RiverPanel4.Location = New System.Drawing.Point(5, 7)
        Me.RiverPanel4.Name = "RiverPanel4"
        Me.RiverPanel4.Padding = New System.Windows.Forms.Padding(1)
        Me.RiverPanel4.Size = New System.Drawing.Size(1387, 552)
        Me.RiverPanel4.TabIndex = 2
        '
        'lvTax
        '
        Me.lvTax.AllowColumnReorder = True
        Me.lvTax.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvTax.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader70, Me.ColumnHeader71, Me.ColumnHeader72, Me.ColumnHeader73, Me.ColumnHeader74, Me.ColumnHeader75, Me.ColumnHeader76, Me.ColumnHeader77, Me.ColumnHeader78, Me.ColumnHeader79, Me.ColumnHeader80, Me.ColumnHeader81, Me.ColumnHeader82, Me.ColumnHeader83, Me.ColumnHeader84, Me.ColumnHeader85, Me.ColumnHeader86, Me.ColumnHeader87, Me.ColumnHeader88, Me.ColumnHeader89, Me.ColumnHeader90, Me.ColumnHeader91, Me.ColumnHeader92, Me.ColumnHeader93, Me.ColumnHeader94, Me.ColumnHeader95, Me.ColumnHeader96, Me.ColumnHeader97, Me.ColumnHeader98, Me.ColumnHeader99, Me.ColumnHeader100, Me.ColumnHeader101, Me.ColumnHeader102, Me.ColumnHeader103, Me.ColumnHeader104, Me.ColumnHeader105, Me.ColumnHeader106, Me.ColumnHeader107, Me.ColumnHeader108, Me.ColumnHeader109, Me.ColumnHeader110, Me.ColumnHeader111, Me.ColumnHeader112, Me.ColumnHeader113, Me.ColumnHeader114, Me.ColumnHeader115, Me.ColumnHeader116, Me.ColumnHeader117, Me.ColumnHeader118, Me.ColumnHeader119, Me.ColumnHeader120, Me.ColumnHeader121, Me.ColumnHeader122, Me.ColumnHeader123, Me.ColumnHeader124, Me.ColumnHeader125, Me.ColumnHeader126, Me.ColumnHeader127, Me.ColumnHeader128})
        Me.lvTax.FullRowSelect = True
        Me.lvTax.GridLines = True
        Me.lvTax.HideSelection = False
        Me.lvTax.Location = New System.Drawing.Point(136, 296)
        Me.lvTax.Name = "lvTax"
        Me.lvTax.Size = New System.Drawing.Size(1229, 194)
        Me.lvTax.TabIndex = 7
        Me.lvTax.UseCompatibleStateImageBehavior = False
        Me.lvTax.View = System.Windows.Forms.View.Details
        Me.lvTax.Visible = False
        '
        'ColumnHeader70
        '
        Me.ColumnHeader70.Text = "계산서종류"
        Me.ColumnHeader70.Width = 80
        '
        'ColumnHeader71
        '
        Me.ColumnHeader71.Text = "작성일자"
        '
        'ColumnHeader72
        '
        Me.ColumnHeader72.Text = "공급자등록번호"
        Me.ColumnHeader72.Width = 100
        '
        'ColumnHeader73
        '
        Me.ColumnHeader73.Text = "공급자종사업장번호"
        Me.ColumnHeader73.Width = 30
        '
        'ColumnHeader74
        '
        Me.ColumnHeader74.Text = "공급자상호"
        Me.ColumnHeader74.Width = 80
        '
        'ColumnHeader75
        '
        Me.ColumnHeader75.Text = "공급자성명"
        '
        'ColumnHeader76
        '
        Me.ColumnHeader76.Text = "공급자사업장주소"
        '
        'ColumnHeader77
        '
        Me.ColumnHeader77.Text = "공급자업태"
        '
        'ColumnHeader78
        '
        Me.ColumnHeader78.Text = "공급자종목"
        '
        'ColumnHeader79
        '
        Me.ColumnHeader79.Text = "공급자이메일"
        '
        'ColumnHeader80
        '
        Me.ColumnHeader80.Text = "공급받는자등록번호"
        '
        'ColumnHeader81
        '
        Me.ColumnHeader81.Text = "공급받는자종사업장번호"
        '
        'ColumnHeader82
        '
        Me.ColumnHeader82.Text = "공급받는자상호"
        '
        'ColumnHeader83
        '
        Me.ColumnHeader83.Text = "공급받는자성명"
        '
        'ColumnHeader84
        '
        Me.ColumnHeader84.Text = "공급받는자서압장주소"
        '
        'ColumnHeader85
        '
        Me.ColumnHeader85.Text = "공급받는자업태"
        '
        'ColumnHeader86
        '
        Me.ColumnHeader86.Text = "공급받는자종목"
        '
        'ColumnHeader87
        '
        Me.ColumnHeader87.Text = "공급받는자이메일1"
        '
        'ColumnHeader88
        '
        Me.ColumnHeader88.Text = "공급받는자이메일2"
        '
        'ColumnHeader89
        '
        Me.ColumnHeader89.Text = "공급가액"
        '
        'ColumnHeader90
        '
        Me.ColumnHeader90.Text = "세액"
        '
        'ColumnHeader91
        '
        Me.ColumnHeader91.Text = "비고"
        '
        'ColumnHeader92
        '
        Me.ColumnHeader92.Text = "일자1"
        '
        'ColumnHeader93
        '
        Me.ColumnHeader93.Text = "품목1"
        '
        'ColumnHeader94
        '
        Me.ColumnHeader94.Text = "규격1"
        '
        'ColumnHeader95
        '
        Me.ColumnHeader95.Text = "수량1"
        '
        'ColumnHeader96
        '
        Me.ColumnHeader96.Text = "단가1"
        '
        'ColumnHeader97
        '
        Me.ColumnHeader97.Text = "공급가액1"
        '
        'ColumnHeader98
        '
        Me.ColumnHeader98.Text = "세액1"
        '
        'ColumnHeader99
        '
        Me.ColumnHeader99.Text = "품목비고1"
        '
        'ColumnHeader100
        '
        Me.ColumnHeader100.Text = "일자2"
        '
        'ColumnHeader101
        '
        Me.ColumnHeader101.Text = "품목2"
        '
        'ColumnHeader102
        '
        Me.ColumnHeader102.Text = "규격2"
        '
        'ColumnHeader103
        '
        Me.ColumnHeader103.Text = "수량2"
        '
        'ColumnHeader104
        '
        Me.ColumnHeader104.Text = "단가2"
        '
        'ColumnHeader105
        '
        Me.ColumnHeader105.Text = "공급가액2"
        '
        'ColumnHeader106
        '
        Me.ColumnHeader106.Text = "세액2"
        '
        'ColumnHeader107
        '
        Me.ColumnHeader107.Text = "품목비고2"
        '
        'ColumnHeader108
        '
        Me.ColumnHeader108.Text = "일자3"
        '
        'ColumnHeader109
        '
        Me.ColumnHeader109.Text = "품목3"
        '
        'ColumnHeader110
        '
        Me.ColumnHeader110.Text = "규격3"
        '
        'ColumnHeader111
        '
        Me.ColumnHeader111.Text = "수량3"
        '
        'ColumnHeader112
        '
        Me.ColumnHeader112.Text = "단가3"
        '
        'ColumnHeader113
        '
        Me.ColumnHeader113.Text = "공급가액3"
        '
        'ColumnHeader114
        '
        Me.ColumnHeader114.Text = "세액3"
        '
        'ColumnHeader115
        '
        Me.ColumnHeader115.Text = "품목비고3"
        '
        'ColumnHeader116
        '
        Me.ColumnHeader116.Text = "일자4"
        '
        'ColumnHeader117
        '
        Me.ColumnHeader117.Text = "품목4"
        '
        'ColumnHeader118
        '
        Me.ColumnHeader118.Text = "규격4"
        '
        'ColumnHeader119
        '
        Me.ColumnHeader119.Text = "수량4"
        '
        'ColumnHeader120
        '
        Me.ColumnHeader120.Text = "단가4"
        '
        'ColumnHeader121
        '
        Me.ColumnHeader121.Text = "공급가액4"
        '
        'ColumnHeader122
        '
        Me.ColumnHeader122.Text = "세액4"
        '
        'ColumnHeader123
        '
        Me.ColumnHeader123.Text = "품목비고4"
        '
        'ColumnHeader124
        '
        Me.ColumnHeader124.Text = "현금"
        '
        'ColumnHeader125
        '
        Me.ColumnHeader125.Text = "수표"
        '
        'ColumnHeader126
        '
        Me.ColumnHeader126.Text = "어음"
        '
        'ColumnHeader127
        '
        Me.ColumnHeader127.Text = "외상미수금"
        '
        'ColumnHeader128
        '
        Me.ColumnHeader128.Text = "영수청구"
        '
        'lvStock
        '
        Me.lvStock.AllowColumnReorder = True
        Me.lvStock.AutoNoResult = True
        Me.lvStock.AutoSort = True
        Me.lvStock.AutoSortEndUpdate = True
        Me.lvStock.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lvStock.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader49, Me.ColumnHeader32, Me.ColumnHeader33, Me.ColumnHeader34, Me.ColumnHeader35, Me.ColumnHeader36, Me.ColumnHeader37, Me.ColumnHeader38, Me.ColumnHeader39, Me.ColumnHeader67, Me.ColumnHeader40, Me.ColumnHeader41, Me.ColumnHeader42, Me.ColumnHeader43, Me.ColumnHeader44, Me.ColumnHeader45, Me.ColumnHeader66, Me.ColumnHeader46, Me.ColumnHeader47, Me.ColumnHeader48})
        Me.lvStock.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lvStock.fnSetColumnSizeSaveTF = True
        Me.lvStock.fnSetCopyTF = True
        Me.lvStock.fnSetDelTF = True
        Me.lvStock.fnUseFilterTF = False
        Me.lvStock.FullRowSelect = True
        Me.lvStock.GridLines = True
        Me.lvStock.HideSelection = False
        Me.lvStock.Location = New System.Drawing.Point(1, 89)
        Me.lvStock.Name = "lvStock"
        Me.lvStock.Size = New System.Drawing.Size(1385, 439)
        Me.lvStock.TabIndex = 2
        Me.lvStock.UseCompatibleStateImageBehavior = False
        Me.lvStock.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader49
        '
        Me.ColumnHeader49.Text = "구분"
        '
        'ColumnHeader32
        '
        Me.ColumnHeader32.Text = "거래일자"
        Me.ColumnHeader32.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader32.Width = 100
        '
        'ColumnHeader33
        '
        Me.ColumnHeader33.Text = "거래처"
        Me.ColumnHeader33.Width = 150
        '
        'ColumnHeader34
        '
        Me.ColumnHeader34.Text = "품목"
        Me.ColumnHeader34.Width = 150
        '
        'ColumnHeader35
        '
        Me.ColumnHeader35.Text = "규격"
        Me.ColumnHeader35.Width = 80
        '
        'ColumnHeader36
        '
        Me.ColumnHeader36.Text = "단위"
        Me.ColumnHeader36.Width = 80
        '
        'ColumnHeader37
        '
        Me.ColumnHeader37.Text = "브랜드"
        Me.ColumnHeader37.Width = 80
        '
        'ColumnHeader38
        '
        Me.ColumnHeader38.Text = "거래수량"
        Me.ColumnHeader38.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader38.Width = 80
        '
        'ColumnHeader39
        '
        Me.ColumnHeader39.Text = "거래후재고"
        Me.ColumnHeader39.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader39.Width = 80
        '
        'ColumnHeader67
        '
        Me.ColumnHeader67.Text = "현재고"
        Me.ColumnHeader67.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader67.Width = 80
        '
        'ColumnHeader40
        '
        Me.ColumnHeader40.Text = "단가"
        Me.ColumnHeader40.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader40.Width = 80
        '
        'ColumnHeader41
        '
        Me.ColumnHeader41.Text = "합계금액"
        Me.ColumnHeader41.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader41.Width = 80
        '
        'ColumnHeader42
        '
        Me.ColumnHeader42.Text = "부가세"
        Me.ColumnHeader42.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader42.Width = 80
        '
        'ColumnHeader43
        '
        Me.ColumnHeader43.Text = "결제"
        Me.ColumnHeader43.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ColumnHeader44
        '
        Me.ColumnHeader44.Text = "결제방법"
        Me.ColumnHeader44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader44.Width = 100
        '
        'ColumnHeader45
        '
        Me.ColumnHeader45.Text = "결제일자"
        Me.ColumnHeader45.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader45.Width = 100
        '
        'ColumnHeader66
        '
        Me.ColumnHeader66.Text = "현금영수증"
        Me.ColumnHeader66.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader66.Width = 80
        '
        'ColumnHeader46
        '
        Me.ColumnHeader46.Text = "세금계산서"
        Me.ColumnHeader46.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader46.Width = 80
        '
        'ColumnHeader47
        '
        Me.ColumnHeader47.Text = "거래명세서"
        Me.ColumnHeader47.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader47.Width = 80
        '
        'ColumnHeader48
        '
        Me.ColumnHeader48.Text = "거래메모"
        Me.ColumnHeader48.Width = 200
        '
        'stStock
        '
        Me.stStock.BackColor = System.Drawing.Color.Transparent
        Me.stStock.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.stStock.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.stStock.Location = New System.Drawing.Point(1, 528)
        Me.stStock.Name = "stStock"
        Me.stStock.Size = New System.Drawing.Size(1385, 23)
        Me.stStock.TabIndex = 3
        '
        'Panel8
        '
        Me.Panel8.BackgroundImage = My.Resources.Resources.tab_search
        Me.Panel8.Controls.Add(Me.cboStockDiv)
        Me.Panel8.Controls.Add(Me.btnStockKeyword)
        Me.Panel8.Controls.Add(Me.txtStockKeyword)
        Me.Panel8.Controls.Add(Me.dtpStockDate)
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel8.Location = New System.Drawing.Point(1, 49)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(1385, 40)
        Me.Panel8.TabIndex = 1
        '
        'cboStockDiv
        '
        Me.cboStockDiv.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboStockDiv.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboStockDiv.fnSetDefaultTextColor = True
        Me.cboStockDiv.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboStockDiv.ItemHeight = 19
        Me.cboStockDiv.Location = New System.Drawing.Point(416, 8)
        Me.cboStockDiv.Name = "cboStockDiv"
        Me.cboStockDiv.Size = New System.Drawing.Size(120, 25)
        Me.cboStockDiv.TabIndex = 2
        '
        'btnStockKeyword
        '
        Me.btnStockKeyword.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnStockKeyword.ForeColor = System.Drawing.Color.Black
        Me.btnStockKeyword.Image = My.Resources.Resources.magnifier
        Me.btnStockKeyword.Location = New System.Drawing.Point(672, 8)
        Me.btnStockKeyword.Name = "btnStockKeyword"
        Me.btnStockKeyword.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Flat_Mini
        Me.btnStockKeyword.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnStockKeyword.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnStockKeyword.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnStockKeyword.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnStockKeyword.SetFocusMark = True
        Me.btnStockKeyword.SetImageXGap = 0
        Me.btnStockKeyword.SetImageYGap = 0
        Me.btnStockKeyword.SetLeftRounding = True
        Me.btnStockKeyword.SetOnOff = True
        Me.btnStockKeyword.SetRightRounding = True
        Me.btnStockKeyword.SetSubTextMode = False
        Me.btnStockKeyword.SetXGap = 0
        Me.btnStockKeyword.SetYGap = 0
        Me.btnStockKeyword.Size = New System.Drawing.Size(64, 25)
        Me.btnStockKeyword.TabIndex = 4
        Me.btnStockKeyword.Text = "찾기"
        Me.btnStockKeyword.UseVisualStyleBackColor = False
        '
        'txtStockKeyword
        '
        Me.txtStockKeyword.BackColor = System.Drawing.Color.White
        Me.txtStockKeyword.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtStockKeyword.ForeColor = System.Drawing.Color.Black
        Me.txtStockKeyword.Location = New System.Drawing.Point(544, 8)
        Me.txtStockKeyword.MaxLength = 40
        Me.txtStockKeyword.Name = "txtStockKeyword"
        Me.txtStockKeyword.SetBackColor = System.Drawing.Color.White
        Me.txtStockKeyword.SetBackColorChange = True
        Me.txtStockKeyword.SetEnterToTabTF = False
        Me.txtStockKeyword.SetForeColor = System.Drawing.Color.Black
        Me.txtStockKeyword.SetInputAutoComma = False
        Me.txtStockKeyword.SetInputDecimalPoint = False
        Me.txtStockKeyword.SetInputMinus = False
        Me.txtStockKeyword.SetInputNumber = False
        Me.txtStockKeyword.SetInputPlus = False
        Me.txtStockKeyword.Size = New System.Drawing.Size(120, 25)
        Me.txtStockKeyword.TabIndex = 3
        Me.txtStockKeyword.TextDefault = "검색어"
        '
        'dtpStockDate
        '
        Me.dtpStockDate.BackColor = System.Drawing.Color.White
        Me.dtpStockDate.fnSetFastDateView = True
        Me.dtpStockDate.fnSetViewMode = RiverControl.rcDateTermSearch.ViewMode.TermType
        Me.dtpStockDate.Location = New System.Drawing.Point(8, 8)
        Me.dtpStockDate.Name = "dtpStockDate"
        Me.dtpStockDate.Size = New System.Drawing.Size(408, 25)
        Me.dtpStockDate.TabIndex = 5
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.DarkGray
        Me.Panel9.BackgroundImage = My.Resources.Resources.back_buttons
        Me.Panel9.Controls.Add(Me.btnStockRemoveAll)
        Me.Panel9.Controls.Add(Me.btnStockProductDetail)
        Me.Panel9.Controls.Add(Me.btnStockAgentDetail)
        Me.Panel9.Controls.Add(Me.btnTranPrint)
        Me.Panel9.Controls.Add(Me.btnStockTaxPub)
        Me.Panel9.Controls.Add(Me.btnStockTaxExcel)
        Me.Panel9.Controls.Add(Me.Label6)
        Me.Panel9.Controls.Add(Me.btnStockPrint)
        Me.Panel9.Controls.Add(Me.btnStockRemove)
        Me.Panel9.Controls.Add(Me.btnStockModify)
        Me.Panel9.Controls.Add(Me.Label7)
        Me.Panel9.Controls.Add(Me.btnStockExcel)
        Me.Panel9.Controls.Add(Me.Label8)
        Me.Panel9.Controls.Add(Me.btnStockRefresh)
        Me.Panel9.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel9.Location = New System.Drawing.Point(1, 1)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(1385, 48)
        Me.Panel9.TabIndex = 0
        '
        'btnStockRemoveAll
        '
        Me.btnStockRemoveAll.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnStockRemoveAll.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Style_Mini
        Me.btnStockRemoveAll.fnHelpButton = False
        Me.btnStockRemoveAll.fnRightPadding = 0
        Me.btnStockRemoveAll.fnSoftButton = True
        Me.btnStockRemoveAll.Location = New System.Drawing.Point(440, 8)
        Me.btnStockRemoveAll.Name = "btnStockRemoveAll"
        Me.btnStockRemoveAll.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Colorful_Mini
        Me.btnStockRemoveAll.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnStockRemoveAll.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnStockRemoveAll.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnStockRemoveAll.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnStockRemoveAll.SetFocusMark = True
        Me.btnStockRemoveAll.SetImageXGap = 0
        Me.btnStockRemoveAll.SetImageYGap = 0
        Me.btnStockRemoveAll.SetLeftRounding = True
        Me.btnStockRemoveAll.SetOnOff = True
        Me.btnStockRemoveAll.SetRightRounding = True
        Me.btnStockRemoveAll.SetSubTextMode = False
        Me.btnStockRemoveAll.SetXGap = 0
        Me.btnStockRemoveAll.SetYGap = 0
        Me.btnStockRemoveAll.Size = New System.Drawing.Size(72, 32)
        Me.btnStockRemoveAll.TabIndex = 18
        Me.btnStockRemoveAll.Text = "일괄 삭제"
        Me.btnStockRemoveAll.UseVisualStyleBackColor = False
        '
        'btnStockProductDetail
        '
        Me.btnStockProductDetail.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnStockProductDetail.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Style_Default
        Me.btnStockProductDetail.fnHelpButton = False
        Me.btnStockProductDetail.fnRightPadding = 0
        Me.btnStockProductDetail.fnSoftButton = True
        Me.btnStockProductDetail.Image = My.Resources.Resources.application_double
        Me.btnStockProductDetail.Location = New System.Drawing.Point(160, 8)
        Me.btnStockProductDetail.Name = "btnStockProductDetail"
        Me.btnStockProductDetail.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Colorful_Mini
        Me.btnStockProductDetail.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnStockProductDetail.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnStockProductDetail.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnStockProductDetail.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnStockProductDetail.SetFocusMark = True
        Me.btnStockProductDetail.SetImageXGap = 0
        Me.btnStockProductDetail.SetImageYGap = 0
        Me.btnStockProductDetail.SetLeftRounding = True
        Me.btnStockProductDetail.SetOnOff = True
        Me.btnStockProductDetail.SetRightRounding = True
        Me.btnStockProductDetail.SetSubTextMode = False
        Me.btnStockProductDetail.SetXGap = 0
        Me.btnStockProductDetail.SetYGap = 0
        Me.btnStockProductDetail.Size = New System.Drawing.Size(96, 32)
    End Sub

End Class
