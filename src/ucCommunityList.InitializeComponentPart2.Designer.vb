Partial Class ucCommunityList
    Inherits RenriLia.uc00UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()

        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucCommunityList))
        Me.ColumnHeader59.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader59.Width = 120
        Me.pnlSearchOption.BackColor = System.Drawing.Color.White
        Me.pnlSearchOption.BackgroundImage = My.Resources.Resources.tab_search
        Me.pnlSearchOption.Controls.Add(Me.dtpBizLogDate)
        Me.pnlSearchOption.Controls.Add(Me.btnBizLogSearch)
        Me.pnlSearchOption.Controls.Add(Me.txtBizLogKeyword)
        Me.pnlSearchOption.Controls.Add(Me.cboUserName)
        Me.pnlSearchOption.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlSearchOption.Location = New System.Drawing.Point(1, 49)
        Me.pnlSearchOption.Name = "pnlSearchOption"
        Me.pnlSearchOption.Size = New System.Drawing.Size(1182, 40)
        Me.pnlSearchOption.TabIndex = 1
        '
        'dtpBizLogDate
        '
        Me.dtpBizLogDate.BackColor = System.Drawing.Color.White
        Me.dtpBizLogDate.fnSetFastDateView = True
        Me.dtpBizLogDate.fnSetViewMode = RiverControl.rcDateTermSearch.ViewMode.vwDate
        Me.dtpBizLogDate.Location = New System.Drawing.Point(8, 8)
        Me.dtpBizLogDate.Name = "dtpBizLogDate"
        Me.dtpBizLogDate.Size = New System.Drawing.Size(408, 25)
        Me.dtpBizLogDate.TabIndex = 5
        '
        'btnBizLogSearch
        '
        Me.btnBizLogSearch.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnBizLogSearch.ForeColor = System.Drawing.Color.Black
        Me.btnBizLogSearch.Image = My.Resources.Resources.magnifier
        Me.btnBizLogSearch.Location = New System.Drawing.Point(672, 8)
        Me.btnBizLogSearch.Name = "btnBizLogSearch"
        Me.btnBizLogSearch.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.rbNone
        Me.btnBizLogSearch.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnBizLogSearch.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnBizLogSearch.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnBizLogSearch.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnBizLogSearch.SetFocusMark = True
        Me.btnBizLogSearch.SetImageXGap = 0
        Me.btnBizLogSearch.SetImageYGap = 0
        Me.btnBizLogSearch.SetLeftRounding = True
        Me.btnBizLogSearch.SetOnOff = True
        Me.btnBizLogSearch.SetRightRounding = True
        Me.btnBizLogSearch.SetSubTextMode = False
        Me.btnBizLogSearch.SetXGap = 0
        Me.btnBizLogSearch.SetYGap = 0
        Me.btnBizLogSearch.Size = New System.Drawing.Size(64, 25)
        Me.btnBizLogSearch.TabIndex = 3
        Me.btnBizLogSearch.Text = "찾기"
        Me.btnBizLogSearch.UseVisualStyleBackColor = False
        '
        'txtBizLogKeyword
        '
        Me.txtBizLogKeyword.BackColor = System.Drawing.Color.White
        Me.txtBizLogKeyword.ForeColor = System.Drawing.Color.Black
        Me.txtBizLogKeyword.Location = New System.Drawing.Point(544, 8)
        Me.txtBizLogKeyword.MaxLength = 40
        Me.txtBizLogKeyword.Name = "txtBizLogKeyword"
        Me.txtBizLogKeyword.SetBackColor = System.Drawing.Color.White
        Me.txtBizLogKeyword.SetBackColorChange = True
        Me.txtBizLogKeyword.SetEnterToTabTF = False
        Me.txtBizLogKeyword.SetForeColor = System.Drawing.Color.Black
        Me.txtBizLogKeyword.SetInputAutoComma = False
        Me.txtBizLogKeyword.SetInputDecimalPoint = False
        Me.txtBizLogKeyword.SetInputMinus = False
        Me.txtBizLogKeyword.SetInputNumber = False
        Me.txtBizLogKeyword.SetInputPlus = False
        Me.txtBizLogKeyword.Size = New System.Drawing.Size(120, 25)
        Me.txtBizLogKeyword.TabIndex = 2
        Me.txtBizLogKeyword.TextDefault = "검색어"
        '
        'cboUserName
        '
        Me.cboUserName.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboUserName.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboUserName.fnSetDefaultTextColor = True
        Me.cboUserName.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboUserName.ItemHeight = 19
        Me.cboUserName.Location = New System.Drawing.Point(416, 8)
        Me.cboUserName.Name = "cboUserName"
        Me.cboUserName.Size = New System.Drawing.Size(120, 25)
        Me.cboUserName.TabIndex = 1
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel1.BackgroundImage = My.Resources.Resources.back_buttons
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.btnBizLogConfirm)
        Me.Panel1.Controls.Add(Me.btnBizLogRefresh)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.btnBizLogRemove)
        Me.Panel1.Controls.Add(Me.btnBizLogModify)
        Me.Panel1.Controls.Add(Me.btnBizLogAdd)
        Me.Panel1.Controls.Add(Me.btnBizLogExcel)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(1, 1)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1182, 48)
        Me.Panel1.TabIndex = 0
        '
        'Label10
        '
        Me.Label10.Image = CType(resources.GetObject("Label10.Image"), System.Drawing.Image)
        Me.Label10.Location = New System.Drawing.Point(48, 8)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(8, 32)
        Me.Label10.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.Image = CType(resources.GetObject("Label2.Image"), System.Drawing.Image)
        Me.Label2.Location = New System.Drawing.Point(304, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(8, 32)
        Me.Label2.TabIndex = 5
        '
        'btnBizLogConfirm
        '
        Me.btnBizLogConfirm.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Shield
        Me.btnBizLogConfirm.fnHelpButton = False
        Me.btnBizLogConfirm.fnRightPadding = 0
        Me.btnBizLogConfirm.fnSoftButton = True
        Me.btnBizLogConfirm.Location = New System.Drawing.Point(320, 8)
        Me.btnBizLogConfirm.Name = "btnBizLogConfirm"
        Me.btnBizLogConfirm.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.rbCustom
        Me.btnBizLogConfirm.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnBizLogConfirm.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnBizLogConfirm.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnBizLogConfirm.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnBizLogConfirm.SetFocusMark = True
        Me.btnBizLogConfirm.SetImageXGap = 0
        Me.btnBizLogConfirm.SetImageYGap = 0
        Me.btnBizLogConfirm.SetLeftRounding = True
        Me.btnBizLogConfirm.SetOnOff = True
        Me.btnBizLogConfirm.SetRightRounding = True
        Me.btnBizLogConfirm.SetSubTextMode = False
        Me.btnBizLogConfirm.SetXGap = 0
        Me.btnBizLogConfirm.SetYGap = 0
        Me.btnBizLogConfirm.Size = New System.Drawing.Size(72, 32)
        Me.btnBizLogConfirm.TabIndex = 6
        Me.btnBizLogConfirm.Text = "승인"
        '
        'btnBizLogRefresh
        '
        Me.btnBizLogRefresh.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Refresh
        Me.btnBizLogRefresh.fnHelpButton = False
        Me.btnBizLogRefresh.fnRightPadding = 0
        Me.btnBizLogRefresh.fnSoftButton = True
        Me.btnBizLogRefresh.Image = My.Resources.Resources.arrow_refresh
        Me.btnBizLogRefresh.Location = New System.Drawing.Point(8, 8)
        Me.btnBizLogRefresh.Name = "btnBizLogRefresh"
        Me.btnBizLogRefresh.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.rbCustom
        Me.btnBizLogRefresh.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnBizLogRefresh.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnBizLogRefresh.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnBizLogRefresh.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnBizLogRefresh.SetFocusMark = True
        Me.btnBizLogRefresh.SetImageXGap = 0
        Me.btnBizLogRefresh.SetImageYGap = 0
        Me.btnBizLogRefresh.SetLeftRounding = True
        Me.btnBizLogRefresh.SetOnOff = True
        Me.btnBizLogRefresh.SetRightRounding = True
        Me.btnBizLogRefresh.SetSubTextMode = False
        Me.btnBizLogRefresh.SetXGap = 0
        Me.btnBizLogRefresh.SetYGap = 0
        Me.btnBizLogRefresh.Size = New System.Drawing.Size(32, 32)
        Me.btnBizLogRefresh.TabIndex = 0
        Me.btnBizLogRefresh.Text = " "
        '
        'Label13
        '
        Me.Label13.Image = CType(resources.GetObject("Label13.Image"), System.Drawing.Image)
        Me.Label13.Location = New System.Drawing.Point(400, 8)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(8, 32)
        Me.Label13.TabIndex = 7
        '
        'btnBizLogRemove
        '
        Me.btnBizLogRemove.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Modify
        Me.btnBizLogRemove.fnHelpButton = False
        Me.btnBizLogRemove.fnRightPadding = 0
        Me.btnBizLogRemove.fnSoftButton = True
        Me.btnBizLogRemove.Location = New System.Drawing.Point(224, 8)
        Me.btnBizLogRemove.Name = "btnBizLogRemove"
        Me.btnBizLogRemove.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.rbCustom
        Me.btnBizLogRemove.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnBizLogRemove.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnBizLogRemove.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnBizLogRemove.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnBizLogRemove.SetFocusMark = True
        Me.btnBizLogRemove.SetImageXGap = 0
        Me.btnBizLogRemove.SetImageYGap = 0
        Me.btnBizLogRemove.SetLeftRounding = True
        Me.btnBizLogRemove.SetOnOff = True
        Me.btnBizLogRemove.SetRightRounding = True
        Me.btnBizLogRemove.SetSubTextMode = False
        Me.btnBizLogRemove.SetXGap = 0
        Me.btnBizLogRemove.SetYGap = 0
        Me.btnBizLogRemove.Size = New System.Drawing.Size(72, 32)
        Me.btnBizLogRemove.TabIndex = 4
        Me.btnBizLogRemove.Text = "삭제"
        '
        'btnBizLogModify
        '
        Me.btnBizLogModify.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Modify
        Me.btnBizLogModify.fnHelpButton = False
        Me.btnBizLogModify.fnRightPadding = 0
        Me.btnBizLogModify.fnSoftButton = True
        Me.btnBizLogModify.Location = New System.Drawing.Point(144, 8)
        Me.btnBizLogModify.Name = "btnBizLogModify"
        Me.btnBizLogModify.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.rbCustom
        Me.btnBizLogModify.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnBizLogModify.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnBizLogModify.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnBizLogModify.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnBizLogModify.SetFocusMark = True
        Me.btnBizLogModify.SetImageXGap = 0
        Me.btnBizLogModify.SetImageYGap = 0
        Me.btnBizLogModify.SetLeftRounding = True
        Me.btnBizLogModify.SetOnOff = True
        Me.btnBizLogModify.SetRightRounding = True
        Me.btnBizLogModify.SetSubTextMode = False
        Me.btnBizLogModify.SetXGap = 0
        Me.btnBizLogModify.SetYGap = 0
        Me.btnBizLogModify.Size = New System.Drawing.Size(72, 32)
        Me.btnBizLogModify.TabIndex = 3
        Me.btnBizLogModify.Text = "수정"
        '
        'btnBizLogAdd
        '
        Me.btnBizLogAdd.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Modify
        Me.btnBizLogAdd.fnHelpButton = False
        Me.btnBizLogAdd.fnRightPadding = 0
        Me.btnBizLogAdd.fnSoftButton = True
        Me.btnBizLogAdd.Location = New System.Drawing.Point(64, 8)
        Me.btnBizLogAdd.Name = "btnBizLogAdd"
        Me.btnBizLogAdd.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.rbCustom
        Me.btnBizLogAdd.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnBizLogAdd.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnBizLogAdd.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnBizLogAdd.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnBizLogAdd.SetFocusMark = True
        Me.btnBizLogAdd.SetImageXGap = 0
        Me.btnBizLogAdd.SetImageYGap = 0
        Me.btnBizLogAdd.SetLeftRounding = True
        Me.btnBizLogAdd.SetOnOff = True
        Me.btnBizLogAdd.SetRightRounding = True
        Me.btnBizLogAdd.SetSubTextMode = False
        Me.btnBizLogAdd.SetXGap = 0
        Me.btnBizLogAdd.SetYGap = 0
        Me.btnBizLogAdd.Size = New System.Drawing.Size(72, 32)
        Me.btnBizLogAdd.TabIndex = 2
        Me.btnBizLogAdd.Text = "일지 작성"
        '
        'btnBizLogExcel
        '
        Me.btnBizLogExcel.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Excel
        Me.btnBizLogExcel.fnHelpButton = False
        Me.btnBizLogExcel.fnRightPadding = 0
        Me.btnBizLogExcel.fnSoftButton = True
        Me.btnBizLogExcel.Location = New System.Drawing.Point(416, 8)
        Me.btnBizLogExcel.Name = "btnBizLogExcel"
        Me.btnBizLogExcel.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.rbCustom
        Me.btnBizLogExcel.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnBizLogExcel.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnBizLogExcel.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnBizLogExcel.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnBizLogExcel.SetFocusMark = True
        Me.btnBizLogExcel.SetImageXGap = 0
        Me.btnBizLogExcel.SetImageYGap = 0
        Me.btnBizLogExcel.SetLeftRounding = True
        Me.btnBizLogExcel.SetOnOff = True
        Me.btnBizLogExcel.SetRightRounding = True
        Me.btnBizLogExcel.SetSubTextMode = False
        Me.btnBizLogExcel.SetXGap = 0
        Me.btnBizLogExcel.SetYGap = 0
        Me.btnBizLogExcel.Size = New System.Drawing.Size(72, 32)
        Me.btnBizLogExcel.TabIndex = 8
        Me.btnBizLogExcel.Text = "엑셀"
        '
        'tabStaffAttend
        '
        Me.tabStaffAttend.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.tabStaffAttend.Controls.Add(Me.RiverPanel8)
        Me.tabStaffAttend.Location = New System.Drawing.Point(4, 34)
        Me.tabStaffAttend.Margin = New System.Windows.Forms.Padding(0)
        Me.tabStaffAttend.Name = "tabStaffAttend"
        Me.tabStaffAttend.Padding = New System.Windows.Forms.Padding(5, 7, 7, 6)
        Me.tabStaffAttend.Size = New System.Drawing.Size(1196, 565)
        Me.tabStaffAttend.TabIndex = 9
        Me.tabStaffAttend.Text = "내 근태"
        '
        'RiverPanel8
        '
        Me.RiverPanel8.Controls.Add(Me.calStaffAttend)
        Me.RiverPanel8.Controls.Add(Me.Label21)
        Me.RiverPanel8.Controls.Add(Me.lvStaffAttend)
        Me.RiverPanel8.Controls.Add(Me.Panel14)
        Me.RiverPanel8.Controls.Add(Me.Panel15)
        Me.RiverPanel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RiverPanel8.fnSetDiameter = 0
        Me.RiverPanel8.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.RiverPanel8.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.RiverPanel8.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.RiverPanel8.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.RiverPanel8.Location = New System.Drawing.Point(5, 7)
        Me.RiverPanel8.Name = "RiverPanel8"
        Me.RiverPanel8.Padding = New System.Windows.Forms.Padding(1)
        Me.RiverPanel8.Size = New System.Drawing.Size(1184, 552)
        Me.RiverPanel8.TabIndex = 3
        '
        'calStaffAttend
        '
        Me.calStaffAttend.BackColor = System.Drawing.Color.White
        Me.calStaffAttend.Cursor = System.Windows.Forms.Cursors.Default
        Me.calStaffAttend.Dock = System.Windows.Forms.DockStyle.Fill
        Me.calStaffAttend.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.calStaffAttend.Location = New System.Drawing.Point(1, 89)
        Me.calStaffAttend.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.calStaffAttend.Name = "calStaffAttend"
        Me.calStaffAttend.Size = New System.Drawing.Size(752, 462)
        Me.calStaffAttend.TabIndex = 55
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.Label21.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label21.Location = New System.Drawing.Point(753, 89)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(1, 462)
        Me.Label21.TabIndex = 34
        '
        'lvStaffAttend
        '
        Me.lvStaffAttend.AllowColumnReorder = True
        Me.lvStaffAttend.AutoNoResult = False
        Me.lvStaffAttend.AutoSort = True
        Me.lvStaffAttend.AutoSortEndUpdate = True
        Me.lvStaffAttend.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lvStaffAttend.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader29, Me.ColumnHeader30, Me.ColumnHeader33, Me.ColumnHeader36, Me.ColumnHeader43})
        Me.lvStaffAttend.Dock = System.Windows.Forms.DockStyle.Right
        Me.lvStaffAttend.fnSetColumnSizeSaveTF = True
        Me.lvStaffAttend.fnSetCopyTF = True
        Me.lvStaffAttend.fnSetDelTF = True
        Me.lvStaffAttend.fnUseFilterTF = False
        Me.lvStaffAttend.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lvStaffAttend.FullRowSelect = True
        Me.lvStaffAttend.GridLines = True
        Me.lvStaffAttend.HideSelection = False
        Me.lvStaffAttend.Location = New System.Drawing.Point(754, 89)
        Me.lvStaffAttend.MultiSelect = False
        Me.lvStaffAttend.Name = "lvStaffAttend"
        Me.lvStaffAttend.Size = New System.Drawing.Size(429, 462)
        Me.lvStaffAttend.TabIndex = 32
        Me.lvStaffAttend.UseCompatibleStateImageBehavior = False
        Me.lvStaffAttend.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader29
        '
        Me.ColumnHeader29.Text = "일자"
        Me.ColumnHeader29.Width = 100
        '
        'ColumnHeader30
        '
        Me.ColumnHeader30.Text = "시간"
        Me.ColumnHeader30.Width = 80
        '
        'ColumnHeader33
        '
        Me.ColumnHeader33.Text = "구분"
        Me.ColumnHeader33.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ColumnHeader36
        '
        Me.ColumnHeader36.Text = "기록"
        Me.ColumnHeader36.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ColumnHeader43
        '
        Me.ColumnHeader43.Text = "체온"
        Me.ColumnHeader43.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel14
        '
        Me.Panel14.BackColor = System.Drawing.Color.White
        Me.Panel14.BackgroundImage = My.Resources.Resources.tab_search
        Me.Panel14.Controls.Add(Me.dtpAttendDate)
        Me.Panel14.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel14.Location = New System.Drawing.Point(1, 49)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(1182, 40)
        Me.Panel14.TabIndex = 1
        '
        'dtpAttendDate
        '
        Me.dtpAttendDate.BackColor = System.Drawing.Color.White
        Me.dtpAttendDate.fnSetFastDateView = True
        Me.dtpAttendDate.fnSetViewMode = RiverControl.rcDateTermSearch.ViewMode.vwMonth
        Me.dtpAttendDate.Location = New System.Drawing.Point(8, 8)
        Me.dtpAttendDate.Name = "dtpAttendDate"
        Me.dtpAttendDate.Size = New System.Drawing.Size(304, 25)
        Me.dtpAttendDate.TabIndex = 4
        '
        'Panel15
        '
        Me.Panel15.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel15.BackgroundImage = My.Resources.Resources.back_buttons
        Me.Panel15.Controls.Add(Me.btnStaffAttendExcel)
        Me.Panel15.Controls.Add(Me.Label25)
        Me.Panel15.Controls.Add(Me.btnStaffAttendRefresh)
        Me.Panel15.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel15.Location = New System.Drawing.Point(1, 1)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(1182, 48)
        Me.Panel15.TabIndex = 0
        '
        'btnStaffAttendExcel
        '
        Me.btnStaffAttendExcel.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Excel
        Me.btnStaffAttendExcel.fnHelpButton = False
        Me.btnStaffAttendExcel.fnRightPadding = 0
        Me.btnStaffAttendExcel.fnSoftButton = True
        Me.btnStaffAttendExcel.Location = New System.Drawing.Point(64, 8)
        Me.btnStaffAttendExcel.Name = "btnStaffAttendExcel"
        Me.btnStaffAttendExcel.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.rbCustom
        Me.btnStaffAttendExcel.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnStaffAttendExcel.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnStaffAttendExcel.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnStaffAttendExcel.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnStaffAttendExcel.SetFocusMark = True
        Me.btnStaffAttendExcel.SetImageXGap = 0
        Me.btnStaffAttendExcel.SetImageYGap = 0
        Me.btnStaffAttendExcel.SetLeftRounding = True
        Me.btnStaffAttendExcel.SetOnOff = True
        Me.btnStaffAttendExcel.SetRightRounding = True
        Me.btnStaffAttendExcel.SetSubTextMode = False
        Me.btnStaffAttendExcel.SetXGap = 0
        Me.btnStaffAttendExcel.SetYGap = 0
        Me.btnStaffAttendExcel.Size = New System.Drawing.Size(72, 32)
        Me.btnStaffAttendExcel.TabIndex = 10
        Me.btnStaffAttendExcel.Text = "엑셀"
        '
        'Label25
        '
        Me.Label25.Image = CType(resources.GetObject("Label25.Image"), System.Drawing.Image)
        Me.Label25.Location = New System.Drawing.Point(48, 8)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(8, 32)
        Me.Label25.TabIndex = 1
        '
        'btnStaffAttendRefresh
        '
        Me.btnStaffAttendRefresh.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Refresh
        Me.btnStaffAttendRefresh.fnHelpButton = False
        Me.btnStaffAttendRefresh.fnRightPadding = 0
        Me.btnStaffAttendRefresh.fnSoftButton = True
        Me.btnStaffAttendRefresh.Image = My.Resources.Resources.arrow_refresh
        Me.btnStaffAttendRefresh.Location = New System.Drawing.Point(8, 8)
        Me.btnStaffAttendRefresh.Name = "btnStaffAttendRefresh"
        Me.btnStaffAttendRefresh.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.rbCustom
        Me.btnStaffAttendRefresh.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnStaffAttendRefresh.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnStaffAttendRefresh.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnStaffAttendRefresh.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnStaffAttendRefresh.SetFocusMark = True
        Me.btnStaffAttendRefresh.SetImageXGap = 0
        Me.btnStaffAttendRefresh.SetImageYGap = 0
        Me.btnStaffAttendRefresh.SetLeftRounding = True
        Me.btnStaffAttendRefresh.SetOnOff = True
        Me.btnStaffAttendRefresh.SetRightRounding = True
        Me.btnStaffAttendRefresh.SetSubTextMode = False
        Me.btnStaffAttendRefresh.SetXGap = 0
        Me.btnStaffAttendRefresh.SetYGap = 0
        Me.btnStaffAttendRefresh.Size = New System.Drawing.Size(32, 32)
        Me.btnStaffAttendRefresh.TabIndex = 0
        Me.btnStaffAttendRefresh.Text = " "
        '
        'tabStaffHoliday
        '
        Me.tabStaffHoliday.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.tabStaffHoliday.Controls.Add(Me.RiverPanel10)
        Me.tabStaffHoliday.Location = New System.Drawing.Point(4, 34)
        Me.tabStaffHoliday.Margin = New System.Windows.Forms.Padding(0)
        Me.tabStaffHoliday.Name = "tabStaffHoliday"
        Me.tabStaffHoliday.Padding = New System.Windows.Forms.Padding(5, 7, 7, 6)
        Me.tabStaffHoliday.Size = New System.Drawing.Size(1196, 565)
        Me.tabStaffHoliday.TabIndex = 11
        Me.tabStaffHoliday.Text = "내 휴가"
        '
        'RiverPanel10
        '
        Me.RiverPanel10.Controls.Add(Me.lvStaffHoliday)
        Me.RiverPanel10.Controls.Add(Me.Panel17)
        Me.RiverPanel10.Controls.Add(Me.Panel18)
        Me.RiverPanel10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RiverPanel10.fnSetDiameter = 0
        Me.RiverPanel10.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.RiverPanel10.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.RiverPanel10.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.RiverPanel10.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.RiverPanel10.Location = New System.Drawing.Point(5, 7)
        Me.RiverPanel10.Name = "RiverPanel10"
        Me.RiverPanel10.Padding = New System.Windows.Forms.Padding(1)
        Me.RiverPanel10.Size = New System.Drawing.Size(1184, 552)
        Me.RiverPanel10.TabIndex = 2
        '
        'lvStaffHoliday
        '
        Me.lvStaffHoliday.AllowColumnReorder = True
        Me.lvStaffHoliday.AutoNoResult = False
        Me.lvStaffHoliday.AutoSort = True
        Me.lvStaffHoliday.AutoSortEndUpdate = True
        Me.lvStaffHoliday.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lvStaffHoliday.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader45, Me.ColumnHeader57, Me.ColumnHeader46, Me.ColumnHeader47, Me.ColumnHeader48, Me.ColumnHeader52, Me.ColumnHeader55, Me.ColumnHeader56})
        Me.lvStaffHoliday.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lvStaffHoliday.fnSetColumnSizeSaveTF = True
        Me.lvStaffHoliday.fnSetCopyTF = True
        Me.lvStaffHoliday.fnSetDelTF = True
        Me.lvStaffHoliday.fnUseFilterTF = False
        Me.lvStaffHoliday.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lvStaffHoliday.FullRowSelect = True
        Me.lvStaffHoliday.GridLines = True
        Me.lvStaffHoliday.HideSelection = False
        Me.lvStaffHoliday.Location = New System.Drawing.Point(1, 89)
        Me.lvStaffHoliday.MultiSelect = False
        Me.lvStaffHoliday.Name = "lvStaffHoliday"
        Me.lvStaffHoliday.Size = New System.Drawing.Size(1182, 462)
        Me.lvStaffHoliday.TabIndex = 2
        Me.lvStaffHoliday.UseCompatibleStateImageBehavior = False
        Me.lvStaffHoliday.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader45
        '
        Me.ColumnHeader45.Text = "구분"
        Me.ColumnHeader45.Width = 100
        '
        'ColumnHeader57
        '
        Me.ColumnHeader57.Text = "상태"
        Me.ColumnHeader57.Width = 80
        '
        'ColumnHeader46
        '
        Me.ColumnHeader46.Text = "시작일자"
        Me.ColumnHeader46.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader46.Width = 100
        '
        'ColumnHeader47
        '
        Me.ColumnHeader47.Text = "종료일자"
        Me.ColumnHeader47.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader47.Width = 100
        '
        'ColumnHeader48
        '
        Me.ColumnHeader48.Text = "사용일수"
        Me.ColumnHeader48.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader48.Width = 80
        '
        'ColumnHeader52
        '
        Me.ColumnHeader52.Text = "사유"
        Me.ColumnHeader52.Width = 200
        '
        'ColumnHeader55
        '
        Me.ColumnHeader55.Text = "비상연락망"
        Me.ColumnHeader55.Width = 200
        '
        'ColumnHeader56
        '
        Me.ColumnHeader56.Text = "신청일자"
        Me.ColumnHeader56.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader56.Width = 100
        '
        'Panel17
        '
        Me.Panel17.BackColor = System.Drawing.Color.White
        Me.Panel17.BackgroundImage = My.Resources.Resources.tab_search
        Me.Panel17.Controls.Add(Me.dtpHolidayDate)
        Me.Panel17.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel17.Location = New System.Drawing.Point(1, 49)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(1182, 40)
        Me.Panel17.TabIndex = 1
        '
        'dtpHolidayDate
        '
        Me.dtpHolidayDate.BackColor = System.Drawing.Color.White
        Me.dtpHolidayDate.fnSetFastDateView = True
        Me.dtpHolidayDate.fnSetViewMode = RiverControl.rcDateTermSearch.ViewMode.vwYear
        Me.dtpHolidayDate.Location = New System.Drawing.Point(8, 8)
        Me.dtpHolidayDate.Name = "dtpHolidayDate"
        Me.dtpHolidayDate.Size = New System.Drawing.Size(304, 25)
        Me.dtpHolidayDate.TabIndex = 5
        '
        'Panel18
        '
        Me.Panel18.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel18.BackgroundImage = My.Resources.Resources.back_buttons
        Me.Panel18.Controls.Add(Me.Label24)
        Me.Panel18.Controls.Add(Me.btnHolidayCancel)
        Me.Panel18.Controls.Add(Me.btnHolidayModify)
        Me.Panel18.Controls.Add(Me.btnHolidayReq)
        Me.Panel18.Controls.Add(Me.Label26)
        Me.Panel18.Controls.Add(Me.btnStaffHolidayRefresh)
        Me.Panel18.Controls.Add(Me.btnStaffHolidayExccel)
        Me.Panel18.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel18.Location = New System.Drawing.Point(1, 1)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(1182, 48)
        Me.Panel18.TabIndex = 0
        '
        'Label24
        '
        Me.Label24.Image = CType(resources.GetObject("Label24.Image"), System.Drawing.Image)
        Me.Label24.Location = New System.Drawing.Point(48, 8)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(8, 32)
        Me.Label24.TabIndex = 9
        '
        'btnHolidayCancel
        '
        Me.btnHolidayCancel.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Modify
        Me.btnHolidayCancel.fnHelpButton = False
        Me.btnHolidayCancel.fnRightPadding = 0
        Me.btnHolidayCancel.fnSoftButton = True
        Me.btnHolidayCancel.Location = New System.Drawing.Point(224, 8)
        Me.btnHolidayCancel.Name = "btnHolidayCancel"
        Me.btnHolidayCancel.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.rbCustom
        Me.btnHolidayCancel.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnHolidayCancel.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnHolidayCancel.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnHolidayCancel.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnHolidayCancel.SetFocusMark = True
        Me.btnHolidayCancel.SetImageXGap = 0
        Me.btnHolidayCancel.SetImageYGap = 0
        Me.btnHolidayCancel.SetLeftRounding = True
        Me.btnHolidayCancel.SetOnOff = True
        Me.btnHolidayCancel.SetRightRounding = True
        Me.btnHolidayCancel.SetSubTextMode = False
        Me.btnHolidayCancel.SetXGap = 0
        Me.btnHolidayCancel.SetYGap = 0
        Me.btnHolidayCancel.Size = New System.Drawing.Size(72, 32)
        Me.btnHolidayCancel.TabIndex = 12
        Me.btnHolidayCancel.Text = "취소"
        '
        'btnHolidayModify
        '
        Me.btnHolidayModify.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Modify
        Me.btnHolidayModify.fnHelpButton = False
        Me.btnHolidayModify.fnRightPadding = 0
        Me.btnHolidayModify.fnSoftButton = True
        Me.btnHolidayModify.Location = New System.Drawing.Point(144, 8)
        Me.btnHolidayModify.Name = "btnHolidayModify"
        Me.btnHolidayModify.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.rbCustom
        Me.btnHolidayModify.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnHolidayModify.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnHolidayModify.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnHolidayModify.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnHolidayModify.SetFocusMark = True
        Me.btnHolidayModify.SetImageXGap = 0
        Me.btnHolidayModify.SetImageYGap = 0
        Me.btnHolidayModify.SetLeftRounding = True
        Me.btnHolidayModify.SetOnOff = True
        Me.btnHolidayModify.SetRightRounding = True
        Me.btnHolidayModify.SetSubTextMode = False
        Me.btnHolidayModify.SetXGap = 0
        Me.btnHolidayModify.SetYGap = 0
        Me.btnHolidayModify.Size = New System.Drawing.Size(72, 32)
        Me.btnHolidayModify.TabIndex = 11
        Me.btnHolidayModify.Text = "수정"
        '
        'btnHolidayReq
        '
        Me.btnHolidayReq.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Modify
        Me.btnHolidayReq.fnHelpButton = False
        Me.btnHolidayReq.fnRightPadding = 0
        Me.btnHolidayReq.fnSoftButton = True
        Me.btnHolidayReq.Location = New System.Drawing.Point(64, 8)
        Me.btnHolidayReq.Name = "btnHolidayReq"
        Me.btnHolidayReq.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.rbCustom
        Me.btnHolidayReq.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnHolidayReq.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnHolidayReq.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnHolidayReq.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnHolidayReq.SetFocusMark = True
        Me.btnHolidayReq.SetImageXGap = 0
        Me.btnHolidayReq.SetImageYGap = 0
        Me.btnHolidayReq.SetLeftRounding = True
        Me.btnHolidayReq.SetOnOff = True
        Me.btnHolidayReq.SetRightRounding = True
        Me.btnHolidayReq.SetSubTextMode = False
        Me.btnHolidayReq.SetXGap = 0
        Me.btnHolidayReq.SetYGap = 0
        Me.btnHolidayReq.Size = New System.Drawing.Size(72, 32)
        Me.btnHolidayReq.TabIndex = 10
        Me.btnHolidayReq.Text = "휴가 신청"
        '
        'Label26
        '
        Me.Label26.Image = CType(resources.GetObject("Label26.Image"), System.Drawing.Image)
        Me.Label26.Location = New System.Drawing.Point(304, 8)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(8, 32)
        Me.Label26.TabIndex = 1
        '
        'btnStaffHolidayRefresh
        '
        Me.btnStaffHolidayRefresh.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Refresh
        Me.btnStaffHolidayRefresh.fnHelpButton = False
        Me.btnStaffHolidayRefresh.fnRightPadding = 0
        Me.btnStaffHolidayRefresh.fnSoftButton = True
        Me.btnStaffHolidayRefresh.Image = My.Resources.Resources.arrow_refresh
        Me.btnStaffHolidayRefresh.Location = New System.Drawing.Point(8, 8)
        Me.btnStaffHolidayRefresh.Name = "btnStaffHolidayRefresh"
        Me.btnStaffHolidayRefresh.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.rbCustom
        Me.btnStaffHolidayRefresh.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnStaffHolidayRefresh.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnStaffHolidayRefresh.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnStaffHolidayRefresh.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnStaffHolidayRefresh.SetFocusMark = True
        Me.btnStaffHolidayRefresh.SetImageXGap = 0
        Me.btnStaffHolidayRefresh.SetImageYGap = 0
        Me.btnStaffHolidayRefresh.SetLeftRounding = True
        Me.btnStaffHolidayRefresh.SetOnOff = True
        Me.btnStaffHolidayRefresh.SetRightRounding = True
        Me.btnStaffHolidayRefresh.SetSubTextMode = False
        Me.btnStaffHolidayRefresh.SetXGap = 0
        Me.btnStaffHolidayRefresh.SetYGap = 0
        Me.btnStaffHolidayRefresh.Size = New System.Drawing.Size(32, 32)
        Me.btnStaffHolidayRefresh.TabIndex = 0
        Me.btnStaffHolidayRefresh.Text = " "
        '
        'btnStaffHolidayExccel
        '
        Me.btnStaffHolidayExccel.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Excel
        Me.btnStaffHolidayExccel.fnHelpButton = False
        Me.btnStaffHolidayExccel.fnRightPadding = 0
        Me.btnStaffHolidayExccel.fnSoftButton = True
        Me.btnStaffHolidayExccel.Location = New System.Drawing.Point(320, 8)
        Me.btnStaffHolidayExccel.Name = "btnStaffHolidayExccel"
        Me.btnStaffHolidayExccel.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.rbCustom
        Me.btnStaffHolidayExccel.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnStaffHolidayExccel.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnStaffHolidayExccel.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnStaffHolidayExccel.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnStaffHolidayExccel.SetFocusMark = True
        Me.btnStaffHolidayExccel.SetImageXGap = 0
        Me.btnStaffHolidayExccel.SetImageYGap = 0
        Me.btnStaffHolidayExccel.SetLeftRounding = True
        Me.btnStaffHolidayExccel.SetOnOff = True
        Me.btnStaffHolidayExccel.SetRightRounding = True
        Me.btnStaffHolidayExccel.SetSubTextMode = False
        Me.btnStaffHolidayExccel.SetXGap = 0
        Me.btnStaffHolidayExccel.SetYGap = 0
        Me.btnStaffHolidayExccel.Size = New System.Drawing.Size(72, 32)
        Me.btnStaffHolidayExccel.TabIndex = 8
        Me.btnStaffHolidayExccel.Text = "엑셀"
        '
        'tabStaffPay
        '
        Me.tabStaffPay.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.tabStaffPay.Controls.Add(Me.RiverPanel9)
        Me.tabStaffPay.Location = New System.Drawing.Point(4, 34)
        Me.tabStaffPay.Margin = New System.Windows.Forms.Padding(0)
        Me.tabStaffPay.Name = "tabStaffPay"
        Me.tabStaffPay.Padding = New System.Windows.Forms.Padding(5, 7, 7, 6)
        Me.tabStaffPay.Size = New System.Drawing.Size(1196, 565)
        Me.tabStaffPay.TabIndex = 10
        Me.tabStaffPay.Text = "내 급여"
        '
        'RiverPanel9
        '
        Me.RiverPanel9.Controls.Add(Me.lvStaffPay)
        Me.RiverPanel9.Controls.Add(Me.Panel13)
        Me.RiverPanel9.Controls.Add(Me.Panel16)
        Me.RiverPanel9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RiverPanel9.fnSetDiameter = 0
        Me.RiverPanel9.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.RiverPanel9.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.RiverPanel9.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.RiverPanel9.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.RiverPanel9.Location = New System.Drawing.Point(5, 7)
        Me.RiverPanel9.Name = "RiverPanel9"
        Me.RiverPanel9.Padding = New System.Windows.Forms.Padding(1)
        Me.RiverPanel9.Size = New System.Drawing.Size(1184, 552)
        Me.RiverPanel9.TabIndex = 1
        '
        'lvStaffPay
        '
        Me.lvStaffPay.AllowColumnReorder = True
        Me.lvStaffPay.AutoNoResult = False
        Me.lvStaffPay.AutoSort = True
        Me.lvStaffPay.AutoSortEndUpdate = True
        Me.lvStaffPay.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lvStaffPay.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader37, Me.ColumnHeader38, Me.ColumnHeader39, Me.ColumnHeader40, Me.ColumnHeader41, Me.ColumnHeader42})
        Me.lvStaffPay.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lvStaffPay.fnSetColumnSizeSaveTF = True
        Me.lvStaffPay.fnSetCopyTF = True
        Me.lvStaffPay.fnSetDelTF = True
        Me.lvStaffPay.fnUseFilterTF = False
        Me.lvStaffPay.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lvStaffPay.FullRowSelect = True
        Me.lvStaffPay.GridLines = True
        Me.lvStaffPay.HideSelection = False
        Me.lvStaffPay.Location = New System.Drawing.Point(1, 89)
        Me.lvStaffPay.MultiSelect = False
        Me.lvStaffPay.Name = "lvStaffPay"
        Me.lvStaffPay.Size = New System.Drawing.Size(1182, 462)
        Me.lvStaffPay.TabIndex = 2
        Me.lvStaffPay.UseCompatibleStateImageBehavior = False
        Me.lvStaffPay.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader37
        '
        Me.ColumnHeader37.Text = "지급일자"
        Me.ColumnHeader37.Width = 100
        '
        'ColumnHeader38
        '
        Me.ColumnHeader38.Text = "월분"
        Me.ColumnHeader38.Width = 100
        '
        'ColumnHeader39
        '
        Me.ColumnHeader39.Text = "기본급"
        Me.ColumnHeader39.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader39.Width = 100
        '
        'ColumnHeader40
        '
        Me.ColumnHeader40.Text = "지급합계"
        Me.ColumnHeader40.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader40.Width = 100
        '
        'ColumnHeader41
        '
        Me.ColumnHeader41.Text = "공제합계"
        Me.ColumnHeader41.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader41.Width = 100
        '
        'ColumnHeader42
        '
        Me.ColumnHeader42.Text = "차인지급액"
        Me.ColumnHeader42.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader42.Width = 100
        '
        'Panel13
        '
        Me.Panel13.BackColor = System.Drawing.Color.White
        Me.Panel13.BackgroundImage = My.Resources.Resources.tab_search
        Me.Panel13.Controls.Add(Me.dtpStaffPay)
        Me.Panel13.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel13.Location = New System.Drawing.Point(1, 49)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(1182, 40)
        Me.Panel13.TabIndex = 1
        '
        'dtpStaffPay
        '
        Me.dtpStaffPay.BackColor = System.Drawing.Color.White
        Me.dtpStaffPay.fnSetFastDateView = True
        Me.dtpStaffPay.fnSetViewMode = RiverControl.rcDateTermSearch.ViewMode.vwYear
        Me.dtpStaffPay.Location = New System.Drawing.Point(8, 8)
        Me.dtpStaffPay.Name = "dtpStaffPay"
        Me.dtpStaffPay.Size = New System.Drawing.Size(304, 25)
        Me.dtpStaffPay.TabIndex = 5
        '
        'Panel16
        '
        Me.Panel16.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel16.BackgroundImage = My.Resources.Resources.back_buttons
        Me.Panel16.Controls.Add(Me.Label23)
        Me.Panel16.Controls.Add(Me.btnStaffPayDetail)
        Me.Panel16.Controls.Add(Me.Label22)
        Me.Panel16.Controls.Add(Me.btnStaffPayRefresh)
        Me.Panel16.Controls.Add(Me.btnStaffPayExcel)
        Me.Panel16.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel16.Location = New System.Drawing.Point(1, 1)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(1182, 48)
        Me.Panel16.TabIndex = 0
        '
        'Label23
        '
        Me.Label23.Image = CType(resources.GetObject("Label23.Image"), System.Drawing.Image)
        Me.Label23.Location = New System.Drawing.Point(144, 8)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(8, 32)
        Me.Label23.TabIndex = 14
        '
        'btnStaffPayDetail
        '
        Me.btnStaffPayDetail.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Modify
        Me.btnStaffPayDetail.fnHelpButton = False
        Me.btnStaffPayDetail.fnRightPadding = 0
        Me.btnStaffPayDetail.fnSoftButton = True
        Me.btnStaffPayDetail.Location = New System.Drawing.Point(64, 8)
        Me.btnStaffPayDetail.Name = "btnStaffPayDetail"
        Me.btnStaffPayDetail.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.rbCustom
        Me.btnStaffPayDetail.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnStaffPayDetail.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnStaffPayDetail.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnStaffPayDetail.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnStaffPayDetail.SetFocusMark = True
        Me.btnStaffPayDetail.SetImageXGap = 0
        Me.btnStaffPayDetail.SetImageYGap = 0
        Me.btnStaffPayDetail.SetLeftRounding = True
        Me.btnStaffPayDetail.SetOnOff = True
        Me.btnStaffPayDetail.SetRightRounding = True
        Me.btnStaffPayDetail.SetSubTextMode = False
        Me.btnStaffPayDetail.SetXGap = 0
        Me.btnStaffPayDetail.SetYGap = 0
        Me.btnStaffPayDetail.Size = New System.Drawing.Size(72, 32)
        Me.btnStaffPayDetail.TabIndex = 13
        Me.btnStaffPayDetail.Text = "자세히"
        '
        'Label22
        '
        Me.Label22.Image = CType(resources.GetObject("Label22.Image"), System.Drawing.Image)
        Me.Label22.Location = New System.Drawing.Point(48, 8)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(8, 32)
        Me.Label22.TabIndex = 1
        '
        'btnStaffPayRefresh
        '
        Me.btnStaffPayRefresh.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Refresh
        Me.btnStaffPayRefresh.fnHelpButton = False
        Me.btnStaffPayRefresh.fnRightPadding = 0
        Me.btnStaffPayRefresh.fnSoftButton = True
        Me.btnStaffPayRefresh.Image = My.Resources.Resources.arrow_refresh
        Me.btnStaffPayRefresh.Location = New System.Drawing.Point(8, 8)
        Me.btnStaffPayRefresh.Name = "btnStaffPayRefresh"
        Me.btnStaffPayRefresh.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.rbCustom
        Me.btnStaffPayRefresh.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnStaffPayRefresh.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnStaffPayRefresh.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnStaffPayRefresh.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnStaffPayRefresh.SetFocusMark = True
        Me.btnStaffPayRefresh.SetImageXGap = 0
        Me.btnStaffPayRefresh.SetImageYGap = 0
        Me.btnStaffPayRefresh.SetLeftRounding = True
    End Sub

End Class
