<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAgentAdd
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
    '코드 편집기는 사용하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtAgentTitle = New RiverControl.RiverTextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.rdoAgentType0 = New System.Windows.Forms.RadioButton()
        Me.rdoAgentType1 = New System.Windows.Forms.RadioButton()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtAgentUserName = New RiverControl.RiverTextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtAgentMobile = New RiverControl.RiverTextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtAgentFax = New RiverControl.RiverTextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtAgentTel = New RiverControl.RiverTextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtAgentHomepage = New RiverControl.RiverTextBox()
        Me.txteSeroEmail = New RiverControl.rcEmailBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.txtCompanyAddress = New RiverControl.RiverTextBox()
        Me.txtBusinessNum3 = New RiverControl.RiverTextBox()
        Me.txtBusinessNum2 = New RiverControl.RiverTextBox()
        Me.txtBusinessNum1 = New RiverControl.RiverTextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.txtBusinessItem = New RiverControl.RiverTextBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.txtBusinessType = New RiverControl.RiverTextBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.txtOwnerName = New RiverControl.RiverTextBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.txtCompanyTitle = New RiverControl.RiverTextBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.rdoAgentType2 = New System.Windows.Forms.RadioButton()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtBankNumber = New RiverControl.RiverTextBox()
        Me.cboBankName = New RiverControl.RiverCombo()
        Me.txtBankOwner = New RiverControl.RiverTextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtEtcMemo = New RiverControl.RiverTextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.btnBankConfirm = New RiverControl.RiverButton()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(464, 663)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(352, 663)
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.btnBankConfirm)
        Me.pnlMain.Controls.Add(Me.txtEtcMemo)
        Me.pnlMain.Controls.Add(Me.Label12)
        Me.pnlMain.Controls.Add(Me.Label9)
        Me.pnlMain.Controls.Add(Me.Label8)
        Me.pnlMain.Controls.Add(Me.txtBankOwner)
        Me.pnlMain.Controls.Add(Me.rdoAgentType2)
        Me.pnlMain.Controls.Add(Me.txteSeroEmail)
        Me.pnlMain.Controls.Add(Me.cboBankName)
        Me.pnlMain.Controls.Add(Me.txtCompanyAddress)
        Me.pnlMain.Controls.Add(Me.Label46)
        Me.pnlMain.Controls.Add(Me.Label45)
        Me.pnlMain.Controls.Add(Me.Label48)
        Me.pnlMain.Controls.Add(Me.Label44)
        Me.pnlMain.Controls.Add(Me.txtBusinessNum3)
        Me.pnlMain.Controls.Add(Me.txtBusinessType)
        Me.pnlMain.Controls.Add(Me.txtOwnerName)
        Me.pnlMain.Controls.Add(Me.txtBusinessNum2)
        Me.pnlMain.Controls.Add(Me.txtCompanyTitle)
        Me.pnlMain.Controls.Add(Me.Label42)
        Me.pnlMain.Controls.Add(Me.Label23)
        Me.pnlMain.Controls.Add(Me.txtBusinessNum1)
        Me.pnlMain.Controls.Add(Me.Label11)
        Me.pnlMain.Controls.Add(Me.txtBusinessItem)
        Me.pnlMain.Controls.Add(Me.txtBankNumber)
        Me.pnlMain.Controls.Add(Me.Label35)
        Me.pnlMain.Controls.Add(Me.Label7)
        Me.pnlMain.Controls.Add(Me.txtAgentHomepage)
        Me.pnlMain.Controls.Add(Me.Label4)
        Me.pnlMain.Controls.Add(Me.txtAgentFax)
        Me.pnlMain.Controls.Add(Me.Label6)
        Me.pnlMain.Controls.Add(Me.txtAgentTel)
        Me.pnlMain.Controls.Add(Me.Label3)
        Me.pnlMain.Controls.Add(Me.txtAgentMobile)
        Me.pnlMain.Controls.Add(Me.Label5)
        Me.pnlMain.Controls.Add(Me.txtAgentUserName)
        Me.pnlMain.Controls.Add(Me.rdoAgentType0)
        Me.pnlMain.Controls.Add(Me.rdoAgentType1)
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Controls.Add(Me.Label1)
        Me.pnlMain.Controls.Add(Me.txtAgentTitle)
        Me.pnlMain.Controls.Add(Me.Label2)
        Me.pnlMain.Size = New System.Drawing.Size(560, 648)
        Me.pnlMain.Tag = ""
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
        Me.Label14.Text = "거래처 등록"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtAgentTitle
        '
        Me.txtAgentTitle.BackColor = System.Drawing.Color.White
        Me.txtAgentTitle.ForeColor = System.Drawing.Color.Black
        Me.txtAgentTitle.Location = New System.Drawing.Point(120, 72)
        Me.txtAgentTitle.MaxLength = 40
        Me.txtAgentTitle.Name = "txtAgentTitle"
        Me.txtAgentTitle.SetBackColor = System.Drawing.Color.White
        Me.txtAgentTitle.SetBackColorChange = True
        Me.txtAgentTitle.SetEnterToTabTF = False
        Me.txtAgentTitle.SetForeColor = System.Drawing.Color.Black
        Me.txtAgentTitle.SetInputAutoComma = False
        Me.txtAgentTitle.SetInputDecimalPoint = False
        Me.txtAgentTitle.SetInputMinus = False
        Me.txtAgentTitle.SetInputNumber = False
        Me.txtAgentTitle.SetInputPlus = False
        Me.txtAgentTitle.Size = New System.Drawing.Size(240, 25)
        Me.txtAgentTitle.TabIndex = 6
        Me.txtAgentTitle.TextDefault = ""
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(8, 72)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 24)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "거래처"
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
        Me.Label2.Text = "거래처 구분"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'rdoAgentType0
        '
        Me.rdoAgentType0.AutoSize = True
        Me.rdoAgentType0.ForeColor = System.Drawing.Color.DodgerBlue
        Me.rdoAgentType0.Location = New System.Drawing.Point(312, 42)
        Me.rdoAgentType0.Name = "rdoAgentType0"
        Me.rdoAgentType0.Size = New System.Drawing.Size(65, 21)
        Me.rdoAgentType0.TabIndex = 4
        Me.rdoAgentType0.Text = "매입처"
        Me.rdoAgentType0.UseVisualStyleBackColor = True
        '
        'rdoAgentType1
        '
        Me.rdoAgentType1.AutoSize = True
        Me.rdoAgentType1.ForeColor = System.Drawing.Color.OrangeRed
        Me.rdoAgentType1.Location = New System.Drawing.Point(232, 42)
        Me.rdoAgentType1.Name = "rdoAgentType1"
        Me.rdoAgentType1.Size = New System.Drawing.Size(65, 21)
        Me.rdoAgentType1.TabIndex = 3
        Me.rdoAgentType1.Text = "매출처"
        Me.rdoAgentType1.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label5.ForeColor = System.Drawing.Color.DimGray
        Me.Label5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.Location = New System.Drawing.Point(8, 328)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(104, 24)
        Me.Label5.TabIndex = 20
        Me.Label5.Text = "이름"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtAgentUserName
        '
        Me.txtAgentUserName.BackColor = System.Drawing.Color.White
        Me.txtAgentUserName.ForeColor = System.Drawing.Color.Black
        Me.txtAgentUserName.Location = New System.Drawing.Point(120, 328)
        Me.txtAgentUserName.MaxLength = 20
        Me.txtAgentUserName.Name = "txtAgentUserName"
        Me.txtAgentUserName.SetBackColor = System.Drawing.Color.White
        Me.txtAgentUserName.SetBackColorChange = True
        Me.txtAgentUserName.SetEnterToTabTF = False
        Me.txtAgentUserName.SetForeColor = System.Drawing.Color.Black
        Me.txtAgentUserName.SetInputAutoComma = False
        Me.txtAgentUserName.SetInputDecimalPoint = False
        Me.txtAgentUserName.SetInputMinus = False
        Me.txtAgentUserName.SetInputNumber = False
        Me.txtAgentUserName.SetInputPlus = False
        Me.txtAgentUserName.Size = New System.Drawing.Size(120, 25)
        Me.txtAgentUserName.TabIndex = 21
        Me.txtAgentUserName.TextDefault = ""
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label3.ForeColor = System.Drawing.Color.DimGray
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(8, 360)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(104, 24)
        Me.Label3.TabIndex = 22
        Me.Label3.Text = "휴대폰"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtAgentMobile
        '
        Me.txtAgentMobile.BackColor = System.Drawing.Color.White
        Me.txtAgentMobile.ForeColor = System.Drawing.Color.Black
        Me.txtAgentMobile.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtAgentMobile.Location = New System.Drawing.Point(120, 360)
        Me.txtAgentMobile.MaxLength = 16
        Me.txtAgentMobile.Name = "txtAgentMobile"
        Me.txtAgentMobile.SetBackColor = System.Drawing.Color.White
        Me.txtAgentMobile.SetBackColorChange = True
        Me.txtAgentMobile.SetEnterToTabTF = False
        Me.txtAgentMobile.SetForeColor = System.Drawing.Color.Black
        Me.txtAgentMobile.SetInputAutoComma = False
        Me.txtAgentMobile.SetInputDecimalPoint = False
        Me.txtAgentMobile.SetInputMinus = False
        Me.txtAgentMobile.SetInputNumber = True
        Me.txtAgentMobile.SetInputPlus = False
        Me.txtAgentMobile.Size = New System.Drawing.Size(120, 25)
        Me.txtAgentMobile.TabIndex = 23
        Me.txtAgentMobile.TextDefault = ""
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label4.ForeColor = System.Drawing.Color.DimGray
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.Location = New System.Drawing.Point(8, 136)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(104, 24)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "팩스번호"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtAgentFax
        '
        Me.txtAgentFax.BackColor = System.Drawing.Color.White
        Me.txtAgentFax.ForeColor = System.Drawing.Color.Black
        Me.txtAgentFax.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtAgentFax.Location = New System.Drawing.Point(120, 136)
        Me.txtAgentFax.MaxLength = 16
        Me.txtAgentFax.Name = "txtAgentFax"
        Me.txtAgentFax.SetBackColor = System.Drawing.Color.White
        Me.txtAgentFax.SetBackColorChange = True
        Me.txtAgentFax.SetEnterToTabTF = False
        Me.txtAgentFax.SetForeColor = System.Drawing.Color.Black
        Me.txtAgentFax.SetInputAutoComma = False
        Me.txtAgentFax.SetInputDecimalPoint = False
        Me.txtAgentFax.SetInputMinus = False
        Me.txtAgentFax.SetInputNumber = True
        Me.txtAgentFax.SetInputPlus = False
        Me.txtAgentFax.Size = New System.Drawing.Size(120, 25)
        Me.txtAgentFax.TabIndex = 10
        Me.txtAgentFax.TextDefault = ""
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label6.ForeColor = System.Drawing.Color.DimGray
        Me.Label6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label6.Location = New System.Drawing.Point(8, 104)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(104, 24)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "전화번호"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtAgentTel
        '
        Me.txtAgentTel.BackColor = System.Drawing.Color.White
        Me.txtAgentTel.ForeColor = System.Drawing.Color.Black
        Me.txtAgentTel.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtAgentTel.Location = New System.Drawing.Point(120, 104)
        Me.txtAgentTel.MaxLength = 16
        Me.txtAgentTel.Name = "txtAgentTel"
        Me.txtAgentTel.SetBackColor = System.Drawing.Color.White
        Me.txtAgentTel.SetBackColorChange = True
        Me.txtAgentTel.SetEnterToTabTF = False
        Me.txtAgentTel.SetForeColor = System.Drawing.Color.Black
        Me.txtAgentTel.SetInputAutoComma = False
        Me.txtAgentTel.SetInputDecimalPoint = False
        Me.txtAgentTel.SetInputMinus = False
        Me.txtAgentTel.SetInputNumber = True
        Me.txtAgentTel.SetInputPlus = False
        Me.txtAgentTel.Size = New System.Drawing.Size(120, 25)
        Me.txtAgentTel.TabIndex = 8
        Me.txtAgentTel.TextDefault = ""
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label7.ForeColor = System.Drawing.Color.DimGray
        Me.Label7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label7.Location = New System.Drawing.Point(8, 168)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(104, 24)
        Me.Label7.TabIndex = 11
        Me.Label7.Text = "홈페이지"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtAgentHomepage
        '
        Me.txtAgentHomepage.BackColor = System.Drawing.Color.White
        Me.txtAgentHomepage.ForeColor = System.Drawing.Color.Black
        Me.txtAgentHomepage.Location = New System.Drawing.Point(120, 168)
        Me.txtAgentHomepage.MaxLength = 40
        Me.txtAgentHomepage.Name = "txtAgentHomepage"
        Me.txtAgentHomepage.SetBackColor = System.Drawing.Color.White
        Me.txtAgentHomepage.SetBackColorChange = True
        Me.txtAgentHomepage.SetEnterToTabTF = False
        Me.txtAgentHomepage.SetForeColor = System.Drawing.Color.Black
        Me.txtAgentHomepage.SetInputAutoComma = False
        Me.txtAgentHomepage.SetInputDecimalPoint = False
        Me.txtAgentHomepage.SetInputMinus = False
        Me.txtAgentHomepage.SetInputNumber = False
        Me.txtAgentHomepage.SetInputPlus = False
        Me.txtAgentHomepage.Size = New System.Drawing.Size(240, 25)
        Me.txtAgentHomepage.TabIndex = 12
        Me.txtAgentHomepage.TextDefault = ""
        '
        'txteSeroEmail
        '
        Me.txteSeroEmail.BackColor = System.Drawing.Color.Transparent
        Me.txteSeroEmail.fnSetEmailAddress = ""
        Me.txteSeroEmail.fnSetMailServer = ""
        Me.txteSeroEmail.fnSetUserID = ""
        Me.txteSeroEmail.Location = New System.Drawing.Point(120, 392)
        Me.txteSeroEmail.Name = "txteSeroEmail"
        Me.txteSeroEmail.Size = New System.Drawing.Size(360, 24)
        Me.txteSeroEmail.TabIndex = 25
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label23.ForeColor = System.Drawing.Color.DimGray
        Me.Label23.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label23.Location = New System.Drawing.Point(8, 392)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(104, 24)
        Me.Label23.TabIndex = 24
        Me.Label23.Text = "이메일"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtCompanyAddress
        '
        Me.txtCompanyAddress.BackColor = System.Drawing.Color.White
        Me.txtCompanyAddress.ForeColor = System.Drawing.Color.Black
        Me.txtCompanyAddress.Location = New System.Drawing.Point(120, 552)
        Me.txtCompanyAddress.MaxLength = 40
        Me.txtCompanyAddress.Name = "txtCompanyAddress"
        Me.txtCompanyAddress.SetBackColor = System.Drawing.Color.White
        Me.txtCompanyAddress.SetBackColorChange = True
        Me.txtCompanyAddress.SetEnterToTabTF = False
        Me.txtCompanyAddress.SetForeColor = System.Drawing.Color.Black
        Me.txtCompanyAddress.SetInputAutoComma = False
        Me.txtCompanyAddress.SetInputDecimalPoint = False
        Me.txtCompanyAddress.SetInputMinus = False
        Me.txtCompanyAddress.SetInputNumber = False
        Me.txtCompanyAddress.SetInputPlus = False
        Me.txtCompanyAddress.Size = New System.Drawing.Size(432, 25)
        Me.txtCompanyAddress.TabIndex = 36
        Me.txtCompanyAddress.TextDefault = ""
        '
        'txtBusinessNum3
        '
        Me.txtBusinessNum3.BackColor = System.Drawing.Color.White
        Me.txtBusinessNum3.ForeColor = System.Drawing.Color.Black
        Me.txtBusinessNum3.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtBusinessNum3.Location = New System.Drawing.Point(248, 520)
        Me.txtBusinessNum3.MaxLength = 5
        Me.txtBusinessNum3.Name = "txtBusinessNum3"
        Me.txtBusinessNum3.SetBackColor = System.Drawing.Color.White
        Me.txtBusinessNum3.SetBackColorChange = True
        Me.txtBusinessNum3.SetEnterToTabTF = False
        Me.txtBusinessNum3.SetForeColor = System.Drawing.Color.Black
        Me.txtBusinessNum3.SetInputAutoComma = False
        Me.txtBusinessNum3.SetInputDecimalPoint = False
        Me.txtBusinessNum3.SetInputMinus = False
        Me.txtBusinessNum3.SetInputNumber = True
        Me.txtBusinessNum3.SetInputPlus = False
        Me.txtBusinessNum3.Size = New System.Drawing.Size(112, 25)
        Me.txtBusinessNum3.TabIndex = 34
        Me.txtBusinessNum3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtBusinessNum3.TextDefault = ""
        '
        'txtBusinessNum2
        '
        Me.txtBusinessNum2.BackColor = System.Drawing.Color.White
        Me.txtBusinessNum2.ForeColor = System.Drawing.Color.Black
        Me.txtBusinessNum2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtBusinessNum2.Location = New System.Drawing.Point(192, 520)
        Me.txtBusinessNum2.MaxLength = 2
        Me.txtBusinessNum2.Name = "txtBusinessNum2"
        Me.txtBusinessNum2.SetBackColor = System.Drawing.Color.White
        Me.txtBusinessNum2.SetBackColorChange = True
        Me.txtBusinessNum2.SetEnterToTabTF = False
        Me.txtBusinessNum2.SetForeColor = System.Drawing.Color.Black
        Me.txtBusinessNum2.SetInputAutoComma = False
        Me.txtBusinessNum2.SetInputDecimalPoint = False
        Me.txtBusinessNum2.SetInputMinus = False
        Me.txtBusinessNum2.SetInputNumber = True
        Me.txtBusinessNum2.SetInputPlus = False
        Me.txtBusinessNum2.Size = New System.Drawing.Size(48, 25)
        Me.txtBusinessNum2.TabIndex = 33
        Me.txtBusinessNum2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtBusinessNum2.TextDefault = ""
        '
        'txtBusinessNum1
        '
        Me.txtBusinessNum1.BackColor = System.Drawing.Color.White
        Me.txtBusinessNum1.ForeColor = System.Drawing.Color.Black
        Me.txtBusinessNum1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtBusinessNum1.Location = New System.Drawing.Point(120, 520)
        Me.txtBusinessNum1.MaxLength = 3
        Me.txtBusinessNum1.Name = "txtBusinessNum1"
        Me.txtBusinessNum1.SetBackColor = System.Drawing.Color.White
        Me.txtBusinessNum1.SetBackColorChange = True
        Me.txtBusinessNum1.SetEnterToTabTF = False
        Me.txtBusinessNum1.SetForeColor = System.Drawing.Color.Black
        Me.txtBusinessNum1.SetInputAutoComma = False
        Me.txtBusinessNum1.SetInputDecimalPoint = False
        Me.txtBusinessNum1.SetInputMinus = False
        Me.txtBusinessNum1.SetInputNumber = True
        Me.txtBusinessNum1.SetInputPlus = False
        Me.txtBusinessNum1.Size = New System.Drawing.Size(64, 25)
        Me.txtBusinessNum1.TabIndex = 32
        Me.txtBusinessNum1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtBusinessNum1.TextDefault = ""
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label35.ForeColor = System.Drawing.Color.DimGray
        Me.Label35.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label35.Location = New System.Drawing.Point(8, 616)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(104, 24)
        Me.Label35.TabIndex = 39
        Me.Label35.Text = "종목"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtBusinessItem
        '
        Me.txtBusinessItem.BackColor = System.Drawing.Color.White
        Me.txtBusinessItem.ForeColor = System.Drawing.Color.Black
        Me.txtBusinessItem.Location = New System.Drawing.Point(120, 616)
        Me.txtBusinessItem.MaxLength = 40
        Me.txtBusinessItem.Name = "txtBusinessItem"
        Me.txtBusinessItem.SetBackColor = System.Drawing.Color.White
        Me.txtBusinessItem.SetBackColorChange = True
        Me.txtBusinessItem.SetEnterToTabTF = False
        Me.txtBusinessItem.SetForeColor = System.Drawing.Color.Black
        Me.txtBusinessItem.SetInputAutoComma = False
        Me.txtBusinessItem.SetInputDecimalPoint = False
        Me.txtBusinessItem.SetInputMinus = False
        Me.txtBusinessItem.SetInputNumber = False
        Me.txtBusinessItem.SetInputPlus = False
        Me.txtBusinessItem.Size = New System.Drawing.Size(120, 25)
        Me.txtBusinessItem.TabIndex = 40
        Me.txtBusinessItem.TextDefault = ""
        '
        'Label42
        '
        Me.Label42.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label42.ForeColor = System.Drawing.Color.DimGray
        Me.Label42.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label42.Location = New System.Drawing.Point(8, 584)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(104, 24)
        Me.Label42.TabIndex = 37
        Me.Label42.Text = "업태"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtBusinessType
        '
        Me.txtBusinessType.BackColor = System.Drawing.Color.White
        Me.txtBusinessType.ForeColor = System.Drawing.Color.Black
        Me.txtBusinessType.Location = New System.Drawing.Point(120, 584)
        Me.txtBusinessType.MaxLength = 40
        Me.txtBusinessType.Name = "txtBusinessType"
        Me.txtBusinessType.SetBackColor = System.Drawing.Color.White
        Me.txtBusinessType.SetBackColorChange = True
        Me.txtBusinessType.SetEnterToTabTF = False
        Me.txtBusinessType.SetForeColor = System.Drawing.Color.Black
        Me.txtBusinessType.SetInputAutoComma = False
        Me.txtBusinessType.SetInputDecimalPoint = False
        Me.txtBusinessType.SetInputMinus = False
        Me.txtBusinessType.SetInputNumber = False
        Me.txtBusinessType.SetInputPlus = False
        Me.txtBusinessType.Size = New System.Drawing.Size(120, 25)
        Me.txtBusinessType.TabIndex = 38
        Me.txtBusinessType.TextDefault = ""
        '
        'Label44
        '
        Me.Label44.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label44.ForeColor = System.Drawing.Color.DimGray
        Me.Label44.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label44.Location = New System.Drawing.Point(8, 552)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(104, 24)
        Me.Label44.TabIndex = 35
        Me.Label44.Text = "소재지"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtOwnerName
        '
        Me.txtOwnerName.BackColor = System.Drawing.Color.White
        Me.txtOwnerName.ForeColor = System.Drawing.Color.Black
        Me.txtOwnerName.Location = New System.Drawing.Point(120, 488)
        Me.txtOwnerName.MaxLength = 40
        Me.txtOwnerName.Name = "txtOwnerName"
        Me.txtOwnerName.SetBackColor = System.Drawing.Color.White
        Me.txtOwnerName.SetBackColorChange = True
        Me.txtOwnerName.SetEnterToTabTF = False
        Me.txtOwnerName.SetForeColor = System.Drawing.Color.Black
        Me.txtOwnerName.SetInputAutoComma = False
        Me.txtOwnerName.SetInputDecimalPoint = False
        Me.txtOwnerName.SetInputMinus = False
        Me.txtOwnerName.SetInputNumber = False
        Me.txtOwnerName.SetInputPlus = False
        Me.txtOwnerName.Size = New System.Drawing.Size(120, 25)
        Me.txtOwnerName.TabIndex = 30
        Me.txtOwnerName.TextDefault = ""
        '
        'Label45
        '
        Me.Label45.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label45.ForeColor = System.Drawing.Color.DimGray
        Me.Label45.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label45.Location = New System.Drawing.Point(8, 520)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(104, 24)
        Me.Label45.TabIndex = 31
        Me.Label45.Text = "등록번호"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtCompanyTitle
        '
        Me.txtCompanyTitle.BackColor = System.Drawing.Color.White
        Me.txtCompanyTitle.ForeColor = System.Drawing.Color.Black
        Me.txtCompanyTitle.Location = New System.Drawing.Point(120, 456)
        Me.txtCompanyTitle.MaxLength = 40
        Me.txtCompanyTitle.Name = "txtCompanyTitle"
        Me.txtCompanyTitle.SetBackColor = System.Drawing.Color.White
        Me.txtCompanyTitle.SetBackColorChange = True
        Me.txtCompanyTitle.SetEnterToTabTF = False
        Me.txtCompanyTitle.SetForeColor = System.Drawing.Color.Black
        Me.txtCompanyTitle.SetInputAutoComma = False
        Me.txtCompanyTitle.SetInputDecimalPoint = False
        Me.txtCompanyTitle.SetInputMinus = False
        Me.txtCompanyTitle.SetInputNumber = False
        Me.txtCompanyTitle.SetInputPlus = False
        Me.txtCompanyTitle.Size = New System.Drawing.Size(240, 25)
        Me.txtCompanyTitle.TabIndex = 28
        Me.txtCompanyTitle.TextDefault = ""
        '
        'Label46
        '
        Me.Label46.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label46.ForeColor = System.Drawing.Color.DimGray
        Me.Label46.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label46.Location = New System.Drawing.Point(8, 488)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(104, 24)
        Me.Label46.TabIndex = 29
        Me.Label46.Text = "대표자"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label48
        '
        Me.Label48.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label48.ForeColor = System.Drawing.Color.DimGray
        Me.Label48.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label48.Location = New System.Drawing.Point(8, 456)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(104, 24)
        Me.Label48.TabIndex = 27
        Me.Label48.Text = "상호"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'rdoAgentType2
        '
        Me.rdoAgentType2.AutoSize = True
        Me.rdoAgentType2.Checked = True
        Me.rdoAgentType2.ForeColor = System.Drawing.Color.MediumSeaGreen
        Me.rdoAgentType2.Location = New System.Drawing.Point(120, 42)
        Me.rdoAgentType2.Name = "rdoAgentType2"
        Me.rdoAgentType2.Size = New System.Drawing.Size(97, 21)
        Me.rdoAgentType2.TabIndex = 2
        Me.rdoAgentType2.TabStop = True
        Me.rdoAgentType2.Text = "매출 + 매입"
        Me.rdoAgentType2.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label11.ForeColor = System.Drawing.Color.DimGray
        Me.Label11.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label11.Location = New System.Drawing.Point(8, 200)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(104, 24)
        Me.Label11.TabIndex = 13
        Me.Label11.Text = "계좌번호"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtBankNumber
        '
        Me.txtBankNumber.BackColor = System.Drawing.Color.White
        Me.txtBankNumber.ForeColor = System.Drawing.Color.Black
        Me.txtBankNumber.Location = New System.Drawing.Point(248, 200)
        Me.txtBankNumber.MaxLength = 20
        Me.txtBankNumber.Name = "txtBankNumber"
        Me.txtBankNumber.SetBackColor = System.Drawing.Color.White
        Me.txtBankNumber.SetBackColorChange = True
        Me.txtBankNumber.SetEnterToTabTF = False
        Me.txtBankNumber.SetForeColor = System.Drawing.Color.Black
        Me.txtBankNumber.SetInputAutoComma = False
        Me.txtBankNumber.SetInputDecimalPoint = False
        Me.txtBankNumber.SetInputMinus = False
        Me.txtBankNumber.SetInputNumber = False
        Me.txtBankNumber.SetInputPlus = False
        Me.txtBankNumber.Size = New System.Drawing.Size(112, 25)
        Me.txtBankNumber.TabIndex = 15
        Me.txtBankNumber.TextDefault = "계좌번호"
        '
        'cboBankName
        '
        Me.cboBankName.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboBankName.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboBankName.fnSetDefaultTextColor = True
        Me.cboBankName.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboBankName.ItemHeight = 19
        Me.cboBankName.Location = New System.Drawing.Point(120, 200)
        Me.cboBankName.Name = "cboBankName"
        Me.cboBankName.Size = New System.Drawing.Size(120, 25)
        Me.cboBankName.TabIndex = 14
        '
        'txtBankOwner
        '
        Me.txtBankOwner.BackColor = System.Drawing.Color.White
        Me.txtBankOwner.ForeColor = System.Drawing.Color.Black
        Me.txtBankOwner.Location = New System.Drawing.Point(368, 200)
        Me.txtBankOwner.MaxLength = 20
        Me.txtBankOwner.Name = "txtBankOwner"
        Me.txtBankOwner.SetBackColor = System.Drawing.Color.White
        Me.txtBankOwner.SetBackColorChange = True
        Me.txtBankOwner.SetEnterToTabTF = False
        Me.txtBankOwner.SetForeColor = System.Drawing.Color.Black
        Me.txtBankOwner.SetInputAutoComma = False
        Me.txtBankOwner.SetInputDecimalPoint = False
        Me.txtBankOwner.SetInputMinus = False
        Me.txtBankOwner.SetInputNumber = False
        Me.txtBankOwner.SetInputPlus = False
        Me.txtBankOwner.Size = New System.Drawing.Size(88, 25)
        Me.txtBankOwner.TabIndex = 16
        Me.txtBankOwner.TextDefault = "예금주"
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label8.Location = New System.Drawing.Point(8, 296)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(104, 24)
        Me.Label8.TabIndex = 19
        Me.Label8.Text = "담당자"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label9.Location = New System.Drawing.Point(8, 424)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(104, 24)
        Me.Label9.TabIndex = 26
        Me.Label9.Text = "사업자등록정보"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtEtcMemo
        '
        Me.txtEtcMemo.AcceptsReturn = True
        Me.txtEtcMemo.BackColor = System.Drawing.Color.White
        Me.txtEtcMemo.ForeColor = System.Drawing.Color.Black
        Me.txtEtcMemo.Location = New System.Drawing.Point(120, 232)
        Me.txtEtcMemo.MaxLength = 1000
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
        Me.txtEtcMemo.Size = New System.Drawing.Size(432, 56)
        Me.txtEtcMemo.TabIndex = 18
        Me.txtEtcMemo.TextDefault = ""
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label12.ForeColor = System.Drawing.Color.DimGray
        Me.Label12.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label12.Location = New System.Drawing.Point(8, 232)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(104, 24)
        Me.Label12.TabIndex = 17
        Me.Label12.Text = "메모"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnBankConfirm
        '
        Me.btnBankConfirm.BackColor = System.Drawing.Color.White
        Me.btnBankConfirm.ForeColor = System.Drawing.Color.Black
        Me.btnBankConfirm.Location = New System.Drawing.Point(464, 200)
        Me.btnBankConfirm.Name = "btnBankConfirm"
        Me.btnBankConfirm.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.bcs06
        Me.btnBankConfirm.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnBankConfirm.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnBankConfirm.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnBankConfirm.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnBankConfirm.SetImageXGap = 0
        Me.btnBankConfirm.SetImageYGap = 0
        Me.btnBankConfirm.SetLeftRounding = True
        Me.btnBankConfirm.SetOnOff = True
        Me.btnBankConfirm.SetRightRounding = True
        Me.btnBankConfirm.SetSubTextMode = False
        Me.btnBankConfirm.SetXGap = 0
        Me.btnBankConfirm.SetYGap = 0
        Me.btnBankConfirm.Size = New System.Drawing.Size(88, 24)
        Me.btnBankConfirm.TabIndex = 95
        Me.btnBankConfirm.Text = "계좌 확인"
        Me.btnBankConfirm.UseVisualStyleBackColor = False
        '
        'frmAgentAdd
        '
        Me.ClientSize = New System.Drawing.Size(576, 703)
        Me.Name = "frmAgentAdd"
        Me.Text = "거래처 등록"
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txtAgentTitle As RiverControl.RiverTextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtAgentUserName As RiverControl.RiverTextBox
    Friend WithEvents rdoAgentType0 As System.Windows.Forms.RadioButton
    Friend WithEvents rdoAgentType1 As System.Windows.Forms.RadioButton
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtAgentHomepage As RiverControl.RiverTextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtAgentFax As RiverControl.RiverTextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtAgentTel As RiverControl.RiverTextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtAgentMobile As RiverControl.RiverTextBox
    Friend WithEvents rdoAgentType2 As System.Windows.Forms.RadioButton
    Friend WithEvents txteSeroEmail As RiverControl.rcEmailBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents txtCompanyAddress As RiverControl.RiverTextBox
    Friend WithEvents txtBusinessNum3 As RiverControl.RiverTextBox
    Friend WithEvents txtBusinessNum2 As RiverControl.RiverTextBox
    Friend WithEvents txtBusinessNum1 As RiverControl.RiverTextBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents txtBusinessItem As RiverControl.RiverTextBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents txtBusinessType As RiverControl.RiverTextBox
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents txtOwnerName As RiverControl.RiverTextBox
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents txtCompanyTitle As RiverControl.RiverTextBox
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtBankNumber As RiverControl.RiverTextBox
    Friend WithEvents txtBankOwner As RiverControl.RiverTextBox
    Friend WithEvents cboBankName As RiverControl.RiverCombo
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtEtcMemo As RiverControl.RiverTextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents btnBankConfirm As RiverControl.RiverButton
End Class
