Partial Class ucMemberList
    Inherits uc00UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart7()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucMemberList))
        Me.txtMemberSearchPhoto.SetForeColor = System.Drawing.Color.Black
        Me.txtMemberSearchPhoto.SetInputAutoComma = False
        Me.txtMemberSearchPhoto.SetInputDecimalPoint = False
        Me.txtMemberSearchPhoto.SetInputMinus = False
        Me.txtMemberSearchPhoto.SetInputNumber = False
        Me.txtMemberSearchPhoto.SetInputPlus = False
        Me.txtMemberSearchPhoto.Size = New System.Drawing.Size(120, 25)
        Me.txtMemberSearchPhoto.TabIndex = 10
        Me.txtMemberSearchPhoto.TextDefault = "검색어"
        '
        'dtpPhotoRegDate
        '
        Me.dtpPhotoRegDate.BackColor = System.Drawing.Color.White
        Me.dtpPhotoRegDate.fnSetFastDateView = True
        Me.dtpPhotoRegDate.fnSetViewMode = RiverControl.rcDateTermSearch.ViewMode.Month
        Me.dtpPhotoRegDate.Location = New System.Drawing.Point(0, 4)
        Me.dtpPhotoRegDate.Name = "dtpPhotoRegDate"
        Me.dtpPhotoRegDate.Size = New System.Drawing.Size(408, 25)
        Me.dtpPhotoRegDate.TabIndex = 2
        '
        'chkPhotoAlbumDiv
        '
        Me.chkPhotoAlbumDiv.BackColor = System.Drawing.Color.Transparent
        Me.chkPhotoAlbumDiv.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.chkPhotoAlbumDiv.Checked = True
        Me.chkPhotoAlbumDiv.fn3rdStatus = False
        Me.chkPhotoAlbumDiv.fnChecked = True
        Me.chkPhotoAlbumDiv.fnSelected = 0
        Me.chkPhotoAlbumDiv.fnSet3rdText = "Center"
        Me.chkPhotoAlbumDiv.fnSet3rdValue = "1"
        Me.chkPhotoAlbumDiv.fnSetOffText = "회원별"
        Me.chkPhotoAlbumDiv.fnSetOffValue = "2"
        Me.chkPhotoAlbumDiv.fnSetOnText = "등록순"
        Me.chkPhotoAlbumDiv.fnSetOnValue = "0"
        Me.chkPhotoAlbumDiv.Location = New System.Drawing.Point(8, 8)
        Me.chkPhotoAlbumDiv.Name = "chkPhotoAlbumDiv"
        Me.chkPhotoAlbumDiv.Selected = 0
        Me.chkPhotoAlbumDiv.Size = New System.Drawing.Size(128, 24)
        Me.chkPhotoAlbumDiv.TabIndex = 10
        '
        'Panel20
        '
        Me.Panel20.BackColor = System.Drawing.Color.DarkGray
        Me.Panel20.BackgroundImage = My.Resources.Resources.back_buttons
        Me.Panel20.Controls.Add(Me.Label37)
        Me.Panel20.Controls.Add(Me.btnPhotoSaveAll)
        Me.Panel20.Controls.Add(Me.Label21)
        Me.Panel20.Controls.Add(Me.btnAlbumMemberPopup)
        Me.Panel20.Controls.Add(Me.btnAlbumMemberPhotoAdd)
        Me.Panel20.Controls.Add(Me.btnAlbumRefresh)
        Me.Panel20.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel20.Location = New System.Drawing.Point(1, 1)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(1498, 48)
        Me.Panel20.TabIndex = 0
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label37.Image = My.Resources.Resources.menu_div
        Me.Label37.Location = New System.Drawing.Point(240, 8)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(8, 32)
        Me.Label37.TabIndex = 8
        '
        'btnPhotoSaveAll
        '
        Me.btnPhotoSaveAll.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnPhotoSaveAll.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Export
        Me.btnPhotoSaveAll.fnHelpButton = False
        Me.btnPhotoSaveAll.fnRightPadding = 0
        Me.btnPhotoSaveAll.fnSoftButton = True
        Me.btnPhotoSaveAll.Location = New System.Drawing.Point(256, 8)
        Me.btnPhotoSaveAll.Name = "btnPhotoSaveAll"
        Me.btnPhotoSaveAll.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Reverse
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
        Me.btnPhotoSaveAll.TabIndex = 9
        Me.btnPhotoSaveAll.Text = "사진 모두 저장"
        Me.btnPhotoSaveAll.UseVisualStyleBackColor = False
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label21.Image = My.Resources.Resources.menu_div
        Me.Label21.Location = New System.Drawing.Point(144, 8)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(8, 32)
        Me.Label21.TabIndex = 6
        '
        'btnAlbumMemberPopup
        '
        Me.btnAlbumMemberPopup.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnAlbumMemberPopup.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Window
        Me.btnAlbumMemberPopup.fnHelpButton = False
        Me.btnAlbumMemberPopup.fnRightPadding = 0
        Me.btnAlbumMemberPopup.fnSoftButton = True
        Me.btnAlbumMemberPopup.Image = My.Resources.Resources.application_double
        Me.btnAlbumMemberPopup.Location = New System.Drawing.Point(48, 8)
        Me.btnAlbumMemberPopup.Name = "btnAlbumMemberPopup"
        Me.btnAlbumMemberPopup.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Reverse
        Me.btnAlbumMemberPopup.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnAlbumMemberPopup.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnAlbumMemberPopup.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnAlbumMemberPopup.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnAlbumMemberPopup.SetFocusMark = True
        Me.btnAlbumMemberPopup.SetImageXGap = 0
        Me.btnAlbumMemberPopup.SetImageYGap = 0
        Me.btnAlbumMemberPopup.SetLeftRounding = True
        Me.btnAlbumMemberPopup.SetOnOff = True
        Me.btnAlbumMemberPopup.SetRightRounding = True
        Me.btnAlbumMemberPopup.SetSubTextMode = False
        Me.btnAlbumMemberPopup.SetXGap = 0
        Me.btnAlbumMemberPopup.SetYGap = 0
        Me.btnAlbumMemberPopup.Size = New System.Drawing.Size(88, 32)
        Me.btnAlbumMemberPopup.TabIndex = 5
        Me.btnAlbumMemberPopup.Text = "회원정보"
        Me.btnAlbumMemberPopup.UseVisualStyleBackColor = False
        '
        'btnAlbumMemberPhotoAdd
        '
        Me.btnAlbumMemberPhotoAdd.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnAlbumMemberPhotoAdd.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Basic
        Me.btnAlbumMemberPhotoAdd.fnHelpButton = False
        Me.btnAlbumMemberPhotoAdd.fnRightPadding = 0
        Me.btnAlbumMemberPhotoAdd.fnSoftButton = True
        Me.btnAlbumMemberPhotoAdd.Location = New System.Drawing.Point(160, 8)
        Me.btnAlbumMemberPhotoAdd.Name = "btnAlbumMemberPhotoAdd"
        Me.btnAlbumMemberPhotoAdd.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Reverse
        Me.btnAlbumMemberPhotoAdd.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnAlbumMemberPhotoAdd.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnAlbumMemberPhotoAdd.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnAlbumMemberPhotoAdd.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnAlbumMemberPhotoAdd.SetFocusMark = True
        Me.btnAlbumMemberPhotoAdd.SetImageXGap = 0
        Me.btnAlbumMemberPhotoAdd.SetImageYGap = 0
        Me.btnAlbumMemberPhotoAdd.SetLeftRounding = True
        Me.btnAlbumMemberPhotoAdd.SetOnOff = True
        Me.btnAlbumMemberPhotoAdd.SetRightRounding = True
        Me.btnAlbumMemberPhotoAdd.SetSubTextMode = False
        Me.btnAlbumMemberPhotoAdd.SetXGap = 0
        Me.btnAlbumMemberPhotoAdd.SetYGap = 0
        Me.btnAlbumMemberPhotoAdd.Size = New System.Drawing.Size(72, 32)
        Me.btnAlbumMemberPhotoAdd.TabIndex = 7
        Me.btnAlbumMemberPhotoAdd.Text = "사진 등록"
        Me.btnAlbumMemberPhotoAdd.UseVisualStyleBackColor = False
        '
        'btnAlbumRefresh
        '
        Me.btnAlbumRefresh.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnAlbumRefresh.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Window
        Me.btnAlbumRefresh.fnHelpButton = False
        Me.btnAlbumRefresh.fnRightPadding = 0
        Me.btnAlbumRefresh.fnSoftButton = True
        Me.btnAlbumRefresh.Image = My.Resources.Resources.arrow_refresh
        Me.btnAlbumRefresh.Location = New System.Drawing.Point(8, 8)
        Me.btnAlbumRefresh.Name = "btnAlbumRefresh"
        Me.btnAlbumRefresh.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Reverse
        Me.btnAlbumRefresh.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnAlbumRefresh.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnAlbumRefresh.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnAlbumRefresh.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnAlbumRefresh.SetFocusMark = True
        Me.btnAlbumRefresh.SetImageXGap = 0
        Me.btnAlbumRefresh.SetImageYGap = 0
        Me.btnAlbumRefresh.SetLeftRounding = True
        Me.btnAlbumRefresh.SetOnOff = True
        Me.btnAlbumRefresh.SetRightRounding = True
        Me.btnAlbumRefresh.SetSubTextMode = False
        Me.btnAlbumRefresh.SetXGap = 0
        Me.btnAlbumRefresh.SetYGap = 0
        Me.btnAlbumRefresh.Size = New System.Drawing.Size(32, 32)
        Me.btnAlbumRefresh.TabIndex = 0
        Me.btnAlbumRefresh.Text = " "
        Me.btnAlbumRefresh.UseVisualStyleBackColor = False
        '
        'tabMemberPrivacy
        '
        Me.tabMemberPrivacy.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.tabMemberPrivacy.Controls.Add(Me.RiverPanel15)
        Me.tabMemberPrivacy.Location = New System.Drawing.Point(4, 34)
        Me.tabMemberPrivacy.Name = "tabMemberPrivacy"
        Me.tabMemberPrivacy.Padding = New System.Windows.Forms.Padding(5, 7, 7, 6)
        Me.tabMemberPrivacy.Size = New System.Drawing.Size(1512, 565)
        Me.tabMemberPrivacy.TabIndex = 16
        Me.tabMemberPrivacy.Text = "개인 정보"
        '
        'RiverPanel15
        '
        Me.RiverPanel15.Controls.Add(Me.lvMemberListPrivacy)
        Me.RiverPanel15.Controls.Add(Me.statusPrivacy)
        Me.RiverPanel15.Controls.Add(Me.Panel36)
        Me.RiverPanel15.Controls.Add(Me.Panel37)
        Me.RiverPanel15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RiverPanel15.fnSetDiameter = 0
        Me.RiverPanel15.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.RiverPanel15.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.RiverPanel15.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.RiverPanel15.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.RiverPanel15.Location = New System.Drawing.Point(5, 7)
        Me.RiverPanel15.Name = "RiverPanel15"
        Me.RiverPanel15.Padding = New System.Windows.Forms.Padding(1)
        Me.RiverPanel15.Size = New System.Drawing.Size(1500, 552)
        Me.RiverPanel15.TabIndex = 1
        '
        'lvMemberListPrivacy
        '
        Me.lvMemberListPrivacy.AllowColumnReorder = True
        Me.lvMemberListPrivacy.AutoNoResult = True
        Me.lvMemberListPrivacy.AutoSort = True
        Me.lvMemberListPrivacy.AutoSortEndUpdate = True
        Me.lvMemberListPrivacy.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lvMemberListPrivacy.CheckBoxes = True
        Me.lvMemberListPrivacy.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.chMemberNoPrivacy, Me.chMemberNamePrivacy, Me.chCallNamePrivacy, Me.chNickNamePrivacy, Me.chMemberGroupPrivacy, Me.chGenderPrivacy, Me.chAgeRangePrivacy, Me.chMobile1Privacy, Me.ColumnHeader72, Me.ColumnHeader79, Me.ColumnHeader83, Me.ColumnHeader85, Me.ColumnHeader86, Me.ColumnHeader88, Me.ColumnHeader89, Me.ColumnHeader104, Me.ColumnHeader105, Me.ColumnHeader106, Me.ColumnHeader107, Me.ColumnHeader115, Me.ColumnHeader116})
        Me.lvMemberListPrivacy.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lvMemberListPrivacy.fnSetColumnSizeSaveTF = True
        Me.lvMemberListPrivacy.fnSetCopyTF = False
        Me.lvMemberListPrivacy.fnSetDelTF = True
        Me.lvMemberListPrivacy.fnUseFilterTF = False
        Me.lvMemberListPrivacy.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lvMemberListPrivacy.FullRowSelect = True
        Me.lvMemberListPrivacy.GridLines = True
        Me.lvMemberListPrivacy.HideSelection = False
        Me.lvMemberListPrivacy.Location = New System.Drawing.Point(1, 89)
        Me.lvMemberListPrivacy.Name = "lvMemberListPrivacy"
        Me.lvMemberListPrivacy.Size = New System.Drawing.Size(1498, 439)
        Me.lvMemberListPrivacy.TabIndex = 2
        Me.lvMemberListPrivacy.UseCompatibleStateImageBehavior = False
        Me.lvMemberListPrivacy.View = System.Windows.Forms.View.Details
        '
        'chMemberNoPrivacy
        '
        Me.chMemberNoPrivacy.Text = "회원번호"
        Me.chMemberNoPrivacy.Width = 100
        '
        'chMemberNamePrivacy
        '
        Me.chMemberNamePrivacy.Text = "이름"
        Me.chMemberNamePrivacy.Width = 80
        '
        'chCallNamePrivacy
        '
        Me.chCallNamePrivacy.Text = "호칭"
        '
        'chNickNamePrivacy
        '
        Me.chNickNamePrivacy.Text = "별명"
        Me.chNickNamePrivacy.Width = 80
        '
        'chMemberGroupPrivacy
        '
        Me.chMemberGroupPrivacy.Text = "그룹"
        Me.chMemberGroupPrivacy.Width = 80
        '
        'chGenderPrivacy
        '
        Me.chGenderPrivacy.Text = "성별"
        Me.chGenderPrivacy.Width = 50
        '
        'chAgeRangePrivacy
        '
        Me.chAgeRangePrivacy.Text = "연령"
        Me.chAgeRangePrivacy.Width = 50
        '
        'chMobile1Privacy
        '
        Me.chMobile1Privacy.Text = "휴대폰1"
        Me.chMobile1Privacy.Width = 100
        '
        'ColumnHeader72
        '
        Me.ColumnHeader72.Text = "동의상태"
        Me.ColumnHeader72.Width = 80
        '
        'ColumnHeader79
        '
        Me.ColumnHeader79.Text = "동의매체"
        Me.ColumnHeader79.Width = 100
        '
        'ColumnHeader83
        '
        Me.ColumnHeader83.Text = "동의방법"
        Me.ColumnHeader83.Width = 100
        '
        'ColumnHeader85
        '
        Me.ColumnHeader85.Text = "동의일자"
        Me.ColumnHeader85.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader85.Width = 100
        '
        'ColumnHeader86
        '
        Me.ColumnHeader86.Text = "수집항목"
        Me.ColumnHeader86.Width = 100
        '
        'ColumnHeader88
        '
        Me.ColumnHeader88.Text = "수집목적"
        Me.ColumnHeader88.Width = 100
        '
        'ColumnHeader89
        '
        Me.ColumnHeader89.Text = "보유기간"
        Me.ColumnHeader89.Width = 100
        '
        'ColumnHeader104
        '
        Me.ColumnHeader104.Text = "문자"
        Me.ColumnHeader104.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ColumnHeader105
        '
        Me.ColumnHeader105.Text = "카톡"
        Me.ColumnHeader105.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ColumnHeader106
        '
        Me.ColumnHeader106.Text = "메일"
        Me.ColumnHeader106.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ColumnHeader107
        '
        Me.ColumnHeader107.Text = "광고문자"
        Me.ColumnHeader107.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ColumnHeader115
        '
        Me.ColumnHeader115.Text = "광고카톡"
        Me.ColumnHeader115.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ColumnHeader116
        '
        Me.ColumnHeader116.Text = "광고메일"
        Me.ColumnHeader116.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'statusPrivacy
        '
        Me.statusPrivacy.BackColor = System.Drawing.Color.Transparent
        Me.statusPrivacy.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.statusPrivacy.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.statusPrivacy.Location = New System.Drawing.Point(1, 528)
        Me.statusPrivacy.Name = "statusPrivacy"
        Me.statusPrivacy.Size = New System.Drawing.Size(1498, 23)
        Me.statusPrivacy.TabIndex = 48
        '
        'Panel36
        '
        Me.Panel36.BackgroundImage = My.Resources.Resources.tab_search
        Me.Panel36.Controls.Add(Me.cboAgreeStatus)
        Me.Panel36.Controls.Add(Me.btnMemberSearchDetailPrivacy)
        Me.Panel36.Controls.Add(Me.cboMemberTagPrivacy)
        Me.Panel36.Controls.Add(Me.cboMemberStatusPrivacy)
        Me.Panel36.Controls.Add(Me.btnMemberSearchPrivacy)
        Me.Panel36.Controls.Add(Me.txtMemberSearchPrivacy)
        Me.Panel36.Controls.Add(Me.cboUserNamePrivacy)
        Me.Panel36.Controls.Add(Me.cboMemberGroupPrivacy)
        Me.Panel36.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel36.Location = New System.Drawing.Point(1, 49)
        Me.Panel36.Name = "Panel36"
        Me.Panel36.Size = New System.Drawing.Size(1498, 40)
        Me.Panel36.TabIndex = 1
        '
        'cboAgreeStatus
        '
        Me.cboAgreeStatus.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboAgreeStatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboAgreeStatus.fnSetDefaultTextColor = True
        Me.cboAgreeStatus.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboAgreeStatus.ItemHeight = 19
        Me.cboAgreeStatus.Location = New System.Drawing.Point(520, 8)
        Me.cboAgreeStatus.Name = "cboAgreeStatus"
        Me.cboAgreeStatus.Size = New System.Drawing.Size(120, 25)
        Me.cboAgreeStatus.TabIndex = 14
        '
        'btnMemberSearchDetailPrivacy
        '
        Me.btnMemberSearchDetailPrivacy.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnMemberSearchDetailPrivacy.ForeColor = System.Drawing.Color.Black
        Me.btnMemberSearchDetailPrivacy.Image = My.Resources.Resources.magnifier_zoom_in
        Me.btnMemberSearchDetailPrivacy.Location = New System.Drawing.Point(848, 8)
        Me.btnMemberSearchDetailPrivacy.Name = "btnMemberSearchDetailPrivacy"
        Me.btnMemberSearchDetailPrivacy.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.AlongWithForm
        Me.btnMemberSearchDetailPrivacy.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMemberSearchDetailPrivacy.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMemberSearchDetailPrivacy.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMemberSearchDetailPrivacy.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMemberSearchDetailPrivacy.SetFocusMark = True
        Me.btnMemberSearchDetailPrivacy.SetImageXGap = 0
        Me.btnMemberSearchDetailPrivacy.SetImageYGap = 0
        Me.btnMemberSearchDetailPrivacy.SetLeftRounding = True
        Me.btnMemberSearchDetailPrivacy.SetOnOff = True
        Me.btnMemberSearchDetailPrivacy.SetRightRounding = True
        Me.btnMemberSearchDetailPrivacy.SetSubTextMode = False
        Me.btnMemberSearchDetailPrivacy.SetXGap = 0
        Me.btnMemberSearchDetailPrivacy.SetYGap = 0
        Me.btnMemberSearchDetailPrivacy.Size = New System.Drawing.Size(96, 25)
        Me.btnMemberSearchDetailPrivacy.TabIndex = 12
        Me.btnMemberSearchDetailPrivacy.Text = "상세 검색"
        Me.btnMemberSearchDetailPrivacy.UseVisualStyleBackColor = False
        '
        'cboMemberTagPrivacy
        '
        Me.cboMemberTagPrivacy.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboMemberTagPrivacy.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMemberTagPrivacy.fnSetDefaultTextColor = True
        Me.cboMemberTagPrivacy.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboMemberTagPrivacy.ItemHeight = 19
        Me.cboMemberTagPrivacy.Location = New System.Drawing.Point(264, 8)
        Me.cboMemberTagPrivacy.Name = "cboMemberTagPrivacy"
        Me.cboMemberTagPrivacy.Size = New System.Drawing.Size(120, 25)
        Me.cboMemberTagPrivacy.TabIndex = 2
        '
        'cboMemberStatusPrivacy
        '
        Me.cboMemberStatusPrivacy.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboMemberStatusPrivacy.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMemberStatusPrivacy.fnSetDefaultTextColor = False
        Me.cboMemberStatusPrivacy.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboMemberStatusPrivacy.ItemHeight = 19
        Me.cboMemberStatusPrivacy.Location = New System.Drawing.Point(8, 8)
        Me.cboMemberStatusPrivacy.Name = "cboMemberStatusPrivacy"
        Me.cboMemberStatusPrivacy.Size = New System.Drawing.Size(120, 25)
        Me.cboMemberStatusPrivacy.TabIndex = 0
        '
        'btnMemberSearchPrivacy
        '
        Me.btnMemberSearchPrivacy.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnMemberSearchPrivacy.ForeColor = System.Drawing.Color.Black
        Me.btnMemberSearchPrivacy.Image = My.Resources.Resources.magnifier
        Me.btnMemberSearchPrivacy.Location = New System.Drawing.Point(776, 8)
        Me.btnMemberSearchPrivacy.Name = "btnMemberSearchPrivacy"
        Me.btnMemberSearchPrivacy.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.AlongWithForm
        Me.btnMemberSearchPrivacy.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMemberSearchPrivacy.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMemberSearchPrivacy.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMemberSearchPrivacy.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMemberSearchPrivacy.SetFocusMark = True
        Me.btnMemberSearchPrivacy.SetImageXGap = 0
        Me.btnMemberSearchPrivacy.SetImageYGap = 0
        Me.btnMemberSearchPrivacy.SetLeftRounding = True
        Me.btnMemberSearchPrivacy.SetOnOff = True
        Me.btnMemberSearchPrivacy.SetRightRounding = True
        Me.btnMemberSearchPrivacy.SetSubTextMode = False
        Me.btnMemberSearchPrivacy.SetXGap = 0
        Me.btnMemberSearchPrivacy.SetYGap = 0
        Me.btnMemberSearchPrivacy.Size = New System.Drawing.Size(64, 25)
        Me.btnMemberSearchPrivacy.TabIndex = 9
        Me.btnMemberSearchPrivacy.Text = "찾기"
        Me.btnMemberSearchPrivacy.UseVisualStyleBackColor = False
        '
        'txtMemberSearchPrivacy
        '
        Me.txtMemberSearchPrivacy.BackColor = System.Drawing.Color.White
        Me.txtMemberSearchPrivacy.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtMemberSearchPrivacy.ForeColor = System.Drawing.Color.Black
        Me.txtMemberSearchPrivacy.Location = New System.Drawing.Point(648, 8)
        Me.txtMemberSearchPrivacy.MaxLength = 40
        Me.txtMemberSearchPrivacy.Name = "txtMemberSearchPrivacy"
        Me.txtMemberSearchPrivacy.SetBackColor = System.Drawing.Color.White
        Me.txtMemberSearchPrivacy.SetBackColorChange = True
        Me.txtMemberSearchPrivacy.SetEnterToTabTF = False
        Me.txtMemberSearchPrivacy.SetForeColor = System.Drawing.Color.Black
        Me.txtMemberSearchPrivacy.SetInputAutoComma = False
        Me.txtMemberSearchPrivacy.SetInputDecimalPoint = False
        Me.txtMemberSearchPrivacy.SetInputMinus = False
        Me.txtMemberSearchPrivacy.SetInputNumber = False
        Me.txtMemberSearchPrivacy.SetInputPlus = False
        Me.txtMemberSearchPrivacy.Size = New System.Drawing.Size(120, 25)
        Me.txtMemberSearchPrivacy.TabIndex = 8
        Me.txtMemberSearchPrivacy.TextDefault = "검색어"
        '
        'cboUserNamePrivacy
        '
        Me.cboUserNamePrivacy.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboUserNamePrivacy.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboUserNamePrivacy.fnSetDefaultTextColor = True
        Me.cboUserNamePrivacy.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboUserNamePrivacy.ItemHeight = 19
        Me.cboUserNamePrivacy.Location = New System.Drawing.Point(392, 8)
        Me.cboUserNamePrivacy.Name = "cboUserNamePrivacy"
        Me.cboUserNamePrivacy.Size = New System.Drawing.Size(120, 25)
        Me.cboUserNamePrivacy.TabIndex = 3
        '
        'cboMemberGroupPrivacy
        '
        Me.cboMemberGroupPrivacy.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboMemberGroupPrivacy.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMemberGroupPrivacy.fnSetDefaultTextColor = True
        Me.cboMemberGroupPrivacy.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboMemberGroupPrivacy.ItemHeight = 19
        Me.cboMemberGroupPrivacy.Location = New System.Drawing.Point(136, 8)
        Me.cboMemberGroupPrivacy.Name = "cboMemberGroupPrivacy"
        Me.cboMemberGroupPrivacy.Size = New System.Drawing.Size(120, 25)
        Me.cboMemberGroupPrivacy.TabIndex = 1
        '
        'Panel37
        '
        Me.Panel37.BackColor = System.Drawing.Color.DarkGray
        Me.Panel37.BackgroundImage = My.Resources.Resources.back_buttons
        Me.Panel37.Controls.Add(Me.btnPrivacyMemberRemoveAll)
        Me.Panel37.Controls.Add(Me.btnPrivacyMsgReq)
        Me.Panel37.Controls.Add(Me.Label40)
        Me.Panel37.Controls.Add(Me.btnPrivacyMemberInfoPopup)
        Me.Panel37.Controls.Add(Me.btnPrivacyPrint)
        Me.Panel37.Controls.Add(Me.btnPrivacyRefresh)
        Me.Panel37.Controls.Add(Me.Label41)
        Me.Panel37.Controls.Add(Me.btnPrivacyMemberModifyAll)
        Me.Panel37.Controls.Add(Me.btnPrivacyMemberRcvModify)
        Me.Panel37.Controls.Add(Me.Label42)
        Me.Panel37.Controls.Add(Me.btnPrivacyExcel)
        Me.Panel37.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel37.Location = New System.Drawing.Point(1, 1)
        Me.Panel37.Name = "Panel37"
        Me.Panel37.Size = New System.Drawing.Size(1498, 48)
        Me.Panel37.TabIndex = 0
        '
        'btnPrivacyMemberRemoveAll
        '
        Me.btnPrivacyMemberRemoveAll.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnPrivacyMemberRemoveAll.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Export
        Me.btnPrivacyMemberRemoveAll.fnHelpButton = False
        Me.btnPrivacyMemberRemoveAll.fnRightPadding = 0
        Me.btnPrivacyMemberRemoveAll.fnSoftButton = True
        Me.btnPrivacyMemberRemoveAll.Location = New System.Drawing.Point(464, 8)
        Me.btnPrivacyMemberRemoveAll.Name = "btnPrivacyMemberRemoveAll"
        Me.btnPrivacyMemberRemoveAll.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Reverse
        Me.btnPrivacyMemberRemoveAll.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnPrivacyMemberRemoveAll.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnPrivacyMemberRemoveAll.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnPrivacyMemberRemoveAll.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnPrivacyMemberRemoveAll.SetFocusMark = True
        Me.btnPrivacyMemberRemoveAll.SetImageXGap = 0
        Me.btnPrivacyMemberRemoveAll.SetImageYGap = 0
        Me.btnPrivacyMemberRemoveAll.SetLeftRounding = True
        Me.btnPrivacyMemberRemoveAll.SetOnOff = True
        Me.btnPrivacyMemberRemoveAll.SetRightRounding = True
        Me.btnPrivacyMemberRemoveAll.SetSubTextMode = False
        Me.btnPrivacyMemberRemoveAll.SetXGap = 0
        Me.btnPrivacyMemberRemoveAll.SetYGap = 0
        Me.btnPrivacyMemberRemoveAll.Size = New System.Drawing.Size(80, 32)
        Me.btnPrivacyMemberRemoveAll.TabIndex = 16
        Me.btnPrivacyMemberRemoveAll.Text = "일괄 삭제"
        Me.btnPrivacyMemberRemoveAll.UseVisualStyleBackColor = False
        '
        'btnPrivacyMsgReq
        '
        Me.btnPrivacyMsgReq.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnPrivacyMsgReq.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Export
        Me.btnPrivacyMsgReq.fnHelpButton = False
        Me.btnPrivacyMsgReq.fnRightPadding = 0
        Me.btnPrivacyMsgReq.fnSoftButton = True
        Me.btnPrivacyMsgReq.Location = New System.Drawing.Point(256, 8)
        Me.btnPrivacyMsgReq.Name = "btnPrivacyMsgReq"
        Me.btnPrivacyMsgReq.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Reverse
        Me.btnPrivacyMsgReq.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnPrivacyMsgReq.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnPrivacyMsgReq.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnPrivacyMsgReq.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnPrivacyMsgReq.SetFocusMark = True
        Me.btnPrivacyMsgReq.SetImageXGap = 0
        Me.btnPrivacyMsgReq.SetImageYGap = 0
        Me.btnPrivacyMsgReq.SetLeftRounding = True
        Me.btnPrivacyMsgReq.SetOnOff = True
        Me.btnPrivacyMsgReq.SetRightRounding = True
        Me.btnPrivacyMsgReq.SetSubTextMode = False
        Me.btnPrivacyMsgReq.SetXGap = 0
        Me.btnPrivacyMsgReq.SetYGap = 0
        Me.btnPrivacyMsgReq.Size = New System.Drawing.Size(112, 32)
        Me.btnPrivacyMsgReq.TabIndex = 8
        Me.btnPrivacyMsgReq.Text = "약관 동의 요청"
        Me.btnPrivacyMsgReq.UseVisualStyleBackColor = False
        '
        'Label40
        '
        Me.Label40.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label40.Image = CType(resources.GetObject("Label40.Image"), System.Drawing.Image)
        Me.Label40.Location = New System.Drawing.Point(144, 8)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(8, 32)
        Me.Label40.TabIndex = 2
        '
        'btnPrivacyMemberInfoPopup
        '
        Me.btnPrivacyMemberInfoPopup.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnPrivacyMemberInfoPopup.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Window
        Me.btnPrivacyMemberInfoPopup.fnHelpButton = False
        Me.btnPrivacyMemberInfoPopup.fnRightPadding = 0
        Me.btnPrivacyMemberInfoPopup.fnSoftButton = True
        Me.btnPrivacyMemberInfoPopup.Image = My.Resources.Resources.application_double
        Me.btnPrivacyMemberInfoPopup.Location = New System.Drawing.Point(48, 8)
        Me.btnPrivacyMemberInfoPopup.Name = "btnPrivacyMemberInfoPopup"
        Me.btnPrivacyMemberInfoPopup.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Reverse
        Me.btnPrivacyMemberInfoPopup.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnPrivacyMemberInfoPopup.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnPrivacyMemberInfoPopup.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnPrivacyMemberInfoPopup.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnPrivacyMemberInfoPopup.SetFocusMark = True
        Me.btnPrivacyMemberInfoPopup.SetImageXGap = 0
        Me.btnPrivacyMemberInfoPopup.SetImageYGap = 0
        Me.btnPrivacyMemberInfoPopup.SetLeftRounding = True
        Me.btnPrivacyMemberInfoPopup.SetOnOff = True
        Me.btnPrivacyMemberInfoPopup.SetRightRounding = True
        Me.btnPrivacyMemberInfoPopup.SetSubTextMode = False
        Me.btnPrivacyMemberInfoPopup.SetXGap = 0
        Me.btnPrivacyMemberInfoPopup.SetYGap = 0
        Me.btnPrivacyMemberInfoPopup.Size = New System.Drawing.Size(88, 32)
        Me.btnPrivacyMemberInfoPopup.TabIndex = 1
        Me.btnPrivacyMemberInfoPopup.Text = "회원정보"
        Me.btnPrivacyMemberInfoPopup.UseVisualStyleBackColor = False
        '
        'btnPrivacyPrint
        '
        Me.btnPrivacyPrint.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnPrivacyPrint.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Print
        Me.btnPrivacyPrint.fnHelpButton = False
        Me.btnPrivacyPrint.fnRightPadding = 0
        Me.btnPrivacyPrint.fnSoftButton = True
        Me.btnPrivacyPrint.Location = New System.Drawing.Point(648, 8)
        Me.btnPrivacyPrint.Name = "btnPrivacyPrint"
        Me.btnPrivacyPrint.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Reverse
        Me.btnPrivacyPrint.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnPrivacyPrint.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnPrivacyPrint.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnPrivacyPrint.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnPrivacyPrint.SetFocusMark = True
        Me.btnPrivacyPrint.SetImageXGap = 0
        Me.btnPrivacyPrint.SetImageYGap = 0
        Me.btnPrivacyPrint.SetLeftRounding = True
        Me.btnPrivacyPrint.SetOnOff = True
        Me.btnPrivacyPrint.SetRightRounding = True
        Me.btnPrivacyPrint.SetSubTextMode = False
        Me.btnPrivacyPrint.SetXGap = 0
        Me.btnPrivacyPrint.SetYGap = 0
        Me.btnPrivacyPrint.Size = New System.Drawing.Size(72, 32)
        Me.btnPrivacyPrint.TabIndex = 15
        Me.btnPrivacyPrint.Text = "출력"
        Me.btnPrivacyPrint.UseVisualStyleBackColor = False
        '
        'btnPrivacyRefresh
        '
        Me.btnPrivacyRefresh.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnPrivacyRefresh.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Window
        Me.btnPrivacyRefresh.fnHelpButton = False
        Me.btnPrivacyRefresh.fnRightPadding = 0
        Me.btnPrivacyRefresh.fnSoftButton = True
        Me.btnPrivacyRefresh.Image = My.Resources.Resources.arrow_refresh
        Me.btnPrivacyRefresh.Location = New System.Drawing.Point(8, 8)
        Me.btnPrivacyRefresh.Name = "btnPrivacyRefresh"
        Me.btnPrivacyRefresh.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Reverse
        Me.btnPrivacyRefresh.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnPrivacyRefresh.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnPrivacyRefresh.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnPrivacyRefresh.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnPrivacyRefresh.SetFocusMark = True
        Me.btnPrivacyRefresh.SetImageXGap = 0
        Me.btnPrivacyRefresh.SetImageYGap = 0
        Me.btnPrivacyRefresh.SetLeftRounding = True
        Me.btnPrivacyRefresh.SetOnOff = True
        Me.btnPrivacyRefresh.SetRightRounding = True
        Me.btnPrivacyRefresh.SetSubTextMode = False
        Me.btnPrivacyRefresh.SetXGap = 0
        Me.btnPrivacyRefresh.SetYGap = 0
        Me.btnPrivacyRefresh.Size = New System.Drawing.Size(32, 32)
        Me.btnPrivacyRefresh.TabIndex = 0
        Me.btnPrivacyRefresh.Text = " "
        Me.btnPrivacyRefresh.UseVisualStyleBackColor = False
        '
        'Label41
        '
        Me.Label41.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label41.Image = CType(resources.GetObject("Label41.Image"), System.Drawing.Image)
        Me.Label41.Location = New System.Drawing.Point(552, 8)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(8, 32)
        Me.Label41.TabIndex = 13
        '
        'btnPrivacyMemberModifyAll
        '
        Me.btnPrivacyMemberModifyAll.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnPrivacyMemberModifyAll.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Export
        Me.btnPrivacyMemberModifyAll.fnHelpButton = False
        Me.btnPrivacyMemberModifyAll.fnRightPadding = 0
        Me.btnPrivacyMemberModifyAll.fnSoftButton = True
        Me.btnPrivacyMemberModifyAll.Location = New System.Drawing.Point(376, 8)
        Me.btnPrivacyMemberModifyAll.Name = "btnPrivacyMemberModifyAll"
        Me.btnPrivacyMemberModifyAll.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Reverse
        Me.btnPrivacyMemberModifyAll.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnPrivacyMemberModifyAll.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnPrivacyMemberModifyAll.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnPrivacyMemberModifyAll.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnPrivacyMemberModifyAll.SetFocusMark = True
        Me.btnPrivacyMemberModifyAll.SetImageXGap = 0
        Me.btnPrivacyMemberModifyAll.SetImageYGap = 0
        Me.btnPrivacyMemberModifyAll.SetLeftRounding = True
        Me.btnPrivacyMemberModifyAll.SetOnOff = True
        Me.btnPrivacyMemberModifyAll.SetRightRounding = True
        Me.btnPrivacyMemberModifyAll.SetSubTextMode = False
        Me.btnPrivacyMemberModifyAll.SetXGap = 0
        Me.btnPrivacyMemberModifyAll.SetYGap = 0
        Me.btnPrivacyMemberModifyAll.Size = New System.Drawing.Size(80, 32)
        Me.btnPrivacyMemberModifyAll.TabIndex = 5
        Me.btnPrivacyMemberModifyAll.Text = "일괄 수정"
        Me.btnPrivacyMemberModifyAll.UseVisualStyleBackColor = False
        '
        'btnPrivacyMemberRcvModify
        '
        Me.btnPrivacyMemberRcvModify.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnPrivacyMemberRcvModify.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Basic
        Me.btnPrivacyMemberRcvModify.fnHelpButton = False
        Me.btnPrivacyMemberRcvModify.fnRightPadding = 0
        Me.btnPrivacyMemberRcvModify.fnSoftButton = True
        Me.btnPrivacyMemberRcvModify.Location = New System.Drawing.Point(160, 8)
        Me.btnPrivacyMemberRcvModify.Name = "btnPrivacyMemberRcvModify"
        Me.btnPrivacyMemberRcvModify.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Reverse
        Me.btnPrivacyMemberRcvModify.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnPrivacyMemberRcvModify.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnPrivacyMemberRcvModify.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnPrivacyMemberRcvModify.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnPrivacyMemberRcvModify.SetFocusMark = True
        Me.btnPrivacyMemberRcvModify.SetImageXGap = 0
        Me.btnPrivacyMemberRcvModify.SetImageYGap = 0
        Me.btnPrivacyMemberRcvModify.SetLeftRounding = True
        Me.btnPrivacyMemberRcvModify.SetOnOff = True
        Me.btnPrivacyMemberRcvModify.SetRightRounding = True
        Me.btnPrivacyMemberRcvModify.SetSubTextMode = False
        Me.btnPrivacyMemberRcvModify.SetXGap = 0
        Me.btnPrivacyMemberRcvModify.SetYGap = 0
        Me.btnPrivacyMemberRcvModify.Size = New System.Drawing.Size(72, 32)
        Me.btnPrivacyMemberRcvModify.TabIndex = 3
        Me.btnPrivacyMemberRcvModify.Text = "동의 변경"
        Me.btnPrivacyMemberRcvModify.UseVisualStyleBackColor = False
        '
        'Label42
        '
        Me.Label42.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label42.Image = CType(resources.GetObject("Label42.Image"), System.Drawing.Image)
        Me.Label42.Location = New System.Drawing.Point(240, 8)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(8, 32)
        Me.Label42.TabIndex = 4
        '
        'btnPrivacyExcel
        '
        Me.btnPrivacyExcel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnPrivacyExcel.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Print
        Me.btnPrivacyExcel.fnHelpButton = False
        Me.btnPrivacyExcel.fnRightPadding = 0
        Me.btnPrivacyExcel.fnSoftButton = True
        Me.btnPrivacyExcel.Location = New System.Drawing.Point(568, 8)
        Me.btnPrivacyExcel.Name = "btnPrivacyExcel"
        Me.btnPrivacyExcel.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Reverse
        Me.btnPrivacyExcel.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnPrivacyExcel.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnPrivacyExcel.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnPrivacyExcel.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnPrivacyExcel.SetFocusMark = True
        Me.btnPrivacyExcel.SetImageXGap = 0
        Me.btnPrivacyExcel.SetImageYGap = 0
        Me.btnPrivacyExcel.SetLeftRounding = True
        Me.btnPrivacyExcel.SetOnOff = True
        Me.btnPrivacyExcel.SetRightRounding = True
        Me.btnPrivacyExcel.SetSubTextMode = False
        Me.btnPrivacyExcel.SetXGap = 0
        Me.btnPrivacyExcel.SetYGap = 0
        Me.btnPrivacyExcel.Size = New System.Drawing.Size(72, 32)
        Me.btnPrivacyExcel.TabIndex = 14
        Me.btnPrivacyExcel.Text = "엑셀"
        Me.btnPrivacyExcel.UseVisualStyleBackColor = False
        '
        'tabCompanyList
        '
        Me.tabCompanyList.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.tabCompanyList.Controls.Add(Me.RiverPanel5)
        Me.tabCompanyList.Location = New System.Drawing.Point(4, 34)
        Me.tabCompanyList.Margin = New System.Windows.Forms.Padding(0)
        Me.tabCompanyList.Name = "tabCompanyList"
        Me.tabCompanyList.Padding = New System.Windows.Forms.Padding(5, 7, 7, 6)
        Me.tabCompanyList.Size = New System.Drawing.Size(1512, 565)
        Me.tabCompanyList.TabIndex = 4
        Me.tabCompanyList.Text = "회사 정보"
        '
        'RiverPanel5
        '
        Me.RiverPanel5.Controls.Add(Me.lvMemberListCompany)
        Me.RiverPanel5.Controls.Add(Me.Panel8)
        Me.RiverPanel5.Controls.Add(Me.Panel9)
        Me.RiverPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RiverPanel5.fnSetDiameter = 0
        Me.RiverPanel5.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.RiverPanel5.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.RiverPanel5.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.RiverPanel5.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.RiverPanel5.Location = New System.Drawing.Point(5, 7)
        Me.RiverPanel5.Name = "RiverPanel5"
        Me.RiverPanel5.Padding = New System.Windows.Forms.Padding(1)
        Me.RiverPanel5.Size = New System.Drawing.Size(1500, 552)
        Me.RiverPanel5.TabIndex = 1
        '
        'lvMemberListCompany
        '
        Me.lvMemberListCompany.AllowColumnReorder = True
        Me.lvMemberListCompany.AutoNoResult = True
        Me.lvMemberListCompany.AutoSort = True
        Me.lvMemberListCompany.AutoSortEndUpdate = True
        Me.lvMemberListCompany.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lvMemberListCompany.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.chMemberNoCompany, Me.chMemberNameCompany, Me.chCallNameCompany, Me.chNickNameCompany, Me.chGenderCompany, Me.chAgeRangeCompany, Me.chMobile1Company, Me.ColumnHeader67, Me.ColumnHeader56, Me.ColumnHeader38, Me.ColumnHeader39, Me.ColumnHeader127, Me.ColumnHeader57, Me.ColumnHeader58, Me.ColumnHeader59, Me.ColumnHeader60, Me.ColumnHeader61})
        Me.lvMemberListCompany.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lvMemberListCompany.fnSetColumnSizeSaveTF = True
        Me.lvMemberListCompany.fnSetCopyTF = True
        Me.lvMemberListCompany.fnSetDelTF = True
        Me.lvMemberListCompany.fnUseFilterTF = False
        Me.lvMemberListCompany.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lvMemberListCompany.FullRowSelect = True
        Me.lvMemberListCompany.GridLines = True
        Me.lvMemberListCompany.HideSelection = False
        Me.lvMemberListCompany.Location = New System.Drawing.Point(1, 89)
        Me.lvMemberListCompany.MultiSelect = False
        Me.lvMemberListCompany.Name = "lvMemberListCompany"
        Me.lvMemberListCompany.Size = New System.Drawing.Size(1498, 462)
        Me.lvMemberListCompany.TabIndex = 4
        Me.lvMemberListCompany.UseCompatibleStateImageBehavior = False
        Me.lvMemberListCompany.View = System.Windows.Forms.View.Details
        '
        'chMemberNoCompany
        '
        Me.chMemberNoCompany.Text = "회원번호"
        Me.chMemberNoCompany.Width = 100
        '
        'chMemberNameCompany
        '
        Me.chMemberNameCompany.Text = "이름"
        Me.chMemberNameCompany.Width = 80
        '
        'chCallNameCompany
        '
        Me.chCallNameCompany.Text = "호칭"
        '
        'chNickNameCompany
        '
        Me.chNickNameCompany.Text = "별명"
        Me.chNickNameCompany.Width = 80
        '
        'chGenderCompany
        '
        Me.chGenderCompany.Text = "성별"
        Me.chGenderCompany.Width = 50
        '
        'chAgeRangeCompany
        '
        Me.chAgeRangeCompany.Text = "연령"
        Me.chAgeRangeCompany.Width = 50
        '
        'chMobile1Company
        '
        Me.chMobile1Company.Text = "휴대폰"
        Me.chMobile1Company.Width = 100
        '
        'ColumnHeader67
        '
        Me.ColumnHeader67.Text = "직업"
        Me.ColumnHeader67.Width = 120
        '
        'ColumnHeader56
        '
        Me.ColumnHeader56.Text = "회사명"
        Me.ColumnHeader56.Width = 120
        '
        'ColumnHeader38
        '
        Me.ColumnHeader38.Text = "등록번호"
        Me.ColumnHeader38.Width = 100
        '
        'ColumnHeader39
        '
        Me.ColumnHeader39.Text = "대표"
        Me.ColumnHeader39.Width = 80
        '
        'ColumnHeader127
        '
        Me.ColumnHeader127.Text = "주요업무"
        Me.ColumnHeader127.Width = 100
        '
        'ColumnHeader57
        '
        Me.ColumnHeader57.Text = "부서"
        Me.ColumnHeader57.Width = 100
        '
        'ColumnHeader58
        '
        Me.ColumnHeader58.Text = "직급"
        Me.ColumnHeader58.Width = 100
        '
        'ColumnHeader59
        '
        Me.ColumnHeader59.Text = "전화"
        Me.ColumnHeader59.Width = 100
        '
        'ColumnHeader60
        '
        Me.ColumnHeader60.Text = "팩스"
        Me.ColumnHeader60.Width = 100
        '
        'ColumnHeader61
        '
        Me.ColumnHeader61.Text = "주소"
        Me.ColumnHeader61.Width = 300
        '
        'Panel8
        '
        Me.Panel8.BackgroundImage = My.Resources.Resources.tab_search
        Me.Panel8.Controls.Add(Me.cboUserNameCompany)
        Me.Panel8.Controls.Add(Me.cboMemberTagCompany)
        Me.Panel8.Controls.Add(Me.cboMemberStatusCompany)
        Me.Panel8.Controls.Add(Me.btnSearchKeywordCompany)
        Me.Panel8.Controls.Add(Me.txtSearchKeywordCompany)
        Me.Panel8.Controls.Add(Me.cboMemberGroupCompany)
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel8.Location = New System.Drawing.Point(1, 49)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(1498, 40)
        Me.Panel8.TabIndex = 3
        '
        'cboUserNameCompany
        '
        Me.cboUserNameCompany.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboUserNameCompany.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboUserNameCompany.fnSetDefaultTextColor = True
    End Sub
End Class
