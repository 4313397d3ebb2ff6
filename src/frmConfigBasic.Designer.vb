Partial Class frmConfigBasic
    Inherits RenriLia.frm00ShowDialog

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmConfigBasic))
        Me.lvConfig = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.imgConfigType = New System.Windows.Forms.ImageList(Me.components)
        Me.pnlAccountDivList = New RiverControl.RiverPanel()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.btnAccountOrderDown = New RiverControl.RiverButton()
        Me.btnAccountOrderUp = New RiverControl.RiverButton()
        Me.btnAccountRemove = New RiverControl.RiverButton()
        Me.btnAccountModify = New RiverControl.RiverButton()
        Me.lvAccountDiv = New RiverControl.RiverLsitView()
        Me.ColumnHeader32 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader39 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.btnAccountAdd = New RiverControl.RiverButton()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.pnlGroupList = New RiverControl.RiverPanel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.btnGroupDown = New RiverControl.RiverButton()
        Me.btnGroupUp = New RiverControl.RiverButton()
        Me.btnLevelRemove = New RiverControl.RiverButton()
        Me.btnGroupModify = New RiverControl.RiverButton()
        Me.lvGroup = New RiverControl.RiverLsitView()
        Me.ColumnHeader13 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader25 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader8 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.btnGroupAdd = New RiverControl.RiverButton()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.pnlBankList = New RiverControl.RiverPanel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.btnBankOrderDown = New RiverControl.RiverButton()
        Me.btnBankOrderUp = New RiverControl.RiverButton()
        Me.btnBankRemove = New RiverControl.RiverButton()
        Me.btnBankModify = New RiverControl.RiverButton()
        Me.lvBank = New RiverControl.RiverLsitView()
        Me.ColumnHeader14 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader9 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader15 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader16 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader17 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader18 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.btnBankAdd = New RiverControl.RiverButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.pnlAdverChannelList = New RiverControl.RiverPanel()
        Me.btnAdverChannelInsert = New RiverControl.RiverButton()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.btnAdverChannelDown = New RiverControl.RiverButton()
        Me.btnAdverChannelUp = New RiverControl.RiverButton()
        Me.btnAdverChannelRemove = New RiverControl.RiverButton()
        Me.btnAdverChannelModify = New RiverControl.RiverButton()
        Me.lvAdverChannel = New RiverControl.RiverLsitView()
        Me.ColumnHeader27 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.btnAdverChannelAdd = New RiverControl.RiverButton()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.pnlRegReasonList = New RiverControl.RiverPanel()
        Me.btnRegReasonInsert = New RiverControl.RiverButton()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.btnRegReasonDown = New RiverControl.RiverButton()
        Me.btnRegReasonUp = New RiverControl.RiverButton()
        Me.btnRegReasonRemove = New RiverControl.RiverButton()
        Me.btnRegReasonModify = New RiverControl.RiverButton()
        Me.lvRegReason = New RiverControl.RiverLsitView()
        Me.ColumnHeader26 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.btnRegReasonAdd = New RiverControl.RiverButton()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.pnlTagList = New RiverControl.RiverPanel()
        Me.btnTagInsert = New RiverControl.RiverButton()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.btnTagDown = New RiverControl.RiverButton()
        Me.btnTagUp = New RiverControl.RiverButton()
        Me.btnTagRemove = New RiverControl.RiverButton()
        Me.btnTagModify = New RiverControl.RiverButton()
        Me.lvTag = New RiverControl.RiverLsitView()
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.btnTagAdd = New RiverControl.RiverButton()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.pnlAutoCoupon = New RiverControl.RiverPanel()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.btnAutoCouponDown = New RiverControl.RiverButton()
        Me.btnAutoCouponUp = New RiverControl.RiverButton()
        Me.btnAutoCouponRemove = New RiverControl.RiverButton()
        Me.btnAutoCouponModify = New RiverControl.RiverButton()
        Me.lvAutoCoupon = New RiverControl.RiverLsitView()
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader6 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader7 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.btnAutoCouponAdd = New RiverControl.RiverButton()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.pnlAgeRange = New RiverControl.RiverPanel()
        Me.btnAgeRangeInsert = New RiverControl.RiverButton()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.btnAgeRangeDown = New RiverControl.RiverButton()
        Me.btnAgeRangeUp = New RiverControl.RiverButton()
        Me.btnAgeRangeRemove = New RiverControl.RiverButton()
        Me.btnAgeRangeModify = New RiverControl.RiverButton()
        Me.lvAgeRange = New RiverControl.RiverLsitView()
        Me.ColumnHeader10 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.btnAgeRangeAdd = New RiverControl.RiverButton()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.btnGroupInsert = New RiverControl.RiverButton()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlAccountDivList.SuspendLayout()
        Me.pnlGroupList.SuspendLayout()
        Me.pnlBankList.SuspendLayout()
        Me.pnlAdverChannelList.SuspendLayout()
        Me.pnlRegReasonList.SuspendLayout()
        Me.pnlTagList.SuspendLayout()
        Me.pnlAutoCoupon.SuspendLayout()
        Me.pnlAgeRange.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(800, 512)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(688, 512)
        Me.btnOk.Visible = False
        '
        'pnlMain
        '
        Me.pnlMain.Location = New System.Drawing.Point(8, 512)
        Me.pnlMain.Size = New System.Drawing.Size(192, 32)
        Me.pnlMain.Visible = False
        '
        'lvConfig
        '
        Me.lvConfig.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1})
        Me.lvConfig.FullRowSelect = True
        Me.lvConfig.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.lvConfig.HideSelection = False
        Me.lvConfig.Location = New System.Drawing.Point(8, 8)
        Me.lvConfig.MultiSelect = False
        Me.lvConfig.Name = "lvConfig"
        Me.lvConfig.Size = New System.Drawing.Size(192, 496)
        Me.lvConfig.SmallImageList = Me.imgConfigType
        Me.lvConfig.TabIndex = 3
        Me.lvConfig.UseCompatibleStateImageBehavior = False
        Me.lvConfig.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "설정"
        Me.ColumnHeader1.Width = 144
        '
        'imgConfigType
        '
        Me.imgConfigType.ImageStream = CType(resources.GetObject("imgConfigType.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgConfigType.TransparentColor = System.Drawing.Color.Transparent
        Me.imgConfigType.Images.SetKeyName(0, "default_1arrow.png")
        '
        'pnlAccountDivList
        '
        Me.pnlAccountDivList.Controls.Add(Me.Label7)
        Me.pnlAccountDivList.Controls.Add(Me.btnAccountOrderDown)
        Me.pnlAccountDivList.Controls.Add(Me.btnAccountOrderUp)
        Me.pnlAccountDivList.Controls.Add(Me.btnAccountRemove)
        Me.pnlAccountDivList.Controls.Add(Me.btnAccountModify)
        Me.pnlAccountDivList.Controls.Add(Me.lvAccountDiv)
        Me.pnlAccountDivList.Controls.Add(Me.btnAccountAdd)
        Me.pnlAccountDivList.Controls.Add(Me.Label49)
        Me.pnlAccountDivList.fnSetDiameter = 0
        Me.pnlAccountDivList.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.pnlAccountDivList.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.pnlAccountDivList.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.pnlAccountDivList.Location = New System.Drawing.Point(208, 8)
        Me.pnlAccountDivList.Name = "pnlAccountDivList"
        Me.pnlAccountDivList.Size = New System.Drawing.Size(696, 496)
        Me.pnlAccountDivList.TabIndex = 34
        Me.pnlAccountDivList.Visible = False
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.DimGray
        Me.Label7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label7.Location = New System.Drawing.Point(8, 32)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(680, 23)
        Me.Label7.TabIndex = 41
        Me.Label7.Text = "일반 회계 정보 등록시 필요한 계정을 설정합니다."
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnAccountOrderDown
        '
        Me.btnAccountOrderDown.ForeColor = System.Drawing.Color.Black
        Me.btnAccountOrderDown.Image = My.Resources.Resources.arrow_down
        Me.btnAccountOrderDown.Location = New System.Drawing.Point(656, 464)
        Me.btnAccountOrderDown.Name = "btnAccountOrderDown"
        Me.btnAccountOrderDown.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.FlatHrBtnColor
        Me.btnAccountOrderDown.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnAccountOrderDown.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnAccountOrderDown.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnAccountOrderDown.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnAccountOrderDown.SetFocusMark = True
        Me.btnAccountOrderDown.SetImageXGap = 0
        Me.btnAccountOrderDown.SetImageYGap = 0
        Me.btnAccountOrderDown.SetLeftRounding = True
        Me.btnAccountOrderDown.SetOnOff = True
        Me.btnAccountOrderDown.SetRightRounding = True
        Me.btnAccountOrderDown.SetSubTextMode = False
        Me.btnAccountOrderDown.SetXGap = 0
        Me.btnAccountOrderDown.SetYGap = 0
        Me.btnAccountOrderDown.Size = New System.Drawing.Size(32, 24)
        Me.btnAccountOrderDown.TabIndex = 35
        Me.btnAccountOrderDown.Text = " "
        Me.btnAccountOrderDown.UseVisualStyleBackColor = True
        '
        'btnAccountOrderUp
        '
        Me.btnAccountOrderUp.ForeColor = System.Drawing.Color.Black
        Me.btnAccountOrderUp.Image = My.Resources.Resources.arrow_up
        Me.btnAccountOrderUp.Location = New System.Drawing.Point(616, 464)
        Me.btnAccountOrderUp.Name = "btnAccountOrderUp"
        Me.btnAccountOrderUp.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.FlatHrBtnColor
        Me.btnAccountOrderUp.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnAccountOrderUp.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnAccountOrderUp.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnAccountOrderUp.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnAccountOrderUp.SetFocusMark = True
        Me.btnAccountOrderUp.SetImageXGap = 0
        Me.btnAccountOrderUp.SetImageYGap = 0
        Me.btnAccountOrderUp.SetLeftRounding = True
        Me.btnAccountOrderUp.SetOnOff = True
        Me.btnAccountOrderUp.SetRightRounding = True
        Me.btnAccountOrderUp.SetSubTextMode = False
        Me.btnAccountOrderUp.SetXGap = 0
        Me.btnAccountOrderUp.SetYGap = 0
        Me.btnAccountOrderUp.Size = New System.Drawing.Size(32, 24)
        Me.btnAccountOrderUp.TabIndex = 34
        Me.btnAccountOrderUp.Text = " "
        Me.btnAccountOrderUp.UseVisualStyleBackColor = True
        '
        'btnAccountRemove
        '
        Me.btnAccountRemove.ForeColor = System.Drawing.Color.Black
        Me.btnAccountRemove.Location = New System.Drawing.Point(200, 464)
        Me.btnAccountRemove.Name = "btnAccountRemove"
        Me.btnAccountRemove.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.FlatHrBtnColor
        Me.btnAccountRemove.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnAccountRemove.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnAccountRemove.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnAccountRemove.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnAccountRemove.SetFocusMark = True
        Me.btnAccountRemove.SetImageXGap = 0
        Me.btnAccountRemove.SetImageYGap = 0
        Me.btnAccountRemove.SetLeftRounding = True
        Me.btnAccountRemove.SetOnOff = True
        Me.btnAccountRemove.SetRightRounding = True
        Me.btnAccountRemove.SetSubTextMode = False
        Me.btnAccountRemove.SetXGap = 0
        Me.btnAccountRemove.SetYGap = 0
        Me.btnAccountRemove.Size = New System.Drawing.Size(88, 24)
        Me.btnAccountRemove.TabIndex = 33
        Me.btnAccountRemove.Text = "삭제"
        Me.btnAccountRemove.UseVisualStyleBackColor = True
        '
        'btnAccountModify
        '
        Me.btnAccountModify.ForeColor = System.Drawing.Color.Black
        Me.btnAccountModify.Location = New System.Drawing.Point(104, 464)
        Me.btnAccountModify.Name = "btnAccountModify"
        Me.btnAccountModify.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.FlatHrBtnColor
        Me.btnAccountModify.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnAccountModify.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnAccountModify.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnAccountModify.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnAccountModify.SetFocusMark = True
        Me.btnAccountModify.SetImageXGap = 0
        Me.btnAccountModify.SetImageYGap = 0
        Me.btnAccountModify.SetLeftRounding = True
        Me.btnAccountModify.SetOnOff = True
        Me.btnAccountModify.SetRightRounding = True
        Me.btnAccountModify.SetSubTextMode = False
        Me.btnAccountModify.SetXGap = 0
        Me.btnAccountModify.SetYGap = 0
        Me.btnAccountModify.Size = New System.Drawing.Size(88, 24)
        Me.btnAccountModify.TabIndex = 32
        Me.btnAccountModify.Text = "수정"
        Me.btnAccountModify.UseVisualStyleBackColor = True
        '
        'lvAccountDiv
        '
        Me.lvAccountDiv.AllowColumnReorder = True
        Me.lvAccountDiv.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvAccountDiv.AutoNoResult = False
        Me.lvAccountDiv.AutoSort = True
        Me.lvAccountDiv.AutoSortEndUpdate = True
        Me.lvAccountDiv.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader32, Me.ColumnHeader39})
        Me.lvAccountDiv.fnSetColumnSizeSaveTF = True
        Me.lvAccountDiv.fnSetCopyTF = True
        Me.lvAccountDiv.fnSetDelTF = True
        Me.lvAccountDiv.fnUseFilterTF = False
        Me.lvAccountDiv.FullRowSelect = True
        Me.lvAccountDiv.GridLines = True
        Me.lvAccountDiv.HideSelection = False
        Me.lvAccountDiv.Location = New System.Drawing.Point(8, 64)
        Me.lvAccountDiv.MultiSelect = False
        Me.lvAccountDiv.Name = "lvAccountDiv"
        Me.lvAccountDiv.Size = New System.Drawing.Size(680, 392)
        Me.lvAccountDiv.TabIndex = 31
        Me.lvAccountDiv.UseCompatibleStateImageBehavior = False
        Me.lvAccountDiv.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader32
        '
        Me.ColumnHeader32.Text = "구분"
        Me.ColumnHeader32.Width = 100
        '
        'ColumnHeader39
        '
        Me.ColumnHeader39.Text = "계정"
        Me.ColumnHeader39.Width = 150
        '
        'btnAccountAdd
        '
        Me.btnAccountAdd.ForeColor = System.Drawing.Color.Black
        Me.btnAccountAdd.Location = New System.Drawing.Point(8, 464)
        Me.btnAccountAdd.Name = "btnAccountAdd"
        Me.btnAccountAdd.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.FlatHrBtnColor
        Me.btnAccountAdd.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnAccountAdd.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnAccountAdd.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnAccountAdd.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnAccountAdd.SetFocusMark = True
        Me.btnAccountAdd.SetImageXGap = 0
        Me.btnAccountAdd.SetImageYGap = 0
        Me.btnAccountAdd.SetLeftRounding = True
        Me.btnAccountAdd.SetOnOff = True
        Me.btnAccountAdd.SetRightRounding = True
        Me.btnAccountAdd.SetSubTextMode = False
        Me.btnAccountAdd.SetXGap = 0
        Me.btnAccountAdd.SetYGap = 0
        Me.btnAccountAdd.Size = New System.Drawing.Size(88, 24)
        Me.btnAccountAdd.TabIndex = 4
        Me.btnAccountAdd.Text = "등록"
        Me.btnAccountAdd.UseVisualStyleBackColor = True
        '
        'Label49
        '
        Me.Label49.BackColor = System.Drawing.Color.Transparent
        Me.Label49.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label49.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label49.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label49.Location = New System.Drawing.Point(8, 8)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(568, 23)
        Me.Label49.TabIndex = 0
        Me.Label49.Text = "계정 설정"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlGroupList
        '
        Me.pnlGroupList.Controls.Add(Me.btnGroupInsert)
        Me.pnlGroupList.Controls.Add(Me.Label5)
        Me.pnlGroupList.Controls.Add(Me.btnGroupDown)
        Me.pnlGroupList.Controls.Add(Me.btnGroupUp)
        Me.pnlGroupList.Controls.Add(Me.btnLevelRemove)
        Me.pnlGroupList.Controls.Add(Me.btnGroupModify)
        Me.pnlGroupList.Controls.Add(Me.lvGroup)
        Me.pnlGroupList.Controls.Add(Me.btnGroupAdd)
        Me.pnlGroupList.Controls.Add(Me.Label21)
        Me.pnlGroupList.fnSetDiameter = 0
        Me.pnlGroupList.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.pnlGroupList.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.pnlGroupList.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.pnlGroupList.Location = New System.Drawing.Point(208, 8)
        Me.pnlGroupList.Name = "pnlGroupList"
        Me.pnlGroupList.Size = New System.Drawing.Size(696, 496)
        Me.pnlGroupList.TabIndex = 35
        Me.pnlGroupList.Visible = False
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.DimGray
        Me.Label5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.Location = New System.Drawing.Point(8, 32)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(680, 23)
        Me.Label5.TabIndex = 39
        Me.Label5.Text = "그룹을 설정하여 회원을 분류할 수 있습니다. 회원당 하나의 그룹만 지정 가능합니다."
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnGroupDown
        '
        Me.btnGroupDown.ForeColor = System.Drawing.Color.Black
        Me.btnGroupDown.Image = My.Resources.Resources.arrow_down
        Me.btnGroupDown.Location = New System.Drawing.Point(656, 464)
        Me.btnGroupDown.Name = "btnGroupDown"
        Me.btnGroupDown.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.FlatHrBtnColor
        Me.btnGroupDown.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnGroupDown.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnGroupDown.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnGroupDown.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnGroupDown.SetFocusMark = True
        Me.btnGroupDown.SetImageXGap = 0
        Me.btnGroupDown.SetImageYGap = 0
        Me.btnGroupDown.SetLeftRounding = True
        Me.btnGroupDown.SetOnOff = True
        Me.btnGroupDown.SetRightRounding = True
        Me.btnGroupDown.SetSubTextMode = False
        Me.btnGroupDown.SetXGap = 0
        Me.btnGroupDown.SetYGap = 0
        Me.btnGroupDown.Size = New System.Drawing.Size(32, 24)
        Me.btnGroupDown.TabIndex = 37
        Me.btnGroupDown.Text = " "
        Me.btnGroupDown.UseVisualStyleBackColor = True
        '
        'btnGroupUp
        '
        Me.btnGroupUp.ForeColor = System.Drawing.Color.Black
        Me.btnGroupUp.Image = My.Resources.Resources.arrow_up
        Me.btnGroupUp.Location = New System.Drawing.Point(616, 464)
        Me.btnGroupUp.Name = "btnGroupUp"
        Me.btnGroupUp.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.FlatHrBtnColor
        Me.btnGroupUp.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnGroupUp.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnGroupUp.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnGroupUp.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnGroupUp.SetFocusMark = True
        Me.btnGroupUp.SetImageXGap = 0
        Me.btnGroupUp.SetImageYGap = 0
        Me.btnGroupUp.SetLeftRounding = True
        Me.btnGroupUp.SetOnOff = True
        Me.btnGroupUp.SetRightRounding = True
        Me.btnGroupUp.SetSubTextMode = False
        Me.btnGroupUp.SetXGap = 0
        Me.btnGroupUp.SetYGap = 0
        Me.btnGroupUp.Size = New System.Drawing.Size(32, 24)
        Me.btnGroupUp.TabIndex = 36
        Me.btnGroupUp.Text = " "
        Me.btnGroupUp.UseVisualStyleBackColor = True
        '
        'btnLevelRemove
        '
        Me.btnLevelRemove.ForeColor = System.Drawing.Color.Black
        Me.btnLevelRemove.Location = New System.Drawing.Point(296, 464)
        Me.btnLevelRemove.Name = "btnLevelRemove"
        Me.btnLevelRemove.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.FlatHrBtnColor
        Me.btnLevelRemove.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnLevelRemove.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnLevelRemove.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnLevelRemove.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnLevelRemove.SetFocusMark = True
        Me.btnLevelRemove.SetImageXGap = 0
        Me.btnLevelRemove.SetImageYGap = 0
        Me.btnLevelRemove.SetLeftRounding = True
        Me.btnLevelRemove.SetOnOff = True
        Me.btnLevelRemove.SetRightRounding = True
        Me.btnLevelRemove.SetSubTextMode = False
        Me.btnLevelRemove.SetXGap = 0
        Me.btnLevelRemove.SetYGap = 0
        Me.btnLevelRemove.Size = New System.Drawing.Size(88, 24)
        Me.btnLevelRemove.TabIndex = 33
        Me.btnLevelRemove.Text = "삭제"
        Me.btnLevelRemove.UseVisualStyleBackColor = True
        '
        'btnGroupModify
        '
        Me.btnGroupModify.ForeColor = System.Drawing.Color.Black
        Me.btnGroupModify.Location = New System.Drawing.Point(200, 464)
        Me.btnGroupModify.Name = "btnGroupModify"
        Me.btnGroupModify.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.FlatHrBtnColor
        Me.btnGroupModify.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnGroupModify.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnGroupModify.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnGroupModify.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnGroupModify.SetFocusMark = True
        Me.btnGroupModify.SetImageXGap = 0
        Me.btnGroupModify.SetImageYGap = 0
        Me.btnGroupModify.SetLeftRounding = True
        Me.btnGroupModify.SetOnOff = True
        Me.btnGroupModify.SetRightRounding = True
        Me.btnGroupModify.SetSubTextMode = False
        Me.btnGroupModify.SetXGap = 0
        Me.btnGroupModify.SetYGap = 0
        Me.btnGroupModify.Size = New System.Drawing.Size(88, 24)
        Me.btnGroupModify.TabIndex = 32
        Me.btnGroupModify.Text = "수정"
        Me.btnGroupModify.UseVisualStyleBackColor = True
        '
        'lvGroup
        '
        Me.lvGroup.AllowColumnReorder = True
        Me.lvGroup.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvGroup.AutoNoResult = False
        Me.lvGroup.AutoSort = True
        Me.lvGroup.AutoSortEndUpdate = True
        Me.lvGroup.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader13, Me.ColumnHeader25, Me.ColumnHeader8})
        Me.lvGroup.fnSetColumnSizeSaveTF = True
        Me.lvGroup.fnSetCopyTF = True
        Me.lvGroup.fnSetDelTF = True
        Me.lvGroup.fnUseFilterTF = False
        Me.lvGroup.FullRowSelect = True
        Me.lvGroup.GridLines = True
        Me.lvGroup.HideSelection = False
        Me.lvGroup.Location = New System.Drawing.Point(8, 64)
        Me.lvGroup.MultiSelect = False
        Me.lvGroup.Name = "lvGroup"
        Me.lvGroup.Size = New System.Drawing.Size(680, 392)
        Me.lvGroup.TabIndex = 31
        Me.lvGroup.UseCompatibleStateImageBehavior = False
        Me.lvGroup.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader13
        '
        Me.ColumnHeader13.Text = "회원그룹명"
        Me.ColumnHeader13.Width = 150
        '
        'ColumnHeader25
        '
        Me.ColumnHeader25.Text = "배경색"
        Me.ColumnHeader25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader25.Width = 100
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Text = "마케팅 문자"
        Me.ColumnHeader8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader8.Width = 100
        '
        'btnGroupAdd
        '
        Me.btnGroupAdd.ForeColor = System.Drawing.Color.Black
        Me.btnGroupAdd.Location = New System.Drawing.Point(8, 464)
        Me.btnGroupAdd.Name = "btnGroupAdd"
        Me.btnGroupAdd.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.FlatHrBtnColor
        Me.btnGroupAdd.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnGroupAdd.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnGroupAdd.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnGroupAdd.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnGroupAdd.SetFocusMark = True
        Me.btnGroupAdd.SetImageXGap = 0
        Me.btnGroupAdd.SetImageYGap = 0
        Me.btnGroupAdd.SetLeftRounding = True
        Me.btnGroupAdd.SetOnOff = True
        Me.btnGroupAdd.SetRightRounding = True
        Me.btnGroupAdd.SetSubTextMode = False
        Me.btnGroupAdd.SetXGap = 0
        Me.btnGroupAdd.SetYGap = 0
        Me.btnGroupAdd.Size = New System.Drawing.Size(88, 24)
        Me.btnGroupAdd.TabIndex = 4
        Me.btnGroupAdd.Text = "등록"
        Me.btnGroupAdd.UseVisualStyleBackColor = True
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label21.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label21.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label21.Location = New System.Drawing.Point(8, 8)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(568, 23)
        Me.Label21.TabIndex = 0
        Me.Label21.Text = "회원 그룹 설정"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlBankList
        '
        Me.pnlBankList.Controls.Add(Me.Label6)
        Me.pnlBankList.Controls.Add(Me.btnBankOrderDown)
        Me.pnlBankList.Controls.Add(Me.btnBankOrderUp)
        Me.pnlBankList.Controls.Add(Me.btnBankRemove)
        Me.pnlBankList.Controls.Add(Me.btnBankModify)
        Me.pnlBankList.Controls.Add(Me.lvBank)
        Me.pnlBankList.Controls.Add(Me.btnBankAdd)
        Me.pnlBankList.Controls.Add(Me.Label1)
        Me.pnlBankList.fnSetDiameter = 0
        Me.pnlBankList.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.pnlBankList.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.pnlBankList.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.pnlBankList.Location = New System.Drawing.Point(208, 8)
        Me.pnlBankList.Name = "pnlBankList"
        Me.pnlBankList.Size = New System.Drawing.Size(696, 496)
        Me.pnlBankList.TabIndex = 36
        Me.pnlBankList.Visible = False
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.DimGray
        Me.Label6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label6.Location = New System.Drawing.Point(8, 32)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(680, 23)
        Me.Label6.TabIndex = 40
        Me.Label6.Text = "회원 판매 등록 또는 회계 정보 입력시 필요한 은행, 카드사를 등록합니다."
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnBankOrderDown
        '
        Me.btnBankOrderDown.ForeColor = System.Drawing.Color.Black
        Me.btnBankOrderDown.Image = My.Resources.Resources.arrow_down
        Me.btnBankOrderDown.Location = New System.Drawing.Point(656, 464)
        Me.btnBankOrderDown.Name = "btnBankOrderDown"
        Me.btnBankOrderDown.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.FlatHrBtnColor
        Me.btnBankOrderDown.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnBankOrderDown.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnBankOrderDown.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnBankOrderDown.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnBankOrderDown.SetFocusMark = True
        Me.btnBankOrderDown.SetImageXGap = 0
        Me.btnBankOrderDown.SetImageYGap = 0
        Me.btnBankOrderDown.SetLeftRounding = True
        Me.btnBankOrderDown.SetOnOff = True
        Me.btnBankOrderDown.SetRightRounding = True
        Me.btnBankOrderDown.SetSubTextMode = False
        Me.btnBankOrderDown.SetXGap = 0
        Me.btnBankOrderDown.SetYGap = 0
        Me.btnBankOrderDown.Size = New System.Drawing.Size(32, 24)
        Me.btnBankOrderDown.TabIndex = 35
        Me.btnBankOrderDown.Text = " "
        Me.btnBankOrderDown.UseVisualStyleBackColor = True
        '
        'btnBankOrderUp
        '
        Me.btnBankOrderUp.ForeColor = System.Drawing.Color.Black
        Me.btnBankOrderUp.Image = My.Resources.Resources.arrow_up
        Me.btnBankOrderUp.Location = New System.Drawing.Point(616, 464)
        Me.btnBankOrderUp.Name = "btnBankOrderUp"
        Me.btnBankOrderUp.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.FlatHrBtnColor
        Me.btnBankOrderUp.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnBankOrderUp.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnBankOrderUp.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnBankOrderUp.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnBankOrderUp.SetFocusMark = True
        Me.btnBankOrderUp.SetImageXGap = 0
        Me.btnBankOrderUp.SetImageYGap = 0
        Me.btnBankOrderUp.SetLeftRounding = True
        Me.btnBankOrderUp.SetOnOff = True
        Me.btnBankOrderUp.SetRightRounding = True
        Me.btnBankOrderUp.SetSubTextMode = False
        Me.btnBankOrderUp.SetXGap = 0
        Me.btnBankOrderUp.SetYGap = 0
        Me.btnBankOrderUp.Size = New System.Drawing.Size(32, 24)
        Me.btnBankOrderUp.TabIndex = 34
        Me.btnBankOrderUp.Text = " "
        Me.btnBankOrderUp.UseVisualStyleBackColor = True
        '
        'btnBankRemove
        '
        Me.btnBankRemove.ForeColor = System.Drawing.Color.Black
        Me.btnBankRemove.Location = New System.Drawing.Point(200, 464)
        Me.btnBankRemove.Name = "btnBankRemove"
        Me.btnBankRemove.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.FlatHrBtnColor
        Me.btnBankRemove.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnBankRemove.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnBankRemove.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnBankRemove.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnBankRemove.SetFocusMark = True
        Me.btnBankRemove.SetImageXGap = 0
        Me.btnBankRemove.SetImageYGap = 0
        Me.btnBankRemove.SetLeftRounding = True
        Me.btnBankRemove.SetOnOff = True
        Me.btnBankRemove.SetRightRounding = True
        Me.btnBankRemove.SetSubTextMode = False
        Me.btnBankRemove.SetXGap = 0
        Me.btnBankRemove.SetYGap = 0
        Me.btnBankRemove.Size = New System.Drawing.Size(88, 24)
        Me.btnBankRemove.TabIndex = 33
        Me.btnBankRemove.Text = "삭제"
        Me.btnBankRemove.UseVisualStyleBackColor = True
        '
        'btnBankModify
        '
        Me.btnBankModify.ForeColor = System.Drawing.Color.Black
        Me.btnBankModify.Location = New System.Drawing.Point(104, 464)
        Me.btnBankModify.Name = "btnBankModify"
        Me.btnBankModify.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.FlatHrBtnColor
        Me.btnBankModify.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnBankModify.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnBankModify.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnBankModify.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnBankModify.SetFocusMark = True
        Me.btnBankModify.SetImageXGap = 0
        Me.btnBankModify.SetImageYGap = 0
        Me.btnBankModify.SetLeftRounding = True
        Me.btnBankModify.SetOnOff = True
        Me.btnBankModify.SetRightRounding = True
        Me.btnBankModify.SetSubTextMode = False
        Me.btnBankModify.SetXGap = 0
        Me.btnBankModify.SetYGap = 0
        Me.btnBankModify.Size = New System.Drawing.Size(88, 24)
        Me.btnBankModify.TabIndex = 32
        Me.btnBankModify.Text = "수정"
        Me.btnBankModify.UseVisualStyleBackColor = True
        '
        'lvBank
        '
        Me.lvBank.AllowColumnReorder = True
        Me.lvBank.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvBank.AutoNoResult = False
        Me.lvBank.AutoSort = True
        Me.lvBank.AutoSortEndUpdate = True
        Me.lvBank.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader14, Me.ColumnHeader9, Me.ColumnHeader15, Me.ColumnHeader16, Me.ColumnHeader17, Me.ColumnHeader18})
        Me.lvBank.fnSetColumnSizeSaveTF = True
        Me.lvBank.fnSetCopyTF = True
        Me.lvBank.fnSetDelTF = True
        Me.lvBank.fnUseFilterTF = False
        Me.lvBank.FullRowSelect = True
        Me.lvBank.GridLines = True
        Me.lvBank.HideSelection = False
        Me.lvBank.Location = New System.Drawing.Point(8, 64)
        Me.lvBank.MultiSelect = False
        Me.lvBank.Name = "lvBank"
        Me.lvBank.Size = New System.Drawing.Size(680, 392)
        Me.lvBank.TabIndex = 31
        Me.lvBank.UseCompatibleStateImageBehavior = False
        Me.lvBank.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader14
        '
        Me.ColumnHeader14.Text = "구분"
        Me.ColumnHeader14.Width = 100
        '
        'ColumnHeader9
        '
        Me.ColumnHeader9.Text = "은행"
        Me.ColumnHeader9.Width = 100
        '
        'ColumnHeader15
        '
        Me.ColumnHeader15.Text = "계좌별명"
        Me.ColumnHeader15.Width = 100
        '
        'ColumnHeader16
        '
        Me.ColumnHeader16.Text = "계좌 번호"
        Me.ColumnHeader16.Width = 150
        '
        'ColumnHeader17
        '
        Me.ColumnHeader17.Text = "예금주"
        Me.ColumnHeader17.Width = 100
        '
        'ColumnHeader18
        '
        Me.ColumnHeader18.Text = "사용"
        Me.ColumnHeader18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnBankAdd
        '
        Me.btnBankAdd.ForeColor = System.Drawing.Color.Black
        Me.btnBankAdd.Location = New System.Drawing.Point(8, 464)
        Me.btnBankAdd.Name = "btnBankAdd"
        Me.btnBankAdd.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.FlatHrBtnColor
        Me.btnBankAdd.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnBankAdd.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnBankAdd.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnBankAdd.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnBankAdd.SetFocusMark = True
        Me.btnBankAdd.SetImageXGap = 0
        Me.btnBankAdd.SetImageYGap = 0
        Me.btnBankAdd.SetLeftRounding = True
        Me.btnBankAdd.SetOnOff = True
        Me.btnBankAdd.SetRightRounding = True
        Me.btnBankAdd.SetSubTextMode = False
        Me.btnBankAdd.SetXGap = 0
        Me.btnBankAdd.SetYGap = 0
        Me.btnBankAdd.Size = New System.Drawing.Size(88, 24)
        Me.btnBankAdd.TabIndex = 4
        Me.btnBankAdd.Text = "등록"
        Me.btnBankAdd.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(8, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(568, 23)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "금융 기관 설정"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlAdverChannelList
        '
        Me.pnlAdverChannelList.Controls.Add(Me.btnAdverChannelInsert)
        Me.pnlAdverChannelList.Controls.Add(Me.Label9)
        Me.pnlAdverChannelList.Controls.Add(Me.btnAdverChannelDown)
        Me.pnlAdverChannelList.Controls.Add(Me.btnAdverChannelUp)
        Me.pnlAdverChannelList.Controls.Add(Me.btnAdverChannelRemove)
        Me.pnlAdverChannelList.Controls.Add(Me.btnAdverChannelModify)
        Me.pnlAdverChannelList.Controls.Add(Me.lvAdverChannel)
        Me.pnlAdverChannelList.Controls.Add(Me.btnAdverChannelAdd)
        Me.pnlAdverChannelList.Controls.Add(Me.Label2)
        Me.pnlAdverChannelList.fnSetDiameter = 0
        Me.pnlAdverChannelList.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.pnlAdverChannelList.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.pnlAdverChannelList.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.pnlAdverChannelList.Location = New System.Drawing.Point(208, 8)
        Me.pnlAdverChannelList.Name = "pnlAdverChannelList"
        Me.pnlAdverChannelList.Size = New System.Drawing.Size(696, 496)
        Me.pnlAdverChannelList.TabIndex = 41
        Me.pnlAdverChannelList.Visible = False
        '
        'btnAdverChannelInsert
        '
        Me.btnAdverChannelInsert.ForeColor = System.Drawing.Color.Black
        Me.btnAdverChannelInsert.Location = New System.Drawing.Point(104, 464)
        Me.btnAdverChannelInsert.Name = "btnAdverChannelInsert"
        Me.btnAdverChannelInsert.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.FlatHrBtnColor
        Me.btnAdverChannelInsert.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnAdverChannelInsert.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnAdverChannelInsert.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnAdverChannelInsert.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnAdverChannelInsert.SetFocusMark = True
        Me.btnAdverChannelInsert.SetImageXGap = 0
        Me.btnAdverChannelInsert.SetImageYGap = 0
        Me.btnAdverChannelInsert.SetLeftRounding = True
        Me.btnAdverChannelInsert.SetOnOff = True
        Me.btnAdverChannelInsert.SetRightRounding = True
        Me.btnAdverChannelInsert.SetSubTextMode = False
        Me.btnAdverChannelInsert.SetXGap = 0
        Me.btnAdverChannelInsert.SetYGap = 0
        Me.btnAdverChannelInsert.Size = New System.Drawing.Size(88, 24)
        Me.btnAdverChannelInsert.TabIndex = 44
        Me.btnAdverChannelInsert.Text = "삽입"
        Me.btnAdverChannelInsert.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.DimGray
        Me.Label9.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label9.Location = New System.Drawing.Point(8, 32)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(680, 23)
        Me.Label9.TabIndex = 42
        Me.Label9.Text = "회원의 매장을 알게된 경로를 설정하여 유입경로별로 회원을 분류할 수 있습니다."
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnAdverChannelDown
        '
        Me.btnAdverChannelDown.ForeColor = System.Drawing.Color.Black
        Me.btnAdverChannelDown.Image = My.Resources.Resources.arrow_down
        Me.btnAdverChannelDown.Location = New System.Drawing.Point(656, 464)
        Me.btnAdverChannelDown.Name = "btnAdverChannelDown"
        Me.btnAdverChannelDown.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.FlatHrBtnColor
        Me.btnAdverChannelDown.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnAdverChannelDown.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnAdverChannelDown.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnAdverChannelDown.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnAdverChannelDown.SetFocusMark = True
        Me.btnAdverChannelDown.SetImageXGap = 0
        Me.btnAdverChannelDown.SetImageYGap = 0
        Me.btnAdverChannelDown.SetLeftRounding = True
        Me.btnAdverChannelDown.SetOnOff = True
        Me.btnAdverChannelDown.SetRightRounding = True
        Me.btnAdverChannelDown.SetSubTextMode = False
        Me.btnAdverChannelDown.SetXGap = 0
        Me.btnAdverChannelDown.SetYGap = 0
        Me.btnAdverChannelDown.Size = New System.Drawing.Size(32, 24)
        Me.btnAdverChannelDown.TabIndex = 37
        Me.btnAdverChannelDown.Text = " "
        Me.btnAdverChannelDown.UseVisualStyleBackColor = True
        '
        'btnAdverChannelUp
        '
        Me.btnAdverChannelUp.ForeColor = System.Drawing.Color.Black
        Me.btnAdverChannelUp.Image = My.Resources.Resources.arrow_up
        Me.btnAdverChannelUp.Location = New System.Drawing.Point(616, 464)
        Me.btnAdverChannelUp.Name = "btnAdverChannelUp"
        Me.btnAdverChannelUp.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.FlatHrBtnColor
        Me.btnAdverChannelUp.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnAdverChannelUp.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnAdverChannelUp.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnAdverChannelUp.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnAdverChannelUp.SetFocusMark = True
        Me.btnAdverChannelUp.SetImageXGap = 0
        Me.btnAdverChannelUp.SetImageYGap = 0
        Me.btnAdverChannelUp.SetLeftRounding = True
        Me.btnAdverChannelUp.SetOnOff = True
        Me.btnAdverChannelUp.SetRightRounding = True
        Me.btnAdverChannelUp.SetSubTextMode = False
        Me.btnAdverChannelUp.SetXGap = 0
        Me.btnAdverChannelUp.SetYGap = 0
        Me.btnAdverChannelUp.Size = New System.Drawing.Size(32, 24)
        Me.btnAdverChannelUp.TabIndex = 36
        Me.btnAdverChannelUp.Text = " "
        Me.btnAdverChannelUp.UseVisualStyleBackColor = True
        '
        'btnAdverChannelRemove
        '
        Me.btnAdverChannelRemove.ForeColor = System.Drawing.Color.Black
        Me.btnAdverChannelRemove.Location = New System.Drawing.Point(296, 464)
        Me.btnAdverChannelRemove.Name = "btnAdverChannelRemove"
        Me.btnAdverChannelRemove.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.FlatHrBtnColor
        Me.btnAdverChannelRemove.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnAdverChannelRemove.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnAdverChannelRemove.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnAdverChannelRemove.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnAdverChannelRemove.SetFocusMark = True
        Me.btnAdverChannelRemove.SetImageXGap = 0
        Me.btnAdverChannelRemove.SetImageYGap = 0
        Me.btnAdverChannelRemove.SetLeftRounding = True
        Me.btnAdverChannelRemove.SetOnOff = True
        Me.btnAdverChannelRemove.SetRightRounding = True
        Me.btnAdverChannelRemove.SetSubTextMode = False
        Me.btnAdverChannelRemove.SetXGap = 0
        Me.btnAdverChannelRemove.SetYGap = 0
        Me.btnAdverChannelRemove.Size = New System.Drawing.Size(88, 24)
        Me.btnAdverChannelRemove.TabIndex = 33
        Me.btnAdverChannelRemove.Text = "삭제"
        Me.btnAdverChannelRemove.UseVisualStyleBackColor = True
        '
        'btnAdverChannelModify
        '
        Me.btnAdverChannelModify.ForeColor = System.Drawing.Color.Black
        Me.btnAdverChannelModify.Location = New System.Drawing.Point(200, 464)
        Me.btnAdverChannelModify.Name = "btnAdverChannelModify"
        Me.btnAdverChannelModify.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.FlatHrBtnColor
        Me.btnAdverChannelModify.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnAdverChannelModify.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnAdverChannelModify.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnAdverChannelModify.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnAdverChannelModify.SetFocusMark = True
        Me.btnAdverChannelModify.SetImageXGap = 0
        Me.btnAdverChannelModify.SetImageYGap = 0
        Me.btnAdverChannelModify.SetLeftRounding = True
        Me.btnAdverChannelModify.SetOnOff = True
        Me.btnAdverChannelModify.SetRightRounding = True
        Me.btnAdverChannelModify.SetSubTextMode = False
        Me.btnAdverChannelModify.SetXGap = 0
        Me.btnAdverChannelModify.SetYGap = 0
        Me.btnAdverChannelModify.Size = New System.Drawing.Size(88, 24)
        Me.btnAdverChannelModify.TabIndex = 32
        Me.btnAdverChannelModify.Text = "수정"
        Me.btnAdverChannelModify.UseVisualStyleBackColor = True
        '
        'lvAdverChannel
        '
        Me.lvAdverChannel.AllowColumnReorder = True
        Me.lvAdverChannel.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvAdverChannel.AutoNoResult = False
        Me.lvAdverChannel.AutoSort = True
        Me.lvAdverChannel.AutoSortEndUpdate = True
        Me.lvAdverChannel.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader27})
        Me.lvAdverChannel.fnSetColumnSizeSaveTF = True
        Me.lvAdverChannel.fnSetCopyTF = True
        Me.lvAdverChannel.fnSetDelTF = True
        Me.lvAdverChannel.fnUseFilterTF = False
        Me.lvAdverChannel.FullRowSelect = True
        Me.lvAdverChannel.GridLines = True
        Me.lvAdverChannel.HideSelection = False
        Me.lvAdverChannel.Location = New System.Drawing.Point(8, 64)
        Me.lvAdverChannel.MultiSelect = False
        Me.lvAdverChannel.Name = "lvAdverChannel"
        Me.lvAdverChannel.Size = New System.Drawing.Size(680, 392)
        Me.lvAdverChannel.TabIndex = 31
        Me.lvAdverChannel.UseCompatibleStateImageBehavior = False
        Me.lvAdverChannel.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader27
        '
        Me.ColumnHeader27.Text = "유입 경로"
        Me.ColumnHeader27.Width = 150
        '
        'btnAdverChannelAdd
        '
        Me.btnAdverChannelAdd.ForeColor = System.Drawing.Color.Black
        Me.btnAdverChannelAdd.Location = New System.Drawing.Point(8, 464)
        Me.btnAdverChannelAdd.Name = "btnAdverChannelAdd"
        Me.btnAdverChannelAdd.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.FlatHrBtnColor
        Me.btnAdverChannelAdd.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnAdverChannelAdd.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnAdverChannelAdd.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnAdverChannelAdd.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnAdverChannelAdd.SetFocusMark = True
        Me.btnAdverChannelAdd.SetImageXGap = 0
        Me.btnAdverChannelAdd.SetImageYGap = 0
        Me.btnAdverChannelAdd.SetLeftRounding = True
        Me.btnAdverChannelAdd.SetOnOff = True
        Me.btnAdverChannelAdd.SetRightRounding = True
        Me.btnAdverChannelAdd.SetSubTextMode = False
        Me.btnAdverChannelAdd.SetXGap = 0
        Me.btnAdverChannelAdd.SetYGap = 0
        Me.btnAdverChannelAdd.Size = New System.Drawing.Size(88, 24)
        Me.btnAdverChannelAdd.TabIndex = 4
        Me.btnAdverChannelAdd.Text = "등록"
        Me.btnAdverChannelAdd.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label2.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Location = New System.Drawing.Point(8, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(680, 23)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "유입 경로"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlRegReasonList
        '
        Me.pnlRegReasonList.Controls.Add(Me.btnRegReasonInsert)
        Me.pnlRegReasonList.Controls.Add(Me.Label8)
        Me.pnlRegReasonList.Controls.Add(Me.btnRegReasonDown)
        Me.pnlRegReasonList.Controls.Add(Me.btnRegReasonUp)
        Me.pnlRegReasonList.Controls.Add(Me.btnRegReasonRemove)
        Me.pnlRegReasonList.Controls.Add(Me.btnRegReasonModify)
        Me.pnlRegReasonList.Controls.Add(Me.lvRegReason)
        Me.pnlRegReasonList.Controls.Add(Me.btnRegReasonAdd)
        Me.pnlRegReasonList.Controls.Add(Me.Label4)
        Me.pnlRegReasonList.fnSetDiameter = 0
        Me.pnlRegReasonList.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.pnlRegReasonList.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.pnlRegReasonList.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.pnlRegReasonList.Location = New System.Drawing.Point(208, 8)
        Me.pnlRegReasonList.Name = "pnlRegReasonList"
        Me.pnlRegReasonList.Size = New System.Drawing.Size(696, 496)
        Me.pnlRegReasonList.TabIndex = 42
        Me.pnlRegReasonList.Visible = False
        '
        'btnRegReasonInsert
        '
        Me.btnRegReasonInsert.ForeColor = System.Drawing.Color.Black
        Me.btnRegReasonInsert.Location = New System.Drawing.Point(104, 464)
        Me.btnRegReasonInsert.Name = "btnRegReasonInsert"
        Me.btnRegReasonInsert.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.FlatHrBtnColor
        Me.btnRegReasonInsert.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnRegReasonInsert.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnRegReasonInsert.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnRegReasonInsert.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnRegReasonInsert.SetFocusMark = True
        Me.btnRegReasonInsert.SetImageXGap = 0
        Me.btnRegReasonInsert.SetImageYGap = 0
        Me.btnRegReasonInsert.SetLeftRounding = True
        Me.btnRegReasonInsert.SetOnOff = True
        Me.btnRegReasonInsert.SetRightRounding = True
        Me.btnRegReasonInsert.SetSubTextMode = False
        Me.btnRegReasonInsert.SetXGap = 0
        Me.btnRegReasonInsert.SetYGap = 0
        Me.btnRegReasonInsert.Size = New System.Drawing.Size(88, 24)
        Me.btnRegReasonInsert.TabIndex = 43
        Me.btnRegReasonInsert.Text = "삽입"
        Me.btnRegReasonInsert.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.DimGray
        Me.Label8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label8.Location = New System.Drawing.Point(8, 32)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(680, 23)
        Me.Label8.TabIndex = 41
        Me.Label8.Text = "회원의 매장 등록 목적을 설정하여 등록목적별로 회원을 분류할 수 있습니다."
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnRegReasonDown
        '
        Me.btnRegReasonDown.ForeColor = System.Drawing.Color.Black
        Me.btnRegReasonDown.Image = My.Resources.Resources.arrow_down
        Me.btnRegReasonDown.Location = New System.Drawing.Point(656, 464)
        Me.btnRegReasonDown.Name = "btnRegReasonDown"
        Me.btnRegReasonDown.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.FlatHrBtnColor
        Me.btnRegReasonDown.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnRegReasonDown.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnRegReasonDown.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnRegReasonDown.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnRegReasonDown.SetFocusMark = True
        Me.btnRegReasonDown.SetImageXGap = 0
        Me.btnRegReasonDown.SetImageYGap = 0
        Me.btnRegReasonDown.SetLeftRounding = True
        Me.btnRegReasonDown.SetOnOff = True
        Me.btnRegReasonDown.SetRightRounding = True
        Me.btnRegReasonDown.SetSubTextMode = False
        Me.btnRegReasonDown.SetXGap = 0
        Me.btnRegReasonDown.SetYGap = 0
        Me.btnRegReasonDown.Size = New System.Drawing.Size(32, 24)
        Me.btnRegReasonDown.TabIndex = 37
        Me.btnRegReasonDown.Text = " "
        Me.btnRegReasonDown.UseVisualStyleBackColor = True
        '
        'btnRegReasonUp
        '
        Me.btnRegReasonUp.ForeColor = System.Drawing.Color.Black
        Me.btnRegReasonUp.Image = My.Resources.Resources.arrow_up
        Me.btnRegReasonUp.Location = New System.Drawing.Point(616, 464)
        Me.btnRegReasonUp.Name = "btnRegReasonUp"
        Me.btnRegReasonUp.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.FlatHrBtnColor
        Me.btnRegReasonUp.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnRegReasonUp.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnRegReasonUp.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnRegReasonUp.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnRegReasonUp.SetFocusMark = True
        Me.btnRegReasonUp.SetImageXGap = 0
        Me.btnRegReasonUp.SetImageYGap = 0
        Me.btnRegReasonUp.SetLeftRounding = True
        Me.btnRegReasonUp.SetOnOff = True
        Me.btnRegReasonUp.SetRightRounding = True
        Me.btnRegReasonUp.SetSubTextMode = False
        Me.btnRegReasonUp.SetXGap = 0
        Me.btnRegReasonUp.SetYGap = 0
        Me.btnRegReasonUp.Size = New System.Drawing.Size(32, 24)
        Me.btnRegReasonUp.TabIndex = 36
        Me.btnRegReasonUp.Text = " "
        Me.btnRegReasonUp.UseVisualStyleBackColor = True
        '
        'btnRegReasonRemove
        '
        Me.btnRegReasonRemove.ForeColor = System.Drawing.Color.Black
        Me.btnRegReasonRemove.Location = New System.Drawing.Point(296, 464)
        Me.btnRegReasonRemove.Name = "btnRegReasonRemove"
        Me.btnRegReasonRemove.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.FlatHrBtnColor
        Me.btnRegReasonRemove.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnRegReasonRemove.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnRegReasonRemove.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnRegReasonRemove.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnRegReasonRemove.SetFocusMark = True
        Me.btnRegReasonRemove.SetImageXGap = 0
        Me.btnRegReasonRemove.SetImageYGap = 0
        Me.btnRegReasonRemove.SetLeftRounding = True
        Me.btnRegReasonRemove.SetOnOff = True
        Me.btnRegReasonRemove.SetRightRounding = True
        Me.btnRegReasonRemove.SetSubTextMode = False
        Me.btnRegReasonRemove.SetXGap = 0
        Me.btnRegReasonRemove.SetYGap = 0
        Me.btnRegReasonRemove.Size = New System.Drawing.Size(88, 24)
        Me.btnRegReasonRemove.TabIndex = 33
        Me.btnRegReasonRemove.Text = "삭제"
        Me.btnRegReasonRemove.UseVisualStyleBackColor = True
        '
        'btnRegReasonModify
        '
        Me.btnRegReasonModify.ForeColor = System.Drawing.Color.Black
        Me.btnRegReasonModify.Location = New System.Drawing.Point(200, 464)
        Me.btnRegReasonModify.Name = "btnRegReasonModify"
        Me.btnRegReasonModify.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.FlatHrBtnColor
        Me.btnRegReasonModify.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnRegReasonModify.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnRegReasonModify.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnRegReasonModify.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnRegReasonModify.SetFocusMark = True
        Me.btnRegReasonModify.SetImageXGap = 0
        Me.btnRegReasonModify.SetImageYGap = 0
        Me.btnRegReasonModify.SetLeftRounding = True
        Me.btnRegReasonModify.SetOnOff = True
        Me.btnRegReasonModify.SetRightRounding = True
        Me.btnRegReasonModify.SetSubTextMode = False
        Me.btnRegReasonModify.SetXGap = 0
        Me.btnRegReasonModify.SetYGap = 0
        Me.btnRegReasonModify.Size = New System.Drawing.Size(88, 24)
        Me.btnRegReasonModify.TabIndex = 32
        Me.btnRegReasonModify.Text = "수정"
        Me.btnRegReasonModify.UseVisualStyleBackColor = True
        '
        'lvRegReason
        '
        Me.lvRegReason.AllowColumnReorder = True
        Me.lvRegReason.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvRegReason.AutoNoResult = False
        Me.lvRegReason.AutoSort = True
        Me.lvRegReason.AutoSortEndUpdate = True
        Me.lvRegReason.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader26})
        Me.lvRegReason.fnSetColumnSizeSaveTF = True
        Me.lvRegReason.fnSetCopyTF = True
        Me.lvRegReason.fnSetDelTF = True
        Me.lvRegReason.fnUseFilterTF = False
        Me.lvRegReason.FullRowSelect = True
        Me.lvRegReason.GridLines = True
        Me.lvRegReason.HideSelection = False
        Me.lvRegReason.Location = New System.Drawing.Point(8, 64)
        Me.lvRegReason.MultiSelect = False
        Me.lvRegReason.Name = "lvRegReason"
        Me.lvRegReason.Size = New System.Drawing.Size(680, 392)
        Me.lvRegReason.TabIndex = 31
        Me.lvRegReason.UseCompatibleStateImageBehavior = False
        Me.lvRegReason.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader26
        '
        Me.ColumnHeader26.Text = "등록 목적"
        Me.ColumnHeader26.Width = 150
        '
        'btnRegReasonAdd
        '
        Me.btnRegReasonAdd.ForeColor = System.Drawing.Color.Black
        Me.btnRegReasonAdd.Location = New System.Drawing.Point(8, 464)
        Me.btnRegReasonAdd.Name = "btnRegReasonAdd"
        Me.btnRegReasonAdd.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.FlatHrBtnColor
        Me.btnRegReasonAdd.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnRegReasonAdd.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnRegReasonAdd.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnRegReasonAdd.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnRegReasonAdd.SetFocusMark = True
        Me.btnRegReasonAdd.SetImageXGap = 0
        Me.btnRegReasonAdd.SetImageYGap = 0
        Me.btnRegReasonAdd.SetLeftRounding = True
        Me.btnRegReasonAdd.SetOnOff = True
        Me.btnRegReasonAdd.SetRightRounding = True
        Me.btnRegReasonAdd.SetSubTextMode = False
        Me.btnRegReasonAdd.SetXGap = 0
        Me.btnRegReasonAdd.SetYGap = 0
        Me.btnRegReasonAdd.Size = New System.Drawing.Size(88, 24)
        Me.btnRegReasonAdd.TabIndex = 4
        Me.btnRegReasonAdd.Text = "등록"
        Me.btnRegReasonAdd.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label4.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.Location = New System.Drawing.Point(8, 8)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(568, 23)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "등록 목적"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlTagList
        '
        Me.pnlTagList.Controls.Add(Me.btnTagInsert)
        Me.pnlTagList.Controls.Add(Me.Label30)
        Me.pnlTagList.Controls.Add(Me.btnTagDown)
        Me.pnlTagList.Controls.Add(Me.btnTagUp)
        Me.pnlTagList.Controls.Add(Me.btnTagRemove)
        Me.pnlTagList.Controls.Add(Me.btnTagModify)
        Me.pnlTagList.Controls.Add(Me.lvTag)
        Me.pnlTagList.Controls.Add(Me.btnTagAdd)
        Me.pnlTagList.Controls.Add(Me.Label3)
        Me.pnlTagList.fnSetDiameter = 0
        Me.pnlTagList.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.pnlTagList.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.pnlTagList.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.pnlTagList.Location = New System.Drawing.Point(208, 8)
        Me.pnlTagList.Name = "pnlTagList"
        Me.pnlTagList.Size = New System.Drawing.Size(696, 496)
        Me.pnlTagList.TabIndex = 43
        Me.pnlTagList.Visible = False
        '
        'btnTagInsert
        '
        Me.btnTagInsert.ForeColor = System.Drawing.Color.Black
        Me.btnTagInsert.Location = New System.Drawing.Point(104, 464)
        Me.btnTagInsert.Name = "btnTagInsert"
        Me.btnTagInsert.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.FlatHrBtnColor
        Me.btnTagInsert.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnTagInsert.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnTagInsert.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnTagInsert.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnTagInsert.SetFocusMark = True
        Me.btnTagInsert.SetImageXGap = 0
        Me.btnTagInsert.SetImageYGap = 0
        Me.btnTagInsert.SetLeftRounding = True
        Me.btnTagInsert.SetOnOff = True
        Me.btnTagInsert.SetRightRounding = True
        Me.btnTagInsert.SetSubTextMode = False
        Me.btnTagInsert.SetXGap = 0
        Me.btnTagInsert.SetYGap = 0
        Me.btnTagInsert.Size = New System.Drawing.Size(88, 24)
        Me.btnTagInsert.TabIndex = 39
        Me.btnTagInsert.Text = "삽입"
        Me.btnTagInsert.UseVisualStyleBackColor = True
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.DimGray
        Me.Label30.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label30.Location = New System.Drawing.Point(8, 32)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(680, 23)
        Me.Label30.TabIndex = 38
        Me.Label30.Text = "태그를 설정하여 회원을 분류할 수 있습니다. 회원에게 여러개의 태그를 동시 등록할 수 있습니다."
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnTagDown
        '
        Me.btnTagDown.ForeColor = System.Drawing.Color.Black
        Me.btnTagDown.Image = My.Resources.Resources.arrow_down
        Me.btnTagDown.Location = New System.Drawing.Point(656, 464)
        Me.btnTagDown.Name = "btnTagDown"
        Me.btnTagDown.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.FlatHrBtnColor
        Me.btnTagDown.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnTagDown.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnTagDown.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnTagDown.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnTagDown.SetFocusMark = True
        Me.btnTagDown.SetImageXGap = 0
        Me.btnTagDown.SetImageYGap = 0
        Me.btnTagDown.SetLeftRounding = True
        Me.btnTagDown.SetOnOff = True
        Me.btnTagDown.SetRightRounding = True
        Me.btnTagDown.SetSubTextMode = False
        Me.btnTagDown.SetXGap = 0
        Me.btnTagDown.SetYGap = 0
        Me.btnTagDown.Size = New System.Drawing.Size(32, 24)
        Me.btnTagDown.TabIndex = 37
        Me.btnTagDown.Text = " "
        Me.btnTagDown.UseVisualStyleBackColor = True
        '
        'btnTagUp
        '
        Me.btnTagUp.ForeColor = System.Drawing.Color.Black
        Me.btnTagUp.Image = My.Resources.Resources.arrow_up
        Me.btnTagUp.Location = New System.Drawing.Point(616, 464)
        Me.btnTagUp.Name = "btnTagUp"
        Me.btnTagUp.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.FlatHrBtnColor
        Me.btnTagUp.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnTagUp.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnTagUp.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnTagUp.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnTagUp.SetFocusMark = True
        Me.btnTagUp.SetImageXGap = 0
        Me.btnTagUp.SetImageYGap = 0
        Me.btnTagUp.SetLeftRounding = True
        Me.btnTagUp.SetOnOff = True
        Me.btnTagUp.SetRightRounding = True
        Me.btnTagUp.SetSubTextMode = False
        Me.btnTagUp.SetXGap = 0
        Me.btnTagUp.SetYGap = 0
        Me.btnTagUp.Size = New System.Drawing.Size(32, 24)
        Me.btnTagUp.TabIndex = 36
        Me.btnTagUp.Text = " "
        Me.btnTagUp.UseVisualStyleBackColor = True
        '
        'btnTagRemove
        '
        Me.btnTagRemove.ForeColor = System.Drawing.Color.Black
        Me.btnTagRemove.Location = New System.Drawing.Point(296, 464)
        Me.btnTagRemove.Name = "btnTagRemove"
        Me.btnTagRemove.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.FlatHrBtnColor
        Me.btnTagRemove.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnTagRemove.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnTagRemove.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnTagRemove.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnTagRemove.SetFocusMark = True
        Me.btnTagRemove.SetImageXGap = 0
        Me.btnTagRemove.SetImageYGap = 0
        Me.btnTagRemove.SetLeftRounding = True
        Me.btnTagRemove.SetOnOff = True
        Me.btnTagRemove.SetRightRounding = True
        Me.btnTagRemove.SetSubTextMode = False
        Me.btnTagRemove.SetXGap = 0
        Me.btnTagRemove.SetYGap = 0
        Me.btnTagRemove.Size = New System.Drawing.Size(88, 24)
        Me.btnTagRemove.TabIndex = 33
        Me.btnTagRemove.Text = "삭제"
        Me.btnTagRemove.UseVisualStyleBackColor = True
        '
        'btnTagModify
        '
        Me.btnTagModify.ForeColor = System.Drawing.Color.Black
        Me.btnTagModify.Location = New System.Drawing.Point(200, 464)
        Me.btnTagModify.Name = "btnTagModify"
        Me.btnTagModify.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.FlatHrBtnColor
        Me.btnTagModify.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnTagModify.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnTagModify.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnTagModify.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnTagModify.SetFocusMark = True
        Me.btnTagModify.SetImageXGap = 0
        Me.btnTagModify.SetImageYGap = 0
        Me.btnTagModify.SetLeftRounding = True
        Me.btnTagModify.SetOnOff = True
        Me.btnTagModify.SetRightRounding = True
        Me.btnTagModify.SetSubTextMode = False
        Me.btnTagModify.SetXGap = 0
        Me.btnTagModify.SetYGap = 0
        Me.btnTagModify.Size = New System.Drawing.Size(88, 24)
        Me.btnTagModify.TabIndex = 32
        Me.btnTagModify.Text = "수정"
        Me.btnTagModify.UseVisualStyleBackColor = True
        '
        'lvTag
        '
        Me.lvTag.AllowColumnReorder = True
        Me.lvTag.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvTag.AutoNoResult = False
        Me.lvTag.AutoSort = True
        Me.lvTag.AutoSortEndUpdate = True
        Me.lvTag.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader2, Me.ColumnHeader3})
        Me.lvTag.fnSetColumnSizeSaveTF = True
        Me.lvTag.fnSetCopyTF = True
        Me.lvTag.fnSetDelTF = True
        Me.lvTag.fnUseFilterTF = False
        Me.lvTag.FullRowSelect = True
        Me.lvTag.GridLines = True
        Me.lvTag.HideSelection = False
        Me.lvTag.Location = New System.Drawing.Point(8, 64)
        Me.lvTag.MultiSelect = False
        Me.lvTag.Name = "lvTag"
        Me.lvTag.Size = New System.Drawing.Size(680, 392)
        Me.lvTag.TabIndex = 31
        Me.lvTag.UseCompatibleStateImageBehavior = False
        Me.lvTag.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "회원태그명"
        Me.ColumnHeader2.Width = 150
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "배경색"
        Me.ColumnHeader3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader3.Width = 100
        '
        'btnTagAdd
        '
        Me.btnTagAdd.ForeColor = System.Drawing.Color.Black
        Me.btnTagAdd.Location = New System.Drawing.Point(8, 464)
        Me.btnTagAdd.Name = "btnTagAdd"
        Me.btnTagAdd.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.FlatHrBtnColor
        Me.btnTagAdd.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnTagAdd.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnTagAdd.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnTagAdd.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnTagAdd.SetFocusMark = True
        Me.btnTagAdd.SetImageXGap = 0
        Me.btnTagAdd.SetImageYGap = 0
        Me.btnTagAdd.SetLeftRounding = True
        Me.btnTagAdd.SetOnOff = True
        Me.btnTagAdd.SetRightRounding = True
        Me.btnTagAdd.SetSubTextMode = False
        Me.btnTagAdd.SetXGap = 0
        Me.btnTagAdd.SetYGap = 0
        Me.btnTagAdd.Size = New System.Drawing.Size(88, 24)
        Me.btnTagAdd.TabIndex = 4
        Me.btnTagAdd.Text = "등록"
        Me.btnTagAdd.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label3.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(8, 8)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(568, 23)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "회원 태그 설정"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlAutoCoupon
        '
        Me.pnlAutoCoupon.Controls.Add(Me.Label10)
        Me.pnlAutoCoupon.Controls.Add(Me.btnAutoCouponDown)
        Me.pnlAutoCoupon.Controls.Add(Me.btnAutoCouponUp)
        Me.pnlAutoCoupon.Controls.Add(Me.btnAutoCouponRemove)
        Me.pnlAutoCoupon.Controls.Add(Me.btnAutoCouponModify)
        Me.pnlAutoCoupon.Controls.Add(Me.lvAutoCoupon)
        Me.pnlAutoCoupon.Controls.Add(Me.btnAutoCouponAdd)
        Me.pnlAutoCoupon.Controls.Add(Me.Label11)
        Me.pnlAutoCoupon.fnSetDiameter = 0
        Me.pnlAutoCoupon.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.pnlAutoCoupon.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.pnlAutoCoupon.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.pnlAutoCoupon.Location = New System.Drawing.Point(208, 8)
        Me.pnlAutoCoupon.Name = "pnlAutoCoupon"
        Me.pnlAutoCoupon.Size = New System.Drawing.Size(696, 496)
        Me.pnlAutoCoupon.TabIndex = 44
        Me.pnlAutoCoupon.Visible = False
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.DimGray
        Me.Label10.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label10.Location = New System.Drawing.Point(8, 32)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(680, 23)
        Me.Label10.TabIndex = 38
        Me.Label10.Text = "자주 발행하거나 자동 발행되는 할인쿠폰을 사전 설정하여 발행시 빠르게 발행할 수 " &
    "있습니다."
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnAutoCouponDown
        '
        Me.btnAutoCouponDown.ForeColor = System.Drawing.Color.Black
        Me.btnAutoCouponDown.Image = My.Resources.Resources.arrow_down
        Me.btnAutoCouponDown.Location = New System.Drawing.Point(656, 464)
        Me.btnAutoCouponDown.Name = "btnAutoCouponDown"
        Me.btnAutoCouponDown.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.FlatHrBtnColor
        Me.btnAutoCouponDown.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnAutoCouponDown.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnAutoCouponDown.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnAutoCouponDown.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnAutoCouponDown.SetFocusMark = True
        Me.btnAutoCouponDown.SetImageXGap = 0
        Me.btnAutoCouponDown.SetImageYGap = 0
        Me.btnAutoCouponDown.SetLeftRounding = True
        Me.btnAutoCouponDown.SetOnOff = True
        Me.btnAutoCouponDown.SetRightRounding = True
        Me.btnAutoCouponDown.SetSubTextMode = False
        Me.btnAutoCouponDown.SetXGap = 0
        Me.btnAutoCouponDown.SetYGap = 0
        Me.btnAutoCouponDown.Size = New System.Drawing.Size(32, 24)
        Me.btnAutoCouponDown.TabIndex = 37
        Me.btnAutoCouponDown.Text = " "
        Me.btnAutoCouponDown.UseVisualStyleBackColor = True
        '
        'btnAutoCouponUp
        '
        Me.btnAutoCouponUp.ForeColor = System.Drawing.Color.Black
        Me.btnAutoCouponUp.Image = My.Resources.Resources.arrow_up
        Me.btnAutoCouponUp.Location = New System.Drawing.Point(616, 464)
        Me.btnAutoCouponUp.Name = "btnAutoCouponUp"
        Me.btnAutoCouponUp.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.FlatHrBtnColor
        Me.btnAutoCouponUp.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnAutoCouponUp.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnAutoCouponUp.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnAutoCouponUp.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnAutoCouponUp.SetFocusMark = True
        Me.btnAutoCouponUp.SetImageXGap = 0
        Me.btnAutoCouponUp.SetImageYGap = 0
        Me.btnAutoCouponUp.SetLeftRounding = True
        Me.btnAutoCouponUp.SetOnOff = True
        Me.btnAutoCouponUp.SetRightRounding = True
        Me.btnAutoCouponUp.SetSubTextMode = False
        Me.btnAutoCouponUp.SetXGap = 0
        Me.btnAutoCouponUp.SetYGap = 0
        Me.btnAutoCouponUp.Size = New System.Drawing.Size(32, 24)
        Me.btnAutoCouponUp.TabIndex = 36
        Me.btnAutoCouponUp.Text = " "
        Me.btnAutoCouponUp.UseVisualStyleBackColor = True
        '
        'btnAutoCouponRemove
        '
        Me.btnAutoCouponRemove.ForeColor = System.Drawing.Color.Black
        Me.btnAutoCouponRemove.Location = New System.Drawing.Point(200, 464)
        Me.btnAutoCouponRemove.Name = "btnAutoCouponRemove"
        Me.btnAutoCouponRemove.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.FlatHrBtnColor
        Me.btnAutoCouponRemove.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnAutoCouponRemove.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnAutoCouponRemove.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnAutoCouponRemove.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnAutoCouponRemove.SetFocusMark = True
        Me.btnAutoCouponRemove.SetImageXGap = 0
        Me.btnAutoCouponRemove.SetImageYGap = 0
        Me.btnAutoCouponRemove.SetLeftRounding = True
        Me.btnAutoCouponRemove.SetOnOff = True
        Me.btnAutoCouponRemove.SetRightRounding = True
        Me.btnAutoCouponRemove.SetSubTextMode = False
        Me.btnAutoCouponRemove.SetXGap = 0
        Me.btnAutoCouponRemove.SetYGap = 0
        Me.btnAutoCouponRemove.Size = New System.Drawing.Size(88, 24)
        Me.btnAutoCouponRemove.TabIndex = 33
        Me.btnAutoCouponRemove.Text = "삭제"
        Me.btnAutoCouponRemove.UseVisualStyleBackColor = True
        '
        'btnAutoCouponModify
        '
        Me.btnAutoCouponModify.ForeColor = System.Drawing.Color.Black
        Me.btnAutoCouponModify.Location = New System.Drawing.Point(104, 464)
        Me.btnAutoCouponModify.Name = "btnAutoCouponModify"
        Me.btnAutoCouponModify.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.FlatHrBtnColor
        Me.btnAutoCouponModify.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnAutoCouponModify.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnAutoCouponModify.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnAutoCouponModify.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnAutoCouponModify.SetFocusMark = True
        Me.btnAutoCouponModify.SetImageXGap = 0
        Me.btnAutoCouponModify.SetImageYGap = 0
        Me.btnAutoCouponModify.SetLeftRounding = True
        Me.btnAutoCouponModify.SetOnOff = True
        Me.btnAutoCouponModify.SetRightRounding = True
        Me.btnAutoCouponModify.SetSubTextMode = False
        Me.btnAutoCouponModify.SetXGap = 0
        Me.btnAutoCouponModify.SetYGap = 0
        Me.btnAutoCouponModify.Size = New System.Drawing.Size(88, 24)
        Me.btnAutoCouponModify.TabIndex = 32
        Me.btnAutoCouponModify.Text = "수정"
        Me.btnAutoCouponModify.UseVisualStyleBackColor = True
        '
        'lvAutoCoupon
        '
        Me.lvAutoCoupon.AllowColumnReorder = True
        Me.lvAutoCoupon.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvAutoCoupon.AutoNoResult = False
        Me.lvAutoCoupon.AutoSort = True
        Me.lvAutoCoupon.AutoSortEndUpdate = True
        Me.lvAutoCoupon.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader4, Me.ColumnHeader5, Me.ColumnHeader6, Me.ColumnHeader7})
        Me.lvAutoCoupon.fnSetColumnSizeSaveTF = True
        Me.lvAutoCoupon.fnSetCopyTF = True
        Me.lvAutoCoupon.fnSetDelTF = True
        Me.lvAutoCoupon.fnUseFilterTF = False
        Me.lvAutoCoupon.FullRowSelect = True
        Me.lvAutoCoupon.GridLines = True
        Me.lvAutoCoupon.HideSelection = False
        Me.lvAutoCoupon.Location = New System.Drawing.Point(8, 64)
        Me.lvAutoCoupon.MultiSelect = False
        Me.lvAutoCoupon.Name = "lvAutoCoupon"
        Me.lvAutoCoupon.Size = New System.Drawing.Size(680, 392)
        Me.lvAutoCoupon.TabIndex = 31
        Me.lvAutoCoupon.UseCompatibleStateImageBehavior = False
        Me.lvAutoCoupon.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "할인쿠폰명"
        Me.ColumnHeader4.Width = 150
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "할인"
        Me.ColumnHeader5.Width = 100
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "자동"
        Me.ColumnHeader6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = "발행 조건"
        Me.ColumnHeader7.Width = 200
        '
        'btnAutoCouponAdd
        '
        Me.btnAutoCouponAdd.ForeColor = System.Drawing.Color.Black
        Me.btnAutoCouponAdd.Location = New System.Drawing.Point(8, 464)
        Me.btnAutoCouponAdd.Name = "btnAutoCouponAdd"
        Me.btnAutoCouponAdd.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.FlatHrBtnColor
        Me.btnAutoCouponAdd.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnAutoCouponAdd.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnAutoCouponAdd.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnAutoCouponAdd.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnAutoCouponAdd.SetFocusMark = True
        Me.btnAutoCouponAdd.SetImageXGap = 0
        Me.btnAutoCouponAdd.SetImageYGap = 0
        Me.btnAutoCouponAdd.SetLeftRounding = True
        Me.btnAutoCouponAdd.SetOnOff = True
        Me.btnAutoCouponAdd.SetRightRounding = True
        Me.btnAutoCouponAdd.SetSubTextMode = False
        Me.btnAutoCouponAdd.SetXGap = 0
        Me.btnAutoCouponAdd.SetYGap = 0
        Me.btnAutoCouponAdd.Size = New System.Drawing.Size(88, 24)
        Me.btnAutoCouponAdd.TabIndex = 4
        Me.btnAutoCouponAdd.Text = "등록"
        Me.btnAutoCouponAdd.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label11.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label11.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label11.Location = New System.Drawing.Point(8, 8)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(568, 23)
        Me.Label11.TabIndex = 0
        Me.Label11.Text = "할인쿠폰 설정"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlAgeRange
        '
        Me.pnlAgeRange.Controls.Add(Me.btnAgeRangeInsert)
        Me.pnlAgeRange.Controls.Add(Me.Label12)
        Me.pnlAgeRange.Controls.Add(Me.btnAgeRangeDown)
        Me.pnlAgeRange.Controls.Add(Me.btnAgeRangeUp)
        Me.pnlAgeRange.Controls.Add(Me.btnAgeRangeRemove)
        Me.pnlAgeRange.Controls.Add(Me.btnAgeRangeModify)
        Me.pnlAgeRange.Controls.Add(Me.lvAgeRange)
        Me.pnlAgeRange.Controls.Add(Me.btnAgeRangeAdd)
        Me.pnlAgeRange.Controls.Add(Me.Label13)
        Me.pnlAgeRange.fnSetDiameter = 0
        Me.pnlAgeRange.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.pnlAgeRange.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.pnlAgeRange.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.pnlAgeRange.Location = New System.Drawing.Point(208, 8)
        Me.pnlAgeRange.Name = "pnlAgeRange"
        Me.pnlAgeRange.Size = New System.Drawing.Size(696, 496)
        Me.pnlAgeRange.TabIndex = 45
        Me.pnlAgeRange.Visible = False
        '
        'btnAgeRangeInsert
        '
        Me.btnAgeRangeInsert.ForeColor = System.Drawing.Color.Black
        Me.btnAgeRangeInsert.Location = New System.Drawing.Point(104, 464)
        Me.btnAgeRangeInsert.Name = "btnAgeRangeInsert"
        Me.btnAgeRangeInsert.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.FlatHrBtnColor
        Me.btnAgeRangeInsert.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnAgeRangeInsert.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnAgeRangeInsert.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnAgeRangeInsert.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnAgeRangeInsert.SetFocusMark = True
        Me.btnAgeRangeInsert.SetImageXGap = 0
        Me.btnAgeRangeInsert.SetImageYGap = 0
        Me.btnAgeRangeInsert.SetLeftRounding = True
        Me.btnAgeRangeInsert.SetOnOff = True
        Me.btnAgeRangeInsert.SetRightRounding = True
        Me.btnAgeRangeInsert.SetSubTextMode = False
        Me.btnAgeRangeInsert.SetXGap = 0
        Me.btnAgeRangeInsert.SetYGap = 0
        Me.btnAgeRangeInsert.Size = New System.Drawing.Size(88, 24)
        Me.btnAgeRangeInsert.TabIndex = 42
        Me.btnAgeRangeInsert.Text = "삽입"
        Me.btnAgeRangeInsert.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.DimGray
        Me.Label12.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label12.Location = New System.Drawing.Point(8, 32)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(680, 23)
        Me.Label12.TabIndex = 41
        Me.Label12.Text = "회원 관리에 필요한 연령대 정보를 변경하여 사용할 수 있습니다."
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnAgeRangeDown
        '
        Me.btnAgeRangeDown.ForeColor = System.Drawing.Color.Black
        Me.btnAgeRangeDown.Image = My.Resources.Resources.arrow_down
        Me.btnAgeRangeDown.Location = New System.Drawing.Point(656, 464)
        Me.btnAgeRangeDown.Name = "btnAgeRangeDown"
        Me.btnAgeRangeDown.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.FlatHrBtnColor
        Me.btnAgeRangeDown.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnAgeRangeDown.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnAgeRangeDown.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnAgeRangeDown.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnAgeRangeDown.SetFocusMark = True
        Me.btnAgeRangeDown.SetImageXGap = 0
        Me.btnAgeRangeDown.SetImageYGap = 0
        Me.btnAgeRangeDown.SetLeftRounding = True
        Me.btnAgeRangeDown.SetOnOff = True
        Me.btnAgeRangeDown.SetRightRounding = True
        Me.btnAgeRangeDown.SetSubTextMode = False
        Me.btnAgeRangeDown.SetXGap = 0
        Me.btnAgeRangeDown.SetYGap = 0
        Me.btnAgeRangeDown.Size = New System.Drawing.Size(32, 24)
        Me.btnAgeRangeDown.TabIndex = 37
        Me.btnAgeRangeDown.Text = " "
        Me.btnAgeRangeDown.UseVisualStyleBackColor = True
        '
        'btnAgeRangeUp
        '
        Me.btnAgeRangeUp.ForeColor = System.Drawing.Color.Black
        Me.btnAgeRangeUp.Image = My.Resources.Resources.arrow_up
        Me.btnAgeRangeUp.Location = New System.Drawing.Point(616, 464)
        Me.btnAgeRangeUp.Name = "btnAgeRangeUp"
        Me.btnAgeRangeUp.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.FlatHrBtnColor
        Me.btnAgeRangeUp.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnAgeRangeUp.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnAgeRangeUp.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnAgeRangeUp.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnAgeRangeUp.SetFocusMark = True
        Me.btnAgeRangeUp.SetImageXGap = 0
        Me.btnAgeRangeUp.SetImageYGap = 0
        Me.btnAgeRangeUp.SetLeftRounding = True
        Me.btnAgeRangeUp.SetOnOff = True
        Me.btnAgeRangeUp.SetRightRounding = True
        Me.btnAgeRangeUp.SetSubTextMode = False
        Me.btnAgeRangeUp.SetXGap = 0
        Me.btnAgeRangeUp.SetYGap = 0
        Me.btnAgeRangeUp.Size = New System.Drawing.Size(32, 24)
        Me.btnAgeRangeUp.TabIndex = 36
        Me.btnAgeRangeUp.Text = " "
        Me.btnAgeRangeUp.UseVisualStyleBackColor = True
        '
        'btnAgeRangeRemove
        '
        Me.btnAgeRangeRemove.ForeColor = System.Drawing.Color.Black
        Me.btnAgeRangeRemove.Location = New System.Drawing.Point(296, 464)
        Me.btnAgeRangeRemove.Name = "btnAgeRangeRemove"
        Me.btnAgeRangeRemove.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.FlatHrBtnColor
        Me.btnAgeRangeRemove.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnAgeRangeRemove.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnAgeRangeRemove.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnAgeRangeRemove.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnAgeRangeRemove.SetFocusMark = True
        Me.btnAgeRangeRemove.SetImageXGap = 0
        Me.btnAgeRangeRemove.SetImageYGap = 0
        Me.btnAgeRangeRemove.SetLeftRounding = True
        Me.btnAgeRangeRemove.SetOnOff = True
        Me.btnAgeRangeRemove.SetRightRounding = True
        Me.btnAgeRangeRemove.SetSubTextMode = False
        Me.btnAgeRangeRemove.SetXGap = 0
        Me.btnAgeRangeRemove.SetYGap = 0
        Me.btnAgeRangeRemove.Size = New System.Drawing.Size(88, 24)
        Me.btnAgeRangeRemove.TabIndex = 33
        Me.btnAgeRangeRemove.Text = "삭제"
        Me.btnAgeRangeRemove.UseVisualStyleBackColor = True
        '
        'btnAgeRangeModify
        '
        Me.btnAgeRangeModify.ForeColor = System.Drawing.Color.Black
        Me.btnAgeRangeModify.Location = New System.Drawing.Point(200, 464)
        Me.btnAgeRangeModify.Name = "btnAgeRangeModify"
        Me.btnAgeRangeModify.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.FlatHrBtnColor
        Me.btnAgeRangeModify.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnAgeRangeModify.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnAgeRangeModify.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnAgeRangeModify.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnAgeRangeModify.SetFocusMark = True
        Me.btnAgeRangeModify.SetImageXGap = 0
        Me.btnAgeRangeModify.SetImageYGap = 0
        Me.btnAgeRangeModify.SetLeftRounding = True
        Me.btnAgeRangeModify.SetOnOff = True
        Me.btnAgeRangeModify.SetRightRounding = True
        Me.btnAgeRangeModify.SetSubTextMode = False
        Me.btnAgeRangeModify.SetXGap = 0
        Me.btnAgeRangeModify.SetYGap = 0
        Me.btnAgeRangeModify.Size = New System.Drawing.Size(88, 24)
        Me.btnAgeRangeModify.TabIndex = 32
        Me.btnAgeRangeModify.Text = "수정"
        Me.btnAgeRangeModify.UseVisualStyleBackColor = True
        '
        'lvAgeRange
        '
        Me.lvAgeRange.AllowColumnReorder = True
        Me.lvAgeRange.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvAgeRange.AutoNoResult = False
        Me.lvAgeRange.AutoSort = True
        Me.lvAgeRange.AutoSortEndUpdate = True
        Me.lvAgeRange.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader10})
        Me.lvAgeRange.fnSetColumnSizeSaveTF = True
        Me.lvAgeRange.fnSetCopyTF = True
        Me.lvAgeRange.fnSetDelTF = True
        Me.lvAgeRange.fnUseFilterTF = False
        Me.lvAgeRange.FullRowSelect = True
        Me.lvAgeRange.GridLines = True
        Me.lvAgeRange.HideSelection = False
        Me.lvAgeRange.Location = New System.Drawing.Point(8, 64)
        Me.lvAgeRange.MultiSelect = False
        Me.lvAgeRange.Name = "lvAgeRange"
        Me.lvAgeRange.Size = New System.Drawing.Size(680, 392)
        Me.lvAgeRange.TabIndex = 31
        Me.lvAgeRange.UseCompatibleStateImageBehavior = False
        Me.lvAgeRange.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader10
        '
        Me.ColumnHeader10.Text = "연령대"
        Me.ColumnHeader10.Width = 150
        '
        'btnAgeRangeAdd
        '
        Me.btnAgeRangeAdd.ForeColor = System.Drawing.Color.Black
        Me.btnAgeRangeAdd.Location = New System.Drawing.Point(8, 464)
        Me.btnAgeRangeAdd.Name = "btnAgeRangeAdd"
        Me.btnAgeRangeAdd.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.FlatHrBtnColor
        Me.btnAgeRangeAdd.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnAgeRangeAdd.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnAgeRangeAdd.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnAgeRangeAdd.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnAgeRangeAdd.SetFocusMark = True
        Me.btnAgeRangeAdd.SetImageXGap = 0
        Me.btnAgeRangeAdd.SetImageYGap = 0
        Me.btnAgeRangeAdd.SetLeftRounding = True
        Me.btnAgeRangeAdd.SetOnOff = True
        Me.btnAgeRangeAdd.SetRightRounding = True
        Me.btnAgeRangeAdd.SetSubTextMode = False
        Me.btnAgeRangeAdd.SetXGap = 0
        Me.btnAgeRangeAdd.SetYGap = 0
        Me.btnAgeRangeAdd.Size = New System.Drawing.Size(88, 24)
        Me.btnAgeRangeAdd.TabIndex = 4
        Me.btnAgeRangeAdd.Text = "등록"
        Me.btnAgeRangeAdd.UseVisualStyleBackColor = True
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label13.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label13.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label13.Location = New System.Drawing.Point(8, 8)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(568, 23)
        Me.Label13.TabIndex = 0
        Me.Label13.Text = "회원 연령"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnGroupInsert
        '
        Me.btnGroupInsert.ForeColor = System.Drawing.Color.Black
        Me.btnGroupInsert.Location = New System.Drawing.Point(104, 464)
        Me.btnGroupInsert.Name = "btnGroupInsert"
        Me.btnGroupInsert.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.FlatHrBtnColor
        Me.btnGroupInsert.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnGroupInsert.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnGroupInsert.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnGroupInsert.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnGroupInsert.SetFocusMark = True
        Me.btnGroupInsert.SetImageXGap = 0
        Me.btnGroupInsert.SetImageYGap = 0
        Me.btnGroupInsert.SetLeftRounding = True
        Me.btnGroupInsert.SetOnOff = True
        Me.btnGroupInsert.SetRightRounding = True
        Me.btnGroupInsert.SetSubTextMode = False
        Me.btnGroupInsert.SetXGap = 0
        Me.btnGroupInsert.SetYGap = 0
        Me.btnGroupInsert.Size = New System.Drawing.Size(88, 24)
        Me.btnGroupInsert.TabIndex = 45
        Me.btnGroupInsert.Text = "삽입"
        Me.btnGroupInsert.UseVisualStyleBackColor = True
        '
        'frmConfigBasic
        '
        Me.ClientSize = New System.Drawing.Size(912, 552)
        Me.Controls.Add(Me.lvConfig)
        Me.Controls.Add(Me.pnlGroupList)
        Me.Controls.Add(Me.pnlBankList)
        Me.Controls.Add(Me.pnlAccountDivList)
        Me.Controls.Add(Me.pnlTagList)
        Me.Controls.Add(Me.pnlAgeRange)
        Me.Controls.Add(Me.pnlRegReasonList)
        Me.Controls.Add(Me.pnlAdverChannelList)
        Me.Controls.Add(Me.pnlAutoCoupon)
        Me.Name = "frmConfigBasic"
        Me.Text = "기초 자료 설정"
        Me.Controls.SetChildIndex(Me.pnlAutoCoupon, 0)
        Me.Controls.SetChildIndex(Me.pnlAdverChannelList, 0)
        Me.Controls.SetChildIndex(Me.pnlRegReasonList, 0)
        Me.Controls.SetChildIndex(Me.pnlAgeRange, 0)
        Me.Controls.SetChildIndex(Me.pnlTagList, 0)
        Me.Controls.SetChildIndex(Me.pnlAccountDivList, 0)
        Me.Controls.SetChildIndex(Me.pnlBankList, 0)
        Me.Controls.SetChildIndex(Me.pnlGroupList, 0)
        Me.Controls.SetChildIndex(Me.lvConfig, 0)
        Me.Controls.SetChildIndex(Me.pnlMain, 0)
        Me.Controls.SetChildIndex(Me.btnOk, 0)
        Me.Controls.SetChildIndex(Me.btnCancel, 0)
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlAccountDivList.ResumeLayout(False)
        Me.pnlGroupList.ResumeLayout(False)
        Me.pnlBankList.ResumeLayout(False)
        Me.pnlAdverChannelList.ResumeLayout(False)
        Me.pnlRegReasonList.ResumeLayout(False)
        Me.pnlTagList.ResumeLayout(False)
        Me.pnlAutoCoupon.ResumeLayout(False)
        Me.pnlAgeRange.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
