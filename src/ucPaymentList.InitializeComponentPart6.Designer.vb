Partial Class ucPaymentList
    Inherits RenriLia.uc00UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucPaymentList))
        '
        'ColumnHeader133
        '
        Me.ColumnHeader133.Text = "전체"
        Me.ColumnHeader133.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader133.Width = 80
        '
        'ColumnHeader134
        '
        Me.ColumnHeader134.Text = "건수"
        Me.ColumnHeader134.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader134.Width = 40
        '
        'Panel13
        '
        Me.Panel13.BackgroundImage = My.Resources.Resources.tab_search
        Me.Panel13.Controls.Add(Me.dtpTotalDate)
        Me.Panel13.Controls.Add(Me.chkTotalEndTF)
        Me.Panel13.Controls.Add(Me.btnTotalMemberSearch)
        Me.Panel13.Controls.Add(Me.txtTotalMemberSearch)
        Me.Panel13.Controls.Add(Me.cboGenderTotal)
        Me.Panel13.Controls.Add(Me.cboAgeRangeTotal)
        Me.Panel13.Controls.Add(Me.cboUserNameTotal)
        Me.Panel13.Controls.Add(Me.cboMemberGroupTotal)
        Me.Panel13.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel13.Location = New System.Drawing.Point(1, 49)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(1382, 40)
        Me.Panel13.TabIndex = 1
        '
        'dtpTotalDate
        '
        Me.dtpTotalDate.BackColor = System.Drawing.Color.White
        Me.dtpTotalDate.fnSetFastDateView = False
        Me.dtpTotalDate.fnSetViewMode = RiverControl.rcDateTermSearch.ViewMode.DateTimeView
        Me.dtpTotalDate.Location = New System.Drawing.Point(8, 8)
        Me.dtpTotalDate.Name = "dtpTotalDate"
        Me.dtpTotalDate.Size = New System.Drawing.Size(200, 25)
        Me.dtpTotalDate.TabIndex = 13
        '
        'chkTotalEndTF
        '
        Me.chkTotalEndTF.BackColor = System.Drawing.Color.Transparent
        Me.chkTotalEndTF.Checked = False
        Me.chkTotalEndTF.EventEnabled = True
        Me.chkTotalEndTF.fnGetText = "만기 회원"
        Me.chkTotalEndTF.Location = New System.Drawing.Point(920, 8)
        Me.chkTotalEndTF.Name = "chkTotalEndTF"
        Me.chkTotalEndTF.Size = New System.Drawing.Size(104, 24)
        Me.chkTotalEndTF.TabIndex = 7
        '
        'btnTotalMemberSearch
        '
        Me.btnTotalMemberSearch.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnTotalMemberSearch.ForeColor = System.Drawing.Color.Black
        Me.btnTotalMemberSearch.Image = My.Resources.Resources.magnifier
        Me.btnTotalMemberSearch.Location = New System.Drawing.Point(848, 8)
        Me.btnTotalMemberSearch.Name = "btnTotalMemberSearch"
        Me.btnTotalMemberSearch.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Sky
        Me.btnTotalMemberSearch.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnTotalMemberSearch.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnTotalMemberSearch.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnTotalMemberSearch.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnTotalMemberSearch.SetFocusMark = True
        Me.btnTotalMemberSearch.SetImageXGap = 0
        Me.btnTotalMemberSearch.SetImageYGap = 0
        Me.btnTotalMemberSearch.SetLeftRounding = True
        Me.btnTotalMemberSearch.SetOnOff = True
        Me.btnTotalMemberSearch.SetRightRounding = True
        Me.btnTotalMemberSearch.SetSubTextMode = False
        Me.btnTotalMemberSearch.SetXGap = 0
        Me.btnTotalMemberSearch.SetYGap = 0
        Me.btnTotalMemberSearch.Size = New System.Drawing.Size(64, 25)
        Me.btnTotalMemberSearch.TabIndex = 6
        Me.btnTotalMemberSearch.Text = "찾기"
        Me.btnTotalMemberSearch.UseVisualStyleBackColor = False
        '
        'txtTotalMemberSearch
        '
        Me.txtTotalMemberSearch.BackColor = System.Drawing.Color.White
        Me.txtTotalMemberSearch.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtTotalMemberSearch.ForeColor = System.Drawing.Color.Black
        Me.txtTotalMemberSearch.Location = New System.Drawing.Point(720, 8)
        Me.txtTotalMemberSearch.MaxLength = 40
        Me.txtTotalMemberSearch.Name = "txtTotalMemberSearch"
        Me.txtTotalMemberSearch.SetBackColor = System.Drawing.Color.White
        Me.txtTotalMemberSearch.SetBackColorChange = True
        Me.txtTotalMemberSearch.SetEnterToTabTF = False
        Me.txtTotalMemberSearch.SetForeColor = System.Drawing.Color.Black
        Me.txtTotalMemberSearch.SetInputAutoComma = False
        Me.txtTotalMemberSearch.SetInputDecimalPoint = False
        Me.txtTotalMemberSearch.SetInputMinus = False
        Me.txtTotalMemberSearch.SetInputNumber = False
        Me.txtTotalMemberSearch.SetInputPlus = False
        Me.txtTotalMemberSearch.Size = New System.Drawing.Size(120, 25)
        Me.txtTotalMemberSearch.TabIndex = 5
        Me.txtTotalMemberSearch.TextDefault = "검색어"
        '
        'cboGenderTotal
        '
        Me.cboGenderTotal.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboGenderTotal.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboGenderTotal.fnSetDefaultTextColor = True
        Me.cboGenderTotal.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboGenderTotal.ItemHeight = 19
        Me.cboGenderTotal.Location = New System.Drawing.Point(592, 8)
        Me.cboGenderTotal.Name = "cboGenderTotal"
        Me.cboGenderTotal.Size = New System.Drawing.Size(120, 25)
        Me.cboGenderTotal.TabIndex = 4
        '
        'cboAgeRangeTotal
        '
        Me.cboAgeRangeTotal.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboAgeRangeTotal.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboAgeRangeTotal.fnSetDefaultTextColor = True
        Me.cboAgeRangeTotal.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboAgeRangeTotal.ItemHeight = 19
        Me.cboAgeRangeTotal.Location = New System.Drawing.Point(464, 8)
        Me.cboAgeRangeTotal.Name = "cboAgeRangeTotal"
        Me.cboAgeRangeTotal.Size = New System.Drawing.Size(120, 25)
        Me.cboAgeRangeTotal.TabIndex = 3
        '
        'cboUserNameTotal
        '
        Me.cboUserNameTotal.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboUserNameTotal.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboUserNameTotal.fnSetDefaultTextColor = True
        Me.cboUserNameTotal.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboUserNameTotal.ItemHeight = 19
        Me.cboUserNameTotal.Location = New System.Drawing.Point(336, 8)
        Me.cboUserNameTotal.Name = "cboUserNameTotal"
        Me.cboUserNameTotal.Size = New System.Drawing.Size(120, 25)
        Me.cboUserNameTotal.TabIndex = 2
        '
        'cboMemberGroupTotal
        '
        Me.cboMemberGroupTotal.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboMemberGroupTotal.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMemberGroupTotal.fnSetDefaultTextColor = True
        Me.cboMemberGroupTotal.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboMemberGroupTotal.ItemHeight = 19
        Me.cboMemberGroupTotal.Location = New System.Drawing.Point(208, 8)
        Me.cboMemberGroupTotal.Name = "cboMemberGroupTotal"
        Me.cboMemberGroupTotal.Size = New System.Drawing.Size(120, 25)
        Me.cboMemberGroupTotal.TabIndex = 1
        '
        'Panel14
        '
        Me.Panel14.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel14.BackgroundImage = My.Resources.Resources.back_buttons
        Me.Panel14.Controls.Add(Me.btnTotalCall)
        Me.Panel14.Controls.Add(Me.btnPrintTotal)
        Me.Panel14.Controls.Add(Me.btnTotalMemberPopup)
        Me.Panel14.Controls.Add(Me.btnTotalSms)
        Me.Panel14.Controls.Add(Me.Label9)
        Me.Panel14.Controls.Add(Me.btnTotalExcel)
        Me.Panel14.Controls.Add(Me.btnTotalRefresh)
        Me.Panel14.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel14.Location = New System.Drawing.Point(1, 1)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(1382, 48)
        Me.Panel14.TabIndex = 0
        '
        'btnTotalCall
        '
        Me.btnTotalCall.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnTotalCall.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.ButtonImage
        Me.btnTotalCall.fnHelpButton = False
        Me.btnTotalCall.fnRightPadding = 0
        Me.btnTotalCall.fnSoftButton = True
        Me.btnTotalCall.Location = New System.Drawing.Point(160, 8)
        Me.btnTotalCall.Name = "btnTotalCall"
        Me.btnTotalCall.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Default
        Me.btnTotalCall.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnTotalCall.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnTotalCall.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnTotalCall.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnTotalCall.SetFocusMark = True
        Me.btnTotalCall.SetImageXGap = 0
        Me.btnTotalCall.SetImageYGap = 0
        Me.btnTotalCall.SetLeftRounding = True
        Me.btnTotalCall.SetOnOff = True
        Me.btnTotalCall.SetRightRounding = True
        Me.btnTotalCall.SetSubTextMode = False
        Me.btnTotalCall.SetXGap = 0
        Me.btnTotalCall.SetYGap = 0
        Me.btnTotalCall.Size = New System.Drawing.Size(72, 32)
        Me.btnTotalCall.TabIndex = 21
        Me.btnTotalCall.Text = "전화걸기"
        Me.btnTotalCall.UseVisualStyleBackColor = False
        '
        'btnPrintTotal
        '
        Me.btnPrintTotal.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.ButtonImage
        Me.btnPrintTotal.fnHelpButton = False
        Me.btnPrintTotal.fnRightPadding = 0
        Me.btnPrintTotal.fnSoftButton = True
        Me.btnPrintTotal.Location = New System.Drawing.Point(400, 8)
        Me.btnPrintTotal.Name = "btnPrintTotal"
        Me.btnPrintTotal.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Default
        Me.btnPrintTotal.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnPrintTotal.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnPrintTotal.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnPrintTotal.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnPrintTotal.SetFocusMark = True
        Me.btnPrintTotal.SetImageXGap = 0
        Me.btnPrintTotal.SetImageYGap = 0
        Me.btnPrintTotal.SetLeftRounding = True
        Me.btnPrintTotal.SetOnOff = True
        Me.btnPrintTotal.SetRightRounding = True
        Me.btnPrintTotal.SetSubTextMode = False
        Me.btnPrintTotal.SetXGap = 0
        Me.btnPrintTotal.SetYGap = 0
        Me.btnPrintTotal.Size = New System.Drawing.Size(72, 32)
        Me.btnPrintTotal.TabIndex = 8
        Me.btnPrintTotal.Text = "출력"
        '
        'btnTotalMemberPopup
        '
        Me.btnTotalMemberPopup.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.MenuButtonImage
        Me.btnTotalMemberPopup.fnHelpButton = False
        Me.btnTotalMemberPopup.fnRightPadding = 0
        Me.btnTotalMemberPopup.fnSoftButton = True
        Me.btnTotalMemberPopup.Image = My.Resources.Resources.application_double
        Me.btnTotalMemberPopup.Location = New System.Drawing.Point(48, 8)
        Me.btnTotalMemberPopup.Name = "btnTotalMemberPopup"
        Me.btnTotalMemberPopup.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Default
        Me.btnTotalMemberPopup.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnTotalMemberPopup.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnTotalMemberPopup.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnTotalMemberPopup.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnTotalMemberPopup.SetFocusMark = True
        Me.btnTotalMemberPopup.SetImageXGap = 0
        Me.btnTotalMemberPopup.SetImageYGap = 0
        Me.btnTotalMemberPopup.SetLeftRounding = True
        Me.btnTotalMemberPopup.SetOnOff = True
        Me.btnTotalMemberPopup.SetRightRounding = True
        Me.btnTotalMemberPopup.SetSubTextMode = False
        Me.btnTotalMemberPopup.SetXGap = 0
        Me.btnTotalMemberPopup.SetYGap = 0
        Me.btnTotalMemberPopup.Size = New System.Drawing.Size(88, 32)
        Me.btnTotalMemberPopup.TabIndex = 1
        Me.btnTotalMemberPopup.Text = "회원정보"
        '
        'btnTotalSms
        '
        Me.btnTotalSms.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.ButtonImage
        Me.btnTotalSms.fnHelpButton = False
        Me.btnTotalSms.fnRightPadding = 0
        Me.btnTotalSms.fnSoftButton = True
        Me.btnTotalSms.Location = New System.Drawing.Point(240, 8)
        Me.btnTotalSms.Name = "btnTotalSms"
        Me.btnTotalSms.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Default
        Me.btnTotalSms.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnTotalSms.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnTotalSms.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnTotalSms.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnTotalSms.SetFocusMark = True
        Me.btnTotalSms.SetImageXGap = 0
        Me.btnTotalSms.SetImageYGap = 0
        Me.btnTotalSms.SetLeftRounding = True
        Me.btnTotalSms.SetOnOff = True
        Me.btnTotalSms.SetRightRounding = True
        Me.btnTotalSms.SetSubTextMode = False
        Me.btnTotalSms.SetXGap = 0
        Me.btnTotalSms.SetYGap = 0
        Me.btnTotalSms.Size = New System.Drawing.Size(72, 32)
        Me.btnTotalSms.TabIndex = 3
        Me.btnTotalSms.Text = "메시지"
        '
        'Label9
        '
        Me.Label9.Image = My.Resources.Resources.menu_div
        Me.Label9.Location = New System.Drawing.Point(144, 8)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(8, 32)
        Me.Label9.TabIndex = 2
        '
        'btnTotalExcel
        '
        Me.btnTotalExcel.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.ButtonImage
        Me.btnTotalExcel.fnHelpButton = False
        Me.btnTotalExcel.fnRightPadding = 0
        Me.btnTotalExcel.fnSoftButton = True
        Me.btnTotalExcel.Location = New System.Drawing.Point(320, 8)
        Me.btnTotalExcel.Name = "btnTotalExcel"
        Me.btnTotalExcel.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Default
        Me.btnTotalExcel.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnTotalExcel.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnTotalExcel.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnTotalExcel.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnTotalExcel.SetFocusMark = True
        Me.btnTotalExcel.SetImageXGap = 0
        Me.btnTotalExcel.SetImageYGap = 0
        Me.btnTotalExcel.SetLeftRounding = True
        Me.btnTotalExcel.SetOnOff = True
        Me.btnTotalExcel.SetRightRounding = True
        Me.btnTotalExcel.SetSubTextMode = False
        Me.btnTotalExcel.SetXGap = 0
        Me.btnTotalExcel.SetYGap = 0
        Me.btnTotalExcel.Size = New System.Drawing.Size(72, 32)
        Me.btnTotalExcel.TabIndex = 4
        Me.btnTotalExcel.Text = "엑셀"
        '
        'btnTotalRefresh
        '
        Me.btnTotalRefresh.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.MenuButtonImage
        Me.btnTotalRefresh.fnHelpButton = False
        Me.btnTotalRefresh.fnRightPadding = 0
        Me.btnTotalRefresh.fnSoftButton = True
        Me.btnTotalRefresh.Image = My.Resources.Resources.arrow_refresh
        Me.btnTotalRefresh.Location = New System.Drawing.Point(8, 8)
        Me.btnTotalRefresh.Name = "btnTotalRefresh"
        Me.btnTotalRefresh.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Default
        Me.btnTotalRefresh.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnTotalRefresh.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnTotalRefresh.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnTotalRefresh.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnTotalRefresh.SetFocusMark = True
        Me.btnTotalRefresh.SetImageXGap = 0
        Me.btnTotalRefresh.SetImageYGap = 0
        Me.btnTotalRefresh.SetLeftRounding = True
        Me.btnTotalRefresh.SetOnOff = True
        Me.btnTotalRefresh.SetRightRounding = True
        Me.btnTotalRefresh.SetSubTextMode = False
        Me.btnTotalRefresh.SetXGap = 0
        Me.btnTotalRefresh.SetYGap = 0
        Me.btnTotalRefresh.Size = New System.Drawing.Size(32, 32)
        Me.btnTotalRefresh.TabIndex = 0
        Me.btnTotalRefresh.Text = " "
        '
        'tabUnPay
        '
        Me.tabUnPay.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.tabUnPay.Controls.Add(Me.RiverPanel2)
        Me.tabUnPay.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.tabUnPay.Location = New System.Drawing.Point(4, 34)
        Me.tabUnPay.Margin = New System.Windows.Forms.Padding(0)
        Me.tabUnPay.Name = "tabUnPay"
        Me.tabUnPay.Padding = New System.Windows.Forms.Padding(5, 7, 7, 6)
        Me.tabUnPay.Size = New System.Drawing.Size(1396, 565)
        Me.tabUnPay.TabIndex = 1
        Me.tabUnPay.Text = "미납 현황"
        '
        'RiverPanel2
        '
        Me.RiverPanel2.Controls.Add(Me.lvPaymentUnPay)
        Me.RiverPanel2.Controls.Add(Me.Label12)
        Me.RiverPanel2.Controls.Add(Me.lvPaymentUnPayStatus)
        Me.RiverPanel2.Controls.Add(Me.Panel1)
        Me.RiverPanel2.Controls.Add(Me.Panel3)
        Me.RiverPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RiverPanel2.fnSetDiameter = 0
        Me.RiverPanel2.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.RiverPanel2.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.RiverPanel2.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.RiverPanel2.Location = New System.Drawing.Point(5, 7)
        Me.RiverPanel2.Name = "RiverPanel2"
        Me.RiverPanel2.Padding = New System.Windows.Forms.Padding(1)
        Me.RiverPanel2.Size = New System.Drawing.Size(1384, 552)
        Me.RiverPanel2.TabIndex = 1
        '
        'lvPaymentUnPay
        '
        Me.lvPaymentUnPay.AllowColumnReorder = True
        Me.lvPaymentUnPay.AutoNoResult = True
        Me.lvPaymentUnPay.AutoSort = True
        Me.lvPaymentUnPay.AutoSortEndUpdate = True
        Me.lvPaymentUnPay.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lvPaymentUnPay.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.chMemberNoUnPay, Me.chMemberNameUnPay, Me.chNickNameUnPay, Me.chMobile1UnPay, Me.ColumnHeader24, Me.ColumnHeader25, Me.ColumnHeader26, Me.ColumnHeader27, Me.ColumnHeader28, Me.ColumnHeader29, Me.ColumnHeader30, Me.ColumnHeader31, Me.ColumnHeader33})
        Me.lvPaymentUnPay.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lvPaymentUnPay.fnSetColumnSizeSaveTF = True
        Me.lvPaymentUnPay.fnSetCopyTF = True
        Me.lvPaymentUnPay.fnSetDelTF = True
        Me.lvPaymentUnPay.fnUseFilterTF = False
        Me.lvPaymentUnPay.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lvPaymentUnPay.FullRowSelect = True
        Me.lvPaymentUnPay.GridLines = True
        Me.lvPaymentUnPay.HideSelection = False
        Me.lvPaymentUnPay.Location = New System.Drawing.Point(1, 89)
        Me.lvPaymentUnPay.MultiSelect = False
        Me.lvPaymentUnPay.Name = "lvPaymentUnPay"
        Me.lvPaymentUnPay.Size = New System.Drawing.Size(1061, 462)
        Me.lvPaymentUnPay.TabIndex = 2
        Me.lvPaymentUnPay.UseCompatibleStateImageBehavior = False
        Me.lvPaymentUnPay.View = System.Windows.Forms.View.Details
        '
        'chMemberNoUnPay
        '
        Me.chMemberNoUnPay.Text = "회원번호"
        Me.chMemberNoUnPay.Width = 100
        '
        'chMemberNameUnPay
        '
        Me.chMemberNameUnPay.Text = "이름"
        Me.chMemberNameUnPay.Width = 80
        '
        'chNickNameUnPay
        '
        Me.chNickNameUnPay.Text = "별명"
        Me.chNickNameUnPay.Width = 80
        '
        'chMobile1UnPay
        '
        Me.chMobile1UnPay.Text = "휴대폰"
        Me.chMobile1UnPay.Width = 100
        '
        'ColumnHeader24
        '
        Me.ColumnHeader24.Text = "유형"
        '
        'ColumnHeader25
        '
        Me.ColumnHeader25.Text = "판매내역"
        Me.ColumnHeader25.Width = 150
        '
        'ColumnHeader26
        '
        Me.ColumnHeader26.Text = "수량"
        Me.ColumnHeader26.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ColumnHeader27
        '
        Me.ColumnHeader27.Text = "할인"
        Me.ColumnHeader27.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader27.Width = 80
        '
        'ColumnHeader28
        '
        Me.ColumnHeader28.Text = "미납"
        Me.ColumnHeader28.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader28.Width = 80
        '
        'ColumnHeader29
        '
        Me.ColumnHeader29.Text = "금액"
        Me.ColumnHeader29.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader29.Width = 80
        '
        'ColumnHeader30
        '
        Me.ColumnHeader30.Text = "납부방법"
        Me.ColumnHeader30.Width = 80
        '
        'ColumnHeader31
        '
        Me.ColumnHeader31.Text = "판매일자"
        Me.ColumnHeader31.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader31.Width = 100
        '
        'ColumnHeader33
        '
        Me.ColumnHeader33.Text = "메모"
        Me.ColumnHeader33.Width = 200
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.Label12.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label12.Location = New System.Drawing.Point(1062, 89)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(1, 462)
        Me.Label12.TabIndex = 55
        '
        'lvPaymentUnPayStatus
        '
        Me.lvPaymentUnPayStatus.AllowColumnReorder = True
        Me.lvPaymentUnPayStatus.AutoNoResult = False
        Me.lvPaymentUnPayStatus.AutoSort = True
        Me.lvPaymentUnPayStatus.AutoSortEndUpdate = True
        Me.lvPaymentUnPayStatus.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lvPaymentUnPayStatus.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader15, Me.ColumnHeader16, Me.ColumnHeader17})
        Me.lvPaymentUnPayStatus.Dock = System.Windows.Forms.DockStyle.Right
        Me.lvPaymentUnPayStatus.fnSetColumnSizeSaveTF = True
        Me.lvPaymentUnPayStatus.fnSetCopyTF = True
        Me.lvPaymentUnPayStatus.fnSetDelTF = True
        Me.lvPaymentUnPayStatus.fnUseFilterTF = False
        Me.lvPaymentUnPayStatus.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lvPaymentUnPayStatus.FullRowSelect = True
        Me.lvPaymentUnPayStatus.GridLines = True
        Me.lvPaymentUnPayStatus.HideSelection = False
        Me.lvPaymentUnPayStatus.Location = New System.Drawing.Point(1063, 89)
        Me.lvPaymentUnPayStatus.MultiSelect = False
        Me.lvPaymentUnPayStatus.Name = "lvPaymentUnPayStatus"
        Me.lvPaymentUnPayStatus.Size = New System.Drawing.Size(320, 462)
        Me.lvPaymentUnPayStatus.TabIndex = 3
        Me.lvPaymentUnPayStatus.UseCompatibleStateImageBehavior = False
        Me.lvPaymentUnPayStatus.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader15
        '
        Me.ColumnHeader15.Text = "구분"
        Me.ColumnHeader15.Width = 150
        '
        'ColumnHeader16
        '
        Me.ColumnHeader16.Text = "수량"
        Me.ColumnHeader16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ColumnHeader17
        '
        Me.ColumnHeader17.Text = "금액"
        Me.ColumnHeader17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader17.Width = 80
        '
        'Panel1
        '
        Me.Panel1.BackgroundImage = My.Resources.Resources.tab_search
        Me.Panel1.Controls.Add(Me.btnKeywordSearch)
        Me.Panel1.Controls.Add(Me.txtSearchKeyword)
        Me.Panel1.Controls.Add(Me.cboProductUnPay)
        Me.Panel1.Controls.Add(Me.cboMemberGroupUnPay)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(1, 49)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1382, 40)
        Me.Panel1.TabIndex = 1
        '
        'btnKeywordSearch
        '
        Me.btnKeywordSearch.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnKeywordSearch.ForeColor = System.Drawing.Color.Black
        Me.btnKeywordSearch.Image = My.Resources.Resources.magnifier
        Me.btnKeywordSearch.Location = New System.Drawing.Point(392, 8)
        Me.btnKeywordSearch.Name = "btnKeywordSearch"
        Me.btnKeywordSearch.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Sky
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
        Me.btnKeywordSearch.TabIndex = 3
        Me.btnKeywordSearch.Text = "찾기"
        Me.btnKeywordSearch.UseVisualStyleBackColor = False
        '
        'txtSearchKeyword
        '
        Me.txtSearchKeyword.BackColor = System.Drawing.Color.White
        Me.txtSearchKeyword.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtSearchKeyword.ForeColor = System.Drawing.Color.Black
        Me.txtSearchKeyword.Location = New System.Drawing.Point(264, 8)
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
        Me.txtSearchKeyword.TabIndex = 2
        Me.txtSearchKeyword.TextDefault = "검색어"
        '
        'cboProductUnPay
        '
        Me.cboProductUnPay.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboProductUnPay.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboProductUnPay.DropDownWidth = 248
        Me.cboProductUnPay.fnSetDefaultTextColor = True
        Me.cboProductUnPay.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboProductUnPay.ItemHeight = 19
        Me.cboProductUnPay.Location = New System.Drawing.Point(136, 8)
        Me.cboProductUnPay.Name = "cboProductUnPay"
        Me.cboProductUnPay.Size = New System.Drawing.Size(120, 25)
        Me.cboProductUnPay.TabIndex = 1
        '
        'cboMemberGroupUnPay
        '
        Me.cboMemberGroupUnPay.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboMemberGroupUnPay.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMemberGroupUnPay.fnSetDefaultTextColor = True
        Me.cboMemberGroupUnPay.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboMemberGroupUnPay.ItemHeight = 19
        Me.cboMemberGroupUnPay.Location = New System.Drawing.Point(8, 8)
        Me.cboMemberGroupUnPay.Name = "cboMemberGroupUnPay"
        Me.cboMemberGroupUnPay.Size = New System.Drawing.Size(120, 25)
        Me.cboMemberGroupUnPay.TabIndex = 0
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel3.BackgroundImage = My.Resources.Resources.back_buttons
        Me.Panel3.Controls.Add(Me.btnUnPayCall)
        Me.Panel3.Controls.Add(Me.btnUnPayPrintRight)
        Me.Panel3.Controls.Add(Me.Label18)
        Me.Panel3.Controls.Add(Me.btnUnPayMemberPopup)
        Me.Panel3.Controls.Add(Me.btnUnPayPrint)
        Me.Panel3.Controls.Add(Me.btnUnPaySms)
        Me.Panel3.Controls.Add(Me.Label3)
        Me.Panel3.Controls.Add(Me.btnUnPayExcel)
        Me.Panel3.Controls.Add(Me.btnUnPayRemove)
        Me.Panel3.Controls.Add(Me.btnUnPayModify)
        Me.Panel3.Controls.Add(Me.btnUnPayRefresh)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(1, 1)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1382, 48)
        Me.Panel3.TabIndex = 0
        '
        'btnUnPayCall
        '
        Me.btnUnPayCall.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnUnPayCall.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.ButtonImage
        Me.btnUnPayCall.fnHelpButton = False
        Me.btnUnPayCall.fnRightPadding = 0
        Me.btnUnPayCall.fnSoftButton = True
        Me.btnUnPayCall.Location = New System.Drawing.Point(336, 8)
        Me.btnUnPayCall.Name = "btnUnPayCall"
        Me.btnUnPayCall.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Default
        Me.btnUnPayCall.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnUnPayCall.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnUnPayCall.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnUnPayCall.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnUnPayCall.SetFocusMark = True
        Me.btnUnPayCall.SetImageXGap = 0
        Me.btnUnPayCall.SetImageYGap = 0
        Me.btnUnPayCall.SetLeftRounding = True
        Me.btnUnPayCall.SetOnOff = True
        Me.btnUnPayCall.SetRightRounding = True
        Me.btnUnPayCall.SetSubTextMode = False
        Me.btnUnPayCall.SetXGap = 0
        Me.btnUnPayCall.SetYGap = 0
        Me.btnUnPayCall.Size = New System.Drawing.Size(72, 32)
        Me.btnUnPayCall.TabIndex = 21
        Me.btnUnPayCall.Text = "전화걸기"
        Me.btnUnPayCall.UseVisualStyleBackColor = False
        '
        'btnUnPayPrintRight
        '
        Me.btnUnPayPrintRight.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.ButtonImage
        Me.btnUnPayPrintRight.fnHelpButton = False
        Me.btnUnPayPrintRight.fnRightPadding = 0
        Me.btnUnPayPrintRight.fnSoftButton = True
        Me.btnUnPayPrintRight.Location = New System.Drawing.Point(656, 8)
        Me.btnUnPayPrintRight.Name = "btnUnPayPrintRight"
        Me.btnUnPayPrintRight.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Default
        Me.btnUnPayPrintRight.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnUnPayPrintRight.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnUnPayPrintRight.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnUnPayPrintRight.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnUnPayPrintRight.SetFocusMark = True
        Me.btnUnPayPrintRight.SetImageXGap = 0
        Me.btnUnPayPrintRight.SetImageYGap = 0
        Me.btnUnPayPrintRight.SetLeftRounding = True
        Me.btnUnPayPrintRight.SetOnOff = True
        Me.btnUnPayPrintRight.SetRightRounding = True
        Me.btnUnPayPrintRight.SetSubTextMode = False
        Me.btnUnPayPrintRight.SetXGap = 0
        Me.btnUnPayPrintRight.SetYGap = 0
        Me.btnUnPayPrintRight.Size = New System.Drawing.Size(72, 32)
        Me.btnUnPayPrintRight.TabIndex = 14
        Me.btnUnPayPrintRight.Text = "출력→"
        '
        'Label18
        '
        Me.Label18.Image = CType(resources.GetObject("Label18.Image"), System.Drawing.Image)
        Me.Label18.Location = New System.Drawing.Point(144, 8)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(8, 32)
        Me.Label18.TabIndex = 2
        '
        'btnUnPayMemberPopup
        '
        Me.btnUnPayMemberPopup.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.MenuButtonImage
        Me.btnUnPayMemberPopup.fnHelpButton = False
        Me.btnUnPayMemberPopup.fnRightPadding = 0
        Me.btnUnPayMemberPopup.fnSoftButton = True
        Me.btnUnPayMemberPopup.Image = My.Resources.Resources.application_double
        Me.btnUnPayMemberPopup.Location = New System.Drawing.Point(48, 8)
        Me.btnUnPayMemberPopup.Name = "btnUnPayMemberPopup"
        Me.btnUnPayMemberPopup.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Default
        Me.btnUnPayMemberPopup.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnUnPayMemberPopup.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnUnPayMemberPopup.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnUnPayMemberPopup.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnUnPayMemberPopup.SetFocusMark = True
        Me.btnUnPayMemberPopup.SetImageXGap = 0
        Me.btnUnPayMemberPopup.SetImageYGap = 0
        Me.btnUnPayMemberPopup.SetLeftRounding = True
        Me.btnUnPayMemberPopup.SetOnOff = True
        Me.btnUnPayMemberPopup.SetRightRounding = True
        Me.btnUnPayMemberPopup.SetSubTextMode = False
        Me.btnUnPayMemberPopup.SetXGap = 0
        Me.btnUnPayMemberPopup.SetYGap = 0
        Me.btnUnPayMemberPopup.Size = New System.Drawing.Size(88, 32)
        Me.btnUnPayMemberPopup.TabIndex = 1
        Me.btnUnPayMemberPopup.Text = "회원정보"
        '
        'btnUnPayPrint
        '
        Me.btnUnPayPrint.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.ButtonImage
        Me.btnUnPayPrint.fnHelpButton = False
        Me.btnUnPayPrint.fnRightPadding = 0
        Me.btnUnPayPrint.fnSoftButton = True
        Me.btnUnPayPrint.Location = New System.Drawing.Point(576, 8)
        Me.btnUnPayPrint.Name = "btnUnPayPrint"
        Me.btnUnPayPrint.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Default
        Me.btnUnPayPrint.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnUnPayPrint.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnUnPayPrint.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnUnPayPrint.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnUnPayPrint.SetFocusMark = True
        Me.btnUnPayPrint.SetImageXGap = 0
        Me.btnUnPayPrint.SetImageYGap = 0
        Me.btnUnPayPrint.SetLeftRounding = True
        Me.btnUnPayPrint.SetOnOff = True
        Me.btnUnPayPrint.SetRightRounding = True
        Me.btnUnPayPrint.SetSubTextMode = False
        Me.btnUnPayPrint.SetXGap = 0
        Me.btnUnPayPrint.SetYGap = 0
        Me.btnUnPayPrint.Size = New System.Drawing.Size(72, 32)
        Me.btnUnPayPrint.TabIndex = 8
        Me.btnUnPayPrint.Text = "출력"
        '
        'btnUnPaySms
        '
        Me.btnUnPaySms.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.ButtonImage
        Me.btnUnPaySms.fnHelpButton = False
        Me.btnUnPaySms.fnRightPadding = 0
        Me.btnUnPaySms.fnSoftButton = True
        Me.btnUnPaySms.Location = New System.Drawing.Point(416, 8)
        Me.btnUnPaySms.Name = "btnUnPaySms"
        Me.btnUnPaySms.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Default
        Me.btnUnPaySms.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnUnPaySms.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnUnPaySms.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnUnPaySms.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnUnPaySms.SetFocusMark = True
        Me.btnUnPaySms.SetImageXGap = 0
        Me.btnUnPaySms.SetImageYGap = 0
        Me.btnUnPaySms.SetLeftRounding = True
        Me.btnUnPaySms.SetOnOff = True
        Me.btnUnPaySms.SetRightRounding = True
        Me.btnUnPaySms.SetSubTextMode = False
        Me.btnUnPaySms.SetXGap = 0
        Me.btnUnPaySms.SetYGap = 0
        Me.btnUnPaySms.Size = New System.Drawing.Size(72, 32)
        Me.btnUnPaySms.TabIndex = 6
        Me.btnUnPaySms.Text = "메시지"
        '
        'Label3
        '
        Me.Label3.Image = CType(resources.GetObject("Label3.Image"), System.Drawing.Image)
        Me.Label3.Location = New System.Drawing.Point(320, 8)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(8, 32)
        Me.Label3.TabIndex = 5
        '
        'btnUnPayExcel
        '
        Me.btnUnPayExcel.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.ButtonImage
        Me.btnUnPayExcel.fnHelpButton = False
        Me.btnUnPayExcel.fnRightPadding = 0
        Me.btnUnPayExcel.fnSoftButton = True
        Me.btnUnPayExcel.Location = New System.Drawing.Point(496, 8)
        Me.btnUnPayExcel.Name = "btnUnPayExcel"
        Me.btnUnPayExcel.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Default
        Me.btnUnPayExcel.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnUnPayExcel.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnUnPayExcel.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnUnPayExcel.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnUnPayExcel.SetFocusMark = True
        Me.btnUnPayExcel.SetImageXGap = 0
        Me.btnUnPayExcel.SetImageYGap = 0
        Me.btnUnPayExcel.SetLeftRounding = True
        Me.btnUnPayExcel.SetOnOff = True
        Me.btnUnPayExcel.SetRightRounding = True
        Me.btnUnPayExcel.SetSubTextMode = False
        Me.btnUnPayExcel.SetXGap = 0
        Me.btnUnPayExcel.SetYGap = 0
        Me.btnUnPayExcel.Size = New System.Drawing.Size(72, 32)
        Me.btnUnPayExcel.TabIndex = 7
        Me.btnUnPayExcel.Text = "엑셀"
        '
        'btnUnPayRemove
        '
        Me.btnUnPayRemove.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.NormalButton
        Me.btnUnPayRemove.fnHelpButton = False
        Me.btnUnPayRemove.fnRightPadding = 0
        Me.btnUnPayRemove.fnSoftButton = True
        Me.btnUnPayRemove.Location = New System.Drawing.Point(240, 8)
        Me.btnUnPayRemove.Name = "btnUnPayRemove"
        Me.btnUnPayRemove.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Default
        Me.btnUnPayRemove.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnUnPayRemove.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnUnPayRemove.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnUnPayRemove.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnUnPayRemove.SetFocusMark = True
        Me.btnUnPayRemove.SetImageXGap = 0
        Me.btnUnPayRemove.SetImageYGap = 0
        Me.btnUnPayRemove.SetLeftRounding = True
        Me.btnUnPayRemove.SetOnOff = True
        Me.btnUnPayRemove.SetRightRounding = True
        Me.btnUnPayRemove.SetSubTextMode = False
        Me.btnUnPayRemove.SetXGap = 0
        Me.btnUnPayRemove.SetYGap = 0
        Me.btnUnPayRemove.Size = New System.Drawing.Size(72, 32)
        Me.btnUnPayRemove.TabIndex = 4
        Me.btnUnPayRemove.Text = "내역 삭제"
        '
        'btnUnPayModify
        '
        Me.btnUnPayModify.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.NormalButton
        Me.btnUnPayModify.fnHelpButton = False
        Me.btnUnPayModify.fnRightPadding = 0
        Me.btnUnPayModify.fnSoftButton = True
        Me.btnUnPayModify.Location = New System.Drawing.Point(160, 8)
        Me.btnUnPayModify.Name = "btnUnPayModify"
        Me.btnUnPayModify.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Default
        Me.btnUnPayModify.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnUnPayModify.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnUnPayModify.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnUnPayModify.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnUnPayModify.SetFocusMark = True
        Me.btnUnPayModify.SetImageXGap = 0
        Me.btnUnPayModify.SetImageYGap = 0
        Me.btnUnPayModify.SetLeftRounding = True
        Me.btnUnPayModify.SetOnOff = True
        Me.btnUnPayModify.SetRightRounding = True
        Me.btnUnPayModify.SetSubTextMode = False
        Me.btnUnPayModify.SetXGap = 0
        Me.btnUnPayModify.SetYGap = 0
        Me.btnUnPayModify.Size = New System.Drawing.Size(72, 32)
        Me.btnUnPayModify.TabIndex = 3
        Me.btnUnPayModify.Text = "판매 수정"
        '
        'btnUnPayRefresh
        '
        Me.btnUnPayRefresh.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.MenuButtonImage
        Me.btnUnPayRefresh.fnHelpButton = False
        Me.btnUnPayRefresh.fnRightPadding = 0
        Me.btnUnPayRefresh.fnSoftButton = True
        Me.btnUnPayRefresh.Image = My.Resources.Resources.arrow_refresh
        Me.btnUnPayRefresh.Location = New System.Drawing.Point(8, 8)
        Me.btnUnPayRefresh.Name = "btnUnPayRefresh"
        Me.btnUnPayRefresh.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Default
        Me.btnUnPayRefresh.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnUnPayRefresh.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnUnPayRefresh.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnUnPayRefresh.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnUnPayRefresh.SetFocusMark = True
        Me.btnUnPayRefresh.SetImageXGap = 0
        Me.btnUnPayRefresh.SetImageYGap = 0
        Me.btnUnPayRefresh.SetLeftRounding = True
        Me.btnUnPayRefresh.SetOnOff = True
        Me.btnUnPayRefresh.SetRightRounding = True
        Me.btnUnPayRefresh.SetSubTextMode = False
        Me.btnUnPayRefresh.SetXGap = 0
        Me.btnUnPayRefresh.SetYGap = 0
        Me.btnUnPayRefresh.Size = New System.Drawing.Size(32, 32)
        Me.btnUnPayRefresh.TabIndex = 0
        Me.btnUnPayRefresh.Text = " "
        '
        'tabCashCredit
        '
        Me.tabCashCredit.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.tabCashCredit.Controls.Add(Me.RiverPanel7)
        Me.tabCashCredit.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.tabCashCredit.Location = New System.Drawing.Point(4, 34)
        Me.tabCashCredit.Margin = New System.Windows.Forms.Padding(0)
        Me.tabCashCredit.Name = "tabCashCredit"
        Me.tabCashCredit.Padding = New System.Windows.Forms.Padding(5, 7, 7, 6)
        Me.tabCashCredit.Size = New System.Drawing.Size(1396, 565)
        Me.tabCashCredit.TabIndex = 5
        Me.tabCashCredit.Text = "청구 현황"
        '
        'RiverPanel7
        '
        Me.RiverPanel7.Controls.Add(Me.lvPaymentCashCredit)
        Me.RiverPanel7.Controls.Add(Me.Label13)
        Me.RiverPanel7.Controls.Add(Me.lvPaymentCashCreditStatus)
        Me.RiverPanel7.Controls.Add(Me.Panel11)
        Me.RiverPanel7.Controls.Add(Me.Panel12)
        Me.RiverPanel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RiverPanel7.fnSetDiameter = 0
        Me.RiverPanel7.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.RiverPanel7.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.RiverPanel7.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.RiverPanel7.Location = New System.Drawing.Point(5, 7)
        Me.RiverPanel7.Name = "RiverPanel7"
        Me.RiverPanel7.Padding = New System.Windows.Forms.Padding(1)
        Me.RiverPanel7.Size = New System.Drawing.Size(1384, 552)
        Me.RiverPanel7.TabIndex = 1
        '
        'lvPaymentCashCredit
        '
        Me.lvPaymentCashCredit.AllowColumnReorder = True
        Me.lvPaymentCashCredit.AutoNoResult = True
        Me.lvPaymentCashCredit.AutoSort = True
        Me.lvPaymentCashCredit.AutoSortEndUpdate = True
        Me.lvPaymentCashCredit.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lvPaymentCashCredit.CheckBoxes = True
        Me.lvPaymentCashCredit.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.chMemberNoCashCredit, Me.chMemberNameCashCredit, Me.chNickNameCashCredit, Me.chMobile1CashCredit, Me.ColumnHeader67, Me.ColumnHeader68, Me.ColumnHeader69, Me.ColumnHeader70, Me.ColumnHeader71, Me.ColumnHeader72, Me.ColumnHeader75, Me.ColumnHeader77, Me.chUserNameCashCredit})
        Me.lvPaymentCashCredit.Dock = System.Windows.Forms.DockStyle.Fill
    End Sub

End Class
