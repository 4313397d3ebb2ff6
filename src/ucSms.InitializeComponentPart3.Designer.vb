Partial Class ucSms
    Inherits RenriLia.uc00UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucSms))
        Me.btnSmsRecharge.SetLeftRounding = True
        Me.btnSmsRecharge.SetOnOff = True
        Me.btnSmsRecharge.SetRightRounding = True
        Me.btnSmsRecharge.SetSubTextMode = False
        Me.btnSmsRecharge.SetXGap = 0
        Me.btnSmsRecharge.SetYGap = 0
        Me.btnSmsRecharge.Size = New System.Drawing.Size(88, 32)
        Me.btnSmsRecharge.TabIndex = 14
        Me.btnSmsRecharge.Text = "충전 신청"
        Me.btnSmsRecharge.UseVisualStyleBackColor = False
        Me.btnSmsSendRefresh.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnSmsSendRefresh.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.RefreshStyle
        Me.btnSmsSendRefresh.fnHelpButton = False
        Me.btnSmsSendRefresh.fnRightPadding = 0
        Me.btnSmsSendRefresh.fnSoftButton = True
        Me.btnSmsSendRefresh.Image = My.Resources.Resources.arrow_refresh
        Me.btnSmsSendRefresh.Location = New System.Drawing.Point(8, 8)
        Me.btnSmsSendRefresh.Name = "btnSmsSendRefresh"
        Me.btnSmsSendRefresh.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.WhiteGray
        Me.btnSmsSendRefresh.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnSmsSendRefresh.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnSmsSendRefresh.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnSmsSendRefresh.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnSmsSendRefresh.SetFocusMark = True
        Me.btnSmsSendRefresh.SetImageXGap = 0
        Me.btnSmsSendRefresh.SetImageYGap = 0
        Me.btnSmsSendRefresh.SetLeftRounding = True
        Me.btnSmsSendRefresh.SetOnOff = True
        Me.btnSmsSendRefresh.SetRightRounding = True
        Me.btnSmsSendRefresh.SetSubTextMode = False
        Me.btnSmsSendRefresh.SetXGap = 0
        Me.btnSmsSendRefresh.SetYGap = 0
        Me.btnSmsSendRefresh.Size = New System.Drawing.Size(32, 32)
        Me.btnSmsSendRefresh.TabIndex = 0
        Me.btnSmsSendRefresh.Text = " "
        Me.btnSmsSendRefresh.UseVisualStyleBackColor = False
        Me.slSmsMember.BackColor = System.Drawing.Color.Transparent
        Me.slSmsMember.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.slSmsMember.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.slSmsMember.Location = New System.Drawing.Point(1, 588)
        Me.slSmsMember.Name = "slSmsMember"
        Me.slSmsMember.Size = New System.Drawing.Size(1394, 23)
        Me.slSmsMember.TabIndex = 47
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Size = New System.Drawing.Size(1416, 663)
        Me.TabControl1.Controls.Add(Me.tabSmsSend)
        Me.TabControl1.Controls.Add(Me.tabCoupon)
        Me.TabControl1.Controls.Add(Me.tabSmsList)
        Me.TabControl1.Controls.Add(Me.tabTalk)
        Me.TabControl1.Controls.Add(Me.tabCallList)
        Me.TabControl1.Controls.Add(Me.tabRecordList)
        Me.TabControl1.Controls.Add(Me.tabGiftList)
        Me.TabControl1.Controls.Add(Me.tabFaxList)
        Me.TabControl1.Controls.Add(Me.tabEmailList)
        Me.TabControl1.Controls.Add(Me.tab080Deny)
        Me.TabControl1.Controls.Add(Me.tabMsgStatus)
        Me.TabControl1.Controls.Add(Me.tabCallStatus)
        Me.TabControl1.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(-1, -1)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.Padding = New System.Drawing.Point(12, 8)
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.TabIndex = 0
        '
        'tabCoupon
        '
        Me.tabCoupon.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.tabCoupon.Controls.Add(Me.RiverPanel4)
        Me.tabCoupon.Location = New System.Drawing.Point(4, 34)
        Me.tabCoupon.Margin = New System.Windows.Forms.Padding(0)
        Me.tabCoupon.Name = "tabCoupon"
        Me.tabCoupon.Padding = New System.Windows.Forms.Padding(5, 7, 7, 6)
        Me.tabCoupon.Size = New System.Drawing.Size(1408, 625)
        Me.tabCoupon.TabIndex = 2
        Me.tabCoupon.Text = "할인쿠폰 발행"
        '
        'RiverPanel4
        '
        Me.RiverPanel4.Controls.Add(Me.lvSmsCouponMember)
        Me.RiverPanel4.Controls.Add(Me.Label11)
        Me.RiverPanel4.Controls.Add(Me.lvSmsCoupon)
        Me.RiverPanel4.Controls.Add(Me.Panel6)
        Me.RiverPanel4.Controls.Add(Me.Panel7)
        Me.RiverPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RiverPanel4.fnSetDiameter = 0
        Me.RiverPanel4.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.RiverPanel4.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.RiverPanel4.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.RiverPanel4.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.RiverPanel4.Location = New System.Drawing.Point(5, 7)
        Me.RiverPanel4.Name = "RiverPanel4"
        Me.RiverPanel4.Padding = New System.Windows.Forms.Padding(1)
        Me.RiverPanel4.Size = New System.Drawing.Size(1396, 612)
        Me.RiverPanel4.TabIndex = 1
        '
        'lvSmsCouponMember
        '
        Me.lvSmsCouponMember.AllowColumnReorder = True
        Me.lvSmsCouponMember.AutoNoResult = False
        Me.lvSmsCouponMember.AutoSort = True
        Me.lvSmsCouponMember.AutoSortEndUpdate = True
        Me.lvSmsCouponMember.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lvSmsCouponMember.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.chMemberNoCoupon, Me.chMemberNameCoupon, Me.chNickNameCoupon, Me.chMemberGroupCoupon, Me.chMobile1Coupon, Me.ColumnHeader30, Me.ColumnHeader16, Me.ColumnHeader17})
        Me.lvSmsCouponMember.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lvSmsCouponMember.fnSetColumnSizeSaveTF = True
        Me.lvSmsCouponMember.fnSetCopyTF = True
        Me.lvSmsCouponMember.fnSetDelTF = True
        Me.lvSmsCouponMember.fnUseFilterTF = False
        Me.lvSmsCouponMember.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lvSmsCouponMember.FullRowSelect = True
        Me.lvSmsCouponMember.GridLines = True
        Me.lvSmsCouponMember.HideSelection = False
        Me.lvSmsCouponMember.Location = New System.Drawing.Point(578, 89)
        Me.lvSmsCouponMember.Name = "lvSmsCouponMember"
        Me.lvSmsCouponMember.Size = New System.Drawing.Size(817, 522)
        Me.lvSmsCouponMember.TabIndex = 34
        Me.lvSmsCouponMember.UseCompatibleStateImageBehavior = False
        Me.lvSmsCouponMember.View = System.Windows.Forms.View.Details
        '
        'chMemberNoCoupon
        '
        Me.chMemberNoCoupon.Text = "회원번호"
        Me.chMemberNoCoupon.Width = 100
        '
        'chMemberNameCoupon
        '
        Me.chMemberNameCoupon.Text = "이름"
        Me.chMemberNameCoupon.Width = 80
        '
        'chNickNameCoupon
        '
        Me.chNickNameCoupon.Text = "별명"
        Me.chNickNameCoupon.Width = 80
        '
        'chMemberGroupCoupon
        '
        Me.chMemberGroupCoupon.Text = "그룹"
        Me.chMemberGroupCoupon.Width = 80
        '
        'chMobile1Coupon
        '
        Me.chMobile1Coupon.Text = "휴대폰"
        Me.chMobile1Coupon.Width = 100
        '
        'ColumnHeader30
        '
        Me.ColumnHeader30.Text = "쿠폰번호"
        Me.ColumnHeader30.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader30.Width = 100
        '
        'ColumnHeader16
        '
        Me.ColumnHeader16.Text = "사용"
        Me.ColumnHeader16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ColumnHeader17
        '
        Me.ColumnHeader17.Text = "사용일자"
        Me.ColumnHeader17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader17.Width = 100
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.Label11.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label11.Location = New System.Drawing.Point(577, 89)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(1, 522)
        Me.Label11.TabIndex = 35
        '
        'lvSmsCoupon
        '
        Me.lvSmsCoupon.AllowColumnReorder = True
        Me.lvSmsCoupon.AutoNoResult = True
        Me.lvSmsCoupon.AutoSort = True
        Me.lvSmsCoupon.AutoSortEndUpdate = True
        Me.lvSmsCoupon.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lvSmsCoupon.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader2, Me.ColumnHeader4, Me.ColumnHeader7, Me.ColumnHeader18, Me.ColumnHeader15, Me.ColumnHeader19})
        Me.lvSmsCoupon.Dock = System.Windows.Forms.DockStyle.Left
        Me.lvSmsCoupon.fnSetColumnSizeSaveTF = True
        Me.lvSmsCoupon.fnSetCopyTF = True
        Me.lvSmsCoupon.fnSetDelTF = True
        Me.lvSmsCoupon.fnUseFilterTF = False
        Me.lvSmsCoupon.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lvSmsCoupon.FullRowSelect = True
        Me.lvSmsCoupon.GridLines = True
        Me.lvSmsCoupon.HideSelection = False
        Me.lvSmsCoupon.Location = New System.Drawing.Point(1, 89)
        Me.lvSmsCoupon.Name = "lvSmsCoupon"
        Me.lvSmsCoupon.Size = New System.Drawing.Size(576, 522)
        Me.lvSmsCoupon.TabIndex = 33
        Me.lvSmsCoupon.UseCompatibleStateImageBehavior = False
        Me.lvSmsCoupon.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "발행일자"
        Me.ColumnHeader2.Width = 100
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "할인쿠폰 제목"
        Me.ColumnHeader4.Width = 150
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = "인원"
        Me.ColumnHeader7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ColumnHeader18
        '
        Me.ColumnHeader18.Text = "사용"
        Me.ColumnHeader18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ColumnHeader15
        '
        Me.ColumnHeader15.Text = "할인 금액"
        Me.ColumnHeader15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader15.Width = 80
        '
        'ColumnHeader19
        '
        Me.ColumnHeader19.Text = "유효기간"
        Me.ColumnHeader19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader19.Width = 100
        '
        'Panel6
        '
        Me.Panel6.BackgroundImage = My.Resources.Resources.tab_search
        Me.Panel6.Controls.Add(Me.dtpCouponDate)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel6.Location = New System.Drawing.Point(1, 49)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(1394, 40)
        Me.Panel6.TabIndex = 29
        '
        'dtpCouponDate
        '
        Me.dtpCouponDate.BackColor = System.Drawing.Color.White
        Me.dtpCouponDate.fnSetFastDateView = True
        Me.dtpCouponDate.fnSetViewMode = RiverControl.rcDateTermSearch.ViewMode.MONTH
        Me.dtpCouponDate.Location = New System.Drawing.Point(8, 8)
        Me.dtpCouponDate.Name = "dtpCouponDate"
        Me.dtpCouponDate.Size = New System.Drawing.Size(432, 25)
        Me.dtpCouponDate.TabIndex = 27
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.DarkGray
        Me.Panel7.BackgroundImage = My.Resources.Resources.back_buttons
        Me.Panel7.Controls.Add(Me.Label18)
        Me.Panel7.Controls.Add(Me.btnCouponMemberPopup)
        Me.Panel7.Controls.Add(Me.btnCouponSmsSend)
        Me.Panel7.Controls.Add(Me.Label6)
        Me.Panel7.Controls.Add(Me.btnCouponModify)
        Me.Panel7.Controls.Add(Me.btnCouponAdd)
        Me.Panel7.Controls.Add(Me.btnCouponRefresh)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel7.Location = New System.Drawing.Point(1, 1)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(1394, 48)
        Me.Panel7.TabIndex = 28
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label18.Image = CType(resources.GetObject("Label18.Image"), System.Drawing.Image)
        Me.Label18.Location = New System.Drawing.Point(144, 8)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(8, 32)
        Me.Label18.TabIndex = 28
        '
        'btnCouponMemberPopup
        '
        Me.btnCouponMemberPopup.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnCouponMemberPopup.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.RefreshStyle
        Me.btnCouponMemberPopup.fnHelpButton = False
        Me.btnCouponMemberPopup.fnRightPadding = 0
        Me.btnCouponMemberPopup.fnSoftButton = True
        Me.btnCouponMemberPopup.Image = My.Resources.Resources.application_double
        Me.btnCouponMemberPopup.Location = New System.Drawing.Point(48, 8)
        Me.btnCouponMemberPopup.Name = "btnCouponMemberPopup"
        Me.btnCouponMemberPopup.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.WhiteGray
        Me.btnCouponMemberPopup.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnCouponMemberPopup.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnCouponMemberPopup.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnCouponMemberPopup.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnCouponMemberPopup.SetFocusMark = True
        Me.btnCouponMemberPopup.SetImageXGap = 0
        Me.btnCouponMemberPopup.SetImageYGap = 0
        Me.btnCouponMemberPopup.SetLeftRounding = True
        Me.btnCouponMemberPopup.SetOnOff = True
        Me.btnCouponMemberPopup.SetRightRounding = True
        Me.btnCouponMemberPopup.SetSubTextMode = False
        Me.btnCouponMemberPopup.SetXGap = 0
        Me.btnCouponMemberPopup.SetYGap = 0
        Me.btnCouponMemberPopup.Size = New System.Drawing.Size(88, 32)
        Me.btnCouponMemberPopup.TabIndex = 27
        Me.btnCouponMemberPopup.Text = "회원정보"
        Me.btnCouponMemberPopup.UseVisualStyleBackColor = False
        '
        'btnCouponSmsSend
        '
        Me.btnCouponSmsSend.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnCouponSmsSend.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.ButtonStyle3
        Me.btnCouponSmsSend.fnHelpButton = False
        Me.btnCouponSmsSend.fnRightPadding = 0
        Me.btnCouponSmsSend.fnSoftButton = True
        Me.btnCouponSmsSend.Location = New System.Drawing.Point(360, 8)
        Me.btnCouponSmsSend.Name = "btnCouponSmsSend"
        Me.btnCouponSmsSend.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.WhiteGray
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
        Me.btnCouponSmsSend.Size = New System.Drawing.Size(88, 32)
        Me.btnCouponSmsSend.TabIndex = 22
        Me.btnCouponSmsSend.Text = "문자 재전송"
        Me.btnCouponSmsSend.UseVisualStyleBackColor = False
        Me.btnCouponSmsSend.Visible = False
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label6.Image = CType(resources.GetObject("Label6.Image"), System.Drawing.Image)
        Me.Label6.Location = New System.Drawing.Point(344, 8)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(8, 32)
        Me.Label6.TabIndex = 21
        Me.Label6.Visible = False
        '
        'btnCouponModify
        '
        Me.btnCouponModify.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnCouponModify.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.AddStyle
        Me.btnCouponModify.fnHelpButton = False
        Me.btnCouponModify.fnRightPadding = 0
        Me.btnCouponModify.fnSoftButton = True
        Me.btnCouponModify.Location = New System.Drawing.Point(264, 8)
        Me.btnCouponModify.Name = "btnCouponModify"
        Me.btnCouponModify.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.WhiteGray
        Me.btnCouponModify.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnCouponModify.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnCouponModify.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnCouponModify.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnCouponModify.SetFocusMark = True
        Me.btnCouponModify.SetImageXGap = 0
        Me.btnCouponModify.SetImageYGap = 0
        Me.btnCouponModify.SetLeftRounding = True
        Me.btnCouponModify.SetOnOff = True
        Me.btnCouponModify.SetRightRounding = True
        Me.btnCouponModify.SetSubTextMode = False
        Me.btnCouponModify.SetXGap = 0
        Me.btnCouponModify.SetYGap = 0
        Me.btnCouponModify.Size = New System.Drawing.Size(72, 32)
        Me.btnCouponModify.TabIndex = 19
        Me.btnCouponModify.Text = "수정"
        Me.btnCouponModify.UseVisualStyleBackColor = False
        '
        'btnCouponAdd
        '
        Me.btnCouponAdd.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnCouponAdd.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.AddStyle
        Me.btnCouponAdd.fnHelpButton = False
        Me.btnCouponAdd.fnRightPadding = 0
        Me.btnCouponAdd.fnSoftButton = True
        Me.btnCouponAdd.Location = New System.Drawing.Point(160, 8)
        Me.btnCouponAdd.Name = "btnCouponAdd"
        Me.btnCouponAdd.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.WhiteGray
        Me.btnCouponAdd.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnCouponAdd.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnCouponAdd.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnCouponAdd.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnCouponAdd.SetFocusMark = True
        Me.btnCouponAdd.SetImageXGap = 0
        Me.btnCouponAdd.SetImageYGap = 0
        Me.btnCouponAdd.SetLeftRounding = True
        Me.btnCouponAdd.SetOnOff = True
        Me.btnCouponAdd.SetRightRounding = True
        Me.btnCouponAdd.SetSubTextMode = False
        Me.btnCouponAdd.SetXGap = 0
        Me.btnCouponAdd.SetYGap = 0
        Me.btnCouponAdd.Size = New System.Drawing.Size(96, 32)
        Me.btnCouponAdd.TabIndex = 7
        Me.btnCouponAdd.Text = "할인쿠폰 발행"
        Me.btnCouponAdd.UseVisualStyleBackColor = False
        '
        'btnCouponRefresh
        '
        Me.btnCouponRefresh.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnCouponRefresh.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.RefreshStyle
        Me.btnCouponRefresh.fnHelpButton = False
        Me.btnCouponRefresh.fnRightPadding = 0
        Me.btnCouponRefresh.fnSoftButton = True
        Me.btnCouponRefresh.Image = My.Resources.Resources.arrow_refresh
        Me.btnCouponRefresh.Location = New System.Drawing.Point(8, 8)
        Me.btnCouponRefresh.Name = "btnCouponRefresh"
        Me.btnCouponRefresh.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.WhiteGray
        Me.btnCouponRefresh.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnCouponRefresh.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnCouponRefresh.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnCouponRefresh.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnCouponRefresh.SetFocusMark = True
        Me.btnCouponRefresh.SetImageXGap = 0
        Me.btnCouponRefresh.SetImageYGap = 0
        Me.btnCouponRefresh.SetLeftRounding = True
        Me.btnCouponRefresh.SetOnOff = True
        Me.btnCouponRefresh.SetRightRounding = True
        Me.btnCouponRefresh.SetSubTextMode = False
        Me.btnCouponRefresh.SetXGap = 0
        Me.btnCouponRefresh.SetYGap = 0
        Me.btnCouponRefresh.Size = New System.Drawing.Size(32, 32)
        Me.btnCouponRefresh.TabIndex = 5
        Me.btnCouponRefresh.Text = " "
        Me.btnCouponRefresh.UseVisualStyleBackColor = False
        '
        'tabTalk
        '
        Me.tabTalk.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.tabTalk.Controls.Add(Me.RiverPanel10)
        Me.tabTalk.Location = New System.Drawing.Point(4, 34)
        Me.tabTalk.Margin = New System.Windows.Forms.Padding(0)
        Me.tabTalk.Name = "tabTalk"
        Me.tabTalk.Padding = New System.Windows.Forms.Padding(5, 7, 7, 6)
        Me.tabTalk.Size = New System.Drawing.Size(1408, 625)
        Me.tabTalk.TabIndex = 6
        Me.tabTalk.Text = "카톡 현황"
        '
        'RiverPanel10
        '
        Me.RiverPanel10.Controls.Add(Me.lvSmsTalkList)
        Me.RiverPanel10.Controls.Add(Me.statusTalk)
        Me.RiverPanel10.Controls.Add(Me.Panel13)
        Me.RiverPanel10.Controls.Add(Me.Panel14)
        Me.RiverPanel10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RiverPanel10.fnSetDiameter = 0
        Me.RiverPanel10.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.RiverPanel10.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.RiverPanel10.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.RiverPanel10.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.RiverPanel10.Location = New System.Drawing.Point(5, 7)
        Me.RiverPanel10.Name = "RiverPanel10"
        Me.RiverPanel10.Padding = New System.Windows.Forms.Padding(1)
        Me.RiverPanel10.Size = New System.Drawing.Size(1396, 612)
        Me.RiverPanel10.TabIndex = 2
        '
        'lvSmsTalkList
        '
        Me.lvSmsTalkList.AllowColumnReorder = True
        Me.lvSmsTalkList.AutoNoResult = True
        Me.lvSmsTalkList.AutoSort = True
        Me.lvSmsTalkList.AutoSortEndUpdate = True
        Me.lvSmsTalkList.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lvSmsTalkList.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader51, Me.chMemberNameTalk, Me.chMobile1Talk, Me.ColumnHeader60, Me.ColumnHeader55, Me.ColumnHeader56, Me.ColumnHeader57, Me.ColumnHeader54})
        Me.lvSmsTalkList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lvSmsTalkList.fnSetColumnSizeSaveTF = True
        Me.lvSmsTalkList.fnSetCopyTF = True
        Me.lvSmsTalkList.fnSetDelTF = True
        Me.lvSmsTalkList.fnUseFilterTF = False
        Me.lvSmsTalkList.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lvSmsTalkList.FullRowSelect = True
        Me.lvSmsTalkList.GridLines = True
        Me.lvSmsTalkList.HideSelection = False
        Me.lvSmsTalkList.Location = New System.Drawing.Point(1, 89)
        Me.lvSmsTalkList.Name = "lvSmsTalkList"
        Me.lvSmsTalkList.Size = New System.Drawing.Size(1394, 499)
        Me.lvSmsTalkList.TabIndex = 30
        Me.lvSmsTalkList.UseCompatibleStateImageBehavior = False
        Me.lvSmsTalkList.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader51
        '
        Me.ColumnHeader51.Text = "시간"
        Me.ColumnHeader51.Width = 100
        '
        'chMemberNameTalk
        '
        Me.chMemberNameTalk.Text = "이름"
        Me.chMemberNameTalk.Width = 80
        '
        'chMobile1Talk
        '
        Me.chMobile1Talk.Text = "전화번호"
        Me.chMobile1Talk.Width = 100
        '
        'ColumnHeader60
        '
        Me.ColumnHeader60.Text = "구분"
        '
        'ColumnHeader55
        '
        Me.ColumnHeader55.Text = "전송결과"
        Me.ColumnHeader55.Width = 100
        '
        'ColumnHeader56
        '
        Me.ColumnHeader56.Text = "메시지"
        Me.ColumnHeader56.Width = 500
        '
        'ColumnHeader57
        '
        Me.ColumnHeader57.Text = "발송번호"
        Me.ColumnHeader57.Width = 100
        '
        'ColumnHeader54
        '
        Me.ColumnHeader54.Text = "비고"
        Me.ColumnHeader54.Width = 100
        '
        'statusTalk
        '
        Me.statusTalk.BackColor = System.Drawing.Color.Transparent
        Me.statusTalk.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.statusTalk.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.statusTalk.Location = New System.Drawing.Point(1, 588)
        Me.statusTalk.Name = "statusTalk"
        Me.statusTalk.Size = New System.Drawing.Size(1394, 23)
        Me.statusTalk.TabIndex = 46
        '
        'Panel13
        '
        Me.Panel13.BackgroundImage = My.Resources.Resources.tab_search
        Me.Panel13.Controls.Add(Me.rsTalkShowDivTF)
        Me.Panel13.Controls.Add(Me.btnTalkSearchMember)
        Me.Panel13.Controls.Add(Me.chkTalkSendingViewTF)
        Me.Panel13.Controls.Add(Me.dtpTalkDate)
        Me.Panel13.Controls.Add(Me.btnTalkSearch)
        Me.Panel13.Controls.Add(Me.txtTalkKeyword)
        Me.Panel13.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel13.Location = New System.Drawing.Point(1, 49)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(1394, 40)
        Me.Panel13.TabIndex = 29
        '
        'rsTalkShowDivTF
        '
        Me.rsTalkShowDivTF.BackColor = System.Drawing.Color.Transparent
        Me.rsTalkShowDivTF.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.rsTalkShowDivTF.Checked = True
        Me.rsTalkShowDivTF.fn3rdStatus = False
        Me.rsTalkShowDivTF.fnChecked = True
        Me.rsTalkShowDivTF.fnSelected = RiverControl.rcRadioToggle.SelectPosition.OFF
        Me.rsTalkShowDivTF.fnSet3rdText = "Center"
        Me.rsTalkShowDivTF.fnSet3rdValue = "1"
        Me.rsTalkShowDivTF.fnSetOffText = "월별"
        Me.rsTalkShowDivTF.fnSetOffValue = "2"
        Me.rsTalkShowDivTF.fnSetOnText = "일별"
        Me.rsTalkShowDivTF.fnSetOnValue = "0"
        Me.rsTalkShowDivTF.Location = New System.Drawing.Point(8, 8)
        Me.rsTalkShowDivTF.Name = "rsTalkShowDivTF"
        Me.rsTalkShowDivTF.Selected = RiverControl.rcRadioToggle.SelectPosition.OFF
        Me.rsTalkShowDivTF.Size = New System.Drawing.Size(128, 24)
        Me.rsTalkShowDivTF.TabIndex = 63
        '
        'btnTalkSearchMember
        '
        Me.btnTalkSearchMember.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnTalkSearchMember.ForeColor = System.Drawing.Color.Silver
        Me.btnTalkSearchMember.Image = My.Resources.Resources.user_gray
        Me.btnTalkSearchMember.Location = New System.Drawing.Point(656, 8)
        Me.btnTalkSearchMember.Name = "btnTalkSearchMember"
        Me.btnTalkSearchMember.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.SpecialIvory
        Me.btnTalkSearchMember.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnTalkSearchMember.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnTalkSearchMember.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnTalkSearchMember.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnTalkSearchMember.SetFocusMark = True
        Me.btnTalkSearchMember.SetImageXGap = 0
        Me.btnTalkSearchMember.SetImageYGap = 0
        Me.btnTalkSearchMember.SetLeftRounding = True
        Me.btnTalkSearchMember.SetOnOff = True
        Me.btnTalkSearchMember.SetRightRounding = True
        Me.btnTalkSearchMember.SetSubTextMode = False
        Me.btnTalkSearchMember.SetXGap = 0
        Me.btnTalkSearchMember.SetYGap = 0
        Me.btnTalkSearchMember.Size = New System.Drawing.Size(96, 25)
        Me.btnTalkSearchMember.TabIndex = 62
        Me.btnTalkSearchMember.Tag = "0"
        Me.btnTalkSearchMember.Text = "회원선택"
        Me.btnTalkSearchMember.UseVisualStyleBackColor = False
        '
        'chkTalkSendingViewTF
        '
        Me.chkTalkSendingViewTF.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.chkTalkSendingViewTF.BackColor = System.Drawing.Color.Transparent
        Me.chkTalkSendingViewTF.Checked = True
        Me.chkTalkSendingViewTF.EventEnabled = True
        Me.chkTalkSendingViewTF.fnGetText = "예약 현황"
        Me.chkTalkSendingViewTF.Location = New System.Drawing.Point(760, 9)
        Me.chkTalkSendingViewTF.Name = "chkTalkSendingViewTF"
        Me.chkTalkSendingViewTF.Size = New System.Drawing.Size(96, 23)
        Me.chkTalkSendingViewTF.TabIndex = 61
        '
        'dtpTalkDate
        '
        Me.dtpTalkDate.BackColor = System.Drawing.Color.White
        Me.dtpTalkDate.fnSetFastDateView = True
        Me.dtpTalkDate.fnSetViewMode = RiverControl.rcDateTermSearch.ViewMode.DATETIME
        Me.dtpTalkDate.Location = New System.Drawing.Point(144, 8)
        Me.dtpTalkDate.Name = "dtpTalkDate"
        Me.dtpTalkDate.Size = New System.Drawing.Size(304, 25)
        Me.dtpTalkDate.TabIndex = 29
        '
        'btnTalkSearch
        '
        Me.btnTalkSearch.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnTalkSearch.ForeColor = System.Drawing.Color.Black
        Me.btnTalkSearch.Image = My.Resources.Resources.magnifier
        Me.btnTalkSearch.Location = New System.Drawing.Point(584, 8)
        Me.btnTalkSearch.Name = "btnTalkSearch"
        Me.btnTalkSearch.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.SpecialIvory
        Me.btnTalkSearch.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnTalkSearch.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnTalkSearch.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnTalkSearch.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnTalkSearch.SetFocusMark = True
        Me.btnTalkSearch.SetImageXGap = 0
        Me.btnTalkSearch.SetImageYGap = 0
        Me.btnTalkSearch.SetLeftRounding = True
        Me.btnTalkSearch.SetOnOff = True
        Me.btnTalkSearch.SetRightRounding = True
        Me.btnTalkSearch.SetSubTextMode = False
        Me.btnTalkSearch.SetXGap = 0
        Me.btnTalkSearch.SetYGap = 0
        Me.btnTalkSearch.Size = New System.Drawing.Size(64, 25)
        Me.btnTalkSearch.TabIndex = 4
        Me.btnTalkSearch.Text = "찾기"
        Me.btnTalkSearch.UseVisualStyleBackColor = False
        '
        'txtTalkKeyword
        '
        Me.txtTalkKeyword.BackColor = System.Drawing.Color.White
        Me.txtTalkKeyword.ForeColor = System.Drawing.Color.Black
        Me.txtTalkKeyword.Location = New System.Drawing.Point(448, 8)
        Me.txtTalkKeyword.MaxLength = 40
        Me.txtTalkKeyword.Name = "txtTalkKeyword"
        Me.txtTalkKeyword.SetBackColor = System.Drawing.Color.White
        Me.txtTalkKeyword.SetBackColorChange = True
        Me.txtTalkKeyword.SetEnterToTabTF = False
        Me.txtTalkKeyword.SetForeColor = System.Drawing.Color.Black
        Me.txtTalkKeyword.SetInputAutoComma = False
        Me.txtTalkKeyword.SetInputDecimalPoint = False
        Me.txtTalkKeyword.SetInputMinus = False
        Me.txtTalkKeyword.SetInputNumber = False
        Me.txtTalkKeyword.SetInputPlus = False
        Me.txtTalkKeyword.Size = New System.Drawing.Size(128, 25)
        Me.txtTalkKeyword.TabIndex = 3
        Me.txtTalkKeyword.TextDefault = "검색어"
        '
        'Panel14
        '
        Me.Panel14.BackColor = System.Drawing.Color.DarkGray
        Me.Panel14.BackgroundImage = My.Resources.Resources.back_buttons
        Me.Panel14.Controls.Add(Me.Label21)
        Me.Panel14.Controls.Add(Me.btnTalkMemberPopup)
        Me.Panel14.Controls.Add(Me.btnTalkCancel)
        Me.Panel14.Controls.Add(Me.btnMemberModifyTalk)
        Me.Panel14.Controls.Add(Me.Label15)
        Me.Panel14.Controls.Add(Me.btnTalkSendSms)
        Me.Panel14.Controls.Add(Me.btnTalkDetail)
        Me.Panel14.Controls.Add(Me.btnTalkRefresh)
        Me.Panel14.Controls.Add(Me.Label16)
        Me.Panel14.Controls.Add(Me.btnTalkExcel)
        Me.Panel14.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel14.Location = New System.Drawing.Point(1, 1)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(1394, 48)
        Me.Panel14.TabIndex = 28
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label21.Image = CType(resources.GetObject("Label21.Image"), System.Drawing.Image)
        Me.Label21.Location = New System.Drawing.Point(144, 8)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(8, 32)
        Me.Label21.TabIndex = 28
        '
        'btnTalkMemberPopup
        '
        Me.btnTalkMemberPopup.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnTalkMemberPopup.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.RefreshStyle
        Me.btnTalkMemberPopup.fnHelpButton = False
        Me.btnTalkMemberPopup.fnRightPadding = 0
        Me.btnTalkMemberPopup.fnSoftButton = True
        Me.btnTalkMemberPopup.Image = My.Resources.Resources.application_double
        Me.btnTalkMemberPopup.Location = New System.Drawing.Point(48, 8)
        Me.btnTalkMemberPopup.Name = "btnTalkMemberPopup"
        Me.btnTalkMemberPopup.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.WhiteGray
        Me.btnTalkMemberPopup.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnTalkMemberPopup.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnTalkMemberPopup.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnTalkMemberPopup.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnTalkMemberPopup.SetFocusMark = True
        Me.btnTalkMemberPopup.SetImageXGap = 0
        Me.btnTalkMemberPopup.SetImageYGap = 0
        Me.btnTalkMemberPopup.SetLeftRounding = True
        Me.btnTalkMemberPopup.SetOnOff = True
        Me.btnTalkMemberPopup.SetRightRounding = True
        Me.btnTalkMemberPopup.SetSubTextMode = False
        Me.btnTalkMemberPopup.SetXGap = 0
        Me.btnTalkMemberPopup.SetYGap = 0
        Me.btnTalkMemberPopup.Size = New System.Drawing.Size(88, 32)
        Me.btnTalkMemberPopup.TabIndex = 27
        Me.btnTalkMemberPopup.Text = "회원정보"
        Me.btnTalkMemberPopup.UseVisualStyleBackColor = False
        '
        'btnTalkCancel
        '
        Me.btnTalkCancel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnTalkCancel.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.AddStyle
        Me.btnTalkCancel.fnHelpButton = False
        Me.btnTalkCancel.fnRightPadding = 0
        Me.btnTalkCancel.fnSoftButton = True
        Me.btnTalkCancel.Location = New System.Drawing.Point(240, 8)
        Me.btnTalkCancel.Name = "btnTalkCancel"
        Me.btnTalkCancel.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.WhiteGray
        Me.btnTalkCancel.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnTalkCancel.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnTalkCancel.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnTalkCancel.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnTalkCancel.SetFocusMark = True
        Me.btnTalkCancel.SetImageXGap = 0
        Me.btnTalkCancel.SetImageYGap = 0
        Me.btnTalkCancel.SetLeftRounding = True
        Me.btnTalkCancel.SetOnOff = True
        Me.btnTalkCancel.SetRightRounding = True
        Me.btnTalkCancel.SetSubTextMode = False
        Me.btnTalkCancel.SetXGap = 0
        Me.btnTalkCancel.SetYGap = 0
        Me.btnTalkCancel.Size = New System.Drawing.Size(104, 32)
        Me.btnTalkCancel.TabIndex = 18
        Me.btnTalkCancel.Text = "예약 전송 취소"
        Me.btnTalkCancel.UseVisualStyleBackColor = False
        '
        'btnMemberModifyTalk
        '
        Me.btnMemberModifyTalk.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnMemberModifyTalk.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.ButtonStyle3
        Me.btnMemberModifyTalk.fnHelpButton = False
        Me.btnMemberModifyTalk.fnRightPadding = 0
        Me.btnMemberModifyTalk.fnSoftButton = True
        Me.btnMemberModifyTalk.Location = New System.Drawing.Point(480, 8)
        Me.btnMemberModifyTalk.Name = "btnMemberModifyTalk"
        Me.btnMemberModifyTalk.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.WhiteGray
        Me.btnMemberModifyTalk.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMemberModifyTalk.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMemberModifyTalk.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMemberModifyTalk.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMemberModifyTalk.SetFocusMark = True
        Me.btnMemberModifyTalk.SetImageXGap = 0
        Me.btnMemberModifyTalk.SetImageYGap = 0
        Me.btnMemberModifyTalk.SetLeftRounding = True
        Me.btnMemberModifyTalk.SetOnOff = True
        Me.btnMemberModifyTalk.SetRightRounding = True
        Me.btnMemberModifyTalk.SetSubTextMode = False
        Me.btnMemberModifyTalk.SetXGap = 0
        Me.btnMemberModifyTalk.SetYGap = 0
        Me.btnMemberModifyTalk.Size = New System.Drawing.Size(72, 32)
        Me.btnMemberModifyTalk.TabIndex = 17
        Me.btnMemberModifyTalk.Text = "번호 수정"
        Me.btnMemberModifyTalk.UseVisualStyleBackColor = False
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label15.Image = CType(resources.GetObject("Label15.Image"), System.Drawing.Image)
        Me.Label15.Location = New System.Drawing.Point(560, 8)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(8, 32)
        Me.Label15.TabIndex = 16
        '
        'btnTalkSendSms
        '
        Me.btnTalkSendSms.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnTalkSendSms.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.AddStyle
        Me.btnTalkSendSms.fnHelpButton = False
        Me.btnTalkSendSms.fnRightPadding = 0
        Me.btnTalkSendSms.fnSoftButton = True
        Me.btnTalkSendSms.Location = New System.Drawing.Point(352, 8)
        Me.btnTalkSendSms.Name = "btnTalkSendSms"
        Me.btnTalkSendSms.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.WhiteGray
        Me.btnTalkSendSms.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnTalkSendSms.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnTalkSendSms.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnTalkSendSms.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnTalkSendSms.SetFocusMark = True
        Me.btnTalkSendSms.SetImageXGap = 0
        Me.btnTalkSendSms.SetImageYGap = 0
        Me.btnTalkSendSms.SetLeftRounding = True
        Me.btnTalkSendSms.SetOnOff = True
        Me.btnTalkSendSms.SetRightRounding = True
        Me.btnTalkSendSms.SetSubTextMode = False
        Me.btnTalkSendSms.SetXGap = 0
        Me.btnTalkSendSms.SetYGap = 0
        Me.btnTalkSendSms.Size = New System.Drawing.Size(104, 32)
        Me.btnTalkSendSms.TabIndex = 15
        Me.btnTalkSendSms.Text = "문자로 재전송"
        Me.btnTalkSendSms.UseVisualStyleBackColor = False
        '
        'btnTalkDetail
        '
        Me.btnTalkDetail.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnTalkDetail.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.AddStyle
        Me.btnTalkDetail.fnHelpButton = False
        Me.btnTalkDetail.fnRightPadding = 0
        Me.btnTalkDetail.fnSoftButton = True
        Me.btnTalkDetail.Location = New System.Drawing.Point(160, 8)
        Me.btnTalkDetail.Name = "btnTalkDetail"
        Me.btnTalkDetail.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.WhiteGray
        Me.btnTalkDetail.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnTalkDetail.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnTalkDetail.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnTalkDetail.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnTalkDetail.SetFocusMark = True
        Me.btnTalkDetail.SetImageXGap = 0
        Me.btnTalkDetail.SetImageYGap = 0
        Me.btnTalkDetail.SetLeftRounding = True
        Me.btnTalkDetail.SetOnOff = True
        Me.btnTalkDetail.SetRightRounding = True
        Me.btnTalkDetail.SetSubTextMode = False
        Me.btnTalkDetail.SetXGap = 0
        Me.btnTalkDetail.SetYGap = 0
        Me.btnTalkDetail.Size = New System.Drawing.Size(72, 32)
        Me.btnTalkDetail.TabIndex = 14
        Me.btnTalkDetail.Text = "상세 정보"
        Me.btnTalkDetail.UseVisualStyleBackColor = False
        '
        'btnTalkRefresh
        '
        Me.btnTalkRefresh.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnTalkRefresh.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.RefreshStyle
        Me.btnTalkRefresh.fnHelpButton = False
        Me.btnTalkRefresh.fnRightPadding = 0
        Me.btnTalkRefresh.fnSoftButton = True
        Me.btnTalkRefresh.Image = My.Resources.Resources.arrow_refresh
        Me.btnTalkRefresh.Location = New System.Drawing.Point(8, 8)
        Me.btnTalkRefresh.Name = "btnTalkRefresh"
        Me.btnTalkRefresh.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.WhiteGray
        Me.btnTalkRefresh.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnTalkRefresh.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnTalkRefresh.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnTalkRefresh.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnTalkRefresh.SetFocusMark = True
        Me.btnTalkRefresh.SetImageXGap = 0
        Me.btnTalkRefresh.SetImageYGap = 0
        Me.btnTalkRefresh.SetLeftRounding = True
        Me.btnTalkRefresh.SetOnOff = True
        Me.btnTalkRefresh.SetRightRounding = True
        Me.btnTalkRefresh.SetSubTextMode = False
        Me.btnTalkRefresh.SetXGap = 0
        Me.btnTalkRefresh.SetYGap = 0
        Me.btnTalkRefresh.Size = New System.Drawing.Size(32, 32)
        Me.btnTalkRefresh.TabIndex = 5
        Me.btnTalkRefresh.Text = " "
        Me.btnTalkRefresh.UseVisualStyleBackColor = False
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label16.Image = CType(resources.GetObject("Label16.Image"), System.Drawing.Image)
        Me.Label16.Location = New System.Drawing.Point(464, 8)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(8, 32)
        Me.Label16.TabIndex = 1
        '
        'btnTalkExcel
        '
        Me.btnTalkExcel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnTalkExcel.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.ExcelStyle
        Me.btnTalkExcel.fnHelpButton = False
        Me.btnTalkExcel.fnRightPadding = 0
        Me.btnTalkExcel.fnSoftButton = True
        Me.btnTalkExcel.Location = New System.Drawing.Point(576, 8)
        Me.btnTalkExcel.Name = "btnTalkExcel"
        Me.btnTalkExcel.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.WhiteGray
        Me.btnTalkExcel.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnTalkExcel.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnTalkExcel.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnTalkExcel.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnTalkExcel.SetFocusMark = True
        Me.btnTalkExcel.SetImageXGap = 0
        Me.btnTalkExcel.SetImageYGap = 0
        Me.btnTalkExcel.SetLeftRounding = True
        Me.btnTalkExcel.SetOnOff = True
        Me.btnTalkExcel.SetRightRounding = True
        Me.btnTalkExcel.SetSubTextMode = False
        Me.btnTalkExcel.SetXGap = 0
        Me.btnTalkExcel.SetYGap = 0
        Me.btnTalkExcel.Size = New System.Drawing.Size(72, 32)
        Me.btnTalkExcel.TabIndex = 3
        Me.btnTalkExcel.Text = "엑셀"
        Me.btnTalkExcel.UseVisualStyleBackColor = False
        '
        'tabCallList
        '
        Me.tabCallList.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.tabCallList.Controls.Add(Me.RiverPanel6)
        Me.tabCallList.Location = New System.Drawing.Point(4, 34)
        Me.tabCallList.Margin = New System.Windows.Forms.Padding(0)
        Me.tabCallList.Name = "tabCallList"
        Me.tabCallList.Padding = New System.Windows.Forms.Padding(5, 7, 7, 6)
        Me.tabCallList.Size = New System.Drawing.Size(1408, 625)
        Me.tabCallList.TabIndex = 3
        Me.tabCallList.Text = "통화 목록"
        '
        'RiverPanel6
        '
        Me.RiverPanel6.Controls.Add(Me.lvSmsCallList)
        Me.RiverPanel6.Controls.Add(Me.statusCall)
        Me.RiverPanel6.Controls.Add(Me.Panel5)
        Me.RiverPanel6.Controls.Add(Me.Panel8)
    End Sub


End Class
