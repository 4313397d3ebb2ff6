<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmMemberPaymentAddMethod
    Inherits RenriLia.frm00ShowDialog

    'Form은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMemberPaymentAddMethod))
        Me.lblPayTitle = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtSalePrice = New System.Windows.Forms.Label()
        Me.RcDottedLine1 = New RiverControl.rcDottedLine()
        Me.txtPayPrice = New System.Windows.Forms.Label()
        Me.lblPayPrice = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cboBank = New RiverControl.RiverCombo()
        Me.cboCreditInstall = New RiverControl.RiverCombo()
        Me.txtMemberUsePoint = New RiverControl.RiverTextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.RcDottedLine2 = New RiverControl.rcDottedLine()
        Me.dtpPayTime = New System.Windows.Forms.DateTimePicker()
        Me.dtpSellTime = New System.Windows.Forms.DateTimePicker()
        Me.dtpSellDate = New System.Windows.Forms.DateTimePicker()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.dtpPayDate = New System.Windows.Forms.DateTimePicker()
        Me.lblPayDate = New System.Windows.Forms.Label()
        Me.cboPaymentUserName = New RiverControl.RiverCombo()
        Me.lblPaymentUserName = New System.Windows.Forms.Label()
        Me.txtMemo = New RiverControl.RiverTextBox()
        Me.lblMemo = New System.Windows.Forms.Label()
        Me.pnlPoint = New RiverControl.RiverPanel()
        Me.btnPointDepositFixed = New RiverControl.RiverButton()
        Me.chkPointDepositTF = New RiverControl.rcSwitch()
        Me.chkAutoPointTF = New RiverControl.rcSwitch()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtPointDeposit = New RiverControl.RiverTextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.chkPointReqTF = New RiverControl.rcCheckBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.pnlReceipt = New RiverControl.RiverPanel()
        Me.cboPayExpDate = New RiverControl.RiverCombo()
        Me.cboCashReceiptConsumer = New RiverControl.RiverCombo()
        Me.chkTaxReceiptTF = New RiverControl.rcCheckBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.chkPrintTF = New RiverControl.rcCheckBox()
        Me.chkCashReceiptTF = New RiverControl.rcCheckBox()
        Me.chkCashCreditTF = New RiverControl.rcCheckBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.pnlCharge = New RiverControl.RiverPanel()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txtTakePrice = New RiverControl.RiverTextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txtChargePrice = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.txtSumPrice = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.txtMemberPoint = New RiverControl.RiverTextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txtPayUncollect = New System.Windows.Forms.Label()
        Me.rcPriceError = New RiverControl.rcCommentLabel()
        Me.chkSameAccountDateTF = New RiverControl.rcCheckBox()
        Me.btnPayMethod4 = New RiverControl.RiverButton()
        Me.btnPayMethod3 = New RiverControl.RiverButton()
        Me.btnPayMethod2 = New RiverControl.RiverButton()
        Me.btnPayMethod1 = New RiverControl.RiverButton()
        Me.lblPayMethod = New System.Windows.Forms.Label()
        Me.chkPointUseTF = New RiverControl.rcCheckBox()
        Me.btnInnoPayReq = New RiverControl.RiverButton()
        Me.pnlInnoPayOn = New System.Windows.Forms.Panel()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlPoint.SuspendLayout()
        Me.pnlReceipt.SuspendLayout()
        Me.pnlCharge.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(760, 504)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(648, 504)
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.pnlInnoPayOn)
        Me.pnlMain.Controls.Add(Me.btnInnoPayReq)
        Me.pnlMain.Controls.Add(Me.chkPointUseTF)
        Me.pnlMain.Controls.Add(Me.btnPayMethod4)
        Me.pnlMain.Controls.Add(Me.btnPayMethod3)
        Me.pnlMain.Controls.Add(Me.btnPayMethod2)
        Me.pnlMain.Controls.Add(Me.btnPayMethod1)
        Me.pnlMain.Controls.Add(Me.lblPayMethod)
        Me.pnlMain.Controls.Add(Me.chkSameAccountDateTF)
        Me.pnlMain.Controls.Add(Me.txtPayUncollect)
        Me.pnlMain.Controls.Add(Me.Label17)
        Me.pnlMain.Controls.Add(Me.txtMemberPoint)
        Me.pnlMain.Controls.Add(Me.Label20)
        Me.pnlMain.Controls.Add(Me.txtSumPrice)
        Me.pnlMain.Controls.Add(Me.cboPaymentUserName)
        Me.pnlMain.Controls.Add(Me.lblPaymentUserName)
        Me.pnlMain.Controls.Add(Me.txtMemo)
        Me.pnlMain.Controls.Add(Me.lblMemo)
        Me.pnlMain.Controls.Add(Me.dtpPayTime)
        Me.pnlMain.Controls.Add(Me.dtpSellTime)
        Me.pnlMain.Controls.Add(Me.dtpSellDate)
        Me.pnlMain.Controls.Add(Me.Label18)
        Me.pnlMain.Controls.Add(Me.dtpPayDate)
        Me.pnlMain.Controls.Add(Me.lblPayDate)
        Me.pnlMain.Controls.Add(Me.RcDottedLine2)
        Me.pnlMain.Controls.Add(Me.txtMemberUsePoint)
        Me.pnlMain.Controls.Add(Me.Label12)
        Me.pnlMain.Controls.Add(Me.cboCreditInstall)
        Me.pnlMain.Controls.Add(Me.cboBank)
        Me.pnlMain.Controls.Add(Me.Label1)
        Me.pnlMain.Controls.Add(Me.txtPayPrice)
        Me.pnlMain.Controls.Add(Me.lblPayPrice)
        Me.pnlMain.Controls.Add(Me.RcDottedLine1)
        Me.pnlMain.Controls.Add(Me.Label11)
        Me.pnlMain.Controls.Add(Me.txtSalePrice)
        Me.pnlMain.Controls.Add(Me.Label5)
        Me.pnlMain.Controls.Add(Me.lblPayTitle)
        Me.pnlMain.Size = New System.Drawing.Size(488, 488)
        '
        'lblPayTitle
        '
        Me.lblPayTitle.BackColor = System.Drawing.Color.Transparent
        Me.lblPayTitle.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.lblPayTitle.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblPayTitle.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPayTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblPayTitle.Name = "lblPayTitle"
        Me.lblPayTitle.Size = New System.Drawing.Size(216, 23)
        Me.lblPayTitle.TabIndex = 1
        Me.lblPayTitle.Text = "결제 정보"
        Me.lblPayTitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label5.ForeColor = System.Drawing.Color.DimGray
        Me.Label5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.Location = New System.Drawing.Point(8, 40)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(88, 24)
        Me.Label5.TabIndex = 3
        Me.Label5.Text = "합계"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label11.ForeColor = System.Drawing.Color.DimGray
        Me.Label11.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label11.Location = New System.Drawing.Point(8, 72)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(88, 24)
        Me.Label11.TabIndex = 6
        Me.Label11.Text = "할인"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtSalePrice
        '
        Me.txtSalePrice.BackColor = System.Drawing.Color.Honeydew
        Me.txtSalePrice.Font = New System.Drawing.Font("맑은 고딕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtSalePrice.ForeColor = System.Drawing.Color.MediumSeaGreen
        Me.txtSalePrice.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtSalePrice.Location = New System.Drawing.Point(104, 72)
        Me.txtSalePrice.Name = "txtSalePrice"
        Me.txtSalePrice.Size = New System.Drawing.Size(120, 24)
        Me.txtSalePrice.TabIndex = 7
        Me.txtSalePrice.Text = "0"
        Me.txtSalePrice.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'RcDottedLine1
        '
        Me.RcDottedLine1.BackColor = System.Drawing.Color.Transparent
        Me.RcDottedLine1.BackgroundImage = CType(resources.GetObject("RcDottedLine1.BackgroundImage"), System.Drawing.Image)
        Me.RcDottedLine1.Location = New System.Drawing.Point(8, 168)
        Me.RcDottedLine1.Name = "RcDottedLine1"
        Me.RcDottedLine1.Size = New System.Drawing.Size(472, 9)
        Me.RcDottedLine1.TabIndex = 19
        Me.RcDottedLine1.TabStop = False
        '
        'txtPayPrice
        '
        Me.txtPayPrice.BackColor = System.Drawing.Color.LavenderBlush
        Me.txtPayPrice.Font = New System.Drawing.Font("맑은 고딕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtPayPrice.ForeColor = System.Drawing.Color.OrangeRed
        Me.txtPayPrice.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtPayPrice.Location = New System.Drawing.Point(104, 136)
        Me.txtPayPrice.Name = "txtPayPrice"
        Me.txtPayPrice.Size = New System.Drawing.Size(120, 24)
        Me.txtPayPrice.TabIndex = 22
        Me.txtPayPrice.Text = "0"
        Me.txtPayPrice.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPayPrice
        '
        Me.lblPayPrice.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblPayPrice.ForeColor = System.Drawing.Color.DimGray
        Me.lblPayPrice.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPayPrice.Location = New System.Drawing.Point(8, 136)
        Me.lblPayPrice.Name = "lblPayPrice"
        Me.lblPayPrice.Size = New System.Drawing.Size(88, 24)
        Me.lblPayPrice.TabIndex = 21
        Me.lblPayPrice.Text = "결제할 금액"
        Me.lblPayPrice.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(8, 216)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(88, 24)
        Me.Label1.TabIndex = 25
        Me.Label1.Text = "금융 기관"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboBank
        '
        Me.cboBank.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboBank.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboBank.fnSetDefaultTextColor = True
        Me.cboBank.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboBank.ItemHeight = 19
        Me.cboBank.Location = New System.Drawing.Point(104, 216)
        Me.cboBank.Name = "cboBank"
        Me.cboBank.Size = New System.Drawing.Size(120, 25)
        Me.cboBank.TabIndex = 32
        '
        'cboCreditInstall
        '
        Me.cboCreditInstall.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboCreditInstall.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCreditInstall.fnSetDefaultTextColor = True
        Me.cboCreditInstall.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboCreditInstall.ItemHeight = 19
        Me.cboCreditInstall.Location = New System.Drawing.Point(232, 216)
        Me.cboCreditInstall.Name = "cboCreditInstall"
        Me.cboCreditInstall.Size = New System.Drawing.Size(120, 25)
        Me.cboCreditInstall.TabIndex = 33
        '
        'txtMemberUsePoint
        '
        Me.txtMemberUsePoint.BackColor = System.Drawing.Color.White
        Me.txtMemberUsePoint.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtMemberUsePoint.ForeColor = System.Drawing.Color.Black
        Me.txtMemberUsePoint.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtMemberUsePoint.Location = New System.Drawing.Point(104, 280)
        Me.txtMemberUsePoint.MaxLength = 10
        Me.txtMemberUsePoint.Name = "txtMemberUsePoint"
        Me.txtMemberUsePoint.SetBackColor = System.Drawing.Color.White
        Me.txtMemberUsePoint.SetBackColorChange = True
        Me.txtMemberUsePoint.SetEnterToTabTF = False
        Me.txtMemberUsePoint.SetForeColor = System.Drawing.Color.Black
        Me.txtMemberUsePoint.SetInputAutoComma = True
        Me.txtMemberUsePoint.SetInputDecimalPoint = False
        Me.txtMemberUsePoint.SetInputMinus = False
        Me.txtMemberUsePoint.SetInputNumber = True
        Me.txtMemberUsePoint.SetInputPlus = False
        Me.txtMemberUsePoint.Size = New System.Drawing.Size(120, 25)
        Me.txtMemberUsePoint.TabIndex = 35
        Me.txtMemberUsePoint.Text = "0"
        Me.txtMemberUsePoint.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtMemberUsePoint.TextDefault = ""
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label12.ForeColor = System.Drawing.Color.DimGray
        Me.Label12.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label12.Location = New System.Drawing.Point(8, 280)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(88, 24)
        Me.Label12.TabIndex = 34
        Me.Label12.Text = "포인트 사용"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RcDottedLine2
        '
        Me.RcDottedLine2.BackColor = System.Drawing.Color.Transparent
        Me.RcDottedLine2.BackgroundImage = CType(resources.GetObject("RcDottedLine2.BackgroundImage"), System.Drawing.Image)
        Me.RcDottedLine2.Location = New System.Drawing.Point(8, 312)
        Me.RcDottedLine2.Name = "RcDottedLine2"
        Me.RcDottedLine2.Size = New System.Drawing.Size(472, 9)
        Me.RcDottedLine2.TabIndex = 41
        Me.RcDottedLine2.TabStop = False
        '
        'dtpPayTime
        '
        Me.dtpPayTime.CustomFormat = "HH:mm"
        Me.dtpPayTime.Enabled = False
        Me.dtpPayTime.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpPayTime.Location = New System.Drawing.Point(232, 360)
        Me.dtpPayTime.Name = "dtpPayTime"
        Me.dtpPayTime.ShowUpDown = True
        Me.dtpPayTime.Size = New System.Drawing.Size(120, 25)
        Me.dtpPayTime.TabIndex = 47
        '
        'dtpSellTime
        '
        Me.dtpSellTime.CustomFormat = "HH:mm"
        Me.dtpSellTime.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpSellTime.Location = New System.Drawing.Point(232, 328)
        Me.dtpSellTime.Name = "dtpSellTime"
        Me.dtpSellTime.ShowUpDown = True
        Me.dtpSellTime.Size = New System.Drawing.Size(120, 25)
        Me.dtpSellTime.TabIndex = 44
        '
        'dtpSellDate
        '
        Me.dtpSellDate.CustomFormat = "yyyy-MM-dd"
        Me.dtpSellDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpSellDate.Location = New System.Drawing.Point(104, 328)
        Me.dtpSellDate.Name = "dtpSellDate"
        Me.dtpSellDate.Size = New System.Drawing.Size(120, 25)
        Me.dtpSellDate.TabIndex = 43
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label18.ForeColor = System.Drawing.Color.DimGray
        Me.Label18.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label18.Location = New System.Drawing.Point(8, 328)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(88, 24)
        Me.Label18.TabIndex = 42
        Me.Label18.Text = "판매 일자"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'dtpPayDate
        '
        Me.dtpPayDate.Enabled = False
        Me.dtpPayDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpPayDate.Location = New System.Drawing.Point(104, 360)
        Me.dtpPayDate.Name = "dtpPayDate"
        Me.dtpPayDate.Size = New System.Drawing.Size(120, 25)
        Me.dtpPayDate.TabIndex = 46
        '
        'lblPayDate
        '
        Me.lblPayDate.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblPayDate.ForeColor = System.Drawing.Color.DimGray
        Me.lblPayDate.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPayDate.Location = New System.Drawing.Point(8, 360)
        Me.lblPayDate.Name = "lblPayDate"
        Me.lblPayDate.Size = New System.Drawing.Size(88, 24)
        Me.lblPayDate.TabIndex = 45
        Me.lblPayDate.Text = "납부 일자"
        Me.lblPayDate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboPaymentUserName
        '
        Me.cboPaymentUserName.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboPaymentUserName.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPaymentUserName.fnSetDefaultTextColor = True
        Me.cboPaymentUserName.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboPaymentUserName.ItemHeight = 19
        Me.cboPaymentUserName.Location = New System.Drawing.Point(104, 392)
        Me.cboPaymentUserName.Name = "cboPaymentUserName"
        Me.cboPaymentUserName.Size = New System.Drawing.Size(248, 25)
        Me.cboPaymentUserName.TabIndex = 49
        '
        'lblPaymentUserName
        '
        Me.lblPaymentUserName.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblPaymentUserName.ForeColor = System.Drawing.Color.DimGray
        Me.lblPaymentUserName.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPaymentUserName.Location = New System.Drawing.Point(8, 392)
        Me.lblPaymentUserName.Name = "lblPaymentUserName"
        Me.lblPaymentUserName.Size = New System.Drawing.Size(88, 24)
        Me.lblPaymentUserName.TabIndex = 48
        Me.lblPaymentUserName.Text = "수납자"
        Me.lblPaymentUserName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMemo
        '
        Me.txtMemo.AcceptsReturn = True
        Me.txtMemo.BackColor = System.Drawing.Color.White
        Me.txtMemo.ForeColor = System.Drawing.Color.Black
        Me.txtMemo.Location = New System.Drawing.Point(104, 424)
        Me.txtMemo.MaxLength = 500
        Me.txtMemo.Multiline = True
        Me.txtMemo.Name = "txtMemo"
        Me.txtMemo.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtMemo.SetBackColor = System.Drawing.Color.White
        Me.txtMemo.SetBackColorChange = True
        Me.txtMemo.SetEnterToTabTF = False
        Me.txtMemo.SetForeColor = System.Drawing.Color.Black
        Me.txtMemo.SetInputAutoComma = False
        Me.txtMemo.SetInputDecimalPoint = False
        Me.txtMemo.SetInputMinus = False
        Me.txtMemo.SetInputNumber = False
        Me.txtMemo.SetInputPlus = False
        Me.txtMemo.Size = New System.Drawing.Size(376, 56)
        Me.txtMemo.TabIndex = 51
        Me.txtMemo.TextDefault = ""
        '
        'lblMemo
        '
        Me.lblMemo.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblMemo.ForeColor = System.Drawing.Color.DimGray
        Me.lblMemo.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMemo.Location = New System.Drawing.Point(8, 424)
        Me.lblMemo.Name = "lblMemo"
        Me.lblMemo.Size = New System.Drawing.Size(88, 24)
        Me.lblMemo.TabIndex = 50
        Me.lblMemo.Text = "납부 메모"
        Me.lblMemo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlPoint
        '
        Me.pnlPoint.Controls.Add(Me.btnPointDepositFixed)
        Me.pnlPoint.Controls.Add(Me.chkPointDepositTF)
        Me.pnlPoint.Controls.Add(Me.chkAutoPointTF)
        Me.pnlPoint.Controls.Add(Me.Label8)
        Me.pnlPoint.Controls.Add(Me.Label7)
        Me.pnlPoint.Controls.Add(Me.txtPointDeposit)
        Me.pnlPoint.Controls.Add(Me.Label6)
        Me.pnlPoint.Controls.Add(Me.chkPointReqTF)
        Me.pnlPoint.Controls.Add(Me.Label4)
        Me.pnlPoint.fnSetDiameter = 0
        Me.pnlPoint.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.pnlPoint.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.pnlPoint.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.pnlPoint.Location = New System.Drawing.Point(504, 8)
        Me.pnlPoint.Name = "pnlPoint"
        Me.pnlPoint.Size = New System.Drawing.Size(360, 136)
        Me.pnlPoint.TabIndex = 3
        '
        'btnPointDepositFixed
        '
        Me.btnPointDepositFixed.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPointDepositFixed.ForeColor = System.Drawing.Color.Black
        Me.btnPointDepositFixed.Location = New System.Drawing.Point(232, 104)
        Me.btnPointDepositFixed.Name = "btnPointDepositFixed"
        Me.btnPointDepositFixed.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Yellow
        Me.btnPointDepositFixed.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnPointDepositFixed.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnPointDepositFixed.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnPointDepositFixed.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnPointDepositFixed.SetFocusMark = True
        Me.btnPointDepositFixed.SetImageXGap = 0
        Me.btnPointDepositFixed.SetImageYGap = 0
        Me.btnPointDepositFixed.SetLeftRounding = True
        Me.btnPointDepositFixed.SetOnOff = True
        Me.btnPointDepositFixed.SetRightRounding = True
        Me.btnPointDepositFixed.SetSubTextMode = False
        Me.btnPointDepositFixed.SetXGap = 0
        Me.btnPointDepositFixed.SetYGap = 0
        Me.btnPointDepositFixed.Size = New System.Drawing.Size(80, 24)
        Me.btnPointDepositFixed.TabIndex = 66
        Me.btnPointDepositFixed.Text = "확정"
        Me.btnPointDepositFixed.UseVisualStyleBackColor = True
        Me.btnPointDepositFixed.Visible = False
        '
        'chkPointDepositTF
        '
        Me.chkPointDepositTF.BackColor = System.Drawing.Color.Transparent
        Me.chkPointDepositTF.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.chkPointDepositTF.Checked = True
        Me.chkPointDepositTF.fn3rdStatus = False
        Me.chkPointDepositTF.fnChecked = True
        Me.chkPointDepositTF.fnSelected = RiverControl.rcSwitch.OnOff.[On]
        Me.chkPointDepositTF.fnSet3rdText = "Center"
        Me.chkPointDepositTF.fnSet3rdValue = "1"
        Me.chkPointDepositTF.fnSetOffText = "미적립"
        Me.chkPointDepositTF.fnSetOffValue = "2"
        Me.chkPointDepositTF.fnSetOnText = "적립"
        Me.chkPointDepositTF.fnSetOnValue = "0"
        Me.chkPointDepositTF.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkPointDepositTF.Location = New System.Drawing.Point(104, 40)
        Me.chkPointDepositTF.Name = "chkPointDepositTF"
        Me.chkPointDepositTF.Selected = RiverControl.rcSwitch.OnOff.[On]
        Me.chkPointDepositTF.Size = New System.Drawing.Size(120, 24)
        Me.chkPointDepositTF.TabIndex = 62
        '
        'chkAutoPointTF
        '
        Me.chkAutoPointTF.BackColor = System.Drawing.Color.Transparent
        Me.chkAutoPointTF.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.chkAutoPointTF.Checked = True
        Me.chkAutoPointTF.fn3rdStatus = False
        Me.chkAutoPointTF.fnChecked = True
        Me.chkAutoPointTF.fnSelected = RiverControl.rcSwitch.OnOff.[On]
        Me.chkAutoPointTF.fnSet3rdText = "Center"
        Me.chkAutoPointTF.fnSet3rdValue = "1"
        Me.chkAutoPointTF.fnSetOffText = "직접입력"
        Me.chkAutoPointTF.fnSetOffValue = "2"
        Me.chkAutoPointTF.fnSetOnText = "자동계산"
        Me.chkAutoPointTF.fnSetOnValue = "0"
        Me.chkAutoPointTF.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkAutoPointTF.Location = New System.Drawing.Point(104, 72)
        Me.chkAutoPointTF.Name = "chkAutoPointTF"
        Me.chkAutoPointTF.Selected = RiverControl.rcSwitch.OnOff.[On]
        Me.chkAutoPointTF.Size = New System.Drawing.Size(120, 24)
        Me.chkAutoPointTF.TabIndex = 61
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label8.ForeColor = System.Drawing.Color.DimGray
        Me.Label8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label8.Location = New System.Drawing.Point(8, 72)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(88, 24)
        Me.Label8.TabIndex = 60
        Me.Label8.Text = "적립 포인트"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label7.ForeColor = System.Drawing.Color.DimGray
        Me.Label7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label7.Location = New System.Drawing.Point(8, 40)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(88, 24)
        Me.Label7.TabIndex = 59
        Me.Label7.Text = "적립 여부"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPointDeposit
        '
        Me.txtPointDeposit.BackColor = System.Drawing.Color.White
        Me.txtPointDeposit.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtPointDeposit.ForeColor = System.Drawing.Color.Black
        Me.txtPointDeposit.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtPointDeposit.Location = New System.Drawing.Point(104, 104)
        Me.txtPointDeposit.MaxLength = 10
        Me.txtPointDeposit.Name = "txtPointDeposit"
        Me.txtPointDeposit.ReadOnly = True
        Me.txtPointDeposit.SetBackColor = System.Drawing.Color.White
        Me.txtPointDeposit.SetBackColorChange = True
        Me.txtPointDeposit.SetEnterToTabTF = False
        Me.txtPointDeposit.SetForeColor = System.Drawing.Color.Black
        Me.txtPointDeposit.SetInputAutoComma = True
        Me.txtPointDeposit.SetInputDecimalPoint = False
        Me.txtPointDeposit.SetInputMinus = False
        Me.txtPointDeposit.SetInputNumber = True
        Me.txtPointDeposit.SetInputPlus = False
        Me.txtPointDeposit.Size = New System.Drawing.Size(120, 25)
        Me.txtPointDeposit.TabIndex = 55
        Me.txtPointDeposit.Text = "0"
        Me.txtPointDeposit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtPointDeposit.TextDefault = ""
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label6.ForeColor = System.Drawing.Color.DimGray
        Me.Label6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label6.Location = New System.Drawing.Point(8, 104)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(88, 24)
        Me.Label6.TabIndex = 54
        Me.Label6.Text = "포인트"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkPointReqTF
        '
        Me.chkPointReqTF.BackColor = System.Drawing.Color.Transparent
        Me.chkPointReqTF.Checked = False
        Me.chkPointReqTF.EventEnabled = True
        Me.chkPointReqTF.fnGetText = "적립 요청 전송"
        Me.chkPointReqTF.Location = New System.Drawing.Point(232, 104)
        Me.chkPointReqTF.Name = "chkPointReqTF"
        Me.chkPointReqTF.Size = New System.Drawing.Size(120, 24)
        Me.chkPointReqTF.TabIndex = 58
        Me.chkPointReqTF.Visible = False
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label4.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.Location = New System.Drawing.Point(8, 8)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(216, 23)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "포인트 적립"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlReceipt
        '
        Me.pnlReceipt.Controls.Add(Me.cboPayExpDate)
        Me.pnlReceipt.Controls.Add(Me.cboCashReceiptConsumer)
        Me.pnlReceipt.Controls.Add(Me.chkTaxReceiptTF)
        Me.pnlReceipt.Controls.Add(Me.Label9)
        Me.pnlReceipt.Controls.Add(Me.Label10)
        Me.pnlReceipt.Controls.Add(Me.Label13)
        Me.pnlReceipt.Controls.Add(Me.chkPrintTF)
        Me.pnlReceipt.Controls.Add(Me.chkCashReceiptTF)
        Me.pnlReceipt.Controls.Add(Me.chkCashCreditTF)
        Me.pnlReceipt.Controls.Add(Me.Label14)
        Me.pnlReceipt.fnSetDiameter = 0
        Me.pnlReceipt.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.pnlReceipt.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.pnlReceipt.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.pnlReceipt.Location = New System.Drawing.Point(504, 152)
        Me.pnlReceipt.Name = "pnlReceipt"
        Me.pnlReceipt.Size = New System.Drawing.Size(360, 168)
        Me.pnlReceipt.TabIndex = 4
        '
        'cboPayExpDate
        '
        Me.cboPayExpDate.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboPayExpDate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPayExpDate.Enabled = False
        Me.cboPayExpDate.fnSetDefaultTextColor = False
        Me.cboPayExpDate.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboPayExpDate.ItemHeight = 19
        Me.cboPayExpDate.Location = New System.Drawing.Point(232, 40)
        Me.cboPayExpDate.Name = "cboPayExpDate"
        Me.cboPayExpDate.Size = New System.Drawing.Size(120, 25)
        Me.cboPayExpDate.TabIndex = 68
        Me.cboPayExpDate.Visible = False
        '
        'cboCashReceiptConsumer
        '
        Me.cboCashReceiptConsumer.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboCashReceiptConsumer.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCashReceiptConsumer.fnSetDefaultTextColor = False
        Me.cboCashReceiptConsumer.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboCashReceiptConsumer.ItemHeight = 19
        Me.cboCashReceiptConsumer.Location = New System.Drawing.Point(232, 72)
        Me.cboCashReceiptConsumer.Name = "cboCashReceiptConsumer"
        Me.cboCashReceiptConsumer.Size = New System.Drawing.Size(120, 25)
        Me.cboCashReceiptConsumer.TabIndex = 67
        Me.cboCashReceiptConsumer.Visible = False
        '
        'chkTaxReceiptTF
        '
        Me.chkTaxReceiptTF.BackColor = System.Drawing.Color.Transparent
        Me.chkTaxReceiptTF.Checked = False
        Me.chkTaxReceiptTF.EventEnabled = True
        Me.chkTaxReceiptTF.fnGetText = "세금계산서"
        Me.chkTaxReceiptTF.Location = New System.Drawing.Point(104, 104)
        Me.chkTaxReceiptTF.Name = "chkTaxReceiptTF"
        Me.chkTaxReceiptTF.Size = New System.Drawing.Size(120, 24)
        Me.chkTaxReceiptTF.TabIndex = 63
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label9.ForeColor = System.Drawing.Color.DimGray
        Me.Label9.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label9.Location = New System.Drawing.Point(8, 40)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(88, 24)
        Me.Label9.TabIndex = 59
        Me.Label9.Text = "청구서"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label10.ForeColor = System.Drawing.Color.DimGray
        Me.Label10.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label10.Location = New System.Drawing.Point(8, 72)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(88, 24)
        Me.Label10.TabIndex = 61
        Me.Label10.Text = "영수증"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label13.ForeColor = System.Drawing.Color.DimGray
        Me.Label13.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label13.Location = New System.Drawing.Point(8, 136)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(88, 24)
        Me.Label13.TabIndex = 64
        Me.Label13.Text = "출력물"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkPrintTF
        '
        Me.chkPrintTF.BackColor = System.Drawing.Color.Transparent
        Me.chkPrintTF.Checked = False
        Me.chkPrintTF.EventEnabled = True
        Me.chkPrintTF.fnGetText = "영수증"
        Me.chkPrintTF.Location = New System.Drawing.Point(104, 136)
        Me.chkPrintTF.Name = "chkPrintTF"
        Me.chkPrintTF.Size = New System.Drawing.Size(120, 24)
        Me.chkPrintTF.TabIndex = 65
        '
        'chkCashReceiptTF
        '
        Me.chkCashReceiptTF.BackColor = System.Drawing.Color.Transparent
        Me.chkCashReceiptTF.Checked = False
        Me.chkCashReceiptTF.EventEnabled = True
        Me.chkCashReceiptTF.fnGetText = "현금영수증"
        Me.chkCashReceiptTF.Location = New System.Drawing.Point(104, 72)
        Me.chkCashReceiptTF.Name = "chkCashReceiptTF"
        Me.chkCashReceiptTF.Size = New System.Drawing.Size(120, 24)
        Me.chkCashReceiptTF.TabIndex = 62
        '
        'chkCashCreditTF
        '
        Me.chkCashCreditTF.BackColor = System.Drawing.Color.Transparent
        Me.chkCashCreditTF.Checked = False
        Me.chkCashCreditTF.EventEnabled = True
        Me.chkCashCreditTF.fnGetText = "청구서 거래"
        Me.chkCashCreditTF.Location = New System.Drawing.Point(104, 40)
        Me.chkCashCreditTF.Name = "chkCashCreditTF"
        Me.chkCashCreditTF.Size = New System.Drawing.Size(120, 24)
        Me.chkCashCreditTF.TabIndex = 60
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label14.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label14.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label14.Location = New System.Drawing.Point(8, 8)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(216, 23)
        Me.Label14.TabIndex = 1
        Me.Label14.Text = "영수증 출력"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlCharge
        '
        Me.pnlCharge.Controls.Add(Me.Label16)
        Me.pnlCharge.Controls.Add(Me.txtTakePrice)
        Me.pnlCharge.Controls.Add(Me.Label15)
        Me.pnlCharge.Controls.Add(Me.txtChargePrice)
        Me.pnlCharge.Controls.Add(Me.Label19)
        Me.pnlCharge.fnSetDiameter = 0
        Me.pnlCharge.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.pnlCharge.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.pnlCharge.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.pnlCharge.Location = New System.Drawing.Point(504, 328)
        Me.pnlCharge.Name = "pnlCharge"
        Me.pnlCharge.Size = New System.Drawing.Size(360, 168)
        Me.pnlCharge.TabIndex = 5
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label16.ForeColor = System.Drawing.Color.DimGray
        Me.Label16.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label16.Location = New System.Drawing.Point(8, 72)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(88, 24)
        Me.Label16.TabIndex = 51
        Me.Label16.Text = "거스름돈"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtTakePrice
        '
        Me.txtTakePrice.BackColor = System.Drawing.Color.White
        Me.txtTakePrice.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtTakePrice.ForeColor = System.Drawing.Color.Black
        Me.txtTakePrice.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtTakePrice.Location = New System.Drawing.Point(104, 40)
        Me.txtTakePrice.MaxLength = 10
        Me.txtTakePrice.Name = "txtTakePrice"
        Me.txtTakePrice.SetBackColor = System.Drawing.Color.White
        Me.txtTakePrice.SetBackColorChange = True
        Me.txtTakePrice.SetEnterToTabTF = False
        Me.txtTakePrice.SetForeColor = System.Drawing.Color.Black
        Me.txtTakePrice.SetInputAutoComma = True
        Me.txtTakePrice.SetInputDecimalPoint = False
        Me.txtTakePrice.SetInputMinus = False
        Me.txtTakePrice.SetInputNumber = True
        Me.txtTakePrice.SetInputPlus = False
        Me.txtTakePrice.Size = New System.Drawing.Size(120, 25)
        Me.txtTakePrice.TabIndex = 49
        Me.txtTakePrice.Text = "0"
        Me.txtTakePrice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTakePrice.TextDefault = ""
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label15.ForeColor = System.Drawing.Color.DimGray
        Me.Label15.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label15.Location = New System.Drawing.Point(8, 40)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(88, 24)
        Me.Label15.TabIndex = 48
        Me.Label15.Text = "받은 금액"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtChargePrice
        '
        Me.txtChargePrice.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtChargePrice.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtChargePrice.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtChargePrice.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtChargePrice.Location = New System.Drawing.Point(104, 72)
        Me.txtChargePrice.Name = "txtChargePrice"
        Me.txtChargePrice.Size = New System.Drawing.Size(120, 24)
        Me.txtChargePrice.TabIndex = 50
        Me.txtChargePrice.Text = "0"
        Me.txtChargePrice.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label19.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label19.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label19.Location = New System.Drawing.Point(8, 8)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(216, 23)
        Me.Label19.TabIndex = 1
        Me.Label19.Text = "거스름돈 계산기"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtSumPrice
        '
        Me.txtSumPrice.BackColor = System.Drawing.Color.AliceBlue
        Me.txtSumPrice.Font = New System.Drawing.Font("맑은 고딕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtSumPrice.ForeColor = System.Drawing.Color.DodgerBlue
        Me.txtSumPrice.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtSumPrice.Location = New System.Drawing.Point(104, 40)
        Me.txtSumPrice.Name = "txtSumPrice"
        Me.txtSumPrice.Size = New System.Drawing.Size(120, 24)
        Me.txtSumPrice.TabIndex = 53
        Me.txtSumPrice.Text = "0"
        Me.txtSumPrice.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label20.ForeColor = System.Drawing.Color.DimGray
        Me.Label20.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label20.Location = New System.Drawing.Point(8, 248)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(88, 24)
        Me.Label20.TabIndex = 54
        Me.Label20.Text = "보유 포인트"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMemberPoint
        '
        Me.txtMemberPoint.BackColor = System.Drawing.Color.White
        Me.txtMemberPoint.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtMemberPoint.ForeColor = System.Drawing.Color.Black
        Me.txtMemberPoint.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtMemberPoint.Location = New System.Drawing.Point(104, 248)
        Me.txtMemberPoint.MaxLength = 10
        Me.txtMemberPoint.Name = "txtMemberPoint"
        Me.txtMemberPoint.ReadOnly = True
        Me.txtMemberPoint.SetBackColor = System.Drawing.Color.White
        Me.txtMemberPoint.SetBackColorChange = True
        Me.txtMemberPoint.SetEnterToTabTF = False
        Me.txtMemberPoint.SetForeColor = System.Drawing.Color.Black
        Me.txtMemberPoint.SetInputAutoComma = True
        Me.txtMemberPoint.SetInputDecimalPoint = False
        Me.txtMemberPoint.SetInputMinus = False
        Me.txtMemberPoint.SetInputNumber = True
        Me.txtMemberPoint.SetInputPlus = False
        Me.txtMemberPoint.Size = New System.Drawing.Size(120, 25)
        Me.txtMemberPoint.TabIndex = 55
        Me.txtMemberPoint.Text = "0"
        Me.txtMemberPoint.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtMemberPoint.TextDefault = ""
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label17.ForeColor = System.Drawing.Color.DimGray
        Me.Label17.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label17.Location = New System.Drawing.Point(8, 104)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(88, 24)
        Me.Label17.TabIndex = 57
        Me.Label17.Text = "미납"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPayUncollect
        '
        Me.txtPayUncollect.BackColor = System.Drawing.Color.FloralWhite
        Me.txtPayUncollect.Font = New System.Drawing.Font("맑은 고딕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtPayUncollect.ForeColor = System.Drawing.Color.DarkOrange
        Me.txtPayUncollect.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtPayUncollect.Location = New System.Drawing.Point(104, 104)
        Me.txtPayUncollect.Name = "txtPayUncollect"
        Me.txtPayUncollect.Size = New System.Drawing.Size(120, 24)
        Me.txtPayUncollect.TabIndex = 58
        Me.txtPayUncollect.Text = "0"
        Me.txtPayUncollect.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'rcPriceError
        '
        Me.rcPriceError.BackColor = System.Drawing.Color.Transparent
        Me.rcPriceError.fnSetText = "납부 금액이 결제할 금액보다 더 많습니다."
        Me.rcPriceError.Location = New System.Drawing.Point(312, 508)
        Me.rcPriceError.Name = "rcPriceError"
        Me.rcPriceError.Size = New System.Drawing.Size(328, 24)
        Me.rcPriceError.TabIndex = 59
        Me.rcPriceError.Visible = False
        '
        'chkSameAccountDateTF
        '
        Me.chkSameAccountDateTF.BackColor = System.Drawing.Color.Transparent
        Me.chkSameAccountDateTF.Checked = True
        Me.chkSameAccountDateTF.EventEnabled = True
        Me.chkSameAccountDateTF.fnGetText = "판매일과 같음"
        Me.chkSameAccountDateTF.Location = New System.Drawing.Point(360, 360)
        Me.chkSameAccountDateTF.Name = "chkSameAccountDateTF"
        Me.chkSameAccountDateTF.Size = New System.Drawing.Size(120, 24)
        Me.chkSameAccountDateTF.TabIndex = 59
        '
        'btnPayMethod4
        '
        Me.btnPayMethod4.ForeColor = System.Drawing.Color.White
        Me.btnPayMethod4.Location = New System.Drawing.Point(296, 184)
        Me.btnPayMethod4.Name = "btnPayMethod4"
        Me.btnPayMethod4.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Blue
        Me.btnPayMethod4.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnPayMethod4.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnPayMethod4.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnPayMethod4.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnPayMethod4.SetFocusMark = True
        Me.btnPayMethod4.SetImageXGap = 0
        Me.btnPayMethod4.SetImageYGap = 0
        Me.btnPayMethod4.SetLeftRounding = True
        Me.btnPayMethod4.SetOnOff = False
        Me.btnPayMethod4.SetRightRounding = True
        Me.btnPayMethod4.SetSubTextMode = False
        Me.btnPayMethod4.SetXGap = 0
        Me.btnPayMethod4.SetYGap = 0
        Me.btnPayMethod4.Size = New System.Drawing.Size(56, 24)
        Me.btnPayMethod4.TabIndex = 64
        Me.btnPayMethod4.Text = "기타"
        Me.btnPayMethod4.UseVisualStyleBackColor = True
        '
        'btnPayMethod3
        '
        Me.btnPayMethod3.ForeColor = System.Drawing.Color.White
        Me.btnPayMethod3.Location = New System.Drawing.Point(232, 184)
        Me.btnPayMethod3.Name = "btnPayMethod3"
        Me.btnPayMethod3.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Blue
        Me.btnPayMethod3.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnPayMethod3.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnPayMethod3.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnPayMethod3.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnPayMethod3.SetFocusMark = True
        Me.btnPayMethod3.SetImageXGap = 0
        Me.btnPayMethod3.SetImageYGap = 0
        Me.btnPayMethod3.SetLeftRounding = True
        Me.btnPayMethod3.SetOnOff = False
        Me.btnPayMethod3.SetRightRounding = True
        Me.btnPayMethod3.SetSubTextMode = False
        Me.btnPayMethod3.SetXGap = 0
        Me.btnPayMethod3.SetYGap = 0
        Me.btnPayMethod3.Size = New System.Drawing.Size(56, 24)
        Me.btnPayMethod3.TabIndex = 63
        Me.btnPayMethod3.Text = "무통장"
        Me.btnPayMethod3.UseVisualStyleBackColor = True
        '
        'btnPayMethod2
        '
        Me.btnPayMethod2.ForeColor = System.Drawing.Color.White
        Me.btnPayMethod2.Location = New System.Drawing.Point(168, 184)
        Me.btnPayMethod2.Name = "btnPayMethod2"
        Me.btnPayMethod2.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Blue
        Me.btnPayMethod2.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnPayMethod2.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnPayMethod2.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnPayMethod2.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnPayMethod2.SetFocusMark = True
        Me.btnPayMethod2.SetImageXGap = 0
        Me.btnPayMethod2.SetImageYGap = 0
        Me.btnPayMethod2.SetLeftRounding = True
        Me.btnPayMethod2.SetOnOff = False
        Me.btnPayMethod2.SetRightRounding = True
        Me.btnPayMethod2.SetSubTextMode = False
        Me.btnPayMethod2.SetXGap = 0
        Me.btnPayMethod2.SetYGap = 0
        Me.btnPayMethod2.Size = New System.Drawing.Size(56, 24)
        Me.btnPayMethod2.TabIndex = 62
        Me.btnPayMethod2.Text = "카드"
        Me.btnPayMethod2.UseVisualStyleBackColor = True
        '
        'btnPayMethod1
        '
        Me.btnPayMethod1.ForeColor = System.Drawing.Color.White
        Me.btnPayMethod1.Location = New System.Drawing.Point(104, 184)
        Me.btnPayMethod1.Name = "btnPayMethod1"
        Me.btnPayMethod1.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Blue
        Me.btnPayMethod1.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnPayMethod1.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnPayMethod1.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnPayMethod1.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnPayMethod1.SetFocusMark = True
        Me.btnPayMethod1.SetImageXGap = 0
        Me.btnPayMethod1.SetImageYGap = 0
        Me.btnPayMethod1.SetLeftRounding = True
        Me.btnPayMethod1.SetOnOff = True
        Me.btnPayMethod1.SetRightRounding = True
        Me.btnPayMethod1.SetSubTextMode = False
        Me.btnPayMethod1.SetXGap = 0
        Me.btnPayMethod1.SetYGap = 0
        Me.btnPayMethod1.Size = New System.Drawing.Size(56, 24)
        Me.btnPayMethod1.TabIndex = 61
        Me.btnPayMethod1.Text = "현금"
        Me.btnPayMethod1.UseVisualStyleBackColor = True
        '
        'lblPayMethod
        '
        Me.lblPayMethod.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblPayMethod.ForeColor = System.Drawing.Color.DimGray
        Me.lblPayMethod.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPayMethod.Location = New System.Drawing.Point(8, 184)
        Me.lblPayMethod.Name = "lblPayMethod"
        Me.lblPayMethod.Size = New System.Drawing.Size(88, 24)
        Me.lblPayMethod.TabIndex = 60
        Me.lblPayMethod.Text = "납부 방법"
        Me.lblPayMethod.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkPointUseTF
        '
        Me.chkPointUseTF.BackColor = System.Drawing.Color.Transparent
        Me.chkPointUseTF.Checked = False
        Me.chkPointUseTF.EventEnabled = True
        Me.chkPointUseTF.fnGetText = "사용"
        Me.chkPointUseTF.Location = New System.Drawing.Point(232, 280)
        Me.chkPointUseTF.Name = "chkPointUseTF"
        Me.chkPointUseTF.Size = New System.Drawing.Size(120, 24)
        Me.chkPointUseTF.TabIndex = 65
        '
        'btnInnoPayReq
        '
        Me.btnInnoPayReq.ForeColor = System.Drawing.Color.White
        Me.btnInnoPayReq.Location = New System.Drawing.Point(360, 184)
        Me.btnInnoPayReq.Name = "btnInnoPayReq"
        Me.btnInnoPayReq.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Blue
        Me.btnInnoPayReq.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnInnoPayReq.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnInnoPayReq.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnInnoPayReq.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnInnoPayReq.SetFocusMark = True
        Me.btnInnoPayReq.SetImageXGap = 0
        Me.btnInnoPayReq.SetImageYGap = 0
        Me.btnInnoPayReq.SetLeftRounding = True
        Me.btnInnoPayReq.SetOnOff = False
        Me.btnInnoPayReq.SetRightRounding = True
        Me.btnInnoPayReq.SetSubTextMode = False
        Me.btnInnoPayReq.SetXGap = 0
        Me.btnInnoPayReq.SetYGap = 0
        Me.btnInnoPayReq.Size = New System.Drawing.Size(120, 24)
        Me.btnInnoPayReq.TabIndex = 66
        Me.btnInnoPayReq.Text = "비대면 결제 요청"
        Me.btnInnoPayReq.UseVisualStyleBackColor = True
        Me.btnInnoPayReq.Visible = False
        '
        'pnlInnoPayOn
        '
        Me.pnlInnoPayOn.BackColor = System.Drawing.Color.Transparent
        Me.pnlInnoPayOn.BackgroundImage = CType(resources.GetObject("pnlInnoPayOn.BackgroundImage"), System.Drawing.Image)
        Me.pnlInnoPayOn.Location = New System.Drawing.Point(316, 93)
        Me.pnlInnoPayOn.Name = "pnlInnoPayOn"
        Me.pnlInnoPayOn.Size = New System.Drawing.Size(163, 79)
        Me.pnlInnoPayOn.TabIndex = 67
        Me.pnlInnoPayOn.Visible = False
        '
        'frmMemberPaymentAddMethod
        '
        Me.ClientSize = New System.Drawing.Size(872, 544)
        Me.Controls.Add(Me.rcPriceError)
        Me.Controls.Add(Me.pnlCharge)
        Me.Controls.Add(Me.pnlReceipt)
        Me.Controls.Add(Me.pnlPoint)
        Me.Name = "frmMemberPaymentAddMethod"
        Me.Text = "결제 정보 등록"
        Me.Controls.SetChildIndex(Me.pnlPoint, 0)
        Me.Controls.SetChildIndex(Me.pnlReceipt, 0)
        Me.Controls.SetChildIndex(Me.pnlMain, 0)
        Me.Controls.SetChildIndex(Me.btnOk, 0)
        Me.Controls.SetChildIndex(Me.btnCancel, 0)
        Me.Controls.SetChildIndex(Me.pnlCharge, 0)
        Me.Controls.SetChildIndex(Me.rcPriceError, 0)
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlPoint.ResumeLayout(False)
        Me.pnlPoint.PerformLayout()
        Me.pnlReceipt.ResumeLayout(False)
        Me.pnlCharge.ResumeLayout(False)
        Me.pnlCharge.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblPayTitle As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents txtSalePrice As Label
    Friend WithEvents RcDottedLine1 As RiverControl.rcDottedLine
    Friend WithEvents txtPayPrice As Label
    Friend WithEvents lblPayPrice As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents cboBank As RiverControl.RiverCombo
    Friend WithEvents cboCreditInstall As RiverControl.RiverCombo
    Friend WithEvents txtMemberUsePoint As RiverControl.RiverTextBox
    Friend WithEvents Label12 As Label
    Friend WithEvents RcDottedLine2 As RiverControl.rcDottedLine
    Friend WithEvents dtpPayTime As DateTimePicker
    Friend WithEvents dtpSellTime As DateTimePicker
    Friend WithEvents dtpSellDate As DateTimePicker
    Friend WithEvents Label18 As Label
    Friend WithEvents dtpPayDate As DateTimePicker
    Friend WithEvents lblPayDate As Label
    Friend WithEvents cboPaymentUserName As RiverControl.RiverCombo
    Friend WithEvents lblPaymentUserName As Label
    Friend WithEvents txtMemo As RiverControl.RiverTextBox
    Friend WithEvents lblMemo As Label
    Friend WithEvents pnlPoint As RiverControl.RiverPanel
    Friend WithEvents Label4 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents txtPointDeposit As RiverControl.RiverTextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents chkPointReqTF As RiverControl.rcCheckBox
    Friend WithEvents pnlReceipt As RiverControl.RiverPanel
    Friend WithEvents Label14 As Label
    Friend WithEvents cboCashReceiptConsumer As RiverControl.RiverCombo
    Friend WithEvents chkTaxReceiptTF As RiverControl.rcCheckBox
    Friend WithEvents Label9 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents chkPrintTF As RiverControl.rcCheckBox
    Friend WithEvents chkCashReceiptTF As RiverControl.rcCheckBox
    Friend WithEvents chkCashCreditTF As RiverControl.rcCheckBox
    Friend WithEvents pnlCharge As RiverControl.RiverPanel
    Friend WithEvents Label19 As Label
    Friend WithEvents txtSumPrice As Label
    Friend WithEvents Label16 As Label
    Friend WithEvents txtTakePrice As RiverControl.RiverTextBox
    Friend WithEvents Label15 As Label
    Friend WithEvents txtChargePrice As Label
    Friend WithEvents txtMemberPoint As RiverControl.RiverTextBox
    Friend WithEvents Label20 As Label
    Friend WithEvents Label17 As Label
    Friend WithEvents txtPayUncollect As Label
    Friend WithEvents rcPriceError As RiverControl.rcCommentLabel
    Friend WithEvents chkSameAccountDateTF As RiverControl.rcCheckBox
    Friend WithEvents btnPayMethod4 As RiverControl.RiverButton
    Friend WithEvents btnPayMethod3 As RiverControl.RiverButton
    Friend WithEvents btnPayMethod2 As RiverControl.RiverButton
    Friend WithEvents btnPayMethod1 As RiverControl.RiverButton
    Friend WithEvents lblPayMethod As Label
    Friend WithEvents chkAutoPointTF As RiverControl.rcSwitch
    Friend WithEvents chkPointDepositTF As RiverControl.rcSwitch
    Friend WithEvents chkPointUseTF As RiverControl.rcCheckBox
    Friend WithEvents btnInnoPayReq As RiverControl.RiverButton
    Friend WithEvents cboPayExpDate As RiverControl.RiverCombo
    Friend WithEvents pnlInnoPayOn As Panel
    Friend WithEvents btnPointDepositFixed As RiverControl.RiverButton
End Class
