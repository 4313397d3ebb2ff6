<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmProductStockAdd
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmProductStockAdd))
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtProductName = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtPriceOne = New RiverControl.RiverTextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtProductCount = New RiverControl.RiverTextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.rsStockDiv = New RiverControl.rcSwitch()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtPriceSum = New RiverControl.RiverTextBox()
        Me.cboBank = New RiverControl.RiverCombo()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtEtcMemo = New RiverControl.RiverTextBox()
        Me.cboPayMethod = New RiverControl.RiverCombo()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.chkTaxTF = New RiverControl.rcCheckBox()
        Me.cboAgentDiv = New RiverControl.RiverCombo()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtProductCode = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtProductStd = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtProductUnit = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txtProductBrand = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.RcDottedLine1 = New RiverControl.rcDottedLine()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.dtpStockTime = New System.Windows.Forms.DateTimePicker()
        Me.dtpStockDate = New System.Windows.Forms.DateTimePicker()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtPriceVat = New RiverControl.RiverTextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.chkPayTF = New RiverControl.rcCheckBox()
        Me.chkStateTF = New RiverControl.rcCheckBox()
        Me.dtpPayTime = New System.Windows.Forms.DateTimePicker()
        Me.dtpPayDate = New System.Windows.Forms.DateTimePicker()
        Me.lblPayDate = New System.Windows.Forms.Label()
        Me.txtProductPrice = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.txtProductPriceIn = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.txtStockCount = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.chkTaxFreeTF = New RiverControl.rcSwitch()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txtStockCountAfter = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.txtStableCount = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.chkPriceInputTF = New RiverControl.rcCheckBox()
        Me.cboCreditInstall = New RiverControl.RiverCombo()
        Me.chkCashTF = New RiverControl.rcCheckBox()
        Me.btnAgentSearch = New RiverControl.RiverButton()
        Me.pnlMain.SuspendLayout()
        CType(dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(456, 648)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(344, 648)
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.btnAgentSearch)
        Me.pnlMain.Controls.Add(Me.chkCashTF)
        Me.pnlMain.Controls.Add(Me.cboCreditInstall)
        Me.pnlMain.Controls.Add(Me.chkPriceInputTF)
        Me.pnlMain.Controls.Add(Me.txtStableCount)
        Me.pnlMain.Controls.Add(Me.Label27)
        Me.pnlMain.Controls.Add(Me.txtStockCountAfter)
        Me.pnlMain.Controls.Add(Me.Label25)
        Me.pnlMain.Controls.Add(Me.chkTaxFreeTF)
        Me.pnlMain.Controls.Add(Me.Label17)
        Me.pnlMain.Controls.Add(Me.txtProductPrice)
        Me.pnlMain.Controls.Add(Me.Label21)
        Me.pnlMain.Controls.Add(Me.txtProductPriceIn)
        Me.pnlMain.Controls.Add(Me.Label24)
        Me.pnlMain.Controls.Add(Me.txtStockCount)
        Me.pnlMain.Controls.Add(Me.Label26)
        Me.pnlMain.Controls.Add(Me.dtpPayTime)
        Me.pnlMain.Controls.Add(Me.dtpPayDate)
        Me.pnlMain.Controls.Add(Me.lblPayDate)
        Me.pnlMain.Controls.Add(Me.chkStateTF)
        Me.pnlMain.Controls.Add(Me.Label15)
        Me.pnlMain.Controls.Add(Me.chkPayTF)
        Me.pnlMain.Controls.Add(Me.Label9)
        Me.pnlMain.Controls.Add(Me.Label12)
        Me.pnlMain.Controls.Add(Me.txtPriceVat)
        Me.pnlMain.Controls.Add(Me.Label20)
        Me.pnlMain.Controls.Add(Me.dtpStockTime)
        Me.pnlMain.Controls.Add(Me.Label2)
        Me.pnlMain.Controls.Add(Me.RcDottedLine1)
        Me.pnlMain.Controls.Add(Me.dtpStockDate)
        Me.pnlMain.Controls.Add(Me.txtProductBrand)
        Me.pnlMain.Controls.Add(Me.Label18)
        Me.pnlMain.Controls.Add(Me.Label19)
        Me.pnlMain.Controls.Add(Me.txtProductUnit)
        Me.pnlMain.Controls.Add(Me.Label16)
        Me.pnlMain.Controls.Add(Me.txtProductStd)
        Me.pnlMain.Controls.Add(Me.Label13)
        Me.pnlMain.Controls.Add(Me.txtProductCode)
        Me.pnlMain.Controls.Add(Me.Label10)
        Me.pnlMain.Controls.Add(Me.cboAgentDiv)
        Me.pnlMain.Controls.Add(Me.Label8)
        Me.pnlMain.Controls.Add(Me.chkTaxTF)
        Me.pnlMain.Controls.Add(Me.cboBank)
        Me.pnlMain.Controls.Add(Me.Label6)
        Me.pnlMain.Controls.Add(Me.txtEtcMemo)
        Me.pnlMain.Controls.Add(Me.cboPayMethod)
        Me.pnlMain.Controls.Add(Me.Label7)
        Me.pnlMain.Controls.Add(Me.Label5)
        Me.pnlMain.Controls.Add(Me.txtPriceSum)
        Me.pnlMain.Controls.Add(Me.rsStockDiv)
        Me.pnlMain.Controls.Add(Me.Label3)
        Me.pnlMain.Controls.Add(Me.Label1)
        Me.pnlMain.Controls.Add(Me.txtPriceOne)
        Me.pnlMain.Controls.Add(Me.Label11)
        Me.pnlMain.Controls.Add(Me.txtProductCount)
        Me.pnlMain.Controls.Add(Me.txtProductName)
        Me.pnlMain.Controls.Add(Me.Label4)
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Size = New System.Drawing.Size(552, 632)
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label14.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label14.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label14.Location = New System.Drawing.Point(8, 8)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(432, 23)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "품목 거래 등록"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtProductName
        '
        Me.txtProductName.BackColor = System.Drawing.Color.Transparent
        Me.txtProductName.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtProductName.ForeColor = System.Drawing.Color.Black
        Me.txtProductName.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtProductName.Location = New System.Drawing.Point(120, 40)
        Me.txtProductName.Name = "txtProductName"
        Me.txtProductName.Size = New System.Drawing.Size(424, 24)
        Me.txtProductName.TabIndex = 2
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
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(8, 312)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 24)
        Me.Label1.TabIndex = 28
        Me.Label1.Text = "단가"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPriceOne
        '
        Me.txtPriceOne.BackColor = System.Drawing.Color.White
        Me.txtPriceOne.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtPriceOne.ForeColor = System.Drawing.Color.Black
        Me.txtPriceOne.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtPriceOne.Location = New System.Drawing.Point(120, 312)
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
        Me.txtPriceOne.TabIndex = 29
        Me.txtPriceOne.Text = "0"
        Me.txtPriceOne.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtPriceOne.TextDefault = ""
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label11.ForeColor = System.Drawing.Color.DimGray
        Me.Label11.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label11.Location = New System.Drawing.Point(8, 280)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(104, 24)
        Me.Label11.TabIndex = 24
        Me.Label11.Text = "수량"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtProductCount
        '
        Me.txtProductCount.BackColor = System.Drawing.Color.White
        Me.txtProductCount.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtProductCount.ForeColor = System.Drawing.Color.Black
        Me.txtProductCount.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtProductCount.Location = New System.Drawing.Point(120, 280)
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
        Me.txtProductCount.TabIndex = 25
        Me.txtProductCount.Text = "1"
        Me.txtProductCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtProductCount.TextDefault = ""
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label3.ForeColor = System.Drawing.Color.DimGray
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(8, 216)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(104, 24)
        Me.Label3.TabIndex = 20
        Me.Label3.Text = "거래 구분"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'rsStockDiv
        '
        Me.rsStockDiv.BackColor = System.Drawing.Color.Transparent
        Me.rsStockDiv.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.rsStockDiv.Checked = True
        Me.rsStockDiv.fn3rdStatus = False
        Me.rsStockDiv.fnChecked = True
        Me.rsStockDiv.fnSelected = 0
        Me.rsStockDiv.fnSet3rdText = "Center"
        Me.rsStockDiv.fnSet3rdValue = "1"
        Me.rsStockDiv.fnSetOffText = "출고"
        Me.rsStockDiv.fnSetOffValue = "2"
        Me.rsStockDiv.fnSetOnText = "입고"
        Me.rsStockDiv.fnSetOnValue = "0"
        Me.rsStockDiv.Location = New System.Drawing.Point(120, 216)
        Me.rsStockDiv.Name = "rsStockDiv"
        Me.rsStockDiv.Selected = 0
        Me.rsStockDiv.Size = New System.Drawing.Size(128, 24)
        Me.rsStockDiv.TabIndex = 21
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label5.ForeColor = System.Drawing.Color.DimGray
        Me.Label5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.Location = New System.Drawing.Point(8, 344)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(104, 24)
        Me.Label5.TabIndex = 31
        Me.Label5.Text = "합계 금액"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPriceSum
        '
        Me.txtPriceSum.BackColor = System.Drawing.Color.White
        Me.txtPriceSum.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtPriceSum.ForeColor = System.Drawing.Color.Black
        Me.txtPriceSum.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtPriceSum.Location = New System.Drawing.Point(120, 344)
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
        Me.txtPriceSum.TabIndex = 32
        Me.txtPriceSum.TabStop = False
        Me.txtPriceSum.Text = "0"
        Me.txtPriceSum.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtPriceSum.TextDefault = ""
        '
        'cboBank
        '
        Me.cboBank.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboBank.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboBank.Enabled = False
        Me.cboBank.fnSetDefaultTextColor = True
        Me.cboBank.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboBank.ItemHeight = 19
        Me.cboBank.Location = New System.Drawing.Point(256, 504)
        Me.cboBank.Name = "cboBank"
        Me.cboBank.Size = New System.Drawing.Size(128, 25)
        Me.cboBank.TabIndex = 46
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label6.ForeColor = System.Drawing.Color.DimGray
        Me.Label6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label6.Location = New System.Drawing.Point(8, 504)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(104, 24)
        Me.Label6.TabIndex = 44
        Me.Label6.Text = "결제 방법"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtEtcMemo
        '
        Me.txtEtcMemo.BackColor = System.Drawing.Color.White
        Me.txtEtcMemo.ForeColor = System.Drawing.Color.Black
        Me.txtEtcMemo.Location = New System.Drawing.Point(120, 568)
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
        Me.txtEtcMemo.Size = New System.Drawing.Size(424, 25)
        Me.txtEtcMemo.TabIndex = 52
        Me.txtEtcMemo.TextDefault = ""
        '
        'cboPayMethod
        '
        Me.cboPayMethod.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboPayMethod.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPayMethod.fnSetDefaultTextColor = True
        Me.cboPayMethod.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboPayMethod.ItemHeight = 19
        Me.cboPayMethod.Location = New System.Drawing.Point(120, 504)
        Me.cboPayMethod.Name = "cboPayMethod"
        Me.cboPayMethod.Size = New System.Drawing.Size(128, 25)
        Me.cboPayMethod.TabIndex = 45
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label7.ForeColor = System.Drawing.Color.DimGray
        Me.Label7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label7.Location = New System.Drawing.Point(8, 568)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(104, 24)
        Me.Label7.TabIndex = 51
        Me.Label7.Text = "거래 메모"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkTaxTF
        '
        Me.chkTaxTF.BackColor = System.Drawing.Color.Transparent
        Me.chkTaxTF.Checked = False
        Me.chkTaxTF.EventEnabled = True
        Me.chkTaxTF.fnGetText = "세금계산서"
        Me.chkTaxTF.Location = New System.Drawing.Point(256, 600)
        Me.chkTaxTF.Name = "chkTaxTF"
        Me.chkTaxTF.Size = New System.Drawing.Size(128, 24)
        Me.chkTaxTF.TabIndex = 55
        '
        'cboAgentDiv
        '
        Me.cboAgentDiv.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboAgentDiv.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboAgentDiv.fnSetDefaultTextColor = True
        Me.cboAgentDiv.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboAgentDiv.ItemHeight = 19
        Me.cboAgentDiv.Location = New System.Drawing.Point(120, 248)
        Me.cboAgentDiv.Name = "cboAgentDiv"
        Me.cboAgentDiv.Size = New System.Drawing.Size(128, 25)
        Me.cboAgentDiv.TabIndex = 23
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label8.ForeColor = System.Drawing.Color.DimGray
        Me.Label8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label8.Location = New System.Drawing.Point(8, 248)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(104, 24)
        Me.Label8.TabIndex = 22
        Me.Label8.Text = "거래처"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtProductCode
        '
        Me.txtProductCode.BackColor = System.Drawing.Color.Transparent
        Me.txtProductCode.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtProductCode.ForeColor = System.Drawing.Color.Black
        Me.txtProductCode.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtProductCode.Location = New System.Drawing.Point(120, 72)
        Me.txtProductCode.Name = "txtProductCode"
        Me.txtProductCode.Size = New System.Drawing.Size(128, 24)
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
        'txtProductStd
        '
        Me.txtProductStd.BackColor = System.Drawing.Color.Transparent
        Me.txtProductStd.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtProductStd.ForeColor = System.Drawing.Color.Black
        Me.txtProductStd.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtProductStd.Location = New System.Drawing.Point(120, 104)
        Me.txtProductStd.Name = "txtProductStd"
        Me.txtProductStd.Size = New System.Drawing.Size(128, 24)
        Me.txtProductStd.TabIndex = 8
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
        Me.Label13.TabIndex = 7
        Me.Label13.Text = "규격"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtProductUnit
        '
        Me.txtProductUnit.BackColor = System.Drawing.Color.Transparent
        Me.txtProductUnit.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtProductUnit.ForeColor = System.Drawing.Color.Black
        Me.txtProductUnit.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtProductUnit.Location = New System.Drawing.Point(120, 136)
        Me.txtProductUnit.Name = "txtProductUnit"
        Me.txtProductUnit.Size = New System.Drawing.Size(128, 24)
        Me.txtProductUnit.TabIndex = 12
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
        Me.Label16.TabIndex = 11
        Me.Label16.Text = "단위"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtProductBrand
        '
        Me.txtProductBrand.BackColor = System.Drawing.Color.Transparent
        Me.txtProductBrand.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtProductBrand.ForeColor = System.Drawing.Color.Black
        Me.txtProductBrand.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtProductBrand.Location = New System.Drawing.Point(120, 168)
        Me.txtProductBrand.Name = "txtProductBrand"
        Me.txtProductBrand.Size = New System.Drawing.Size(128, 24)
        Me.txtProductBrand.TabIndex = 16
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
        Me.Label18.TabIndex = 15
        Me.Label18.Text = "브랜드"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RcDottedLine1
        '
        Me.RcDottedLine1.BackColor = System.Drawing.Color.Transparent
        Me.RcDottedLine1.BackgroundImage = CType(resources.GetObject("RcDottedLine1.BackgroundImage"), System.Drawing.Image)
        Me.RcDottedLine1.Location = New System.Drawing.Point(8, 200)
        Me.RcDottedLine1.Name = "RcDottedLine1"
        Me.RcDottedLine1.Size = New System.Drawing.Size(536, 9)
        Me.RcDottedLine1.TabIndex = 19
        Me.RcDottedLine1.TabStop = False
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.ForeColor = System.Drawing.Color.DimGray
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Location = New System.Drawing.Point(8, 600)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(104, 24)
        Me.Label2.TabIndex = 53
        Me.Label2.Text = "영수증"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'dtpStockTime
        '
        Me.dtpStockTime.CustomFormat = "HH:mm"
        Me.dtpStockTime.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpStockTime.Location = New System.Drawing.Point(256, 440)
        Me.dtpStockTime.Name = "dtpStockTime"
        Me.dtpStockTime.ShowUpDown = True
        Me.dtpStockTime.Size = New System.Drawing.Size(128, 25)
        Me.dtpStockTime.TabIndex = 41
        '
        'dtpStockDate
        '
        Me.dtpStockDate.CustomFormat = "yyyy-MM-dd"
        Me.dtpStockDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpStockDate.Location = New System.Drawing.Point(120, 440)
        Me.dtpStockDate.Name = "dtpStockDate"
        Me.dtpStockDate.Size = New System.Drawing.Size(128, 25)
        Me.dtpStockDate.TabIndex = 40
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label19.ForeColor = System.Drawing.Color.DimGray
        Me.Label19.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label19.Location = New System.Drawing.Point(8, 440)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(104, 24)
        Me.Label19.TabIndex = 39
        Me.Label19.Text = "거래 일자"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.ForeColor = System.Drawing.Color.DimGray
        Me.Label20.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label20.Location = New System.Drawing.Point(248, 344)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(48, 24)
        Me.Label20.TabIndex = 33
        Me.Label20.Text = "원"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.ForeColor = System.Drawing.Color.DimGray
        Me.Label9.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label9.Location = New System.Drawing.Point(248, 376)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(48, 24)
        Me.Label9.TabIndex = 36
        Me.Label9.Text = "원"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label12.ForeColor = System.Drawing.Color.DimGray
        Me.Label12.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label12.Location = New System.Drawing.Point(8, 376)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(104, 24)
        Me.Label12.TabIndex = 34
        Me.Label12.Text = "부가세"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPriceVat
        '
        Me.txtPriceVat.BackColor = System.Drawing.Color.White
        Me.txtPriceVat.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtPriceVat.ForeColor = System.Drawing.Color.Black
        Me.txtPriceVat.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtPriceVat.Location = New System.Drawing.Point(120, 376)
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
        Me.txtPriceVat.TabIndex = 35
        Me.txtPriceVat.TabStop = False
        Me.txtPriceVat.Text = "0"
        Me.txtPriceVat.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtPriceVat.TextDefault = ""
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label15.ForeColor = System.Drawing.Color.DimGray
        Me.Label15.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label15.Location = New System.Drawing.Point(8, 472)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(104, 24)
        Me.Label15.TabIndex = 42
        Me.Label15.Text = "결제 여부"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkPayTF
        '
        Me.chkPayTF.BackColor = System.Drawing.Color.Transparent
        Me.chkPayTF.Checked = True
        Me.chkPayTF.EventEnabled = True
        Me.chkPayTF.fnGetText = "결제 완료"
        Me.chkPayTF.Location = New System.Drawing.Point(120, 472)
        Me.chkPayTF.Name = "chkPayTF"
        Me.chkPayTF.Size = New System.Drawing.Size(128, 24)
        Me.chkPayTF.TabIndex = 43
        '
        'chkStateTF
        '
        Me.chkStateTF.BackColor = System.Drawing.Color.Transparent
        Me.chkStateTF.Checked = False
        Me.chkStateTF.EventEnabled = True
        Me.chkStateTF.fnGetText = "거래명세서"
        Me.chkStateTF.Location = New System.Drawing.Point(392, 600)
        Me.chkStateTF.Name = "chkStateTF"
        Me.chkStateTF.Size = New System.Drawing.Size(128, 24)
        Me.chkStateTF.TabIndex = 56
        '
        'dtpPayTime
        '
        Me.dtpPayTime.CustomFormat = "HH:mm"
        Me.dtpPayTime.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpPayTime.Location = New System.Drawing.Point(256, 536)
        Me.dtpPayTime.Name = "dtpPayTime"
        Me.dtpPayTime.ShowUpDown = True
        Me.dtpPayTime.Size = New System.Drawing.Size(128, 25)
        Me.dtpPayTime.TabIndex = 50
        '
        'dtpPayDate
        '
        Me.dtpPayDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpPayDate.Location = New System.Drawing.Point(120, 536)
        Me.dtpPayDate.Name = "dtpPayDate"
        Me.dtpPayDate.Size = New System.Drawing.Size(128, 25)
        Me.dtpPayDate.TabIndex = 49
        '
        'lblPayDate
        '
        Me.lblPayDate.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblPayDate.ForeColor = System.Drawing.Color.DimGray
        Me.lblPayDate.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPayDate.Location = New System.Drawing.Point(8, 536)
        Me.lblPayDate.Name = "lblPayDate"
        Me.lblPayDate.Size = New System.Drawing.Size(104, 24)
        Me.lblPayDate.TabIndex = 48
        Me.lblPayDate.Text = "결제 일자"
        Me.lblPayDate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtProductPrice
        '
        Me.txtProductPrice.BackColor = System.Drawing.Color.Transparent
        Me.txtProductPrice.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtProductPrice.ForeColor = System.Drawing.Color.Black
        Me.txtProductPrice.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtProductPrice.Location = New System.Drawing.Point(416, 168)
        Me.txtProductPrice.Name = "txtProductPrice"
        Me.txtProductPrice.Size = New System.Drawing.Size(128, 24)
        Me.txtProductPrice.TabIndex = 18
        Me.txtProductPrice.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label21.ForeColor = System.Drawing.Color.DimGray
        Me.Label21.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label21.Location = New System.Drawing.Point(304, 168)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(104, 24)
        Me.Label21.TabIndex = 17
        Me.Label21.Text = "판매가"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtProductPriceIn
        '
        Me.txtProductPriceIn.BackColor = System.Drawing.Color.Transparent
        Me.txtProductPriceIn.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtProductPriceIn.ForeColor = System.Drawing.Color.Black
        Me.txtProductPriceIn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtProductPriceIn.Location = New System.Drawing.Point(416, 136)
        Me.txtProductPriceIn.Name = "txtProductPriceIn"
        Me.txtProductPriceIn.Size = New System.Drawing.Size(128, 24)
        Me.txtProductPriceIn.TabIndex = 14
        Me.txtProductPriceIn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label24.ForeColor = System.Drawing.Color.DimGray
        Me.Label24.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label24.Location = New System.Drawing.Point(304, 136)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(104, 24)
        Me.Label24.TabIndex = 13
        Me.Label24.Text = "매입가"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtStockCount
        '
        Me.txtStockCount.BackColor = System.Drawing.Color.Transparent
        Me.txtStockCount.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtStockCount.ForeColor = System.Drawing.Color.Black
        Me.txtStockCount.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtStockCount.Location = New System.Drawing.Point(416, 72)
        Me.txtStockCount.Name = "txtStockCount"
        Me.txtStockCount.Size = New System.Drawing.Size(128, 24)
        Me.txtStockCount.TabIndex = 6
        Me.txtStockCount.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label26.ForeColor = System.Drawing.Color.DimGray
        Me.Label26.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label26.Location = New System.Drawing.Point(304, 72)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(104, 24)
        Me.Label26.TabIndex = 5
        Me.Label26.Text = "재고"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.chkTaxFreeTF.Location = New System.Drawing.Point(120, 408)
        Me.chkTaxFreeTF.Name = "chkTaxFreeTF"
        Me.chkTaxFreeTF.Selected = 0
        Me.chkTaxFreeTF.Size = New System.Drawing.Size(128, 24)
        Me.chkTaxFreeTF.TabIndex = 38
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label17.ForeColor = System.Drawing.Color.DimGray
        Me.Label17.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label17.Location = New System.Drawing.Point(8, 408)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(104, 24)
        Me.Label17.TabIndex = 37
        Me.Label17.Text = "과세 구분"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtStockCountAfter
        '
        Me.txtStockCountAfter.BackColor = System.Drawing.Color.Transparent
        Me.txtStockCountAfter.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtStockCountAfter.ForeColor = System.Drawing.Color.Black
        Me.txtStockCountAfter.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtStockCountAfter.Location = New System.Drawing.Point(416, 280)
        Me.txtStockCountAfter.Name = "txtStockCountAfter"
        Me.txtStockCountAfter.Size = New System.Drawing.Size(96, 24)
        Me.txtStockCountAfter.TabIndex = 27
        Me.txtStockCountAfter.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label25.ForeColor = System.Drawing.Color.DimGray
        Me.Label25.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label25.Location = New System.Drawing.Point(304, 280)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(104, 24)
        Me.Label25.TabIndex = 26
        Me.Label25.Text = "거래 후 재고"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtStableCount
        '
        Me.txtStableCount.BackColor = System.Drawing.Color.Transparent
        Me.txtStableCount.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtStableCount.ForeColor = System.Drawing.Color.Black
        Me.txtStableCount.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtStableCount.Location = New System.Drawing.Point(416, 104)
        Me.txtStableCount.Name = "txtStableCount"
        Me.txtStableCount.Size = New System.Drawing.Size(128, 24)
        Me.txtStableCount.TabIndex = 10
        Me.txtStableCount.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label27.ForeColor = System.Drawing.Color.DimGray
        Me.Label27.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label27.Location = New System.Drawing.Point(304, 104)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(104, 24)
        Me.Label27.TabIndex = 9
        Me.Label27.Text = "안전 재고"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkPriceInputTF
        '
        Me.chkPriceInputTF.BackColor = System.Drawing.Color.Transparent
        Me.chkPriceInputTF.Checked = False
        Me.chkPriceInputTF.EventEnabled = True
        Me.chkPriceInputTF.fnGetText = "직접 입력"
        Me.chkPriceInputTF.Location = New System.Drawing.Point(256, 312)
        Me.chkPriceInputTF.Name = "chkPriceInputTF"
        Me.chkPriceInputTF.Size = New System.Drawing.Size(128, 24)
        Me.chkPriceInputTF.TabIndex = 30
        '
        'cboCreditInstall
        '
        Me.cboCreditInstall.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboCreditInstall.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCreditInstall.Enabled = False
        Me.cboCreditInstall.fnSetDefaultTextColor = True
        Me.cboCreditInstall.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboCreditInstall.ItemHeight = 19
        Me.cboCreditInstall.Location = New System.Drawing.Point(392, 504)
        Me.cboCreditInstall.Name = "cboCreditInstall"
        Me.cboCreditInstall.Size = New System.Drawing.Size(152, 25)
        Me.cboCreditInstall.TabIndex = 47
        '
        'chkCashTF
        '
        Me.chkCashTF.BackColor = System.Drawing.Color.Transparent
        Me.chkCashTF.Checked = False
        Me.chkCashTF.EventEnabled = True
        Me.chkCashTF.fnGetText = "현금영수증"
        Me.chkCashTF.Location = New System.Drawing.Point(120, 600)
        Me.chkCashTF.Name = "chkCashTF"
        Me.chkCashTF.Size = New System.Drawing.Size(128, 24)
        Me.chkCashTF.TabIndex = 54
        '
        'btnAgentSearch
        '
        Me.btnAgentSearch.BackColor = System.Drawing.Color.White
        Me.btnAgentSearch.ForeColor = System.Drawing.Color.Black
        Me.btnAgentSearch.Location = New System.Drawing.Point(256, 248)
        Me.btnAgentSearch.Name = "btnAgentSearch"
        Me.btnAgentSearch.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Original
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
        Me.btnAgentSearch.TabIndex = 57
        Me.btnAgentSearch.Text = "검색"
        Me.btnAgentSearch.UseVisualStyleBackColor = False
        '
        'frmProductStockAdd
        '
        Me.ClientSize = New System.Drawing.Size(568, 688)
        Me.Name = "frmProductStockAdd"
        Me.Text = "품목 거래 등록"
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label14 As Label
    Friend WithEvents txtProductName As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents txtPriceSum As RiverControl.RiverTextBox
    Friend WithEvents rsStockDiv As RiverControl.rcSwitch
    Friend WithEvents Label3 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents txtPriceOne As RiverControl.RiverTextBox
    Friend WithEvents Label11 As Label
    Friend WithEvents txtProductCount As RiverControl.RiverTextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents txtEtcMemo As RiverControl.RiverTextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents chkTaxTF As RiverControl.rcCheckBox
    Friend WithEvents cboBank As RiverControl.RiverCombo
    Friend WithEvents cboPayMethod As RiverControl.RiverCombo
    Friend WithEvents cboAgentDiv As RiverControl.RiverCombo
    Friend WithEvents RcDottedLine1 As RiverControl.rcDottedLine
    Friend WithEvents txtProductBrand As Label
    Friend WithEvents Label18 As Label
    Friend WithEvents txtProductUnit As Label
    Friend WithEvents Label16 As Label
    Friend WithEvents txtProductStd As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents txtProductCode As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents dtpStockTime As DateTimePicker
    Friend WithEvents dtpStockDate As DateTimePicker
    Friend WithEvents Label19 As Label
    Friend WithEvents Label20 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents txtPriceVat As RiverControl.RiverTextBox
    Friend WithEvents Label15 As Label
    Friend WithEvents chkPayTF As RiverControl.rcCheckBox
    Friend WithEvents chkStateTF As RiverControl.rcCheckBox
    Friend WithEvents dtpPayTime As DateTimePicker
    Friend WithEvents dtpPayDate As DateTimePicker
    Friend WithEvents lblPayDate As Label
    Friend WithEvents txtProductPrice As Label
    Friend WithEvents Label21 As Label
    Friend WithEvents txtProductPriceIn As Label
    Friend WithEvents Label24 As Label
    Friend WithEvents txtStockCount As Label
    Friend WithEvents Label26 As Label
    Friend WithEvents chkTaxFreeTF As RiverControl.rcSwitch
    Friend WithEvents Label17 As Label
    Friend WithEvents txtStockCountAfter As Label
    Friend WithEvents Label25 As Label
    Friend WithEvents txtStableCount As Label
    Friend WithEvents Label27 As Label
    Friend WithEvents chkPriceInputTF As RiverControl.rcCheckBox
    Friend WithEvents cboCreditInstall As RiverControl.RiverCombo
    Friend WithEvents chkCashTF As RiverControl.rcCheckBox
    Friend WithEvents btnAgentSearch As RiverControl.RiverButton
End Class
