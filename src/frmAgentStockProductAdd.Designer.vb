<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAgentStockProductAdd
    Inherits RenriLia.frm00ShowDialog

    'Form은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    '참고: 다음 프로시저는 Windows Form 디자이너에 필요합니다.
    '수정하려면 Windows Form 디자이너를 사용하십시오.  
    '코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.btnKeywordSearch = New RiverControl.RiverButton()
        Me.txtSearchKeyword = New RiverControl.RiverTextBox()
        Me.cboProductGroup = New RiverControl.RiverCombo()
        Me.cboProductStockBrand = New RiverControl.RiverCombo()
        Me.cboProductStockAgent = New RiverControl.RiverCombo()
        Me.cboProductStockStd = New RiverControl.RiverCombo()
        Me.lvProduct = New RiverControl.RiverLsitView()
        Me.ColumnHeader13 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader14 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader15 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader23 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader17 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader18 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.txtProductName = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtProductUnit = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txtProductStd = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtProductCode = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.chkPriceInputTF = New RiverControl.rcCheckBox()
        Me.chkTaxFreeTF = New RiverControl.rcSwitch()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtPriceVat = New RiverControl.RiverTextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtPriceSum = New RiverControl.RiverTextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtPriceOne = New RiverControl.RiverTextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtProductCount = New RiverControl.RiverTextBox()
        Me.RiverPanel1 = New RiverControl.RiverPanel()
        Me.txtStockCount = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.txtProductBrand = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.pnlStockInfo = New RiverControl.RiverPanel()
        Me.txtEtcMemo = New RiverControl.RiverTextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.btnOkContinue = New RiverControl.RiverButton()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RiverPanel1.SuspendLayout()
        Me.pnlStockInfo.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(792, 656)
        Me.btnCancel.TabIndex = 4
        Me.btnCancel.Text = "완료"
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(680, 656)
        Me.btnOk.TabIndex = 3
        Me.btnOk.Text = "추가"
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.Label6)
        Me.pnlMain.Controls.Add(Me.lvProduct)
        Me.pnlMain.Controls.Add(Me.cboProductStockStd)
        Me.pnlMain.Controls.Add(Me.cboProductStockBrand)
        Me.pnlMain.Controls.Add(Me.cboProductStockAgent)
        Me.pnlMain.Controls.Add(Me.btnKeywordSearch)
        Me.pnlMain.Controls.Add(Me.txtSearchKeyword)
        Me.pnlMain.Controls.Add(Me.cboProductGroup)
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Size = New System.Drawing.Size(888, 400)
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label14.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label14.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label14.Location = New System.Drawing.Point(8, 8)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(512, 23)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "상품 추가"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnKeywordSearch
        '
        Me.btnKeywordSearch.BackColor = System.Drawing.Color.White
        Me.btnKeywordSearch.ForeColor = System.Drawing.Color.Black
        Me.btnKeywordSearch.Image = My.Resources.Resources.magnifier
        Me.btnKeywordSearch.Location = New System.Drawing.Point(792, 40)
        Me.btnKeywordSearch.Name = "btnKeywordSearch"
        Me.btnKeywordSearch.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Skyblue
        Me.btnKeywordSearch.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnKeywordSearch.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnKeywordSearch.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnKeywordSearch.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnKeywordSearch.SetImageXGap = 0
        Me.btnKeywordSearch.SetImageYGap = 0
        Me.btnKeywordSearch.SetLeftRounding = True
        Me.btnKeywordSearch.SetOnOff = True
        Me.btnKeywordSearch.SetRightRounding = True
        Me.btnKeywordSearch.SetSubTextMode = False
        Me.btnKeywordSearch.SetXGap = 0
        Me.btnKeywordSearch.SetYGap = 0
        Me.btnKeywordSearch.Size = New System.Drawing.Size(88, 24)
        Me.btnKeywordSearch.TabIndex = 7
        Me.btnKeywordSearch.Text = "찾기"
        Me.btnKeywordSearch.UseVisualStyleBackColor = False
        '
        'txtSearchKeyword
        '
        Me.txtSearchKeyword.BackColor = System.Drawing.Color.White
        Me.txtSearchKeyword.ForeColor = System.Drawing.Color.Black
        Me.txtSearchKeyword.Location = New System.Drawing.Point(664, 40)
        Me.txtSearchKeyword.MaxLength = 200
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
        'cboProductGroup
        '
        Me.cboProductGroup.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboProductGroup.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboProductGroup.fnSetDefaultTextColor = True
        Me.cboProductGroup.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboProductGroup.ItemHeight = 19
        Me.cboProductGroup.Location = New System.Drawing.Point(120, 40)
        Me.cboProductGroup.Name = "cboProductGroup"
        Me.cboProductGroup.Size = New System.Drawing.Size(128, 25)
        Me.cboProductGroup.TabIndex = 2
        '
        'cboProductStockBrand
        '
        Me.cboProductStockBrand.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboProductStockBrand.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboProductStockBrand.fnSetDefaultTextColor = True
        Me.cboProductStockBrand.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboProductStockBrand.ItemHeight = 19
        Me.cboProductStockBrand.Location = New System.Drawing.Point(528, 40)
        Me.cboProductStockBrand.Name = "cboProductStockBrand"
        Me.cboProductStockBrand.Size = New System.Drawing.Size(128, 25)
        Me.cboProductStockBrand.TabIndex = 5
        '
        'cboProductStockAgent
        '
        Me.cboProductStockAgent.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboProductStockAgent.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboProductStockAgent.fnSetDefaultTextColor = True
        Me.cboProductStockAgent.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboProductStockAgent.ItemHeight = 19
        Me.cboProductStockAgent.Location = New System.Drawing.Point(256, 40)
        Me.cboProductStockAgent.Name = "cboProductStockAgent"
        Me.cboProductStockAgent.Size = New System.Drawing.Size(128, 25)
        Me.cboProductStockAgent.TabIndex = 3
        '
        'cboProductStockStd
        '
        Me.cboProductStockStd.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboProductStockStd.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboProductStockStd.fnSetDefaultTextColor = True
        Me.cboProductStockStd.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboProductStockStd.ItemHeight = 19
        Me.cboProductStockStd.Location = New System.Drawing.Point(392, 40)
        Me.cboProductStockStd.Name = "cboProductStockStd"
        Me.cboProductStockStd.Size = New System.Drawing.Size(128, 25)
        Me.cboProductStockStd.TabIndex = 4
        '
        'lvProduct
        '
        Me.lvProduct.AllowColumnReorder = True
        Me.lvProduct.AutoNoResult = False
        Me.lvProduct.AutoSort = True
        Me.lvProduct.AutoSortEndUpdate = True
        Me.lvProduct.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader13, Me.ColumnHeader14, Me.ColumnHeader15, Me.ColumnHeader23, Me.ColumnHeader17, Me.ColumnHeader18, Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3})
        Me.lvProduct.fnSetColumnSizeSaveTF = True
        Me.lvProduct.fnSetCopyTF = True
        Me.lvProduct.fnSetDelTF = True
        Me.lvProduct.fnUseFilterTF = False
        Me.lvProduct.FullRowSelect = True
        Me.lvProduct.GridLines = True
        Me.lvProduct.HideSelection = False
        Me.lvProduct.Location = New System.Drawing.Point(8, 72)
        Me.lvProduct.MultiSelect = False
        Me.lvProduct.Name = "lvProduct"
        Me.lvProduct.Size = New System.Drawing.Size(872, 320)
        Me.lvProduct.TabIndex = 8
        Me.lvProduct.UseCompatibleStateImageBehavior = False
        Me.lvProduct.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader13
        '
        Me.ColumnHeader13.Text = "상품 코드"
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
        Me.ColumnHeader17.Width = 100
        '
        'ColumnHeader18
        '
        Me.ColumnHeader18.Text = "현재고"
        Me.ColumnHeader18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader18.Width = 80
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "매입가"
        Me.ColumnHeader1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader1.Width = 100
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "판매가"
        Me.ColumnHeader2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader2.Width = 100
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "과세"
        Me.ColumnHeader3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtProductName
        '
        Me.txtProductName.BackColor = System.Drawing.Color.Transparent
        Me.txtProductName.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtProductName.ForeColor = System.Drawing.Color.Black
        Me.txtProductName.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtProductName.Location = New System.Drawing.Point(120, 40)
        Me.txtProductName.Name = "txtProductName"
        Me.txtProductName.Size = New System.Drawing.Size(312, 24)
        Me.txtProductName.TabIndex = 2
        Me.txtProductName.Text = "위 목록에서 상품을 선택하여 주세요."
        Me.txtProductName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label4.ForeColor = System.Drawing.Color.DimGray
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.Location = New System.Drawing.Point(8, 40)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(104, 24)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "품목"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtProductUnit
        '
        Me.txtProductUnit.BackColor = System.Drawing.Color.Transparent
        Me.txtProductUnit.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtProductUnit.ForeColor = System.Drawing.Color.Black
        Me.txtProductUnit.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtProductUnit.Location = New System.Drawing.Point(120, 136)
        Me.txtProductUnit.Name = "txtProductUnit"
        Me.txtProductUnit.Size = New System.Drawing.Size(312, 24)
        Me.txtProductUnit.TabIndex = 8
        Me.txtProductUnit.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label16.ForeColor = System.Drawing.Color.DimGray
        Me.Label16.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label16.Location = New System.Drawing.Point(8, 136)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(104, 24)
        Me.Label16.TabIndex = 7
        Me.Label16.Text = "단위"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtProductStd
        '
        Me.txtProductStd.BackColor = System.Drawing.Color.Transparent
        Me.txtProductStd.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtProductStd.ForeColor = System.Drawing.Color.Black
        Me.txtProductStd.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtProductStd.Location = New System.Drawing.Point(120, 104)
        Me.txtProductStd.Name = "txtProductStd"
        Me.txtProductStd.Size = New System.Drawing.Size(312, 24)
        Me.txtProductStd.TabIndex = 6
        Me.txtProductStd.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label13.ForeColor = System.Drawing.Color.DimGray
        Me.Label13.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label13.Location = New System.Drawing.Point(8, 104)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(104, 24)
        Me.Label13.TabIndex = 5
        Me.Label13.Text = "규격"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtProductCode
        '
        Me.txtProductCode.BackColor = System.Drawing.Color.Transparent
        Me.txtProductCode.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtProductCode.ForeColor = System.Drawing.Color.Black
        Me.txtProductCode.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtProductCode.Location = New System.Drawing.Point(120, 72)
        Me.txtProductCode.Name = "txtProductCode"
        Me.txtProductCode.Size = New System.Drawing.Size(312, 24)
        Me.txtProductCode.TabIndex = 4
        Me.txtProductCode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label10.ForeColor = System.Drawing.Color.DimGray
        Me.Label10.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label10.Location = New System.Drawing.Point(8, 72)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(104, 24)
        Me.Label10.TabIndex = 3
        Me.Label10.Text = "품목코드"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkPriceInputTF
        '
        Me.chkPriceInputTF.BackColor = System.Drawing.Color.Transparent
        Me.chkPriceInputTF.Checked = False
        Me.chkPriceInputTF.EventEnabled = True
        Me.chkPriceInputTF.fnGetText = "직접 입력"
        Me.chkPriceInputTF.Location = New System.Drawing.Point(256, 72)
        Me.chkPriceInputTF.Name = "chkPriceInputTF"
        Me.chkPriceInputTF.Size = New System.Drawing.Size(128, 24)
        Me.chkPriceInputTF.TabIndex = 5
        '
        'chkTaxFreeTF
        '
        Me.chkTaxFreeTF.BackColor = System.Drawing.Color.Transparent
        Me.chkTaxFreeTF.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.chkTaxFreeTF.Checked = True
        Me.chkTaxFreeTF.fn3rdStatus = False
        Me.chkTaxFreeTF.fnChecked = True
        Me.chkTaxFreeTF.fnSelected = 0
        Me.chkTaxFreeTF.fnSet3rdText = "Center"
        Me.chkTaxFreeTF.fnSet3rdValue = "1"
        Me.chkTaxFreeTF.fnSetOffText = "면세"
        Me.chkTaxFreeTF.fnSetOffValue = "2"
        Me.chkTaxFreeTF.fnSetOnText = "과세"
        Me.chkTaxFreeTF.fnSetOnValue = "0"
        Me.chkTaxFreeTF.Location = New System.Drawing.Point(120, 168)
        Me.chkTaxFreeTF.Name = "chkTaxFreeTF"
        Me.chkTaxFreeTF.Selected = 0
        Me.chkTaxFreeTF.Size = New System.Drawing.Size(128, 24)
        Me.chkTaxFreeTF.TabIndex = 13
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label17.ForeColor = System.Drawing.Color.DimGray
        Me.Label17.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label17.Location = New System.Drawing.Point(8, 168)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(104, 24)
        Me.Label17.TabIndex = 12
        Me.Label17.Text = "과세 구분"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.ForeColor = System.Drawing.Color.DimGray
        Me.Label9.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label9.Location = New System.Drawing.Point(248, 136)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(48, 24)
        Me.Label9.TabIndex = 11
        Me.Label9.Text = "원"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label12.ForeColor = System.Drawing.Color.DimGray
        Me.Label12.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label12.Location = New System.Drawing.Point(8, 136)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(104, 24)
        Me.Label12.TabIndex = 9
        Me.Label12.Text = "부가세"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPriceVat
        '
        Me.txtPriceVat.BackColor = System.Drawing.Color.White
        Me.txtPriceVat.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtPriceVat.ForeColor = System.Drawing.Color.Black
        Me.txtPriceVat.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtPriceVat.Location = New System.Drawing.Point(120, 136)
        Me.txtPriceVat.MaxLength = 10
        Me.txtPriceVat.Name = "txtPriceVat"
        Me.txtPriceVat.ReadOnly = True
        Me.txtPriceVat.SetBackColor = System.Drawing.Color.White
        Me.txtPriceVat.SetBackColorChange = True
        Me.txtPriceVat.SetEnterToTabTF = False
        Me.txtPriceVat.SetForeColor = System.Drawing.Color.Black
        Me.txtPriceVat.SetInputAutoComma = True
        Me.txtPriceVat.SetInputDecimalPoint = False
        Me.txtPriceVat.SetInputMinus = False
        Me.txtPriceVat.SetInputNumber = True
        Me.txtPriceVat.SetInputPlus = False
        Me.txtPriceVat.Size = New System.Drawing.Size(128, 25)
        Me.txtPriceVat.TabIndex = 10
        Me.txtPriceVat.TabStop = False
        Me.txtPriceVat.Text = "0"
        Me.txtPriceVat.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtPriceVat.TextDefault = ""
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.ForeColor = System.Drawing.Color.DimGray
        Me.Label20.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label20.Location = New System.Drawing.Point(248, 104)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(48, 24)
        Me.Label20.TabIndex = 8
        Me.Label20.Text = "원"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label5.ForeColor = System.Drawing.Color.DimGray
        Me.Label5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.Location = New System.Drawing.Point(8, 104)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(104, 24)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "합계 금액"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPriceSum
        '
        Me.txtPriceSum.BackColor = System.Drawing.Color.White
        Me.txtPriceSum.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtPriceSum.ForeColor = System.Drawing.Color.Black
        Me.txtPriceSum.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtPriceSum.Location = New System.Drawing.Point(120, 104)
        Me.txtPriceSum.MaxLength = 10
        Me.txtPriceSum.Name = "txtPriceSum"
        Me.txtPriceSum.ReadOnly = True
        Me.txtPriceSum.SetBackColor = System.Drawing.Color.White
        Me.txtPriceSum.SetBackColorChange = True
        Me.txtPriceSum.SetEnterToTabTF = False
        Me.txtPriceSum.SetForeColor = System.Drawing.Color.Black
        Me.txtPriceSum.SetInputAutoComma = True
        Me.txtPriceSum.SetInputDecimalPoint = False
        Me.txtPriceSum.SetInputMinus = False
        Me.txtPriceSum.SetInputNumber = True
        Me.txtPriceSum.SetInputPlus = False
        Me.txtPriceSum.Size = New System.Drawing.Size(128, 25)
        Me.txtPriceSum.TabIndex = 7
        Me.txtPriceSum.TabStop = False
        Me.txtPriceSum.Text = "0"
        Me.txtPriceSum.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtPriceSum.TextDefault = ""
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(8, 72)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 24)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "단가"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPriceOne
        '
        Me.txtPriceOne.BackColor = System.Drawing.Color.White
        Me.txtPriceOne.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtPriceOne.ForeColor = System.Drawing.Color.Black
        Me.txtPriceOne.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtPriceOne.Location = New System.Drawing.Point(120, 72)
        Me.txtPriceOne.MaxLength = 10
        Me.txtPriceOne.Name = "txtPriceOne"
        Me.txtPriceOne.SetBackColor = System.Drawing.Color.White
        Me.txtPriceOne.SetBackColorChange = True
        Me.txtPriceOne.SetEnterToTabTF = False
        Me.txtPriceOne.SetForeColor = System.Drawing.Color.Black
        Me.txtPriceOne.SetInputAutoComma = True
        Me.txtPriceOne.SetInputDecimalPoint = False
        Me.txtPriceOne.SetInputMinus = False
        Me.txtPriceOne.SetInputNumber = True
        Me.txtPriceOne.SetInputPlus = False
        Me.txtPriceOne.Size = New System.Drawing.Size(128, 25)
        Me.txtPriceOne.TabIndex = 4
        Me.txtPriceOne.Text = "0"
        Me.txtPriceOne.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtPriceOne.TextDefault = ""
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label11.ForeColor = System.Drawing.Color.DimGray
        Me.Label11.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label11.Location = New System.Drawing.Point(8, 40)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(104, 24)
        Me.Label11.TabIndex = 1
        Me.Label11.Text = "수량"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtProductCount
        '
        Me.txtProductCount.BackColor = System.Drawing.Color.White
        Me.txtProductCount.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtProductCount.ForeColor = System.Drawing.Color.Black
        Me.txtProductCount.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtProductCount.Location = New System.Drawing.Point(120, 40)
        Me.txtProductCount.MaxLength = 8
        Me.txtProductCount.Name = "txtProductCount"
        Me.txtProductCount.SetBackColor = System.Drawing.Color.White
        Me.txtProductCount.SetBackColorChange = True
        Me.txtProductCount.SetEnterToTabTF = False
        Me.txtProductCount.SetForeColor = System.Drawing.Color.Black
        Me.txtProductCount.SetInputAutoComma = True
        Me.txtProductCount.SetInputDecimalPoint = False
        Me.txtProductCount.SetInputMinus = False
        Me.txtProductCount.SetInputNumber = True
        Me.txtProductCount.SetInputPlus = False
        Me.txtProductCount.Size = New System.Drawing.Size(128, 25)
        Me.txtProductCount.TabIndex = 2
        Me.txtProductCount.Text = "1"
        Me.txtProductCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtProductCount.TextDefault = ""
        '
        'RiverPanel1
        '
        Me.RiverPanel1.Controls.Add(Me.txtStockCount)
        Me.RiverPanel1.Controls.Add(Me.Label26)
        Me.RiverPanel1.Controls.Add(Me.txtProductBrand)
        Me.RiverPanel1.Controls.Add(Me.Label18)
        Me.RiverPanel1.Controls.Add(Me.Label3)
        Me.RiverPanel1.Controls.Add(Me.Label10)
        Me.RiverPanel1.Controls.Add(Me.txtProductCode)
        Me.RiverPanel1.Controls.Add(Me.Label4)
        Me.RiverPanel1.Controls.Add(Me.Label13)
        Me.RiverPanel1.Controls.Add(Me.txtProductName)
        Me.RiverPanel1.Controls.Add(Me.txtProductStd)
        Me.RiverPanel1.Controls.Add(Me.Label16)
        Me.RiverPanel1.Controls.Add(Me.txtProductUnit)
        Me.RiverPanel1.fnSetDiameter = 0
        Me.RiverPanel1.fnSetGradientColor = System.Drawing.Color.Honeydew
        Me.RiverPanel1.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.RiverPanel1.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.RiverPanel1.Location = New System.Drawing.Point(8, 416)
        Me.RiverPanel1.Name = "RiverPanel1"
        Me.RiverPanel1.Size = New System.Drawing.Size(440, 232)
        Me.RiverPanel1.TabIndex = 1
        '
        'txtStockCount
        '
        Me.txtStockCount.BackColor = System.Drawing.Color.Transparent
        Me.txtStockCount.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtStockCount.ForeColor = System.Drawing.Color.Black
        Me.txtStockCount.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtStockCount.Location = New System.Drawing.Point(120, 200)
        Me.txtStockCount.Name = "txtStockCount"
        Me.txtStockCount.Size = New System.Drawing.Size(312, 24)
        Me.txtStockCount.TabIndex = 12
        Me.txtStockCount.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label26.ForeColor = System.Drawing.Color.DimGray
        Me.Label26.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label26.Location = New System.Drawing.Point(8, 200)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(104, 24)
        Me.Label26.TabIndex = 11
        Me.Label26.Text = "재고"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtProductBrand
        '
        Me.txtProductBrand.BackColor = System.Drawing.Color.Transparent
        Me.txtProductBrand.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtProductBrand.ForeColor = System.Drawing.Color.Black
        Me.txtProductBrand.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtProductBrand.Location = New System.Drawing.Point(120, 168)
        Me.txtProductBrand.Name = "txtProductBrand"
        Me.txtProductBrand.Size = New System.Drawing.Size(312, 24)
        Me.txtProductBrand.TabIndex = 10
        Me.txtProductBrand.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label18.ForeColor = System.Drawing.Color.DimGray
        Me.Label18.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label18.Location = New System.Drawing.Point(8, 168)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(104, 24)
        Me.Label18.TabIndex = 9
        Me.Label18.Text = "브랜드"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label3.ForeColor = System.Drawing.Color.MediumSeaGreen
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(8, 8)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(424, 23)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "선택한 상품"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlStockInfo
        '
        Me.pnlStockInfo.Controls.Add(Me.txtEtcMemo)
        Me.pnlStockInfo.Controls.Add(Me.Label7)
        Me.pnlStockInfo.Controls.Add(Me.chkPriceInputTF)
        Me.pnlStockInfo.Controls.Add(Me.Label2)
        Me.pnlStockInfo.Controls.Add(Me.chkTaxFreeTF)
        Me.pnlStockInfo.Controls.Add(Me.Label11)
        Me.pnlStockInfo.Controls.Add(Me.Label17)
        Me.pnlStockInfo.Controls.Add(Me.txtProductCount)
        Me.pnlStockInfo.Controls.Add(Me.Label9)
        Me.pnlStockInfo.Controls.Add(Me.txtPriceOne)
        Me.pnlStockInfo.Controls.Add(Me.Label12)
        Me.pnlStockInfo.Controls.Add(Me.Label1)
        Me.pnlStockInfo.Controls.Add(Me.txtPriceVat)
        Me.pnlStockInfo.Controls.Add(Me.txtPriceSum)
        Me.pnlStockInfo.Controls.Add(Me.Label20)
        Me.pnlStockInfo.Controls.Add(Me.Label5)
        Me.pnlStockInfo.fnSetDiameter = 0
        Me.pnlStockInfo.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.pnlStockInfo.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.pnlStockInfo.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.pnlStockInfo.Location = New System.Drawing.Point(456, 416)
        Me.pnlStockInfo.Name = "pnlStockInfo"
        Me.pnlStockInfo.Size = New System.Drawing.Size(440, 232)
        Me.pnlStockInfo.TabIndex = 2
        '
        'txtEtcMemo
        '
        Me.txtEtcMemo.BackColor = System.Drawing.Color.White
        Me.txtEtcMemo.ForeColor = System.Drawing.Color.Black
        Me.txtEtcMemo.Location = New System.Drawing.Point(120, 200)
        Me.txtEtcMemo.MaxLength = 200
        Me.txtEtcMemo.Name = "txtEtcMemo"
        Me.txtEtcMemo.SetBackColor = System.Drawing.Color.White
        Me.txtEtcMemo.SetBackColorChange = True
        Me.txtEtcMemo.SetEnterToTabTF = False
        Me.txtEtcMemo.SetForeColor = System.Drawing.Color.Black
        Me.txtEtcMemo.SetInputAutoComma = False
        Me.txtEtcMemo.SetInputDecimalPoint = False
        Me.txtEtcMemo.SetInputMinus = False
        Me.txtEtcMemo.SetInputNumber = False
        Me.txtEtcMemo.SetInputPlus = False
        Me.txtEtcMemo.Size = New System.Drawing.Size(312, 25)
        Me.txtEtcMemo.TabIndex = 15
        Me.txtEtcMemo.TextDefault = ""
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label7.ForeColor = System.Drawing.Color.DimGray
        Me.Label7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label7.Location = New System.Drawing.Point(8, 200)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(104, 24)
        Me.Label7.TabIndex = 14
        Me.Label7.Text = "거래 메모"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label2.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Location = New System.Drawing.Point(8, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(424, 23)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "거래 정보"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label6.ForeColor = System.Drawing.Color.DimGray
        Me.Label6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label6.Location = New System.Drawing.Point(8, 40)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(104, 24)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "품목 검색 "
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnOkContinue
        '
        Me.btnOkContinue.ForeColor = System.Drawing.Color.White
        Me.btnOkContinue.Location = New System.Drawing.Point(576, 656)
        Me.btnOkContinue.Name = "btnOkContinue"
        Me.btnOkContinue.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Orange
        Me.btnOkContinue.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnOkContinue.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnOkContinue.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnOkContinue.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnOkContinue.SetImageXGap = 0
        Me.btnOkContinue.SetImageYGap = 0
        Me.btnOkContinue.SetLeftRounding = True
        Me.btnOkContinue.SetOnOff = True
        Me.btnOkContinue.SetRightRounding = True
        Me.btnOkContinue.SetSubTextMode = False
        Me.btnOkContinue.SetXGap = 0
        Me.btnOkContinue.SetYGap = 0
        Me.btnOkContinue.Size = New System.Drawing.Size(96, 32)
        Me.btnOkContinue.TabIndex = 5
        Me.btnOkContinue.Text = "계속 추가"
        Me.btnOkContinue.UseVisualStyleBackColor = True
        '
        'frmAgentStockProductAdd
        '
        Me.ClientSize = New System.Drawing.Size(904, 696)
        Me.Controls.Add(Me.btnOkContinue)
        Me.Controls.Add(Me.pnlStockInfo)
        Me.Controls.Add(Me.RiverPanel1)
        Me.Name = "frmAgentStockProductAdd"
        Me.Text = "상품 추가"
        Me.Controls.SetChildIndex(Me.pnlMain, 0)
        Me.Controls.SetChildIndex(Me.btnOk, 0)
        Me.Controls.SetChildIndex(Me.btnCancel, 0)
        Me.Controls.SetChildIndex(Me.RiverPanel1, 0)
        Me.Controls.SetChildIndex(Me.pnlStockInfo, 0)
        Me.Controls.SetChildIndex(Me.btnOkContinue, 0)
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RiverPanel1.ResumeLayout(False)
        Me.pnlStockInfo.ResumeLayout(False)
        Me.pnlStockInfo.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label14 As Label
    Friend WithEvents btnKeywordSearch As RiverControl.RiverButton
    Friend WithEvents txtSearchKeyword As RiverControl.RiverTextBox
    Friend WithEvents cboProductGroup As RiverControl.RiverCombo
    Friend WithEvents cboProductStockBrand As RiverControl.RiverCombo
    Friend WithEvents cboProductStockAgent As RiverControl.RiverCombo
    Friend WithEvents cboProductStockStd As RiverControl.RiverCombo
    Friend WithEvents lvProduct As RiverControl.RiverLsitView
    Friend WithEvents ColumnHeader13 As ColumnHeader
    Friend WithEvents ColumnHeader14 As ColumnHeader
    Friend WithEvents ColumnHeader15 As ColumnHeader
    Friend WithEvents ColumnHeader23 As ColumnHeader
    Friend WithEvents ColumnHeader17 As ColumnHeader
    Friend WithEvents ColumnHeader18 As ColumnHeader
    Friend WithEvents ColumnHeader1 As ColumnHeader
    Friend WithEvents ColumnHeader2 As ColumnHeader
    Friend WithEvents txtProductName As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents txtProductUnit As Label
    Friend WithEvents Label16 As Label
    Friend WithEvents txtProductStd As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents txtProductCode As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents chkPriceInputTF As RiverControl.rcCheckBox
    Friend WithEvents chkTaxFreeTF As RiverControl.rcSwitch
    Friend WithEvents Label17 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents txtPriceVat As RiverControl.RiverTextBox
    Friend WithEvents Label20 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents txtPriceSum As RiverControl.RiverTextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents txtPriceOne As RiverControl.RiverTextBox
    Friend WithEvents Label11 As Label
    Friend WithEvents txtProductCount As RiverControl.RiverTextBox
    Friend WithEvents ColumnHeader3 As ColumnHeader
    Friend WithEvents RiverPanel1 As RiverControl.RiverPanel
    Friend WithEvents pnlStockInfo As RiverControl.RiverPanel
    Friend WithEvents Label3 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents txtEtcMemo As RiverControl.RiverTextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents txtProductBrand As Label
    Friend WithEvents Label18 As Label
    Friend WithEvents txtStockCount As Label
    Friend WithEvents Label26 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents btnOkContinue As RiverControl.RiverButton
End Class
