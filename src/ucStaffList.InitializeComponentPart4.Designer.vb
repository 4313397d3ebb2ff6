Partial Class ucStaffList
    Inherits RenriLia.uc00UserControl

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucStaffList))
        Me.btnMemberFileModify.SetImageXGap = 0
        Me.btnMemberFileModify.SetImageYGap = 0
        Me.btnMemberFileModify.SetLeftRounding = True
        Me.btnMemberFileModify.SetOnOff = True
        Me.btnMemberFileModify.SetRightRounding = True
        Me.btnMemberFileModify.SetSubTextMode = False
        Me.btnMemberFileModify.SetXGap = 0
        Me.btnMemberFileModify.SetYGap = 0
        Me.btnMemberFileModify.Size = New System.Drawing.Size(80, 24)
        Me.btnMemberFileModify.TabIndex = 3
        Me.btnMemberFileModify.Text = "수정"
        Me.btnMemberFileModify.UseVisualStyleBackColor = False
        '
        'btnMemberFileRemove
        '
        Me.btnMemberFileRemove.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnMemberFileRemove.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnMemberFileRemove.ForeColor = System.Drawing.Color.Black
        Me.btnMemberFileRemove.Location = New System.Drawing.Point(996, 8)
        Me.btnMemberFileRemove.Name = "btnMemberFileRemove"
        Me.btnMemberFileRemove.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.btn_black
        Me.btnMemberFileRemove.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMemberFileRemove.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMemberFileRemove.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMemberFileRemove.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMemberFileRemove.SetFocusMark = True
        Me.btnMemberFileRemove.SetImageXGap = 0
        Me.btnMemberFileRemove.SetImageYGap = 0
        Me.btnMemberFileRemove.SetLeftRounding = True
        Me.btnMemberFileRemove.SetOnOff = True
        Me.btnMemberFileRemove.SetRightRounding = True
        Me.btnMemberFileRemove.SetSubTextMode = False
        Me.btnMemberFileRemove.SetXGap = 0
        Me.btnMemberFileRemove.SetYGap = 0
        Me.btnMemberFileRemove.Size = New System.Drawing.Size(80, 24)
        Me.btnMemberFileRemove.TabIndex = 5
        Me.btnMemberFileRemove.Text = "삭제"
        Me.btnMemberFileRemove.UseVisualStyleBackColor = False
        '
        'tabWorkLog
        '
        Me.tabWorkLog.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.tabWorkLog.Controls.Add(Me.RiverPanel6)
        Me.tabWorkLog.Location = New System.Drawing.Point(4, 34)
        Me.tabWorkLog.Margin = New System.Windows.Forms.Padding(0)
        Me.tabWorkLog.Name = "tabWorkLog"
        Me.tabWorkLog.Padding = New System.Windows.Forms.Padding(5, 7, 7, 6)
        Me.tabWorkLog.Size = New System.Drawing.Size(1178, 325)
        Me.tabWorkLog.TabIndex = 14
        Me.tabWorkLog.Text = "작업현황"
        '
        'RiverPanel6
        '
        Me.RiverPanel6.Controls.Add(Me.lvWorkLog)
        Me.RiverPanel6.Controls.Add(Me.Panel5)
        Me.RiverPanel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RiverPanel6.fnSetDiameter = 0
        Me.RiverPanel6.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.RiverPanel6.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.RiverPanel6.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.RiverPanel6.Location = New System.Drawing.Point(5, 7)
        Me.RiverPanel6.Name = "RiverPanel6"
        Me.RiverPanel6.Padding = New System.Windows.Forms.Padding(1)
        Me.RiverPanel6.Size = New System.Drawing.Size(1166, 312)
        Me.RiverPanel6.TabIndex = 44
        '
        'lvWorkLog
        '
        Me.lvWorkLog.AllowColumnReorder = True
        Me.lvWorkLog.AutoNoResult = False
        Me.lvWorkLog.AutoSort = True
        Me.lvWorkLog.AutoSortEndUpdate = True
        Me.lvWorkLog.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lvWorkLog.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader47, Me.ColumnHeader48, Me.ColumnHeader49, Me.ColumnHeader52, Me.ColumnHeader53, Me.ColumnHeader54})
        Me.lvWorkLog.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lvWorkLog.fnSetColumnSizeSaveTF = True
        Me.lvWorkLog.fnSetCopyTF = True
        Me.lvWorkLog.fnSetDelTF = True
        Me.lvWorkLog.fnUseFilterTF = False
        Me.lvWorkLog.FullRowSelect = True
        Me.lvWorkLog.GridLines = True
        Me.lvWorkLog.HideSelection = False
        Me.lvWorkLog.Location = New System.Drawing.Point(1, 41)
        Me.lvWorkLog.MultiSelect = False
        Me.lvWorkLog.Name = "lvWorkLog"
        Me.lvWorkLog.Size = New System.Drawing.Size(1164, 270)
        Me.lvWorkLog.TabIndex = 9
        Me.lvWorkLog.UseCompatibleStateImageBehavior = False
        Me.lvWorkLog.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader47
        '
        Me.ColumnHeader47.Text = "일자"
        Me.ColumnHeader47.Width = 100
        '
        'ColumnHeader48
        '
        Me.ColumnHeader48.Text = "시간"
        Me.ColumnHeader48.Width = 80
        '
        'ColumnHeader49
        '
        Me.ColumnHeader49.Text = "구분"
        Me.ColumnHeader49.Width = 80
        '
        'ColumnHeader52
        '
        Me.ColumnHeader52.Text = "내용"
        Me.ColumnHeader52.Width = 400
        '
        'ColumnHeader53
        '
        Me.ColumnHeader53.Text = "대상 회원"
        Me.ColumnHeader53.Width = 100
        '
        'ColumnHeader54
        '
        Me.ColumnHeader54.Text = "플랫폼"
        Me.ColumnHeader54.Width = 80
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel5.Controls.Add(Me.btnWorkLogKeyword)
        Me.Panel5.Controls.Add(Me.txtWorkLogKeyword)
        Me.Panel5.Controls.Add(Me.btnWorkLogPrint)
        Me.Panel5.Controls.Add(Me.btnWorkLogExcel)
        Me.Panel5.Controls.Add(Me.dtpWorkDate)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel5.Location = New System.Drawing.Point(1, 1)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(1164, 40)
        Me.Panel5.TabIndex = 0
        '
        'btnWorkLogKeyword
        '
        Me.btnWorkLogKeyword.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnWorkLogKeyword.ForeColor = System.Drawing.Color.Black
        Me.btnWorkLogKeyword.Location = New System.Drawing.Point(448, 8)
        Me.btnWorkLogKeyword.Name = "btnWorkLogKeyword"
        Me.btnWorkLogKeyword.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.btn_black
        Me.btnWorkLogKeyword.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnWorkLogKeyword.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnWorkLogKeyword.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnWorkLogKeyword.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnWorkLogKeyword.SetFocusMark = True
        Me.btnWorkLogKeyword.SetImageXGap = 0
        Me.btnWorkLogKeyword.SetImageYGap = 0
        Me.btnWorkLogKeyword.SetLeftRounding = True
        Me.btnWorkLogKeyword.SetOnOff = True
        Me.btnWorkLogKeyword.SetRightRounding = True
        Me.btnWorkLogKeyword.SetSubTextMode = False
        Me.btnWorkLogKeyword.SetXGap = 0
        Me.btnWorkLogKeyword.SetYGap = 0
        Me.btnWorkLogKeyword.Size = New System.Drawing.Size(48, 24)
        Me.btnWorkLogKeyword.TabIndex = 36
        Me.btnWorkLogKeyword.Text = "검색"
        Me.btnWorkLogKeyword.UseVisualStyleBackColor = False
        '
        'txtWorkLogKeyword
        '
        Me.txtWorkLogKeyword.BackColor = System.Drawing.Color.White
        Me.txtWorkLogKeyword.ForeColor = System.Drawing.Color.Black
        Me.txtWorkLogKeyword.Location = New System.Drawing.Point(312, 9)
        Me.txtWorkLogKeyword.MaxLength = 20
        Me.txtWorkLogKeyword.Name = "txtWorkLogKeyword"
        Me.txtWorkLogKeyword.SetBackColor = System.Drawing.Color.White
        Me.txtWorkLogKeyword.SetBackColorChange = True
        Me.txtWorkLogKeyword.SetEnterToTabTF = False
        Me.txtWorkLogKeyword.SetForeColor = System.Drawing.Color.Black
        Me.txtWorkLogKeyword.SetInputAutoComma = False
        Me.txtWorkLogKeyword.SetInputDecimalPoint = False
        Me.txtWorkLogKeyword.SetInputMinus = False
        Me.txtWorkLogKeyword.SetInputNumber = False
        Me.txtWorkLogKeyword.SetInputPlus = False
        Me.txtWorkLogKeyword.Size = New System.Drawing.Size(128, 23)
        Me.txtWorkLogKeyword.TabIndex = 35
        Me.txtWorkLogKeyword.TextDefault = "검색어"
        '
        'btnWorkLogPrint
        '
        Me.btnWorkLogPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnWorkLogPrint.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnWorkLogPrint.ForeColor = System.Drawing.Color.Black
        Me.btnWorkLogPrint.Image = My.Resources.Resources.printer
        Me.btnWorkLogPrint.Location = New System.Drawing.Point(1124, 8)
        Me.btnWorkLogPrint.Name = "btnWorkLogPrint"
        Me.btnWorkLogPrint.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.btn_black
        Me.btnWorkLogPrint.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnWorkLogPrint.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnWorkLogPrint.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnWorkLogPrint.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnWorkLogPrint.SetFocusMark = True
        Me.btnWorkLogPrint.SetImageXGap = 0
        Me.btnWorkLogPrint.SetImageYGap = 0
        Me.btnWorkLogPrint.SetLeftRounding = True
        Me.btnWorkLogPrint.SetOnOff = True
        Me.btnWorkLogPrint.SetRightRounding = True
        Me.btnWorkLogPrint.SetSubTextMode = False
        Me.btnWorkLogPrint.SetXGap = 0
        Me.btnWorkLogPrint.SetYGap = 0
        Me.btnWorkLogPrint.Size = New System.Drawing.Size(32, 24)
        Me.btnWorkLogPrint.TabIndex = 7
        Me.btnWorkLogPrint.Text = " "
        Me.btnWorkLogPrint.UseVisualStyleBackColor = False
        '
        'btnWorkLogExcel
        '
        Me.btnWorkLogExcel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnWorkLogExcel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnWorkLogExcel.ForeColor = System.Drawing.Color.Black
        Me.btnWorkLogExcel.Image = My.Resources.Resources.excel
        Me.btnWorkLogExcel.Location = New System.Drawing.Point(1084, 8)
        Me.btnWorkLogExcel.Name = "btnWorkLogExcel"
        Me.btnWorkLogExcel.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.btn_black
        Me.btnWorkLogExcel.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnWorkLogExcel.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnWorkLogExcel.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnWorkLogExcel.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnWorkLogExcel.SetFocusMark = True
        Me.btnWorkLogExcel.SetImageXGap = 0
        Me.btnWorkLogExcel.SetImageYGap = 0
        Me.btnWorkLogExcel.SetLeftRounding = True
        Me.btnWorkLogExcel.SetOnOff = True
        Me.btnWorkLogExcel.SetRightRounding = True
        Me.btnWorkLogExcel.SetSubTextMode = False
        Me.btnWorkLogExcel.SetXGap = 0
        Me.btnWorkLogExcel.SetYGap = 0
        Me.btnWorkLogExcel.Size = New System.Drawing.Size(32, 24)
        Me.btnWorkLogExcel.TabIndex = 6
        Me.btnWorkLogExcel.Text = " "
        Me.btnWorkLogExcel.UseVisualStyleBackColor = False
        '
        'dtpWorkDate
        '
        Me.dtpWorkDate.BackColor = System.Drawing.Color.WhiteSmoke
        Me.dtpWorkDate.fnSetFastDateView = True
        Me.dtpWorkDate.fnSetViewMode = RiverControl.rcDateTermSearch.ViewMode.TOP
        Me.dtpWorkDate.Location = New System.Drawing.Point(8, 8)
        Me.dtpWorkDate.Name = "dtpWorkDate"
        Me.dtpWorkDate.Size = New System.Drawing.Size(424, 25)
        Me.dtpWorkDate.TabIndex = 37
        '
        'imgAttend
        '
        Me.imgAttend.ImageStream = CType(resources.GetObject("imgAttend.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgAttend.TransparentColor = System.Drawing.Color.Transparent
        Me.imgAttend.Images.SetKeyName(0, "default_9right.png")
        Me.imgAttend.Images.SetKeyName(1, "default_8left.png")
        '
        'BackgroundWorkerList
        '
        Me.BackgroundWorkerList.WorkerSupportsCancellation = True
        '
        'pnlSearchOption
        '
        Me.pnlSearchOption.BackColor = System.Drawing.Color.White
        Me.pnlSearchOption.BackgroundImage = My.Resources.Resources.tab_search
        Me.pnlSearchOption.Controls.Add(Me.cboLoginAbleDiv)
        Me.pnlSearchOption.Controls.Add(Me.txtSearchKeywordName)
        Me.pnlSearchOption.Controls.Add(Me.cboStaffStatus)
        Me.pnlSearchOption.Controls.Add(Me.cboLoginGroupKey)
        Me.pnlSearchOption.Controls.Add(Me.btnKeywordSearch)
        Me.pnlSearchOption.Controls.Add(Me.cboWorkTypeKey)
        Me.pnlSearchOption.Controls.Add(Me.txtSearchKeywordAll)
        Me.pnlSearchOption.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlSearchOption.Location = New System.Drawing.Point(0, 48)
        Me.pnlSearchOption.Name = "pnlSearchOption"
        Me.pnlSearchOption.Size = New System.Drawing.Size(1639, 40)
        Me.pnlSearchOption.TabIndex = 2
        '
        'cboLoginAbleDiv
        '
        Me.cboLoginAbleDiv.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboLoginAbleDiv.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboLoginAbleDiv.fnSetDefaultTextColor = True
        Me.cboLoginAbleDiv.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboLoginAbleDiv.ItemHeight = 19
        Me.cboLoginAbleDiv.Location = New System.Drawing.Point(8, 8)
        Me.cboLoginAbleDiv.Name = "cboLoginAbleDiv"
        Me.cboLoginAbleDiv.Size = New System.Drawing.Size(120, 25)
        Me.cboLoginAbleDiv.TabIndex = 10
        '
        'txtSearchKeywordName
        '
        Me.txtSearchKeywordName.BackColor = System.Drawing.Color.White
        Me.txtSearchKeywordName.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtSearchKeywordName.ForeColor = System.Drawing.Color.Black
        Me.txtSearchKeywordName.Location = New System.Drawing.Point(520, 8)
        Me.txtSearchKeywordName.MaxLength = 40
        Me.txtSearchKeywordName.Name = "txtSearchKeywordName"
        Me.txtSearchKeywordName.SetBackColor = System.Drawing.Color.White
        Me.txtSearchKeywordName.SetBackColorChange = True
        Me.txtSearchKeywordName.SetEnterToTabTF = False
        Me.txtSearchKeywordName.SetForeColor = System.Drawing.Color.Black
        Me.txtSearchKeywordName.SetInputAutoComma = False
        Me.txtSearchKeywordName.SetInputDecimalPoint = False
        Me.txtSearchKeywordName.SetInputMinus = False
        Me.txtSearchKeywordName.SetInputNumber = False
        Me.txtSearchKeywordName.SetInputPlus = False
        Me.txtSearchKeywordName.Size = New System.Drawing.Size(120, 25)
        Me.txtSearchKeywordName.TabIndex = 9
        Me.txtSearchKeywordName.TextDefault = "이름 검색"
        '
        'cboStaffStatus
        '
        Me.cboStaffStatus.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboStaffStatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboStaffStatus.fnSetDefaultTextColor = True
        Me.cboStaffStatus.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboStaffStatus.ItemHeight = 19
        Me.cboStaffStatus.Location = New System.Drawing.Point(136, 8)
        Me.cboStaffStatus.Name = "cboStaffStatus"
        Me.cboStaffStatus.Size = New System.Drawing.Size(120, 25)
        Me.cboStaffStatus.TabIndex = 0
        '
        'cboLoginGroupKey
        '
        Me.cboLoginGroupKey.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboLoginGroupKey.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboLoginGroupKey.DropDownWidth = 248
        Me.cboLoginGroupKey.fnSetDefaultTextColor = True
        Me.cboLoginGroupKey.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboLoginGroupKey.ItemHeight = 19
        Me.cboLoginGroupKey.Location = New System.Drawing.Point(264, 8)
        Me.cboLoginGroupKey.Name = "cboLoginGroupKey"
        Me.cboLoginGroupKey.Size = New System.Drawing.Size(120, 25)
        Me.cboLoginGroupKey.TabIndex = 1
        '
        'btnKeywordSearch
        '
        Me.btnKeywordSearch.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnKeywordSearch.ForeColor = System.Drawing.Color.Black
        Me.btnKeywordSearch.Image = My.Resources.Resources.magnifier
        Me.btnKeywordSearch.Location = New System.Drawing.Point(776, 8)
        Me.btnKeywordSearch.Name = "btnKeywordSearch"
        Me.btnKeywordSearch.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.btn_black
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
        'cboWorkTypeKey
        '
        Me.cboWorkTypeKey.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboWorkTypeKey.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboWorkTypeKey.fnSetDefaultTextColor = True
        Me.cboWorkTypeKey.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboWorkTypeKey.ItemHeight = 19
        Me.cboWorkTypeKey.Location = New System.Drawing.Point(392, 8)
        Me.cboWorkTypeKey.Name = "cboWorkTypeKey"
        Me.cboWorkTypeKey.Size = New System.Drawing.Size(120, 25)
        Me.cboWorkTypeKey.TabIndex = 2
        '
        'txtSearchKeywordAll
        '
        Me.txtSearchKeywordAll.BackColor = System.Drawing.Color.White
        Me.txtSearchKeywordAll.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtSearchKeywordAll.ForeColor = System.Drawing.Color.Black
        Me.txtSearchKeywordAll.Location = New System.Drawing.Point(648, 8)
        Me.txtSearchKeywordAll.MaxLength = 40
        Me.txtSearchKeywordAll.Name = "txtSearchKeywordAll"
        Me.txtSearchKeywordAll.SetBackColor = System.Drawing.Color.White
        Me.txtSearchKeywordAll.SetBackColorChange = True
        Me.txtSearchKeywordAll.SetEnterToTabTF = False
        Me.txtSearchKeywordAll.SetForeColor = System.Drawing.Color.Black
        Me.txtSearchKeywordAll.SetInputAutoComma = False
        Me.txtSearchKeywordAll.SetInputDecimalPoint = False
        Me.txtSearchKeywordAll.SetInputMinus = False
        Me.txtSearchKeywordAll.SetInputNumber = False
        Me.txtSearchKeywordAll.SetInputPlus = False
        Me.txtSearchKeywordAll.Size = New System.Drawing.Size(120, 25)
        Me.txtSearchKeywordAll.TabIndex = 7
        Me.txtSearchKeywordAll.TextDefault = "통합 검색"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel1.BackgroundImage = My.Resources.Resources.back_buttons
        Me.Panel1.Controls.Add(Me.btnStaffPrint)
        Me.Panel1.Controls.Add(Me.btnStaffExcel)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.btnGiftSend)
        Me.Panel1.Controls.Add(Me.btnStaffPayAdd)
        Me.Panel1.Controls.Add(Me.lblLine3)
        Me.Panel1.Controls.Add(Me.btnStaffMemberGroupPermit)
        Me.Panel1.Controls.Add(Me.btnStaffSalary)
        Me.Panel1.Controls.Add(Me.btnStaffAttendRule)
        Me.Panel1.Controls.Add(Me.btnStaffHoliday)
        Me.Panel1.Controls.Add(Me.btnStaffAttend)
        Me.Panel1.Controls.Add(Me.lblLine2)
        Me.Panel1.Controls.Add(Me.btnStaffRemove)
        Me.Panel1.Controls.Add(Me.btnStaffModify)
        Me.Panel1.Controls.Add(Me.btnStaffAdd)
        Me.Panel1.Controls.Add(Me.lblLine1)
        Me.Panel1.Controls.Add(Me.btnRefresh)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Padding = New System.Windows.Forms.Padding(8)
        Me.Panel1.Size = New System.Drawing.Size(1639, 48)
        Me.Panel1.TabIndex = 1
        '
        'btnStaffPrint
        '
        Me.btnStaffPrint.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnStaffPrint.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnStaffPrint.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Right
        Me.btnStaffPrint.fnHelpButton = False
        Me.btnStaffPrint.fnRightPadding = 8
        Me.btnStaffPrint.fnSoftButton = True
        Me.btnStaffPrint.Location = New System.Drawing.Point(992, 8)
        Me.btnStaffPrint.Name = "btnStaffPrint"
        Me.btnStaffPrint.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.btn_default
        Me.btnStaffPrint.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnStaffPrint.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnStaffPrint.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnStaffPrint.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnStaffPrint.SetFocusMark = True
        Me.btnStaffPrint.SetImageXGap = 0
        Me.btnStaffPrint.SetImageYGap = 0
        Me.btnStaffPrint.SetLeftRounding = True
        Me.btnStaffPrint.SetOnOff = True
        Me.btnStaffPrint.SetRightRounding = True
        Me.btnStaffPrint.SetSubTextMode = False
        Me.btnStaffPrint.SetXGap = 0
        Me.btnStaffPrint.SetYGap = 0
        Me.btnStaffPrint.Size = New System.Drawing.Size(80, 32)
        Me.btnStaffPrint.TabIndex = 27
        Me.btnStaffPrint.Text = "출력"
        Me.btnStaffPrint.UseVisualStyleBackColor = False
        '
        'btnStaffExcel
        '
        Me.btnStaffExcel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnStaffExcel.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnStaffExcel.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Right
        Me.btnStaffExcel.fnHelpButton = False
        Me.btnStaffExcel.fnRightPadding = 8
        Me.btnStaffExcel.fnSoftButton = True
        Me.btnStaffExcel.Location = New System.Drawing.Point(912, 8)
        Me.btnStaffExcel.Name = "btnStaffExcel"
        Me.btnStaffExcel.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.btn_default
        Me.btnStaffExcel.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnStaffExcel.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnStaffExcel.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnStaffExcel.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnStaffExcel.SetFocusMark = True
        Me.btnStaffExcel.SetImageXGap = 0
        Me.btnStaffExcel.SetImageYGap = 0
        Me.btnStaffExcel.SetLeftRounding = True
        Me.btnStaffExcel.SetOnOff = True
        Me.btnStaffExcel.SetRightRounding = True
        Me.btnStaffExcel.SetSubTextMode = False
        Me.btnStaffExcel.SetXGap = 0
        Me.btnStaffExcel.SetYGap = 0
        Me.btnStaffExcel.Size = New System.Drawing.Size(80, 32)
        Me.btnStaffExcel.TabIndex = 26
        Me.btnStaffExcel.Text = "엑셀"
        Me.btnStaffExcel.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label2.Image = CType(resources.GetObject("Label2.Image"), System.Drawing.Image)
        Me.Label2.Location = New System.Drawing.Point(896, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Padding = New System.Windows.Forms.Padding(0, 0, 8, 0)
        Me.Label2.Size = New System.Drawing.Size(16, 32)
        Me.Label2.TabIndex = 28
        '
        'btnGiftSend
        '
        Me.btnGiftSend.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnGiftSend.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Right
        Me.btnGiftSend.fnHelpButton = False
        Me.btnGiftSend.fnRightPadding = 8
        Me.btnGiftSend.fnSoftButton = True
        Me.btnGiftSend.Location = New System.Drawing.Point(816, 8)
        Me.btnGiftSend.Name = "btnGiftSend"
        Me.btnGiftSend.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.btn_default
        Me.btnGiftSend.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnGiftSend.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnGiftSend.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnGiftSend.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnGiftSend.SetFocusMark = True
        Me.btnGiftSend.SetImageXGap = 0
        Me.btnGiftSend.SetImageYGap = 0
        Me.btnGiftSend.SetLeftRounding = True
        Me.btnGiftSend.SetOnOff = True
        Me.btnGiftSend.SetRightRounding = True
        Me.btnGiftSend.SetSubTextMode = False
        Me.btnGiftSend.SetXGap = 0
        Me.btnGiftSend.SetYGap = 0
        Me.btnGiftSend.Size = New System.Drawing.Size(80, 32)
        Me.btnGiftSend.TabIndex = 30
        Me.btnGiftSend.Text = "선물"
        '
        'btnStaffPayAdd
        '
        Me.btnStaffPayAdd.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnStaffPayAdd.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Right
        Me.btnStaffPayAdd.fnHelpButton = False
        Me.btnStaffPayAdd.fnRightPadding = 8
        Me.btnStaffPayAdd.fnSoftButton = True
        Me.btnStaffPayAdd.Location = New System.Drawing.Point(736, 8)
        Me.btnStaffPayAdd.Name = "btnStaffPayAdd"
        Me.btnStaffPayAdd.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.btn_default
        Me.btnStaffPayAdd.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnStaffPayAdd.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnStaffPayAdd.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnStaffPayAdd.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnStaffPayAdd.SetFocusMark = True
        Me.btnStaffPayAdd.SetImageXGap = 0
        Me.btnStaffPayAdd.SetImageYGap = 0
        Me.btnStaffPayAdd.SetLeftRounding = True
        Me.btnStaffPayAdd.SetOnOff = True
        Me.btnStaffPayAdd.SetRightRounding = True
        Me.btnStaffPayAdd.SetSubTextMode = False
        Me.btnStaffPayAdd.SetXGap = 0
        Me.btnStaffPayAdd.SetYGap = 0
        Me.btnStaffPayAdd.Size = New System.Drawing.Size(80, 32)
        Me.btnStaffPayAdd.TabIndex = 23
        Me.btnStaffPayAdd.Text = "급여"
        '
        'lblLine3
        '
        Me.lblLine3.Dock = System.Windows.Forms.DockStyle.Left
        Me.lblLine3.Image = CType(resources.GetObject("lblLine3.Image"), System.Drawing.Image)
        Me.lblLine3.Location = New System.Drawing.Point(720, 8)
        Me.lblLine3.Name = "lblLine3"
        Me.lblLine3.Padding = New System.Windows.Forms.Padding(0, 0, 8, 0)
        Me.lblLine3.Size = New System.Drawing.Size(16, 32)
        Me.lblLine3.TabIndex = 12
        '
        'btnStaffMemberGroupPermit
        '
        Me.btnStaffMemberGroupPermit.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnStaffMemberGroupPermit.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Center
        Me.btnStaffMemberGroupPermit.fnHelpButton = False
        Me.btnStaffMemberGroupPermit.fnRightPadding = 8
        Me.btnStaffMemberGroupPermit.fnSoftButton = True
        Me.btnStaffMemberGroupPermit.Location = New System.Drawing.Point(640, 8)
        Me.btnStaffMemberGroupPermit.Name = "btnStaffMemberGroupPermit"
        Me.btnStaffMemberGroupPermit.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.btn_default
        Me.btnStaffMemberGroupPermit.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnStaffMemberGroupPermit.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnStaffMemberGroupPermit.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnStaffMemberGroupPermit.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnStaffMemberGroupPermit.SetFocusMark = True
        Me.btnStaffMemberGroupPermit.SetImageXGap = 0
        Me.btnStaffMemberGroupPermit.SetImageYGap = 0
        Me.btnStaffMemberGroupPermit.SetLeftRounding = True
        Me.btnStaffMemberGroupPermit.SetOnOff = True
        Me.btnStaffMemberGroupPermit.SetRightRounding = True
        Me.btnStaffMemberGroupPermit.SetSubTextMode = False
        Me.btnStaffMemberGroupPermit.SetXGap = 0
        Me.btnStaffMemberGroupPermit.SetYGap = 0
        Me.btnStaffMemberGroupPermit.Size = New System.Drawing.Size(80, 32)
        Me.btnStaffMemberGroupPermit.TabIndex = 29
        Me.btnStaffMemberGroupPermit.Text = "그룹 권한"
        '
        'btnStaffSalary
        '
        Me.btnStaffSalary.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnStaffSalary.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Center
        Me.btnStaffSalary.fnHelpButton = False
        Me.btnStaffSalary.fnRightPadding = 8
        Me.btnStaffSalary.fnSoftButton = True
        Me.btnStaffSalary.Location = New System.Drawing.Point(560, 8)
        Me.btnStaffSalary.Name = "btnStaffSalary"
        Me.btnStaffSalary.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.btn_default
        Me.btnStaffSalary.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnStaffSalary.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnStaffSalary.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnStaffSalary.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnStaffSalary.SetFocusMark = True
        Me.btnStaffSalary.SetImageXGap = 0
        Me.btnStaffSalary.SetImageYGap = 0
        Me.btnStaffSalary.SetLeftRounding = True
        Me.btnStaffSalary.SetOnOff = True
        Me.btnStaffSalary.SetRightRounding = True
        Me.btnStaffSalary.SetSubTextMode = False
        Me.btnStaffSalary.SetXGap = 0
        Me.btnStaffSalary.SetYGap = 0
        Me.btnStaffSalary.Size = New System.Drawing.Size(80, 32)
        Me.btnStaffSalary.TabIndex = 24
        Me.btnStaffSalary.Text = "급여 계약"
        '
        'btnStaffAttendRule
        '
        Me.btnStaffAttendRule.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnStaffAttendRule.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Center
        Me.btnStaffAttendRule.fnHelpButton = False
        Me.btnStaffAttendRule.fnRightPadding = 8
        Me.btnStaffAttendRule.fnSoftButton = True
        Me.btnStaffAttendRule.Location = New System.Drawing.Point(480, 8)
        Me.btnStaffAttendRule.Name = "btnStaffAttendRule"
        Me.btnStaffAttendRule.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.btn_default
        Me.btnStaffAttendRule.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnStaffAttendRule.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnStaffAttendRule.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnStaffAttendRule.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnStaffAttendRule.SetFocusMark = True
        Me.btnStaffAttendRule.SetImageXGap = 0
        Me.btnStaffAttendRule.SetImageYGap = 0
        Me.btnStaffAttendRule.SetLeftRounding = True
        Me.btnStaffAttendRule.SetOnOff = True
        Me.btnStaffAttendRule.SetRightRounding = True
        Me.btnStaffAttendRule.SetSubTextMode = False
        Me.btnStaffAttendRule.SetXGap = 0
        Me.btnStaffAttendRule.SetYGap = 0
        Me.btnStaffAttendRule.Size = New System.Drawing.Size(80, 32)
        Me.btnStaffAttendRule.TabIndex = 20
        Me.btnStaffAttendRule.Text = "근무 시간"
        '
        'btnStaffHoliday
        '
        Me.btnStaffHoliday.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnStaffHoliday.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Center
        Me.btnStaffHoliday.fnHelpButton = False
        Me.btnStaffHoliday.fnRightPadding = 8
        Me.btnStaffHoliday.fnSoftButton = True
        Me.btnStaffHoliday.Location = New System.Drawing.Point(400, 8)
        Me.btnStaffHoliday.Name = "btnStaffHoliday"
        Me.btnStaffHoliday.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.btn_default
        Me.btnStaffHoliday.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnStaffHoliday.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnStaffHoliday.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnStaffHoliday.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnStaffHoliday.SetFocusMark = True
        Me.btnStaffHoliday.SetImageXGap = 0
        Me.btnStaffHoliday.SetImageYGap = 0
        Me.btnStaffHoliday.SetLeftRounding = True
        Me.btnStaffHoliday.SetOnOff = True
        Me.btnStaffHoliday.SetRightRounding = True
        Me.btnStaffHoliday.SetSubTextMode = False
        Me.btnStaffHoliday.SetXGap = 0
        Me.btnStaffHoliday.SetYGap = 0
        Me.btnStaffHoliday.Size = New System.Drawing.Size(80, 32)
        Me.btnStaffHoliday.TabIndex = 22
        Me.btnStaffHoliday.Text = "휴가"
        '
        'btnStaffAttend
        '
        Me.btnStaffAttend.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnStaffAttend.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Center
        Me.btnStaffAttend.fnHelpButton = False
        Me.btnStaffAttend.fnRightPadding = 8
        Me.btnStaffAttend.fnSoftButton = True
        Me.btnStaffAttend.Location = New System.Drawing.Point(320, 8)
        Me.btnStaffAttend.Name = "btnStaffAttend"
        Me.btnStaffAttend.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.btn_default
        Me.btnStaffAttend.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnStaffAttend.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnStaffAttend.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnStaffAttend.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnStaffAttend.SetFocusMark = True
        Me.btnStaffAttend.SetImageXGap = 0
        Me.btnStaffAttend.SetImageYGap = 0
        Me.btnStaffAttend.SetLeftRounding = True
        Me.btnStaffAttend.SetOnOff = True
        Me.btnStaffAttend.SetRightRounding = True
        Me.btnStaffAttend.SetSubTextMode = False
        Me.btnStaffAttend.SetXGap = 0
        Me.btnStaffAttend.SetYGap = 0
        Me.btnStaffAttend.Size = New System.Drawing.Size(80, 32)
        Me.btnStaffAttend.TabIndex = 11
        Me.btnStaffAttend.Text = "근태"
        '
        'lblLine2
        '
        Me.lblLine2.Dock = System.Windows.Forms.DockStyle.Left
        Me.lblLine2.Image = CType(resources.GetObject("lblLine2.Image"), System.Drawing.Image)
        Me.lblLine2.Location = New System.Drawing.Point(304, 8)
        Me.lblLine2.Name = "lblLine2"
        Me.lblLine2.Padding = New System.Windows.Forms.Padding(0, 0, 8, 0)
        Me.lblLine2.Size = New System.Drawing.Size(16, 32)
        Me.lblLine2.TabIndex = 6
        '
        'btnStaffRemove
        '
        Me.btnStaffRemove.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnStaffRemove.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Left
        Me.btnStaffRemove.fnHelpButton = False
        Me.btnStaffRemove.fnRightPadding = 8
        Me.btnStaffRemove.fnSoftButton = True
        Me.btnStaffRemove.Location = New System.Drawing.Point(224, 8)
        Me.btnStaffRemove.Name = "btnStaffRemove"
        Me.btnStaffRemove.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.btn_default
        Me.btnStaffRemove.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnStaffRemove.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnStaffRemove.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnStaffRemove.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnStaffRemove.SetFocusMark = True
        Me.btnStaffRemove.SetImageXGap = 0
        Me.btnStaffRemove.SetImageYGap = 0
        Me.btnStaffRemove.SetLeftRounding = True
        Me.btnStaffRemove.SetOnOff = True
        Me.btnStaffRemove.SetRightRounding = True
        Me.btnStaffRemove.SetSubTextMode = False
        Me.btnStaffRemove.SetXGap = 0
        Me.btnStaffRemove.SetYGap = 0
        Me.btnStaffRemove.Size = New System.Drawing.Size(80, 32)
        Me.btnStaffRemove.TabIndex = 5
        Me.btnStaffRemove.Text = "삭제"
        '
        'btnStaffModify
        '
        Me.btnStaffModify.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnStaffModify.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Left
        Me.btnStaffModify.fnHelpButton = False
        Me.btnStaffModify.fnRightPadding = 8
        Me.btnStaffModify.fnSoftButton = True
        Me.btnStaffModify.Location = New System.Drawing.Point(144, 8)
        Me.btnStaffModify.Name = "btnStaffModify"
        Me.btnStaffModify.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.btn_default
        Me.btnStaffModify.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnStaffModify.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnStaffModify.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnStaffModify.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnStaffModify.SetFocusMark = True
        Me.btnStaffModify.SetImageXGap = 0
        Me.btnStaffModify.SetImageYGap = 0
        Me.btnStaffModify.SetLeftRounding = True
        Me.btnStaffModify.SetOnOff = True
        Me.btnStaffModify.SetRightRounding = True
        Me.btnStaffModify.SetSubTextMode = False
        Me.btnStaffModify.SetXGap = 0
        Me.btnStaffModify.SetYGap = 0
        Me.btnStaffModify.Size = New System.Drawing.Size(80, 32)
        Me.btnStaffModify.TabIndex = 4
        Me.btnStaffModify.Text = "정보 수정"
        '
        'btnStaffAdd
        '
        Me.btnStaffAdd.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnStaffAdd.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Left
        Me.btnStaffAdd.fnHelpButton = False
        Me.btnStaffAdd.fnRightPadding = 8
        Me.btnStaffAdd.fnSoftButton = True
        Me.btnStaffAdd.Location = New System.Drawing.Point(64, 8)
        Me.btnStaffAdd.Name = "btnStaffAdd"
        Me.btnStaffAdd.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.btn_default
        Me.btnStaffAdd.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnStaffAdd.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnStaffAdd.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnStaffAdd.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnStaffAdd.SetFocusMark = True
        Me.btnStaffAdd.SetImageXGap = 0
        Me.btnStaffAdd.SetImageYGap = 0
        Me.btnStaffAdd.SetLeftRounding = True
        Me.btnStaffAdd.SetOnOff = True
        Me.btnStaffAdd.SetRightRounding = True
        Me.btnStaffAdd.SetSubTextMode = False
        Me.btnStaffAdd.SetXGap = 0
        Me.btnStaffAdd.SetYGap = 0
        Me.btnStaffAdd.Size = New System.Drawing.Size(80, 32)
        Me.btnStaffAdd.TabIndex = 3
        Me.btnStaffAdd.Text = "직원 등록"
        '
        'lblLine1
        '
        Me.lblLine1.Dock = System.Windows.Forms.DockStyle.Left
        Me.lblLine1.Image = CType(resources.GetObject("lblLine1.Image"), System.Drawing.Image)
        Me.lblLine1.Location = New System.Drawing.Point(48, 8)
        Me.lblLine1.Name = "lblLine1"
        Me.lblLine1.Padding = New System.Windows.Forms.Padding(0, 0, 8, 0)
        Me.lblLine1.Size = New System.Drawing.Size(16, 32)
        Me.lblLine1.TabIndex = 2
        '
        'btnRefresh
        '
        Me.btnRefresh.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnRefresh.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.noLine
        Me.btnRefresh.fnHelpButton = False
        Me.btnRefresh.fnRightPadding = 8
        Me.btnRefresh.fnSoftButton = True
        Me.btnRefresh.Image = My.Resources.Resources.arrow_refresh
        Me.btnRefresh.Location = New System.Drawing.Point(8, 8)
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.btn_default
        Me.btnRefresh.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnRefresh.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnRefresh.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnRefresh.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnRefresh.SetFocusMark = True
        Me.btnRefresh.SetImageXGap = 0
        Me.btnRefresh.SetImageYGap = 0
        Me.btnRefresh.SetLeftRounding = True
        Me.btnRefresh.SetOnOff = True
        Me.btnRefresh.SetRightRounding = True
        Me.btnRefresh.SetSubTextMode = False
        Me.btnRefresh.SetXGap = 0
        Me.btnRefresh.SetYGap = 0
        Me.btnRefresh.Size = New System.Drawing.Size(40, 32)
        Me.btnRefresh.TabIndex = 0
        Me.btnRefresh.Text = " "
        '
        'ucStaffList
        '
        Me.Controls.Add(Me.pnlDetail)
        Me.Controls.Add(Me.Splitter2)
        Me.Controls.Add(Me.pnlBase)
        Me.Controls.Add(Me.Splitter1)
        Me.Controls.Add(Me.pnlListSize)
        Me.Controls.Add(Me.pnlSearchOption)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "ucStaffList"
        Me.Size = New System.Drawing.Size(1639, 745)
        Me.Controls.SetChildIndex(Me.pnlProgress, 0)
        Me.Controls.SetChildIndex(Me.Panel1, 0)
        Me.Controls.SetChildIndex(Me.pnlSearchOption, 0)
        Me.Controls.SetChildIndex(Me.pnlListSize, 0)
        Me.Controls.SetChildIndex(Me.Splitter1, 0)
        Me.Controls.SetChildIndex(Me.pnlBase, 0)
        Me.Controls.SetChildIndex(Me.Splitter2, 0)
        Me.Controls.SetChildIndex(Me.pnlDetail, 0)
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlListSize.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.pnlBase.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        Me.Panel14.ResumeLayout(False)
        Me.Panel14.PerformLayout()
        Me.pnlDetail.ResumeLayout(False)
        Me.Panel13.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.tabMember.ResumeLayout(False)
        Me.RiverPanel5.ResumeLayout(False)
        CType(Me.chartMemberData, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.tabStaffAttend.ResumeLayout(False)
        Me.RiverPanel3.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.tabStaffHoliday.ResumeLayout(False)
        Me.RiverPanel1.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.tabStaffPay.ResumeLayout(False)
        Me.RiverPanel2.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.tabStaffSalary.ResumeLayout(False)
        Me.RiverPanel4.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.tabStaffFile.ResumeLayout(False)
        Me.RiverPanel12.ResumeLayout(False)
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        Me.tabWorkLog.ResumeLayout(False)
        Me.RiverPanel6.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.pnlSearchOption.ResumeLayout(False)
        Me.pnlSearchOption.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
