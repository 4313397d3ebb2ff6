Partial Class ucSms
    Inherits RenriLia.uc00UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucSms))
        Me.btnRecordPlay.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnRecordPlay.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnRecordPlay.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnRecordPlay.SetFocusMark = True
        Me.btnRecordPlay.SetImageXGap = 0
        Me.btnRecordPlay.SetImageYGap = 0
        Me.btnRecordPlay.SetLeftRounding = True
        Me.btnRecordPlay.SetOnOff = True
        Me.btnRecordPlay.SetRightRounding = True
        Me.btnRecordPlay.SetSubTextMode = False
        Me.btnRecordPlay.SetXGap = 0
        Me.btnRecordPlay.SetYGap = 0
        Me.btnRecordPlay.Size = New System.Drawing.Size(72, 32)
        Me.btnRecordPlay.TabIndex = 6
        Me.btnRecordPlay.Text = "▶ 재생"
        Me.btnRecordPlay.UseVisualStyleBackColor = False
        '
        'btnRecordRefresh
        '
        Me.btnRecordRefresh.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnRecordRefresh.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Refresh
        Me.btnRecordRefresh.fnHelpButton = False
        Me.btnRecordRefresh.fnRightPadding = 0
        Me.btnRecordRefresh.fnSoftButton = True
        Me.btnRecordRefresh.Image = Global.RenriLia.My.Resources.Resources.arrow_refresh
        Me.btnRecordRefresh.Location = New System.Drawing.Point(8, 8)
        Me.btnRecordRefresh.Name = "btnRecordRefresh"
        Me.btnRecordRefresh.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Style0Normal
        Me.btnRecordRefresh.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnRecordRefresh.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnRecordRefresh.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnRecordRefresh.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnRecordRefresh.SetFocusMark = True
        Me.btnRecordRefresh.SetImageXGap = 0
        Me.btnRecordRefresh.SetImageYGap = 0
        Me.btnRecordRefresh.SetLeftRounding = True
        Me.btnRecordRefresh.SetOnOff = True
        Me.btnRecordRefresh.SetRightRounding = True
        Me.btnRecordRefresh.SetSubTextMode = False
        Me.btnRecordRefresh.SetXGap = 0
        Me.btnRecordRefresh.SetYGap = 0
        Me.btnRecordRefresh.Size = New System.Drawing.Size(32, 32)
        Me.btnRecordRefresh.TabIndex = 5
        Me.btnRecordRefresh.Text = " "
        Me.btnRecordRefresh.UseVisualStyleBackColor = False
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label35.Image = CType(resources.GetObject("Label35.Image"), System.Drawing.Image)
        Me.Label35.Location = New System.Drawing.Point(424, 8)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(8, 32)
        Me.Label35.TabIndex = 1
        '
        'btnRecordExcel
        '
        Me.btnRecordExcel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnRecordExcel.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Excel
        Me.btnRecordExcel.fnHelpButton = False
        Me.btnRecordExcel.fnRightPadding = 0
        Me.btnRecordExcel.fnSoftButton = True
        Me.btnRecordExcel.Location = New System.Drawing.Point(600, 8)
        Me.btnRecordExcel.Name = "btnRecordExcel"
        Me.btnRecordExcel.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Style0Normal
        Me.btnRecordExcel.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnRecordExcel.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnRecordExcel.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnRecordExcel.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnRecordExcel.SetFocusMark = True
        Me.btnRecordExcel.SetImageXGap = 0
        Me.btnRecordExcel.SetImageYGap = 0
        Me.btnRecordExcel.SetLeftRounding = True
        Me.btnRecordExcel.SetOnOff = True
        Me.btnRecordExcel.SetRightRounding = True
        Me.btnRecordExcel.SetSubTextMode = False
        Me.btnRecordExcel.SetXGap = 0
        Me.btnRecordExcel.SetYGap = 0
        Me.btnRecordExcel.Size = New System.Drawing.Size(72, 32)
        Me.btnRecordExcel.TabIndex = 3
        Me.btnRecordExcel.Text = "엑셀"
        Me.btnRecordExcel.UseVisualStyleBackColor = False
        '
        'tabGiftList
        '
        Me.tabGiftList.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.tabGiftList.Controls.Add(Me.UcGiftCouponList1)
        Me.tabGiftList.Location = New System.Drawing.Point(4, 34)
        Me.tabGiftList.Margin = New System.Windows.Forms.Padding(0)
        Me.tabGiftList.Name = "tabGiftList"
        Me.tabGiftList.Padding = New System.Windows.Forms.Padding(5, 7, 7, 6)
        Me.tabGiftList.Size = New System.Drawing.Size(1408, 625)
        Me.tabGiftList.TabIndex = 11
        Me.tabGiftList.Text = "선물 현황"
        '
        'UcGiftCouponList1
        '
        Me.UcGiftCouponList1.BackColor = System.Drawing.Color.White
        Me.UcGiftCouponList1.Cursor = System.Windows.Forms.Cursors.Default
        Me.UcGiftCouponList1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UcGiftCouponList1.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.UcGiftCouponList1.intProjectKey = 0
        Me.UcGiftCouponList1.intUserKey = 0
        Me.UcGiftCouponList1.Location = New System.Drawing.Point(5, 7)
        Me.UcGiftCouponList1.Name = "UcGiftCouponList1"
        Me.UcGiftCouponList1.Size = New System.Drawing.Size(1396, 612)
        Me.UcGiftCouponList1.TabIndex = 0
        '
        'tabFaxList
        '
        Me.tabFaxList.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.tabFaxList.Controls.Add(Me.RiverPanel9)
        Me.tabFaxList.Location = New System.Drawing.Point(4, 34)
        Me.tabFaxList.Margin = New System.Windows.Forms.Padding(0)
        Me.tabFaxList.Name = "tabFaxList"
        Me.tabFaxList.Padding = New System.Windows.Forms.Padding(5, 7, 7, 6)
        Me.tabFaxList.Size = New System.Drawing.Size(1408, 625)
        Me.tabFaxList.TabIndex = 5
        Me.tabFaxList.Text = "팩스 현황"
        '
        'RiverPanel9
        '
        Me.RiverPanel9.Controls.Add(Me.lvSmsFaxList)
        Me.RiverPanel9.Controls.Add(Me.statusFax)
        Me.RiverPanel9.Controls.Add(Me.Panel11)
        Me.RiverPanel9.Controls.Add(Me.Panel12)
        Me.RiverPanel9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RiverPanel9.fnSetDiameter = 0
        Me.RiverPanel9.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.RiverPanel9.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.RiverPanel9.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.RiverPanel9.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.RiverPanel9.Location = New System.Drawing.Point(5, 7)
        Me.RiverPanel9.Name = "RiverPanel9"
        Me.RiverPanel9.Padding = New System.Windows.Forms.Padding(1)
        Me.RiverPanel9.Size = New System.Drawing.Size(1396, 612)
        Me.RiverPanel9.TabIndex = 2
        '
        'lvSmsFaxList
        '
        Me.lvSmsFaxList.AllowColumnReorder = True
        Me.lvSmsFaxList.AutoNoResult = True
        Me.lvSmsFaxList.AutoSort = True
        Me.lvSmsFaxList.AutoSortEndUpdate = True
        Me.lvSmsFaxList.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lvSmsFaxList.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader43, Me.ColumnHeader44, Me.chMemberNameFax, Me.chFaxFax, Me.ColumnHeader46, Me.ColumnHeader47, Me.ColumnHeader50, Me.ColumnHeader49})
        Me.lvSmsFaxList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lvSmsFaxList.fnSetColumnSizeSaveTF = True
        Me.lvSmsFaxList.fnSetCopyTF = True
        Me.lvSmsFaxList.fnSetDelTF = True
        Me.lvSmsFaxList.fnUseFilterTF = False
        Me.lvSmsFaxList.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lvSmsFaxList.FullRowSelect = True
        Me.lvSmsFaxList.GridLines = True
        Me.lvSmsFaxList.HideSelection = False
        Me.lvSmsFaxList.Location = New System.Drawing.Point(1, 89)
        Me.lvSmsFaxList.Name = "lvSmsFaxList"
        Me.lvSmsFaxList.Size = New System.Drawing.Size(1394, 499)
        Me.lvSmsFaxList.TabIndex = 30
        Me.lvSmsFaxList.UseCompatibleStateImageBehavior = False
        Me.lvSmsFaxList.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader43
        '
        Me.ColumnHeader43.Text = "일자"
        Me.ColumnHeader43.Width = 100
        '
        'ColumnHeader44
        '
        Me.ColumnHeader44.Text = "시간"
        Me.ColumnHeader44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader44.Width = 80
        '
        'chMemberNameFax
        '
        Me.chMemberNameFax.Text = "이름"
        Me.chMemberNameFax.Width = 80
        '
        'chFaxFax
        '
        Me.chFaxFax.Text = "팩스번호"
        Me.chFaxFax.Width = 100
        '
        'ColumnHeader46
        '
        Me.ColumnHeader46.Text = "팩스 제목"
        Me.ColumnHeader46.Width = 200
        '
        'ColumnHeader47
        '
        Me.ColumnHeader47.Text = "전송결과"
        Me.ColumnHeader47.Width = 200
        '
        'ColumnHeader50
        '
        Me.ColumnHeader50.Text = "첨부파일"
        Me.ColumnHeader50.Width = 200
        '
        'ColumnHeader49
        '
        Me.ColumnHeader49.Text = "발송번호"
        Me.ColumnHeader49.Width = 100
        '
        'statusFax
        '
        Me.statusFax.BackColor = System.Drawing.Color.Transparent
        Me.statusFax.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.statusFax.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.statusFax.Location = New System.Drawing.Point(1, 588)
        Me.statusFax.Name = "statusFax"
        Me.statusFax.Size = New System.Drawing.Size(1394, 23)
        Me.statusFax.TabIndex = 46
        '
        'Panel11
        '
        Me.Panel11.BackgroundImage = Global.RenriLia.My.Resources.Resources.tab_search
        Me.Panel11.Controls.Add(Me.dtpFaxFade)
        Me.Panel11.Controls.Add(Me.btnFaxSearch)
        Me.Panel11.Controls.Add(Me.txtFaxKeyword)
        Me.Panel11.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel11.Location = New System.Drawing.Point(1, 49)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(1394, 40)
        Me.Panel11.TabIndex = 29
        '
        'dtpFaxFade
        '
        Me.dtpFaxFade.BackColor = System.Drawing.Color.White
        Me.dtpFaxFade.fnSetFastDateView = True
        Me.dtpFaxFade.fnSetViewMode = RiverControl.rcDateTermSearch.ViewMode.DateAndTime
        Me.dtpFaxFade.Location = New System.Drawing.Point(8, 8)
        Me.dtpFaxFade.Name = "dtpFaxFade"
        Me.dtpFaxFade.Size = New System.Drawing.Size(304, 25)
        Me.dtpFaxFade.TabIndex = 31
        '
        'btnFaxSearch
        '
        Me.btnFaxSearch.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnFaxSearch.ForeColor = System.Drawing.Color.Black
        Me.btnFaxSearch.Image = Global.RenriLia.My.Resources.Resources.magnifier
        Me.btnFaxSearch.Location = New System.Drawing.Point(448, 8)
        Me.btnFaxSearch.Name = "btnFaxSearch"
        Me.btnFaxSearch.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Style6Search
        Me.btnFaxSearch.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnFaxSearch.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnFaxSearch.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnFaxSearch.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnFaxSearch.SetFocusMark = True
        Me.btnFaxSearch.SetImageXGap = 0
        Me.btnFaxSearch.SetImageYGap = 0
        Me.btnFaxSearch.SetLeftRounding = True
        Me.btnFaxSearch.SetOnOff = True
        Me.btnFaxSearch.SetRightRounding = True
        Me.btnFaxSearch.SetSubTextMode = False
        Me.btnFaxSearch.SetXGap = 0
        Me.btnFaxSearch.SetYGap = 0
        Me.btnFaxSearch.Size = New System.Drawing.Size(64, 25)
        Me.btnFaxSearch.TabIndex = 4
        Me.btnFaxSearch.Text = "찾기"
        Me.btnFaxSearch.UseVisualStyleBackColor = False
        '
        'txtFaxKeyword
        '
        Me.txtFaxKeyword.BackColor = System.Drawing.Color.White
        Me.txtFaxKeyword.ForeColor = System.Drawing.Color.Black
        Me.txtFaxKeyword.Location = New System.Drawing.Point(312, 8)
        Me.txtFaxKeyword.MaxLength = 40
        Me.txtFaxKeyword.Name = "txtFaxKeyword"
        Me.txtFaxKeyword.SetBackColor = System.Drawing.Color.White
        Me.txtFaxKeyword.SetBackColorChange = True
        Me.txtFaxKeyword.SetEnterToTabTF = False
        Me.txtFaxKeyword.SetForeColor = System.Drawing.Color.Black
        Me.txtFaxKeyword.SetInputAutoComma = False
        Me.txtFaxKeyword.SetInputDecimalPoint = False
        Me.txtFaxKeyword.SetInputMinus = False
        Me.txtFaxKeyword.SetInputNumber = False
        Me.txtFaxKeyword.SetInputPlus = False
        Me.txtFaxKeyword.Size = New System.Drawing.Size(128, 25)
        Me.txtFaxKeyword.TabIndex = 3
        Me.txtFaxKeyword.TextDefault = "검색어"
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.Color.DarkGray
        Me.Panel12.BackgroundImage = Global.RenriLia.My.Resources.Resources.back_buttons
        Me.Panel12.Controls.Add(Me.btnFaxMemberPopup)
        Me.Panel12.Controls.Add(Me.Label24)
        Me.Panel12.Controls.Add(Me.Label23)
        Me.Panel12.Controls.Add(Me.btnFaxDetail)
        Me.Panel12.Controls.Add(Me.btnFaxCancel)
        Me.Panel12.Controls.Add(Me.btnFaxRefresh)
        Me.Panel12.Controls.Add(Me.btnFaxExcel)
        Me.Panel12.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel12.Location = New System.Drawing.Point(1, 1)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(1394, 48)
        Me.Panel12.TabIndex = 28
        '
        'btnFaxMemberPopup
        '
        Me.btnFaxMemberPopup.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnFaxMemberPopup.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Refresh
        Me.btnFaxMemberPopup.fnHelpButton = False
        Me.btnFaxMemberPopup.fnRightPadding = 0
        Me.btnFaxMemberPopup.fnSoftButton = True
        Me.btnFaxMemberPopup.Image = Global.RenriLia.My.Resources.Resources.application_double
        Me.btnFaxMemberPopup.Location = New System.Drawing.Point(48, 8)
        Me.btnFaxMemberPopup.Name = "btnFaxMemberPopup"
        Me.btnFaxMemberPopup.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Style0Normal
        Me.btnFaxMemberPopup.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnFaxMemberPopup.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnFaxMemberPopup.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnFaxMemberPopup.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnFaxMemberPopup.SetFocusMark = True
        Me.btnFaxMemberPopup.SetImageXGap = 0
        Me.btnFaxMemberPopup.SetImageYGap = 0
        Me.btnFaxMemberPopup.SetLeftRounding = True
        Me.btnFaxMemberPopup.SetOnOff = True
        Me.btnFaxMemberPopup.SetRightRounding = True
        Me.btnFaxMemberPopup.SetSubTextMode = False
        Me.btnFaxMemberPopup.SetXGap = 0
        Me.btnFaxMemberPopup.SetYGap = 0
        Me.btnFaxMemberPopup.Size = New System.Drawing.Size(88, 32)
        Me.btnFaxMemberPopup.TabIndex = 28
        Me.btnFaxMemberPopup.Text = "회원정보"
        Me.btnFaxMemberPopup.UseVisualStyleBackColor = False
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label24.Image = CType(resources.GetObject("Label24.Image"), System.Drawing.Image)
        Me.Label24.Location = New System.Drawing.Point(384, 8)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(8, 32)
        Me.Label24.TabIndex = 15
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label23.Image = CType(resources.GetObject("Label23.Image"), System.Drawing.Image)
        Me.Label23.Location = New System.Drawing.Point(144, 8)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(8, 32)
        Me.Label23.TabIndex = 14
        '
        'btnFaxDetail
        '
        Me.btnFaxDetail.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnFaxDetail.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Custom
        Me.btnFaxDetail.fnHelpButton = False
        Me.btnFaxDetail.fnRightPadding = 0
        Me.btnFaxDetail.fnSoftButton = True
        Me.btnFaxDetail.Location = New System.Drawing.Point(160, 8)
        Me.btnFaxDetail.Name = "btnFaxDetail"
        Me.btnFaxDetail.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Style0Normal
        Me.btnFaxDetail.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnFaxDetail.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnFaxDetail.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnFaxDetail.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnFaxDetail.SetFocusMark = True
        Me.btnFaxDetail.SetImageXGap = 0
        Me.btnFaxDetail.SetImageYGap = 0
        Me.btnFaxDetail.SetLeftRounding = True
        Me.btnFaxDetail.SetOnOff = True
        Me.btnFaxDetail.SetRightRounding = True
        Me.btnFaxDetail.SetSubTextMode = False
        Me.btnFaxDetail.SetXGap = 0
        Me.btnFaxDetail.SetYGap = 0
        Me.btnFaxDetail.Size = New System.Drawing.Size(104, 32)
        Me.btnFaxDetail.TabIndex = 13
        Me.btnFaxDetail.Text = "첨부 파일 확인"
        Me.btnFaxDetail.UseVisualStyleBackColor = False
        '
        'btnFaxCancel
        '
        Me.btnFaxCancel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnFaxCancel.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Custom
        Me.btnFaxCancel.fnHelpButton = False
        Me.btnFaxCancel.fnRightPadding = 0
        Me.btnFaxCancel.fnSoftButton = True
        Me.btnFaxCancel.Location = New System.Drawing.Point(272, 8)
        Me.btnFaxCancel.Name = "btnFaxCancel"
        Me.btnFaxCancel.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Style0Normal
        Me.btnFaxCancel.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnFaxCancel.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnFaxCancel.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnFaxCancel.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnFaxCancel.SetFocusMark = True
        Me.btnFaxCancel.SetImageXGap = 0
        Me.btnFaxCancel.SetImageYGap = 0
        Me.btnFaxCancel.SetLeftRounding = True
        Me.btnFaxCancel.SetOnOff = True
        Me.btnFaxCancel.SetRightRounding = True
        Me.btnFaxCancel.SetSubTextMode = False
        Me.btnFaxCancel.SetXGap = 0
        Me.btnFaxCancel.SetYGap = 0
        Me.btnFaxCancel.Size = New System.Drawing.Size(104, 32)
        Me.btnFaxCancel.TabIndex = 10
        Me.btnFaxCancel.Text = "예약 전송 취소"
        Me.btnFaxCancel.UseVisualStyleBackColor = False
        '
        'btnFaxRefresh
        '
        Me.btnFaxRefresh.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnFaxRefresh.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Refresh
        Me.btnFaxRefresh.fnHelpButton = False
        Me.btnFaxRefresh.fnRightPadding = 0
        Me.btnFaxRefresh.fnSoftButton = True
        Me.btnFaxRefresh.Image = Global.RenriLia.My.Resources.Resources.arrow_refresh
        Me.btnFaxRefresh.Location = New System.Drawing.Point(8, 8)
        Me.btnFaxRefresh.Name = "btnFaxRefresh"
        Me.btnFaxRefresh.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Style0Normal
        Me.btnFaxRefresh.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnFaxRefresh.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnFaxRefresh.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnFaxRefresh.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnFaxRefresh.SetFocusMark = True
        Me.btnFaxRefresh.SetImageXGap = 0
        Me.btnFaxRefresh.SetImageYGap = 0
        Me.btnFaxRefresh.SetLeftRounding = True
        Me.btnFaxRefresh.SetOnOff = True
        Me.btnFaxRefresh.SetRightRounding = True
        Me.btnFaxRefresh.SetSubTextMode = False
        Me.btnFaxRefresh.SetXGap = 0
        Me.btnFaxRefresh.SetYGap = 0
        Me.btnFaxRefresh.Size = New System.Drawing.Size(32, 32)
        Me.btnFaxRefresh.TabIndex = 5
        Me.btnFaxRefresh.Text = " "
        Me.btnFaxRefresh.UseVisualStyleBackColor = False
        '
        'btnFaxExcel
        '
        Me.btnFaxExcel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnFaxExcel.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Excel
        Me.btnFaxExcel.fnHelpButton = False
        Me.btnFaxExcel.fnRightPadding = 0
        Me.btnFaxExcel.fnSoftButton = True
        Me.btnFaxExcel.Location = New System.Drawing.Point(400, 8)
        Me.btnFaxExcel.Name = "btnFaxExcel"
        Me.btnFaxExcel.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Style0Normal
        Me.btnFaxExcel.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnFaxExcel.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnFaxExcel.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnFaxExcel.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnFaxExcel.SetFocusMark = True
        Me.btnFaxExcel.SetImageXGap = 0
        Me.btnFaxExcel.SetImageYGap = 0
        Me.btnFaxExcel.SetLeftRounding = True
        Me.btnFaxExcel.SetOnOff = True
        Me.btnFaxExcel.SetRightRounding = True
        Me.btnFaxExcel.SetSubTextMode = False
        Me.btnFaxExcel.SetXGap = 0
        Me.btnFaxExcel.SetYGap = 0
        Me.btnFaxExcel.Size = New System.Drawing.Size(72, 32)
        Me.btnFaxExcel.TabIndex = 3
        Me.btnFaxExcel.Text = "엑셀"
        Me.btnFaxExcel.UseVisualStyleBackColor = False
        '
        'tabEmailList
        '
        Me.tabEmailList.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.tabEmailList.Controls.Add(Me.RiverPanel12)
        Me.tabEmailList.Location = New System.Drawing.Point(4, 34)
        Me.tabEmailList.Margin = New System.Windows.Forms.Padding(0)
        Me.tabEmailList.Name = "tabEmailList"
        Me.tabEmailList.Padding = New System.Windows.Forms.Padding(5, 7, 7, 6)
        Me.tabEmailList.Size = New System.Drawing.Size(1408, 625)
        Me.tabEmailList.TabIndex = 9
        Me.tabEmailList.Text = "이메일 현황"
        '
        'RiverPanel12
        '
        Me.RiverPanel12.Controls.Add(Me.lvSmsEmailList)
        Me.RiverPanel12.Controls.Add(Me.stSmsEmailList)
        Me.RiverPanel12.Controls.Add(Me.Panel20)
        Me.RiverPanel12.Controls.Add(Me.Panel21)
        Me.RiverPanel12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RiverPanel12.fnSetDiameter = 0
        Me.RiverPanel12.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.RiverPanel12.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.RiverPanel12.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.RiverPanel12.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.RiverPanel12.Location = New System.Drawing.Point(5, 7)
        Me.RiverPanel12.Name = "RiverPanel12"
        Me.RiverPanel12.Padding = New System.Windows.Forms.Padding(1)
        Me.RiverPanel12.Size = New System.Drawing.Size(1396, 612)
        Me.RiverPanel12.TabIndex = 2
        '
        'lvSmsEmailList
        '
        Me.lvSmsEmailList.AllowColumnReorder = True
        Me.lvSmsEmailList.AutoNoResult = True
        Me.lvSmsEmailList.AutoSort = True
        Me.lvSmsEmailList.AutoSortEndUpdate = True
        Me.lvSmsEmailList.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lvSmsEmailList.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader59, Me.ColumnHeader34, Me.ColumnHeader35, Me.ColumnHeader45, Me.ColumnHeader52, Me.ColumnHeader53, Me.ColumnHeader48, Me.ColumnHeader58, Me.ColumnHeader66, Me.ColumnHeader67})
        Me.lvSmsEmailList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lvSmsEmailList.fnSetColumnSizeSaveTF = True
        Me.lvSmsEmailList.fnSetCopyTF = True
        Me.lvSmsEmailList.fnSetDelTF = True
        Me.lvSmsEmailList.fnUseFilterTF = False
        Me.lvSmsEmailList.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lvSmsEmailList.FullRowSelect = True
        Me.lvSmsEmailList.GridLines = True
        Me.lvSmsEmailList.HideSelection = False
        Me.lvSmsEmailList.Location = New System.Drawing.Point(1, 89)
        Me.lvSmsEmailList.Name = "lvSmsEmailList"
        Me.lvSmsEmailList.Size = New System.Drawing.Size(1394, 499)
        Me.lvSmsEmailList.TabIndex = 30
        Me.lvSmsEmailList.UseCompatibleStateImageBehavior = False
        Me.lvSmsEmailList.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader59
        '
        Me.ColumnHeader59.Text = "일자"
        Me.ColumnHeader59.Width = 100
        '
        'ColumnHeader34
        '
        Me.ColumnHeader34.Text = "시간"
        Me.ColumnHeader34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader34.Width = 80
        '
        'ColumnHeader35
        '
        Me.ColumnHeader35.Text = "이름"
        Me.ColumnHeader35.Width = 80
        '
        'ColumnHeader45
        '
        Me.ColumnHeader45.Text = "이메일"
        Me.ColumnHeader45.Width = 100
        '
        'ColumnHeader52
        '
        Me.ColumnHeader52.Text = "전송결과"
        Me.ColumnHeader52.Width = 100
        '
        'ColumnHeader53
        '
        Me.ColumnHeader53.Text = "메일 제목"
        Me.ColumnHeader53.Width = 400
        '
        'ColumnHeader48
        '
        Me.ColumnHeader48.Text = "첨부"
        Me.ColumnHeader48.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ColumnHeader58
        '
        Me.ColumnHeader58.Text = "읽음"
        Me.ColumnHeader58.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ColumnHeader66
        '
        Me.ColumnHeader66.Text = "읽음 일시"
        Me.ColumnHeader66.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader66.Width = 120
        '
        'ColumnHeader67
        '
        Me.ColumnHeader67.Text = "실패 사유"
        Me.ColumnHeader67.Width = 200
        '
        'stSmsEmailList
        '
        Me.stSmsEmailList.BackColor = System.Drawing.Color.Transparent
        Me.stSmsEmailList.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.stSmsEmailList.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.stSmsEmailList.Location = New System.Drawing.Point(1, 588)
        Me.stSmsEmailList.Name = "stSmsEmailList"
        Me.stSmsEmailList.Size = New System.Drawing.Size(1394, 23)
        Me.stSmsEmailList.TabIndex = 46
        '
        'Panel20
        '
        Me.Panel20.BackgroundImage = Global.RenriLia.My.Resources.Resources.tab_search
        Me.Panel20.Controls.Add(Me.dtpEmailDate)
        Me.Panel20.Controls.Add(Me.btnEmailKeyword)
        Me.Panel20.Controls.Add(Me.txtEmailKeyword)
        Me.Panel20.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel20.Location = New System.Drawing.Point(1, 49)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(1394, 40)
        Me.Panel20.TabIndex = 29
        '
        'dtpEmailDate
        '
        Me.dtpEmailDate.BackColor = System.Drawing.Color.White
        Me.dtpEmailDate.fnSetFastDateView = True
        Me.dtpEmailDate.fnSetViewMode = RiverControl.rcDateTermSearch.ViewMode.DateAndTime
        Me.dtpEmailDate.Location = New System.Drawing.Point(8, 8)
        Me.dtpEmailDate.Name = "dtpEmailDate"
        Me.dtpEmailDate.Size = New System.Drawing.Size(304, 25)
        Me.dtpEmailDate.TabIndex = 28
        '
        'btnEmailKeyword
        '
        Me.btnEmailKeyword.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnEmailKeyword.ForeColor = System.Drawing.Color.Black
        Me.btnEmailKeyword.Image = Global.RenriLia.My.Resources.Resources.magnifier
        Me.btnEmailKeyword.Location = New System.Drawing.Point(448, 8)
        Me.btnEmailKeyword.Name = "btnEmailKeyword"
        Me.btnEmailKeyword.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Style6Search
        Me.btnEmailKeyword.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnEmailKeyword.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnEmailKeyword.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnEmailKeyword.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnEmailKeyword.SetFocusMark = True
        Me.btnEmailKeyword.SetImageXGap = 0
        Me.btnEmailKeyword.SetImageYGap = 0
        Me.btnEmailKeyword.SetLeftRounding = True
        Me.btnEmailKeyword.SetOnOff = True
        Me.btnEmailKeyword.SetRightRounding = True
        Me.btnEmailKeyword.SetSubTextMode = False
        Me.btnEmailKeyword.SetXGap = 0
        Me.btnEmailKeyword.SetYGap = 0
        Me.btnEmailKeyword.Size = New System.Drawing.Size(64, 25)
        Me.btnEmailKeyword.TabIndex = 4
        Me.btnEmailKeyword.Text = "찾기"
        Me.btnEmailKeyword.UseVisualStyleBackColor = False
        '
        'txtEmailKeyword
        '
        Me.txtEmailKeyword.BackColor = System.Drawing.Color.White
        Me.txtEmailKeyword.ForeColor = System.Drawing.Color.Black
        Me.txtEmailKeyword.Location = New System.Drawing.Point(312, 8)
        Me.txtEmailKeyword.MaxLength = 40
        Me.txtEmailKeyword.Name = "txtEmailKeyword"
        Me.txtEmailKeyword.SetBackColor = System.Drawing.Color.White
        Me.txtEmailKeyword.SetBackColorChange = True
        Me.txtEmailKeyword.SetEnterToTabTF = False
        Me.txtEmailKeyword.SetForeColor = System.Drawing.Color.Black
        Me.txtEmailKeyword.SetInputAutoComma = False
        Me.txtEmailKeyword.SetInputDecimalPoint = False
        Me.txtEmailKeyword.SetInputMinus = False
        Me.txtEmailKeyword.SetInputNumber = False
        Me.txtEmailKeyword.SetInputPlus = False
        Me.txtEmailKeyword.Size = New System.Drawing.Size(128, 25)
        Me.txtEmailKeyword.TabIndex = 3
        Me.txtEmailKeyword.TextDefault = "검색어"
        '
        'Panel21
        '
        Me.Panel21.BackColor = System.Drawing.Color.DarkGray
        Me.Panel21.BackgroundImage = Global.RenriLia.My.Resources.Resources.back_buttons
        Me.Panel21.Controls.Add(Me.btnEmailCall)
        Me.Panel21.Controls.Add(Me.btnEmailSms)
        Me.Panel21.Controls.Add(Me.Label31)
        Me.Panel21.Controls.Add(Me.btnEmailMemberPopup)
        Me.Panel21.Controls.Add(Me.btnEmailDetail)
        Me.Panel21.Controls.Add(Me.btnEmailRefresh)
        Me.Panel21.Controls.Add(Me.Label33)
        Me.Panel21.Controls.Add(Me.btnEmailExcel)
        Me.Panel21.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel21.Location = New System.Drawing.Point(1, 1)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(1394, 48)
        Me.Panel21.TabIndex = 28
        '
        'btnEmailCall
        '
        Me.btnEmailCall.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnEmailCall.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Excel
        Me.btnEmailCall.fnHelpButton = False
        Me.btnEmailCall.fnRightPadding = 8
        Me.btnEmailCall.fnSoftButton = True
        Me.btnEmailCall.Location = New System.Drawing.Point(256, 8)
        Me.btnEmailCall.Name = "btnEmailCall"
        Me.btnEmailCall.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Style0Normal
        Me.btnEmailCall.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnEmailCall.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnEmailCall.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnEmailCall.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnEmailCall.SetFocusMark = True
        Me.btnEmailCall.SetImageXGap = 0
        Me.btnEmailCall.SetImageYGap = 0
        Me.btnEmailCall.SetLeftRounding = True
        Me.btnEmailCall.SetOnOff = True
        Me.btnEmailCall.SetRightRounding = True
        Me.btnEmailCall.SetSubTextMode = False
        Me.btnEmailCall.SetXGap = 0
        Me.btnEmailCall.SetYGap = 0
        Me.btnEmailCall.Size = New System.Drawing.Size(80, 32)
        Me.btnEmailCall.TabIndex = 34
        Me.btnEmailCall.Text = "전화걸기"
        Me.btnEmailCall.UseVisualStyleBackColor = False
        '
        'btnEmailSms
        '
        Me.btnEmailSms.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnEmailSms.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Excel
        Me.btnEmailSms.fnHelpButton = False
        Me.btnEmailSms.fnRightPadding = 8
        Me.btnEmailSms.fnSoftButton = True
        Me.btnEmailSms.Location = New System.Drawing.Point(336, 8)
        Me.btnEmailSms.Name = "btnEmailSms"
        Me.btnEmailSms.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Style0Normal
        Me.btnEmailSms.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnEmailSms.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnEmailSms.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnEmailSms.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnEmailSms.SetFocusMark = True
        Me.btnEmailSms.SetImageXGap = 0
        Me.btnEmailSms.SetImageYGap = 0
        Me.btnEmailSms.SetLeftRounding = True
        Me.btnEmailSms.SetOnOff = True
        Me.btnEmailSms.SetRightRounding = True
        Me.btnEmailSms.SetSubTextMode = False
        Me.btnEmailSms.SetXGap = 0
        Me.btnEmailSms.SetYGap = 0
        Me.btnEmailSms.Size = New System.Drawing.Size(80, 32)
        Me.btnEmailSms.TabIndex = 33
        Me.btnEmailSms.Text = "메시지"
        Me.btnEmailSms.UseVisualStyleBackColor = False
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label31.Image = CType(resources.GetObject("Label31.Image"), System.Drawing.Image)
        Me.Label31.Location = New System.Drawing.Point(144, 8)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(8, 32)
        Me.Label31.TabIndex = 28
        '
        'btnEmailMemberPopup
        '
        Me.btnEmailMemberPopup.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnEmailMemberPopup.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Refresh
        Me.btnEmailMemberPopup.fnHelpButton = False
        Me.btnEmailMemberPopup.fnRightPadding = 0
        Me.btnEmailMemberPopup.fnSoftButton = True
        Me.btnEmailMemberPopup.Image = Global.RenriLia.My.Resources.Resources.application_double
        Me.btnEmailMemberPopup.Location = New System.Drawing.Point(48, 8)
        Me.btnEmailMemberPopup.Name = "btnEmailMemberPopup"
        Me.btnEmailMemberPopup.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Style0Normal
        Me.btnEmailMemberPopup.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnEmailMemberPopup.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnEmailMemberPopup.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnEmailMemberPopup.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnEmailMemberPopup.SetFocusMark = True
        Me.btnEmailMemberPopup.SetImageXGap = 0
        Me.btnEmailMemberPopup.SetImageYGap = 0
        Me.btnEmailMemberPopup.SetLeftRounding = True
        Me.btnEmailMemberPopup.SetOnOff = True
        Me.btnEmailMemberPopup.SetRightRounding = True
        Me.btnEmailMemberPopup.SetSubTextMode = False
        Me.btnEmailMemberPopup.SetXGap = 0
        Me.btnEmailMemberPopup.SetYGap = 0
        Me.btnEmailMemberPopup.Size = New System.Drawing.Size(88, 32)
        Me.btnEmailMemberPopup.TabIndex = 27
        Me.btnEmailMemberPopup.Text = "회원정보"
        Me.btnEmailMemberPopup.UseVisualStyleBackColor = False
        '
        'btnEmailDetail
        '
        Me.btnEmailDetail.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnEmailDetail.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Custom
        Me.btnEmailDetail.fnHelpButton = False
        Me.btnEmailDetail.fnRightPadding = 0
        Me.btnEmailDetail.fnSoftButton = True
        Me.btnEmailDetail.Location = New System.Drawing.Point(160, 8)
        Me.btnEmailDetail.Name = "btnEmailDetail"
        Me.btnEmailDetail.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Style0Normal
        Me.btnEmailDetail.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnEmailDetail.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnEmailDetail.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnEmailDetail.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnEmailDetail.SetFocusMark = True
        Me.btnEmailDetail.SetImageXGap = 0
        Me.btnEmailDetail.SetImageYGap = 0
        Me.btnEmailDetail.SetLeftRounding = True
        Me.btnEmailDetail.SetOnOff = True
        Me.btnEmailDetail.SetRightRounding = True
        Me.btnEmailDetail.SetSubTextMode = False
        Me.btnEmailDetail.SetXGap = 0
        Me.btnEmailDetail.SetYGap = 0
        Me.btnEmailDetail.Size = New System.Drawing.Size(72, 32)
        Me.btnEmailDetail.TabIndex = 13
        Me.btnEmailDetail.Text = "상세 정보"
        Me.btnEmailDetail.UseVisualStyleBackColor = False
        '
        'btnEmailRefresh
        '
        Me.btnEmailRefresh.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnEmailRefresh.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Refresh
        Me.btnEmailRefresh.fnHelpButton = False
        Me.btnEmailRefresh.fnRightPadding = 0
        Me.btnEmailRefresh.fnSoftButton = True
        Me.btnEmailRefresh.Image = Global.RenriLia.My.Resources.Resources.arrow_refresh
        Me.btnEmailRefresh.Location = New System.Drawing.Point(8, 8)
        Me.btnEmailRefresh.Name = "btnEmailRefresh"
        Me.btnEmailRefresh.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Style0Normal
        Me.btnEmailRefresh.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnEmailRefresh.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnEmailRefresh.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnEmailRefresh.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnEmailRefresh.SetFocusMark = True
        Me.btnEmailRefresh.SetImageXGap = 0
        Me.btnEmailRefresh.SetImageYGap = 0
        Me.btnEmailRefresh.SetLeftRounding = True
        Me.btnEmailRefresh.SetOnOff = True
        Me.btnEmailRefresh.SetRightRounding = True
        Me.btnEmailRefresh.SetSubTextMode = False
        Me.btnEmailRefresh.SetXGap = 0
        Me.btnEmailRefresh.SetYGap = 0
        Me.btnEmailRefresh.Size = New System.Drawing.Size(32, 32)
        Me.btnEmailRefresh.TabIndex = 5
        Me.btnEmailRefresh.Text = " "
        Me.btnEmailRefresh.UseVisualStyleBackColor = False
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label33.Image = CType(resources.GetObject("Label33.Image"), System.Drawing.Image)
        Me.Label33.Location = New System.Drawing.Point(240, 8)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(8, 32)
        Me.Label33.TabIndex = 1
        '
        'btnEmailExcel
        '
        Me.btnEmailExcel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnEmailExcel.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Excel
        Me.btnEmailExcel.fnHelpButton = False
        Me.btnEmailExcel.fnRightPadding = 0
        Me.btnEmailExcel.fnSoftButton = True
        Me.btnEmailExcel.Location = New System.Drawing.Point(416, 8)
        Me.btnEmailExcel.Name = "btnEmailExcel"
        Me.btnEmailExcel.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Style0Normal
        Me.btnEmailExcel.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnEmailExcel.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnEmailExcel.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnEmailExcel.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnEmailExcel.SetFocusMark = True
        Me.btnEmailExcel.SetImageXGap = 0
        Me.btnEmailExcel.SetImageYGap = 0
        Me.btnEmailExcel.SetLeftRounding = True
        Me.btnEmailExcel.SetOnOff = True
        Me.btnEmailExcel.SetRightRounding = True
        Me.btnEmailExcel.SetSubTextMode = False
        Me.btnEmailExcel.SetXGap = 0
        Me.btnEmailExcel.SetYGap = 0
        Me.btnEmailExcel.Size = New System.Drawing.Size(72, 32)
        Me.btnEmailExcel.TabIndex = 3
        Me.btnEmailExcel.Text = "엑셀"
        Me.btnEmailExcel.UseVisualStyleBackColor = False
        '
        'tab080Deny
        '
        Me.tab080Deny.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.tab080Deny.Controls.Add(Me.RiverPanel3)
        Me.tab080Deny.Location = New System.Drawing.Point(4, 34)
        Me.tab080Deny.Margin = New System.Windows.Forms.Padding(0)
        Me.tab080Deny.Name = "tab080Deny"
        Me.tab080Deny.Padding = New System.Windows.Forms.Padding(5, 7, 7, 6)
        Me.tab080Deny.Size = New System.Drawing.Size(1408, 625)
        Me.tab080Deny.TabIndex = 7
        Me.tab080Deny.Text = "080 거부 현황"
        '
        'RiverPanel3
        '
        Me.RiverPanel3.Controls.Add(Me.lvDenyList)
        Me.RiverPanel3.Controls.Add(Me.slDeny)
        Me.RiverPanel3.Controls.Add(Me.Panel16)
        Me.RiverPanel3.Controls.Add(Me.Panel17)
        Me.RiverPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RiverPanel3.fnSetDiameter = 0
        Me.RiverPanel3.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.RiverPanel3.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.RiverPanel3.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.RiverPanel3.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.RiverPanel3.Location = New System.Drawing.Point(5, 7)
        Me.RiverPanel3.Name = "RiverPanel3"
        Me.RiverPanel3.Padding = New System.Windows.Forms.Padding(1)
        Me.RiverPanel3.Size = New System.Drawing.Size(1396, 612)
        Me.RiverPanel3.TabIndex = 4
        '
        'lvDenyList
        '
        Me.lvDenyList.AllowColumnReorder = True
        Me.lvDenyList.AutoNoResult = True
        Me.lvDenyList.AutoSort = True
        Me.lvDenyList.AutoSortEndUpdate = True
        Me.lvDenyList.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lvDenyList.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.chMemberNoBank, Me.chMemberNameBank, Me.chCallNameBank, Me.chNickNameBank, Me.chDenyMemberGroup, Me.chGenderBank, Me.chMobile1Bank, Me.ColumnHeader8, Me.ColumnHeader10, Me.ColumnHeader11})
        Me.lvDenyList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lvDenyList.fnSetColumnSizeSaveTF = True
        Me.lvDenyList.fnSetCopyTF = True
        Me.lvDenyList.fnSetDelTF = True
        Me.lvDenyList.fnUseFilterTF = False
        Me.lvDenyList.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lvDenyList.FullRowSelect = True
        Me.lvDenyList.GridLines = True
        Me.lvDenyList.HideSelection = False
        Me.lvDenyList.Location = New System.Drawing.Point(1, 89)
        Me.lvDenyList.MultiSelect = False
        Me.lvDenyList.Name = "lvDenyList"
        Me.lvDenyList.Size = New System.Drawing.Size(1394, 499)
        Me.lvDenyList.TabIndex = 48
        Me.lvDenyList.UseCompatibleStateImageBehavior = False
        Me.lvDenyList.View = System.Windows.Forms.View.Details
        '
        'chMemberNoBank
        '
        Me.chMemberNoBank.Text = "회원번호"
        Me.chMemberNoBank.Width = 100
        '
        'chMemberNameBank
        '
        Me.chMemberNameBank.Text = "이름"
        Me.chMemberNameBank.Width = 80
        '
        'chCallNameBank
        '
        Me.chCallNameBank.Text = "호칭"
        '
        'chNickNameBank
        '
        Me.chNickNameBank.Text = "별명"
        Me.chNickNameBank.Width = 80
        '
        'chDenyMemberGroup
        '
        Me.chDenyMemberGroup.Text = "그룹"
        Me.chDenyMemberGroup.Width = 80
        '
        'chGenderBank
        '
        Me.chGenderBank.Text = "성별"
        Me.chGenderBank.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'chMobile1Bank
        '
        Me.chMobile1Bank.Text = "휴대폰"
        Me.chMobile1Bank.Width = 100
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Text = "전송 메시지"
        Me.ColumnHeader8.Width = 300
        '
        'ColumnHeader10
        '
        Me.ColumnHeader10.Text = "전송일시"
        Me.ColumnHeader10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader10.Width = 120
        '
        'ColumnHeader11
        '
        Me.ColumnHeader11.Text = "거부등록일시"
        Me.ColumnHeader11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader11.Width = 120
        '
        'slDeny
        '
        Me.slDeny.BackColor = System.Drawing.Color.Transparent
        Me.slDeny.Dock = System.Windows.Forms.DockStyle.Bottom
    End Sub

End Class
