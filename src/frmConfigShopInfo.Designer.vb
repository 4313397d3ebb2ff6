<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmConfigShopInfo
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmConfigShopInfo))
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.btnShopImage = New RiverControl.RiverButton()
        Me.txtShopImage = New RiverControl.RiverTextBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.RcCommentLabel9 = New RiverControl.rcCommentLabel()
        Me.txtShopKeyword = New RiverControl.RiverTextBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.txtShopIntro = New RiverControl.RiverTextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.txtShopTalk = New RiverControl.RiverTextBox()
        Me.RcCommentLabel7 = New RiverControl.rcCommentLabel()
        Me.txtShopLocationHelp = New RiverControl.RiverTextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.txtBankOwner = New RiverControl.RiverTextBox()
        Me.cboBankName = New RiverControl.RiverCombo()
        Me.txtBankAccount = New RiverControl.RiverTextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.txtShopUrl = New RiverControl.RiverTextBox()
        Me.txtShopAddress = New RiverControl.RiverTextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.txtShopName = New RiverControl.RiverTextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.txtShopTel = New RiverControl.RiverTextBox()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.ProgressBar = New System.Windows.Forms.ProgressBar()
        Me.btnAddressValidate = New RiverControl.RiverButton()
        Me.RcDottedLine1 = New RiverControl.rcDottedLine()
        Me.txtShopParking = New RiverControl.RiverTextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtShopBizHour = New RiverControl.RiverTextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.RcDottedLine2 = New RiverControl.rcDottedLine()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(600, 592)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(488, 592)
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.RcDottedLine2)
        Me.pnlMain.Controls.Add(Me.txtShopBizHour)
        Me.pnlMain.Controls.Add(Me.Label2)
        Me.pnlMain.Controls.Add(Me.txtShopParking)
        Me.pnlMain.Controls.Add(Me.Label1)
        Me.pnlMain.Controls.Add(Me.RcDottedLine1)
        Me.pnlMain.Controls.Add(Me.btnAddressValidate)
        Me.pnlMain.Controls.Add(Me.btnShopImage)
        Me.pnlMain.Controls.Add(Me.txtShopImage)
        Me.pnlMain.Controls.Add(Me.Label39)
        Me.pnlMain.Controls.Add(Me.RcCommentLabel9)
        Me.pnlMain.Controls.Add(Me.txtShopKeyword)
        Me.pnlMain.Controls.Add(Me.Label38)
        Me.pnlMain.Controls.Add(Me.txtShopIntro)
        Me.pnlMain.Controls.Add(Me.Label36)
        Me.pnlMain.Controls.Add(Me.Label34)
        Me.pnlMain.Controls.Add(Me.txtShopTalk)
        Me.pnlMain.Controls.Add(Me.RcCommentLabel7)
        Me.pnlMain.Controls.Add(Me.txtShopLocationHelp)
        Me.pnlMain.Controls.Add(Me.Label33)
        Me.pnlMain.Controls.Add(Me.txtBankOwner)
        Me.pnlMain.Controls.Add(Me.cboBankName)
        Me.pnlMain.Controls.Add(Me.txtBankAccount)
        Me.pnlMain.Controls.Add(Me.Label32)
        Me.pnlMain.Controls.Add(Me.Label18)
        Me.pnlMain.Controls.Add(Me.txtShopUrl)
        Me.pnlMain.Controls.Add(Me.txtShopAddress)
        Me.pnlMain.Controls.Add(Me.Label26)
        Me.pnlMain.Controls.Add(Me.txtShopName)
        Me.pnlMain.Controls.Add(Me.Label29)
        Me.pnlMain.Controls.Add(Me.Label28)
        Me.pnlMain.Controls.Add(Me.txtShopTel)
        Me.pnlMain.Controls.Add(Me.Label5)
        Me.pnlMain.Controls.Add(Me.Label47)
        Me.pnlMain.Size = New System.Drawing.Size(696, 576)
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.Label5.ForeColor = System.Drawing.Color.DimGray
        Me.Label5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.Location = New System.Drawing.Point(8, 32)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(552, 23)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "외부 예약, 예약 확인 페이지 등의 외부로 노출되는 매장 정보를 입력하여 주세요."
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label47
        '
        Me.Label47.BackColor = System.Drawing.Color.Transparent
        Me.Label47.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label47.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label47.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label47.Location = New System.Drawing.Point(8, 8)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(552, 23)
        Me.Label47.TabIndex = 0
        Me.Label47.Text = "매장 정보 변경"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnShopImage
        '
        Me.btnShopImage.ForeColor = System.Drawing.Color.Black
        Me.btnShopImage.Location = New System.Drawing.Point(600, 544)
        Me.btnShopImage.Name = "btnShopImage"
        Me.btnShopImage.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.StandardColor2
        Me.btnShopImage.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnShopImage.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnShopImage.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnShopImage.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnShopImage.SetImageXGap = 0
        Me.btnShopImage.SetImageYGap = 0
        Me.btnShopImage.SetLeftRounding = True
        Me.btnShopImage.SetOnOff = True
        Me.btnShopImage.SetRightRounding = True
        Me.btnShopImage.SetSubTextMode = False
        Me.btnShopImage.SetXGap = 0
        Me.btnShopImage.SetYGap = 0
        Me.btnShopImage.Size = New System.Drawing.Size(88, 24)
        Me.btnShopImage.TabIndex = 33
        Me.btnShopImage.Text = "불러오기"
        Me.btnShopImage.UseVisualStyleBackColor = True
        '
        'txtShopImage
        '
        Me.txtShopImage.BackColor = System.Drawing.Color.White
        Me.txtShopImage.ForeColor = System.Drawing.Color.Black
        Me.txtShopImage.Location = New System.Drawing.Point(120, 544)
        Me.txtShopImage.MaxLength = 20
        Me.txtShopImage.Name = "txtShopImage"
        Me.txtShopImage.ReadOnly = True
        Me.txtShopImage.SetBackColor = System.Drawing.Color.White
        Me.txtShopImage.SetBackColorChange = True
        Me.txtShopImage.SetEnterToTabTF = False
        Me.txtShopImage.SetForeColor = System.Drawing.Color.Black
        Me.txtShopImage.SetInputAutoComma = False
        Me.txtShopImage.SetInputDecimalPoint = False
        Me.txtShopImage.SetInputMinus = False
        Me.txtShopImage.SetInputNumber = False
        Me.txtShopImage.SetInputPlus = False
        Me.txtShopImage.Size = New System.Drawing.Size(472, 25)
        Me.txtShopImage.TabIndex = 32
        Me.txtShopImage.TextDefault = ""
        '
        'Label39
        '
        Me.Label39.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label39.ForeColor = System.Drawing.Color.DimGray
        Me.Label39.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label39.Location = New System.Drawing.Point(8, 544)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(104, 24)
        Me.Label39.TabIndex = 31
        Me.Label39.Text = "대표 이미지"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RcCommentLabel9
        '
        Me.RcCommentLabel9.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel9.fnSetText = "콤마(,)로 구분하여 입력하여 주세요. (ex: 비타민CRM, 고객관리, 고객관리프로그램)"
        Me.RcCommentLabel9.Location = New System.Drawing.Point(120, 512)
        Me.RcCommentLabel9.Name = "RcCommentLabel9"
        Me.RcCommentLabel9.Size = New System.Drawing.Size(568, 24)
        Me.RcCommentLabel9.TabIndex = 30
        '
        'txtShopKeyword
        '
        Me.txtShopKeyword.BackColor = System.Drawing.Color.White
        Me.txtShopKeyword.ForeColor = System.Drawing.Color.Black
        Me.txtShopKeyword.Location = New System.Drawing.Point(120, 480)
        Me.txtShopKeyword.MaxLength = 100
        Me.txtShopKeyword.Name = "txtShopKeyword"
        Me.txtShopKeyword.SetBackColor = System.Drawing.Color.White
        Me.txtShopKeyword.SetBackColorChange = True
        Me.txtShopKeyword.SetEnterToTabTF = False
        Me.txtShopKeyword.SetForeColor = System.Drawing.Color.Black
        Me.txtShopKeyword.SetInputAutoComma = False
        Me.txtShopKeyword.SetInputDecimalPoint = False
        Me.txtShopKeyword.SetInputMinus = False
        Me.txtShopKeyword.SetInputNumber = False
        Me.txtShopKeyword.SetInputPlus = False
        Me.txtShopKeyword.Size = New System.Drawing.Size(568, 25)
        Me.txtShopKeyword.TabIndex = 29
        Me.txtShopKeyword.TextDefault = ""
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label38.ForeColor = System.Drawing.Color.DimGray
        Me.Label38.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label38.Location = New System.Drawing.Point(8, 480)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(104, 24)
        Me.Label38.TabIndex = 28
        Me.Label38.Text = "검색 키워드"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtShopIntro
        '
        Me.txtShopIntro.BackColor = System.Drawing.Color.White
        Me.txtShopIntro.ForeColor = System.Drawing.Color.Black
        Me.txtShopIntro.Location = New System.Drawing.Point(120, 96)
        Me.txtShopIntro.MaxLength = 100
        Me.txtShopIntro.Name = "txtShopIntro"
        Me.txtShopIntro.SetBackColor = System.Drawing.Color.White
        Me.txtShopIntro.SetBackColorChange = True
        Me.txtShopIntro.SetEnterToTabTF = False
        Me.txtShopIntro.SetForeColor = System.Drawing.Color.Black
        Me.txtShopIntro.SetInputAutoComma = False
        Me.txtShopIntro.SetInputDecimalPoint = False
        Me.txtShopIntro.SetInputMinus = False
        Me.txtShopIntro.SetInputNumber = False
        Me.txtShopIntro.SetInputPlus = False
        Me.txtShopIntro.Size = New System.Drawing.Size(568, 25)
        Me.txtShopIntro.TabIndex = 5
        Me.txtShopIntro.TextDefault = ""
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label36.ForeColor = System.Drawing.Color.DimGray
        Me.Label36.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label36.Location = New System.Drawing.Point(8, 96)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(104, 24)
        Me.Label36.TabIndex = 4
        Me.Label36.Text = "한줄 소개"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label34.ForeColor = System.Drawing.Color.DimGray
        Me.Label34.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label34.Location = New System.Drawing.Point(8, 176)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(104, 24)
        Me.Label34.TabIndex = 9
        Me.Label34.Text = "카카오톡"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtShopTalk
        '
        Me.txtShopTalk.BackColor = System.Drawing.Color.White
        Me.txtShopTalk.ForeColor = System.Drawing.Color.Black
        Me.txtShopTalk.Location = New System.Drawing.Point(120, 176)
        Me.txtShopTalk.MaxLength = 40
        Me.txtShopTalk.Name = "txtShopTalk"
        Me.txtShopTalk.SetBackColor = System.Drawing.Color.White
        Me.txtShopTalk.SetBackColorChange = True
        Me.txtShopTalk.SetEnterToTabTF = False
        Me.txtShopTalk.SetForeColor = System.Drawing.Color.Black
        Me.txtShopTalk.SetInputAutoComma = False
        Me.txtShopTalk.SetInputDecimalPoint = False
        Me.txtShopTalk.SetInputMinus = False
        Me.txtShopTalk.SetInputNumber = False
        Me.txtShopTalk.SetInputPlus = False
        Me.txtShopTalk.Size = New System.Drawing.Size(152, 25)
        Me.txtShopTalk.TabIndex = 10
        Me.txtShopTalk.TextDefault = ""
        '
        'RcCommentLabel7
        '
        Me.RcCommentLabel7.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel7.fnSetText = "지도 연동을 위해서 표준 주소를 정확히 입력하여 주세요."
        Me.RcCommentLabel7.Location = New System.Drawing.Point(120, 336)
        Me.RcCommentLabel7.Name = "RcCommentLabel7"
        Me.RcCommentLabel7.Size = New System.Drawing.Size(568, 24)
        Me.RcCommentLabel7.TabIndex = 18
        '
        'txtShopLocationHelp
        '
        Me.txtShopLocationHelp.BackColor = System.Drawing.Color.White
        Me.txtShopLocationHelp.ForeColor = System.Drawing.Color.Black
        Me.txtShopLocationHelp.Location = New System.Drawing.Point(120, 368)
        Me.txtShopLocationHelp.MaxLength = 100
        Me.txtShopLocationHelp.Name = "txtShopLocationHelp"
        Me.txtShopLocationHelp.SetBackColor = System.Drawing.Color.White
        Me.txtShopLocationHelp.SetBackColorChange = True
        Me.txtShopLocationHelp.SetEnterToTabTF = False
        Me.txtShopLocationHelp.SetForeColor = System.Drawing.Color.Black
        Me.txtShopLocationHelp.SetInputAutoComma = False
        Me.txtShopLocationHelp.SetInputDecimalPoint = False
        Me.txtShopLocationHelp.SetInputMinus = False
        Me.txtShopLocationHelp.SetInputNumber = False
        Me.txtShopLocationHelp.SetInputPlus = False
        Me.txtShopLocationHelp.Size = New System.Drawing.Size(568, 25)
        Me.txtShopLocationHelp.TabIndex = 20
        Me.txtShopLocationHelp.TextDefault = "주소가 아닌 매장을 찾는 방법을 입력합니다."
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label33.ForeColor = System.Drawing.Color.DimGray
        Me.Label33.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label33.Location = New System.Drawing.Point(8, 368)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(104, 24)
        Me.Label33.TabIndex = 19
        Me.Label33.Text = "오는 방법"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtBankOwner
        '
        Me.txtBankOwner.BackColor = System.Drawing.Color.White
        Me.txtBankOwner.ForeColor = System.Drawing.Color.Black
        Me.txtBankOwner.Location = New System.Drawing.Point(536, 432)
        Me.txtBankOwner.MaxLength = 10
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
        Me.txtBankOwner.Size = New System.Drawing.Size(152, 25)
        Me.txtBankOwner.TabIndex = 26
        Me.txtBankOwner.TextDefault = "예금주"
        '
        'cboBankName
        '
        Me.cboBankName.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboBankName.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboBankName.fnSetDefaultTextColor = True
        Me.cboBankName.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboBankName.ItemHeight = 19
        Me.cboBankName.Location = New System.Drawing.Point(120, 432)
        Me.cboBankName.Name = "cboBankName"
        Me.cboBankName.Size = New System.Drawing.Size(152, 25)
        Me.cboBankName.TabIndex = 24
        '
        'txtBankAccount
        '
        Me.txtBankAccount.BackColor = System.Drawing.Color.White
        Me.txtBankAccount.ForeColor = System.Drawing.Color.Black
        Me.txtBankAccount.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtBankAccount.Location = New System.Drawing.Point(280, 432)
        Me.txtBankAccount.MaxLength = 40
        Me.txtBankAccount.Name = "txtBankAccount"
        Me.txtBankAccount.SetBackColor = System.Drawing.Color.White
        Me.txtBankAccount.SetBackColorChange = True
        Me.txtBankAccount.SetEnterToTabTF = False
        Me.txtBankAccount.SetForeColor = System.Drawing.Color.Black
        Me.txtBankAccount.SetInputAutoComma = False
        Me.txtBankAccount.SetInputDecimalPoint = False
        Me.txtBankAccount.SetInputMinus = True
        Me.txtBankAccount.SetInputNumber = True
        Me.txtBankAccount.SetInputPlus = False
        Me.txtBankAccount.Size = New System.Drawing.Size(248, 25)
        Me.txtBankAccount.TabIndex = 25
        Me.txtBankAccount.TextDefault = "계좌번호"
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label32.ForeColor = System.Drawing.Color.DimGray
        Me.Label32.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label32.Location = New System.Drawing.Point(8, 432)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(104, 24)
        Me.Label32.TabIndex = 23
        Me.Label32.Text = "계좌 안내"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label18.ForeColor = System.Drawing.Color.DimGray
        Me.Label18.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label18.Location = New System.Drawing.Point(8, 208)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(104, 24)
        Me.Label18.TabIndex = 11
        Me.Label18.Text = "홈페이지"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtShopUrl
        '
        Me.txtShopUrl.BackColor = System.Drawing.Color.White
        Me.txtShopUrl.ForeColor = System.Drawing.Color.Black
        Me.txtShopUrl.Location = New System.Drawing.Point(120, 208)
        Me.txtShopUrl.MaxLength = 80
        Me.txtShopUrl.Name = "txtShopUrl"
        Me.txtShopUrl.SetBackColor = System.Drawing.Color.White
        Me.txtShopUrl.SetBackColorChange = True
        Me.txtShopUrl.SetEnterToTabTF = False
        Me.txtShopUrl.SetForeColor = System.Drawing.Color.Black
        Me.txtShopUrl.SetInputAutoComma = False
        Me.txtShopUrl.SetInputDecimalPoint = False
        Me.txtShopUrl.SetInputMinus = False
        Me.txtShopUrl.SetInputNumber = False
        Me.txtShopUrl.SetInputPlus = False
        Me.txtShopUrl.Size = New System.Drawing.Size(152, 25)
        Me.txtShopUrl.TabIndex = 12
        Me.txtShopUrl.TextDefault = ""
        '
        'txtShopAddress
        '
        Me.txtShopAddress.BackColor = System.Drawing.Color.White
        Me.txtShopAddress.ForeColor = System.Drawing.Color.Black
        Me.txtShopAddress.Location = New System.Drawing.Point(120, 304)
        Me.txtShopAddress.MaxLength = 100
        Me.txtShopAddress.Name = "txtShopAddress"
        Me.txtShopAddress.SetBackColor = System.Drawing.Color.White
        Me.txtShopAddress.SetBackColorChange = True
        Me.txtShopAddress.SetEnterToTabTF = False
        Me.txtShopAddress.SetForeColor = System.Drawing.Color.Black
        Me.txtShopAddress.SetInputAutoComma = False
        Me.txtShopAddress.SetInputDecimalPoint = False
        Me.txtShopAddress.SetInputMinus = False
        Me.txtShopAddress.SetInputNumber = False
        Me.txtShopAddress.SetInputPlus = False
        Me.txtShopAddress.Size = New System.Drawing.Size(472, 25)
        Me.txtShopAddress.TabIndex = 16
        Me.txtShopAddress.TextDefault = ""
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label26.ForeColor = System.Drawing.Color.DimGray
        Me.Label26.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label26.Location = New System.Drawing.Point(8, 304)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(104, 24)
        Me.Label26.TabIndex = 15
        Me.Label26.Text = "매장 주소"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtShopName
        '
        Me.txtShopName.BackColor = System.Drawing.Color.White
        Me.txtShopName.ForeColor = System.Drawing.Color.Black
        Me.txtShopName.Location = New System.Drawing.Point(120, 64)
        Me.txtShopName.MaxLength = 40
        Me.txtShopName.Name = "txtShopName"
        Me.txtShopName.SetBackColor = System.Drawing.Color.White
        Me.txtShopName.SetBackColorChange = True
        Me.txtShopName.SetEnterToTabTF = False
        Me.txtShopName.SetForeColor = System.Drawing.Color.Black
        Me.txtShopName.SetInputAutoComma = False
        Me.txtShopName.SetInputDecimalPoint = False
        Me.txtShopName.SetInputMinus = False
        Me.txtShopName.SetInputNumber = False
        Me.txtShopName.SetInputPlus = False
        Me.txtShopName.Size = New System.Drawing.Size(152, 25)
        Me.txtShopName.TabIndex = 3
        Me.txtShopName.TextDefault = ""
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label29.ForeColor = System.Drawing.Color.DimGray
        Me.Label29.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label29.Location = New System.Drawing.Point(8, 64)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(104, 24)
        Me.Label29.TabIndex = 2
        Me.Label29.Text = "매장명"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label28.ForeColor = System.Drawing.Color.DimGray
        Me.Label28.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label28.Location = New System.Drawing.Point(8, 144)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(104, 24)
        Me.Label28.TabIndex = 7
        Me.Label28.Text = "전화"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtShopTel
        '
        Me.txtShopTel.BackColor = System.Drawing.Color.White
        Me.txtShopTel.ForeColor = System.Drawing.Color.Black
        Me.txtShopTel.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtShopTel.Location = New System.Drawing.Point(120, 144)
        Me.txtShopTel.MaxLength = 20
        Me.txtShopTel.Name = "txtShopTel"
        Me.txtShopTel.SetBackColor = System.Drawing.Color.White
        Me.txtShopTel.SetBackColorChange = True
        Me.txtShopTel.SetEnterToTabTF = False
        Me.txtShopTel.SetForeColor = System.Drawing.Color.Black
        Me.txtShopTel.SetInputAutoComma = False
        Me.txtShopTel.SetInputDecimalPoint = False
        Me.txtShopTel.SetInputMinus = True
        Me.txtShopTel.SetInputNumber = True
        Me.txtShopTel.SetInputPlus = False
        Me.txtShopTel.Size = New System.Drawing.Size(152, 25)
        Me.txtShopTel.TabIndex = 8
        Me.txtShopTel.TextDefault = ""
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "jpg 파일|*.jpg"
        Me.OpenFileDialog1.Title = "파일 선택"
        '
        'ProgressBar
        '
        Me.ProgressBar.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ProgressBar.Location = New System.Drawing.Point(0, 628)
        Me.ProgressBar.Name = "ProgressBar"
        Me.ProgressBar.Size = New System.Drawing.Size(712, 4)
        Me.ProgressBar.TabIndex = 42
        Me.ProgressBar.Visible = False
        '
        'btnAddressValidate
        '
        Me.btnAddressValidate.ForeColor = System.Drawing.Color.Black
        Me.btnAddressValidate.Location = New System.Drawing.Point(600, 304)
        Me.btnAddressValidate.Name = "btnAddressValidate"
        Me.btnAddressValidate.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.StandardColor2
        Me.btnAddressValidate.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnAddressValidate.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnAddressValidate.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnAddressValidate.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnAddressValidate.SetImageXGap = 0
        Me.btnAddressValidate.SetImageYGap = 0
        Me.btnAddressValidate.SetLeftRounding = True
        Me.btnAddressValidate.SetOnOff = True
        Me.btnAddressValidate.SetRightRounding = True
        Me.btnAddressValidate.SetSubTextMode = False
        Me.btnAddressValidate.SetXGap = 0
        Me.btnAddressValidate.SetYGap = 0
        Me.btnAddressValidate.Size = New System.Drawing.Size(88, 24)
        Me.btnAddressValidate.TabIndex = 17
        Me.btnAddressValidate.Text = "위치 확인"
        Me.btnAddressValidate.UseVisualStyleBackColor = True
        '
        'RcDottedLine1
        '
        Me.RcDottedLine1.BackColor = System.Drawing.Color.Transparent
        Me.RcDottedLine1.BackgroundImage = CType(resources.GetObject("RcDottedLine1.BackgroundImage"), System.Drawing.Image)
        Me.RcDottedLine1.Location = New System.Drawing.Point(8, 128)
        Me.RcDottedLine1.Name = "RcDottedLine1"
        Me.RcDottedLine1.Size = New System.Drawing.Size(680, 9)
        Me.RcDottedLine1.TabIndex = 6
        Me.RcDottedLine1.TabStop = False
        '
        'txtShopParking
        '
        Me.txtShopParking.BackColor = System.Drawing.Color.White
        Me.txtShopParking.ForeColor = System.Drawing.Color.Black
        Me.txtShopParking.Location = New System.Drawing.Point(120, 400)
        Me.txtShopParking.MaxLength = 100
        Me.txtShopParking.Name = "txtShopParking"
        Me.txtShopParking.SetBackColor = System.Drawing.Color.White
        Me.txtShopParking.SetBackColorChange = True
        Me.txtShopParking.SetEnterToTabTF = False
        Me.txtShopParking.SetForeColor = System.Drawing.Color.Black
        Me.txtShopParking.SetInputAutoComma = False
        Me.txtShopParking.SetInputDecimalPoint = False
        Me.txtShopParking.SetInputMinus = False
        Me.txtShopParking.SetInputNumber = False
        Me.txtShopParking.SetInputPlus = False
        Me.txtShopParking.Size = New System.Drawing.Size(568, 25)
        Me.txtShopParking.TabIndex = 22
        Me.txtShopParking.TextDefault = ""
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(8, 400)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 24)
        Me.Label1.TabIndex = 21
        Me.Label1.Text = "주차 안내"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtShopBizHour
        '
        Me.txtShopBizHour.AcceptsReturn = True
        Me.txtShopBizHour.BackColor = System.Drawing.Color.White
        Me.txtShopBizHour.ForeColor = System.Drawing.Color.Black
        Me.txtShopBizHour.Location = New System.Drawing.Point(120, 240)
        Me.txtShopBizHour.MaxLength = 100
        Me.txtShopBizHour.Multiline = True
        Me.txtShopBizHour.Name = "txtShopBizHour"
        Me.txtShopBizHour.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtShopBizHour.SetBackColor = System.Drawing.Color.White
        Me.txtShopBizHour.SetBackColorChange = True
        Me.txtShopBizHour.SetEnterToTabTF = False
        Me.txtShopBizHour.SetForeColor = System.Drawing.Color.Black
        Me.txtShopBizHour.SetInputAutoComma = False
        Me.txtShopBizHour.SetInputDecimalPoint = False
        Me.txtShopBizHour.SetInputMinus = False
        Me.txtShopBizHour.SetInputNumber = False
        Me.txtShopBizHour.SetInputPlus = False
        Me.txtShopBizHour.Size = New System.Drawing.Size(568, 56)
        Me.txtShopBizHour.TabIndex = 14
        Me.txtShopBizHour.TextDefault = ""
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.ForeColor = System.Drawing.Color.DimGray
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Location = New System.Drawing.Point(8, 240)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(104, 24)
        Me.Label2.TabIndex = 13
        Me.Label2.Text = "영업 시간"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RcDottedLine2
        '
        Me.RcDottedLine2.BackColor = System.Drawing.Color.Transparent
        Me.RcDottedLine2.BackgroundImage = CType(resources.GetObject("RcDottedLine2.BackgroundImage"), System.Drawing.Image)
        Me.RcDottedLine2.Location = New System.Drawing.Point(8, 464)
        Me.RcDottedLine2.Name = "RcDottedLine2"
        Me.RcDottedLine2.Size = New System.Drawing.Size(680, 9)
        Me.RcDottedLine2.TabIndex = 27
        Me.RcDottedLine2.TabStop = False
        '
        'frmConfigShopInfo
        '
        Me.ClientSize = New System.Drawing.Size(712, 632)
        Me.Controls.Add(Me.ProgressBar)
        Me.Name = "frmConfigShopInfo"
        Me.Text = "매장 정보 변경"
        Me.Controls.SetChildIndex(Me.pnlMain, 0)
        Me.Controls.SetChildIndex(Me.btnOk, 0)
        Me.Controls.SetChildIndex(Me.btnCancel, 0)
        Me.Controls.SetChildIndex(Me.ProgressBar, 0)
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents btnShopImage As RiverControl.RiverButton
    Friend WithEvents txtShopImage As RiverControl.RiverTextBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents RcCommentLabel9 As RiverControl.rcCommentLabel
    Friend WithEvents txtShopKeyword As RiverControl.RiverTextBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents txtShopIntro As RiverControl.RiverTextBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents txtShopTalk As RiverControl.RiverTextBox
    Friend WithEvents RcCommentLabel7 As RiverControl.rcCommentLabel
    Friend WithEvents txtShopLocationHelp As RiverControl.RiverTextBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents txtBankOwner As RiverControl.RiverTextBox
    Friend WithEvents cboBankName As RiverControl.RiverCombo
    Friend WithEvents txtBankAccount As RiverControl.RiverTextBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents txtShopUrl As RiverControl.RiverTextBox
    Friend WithEvents txtShopAddress As RiverControl.RiverTextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents txtShopName As RiverControl.RiverTextBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents txtShopTel As RiverControl.RiverTextBox
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents ProgressBar As System.Windows.Forms.ProgressBar
    Friend WithEvents btnAddressValidate As RiverControl.RiverButton
    Friend WithEvents RcDottedLine2 As RiverControl.rcDottedLine
    Friend WithEvents txtShopBizHour As RiverControl.RiverTextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtShopParking As RiverControl.RiverTextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents RcDottedLine1 As RiverControl.rcDottedLine
End Class
