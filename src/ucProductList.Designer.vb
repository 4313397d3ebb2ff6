Partial Class ucProductList
    Inherits RenriLia.uc00UserControl

    'Windows Form 디자이너를 사용하여 수정할 수 있습니다.  
    '코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.Panel10 = New Panel()
        Me.Panel11 = New Panel()
        Me.btnModifyAllProductModify = New RiverControl.RiverButtonTop()
        Me.btnModifyAllRemove = New RiverControl.RiverButtonTop()
        Me.btnModifyAllModify = New RiverControl.RiverButtonTop()
        Me.Label9 = New Label()
        Me.Label10 = New Label()
        Me.btnModifyAllProductDetail = New RiverControl.RiverButtonTop()
        Me.btnModifyAllRefresh = New RiverControl.RiverButtonTop()
        Me.btnAgentDetail = New RiverControl.RiverButtonTop()
        Me.btnTranPrint = New RiverControl.RiverButtonTop()
        Me.btnStockAgentDetail = New RiverControl.RiverButtonTop()
        Me.btnStockProductDetail = New RiverControl.RiverButtonTop()
        Me.btnStockRemoveAll = New RiverControl.RiverButtonTop()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.tabProduct = New System.Windows.Forms.TabPage()
        Me.tabAgent = New System.Windows.Forms.TabPage()
        Me.tabStock = New System.Windows.Forms.TabPage()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.RiverPanel3 = New RiverControl.RiverPanel()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.cboProductType = New RiverControl.RiverCombo()
        Me.btnKeywordSearch = New RiverControl.RiverButton()
        Me.txtSearchKeyword = New RiverControl.RiverTextBox()
        Me.tabProductStock = New System.Windows.Forms.TabPage()
        Me.pnlProduct = New System.Windows.Forms.Panel()
        Me.Splitter2 = New System.Windows.Forms.Splitter()
        Me.Splitter1 = New System.Windows.Forms.Splitter()
        Me.pnlProductOption = New System.Windows.Forms.Panel()
        Me.pnlProductGroup = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.pnlOption = New System.Windows.Forms.Panel()
        Me.Panel18 = New System.Windows.Forms.Panel()
        Me.lvProductGroup = New RiverControl.RiverLsitView()
        Me.ColumnHeader24 = New System.Windows.Forms.ColumnHeader()
        Me.lvProduct = New RiverControl.RiverLsitView()
        Me.ColumnHeader7 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader8 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader4 = New System.Windows.Forms.ColumnHeader()
        Me.lvOption = New RiverControl.RiverLsitView()
        Me.chOptionName = New System.Windows.Forms.ColumnHeader()
        Me.chProductPrice = New System.Windows.Forms.ColumnHeader()
        Me.chUseTF = New System.Windows.Forms.ColumnHeader()
        Me.btnProductGroupOrderDown = New RiverControl.RiverButton()
        Me.btnProductGroupOrderUp = New RiverControl.RiverButton()
        Me.btnProductGroupRemove = New RiverControl.RiverButton()
        Me.btnProductGroupModify = New RiverControl.RiverButton()
        Me.btnProductGroupAdd = New RiverControl.RiverButton()
        Me.btnProductOrderBottom = New RiverControl.RiverButton()
        Me.btnProductOrderTop = New RiverControl.RiverButton()
        Me.btnExcel = New RiverControl.RiverButton()
        Me.btnProductOrderDown = New RiverControl.RiverButton()
        Me.btnProductOrderUp = New RiverControl.RiverButton()
        Me.btnProductRemove = New RiverControl.RiverButton()
        Me.btnProductModify = New RiverControl.RiverButton()
        Me.btnProductAdd = New RiverControl.RiverButton()
        Me.ColumnHeader9 = New System.Windows.Forms.ColumnHeader()
        Me.btnOptionOrderDown = New RiverControl.RiverButton()
        Me.btnOptionOrderUp = New RiverControl.RiverButton()
        Me.btnOptionRemove = New RiverControl.RiverButton()
        Me.btnOptionModify = New RiverControl.RiverButton()
        Me.btnOptionAdd = New RiverControl.RiverButton()
        Me.ColumnHeader10 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader11 = New System.Windows.Forms.ColumnHeader()
        Me.RiverPanel2 = New RiverControl.RiverPanel()
        Me.stProductStock = New RiverControl.rcStatusLabel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.cboProductStockBrand = New RiverControl.RiverCombo()
        Me.cboProductStockProductGroup = New RiverControl.RiverCombo()
        Me.btnProductStockKeyword = New RiverControl.RiverButton()
        Me.txtProductStockKeyword = New RiverControl.RiverTextBox()
        Me.cboProductStockAgent = New RiverControl.RiverCombo()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.btnProductStockPrint = New RiverControl.RiverButtonTop()
        Me.btnProductStockStockOut = New RiverControl.RiverButtonTop()
        Me.btnProductStockStockIn = New RiverControl.RiverButtonTop()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.btnProductStockExcel = New RiverControl.RiverButtonTop()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnProductStockProductDetail = New RiverControl.RiverButtonTop()
        Me.btnProductStockRefresh = New RiverControl.RiverButtonTop()
        Me.lvProductStock = New RiverControl.RiverLsitView()
        Me.ColumnHeader16 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader13 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader14 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader15 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader23 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader17 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader18 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader19 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader20 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader21 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader22 = New System.Windows.Forms.ColumnHeader()
        Me.btnProductStockProductModify = New RiverControl.RiverButtonTop()
        Me.btnProductStockBrandList = New RiverControl.RiverButtonTop()
        Me.btnProductStockUnitList = New RiverControl.RiverButtonTop()
        Me.btnProductStockStdList = New RiverControl.RiverButtonTop()
        Me.btnProductStockStockCheck = New RiverControl.RiverButtonTop()
        Me.RiverPanel1 = New RiverControl.RiverPanel()
        Me.lvAgent = New RiverControl.RiverLsitView()
        Me.stAgent = New RiverControl.rcStatusLabel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.cboAgentType = New RiverControl.RiverCombo()
        Me.btnAgentKeyword = New RiverControl.RiverButton()
        Me.txtAgentKeyword = New RiverControl.RiverTextBox()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.btnAgentAdd = New RiverControl.RiverButtonTop()
        Me.btnAgentStockAdd = New RiverControl.RiverButtonTop()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.btnAgentPrint = New RiverControl.RiverButtonTop()
        Me.btnAgentRemove = New RiverControl.RiverButtonTop()
        Me.btnAgentModify = New RiverControl.RiverButtonTop()
        Me.Label3 = New Label()
        Me.btnAgentExcel = New RiverControl.RiverButtonTop()
        Me.Label4 = New Label()
        Me.btnAgentRefresh = New RiverControl.RiverButtonTop()
        Me.ColumnHeader12 = New ColumnHeader()
        Me.ColumnHeader25 = New ColumnHeader()
        Me.ColumnHeader26 = New ColumnHeader()
        Me.ColumnHeader27 = New ColumnHeader()
        Me.ColumnHeader28 = New ColumnHeader()
        Me.ColumnHeader29 = New ColumnHeader()
        Me.ColumnHeader30 = New ColumnHeader()
        Me.ColumnHeader31 = New ColumnHeader()
        Me.cboProductStockStd = New RiverControl.RiverCombo()
        Me.RiverPanel4 = New RiverControl.RiverPanel()
        Me.lvStock = New RiverControl.RiverLsitView()
        Me.ColumnHeader32 = New ColumnHeader()
        Me.ColumnHeader33 = New ColumnHeader()
        Me.ColumnHeader34 = New ColumnHeader()
        Me.ColumnHeader35 = New ColumnHeader()
        Me.ColumnHeader36 = New ColumnHeader()
        Me.ColumnHeader37 = New ColumnHeader()
        Me.ColumnHeader38 = New ColumnHeader()
        Me.ColumnHeader39 = New ColumnHeader()
        Me.ColumnHeader40 = New ColumnHeader()
        Me.ColumnHeader41 = New ColumnHeader()
        Me.ColumnHeader42 = New ColumnHeader()
        Me.ColumnHeader43 = New ColumnHeader()
        Me.ColumnHeader44 = New ColumnHeader()
        Me.ColumnHeader45 = New ColumnHeader()
        Me.stStock = New RiverControl.rcStatusLabel()
        Me.Panel8 = New Panel()
        Me.cboStockDiv = New RiverControl.RiverCombo()
        Me.btnStockKeyword = New RiverControl.RiverButton()
        Me.txtStockKeyword = New RiverControl.RiverTextBox()
        Me.dtpStockDate = New RiverControl.rcDateTermSearch()
        Me.Panel9 = New Panel()
        Me.btnStockTaxExcel = New RiverControl.RiverButtonTop()
        Me.Label6 = New Label()
        Me.btnStockPrint = New RiverControl.RiverButtonTop()
        Me.btnStockRemove = New RiverControl.RiverButtonTop()
        Me.btnStockModify = New RiverControl.RiverButtonTop()
        Me.Label7 = New Label()
        Me.btnStockExcel = New RiverControl.RiverButtonTop()
        Me.Label8 = New Label()
        Me.btnStockRefresh = New RiverControl.RiverButtonTop()
        Me.ColumnHeader46 = New ColumnHeader()
        Me.ColumnHeader47 = New ColumnHeader()
        Me.ColumnHeader48 = New ColumnHeader()
        Me.ColumnHeader49 = New ColumnHeader()
        Me.ColumnHeader50 = New ColumnHeader()
        Me.lvTax = New ListView()
        Me.ColumnHeader70 = New ColumnHeader()
        Me.ColumnHeader71 = New ColumnHeader()
        Me.ColumnHeader72 = New ColumnHeader()
        Me.ColumnHeader73 = New ColumnHeader()
        Me.ColumnHeader74 = New ColumnHeader()
        Me.ColumnHeader75 = New ColumnHeader()
        Me.ColumnHeader76 = New ColumnHeader()
        Me.ColumnHeader77 = New ColumnHeader()
        Me.ColumnHeader78 = New ColumnHeader()
        Me.ColumnHeader79 = New ColumnHeader()
        Me.ColumnHeader80 = New ColumnHeader()
        Me.ColumnHeader81 = New ColumnHeader()
        Me.ColumnHeader82 = New ColumnHeader()
        Me.ColumnHeader83 = New ColumnHeader()
        Me.ColumnHeader84 = New ColumnHeader()
        Me.ColumnHeader85 = New ColumnHeader()
        Me.ColumnHeader86 = New ColumnHeader()
        Me.ColumnHeader87 = New ColumnHeader()
        Me.ColumnHeader88 = New ColumnHeader()
        Me.ColumnHeader89 = New ColumnHeader()
        Me.ColumnHeader90 = New ColumnHeader()
        Me.ColumnHeader91 = New ColumnHeader()
        Me.ColumnHeader92 = New ColumnHeader()
        Me.ColumnHeader93 = New ColumnHeader()
        Me.ColumnHeader94 = New ColumnHeader()
        Me.ColumnHeader95 = New ColumnHeader()
        Me.ColumnHeader96 = New ColumnHeader()
        Me.ColumnHeader97 = New ColumnHeader()
        Me.ColumnHeader98 = New ColumnHeader()
        Me.ColumnHeader99 = New ColumnHeader()
        Me.ColumnHeader100 = New ColumnHeader()
        Me.ColumnHeader101 = New ColumnHeader()
        Me.ColumnHeader102 = New ColumnHeader()
        Me.ColumnHeader103 = New ColumnHeader()
        Me.ColumnHeader104 = New ColumnHeader()
        Me.ColumnHeader105 = New ColumnHeader()
        Me.ColumnHeader106 = New ColumnHeader()
        Me.ColumnHeader107 = New ColumnHeader()
        Me.ColumnHeader108 = New ColumnHeader()
        Me.ColumnHeader109 = New ColumnHeader()
        Me.ColumnHeader110 = New ColumnHeader()
        Me.ColumnHeader111 = New ColumnHeader()
        Me.ColumnHeader112 = New ColumnHeader()
        Me.ColumnHeader113 = New ColumnHeader()
        Me.ColumnHeader114 = New ColumnHeader()
        Me.ColumnHeader115 = New ColumnHeader()
        Me.ColumnHeader116 = New ColumnHeader()
        Me.ColumnHeader117 = New ColumnHeader()
        Me.ColumnHeader118 = New ColumnHeader()
        Me.ColumnHeader119 = New ColumnHeader()
        Me.ColumnHeader120 = New ColumnHeader()
        Me.ColumnHeader121 = New ColumnHeader()
        Me.ColumnHeader122 = New ColumnHeader()
        Me.ColumnHeader123 = New ColumnHeader()
        Me.ColumnHeader124 = New ColumnHeader()
        Me.ColumnHeader125 = New ColumnHeader()
        Me.ColumnHeader126 = New ColumnHeader()
        Me.ColumnHeader127 = New ColumnHeader()
        Me.ColumnHeader128 = New ColumnHeader()
        Me.btnStockTaxPub = New RiverControl.RiverButtonTop()
        Me.btnOptionOrderBottom = New RiverControl.RiverButton()
        Me.btnOptionOrderTop = New RiverControl.RiverButton()
        Me.ColumnHeader51 = New ColumnHeader()
        Me.tabProductModifyAll = New TabPage()
        Me.RiverPanel5 = New RiverControl.RiverPanel()
        Me.lvModifyAll = New RiverControl.RiverLsitView()
        Me.ColumnHeader52 = New ColumnHeader()
        Me.ColumnHeader53 = New ColumnHeader()
        Me.ColumnHeader54 = New ColumnHeader()
        Me.ColumnHeader55 = New ColumnHeader()
        Me.ColumnHeader56 = New ColumnHeader()
        Me.ColumnHeader57 = New ColumnHeader()
        Me.ColumnHeader58 = New ColumnHeader()
        Me.ColumnHeader59 = New ColumnHeader()
        Me.ColumnHeader60 = New ColumnHeader()
        Me.ColumnHeader61 = New ColumnHeader()
        Me.ColumnHeader62 = New ColumnHeader()
        Me.stModifyAll = New RiverControl.rcStatusLabel()
        Me.cboModifyAllStd = New RiverControl.RiverCombo()
        Me.cboModifyAllBrand = New RiverControl.RiverCombo()
        Me.cboModifyAllProductGroup = New RiverControl.RiverCombo()
        Me.btnModifyAllKeyword = New RiverControl.RiverButton()
        Me.txtModifyAllKeyword = New RiverControl.RiverTextBox()
        Me.cboModifyAllAgent = New RiverControl.RiverCombo()
        Me.ColumnHeader63 = New ColumnHeader()
        Me.ColumnHeader64 = New ColumnHeader()
        Me.ColumnHeader65 = New ColumnHeader()
        Me.ColumnHeader66 = New ColumnHeader()
        Me.ColumnHeader67 = New ColumnHeader()
        Me.ColumnHeader68 = New ColumnHeader()
        Me.btnProductModifyReserve = New RiverControl.RiverButton()
        Me.ColumnHeader69 = New ColumnHeader()
        Me.btnAgentSearch = New RiverControl.RiverButton()
        Me.stProduct = New RiverControl.rcStatusLabel()
        Me.ColumnHeader129 = New ColumnHeader()
        Me.cboTaxFreeTF = New RiverControl.RiverCombo()
        Me.cboUseTF = New RiverControl.RiverCombo()
        Me.ColumnHeader130 = New ColumnHeader()
        Me.btnProductDetail = New RiverControl.RiverButton()
        Me.btnProductAddSet = New RiverControl.RiverButton()
        Me.ColumnHeader131 = New ColumnHeader()
        Me.chCount = New ColumnHeader()
        Me.chSale = New ColumnHeader()
        Me.ColumnHeader1 = New ColumnHeader()
        Me.btnPrintLabel = New RiverControl.RiverButton()
        Me.TabControl1.SuspendLayout()
        Me.tabProduct.SuspendLayout()
        Me.RiverPanel3.SuspendLayout()
        Me.pnlProduct.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.pnlProductOption.SuspendLayout()
        Me.pnlOption.SuspendLayout()
        Me.pnlProductGroup.SuspendLayout()
        Me.Panel18.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.tabProductStock.SuspendLayout()
        Me.RiverPanel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.tabAgent.SuspendLayout()
        Me.RiverPanel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.tabStock.SuspendLayout()
        Me.RiverPanel4.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.tabProductModifyAll.SuspendLayout()
        Me.RiverPanel5.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel11.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        Me.TabControl1.Controls.AddRange(New System.Windows.Forms.Control() {Me.tabProduct, Me.tabProductStock, Me.tabAgent, Me.tabStock, Me.tabProductModifyAll})
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Name = "TabControl1"
        Me.tabProduct.Controls.Add(Me.RiverPanel3)
        Me.tabProduct.Name = "tabProduct"
        Me.tabProduct.Padding = New System.Windows.Forms.Padding(5, 7, 7, 6)
        Me.tabProduct.Text = "상품 관리"
        Me.RiverPanel3.Controls.AddRange(New System.Windows.Forms.Control() {Me.pnlProduct, Me.Splitter2, Me.pnlProductOption, Me.Splitter1, Me.pnlProductGroup, Me.Panel5, Me.stProduct})
        Me.RiverPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RiverPanel3.Name = "RiverPanel3"
        Me.RiverPanel3.Padding = New System.Windows.Forms.Padding(1)
        Me.Splitter1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Splitter1.Name = "Splitter1"
        Me.Splitter2.Dock = System.Windows.Forms.DockStyle.Right
        Me.Splitter2.Name = "Splitter2"
        Me.pnlProduct.Controls.AddRange(New System.Windows.Forms.Control() {Me.lvProduct, Me.Panel4})
        Me.pnlProduct.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlProduct.Name = "pnlProduct"
        Me.lvProduct.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lvProduct.FullRowSelect = True
        Me.lvProduct.GridLines = True
        Me.lvProduct.HideSelection = False
        Me.lvProduct.MultiSelect = False
        Me.lvProduct.Name = "lvProduct"
        Me.lvProduct.View = System.Windows.Forms.View.Details
        Me.lvProduct.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader7, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader8, Me.ColumnHeader4, Me.ColumnHeader9, Me.ColumnHeader10, Me.ColumnHeader11, Me.ColumnHeader50, Me.ColumnHeader51, Me.ColumnHeader64, Me.ColumnHeader65, Me.ColumnHeader68, Me.ColumnHeader69, Me.ColumnHeader129, Me.ColumnHeader1})
        Me.ColumnHeader7.Text = "구분"
        Me.ColumnHeader2.Text = "상품명"
        Me.ColumnHeader3.Text = "옵션"
        Me.ColumnHeader8.Text = "입고가"
        Me.ColumnHeader4.Text = "판매가"
        Me.ColumnHeader9.Text = "포인트"
        Me.ColumnHeader10.Text = "기간"
        Me.ColumnHeader11.Text = "횟수"
        Me.ColumnHeader50.Text = "주간 이용"
        Me.ColumnHeader51.Text = "과세"
        Me.ColumnHeader64.Text = "판매"
        Me.ColumnHeader65.Text = "관리"
        Me.ColumnHeader68.Text = "재고"
        Me.ColumnHeader69.Text = "재고수량"
        Me.ColumnHeader129.Text = "외부 예약"
        Me.ColumnHeader1.Text = "이미지"
        Me.Panel4.Controls.AddRange(New System.Windows.Forms.Control() {Me.btnProductAdd, Me.btnProductModify, Me.btnProductRemove, Me.btnProductDetail, Me.btnProductAddSet, Me.btnProductModifyReserve, Me.btnProductOrderTop, Me.btnProductOrderUp, Me.btnProductOrderDown, Me.btnProductOrderBottom, Me.btnExcel, Me.btnPrintLabel})
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Height = 40
        Me.btnProductAdd.Location = New System.Drawing.Point(8, 8)
        Me.btnProductAdd.Name = "btnProductAdd"
        Me.btnProductAdd.Size = New System.Drawing.Size(40, 24)
        Me.btnProductAdd.Text = "등록"
        Me.btnProductModify.Location = New System.Drawing.Point(56, 8)
        Me.btnProductModify.Name = "btnProductModify"
        Me.btnProductModify.Size = New System.Drawing.Size(40, 24)
        Me.btnProductModify.Text = "수정"
        Me.btnProductRemove.Location = New System.Drawing.Point(104, 8)
        Me.btnProductRemove.Name = "btnProductRemove"
        Me.btnProductRemove.Size = New System.Drawing.Size(40, 24)
        Me.btnProductRemove.Text = "삭제"
        Me.btnProductDetail.Location = New System.Drawing.Point(152, 8)
        Me.btnProductDetail.Name = "btnProductDetail"
        Me.btnProductDetail.Size = New System.Drawing.Size(40, 24)
        Me.btnProductDetail.Text = "상세"
        Me.btnProductAddSet.Location = New System.Drawing.Point(200, 8)
        Me.btnProductAddSet.Name = "btnProductAddSet"
        Me.btnProductAddSet.Size = New System.Drawing.Size(72, 24)
        Me.btnProductAddSet.Text = "세트 등록"
        Me.btnProductModifyReserve.Location = New System.Drawing.Point(280, 8)
        Me.btnProductModifyReserve.Name = "btnProductModifyReserve"
        Me.btnProductModifyReserve.Size = New System.Drawing.Size(72, 24)
        Me.btnProductModifyReserve.Text = "예약 설정"
        Me.btnProductOrderTop.Location = New System.Drawing.Point(360, 8)
        Me.btnProductOrderTop.Name = "btnProductOrderTop"
        Me.btnProductOrderTop.Size = New System.Drawing.Size(40, 24)
        Me.btnProductOrderTop.Text = "맨위"
        Me.btnProductOrderUp.Location = New System.Drawing.Point(408, 8)
        Me.btnProductOrderUp.Name = "btnProductOrderUp"
        Me.btnProductOrderUp.Size = New System.Drawing.Size(32, 24)
        Me.btnProductOrderUp.Text = "위"
        Me.btnProductOrderDown.Location = New System.Drawing.Point(448, 8)
        Me.btnProductOrderDown.Name = "btnProductOrderDown"
        Me.btnProductOrderDown.Size = New System.Drawing.Size(40, 24)
        Me.btnProductOrderDown.Text = "아래"
        Me.btnProductOrderBottom.Location = New System.Drawing.Point(496, 8)
        Me.btnProductOrderBottom.Name = "btnProductOrderBottom"
        Me.btnProductOrderBottom.Size = New System.Drawing.Size(56, 24)
        Me.btnProductOrderBottom.Text = "맨아래"
        Me.btnExcel.Location = New System.Drawing.Point(560, 8)
        Me.btnExcel.Name = "btnExcel"
        Me.btnExcel.Size = New System.Drawing.Size(40, 24)
        Me.btnExcel.Text = "엑셀"
        Me.btnPrintLabel.Location = New System.Drawing.Point(608, 8)
        Me.btnPrintLabel.Name = "btnPrintLabel"
        Me.btnPrintLabel.Size = New System.Drawing.Size(40, 24)
        Me.btnPrintLabel.Text = "라벨"
        Me.pnlProductOption.Controls.AddRange(New System.Windows.Forms.Control() {Me.lvOption, Me.pnlOption})
        Me.pnlProductOption.Dock = System.Windows.Forms.DockStyle.Right
        Me.pnlProductOption.Name = "pnlProductOption"
        Me.pnlProductOption.Width = 320
        Me.lvOption.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lvOption.FullRowSelect = True
        Me.lvOption.GridLines = True
        Me.lvOption.HideSelection = False
        Me.lvOption.MultiSelect = False
        Me.lvOption.Name = "lvOption"
        Me.lvOption.View = System.Windows.Forms.View.Details
        Me.lvOption.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.chOptionName, Me.chCount, Me.chProductPrice, Me.chUseTF, Me.chSale})
        Me.chOptionName.Text = "옵션명"
        Me.chCount.Text = "수량"
        Me.chProductPrice.Text = "금액"
        Me.chUseTF.Text = "사용"
        Me.chSale.Text = "할인"
        Me.pnlOption.Controls.AddRange(New System.Windows.Forms.Control() {Me.btnOptionAdd, Me.btnOptionModify, Me.btnOptionRemove, Me.btnOptionOrderUp, Me.btnOptionOrderDown})
        Me.pnlOption.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlOption.Name = "pnlOption"
        Me.pnlOption.Height = 40
        Me.btnOptionOrderUp.Location = New System.Drawing.Point(152, 8)
        Me.btnOptionOrderDown.Location = New System.Drawing.Point(192, 8)
        Me.btnOptionOrderDown.Size = New System.Drawing.Size(32, 24)
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
    End Sub

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucProductList))
        Me.btnOptionOrderUp.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnOptionOrderUp.SetFocusMark = True
        Me.btnOptionOrderUp.SetImageXGap = 0
        Me.btnOptionOrderUp.SetImageYGap = 0
        Me.btnOptionOrderUp.SetLeftRounding = True
        Me.btnOptionOrderUp.SetOnOff = True
        Me.btnOptionOrderUp.SetRightRounding = True
        Me.btnOptionOrderUp.SetSubTextMode = False
        Me.btnOptionOrderUp.SetXGap = 0
        Me.btnOptionOrderUp.SetYGap = 0
        Me.btnOptionOrderUp.Size = New System.Drawing.Size(32, 24)
        Me.btnOptionOrderUp.TabIndex = 61
        Me.btnOptionOrderUp.Text = " "
        Me.btnOptionOrderUp.UseVisualStyleBackColor = False
        '
        'btnOptionRemove
        '
        Me.btnOptionRemove.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnOptionRemove.ForeColor = System.Drawing.Color.Black
        Me.btnOptionRemove.Location = New System.Drawing.Point(104, 8)
        Me.btnOptionRemove.Name = "btnOptionRemove"
        Me.btnOptionRemove.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.T04_Black
        Me.btnOptionRemove.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnOptionRemove.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnOptionRemove.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnOptionRemove.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnOptionRemove.SetFocusMark = True
        Me.btnOptionRemove.SetImageXGap = 0
        Me.btnOptionRemove.SetImageYGap = 0
        Me.btnOptionRemove.SetLeftRounding = True
        Me.btnOptionRemove.SetOnOff = True
        Me.btnOptionRemove.SetRightRounding = True
        Me.btnOptionRemove.SetSubTextMode = False
        Me.btnOptionRemove.SetXGap = 0
        Me.btnOptionRemove.SetYGap = 0
        Me.btnOptionRemove.Size = New System.Drawing.Size(40, 24)
        Me.btnOptionRemove.TabIndex = 60
        Me.btnOptionRemove.Text = "삭제"
        Me.btnOptionRemove.UseVisualStyleBackColor = False
        '
        'btnOptionModify
        '
        Me.btnOptionModify.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnOptionModify.ForeColor = System.Drawing.Color.Black
        Me.btnOptionModify.Location = New System.Drawing.Point(56, 8)
        Me.btnOptionModify.Name = "btnOptionModify"
        Me.btnOptionModify.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.T04_Black
        Me.btnOptionModify.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnOptionModify.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnOptionModify.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnOptionModify.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnOptionModify.SetFocusMark = True
        Me.btnOptionModify.SetImageXGap = 0
        Me.btnOptionModify.SetImageYGap = 0
        Me.btnOptionModify.SetLeftRounding = True
        Me.btnOptionModify.SetOnOff = True
        Me.btnOptionModify.SetRightRounding = True
        Me.btnOptionModify.SetSubTextMode = False
        Me.btnOptionModify.SetXGap = 0
        Me.btnOptionModify.SetYGap = 0
        Me.btnOptionModify.Size = New System.Drawing.Size(40, 24)
        Me.btnOptionModify.TabIndex = 59
        Me.btnOptionModify.Text = "수정"
        Me.btnOptionModify.UseVisualStyleBackColor = False
        '
        'btnOptionAdd
        '
        Me.btnOptionAdd.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnOptionAdd.ForeColor = System.Drawing.Color.Black
        Me.btnOptionAdd.Location = New System.Drawing.Point(8, 8)
        Me.btnOptionAdd.Name = "btnOptionAdd"
        Me.btnOptionAdd.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.T04_Black
        Me.btnOptionAdd.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnOptionAdd.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnOptionAdd.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnOptionAdd.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnOptionAdd.SetFocusMark = True
        Me.btnOptionAdd.SetImageXGap = 0
        Me.btnOptionAdd.SetImageYGap = 0
        Me.btnOptionAdd.SetLeftRounding = True
        Me.btnOptionAdd.SetOnOff = True
        Me.btnOptionAdd.SetRightRounding = True
        Me.btnOptionAdd.SetSubTextMode = False
        Me.btnOptionAdd.SetXGap = 0
        Me.btnOptionAdd.SetYGap = 0
        Me.btnOptionAdd.Size = New System.Drawing.Size(40, 24)
        Me.btnOptionAdd.TabIndex = 58
        Me.btnOptionAdd.Text = "등록"
        Me.btnOptionAdd.UseVisualStyleBackColor = False
        '
        'pnlProductGroup
        '
        Me.pnlProductGroup.Controls.Add(Me.lvProductGroup)
        Me.pnlProductGroup.Controls.Add(Me.Panel18)
        Me.pnlProductGroup.Dock = System.Windows.Forms.DockStyle.Left
        Me.pnlProductGroup.Location = New System.Drawing.Point(1, 41)
        Me.pnlProductGroup.Name = "pnlProductGroup"
        Me.pnlProductGroup.Size = New System.Drawing.Size(231, 487)
        Me.pnlProductGroup.TabIndex = 54
        '
        'lvProductGroup
        '
        Me.lvProductGroup.AllowColumnReorder = True
        Me.lvProductGroup.AutoNoResult = False
        Me.lvProductGroup.AutoSort = True
        Me.lvProductGroup.AutoSortEndUpdate = True
        Me.lvProductGroup.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lvProductGroup.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader24, Me.ColumnHeader131})
        Me.lvProductGroup.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lvProductGroup.fnSetColumnSizeSaveTF = True
        Me.lvProductGroup.fnSetCopyTF = True
        Me.lvProductGroup.fnSetDelTF = True
        Me.lvProductGroup.fnUseFilterTF = False
        Me.lvProductGroup.FullRowSelect = True
        Me.lvProductGroup.GridLines = True
        Me.lvProductGroup.HideSelection = False
        Me.lvProductGroup.Location = New System.Drawing.Point(0, 40)
        Me.lvProductGroup.MultiSelect = False
        Me.lvProductGroup.Name = "lvProductGroup"
        Me.lvProductGroup.Size = New System.Drawing.Size(231, 447)
        Me.lvProductGroup.TabIndex = 38
        Me.lvProductGroup.UseCompatibleStateImageBehavior = False
        Me.lvProductGroup.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader24
        '
        Me.ColumnHeader24.Text = "상품그룹"
        Me.ColumnHeader24.Width = 140
        '
        'ColumnHeader131
        '
        Me.ColumnHeader131.Text = "상품"
        Me.ColumnHeader131.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel18
        '
        Me.Panel18.BackColor = System.Drawing.Color.Transparent
        Me.Panel18.BackgroundImage = CType(resources.GetObject("Panel18.BackgroundImage"), System.Drawing.Image)
        Me.Panel18.Controls.Add(Me.btnProductGroupOrderDown)
        Me.Panel18.Controls.Add(Me.btnProductGroupOrderUp)
        Me.Panel18.Controls.Add(Me.btnProductGroupRemove)
        Me.Panel18.Controls.Add(Me.btnProductGroupModify)
        Me.Panel18.Controls.Add(Me.btnProductGroupAdd)
        Me.Panel18.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel18.Location = New System.Drawing.Point(0, 0)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(231, 40)
        Me.Panel18.TabIndex = 0
        '
        'btnProductGroupOrderDown
        '
        Me.btnProductGroupOrderDown.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnProductGroupOrderDown.ForeColor = System.Drawing.Color.Black
        Me.btnProductGroupOrderDown.Image = CType(resources.GetObject("btnProductGroupOrderDown.Image"), System.Drawing.Image)
        Me.btnProductGroupOrderDown.Location = New System.Drawing.Point(192, 8)
        Me.btnProductGroupOrderDown.Name = "btnProductGroupOrderDown"
        Me.btnProductGroupOrderDown.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.T04_Black
        Me.btnProductGroupOrderDown.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnProductGroupOrderDown.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnProductGroupOrderDown.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnProductGroupOrderDown.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnProductGroupOrderDown.SetFocusMark = True
        Me.btnProductGroupOrderDown.SetImageXGap = 0
        Me.btnProductGroupOrderDown.SetImageYGap = 0
        Me.btnProductGroupOrderDown.SetLeftRounding = True
        Me.btnProductGroupOrderDown.SetOnOff = True
        Me.btnProductGroupOrderDown.SetRightRounding = True
        Me.btnProductGroupOrderDown.SetSubTextMode = False
        Me.btnProductGroupOrderDown.SetXGap = 0
        Me.btnProductGroupOrderDown.SetYGap = 0
        Me.btnProductGroupOrderDown.Size = New System.Drawing.Size(32, 24)
        Me.btnProductGroupOrderDown.TabIndex = 4
        Me.btnProductGroupOrderDown.Text = " "
        Me.btnProductGroupOrderDown.UseVisualStyleBackColor = False
        '
        'btnProductGroupOrderUp
        '
        Me.btnProductGroupOrderUp.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnProductGroupOrderUp.ForeColor = System.Drawing.Color.Black
        Me.btnProductGroupOrderUp.Image = CType(resources.GetObject("btnProductGroupOrderUp.Image"), System.Drawing.Image)
        Me.btnProductGroupOrderUp.Location = New System.Drawing.Point(152, 8)
        Me.btnProductGroupOrderUp.Name = "btnProductGroupOrderUp"
        Me.btnProductGroupOrderUp.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.T04_Black
        Me.btnProductGroupOrderUp.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnProductGroupOrderUp.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnProductGroupOrderUp.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnProductGroupOrderUp.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnProductGroupOrderUp.SetFocusMark = True
        Me.btnProductGroupOrderUp.SetImageXGap = 0
        Me.btnProductGroupOrderUp.SetImageYGap = 0
        Me.btnProductGroupOrderUp.SetLeftRounding = True
        Me.btnProductGroupOrderUp.SetOnOff = True
        Me.btnProductGroupOrderUp.SetRightRounding = True
        Me.btnProductGroupOrderUp.SetSubTextMode = False
        Me.btnProductGroupOrderUp.SetXGap = 0
        Me.btnProductGroupOrderUp.SetYGap = 0
        Me.btnProductGroupOrderUp.Size = New System.Drawing.Size(32, 24)
        Me.btnProductGroupOrderUp.TabIndex = 3
        Me.btnProductGroupOrderUp.Text = " "
        Me.btnProductGroupOrderUp.UseVisualStyleBackColor = False
        '
        'btnProductGroupRemove
        '
        Me.btnProductGroupRemove.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnProductGroupRemove.ForeColor = System.Drawing.Color.Black
        Me.btnProductGroupRemove.Location = New System.Drawing.Point(104, 8)
        Me.btnProductGroupRemove.Name = "btnProductGroupRemove"
        Me.btnProductGroupRemove.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.T04_Black
        Me.btnProductGroupRemove.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnProductGroupRemove.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnProductGroupRemove.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnProductGroupRemove.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnProductGroupRemove.SetFocusMark = True
        Me.btnProductGroupRemove.SetImageXGap = 0
        Me.btnProductGroupRemove.SetImageYGap = 0
        Me.btnProductGroupRemove.SetLeftRounding = True
        Me.btnProductGroupRemove.SetOnOff = True
        Me.btnProductGroupRemove.SetRightRounding = True
        Me.btnProductGroupRemove.SetSubTextMode = False
        Me.btnProductGroupRemove.SetXGap = 0
        Me.btnProductGroupRemove.SetYGap = 0
        Me.btnProductGroupRemove.Size = New System.Drawing.Size(40, 24)
        Me.btnProductGroupRemove.TabIndex = 2
        Me.btnProductGroupRemove.Text = "삭제"
        Me.btnProductGroupRemove.UseVisualStyleBackColor = False
        '
        'btnProductGroupModify
        '
        Me.btnProductGroupModify.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnProductGroupModify.ForeColor = System.Drawing.Color.Black
        Me.btnProductGroupModify.Location = New System.Drawing.Point(56, 8)
        Me.btnProductGroupModify.Name = "btnProductGroupModify"
        Me.btnProductGroupModify.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.T04_Black
        Me.btnProductGroupModify.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnProductGroupModify.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnProductGroupModify.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnProductGroupModify.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnProductGroupModify.SetFocusMark = True
        Me.btnProductGroupModify.SetImageXGap = 0
        Me.btnProductGroupModify.SetImageYGap = 0
        Me.btnProductGroupModify.SetLeftRounding = True
        Me.btnProductGroupModify.SetOnOff = True
        Me.btnProductGroupModify.SetRightRounding = True
        Me.btnProductGroupModify.SetSubTextMode = False
        Me.btnProductGroupModify.SetXGap = 0
        Me.btnProductGroupModify.SetYGap = 0
        Me.btnProductGroupModify.Size = New System.Drawing.Size(40, 24)
        Me.btnProductGroupModify.TabIndex = 1
        Me.btnProductGroupModify.Text = "수정"
        Me.btnProductGroupModify.UseVisualStyleBackColor = False
        '
        'btnProductGroupAdd
        '
        Me.btnProductGroupAdd.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnProductGroupAdd.ForeColor = System.Drawing.Color.Black
        Me.btnProductGroupAdd.Location = New System.Drawing.Point(8, 8)
        Me.btnProductGroupAdd.Name = "btnProductGroupAdd"
        Me.btnProductGroupAdd.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.T04_Black
        Me.btnProductGroupAdd.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnProductGroupAdd.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnProductGroupAdd.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnProductGroupAdd.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnProductGroupAdd.SetFocusMark = True
        Me.btnProductGroupAdd.SetImageXGap = 0
        Me.btnProductGroupAdd.SetImageYGap = 0
        Me.btnProductGroupAdd.SetLeftRounding = True
        Me.btnProductGroupAdd.SetOnOff = True
        Me.btnProductGroupAdd.SetRightRounding = True
        Me.btnProductGroupAdd.SetSubTextMode = False
        Me.btnProductGroupAdd.SetXGap = 0
        Me.btnProductGroupAdd.SetYGap = 0
        Me.btnProductGroupAdd.Size = New System.Drawing.Size(40, 24)
        Me.btnProductGroupAdd.TabIndex = 0
        Me.btnProductGroupAdd.Text = "등록"
        Me.btnProductGroupAdd.UseVisualStyleBackColor = False
        '
        'Panel5
        '
        Me.Panel5.BackgroundImage = My.Resources.Resources.tab_search
        Me.Panel5.Controls.Add(Me.cboTaxFreeTF)
        Me.Panel5.Controls.Add(Me.cboUseTF)
        Me.Panel5.Controls.Add(Me.btnKeywordSearch)
        Me.Panel5.Controls.Add(Me.txtSearchKeyword)
        Me.Panel5.Controls.Add(Me.cboProductType)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel5.Location = New System.Drawing.Point(1, 1)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(1385, 40)
        Me.Panel5.TabIndex = 0
        '
        'cboTaxFreeTF
        '
        Me.cboTaxFreeTF.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboTaxFreeTF.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTaxFreeTF.fnSetDefaultTextColor = True
        Me.cboTaxFreeTF.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboTaxFreeTF.ItemHeight = 19
        Me.cboTaxFreeTF.Location = New System.Drawing.Point(264, 8)
        Me.cboTaxFreeTF.Name = "cboTaxFreeTF"
        Me.cboTaxFreeTF.Size = New System.Drawing.Size(120, 25)
        Me.cboTaxFreeTF.TabIndex = 10
        '
        'cboUseTF
        '
        Me.cboUseTF.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboUseTF.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboUseTF.fnSetDefaultTextColor = True
        Me.cboUseTF.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboUseTF.ItemHeight = 19
        Me.cboUseTF.Location = New System.Drawing.Point(8, 8)
        Me.cboUseTF.Name = "cboUseTF"
        Me.cboUseTF.Size = New System.Drawing.Size(120, 25)
        Me.cboUseTF.TabIndex = 9
        '
        'btnKeywordSearch
        '
        Me.btnKeywordSearch.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnKeywordSearch.ForeColor = System.Drawing.Color.Black
        Me.btnKeywordSearch.Image = My.Resources.Resources.magnifier
        Me.btnKeywordSearch.Location = New System.Drawing.Point(520, 8)
        Me.btnKeywordSearch.Name = "btnKeywordSearch"
        Me.btnKeywordSearch.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.T04_Black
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
        Me.btnKeywordSearch.TabIndex = 8
        Me.btnKeywordSearch.Text = "찾기"
        Me.btnKeywordSearch.UseVisualStyleBackColor = False
        '
        'txtSearchKeyword
        '
        Me.txtSearchKeyword.BackColor = System.Drawing.Color.White
        Me.txtSearchKeyword.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtSearchKeyword.ForeColor = System.Drawing.Color.Black
        Me.txtSearchKeyword.Location = New System.Drawing.Point(392, 8)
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
        Me.txtSearchKeyword.TabIndex = 7
        Me.txtSearchKeyword.TextDefault = "검색어"
        '
        'cboProductType
        '
        Me.cboProductType.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboProductType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboProductType.fnSetDefaultTextColor = True
        Me.cboProductType.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboProductType.ItemHeight = 19
        Me.cboProductType.Location = New System.Drawing.Point(136, 8)
        Me.cboProductType.Name = "cboProductType"
        Me.cboProductType.Size = New System.Drawing.Size(120, 25)
        Me.cboProductType.TabIndex = 1
        '
        'stProduct
        '
        Me.stProduct.BackColor = System.Drawing.Color.Transparent
        Me.stProduct.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.stProduct.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.stProduct.Location = New System.Drawing.Point(1, 528)
        Me.stProduct.Name = "stProduct"
        Me.stProduct.Size = New System.Drawing.Size(1385, 23)
        Me.stProduct.TabIndex = 59
        '
        'tabProductStock
        '
        Me.tabProductStock.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.tabProductStock.Controls.Add(Me.RiverPanel2)
        Me.tabProductStock.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.tabProductStock.Location = New System.Drawing.Point(4, 34)
        Me.tabProductStock.Margin = New System.Windows.Forms.Padding(0)
        Me.tabProductStock.Name = "tabProductStock"
        Me.tabProductStock.Padding = New System.Windows.Forms.Padding(5, 7, 7, 6)
        Me.tabProductStock.Size = New System.Drawing.Size(1399, 565)
        Me.tabProductStock.TabIndex = 5
        Me.tabProductStock.Text = "재고 관리"
        '
        'RiverPanel2
        '
        Me.RiverPanel2.Controls.Add(Me.lvProductStock)
        Me.RiverPanel2.Controls.Add(Me.stProductStock)
        Me.RiverPanel2.Controls.Add(Me.Panel1)
        Me.RiverPanel2.Controls.Add(Me.Panel3)
        Me.RiverPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RiverPanel2.fnSetDiameter = 0
        Me.RiverPanel2.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.RiverPanel2.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.RiverPanel2.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.RiverPanel2.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.RiverPanel2.Location = New System.Drawing.Point(5, 7)
        Me.RiverPanel2.Name = "RiverPanel2"
        Me.RiverPanel2.Padding = New System.Windows.Forms.Padding(1)
        Me.RiverPanel2.Size = New System.Drawing.Size(1387, 552)
        Me.RiverPanel2.TabIndex = 0
        '
        'lvProductStock
        '
        Me.lvProductStock.AllowColumnReorder = True
        Me.lvProductStock.AutoNoResult = False
        Me.lvProductStock.AutoSort = True
        Me.lvProductStock.AutoSortEndUpdate = True
        Me.lvProductStock.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lvProductStock.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader16, Me.ColumnHeader13, Me.ColumnHeader14, Me.ColumnHeader15, Me.ColumnHeader23, Me.ColumnHeader17, Me.ColumnHeader18, Me.ColumnHeader19, Me.ColumnHeader20, Me.ColumnHeader21, Me.ColumnHeader22})
        Me.lvProductStock.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lvProductStock.fnSetColumnSizeSaveTF = True
        Me.lvProductStock.fnSetCopyTF = True
        Me.lvProductStock.fnSetDelTF = True
        Me.lvProductStock.fnUseFilterTF = False
        Me.lvProductStock.FullRowSelect = True
        Me.lvProductStock.GridLines = True
        Me.lvProductStock.HideSelection = False
        Me.lvProductStock.Location = New System.Drawing.Point(1, 89)
        Me.lvProductStock.MultiSelect = False
        Me.lvProductStock.Name = "lvProductStock"
        Me.lvProductStock.Size = New System.Drawing.Size(1385, 439)
        Me.lvProductStock.TabIndex = 2
        Me.lvProductStock.UseCompatibleStateImageBehavior = False
        Me.lvProductStock.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader16
        '
        Me.ColumnHeader16.Text = "매입처"
        Me.ColumnHeader16.Width = 150
        '
        'ColumnHeader13
        '
        Me.ColumnHeader13.Text = "상품코드"
        Me.ColumnHeader13.Width = 80
        '
        'ColumnHeader14
        '
        Me.ColumnHeader14.Text = "상품명"
        Me.ColumnHeader14.Width = 150
        '
        'ColumnHeader15
        '
        Me.ColumnHeader15.Text = "규격"
        Me.ColumnHeader15.Width = 80
        '
        'ColumnHeader23
        '
        Me.ColumnHeader23.Text = "단위"
        Me.ColumnHeader23.Width = 80
        '
        'ColumnHeader17
        '
        Me.ColumnHeader17.Text = "브랜드"
        Me.ColumnHeader17.Width = 80
        '
        'ColumnHeader18
        '
        Me.ColumnHeader18.Text = "현재고"
        Me.ColumnHeader18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader18.Width = 80
        '
        'ColumnHeader19
        '
        Me.ColumnHeader19.Text = "안정재고"
        Me.ColumnHeader19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader19.Width = 80
        '
        'ColumnHeader20
        '
        Me.ColumnHeader20.Text = "매입가"
        Me.ColumnHeader20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader20.Width = 80
        '
        'ColumnHeader21
        '
        Me.ColumnHeader21.Text = "판매가"
        Me.ColumnHeader21.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader21.Width = 80
        '
        'ColumnHeader22
        '
        Me.ColumnHeader22.Text = "과세"
        Me.ColumnHeader22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'stProductStock
        '
        Me.stProductStock.BackColor = System.Drawing.Color.Transparent
        Me.stProductStock.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.stProductStock.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.stProductStock.Location = New System.Drawing.Point(1, 528)
        Me.stProductStock.Name = "stProductStock"
        Me.stProductStock.Size = New System.Drawing.Size(1385, 23)
        Me.stProductStock.TabIndex = 3
        '
        'Panel1
        '
        Me.Panel1.BackgroundImage = My.Resources.Resources.tab_search
        Me.Panel1.Controls.Add(Me.btnAgentSearch)
        Me.Panel1.Controls.Add(Me.cboProductStockStd)
        Me.Panel1.Controls.Add(Me.cboProductStockBrand)
        Me.Panel1.Controls.Add(Me.cboProductStockProductGroup)
        Me.Panel1.Controls.Add(Me.btnProductStockKeyword)
        Me.Panel1.Controls.Add(Me.txtProductStockKeyword)
        Me.Panel1.Controls.Add(Me.cboProductStockAgent)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(1, 49)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1385, 40)
        Me.Panel1.TabIndex = 1
        '
        'btnAgentSearch
        '
        Me.btnAgentSearch.BackColor = System.Drawing.Color.White
        Me.btnAgentSearch.ForeColor = System.Drawing.Color.Black
        Me.btnAgentSearch.Location = New System.Drawing.Point(264, 8)
        Me.btnAgentSearch.Name = "btnAgentSearch"
        Me.btnAgentSearch.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.T04_Black
        Me.btnAgentSearch.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnAgentSearch.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnAgentSearch.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnAgentSearch.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnAgentSearch.SetFocusMark = True
        Me.btnAgentSearch.SetImageXGap = 0
        Me.btnAgentSearch.SetImageYGap = 0
        Me.btnAgentSearch.SetLeftRounding = True
        Me.btnAgentSearch.SetOnOff = True
        Me.btnAgentSearch.SetRightRounding = True
        Me.btnAgentSearch.SetSubTextMode = False
        Me.btnAgentSearch.SetXGap = 0
        Me.btnAgentSearch.SetYGap = 0
        Me.btnAgentSearch.Size = New System.Drawing.Size(64, 24)
        Me.btnAgentSearch.TabIndex = 14
        Me.btnAgentSearch.Text = "검색"
        Me.btnAgentSearch.UseVisualStyleBackColor = False
        '
        'cboProductStockStd
        '
        Me.cboProductStockStd.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboProductStockStd.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboProductStockStd.fnSetDefaultTextColor = True
        Me.cboProductStockStd.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboProductStockStd.ItemHeight = 19
        Me.cboProductStockStd.Location = New System.Drawing.Point(336, 8)
        Me.cboProductStockStd.Name = "cboProductStockStd"
        Me.cboProductStockStd.Size = New System.Drawing.Size(120, 25)
        Me.cboProductStockStd.TabIndex = 2
        '
        'cboProductStockBrand
        '
        Me.cboProductStockBrand.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboProductStockBrand.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboProductStockBrand.fnSetDefaultTextColor = True
        Me.cboProductStockBrand.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboProductStockBrand.ItemHeight = 19
        Me.cboProductStockBrand.Location = New System.Drawing.Point(464, 8)
        Me.cboProductStockBrand.Name = "cboProductStockBrand"
        Me.cboProductStockBrand.Size = New System.Drawing.Size(120, 25)
        Me.cboProductStockBrand.TabIndex = 3
        '
        'cboProductStockProductGroup
        '
        Me.cboProductStockProductGroup.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboProductStockProductGroup.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboProductStockProductGroup.fnSetDefaultTextColor = True
        Me.cboProductStockProductGroup.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboProductStockProductGroup.ItemHeight = 19
        Me.cboProductStockProductGroup.Location = New System.Drawing.Point(8, 8)
        Me.cboProductStockProductGroup.Name = "cboProductStockProductGroup"
        Me.cboProductStockProductGroup.Size = New System.Drawing.Size(120, 25)
        Me.cboProductStockProductGroup.TabIndex = 0
        '
        'btnProductStockKeyword
        '
        Me.btnProductStockKeyword.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnProductStockKeyword.ForeColor = System.Drawing.Color.Black
        Me.btnProductStockKeyword.Image = My.Resources.Resources.magnifier
        Me.btnProductStockKeyword.Location = New System.Drawing.Point(720, 8)
        Me.btnProductStockKeyword.Name = "btnProductStockKeyword"
        Me.btnProductStockKeyword.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.T04_Black
        Me.btnProductStockKeyword.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnProductStockKeyword.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnProductStockKeyword.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnProductStockKeyword.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnProductStockKeyword.SetFocusMark = True
        Me.btnProductStockKeyword.SetImageXGap = 0
        Me.btnProductStockKeyword.SetImageYGap = 0
        Me.btnProductStockKeyword.SetLeftRounding = True
        Me.btnProductStockKeyword.SetOnOff = True
        Me.btnProductStockKeyword.SetRightRounding = True
        Me.btnProductStockKeyword.SetSubTextMode = False
        Me.btnProductStockKeyword.SetXGap = 0
        Me.btnProductStockKeyword.SetYGap = 0
        Me.btnProductStockKeyword.Size = New System.Drawing.Size(64, 25)
        Me.btnProductStockKeyword.TabIndex = 5
        Me.btnProductStockKeyword.Text = "찾기"
        Me.btnProductStockKeyword.UseVisualStyleBackColor = False
        '
        'txtProductStockKeyword
        '
        Me.txtProductStockKeyword.BackColor = System.Drawing.Color.White
        Me.txtProductStockKeyword.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtProductStockKeyword.ForeColor = System.Drawing.Color.Black
        Me.txtProductStockKeyword.Location = New System.Drawing.Point(592, 8)
        Me.txtProductStockKeyword.MaxLength = 40
        Me.txtProductStockKeyword.Name = "txtProductStockKeyword"
        Me.txtProductStockKeyword.SetBackColor = System.Drawing.Color.White
        Me.txtProductStockKeyword.SetBackColorChange = True
        Me.txtProductStockKeyword.SetEnterToTabTF = False
        Me.txtProductStockKeyword.SetForeColor = System.Drawing.Color.Black
        Me.txtProductStockKeyword.SetInputAutoComma = False
        Me.txtProductStockKeyword.SetInputDecimalPoint = False
        Me.txtProductStockKeyword.SetInputMinus = False
        Me.txtProductStockKeyword.SetInputNumber = False
        Me.txtProductStockKeyword.SetInputPlus = False
        Me.txtProductStockKeyword.Size = New System.Drawing.Size(120, 25)
        Me.txtProductStockKeyword.TabIndex = 4
        Me.txtProductStockKeyword.TextDefault = "검색어"
        '
        'cboProductStockAgent
        '
        Me.cboProductStockAgent.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboProductStockAgent.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboProductStockAgent.fnSetDefaultTextColor = True
        Me.cboProductStockAgent.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboProductStockAgent.ItemHeight = 19
        Me.cboProductStockAgent.Location = New System.Drawing.Point(136, 8)
        Me.cboProductStockAgent.Name = "cboProductStockAgent"
        Me.cboProductStockAgent.Size = New System.Drawing.Size(120, 25)
        Me.cboProductStockAgent.TabIndex = 1
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.DarkGray
        Me.Panel3.BackgroundImage = My.Resources.Resources.back_buttons
        Me.Panel3.Controls.Add(Me.btnProductStockStockCheck)
        Me.Panel3.Controls.Add(Me.btnProductStockProductModify)
        Me.Panel3.Controls.Add(Me.btnProductStockBrandList)
        Me.Panel3.Controls.Add(Me.btnProductStockUnitList)
        Me.Panel3.Controls.Add(Me.btnProductStockStdList)
        Me.Panel3.Controls.Add(Me.Label13)
        Me.Panel3.Controls.Add(Me.btnProductStockPrint)
        Me.Panel3.Controls.Add(Me.btnProductStockStockOut)
        Me.Panel3.Controls.Add(Me.btnProductStockStockIn)
        Me.Panel3.Controls.Add(Me.Label5)
        Me.Panel3.Controls.Add(Me.btnProductStockExcel)
        Me.Panel3.Controls.Add(Me.btnProductStockProductDetail)
        Me.Panel3.Controls.Add(Me.btnProductStockRefresh)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(1, 1)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1385, 48)
        Me.Panel3.TabIndex = 0
        '
        'btnProductStockStockCheck
        '
        Me.btnProductStockStockCheck.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnProductStockStockCheck.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Center
        Me.btnProductStockStockCheck.fnHelpButton = False
        Me.btnProductStockStockCheck.fnRightPadding = 0
        Me.btnProductStockStockCheck.fnSoftButton = True
        Me.btnProductStockStockCheck.Location = New System.Drawing.Point(448, 8)
        Me.btnProductStockStockCheck.Name = "btnProductStockStockCheck"
        Me.btnProductStockStockCheck.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Center
        Me.btnProductStockStockCheck.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnProductStockStockCheck.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnProductStockStockCheck.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnProductStockStockCheck.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnProductStockStockCheck.SetFocusMark = True
        Me.btnProductStockStockCheck.SetImageXGap = 0
        Me.btnProductStockStockCheck.SetImageYGap = 0
        Me.btnProductStockStockCheck.SetLeftRounding = True
        Me.btnProductStockStockCheck.SetOnOff = True
        Me.btnProductStockStockCheck.SetRightRounding = True
        Me.btnProductStockStockCheck.SetSubTextMode = False
        Me.btnProductStockStockCheck.SetXGap = 0
        Me.btnProductStockStockCheck.SetYGap = 0
        Me.btnProductStockStockCheck.Size = New System.Drawing.Size(72, 32)
        Me.btnProductStockStockCheck.TabIndex = 6
        Me.btnProductStockStockCheck.Text = "재고 실사"
        Me.btnProductStockStockCheck.UseVisualStyleBackColor = False
        '
        'btnProductStockProductModify
        '
        Me.btnProductStockProductModify.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnProductStockProductModify.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Center
        Me.btnProductStockProductModify.fnHelpButton = False
        Me.btnProductStockProductModify.fnRightPadding = 0
        Me.btnProductStockProductModify.fnSoftButton = True
        Me.btnProductStockProductModify.Location = New System.Drawing.Point(168, 8)
        Me.btnProductStockProductModify.Name = "btnProductStockProductModify"
        Me.btnProductStockProductModify.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Center
        Me.btnProductStockProductModify.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnProductStockProductModify.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnProductStockProductModify.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnProductStockProductModify.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnProductStockProductModify.SetFocusMark = True
        Me.btnProductStockProductModify.SetImageXGap = 0
        Me.btnProductStockProductModify.SetImageYGap = 0
        Me.btnProductStockProductModify.SetLeftRounding = True
        Me.btnProductStockProductModify.SetOnOff = True
        Me.btnProductStockProductModify.SetRightRounding = True
        Me.btnProductStockProductModify.SetSubTextMode = False
        Me.btnProductStockProductModify.SetXGap = 0
        Me.btnProductStockProductModify.SetYGap = 0
        Me.btnProductStockProductModify.Size = New System.Drawing.Size(112, 32)
        Me.btnProductStockProductModify.TabIndex = 3
        Me.btnProductStockProductModify.Text = "품목 정보 수정"
        Me.btnProductStockProductModify.UseVisualStyleBackColor = False
        '
        'btnProductStockBrandList
        '
        Me.btnProductStockBrandList.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnProductStockBrandList.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Left
        Me.btnProductStockBrandList.fnHelpButton = False
        Me.btnProductStockBrandList.fnRightPadding = 0
        Me.btnProductStockBrandList.fnSoftButton = True
        Me.btnProductStockBrandList.Location = New System.Drawing.Point(720, 8)
        Me.btnProductStockBrandList.Name = "btnProductStockBrandList"
        Me.btnProductStockBrandList.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Center
        Me.btnProductStockBrandList.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnProductStockBrandList.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnProductStockBrandList.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnProductStockBrandList.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnProductStockBrandList.SetFocusMark = True
        Me.btnProductStockBrandList.SetImageXGap = 0
        Me.btnProductStockBrandList.SetImageYGap = 0
        Me.btnProductStockBrandList.SetLeftRounding = True
        Me.btnProductStockBrandList.SetOnOff = True
        Me.btnProductStockBrandList.SetRightRounding = True
        Me.btnProductStockBrandList.SetSubTextMode = False
        Me.btnProductStockBrandList.SetXGap = 0
        Me.btnProductStockBrandList.SetYGap = 0
        Me.btnProductStockBrandList.Size = New System.Drawing.Size(80, 32)
        Me.btnProductStockBrandList.TabIndex = 10
        Me.btnProductStockBrandList.Text = "브랜드 관리"
        Me.btnProductStockBrandList.UseVisualStyleBackColor = False
        '
        'btnProductStockUnitList
        '
        Me.btnProductStockUnitList.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnProductStockUnitList.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Left
        Me.btnProductStockUnitList.fnHelpButton = False
        Me.btnProductStockUnitList.fnRightPadding = 0
        Me.btnProductStockUnitList.fnSoftButton = True
        Me.btnProductStockUnitList.Location = New System.Drawing.Point(632, 8)
        Me.btnProductStockUnitList.Name = "btnProductStockUnitList"
        Me.btnProductStockUnitList.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Center
        Me.btnProductStockUnitList.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnProductStockUnitList.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnProductStockUnitList.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnProductStockUnitList.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnProductStockUnitList.SetFocusMark = True
        Me.btnProductStockUnitList.SetImageXGap = 0
        Me.btnProductStockUnitList.SetImageYGap = 0
        Me.btnProductStockUnitList.SetLeftRounding = True
        Me.btnProductStockUnitList.SetOnOff = True
        Me.btnProductStockUnitList.SetRightRounding = True
        Me.btnProductStockUnitList.SetSubTextMode = False
        Me.btnProductStockUnitList.SetXGap = 0
        Me.btnProductStockUnitList.SetYGap = 0
        Me.btnProductStockUnitList.Size = New System.Drawing.Size(80, 32)
        Me.btnProductStockUnitList.TabIndex = 9
        Me.btnProductStockUnitList.Text = "단위 관리"
        Me.btnProductStockUnitList.UseVisualStyleBackColor = False
        '
        'btnProductStockStdList
        '
        Me.btnProductStockStdList.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnProductStockStdList.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Left
        Me.btnProductStockStdList.fnHelpButton = False
        Me.btnProductStockStdList.fnRightPadding = 0
        Me.btnProductStockStdList.fnSoftButton = True
        Me.btnProductStockStdList.Location = New System.Drawing.Point(544, 8)
        Me.btnProductStockStdList.Name = "btnProductStockStdList"
        Me.btnProductStockStdList.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Center
        Me.btnProductStockStdList.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnProductStockStdList.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnProductStockStdList.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnProductStockStdList.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnProductStockStdList.SetFocusMark = True
        Me.btnProductStockStdList.SetImageXGap = 0
        Me.btnProductStockStdList.SetImageYGap = 0
        Me.btnProductStockStdList.SetLeftRounding = True
        Me.btnProductStockStdList.SetOnOff = True
        Me.btnProductStockStdList.SetRightRounding = True
        Me.btnProductStockStdList.SetSubTextMode = False
        Me.btnProductStockStdList.SetXGap = 0
        Me.btnProductStockStdList.SetYGap = 0
        Me.btnProductStockStdList.Size = New System.Drawing.Size(80, 32)
        Me.btnProductStockStdList.TabIndex = 8
        Me.btnProductStockStdList.Text = "규격 관리"
        Me.btnProductStockStdList.UseVisualStyleBackColor = False
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label13.Image = CType(resources.GetObject("Label13.Image"), System.Drawing.Image)
        Me.Label13.Location = New System.Drawing.Point(152, 8)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(8, 32)
        Me.Label13.TabIndex = 2
        '
        'btnProductStockPrint
        '
        Me.btnProductStockPrint.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnProductStockPrint.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Right
        Me.btnProductStockPrint.fnHelpButton = False
        Me.btnProductStockPrint.fnRightPadding = 0
        Me.btnProductStockPrint.fnSoftButton = True
        Me.btnProductStockPrint.Location = New System.Drawing.Point(904, 8)
        Me.btnProductStockPrint.Name = "btnProductStockPrint"
        Me.btnProductStockPrint.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Center
        Me.btnProductStockPrint.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnProductStockPrint.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnProductStockPrint.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnProductStockPrint.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnProductStockPrint.SetFocusMark = True
        Me.btnProductStockPrint.SetImageXGap = 0
        Me.btnProductStockPrint.SetImageYGap = 0
        Me.btnProductStockPrint.SetLeftRounding = True
        Me.btnProductStockPrint.SetOnOff = True
        Me.btnProductStockPrint.SetRightRounding = True
        Me.btnProductStockPrint.SetSubTextMode = False
        Me.btnProductStockPrint.SetXGap = 0
        Me.btnProductStockPrint.SetYGap = 0
        Me.btnProductStockPrint.Size = New System.Drawing.Size(72, 32)
        Me.btnProductStockPrint.TabIndex = 13
        Me.btnProductStockPrint.Text = "출력"
        Me.btnProductStockPrint.UseVisualStyleBackColor = False
        '
        'btnProductStockStockOut
        '
        Me.btnProductStockStockOut.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnProductStockStockOut.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Center
        Me.btnProductStockStockOut.fnHelpButton = False
        Me.btnProductStockStockOut.fnRightPadding = 0
        Me.btnProductStockStockOut.fnSoftButton = True
        Me.btnProductStockStockOut.Location = New System.Drawing.Point(368, 8)
        Me.btnProductStockStockOut.Name = "btnProductStockStockOut"
        Me.btnProductStockStockOut.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Center
        Me.btnProductStockStockOut.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnProductStockStockOut.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnProductStockStockOut.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnProductStockStockOut.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnProductStockStockOut.SetFocusMark = True
        Me.btnProductStockStockOut.SetImageXGap = 0
        Me.btnProductStockStockOut.SetImageYGap = 0
        Me.btnProductStockStockOut.SetLeftRounding = True
        Me.btnProductStockStockOut.SetOnOff = True
        Me.btnProductStockStockOut.SetRightRounding = True
        Me.btnProductStockStockOut.SetSubTextMode = False
        Me.btnProductStockStockOut.SetXGap = 0
        Me.btnProductStockStockOut.SetYGap = 0
        Me.btnProductStockStockOut.Size = New System.Drawing.Size(72, 32)
        Me.btnProductStockStockOut.TabIndex = 5
        Me.btnProductStockStockOut.Text = "출고"
        Me.btnProductStockStockOut.UseVisualStyleBackColor = False
        '
        'btnProductStockStockIn
        '
        Me.btnProductStockStockIn.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnProductStockStockIn.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Center
        Me.btnProductStockStockIn.fnHelpButton = False
        Me.btnProductStockStockIn.fnRightPadding = 0
        Me.btnProductStockStockIn.fnSoftButton = True
        Me.btnProductStockStockIn.Location = New System.Drawing.Point(288, 8)
        Me.btnProductStockStockIn.Name = "btnProductStockStockIn"
        Me.btnProductStockStockIn.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Center
        Me.btnProductStockStockIn.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnProductStockStockIn.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnProductStockStockIn.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnProductStockStockIn.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnProductStockStockIn.SetFocusMark = True
        Me.btnProductStockStockIn.SetImageXGap = 0
    End Sub

End Class
