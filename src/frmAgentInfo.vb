' Partial designer class for a customer-account window that reuses the frm00ShowDialog base but
' hides its OK and Cancel buttons and its pnlMain, showing its own layout instead. A fixed-height
' detail panel is docked at the top, with a splitter under it and a tab area filling the rest.
' Controls are added as pnlDetail, Splitter2, pnlBase, and SetChildIndex then puts pnlDetail at
' index 0. WinForms docks from the highest index down, so pnlBase takes the top edge first, the
' splitter goes below it, and pnlDetail fills what remains. The three tabs hold a product list,
' product transactions, and receivables/payables, and each pairs a list view with its own search
' and export buttons.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmAgentInfo : Inherits RenriLia.frm00ShowDialog

    'Form은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Children are released only on the explicit Dispose path (disposing True), not from the
        ' finalizer, and the Nothing check covers a form whose container was never created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs on both paths so the base dialog can release its own controls and
        ' handle.
        MyBase.Dispose(disposing)
    End Sub

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.pnlBase = New Panel()
        Me.txtEtcMemo = New RiverControl.RiverTextBox()
        Me.Label13 = New Label()
        Me.txtBankInfo = New RiverControl.RiverTextBox()
        Me.txtAgentHomepage = New RiverControl.RiverTextBox()
        Me.txtAgentFax = New RiverControl.RiverTextBox()
        Me.Label4 = New Label()
        Me.Label3 = New Label()
        Me.Label6 = New Label()
        Me.txtAgentTitle = New RiverControl.RiverTextBox()
        Me.Label2 = New Label()
        Me.txtAgentTel = New RiverControl.RiverTextBox()
        Me.Label12 = New Label()
        Me.txtAgentType = New RiverControl.RiverTextBox()
        Me.Label11 = New Label()
        Me.Splitter2 = New Splitter()
        Me.Label8 = New Label()
        Me.Label1 = New Label()
        Me.txtAgentMobile = New RiverControl.RiverTextBox()
        Me.Label5 = New Label()
        Me.txtAgentUserName = New RiverControl.RiverTextBox()
        Me.txteSeroEmail = New RiverControl.RiverTextBox()
        Me.Label23 = New Label()
        Me.txtBusinessNum = New RiverControl.RiverTextBox()
        Me.Label9 = New Label()
        Me.txtCompanyAddress = New RiverControl.RiverTextBox()
        Me.Label46 = New Label()
        Me.Label45 = New Label()
        Me.Label48 = New Label()
        Me.Label44 = New Label()
        Me.txtBusinessType = New RiverControl.RiverTextBox()
        Me.txtOwnerName = New RiverControl.RiverTextBox()
        Me.txtCompanyTitle = New RiverControl.RiverTextBox()
        Me.Label42 = New Label()
        Me.txtBusinessItem = New RiverControl.RiverTextBox()
        Me.Label35 = New Label()
        Me.pnlDetail = New Panel()
        Me.TabControl1 = New TabControl()
        Me.tabProductStock = New TabPage()
        Me.RiverPanel8 = New RiverControl.RiverPanel()
        Me.lvProductStock = New RiverControl.RiverLsitView()
        Me.ColumnHeader49 = New ColumnHeader()
        Me.ColumnHeader32 = New ColumnHeader()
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
        Me.stProductStock = New RiverControl.rcStatusLabel()
        Me.Panel3 = New Panel()
        Me.cboStockDiv = New RiverControl.RiverCombo()
        Me.btnProductStockKeyword = New RiverControl.RiverButton()
        Me.txtProductStockKeyword = New RiverControl.RiverTextBox()
        Me.btnProductStockPrint = New RiverControl.RiverButton()
        Me.btnProductStockExcel = New RiverControl.RiverButton()
        Me.tabProduct = New TabPage()
        Me.RiverPanel1 = New RiverControl.RiverPanel()
        Me.stProduct = New RiverControl.rcStatusLabel()
        Me.Panel4 = New Panel()
        Me.btnProductPrint = New RiverControl.RiverButton()
        Me.btnProductExcel = New RiverControl.RiverButton()
        Me.dtpStockDate = New RiverControl.rcDateTermSearch()
        Me.cboProductStd = New RiverControl.RiverCombo()
        Me.cboProductBrand = New RiverControl.RiverCombo()
        Me.cboProductGroup = New RiverControl.RiverCombo()
        Me.btnProductKeyword = New RiverControl.RiverButton()
        Me.txtProductKeyword = New RiverControl.RiverTextBox()
        Me.lvProduct = New RiverControl.RiverLsitView()
        Me.ColumnHeader13 = New ColumnHeader()
        Me.ColumnHeader14 = New ColumnHeader()
        Me.ColumnHeader15 = New ColumnHeader()
        Me.ColumnHeader23 = New ColumnHeader()
        Me.ColumnHeader17 = New ColumnHeader()
        Me.ColumnHeader18 = New ColumnHeader()
        Me.ColumnHeader19 = New ColumnHeader()
        Me.ColumnHeader20 = New ColumnHeader()
        Me.ColumnHeader21 = New ColumnHeader()
        Me.ColumnHeader22 = New ColumnHeader()
        Me.Label7 = New Label()
        Me.tabUnPayList = New TabPage()
        Me.RiverPanel2 = New RiverControl.RiverPanel()
        Me.stUncollect = New RiverControl.rcStatusLabel()
        Me.btnUncollectKeyword = New RiverControl.RiverButton()
        Me.txtUncollectKeyword = New RiverControl.RiverTextBox()
        Me.btnUncollectPrint = New RiverControl.RiverButton()
        Me.btnUncollectExcel = New RiverControl.RiverButton()
        Me.btnUncollectModify = New RiverControl.RiverButton()
        Me.txtUncolPriceIn = New RiverControl.RiverTextBox()
        Me.Label14 = New Label()
        Me.txtUncolCountIn = New RiverControl.RiverTextBox()
        Me.Label16 = New Label()
        Me.txtTranPriceIn = New RiverControl.RiverTextBox()
        Me.Label15 = New Label()
        Me.txtTranCountIn = New RiverControl.RiverTextBox()
        Me.Label10 = New Label()
        Me.RcDottedLine1 = New RiverControl.rcDottedLine()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.btnFaxSend = New RiverControl.RiverButton()
        Me.btnProductStockModify = New RiverControl.RiverButton()
        Me.txtUncolPriceOut = New RiverControl.RiverTextBox()
        Me.Label17 = New Label()
        Me.txtUncolCountOut = New RiverControl.RiverTextBox()
        Me.Label18 = New Label()
        Me.txtTranPriceOut = New RiverControl.RiverTextBox()
        Me.Label19 = New Label()
        Me.txtTranCountOut = New RiverControl.RiverTextBox()
        Me.Label20 = New Label()
        Me.lvUncollect = New RiverControl.RiverLsitView()
        Me.ColumnHeader50 = New ColumnHeader()
        Me.ColumnHeader51 = New ColumnHeader()
        Me.ColumnHeader52 = New ColumnHeader()
        Me.ColumnHeader53 = New ColumnHeader()
        Me.ColumnHeader54 = New ColumnHeader()
        Me.ColumnHeader55 = New ColumnHeader()
        Me.ColumnHeader233 = New ColumnHeader()
        Me.ColumnHeader234 = New ColumnHeader()
        Me.ColumnHeader235 = New ColumnHeader()
        Me.SuspendLayout()
        Me.Splitter2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Splitter2.Name = "Splitter2"
        Me.pnlBase.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label13, Me.txtAgentType, Me.Label4, Me.txtAgentTitle, Me.Label3, Me.txtAgentTel, Me.Label6, Me.txtAgentMobile, Me.Label2, Me.txtAgentFax, Me.Label12, Me.txtAgentHomepage, Me.Label11, Me.txtAgentUserName, Me.Label8, Me.txteSeroEmail, Me.Label1, Me.txtBankInfo, Me.Label5, Me.txtEtcMemo, Me.Label23, Me.txtCompanyTitle, Me.Label9, Me.txtOwnerName, Me.Label46, Me.txtBusinessNum, Me.Label45, Me.txtBusinessType, Me.Label48, Me.txtBusinessItem, Me.Label44, Me.txtCompanyAddress, Me.btnFaxSend})
        Me.pnlBase.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlBase.Name = "pnlBase"
        Me.pnlBase.Height = 208
        Me.Label13.Location = New System.Drawing.Point(8, 8)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(88, 25)
        Me.Label13.Text = "구분"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtAgentType.Location = New System.Drawing.Point(104, 8)
        Me.txtAgentType.Name = "txtAgentType"
        Me.txtAgentType.Size = New System.Drawing.Size(184, 25)
        Me.Label4.Location = New System.Drawing.Point(8, 40)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(88, 25)
        Me.Label4.Text = "거래처명"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtAgentTitle.Location = New System.Drawing.Point(104, 40)
        Me.txtAgentTitle.Name = "txtAgentTitle"
        Me.txtAgentTitle.Size = New System.Drawing.Size(184, 25)
        Me.Label3.Location = New System.Drawing.Point(8, 72)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(88, 25)
        Me.Label3.Text = "전화번호"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtAgentTel.Location = New System.Drawing.Point(104, 72)
        Me.txtAgentTel.Name = "txtAgentTel"
        Me.txtAgentTel.Size = New System.Drawing.Size(184, 25)
        Me.Label6.Location = New System.Drawing.Point(8, 104)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(88, 25)
        Me.Label6.Text = "휴대폰"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtAgentMobile.Location = New System.Drawing.Point(104, 104)
        Me.txtAgentMobile.Name = "txtAgentMobile"
        Me.txtAgentMobile.Size = New System.Drawing.Size(184, 25)
        Me.Label2.Location = New System.Drawing.Point(8, 136)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(88, 25)
        Me.Label2.Text = "팩스"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtAgentFax.Location = New System.Drawing.Point(104, 136)
        Me.txtAgentFax.Name = "txtAgentFax"
        Me.txtAgentFax.Size = New System.Drawing.Size(184, 25)
        Me.Label12.Location = New System.Drawing.Point(8, 168)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(88, 25)
        Me.Label12.Text = "홈페이지"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtAgentHomepage.Location = New System.Drawing.Point(104, 168)
        Me.txtAgentHomepage.Name = "txtAgentHomepage"
        Me.txtAgentHomepage.Size = New System.Drawing.Size(184, 25)
        Me.Label11.Location = New System.Drawing.Point(344, 8)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(88, 25)
        Me.Label11.Text = "담당자"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtAgentUserName.Location = New System.Drawing.Point(440, 8)
        Me.txtAgentUserName.Name = "txtAgentUserName"
        Me.txtAgentUserName.Size = New System.Drawing.Size(184, 25)
        Me.Label8.Location = New System.Drawing.Point(344, 40)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(88, 25)
        Me.Label8.Text = "이메일"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txteSeroEmail.Location = New System.Drawing.Point(440, 40)
        Me.txteSeroEmail.Name = "txteSeroEmail"
        Me.txteSeroEmail.Size = New System.Drawing.Size(184, 25)
        Me.Label1.Location = New System.Drawing.Point(344, 72)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(88, 25)
        Me.Label1.Text = "계좌 정보"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtBankInfo.Location = New System.Drawing.Point(440, 72)
        Me.txtBankInfo.Name = "txtBankInfo"
        Me.txtBankInfo.Size = New System.Drawing.Size(184, 25)
        Me.Label5.Location = New System.Drawing.Point(344, 104)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(88, 25)
        Me.Label5.Text = "메모"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtEtcMemo.Multiline = True
        Me.txtEtcMemo.Location = New System.Drawing.Point(440, 104)
        Me.txtEtcMemo.Name = "txtEtcMemo"
        Me.txtEtcMemo.Size = New System.Drawing.Size(184, 96)
        Me.Label23.Location = New System.Drawing.Point(640, 8)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(88, 25)
        Me.Label23.Text = "상호"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtCompanyTitle.Location = New System.Drawing.Point(736, 8)
        Me.txtCompanyTitle.Name = "txtCompanyTitle"
        Me.txtCompanyTitle.Size = New System.Drawing.Size(184, 25)
        Me.Label9.Location = New System.Drawing.Point(640, 40)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(88, 25)
        Me.Label9.Text = "대표자"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtOwnerName.Location = New System.Drawing.Point(736, 40)
        Me.txtOwnerName.Name = "txtOwnerName"
        Me.txtOwnerName.Size = New System.Drawing.Size(184, 25)
        Me.Label46.Location = New System.Drawing.Point(640, 72)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(88, 25)
        Me.Label46.Text = "사업자 번호"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtBusinessNum.Location = New System.Drawing.Point(736, 72)
        Me.txtBusinessNum.Name = "txtBusinessNum"
        Me.txtBusinessNum.Size = New System.Drawing.Size(184, 25)
        Me.Label45.Location = New System.Drawing.Point(640, 104)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(88, 25)
        Me.Label45.Text = "업태"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtBusinessType.Location = New System.Drawing.Point(736, 104)
        Me.txtBusinessType.Name = "txtBusinessType"
        Me.txtBusinessType.Size = New System.Drawing.Size(184, 25)
        Me.Label48.Location = New System.Drawing.Point(640, 136)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(88, 25)
        Me.Label48.Text = "종목"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtBusinessItem.Location = New System.Drawing.Point(736, 136)
        Me.txtBusinessItem.Name = "txtBusinessItem"
        Me.txtBusinessItem.Size = New System.Drawing.Size(184, 25)
        Me.Label44.Location = New System.Drawing.Point(640, 168)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(88, 25)
        Me.Label44.Text = "주소"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtCompanyAddress.Location = New System.Drawing.Point(736, 168)
        Me.txtCompanyAddress.Name = "txtCompanyAddress"
        Me.txtCompanyAddress.Size = New System.Drawing.Size(184, 25)
        Me.btnFaxSend.Location = New System.Drawing.Point(288, 136)
        Me.btnFaxSend.Name = "btnFaxSend"
        Me.btnFaxSend.Size = New System.Drawing.Size(48, 25)
        Me.btnFaxSend.Text = "팩스"
        Me.pnlDetail.Controls.AddRange(New System.Windows.Forms.Control() {Me.TabControl1})
        Me.pnlDetail.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlDetail.Name = "pnlDetail"
        Me.TabControl1.Controls.AddRange(New System.Windows.Forms.Control() {Me.tabProduct, Me.tabProductStock, Me.tabUnPayList})
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Name = "TabControl1"
        Me.tabProduct.Controls.Add(Me.RiverPanel1)
        Me.tabProduct.Name = "tabProduct"
        Me.tabProduct.Padding = New System.Windows.Forms.Padding(5, 7, 7, 6)
        Me.tabProduct.Text = "품목 현황"
        Me.RiverPanel1.Controls.AddRange(New System.Windows.Forms.Control() {Me.lvProduct, Me.stProduct, Me.Panel4})
        Me.RiverPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RiverPanel1.Name = "RiverPanel1"
        Me.RiverPanel1.Padding = New System.Windows.Forms.Padding(1)
        Me.stProduct.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.stProduct.Name = "stProduct"
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Height = 40
        Me.lvProduct.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lvProduct.FullRowSelect = True
        Me.lvProduct.GridLines = True
        Me.lvProduct.HideSelection = False
        Me.lvProduct.MultiSelect = False
        Me.lvProduct.Name = "lvProduct"
        Me.lvProduct.View = System.Windows.Forms.View.Details
        Me.lvProduct.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader13, Me.ColumnHeader14, Me.ColumnHeader15, Me.ColumnHeader23, Me.ColumnHeader17, Me.ColumnHeader18, Me.ColumnHeader19, Me.ColumnHeader20, Me.ColumnHeader21, Me.ColumnHeader22})
        Me.ColumnHeader13.Text = "상품 그룹"
        Me.ColumnHeader14.Text = "품목"
        Me.ColumnHeader15.Text = "규격"
        Me.ColumnHeader23.Text = "단위"
        Me.ColumnHeader17.Text = "브랜드"
        Me.ColumnHeader18.Text = "재고"
        Me.ColumnHeader19.Text = "안전 재고"
        Me.ColumnHeader20.Text = "매입 단가"
        Me.ColumnHeader21.Text = "매출 단가"
        Me.ColumnHeader22.Text = "과세"
        Me.Panel4.Controls.AddRange(New System.Windows.Forms.Control() {Me.cboProductGroup, Me.cboProductStd, Me.cboProductBrand, Me.txtProductKeyword, Me.btnProductKeyword, Me.btnProductExcel, Me.btnProductPrint})
        Me.cboProductGroup.Location = New System.Drawing.Point(8, 8)
        Me.cboProductGroup.Name = "cboProductGroup"
        Me.cboProductGroup.Size = New System.Drawing.Size(120, 25)
        Me.cboProductStd.Location = New System.Drawing.Point(136, 8)
        Me.cboProductStd.Name = "cboProductStd"
        Me.cboProductStd.Size = New System.Drawing.Size(120, 25)
        Me.cboProductBrand.Location = New System.Drawing.Point(264, 8)
        Me.cboProductBrand.Name = "cboProductBrand"
        Me.cboProductBrand.Size = New System.Drawing.Size(120, 25)
        Me.txtProductKeyword.Location = New System.Drawing.Point(392, 8)
        Me.txtProductKeyword.Name = "txtProductKeyword"
        Me.txtProductKeyword.Size = New System.Drawing.Size(120, 25)
        Me.txtProductKeyword.TextDefault = "검색어"
        Me.btnProductKeyword.Location = New System.Drawing.Point(520, 8)
        Me.btnProductKeyword.Name = "btnProductKeyword"
        Me.btnProductKeyword.Size = New System.Drawing.Size(64, 25)
        Me.btnProductKeyword.Text = "찾기"
        Me.btnProductExcel.Location = New System.Drawing.Point(592, 8)
        Me.btnProductExcel.Name = "btnProductExcel"
        Me.btnProductExcel.Size = New System.Drawing.Size(64, 25)
        Me.btnProductExcel.Text = "엑셀"
        Me.btnProductPrint.Location = New System.Drawing.Point(664, 8)
        Me.btnProductPrint.Name = "btnProductPrint"
        Me.btnProductPrint.Size = New System.Drawing.Size(64, 25)
        Me.btnProductPrint.Text = "출력"
        Me.tabProductStock.Controls.Add(Me.RiverPanel8)
        Me.tabProductStock.Name = "tabProductStock"
        Me.tabProductStock.Padding = New System.Windows.Forms.Padding(5, 7, 7, 6)
        Me.tabProductStock.Text = "품목 거래"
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
        Me.lvProductStock.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader49, Me.ColumnHeader32, Me.ColumnHeader38, Me.ColumnHeader39, Me.ColumnHeader40, Me.ColumnHeader41, Me.ColumnHeader42, Me.ColumnHeader43, Me.ColumnHeader44, Me.ColumnHeader45, Me.ColumnHeader46, Me.ColumnHeader47, Me.ColumnHeader48})
        Me.ColumnHeader49.Text = "구분"
        Me.ColumnHeader32.Text = "일자"
        Me.ColumnHeader38.Text = "수량"
        Me.ColumnHeader39.Text = "재고"
        Me.ColumnHeader40.Text = "단가"
        Me.ColumnHeader41.Text = "합계"
        Me.ColumnHeader42.Text = "부가세"
        Me.ColumnHeader43.Text = "입금"
        Me.ColumnHeader44.Text = "결제수단"
        Me.ColumnHeader45.Text = "입금일"
        Me.ColumnHeader46.Text = "계산서"
        Me.ColumnHeader47.Text = "명세서"
        Me.ColumnHeader48.Text = "메모"
        Me.Panel3.Controls.AddRange(New System.Windows.Forms.Control() {Me.dtpStockDate, Me.cboStockDiv, Me.txtProductStockKeyword, Me.btnProductStockKeyword, Me.btnProductStockModify, Me.btnProductStockExcel, Me.btnProductStockPrint})
        Me.dtpStockDate.Location = New System.Drawing.Point(8, 8)
        Me.dtpStockDate.Name = "dtpStockDate"
        Me.dtpStockDate.Size = New System.Drawing.Size(304, 25)
        Me.cboStockDiv.Location = New System.Drawing.Point(320, 8)
        Me.cboStockDiv.Name = "cboStockDiv"
        Me.cboStockDiv.Size = New System.Drawing.Size(120, 25)
        Me.txtProductStockKeyword.Location = New System.Drawing.Point(448, 8)
        Me.txtProductStockKeyword.Name = "txtProductStockKeyword"
        Me.txtProductStockKeyword.Size = New System.Drawing.Size(120, 25)
        Me.txtProductStockKeyword.TextDefault = "검색어"
        Me.btnProductStockKeyword.Location = New System.Drawing.Point(576, 8)
        Me.btnProductStockKeyword.Name = "btnProductStockKeyword"
        Me.btnProductStockKeyword.Size = New System.Drawing.Size(64, 25)
        Me.btnProductStockKeyword.Text = "찾기"
        Me.btnProductStockModify.Location = New System.Drawing.Point(648, 8)
        Me.btnProductStockModify.Name = "btnProductStockModify"
        Me.btnProductStockModify.Size = New System.Drawing.Size(64, 25)
        Me.btnProductStockModify.Text = "수정"
        Me.btnProductStockExcel.Location = New System.Drawing.Point(720, 8)
        Me.btnProductStockExcel.Name = "btnProductStockExcel"
        Me.btnProductStockExcel.Size = New System.Drawing.Size(64, 25)
        Me.btnProductStockExcel.Text = "엑셀"
        Me.btnProductStockPrint.Location = New System.Drawing.Point(792, 8)
        Me.btnProductStockPrint.Name = "btnProductStockPrint"
        Me.btnProductStockPrint.Size = New System.Drawing.Size(64, 25)
        Me.btnProductStockPrint.Text = "출력"
        Me.tabUnPayList.Controls.Add(Me.RiverPanel2)
        Me.tabUnPayList.Name = "tabUnPayList"
        Me.tabUnPayList.Padding = New System.Windows.Forms.Padding(5, 7, 7, 6)
        Me.tabUnPayList.Text = "미수 / 미지급"
        Me.RiverPanel2.Controls.AddRange(New System.Windows.Forms.Control() {Me.lvUncollect, Me.stUncollect, Me.txtUncollectKeyword, Me.btnUncollectKeyword, Me.btnUncollectModify, Me.btnUncollectExcel, Me.btnUncollectPrint, Me.RcDottedLine1, Me.Label10, Me.txtTranCountIn, Me.Label15, Me.txtTranPriceIn, Me.Label16, Me.txtUncolCountIn, Me.Label14, Me.txtUncolPriceIn, Me.Label20, Me.txtTranCountOut, Me.Label19, Me.txtTranPriceOut, Me.Label18, Me.txtUncolCountOut, Me.Label17, Me.txtUncolPriceOut})
        Me.RiverPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RiverPanel2.Name = "RiverPanel2"
        Me.RiverPanel2.Padding = New System.Windows.Forms.Padding(1, 112, 1, 1)
        Me.stUncollect.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.stUncollect.Name = "stUncollect"
        Me.lvUncollect.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lvUncollect.FullRowSelect = True
        Me.lvUncollect.GridLines = True
        Me.lvUncollect.HideSelection = False
        Me.lvUncollect.MultiSelect = False
        Me.lvUncollect.Name = "lvUncollect"
        Me.lvUncollect.View = System.Windows.Forms.View.Details
        Me.lvUncollect.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader50, Me.ColumnHeader51, Me.ColumnHeader52, Me.ColumnHeader53, Me.ColumnHeader54, Me.ColumnHeader55, Me.ColumnHeader233, Me.ColumnHeader234, Me.ColumnHeader235})
        Me.ColumnHeader50.Text = "일자"
        Me.ColumnHeader51.Text = "구분"
        Me.ColumnHeader52.Text = "거래 구분"
        Me.ColumnHeader53.Text = "거래 내역"
        Me.ColumnHeader54.Text = "입금"
        Me.ColumnHeader55.Text = "출금"
        Me.ColumnHeader233.Text = "계산서"
        Me.ColumnHeader234.Text = "명세서"
        Me.ColumnHeader235.Text = "메모"
        Me.txtUncollectKeyword.Location = New System.Drawing.Point(8, 8)
        Me.txtUncollectKeyword.Name = "txtUncollectKeyword"
        Me.txtUncollectKeyword.Size = New System.Drawing.Size(120, 25)
        Me.txtUncollectKeyword.TextDefault = "검색어"
        Me.btnUncollectKeyword.Location = New System.Drawing.Point(136, 8)
        Me.btnUncollectKeyword.Name = "btnUncollectKeyword"
        Me.btnUncollectKeyword.Size = New System.Drawing.Size(64, 25)
        Me.btnUncollectKeyword.Text = "찾기"
        Me.btnUncollectModify.Location = New System.Drawing.Point(208, 8)
        Me.btnUncollectModify.Name = "btnUncollectModify"
        Me.btnUncollectModify.Size = New System.Drawing.Size(64, 25)
        Me.btnUncollectModify.Text = "수정"
        Me.btnUncollectExcel.Location = New System.Drawing.Point(280, 8)
        Me.btnUncollectExcel.Name = "btnUncollectExcel"
        Me.btnUncollectExcel.Size = New System.Drawing.Size(64, 25)
        Me.btnUncollectExcel.Text = "엑셀"
        Me.btnUncollectPrint.Location = New System.Drawing.Point(352, 8)
        Me.btnUncollectPrint.Name = "btnUncollectPrint"
        Me.btnUncollectPrint.Size = New System.Drawing.Size(64, 25)
        Me.btnUncollectPrint.Text = "출력"
        Me.RcDottedLine1.Location = New System.Drawing.Point(8, 40)
        Me.RcDottedLine1.Name = "RcDottedLine1"
        Me.RcDottedLine1.Size = New System.Drawing.Size(968, 2)
        Me.Label10.Location = New System.Drawing.Point(8, 48)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(72, 25)
        Me.Label10.Text = "매입 거래"
        Me.txtTranCountIn.Location = New System.Drawing.Point(88, 48)
        Me.txtTranCountIn.Name = "txtTranCountIn"
        Me.txtTranCountIn.Size = New System.Drawing.Size(88, 25)
        Me.Label15.Location = New System.Drawing.Point(184, 48)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(72, 25)
        Me.Label15.Text = "매입 금액"
        Me.txtTranPriceIn.Location = New System.Drawing.Point(264, 48)
        Me.txtTranPriceIn.Name = "txtTranPriceIn"
        Me.txtTranPriceIn.Size = New System.Drawing.Size(104, 25)
        Me.Label16.Location = New System.Drawing.Point(376, 48)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(72, 25)
        Me.Label16.Text = "미지급"
        Me.txtUncolCountIn.Location = New System.Drawing.Point(456, 48)
        Me.txtUncolCountIn.Name = "txtUncolCountIn"
        Me.txtUncolCountIn.Size = New System.Drawing.Size(88, 25)
        Me.Label14.Location = New System.Drawing.Point(552, 48)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(72, 25)
        Me.Label14.Text = "미지급 금액"
        Me.txtUncolPriceIn.Location = New System.Drawing.Point(632, 48)
        Me.txtUncolPriceIn.Name = "txtUncolPriceIn"
        Me.txtUncolPriceIn.Size = New System.Drawing.Size(104, 25)
        Me.Label20.Location = New System.Drawing.Point(8, 80)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(72, 25)
        Me.Label20.Text = "매출 거래"
        Me.txtTranCountOut.Location = New System.Drawing.Point(88, 80)
        Me.txtTranCountOut.Name = "txtTranCountOut"
        Me.txtTranCountOut.Size = New System.Drawing.Size(88, 25)
        Me.Label19.Location = New System.Drawing.Point(184, 80)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(72, 25)
        Me.Label19.Text = "매출 금액"
        Me.txtTranPriceOut.Location = New System.Drawing.Point(264, 80)
        Me.txtTranPriceOut.Name = "txtTranPriceOut"
        Me.txtTranPriceOut.Size = New System.Drawing.Size(104, 25)
        Me.Label18.Location = New System.Drawing.Point(376, 80)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(72, 25)
        Me.Label18.Text = "미수"
        Me.txtUncolCountOut.Location = New System.Drawing.Point(456, 80)
        Me.txtUncolCountOut.Name = "txtUncolCountOut"
        Me.txtUncolCountOut.Size = New System.Drawing.Size(88, 25)
        Me.Label17.Location = New System.Drawing.Point(552, 80)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(72, 25)
        Me.Label17.Text = "미수 금액"
        Me.txtUncolPriceOut.Location = New System.Drawing.Point(632, 80)
        Me.txtUncolPriceOut.Name = "txtUncolPriceOut"
        Me.txtUncolPriceOut.Size = New System.Drawing.Size(104, 25)
        Me.BackgroundWorker1.WorkerReportsProgress = True
        Me.BackgroundWorker1.WorkerSupportsCancellation = True
        Me.btnCancel.Visible = False
        Me.btnOk.Visible = False
        Me.pnlMain.Visible = False
        Me.ClientSize = New System.Drawing.Size(1008, 761)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Sizable
        Me.KeyPreview = True
        Me.MaximizeBox = True
        Me.MinimizeBox = True
        Me.Name = "frmAgentInfo"
        Me.Text = "거래처 정보"
        Me.Controls.Add(Me.pnlDetail)
        Me.Controls.Add(Me.Splitter2)
        Me.Controls.Add(Me.pnlBase)
        Me.Controls.SetChildIndex(Me.pnlDetail, 0)
        Me.ResumeLayout(False)
    End Sub

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Label/textbox pairs sit in three columns at x 8/104, 344/440 and 640/736 with a 32-pixel row
    ''' pitch. The last row starts at y 168 and ends at 193, and the multiline memo spans 104 to
    ''' 200, so both fit within the panel height of 208.
    ''' </summary>
    Friend WithEvents pnlBase As Panel
    Friend WithEvents txtEtcMemo As RiverControl.RiverTextBox
    Friend WithEvents Label13 As Label
    Friend WithEvents txtBankInfo As RiverControl.RiverTextBox
    Friend WithEvents txtAgentHomepage As RiverControl.RiverTextBox
    Friend WithEvents txtAgentFax As RiverControl.RiverTextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents txtAgentTitle As RiverControl.RiverTextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents txtAgentTel As RiverControl.RiverTextBox
    Friend WithEvents Label12 As Label
    Friend WithEvents txtAgentType As RiverControl.RiverTextBox
    Friend WithEvents Label11 As Label
    Friend WithEvents Splitter2 As Splitter
    Friend WithEvents Label8 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents txtAgentMobile As RiverControl.RiverTextBox
    Friend WithEvents Label5 As Label
    Friend WithEvents txtAgentUserName As RiverControl.RiverTextBox
    Friend WithEvents txteSeroEmail As RiverControl.RiverTextBox
    Friend WithEvents Label23 As Label
    Friend WithEvents txtBusinessNum As RiverControl.RiverTextBox
    Friend WithEvents Label9 As Label
    Friend WithEvents txtCompanyAddress As RiverControl.RiverTextBox
    Friend WithEvents Label46 As Label
    Friend WithEvents Label45 As Label
    Friend WithEvents Label48 As Label
    Friend WithEvents Label44 As Label
    Friend WithEvents txtBusinessType As RiverControl.RiverTextBox
    Friend WithEvents txtOwnerName As RiverControl.RiverTextBox
    Friend WithEvents txtCompanyTitle As RiverControl.RiverTextBox
    Friend WithEvents Label42 As Label
    Friend WithEvents txtBusinessItem As RiverControl.RiverTextBox
    Friend WithEvents Label35 As Label
    Friend WithEvents pnlDetail As Panel
    ''' <summary>
    ''' Page order comes from AddRange, not from declaration order, so tab index 0 is tabProduct, 1
    ''' is tabProductStock and 2 is tabUnPayList.
    ''' </summary>
    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents tabProductStock As TabPage
    Friend WithEvents RiverPanel8 As RiverControl.RiverPanel
    ''' <summary>
    ''' Column indexes follow AddRange order rather than header numbers, so ColumnHeader49 ("구분") is
    ''' index 0 and ColumnHeader48 ("메모") is index 12.
    ''' </summary>
    Friend WithEvents lvProductStock As RiverControl.RiverLsitView
    Friend WithEvents ColumnHeader49 As ColumnHeader
    Friend WithEvents ColumnHeader32 As ColumnHeader
    Friend WithEvents ColumnHeader38 As ColumnHeader
    Friend WithEvents ColumnHeader39 As ColumnHeader
    Friend WithEvents ColumnHeader40 As ColumnHeader
    Friend WithEvents ColumnHeader41 As ColumnHeader
    Friend WithEvents ColumnHeader42 As ColumnHeader
    Friend WithEvents ColumnHeader43 As ColumnHeader
    Friend WithEvents ColumnHeader44 As ColumnHeader
    Friend WithEvents ColumnHeader45 As ColumnHeader
    Friend WithEvents ColumnHeader46 As ColumnHeader
    Friend WithEvents ColumnHeader47 As ColumnHeader
    Friend WithEvents ColumnHeader48 As ColumnHeader
    Friend WithEvents stProductStock As RiverControl.rcStatusLabel
    Friend WithEvents Panel3 As Panel
    Friend WithEvents cboStockDiv As RiverControl.RiverCombo
    Friend WithEvents btnProductStockKeyword As RiverControl.RiverButton
    Friend WithEvents txtProductStockKeyword As RiverControl.RiverTextBox
    Friend WithEvents btnProductStockPrint As RiverControl.RiverButton
    Friend WithEvents btnProductStockExcel As RiverControl.RiverButton
    Friend WithEvents tabProduct As TabPage
    Friend WithEvents RiverPanel1 As RiverControl.RiverPanel
    Friend WithEvents stProduct As RiverControl.rcStatusLabel
    Friend WithEvents Panel4 As Panel
    Friend WithEvents btnProductPrint As RiverControl.RiverButton
    Friend WithEvents btnProductExcel As RiverControl.RiverButton
    ''' <summary>
    ''' This date-range control is declared with the product-tab fields, but it is placed in Panel3
    ''' on the transactions tab.
    ''' </summary>
    Friend WithEvents dtpStockDate As RiverControl.rcDateTermSearch
    Friend WithEvents cboProductStd As RiverControl.RiverCombo
    Friend WithEvents cboProductBrand As RiverControl.RiverCombo
    Friend WithEvents cboProductGroup As RiverControl.RiverCombo
    Friend WithEvents btnProductKeyword As RiverControl.RiverButton
    Friend WithEvents txtProductKeyword As RiverControl.RiverTextBox
    ''' <summary>
    ''' Being first in its panel's AddRange gives this list the lowest z-index, so it is docked last
    ''' and fills the space left between Panel4 (40 px, top) and stProduct (bottom). ColumnHeader23
    ''' ("단위") sits at index 3, between ColumnHeader15 and ColumnHeader17.
    ''' </summary>
    Friend WithEvents lvProduct As RiverControl.RiverLsitView
    Friend WithEvents ColumnHeader13 As ColumnHeader
    Friend WithEvents ColumnHeader14 As ColumnHeader
    Friend WithEvents ColumnHeader15 As ColumnHeader
    Friend WithEvents ColumnHeader23 As ColumnHeader
    Friend WithEvents ColumnHeader17 As ColumnHeader
    Friend WithEvents ColumnHeader18 As ColumnHeader
    Friend WithEvents ColumnHeader19 As ColumnHeader
    Friend WithEvents ColumnHeader20 As ColumnHeader
    Friend WithEvents ColumnHeader21 As ColumnHeader
    Friend WithEvents ColumnHeader22 As ColumnHeader
    Friend WithEvents Label7 As Label
    Friend WithEvents tabUnPayList As TabPage
    Friend WithEvents RiverPanel2 As RiverControl.RiverPanel
    Friend WithEvents stUncollect As RiverControl.rcStatusLabel
    Friend WithEvents btnUncollectKeyword As RiverControl.RiverButton
    Friend WithEvents txtUncollectKeyword As RiverControl.RiverTextBox
    Friend WithEvents btnUncollectPrint As RiverControl.RiverButton
    Friend WithEvents btnUncollectExcel As RiverControl.RiverButton
    Friend WithEvents btnUncollectModify As RiverControl.RiverButton
    ''' <summary>
    ''' The "In" fields form the row at y 48, labelled as purchase and unpaid. The "Out" fields form
    ''' the row at y 80, labelled as sales and receivable.
    ''' </summary>
    Friend WithEvents txtUncolPriceIn As RiverControl.RiverTextBox
    Friend WithEvents Label14 As Label
    Friend WithEvents txtUncolCountIn As RiverControl.RiverTextBox
    Friend WithEvents Label16 As Label
    Friend WithEvents txtTranPriceIn As RiverControl.RiverTextBox
    Friend WithEvents Label15 As Label
    Friend WithEvents txtTranCountIn As RiverControl.RiverTextBox
    Friend WithEvents Label10 As Label
    Friend WithEvents RcDottedLine1 As RiverControl.rcDottedLine
    ''' <summary>
    ''' Progress reporting and cancellation are switched on here; without them, ReportProgress and
    ''' CancelAsync throw InvalidOperationException.
    ''' </summary>
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents btnFaxSend As RiverControl.RiverButton
    Friend WithEvents btnProductStockModify As RiverControl.RiverButton
    Friend WithEvents txtUncolPriceOut As RiverControl.RiverTextBox
    Friend WithEvents Label17 As Label
    Friend WithEvents txtUncolCountOut As RiverControl.RiverTextBox
    Friend WithEvents Label18 As Label
    Friend WithEvents txtTranPriceOut As RiverControl.RiverTextBox
    Friend WithEvents Label19 As Label
    Friend WithEvents txtTranCountOut As RiverControl.RiverTextBox
    Friend WithEvents Label20 As Label
    ''' <summary>
    ''' RiverPanel2 has a top padding of 112 so that this fill-docked list starts below the summary
    ''' rows placed at absolute positions. The second row begins at y 80 and ends at 105, which
    ''' leaves a gap of 7 pixels.
    ''' </summary>
    Friend WithEvents lvUncollect As RiverControl.RiverLsitView
    Friend WithEvents ColumnHeader50 As ColumnHeader
    Friend WithEvents ColumnHeader51 As ColumnHeader
    Friend WithEvents ColumnHeader52 As ColumnHeader
    Friend WithEvents ColumnHeader53 As ColumnHeader
    Friend WithEvents ColumnHeader54 As ColumnHeader
    Friend WithEvents ColumnHeader55 As ColumnHeader
    Friend WithEvents ColumnHeader233 As ColumnHeader
    Friend WithEvents ColumnHeader234 As ColumnHeader
    Friend WithEvents ColumnHeader235 As ColumnHeader

    ''' <summary>
    ''' These keys start at zero when the form is constructed.
    ''' </summary>
    Dim intAgentKey As Int32 = 0
    Dim intMemberKey As Int32 = 0
    Dim intMemberDataKey As Int32 = 0

    ''' <summary>
    ''' The tables are created together with the form, so code that reads them before any load finds
    ''' an empty table rather than Nothing.
    ''' </summary>
    Dim dtAgent As New DataTable
    Dim dtData As New DataTable

    ''' <summary>
    ''' "csid" becomes the DataSetName, which the DataSet XML read and write methods use as the root
    ''' element name.
    ''' </summary>
    Dim dsFormSize As New DataSet("csid")
    ''' <summary>
    ''' The path is concatenated once per instance, when field initializers run, so a later change
    ''' to VARS.VARS_PATH does not affect this form.
    ''' </summary>
    Dim strXmlFileName As String = VARS.VARS_PATH & "\Xml\FormSize.xml"

    Dim FORM_LOAD_COMPLETE_TF As Boolean = False
    Dim blnReloadPending As Boolean = False

    ''' <summary>
    ''' Field initializers run before this body. InitializeComponent must complete before any
    ''' WithEvents control field is used, because each one stays Nothing until it is assigned there.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
