Partial Class ucMemberInfoDetail
    Inherits System.Windows.Forms.UserControl

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Me.btnMemberFileDownload.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnMemberFileDownload.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnMemberFileDownload.ForeColor = System.Drawing.Color.Black
        Me.btnMemberFileDownload.Location = New System.Drawing.Point(1074, 8)
        Me.btnMemberFileDownload.Name = "btnMemberFileDownload"
        Me.btnMemberFileDownload.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.ETC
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
        Me.btnMemberFileModify.Location = New System.Drawing.Point(986, 8)
        Me.btnMemberFileModify.Name = "btnMemberFileModify"
        Me.btnMemberFileModify.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.ETC
        Me.btnMemberFileModify.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMemberFileModify.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMemberFileModify.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMemberFileModify.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMemberFileModify.SetFocusMark = True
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
        Me.btnMemberFileRemove.Location = New System.Drawing.Point(1162, 8)
        Me.btnMemberFileRemove.Name = "btnMemberFileRemove"
        Me.btnMemberFileRemove.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.ETC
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
        'tabMemberLogis
        '
        Me.tabMemberLogis.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.tabMemberLogis.Controls.Add(Me.RiverPanel5)
        Me.tabMemberLogis.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.tabMemberLogis.Location = New System.Drawing.Point(4, 34)
        Me.tabMemberLogis.Margin = New System.Windows.Forms.Padding(0)
        Me.tabMemberLogis.Name = "tabMemberLogis"
        Me.tabMemberLogis.Padding = New System.Windows.Forms.Padding(5, 7, 7, 6)
        Me.tabMemberLogis.Size = New System.Drawing.Size(1344, 243)
        Me.tabMemberLogis.TabIndex = 12
        Me.tabMemberLogis.Text = "배송"
        '
        'RiverPanel5
        '
        Me.RiverPanel5.Controls.Add(Me.lvMemberInfoLogis)
        Me.RiverPanel5.Controls.Add(Me.stMemberInfoLogis)
        Me.RiverPanel5.Controls.Add(Me.Panel8)
        Me.RiverPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RiverPanel5.fnSetDiameter = 0
        Me.RiverPanel5.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.RiverPanel5.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.RiverPanel5.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.RiverPanel5.Location = New System.Drawing.Point(5, 7)
        Me.RiverPanel5.Name = "RiverPanel5"
        Me.RiverPanel5.Padding = New System.Windows.Forms.Padding(1)
        Me.RiverPanel5.Size = New System.Drawing.Size(1332, 230)
        Me.RiverPanel5.TabIndex = 41
        '
        'lvMemberInfoLogis
        '
        Me.lvMemberInfoLogis.AllowColumnReorder = True
        Me.lvMemberInfoLogis.AutoNoResult = False
        Me.lvMemberInfoLogis.AutoSort = True
        Me.lvMemberInfoLogis.AutoSortEndUpdate = True
        Me.lvMemberInfoLogis.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lvMemberInfoLogis.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader42, Me.ColumnHeader43, Me.ColumnHeader47, Me.ColumnHeader50, Me.ColumnHeader53, Me.ColumnHeader54, Me.ColumnHeader80, Me.ColumnHeader81, Me.ColumnHeader82})
        Me.lvMemberInfoLogis.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lvMemberInfoLogis.fnSetColumnSizeSaveTF = True
        Me.lvMemberInfoLogis.fnSetCopyTF = True
        Me.lvMemberInfoLogis.fnSetDelTF = True
        Me.lvMemberInfoLogis.fnUseFilterTF = False
        Me.lvMemberInfoLogis.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lvMemberInfoLogis.FullRowSelect = True
        Me.lvMemberInfoLogis.GridLines = True
        Me.lvMemberInfoLogis.HideSelection = False
        Me.lvMemberInfoLogis.Location = New System.Drawing.Point(1, 41)
        Me.lvMemberInfoLogis.MultiSelect = False
        Me.lvMemberInfoLogis.Name = "lvMemberInfoLogis"
        Me.lvMemberInfoLogis.Size = New System.Drawing.Size(1330, 165)
        Me.lvMemberInfoLogis.TabIndex = 1
        Me.lvMemberInfoLogis.UseCompatibleStateImageBehavior = False
        Me.lvMemberInfoLogis.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader42
        '
        Me.ColumnHeader42.Text = "발송일자"
        Me.ColumnHeader42.Width = 100
        '
        'ColumnHeader43
        '
        Me.ColumnHeader43.Text = "구분"
        '
        'ColumnHeader47
        '
        Me.ColumnHeader47.Text = "배송회사"
        Me.ColumnHeader47.Width = 100
        '
        'ColumnHeader50
        '
        Me.ColumnHeader50.Text = "운송장번호"
        Me.ColumnHeader50.Width = 100
        '
        'ColumnHeader53
        '
        Me.ColumnHeader53.Text = "받는사람"
        Me.ColumnHeader53.Width = 80
        '
        'ColumnHeader54
        '
        Me.ColumnHeader54.Text = "배송주소"
        Me.ColumnHeader54.Width = 200
        '
        'ColumnHeader80
        '
        Me.ColumnHeader80.Text = "배송완료"
        Me.ColumnHeader80.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader80.Width = 100
        '
        'ColumnHeader81
        '
        Me.ColumnHeader81.Text = "인수자"
        Me.ColumnHeader81.Width = 100
        '
        'ColumnHeader82
        '
        Me.ColumnHeader82.Text = "기타메모"
        Me.ColumnHeader82.Width = 300
        '
        'stMemberInfoLogis
        '
        Me.stMemberInfoLogis.BackColor = System.Drawing.Color.Transparent
        Me.stMemberInfoLogis.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.stMemberInfoLogis.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.stMemberInfoLogis.Location = New System.Drawing.Point(1, 206)
        Me.stMemberInfoLogis.Name = "stMemberInfoLogis"
        Me.stMemberInfoLogis.Size = New System.Drawing.Size(1330, 23)
        Me.stMemberInfoLogis.TabIndex = 2
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel8.Controls.Add(Me.btnLogisSearch)
        Me.Panel8.Controls.Add(Me.chkMemberInfoLogis)
        Me.Panel8.Controls.Add(Me.btnMemberLogisPrint)
        Me.Panel8.Controls.Add(Me.btnMemberLogisExcel)
        Me.Panel8.Controls.Add(Me.btnMemberLogisRemove)
        Me.Panel8.Controls.Add(Me.btnLogisAdd)
        Me.Panel8.Controls.Add(Me.btnMemberLogisModify)
        Me.Panel8.Controls.Add(Me.dtpMemberInfoLogis)
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel8.Location = New System.Drawing.Point(1, 1)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(1330, 40)
        Me.Panel8.TabIndex = 0
        '
        'btnLogisSearch
        '
        Me.btnLogisSearch.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnLogisSearch.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnLogisSearch.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnLogisSearch.ForeColor = System.Drawing.Color.Black
        Me.btnLogisSearch.Location = New System.Drawing.Point(986, 8)
        Me.btnLogisSearch.Name = "btnLogisSearch"
        Me.btnLogisSearch.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.ETC
        Me.btnLogisSearch.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnLogisSearch.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnLogisSearch.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnLogisSearch.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnLogisSearch.SetFocusMark = True
        Me.btnLogisSearch.SetImageXGap = 0
        Me.btnLogisSearch.SetImageYGap = 0
        Me.btnLogisSearch.SetLeftRounding = True
        Me.btnLogisSearch.SetOnOff = True
        Me.btnLogisSearch.SetRightRounding = True
        Me.btnLogisSearch.SetSubTextMode = False
        Me.btnLogisSearch.SetXGap = 0
        Me.btnLogisSearch.SetYGap = 0
        Me.btnLogisSearch.Size = New System.Drawing.Size(80, 24)
        Me.btnLogisSearch.TabIndex = 41
        Me.btnLogisSearch.Text = "배송 조회"
        Me.btnLogisSearch.UseVisualStyleBackColor = False
        '
        'chkMemberInfoLogis
        '
        Me.chkMemberInfoLogis.BackColor = System.Drawing.Color.Transparent
        Me.chkMemberInfoLogis.Checked = True
        Me.chkMemberInfoLogis.EventEnabled = True
        Me.chkMemberInfoLogis.fnGetText = " "
        Me.chkMemberInfoLogis.Location = New System.Drawing.Point(8, 9)
        Me.chkMemberInfoLogis.Name = "chkMemberInfoLogis"
        Me.chkMemberInfoLogis.Size = New System.Drawing.Size(24, 23)
        Me.chkMemberInfoLogis.TabIndex = 7
        '
        'btnMemberLogisPrint
        '
        Me.btnMemberLogisPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnMemberLogisPrint.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnMemberLogisPrint.ForeColor = System.Drawing.Color.Black
        Me.btnMemberLogisPrint.Image = My.Resources.Resources.printer
        Me.btnMemberLogisPrint.Location = New System.Drawing.Point(1290, 8)
        Me.btnMemberLogisPrint.Name = "btnMemberLogisPrint"
        Me.btnMemberLogisPrint.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.ETC
        Me.btnMemberLogisPrint.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMemberLogisPrint.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMemberLogisPrint.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMemberLogisPrint.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMemberLogisPrint.SetFocusMark = True
        Me.btnMemberLogisPrint.SetImageXGap = 0
        Me.btnMemberLogisPrint.SetImageYGap = 0
        Me.btnMemberLogisPrint.SetLeftRounding = True
        Me.btnMemberLogisPrint.SetOnOff = True
        Me.btnMemberLogisPrint.SetRightRounding = True
        Me.btnMemberLogisPrint.SetSubTextMode = False
        Me.btnMemberLogisPrint.SetXGap = 0
        Me.btnMemberLogisPrint.SetYGap = 0
        Me.btnMemberLogisPrint.Size = New System.Drawing.Size(32, 24)
        Me.btnMemberLogisPrint.TabIndex = 6
        Me.btnMemberLogisPrint.Text = " "
        Me.btnMemberLogisPrint.UseVisualStyleBackColor = False
        '
        'btnMemberLogisExcel
        '
        Me.btnMemberLogisExcel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnMemberLogisExcel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnMemberLogisExcel.ForeColor = System.Drawing.Color.Black
        Me.btnMemberLogisExcel.Image = My.Resources.Resources.excel
        Me.btnMemberLogisExcel.Location = New System.Drawing.Point(1250, 8)
        Me.btnMemberLogisExcel.Name = "btnMemberLogisExcel"
        Me.btnMemberLogisExcel.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.ETC
        Me.btnMemberLogisExcel.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMemberLogisExcel.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMemberLogisExcel.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMemberLogisExcel.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMemberLogisExcel.SetFocusMark = True
        Me.btnMemberLogisExcel.SetImageXGap = 0
        Me.btnMemberLogisExcel.SetImageYGap = 0
        Me.btnMemberLogisExcel.SetLeftRounding = True
        Me.btnMemberLogisExcel.SetOnOff = True
        Me.btnMemberLogisExcel.SetRightRounding = True
        Me.btnMemberLogisExcel.SetSubTextMode = False
        Me.btnMemberLogisExcel.SetXGap = 0
        Me.btnMemberLogisExcel.SetYGap = 0
        Me.btnMemberLogisExcel.Size = New System.Drawing.Size(32, 24)
        Me.btnMemberLogisExcel.TabIndex = 5
        Me.btnMemberLogisExcel.Text = " "
        Me.btnMemberLogisExcel.UseVisualStyleBackColor = False
        '
        'btnMemberLogisRemove
        '
        Me.btnMemberLogisRemove.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnMemberLogisRemove.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnMemberLogisRemove.ForeColor = System.Drawing.Color.Black
        Me.btnMemberLogisRemove.Location = New System.Drawing.Point(1162, 8)
        Me.btnMemberLogisRemove.Name = "btnMemberLogisRemove"
        Me.btnMemberLogisRemove.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.ETC
        Me.btnMemberLogisRemove.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMemberLogisRemove.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMemberLogisRemove.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMemberLogisRemove.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMemberLogisRemove.SetFocusMark = True
        Me.btnMemberLogisRemove.SetImageXGap = 0
        Me.btnMemberLogisRemove.SetImageYGap = 0
        Me.btnMemberLogisRemove.SetLeftRounding = True
        Me.btnMemberLogisRemove.SetOnOff = True
        Me.btnMemberLogisRemove.SetRightRounding = True
        Me.btnMemberLogisRemove.SetSubTextMode = False
        Me.btnMemberLogisRemove.SetXGap = 0
        Me.btnMemberLogisRemove.SetYGap = 0
        Me.btnMemberLogisRemove.Size = New System.Drawing.Size(80, 24)
        Me.btnMemberLogisRemove.TabIndex = 4
        Me.btnMemberLogisRemove.Text = "삭제"
        Me.btnMemberLogisRemove.UseVisualStyleBackColor = False
        '
        'btnLogisAdd
        '
        Me.btnLogisAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnLogisAdd.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnLogisAdd.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnLogisAdd.ForeColor = System.Drawing.Color.SteelBlue
        Me.btnLogisAdd.Location = New System.Drawing.Point(898, 8)
        Me.btnLogisAdd.Name = "btnLogisAdd"
        Me.btnLogisAdd.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.ETC
        Me.btnLogisAdd.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnLogisAdd.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnLogisAdd.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnLogisAdd.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnLogisAdd.SetFocusMark = True
        Me.btnLogisAdd.SetImageXGap = 0
        Me.btnLogisAdd.SetImageYGap = 0
        Me.btnLogisAdd.SetLeftRounding = True
        Me.btnLogisAdd.SetOnOff = True
        Me.btnLogisAdd.SetRightRounding = True
        Me.btnLogisAdd.SetSubTextMode = False
        Me.btnLogisAdd.SetXGap = 0
        Me.btnLogisAdd.SetYGap = 0
        Me.btnLogisAdd.Size = New System.Drawing.Size(80, 24)
        Me.btnLogisAdd.TabIndex = 2
        Me.btnLogisAdd.Text = "배송 등록"
        Me.btnLogisAdd.UseVisualStyleBackColor = False
        '
        'btnMemberLogisModify
        '
        Me.btnMemberLogisModify.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnMemberLogisModify.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnMemberLogisModify.ForeColor = System.Drawing.Color.Black
        Me.btnMemberLogisModify.Location = New System.Drawing.Point(1074, 8)
        Me.btnMemberLogisModify.Name = "btnMemberLogisModify"
        Me.btnMemberLogisModify.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.ETC
        Me.btnMemberLogisModify.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMemberLogisModify.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMemberLogisModify.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMemberLogisModify.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMemberLogisModify.SetFocusMark = True
        Me.btnMemberLogisModify.SetImageXGap = 0
        Me.btnMemberLogisModify.SetImageYGap = 0
        Me.btnMemberLogisModify.SetLeftRounding = True
        Me.btnMemberLogisModify.SetOnOff = True
        Me.btnMemberLogisModify.SetRightRounding = True
        Me.btnMemberLogisModify.SetSubTextMode = False
        Me.btnMemberLogisModify.SetXGap = 0
        Me.btnMemberLogisModify.SetYGap = 0
        Me.btnMemberLogisModify.Size = New System.Drawing.Size(80, 24)
        Me.btnMemberLogisModify.TabIndex = 3
        Me.btnMemberLogisModify.Text = "수정"
        Me.btnMemberLogisModify.UseVisualStyleBackColor = False
        '
        'dtpMemberInfoLogis
        '
        Me.dtpMemberInfoLogis.BackColor = System.Drawing.Color.WhiteSmoke
        Me.dtpMemberInfoLogis.fnSetFastDateView = False
        Me.dtpMemberInfoLogis.fnSetViewMode = RiverControl.rcDateTermSearch.ViewMode.Normal
        Me.dtpMemberInfoLogis.Location = New System.Drawing.Point(32, 8)
        Me.dtpMemberInfoLogis.Name = "dtpMemberInfoLogis"
        Me.dtpMemberInfoLogis.Size = New System.Drawing.Size(304, 25)
        Me.dtpMemberInfoLogis.TabIndex = 40
        '
        'tabMemberMessage
        '
        Me.tabMemberMessage.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.tabMemberMessage.Controls.Add(Me.RiverPanel9)
        Me.tabMemberMessage.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.tabMemberMessage.Location = New System.Drawing.Point(4, 34)
        Me.tabMemberMessage.Margin = New System.Windows.Forms.Padding(0)
        Me.tabMemberMessage.Name = "tabMemberMessage"
        Me.tabMemberMessage.Padding = New System.Windows.Forms.Padding(5, 7, 7, 6)
        Me.tabMemberMessage.Size = New System.Drawing.Size(1344, 243)
        Me.tabMemberMessage.TabIndex = 13
        Me.tabMemberMessage.Text = "메시지"
        '
        'RiverPanel9
        '
        Me.RiverPanel9.Controls.Add(Me.lvMemberInfoTalk)
        Me.RiverPanel9.Controls.Add(Me.stMemberInfoTalk)
        Me.RiverPanel9.Controls.Add(Me.Panel11)
        Me.RiverPanel9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RiverPanel9.fnSetDiameter = 0
        Me.RiverPanel9.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.RiverPanel9.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.RiverPanel9.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.RiverPanel9.Location = New System.Drawing.Point(5, 7)
        Me.RiverPanel9.Name = "RiverPanel9"
        Me.RiverPanel9.Padding = New System.Windows.Forms.Padding(1)
        Me.RiverPanel9.Size = New System.Drawing.Size(1332, 230)
        Me.RiverPanel9.TabIndex = 42
        '
        'lvMemberInfoTalk
        '
        Me.lvMemberInfoTalk.AllowColumnReorder = True
        Me.lvMemberInfoTalk.AutoNoResult = False
        Me.lvMemberInfoTalk.AutoSort = True
        Me.lvMemberInfoTalk.AutoSortEndUpdate = True
        Me.lvMemberInfoTalk.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lvMemberInfoTalk.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader58, Me.ColumnHeader143, Me.ColumnHeader59, Me.ColumnHeader60, Me.ColumnHeader61, Me.ColumnHeader63})
        Me.lvMemberInfoTalk.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lvMemberInfoTalk.fnSetColumnSizeSaveTF = True
        Me.lvMemberInfoTalk.fnSetCopyTF = True
        Me.lvMemberInfoTalk.fnSetDelTF = True
        Me.lvMemberInfoTalk.fnUseFilterTF = False
        Me.lvMemberInfoTalk.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lvMemberInfoTalk.FullRowSelect = True
        Me.lvMemberInfoTalk.GridLines = True
        Me.lvMemberInfoTalk.HideSelection = False
        Me.lvMemberInfoTalk.Location = New System.Drawing.Point(1, 41)
        Me.lvMemberInfoTalk.MultiSelect = False
        Me.lvMemberInfoTalk.Name = "lvMemberInfoTalk"
        Me.lvMemberInfoTalk.Size = New System.Drawing.Size(1330, 165)
        Me.lvMemberInfoTalk.TabIndex = 1
        Me.lvMemberInfoTalk.UseCompatibleStateImageBehavior = False
        Me.lvMemberInfoTalk.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader58
        '
        Me.ColumnHeader58.Text = "일시"
        Me.ColumnHeader58.Width = 100
        '
        'ColumnHeader143
        '
        Me.ColumnHeader143.Text = "타입"
        '
        'ColumnHeader59
        '
        Me.ColumnHeader59.Text = "구분"
        '
        'ColumnHeader60
        '
        Me.ColumnHeader60.Text = "전송결과"
        Me.ColumnHeader60.Width = 100
        '
        'ColumnHeader61
        '
        Me.ColumnHeader61.Text = "메시지"
        Me.ColumnHeader61.Width = 500
        '
        'ColumnHeader63
        '
        Me.ColumnHeader63.Text = "비고"
        Me.ColumnHeader63.Width = 100
        '
        'stMemberInfoTalk
        '
        Me.stMemberInfoTalk.BackColor = System.Drawing.Color.Transparent
        Me.stMemberInfoTalk.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.stMemberInfoTalk.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.stMemberInfoTalk.Location = New System.Drawing.Point(1, 206)
        Me.stMemberInfoTalk.Name = "stMemberInfoTalk"
        Me.stMemberInfoTalk.Size = New System.Drawing.Size(1330, 23)
        Me.stMemberInfoTalk.TabIndex = 2
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel11.Controls.Add(Me.dtpMemberInfoTalk)
        Me.Panel11.Controls.Add(Me.btnMemberTalkPrint)
        Me.Panel11.Controls.Add(Me.btnMemberTalkExcel)
        Me.Panel11.Controls.Add(Me.btnMemberTalkDetail)
        Me.Panel11.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel11.Location = New System.Drawing.Point(1, 1)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(1330, 40)
        Me.Panel11.TabIndex = 0
        '
        'dtpMemberInfoTalk
        '
        Me.dtpMemberInfoTalk.BackColor = System.Drawing.Color.WhiteSmoke
        Me.dtpMemberInfoTalk.fnSetFastDateView = True
        Me.dtpMemberInfoTalk.fnSetViewMode = RiverControl.rcDateTermSearch.ViewMode.Month
        Me.dtpMemberInfoTalk.Location = New System.Drawing.Point(8, 8)
        Me.dtpMemberInfoTalk.Name = "dtpMemberInfoTalk"
        Me.dtpMemberInfoTalk.Size = New System.Drawing.Size(304, 25)
        Me.dtpMemberInfoTalk.TabIndex = 9
        '
        'btnMemberTalkPrint
        '
        Me.btnMemberTalkPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnMemberTalkPrint.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnMemberTalkPrint.ForeColor = System.Drawing.Color.Black
        Me.btnMemberTalkPrint.Image = My.Resources.Resources.printer
        Me.btnMemberTalkPrint.Location = New System.Drawing.Point(1290, 8)
        Me.btnMemberTalkPrint.Name = "btnMemberTalkPrint"
        Me.btnMemberTalkPrint.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.ETC
        Me.btnMemberTalkPrint.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMemberTalkPrint.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMemberTalkPrint.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMemberTalkPrint.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMemberTalkPrint.SetFocusMark = True
        Me.btnMemberTalkPrint.SetImageXGap = 0
        Me.btnMemberTalkPrint.SetImageYGap = 0
        Me.btnMemberTalkPrint.SetLeftRounding = True
        Me.btnMemberTalkPrint.SetOnOff = True
        Me.btnMemberTalkPrint.SetRightRounding = True
        Me.btnMemberTalkPrint.SetSubTextMode = False
        Me.btnMemberTalkPrint.SetXGap = 0
        Me.btnMemberTalkPrint.SetYGap = 0
        Me.btnMemberTalkPrint.Size = New System.Drawing.Size(32, 24)
        Me.btnMemberTalkPrint.TabIndex = 3
        Me.btnMemberTalkPrint.Text = " "
        Me.btnMemberTalkPrint.UseVisualStyleBackColor = False
        '
        'btnMemberTalkExcel
        '
        Me.btnMemberTalkExcel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnMemberTalkExcel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnMemberTalkExcel.ForeColor = System.Drawing.Color.Black
        Me.btnMemberTalkExcel.Image = My.Resources.Resources.excel
        Me.btnMemberTalkExcel.Location = New System.Drawing.Point(1250, 8)
        Me.btnMemberTalkExcel.Name = "btnMemberTalkExcel"
        Me.btnMemberTalkExcel.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.ETC
        Me.btnMemberTalkExcel.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMemberTalkExcel.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMemberTalkExcel.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMemberTalkExcel.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMemberTalkExcel.SetFocusMark = True
        Me.btnMemberTalkExcel.SetImageXGap = 0
        Me.btnMemberTalkExcel.SetImageYGap = 0
        Me.btnMemberTalkExcel.SetLeftRounding = True
        Me.btnMemberTalkExcel.SetOnOff = True
        Me.btnMemberTalkExcel.SetRightRounding = True
        Me.btnMemberTalkExcel.SetSubTextMode = False
        Me.btnMemberTalkExcel.SetXGap = 0
        Me.btnMemberTalkExcel.SetYGap = 0
        Me.btnMemberTalkExcel.Size = New System.Drawing.Size(32, 24)
        Me.btnMemberTalkExcel.TabIndex = 2
        Me.btnMemberTalkExcel.Text = " "
        Me.btnMemberTalkExcel.UseVisualStyleBackColor = False
        '
        'btnMemberTalkDetail
        '
        Me.btnMemberTalkDetail.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnMemberTalkDetail.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnMemberTalkDetail.ForeColor = System.Drawing.Color.Black
        Me.btnMemberTalkDetail.Location = New System.Drawing.Point(1162, 8)
        Me.btnMemberTalkDetail.Name = "btnMemberTalkDetail"
        Me.btnMemberTalkDetail.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.ETC
        Me.btnMemberTalkDetail.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMemberTalkDetail.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMemberTalkDetail.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMemberTalkDetail.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMemberTalkDetail.SetFocusMark = True
        Me.btnMemberTalkDetail.SetImageXGap = 0
        Me.btnMemberTalkDetail.SetImageYGap = 0
        Me.btnMemberTalkDetail.SetLeftRounding = True
        Me.btnMemberTalkDetail.SetOnOff = True
        Me.btnMemberTalkDetail.SetRightRounding = True
        Me.btnMemberTalkDetail.SetSubTextMode = False
        Me.btnMemberTalkDetail.SetXGap = 0
        Me.btnMemberTalkDetail.SetYGap = 0
        Me.btnMemberTalkDetail.Size = New System.Drawing.Size(80, 24)
        Me.btnMemberTalkDetail.TabIndex = 1
        Me.btnMemberTalkDetail.Text = "자세히"
        Me.btnMemberTalkDetail.UseVisualStyleBackColor = False
        '
        'tabMemberCall
        '
        Me.tabMemberCall.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.tabMemberCall.Controls.Add(Me.RiverPanel7)
        Me.tabMemberCall.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.tabMemberCall.Location = New System.Drawing.Point(4, 34)
        Me.tabMemberCall.Margin = New System.Windows.Forms.Padding(0)
        Me.tabMemberCall.Name = "tabMemberCall"
        Me.tabMemberCall.Padding = New System.Windows.Forms.Padding(5, 7, 7, 6)
        Me.tabMemberCall.Size = New System.Drawing.Size(1344, 243)
        Me.tabMemberCall.TabIndex = 11
        Me.tabMemberCall.Text = "통화"
        '
        'RiverPanel7
        '
        Me.RiverPanel7.Controls.Add(Me.lvMemberInfoCall)
        Me.RiverPanel7.Controls.Add(Me.stMemberInfoCall)
        Me.RiverPanel7.Controls.Add(Me.Panel10)
        Me.RiverPanel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RiverPanel7.fnSetDiameter = 0
        Me.RiverPanel7.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.RiverPanel7.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.RiverPanel7.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.RiverPanel7.Location = New System.Drawing.Point(5, 7)
        Me.RiverPanel7.Name = "RiverPanel7"
        Me.RiverPanel7.Padding = New System.Windows.Forms.Padding(1)
        Me.RiverPanel7.Size = New System.Drawing.Size(1332, 230)
        Me.RiverPanel7.TabIndex = 41
        '
        'lvMemberInfoCall
        '
        Me.lvMemberInfoCall.AllowColumnReorder = True
        Me.lvMemberInfoCall.AutoNoResult = False
        Me.lvMemberInfoCall.AutoSort = True
        Me.lvMemberInfoCall.AutoSortEndUpdate = True
        Me.lvMemberInfoCall.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lvMemberInfoCall.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader4, Me.ColumnHeader25, Me.ColumnHeader26, Me.ColumnHeader28, Me.ColumnHeader29, Me.ColumnHeader84, Me.ColumnHeader27})
        Me.lvMemberInfoCall.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lvMemberInfoCall.fnSetColumnSizeSaveTF = True
        Me.lvMemberInfoCall.fnSetCopyTF = True
        Me.lvMemberInfoCall.fnSetDelTF = True
        Me.lvMemberInfoCall.fnUseFilterTF = False
        Me.lvMemberInfoCall.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lvMemberInfoCall.FullRowSelect = True
        Me.lvMemberInfoCall.GridLines = True
        Me.lvMemberInfoCall.HideSelection = False
        Me.lvMemberInfoCall.Location = New System.Drawing.Point(1, 41)
        Me.lvMemberInfoCall.MultiSelect = False
        Me.lvMemberInfoCall.Name = "lvMemberInfoCall"
        Me.lvMemberInfoCall.Size = New System.Drawing.Size(1330, 165)
        Me.lvMemberInfoCall.TabIndex = 1
        Me.lvMemberInfoCall.UseCompatibleStateImageBehavior = False
        Me.lvMemberInfoCall.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "구분"
        '
        'ColumnHeader25
        '
        Me.ColumnHeader25.Text = "통화일자"
        Me.ColumnHeader25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader25.Width = 80
        '
        'ColumnHeader26
        '
        Me.ColumnHeader26.Text = "시간"
        Me.ColumnHeader26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader26.Width = 80
        '
        'ColumnHeader28
        '
        Me.ColumnHeader28.Text = "전화번호"
        Me.ColumnHeader28.Width = 100
        '
        'ColumnHeader29
        '
        Me.ColumnHeader29.Text = "통화 메모"
        Me.ColumnHeader29.Width = 200
        '
        'ColumnHeader84
        '
        Me.ColumnHeader84.Text = "통화 시간"
        Me.ColumnHeader84.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader84.Width = 80
        '
        'ColumnHeader27
        '
        Me.ColumnHeader27.Text = "기기"
        Me.ColumnHeader27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader27.Width = 80
        '
        'stMemberInfoCall
        '
        Me.stMemberInfoCall.BackColor = System.Drawing.Color.Transparent
        Me.stMemberInfoCall.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.stMemberInfoCall.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.stMemberInfoCall.Location = New System.Drawing.Point(1, 206)
        Me.stMemberInfoCall.Name = "stMemberInfoCall"
        Me.stMemberInfoCall.Size = New System.Drawing.Size(1330, 23)
        Me.stMemberInfoCall.TabIndex = 2
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel10.Controls.Add(Me.dtpMemberCallDate)
        Me.Panel10.Controls.Add(Me.btnMemberCallPrint)
        Me.Panel10.Controls.Add(Me.btnMemberCallExcel)
        Me.Panel10.Controls.Add(Me.btnMemberCallModify)
        Me.Panel10.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel10.Location = New System.Drawing.Point(1, 1)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(1330, 40)
        Me.Panel10.TabIndex = 0
        '
        'dtpMemberCallDate
        '
        Me.dtpMemberCallDate.BackColor = System.Drawing.Color.WhiteSmoke
        Me.dtpMemberCallDate.fnSetFastDateView = True
        Me.dtpMemberCallDate.fnSetViewMode = RiverControl.rcDateTermSearch.ViewMode.Normal
        Me.dtpMemberCallDate.Location = New System.Drawing.Point(8, 8)
        Me.dtpMemberCallDate.Name = "dtpMemberCallDate"
        Me.dtpMemberCallDate.Size = New System.Drawing.Size(408, 25)
        Me.dtpMemberCallDate.TabIndex = 4
        '
        'btnMemberCallPrint
        '
        Me.btnMemberCallPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnMemberCallPrint.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnMemberCallPrint.ForeColor = System.Drawing.Color.Black
        Me.btnMemberCallPrint.Image = My.Resources.Resources.printer
        Me.btnMemberCallPrint.Location = New System.Drawing.Point(1290, 8)
        Me.btnMemberCallPrint.Name = "btnMemberCallPrint"
        Me.btnMemberCallPrint.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.ETC
        Me.btnMemberCallPrint.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMemberCallPrint.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMemberCallPrint.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMemberCallPrint.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMemberCallPrint.SetFocusMark = True
        Me.btnMemberCallPrint.SetImageXGap = 0
        Me.btnMemberCallPrint.SetImageYGap = 0
        Me.btnMemberCallPrint.SetLeftRounding = True
        Me.btnMemberCallPrint.SetOnOff = True
        Me.btnMemberCallPrint.SetRightRounding = True
        Me.btnMemberCallPrint.SetSubTextMode = False
        Me.btnMemberCallPrint.SetXGap = 0
        Me.btnMemberCallPrint.SetYGap = 0
        Me.btnMemberCallPrint.Size = New System.Drawing.Size(32, 24)
        Me.btnMemberCallPrint.TabIndex = 3
        Me.btnMemberCallPrint.Text = " "
        Me.btnMemberCallPrint.UseVisualStyleBackColor = False
        '
        'btnMemberCallExcel
        '
        Me.btnMemberCallExcel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnMemberCallExcel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnMemberCallExcel.ForeColor = System.Drawing.Color.Black
        Me.btnMemberCallExcel.Image = My.Resources.Resources.excel
        Me.btnMemberCallExcel.Location = New System.Drawing.Point(1250, 8)
        Me.btnMemberCallExcel.Name = "btnMemberCallExcel"
        Me.btnMemberCallExcel.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.ETC
        Me.btnMemberCallExcel.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMemberCallExcel.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMemberCallExcel.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMemberCallExcel.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMemberCallExcel.SetFocusMark = True
        Me.btnMemberCallExcel.SetImageXGap = 0
        Me.btnMemberCallExcel.SetImageYGap = 0
        Me.btnMemberCallExcel.SetLeftRounding = True
        Me.btnMemberCallExcel.SetOnOff = True
        Me.btnMemberCallExcel.SetRightRounding = True
        Me.btnMemberCallExcel.SetSubTextMode = False
        Me.btnMemberCallExcel.SetXGap = 0
        Me.btnMemberCallExcel.SetYGap = 0
    End Sub

End Class
