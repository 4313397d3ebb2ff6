Partial Class ucMemberList
    Inherits RenriLia.uc00UserControl

    'NOTE: The following procedure is required by the component designer
    'It can be modified using the component designer.  Do not modify it
    'using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucMemberList))
        Me.btnDelayAddAll.SetButtonStyle = CType(0, RiverControl.RiverButton.ButtonColorStyle)
        Me.btnDelayAddAll.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnDelayAddAll.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnDelayAddAll.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnDelayAddAll.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnDelayAddAll.SetFocusMark = True
        Me.btnDelayAddAll.SetImageXGap = 0
        Me.btnDelayAddAll.SetImageYGap = 0
        Me.btnDelayAddAll.SetLeftRounding = True
        Me.btnDelayAddAll.SetOnOff = True
        Me.btnDelayAddAll.SetRightRounding = True
        Me.btnDelayAddAll.SetSubTextMode = False
        Me.btnDelayAddAll.SetXGap = 0
        Me.btnDelayAddAll.SetYGap = 0
        Me.btnDelayAddAll.Size = New System.Drawing.Size(80, 32)
        Me.btnDelayAddAll.TabIndex = 9
        Me.btnDelayAddAll.Text = "일괄 연장"
        Me.btnDelayAddAll.UseVisualStyleBackColor = False
        '
        'btnMemberPointInit
        '
        Me.btnMemberPointInit.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnMemberPointInit.fnButtonStyle = CType(1, RiverControl.RiverButtonTop.ButtonStyle)
        Me.btnMemberPointInit.fnHelpButton = False
        Me.btnMemberPointInit.fnRightPadding = 0
        Me.btnMemberPointInit.fnSoftButton = True
        Me.btnMemberPointInit.Location = New System.Drawing.Point(832, 8)
        Me.btnMemberPointInit.Name = "btnMemberPointInit"
        Me.btnMemberPointInit.SetButtonStyle = CType(0, RiverControl.RiverButton.ButtonColorStyle)
        Me.btnMemberPointInit.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMemberPointInit.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMemberPointInit.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMemberPointInit.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMemberPointInit.SetFocusMark = True
        Me.btnMemberPointInit.SetImageXGap = 0
        Me.btnMemberPointInit.SetImageYGap = 0
        Me.btnMemberPointInit.SetLeftRounding = True
        Me.btnMemberPointInit.SetOnOff = True
        Me.btnMemberPointInit.SetRightRounding = True
        Me.btnMemberPointInit.SetSubTextMode = False
        Me.btnMemberPointInit.SetXGap = 0
        Me.btnMemberPointInit.SetYGap = 0
        Me.btnMemberPointInit.Size = New System.Drawing.Size(96, 32)
        Me.btnMemberPointInit.TabIndex = 12
        Me.btnMemberPointInit.Text = "포인트 초기화"
        Me.btnMemberPointInit.UseVisualStyleBackColor = False
        '
        'btnModifyTagModifyAll
        '
        Me.btnModifyTagModifyAll.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnModifyTagModifyAll.fnButtonStyle = CType(1, RiverControl.RiverButtonTop.ButtonStyle)
        Me.btnModifyTagModifyAll.fnHelpButton = False
        Me.btnModifyTagModifyAll.fnRightPadding = 0
        Me.btnModifyTagModifyAll.fnSoftButton = True
        Me.btnModifyTagModifyAll.Location = New System.Drawing.Point(256, 8)
        Me.btnModifyTagModifyAll.Name = "btnModifyTagModifyAll"
        Me.btnModifyTagModifyAll.SetButtonStyle = CType(0, RiverControl.RiverButton.ButtonColorStyle)
        Me.btnModifyTagModifyAll.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnModifyTagModifyAll.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnModifyTagModifyAll.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnModifyTagModifyAll.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnModifyTagModifyAll.SetFocusMark = True
        Me.btnModifyTagModifyAll.SetImageXGap = 0
        Me.btnModifyTagModifyAll.SetImageYGap = 0
        Me.btnModifyTagModifyAll.SetLeftRounding = True
        Me.btnModifyTagModifyAll.SetOnOff = True
        Me.btnModifyTagModifyAll.SetRightRounding = True
        Me.btnModifyTagModifyAll.SetSubTextMode = False
        Me.btnModifyTagModifyAll.SetXGap = 0
        Me.btnModifyTagModifyAll.SetYGap = 0
        Me.btnModifyTagModifyAll.Size = New System.Drawing.Size(80, 32)
        Me.btnModifyTagModifyAll.TabIndex = 11
        Me.btnModifyTagModifyAll.Text = "태그 수정"
        Me.btnModifyTagModifyAll.UseVisualStyleBackColor = False
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label15.Image = CType(resources.GetObject("Label15.Image"), System.Drawing.Image)
        Me.Label15.Location = New System.Drawing.Point(144, 8)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(8, 32)
        Me.Label15.TabIndex = 2
        '
        'btnModifyMemberInfoPopup
        '
        Me.btnModifyMemberInfoPopup.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnModifyMemberInfoPopup.fnButtonStyle = CType(3, RiverControl.RiverButtonTop.ButtonStyle)
        Me.btnModifyMemberInfoPopup.fnHelpButton = False
        Me.btnModifyMemberInfoPopup.fnRightPadding = 0
        Me.btnModifyMemberInfoPopup.fnSoftButton = True
        Me.btnModifyMemberInfoPopup.Image = My.Resources.Resources.application_double
        Me.btnModifyMemberInfoPopup.Location = New System.Drawing.Point(48, 8)
        Me.btnModifyMemberInfoPopup.Name = "btnModifyMemberInfoPopup"
        Me.btnModifyMemberInfoPopup.SetButtonStyle = CType(0, RiverControl.RiverButton.ButtonColorStyle)
        Me.btnModifyMemberInfoPopup.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnModifyMemberInfoPopup.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnModifyMemberInfoPopup.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnModifyMemberInfoPopup.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnModifyMemberInfoPopup.SetFocusMark = True
        Me.btnModifyMemberInfoPopup.SetImageXGap = 0
        Me.btnModifyMemberInfoPopup.SetImageYGap = 0
        Me.btnModifyMemberInfoPopup.SetLeftRounding = True
        Me.btnModifyMemberInfoPopup.SetOnOff = True
        Me.btnModifyMemberInfoPopup.SetRightRounding = True
        Me.btnModifyMemberInfoPopup.SetSubTextMode = False
        Me.btnModifyMemberInfoPopup.SetXGap = 0
        Me.btnModifyMemberInfoPopup.SetYGap = 0
        Me.btnModifyMemberInfoPopup.Size = New System.Drawing.Size(88, 32)
        Me.btnModifyMemberInfoPopup.TabIndex = 1
        Me.btnModifyMemberInfoPopup.Text = "회원정보"
        Me.btnModifyMemberInfoPopup.UseVisualStyleBackColor = False
        '
        'btnModifyPrint
        '
        Me.btnModifyPrint.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnModifyPrint.fnButtonStyle = CType(2, RiverControl.RiverButtonTop.ButtonStyle)
        Me.btnModifyPrint.fnHelpButton = False
        Me.btnModifyPrint.fnRightPadding = 0
        Me.btnModifyPrint.fnSoftButton = True
        Me.btnModifyPrint.Location = New System.Drawing.Point(1032, 8)
        Me.btnModifyPrint.Name = "btnModifyPrint"
        Me.btnModifyPrint.SetButtonStyle = CType(0, RiverControl.RiverButton.ButtonColorStyle)
        Me.btnModifyPrint.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnModifyPrint.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnModifyPrint.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnModifyPrint.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnModifyPrint.SetFocusMark = True
        Me.btnModifyPrint.SetImageXGap = 0
        Me.btnModifyPrint.SetImageYGap = 0
        Me.btnModifyPrint.SetLeftRounding = True
        Me.btnModifyPrint.SetOnOff = True
        Me.btnModifyPrint.SetRightRounding = True
        Me.btnModifyPrint.SetSubTextMode = False
        Me.btnModifyPrint.SetXGap = 0
        Me.btnModifyPrint.SetYGap = 0
        Me.btnModifyPrint.Size = New System.Drawing.Size(72, 32)
        Me.btnModifyPrint.TabIndex = 15
        Me.btnModifyPrint.Text = "출력"
        Me.btnModifyPrint.UseVisualStyleBackColor = False
        '
        'btnModifyRefresh
        '
        Me.btnModifyRefresh.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnModifyRefresh.fnButtonStyle = CType(3, RiverControl.RiverButtonTop.ButtonStyle)
        Me.btnModifyRefresh.fnHelpButton = False
        Me.btnModifyRefresh.fnRightPadding = 0
        Me.btnModifyRefresh.fnSoftButton = True
        Me.btnModifyRefresh.Image = My.Resources.Resources.arrow_refresh
        Me.btnModifyRefresh.Location = New System.Drawing.Point(8, 8)
        Me.btnModifyRefresh.Name = "btnModifyRefresh"
        Me.btnModifyRefresh.SetButtonStyle = CType(0, RiverControl.RiverButton.ButtonColorStyle)
        Me.btnModifyRefresh.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnModifyRefresh.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnModifyRefresh.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnModifyRefresh.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnModifyRefresh.SetFocusMark = True
        Me.btnModifyRefresh.SetImageXGap = 0
        Me.btnModifyRefresh.SetImageYGap = 0
        Me.btnModifyRefresh.SetLeftRounding = True
        Me.btnModifyRefresh.SetOnOff = True
        Me.btnModifyRefresh.SetRightRounding = True
        Me.btnModifyRefresh.SetSubTextMode = False
        Me.btnModifyRefresh.SetXGap = 0
        Me.btnModifyRefresh.SetYGap = 0
        Me.btnModifyRefresh.Size = New System.Drawing.Size(32, 32)
        Me.btnModifyRefresh.TabIndex = 0
        Me.btnModifyRefresh.Text = " "
        Me.btnModifyRefresh.UseVisualStyleBackColor = False
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label13.Image = CType(resources.GetObject("Label13.Image"), System.Drawing.Image)
        Me.Label13.Location = New System.Drawing.Point(936, 8)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(8, 32)
        Me.Label13.TabIndex = 13
        '
        'btnModifyMemberRemoveAll
        '
        Me.btnModifyMemberRemoveAll.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnModifyMemberRemoveAll.fnButtonStyle = CType(1, RiverControl.RiverButtonTop.ButtonStyle)
        Me.btnModifyMemberRemoveAll.fnHelpButton = False
        Me.btnModifyMemberRemoveAll.fnRightPadding = 0
        Me.btnModifyMemberRemoveAll.fnSoftButton = True
        Me.btnModifyMemberRemoveAll.Location = New System.Drawing.Point(432, 8)
        Me.btnModifyMemberRemoveAll.Name = "btnModifyMemberRemoveAll"
        Me.btnModifyMemberRemoveAll.SetButtonStyle = CType(0, RiverControl.RiverButton.ButtonColorStyle)
        Me.btnModifyMemberRemoveAll.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnModifyMemberRemoveAll.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnModifyMemberRemoveAll.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnModifyMemberRemoveAll.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnModifyMemberRemoveAll.SetFocusMark = True
        Me.btnModifyMemberRemoveAll.SetImageXGap = 0
        Me.btnModifyMemberRemoveAll.SetImageYGap = 0
        Me.btnModifyMemberRemoveAll.SetLeftRounding = True
        Me.btnModifyMemberRemoveAll.SetOnOff = True
        Me.btnModifyMemberRemoveAll.SetRightRounding = True
        Me.btnModifyMemberRemoveAll.SetSubTextMode = False
        Me.btnModifyMemberRemoveAll.SetXGap = 0
        Me.btnModifyMemberRemoveAll.SetYGap = 0
        Me.btnModifyMemberRemoveAll.Size = New System.Drawing.Size(80, 32)
        Me.btnModifyMemberRemoveAll.TabIndex = 6
        Me.btnModifyMemberRemoveAll.Text = "일괄 삭제"
        Me.btnModifyMemberRemoveAll.UseVisualStyleBackColor = False
        '
        'btnModifyMemberModifyAll
        '
        Me.btnModifyMemberModifyAll.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnModifyMemberModifyAll.fnButtonStyle = CType(1, RiverControl.RiverButtonTop.ButtonStyle)
        Me.btnModifyMemberModifyAll.fnHelpButton = False
        Me.btnModifyMemberModifyAll.fnRightPadding = 0
        Me.btnModifyMemberModifyAll.fnSoftButton = True
        Me.btnModifyMemberModifyAll.Location = New System.Drawing.Point(344, 8)
        Me.btnModifyMemberModifyAll.Name = "btnModifyMemberModifyAll"
        Me.btnModifyMemberModifyAll.SetButtonStyle = CType(0, RiverControl.RiverButton.ButtonColorStyle)
        Me.btnModifyMemberModifyAll.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnModifyMemberModifyAll.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnModifyMemberModifyAll.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnModifyMemberModifyAll.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnModifyMemberModifyAll.SetFocusMark = True
        Me.btnModifyMemberModifyAll.SetImageXGap = 0
        Me.btnModifyMemberModifyAll.SetImageYGap = 0
        Me.btnModifyMemberModifyAll.SetLeftRounding = True
        Me.btnModifyMemberModifyAll.SetOnOff = True
        Me.btnModifyMemberModifyAll.SetRightRounding = True
        Me.btnModifyMemberModifyAll.SetSubTextMode = False
        Me.btnModifyMemberModifyAll.SetXGap = 0
        Me.btnModifyMemberModifyAll.SetYGap = 0
        Me.btnModifyMemberModifyAll.Size = New System.Drawing.Size(80, 32)
        Me.btnModifyMemberModifyAll.TabIndex = 5
        Me.btnModifyMemberModifyAll.Text = "일괄 수정"
        Me.btnModifyMemberModifyAll.UseVisualStyleBackColor = False
        '
        'btnModifyMemberModify
        '
        Me.btnModifyMemberModify.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnModifyMemberModify.fnButtonStyle = CType(0, RiverControl.RiverButtonTop.ButtonStyle)
        Me.btnModifyMemberModify.fnHelpButton = False
        Me.btnModifyMemberModify.fnRightPadding = 0
        Me.btnModifyMemberModify.fnSoftButton = True
        Me.btnModifyMemberModify.Location = New System.Drawing.Point(160, 8)
        Me.btnModifyMemberModify.Name = "btnModifyMemberModify"
        Me.btnModifyMemberModify.SetButtonStyle = CType(0, RiverControl.RiverButton.ButtonColorStyle)
        Me.btnModifyMemberModify.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnModifyMemberModify.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnModifyMemberModify.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnModifyMemberModify.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnModifyMemberModify.SetFocusMark = True
        Me.btnModifyMemberModify.SetImageXGap = 0
        Me.btnModifyMemberModify.SetImageYGap = 0
        Me.btnModifyMemberModify.SetLeftRounding = True
        Me.btnModifyMemberModify.SetOnOff = True
        Me.btnModifyMemberModify.SetRightRounding = True
        Me.btnModifyMemberModify.SetSubTextMode = False
        Me.btnModifyMemberModify.SetXGap = 0
        Me.btnModifyMemberModify.SetYGap = 0
        Me.btnModifyMemberModify.Size = New System.Drawing.Size(72, 32)
        Me.btnModifyMemberModify.TabIndex = 3
        Me.btnModifyMemberModify.Text = "정보 수정"
        Me.btnModifyMemberModify.UseVisualStyleBackColor = False
        '
        'lblSep
        '
        Me.lblSep.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblSep.Image = CType(resources.GetObject("lblSep.Image"), System.Drawing.Image)
        Me.lblSep.Location = New System.Drawing.Point(240, 8)
        Me.lblSep.Name = "lblSep"
        Me.lblSep.Size = New System.Drawing.Size(8, 32)
        Me.lblSep.TabIndex = 4
        '
        'btnModifyExcel
        '
        Me.btnModifyExcel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnModifyExcel.fnButtonStyle = CType(2, RiverControl.RiverButtonTop.ButtonStyle)
        Me.btnModifyExcel.fnHelpButton = False
        Me.btnModifyExcel.fnRightPadding = 0
        Me.btnModifyExcel.fnSoftButton = True
        Me.btnModifyExcel.Location = New System.Drawing.Point(952, 8)
        Me.btnModifyExcel.Name = "btnModifyExcel"
        Me.btnModifyExcel.SetButtonStyle = CType(0, RiverControl.RiverButton.ButtonColorStyle)
        Me.btnModifyExcel.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnModifyExcel.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnModifyExcel.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnModifyExcel.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnModifyExcel.SetFocusMark = True
        Me.btnModifyExcel.SetImageXGap = 0
        Me.btnModifyExcel.SetImageYGap = 0
        Me.btnModifyExcel.SetLeftRounding = True
        Me.btnModifyExcel.SetOnOff = True
        Me.btnModifyExcel.SetRightRounding = True
        Me.btnModifyExcel.SetSubTextMode = False
        Me.btnModifyExcel.SetXGap = 0
        Me.btnModifyExcel.SetYGap = 0
        Me.btnModifyExcel.Size = New System.Drawing.Size(72, 32)
        Me.btnModifyExcel.TabIndex = 14
        Me.btnModifyExcel.Text = "엑셀"
        Me.btnModifyExcel.UseVisualStyleBackColor = False
        '
        'tabMemberListAddr
        '
        Me.tabMemberListAddr.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.tabMemberListAddr.Controls.Add(Me.RiverPanel8)
        Me.tabMemberListAddr.Location = New System.Drawing.Point(4, 34)
        Me.tabMemberListAddr.Margin = New System.Windows.Forms.Padding(0)
        Me.tabMemberListAddr.Name = "tabMemberListAddr"
        Me.tabMemberListAddr.Padding = New System.Windows.Forms.Padding(5, 7, 7, 6)
        Me.tabMemberListAddr.Size = New System.Drawing.Size(1512, 565)
        Me.tabMemberListAddr.TabIndex = 9
        Me.tabMemberListAddr.Text = "주소록"
        '
        'RiverPanel8
        '
        Me.RiverPanel8.Controls.Add(Me.lvMemberListAddr)
        Me.RiverPanel8.Controls.Add(Me.statusAddr)
        Me.RiverPanel8.Controls.Add(Me.Panel14)
        Me.RiverPanel8.Controls.Add(Me.Panel15)
        Me.RiverPanel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RiverPanel8.fnSetDiameter = 0
        Me.RiverPanel8.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.RiverPanel8.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.RiverPanel8.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.RiverPanel8.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.RiverPanel8.Location = New System.Drawing.Point(5, 7)
        Me.RiverPanel8.Name = "RiverPanel8"
        Me.RiverPanel8.Padding = New System.Windows.Forms.Padding(1)
        Me.RiverPanel8.Size = New System.Drawing.Size(1500, 552)
        Me.RiverPanel8.TabIndex = 1
        '
        'lvMemberListAddr
        '
        Me.lvMemberListAddr.AllowColumnReorder = True
        Me.lvMemberListAddr.AutoNoResult = True
        Me.lvMemberListAddr.AutoSort = True
        Me.lvMemberListAddr.AutoSortEndUpdate = True
        Me.lvMemberListAddr.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lvMemberListAddr.CheckBoxes = True
        Me.lvMemberListAddr.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.chMemberNoAddr, Me.chMemberNameAddr, Me.chCallNameAddr, Me.chNickNameAddr, Me.chMemberGroupAddr, Me.chGenderAddr, Me.chAgeRangeAddr, Me.chAgeAddr, Me.chMobile1Addr, Me.chZipAddr, Me.chAddressAddr, Me.chRegDateAddr})
        Me.lvMemberListAddr.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lvMemberListAddr.fnSetColumnSizeSaveTF = True
        Me.lvMemberListAddr.fnSetCopyTF = True
        Me.lvMemberListAddr.fnSetDelTF = True
        Me.lvMemberListAddr.fnUseFilterTF = False
        Me.lvMemberListAddr.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lvMemberListAddr.FullRowSelect = True
        Me.lvMemberListAddr.GridLines = True
        Me.lvMemberListAddr.HideSelection = False
        Me.lvMemberListAddr.Location = New System.Drawing.Point(1, 89)
        Me.lvMemberListAddr.Name = "lvMemberListAddr"
        Me.lvMemberListAddr.Size = New System.Drawing.Size(1498, 439)
        Me.lvMemberListAddr.TabIndex = 2
        Me.lvMemberListAddr.UseCompatibleStateImageBehavior = False
        Me.lvMemberListAddr.View = System.Windows.Forms.View.Details
        '
        'chMemberNoAddr
        '
        Me.chMemberNoAddr.Text = "회원번호"
        Me.chMemberNoAddr.Width = 100
        '
        'chMemberNameAddr
        '
        Me.chMemberNameAddr.Text = "이름"
        Me.chMemberNameAddr.Width = 80
        '
        'chCallNameAddr
        '
        Me.chCallNameAddr.Text = "호칭"
        '
        'chNickNameAddr
        '
        Me.chNickNameAddr.Text = "별명"
        Me.chNickNameAddr.Width = 80
        '
        'chMemberGroupAddr
        '
        Me.chMemberGroupAddr.Text = "그룹"
        Me.chMemberGroupAddr.Width = 80
        '
        'chGenderAddr
        '
        Me.chGenderAddr.Text = "성별"
        Me.chGenderAddr.Width = 50
        '
        'chAgeRangeAddr
        '
        Me.chAgeRangeAddr.Text = "연령"
        Me.chAgeRangeAddr.Width = 50
        '
        'chAgeAddr
        '
        Me.chAgeAddr.Text = "나이"
        Me.chAgeAddr.Width = 50
        '
        'chMobile1Addr
        '
        Me.chMobile1Addr.Text = "휴대폰"
        Me.chMobile1Addr.Width = 100
        '
        'chZipAddr
        '
        Me.chZipAddr.Text = "우편번호"
        Me.chZipAddr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.chZipAddr.Width = 80
        '
        'chAddressAddr
        '
        Me.chAddressAddr.Text = "주소"
        Me.chAddressAddr.Width = 300
        '
        'chRegDateAddr
        '
        Me.chRegDateAddr.Text = "등록일자"
        Me.chRegDateAddr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.chRegDateAddr.Width = 100
        '
        'statusAddr
        '
        Me.statusAddr.BackColor = System.Drawing.Color.Transparent
        Me.statusAddr.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.statusAddr.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.statusAddr.Location = New System.Drawing.Point(1, 528)
        Me.statusAddr.Name = "statusAddr"
        Me.statusAddr.Size = New System.Drawing.Size(1498, 23)
        Me.statusAddr.TabIndex = 47
        '
        'Panel14
        '
        Me.Panel14.BackgroundImage = My.Resources.Resources.tab_search
        Me.Panel14.Controls.Add(Me.cboMemberTagAddr)
        Me.Panel14.Controls.Add(Me.cboMemberStatusAddr)
        Me.Panel14.Controls.Add(Me.cboAdverChannelAddr)
        Me.Panel14.Controls.Add(Me.cboRegReasonAddr)
        Me.Panel14.Controls.Add(Me.btnMemberSearchAddr)
        Me.Panel14.Controls.Add(Me.txtMemberSearchAddr)
        Me.Panel14.Controls.Add(Me.cboUserNameAddr)
        Me.Panel14.Controls.Add(Me.cboGenderAddr)
        Me.Panel14.Controls.Add(Me.cboAgeRangeAddr)
        Me.Panel14.Controls.Add(Me.cboMemberGroupAddr)
        Me.Panel14.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel14.Location = New System.Drawing.Point(1, 49)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(1498, 40)
        Me.Panel14.TabIndex = 1
        '
        'cboMemberTagAddr
        '
        Me.cboMemberTagAddr.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboMemberTagAddr.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMemberTagAddr.fnSetDefaultTextColor = True
        Me.cboMemberTagAddr.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboMemberTagAddr.ItemHeight = 19
        Me.cboMemberTagAddr.Location = New System.Drawing.Point(264, 8)
        Me.cboMemberTagAddr.Name = "cboMemberTagAddr"
        Me.cboMemberTagAddr.Size = New System.Drawing.Size(120, 25)
        Me.cboMemberTagAddr.TabIndex = 2
        '
        'cboMemberStatusAddr
        '
        Me.cboMemberStatusAddr.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboMemberStatusAddr.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMemberStatusAddr.fnSetDefaultTextColor = False
        Me.cboMemberStatusAddr.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboMemberStatusAddr.ItemHeight = 19
        Me.cboMemberStatusAddr.Location = New System.Drawing.Point(8, 8)
        Me.cboMemberStatusAddr.Name = "cboMemberStatusAddr"
        Me.cboMemberStatusAddr.Size = New System.Drawing.Size(120, 25)
        Me.cboMemberStatusAddr.TabIndex = 0
        '
        'cboAdverChannelAddr
        '
        Me.cboAdverChannelAddr.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboAdverChannelAddr.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboAdverChannelAddr.fnSetDefaultTextColor = True
        Me.cboAdverChannelAddr.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboAdverChannelAddr.ItemHeight = 19
        Me.cboAdverChannelAddr.Location = New System.Drawing.Point(904, 8)
        Me.cboAdverChannelAddr.Name = "cboAdverChannelAddr"
        Me.cboAdverChannelAddr.Size = New System.Drawing.Size(120, 25)
        Me.cboAdverChannelAddr.TabIndex = 7
        '
        'cboRegReasonAddr
        '
        Me.cboRegReasonAddr.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboRegReasonAddr.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboRegReasonAddr.fnSetDefaultTextColor = True
        Me.cboRegReasonAddr.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboRegReasonAddr.ItemHeight = 19
        Me.cboRegReasonAddr.Location = New System.Drawing.Point(776, 8)
        Me.cboRegReasonAddr.Name = "cboRegReasonAddr"
        Me.cboRegReasonAddr.Size = New System.Drawing.Size(120, 25)
        Me.cboRegReasonAddr.TabIndex = 6
        '
        'btnMemberSearchAddr
        '
        Me.btnMemberSearchAddr.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnMemberSearchAddr.ForeColor = System.Drawing.Color.Black
        Me.btnMemberSearchAddr.Image = My.Resources.Resources.magnifier
        Me.btnMemberSearchAddr.Location = New System.Drawing.Point(1160, 8)
        Me.btnMemberSearchAddr.Name = "btnMemberSearchAddr"
        Me.btnMemberSearchAddr.SetButtonStyle = CType(6, RiverControl.RiverButton.ButtonColorStyle)
        Me.btnMemberSearchAddr.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMemberSearchAddr.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMemberSearchAddr.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMemberSearchAddr.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMemberSearchAddr.SetFocusMark = True
        Me.btnMemberSearchAddr.SetImageXGap = 0
        Me.btnMemberSearchAddr.SetImageYGap = 0
        Me.btnMemberSearchAddr.SetLeftRounding = True
        Me.btnMemberSearchAddr.SetOnOff = True
        Me.btnMemberSearchAddr.SetRightRounding = True
        Me.btnMemberSearchAddr.SetSubTextMode = False
        Me.btnMemberSearchAddr.SetXGap = 0
        Me.btnMemberSearchAddr.SetYGap = 0
        Me.btnMemberSearchAddr.Size = New System.Drawing.Size(64, 25)
        Me.btnMemberSearchAddr.TabIndex = 9
        Me.btnMemberSearchAddr.Text = "찾기"
        Me.btnMemberSearchAddr.UseVisualStyleBackColor = False
        '
        'txtMemberSearchAddr
        '
        Me.txtMemberSearchAddr.BackColor = System.Drawing.Color.White
        Me.txtMemberSearchAddr.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtMemberSearchAddr.ForeColor = System.Drawing.Color.Black
        Me.txtMemberSearchAddr.Location = New System.Drawing.Point(1032, 8)
        Me.txtMemberSearchAddr.MaxLength = 40
        Me.txtMemberSearchAddr.Name = "txtMemberSearchAddr"
        Me.txtMemberSearchAddr.SetBackColor = System.Drawing.Color.White
        Me.txtMemberSearchAddr.SetBackColorChange = True
        Me.txtMemberSearchAddr.SetEnterToTabTF = False
        Me.txtMemberSearchAddr.SetForeColor = System.Drawing.Color.Black
        Me.txtMemberSearchAddr.SetInputAutoComma = False
        Me.txtMemberSearchAddr.SetInputDecimalPoint = False
        Me.txtMemberSearchAddr.SetInputMinus = False
        Me.txtMemberSearchAddr.SetInputNumber = False
        Me.txtMemberSearchAddr.SetInputPlus = False
        Me.txtMemberSearchAddr.Size = New System.Drawing.Size(120, 25)
        Me.txtMemberSearchAddr.TabIndex = 8
        Me.txtMemberSearchAddr.TextDefault = "검색어"
        '
        'cboUserNameAddr
        '
        Me.cboUserNameAddr.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboUserNameAddr.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboUserNameAddr.fnSetDefaultTextColor = True
        Me.cboUserNameAddr.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboUserNameAddr.ItemHeight = 19
        Me.cboUserNameAddr.Location = New System.Drawing.Point(392, 8)
        Me.cboUserNameAddr.Name = "cboUserNameAddr"
        Me.cboUserNameAddr.Size = New System.Drawing.Size(120, 25)
        Me.cboUserNameAddr.TabIndex = 3
        '
        'cboGenderAddr
        '
        Me.cboGenderAddr.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboGenderAddr.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboGenderAddr.fnSetDefaultTextColor = True
        Me.cboGenderAddr.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboGenderAddr.ItemHeight = 19
        Me.cboGenderAddr.Location = New System.Drawing.Point(648, 8)
        Me.cboGenderAddr.Name = "cboGenderAddr"
        Me.cboGenderAddr.Size = New System.Drawing.Size(120, 25)
        Me.cboGenderAddr.TabIndex = 5
        '
        'cboAgeRangeAddr
        '
        Me.cboAgeRangeAddr.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboAgeRangeAddr.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboAgeRangeAddr.fnSetDefaultTextColor = True
        Me.cboAgeRangeAddr.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboAgeRangeAddr.ItemHeight = 19
        Me.cboAgeRangeAddr.Location = New System.Drawing.Point(520, 8)
        Me.cboAgeRangeAddr.Name = "cboAgeRangeAddr"
        Me.cboAgeRangeAddr.Size = New System.Drawing.Size(120, 25)
        Me.cboAgeRangeAddr.TabIndex = 4
        '
        'cboMemberGroupAddr
        '
        Me.cboMemberGroupAddr.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboMemberGroupAddr.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMemberGroupAddr.fnSetDefaultTextColor = True
        Me.cboMemberGroupAddr.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboMemberGroupAddr.ItemHeight = 19
        Me.cboMemberGroupAddr.Location = New System.Drawing.Point(136, 8)
        Me.cboMemberGroupAddr.Name = "cboMemberGroupAddr"
        Me.cboMemberGroupAddr.Size = New System.Drawing.Size(120, 25)
        Me.cboMemberGroupAddr.TabIndex = 1
        '
        'Panel15
        '
        Me.Panel15.BackColor = System.Drawing.Color.DarkGray
        Me.Panel15.BackgroundImage = My.Resources.Resources.back_buttons
        Me.Panel15.Controls.Add(Me.Label16)
        Me.Panel15.Controls.Add(Me.btnAddrMemberInfoPopup)
        Me.Panel15.Controls.Add(Me.btnAddrLabelPrint)
        Me.Panel15.Controls.Add(Me.Label9)
        Me.Panel15.Controls.Add(Me.btnAddrLabelList)
        Me.Panel15.Controls.Add(Me.btnAddrExcel)
        Me.Panel15.Controls.Add(Me.btnAddrSms)
        Me.Panel15.Controls.Add(Me.Label10)
        Me.Panel15.Controls.Add(Me.btnAddrMemberRemove)
        Me.Panel15.Controls.Add(Me.btnAddrMemberModify)
        Me.Panel15.Controls.Add(Me.btnAddrRefresh)
        Me.Panel15.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel15.Location = New System.Drawing.Point(1, 1)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Padding = New System.Windows.Forms.Padding(8)
        Me.Panel15.Size = New System.Drawing.Size(1498, 48)
        Me.Panel15.TabIndex = 0
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label16.Image = CType(resources.GetObject("Label16.Image"), System.Drawing.Image)
        Me.Label16.Location = New System.Drawing.Point(144, 8)
        Me.Label16.Name = "Label16"
        Me.Label16.Padding = New System.Windows.Forms.Padding(0, 0, 8, 0)
        Me.Label16.Size = New System.Drawing.Size(16, 32)
        Me.Label16.TabIndex = 2
        '
        'btnAddrMemberInfoPopup
        '
        Me.btnAddrMemberInfoPopup.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnAddrMemberInfoPopup.fnButtonStyle = CType(3, RiverControl.RiverButtonTop.ButtonStyle)
        Me.btnAddrMemberInfoPopup.fnHelpButton = False
        Me.btnAddrMemberInfoPopup.fnRightPadding = 0
        Me.btnAddrMemberInfoPopup.fnSoftButton = True
        Me.btnAddrMemberInfoPopup.Image = My.Resources.Resources.application_double
        Me.btnAddrMemberInfoPopup.Location = New System.Drawing.Point(48, 8)
        Me.btnAddrMemberInfoPopup.Name = "btnAddrMemberInfoPopup"
        Me.btnAddrMemberInfoPopup.SetButtonStyle = CType(0, RiverControl.RiverButton.ButtonColorStyle)
        Me.btnAddrMemberInfoPopup.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnAddrMemberInfoPopup.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnAddrMemberInfoPopup.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnAddrMemberInfoPopup.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnAddrMemberInfoPopup.SetFocusMark = True
        Me.btnAddrMemberInfoPopup.SetImageXGap = 0
        Me.btnAddrMemberInfoPopup.SetImageYGap = 0
        Me.btnAddrMemberInfoPopup.SetLeftRounding = True
        Me.btnAddrMemberInfoPopup.SetOnOff = True
        Me.btnAddrMemberInfoPopup.SetRightRounding = True
        Me.btnAddrMemberInfoPopup.SetSubTextMode = False
        Me.btnAddrMemberInfoPopup.SetXGap = 0
        Me.btnAddrMemberInfoPopup.SetYGap = 0
        Me.btnAddrMemberInfoPopup.Size = New System.Drawing.Size(88, 32)
        Me.btnAddrMemberInfoPopup.TabIndex = 1
        Me.btnAddrMemberInfoPopup.Text = "회원정보"
        Me.btnAddrMemberInfoPopup.UseVisualStyleBackColor = False
        '
        'btnAddrLabelPrint
        '
        Me.btnAddrLabelPrint.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnAddrLabelPrint.fnButtonStyle = CType(1, RiverControl.RiverButtonTop.ButtonStyle)
        Me.btnAddrLabelPrint.fnHelpButton = False
        Me.btnAddrLabelPrint.fnRightPadding = 8
        Me.btnAddrLabelPrint.fnSoftButton = True
        Me.btnAddrLabelPrint.Location = New System.Drawing.Point(336, 8)
        Me.btnAddrLabelPrint.Name = "btnAddrLabelPrint"
        Me.btnAddrLabelPrint.SetButtonStyle = CType(0, RiverControl.RiverButton.ButtonColorStyle)
        Me.btnAddrLabelPrint.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnAddrLabelPrint.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnAddrLabelPrint.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnAddrLabelPrint.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnAddrLabelPrint.SetFocusMark = True
        Me.btnAddrLabelPrint.SetImageXGap = 0
        Me.btnAddrLabelPrint.SetImageYGap = 0
        Me.btnAddrLabelPrint.SetLeftRounding = True
        Me.btnAddrLabelPrint.SetOnOff = True
        Me.btnAddrLabelPrint.SetRightRounding = True
        Me.btnAddrLabelPrint.SetSubTextMode = False
        Me.btnAddrLabelPrint.SetXGap = 0
        Me.btnAddrLabelPrint.SetYGap = 0
        Me.btnAddrLabelPrint.Size = New System.Drawing.Size(80, 32)
        Me.btnAddrLabelPrint.TabIndex = 6
        Me.btnAddrLabelPrint.Text = "라벨 출력"
        Me.btnAddrLabelPrint.UseVisualStyleBackColor = False
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label9.Image = CType(resources.GetObject("Label9.Image"), System.Drawing.Image)
        Me.Label9.Location = New System.Drawing.Point(496, 8)
        Me.Label9.Name = "Label9"
        Me.Label9.Padding = New System.Windows.Forms.Padding(0, 0, 8, 0)
        Me.Label9.Size = New System.Drawing.Size(16, 32)
        Me.Label9.TabIndex = 8
        '
        'btnAddrLabelList
        '
        Me.btnAddrLabelList.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnAddrLabelList.fnButtonStyle = CType(1, RiverControl.RiverButtonTop.ButtonStyle)
        Me.btnAddrLabelList.fnHelpButton = False
        Me.btnAddrLabelList.fnRightPadding = 8
        Me.btnAddrLabelList.fnSoftButton = True
        Me.btnAddrLabelList.Location = New System.Drawing.Point(416, 8)
        Me.btnAddrLabelList.Name = "btnAddrLabelList"
        Me.btnAddrLabelList.SetButtonStyle = CType(0, RiverControl.RiverButton.ButtonColorStyle)
        Me.btnAddrLabelList.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnAddrLabelList.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnAddrLabelList.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnAddrLabelList.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnAddrLabelList.SetFocusMark = True
        Me.btnAddrLabelList.SetImageXGap = 0
        Me.btnAddrLabelList.SetImageYGap = 0
        Me.btnAddrLabelList.SetLeftRounding = True
        Me.btnAddrLabelList.SetOnOff = True
        Me.btnAddrLabelList.SetRightRounding = True
        Me.btnAddrLabelList.SetSubTextMode = False
        Me.btnAddrLabelList.SetXGap = 0
        Me.btnAddrLabelList.SetYGap = 0
        Me.btnAddrLabelList.Size = New System.Drawing.Size(80, 32)
        Me.btnAddrLabelList.TabIndex = 7
        Me.btnAddrLabelList.Text = "라벨 설정"
        Me.btnAddrLabelList.UseVisualStyleBackColor = False
        '
        'btnAddrExcel
        '
        Me.btnAddrExcel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnAddrExcel.fnButtonStyle = CType(2, RiverControl.RiverButtonTop.ButtonStyle)
        Me.btnAddrExcel.fnHelpButton = False
        Me.btnAddrExcel.fnRightPadding = 8
        Me.btnAddrExcel.fnSoftButton = True
        Me.btnAddrExcel.Location = New System.Drawing.Point(592, 8)
        Me.btnAddrExcel.Name = "btnAddrExcel"
        Me.btnAddrExcel.SetButtonStyle = CType(0, RiverControl.RiverButton.ButtonColorStyle)
        Me.btnAddrExcel.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnAddrExcel.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnAddrExcel.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnAddrExcel.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnAddrExcel.SetFocusMark = True
        Me.btnAddrExcel.SetImageXGap = 0
        Me.btnAddrExcel.SetImageYGap = 0
        Me.btnAddrExcel.SetLeftRounding = True
        Me.btnAddrExcel.SetOnOff = True
        Me.btnAddrExcel.SetRightRounding = True
        Me.btnAddrExcel.SetSubTextMode = False
        Me.btnAddrExcel.SetXGap = 0
        Me.btnAddrExcel.SetYGap = 0
        Me.btnAddrExcel.Size = New System.Drawing.Size(80, 32)
        Me.btnAddrExcel.TabIndex = 10
        Me.btnAddrExcel.Text = "엑셀"
        Me.btnAddrExcel.UseVisualStyleBackColor = False
        '
        'btnAddrSms
        '
        Me.btnAddrSms.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnAddrSms.fnButtonStyle = CType(2, RiverControl.RiverButtonTop.ButtonStyle)
        Me.btnAddrSms.fnHelpButton = False
        Me.btnAddrSms.fnRightPadding = 8
        Me.btnAddrSms.fnSoftButton = True
        Me.btnAddrSms.Location = New System.Drawing.Point(512, 8)
        Me.btnAddrSms.Name = "btnAddrSms"
        Me.btnAddrSms.SetButtonStyle = CType(0, RiverControl.RiverButton.ButtonColorStyle)
        Me.btnAddrSms.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnAddrSms.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnAddrSms.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnAddrSms.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnAddrSms.SetFocusMark = True
        Me.btnAddrSms.SetImageXGap = 0
        Me.btnAddrSms.SetImageYGap = 0
        Me.btnAddrSms.SetLeftRounding = True
        Me.btnAddrSms.SetOnOff = True
        Me.btnAddrSms.SetRightRounding = True
        Me.btnAddrSms.SetSubTextMode = False
        Me.btnAddrSms.SetXGap = 0
        Me.btnAddrSms.SetYGap = 0
        Me.btnAddrSms.Size = New System.Drawing.Size(80, 32)
        Me.btnAddrSms.TabIndex = 9
        Me.btnAddrSms.Text = "메시지"
        Me.btnAddrSms.UseVisualStyleBackColor = False
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label10.Image = CType(resources.GetObject("Label10.Image"), System.Drawing.Image)
        Me.Label10.Location = New System.Drawing.Point(320, 8)
        Me.Label10.Name = "Label10"
        Me.Label10.Padding = New System.Windows.Forms.Padding(0, 0, 8, 0)
        Me.Label10.Size = New System.Drawing.Size(16, 32)
        Me.Label10.TabIndex = 5
        '
        'btnAddrMemberRemove
        '
        Me.btnAddrMemberRemove.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnAddrMemberRemove.fnButtonStyle = CType(0, RiverControl.RiverButtonTop.ButtonStyle)
        Me.btnAddrMemberRemove.fnHelpButton = False
        Me.btnAddrMemberRemove.fnRightPadding = 8
        Me.btnAddrMemberRemove.fnSoftButton = True
        Me.btnAddrMemberRemove.Location = New System.Drawing.Point(240, 8)
        Me.btnAddrMemberRemove.Name = "btnAddrMemberRemove"
        Me.btnAddrMemberRemove.SetButtonStyle = CType(0, RiverControl.RiverButton.ButtonColorStyle)
        Me.btnAddrMemberRemove.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnAddrMemberRemove.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnAddrMemberRemove.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnAddrMemberRemove.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnAddrMemberRemove.SetFocusMark = True
        Me.btnAddrMemberRemove.SetImageXGap = 0
        Me.btnAddrMemberRemove.SetImageYGap = 0
        Me.btnAddrMemberRemove.SetLeftRounding = True
        Me.btnAddrMemberRemove.SetOnOff = True
        Me.btnAddrMemberRemove.SetRightRounding = True
        Me.btnAddrMemberRemove.SetSubTextMode = False
        Me.btnAddrMemberRemove.SetXGap = 0
        Me.btnAddrMemberRemove.SetYGap = 0
        Me.btnAddrMemberRemove.Size = New System.Drawing.Size(80, 32)
        Me.btnAddrMemberRemove.TabIndex = 4
        Me.btnAddrMemberRemove.Text = "삭제"
        Me.btnAddrMemberRemove.UseVisualStyleBackColor = False
        '
        'btnAddrMemberModify
        '
        Me.btnAddrMemberModify.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnAddrMemberModify.fnButtonStyle = CType(0, RiverControl.RiverButtonTop.ButtonStyle)
        Me.btnAddrMemberModify.fnHelpButton = False
        Me.btnAddrMemberModify.fnRightPadding = 8
        Me.btnAddrMemberModify.fnSoftButton = True
        Me.btnAddrMemberModify.Location = New System.Drawing.Point(160, 8)
        Me.btnAddrMemberModify.Name = "btnAddrMemberModify"
        Me.btnAddrMemberModify.SetButtonStyle = CType(0, RiverControl.RiverButton.ButtonColorStyle)
        Me.btnAddrMemberModify.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnAddrMemberModify.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnAddrMemberModify.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnAddrMemberModify.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnAddrMemberModify.SetFocusMark = True
        Me.btnAddrMemberModify.SetImageXGap = 0
        Me.btnAddrMemberModify.SetImageYGap = 0
        Me.btnAddrMemberModify.SetLeftRounding = True
        Me.btnAddrMemberModify.SetOnOff = True
        Me.btnAddrMemberModify.SetRightRounding = True
        Me.btnAddrMemberModify.SetSubTextMode = False
        Me.btnAddrMemberModify.SetXGap = 0
        Me.btnAddrMemberModify.SetYGap = 0
        Me.btnAddrMemberModify.Size = New System.Drawing.Size(80, 32)
        Me.btnAddrMemberModify.TabIndex = 3
        Me.btnAddrMemberModify.Text = "정보 수정"
        Me.btnAddrMemberModify.UseVisualStyleBackColor = False
        '
        'btnAddrRefresh
        '
        Me.btnAddrRefresh.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnAddrRefresh.fnButtonStyle = CType(3, RiverControl.RiverButtonTop.ButtonStyle)
        Me.btnAddrRefresh.fnHelpButton = False
        Me.btnAddrRefresh.fnRightPadding = 8
        Me.btnAddrRefresh.fnSoftButton = True
    End Sub

End Class
