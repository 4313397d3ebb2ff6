<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAccountAdd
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
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cboAccountDiv = New RiverControl.RiverCombo()
        Me.cboAgentDiv = New RiverControl.RiverCombo()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtAccountDetail = New RiverControl.RiverTextBox()
        Me.txtPrice = New RiverControl.RiverTextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.dtpAccountDate = New System.Windows.Forms.DateTimePicker()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtEtcMemo = New RiverControl.RiverTextBox()
        Me.cboBank = New RiverControl.RiverCombo()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.cboPayMethod = New RiverControl.RiverCombo()
        Me.rdoAccountType = New RiverControl.rcSwitch()
        Me.chkPayTF = New RiverControl.rcCheckBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.dtpAccountTime = New System.Windows.Forms.DateTimePicker()
        Me.dtpPayTime = New System.Windows.Forms.DateTimePicker()
        Me.dtpPayDate = New System.Windows.Forms.DateTimePicker()
        Me.lblPayDate = New System.Windows.Forms.Label()
        Me.chkStateTF = New RiverControl.rcCheckBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.chkTaxTF = New RiverControl.rcCheckBox()
        Me.chkSameAccountDateTF = New RiverControl.rcCheckBox()
        Me.cboCreditInstall = New RiverControl.RiverCombo()
        Me.chkCashTF = New RiverControl.rcCheckBox()
        Me.btnAgentSearch = New RiverControl.RiverButton()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(424, 408)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(312, 408)
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.btnAgentSearch)
        Me.pnlMain.Controls.Add(Me.chkCashTF)
        Me.pnlMain.Controls.Add(Me.cboCreditInstall)
        Me.pnlMain.Controls.Add(Me.chkSameAccountDateTF)
        Me.pnlMain.Controls.Add(Me.chkStateTF)
        Me.pnlMain.Controls.Add(Me.Label10)
        Me.pnlMain.Controls.Add(Me.chkTaxTF)
        Me.pnlMain.Controls.Add(Me.dtpPayTime)
        Me.pnlMain.Controls.Add(Me.dtpPayDate)
        Me.pnlMain.Controls.Add(Me.lblPayDate)
        Me.pnlMain.Controls.Add(Me.dtpAccountTime)
        Me.pnlMain.Controls.Add(Me.Label22)
        Me.pnlMain.Controls.Add(Me.chkPayTF)
        Me.pnlMain.Controls.Add(Me.rdoAccountType)
        Me.pnlMain.Controls.Add(Me.cboBank)
        Me.pnlMain.Controls.Add(Me.Label9)
        Me.pnlMain.Controls.Add(Me.cboPayMethod)
        Me.pnlMain.Controls.Add(Me.txtEtcMemo)
        Me.pnlMain.Controls.Add(Me.Label8)
        Me.pnlMain.Controls.Add(Me.dtpAccountDate)
        Me.pnlMain.Controls.Add(Me.Label7)
        Me.pnlMain.Controls.Add(Me.Label6)
        Me.pnlMain.Controls.Add(Me.Label5)
        Me.pnlMain.Controls.Add(Me.txtPrice)
        Me.pnlMain.Controls.Add(Me.Label4)
        Me.pnlMain.Controls.Add(Me.txtAccountDetail)
        Me.pnlMain.Controls.Add(Me.Label3)
        Me.pnlMain.Controls.Add(Me.cboAccountDiv)
        Me.pnlMain.Controls.Add(Me.cboAgentDiv)
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Controls.Add(Me.Label1)
        Me.pnlMain.Controls.Add(Me.Label2)
        Me.pnlMain.Size = New System.Drawing.Size(520, 392)
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label14.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label14.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label14.Location = New System.Drawing.Point(8, 8)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(384, 23)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "수입지출 등록"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(8, 104)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 24)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "계정"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.ForeColor = System.Drawing.Color.DimGray
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Location = New System.Drawing.Point(8, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(104, 24)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "거래 구분"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboAccountDiv
        '
        Me.cboAccountDiv.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboAccountDiv.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboAccountDiv.fnSetDefaultTextColor = True
        Me.cboAccountDiv.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboAccountDiv.ItemHeight = 19
        Me.cboAccountDiv.Location = New System.Drawing.Point(120, 104)
        Me.cboAccountDiv.Name = "cboAccountDiv"
        Me.cboAccountDiv.Size = New System.Drawing.Size(128, 25)
        Me.cboAccountDiv.TabIndex = 6
        '
        'cboAgentDiv
        '
        Me.cboAgentDiv.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboAgentDiv.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboAgentDiv.fnSetDefaultTextColor = True
        Me.cboAgentDiv.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboAgentDiv.ItemHeight = 19
        Me.cboAgentDiv.Location = New System.Drawing.Point(120, 72)
        Me.cboAgentDiv.Name = "cboAgentDiv"
        Me.cboAgentDiv.Size = New System.Drawing.Size(128, 25)
        Me.cboAgentDiv.TabIndex = 4
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label3.ForeColor = System.Drawing.Color.DimGray
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(8, 136)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(104, 24)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "세부 내역"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtAccountDetail
        '
        Me.txtAccountDetail.BackColor = System.Drawing.Color.White
        Me.txtAccountDetail.ForeColor = System.Drawing.Color.Black
        Me.txtAccountDetail.Location = New System.Drawing.Point(120, 136)
        Me.txtAccountDetail.MaxLength = 20
        Me.txtAccountDetail.Name = "txtAccountDetail"
        Me.txtAccountDetail.SetBackColor = System.Drawing.Color.White
        Me.txtAccountDetail.SetBackColorChange = True
        Me.txtAccountDetail.SetEnterToTabTF = False
        Me.txtAccountDetail.SetForeColor = System.Drawing.Color.Black
        Me.txtAccountDetail.SetInputAutoComma = False
        Me.txtAccountDetail.SetInputDecimalPoint = False
        Me.txtAccountDetail.SetInputMinus = False
        Me.txtAccountDetail.SetInputNumber = False
        Me.txtAccountDetail.SetInputPlus = False
        Me.txtAccountDetail.Size = New System.Drawing.Size(128, 25)
        Me.txtAccountDetail.TabIndex = 8
        Me.txtAccountDetail.TextDefault = ""
        '
        'txtPrice
        '
        Me.txtPrice.BackColor = System.Drawing.Color.White
        Me.txtPrice.ForeColor = System.Drawing.Color.Black
        Me.txtPrice.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtPrice.Location = New System.Drawing.Point(120, 168)
        Me.txtPrice.MaxLength = 10
        Me.txtPrice.Name = "txtPrice"
        Me.txtPrice.SetBackColor = System.Drawing.Color.White
        Me.txtPrice.SetBackColorChange = True
        Me.txtPrice.SetEnterToTabTF = False
        Me.txtPrice.SetForeColor = System.Drawing.Color.Black
        Me.txtPrice.SetInputAutoComma = True
        Me.txtPrice.SetInputDecimalPoint = False
        Me.txtPrice.SetInputMinus = False
        Me.txtPrice.SetInputNumber = True
        Me.txtPrice.SetInputPlus = False
        Me.txtPrice.Size = New System.Drawing.Size(128, 25)
        Me.txtPrice.TabIndex = 10
        Me.txtPrice.Text = "0"
        Me.txtPrice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtPrice.TextDefault = ""
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label4.ForeColor = System.Drawing.Color.DimGray
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.Location = New System.Drawing.Point(8, 168)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(104, 24)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "거래 금액"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label5.ForeColor = System.Drawing.Color.DimGray
        Me.Label5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.Location = New System.Drawing.Point(8, 72)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(104, 24)
        Me.Label5.TabIndex = 3
        Me.Label5.Text = "거래처"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label6.ForeColor = System.Drawing.Color.DimGray
        Me.Label6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label6.Location = New System.Drawing.Point(8, 232)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(104, 24)
        Me.Label6.TabIndex = 15
        Me.Label6.Text = "결제 여부"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label7.ForeColor = System.Drawing.Color.DimGray
        Me.Label7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label7.Location = New System.Drawing.Point(8, 200)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(104, 24)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "거래 일자"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'dtpAccountDate
        '
        Me.dtpAccountDate.CustomFormat = "yyyy-MM-dd"
        Me.dtpAccountDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpAccountDate.Location = New System.Drawing.Point(120, 200)
        Me.dtpAccountDate.Name = "dtpAccountDate"
        Me.dtpAccountDate.Size = New System.Drawing.Size(128, 25)
        Me.dtpAccountDate.TabIndex = 13
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label8.ForeColor = System.Drawing.Color.DimGray
        Me.Label8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label8.Location = New System.Drawing.Point(8, 328)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(104, 24)
        Me.Label8.TabIndex = 25
        Me.Label8.Text = "기타 메모"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtEtcMemo
        '
        Me.txtEtcMemo.BackColor = System.Drawing.Color.White
        Me.txtEtcMemo.ForeColor = System.Drawing.Color.Black
        Me.txtEtcMemo.Location = New System.Drawing.Point(120, 328)
        Me.txtEtcMemo.MaxLength = 100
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
        Me.txtEtcMemo.Size = New System.Drawing.Size(392, 25)
        Me.txtEtcMemo.TabIndex = 26
        Me.txtEtcMemo.TextDefault = ""
        '
        'cboBank
        '
        Me.cboBank.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboBank.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboBank.Enabled = False
        Me.cboBank.fnSetDefaultTextColor = True
        Me.cboBank.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboBank.ItemHeight = 19
        Me.cboBank.Location = New System.Drawing.Point(256, 264)
        Me.cboBank.Name = "cboBank"
        Me.cboBank.Size = New System.Drawing.Size(128, 25)
        Me.cboBank.TabIndex = 19
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label9.ForeColor = System.Drawing.Color.DimGray
        Me.Label9.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label9.Location = New System.Drawing.Point(8, 264)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(104, 24)
        Me.Label9.TabIndex = 17
        Me.Label9.Text = "거래 방법"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboPayMethod
        '
        Me.cboPayMethod.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboPayMethod.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPayMethod.fnSetDefaultTextColor = True
        Me.cboPayMethod.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboPayMethod.ItemHeight = 19
        Me.cboPayMethod.Location = New System.Drawing.Point(120, 264)
        Me.cboPayMethod.Name = "cboPayMethod"
        Me.cboPayMethod.Size = New System.Drawing.Size(128, 25)
        Me.cboPayMethod.TabIndex = 18
        '
        'rdoAccountType
        '
        Me.rdoAccountType.BackColor = System.Drawing.Color.Transparent
        Me.rdoAccountType.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.rdoAccountType.Checked = True
        Me.rdoAccountType.fn3rdStatus = False
        Me.rdoAccountType.fnChecked = True
        Me.rdoAccountType.fnSelected = 0
        Me.rdoAccountType.fnSet3rdText = "Center"
        Me.rdoAccountType.fnSet3rdValue = "1"
        Me.rdoAccountType.fnSetOffText = "지출"
        Me.rdoAccountType.fnSetOffValue = "2"
        Me.rdoAccountType.fnSetOnText = "수입"
        Me.rdoAccountType.fnSetOnValue = "0"
        Me.rdoAccountType.Location = New System.Drawing.Point(120, 40)
        Me.rdoAccountType.Name = "rdoAccountType"
        Me.rdoAccountType.Selected = RiverControl.rcSwitch.Selection.is1stSelect
        Me.rdoAccountType.Size = New System.Drawing.Size(128, 24)
        Me.rdoAccountType.TabIndex = 2
        '
        'chkPayTF
        '
        Me.chkPayTF.BackColor = System.Drawing.Color.Transparent
        Me.chkPayTF.Checked = True
        Me.chkPayTF.EventEnabled = True
        Me.chkPayTF.fnGetText = "결제 완료"
        Me.chkPayTF.Location = New System.Drawing.Point(120, 232)
        Me.chkPayTF.Name = "chkPayTF"
        Me.chkPayTF.Size = New System.Drawing.Size(128, 24)
        Me.chkPayTF.TabIndex = 16
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.ForeColor = System.Drawing.Color.DimGray
        Me.Label22.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label22.Location = New System.Drawing.Point(248, 168)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(48, 24)
        Me.Label22.TabIndex = 11
        Me.Label22.Text = "원"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'dtpAccountTime
        '
        Me.dtpAccountTime.CustomFormat = "HH:mm"
        Me.dtpAccountTime.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpAccountTime.Location = New System.Drawing.Point(256, 200)
        Me.dtpAccountTime.Name = "dtpAccountTime"
        Me.dtpAccountTime.ShowUpDown = True
        Me.dtpAccountTime.Size = New System.Drawing.Size(128, 25)
        Me.dtpAccountTime.TabIndex = 14
        '
        'dtpPayTime
        '
        Me.dtpPayTime.CustomFormat = "HH:mm"
        Me.dtpPayTime.Enabled = False
        Me.dtpPayTime.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpPayTime.Location = New System.Drawing.Point(256, 296)
        Me.dtpPayTime.Name = "dtpPayTime"
        Me.dtpPayTime.ShowUpDown = True
        Me.dtpPayTime.Size = New System.Drawing.Size(128, 25)
        Me.dtpPayTime.TabIndex = 23
        '
        'dtpPayDate
        '
        Me.dtpPayDate.Enabled = False
        Me.dtpPayDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpPayDate.Location = New System.Drawing.Point(120, 296)
        Me.dtpPayDate.Name = "dtpPayDate"
        Me.dtpPayDate.Size = New System.Drawing.Size(128, 25)
        Me.dtpPayDate.TabIndex = 22
        '
        'lblPayDate
        '
        Me.lblPayDate.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblPayDate.ForeColor = System.Drawing.Color.DimGray
        Me.lblPayDate.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPayDate.Location = New System.Drawing.Point(8, 296)
        Me.lblPayDate.Name = "lblPayDate"
        Me.lblPayDate.Size = New System.Drawing.Size(104, 24)
        Me.lblPayDate.TabIndex = 21
        Me.lblPayDate.Text = "결제 일자"
        Me.lblPayDate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkStateTF
        '
        Me.chkStateTF.BackColor = System.Drawing.Color.Transparent
        Me.chkStateTF.Checked = False
        Me.chkStateTF.EventEnabled = True
        Me.chkStateTF.fnGetText = "거래명세서"
        Me.chkStateTF.Location = New System.Drawing.Point(392, 360)
        Me.chkStateTF.Name = "chkStateTF"
        Me.chkStateTF.Size = New System.Drawing.Size(120, 24)
        Me.chkStateTF.TabIndex = 30
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label10.ForeColor = System.Drawing.Color.DimGray
        Me.Label10.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label10.Location = New System.Drawing.Point(8, 360)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(104, 24)
        Me.Label10.TabIndex = 27
        Me.Label10.Text = "영수증"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkTaxTF
        '
        Me.chkTaxTF.BackColor = System.Drawing.Color.Transparent
        Me.chkTaxTF.Checked = False
        Me.chkTaxTF.EventEnabled = True
        Me.chkTaxTF.fnGetText = "세금계산서"
        Me.chkTaxTF.Location = New System.Drawing.Point(256, 360)
        Me.chkTaxTF.Name = "chkTaxTF"
        Me.chkTaxTF.Size = New System.Drawing.Size(128, 24)
        Me.chkTaxTF.TabIndex = 29
        '
        'chkSameAccountDateTF
        '
        Me.chkSameAccountDateTF.BackColor = System.Drawing.Color.Transparent
        Me.chkSameAccountDateTF.Checked = True
        Me.chkSameAccountDateTF.EventEnabled = True
        Me.chkSameAccountDateTF.fnGetText = "거래일과 같음"
        Me.chkSameAccountDateTF.Location = New System.Drawing.Point(392, 296)
        Me.chkSameAccountDateTF.Name = "chkSameAccountDateTF"
        Me.chkSameAccountDateTF.Size = New System.Drawing.Size(120, 24)
        Me.chkSameAccountDateTF.TabIndex = 24
        '
        'cboCreditInstall
        '
        Me.cboCreditInstall.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboCreditInstall.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCreditInstall.Enabled = False
        Me.cboCreditInstall.fnSetDefaultTextColor = True
        Me.cboCreditInstall.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboCreditInstall.ItemHeight = 19
        Me.cboCreditInstall.Location = New System.Drawing.Point(392, 264)
        Me.cboCreditInstall.Name = "cboCreditInstall"
        Me.cboCreditInstall.Size = New System.Drawing.Size(120, 25)
        Me.cboCreditInstall.TabIndex = 20
        '
        'chkCashTF
        '
        Me.chkCashTF.BackColor = System.Drawing.Color.Transparent
        Me.chkCashTF.Checked = False
        Me.chkCashTF.EventEnabled = True
        Me.chkCashTF.fnGetText = "현금영수증"
        Me.chkCashTF.Location = New System.Drawing.Point(120, 360)
        Me.chkCashTF.Name = "chkCashTF"
        Me.chkCashTF.Size = New System.Drawing.Size(128, 24)
        Me.chkCashTF.TabIndex = 28
        '
        'btnAgentSearch
        '
        Me.btnAgentSearch.BackColor = System.Drawing.Color.White
        Me.btnAgentSearch.ForeColor = System.Drawing.Color.Black
        Me.btnAgentSearch.Location = New System.Drawing.Point(256, 72)
        Me.btnAgentSearch.Name = "btnAgentSearch"
        Me.btnAgentSearch.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.btnNormalGradientWhite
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
        Me.btnAgentSearch.TabIndex = 31
        Me.btnAgentSearch.Text = "검색"
        Me.btnAgentSearch.UseVisualStyleBackColor = False
        '
        'frmAccountAdd
        '
        Me.ClientSize = New System.Drawing.Size(536, 448)
        Me.Name = "frmAccountAdd"
        Me.Text = "수입지출 등록"
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label14 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents txtPrice As RiverControl.RiverTextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents txtAccountDetail As RiverControl.RiverTextBox
    Friend WithEvents txtEtcMemo As RiverControl.RiverTextBox
    Friend WithEvents Label8 As Label
    Friend WithEvents dtpAccountDate As DateTimePicker
    Friend WithEvents Label9 As Label
    Friend WithEvents rdoAccountType As RiverControl.rcSwitch
    Friend WithEvents chkPayTF As RiverControl.rcCheckBox
    Friend WithEvents cboAccountDiv As RiverControl.RiverCombo
    Friend WithEvents cboAgentDiv As RiverControl.RiverCombo
    Friend WithEvents cboBank As RiverControl.RiverCombo
    Friend WithEvents cboPayMethod As RiverControl.RiverCombo
    Friend WithEvents Label22 As Label
    Friend WithEvents dtpAccountTime As DateTimePicker
    Friend WithEvents dtpPayTime As DateTimePicker
    Friend WithEvents dtpPayDate As DateTimePicker
    Friend WithEvents lblPayDate As Label
    Friend WithEvents chkStateTF As RiverControl.rcCheckBox
    Friend WithEvents Label10 As Label
    Friend WithEvents chkTaxTF As RiverControl.rcCheckBox
    Friend WithEvents chkSameAccountDateTF As RiverControl.rcCheckBox
    Friend WithEvents cboCreditInstall As RiverControl.RiverCombo
    Friend WithEvents chkCashTF As RiverControl.rcCheckBox
    Friend WithEvents btnAgentSearch As RiverControl.RiverButton
End Class
