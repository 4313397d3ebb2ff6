Imports RiverControl

Partial Class ucSms
    Inherits RenriLia.uc00UserControl

    'NOTE: 다음 프로시저는 Windows Form 디자이너에 필요합니다.
    '수정하려면 Windows Form 디자이너를 사용하여 수정하십시오.  
    '코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucSms))
        Dim ChartArea21 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Series29 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series30 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series31 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series32 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series33 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series34 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim ChartArea22 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Series35 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series36 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series37 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Me.slDeny.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.slDeny.Location = New System.Drawing.Point(1, 588)
        Me.slDeny.Name = "slDeny"
        Me.slDeny.Size = New System.Drawing.Size(1394, 23)
        Me.slDeny.TabIndex = 47
        '
        'Panel16
        '
        Me.Panel16.BackgroundImage = Global.RenriLia.My.Resources.Resources.tab_search
        Me.Panel16.Controls.Add(Me.btnDenyKeyword)
        Me.Panel16.Controls.Add(Me.txtDenyKeyword)
        Me.Panel16.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel16.Location = New System.Drawing.Point(1, 49)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(1394, 40)
        Me.Panel16.TabIndex = 29
        '
        'btnDenyKeyword
        '
        Me.btnDenyKeyword.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnDenyKeyword.ForeColor = System.Drawing.Color.Black
        Me.btnDenyKeyword.Image = Global.RenriLia.My.Resources.Resources.magnifier
        Me.btnDenyKeyword.Location = New System.Drawing.Point(144, 8)
        Me.btnDenyKeyword.Name = "btnDenyKeyword"
        Me.btnDenyKeyword.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.White
        Me.btnDenyKeyword.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnDenyKeyword.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnDenyKeyword.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnDenyKeyword.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnDenyKeyword.SetFocusMark = True
        Me.btnDenyKeyword.SetImageXGap = 0
        Me.btnDenyKeyword.SetImageYGap = 0
        Me.btnDenyKeyword.SetLeftRounding = True
        Me.btnDenyKeyword.SetOnOff = True
        Me.btnDenyKeyword.SetRightRounding = True
        Me.btnDenyKeyword.SetSubTextMode = False
        Me.btnDenyKeyword.SetXGap = 0
        Me.btnDenyKeyword.SetYGap = 0
        Me.btnDenyKeyword.Size = New System.Drawing.Size(64, 25)
        Me.btnDenyKeyword.TabIndex = 4
        Me.btnDenyKeyword.Text = "찾기"
        Me.btnDenyKeyword.UseVisualStyleBackColor = False
        '
        'txtDenyKeyword
        '
        Me.txtDenyKeyword.BackColor = System.Drawing.Color.White
        Me.txtDenyKeyword.ForeColor = System.Drawing.Color.Black
        Me.txtDenyKeyword.Location = New System.Drawing.Point(8, 8)
        Me.txtDenyKeyword.MaxLength = 40
        Me.txtDenyKeyword.Name = "txtDenyKeyword"
        Me.txtDenyKeyword.SetBackColor = System.Drawing.Color.White
        Me.txtDenyKeyword.SetBackColorChange = True
        Me.txtDenyKeyword.SetEnterToTabTF = False
        Me.txtDenyKeyword.SetForeColor = System.Drawing.Color.Black
        Me.txtDenyKeyword.SetInputAutoComma = False
        Me.txtDenyKeyword.SetInputDecimalPoint = False
        Me.txtDenyKeyword.SetInputMinus = False
        Me.txtDenyKeyword.SetInputNumber = False
        Me.txtDenyKeyword.SetInputPlus = False
        Me.txtDenyKeyword.Size = New System.Drawing.Size(128, 25)
        Me.txtDenyKeyword.TabIndex = 3
        Me.txtDenyKeyword.TextDefault = "검색어"
        '
        'Panel17
        '
        Me.Panel17.BackColor = System.Drawing.Color.DarkGray
        Me.Panel17.BackgroundImage = Global.RenriLia.My.Resources.Resources.back_buttons
        Me.Panel17.Controls.Add(Me.btnDenyMemberModify)
        Me.Panel17.Controls.Add(Me.btnDenyCall)
        Me.Panel17.Controls.Add(Me.btnDenySms)
        Me.Panel17.Controls.Add(Me.Label27)
        Me.Panel17.Controls.Add(Me.btnDenyMemberPopup)
        Me.Panel17.Controls.Add(Me.Label28)
        Me.Panel17.Controls.Add(Me.btnDenyRefresh)
        Me.Panel17.Controls.Add(Me.btnDenyExcel)
        Me.Panel17.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel17.Location = New System.Drawing.Point(1, 1)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(1394, 48)
        Me.Panel17.TabIndex = 28
        '
        'btnDenyMemberModify
        '
        Me.btnDenyMemberModify.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnDenyMemberModify.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Devide
        Me.btnDenyMemberModify.fnHelpButton = False
        Me.btnDenyMemberModify.fnRightPadding = 0
        Me.btnDenyMemberModify.fnSoftButton = True
        Me.btnDenyMemberModify.Location = New System.Drawing.Point(160, 8)
        Me.btnDenyMemberModify.Name = "btnDenyMemberModify"
        Me.btnDenyMemberModify.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Sky
        Me.btnDenyMemberModify.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnDenyMemberModify.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnDenyMemberModify.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnDenyMemberModify.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnDenyMemberModify.SetFocusMark = True
        Me.btnDenyMemberModify.SetImageXGap = 0
        Me.btnDenyMemberModify.SetImageYGap = 0
        Me.btnDenyMemberModify.SetLeftRounding = True
        Me.btnDenyMemberModify.SetOnOff = True
        Me.btnDenyMemberModify.SetRightRounding = True
        Me.btnDenyMemberModify.SetSubTextMode = False
        Me.btnDenyMemberModify.SetXGap = 0
        Me.btnDenyMemberModify.SetYGap = 0
        Me.btnDenyMemberModify.Size = New System.Drawing.Size(72, 32)
        Me.btnDenyMemberModify.TabIndex = 34
        Me.btnDenyMemberModify.Text = "정보 수정"
        Me.btnDenyMemberModify.UseVisualStyleBackColor = False
        '
        'btnDenyCall
        '
        Me.btnDenyCall.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnDenyCall.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.LastItem
        Me.btnDenyCall.fnHelpButton = False
        Me.btnDenyCall.fnRightPadding = 8
        Me.btnDenyCall.fnSoftButton = True
        Me.btnDenyCall.Location = New System.Drawing.Point(256, 8)
        Me.btnDenyCall.Name = "btnDenyCall"
        Me.btnDenyCall.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Sky
        Me.btnDenyCall.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnDenyCall.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnDenyCall.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnDenyCall.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnDenyCall.SetFocusMark = True
        Me.btnDenyCall.SetImageXGap = 0
        Me.btnDenyCall.SetImageYGap = 0
        Me.btnDenyCall.SetLeftRounding = True
        Me.btnDenyCall.SetOnOff = True
        Me.btnDenyCall.SetRightRounding = True
        Me.btnDenyCall.SetSubTextMode = False
        Me.btnDenyCall.SetXGap = 0
        Me.btnDenyCall.SetYGap = 0
        Me.btnDenyCall.Size = New System.Drawing.Size(80, 32)
        Me.btnDenyCall.TabIndex = 32
        Me.btnDenyCall.Text = "전화걸기"
        Me.btnDenyCall.UseVisualStyleBackColor = False
        '
        'btnDenySms
        '
        Me.btnDenySms.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnDenySms.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.LastItem
        Me.btnDenySms.fnHelpButton = False
        Me.btnDenySms.fnRightPadding = 8
        Me.btnDenySms.fnSoftButton = True
        Me.btnDenySms.Location = New System.Drawing.Point(336, 8)
        Me.btnDenySms.Name = "btnDenySms"
        Me.btnDenySms.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Sky
        Me.btnDenySms.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnDenySms.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnDenySms.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnDenySms.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnDenySms.SetFocusMark = True
        Me.btnDenySms.SetImageXGap = 0
        Me.btnDenySms.SetImageYGap = 0
        Me.btnDenySms.SetLeftRounding = True
        Me.btnDenySms.SetOnOff = True
        Me.btnDenySms.SetRightRounding = True
        Me.btnDenySms.SetSubTextMode = False
        Me.btnDenySms.SetXGap = 0
        Me.btnDenySms.SetYGap = 0
        Me.btnDenySms.Size = New System.Drawing.Size(80, 32)
        Me.btnDenySms.TabIndex = 31
        Me.btnDenySms.Text = "메시지"
        Me.btnDenySms.UseVisualStyleBackColor = False
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label27.Image = CType(resources.GetObject("Label27.Image"), System.Drawing.Image)
        Me.Label27.Location = New System.Drawing.Point(144, 8)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(8, 32)
        Me.Label27.TabIndex = 28
        '
        'btnDenyMemberPopup
        '
        Me.btnDenyMemberPopup.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnDenyMemberPopup.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Image
        Me.btnDenyMemberPopup.fnHelpButton = False
        Me.btnDenyMemberPopup.fnRightPadding = 0
        Me.btnDenyMemberPopup.fnSoftButton = True
        Me.btnDenyMemberPopup.Image = Global.RenriLia.My.Resources.Resources.application_double
        Me.btnDenyMemberPopup.Location = New System.Drawing.Point(48, 8)
        Me.btnDenyMemberPopup.Name = "btnDenyMemberPopup"
        Me.btnDenyMemberPopup.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Sky
        Me.btnDenyMemberPopup.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnDenyMemberPopup.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnDenyMemberPopup.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnDenyMemberPopup.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnDenyMemberPopup.SetFocusMark = True
        Me.btnDenyMemberPopup.SetImageXGap = 0
        Me.btnDenyMemberPopup.SetImageYGap = 0
        Me.btnDenyMemberPopup.SetLeftRounding = True
        Me.btnDenyMemberPopup.SetOnOff = True
        Me.btnDenyMemberPopup.SetRightRounding = True
        Me.btnDenyMemberPopup.SetSubTextMode = False
        Me.btnDenyMemberPopup.SetXGap = 0
        Me.btnDenyMemberPopup.SetYGap = 0
        Me.btnDenyMemberPopup.Size = New System.Drawing.Size(88, 32)
        Me.btnDenyMemberPopup.TabIndex = 27
        Me.btnDenyMemberPopup.Text = "회원정보"
        Me.btnDenyMemberPopup.UseVisualStyleBackColor = False
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label28.Image = CType(resources.GetObject("Label28.Image"), System.Drawing.Image)
        Me.Label28.Location = New System.Drawing.Point(240, 8)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(8, 32)
        Me.Label28.TabIndex = 7
        '
        'btnDenyRefresh
        '
        Me.btnDenyRefresh.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnDenyRefresh.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Image
        Me.btnDenyRefresh.fnHelpButton = False
        Me.btnDenyRefresh.fnRightPadding = 0
        Me.btnDenyRefresh.fnSoftButton = True
        Me.btnDenyRefresh.Image = Global.RenriLia.My.Resources.Resources.arrow_refresh
        Me.btnDenyRefresh.Location = New System.Drawing.Point(8, 8)
        Me.btnDenyRefresh.Name = "btnDenyRefresh"
        Me.btnDenyRefresh.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Sky
        Me.btnDenyRefresh.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnDenyRefresh.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnDenyRefresh.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnDenyRefresh.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnDenyRefresh.SetFocusMark = True
        Me.btnDenyRefresh.SetImageXGap = 0
        Me.btnDenyRefresh.SetImageYGap = 0
        Me.btnDenyRefresh.SetLeftRounding = True
        Me.btnDenyRefresh.SetOnOff = True
        Me.btnDenyRefresh.SetRightRounding = True
        Me.btnDenyRefresh.SetSubTextMode = False
        Me.btnDenyRefresh.SetXGap = 0
        Me.btnDenyRefresh.SetYGap = 0
        Me.btnDenyRefresh.Size = New System.Drawing.Size(32, 32)
        Me.btnDenyRefresh.TabIndex = 5
        Me.btnDenyRefresh.Text = " "
        Me.btnDenyRefresh.UseVisualStyleBackColor = False
        '
        'btnDenyExcel
        '
        Me.btnDenyExcel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnDenyExcel.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.LastItem
        Me.btnDenyExcel.fnHelpButton = False
        Me.btnDenyExcel.fnRightPadding = 0
        Me.btnDenyExcel.fnSoftButton = True
        Me.btnDenyExcel.Location = New System.Drawing.Point(416, 8)
        Me.btnDenyExcel.Name = "btnDenyExcel"
        Me.btnDenyExcel.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Sky
        Me.btnDenyExcel.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnDenyExcel.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnDenyExcel.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnDenyExcel.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnDenyExcel.SetFocusMark = True
        Me.btnDenyExcel.SetImageXGap = 0
        Me.btnDenyExcel.SetImageYGap = 0
        Me.btnDenyExcel.SetLeftRounding = True
        Me.btnDenyExcel.SetOnOff = True
        Me.btnDenyExcel.SetRightRounding = True
        Me.btnDenyExcel.SetSubTextMode = False
        Me.btnDenyExcel.SetXGap = 0
        Me.btnDenyExcel.SetYGap = 0
        Me.btnDenyExcel.Size = New System.Drawing.Size(72, 32)
        Me.btnDenyExcel.TabIndex = 3
        Me.btnDenyExcel.Text = "엑셀"
        Me.btnDenyExcel.UseVisualStyleBackColor = False
        '
        'tabMsgStatus
        '
        Me.tabMsgStatus.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.tabMsgStatus.Controls.Add(Me.RiverPanel8)
        Me.tabMsgStatus.Location = New System.Drawing.Point(4, 34)
        Me.tabMsgStatus.Margin = New System.Windows.Forms.Padding(0)
        Me.tabMsgStatus.Name = "tabMsgStatus"
        Me.tabMsgStatus.Padding = New System.Windows.Forms.Padding(5, 7, 7, 6)
        Me.tabMsgStatus.Size = New System.Drawing.Size(1408, 625)
        Me.tabMsgStatus.TabIndex = 8
        Me.tabMsgStatus.Text = "메시지 통계"
        '
        'RiverPanel8
        '
        Me.RiverPanel8.Controls.Add(Me.chartMessage)
        Me.RiverPanel8.Controls.Add(Me.Label29)
        Me.RiverPanel8.Controls.Add(Me.lvSmsMsgStatus)
        Me.RiverPanel8.Controls.Add(Me.Panel18)
        Me.RiverPanel8.Controls.Add(Me.Panel19)
        Me.RiverPanel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RiverPanel8.fnSetDiameter = 0
        Me.RiverPanel8.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.RiverPanel8.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.RiverPanel8.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.RiverPanel8.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.RiverPanel8.Location = New System.Drawing.Point(5, 7)
        Me.RiverPanel8.Name = "RiverPanel8"
        Me.RiverPanel8.Padding = New System.Windows.Forms.Padding(1)
        Me.RiverPanel8.Size = New System.Drawing.Size(1396, 612)
        Me.RiverPanel8.TabIndex = 5
        '
        'chartMessage
        '
        ChartArea21.AxisX.LineColor = System.Drawing.Color.Gray
        ChartArea21.AxisX.MajorGrid.LineColor = System.Drawing.Color.Gainsboro
        ChartArea21.AxisX.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea21.AxisX.MajorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea21.AxisX.MinorGrid.LineColor = System.Drawing.Color.Gray
        ChartArea21.AxisX.MinorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea21.AxisX2.LineColor = System.Drawing.Color.Gray
        ChartArea21.AxisX2.MajorGrid.LineColor = System.Drawing.Color.Gainsboro
        ChartArea21.AxisX2.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea21.AxisX2.MajorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea21.AxisX2.MinorGrid.LineColor = System.Drawing.Color.Gray
        ChartArea21.AxisX2.MinorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea21.AxisY.LineColor = System.Drawing.Color.Gray
        ChartArea21.AxisY.MajorGrid.LineColor = System.Drawing.Color.Gainsboro
        ChartArea21.AxisY.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea21.AxisY.MajorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea21.AxisY.MinorGrid.LineColor = System.Drawing.Color.Gray
        ChartArea21.AxisY.MinorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea21.AxisY2.LineColor = System.Drawing.Color.Gray
        ChartArea21.AxisY2.MajorGrid.LineColor = System.Drawing.Color.Gainsboro
        ChartArea21.AxisY2.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea21.AxisY2.MajorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea21.AxisY2.MinorGrid.LineColor = System.Drawing.Color.Gray
        ChartArea21.AxisY2.MinorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea21.Name = "ChartArea1"
        Me.chartMessage.ChartAreas.Add(ChartArea21)
        Me.chartMessage.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chartMessage.Location = New System.Drawing.Point(561, 89)
        Me.chartMessage.Name = "chartMessage"
        Me.chartMessage.Palette = System.Windows.Forms.DataVisualization.Charting.ChartColorPalette.None
        Me.chartMessage.PaletteCustomColors = New System.Drawing.Color() {System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(113, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(113, Byte), Integer)), System.Drawing.Color.MediumSeaGreen, System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(180, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(180, Byte), Integer)), System.Drawing.Color.SteelBlue}
        Series29.ChartArea = "ChartArea1"
        Series29.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.StackedColumn
        Series29.Name = "Series1"
        Series30.ChartArea = "ChartArea1"
        Series30.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.StackedColumn
        Series30.Name = "Series2"
        Series31.ChartArea = "ChartArea1"
        Series31.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.StackedColumn
        Series31.Name = "Series3"
        Series32.ChartArea = "ChartArea1"
        Series32.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.StackedColumn
        Series32.Name = "Series4"
        Series33.ChartArea = "ChartArea1"
        Series33.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.StackedColumn
        Series33.Name = "Series5"
        Series34.ChartArea = "ChartArea1"
        Series34.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.StackedColumn
        Series34.Name = "Series6"
        Me.chartMessage.Series.Add(Series29)
        Me.chartMessage.Series.Add(Series30)
        Me.chartMessage.Series.Add(Series31)
        Me.chartMessage.Series.Add(Series32)
        Me.chartMessage.Series.Add(Series33)
        Me.chartMessage.Series.Add(Series34)
        Me.chartMessage.Size = New System.Drawing.Size(834, 522)
        Me.chartMessage.TabIndex = 2
        Me.chartMessage.Text = "차트"
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.Label29.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label29.Location = New System.Drawing.Point(560, 89)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(1, 522)
        Me.Label29.TabIndex = 38
        '
        'lvSmsMsgStatus
        '
        Me.lvSmsMsgStatus.AllowColumnReorder = True
        Me.lvSmsMsgStatus.AutoNoResult = False
        Me.lvSmsMsgStatus.AutoSort = True
        Me.lvSmsMsgStatus.AutoSortEndUpdate = True
        Me.lvSmsMsgStatus.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lvSmsMsgStatus.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader22, Me.ColumnHeader23, Me.ColumnHeader24, Me.ColumnHeader26, Me.ColumnHeader27, Me.ColumnHeader31, Me.ColumnHeader76, Me.ColumnHeader33})
        Me.lvSmsMsgStatus.Dock = System.Windows.Forms.DockStyle.Left
        Me.lvSmsMsgStatus.fnSetColumnSizeSaveTF = True
        Me.lvSmsMsgStatus.fnSetCopyTF = True
        Me.lvSmsMsgStatus.fnSetDelTF = True
        Me.lvSmsMsgStatus.fnUseFilterTF = False
        Me.lvSmsMsgStatus.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lvSmsMsgStatus.FullRowSelect = True
        Me.lvSmsMsgStatus.GridLines = True
        Me.lvSmsMsgStatus.HideSelection = False
        Me.lvSmsMsgStatus.Location = New System.Drawing.Point(1, 89)
        Me.lvSmsMsgStatus.Name = "lvSmsMsgStatus"
        Me.lvSmsMsgStatus.Size = New System.Drawing.Size(559, 522)
        Me.lvSmsMsgStatus.TabIndex = 30
        Me.lvSmsMsgStatus.UseCompatibleStateImageBehavior = False
        Me.lvSmsMsgStatus.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader22
        '
        Me.ColumnHeader22.Text = "일자"
        '
        'ColumnHeader23
        '
        Me.ColumnHeader23.Text = "SMS"
        Me.ColumnHeader23.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ColumnHeader24
        '
        Me.ColumnHeader24.Text = "LMS"
        Me.ColumnHeader24.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ColumnHeader26
        '
        Me.ColumnHeader26.Text = "MMS"
        Me.ColumnHeader26.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ColumnHeader27
        '
        Me.ColumnHeader27.Text = "알림톡"
        Me.ColumnHeader27.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ColumnHeader31
        '
        Me.ColumnHeader31.Text = "친구톡"
        Me.ColumnHeader31.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ColumnHeader76
        '
        Me.ColumnHeader76.Text = "이미지"
        Me.ColumnHeader76.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ColumnHeader33
        '
        Me.ColumnHeader33.Text = "합계"
        Me.ColumnHeader33.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader33.Width = 80
        '
        'Panel18
        '
        Me.Panel18.BackgroundImage = Global.RenriLia.My.Resources.Resources.tab_search
        Me.Panel18.Controls.Add(Me.cboMsgStatusSender)
        Me.Panel18.Controls.Add(Me.dtpMsgStatusDate)
        Me.Panel18.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel18.Location = New System.Drawing.Point(1, 49)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(1394, 40)
        Me.Panel18.TabIndex = 29
        '
        'cboMsgStatusSender
        '
        Me.cboMsgStatusSender.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cboMsgStatusSender.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboMsgStatusSender.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMsgStatusSender.fnSetDefaultTextColor = True
        Me.cboMsgStatusSender.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.cboMsgStatusSender.FormattingEnabled = True
        Me.cboMsgStatusSender.ItemHeight = 19
        Me.cboMsgStatusSender.Location = New System.Drawing.Point(312, 8)
        Me.cboMsgStatusSender.Name = "cboMsgStatusSender"
        Me.cboMsgStatusSender.Size = New System.Drawing.Size(128, 25)
        Me.cboMsgStatusSender.TabIndex = 31
        '
        'dtpMsgStatusDate
        '
        Me.dtpMsgStatusDate.BackColor = System.Drawing.Color.White
        Me.dtpMsgStatusDate.fnSetFastDateView = True
        Me.dtpMsgStatusDate.fnSetViewMode = RiverControl.rcDateTermSearch.ViewMode.YearMonthDay
        Me.dtpMsgStatusDate.Location = New System.Drawing.Point(8, 8)
        Me.dtpMsgStatusDate.Name = "dtpMsgStatusDate"
        Me.dtpMsgStatusDate.Size = New System.Drawing.Size(304, 25)
        Me.dtpMsgStatusDate.TabIndex = 30
        '
        'Panel19
        '
        Me.Panel19.BackColor = System.Drawing.Color.DarkGray
        Me.Panel19.BackgroundImage = Global.RenriLia.My.Resources.Resources.back_buttons
        Me.Panel19.Controls.Add(Me.Label30)
        Me.Panel19.Controls.Add(Me.btnMsgStatusExcel)
        Me.Panel19.Controls.Add(Me.btnMsgStatusRefresh)
        Me.Panel19.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel19.Location = New System.Drawing.Point(1, 1)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(1394, 48)
        Me.Panel19.TabIndex = 28
        '
        'Label30
        '
        Me.Label30.Image = Global.RenriLia.My.Resources.Resources.menu_div
        Me.Label30.Location = New System.Drawing.Point(48, 8)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(8, 32)
        Me.Label30.TabIndex = 9
        '
        'btnMsgStatusExcel
        '
        Me.btnMsgStatusExcel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnMsgStatusExcel.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.LastItem
        Me.btnMsgStatusExcel.fnHelpButton = False
        Me.btnMsgStatusExcel.fnRightPadding = 0
        Me.btnMsgStatusExcel.fnSoftButton = True
        Me.btnMsgStatusExcel.Location = New System.Drawing.Point(64, 8)
        Me.btnMsgStatusExcel.Name = "btnMsgStatusExcel"
        Me.btnMsgStatusExcel.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Sky
        Me.btnMsgStatusExcel.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMsgStatusExcel.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMsgStatusExcel.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMsgStatusExcel.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMsgStatusExcel.SetFocusMark = True
        Me.btnMsgStatusExcel.SetImageXGap = 0
        Me.btnMsgStatusExcel.SetImageYGap = 0
        Me.btnMsgStatusExcel.SetLeftRounding = True
        Me.btnMsgStatusExcel.SetOnOff = True
        Me.btnMsgStatusExcel.SetRightRounding = True
        Me.btnMsgStatusExcel.SetSubTextMode = False
        Me.btnMsgStatusExcel.SetXGap = 0
        Me.btnMsgStatusExcel.SetYGap = 0
        Me.btnMsgStatusExcel.Size = New System.Drawing.Size(72, 32)
        Me.btnMsgStatusExcel.TabIndex = 8
        Me.btnMsgStatusExcel.Text = "엑셀"
        Me.btnMsgStatusExcel.UseVisualStyleBackColor = False
        '
        'btnMsgStatusRefresh
        '
        Me.btnMsgStatusRefresh.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnMsgStatusRefresh.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Image
        Me.btnMsgStatusRefresh.fnHelpButton = False
        Me.btnMsgStatusRefresh.fnRightPadding = 0
        Me.btnMsgStatusRefresh.fnSoftButton = True
        Me.btnMsgStatusRefresh.Image = Global.RenriLia.My.Resources.Resources.arrow_refresh
        Me.btnMsgStatusRefresh.Location = New System.Drawing.Point(8, 8)
        Me.btnMsgStatusRefresh.Name = "btnMsgStatusRefresh"
        Me.btnMsgStatusRefresh.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Sky
        Me.btnMsgStatusRefresh.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMsgStatusRefresh.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMsgStatusRefresh.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMsgStatusRefresh.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMsgStatusRefresh.SetFocusMark = True
        Me.btnMsgStatusRefresh.SetImageXGap = 0
        Me.btnMsgStatusRefresh.SetImageYGap = 0
        Me.btnMsgStatusRefresh.SetLeftRounding = True
        Me.btnMsgStatusRefresh.SetOnOff = True
        Me.btnMsgStatusRefresh.SetRightRounding = True
        Me.btnMsgStatusRefresh.SetSubTextMode = False
        Me.btnMsgStatusRefresh.SetXGap = 0
        Me.btnMsgStatusRefresh.SetYGap = 0
        Me.btnMsgStatusRefresh.Size = New System.Drawing.Size(32, 32)
        Me.btnMsgStatusRefresh.TabIndex = 5
        Me.btnMsgStatusRefresh.Text = " "
        Me.btnMsgStatusRefresh.UseVisualStyleBackColor = False
        '
        'tabCallStatus
        '
        Me.tabCallStatus.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.tabCallStatus.Controls.Add(Me.RiverPanel7)
        Me.tabCallStatus.Location = New System.Drawing.Point(4, 34)
        Me.tabCallStatus.Margin = New System.Windows.Forms.Padding(0)
        Me.tabCallStatus.Name = "tabCallStatus"
        Me.tabCallStatus.Padding = New System.Windows.Forms.Padding(5, 7, 7, 6)
        Me.tabCallStatus.Size = New System.Drawing.Size(1408, 625)
        Me.tabCallStatus.TabIndex = 4
        Me.tabCallStatus.Text = "통화 통계"
        '
        'RiverPanel7
        '
        Me.RiverPanel7.Controls.Add(Me.chartCall)
        Me.RiverPanel7.Controls.Add(Me.Label17)
        Me.RiverPanel7.Controls.Add(Me.lvSmsCallStatus)
        Me.RiverPanel7.Controls.Add(Me.Panel9)
        Me.RiverPanel7.Controls.Add(Me.Panel10)
        Me.RiverPanel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RiverPanel7.fnSetDiameter = 0
        Me.RiverPanel7.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.RiverPanel7.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.RiverPanel7.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.RiverPanel7.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.RiverPanel7.Location = New System.Drawing.Point(5, 7)
        Me.RiverPanel7.Name = "RiverPanel7"
        Me.RiverPanel7.Padding = New System.Windows.Forms.Padding(1)
        Me.RiverPanel7.Size = New System.Drawing.Size(1396, 612)
        Me.RiverPanel7.TabIndex = 4
        '
        'chartCall
        '
        ChartArea22.AxisX.LineColor = System.Drawing.Color.Gray
        ChartArea22.AxisX.MajorGrid.LineColor = System.Drawing.Color.Gainsboro
        ChartArea22.AxisX.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea22.AxisX.MajorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea22.AxisX.MinorGrid.LineColor = System.Drawing.Color.Gray
        ChartArea22.AxisX.MinorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea22.AxisX2.LineColor = System.Drawing.Color.Gray
        ChartArea22.AxisX2.MajorGrid.LineColor = System.Drawing.Color.Gainsboro
        ChartArea22.AxisX2.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea22.AxisX2.MajorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea22.AxisX2.MinorGrid.LineColor = System.Drawing.Color.Gray
        ChartArea22.AxisX2.MinorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea22.AxisY.LineColor = System.Drawing.Color.Gray
        ChartArea22.AxisY.MajorGrid.LineColor = System.Drawing.Color.Gainsboro
        ChartArea22.AxisY.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea22.AxisY.MajorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea22.AxisY.MinorGrid.LineColor = System.Drawing.Color.Gray
        ChartArea22.AxisY.MinorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea22.AxisY2.LineColor = System.Drawing.Color.Gray
        ChartArea22.AxisY2.MajorGrid.LineColor = System.Drawing.Color.Gainsboro
        ChartArea22.AxisY2.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea22.AxisY2.MajorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea22.AxisY2.MinorGrid.LineColor = System.Drawing.Color.Gray
        ChartArea22.AxisY2.MinorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea22.Name = "ChartArea1"
        Me.chartCall.ChartAreas.Add(ChartArea22)
        Me.chartCall.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chartCall.Location = New System.Drawing.Point(498, 89)
        Me.chartCall.Name = "chartCall"
        Me.chartCall.Palette = System.Windows.Forms.DataVisualization.Charting.ChartColorPalette.None
        Me.chartCall.PaletteCustomColors = New System.Drawing.Color() {System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(113, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(180, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(122, Byte), Integer))}
        Series35.ChartArea = "ChartArea1"
        Series35.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.StackedColumn
        Series35.Legend = ""
        Series35.Name = "Series1"
        Series36.ChartArea = "ChartArea1"
        Series36.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.StackedColumn
        Series36.Name = "Series2"
        Series37.ChartArea = "ChartArea1"
        Series37.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.StackedColumn
        Series37.Name = "Series3"
        Me.chartCall.Series.Add(Series35)
        Me.chartCall.Series.Add(Series36)
        Me.chartCall.Series.Add(Series37)
        Me.chartCall.Size = New System.Drawing.Size(897, 522)
        Me.chartCall.TabIndex = 2
        Me.chartCall.Text = "차트"
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.Label17.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label17.Location = New System.Drawing.Point(497, 89)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(1, 522)
        Me.Label17.TabIndex = 38
        '
        'lvSmsCallStatus
        '
        Me.lvSmsCallStatus.AllowColumnReorder = True
        Me.lvSmsCallStatus.AutoNoResult = False
        Me.lvSmsCallStatus.AutoSort = True
        Me.lvSmsCallStatus.AutoSortEndUpdate = True
        Me.lvSmsCallStatus.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lvSmsCallStatus.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader36, Me.ColumnHeader37, Me.ColumnHeader38, Me.ColumnHeader39, Me.ColumnHeader40, Me.ColumnHeader41, Me.ColumnHeader42})
        Me.lvSmsCallStatus.Dock = System.Windows.Forms.DockStyle.Left
        Me.lvSmsCallStatus.fnSetColumnSizeSaveTF = True
        Me.lvSmsCallStatus.fnSetCopyTF = True
        Me.lvSmsCallStatus.fnSetDelTF = True
        Me.lvSmsCallStatus.fnUseFilterTF = False
        Me.lvSmsCallStatus.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lvSmsCallStatus.FullRowSelect = True
        Me.lvSmsCallStatus.GridLines = True
        Me.lvSmsCallStatus.HideSelection = False
        Me.lvSmsCallStatus.Location = New System.Drawing.Point(1, 89)
        Me.lvSmsCallStatus.Name = "lvSmsCallStatus"
        Me.lvSmsCallStatus.Size = New System.Drawing.Size(496, 522)
        Me.lvSmsCallStatus.TabIndex = 30
        Me.lvSmsCallStatus.UseCompatibleStateImageBehavior = False
        Me.lvSmsCallStatus.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader36
        '
        Me.ColumnHeader36.Text = "일자"
        '
        'ColumnHeader37
        '
        Me.ColumnHeader37.Text = "수신"
        Me.ColumnHeader37.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ColumnHeader38
        '
        Me.ColumnHeader38.Text = "발신"
        Me.ColumnHeader38.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ColumnHeader39
        '
        Me.ColumnHeader39.Text = "부재"
        Me.ColumnHeader39.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ColumnHeader40
        '
        Me.ColumnHeader40.Text = "전체"
        Me.ColumnHeader40.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ColumnHeader41
        '
        Me.ColumnHeader41.Text = "통화(분)"
        Me.ColumnHeader41.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader41.Width = 80
        '
        'ColumnHeader42
        '
        Me.ColumnHeader42.Text = "평균(분)"
        Me.ColumnHeader42.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader42.Width = 80
        '
        'Panel9
        '
        Me.Panel9.BackgroundImage = Global.RenriLia.My.Resources.Resources.tab_search
        Me.Panel9.Controls.Add(Me.dtpCallStatusDate)
        Me.Panel9.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel9.Location = New System.Drawing.Point(1, 49)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(1394, 40)
        Me.Panel9.TabIndex = 29
        '
        'dtpCallStatusDate
        '
        Me.dtpCallStatusDate.BackColor = System.Drawing.Color.White
        Me.dtpCallStatusDate.fnSetFastDateView = True
        Me.dtpCallStatusDate.fnSetViewMode = RiverControl.rcDateTermSearch.ViewMode.YearMonthDay
        Me.dtpCallStatusDate.Location = New System.Drawing.Point(8, 8)
        Me.dtpCallStatusDate.Name = "dtpCallStatusDate"
        Me.dtpCallStatusDate.Size = New System.Drawing.Size(304, 25)
        Me.dtpCallStatusDate.TabIndex = 30
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.DarkGray
        Me.Panel10.BackgroundImage = Global.RenriLia.My.Resources.Resources.back_buttons
        Me.Panel10.Controls.Add(Me.Label10)
        Me.Panel10.Controls.Add(Me.btnCallStatusExcel)
        Me.Panel10.Controls.Add(Me.btnCallStatusRefresh)
        Me.Panel10.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel10.Location = New System.Drawing.Point(1, 1)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(1394, 48)
        Me.Panel10.TabIndex = 28
        '
        'Label10
        '
        Me.Label10.Image = Global.RenriLia.My.Resources.Resources.menu_div
        Me.Label10.Location = New System.Drawing.Point(48, 8)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(8, 32)
        Me.Label10.TabIndex = 9
        '
        'btnCallStatusExcel
        '
        Me.btnCallStatusExcel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnCallStatusExcel.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.LastItem
        Me.btnCallStatusExcel.fnHelpButton = False
        Me.btnCallStatusExcel.fnRightPadding = 0
        Me.btnCallStatusExcel.fnSoftButton = True
        Me.btnCallStatusExcel.Location = New System.Drawing.Point(64, 8)
        Me.btnCallStatusExcel.Name = "btnCallStatusExcel"
        Me.btnCallStatusExcel.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Sky
        Me.btnCallStatusExcel.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnCallStatusExcel.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnCallStatusExcel.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnCallStatusExcel.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnCallStatusExcel.SetFocusMark = True
        Me.btnCallStatusExcel.SetImageXGap = 0
        Me.btnCallStatusExcel.SetImageYGap = 0
        Me.btnCallStatusExcel.SetLeftRounding = True
        Me.btnCallStatusExcel.SetOnOff = True
        Me.btnCallStatusExcel.SetRightRounding = True
        Me.btnCallStatusExcel.SetSubTextMode = False
        Me.btnCallStatusExcel.SetXGap = 0
        Me.btnCallStatusExcel.SetYGap = 0
        Me.btnCallStatusExcel.Size = New System.Drawing.Size(72, 32)
        Me.btnCallStatusExcel.TabIndex = 8
        Me.btnCallStatusExcel.Text = "엑셀"
        Me.btnCallStatusExcel.UseVisualStyleBackColor = False
        '
        'btnCallStatusRefresh
        '
        Me.btnCallStatusRefresh.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnCallStatusRefresh.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Image
        Me.btnCallStatusRefresh.fnHelpButton = False
        Me.btnCallStatusRefresh.fnRightPadding = 0
        Me.btnCallStatusRefresh.fnSoftButton = True
        Me.btnCallStatusRefresh.Image = Global.RenriLia.My.Resources.Resources.arrow_refresh
        Me.btnCallStatusRefresh.Location = New System.Drawing.Point(8, 8)
        Me.btnCallStatusRefresh.Name = "btnCallStatusRefresh"
        Me.btnCallStatusRefresh.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Sky
        Me.btnCallStatusRefresh.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnCallStatusRefresh.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnCallStatusRefresh.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnCallStatusRefresh.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnCallStatusRefresh.SetFocusMark = True
        Me.btnCallStatusRefresh.SetImageXGap = 0
        Me.btnCallStatusRefresh.SetImageYGap = 0
        Me.btnCallStatusRefresh.SetLeftRounding = True
        Me.btnCallStatusRefresh.SetOnOff = True
        Me.btnCallStatusRefresh.SetRightRounding = True
        Me.btnCallStatusRefresh.SetSubTextMode = False
        Me.btnCallStatusRefresh.SetXGap = 0
        Me.btnCallStatusRefresh.SetYGap = 0
        Me.btnCallStatusRefresh.Size = New System.Drawing.Size(32, 32)
        Me.btnCallStatusRefresh.TabIndex = 5
        Me.btnCallStatusRefresh.Text = " "
        Me.btnCallStatusRefresh.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.Image = CType(resources.GetObject("Label1.Image"), System.Drawing.Image)
        Me.Label1.Location = New System.Drawing.Point(800, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(8, 32)
        Me.Label1.TabIndex = 1
        '
        'Label14
        '
        Me.Label14.Image = CType(resources.GetObject("Label14.Image"), System.Drawing.Image)
        Me.Label14.Location = New System.Drawing.Point(312, 8)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(8, 32)
        Me.Label14.TabIndex = 1
        '
        'ucSms
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "ucSms"
        Me.Size = New System.Drawing.Size(1412, 660)
        Me.Controls.SetChildIndex(Me.TabControl1, 0)
        Me.Controls.SetChildIndex(Me.pnlProgress, 0)
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabSmsList.ResumeLayout(False)
        Me.RiverPanel2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.tabSmsSend.ResumeLayout(False)
        Me.RiverPanel1.ResumeLayout(False)
        Me.Panel15.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.tabCoupon.ResumeLayout(False)
        Me.RiverPanel4.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.tabTalk.ResumeLayout(False)
        Me.RiverPanel10.ResumeLayout(False)
        Me.Panel13.ResumeLayout(False)
        Me.Panel13.PerformLayout()
        Me.Panel14.ResumeLayout(False)
        Me.tabCallList.ResumeLayout(False)
        Me.RiverPanel6.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.tabRecordList.ResumeLayout(False)
        Me.RiverPanel13.ResumeLayout(False)
        Me.Panel22.ResumeLayout(False)
        Me.Panel22.PerformLayout()
        Me.Panel23.ResumeLayout(False)
        Me.tabGiftList.ResumeLayout(False)
        Me.tabFaxList.ResumeLayout(False)
        Me.RiverPanel9.ResumeLayout(False)
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        Me.Panel12.ResumeLayout(False)
        Me.tabEmailList.ResumeLayout(False)
        Me.RiverPanel12.ResumeLayout(False)
        Me.Panel20.ResumeLayout(False)
        Me.Panel20.PerformLayout()
        Me.Panel21.ResumeLayout(False)
        Me.tab080Deny.ResumeLayout(False)
        Me.RiverPanel3.ResumeLayout(False)
        Me.Panel16.ResumeLayout(False)
        Me.Panel16.PerformLayout()
        Me.Panel17.ResumeLayout(False)
        Me.tabMsgStatus.ResumeLayout(False)
        Me.RiverPanel8.ResumeLayout(False)
        CType(Me.chartMessage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel18.ResumeLayout(False)
        Me.Panel19.ResumeLayout(False)
        Me.tabCallStatus.ResumeLayout(False)
        Me.RiverPanel7.ResumeLayout(False)
        CType(Me.chartCall, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel9.ResumeLayout(False)
        Me.Panel10.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
