Partial Class ucMemberInfoDetail
    Inherits System.Windows.Forms.UserControl

    '참고: 다음 프로시저는 Windows Form 디자이너에 필요합니다.
    '수정하려면 Windows Form 디자이너를 사용하십시오.  
    '코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart7()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucMemberInfoDetail))
        Me.btnMemberCounselPrint.ForeColor = System.Drawing.Color.Black
        Me.btnMemberCounselPrint.Image = My.Resources.Resources.printer
        Me.btnMemberCounselPrint.Location = New System.Drawing.Point(1290, 8)
        Me.btnMemberCounselPrint.Name = "btnMemberCounselPrint"
        Me.btnMemberCounselPrint.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.FocusMarkMode6
        Me.btnMemberCounselPrint.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMemberCounselPrint.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMemberCounselPrint.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMemberCounselPrint.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMemberCounselPrint.SetFocusMark = True
        Me.btnMemberCounselPrint.SetImageXGap = 0
        Me.btnMemberCounselPrint.SetImageYGap = 0
        Me.btnMemberCounselPrint.SetLeftRounding = True
        Me.btnMemberCounselPrint.SetOnOff = True
        Me.btnMemberCounselPrint.SetRightRounding = True
        Me.btnMemberCounselPrint.SetSubTextMode = False
        Me.btnMemberCounselPrint.SetXGap = 0
        Me.btnMemberCounselPrint.SetYGap = 0
        Me.btnMemberCounselPrint.Size = New System.Drawing.Size(32, 24)
        Me.btnMemberCounselPrint.TabIndex = 7
        Me.btnMemberCounselPrint.Text = " "
        Me.btnMemberCounselPrint.UseVisualStyleBackColor = False
        '
        'btnMemberCounselExcel
        '
        Me.btnMemberCounselExcel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnMemberCounselExcel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnMemberCounselExcel.ForeColor = System.Drawing.Color.Black
        Me.btnMemberCounselExcel.Image = My.Resources.Resources.excel
        Me.btnMemberCounselExcel.Location = New System.Drawing.Point(1250, 8)
        Me.btnMemberCounselExcel.Name = "btnMemberCounselExcel"
        Me.btnMemberCounselExcel.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.FocusMarkMode6
        Me.btnMemberCounselExcel.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMemberCounselExcel.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMemberCounselExcel.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMemberCounselExcel.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMemberCounselExcel.SetFocusMark = True
        Me.btnMemberCounselExcel.SetImageXGap = 0
        Me.btnMemberCounselExcel.SetImageYGap = 0
        Me.btnMemberCounselExcel.SetLeftRounding = True
        Me.btnMemberCounselExcel.SetOnOff = True
        Me.btnMemberCounselExcel.SetRightRounding = True
        Me.btnMemberCounselExcel.SetSubTextMode = False
        Me.btnMemberCounselExcel.SetXGap = 0
        Me.btnMemberCounselExcel.SetYGap = 0
        Me.btnMemberCounselExcel.Size = New System.Drawing.Size(32, 24)
        Me.btnMemberCounselExcel.TabIndex = 6
        Me.btnMemberCounselExcel.Text = " "
        Me.btnMemberCounselExcel.UseVisualStyleBackColor = False
        '
        'dtpMemberInfoCounsel
        '
        Me.dtpMemberInfoCounsel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.dtpMemberInfoCounsel.fnSetFastDateView = False
        Me.dtpMemberInfoCounsel.fnSetViewMode = RiverControl.rcDateTermSearch.ViewMode.rcTermMode
        Me.dtpMemberInfoCounsel.Location = New System.Drawing.Point(32, 8)
        Me.dtpMemberInfoCounsel.Name = "dtpMemberInfoCounsel"
        Me.dtpMemberInfoCounsel.Size = New System.Drawing.Size(304, 25)
        Me.dtpMemberInfoCounsel.TabIndex = 40
        '
        'tabMemberAttend
        '
        Me.tabMemberAttend.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.tabMemberAttend.Controls.Add(Me.RiverPanel3)
        Me.tabMemberAttend.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.tabMemberAttend.Location = New System.Drawing.Point(4, 34)
        Me.tabMemberAttend.Margin = New System.Windows.Forms.Padding(0)
        Me.tabMemberAttend.Name = "tabMemberAttend"
        Me.tabMemberAttend.Padding = New System.Windows.Forms.Padding(5, 7, 7, 6)
        Me.tabMemberAttend.Size = New System.Drawing.Size(1344, 243)
        Me.tabMemberAttend.TabIndex = 10
        Me.tabMemberAttend.Text = "출입"
        '
        'RiverPanel3
        '
        Me.RiverPanel3.Controls.Add(Me.lvMemberInfoAttend)
        Me.RiverPanel3.Controls.Add(Me.calMemberAttend)
        Me.RiverPanel3.Controls.Add(Me.stMemberInfoAttend)
        Me.RiverPanel3.Controls.Add(Me.Panel6)
        Me.RiverPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RiverPanel3.fnSetDiameter = 0
        Me.RiverPanel3.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.RiverPanel3.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.RiverPanel3.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.RiverPanel3.Location = New System.Drawing.Point(5, 7)
        Me.RiverPanel3.Name = "RiverPanel3"
        Me.RiverPanel3.Padding = New System.Windows.Forms.Padding(1)
        Me.RiverPanel3.Size = New System.Drawing.Size(1332, 230)
        Me.RiverPanel3.TabIndex = 41
        '
        'lvMemberInfoAttend
        '
        Me.lvMemberInfoAttend.AllowColumnReorder = True
        Me.lvMemberInfoAttend.AutoNoResult = False
        Me.lvMemberInfoAttend.AutoSort = True
        Me.lvMemberInfoAttend.AutoSortEndUpdate = True
        Me.lvMemberInfoAttend.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lvMemberInfoAttend.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader35, Me.ColumnHeader148, Me.ColumnHeader38, Me.ColumnHeader39, Me.ColumnHeader40, Me.ColumnHeader152, Me.ColumnHeader62, Me.ColumnHeader64, Me.ColumnHeader113, Me.ColumnHeader134, Me.ColumnHeader135, Me.ColumnHeader136, Me.ColumnHeader137})
        Me.lvMemberInfoAttend.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lvMemberInfoAttend.fnSetColumnSizeSaveTF = True
        Me.lvMemberInfoAttend.fnSetCopyTF = True
        Me.lvMemberInfoAttend.fnSetDelTF = True
        Me.lvMemberInfoAttend.fnUseFilterTF = False
        Me.lvMemberInfoAttend.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lvMemberInfoAttend.FullRowSelect = True
        Me.lvMemberInfoAttend.GridLines = True
        Me.lvMemberInfoAttend.HideSelection = False
        Me.lvMemberInfoAttend.Location = New System.Drawing.Point(1, 41)
        Me.lvMemberInfoAttend.MultiSelect = False
        Me.lvMemberInfoAttend.Name = "lvMemberInfoAttend"
        Me.lvMemberInfoAttend.Size = New System.Drawing.Size(1330, 165)
        Me.lvMemberInfoAttend.SmallImageList = Me.imgAttend
        Me.lvMemberInfoAttend.TabIndex = 20
        Me.lvMemberInfoAttend.UseCompatibleStateImageBehavior = False
        Me.lvMemberInfoAttend.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader35
        '
        Me.ColumnHeader35.Text = "일자"
        Me.ColumnHeader35.Width = 100
        '
        'ColumnHeader148
        '
        Me.ColumnHeader148.Text = "요일"
        Me.ColumnHeader148.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader148.Width = 40
        '
        'ColumnHeader38
        '
        Me.ColumnHeader38.Text = "시간"
        '
        'ColumnHeader39
        '
        Me.ColumnHeader39.Text = "구분"
        Me.ColumnHeader39.Width = 80
        '
        'ColumnHeader40
        '
        Me.ColumnHeader40.Text = "메모"
        Me.ColumnHeader40.Width = 300
        '
        'ColumnHeader152
        '
        Me.ColumnHeader152.Text = "등록방법"
        Me.ColumnHeader152.Width = 80
        '
        'ColumnHeader62
        '
        Me.ColumnHeader62.Text = "회원권"
        Me.ColumnHeader62.Width = 150
        '
        'ColumnHeader64
        '
        Me.ColumnHeader64.Text = "차감"
        Me.ColumnHeader64.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader64.Width = 80
        '
        'ColumnHeader113
        '
        Me.ColumnHeader113.Text = "체온"
        Me.ColumnHeader113.Width = 80
        '
        'ColumnHeader134
        '
        Me.ColumnHeader134.Text = "문진여부"
        Me.ColumnHeader134.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader134.Width = 80
        '
        'ColumnHeader135
        '
        Me.ColumnHeader135.Text = "확진자접촉"
        Me.ColumnHeader135.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader135.Width = 80
        '
        'ColumnHeader136
        '
        Me.ColumnHeader136.Text = "해외방문"
        Me.ColumnHeader136.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader136.Width = 80
        '
        'ColumnHeader137
        '
        Me.ColumnHeader137.Text = "집단발생"
        Me.ColumnHeader137.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader137.Width = 80
        '
        'imgAttend
        '
        Me.imgAttend.ImageStream = CType(resources.GetObject("imgAttend.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgAttend.TransparentColor = System.Drawing.Color.Transparent
        Me.imgAttend.Images.SetKeyName(0, "default_9right.png")
        Me.imgAttend.Images.SetKeyName(1, "default_8left.png")
        '
        'calMemberAttend
        '
        Me.calMemberAttend.BackColor = System.Drawing.Color.White
        Me.calMemberAttend.Cursor = System.Windows.Forms.Cursors.Default
        Me.calMemberAttend.Dock = System.Windows.Forms.DockStyle.Fill
        Me.calMemberAttend.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.calMemberAttend.Location = New System.Drawing.Point(1, 41)
        Me.calMemberAttend.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.calMemberAttend.Name = "calMemberAttend"
        Me.calMemberAttend.Size = New System.Drawing.Size(1330, 165)
        Me.calMemberAttend.TabIndex = 56
        '
        'stMemberInfoAttend
        '
        Me.stMemberInfoAttend.BackColor = System.Drawing.Color.Transparent
        Me.stMemberInfoAttend.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.stMemberInfoAttend.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.stMemberInfoAttend.Location = New System.Drawing.Point(1, 206)
        Me.stMemberInfoAttend.Name = "stMemberInfoAttend"
        Me.stMemberInfoAttend.Size = New System.Drawing.Size(1330, 23)
        Me.stMemberInfoAttend.TabIndex = 2
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel6.Controls.Add(Me.chkAttendTF)
        Me.Panel6.Controls.Add(Me.dtpAttendDate)
        Me.Panel6.Controls.Add(Me.btnMemberAttendAdd)
        Me.Panel6.Controls.Add(Me.btnMemberAttendExcel)
        Me.Panel6.Controls.Add(Me.btnMemberAttendPrint)
        Me.Panel6.Controls.Add(Me.rsAttendView)
        Me.Panel6.Controls.Add(Me.btnMemberAttendRemove)
        Me.Panel6.Controls.Add(Me.btnMemberAttendModify)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel6.Location = New System.Drawing.Point(1, 1)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(1330, 40)
        Me.Panel6.TabIndex = 0
        '
        'chkAttendTF
        '
        Me.chkAttendTF.BackColor = System.Drawing.Color.Transparent
        Me.chkAttendTF.Checked = True
        Me.chkAttendTF.EventEnabled = True
        Me.chkAttendTF.fnGetText = " "
        Me.chkAttendTF.Location = New System.Drawing.Point(8, 9)
        Me.chkAttendTF.Name = "chkAttendTF"
        Me.chkAttendTF.Size = New System.Drawing.Size(24, 23)
        Me.chkAttendTF.TabIndex = 38
        '
        'dtpAttendDate
        '
        Me.dtpAttendDate.BackColor = System.Drawing.Color.WhiteSmoke
        Me.dtpAttendDate.fnSetFastDateView = True
        Me.dtpAttendDate.fnSetViewMode = RiverControl.rcDateTermSearch.ViewMode.rcFastTermMode
        Me.dtpAttendDate.Location = New System.Drawing.Point(32, 8)
        Me.dtpAttendDate.Name = "dtpAttendDate"
        Me.dtpAttendDate.Size = New System.Drawing.Size(304, 25)
        Me.dtpAttendDate.TabIndex = 7
        '
        'btnMemberAttendAdd
        '
        Me.btnMemberAttendAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnMemberAttendAdd.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnMemberAttendAdd.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnMemberAttendAdd.ForeColor = System.Drawing.Color.SteelBlue
        Me.btnMemberAttendAdd.Location = New System.Drawing.Point(986, 8)
        Me.btnMemberAttendAdd.Name = "btnMemberAttendAdd"
        Me.btnMemberAttendAdd.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.FocusMarkMode6
        Me.btnMemberAttendAdd.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMemberAttendAdd.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMemberAttendAdd.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMemberAttendAdd.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMemberAttendAdd.SetFocusMark = True
        Me.btnMemberAttendAdd.SetImageXGap = 0
        Me.btnMemberAttendAdd.SetImageYGap = 0
        Me.btnMemberAttendAdd.SetLeftRounding = True
        Me.btnMemberAttendAdd.SetOnOff = True
        Me.btnMemberAttendAdd.SetRightRounding = True
        Me.btnMemberAttendAdd.SetSubTextMode = False
        Me.btnMemberAttendAdd.SetXGap = 0
        Me.btnMemberAttendAdd.SetYGap = 0
        Me.btnMemberAttendAdd.Size = New System.Drawing.Size(80, 24)
        Me.btnMemberAttendAdd.TabIndex = 2
        Me.btnMemberAttendAdd.Text = "출입 등록"
        Me.btnMemberAttendAdd.UseVisualStyleBackColor = False
        '
        'btnMemberAttendExcel
        '
        Me.btnMemberAttendExcel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnMemberAttendExcel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnMemberAttendExcel.ForeColor = System.Drawing.Color.Black
        Me.btnMemberAttendExcel.Image = My.Resources.Resources.excel
        Me.btnMemberAttendExcel.Location = New System.Drawing.Point(1250, 8)
        Me.btnMemberAttendExcel.Name = "btnMemberAttendExcel"
        Me.btnMemberAttendExcel.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.FocusMarkMode6
        Me.btnMemberAttendExcel.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMemberAttendExcel.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMemberAttendExcel.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMemberAttendExcel.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMemberAttendExcel.SetFocusMark = True
        Me.btnMemberAttendExcel.SetImageXGap = 0
        Me.btnMemberAttendExcel.SetImageYGap = 0
        Me.btnMemberAttendExcel.SetLeftRounding = True
        Me.btnMemberAttendExcel.SetOnOff = True
        Me.btnMemberAttendExcel.SetRightRounding = True
        Me.btnMemberAttendExcel.SetSubTextMode = False
        Me.btnMemberAttendExcel.SetXGap = 0
        Me.btnMemberAttendExcel.SetYGap = 0
        Me.btnMemberAttendExcel.Size = New System.Drawing.Size(32, 24)
        Me.btnMemberAttendExcel.TabIndex = 6
        Me.btnMemberAttendExcel.Text = " "
        Me.btnMemberAttendExcel.UseVisualStyleBackColor = False
        '
        'btnMemberAttendPrint
        '
        Me.btnMemberAttendPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnMemberAttendPrint.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnMemberAttendPrint.ForeColor = System.Drawing.Color.Black
        Me.btnMemberAttendPrint.Image = My.Resources.Resources.printer
        Me.btnMemberAttendPrint.Location = New System.Drawing.Point(1290, 8)
        Me.btnMemberAttendPrint.Name = "btnMemberAttendPrint"
        Me.btnMemberAttendPrint.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.FocusMarkMode6
        Me.btnMemberAttendPrint.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMemberAttendPrint.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMemberAttendPrint.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMemberAttendPrint.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMemberAttendPrint.SetFocusMark = True
        Me.btnMemberAttendPrint.SetImageXGap = 0
        Me.btnMemberAttendPrint.SetImageYGap = 0
        Me.btnMemberAttendPrint.SetLeftRounding = True
        Me.btnMemberAttendPrint.SetOnOff = True
        Me.btnMemberAttendPrint.SetRightRounding = True
        Me.btnMemberAttendPrint.SetSubTextMode = False
        Me.btnMemberAttendPrint.SetXGap = 0
        Me.btnMemberAttendPrint.SetYGap = 0
        Me.btnMemberAttendPrint.Size = New System.Drawing.Size(32, 24)
        Me.btnMemberAttendPrint.TabIndex = 0
        Me.btnMemberAttendPrint.Text = " "
        Me.btnMemberAttendPrint.UseVisualStyleBackColor = False
        '
        'rsAttendView
        '
        Me.rsAttendView.BackColor = System.Drawing.Color.Transparent
        Me.rsAttendView.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.rsAttendView.Checked = True
        Me.rsAttendView.fn3rdStatus = False
        Me.rsAttendView.fnChecked = True
        Me.rsAttendView.fnSelected = RiverControl.rsStatusToggleDefault.ValueMode.On
        Me.rsAttendView.fnSet3rdText = "Center"
        Me.rsAttendView.fnSet3rdValue = "1"
        Me.rsAttendView.fnSetOffText = "달력"
        Me.rsAttendView.fnSetOffValue = "2"
        Me.rsAttendView.fnSetOnText = "목록"
        Me.rsAttendView.fnSetOnValue = "0"
        Me.rsAttendView.Location = New System.Drawing.Point(336, 8)
        Me.rsAttendView.Name = "rsAttendView"
        Me.rsAttendView.Selected = RiverControl.rsStatusToggleDefault.ValueMode.On
        Me.rsAttendView.Size = New System.Drawing.Size(128, 24)
        Me.rsAttendView.TabIndex = 0
        '
        'btnMemberAttendRemove
        '
        Me.btnMemberAttendRemove.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnMemberAttendRemove.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnMemberAttendRemove.ForeColor = System.Drawing.Color.Black
        Me.btnMemberAttendRemove.Location = New System.Drawing.Point(1162, 8)
        Me.btnMemberAttendRemove.Name = "btnMemberAttendRemove"
        Me.btnMemberAttendRemove.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.FocusMarkMode6
        Me.btnMemberAttendRemove.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMemberAttendRemove.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMemberAttendRemove.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMemberAttendRemove.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMemberAttendRemove.SetFocusMark = True
        Me.btnMemberAttendRemove.SetImageXGap = 0
        Me.btnMemberAttendRemove.SetImageYGap = 0
        Me.btnMemberAttendRemove.SetLeftRounding = True
        Me.btnMemberAttendRemove.SetOnOff = True
        Me.btnMemberAttendRemove.SetRightRounding = True
        Me.btnMemberAttendRemove.SetSubTextMode = False
        Me.btnMemberAttendRemove.SetXGap = 0
        Me.btnMemberAttendRemove.SetYGap = 0
        Me.btnMemberAttendRemove.Size = New System.Drawing.Size(80, 24)
        Me.btnMemberAttendRemove.TabIndex = 4
        Me.btnMemberAttendRemove.Text = "삭제"
        Me.btnMemberAttendRemove.UseVisualStyleBackColor = False
        '
        'btnMemberAttendModify
        '
        Me.btnMemberAttendModify.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnMemberAttendModify.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnMemberAttendModify.ForeColor = System.Drawing.Color.Black
        Me.btnMemberAttendModify.Location = New System.Drawing.Point(1074, 8)
        Me.btnMemberAttendModify.Name = "btnMemberAttendModify"
        Me.btnMemberAttendModify.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.FocusMarkMode6
        Me.btnMemberAttendModify.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMemberAttendModify.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMemberAttendModify.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMemberAttendModify.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMemberAttendModify.SetFocusMark = True
        Me.btnMemberAttendModify.SetImageXGap = 0
        Me.btnMemberAttendModify.SetImageYGap = 0
        Me.btnMemberAttendModify.SetLeftRounding = True
        Me.btnMemberAttendModify.SetOnOff = True
        Me.btnMemberAttendModify.SetRightRounding = True
        Me.btnMemberAttendModify.SetSubTextMode = False
        Me.btnMemberAttendModify.SetXGap = 0
        Me.btnMemberAttendModify.SetYGap = 0
        Me.btnMemberAttendModify.Size = New System.Drawing.Size(80, 24)
        Me.btnMemberAttendModify.TabIndex = 3
        Me.btnMemberAttendModify.Text = "수정"
        Me.btnMemberAttendModify.UseVisualStyleBackColor = False
        '
        'tabMemberPoint
        '
        Me.tabMemberPoint.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.tabMemberPoint.Controls.Add(Me.RiverPanel4)
        Me.tabMemberPoint.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.tabMemberPoint.Location = New System.Drawing.Point(4, 34)
        Me.tabMemberPoint.Margin = New System.Windows.Forms.Padding(0)
        Me.tabMemberPoint.Name = "tabMemberPoint"
        Me.tabMemberPoint.Padding = New System.Windows.Forms.Padding(5, 7, 7, 6)
        Me.tabMemberPoint.Size = New System.Drawing.Size(1344, 243)
        Me.tabMemberPoint.TabIndex = 9
        Me.tabMemberPoint.Text = "포인트"
        '
        'RiverPanel4
        '
        Me.RiverPanel4.Controls.Add(Me.lvMemberInfoPoint)
        Me.RiverPanel4.Controls.Add(Me.stMemberInfoPoint)
        Me.RiverPanel4.Controls.Add(Me.Panel7)
        Me.RiverPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RiverPanel4.fnSetDiameter = 0
        Me.RiverPanel4.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.RiverPanel4.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.RiverPanel4.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.RiverPanel4.Location = New System.Drawing.Point(5, 7)
        Me.RiverPanel4.Name = "RiverPanel4"
        Me.RiverPanel4.Padding = New System.Windows.Forms.Padding(1)
        Me.RiverPanel4.Size = New System.Drawing.Size(1332, 230)
        Me.RiverPanel4.TabIndex = 41
        '
        'lvMemberInfoPoint
        '
        Me.lvMemberInfoPoint.AllowColumnReorder = True
        Me.lvMemberInfoPoint.AutoNoResult = False
        Me.lvMemberInfoPoint.AutoSort = True
        Me.lvMemberInfoPoint.AutoSortEndUpdate = True
        Me.lvMemberInfoPoint.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lvMemberInfoPoint.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader34, Me.ColumnHeader151, Me.ColumnHeader30, Me.ColumnHeader31, Me.ColumnHeader32, Me.ColumnHeader138, Me.ColumnHeader139, Me.ColumnHeader140, Me.ColumnHeader52})
        Me.lvMemberInfoPoint.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lvMemberInfoPoint.fnSetColumnSizeSaveTF = True
        Me.lvMemberInfoPoint.fnSetCopyTF = True
        Me.lvMemberInfoPoint.fnSetDelTF = True
        Me.lvMemberInfoPoint.fnUseFilterTF = False
        Me.lvMemberInfoPoint.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lvMemberInfoPoint.FullRowSelect = True
        Me.lvMemberInfoPoint.GridLines = True
        Me.lvMemberInfoPoint.HideSelection = False
        Me.lvMemberInfoPoint.Location = New System.Drawing.Point(1, 41)
        Me.lvMemberInfoPoint.MultiSelect = False
        Me.lvMemberInfoPoint.Name = "lvMemberInfoPoint"
        Me.lvMemberInfoPoint.Size = New System.Drawing.Size(1330, 165)
        Me.lvMemberInfoPoint.TabIndex = 1
        Me.lvMemberInfoPoint.UseCompatibleStateImageBehavior = False
        Me.lvMemberInfoPoint.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader34
        '
        Me.ColumnHeader34.Text = "등록일자"
        Me.ColumnHeader34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader34.Width = 100
        '
        'ColumnHeader151
        '
        Me.ColumnHeader151.Text = "시간"
        '
        'ColumnHeader30
        '
        Me.ColumnHeader30.Text = "구분"
        Me.ColumnHeader30.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader30.Width = 80
        '
        'ColumnHeader31
        '
        Me.ColumnHeader31.Text = "내역"
        Me.ColumnHeader31.Width = 100
        '
        'ColumnHeader32
        '
        Me.ColumnHeader32.Text = "포인트"
        Me.ColumnHeader32.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader32.Width = 100
        '
        'ColumnHeader138
        '
        Me.ColumnHeader138.Text = "잔액"
        Me.ColumnHeader138.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader138.Width = 100
        '
        'ColumnHeader139
        '
        Me.ColumnHeader139.Text = "유효기간"
        Me.ColumnHeader139.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader139.Width = 100
        '
        'ColumnHeader140
        '
        Me.ColumnHeader140.Text = "소멸예정"
        Me.ColumnHeader140.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader140.Width = 100
        '
        'ColumnHeader52
        '
        Me.ColumnHeader52.Text = "기타메모"
        Me.ColumnHeader52.Width = 200
        '
        'stMemberInfoPoint
        '
        Me.stMemberInfoPoint.BackColor = System.Drawing.Color.Transparent
        Me.stMemberInfoPoint.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.stMemberInfoPoint.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.stMemberInfoPoint.Location = New System.Drawing.Point(1, 206)
        Me.stMemberInfoPoint.Name = "stMemberInfoPoint"
        Me.stMemberInfoPoint.Size = New System.Drawing.Size(1330, 23)
        Me.stMemberInfoPoint.TabIndex = 2
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel7.Controls.Add(Me.chkMemberInfoPoint)
        Me.Panel7.Controls.Add(Me.btnMemberPointAdd2)
        Me.Panel7.Controls.Add(Me.btnMemberPointPrint)
        Me.Panel7.Controls.Add(Me.btnMemberPointInit)
        Me.Panel7.Controls.Add(Me.btnMemberPointExcel)
        Me.Panel7.Controls.Add(Me.btnMemberPointModify)
        Me.Panel7.Controls.Add(Me.btnMemberPointDelete)
        Me.Panel7.Controls.Add(Me.dtpMemberInfoPoint)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel7.Location = New System.Drawing.Point(1, 1)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(1330, 40)
        Me.Panel7.TabIndex = 0
        '
        'chkMemberInfoPoint
        '
        Me.chkMemberInfoPoint.BackColor = System.Drawing.Color.Transparent
        Me.chkMemberInfoPoint.Checked = True
        Me.chkMemberInfoPoint.EventEnabled = True
        Me.chkMemberInfoPoint.fnGetText = " "
        Me.chkMemberInfoPoint.Location = New System.Drawing.Point(8, 9)
        Me.chkMemberInfoPoint.Name = "chkMemberInfoPoint"
        Me.chkMemberInfoPoint.Size = New System.Drawing.Size(24, 23)
        Me.chkMemberInfoPoint.TabIndex = 8
        '
        'btnMemberPointAdd2
        '
        Me.btnMemberPointAdd2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnMemberPointAdd2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnMemberPointAdd2.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnMemberPointAdd2.ForeColor = System.Drawing.Color.SteelBlue
        Me.btnMemberPointAdd2.Location = New System.Drawing.Point(898, 8)
        Me.btnMemberPointAdd2.Name = "btnMemberPointAdd2"
        Me.btnMemberPointAdd2.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.FocusMarkMode6
        Me.btnMemberPointAdd2.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMemberPointAdd2.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMemberPointAdd2.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMemberPointAdd2.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMemberPointAdd2.SetFocusMark = True
        Me.btnMemberPointAdd2.SetImageXGap = 0
        Me.btnMemberPointAdd2.SetImageYGap = 0
        Me.btnMemberPointAdd2.SetLeftRounding = True
        Me.btnMemberPointAdd2.SetOnOff = True
        Me.btnMemberPointAdd2.SetRightRounding = True
        Me.btnMemberPointAdd2.SetSubTextMode = False
        Me.btnMemberPointAdd2.SetXGap = 0
        Me.btnMemberPointAdd2.SetYGap = 0
        Me.btnMemberPointAdd2.Size = New System.Drawing.Size(80, 24)
        Me.btnMemberPointAdd2.TabIndex = 2
        Me.btnMemberPointAdd2.Text = "포인트 등록"
        Me.btnMemberPointAdd2.UseVisualStyleBackColor = False
        '
        'btnMemberPointPrint
        '
        Me.btnMemberPointPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnMemberPointPrint.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnMemberPointPrint.ForeColor = System.Drawing.Color.Black
        Me.btnMemberPointPrint.Image = My.Resources.Resources.printer
        Me.btnMemberPointPrint.Location = New System.Drawing.Point(1290, 8)
        Me.btnMemberPointPrint.Name = "btnMemberPointPrint"
        Me.btnMemberPointPrint.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.FocusMarkMode6
        Me.btnMemberPointPrint.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMemberPointPrint.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMemberPointPrint.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMemberPointPrint.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMemberPointPrint.SetFocusMark = True
        Me.btnMemberPointPrint.SetImageXGap = 0
        Me.btnMemberPointPrint.SetImageYGap = 0
        Me.btnMemberPointPrint.SetLeftRounding = True
        Me.btnMemberPointPrint.SetOnOff = True
        Me.btnMemberPointPrint.SetRightRounding = True
        Me.btnMemberPointPrint.SetSubTextMode = False
        Me.btnMemberPointPrint.SetXGap = 0
        Me.btnMemberPointPrint.SetYGap = 0
        Me.btnMemberPointPrint.Size = New System.Drawing.Size(32, 24)
        Me.btnMemberPointPrint.TabIndex = 7
        Me.btnMemberPointPrint.Text = " "
        Me.btnMemberPointPrint.UseVisualStyleBackColor = False
        '
        'btnMemberPointInit
        '
        Me.btnMemberPointInit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnMemberPointInit.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnMemberPointInit.ForeColor = System.Drawing.Color.Black
        Me.btnMemberPointInit.Location = New System.Drawing.Point(1074, 8)
        Me.btnMemberPointInit.Name = "btnMemberPointInit"
        Me.btnMemberPointInit.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.FocusMarkMode6
        Me.btnMemberPointInit.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMemberPointInit.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMemberPointInit.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMemberPointInit.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMemberPointInit.SetFocusMark = True
        Me.btnMemberPointInit.SetImageXGap = 0
        Me.btnMemberPointInit.SetImageYGap = 0
        Me.btnMemberPointInit.SetLeftRounding = True
        Me.btnMemberPointInit.SetOnOff = True
        Me.btnMemberPointInit.SetRightRounding = True
        Me.btnMemberPointInit.SetSubTextMode = False
        Me.btnMemberPointInit.SetXGap = 0
        Me.btnMemberPointInit.SetYGap = 0
        Me.btnMemberPointInit.Size = New System.Drawing.Size(80, 24)
        Me.btnMemberPointInit.TabIndex = 4
        Me.btnMemberPointInit.Text = "초기화"
        Me.btnMemberPointInit.UseVisualStyleBackColor = False
        '
        'btnMemberPointExcel
        '
        Me.btnMemberPointExcel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnMemberPointExcel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnMemberPointExcel.ForeColor = System.Drawing.Color.Black
        Me.btnMemberPointExcel.Image = My.Resources.Resources.excel
        Me.btnMemberPointExcel.Location = New System.Drawing.Point(1250, 8)
        Me.btnMemberPointExcel.Name = "btnMemberPointExcel"
        Me.btnMemberPointExcel.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.FocusMarkMode6
        Me.btnMemberPointExcel.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMemberPointExcel.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMemberPointExcel.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMemberPointExcel.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMemberPointExcel.SetFocusMark = True
        Me.btnMemberPointExcel.SetImageXGap = 0
        Me.btnMemberPointExcel.SetImageYGap = 0
        Me.btnMemberPointExcel.SetLeftRounding = True
        Me.btnMemberPointExcel.SetOnOff = True
        Me.btnMemberPointExcel.SetRightRounding = True
        Me.btnMemberPointExcel.SetSubTextMode = False
        Me.btnMemberPointExcel.SetXGap = 0
        Me.btnMemberPointExcel.SetYGap = 0
        Me.btnMemberPointExcel.Size = New System.Drawing.Size(32, 24)
        Me.btnMemberPointExcel.TabIndex = 6
        Me.btnMemberPointExcel.Text = " "
        Me.btnMemberPointExcel.UseVisualStyleBackColor = False
        '
        'btnMemberPointModify
        '
        Me.btnMemberPointModify.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnMemberPointModify.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnMemberPointModify.ForeColor = System.Drawing.Color.Black
        Me.btnMemberPointModify.Location = New System.Drawing.Point(986, 8)
        Me.btnMemberPointModify.Name = "btnMemberPointModify"
        Me.btnMemberPointModify.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.FocusMarkMode6
        Me.btnMemberPointModify.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMemberPointModify.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMemberPointModify.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMemberPointModify.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMemberPointModify.SetFocusMark = True
        Me.btnMemberPointModify.SetImageXGap = 0
        Me.btnMemberPointModify.SetImageYGap = 0
        Me.btnMemberPointModify.SetLeftRounding = True
        Me.btnMemberPointModify.SetOnOff = True
        Me.btnMemberPointModify.SetRightRounding = True
        Me.btnMemberPointModify.SetSubTextMode = False
        Me.btnMemberPointModify.SetXGap = 0
        Me.btnMemberPointModify.SetYGap = 0
        Me.btnMemberPointModify.Size = New System.Drawing.Size(80, 24)
        Me.btnMemberPointModify.TabIndex = 3
        Me.btnMemberPointModify.Text = "수정"
        Me.btnMemberPointModify.UseVisualStyleBackColor = False
        '
        'btnMemberPointDelete
        '
        Me.btnMemberPointDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnMemberPointDelete.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnMemberPointDelete.ForeColor = System.Drawing.Color.Black
        Me.btnMemberPointDelete.Location = New System.Drawing.Point(1162, 8)
        Me.btnMemberPointDelete.Name = "btnMemberPointDelete"
        Me.btnMemberPointDelete.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.FocusMarkMode6
        Me.btnMemberPointDelete.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMemberPointDelete.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMemberPointDelete.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMemberPointDelete.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMemberPointDelete.SetFocusMark = True
        Me.btnMemberPointDelete.SetImageXGap = 0
        Me.btnMemberPointDelete.SetImageYGap = 0
        Me.btnMemberPointDelete.SetLeftRounding = True
        Me.btnMemberPointDelete.SetOnOff = True
        Me.btnMemberPointDelete.SetRightRounding = True
        Me.btnMemberPointDelete.SetSubTextMode = False
        Me.btnMemberPointDelete.SetXGap = 0
        Me.btnMemberPointDelete.SetYGap = 0
        Me.btnMemberPointDelete.Size = New System.Drawing.Size(80, 24)
        Me.btnMemberPointDelete.TabIndex = 5
        Me.btnMemberPointDelete.Text = "삭제"
        Me.btnMemberPointDelete.UseVisualStyleBackColor = False
        '
        'dtpMemberInfoPoint
        '
        Me.dtpMemberInfoPoint.BackColor = System.Drawing.Color.WhiteSmoke
        Me.dtpMemberInfoPoint.fnSetFastDateView = False
        Me.dtpMemberInfoPoint.fnSetViewMode = RiverControl.rcDateTermSearch.ViewMode.rcTermMode
        Me.dtpMemberInfoPoint.Location = New System.Drawing.Point(32, 8)
        Me.dtpMemberInfoPoint.Name = "dtpMemberInfoPoint"
        Me.dtpMemberInfoPoint.Size = New System.Drawing.Size(304, 25)
        Me.dtpMemberInfoPoint.TabIndex = 39
        '
        'tabMemberFile
        '
        Me.tabMemberFile.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.tabMemberFile.Controls.Add(Me.RiverPanel12)
        Me.tabMemberFile.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.tabMemberFile.Location = New System.Drawing.Point(4, 34)
        Me.tabMemberFile.Margin = New System.Windows.Forms.Padding(0)
        Me.tabMemberFile.Name = "tabMemberFile"
        Me.tabMemberFile.Padding = New System.Windows.Forms.Padding(5, 7, 7, 6)
        Me.tabMemberFile.Size = New System.Drawing.Size(1344, 243)
        Me.tabMemberFile.TabIndex = 15
        Me.tabMemberFile.Text = "문서"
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
        Me.RiverPanel12.Size = New System.Drawing.Size(1332, 230)
        Me.RiverPanel12.TabIndex = 42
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
        Me.lvMemberInfoFile.Size = New System.Drawing.Size(1330, 165)
        Me.lvMemberInfoFile.TabIndex = 1
        Me.lvMemberInfoFile.UseCompatibleStateImageBehavior = False
        Me.lvMemberInfoFile.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader69
        '
        Me.ColumnHeader69.Text = "문서제목"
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
        Me.ColumnHeader72.Text = "문서메모"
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
        Me.stMemberInfoFile.Location = New System.Drawing.Point(1, 206)
        Me.stMemberInfoFile.Name = "stMemberInfoFile"
        Me.stMemberInfoFile.Size = New System.Drawing.Size(1330, 23)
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
        Me.Panel12.Size = New System.Drawing.Size(1330, 40)
        Me.Panel12.TabIndex = 0
        '
        'btnMemberFileKeyword
        '
        Me.btnMemberFileKeyword.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnMemberFileKeyword.ForeColor = System.Drawing.Color.Black
        Me.btnMemberFileKeyword.Location = New System.Drawing.Point(144, 8)
        Me.btnMemberFileKeyword.Name = "btnMemberFileKeyword"
        Me.btnMemberFileKeyword.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.FocusMarkMode6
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
        Me.txtMemberFileKeyword.Size = New System.Drawing.Size(128, 25)
        Me.txtMemberFileKeyword.TabIndex = 35
        Me.txtMemberFileKeyword.TextDefault = "검색어"
        '
        'btnMemberFileAdd
        '
        Me.btnMemberFileAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnMemberFileAdd.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnMemberFileAdd.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnMemberFileAdd.ForeColor = System.Drawing.Color.SteelBlue
        Me.btnMemberFileAdd.Location = New System.Drawing.Point(898, 8)
        Me.btnMemberFileAdd.Name = "btnMemberFileAdd"
        Me.btnMemberFileAdd.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.FocusMarkMode6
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
        Me.btnMemberFilePrint.Location = New System.Drawing.Point(1290, 8)
        Me.btnMemberFilePrint.Name = "btnMemberFilePrint"
        Me.btnMemberFilePrint.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.FocusMarkMode6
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
        Me.btnMemberFileExcel.Location = New System.Drawing.Point(1250, 8)
        Me.btnMemberFileExcel.Name = "btnMemberFileExcel"
        Me.btnMemberFileExcel.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.FocusMarkMode6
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
    End Sub
End Class
