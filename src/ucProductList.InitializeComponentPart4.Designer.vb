Partial Class ucProductList
    Inherits uc00UserControl

    '참고: 다음 프로시저는 Windows Form 디자이너에 필요합니다.
    '수정하려면 Windows Form 디자이너를 사용하십시오.  
    '코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucProductList))
        Me.btnStockProductDetail.TabIndex = 17
        Me.btnStockProductDetail.Text = "품목정보"
        Me.btnStockProductDetail.UseVisualStyleBackColor = False
        Me.btnStockAgentDetail.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnStockAgentDetail.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.BS2
        Me.btnStockAgentDetail.fnHelpButton = False
        Me.btnStockAgentDetail.fnRightPadding = 0
        Me.btnStockAgentDetail.fnSoftButton = True
        Me.btnStockAgentDetail.Image = My.Resources.Resources.application_double
        Me.btnStockAgentDetail.Location = New System.Drawing.Point(48, 8)
        Me.btnStockAgentDetail.Name = "btnStockAgentDetail"
        Me.btnStockAgentDetail.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Default_Button
        Me.btnStockAgentDetail.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnStockAgentDetail.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnStockAgentDetail.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnStockAgentDetail.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnStockAgentDetail.SetFocusMark = True
        Me.btnStockAgentDetail.SetImageXGap = 0
        Me.btnStockAgentDetail.SetImageYGap = 0
        Me.btnStockAgentDetail.SetLeftRounding = True
        Me.btnStockAgentDetail.SetOnOff = True
        Me.btnStockAgentDetail.SetRightRounding = True
        Me.btnStockAgentDetail.SetSubTextMode = False
        Me.btnStockAgentDetail.SetXGap = 0
        Me.btnStockAgentDetail.SetYGap = 0
        Me.btnStockAgentDetail.Size = New System.Drawing.Size(104, 32)
        Me.btnStockAgentDetail.TabIndex = 16
        Me.btnStockAgentDetail.Text = "거래처정보"
        Me.btnStockAgentDetail.UseVisualStyleBackColor = False
        Me.btnTranPrint.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnTranPrint.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.BS3
        Me.btnTranPrint.fnHelpButton = False
        Me.btnTranPrint.fnRightPadding = 0
        Me.btnTranPrint.fnSoftButton = True
        Me.btnTranPrint.Location = New System.Drawing.Point(840, 8)
        Me.btnTranPrint.Name = "btnTranPrint"
        Me.btnTranPrint.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Default_Button
        Me.btnTranPrint.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnTranPrint.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnTranPrint.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnTranPrint.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnTranPrint.SetFocusMark = True
        Me.btnTranPrint.SetImageXGap = 0
        Me.btnTranPrint.SetImageYGap = 0
        Me.btnTranPrint.SetLeftRounding = True
        Me.btnTranPrint.SetOnOff = True
        Me.btnTranPrint.SetRightRounding = True
        Me.btnTranPrint.SetSubTextMode = False
        Me.btnTranPrint.SetXGap = 0
        Me.btnTranPrint.SetYGap = 0
        Me.btnTranPrint.Size = New System.Drawing.Size(88, 32)
        Me.btnTranPrint.TabIndex = 15
        Me.btnTranPrint.Text = "명세서 출력"
        Me.btnTranPrint.UseVisualStyleBackColor = False
        Me.btnStockTaxPub.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnStockTaxPub.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.BS1
        Me.btnStockTaxPub.fnHelpButton = False
        Me.btnStockTaxPub.fnRightPadding = 0
        Me.btnStockTaxPub.fnSoftButton = True
        Me.btnStockTaxPub.Location = New System.Drawing.Point(648, 8)
        Me.btnStockTaxPub.Name = "btnStockTaxPub"
        Me.btnStockTaxPub.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Default_Button
        Me.btnStockTaxPub.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnStockTaxPub.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnStockTaxPub.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnStockTaxPub.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnStockTaxPub.SetFocusMark = True
        Me.btnStockTaxPub.SetImageXGap = 0
        Me.btnStockTaxPub.SetImageYGap = 0
        Me.btnStockTaxPub.SetLeftRounding = True
        Me.btnStockTaxPub.SetOnOff = True
        Me.btnStockTaxPub.SetRightRounding = True
        Me.btnStockTaxPub.SetSubTextMode = False
        Me.btnStockTaxPub.SetXGap = 0
        Me.btnStockTaxPub.SetYGap = 0
        Me.btnStockTaxPub.Size = New System.Drawing.Size(88, 32)
        Me.btnStockTaxPub.TabIndex = 14
        Me.btnStockTaxPub.Text = "발행 완료"
        Me.btnStockTaxPub.UseVisualStyleBackColor = False
        Me.btnStockTaxExcel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnStockTaxExcel.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.BS1
        Me.btnStockTaxExcel.fnHelpButton = False
        Me.btnStockTaxExcel.fnRightPadding = 0
        Me.btnStockTaxExcel.fnSoftButton = True
        Me.btnStockTaxExcel.Location = New System.Drawing.Point(536, 8)
        Me.btnStockTaxExcel.Name = "btnStockTaxExcel"
        Me.btnStockTaxExcel.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Default_Button
        Me.btnStockTaxExcel.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnStockTaxExcel.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnStockTaxExcel.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnStockTaxExcel.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnStockTaxExcel.SetFocusMark = True
        Me.btnStockTaxExcel.SetImageXGap = 0
        Me.btnStockTaxExcel.SetImageYGap = 0
        Me.btnStockTaxExcel.SetLeftRounding = True
        Me.btnStockTaxExcel.SetOnOff = True
        Me.btnStockTaxExcel.SetRightRounding = True
        Me.btnStockTaxExcel.SetSubTextMode = False
        Me.btnStockTaxExcel.SetXGap = 0
        Me.btnStockTaxExcel.SetYGap = 0
        Me.btnStockTaxExcel.Size = New System.Drawing.Size(104, 32)
        Me.btnStockTaxExcel.TabIndex = 8
        Me.btnStockTaxExcel.Text = "홈택스용 엑셀"
        Me.btnStockTaxExcel.UseVisualStyleBackColor = False
        Me.Label6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label6.Image = CType(resources.GetObject("Label6.Image"), System.Drawing.Image)
        Me.Label6.Location = New System.Drawing.Point(264, 8)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(8, 32)
        Me.Label6.TabIndex = 2
        Me.btnStockPrint.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnStockPrint.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.BS3
        Me.btnStockPrint.fnHelpButton = False
        Me.btnStockPrint.fnRightPadding = 0
        Me.btnStockPrint.fnSoftButton = True
        Me.btnStockPrint.Location = New System.Drawing.Point(936, 8)
        Me.btnStockPrint.Name = "btnStockPrint"
        Me.btnStockPrint.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Default_Button
        Me.btnStockPrint.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnStockPrint.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnStockPrint.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnStockPrint.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnStockPrint.SetFocusMark = True
        Me.btnStockPrint.SetImageXGap = 0
        Me.btnStockPrint.SetImageYGap = 0
        Me.btnStockPrint.SetLeftRounding = True
        Me.btnStockPrint.SetOnOff = True
        Me.btnStockPrint.SetRightRounding = True
        Me.btnStockPrint.SetSubTextMode = False
        Me.btnStockPrint.SetXGap = 0
        Me.btnStockPrint.SetYGap = 0
        Me.btnStockPrint.Size = New System.Drawing.Size(72, 32)
        Me.btnStockPrint.TabIndex = 13
        Me.btnStockPrint.Text = "출력"
        Me.btnStockPrint.UseVisualStyleBackColor = False
        Me.btnStockRemove.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnStockRemove.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.BS0
        Me.btnStockRemove.fnHelpButton = False
        Me.btnStockRemove.fnRightPadding = 0
        Me.btnStockRemove.fnSoftButton = True
        Me.btnStockRemove.Location = New System.Drawing.Point(360, 8)
        Me.btnStockRemove.Name = "btnStockRemove"
        Me.btnStockRemove.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Default_Button
        Me.btnStockRemove.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnStockRemove.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnStockRemove.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnStockRemove.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnStockRemove.SetFocusMark = True
        Me.btnStockRemove.SetImageXGap = 0
        Me.btnStockRemove.SetImageYGap = 0
        Me.btnStockRemove.SetLeftRounding = True
        Me.btnStockRemove.SetOnOff = True
        Me.btnStockRemove.SetRightRounding = True
        Me.btnStockRemove.SetSubTextMode = False
        Me.btnStockRemove.SetXGap = 0
        Me.btnStockRemove.SetYGap = 0
        Me.btnStockRemove.Size = New System.Drawing.Size(72, 32)
        Me.btnStockRemove.TabIndex = 5
        Me.btnStockRemove.Text = "삭제"
        Me.btnStockRemove.UseVisualStyleBackColor = False
        Me.btnStockModify.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnStockModify.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.BS0
        Me.btnStockModify.fnHelpButton = False
        Me.btnStockModify.fnRightPadding = 0
        Me.btnStockModify.fnSoftButton = True
        Me.btnStockModify.Location = New System.Drawing.Point(280, 8)
        Me.btnStockModify.Name = "btnStockModify"
        Me.btnStockModify.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Default_Button
        Me.btnStockModify.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnStockModify.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnStockModify.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnStockModify.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnStockModify.SetFocusMark = True
        Me.btnStockModify.SetImageXGap = 0
        Me.btnStockModify.SetImageYGap = 0
        Me.btnStockModify.SetLeftRounding = True
        Me.btnStockModify.SetOnOff = True
        Me.btnStockModify.SetRightRounding = True
        Me.btnStockModify.SetSubTextMode = False
        Me.btnStockModify.SetXGap = 0
        Me.btnStockModify.SetYGap = 0
        Me.btnStockModify.Size = New System.Drawing.Size(72, 32)
        Me.btnStockModify.TabIndex = 4
        Me.btnStockModify.Text = "수정"
        Me.btnStockModify.UseVisualStyleBackColor = False
        Me.Label7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label7.Image = CType(resources.GetObject("Label7.Image"), System.Drawing.Image)
        Me.Label7.Location = New System.Drawing.Point(520, 8)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(8, 32)
        Me.Label7.TabIndex = 7
        Me.btnStockExcel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnStockExcel.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.BS3
        Me.btnStockExcel.fnHelpButton = False
        Me.btnStockExcel.fnRightPadding = 0
        Me.btnStockExcel.fnSoftButton = True
        Me.btnStockExcel.Location = New System.Drawing.Point(760, 8)
        Me.btnStockExcel.Name = "btnStockExcel"
        Me.btnStockExcel.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Default_Button
        Me.btnStockExcel.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnStockExcel.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnStockExcel.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnStockExcel.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnStockExcel.SetFocusMark = True
        Me.btnStockExcel.SetImageXGap = 0
        Me.btnStockExcel.SetImageYGap = 0
        Me.btnStockExcel.SetLeftRounding = True
        Me.btnStockExcel.SetOnOff = True
        Me.btnStockExcel.SetRightRounding = True
        Me.btnStockExcel.SetSubTextMode = False
        Me.btnStockExcel.SetXGap = 0
        Me.btnStockExcel.SetYGap = 0
        Me.btnStockExcel.Size = New System.Drawing.Size(72, 32)
        Me.btnStockExcel.TabIndex = 12
        Me.btnStockExcel.Text = "엑셀"
        Me.btnStockExcel.UseVisualStyleBackColor = False
        Me.Label8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label8.Image = CType(resources.GetObject("Label8.Image"), System.Drawing.Image)
        Me.Label8.Location = New System.Drawing.Point(744, 8)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(8, 32)
        Me.Label8.TabIndex = 11
        Me.btnStockRefresh.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnStockRefresh.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.BS2
        Me.btnStockRefresh.fnHelpButton = False
        Me.btnStockRefresh.fnRightPadding = 0
        Me.btnStockRefresh.fnSoftButton = True
        Me.btnStockRefresh.Image = My.Resources.Resources.arrow_refresh
        Me.btnStockRefresh.Location = New System.Drawing.Point(8, 8)
        Me.btnStockRefresh.Name = "btnStockRefresh"
        Me.btnStockRefresh.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Default_Button
        Me.btnStockRefresh.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnStockRefresh.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnStockRefresh.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnStockRefresh.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnStockRefresh.SetFocusMark = True
        Me.btnStockRefresh.SetImageXGap = 0
        Me.btnStockRefresh.SetImageYGap = 0
        Me.btnStockRefresh.SetLeftRounding = True
        Me.btnStockRefresh.SetOnOff = True
        Me.btnStockRefresh.SetRightRounding = True
        Me.btnStockRefresh.SetSubTextMode = False
        Me.btnStockRefresh.SetXGap = 0
        Me.btnStockRefresh.SetYGap = 0
        Me.btnStockRefresh.Size = New System.Drawing.Size(32, 32)
        Me.btnStockRefresh.TabIndex = 0
        Me.btnStockRefresh.Text = " "
        Me.btnStockRefresh.UseVisualStyleBackColor = False
        Me.tabProductModifyAll.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.tabProductModifyAll.Controls.Add(Me.RiverPanel5)
        Me.tabProductModifyAll.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.tabProductModifyAll.Location = New System.Drawing.Point(4, 34)
        Me.tabProductModifyAll.Margin = New System.Windows.Forms.Padding(0)
        Me.tabProductModifyAll.Name = "tabProductModifyAll"
        Me.tabProductModifyAll.Padding = New System.Windows.Forms.Padding(5, 7, 7, 6)
        Me.tabProductModifyAll.Size = New System.Drawing.Size(1399, 565)
        Me.tabProductModifyAll.TabIndex = 6
        Me.tabProductModifyAll.Text = "상품 일괄 수정"
        Me.RiverPanel5.Controls.Add(Me.lvModifyAll)
        Me.RiverPanel5.Controls.Add(Me.stModifyAll)
        Me.RiverPanel5.Controls.Add(Me.Panel10)
        Me.RiverPanel5.Controls.Add(Me.Panel11)
        Me.RiverPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RiverPanel5.fnSetDiameter = 0
        Me.RiverPanel5.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.RiverPanel5.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.RiverPanel5.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.RiverPanel5.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.RiverPanel5.Location = New System.Drawing.Point(5, 7)
        Me.RiverPanel5.Name = "RiverPanel5"
        Me.RiverPanel5.Padding = New System.Windows.Forms.Padding(1)
        Me.RiverPanel5.Size = New System.Drawing.Size(1387, 552)
        Me.RiverPanel5.TabIndex = 1
        Me.lvModifyAll.AllowColumnReorder = True
        Me.lvModifyAll.AutoNoResult = False
        Me.lvModifyAll.AutoSort = True
        Me.lvModifyAll.AutoSortEndUpdate = True
        Me.lvModifyAll.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lvModifyAll.CheckBoxes = True
        Me.lvModifyAll.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader63, Me.ColumnHeader52, Me.ColumnHeader53, Me.ColumnHeader54, Me.ColumnHeader55, Me.ColumnHeader56, Me.ColumnHeader57, Me.ColumnHeader58, Me.ColumnHeader59, Me.ColumnHeader60, Me.ColumnHeader61, Me.ColumnHeader62, Me.ColumnHeader130})
        Me.lvModifyAll.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lvModifyAll.fnSetColumnSizeSaveTF = True
        Me.lvModifyAll.fnSetCopyTF = True
        Me.lvModifyAll.fnSetDelTF = True
        Me.lvModifyAll.fnUseFilterTF = False
        Me.lvModifyAll.FullRowSelect = True
        Me.lvModifyAll.GridLines = True
        Me.lvModifyAll.HideSelection = False
        Me.lvModifyAll.Location = New System.Drawing.Point(1, 89)
        Me.lvModifyAll.Name = "lvModifyAll"
        Me.lvModifyAll.Size = New System.Drawing.Size(1385, 439)
        Me.lvModifyAll.TabIndex = 2
        Me.lvModifyAll.UseCompatibleStateImageBehavior = False
        Me.lvModifyAll.View = System.Windows.Forms.View.Details
        Me.ColumnHeader63.Text = "상품그룹"
        Me.ColumnHeader63.Width = 150
        Me.ColumnHeader52.Text = "매입처"
        Me.ColumnHeader52.Width = 150
        Me.ColumnHeader53.Text = "상품코드"
        Me.ColumnHeader53.Width = 80
        Me.ColumnHeader54.Text = "상품명"
        Me.ColumnHeader54.Width = 150
        Me.ColumnHeader55.Text = "규격"
        Me.ColumnHeader55.Width = 80
        Me.ColumnHeader56.Text = "단위"
        Me.ColumnHeader56.Width = 80
        Me.ColumnHeader57.Text = "브랜드"
        Me.ColumnHeader57.Width = 80
        Me.ColumnHeader58.Text = "현재고"
        Me.ColumnHeader58.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader58.Width = 80
        Me.ColumnHeader59.Text = "안정재고"
        Me.ColumnHeader59.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader59.Width = 80
        Me.ColumnHeader60.Text = "매입가"
        Me.ColumnHeader60.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader60.Width = 80
        Me.ColumnHeader61.Text = "판매가"
        Me.ColumnHeader61.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader61.Width = 80
        Me.ColumnHeader62.Text = "과세"
        Me.ColumnHeader62.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader130.Text = "재고 자동"
        Me.ColumnHeader130.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.stModifyAll.BackColor = System.Drawing.Color.Transparent
        Me.stModifyAll.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.stModifyAll.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.stModifyAll.Location = New System.Drawing.Point(1, 528)
        Me.stModifyAll.Name = "stModifyAll"
        Me.stModifyAll.Size = New System.Drawing.Size(1385, 23)
        Me.stModifyAll.TabIndex = 3
        Me.Panel10.BackgroundImage = My.Resources.Resources.tab_search
        Me.Panel10.Controls.Add(Me.cboModifyAllStd)
        Me.Panel10.Controls.Add(Me.cboModifyAllBrand)
        Me.Panel10.Controls.Add(Me.cboModifyAllProductGroup)
        Me.Panel10.Controls.Add(Me.btnModifyAllKeyword)
        Me.Panel10.Controls.Add(Me.txtModifyAllKeyword)
        Me.Panel10.Controls.Add(Me.cboModifyAllAgent)
        Me.Panel10.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel10.Location = New System.Drawing.Point(1, 49)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(1385, 40)
        Me.Panel10.TabIndex = 1
        Me.cboModifyAllStd.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboModifyAllStd.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboModifyAllStd.fnSetDefaultTextColor = True
        Me.cboModifyAllStd.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboModifyAllStd.ItemHeight = 19
        Me.cboModifyAllStd.Location = New System.Drawing.Point(264, 8)
        Me.cboModifyAllStd.Name = "cboModifyAllStd"
        Me.cboModifyAllStd.Size = New System.Drawing.Size(120, 25)
        Me.cboModifyAllStd.TabIndex = 2
        Me.cboModifyAllBrand.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboModifyAllBrand.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboModifyAllBrand.fnSetDefaultTextColor = True
        Me.cboModifyAllBrand.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboModifyAllBrand.ItemHeight = 19
        Me.cboModifyAllBrand.Location = New System.Drawing.Point(392, 8)
        Me.cboModifyAllBrand.Name = "cboModifyAllBrand"
        Me.cboModifyAllBrand.Size = New System.Drawing.Size(120, 25)
        Me.cboModifyAllBrand.TabIndex = 3
        Me.cboModifyAllProductGroup.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboModifyAllProductGroup.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboModifyAllProductGroup.fnSetDefaultTextColor = True
        Me.cboModifyAllProductGroup.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboModifyAllProductGroup.ItemHeight = 19
        Me.cboModifyAllProductGroup.Location = New System.Drawing.Point(8, 8)
        Me.cboModifyAllProductGroup.Name = "cboModifyAllProductGroup"
        Me.cboModifyAllProductGroup.Size = New System.Drawing.Size(120, 25)
        Me.cboModifyAllProductGroup.TabIndex = 0
        Me.btnModifyAllKeyword.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnModifyAllKeyword.ForeColor = System.Drawing.Color.Black
        Me.btnModifyAllKeyword.Image = My.Resources.Resources.magnifier
        Me.btnModifyAllKeyword.Location = New System.Drawing.Point(648, 8)
        Me.btnModifyAllKeyword.Name = "btnModifyAllKeyword"
        Me.btnModifyAllKeyword.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Default_Search
        Me.btnModifyAllKeyword.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnModifyAllKeyword.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnModifyAllKeyword.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnModifyAllKeyword.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnModifyAllKeyword.SetFocusMark = True
        Me.btnModifyAllKeyword.SetImageXGap = 0
        Me.btnModifyAllKeyword.SetImageYGap = 0
        Me.btnModifyAllKeyword.SetLeftRounding = True
        Me.btnModifyAllKeyword.SetOnOff = True
        Me.btnModifyAllKeyword.SetRightRounding = True
        Me.btnModifyAllKeyword.SetSubTextMode = False
        Me.btnModifyAllKeyword.SetXGap = 0
        Me.btnModifyAllKeyword.SetYGap = 0
        Me.btnModifyAllKeyword.Size = New System.Drawing.Size(64, 25)
        Me.btnModifyAllKeyword.TabIndex = 5
        Me.btnModifyAllKeyword.Text = "찾기"
        Me.btnModifyAllKeyword.UseVisualStyleBackColor = False
        Me.txtModifyAllKeyword.BackColor = System.Drawing.Color.White
        Me.txtModifyAllKeyword.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtModifyAllKeyword.ForeColor = System.Drawing.Color.Black
        Me.txtModifyAllKeyword.Location = New System.Drawing.Point(520, 8)
        Me.txtModifyAllKeyword.MaxLength = 40
        Me.txtModifyAllKeyword.Name = "txtModifyAllKeyword"
        Me.txtModifyAllKeyword.SetBackColor = System.Drawing.Color.White
        Me.txtModifyAllKeyword.SetBackColorChange = True
        Me.txtModifyAllKeyword.SetEnterToTabTF = False
        Me.txtModifyAllKeyword.SetForeColor = System.Drawing.Color.Black
        Me.txtModifyAllKeyword.SetInputAutoComma = False
        Me.txtModifyAllKeyword.SetInputDecimalPoint = False
        Me.txtModifyAllKeyword.SetInputMinus = False
        Me.txtModifyAllKeyword.SetInputNumber = False
        Me.txtModifyAllKeyword.SetInputPlus = False
        Me.txtModifyAllKeyword.Size = New System.Drawing.Size(120, 25)
        Me.txtModifyAllKeyword.TabIndex = 4
        Me.txtModifyAllKeyword.TextDefault = "검색어"
        Me.cboModifyAllAgent.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboModifyAllAgent.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboModifyAllAgent.fnSetDefaultTextColor = True
        Me.cboModifyAllAgent.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboModifyAllAgent.ItemHeight = 19
        Me.cboModifyAllAgent.Location = New System.Drawing.Point(136, 8)
        Me.cboModifyAllAgent.Name = "cboModifyAllAgent"
        Me.cboModifyAllAgent.Size = New System.Drawing.Size(120, 25)
        Me.cboModifyAllAgent.TabIndex = 1
        Me.Panel11.BackColor = System.Drawing.Color.DarkGray
        Me.Panel11.BackgroundImage = My.Resources.Resources.back_buttons
        Me.Panel11.Controls.Add(Me.btnModifyAllProductModify)
        Me.Panel11.Controls.Add(Me.btnModifyAllRemove)
        Me.Panel11.Controls.Add(Me.btnModifyAllModify)
        Me.Panel11.Controls.Add(Me.Label9)
        Me.Panel11.Controls.Add(Me.Label10)
        Me.Panel11.Controls.Add(Me.btnModifyAllProductDetail)
        Me.Panel11.Controls.Add(Me.btnModifyAllRefresh)
        Me.Panel11.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel11.Location = New System.Drawing.Point(1, 1)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(1385, 48)
        Me.Panel11.TabIndex = 0
        Me.btnModifyAllProductModify.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnModifyAllProductModify.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.BS0
        Me.btnModifyAllProductModify.fnHelpButton = False
        Me.btnModifyAllProductModify.fnRightPadding = 0
        Me.btnModifyAllProductModify.fnSoftButton = True
        Me.btnModifyAllProductModify.Location = New System.Drawing.Point(168, 8)
        Me.btnModifyAllProductModify.Name = "btnModifyAllProductModify"
        Me.btnModifyAllProductModify.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Default_Button
        Me.btnModifyAllProductModify.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnModifyAllProductModify.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnModifyAllProductModify.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnModifyAllProductModify.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnModifyAllProductModify.SetFocusMark = True
        Me.btnModifyAllProductModify.SetImageXGap = 0
        Me.btnModifyAllProductModify.SetImageYGap = 0
        Me.btnModifyAllProductModify.SetLeftRounding = True
        Me.btnModifyAllProductModify.SetOnOff = True
        Me.btnModifyAllProductModify.SetRightRounding = True
        Me.btnModifyAllProductModify.SetSubTextMode = False
        Me.btnModifyAllProductModify.SetXGap = 0
        Me.btnModifyAllProductModify.SetYGap = 0
        Me.btnModifyAllProductModify.Size = New System.Drawing.Size(112, 32)
        Me.btnModifyAllProductModify.TabIndex = 3
        Me.btnModifyAllProductModify.Text = "품목 정보 수정"
        Me.btnModifyAllProductModify.UseVisualStyleBackColor = False
        Me.btnModifyAllRemove.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnModifyAllRemove.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.BS1
        Me.btnModifyAllRemove.fnHelpButton = False
        Me.btnModifyAllRemove.fnRightPadding = 0
        Me.btnModifyAllRemove.fnSoftButton = True
        Me.btnModifyAllRemove.Location = New System.Drawing.Point(392, 8)
        Me.btnModifyAllRemove.Name = "btnModifyAllRemove"
        Me.btnModifyAllRemove.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Default_Button
        Me.btnModifyAllRemove.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnModifyAllRemove.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnModifyAllRemove.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnModifyAllRemove.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnModifyAllRemove.SetFocusMark = True
        Me.btnModifyAllRemove.SetImageXGap = 0
        Me.btnModifyAllRemove.SetImageYGap = 0
        Me.btnModifyAllRemove.SetLeftRounding = True
        Me.btnModifyAllRemove.SetOnOff = True
        Me.btnModifyAllRemove.SetRightRounding = True
        Me.btnModifyAllRemove.SetSubTextMode = False
        Me.btnModifyAllRemove.SetXGap = 0
        Me.btnModifyAllRemove.SetYGap = 0
        Me.btnModifyAllRemove.Size = New System.Drawing.Size(80, 32)
        Me.btnModifyAllRemove.TabIndex = 9
        Me.btnModifyAllRemove.Text = "일괄 삭제"
        Me.btnModifyAllRemove.UseVisualStyleBackColor = False
        Me.btnModifyAllModify.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnModifyAllModify.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.BS1
        Me.btnModifyAllModify.fnHelpButton = False
        Me.btnModifyAllModify.fnRightPadding = 0
        Me.btnModifyAllModify.fnSoftButton = True
        Me.btnModifyAllModify.Location = New System.Drawing.Point(304, 8)
        Me.btnModifyAllModify.Name = "btnModifyAllModify"
        Me.btnModifyAllModify.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Default_Button
        Me.btnModifyAllModify.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnModifyAllModify.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnModifyAllModify.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnModifyAllModify.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnModifyAllModify.SetFocusMark = True
        Me.btnModifyAllModify.SetImageXGap = 0
        Me.btnModifyAllModify.SetImageYGap = 0
        Me.btnModifyAllModify.SetLeftRounding = True
        Me.btnModifyAllModify.SetOnOff = True
        Me.btnModifyAllModify.SetRightRounding = True
        Me.btnModifyAllModify.SetSubTextMode = False
        Me.btnModifyAllModify.SetXGap = 0
        Me.btnModifyAllModify.SetYGap = 0
        Me.btnModifyAllModify.Size = New System.Drawing.Size(80, 32)
        Me.btnModifyAllModify.TabIndex = 8
        Me.btnModifyAllModify.Text = "일괄 수정"
        Me.btnModifyAllModify.UseVisualStyleBackColor = False
        Me.Label9.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label9.Image = CType(resources.GetObject("Label9.Image"), System.Drawing.Image)
        Me.Label9.Location = New System.Drawing.Point(152, 8)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(8, 32)
        Me.Label9.TabIndex = 2
        Me.Label10.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label10.Image = CType(resources.GetObject("Label10.Image"), System.Drawing.Image)
        Me.Label10.Location = New System.Drawing.Point(288, 8)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(8, 32)
        Me.Label10.TabIndex = 7
        Me.btnModifyAllProductDetail.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnModifyAllProductDetail.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.BS2
        Me.btnModifyAllProductDetail.fnHelpButton = False
        Me.btnModifyAllProductDetail.fnRightPadding = 0
        Me.btnModifyAllProductDetail.fnSoftButton = True
        Me.btnModifyAllProductDetail.Image = My.Resources.Resources.application_double
        Me.btnModifyAllProductDetail.Location = New System.Drawing.Point(48, 8)
        Me.btnModifyAllProductDetail.Name = "btnModifyAllProductDetail"
        Me.btnModifyAllProductDetail.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Default_Button
        Me.btnModifyAllProductDetail.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnModifyAllProductDetail.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnModifyAllProductDetail.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnModifyAllProductDetail.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnModifyAllProductDetail.SetFocusMark = True
        Me.btnModifyAllProductDetail.SetImageXGap = 0
        Me.btnModifyAllProductDetail.SetImageYGap = 0
        Me.btnModifyAllProductDetail.SetLeftRounding = True
        Me.btnModifyAllProductDetail.SetOnOff = True
        Me.btnModifyAllProductDetail.SetRightRounding = True
        Me.btnModifyAllProductDetail.SetSubTextMode = False
        Me.btnModifyAllProductDetail.SetXGap = 0
        Me.btnModifyAllProductDetail.SetYGap = 0
        Me.btnModifyAllProductDetail.Size = New System.Drawing.Size(96, 32)
        Me.btnModifyAllProductDetail.TabIndex = 1
        Me.btnModifyAllProductDetail.Text = "품목정보"
        Me.btnModifyAllProductDetail.UseVisualStyleBackColor = False
        Me.btnModifyAllRefresh.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnModifyAllRefresh.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.BS2
        Me.btnModifyAllRefresh.fnHelpButton = False
        Me.btnModifyAllRefresh.fnRightPadding = 0
        Me.btnModifyAllRefresh.fnSoftButton = True
        Me.btnModifyAllRefresh.Image = My.Resources.Resources.arrow_refresh
        Me.btnModifyAllRefresh.Location = New System.Drawing.Point(8, 8)
        Me.btnModifyAllRefresh.Name = "btnModifyAllRefresh"
        Me.btnModifyAllRefresh.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Default_Button
        Me.btnModifyAllRefresh.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnModifyAllRefresh.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnModifyAllRefresh.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnModifyAllRefresh.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnModifyAllRefresh.SetFocusMark = True
        Me.btnModifyAllRefresh.SetImageXGap = 0
        Me.btnModifyAllRefresh.SetImageYGap = 0
        Me.btnModifyAllRefresh.SetLeftRounding = True
        Me.btnModifyAllRefresh.SetOnOff = True
        Me.btnModifyAllRefresh.SetRightRounding = True
        Me.btnModifyAllRefresh.SetSubTextMode = False
        Me.btnModifyAllRefresh.SetXGap = 0
        Me.btnModifyAllRefresh.SetYGap = 0
        Me.btnModifyAllRefresh.Size = New System.Drawing.Size(32, 32)
        Me.btnModifyAllRefresh.TabIndex = 0
        Me.btnModifyAllRefresh.Text = " "
        Me.btnModifyAllRefresh.UseVisualStyleBackColor = False
        Me.BackgroundWorker1.WorkerReportsProgress = True
        Me.BackgroundWorker1.WorkerSupportsCancellation = True
        Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.Image = CType(resources.GetObject("Label1.Image"), System.Drawing.Image)
        Me.Label1.Location = New System.Drawing.Point(808, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(8, 32)
        Me.Label1.TabIndex = 11
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "ucProductList"
        Me.Size = New System.Drawing.Size(1403, 600)
        Me.Controls.SetChildIndex(Me.pnlProgress, 0)
        Me.Controls.SetChildIndex(Me.TabControl1, 0)
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.tabProduct.ResumeLayout(False)
        Me.RiverPanel3.ResumeLayout(False)
        Me.pnlProduct.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.pnlProductOption.ResumeLayout(False)
        Me.pnlOption.ResumeLayout(False)
        Me.pnlProductGroup.ResumeLayout(False)
        Me.Panel18.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.tabProductStock.ResumeLayout(False)
        Me.RiverPanel2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.tabAgent.ResumeLayout(False)
        Me.RiverPanel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.tabStock.ResumeLayout(False)
        Me.RiverPanel4.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.tabProductModifyAll.ResumeLayout(False)
        Me.RiverPanel5.ResumeLayout(False)
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        Me.Panel11.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
