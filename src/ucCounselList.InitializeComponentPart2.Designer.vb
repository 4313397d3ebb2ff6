Partial Class ucCounselList
    Inherits RenriLia.uc00UserControl

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucCounselList))
        Me.btnCounselingMemberPopup.SetOnOff = True
        Me.btnCounselingMemberPopup.SetRightRounding = True
        Me.btnCounselingMemberPopup.SetSubTextMode = False
        Me.btnCounselingMemberPopup.SetXGap = 0
        Me.btnCounselingMemberPopup.SetYGap = 0
        Me.btnCounselingMemberPopup.Size = New System.Drawing.Size(88, 32)
        Me.btnCounselingMemberPopup.TabIndex = 1
        Me.btnCounselingMemberPopup.Text = "회원정보"
        Me.btnCounselingMemberPopup.UseVisualStyleBackColor = False
        '
        'btnCounselingModifyCancel
        '
        Me.btnCounselingModifyCancel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnCounselingModifyCancel.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.굴림
        Me.btnCounselingModifyCancel.fnHelpButton = False
        Me.btnCounselingModifyCancel.fnRightPadding = 0
        Me.btnCounselingModifyCancel.fnSoftButton = True
        Me.btnCounselingModifyCancel.Location = New System.Drawing.Point(848, 8)
        Me.btnCounselingModifyCancel.Name = "btnCounselingModifyCancel"
        Me.btnCounselingModifyCancel.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.RoundMarkBlue
        Me.btnCounselingModifyCancel.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnCounselingModifyCancel.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnCounselingModifyCancel.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnCounselingModifyCancel.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnCounselingModifyCancel.SetFocusMark = True
        Me.btnCounselingModifyCancel.SetImageXGap = 0
        Me.btnCounselingModifyCancel.SetImageYGap = 0
        Me.btnCounselingModifyCancel.SetLeftRounding = True
        Me.btnCounselingModifyCancel.SetOnOff = True
        Me.btnCounselingModifyCancel.SetRightRounding = True
        Me.btnCounselingModifyCancel.SetSubTextMode = False
        Me.btnCounselingModifyCancel.SetXGap = 0
        Me.btnCounselingModifyCancel.SetYGap = 0
        Me.btnCounselingModifyCancel.Size = New System.Drawing.Size(64, 32)
        Me.btnCounselingModifyCancel.TabIndex = 12
        Me.btnCounselingModifyCancel.Text = "취소"
        Me.btnCounselingModifyCancel.UseVisualStyleBackColor = False
        '
        'btnCounselingModifyProcess
        '
        Me.btnCounselingModifyProcess.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnCounselingModifyProcess.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.굴림
        Me.btnCounselingModifyProcess.fnHelpButton = False
        Me.btnCounselingModifyProcess.fnRightPadding = 0
        Me.btnCounselingModifyProcess.fnSoftButton = True
        Me.btnCounselingModifyProcess.Location = New System.Drawing.Point(704, 8)
        Me.btnCounselingModifyProcess.Name = "btnCounselingModifyProcess"
        Me.btnCounselingModifyProcess.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.RoundMarkBlue
        Me.btnCounselingModifyProcess.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnCounselingModifyProcess.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnCounselingModifyProcess.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnCounselingModifyProcess.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnCounselingModifyProcess.SetFocusMark = True
        Me.btnCounselingModifyProcess.SetImageXGap = 0
        Me.btnCounselingModifyProcess.SetImageYGap = 0
        Me.btnCounselingModifyProcess.SetLeftRounding = True
        Me.btnCounselingModifyProcess.SetOnOff = True
        Me.btnCounselingModifyProcess.SetRightRounding = True
        Me.btnCounselingModifyProcess.SetSubTextMode = False
        Me.btnCounselingModifyProcess.SetXGap = 0
        Me.btnCounselingModifyProcess.SetYGap = 0
        Me.btnCounselingModifyProcess.Size = New System.Drawing.Size(64, 32)
        Me.btnCounselingModifyProcess.TabIndex = 10
        Me.btnCounselingModifyProcess.Text = "처리중"
        Me.btnCounselingModifyProcess.UseVisualStyleBackColor = False
        '
        'btnCounselingModifyComplete
        '
        Me.btnCounselingModifyComplete.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnCounselingModifyComplete.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.굴림
        Me.btnCounselingModifyComplete.fnHelpButton = False
        Me.btnCounselingModifyComplete.fnRightPadding = 0
        Me.btnCounselingModifyComplete.fnSoftButton = True
        Me.btnCounselingModifyComplete.Location = New System.Drawing.Point(776, 8)
        Me.btnCounselingModifyComplete.Name = "btnCounselingModifyComplete"
        Me.btnCounselingModifyComplete.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.RoundMarkBlue
        Me.btnCounselingModifyComplete.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnCounselingModifyComplete.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnCounselingModifyComplete.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnCounselingModifyComplete.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnCounselingModifyComplete.SetFocusMark = True
        Me.btnCounselingModifyComplete.SetImageXGap = 0
        Me.btnCounselingModifyComplete.SetImageYGap = 0
        Me.btnCounselingModifyComplete.SetLeftRounding = True
        Me.btnCounselingModifyComplete.SetOnOff = True
        Me.btnCounselingModifyComplete.SetRightRounding = True
        Me.btnCounselingModifyComplete.SetSubTextMode = False
        Me.btnCounselingModifyComplete.SetXGap = 0
        Me.btnCounselingModifyComplete.SetYGap = 0
        Me.btnCounselingModifyComplete.Size = New System.Drawing.Size(64, 32)
        Me.btnCounselingModifyComplete.TabIndex = 11
        Me.btnCounselingModifyComplete.Text = "완료"
        Me.btnCounselingModifyComplete.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label3.Image = CType(resources.GetObject("Label3.Image"), System.Drawing.Image)
        Me.Label3.Location = New System.Drawing.Point(1008, 8)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(8, 32)
        Me.Label3.TabIndex = 14
        '
        'btnCounselingSms
        '
        Me.btnCounselingSms.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnCounselingSms.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.내고딕
        Me.btnCounselingSms.fnHelpButton = False
        Me.btnCounselingSms.fnRightPadding = 0
        Me.btnCounselingSms.fnSoftButton = True
        Me.btnCounselingSms.Location = New System.Drawing.Point(1104, 8)
        Me.btnCounselingSms.Name = "btnCounselingSms"
        Me.btnCounselingSms.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.RoundMarkBlue
        Me.btnCounselingSms.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnCounselingSms.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnCounselingSms.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnCounselingSms.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnCounselingSms.SetFocusMark = True
        Me.btnCounselingSms.SetImageXGap = 0
        Me.btnCounselingSms.SetImageYGap = 0
        Me.btnCounselingSms.SetLeftRounding = True
        Me.btnCounselingSms.SetOnOff = True
        Me.btnCounselingSms.SetRightRounding = True
        Me.btnCounselingSms.SetSubTextMode = False
        Me.btnCounselingSms.SetXGap = 0
        Me.btnCounselingSms.SetYGap = 0
        Me.btnCounselingSms.Size = New System.Drawing.Size(72, 32)
        Me.btnCounselingSms.TabIndex = 16
        Me.btnCounselingSms.Text = "메시지"
        Me.btnCounselingSms.UseVisualStyleBackColor = False
        '
        'btnCounselingExcel
        '
        Me.btnCounselingExcel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnCounselingExcel.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.내고딕
        Me.btnCounselingExcel.fnHelpButton = False
        Me.btnCounselingExcel.fnRightPadding = 0
        Me.btnCounselingExcel.fnSoftButton = True
        Me.btnCounselingExcel.Location = New System.Drawing.Point(1184, 8)
        Me.btnCounselingExcel.Name = "btnCounselingExcel"
        Me.btnCounselingExcel.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.RoundMarkBlue
        Me.btnCounselingExcel.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnCounselingExcel.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnCounselingExcel.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnCounselingExcel.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnCounselingExcel.SetFocusMark = True
        Me.btnCounselingExcel.SetImageXGap = 0
        Me.btnCounselingExcel.SetImageYGap = 0
        Me.btnCounselingExcel.SetLeftRounding = True
        Me.btnCounselingExcel.SetOnOff = True
        Me.btnCounselingExcel.SetRightRounding = True
        Me.btnCounselingExcel.SetSubTextMode = False
        Me.btnCounselingExcel.SetXGap = 0
        Me.btnCounselingExcel.SetYGap = 0
        Me.btnCounselingExcel.Size = New System.Drawing.Size(72, 32)
        Me.btnCounselingExcel.TabIndex = 17
        Me.btnCounselingExcel.Text = "엑셀"
        Me.btnCounselingExcel.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label4.Image = CType(resources.GetObject("Label4.Image"), System.Drawing.Image)
        Me.Label4.Location = New System.Drawing.Point(608, 8)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(8, 32)
        Me.Label4.TabIndex = 8
        '
        'btnCounselingRemove
        '
        Me.btnCounselingRemove.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnCounselingRemove.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.맑은고딕
        Me.btnCounselingRemove.fnHelpButton = False
        Me.btnCounselingRemove.fnRightPadding = 0
        Me.btnCounselingRemove.fnSoftButton = True
        Me.btnCounselingRemove.Location = New System.Drawing.Point(528, 8)
        Me.btnCounselingRemove.Name = "btnCounselingRemove"
        Me.btnCounselingRemove.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.RoundMarkBlue
        Me.btnCounselingRemove.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnCounselingRemove.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnCounselingRemove.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnCounselingRemove.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnCounselingRemove.SetFocusMark = True
        Me.btnCounselingRemove.SetImageXGap = 0
        Me.btnCounselingRemove.SetImageYGap = 0
        Me.btnCounselingRemove.SetLeftRounding = True
        Me.btnCounselingRemove.SetOnOff = True
        Me.btnCounselingRemove.SetRightRounding = True
        Me.btnCounselingRemove.SetSubTextMode = False
        Me.btnCounselingRemove.SetXGap = 0
        Me.btnCounselingRemove.SetYGap = 0
        Me.btnCounselingRemove.Size = New System.Drawing.Size(72, 32)
        Me.btnCounselingRemove.TabIndex = 7
        Me.btnCounselingRemove.Text = "상담 삭제"
        Me.btnCounselingRemove.UseVisualStyleBackColor = False
        '
        'btnCounselingModify
        '
        Me.btnCounselingModify.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnCounselingModify.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.맑은고딕
        Me.btnCounselingModify.fnHelpButton = False
        Me.btnCounselingModify.fnRightPadding = 0
        Me.btnCounselingModify.fnSoftButton = True
        Me.btnCounselingModify.Location = New System.Drawing.Point(448, 8)
        Me.btnCounselingModify.Name = "btnCounselingModify"
        Me.btnCounselingModify.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.RoundMarkBlue
        Me.btnCounselingModify.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnCounselingModify.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnCounselingModify.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnCounselingModify.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnCounselingModify.SetFocusMark = True
        Me.btnCounselingModify.SetImageXGap = 0
        Me.btnCounselingModify.SetImageYGap = 0
        Me.btnCounselingModify.SetLeftRounding = True
        Me.btnCounselingModify.SetOnOff = True
        Me.btnCounselingModify.SetRightRounding = True
        Me.btnCounselingModify.SetSubTextMode = False
        Me.btnCounselingModify.SetXGap = 0
        Me.btnCounselingModify.SetYGap = 0
        Me.btnCounselingModify.Size = New System.Drawing.Size(72, 32)
        Me.btnCounselingModify.TabIndex = 6
        Me.btnCounselingModify.Text = "상담 수정"
        Me.btnCounselingModify.UseVisualStyleBackColor = False
        '
        'btnCounselingRefresh
        '
        Me.btnCounselingRefresh.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnCounselingRefresh.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.이미지
        Me.btnCounselingRefresh.fnHelpButton = False
        Me.btnCounselingRefresh.fnRightPadding = 0
        Me.btnCounselingRefresh.fnSoftButton = True
        Me.btnCounselingRefresh.Image = My.Resources.Resources.arrow_refresh
        Me.btnCounselingRefresh.Location = New System.Drawing.Point(8, 8)
        Me.btnCounselingRefresh.Name = "btnCounselingRefresh"
        Me.btnCounselingRefresh.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.RoundMarkBlue
        Me.btnCounselingRefresh.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnCounselingRefresh.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnCounselingRefresh.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnCounselingRefresh.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnCounselingRefresh.SetFocusMark = True
        Me.btnCounselingRefresh.SetImageXGap = 0
        Me.btnCounselingRefresh.SetImageYGap = 0
        Me.btnCounselingRefresh.SetLeftRounding = True
        Me.btnCounselingRefresh.SetOnOff = True
        Me.btnCounselingRefresh.SetRightRounding = True
        Me.btnCounselingRefresh.SetSubTextMode = False
        Me.btnCounselingRefresh.SetXGap = 0
        Me.btnCounselingRefresh.SetYGap = 0
        Me.btnCounselingRefresh.Size = New System.Drawing.Size(32, 32)
        Me.btnCounselingRefresh.TabIndex = 0
        Me.btnCounselingRefresh.Text = " "
        Me.btnCounselingRefresh.UseVisualStyleBackColor = False
        '
        'stCounseling
        '
        Me.stCounseling.BackColor = System.Drawing.Color.Transparent
        Me.stCounseling.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.stCounseling.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.stCounseling.Location = New System.Drawing.Point(1, 528)
        Me.stCounseling.Name = "stCounseling"
        Me.stCounseling.Size = New System.Drawing.Size(1312, 23)
        Me.stCounseling.TabIndex = 3
        '
        'tabTable
        '
        Me.tabTable.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.tabTable.Controls.Add(Me.RiverPanel1)
        Me.tabTable.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.tabTable.Location = New System.Drawing.Point(4, 34)
        Me.tabTable.Margin = New System.Windows.Forms.Padding(0)
        Me.tabTable.Name = "tabTable"
        Me.tabTable.Padding = New System.Windows.Forms.Padding(5, 7, 7, 6)
        Me.tabTable.Size = New System.Drawing.Size(1326, 565)
        Me.tabTable.TabIndex = 0
        Me.tabTable.Text = "상담 현황"
        '
        'RiverPanel1
        '
        Me.RiverPanel1.Controls.Add(Me.lvCounselMember)
        Me.RiverPanel1.Controls.Add(Me.stMember)
        Me.RiverPanel1.Controls.Add(Me.Panel2)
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
        'lvCounselMember
        '
        Me.lvCounselMember.AllowColumnReorder = True
        Me.lvCounselMember.AutoNoResult = True
        Me.lvCounselMember.AutoSort = True
        Me.lvCounselMember.AutoSortEndUpdate = True
        Me.lvCounselMember.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lvCounselMember.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.chMemberNo, Me.chMemberName, Me.chCallName, Me.chNickName, Me.chMemberGroup, Me.ColumnHeader39, Me.chAgeRange, Me.chMobile1, Me.ColumnHeader4, Me.ColumnHeader5, Me.ColumnHeader6, Me.ColumnHeader7, Me.ColumnHeader8, Me.ColumnHeader9, Me.ColumnHeader20, Me.ColumnHeader10, Me.ColumnHeader28, Me.ColumnHeader23, Me.chUserName, Me.ColumnHeader24})
        Me.lvCounselMember.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lvCounselMember.fnSetColumnSizeSaveTF = True
        Me.lvCounselMember.fnSetCopyTF = True
        Me.lvCounselMember.fnSetDelTF = True
        Me.lvCounselMember.fnUseFilterTF = False
        Me.lvCounselMember.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lvCounselMember.FullRowSelect = True
        Me.lvCounselMember.GridLines = True
        Me.lvCounselMember.HideSelection = False
        Me.lvCounselMember.Location = New System.Drawing.Point(1, 89)
        Me.lvCounselMember.MultiSelect = False
        Me.lvCounselMember.Name = "lvCounselMember"
        Me.lvCounselMember.Size = New System.Drawing.Size(1312, 439)
        Me.lvCounselMember.TabIndex = 2
        Me.lvCounselMember.UseCompatibleStateImageBehavior = False
        Me.lvCounselMember.View = System.Windows.Forms.View.Details
        '
        'chMemberNo
        '
        Me.chMemberNo.Text = "회원번호"
        Me.chMemberNo.Width = 100
        '
        'chMemberName
        '
        Me.chMemberName.Text = "이름"
        Me.chMemberName.Width = 80
        '
        'chCallName
        '
        Me.chCallName.Text = "호칭"
        '
        'chNickName
        '
        Me.chNickName.Text = "별명"
        Me.chNickName.Width = 80
        '
        'chMemberGroup
        '
        Me.chMemberGroup.Text = "그룹"
        Me.chMemberGroup.Width = 80
        '
        'ColumnHeader39
        '
        Me.ColumnHeader39.Text = "성별"
        Me.ColumnHeader39.Width = 50
        '
        'chAgeRange
        '
        Me.chAgeRange.Text = "연령"
        Me.chAgeRange.Width = 50
        '
        'chMobile1
        '
        Me.chMobile1.Text = "휴대폰"
        Me.chMobile1.Width = 100
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "상담상태"
        Me.ColumnHeader4.Width = 80
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "상담구분"
        Me.ColumnHeader5.Width = 80
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "상담방법"
        Me.ColumnHeader6.Width = 80
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = "상담내용"
        Me.ColumnHeader7.Width = 300
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Text = "조치내용"
        Me.ColumnHeader8.Width = 200
        '
        'ColumnHeader9
        '
        Me.ColumnHeader9.Text = "상담일시"
        Me.ColumnHeader9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader9.Width = 120
        '
        'ColumnHeader20
        '
        Me.ColumnHeader20.Text = "소요"
        Me.ColumnHeader20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ColumnHeader10
        '
        Me.ColumnHeader10.Text = "완료일시"
        Me.ColumnHeader10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader10.Width = 120
        '
        'ColumnHeader28
        '
        Me.ColumnHeader28.Text = "첨부"
        Me.ColumnHeader28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader28.Width = 40
        '
        'ColumnHeader23
        '
        Me.ColumnHeader23.Text = "중요"
        Me.ColumnHeader23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader23.Width = 40
        '
        'chUserName
        '
        Me.chUserName.Text = "담당자"
        Me.chUserName.Width = 80
        '
        'ColumnHeader24
        '
        Me.ColumnHeader24.Text = "상담예정일시"
        Me.ColumnHeader24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader24.Width = 120
        '
        'stMember
        '
        Me.stMember.BackColor = System.Drawing.Color.Transparent
        Me.stMember.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.stMember.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.stMember.Location = New System.Drawing.Point(1, 528)
        Me.stMember.Name = "stMember"
        Me.stMember.Size = New System.Drawing.Size(1312, 23)
        Me.stMember.TabIndex = 3
        '
        'Panel2
        '
        Me.Panel2.BackgroundImage = My.Resources.Resources.tab_search
        Me.Panel2.Controls.Add(Me.btnCounselSearchMember)
        Me.Panel2.Controls.Add(Me.cboCounselUserName)
        Me.Panel2.Controls.Add(Me.chkImportantTF)
        Me.Panel2.Controls.Add(Me.btnKeywordSearch)
        Me.Panel2.Controls.Add(Me.txtSearchKeyword)
        Me.Panel2.Controls.Add(Me.cboMemberGroup)
        Me.Panel2.Controls.Add(Me.cboCounselMethod)
        Me.Panel2.Controls.Add(Me.cboCounselDiv)
        Me.Panel2.Controls.Add(Me.cboCounselStatus)
        Me.Panel2.Controls.Add(Me.dtpCounselDate)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(1, 49)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1312, 40)
        Me.Panel2.TabIndex = 1
        '
        'btnCounselSearchMember
        '
        Me.btnCounselSearchMember.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnCounselSearchMember.ForeColor = System.Drawing.Color.Silver
        Me.btnCounselSearchMember.Image = My.Resources.Resources.user_gray
        Me.btnCounselSearchMember.Location = New System.Drawing.Point(1152, 8)
        Me.btnCounselSearchMember.Name = "btnCounselSearchMember"
        Me.btnCounselSearchMember.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.SearchMemberNo
        Me.btnCounselSearchMember.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnCounselSearchMember.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnCounselSearchMember.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnCounselSearchMember.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnCounselSearchMember.SetFocusMark = True
        Me.btnCounselSearchMember.SetImageXGap = 0
        Me.btnCounselSearchMember.SetImageYGap = 0
        Me.btnCounselSearchMember.SetLeftRounding = True
        Me.btnCounselSearchMember.SetOnOff = True
        Me.btnCounselSearchMember.SetRightRounding = True
        Me.btnCounselSearchMember.SetSubTextMode = False
        Me.btnCounselSearchMember.SetXGap = 0
        Me.btnCounselSearchMember.SetYGap = 0
        Me.btnCounselSearchMember.Size = New System.Drawing.Size(96, 25)
        Me.btnCounselSearchMember.TabIndex = 30
        Me.btnCounselSearchMember.Tag = "0"
        Me.btnCounselSearchMember.Text = "회원선택"
        Me.btnCounselSearchMember.UseVisualStyleBackColor = False
        '
        'cboCounselUserName
        '
        Me.cboCounselUserName.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboCounselUserName.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCounselUserName.fnSetDefaultTextColor = True
        Me.cboCounselUserName.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboCounselUserName.ItemHeight = 19
        Me.cboCounselUserName.Location = New System.Drawing.Point(824, 8)
        Me.cboCounselUserName.Name = "cboCounselUserName"
        Me.cboCounselUserName.Size = New System.Drawing.Size(120, 25)
        Me.cboCounselUserName.TabIndex = 5
        '
        'chkImportantTF
        '
        Me.chkImportantTF.BackColor = System.Drawing.Color.Transparent
        Me.chkImportantTF.Checked = False
        Me.chkImportantTF.EventEnabled = True
        Me.chkImportantTF.fnGetText = "중요 상담만"
        Me.chkImportantTF.Location = New System.Drawing.Point(1256, 8)
        Me.chkImportantTF.Name = "chkImportantTF"
        Me.chkImportantTF.Size = New System.Drawing.Size(104, 24)
        Me.chkImportantTF.TabIndex = 8
        '
        'btnKeywordSearch
        '
        Me.btnKeywordSearch.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnKeywordSearch.ForeColor = System.Drawing.Color.Black
        Me.btnKeywordSearch.Image = My.Resources.Resources.magnifier
        Me.btnKeywordSearch.Location = New System.Drawing.Point(1080, 8)
        Me.btnKeywordSearch.Name = "btnKeywordSearch"
        Me.btnKeywordSearch.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.SearchMemberNo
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
        Me.btnKeywordSearch.TabIndex = 7
        Me.btnKeywordSearch.Text = "찾기"
        Me.btnKeywordSearch.UseVisualStyleBackColor = False
        '
        'txtSearchKeyword
        '
        Me.txtSearchKeyword.BackColor = System.Drawing.Color.White
        Me.txtSearchKeyword.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtSearchKeyword.ForeColor = System.Drawing.Color.Black
        Me.txtSearchKeyword.Location = New System.Drawing.Point(952, 8)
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
        Me.txtSearchKeyword.TabIndex = 6
        Me.txtSearchKeyword.TextDefault = "검색어"
        '
        'cboMemberGroup
        '
        Me.cboMemberGroup.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboMemberGroup.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMemberGroup.fnSetDefaultTextColor = True
        Me.cboMemberGroup.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboMemberGroup.ItemHeight = 19
        Me.cboMemberGroup.Location = New System.Drawing.Point(312, 8)
        Me.cboMemberGroup.Name = "cboMemberGroup"
        Me.cboMemberGroup.Size = New System.Drawing.Size(120, 25)
        Me.cboMemberGroup.TabIndex = 1
        '
        'cboCounselMethod
        '
        Me.cboCounselMethod.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboCounselMethod.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCounselMethod.fnSetDefaultTextColor = True
        Me.cboCounselMethod.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboCounselMethod.ItemHeight = 19
        Me.cboCounselMethod.Location = New System.Drawing.Point(696, 8)
        Me.cboCounselMethod.Name = "cboCounselMethod"
        Me.cboCounselMethod.Size = New System.Drawing.Size(120, 25)
        Me.cboCounselMethod.TabIndex = 4
        '
        'cboCounselDiv
        '
        Me.cboCounselDiv.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboCounselDiv.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCounselDiv.fnSetDefaultTextColor = True
        Me.cboCounselDiv.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboCounselDiv.ItemHeight = 19
        Me.cboCounselDiv.Location = New System.Drawing.Point(568, 8)
        Me.cboCounselDiv.Name = "cboCounselDiv"
        Me.cboCounselDiv.Size = New System.Drawing.Size(120, 25)
        Me.cboCounselDiv.TabIndex = 3
        '
        'cboCounselStatus
        '
        Me.cboCounselStatus.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboCounselStatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCounselStatus.fnSetDefaultTextColor = True
        Me.cboCounselStatus.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboCounselStatus.ItemHeight = 19
        Me.cboCounselStatus.Location = New System.Drawing.Point(440, 8)
        Me.cboCounselStatus.Name = "cboCounselStatus"
        Me.cboCounselStatus.Size = New System.Drawing.Size(120, 25)
        Me.cboCounselStatus.TabIndex = 2
        '
        'dtpCounselDate
        '
        Me.dtpCounselDate.BackColor = System.Drawing.Color.White
        Me.dtpCounselDate.fnSetFastDateView = False
        Me.dtpCounselDate.fnSetViewMode = RiverControl.rcDateTermSearch.ViewMode.DayMode
        Me.dtpCounselDate.Location = New System.Drawing.Point(8, 8)
        Me.dtpCounselDate.Name = "dtpCounselDate"
        Me.dtpCounselDate.Size = New System.Drawing.Size(304, 25)
        Me.dtpCounselDate.TabIndex = 9
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.DarkGray
        Me.Panel4.BackgroundImage = My.Resources.Resources.back_buttons
        Me.Panel4.Controls.Add(Me.btnCounselRemoveAll)
        Me.Panel4.Controls.Add(Me.btnCounselDetail)
        Me.Panel4.Controls.Add(Me.Label16)
        Me.Panel4.Controls.Add(Me.btnCounselText)
        Me.Panel4.Controls.Add(Me.btnCounselFormPrint)
        Me.Panel4.Controls.Add(Me.btnCounselCall)
        Me.Panel4.Controls.Add(Me.Label10)
        Me.Panel4.Controls.Add(Me.btnMemberPopup)
        Me.Panel4.Controls.Add(Me.btnCounselAttachFile)
        Me.Panel4.Controls.Add(Me.btnCounselModifyCancel)
        Me.Panel4.Controls.Add(Me.btnCounselSms)
        Me.Panel4.Controls.Add(Me.btnCounselModifyProcess)
        Me.Panel4.Controls.Add(Me.btnCounselModifyReceipt)
        Me.Panel4.Controls.Add(Me.btnCounselModifyComplete)
        Me.Panel4.Controls.Add(Me.Label2)
        Me.Panel4.Controls.Add(Me.btnCounselExcel)
        Me.Panel4.Controls.Add(Me.btnCounselRemove)
        Me.Panel4.Controls.Add(Me.btnCounselModify)
        Me.Panel4.Controls.Add(Me.btnCounselRefresh)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel4.Location = New System.Drawing.Point(1, 1)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(1312, 48)
        Me.Panel4.TabIndex = 0
        '
        'btnCounselDetail
        '
        Me.btnCounselDetail.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnCounselDetail.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.맑은고딕
        Me.btnCounselDetail.fnHelpButton = False
        Me.btnCounselDetail.fnRightPadding = 0
        Me.btnCounselDetail.fnSoftButton = True
        Me.btnCounselDetail.Image = My.Resources.Resources.chart_pie
        Me.btnCounselDetail.Location = New System.Drawing.Point(144, 8)
        Me.btnCounselDetail.Name = "btnCounselDetail"
        Me.btnCounselDetail.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.RoundMarkBlue
        Me.btnCounselDetail.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnCounselDetail.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnCounselDetail.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnCounselDetail.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnCounselDetail.SetFocusMark = True
        Me.btnCounselDetail.SetImageXGap = 0
        Me.btnCounselDetail.SetImageYGap = 0
        Me.btnCounselDetail.SetLeftRounding = True
        Me.btnCounselDetail.SetOnOff = True
        Me.btnCounselDetail.SetRightRounding = True
        Me.btnCounselDetail.SetSubTextMode = False
        Me.btnCounselDetail.SetXGap = 0
        Me.btnCounselDetail.SetYGap = 0
        Me.btnCounselDetail.Size = New System.Drawing.Size(88, 32)
        Me.btnCounselDetail.TabIndex = 22
        Me.btnCounselDetail.Text = "상담차트"
        Me.btnCounselDetail.UseVisualStyleBackColor = False
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label16.Image = CType(resources.GetObject("Label16.Image"), System.Drawing.Image)
        Me.Label16.Location = New System.Drawing.Point(968, 8)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(8, 32)
        Me.Label16.TabIndex = 21
        '
        'btnCounselText
        '
        Me.btnCounselText.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnCounselText.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.굴림
        Me.btnCounselText.fnHelpButton = False
        Me.btnCounselText.fnRightPadding = 0
        Me.btnCounselText.fnSoftButton = True
        Me.btnCounselText.Location = New System.Drawing.Point(880, 8)
        Me.btnCounselText.Name = "btnCounselText"
        Me.btnCounselText.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.RoundMarkBlue
        Me.btnCounselText.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnCounselText.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnCounselText.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnCounselText.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnCounselText.SetFocusMark = True
        Me.btnCounselText.SetImageXGap = 0
        Me.btnCounselText.SetImageYGap = 0
        Me.btnCounselText.SetLeftRounding = True
        Me.btnCounselText.SetOnOff = True
        Me.btnCounselText.SetRightRounding = True
        Me.btnCounselText.SetSubTextMode = False
        Me.btnCounselText.SetXGap = 0
        Me.btnCounselText.SetYGap = 0
        Me.btnCounselText.Size = New System.Drawing.Size(80, 32)
        Me.btnCounselText.TabIndex = 20
        Me.btnCounselText.Text = "텍스트요약"
        Me.btnCounselText.UseVisualStyleBackColor = False
        '
        'btnCounselFormPrint
        '
        Me.btnCounselFormPrint.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnCounselFormPrint.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.내고딕
        Me.btnCounselFormPrint.fnHelpButton = False
        Me.btnCounselFormPrint.fnRightPadding = 0
        Me.btnCounselFormPrint.fnSoftButton = True
        Me.btnCounselFormPrint.Location = New System.Drawing.Point(1224, 8)
        Me.btnCounselFormPrint.Name = "btnCounselFormPrint"
        Me.btnCounselFormPrint.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.RoundMarkBlue
        Me.btnCounselFormPrint.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnCounselFormPrint.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnCounselFormPrint.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnCounselFormPrint.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnCounselFormPrint.SetFocusMark = True
        Me.btnCounselFormPrint.SetImageXGap = 0
        Me.btnCounselFormPrint.SetImageYGap = 0
        Me.btnCounselFormPrint.SetLeftRounding = True
        Me.btnCounselFormPrint.SetOnOff = True
        Me.btnCounselFormPrint.SetRightRounding = True
        Me.btnCounselFormPrint.SetSubTextMode = False
        Me.btnCounselFormPrint.SetXGap = 0
        Me.btnCounselFormPrint.SetYGap = 0
        Me.btnCounselFormPrint.Size = New System.Drawing.Size(72, 32)
        Me.btnCounselFormPrint.TabIndex = 19
        Me.btnCounselFormPrint.Text = "폼출력"
        Me.btnCounselFormPrint.UseVisualStyleBackColor = False
        '
        'btnCounselCall
        '
        Me.btnCounselCall.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnCounselCall.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.내고딕
        Me.btnCounselCall.fnHelpButton = False
        Me.btnCounselCall.fnRightPadding = 0
        Me.btnCounselCall.fnSoftButton = True
        Me.btnCounselCall.Location = New System.Drawing.Point(984, 8)
        Me.btnCounselCall.Name = "btnCounselCall"
        Me.btnCounselCall.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.RoundMarkBlue
        Me.btnCounselCall.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnCounselCall.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnCounselCall.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnCounselCall.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnCounselCall.SetFocusMark = True
        Me.btnCounselCall.SetImageXGap = 0
        Me.btnCounselCall.SetImageYGap = 0
        Me.btnCounselCall.SetLeftRounding = True
        Me.btnCounselCall.SetOnOff = True
        Me.btnCounselCall.SetRightRounding = True
        Me.btnCounselCall.SetSubTextMode = False
        Me.btnCounselCall.SetXGap = 0
        Me.btnCounselCall.SetYGap = 0
        Me.btnCounselCall.Size = New System.Drawing.Size(72, 32)
        Me.btnCounselCall.TabIndex = 18
        Me.btnCounselCall.Text = "전화걸기"
        Me.btnCounselCall.UseVisualStyleBackColor = False
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label10.Image = CType(resources.GetObject("Label10.Image"), System.Drawing.Image)
        Me.Label10.Location = New System.Drawing.Point(240, 8)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(8, 32)
        Me.Label10.TabIndex = 2
        '
        'btnMemberPopup
        '
        Me.btnMemberPopup.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnMemberPopup.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.이미지
        Me.btnMemberPopup.fnHelpButton = False
        Me.btnMemberPopup.fnRightPadding = 0
        Me.btnMemberPopup.fnSoftButton = True
        Me.btnMemberPopup.Image = My.Resources.Resources.application_double
        Me.btnMemberPopup.Location = New System.Drawing.Point(48, 8)
        Me.btnMemberPopup.Name = "btnMemberPopup"
        Me.btnMemberPopup.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.RoundMarkBlue
        Me.btnMemberPopup.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMemberPopup.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMemberPopup.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMemberPopup.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMemberPopup.SetFocusMark = True
        Me.btnMemberPopup.SetImageXGap = 0
        Me.btnMemberPopup.SetImageYGap = 0
        Me.btnMemberPopup.SetLeftRounding = True
        Me.btnMemberPopup.SetOnOff = True
        Me.btnMemberPopup.SetRightRounding = True
        Me.btnMemberPopup.SetSubTextMode = False
        Me.btnMemberPopup.SetXGap = 0
        Me.btnMemberPopup.SetYGap = 0
        Me.btnMemberPopup.Size = New System.Drawing.Size(88, 32)
        Me.btnMemberPopup.TabIndex = 1
        Me.btnMemberPopup.Text = "회원정보"
        Me.btnMemberPopup.UseVisualStyleBackColor = False
        '
        'btnCounselAttachFile
        '
        Me.btnCounselAttachFile.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnCounselAttachFile.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.맑은고딕
        Me.btnCounselAttachFile.fnHelpButton = False
        Me.btnCounselAttachFile.fnRightPadding = 0
        Me.btnCounselAttachFile.fnSoftButton = True
        Me.btnCounselAttachFile.Location = New System.Drawing.Point(336, 8)
        Me.btnCounselAttachFile.Name = "btnCounselAttachFile"
        Me.btnCounselAttachFile.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.RoundMarkBlue
        Me.btnCounselAttachFile.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnCounselAttachFile.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnCounselAttachFile.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnCounselAttachFile.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnCounselAttachFile.SetFocusMark = True
        Me.btnCounselAttachFile.SetImageXGap = 0
        Me.btnCounselAttachFile.SetImageYGap = 0
        Me.btnCounselAttachFile.SetLeftRounding = True
        Me.btnCounselAttachFile.SetOnOff = True
        Me.btnCounselAttachFile.SetRightRounding = True
        Me.btnCounselAttachFile.SetSubTextMode = False
        Me.btnCounselAttachFile.SetXGap = 0
        Me.btnCounselAttachFile.SetYGap = 0
        Me.btnCounselAttachFile.Size = New System.Drawing.Size(72, 32)
        Me.btnCounselAttachFile.TabIndex = 5
        Me.btnCounselAttachFile.Text = "첨부 파일"
        Me.btnCounselAttachFile.UseVisualStyleBackColor = False
        '
        'btnCounselModifyCancel
        '
        Me.btnCounselModifyCancel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnCounselModifyCancel.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.굴림
        Me.btnCounselModifyCancel.fnHelpButton = False
        Me.btnCounselModifyCancel.fnRightPadding = 0
        Me.btnCounselModifyCancel.fnSoftButton = True
        Me.btnCounselModifyCancel.Location = New System.Drawing.Point(808, 8)
        Me.btnCounselModifyCancel.Name = "btnCounselModifyCancel"
        Me.btnCounselModifyCancel.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.RoundMarkBlue
        Me.btnCounselModifyCancel.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnCounselModifyCancel.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnCounselModifyCancel.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnCounselModifyCancel.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnCounselModifyCancel.SetFocusMark = True
        Me.btnCounselModifyCancel.SetImageXGap = 0
        Me.btnCounselModifyCancel.SetImageYGap = 0
        Me.btnCounselModifyCancel.SetLeftRounding = True
        Me.btnCounselModifyCancel.SetOnOff = True
        Me.btnCounselModifyCancel.SetRightRounding = True
        Me.btnCounselModifyCancel.SetSubTextMode = False
        Me.btnCounselModifyCancel.SetXGap = 0
        Me.btnCounselModifyCancel.SetYGap = 0
        Me.btnCounselModifyCancel.Size = New System.Drawing.Size(64, 32)
        Me.btnCounselModifyCancel.TabIndex = 10
        Me.btnCounselModifyCancel.Text = "취소"
        Me.btnCounselModifyCancel.UseVisualStyleBackColor = False
        '
        'btnCounselSms
        '
        Me.btnCounselSms.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnCounselSms.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.내고딕
        Me.btnCounselSms.fnHelpButton = False
        Me.btnCounselSms.fnRightPadding = 0
        Me.btnCounselSms.fnSoftButton = True
        Me.btnCounselSms.Location = New System.Drawing.Point(1064, 8)
        Me.btnCounselSms.Name = "btnCounselSms"
        Me.btnCounselSms.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.RoundMarkBlue
        Me.btnCounselSms.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnCounselSms.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnCounselSms.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnCounselSms.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnCounselSms.SetFocusMark = True
        Me.btnCounselSms.SetImageXGap = 0
        Me.btnCounselSms.SetImageYGap = 0
        Me.btnCounselSms.SetLeftRounding = True
        Me.btnCounselSms.SetOnOff = True
        Me.btnCounselSms.SetRightRounding = True
        Me.btnCounselSms.SetSubTextMode = False
        Me.btnCounselSms.SetXGap = 0
        Me.btnCounselSms.SetYGap = 0
        Me.btnCounselSms.Size = New System.Drawing.Size(72, 32)
    End Sub

End Class
