Partial Class ucPaymentList
    Inherits RenriLia.uc00UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Dim resources As ComponentModel.ComponentResourceManager = New ComponentModel.ComponentResourceManager(GetType(ucPaymentList))
        Me.btnInnoPayCall.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnInnoPayCall.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Delete
        Me.btnInnoPayCall.fnHelpButton = False
        Me.btnInnoPayCall.fnRightPadding = 0
        Me.btnInnoPayCall.fnSoftButton = True
        Me.btnInnoPayCall.Location = New System.Drawing.Point(384, 8)
        Me.btnInnoPayCall.Name = "btnInnoPayCall"
        Me.btnInnoPayCall.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.PrimaryButton
        Me.btnInnoPayCall.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnInnoPayCall.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnInnoPayCall.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnInnoPayCall.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnInnoPayCall.SetFocusMark = True
        Me.btnInnoPayCall.SetImageXGap = 0
        Me.btnInnoPayCall.SetImageYGap = 0
        Me.btnInnoPayCall.SetLeftRounding = True
        Me.btnInnoPayCall.SetOnOff = True
        Me.btnInnoPayCall.SetRightRounding = True
        Me.btnInnoPayCall.SetSubTextMode = False
        Me.btnInnoPayCall.SetXGap = 0
        Me.btnInnoPayCall.SetYGap = 0
        Me.btnInnoPayCall.Size = New System.Drawing.Size(72, 32)
        Me.btnInnoPayCall.TabIndex = 21
        Me.btnInnoPayCall.Text = "전화걸기"
        Me.btnInnoPayCall.UseVisualStyleBackColor = False
        '
        'btnInnoPayCancel
        '
        Me.btnInnoPayCancel.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Default
        Me.btnInnoPayCancel.fnHelpButton = False
        Me.btnInnoPayCancel.fnRightPadding = 0
        Me.btnInnoPayCancel.fnSoftButton = True
        Me.btnInnoPayCancel.Location = New System.Drawing.Point(160, 8)
        Me.btnInnoPayCancel.Name = "btnInnoPayCancel"
        Me.btnInnoPayCancel.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.PrimaryButton
        Me.btnInnoPayCancel.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnInnoPayCancel.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnInnoPayCancel.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnInnoPayCancel.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnInnoPayCancel.SetFocusMark = True
        Me.btnInnoPayCancel.SetImageXGap = 0
        Me.btnInnoPayCancel.SetImageYGap = 0
        Me.btnInnoPayCancel.SetLeftRounding = True
        Me.btnInnoPayCancel.SetOnOff = True
        Me.btnInnoPayCancel.SetRightRounding = True
        Me.btnInnoPayCancel.SetSubTextMode = False
        Me.btnInnoPayCancel.SetXGap = 0
        Me.btnInnoPayCancel.SetYGap = 0
        Me.btnInnoPayCancel.Size = New System.Drawing.Size(72, 32)
        Me.btnInnoPayCancel.TabIndex = 16
        Me.btnInnoPayCancel.Text = "거래 취소"
        '
        'btnInnoPayPrint
        '
        Me.btnInnoPayPrint.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Delete
        Me.btnInnoPayPrint.fnHelpButton = False
        Me.btnInnoPayPrint.fnRightPadding = 0
        Me.btnInnoPayPrint.fnSoftButton = True
        Me.btnInnoPayPrint.Location = New System.Drawing.Point(624, 8)
        Me.btnInnoPayPrint.Name = "btnInnoPayPrint"
        Me.btnInnoPayPrint.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.PrimaryButton
        Me.btnInnoPayPrint.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnInnoPayPrint.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnInnoPayPrint.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnInnoPayPrint.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnInnoPayPrint.SetFocusMark = True
        Me.btnInnoPayPrint.SetImageXGap = 0
        Me.btnInnoPayPrint.SetImageYGap = 0
        Me.btnInnoPayPrint.SetLeftRounding = True
        Me.btnInnoPayPrint.SetOnOff = True
        Me.btnInnoPayPrint.SetRightRounding = True
        Me.btnInnoPayPrint.SetSubTextMode = False
        Me.btnInnoPayPrint.SetXGap = 0
        Me.btnInnoPayPrint.SetYGap = 0
        Me.btnInnoPayPrint.Size = New System.Drawing.Size(72, 32)
        Me.btnInnoPayPrint.TabIndex = 11
        Me.btnInnoPayPrint.Text = "출력"
        '
        'Label34
        '
        Me.Label34.Image = CType(resources.GetObject("Label34.Image"), System.Drawing.Image)
        Me.Label34.Location = New System.Drawing.Point(144, 8)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(8, 32)
        Me.Label34.TabIndex = 2
        '
        'btnInnoPayMemberPopup
        '
        Me.btnInnoPayMemberPopup.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Search
        Me.btnInnoPayMemberPopup.fnHelpButton = False
        Me.btnInnoPayMemberPopup.fnRightPadding = 0
        Me.btnInnoPayMemberPopup.fnSoftButton = True
        Me.btnInnoPayMemberPopup.Image = My.Resources.Resources.application_double
        Me.btnInnoPayMemberPopup.Location = New System.Drawing.Point(48, 8)
        Me.btnInnoPayMemberPopup.Name = "btnInnoPayMemberPopup"
        Me.btnInnoPayMemberPopup.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.PrimaryButton
        Me.btnInnoPayMemberPopup.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnInnoPayMemberPopup.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnInnoPayMemberPopup.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnInnoPayMemberPopup.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnInnoPayMemberPopup.SetFocusMark = True
        Me.btnInnoPayMemberPopup.SetImageXGap = 0
        Me.btnInnoPayMemberPopup.SetImageYGap = 0
        Me.btnInnoPayMemberPopup.SetLeftRounding = True
        Me.btnInnoPayMemberPopup.SetOnOff = True
        Me.btnInnoPayMemberPopup.SetRightRounding = True
        Me.btnInnoPayMemberPopup.SetSubTextMode = False
        Me.btnInnoPayMemberPopup.SetXGap = 0
        Me.btnInnoPayMemberPopup.SetYGap = 0
        Me.btnInnoPayMemberPopup.Size = New System.Drawing.Size(88, 32)
        Me.btnInnoPayMemberPopup.TabIndex = 1
        Me.btnInnoPayMemberPopup.Text = "회원정보"
        '
        'btnInnoPaySms
        '
        Me.btnInnoPaySms.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Delete
        Me.btnInnoPaySms.fnHelpButton = False
        Me.btnInnoPaySms.fnRightPadding = 0
        Me.btnInnoPaySms.fnSoftButton = True
        Me.btnInnoPaySms.Location = New System.Drawing.Point(464, 8)
        Me.btnInnoPaySms.Name = "btnInnoPaySms"
        Me.btnInnoPaySms.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.PrimaryButton
        Me.btnInnoPaySms.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnInnoPaySms.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnInnoPaySms.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnInnoPaySms.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnInnoPaySms.SetFocusMark = True
        Me.btnInnoPaySms.SetImageXGap = 0
        Me.btnInnoPaySms.SetImageYGap = 0
        Me.btnInnoPaySms.SetLeftRounding = True
        Me.btnInnoPaySms.SetOnOff = True
        Me.btnInnoPaySms.SetRightRounding = True
        Me.btnInnoPaySms.SetSubTextMode = False
        Me.btnInnoPaySms.SetXGap = 0
        Me.btnInnoPaySms.SetYGap = 0
        Me.btnInnoPaySms.Size = New System.Drawing.Size(72, 32)
        Me.btnInnoPaySms.TabIndex = 9
        Me.btnInnoPaySms.Text = "메시지"
        '
        'btnInnoPayExcel
        '
        Me.btnInnoPayExcel.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Delete
        Me.btnInnoPayExcel.fnHelpButton = False
        Me.btnInnoPayExcel.fnRightPadding = 0
        Me.btnInnoPayExcel.fnSoftButton = True
        Me.btnInnoPayExcel.Location = New System.Drawing.Point(544, 8)
        Me.btnInnoPayExcel.Name = "btnInnoPayExcel"
        Me.btnInnoPayExcel.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.PrimaryButton
        Me.btnInnoPayExcel.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnInnoPayExcel.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnInnoPayExcel.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnInnoPayExcel.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnInnoPayExcel.SetFocusMark = True
        Me.btnInnoPayExcel.SetImageXGap = 0
        Me.btnInnoPayExcel.SetImageYGap = 0
        Me.btnInnoPayExcel.SetLeftRounding = True
        Me.btnInnoPayExcel.SetOnOff = True
        Me.btnInnoPayExcel.SetRightRounding = True
        Me.btnInnoPayExcel.SetSubTextMode = False
        Me.btnInnoPayExcel.SetXGap = 0
        Me.btnInnoPayExcel.SetYGap = 0
        Me.btnInnoPayExcel.Size = New System.Drawing.Size(72, 32)
        Me.btnInnoPayExcel.TabIndex = 10
        Me.btnInnoPayExcel.Text = "엑셀"
        '
        'Label35
        '
        Me.Label35.Image = CType(resources.GetObject("Label35.Image"), System.Drawing.Image)
        Me.Label35.Location = New System.Drawing.Point(240, 8)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(8, 32)
        Me.Label35.TabIndex = 8
        '
        'btnInnoPayRefresh
        '
        Me.btnInnoPayRefresh.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Search
        Me.btnInnoPayRefresh.fnHelpButton = False
        Me.btnInnoPayRefresh.fnRightPadding = 0
        Me.btnInnoPayRefresh.fnSoftButton = True
        Me.btnInnoPayRefresh.Image = My.Resources.Resources.arrow_refresh
        Me.btnInnoPayRefresh.Location = New System.Drawing.Point(8, 8)
        Me.btnInnoPayRefresh.Name = "btnInnoPayRefresh"
        Me.btnInnoPayRefresh.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.PrimaryButton
        Me.btnInnoPayRefresh.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnInnoPayRefresh.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnInnoPayRefresh.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnInnoPayRefresh.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnInnoPayRefresh.SetFocusMark = True
        Me.btnInnoPayRefresh.SetImageXGap = 0
        Me.btnInnoPayRefresh.SetImageYGap = 0
        Me.btnInnoPayRefresh.SetLeftRounding = True
        Me.btnInnoPayRefresh.SetOnOff = True
        Me.btnInnoPayRefresh.SetRightRounding = True
        Me.btnInnoPayRefresh.SetSubTextMode = False
        Me.btnInnoPayRefresh.SetXGap = 0
        Me.btnInnoPayRefresh.SetYGap = 0
        Me.btnInnoPayRefresh.Size = New System.Drawing.Size(32, 32)
        Me.btnInnoPayRefresh.TabIndex = 0
        Me.btnInnoPayRefresh.Text = " "
        '
        'tabKsNet
        '
        Me.tabKsNet.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.tabKsNet.Controls.Add(Me.RiverPanel3)
        Me.tabKsNet.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.tabKsNet.Location = New System.Drawing.Point(4, 34)
        Me.tabKsNet.Margin = New System.Windows.Forms.Padding(0)
        Me.tabKsNet.Name = "tabKsNet"
        Me.tabKsNet.Padding = New System.Windows.Forms.Padding(5, 7, 7, 6)
        Me.tabKsNet.Size = New System.Drawing.Size(1396, 565)
        Me.tabKsNet.TabIndex = 8
        Me.tabKsNet.Text = "단말기 거래"
        '
        'RiverPanel3
        '
        Me.RiverPanel3.Controls.Add(Me.lvBuyList)
        Me.RiverPanel3.Controls.Add(Me.lvKsCat)
        Me.RiverPanel3.Controls.Add(Me.Label24)
        Me.RiverPanel3.Controls.Add(Me.lvKsCatStatus)
        Me.RiverPanel3.Controls.Add(Me.Panel5)
        Me.RiverPanel3.Controls.Add(Me.Panel6)
        Me.RiverPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RiverPanel3.fnSetDiameter = 0
        Me.RiverPanel3.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.RiverPanel3.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.RiverPanel3.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.RiverPanel3.Location = New System.Drawing.Point(5, 7)
        Me.RiverPanel3.Name = "RiverPanel3"
        Me.RiverPanel3.Padding = New System.Windows.Forms.Padding(1)
        Me.RiverPanel3.Size = New System.Drawing.Size(1384, 552)
        Me.RiverPanel3.TabIndex = 1
        '
        'lvBuyList
        '
        Me.lvBuyList.AllowColumnReorder = True
        Me.lvBuyList.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvBuyList.AutoNoResult = False
        Me.lvBuyList.AutoSort = True
        Me.lvBuyList.AutoSortEndUpdate = True
        Me.lvBuyList.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader64})
        Me.lvBuyList.fnSetColumnSizeSaveTF = True
        Me.lvBuyList.fnSetCopyTF = True
        Me.lvBuyList.fnSetDelTF = True
        Me.lvBuyList.fnUseFilterTF = False
        Me.lvBuyList.FullRowSelect = True
        Me.lvBuyList.GridLines = True
        Me.lvBuyList.HideSelection = False
        Me.lvBuyList.Location = New System.Drawing.Point(640, 290)
        Me.lvBuyList.Name = "lvBuyList"
        Me.lvBuyList.Size = New System.Drawing.Size(490, 192)
        Me.lvBuyList.TabIndex = 57
        Me.lvBuyList.UseCompatibleStateImageBehavior = False
        Me.lvBuyList.View = System.Windows.Forms.View.Details
        Me.lvBuyList.Visible = False
        '
        'ColumnHeader64
        '
        Me.ColumnHeader64.Text = "영수증출력용 리스트"
        Me.ColumnHeader64.Width = 200
        '
        'lvKsCat
        '
        Me.lvKsCat.AllowColumnReorder = True
        Me.lvKsCat.AutoNoResult = True
        Me.lvKsCat.AutoSort = True
        Me.lvKsCat.AutoSortEndUpdate = True
        Me.lvKsCat.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lvKsCat.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader32, Me.ColumnHeader34, Me.ColumnHeader35, Me.ColumnHeader36, Me.ColumnHeader44, Me.ColumnHeader37, Me.ColumnHeader65, Me.ColumnHeader66, Me.ColumnHeader76, Me.ColumnHeader126, Me.ColumnHeader127, Me.ColumnHeader128, Me.ColumnHeader132, Me.ColumnHeader131, Me.ColumnHeader138})
        Me.lvKsCat.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lvKsCat.fnSetColumnSizeSaveTF = True
        Me.lvKsCat.fnSetCopyTF = True
        Me.lvKsCat.fnSetDelTF = True
        Me.lvKsCat.fnUseFilterTF = False
        Me.lvKsCat.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lvKsCat.FullRowSelect = True
        Me.lvKsCat.GridLines = True
        Me.lvKsCat.HideSelection = False
        Me.lvKsCat.Location = New System.Drawing.Point(1, 89)
        Me.lvKsCat.MultiSelect = False
        Me.lvKsCat.Name = "lvKsCat"
        Me.lvKsCat.Size = New System.Drawing.Size(1061, 462)
        Me.lvKsCat.TabIndex = 2
        Me.lvKsCat.UseCompatibleStateImageBehavior = False
        Me.lvKsCat.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader32
        '
        Me.ColumnHeader32.Text = "회원번호"
        Me.ColumnHeader32.Width = 100
        '
        'ColumnHeader34
        '
        Me.ColumnHeader34.Text = "이름"
        Me.ColumnHeader34.Width = 80
        '
        'ColumnHeader35
        '
        Me.ColumnHeader35.Text = "별명"
        Me.ColumnHeader35.Width = 80
        '
        'ColumnHeader36
        '
        Me.ColumnHeader36.Text = "휴대폰"
        Me.ColumnHeader36.Width = 100
        '
        'ColumnHeader44
        '
        Me.ColumnHeader44.Text = "거래결과"
        Me.ColumnHeader44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader44.Width = 80
        '
        'ColumnHeader37
        '
        Me.ColumnHeader37.Text = "거래유형"
        Me.ColumnHeader37.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader37.Width = 80
        '
        'ColumnHeader65
        '
        Me.ColumnHeader65.Text = "거래금액"
        Me.ColumnHeader65.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader65.Width = 80
        '
        'ColumnHeader66
        '
        Me.ColumnHeader66.Text = "거래일자"
        Me.ColumnHeader66.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader66.Width = 100
        '
        'ColumnHeader76
        '
        Me.ColumnHeader76.Text = "승인번호"
        Me.ColumnHeader76.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader76.Width = 100
        '
        'ColumnHeader126
        '
        Me.ColumnHeader126.Text = "매입사"
        Me.ColumnHeader126.Width = 80
        '
        'ColumnHeader127
        '
        Me.ColumnHeader127.Text = "카드사"
        Me.ColumnHeader127.Width = 80
        '
        'ColumnHeader128
        '
        Me.ColumnHeader128.Text = "할부"
        Me.ColumnHeader128.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ColumnHeader132
        '
        Me.ColumnHeader132.Text = "부가세"
        Me.ColumnHeader132.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader132.Width = 80
        '
        'ColumnHeader131
        '
        Me.ColumnHeader131.Text = "등록일시"
        Me.ColumnHeader131.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader131.Width = 140
        '
        'ColumnHeader138
        '
        Me.ColumnHeader138.Text = "거래오류내용"
        Me.ColumnHeader138.Width = 200
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.Label24.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label24.Location = New System.Drawing.Point(1062, 89)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(1, 462)
        Me.Label24.TabIndex = 59
        '
        'lvKsCatStatus
        '
        Me.lvKsCatStatus.AllowColumnReorder = True
        Me.lvKsCatStatus.AutoNoResult = False
        Me.lvKsCatStatus.AutoSort = True
        Me.lvKsCatStatus.AutoSortEndUpdate = True
        Me.lvKsCatStatus.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lvKsCatStatus.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader84, Me.ColumnHeader88, Me.ColumnHeader125})
        Me.lvKsCatStatus.Dock = System.Windows.Forms.DockStyle.Right
        Me.lvKsCatStatus.fnSetColumnSizeSaveTF = True
        Me.lvKsCatStatus.fnSetCopyTF = True
        Me.lvKsCatStatus.fnSetDelTF = True
        Me.lvKsCatStatus.fnUseFilterTF = False
        Me.lvKsCatStatus.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lvKsCatStatus.FullRowSelect = True
        Me.lvKsCatStatus.GridLines = True
        Me.lvKsCatStatus.HideSelection = False
        Me.lvKsCatStatus.Location = New System.Drawing.Point(1063, 89)
        Me.lvKsCatStatus.MultiSelect = False
        Me.lvKsCatStatus.Name = "lvKsCatStatus"
        Me.lvKsCatStatus.Size = New System.Drawing.Size(320, 462)
        Me.lvKsCatStatus.TabIndex = 58
        Me.lvKsCatStatus.UseCompatibleStateImageBehavior = False
        Me.lvKsCatStatus.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader84
        '
        Me.ColumnHeader84.Text = "구분"
        Me.ColumnHeader84.Width = 150
        '
        'ColumnHeader88
        '
        Me.ColumnHeader88.Text = "수량"
        Me.ColumnHeader88.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ColumnHeader125
        '
        Me.ColumnHeader125.Text = "금액"
        Me.ColumnHeader125.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader125.Width = 80
        '
        'Panel5
        '
        Me.Panel5.BackgroundImage = My.Resources.Resources.tab_search
        Me.Panel5.Controls.Add(Me.dtpKsCatDate)
        Me.Panel5.Controls.Add(Me.btnKsCatKeyword)
        Me.Panel5.Controls.Add(Me.txtKsCatKeyword)
        Me.Panel5.Controls.Add(Me.cboResultDiv)
        Me.Panel5.Controls.Add(Me.cboMemberGroupKsCat)
        Me.Panel5.Controls.Add(Me.cboKsCodeDiv)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel5.Location = New System.Drawing.Point(1, 49)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(1382, 40)
        Me.Panel5.TabIndex = 1
        '
        'dtpKsCatDate
        '
        Me.dtpKsCatDate.BackColor = System.Drawing.Color.White
        Me.dtpKsCatDate.fnSetFastDateView = False
        Me.dtpKsCatDate.fnSetViewMode = RiverControl.rcDateTermSearch.ViewMode.Month
        Me.dtpKsCatDate.Location = New System.Drawing.Point(8, 8)
        Me.dtpKsCatDate.Name = "dtpKsCatDate"
        Me.dtpKsCatDate.Size = New System.Drawing.Size(304, 25)
        Me.dtpKsCatDate.TabIndex = 8
        '
        'btnKsCatKeyword
        '
        Me.btnKsCatKeyword.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnKsCatKeyword.ForeColor = System.Drawing.Color.Black
        Me.btnKsCatKeyword.Image = My.Resources.Resources.magnifier
        Me.btnKsCatKeyword.Location = New System.Drawing.Point(824, 8)
        Me.btnKsCatKeyword.Name = "btnKsCatKeyword"
        Me.btnKsCatKeyword.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.GreyButton
        Me.btnKsCatKeyword.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnKsCatKeyword.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnKsCatKeyword.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnKsCatKeyword.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnKsCatKeyword.SetFocusMark = True
        Me.btnKsCatKeyword.SetImageXGap = 0
        Me.btnKsCatKeyword.SetImageYGap = 0
        Me.btnKsCatKeyword.SetLeftRounding = True
        Me.btnKsCatKeyword.SetOnOff = True
        Me.btnKsCatKeyword.SetRightRounding = True
        Me.btnKsCatKeyword.SetSubTextMode = False
        Me.btnKsCatKeyword.SetXGap = 0
        Me.btnKsCatKeyword.SetYGap = 0
        Me.btnKsCatKeyword.Size = New System.Drawing.Size(64, 25)
        Me.btnKsCatKeyword.TabIndex = 7
        Me.btnKsCatKeyword.Text = "찾기"
        Me.btnKsCatKeyword.UseVisualStyleBackColor = False
        '
        'txtKsCatKeyword
        '
        Me.txtKsCatKeyword.BackColor = System.Drawing.Color.White
        Me.txtKsCatKeyword.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtKsCatKeyword.ForeColor = System.Drawing.Color.Black
        Me.txtKsCatKeyword.Location = New System.Drawing.Point(696, 8)
        Me.txtKsCatKeyword.MaxLength = 40
        Me.txtKsCatKeyword.Name = "txtKsCatKeyword"
        Me.txtKsCatKeyword.SetBackColor = System.Drawing.Color.White
        Me.txtKsCatKeyword.SetBackColorChange = True
        Me.txtKsCatKeyword.SetEnterToTabTF = False
        Me.txtKsCatKeyword.SetForeColor = System.Drawing.Color.Black
        Me.txtKsCatKeyword.SetInputAutoComma = False
        Me.txtKsCatKeyword.SetInputDecimalPoint = False
        Me.txtKsCatKeyword.SetInputMinus = False
        Me.txtKsCatKeyword.SetInputNumber = False
        Me.txtKsCatKeyword.SetInputPlus = False
        Me.txtKsCatKeyword.Size = New System.Drawing.Size(120, 25)
        Me.txtKsCatKeyword.TabIndex = 6
        Me.txtKsCatKeyword.TextDefault = "검색어"
        '
        'cboResultDiv
        '
        Me.cboResultDiv.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboResultDiv.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboResultDiv.fnSetDefaultTextColor = True
        Me.cboResultDiv.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboResultDiv.ItemHeight = 19
        Me.cboResultDiv.Location = New System.Drawing.Point(312, 8)
        Me.cboResultDiv.Name = "cboResultDiv"
        Me.cboResultDiv.Size = New System.Drawing.Size(120, 25)
        Me.cboResultDiv.TabIndex = 1
        '
        'cboMemberGroupKsCat
        '
        Me.cboMemberGroupKsCat.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboMemberGroupKsCat.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMemberGroupKsCat.fnSetDefaultTextColor = True
        Me.cboMemberGroupKsCat.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboMemberGroupKsCat.ItemHeight = 19
        Me.cboMemberGroupKsCat.Location = New System.Drawing.Point(568, 8)
        Me.cboMemberGroupKsCat.Name = "cboMemberGroupKsCat"
        Me.cboMemberGroupKsCat.Size = New System.Drawing.Size(120, 25)
        Me.cboMemberGroupKsCat.TabIndex = 4
        '
        'cboKsCodeDiv
        '
        Me.cboKsCodeDiv.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboKsCodeDiv.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboKsCodeDiv.fnSetDefaultTextColor = True
        Me.cboKsCodeDiv.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboKsCodeDiv.ItemHeight = 19
        Me.cboKsCodeDiv.Location = New System.Drawing.Point(440, 8)
        Me.cboKsCodeDiv.Name = "cboKsCodeDiv"
        Me.cboKsCodeDiv.Size = New System.Drawing.Size(120, 25)
        Me.cboKsCodeDiv.TabIndex = 2
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel6.BackgroundImage = My.Resources.Resources.back_buttons
        Me.Panel6.Controls.Add(Me.btnKsCatCall)
        Me.Panel6.Controls.Add(Me.btnKsCatPrintReceipt)
        Me.Panel6.Controls.Add(Me.btnKsCatCancel)
        Me.Panel6.Controls.Add(Me.btnKsCatPrint)
        Me.Panel6.Controls.Add(Me.Label15)
        Me.Panel6.Controls.Add(Me.btnKsCatMemberPopup)
        Me.Panel6.Controls.Add(Me.btnKsCatSms)
        Me.Panel6.Controls.Add(Me.btnKsCatExcel)
        Me.Panel6.Controls.Add(Me.Label23)
        Me.Panel6.Controls.Add(Me.btnKsCatRefresh)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel6.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Panel6.Location = New System.Drawing.Point(1, 1)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(1382, 48)
        Me.Panel6.TabIndex = 0
        '
        'btnKsCatCall
        '
        Me.btnKsCatCall.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnKsCatCall.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Delete
        Me.btnKsCatCall.fnHelpButton = False
        Me.btnKsCatCall.fnRightPadding = 0
        Me.btnKsCatCall.fnSoftButton = True
        Me.btnKsCatCall.Location = New System.Drawing.Point(368, 8)
        Me.btnKsCatCall.Name = "btnKsCatCall"
        Me.btnKsCatCall.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.PrimaryButton
        Me.btnKsCatCall.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnKsCatCall.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnKsCatCall.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnKsCatCall.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnKsCatCall.SetFocusMark = True
        Me.btnKsCatCall.SetImageXGap = 0
        Me.btnKsCatCall.SetImageYGap = 0
        Me.btnKsCatCall.SetLeftRounding = True
        Me.btnKsCatCall.SetOnOff = True
        Me.btnKsCatCall.SetRightRounding = True
        Me.btnKsCatCall.SetSubTextMode = False
        Me.btnKsCatCall.SetXGap = 0
        Me.btnKsCatCall.SetYGap = 0
        Me.btnKsCatCall.Size = New System.Drawing.Size(72, 32)
        Me.btnKsCatCall.TabIndex = 21
        Me.btnKsCatCall.Text = "전화걸기"
        Me.btnKsCatCall.UseVisualStyleBackColor = False
        '
        'btnKsCatPrintReceipt
        '
        Me.btnKsCatPrintReceipt.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Delete
        Me.btnKsCatPrintReceipt.fnHelpButton = False
        Me.btnKsCatPrintReceipt.fnRightPadding = 0
        Me.btnKsCatPrintReceipt.fnSoftButton = True
        Me.btnKsCatPrintReceipt.Location = New System.Drawing.Point(256, 8)
        Me.btnKsCatPrintReceipt.Name = "btnKsCatPrintReceipt"
        Me.btnKsCatPrintReceipt.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.PrimaryButton
        Me.btnKsCatPrintReceipt.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnKsCatPrintReceipt.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnKsCatPrintReceipt.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnKsCatPrintReceipt.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnKsCatPrintReceipt.SetFocusMark = True
        Me.btnKsCatPrintReceipt.SetImageXGap = 0
        Me.btnKsCatPrintReceipt.SetImageYGap = 0
        Me.btnKsCatPrintReceipt.SetLeftRounding = True
        Me.btnKsCatPrintReceipt.SetOnOff = True
        Me.btnKsCatPrintReceipt.SetRightRounding = True
        Me.btnKsCatPrintReceipt.SetSubTextMode = False
        Me.btnKsCatPrintReceipt.SetXGap = 0
        Me.btnKsCatPrintReceipt.SetYGap = 0
        Me.btnKsCatPrintReceipt.Size = New System.Drawing.Size(104, 32)
        Me.btnKsCatPrintReceipt.TabIndex = 18
        Me.btnKsCatPrintReceipt.Text = "영수증 재출력"
        '
        'btnKsCatCancel
        '
        Me.btnKsCatCancel.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Default
        Me.btnKsCatCancel.fnHelpButton = False
        Me.btnKsCatCancel.fnRightPadding = 0
        Me.btnKsCatCancel.fnSoftButton = True
        Me.btnKsCatCancel.Location = New System.Drawing.Point(160, 8)
        Me.btnKsCatCancel.Name = "btnKsCatCancel"
        Me.btnKsCatCancel.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.PrimaryButton
        Me.btnKsCatCancel.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnKsCatCancel.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnKsCatCancel.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnKsCatCancel.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnKsCatCancel.SetFocusMark = True
        Me.btnKsCatCancel.SetImageXGap = 0
        Me.btnKsCatCancel.SetImageYGap = 0
        Me.btnKsCatCancel.SetLeftRounding = True
        Me.btnKsCatCancel.SetOnOff = True
        Me.btnKsCatCancel.SetRightRounding = True
        Me.btnKsCatCancel.SetSubTextMode = False
        Me.btnKsCatCancel.SetXGap = 0
        Me.btnKsCatCancel.SetYGap = 0
        Me.btnKsCatCancel.Size = New System.Drawing.Size(72, 32)
        Me.btnKsCatCancel.TabIndex = 16
        Me.btnKsCatCancel.Text = "거래 취소"
        '
        'btnKsCatPrint
        '
        Me.btnKsCatPrint.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Delete
        Me.btnKsCatPrint.fnHelpButton = False
        Me.btnKsCatPrint.fnRightPadding = 0
        Me.btnKsCatPrint.fnSoftButton = True
        Me.btnKsCatPrint.Location = New System.Drawing.Point(608, 8)
        Me.btnKsCatPrint.Name = "btnKsCatPrint"
        Me.btnKsCatPrint.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.PrimaryButton
        Me.btnKsCatPrint.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnKsCatPrint.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnKsCatPrint.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnKsCatPrint.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnKsCatPrint.SetFocusMark = True
        Me.btnKsCatPrint.SetImageXGap = 0
        Me.btnKsCatPrint.SetImageYGap = 0
        Me.btnKsCatPrint.SetLeftRounding = True
        Me.btnKsCatPrint.SetOnOff = True
        Me.btnKsCatPrint.SetRightRounding = True
        Me.btnKsCatPrint.SetSubTextMode = False
        Me.btnKsCatPrint.SetXGap = 0
        Me.btnKsCatPrint.SetYGap = 0
        Me.btnKsCatPrint.Size = New System.Drawing.Size(72, 32)
        Me.btnKsCatPrint.TabIndex = 11
        Me.btnKsCatPrint.Text = "출력"
        '
        'Label15
        '
        Me.Label15.Image = CType(resources.GetObject("Label15.Image"), System.Drawing.Image)
        Me.Label15.Location = New System.Drawing.Point(144, 8)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(8, 32)
        Me.Label15.TabIndex = 2
        '
        'btnKsCatMemberPopup
        '
        Me.btnKsCatMemberPopup.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Search
        Me.btnKsCatMemberPopup.fnHelpButton = False
        Me.btnKsCatMemberPopup.fnRightPadding = 0
        Me.btnKsCatMemberPopup.fnSoftButton = True
        Me.btnKsCatMemberPopup.Image = My.Resources.Resources.application_double
        Me.btnKsCatMemberPopup.Location = New System.Drawing.Point(48, 8)
        Me.btnKsCatMemberPopup.Name = "btnKsCatMemberPopup"
        Me.btnKsCatMemberPopup.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.PrimaryButton
        Me.btnKsCatMemberPopup.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnKsCatMemberPopup.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnKsCatMemberPopup.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnKsCatMemberPopup.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnKsCatMemberPopup.SetFocusMark = True
        Me.btnKsCatMemberPopup.SetImageXGap = 0
        Me.btnKsCatMemberPopup.SetImageYGap = 0
        Me.btnKsCatMemberPopup.SetLeftRounding = True
        Me.btnKsCatMemberPopup.SetOnOff = True
        Me.btnKsCatMemberPopup.SetRightRounding = True
        Me.btnKsCatMemberPopup.SetSubTextMode = False
        Me.btnKsCatMemberPopup.SetXGap = 0
        Me.btnKsCatMemberPopup.SetYGap = 0
        Me.btnKsCatMemberPopup.Size = New System.Drawing.Size(88, 32)
        Me.btnKsCatMemberPopup.TabIndex = 1
        Me.btnKsCatMemberPopup.Text = "회원정보"
        '
        'btnKsCatSms
        '
        Me.btnKsCatSms.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Delete
        Me.btnKsCatSms.fnHelpButton = False
        Me.btnKsCatSms.fnRightPadding = 0
        Me.btnKsCatSms.fnSoftButton = True
        Me.btnKsCatSms.Location = New System.Drawing.Point(448, 8)
        Me.btnKsCatSms.Name = "btnKsCatSms"
        Me.btnKsCatSms.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.PrimaryButton
        Me.btnKsCatSms.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnKsCatSms.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnKsCatSms.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnKsCatSms.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnKsCatSms.SetFocusMark = True
        Me.btnKsCatSms.SetImageXGap = 0
        Me.btnKsCatSms.SetImageYGap = 0
        Me.btnKsCatSms.SetLeftRounding = True
        Me.btnKsCatSms.SetOnOff = True
        Me.btnKsCatSms.SetRightRounding = True
        Me.btnKsCatSms.SetSubTextMode = False
        Me.btnKsCatSms.SetXGap = 0
        Me.btnKsCatSms.SetYGap = 0
        Me.btnKsCatSms.Size = New System.Drawing.Size(72, 32)
        Me.btnKsCatSms.TabIndex = 9
        Me.btnKsCatSms.Text = "메시지"
        '
        'btnKsCatExcel
        '
        Me.btnKsCatExcel.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Delete
        Me.btnKsCatExcel.fnHelpButton = False
        Me.btnKsCatExcel.fnRightPadding = 0
        Me.btnKsCatExcel.fnSoftButton = True
        Me.btnKsCatExcel.Location = New System.Drawing.Point(528, 8)
        Me.btnKsCatExcel.Name = "btnKsCatExcel"
        Me.btnKsCatExcel.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.PrimaryButton
        Me.btnKsCatExcel.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnKsCatExcel.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnKsCatExcel.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnKsCatExcel.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnKsCatExcel.SetFocusMark = True
        Me.btnKsCatExcel.SetImageXGap = 0
        Me.btnKsCatExcel.SetImageYGap = 0
        Me.btnKsCatExcel.SetLeftRounding = True
        Me.btnKsCatExcel.SetOnOff = True
        Me.btnKsCatExcel.SetRightRounding = True
        Me.btnKsCatExcel.SetSubTextMode = False
        Me.btnKsCatExcel.SetXGap = 0
        Me.btnKsCatExcel.SetYGap = 0
        Me.btnKsCatExcel.Size = New System.Drawing.Size(72, 32)
        Me.btnKsCatExcel.TabIndex = 10
        Me.btnKsCatExcel.Text = "엑셀"
        '
        'Label23
        '
        Me.Label23.Image = CType(resources.GetObject("Label23.Image"), System.Drawing.Image)
        Me.Label23.Location = New System.Drawing.Point(240, 8)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(8, 32)
        Me.Label23.TabIndex = 8
        '
        'btnKsCatRefresh
        '
        Me.btnKsCatRefresh.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Search
        Me.btnKsCatRefresh.fnHelpButton = False
        Me.btnKsCatRefresh.fnRightPadding = 0
        Me.btnKsCatRefresh.fnSoftButton = True
        Me.btnKsCatRefresh.Image = My.Resources.Resources.arrow_refresh
        Me.btnKsCatRefresh.Location = New System.Drawing.Point(8, 8)
        Me.btnKsCatRefresh.Name = "btnKsCatRefresh"
        Me.btnKsCatRefresh.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.PrimaryButton
        Me.btnKsCatRefresh.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnKsCatRefresh.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnKsCatRefresh.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnKsCatRefresh.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnKsCatRefresh.SetFocusMark = True
        Me.btnKsCatRefresh.SetImageXGap = 0
        Me.btnKsCatRefresh.SetImageYGap = 0
        Me.btnKsCatRefresh.SetLeftRounding = True
        Me.btnKsCatRefresh.SetOnOff = True
        Me.btnKsCatRefresh.SetRightRounding = True
        Me.btnKsCatRefresh.SetSubTextMode = False
        Me.btnKsCatRefresh.SetXGap = 0
        Me.btnKsCatRefresh.SetYGap = 0
        Me.btnKsCatRefresh.Size = New System.Drawing.Size(32, 32)
        Me.btnKsCatRefresh.TabIndex = 0
        Me.btnKsCatRefresh.Text = " "
        '
        'tabPayTotal
        '
        Me.tabPayTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.tabPayTotal.Controls.Add(Me.RiverPanel8)
        Me.tabPayTotal.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.tabPayTotal.Location = New System.Drawing.Point(4, 34)
        Me.tabPayTotal.Margin = New System.Windows.Forms.Padding(0)
        Me.tabPayTotal.Name = "tabPayTotal"
        Me.tabPayTotal.Padding = New System.Windows.Forms.Padding(5, 7, 7, 6)
        Me.tabPayTotal.Size = New System.Drawing.Size(1396, 565)
        Me.tabPayTotal.TabIndex = 6
        Me.tabPayTotal.Text = "판매 누계"
        '
        'RiverPanel8
        '
        Me.RiverPanel8.Controls.Add(Me.lvPaymentMemberTotal)
        Me.RiverPanel8.Controls.Add(Me.Panel13)
        Me.RiverPanel8.Controls.Add(Me.Panel14)
        Me.RiverPanel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RiverPanel8.fnSetDiameter = 0
        Me.RiverPanel8.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.RiverPanel8.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.RiverPanel8.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.RiverPanel8.Location = New System.Drawing.Point(5, 7)
        Me.RiverPanel8.Name = "RiverPanel8"
        Me.RiverPanel8.Padding = New System.Windows.Forms.Padding(1)
        Me.RiverPanel8.Size = New System.Drawing.Size(1384, 552)
        Me.RiverPanel8.TabIndex = 0
        '
        'lvPaymentMemberTotal
        '
        Me.lvPaymentMemberTotal.AllowColumnReorder = True
        Me.lvPaymentMemberTotal.AutoNoResult = True
        Me.lvPaymentMemberTotal.AutoSort = True
        Me.lvPaymentMemberTotal.AutoSortEndUpdate = True
        Me.lvPaymentMemberTotal.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lvPaymentMemberTotal.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.chMemberNoTotal, Me.chMemberNameTotal, Me.chNickNameTotal, Me.chMemberGroupTotal, Me.chGenderTotal, Me.chAgeRangeTotal, Me.chMobile1Total, Me.ColumnHeader94, Me.ColumnHeader95, Me.ColumnHeader96, Me.ColumnHeader97, Me.ColumnHeader98, Me.ColumnHeader99, Me.ColumnHeader100, Me.ColumnHeader101, Me.ColumnHeader102, Me.ColumnHeader103, Me.ColumnHeader104, Me.ColumnHeader105, Me.ColumnHeader106, Me.ColumnHeader107, Me.ColumnHeader108, Me.ColumnHeader109, Me.ColumnHeader110, Me.ColumnHeader111, Me.ColumnHeader112, Me.ColumnHeader113, Me.ColumnHeader114, Me.ColumnHeader115, Me.ColumnHeader116, Me.ColumnHeader117, Me.ColumnHeader118, Me.ColumnHeader119, Me.ColumnHeader133, Me.ColumnHeader134})
        Me.lvPaymentMemberTotal.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lvPaymentMemberTotal.fnSetColumnSizeSaveTF = True
        Me.lvPaymentMemberTotal.fnSetCopyTF = True
        Me.lvPaymentMemberTotal.fnSetDelTF = True
        Me.lvPaymentMemberTotal.fnUseFilterTF = False
        Me.lvPaymentMemberTotal.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lvPaymentMemberTotal.FullRowSelect = True
        Me.lvPaymentMemberTotal.GridLines = True
        Me.lvPaymentMemberTotal.HideSelection = False
        Me.lvPaymentMemberTotal.Location = New System.Drawing.Point(1, 89)
        Me.lvPaymentMemberTotal.Name = "lvPaymentMemberTotal"
        Me.lvPaymentMemberTotal.Size = New System.Drawing.Size(1382, 462)
        Me.lvPaymentMemberTotal.TabIndex = 2
        Me.lvPaymentMemberTotal.UseCompatibleStateImageBehavior = False
        Me.lvPaymentMemberTotal.View = System.Windows.Forms.View.Details
        '
        'chMemberNoTotal
        '
        Me.chMemberNoTotal.Text = "회원번호"
        Me.chMemberNoTotal.Width = 100
        '
        'chMemberNameTotal
        '
        Me.chMemberNameTotal.Text = "이름"
        Me.chMemberNameTotal.Width = 80
        '
        'chNickNameTotal
        '
        Me.chNickNameTotal.Text = "별명"
        Me.chNickNameTotal.Width = 80
        '
        'chMemberGroupTotal
        '
        Me.chMemberGroupTotal.Text = "그룹"
        Me.chMemberGroupTotal.Width = 80
        '
        'chGenderTotal
        '
        Me.chGenderTotal.Text = "성별"
        Me.chGenderTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'chAgeRangeTotal
        '
        Me.chAgeRangeTotal.Text = "연령"
        '
        'chMobile1Total
        '
        Me.chMobile1Total.Text = "휴대폰"
        Me.chMobile1Total.Width = 100
        '
        'ColumnHeader94
        '
        Me.ColumnHeader94.Text = "1월"
        Me.ColumnHeader94.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader94.Width = 80
        '
        'ColumnHeader95
        '
        Me.ColumnHeader95.Text = "건수"
        Me.ColumnHeader95.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader95.Width = 40
        '
        'ColumnHeader96
        '
        Me.ColumnHeader96.Text = "2월"
        Me.ColumnHeader96.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader96.Width = 80
        '
        'ColumnHeader97
        '
        Me.ColumnHeader97.Text = "건수"
        Me.ColumnHeader97.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader97.Width = 40
        '
        'ColumnHeader98
        '
        Me.ColumnHeader98.Text = "3월"
        Me.ColumnHeader98.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader98.Width = 80
        '
        'ColumnHeader99
        '
        Me.ColumnHeader99.Text = "건수"
        Me.ColumnHeader99.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader99.Width = 40
        '
        'ColumnHeader100
        '
        Me.ColumnHeader100.Text = "4월"
        Me.ColumnHeader100.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader100.Width = 80
        '
        'ColumnHeader101
        '
        Me.ColumnHeader101.Text = "건수"
        Me.ColumnHeader101.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader101.Width = 40
        '
        'ColumnHeader102
        '
        Me.ColumnHeader102.Text = "5월"
        Me.ColumnHeader102.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader102.Width = 80
        '
        'ColumnHeader103
        '
        Me.ColumnHeader103.Text = "건수"
        Me.ColumnHeader103.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader103.Width = 40
        '
        'ColumnHeader104
        '
        Me.ColumnHeader104.Text = "6월"
        Me.ColumnHeader104.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader104.Width = 80
        '
        'ColumnHeader105
        '
        Me.ColumnHeader105.Text = "건수"
        Me.ColumnHeader105.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader105.Width = 40
        '
        'ColumnHeader106
        '
        Me.ColumnHeader106.Text = "7월"
        Me.ColumnHeader106.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader106.Width = 80
        '
        'ColumnHeader107
        '
        Me.ColumnHeader107.Text = "건수"
        Me.ColumnHeader107.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader107.Width = 40
        '
        'ColumnHeader108
        '
        Me.ColumnHeader108.Text = "8월"
        Me.ColumnHeader108.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader108.Width = 80
        '
        'ColumnHeader109
        '
        Me.ColumnHeader109.Text = "건수"
        Me.ColumnHeader109.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader109.Width = 40
        '
        'ColumnHeader110
        '
        Me.ColumnHeader110.Text = "9월"
        Me.ColumnHeader110.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader110.Width = 80
        '
        'ColumnHeader111
        '
        Me.ColumnHeader111.Text = "건수"
        Me.ColumnHeader111.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader111.Width = 40
        '
        'ColumnHeader112
        '
        Me.ColumnHeader112.Text = "10월"
        Me.ColumnHeader112.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader112.Width = 80
        '
        'ColumnHeader113
        '
        Me.ColumnHeader113.Text = "건수"
        Me.ColumnHeader113.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader113.Width = 40
        '
        'ColumnHeader114
        '
        Me.ColumnHeader114.Text = "11월"
        Me.ColumnHeader114.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader114.Width = 80
        '
        'ColumnHeader115
        '
        Me.ColumnHeader115.Text = "건수"
        Me.ColumnHeader115.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader115.Width = 40
        '
        'ColumnHeader116
        '
        Me.ColumnHeader116.Text = "12월"
        Me.ColumnHeader116.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader116.Width = 80
        '
        'ColumnHeader117
        '
        Me.ColumnHeader117.Text = "건수"
        Me.ColumnHeader117.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader117.Width = 40
        '
        'ColumnHeader118
        '
        Me.ColumnHeader118.Text = "합계"
        Me.ColumnHeader118.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader118.Width = 80
        '
        'ColumnHeader119
        '
        Me.ColumnHeader119.Text = "건수"
        Me.ColumnHeader119.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader119.Width = 40
    End Sub


End Class
