Partial Class frmProductInfo
    Inherits RenriLia.frm00ShowDialog

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.stMemberPayment = New RiverControl.rcStatusLabel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.btnMemberPaymentKeyword = New RiverControl.RiverButton()
        Me.txtMemberPaymentKeyword = New RiverControl.RiverTextBox()
        Me.btnMemberPaymentPrint = New RiverControl.RiverButton()
        Me.btnMemberPaymentExcel = New RiverControl.RiverButton()
        Me.btnProductStockAdd = New RiverControl.RiverButton()
        Me.lvMemberPayment = New RiverControl.RiverLsitView()
        Me.ColumnHeader1 = New ColumnHeader()
        Me.ColumnHeader7 = New ColumnHeader()
        Me.ColumnHeader8 = New ColumnHeader()
        Me.ColumnHeader9 = New ColumnHeader()
        Me.ColumnHeader10 = New ColumnHeader()
        Me.ColumnHeader11 = New ColumnHeader()
        Me.ColumnHeader12 = New ColumnHeader()
        Me.ColumnHeader15 = New ColumnHeader()
        Me.ColumnHeader19 = New ColumnHeader()
        Me.ColumnHeader20 = New ColumnHeader()
        Me.ColumnHeader21 = New ColumnHeader()
        Me.chUserName = New ColumnHeader()
        Me.ColumnHeader23 = New ColumnHeader()
        Me.ColumnHeader25 = New ColumnHeader()
        Me.ColumnHeader26 = New ColumnHeader()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.lvProductStock = New RiverControl.RiverLsitView()
        Me.ColumnHeader49 = New ColumnHeader()
        Me.ColumnHeader32 = New ColumnHeader()
        Me.ColumnHeader33 = New ColumnHeader()
        Me.ColumnHeader38 = New ColumnHeader()
        Me.ColumnHeader39 = New ColumnHeader()
        Me.ColumnHeader40 = New ColumnHeader()
        Me.ColumnHeader41 = New ColumnHeader()
        Me.ColumnHeader42 = New ColumnHeader()
        Me.ColumnHeader43 = New ColumnHeader()
        Me.ColumnHeader44 = New ColumnHeader()
        Me.ColumnHeader45 = New ColumnHeader()
        Me.ColumnHeader46 = New ColumnHeader()
        Me.ColumnHeader47 = New ColumnHeader()
        Me.ColumnHeader48 = New ColumnHeader()
        Me.cboStockDiv = New RiverControl.RiverCombo()
        Me.ColumnHeader3 = New ColumnHeader()
        Me.ColumnHeader5 = New ColumnHeader()
        Me.ColumnHeader6 = New ColumnHeader()
        Me.ColumnHeader13 = New ColumnHeader()
        Me.ColumnHeader14 = New ColumnHeader()
        Me.tabStockGraph = New TabPage()
        Me.RiverPanel2 = New RiverControl.RiverPanel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.dtpStockChart = New RiverControl.rcDateTermSearch()
        Me.chartStockGraph = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.dtpMemberPayment = New RiverControl.rcDateTermSearch()
        Me.ColumnHeader2 = New ColumnHeader()
        Me.ColumnHeader4 = New ColumnHeader()
        Me.ColumnHeader16 = New ColumnHeader()
        Me.tabStockList = New TabPage()
        Me.RiverPanel3 = New RiverControl.RiverPanel()
        Me.lvStockList = New RiverControl.RiverLsitView()
        Me.ColumnHeader17 = New ColumnHeader()
        Me.ColumnHeader18 = New ColumnHeader()
        Me.ColumnHeader24 = New ColumnHeader()
        Me.Panel5 = New Panel()
        Me.Panel6 = New Panel()
        Me.pnlMainArea = New System.Windows.Forms.Panel()
        Me.pnlBase = New System.Windows.Forms.Panel()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtProductGroup = New RiverControl.RiverTextBox()
        Me.txtProductCode = New RiverControl.RiverTextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtProductName = New RiverControl.RiverTextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtProductPriceIn = New RiverControl.RiverTextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.txtProductPrice = New RiverControl.RiverTextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txtProductBrandName = New RiverControl.RiverTextBox()
        Me.txtProductUnitName = New RiverControl.RiverTextBox()
        Me.txtProductStdName = New RiverControl.RiverTextBox()
        Me.txtAgentName = New RiverControl.RiverTextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtStockCount = New RiverControl.RiverTextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtStableCount = New RiverControl.RiverTextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtTaxFreeDiv = New RiverControl.RiverTextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtBarCode = New RiverControl.RiverTextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtProductDesc = New RiverControl.RiverTextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Splitter2 = New System.Windows.Forms.Splitter()
        Me.pnlDetail = New System.Windows.Forms.Panel()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.tabProductStock = New System.Windows.Forms.TabPage()
        Me.RiverPanel8 = New RiverControl.RiverPanel()
        Me.stProductStock = New RiverControl.rcStatusLabel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.btnProductStockKeyword = New RiverControl.RiverButton()
        Me.txtProductStockKeyword = New RiverControl.RiverTextBox()
        Me.btnProductStockPrint = New RiverControl.RiverButton()
        Me.btnProductStockExcel = New RiverControl.RiverButton()
        Me.btnProductStockModify = New RiverControl.RiverButton()
        Me.btnProductStockRemove = New RiverControl.RiverButton()
        Me.tabStockReal = New System.Windows.Forms.TabPage()
        Me.RiverPanel11 = New RiverControl.RiverPanel()
        Me.lvStockReal = New RiverControl.RiverLsitView()
        Me.stStockReal = New RiverControl.rcStatusLabel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.btnStockRealKeyword = New RiverControl.RiverButton()
        Me.txtStockRealKeyword = New RiverControl.RiverTextBox()
        Me.btnStockRealAdd = New RiverControl.RiverButton()
        Me.btnStockRealPrint = New RiverControl.RiverButton()
        Me.btnStockRealExcel = New RiverControl.RiverButton()
        Me.btnStockRealModify = New RiverControl.RiverButton()
        Me.btnStockRealRemove = New RiverControl.RiverButton()
        Me.tabMemberPayment = New System.Windows.Forms.TabPage()
        Me.RiverPanel1 = New RiverControl.RiverPanel()
        Me.ColumnHeader27 = New ColumnHeader()
        Me.ColumnHeader28 = New ColumnHeader()
        Me.ColumnHeader30 = New ColumnHeader()
        Me.ColumnHeader31 = New ColumnHeader()
        Me.stStockList = New RiverControl.rcStatusLabel()
        Me.btnStockListKeyword = New RiverControl.RiverButton()
        Me.txtStockListKeyword = New RiverControl.RiverTextBox()
        Me.btnStockListPrint = New RiverControl.RiverButton()
        Me.btnStockListExcel = New RiverControl.RiverButton()
        Me.dtpStockList = New RiverControl.rcDateTermSearch()
        Me.btnStockListModify = New RiverControl.RiverButton()
        Me.btnMemberInfo = New RiverControl.RiverButton()
        Me.tabMemberGraph = New TabPage()
        Me.RiverPanel4 = New RiverControl.RiverPanel()
        Me.chartMemberGraph = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.dtpMemberChart = New RiverControl.rcDateTermSearch()
        Me.SuspendLayout()
        Me.pnlMainArea.Controls.AddRange(New System.Windows.Forms.Control() {Me.pnlDetail, Me.Splitter2, Me.pnlBase})
        Me.pnlMainArea.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlMainArea.Name = "pnlMainArea"
        Me.Splitter2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Splitter2.Name = "Splitter2"
        Me.pnlBase.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label11, Me.txtProductGroup, Me.Label12, Me.txtProductCode, Me.Label2, Me.txtProductName, Me.Label19, Me.txtProductPriceIn, Me.Label22, Me.txtProductPrice, Me.Label5, Me.txtProductBrandName, Me.Label16, Me.txtProductUnitName, Me.Label1, Me.txtProductStdName, Me.Label4, Me.txtAgentName, Me.Label8, Me.txtTaxFreeDiv, Me.Label3, Me.txtStockCount, Me.Label6, Me.txtStableCount, Me.Label7, Me.txtBarCode, Me.Label9, Me.txtProductDesc})
        Me.pnlBase.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlBase.Name = "pnlBase"
        Me.pnlBase.Height = 200
        Me.Label11.Location = New System.Drawing.Point(8, 8)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(88, 25)
        Me.Label11.Text = "상품 그룹"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtProductGroup.Location = New System.Drawing.Point(104, 8)
        Me.txtProductGroup.Name = "txtProductGroup"
        Me.txtProductGroup.Size = New System.Drawing.Size(184, 25)
        Me.Label12.Location = New System.Drawing.Point(8, 40)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(88, 25)
        Me.Label12.Text = "상품 코드"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtProductCode.Location = New System.Drawing.Point(104, 40)
        Me.txtProductCode.Name = "txtProductCode"
        Me.txtProductCode.Size = New System.Drawing.Size(184, 25)
        Me.Label2.Location = New System.Drawing.Point(8, 72)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(88, 25)
        Me.Label2.Text = "상품명"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtProductName.Location = New System.Drawing.Point(104, 72)
        Me.txtProductName.Name = "txtProductName"
        Me.txtProductName.Size = New System.Drawing.Size(184, 25)
        Me.Label19.Location = New System.Drawing.Point(8, 104)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(88, 25)
        Me.Label19.Text = "입고가"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtProductPriceIn.Location = New System.Drawing.Point(104, 104)
        Me.txtProductPriceIn.Name = "txtProductPriceIn"
        Me.txtProductPriceIn.Size = New System.Drawing.Size(184, 25)
        Me.Label22.Location = New System.Drawing.Point(8, 136)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(88, 25)
        Me.Label22.Text = "판매가"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtProductPrice.Location = New System.Drawing.Point(104, 136)
        Me.txtProductPrice.Name = "txtProductPrice"
        Me.txtProductPrice.Size = New System.Drawing.Size(184, 25)
        Me.Label5.Location = New System.Drawing.Point(304, 8)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(88, 25)
        Me.Label5.Text = "브랜드"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtProductBrandName.Location = New System.Drawing.Point(400, 8)
        Me.txtProductBrandName.Name = "txtProductBrandName"
        Me.txtProductBrandName.Size = New System.Drawing.Size(184, 25)
        Me.Label16.Location = New System.Drawing.Point(304, 40)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(88, 25)
        Me.Label16.Text = "단위"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtProductUnitName.Location = New System.Drawing.Point(400, 40)
        Me.txtProductUnitName.Name = "txtProductUnitName"
        Me.txtProductUnitName.Size = New System.Drawing.Size(184, 25)
        Me.Label1.Location = New System.Drawing.Point(304, 72)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(88, 25)
        Me.Label1.Text = "규격"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtProductStdName.Location = New System.Drawing.Point(400, 72)
        Me.txtProductStdName.Name = "txtProductStdName"
        Me.txtProductStdName.Size = New System.Drawing.Size(184, 25)
        Me.Label4.Location = New System.Drawing.Point(304, 104)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(88, 25)
        Me.Label4.Text = "거래처"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtAgentName.Location = New System.Drawing.Point(400, 104)
        Me.txtAgentName.Name = "txtAgentName"
        Me.txtAgentName.Size = New System.Drawing.Size(184, 25)
        Me.Label8.Location = New System.Drawing.Point(304, 136)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(88, 25)
        Me.Label8.Text = "과세 구분"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtTaxFreeDiv.Location = New System.Drawing.Point(400, 136)
        Me.txtTaxFreeDiv.Name = "txtTaxFreeDiv"
        Me.txtTaxFreeDiv.Size = New System.Drawing.Size(184, 25)
        Me.Label3.Location = New System.Drawing.Point(600, 8)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(88, 25)
        Me.Label3.Text = "현재고"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtStockCount.Location = New System.Drawing.Point(696, 8)
        Me.txtStockCount.Name = "txtStockCount"
        Me.txtStockCount.Size = New System.Drawing.Size(184, 25)
        Me.Label6.Location = New System.Drawing.Point(600, 40)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(88, 25)
        Me.Label6.Text = "안전 재고"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtStableCount.Location = New System.Drawing.Point(696, 40)
        Me.txtStableCount.Name = "txtStableCount"
        Me.txtStableCount.Size = New System.Drawing.Size(184, 25)
        Me.Label7.Location = New System.Drawing.Point(600, 72)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(88, 25)
        Me.Label7.Text = "바코드"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtBarCode.Location = New System.Drawing.Point(696, 72)
        Me.txtBarCode.Name = "txtBarCode"
        Me.txtBarCode.Size = New System.Drawing.Size(184, 25)
        Me.Label9.Location = New System.Drawing.Point(600, 104)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(88, 25)
        Me.Label9.Text = "설명"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtProductDesc.Multiline = True
        Me.txtProductDesc.Location = New System.Drawing.Point(696, 104)
        Me.txtProductDesc.Name = "txtProductDesc"
        Me.txtProductDesc.Size = New System.Drawing.Size(184, 96)
        Me.pnlDetail.Controls.AddRange(New System.Windows.Forms.Control() {Me.TabControl1})
        Me.pnlDetail.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlDetail.Name = "pnlDetail"
        Me.TabControl1.Controls.AddRange(New System.Windows.Forms.Control() {Me.tabProductStock, Me.tabStockList, Me.tabStockReal, Me.tabStockGraph, Me.tabMemberPayment, Me.tabMemberGraph})
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Name = "TabControl1"
        Me.tabProductStock.Controls.Add(Me.RiverPanel8)
        Me.tabProductStock.Name = "tabProductStock"
        Me.tabProductStock.Padding = New System.Windows.Forms.Padding(5, 7, 7, 6)
        Me.tabProductStock.Text = "입출고 내역"
        Me.RiverPanel8.Controls.AddRange(New System.Windows.Forms.Control() {Me.lvProductStock, Me.stProductStock, Me.Panel3})
        Me.RiverPanel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RiverPanel8.Name = "RiverPanel8"
        Me.RiverPanel8.Padding = New System.Windows.Forms.Padding(1)
        Me.stProductStock.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.stProductStock.Name = "stProductStock"
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Height = 40
        Me.lvProductStock.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lvProductStock.FullRowSelect = True
        Me.lvProductStock.GridLines = True
        Me.lvProductStock.HideSelection = False
        Me.lvProductStock.MultiSelect = False
        Me.lvProductStock.Name = "lvProductStock"
        Me.lvProductStock.View = System.Windows.Forms.View.Details
        Me.lvProductStock.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader49, Me.ColumnHeader32, Me.ColumnHeader33, Me.ColumnHeader38, Me.ColumnHeader39, Me.ColumnHeader40, Me.ColumnHeader41, Me.ColumnHeader42, Me.ColumnHeader43, Me.ColumnHeader44, Me.ColumnHeader45, Me.ColumnHeader46, Me.ColumnHeader47, Me.ColumnHeader48, Me.ColumnHeader4})
        Me.ColumnHeader49.Text = "구분"
        Me.ColumnHeader32.Text = "일자"
        Me.ColumnHeader33.Text = "시간"
        Me.ColumnHeader38.Text = "거래처"
        Me.ColumnHeader39.Text = "수량"
        Me.ColumnHeader40.Text = "재고"
        Me.ColumnHeader41.Text = "단가"
        Me.ColumnHeader42.Text = "금액"
        Me.ColumnHeader43.Text = "부가세"
        Me.ColumnHeader44.Text = "결제"
        Me.ColumnHeader45.Text = "결제수단"
        Me.ColumnHeader46.Text = "결제일"
        Me.ColumnHeader47.Text = "계산서"
        Me.ColumnHeader48.Text = "명세서"
        Me.ColumnHeader4.Text = "메모"
        Me.Panel3.Controls.AddRange(New System.Windows.Forms.Control() {Me.cboStockDiv, Me.txtProductStockKeyword, Me.btnProductStockKeyword, Me.btnProductStockAdd, Me.btnProductStockModify, Me.btnProductStockRemove, Me.btnProductStockExcel, Me.btnProductStockPrint})
        Me.cboStockDiv.Location = New System.Drawing.Point(8, 8)
        Me.cboStockDiv.Name = "cboStockDiv"
        Me.cboStockDiv.Size = New System.Drawing.Size(120, 25)
        Me.txtProductStockKeyword.Location = New System.Drawing.Point(136, 8)
        Me.txtProductStockKeyword.Name = "txtProductStockKeyword"
        Me.txtProductStockKeyword.Size = New System.Drawing.Size(120, 25)
        Me.txtProductStockKeyword.TextDefault = "검색어"
        Me.btnProductStockKeyword.Location = New System.Drawing.Point(264, 8)
        Me.btnProductStockKeyword.Name = "btnProductStockKeyword"
        Me.btnProductStockKeyword.Size = New System.Drawing.Size(64, 25)
        Me.btnProductStockKeyword.Text = "찾기"
        Me.btnProductStockAdd.Location = New System.Drawing.Point(336, 8)
        Me.btnProductStockAdd.Name = "btnProductStockAdd"
        Me.btnProductStockAdd.Size = New System.Drawing.Size(64, 25)
        Me.btnProductStockAdd.Text = "등록"
        Me.btnProductStockModify.Location = New System.Drawing.Point(408, 8)
        Me.btnProductStockModify.Name = "btnProductStockModify"
        Me.btnProductStockModify.Size = New System.Drawing.Size(64, 25)
        Me.btnProductStockModify.Text = "수정"
        Me.btnProductStockRemove.Location = New System.Drawing.Point(480, 8)
        Me.btnProductStockRemove.Name = "btnProductStockRemove"
        Me.btnProductStockRemove.Size = New System.Drawing.Size(64, 25)
        Me.btnProductStockRemove.Text = "삭제"
        Me.btnProductStockExcel.Location = New System.Drawing.Point(552, 8)
        Me.btnProductStockExcel.Name = "btnProductStockExcel"
        Me.btnProductStockExcel.Size = New System.Drawing.Size(64, 25)
        Me.btnProductStockExcel.Text = "엑셀"
        Me.btnProductStockPrint.Location = New System.Drawing.Point(624, 8)
        Me.btnProductStockPrint.Name = "btnProductStockPrint"
        Me.btnProductStockPrint.Size = New System.Drawing.Size(64, 25)
        Me.btnProductStockPrint.Text = "출력"
        Me.tabStockList.Controls.Add(Me.RiverPanel3)
        Me.tabStockList.Name = "tabStockList"
        Me.tabStockList.Padding = New System.Windows.Forms.Padding(5, 7, 7, 6)
        Me.tabStockList.Text = "재고 변동"
        Me.RiverPanel3.Controls.AddRange(New System.Windows.Forms.Control() {Me.lvStockList, Me.stStockList, Me.Panel5})
        Me.RiverPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RiverPanel3.Name = "RiverPanel3"
        Me.RiverPanel3.Padding = New System.Windows.Forms.Padding(1)
        Me.stStockList.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.stStockList.Name = "stStockList"
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Height = 40
        Me.lvStockList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lvStockList.FullRowSelect = True
        Me.lvStockList.GridLines = True
        Me.lvStockList.HideSelection = False
        Me.lvStockList.MultiSelect = False
        Me.lvStockList.Name = "lvStockList"
        Me.lvStockList.View = System.Windows.Forms.View.Details
        Me.lvStockList.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader17, Me.ColumnHeader18, Me.ColumnHeader24, Me.ColumnHeader27, Me.ColumnHeader28, Me.ColumnHeader30, Me.ColumnHeader31})
        Me.ColumnHeader17.Text = "일자"
        Me.ColumnHeader18.Text = "시간"
        Me.ColumnHeader24.Text = "구분"
        Me.ColumnHeader27.Text = "이름"
        Me.ColumnHeader28.Text = "수량"
        Me.ColumnHeader30.Text = "현재고"
        Me.ColumnHeader31.Text = "등록일"
        Me.Panel5.Controls.AddRange(New System.Windows.Forms.Control() {Me.dtpStockList, Me.txtStockListKeyword, Me.btnStockListKeyword, Me.btnStockListModify, Me.btnStockListExcel, Me.btnStockListPrint})
        Me.dtpStockList.Location = New System.Drawing.Point(8, 8)
        Me.dtpStockList.Name = "dtpStockList"
        Me.dtpStockList.Size = New System.Drawing.Size(304, 25)
        Me.txtStockListKeyword.Location = New System.Drawing.Point(320, 8)
        Me.txtStockListKeyword.Name = "txtStockListKeyword"
        Me.txtStockListKeyword.Size = New System.Drawing.Size(120, 25)
        Me.txtStockListKeyword.TextDefault = "검색어"
        Me.btnStockListKeyword.Location = New System.Drawing.Point(448, 8)
        Me.btnStockListKeyword.Name = "btnStockListKeyword"
        Me.btnStockListKeyword.Size = New System.Drawing.Size(64, 25)
        Me.btnStockListKeyword.Text = "찾기"
        Me.btnStockListModify.Location = New System.Drawing.Point(520, 8)
        Me.btnStockListModify.Name = "btnStockListModify"
        Me.btnStockListModify.Size = New System.Drawing.Size(64, 25)
        Me.btnStockListModify.Text = "수정"
        Me.btnStockListExcel.Location = New System.Drawing.Point(592, 8)
        Me.btnStockListExcel.Name = "btnStockListExcel"
        Me.btnStockListExcel.Size = New System.Drawing.Size(64, 25)
        Me.btnStockListExcel.Text = "엑셀"
        Me.btnStockListPrint.Location = New System.Drawing.Point(664, 8)
        Me.btnStockListPrint.Name = "btnStockListPrint"
        Me.btnStockListPrint.Size = New System.Drawing.Size(64, 25)
        Me.btnStockListPrint.Text = "출력"
        Me.tabStockReal.Controls.Add(Me.RiverPanel11)
        Me.tabStockReal.Name = "tabStockReal"
        Me.tabStockReal.Padding = New System.Windows.Forms.Padding(5, 7, 7, 6)
        Me.tabStockReal.Text = "재고 실사"
        Me.RiverPanel11.Controls.AddRange(New System.Windows.Forms.Control() {Me.lvStockReal, Me.stStockReal, Me.Panel2})
        Me.RiverPanel11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RiverPanel11.Name = "RiverPanel11"
        Me.RiverPanel11.Padding = New System.Windows.Forms.Padding(1)
        Me.stStockReal.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.stStockReal.Name = "stStockReal"
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Height = 40
        Me.lvStockReal.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lvStockReal.FullRowSelect = True
        Me.lvStockReal.GridLines = True
        Me.lvStockReal.HideSelection = False
        Me.lvStockReal.MultiSelect = False
        Me.lvStockReal.Name = "lvStockReal"
        Me.lvStockReal.View = System.Windows.Forms.View.Details
        Me.lvStockReal.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader3, Me.ColumnHeader5, Me.ColumnHeader6, Me.ColumnHeader13, Me.ColumnHeader14, Me.ColumnHeader16})
        Me.ColumnHeader3.Text = "일자"
        Me.ColumnHeader5.Text = "시간"
        Me.ColumnHeader6.Text = "전산 재고"
        Me.ColumnHeader13.Text = "실사 재고"
        Me.ColumnHeader14.Text = "차이"
        Me.ColumnHeader16.Text = "메모"
        Me.Panel2.Controls.AddRange(New System.Windows.Forms.Control() {Me.txtStockRealKeyword, Me.btnStockRealKeyword, Me.btnStockRealAdd, Me.btnStockRealModify, Me.btnStockRealRemove, Me.btnStockRealExcel, Me.btnStockRealPrint})
        Me.txtStockRealKeyword.Location = New System.Drawing.Point(8, 8)
        Me.txtStockRealKeyword.Name = "txtStockRealKeyword"
        Me.txtStockRealKeyword.Size = New System.Drawing.Size(120, 25)
        Me.txtStockRealKeyword.TextDefault = "검색어"
        Me.btnStockRealKeyword.Location = New System.Drawing.Point(136, 8)
        Me.btnStockRealKeyword.Name = "btnStockRealKeyword"
        Me.btnStockRealKeyword.Size = New System.Drawing.Size(64, 25)
        Me.btnStockRealKeyword.Text = "찾기"
        Me.btnStockRealAdd.Location = New System.Drawing.Point(208, 8)
        Me.btnStockRealAdd.Name = "btnStockRealAdd"
        Me.btnStockRealAdd.Size = New System.Drawing.Size(64, 25)
        Me.btnStockRealAdd.Text = "등록"
        Me.btnStockRealModify.Location = New System.Drawing.Point(280, 8)
        Me.btnStockRealModify.Name = "btnStockRealModify"
        Me.btnStockRealModify.Size = New System.Drawing.Size(64, 25)
        Me.btnStockRealModify.Text = "수정"
        Me.btnStockRealRemove.Location = New System.Drawing.Point(352, 8)
        Me.btnStockRealRemove.Name = "btnStockRealRemove"
        Me.btnStockRealRemove.Size = New System.Drawing.Size(64, 25)
        Me.btnStockRealRemove.Text = "삭제"
        Me.btnStockRealExcel.Location = New System.Drawing.Point(424, 8)
        Me.btnStockRealExcel.Name = "btnStockRealExcel"
        Me.btnStockRealExcel.Size = New System.Drawing.Size(64, 25)
        Me.btnStockRealExcel.Text = "엑셀"
        Me.btnStockRealPrint.Location = New System.Drawing.Point(496, 8)
        Me.btnStockRealPrint.Name = "btnStockRealPrint"
        Me.btnStockRealPrint.Size = New System.Drawing.Size(64, 25)
        Me.btnStockRealPrint.Text = "출력"
        Me.tabStockGraph.Controls.Add(Me.RiverPanel2)
        Me.tabStockGraph.Name = "tabStockGraph"
        Me.tabStockGraph.Padding = New System.Windows.Forms.Padding(5, 7, 7, 6)
        Me.tabStockGraph.Text = "재고 그래프"
        Me.RiverPanel2.Controls.AddRange(New System.Windows.Forms.Control() {Me.chartStockGraph, Me.Panel1})
        Me.RiverPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RiverPanel2.Name = "RiverPanel2"
        Me.RiverPanel2.Padding = New System.Windows.Forms.Padding(1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Height = 40
        Me.chartStockGraph.ChartAreas.Add(New System.Windows.Forms.DataVisualization.Charting.ChartArea("ChartArea1"))
        Me.chartStockGraph.Series.Add(New System.Windows.Forms.DataVisualization.Charting.Series("Series1"))
        Me.chartStockGraph.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chartStockGraph.Name = "chartStockGraph"
        Me.Panel1.Controls.AddRange(New System.Windows.Forms.Control() {Me.dtpStockChart})
        Me.dtpStockChart.Location = New System.Drawing.Point(8, 8)
        Me.dtpStockChart.Name = "dtpStockChart"
        Me.dtpStockChart.Size = New System.Drawing.Size(304, 25)
        Me.tabMemberPayment.Controls.Add(Me.RiverPanel1)
        Me.tabMemberPayment.Name = "tabMemberPayment"
        Me.tabMemberPayment.Padding = New System.Windows.Forms.Padding(5, 7, 7, 6)
        Me.tabMemberPayment.Text = "회원 판매"
        Me.RiverPanel1.Controls.AddRange(New System.Windows.Forms.Control() {Me.lvMemberPayment, Me.stMemberPayment, Me.Panel4})
        Me.RiverPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RiverPanel1.Name = "RiverPanel1"
        Me.RiverPanel1.Padding = New System.Windows.Forms.Padding(1)
        Me.stMemberPayment.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.stMemberPayment.Name = "stMemberPayment"
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Height = 40
        Me.lvMemberPayment.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lvMemberPayment.FullRowSelect = True
        Me.lvMemberPayment.GridLines = True
        Me.lvMemberPayment.HideSelection = False
        Me.lvMemberPayment.MultiSelect = False
        Me.lvMemberPayment.Name = "lvMemberPayment"
        Me.lvMemberPayment.View = System.Windows.Forms.View.Details
        Me.lvMemberPayment.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader7, Me.ColumnHeader8, Me.ColumnHeader9, Me.ColumnHeader10, Me.ColumnHeader11, Me.ColumnHeader12, Me.ColumnHeader15, Me.ColumnHeader19, Me.ColumnHeader20, Me.ColumnHeader21, Me.ColumnHeader2, Me.chUserName, Me.ColumnHeader23, Me.ColumnHeader25, Me.ColumnHeader26})
        Me.ColumnHeader1.Text = "판매일"
        Me.ColumnHeader7.Text = "시간"
        Me.ColumnHeader8.Text = "회원명"
        Me.ColumnHeader9.Text = "수량"
        Me.ColumnHeader10.Text = "판매금액"
        Me.ColumnHeader11.Text = "미납금액"
        Me.ColumnHeader12.Text = "결제금액"
        Me.ColumnHeader15.Text = "결제수단"
        Me.ColumnHeader19.Text = "은행"
        Me.ColumnHeader20.Text = "결제일"
        Me.ColumnHeader21.Text = "잔여"
        Me.ColumnHeader2.Text = "메모"
        Me.chUserName.Text = "담당자"
        Me.ColumnHeader23.Text = "영수증"
        Me.ColumnHeader25.Text = "계산서"
        Me.ColumnHeader26.Text = "배송"
        Me.Panel4.Controls.AddRange(New System.Windows.Forms.Control() {Me.dtpMemberPayment, Me.txtMemberPaymentKeyword, Me.btnMemberPaymentKeyword, Me.btnMemberInfo, Me.btnMemberPaymentExcel, Me.btnMemberPaymentPrint})
        Me.dtpMemberPayment.Location = New System.Drawing.Point(8, 8)
        Me.dtpMemberPayment.Name = "dtpMemberPayment"
        Me.dtpMemberPayment.Size = New System.Drawing.Size(304, 25)
        Me.txtMemberPaymentKeyword.Location = New System.Drawing.Point(320, 8)
        Me.txtMemberPaymentKeyword.Name = "txtMemberPaymentKeyword"
        Me.txtMemberPaymentKeyword.Size = New System.Drawing.Size(120, 25)
        Me.txtMemberPaymentKeyword.TextDefault = "검색어"
        Me.btnMemberPaymentKeyword.Location = New System.Drawing.Point(448, 8)
        Me.btnMemberPaymentKeyword.Name = "btnMemberPaymentKeyword"
        Me.btnMemberPaymentKeyword.Size = New System.Drawing.Size(64, 25)
        Me.btnMemberPaymentKeyword.Text = "찾기"
        Me.btnMemberInfo.Location = New System.Drawing.Point(520, 8)
        Me.btnMemberInfo.Name = "btnMemberInfo"
        Me.btnMemberInfo.Size = New System.Drawing.Size(80, 25)
        Me.btnMemberInfo.Text = "회원정보"
        Me.btnMemberPaymentExcel.Location = New System.Drawing.Point(608, 8)
        Me.btnMemberPaymentExcel.Name = "btnMemberPaymentExcel"
        Me.btnMemberPaymentExcel.Size = New System.Drawing.Size(64, 25)
        Me.btnMemberPaymentExcel.Text = "엑셀"
        Me.btnMemberPaymentPrint.Location = New System.Drawing.Point(680, 8)
        Me.btnMemberPaymentPrint.Name = "btnMemberPaymentPrint"
        Me.btnMemberPaymentPrint.Size = New System.Drawing.Size(64, 25)
        Me.btnMemberPaymentPrint.Text = "출력"
        Me.tabMemberGraph.Controls.Add(Me.RiverPanel4)
        Me.tabMemberGraph.Name = "tabMemberGraph"
        Me.tabMemberGraph.Padding = New System.Windows.Forms.Padding(5, 7, 7, 6)
        Me.tabMemberGraph.Text = "판매 그래프"
        Me.RiverPanel4.Controls.AddRange(New System.Windows.Forms.Control() {Me.chartMemberGraph, Me.Panel6})
        Me.RiverPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RiverPanel4.Name = "RiverPanel4"
        Me.RiverPanel4.Padding = New System.Windows.Forms.Padding(1)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Height = 40
        Me.chartMemberGraph.ChartAreas.Add(New System.Windows.Forms.DataVisualization.Charting.ChartArea("ChartArea1"))
        Me.chartMemberGraph.Series.Add(New System.Windows.Forms.DataVisualization.Charting.Series("Series1"))
        Me.chartMemberGraph.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chartMemberGraph.Name = "chartMemberGraph"
        Me.Panel6.Controls.AddRange(New System.Windows.Forms.Control() {Me.dtpMemberChart})
        Me.dtpMemberChart.Location = New System.Drawing.Point(8, 8)
        Me.dtpMemberChart.Name = "dtpMemberChart"
        Me.dtpMemberChart.Size = New System.Drawing.Size(304, 25)
        Me.BackgroundWorker1.WorkerReportsProgress = True
        Me.BackgroundWorker1.WorkerSupportsCancellation = True
        Me.btnCancel.Visible = False
        Me.btnOk.Visible = False
        Me.pnlMain.Visible = False
        Me.ClientSize = New System.Drawing.Size(1008, 761)
        Me.Controls.Add(Me.pnlMainArea)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Sizable
        Me.KeyPreview = True
        Me.MaximizeBox = True
        Me.MinimizeBox = True
        Me.Name = "frmProductInfo"
        Me.Text = "상품 재고 정보"
        Me.Controls.SetChildIndex(Me.pnlMainArea, 0)
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents pnlMainArea As System.Windows.Forms.Panel
    Friend WithEvents pnlBase As System.Windows.Forms.Panel
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtProductGroup As RiverControl.RiverTextBox
    Friend WithEvents txtProductCode As RiverControl.RiverTextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtProductName As RiverControl.RiverTextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtProductPriceIn As RiverControl.RiverTextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents txtProductPrice As RiverControl.RiverTextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents txtProductBrandName As RiverControl.RiverTextBox
    Friend WithEvents txtProductUnitName As RiverControl.RiverTextBox
    Friend WithEvents txtProductStdName As RiverControl.RiverTextBox
    Friend WithEvents txtAgentName As RiverControl.RiverTextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtStockCount As RiverControl.RiverTextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtStableCount As RiverControl.RiverTextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtTaxFreeDiv As RiverControl.RiverTextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtBarCode As RiverControl.RiverTextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtProductDesc As RiverControl.RiverTextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Splitter2 As System.Windows.Forms.Splitter
    Friend WithEvents pnlDetail As System.Windows.Forms.Panel
    Friend WithEvents Panel13 As System.Windows.Forms.Panel
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents tabProductStock As System.Windows.Forms.TabPage
    Friend WithEvents RiverPanel8 As RiverControl.RiverPanel
    Friend WithEvents stProductStock As RiverControl.rcStatusLabel
    Public WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents btnProductStockKeyword As RiverControl.RiverButton
    Friend WithEvents txtProductStockKeyword As RiverControl.RiverTextBox
    Friend WithEvents btnProductStockPrint As RiverControl.RiverButton
    Friend WithEvents btnProductStockExcel As RiverControl.RiverButton
    Friend WithEvents btnProductStockModify As RiverControl.RiverButton
    Friend WithEvents btnProductStockRemove As RiverControl.RiverButton
    Friend WithEvents tabStockReal As System.Windows.Forms.TabPage
    Friend WithEvents RiverPanel11 As RiverControl.RiverPanel
    Friend WithEvents lvStockReal As RiverControl.RiverLsitView
    Friend WithEvents stStockReal As RiverControl.rcStatusLabel
    Public WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents btnStockRealKeyword As RiverControl.RiverButton
    Friend WithEvents txtStockRealKeyword As RiverControl.RiverTextBox
    Friend WithEvents btnStockRealAdd As RiverControl.RiverButton
    Friend WithEvents btnStockRealPrint As RiverControl.RiverButton
    Friend WithEvents btnStockRealExcel As RiverControl.RiverButton
    Friend WithEvents btnStockRealModify As RiverControl.RiverButton
    Friend WithEvents btnStockRealRemove As RiverControl.RiverButton
    Friend WithEvents tabMemberPayment As System.Windows.Forms.TabPage
    Friend WithEvents RiverPanel1 As RiverControl.RiverPanel
End Class
