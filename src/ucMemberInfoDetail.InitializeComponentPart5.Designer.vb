Partial Class ucMemberInfoDetail
    Inherits System.Windows.Forms.UserControl

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Me.ColumnHeader94.Text = "내역"
        Me.ColumnHeader94.Width = 150
        Me.ColumnHeader121.Text = "옵션"
        Me.ColumnHeader121.Width = 100
        Me.ColumnHeader122.Text = "수량"
        Me.ColumnHeader122.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader116.Text = "할인"
        Me.ColumnHeader116.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader116.Width = 80
        Me.ColumnHeader117.Text = "미납"
        Me.ColumnHeader117.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader117.Width = 80
        Me.ColumnHeader118.Text = "금액"
        Me.ColumnHeader118.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader118.Width = 80
        Me.ColumnHeader123.Text = "납부일자"
        Me.ColumnHeader123.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader123.Width = 100
        Me.ColumnHeader89.Text = "납부방법"
        Me.ColumnHeader89.Width = 80
        Me.ColumnHeader90.Text = "금융기관"
        Me.ColumnHeader90.Width = 80
        Me.ColumnHeader91.Text = "할부"
        Me.ColumnHeader91.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader126.Text = "메모"
        Me.ColumnHeader126.Width = 200
        Me.chUserNameProduct.Text = "담당자"
        Me.chUserNameProduct.Width = 80
        Me.ColumnHeader128.Text = "현금영수증"
        Me.ColumnHeader128.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader128.Width = 80
        Me.ColumnHeader129.Text = "세금계산서"
        Me.ColumnHeader129.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader129.Width = 80
        Me.chLogisPayNew.Text = "배송"
        Me.chLogisPayNew.Width = 100
        '
        'stPayNewProduct
        '
        Me.stPayNewProduct.BackColor = System.Drawing.Color.Transparent
        Me.stPayNewProduct.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.stPayNewProduct.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.stPayNewProduct.Location = New System.Drawing.Point(1, 206)
        Me.stPayNewProduct.Name = "stPayNewProduct"
        Me.stPayNewProduct.Size = New System.Drawing.Size(1330, 23)
        Me.stPayNewProduct.TabIndex = 2
        '
        'Panel15
        '
        Me.Panel15.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel15.Controls.Add(Me.btnPayNewProductAdd)
        Me.Panel15.Controls.Add(Me.btnPayNewProductMore)
        Me.Panel15.Controls.Add(Me.chkMemberInfoPayNew)
        Me.Panel15.Controls.Add(Me.btnPayNewProductPrint)
        Me.Panel15.Controls.Add(Me.btnPayNewProductExcel)
        Me.Panel15.Controls.Add(Me.btnPayNewProductLogisAdd)
        Me.Panel15.Controls.Add(Me.dtpMemberInfoPayNew)
        Me.Panel15.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel15.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Panel15.Location = New System.Drawing.Point(1, 1)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(1330, 40)
        Me.Panel15.TabIndex = 0
        '
        'btnPayNewProductAdd
        '
        Me.btnPayNewProductAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPayNewProductAdd.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnPayNewProductAdd.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnPayNewProductAdd.ForeColor = System.Drawing.Color.SteelBlue
        Me.btnPayNewProductAdd.Location = New System.Drawing.Point(986, 8)
        Me.btnPayNewProductAdd.Name = "btnPayNewProductAdd"
        Me.btnPayNewProductAdd.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Microsoft
        Me.btnPayNewProductAdd.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnPayNewProductAdd.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnPayNewProductAdd.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnPayNewProductAdd.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnPayNewProductAdd.SetFocusMark = True
        Me.btnPayNewProductAdd.SetImageXGap = 0
        Me.btnPayNewProductAdd.SetImageYGap = 0
        Me.btnPayNewProductAdd.SetLeftRounding = True
        Me.btnPayNewProductAdd.SetOnOff = True
        Me.btnPayNewProductAdd.SetRightRounding = True
        Me.btnPayNewProductAdd.SetSubTextMode = False
        Me.btnPayNewProductAdd.SetXGap = 0
        Me.btnPayNewProductAdd.SetYGap = 0
        Me.btnPayNewProductAdd.Size = New System.Drawing.Size(80, 24)
        Me.btnPayNewProductAdd.TabIndex = 45
        Me.btnPayNewProductAdd.Text = "판매"
        Me.btnPayNewProductAdd.UseVisualStyleBackColor = False
        '
        'btnPayNewProductMore
        '
        Me.btnPayNewProductMore.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPayNewProductMore.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnPayNewProductMore.ForeColor = System.Drawing.Color.Black
        Me.btnPayNewProductMore.Image = My.Resources.Resources.resultset_down
        Me.btnPayNewProductMore.Location = New System.Drawing.Point(1162, 8)
        Me.btnPayNewProductMore.Name = "btnPayNewProductMore"
        Me.btnPayNewProductMore.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Microsoft
        Me.btnPayNewProductMore.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnPayNewProductMore.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnPayNewProductMore.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnPayNewProductMore.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnPayNewProductMore.SetFocusMark = True
        Me.btnPayNewProductMore.SetImageXGap = 0
        Me.btnPayNewProductMore.SetImageYGap = 0
        Me.btnPayNewProductMore.SetLeftRounding = True
        Me.btnPayNewProductMore.SetOnOff = True
        Me.btnPayNewProductMore.SetRightRounding = True
        Me.btnPayNewProductMore.SetSubTextMode = False
        Me.btnPayNewProductMore.SetXGap = 0
        Me.btnPayNewProductMore.SetYGap = 0
        Me.btnPayNewProductMore.Size = New System.Drawing.Size(80, 24)
        Me.btnPayNewProductMore.TabIndex = 42
        Me.btnPayNewProductMore.Text = "더보기"
        Me.btnPayNewProductMore.UseVisualStyleBackColor = False
        '
        'chkMemberInfoPayNew
        '
        Me.chkMemberInfoPayNew.BackColor = System.Drawing.Color.Transparent
        Me.chkMemberInfoPayNew.Checked = True
        Me.chkMemberInfoPayNew.EventEnabled = True
        Me.chkMemberInfoPayNew.fnGetText = " "
        Me.chkMemberInfoPayNew.Location = New System.Drawing.Point(8, 9)
        Me.chkMemberInfoPayNew.Name = "chkMemberInfoPayNew"
        Me.chkMemberInfoPayNew.Size = New System.Drawing.Size(24, 23)
        Me.chkMemberInfoPayNew.TabIndex = 37
        '
        'btnPayNewProductPrint
        '
        Me.btnPayNewProductPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPayNewProductPrint.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnPayNewProductPrint.ForeColor = System.Drawing.Color.Black
        Me.btnPayNewProductPrint.Image = My.Resources.Resources.printer
        Me.btnPayNewProductPrint.Location = New System.Drawing.Point(1290, 8)
        Me.btnPayNewProductPrint.Name = "btnPayNewProductPrint"
        Me.btnPayNewProductPrint.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Microsoft
        Me.btnPayNewProductPrint.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnPayNewProductPrint.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnPayNewProductPrint.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnPayNewProductPrint.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnPayNewProductPrint.SetFocusMark = True
        Me.btnPayNewProductPrint.SetImageXGap = 0
        Me.btnPayNewProductPrint.SetImageYGap = 0
        Me.btnPayNewProductPrint.SetLeftRounding = True
        Me.btnPayNewProductPrint.SetOnOff = True
        Me.btnPayNewProductPrint.SetRightRounding = True
        Me.btnPayNewProductPrint.SetSubTextMode = False
        Me.btnPayNewProductPrint.SetXGap = 0
        Me.btnPayNewProductPrint.SetYGap = 0
        Me.btnPayNewProductPrint.Size = New System.Drawing.Size(32, 24)
        Me.btnPayNewProductPrint.TabIndex = 7
        Me.btnPayNewProductPrint.Text = " "
        Me.btnPayNewProductPrint.UseVisualStyleBackColor = False
        '
        'btnPayNewProductExcel
        '
        Me.btnPayNewProductExcel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPayNewProductExcel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnPayNewProductExcel.ForeColor = System.Drawing.Color.Black
        Me.btnPayNewProductExcel.Image = My.Resources.Resources.excel
        Me.btnPayNewProductExcel.Location = New System.Drawing.Point(1250, 8)
        Me.btnPayNewProductExcel.Name = "btnPayNewProductExcel"
        Me.btnPayNewProductExcel.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Microsoft
        Me.btnPayNewProductExcel.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnPayNewProductExcel.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnPayNewProductExcel.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnPayNewProductExcel.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnPayNewProductExcel.SetFocusMark = True
        Me.btnPayNewProductExcel.SetImageXGap = 0
        Me.btnPayNewProductExcel.SetImageYGap = 0
        Me.btnPayNewProductExcel.SetLeftRounding = True
        Me.btnPayNewProductExcel.SetOnOff = True
        Me.btnPayNewProductExcel.SetRightRounding = True
        Me.btnPayNewProductExcel.SetSubTextMode = False
        Me.btnPayNewProductExcel.SetXGap = 0
        Me.btnPayNewProductExcel.SetYGap = 0
        Me.btnPayNewProductExcel.Size = New System.Drawing.Size(32, 24)
        Me.btnPayNewProductExcel.TabIndex = 6
        Me.btnPayNewProductExcel.Text = " "
        Me.btnPayNewProductExcel.UseVisualStyleBackColor = False
        '
        'btnPayNewProductLogisAdd
        '
        Me.btnPayNewProductLogisAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPayNewProductLogisAdd.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnPayNewProductLogisAdd.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnPayNewProductLogisAdd.ForeColor = System.Drawing.Color.SteelBlue
        Me.btnPayNewProductLogisAdd.Location = New System.Drawing.Point(1074, 8)
        Me.btnPayNewProductLogisAdd.Name = "btnPayNewProductLogisAdd"
        Me.btnPayNewProductLogisAdd.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Microsoft
        Me.btnPayNewProductLogisAdd.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnPayNewProductLogisAdd.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnPayNewProductLogisAdd.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnPayNewProductLogisAdd.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnPayNewProductLogisAdd.SetFocusMark = True
        Me.btnPayNewProductLogisAdd.SetImageXGap = 0
        Me.btnPayNewProductLogisAdd.SetImageYGap = 0
        Me.btnPayNewProductLogisAdd.SetLeftRounding = True
        Me.btnPayNewProductLogisAdd.SetOnOff = True
        Me.btnPayNewProductLogisAdd.SetRightRounding = True
        Me.btnPayNewProductLogisAdd.SetSubTextMode = False
        Me.btnPayNewProductLogisAdd.SetXGap = 0
        Me.btnPayNewProductLogisAdd.SetYGap = 0
        Me.btnPayNewProductLogisAdd.Size = New System.Drawing.Size(82, 24)
        Me.btnPayNewProductLogisAdd.TabIndex = 4
        Me.btnPayNewProductLogisAdd.Text = "배송 등록"
        Me.btnPayNewProductLogisAdd.UseVisualStyleBackColor = False
        '
        'dtpMemberInfoPayNew
        '
        Me.dtpMemberInfoPayNew.BackColor = System.Drawing.Color.WhiteSmoke
        Me.dtpMemberInfoPayNew.fnSetFastDateView = False
        Me.dtpMemberInfoPayNew.fnSetViewMode = RiverControl.rcDateTermSearch.ViewMode.Week
        Me.dtpMemberInfoPayNew.Location = New System.Drawing.Point(32, 8)
        Me.dtpMemberInfoPayNew.Name = "dtpMemberInfoPayNew"
        Me.dtpMemberInfoPayNew.Size = New System.Drawing.Size(304, 25)
        Me.dtpMemberInfoPayNew.TabIndex = 38
        '
        'tabMemberPayTransaction
        '
        Me.tabMemberPayTransaction.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.tabMemberPayTransaction.Controls.Add(Me.RiverPanel16)
        Me.tabMemberPayTransaction.Location = New System.Drawing.Point(4, 34)
        Me.tabMemberPayTransaction.Margin = New System.Windows.Forms.Padding(0)
        Me.tabMemberPayTransaction.Name = "tabMemberPayTransaction"
        Me.tabMemberPayTransaction.Padding = New System.Windows.Forms.Padding(5, 7, 7, 6)
        Me.tabMemberPayTransaction.Size = New System.Drawing.Size(1344, 243)
        Me.tabMemberPayTransaction.TabIndex = 19
        Me.tabMemberPayTransaction.Text = "매출"
        '
        'RiverPanel16
        '
        Me.RiverPanel16.Controls.Add(Me.lvPayNew)
        Me.RiverPanel16.Controls.Add(Me.stPayNew)
        Me.RiverPanel16.Controls.Add(Me.Panel18)
        Me.RiverPanel16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RiverPanel16.fnSetDiameter = 0
        Me.RiverPanel16.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.RiverPanel16.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.RiverPanel16.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.RiverPanel16.Location = New System.Drawing.Point(5, 7)
        Me.RiverPanel16.Name = "RiverPanel16"
        Me.RiverPanel16.Padding = New System.Windows.Forms.Padding(1)
        Me.RiverPanel16.Size = New System.Drawing.Size(1332, 230)
        Me.RiverPanel16.TabIndex = 41
        '
        'lvPayNew
        '
        Me.lvPayNew.AllowColumnReorder = True
        Me.lvPayNew.AutoNoResult = False
        Me.lvPayNew.AutoSort = True
        Me.lvPayNew.AutoSortEndUpdate = True
        Me.lvPayNew.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lvPayNew.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader108, Me.chShopNamePay, Me.ColumnHeader101, Me.ColumnHeader93, Me.ColumnHeader132, Me.ColumnHeader2, Me.ColumnHeader5, Me.ColumnHeader141, Me.ColumnHeader142, Me.ColumnHeader46, Me.ColumnHeader105, Me.ColumnHeader106, Me.ColumnHeader153, Me.ColumnHeader107, Me.ColumnHeader125, Me.ColumnHeader120, Me.ColumnHeader133, Me.ColumnHeader114, Me.ColumnHeader115, Me.ColumnHeader124, Me.chUserNamePayNew, Me.ColumnHeader130, Me.ColumnHeader131})
        Me.lvPayNew.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lvPayNew.fnSetColumnSizeSaveTF = True
        Me.lvPayNew.fnSetCopyTF = True
        Me.lvPayNew.fnSetDelTF = True
        Me.lvPayNew.fnUseFilterTF = False
        Me.lvPayNew.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lvPayNew.FullRowSelect = True
        Me.lvPayNew.GridLines = True
        Me.lvPayNew.HideSelection = False
        Me.lvPayNew.Location = New System.Drawing.Point(1, 41)
        Me.lvPayNew.MultiSelect = False
        Me.lvPayNew.Name = "lvPayNew"
        Me.lvPayNew.Size = New System.Drawing.Size(1330, 165)
        Me.lvPayNew.TabIndex = 1
        Me.lvPayNew.UseCompatibleStateImageBehavior = False
        Me.lvPayNew.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader108
        '
        Me.ColumnHeader108.Text = "판매일자"
        Me.ColumnHeader108.Width = 100
        '
        'chShopNamePay
        '
        Me.chShopNamePay.Text = "매장"
        Me.chShopNamePay.Width = 100
        '
        'ColumnHeader101
        '
        Me.ColumnHeader101.Text = "내역"
        Me.ColumnHeader101.Width = 150
        '
        'ColumnHeader93
        '
        Me.ColumnHeader93.Text = "옵션"
        Me.ColumnHeader93.Width = 100
        '
        'ColumnHeader132
        '
        Me.ColumnHeader132.Text = "수량"
        Me.ColumnHeader132.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "매입가"
        Me.ColumnHeader2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader2.Width = 80
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "단가"
        Me.ColumnHeader5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader5.Width = 80
        '
        'ColumnHeader141
        '
        Me.ColumnHeader141.Text = "공급가"
        Me.ColumnHeader141.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader141.Width = 80
        '
        'ColumnHeader142
        '
        Me.ColumnHeader142.Text = "부가세"
        Me.ColumnHeader142.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader142.Width = 80
        '
        'ColumnHeader46
        '
        Me.ColumnHeader46.Text = "합계"
        Me.ColumnHeader46.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader46.Width = 80
        '
        'ColumnHeader105
        '
        Me.ColumnHeader105.Text = "할인"
        Me.ColumnHeader105.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader105.Width = 80
        '
        'ColumnHeader106
        '
        Me.ColumnHeader106.Text = "미납"
        Me.ColumnHeader106.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader106.Width = 80
        '
        'ColumnHeader153
        '
        Me.ColumnHeader153.Text = "포인트"
        Me.ColumnHeader153.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader153.Width = 80
        '
        'ColumnHeader107
        '
        Me.ColumnHeader107.Text = "결제"
        Me.ColumnHeader107.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader107.Width = 80
        '
        'ColumnHeader125
        '
        Me.ColumnHeader125.Text = "이익"
        Me.ColumnHeader125.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader125.Width = 80
        '
        'ColumnHeader120
        '
        Me.ColumnHeader120.Text = "납부일자"
        Me.ColumnHeader120.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader120.Width = 100
        '
        'ColumnHeader133
        '
        Me.ColumnHeader133.Text = "납부방법"
        Me.ColumnHeader133.Width = 80
        '
        'ColumnHeader114
        '
        Me.ColumnHeader114.Text = "금융기관"
        Me.ColumnHeader114.Width = 80
        '
        'ColumnHeader115
        '
        Me.ColumnHeader115.Text = "할부"
        Me.ColumnHeader115.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ColumnHeader124
        '
        Me.ColumnHeader124.Text = "메모"
        Me.ColumnHeader124.Width = 200
        '
        'chUserNamePayNew
        '
        Me.chUserNamePayNew.Text = "수납자"
        Me.chUserNamePayNew.Width = 80
        '
        'ColumnHeader130
        '
        Me.ColumnHeader130.Text = "현금영수증"
        Me.ColumnHeader130.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader130.Width = 80
        '
        'ColumnHeader131
        '
        Me.ColumnHeader131.Text = "세금계산서"
        Me.ColumnHeader131.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader131.Width = 80
        '
        'stPayNew
        '
        Me.stPayNew.BackColor = System.Drawing.Color.Transparent
        Me.stPayNew.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.stPayNew.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.stPayNew.Location = New System.Drawing.Point(1, 206)
        Me.stPayNew.Name = "stPayNew"
        Me.stPayNew.Size = New System.Drawing.Size(1330, 23)
        Me.stPayNew.TabIndex = 2
        '
        'Panel18
        '
        Me.Panel18.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel18.Controls.Add(Me.chkSaleContainTF)
        Me.Panel18.Controls.Add(Me.btnPayNewMore)
        Me.Panel18.Controls.Add(Me.chkPayNewTF)
        Me.Panel18.Controls.Add(Me.btnPayNewPrint)
        Me.Panel18.Controls.Add(Me.btnPayNewExcel)
        Me.Panel18.Controls.Add(Me.dtpPayNew)
        Me.Panel18.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel18.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Panel18.Location = New System.Drawing.Point(1, 1)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(1330, 40)
        Me.Panel18.TabIndex = 0
        '
        'chkSaleContainTF
        '
        Me.chkSaleContainTF.BackColor = System.Drawing.Color.Transparent
        Me.chkSaleContainTF.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.chkSaleContainTF.Checked = True
        Me.chkSaleContainTF.fn3rdStatus = False
        Me.chkSaleContainTF.fnChecked = True
        Me.chkSaleContainTF.fnSelected = 0
        Me.chkSaleContainTF.fnSet3rdText = "Center"
        Me.chkSaleContainTF.fnSet3rdValue = "1"
        Me.chkSaleContainTF.fnSetOffText = "미포함"
        Me.chkSaleContainTF.fnSetOffValue = "2"
        Me.chkSaleContainTF.fnSetOnText = "할인포함"
        Me.chkSaleContainTF.fnSetOnValue = "0"
        Me.chkSaleContainTF.Location = New System.Drawing.Point(336, 8)
        Me.chkSaleContainTF.Name = "chkSaleContainTF"
        Me.chkSaleContainTF.Selected = 0
        Me.chkSaleContainTF.Size = New System.Drawing.Size(128, 24)
        Me.chkSaleContainTF.TabIndex = 44
        '
        'btnPayNewMore
        '
        Me.btnPayNewMore.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPayNewMore.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnPayNewMore.ForeColor = System.Drawing.Color.Black
        Me.btnPayNewMore.Image = My.Resources.Resources.resultset_down
        Me.btnPayNewMore.Location = New System.Drawing.Point(1162, 8)
        Me.btnPayNewMore.Name = "btnPayNewMore"
        Me.btnPayNewMore.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Microsoft
        Me.btnPayNewMore.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnPayNewMore.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnPayNewMore.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnPayNewMore.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnPayNewMore.SetFocusMark = True
        Me.btnPayNewMore.SetImageXGap = 0
        Me.btnPayNewMore.SetImageYGap = 0
        Me.btnPayNewMore.SetLeftRounding = True
        Me.btnPayNewMore.SetOnOff = True
        Me.btnPayNewMore.SetRightRounding = True
        Me.btnPayNewMore.SetSubTextMode = False
        Me.btnPayNewMore.SetXGap = 0
        Me.btnPayNewMore.SetYGap = 0
        Me.btnPayNewMore.Size = New System.Drawing.Size(80, 24)
        Me.btnPayNewMore.TabIndex = 43
        Me.btnPayNewMore.Text = "더보기"
        Me.btnPayNewMore.UseVisualStyleBackColor = False
        '
        'chkPayNewTF
        '
        Me.chkPayNewTF.BackColor = System.Drawing.Color.Transparent
        Me.chkPayNewTF.Checked = True
        Me.chkPayNewTF.EventEnabled = True
        Me.chkPayNewTF.fnGetText = " "
        Me.chkPayNewTF.Location = New System.Drawing.Point(8, 9)
        Me.chkPayNewTF.Name = "chkPayNewTF"
        Me.chkPayNewTF.Size = New System.Drawing.Size(24, 23)
        Me.chkPayNewTF.TabIndex = 37
        '
        'btnPayNewPrint
        '
        Me.btnPayNewPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPayNewPrint.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnPayNewPrint.ForeColor = System.Drawing.Color.Black
        Me.btnPayNewPrint.Image = My.Resources.Resources.printer
        Me.btnPayNewPrint.Location = New System.Drawing.Point(1290, 8)
        Me.btnPayNewPrint.Name = "btnPayNewPrint"
        Me.btnPayNewPrint.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Microsoft
        Me.btnPayNewPrint.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnPayNewPrint.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnPayNewPrint.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnPayNewPrint.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnPayNewPrint.SetFocusMark = True
        Me.btnPayNewPrint.SetImageXGap = 0
        Me.btnPayNewPrint.SetImageYGap = 0
        Me.btnPayNewPrint.SetLeftRounding = True
        Me.btnPayNewPrint.SetOnOff = True
        Me.btnPayNewPrint.SetRightRounding = True
        Me.btnPayNewPrint.SetSubTextMode = False
        Me.btnPayNewPrint.SetXGap = 0
        Me.btnPayNewPrint.SetYGap = 0
        Me.btnPayNewPrint.Size = New System.Drawing.Size(32, 24)
        Me.btnPayNewPrint.TabIndex = 7
        Me.btnPayNewPrint.Text = " "
        Me.btnPayNewPrint.UseVisualStyleBackColor = False
        '
        'btnPayNewExcel
        '
        Me.btnPayNewExcel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPayNewExcel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnPayNewExcel.ForeColor = System.Drawing.Color.Black
        Me.btnPayNewExcel.Image = My.Resources.Resources.excel
        Me.btnPayNewExcel.Location = New System.Drawing.Point(1250, 8)
        Me.btnPayNewExcel.Name = "btnPayNewExcel"
        Me.btnPayNewExcel.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Microsoft
        Me.btnPayNewExcel.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnPayNewExcel.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnPayNewExcel.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnPayNewExcel.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnPayNewExcel.SetFocusMark = True
        Me.btnPayNewExcel.SetImageXGap = 0
        Me.btnPayNewExcel.SetImageYGap = 0
        Me.btnPayNewExcel.SetLeftRounding = True
        Me.btnPayNewExcel.SetOnOff = True
        Me.btnPayNewExcel.SetRightRounding = True
        Me.btnPayNewExcel.SetSubTextMode = False
        Me.btnPayNewExcel.SetXGap = 0
        Me.btnPayNewExcel.SetYGap = 0
        Me.btnPayNewExcel.Size = New System.Drawing.Size(32, 24)
        Me.btnPayNewExcel.TabIndex = 6
        Me.btnPayNewExcel.Text = " "
        Me.btnPayNewExcel.UseVisualStyleBackColor = False
        '
        'dtpPayNew
        '
        Me.dtpPayNew.BackColor = System.Drawing.Color.WhiteSmoke
        Me.dtpPayNew.fnSetFastDateView = False
        Me.dtpPayNew.fnSetViewMode = RiverControl.rcDateTermSearch.ViewMode.Week
        Me.dtpPayNew.Location = New System.Drawing.Point(32, 8)
        Me.dtpPayNew.Name = "dtpPayNew"
        Me.dtpPayNew.Size = New System.Drawing.Size(304, 25)
        Me.dtpPayNew.TabIndex = 38
        '
        'tabMemberPayment
        '
        Me.tabMemberPayment.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.tabMemberPayment.Controls.Add(Me.RiverPanel8)
        Me.tabMemberPayment.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.tabMemberPayment.Location = New System.Drawing.Point(4, 34)
        Me.tabMemberPayment.Margin = New System.Windows.Forms.Padding(0)
        Me.tabMemberPayment.Name = "tabMemberPayment"
        Me.tabMemberPayment.Padding = New System.Windows.Forms.Padding(5, 7, 7, 6)
        Me.tabMemberPayment.Size = New System.Drawing.Size(1344, 243)
        Me.tabMemberPayment.TabIndex = 1
        Me.tabMemberPayment.Text = "판매"
        '
        'RiverPanel8
        '
        Me.RiverPanel8.Controls.Add(Me.lvMemberInfoPayment)
        Me.RiverPanel8.Controls.Add(Me.stMemberInfoPayment)
        Me.RiverPanel8.Controls.Add(Me.Panel3)
        Me.RiverPanel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RiverPanel8.fnSetDiameter = 0
        Me.RiverPanel8.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.RiverPanel8.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.RiverPanel8.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.RiverPanel8.Location = New System.Drawing.Point(5, 7)
        Me.RiverPanel8.Name = "RiverPanel8"
        Me.RiverPanel8.Padding = New System.Windows.Forms.Padding(1)
        Me.RiverPanel8.Size = New System.Drawing.Size(1332, 230)
        Me.RiverPanel8.TabIndex = 40
        '
        'lvMemberInfoPayment
        '
        Me.lvMemberInfoPayment.AllowColumnReorder = True
        Me.lvMemberInfoPayment.AutoNoResult = False
        Me.lvMemberInfoPayment.AutoSort = True
        Me.lvMemberInfoPayment.AutoSortEndUpdate = True
        Me.lvMemberInfoPayment.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lvMemberInfoPayment.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader3, Me.ColumnHeader13, Me.ColumnHeader51, Me.ColumnHeader14, Me.ColumnHeader44, Me.ColumnHeader45, Me.ColumnHeader154, Me.ColumnHeader16, Me.ColumnHeader18, Me.ColumnHeader17, Me.ColumnHeader6, Me.ColumnHeader83, Me.ColumnHeader49, Me.ColumnHeader24, Me.ColumnHeader78, Me.ColumnHeader41, Me.chUserNamePay, Me.ColumnHeader75, Me.ColumnHeader76, Me.chLogis})
        Me.lvMemberInfoPayment.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lvMemberInfoPayment.fnSetColumnSizeSaveTF = True
        Me.lvMemberInfoPayment.fnSetCopyTF = True
        Me.lvMemberInfoPayment.fnSetDelTF = True
        Me.lvMemberInfoPayment.fnUseFilterTF = False
        Me.lvMemberInfoPayment.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lvMemberInfoPayment.FullRowSelect = True
        Me.lvMemberInfoPayment.GridLines = True
        Me.lvMemberInfoPayment.HideSelection = False
        Me.lvMemberInfoPayment.Location = New System.Drawing.Point(1, 41)
        Me.lvMemberInfoPayment.MultiSelect = False
        Me.lvMemberInfoPayment.Name = "lvMemberInfoPayment"
        Me.lvMemberInfoPayment.Size = New System.Drawing.Size(1330, 165)
        Me.lvMemberInfoPayment.TabIndex = 1
        Me.lvMemberInfoPayment.UseCompatibleStateImageBehavior = False
        Me.lvMemberInfoPayment.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "유형"
        '
        'ColumnHeader13
        '
        Me.ColumnHeader13.Text = "판매내역"
        Me.ColumnHeader13.Width = 180
        '
        'ColumnHeader51
        '
        Me.ColumnHeader51.Text = "옵션"
        Me.ColumnHeader51.Width = 83
        '
        'ColumnHeader14
        '
        Me.ColumnHeader14.Text = "수량"
        Me.ColumnHeader14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ColumnHeader44
        '
        Me.ColumnHeader44.Text = "할인"
        Me.ColumnHeader44.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader44.Width = 80
        '
        'ColumnHeader45
        '
        Me.ColumnHeader45.Text = "미납"
        Me.ColumnHeader45.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader45.Width = 80
        '
        'ColumnHeader154
        '
        Me.ColumnHeader154.Text = "포인트"
        Me.ColumnHeader154.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader154.Width = 80
        '
        'ColumnHeader16
        '
        Me.ColumnHeader16.Text = "금액"
        Me.ColumnHeader16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader16.Width = 80
        '
        'ColumnHeader18
        '
        Me.ColumnHeader18.Text = "판매일자"
        Me.ColumnHeader18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader18.Width = 100
        '
        'ColumnHeader17
        '
        Me.ColumnHeader17.Text = "납부방법"
        Me.ColumnHeader17.Width = 80
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "금융기관"
        Me.ColumnHeader6.Width = 80
        '
        'ColumnHeader83
        '
        Me.ColumnHeader83.Text = "할부"
        Me.ColumnHeader83.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ColumnHeader49
        '
        Me.ColumnHeader49.Text = "납부일자"
        Me.ColumnHeader49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader49.Width = 100
        '
        'ColumnHeader24
        '
        Me.ColumnHeader24.Text = "이용기간"
        Me.ColumnHeader24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader24.Width = 80
        '
        'ColumnHeader78
        '
        Me.ColumnHeader78.Text = "남은횟수"
        Me.ColumnHeader78.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader78.Width = 80
        '
        'ColumnHeader41
        '
        Me.ColumnHeader41.Text = "메모"
        Me.ColumnHeader41.Width = 200
        '
        'chUserNamePay
        '
        Me.chUserNamePay.Text = "수납자"
        Me.chUserNamePay.Width = 80
        '
        'ColumnHeader75
        '
        Me.ColumnHeader75.Text = "현금영수증"
        Me.ColumnHeader75.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader75.Width = 80
        '
        'ColumnHeader76
        '
        Me.ColumnHeader76.Text = "세금계산서"
        Me.ColumnHeader76.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader76.Width = 80
        '
        'chLogis
        '
        Me.chLogis.Text = "배송"
        Me.chLogis.Width = 100
        '
        'stMemberInfoPayment
        '
        Me.stMemberInfoPayment.BackColor = System.Drawing.Color.Transparent
        Me.stMemberInfoPayment.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.stMemberInfoPayment.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.stMemberInfoPayment.Location = New System.Drawing.Point(1, 206)
        Me.stMemberInfoPayment.Name = "stMemberInfoPayment"
        Me.stMemberInfoPayment.Size = New System.Drawing.Size(1330, 23)
        Me.stMemberInfoPayment.TabIndex = 2
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel3.Controls.Add(Me.btnPaymentMore)
        Me.Panel3.Controls.Add(Me.chkMemberInfoPayment)
        Me.Panel3.Controls.Add(Me.btnCouponUseList)
        Me.Panel3.Controls.Add(Me.btnMemberPaymentAdd)
        Me.Panel3.Controls.Add(Me.btnMemberPaymentPrint)
        Me.Panel3.Controls.Add(Me.btnMemberPaymentExcel)
        Me.Panel3.Controls.Add(Me.dtpMemberInfoPayment)
        Me.Panel3.Controls.Add(Me.cboProductType)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(1, 1)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1330, 40)
        Me.Panel3.TabIndex = 0
        '
        'btnPaymentMore
        '
        Me.btnPaymentMore.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPaymentMore.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnPaymentMore.ForeColor = System.Drawing.Color.Black
        Me.btnPaymentMore.Image = My.Resources.Resources.resultset_down
        Me.btnPaymentMore.Location = New System.Drawing.Point(1162, 8)
        Me.btnPaymentMore.Name = "btnPaymentMore"
        Me.btnPaymentMore.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Microsoft
        Me.btnPaymentMore.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnPaymentMore.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnPaymentMore.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnPaymentMore.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnPaymentMore.SetFocusMark = True
        Me.btnPaymentMore.SetImageXGap = 0
        Me.btnPaymentMore.SetImageYGap = 0
        Me.btnPaymentMore.SetLeftRounding = True
        Me.btnPaymentMore.SetOnOff = True
        Me.btnPaymentMore.SetRightRounding = True
        Me.btnPaymentMore.SetSubTextMode = False
        Me.btnPaymentMore.SetXGap = 0
        Me.btnPaymentMore.SetYGap = 0
        Me.btnPaymentMore.Size = New System.Drawing.Size(80, 24)
        Me.btnPaymentMore.TabIndex = 41
        Me.btnPaymentMore.Text = "더보기"
        Me.btnPaymentMore.UseVisualStyleBackColor = False
        '
        'chkMemberInfoPayment
        '
        Me.chkMemberInfoPayment.BackColor = System.Drawing.Color.Transparent
        Me.chkMemberInfoPayment.Checked = True
        Me.chkMemberInfoPayment.EventEnabled = True
        Me.chkMemberInfoPayment.fnGetText = " "
        Me.chkMemberInfoPayment.Location = New System.Drawing.Point(8, 9)
        Me.chkMemberInfoPayment.Name = "chkMemberInfoPayment"
        Me.chkMemberInfoPayment.Size = New System.Drawing.Size(24, 23)
        Me.chkMemberInfoPayment.TabIndex = 37
        '
        'btnCouponUseList
        '
        Me.btnCouponUseList.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCouponUseList.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnCouponUseList.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnCouponUseList.ForeColor = System.Drawing.Color.SteelBlue
        Me.btnCouponUseList.Location = New System.Drawing.Point(1074, 8)
        Me.btnCouponUseList.Name = "btnCouponUseList"
        Me.btnCouponUseList.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Microsoft
        Me.btnCouponUseList.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnCouponUseList.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnCouponUseList.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnCouponUseList.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnCouponUseList.SetFocusMark = True
        Me.btnCouponUseList.SetImageXGap = 0
        Me.btnCouponUseList.SetImageYGap = 0
        Me.btnCouponUseList.SetLeftRounding = True
        Me.btnCouponUseList.SetOnOff = True
        Me.btnCouponUseList.SetRightRounding = True
        Me.btnCouponUseList.SetSubTextMode = False
        Me.btnCouponUseList.SetXGap = 0
        Me.btnCouponUseList.SetYGap = 0
        Me.btnCouponUseList.Size = New System.Drawing.Size(80, 24)
        Me.btnCouponUseList.TabIndex = 3
        Me.btnCouponUseList.Text = "쿠폰 차감"
        Me.btnCouponUseList.UseVisualStyleBackColor = False
        '
        'btnMemberPaymentAdd
        '
        Me.btnMemberPaymentAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnMemberPaymentAdd.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnMemberPaymentAdd.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnMemberPaymentAdd.ForeColor = System.Drawing.Color.SteelBlue
        Me.btnMemberPaymentAdd.Location = New System.Drawing.Point(986, 8)
        Me.btnMemberPaymentAdd.Name = "btnMemberPaymentAdd"
        Me.btnMemberPaymentAdd.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Microsoft
        Me.btnMemberPaymentAdd.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMemberPaymentAdd.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMemberPaymentAdd.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMemberPaymentAdd.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMemberPaymentAdd.SetFocusMark = True
        Me.btnMemberPaymentAdd.SetImageXGap = 0
        Me.btnMemberPaymentAdd.SetImageYGap = 0
        Me.btnMemberPaymentAdd.SetLeftRounding = True
        Me.btnMemberPaymentAdd.SetOnOff = True
        Me.btnMemberPaymentAdd.SetRightRounding = True
        Me.btnMemberPaymentAdd.SetSubTextMode = False
        Me.btnMemberPaymentAdd.SetXGap = 0
        Me.btnMemberPaymentAdd.SetYGap = 0
        Me.btnMemberPaymentAdd.Size = New System.Drawing.Size(80, 24)
        Me.btnMemberPaymentAdd.TabIndex = 2
        Me.btnMemberPaymentAdd.Text = "판매 등록"
        Me.btnMemberPaymentAdd.UseVisualStyleBackColor = False
        '
        'btnMemberPaymentPrint
        '
        Me.btnMemberPaymentPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnMemberPaymentPrint.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnMemberPaymentPrint.ForeColor = System.Drawing.Color.Black
        Me.btnMemberPaymentPrint.Image = My.Resources.Resources.printer
        Me.btnMemberPaymentPrint.Location = New System.Drawing.Point(1290, 8)
        Me.btnMemberPaymentPrint.Name = "btnMemberPaymentPrint"
        Me.btnMemberPaymentPrint.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Microsoft
        Me.btnMemberPaymentPrint.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMemberPaymentPrint.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMemberPaymentPrint.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMemberPaymentPrint.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMemberPaymentPrint.SetFocusMark = True
        Me.btnMemberPaymentPrint.SetImageXGap = 0
        Me.btnMemberPaymentPrint.SetImageYGap = 0
        Me.btnMemberPaymentPrint.SetLeftRounding = True
        Me.btnMemberPaymentPrint.SetOnOff = True
        Me.btnMemberPaymentPrint.SetRightRounding = True
        Me.btnMemberPaymentPrint.SetSubTextMode = False
        Me.btnMemberPaymentPrint.SetXGap = 0
        Me.btnMemberPaymentPrint.SetYGap = 0
        Me.btnMemberPaymentPrint.Size = New System.Drawing.Size(32, 24)
        Me.btnMemberPaymentPrint.TabIndex = 7
        Me.btnMemberPaymentPrint.Text = " "
        Me.btnMemberPaymentPrint.UseVisualStyleBackColor = False
        '
        'btnMemberPaymentExcel
        '
        Me.btnMemberPaymentExcel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnMemberPaymentExcel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnMemberPaymentExcel.ForeColor = System.Drawing.Color.Black
        Me.btnMemberPaymentExcel.Image = My.Resources.Resources.excel
        Me.btnMemberPaymentExcel.Location = New System.Drawing.Point(1250, 8)
        Me.btnMemberPaymentExcel.Name = "btnMemberPaymentExcel"
        Me.btnMemberPaymentExcel.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Microsoft
        Me.btnMemberPaymentExcel.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMemberPaymentExcel.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMemberPaymentExcel.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMemberPaymentExcel.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMemberPaymentExcel.SetFocusMark = True
        Me.btnMemberPaymentExcel.SetImageXGap = 0
        Me.btnMemberPaymentExcel.SetImageYGap = 0
        Me.btnMemberPaymentExcel.SetLeftRounding = True
        Me.btnMemberPaymentExcel.SetOnOff = True
        Me.btnMemberPaymentExcel.SetRightRounding = True
        Me.btnMemberPaymentExcel.SetSubTextMode = False
        Me.btnMemberPaymentExcel.SetXGap = 0
        Me.btnMemberPaymentExcel.SetYGap = 0
        Me.btnMemberPaymentExcel.Size = New System.Drawing.Size(32, 24)
        Me.btnMemberPaymentExcel.TabIndex = 6
        Me.btnMemberPaymentExcel.Text = " "
        Me.btnMemberPaymentExcel.UseVisualStyleBackColor = False
        '
        'dtpMemberInfoPayment
        '
        Me.dtpMemberInfoPayment.BackColor = System.Drawing.Color.WhiteSmoke
        Me.dtpMemberInfoPayment.fnSetFastDateView = False
        Me.dtpMemberInfoPayment.fnSetViewMode = RiverControl.rcDateTermSearch.ViewMode.Week
        Me.dtpMemberInfoPayment.Location = New System.Drawing.Point(32, 8)
        Me.dtpMemberInfoPayment.Name = "dtpMemberInfoPayment"
        Me.dtpMemberInfoPayment.Size = New System.Drawing.Size(304, 25)
        Me.dtpMemberInfoPayment.TabIndex = 38
        '
        'cboProductType
        '
        Me.cboProductType.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboProductType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboProductType.fnSetDefaultTextColor = True
        Me.cboProductType.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboProductType.ItemHeight = 19
        Me.cboProductType.Location = New System.Drawing.Point(336, 8)
        Me.cboProductType.Name = "cboProductType"
        Me.cboProductType.Size = New System.Drawing.Size(64, 25)
        Me.cboProductType.TabIndex = 40
        '
        'tabMemberPlan
        '
        Me.tabMemberPlan.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.tabMemberPlan.Controls.Add(Me.RiverPanel6)
        Me.tabMemberPlan.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.tabMemberPlan.Location = New System.Drawing.Point(4, 34)
        Me.tabMemberPlan.Margin = New System.Windows.Forms.Padding(0)
        Me.tabMemberPlan.Name = "tabMemberPlan"
        Me.tabMemberPlan.Padding = New System.Windows.Forms.Padding(5, 7, 7, 6)
        Me.tabMemberPlan.Size = New System.Drawing.Size(1344, 243)
        Me.tabMemberPlan.TabIndex = 20
        Me.tabMemberPlan.Text = "일정"
        '
        'RiverPanel6
        '
        Me.RiverPanel6.Controls.Add(Me.lvMemberInfoPlan)
        Me.RiverPanel6.Controls.Add(Me.stMemberInfoPlan)
        Me.RiverPanel6.Controls.Add(Me.Panel9)
        Me.RiverPanel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RiverPanel6.fnSetDiameter = 0
        Me.RiverPanel6.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.RiverPanel6.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.RiverPanel6.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.RiverPanel6.Location = New System.Drawing.Point(5, 7)
        Me.RiverPanel6.Name = "RiverPanel6"
        Me.RiverPanel6.Padding = New System.Windows.Forms.Padding(1)
        Me.RiverPanel6.Size = New System.Drawing.Size(1332, 230)
        Me.RiverPanel6.TabIndex = 42
        '
        'lvMemberInfoPlan
        '
        Me.lvMemberInfoPlan.AllowColumnReorder = True
        Me.lvMemberInfoPlan.AutoNoResult = False
        Me.lvMemberInfoPlan.AutoSort = True
        Me.lvMemberInfoPlan.AutoSortEndUpdate = True
        Me.lvMemberInfoPlan.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lvMemberInfoPlan.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader147, Me.ColumnHeader33, Me.ColumnHeader36, Me.ColumnHeader37, Me.ColumnHeader144, Me.ColumnHeader145})
        Me.lvMemberInfoPlan.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lvMemberInfoPlan.fnSetColumnSizeSaveTF = True
        Me.lvMemberInfoPlan.fnSetCopyTF = True
        Me.lvMemberInfoPlan.fnSetDelTF = True
        Me.lvMemberInfoPlan.fnUseFilterTF = False
        Me.lvMemberInfoPlan.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lvMemberInfoPlan.FullRowSelect = True
        Me.lvMemberInfoPlan.GridLines = True
        Me.lvMemberInfoPlan.HideSelection = False
        Me.lvMemberInfoPlan.Location = New System.Drawing.Point(1, 41)
        Me.lvMemberInfoPlan.MultiSelect = False
        Me.lvMemberInfoPlan.Name = "lvMemberInfoPlan"
        Me.lvMemberInfoPlan.Size = New System.Drawing.Size(1330, 165)
        Me.lvMemberInfoPlan.TabIndex = 1
        Me.lvMemberInfoPlan.UseCompatibleStateImageBehavior = False
        Me.lvMemberInfoPlan.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "일정"
        Me.ColumnHeader1.Width = 100
        '
        'ColumnHeader147
        '
        Me.ColumnHeader147.Text = "요일"
        Me.ColumnHeader147.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader147.Width = 40
        '
        'ColumnHeader33
        '
        Me.ColumnHeader33.Text = "시간"
        Me.ColumnHeader33.Width = 80
        '
        'ColumnHeader36
        '
        Me.ColumnHeader36.Text = "제목"
        Me.ColumnHeader36.Width = 400
        '
        'ColumnHeader37
        '
        Me.ColumnHeader37.Text = "알림"
        Me.ColumnHeader37.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ColumnHeader144
        '
        Me.ColumnHeader144.Text = "중요"
        Me.ColumnHeader144.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ColumnHeader145
        '
        Me.ColumnHeader145.Text = "완료"
        Me.ColumnHeader145.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'stMemberInfoPlan
        '
        Me.stMemberInfoPlan.BackColor = System.Drawing.Color.Transparent
        Me.stMemberInfoPlan.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.stMemberInfoPlan.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.stMemberInfoPlan.Location = New System.Drawing.Point(1, 206)
        Me.stMemberInfoPlan.Name = "stMemberInfoPlan"
        Me.stMemberInfoPlan.Size = New System.Drawing.Size(1330, 23)
        Me.stMemberInfoPlan.TabIndex = 2
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel9.Controls.Add(Me.btnMemberPlanModify)
        Me.Panel9.Controls.Add(Me.btnMemberPlanRemove)
        Me.Panel9.Controls.Add(Me.chkMemberPlanDate)
        Me.Panel9.Controls.Add(Me.btnMemberPlanAdd)
        Me.Panel9.Controls.Add(Me.btnMemberPlanPrint)
        Me.Panel9.Controls.Add(Me.btnMemberPlanExcel)
        Me.Panel9.Controls.Add(Me.dtpMemberPlanDate)
        Me.Panel9.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel9.Location = New System.Drawing.Point(1, 1)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(1330, 40)
        Me.Panel9.TabIndex = 0
        '
        'btnMemberPlanModify
        '
        Me.btnMemberPlanModify.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnMemberPlanModify.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnMemberPlanModify.ForeColor = System.Drawing.Color.Black
        Me.btnMemberPlanModify.Location = New System.Drawing.Point(1074, 8)
        Me.btnMemberPlanModify.Name = "btnMemberPlanModify"
        Me.btnMemberPlanModify.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Microsoft
        Me.btnMemberPlanModify.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMemberPlanModify.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMemberPlanModify.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMemberPlanModify.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMemberPlanModify.SetFocusMark = True
        Me.btnMemberPlanModify.SetImageXGap = 0
        Me.btnMemberPlanModify.SetImageYGap = 0
        Me.btnMemberPlanModify.SetLeftRounding = True
    End Sub

End Class
