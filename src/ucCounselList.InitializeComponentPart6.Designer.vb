Partial Class ucCounselList
    Inherits RenriLia.uc00UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucCounselList))
        Me.btnQuesRefresh.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Refresh
        Me.btnQuesRefresh.fnHelpButton = False
        Me.btnQuesRefresh.fnRightPadding = 0
        Me.btnQuesRefresh.fnSoftButton = True
        Me.btnQuesRefresh.Image = Global.RenriLia.My.Resources.Resources.arrow_refresh
        Me.btnQuesRefresh.Location = New System.Drawing.Point(8, 8)
        Me.btnQuesRefresh.Name = "btnQuesRefresh"
        Me.btnQuesRefresh.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.ColorNestle
        Me.btnQuesRefresh.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnQuesRefresh.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnQuesRefresh.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnQuesRefresh.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnQuesRefresh.SetFocusMark = True
        Me.btnQuesRefresh.SetImageXGap = 0
        Me.btnQuesRefresh.SetImageYGap = 0
        Me.btnQuesRefresh.SetLeftRounding = True
        Me.btnQuesRefresh.SetOnOff = True
        Me.btnQuesRefresh.SetRightRounding = True
        Me.btnQuesRefresh.SetSubTextMode = False
        Me.btnQuesRefresh.SetXGap = 0
        Me.btnQuesRefresh.SetYGap = 0
        Me.btnQuesRefresh.Size = New System.Drawing.Size(32, 32)
        Me.btnQuesRefresh.TabIndex = 0
        Me.btnQuesRefresh.Text = " "
        Me.btnQuesRefresh.UseVisualStyleBackColor = False
        '
        'tabGallery
        '
        Me.tabGallery.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.tabGallery.Controls.Add(Me.RiverPanel5)
        Me.tabGallery.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.tabGallery.Location = New System.Drawing.Point(4, 34)
        Me.tabGallery.Margin = New System.Windows.Forms.Padding(0)
        Me.tabGallery.Name = "tabGallery"
        Me.tabGallery.Padding = New System.Windows.Forms.Padding(5, 7, 7, 6)
        Me.tabGallery.Size = New System.Drawing.Size(1326, 565)
        Me.tabGallery.TabIndex = 6
        Me.tabGallery.Text = "상담 갤러리"
        '
        'RiverPanel5
        '
        Me.RiverPanel5.Controls.Add(Me.pnlContainer)
        Me.RiverPanel5.Controls.Add(Me.Panel15)
        Me.RiverPanel5.Controls.Add(Me.Panel16)
        Me.RiverPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RiverPanel5.fnSetDiameter = 0
        Me.RiverPanel5.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.RiverPanel5.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.RiverPanel5.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.RiverPanel5.Location = New System.Drawing.Point(5, 7)
        Me.RiverPanel5.Name = "RiverPanel5"
        Me.RiverPanel5.Padding = New System.Windows.Forms.Padding(1)
        Me.RiverPanel5.Size = New System.Drawing.Size(1314, 552)
        Me.RiverPanel5.TabIndex = 2
        '
        'pnlContainer
        '
        Me.pnlContainer.AutoScroll = True
        Me.pnlContainer.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.pnlContainer.Controls.Add(Me.pnlGallery)
        Me.pnlContainer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlContainer.Location = New System.Drawing.Point(1, 89)
        Me.pnlContainer.Name = "pnlContainer"
        Me.pnlContainer.Padding = New System.Windows.Forms.Padding(0, 0, 0, 8)
        Me.pnlContainer.Size = New System.Drawing.Size(1312, 462)
        Me.pnlContainer.TabIndex = 5
        '
        'pnlGallery
        '
        Me.pnlGallery.AutoScroll = True
        Me.pnlGallery.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.pnlGallery.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlGallery.Location = New System.Drawing.Point(0, 0)
        Me.pnlGallery.Name = "pnlGallery"
        Me.pnlGallery.Padding = New System.Windows.Forms.Padding(4)
        Me.pnlGallery.Size = New System.Drawing.Size(1312, 454)
        Me.pnlGallery.TabIndex = 4
        Me.pnlGallery.Visible = False
        '
        'Panel15
        '
        Me.Panel15.BackgroundImage = Global.RenriLia.My.Resources.Resources.tab_search
        Me.Panel15.Controls.Add(Me.dtpCounselDateGallery)
        Me.Panel15.Controls.Add(Me.cboMemberGroupGallery)
        Me.Panel15.Controls.Add(Me.btnKeywordSearchGallery)
        Me.Panel15.Controls.Add(Me.txtSearchKeywordGallery)
        Me.Panel15.Controls.Add(Me.cboCounselUserNameGallery)
        Me.Panel15.Controls.Add(Me.cboCounselDivGallery)
        Me.Panel15.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel15.Location = New System.Drawing.Point(1, 49)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(1312, 40)
        Me.Panel15.TabIndex = 1
        '
        'dtpCounselDateGallery
        '
        Me.dtpCounselDateGallery.BackColor = System.Drawing.Color.White
        Me.dtpCounselDateGallery.fnSetFastDateView = True
        Me.dtpCounselDateGallery.fnSetViewMode = RiverControl.rcDateTermSearch.ViewMode.Month
        Me.dtpCounselDateGallery.Location = New System.Drawing.Point(8, 8)
        Me.dtpCounselDateGallery.Name = "dtpCounselDateGallery"
        Me.dtpCounselDateGallery.Size = New System.Drawing.Size(408, 25)
        Me.dtpCounselDateGallery.TabIndex = 12
        '
        'cboMemberGroupGallery
        '
        Me.cboMemberGroupGallery.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboMemberGroupGallery.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMemberGroupGallery.fnSetDefaultTextColor = True
        Me.cboMemberGroupGallery.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboMemberGroupGallery.ItemHeight = 19
        Me.cboMemberGroupGallery.Location = New System.Drawing.Point(416, 8)
        Me.cboMemberGroupGallery.Name = "cboMemberGroupGallery"
        Me.cboMemberGroupGallery.Size = New System.Drawing.Size(120, 25)
        Me.cboMemberGroupGallery.TabIndex = 10
        '
        'btnKeywordSearchGallery
        '
        Me.btnKeywordSearchGallery.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnKeywordSearchGallery.ForeColor = System.Drawing.Color.Black
        Me.btnKeywordSearchGallery.Image = Global.RenriLia.My.Resources.Resources.magnifier
        Me.btnKeywordSearchGallery.Location = New System.Drawing.Point(928, 8)
        Me.btnKeywordSearchGallery.Name = "btnKeywordSearchGallery"
        Me.btnKeywordSearchGallery.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.ColorDefault
        Me.btnKeywordSearchGallery.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnKeywordSearchGallery.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnKeywordSearchGallery.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnKeywordSearchGallery.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnKeywordSearchGallery.SetFocusMark = True
        Me.btnKeywordSearchGallery.SetImageXGap = 0
        Me.btnKeywordSearchGallery.SetImageYGap = 0
        Me.btnKeywordSearchGallery.SetLeftRounding = True
        Me.btnKeywordSearchGallery.SetOnOff = True
        Me.btnKeywordSearchGallery.SetRightRounding = True
        Me.btnKeywordSearchGallery.SetSubTextMode = False
        Me.btnKeywordSearchGallery.SetXGap = 0
        Me.btnKeywordSearchGallery.SetYGap = 0
        Me.btnKeywordSearchGallery.Size = New System.Drawing.Size(64, 25)
        Me.btnKeywordSearchGallery.TabIndex = 9
        Me.btnKeywordSearchGallery.Text = "찾기"
        Me.btnKeywordSearchGallery.UseVisualStyleBackColor = False
        '
        'txtSearchKeywordGallery
        '
        Me.txtSearchKeywordGallery.BackColor = System.Drawing.Color.White
        Me.txtSearchKeywordGallery.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtSearchKeywordGallery.ForeColor = System.Drawing.Color.Black
        Me.txtSearchKeywordGallery.Location = New System.Drawing.Point(800, 8)
        Me.txtSearchKeywordGallery.MaxLength = 40
        Me.txtSearchKeywordGallery.Name = "txtSearchKeywordGallery"
        Me.txtSearchKeywordGallery.SetBackColor = System.Drawing.Color.White
        Me.txtSearchKeywordGallery.SetBackColorChange = True
        Me.txtSearchKeywordGallery.SetEnterToTabTF = False
        Me.txtSearchKeywordGallery.SetForeColor = System.Drawing.Color.Black
        Me.txtSearchKeywordGallery.SetInputAutoComma = False
        Me.txtSearchKeywordGallery.SetInputDecimalPoint = False
        Me.txtSearchKeywordGallery.SetInputMinus = False
        Me.txtSearchKeywordGallery.SetInputNumber = False
        Me.txtSearchKeywordGallery.SetInputPlus = False
        Me.txtSearchKeywordGallery.Size = New System.Drawing.Size(120, 25)
        Me.txtSearchKeywordGallery.TabIndex = 8
        Me.txtSearchKeywordGallery.TextDefault = "검색어"
        '
        'cboCounselUserNameGallery
        '
        Me.cboCounselUserNameGallery.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboCounselUserNameGallery.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCounselUserNameGallery.fnSetDefaultTextColor = True
        Me.cboCounselUserNameGallery.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboCounselUserNameGallery.ItemHeight = 19
        Me.cboCounselUserNameGallery.Location = New System.Drawing.Point(672, 8)
        Me.cboCounselUserNameGallery.Name = "cboCounselUserNameGallery"
        Me.cboCounselUserNameGallery.Size = New System.Drawing.Size(120, 25)
        Me.cboCounselUserNameGallery.TabIndex = 7
        '
        'cboCounselDivGallery
        '
        Me.cboCounselDivGallery.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboCounselDivGallery.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCounselDivGallery.fnSetDefaultTextColor = True
        Me.cboCounselDivGallery.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboCounselDivGallery.ItemHeight = 19
        Me.cboCounselDivGallery.Location = New System.Drawing.Point(544, 8)
        Me.cboCounselDivGallery.Name = "cboCounselDivGallery"
        Me.cboCounselDivGallery.Size = New System.Drawing.Size(120, 25)
        Me.cboCounselDivGallery.TabIndex = 6
        '
        'Panel16
        '
        Me.Panel16.BackColor = System.Drawing.Color.DarkGray
        Me.Panel16.BackgroundImage = Global.RenriLia.My.Resources.Resources.back_buttons
        Me.Panel16.Controls.Add(Me.Label37)
        Me.Panel16.Controls.Add(Me.btnPhotoSaveAll)
        Me.Panel16.Controls.Add(Me.btnGallerySms)
        Me.Panel16.Controls.Add(Me.Label17)
        Me.Panel16.Controls.Add(Me.btnGalleryDetail)
        Me.Panel16.Controls.Add(Me.Label12)
        Me.Panel16.Controls.Add(Me.btnMemberPopupGallery)
        Me.Panel16.Controls.Add(Me.btnCounselModifyGallery)
        Me.Panel16.Controls.Add(Me.btnRefreshGallery)
        Me.Panel16.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel16.Location = New System.Drawing.Point(1, 1)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(1312, 48)
        Me.Panel16.TabIndex = 0
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label37.Image = Global.RenriLia.My.Resources.Resources.menu_div
        Me.Label37.Location = New System.Drawing.Point(336, 8)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(8, 32)
        Me.Label37.TabIndex = 29
        '
        'btnPhotoSaveAll
        '
        Me.btnPhotoSaveAll.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnPhotoSaveAll.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Save
        Me.btnPhotoSaveAll.fnHelpButton = False
        Me.btnPhotoSaveAll.fnRightPadding = 0
        Me.btnPhotoSaveAll.fnSoftButton = True
        Me.btnPhotoSaveAll.Location = New System.Drawing.Point(352, 8)
        Me.btnPhotoSaveAll.Name = "btnPhotoSaveAll"
        Me.btnPhotoSaveAll.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.ColorNestle
        Me.btnPhotoSaveAll.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnPhotoSaveAll.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnPhotoSaveAll.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnPhotoSaveAll.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnPhotoSaveAll.SetFocusMark = True
        Me.btnPhotoSaveAll.SetImageXGap = 0
        Me.btnPhotoSaveAll.SetImageYGap = 0
        Me.btnPhotoSaveAll.SetLeftRounding = True
        Me.btnPhotoSaveAll.SetOnOff = True
        Me.btnPhotoSaveAll.SetRightRounding = True
        Me.btnPhotoSaveAll.SetSubTextMode = False
        Me.btnPhotoSaveAll.SetXGap = 0
        Me.btnPhotoSaveAll.SetYGap = 0
        Me.btnPhotoSaveAll.Size = New System.Drawing.Size(112, 32)
        Me.btnPhotoSaveAll.TabIndex = 30
        Me.btnPhotoSaveAll.Text = "사진 모두 저장"
        Me.btnPhotoSaveAll.UseVisualStyleBackColor = False
        '
        'btnGallerySms
        '
        Me.btnGallerySms.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnGallerySms.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Mail
        Me.btnGallerySms.fnHelpButton = False
        Me.btnGallerySms.fnRightPadding = 0
        Me.btnGallerySms.fnSoftButton = True
        Me.btnGallerySms.Location = New System.Drawing.Point(488, 8)
        Me.btnGallerySms.Name = "btnGallerySms"
        Me.btnGallerySms.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.ColorNestle
        Me.btnGallerySms.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnGallerySms.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnGallerySms.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnGallerySms.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnGallerySms.SetFocusMark = True
        Me.btnGallerySms.SetImageXGap = 0
        Me.btnGallerySms.SetImageYGap = 0
        Me.btnGallerySms.SetLeftRounding = True
        Me.btnGallerySms.SetOnOff = True
        Me.btnGallerySms.SetRightRounding = True
        Me.btnGallerySms.SetSubTextMode = False
        Me.btnGallerySms.SetXGap = 0
        Me.btnGallerySms.SetYGap = 0
        Me.btnGallerySms.Size = New System.Drawing.Size(72, 32)
        Me.btnGallerySms.TabIndex = 28
        Me.btnGallerySms.Text = "메시지"
        Me.btnGallerySms.UseVisualStyleBackColor = False
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label17.Image = CType(resources.GetObject("Label17.Image"), System.Drawing.Image)
        Me.Label17.Location = New System.Drawing.Point(472, 8)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(8, 32)
        Me.Label17.TabIndex = 27
        '
        'btnGalleryDetail
        '
        Me.btnGalleryDetail.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnGalleryDetail.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Reservation
        Me.btnGalleryDetail.fnHelpButton = False
        Me.btnGalleryDetail.fnRightPadding = 0
        Me.btnGalleryDetail.fnSoftButton = True
        Me.btnGalleryDetail.Image = Global.RenriLia.My.Resources.Resources.chart_pie
        Me.btnGalleryDetail.Location = New System.Drawing.Point(144, 8)
        Me.btnGalleryDetail.Name = "btnGalleryDetail"
        Me.btnGalleryDetail.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.ColorNestle
        Me.btnGalleryDetail.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnGalleryDetail.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnGalleryDetail.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnGalleryDetail.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnGalleryDetail.SetFocusMark = True
        Me.btnGalleryDetail.SetImageXGap = 0
        Me.btnGalleryDetail.SetImageYGap = 0
        Me.btnGalleryDetail.SetLeftRounding = True
        Me.btnGalleryDetail.SetOnOff = True
        Me.btnGalleryDetail.SetRightRounding = True
        Me.btnGalleryDetail.SetSubTextMode = False
        Me.btnGalleryDetail.SetXGap = 0
        Me.btnGalleryDetail.SetYGap = 0
        Me.btnGalleryDetail.Size = New System.Drawing.Size(88, 32)
        Me.btnGalleryDetail.TabIndex = 26
        Me.btnGalleryDetail.Text = "상담차트"
        Me.btnGalleryDetail.UseVisualStyleBackColor = False
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label12.Image = Global.RenriLia.My.Resources.Resources.menu_div
        Me.Label12.Location = New System.Drawing.Point(240, 8)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(8, 32)
        Me.Label12.TabIndex = 6
        '
        'btnMemberPopupGallery
        '
        Me.btnMemberPopupGallery.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnMemberPopupGallery.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Refresh
        Me.btnMemberPopupGallery.fnHelpButton = False
        Me.btnMemberPopupGallery.fnRightPadding = 0
        Me.btnMemberPopupGallery.fnSoftButton = True
        Me.btnMemberPopupGallery.Image = Global.RenriLia.My.Resources.Resources.application_double
        Me.btnMemberPopupGallery.Location = New System.Drawing.Point(48, 8)
        Me.btnMemberPopupGallery.Name = "btnMemberPopupGallery"
        Me.btnMemberPopupGallery.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.ColorNestle
        Me.btnMemberPopupGallery.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMemberPopupGallery.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMemberPopupGallery.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMemberPopupGallery.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMemberPopupGallery.SetFocusMark = True
        Me.btnMemberPopupGallery.SetImageXGap = 0
        Me.btnMemberPopupGallery.SetImageYGap = 0
        Me.btnMemberPopupGallery.SetLeftRounding = True
        Me.btnMemberPopupGallery.SetOnOff = True
        Me.btnMemberPopupGallery.SetRightRounding = True
        Me.btnMemberPopupGallery.SetSubTextMode = False
        Me.btnMemberPopupGallery.SetXGap = 0
        Me.btnMemberPopupGallery.SetYGap = 0
        Me.btnMemberPopupGallery.Size = New System.Drawing.Size(88, 32)
        Me.btnMemberPopupGallery.TabIndex = 5
        Me.btnMemberPopupGallery.Text = "회원정보"
        Me.btnMemberPopupGallery.UseVisualStyleBackColor = False
        '
        'btnCounselModifyGallery
        '
        Me.btnCounselModifyGallery.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnCounselModifyGallery.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Reservation
        Me.btnCounselModifyGallery.fnHelpButton = False
        Me.btnCounselModifyGallery.fnRightPadding = 0
        Me.btnCounselModifyGallery.fnSoftButton = True
        Me.btnCounselModifyGallery.Location = New System.Drawing.Point(256, 8)
        Me.btnCounselModifyGallery.Name = "btnCounselModifyGallery"
        Me.btnCounselModifyGallery.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.ColorNestle
        Me.btnCounselModifyGallery.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnCounselModifyGallery.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnCounselModifyGallery.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnCounselModifyGallery.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnCounselModifyGallery.SetFocusMark = True
        Me.btnCounselModifyGallery.SetImageXGap = 0
        Me.btnCounselModifyGallery.SetImageYGap = 0
        Me.btnCounselModifyGallery.SetLeftRounding = True
        Me.btnCounselModifyGallery.SetOnOff = True
        Me.btnCounselModifyGallery.SetRightRounding = True
        Me.btnCounselModifyGallery.SetSubTextMode = False
        Me.btnCounselModifyGallery.SetXGap = 0
        Me.btnCounselModifyGallery.SetYGap = 0
        Me.btnCounselModifyGallery.Size = New System.Drawing.Size(72, 32)
        Me.btnCounselModifyGallery.TabIndex = 7
        Me.btnCounselModifyGallery.Text = "상담 수정"
        Me.btnCounselModifyGallery.UseVisualStyleBackColor = False
        '
        'btnRefreshGallery
        '
        Me.btnRefreshGallery.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnRefreshGallery.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Refresh
        Me.btnRefreshGallery.fnHelpButton = False
        Me.btnRefreshGallery.fnRightPadding = 0
        Me.btnRefreshGallery.fnSoftButton = True
        Me.btnRefreshGallery.Image = Global.RenriLia.My.Resources.Resources.arrow_refresh
        Me.btnRefreshGallery.Location = New System.Drawing.Point(8, 8)
        Me.btnRefreshGallery.Name = "btnRefreshGallery"
        Me.btnRefreshGallery.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.ColorNestle
        Me.btnRefreshGallery.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnRefreshGallery.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnRefreshGallery.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnRefreshGallery.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnRefreshGallery.SetFocusMark = True
        Me.btnRefreshGallery.SetImageXGap = 0
        Me.btnRefreshGallery.SetImageYGap = 0
        Me.btnRefreshGallery.SetLeftRounding = True
        Me.btnRefreshGallery.SetOnOff = True
        Me.btnRefreshGallery.SetRightRounding = True
        Me.btnRefreshGallery.SetSubTextMode = False
        Me.btnRefreshGallery.SetXGap = 0
        Me.btnRefreshGallery.SetYGap = 0
        Me.btnRefreshGallery.Size = New System.Drawing.Size(32, 32)
        Me.btnRefreshGallery.TabIndex = 0
        Me.btnRefreshGallery.Text = " "
        Me.btnRefreshGallery.UseVisualStyleBackColor = False
        '
        'imgNew
        '
        Me.imgNew.ImageStream = CType(resources.GetObject("imgNew.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgNew.TransparentColor = System.Drawing.Color.Transparent
        Me.imgNew.Images.SetKeyName(0, "default_newarticle_10x10.png")
        '
        'BackgroundWorker1
        '
        Me.BackgroundWorker1.WorkerReportsProgress = True
        Me.BackgroundWorker1.WorkerSupportsCancellation = True
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.Image = CType(resources.GetObject("Label1.Image"), System.Drawing.Image)
        Me.Label1.Location = New System.Drawing.Point(832, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(8, 32)
        Me.Label1.TabIndex = 11
        '
        'btnCounselRemoveAll
        '
        Me.btnCounselRemoveAll.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnCounselRemoveAll.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Reservation
        Me.btnCounselRemoveAll.fnHelpButton = False
        Me.btnCounselRemoveAll.fnRightPadding = 0
        Me.btnCounselRemoveAll.fnSoftButton = True
        Me.btnCounselRemoveAll.Location = New System.Drawing.Point(496, 8)
        Me.btnCounselRemoveAll.Name = "btnCounselRemoveAll"
        Me.btnCounselRemoveAll.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.ColorNestle
        Me.btnCounselRemoveAll.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnCounselRemoveAll.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnCounselRemoveAll.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnCounselRemoveAll.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnCounselRemoveAll.SetFocusMark = True
        Me.btnCounselRemoveAll.SetImageXGap = 0
        Me.btnCounselRemoveAll.SetImageYGap = 0
        Me.btnCounselRemoveAll.SetLeftRounding = True
        Me.btnCounselRemoveAll.SetOnOff = True
        Me.btnCounselRemoveAll.SetRightRounding = True
        Me.btnCounselRemoveAll.SetSubTextMode = False
        Me.btnCounselRemoveAll.SetXGap = 0
        Me.btnCounselRemoveAll.SetYGap = 0
        Me.btnCounselRemoveAll.Size = New System.Drawing.Size(72, 32)
        Me.btnCounselRemoveAll.TabIndex = 40
        Me.btnCounselRemoveAll.Text = "일괄 삭제"
        Me.btnCounselRemoveAll.UseVisualStyleBackColor = False
        '
        'ucCounselList
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "ucCounselList"
        Me.Size = New System.Drawing.Size(1330, 600)
        Me.Controls.SetChildIndex(Me.pnlProgress, 0)
        Me.Controls.SetChildIndex(Me.TabControl1, 0)
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.tabCounseling.ResumeLayout(False)
        Me.RiverPanel2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.tabTable.ResumeLayout(False)
        Me.RiverPanel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.tabCounselReserve.ResumeLayout(False)
        Me.RiverPanel7.ResumeLayout(False)
        Me.Panel13.ResumeLayout(False)
        Me.Panel13.PerformLayout()
        Me.Panel14.ResumeLayout(False)
        Me.tabMonthly.ResumeLayout(False)
        Me.RiverPanel6.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.Panel10.ResumeLayout(False)
        Me.tabCounselQues.ResumeLayout(False)
        Me.RiverPanel3.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.tabQues.ResumeLayout(False)
        Me.RiverPanel8.ResumeLayout(False)
        Me.Panel17.ResumeLayout(False)
        Me.Panel18.ResumeLayout(False)
        Me.Panel11.ResumeLayout(False)
        Me.Panel12.ResumeLayout(False)
        Me.tabGallery.ResumeLayout(False)
        Me.RiverPanel5.ResumeLayout(False)
        Me.pnlContainer.ResumeLayout(False)
        Me.Panel15.ResumeLayout(False)
        Me.Panel15.PerformLayout()
        Me.Panel16.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
