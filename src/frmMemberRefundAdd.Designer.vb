<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMemberRefundAdd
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMemberRefundAdd))
        Me.UcSideMemberInfo1 = New RenriLia.ucSideMemberInfo()
        Me.lblFormTitle = New System.Windows.Forms.Label()
        Me.txtProductName = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblLimitDate = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.RcDottedLine2 = New RiverControl.rcDottedLine()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtRefundSale = New RiverControl.RiverTextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.txtRefundPrice = New RiverControl.RiverTextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.dtpRefundTime = New System.Windows.Forms.DateTimePicker()
        Me.dtpRefundDate = New System.Windows.Forms.DateTimePicker()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.cboBank = New RiverControl.RiverCombo()
        Me.cboPayMethod = New RiverControl.RiverCombo()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.cboPaymentUserName = New RiverControl.RiverCombo()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txtEtcMemo = New RiverControl.RiverTextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.chkPointCancelTF = New RiverControl.rcCheckBox()
        Me.chkServiceEndTF = New RiverControl.rcCheckBox()
        Me.btnSale5per = New RiverControl.RiverButton()
        Me.btnSale10per = New RiverControl.RiverButton()
        Me.btnSale15per = New RiverControl.RiverButton()
        Me.btnSale20per = New RiverControl.RiverButton()
        Me.rcCalDay = New RiverControl.rcSwitch()
        Me.rcCeiling = New RiverControl.rcSwitch()
        Me.txtSalePrice = New System.Windows.Forms.Label()
        Me.txtUnPayPrice = New System.Windows.Forms.Label()
        Me.txtPayPrice = New System.Windows.Forms.Label()
        Me.txtPayMethod = New System.Windows.Forms.Label()
        Me.txtPayDate = New System.Windows.Forms.Label()
        Me.txtLimitDate = New System.Windows.Forms.Label()
        Me.txtRemainCount = New System.Windows.Forms.Label()
        Me.txtRefundCount = New RiverControl.RiverTextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtPayCount = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txtOptionName = New System.Windows.Forms.Label()
        Me.chkTaxReceiptTF = New RiverControl.rcCheckBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.chkPrintTF = New RiverControl.rcCheckBox()
        Me.chkCashReceiptTF = New RiverControl.rcCheckBox()
        Me.btnSale25per = New RiverControl.RiverButton()
        Me.btnSale30per = New RiverControl.RiverButton()
        Me.txtPayPoint = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.txtRefundPoint = New RiverControl.RiverTextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(688, 648)
        Me.btnCancel.TabIndex = 3
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(576, 648)
        Me.btnOk.TabIndex = 2
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.txtRefundPoint)
        Me.pnlMain.Controls.Add(Me.Label5)
        Me.pnlMain.Controls.Add(Me.txtPayPoint)
        Me.pnlMain.Controls.Add(Me.Label21)
        Me.pnlMain.Controls.Add(Me.btnSale30per)
        Me.pnlMain.Controls.Add(Me.btnSale25per)
        Me.pnlMain.Controls.Add(Me.chkTaxReceiptTF)
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Controls.Add(Me.Label19)
        Me.pnlMain.Controls.Add(Me.chkPrintTF)
        Me.pnlMain.Controls.Add(Me.chkCashReceiptTF)
        Me.pnlMain.Controls.Add(Me.txtOptionName)
        Me.pnlMain.Controls.Add(Me.txtPayCount)
        Me.pnlMain.Controls.Add(Me.Label17)
        Me.pnlMain.Controls.Add(Me.txtRefundCount)
        Me.pnlMain.Controls.Add(Me.Label12)
        Me.pnlMain.Controls.Add(Me.txtRemainCount)
        Me.pnlMain.Controls.Add(Me.txtLimitDate)
        Me.pnlMain.Controls.Add(Me.txtPayDate)
        Me.pnlMain.Controls.Add(Me.txtPayMethod)
        Me.pnlMain.Controls.Add(Me.txtPayPrice)
        Me.pnlMain.Controls.Add(Me.txtUnPayPrice)
        Me.pnlMain.Controls.Add(Me.txtSalePrice)
        Me.pnlMain.Controls.Add(Me.rcCeiling)
        Me.pnlMain.Controls.Add(Me.rcCalDay)
        Me.pnlMain.Controls.Add(Me.btnSale20per)
        Me.pnlMain.Controls.Add(Me.btnSale15per)
        Me.pnlMain.Controls.Add(Me.btnSale10per)
        Me.pnlMain.Controls.Add(Me.btnSale5per)
        Me.pnlMain.Controls.Add(Me.chkServiceEndTF)
        Me.pnlMain.Controls.Add(Me.chkPointCancelTF)
        Me.pnlMain.Controls.Add(Me.Label11)
        Me.pnlMain.Controls.Add(Me.cboPaymentUserName)
        Me.pnlMain.Controls.Add(Me.Label16)
        Me.pnlMain.Controls.Add(Me.txtEtcMemo)
        Me.pnlMain.Controls.Add(Me.Label10)
        Me.pnlMain.Controls.Add(Me.dtpRefundTime)
        Me.pnlMain.Controls.Add(Me.dtpRefundDate)
        Me.pnlMain.Controls.Add(Me.Label18)
        Me.pnlMain.Controls.Add(Me.cboBank)
        Me.pnlMain.Controls.Add(Me.cboPayMethod)
        Me.pnlMain.Controls.Add(Me.Label8)
        Me.pnlMain.Controls.Add(Me.txtRefundPrice)
        Me.pnlMain.Controls.Add(Me.Label7)
        Me.pnlMain.Controls.Add(Me.txtRefundSale)
        Me.pnlMain.Controls.Add(Me.Label23)
        Me.pnlMain.Controls.Add(Me.Label3)
        Me.pnlMain.Controls.Add(Me.RcDottedLine2)
        Me.pnlMain.Controls.Add(Me.lblLimitDate)
        Me.pnlMain.Controls.Add(Me.Label9)
        Me.pnlMain.Controls.Add(Me.txtProductName)
        Me.pnlMain.Controls.Add(Me.Label15)
        Me.pnlMain.Controls.Add(Me.Label13)
        Me.pnlMain.Controls.Add(Me.Label6)
        Me.pnlMain.Controls.Add(Me.Label1)
        Me.pnlMain.Controls.Add(Me.Label4)
        Me.pnlMain.Controls.Add(Me.Label2)
        Me.pnlMain.Controls.Add(Me.lblFormTitle)
        Me.pnlMain.Location = New System.Drawing.Point(248, 8)
        Me.pnlMain.Size = New System.Drawing.Size(544, 632)
        Me.pnlMain.TabIndex = 1
        '
        'UcSideMemberInfo1
        '
        Me.UcSideMemberInfo1.BackColor = System.Drawing.Color.White
        Me.UcSideMemberInfo1.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.UcSideMemberInfo1.intCounselApply = 0
        Me.UcSideMemberInfo1.intCounselDoing = 0
        Me.UcSideMemberInfo1.Location = New System.Drawing.Point(8, 8)
        Me.UcSideMemberInfo1.Name = "UcSideMemberInfo1"
        Me.UcSideMemberInfo1.Size = New System.Drawing.Size(232, 632)
        Me.UcSideMemberInfo1.TabIndex = 0
        '
        'lblFormTitle
        '
        Me.lblFormTitle.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblFormTitle.BackColor = System.Drawing.Color.Transparent
        Me.lblFormTitle.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.lblFormTitle.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblFormTitle.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFormTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblFormTitle.Name = "lblFormTitle"
        Me.lblFormTitle.Size = New System.Drawing.Size(528, 23)
        Me.lblFormTitle.TabIndex = 0
        Me.lblFormTitle.Text = "회원 환불"
        Me.lblFormTitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtProductName
        '
        Me.txtProductName.BackColor = System.Drawing.Color.Transparent
        Me.txtProductName.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtProductName.ForeColor = System.Drawing.Color.Black
        Me.txtProductName.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtProductName.Location = New System.Drawing.Point(120, 40)
        Me.txtProductName.Name = "txtProductName"
        Me.txtProductName.Size = New System.Drawing.Size(416, 24)
        Me.txtProductName.TabIndex = 3
        Me.txtProductName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label15.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.Label15.ForeColor = System.Drawing.Color.DimGray
        Me.Label15.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label15.Location = New System.Drawing.Point(8, 136)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(104, 24)
        Me.Label15.TabIndex = 10
        Me.Label15.Text = "미납 금액"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label13.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.Label13.ForeColor = System.Drawing.Color.DimGray
        Me.Label13.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label13.Location = New System.Drawing.Point(8, 104)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(104, 24)
        Me.Label13.TabIndex = 8
        Me.Label13.Text = "할인 금액"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label6.ForeColor = System.Drawing.Color.DimGray
        Me.Label6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label6.Location = New System.Drawing.Point(280, 104)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(104, 24)
        Me.Label6.TabIndex = 16
        Me.Label6.Text = "납부 일자"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(8, 40)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 24)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "상품"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label4.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.Label4.ForeColor = System.Drawing.Color.DimGray
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.Location = New System.Drawing.Point(8, 200)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(104, 24)
        Me.Label4.TabIndex = 12
        Me.Label4.Text = "결제 금액"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.ForeColor = System.Drawing.Color.DimGray
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Location = New System.Drawing.Point(280, 72)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(104, 24)
        Me.Label2.TabIndex = 14
        Me.Label2.Text = "납부 방법"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblLimitDate
        '
        Me.lblLimitDate.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblLimitDate.ForeColor = System.Drawing.Color.DimGray
        Me.lblLimitDate.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLimitDate.Location = New System.Drawing.Point(280, 136)
        Me.lblLimitDate.Name = "lblLimitDate"
        Me.lblLimitDate.Size = New System.Drawing.Size(104, 24)
        Me.lblLimitDate.TabIndex = 18
        Me.lblLimitDate.Text = "만기 일자"
        Me.lblLimitDate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label9.ForeColor = System.Drawing.Color.DimGray
        Me.Label9.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label9.Location = New System.Drawing.Point(280, 167)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(104, 24)
        Me.Label9.TabIndex = 20
        Me.Label9.Text = "남은 쿠폰"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RcDottedLine2
        '
        Me.RcDottedLine2.BackColor = System.Drawing.Color.Transparent
        Me.RcDottedLine2.BackgroundImage = CType(resources.GetObject("RcDottedLine2.BackgroundImage"), System.Drawing.Image)
        Me.RcDottedLine2.Location = New System.Drawing.Point(8, 232)
        Me.RcDottedLine2.Name = "RcDottedLine2"
        Me.RcDottedLine2.Size = New System.Drawing.Size(528, 9)
        Me.RcDottedLine2.TabIndex = 22
        Me.RcDottedLine2.TabStop = False
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(8, 248)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(88, 24)
        Me.Label3.TabIndex = 23
        Me.Label3.Text = "환불 정보"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtRefundSale
        '
        Me.txtRefundSale.BackColor = System.Drawing.Color.White
        Me.txtRefundSale.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtRefundSale.ForeColor = System.Drawing.Color.Black
        Me.txtRefundSale.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtRefundSale.Location = New System.Drawing.Point(120, 312)
        Me.txtRefundSale.MaxLength = 10
        Me.txtRefundSale.Name = "txtRefundSale"
        Me.txtRefundSale.SetBackColor = System.Drawing.Color.White
        Me.txtRefundSale.SetBackColorChange = False
        Me.txtRefundSale.SetEnterToTabTF = False
        Me.txtRefundSale.SetForeColor = System.Drawing.Color.Black
        Me.txtRefundSale.SetInputAutoComma = True
        Me.txtRefundSale.SetInputDecimalPoint = False
        Me.txtRefundSale.SetInputMinus = True
        Me.txtRefundSale.SetInputNumber = True
        Me.txtRefundSale.SetInputPlus = False
        Me.txtRefundSale.Size = New System.Drawing.Size(128, 25)
        Me.txtRefundSale.TabIndex = 27
        Me.txtRefundSale.Text = "0"
        Me.txtRefundSale.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtRefundSale.TextDefault = ""
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label23.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.Label23.ForeColor = System.Drawing.Color.DimGray
        Me.Label23.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label23.Location = New System.Drawing.Point(8, 312)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(104, 24)
        Me.Label23.TabIndex = 26
        Me.Label23.Text = "기본 공제"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtRefundPrice
        '
        Me.txtRefundPrice.BackColor = System.Drawing.Color.White
        Me.txtRefundPrice.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtRefundPrice.ForeColor = System.Drawing.Color.OrangeRed
        Me.txtRefundPrice.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtRefundPrice.Location = New System.Drawing.Point(120, 376)
        Me.txtRefundPrice.MaxLength = 10
        Me.txtRefundPrice.Name = "txtRefundPrice"
        Me.txtRefundPrice.SetBackColor = System.Drawing.Color.White
        Me.txtRefundPrice.SetBackColorChange = False
        Me.txtRefundPrice.SetEnterToTabTF = False
        Me.txtRefundPrice.SetForeColor = System.Drawing.Color.OrangeRed
        Me.txtRefundPrice.SetInputAutoComma = True
        Me.txtRefundPrice.SetInputDecimalPoint = False
        Me.txtRefundPrice.SetInputMinus = True
        Me.txtRefundPrice.SetInputNumber = True
        Me.txtRefundPrice.SetInputPlus = False
        Me.txtRefundPrice.Size = New System.Drawing.Size(128, 25)
        Me.txtRefundPrice.TabIndex = 33
        Me.txtRefundPrice.Text = "0"
        Me.txtRefundPrice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtRefundPrice.TextDefault = ""
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label7.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.Label7.ForeColor = System.Drawing.Color.DimGray
        Me.Label7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label7.Location = New System.Drawing.Point(8, 376)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(104, 24)
        Me.Label7.TabIndex = 32
        Me.Label7.Text = "환불 금액"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'dtpRefundTime
        '
        Me.dtpRefundTime.CustomFormat = "HH:mm"
        Me.dtpRefundTime.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpRefundTime.Location = New System.Drawing.Point(256, 440)
        Me.dtpRefundTime.Name = "dtpRefundTime"
        Me.dtpRefundTime.ShowUpDown = True
        Me.dtpRefundTime.Size = New System.Drawing.Size(136, 25)
        Me.dtpRefundTime.TabIndex = 41
        '
        'dtpRefundDate
        '
        Me.dtpRefundDate.CustomFormat = "yyyy-MM-dd"
        Me.dtpRefundDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpRefundDate.Location = New System.Drawing.Point(120, 440)
        Me.dtpRefundDate.Name = "dtpRefundDate"
        Me.dtpRefundDate.Size = New System.Drawing.Size(128, 25)
        Me.dtpRefundDate.TabIndex = 40
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label18.ForeColor = System.Drawing.Color.DimGray
        Me.Label18.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label18.Location = New System.Drawing.Point(8, 440)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(104, 24)
        Me.Label18.TabIndex = 39
        Me.Label18.Text = "환불 일자"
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
        Me.cboBank.Location = New System.Drawing.Point(256, 408)
        Me.cboBank.Name = "cboBank"
        Me.cboBank.Size = New System.Drawing.Size(136, 25)
        Me.cboBank.TabIndex = 38
        '
        'cboPayMethod
        '
        Me.cboPayMethod.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboPayMethod.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPayMethod.fnSetDefaultTextColor = True
        Me.cboPayMethod.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboPayMethod.ItemHeight = 19
        Me.cboPayMethod.Location = New System.Drawing.Point(120, 408)
        Me.cboPayMethod.Name = "cboPayMethod"
        Me.cboPayMethod.Size = New System.Drawing.Size(128, 25)
        Me.cboPayMethod.TabIndex = 37
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label8.ForeColor = System.Drawing.Color.DimGray
        Me.Label8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label8.Location = New System.Drawing.Point(8, 408)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(104, 24)
        Me.Label8.TabIndex = 36
        Me.Label8.Text = "환불 방법"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboPaymentUserName
        '
        Me.cboPaymentUserName.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboPaymentUserName.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPaymentUserName.fnSetDefaultTextColor = True
        Me.cboPaymentUserName.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboPaymentUserName.ItemHeight = 19
        Me.cboPaymentUserName.Location = New System.Drawing.Point(120, 472)
        Me.cboPaymentUserName.Name = "cboPaymentUserName"
        Me.cboPaymentUserName.Size = New System.Drawing.Size(128, 25)
        Me.cboPaymentUserName.TabIndex = 43
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label16.ForeColor = System.Drawing.Color.DimGray
        Me.Label16.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label16.Location = New System.Drawing.Point(8, 472)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(104, 24)
        Me.Label16.TabIndex = 42
        Me.Label16.Text = "환불자"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtEtcMemo
        '
        Me.txtEtcMemo.BackColor = System.Drawing.Color.White
        Me.txtEtcMemo.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtEtcMemo.ForeColor = System.Drawing.Color.Black
        Me.txtEtcMemo.Location = New System.Drawing.Point(120, 504)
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
        Me.txtEtcMemo.Size = New System.Drawing.Size(416, 25)
        Me.txtEtcMemo.TabIndex = 45
        Me.txtEtcMemo.TextDefault = ""
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label10.ForeColor = System.Drawing.Color.DimGray
        Me.Label10.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label10.Location = New System.Drawing.Point(8, 504)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(104, 24)
        Me.Label10.TabIndex = 44
        Me.Label10.Text = "환불 메모"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label11.ForeColor = System.Drawing.Color.DimGray
        Me.Label11.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label11.Location = New System.Drawing.Point(8, 535)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(104, 24)
        Me.Label11.TabIndex = 46
        Me.Label11.Text = "환불 옵션"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkPointCancelTF
        '
        Me.chkPointCancelTF.BackColor = System.Drawing.Color.Transparent
        Me.chkPointCancelTF.Checked = True
        Me.chkPointCancelTF.EventEnabled = True
        Me.chkPointCancelTF.fnGetText = "포인트 적립 취소"
        Me.chkPointCancelTF.Location = New System.Drawing.Point(120, 536)
        Me.chkPointCancelTF.Name = "chkPointCancelTF"
        Me.chkPointCancelTF.Size = New System.Drawing.Size(136, 23)
        Me.chkPointCancelTF.TabIndex = 47
        '
        'chkServiceEndTF
        '
        Me.chkServiceEndTF.BackColor = System.Drawing.Color.Transparent
        Me.chkServiceEndTF.Checked = True
        Me.chkServiceEndTF.EventEnabled = True
        Me.chkServiceEndTF.fnGetText = "회원권 종료"
        Me.chkServiceEndTF.Location = New System.Drawing.Point(256, 536)
        Me.chkServiceEndTF.Name = "chkServiceEndTF"
        Me.chkServiceEndTF.Size = New System.Drawing.Size(136, 23)
        Me.chkServiceEndTF.TabIndex = 48
        '
        'btnSale5per
        '
        Me.btnSale5per.BackColor = System.Drawing.Color.White
        Me.btnSale5per.ForeColor = System.Drawing.Color.Black
        Me.btnSale5per.Location = New System.Drawing.Point(256, 312)
        Me.btnSale5per.Name = "btnSale5per"
        Me.btnSale5per.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.GrayON
        Me.btnSale5per.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnSale5per.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnSale5per.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnSale5per.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnSale5per.SetFocusMark = True
        Me.btnSale5per.SetImageXGap = 0
        Me.btnSale5per.SetImageYGap = 0
        Me.btnSale5per.SetLeftRounding = True
        Me.btnSale5per.SetOnOff = True
        Me.btnSale5per.SetRightRounding = True
        Me.btnSale5per.SetSubTextMode = False
        Me.btnSale5per.SetXGap = 0
        Me.btnSale5per.SetYGap = 0
        Me.btnSale5per.Size = New System.Drawing.Size(40, 24)
        Me.btnSale5per.TabIndex = 28
        Me.btnSale5per.Text = "5%"
        Me.btnSale5per.UseVisualStyleBackColor = False
        '
        'btnSale10per
        '
        Me.btnSale10per.BackColor = System.Drawing.Color.White
        Me.btnSale10per.ForeColor = System.Drawing.Color.Black
        Me.btnSale10per.Location = New System.Drawing.Point(304, 312)
        Me.btnSale10per.Name = "btnSale10per"
        Me.btnSale10per.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.GrayON
        Me.btnSale10per.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnSale10per.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnSale10per.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnSale10per.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnSale10per.SetFocusMark = True
        Me.btnSale10per.SetImageXGap = 0
        Me.btnSale10per.SetImageYGap = 0
        Me.btnSale10per.SetLeftRounding = True
        Me.btnSale10per.SetOnOff = True
        Me.btnSale10per.SetRightRounding = True
        Me.btnSale10per.SetSubTextMode = False
        Me.btnSale10per.SetXGap = 0
        Me.btnSale10per.SetYGap = 0
        Me.btnSale10per.Size = New System.Drawing.Size(40, 24)
        Me.btnSale10per.TabIndex = 29
        Me.btnSale10per.Text = "10%"
        Me.btnSale10per.UseVisualStyleBackColor = False
        '
        'btnSale15per
        '
        Me.btnSale15per.BackColor = System.Drawing.Color.White
        Me.btnSale15per.ForeColor = System.Drawing.Color.Black
        Me.btnSale15per.Location = New System.Drawing.Point(352, 312)
        Me.btnSale15per.Name = "btnSale15per"
        Me.btnSale15per.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.GrayON
        Me.btnSale15per.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnSale15per.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnSale15per.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnSale15per.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnSale15per.SetFocusMark = True
        Me.btnSale15per.SetImageXGap = 0
        Me.btnSale15per.SetImageYGap = 0
        Me.btnSale15per.SetLeftRounding = True
        Me.btnSale15per.SetOnOff = True
        Me.btnSale15per.SetRightRounding = True
        Me.btnSale15per.SetSubTextMode = False
        Me.btnSale15per.SetXGap = 0
        Me.btnSale15per.SetYGap = 0
        Me.btnSale15per.Size = New System.Drawing.Size(40, 24)
        Me.btnSale15per.TabIndex = 30
        Me.btnSale15per.Text = "15%"
        Me.btnSale15per.UseVisualStyleBackColor = False
        '
        'btnSale20per
        '
        Me.btnSale20per.BackColor = System.Drawing.Color.White
        Me.btnSale20per.ForeColor = System.Drawing.Color.Black
        Me.btnSale20per.Location = New System.Drawing.Point(400, 312)
        Me.btnSale20per.Name = "btnSale20per"
        Me.btnSale20per.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.GrayON
        Me.btnSale20per.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnSale20per.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnSale20per.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnSale20per.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnSale20per.SetFocusMark = True
        Me.btnSale20per.SetImageXGap = 0
        Me.btnSale20per.SetImageYGap = 0
        Me.btnSale20per.SetLeftRounding = True
        Me.btnSale20per.SetOnOff = True
        Me.btnSale20per.SetRightRounding = True
        Me.btnSale20per.SetSubTextMode = False
        Me.btnSale20per.SetXGap = 0
        Me.btnSale20per.SetYGap = 0
        Me.btnSale20per.Size = New System.Drawing.Size(40, 24)
        Me.btnSale20per.TabIndex = 31
        Me.btnSale20per.Text = "20%"
        Me.btnSale20per.UseVisualStyleBackColor = False
        '
        'rcCalDay
        '
        Me.rcCalDay.BackColor = System.Drawing.Color.Transparent
        Me.rcCalDay.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.rcCalDay.Checked = True
        Me.rcCalDay.fn3rdStatus = False
        Me.rcCalDay.fnChecked = True
        Me.rcCalDay.fnSelected = RiverControl.rcSwitch.SWITCH_STATUS.OFF
        Me.rcCalDay.fnSet3rdText = "Center"
        Me.rcCalDay.fnSet3rdValue = "1"
        Me.rcCalDay.fnSetOffText = "전액 환불"
        Me.rcCalDay.fnSetOffValue = "2"
        Me.rcCalDay.fnSetOnText = "일할 계산"
        Me.rcCalDay.fnSetOnValue = "0"
        Me.rcCalDay.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.rcCalDay.Location = New System.Drawing.Point(256, 376)
        Me.rcCalDay.Name = "rcCalDay"
        Me.rcCalDay.Selected = RiverControl.rcSwitch.SWITCH_STATUS.OFF
        Me.rcCalDay.Size = New System.Drawing.Size(136, 24)
        Me.rcCalDay.TabIndex = 34
        '
        'rcCeiling
        '
        Me.rcCeiling.BackColor = System.Drawing.Color.Transparent
        Me.rcCeiling.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.rcCeiling.Checked = True
        Me.rcCeiling.fn3rdStatus = False
        Me.rcCeiling.fnChecked = True
        Me.rcCeiling.fnSelected = RiverControl.rcSwitch.SWITCH_STATUS.OFF
        Me.rcCeiling.fnSet3rdText = "Center"
        Me.rcCeiling.fnSet3rdValue = "1"
        Me.rcCeiling.fnSetOffText = "절사 안함"
        Me.rcCeiling.fnSetOffValue = "2"
        Me.rcCeiling.fnSetOnText = "천원 절사"
        Me.rcCeiling.fnSetOnValue = "0"
        Me.rcCeiling.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.rcCeiling.Location = New System.Drawing.Point(400, 376)
        Me.rcCeiling.Name = "rcCeiling"
        Me.rcCeiling.Selected = RiverControl.rcSwitch.SWITCH_STATUS.OFF
        Me.rcCeiling.Size = New System.Drawing.Size(136, 24)
        Me.rcCeiling.TabIndex = 35
        '
        'txtSalePrice
        '
        Me.txtSalePrice.BackColor = System.Drawing.Color.Transparent
        Me.txtSalePrice.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtSalePrice.ForeColor = System.Drawing.Color.MediumSeaGreen
        Me.txtSalePrice.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtSalePrice.Location = New System.Drawing.Point(120, 104)
        Me.txtSalePrice.Name = "txtSalePrice"
        Me.txtSalePrice.Size = New System.Drawing.Size(144, 24)
        Me.txtSalePrice.TabIndex = 9
        Me.txtSalePrice.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtUnPayPrice
        '
        Me.txtUnPayPrice.BackColor = System.Drawing.Color.Transparent
        Me.txtUnPayPrice.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtUnPayPrice.ForeColor = System.Drawing.Color.DodgerBlue
        Me.txtUnPayPrice.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtUnPayPrice.Location = New System.Drawing.Point(120, 136)
        Me.txtUnPayPrice.Name = "txtUnPayPrice"
        Me.txtUnPayPrice.Size = New System.Drawing.Size(144, 24)
        Me.txtUnPayPrice.TabIndex = 11
        Me.txtUnPayPrice.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPayPrice
        '
        Me.txtPayPrice.BackColor = System.Drawing.Color.Transparent
        Me.txtPayPrice.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtPayPrice.ForeColor = System.Drawing.Color.OrangeRed
        Me.txtPayPrice.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtPayPrice.Location = New System.Drawing.Point(120, 200)
        Me.txtPayPrice.Name = "txtPayPrice"
        Me.txtPayPrice.Size = New System.Drawing.Size(144, 24)
        Me.txtPayPrice.TabIndex = 13
        Me.txtPayPrice.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPayMethod
        '
        Me.txtPayMethod.BackColor = System.Drawing.Color.Transparent
        Me.txtPayMethod.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtPayMethod.ForeColor = System.Drawing.Color.Black
        Me.txtPayMethod.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtPayMethod.Location = New System.Drawing.Point(392, 72)
        Me.txtPayMethod.Name = "txtPayMethod"
        Me.txtPayMethod.Size = New System.Drawing.Size(144, 24)
        Me.txtPayMethod.TabIndex = 15
        Me.txtPayMethod.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPayDate
        '
        Me.txtPayDate.BackColor = System.Drawing.Color.Transparent
        Me.txtPayDate.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtPayDate.ForeColor = System.Drawing.Color.Black
        Me.txtPayDate.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtPayDate.Location = New System.Drawing.Point(392, 104)
        Me.txtPayDate.Name = "txtPayDate"
        Me.txtPayDate.Size = New System.Drawing.Size(144, 24)
        Me.txtPayDate.TabIndex = 17
        Me.txtPayDate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtLimitDate
        '
        Me.txtLimitDate.BackColor = System.Drawing.Color.Transparent
        Me.txtLimitDate.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtLimitDate.ForeColor = System.Drawing.Color.Black
        Me.txtLimitDate.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtLimitDate.Location = New System.Drawing.Point(392, 136)
        Me.txtLimitDate.Name = "txtLimitDate"
        Me.txtLimitDate.Size = New System.Drawing.Size(144, 24)
        Me.txtLimitDate.TabIndex = 19
        Me.txtLimitDate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtRemainCount
        '
        Me.txtRemainCount.BackColor = System.Drawing.Color.Transparent
        Me.txtRemainCount.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtRemainCount.ForeColor = System.Drawing.Color.Black
        Me.txtRemainCount.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtRemainCount.Location = New System.Drawing.Point(392, 168)
        Me.txtRemainCount.Name = "txtRemainCount"
        Me.txtRemainCount.Size = New System.Drawing.Size(144, 24)
        Me.txtRemainCount.TabIndex = 21
        Me.txtRemainCount.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtRefundCount
        '
        Me.txtRefundCount.BackColor = System.Drawing.Color.White
        Me.txtRefundCount.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtRefundCount.ForeColor = System.Drawing.Color.Black
        Me.txtRefundCount.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtRefundCount.Location = New System.Drawing.Point(120, 280)
        Me.txtRefundCount.MaxLength = 10
        Me.txtRefundCount.Name = "txtRefundCount"
        Me.txtRefundCount.SetBackColor = System.Drawing.Color.White
        Me.txtRefundCount.SetBackColorChange = True
        Me.txtRefundCount.SetEnterToTabTF = False
        Me.txtRefundCount.SetForeColor = System.Drawing.Color.Black
        Me.txtRefundCount.SetInputAutoComma = True
        Me.txtRefundCount.SetInputDecimalPoint = False
        Me.txtRefundCount.SetInputMinus = False
        Me.txtRefundCount.SetInputNumber = True
        Me.txtRefundCount.SetInputPlus = False
        Me.txtRefundCount.Size = New System.Drawing.Size(128, 25)
        Me.txtRefundCount.TabIndex = 25
        Me.txtRefundCount.Text = "0"
        Me.txtRefundCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtRefundCount.TextDefault = ""
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label12.ForeColor = System.Drawing.Color.DimGray
        Me.Label12.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label12.Location = New System.Drawing.Point(8, 280)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(104, 24)
        Me.Label12.TabIndex = 24
        Me.Label12.Text = "환불 수량"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPayCount
        '
        Me.txtPayCount.BackColor = System.Drawing.Color.Transparent
        Me.txtPayCount.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtPayCount.ForeColor = System.Drawing.Color.MediumSeaGreen
        Me.txtPayCount.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtPayCount.Location = New System.Drawing.Point(120, 72)
        Me.txtPayCount.Name = "txtPayCount"
        Me.txtPayCount.Size = New System.Drawing.Size(144, 24)
        Me.txtPayCount.TabIndex = 7
        Me.txtPayCount.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label17.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.Label17.ForeColor = System.Drawing.Color.DimGray
        Me.Label17.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label17.Location = New System.Drawing.Point(8, 72)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(104, 24)
        Me.Label17.TabIndex = 6
        Me.Label17.Text = "수량"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtOptionName
        '
        Me.txtOptionName.BackColor = System.Drawing.Color.Transparent
        Me.txtOptionName.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtOptionName.ForeColor = System.Drawing.Color.Black
        Me.txtOptionName.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtOptionName.Location = New System.Drawing.Point(392, 40)
        Me.txtOptionName.Name = "txtOptionName"
        Me.txtOptionName.Size = New System.Drawing.Size(144, 24)
        Me.txtOptionName.TabIndex = 5
        Me.txtOptionName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkTaxReceiptTF
        '
        Me.chkTaxReceiptTF.BackColor = System.Drawing.Color.Transparent
        Me.chkTaxReceiptTF.Checked = False
        Me.chkTaxReceiptTF.EventEnabled = True
        Me.chkTaxReceiptTF.fnGetText = "세금계산서"
        Me.chkTaxReceiptTF.Location = New System.Drawing.Point(256, 568)
        Me.chkTaxReceiptTF.Name = "chkTaxReceiptTF"
        Me.chkTaxReceiptTF.Size = New System.Drawing.Size(120, 24)
        Me.chkTaxReceiptTF.TabIndex = 61
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label14.ForeColor = System.Drawing.Color.DimGray
        Me.Label14.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label14.Location = New System.Drawing.Point(8, 568)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(104, 24)
        Me.Label14.TabIndex = 59
        Me.Label14.Text = "영수증"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label19.ForeColor = System.Drawing.Color.DimGray
        Me.Label19.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label19.Location = New System.Drawing.Point(8, 600)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(104, 24)
        Me.Label19.TabIndex = 62
        Me.Label19.Text = "출력물"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkPrintTF
        '
        Me.chkPrintTF.BackColor = System.Drawing.Color.Transparent
        Me.chkPrintTF.Checked = False
        Me.chkPrintTF.EventEnabled = True
        Me.chkPrintTF.fnGetText = "영수증"
        Me.chkPrintTF.Location = New System.Drawing.Point(120, 600)
        Me.chkPrintTF.Name = "chkPrintTF"
        Me.chkPrintTF.Size = New System.Drawing.Size(120, 24)
        Me.chkPrintTF.TabIndex = 63
        '
        'chkCashReceiptTF
        '
        Me.chkCashReceiptTF.BackColor = System.Drawing.Color.Transparent
        Me.chkCashReceiptTF.Checked = False
        Me.chkCashReceiptTF.EventEnabled = True
        Me.chkCashReceiptTF.fnGetText = "현금영수증"
        Me.chkCashReceiptTF.Location = New System.Drawing.Point(120, 568)
        Me.chkCashReceiptTF.Name = "chkCashReceiptTF"
        Me.chkCashReceiptTF.Size = New System.Drawing.Size(120, 24)
        Me.chkCashReceiptTF.TabIndex = 60
        '
        'btnSale25per
        '
        Me.btnSale25per.BackColor = System.Drawing.Color.White
        Me.btnSale25per.ForeColor = System.Drawing.Color.Black
        Me.btnSale25per.Location = New System.Drawing.Point(448, 312)
        Me.btnSale25per.Name = "btnSale25per"
        Me.btnSale25per.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.GrayON
        Me.btnSale25per.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnSale25per.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnSale25per.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnSale25per.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnSale25per.SetFocusMark = True
        Me.btnSale25per.SetImageXGap = 0
        Me.btnSale25per.SetImageYGap = 0
        Me.btnSale25per.SetLeftRounding = True
        Me.btnSale25per.SetOnOff = True
        Me.btnSale25per.SetRightRounding = True
        Me.btnSale25per.SetSubTextMode = False
        Me.btnSale25per.SetXGap = 0
        Me.btnSale25per.SetYGap = 0
        Me.btnSale25per.Size = New System.Drawing.Size(40, 24)
        Me.btnSale25per.TabIndex = 65
        Me.btnSale25per.Text = "25%"
        Me.btnSale25per.UseVisualStyleBackColor = False
        '
        'btnSale30per
        '
        Me.btnSale30per.BackColor = System.Drawing.Color.White
        Me.btnSale30per.ForeColor = System.Drawing.Color.Black
        Me.btnSale30per.Location = New System.Drawing.Point(496, 312)
        Me.btnSale30per.Name = "btnSale30per"
        Me.btnSale30per.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.GrayON
        Me.btnSale30per.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnSale30per.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnSale30per.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnSale30per.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnSale30per.SetFocusMark = True
        Me.btnSale30per.SetImageXGap = 0
        Me.btnSale30per.SetImageYGap = 0
        Me.btnSale30per.SetLeftRounding = True
        Me.btnSale30per.SetOnOff = True
        Me.btnSale30per.SetRightRounding = True
        Me.btnSale30per.SetSubTextMode = False
        Me.btnSale30per.SetXGap = 0
        Me.btnSale30per.SetYGap = 0
        Me.btnSale30per.Size = New System.Drawing.Size(40, 24)
        Me.btnSale30per.TabIndex = 66
        Me.btnSale30per.Text = "30%"
        Me.btnSale30per.UseVisualStyleBackColor = False
        '
        'txtPayPoint
        '
        Me.txtPayPoint.BackColor = System.Drawing.Color.Transparent
        Me.txtPayPoint.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtPayPoint.ForeColor = System.Drawing.Color.MediumPurple
        Me.txtPayPoint.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtPayPoint.Location = New System.Drawing.Point(120, 168)
        Me.txtPayPoint.Name = "txtPayPoint"
        Me.txtPayPoint.Size = New System.Drawing.Size(144, 24)
        Me.txtPayPoint.TabIndex = 68
        Me.txtPayPoint.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label21.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.Label21.ForeColor = System.Drawing.Color.DimGray
        Me.Label21.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label21.Location = New System.Drawing.Point(8, 168)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(104, 24)
        Me.Label21.TabIndex = 67
        Me.Label21.Text = "결제 포인트"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtRefundPoint
        '
        Me.txtRefundPoint.BackColor = System.Drawing.Color.White
        Me.txtRefundPoint.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtRefundPoint.ForeColor = System.Drawing.Color.OrangeRed
        Me.txtRefundPoint.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtRefundPoint.Location = New System.Drawing.Point(120, 344)
        Me.txtRefundPoint.MaxLength = 10
        Me.txtRefundPoint.Name = "txtRefundPoint"
        Me.txtRefundPoint.SetBackColor = System.Drawing.Color.White
        Me.txtRefundPoint.SetBackColorChange = False
        Me.txtRefundPoint.SetEnterToTabTF = False
        Me.txtRefundPoint.SetForeColor = System.Drawing.Color.OrangeRed
        Me.txtRefundPoint.SetInputAutoComma = True
        Me.txtRefundPoint.SetInputDecimalPoint = False
        Me.txtRefundPoint.SetInputMinus = True
        Me.txtRefundPoint.SetInputNumber = True
        Me.txtRefundPoint.SetInputPlus = False
        Me.txtRefundPoint.Size = New System.Drawing.Size(128, 25)
        Me.txtRefundPoint.TabIndex = 70
        Me.txtRefundPoint.Text = "0"
        Me.txtRefundPoint.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtRefundPoint.TextDefault = ""
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label5.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.Label5.ForeColor = System.Drawing.Color.DimGray
        Me.Label5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.Location = New System.Drawing.Point(8, 344)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(104, 24)
        Me.Label5.TabIndex = 69
        Me.Label5.Text = "환불 포인트"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmMemberRefundAdd
        '
        Me.ClientSize = New System.Drawing.Size(800, 688)
        Me.Controls.Add(Me.UcSideMemberInfo1)
        Me.Name = "frmMemberRefundAdd"
        Me.Text = "회원 환불"
        Me.Controls.SetChildIndex(Me.pnlMain, 0)
        Me.Controls.SetChildIndex(Me.btnOk, 0)
        Me.Controls.SetChildIndex(Me.btnCancel, 0)
        Me.Controls.SetChildIndex(Me.UcSideMemberInfo1, 0)
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents UcSideMemberInfo1 As RenriLia.ucSideMemberInfo
    Friend WithEvents lblFormTitle As Label
    Friend WithEvents txtProductName As Label
    Friend WithEvents Label15 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents lblLimitDate As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents RcDottedLine2 As RiverControl.rcDottedLine
    Friend WithEvents txtRefundPrice As RiverControl.RiverTextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents txtRefundSale As RiverControl.RiverTextBox
    Friend WithEvents Label23 As Label
    Friend WithEvents dtpRefundTime As DateTimePicker
    Friend WithEvents dtpRefundDate As DateTimePicker
    Friend WithEvents Label18 As Label
    Friend WithEvents cboBank As RiverControl.RiverCombo
    Friend WithEvents cboPayMethod As RiverControl.RiverCombo
    Friend WithEvents Label8 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents cboPaymentUserName As RiverControl.RiverCombo
    Friend WithEvents Label16 As Label
    Friend WithEvents txtEtcMemo As RiverControl.RiverTextBox
    Friend WithEvents Label10 As Label
    Friend WithEvents chkServiceEndTF As RiverControl.rcCheckBox
    Friend WithEvents chkPointCancelTF As RiverControl.rcCheckBox
    Friend WithEvents rcCeiling As RiverControl.rcSwitch
    Friend WithEvents rcCalDay As RiverControl.rcSwitch
    Friend WithEvents btnSale20per As RiverControl.RiverButton
    Friend WithEvents btnSale15per As RiverControl.RiverButton
    Friend WithEvents btnSale10per As RiverControl.RiverButton
    Friend WithEvents btnSale5per As RiverControl.RiverButton
    Friend WithEvents txtRemainCount As Label
    Friend WithEvents txtLimitDate As Label
    Friend WithEvents txtPayDate As Label
    Friend WithEvents txtPayMethod As Label
    Friend WithEvents txtPayPrice As Label
    Friend WithEvents txtUnPayPrice As Label
    Friend WithEvents txtSalePrice As Label
    Friend WithEvents txtOptionName As Label
    Friend WithEvents txtPayCount As Label
    Friend WithEvents Label17 As Label
    Friend WithEvents txtRefundCount As RiverControl.RiverTextBox
    Friend WithEvents Label12 As Label
    Friend WithEvents chkTaxReceiptTF As RiverControl.rcCheckBox
    Friend WithEvents Label14 As Label
    Friend WithEvents Label19 As Label
    Friend WithEvents chkPrintTF As RiverControl.rcCheckBox
    Friend WithEvents chkCashReceiptTF As RiverControl.rcCheckBox
    Friend WithEvents btnSale30per As RiverControl.RiverButton
    Friend WithEvents btnSale25per As RiverControl.RiverButton
    Friend WithEvents txtPayPoint As Label
    Friend WithEvents Label21 As Label
    Friend WithEvents txtRefundPoint As RiverControl.RiverTextBox
    Friend WithEvents Label5 As Label
End Class
