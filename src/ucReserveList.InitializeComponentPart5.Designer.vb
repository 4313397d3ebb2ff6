Partial Class ucReserveList
    Inherits uc00UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucReserveList))
        Me.btnRoomSms.SetLeftRounding = True
        Me.btnRoomSms.SetOnOff = True
        Me.btnRoomSms.SetRightRounding = True
        Me.btnRoomSms.SetSubTextMode = False
        Me.btnRoomSms.SetXGap = 0
        Me.btnRoomSms.SetYGap = 0
        Me.btnRoomSms.Size = New System.Drawing.Size(72, 32)
        Me.btnRoomSms.TabIndex = 12
        Me.btnRoomSms.Text = "메시지"
        Me.btnRoomSms.UseVisualStyleBackColor = False
        Me.btnRoomCounselAdd.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnRoomCounselAdd.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.SoftButton
        Me.btnRoomCounselAdd.fnHelpButton = False
        Me.btnRoomCounselAdd.fnRightPadding = 8
        Me.btnRoomCounselAdd.fnSoftButton = True
        Me.btnRoomCounselAdd.Location = New System.Drawing.Point(880, 8)
        Me.btnRoomCounselAdd.Name = "btnRoomCounselAdd"
        Me.btnRoomCounselAdd.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.SoftButton
        Me.btnRoomCounselAdd.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnRoomCounselAdd.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnRoomCounselAdd.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnRoomCounselAdd.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnRoomCounselAdd.SetFocusMark = True
        Me.btnRoomCounselAdd.SetImageXGap = 0
        Me.btnRoomCounselAdd.SetImageYGap = 0
        Me.btnRoomCounselAdd.SetLeftRounding = True
        Me.btnRoomCounselAdd.SetOnOff = True
        Me.btnRoomCounselAdd.SetRightRounding = True
        Me.btnRoomCounselAdd.SetSubTextMode = False
        Me.btnRoomCounselAdd.SetXGap = 0
        Me.btnRoomCounselAdd.SetYGap = 0
        Me.btnRoomCounselAdd.Size = New System.Drawing.Size(80, 32)
        Me.btnRoomCounselAdd.TabIndex = 10
        Me.btnRoomCounselAdd.Text = "상담"
        Me.btnRoomCounselAdd.UseVisualStyleBackColor = False
        Me.btnRoomPaymentAdd.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnRoomPaymentAdd.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.SoftButton
        Me.btnRoomPaymentAdd.fnHelpButton = False
        Me.btnRoomPaymentAdd.fnRightPadding = 0
        Me.btnRoomPaymentAdd.fnSoftButton = True
        Me.btnRoomPaymentAdd.Location = New System.Drawing.Point(800, 8)
        Me.btnRoomPaymentAdd.Name = "btnRoomPaymentAdd"
        Me.btnRoomPaymentAdd.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.SoftButton
        Me.btnRoomPaymentAdd.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnRoomPaymentAdd.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnRoomPaymentAdd.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnRoomPaymentAdd.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnRoomPaymentAdd.SetFocusMark = True
        Me.btnRoomPaymentAdd.SetImageXGap = 0
        Me.btnRoomPaymentAdd.SetImageYGap = 0
        Me.btnRoomPaymentAdd.SetLeftRounding = True
        Me.btnRoomPaymentAdd.SetOnOff = True
        Me.btnRoomPaymentAdd.SetRightRounding = True
        Me.btnRoomPaymentAdd.SetSubTextMode = False
        Me.btnRoomPaymentAdd.SetXGap = 0
        Me.btnRoomPaymentAdd.SetYGap = 0
        Me.btnRoomPaymentAdd.Size = New System.Drawing.Size(72, 32)
        Me.btnRoomPaymentAdd.TabIndex = 9
        Me.btnRoomPaymentAdd.Text = "판매"
        Me.btnRoomPaymentAdd.UseVisualStyleBackColor = False
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label18.Image = CType(resources.GetObject("Label18.Image"), System.Drawing.Image)
        Me.Label18.Location = New System.Drawing.Point(704, 8)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(8, 32)
        Me.Label18.TabIndex = 8
        '
        'btnRoomReserveAdd
        '
        Me.btnRoomReserveAdd.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnRoomReserveAdd.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Normal
        Me.btnRoomReserveAdd.fnHelpButton = False
        Me.btnRoomReserveAdd.fnRightPadding = 0
        Me.btnRoomReserveAdd.fnSoftButton = True
        Me.btnRoomReserveAdd.Location = New System.Drawing.Point(256, 8)
        Me.btnRoomReserveAdd.Name = "btnRoomReserveAdd"
        Me.btnRoomReserveAdd.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.SoftButton
        Me.btnRoomReserveAdd.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnRoomReserveAdd.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnRoomReserveAdd.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnRoomReserveAdd.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnRoomReserveAdd.SetFocusMark = True
        Me.btnRoomReserveAdd.SetImageXGap = 0
        Me.btnRoomReserveAdd.SetImageYGap = 0
        Me.btnRoomReserveAdd.SetLeftRounding = True
        Me.btnRoomReserveAdd.SetOnOff = True
        Me.btnRoomReserveAdd.SetRightRounding = True
        Me.btnRoomReserveAdd.SetSubTextMode = False
        Me.btnRoomReserveAdd.SetXGap = 0
        Me.btnRoomReserveAdd.SetYGap = 0
        Me.btnRoomReserveAdd.Size = New System.Drawing.Size(96, 32)
        Me.btnRoomReserveAdd.TabIndex = 3
        Me.btnRoomReserveAdd.Text = "기존회원 예약"
        Me.btnRoomReserveAdd.UseVisualStyleBackColor = False
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label19.Image = CType(resources.GetObject("Label19.Image"), System.Drawing.Image)
        Me.Label19.Location = New System.Drawing.Point(960, 8)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(8, 32)
        Me.Label19.TabIndex = 11
        '
        'btnRoomReserveRemove
        '
        Me.btnRoomReserveRemove.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnRoomReserveRemove.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Normal
        Me.btnRoomReserveRemove.fnHelpButton = False
        Me.btnRoomReserveRemove.fnRightPadding = 0
        Me.btnRoomReserveRemove.fnSoftButton = True
        Me.btnRoomReserveRemove.Location = New System.Drawing.Point(624, 8)
        Me.btnRoomReserveRemove.Name = "btnRoomReserveRemove"
        Me.btnRoomReserveRemove.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.SoftButton
        Me.btnRoomReserveRemove.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnRoomReserveRemove.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnRoomReserveRemove.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnRoomReserveRemove.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnRoomReserveRemove.SetFocusMark = True
        Me.btnRoomReserveRemove.SetImageXGap = 0
        Me.btnRoomReserveRemove.SetImageYGap = 0
        Me.btnRoomReserveRemove.SetLeftRounding = True
        Me.btnRoomReserveRemove.SetOnOff = True
        Me.btnRoomReserveRemove.SetRightRounding = True
        Me.btnRoomReserveRemove.SetSubTextMode = False
        Me.btnRoomReserveRemove.SetXGap = 0
        Me.btnRoomReserveRemove.SetYGap = 0
        Me.btnRoomReserveRemove.Size = New System.Drawing.Size(72, 32)
        Me.btnRoomReserveRemove.TabIndex = 7
        Me.btnRoomReserveRemove.Text = "예약 삭제"
        Me.btnRoomReserveRemove.UseVisualStyleBackColor = False
        '
        'btnRoomReserveModify
        '
        Me.btnRoomReserveModify.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnRoomReserveModify.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Normal
        Me.btnRoomReserveModify.fnHelpButton = False
        Me.btnRoomReserveModify.fnRightPadding = 0
        Me.btnRoomReserveModify.fnSoftButton = True
        Me.btnRoomReserveModify.Location = New System.Drawing.Point(464, 8)
        Me.btnRoomReserveModify.Name = "btnRoomReserveModify"
        Me.btnRoomReserveModify.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.SoftButton
        Me.btnRoomReserveModify.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnRoomReserveModify.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnRoomReserveModify.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnRoomReserveModify.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnRoomReserveModify.SetFocusMark = True
        Me.btnRoomReserveModify.SetImageXGap = 0
        Me.btnRoomReserveModify.SetImageYGap = 0
        Me.btnRoomReserveModify.SetLeftRounding = True
        Me.btnRoomReserveModify.SetOnOff = True
        Me.btnRoomReserveModify.SetRightRounding = True
        Me.btnRoomReserveModify.SetSubTextMode = False
        Me.btnRoomReserveModify.SetXGap = 0
        Me.btnRoomReserveModify.SetYGap = 0
        Me.btnRoomReserveModify.Size = New System.Drawing.Size(72, 32)
        Me.btnRoomReserveModify.TabIndex = 5
        Me.btnRoomReserveModify.Text = "예약 수정"
        Me.btnRoomReserveModify.UseVisualStyleBackColor = False
        '
        'btnRefreshRoom
        '
        Me.btnRefreshRoom.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnRefreshRoom.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.ImageOnlyButton
        Me.btnRefreshRoom.fnHelpButton = False
        Me.btnRefreshRoom.fnRightPadding = 0
        Me.btnRefreshRoom.fnSoftButton = True
        Me.btnRefreshRoom.Image = My.Resources.Resources.arrow_refresh
        Me.btnRefreshRoom.Location = New System.Drawing.Point(8, 8)
        Me.btnRefreshRoom.Name = "btnRefreshRoom"
        Me.btnRefreshRoom.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.SoftButton
        Me.btnRefreshRoom.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnRefreshRoom.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnRefreshRoom.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnRefreshRoom.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnRefreshRoom.SetFocusMark = True
        Me.btnRefreshRoom.SetImageXGap = 0
        Me.btnRefreshRoom.SetImageYGap = 0
        Me.btnRefreshRoom.SetLeftRounding = True
        Me.btnRefreshRoom.SetOnOff = True
        Me.btnRefreshRoom.SetRightRounding = True
        Me.btnRefreshRoom.SetSubTextMode = False
        Me.btnRefreshRoom.SetXGap = 0
        Me.btnRefreshRoom.SetYGap = 0
        Me.btnRefreshRoom.Size = New System.Drawing.Size(32, 32)
        Me.btnRefreshRoom.TabIndex = 0
        Me.btnRefreshRoom.Text = " "
        Me.btnRefreshRoom.UseVisualStyleBackColor = False
        '
        'tabTable
        '
        Me.tabTable.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.tabTable.Controls.Add(Me.RiverPanel1)
        Me.tabTable.Location = New System.Drawing.Point(4, 34)
        Me.tabTable.Margin = New System.Windows.Forms.Padding(0)
        Me.tabTable.Name = "tabTable"
        Me.tabTable.Padding = New System.Windows.Forms.Padding(5, 7, 7, 6)
        Me.tabTable.Size = New System.Drawing.Size(1326, 565)
        Me.tabTable.TabIndex = 0
        Me.tabTable.Text = "달력 보기"
        '
        'RiverPanel1
        '
        Me.RiverPanel1.Controls.Add(Me.UcCalendar1)
        Me.RiverPanel1.Controls.Add(Me.Splitter1)
        Me.RiverPanel1.Controls.Add(Me.lvReserveMemberCalendar)
        Me.RiverPanel1.Controls.Add(Me.pnlSearchOption)
        Me.RiverPanel1.Controls.Add(Me.Panel4)
        Me.RiverPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RiverPanel1.fnSetDiameter = 0
        Me.RiverPanel1.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.RiverPanel1.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.RiverPanel1.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.RiverPanel1.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.RiverPanel1.Location = New System.Drawing.Point(5, 7)
        Me.RiverPanel1.Name = "RiverPanel1"
        Me.RiverPanel1.Padding = New System.Windows.Forms.Padding(1)
        Me.RiverPanel1.Size = New System.Drawing.Size(1314, 552)
        Me.RiverPanel1.TabIndex = 0
        '
        'UcCalendar1
        '
        Me.UcCalendar1.BackColor = System.Drawing.Color.White
        Me.UcCalendar1.Cursor = System.Windows.Forms.Cursors.Default
        Me.UcCalendar1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UcCalendar1.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.UcCalendar1.Location = New System.Drawing.Point(1, 89)
        Me.UcCalendar1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.UcCalendar1.Name = "UcCalendar1"
        Me.UcCalendar1.Size = New System.Drawing.Size(872, 462)
        Me.UcCalendar1.TabIndex = 53
        '
        'Splitter1
        '
        Me.Splitter1.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.Splitter1.Dock = System.Windows.Forms.DockStyle.Right
        Me.Splitter1.Location = New System.Drawing.Point(873, 89)
        Me.Splitter1.Name = "Splitter1"
        Me.Splitter1.Size = New System.Drawing.Size(1, 462)
        Me.Splitter1.TabIndex = 54
        Me.Splitter1.TabStop = False
        '
        'lvReserveMemberCalendar
        '
        Me.lvReserveMemberCalendar.AllowColumnReorder = True
        Me.lvReserveMemberCalendar.AutoNoResult = False
        Me.lvReserveMemberCalendar.AutoSort = True
        Me.lvReserveMemberCalendar.AutoSortEndUpdate = True
        Me.lvReserveMemberCalendar.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lvReserveMemberCalendar.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader53, Me.ColumnHeader2, Me.ColumnHeader29, Me.ColumnHeader16, Me.chMemberNoCalendar, Me.chMemberNameCalendar, Me.chNickNameCalendar, Me.chMobile1Calendar, Me.ColumnHeader22, Me.ColumnHeader23, Me.ColumnHeader36, Me.ColumnHeader5, Me.chUserNameCalendar})
        Me.lvReserveMemberCalendar.Dock = System.Windows.Forms.DockStyle.Right
        Me.lvReserveMemberCalendar.fnSetColumnSizeSaveTF = True
        Me.lvReserveMemberCalendar.fnSetCopyTF = True
        Me.lvReserveMemberCalendar.fnSetDelTF = True
        Me.lvReserveMemberCalendar.fnUseFilterTF = False
        Me.lvReserveMemberCalendar.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lvReserveMemberCalendar.FullRowSelect = True
        Me.lvReserveMemberCalendar.GridLines = True
        Me.lvReserveMemberCalendar.HideSelection = False
        Me.lvReserveMemberCalendar.Location = New System.Drawing.Point(874, 89)
        Me.lvReserveMemberCalendar.MultiSelect = False
        Me.lvReserveMemberCalendar.Name = "lvReserveMemberCalendar"
        Me.lvReserveMemberCalendar.Size = New System.Drawing.Size(439, 462)
        Me.lvReserveMemberCalendar.TabIndex = 34
        Me.lvReserveMemberCalendar.UseCompatibleStateImageBehavior = False
        Me.lvReserveMemberCalendar.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "일자"
        Me.ColumnHeader1.Width = 50
        '
        'ColumnHeader53
        '
        Me.ColumnHeader53.Text = "요일"
        Me.ColumnHeader53.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader53.Width = 40
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "시간"
        Me.ColumnHeader2.Width = 80
        '
        'ColumnHeader29
        '
        Me.ColumnHeader29.Text = "예약유형"
        Me.ColumnHeader29.Width = 80
        '
        'ColumnHeader16
        '
        Me.ColumnHeader16.Text = "예약상태"
        Me.ColumnHeader16.Width = 80
        '
        'chMemberNoCalendar
        '
        Me.chMemberNoCalendar.Text = "회원번호"
        Me.chMemberNoCalendar.Width = 80
        '
        'chMemberNameCalendar
        '
        Me.chMemberNameCalendar.Text = "이름"
        Me.chMemberNameCalendar.Width = 80
        '
        'chNickNameCalendar
        '
        Me.chNickNameCalendar.Text = "별명"
        Me.chNickNameCalendar.Width = 100
        '
        'chMobile1Calendar
        '
        Me.chMobile1Calendar.Text = "휴대폰"
        Me.chMobile1Calendar.Width = 100
        '
        'ColumnHeader22
        '
        Me.ColumnHeader22.Text = "호실"
        Me.ColumnHeader22.Width = 100
        '
        'ColumnHeader23
        '
        Me.ColumnHeader23.Text = "상품"
        Me.ColumnHeader23.Width = 120
        '
        'ColumnHeader36
        '
        Me.ColumnHeader36.Text = "별도요청"
        Me.ColumnHeader36.Width = 200
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "메모"
        Me.ColumnHeader5.Width = 200
        '
        'chUserNameCalendar
        '
        Me.chUserNameCalendar.Text = "담당자"
        Me.chUserNameCalendar.Width = 80
        '
        'pnlSearchOption
        '
        Me.pnlSearchOption.BackgroundImage = My.Resources.Resources.tab_search
        Me.pnlSearchOption.Controls.Add(Me.chkReserveCancelCalendar)
        Me.pnlSearchOption.Controls.Add(Me.txtReserveKeywordCalendar)
        Me.pnlSearchOption.Controls.Add(Me.btnSearchKeywordCalendar)
        Me.pnlSearchOption.Controls.Add(Me.dtpReserveDate)
        Me.pnlSearchOption.Controls.Add(Me.cboReserveUserNameCalendar)
        Me.pnlSearchOption.Controls.Add(Me.cboReserveTypeCalendar)
        Me.pnlSearchOption.Controls.Add(Me.cboReserveRoomNameCalendar)
        Me.pnlSearchOption.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlSearchOption.Location = New System.Drawing.Point(1, 49)
        Me.pnlSearchOption.Name = "pnlSearchOption"
        Me.pnlSearchOption.Size = New System.Drawing.Size(1312, 40)
        Me.pnlSearchOption.TabIndex = 1
        '
        'chkReserveCancelCalendar
        '
        Me.chkReserveCancelCalendar.BackColor = System.Drawing.Color.Transparent
        Me.chkReserveCancelCalendar.Checked = True
        Me.chkReserveCancelCalendar.EventEnabled = True
        Me.chkReserveCancelCalendar.fnGetText = "취소·부도 보기"
        Me.chkReserveCancelCalendar.Location = New System.Drawing.Point(896, 9)
        Me.chkReserveCancelCalendar.Name = "chkReserveCancelCalendar"
        Me.chkReserveCancelCalendar.Size = New System.Drawing.Size(150, 23)
        Me.chkReserveCancelCalendar.TabIndex = 15
        '
        'txtReserveKeywordCalendar
        '
        Me.txtReserveKeywordCalendar.BackColor = System.Drawing.Color.White
        Me.txtReserveKeywordCalendar.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtReserveKeywordCalendar.ForeColor = System.Drawing.Color.Black
        Me.txtReserveKeywordCalendar.Location = New System.Drawing.Point(696, 8)
        Me.txtReserveKeywordCalendar.MaxLength = 40
        Me.txtReserveKeywordCalendar.Name = "txtReserveKeywordCalendar"
        Me.txtReserveKeywordCalendar.SetBackColor = System.Drawing.Color.White
        Me.txtReserveKeywordCalendar.SetBackColorChange = True
        Me.txtReserveKeywordCalendar.SetEnterToTabTF = False
        Me.txtReserveKeywordCalendar.SetForeColor = System.Drawing.Color.Black
        Me.txtReserveKeywordCalendar.SetInputAutoComma = False
        Me.txtReserveKeywordCalendar.SetInputDecimalPoint = False
        Me.txtReserveKeywordCalendar.SetInputMinus = False
        Me.txtReserveKeywordCalendar.SetInputNumber = False
        Me.txtReserveKeywordCalendar.SetInputPlus = False
        Me.txtReserveKeywordCalendar.Size = New System.Drawing.Size(120, 25)
        Me.txtReserveKeywordCalendar.TabIndex = 14
        Me.txtReserveKeywordCalendar.TextDefault = "검색어"
        '
        'btnSearchKeywordCalendar
        '
        Me.btnSearchKeywordCalendar.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnSearchKeywordCalendar.ForeColor = System.Drawing.Color.Black
        Me.btnSearchKeywordCalendar.Image = My.Resources.Resources.magnifier
        Me.btnSearchKeywordCalendar.Location = New System.Drawing.Point(824, 8)
        Me.btnSearchKeywordCalendar.Name = "btnSearchKeywordCalendar"
        Me.btnSearchKeywordCalendar.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Search
        Me.btnSearchKeywordCalendar.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnSearchKeywordCalendar.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnSearchKeywordCalendar.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnSearchKeywordCalendar.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnSearchKeywordCalendar.SetFocusMark = True
        Me.btnSearchKeywordCalendar.SetImageXGap = 0
        Me.btnSearchKeywordCalendar.SetImageYGap = 0
        Me.btnSearchKeywordCalendar.SetLeftRounding = True
        Me.btnSearchKeywordCalendar.SetOnOff = True
        Me.btnSearchKeywordCalendar.SetRightRounding = True
        Me.btnSearchKeywordCalendar.SetSubTextMode = False
        Me.btnSearchKeywordCalendar.SetXGap = 0
        Me.btnSearchKeywordCalendar.SetYGap = 0
        Me.btnSearchKeywordCalendar.Size = New System.Drawing.Size(64, 25)
        Me.btnSearchKeywordCalendar.TabIndex = 13
        Me.btnSearchKeywordCalendar.Text = "찾기"
        Me.btnSearchKeywordCalendar.UseVisualStyleBackColor = False
        '
        'dtpReserveDate
        '
        Me.dtpReserveDate.BackColor = System.Drawing.Color.White
        Me.dtpReserveDate.fnSetFastDateView = True
        Me.dtpReserveDate.fnSetViewMode = RiverControl.rcDateTermSearch.ViewMode.One_Input
        Me.dtpReserveDate.Location = New System.Drawing.Point(8, 8)
        Me.dtpReserveDate.Name = "dtpReserveDate"
        Me.dtpReserveDate.Size = New System.Drawing.Size(304, 25)
        Me.dtpReserveDate.TabIndex = 12
        '
        'cboReserveUserNameCalendar
        '
        Me.cboReserveUserNameCalendar.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboReserveUserNameCalendar.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboReserveUserNameCalendar.fnSetDefaultTextColor = True
        Me.cboReserveUserNameCalendar.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboReserveUserNameCalendar.ItemHeight = 19
        Me.cboReserveUserNameCalendar.Location = New System.Drawing.Point(440, 8)
        Me.cboReserveUserNameCalendar.Name = "cboReserveUserNameCalendar"
        Me.cboReserveUserNameCalendar.Size = New System.Drawing.Size(120, 25)
        Me.cboReserveUserNameCalendar.TabIndex = 6
        '
        'cboReserveTypeCalendar
        '
        Me.cboReserveTypeCalendar.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboReserveTypeCalendar.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboReserveTypeCalendar.fnSetDefaultTextColor = True
        Me.cboReserveTypeCalendar.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboReserveTypeCalendar.ItemHeight = 19
        Me.cboReserveTypeCalendar.Location = New System.Drawing.Point(312, 8)
        Me.cboReserveTypeCalendar.Name = "cboReserveTypeCalendar"
        Me.cboReserveTypeCalendar.Size = New System.Drawing.Size(120, 25)
        Me.cboReserveTypeCalendar.TabIndex = 5
        '
        'cboReserveRoomNameCalendar
        '
        Me.cboReserveRoomNameCalendar.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboReserveRoomNameCalendar.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboReserveRoomNameCalendar.fnSetDefaultTextColor = True
        Me.cboReserveRoomNameCalendar.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboReserveRoomNameCalendar.ItemHeight = 19
        Me.cboReserveRoomNameCalendar.Location = New System.Drawing.Point(568, 8)
        Me.cboReserveRoomNameCalendar.Name = "cboReserveRoomNameCalendar"
        Me.cboReserveRoomNameCalendar.Size = New System.Drawing.Size(120, 25)
        Me.cboReserveRoomNameCalendar.TabIndex = 1
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.DarkGray
        Me.Panel4.BackgroundImage = My.Resources.Resources.back_buttons
        Me.Panel4.Controls.Add(Me.btnCalendarPaymentServiceAdd)
        Me.Panel4.Controls.Add(Me.btnCalendarPrint2)
        Me.Panel4.Controls.Add(Me.btnCalendarCall)
        Me.Panel4.Controls.Add(Me.btnCalendarReserveStatus)
        Me.Panel4.Controls.Add(Me.btnReserveStatusCalendar)
        Me.Panel4.Controls.Add(Me.Label12)
        Me.Panel4.Controls.Add(Me.btnMemberPopupCalendar)
        Me.Panel4.Controls.Add(Me.btnCalendarPrint)
        Me.Panel4.Controls.Add(Me.btnCalendarReserveAddNew)
        Me.Panel4.Controls.Add(Me.Label6)
        Me.Panel4.Controls.Add(Me.btnCalendarSms)
        Me.Panel4.Controls.Add(Me.btnCalendarReserveAdd)
        Me.Panel4.Controls.Add(Me.btnCalendarCounselAdd)
        Me.Panel4.Controls.Add(Me.btnCalendarPaymentAdd)
        Me.Panel4.Controls.Add(Me.Label4)
        Me.Panel4.Controls.Add(Me.btnCalendarReserveRemove)
        Me.Panel4.Controls.Add(Me.btnCalendarReserveModify)
        Me.Panel4.Controls.Add(Me.btnReserveRefresh)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel4.Location = New System.Drawing.Point(1, 1)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(1312, 48)
        Me.Panel4.TabIndex = 0
        '
        'btnCalendarPaymentServiceAdd
        '
        Me.btnCalendarPaymentServiceAdd.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnCalendarPaymentServiceAdd.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.SoftButton
        Me.btnCalendarPaymentServiceAdd.fnHelpButton = False
        Me.btnCalendarPaymentServiceAdd.fnRightPadding = 0
        Me.btnCalendarPaymentServiceAdd.fnSoftButton = True
        Me.btnCalendarPaymentServiceAdd.Location = New System.Drawing.Point(720, 8)
        Me.btnCalendarPaymentServiceAdd.Name = "btnCalendarPaymentServiceAdd"
        Me.btnCalendarPaymentServiceAdd.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.SoftButton
        Me.btnCalendarPaymentServiceAdd.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnCalendarPaymentServiceAdd.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnCalendarPaymentServiceAdd.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnCalendarPaymentServiceAdd.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnCalendarPaymentServiceAdd.SetFocusMark = True
        Me.btnCalendarPaymentServiceAdd.SetImageXGap = 0
        Me.btnCalendarPaymentServiceAdd.SetImageYGap = 0
        Me.btnCalendarPaymentServiceAdd.SetLeftRounding = True
        Me.btnCalendarPaymentServiceAdd.SetOnOff = True
        Me.btnCalendarPaymentServiceAdd.SetRightRounding = True
        Me.btnCalendarPaymentServiceAdd.SetSubTextMode = False
        Me.btnCalendarPaymentServiceAdd.SetXGap = 0
        Me.btnCalendarPaymentServiceAdd.SetYGap = 0
        Me.btnCalendarPaymentServiceAdd.Size = New System.Drawing.Size(72, 32)
        Me.btnCalendarPaymentServiceAdd.TabIndex = 35
        Me.btnCalendarPaymentServiceAdd.Text = "회원권"
        Me.btnCalendarPaymentServiceAdd.UseVisualStyleBackColor = False
        '
        'btnCalendarPrint2
        '
        Me.btnCalendarPrint2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnCalendarPrint2.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.BlackSoft
        Me.btnCalendarPrint2.fnHelpButton = False
        Me.btnCalendarPrint2.fnRightPadding = 0
        Me.btnCalendarPrint2.fnSoftButton = True
        Me.btnCalendarPrint2.Location = New System.Drawing.Point(1216, 8)
        Me.btnCalendarPrint2.Name = "btnCalendarPrint2"
        Me.btnCalendarPrint2.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.SoftButton
        Me.btnCalendarPrint2.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnCalendarPrint2.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnCalendarPrint2.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnCalendarPrint2.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnCalendarPrint2.SetFocusMark = True
        Me.btnCalendarPrint2.SetImageXGap = 0
        Me.btnCalendarPrint2.SetImageYGap = 0
        Me.btnCalendarPrint2.SetLeftRounding = True
        Me.btnCalendarPrint2.SetOnOff = True
        Me.btnCalendarPrint2.SetRightRounding = True
        Me.btnCalendarPrint2.SetSubTextMode = False
        Me.btnCalendarPrint2.SetXGap = 0
        Me.btnCalendarPrint2.SetYGap = 0
        Me.btnCalendarPrint2.Size = New System.Drawing.Size(72, 32)
        Me.btnCalendarPrint2.TabIndex = 33
        Me.btnCalendarPrint2.Text = "달력출력"
        Me.btnCalendarPrint2.UseVisualStyleBackColor = False
        '
        'btnCalendarCall
        '
        Me.btnCalendarCall.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnCalendarCall.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.BlackSoft
        Me.btnCalendarCall.fnHelpButton = False
        Me.btnCalendarCall.fnRightPadding = 0
        Me.btnCalendarCall.fnSoftButton = True
        Me.btnCalendarCall.Location = New System.Drawing.Point(976, 8)
        Me.btnCalendarCall.Name = "btnCalendarCall"
        Me.btnCalendarCall.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.SoftButton
        Me.btnCalendarCall.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnCalendarCall.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnCalendarCall.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnCalendarCall.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnCalendarCall.SetFocusMark = True
        Me.btnCalendarCall.SetImageXGap = 0
        Me.btnCalendarCall.SetImageYGap = 0
        Me.btnCalendarCall.SetLeftRounding = True
        Me.btnCalendarCall.SetOnOff = True
        Me.btnCalendarCall.SetRightRounding = True
        Me.btnCalendarCall.SetSubTextMode = False
        Me.btnCalendarCall.SetXGap = 0
        Me.btnCalendarCall.SetYGap = 0
        Me.btnCalendarCall.Size = New System.Drawing.Size(72, 32)
        Me.btnCalendarCall.TabIndex = 32
        Me.btnCalendarCall.Text = "전화걸기"
        Me.btnCalendarCall.UseVisualStyleBackColor = False
        '
        'btnCalendarReserveStatus
        '
        Me.btnCalendarReserveStatus.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnCalendarReserveStatus.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Normal
        Me.btnCalendarReserveStatus.fnHelpButton = False
        Me.btnCalendarReserveStatus.fnRightPadding = 0
        Me.btnCalendarReserveStatus.fnSoftButton = True
        Me.btnCalendarReserveStatus.Location = New System.Drawing.Point(544, 8)
        Me.btnCalendarReserveStatus.Name = "btnCalendarReserveStatus"
        Me.btnCalendarReserveStatus.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.SoftButton
        Me.btnCalendarReserveStatus.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnCalendarReserveStatus.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnCalendarReserveStatus.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnCalendarReserveStatus.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnCalendarReserveStatus.SetFocusMark = True
        Me.btnCalendarReserveStatus.SetImageXGap = 0
        Me.btnCalendarReserveStatus.SetImageYGap = 0
        Me.btnCalendarReserveStatus.SetLeftRounding = True
        Me.btnCalendarReserveStatus.SetOnOff = True
        Me.btnCalendarReserveStatus.SetRightRounding = True
        Me.btnCalendarReserveStatus.SetSubTextMode = False
        Me.btnCalendarReserveStatus.SetXGap = 0
        Me.btnCalendarReserveStatus.SetYGap = 0
        Me.btnCalendarReserveStatus.Size = New System.Drawing.Size(72, 32)
        Me.btnCalendarReserveStatus.TabIndex = 31
        Me.btnCalendarReserveStatus.Text = "상태 변경"
        Me.btnCalendarReserveStatus.UseVisualStyleBackColor = False
        '
        'btnReserveStatusCalendar
        '
        Me.btnReserveStatusCalendar.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnReserveStatusCalendar.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.ImageOnlyButton
        Me.btnReserveStatusCalendar.fnHelpButton = False
        Me.btnReserveStatusCalendar.fnRightPadding = 0
        Me.btnReserveStatusCalendar.fnSoftButton = True
        Me.btnReserveStatusCalendar.Image = My.Resources.Resources.chart_pie
        Me.btnReserveStatusCalendar.Location = New System.Drawing.Point(144, 8)
        Me.btnReserveStatusCalendar.Name = "btnReserveStatusCalendar"
        Me.btnReserveStatusCalendar.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.SoftButton
        Me.btnReserveStatusCalendar.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnReserveStatusCalendar.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnReserveStatusCalendar.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnReserveStatusCalendar.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnReserveStatusCalendar.SetFocusMark = True
        Me.btnReserveStatusCalendar.SetImageXGap = 0
        Me.btnReserveStatusCalendar.SetImageYGap = 0
        Me.btnReserveStatusCalendar.SetLeftRounding = True
        Me.btnReserveStatusCalendar.SetOnOff = True
        Me.btnReserveStatusCalendar.SetRightRounding = True
        Me.btnReserveStatusCalendar.SetSubTextMode = False
        Me.btnReserveStatusCalendar.SetXGap = 0
        Me.btnReserveStatusCalendar.SetYGap = 0
        Me.btnReserveStatusCalendar.Size = New System.Drawing.Size(88, 32)
        Me.btnReserveStatusCalendar.TabIndex = 26
        Me.btnReserveStatusCalendar.Text = "예약현황"
        Me.btnReserveStatusCalendar.UseVisualStyleBackColor = False
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label12.Image = CType(resources.GetObject("Label12.Image"), System.Drawing.Image)
        Me.Label12.Location = New System.Drawing.Point(240, 8)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(8, 32)
        Me.Label12.TabIndex = 2
        '
        'btnMemberPopupCalendar
        '
        Me.btnMemberPopupCalendar.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnMemberPopupCalendar.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.ImageOnlyButton
        Me.btnMemberPopupCalendar.fnHelpButton = False
        Me.btnMemberPopupCalendar.fnRightPadding = 0
        Me.btnMemberPopupCalendar.fnSoftButton = True
        Me.btnMemberPopupCalendar.Image = My.Resources.Resources.application_double
        Me.btnMemberPopupCalendar.Location = New System.Drawing.Point(48, 8)
        Me.btnMemberPopupCalendar.Name = "btnMemberPopupCalendar"
        Me.btnMemberPopupCalendar.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.SoftButton
        Me.btnMemberPopupCalendar.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMemberPopupCalendar.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMemberPopupCalendar.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMemberPopupCalendar.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMemberPopupCalendar.SetFocusMark = True
        Me.btnMemberPopupCalendar.SetImageXGap = 0
        Me.btnMemberPopupCalendar.SetImageYGap = 0
        Me.btnMemberPopupCalendar.SetLeftRounding = True
        Me.btnMemberPopupCalendar.SetOnOff = True
        Me.btnMemberPopupCalendar.SetRightRounding = True
        Me.btnMemberPopupCalendar.SetSubTextMode = False
        Me.btnMemberPopupCalendar.SetXGap = 0
        Me.btnMemberPopupCalendar.SetYGap = 0
        Me.btnMemberPopupCalendar.Size = New System.Drawing.Size(88, 32)
        Me.btnMemberPopupCalendar.TabIndex = 1
        Me.btnMemberPopupCalendar.Text = "회원정보"
        Me.btnMemberPopupCalendar.UseVisualStyleBackColor = False
        '
        'btnCalendarPrint
        '
        Me.btnCalendarPrint.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnCalendarPrint.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.BlackSoft
        Me.btnCalendarPrint.fnHelpButton = False
        Me.btnCalendarPrint.fnRightPadding = 0
        Me.btnCalendarPrint.fnSoftButton = True
        Me.btnCalendarPrint.Location = New System.Drawing.Point(1136, 8)
        Me.btnCalendarPrint.Name = "btnCalendarPrint"
        Me.btnCalendarPrint.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.SoftButton
        Me.btnCalendarPrint.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnCalendarPrint.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnCalendarPrint.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnCalendarPrint.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnCalendarPrint.SetFocusMark = True
        Me.btnCalendarPrint.SetImageXGap = 0
        Me.btnCalendarPrint.SetImageYGap = 0
        Me.btnCalendarPrint.SetLeftRounding = True
        Me.btnCalendarPrint.SetOnOff = True
        Me.btnCalendarPrint.SetRightRounding = True
        Me.btnCalendarPrint.SetSubTextMode = False
        Me.btnCalendarPrint.SetXGap = 0
        Me.btnCalendarPrint.SetYGap = 0
        Me.btnCalendarPrint.Size = New System.Drawing.Size(72, 32)
        Me.btnCalendarPrint.TabIndex = 13
        Me.btnCalendarPrint.Text = "출력"
        Me.btnCalendarPrint.UseVisualStyleBackColor = False
        '
        'btnCalendarReserveAddNew
        '
        Me.btnCalendarReserveAddNew.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnCalendarReserveAddNew.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Normal
        Me.btnCalendarReserveAddNew.fnHelpButton = False
        Me.btnCalendarReserveAddNew.fnRightPadding = 0
        Me.btnCalendarReserveAddNew.fnSoftButton = True
        Me.btnCalendarReserveAddNew.Location = New System.Drawing.Point(360, 8)
        Me.btnCalendarReserveAddNew.Name = "btnCalendarReserveAddNew"
        Me.btnCalendarReserveAddNew.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.SoftButton
        Me.btnCalendarReserveAddNew.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnCalendarReserveAddNew.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnCalendarReserveAddNew.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnCalendarReserveAddNew.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnCalendarReserveAddNew.SetFocusMark = True
        Me.btnCalendarReserveAddNew.SetImageXGap = 0
        Me.btnCalendarReserveAddNew.SetImageYGap = 0
        Me.btnCalendarReserveAddNew.SetLeftRounding = True
        Me.btnCalendarReserveAddNew.SetOnOff = True
        Me.btnCalendarReserveAddNew.SetRightRounding = True
        Me.btnCalendarReserveAddNew.SetSubTextMode = False
        Me.btnCalendarReserveAddNew.SetXGap = 0
        Me.btnCalendarReserveAddNew.SetYGap = 0
        Me.btnCalendarReserveAddNew.Size = New System.Drawing.Size(96, 32)
        Me.btnCalendarReserveAddNew.TabIndex = 4
        Me.btnCalendarReserveAddNew.Text = "신규회원 예약"
        Me.btnCalendarReserveAddNew.UseVisualStyleBackColor = False
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label6.Image = CType(resources.GetObject("Label6.Image"), System.Drawing.Image)
        Me.Label6.Location = New System.Drawing.Point(960, 8)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(8, 32)
        Me.Label6.TabIndex = 11
        '
        'btnCalendarSms
        '
        Me.btnCalendarSms.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnCalendarSms.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.BlackSoft
        Me.btnCalendarSms.fnHelpButton = False
        Me.btnCalendarSms.fnRightPadding = 0
        Me.btnCalendarSms.fnSoftButton = True
        Me.btnCalendarSms.Location = New System.Drawing.Point(1056, 8)
        Me.btnCalendarSms.Name = "btnCalendarSms"
        Me.btnCalendarSms.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.SoftButton
        Me.btnCalendarSms.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnCalendarSms.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnCalendarSms.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnCalendarSms.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnCalendarSms.SetFocusMark = True
        Me.btnCalendarSms.SetImageXGap = 0
        Me.btnCalendarSms.SetImageYGap = 0
        Me.btnCalendarSms.SetLeftRounding = True
        Me.btnCalendarSms.SetOnOff = True
        Me.btnCalendarSms.SetRightRounding = True
        Me.btnCalendarSms.SetSubTextMode = False
        Me.btnCalendarSms.SetXGap = 0
        Me.btnCalendarSms.SetYGap = 0
        Me.btnCalendarSms.Size = New System.Drawing.Size(72, 32)
        Me.btnCalendarSms.TabIndex = 12
        Me.btnCalendarSms.Text = "메시지"
        Me.btnCalendarSms.UseVisualStyleBackColor = False
        '
        'btnCalendarReserveAdd
        '
        Me.btnCalendarReserveAdd.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnCalendarReserveAdd.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Normal
        Me.btnCalendarReserveAdd.fnHelpButton = False
        Me.btnCalendarReserveAdd.fnRightPadding = 0
        Me.btnCalendarReserveAdd.fnSoftButton = True
        Me.btnCalendarReserveAdd.Location = New System.Drawing.Point(256, 8)
        Me.btnCalendarReserveAdd.Name = "btnCalendarReserveAdd"
        Me.btnCalendarReserveAdd.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.SoftButton
        Me.btnCalendarReserveAdd.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnCalendarReserveAdd.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnCalendarReserveAdd.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnCalendarReserveAdd.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnCalendarReserveAdd.SetFocusMark = True
        Me.btnCalendarReserveAdd.SetImageXGap = 0
        Me.btnCalendarReserveAdd.SetImageYGap = 0
        Me.btnCalendarReserveAdd.SetLeftRounding = True
        Me.btnCalendarReserveAdd.SetOnOff = True
        Me.btnCalendarReserveAdd.SetRightRounding = True
        Me.btnCalendarReserveAdd.SetSubTextMode = False
        Me.btnCalendarReserveAdd.SetXGap = 0
        Me.btnCalendarReserveAdd.SetYGap = 0
        Me.btnCalendarReserveAdd.Size = New System.Drawing.Size(96, 32)
        Me.btnCalendarReserveAdd.TabIndex = 3
        Me.btnCalendarReserveAdd.Text = "기존회원 예약"
        Me.btnCalendarReserveAdd.UseVisualStyleBackColor = False
        '
        'btnCalendarCounselAdd
        '
        Me.btnCalendarCounselAdd.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnCalendarCounselAdd.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.SoftButton
        Me.btnCalendarCounselAdd.fnHelpButton = False
        Me.btnCalendarCounselAdd.fnRightPadding = 8
        Me.btnCalendarCounselAdd.fnSoftButton = True
        Me.btnCalendarCounselAdd.Location = New System.Drawing.Point(880, 8)
        Me.btnCalendarCounselAdd.Name = "btnCalendarCounselAdd"
        Me.btnCalendarCounselAdd.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.SoftButton
        Me.btnCalendarCounselAdd.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnCalendarCounselAdd.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnCalendarCounselAdd.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnCalendarCounselAdd.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnCalendarCounselAdd.SetFocusMark = True
        Me.btnCalendarCounselAdd.SetImageXGap = 0
        Me.btnCalendarCounselAdd.SetImageYGap = 0
        Me.btnCalendarCounselAdd.SetLeftRounding = True
        Me.btnCalendarCounselAdd.SetOnOff = True
        Me.btnCalendarCounselAdd.SetRightRounding = True
        Me.btnCalendarCounselAdd.SetSubTextMode = False
        Me.btnCalendarCounselAdd.SetXGap = 0
        Me.btnCalendarCounselAdd.SetYGap = 0
        Me.btnCalendarCounselAdd.Size = New System.Drawing.Size(80, 32)
        Me.btnCalendarCounselAdd.TabIndex = 10
        Me.btnCalendarCounselAdd.Text = "상담"
        Me.btnCalendarCounselAdd.UseVisualStyleBackColor = False
        '
        'btnCalendarPaymentAdd
        '
        Me.btnCalendarPaymentAdd.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnCalendarPaymentAdd.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.SoftButton
        Me.btnCalendarPaymentAdd.fnHelpButton = False
        Me.btnCalendarPaymentAdd.fnRightPadding = 0
        Me.btnCalendarPaymentAdd.fnSoftButton = True
        Me.btnCalendarPaymentAdd.Location = New System.Drawing.Point(800, 8)
        Me.btnCalendarPaymentAdd.Name = "btnCalendarPaymentAdd"
        Me.btnCalendarPaymentAdd.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.SoftButton
        Me.btnCalendarPaymentAdd.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
    End Sub

End Class
