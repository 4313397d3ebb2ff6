Imports RiverControl

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMemberPaymentModify2
    Inherits frm00ShowDialog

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMemberPaymentModify2))
        Me.cboProductOption = New RiverControl.RiverCombo()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.chkCashReceiptTF = New RiverControl.rcCheckBox()
        Me.chkCashCreditTF = New RiverControl.rcCheckBox()
        Me.dtpSellDate = New System.Windows.Forms.DateTimePicker()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.cboBank = New RiverControl.RiverCombo()
        Me.cboPaymentUserName = New RiverControl.RiverCombo()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.lblUnPayPrice = New System.Windows.Forms.Label()
        Me.lblSalePrice = New System.Windows.Forms.Label()
        Me.lblPayPrice = New System.Windows.Forms.Label()
        Me.txtUnPayPrice = New RiverControl.RiverTextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txtSalePrice = New RiverControl.RiverTextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtProductName = New System.Windows.Forms.Label()
        Me.dtpPayDate = New System.Windows.Forms.DateTimePicker()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtPayPrice = New RiverControl.RiverTextBox()
        Me.txtEtcMemo = New RiverControl.RiverTextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtPayCount = New RiverControl.RiverTextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cboPayMethod = New RiverControl.RiverCombo()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblFormTitle = New System.Windows.Forms.Label()
        Me.nudRemainTime = New System.Windows.Forms.NumericUpDown()
        Me.lblRemainTime = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.nudRemainCount = New System.Windows.Forms.NumericUpDown()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.dtpLimitDate = New System.Windows.Forms.DateTimePicker()
        Me.lblLimitDate = New System.Windows.Forms.Label()
        Me.txtProductType = New System.Windows.Forms.Label()
        Me.dtpSellTime = New System.Windows.Forms.DateTimePicker()
        Me.dtpPayTime = New System.Windows.Forms.DateTimePicker()
        Me.rsModal = New RiverControl.rcSwitch()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.chkTaxReceiptTF = New RiverControl.rcCheckBox()
        Me.RcDottedLine2 = New RiverControl.rcDottedLine()
        Me.txtModalMsg = New RiverControl.rcCommentLabel()
        Me.cboCreditInstall = New RiverControl.RiverCombo()
        Me.pnlMembershipInfo = New RiverControl.RiverPanel()
        Me.btnAttendAdd = New RiverControl.RiverButton()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.dtpStartDate = New System.Windows.Forms.DateTimePicker()
        Me.btnPaymentDelayAddRemove = New RiverControl.RiverButton()
        Me.btnPaymentDelayModify = New RiverControl.RiverButton()
        Me.btnCouponUseRemove = New RiverControl.RiverButton()
        Me.btnCouponUseModify = New RiverControl.RiverButton()
        Me.btnPaymentDelayAdd = New RiverControl.RiverButton()
        Me.btnCouponUseAdd = New RiverControl.RiverButton()
        Me.lvMemberDelay = New RiverControl.RiverLsitView()
        Me.ColumnHeader23 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader29 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader30 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader6 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.lvAttendCoupon = New RiverControl.RiverLsitView()
        Me.ColumnHeader34 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader33 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Label8 = New System.Windows.Forms.Label()
        Me.btneReceiptView = New RiverControl.RiverButton()
        Me.btnPrintForm = New RiverControl.RiverButton()
        Me.txtInPrice = New RiverControl.RiverTextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.txtPgName = New System.Windows.Forms.Label()
        Me.cboShopKey = New RiverControl.RiverCombo()
        Me.lblShopKey = New System.Windows.Forms.Label()
        Me.lblPayPoint = New System.Windows.Forms.Label()
        Me.txtPayPoint = New RiverControl.RiverTextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.txtTaxFreeTF = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudRemainTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudRemainCount, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlMembershipInfo.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(904, 648)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(792, 648)
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.Panel1)
        Me.pnlMain.Controls.Add(Me.lblPayPoint)
        Me.pnlMain.Controls.Add(Me.txtPayPoint)
        Me.pnlMain.Controls.Add(Me.Label25)
        Me.pnlMain.Controls.Add(Me.cboShopKey)
        Me.pnlMain.Controls.Add(Me.lblShopKey)
        Me.pnlMain.Controls.Add(Me.txtPgName)
        Me.pnlMain.Controls.Add(Me.Label24)
        Me.pnlMain.Controls.Add(Me.txtInPrice)
        Me.pnlMain.Controls.Add(Me.Label23)
        Me.pnlMain.Controls.Add(Me.cboCreditInstall)
        Me.pnlMain.Controls.Add(Me.RcDottedLine2)
        Me.pnlMain.Controls.Add(Me.chkTaxReceiptTF)
        Me.pnlMain.Controls.Add(Me.Label21)
        Me.pnlMain.Controls.Add(Me.Label19)
        Me.pnlMain.Controls.Add(Me.dtpPayTime)
        Me.pnlMain.Controls.Add(Me.dtpSellTime)
        Me.pnlMain.Controls.Add(Me.cboProductOption)
        Me.pnlMain.Controls.Add(Me.Label17)
        Me.pnlMain.Controls.Add(Me.chkCashReceiptTF)
        Me.pnlMain.Controls.Add(Me.chkCashCreditTF)
        Me.pnlMain.Controls.Add(Me.dtpSellDate)
        Me.pnlMain.Controls.Add(Me.Label18)
        Me.pnlMain.Controls.Add(Me.cboBank)
        Me.pnlMain.Controls.Add(Me.cboPaymentUserName)
        Me.pnlMain.Controls.Add(Me.Label16)
        Me.pnlMain.Controls.Add(Me.lblUnPayPrice)
        Me.pnlMain.Controls.Add(Me.lblSalePrice)
        Me.pnlMain.Controls.Add(Me.lblPayPrice)
        Me.pnlMain.Controls.Add(Me.txtUnPayPrice)
        Me.pnlMain.Controls.Add(Me.Label15)
        Me.pnlMain.Controls.Add(Me.txtSalePrice)
        Me.pnlMain.Controls.Add(Me.Label13)
        Me.pnlMain.Controls.Add(Me.dtpPayDate)
        Me.pnlMain.Controls.Add(Me.Label6)
        Me.pnlMain.Controls.Add(Me.Label5)
        Me.pnlMain.Controls.Add(Me.txtPayPrice)
        Me.pnlMain.Controls.Add(Me.txtEtcMemo)
        Me.pnlMain.Controls.Add(Me.Label2)
        Me.pnlMain.Controls.Add(Me.Label4)
        Me.pnlMain.Controls.Add(Me.txtPayCount)
        Me.pnlMain.Controls.Add(Me.Label3)
        Me.pnlMain.Controls.Add(Me.cboPayMethod)
        Me.pnlMain.Controls.Add(Me.Label1)
        Me.pnlMain.Controls.Add(Me.lblFormTitle)
        Me.pnlMain.Size = New System.Drawing.Size(528, 632)
        '
        'cboProductOption
        '
        Me.cboProductOption.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboProductOption.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboProductOption.fnSetDefaultTextColor = True
        Me.cboProductOption.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboProductOption.ItemHeight = 19
        Me.cboProductOption.Location = New System.Drawing.Point(120, 72)
        Me.cboProductOption.Name = "cboProductOption"
        Me.cboProductOption.Size = New System.Drawing.Size(128, 25)
        Me.cboProductOption.TabIndex = 5
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label17.ForeColor = System.Drawing.Color.DimGray
        Me.Label17.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label17.Location = New System.Drawing.Point(8, 72)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(104, 24)
        Me.Label17.TabIndex = 4
        Me.Label17.Text = "옵션"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkCashReceiptTF
        '
        Me.chkCashReceiptTF.BackColor = System.Drawing.Color.Transparent
        Me.chkCashReceiptTF.Checked = False
        Me.chkCashReceiptTF.EventEnabled = True
        Me.chkCashReceiptTF.fnGetText = "현금영수증"
        Me.chkCashReceiptTF.Location = New System.Drawing.Point(120, 600)
        Me.chkCashReceiptTF.Name = "chkCashReceiptTF"
        Me.chkCashReceiptTF.Size = New System.Drawing.Size(120, 23)
        Me.chkCashReceiptTF.TabIndex = 35
        '
        'chkCashCreditTF
        '
        Me.chkCashCreditTF.BackColor = System.Drawing.Color.Transparent
        Me.chkCashCreditTF.Checked = False
        Me.chkCashCreditTF.EventEnabled = True
        Me.chkCashCreditTF.fnGetText = "청구서 거래"
        Me.chkCashCreditTF.Location = New System.Drawing.Point(120, 568)
        Me.chkCashCreditTF.Name = "chkCashCreditTF"
        Me.chkCashCreditTF.Size = New System.Drawing.Size(120, 23)
        Me.chkCashCreditTF.TabIndex = 33
        '
        'dtpSellDate
        '
        Me.dtpSellDate.CustomFormat = "yyyy-MM-dd"
        Me.dtpSellDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpSellDate.Location = New System.Drawing.Point(120, 328)
        Me.dtpSellDate.Name = "dtpSellDate"
        Me.dtpSellDate.Size = New System.Drawing.Size(128, 25)
        Me.dtpSellDate.TabIndex = 19
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label18.ForeColor = System.Drawing.Color.DimGray
        Me.Label18.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label18.Location = New System.Drawing.Point(8, 328)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(104, 24)
        Me.Label18.TabIndex = 18
        Me.Label18.Text = "판매 일자"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboBank
        '
        Me.cboBank.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboBank.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboBank.Enabled = False
        Me.cboBank.fnSetDefaultTextColor = True
        Me.cboBank.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboBank.ItemHeight = 19
        Me.cboBank.Location = New System.Drawing.Point(256, 296)
        Me.cboBank.Name = "cboBank"
        Me.cboBank.Size = New System.Drawing.Size(128, 25)
        Me.cboBank.TabIndex = 23
        '
        'cboPaymentUserName
        '
        Me.cboPaymentUserName.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboPaymentUserName.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPaymentUserName.fnSetDefaultTextColor = True
        Me.cboPaymentUserName.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboPaymentUserName.ItemHeight = 19
        Me.cboPaymentUserName.Location = New System.Drawing.Point(120, 392)
        Me.cboPaymentUserName.Name = "cboPaymentUserName"
        Me.cboPaymentUserName.Size = New System.Drawing.Size(128, 25)
        Me.cboPaymentUserName.TabIndex = 28
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label16.ForeColor = System.Drawing.Color.DimGray
        Me.Label16.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label16.Location = New System.Drawing.Point(8, 392)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(104, 24)
        Me.Label16.TabIndex = 27
        Me.Label16.Text = "수납자"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblUnPayPrice
        '
        Me.lblUnPayPrice.BackColor = System.Drawing.Color.Transparent
        Me.lblUnPayPrice.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.lblUnPayPrice.ForeColor = System.Drawing.Color.DodgerBlue
        Me.lblUnPayPrice.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblUnPayPrice.Location = New System.Drawing.Point(256, 168)
        Me.lblUnPayPrice.Name = "lblUnPayPrice"
        Me.lblUnPayPrice.Size = New System.Drawing.Size(128, 24)
        Me.lblUnPayPrice.TabIndex = 13
        Me.lblUnPayPrice.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSalePrice
        '
        Me.lblSalePrice.BackColor = System.Drawing.Color.Transparent
        Me.lblSalePrice.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.lblSalePrice.ForeColor = System.Drawing.Color.MediumSeaGreen
        Me.lblSalePrice.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSalePrice.Location = New System.Drawing.Point(256, 136)
        Me.lblSalePrice.Name = "lblSalePrice"
        Me.lblSalePrice.Size = New System.Drawing.Size(128, 24)
        Me.lblSalePrice.TabIndex = 10
        Me.lblSalePrice.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPayPrice
        '
        Me.lblPayPrice.BackColor = System.Drawing.Color.Transparent
        Me.lblPayPrice.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.lblPayPrice.ForeColor = System.Drawing.Color.OrangeRed
        Me.lblPayPrice.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPayPrice.Location = New System.Drawing.Point(256, 232)
        Me.lblPayPrice.Name = "lblPayPrice"
        Me.lblPayPrice.Size = New System.Drawing.Size(128, 24)
        Me.lblPayPrice.TabIndex = 16
        Me.lblPayPrice.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtUnPayPrice
        '
        Me.txtUnPayPrice.BackColor = System.Drawing.Color.AliceBlue
        Me.txtUnPayPrice.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtUnPayPrice.ForeColor = System.Drawing.Color.DodgerBlue
        Me.txtUnPayPrice.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtUnPayPrice.Location = New System.Drawing.Point(120, 168)
        Me.txtUnPayPrice.MaxLength = 10
        Me.txtUnPayPrice.Name = "txtUnPayPrice"
        Me.txtUnPayPrice.SetBackColor = System.Drawing.Color.AliceBlue
        Me.txtUnPayPrice.SetBackColorChange = False
        Me.txtUnPayPrice.SetEnterToTabTF = False
        Me.txtUnPayPrice.SetForeColor = System.Drawing.Color.DodgerBlue
        Me.txtUnPayPrice.SetInputAutoComma = True
        Me.txtUnPayPrice.SetInputDecimalPoint = False
        Me.txtUnPayPrice.SetInputMinus = True
        Me.txtUnPayPrice.SetInputNumber = True
        Me.txtUnPayPrice.SetInputPlus = False
        Me.txtUnPayPrice.Size = New System.Drawing.Size(128, 25)
        Me.txtUnPayPrice.TabIndex = 12
        Me.txtUnPayPrice.Text = "0"
        Me.txtUnPayPrice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtUnPayPrice.TextDefault = ""
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label15.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.Label15.ForeColor = System.Drawing.Color.DimGray
        Me.Label15.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label15.Location = New System.Drawing.Point(8, 168)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(104, 24)
        Me.Label15.TabIndex = 11
        Me.Label15.Text = "미납 금액"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtSalePrice
        '
        Me.txtSalePrice.BackColor = System.Drawing.Color.Honeydew
        Me.txtSalePrice.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtSalePrice.ForeColor = System.Drawing.Color.MediumSeaGreen
        Me.txtSalePrice.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSalePrice.Location = New System.Drawing.Point(120, 136)
        Me.txtSalePrice.MaxLength = 10
        Me.txtSalePrice.Name = "txtSalePrice"
        Me.txtSalePrice.SetBackColor = System.Drawing.Color.Honeydew
        Me.txtSalePrice.SetBackColorChange = False
        Me.txtSalePrice.SetEnterToTabTF = False
        Me.txtSalePrice.SetForeColor = System.Drawing.Color.MediumSeaGreen
        Me.txtSalePrice.SetInputAutoComma = True
        Me.txtSalePrice.SetInputDecimalPoint = False
        Me.txtSalePrice.SetInputMinus = True
        Me.txtSalePrice.SetInputNumber = True
        Me.txtSalePrice.SetInputPlus = False
        Me.txtSalePrice.Size = New System.Drawing.Size(128, 25)
        Me.txtSalePrice.TabIndex = 9
        Me.txtSalePrice.Text = "0"
        Me.txtSalePrice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSalePrice.TextDefault = ""
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label13.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.Label13.ForeColor = System.Drawing.Color.DimGray
        Me.Label13.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label13.Location = New System.Drawing.Point(8, 136)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(104, 24)
        Me.Label13.TabIndex = 8
        Me.Label13.Text = "할인 금액"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtProductName
        '
        Me.txtProductName.AutoSize = True
        Me.txtProductName.BackColor = System.Drawing.Color.Transparent
        Me.txtProductName.Dock = System.Windows.Forms.DockStyle.Left
        Me.txtProductName.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtProductName.ForeColor = System.Drawing.Color.Black
        Me.txtProductName.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtProductName.Location = New System.Drawing.Point(48, 0)
        Me.txtProductName.Margin = New System.Windows.Forms.Padding(0)
        Me.txtProductName.Name = "txtProductName"
        Me.txtProductName.Padding = New System.Windows.Forms.Padding(0, 0, 4, 0)
        Me.txtProductName.Size = New System.Drawing.Size(61, 17)
        Me.txtProductName.TabIndex = 3
        Me.txtProductName.Text = "[상품명]"
        Me.txtProductName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'dtpPayDate
        '
        Me.dtpPayDate.CustomFormat = "yyyy-MM-dd"
        Me.dtpPayDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpPayDate.Location = New System.Drawing.Point(120, 360)
        Me.dtpPayDate.Name = "dtpPayDate"
        Me.dtpPayDate.Size = New System.Drawing.Size(128, 25)
        Me.dtpPayDate.TabIndex = 25
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label6.ForeColor = System.Drawing.Color.DimGray
        Me.Label6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label6.Location = New System.Drawing.Point(8, 360)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(104, 24)
        Me.Label6.TabIndex = 24
        Me.Label6.Text = "납부 일자"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label5.ForeColor = System.Drawing.Color.DimGray
        Me.Label5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.Location = New System.Drawing.Point(8, 40)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(104, 24)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "상품"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPayPrice
        '
        Me.txtPayPrice.BackColor = System.Drawing.Color.LavenderBlush
        Me.txtPayPrice.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtPayPrice.ForeColor = System.Drawing.Color.OrangeRed
        Me.txtPayPrice.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtPayPrice.Location = New System.Drawing.Point(120, 232)
        Me.txtPayPrice.MaxLength = 10
        Me.txtPayPrice.Name = "txtPayPrice"
        Me.txtPayPrice.SetBackColor = System.Drawing.Color.LavenderBlush
        Me.txtPayPrice.SetBackColorChange = False
        Me.txtPayPrice.SetEnterToTabTF = False
        Me.txtPayPrice.SetForeColor = System.Drawing.Color.OrangeRed
        Me.txtPayPrice.SetInputAutoComma = True
        Me.txtPayPrice.SetInputDecimalPoint = False
        Me.txtPayPrice.SetInputMinus = True
        Me.txtPayPrice.SetInputNumber = True
        Me.txtPayPrice.SetInputPlus = False
        Me.txtPayPrice.Size = New System.Drawing.Size(128, 25)
        Me.txtPayPrice.TabIndex = 15
        Me.txtPayPrice.Text = "0"
        Me.txtPayPrice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtPayPrice.TextDefault = ""
        '
        'txtEtcMemo
        '
        Me.txtEtcMemo.AcceptsReturn = True
        Me.txtEtcMemo.BackColor = System.Drawing.Color.White
        Me.txtEtcMemo.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtEtcMemo.ForeColor = System.Drawing.Color.Black
        Me.txtEtcMemo.Location = New System.Drawing.Point(120, 424)
        Me.txtEtcMemo.MaxLength = 500
        Me.txtEtcMemo.Multiline = True
        Me.txtEtcMemo.Name = "txtEtcMemo"
        Me.txtEtcMemo.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtEtcMemo.SetBackColor = System.Drawing.Color.White
        Me.txtEtcMemo.SetBackColorChange = True
        Me.txtEtcMemo.SetEnterToTabTF = False
        Me.txtEtcMemo.SetForeColor = System.Drawing.Color.Black
        Me.txtEtcMemo.SetInputAutoComma = False
        Me.txtEtcMemo.SetInputDecimalPoint = False
        Me.txtEtcMemo.SetInputMinus = False
        Me.txtEtcMemo.SetInputNumber = False
        Me.txtEtcMemo.SetInputPlus = False
        Me.txtEtcMemo.Size = New System.Drawing.Size(400, 88)
        Me.txtEtcMemo.TabIndex = 30
        Me.txtEtcMemo.TextDefault = ""
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.ForeColor = System.Drawing.Color.DimGray
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Location = New System.Drawing.Point(8, 424)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(104, 24)
        Me.Label2.TabIndex = 29
        Me.Label2.Text = "납부 메모"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label4.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.Label4.ForeColor = System.Drawing.Color.DimGray
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.Location = New System.Drawing.Point(8, 232)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(104, 24)
        Me.Label4.TabIndex = 14
        Me.Label4.Text = "결제 금액"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPayCount
        '
        Me.txtPayCount.BackColor = System.Drawing.Color.White
        Me.txtPayCount.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtPayCount.ForeColor = System.Drawing.Color.Black
        Me.txtPayCount.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtPayCount.Location = New System.Drawing.Point(120, 104)
        Me.txtPayCount.MaxLength = 10
        Me.txtPayCount.Name = "txtPayCount"
        Me.txtPayCount.SetBackColor = System.Drawing.Color.White
        Me.txtPayCount.SetBackColorChange = True
        Me.txtPayCount.SetEnterToTabTF = False
        Me.txtPayCount.SetForeColor = System.Drawing.Color.Black
        Me.txtPayCount.SetInputAutoComma = True
        Me.txtPayCount.SetInputDecimalPoint = False
        Me.txtPayCount.SetInputMinus = False
        Me.txtPayCount.SetInputNumber = True
        Me.txtPayCount.SetInputPlus = False
        Me.txtPayCount.Size = New System.Drawing.Size(128, 25)
        Me.txtPayCount.TabIndex = 7
        Me.txtPayCount.Text = "0"
        Me.txtPayCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtPayCount.TextDefault = ""
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label3.ForeColor = System.Drawing.Color.DimGray
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(8, 104)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(104, 24)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "수량"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboPayMethod
        '
        Me.cboPayMethod.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboPayMethod.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPayMethod.fnSetDefaultTextColor = True
        Me.cboPayMethod.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboPayMethod.ItemHeight = 19
        Me.cboPayMethod.Location = New System.Drawing.Point(120, 296)
        Me.cboPayMethod.Name = "cboPayMethod"
        Me.cboPayMethod.Size = New System.Drawing.Size(128, 25)
        Me.cboPayMethod.TabIndex = 22
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(8, 296)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 24)
        Me.Label1.TabIndex = 21
        Me.Label1.Text = "납부 방법"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblFormTitle
        '
        Me.lblFormTitle.BackColor = System.Drawing.Color.Transparent
        Me.lblFormTitle.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.lblFormTitle.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblFormTitle.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFormTitle.Location = New System.Drawing.Point(8, 9)
        Me.lblFormTitle.Name = "lblFormTitle"
        Me.lblFormTitle.Size = New System.Drawing.Size(376, 23)
        Me.lblFormTitle.TabIndex = 0
        Me.lblFormTitle.Text = "판매 내역 수정"
        Me.lblFormTitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'nudRemainTime
        '
        Me.nudRemainTime.Enabled = False
        Me.nudRemainTime.Location = New System.Drawing.Point(120, 103)
        Me.nudRemainTime.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.nudRemainTime.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.nudRemainTime.Name = "nudRemainTime"
        Me.nudRemainTime.Size = New System.Drawing.Size(128, 25)
        Me.nudRemainTime.TabIndex = 46
        Me.nudRemainTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nudRemainTime.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'lblRemainTime
        '
        Me.lblRemainTime.BackColor = System.Drawing.Color.Transparent
        Me.lblRemainTime.ForeColor = System.Drawing.Color.DimGray
        Me.lblRemainTime.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRemainTime.Location = New System.Drawing.Point(256, 103)
        Me.lblRemainTime.Name = "lblRemainTime"
        Me.lblRemainTime.Size = New System.Drawing.Size(104, 24)
        Me.lblRemainTime.TabIndex = 47
        Me.lblRemainTime.Text = "시간"
        Me.lblRemainTime.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label12.ForeColor = System.Drawing.Color.DimGray
        Me.Label12.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label12.Location = New System.Drawing.Point(8, 103)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(104, 24)
        Me.Label12.TabIndex = 45
        Me.Label12.Text = "남은 시간"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'nudRemainCount
        '
        Me.nudRemainCount.Enabled = False
        Me.nudRemainCount.Location = New System.Drawing.Point(120, 71)
        Me.nudRemainCount.Maximum = New Decimal(New Integer() {2500, 0, 0, 0})
        Me.nudRemainCount.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.nudRemainCount.Name = "nudRemainCount"
        Me.nudRemainCount.Size = New System.Drawing.Size(128, 25)
        Me.nudRemainCount.TabIndex = 43
        Me.nudRemainCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nudRemainCount.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.ForeColor = System.Drawing.Color.DimGray
        Me.Label10.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label10.Location = New System.Drawing.Point(256, 71)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(104, 24)
        Me.Label10.TabIndex = 44
        Me.Label10.Text = "회"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label9.ForeColor = System.Drawing.Color.DimGray
        Me.Label9.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label9.Location = New System.Drawing.Point(8, 71)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(104, 24)
        Me.Label9.TabIndex = 42
        Me.Label9.Text = "남은 쿠폰"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'dtpLimitDate
        '
        Me.dtpLimitDate.CustomFormat = "yyyy-MM-dd"
        Me.dtpLimitDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpLimitDate.Location = New System.Drawing.Point(288, 40)
        Me.dtpLimitDate.Name = "dtpLimitDate"
        Me.dtpLimitDate.Size = New System.Drawing.Size(128, 25)
        Me.dtpLimitDate.TabIndex = 40
        '
        'lblLimitDate
        '
        Me.lblLimitDate.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblLimitDate.ForeColor = System.Drawing.Color.DimGray
        Me.lblLimitDate.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLimitDate.Location = New System.Drawing.Point(8, 40)
        Me.lblLimitDate.Name = "lblLimitDate"
        Me.lblLimitDate.Size = New System.Drawing.Size(104, 24)
        Me.lblLimitDate.TabIndex = 39
        Me.lblLimitDate.Text = "이용 기간"
        Me.lblLimitDate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtProductType
        '
        Me.txtProductType.AutoSize = True
        Me.txtProductType.BackColor = System.Drawing.Color.Transparent
        Me.txtProductType.Dock = System.Windows.Forms.DockStyle.Left
        Me.txtProductType.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtProductType.ForeColor = System.Drawing.Color.Black
        Me.txtProductType.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtProductType.Location = New System.Drawing.Point(0, 0)
        Me.txtProductType.Margin = New System.Windows.Forms.Padding(0)
        Me.txtProductType.Name = "txtProductType"
        Me.txtProductType.Padding = New System.Windows.Forms.Padding(0, 0, 4, 0)
        Me.txtProductType.Size = New System.Drawing.Size(48, 17)
        Me.txtProductType.TabIndex = 2
        Me.txtProductType.Text = "[구분]"
        Me.txtProductType.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'dtpSellTime
        '
        Me.dtpSellTime.CustomFormat = "HH:mm"
        Me.dtpSellTime.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpSellTime.Location = New System.Drawing.Point(256, 328)
        Me.dtpSellTime.Name = "dtpSellTime"
        Me.dtpSellTime.ShowUpDown = True
        Me.dtpSellTime.Size = New System.Drawing.Size(128, 25)
        Me.dtpSellTime.TabIndex = 20
        '
        'dtpPayTime
        '
        Me.dtpPayTime.CustomFormat = "HH:mm"
        Me.dtpPayTime.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpPayTime.Location = New System.Drawing.Point(256, 360)
        Me.dtpPayTime.Name = "dtpPayTime"
        Me.dtpPayTime.ShowUpDown = True
        Me.dtpPayTime.Size = New System.Drawing.Size(128, 25)
        Me.dtpPayTime.TabIndex = 26
        '
        'rsModal
        '
        Me.rsModal.BackColor = System.Drawing.Color.Transparent
        Me.rsModal.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.rsModal.Checked = True
        Me.rsModal.fn3rdStatus = False
        Me.rsModal.fnChecked = True
        Me.rsModal.fnSelected = 0
        Me.rsModal.fnSet3rdText = "Center"
        Me.rsModal.fnSet3rdValue = "1"
        Me.rsModal.fnSetOffText = "해제"
        Me.rsModal.fnSetOffValue = "2"
        Me.rsModal.fnSetOnText = "고정"
        Me.rsModal.fnSetOnValue = "0"
        Me.rsModal.Location = New System.Drawing.Point(8, 652)
        Me.rsModal.Name = "rsModal"
        Me.rsModal.Selected = 0
        Me.rsModal.Size = New System.Drawing.Size(80, 24)
        Me.rsModal.TabIndex = 3
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label19.ForeColor = System.Drawing.Color.DimGray
        Me.Label19.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label19.Location = New System.Drawing.Point(8, 599)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(104, 24)
        Me.Label19.TabIndex = 34
        Me.Label19.Text = "영수증"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label21.ForeColor = System.Drawing.Color.DimGray
        Me.Label21.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label21.Location = New System.Drawing.Point(8, 567)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(104, 24)
        Me.Label21.TabIndex = 32
        Me.Label21.Text = "청구서"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkTaxReceiptTF
        '
        Me.chkTaxReceiptTF.BackColor = System.Drawing.Color.Transparent
        Me.chkTaxReceiptTF.Checked = False
        Me.chkTaxReceiptTF.EventEnabled = True
        Me.chkTaxReceiptTF.fnGetText = "세금계산서"
        Me.chkTaxReceiptTF.Location = New System.Drawing.Point(256, 600)
        Me.chkTaxReceiptTF.Name = "chkTaxReceiptTF"
        Me.chkTaxReceiptTF.Size = New System.Drawing.Size(120, 23)
        Me.chkTaxReceiptTF.TabIndex = 36
        '
        'RcDottedLine2
        '
        Me.RcDottedLine2.BackColor = System.Drawing.Color.Transparent
        Me.RcDottedLine2.BackgroundImage = CType(resources.GetObject("RcDottedLine2.BackgroundImage"), System.Drawing.Image)
        Me.RcDottedLine2.Location = New System.Drawing.Point(8, 551)
        Me.RcDottedLine2.Name = "RcDottedLine2"
        Me.RcDottedLine2.Size = New System.Drawing.Size(512, 9)
        Me.RcDottedLine2.TabIndex = 38
        Me.RcDottedLine2.TabStop = False
        '
        'txtModalMsg
        '
        Me.txtModalMsg.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtModalMsg.BackColor = System.Drawing.Color.Transparent
        Me.txtModalMsg.fnSetText = "창 고정이 해제되었습니다."
        Me.txtModalMsg.Location = New System.Drawing.Point(8, 652)
        Me.txtModalMsg.Name = "txtModalMsg"
        Me.txtModalMsg.Size = New System.Drawing.Size(200, 24)
        Me.txtModalMsg.TabIndex = 4
        Me.txtModalMsg.Visible = False
        '
        'cboCreditInstall
        '
        Me.cboCreditInstall.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboCreditInstall.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCreditInstall.Enabled = False
        Me.cboCreditInstall.fnSetDefaultTextColor = True
        Me.cboCreditInstall.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboCreditInstall.ItemHeight = 19
        Me.cboCreditInstall.Location = New System.Drawing.Point(392, 296)
        Me.cboCreditInstall.Name = "cboCreditInstall"
        Me.cboCreditInstall.Size = New System.Drawing.Size(128, 25)
        Me.cboCreditInstall.TabIndex = 49
        '
        'pnlMembershipInfo
        '
        Me.pnlMembershipInfo.Controls.Add(Me.btnAttendAdd)
        Me.pnlMembershipInfo.Controls.Add(Me.Label7)
        Me.pnlMembershipInfo.Controls.Add(Me.dtpStartDate)
        Me.pnlMembershipInfo.Controls.Add(Me.btnPaymentDelayAddRemove)
        Me.pnlMembershipInfo.Controls.Add(Me.btnPaymentDelayModify)
        Me.pnlMembershipInfo.Controls.Add(Me.btnCouponUseRemove)
        Me.pnlMembershipInfo.Controls.Add(Me.btnCouponUseModify)
        Me.pnlMembershipInfo.Controls.Add(Me.btnPaymentDelayAdd)
        Me.pnlMembershipInfo.Controls.Add(Me.btnCouponUseAdd)
        Me.pnlMembershipInfo.Controls.Add(Me.lvMemberDelay)
        Me.pnlMembershipInfo.Controls.Add(Me.Label22)
        Me.pnlMembershipInfo.Controls.Add(Me.Label11)
        Me.pnlMembershipInfo.Controls.Add(Me.lvAttendCoupon)
        Me.pnlMembershipInfo.Controls.Add(Me.Label8)
        Me.pnlMembershipInfo.Controls.Add(Me.lblLimitDate)
        Me.pnlMembershipInfo.Controls.Add(Me.dtpLimitDate)
        Me.pnlMembershipInfo.Controls.Add(Me.Label9)
        Me.pnlMembershipInfo.Controls.Add(Me.Label10)
        Me.pnlMembershipInfo.Controls.Add(Me.nudRemainCount)
        Me.pnlMembershipInfo.Controls.Add(Me.Label12)
        Me.pnlMembershipInfo.Controls.Add(Me.lblRemainTime)
        Me.pnlMembershipInfo.Controls.Add(Me.nudRemainTime)
        Me.pnlMembershipInfo.fnSetDiameter = 0
        Me.pnlMembershipInfo.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.pnlMembershipInfo.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.pnlMembershipInfo.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.pnlMembershipInfo.Location = New System.Drawing.Point(544, 8)
        Me.pnlMembershipInfo.Name = "pnlMembershipInfo"
        Me.pnlMembershipInfo.Size = New System.Drawing.Size(464, 632)
        Me.pnlMembershipInfo.TabIndex = 5
        '
        'btnAttendAdd
        '
        Me.btnAttendAdd.BackColor = System.Drawing.Color.White
        Me.btnAttendAdd.Enabled = False
        Me.btnAttendAdd.ForeColor = System.Drawing.Color.Black
        Me.btnAttendAdd.Location = New System.Drawing.Point(120, 136)
        Me.btnAttendAdd.Name = "btnAttendAdd"
        Me.btnAttendAdd.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.iOS
        Me.btnAttendAdd.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnAttendAdd.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnAttendAdd.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnAttendAdd.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnAttendAdd.SetFocusMark = True
        Me.btnAttendAdd.SetImageXGap = 0
        Me.btnAttendAdd.SetImageYGap = 0
        Me.btnAttendAdd.SetLeftRounding = True
        Me.btnAttendAdd.SetOnOff = True
        Me.btnAttendAdd.SetRightRounding = True
        Me.btnAttendAdd.SetSubTextMode = False
        Me.btnAttendAdd.SetXGap = 0
        Me.btnAttendAdd.SetYGap = 0
        Me.btnAttendAdd.Size = New System.Drawing.Size(88, 24)
        Me.btnAttendAdd.TabIndex = 59
        Me.btnAttendAdd.Text = "출입 등록"
        Me.btnAttendAdd.UseVisualStyleBackColor = False
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.ForeColor = System.Drawing.Color.DimGray
        Me.Label7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label7.Location = New System.Drawing.Point(256, 40)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(24, 24)
        Me.Label7.TabIndex = 58
        Me.Label7.Text = "~"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'dtpStartDate
        '
        Me.dtpStartDate.CustomFormat = "yyyy-MM-dd"
        Me.dtpStartDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpStartDate.Location = New System.Drawing.Point(120, 40)
        Me.dtpStartDate.Name = "dtpStartDate"
        Me.dtpStartDate.Size = New System.Drawing.Size(128, 25)
        Me.dtpStartDate.TabIndex = 57
        '
        'btnPaymentDelayAddRemove
        '
        Me.btnPaymentDelayAddRemove.BackColor = System.Drawing.Color.White
        Me.btnPaymentDelayAddRemove.ForeColor = System.Drawing.Color.Black
        Me.btnPaymentDelayAddRemove.Location = New System.Drawing.Point(272, 456)
        Me.btnPaymentDelayAddRemove.Name = "btnPaymentDelayAddRemove"
        Me.btnPaymentDelayAddRemove.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.iOS
        Me.btnPaymentDelayAddRemove.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnPaymentDelayAddRemove.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnPaymentDelayAddRemove.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnPaymentDelayAddRemove.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnPaymentDelayAddRemove.SetFocusMark = True
        Me.btnPaymentDelayAddRemove.SetImageXGap = 0
        Me.btnPaymentDelayAddRemove.SetImageYGap = 0
        Me.btnPaymentDelayAddRemove.SetLeftRounding = True
        Me.btnPaymentDelayAddRemove.SetOnOff = True
        Me.btnPaymentDelayAddRemove.SetRightRounding = True
        Me.btnPaymentDelayAddRemove.SetSubTextMode = False
        Me.btnPaymentDelayAddRemove.SetXGap = 0
        Me.btnPaymentDelayAddRemove.SetYGap = 0
        Me.btnPaymentDelayAddRemove.Size = New System.Drawing.Size(48, 24)
        Me.btnPaymentDelayAddRemove.TabIndex = 56
        Me.btnPaymentDelayAddRemove.Text = "삭제"
        Me.btnPaymentDelayAddRemove.UseVisualStyleBackColor = False
        '
        'btnPaymentDelayModify
        '
        Me.btnPaymentDelayModify.BackColor = System.Drawing.Color.White
        Me.btnPaymentDelayModify.ForeColor = System.Drawing.Color.Black
        Me.btnPaymentDelayModify.Location = New System.Drawing.Point(216, 456)
        Me.btnPaymentDelayModify.Name = "btnPaymentDelayModify"
        Me.btnPaymentDelayModify.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.iOS
        Me.btnPaymentDelayModify.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnPaymentDelayModify.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnPaymentDelayModify.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnPaymentDelayModify.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnPaymentDelayModify.SetFocusMark = True
        Me.btnPaymentDelayModify.SetImageXGap = 0
        Me.btnPaymentDelayModify.SetImageYGap = 0
        Me.btnPaymentDelayModify.SetLeftRounding = True
        Me.btnPaymentDelayModify.SetOnOff = True
        Me.btnPaymentDelayModify.SetRightRounding = True
        Me.btnPaymentDelayModify.SetSubTextMode = False
        Me.btnPaymentDelayModify.SetXGap = 0
        Me.btnPaymentDelayModify.SetYGap = 0
        Me.btnPaymentDelayModify.Size = New System.Drawing.Size(48, 24)
        Me.btnPaymentDelayModify.TabIndex = 55
        Me.btnPaymentDelayModify.Text = "수정"
        Me.btnPaymentDelayModify.UseVisualStyleBackColor = False
        '
        'btnCouponUseRemove
        '
        Me.btnCouponUseRemove.BackColor = System.Drawing.Color.White
        Me.btnCouponUseRemove.Enabled = False
        Me.btnCouponUseRemove.ForeColor = System.Drawing.Color.Black
        Me.btnCouponUseRemove.Location = New System.Drawing.Point(368, 136)
        Me.btnCouponUseRemove.Name = "btnCouponUseRemove"
        Me.btnCouponUseRemove.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.iOS
        Me.btnCouponUseRemove.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnCouponUseRemove.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnCouponUseRemove.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnCouponUseRemove.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnCouponUseRemove.SetFocusMark = True
        Me.btnCouponUseRemove.SetImageXGap = 0
        Me.btnCouponUseRemove.SetImageYGap = 0
        Me.btnCouponUseRemove.SetLeftRounding = True
        Me.btnCouponUseRemove.SetOnOff = True
        Me.btnCouponUseRemove.SetRightRounding = True
        Me.btnCouponUseRemove.SetSubTextMode = False
        Me.btnCouponUseRemove.SetXGap = 0
        Me.btnCouponUseRemove.SetYGap = 0
        Me.btnCouponUseRemove.Size = New System.Drawing.Size(48, 24)
        Me.btnCouponUseRemove.TabIndex = 54
        Me.btnCouponUseRemove.Text = "삭제"
        Me.btnCouponUseRemove.UseVisualStyleBackColor = False
        '
        'btnCouponUseModify
        '
        Me.btnCouponUseModify.BackColor = System.Drawing.Color.White
        Me.btnCouponUseModify.Enabled = False
        Me.btnCouponUseModify.ForeColor = System.Drawing.Color.Black
        Me.btnCouponUseModify.Location = New System.Drawing.Point(312, 136)
        Me.btnCouponUseModify.Name = "btnCouponUseModify"
        Me.btnCouponUseModify.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.iOS
        Me.btnCouponUseModify.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnCouponUseModify.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnCouponUseModify.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnCouponUseModify.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnCouponUseModify.SetFocusMark = True
        Me.btnCouponUseModify.SetImageXGap = 0
        Me.btnCouponUseModify.SetImageYGap = 0
        Me.btnCouponUseModify.SetLeftRounding = True
        Me.btnCouponUseModify.SetOnOff = True
        Me.btnCouponUseModify.SetRightRounding = True
        Me.btnCouponUseModify.SetSubTextMode = False
        Me.btnCouponUseModify.SetXGap = 0
        Me.btnCouponUseModify.SetYGap = 0
        Me.btnCouponUseModify.Size = New System.Drawing.Size(48, 24)
        Me.btnCouponUseModify.TabIndex = 53
        Me.btnCouponUseModify.Text = "수정"
        Me.btnCouponUseModify.UseVisualStyleBackColor = False
        '
        'btnPaymentDelayAdd
        '
        Me.btnPaymentDelayAdd.BackColor = System.Drawing.Color.White
        Me.btnPaymentDelayAdd.ForeColor = System.Drawing.Color.Black
        Me.btnPaymentDelayAdd.Location = New System.Drawing.Point(120, 456)
        Me.btnPaymentDelayAdd.Name = "btnPaymentDelayAdd"
        Me.btnPaymentDelayAdd.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.iOS
        Me.btnPaymentDelayAdd.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnPaymentDelayAdd.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnPaymentDelayAdd.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnPaymentDelayAdd.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnPaymentDelayAdd.SetFocusMark = True
        Me.btnPaymentDelayAdd.SetImageXGap = 0
        Me.btnPaymentDelayAdd.SetImageYGap = 0
        Me.btnPaymentDelayAdd.SetLeftRounding = True
        Me.btnPaymentDelayAdd.SetOnOff = True
        Me.btnPaymentDelayAdd.SetRightRounding = True
        Me.btnPaymentDelayAdd.SetSubTextMode = False
        Me.btnPaymentDelayAdd.SetXGap = 0
        Me.btnPaymentDelayAdd.SetYGap = 0
        Me.btnPaymentDelayAdd.Size = New System.Drawing.Size(88, 24)
        Me.btnPaymentDelayAdd.TabIndex = 52
        Me.btnPaymentDelayAdd.Text = "연기 등록"
        Me.btnPaymentDelayAdd.UseVisualStyleBackColor = False
        '
        'btnCouponUseAdd
        '
        Me.btnCouponUseAdd.BackColor = System.Drawing.Color.White
        Me.btnCouponUseAdd.Enabled = False
        Me.btnCouponUseAdd.ForeColor = System.Drawing.Color.Black
        Me.btnCouponUseAdd.Location = New System.Drawing.Point(216, 136)
        Me.btnCouponUseAdd.Name = "btnCouponUseAdd"
        Me.btnCouponUseAdd.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.iOS
        Me.btnCouponUseAdd.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnCouponUseAdd.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnCouponUseAdd.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnCouponUseAdd.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnCouponUseAdd.SetFocusMark = True
        Me.btnCouponUseAdd.SetImageXGap = 0
        Me.btnCouponUseAdd.SetImageYGap = 0
        Me.btnCouponUseAdd.SetLeftRounding = True
        Me.btnCouponUseAdd.SetOnOff = True
        Me.btnCouponUseAdd.SetRightRounding = True
        Me.btnCouponUseAdd.SetSubTextMode = False
        Me.btnCouponUseAdd.SetXGap = 0
        Me.btnCouponUseAdd.SetYGap = 0
        Me.btnCouponUseAdd.Size = New System.Drawing.Size(88, 24)
        Me.btnCouponUseAdd.TabIndex = 51
        Me.btnCouponUseAdd.Text = "쿠폰 차감"
        Me.btnCouponUseAdd.UseVisualStyleBackColor = False
        '
        'lvMemberDelay
        '
        Me.lvMemberDelay.AllowColumnReorder = True
        Me.lvMemberDelay.AutoNoResult = False
        Me.lvMemberDelay.AutoSort = True
        Me.lvMemberDelay.AutoSortEndUpdate = True
        Me.lvMemberDelay.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader23, Me.ColumnHeader29, Me.ColumnHeader30, Me.ColumnHeader6})
        Me.lvMemberDelay.fnSetColumnSizeSaveTF = True
        Me.lvMemberDelay.fnSetCopyTF = True
        Me.lvMemberDelay.fnSetDelTF = True
        Me.lvMemberDelay.fnUseFilterTF = False
        Me.lvMemberDelay.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lvMemberDelay.FullRowSelect = True
        Me.lvMemberDelay.GridLines = True
        Me.lvMemberDelay.HideSelection = False
        Me.lvMemberDelay.Location = New System.Drawing.Point(8, 488)
        Me.lvMemberDelay.MultiSelect = False
        Me.lvMemberDelay.Name = "lvMemberDelay"
        Me.lvMemberDelay.Size = New System.Drawing.Size(448, 136)
        Me.lvMemberDelay.TabIndex = 50
        Me.lvMemberDelay.UseCompatibleStateImageBehavior = False
        Me.lvMemberDelay.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader23
        '
        Me.ColumnHeader23.Text = "구분"
        Me.ColumnHeader23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ColumnHeader29
        '
        Me.ColumnHeader29.Text = "사유"
        Me.ColumnHeader29.Width = 150
        '
        'ColumnHeader30
        '
        Me.ColumnHeader30.Text = "기간"
        Me.ColumnHeader30.Width = 150
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "일수"
        Me.ColumnHeader6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label22.ForeColor = System.Drawing.Color.DimGray
        Me.Label22.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label22.Location = New System.Drawing.Point(8, 456)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(104, 24)
        Me.Label22.TabIndex = 49
        Me.Label22.Text = "연기 내역"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label11.ForeColor = System.Drawing.Color.DimGray
        Me.Label11.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label11.Location = New System.Drawing.Point(8, 136)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(104, 24)
        Me.Label11.TabIndex = 48
        Me.Label11.Text = "출입 내역"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lvAttendCoupon
        '
        Me.lvAttendCoupon.AllowColumnReorder = True
        Me.lvAttendCoupon.AutoNoResult = False
        Me.lvAttendCoupon.AutoSort = True
        Me.lvAttendCoupon.AutoSortEndUpdate = True
        Me.lvAttendCoupon.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader34, Me.ColumnHeader3, Me.ColumnHeader1, Me.ColumnHeader33, Me.ColumnHeader2})
        Me.lvAttendCoupon.fnSetColumnSizeSaveTF = True
        Me.lvAttendCoupon.fnSetCopyTF = True
        Me.lvAttendCoupon.fnSetDelTF = True
        Me.lvAttendCoupon.fnUseFilterTF = False
        Me.lvAttendCoupon.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lvAttendCoupon.FullRowSelect = True
        Me.lvAttendCoupon.GridLines = True
        Me.lvAttendCoupon.HideSelection = False
        Me.lvAttendCoupon.Location = New System.Drawing.Point(8, 168)
        Me.lvAttendCoupon.Name = "lvAttendCoupon"
        Me.lvAttendCoupon.Size = New System.Drawing.Size(448, 280)
        Me.lvAttendCoupon.TabIndex = 12
        Me.lvAttendCoupon.UseCompatibleStateImageBehavior = False
        Me.lvAttendCoupon.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader34
        '
        Me.ColumnHeader34.Text = "출입일자"
        Me.ColumnHeader34.Width = 100
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "요일"
        Me.ColumnHeader3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader3.Width = 40
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "시간"
        '
        'ColumnHeader33
        '
        Me.ColumnHeader33.Text = "사용"
        Me.ColumnHeader33.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "메모"
        Me.ColumnHeader2.Width = 150
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label8.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label8.Location = New System.Drawing.Point(8, 8)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(448, 23)
        Me.Label8.TabIndex = 2
        Me.Label8.Text = "회원권 정보"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btneReceiptView
        '
        Me.btneReceiptView.BackColor = System.Drawing.Color.White
        Me.btneReceiptView.ForeColor = System.Drawing.Color.White
        Me.btneReceiptView.Location = New System.Drawing.Point(568, 648)
        Me.btneReceiptView.Name = "btneReceiptView"
        Me.btneReceiptView.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Flat_Mini
        Me.btneReceiptView.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btneReceiptView.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btneReceiptView.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btneReceiptView.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btneReceiptView.SetFocusMark = True
        Me.btneReceiptView.SetImageXGap = 0
        Me.btneReceiptView.SetImageYGap = 0
        Me.btneReceiptView.SetLeftRounding = True
        Me.btneReceiptView.SetOnOff = True
        Me.btneReceiptView.SetRightRounding = True
        Me.btneReceiptView.SetSubTextMode = False
        Me.btneReceiptView.SetXGap = 0
        Me.btneReceiptView.SetYGap = 0
        Me.btneReceiptView.Size = New System.Drawing.Size(104, 32)
        Me.btneReceiptView.TabIndex = 53
        Me.btneReceiptView.Text = "전자영수증"
        Me.btneReceiptView.UseVisualStyleBackColor = False
        '
        'btnPrintForm
        '
        Me.btnPrintForm.BackColor = System.Drawing.Color.White
        Me.btnPrintForm.ForeColor = System.Drawing.Color.White
        Me.btnPrintForm.Location = New System.Drawing.Point(680, 648)
        Me.btnPrintForm.Name = "btnPrintForm"
        Me.btnPrintForm.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Flat_Mini
        Me.btnPrintForm.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnPrintForm.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnPrintForm.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnPrintForm.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnPrintForm.SetFocusMark = True
        Me.btnPrintForm.SetImageXGap = 0
        Me.btnPrintForm.SetImageYGap = 0
        Me.btnPrintForm.SetLeftRounding = True
        Me.btnPrintForm.SetOnOff = True
        Me.btnPrintForm.SetRightRounding = True
        Me.btnPrintForm.SetSubTextMode = False
        Me.btnPrintForm.SetXGap = 0
        Me.btnPrintForm.SetYGap = 0
        Me.btnPrintForm.Size = New System.Drawing.Size(104, 32)
        Me.btnPrintForm.TabIndex = 57
        Me.btnPrintForm.Text = "폼 출력"
        Me.btnPrintForm.UseVisualStyleBackColor = False
        '
        'txtInPrice
        '
        Me.txtInPrice.BackColor = System.Drawing.Color.White
        Me.txtInPrice.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtInPrice.ForeColor = System.Drawing.Color.Black
        Me.txtInPrice.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtInPrice.Location = New System.Drawing.Point(120, 264)
        Me.txtInPrice.MaxLength = 10
        Me.txtInPrice.Name = "txtInPrice"
        Me.txtInPrice.SetBackColor = System.Drawing.Color.White
        Me.txtInPrice.SetBackColorChange = False
        Me.txtInPrice.SetEnterToTabTF = False
        Me.txtInPrice.SetForeColor = System.Drawing.Color.Black
        Me.txtInPrice.SetInputAutoComma = True
        Me.txtInPrice.SetInputDecimalPoint = False
        Me.txtInPrice.SetInputMinus = True
        Me.txtInPrice.SetInputNumber = True
        Me.txtInPrice.SetInputPlus = False
        Me.txtInPrice.Size = New System.Drawing.Size(128, 25)
        Me.txtInPrice.TabIndex = 55
        Me.txtInPrice.Text = "0"
        Me.txtInPrice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtInPrice.TextDefault = ""
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label23.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.Label23.ForeColor = System.Drawing.Color.DimGray
        Me.Label23.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label23.Location = New System.Drawing.Point(8, 264)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(104, 24)
        Me.Label23.TabIndex = 54
        Me.Label23.Text = "매입 금액"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label24.ForeColor = System.Drawing.Color.DimGray
        Me.Label24.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label24.Location = New System.Drawing.Point(8, 520)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(104, 24)
        Me.Label24.TabIndex = 56
        Me.Label24.Text = "결제 모듈"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPgName
        '
        Me.txtPgName.BackColor = System.Drawing.Color.Transparent
        Me.txtPgName.ForeColor = System.Drawing.Color.MediumSeaGreen
        Me.txtPgName.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtPgName.Location = New System.Drawing.Point(120, 520)
        Me.txtPgName.Name = "txtPgName"
        Me.txtPgName.Size = New System.Drawing.Size(400, 24)
        Me.txtPgName.TabIndex = 57
        Me.txtPgName.Text = "결제 모듈"
        Me.txtPgName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboShopKey
        '
        Me.cboShopKey.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboShopKey.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboShopKey.fnSetDefaultTextColor = True
        Me.cboShopKey.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboShopKey.ItemHeight = 19
        Me.cboShopKey.Location = New System.Drawing.Point(120, 8)
        Me.cboShopKey.Name = "cboShopKey"
        Me.cboShopKey.Size = New System.Drawing.Size(128, 25)
        Me.cboShopKey.TabIndex = 58
        Me.cboShopKey.Visible = False
        '
        'lblShopKey
        '
        Me.lblShopKey.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblShopKey.ForeColor = System.Drawing.Color.DimGray
        Me.lblShopKey.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblShopKey.Location = New System.Drawing.Point(8, 8)
        Me.lblShopKey.Name = "lblShopKey"
        Me.lblShopKey.Size = New System.Drawing.Size(104, 24)
        Me.lblShopKey.TabIndex = 59
        Me.lblShopKey.Text = "매장"
        Me.lblShopKey.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblShopKey.Visible = False
        '
        'lblPayPoint
        '
        Me.lblPayPoint.BackColor = System.Drawing.Color.Transparent
        Me.lblPayPoint.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.lblPayPoint.ForeColor = System.Drawing.Color.MediumPurple
        Me.lblPayPoint.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPayPoint.Location = New System.Drawing.Point(256, 200)
        Me.lblPayPoint.Name = "lblPayPoint"
        Me.lblPayPoint.Size = New System.Drawing.Size(128, 24)
        Me.lblPayPoint.TabIndex = 62
        Me.lblPayPoint.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPayPoint
        '
        Me.txtPayPoint.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtPayPoint.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtPayPoint.ForeColor = System.Drawing.Color.MediumPurple
        Me.txtPayPoint.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtPayPoint.Location = New System.Drawing.Point(120, 200)
        Me.txtPayPoint.MaxLength = 10
        Me.txtPayPoint.Name = "txtPayPoint"
        Me.txtPayPoint.SetBackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtPayPoint.SetBackColorChange = False
        Me.txtPayPoint.SetEnterToTabTF = False
        Me.txtPayPoint.SetForeColor = System.Drawing.Color.MediumPurple
        Me.txtPayPoint.SetInputAutoComma = True
        Me.txtPayPoint.SetInputDecimalPoint = False
        Me.txtPayPoint.SetInputMinus = True
        Me.txtPayPoint.SetInputNumber = True
        Me.txtPayPoint.SetInputPlus = False
        Me.txtPayPoint.Size = New System.Drawing.Size(128, 25)
        Me.txtPayPoint.TabIndex = 61
        Me.txtPayPoint.Text = "0"
        Me.txtPayPoint.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtPayPoint.TextDefault = ""
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label25.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.Label25.ForeColor = System.Drawing.Color.DimGray
        Me.Label25.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label25.Location = New System.Drawing.Point(8, 200)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(104, 24)
        Me.Label25.TabIndex = 60
        Me.Label25.Text = "결제 포인트"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtTaxFreeTF
        '
        Me.txtTaxFreeTF.AutoSize = True
        Me.txtTaxFreeTF.BackColor = System.Drawing.Color.Transparent
        Me.txtTaxFreeTF.Dock = System.Windows.Forms.DockStyle.Left
        Me.txtTaxFreeTF.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtTaxFreeTF.ForeColor = System.Drawing.Color.MediumSeaGreen
        Me.txtTaxFreeTF.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtTaxFreeTF.Location = New System.Drawing.Point(109, 0)
        Me.txtTaxFreeTF.Margin = New System.Windows.Forms.Padding(0)
        Me.txtTaxFreeTF.Name = "txtTaxFreeTF"
        Me.txtTaxFreeTF.Padding = New System.Windows.Forms.Padding(0, 0, 4, 0)
        Me.txtTaxFreeTF.Size = New System.Drawing.Size(46, 17)
        Me.txtTaxFreeTF.TabIndex = 63
        Me.txtTaxFreeTF.Text = "[과세]"
        Me.txtTaxFreeTF.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.txtTaxFreeTF)
        Me.Panel1.Controls.Add(Me.txtProductName)
        Me.Panel1.Controls.Add(Me.txtProductType)
        Me.Panel1.Location = New System.Drawing.Point(120, 44)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(400, 17)
        Me.Panel1.TabIndex = 64
        '
        'frmMemberPaymentModify2
        '
        Me.ClientSize = New System.Drawing.Size(1016, 688)
        Me.Controls.Add(Me.btnPrintForm)
        Me.Controls.Add(Me.pnlMembershipInfo)
        Me.Controls.Add(Me.rsModal)
        Me.Controls.Add(Me.txtModalMsg)
        Me.Controls.Add(Me.btneReceiptView)
        Me.Name = "frmMemberPaymentModify2"
        Me.Text = "판매 내역 수정"
        Me.Controls.SetChildIndex(Me.btneReceiptView, 0)
        Me.Controls.SetChildIndex(Me.txtModalMsg, 0)
        Me.Controls.SetChildIndex(Me.pnlMain, 0)
        Me.Controls.SetChildIndex(Me.btnOk, 0)
        Me.Controls.SetChildIndex(Me.btnCancel, 0)
        Me.Controls.SetChildIndex(Me.rsModal, 0)
        Me.Controls.SetChildIndex(Me.pnlMembershipInfo, 0)
        Me.Controls.SetChildIndex(Me.btnPrintForm, 0)
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudRemainTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudRemainCount, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlMembershipInfo.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label17 As Label
    Friend WithEvents chkCashReceiptTF As rcCheckBox
    Friend WithEvents chkCashCreditTF As rcCheckBox
    Friend WithEvents dtpSellDate As DateTimePicker
    Friend WithEvents Label18 As Label
    Friend WithEvents Label16 As Label
    Friend WithEvents lblUnPayPrice As Label
    Friend WithEvents lblSalePrice As Label
    Friend WithEvents lblPayPrice As Label
    Friend WithEvents txtUnPayPrice As RiverTextBox
    Friend WithEvents Label15 As Label
    Friend WithEvents txtSalePrice As RiverTextBox
    Friend WithEvents Label13 As Label
    Friend WithEvents txtProductName As Label
    Friend WithEvents dtpPayDate As DateTimePicker
    Friend WithEvents Label6 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents txtPayPrice As RiverTextBox
    Friend WithEvents txtEtcMemo As RiverTextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents txtPayCount As RiverTextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents lblFormTitle As Label
    Friend WithEvents nudRemainTime As NumericUpDown
    Friend WithEvents lblRemainTime As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents nudRemainCount As NumericUpDown
    Friend WithEvents Label10 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents dtpLimitDate As DateTimePicker
    Friend WithEvents lblLimitDate As Label
    Friend WithEvents txtProductType As Label
    Friend WithEvents dtpPayTime As DateTimePicker
    Friend WithEvents dtpSellTime As DateTimePicker
    Friend WithEvents rsModal As rcSwitch
    Friend WithEvents cboProductOption As RiverCombo
    Friend WithEvents cboBank As RiverCombo
    Friend WithEvents cboPaymentUserName As RiverCombo
    Friend WithEvents cboPayMethod As RiverCombo
    Friend WithEvents Label19 As Label
    Friend WithEvents Label21 As Label
    Friend WithEvents chkTaxReceiptTF As rcCheckBox
    Friend WithEvents RcDottedLine2 As rcDottedLine
    Friend WithEvents txtModalMsg As rcCommentLabel
    Friend WithEvents cboCreditInstall As RiverCombo
    Friend WithEvents pnlMembershipInfo As RiverPanel
    Friend WithEvents Label8 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents lvAttendCoupon As RiverLsitView
    Friend WithEvents ColumnHeader34 As ColumnHeader
    Friend WithEvents ColumnHeader1 As ColumnHeader
    Friend WithEvents ColumnHeader33 As ColumnHeader
    Friend WithEvents ColumnHeader2 As ColumnHeader
    Friend WithEvents btneReceiptView As RiverButton
    Friend WithEvents Label22 As Label
    Friend WithEvents lvMemberDelay As RiverLsitView
    Friend WithEvents ColumnHeader23 As ColumnHeader
    Friend WithEvents ColumnHeader29 As ColumnHeader
    Friend WithEvents ColumnHeader30 As ColumnHeader
    Friend WithEvents ColumnHeader6 As ColumnHeader
    Friend WithEvents btnPaymentDelayAdd As RiverButton
    Friend WithEvents btnCouponUseAdd As RiverButton
    Friend WithEvents btnPaymentDelayAddRemove As RiverButton
    Friend WithEvents btnPaymentDelayModify As RiverButton
    Friend WithEvents btnCouponUseRemove As RiverButton
    Friend WithEvents btnCouponUseModify As RiverButton
    Friend WithEvents btnPrintForm As RiverButton
    Friend WithEvents txtInPrice As RiverTextBox
    Friend WithEvents Label23 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents dtpStartDate As DateTimePicker
    Friend WithEvents txtPgName As Label
    Friend WithEvents Label24 As Label
    Friend WithEvents cboShopKey As RiverCombo
    Friend WithEvents lblShopKey As Label
    Friend WithEvents lblPayPoint As Label
    Friend WithEvents txtPayPoint As RiverTextBox
    Friend WithEvents Label25 As Label
    Friend WithEvents btnAttendAdd As RiverButton
    Friend WithEvents ColumnHeader3 As ColumnHeader
    Friend WithEvents Panel1 As Panel
    Friend WithEvents txtTaxFreeTF As Label
End Class
