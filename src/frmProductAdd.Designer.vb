<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmProductAdd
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmProductAdd))
        Me.chkUseTF = New RiverControl.rcCheckBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txtProductDesc = New RiverControl.RiverTextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.cboProductGroup = New RiverControl.RiverCombo()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtProductName = New RiverControl.RiverTextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtProductPrice = New RiverControl.RiverTextBox()
        Me.lblProductPrice = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.txtProdctTypeDesc = New System.Windows.Forms.Label()
        Me.rdoProductType3 = New System.Windows.Forms.RadioButton()
        Me.rdoProductType2 = New System.Windows.Forms.RadioButton()
        Me.rdoProductType1 = New System.Windows.Forms.RadioButton()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.nudLimitMonth = New System.Windows.Forms.NumericUpDown()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.nudLimitCount = New System.Windows.Forms.NumericUpDown()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.nudLimitDay = New System.Windows.Forms.NumericUpDown()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.RcDottedLine1 = New RiverControl.rcDottedLine()
        Me.rdoProductType4 = New System.Windows.Forms.RadioButton()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.nudLimitTime = New System.Windows.Forms.NumericUpDown()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txtBarCode = New RiverControl.RiverTextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.rsPointDiv = New RiverControl.rcSwitch()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.txtMemberPoint = New RiverControl.RiverTextBox()
        Me.RcCommentLabel1 = New RiverControl.rcCommentLabel()
        Me.RcCommentLabel2 = New RiverControl.rcCommentLabel()
        Me.chkStockTF = New RiverControl.rcCheckBox()
        Me.txtProductPriceIn = New RiverControl.RiverTextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.chkOutReserveTF = New RiverControl.rcCheckBox()
        Me.RcCommentLabel3 = New RiverControl.rcCommentLabel()
        Me.RcCommentLabel4 = New RiverControl.rcCommentLabel()
        Me.rdoProductType5 = New System.Windows.Forms.RadioButton()
        Me.RcCommentLabel5 = New RiverControl.rcCommentLabel()
        Me.chkManageTF = New RiverControl.rcCheckBox()
        Me.chkLimitMinuteTF = New RiverControl.rcCheckBox()
        Me.chkFavorTF = New RiverControl.rcCheckBox()
        Me.txtProductDescUrl = New RiverControl.RiverTextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.btnProductDescUrl = New RiverControl.RiverButton()
        Me.chkTaxFreeTF = New RiverControl.rcSwitch()
        Me.lblTaxFreeTF = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.nudAttendPerWeek = New System.Windows.Forms.NumericUpDown()
        Me.chkAttendPerWeek = New RiverControl.rcSwitch()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.btnAttendWeekDay = New RiverControl.RiverButton()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.chkAttendWeekDayTF = New RiverControl.rcSwitch()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        CType(Me.nudLimitMonth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudLimitCount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudLimitDay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudLimitTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudAttendPerWeek, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(488, 696)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(376, 696)
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.Label24)
        Me.pnlMain.Controls.Add(Me.chkAttendWeekDayTF)
        Me.pnlMain.Controls.Add(Me.Label23)
        Me.pnlMain.Controls.Add(Me.Label1)
        Me.pnlMain.Controls.Add(Me.txtBarCode)
        Me.pnlMain.Controls.Add(Me.btnAttendWeekDay)
        Me.pnlMain.Controls.Add(Me.RcCommentLabel2)
        Me.pnlMain.Controls.Add(Me.Label21)
        Me.pnlMain.Controls.Add(Me.chkAttendPerWeek)
        Me.pnlMain.Controls.Add(Me.nudAttendPerWeek)
        Me.pnlMain.Controls.Add(Me.Label3)
        Me.pnlMain.Controls.Add(Me.chkTaxFreeTF)
        Me.pnlMain.Controls.Add(Me.lblTaxFreeTF)
        Me.pnlMain.Controls.Add(Me.btnProductDescUrl)
        Me.pnlMain.Controls.Add(Me.txtProductDescUrl)
        Me.pnlMain.Controls.Add(Me.Label5)
        Me.pnlMain.Controls.Add(Me.chkFavorTF)
        Me.pnlMain.Controls.Add(Me.chkLimitMinuteTF)
        Me.pnlMain.Controls.Add(Me.RcCommentLabel5)
        Me.pnlMain.Controls.Add(Me.chkManageTF)
        Me.pnlMain.Controls.Add(Me.rdoProductType5)
        Me.pnlMain.Controls.Add(Me.RcCommentLabel4)
        Me.pnlMain.Controls.Add(Me.RcCommentLabel3)
        Me.pnlMain.Controls.Add(Me.chkOutReserveTF)
        Me.pnlMain.Controls.Add(Me.txtProductPriceIn)
        Me.pnlMain.Controls.Add(Me.Label19)
        Me.pnlMain.Controls.Add(Me.Label22)
        Me.pnlMain.Controls.Add(Me.chkStockTF)
        Me.pnlMain.Controls.Add(Me.RcCommentLabel1)
        Me.pnlMain.Controls.Add(Me.txtMemberPoint)
        Me.pnlMain.Controls.Add(Me.Label20)
        Me.pnlMain.Controls.Add(Me.rsPointDiv)
        Me.pnlMain.Controls.Add(Me.Label18)
        Me.pnlMain.Controls.Add(Me.nudLimitTime)
        Me.pnlMain.Controls.Add(Me.Label15)
        Me.pnlMain.Controls.Add(Me.rdoProductType4)
        Me.pnlMain.Controls.Add(Me.RcDottedLine1)
        Me.pnlMain.Controls.Add(Me.nudLimitMonth)
        Me.pnlMain.Controls.Add(Me.nudLimitCount)
        Me.pnlMain.Controls.Add(Me.Label9)
        Me.pnlMain.Controls.Add(Me.nudLimitDay)
        Me.pnlMain.Controls.Add(Me.Label6)
        Me.pnlMain.Controls.Add(Me.Panel4)
        Me.pnlMain.Controls.Add(Me.rdoProductType3)
        Me.pnlMain.Controls.Add(Me.rdoProductType2)
        Me.pnlMain.Controls.Add(Me.rdoProductType1)
        Me.pnlMain.Controls.Add(Me.Label4)
        Me.pnlMain.Controls.Add(Me.chkUseTF)
        Me.pnlMain.Controls.Add(Me.txtProductDesc)
        Me.pnlMain.Controls.Add(Me.Label12)
        Me.pnlMain.Controls.Add(Me.cboProductGroup)
        Me.pnlMain.Controls.Add(Me.Label11)
        Me.pnlMain.Controls.Add(Me.txtProductName)
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Controls.Add(Me.Label10)
        Me.pnlMain.Controls.Add(Me.txtProductPrice)
        Me.pnlMain.Controls.Add(Me.lblProductPrice)
        Me.pnlMain.Controls.Add(Me.Label2)
        Me.pnlMain.Controls.Add(Me.Label13)
        Me.pnlMain.Controls.Add(Me.Label17)
        Me.pnlMain.Controls.Add(Me.Label8)
        Me.pnlMain.Controls.Add(Me.Label7)
        Me.pnlMain.Controls.Add(Me.Label16)
        Me.pnlMain.Size = New System.Drawing.Size(584, 680)
        '
        'chkUseTF
        '
        Me.chkUseTF.BackColor = System.Drawing.Color.Transparent
        Me.chkUseTF.Checked = True
        Me.chkUseTF.EventEnabled = True
        Me.chkUseTF.fnGetText = "회원 판매 상품"
        Me.chkUseTF.Location = New System.Drawing.Point(120, 552)
        Me.chkUseTF.Name = "chkUseTF"
        Me.chkUseTF.Size = New System.Drawing.Size(128, 24)
        Me.chkUseTF.TabIndex = 47
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.ForeColor = System.Drawing.Color.DimGray
        Me.Label16.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label16.Location = New System.Drawing.Point(248, 136)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(48, 24)
        Me.Label16.TabIndex = 11
        Me.Label16.Text = "원"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtProductDesc
        '
        Me.txtProductDesc.BackColor = System.Drawing.Color.White
        Me.txtProductDesc.ForeColor = System.Drawing.Color.Black
        Me.txtProductDesc.Location = New System.Drawing.Point(120, 456)
        Me.txtProductDesc.MaxLength = 100
        Me.txtProductDesc.Name = "txtProductDesc"
        Me.txtProductDesc.SetBackColor = System.Drawing.Color.White
        Me.txtProductDesc.SetBackColorChange = True
        Me.txtProductDesc.SetEnterToTabTF = False
        Me.txtProductDesc.SetForeColor = System.Drawing.Color.Black
        Me.txtProductDesc.SetInputAutoComma = False
        Me.txtProductDesc.SetInputDecimalPoint = False
        Me.txtProductDesc.SetInputMinus = False
        Me.txtProductDesc.SetInputNumber = False
        Me.txtProductDesc.SetInputPlus = False
        Me.txtProductDesc.Size = New System.Drawing.Size(456, 25)
        Me.txtProductDesc.TabIndex = 43
        Me.txtProductDesc.TextDefault = ""
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label12.ForeColor = System.Drawing.Color.DimGray
        Me.Label12.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label12.Location = New System.Drawing.Point(8, 456)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(104, 24)
        Me.Label12.TabIndex = 42
        Me.Label12.Text = "간략 설명"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label11.ForeColor = System.Drawing.Color.DimGray
        Me.Label11.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label11.Location = New System.Drawing.Point(8, 40)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(104, 24)
        Me.Label11.TabIndex = 1
        Me.Label11.Text = "상품 그룹"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtProductName
        '
        Me.txtProductName.BackColor = System.Drawing.Color.White
        Me.txtProductName.ForeColor = System.Drawing.Color.Black
        Me.txtProductName.Location = New System.Drawing.Point(120, 72)
        Me.txtProductName.MaxLength = 40
        Me.txtProductName.Name = "txtProductName"
        Me.txtProductName.SetBackColor = System.Drawing.Color.White
        Me.txtProductName.SetBackColorChange = True
        Me.txtProductName.SetEnterToTabTF = False
        Me.txtProductName.SetForeColor = System.Drawing.Color.Black
        Me.txtProductName.SetInputAutoComma = False
        Me.txtProductName.SetInputDecimalPoint = False
        Me.txtProductName.SetInputMinus = False
        Me.txtProductName.SetInputNumber = False
        Me.txtProductName.SetInputPlus = False
        Me.txtProductName.Size = New System.Drawing.Size(320, 25)
        Me.txtProductName.TabIndex = 4
        Me.txtProductName.TextDefault = ""
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label14.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label14.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label14.Location = New System.Drawing.Point(8, 8)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(552, 24)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "상품 등록"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label10.ForeColor = System.Drawing.Color.DimGray
        Me.Label10.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label10.Location = New System.Drawing.Point(8, 552)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(104, 24)
        Me.Label10.TabIndex = 46
        Me.Label10.Text = "옵션"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtProductPrice
        '
        Me.txtProductPrice.BackColor = System.Drawing.Color.White
        Me.txtProductPrice.ForeColor = System.Drawing.Color.Black
        Me.txtProductPrice.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtProductPrice.Location = New System.Drawing.Point(120, 136)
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
        Me.txtProductPrice.TabIndex = 10
        Me.txtProductPrice.Text = "0"
        Me.txtProductPrice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtProductPrice.TextDefault = ""
        '
        'lblProductPrice
        '
        Me.lblProductPrice.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblProductPrice.ForeColor = System.Drawing.Color.DimGray
        Me.lblProductPrice.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblProductPrice.Location = New System.Drawing.Point(8, 136)
        Me.lblProductPrice.Name = "lblProductPrice"
        Me.lblProductPrice.Size = New System.Drawing.Size(104, 24)
        Me.lblProductPrice.TabIndex = 9
        Me.lblProductPrice.Text = "판매가"
        Me.lblProductPrice.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.ForeColor = System.Drawing.Color.DimGray
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Location = New System.Drawing.Point(8, 72)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(104, 24)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "상품명"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.DimGray
        Me.Panel4.Controls.Add(Me.txtProdctTypeDesc)
        Me.Panel4.Location = New System.Drawing.Point(120, 200)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(456, 40)
        Me.Panel4.TabIndex = 18
        '
        'txtProdctTypeDesc
        '
        Me.txtProdctTypeDesc.BackColor = System.Drawing.Color.Transparent
        Me.txtProdctTypeDesc.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.txtProdctTypeDesc.ForeColor = System.Drawing.Color.Gold
        Me.txtProdctTypeDesc.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtProdctTypeDesc.Location = New System.Drawing.Point(8, 8)
        Me.txtProdctTypeDesc.Name = "txtProdctTypeDesc"
        Me.txtProdctTypeDesc.Size = New System.Drawing.Size(440, 32)
        Me.txtProdctTypeDesc.TabIndex = 0
        Me.txtProdctTypeDesc.Text = "판매형 상품을 등록합니다."
        '
        'rdoProductType3
        '
        Me.rdoProductType3.AutoSize = True
        Me.rdoProductType3.ForeColor = System.Drawing.Color.OrangeRed
        Me.rdoProductType3.Location = New System.Drawing.Point(248, 170)
        Me.rdoProductType3.Name = "rdoProductType3"
        Me.rdoProductType3.Size = New System.Drawing.Size(52, 21)
        Me.rdoProductType3.TabIndex = 15
        Me.rdoProductType3.Text = "쿠폰"
        Me.rdoProductType3.UseVisualStyleBackColor = True
        '
        'rdoProductType2
        '
        Me.rdoProductType2.AutoSize = True
        Me.rdoProductType2.ForeColor = System.Drawing.Color.DodgerBlue
        Me.rdoProductType2.Location = New System.Drawing.Point(184, 170)
        Me.rdoProductType2.Name = "rdoProductType2"
        Me.rdoProductType2.Size = New System.Drawing.Size(52, 21)
        Me.rdoProductType2.TabIndex = 14
        Me.rdoProductType2.Text = "기간"
        Me.rdoProductType2.UseVisualStyleBackColor = True
        '
        'rdoProductType1
        '
        Me.rdoProductType1.AutoSize = True
        Me.rdoProductType1.ForeColor = System.Drawing.Color.MediumSeaGreen
        Me.rdoProductType1.Location = New System.Drawing.Point(120, 170)
        Me.rdoProductType1.Name = "rdoProductType1"
        Me.rdoProductType1.Size = New System.Drawing.Size(52, 21)
        Me.rdoProductType1.TabIndex = 13
        Me.rdoProductType1.Text = "판매"
        Me.rdoProductType1.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label4.ForeColor = System.Drawing.Color.DimGray
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.Location = New System.Drawing.Point(8, 168)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(104, 24)
        Me.Label4.TabIndex = 12
        Me.Label4.Text = "판매 형태"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.ForeColor = System.Drawing.Color.DimGray
        Me.Label17.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label17.Location = New System.Drawing.Point(200, 248)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(48, 24)
        Me.Label17.TabIndex = 21
        Me.Label17.Text = "개월"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'nudLimitMonth
        '
        Me.nudLimitMonth.Enabled = False
        Me.nudLimitMonth.Location = New System.Drawing.Point(120, 248)
        Me.nudLimitMonth.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.nudLimitMonth.Name = "nudLimitMonth"
        Me.nudLimitMonth.Size = New System.Drawing.Size(80, 25)
        Me.nudLimitMonth.TabIndex = 20
        Me.nudLimitMonth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nudLimitMonth.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.ForeColor = System.Drawing.Color.DimGray
        Me.Label8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label8.Location = New System.Drawing.Point(200, 280)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(48, 24)
        Me.Label8.TabIndex = 26
        Me.Label8.Text = "회"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'nudLimitCount
        '
        Me.nudLimitCount.Enabled = False
        Me.nudLimitCount.Location = New System.Drawing.Point(120, 280)
        Me.nudLimitCount.Maximum = New Decimal(New Integer() {250, 0, 0, 0})
        Me.nudLimitCount.Name = "nudLimitCount"
        Me.nudLimitCount.Size = New System.Drawing.Size(80, 25)
        Me.nudLimitCount.TabIndex = 25
        Me.nudLimitCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nudLimitCount.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label9.ForeColor = System.Drawing.Color.DimGray
        Me.Label9.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label9.Location = New System.Drawing.Point(8, 280)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(104, 24)
        Me.Label9.TabIndex = 24
        Me.Label9.Text = "쿠폰"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.ForeColor = System.Drawing.Color.DimGray
        Me.Label7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label7.Location = New System.Drawing.Point(320, 248)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(48, 24)
        Me.Label7.TabIndex = 23
        Me.Label7.Text = "일"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'nudLimitDay
        '
        Me.nudLimitDay.Enabled = False
        Me.nudLimitDay.Location = New System.Drawing.Point(240, 248)
        Me.nudLimitDay.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.nudLimitDay.Name = "nudLimitDay"
        Me.nudLimitDay.Size = New System.Drawing.Size(80, 25)
        Me.nudLimitDay.TabIndex = 22
        Me.nudLimitDay.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label6.ForeColor = System.Drawing.Color.DimGray
        Me.Label6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label6.Location = New System.Drawing.Point(8, 248)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(104, 24)
        Me.Label6.TabIndex = 19
        Me.Label6.Text = "기간"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RcDottedLine1
        '
        Me.RcDottedLine1.BackColor = System.Drawing.Color.Transparent
        Me.RcDottedLine1.BackgroundImage = CType(resources.GetObject("RcDottedLine1.BackgroundImage"), System.Drawing.Image)
        Me.RcDottedLine1.Location = New System.Drawing.Point(8, 440)
        Me.RcDottedLine1.Name = "RcDottedLine1"
        Me.RcDottedLine1.Size = New System.Drawing.Size(568, 9)
        Me.RcDottedLine1.TabIndex = 38
        Me.RcDottedLine1.TabStop = False
        '
        'rdoProductType4
        '
        Me.rdoProductType4.AutoSize = True
        Me.rdoProductType4.ForeColor = System.Drawing.Color.MediumOrchid
        Me.rdoProductType4.Location = New System.Drawing.Point(312, 170)
        Me.rdoProductType4.Name = "rdoProductType4"
        Me.rdoProductType4.Size = New System.Drawing.Size(52, 21)
        Me.rdoProductType4.TabIndex = 16
        Me.rdoProductType4.Text = "시간"
        Me.rdoProductType4.UseVisualStyleBackColor = True
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.ForeColor = System.Drawing.Color.DimGray
        Me.Label13.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label13.Location = New System.Drawing.Point(200, 312)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(48, 24)
        Me.Label13.TabIndex = 29
        Me.Label13.Text = "시간"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'nudLimitTime
        '
        Me.nudLimitTime.Enabled = False
        Me.nudLimitTime.Location = New System.Drawing.Point(120, 312)
        Me.nudLimitTime.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.nudLimitTime.Name = "nudLimitTime"
        Me.nudLimitTime.Size = New System.Drawing.Size(80, 25)
        Me.nudLimitTime.TabIndex = 28
        Me.nudLimitTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nudLimitTime.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label15.ForeColor = System.Drawing.Color.DimGray
        Me.Label15.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label15.Location = New System.Drawing.Point(8, 312)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(104, 24)
        Me.Label15.TabIndex = 27
        Me.Label15.Text = "시간"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtBarCode
        '
        Me.txtBarCode.BackColor = System.Drawing.Color.White
        Me.txtBarCode.ForeColor = System.Drawing.Color.Black
        Me.txtBarCode.Location = New System.Drawing.Point(120, 520)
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
        Me.txtBarCode.TabIndex = 40
        Me.txtBarCode.TextDefault = ""
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(8, 520)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 24)
        Me.Label1.TabIndex = 39
        Me.Label1.Text = "바코드"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label18.ForeColor = System.Drawing.Color.DimGray
        Me.Label18.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label18.Location = New System.Drawing.Point(8, 408)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(104, 24)
        Me.Label18.TabIndex = 32
        Me.Label18.Text = "적립 포인트"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'rsPointDiv
        '
        Me.rsPointDiv.BackColor = System.Drawing.Color.Transparent
        Me.rsPointDiv.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.rsPointDiv.Checked = True
        Me.rsPointDiv.fn3rdStatus = False
        Me.rsPointDiv.fnChecked = True
        Me.rsPointDiv.fnSelected = 0
        Me.rsPointDiv.fnSet3rdText = "Center"
        Me.rsPointDiv.fnSet3rdValue = "1"
        Me.rsPointDiv.fnSetOffText = "개별 설정"
        Me.rsPointDiv.fnSetOffValue = "2"
        Me.rsPointDiv.fnSetOnText = "기본 설정"
        Me.rsPointDiv.fnSetOnValue = "0"
        Me.rsPointDiv.Location = New System.Drawing.Point(120, 408)
        Me.rsPointDiv.Name = "rsPointDiv"
        Me.rsPointDiv.Selected = 0
        Me.rsPointDiv.Size = New System.Drawing.Size(168, 24)
        Me.rsPointDiv.TabIndex = 33
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label20.ForeColor = System.Drawing.Color.DimGray
        Me.Label20.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label20.Location = New System.Drawing.Point(344, 408)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(96, 24)
        Me.Label20.TabIndex = 35
        Me.Label20.Text = "개별 포인트"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMemberPoint
        '
        Me.txtMemberPoint.BackColor = System.Drawing.Color.White
        Me.txtMemberPoint.ForeColor = System.Drawing.Color.Black
        Me.txtMemberPoint.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtMemberPoint.Location = New System.Drawing.Point(448, 408)
        Me.txtMemberPoint.MaxLength = 10
        Me.txtMemberPoint.Name = "txtMemberPoint"
        Me.txtMemberPoint.SetBackColor = System.Drawing.Color.White
        Me.txtMemberPoint.SetBackColorChange = True
        Me.txtMemberPoint.SetEnterToTabTF = False
        Me.txtMemberPoint.SetForeColor = System.Drawing.Color.Black
        Me.txtMemberPoint.SetInputAutoComma = True
        Me.txtMemberPoint.SetInputDecimalPoint = False
        Me.txtMemberPoint.SetInputMinus = True
        Me.txtMemberPoint.SetInputNumber = True
        Me.txtMemberPoint.SetInputPlus = False
        Me.txtMemberPoint.Size = New System.Drawing.Size(128, 25)
        Me.txtMemberPoint.TabIndex = 36
        Me.txtMemberPoint.Text = "0"
        Me.txtMemberPoint.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtMemberPoint.TextDefault = ""
        '
        'RcCommentLabel1
        '
        Me.RcCommentLabel1.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel1.fnSetText = "삭제하지 않고 판매 목록에 표시하지 않습니다."
        Me.RcCommentLabel1.Location = New System.Drawing.Point(256, 552)
        Me.RcCommentLabel1.Name = "RcCommentLabel1"
        Me.RcCommentLabel1.Size = New System.Drawing.Size(320, 24)
        Me.RcCommentLabel1.TabIndex = 48
        '
        'RcCommentLabel2
        '
        Me.RcCommentLabel2.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel2.fnSetText = "바코드 인식으로 상품을 찾을 수 있습니다."
        Me.RcCommentLabel2.Location = New System.Drawing.Point(256, 520)
        Me.RcCommentLabel2.Name = "RcCommentLabel2"
        Me.RcCommentLabel2.Size = New System.Drawing.Size(320, 24)
        Me.RcCommentLabel2.TabIndex = 41
        '
        'chkStockTF
        '
        Me.chkStockTF.BackColor = System.Drawing.Color.Transparent
        Me.chkStockTF.Checked = False
        Me.chkStockTF.EventEnabled = True
        Me.chkStockTF.fnGetText = "재고 관리"
        Me.chkStockTF.Location = New System.Drawing.Point(120, 648)
        Me.chkStockTF.Name = "chkStockTF"
        Me.chkStockTF.Size = New System.Drawing.Size(128, 24)
        Me.chkStockTF.TabIndex = 51
        '
        'txtProductPriceIn
        '
        Me.txtProductPriceIn.BackColor = System.Drawing.Color.White
        Me.txtProductPriceIn.ForeColor = System.Drawing.Color.Black
        Me.txtProductPriceIn.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtProductPriceIn.Location = New System.Drawing.Point(120, 104)
        Me.txtProductPriceIn.MaxLength = 8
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
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label19.ForeColor = System.Drawing.Color.DimGray
        Me.Label19.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label19.Location = New System.Drawing.Point(8, 104)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(104, 24)
        Me.Label19.TabIndex = 6
        Me.Label19.Text = "매입가"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.ForeColor = System.Drawing.Color.DimGray
        Me.Label22.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label22.Location = New System.Drawing.Point(248, 104)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(48, 24)
        Me.Label22.TabIndex = 8
        Me.Label22.Text = "원"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkOutReserveTF
        '
        Me.chkOutReserveTF.BackColor = System.Drawing.Color.Transparent
        Me.chkOutReserveTF.Checked = True
        Me.chkOutReserveTF.EventEnabled = True
        Me.chkOutReserveTF.fnGetText = "비타홈 예약"
        Me.chkOutReserveTF.Location = New System.Drawing.Point(120, 616)
        Me.chkOutReserveTF.Name = "chkOutReserveTF"
        Me.chkOutReserveTF.Size = New System.Drawing.Size(128, 24)
        Me.chkOutReserveTF.TabIndex = 53
        '
        'RcCommentLabel3
        '
        Me.RcCommentLabel3.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel3.fnSetText = "이 상품은 재고 관리를 합니다."
        Me.RcCommentLabel3.Location = New System.Drawing.Point(256, 648)
        Me.RcCommentLabel3.Name = "RcCommentLabel3"
        Me.RcCommentLabel3.Size = New System.Drawing.Size(320, 24)
        Me.RcCommentLabel3.TabIndex = 52
        '
        'RcCommentLabel4
        '
        Me.RcCommentLabel4.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel4.fnSetText = "비타홈에서 예약할 수 있습니다."
        Me.RcCommentLabel4.Location = New System.Drawing.Point(256, 616)
        Me.RcCommentLabel4.Name = "RcCommentLabel4"
        Me.RcCommentLabel4.Size = New System.Drawing.Size(320, 24)
        Me.RcCommentLabel4.TabIndex = 54
        '
        'rdoProductType5
        '
        Me.rdoProductType5.AutoSize = True
        Me.rdoProductType5.ForeColor = System.Drawing.Color.DarkOrange
        Me.rdoProductType5.Location = New System.Drawing.Point(376, 170)
        Me.rdoProductType5.Name = "rdoProductType5"
        Me.rdoProductType5.Size = New System.Drawing.Size(52, 21)
        Me.rdoProductType5.TabIndex = 17
        Me.rdoProductType5.Text = "대여"
        Me.rdoProductType5.UseVisualStyleBackColor = True
        '
        'RcCommentLabel5
        '
        Me.RcCommentLabel5.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel5.fnSetText = "자동 알림, 최근 판매 대상 상품으로 표시합니다."
        Me.RcCommentLabel5.Location = New System.Drawing.Point(256, 584)
        Me.RcCommentLabel5.Name = "RcCommentLabel5"
        Me.RcCommentLabel5.Size = New System.Drawing.Size(320, 24)
        Me.RcCommentLabel5.TabIndex = 50
        '
        'chkManageTF
        '
        Me.chkManageTF.BackColor = System.Drawing.Color.Transparent
        Me.chkManageTF.Checked = True
        Me.chkManageTF.EventEnabled = True
        Me.chkManageTF.fnGetText = "관리 대상 상품"
        Me.chkManageTF.Location = New System.Drawing.Point(120, 584)
        Me.chkManageTF.Name = "chkManageTF"
        Me.chkManageTF.Size = New System.Drawing.Size(128, 24)
        Me.chkManageTF.TabIndex = 49
        '
        'chkLimitMinuteTF
        '
        Me.chkLimitMinuteTF.BackColor = System.Drawing.Color.Transparent
        Me.chkLimitMinuteTF.Checked = False
        Me.chkLimitMinuteTF.EventEnabled = True
        Me.chkLimitMinuteTF.fnGetText = "분단위 차감"
        Me.chkLimitMinuteTF.Location = New System.Drawing.Point(240, 312)
        Me.chkLimitMinuteTF.Name = "chkLimitMinuteTF"
        Me.chkLimitMinuteTF.Size = New System.Drawing.Size(128, 24)
        Me.chkLimitMinuteTF.TabIndex = 30
        '
        'chkFavorTF
        '
        Me.chkFavorTF.BackColor = System.Drawing.Color.Transparent
        Me.chkFavorTF.Checked = False
        Me.chkFavorTF.EventEnabled = True
        Me.chkFavorTF.fnGetText = "인기 상품"
        Me.chkFavorTF.Location = New System.Drawing.Point(448, 72)
        Me.chkFavorTF.Name = "chkFavorTF"
        Me.chkFavorTF.Size = New System.Drawing.Size(96, 24)
        Me.chkFavorTF.TabIndex = 5
        '
        'txtProductDescUrl
        '
        Me.txtProductDescUrl.BackColor = System.Drawing.Color.White
        Me.txtProductDescUrl.ForeColor = System.Drawing.Color.Black
        Me.txtProductDescUrl.Location = New System.Drawing.Point(120, 488)
        Me.txtProductDescUrl.MaxLength = 100
        Me.txtProductDescUrl.Name = "txtProductDescUrl"
        Me.txtProductDescUrl.SetBackColor = System.Drawing.Color.White
        Me.txtProductDescUrl.SetBackColorChange = True
        Me.txtProductDescUrl.SetEnterToTabTF = False
        Me.txtProductDescUrl.SetForeColor = System.Drawing.Color.Black
        Me.txtProductDescUrl.SetInputAutoComma = False
        Me.txtProductDescUrl.SetInputDecimalPoint = False
        Me.txtProductDescUrl.SetInputMinus = False
        Me.txtProductDescUrl.SetInputNumber = False
        Me.txtProductDescUrl.SetInputPlus = False
        Me.txtProductDescUrl.Size = New System.Drawing.Size(320, 25)
        Me.txtProductDescUrl.TabIndex = 45
        Me.txtProductDescUrl.TextDefault = ""
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label5.ForeColor = System.Drawing.Color.DimGray
        Me.Label5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.Location = New System.Drawing.Point(8, 488)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(104, 24)
        Me.Label5.TabIndex = 44
        Me.Label5.Text = "상품 링크"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnProductDescUrl
        '
        Me.btnProductDescUrl.BackColor = System.Drawing.Color.White
        Me.btnProductDescUrl.ForeColor = System.Drawing.Color.Black
        Me.btnProductDescUrl.Location = New System.Drawing.Point(448, 488)
        Me.btnProductDescUrl.Name = "btnProductDescUrl"
        Me.btnProductDescUrl.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Flat
        Me.btnProductDescUrl.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnProductDescUrl.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnProductDescUrl.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnProductDescUrl.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnProductDescUrl.SetFocusMark = True
        Me.btnProductDescUrl.SetImageXGap = 0
        Me.btnProductDescUrl.SetImageYGap = 0
        Me.btnProductDescUrl.SetLeftRounding = True
        Me.btnProductDescUrl.SetOnOff = True
        Me.btnProductDescUrl.SetRightRounding = True
        Me.btnProductDescUrl.SetSubTextMode = False
        Me.btnProductDescUrl.SetXGap = 0
        Me.btnProductDescUrl.SetYGap = 0
        Me.btnProductDescUrl.Size = New System.Drawing.Size(128, 24)
        Me.btnProductDescUrl.TabIndex = 55
        Me.btnProductDescUrl.Text = "링크 확인"
        Me.btnProductDescUrl.UseVisualStyleBackColor = False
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
        Me.chkTaxFreeTF.Location = New System.Drawing.Point(448, 136)
        Me.chkTaxFreeTF.Name = "chkTaxFreeTF"
        Me.chkTaxFreeTF.Selected = 0
        Me.chkTaxFreeTF.Size = New System.Drawing.Size(128, 24)
        Me.chkTaxFreeTF.TabIndex = 57
        '
        'lblTaxFreeTF
        '
        Me.lblTaxFreeTF.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblTaxFreeTF.ForeColor = System.Drawing.Color.DimGray
        Me.lblTaxFreeTF.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblTaxFreeTF.Location = New System.Drawing.Point(344, 136)
        Me.lblTaxFreeTF.Name = "lblTaxFreeTF"
        Me.lblTaxFreeTF.Size = New System.Drawing.Size(96, 24)
        Me.lblTaxFreeTF.TabIndex = 56
        Me.lblTaxFreeTF.Text = "과세 구분"
        Me.lblTaxFreeTF.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label3.ForeColor = System.Drawing.Color.DimGray
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(8, 344)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(104, 24)
        Me.Label3.TabIndex = 58
        Me.Label3.Text = "출입 횟수"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'nudAttendPerWeek
        '
        Me.nudAttendPerWeek.Enabled = False
        Me.nudAttendPerWeek.Location = New System.Drawing.Point(448, 344)
        Me.nudAttendPerWeek.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.nudAttendPerWeek.Name = "nudAttendPerWeek"
        Me.nudAttendPerWeek.Size = New System.Drawing.Size(128, 25)
        Me.nudAttendPerWeek.TabIndex = 59
        Me.nudAttendPerWeek.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'chkAttendPerWeek
        '
        Me.chkAttendPerWeek.BackColor = System.Drawing.Color.Transparent
        Me.chkAttendPerWeek.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.chkAttendPerWeek.Checked = True
        Me.chkAttendPerWeek.fn3rdStatus = False
        Me.chkAttendPerWeek.fnChecked = True
        Me.chkAttendPerWeek.fnSelected = 0
        Me.chkAttendPerWeek.fnSet3rdText = "Center"
        Me.chkAttendPerWeek.fnSet3rdValue = "1"
        Me.chkAttendPerWeek.fnSetOffText = "횟수 제한"
        Me.chkAttendPerWeek.fnSetOffValue = "2"
        Me.chkAttendPerWeek.fnSetOnText = "제한 없음"
        Me.chkAttendPerWeek.fnSetOnValue = "0"
        Me.chkAttendPerWeek.Location = New System.Drawing.Point(120, 344)
        Me.chkAttendPerWeek.Name = "chkAttendPerWeek"
        Me.chkAttendPerWeek.Selected = 0
        Me.chkAttendPerWeek.Size = New System.Drawing.Size(168, 24)
        Me.chkAttendPerWeek.TabIndex = 61
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label21.ForeColor = System.Drawing.Color.DimGray
        Me.Label21.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label21.Location = New System.Drawing.Point(344, 344)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(96, 24)
        Me.Label21.TabIndex = 62
        Me.Label21.Text = "주 당 횟수"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnAttendWeekDay
        '
        Me.btnAttendWeekDay.BackColor = System.Drawing.Color.White
        Me.btnAttendWeekDay.ForeColor = System.Drawing.Color.Black
        Me.btnAttendWeekDay.Location = New System.Drawing.Point(448, 376)
        Me.btnAttendWeekDay.Name = "btnAttendWeekDay"
        Me.btnAttendWeekDay.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Flat
        Me.btnAttendWeekDay.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnAttendWeekDay.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnAttendWeekDay.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnAttendWeekDay.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnAttendWeekDay.SetFocusMark = True
        Me.btnAttendWeekDay.SetImageXGap = 0
        Me.btnAttendWeekDay.SetImageYGap = 0
        Me.btnAttendWeekDay.SetLeftRounding = True
        Me.btnAttendWeekDay.SetOnOff = True
        Me.btnAttendWeekDay.SetRightRounding = True
        Me.btnAttendWeekDay.SetSubTextMode = False
        Me.btnAttendWeekDay.SetXGap = 0
        Me.btnAttendWeekDay.SetYGap = 0
        Me.btnAttendWeekDay.Size = New System.Drawing.Size(128, 24)
        Me.btnAttendWeekDay.TabIndex = 63
        Me.btnAttendWeekDay.Text = "요일 설정"
        Me.btnAttendWeekDay.UseVisualStyleBackColor = False
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label23.ForeColor = System.Drawing.Color.DimGray
        Me.Label23.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label23.Location = New System.Drawing.Point(8, 376)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(104, 24)
        Me.Label23.TabIndex = 64
        Me.Label23.Text = "출입 요일"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkAttendWeekDayTF
        '
        Me.chkAttendWeekDayTF.BackColor = System.Drawing.Color.Transparent
        Me.chkAttendWeekDayTF.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.chkAttendWeekDayTF.Checked = True
        Me.chkAttendWeekDayTF.fn3rdStatus = False
        Me.chkAttendWeekDayTF.fnChecked = True
        Me.chkAttendWeekDayTF.fnSelected = 0
        Me.chkAttendWeekDayTF.fnSet3rdText = "Center"
        Me.chkAttendWeekDayTF.fnSet3rdValue = "1"
        Me.chkAttendWeekDayTF.fnSetOffText = "요일 제한"
        Me.chkAttendWeekDayTF.fnSetOffValue = "2"
        Me.chkAttendWeekDayTF.fnSetOnText = "제한 없음"
        Me.chkAttendWeekDayTF.fnSetOnValue = "0"
        Me.chkAttendWeekDayTF.Location = New System.Drawing.Point(120, 376)
        Me.chkAttendWeekDayTF.Name = "chkAttendWeekDayTF"
        Me.chkAttendWeekDayTF.Selected = 0
        Me.chkAttendWeekDayTF.Size = New System.Drawing.Size(168, 24)
        Me.chkAttendWeekDayTF.TabIndex = 65
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label24.ForeColor = System.Drawing.Color.DimGray
        Me.Label24.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label24.Location = New System.Drawing.Point(344, 376)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(96, 24)
        Me.Label24.TabIndex = 66
        Me.Label24.Text = "요일 설정"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmProductAdd
        '
        Me.ClientSize = New System.Drawing.Size(600, 736)
        Me.Name = "frmProductAdd"
        Me.Text = "상품 등록"
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        CType(Me.nudLimitMonth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudLimitCount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudLimitDay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudLimitTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudAttendPerWeek, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents chkUseTF As RiverControl.rcCheckBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents txtProductDesc As RiverControl.RiverTextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtProductName As RiverControl.RiverTextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtProductPrice As RiverControl.RiverTextBox
    Friend WithEvents lblProductPrice As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents RcDottedLine1 As RiverControl.rcDottedLine
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents nudLimitMonth As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents nudLimitCount As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents nudLimitDay As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents txtProdctTypeDesc As System.Windows.Forms.Label
    Friend WithEvents rdoProductType3 As System.Windows.Forms.RadioButton
    Friend WithEvents rdoProductType2 As System.Windows.Forms.RadioButton
    Friend WithEvents rdoProductType1 As System.Windows.Forms.RadioButton
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents nudLimitTime As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents rdoProductType4 As System.Windows.Forms.RadioButton
    Friend WithEvents txtBarCode As RiverControl.RiverTextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cboProductGroup As RiverControl.RiverCombo
    Friend WithEvents rsPointDiv As RiverControl.rcSwitch
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents txtMemberPoint As RiverControl.RiverTextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents RcCommentLabel1 As RiverControl.rcCommentLabel
    Friend WithEvents RcCommentLabel2 As RiverControl.rcCommentLabel
    Friend WithEvents chkStockTF As RiverControl.rcCheckBox
    Friend WithEvents txtProductPriceIn As RiverControl.RiverTextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents RcCommentLabel4 As RiverControl.rcCommentLabel
    Friend WithEvents RcCommentLabel3 As RiverControl.rcCommentLabel
    Friend WithEvents chkOutReserveTF As RiverControl.rcCheckBox
    Friend WithEvents rdoProductType5 As RadioButton
    Friend WithEvents RcCommentLabel5 As RiverControl.rcCommentLabel
    Friend WithEvents chkManageTF As RiverControl.rcCheckBox
    Friend WithEvents chkLimitMinuteTF As RiverControl.rcCheckBox
    Friend WithEvents chkFavorTF As RiverControl.rcCheckBox
    Friend WithEvents txtProductDescUrl As RiverControl.RiverTextBox
    Friend WithEvents Label5 As Label
    Friend WithEvents btnProductDescUrl As RiverControl.RiverButton
    Friend WithEvents chkTaxFreeTF As RiverControl.rcSwitch
    Friend WithEvents lblTaxFreeTF As Label
    Friend WithEvents Label21 As Label
    Friend WithEvents chkAttendPerWeek As RiverControl.rcSwitch
    Friend WithEvents nudAttendPerWeek As NumericUpDown
    Friend WithEvents Label3 As Label
    Friend WithEvents btnAttendWeekDay As RiverControl.RiverButton
    Friend WithEvents Label24 As Label
    Friend WithEvents chkAttendWeekDayTF As RiverControl.rcSwitch
    Friend WithEvents Label23 As Label
End Class
