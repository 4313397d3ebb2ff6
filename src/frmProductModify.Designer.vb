<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmProductModify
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmProductModify))
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtProductName = New System.Windows.Forms.Label()
        Me.RcDottedLine1 = New RiverControl.rcDottedLine()
        Me.cboProductStd = New RiverControl.RiverCombo()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.cboProductUnit = New RiverControl.RiverCombo()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cboProductBrand = New RiverControl.RiverCombo()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtStableCount = New RiverControl.RiverTextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.chkTaxFreeTF = New RiverControl.rcSwitch()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.chkAutoStockOutTF = New RiverControl.rcCheckBox()
        Me.txtProductCode = New RiverControl.RiverTextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.cboAgent = New RiverControl.RiverCombo()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtProductPriceIn = New RiverControl.RiverTextBox()
        Me.btnAgentSearch = New RiverControl.RiverButton()
        Me.txtProductPrice = New RiverControl.RiverTextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txtBarCode = New RiverControl.RiverTextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(368, 480)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(256, 480)
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.txtBarCode)
        Me.pnlMain.Controls.Add(Me.Label7)
        Me.pnlMain.Controls.Add(Me.Label22)
        Me.pnlMain.Controls.Add(Me.Label16)
        Me.pnlMain.Controls.Add(Me.txtProductPrice)
        Me.pnlMain.Controls.Add(Me.btnAgentSearch)
        Me.pnlMain.Controls.Add(Me.txtProductPriceIn)
        Me.pnlMain.Controls.Add(Me.cboAgent)
        Me.pnlMain.Controls.Add(Me.Label1)
        Me.pnlMain.Controls.Add(Me.txtProductCode)
        Me.pnlMain.Controls.Add(Me.Label12)
        Me.pnlMain.Controls.Add(Me.chkAutoStockOutTF)
        Me.pnlMain.Controls.Add(Me.Label10)
        Me.pnlMain.Controls.Add(Me.chkTaxFreeTF)
        Me.pnlMain.Controls.Add(Me.Label9)
        Me.pnlMain.Controls.Add(Me.Label8)
        Me.pnlMain.Controls.Add(Me.Label6)
        Me.pnlMain.Controls.Add(Me.txtStableCount)
        Me.pnlMain.Controls.Add(Me.Label5)
        Me.pnlMain.Controls.Add(Me.cboProductBrand)
        Me.pnlMain.Controls.Add(Me.Label4)
        Me.pnlMain.Controls.Add(Me.cboProductUnit)
        Me.pnlMain.Controls.Add(Me.Label3)
        Me.pnlMain.Controls.Add(Me.cboProductStd)
        Me.pnlMain.Controls.Add(Me.Label11)
        Me.pnlMain.Controls.Add(Me.RcDottedLine1)
        Me.pnlMain.Controls.Add(Me.txtProductName)
        Me.pnlMain.Controls.Add(Me.Label2)
        Me.pnlMain.Controls.Add(Me.Label25)
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Size = New System.Drawing.Size(464, 464)
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label14.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label14.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label14.Location = New System.Drawing.Point(8, 8)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(448, 23)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "품목 정보 수정"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.DimGray
        Me.Label25.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label25.Location = New System.Drawing.Point(8, 32)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(448, 23)
        Me.Label25.TabIndex = 1
        Me.Label25.Text = "재고 관리 상품의 경우 재고 관리에 필요한 보다 자세한 정보를 등록합니다."
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.ForeColor = System.Drawing.Color.DimGray
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Location = New System.Drawing.Point(8, 96)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(104, 24)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "상품명"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtProductName
        '
        Me.txtProductName.BackColor = System.Drawing.Color.White
        Me.txtProductName.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtProductName.ForeColor = System.Drawing.Color.Black
        Me.txtProductName.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtProductName.Location = New System.Drawing.Point(120, 96)
        Me.txtProductName.Name = "txtProductName"
        Me.txtProductName.Size = New System.Drawing.Size(336, 24)
        Me.txtProductName.TabIndex = 5
        Me.txtProductName.Text = "상품명"
        Me.txtProductName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RcDottedLine1
        '
        Me.RcDottedLine1.BackColor = System.Drawing.Color.Transparent
        Me.RcDottedLine1.BackgroundImage = CType(resources.GetObject("RcDottedLine1.BackgroundImage"), System.Drawing.Image)
        Me.RcDottedLine1.Location = New System.Drawing.Point(8, 224)
        Me.RcDottedLine1.Name = "RcDottedLine1"
        Me.RcDottedLine1.Size = New System.Drawing.Size(448, 9)
        Me.RcDottedLine1.TabIndex = 10
        Me.RcDottedLine1.TabStop = False
        '
        'cboProductStd
        '
        Me.cboProductStd.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboProductStd.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboProductStd.fnSetDefaultTextColor = True
        Me.cboProductStd.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboProductStd.ItemHeight = 19
        Me.cboProductStd.Location = New System.Drawing.Point(120, 272)
        Me.cboProductStd.Name = "cboProductStd"
        Me.cboProductStd.Size = New System.Drawing.Size(128, 25)
        Me.cboProductStd.TabIndex = 15
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label11.ForeColor = System.Drawing.Color.DimGray
        Me.Label11.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label11.Location = New System.Drawing.Point(8, 272)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(104, 24)
        Me.Label11.TabIndex = 14
        Me.Label11.Text = "규격"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboProductUnit
        '
        Me.cboProductUnit.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboProductUnit.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboProductUnit.fnSetDefaultTextColor = True
        Me.cboProductUnit.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboProductUnit.ItemHeight = 19
        Me.cboProductUnit.Location = New System.Drawing.Point(120, 304)
        Me.cboProductUnit.Name = "cboProductUnit"
        Me.cboProductUnit.Size = New System.Drawing.Size(128, 25)
        Me.cboProductUnit.TabIndex = 17
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label3.ForeColor = System.Drawing.Color.DimGray
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(8, 304)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(104, 24)
        Me.Label3.TabIndex = 16
        Me.Label3.Text = "단위"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboProductBrand
        '
        Me.cboProductBrand.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboProductBrand.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboProductBrand.fnSetDefaultTextColor = True
        Me.cboProductBrand.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboProductBrand.ItemHeight = 19
        Me.cboProductBrand.Location = New System.Drawing.Point(120, 336)
        Me.cboProductBrand.Name = "cboProductBrand"
        Me.cboProductBrand.Size = New System.Drawing.Size(128, 25)
        Me.cboProductBrand.TabIndex = 19
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label4.ForeColor = System.Drawing.Color.DimGray
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.Location = New System.Drawing.Point(8, 336)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(104, 24)
        Me.Label4.TabIndex = 18
        Me.Label4.Text = "브랜드"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtStableCount
        '
        Me.txtStableCount.BackColor = System.Drawing.Color.White
        Me.txtStableCount.ForeColor = System.Drawing.Color.Black
        Me.txtStableCount.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtStableCount.Location = New System.Drawing.Point(120, 368)
        Me.txtStableCount.MaxLength = 10
        Me.txtStableCount.Name = "txtStableCount"
        Me.txtStableCount.SetBackColor = System.Drawing.Color.White
        Me.txtStableCount.SetBackColorChange = True
        Me.txtStableCount.SetEnterToTabTF = False
        Me.txtStableCount.SetForeColor = System.Drawing.Color.Black
        Me.txtStableCount.SetInputAutoComma = True
        Me.txtStableCount.SetInputDecimalPoint = False
        Me.txtStableCount.SetInputMinus = True
        Me.txtStableCount.SetInputNumber = True
        Me.txtStableCount.SetInputPlus = False
        Me.txtStableCount.Size = New System.Drawing.Size(128, 25)
        Me.txtStableCount.TabIndex = 21
        Me.txtStableCount.Text = "0"
        Me.txtStableCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtStableCount.TextDefault = ""
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label5.ForeColor = System.Drawing.Color.DimGray
        Me.Label5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.Location = New System.Drawing.Point(8, 368)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(104, 24)
        Me.Label5.TabIndex = 20
        Me.Label5.Text = "안전 재고"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label6.ForeColor = System.Drawing.Color.DimGray
        Me.Label6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label6.Location = New System.Drawing.Point(8, 160)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(104, 24)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "매입가"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label8.ForeColor = System.Drawing.Color.DimGray
        Me.Label8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label8.Location = New System.Drawing.Point(8, 192)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(104, 24)
        Me.Label8.TabIndex = 8
        Me.Label8.Text = "판매가"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label9.ForeColor = System.Drawing.Color.DimGray
        Me.Label9.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label9.Location = New System.Drawing.Point(8, 400)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(104, 24)
        Me.Label9.TabIndex = 22
        Me.Label9.Text = "과세 구분"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.chkTaxFreeTF.Location = New System.Drawing.Point(120, 400)
        Me.chkTaxFreeTF.Name = "chkTaxFreeTF"
        Me.chkTaxFreeTF.Selected = 0
        Me.chkTaxFreeTF.Size = New System.Drawing.Size(128, 24)
        Me.chkTaxFreeTF.TabIndex = 23
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label10.ForeColor = System.Drawing.Color.DimGray
        Me.Label10.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label10.Location = New System.Drawing.Point(8, 432)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(104, 24)
        Me.Label10.TabIndex = 24
        Me.Label10.Text = "옵션"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkAutoStockOutTF
        '
        Me.chkAutoStockOutTF.BackColor = System.Drawing.Color.Transparent
        Me.chkAutoStockOutTF.Checked = True
        Me.chkAutoStockOutTF.EventEnabled = True
        Me.chkAutoStockOutTF.fnGetText = "회원 상품 판매시 재고 자동 차감"
        Me.chkAutoStockOutTF.Location = New System.Drawing.Point(120, 432)
        Me.chkAutoStockOutTF.Name = "chkAutoStockOutTF"
        Me.chkAutoStockOutTF.Size = New System.Drawing.Size(288, 24)
        Me.chkAutoStockOutTF.TabIndex = 25
        '
        'txtProductCode
        '
        Me.txtProductCode.BackColor = System.Drawing.Color.White
        Me.txtProductCode.ForeColor = System.Drawing.Color.Black
        Me.txtProductCode.Location = New System.Drawing.Point(120, 64)
        Me.txtProductCode.MaxLength = 20
        Me.txtProductCode.Name = "txtProductCode"
        Me.txtProductCode.SetBackColor = System.Drawing.Color.White
        Me.txtProductCode.SetBackColorChange = True
        Me.txtProductCode.SetEnterToTabTF = False
        Me.txtProductCode.SetForeColor = System.Drawing.Color.Black
        Me.txtProductCode.SetInputAutoComma = False
        Me.txtProductCode.SetInputDecimalPoint = False
        Me.txtProductCode.SetInputMinus = False
        Me.txtProductCode.SetInputNumber = False
        Me.txtProductCode.SetInputPlus = False
        Me.txtProductCode.Size = New System.Drawing.Size(128, 25)
        Me.txtProductCode.TabIndex = 3
        Me.txtProductCode.TextDefault = ""
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label12.ForeColor = System.Drawing.Color.DimGray
        Me.Label12.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label12.Location = New System.Drawing.Point(8, 64)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(104, 24)
        Me.Label12.TabIndex = 2
        Me.Label12.Text = "상품코드"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboAgent
        '
        Me.cboAgent.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboAgent.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboAgent.fnSetDefaultTextColor = True
        Me.cboAgent.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboAgent.ItemHeight = 19
        Me.cboAgent.Location = New System.Drawing.Point(120, 240)
        Me.cboAgent.Name = "cboAgent"
        Me.cboAgent.Size = New System.Drawing.Size(128, 25)
        Me.cboAgent.TabIndex = 12
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(8, 240)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 24)
        Me.Label1.TabIndex = 11
        Me.Label1.Text = "매입처"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtProductPriceIn
        '
        Me.txtProductPriceIn.BackColor = System.Drawing.Color.White
        Me.txtProductPriceIn.ForeColor = System.Drawing.Color.Black
        Me.txtProductPriceIn.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtProductPriceIn.Location = New System.Drawing.Point(120, 160)
        Me.txtProductPriceIn.MaxLength = 10
        Me.txtProductPriceIn.Name = "txtProductPriceIn"
        Me.txtProductPriceIn.SetBackColor = System.Drawing.Color.White
        Me.txtProductPriceIn.SetBackColorChange = True
        Me.txtProductPriceIn.SetEnterToTabTF = False
        Me.txtProductPriceIn.SetForeColor = System.Drawing.Color.Black
        Me.txtProductPriceIn.SetInputAutoComma = True
        Me.txtProductPriceIn.SetInputDecimalPoint = False
        Me.txtProductPriceIn.SetInputMinus = True
        Me.txtProductPriceIn.SetInputNumber = True
        Me.txtProductPriceIn.SetInputPlus = False
        Me.txtProductPriceIn.Size = New System.Drawing.Size(128, 25)
        Me.txtProductPriceIn.TabIndex = 7
        Me.txtProductPriceIn.Text = "0"
        Me.txtProductPriceIn.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtProductPriceIn.TextDefault = ""
        '
        'btnAgentSearch
        '
        Me.btnAgentSearch.BackColor = System.Drawing.Color.White
        Me.btnAgentSearch.ForeColor = System.Drawing.Color.Black
        Me.btnAgentSearch.Location = New System.Drawing.Point(256, 240)
        Me.btnAgentSearch.Name = "btnAgentSearch"
        Me.btnAgentSearch.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.BarOutlineRed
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
        Me.btnAgentSearch.Size = New System.Drawing.Size(128, 24)
        Me.btnAgentSearch.TabIndex = 13
        Me.btnAgentSearch.Text = "검색"
        Me.btnAgentSearch.UseVisualStyleBackColor = False
        '
        'txtProductPrice
        '
        Me.txtProductPrice.BackColor = System.Drawing.Color.White
        Me.txtProductPrice.ForeColor = System.Drawing.Color.Black
        Me.txtProductPrice.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtProductPrice.Location = New System.Drawing.Point(120, 192)
        Me.txtProductPrice.MaxLength = 8
        Me.txtProductPrice.Name = "txtProductPrice"
        Me.txtProductPrice.SetBackColor = System.Drawing.Color.White
        Me.txtProductPrice.SetBackColorChange = True
        Me.txtProductPrice.SetEnterToTabTF = False
        Me.txtProductPrice.SetForeColor = System.Drawing.Color.Black
        Me.txtProductPrice.SetInputAutoComma = True
        Me.txtProductPrice.SetInputDecimalPoint = False
        Me.txtProductPrice.SetInputMinus = True
        Me.txtProductPrice.SetInputNumber = True
        Me.txtProductPrice.SetInputPlus = False
        Me.txtProductPrice.Size = New System.Drawing.Size(128, 25)
        Me.txtProductPrice.TabIndex = 26
        Me.txtProductPrice.Text = "0"
        Me.txtProductPrice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtProductPrice.TextDefault = ""
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.ForeColor = System.Drawing.Color.DimGray
        Me.Label22.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label22.Location = New System.Drawing.Point(248, 160)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(48, 24)
        Me.Label22.TabIndex = 27
        Me.Label22.Text = "원"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.ForeColor = System.Drawing.Color.DimGray
        Me.Label16.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label16.Location = New System.Drawing.Point(248, 192)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(48, 24)
        Me.Label16.TabIndex = 28
        Me.Label16.Text = "원"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtBarCode
        '
        Me.txtBarCode.BackColor = System.Drawing.Color.White
        Me.txtBarCode.ForeColor = System.Drawing.Color.Black
        Me.txtBarCode.Location = New System.Drawing.Point(120, 128)
        Me.txtBarCode.MaxLength = 40
        Me.txtBarCode.Name = "txtBarCode"
        Me.txtBarCode.SetBackColor = System.Drawing.Color.White
        Me.txtBarCode.SetBackColorChange = True
        Me.txtBarCode.SetEnterToTabTF = False
        Me.txtBarCode.SetForeColor = System.Drawing.Color.Black
        Me.txtBarCode.SetInputAutoComma = False
        Me.txtBarCode.SetInputDecimalPoint = False
        Me.txtBarCode.SetInputMinus = False
        Me.txtBarCode.SetInputNumber = False
        Me.txtBarCode.SetInputPlus = False
        Me.txtBarCode.Size = New System.Drawing.Size(128, 25)
        Me.txtBarCode.TabIndex = 42
        Me.txtBarCode.TextDefault = ""
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label7.ForeColor = System.Drawing.Color.DimGray
        Me.Label7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label7.Location = New System.Drawing.Point(8, 128)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(104, 24)
        Me.Label7.TabIndex = 41
        Me.Label7.Text = "바코드"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmProductModify
        '
        Me.ClientSize = New System.Drawing.Size(480, 520)
        Me.Name = "frmProductModify"
        Me.Text = "품목 정보 수정"
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label14 As Label
    Friend WithEvents Label25 As Label
    Friend WithEvents txtProductName As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents RcDottedLine1 As RiverControl.rcDottedLine
    Friend WithEvents cboProductBrand As RiverControl.RiverCombo
    Friend WithEvents Label4 As Label
    Friend WithEvents cboProductUnit As RiverControl.RiverCombo
    Friend WithEvents Label3 As Label
    Friend WithEvents cboProductStd As RiverControl.RiverCombo
    Friend WithEvents Label11 As Label
    Friend WithEvents txtStableCount As RiverControl.RiverTextBox
    Friend WithEvents Label5 As Label
    Friend WithEvents chkAutoStockOutTF As RiverControl.rcCheckBox
    Friend WithEvents Label10 As Label
    Friend WithEvents chkTaxFreeTF As RiverControl.rcSwitch
    Friend WithEvents Label9 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents txtProductCode As RiverControl.RiverTextBox
    Friend WithEvents Label12 As Label
    Friend WithEvents cboAgent As RiverControl.RiverCombo
    Friend WithEvents Label1 As Label
    Friend WithEvents txtProductPriceIn As RiverControl.RiverTextBox
    Friend WithEvents btnAgentSearch As RiverControl.RiverButton
    Friend WithEvents txtProductPrice As RiverControl.RiverTextBox
    Friend WithEvents Label22 As Label
    Friend WithEvents Label16 As Label
    Friend WithEvents txtBarCode As RiverControl.RiverTextBox
    Friend WithEvents Label7 As Label
End Class
