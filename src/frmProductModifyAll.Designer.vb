<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmProductModifyAll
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
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.chkProductGroupTF = New RiverControl.rcCheckBox()
        Me.cboProductGroup = New RiverControl.RiverCombo()
        Me.chkProductCodeTF = New RiverControl.rcCheckBox()
        Me.txtProductCode = New RiverControl.RiverTextBox()
        Me.chkProductPriceIn = New RiverControl.rcCheckBox()
        Me.txtProductPriceIn = New RiverControl.RiverTextBox()
        Me.chkProductPrice = New RiverControl.rcCheckBox()
        Me.txtProductPrice = New RiverControl.RiverTextBox()
        Me.chkAgent = New RiverControl.rcCheckBox()
        Me.cboAgent = New RiverControl.RiverCombo()
        Me.cboProductBrand = New RiverControl.RiverCombo()
        Me.chkProductBrand = New RiverControl.rcCheckBox()
        Me.chkProductStd = New RiverControl.rcCheckBox()
        Me.cboProductStd = New RiverControl.RiverCombo()
        Me.chkProductUnit = New RiverControl.rcCheckBox()
        Me.cboProductUnit = New RiverControl.RiverCombo()
        Me.chkStableCount = New RiverControl.rcCheckBox()
        Me.txtStableCount = New RiverControl.RiverTextBox()
        Me.rsTaxFreeTF = New RiverControl.rcSwitch()
        Me.chkTaxFreeTF = New RiverControl.rcCheckBox()
        Me.chkAutoStockOutTF = New RiverControl.rcCheckBox()
        Me.chkAutoStockOut = New RiverControl.rcCheckBox()
        Me.btnAgentSearch = New RiverControl.RiverButton()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(360, 432)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(248, 432)
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.btnAgentSearch)
        Me.pnlMain.Controls.Add(Me.chkAutoStockOut)
        Me.pnlMain.Controls.Add(Me.chkAutoStockOutTF)
        Me.pnlMain.Controls.Add(Me.rsTaxFreeTF)
        Me.pnlMain.Controls.Add(Me.chkTaxFreeTF)
        Me.pnlMain.Controls.Add(Me.chkStableCount)
        Me.pnlMain.Controls.Add(Me.txtStableCount)
        Me.pnlMain.Controls.Add(Me.cboProductBrand)
        Me.pnlMain.Controls.Add(Me.chkProductBrand)
        Me.pnlMain.Controls.Add(Me.chkProductStd)
        Me.pnlMain.Controls.Add(Me.cboProductStd)
        Me.pnlMain.Controls.Add(Me.chkProductUnit)
        Me.pnlMain.Controls.Add(Me.cboProductUnit)
        Me.pnlMain.Controls.Add(Me.chkAgent)
        Me.pnlMain.Controls.Add(Me.cboAgent)
        Me.pnlMain.Controls.Add(Me.chkProductPrice)
        Me.pnlMain.Controls.Add(Me.txtProductPrice)
        Me.pnlMain.Controls.Add(Me.chkProductPriceIn)
        Me.pnlMain.Controls.Add(Me.txtProductPriceIn)
        Me.pnlMain.Controls.Add(Me.chkProductCodeTF)
        Me.pnlMain.Controls.Add(Me.txtProductCode)
        Me.pnlMain.Controls.Add(Me.chkProductGroupTF)
        Me.pnlMain.Controls.Add(Me.cboProductGroup)
        Me.pnlMain.Controls.Add(Me.Label3)
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Size = New System.Drawing.Size(456, 416)
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.White
        Me.Label3.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.DimGray
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(8, 32)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(440, 24)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "수정을 원하는 항목을 체크한 후 수정할 데이터를 입력하여 주세요."
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label14.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label14.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label14.Location = New System.Drawing.Point(8, 8)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(440, 23)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "상품 정보 일괄 수정"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkProductGroupTF
        '
        Me.chkProductGroupTF.AutoSize = True
        Me.chkProductGroupTF.BackColor = System.Drawing.Color.WhiteSmoke
        Me.chkProductGroupTF.Checked = False
        Me.chkProductGroupTF.EventEnabled = True
        Me.chkProductGroupTF.fnGetText = "그룹"
        Me.chkProductGroupTF.ForeColor = System.Drawing.Color.DimGray
        Me.chkProductGroupTF.Location = New System.Drawing.Point(8, 64)
        Me.chkProductGroupTF.Name = "chkProductGroupTF"
        Me.chkProductGroupTF.Size = New System.Drawing.Size(104, 24)
        Me.chkProductGroupTF.TabIndex = 2
        '
        'cboProductGroup
        '
        Me.cboProductGroup.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboProductGroup.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboProductGroup.Enabled = False
        Me.cboProductGroup.fnSetDefaultTextColor = True
        Me.cboProductGroup.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboProductGroup.ItemHeight = 19
        Me.cboProductGroup.Location = New System.Drawing.Point(120, 64)
        Me.cboProductGroup.Name = "cboProductGroup"
        Me.cboProductGroup.Size = New System.Drawing.Size(176, 25)
        Me.cboProductGroup.TabIndex = 3
        '
        'chkProductCodeTF
        '
        Me.chkProductCodeTF.AutoSize = True
        Me.chkProductCodeTF.BackColor = System.Drawing.Color.WhiteSmoke
        Me.chkProductCodeTF.Checked = False
        Me.chkProductCodeTF.EventEnabled = True
        Me.chkProductCodeTF.fnGetText = "상품코드"
        Me.chkProductCodeTF.ForeColor = System.Drawing.Color.DimGray
        Me.chkProductCodeTF.Location = New System.Drawing.Point(8, 96)
        Me.chkProductCodeTF.Name = "chkProductCodeTF"
        Me.chkProductCodeTF.Size = New System.Drawing.Size(104, 24)
        Me.chkProductCodeTF.TabIndex = 4
        '
        'txtProductCode
        '
        Me.txtProductCode.BackColor = System.Drawing.Color.White
        Me.txtProductCode.Enabled = False
        Me.txtProductCode.ForeColor = System.Drawing.Color.Black
        Me.txtProductCode.Location = New System.Drawing.Point(120, 96)
        Me.txtProductCode.MaxLength = 40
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
        Me.txtProductCode.Size = New System.Drawing.Size(176, 25)
        Me.txtProductCode.TabIndex = 5
        Me.txtProductCode.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtProductCode.TextDefault = ""
        '
        'chkProductPriceIn
        '
        Me.chkProductPriceIn.AutoSize = True
        Me.chkProductPriceIn.BackColor = System.Drawing.Color.WhiteSmoke
        Me.chkProductPriceIn.Checked = False
        Me.chkProductPriceIn.EventEnabled = True
        Me.chkProductPriceIn.fnGetText = "매입가"
        Me.chkProductPriceIn.ForeColor = System.Drawing.Color.DimGray
        Me.chkProductPriceIn.Location = New System.Drawing.Point(8, 128)
        Me.chkProductPriceIn.Name = "chkProductPriceIn"
        Me.chkProductPriceIn.Size = New System.Drawing.Size(104, 24)
        Me.chkProductPriceIn.TabIndex = 6
        '
        'txtProductPriceIn
        '
        Me.txtProductPriceIn.BackColor = System.Drawing.Color.White
        Me.txtProductPriceIn.Enabled = False
        Me.txtProductPriceIn.ForeColor = System.Drawing.Color.Black
        Me.txtProductPriceIn.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtProductPriceIn.Location = New System.Drawing.Point(120, 128)
        Me.txtProductPriceIn.MaxLength = 10
        Me.txtProductPriceIn.Name = "txtProductPriceIn"
        Me.txtProductPriceIn.SetBackColor = System.Drawing.Color.White
        Me.txtProductPriceIn.SetBackColorChange = True
        Me.txtProductPriceIn.SetEnterToTabTF = False
        Me.txtProductPriceIn.SetForeColor = System.Drawing.Color.Black
        Me.txtProductPriceIn.SetInputAutoComma = True
        Me.txtProductPriceIn.SetInputDecimalPoint = False
        Me.txtProductPriceIn.SetInputMinus = False
        Me.txtProductPriceIn.SetInputNumber = True
        Me.txtProductPriceIn.SetInputPlus = False
        Me.txtProductPriceIn.Size = New System.Drawing.Size(176, 25)
        Me.txtProductPriceIn.TabIndex = 7
        Me.txtProductPriceIn.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtProductPriceIn.TextDefault = ""
        '
        'chkProductPrice
        '
        Me.chkProductPrice.AutoSize = True
        Me.chkProductPrice.BackColor = System.Drawing.Color.WhiteSmoke
        Me.chkProductPrice.Checked = False
        Me.chkProductPrice.EventEnabled = True
        Me.chkProductPrice.fnGetText = "판매가"
        Me.chkProductPrice.ForeColor = System.Drawing.Color.DimGray
        Me.chkProductPrice.Location = New System.Drawing.Point(8, 160)
        Me.chkProductPrice.Name = "chkProductPrice"
        Me.chkProductPrice.Size = New System.Drawing.Size(104, 24)
        Me.chkProductPrice.TabIndex = 8
        '
        'txtProductPrice
        '
        Me.txtProductPrice.BackColor = System.Drawing.Color.White
        Me.txtProductPrice.Enabled = False
        Me.txtProductPrice.ForeColor = System.Drawing.Color.Black
        Me.txtProductPrice.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtProductPrice.Location = New System.Drawing.Point(120, 160)
        Me.txtProductPrice.MaxLength = 10
        Me.txtProductPrice.Name = "txtProductPrice"
        Me.txtProductPrice.SetBackColor = System.Drawing.Color.White
        Me.txtProductPrice.SetBackColorChange = True
        Me.txtProductPrice.SetEnterToTabTF = False
        Me.txtProductPrice.SetForeColor = System.Drawing.Color.Black
        Me.txtProductPrice.SetInputAutoComma = True
        Me.txtProductPrice.SetInputDecimalPoint = False
        Me.txtProductPrice.SetInputMinus = False
        Me.txtProductPrice.SetInputNumber = True
        Me.txtProductPrice.SetInputPlus = False
        Me.txtProductPrice.Size = New System.Drawing.Size(176, 25)
        Me.txtProductPrice.TabIndex = 9
        Me.txtProductPrice.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtProductPrice.TextDefault = ""
        '
        'chkAgent
        '
        Me.chkAgent.AutoSize = True
        Me.chkAgent.BackColor = System.Drawing.Color.WhiteSmoke
        Me.chkAgent.Checked = False
        Me.chkAgent.EventEnabled = True
        Me.chkAgent.fnGetText = "매입처"
        Me.chkAgent.ForeColor = System.Drawing.Color.DimGray
        Me.chkAgent.Location = New System.Drawing.Point(8, 192)
        Me.chkAgent.Name = "chkAgent"
        Me.chkAgent.Size = New System.Drawing.Size(104, 24)
        Me.chkAgent.TabIndex = 10
        '
        'cboAgent
        '
        Me.cboAgent.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboAgent.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboAgent.Enabled = False
        Me.cboAgent.fnSetDefaultTextColor = True
        Me.cboAgent.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboAgent.ItemHeight = 19
        Me.cboAgent.Location = New System.Drawing.Point(120, 192)
        Me.cboAgent.Name = "cboAgent"
        Me.cboAgent.Size = New System.Drawing.Size(176, 25)
        Me.cboAgent.TabIndex = 11
        '
        'cboProductBrand
        '
        Me.cboProductBrand.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboProductBrand.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboProductBrand.Enabled = False
        Me.cboProductBrand.fnSetDefaultTextColor = True
        Me.cboProductBrand.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboProductBrand.ItemHeight = 19
        Me.cboProductBrand.Location = New System.Drawing.Point(120, 288)
        Me.cboProductBrand.Name = "cboProductBrand"
        Me.cboProductBrand.Size = New System.Drawing.Size(176, 25)
        Me.cboProductBrand.TabIndex = 17
        '
        'chkProductBrand
        '
        Me.chkProductBrand.AutoSize = True
        Me.chkProductBrand.BackColor = System.Drawing.Color.WhiteSmoke
        Me.chkProductBrand.Checked = False
        Me.chkProductBrand.EventEnabled = True
        Me.chkProductBrand.fnGetText = "브랜드"
        Me.chkProductBrand.ForeColor = System.Drawing.Color.DimGray
        Me.chkProductBrand.Location = New System.Drawing.Point(8, 288)
        Me.chkProductBrand.Name = "chkProductBrand"
        Me.chkProductBrand.Size = New System.Drawing.Size(104, 24)
        Me.chkProductBrand.TabIndex = 16
        '
        'chkProductStd
        '
        Me.chkProductStd.AutoSize = True
        Me.chkProductStd.BackColor = System.Drawing.Color.WhiteSmoke
        Me.chkProductStd.Checked = False
        Me.chkProductStd.EventEnabled = True
        Me.chkProductStd.fnGetText = "규격"
        Me.chkProductStd.ForeColor = System.Drawing.Color.DimGray
        Me.chkProductStd.Location = New System.Drawing.Point(8, 224)
        Me.chkProductStd.Name = "chkProductStd"
        Me.chkProductStd.Size = New System.Drawing.Size(104, 24)
        Me.chkProductStd.TabIndex = 12
        '
        'cboProductStd
        '
        Me.cboProductStd.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboProductStd.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboProductStd.Enabled = False
        Me.cboProductStd.fnSetDefaultTextColor = True
        Me.cboProductStd.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboProductStd.ItemHeight = 19
        Me.cboProductStd.Location = New System.Drawing.Point(120, 224)
        Me.cboProductStd.Name = "cboProductStd"
        Me.cboProductStd.Size = New System.Drawing.Size(176, 25)
        Me.cboProductStd.TabIndex = 13
        '
        'chkProductUnit
        '
        Me.chkProductUnit.AutoSize = True
        Me.chkProductUnit.BackColor = System.Drawing.Color.WhiteSmoke
        Me.chkProductUnit.Checked = False
        Me.chkProductUnit.EventEnabled = True
        Me.chkProductUnit.fnGetText = "단위"
        Me.chkProductUnit.ForeColor = System.Drawing.Color.DimGray
        Me.chkProductUnit.Location = New System.Drawing.Point(8, 256)
        Me.chkProductUnit.Name = "chkProductUnit"
        Me.chkProductUnit.Size = New System.Drawing.Size(104, 24)
        Me.chkProductUnit.TabIndex = 14
        '
        'cboProductUnit
        '
        Me.cboProductUnit.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboProductUnit.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboProductUnit.Enabled = False
        Me.cboProductUnit.fnSetDefaultTextColor = True
        Me.cboProductUnit.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboProductUnit.ItemHeight = 19
        Me.cboProductUnit.Location = New System.Drawing.Point(120, 256)
        Me.cboProductUnit.Name = "cboProductUnit"
        Me.cboProductUnit.Size = New System.Drawing.Size(176, 25)
        Me.cboProductUnit.TabIndex = 15
        '
        'chkStableCount
        '
        Me.chkStableCount.AutoSize = True
        Me.chkStableCount.BackColor = System.Drawing.Color.WhiteSmoke
        Me.chkStableCount.Checked = False
        Me.chkStableCount.EventEnabled = True
        Me.chkStableCount.fnGetText = "안전 재고"
        Me.chkStableCount.ForeColor = System.Drawing.Color.DimGray
        Me.chkStableCount.Location = New System.Drawing.Point(8, 320)
        Me.chkStableCount.Name = "chkStableCount"
        Me.chkStableCount.Size = New System.Drawing.Size(104, 24)
        Me.chkStableCount.TabIndex = 18
        '
        'txtStableCount
        '
        Me.txtStableCount.BackColor = System.Drawing.Color.White
        Me.txtStableCount.Enabled = False
        Me.txtStableCount.ForeColor = System.Drawing.Color.Black
        Me.txtStableCount.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtStableCount.Location = New System.Drawing.Point(120, 320)
        Me.txtStableCount.MaxLength = 10
        Me.txtStableCount.Name = "txtStableCount"
        Me.txtStableCount.SetBackColor = System.Drawing.Color.White
        Me.txtStableCount.SetBackColorChange = True
        Me.txtStableCount.SetEnterToTabTF = False
        Me.txtStableCount.SetForeColor = System.Drawing.Color.Black
        Me.txtStableCount.SetInputAutoComma = True
        Me.txtStableCount.SetInputDecimalPoint = False
        Me.txtStableCount.SetInputMinus = False
        Me.txtStableCount.SetInputNumber = True
        Me.txtStableCount.SetInputPlus = False
        Me.txtStableCount.Size = New System.Drawing.Size(176, 25)
        Me.txtStableCount.TabIndex = 19
        Me.txtStableCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtStableCount.TextDefault = ""
        '
        'rsTaxFreeTF
        '
        Me.rsTaxFreeTF.BackColor = System.Drawing.Color.Transparent
        Me.rsTaxFreeTF.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.rsTaxFreeTF.Checked = True
        Me.rsTaxFreeTF.Enabled = False
        Me.rsTaxFreeTF.fnChecked = True
        Me.rsTaxFreeTF.fnSetOffText = "면세"
        Me.rsTaxFreeTF.fnSetOnText = "과세"
        Me.rsTaxFreeTF.Location = New System.Drawing.Point(120, 352)
        Me.rsTaxFreeTF.Name = "rsTaxFreeTF"
        Me.rsTaxFreeTF.Size = New System.Drawing.Size(176, 24)
        Me.rsTaxFreeTF.TabIndex = 21
        '
        'chkTaxFreeTF
        '
        Me.chkTaxFreeTF.AutoSize = True
        Me.chkTaxFreeTF.BackColor = System.Drawing.Color.WhiteSmoke
        Me.chkTaxFreeTF.Checked = False
        Me.chkTaxFreeTF.EventEnabled = True
        Me.chkTaxFreeTF.fnGetText = "과세 구분"
        Me.chkTaxFreeTF.ForeColor = System.Drawing.Color.DimGray
        Me.chkTaxFreeTF.Location = New System.Drawing.Point(8, 352)
        Me.chkTaxFreeTF.Name = "chkTaxFreeTF"
        Me.chkTaxFreeTF.Size = New System.Drawing.Size(104, 24)
        Me.chkTaxFreeTF.TabIndex = 20
        '
        'chkAutoStockOutTF
        '
        Me.chkAutoStockOutTF.AutoSize = True
        Me.chkAutoStockOutTF.BackColor = System.Drawing.Color.WhiteSmoke
        Me.chkAutoStockOutTF.Checked = False
        Me.chkAutoStockOutTF.EventEnabled = True
        Me.chkAutoStockOutTF.fnGetText = "재고 차감"
        Me.chkAutoStockOutTF.ForeColor = System.Drawing.Color.DimGray
        Me.chkAutoStockOutTF.Location = New System.Drawing.Point(8, 384)
        Me.chkAutoStockOutTF.Name = "chkAutoStockOutTF"
        Me.chkAutoStockOutTF.Size = New System.Drawing.Size(104, 24)
        Me.chkAutoStockOutTF.TabIndex = 22
        '
        'chkAutoStockOut
        '
        Me.chkAutoStockOut.BackColor = System.Drawing.Color.Transparent
        Me.chkAutoStockOut.Checked = True
        Me.chkAutoStockOut.Enabled = False
        Me.chkAutoStockOut.EventEnabled = True
        Me.chkAutoStockOut.fnGetText = "회원 상품 판매시 재고 자동 차감"
        Me.chkAutoStockOut.Location = New System.Drawing.Point(120, 384)
        Me.chkAutoStockOut.Name = "chkAutoStockOut"
        Me.chkAutoStockOut.Size = New System.Drawing.Size(288, 24)
        Me.chkAutoStockOut.TabIndex = 26
        '
        'btnAgentSearch
        '
        Me.btnAgentSearch.BackColor = System.Drawing.Color.White
        Me.btnAgentSearch.Enabled = False
        Me.btnAgentSearch.ForeColor = System.Drawing.Color.Black
        Me.btnAgentSearch.Location = New System.Drawing.Point(304, 192)
        Me.btnAgentSearch.Name = "btnAgentSearch"
        Me.btnAgentSearch.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.ColorClick
        Me.btnAgentSearch.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnAgentSearch.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnAgentSearch.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnAgentSearch.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnAgentSearch.SetImageXGap = 0
        Me.btnAgentSearch.SetImageYGap = 0
        Me.btnAgentSearch.SetLeftRounding = True
        Me.btnAgentSearch.SetOnOff = True
        Me.btnAgentSearch.SetRightRounding = True
        Me.btnAgentSearch.SetSubTextMode = False
        Me.btnAgentSearch.SetXGap = 0
        Me.btnAgentSearch.SetYGap = 0
        Me.btnAgentSearch.Size = New System.Drawing.Size(128, 24)
        Me.btnAgentSearch.TabIndex = 27
        Me.btnAgentSearch.Text = "검색"
        Me.btnAgentSearch.UseVisualStyleBackColor = False
        '
        'frmProductModifyAll
        '
        Me.ClientSize = New System.Drawing.Size(472, 472)
        Me.Name = "frmProductModifyAll"
        Me.Text = "상품 정보 일괄 수정"
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Label3 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents chkProductGroupTF As RiverControl.rcCheckBox
    Friend WithEvents cboProductGroup As RiverControl.RiverCombo
    Friend WithEvents chkProductCodeTF As RiverControl.rcCheckBox
    Friend WithEvents txtProductCode As RiverControl.RiverTextBox
    Friend WithEvents chkProductPrice As RiverControl.rcCheckBox
    Friend WithEvents txtProductPrice As RiverControl.RiverTextBox
    Friend WithEvents chkProductPriceIn As RiverControl.rcCheckBox
    Friend WithEvents txtProductPriceIn As RiverControl.RiverTextBox
    Friend WithEvents chkAgent As RiverControl.rcCheckBox
    Friend WithEvents cboAgent As RiverControl.RiverCombo
    Friend WithEvents chkStableCount As RiverControl.rcCheckBox
    Friend WithEvents txtStableCount As RiverControl.RiverTextBox
    Friend WithEvents cboProductBrand As RiverControl.RiverCombo
    Friend WithEvents chkProductBrand As RiverControl.rcCheckBox
    Friend WithEvents chkProductStd As RiverControl.rcCheckBox
    Friend WithEvents cboProductStd As RiverControl.RiverCombo
    Friend WithEvents chkProductUnit As RiverControl.rcCheckBox
    Friend WithEvents cboProductUnit As RiverControl.RiverCombo
    Friend WithEvents rsTaxFreeTF As RiverControl.rcSwitch
    Friend WithEvents chkTaxFreeTF As RiverControl.rcCheckBox
    Friend WithEvents chkAutoStockOutTF As RiverControl.rcCheckBox
    Friend WithEvents chkAutoStockOut As RiverControl.rcCheckBox
    Friend WithEvents btnAgentSearch As RiverControl.RiverButton
End Class
