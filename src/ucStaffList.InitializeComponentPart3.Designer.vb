Partial Class ucStaffList
    Inherits RenriLia.uc00UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        '
        'lvStaffHoliday
        '
        Me.lvStaffHoliday.HideSelection = False
        Me.lvStaffHoliday.Location = New System.Drawing.Point(1, 41)
        Me.lvStaffHoliday.MultiSelect = False
        Me.lvStaffHoliday.Name = "lvStaffHoliday"
        Me.lvStaffHoliday.Size = New System.Drawing.Size(1164, 247)
        Me.lvStaffHoliday.TabIndex = 1
        Me.lvStaffHoliday.UseCompatibleStateImageBehavior = False
        Me.lvStaffHoliday.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader34
        '
        Me.ColumnHeader34.Text = "구분"
        Me.ColumnHeader34.Width = 100
        '
        'ColumnHeader46
        '
        Me.ColumnHeader46.Text = "상태"
        Me.ColumnHeader46.Width = 80
        '
        'ColumnHeader36
        '
        Me.ColumnHeader36.Text = "시작일자"
        Me.ColumnHeader36.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader36.Width = 100
        '
        'ColumnHeader37
        '
        Me.ColumnHeader37.Text = "종료일자"
        Me.ColumnHeader37.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader37.Width = 100
        '
        'ColumnHeader41
        '
        Me.ColumnHeader41.Text = "사용일수"
        Me.ColumnHeader41.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader41.Width = 80
        '
        'ColumnHeader42
        '
        Me.ColumnHeader42.Text = "사유"
        Me.ColumnHeader42.Width = 200
        '
        'ColumnHeader45
        '
        Me.ColumnHeader45.Text = "비상연락망"
        Me.ColumnHeader45.Width = 200
        '
        'ColumnHeader43
        '
        Me.ColumnHeader43.Text = "기타 메모"
        Me.ColumnHeader43.Width = 200
        '
        'ColumnHeader44
        '
        Me.ColumnHeader44.Text = "신청일자"
        Me.ColumnHeader44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader44.Width = 100
        '
        'stStaffHoliday
        '
        Me.stStaffHoliday.BackColor = System.Drawing.Color.Transparent
        Me.stStaffHoliday.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.stStaffHoliday.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.stStaffHoliday.Location = New System.Drawing.Point(1, 288)
        Me.stStaffHoliday.Name = "stStaffHoliday"
        Me.stStaffHoliday.Size = New System.Drawing.Size(1164, 23)
        Me.stStaffHoliday.TabIndex = 2
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel6.Controls.Add(Me.btnStaffHolidayDeny)
        Me.Panel6.Controls.Add(Me.btnStaffHolidayAccept)
        Me.Panel6.Controls.Add(Me.btnStaffHolidayModify)
        Me.Panel6.Controls.Add(Me.btnStaffHolidayRemove)
        Me.Panel6.Controls.Add(Me.dtpStaffHoliday)
        Me.Panel6.Controls.Add(Me.btnStaffHolidayPrint)
        Me.Panel6.Controls.Add(Me.btnStaffHolidayExcel)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel6.Location = New System.Drawing.Point(1, 1)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(1164, 40)
        Me.Panel6.TabIndex = 0
        '
        'btnStaffHolidayDeny
        '
        Me.btnStaffHolidayDeny.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnStaffHolidayDeny.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnStaffHolidayDeny.ForeColor = System.Drawing.Color.Black
        Me.btnStaffHolidayDeny.Location = New System.Drawing.Point(820, 8)
        Me.btnStaffHolidayDeny.Name = "btnStaffHolidayDeny"
        Me.btnStaffHolidayDeny.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.색상반전
        Me.btnStaffHolidayDeny.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnStaffHolidayDeny.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnStaffHolidayDeny.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnStaffHolidayDeny.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnStaffHolidayDeny.SetFocusMark = True
        Me.btnStaffHolidayDeny.SetImageXGap = 0
        Me.btnStaffHolidayDeny.SetImageYGap = 0
        Me.btnStaffHolidayDeny.SetLeftRounding = True
        Me.btnStaffHolidayDeny.SetOnOff = True
        Me.btnStaffHolidayDeny.SetRightRounding = True
        Me.btnStaffHolidayDeny.SetSubTextMode = False
        Me.btnStaffHolidayDeny.SetXGap = 0
        Me.btnStaffHolidayDeny.SetYGap = 0
        Me.btnStaffHolidayDeny.Size = New System.Drawing.Size(80, 24)
        Me.btnStaffHolidayDeny.TabIndex = 45
        Me.btnStaffHolidayDeny.Text = "반려"
        Me.btnStaffHolidayDeny.UseVisualStyleBackColor = False
        '
        'btnStaffHolidayAccept
        '
        Me.btnStaffHolidayAccept.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnStaffHolidayAccept.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnStaffHolidayAccept.ForeColor = System.Drawing.Color.Black
        Me.btnStaffHolidayAccept.Location = New System.Drawing.Point(732, 8)
        Me.btnStaffHolidayAccept.Name = "btnStaffHolidayAccept"
        Me.btnStaffHolidayAccept.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.색상반전
        Me.btnStaffHolidayAccept.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnStaffHolidayAccept.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnStaffHolidayAccept.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnStaffHolidayAccept.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnStaffHolidayAccept.SetFocusMark = True
        Me.btnStaffHolidayAccept.SetImageXGap = 0
        Me.btnStaffHolidayAccept.SetImageYGap = 0
        Me.btnStaffHolidayAccept.SetLeftRounding = True
        Me.btnStaffHolidayAccept.SetOnOff = True
        Me.btnStaffHolidayAccept.SetRightRounding = True
        Me.btnStaffHolidayAccept.SetSubTextMode = False
        Me.btnStaffHolidayAccept.SetXGap = 0
        Me.btnStaffHolidayAccept.SetYGap = 0
        Me.btnStaffHolidayAccept.Size = New System.Drawing.Size(80, 24)
        Me.btnStaffHolidayAccept.TabIndex = 44
        Me.btnStaffHolidayAccept.Text = "승인"
        Me.btnStaffHolidayAccept.UseVisualStyleBackColor = False
        '
        'btnStaffHolidayModify
        '
        Me.btnStaffHolidayModify.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnStaffHolidayModify.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnStaffHolidayModify.ForeColor = System.Drawing.Color.Black
        Me.btnStaffHolidayModify.Location = New System.Drawing.Point(908, 8)
        Me.btnStaffHolidayModify.Name = "btnStaffHolidayModify"
        Me.btnStaffHolidayModify.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.색상반전
        Me.btnStaffHolidayModify.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnStaffHolidayModify.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnStaffHolidayModify.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnStaffHolidayModify.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnStaffHolidayModify.SetFocusMark = True
        Me.btnStaffHolidayModify.SetImageXGap = 0
        Me.btnStaffHolidayModify.SetImageYGap = 0
        Me.btnStaffHolidayModify.SetLeftRounding = True
        Me.btnStaffHolidayModify.SetOnOff = True
        Me.btnStaffHolidayModify.SetRightRounding = True
        Me.btnStaffHolidayModify.SetSubTextMode = False
        Me.btnStaffHolidayModify.SetXGap = 0
        Me.btnStaffHolidayModify.SetYGap = 0
        Me.btnStaffHolidayModify.Size = New System.Drawing.Size(80, 24)
        Me.btnStaffHolidayModify.TabIndex = 42
        Me.btnStaffHolidayModify.Text = "수정"
        Me.btnStaffHolidayModify.UseVisualStyleBackColor = False
        '
        'btnStaffHolidayRemove
        '
        Me.btnStaffHolidayRemove.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnStaffHolidayRemove.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnStaffHolidayRemove.ForeColor = System.Drawing.Color.Black
        Me.btnStaffHolidayRemove.Location = New System.Drawing.Point(996, 8)
        Me.btnStaffHolidayRemove.Name = "btnStaffHolidayRemove"
        Me.btnStaffHolidayRemove.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.색상반전
        Me.btnStaffHolidayRemove.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnStaffHolidayRemove.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnStaffHolidayRemove.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnStaffHolidayRemove.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnStaffHolidayRemove.SetFocusMark = True
        Me.btnStaffHolidayRemove.SetImageXGap = 0
        Me.btnStaffHolidayRemove.SetImageYGap = 0
        Me.btnStaffHolidayRemove.SetLeftRounding = True
        Me.btnStaffHolidayRemove.SetOnOff = True
        Me.btnStaffHolidayRemove.SetRightRounding = True
        Me.btnStaffHolidayRemove.SetSubTextMode = False
        Me.btnStaffHolidayRemove.SetXGap = 0
        Me.btnStaffHolidayRemove.SetYGap = 0
        Me.btnStaffHolidayRemove.Size = New System.Drawing.Size(80, 24)
        Me.btnStaffHolidayRemove.TabIndex = 43
        Me.btnStaffHolidayRemove.Text = "삭제"
        Me.btnStaffHolidayRemove.UseVisualStyleBackColor = False
        '
        'dtpStaffHoliday
        '
        Me.dtpStaffHoliday.BackColor = System.Drawing.Color.WhiteSmoke
        Me.dtpStaffHoliday.fnSetFastDateView = True
        Me.dtpStaffHoliday.fnSetViewMode = RiverControl.rcDateTermSearch.ViewMode.월
        Me.dtpStaffHoliday.Location = New System.Drawing.Point(8, 8)
        Me.dtpStaffHoliday.Name = "dtpStaffHoliday"
        Me.dtpStaffHoliday.Size = New System.Drawing.Size(304, 25)
        Me.dtpStaffHoliday.TabIndex = 41
        '
        'btnStaffHolidayPrint
        '
        Me.btnStaffHolidayPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnStaffHolidayPrint.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnStaffHolidayPrint.ForeColor = System.Drawing.Color.Black
        Me.btnStaffHolidayPrint.Image = My.Resources.Resources.printer
        Me.btnStaffHolidayPrint.Location = New System.Drawing.Point(1124, 8)
        Me.btnStaffHolidayPrint.Name = "btnStaffHolidayPrint"
        Me.btnStaffHolidayPrint.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.색상반전
        Me.btnStaffHolidayPrint.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnStaffHolidayPrint.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnStaffHolidayPrint.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnStaffHolidayPrint.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnStaffHolidayPrint.SetFocusMark = True
        Me.btnStaffHolidayPrint.SetImageXGap = 0
        Me.btnStaffHolidayPrint.SetImageYGap = 0
        Me.btnStaffHolidayPrint.SetLeftRounding = True
        Me.btnStaffHolidayPrint.SetOnOff = True
        Me.btnStaffHolidayPrint.SetRightRounding = True
        Me.btnStaffHolidayPrint.SetSubTextMode = False
        Me.btnStaffHolidayPrint.SetXGap = 0
        Me.btnStaffHolidayPrint.SetYGap = 0
        Me.btnStaffHolidayPrint.Size = New System.Drawing.Size(32, 24)
        Me.btnStaffHolidayPrint.TabIndex = 9
        Me.btnStaffHolidayPrint.Text = " "
        Me.btnStaffHolidayPrint.UseVisualStyleBackColor = False
        '
        'btnStaffHolidayExcel
        '
        Me.btnStaffHolidayExcel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnStaffHolidayExcel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnStaffHolidayExcel.ForeColor = System.Drawing.Color.Black
        Me.btnStaffHolidayExcel.Image = My.Resources.Resources.excel
        Me.btnStaffHolidayExcel.Location = New System.Drawing.Point(1084, 8)
        Me.btnStaffHolidayExcel.Name = "btnStaffHolidayExcel"
        Me.btnStaffHolidayExcel.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.색상반전
        Me.btnStaffHolidayExcel.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnStaffHolidayExcel.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnStaffHolidayExcel.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnStaffHolidayExcel.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnStaffHolidayExcel.SetFocusMark = True
        Me.btnStaffHolidayExcel.SetImageXGap = 0
        Me.btnStaffHolidayExcel.SetImageYGap = 0
        Me.btnStaffHolidayExcel.SetLeftRounding = True
        Me.btnStaffHolidayExcel.SetOnOff = True
        Me.btnStaffHolidayExcel.SetRightRounding = True
        Me.btnStaffHolidayExcel.SetSubTextMode = False
        Me.btnStaffHolidayExcel.SetXGap = 0
        Me.btnStaffHolidayExcel.SetYGap = 0
        Me.btnStaffHolidayExcel.Size = New System.Drawing.Size(32, 24)
        Me.btnStaffHolidayExcel.TabIndex = 8
        Me.btnStaffHolidayExcel.Text = " "
        Me.btnStaffHolidayExcel.UseVisualStyleBackColor = False
        '
        'tabStaffPay
        '
        Me.tabStaffPay.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.tabStaffPay.Controls.Add(Me.RiverPanel2)
        Me.tabStaffPay.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.tabStaffPay.Location = New System.Drawing.Point(4, 34)
        Me.tabStaffPay.Margin = New System.Windows.Forms.Padding(0)
        Me.tabStaffPay.Name = "tabStaffPay"
        Me.tabStaffPay.Padding = New System.Windows.Forms.Padding(5, 7, 7, 6)
        Me.tabStaffPay.Size = New System.Drawing.Size(1178, 325)
        Me.tabStaffPay.TabIndex = 3
        Me.tabStaffPay.Text = "급여지급"
        '
        'RiverPanel2
        '
        Me.RiverPanel2.Controls.Add(Me.lvStaffPay)
        Me.RiverPanel2.Controls.Add(Me.Panel7)
        Me.RiverPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RiverPanel2.fnSetDiameter = 0
        Me.RiverPanel2.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.RiverPanel2.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.RiverPanel2.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.RiverPanel2.Location = New System.Drawing.Point(5, 7)
        Me.RiverPanel2.Name = "RiverPanel2"
        Me.RiverPanel2.Padding = New System.Windows.Forms.Padding(1)
        Me.RiverPanel2.Size = New System.Drawing.Size(1166, 312)
        Me.RiverPanel2.TabIndex = 41
        '
        'lvStaffPay
        '
        Me.lvStaffPay.AllowColumnReorder = True
        Me.lvStaffPay.AutoNoResult = False
        Me.lvStaffPay.AutoSort = True
        Me.lvStaffPay.AutoSortEndUpdate = True
        Me.lvStaffPay.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lvStaffPay.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader22, Me.ColumnHeader23, Me.ColumnHeader25, Me.ColumnHeader26, Me.ColumnHeader27, Me.ColumnHeader28, Me.ColumnHeader29})
        Me.lvStaffPay.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lvStaffPay.fnSetColumnSizeSaveTF = True
        Me.lvStaffPay.fnSetCopyTF = True
        Me.lvStaffPay.fnSetDelTF = True
        Me.lvStaffPay.fnUseFilterTF = False
        Me.lvStaffPay.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lvStaffPay.FullRowSelect = True
        Me.lvStaffPay.GridLines = True
        Me.lvStaffPay.HideSelection = False
        Me.lvStaffPay.Location = New System.Drawing.Point(1, 41)
        Me.lvStaffPay.MultiSelect = False
        Me.lvStaffPay.Name = "lvStaffPay"
        Me.lvStaffPay.Size = New System.Drawing.Size(1164, 270)
        Me.lvStaffPay.TabIndex = 1
        Me.lvStaffPay.UseCompatibleStateImageBehavior = False
        Me.lvStaffPay.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader22
        '
        Me.ColumnHeader22.Text = "지급일자"
        Me.ColumnHeader22.Width = 100
        '
        'ColumnHeader23
        '
        Me.ColumnHeader23.Text = "월분"
        Me.ColumnHeader23.Width = 100
        '
        'ColumnHeader25
        '
        Me.ColumnHeader25.Text = "기본급"
        Me.ColumnHeader25.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader25.Width = 100
        '
        'ColumnHeader26
        '
        Me.ColumnHeader26.Text = "지급합계"
        Me.ColumnHeader26.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader26.Width = 100
        '
        'ColumnHeader27
        '
        Me.ColumnHeader27.Text = "공제합계"
        Me.ColumnHeader27.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader27.Width = 100
        '
        'ColumnHeader28
        '
        Me.ColumnHeader28.Text = "차인지급액"
        Me.ColumnHeader28.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader28.Width = 100
        '
        'ColumnHeader29
        '
        Me.ColumnHeader29.Text = "기타 메모"
        Me.ColumnHeader29.Width = 300
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel7.Controls.Add(Me.btnStaffPayPrint)
        Me.Panel7.Controls.Add(Me.btnStaffPayExcel)
        Me.Panel7.Controls.Add(Me.btnStaffPayModify)
        Me.Panel7.Controls.Add(Me.btnStaffPayRemove)
        Me.Panel7.Controls.Add(Me.dtpStaffPay)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel7.Location = New System.Drawing.Point(1, 1)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(1164, 40)
        Me.Panel7.TabIndex = 0
        '
        'btnStaffPayPrint
        '
        Me.btnStaffPayPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnStaffPayPrint.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnStaffPayPrint.ForeColor = System.Drawing.Color.Black
        Me.btnStaffPayPrint.Image = My.Resources.Resources.printer
        Me.btnStaffPayPrint.Location = New System.Drawing.Point(1124, 8)
        Me.btnStaffPayPrint.Name = "btnStaffPayPrint"
        Me.btnStaffPayPrint.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.색상반전
        Me.btnStaffPayPrint.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnStaffPayPrint.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnStaffPayPrint.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnStaffPayPrint.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnStaffPayPrint.SetFocusMark = True
        Me.btnStaffPayPrint.SetImageXGap = 0
        Me.btnStaffPayPrint.SetImageYGap = 0
        Me.btnStaffPayPrint.SetLeftRounding = True
        Me.btnStaffPayPrint.SetOnOff = True
        Me.btnStaffPayPrint.SetRightRounding = True
        Me.btnStaffPayPrint.SetSubTextMode = False
        Me.btnStaffPayPrint.SetXGap = 0
        Me.btnStaffPayPrint.SetYGap = 0
        Me.btnStaffPayPrint.Size = New System.Drawing.Size(32, 24)
        Me.btnStaffPayPrint.TabIndex = 7
        Me.btnStaffPayPrint.Text = " "
        Me.btnStaffPayPrint.UseVisualStyleBackColor = False
        '
        'btnStaffPayExcel
        '
        Me.btnStaffPayExcel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnStaffPayExcel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnStaffPayExcel.ForeColor = System.Drawing.Color.Black
        Me.btnStaffPayExcel.Image = My.Resources.Resources.excel
        Me.btnStaffPayExcel.Location = New System.Drawing.Point(1084, 8)
        Me.btnStaffPayExcel.Name = "btnStaffPayExcel"
        Me.btnStaffPayExcel.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.색상반전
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
        Me.btnStaffPayExcel.Size = New System.Drawing.Size(32, 24)
        Me.btnStaffPayExcel.TabIndex = 6
        Me.btnStaffPayExcel.Text = " "
        Me.btnStaffPayExcel.UseVisualStyleBackColor = False
        '
        'btnStaffPayModify
        '
        Me.btnStaffPayModify.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnStaffPayModify.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnStaffPayModify.ForeColor = System.Drawing.Color.Black
        Me.btnStaffPayModify.Location = New System.Drawing.Point(908, 8)
        Me.btnStaffPayModify.Name = "btnStaffPayModify"
        Me.btnStaffPayModify.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.색상반전
        Me.btnStaffPayModify.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnStaffPayModify.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnStaffPayModify.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnStaffPayModify.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnStaffPayModify.SetFocusMark = True
        Me.btnStaffPayModify.SetImageXGap = 0
        Me.btnStaffPayModify.SetImageYGap = 0
        Me.btnStaffPayModify.SetLeftRounding = True
        Me.btnStaffPayModify.SetOnOff = True
        Me.btnStaffPayModify.SetRightRounding = True
        Me.btnStaffPayModify.SetSubTextMode = False
        Me.btnStaffPayModify.SetXGap = 0
        Me.btnStaffPayModify.SetYGap = 0
        Me.btnStaffPayModify.Size = New System.Drawing.Size(80, 24)
        Me.btnStaffPayModify.TabIndex = 3
        Me.btnStaffPayModify.Text = "수정"
        Me.btnStaffPayModify.UseVisualStyleBackColor = False
        '
        'btnStaffPayRemove
        '
        Me.btnStaffPayRemove.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnStaffPayRemove.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnStaffPayRemove.ForeColor = System.Drawing.Color.Black
        Me.btnStaffPayRemove.Location = New System.Drawing.Point(996, 8)
        Me.btnStaffPayRemove.Name = "btnStaffPayRemove"
        Me.btnStaffPayRemove.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.색상반전
        Me.btnStaffPayRemove.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnStaffPayRemove.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnStaffPayRemove.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnStaffPayRemove.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnStaffPayRemove.SetFocusMark = True
        Me.btnStaffPayRemove.SetImageXGap = 0
        Me.btnStaffPayRemove.SetImageYGap = 0
        Me.btnStaffPayRemove.SetLeftRounding = True
        Me.btnStaffPayRemove.SetOnOff = True
        Me.btnStaffPayRemove.SetRightRounding = True
        Me.btnStaffPayRemove.SetSubTextMode = False
        Me.btnStaffPayRemove.SetXGap = 0
        Me.btnStaffPayRemove.SetYGap = 0
        Me.btnStaffPayRemove.Size = New System.Drawing.Size(80, 24)
        Me.btnStaffPayRemove.TabIndex = 5
        Me.btnStaffPayRemove.Text = "삭제"
        Me.btnStaffPayRemove.UseVisualStyleBackColor = False
        '
        'dtpStaffPay
        '
        Me.dtpStaffPay.BackColor = System.Drawing.Color.WhiteSmoke
        Me.dtpStaffPay.fnSetFastDateView = True
        Me.dtpStaffPay.fnSetViewMode = RiverControl.rcDateTermSearch.ViewMode.월
        Me.dtpStaffPay.Location = New System.Drawing.Point(8, 8)
        Me.dtpStaffPay.Name = "dtpStaffPay"
        Me.dtpStaffPay.Size = New System.Drawing.Size(304, 25)
        Me.dtpStaffPay.TabIndex = 40
        '
        'tabStaffSalary
        '
        Me.tabStaffSalary.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.tabStaffSalary.Controls.Add(Me.RiverPanel4)
        Me.tabStaffSalary.Location = New System.Drawing.Point(4, 34)
        Me.tabStaffSalary.Margin = New System.Windows.Forms.Padding(0)
        Me.tabStaffSalary.Name = "tabStaffSalary"
        Me.tabStaffSalary.Padding = New System.Windows.Forms.Padding(5, 7, 7, 6)
        Me.tabStaffSalary.Size = New System.Drawing.Size(1178, 325)
        Me.tabStaffSalary.TabIndex = 11
        Me.tabStaffSalary.Text = "급여계약"
        '
        'RiverPanel4
        '
        Me.RiverPanel4.Controls.Add(Me.lvStaffSalary)
        Me.RiverPanel4.Controls.Add(Me.Panel2)
        Me.RiverPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RiverPanel4.fnSetDiameter = 0
        Me.RiverPanel4.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.RiverPanel4.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.RiverPanel4.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.RiverPanel4.Location = New System.Drawing.Point(5, 7)
        Me.RiverPanel4.Name = "RiverPanel4"
        Me.RiverPanel4.Padding = New System.Windows.Forms.Padding(1)
        Me.RiverPanel4.Size = New System.Drawing.Size(1166, 312)
        Me.RiverPanel4.TabIndex = 42
        '
        'lvStaffSalary
        '
        Me.lvStaffSalary.AllowColumnReorder = True
        Me.lvStaffSalary.AutoNoResult = False
        Me.lvStaffSalary.AutoSort = True
        Me.lvStaffSalary.AutoSortEndUpdate = True
        Me.lvStaffSalary.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lvStaffSalary.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader10, Me.ColumnHeader11, Me.ColumnHeader12, Me.ColumnHeader21, Me.ColumnHeader15, Me.ColumnHeader19, Me.ColumnHeader20})
        Me.lvStaffSalary.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lvStaffSalary.fnSetColumnSizeSaveTF = True
        Me.lvStaffSalary.fnSetCopyTF = True
        Me.lvStaffSalary.fnSetDelTF = True
        Me.lvStaffSalary.fnUseFilterTF = False
        Me.lvStaffSalary.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lvStaffSalary.FullRowSelect = True
        Me.lvStaffSalary.GridLines = True
        Me.lvStaffSalary.HideSelection = False
        Me.lvStaffSalary.Location = New System.Drawing.Point(1, 41)
        Me.lvStaffSalary.MultiSelect = False
        Me.lvStaffSalary.Name = "lvStaffSalary"
        Me.lvStaffSalary.Size = New System.Drawing.Size(1164, 270)
        Me.lvStaffSalary.TabIndex = 1
        Me.lvStaffSalary.UseCompatibleStateImageBehavior = False
        Me.lvStaffSalary.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader10
        '
        Me.ColumnHeader10.Text = "적용 기간"
        Me.ColumnHeader10.Width = 200
        '
        'ColumnHeader11
        '
        Me.ColumnHeader11.Text = "구분"
        '
        'ColumnHeader12
        '
        Me.ColumnHeader12.Text = "기본급"
        Me.ColumnHeader12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader12.Width = 100
        '
        'ColumnHeader21
        '
        Me.ColumnHeader21.Text = "연봉"
        Me.ColumnHeader21.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader21.Width = 100
        '
        'ColumnHeader15
        '
        Me.ColumnHeader15.Text = "지급 일자"
        Me.ColumnHeader15.Width = 100
        '
        'ColumnHeader19
        '
        Me.ColumnHeader19.Text = "지급 방법"
        Me.ColumnHeader19.Width = 100
        '
        'ColumnHeader20
        '
        Me.ColumnHeader20.Text = "기타 메모"
        Me.ColumnHeader20.Width = 200
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel2.Controls.Add(Me.btnStaffSalaryPrint)
        Me.Panel2.Controls.Add(Me.btnStaffSalaryExcel)
        Me.Panel2.Controls.Add(Me.btnStaffSalaryModify)
        Me.Panel2.Controls.Add(Me.btnStaffSalaryRemove)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(1, 1)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1164, 40)
        Me.Panel2.TabIndex = 0
        '
        'btnStaffSalaryPrint
        '
        Me.btnStaffSalaryPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnStaffSalaryPrint.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnStaffSalaryPrint.ForeColor = System.Drawing.Color.Black
        Me.btnStaffSalaryPrint.Image = My.Resources.Resources.printer
        Me.btnStaffSalaryPrint.Location = New System.Drawing.Point(1124, 8)
        Me.btnStaffSalaryPrint.Name = "btnStaffSalaryPrint"
        Me.btnStaffSalaryPrint.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.색상반전
        Me.btnStaffSalaryPrint.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnStaffSalaryPrint.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnStaffSalaryPrint.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnStaffSalaryPrint.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnStaffSalaryPrint.SetFocusMark = True
        Me.btnStaffSalaryPrint.SetImageXGap = 0
        Me.btnStaffSalaryPrint.SetImageYGap = 0
        Me.btnStaffSalaryPrint.SetLeftRounding = True
        Me.btnStaffSalaryPrint.SetOnOff = True
        Me.btnStaffSalaryPrint.SetRightRounding = True
        Me.btnStaffSalaryPrint.SetSubTextMode = False
        Me.btnStaffSalaryPrint.SetXGap = 0
        Me.btnStaffSalaryPrint.SetYGap = 0
        Me.btnStaffSalaryPrint.Size = New System.Drawing.Size(32, 24)
        Me.btnStaffSalaryPrint.TabIndex = 7
        Me.btnStaffSalaryPrint.Text = " "
        Me.btnStaffSalaryPrint.UseVisualStyleBackColor = False
        '
        'btnStaffSalaryExcel
        '
        Me.btnStaffSalaryExcel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnStaffSalaryExcel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnStaffSalaryExcel.ForeColor = System.Drawing.Color.Black
        Me.btnStaffSalaryExcel.Image = My.Resources.Resources.excel
        Me.btnStaffSalaryExcel.Location = New System.Drawing.Point(1084, 8)
        Me.btnStaffSalaryExcel.Name = "btnStaffSalaryExcel"
        Me.btnStaffSalaryExcel.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.색상반전
        Me.btnStaffSalaryExcel.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnStaffSalaryExcel.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnStaffSalaryExcel.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnStaffSalaryExcel.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnStaffSalaryExcel.SetFocusMark = True
        Me.btnStaffSalaryExcel.SetImageXGap = 0
        Me.btnStaffSalaryExcel.SetImageYGap = 0
        Me.btnStaffSalaryExcel.SetLeftRounding = True
        Me.btnStaffSalaryExcel.SetOnOff = True
        Me.btnStaffSalaryExcel.SetRightRounding = True
        Me.btnStaffSalaryExcel.SetSubTextMode = False
        Me.btnStaffSalaryExcel.SetXGap = 0
        Me.btnStaffSalaryExcel.SetYGap = 0
        Me.btnStaffSalaryExcel.Size = New System.Drawing.Size(32, 24)
        Me.btnStaffSalaryExcel.TabIndex = 6
        Me.btnStaffSalaryExcel.Text = " "
        Me.btnStaffSalaryExcel.UseVisualStyleBackColor = False
        '
        'btnStaffSalaryModify
        '
        Me.btnStaffSalaryModify.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnStaffSalaryModify.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnStaffSalaryModify.ForeColor = System.Drawing.Color.Black
        Me.btnStaffSalaryModify.Location = New System.Drawing.Point(908, 8)
        Me.btnStaffSalaryModify.Name = "btnStaffSalaryModify"
        Me.btnStaffSalaryModify.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.색상반전
        Me.btnStaffSalaryModify.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnStaffSalaryModify.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnStaffSalaryModify.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnStaffSalaryModify.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnStaffSalaryModify.SetFocusMark = True
        Me.btnStaffSalaryModify.SetImageXGap = 0
        Me.btnStaffSalaryModify.SetImageYGap = 0
        Me.btnStaffSalaryModify.SetLeftRounding = True
        Me.btnStaffSalaryModify.SetOnOff = True
        Me.btnStaffSalaryModify.SetRightRounding = True
        Me.btnStaffSalaryModify.SetSubTextMode = False
        Me.btnStaffSalaryModify.SetXGap = 0
        Me.btnStaffSalaryModify.SetYGap = 0
        Me.btnStaffSalaryModify.Size = New System.Drawing.Size(80, 24)
        Me.btnStaffSalaryModify.TabIndex = 3
        Me.btnStaffSalaryModify.Text = "수정"
        Me.btnStaffSalaryModify.UseVisualStyleBackColor = False
        '
        'btnStaffSalaryRemove
        '
        Me.btnStaffSalaryRemove.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnStaffSalaryRemove.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnStaffSalaryRemove.ForeColor = System.Drawing.Color.Black
        Me.btnStaffSalaryRemove.Location = New System.Drawing.Point(996, 8)
        Me.btnStaffSalaryRemove.Name = "btnStaffSalaryRemove"
        Me.btnStaffSalaryRemove.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.색상반전
        Me.btnStaffSalaryRemove.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnStaffSalaryRemove.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnStaffSalaryRemove.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnStaffSalaryRemove.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnStaffSalaryRemove.SetFocusMark = True
        Me.btnStaffSalaryRemove.SetImageXGap = 0
        Me.btnStaffSalaryRemove.SetImageYGap = 0
        Me.btnStaffSalaryRemove.SetLeftRounding = True
        Me.btnStaffSalaryRemove.SetOnOff = True
        Me.btnStaffSalaryRemove.SetRightRounding = True
        Me.btnStaffSalaryRemove.SetSubTextMode = False
        Me.btnStaffSalaryRemove.SetXGap = 0
        Me.btnStaffSalaryRemove.SetYGap = 0
        Me.btnStaffSalaryRemove.Size = New System.Drawing.Size(80, 24)
        Me.btnStaffSalaryRemove.TabIndex = 5
        Me.btnStaffSalaryRemove.Text = "삭제"
        Me.btnStaffSalaryRemove.UseVisualStyleBackColor = False
        '
        'tabStaffFile
        '
        Me.tabStaffFile.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.tabStaffFile.Controls.Add(Me.RiverPanel12)
        Me.tabStaffFile.Location = New System.Drawing.Point(4, 34)
        Me.tabStaffFile.Margin = New System.Windows.Forms.Padding(0)
        Me.tabStaffFile.Name = "tabStaffFile"
        Me.tabStaffFile.Padding = New System.Windows.Forms.Padding(5, 7, 7, 6)
        Me.tabStaffFile.Size = New System.Drawing.Size(1178, 325)
        Me.tabStaffFile.TabIndex = 12
        Me.tabStaffFile.Text = "문서"
        '
        'RiverPanel12
        '
        Me.RiverPanel12.Controls.Add(Me.lvMemberInfoFile)
        Me.RiverPanel12.Controls.Add(Me.stMemberInfoFile)
        Me.RiverPanel12.Controls.Add(Me.Panel12)
        Me.RiverPanel12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RiverPanel12.fnSetDiameter = 0
        Me.RiverPanel12.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.RiverPanel12.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.RiverPanel12.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.RiverPanel12.Location = New System.Drawing.Point(5, 7)
        Me.RiverPanel12.Name = "RiverPanel12"
        Me.RiverPanel12.Padding = New System.Windows.Forms.Padding(1)
        Me.RiverPanel12.Size = New System.Drawing.Size(1166, 312)
        Me.RiverPanel12.TabIndex = 43
        '
        'lvMemberInfoFile
        '
        Me.lvMemberInfoFile.AllowColumnReorder = True
        Me.lvMemberInfoFile.AutoNoResult = False
        Me.lvMemberInfoFile.AutoSort = True
        Me.lvMemberInfoFile.AutoSortEndUpdate = True
        Me.lvMemberInfoFile.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lvMemberInfoFile.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader69, Me.ColumnHeader70, Me.ColumnHeader71, Me.ColumnHeader72, Me.ColumnHeader73})
        Me.lvMemberInfoFile.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lvMemberInfoFile.fnSetColumnSizeSaveTF = True
        Me.lvMemberInfoFile.fnSetCopyTF = True
        Me.lvMemberInfoFile.fnSetDelTF = True
        Me.lvMemberInfoFile.fnUseFilterTF = False
        Me.lvMemberInfoFile.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lvMemberInfoFile.FullRowSelect = True
        Me.lvMemberInfoFile.GridLines = True
        Me.lvMemberInfoFile.HideSelection = False
        Me.lvMemberInfoFile.Location = New System.Drawing.Point(1, 41)
        Me.lvMemberInfoFile.MultiSelect = False
        Me.lvMemberInfoFile.Name = "lvMemberInfoFile"
        Me.lvMemberInfoFile.Size = New System.Drawing.Size(1164, 247)
        Me.lvMemberInfoFile.TabIndex = 1
        Me.lvMemberInfoFile.UseCompatibleStateImageBehavior = False
        Me.lvMemberInfoFile.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader69
        '
        Me.ColumnHeader69.Text = "문서 제목"
        Me.ColumnHeader69.Width = 200
        '
        'ColumnHeader70
        '
        Me.ColumnHeader70.Text = "파일명"
        Me.ColumnHeader70.Width = 200
        '
        'ColumnHeader71
        '
        Me.ColumnHeader71.Text = "용량"
        Me.ColumnHeader71.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader71.Width = 100
        '
        'ColumnHeader72
        '
        Me.ColumnHeader72.Text = "문서 메모"
        Me.ColumnHeader72.Width = 400
        '
        'ColumnHeader73
        '
        Me.ColumnHeader73.Text = "등록일자"
        Me.ColumnHeader73.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader73.Width = 100
        '
        'stMemberInfoFile
        '
        Me.stMemberInfoFile.BackColor = System.Drawing.Color.Transparent
        Me.stMemberInfoFile.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.stMemberInfoFile.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.stMemberInfoFile.Location = New System.Drawing.Point(1, 288)
        Me.stMemberInfoFile.Name = "stMemberInfoFile"
        Me.stMemberInfoFile.Size = New System.Drawing.Size(1164, 23)
        Me.stMemberInfoFile.TabIndex = 2
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel12.Controls.Add(Me.btnMemberFileKeyword)
        Me.Panel12.Controls.Add(Me.txtMemberFileKeyword)
        Me.Panel12.Controls.Add(Me.btnMemberFileAdd)
        Me.Panel12.Controls.Add(Me.btnMemberFilePrint)
        Me.Panel12.Controls.Add(Me.btnMemberFileExcel)
        Me.Panel12.Controls.Add(Me.btnMemberFileDownload)
        Me.Panel12.Controls.Add(Me.btnMemberFileModify)
        Me.Panel12.Controls.Add(Me.btnMemberFileRemove)
        Me.Panel12.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel12.Location = New System.Drawing.Point(1, 1)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(1164, 40)
        Me.Panel12.TabIndex = 0
        '
        'btnMemberFileKeyword
        '
        Me.btnMemberFileKeyword.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnMemberFileKeyword.ForeColor = System.Drawing.Color.Black
        Me.btnMemberFileKeyword.Location = New System.Drawing.Point(144, 8)
        Me.btnMemberFileKeyword.Name = "btnMemberFileKeyword"
        Me.btnMemberFileKeyword.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.색상반전
        Me.btnMemberFileKeyword.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMemberFileKeyword.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMemberFileKeyword.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMemberFileKeyword.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMemberFileKeyword.SetFocusMark = True
        Me.btnMemberFileKeyword.SetImageXGap = 0
        Me.btnMemberFileKeyword.SetImageYGap = 0
        Me.btnMemberFileKeyword.SetLeftRounding = True
        Me.btnMemberFileKeyword.SetOnOff = True
        Me.btnMemberFileKeyword.SetRightRounding = True
        Me.btnMemberFileKeyword.SetSubTextMode = False
        Me.btnMemberFileKeyword.SetXGap = 0
        Me.btnMemberFileKeyword.SetYGap = 0
        Me.btnMemberFileKeyword.Size = New System.Drawing.Size(48, 24)
        Me.btnMemberFileKeyword.TabIndex = 36
        Me.btnMemberFileKeyword.Text = "검색"
        Me.btnMemberFileKeyword.UseVisualStyleBackColor = False
        '
        'txtMemberFileKeyword
        '
        Me.txtMemberFileKeyword.BackColor = System.Drawing.Color.White
        Me.txtMemberFileKeyword.ForeColor = System.Drawing.Color.Black
        Me.txtMemberFileKeyword.Location = New System.Drawing.Point(8, 8)
        Me.txtMemberFileKeyword.MaxLength = 20
        Me.txtMemberFileKeyword.Name = "txtMemberFileKeyword"
        Me.txtMemberFileKeyword.SetBackColor = System.Drawing.Color.White
        Me.txtMemberFileKeyword.SetBackColorChange = True
        Me.txtMemberFileKeyword.SetEnterToTabTF = False
        Me.txtMemberFileKeyword.SetForeColor = System.Drawing.Color.Black
        Me.txtMemberFileKeyword.SetInputAutoComma = False
        Me.txtMemberFileKeyword.SetInputDecimalPoint = False
        Me.txtMemberFileKeyword.SetInputMinus = False
        Me.txtMemberFileKeyword.SetInputNumber = False
        Me.txtMemberFileKeyword.SetInputPlus = False
        Me.txtMemberFileKeyword.Size = New System.Drawing.Size(128, 23)
        Me.txtMemberFileKeyword.TabIndex = 35
        Me.txtMemberFileKeyword.TextDefault = "검색어"
        '
        'btnMemberFileAdd
        '
        Me.btnMemberFileAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnMemberFileAdd.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnMemberFileAdd.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnMemberFileAdd.ForeColor = System.Drawing.Color.SteelBlue
        Me.btnMemberFileAdd.Location = New System.Drawing.Point(732, 8)
        Me.btnMemberFileAdd.Name = "btnMemberFileAdd"
        Me.btnMemberFileAdd.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.색상반전
        Me.btnMemberFileAdd.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMemberFileAdd.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMemberFileAdd.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMemberFileAdd.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMemberFileAdd.SetFocusMark = True
        Me.btnMemberFileAdd.SetImageXGap = 0
        Me.btnMemberFileAdd.SetImageYGap = 0
        Me.btnMemberFileAdd.SetLeftRounding = True
        Me.btnMemberFileAdd.SetOnOff = True
        Me.btnMemberFileAdd.SetRightRounding = True
        Me.btnMemberFileAdd.SetSubTextMode = False
        Me.btnMemberFileAdd.SetXGap = 0
        Me.btnMemberFileAdd.SetYGap = 0
        Me.btnMemberFileAdd.Size = New System.Drawing.Size(80, 24)
        Me.btnMemberFileAdd.TabIndex = 2
        Me.btnMemberFileAdd.Text = "문서 등록"
        Me.btnMemberFileAdd.UseVisualStyleBackColor = False
        '
        'btnMemberFilePrint
        '
        Me.btnMemberFilePrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnMemberFilePrint.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnMemberFilePrint.ForeColor = System.Drawing.Color.Black
        Me.btnMemberFilePrint.Image = My.Resources.Resources.printer
        Me.btnMemberFilePrint.Location = New System.Drawing.Point(1124, 8)
        Me.btnMemberFilePrint.Name = "btnMemberFilePrint"
        Me.btnMemberFilePrint.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.색상반전
        Me.btnMemberFilePrint.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMemberFilePrint.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMemberFilePrint.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMemberFilePrint.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMemberFilePrint.SetFocusMark = True
        Me.btnMemberFilePrint.SetImageXGap = 0
        Me.btnMemberFilePrint.SetImageYGap = 0
        Me.btnMemberFilePrint.SetLeftRounding = True
        Me.btnMemberFilePrint.SetOnOff = True
        Me.btnMemberFilePrint.SetRightRounding = True
        Me.btnMemberFilePrint.SetSubTextMode = False
        Me.btnMemberFilePrint.SetXGap = 0
        Me.btnMemberFilePrint.SetYGap = 0
        Me.btnMemberFilePrint.Size = New System.Drawing.Size(32, 24)
        Me.btnMemberFilePrint.TabIndex = 7
        Me.btnMemberFilePrint.Text = " "
        Me.btnMemberFilePrint.UseVisualStyleBackColor = False
        '
        'btnMemberFileExcel
        '
        Me.btnMemberFileExcel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnMemberFileExcel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnMemberFileExcel.ForeColor = System.Drawing.Color.Black
        Me.btnMemberFileExcel.Image = My.Resources.Resources.excel
        Me.btnMemberFileExcel.Location = New System.Drawing.Point(1084, 8)
        Me.btnMemberFileExcel.Name = "btnMemberFileExcel"
        Me.btnMemberFileExcel.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.색상반전
        Me.btnMemberFileExcel.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMemberFileExcel.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMemberFileExcel.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMemberFileExcel.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMemberFileExcel.SetFocusMark = True
        Me.btnMemberFileExcel.SetImageXGap = 0
        Me.btnMemberFileExcel.SetImageYGap = 0
        Me.btnMemberFileExcel.SetLeftRounding = True
        Me.btnMemberFileExcel.SetOnOff = True
        Me.btnMemberFileExcel.SetRightRounding = True
        Me.btnMemberFileExcel.SetSubTextMode = False
        Me.btnMemberFileExcel.SetXGap = 0
        Me.btnMemberFileExcel.SetYGap = 0
        Me.btnMemberFileExcel.Size = New System.Drawing.Size(32, 24)
        Me.btnMemberFileExcel.TabIndex = 6
        Me.btnMemberFileExcel.Text = " "
        Me.btnMemberFileExcel.UseVisualStyleBackColor = False
        '
        'btnMemberFileDownload
        '
        Me.btnMemberFileDownload.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnMemberFileDownload.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnMemberFileDownload.ForeColor = System.Drawing.Color.Black
        Me.btnMemberFileDownload.Location = New System.Drawing.Point(908, 8)
        Me.btnMemberFileDownload.Name = "btnMemberFileDownload"
        Me.btnMemberFileDownload.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.색상반전
        Me.btnMemberFileDownload.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMemberFileDownload.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMemberFileDownload.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMemberFileDownload.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMemberFileDownload.SetFocusMark = True
        Me.btnMemberFileDownload.SetImageXGap = 0
        Me.btnMemberFileDownload.SetImageYGap = 0
        Me.btnMemberFileDownload.SetLeftRounding = True
        Me.btnMemberFileDownload.SetOnOff = True
        Me.btnMemberFileDownload.SetRightRounding = True
        Me.btnMemberFileDownload.SetSubTextMode = False
        Me.btnMemberFileDownload.SetXGap = 0
        Me.btnMemberFileDownload.SetYGap = 0
        Me.btnMemberFileDownload.Size = New System.Drawing.Size(80, 24)
        Me.btnMemberFileDownload.TabIndex = 4
        Me.btnMemberFileDownload.Text = "다운로드"
        Me.btnMemberFileDownload.UseVisualStyleBackColor = False
        '
        'btnMemberFileModify
        '
        Me.btnMemberFileModify.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnMemberFileModify.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnMemberFileModify.ForeColor = System.Drawing.Color.Black
        Me.btnMemberFileModify.Location = New System.Drawing.Point(820, 8)
        Me.btnMemberFileModify.Name = "btnMemberFileModify"
        Me.btnMemberFileModify.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.색상반전
        Me.btnMemberFileModify.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMemberFileModify.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMemberFileModify.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMemberFileModify.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMemberFileModify.SetFocusMark = True
    End Sub

End Class
