Partial Class ucMemberList
    Inherits uc00UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()

        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucMemberList))
        Me.btnAddrRefresh.Image = My.Resources.Resources.arrow_refresh
        Me.btnAddrRefresh.Location = New System.Drawing.Point(8, 8)
        Me.btnAddrRefresh.Name = "btnAddrRefresh"
        Me.btnAddrRefresh.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Basic
        Me.btnAddrRefresh.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnAddrRefresh.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnAddrRefresh.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnAddrRefresh.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnAddrRefresh.SetFocusMark = True
        Me.btnAddrRefresh.SetImageXGap = 0
        Me.btnAddrRefresh.SetImageYGap = 0
        Me.btnAddrRefresh.SetLeftRounding = True
        Me.btnAddrRefresh.SetOnOff = True
        Me.btnAddrRefresh.SetRightRounding = True
        Me.btnAddrRefresh.SetSubTextMode = False
        Me.btnAddrRefresh.SetXGap = 0
        Me.btnAddrRefresh.SetYGap = 0
        Me.btnAddrRefresh.Size = New System.Drawing.Size(40, 32)
        Me.btnAddrRefresh.TabIndex = 0
        Me.btnAddrRefresh.Text = " "
        Me.btnAddrRefresh.UseVisualStyleBackColor = False
        '
        'tabMemberListTag
        '
        Me.tabMemberListTag.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.tabMemberListTag.Controls.Add(Me.RiverPanel13)
        Me.tabMemberListTag.Location = New System.Drawing.Point(4, 34)
        Me.tabMemberListTag.Margin = New System.Windows.Forms.Padding(0)
        Me.tabMemberListTag.Name = "tabMemberListTag"
        Me.tabMemberListTag.Padding = New System.Windows.Forms.Padding(5, 7, 7, 6)
        Me.tabMemberListTag.Size = New System.Drawing.Size(1512, 565)
        Me.tabMemberListTag.TabIndex = 14
        Me.tabMemberListTag.Text = "회원 태그"
        '
        'RiverPanel13
        '
        Me.RiverPanel13.Controls.Add(Me.lvMemberListTag)
        Me.RiverPanel13.Controls.Add(Me.statusMemberTag)
        Me.RiverPanel13.Controls.Add(Me.Panel32)
        Me.RiverPanel13.Controls.Add(Me.Panel33)
        Me.RiverPanel13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RiverPanel13.fnSetDiameter = 0
        Me.RiverPanel13.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.RiverPanel13.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.RiverPanel13.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.RiverPanel13.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.RiverPanel13.Location = New System.Drawing.Point(5, 7)
        Me.RiverPanel13.Name = "RiverPanel13"
        Me.RiverPanel13.Padding = New System.Windows.Forms.Padding(1)
        Me.RiverPanel13.Size = New System.Drawing.Size(1500, 552)
        Me.RiverPanel13.TabIndex = 1
        '
        'lvMemberListTag
        '
        Me.lvMemberListTag.AllowColumnReorder = True
        Me.lvMemberListTag.AutoNoResult = True
        Me.lvMemberListTag.AutoSort = True
        Me.lvMemberListTag.AutoSortEndUpdate = True
        Me.lvMemberListTag.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lvMemberListTag.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.chMemberNoTag, Me.chMemberNameTag, Me.chCallNameTag, Me.chNickNameTag, Me.chMemberGroupTag, Me.ColumnHeader24, Me.chAgeRangeTag, Me.ColumnHeader28, Me.chUserNameTag, Me.chMobile1Tag, Me.ColumnHeader31})
        Me.lvMemberListTag.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lvMemberListTag.fnSetColumnSizeSaveTF = True
        Me.lvMemberListTag.fnSetCopyTF = True
        Me.lvMemberListTag.fnSetDelTF = True
        Me.lvMemberListTag.fnUseFilterTF = False
        Me.lvMemberListTag.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lvMemberListTag.FullRowSelect = True
        Me.lvMemberListTag.GridLines = True
        Me.lvMemberListTag.HideSelection = False
        Me.lvMemberListTag.Location = New System.Drawing.Point(1, 89)
        Me.lvMemberListTag.MultiSelect = False
        Me.lvMemberListTag.Name = "lvMemberListTag"
        Me.lvMemberListTag.Size = New System.Drawing.Size(1498, 439)
        Me.lvMemberListTag.TabIndex = 2
        Me.lvMemberListTag.UseCompatibleStateImageBehavior = False
        Me.lvMemberListTag.View = System.Windows.Forms.View.Details
        '
        'chMemberNoTag
        '
        Me.chMemberNoTag.Text = "회원번호"
        Me.chMemberNoTag.Width = 100
        '
        'chMemberNameTag
        '
        Me.chMemberNameTag.Text = "이름"
        Me.chMemberNameTag.Width = 80
        '
        'chCallNameTag
        '
        Me.chCallNameTag.Text = "호칭"
        '
        'chNickNameTag
        '
        Me.chNickNameTag.Text = "별명"
        Me.chNickNameTag.Width = 80
        '
        'chMemberGroupTag
        '
        Me.chMemberGroupTag.Text = "그룹"
        Me.chMemberGroupTag.Width = 80
        '
        'ColumnHeader24
        '
        Me.ColumnHeader24.Text = "성별"
        Me.ColumnHeader24.Width = 50
        '
        'chAgeRangeTag
        '
        Me.chAgeRangeTag.Text = "연령"
        Me.chAgeRangeTag.Width = 50
        '
        'ColumnHeader28
        '
        Me.ColumnHeader28.Text = "나이"
        Me.ColumnHeader28.Width = 50
        '
        'chUserNameTag
        '
        Me.chUserNameTag.Text = "담당자"
        Me.chUserNameTag.Width = 80
        '
        'chMobile1Tag
        '
        Me.chMobile1Tag.Text = "휴대폰"
        Me.chMobile1Tag.Width = 100
        '
        'ColumnHeader31
        '
        Me.ColumnHeader31.Text = "회원 태그"
        Me.ColumnHeader31.Width = 400
        '
        'statusMemberTag
        '
        Me.statusMemberTag.BackColor = System.Drawing.Color.Transparent
        Me.statusMemberTag.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.statusMemberTag.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.statusMemberTag.Location = New System.Drawing.Point(1, 528)
        Me.statusMemberTag.Name = "statusMemberTag"
        Me.statusMemberTag.Size = New System.Drawing.Size(1498, 23)
        Me.statusMemberTag.TabIndex = 47
        '
        'Panel32
        '
        Me.Panel32.BackgroundImage = My.Resources.Resources.tab_search
        Me.Panel32.Controls.Add(Me.cboMemberTagTag)
        Me.Panel32.Controls.Add(Me.cboMemberStatusTag)
        Me.Panel32.Controls.Add(Me.cboAdverChannelTag)
        Me.Panel32.Controls.Add(Me.cboRegReasonTag)
        Me.Panel32.Controls.Add(Me.btnMemberSearchTag)
        Me.Panel32.Controls.Add(Me.txtMemberSearchTag)
        Me.Panel32.Controls.Add(Me.cboUserNameTag)
        Me.Panel32.Controls.Add(Me.cboGenderTag)
        Me.Panel32.Controls.Add(Me.cboAgeRangeTag)
        Me.Panel32.Controls.Add(Me.cboMemberGroupTag)
        Me.Panel32.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel32.Location = New System.Drawing.Point(1, 49)
        Me.Panel32.Name = "Panel32"
        Me.Panel32.Size = New System.Drawing.Size(1498, 40)
        Me.Panel32.TabIndex = 1
        '
        'cboMemberTagTag
        '
        Me.cboMemberTagTag.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboMemberTagTag.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMemberTagTag.fnSetDefaultTextColor = True
        Me.cboMemberTagTag.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboMemberTagTag.ItemHeight = 19
        Me.cboMemberTagTag.Location = New System.Drawing.Point(264, 8)
        Me.cboMemberTagTag.Name = "cboMemberTagTag"
        Me.cboMemberTagTag.Size = New System.Drawing.Size(120, 25)
        Me.cboMemberTagTag.TabIndex = 2
        '
        'cboMemberStatusTag
        '
        Me.cboMemberStatusTag.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboMemberStatusTag.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMemberStatusTag.fnSetDefaultTextColor = False
        Me.cboMemberStatusTag.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboMemberStatusTag.ItemHeight = 19
        Me.cboMemberStatusTag.Location = New System.Drawing.Point(8, 8)
        Me.cboMemberStatusTag.Name = "cboMemberStatusTag"
        Me.cboMemberStatusTag.Size = New System.Drawing.Size(120, 25)
        Me.cboMemberStatusTag.TabIndex = 0
        '
        'cboAdverChannelTag
        '
        Me.cboAdverChannelTag.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboAdverChannelTag.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboAdverChannelTag.fnSetDefaultTextColor = True
        Me.cboAdverChannelTag.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboAdverChannelTag.ItemHeight = 19
        Me.cboAdverChannelTag.Location = New System.Drawing.Point(904, 8)
        Me.cboAdverChannelTag.Name = "cboAdverChannelTag"
        Me.cboAdverChannelTag.Size = New System.Drawing.Size(120, 25)
        Me.cboAdverChannelTag.TabIndex = 7
        '
        'cboRegReasonTag
        '
        Me.cboRegReasonTag.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboRegReasonTag.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboRegReasonTag.fnSetDefaultTextColor = True
        Me.cboRegReasonTag.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboRegReasonTag.ItemHeight = 19
        Me.cboRegReasonTag.Location = New System.Drawing.Point(776, 8)
        Me.cboRegReasonTag.Name = "cboRegReasonTag"
        Me.cboRegReasonTag.Size = New System.Drawing.Size(120, 25)
        Me.cboRegReasonTag.TabIndex = 6
        '
        'btnMemberSearchTag
        '
        Me.btnMemberSearchTag.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnMemberSearchTag.ForeColor = System.Drawing.Color.Black
        Me.btnMemberSearchTag.Image = My.Resources.Resources.magnifier
        Me.btnMemberSearchTag.Location = New System.Drawing.Point(1160, 8)
        Me.btnMemberSearchTag.Name = "btnMemberSearchTag"
        Me.btnMemberSearchTag.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.FaceBook
        Me.btnMemberSearchTag.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMemberSearchTag.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMemberSearchTag.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMemberSearchTag.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMemberSearchTag.SetFocusMark = True
        Me.btnMemberSearchTag.SetImageXGap = 0
        Me.btnMemberSearchTag.SetImageYGap = 0
        Me.btnMemberSearchTag.SetLeftRounding = True
        Me.btnMemberSearchTag.SetOnOff = True
        Me.btnMemberSearchTag.SetRightRounding = True
        Me.btnMemberSearchTag.SetSubTextMode = False
        Me.btnMemberSearchTag.SetXGap = 0
        Me.btnMemberSearchTag.SetYGap = 0
        Me.btnMemberSearchTag.Size = New System.Drawing.Size(64, 25)
        Me.btnMemberSearchTag.TabIndex = 9
        Me.btnMemberSearchTag.Text = "찾기"
        Me.btnMemberSearchTag.UseVisualStyleBackColor = False
        '
        'txtMemberSearchTag
        '
        Me.txtMemberSearchTag.BackColor = System.Drawing.Color.White
        Me.txtMemberSearchTag.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtMemberSearchTag.ForeColor = System.Drawing.Color.Black
        Me.txtMemberSearchTag.Location = New System.Drawing.Point(1032, 8)
        Me.txtMemberSearchTag.MaxLength = 40
        Me.txtMemberSearchTag.Name = "txtMemberSearchTag"
        Me.txtMemberSearchTag.SetBackColor = System.Drawing.Color.White
        Me.txtMemberSearchTag.SetBackColorChange = True
        Me.txtMemberSearchTag.SetEnterToTabTF = False
        Me.txtMemberSearchTag.SetForeColor = System.Drawing.Color.Black
        Me.txtMemberSearchTag.SetInputAutoComma = False
        Me.txtMemberSearchTag.SetInputDecimalPoint = False
        Me.txtMemberSearchTag.SetInputMinus = False
        Me.txtMemberSearchTag.SetInputNumber = False
        Me.txtMemberSearchTag.SetInputPlus = False
        Me.txtMemberSearchTag.Size = New System.Drawing.Size(120, 25)
        Me.txtMemberSearchTag.TabIndex = 8
        Me.txtMemberSearchTag.TextDefault = "검색어"
        '
        'cboUserNameTag
        '
        Me.cboUserNameTag.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboUserNameTag.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboUserNameTag.fnSetDefaultTextColor = True
        Me.cboUserNameTag.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboUserNameTag.ItemHeight = 19
        Me.cboUserNameTag.Location = New System.Drawing.Point(392, 8)
        Me.cboUserNameTag.Name = "cboUserNameTag"
        Me.cboUserNameTag.Size = New System.Drawing.Size(120, 25)
        Me.cboUserNameTag.TabIndex = 3
        '
        'cboGenderTag
        '
        Me.cboGenderTag.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboGenderTag.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboGenderTag.fnSetDefaultTextColor = True
        Me.cboGenderTag.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboGenderTag.ItemHeight = 19
        Me.cboGenderTag.Location = New System.Drawing.Point(648, 8)
        Me.cboGenderTag.Name = "cboGenderTag"
        Me.cboGenderTag.Size = New System.Drawing.Size(120, 25)
        Me.cboGenderTag.TabIndex = 5
        '
        'cboAgeRangeTag
        '
        Me.cboAgeRangeTag.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboAgeRangeTag.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboAgeRangeTag.fnSetDefaultTextColor = True
        Me.cboAgeRangeTag.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboAgeRangeTag.ItemHeight = 19
        Me.cboAgeRangeTag.Location = New System.Drawing.Point(520, 8)
        Me.cboAgeRangeTag.Name = "cboAgeRangeTag"
        Me.cboAgeRangeTag.Size = New System.Drawing.Size(120, 25)
        Me.cboAgeRangeTag.TabIndex = 4
        '
        'cboMemberGroupTag
        '
        Me.cboMemberGroupTag.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboMemberGroupTag.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMemberGroupTag.fnSetDefaultTextColor = True
        Me.cboMemberGroupTag.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboMemberGroupTag.ItemHeight = 19
        Me.cboMemberGroupTag.Location = New System.Drawing.Point(136, 8)
        Me.cboMemberGroupTag.Name = "cboMemberGroupTag"
        Me.cboMemberGroupTag.Size = New System.Drawing.Size(120, 25)
        Me.cboMemberGroupTag.TabIndex = 1
        '
        'Panel33
        '
        Me.Panel33.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel33.BackgroundImage = My.Resources.Resources.back_buttons
        Me.Panel33.Controls.Add(Me.btnPrintTag)
        Me.Panel33.Controls.Add(Me.btnExcelTag)
        Me.Panel33.Controls.Add(Me.btnSmsTag)
        Me.Panel33.Controls.Add(Me.Label30)
        Me.Panel33.Controls.Add(Me.btnTagSetTeg)
        Me.Panel33.Controls.Add(Me.Label31)
        Me.Panel33.Controls.Add(Me.btnMemberRemoveTag)
        Me.Panel33.Controls.Add(Me.btnMemberModifyTag)
        Me.Panel33.Controls.Add(Me.Label32)
        Me.Panel33.Controls.Add(Me.btnMemberInfoPopupTag)
        Me.Panel33.Controls.Add(Me.btnRefreshTag)
        Me.Panel33.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel33.Location = New System.Drawing.Point(1, 1)
        Me.Panel33.Name = "Panel33"
        Me.Panel33.Padding = New System.Windows.Forms.Padding(8)
        Me.Panel33.Size = New System.Drawing.Size(1498, 48)
        Me.Panel33.TabIndex = 0
        '
        'btnPrintTag
        '
        Me.btnPrintTag.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnPrintTag.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnPrintTag.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.button_print
        Me.btnPrintTag.fnHelpButton = False
        Me.btnPrintTag.fnRightPadding = 8
        Me.btnPrintTag.fnSoftButton = True
        Me.btnPrintTag.Location = New System.Drawing.Point(592, 8)
        Me.btnPrintTag.Name = "btnPrintTag"
        Me.btnPrintTag.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Basic
        Me.btnPrintTag.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnPrintTag.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnPrintTag.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnPrintTag.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnPrintTag.SetFocusMark = True
        Me.btnPrintTag.SetImageXGap = 0
        Me.btnPrintTag.SetImageYGap = 0
        Me.btnPrintTag.SetLeftRounding = True
        Me.btnPrintTag.SetOnOff = True
        Me.btnPrintTag.SetRightRounding = True
        Me.btnPrintTag.SetSubTextMode = False
        Me.btnPrintTag.SetXGap = 0
        Me.btnPrintTag.SetYGap = 0
        Me.btnPrintTag.Size = New System.Drawing.Size(80, 32)
        Me.btnPrintTag.TabIndex = 15
        Me.btnPrintTag.Text = "출력"
        Me.btnPrintTag.UseVisualStyleBackColor = False
        '
        'btnExcelTag
        '
        Me.btnExcelTag.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnExcelTag.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnExcelTag.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.button_print
        Me.btnExcelTag.fnHelpButton = False
        Me.btnExcelTag.fnRightPadding = 8
        Me.btnExcelTag.fnSoftButton = True
        Me.btnExcelTag.Location = New System.Drawing.Point(512, 8)
        Me.btnExcelTag.Name = "btnExcelTag"
        Me.btnExcelTag.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Basic
        Me.btnExcelTag.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnExcelTag.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnExcelTag.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnExcelTag.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnExcelTag.SetFocusMark = True
        Me.btnExcelTag.SetImageXGap = 0
        Me.btnExcelTag.SetImageYGap = 0
        Me.btnExcelTag.SetLeftRounding = True
        Me.btnExcelTag.SetOnOff = True
        Me.btnExcelTag.SetRightRounding = True
        Me.btnExcelTag.SetSubTextMode = False
        Me.btnExcelTag.SetXGap = 0
        Me.btnExcelTag.SetYGap = 0
        Me.btnExcelTag.Size = New System.Drawing.Size(80, 32)
        Me.btnExcelTag.TabIndex = 14
        Me.btnExcelTag.Text = "엑셀"
        Me.btnExcelTag.UseVisualStyleBackColor = False
        '
        'btnSmsTag
        '
        Me.btnSmsTag.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnSmsTag.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnSmsTag.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.button_print
        Me.btnSmsTag.fnHelpButton = False
        Me.btnSmsTag.fnRightPadding = 8
        Me.btnSmsTag.fnSoftButton = True
        Me.btnSmsTag.Location = New System.Drawing.Point(432, 8)
        Me.btnSmsTag.Name = "btnSmsTag"
        Me.btnSmsTag.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Basic
        Me.btnSmsTag.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnSmsTag.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnSmsTag.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnSmsTag.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnSmsTag.SetFocusMark = True
        Me.btnSmsTag.SetImageXGap = 0
        Me.btnSmsTag.SetImageYGap = 0
        Me.btnSmsTag.SetLeftRounding = True
        Me.btnSmsTag.SetOnOff = True
        Me.btnSmsTag.SetRightRounding = True
        Me.btnSmsTag.SetSubTextMode = False
        Me.btnSmsTag.SetXGap = 0
        Me.btnSmsTag.SetYGap = 0
        Me.btnSmsTag.Size = New System.Drawing.Size(80, 32)
        Me.btnSmsTag.TabIndex = 13
        Me.btnSmsTag.Text = "메시지"
        Me.btnSmsTag.UseVisualStyleBackColor = False
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label30.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label30.Image = CType(resources.GetObject("Label30.Image"), System.Drawing.Image)
        Me.Label30.Location = New System.Drawing.Point(416, 8)
        Me.Label30.Name = "Label30"
        Me.Label30.Padding = New System.Windows.Forms.Padding(0, 0, 8, 0)
        Me.Label30.Size = New System.Drawing.Size(16, 32)
        Me.Label30.TabIndex = 12
        '
        'btnTagSetTeg
        '
        Me.btnTagSetTeg.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnTagSetTeg.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.info_popup
        Me.btnTagSetTeg.fnHelpButton = False
        Me.btnTagSetTeg.fnRightPadding = 8
        Me.btnTagSetTeg.fnSoftButton = True
        Me.btnTagSetTeg.Location = New System.Drawing.Point(336, 8)
        Me.btnTagSetTeg.Name = "btnTagSetTeg"
        Me.btnTagSetTeg.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Basic
        Me.btnTagSetTeg.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnTagSetTeg.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnTagSetTeg.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnTagSetTeg.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnTagSetTeg.SetFocusMark = True
        Me.btnTagSetTeg.SetImageXGap = 0
        Me.btnTagSetTeg.SetImageYGap = 0
        Me.btnTagSetTeg.SetLeftRounding = True
        Me.btnTagSetTeg.SetOnOff = True
        Me.btnTagSetTeg.SetRightRounding = True
        Me.btnTagSetTeg.SetSubTextMode = False
        Me.btnTagSetTeg.SetXGap = 0
        Me.btnTagSetTeg.SetYGap = 0
        Me.btnTagSetTeg.Size = New System.Drawing.Size(80, 32)
        Me.btnTagSetTeg.TabIndex = 16
        Me.btnTagSetTeg.Text = "태그"
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label31.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label31.Image = CType(resources.GetObject("Label31.Image"), System.Drawing.Image)
        Me.Label31.Location = New System.Drawing.Point(320, 8)
        Me.Label31.Name = "Label31"
        Me.Label31.Padding = New System.Windows.Forms.Padding(0, 0, 8, 0)
        Me.Label31.Size = New System.Drawing.Size(16, 32)
        Me.Label31.TabIndex = 6
        '
        'btnMemberRemoveTag
        '
        Me.btnMemberRemoveTag.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnMemberRemoveTag.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnMemberRemoveTag.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.button_del
        Me.btnMemberRemoveTag.fnHelpButton = False
        Me.btnMemberRemoveTag.fnRightPadding = 8
        Me.btnMemberRemoveTag.fnSoftButton = True
        Me.btnMemberRemoveTag.Location = New System.Drawing.Point(240, 8)
        Me.btnMemberRemoveTag.Name = "btnMemberRemoveTag"
        Me.btnMemberRemoveTag.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Basic
        Me.btnMemberRemoveTag.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMemberRemoveTag.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMemberRemoveTag.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMemberRemoveTag.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMemberRemoveTag.SetFocusMark = True
        Me.btnMemberRemoveTag.SetImageXGap = 0
        Me.btnMemberRemoveTag.SetImageYGap = 0
        Me.btnMemberRemoveTag.SetLeftRounding = True
        Me.btnMemberRemoveTag.SetOnOff = True
        Me.btnMemberRemoveTag.SetRightRounding = True
        Me.btnMemberRemoveTag.SetSubTextMode = False
        Me.btnMemberRemoveTag.SetXGap = 0
        Me.btnMemberRemoveTag.SetYGap = 0
        Me.btnMemberRemoveTag.Size = New System.Drawing.Size(80, 32)
        Me.btnMemberRemoveTag.TabIndex = 5
        Me.btnMemberRemoveTag.Text = "삭제"
        Me.btnMemberRemoveTag.UseVisualStyleBackColor = False
        '
        'btnMemberModifyTag
        '
        Me.btnMemberModifyTag.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnMemberModifyTag.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnMemberModifyTag.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.button_del
        Me.btnMemberModifyTag.fnHelpButton = False
        Me.btnMemberModifyTag.fnRightPadding = 8
        Me.btnMemberModifyTag.fnSoftButton = True
        Me.btnMemberModifyTag.Location = New System.Drawing.Point(160, 8)
        Me.btnMemberModifyTag.Name = "btnMemberModifyTag"
        Me.btnMemberModifyTag.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Basic
        Me.btnMemberModifyTag.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMemberModifyTag.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMemberModifyTag.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMemberModifyTag.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMemberModifyTag.SetFocusMark = True
        Me.btnMemberModifyTag.SetImageXGap = 0
        Me.btnMemberModifyTag.SetImageYGap = 0
        Me.btnMemberModifyTag.SetLeftRounding = True
        Me.btnMemberModifyTag.SetOnOff = True
        Me.btnMemberModifyTag.SetRightRounding = True
        Me.btnMemberModifyTag.SetSubTextMode = False
        Me.btnMemberModifyTag.SetXGap = 0
        Me.btnMemberModifyTag.SetYGap = 0
        Me.btnMemberModifyTag.Size = New System.Drawing.Size(80, 32)
        Me.btnMemberModifyTag.TabIndex = 4
        Me.btnMemberModifyTag.Text = "정보 수정"
        Me.btnMemberModifyTag.UseVisualStyleBackColor = False
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label32.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label32.Image = CType(resources.GetObject("Label32.Image"), System.Drawing.Image)
        Me.Label32.Location = New System.Drawing.Point(144, 8)
        Me.Label32.Name = "Label32"
        Me.Label32.Padding = New System.Windows.Forms.Padding(0, 0, 8, 0)
        Me.Label32.Size = New System.Drawing.Size(16, 32)
        Me.Label32.TabIndex = 2
        '
        'btnMemberInfoPopupTag
        '
        Me.btnMemberInfoPopupTag.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnMemberInfoPopupTag.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnMemberInfoPopupTag.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.member_info
        Me.btnMemberInfoPopupTag.fnHelpButton = False
        Me.btnMemberInfoPopupTag.fnRightPadding = 8
        Me.btnMemberInfoPopupTag.fnSoftButton = True
        Me.btnMemberInfoPopupTag.Image = My.Resources.Resources.application_double
        Me.btnMemberInfoPopupTag.Location = New System.Drawing.Point(48, 8)
        Me.btnMemberInfoPopupTag.Name = "btnMemberInfoPopupTag"
        Me.btnMemberInfoPopupTag.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Basic
        Me.btnMemberInfoPopupTag.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMemberInfoPopupTag.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMemberInfoPopupTag.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMemberInfoPopupTag.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMemberInfoPopupTag.SetFocusMark = True
        Me.btnMemberInfoPopupTag.SetImageXGap = 0
        Me.btnMemberInfoPopupTag.SetImageYGap = 0
        Me.btnMemberInfoPopupTag.SetLeftRounding = True
        Me.btnMemberInfoPopupTag.SetOnOff = True
        Me.btnMemberInfoPopupTag.SetRightRounding = True
        Me.btnMemberInfoPopupTag.SetSubTextMode = False
        Me.btnMemberInfoPopupTag.SetXGap = 0
        Me.btnMemberInfoPopupTag.SetYGap = 0
        Me.btnMemberInfoPopupTag.Size = New System.Drawing.Size(96, 32)
        Me.btnMemberInfoPopupTag.TabIndex = 1
        Me.btnMemberInfoPopupTag.Text = "회원정보"
        Me.btnMemberInfoPopupTag.UseVisualStyleBackColor = False
        '
        'btnRefreshTag
        '
        Me.btnRefreshTag.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnRefreshTag.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnRefreshTag.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.member_info
        Me.btnRefreshTag.fnHelpButton = False
        Me.btnRefreshTag.fnRightPadding = 8
        Me.btnRefreshTag.fnSoftButton = True
        Me.btnRefreshTag.Image = My.Resources.Resources.arrow_refresh
        Me.btnRefreshTag.Location = New System.Drawing.Point(8, 8)
        Me.btnRefreshTag.Name = "btnRefreshTag"
        Me.btnRefreshTag.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Basic
        Me.btnRefreshTag.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnRefreshTag.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnRefreshTag.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnRefreshTag.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnRefreshTag.SetFocusMark = True
        Me.btnRefreshTag.SetImageXGap = 0
        Me.btnRefreshTag.SetImageYGap = 0
        Me.btnRefreshTag.SetLeftRounding = True
        Me.btnRefreshTag.SetOnOff = True
        Me.btnRefreshTag.SetRightRounding = True
        Me.btnRefreshTag.SetSubTextMode = False
        Me.btnRefreshTag.SetXGap = 0
        Me.btnRefreshTag.SetYGap = 0
        Me.btnRefreshTag.Size = New System.Drawing.Size(40, 32)
        Me.btnRefreshTag.TabIndex = 0
        Me.btnRefreshTag.Text = " "
        Me.btnRefreshTag.UseVisualStyleBackColor = False
        '
        'tabAlbumList
        '
        Me.tabAlbumList.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.tabAlbumList.Controls.Add(Me.RiverPanel9)
        Me.tabAlbumList.Location = New System.Drawing.Point(4, 34)
        Me.tabAlbumList.Margin = New System.Windows.Forms.Padding(0)
        Me.tabAlbumList.Name = "tabAlbumList"
        Me.tabAlbumList.Padding = New System.Windows.Forms.Padding(5, 7, 7, 6)
        Me.tabAlbumList.Size = New System.Drawing.Size(1512, 565)
        Me.tabAlbumList.TabIndex = 10
        Me.tabAlbumList.Text = "회원 앨범"
        '
        'RiverPanel9
        '
        Me.RiverPanel9.Controls.Add(Me.pnlContainer)
        Me.RiverPanel9.Controls.Add(Me.Panel19)
        Me.RiverPanel9.Controls.Add(Me.Panel20)
        Me.RiverPanel9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RiverPanel9.fnSetDiameter = 0
        Me.RiverPanel9.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.RiverPanel9.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.RiverPanel9.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.RiverPanel9.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.RiverPanel9.Location = New System.Drawing.Point(5, 7)
        Me.RiverPanel9.Name = "RiverPanel9"
        Me.RiverPanel9.Padding = New System.Windows.Forms.Padding(1)
        Me.RiverPanel9.Size = New System.Drawing.Size(1500, 552)
        Me.RiverPanel9.TabIndex = 3
        '
        'pnlContainer
        '
        Me.pnlContainer.AutoScroll = True
        Me.pnlContainer.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.pnlContainer.Controls.Add(Me.pnlGallery)
        Me.pnlContainer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlContainer.Location = New System.Drawing.Point(1, 89)
        Me.pnlContainer.Name = "pnlContainer"
        Me.pnlContainer.Padding = New System.Windows.Forms.Padding(0, 0, 0, 8)
        Me.pnlContainer.Size = New System.Drawing.Size(1498, 462)
        Me.pnlContainer.TabIndex = 5
        '
        'pnlGallery
        '
        Me.pnlGallery.AutoScroll = True
        Me.pnlGallery.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.pnlGallery.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlGallery.Location = New System.Drawing.Point(0, 0)
        Me.pnlGallery.Name = "pnlGallery"
        Me.pnlGallery.Padding = New System.Windows.Forms.Padding(4)
        Me.pnlGallery.Size = New System.Drawing.Size(1498, 454)
        Me.pnlGallery.TabIndex = 4
        Me.pnlGallery.Visible = False
        '
        'Panel19
        '
        Me.Panel19.BackgroundImage = My.Resources.Resources.tab_search
        Me.Panel19.Controls.Add(Me.pnlAlbumMember)
        Me.Panel19.Controls.Add(Me.pnlAlbumReg)
        Me.Panel19.Controls.Add(Me.chkPhotoAlbumDiv)
        Me.Panel19.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel19.Location = New System.Drawing.Point(1, 49)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(1498, 40)
        Me.Panel19.TabIndex = 1
        '
        'pnlAlbumMember
        '
        Me.pnlAlbumMember.BackColor = System.Drawing.Color.White
        Me.pnlAlbumMember.Controls.Add(Me.cboMemberStatusAlbum)
        Me.pnlAlbumMember.Controls.Add(Me.cboMemberTagAlbum)
        Me.pnlAlbumMember.Controls.Add(Me.cboMemberGroupAlbum)
        Me.pnlAlbumMember.Controls.Add(Me.cboAgeRangeAlbum)
        Me.pnlAlbumMember.Controls.Add(Me.cboAdverChannelAlbum)
        Me.pnlAlbumMember.Controls.Add(Me.cboGenderAlbum)
        Me.pnlAlbumMember.Controls.Add(Me.cboRegReasonAlbum)
        Me.pnlAlbumMember.Controls.Add(Me.cboUserNameAlbum)
        Me.pnlAlbumMember.Controls.Add(Me.btnMemberSearchAlbum)
        Me.pnlAlbumMember.Controls.Add(Me.txtMemberSearchAlbum)
        Me.pnlAlbumMember.Location = New System.Drawing.Point(144, 40)
        Me.pnlAlbumMember.Name = "pnlAlbumMember"
        Me.pnlAlbumMember.Size = New System.Drawing.Size(1240, 32)
        Me.pnlAlbumMember.TabIndex = 9
        Me.pnlAlbumMember.Visible = False
        '
        'cboMemberStatusAlbum
        '
        Me.cboMemberStatusAlbum.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboMemberStatusAlbum.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMemberStatusAlbum.fnSetDefaultTextColor = False
        Me.cboMemberStatusAlbum.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboMemberStatusAlbum.ItemHeight = 19
        Me.cboMemberStatusAlbum.Location = New System.Drawing.Point(0, 4)
        Me.cboMemberStatusAlbum.Name = "cboMemberStatusAlbum"
        Me.cboMemberStatusAlbum.Size = New System.Drawing.Size(120, 25)
        Me.cboMemberStatusAlbum.TabIndex = 0
        '
        'cboMemberTagAlbum
        '
        Me.cboMemberTagAlbum.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboMemberTagAlbum.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMemberTagAlbum.fnSetDefaultTextColor = True
        Me.cboMemberTagAlbum.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboMemberTagAlbum.ItemHeight = 19
        Me.cboMemberTagAlbum.Location = New System.Drawing.Point(256, 4)
        Me.cboMemberTagAlbum.Name = "cboMemberTagAlbum"
        Me.cboMemberTagAlbum.Size = New System.Drawing.Size(120, 25)
        Me.cboMemberTagAlbum.TabIndex = 2
        '
        'cboMemberGroupAlbum
        '
        Me.cboMemberGroupAlbum.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboMemberGroupAlbum.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMemberGroupAlbum.fnSetDefaultTextColor = True
        Me.cboMemberGroupAlbum.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboMemberGroupAlbum.ItemHeight = 19
        Me.cboMemberGroupAlbum.Location = New System.Drawing.Point(128, 4)
        Me.cboMemberGroupAlbum.Name = "cboMemberGroupAlbum"
        Me.cboMemberGroupAlbum.Size = New System.Drawing.Size(120, 25)
        Me.cboMemberGroupAlbum.TabIndex = 1
        '
        'cboAgeRangeAlbum
        '
        Me.cboAgeRangeAlbum.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboAgeRangeAlbum.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboAgeRangeAlbum.fnSetDefaultTextColor = True
        Me.cboAgeRangeAlbum.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboAgeRangeAlbum.ItemHeight = 19
        Me.cboAgeRangeAlbum.Location = New System.Drawing.Point(512, 4)
        Me.cboAgeRangeAlbum.Name = "cboAgeRangeAlbum"
        Me.cboAgeRangeAlbum.Size = New System.Drawing.Size(120, 25)
        Me.cboAgeRangeAlbum.TabIndex = 4
        '
        'cboAdverChannelAlbum
        '
        Me.cboAdverChannelAlbum.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboAdverChannelAlbum.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboAdverChannelAlbum.fnSetDefaultTextColor = True
        Me.cboAdverChannelAlbum.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboAdverChannelAlbum.ItemHeight = 19
        Me.cboAdverChannelAlbum.Location = New System.Drawing.Point(896, 4)
        Me.cboAdverChannelAlbum.Name = "cboAdverChannelAlbum"
        Me.cboAdverChannelAlbum.Size = New System.Drawing.Size(120, 25)
        Me.cboAdverChannelAlbum.TabIndex = 7
        '
        'cboGenderAlbum
        '
        Me.cboGenderAlbum.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboGenderAlbum.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboGenderAlbum.fnSetDefaultTextColor = True
        Me.cboGenderAlbum.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboGenderAlbum.ItemHeight = 19
        Me.cboGenderAlbum.Location = New System.Drawing.Point(640, 4)
        Me.cboGenderAlbum.Name = "cboGenderAlbum"
        Me.cboGenderAlbum.Size = New System.Drawing.Size(120, 25)
        Me.cboGenderAlbum.TabIndex = 5
        '
        'cboRegReasonAlbum
        '
        Me.cboRegReasonAlbum.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboRegReasonAlbum.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboRegReasonAlbum.fnSetDefaultTextColor = True
        Me.cboRegReasonAlbum.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboRegReasonAlbum.ItemHeight = 19
        Me.cboRegReasonAlbum.Location = New System.Drawing.Point(768, 4)
        Me.cboRegReasonAlbum.Name = "cboRegReasonAlbum"
        Me.cboRegReasonAlbum.Size = New System.Drawing.Size(120, 25)
        Me.cboRegReasonAlbum.TabIndex = 6
        '
        'cboUserNameAlbum
        '
        Me.cboUserNameAlbum.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboUserNameAlbum.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboUserNameAlbum.fnSetDefaultTextColor = True
        Me.cboUserNameAlbum.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboUserNameAlbum.ItemHeight = 19
        Me.cboUserNameAlbum.Location = New System.Drawing.Point(384, 4)
        Me.cboUserNameAlbum.Name = "cboUserNameAlbum"
        Me.cboUserNameAlbum.Size = New System.Drawing.Size(120, 25)
        Me.cboUserNameAlbum.TabIndex = 3
        '
        'btnMemberSearchAlbum
        '
        Me.btnMemberSearchAlbum.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnMemberSearchAlbum.ForeColor = System.Drawing.Color.Black
        Me.btnMemberSearchAlbum.Image = My.Resources.Resources.magnifier
        Me.btnMemberSearchAlbum.Location = New System.Drawing.Point(1152, 4)
        Me.btnMemberSearchAlbum.Name = "btnMemberSearchAlbum"
        Me.btnMemberSearchAlbum.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.FaceBook
        Me.btnMemberSearchAlbum.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMemberSearchAlbum.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMemberSearchAlbum.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMemberSearchAlbum.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMemberSearchAlbum.SetFocusMark = True
        Me.btnMemberSearchAlbum.SetImageXGap = 0
        Me.btnMemberSearchAlbum.SetImageYGap = 0
        Me.btnMemberSearchAlbum.SetLeftRounding = True
        Me.btnMemberSearchAlbum.SetOnOff = True
        Me.btnMemberSearchAlbum.SetRightRounding = True
        Me.btnMemberSearchAlbum.SetSubTextMode = False
        Me.btnMemberSearchAlbum.SetXGap = 0
        Me.btnMemberSearchAlbum.SetYGap = 0
        Me.btnMemberSearchAlbum.Size = New System.Drawing.Size(64, 25)
        Me.btnMemberSearchAlbum.TabIndex = 9
        Me.btnMemberSearchAlbum.Text = "찾기"
        Me.btnMemberSearchAlbum.UseVisualStyleBackColor = False
        '
        'txtMemberSearchAlbum
        '
        Me.txtMemberSearchAlbum.BackColor = System.Drawing.Color.White
        Me.txtMemberSearchAlbum.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtMemberSearchAlbum.ForeColor = System.Drawing.Color.Black
        Me.txtMemberSearchAlbum.Location = New System.Drawing.Point(1024, 4)
        Me.txtMemberSearchAlbum.MaxLength = 40
        Me.txtMemberSearchAlbum.Name = "txtMemberSearchAlbum"
        Me.txtMemberSearchAlbum.SetBackColor = System.Drawing.Color.White
        Me.txtMemberSearchAlbum.SetBackColorChange = True
        Me.txtMemberSearchAlbum.SetEnterToTabTF = False
        Me.txtMemberSearchAlbum.SetForeColor = System.Drawing.Color.Black
        Me.txtMemberSearchAlbum.SetInputAutoComma = False
        Me.txtMemberSearchAlbum.SetInputDecimalPoint = False
        Me.txtMemberSearchAlbum.SetInputMinus = False
        Me.txtMemberSearchAlbum.SetInputNumber = False
        Me.txtMemberSearchAlbum.SetInputPlus = False
        Me.txtMemberSearchAlbum.Size = New System.Drawing.Size(120, 25)
        Me.txtMemberSearchAlbum.TabIndex = 8
        Me.txtMemberSearchAlbum.TextDefault = "검색어"
        '
        'pnlAlbumReg
        '
        Me.pnlAlbumReg.BackColor = System.Drawing.Color.White
        Me.pnlAlbumReg.Controls.Add(Me.chkImportantTF)
        Me.pnlAlbumReg.Controls.Add(Me.btnMemberSearchPhoto)
        Me.pnlAlbumReg.Controls.Add(Me.txtMemberSearchPhoto)
        Me.pnlAlbumReg.Controls.Add(Me.dtpPhotoRegDate)
        Me.pnlAlbumReg.Location = New System.Drawing.Point(144, 4)
        Me.pnlAlbumReg.Name = "pnlAlbumReg"
        Me.pnlAlbumReg.Size = New System.Drawing.Size(760, 32)
        Me.pnlAlbumReg.TabIndex = 11
        '
        'chkImportantTF
        '
        Me.chkImportantTF.BackColor = System.Drawing.Color.Transparent
        Me.chkImportantTF.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkImportantTF.ForeColor = System.Drawing.Color.Black
        Me.chkImportantTF.Image = My.Resources.Resources.star2_off
        Me.chkImportantTF.Location = New System.Drawing.Point(608, 4)
        Me.chkImportantTF.Name = "chkImportantTF"
        Me.chkImportantTF.Size = New System.Drawing.Size(24, 24)
        Me.chkImportantTF.TabIndex = 41
        Me.chkImportantTF.Text = " "
        Me.chkImportantTF.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnMemberSearchPhoto
        '
        Me.btnMemberSearchPhoto.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnMemberSearchPhoto.ForeColor = System.Drawing.Color.Black
        Me.btnMemberSearchPhoto.Image = My.Resources.Resources.magnifier
        Me.btnMemberSearchPhoto.Location = New System.Drawing.Point(536, 4)
        Me.btnMemberSearchPhoto.Name = "btnMemberSearchPhoto"
        Me.btnMemberSearchPhoto.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.FaceBook
        Me.btnMemberSearchPhoto.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMemberSearchPhoto.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMemberSearchPhoto.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMemberSearchPhoto.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMemberSearchPhoto.SetFocusMark = True
        Me.btnMemberSearchPhoto.SetImageXGap = 0
        Me.btnMemberSearchPhoto.SetImageYGap = 0
        Me.btnMemberSearchPhoto.SetLeftRounding = True
        Me.btnMemberSearchPhoto.SetOnOff = True
        Me.btnMemberSearchPhoto.SetRightRounding = True
        Me.btnMemberSearchPhoto.SetSubTextMode = False
        Me.btnMemberSearchPhoto.SetXGap = 0
        Me.btnMemberSearchPhoto.SetYGap = 0
        Me.btnMemberSearchPhoto.Size = New System.Drawing.Size(64, 25)
        Me.btnMemberSearchPhoto.TabIndex = 11
        Me.btnMemberSearchPhoto.Text = "찾기"
        Me.btnMemberSearchPhoto.UseVisualStyleBackColor = False
        '
        'txtMemberSearchPhoto
        '
        Me.txtMemberSearchPhoto.BackColor = System.Drawing.Color.White
        Me.txtMemberSearchPhoto.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtMemberSearchPhoto.ForeColor = System.Drawing.Color.Black
        Me.txtMemberSearchPhoto.Location = New System.Drawing.Point(408, 4)
        Me.txtMemberSearchPhoto.MaxLength = 40
        Me.txtMemberSearchPhoto.Name = "txtMemberSearchPhoto"
        Me.txtMemberSearchPhoto.SetBackColor = System.Drawing.Color.White
        Me.txtMemberSearchPhoto.SetBackColorChange = True
        Me.txtMemberSearchPhoto.SetEnterToTabTF = False
    End Sub

End Class
