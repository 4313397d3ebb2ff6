<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmConfigAutoCouponAdd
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmConfigAutoCouponAdd))
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtMinPayPrice = New RiverControl.RiverTextBox()
        Me.txtSalePrice = New RiverControl.RiverTextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtMaxSalePrice = New RiverControl.RiverTextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtSaleRate = New RiverControl.RiverTextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.rdoSaleType = New RiverControl.rcSwitch()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtAutoCouponDesc = New RiverControl.RiverTextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtAutoCouponTitle = New RiverControl.RiverTextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.RcDottedLine1 = New RiverControl.rcDottedLine()
        Me.chkAutoPubTF = New RiverControl.rcCheckBox()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.txtReceiptCouponCaseHelp = New RiverControl.rcCommentLabel()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.cboAutoPubCase = New RiverControl.RiverCombo()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.txtAutoPubCaseValue = New RiverControl.RiverTextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.cboCouponLimitDate = New RiverControl.RiverCombo()
        Me.txtSmsMessage = New RiverControl.RiverTextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.pnlReceiptAutoCouponTF = New System.Windows.Forms.Panel()
        Me.cboSender = New RiverControl.RiverCombo()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlReceiptAutoCouponTF.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(416, 712)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(304, 712)
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.pnlReceiptAutoCouponTF)
        Me.pnlMain.Controls.Add(Me.cboCouponLimitDate)
        Me.pnlMain.Controls.Add(Me.Label9)
        Me.pnlMain.Controls.Add(Me.Label18)
        Me.pnlMain.Controls.Add(Me.chkAutoPubTF)
        Me.pnlMain.Controls.Add(Me.Label83)
        Me.pnlMain.Controls.Add(Me.RcDottedLine1)
        Me.pnlMain.Controls.Add(Me.Label25)
        Me.pnlMain.Controls.Add(Me.Label7)
        Me.pnlMain.Controls.Add(Me.Label6)
        Me.pnlMain.Controls.Add(Me.txtMinPayPrice)
        Me.pnlMain.Controls.Add(Me.txtSalePrice)
        Me.pnlMain.Controls.Add(Me.Label5)
        Me.pnlMain.Controls.Add(Me.txtMaxSalePrice)
        Me.pnlMain.Controls.Add(Me.Label4)
        Me.pnlMain.Controls.Add(Me.txtSaleRate)
        Me.pnlMain.Controls.Add(Me.Label1)
        Me.pnlMain.Controls.Add(Me.rdoSaleType)
        Me.pnlMain.Controls.Add(Me.Label10)
        Me.pnlMain.Controls.Add(Me.txtAutoCouponDesc)
        Me.pnlMain.Controls.Add(Me.Label3)
        Me.pnlMain.Controls.Add(Me.txtAutoCouponTitle)
        Me.pnlMain.Controls.Add(Me.Label2)
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Size = New System.Drawing.Size(512, 696)
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.DimGray
        Me.Label25.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label25.Location = New System.Drawing.Point(8, 32)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(496, 23)
        Me.Label25.TabIndex = 1
        Me.Label25.Text = "자주사용하는 쿠폰을 미리 등록하여 발행을 편리하게 할 수 있습니다."
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label7.ForeColor = System.Drawing.Color.DimGray
        Me.Label7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label7.Location = New System.Drawing.Point(8, 344)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(104, 24)
        Me.Label7.TabIndex = 16
        Me.Label7.Text = "유효 기간"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label6.ForeColor = System.Drawing.Color.DimGray
        Me.Label6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label6.Location = New System.Drawing.Point(8, 312)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(104, 24)
        Me.Label6.TabIndex = 14
        Me.Label6.Text = "최소 결제 금액"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMinPayPrice
        '
        Me.txtMinPayPrice.BackColor = System.Drawing.Color.White
        Me.txtMinPayPrice.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtMinPayPrice.ForeColor = System.Drawing.Color.Black
        Me.txtMinPayPrice.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtMinPayPrice.Location = New System.Drawing.Point(120, 312)
        Me.txtMinPayPrice.MaxLength = 10
        Me.txtMinPayPrice.Name = "txtMinPayPrice"
        Me.txtMinPayPrice.SetBackColorChange = True
        Me.txtMinPayPrice.SetEnterToTabTF = False
        Me.txtMinPayPrice.SetForeColor = System.Drawing.Color.Black
        Me.txtMinPayPrice.SetInputAutoComma = True
        Me.txtMinPayPrice.SetInputDecimalPoint = False
        Me.txtMinPayPrice.SetInputMinus = False
        Me.txtMinPayPrice.SetInputNumber = True
        Me.txtMinPayPrice.SetInputPlus = False
        Me.txtMinPayPrice.Size = New System.Drawing.Size(112, 25)
        Me.txtMinPayPrice.TabIndex = 15
        Me.txtMinPayPrice.Text = "0"
        Me.txtMinPayPrice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtMinPayPrice.TextDefault = ""
        '
        'txtSalePrice
        '
        Me.txtSalePrice.BackColor = System.Drawing.Color.White
        Me.txtSalePrice.Enabled = False
        Me.txtSalePrice.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtSalePrice.ForeColor = System.Drawing.Color.Black
        Me.txtSalePrice.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSalePrice.Location = New System.Drawing.Point(120, 280)
        Me.txtSalePrice.MaxLength = 10
        Me.txtSalePrice.Name = "txtSalePrice"
        Me.txtSalePrice.SetBackColorChange = True
        Me.txtSalePrice.SetEnterToTabTF = False
        Me.txtSalePrice.SetForeColor = System.Drawing.Color.Black
        Me.txtSalePrice.SetInputAutoComma = True
        Me.txtSalePrice.SetInputDecimalPoint = False
        Me.txtSalePrice.SetInputMinus = False
        Me.txtSalePrice.SetInputNumber = True
        Me.txtSalePrice.SetInputPlus = False
        Me.txtSalePrice.Size = New System.Drawing.Size(112, 25)
        Me.txtSalePrice.TabIndex = 13
        Me.txtSalePrice.Text = "0"
        Me.txtSalePrice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSalePrice.TextDefault = ""
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label5.ForeColor = System.Drawing.Color.DimGray
        Me.Label5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.Location = New System.Drawing.Point(8, 280)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(104, 24)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "할인 금액"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMaxSalePrice
        '
        Me.txtMaxSalePrice.BackColor = System.Drawing.Color.White
        Me.txtMaxSalePrice.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtMaxSalePrice.ForeColor = System.Drawing.Color.Black
        Me.txtMaxSalePrice.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtMaxSalePrice.Location = New System.Drawing.Point(120, 248)
        Me.txtMaxSalePrice.MaxLength = 10
        Me.txtMaxSalePrice.Name = "txtMaxSalePrice"
        Me.txtMaxSalePrice.SetBackColorChange = True
        Me.txtMaxSalePrice.SetEnterToTabTF = False
        Me.txtMaxSalePrice.SetForeColor = System.Drawing.Color.Black
        Me.txtMaxSalePrice.SetInputAutoComma = True
        Me.txtMaxSalePrice.SetInputDecimalPoint = False
        Me.txtMaxSalePrice.SetInputMinus = False
        Me.txtMaxSalePrice.SetInputNumber = True
        Me.txtMaxSalePrice.SetInputPlus = False
        Me.txtMaxSalePrice.Size = New System.Drawing.Size(112, 25)
        Me.txtMaxSalePrice.TabIndex = 11
        Me.txtMaxSalePrice.Text = "0"
        Me.txtMaxSalePrice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtMaxSalePrice.TextDefault = ""
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label4.ForeColor = System.Drawing.Color.DimGray
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.Location = New System.Drawing.Point(8, 248)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(104, 24)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "최대 할인 금액"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtSaleRate
        '
        Me.txtSaleRate.BackColor = System.Drawing.Color.White
        Me.txtSaleRate.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtSaleRate.ForeColor = System.Drawing.Color.Black
        Me.txtSaleRate.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSaleRate.Location = New System.Drawing.Point(120, 216)
        Me.txtSaleRate.MaxLength = 10
        Me.txtSaleRate.Name = "txtSaleRate"
        Me.txtSaleRate.SetBackColorChange = True
        Me.txtSaleRate.SetEnterToTabTF = False
        Me.txtSaleRate.SetForeColor = System.Drawing.Color.Black
        Me.txtSaleRate.SetInputAutoComma = True
        Me.txtSaleRate.SetInputDecimalPoint = False
        Me.txtSaleRate.SetInputMinus = False
        Me.txtSaleRate.SetInputNumber = True
        Me.txtSaleRate.SetInputPlus = False
        Me.txtSaleRate.Size = New System.Drawing.Size(112, 25)
        Me.txtSaleRate.TabIndex = 9
        Me.txtSaleRate.Text = "0"
        Me.txtSaleRate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSaleRate.TextDefault = ""
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(8, 216)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 24)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "할인율"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'rdoSaleType
        '
        Me.rdoSaleType.BackColor = System.Drawing.Color.Transparent
        Me.rdoSaleType.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.rdoSaleType.Checked = True
        Me.rdoSaleType.fnChecked = True
        Me.rdoSaleType.fnSetOffText = "금액 할인"
        Me.rdoSaleType.fnSetOnText = "퍼센트 할인"
        Me.rdoSaleType.Location = New System.Drawing.Point(120, 184)
        Me.rdoSaleType.Name = "rdoSaleType"
        Me.rdoSaleType.Size = New System.Drawing.Size(224, 24)
        Me.rdoSaleType.TabIndex = 7
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label10.ForeColor = System.Drawing.Color.DimGray
        Me.Label10.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label10.Location = New System.Drawing.Point(8, 184)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(104, 24)
        Me.Label10.TabIndex = 6
        Me.Label10.Text = "할인 설정"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtAutoCouponDesc
        '
        Me.txtAutoCouponDesc.AcceptsReturn = True
        Me.txtAutoCouponDesc.BackColor = System.Drawing.Color.White
        Me.txtAutoCouponDesc.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtAutoCouponDesc.ForeColor = System.Drawing.Color.Black
        Me.txtAutoCouponDesc.Location = New System.Drawing.Point(120, 96)
        Me.txtAutoCouponDesc.MaxLength = 400
        Me.txtAutoCouponDesc.Multiline = True
        Me.txtAutoCouponDesc.Name = "txtAutoCouponDesc"
        Me.txtAutoCouponDesc.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtAutoCouponDesc.SetBackColorChange = True
        Me.txtAutoCouponDesc.SetEnterToTabTF = False
        Me.txtAutoCouponDesc.SetForeColor = System.Drawing.Color.Black
        Me.txtAutoCouponDesc.SetInputAutoComma = True
        Me.txtAutoCouponDesc.SetInputDecimalPoint = False
        Me.txtAutoCouponDesc.SetInputMinus = False
        Me.txtAutoCouponDesc.SetInputNumber = False
        Me.txtAutoCouponDesc.SetInputPlus = False
        Me.txtAutoCouponDesc.Size = New System.Drawing.Size(384, 80)
        Me.txtAutoCouponDesc.TabIndex = 5
        Me.txtAutoCouponDesc.TextDefault = ""
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label3.ForeColor = System.Drawing.Color.DimGray
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(8, 96)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(104, 24)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "쿠폰 내용"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtAutoCouponTitle
        '
        Me.txtAutoCouponTitle.BackColor = System.Drawing.Color.White
        Me.txtAutoCouponTitle.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtAutoCouponTitle.ForeColor = System.Drawing.Color.Black
        Me.txtAutoCouponTitle.Location = New System.Drawing.Point(120, 64)
        Me.txtAutoCouponTitle.MaxLength = 100
        Me.txtAutoCouponTitle.Name = "txtAutoCouponTitle"
        Me.txtAutoCouponTitle.SetBackColorChange = True
        Me.txtAutoCouponTitle.SetEnterToTabTF = False
        Me.txtAutoCouponTitle.SetForeColor = System.Drawing.Color.Black
        Me.txtAutoCouponTitle.SetInputAutoComma = True
        Me.txtAutoCouponTitle.SetInputDecimalPoint = False
        Me.txtAutoCouponTitle.SetInputMinus = False
        Me.txtAutoCouponTitle.SetInputNumber = False
        Me.txtAutoCouponTitle.SetInputPlus = False
        Me.txtAutoCouponTitle.Size = New System.Drawing.Size(384, 25)
        Me.txtAutoCouponTitle.TabIndex = 3
        Me.txtAutoCouponTitle.TextDefault = ""
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.ForeColor = System.Drawing.Color.DimGray
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Location = New System.Drawing.Point(8, 64)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(104, 24)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "쿠폰 제목"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label14.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label14.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label14.Location = New System.Drawing.Point(8, 8)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(496, 23)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "할인쿠폰 등록"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RcDottedLine1
        '
        Me.RcDottedLine1.BackColor = System.Drawing.Color.Transparent
        Me.RcDottedLine1.BackgroundImage = CType(resources.GetObject("RcDottedLine1.BackgroundImage"), System.Drawing.Image)
        Me.RcDottedLine1.Location = New System.Drawing.Point(8, 376)
        Me.RcDottedLine1.Name = "RcDottedLine1"
        Me.RcDottedLine1.Size = New System.Drawing.Size(496, 9)
        Me.RcDottedLine1.TabIndex = 18
        Me.RcDottedLine1.TabStop = False
        '
        'chkAutoPubTF
        '
        Me.chkAutoPubTF.AutoSize = True
        Me.chkAutoPubTF.BackColor = System.Drawing.Color.Transparent
        Me.chkAutoPubTF.Checked = False
        Me.chkAutoPubTF.EventEnabled = True
        Me.chkAutoPubTF.fnGetText = "사용"
        Me.chkAutoPubTF.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkAutoPubTF.Location = New System.Drawing.Point(120, 448)
        Me.chkAutoPubTF.Name = "chkAutoPubTF"
        Me.chkAutoPubTF.Size = New System.Drawing.Size(120, 24)
        Me.chkAutoPubTF.TabIndex = 22
        '
        'Label83
        '
        Me.Label83.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label83.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label83.ForeColor = System.Drawing.Color.DimGray
        Me.Label83.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label83.Location = New System.Drawing.Point(8, 448)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(104, 24)
        Me.Label83.TabIndex = 21
        Me.Label83.Text = "자동 발행"
        Me.Label83.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.White
        Me.Label18.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label18.Location = New System.Drawing.Point(8, 392)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(104, 24)
        Me.Label18.TabIndex = 19
        Me.Label18.Text = "쿠폰 자동 발행"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtReceiptCouponCaseHelp
        '
        Me.txtReceiptCouponCaseHelp.BackColor = System.Drawing.Color.Transparent
        Me.txtReceiptCouponCaseHelp.fnSetText = "조건을 설정하여 주세요."
        Me.txtReceiptCouponCaseHelp.Location = New System.Drawing.Point(112, 72)
        Me.txtReceiptCouponCaseHelp.Name = "txtReceiptCouponCaseHelp"
        Me.txtReceiptCouponCaseHelp.Size = New System.Drawing.Size(384, 24)
        Me.txtReceiptCouponCaseHelp.TabIndex = 27
        '
        'Label85
        '
        Me.Label85.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label85.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label85.ForeColor = System.Drawing.Color.DimGray
        Me.Label85.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label85.Location = New System.Drawing.Point(0, 8)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(104, 24)
        Me.Label85.TabIndex = 23
        Me.Label85.Text = "발행 조건"
        Me.Label85.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboAutoPubCase
        '
        Me.cboAutoPubCase.BackColor = System.Drawing.SystemColors.Window
        Me.cboAutoPubCase.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboAutoPubCase.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboAutoPubCase.fnSetDefaultTextColor = False
        Me.cboAutoPubCase.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.cboAutoPubCase.ItemHeight = 19
        Me.cboAutoPubCase.Location = New System.Drawing.Point(112, 8)
        Me.cboAutoPubCase.Name = "cboAutoPubCase"
        Me.cboAutoPubCase.Size = New System.Drawing.Size(224, 25)
        Me.cboAutoPubCase.TabIndex = 24
        '
        'Label86
        '
        Me.Label86.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label86.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label86.ForeColor = System.Drawing.Color.DimGray
        Me.Label86.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label86.Location = New System.Drawing.Point(0, 40)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(104, 24)
        Me.Label86.TabIndex = 25
        Me.Label86.Text = "조건"
        Me.Label86.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtAutoPubCaseValue
        '
        Me.txtAutoPubCaseValue.BackColor = System.Drawing.Color.White
        Me.txtAutoPubCaseValue.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtAutoPubCaseValue.ForeColor = System.Drawing.Color.Black
        Me.txtAutoPubCaseValue.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtAutoPubCaseValue.Location = New System.Drawing.Point(112, 40)
        Me.txtAutoPubCaseValue.MaxLength = 8
        Me.txtAutoPubCaseValue.Name = "txtAutoPubCaseValue"
        Me.txtAutoPubCaseValue.SetBackColorChange = True
        Me.txtAutoPubCaseValue.SetEnterToTabTF = False
        Me.txtAutoPubCaseValue.SetForeColor = System.Drawing.Color.Black
        Me.txtAutoPubCaseValue.SetInputAutoComma = False
        Me.txtAutoPubCaseValue.SetInputDecimalPoint = False
        Me.txtAutoPubCaseValue.SetInputMinus = False
        Me.txtAutoPubCaseValue.SetInputNumber = True
        Me.txtAutoPubCaseValue.SetInputPlus = False
        Me.txtAutoPubCaseValue.Size = New System.Drawing.Size(224, 25)
        Me.txtAutoPubCaseValue.TabIndex = 26
        Me.txtAutoPubCaseValue.TextDefault = ""
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.DimGray
        Me.Label9.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label9.Location = New System.Drawing.Point(8, 416)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(496, 23)
        Me.Label9.TabIndex = 20
        Me.Label9.Text = "자동 발행은 판매 정보 등록시 조건을 만족하면 자동으로 발행(문자 전송)됩니다."
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboCouponLimitDate
        '
        Me.cboCouponLimitDate.BackColor = System.Drawing.SystemColors.Window
        Me.cboCouponLimitDate.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboCouponLimitDate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCouponLimitDate.fnSetDefaultTextColor = False
        Me.cboCouponLimitDate.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.cboCouponLimitDate.ItemHeight = 19
        Me.cboCouponLimitDate.Location = New System.Drawing.Point(120, 344)
        Me.cboCouponLimitDate.Name = "cboCouponLimitDate"
        Me.cboCouponLimitDate.Size = New System.Drawing.Size(224, 25)
        Me.cboCouponLimitDate.TabIndex = 17
        '
        'txtSmsMessage
        '
        Me.txtSmsMessage.AcceptsReturn = True
        Me.txtSmsMessage.BackColor = System.Drawing.Color.White
        Me.txtSmsMessage.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtSmsMessage.ForeColor = System.Drawing.Color.Black
        Me.txtSmsMessage.Location = New System.Drawing.Point(112, 104)
        Me.txtSmsMessage.MaxLength = 400
        Me.txtSmsMessage.Multiline = True
        Me.txtSmsMessage.Name = "txtSmsMessage"
        Me.txtSmsMessage.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtSmsMessage.SetBackColorChange = True
        Me.txtSmsMessage.SetEnterToTabTF = False
        Me.txtSmsMessage.SetForeColor = System.Drawing.Color.Black
        Me.txtSmsMessage.SetInputAutoComma = True
        Me.txtSmsMessage.SetInputDecimalPoint = False
        Me.txtSmsMessage.SetInputMinus = False
        Me.txtSmsMessage.SetInputNumber = False
        Me.txtSmsMessage.SetInputPlus = False
        Me.txtSmsMessage.Size = New System.Drawing.Size(384, 80)
        Me.txtSmsMessage.TabIndex = 29
        Me.txtSmsMessage.TextDefault = ""
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label8.ForeColor = System.Drawing.Color.DimGray
        Me.Label8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label8.Location = New System.Drawing.Point(0, 104)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(104, 24)
        Me.Label8.TabIndex = 28
        Me.Label8.Text = "전송 내용"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlReceiptAutoCouponTF
        '
        Me.pnlReceiptAutoCouponTF.Controls.Add(Me.cboSender)
        Me.pnlReceiptAutoCouponTF.Controls.Add(Me.Label11)
        Me.pnlReceiptAutoCouponTF.Controls.Add(Me.txtSmsMessage)
        Me.pnlReceiptAutoCouponTF.Controls.Add(Me.Label85)
        Me.pnlReceiptAutoCouponTF.Controls.Add(Me.Label8)
        Me.pnlReceiptAutoCouponTF.Controls.Add(Me.txtAutoPubCaseValue)
        Me.pnlReceiptAutoCouponTF.Controls.Add(Me.Label86)
        Me.pnlReceiptAutoCouponTF.Controls.Add(Me.cboAutoPubCase)
        Me.pnlReceiptAutoCouponTF.Controls.Add(Me.txtReceiptCouponCaseHelp)
        Me.pnlReceiptAutoCouponTF.Location = New System.Drawing.Point(8, 472)
        Me.pnlReceiptAutoCouponTF.Name = "pnlReceiptAutoCouponTF"
        Me.pnlReceiptAutoCouponTF.Size = New System.Drawing.Size(496, 220)
        Me.pnlReceiptAutoCouponTF.TabIndex = 31
        '
        'cboSender
        '
        Me.cboSender.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboSender.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSender.fnSetDefaultTextColor = True
        Me.cboSender.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboSender.ItemHeight = 19
        Me.cboSender.Location = New System.Drawing.Point(112, 192)
        Me.cboSender.Name = "cboSender"
        Me.cboSender.Size = New System.Drawing.Size(224, 25)
        Me.cboSender.TabIndex = 31
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label11.ForeColor = System.Drawing.Color.DimGray
        Me.Label11.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label11.Location = New System.Drawing.Point(0, 192)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(104, 24)
        Me.Label11.TabIndex = 30
        Me.Label11.Text = "발신 번호"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmConfigAutoCouponAdd
        '
        Me.ClientSize = New System.Drawing.Size(528, 752)
        Me.Name = "frmConfigAutoCouponAdd"
        Me.Text = "할인쿠폰 등록"
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlReceiptAutoCouponTF.ResumeLayout(False)
        Me.pnlReceiptAutoCouponTF.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Label25 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents txtMinPayPrice As RiverControl.RiverTextBox
    Friend WithEvents txtSalePrice As RiverControl.RiverTextBox
    Friend WithEvents Label5 As Label
    Friend WithEvents txtMaxSalePrice As RiverControl.RiverTextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents txtSaleRate As RiverControl.RiverTextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents rdoSaleType As RiverControl.rcSwitch
    Friend WithEvents Label10 As Label
    Friend WithEvents txtAutoCouponDesc As RiverControl.RiverTextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents txtAutoCouponTitle As RiverControl.RiverTextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents RcDottedLine1 As RiverControl.rcDottedLine
    Friend WithEvents chkAutoPubTF As RiverControl.rcCheckBox
    Friend WithEvents Label83 As Label
    Friend WithEvents Label18 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents txtReceiptCouponCaseHelp As RiverControl.rcCommentLabel
    Friend WithEvents Label85 As Label
    Friend WithEvents cboAutoPubCase As RiverControl.RiverCombo
    Friend WithEvents Label86 As Label
    Friend WithEvents txtAutoPubCaseValue As RiverControl.RiverTextBox
    Friend WithEvents cboCouponLimitDate As RiverControl.RiverCombo
    Friend WithEvents txtSmsMessage As RiverControl.RiverTextBox
    Friend WithEvents Label8 As Label
    Friend WithEvents pnlReceiptAutoCouponTF As Panel
    Friend WithEvents cboSender As RiverControl.RiverCombo
    Friend WithEvents Label11 As Label
End Class
