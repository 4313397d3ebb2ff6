Partial Class ucReserveList
    Inherits uc00UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucReserveList))
        Me.btnCalendarPaymentAdd.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnCalendarPaymentAdd.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnCalendarPaymentAdd.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnCalendarPaymentAdd.SetFocusMark = True
        Me.btnCalendarPaymentAdd.SetImageXGap = 0
        Me.btnCalendarPaymentAdd.SetImageYGap = 0
        Me.btnCalendarPaymentAdd.SetLeftRounding = True
        Me.btnCalendarPaymentAdd.SetOnOff = True
        Me.btnCalendarPaymentAdd.SetRightRounding = True
        Me.btnCalendarPaymentAdd.SetSubTextMode = False
        Me.btnCalendarPaymentAdd.SetXGap = 0
        Me.btnCalendarPaymentAdd.SetYGap = 0
        Me.btnCalendarPaymentAdd.Size = New System.Drawing.Size(72, 32)
        Me.btnCalendarPaymentAdd.TabIndex = 9
        Me.btnCalendarPaymentAdd.Text = "판매"
        Me.btnCalendarPaymentAdd.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label4.Image = CType(resources.GetObject("Label4.Image"), System.Drawing.Image)
        Me.Label4.Location = New System.Drawing.Point(704, 8)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(8, 32)
        Me.Label4.TabIndex = 8
        '
        'btnCalendarReserveRemove
        '
        Me.btnCalendarReserveRemove.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnCalendarReserveRemove.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.BasicButton
        Me.btnCalendarReserveRemove.fnHelpButton = False
        Me.btnCalendarReserveRemove.fnRightPadding = 0
        Me.btnCalendarReserveRemove.fnSoftButton = True
        Me.btnCalendarReserveRemove.Location = New System.Drawing.Point(624, 8)
        Me.btnCalendarReserveRemove.Name = "btnCalendarReserveRemove"
        Me.btnCalendarReserveRemove.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Basic
        Me.btnCalendarReserveRemove.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnCalendarReserveRemove.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnCalendarReserveRemove.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnCalendarReserveRemove.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnCalendarReserveRemove.SetFocusMark = True
        Me.btnCalendarReserveRemove.SetImageXGap = 0
        Me.btnCalendarReserveRemove.SetImageYGap = 0
        Me.btnCalendarReserveRemove.SetLeftRounding = True
        Me.btnCalendarReserveRemove.SetOnOff = True
        Me.btnCalendarReserveRemove.SetRightRounding = True
        Me.btnCalendarReserveRemove.SetSubTextMode = False
        Me.btnCalendarReserveRemove.SetXGap = 0
        Me.btnCalendarReserveRemove.SetYGap = 0
        Me.btnCalendarReserveRemove.Size = New System.Drawing.Size(72, 32)
        Me.btnCalendarReserveRemove.TabIndex = 7
        Me.btnCalendarReserveRemove.Text = "예약 삭제"
        Me.btnCalendarReserveRemove.UseVisualStyleBackColor = False
        '
        'btnCalendarReserveModify
        '
        Me.btnCalendarReserveModify.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnCalendarReserveModify.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.BasicButton
        Me.btnCalendarReserveModify.fnHelpButton = False
        Me.btnCalendarReserveModify.fnRightPadding = 0
        Me.btnCalendarReserveModify.fnSoftButton = True
        Me.btnCalendarReserveModify.Location = New System.Drawing.Point(464, 8)
        Me.btnCalendarReserveModify.Name = "btnCalendarReserveModify"
        Me.btnCalendarReserveModify.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Basic
        Me.btnCalendarReserveModify.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnCalendarReserveModify.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnCalendarReserveModify.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnCalendarReserveModify.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnCalendarReserveModify.SetFocusMark = True
        Me.btnCalendarReserveModify.SetImageXGap = 0
        Me.btnCalendarReserveModify.SetImageYGap = 0
        Me.btnCalendarReserveModify.SetLeftRounding = True
        Me.btnCalendarReserveModify.SetOnOff = True
        Me.btnCalendarReserveModify.SetRightRounding = True
        Me.btnCalendarReserveModify.SetSubTextMode = False
        Me.btnCalendarReserveModify.SetXGap = 0
        Me.btnCalendarReserveModify.SetYGap = 0
        Me.btnCalendarReserveModify.Size = New System.Drawing.Size(72, 32)
        Me.btnCalendarReserveModify.TabIndex = 5
        Me.btnCalendarReserveModify.Text = "예약 수정"
        Me.btnCalendarReserveModify.UseVisualStyleBackColor = False
        '
        'btnReserveRefresh
        '
        Me.btnReserveRefresh.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnReserveRefresh.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.RefreshButton
        Me.btnReserveRefresh.fnHelpButton = False
        Me.btnReserveRefresh.fnRightPadding = 0
        Me.btnReserveRefresh.fnSoftButton = True
        Me.btnReserveRefresh.Image = My.Resources.Resources.arrow_refresh
        Me.btnReserveRefresh.Location = New System.Drawing.Point(8, 8)
        Me.btnReserveRefresh.Name = "btnReserveRefresh"
        Me.btnReserveRefresh.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Basic
        Me.btnReserveRefresh.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnReserveRefresh.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnReserveRefresh.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnReserveRefresh.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnReserveRefresh.SetFocusMark = True
        Me.btnReserveRefresh.SetImageXGap = 0
        Me.btnReserveRefresh.SetImageYGap = 0
        Me.btnReserveRefresh.SetLeftRounding = True
        Me.btnReserveRefresh.SetOnOff = True
        Me.btnReserveRefresh.SetRightRounding = True
        Me.btnReserveRefresh.SetSubTextMode = False
        Me.btnReserveRefresh.SetXGap = 0
        Me.btnReserveRefresh.SetYGap = 0
        Me.btnReserveRefresh.Size = New System.Drawing.Size(32, 32)
        Me.btnReserveRefresh.TabIndex = 0
        Me.btnReserveRefresh.Text = " "
        Me.btnReserveRefresh.UseVisualStyleBackColor = False
        '
        'tabReserveList
        '
        Me.tabReserveList.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.tabReserveList.Controls.Add(Me.RiverPanel2)
        Me.tabReserveList.Location = New System.Drawing.Point(4, 34)
        Me.tabReserveList.Margin = New System.Windows.Forms.Padding(0)
        Me.tabReserveList.Name = "tabReserveList"
        Me.tabReserveList.Padding = New System.Windows.Forms.Padding(5, 7, 7, 6)
        Me.tabReserveList.Size = New System.Drawing.Size(1326, 565)
        Me.tabReserveList.TabIndex = 1
        Me.tabReserveList.Text = "목록 보기"
        '
        'RiverPanel2
        '
        Me.RiverPanel2.Controls.Add(Me.lvReserveMemberList)
        Me.RiverPanel2.Controls.Add(Me.stReserveList)
        Me.RiverPanel2.Controls.Add(Me.Panel1)
        Me.RiverPanel2.Controls.Add(Me.Panel3)
        Me.RiverPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RiverPanel2.fnSetDiameter = 0
        Me.RiverPanel2.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.RiverPanel2.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.RiverPanel2.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.RiverPanel2.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.RiverPanel2.Location = New System.Drawing.Point(5, 7)
        Me.RiverPanel2.Name = "RiverPanel2"
        Me.RiverPanel2.Padding = New System.Windows.Forms.Padding(1)
        Me.RiverPanel2.Size = New System.Drawing.Size(1314, 552)
        Me.RiverPanel2.TabIndex = 1
        '
        'lvReserveMemberList
        '
        Me.lvReserveMemberList.AllowColumnReorder = True
        Me.lvReserveMemberList.AutoNoResult = True
        Me.lvReserveMemberList.AutoSort = True
        Me.lvReserveMemberList.AutoSortEndUpdate = True
        Me.lvReserveMemberList.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lvReserveMemberList.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader6, Me.ColumnHeader54, Me.ColumnHeader7, Me.ColumnHeader32, Me.ColumnHeader15, Me.chMemberNoList, Me.chMemberNameList, Me.chNickNameList, Me.chMemberGroupList, Me.chMobile1List, Me.ColumnHeader34, Me.ColumnHeader10, Me.ColumnHeader9, Me.ColumnHeader50, Me.ColumnHeader11, Me.ColumnHeader12, Me.ColumnHeader37, Me.ColumnHeader13, Me.ColumnHeader17, Me.ColumnHeader14, Me.ColumnHeader56, Me.ColumnHeader55})
        Me.lvReserveMemberList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lvReserveMemberList.fnSetColumnSizeSaveTF = True
        Me.lvReserveMemberList.fnSetCopyTF = True
        Me.lvReserveMemberList.fnSetDelTF = True
        Me.lvReserveMemberList.fnUseFilterTF = False
        Me.lvReserveMemberList.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lvReserveMemberList.FullRowSelect = True
        Me.lvReserveMemberList.GridLines = True
        Me.lvReserveMemberList.HideSelection = False
        Me.lvReserveMemberList.Location = New System.Drawing.Point(1, 89)
        Me.lvReserveMemberList.MultiSelect = False
        Me.lvReserveMemberList.Name = "lvReserveMemberList"
        Me.lvReserveMemberList.Size = New System.Drawing.Size(1312, 439)
        Me.lvReserveMemberList.TabIndex = 34
        Me.lvReserveMemberList.UseCompatibleStateImageBehavior = False
        Me.lvReserveMemberList.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "일자"
        Me.ColumnHeader6.Width = 100
        '
        'ColumnHeader54
        '
        Me.ColumnHeader54.Text = "요일"
        Me.ColumnHeader54.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader54.Width = 40
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = "시간"
        Me.ColumnHeader7.Width = 100
        '
        'ColumnHeader32
        '
        Me.ColumnHeader32.Text = "예약유형"
        Me.ColumnHeader32.Width = 80
        '
        'ColumnHeader15
        '
        Me.ColumnHeader15.Text = "예약상태"
        Me.ColumnHeader15.Width = 80
        '
        'chMemberNoList
        '
        Me.chMemberNoList.Text = "회원번호"
        Me.chMemberNoList.Width = 80
        '
        'chMemberNameList
        '
        Me.chMemberNameList.Text = "이름"
        Me.chMemberNameList.Width = 80
        '
        'chNickNameList
        '
        Me.chNickNameList.Text = "별명"
        Me.chNickNameList.Width = 100
        '
        'chMemberGroupList
        '
        Me.chMemberGroupList.Text = "그룹"
        Me.chMemberGroupList.Width = 100
        '
        'chMobile1List
        '
        Me.chMobile1List.Text = "휴대폰"
        Me.chMobile1List.Width = 100
        '
        'ColumnHeader34
        '
        Me.ColumnHeader34.Text = "호실"
        Me.ColumnHeader34.Width = 100
        '
        'ColumnHeader10
        '
        Me.ColumnHeader10.Text = "상품"
        Me.ColumnHeader10.Width = 120
        '
        'ColumnHeader9
        '
        Me.ColumnHeader9.Text = "합계"
        Me.ColumnHeader9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader9.Width = 80
        '
        'ColumnHeader50
        '
        Me.ColumnHeader50.Text = "결제"
        Me.ColumnHeader50.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader50.Width = 80
        '
        'ColumnHeader11
        '
        Me.ColumnHeader11.Text = "인원"
        Me.ColumnHeader11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ColumnHeader12
        '
        Me.ColumnHeader12.Text = "예약금"
        Me.ColumnHeader12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader12.Width = 80
        '
        'ColumnHeader37
        '
        Me.ColumnHeader37.Text = "별도요청"
        Me.ColumnHeader37.Width = 200
        '
        'ColumnHeader13
        '
        Me.ColumnHeader13.Text = "메모"
        Me.ColumnHeader13.Width = 200
        '
        'ColumnHeader17
        '
        Me.ColumnHeader17.Text = "담당자"
        Me.ColumnHeader17.Width = 100
        '
        'ColumnHeader14
        '
        Me.ColumnHeader14.Text = "접수일시"
        Me.ColumnHeader14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader14.Width = 100
        '
        'ColumnHeader56
        '
        Me.ColumnHeader56.Text = "취소사유"
        Me.ColumnHeader56.Width = 100
        '
        'ColumnHeader55
        '
        Me.ColumnHeader55.Text = "접수방법"
        Me.ColumnHeader55.Width = 100
        '
        'stReserveList
        '
        Me.stReserveList.BackColor = System.Drawing.Color.Transparent
        Me.stReserveList.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.stReserveList.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.stReserveList.Location = New System.Drawing.Point(1, 528)
        Me.stReserveList.Name = "stReserveList"
        Me.stReserveList.Size = New System.Drawing.Size(1312, 23)
        Me.stReserveList.TabIndex = 54
        '
        'Panel1
        '
        Me.Panel1.BackgroundImage = My.Resources.Resources.tab_search
        Me.Panel1.Controls.Add(Me.dtpReserveDate2)
        Me.Panel1.Controls.Add(Me.cboReserveRoomNameList)
        Me.Panel1.Controls.Add(Me.cboReserveTypeList)
        Me.Panel1.Controls.Add(Me.btnReserveSearch)
        Me.Panel1.Controls.Add(Me.txtReserveKeyword)
        Me.Panel1.Controls.Add(Me.cboReserveUserNameList)
        Me.Panel1.Controls.Add(Me.cboReserveStatusList)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(1, 49)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1312, 40)
        Me.Panel1.TabIndex = 1
        '
        'dtpReserveDate2
        '
        Me.dtpReserveDate2.BackColor = System.Drawing.Color.White
        Me.dtpReserveDate2.fnSetFastDateView = True
        Me.dtpReserveDate2.fnSetViewMode = RiverControl.rcDateTermSearch.ViewMode.Basic
        Me.dtpReserveDate2.Location = New System.Drawing.Point(8, 8)
        Me.dtpReserveDate2.Name = "dtpReserveDate2"
        Me.dtpReserveDate2.Size = New System.Drawing.Size(408, 25)
        Me.dtpReserveDate2.TabIndex = 13
        '
        'cboReserveRoomNameList
        '
        Me.cboReserveRoomNameList.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboReserveRoomNameList.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboReserveRoomNameList.fnSetDefaultTextColor = True
        Me.cboReserveRoomNameList.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboReserveRoomNameList.ItemHeight = 19
        Me.cboReserveRoomNameList.Location = New System.Drawing.Point(672, 8)
        Me.cboReserveRoomNameList.Name = "cboReserveRoomNameList"
        Me.cboReserveRoomNameList.Size = New System.Drawing.Size(120, 25)
        Me.cboReserveRoomNameList.TabIndex = 3
        '
        'cboReserveTypeList
        '
        Me.cboReserveTypeList.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboReserveTypeList.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboReserveTypeList.fnSetDefaultTextColor = True
        Me.cboReserveTypeList.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboReserveTypeList.ItemHeight = 19
        Me.cboReserveTypeList.Location = New System.Drawing.Point(416, 8)
        Me.cboReserveTypeList.Name = "cboReserveTypeList"
        Me.cboReserveTypeList.Size = New System.Drawing.Size(120, 25)
        Me.cboReserveTypeList.TabIndex = 1
        '
        'btnReserveSearch
        '
        Me.btnReserveSearch.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnReserveSearch.ForeColor = System.Drawing.Color.Black
        Me.btnReserveSearch.Image = My.Resources.Resources.magnifier
        Me.btnReserveSearch.Location = New System.Drawing.Point(1056, 8)
        Me.btnReserveSearch.Name = "btnReserveSearch"
        Me.btnReserveSearch.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.YellowDark
        Me.btnReserveSearch.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnReserveSearch.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnReserveSearch.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnReserveSearch.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnReserveSearch.SetFocusMark = True
        Me.btnReserveSearch.SetImageXGap = 0
        Me.btnReserveSearch.SetImageYGap = 0
        Me.btnReserveSearch.SetLeftRounding = True
        Me.btnReserveSearch.SetOnOff = True
        Me.btnReserveSearch.SetRightRounding = True
        Me.btnReserveSearch.SetSubTextMode = False
        Me.btnReserveSearch.SetXGap = 0
        Me.btnReserveSearch.SetYGap = 0
        Me.btnReserveSearch.Size = New System.Drawing.Size(64, 25)
        Me.btnReserveSearch.TabIndex = 6
        Me.btnReserveSearch.Text = "찾기"
        Me.btnReserveSearch.UseVisualStyleBackColor = False
        '
        'txtReserveKeyword
        '
        Me.txtReserveKeyword.BackColor = System.Drawing.Color.White
        Me.txtReserveKeyword.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtReserveKeyword.ForeColor = System.Drawing.Color.Black
        Me.txtReserveKeyword.Location = New System.Drawing.Point(928, 8)
        Me.txtReserveKeyword.MaxLength = 40
        Me.txtReserveKeyword.Name = "txtReserveKeyword"
        Me.txtReserveKeyword.SetBackColor = System.Drawing.Color.White
        Me.txtReserveKeyword.SetBackColorChange = True
        Me.txtReserveKeyword.SetEnterToTabTF = False
        Me.txtReserveKeyword.SetForeColor = System.Drawing.Color.Black
        Me.txtReserveKeyword.SetInputAutoComma = False
        Me.txtReserveKeyword.SetInputDecimalPoint = False
        Me.txtReserveKeyword.SetInputMinus = False
        Me.txtReserveKeyword.SetInputNumber = False
        Me.txtReserveKeyword.SetInputPlus = False
        Me.txtReserveKeyword.Size = New System.Drawing.Size(120, 25)
        Me.txtReserveKeyword.TabIndex = 5
        Me.txtReserveKeyword.TextDefault = "검색어"
        '
        'cboReserveUserNameList
        '
        Me.cboReserveUserNameList.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboReserveUserNameList.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboReserveUserNameList.fnSetDefaultTextColor = True
        Me.cboReserveUserNameList.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboReserveUserNameList.ItemHeight = 19
        Me.cboReserveUserNameList.Location = New System.Drawing.Point(800, 8)
        Me.cboReserveUserNameList.Name = "cboReserveUserNameList"
        Me.cboReserveUserNameList.Size = New System.Drawing.Size(120, 25)
        Me.cboReserveUserNameList.TabIndex = 4
        '
        'cboReserveStatusList
        '
        Me.cboReserveStatusList.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboReserveStatusList.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboReserveStatusList.fnSetDefaultTextColor = True
        Me.cboReserveStatusList.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboReserveStatusList.ItemHeight = 19
        Me.cboReserveStatusList.Location = New System.Drawing.Point(544, 8)
        Me.cboReserveStatusList.Name = "cboReserveStatusList"
        Me.cboReserveStatusList.Size = New System.Drawing.Size(120, 25)
        Me.cboReserveStatusList.TabIndex = 2
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.DarkGray
        Me.Panel3.BackgroundImage = My.Resources.Resources.back_buttons
        Me.Panel3.Controls.Add(Me.btnListReserveRemoveAll)
        Me.Panel3.Controls.Add(Me.btnListReserveText)
        Me.Panel3.Controls.Add(Me.btnListReserveView)
        Me.Panel3.Controls.Add(Me.btnListPaymentServiceAdd)
        Me.Panel3.Controls.Add(Me.Label22)
        Me.Panel3.Controls.Add(Me.btnListReserveStatus)
        Me.Panel3.Controls.Add(Me.btnReserveStatusList)
        Me.Panel3.Controls.Add(Me.btnListPrintForm)
        Me.Panel3.Controls.Add(Me.btnListCall)
        Me.Panel3.Controls.Add(Me.Label13)
        Me.Panel3.Controls.Add(Me.btnMemberPopupList)
        Me.Panel3.Controls.Add(Me.btnListPrint)
        Me.Panel3.Controls.Add(Me.btnListSms)
        Me.Panel3.Controls.Add(Me.btnListCounselAdd)
        Me.Panel3.Controls.Add(Me.btnListPaymentAdd)
        Me.Panel3.Controls.Add(Me.Label5)
        Me.Panel3.Controls.Add(Me.btnListExcel)
        Me.Panel3.Controls.Add(Me.btnListReserveRemove)
        Me.Panel3.Controls.Add(Me.btnListReserveModify)
        Me.Panel3.Controls.Add(Me.btnReserveRefresh2)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(1, 1)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1312, 48)
        Me.Panel3.TabIndex = 0
        '
        'btnListReserveText
        '
        Me.btnListReserveText.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnListReserveText.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.TextButton
        Me.btnListReserveText.fnHelpButton = False
        Me.btnListReserveText.fnRightPadding = 0
        Me.btnListReserveText.fnSoftButton = True
        Me.btnListReserveText.Location = New System.Drawing.Point(592, 8)
        Me.btnListReserveText.Name = "btnListReserveText"
        Me.btnListReserveText.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Basic
        Me.btnListReserveText.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnListReserveText.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnListReserveText.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnListReserveText.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnListReserveText.SetFocusMark = True
        Me.btnListReserveText.SetImageXGap = 0
        Me.btnListReserveText.SetImageYGap = 0
        Me.btnListReserveText.SetLeftRounding = True
        Me.btnListReserveText.SetOnOff = True
        Me.btnListReserveText.SetRightRounding = True
        Me.btnListReserveText.SetSubTextMode = False
        Me.btnListReserveText.SetXGap = 0
        Me.btnListReserveText.SetYGap = 0
        Me.btnListReserveText.Size = New System.Drawing.Size(72, 32)
        Me.btnListReserveText.TabIndex = 38
        Me.btnListReserveText.Text = "예약요약"
        Me.btnListReserveText.UseVisualStyleBackColor = False
        '
        'btnListReserveView
        '
        Me.btnListReserveView.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnListReserveView.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.TextButton
        Me.btnListReserveView.fnHelpButton = False
        Me.btnListReserveView.fnRightPadding = 0
        Me.btnListReserveView.fnSoftButton = True
        Me.btnListReserveView.Location = New System.Drawing.Point(672, 8)
        Me.btnListReserveView.Name = "btnListReserveView"
        Me.btnListReserveView.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Basic
        Me.btnListReserveView.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnListReserveView.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnListReserveView.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnListReserveView.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnListReserveView.SetFocusMark = True
        Me.btnListReserveView.SetImageXGap = 0
        Me.btnListReserveView.SetImageYGap = 0
        Me.btnListReserveView.SetLeftRounding = True
        Me.btnListReserveView.SetOnOff = True
        Me.btnListReserveView.SetRightRounding = True
        Me.btnListReserveView.SetSubTextMode = False
        Me.btnListReserveView.SetXGap = 0
        Me.btnListReserveView.SetYGap = 0
        Me.btnListReserveView.Size = New System.Drawing.Size(72, 32)
        Me.btnListReserveView.TabIndex = 37
        Me.btnListReserveView.Text = "고객웹"
        Me.btnListReserveView.UseVisualStyleBackColor = False
        '
        'btnListPaymentServiceAdd
        '
        Me.btnListPaymentServiceAdd.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnListPaymentServiceAdd.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.TextButton
        Me.btnListPaymentServiceAdd.fnHelpButton = False
        Me.btnListPaymentServiceAdd.fnRightPadding = 0
        Me.btnListPaymentServiceAdd.fnSoftButton = True
        Me.btnListPaymentServiceAdd.Location = New System.Drawing.Point(752, 8)
        Me.btnListPaymentServiceAdd.Name = "btnListPaymentServiceAdd"
        Me.btnListPaymentServiceAdd.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Basic
        Me.btnListPaymentServiceAdd.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnListPaymentServiceAdd.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnListPaymentServiceAdd.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnListPaymentServiceAdd.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnListPaymentServiceAdd.SetFocusMark = True
        Me.btnListPaymentServiceAdd.SetImageXGap = 0
        Me.btnListPaymentServiceAdd.SetImageYGap = 0
        Me.btnListPaymentServiceAdd.SetLeftRounding = True
        Me.btnListPaymentServiceAdd.SetOnOff = True
        Me.btnListPaymentServiceAdd.SetRightRounding = True
        Me.btnListPaymentServiceAdd.SetSubTextMode = False
        Me.btnListPaymentServiceAdd.SetXGap = 0
        Me.btnListPaymentServiceAdd.SetYGap = 0
        Me.btnListPaymentServiceAdd.Size = New System.Drawing.Size(72, 32)
        Me.btnListPaymentServiceAdd.TabIndex = 36
        Me.btnListPaymentServiceAdd.Text = "회원권"
        Me.btnListPaymentServiceAdd.UseVisualStyleBackColor = False
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label22.Image = CType(resources.GetObject("Label22.Image"), System.Drawing.Image)
        Me.Label22.Location = New System.Drawing.Point(992, 8)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(8, 32)
        Me.Label22.TabIndex = 33
        '
        'btnListReserveStatus
        '
        Me.btnListReserveStatus.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnListReserveStatus.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.BasicButton
        Me.btnListReserveStatus.fnHelpButton = False
        Me.btnListReserveStatus.fnRightPadding = 0
        Me.btnListReserveStatus.fnSoftButton = True
        Me.btnListReserveStatus.Location = New System.Drawing.Point(336, 8)
        Me.btnListReserveStatus.Name = "btnListReserveStatus"
        Me.btnListReserveStatus.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Basic
        Me.btnListReserveStatus.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnListReserveStatus.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnListReserveStatus.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnListReserveStatus.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnListReserveStatus.SetFocusMark = True
        Me.btnListReserveStatus.SetImageXGap = 0
        Me.btnListReserveStatus.SetImageYGap = 0
        Me.btnListReserveStatus.SetLeftRounding = True
        Me.btnListReserveStatus.SetOnOff = True
        Me.btnListReserveStatus.SetRightRounding = True
        Me.btnListReserveStatus.SetSubTextMode = False
        Me.btnListReserveStatus.SetXGap = 0
        Me.btnListReserveStatus.SetYGap = 0
        Me.btnListReserveStatus.Size = New System.Drawing.Size(72, 32)
        Me.btnListReserveStatus.TabIndex = 32
        Me.btnListReserveStatus.Text = "상태 변경"
        Me.btnListReserveStatus.UseVisualStyleBackColor = False
        '
        'btnReserveStatusList
        '
        Me.btnReserveStatusList.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnReserveStatusList.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.RefreshButton
        Me.btnReserveStatusList.fnHelpButton = False
        Me.btnReserveStatusList.fnRightPadding = 0
        Me.btnReserveStatusList.fnSoftButton = True
        Me.btnReserveStatusList.Image = My.Resources.Resources.chart_pie
        Me.btnReserveStatusList.Location = New System.Drawing.Point(144, 8)
        Me.btnReserveStatusList.Name = "btnReserveStatusList"
        Me.btnReserveStatusList.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Basic
        Me.btnReserveStatusList.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnReserveStatusList.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnReserveStatusList.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnReserveStatusList.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnReserveStatusList.SetFocusMark = True
        Me.btnReserveStatusList.SetImageXGap = 0
        Me.btnReserveStatusList.SetImageYGap = 0
        Me.btnReserveStatusList.SetLeftRounding = True
        Me.btnReserveStatusList.SetOnOff = True
        Me.btnReserveStatusList.SetRightRounding = True
        Me.btnReserveStatusList.SetSubTextMode = False
        Me.btnReserveStatusList.SetXGap = 0
        Me.btnReserveStatusList.SetYGap = 0
        Me.btnReserveStatusList.Size = New System.Drawing.Size(88, 32)
        Me.btnReserveStatusList.TabIndex = 25
        Me.btnReserveStatusList.Text = "예약현황"
        Me.btnReserveStatusList.UseVisualStyleBackColor = False
        '
        'btnListPrintForm
        '
        Me.btnListPrintForm.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnListPrintForm.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.MiddleButton
        Me.btnListPrintForm.fnHelpButton = False
        Me.btnListPrintForm.fnRightPadding = 0
        Me.btnListPrintForm.fnSoftButton = True
        Me.btnListPrintForm.Location = New System.Drawing.Point(1328, 8)
        Me.btnListPrintForm.Name = "btnListPrintForm"
        Me.btnListPrintForm.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Basic
        Me.btnListPrintForm.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnListPrintForm.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnListPrintForm.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnListPrintForm.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnListPrintForm.SetFocusMark = True
        Me.btnListPrintForm.SetImageXGap = 0
        Me.btnListPrintForm.SetImageYGap = 0
        Me.btnListPrintForm.SetLeftRounding = True
        Me.btnListPrintForm.SetOnOff = True
        Me.btnListPrintForm.SetRightRounding = True
        Me.btnListPrintForm.SetSubTextMode = False
        Me.btnListPrintForm.SetXGap = 0
        Me.btnListPrintForm.SetYGap = 0
        Me.btnListPrintForm.Size = New System.Drawing.Size(72, 32)
        Me.btnListPrintForm.TabIndex = 24
        Me.btnListPrintForm.Text = "폼출력"
        Me.btnListPrintForm.UseVisualStyleBackColor = False
        '
        'btnListCall
        '
        Me.btnListCall.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnListCall.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.MiddleButton
        Me.btnListCall.fnHelpButton = False
        Me.btnListCall.fnRightPadding = 0
        Me.btnListCall.fnSoftButton = True
        Me.btnListCall.Location = New System.Drawing.Point(1008, 8)
        Me.btnListCall.Name = "btnListCall"
        Me.btnListCall.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Basic
        Me.btnListCall.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnListCall.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnListCall.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnListCall.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnListCall.SetFocusMark = True
        Me.btnListCall.SetImageXGap = 0
        Me.btnListCall.SetImageYGap = 0
        Me.btnListCall.SetLeftRounding = True
        Me.btnListCall.SetOnOff = True
        Me.btnListCall.SetRightRounding = True
        Me.btnListCall.SetSubTextMode = False
        Me.btnListCall.SetXGap = 0
        Me.btnListCall.SetYGap = 0
        Me.btnListCall.Size = New System.Drawing.Size(72, 32)
        Me.btnListCall.TabIndex = 23
        Me.btnListCall.Text = "전화걸기"
        Me.btnListCall.UseVisualStyleBackColor = False
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label13.Image = CType(resources.GetObject("Label13.Image"), System.Drawing.Image)
        Me.Label13.Location = New System.Drawing.Point(240, 8)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(8, 32)
        Me.Label13.TabIndex = 2
        '
        'btnMemberPopupList
        '
        Me.btnMemberPopupList.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnMemberPopupList.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.RefreshButton
        Me.btnMemberPopupList.fnHelpButton = False
        Me.btnMemberPopupList.fnRightPadding = 0
        Me.btnMemberPopupList.fnSoftButton = True
        Me.btnMemberPopupList.Image = My.Resources.Resources.application_double
        Me.btnMemberPopupList.Location = New System.Drawing.Point(48, 8)
        Me.btnMemberPopupList.Name = "btnMemberPopupList"
        Me.btnMemberPopupList.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Basic
        Me.btnMemberPopupList.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMemberPopupList.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMemberPopupList.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMemberPopupList.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMemberPopupList.SetFocusMark = True
        Me.btnMemberPopupList.SetImageXGap = 0
        Me.btnMemberPopupList.SetImageYGap = 0
        Me.btnMemberPopupList.SetLeftRounding = True
        Me.btnMemberPopupList.SetOnOff = True
        Me.btnMemberPopupList.SetRightRounding = True
        Me.btnMemberPopupList.SetSubTextMode = False
        Me.btnMemberPopupList.SetXGap = 0
        Me.btnMemberPopupList.SetYGap = 0
        Me.btnMemberPopupList.Size = New System.Drawing.Size(88, 32)
        Me.btnMemberPopupList.TabIndex = 1
        Me.btnMemberPopupList.Text = "회원정보"
        Me.btnMemberPopupList.UseVisualStyleBackColor = False
        '
        'btnListPrint
        '
        Me.btnListPrint.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnListPrint.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.MiddleButton
        Me.btnListPrint.fnHelpButton = False
        Me.btnListPrint.fnRightPadding = 0
        Me.btnListPrint.fnSoftButton = True
        Me.btnListPrint.Location = New System.Drawing.Point(1248, 8)
        Me.btnListPrint.Name = "btnListPrint"
        Me.btnListPrint.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Basic
        Me.btnListPrint.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnListPrint.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnListPrint.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnListPrint.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnListPrint.SetFocusMark = True
        Me.btnListPrint.SetImageXGap = 0
        Me.btnListPrint.SetImageYGap = 0
        Me.btnListPrint.SetLeftRounding = True
        Me.btnListPrint.SetOnOff = True
        Me.btnListPrint.SetRightRounding = True
        Me.btnListPrint.SetSubTextMode = False
        Me.btnListPrint.SetXGap = 0
        Me.btnListPrint.SetYGap = 0
        Me.btnListPrint.Size = New System.Drawing.Size(72, 32)
        Me.btnListPrint.TabIndex = 12
        Me.btnListPrint.Text = "출력"
        Me.btnListPrint.UseVisualStyleBackColor = False
        '
        'btnListSms
        '
        Me.btnListSms.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnListSms.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.MiddleButton
        Me.btnListSms.fnHelpButton = False
        Me.btnListSms.fnRightPadding = 0
        Me.btnListSms.fnSoftButton = True
        Me.btnListSms.Location = New System.Drawing.Point(1088, 8)
        Me.btnListSms.Name = "btnListSms"
        Me.btnListSms.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Basic
        Me.btnListSms.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnListSms.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnListSms.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnListSms.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnListSms.SetFocusMark = True
        Me.btnListSms.SetImageXGap = 0
        Me.btnListSms.SetImageYGap = 0
        Me.btnListSms.SetLeftRounding = True
        Me.btnListSms.SetOnOff = True
        Me.btnListSms.SetRightRounding = True
        Me.btnListSms.SetSubTextMode = False
        Me.btnListSms.SetXGap = 0
        Me.btnListSms.SetYGap = 0
        Me.btnListSms.Size = New System.Drawing.Size(72, 32)
        Me.btnListSms.TabIndex = 10
        Me.btnListSms.Text = "메시지"
        Me.btnListSms.UseVisualStyleBackColor = False
        '
        'btnListCounselAdd
        '
        Me.btnListCounselAdd.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnListCounselAdd.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.TextButton
        Me.btnListCounselAdd.fnHelpButton = False
        Me.btnListCounselAdd.fnRightPadding = 8
        Me.btnListCounselAdd.fnSoftButton = True
        Me.btnListCounselAdd.Location = New System.Drawing.Point(912, 8)
        Me.btnListCounselAdd.Name = "btnListCounselAdd"
        Me.btnListCounselAdd.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Basic
        Me.btnListCounselAdd.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnListCounselAdd.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnListCounselAdd.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnListCounselAdd.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnListCounselAdd.SetFocusMark = True
        Me.btnListCounselAdd.SetImageXGap = 0
        Me.btnListCounselAdd.SetImageYGap = 0
        Me.btnListCounselAdd.SetLeftRounding = True
        Me.btnListCounselAdd.SetOnOff = True
        Me.btnListCounselAdd.SetRightRounding = True
        Me.btnListCounselAdd.SetSubTextMode = False
        Me.btnListCounselAdd.SetXGap = 0
        Me.btnListCounselAdd.SetYGap = 0
        Me.btnListCounselAdd.Size = New System.Drawing.Size(80, 32)
        Me.btnListCounselAdd.TabIndex = 8
        Me.btnListCounselAdd.Text = "상담"
        Me.btnListCounselAdd.UseVisualStyleBackColor = False
        '
        'btnListPaymentAdd
        '
        Me.btnListPaymentAdd.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnListPaymentAdd.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.TextButton
        Me.btnListPaymentAdd.fnHelpButton = False
        Me.btnListPaymentAdd.fnRightPadding = 0
        Me.btnListPaymentAdd.fnSoftButton = True
        Me.btnListPaymentAdd.Location = New System.Drawing.Point(832, 8)
        Me.btnListPaymentAdd.Name = "btnListPaymentAdd"
        Me.btnListPaymentAdd.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Basic
        Me.btnListPaymentAdd.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnListPaymentAdd.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnListPaymentAdd.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnListPaymentAdd.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnListPaymentAdd.SetFocusMark = True
        Me.btnListPaymentAdd.SetImageXGap = 0
        Me.btnListPaymentAdd.SetImageYGap = 0
        Me.btnListPaymentAdd.SetLeftRounding = True
        Me.btnListPaymentAdd.SetOnOff = True
        Me.btnListPaymentAdd.SetRightRounding = True
        Me.btnListPaymentAdd.SetSubTextMode = False
        Me.btnListPaymentAdd.SetXGap = 0
        Me.btnListPaymentAdd.SetYGap = 0
        Me.btnListPaymentAdd.Size = New System.Drawing.Size(72, 32)
        Me.btnListPaymentAdd.TabIndex = 7
        Me.btnListPaymentAdd.Text = "판매"
        Me.btnListPaymentAdd.UseVisualStyleBackColor = False
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label5.Image = CType(resources.GetObject("Label5.Image"), System.Drawing.Image)
        Me.Label5.Location = New System.Drawing.Point(576, 8)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(8, 32)
        Me.Label5.TabIndex = 6
        '
        'btnListExcel
        '
        Me.btnListExcel.BackColor = System.Drawing.Color.WhiteSmoke
    End Sub

End Class
