Partial Class ucMemberInfoDetail
    Inherits System.Windows.Forms.UserControl

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        Me.btnMemberPlanModify.SetOnOff = True
        Me.btnMemberPlanModify.SetRightRounding = True
        Me.btnMemberPlanModify.SetSubTextMode = False
        Me.btnMemberPlanModify.SetXGap = 0
        Me.btnMemberPlanModify.SetYGap = 0
        Me.btnMemberPlanModify.Size = New System.Drawing.Size(80, 24)
        Me.btnMemberPlanModify.TabIndex = 3
        Me.btnMemberPlanModify.Text = "수정"
        Me.btnMemberPlanModify.UseVisualStyleBackColor = False
        '
        'btnMemberPlanRemove
        '
        Me.btnMemberPlanRemove.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnMemberPlanRemove.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnMemberPlanRemove.ForeColor = System.Drawing.Color.Black
        Me.btnMemberPlanRemove.Location = New System.Drawing.Point(1162, 8)
        Me.btnMemberPlanRemove.Name = "btnMemberPlanRemove"
        Me.btnMemberPlanRemove.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Bluish
        Me.btnMemberPlanRemove.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMemberPlanRemove.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMemberPlanRemove.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMemberPlanRemove.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMemberPlanRemove.SetFocusMark = True
        Me.btnMemberPlanRemove.SetImageXGap = 0
        Me.btnMemberPlanRemove.SetImageYGap = 0
        Me.btnMemberPlanRemove.SetLeftRounding = True
        Me.btnMemberPlanRemove.SetOnOff = True
        Me.btnMemberPlanRemove.SetRightRounding = True
        Me.btnMemberPlanRemove.SetSubTextMode = False
        Me.btnMemberPlanRemove.SetXGap = 0
        Me.btnMemberPlanRemove.SetYGap = 0
        Me.btnMemberPlanRemove.Size = New System.Drawing.Size(80, 24)
        Me.btnMemberPlanRemove.TabIndex = 4
        Me.btnMemberPlanRemove.Text = "삭제"
        Me.btnMemberPlanRemove.UseVisualStyleBackColor = False
        '
        'chkMemberPlanDate
        '
        Me.chkMemberPlanDate.BackColor = System.Drawing.Color.Transparent
        Me.chkMemberPlanDate.Checked = True
        Me.chkMemberPlanDate.EventEnabled = True
        Me.chkMemberPlanDate.fnGetText = " "
        Me.chkMemberPlanDate.Location = New System.Drawing.Point(8, 9)
        Me.chkMemberPlanDate.Name = "chkMemberPlanDate"
        Me.chkMemberPlanDate.Size = New System.Drawing.Size(24, 23)
        Me.chkMemberPlanDate.TabIndex = 0
        '
        'btnMemberPlanAdd
        '
        Me.btnMemberPlanAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnMemberPlanAdd.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnMemberPlanAdd.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btnMemberPlanAdd.ForeColor = System.Drawing.Color.SteelBlue
        Me.btnMemberPlanAdd.Location = New System.Drawing.Point(986, 8)
        Me.btnMemberPlanAdd.Name = "btnMemberPlanAdd"
        Me.btnMemberPlanAdd.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Bluish
        Me.btnMemberPlanAdd.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMemberPlanAdd.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMemberPlanAdd.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMemberPlanAdd.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMemberPlanAdd.SetFocusMark = True
        Me.btnMemberPlanAdd.SetImageXGap = 0
        Me.btnMemberPlanAdd.SetImageYGap = 0
        Me.btnMemberPlanAdd.SetLeftRounding = True
        Me.btnMemberPlanAdd.SetOnOff = True
        Me.btnMemberPlanAdd.SetRightRounding = True
        Me.btnMemberPlanAdd.SetSubTextMode = False
        Me.btnMemberPlanAdd.SetXGap = 0
        Me.btnMemberPlanAdd.SetYGap = 0
        Me.btnMemberPlanAdd.Size = New System.Drawing.Size(80, 24)
        Me.btnMemberPlanAdd.TabIndex = 2
        Me.btnMemberPlanAdd.Text = "일정 등록"
        Me.btnMemberPlanAdd.UseVisualStyleBackColor = False
        '
        'btnMemberPlanPrint
        '
        Me.btnMemberPlanPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnMemberPlanPrint.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnMemberPlanPrint.ForeColor = System.Drawing.Color.Black
        Me.btnMemberPlanPrint.Image = My.Resources.Resources.printer
        Me.btnMemberPlanPrint.Location = New System.Drawing.Point(1290, 8)
        Me.btnMemberPlanPrint.Name = "btnMemberPlanPrint"
        Me.btnMemberPlanPrint.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Bluish
        Me.btnMemberPlanPrint.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMemberPlanPrint.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMemberPlanPrint.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMemberPlanPrint.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMemberPlanPrint.SetFocusMark = True
        Me.btnMemberPlanPrint.SetImageXGap = 0
        Me.btnMemberPlanPrint.SetImageYGap = 0
        Me.btnMemberPlanPrint.SetLeftRounding = True
        Me.btnMemberPlanPrint.SetOnOff = True
        Me.btnMemberPlanPrint.SetRightRounding = True
        Me.btnMemberPlanPrint.SetSubTextMode = False
        Me.btnMemberPlanPrint.SetXGap = 0
        Me.btnMemberPlanPrint.SetYGap = 0
        Me.btnMemberPlanPrint.Size = New System.Drawing.Size(32, 24)
        Me.btnMemberPlanPrint.TabIndex = 6
        Me.btnMemberPlanPrint.Text = " "
        Me.btnMemberPlanPrint.UseVisualStyleBackColor = False
        '
        'btnMemberPlanExcel
        '
        Me.btnMemberPlanExcel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnMemberPlanExcel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnMemberPlanExcel.ForeColor = System.Drawing.Color.Black
        Me.btnMemberPlanExcel.Image = My.Resources.Resources.excel
        Me.btnMemberPlanExcel.Location = New System.Drawing.Point(1250, 8)
        Me.btnMemberPlanExcel.Name = "btnMemberPlanExcel"
        Me.btnMemberPlanExcel.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Bluish
        Me.btnMemberPlanExcel.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMemberPlanExcel.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMemberPlanExcel.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMemberPlanExcel.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMemberPlanExcel.SetFocusMark = True
        Me.btnMemberPlanExcel.SetImageXGap = 0
        Me.btnMemberPlanExcel.SetImageYGap = 0
        Me.btnMemberPlanExcel.SetLeftRounding = True
        Me.btnMemberPlanExcel.SetOnOff = True
        Me.btnMemberPlanExcel.SetRightRounding = True
        Me.btnMemberPlanExcel.SetSubTextMode = False
        Me.btnMemberPlanExcel.SetXGap = 0
        Me.btnMemberPlanExcel.SetYGap = 0
        Me.btnMemberPlanExcel.Size = New System.Drawing.Size(32, 24)
        Me.btnMemberPlanExcel.TabIndex = 5
        Me.btnMemberPlanExcel.Text = " "
        Me.btnMemberPlanExcel.UseVisualStyleBackColor = False
        '
        'dtpMemberPlanDate
        '
        Me.dtpMemberPlanDate.BackColor = System.Drawing.Color.WhiteSmoke
        Me.dtpMemberPlanDate.fnSetFastDateView = False
        Me.dtpMemberPlanDate.fnSetViewMode = RiverControl.rcDateTermSearch.ViewMode.DateSearch
        Me.dtpMemberPlanDate.Location = New System.Drawing.Point(32, 8)
        Me.dtpMemberPlanDate.Name = "dtpMemberPlanDate"
        Me.dtpMemberPlanDate.Size = New System.Drawing.Size(304, 25)
        Me.dtpMemberPlanDate.TabIndex = 1
        '
        'tabMemberMemo
        '
        Me.tabMemberMemo.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.tabMemberMemo.Controls.Add(Me.RiverPanel11)
        Me.tabMemberMemo.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.tabMemberMemo.Location = New System.Drawing.Point(4, 34)
        Me.tabMemberMemo.Margin = New System.Windows.Forms.Padding(0)
        Me.tabMemberMemo.Name = "tabMemberMemo"
        Me.tabMemberMemo.Padding = New System.Windows.Forms.Padding(5, 7, 7, 6)
        Me.tabMemberMemo.Size = New System.Drawing.Size(1344, 243)
        Me.tabMemberMemo.TabIndex = 14
        Me.tabMemberMemo.Text = "메모"
        '
        'RiverPanel11
        '
        Me.RiverPanel11.Controls.Add(Me.lvMemberInfoMemo)
        Me.RiverPanel11.Controls.Add(Me.stMemberInfoMemo)
        Me.RiverPanel11.Controls.Add(Me.Panel2)
        Me.RiverPanel11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RiverPanel11.fnSetDiameter = 0
        Me.RiverPanel11.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.RiverPanel11.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.RiverPanel11.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.RiverPanel11.Location = New System.Drawing.Point(5, 7)
        Me.RiverPanel11.Name = "RiverPanel11"
        Me.RiverPanel11.Padding = New System.Windows.Forms.Padding(1)
        Me.RiverPanel11.Size = New System.Drawing.Size(1332, 230)
        Me.RiverPanel11.TabIndex = 41
        '
        'lvMemberInfoMemo
        '
        Me.lvMemberInfoMemo.AllowColumnReorder = True
        Me.lvMemberInfoMemo.AutoNoResult = False
        Me.lvMemberInfoMemo.AutoSort = True
        Me.lvMemberInfoMemo.AutoSortEndUpdate = True
        Me.lvMemberInfoMemo.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lvMemberInfoMemo.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader65, Me.ColumnHeader79, Me.ColumnHeader66, Me.ColumnHeader67, Me.chUserNameMemo})
        Me.lvMemberInfoMemo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lvMemberInfoMemo.fnSetColumnSizeSaveTF = True
        Me.lvMemberInfoMemo.fnSetCopyTF = True
        Me.lvMemberInfoMemo.fnSetDelTF = True
        Me.lvMemberInfoMemo.fnUseFilterTF = False
        Me.lvMemberInfoMemo.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lvMemberInfoMemo.FullRowSelect = True
        Me.lvMemberInfoMemo.GridLines = True
        Me.lvMemberInfoMemo.HideSelection = False
        Me.lvMemberInfoMemo.Location = New System.Drawing.Point(1, 41)
        Me.lvMemberInfoMemo.MultiSelect = False
        Me.lvMemberInfoMemo.Name = "lvMemberInfoMemo"
        Me.lvMemberInfoMemo.Size = New System.Drawing.Size(1330, 165)
        Me.lvMemberInfoMemo.TabIndex = 1
        Me.lvMemberInfoMemo.UseCompatibleStateImageBehavior = False
        Me.lvMemberInfoMemo.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader65
        '
        Me.ColumnHeader65.Text = "메모 일자"
        Me.ColumnHeader65.Width = 120
        '
        'ColumnHeader79
        '
        Me.ColumnHeader79.Text = "시간"
        Me.ColumnHeader79.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader79.Width = 80
        '
        'ColumnHeader66
        '
        Me.ColumnHeader66.Text = "구분"
        Me.ColumnHeader66.Width = 80
        '
        'ColumnHeader67
        '
        Me.ColumnHeader67.Text = "메모"
        Me.ColumnHeader67.Width = 500
        '
        'chUserNameMemo
        '
        Me.chUserNameMemo.Text = "담당자"
        Me.chUserNameMemo.Width = 80
        '
        'stMemberInfoMemo
        '
        Me.stMemberInfoMemo.BackColor = System.Drawing.Color.Transparent
        Me.stMemberInfoMemo.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.stMemberInfoMemo.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.stMemberInfoMemo.Location = New System.Drawing.Point(1, 206)
        Me.stMemberInfoMemo.Name = "stMemberInfoMemo"
        Me.stMemberInfoMemo.Size = New System.Drawing.Size(1330, 23)
        Me.stMemberInfoMemo.TabIndex = 2
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel2.Controls.Add(Me.chkMemoOnlyTF)
        Me.Panel2.Controls.Add(Me.btnMemberMemoKeyword)
        Me.Panel2.Controls.Add(Me.txtMemberMemoKeyword)
        Me.Panel2.Controls.Add(Me.btnMemberInfoMemoAdd)
        Me.Panel2.Controls.Add(Me.btnMemberInfoMemoPrint)
        Me.Panel2.Controls.Add(Me.btnMemberInfoMemoExcel)
        Me.Panel2.Controls.Add(Me.btnMemberInfoMemoModify)
        Me.Panel2.Controls.Add(Me.btnMemberInfoMemoRemove)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(1, 1)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1330, 40)
        Me.Panel2.TabIndex = 0
        '
        'chkMemoOnlyTF
        '
        Me.chkMemoOnlyTF.BackColor = System.Drawing.Color.Transparent
        Me.chkMemoOnlyTF.Checked = True
        Me.chkMemoOnlyTF.EventEnabled = True
        Me.chkMemoOnlyTF.fnGetText = "회원 메모만 보기"
        Me.chkMemoOnlyTF.Location = New System.Drawing.Point(200, 9)
        Me.chkMemoOnlyTF.Name = "chkMemoOnlyTF"
        Me.chkMemoOnlyTF.Size = New System.Drawing.Size(136, 23)
        Me.chkMemoOnlyTF.TabIndex = 38
        '
        'btnMemberMemoKeyword
        '
        Me.btnMemberMemoKeyword.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnMemberMemoKeyword.ForeColor = System.Drawing.Color.Black
        Me.btnMemberMemoKeyword.Location = New System.Drawing.Point(144, 8)
        Me.btnMemberMemoKeyword.Name = "btnMemberMemoKeyword"
        Me.btnMemberMemoKeyword.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Bluish
        Me.btnMemberMemoKeyword.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMemberMemoKeyword.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMemberMemoKeyword.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMemberMemoKeyword.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMemberMemoKeyword.SetFocusMark = True
        Me.btnMemberMemoKeyword.SetImageXGap = 0
        Me.btnMemberMemoKeyword.SetImageYGap = 0
        Me.btnMemberMemoKeyword.SetLeftRounding = True
        Me.btnMemberMemoKeyword.SetOnOff = True
        Me.btnMemberMemoKeyword.SetRightRounding = True
        Me.btnMemberMemoKeyword.SetSubTextMode = False
        Me.btnMemberMemoKeyword.SetXGap = 0
        Me.btnMemberMemoKeyword.SetYGap = 0
        Me.btnMemberMemoKeyword.Size = New System.Drawing.Size(48, 24)
        Me.btnMemberMemoKeyword.TabIndex = 34
        Me.btnMemberMemoKeyword.Text = "검색"
        Me.btnMemberMemoKeyword.UseVisualStyleBackColor = False
        '
        'txtMemberMemoKeyword
        '
        Me.txtMemberMemoKeyword.BackColor = System.Drawing.Color.White
        Me.txtMemberMemoKeyword.ForeColor = System.Drawing.Color.Black
        Me.txtMemberMemoKeyword.Location = New System.Drawing.Point(8, 8)
        Me.txtMemberMemoKeyword.MaxLength = 20
        Me.txtMemberMemoKeyword.Name = "txtMemberMemoKeyword"
        Me.txtMemberMemoKeyword.SetBackColor = System.Drawing.Color.White
        Me.txtMemberMemoKeyword.SetBackColorChange = True
        Me.txtMemberMemoKeyword.SetEnterToTabTF = False
        Me.txtMemberMemoKeyword.SetForeColor = System.Drawing.Color.Black
        Me.txtMemberMemoKeyword.SetInputAutoComma = False
        Me.txtMemberMemoKeyword.SetInputDecimalPoint = False
        Me.txtMemberMemoKeyword.SetInputMinus = False
        Me.txtMemberMemoKeyword.SetInputNumber = False
        Me.txtMemberMemoKeyword.SetInputPlus = False
        Me.txtMemberMemoKeyword.Size = New System.Drawing.Size(128, 25)
        Me.txtMemberMemoKeyword.TabIndex = 8
        Me.txtMemberMemoKeyword.TextDefault = "검색어"
        '
        'btnMemberInfoMemoAdd
        '
        Me.btnMemberInfoMemoAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnMemberInfoMemoAdd.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnMemberInfoMemoAdd.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnMemberInfoMemoAdd.ForeColor = System.Drawing.Color.SteelBlue
        Me.btnMemberInfoMemoAdd.Location = New System.Drawing.Point(986, 8)
        Me.btnMemberInfoMemoAdd.Name = "btnMemberInfoMemoAdd"
        Me.btnMemberInfoMemoAdd.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Bluish
        Me.btnMemberInfoMemoAdd.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMemberInfoMemoAdd.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMemberInfoMemoAdd.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMemberInfoMemoAdd.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMemberInfoMemoAdd.SetFocusMark = True
        Me.btnMemberInfoMemoAdd.SetImageXGap = 0
        Me.btnMemberInfoMemoAdd.SetImageYGap = 0
        Me.btnMemberInfoMemoAdd.SetLeftRounding = True
        Me.btnMemberInfoMemoAdd.SetOnOff = True
        Me.btnMemberInfoMemoAdd.SetRightRounding = True
        Me.btnMemberInfoMemoAdd.SetSubTextMode = False
        Me.btnMemberInfoMemoAdd.SetXGap = 0
        Me.btnMemberInfoMemoAdd.SetYGap = 0
        Me.btnMemberInfoMemoAdd.Size = New System.Drawing.Size(80, 24)
        Me.btnMemberInfoMemoAdd.TabIndex = 2
        Me.btnMemberInfoMemoAdd.Text = "메모 등록"
        Me.btnMemberInfoMemoAdd.UseVisualStyleBackColor = False
        '
        'btnMemberInfoMemoPrint
        '
        Me.btnMemberInfoMemoPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnMemberInfoMemoPrint.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnMemberInfoMemoPrint.ForeColor = System.Drawing.Color.Black
        Me.btnMemberInfoMemoPrint.Image = My.Resources.Resources.printer
        Me.btnMemberInfoMemoPrint.Location = New System.Drawing.Point(1290, 8)
        Me.btnMemberInfoMemoPrint.Name = "btnMemberInfoMemoPrint"
        Me.btnMemberInfoMemoPrint.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Bluish
        Me.btnMemberInfoMemoPrint.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMemberInfoMemoPrint.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMemberInfoMemoPrint.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMemberInfoMemoPrint.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMemberInfoMemoPrint.SetFocusMark = True
        Me.btnMemberInfoMemoPrint.SetImageXGap = 0
        Me.btnMemberInfoMemoPrint.SetImageYGap = 0
        Me.btnMemberInfoMemoPrint.SetLeftRounding = True
        Me.btnMemberInfoMemoPrint.SetOnOff = True
        Me.btnMemberInfoMemoPrint.SetRightRounding = True
        Me.btnMemberInfoMemoPrint.SetSubTextMode = False
        Me.btnMemberInfoMemoPrint.SetXGap = 0
        Me.btnMemberInfoMemoPrint.SetYGap = 0
        Me.btnMemberInfoMemoPrint.Size = New System.Drawing.Size(32, 24)
        Me.btnMemberInfoMemoPrint.TabIndex = 7
        Me.btnMemberInfoMemoPrint.Text = " "
        Me.btnMemberInfoMemoPrint.UseVisualStyleBackColor = False
        '
        'btnMemberInfoMemoExcel
        '
        Me.btnMemberInfoMemoExcel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnMemberInfoMemoExcel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnMemberInfoMemoExcel.ForeColor = System.Drawing.Color.Black
        Me.btnMemberInfoMemoExcel.Image = My.Resources.Resources.excel
        Me.btnMemberInfoMemoExcel.Location = New System.Drawing.Point(1250, 8)
        Me.btnMemberInfoMemoExcel.Name = "btnMemberInfoMemoExcel"
        Me.btnMemberInfoMemoExcel.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Bluish
        Me.btnMemberInfoMemoExcel.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMemberInfoMemoExcel.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMemberInfoMemoExcel.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMemberInfoMemoExcel.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMemberInfoMemoExcel.SetFocusMark = True
        Me.btnMemberInfoMemoExcel.SetImageXGap = 0
        Me.btnMemberInfoMemoExcel.SetImageYGap = 0
        Me.btnMemberInfoMemoExcel.SetLeftRounding = True
        Me.btnMemberInfoMemoExcel.SetOnOff = True
        Me.btnMemberInfoMemoExcel.SetRightRounding = True
        Me.btnMemberInfoMemoExcel.SetSubTextMode = False
        Me.btnMemberInfoMemoExcel.SetXGap = 0
        Me.btnMemberInfoMemoExcel.SetYGap = 0
        Me.btnMemberInfoMemoExcel.Size = New System.Drawing.Size(32, 24)
        Me.btnMemberInfoMemoExcel.TabIndex = 6
        Me.btnMemberInfoMemoExcel.Text = " "
        Me.btnMemberInfoMemoExcel.UseVisualStyleBackColor = False
        '
        'btnMemberInfoMemoModify
        '
        Me.btnMemberInfoMemoModify.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnMemberInfoMemoModify.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnMemberInfoMemoModify.ForeColor = System.Drawing.Color.Black
        Me.btnMemberInfoMemoModify.Location = New System.Drawing.Point(1074, 8)
        Me.btnMemberInfoMemoModify.Name = "btnMemberInfoMemoModify"
        Me.btnMemberInfoMemoModify.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Bluish
        Me.btnMemberInfoMemoModify.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMemberInfoMemoModify.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMemberInfoMemoModify.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMemberInfoMemoModify.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMemberInfoMemoModify.SetFocusMark = True
        Me.btnMemberInfoMemoModify.SetImageXGap = 0
        Me.btnMemberInfoMemoModify.SetImageYGap = 0
        Me.btnMemberInfoMemoModify.SetLeftRounding = True
        Me.btnMemberInfoMemoModify.SetOnOff = True
        Me.btnMemberInfoMemoModify.SetRightRounding = True
        Me.btnMemberInfoMemoModify.SetSubTextMode = False
        Me.btnMemberInfoMemoModify.SetXGap = 0
        Me.btnMemberInfoMemoModify.SetYGap = 0
        Me.btnMemberInfoMemoModify.Size = New System.Drawing.Size(80, 24)
        Me.btnMemberInfoMemoModify.TabIndex = 3
        Me.btnMemberInfoMemoModify.Text = "수정"
        Me.btnMemberInfoMemoModify.UseVisualStyleBackColor = False
        '
        'btnMemberInfoMemoRemove
        '
        Me.btnMemberInfoMemoRemove.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnMemberInfoMemoRemove.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnMemberInfoMemoRemove.ForeColor = System.Drawing.Color.Black
        Me.btnMemberInfoMemoRemove.Location = New System.Drawing.Point(1162, 8)
        Me.btnMemberInfoMemoRemove.Name = "btnMemberInfoMemoRemove"
        Me.btnMemberInfoMemoRemove.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Bluish
        Me.btnMemberInfoMemoRemove.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMemberInfoMemoRemove.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMemberInfoMemoRemove.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMemberInfoMemoRemove.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMemberInfoMemoRemove.SetFocusMark = True
        Me.btnMemberInfoMemoRemove.SetImageXGap = 0
        Me.btnMemberInfoMemoRemove.SetImageYGap = 0
        Me.btnMemberInfoMemoRemove.SetLeftRounding = True
        Me.btnMemberInfoMemoRemove.SetOnOff = True
        Me.btnMemberInfoMemoRemove.SetRightRounding = True
        Me.btnMemberInfoMemoRemove.SetSubTextMode = False
        Me.btnMemberInfoMemoRemove.SetXGap = 0
        Me.btnMemberInfoMemoRemove.SetYGap = 0
        Me.btnMemberInfoMemoRemove.Size = New System.Drawing.Size(80, 24)
        Me.btnMemberInfoMemoRemove.TabIndex = 4
        Me.btnMemberInfoMemoRemove.Text = "삭제"
        Me.btnMemberInfoMemoRemove.UseVisualStyleBackColor = False
        '
        'tabMemberReserve
        '
        Me.tabMemberReserve.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.tabMemberReserve.Controls.Add(Me.RiverPanel1)
        Me.tabMemberReserve.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.tabMemberReserve.Location = New System.Drawing.Point(4, 34)
        Me.tabMemberReserve.Margin = New System.Windows.Forms.Padding(0)
        Me.tabMemberReserve.Name = "tabMemberReserve"
        Me.tabMemberReserve.Padding = New System.Windows.Forms.Padding(5, 7, 7, 6)
        Me.tabMemberReserve.Size = New System.Drawing.Size(1344, 243)
        Me.tabMemberReserve.TabIndex = 6
        Me.tabMemberReserve.Text = "예약"
        '
        'RiverPanel1
        '
        Me.RiverPanel1.Controls.Add(Me.lvMemberInfoReserve)
        Me.RiverPanel1.Controls.Add(Me.stMemberInfoReserve)
        Me.RiverPanel1.Controls.Add(Me.Panel4)
        Me.RiverPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RiverPanel1.fnSetDiameter = 0
        Me.RiverPanel1.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.RiverPanel1.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.RiverPanel1.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.RiverPanel1.Location = New System.Drawing.Point(5, 7)
        Me.RiverPanel1.Name = "RiverPanel1"
        Me.RiverPanel1.Padding = New System.Windows.Forms.Padding(1)
        Me.RiverPanel1.Size = New System.Drawing.Size(1332, 230)
        Me.RiverPanel1.TabIndex = 41
        '
        'lvMemberInfoReserve
        '
        Me.lvMemberInfoReserve.AllowColumnReorder = True
        Me.lvMemberInfoReserve.AutoNoResult = False
        Me.lvMemberInfoReserve.AutoSort = True
        Me.lvMemberInfoReserve.AutoSortEndUpdate = True
        Me.lvMemberInfoReserve.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lvMemberInfoReserve.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader7, Me.ColumnHeader146, Me.ColumnHeader8, Me.chShopNameReserve, Me.ColumnHeader68, Me.ColumnHeader9, Me.ColumnHeader74, Me.ColumnHeader11, Me.ColumnHeader111, Me.ColumnHeader10, Me.ColumnHeader12, Me.ColumnHeader15, Me.ColumnHeader77, Me.chUserNameReserve, Me.ColumnHeader149, Me.ColumnHeader150})
        Me.lvMemberInfoReserve.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lvMemberInfoReserve.fnSetColumnSizeSaveTF = True
        Me.lvMemberInfoReserve.fnSetCopyTF = True
        Me.lvMemberInfoReserve.fnSetDelTF = True
        Me.lvMemberInfoReserve.fnUseFilterTF = False
        Me.lvMemberInfoReserve.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lvMemberInfoReserve.FullRowSelect = True
        Me.lvMemberInfoReserve.GridLines = True
        Me.lvMemberInfoReserve.HideSelection = False
        Me.lvMemberInfoReserve.Location = New System.Drawing.Point(1, 41)
        Me.lvMemberInfoReserve.MultiSelect = False
        Me.lvMemberInfoReserve.Name = "lvMemberInfoReserve"
        Me.lvMemberInfoReserve.Size = New System.Drawing.Size(1330, 165)
        Me.lvMemberInfoReserve.TabIndex = 1
        Me.lvMemberInfoReserve.UseCompatibleStateImageBehavior = False
        Me.lvMemberInfoReserve.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = "일자"
        Me.ColumnHeader7.Width = 100
        '
        'ColumnHeader146
        '
        Me.ColumnHeader146.Text = "요일"
        Me.ColumnHeader146.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader146.Width = 40
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Text = "시간"
        Me.ColumnHeader8.Width = 100
        '
        'chShopNameReserve
        '
        Me.chShopNameReserve.Text = "매장"
        Me.chShopNameReserve.Width = 80
        '
        'ColumnHeader68
        '
        Me.ColumnHeader68.Text = "예약유형"
        Me.ColumnHeader68.Width = 80
        '
        'ColumnHeader9
        '
        Me.ColumnHeader9.Text = "예약상태"
        Me.ColumnHeader9.Width = 80
        '
        'ColumnHeader74
        '
        Me.ColumnHeader74.Text = "호실"
        Me.ColumnHeader74.Width = 100
        '
        'ColumnHeader11
        '
        Me.ColumnHeader11.Text = "상품"
        Me.ColumnHeader11.Width = 150
        '
        'ColumnHeader111
        '
        Me.ColumnHeader111.Text = "합계"
        Me.ColumnHeader111.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader111.Width = 80
        '
        'ColumnHeader10
        '
        Me.ColumnHeader10.Text = "인원"
        Me.ColumnHeader10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ColumnHeader12
        '
        Me.ColumnHeader12.Text = "예약금"
        Me.ColumnHeader12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader12.Width = 80
        '
        'ColumnHeader15
        '
        Me.ColumnHeader15.Text = "별도요청"
        Me.ColumnHeader15.Width = 200
        '
        'ColumnHeader77
        '
        Me.ColumnHeader77.Text = "메모"
        Me.ColumnHeader77.Width = 200
        '
        'chUserNameReserve
        '
        Me.chUserNameReserve.Text = "담당자"
        Me.chUserNameReserve.Width = 100
        '
        'ColumnHeader149
        '
        Me.ColumnHeader149.Text = "취소사유"
        Me.ColumnHeader149.Width = 100
        '
        'ColumnHeader150
        '
        Me.ColumnHeader150.Text = "접수방법"
        Me.ColumnHeader150.Width = 100
        '
        'stMemberInfoReserve
        '
        Me.stMemberInfoReserve.BackColor = System.Drawing.Color.Transparent
        Me.stMemberInfoReserve.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.stMemberInfoReserve.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.stMemberInfoReserve.Location = New System.Drawing.Point(1, 206)
        Me.stMemberInfoReserve.Name = "stMemberInfoReserve"
        Me.stMemberInfoReserve.Size = New System.Drawing.Size(1330, 23)
        Me.stMemberInfoReserve.TabIndex = 2
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel4.Controls.Add(Me.btnMemberReserveStatus)
        Me.Panel4.Controls.Add(Me.btnReserveMore)
        Me.Panel4.Controls.Add(Me.chkMemberInfoReserve)
        Me.Panel4.Controls.Add(Me.btnMemberReserveAdd)
        Me.Panel4.Controls.Add(Me.btnMemberReservePrint)
        Me.Panel4.Controls.Add(Me.btnMemberReserveExcel)
        Me.Panel4.Controls.Add(Me.dtpMemberInfoReserve)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel4.Location = New System.Drawing.Point(1, 1)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(1330, 40)
        Me.Panel4.TabIndex = 0
        '
        'btnMemberReserveStatus
        '
        Me.btnMemberReserveStatus.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnMemberReserveStatus.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnMemberReserveStatus.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btnMemberReserveStatus.ForeColor = System.Drawing.Color.SteelBlue
        Me.btnMemberReserveStatus.Location = New System.Drawing.Point(986, 8)
        Me.btnMemberReserveStatus.Name = "btnMemberReserveStatus"
        Me.btnMemberReserveStatus.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Bluish
        Me.btnMemberReserveStatus.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMemberReserveStatus.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMemberReserveStatus.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMemberReserveStatus.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMemberReserveStatus.SetFocusMark = True
        Me.btnMemberReserveStatus.SetImageXGap = 0
        Me.btnMemberReserveStatus.SetImageYGap = 0
        Me.btnMemberReserveStatus.SetLeftRounding = True
        Me.btnMemberReserveStatus.SetOnOff = True
        Me.btnMemberReserveStatus.SetRightRounding = True
        Me.btnMemberReserveStatus.SetSubTextMode = False
        Me.btnMemberReserveStatus.SetXGap = 0
        Me.btnMemberReserveStatus.SetYGap = 0
        Me.btnMemberReserveStatus.Size = New System.Drawing.Size(80, 24)
        Me.btnMemberReserveStatus.TabIndex = 43
        Me.btnMemberReserveStatus.Text = "예약 현황"
        Me.btnMemberReserveStatus.UseVisualStyleBackColor = False
        '
        'btnReserveMore
        '
        Me.btnReserveMore.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnReserveMore.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnReserveMore.ForeColor = System.Drawing.Color.Black
        Me.btnReserveMore.Image = My.Resources.Resources.resultset_down
        Me.btnReserveMore.Location = New System.Drawing.Point(1162, 8)
        Me.btnReserveMore.Name = "btnReserveMore"
        Me.btnReserveMore.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Bluish
        Me.btnReserveMore.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnReserveMore.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnReserveMore.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnReserveMore.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnReserveMore.SetFocusMark = True
        Me.btnReserveMore.SetImageXGap = 0
        Me.btnReserveMore.SetImageYGap = 0
        Me.btnReserveMore.SetLeftRounding = True
        Me.btnReserveMore.SetOnOff = True
        Me.btnReserveMore.SetRightRounding = True
        Me.btnReserveMore.SetSubTextMode = False
        Me.btnReserveMore.SetXGap = 0
        Me.btnReserveMore.SetYGap = 0
        Me.btnReserveMore.Size = New System.Drawing.Size(80, 24)
        Me.btnReserveMore.TabIndex = 42
        Me.btnReserveMore.Text = "더보기"
        Me.btnReserveMore.UseVisualStyleBackColor = False
        '
        'chkMemberInfoReserve
        '
        Me.chkMemberInfoReserve.BackColor = System.Drawing.Color.Transparent
        Me.chkMemberInfoReserve.Checked = True
        Me.chkMemberInfoReserve.EventEnabled = True
        Me.chkMemberInfoReserve.fnGetText = " "
        Me.chkMemberInfoReserve.Location = New System.Drawing.Point(8, 9)
        Me.chkMemberInfoReserve.Name = "chkMemberInfoReserve"
        Me.chkMemberInfoReserve.Size = New System.Drawing.Size(24, 23)
        Me.chkMemberInfoReserve.TabIndex = 10
        '
        'btnMemberReserveAdd
        '
        Me.btnMemberReserveAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnMemberReserveAdd.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnMemberReserveAdd.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btnMemberReserveAdd.ForeColor = System.Drawing.Color.SteelBlue
        Me.btnMemberReserveAdd.Location = New System.Drawing.Point(1074, 8)
        Me.btnMemberReserveAdd.Name = "btnMemberReserveAdd"
        Me.btnMemberReserveAdd.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Bluish
        Me.btnMemberReserveAdd.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMemberReserveAdd.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMemberReserveAdd.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMemberReserveAdd.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMemberReserveAdd.SetFocusMark = True
        Me.btnMemberReserveAdd.SetImageXGap = 0
        Me.btnMemberReserveAdd.SetImageYGap = 0
        Me.btnMemberReserveAdd.SetLeftRounding = True
        Me.btnMemberReserveAdd.SetOnOff = True
        Me.btnMemberReserveAdd.SetRightRounding = True
        Me.btnMemberReserveAdd.SetSubTextMode = False
        Me.btnMemberReserveAdd.SetXGap = 0
        Me.btnMemberReserveAdd.SetYGap = 0
        Me.btnMemberReserveAdd.Size = New System.Drawing.Size(80, 24)
        Me.btnMemberReserveAdd.TabIndex = 2
        Me.btnMemberReserveAdd.Text = "예약 등록"
        Me.btnMemberReserveAdd.UseVisualStyleBackColor = False
        '
        'btnMemberReservePrint
        '
        Me.btnMemberReservePrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnMemberReservePrint.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnMemberReservePrint.ForeColor = System.Drawing.Color.Black
        Me.btnMemberReservePrint.Image = My.Resources.Resources.printer
        Me.btnMemberReservePrint.Location = New System.Drawing.Point(1290, 8)
        Me.btnMemberReservePrint.Name = "btnMemberReservePrint"
        Me.btnMemberReservePrint.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Bluish
        Me.btnMemberReservePrint.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMemberReservePrint.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMemberReservePrint.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMemberReservePrint.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMemberReservePrint.SetFocusMark = True
        Me.btnMemberReservePrint.SetImageXGap = 0
        Me.btnMemberReservePrint.SetImageYGap = 0
        Me.btnMemberReservePrint.SetLeftRounding = True
        Me.btnMemberReservePrint.SetOnOff = True
        Me.btnMemberReservePrint.SetRightRounding = True
        Me.btnMemberReservePrint.SetSubTextMode = False
        Me.btnMemberReservePrint.SetXGap = 0
        Me.btnMemberReservePrint.SetYGap = 0
        Me.btnMemberReservePrint.Size = New System.Drawing.Size(32, 24)
        Me.btnMemberReservePrint.TabIndex = 9
        Me.btnMemberReservePrint.Text = " "
        Me.btnMemberReservePrint.UseVisualStyleBackColor = False
        '
        'btnMemberReserveExcel
        '
        Me.btnMemberReserveExcel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnMemberReserveExcel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnMemberReserveExcel.ForeColor = System.Drawing.Color.Black
        Me.btnMemberReserveExcel.Image = My.Resources.Resources.excel
        Me.btnMemberReserveExcel.Location = New System.Drawing.Point(1250, 8)
        Me.btnMemberReserveExcel.Name = "btnMemberReserveExcel"
        Me.btnMemberReserveExcel.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Bluish
        Me.btnMemberReserveExcel.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMemberReserveExcel.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMemberReserveExcel.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMemberReserveExcel.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMemberReserveExcel.SetFocusMark = True
        Me.btnMemberReserveExcel.SetImageXGap = 0
        Me.btnMemberReserveExcel.SetImageYGap = 0
        Me.btnMemberReserveExcel.SetLeftRounding = True
        Me.btnMemberReserveExcel.SetOnOff = True
        Me.btnMemberReserveExcel.SetRightRounding = True
        Me.btnMemberReserveExcel.SetSubTextMode = False
        Me.btnMemberReserveExcel.SetXGap = 0
        Me.btnMemberReserveExcel.SetYGap = 0
        Me.btnMemberReserveExcel.Size = New System.Drawing.Size(32, 24)
        Me.btnMemberReserveExcel.TabIndex = 8
        Me.btnMemberReserveExcel.Text = " "
        Me.btnMemberReserveExcel.UseVisualStyleBackColor = False
        '
        'dtpMemberInfoReserve
        '
        Me.dtpMemberInfoReserve.BackColor = System.Drawing.Color.WhiteSmoke
        Me.dtpMemberInfoReserve.fnSetFastDateView = False
        Me.dtpMemberInfoReserve.fnSetViewMode = RiverControl.rcDateTermSearch.ViewMode.TermSearch
        Me.dtpMemberInfoReserve.Location = New System.Drawing.Point(32, 8)
        Me.dtpMemberInfoReserve.Name = "dtpMemberInfoReserve"
        Me.dtpMemberInfoReserve.Size = New System.Drawing.Size(304, 25)
        Me.dtpMemberInfoReserve.TabIndex = 39
        '
        'tabMemberCounsel
        '
        Me.tabMemberCounsel.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.tabMemberCounsel.Controls.Add(Me.RiverPanel2)
        Me.tabMemberCounsel.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.tabMemberCounsel.Location = New System.Drawing.Point(4, 34)
        Me.tabMemberCounsel.Margin = New System.Windows.Forms.Padding(0)
        Me.tabMemberCounsel.Name = "tabMemberCounsel"
        Me.tabMemberCounsel.Padding = New System.Windows.Forms.Padding(5, 7, 7, 6)
        Me.tabMemberCounsel.Size = New System.Drawing.Size(1344, 243)
        Me.tabMemberCounsel.TabIndex = 3
        Me.tabMemberCounsel.Text = "상담"
        '
        'RiverPanel2
        '
        Me.RiverPanel2.Controls.Add(Me.lvMemberInfoCounsel)
        Me.RiverPanel2.Controls.Add(Me.stMemberInfoCounsel)
        Me.RiverPanel2.Controls.Add(Me.Panel5)
        Me.RiverPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RiverPanel2.fnSetDiameter = 0
        Me.RiverPanel2.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.RiverPanel2.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.RiverPanel2.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.RiverPanel2.Location = New System.Drawing.Point(5, 7)
        Me.RiverPanel2.Name = "RiverPanel2"
        Me.RiverPanel2.Padding = New System.Windows.Forms.Padding(1)
        Me.RiverPanel2.Size = New System.Drawing.Size(1332, 230)
        Me.RiverPanel2.TabIndex = 41
        '
        'lvMemberInfoCounsel
        '
        Me.lvMemberInfoCounsel.AllowColumnReorder = True
        Me.lvMemberInfoCounsel.AutoNoResult = False
        Me.lvMemberInfoCounsel.AutoSort = True
        Me.lvMemberInfoCounsel.AutoSortEndUpdate = True
        Me.lvMemberInfoCounsel.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lvMemberInfoCounsel.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader19, Me.ColumnHeader20, Me.ColumnHeader21, Me.chUserNameCounsel, Me.ColumnHeader22, Me.ColumnHeader23, Me.ColumnHeader55, Me.ColumnHeader48, Me.ColumnHeader57, Me.ColumnHeader56})
        Me.lvMemberInfoCounsel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lvMemberInfoCounsel.fnSetColumnSizeSaveTF = True
        Me.lvMemberInfoCounsel.fnSetCopyTF = True
        Me.lvMemberInfoCounsel.fnSetDelTF = True
        Me.lvMemberInfoCounsel.fnUseFilterTF = False
        Me.lvMemberInfoCounsel.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lvMemberInfoCounsel.FullRowSelect = True
        Me.lvMemberInfoCounsel.GridLines = True
        Me.lvMemberInfoCounsel.HideSelection = False
        Me.lvMemberInfoCounsel.Location = New System.Drawing.Point(1, 41)
        Me.lvMemberInfoCounsel.MultiSelect = False
        Me.lvMemberInfoCounsel.Name = "lvMemberInfoCounsel"
        Me.lvMemberInfoCounsel.Size = New System.Drawing.Size(1330, 165)
        Me.lvMemberInfoCounsel.TabIndex = 1
        Me.lvMemberInfoCounsel.UseCompatibleStateImageBehavior = False
        Me.lvMemberInfoCounsel.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader19
        '
        Me.ColumnHeader19.Text = "상태"
        Me.ColumnHeader19.Width = 80
        '
        'ColumnHeader20
        '
        Me.ColumnHeader20.Text = "상담구분"
        Me.ColumnHeader20.Width = 80
        '
        'ColumnHeader21
        '
        Me.ColumnHeader21.Text = "상담방법"
        Me.ColumnHeader21.Width = 80
        '
        'chUserNameCounsel
        '
        Me.chUserNameCounsel.Text = "담당자"
        Me.chUserNameCounsel.Width = 80
        '
        'ColumnHeader22
        '
        Me.ColumnHeader22.Text = "내용"
        Me.ColumnHeader22.Width = 200
        '
        'ColumnHeader23
        '
        Me.ColumnHeader23.Text = "상담일자"
        Me.ColumnHeader23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader23.Width = 100
        '
        'ColumnHeader55
        '
        Me.ColumnHeader55.Text = "소요"
        Me.ColumnHeader55.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ColumnHeader48
        '
        Me.ColumnHeader48.Text = "완료일자"
        Me.ColumnHeader48.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader48.Width = 100
        '
        'ColumnHeader57
        '
        Me.ColumnHeader57.Text = "첨부"
        Me.ColumnHeader57.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader57.Width = 40
        '
        'ColumnHeader56
        '
        Me.ColumnHeader56.Text = "중요"
        Me.ColumnHeader56.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader56.Width = 40
        '
        'stMemberInfoCounsel
        '
        Me.stMemberInfoCounsel.BackColor = System.Drawing.Color.Transparent
        Me.stMemberInfoCounsel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.stMemberInfoCounsel.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.stMemberInfoCounsel.Location = New System.Drawing.Point(1, 206)
        Me.stMemberInfoCounsel.Name = "stMemberInfoCounsel"
        Me.stMemberInfoCounsel.Size = New System.Drawing.Size(1330, 23)
        Me.stMemberInfoCounsel.TabIndex = 2
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel5.Controls.Add(Me.btnCounselMore)
        Me.Panel5.Controls.Add(Me.btnMemberCounselDetail)
        Me.Panel5.Controls.Add(Me.chkMemberInfoCounsel)
        Me.Panel5.Controls.Add(Me.btnMemberCounselPrint)
        Me.Panel5.Controls.Add(Me.btnMemberCounselExcel)
        Me.Panel5.Controls.Add(Me.dtpMemberInfoCounsel)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel5.Location = New System.Drawing.Point(1, 1)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(1330, 40)
        Me.Panel5.TabIndex = 0
        '
        'btnCounselMore
        '
        Me.btnCounselMore.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCounselMore.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnCounselMore.ForeColor = System.Drawing.Color.Black
        Me.btnCounselMore.Image = My.Resources.Resources.resultset_down
        Me.btnCounselMore.Location = New System.Drawing.Point(1162, 8)
        Me.btnCounselMore.Name = "btnCounselMore"
        Me.btnCounselMore.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Bluish
        Me.btnCounselMore.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnCounselMore.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnCounselMore.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnCounselMore.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnCounselMore.SetFocusMark = True
        Me.btnCounselMore.SetImageXGap = 0
        Me.btnCounselMore.SetImageYGap = 0
        Me.btnCounselMore.SetLeftRounding = True
        Me.btnCounselMore.SetOnOff = True
        Me.btnCounselMore.SetRightRounding = True
        Me.btnCounselMore.SetSubTextMode = False
        Me.btnCounselMore.SetXGap = 0
        Me.btnCounselMore.SetYGap = 0
        Me.btnCounselMore.Size = New System.Drawing.Size(80, 24)
        Me.btnCounselMore.TabIndex = 43
        Me.btnCounselMore.Text = "더보기"
        Me.btnCounselMore.UseVisualStyleBackColor = False
        '
        'btnMemberCounselDetail
        '
        Me.btnMemberCounselDetail.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnMemberCounselDetail.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnMemberCounselDetail.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnMemberCounselDetail.ForeColor = System.Drawing.Color.SteelBlue
        Me.btnMemberCounselDetail.Location = New System.Drawing.Point(1074, 8)
        Me.btnMemberCounselDetail.Name = "btnMemberCounselDetail"
        Me.btnMemberCounselDetail.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Bluish
        Me.btnMemberCounselDetail.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMemberCounselDetail.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMemberCounselDetail.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMemberCounselDetail.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMemberCounselDetail.SetFocusMark = True
        Me.btnMemberCounselDetail.SetImageXGap = 0
        Me.btnMemberCounselDetail.SetImageYGap = 0
        Me.btnMemberCounselDetail.SetLeftRounding = True
        Me.btnMemberCounselDetail.SetOnOff = True
        Me.btnMemberCounselDetail.SetRightRounding = True
        Me.btnMemberCounselDetail.SetSubTextMode = False
        Me.btnMemberCounselDetail.SetXGap = 0
        Me.btnMemberCounselDetail.SetYGap = 0
        Me.btnMemberCounselDetail.Size = New System.Drawing.Size(80, 24)
        Me.btnMemberCounselDetail.TabIndex = 41
        Me.btnMemberCounselDetail.Text = "상담 차트"
        Me.btnMemberCounselDetail.UseVisualStyleBackColor = False
        '
        'chkMemberInfoCounsel
        '
        Me.chkMemberInfoCounsel.BackColor = System.Drawing.Color.Transparent
        Me.chkMemberInfoCounsel.Checked = True
        Me.chkMemberInfoCounsel.EventEnabled = True
        Me.chkMemberInfoCounsel.fnGetText = " "
        Me.chkMemberInfoCounsel.Location = New System.Drawing.Point(8, 9)
        Me.chkMemberInfoCounsel.Name = "chkMemberInfoCounsel"
        Me.chkMemberInfoCounsel.Size = New System.Drawing.Size(24, 23)
        Me.chkMemberInfoCounsel.TabIndex = 8
        '
        'btnMemberCounselPrint
        '
        Me.btnMemberCounselPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnMemberCounselPrint.BackColor = System.Drawing.Color.WhiteSmoke
    End Sub

End Class
