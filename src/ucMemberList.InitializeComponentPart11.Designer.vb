Partial Class ucMemberList
    Inherits uc00UserControl

    '참고: 다음 프로시저는 Windows Form 디자이너에 필요합니다.
    '수정하려면 Windows Form 디자이너를 사용하십시오.  
    '코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart11()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucMemberList))
        Me.lvMemberListEvent.AutoSortEndUpdate = True
        Me.lvMemberListEvent.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lvMemberListEvent.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.chMemberNoEvent, Me.chMemberNameEvent, Me.chCallNameEvent, Me.chNickNameEvent, Me.chMemberGroupEvent, Me.chGenderEvent, Me.chAgeRangeEvent, Me.chAgeEvent, Me.chMobile1Event, Me.ColumnHeader25, Me.ColumnHeader26, Me.ColumnHeader126, Me.ColumnHeader77, Me.chMemberMemoEvent})
        Me.lvMemberListEvent.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lvMemberListEvent.fnSetColumnSizeSaveTF = True
        Me.lvMemberListEvent.fnSetCopyTF = True
        Me.lvMemberListEvent.fnSetDelTF = True
        Me.lvMemberListEvent.fnUseFilterTF = False
        Me.lvMemberListEvent.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lvMemberListEvent.FullRowSelect = True
        Me.lvMemberListEvent.GridLines = True
        Me.lvMemberListEvent.HideSelection = False
        Me.lvMemberListEvent.Location = New System.Drawing.Point(1, 89)
        Me.lvMemberListEvent.MultiSelect = False
        Me.lvMemberListEvent.Name = "lvMemberListEvent"
        Me.lvMemberListEvent.Size = New System.Drawing.Size(1498, 439)
        Me.lvMemberListEvent.TabIndex = 4
        Me.lvMemberListEvent.UseCompatibleStateImageBehavior = False
        Me.lvMemberListEvent.View = System.Windows.Forms.View.Details
        '
        'chMemberNoEvent
        '
        Me.chMemberNoEvent.Text = "회원번호"
        Me.chMemberNoEvent.Width = 100
        '
        'chMemberNameEvent
        '
        Me.chMemberNameEvent.Text = "이름"
        Me.chMemberNameEvent.Width = 80
        '
        'chCallNameEvent
        '
        Me.chCallNameEvent.Text = "호칭"
        '
        'chNickNameEvent
        '
        Me.chNickNameEvent.Text = "별명"
        Me.chNickNameEvent.Width = 80
        '
        'chMemberGroupEvent
        '
        Me.chMemberGroupEvent.Text = "그룹"
        Me.chMemberGroupEvent.Width = 80
        '
        'chGenderEvent
        '
        Me.chGenderEvent.Text = "성별"
        Me.chGenderEvent.Width = 50
        '
        'chAgeRangeEvent
        '
        Me.chAgeRangeEvent.Text = "연령"
        Me.chAgeRangeEvent.Width = 50
        '
        'chAgeEvent
        '
        Me.chAgeEvent.Text = "나이"
        '
        'chMobile1Event
        '
        Me.chMobile1Event.Text = "휴대폰"
        Me.chMobile1Event.Width = 100
        '
        'ColumnHeader25
        '
        Me.ColumnHeader25.Text = "구분"
        Me.ColumnHeader25.Width = 80
        '
        'ColumnHeader26
        '
        Me.ColumnHeader26.Text = "기념일자"
        Me.ColumnHeader26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader26.Width = 100
        '
        'ColumnHeader126
        '
        Me.ColumnHeader126.Text = "음양"
        Me.ColumnHeader126.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ColumnHeader77
        '
        Me.ColumnHeader77.Text = "양력일자"
        Me.ColumnHeader77.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader77.Width = 100
        '
        'chMemberMemoEvent
        '
        Me.chMemberMemoEvent.Text = "회원 메모"
        Me.chMemberMemoEvent.Width = 300
        '
        'statusEvent
        '
        Me.statusEvent.BackColor = System.Drawing.Color.Transparent
        Me.statusEvent.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.statusEvent.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.statusEvent.Location = New System.Drawing.Point(1, 528)
        Me.statusEvent.Name = "statusEvent"
        Me.statusEvent.Size = New System.Drawing.Size(1498, 23)
        Me.statusEvent.TabIndex = 49
        '
        'Panel4
        '
        Me.Panel4.BackgroundImage = My.Resources.Resources.tab_search
        Me.Panel4.Controls.Add(Me.cboMemberTagEvent)
        Me.Panel4.Controls.Add(Me.cboMemberStatusEvent)
        Me.Panel4.Controls.Add(Me.cboEventMonth)
        Me.Panel4.Controls.Add(Me.btnSearchKeywordEvent)
        Me.Panel4.Controls.Add(Me.txtSearchKeywordEvent)
        Me.Panel4.Controls.Add(Me.cboUserNameEvent)
        Me.Panel4.Controls.Add(Me.cboMemberGroupEvent)
        Me.Panel4.Controls.Add(Me.cboEventDay)
        Me.Panel4.Controls.Add(Me.cboEventDiv)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel4.Location = New System.Drawing.Point(1, 49)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(1498, 40)
        Me.Panel4.TabIndex = 3
        '
        'cboMemberTagEvent
        '
        Me.cboMemberTagEvent.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboMemberTagEvent.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMemberTagEvent.fnSetDefaultTextColor = True
        Me.cboMemberTagEvent.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboMemberTagEvent.ItemHeight = 19
        Me.cboMemberTagEvent.Location = New System.Drawing.Point(600, 8)
        Me.cboMemberTagEvent.Name = "cboMemberTagEvent"
        Me.cboMemberTagEvent.Size = New System.Drawing.Size(120, 25)
        Me.cboMemberTagEvent.TabIndex = 5
        '
        'cboMemberStatusEvent
        '
        Me.cboMemberStatusEvent.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboMemberStatusEvent.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMemberStatusEvent.fnSetDefaultTextColor = True
        Me.cboMemberStatusEvent.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboMemberStatusEvent.ItemHeight = 19
        Me.cboMemberStatusEvent.Location = New System.Drawing.Point(344, 8)
        Me.cboMemberStatusEvent.Name = "cboMemberStatusEvent"
        Me.cboMemberStatusEvent.Size = New System.Drawing.Size(120, 25)
        Me.cboMemberStatusEvent.TabIndex = 3
        '
        'cboEventMonth
        '
        Me.cboEventMonth.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboEventMonth.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboEventMonth.fnSetDefaultTextColor = True
        Me.cboEventMonth.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboEventMonth.ItemHeight = 19
        Me.cboEventMonth.Location = New System.Drawing.Point(8, 8)
        Me.cboEventMonth.Name = "cboEventMonth"
        Me.cboEventMonth.Size = New System.Drawing.Size(96, 25)
        Me.cboEventMonth.TabIndex = 0
        '
        'btnSearchKeywordEvent
        '
        Me.btnSearchKeywordEvent.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnSearchKeywordEvent.ForeColor = System.Drawing.Color.Black
        Me.btnSearchKeywordEvent.Image = My.Resources.Resources.magnifier
        Me.btnSearchKeywordEvent.Location = New System.Drawing.Point(984, 8)
        Me.btnSearchKeywordEvent.Name = "btnSearchKeywordEvent"
        Me.btnSearchKeywordEvent.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Default_Icon
        Me.btnSearchKeywordEvent.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnSearchKeywordEvent.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnSearchKeywordEvent.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnSearchKeywordEvent.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnSearchKeywordEvent.SetFocusMark = True
        Me.btnSearchKeywordEvent.SetImageXGap = 0
        Me.btnSearchKeywordEvent.SetImageYGap = 0
        Me.btnSearchKeywordEvent.SetLeftRounding = True
        Me.btnSearchKeywordEvent.SetOnOff = True
        Me.btnSearchKeywordEvent.SetRightRounding = True
        Me.btnSearchKeywordEvent.SetSubTextMode = False
        Me.btnSearchKeywordEvent.SetXGap = 0
        Me.btnSearchKeywordEvent.SetYGap = 0
        Me.btnSearchKeywordEvent.Size = New System.Drawing.Size(64, 25)
        Me.btnSearchKeywordEvent.TabIndex = 8
        Me.btnSearchKeywordEvent.Text = "찾기"
        Me.btnSearchKeywordEvent.UseVisualStyleBackColor = False
        '
        'txtSearchKeywordEvent
        '
        Me.txtSearchKeywordEvent.BackColor = System.Drawing.Color.White
        Me.txtSearchKeywordEvent.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtSearchKeywordEvent.ForeColor = System.Drawing.Color.Black
        Me.txtSearchKeywordEvent.Location = New System.Drawing.Point(856, 8)
        Me.txtSearchKeywordEvent.MaxLength = 40
        Me.txtSearchKeywordEvent.Name = "txtSearchKeywordEvent"
        Me.txtSearchKeywordEvent.SetBackColor = System.Drawing.Color.White
        Me.txtSearchKeywordEvent.SetBackColorChange = True
        Me.txtSearchKeywordEvent.SetEnterToTabTF = False
        Me.txtSearchKeywordEvent.SetForeColor = System.Drawing.Color.Black
        Me.txtSearchKeywordEvent.SetInputAutoComma = False
        Me.txtSearchKeywordEvent.SetInputDecimalPoint = False
        Me.txtSearchKeywordEvent.SetInputMinus = False
        Me.txtSearchKeywordEvent.SetInputNumber = False
        Me.txtSearchKeywordEvent.SetInputPlus = False
        Me.txtSearchKeywordEvent.Size = New System.Drawing.Size(120, 25)
        Me.txtSearchKeywordEvent.TabIndex = 7
        Me.txtSearchKeywordEvent.TextDefault = "검색어"
        '
        'cboUserNameEvent
        '
        Me.cboUserNameEvent.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboUserNameEvent.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboUserNameEvent.fnSetDefaultTextColor = True
        Me.cboUserNameEvent.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboUserNameEvent.ItemHeight = 19
        Me.cboUserNameEvent.Location = New System.Drawing.Point(728, 8)
        Me.cboUserNameEvent.Name = "cboUserNameEvent"
        Me.cboUserNameEvent.Size = New System.Drawing.Size(120, 25)
        Me.cboUserNameEvent.TabIndex = 6
        '
        'cboMemberGroupEvent
        '
        Me.cboMemberGroupEvent.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboMemberGroupEvent.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMemberGroupEvent.fnSetDefaultTextColor = True
        Me.cboMemberGroupEvent.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboMemberGroupEvent.ItemHeight = 19
        Me.cboMemberGroupEvent.Location = New System.Drawing.Point(472, 8)
        Me.cboMemberGroupEvent.Name = "cboMemberGroupEvent"
        Me.cboMemberGroupEvent.Size = New System.Drawing.Size(120, 25)
        Me.cboMemberGroupEvent.TabIndex = 4
        '
        'cboEventDay
        '
        Me.cboEventDay.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboEventDay.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboEventDay.fnSetDefaultTextColor = True
        Me.cboEventDay.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboEventDay.ItemHeight = 19
        Me.cboEventDay.Location = New System.Drawing.Point(112, 8)
        Me.cboEventDay.Name = "cboEventDay"
        Me.cboEventDay.Size = New System.Drawing.Size(96, 25)
        Me.cboEventDay.TabIndex = 1
        '
        'cboEventDiv
        '
        Me.cboEventDiv.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboEventDiv.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboEventDiv.fnSetDefaultTextColor = True
        Me.cboEventDiv.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboEventDiv.ItemHeight = 19
        Me.cboEventDiv.Location = New System.Drawing.Point(216, 8)
        Me.cboEventDiv.Name = "cboEventDiv"
        Me.cboEventDiv.Size = New System.Drawing.Size(120, 25)
        Me.cboEventDiv.TabIndex = 2
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.DarkGray
        Me.Panel5.BackgroundImage = My.Resources.Resources.back_buttons
        Me.Panel5.Controls.Add(Me.btnCouponSmsSend)
        Me.Panel5.Controls.Add(Me.Label20)
        Me.Panel5.Controls.Add(Me.btnEventMemberModify)
        Me.Panel5.Controls.Add(Me.btnEventMemberPopup)
        Me.Panel5.Controls.Add(Me.btnEventPrint)
        Me.Panel5.Controls.Add(Me.btnEventSms)
        Me.Panel5.Controls.Add(Me.btnEventRefresh)
        Me.Panel5.Controls.Add(Me.Label2)
        Me.Panel5.Controls.Add(Me.btnEventExcel)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel5.Location = New System.Drawing.Point(1, 1)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(1498, 48)
        Me.Panel5.TabIndex = 0
        '
        'btnCouponSmsSend
        '
        Me.btnCouponSmsSend.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnCouponSmsSend.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Default_Text
        Me.btnCouponSmsSend.fnHelpButton = False
        Me.btnCouponSmsSend.fnRightPadding = 0
        Me.btnCouponSmsSend.fnSoftButton = True
        Me.btnCouponSmsSend.Location = New System.Drawing.Point(336, 8)
        Me.btnCouponSmsSend.Name = "btnCouponSmsSend"
        Me.btnCouponSmsSend.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Default_Text
        Me.btnCouponSmsSend.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnCouponSmsSend.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnCouponSmsSend.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnCouponSmsSend.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnCouponSmsSend.SetFocusMark = True
        Me.btnCouponSmsSend.SetImageXGap = 0
        Me.btnCouponSmsSend.SetImageYGap = 0
        Me.btnCouponSmsSend.SetLeftRounding = True
        Me.btnCouponSmsSend.SetOnOff = True
        Me.btnCouponSmsSend.SetRightRounding = True
        Me.btnCouponSmsSend.SetSubTextMode = False
        Me.btnCouponSmsSend.SetXGap = 0
        Me.btnCouponSmsSend.SetYGap = 0
        Me.btnCouponSmsSend.Size = New System.Drawing.Size(72, 32)
        Me.btnCouponSmsSend.TabIndex = 17
        Me.btnCouponSmsSend.Text = "할인쿠폰"
        Me.btnCouponSmsSend.UseVisualStyleBackColor = False
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label20.Image = CType(resources.GetObject("Label20.Image"), System.Drawing.Image)
        Me.Label20.Location = New System.Drawing.Point(144, 8)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(8, 32)
        Me.Label20.TabIndex = 2
        '
        'btnEventMemberModify
        '
        Me.btnEventMemberModify.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnEventMemberModify.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Default_Icon
        Me.btnEventMemberModify.fnHelpButton = False
        Me.btnEventMemberModify.fnRightPadding = 0
        Me.btnEventMemberModify.fnSoftButton = True
        Me.btnEventMemberModify.Location = New System.Drawing.Point(160, 8)
        Me.btnEventMemberModify.Name = "btnEventMemberModify"
        Me.btnEventMemberModify.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Default_Text
        Me.btnEventMemberModify.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnEventMemberModify.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnEventMemberModify.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnEventMemberModify.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnEventMemberModify.SetFocusMark = True
        Me.btnEventMemberModify.SetImageXGap = 0
        Me.btnEventMemberModify.SetImageYGap = 0
        Me.btnEventMemberModify.SetLeftRounding = True
        Me.btnEventMemberModify.SetOnOff = True
        Me.btnEventMemberModify.SetRightRounding = True
        Me.btnEventMemberModify.SetSubTextMode = False
        Me.btnEventMemberModify.SetXGap = 0
        Me.btnEventMemberModify.SetYGap = 0
        Me.btnEventMemberModify.Size = New System.Drawing.Size(72, 32)
        Me.btnEventMemberModify.TabIndex = 3
        Me.btnEventMemberModify.Text = "정보 수정"
        Me.btnEventMemberModify.UseVisualStyleBackColor = False
        '
        'btnEventMemberPopup
        '
        Me.btnEventMemberPopup.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnEventMemberPopup.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Green_Wide_Icon
        Me.btnEventMemberPopup.fnHelpButton = False
        Me.btnEventMemberPopup.fnRightPadding = 0
        Me.btnEventMemberPopup.fnSoftButton = True
        Me.btnEventMemberPopup.Image = My.Resources.Resources.application_double
        Me.btnEventMemberPopup.Location = New System.Drawing.Point(48, 8)
        Me.btnEventMemberPopup.Name = "btnEventMemberPopup"
        Me.btnEventMemberPopup.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Default_Text
        Me.btnEventMemberPopup.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnEventMemberPopup.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnEventMemberPopup.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnEventMemberPopup.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnEventMemberPopup.SetFocusMark = True
        Me.btnEventMemberPopup.SetImageXGap = 0
        Me.btnEventMemberPopup.SetImageYGap = 0
        Me.btnEventMemberPopup.SetLeftRounding = True
        Me.btnEventMemberPopup.SetOnOff = True
        Me.btnEventMemberPopup.SetRightRounding = True
        Me.btnEventMemberPopup.SetSubTextMode = False
        Me.btnEventMemberPopup.SetXGap = 0
        Me.btnEventMemberPopup.SetYGap = 0
        Me.btnEventMemberPopup.Size = New System.Drawing.Size(88, 32)
        Me.btnEventMemberPopup.TabIndex = 1
        Me.btnEventMemberPopup.Text = "회원정보"
        Me.btnEventMemberPopup.UseVisualStyleBackColor = False
        '
        'btnEventPrint
        '
        Me.btnEventPrint.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnEventPrint.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Default_Text
        Me.btnEventPrint.fnHelpButton = False
        Me.btnEventPrint.fnRightPadding = 0
        Me.btnEventPrint.fnSoftButton = True
        Me.btnEventPrint.Location = New System.Drawing.Point(496, 8)
        Me.btnEventPrint.Name = "btnEventPrint"
        Me.btnEventPrint.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Default_Text
        Me.btnEventPrint.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnEventPrint.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnEventPrint.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnEventPrint.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnEventPrint.SetFocusMark = True
        Me.btnEventPrint.SetImageXGap = 0
        Me.btnEventPrint.SetImageYGap = 0
        Me.btnEventPrint.SetLeftRounding = True
        Me.btnEventPrint.SetOnOff = True
        Me.btnEventPrint.SetRightRounding = True
        Me.btnEventPrint.SetSubTextMode = False
        Me.btnEventPrint.SetXGap = 0
        Me.btnEventPrint.SetYGap = 0
        Me.btnEventPrint.Size = New System.Drawing.Size(72, 32)
        Me.btnEventPrint.TabIndex = 7
        Me.btnEventPrint.Text = "출력"
        Me.btnEventPrint.UseVisualStyleBackColor = False
        '
        'btnEventSms
        '
        Me.btnEventSms.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnEventSms.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Default_Text
        Me.btnEventSms.fnHelpButton = False
        Me.btnEventSms.fnRightPadding = 0
        Me.btnEventSms.fnSoftButton = True
        Me.btnEventSms.Location = New System.Drawing.Point(256, 8)
        Me.btnEventSms.Name = "btnEventSms"
        Me.btnEventSms.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Default_Text
        Me.btnEventSms.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnEventSms.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnEventSms.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnEventSms.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnEventSms.SetFocusMark = True
        Me.btnEventSms.SetImageXGap = 0
        Me.btnEventSms.SetImageYGap = 0
        Me.btnEventSms.SetLeftRounding = True
        Me.btnEventSms.SetOnOff = True
        Me.btnEventSms.SetRightRounding = True
        Me.btnEventSms.SetSubTextMode = False
        Me.btnEventSms.SetXGap = 0
        Me.btnEventSms.SetYGap = 0
        Me.btnEventSms.Size = New System.Drawing.Size(72, 32)
        Me.btnEventSms.TabIndex = 5
        Me.btnEventSms.Text = "메시지"
        Me.btnEventSms.UseVisualStyleBackColor = False
        '
        'btnEventRefresh
        '
        Me.btnEventRefresh.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnEventRefresh.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Green_Wide_Icon
        Me.btnEventRefresh.fnHelpButton = False
        Me.btnEventRefresh.fnRightPadding = 0
        Me.btnEventRefresh.fnSoftButton = True
        Me.btnEventRefresh.Image = My.Resources.Resources.arrow_refresh
        Me.btnEventRefresh.Location = New System.Drawing.Point(8, 8)
        Me.btnEventRefresh.Name = "btnEventRefresh"
        Me.btnEventRefresh.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Default_Text
        Me.btnEventRefresh.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnEventRefresh.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnEventRefresh.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnEventRefresh.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnEventRefresh.SetFocusMark = True
        Me.btnEventRefresh.SetImageXGap = 0
        Me.btnEventRefresh.SetImageYGap = 0
        Me.btnEventRefresh.SetLeftRounding = True
        Me.btnEventRefresh.SetOnOff = True
        Me.btnEventRefresh.SetRightRounding = True
        Me.btnEventRefresh.SetSubTextMode = False
        Me.btnEventRefresh.SetXGap = 0
        Me.btnEventRefresh.SetYGap = 0
        Me.btnEventRefresh.Size = New System.Drawing.Size(32, 32)
        Me.btnEventRefresh.TabIndex = 0
        Me.btnEventRefresh.Text = " "
        Me.btnEventRefresh.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.Image = CType(resources.GetObject("Label2.Image"), System.Drawing.Image)
        Me.Label2.Location = New System.Drawing.Point(240, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(8, 32)
        Me.Label2.TabIndex = 4
        '
        'btnEventExcel
        '
        Me.btnEventExcel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnEventExcel.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Default_Text
        Me.btnEventExcel.fnHelpButton = False
        Me.btnEventExcel.fnRightPadding = 0
        Me.btnEventExcel.fnSoftButton = True
        Me.btnEventExcel.Location = New System.Drawing.Point(416, 8)
        Me.btnEventExcel.Name = "btnEventExcel"
        Me.btnEventExcel.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Default_Text
        Me.btnEventExcel.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnEventExcel.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnEventExcel.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnEventExcel.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnEventExcel.SetFocusMark = True
        Me.btnEventExcel.SetImageXGap = 0
        Me.btnEventExcel.SetImageYGap = 0
        Me.btnEventExcel.SetLeftRounding = True
        Me.btnEventExcel.SetOnOff = True
        Me.btnEventExcel.SetRightRounding = True
        Me.btnEventExcel.SetSubTextMode = False
        Me.btnEventExcel.SetXGap = 0
        Me.btnEventExcel.SetYGap = 0
        Me.btnEventExcel.Size = New System.Drawing.Size(72, 32)
        Me.btnEventExcel.TabIndex = 6
        Me.btnEventExcel.Text = "엑셀"
        Me.btnEventExcel.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label1.Image = CType(resources.GetObject("Label1.Image"), System.Drawing.Image)
        Me.Label1.Location = New System.Drawing.Point(896, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Padding = New System.Windows.Forms.Padding(0, 0, 8, 0)
        Me.Label1.Size = New System.Drawing.Size(16, 32)
        Me.Label1.TabIndex = 12
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Title = "파일 선택"
        '
        'ColumnHeader87
        '
        Me.ColumnHeader87.Text = "이메일"
        Me.ColumnHeader87.Width = 200
        '
        'ColumnHeader53
        '
        Me.ColumnHeader53.Text = "문자"
        Me.ColumnHeader53.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BackgroundWorker2
        '
        Me.BackgroundWorker2.WorkerReportsProgress = True
        Me.BackgroundWorker2.WorkerSupportsCancellation = True
        '
        'BackgroundWorker3
        '
        Me.BackgroundWorker3.WorkerReportsProgress = True
        Me.BackgroundWorker3.WorkerSupportsCancellation = True
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 0
        Me.ToolTip1.InitialDelay = 500
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ReshowDelay = 100
        Me.ToolTip1.ShowAlways = True
        Me.ToolTip1.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        '
        'BackgroundWorker4
        '
        Me.BackgroundWorker4.WorkerReportsProgress = True
        Me.BackgroundWorker4.WorkerSupportsCancellation = True
        '
        'BackgroundWorker5
        '
        Me.BackgroundWorker5.WorkerReportsProgress = True
        Me.BackgroundWorker5.WorkerSupportsCancellation = True
        '
        'ucMemberList
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "ucMemberList"
        Me.Size = New System.Drawing.Size(1516, 600)
        Me.Controls.SetChildIndex(Me.pnlProgress, 0)
        Me.Controls.SetChildIndex(Me.TabControl1, 0)
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.tabMemberListAll.ResumeLayout(False)
        Me.RiverPanel2.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.tabMemberListTerm.ResumeLayout(False)
        Me.RiverPanel7.ResumeLayout(False)
        Me.Panel16.ResumeLayout(False)
        Me.Panel30.ResumeLayout(False)
        Me.Panel17.ResumeLayout(False)
        Me.Panel18.ResumeLayout(False)
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        Me.Panel13.ResumeLayout(False)
        Me.tabMemberListRent.ResumeLayout(False)
        Me.RiverPanel12.ResumeLayout(False)
        Me.Panel25.ResumeLayout(False)
        Me.Panel31.ResumeLayout(False)
        Me.Panel26.ResumeLayout(False)
        Me.Panel27.ResumeLayout(False)
        Me.Panel28.ResumeLayout(False)
        Me.Panel28.PerformLayout()
        Me.Panel29.ResumeLayout(False)
        Me.tabMemberListModify.ResumeLayout(False)
        Me.RiverPanel1.ResumeLayout(False)
        Me.pnlSearchOption.ResumeLayout(False)
        Me.pnlSearchOption.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.tabMemberListAddr.ResumeLayout(False)
        Me.RiverPanel8.ResumeLayout(False)
        Me.Panel14.ResumeLayout(False)
        Me.Panel14.PerformLayout()
        Me.Panel15.ResumeLayout(False)
        Me.tabMemberListTag.ResumeLayout(False)
        Me.RiverPanel13.ResumeLayout(False)
        Me.Panel32.ResumeLayout(False)
        Me.Panel32.PerformLayout()
        Me.Panel33.ResumeLayout(False)
        Me.tabAlbumList.ResumeLayout(False)
        Me.RiverPanel9.ResumeLayout(False)
        Me.pnlContainer.ResumeLayout(False)
        Me.Panel19.ResumeLayout(False)
        Me.pnlAlbumMember.ResumeLayout(False)
        Me.pnlAlbumMember.PerformLayout()
        Me.pnlAlbumReg.ResumeLayout(False)
        Me.pnlAlbumReg.PerformLayout()
        Me.Panel20.ResumeLayout(False)
        Me.tabMemberPrivacy.ResumeLayout(False)
        Me.RiverPanel15.ResumeLayout(False)
        Me.Panel36.ResumeLayout(False)
        Me.Panel36.PerformLayout()
        Me.Panel37.ResumeLayout(False)
        Me.tabCompanyList.ResumeLayout(False)
        Me.RiverPanel5.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.tabMemberMemo.ResumeLayout(False)
        Me.RiverPanel10.ResumeLayout(False)
        Me.Panel21.ResumeLayout(False)
        Me.Panel21.PerformLayout()
        Me.Panel22.ResumeLayout(False)
        Me.tabMemberDoc.ResumeLayout(False)
        Me.RiverPanel11.ResumeLayout(False)
        Me.Panel23.ResumeLayout(False)
        Me.Panel23.PerformLayout()
        Me.Panel24.ResumeLayout(False)
        Me.tabMemberDelay.ResumeLayout(False)
        Me.RiverPanel14.ResumeLayout(False)
        Me.Panel34.ResumeLayout(False)
        Me.Panel34.PerformLayout()
        Me.Panel35.ResumeLayout(False)
        Me.tabBankList.ResumeLayout(False)
        Me.RiverPanel6.ResumeLayout(False)
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        Me.Panel11.ResumeLayout(False)
        Me.tabLockerList.ResumeLayout(False)
        Me.RiverPanel4.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.tabAnniDay.ResumeLayout(False)
        Me.RiverPanel3.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
