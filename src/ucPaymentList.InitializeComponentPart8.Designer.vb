Partial Class ucPaymentList
    Inherits RenriLia.uc00UserControl

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart8()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucPaymentList))
        Me.btnLogisModify.SetLeftRounding = True
        Me.btnLogisModify.SetOnOff = True
        Me.btnLogisModify.SetRightRounding = True
        Me.btnLogisModify.SetSubTextMode = False
        Me.btnLogisModify.SetXGap = 0
        Me.btnLogisModify.SetYGap = 0
        Me.btnLogisModify.Size = New System.Drawing.Size(72, 32)
        Me.btnLogisModify.TabIndex = 3
        Me.btnLogisModify.Text = "배송 수정"
        '
        'btnLogisRefresh
        '
        Me.btnLogisRefresh.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Refresh
        Me.btnLogisRefresh.fnHelpButton = False
        Me.btnLogisRefresh.fnRightPadding = 0
        Me.btnLogisRefresh.fnSoftButton = True
        Me.btnLogisRefresh.Image = My.Resources.Resources.arrow_refresh
        Me.btnLogisRefresh.Location = New System.Drawing.Point(8, 8)
        Me.btnLogisRefresh.Name = "btnLogisRefresh"
        Me.btnLogisRefresh.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Default
        Me.btnLogisRefresh.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnLogisRefresh.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnLogisRefresh.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnLogisRefresh.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnLogisRefresh.SetFocusMark = True
        Me.btnLogisRefresh.SetImageXGap = 0
        Me.btnLogisRefresh.SetImageYGap = 0
        Me.btnLogisRefresh.SetLeftRounding = True
        Me.btnLogisRefresh.SetOnOff = True
        Me.btnLogisRefresh.SetRightRounding = True
        Me.btnLogisRefresh.SetSubTextMode = False
        Me.btnLogisRefresh.SetXGap = 0
        Me.btnLogisRefresh.SetYGap = 0
        Me.btnLogisRefresh.Size = New System.Drawing.Size(32, 32)
        Me.btnLogisRefresh.TabIndex = 0
        Me.btnLogisRefresh.Text = " "
        '
        'tabLogisExcel
        '
        Me.tabLogisExcel.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.tabLogisExcel.Controls.Add(Me.RiverPanel4)
        Me.tabLogisExcel.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.tabLogisExcel.Location = New System.Drawing.Point(4, 34)
        Me.tabLogisExcel.Margin = New System.Windows.Forms.Padding(0)
        Me.tabLogisExcel.Name = "tabLogisExcel"
        Me.tabLogisExcel.Padding = New System.Windows.Forms.Padding(5, 7, 7, 6)
        Me.tabLogisExcel.Size = New System.Drawing.Size(1396, 565)
        Me.tabLogisExcel.TabIndex = 9
        Me.tabLogisExcel.Text = "일괄 배송"
        '
        'RiverPanel4
        '
        Me.RiverPanel4.Controls.Add(Me.lvLogisExcel)
        Me.RiverPanel4.Controls.Add(Me.stLogisExcel)
        Me.RiverPanel4.Controls.Add(Me.Panel17)
        Me.RiverPanel4.Controls.Add(Me.Panel18)
        Me.RiverPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RiverPanel4.fnSetDiameter = 0
        Me.RiverPanel4.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.RiverPanel4.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.RiverPanel4.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.RiverPanel4.Location = New System.Drawing.Point(5, 7)
        Me.RiverPanel4.Name = "RiverPanel4"
        Me.RiverPanel4.Padding = New System.Windows.Forms.Padding(1)
        Me.RiverPanel4.Size = New System.Drawing.Size(1384, 552)
        Me.RiverPanel4.TabIndex = 2
        '
        'lvLogisExcel
        '
        Me.lvLogisExcel.AllowColumnReorder = True
        Me.lvLogisExcel.AutoNoResult = True
        Me.lvLogisExcel.AutoSort = True
        Me.lvLogisExcel.AutoSortEndUpdate = True
        Me.lvLogisExcel.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lvLogisExcel.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader147, Me.ColumnHeader3, Me.ColumnHeader83, Me.ColumnHeader85, Me.ColumnHeader141, Me.ColumnHeader148, Me.ColumnHeader89, Me.ColumnHeader90, Me.ColumnHeader91, Me.ColumnHeader129, Me.ColumnHeader136, Me.ColumnHeader140, Me.ColumnHeader145, Me.ColumnHeader146, Me.ColumnHeader82})
        Me.lvLogisExcel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lvLogisExcel.fnSetColumnSizeSaveTF = True
        Me.lvLogisExcel.fnSetCopyTF = True
        Me.lvLogisExcel.fnSetDelTF = True
        Me.lvLogisExcel.fnUseFilterTF = False
        Me.lvLogisExcel.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lvLogisExcel.FullRowSelect = True
        Me.lvLogisExcel.GridLines = True
        Me.lvLogisExcel.HideSelection = False
        Me.lvLogisExcel.Location = New System.Drawing.Point(1, 89)
        Me.lvLogisExcel.MultiSelect = False
        Me.lvLogisExcel.Name = "lvLogisExcel"
        Me.lvLogisExcel.Size = New System.Drawing.Size(1382, 439)
        Me.lvLogisExcel.TabIndex = 55
        Me.lvLogisExcel.UseCompatibleStateImageBehavior = False
        Me.lvLogisExcel.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader147
        '
        Me.ColumnHeader147.Text = "결제번호"
        Me.ColumnHeader147.Width = 80
        '
        'ColumnHeader83
        '
        Me.ColumnHeader83.Text = "이름"
        Me.ColumnHeader83.Width = 80
        '
        'ColumnHeader85
        '
        Me.ColumnHeader85.Text = "휴대폰"
        Me.ColumnHeader85.Width = 100
        '
        'ColumnHeader141
        '
        Me.ColumnHeader141.Text = "우편번호"
        Me.ColumnHeader141.Width = 80
        '
        'ColumnHeader148
        '
        Me.ColumnHeader148.Text = "주소"
        Me.ColumnHeader148.Width = 200
        '
        'ColumnHeader89
        '
        Me.ColumnHeader89.Text = "판매내역"
        Me.ColumnHeader89.Width = 150
        '
        'ColumnHeader90
        '
        Me.ColumnHeader90.Text = "옵션"
        Me.ColumnHeader90.Width = 80
        '
        'ColumnHeader91
        '
        Me.ColumnHeader91.Text = "수량"
        Me.ColumnHeader91.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ColumnHeader129
        '
        Me.ColumnHeader129.Text = "금액"
        Me.ColumnHeader129.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader129.Width = 80
        '
        'ColumnHeader136
        '
        Me.ColumnHeader136.Text = "결제일시"
        Me.ColumnHeader136.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader136.Width = 120
        '
        'ColumnHeader140
        '
        Me.ColumnHeader140.Text = "메모"
        Me.ColumnHeader140.Width = 200
        '
        'ColumnHeader145
        '
        Me.ColumnHeader145.Text = "배송회사"
        Me.ColumnHeader145.Width = 100
        '
        'ColumnHeader146
        '
        Me.ColumnHeader146.Text = "운송장번호"
        Me.ColumnHeader146.Width = 100
        '
        'ColumnHeader82
        '
        Me.ColumnHeader82.Text = "배송메모"
        Me.ColumnHeader82.Width = 200
        '
        'stLogisExcel
        '
        Me.stLogisExcel.BackColor = System.Drawing.Color.Transparent
        Me.stLogisExcel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.stLogisExcel.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.stLogisExcel.Location = New System.Drawing.Point(1, 528)
        Me.stLogisExcel.Name = "stLogisExcel"
        Me.stLogisExcel.Size = New System.Drawing.Size(1382, 23)
        Me.stLogisExcel.TabIndex = 54
        '
        'Panel17
        '
        Me.Panel17.BackgroundImage = My.Resources.Resources.tab_search
        Me.Panel17.Controls.Add(Me.chkDuplicateExceptTF)
        Me.Panel17.Controls.Add(Me.rsLogisExcelDateDiv)
        Me.Panel17.Controls.Add(Me.dtpLogisExcelDate)
        Me.Panel17.Controls.Add(Me.btnLogisExcelKeyword)
        Me.Panel17.Controls.Add(Me.txtLogisExcelKeyword)
        Me.Panel17.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel17.Location = New System.Drawing.Point(1, 49)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(1382, 40)
        Me.Panel17.TabIndex = 1
        '
        'chkDuplicateExceptTF
        '
        Me.chkDuplicateExceptTF.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.chkDuplicateExceptTF.BackColor = System.Drawing.Color.Transparent
        Me.chkDuplicateExceptTF.Checked = False
        Me.chkDuplicateExceptTF.EventEnabled = True
        Me.chkDuplicateExceptTF.fnGetText = "중복제거"
        Me.chkDuplicateExceptTF.Location = New System.Drawing.Point(728, 8)
        Me.chkDuplicateExceptTF.Name = "chkDuplicateExceptTF"
        Me.chkDuplicateExceptTF.Size = New System.Drawing.Size(88, 24)
        Me.chkDuplicateExceptTF.TabIndex = 16
        '
        'rsLogisExcelDateDiv
        '
        Me.rsLogisExcelDateDiv.BackColor = System.Drawing.Color.Transparent
        Me.rsLogisExcelDateDiv.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.rsLogisExcelDateDiv.Checked = False
        Me.rsLogisExcelDateDiv.fn3rdStatus = False
        Me.rsLogisExcelDateDiv.fnChecked = False
        Me.rsLogisExcelDateDiv.fnSelected = 2
        Me.rsLogisExcelDateDiv.fnSet3rdText = "Center"
        Me.rsLogisExcelDateDiv.fnSet3rdValue = "1"
        Me.rsLogisExcelDateDiv.fnSetOffText = "납부일"
        Me.rsLogisExcelDateDiv.fnSetOffValue = "2"
        Me.rsLogisExcelDateDiv.fnSetOnText = "판매일"
        Me.rsLogisExcelDateDiv.fnSetOnValue = "0"
        Me.rsLogisExcelDateDiv.Location = New System.Drawing.Point(8, 8)
        Me.rsLogisExcelDateDiv.Name = "rsLogisExcelDateDiv"
        Me.rsLogisExcelDateDiv.Selected = 2
        Me.rsLogisExcelDateDiv.Size = New System.Drawing.Size(104, 24)
        Me.rsLogisExcelDateDiv.TabIndex = 15
        '
        'dtpLogisExcelDate
        '
        Me.dtpLogisExcelDate.BackColor = System.Drawing.Color.White
        Me.dtpLogisExcelDate.fnSetFastDateView = True
        Me.dtpLogisExcelDate.fnSetViewMode = RiverControl.rcDateTermSearch.ViewMode.ClearLine
        Me.dtpLogisExcelDate.Location = New System.Drawing.Point(120, 8)
        Me.dtpLogisExcelDate.Name = "dtpLogisExcelDate"
        Me.dtpLogisExcelDate.Size = New System.Drawing.Size(408, 25)
        Me.dtpLogisExcelDate.TabIndex = 14
        '
        'btnLogisExcelKeyword
        '
        Me.btnLogisExcelKeyword.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnLogisExcelKeyword.ForeColor = System.Drawing.Color.Black
        Me.btnLogisExcelKeyword.Image = My.Resources.Resources.magnifier
        Me.btnLogisExcelKeyword.Location = New System.Drawing.Point(656, 8)
        Me.btnLogisExcelKeyword.Name = "btnLogisExcelKeyword"
        Me.btnLogisExcelKeyword.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Search25
        Me.btnLogisExcelKeyword.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnLogisExcelKeyword.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnLogisExcelKeyword.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnLogisExcelKeyword.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnLogisExcelKeyword.SetFocusMark = True
        Me.btnLogisExcelKeyword.SetImageXGap = 0
        Me.btnLogisExcelKeyword.SetImageYGap = 0
        Me.btnLogisExcelKeyword.SetLeftRounding = True
        Me.btnLogisExcelKeyword.SetOnOff = True
        Me.btnLogisExcelKeyword.SetRightRounding = True
        Me.btnLogisExcelKeyword.SetSubTextMode = False
        Me.btnLogisExcelKeyword.SetXGap = 0
        Me.btnLogisExcelKeyword.SetYGap = 0
        Me.btnLogisExcelKeyword.Size = New System.Drawing.Size(64, 25)
        Me.btnLogisExcelKeyword.TabIndex = 2
        Me.btnLogisExcelKeyword.Text = "찾기"
        Me.btnLogisExcelKeyword.UseVisualStyleBackColor = False
        '
        'txtLogisExcelKeyword
        '
        Me.txtLogisExcelKeyword.BackColor = System.Drawing.Color.White
        Me.txtLogisExcelKeyword.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtLogisExcelKeyword.ForeColor = System.Drawing.Color.Black
        Me.txtLogisExcelKeyword.Location = New System.Drawing.Point(528, 8)
        Me.txtLogisExcelKeyword.MaxLength = 40
        Me.txtLogisExcelKeyword.Name = "txtLogisExcelKeyword"
        Me.txtLogisExcelKeyword.SetBackColor = System.Drawing.Color.White
        Me.txtLogisExcelKeyword.SetBackColorChange = True
        Me.txtLogisExcelKeyword.SetEnterToTabTF = False
        Me.txtLogisExcelKeyword.SetForeColor = System.Drawing.Color.Black
        Me.txtLogisExcelKeyword.SetInputAutoComma = False
        Me.txtLogisExcelKeyword.SetInputDecimalPoint = False
        Me.txtLogisExcelKeyword.SetInputMinus = False
        Me.txtLogisExcelKeyword.SetInputNumber = False
        Me.txtLogisExcelKeyword.SetInputPlus = False
        Me.txtLogisExcelKeyword.Size = New System.Drawing.Size(120, 25)
        Me.txtLogisExcelKeyword.TabIndex = 1
        Me.txtLogisExcelKeyword.TextDefault = "검색어"
        '
        'Panel18
        '
        Me.Panel18.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel18.BackgroundImage = My.Resources.Resources.back_buttons
        Me.Panel18.Controls.Add(Me.Label38)
        Me.Panel18.Controls.Add(Me.btnLogisLogisAdd)
        Me.Panel18.Controls.Add(Me.btnExcelError)
        Me.Panel18.Controls.Add(Me.Label4)
        Me.Panel18.Controls.Add(Me.Label22)
        Me.Panel18.Controls.Add(Me.btnLogisExcelMemberPopup)
        Me.Panel18.Controls.Add(Me.btnLogisExcelUp)
        Me.Panel18.Controls.Add(Me.btnLogisExcelDown)
        Me.Panel18.Controls.Add(Me.btnLogisExcelRefresh)
        Me.Panel18.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel18.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Panel18.Location = New System.Drawing.Point(1, 1)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(1382, 48)
        Me.Panel18.TabIndex = 0
        '
        'Label38
        '
        Me.Label38.Image = CType(resources.GetObject("Label38.Image"), System.Drawing.Image)
        Me.Label38.Location = New System.Drawing.Point(544, 8)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(8, 32)
        Me.Label38.TabIndex = 25
        '
        'btnLogisLogisAdd
        '
        Me.btnLogisLogisAdd.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.DepotUP
        Me.btnLogisLogisAdd.fnHelpButton = False
        Me.btnLogisLogisAdd.fnRightPadding = 0
        Me.btnLogisLogisAdd.fnSoftButton = True
        Me.btnLogisLogisAdd.Location = New System.Drawing.Point(464, 8)
        Me.btnLogisLogisAdd.Name = "btnLogisLogisAdd"
        Me.btnLogisLogisAdd.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Default
        Me.btnLogisLogisAdd.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnLogisLogisAdd.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnLogisLogisAdd.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnLogisLogisAdd.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnLogisLogisAdd.SetFocusMark = True
        Me.btnLogisLogisAdd.SetImageXGap = 0
        Me.btnLogisLogisAdd.SetImageYGap = 0
        Me.btnLogisLogisAdd.SetLeftRounding = True
        Me.btnLogisLogisAdd.SetOnOff = True
        Me.btnLogisLogisAdd.SetRightRounding = True
        Me.btnLogisLogisAdd.SetSubTextMode = False
        Me.btnLogisLogisAdd.SetXGap = 0
        Me.btnLogisLogisAdd.SetYGap = 0
        Me.btnLogisLogisAdd.Size = New System.Drawing.Size(72, 32)
        Me.btnLogisLogisAdd.TabIndex = 24
        Me.btnLogisLogisAdd.Text = "발송"
        '
        'btnExcelError
        '
        Me.btnExcelError.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnExcelError.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Call
        Me.btnExcelError.fnHelpButton = False
        Me.btnExcelError.fnRightPadding = 0
        Me.btnExcelError.fnSoftButton = True
        Me.btnExcelError.Location = New System.Drawing.Point(560, 8)
        Me.btnExcelError.Name = "btnExcelError"
        Me.btnExcelError.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Default
        Me.btnExcelError.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnExcelError.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnExcelError.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnExcelError.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnExcelError.SetFocusMark = True
        Me.btnExcelError.SetImageXGap = 0
        Me.btnExcelError.SetImageYGap = 0
        Me.btnExcelError.SetLeftRounding = True
        Me.btnExcelError.SetOnOff = True
        Me.btnExcelError.SetRightRounding = True
        Me.btnExcelError.SetSubTextMode = False
        Me.btnExcelError.SetXGap = 0
        Me.btnExcelError.SetYGap = 0
        Me.btnExcelError.Size = New System.Drawing.Size(144, 32)
        Me.btnExcelError.TabIndex = 23
        Me.btnExcelError.Text = "엑셀 등록이 안될 경우"
        Me.btnExcelError.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.Image = CType(resources.GetObject("Label4.Image"), System.Drawing.Image)
        Me.Label4.Location = New System.Drawing.Point(448, 8)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(8, 32)
        Me.Label4.TabIndex = 22
        '
        'Label22
        '
        Me.Label22.Image = CType(resources.GetObject("Label22.Image"), System.Drawing.Image)
        Me.Label22.Location = New System.Drawing.Point(144, 8)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(8, 32)
        Me.Label22.TabIndex = 2
        '
        'btnLogisExcelMemberPopup
        '
        Me.btnLogisExcelMemberPopup.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Refresh
        Me.btnLogisExcelMemberPopup.fnHelpButton = False
        Me.btnLogisExcelMemberPopup.fnRightPadding = 0
        Me.btnLogisExcelMemberPopup.fnSoftButton = True
        Me.btnLogisExcelMemberPopup.Image = My.Resources.Resources.application_double
        Me.btnLogisExcelMemberPopup.Location = New System.Drawing.Point(48, 8)
        Me.btnLogisExcelMemberPopup.Name = "btnLogisExcelMemberPopup"
        Me.btnLogisExcelMemberPopup.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Default
        Me.btnLogisExcelMemberPopup.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnLogisExcelMemberPopup.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnLogisExcelMemberPopup.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnLogisExcelMemberPopup.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnLogisExcelMemberPopup.SetFocusMark = True
        Me.btnLogisExcelMemberPopup.SetImageXGap = 0
        Me.btnLogisExcelMemberPopup.SetImageYGap = 0
        Me.btnLogisExcelMemberPopup.SetLeftRounding = True
        Me.btnLogisExcelMemberPopup.SetOnOff = True
        Me.btnLogisExcelMemberPopup.SetRightRounding = True
        Me.btnLogisExcelMemberPopup.SetSubTextMode = False
        Me.btnLogisExcelMemberPopup.SetXGap = 0
        Me.btnLogisExcelMemberPopup.SetYGap = 0
        Me.btnLogisExcelMemberPopup.Size = New System.Drawing.Size(88, 32)
        Me.btnLogisExcelMemberPopup.TabIndex = 1
        Me.btnLogisExcelMemberPopup.Text = "회원정보"
        '
        'btnLogisExcelUp
        '
        Me.btnLogisExcelUp.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.None
        Me.btnLogisExcelUp.fnHelpButton = False
        Me.btnLogisExcelUp.fnRightPadding = 0
        Me.btnLogisExcelUp.fnSoftButton = True
        Me.btnLogisExcelUp.Location = New System.Drawing.Point(304, 8)
        Me.btnLogisExcelUp.Name = "btnLogisExcelUp"
        Me.btnLogisExcelUp.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Default
        Me.btnLogisExcelUp.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnLogisExcelUp.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnLogisExcelUp.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnLogisExcelUp.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnLogisExcelUp.SetFocusMark = True
        Me.btnLogisExcelUp.SetImageXGap = 0
        Me.btnLogisExcelUp.SetImageYGap = 0
        Me.btnLogisExcelUp.SetLeftRounding = True
        Me.btnLogisExcelUp.SetOnOff = True
        Me.btnLogisExcelUp.SetRightRounding = True
        Me.btnLogisExcelUp.SetSubTextMode = False
        Me.btnLogisExcelUp.SetXGap = 0
        Me.btnLogisExcelUp.SetYGap = 0
        Me.btnLogisExcelUp.Size = New System.Drawing.Size(136, 32)
        Me.btnLogisExcelUp.TabIndex = 4
        Me.btnLogisExcelUp.Text = "송장 일괄 등록"
        '
        'btnLogisExcelDown
        '
        Me.btnLogisExcelDown.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.None
        Me.btnLogisExcelDown.fnHelpButton = False
        Me.btnLogisExcelDown.fnRightPadding = 0
        Me.btnLogisExcelDown.fnSoftButton = True
        Me.btnLogisExcelDown.Location = New System.Drawing.Point(160, 8)
        Me.btnLogisExcelDown.Name = "btnLogisExcelDown"
        Me.btnLogisExcelDown.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Default
        Me.btnLogisExcelDown.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnLogisExcelDown.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnLogisExcelDown.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnLogisExcelDown.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnLogisExcelDown.SetFocusMark = True
        Me.btnLogisExcelDown.SetImageXGap = 0
        Me.btnLogisExcelDown.SetImageYGap = 0
        Me.btnLogisExcelDown.SetLeftRounding = True
        Me.btnLogisExcelDown.SetOnOff = True
        Me.btnLogisExcelDown.SetRightRounding = True
        Me.btnLogisExcelDown.SetSubTextMode = False
        Me.btnLogisExcelDown.SetXGap = 0
        Me.btnLogisExcelDown.SetYGap = 0
        Me.btnLogisExcelDown.Size = New System.Drawing.Size(136, 32)
        Me.btnLogisExcelDown.TabIndex = 3
        Me.btnLogisExcelDown.Text = "송장 등록 엑셀 다운"
        '
        'btnLogisExcelRefresh
        '
        Me.btnLogisExcelRefresh.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Refresh
        Me.btnLogisExcelRefresh.fnHelpButton = False
        Me.btnLogisExcelRefresh.fnRightPadding = 0
        Me.btnLogisExcelRefresh.fnSoftButton = True
        Me.btnLogisExcelRefresh.Image = My.Resources.Resources.arrow_refresh
        Me.btnLogisExcelRefresh.Location = New System.Drawing.Point(8, 8)
        Me.btnLogisExcelRefresh.Name = "btnLogisExcelRefresh"
        Me.btnLogisExcelRefresh.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Default
        Me.btnLogisExcelRefresh.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnLogisExcelRefresh.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnLogisExcelRefresh.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnLogisExcelRefresh.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnLogisExcelRefresh.SetFocusMark = True
        Me.btnLogisExcelRefresh.SetImageXGap = 0
        Me.btnLogisExcelRefresh.SetImageYGap = 0
        Me.btnLogisExcelRefresh.SetLeftRounding = True
        Me.btnLogisExcelRefresh.SetOnOff = True
        Me.btnLogisExcelRefresh.SetRightRounding = True
        Me.btnLogisExcelRefresh.SetSubTextMode = False
        Me.btnLogisExcelRefresh.SetXGap = 0
        Me.btnLogisExcelRefresh.SetYGap = 0
        Me.btnLogisExcelRefresh.Size = New System.Drawing.Size(32, 32)
        Me.btnLogisExcelRefresh.TabIndex = 0
        Me.btnLogisExcelRefresh.Text = " "
        '
        'tabPoint
        '
        Me.tabPoint.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.tabPoint.Controls.Add(Me.RiverPanel5)
        Me.tabPoint.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.tabPoint.Location = New System.Drawing.Point(4, 34)
        Me.tabPoint.Margin = New System.Windows.Forms.Padding(0)
        Me.tabPoint.Name = "tabPoint"
        Me.tabPoint.Padding = New System.Windows.Forms.Padding(5, 7, 7, 6)
        Me.tabPoint.Size = New System.Drawing.Size(1396, 565)
        Me.tabPoint.TabIndex = 3
        Me.tabPoint.Text = "포인트 현황"
        '
        'RiverPanel5
        '
        Me.RiverPanel5.Controls.Add(Me.lvPaymentMemberPoint)
        Me.RiverPanel5.Controls.Add(Me.Label14)
        Me.RiverPanel5.Controls.Add(Me.lvPaymentMemberPointStatus)
        Me.RiverPanel5.Controls.Add(Me.Panel7)
        Me.RiverPanel5.Controls.Add(Me.Panel8)
        Me.RiverPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RiverPanel5.fnSetDiameter = 0
        Me.RiverPanel5.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.RiverPanel5.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.RiverPanel5.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.RiverPanel5.Location = New System.Drawing.Point(5, 7)
        Me.RiverPanel5.Name = "RiverPanel5"
        Me.RiverPanel5.Padding = New System.Windows.Forms.Padding(1)
        Me.RiverPanel5.Size = New System.Drawing.Size(1384, 552)
        Me.RiverPanel5.TabIndex = 0
        '
        'lvPaymentMemberPoint
        '
        Me.lvPaymentMemberPoint.AllowColumnReorder = True
        Me.lvPaymentMemberPoint.AutoNoResult = True
        Me.lvPaymentMemberPoint.AutoSort = True
        Me.lvPaymentMemberPoint.AutoSortEndUpdate = True
        Me.lvPaymentMemberPoint.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lvPaymentMemberPoint.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.chMemberNoPoint, Me.chMemberNamePoint, Me.chNickNamePoint, Me.chMobile1Point, Me.ColumnHeader38, Me.ColumnHeader39, Me.chMemberPointPoint, Me.ColumnHeader135, Me.ColumnHeader41, Me.ColumnHeader137, Me.ColumnHeader139, Me.ColumnHeader124})
        Me.lvPaymentMemberPoint.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lvPaymentMemberPoint.fnSetColumnSizeSaveTF = True
        Me.lvPaymentMemberPoint.fnSetCopyTF = True
        Me.lvPaymentMemberPoint.fnSetDelTF = True
        Me.lvPaymentMemberPoint.fnUseFilterTF = False
        Me.lvPaymentMemberPoint.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lvPaymentMemberPoint.FullRowSelect = True
        Me.lvPaymentMemberPoint.GridLines = True
        Me.lvPaymentMemberPoint.HideSelection = False
        Me.lvPaymentMemberPoint.Location = New System.Drawing.Point(1, 89)
        Me.lvPaymentMemberPoint.Name = "lvPaymentMemberPoint"
        Me.lvPaymentMemberPoint.Size = New System.Drawing.Size(1061, 462)
        Me.lvPaymentMemberPoint.TabIndex = 2
        Me.lvPaymentMemberPoint.UseCompatibleStateImageBehavior = False
        Me.lvPaymentMemberPoint.View = System.Windows.Forms.View.Details
        '
        'chMemberNoPoint
        '
        Me.chMemberNoPoint.Text = "회원번호"
        Me.chMemberNoPoint.Width = 100
        '
        'chMemberNamePoint
        '
        Me.chMemberNamePoint.Text = "이름"
        Me.chMemberNamePoint.Width = 80
        '
        'chNickNamePoint
        '
        Me.chNickNamePoint.Text = "별명"
        Me.chNickNamePoint.Width = 80
        '
        'chMobile1Point
        '
        Me.chMobile1Point.Text = "휴대폰"
        Me.chMobile1Point.Width = 100
        '
        'ColumnHeader38
        '
        Me.ColumnHeader38.Text = "구분"
        '
        'ColumnHeader39
        '
        Me.ColumnHeader39.Text = "내역"
        Me.ColumnHeader39.Width = 120
        '
        'chMemberPointPoint
        '
        Me.chMemberPointPoint.Text = "포인트"
        Me.chMemberPointPoint.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.chMemberPointPoint.Width = 100
        '
        'ColumnHeader135
        '
        Me.ColumnHeader135.Text = "잔액"
        Me.ColumnHeader135.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader135.Width = 100
        '
        'ColumnHeader41
        '
        Me.ColumnHeader41.Text = "등록일시"
        Me.ColumnHeader41.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader41.Width = 120
        '
        'ColumnHeader137
        '
        Me.ColumnHeader137.Text = "유효기간"
        Me.ColumnHeader137.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader137.Width = 100
        '
        'ColumnHeader139
        '
        Me.ColumnHeader139.Text = "소멸예정"
        Me.ColumnHeader139.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader139.Width = 100
        '
        'ColumnHeader124
        '
        Me.ColumnHeader124.Text = "기타메모"
        Me.ColumnHeader124.Width = 200
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.Label14.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label14.Location = New System.Drawing.Point(1062, 89)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(1, 462)
        Me.Label14.TabIndex = 55
        '
        'lvPaymentMemberPointStatus
        '
        Me.lvPaymentMemberPointStatus.AllowColumnReorder = True
        Me.lvPaymentMemberPointStatus.AutoNoResult = False
        Me.lvPaymentMemberPointStatus.AutoSort = True
        Me.lvPaymentMemberPointStatus.AutoSortEndUpdate = True
        Me.lvPaymentMemberPointStatus.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lvPaymentMemberPointStatus.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader46, Me.ColumnHeader47, Me.chMemberPointPointStatus})
        Me.lvPaymentMemberPointStatus.Dock = System.Windows.Forms.DockStyle.Right
        Me.lvPaymentMemberPointStatus.fnSetColumnSizeSaveTF = True
        Me.lvPaymentMemberPointStatus.fnSetCopyTF = True
        Me.lvPaymentMemberPointStatus.fnSetDelTF = True
        Me.lvPaymentMemberPointStatus.fnUseFilterTF = False
        Me.lvPaymentMemberPointStatus.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lvPaymentMemberPointStatus.FullRowSelect = True
        Me.lvPaymentMemberPointStatus.GridLines = True
        Me.lvPaymentMemberPointStatus.HideSelection = False
        Me.lvPaymentMemberPointStatus.Location = New System.Drawing.Point(1063, 89)
        Me.lvPaymentMemberPointStatus.MultiSelect = False
        Me.lvPaymentMemberPointStatus.Name = "lvPaymentMemberPointStatus"
        Me.lvPaymentMemberPointStatus.Size = New System.Drawing.Size(320, 462)
        Me.lvPaymentMemberPointStatus.TabIndex = 3
        Me.lvPaymentMemberPointStatus.UseCompatibleStateImageBehavior = False
        Me.lvPaymentMemberPointStatus.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader46
        '
        Me.ColumnHeader46.Text = "구분"
        Me.ColumnHeader46.Width = 150
        '
        'ColumnHeader47
        '
        Me.ColumnHeader47.Text = "횟수"
        Me.ColumnHeader47.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'chMemberPointPointStatus
        '
        Me.chMemberPointPointStatus.Text = "포인트"
        Me.chMemberPointPointStatus.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.chMemberPointPointStatus.Width = 80
        '
        'Panel7
        '
        Me.Panel7.BackgroundImage = My.Resources.Resources.tab_search
        Me.Panel7.Controls.Add(Me.dtpPointDate)
        Me.Panel7.Controls.Add(Me.cboMemberGroupPoint)
        Me.Panel7.Controls.Add(Me.cboPointDiv)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel7.Location = New System.Drawing.Point(1, 49)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(1382, 40)
        Me.Panel7.TabIndex = 1
        '
        'dtpPointDate
        '
        Me.dtpPointDate.BackColor = System.Drawing.Color.White
        Me.dtpPointDate.fnSetFastDateView = True
        Me.dtpPointDate.fnSetViewMode = RiverControl.rcDateTermSearch.ViewMode.ClearLine
        Me.dtpPointDate.Location = New System.Drawing.Point(8, 8)
        Me.dtpPointDate.Name = "dtpPointDate"
        Me.dtpPointDate.Size = New System.Drawing.Size(408, 25)
        Me.dtpPointDate.TabIndex = 15
        '
        'cboMemberGroupPoint
        '
        Me.cboMemberGroupPoint.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboMemberGroupPoint.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMemberGroupPoint.fnSetDefaultTextColor = True
        Me.cboMemberGroupPoint.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboMemberGroupPoint.ItemHeight = 19
        Me.cboMemberGroupPoint.Location = New System.Drawing.Point(416, 8)
        Me.cboMemberGroupPoint.Name = "cboMemberGroupPoint"
        Me.cboMemberGroupPoint.Size = New System.Drawing.Size(120, 25)
        Me.cboMemberGroupPoint.TabIndex = 1
        '
        'cboPointDiv
        '
        Me.cboPointDiv.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboPointDiv.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPointDiv.fnSetDefaultTextColor = True
        Me.cboPointDiv.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboPointDiv.FormattingEnabled = True
        Me.cboPointDiv.ItemHeight = 19
        Me.cboPointDiv.Location = New System.Drawing.Point(544, 8)
        Me.cboPointDiv.Name = "cboPointDiv"
        Me.cboPointDiv.Size = New System.Drawing.Size(120, 25)
        Me.cboPointDiv.TabIndex = 2
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel8.BackgroundImage = My.Resources.Resources.back_buttons
        Me.Panel8.Controls.Add(Me.Label30)
        Me.Panel8.Controls.Add(Me.btnMemberPointRemove)
        Me.Panel8.Controls.Add(Me.btnMemberPointModify)
        Me.Panel8.Controls.Add(Me.btnPointCall)
        Me.Panel8.Controls.Add(Me.btnPrintPointRight)
        Me.Panel8.Controls.Add(Me.btnPrintPoint)
        Me.Panel8.Controls.Add(Me.btnPointMemberPopup)
        Me.Panel8.Controls.Add(Me.btnPointSms)
        Me.Panel8.Controls.Add(Me.txtPointRefresh)
        Me.Panel8.Controls.Add(Me.Label5)
        Me.Panel8.Controls.Add(Me.btnPointExcel)
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel8.Location = New System.Drawing.Point(1, 1)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(1382, 48)
        Me.Panel8.TabIndex = 0
        '
        'Label30
        '
        Me.Label30.Image = My.Resources.Resources.menu_div
        Me.Label30.Location = New System.Drawing.Point(336, 8)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(8, 32)
        Me.Label30.TabIndex = 24
        '
        'btnMemberPointRemove
        '
        Me.btnMemberPointRemove.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.None
        Me.btnMemberPointRemove.fnHelpButton = False
        Me.btnMemberPointRemove.fnRightPadding = 0
        Me.btnMemberPointRemove.fnSoftButton = True
        Me.btnMemberPointRemove.Location = New System.Drawing.Point(248, 8)
        Me.btnMemberPointRemove.Name = "btnMemberPointRemove"
        Me.btnMemberPointRemove.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Default
        Me.btnMemberPointRemove.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMemberPointRemove.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMemberPointRemove.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMemberPointRemove.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMemberPointRemove.SetFocusMark = True
        Me.btnMemberPointRemove.SetImageXGap = 0
        Me.btnMemberPointRemove.SetImageYGap = 0
        Me.btnMemberPointRemove.SetLeftRounding = True
        Me.btnMemberPointRemove.SetOnOff = True
        Me.btnMemberPointRemove.SetRightRounding = True
        Me.btnMemberPointRemove.SetSubTextMode = False
        Me.btnMemberPointRemove.SetXGap = 0
        Me.btnMemberPointRemove.SetYGap = 0
        Me.btnMemberPointRemove.Size = New System.Drawing.Size(80, 32)
        Me.btnMemberPointRemove.TabIndex = 23
        Me.btnMemberPointRemove.Text = "포인트 삭제"
        '
        'btnMemberPointModify
        '
        Me.btnMemberPointModify.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.None
        Me.btnMemberPointModify.fnHelpButton = False
        Me.btnMemberPointModify.fnRightPadding = 0
        Me.btnMemberPointModify.fnSoftButton = True
        Me.btnMemberPointModify.Location = New System.Drawing.Point(160, 8)
        Me.btnMemberPointModify.Name = "btnMemberPointModify"
        Me.btnMemberPointModify.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Default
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
        Me.btnMemberPointModify.Size = New System.Drawing.Size(80, 32)
        Me.btnMemberPointModify.TabIndex = 22
        Me.btnMemberPointModify.Text = "포인트 수정"
        '
        'btnPointCall
        '
        Me.btnPointCall.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnPointCall.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Call
        Me.btnPointCall.fnHelpButton = False
        Me.btnPointCall.fnRightPadding = 0
        Me.btnPointCall.fnSoftButton = True
        Me.btnPointCall.Location = New System.Drawing.Point(352, 8)
        Me.btnPointCall.Name = "btnPointCall"
        Me.btnPointCall.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Default
        Me.btnPointCall.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnPointCall.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnPointCall.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnPointCall.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnPointCall.SetFocusMark = True
        Me.btnPointCall.SetImageXGap = 0
        Me.btnPointCall.SetImageYGap = 0
        Me.btnPointCall.SetLeftRounding = True
        Me.btnPointCall.SetOnOff = True
        Me.btnPointCall.SetRightRounding = True
        Me.btnPointCall.SetSubTextMode = False
        Me.btnPointCall.SetXGap = 0
        Me.btnPointCall.SetYGap = 0
        Me.btnPointCall.Size = New System.Drawing.Size(72, 32)
        Me.btnPointCall.TabIndex = 21
        Me.btnPointCall.Text = "전화걸기"
        Me.btnPointCall.UseVisualStyleBackColor = False
        '
        'btnPrintPointRight
        '
        Me.btnPrintPointRight.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Call
        Me.btnPrintPointRight.fnHelpButton = False
        Me.btnPrintPointRight.fnRightPadding = 0
        Me.btnPrintPointRight.fnSoftButton = True
        Me.btnPrintPointRight.Location = New System.Drawing.Point(672, 8)
        Me.btnPrintPointRight.Name = "btnPrintPointRight"
        Me.btnPrintPointRight.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Default
        Me.btnPrintPointRight.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnPrintPointRight.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnPrintPointRight.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnPrintPointRight.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnPrintPointRight.SetFocusMark = True
        Me.btnPrintPointRight.SetImageXGap = 0
        Me.btnPrintPointRight.SetImageYGap = 0
    End Sub

End Class
