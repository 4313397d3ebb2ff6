Partial Class ucCommunityList
    Inherits uc00UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucCommunityList))
        '
        'lvSun
        '
        Me.lvSun.Size = New System.Drawing.Size(167, 434)
        Me.lvSun.SmallImageList = Me.imgBell
        Me.lvSun.TabIndex = 7
        Me.lvSun.UseCompatibleStateImageBehavior = False
        Me.lvSun.View = System.Windows.Forms.View.Details
        '
        'chSun
        '
        Me.chSun.Text = "시간"
        Me.chSun.Width = 164
        '
        'imgBell
        '
        Me.imgBell.ImageStream = CType(resources.GetObject("imgBell.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgBell.TransparentColor = System.Drawing.Color.Transparent
        Me.imgBell.Images.SetKeyName(0, "ic_bell_3.png")
        Me.imgBell.Images.SetKeyName(1, "ic_bell_1.png")
        Me.imgBell.Images.SetKeyName(2, "ic_bell_2.png")
        '
        'lvWed
        '
        Me.lvWed.Activation = System.Windows.Forms.ItemActivation.OneClick
        Me.lvWed.AllowColumnReorder = True
        Me.lvWed.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvWed.AutoNoResult = False
        Me.lvWed.AutoSort = True
        Me.lvWed.AutoSortEndUpdate = True
        Me.lvWed.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lvWed.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.chWed})
        Me.lvWed.fnSetColumnSizeSaveTF = True
        Me.lvWed.fnSetCopyTF = True
        Me.lvWed.fnSetDelTF = True
        Me.lvWed.fnUseFilterTF = False
        Me.lvWed.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lvWed.FullRowSelect = True
        Me.lvWed.GridLines = True
        Me.lvWed.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.lvWed.HideSelection = False
        Me.lvWed.Location = New System.Drawing.Point(504, 28)
        Me.lvWed.Margin = New System.Windows.Forms.Padding(0, 0, 1, 0)
        Me.lvWed.MultiSelect = False
        Me.lvWed.Name = "lvWed"
        Me.lvWed.Scrollable = False
        Me.lvWed.Size = New System.Drawing.Size(167, 434)
        Me.lvWed.SmallImageList = Me.imgBell
        Me.lvWed.TabIndex = 10
        Me.lvWed.UseCompatibleStateImageBehavior = False
        Me.lvWed.View = System.Windows.Forms.View.Details
        '
        'chWed
        '
        Me.chWed.Text = "시간"
        Me.chWed.Width = 164
        '
        'lvTue
        '
        Me.lvTue.Activation = System.Windows.Forms.ItemActivation.OneClick
        Me.lvTue.AllowColumnReorder = True
        Me.lvTue.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvTue.AutoNoResult = False
        Me.lvTue.AutoSort = True
        Me.lvTue.AutoSortEndUpdate = True
        Me.lvTue.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lvTue.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.chTue})
        Me.lvTue.fnSetColumnSizeSaveTF = True
        Me.lvTue.fnSetCopyTF = True
        Me.lvTue.fnSetDelTF = True
        Me.lvTue.fnUseFilterTF = False
        Me.lvTue.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lvTue.FullRowSelect = True
        Me.lvTue.GridLines = True
        Me.lvTue.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.lvTue.HideSelection = False
        Me.lvTue.Location = New System.Drawing.Point(336, 28)
        Me.lvTue.Margin = New System.Windows.Forms.Padding(0, 0, 1, 0)
        Me.lvTue.MultiSelect = False
        Me.lvTue.Name = "lvTue"
        Me.lvTue.Scrollable = False
        Me.lvTue.Size = New System.Drawing.Size(167, 434)
        Me.lvTue.SmallImageList = Me.imgBell
        Me.lvTue.TabIndex = 9
        Me.lvTue.UseCompatibleStateImageBehavior = False
        Me.lvTue.View = System.Windows.Forms.View.Details
        '
        'chTue
        '
        Me.chTue.Text = "시간"
        Me.chTue.Width = 164
        '
        'lvMon
        '
        Me.lvMon.Activation = System.Windows.Forms.ItemActivation.OneClick
        Me.lvMon.AllowColumnReorder = True
        Me.lvMon.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvMon.AutoNoResult = False
        Me.lvMon.AutoSort = True
        Me.lvMon.AutoSortEndUpdate = True
        Me.lvMon.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lvMon.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.chMon})
        Me.lvMon.fnSetColumnSizeSaveTF = True
        Me.lvMon.fnSetCopyTF = True
        Me.lvMon.fnSetDelTF = True
        Me.lvMon.fnUseFilterTF = False
        Me.lvMon.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lvMon.FullRowSelect = True
        Me.lvMon.GridLines = True
        Me.lvMon.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.lvMon.HideSelection = False
        Me.lvMon.Location = New System.Drawing.Point(168, 28)
        Me.lvMon.Margin = New System.Windows.Forms.Padding(0, 0, 1, 0)
        Me.lvMon.MultiSelect = False
        Me.lvMon.Name = "lvMon"
        Me.lvMon.Scrollable = False
        Me.lvMon.Size = New System.Drawing.Size(167, 434)
        Me.lvMon.SmallImageList = Me.imgBell
        Me.lvMon.TabIndex = 8
        Me.lvMon.UseCompatibleStateImageBehavior = False
        Me.lvMon.View = System.Windows.Forms.View.Details
        '
        'chMon
        '
        Me.chMon.Text = "시간"
        Me.chMon.Width = 164
        '
        'lvFri
        '
        Me.lvFri.Activation = System.Windows.Forms.ItemActivation.OneClick
        Me.lvFri.AllowColumnReorder = True
        Me.lvFri.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvFri.AutoNoResult = False
        Me.lvFri.AutoSort = True
        Me.lvFri.AutoSortEndUpdate = True
        Me.lvFri.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lvFri.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.chFri})
        Me.lvFri.fnSetColumnSizeSaveTF = True
        Me.lvFri.fnSetCopyTF = True
        Me.lvFri.fnSetDelTF = True
        Me.lvFri.fnUseFilterTF = False
        Me.lvFri.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lvFri.FullRowSelect = True
        Me.lvFri.GridLines = True
        Me.lvFri.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.lvFri.HideSelection = False
        Me.lvFri.Location = New System.Drawing.Point(840, 28)
        Me.lvFri.Margin = New System.Windows.Forms.Padding(0, 0, 1, 0)
        Me.lvFri.MultiSelect = False
        Me.lvFri.Name = "lvFri"
        Me.lvFri.Scrollable = False
        Me.lvFri.Size = New System.Drawing.Size(167, 434)
        Me.lvFri.SmallImageList = Me.imgBell
        Me.lvFri.TabIndex = 12
        Me.lvFri.UseCompatibleStateImageBehavior = False
        Me.lvFri.View = System.Windows.Forms.View.Details
        '
        'chFri
        '
        Me.chFri.Text = "시간"
        Me.chFri.Width = 164
        '
        'lvThu
        '
        Me.lvThu.Activation = System.Windows.Forms.ItemActivation.OneClick
        Me.lvThu.AllowColumnReorder = True
        Me.lvThu.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvThu.AutoNoResult = False
        Me.lvThu.AutoSort = True
        Me.lvThu.AutoSortEndUpdate = True
        Me.lvThu.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lvThu.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.chThu})
        Me.lvThu.fnSetColumnSizeSaveTF = True
        Me.lvThu.fnSetCopyTF = True
        Me.lvThu.fnSetDelTF = True
        Me.lvThu.fnUseFilterTF = False
        Me.lvThu.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lvThu.FullRowSelect = True
        Me.lvThu.GridLines = True
        Me.lvThu.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.lvThu.HideSelection = False
        Me.lvThu.Location = New System.Drawing.Point(672, 28)
        Me.lvThu.Margin = New System.Windows.Forms.Padding(0, 0, 1, 0)
        Me.lvThu.MultiSelect = False
        Me.lvThu.Name = "lvThu"
        Me.lvThu.Scrollable = False
        Me.lvThu.Size = New System.Drawing.Size(167, 434)
        Me.lvThu.SmallImageList = Me.imgBell
        Me.lvThu.TabIndex = 11
        Me.lvThu.UseCompatibleStateImageBehavior = False
        Me.lvThu.View = System.Windows.Forms.View.Details
        '
        'chThu
        '
        Me.chThu.Text = "시간"
        Me.chThu.Width = 164
        '
        'lblSun
        '
        Me.lblSun.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblSun.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSun.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblSun.ForeColor = System.Drawing.Color.OrangeRed
        Me.lblSun.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSun.Location = New System.Drawing.Point(0, 0)
        Me.lblSun.Margin = New System.Windows.Forms.Padding(0, 0, 1, 1)
        Me.lblSun.Name = "lblSun"
        Me.lblSun.Size = New System.Drawing.Size(167, 27)
        Me.lblSun.TabIndex = 0
        Me.lblSun.Text = "일"
        Me.lblSun.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMon
        '
        Me.lblMon.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblMon.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMon.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblMon.ForeColor = System.Drawing.Color.DimGray
        Me.lblMon.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMon.Location = New System.Drawing.Point(168, 0)
        Me.lblMon.Margin = New System.Windows.Forms.Padding(0, 0, 1, 1)
        Me.lblMon.Name = "lblMon"
        Me.lblMon.Size = New System.Drawing.Size(167, 27)
        Me.lblMon.TabIndex = 1
        Me.lblMon.Text = "월"
        Me.lblMon.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTue
        '
        Me.lblTue.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblTue.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTue.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblTue.ForeColor = System.Drawing.Color.DimGray
        Me.lblTue.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblTue.Location = New System.Drawing.Point(336, 0)
        Me.lblTue.Margin = New System.Windows.Forms.Padding(0, 0, 1, 1)
        Me.lblTue.Name = "lblTue"
        Me.lblTue.Size = New System.Drawing.Size(167, 27)
        Me.lblTue.TabIndex = 2
        Me.lblTue.Text = "화"
        Me.lblTue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblWed
        '
        Me.lblWed.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblWed.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblWed.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblWed.ForeColor = System.Drawing.Color.DimGray
        Me.lblWed.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblWed.Location = New System.Drawing.Point(504, 0)
        Me.lblWed.Margin = New System.Windows.Forms.Padding(0, 0, 1, 1)
        Me.lblWed.Name = "lblWed"
        Me.lblWed.Size = New System.Drawing.Size(167, 27)
        Me.lblWed.TabIndex = 3
        Me.lblWed.Text = "수"
        Me.lblWed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblThu
        '
        Me.lblThu.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblThu.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblThu.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblThu.ForeColor = System.Drawing.Color.DimGray
        Me.lblThu.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblThu.Location = New System.Drawing.Point(672, 0)
        Me.lblThu.Margin = New System.Windows.Forms.Padding(0, 0, 1, 1)
        Me.lblThu.Name = "lblThu"
        Me.lblThu.Size = New System.Drawing.Size(167, 27)
        Me.lblThu.TabIndex = 4
        Me.lblThu.Text = "목"
        Me.lblThu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFri
        '
        Me.lblFri.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblFri.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblFri.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblFri.ForeColor = System.Drawing.Color.DimGray
        Me.lblFri.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFri.Location = New System.Drawing.Point(840, 0)
        Me.lblFri.Margin = New System.Windows.Forms.Padding(0, 0, 1, 1)
        Me.lblFri.Name = "lblFri"
        Me.lblFri.Size = New System.Drawing.Size(167, 27)
        Me.lblFri.TabIndex = 5
        Me.lblFri.Text = "금"
        Me.lblFri.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSat
        '
        Me.lblSat.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblSat.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSat.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblSat.ForeColor = System.Drawing.Color.DodgerBlue
        Me.lblSat.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSat.Location = New System.Drawing.Point(1008, 0)
        Me.lblSat.Margin = New System.Windows.Forms.Padding(0, 0, 0, 1)
        Me.lblSat.Name = "lblSat"
        Me.lblSat.Size = New System.Drawing.Size(174, 27)
        Me.lblSat.TabIndex = 6
        Me.lblSat.Text = "토"
        Me.lblSat.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lvSat
        '
        Me.lvSat.Activation = System.Windows.Forms.ItemActivation.OneClick
        Me.lvSat.AllowColumnReorder = True
        Me.lvSat.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvSat.AutoNoResult = False
        Me.lvSat.AutoSort = True
        Me.lvSat.AutoSortEndUpdate = True
        Me.lvSat.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lvSat.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.chSat})
        Me.lvSat.fnSetColumnSizeSaveTF = True
        Me.lvSat.fnSetCopyTF = True
        Me.lvSat.fnSetDelTF = True
        Me.lvSat.fnUseFilterTF = False
        Me.lvSat.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lvSat.FullRowSelect = True
        Me.lvSat.GridLines = True
        Me.lvSat.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.lvSat.HideSelection = False
        Me.lvSat.Location = New System.Drawing.Point(1008, 28)
        Me.lvSat.Margin = New System.Windows.Forms.Padding(0)
        Me.lvSat.MultiSelect = False
        Me.lvSat.Name = "lvSat"
        Me.lvSat.Scrollable = False
        Me.lvSat.Size = New System.Drawing.Size(174, 434)
        Me.lvSat.SmallImageList = Me.imgBell
        Me.lvSat.TabIndex = 13
        Me.lvSat.UseCompatibleStateImageBehavior = False
        Me.lvSat.View = System.Windows.Forms.View.Details
        '
        'chSat
        '
        Me.chSat.Text = "시간"
        Me.chSat.Width = 164
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.White
        Me.Panel7.BackgroundImage = My.Resources.Resources.tab_search
        Me.Panel7.Controls.Add(Me.btnTimeTableStop)
        Me.Panel7.Controls.Add(Me.btnTimeTableStart)
        Me.Panel7.Controls.Add(Me.txtTimeDivName)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel7.Location = New System.Drawing.Point(1, 49)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(1182, 40)
        Me.Panel7.TabIndex = 1
        '
        'btnTimeTableStop
        '
        Me.btnTimeTableStop.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnTimeTableStop.Enabled = False
        Me.btnTimeTableStop.ForeColor = System.Drawing.Color.Black
        Me.btnTimeTableStop.Image = CType(resources.GetObject("btnTimeTableStop.Image"), System.Drawing.Image)
        Me.btnTimeTableStop.Location = New System.Drawing.Point(368, 8)
        Me.btnTimeTableStop.Name = "btnTimeTableStop"
        Me.btnTimeTableStop.SetButtonStyle = CType(6, RiverControl.RiverButton.ButtonColorStyle)
        Me.btnTimeTableStop.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnTimeTableStop.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnTimeTableStop.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnTimeTableStop.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnTimeTableStop.SetFocusMark = True
        Me.btnTimeTableStop.SetImageXGap = 0
        Me.btnTimeTableStop.SetImageYGap = 0
        Me.btnTimeTableStop.SetLeftRounding = True
        Me.btnTimeTableStop.SetOnOff = True
        Me.btnTimeTableStop.SetRightRounding = True
        Me.btnTimeTableStop.SetSubTextMode = False
        Me.btnTimeTableStop.SetXGap = 0
        Me.btnTimeTableStop.SetYGap = 0
        Me.btnTimeTableStop.Size = New System.Drawing.Size(96, 25)
        Me.btnTimeTableStop.TabIndex = 2
        Me.btnTimeTableStop.Text = "알림 정지"
        Me.btnTimeTableStop.UseVisualStyleBackColor = False
        '
        'btnTimeTableStart
        '
        Me.btnTimeTableStart.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnTimeTableStart.ForeColor = System.Drawing.Color.Black
        Me.btnTimeTableStart.Image = CType(resources.GetObject("btnTimeTableStart.Image"), System.Drawing.Image)
        Me.btnTimeTableStart.Location = New System.Drawing.Point(264, 8)
        Me.btnTimeTableStart.Name = "btnTimeTableStart"
        Me.btnTimeTableStart.SetButtonStyle = CType(6, RiverControl.RiverButton.ButtonColorStyle)
        Me.btnTimeTableStart.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnTimeTableStart.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnTimeTableStart.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnTimeTableStart.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnTimeTableStart.SetFocusMark = True
        Me.btnTimeTableStart.SetImageXGap = 0
        Me.btnTimeTableStart.SetImageYGap = 0
        Me.btnTimeTableStart.SetLeftRounding = True
        Me.btnTimeTableStart.SetOnOff = True
        Me.btnTimeTableStart.SetRightRounding = True
        Me.btnTimeTableStart.SetSubTextMode = False
        Me.btnTimeTableStart.SetXGap = 0
        Me.btnTimeTableStart.SetYGap = 0
        Me.btnTimeTableStart.Size = New System.Drawing.Size(96, 25)
        Me.btnTimeTableStart.TabIndex = 1
        Me.btnTimeTableStart.Text = "알림 시작"
        Me.btnTimeTableStart.UseVisualStyleBackColor = False
        '
        'txtTimeDivName
        '
        Me.txtTimeDivName.BackColor = System.Drawing.Color.White
        Me.txtTimeDivName.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtTimeDivName.ForeColor = System.Drawing.Color.OrangeRed
        Me.txtTimeDivName.Location = New System.Drawing.Point(8, 8)
        Me.txtTimeDivName.MaxLength = 40
        Me.txtTimeDivName.Name = "txtTimeDivName"
        Me.txtTimeDivName.ReadOnly = True
        Me.txtTimeDivName.SetBackColor = System.Drawing.Color.White
        Me.txtTimeDivName.SetBackColorChange = True
        Me.txtTimeDivName.SetEnterToTabTF = False
        Me.txtTimeDivName.SetForeColor = System.Drawing.Color.OrangeRed
        Me.txtTimeDivName.SetInputAutoComma = False
        Me.txtTimeDivName.SetInputDecimalPoint = False
        Me.txtTimeDivName.SetInputMinus = False
        Me.txtTimeDivName.SetInputNumber = False
        Me.txtTimeDivName.SetInputPlus = False
        Me.txtTimeDivName.Size = New System.Drawing.Size(248, 25)
        Me.txtTimeDivName.TabIndex = 0
        Me.txtTimeDivName.Text = "활성 구성을 선택하여 주세요."
        Me.txtTimeDivName.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtTimeDivName.TextDefault = ""
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel8.BackgroundImage = My.Resources.Resources.back_buttons
        Me.Panel8.Controls.Add(Me.Label9)
        Me.Panel8.Controls.Add(Me.btnTimeTableInit)
        Me.Panel8.Controls.Add(Me.btnBellTypeList)
        Me.Panel8.Controls.Add(Me.btnTimeTableAdd)
        Me.Panel8.Controls.Add(Me.Label5)
        Me.Panel8.Controls.Add(Me.btnTimeDivList)
        Me.Panel8.Controls.Add(Me.btnTimeTableRefresh)
        Me.Panel8.Controls.Add(Me.btnTimeTableRemove)
        Me.Panel8.Controls.Add(Me.btnTimeTableModify)
        Me.Panel8.Controls.Add(Me.btnTimeTableAddMulti)
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel8.Location = New System.Drawing.Point(1, 1)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(1182, 48)
        Me.Panel8.TabIndex = 0
        '
        'Label9
        '
        Me.Label9.Image = CType(resources.GetObject("Label9.Image"), System.Drawing.Image)
        Me.Label9.Location = New System.Drawing.Point(48, 8)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(8, 32)
        Me.Label9.TabIndex = 1
        '
        'btnTimeTableInit
        '
        Me.btnTimeTableInit.fnButtonStyle = CType(0, RiverControl.RiverButtonTop.ButtonStyle)
        Me.btnTimeTableInit.fnHelpButton = False
        Me.btnTimeTableInit.fnRightPadding = 0
        Me.btnTimeTableInit.fnSoftButton = True
        Me.btnTimeTableInit.Location = New System.Drawing.Point(448, 8)
        Me.btnTimeTableInit.Name = "btnTimeTableInit"
        Me.btnTimeTableInit.SetButtonStyle = CType(0, RiverControl.RiverButton.ButtonColorStyle)
        Me.btnTimeTableInit.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnTimeTableInit.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnTimeTableInit.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnTimeTableInit.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnTimeTableInit.SetFocusMark = True
        Me.btnTimeTableInit.SetImageXGap = 0
        Me.btnTimeTableInit.SetImageYGap = 0
        Me.btnTimeTableInit.SetLeftRounding = True
        Me.btnTimeTableInit.SetOnOff = True
        Me.btnTimeTableInit.SetRightRounding = True
        Me.btnTimeTableInit.SetSubTextMode = False
        Me.btnTimeTableInit.SetXGap = 0
        Me.btnTimeTableInit.SetYGap = 0
        Me.btnTimeTableInit.Size = New System.Drawing.Size(96, 32)
        Me.btnTimeTableInit.TabIndex = 6
        Me.btnTimeTableInit.Text = "알림 초기화"
        '
        'btnBellTypeList
        '
        Me.btnBellTypeList.fnButtonStyle = CType(1, RiverControl.RiverButtonTop.ButtonStyle)
        Me.btnBellTypeList.fnHelpButton = False
        Me.btnBellTypeList.fnRightPadding = 0
        Me.btnBellTypeList.fnSoftButton = True
        Me.btnBellTypeList.Location = New System.Drawing.Point(680, 8)
        Me.btnBellTypeList.Name = "btnBellTypeList"
        Me.btnBellTypeList.SetButtonStyle = CType(0, RiverControl.RiverButton.ButtonColorStyle)
        Me.btnBellTypeList.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnBellTypeList.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnBellTypeList.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnBellTypeList.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnBellTypeList.SetFocusMark = True
        Me.btnBellTypeList.SetImageXGap = 0
        Me.btnBellTypeList.SetImageYGap = 0
        Me.btnBellTypeList.SetLeftRounding = True
        Me.btnBellTypeList.SetOnOff = True
        Me.btnBellTypeList.SetRightRounding = True
        Me.btnBellTypeList.SetSubTextMode = False
        Me.btnBellTypeList.SetXGap = 0
        Me.btnBellTypeList.SetYGap = 0
        Me.btnBellTypeList.Size = New System.Drawing.Size(104, 32)
        Me.btnBellTypeList.TabIndex = 9
        Me.btnBellTypeList.Text = "벨소리 설정"
        '
        'btnTimeTableAdd
        '
        Me.btnTimeTableAdd.fnButtonStyle = CType(0, RiverControl.RiverButtonTop.ButtonStyle)
        Me.btnTimeTableAdd.fnHelpButton = False
        Me.btnTimeTableAdd.fnRightPadding = 0
        Me.btnTimeTableAdd.fnSoftButton = True
        Me.btnTimeTableAdd.Location = New System.Drawing.Point(176, 8)
        Me.btnTimeTableAdd.Name = "btnTimeTableAdd"
        Me.btnTimeTableAdd.SetButtonStyle = CType(0, RiverControl.RiverButton.ButtonColorStyle)
        Me.btnTimeTableAdd.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnTimeTableAdd.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnTimeTableAdd.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnTimeTableAdd.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnTimeTableAdd.SetFocusMark = True
        Me.btnTimeTableAdd.SetImageXGap = 0
        Me.btnTimeTableAdd.SetImageYGap = 0
        Me.btnTimeTableAdd.SetLeftRounding = True
        Me.btnTimeTableAdd.SetOnOff = True
        Me.btnTimeTableAdd.SetRightRounding = True
        Me.btnTimeTableAdd.SetSubTextMode = False
        Me.btnTimeTableAdd.SetXGap = 0
        Me.btnTimeTableAdd.SetYGap = 0
        Me.btnTimeTableAdd.Size = New System.Drawing.Size(104, 32)
        Me.btnTimeTableAdd.TabIndex = 3
        Me.btnTimeTableAdd.Text = "시간 개별 등록"
        '
        'Label5
        '
        Me.Label5.Image = CType(resources.GetObject("Label5.Image"), System.Drawing.Image)
        Me.Label5.Location = New System.Drawing.Point(552, 8)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(8, 32)
        Me.Label5.TabIndex = 7
        '
        'btnTimeDivList
        '
        Me.btnTimeDivList.fnButtonStyle = CType(1, RiverControl.RiverButtonTop.ButtonStyle)
        Me.btnTimeDivList.fnHelpButton = False
        Me.btnTimeDivList.fnRightPadding = 0
        Me.btnTimeDivList.fnSoftButton = True
        Me.btnTimeDivList.Location = New System.Drawing.Point(568, 8)
        Me.btnTimeDivList.Name = "btnTimeDivList"
        Me.btnTimeDivList.SetButtonStyle = CType(0, RiverControl.RiverButton.ButtonColorStyle)
        Me.btnTimeDivList.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnTimeDivList.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnTimeDivList.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnTimeDivList.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnTimeDivList.SetFocusMark = True
        Me.btnTimeDivList.SetImageXGap = 0
        Me.btnTimeDivList.SetImageYGap = 0
        Me.btnTimeDivList.SetLeftRounding = True
        Me.btnTimeDivList.SetOnOff = True
        Me.btnTimeDivList.SetRightRounding = True
        Me.btnTimeDivList.SetSubTextMode = False
        Me.btnTimeDivList.SetXGap = 0
        Me.btnTimeDivList.SetYGap = 0
        Me.btnTimeDivList.Size = New System.Drawing.Size(104, 32)
        Me.btnTimeDivList.TabIndex = 8
        Me.btnTimeDivList.Text = "시간 구성 설정"
        '
        'btnTimeTableRefresh
        '
        Me.btnTimeTableRefresh.fnButtonStyle = CType(3, RiverControl.RiverButtonTop.ButtonStyle)
        Me.btnTimeTableRefresh.fnHelpButton = False
        Me.btnTimeTableRefresh.fnRightPadding = 0
        Me.btnTimeTableRefresh.fnSoftButton = True
        Me.btnTimeTableRefresh.Image = My.Resources.Resources.arrow_refresh
        Me.btnTimeTableRefresh.Location = New System.Drawing.Point(8, 8)
        Me.btnTimeTableRefresh.Name = "btnTimeTableRefresh"
        Me.btnTimeTableRefresh.SetButtonStyle = CType(0, RiverControl.RiverButton.ButtonColorStyle)
        Me.btnTimeTableRefresh.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnTimeTableRefresh.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnTimeTableRefresh.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnTimeTableRefresh.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnTimeTableRefresh.SetFocusMark = True
        Me.btnTimeTableRefresh.SetImageXGap = 0
        Me.btnTimeTableRefresh.SetImageYGap = 0
        Me.btnTimeTableRefresh.SetLeftRounding = True
        Me.btnTimeTableRefresh.SetOnOff = True
        Me.btnTimeTableRefresh.SetRightRounding = True
        Me.btnTimeTableRefresh.SetSubTextMode = False
        Me.btnTimeTableRefresh.SetXGap = 0
        Me.btnTimeTableRefresh.SetYGap = 0
        Me.btnTimeTableRefresh.Size = New System.Drawing.Size(32, 32)
        Me.btnTimeTableRefresh.TabIndex = 0
        Me.btnTimeTableRefresh.Text = " "
        '
        'btnTimeTableRemove
        '
        Me.btnTimeTableRemove.fnButtonStyle = CType(0, RiverControl.RiverButtonTop.ButtonStyle)
        Me.btnTimeTableRemove.fnHelpButton = False
        Me.btnTimeTableRemove.fnRightPadding = 0
        Me.btnTimeTableRemove.fnSoftButton = True
        Me.btnTimeTableRemove.Location = New System.Drawing.Point(368, 8)
        Me.btnTimeTableRemove.Name = "btnTimeTableRemove"
        Me.btnTimeTableRemove.SetButtonStyle = CType(0, RiverControl.RiverButton.ButtonColorStyle)
        Me.btnTimeTableRemove.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnTimeTableRemove.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnTimeTableRemove.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnTimeTableRemove.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnTimeTableRemove.SetFocusMark = True
        Me.btnTimeTableRemove.SetImageXGap = 0
        Me.btnTimeTableRemove.SetImageYGap = 0
        Me.btnTimeTableRemove.SetLeftRounding = True
        Me.btnTimeTableRemove.SetOnOff = True
        Me.btnTimeTableRemove.SetRightRounding = True
        Me.btnTimeTableRemove.SetSubTextMode = False
        Me.btnTimeTableRemove.SetXGap = 0
        Me.btnTimeTableRemove.SetYGap = 0
        Me.btnTimeTableRemove.Size = New System.Drawing.Size(72, 32)
        Me.btnTimeTableRemove.TabIndex = 5
        Me.btnTimeTableRemove.Text = "삭제"
        '
        'btnTimeTableModify
        '
        Me.btnTimeTableModify.fnButtonStyle = CType(0, RiverControl.RiverButtonTop.ButtonStyle)
        Me.btnTimeTableModify.fnHelpButton = False
        Me.btnTimeTableModify.fnRightPadding = 0
        Me.btnTimeTableModify.fnSoftButton = True
        Me.btnTimeTableModify.Location = New System.Drawing.Point(288, 8)
        Me.btnTimeTableModify.Name = "btnTimeTableModify"
        Me.btnTimeTableModify.SetButtonStyle = CType(0, RiverControl.RiverButton.ButtonColorStyle)
        Me.btnTimeTableModify.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnTimeTableModify.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnTimeTableModify.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnTimeTableModify.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnTimeTableModify.SetFocusMark = True
        Me.btnTimeTableModify.SetImageXGap = 0
        Me.btnTimeTableModify.SetImageYGap = 0
        Me.btnTimeTableModify.SetLeftRounding = True
        Me.btnTimeTableModify.SetOnOff = True
        Me.btnTimeTableModify.SetRightRounding = True
        Me.btnTimeTableModify.SetSubTextMode = False
        Me.btnTimeTableModify.SetXGap = 0
        Me.btnTimeTableModify.SetYGap = 0
        Me.btnTimeTableModify.Size = New System.Drawing.Size(72, 32)
        Me.btnTimeTableModify.TabIndex = 4
        Me.btnTimeTableModify.Text = "수정"
        '
        'btnTimeTableAddMulti
        '
        Me.btnTimeTableAddMulti.fnButtonStyle = CType(0, RiverControl.RiverButtonTop.ButtonStyle)
        Me.btnTimeTableAddMulti.fnHelpButton = False
        Me.btnTimeTableAddMulti.fnRightPadding = 0
        Me.btnTimeTableAddMulti.fnSoftButton = True
        Me.btnTimeTableAddMulti.Location = New System.Drawing.Point(64, 8)
        Me.btnTimeTableAddMulti.Name = "btnTimeTableAddMulti"
        Me.btnTimeTableAddMulti.SetButtonStyle = CType(0, RiverControl.RiverButton.ButtonColorStyle)
        Me.btnTimeTableAddMulti.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnTimeTableAddMulti.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnTimeTableAddMulti.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnTimeTableAddMulti.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnTimeTableAddMulti.SetFocusMark = True
        Me.btnTimeTableAddMulti.SetImageXGap = 0
        Me.btnTimeTableAddMulti.SetImageYGap = 0
        Me.btnTimeTableAddMulti.SetLeftRounding = True
        Me.btnTimeTableAddMulti.SetOnOff = True
        Me.btnTimeTableAddMulti.SetRightRounding = True
        Me.btnTimeTableAddMulti.SetSubTextMode = False
        Me.btnTimeTableAddMulti.SetXGap = 0
        Me.btnTimeTableAddMulti.SetYGap = 0
        Me.btnTimeTableAddMulti.Size = New System.Drawing.Size(104, 32)
        Me.btnTimeTableAddMulti.TabIndex = 2
        Me.btnTimeTableAddMulti.Text = "시간 일괄 등록"
        '
        'imgNew
        '
        Me.imgNew.ImageStream = CType(resources.GetObject("imgNew.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgNew.TransparentColor = System.Drawing.Color.Transparent
        Me.imgNew.Images.SetKeyName(0, "default_newarticle_10x10.png")
        '
        'imgAttend
        '
        Me.imgAttend.ImageStream = CType(resources.GetObject("imgAttend.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgAttend.TransparentColor = System.Drawing.Color.Transparent
        Me.imgAttend.Images.SetKeyName(0, "default_9right.png")
        Me.imgAttend.Images.SetKeyName(1, "default_8left.png")
        '
        'BackgroundWorker1
        '
        Me.BackgroundWorker1.WorkerReportsProgress = True
        Me.BackgroundWorker1.WorkerSupportsCancellation = True
        '
        'Label1
        '
        Me.Label1.Image = CType(resources.GetObject("Label1.Image"), System.Drawing.Image)
        Me.Label1.Location = New System.Drawing.Point(400, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(8, 32)
        Me.Label1.TabIndex = 7
        '
        'ucCommunityList
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "ucCommunityList"
        Me.Controls.SetChildIndex(Me.TabControl1, 0)
        Me.Controls.SetChildIndex(Me.pnlProgress, 0)
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.tabBizPlan.ResumeLayout(False)
        Me.RiverPanel2.ResumeLayout(False)
        Me.pnlNoticeParent.ResumeLayout(False)
        Me.pnlNotice.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.tabBizLog.ResumeLayout(False)
        Me.RiverPanel1.ResumeLayout(False)
        Me.pnlSearchOption.ResumeLayout(False)
        Me.pnlSearchOption.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.tabStaffAttend.ResumeLayout(False)
        Me.RiverPanel8.ResumeLayout(False)
        Me.Panel14.ResumeLayout(False)
        Me.Panel15.ResumeLayout(False)
        Me.tabStaffHoliday.ResumeLayout(False)
        Me.RiverPanel10.ResumeLayout(False)
        Me.Panel17.ResumeLayout(False)
        Me.Panel18.ResumeLayout(False)
        Me.tabStaffPay.ResumeLayout(False)
        Me.RiverPanel9.ResumeLayout(False)
        Me.Panel13.ResumeLayout(False)
        Me.Panel16.ResumeLayout(False)
        Me.tabBoard.ResumeLayout(False)
        Me.RiverPanel4.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel10.ResumeLayout(False)
        Me.tabMemo.ResumeLayout(False)
        Me.RiverPanel3.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.tabBell.ResumeLayout(False)
        Me.RiverPanel5.ResumeLayout(False)
        Me.RiverPanel6.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
