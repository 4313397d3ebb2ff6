<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHeadUserRegister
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHeadUserRegister))
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtHeadCompanyName = New RiverControl.RiverTextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtAddressSido = New RiverControl.RiverTextBox()
        Me.txtHeadEtcMemo = New RiverControl.RiverTextBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.chkStatusUseTF = New RiverControl.rcSwitch()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtUserName = New RiverControl.RiverTextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtUserMobile = New RiverControl.RiverTextBox()
        Me.btnMobileAuth = New RiverControl.RiverButton()
        Me.RcDottedLine1 = New RiverControl.rcDottedLine()
        Me.cboUserDiv = New RiverControl.RiverCombo()
        Me.RcCommentLabel3 = New RiverControl.rcCommentLabel()
        Me.RcCommentLabel4 = New RiverControl.rcCommentLabel()
        Me.RcDottedLine2 = New RiverControl.rcDottedLine()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.btnDupliCheck = New RiverControl.RiverButton()
        Me.txtUserId = New RiverControl.RiverTextBox()
        Me.RcPwdSafeGrade1 = New RiverControl.rcPwdSafeGrade()
        Me.txtUserPwd = New RiverControl.RiverTextBox()
        Me.txtUserPwd2 = New RiverControl.RiverTextBox()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(480, 576)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(368, 576)
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.RcCommentLabel3)
        Me.pnlMain.Controls.Add(Me.RcCommentLabel4)
        Me.pnlMain.Controls.Add(Me.RcDottedLine2)
        Me.pnlMain.Controls.Add(Me.Label11)
        Me.pnlMain.Controls.Add(Me.Label10)
        Me.pnlMain.Controls.Add(Me.Label3)
        Me.pnlMain.Controls.Add(Me.btnDupliCheck)
        Me.pnlMain.Controls.Add(Me.txtUserId)
        Me.pnlMain.Controls.Add(Me.RcPwdSafeGrade1)
        Me.pnlMain.Controls.Add(Me.txtUserPwd2)
        Me.pnlMain.Controls.Add(Me.txtUserPwd)
        Me.pnlMain.Controls.Add(Me.cboUserDiv)
        Me.pnlMain.Controls.Add(Me.RcDottedLine1)
        Me.pnlMain.Controls.Add(Me.btnMobileAuth)
        Me.pnlMain.Controls.Add(Me.Label7)
        Me.pnlMain.Controls.Add(Me.txtUserMobile)
        Me.pnlMain.Controls.Add(Me.Label9)
        Me.pnlMain.Controls.Add(Me.txtUserName)
        Me.pnlMain.Controls.Add(Me.chkStatusUseTF)
        Me.pnlMain.Controls.Add(Me.Label2)
        Me.pnlMain.Controls.Add(Me.txtHeadEtcMemo)
        Me.pnlMain.Controls.Add(Me.Label44)
        Me.pnlMain.Controls.Add(Me.txtAddressSido)
        Me.pnlMain.Controls.Add(Me.Label1)
        Me.pnlMain.Controls.Add(Me.Label8)
        Me.pnlMain.Controls.Add(Me.txtHeadCompanyName)
        Me.pnlMain.Controls.Add(Me.Label15)
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Size = New System.Drawing.Size(576, 560)
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.DimGray
        Me.Label15.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label15.Location = New System.Drawing.Point(8, 32)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(560, 40)
        Me.Label15.TabIndex = 1
        Me.Label15.Text = "스토어를 등록하면 하나의 아이디로 여러 비타민CRM 스토어 관리가 가능합니다." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "멀티스토어로 등록된 매장은 회원을 1,000명까지만 등록이 가능하며, 추가가 불" &
    "가합니다."
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label14.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label14.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label14.Location = New System.Drawing.Point(8, 8)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(560, 23)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "멀티스토어 등록"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label8.ForeColor = System.Drawing.Color.DimGray
        Me.Label8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label8.Location = New System.Drawing.Point(8, 336)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(104, 24)
        Me.Label8.TabIndex = 10
        Me.Label8.Text = "스토어명"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtHeadCompanyName
        '
        Me.txtHeadCompanyName.BackColor = System.Drawing.Color.White
        Me.txtHeadCompanyName.ForeColor = System.Drawing.Color.Black
        Me.txtHeadCompanyName.Location = New System.Drawing.Point(120, 336)
        Me.txtHeadCompanyName.MaxLength = 20
        Me.txtHeadCompanyName.Name = "txtHeadCompanyName"
        Me.txtHeadCompanyName.SetBackColor = System.Drawing.Color.White
        Me.txtHeadCompanyName.SetBackColorChange = True
        Me.txtHeadCompanyName.SetEnterToTabTF = False
        Me.txtHeadCompanyName.SetForeColor = System.Drawing.Color.Black
        Me.txtHeadCompanyName.SetInputAutoComma = False
        Me.txtHeadCompanyName.SetInputDecimalPoint = False
        Me.txtHeadCompanyName.SetInputMinus = False
        Me.txtHeadCompanyName.SetInputNumber = False
        Me.txtHeadCompanyName.SetInputPlus = False
        Me.txtHeadCompanyName.Size = New System.Drawing.Size(152, 25)
        Me.txtHeadCompanyName.TabIndex = 11
        Me.txtHeadCompanyName.TextDefault = ""
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(8, 368)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 24)
        Me.Label1.TabIndex = 12
        Me.Label1.Text = "지역명"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtAddressSido
        '
        Me.txtAddressSido.BackColor = System.Drawing.Color.White
        Me.txtAddressSido.ForeColor = System.Drawing.Color.Black
        Me.txtAddressSido.Location = New System.Drawing.Point(120, 368)
        Me.txtAddressSido.MaxLength = 20
        Me.txtAddressSido.Name = "txtAddressSido"
        Me.txtAddressSido.SetBackColor = System.Drawing.Color.White
        Me.txtAddressSido.SetBackColorChange = True
        Me.txtAddressSido.SetEnterToTabTF = False
        Me.txtAddressSido.SetForeColor = System.Drawing.Color.Black
        Me.txtAddressSido.SetInputAutoComma = False
        Me.txtAddressSido.SetInputDecimalPoint = False
        Me.txtAddressSido.SetInputMinus = False
        Me.txtAddressSido.SetInputNumber = False
        Me.txtAddressSido.SetInputPlus = False
        Me.txtAddressSido.Size = New System.Drawing.Size(152, 25)
        Me.txtAddressSido.TabIndex = 13
        Me.txtAddressSido.TextDefault = ""
        '
        'txtHeadEtcMemo
        '
        Me.txtHeadEtcMemo.AcceptsReturn = True
        Me.txtHeadEtcMemo.BackColor = System.Drawing.Color.White
        Me.txtHeadEtcMemo.ForeColor = System.Drawing.Color.Black
        Me.txtHeadEtcMemo.Location = New System.Drawing.Point(120, 400)
        Me.txtHeadEtcMemo.MaxLength = 400
        Me.txtHeadEtcMemo.Multiline = True
        Me.txtHeadEtcMemo.Name = "txtHeadEtcMemo"
        Me.txtHeadEtcMemo.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtHeadEtcMemo.SetBackColor = System.Drawing.Color.White
        Me.txtHeadEtcMemo.SetBackColorChange = True
        Me.txtHeadEtcMemo.SetEnterToTabTF = False
        Me.txtHeadEtcMemo.SetForeColor = System.Drawing.Color.Black
        Me.txtHeadEtcMemo.SetInputAutoComma = False
        Me.txtHeadEtcMemo.SetInputDecimalPoint = False
        Me.txtHeadEtcMemo.SetInputMinus = False
        Me.txtHeadEtcMemo.SetInputNumber = False
        Me.txtHeadEtcMemo.SetInputPlus = False
        Me.txtHeadEtcMemo.Size = New System.Drawing.Size(448, 120)
        Me.txtHeadEtcMemo.TabIndex = 15
        Me.txtHeadEtcMemo.TextDefault = ""
        '
        'Label44
        '
        Me.Label44.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label44.ForeColor = System.Drawing.Color.DimGray
        Me.Label44.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label44.Location = New System.Drawing.Point(8, 400)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(104, 24)
        Me.Label44.TabIndex = 14
        Me.Label44.Text = "메모"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.ForeColor = System.Drawing.Color.DimGray
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Location = New System.Drawing.Point(8, 528)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(104, 24)
        Me.Label2.TabIndex = 16
        Me.Label2.Text = "사용 여부"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkStatusUseTF
        '
        Me.chkStatusUseTF.BackColor = System.Drawing.Color.Transparent
        Me.chkStatusUseTF.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.chkStatusUseTF.Checked = True
        Me.chkStatusUseTF.fn3rdStatus = False
        Me.chkStatusUseTF.fnChecked = True
        Me.chkStatusUseTF.fnSelected = 0
        Me.chkStatusUseTF.fnSet3rdText = "Center"
        Me.chkStatusUseTF.fnSet3rdValue = "1"
        Me.chkStatusUseTF.fnSetOffText = "미사용"
        Me.chkStatusUseTF.fnSetOffValue = "2"
        Me.chkStatusUseTF.fnSetOnText = "사용"
        Me.chkStatusUseTF.fnSetOnValue = "0"
        Me.chkStatusUseTF.Location = New System.Drawing.Point(120, 528)
        Me.chkStatusUseTF.Name = "chkStatusUseTF"
        Me.chkStatusUseTF.Selected = 0
        Me.chkStatusUseTF.Size = New System.Drawing.Size(152, 24)
        Me.chkStatusUseTF.TabIndex = 17
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label9.ForeColor = System.Drawing.Color.DimGray
        Me.Label9.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label9.Location = New System.Drawing.Point(8, 80)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(104, 24)
        Me.Label9.TabIndex = 4
        Me.Label9.Text = "이름"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtUserName
        '
        Me.txtUserName.BackColor = System.Drawing.Color.White
        Me.txtUserName.ForeColor = System.Drawing.Color.Black
        Me.txtUserName.Location = New System.Drawing.Point(120, 80)
        Me.txtUserName.MaxLength = 10
        Me.txtUserName.Name = "txtUserName"
        Me.txtUserName.SetBackColor = System.Drawing.Color.White
        Me.txtUserName.SetBackColorChange = True
        Me.txtUserName.SetEnterToTabTF = False
        Me.txtUserName.SetForeColor = System.Drawing.Color.Black
        Me.txtUserName.SetInputAutoComma = False
        Me.txtUserName.SetInputDecimalPoint = False
        Me.txtUserName.SetInputMinus = False
        Me.txtUserName.SetInputNumber = False
        Me.txtUserName.SetInputPlus = False
        Me.txtUserName.Size = New System.Drawing.Size(152, 25)
        Me.txtUserName.TabIndex = 5
        Me.txtUserName.TextDefault = ""
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label7.ForeColor = System.Drawing.Color.DimGray
        Me.Label7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label7.Location = New System.Drawing.Point(8, 112)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(104, 24)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "휴대폰"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtUserMobile
        '
        Me.txtUserMobile.BackColor = System.Drawing.Color.White
        Me.txtUserMobile.ForeColor = System.Drawing.Color.Black
        Me.txtUserMobile.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtUserMobile.Location = New System.Drawing.Point(120, 112)
        Me.txtUserMobile.MaxLength = 11
        Me.txtUserMobile.Name = "txtUserMobile"
        Me.txtUserMobile.ReadOnly = True
        Me.txtUserMobile.SetBackColor = System.Drawing.Color.White
        Me.txtUserMobile.SetBackColorChange = True
        Me.txtUserMobile.SetEnterToTabTF = False
        Me.txtUserMobile.SetForeColor = System.Drawing.Color.Black
        Me.txtUserMobile.SetInputAutoComma = False
        Me.txtUserMobile.SetInputDecimalPoint = False
        Me.txtUserMobile.SetInputMinus = False
        Me.txtUserMobile.SetInputNumber = True
        Me.txtUserMobile.SetInputPlus = False
        Me.txtUserMobile.Size = New System.Drawing.Size(152, 25)
        Me.txtUserMobile.TabIndex = 7
        Me.txtUserMobile.TabStop = False
        Me.txtUserMobile.TextDefault = ""
        '
        'btnMobileAuth
        '
        Me.btnMobileAuth.ForeColor = System.Drawing.Color.Black
        Me.btnMobileAuth.Location = New System.Drawing.Point(280, 112)
        Me.btnMobileAuth.Name = "btnMobileAuth"
        Me.btnMobileAuth.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Blue
        Me.btnMobileAuth.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMobileAuth.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMobileAuth.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMobileAuth.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMobileAuth.SetFocusMark = True
        Me.btnMobileAuth.SetImageXGap = 0
        Me.btnMobileAuth.SetImageYGap = 0
        Me.btnMobileAuth.SetLeftRounding = True
        Me.btnMobileAuth.SetOnOff = True
        Me.btnMobileAuth.SetRightRounding = True
        Me.btnMobileAuth.SetSubTextMode = False
        Me.btnMobileAuth.SetXGap = 0
        Me.btnMobileAuth.SetYGap = 0
        Me.btnMobileAuth.Size = New System.Drawing.Size(104, 24)
        Me.btnMobileAuth.TabIndex = 8
        Me.btnMobileAuth.Text = "휴대폰 인증"
        Me.btnMobileAuth.UseVisualStyleBackColor = True
        '
        'RcDottedLine1
        '
        Me.RcDottedLine1.BackColor = System.Drawing.Color.Transparent
        Me.RcDottedLine1.BackgroundImage = CType(resources.GetObject("RcDottedLine1.BackgroundImage"), System.Drawing.Image)
        Me.RcDottedLine1.Location = New System.Drawing.Point(8, 320)
        Me.RcDottedLine1.Name = "RcDottedLine1"
        Me.RcDottedLine1.Size = New System.Drawing.Size(560, 9)
        Me.RcDottedLine1.TabIndex = 9
        Me.RcDottedLine1.TabStop = False
        '
        'cboUserDiv
        '
        Me.cboUserDiv.BackColor = System.Drawing.SystemColors.Window
        Me.cboUserDiv.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboUserDiv.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboUserDiv.fnSetDefaultTextColor = True
        Me.cboUserDiv.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.cboUserDiv.ItemHeight = 19
        Me.cboUserDiv.Location = New System.Drawing.Point(280, 336)
        Me.cboUserDiv.Name = "cboUserDiv"
        Me.cboUserDiv.Size = New System.Drawing.Size(160, 25)
        Me.cboUserDiv.TabIndex = 18
        '
        'RcCommentLabel3
        '
        Me.RcCommentLabel3.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel3.fnSetText = "이 아이디로 로그인시 본사 및 타스토어 접근 불가합니다."
        Me.RcCommentLabel3.Location = New System.Drawing.Point(120, 224)
        Me.RcCommentLabel3.Name = "RcCommentLabel3"
        Me.RcCommentLabel3.Size = New System.Drawing.Size(448, 24)
        Me.RcCommentLabel3.TabIndex = 24
        '
        'RcCommentLabel4
        '
        Me.RcCommentLabel4.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel4.fnSetText = "이 아이디는 지금 등록중인 스토어만 접근하는 관리자 아이디입니다."
        Me.RcCommentLabel4.Location = New System.Drawing.Point(120, 192)
        Me.RcCommentLabel4.Name = "RcCommentLabel4"
        Me.RcCommentLabel4.Size = New System.Drawing.Size(448, 24)
        Me.RcCommentLabel4.TabIndex = 23
        '
        'RcDottedLine2
        '
        Me.RcDottedLine2.BackColor = System.Drawing.Color.Transparent
        Me.RcDottedLine2.BackgroundImage = CType(resources.GetObject("RcDottedLine2.BackgroundImage"), System.Drawing.Image)
        Me.RcDottedLine2.Location = New System.Drawing.Point(8, 144)
        Me.RcDottedLine2.Name = "RcDottedLine2"
        Me.RcDottedLine2.Size = New System.Drawing.Size(560, 9)
        Me.RcDottedLine2.TabIndex = 19
        Me.RcDottedLine2.TabStop = False
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label11.ForeColor = System.Drawing.Color.DimGray
        Me.Label11.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label11.Location = New System.Drawing.Point(8, 288)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(104, 24)
        Me.Label11.TabIndex = 27
        Me.Label11.Text = "비밀번호 확인"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label10.ForeColor = System.Drawing.Color.DimGray
        Me.Label10.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label10.Location = New System.Drawing.Point(8, 256)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(104, 24)
        Me.Label10.TabIndex = 25
        Me.Label10.Text = "비밀번호"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label3.ForeColor = System.Drawing.Color.DimGray
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(8, 160)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(104, 24)
        Me.Label3.TabIndex = 20
        Me.Label3.Text = "아이디"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnDupliCheck
        '
        Me.btnDupliCheck.ForeColor = System.Drawing.Color.Black
        Me.btnDupliCheck.Location = New System.Drawing.Point(280, 160)
        Me.btnDupliCheck.Name = "btnDupliCheck"
        Me.btnDupliCheck.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Blue
        Me.btnDupliCheck.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnDupliCheck.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnDupliCheck.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnDupliCheck.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnDupliCheck.SetFocusMark = True
        Me.btnDupliCheck.SetImageXGap = 0
        Me.btnDupliCheck.SetImageYGap = 0
        Me.btnDupliCheck.SetLeftRounding = True
        Me.btnDupliCheck.SetOnOff = True
        Me.btnDupliCheck.SetRightRounding = True
        Me.btnDupliCheck.SetSubTextMode = False
        Me.btnDupliCheck.SetXGap = 0
        Me.btnDupliCheck.SetYGap = 0
        Me.btnDupliCheck.Size = New System.Drawing.Size(104, 24)
        Me.btnDupliCheck.TabIndex = 22
        Me.btnDupliCheck.Text = "중복 확인"
        Me.btnDupliCheck.UseVisualStyleBackColor = True
        '
        'txtUserId
        '
        Me.txtUserId.BackColor = System.Drawing.Color.White
        Me.txtUserId.ForeColor = System.Drawing.Color.Black
        Me.txtUserId.Location = New System.Drawing.Point(120, 160)
        Me.txtUserId.MaxLength = 16
        Me.txtUserId.Name = "txtUserId"
        Me.txtUserId.SetBackColor = System.Drawing.Color.White
        Me.txtUserId.SetBackColorChange = True
        Me.txtUserId.SetEnterToTabTF = False
        Me.txtUserId.SetForeColor = System.Drawing.Color.Black
        Me.txtUserId.SetInputAutoComma = False
        Me.txtUserId.SetInputDecimalPoint = False
        Me.txtUserId.SetInputMinus = False
        Me.txtUserId.SetInputNumber = False
        Me.txtUserId.SetInputPlus = False
        Me.txtUserId.Size = New System.Drawing.Size(152, 25)
        Me.txtUserId.TabIndex = 21
        Me.txtUserId.TextDefault = ""
        '
        'RcPwdSafeGrade1
        '
        Me.RcPwdSafeGrade1.BackColor = System.Drawing.Color.Transparent
        Me.RcPwdSafeGrade1.Location = New System.Drawing.Point(280, 288)
        Me.RcPwdSafeGrade1.Margin = New System.Windows.Forms.Padding(3, 16, 3, 16)
        Me.RcPwdSafeGrade1.Name = "RcPwdSafeGrade1"
        Me.RcPwdSafeGrade1.SetTextBox = Me.txtUserPwd
        Me.RcPwdSafeGrade1.SetTextBoxPwd = Me.txtUserPwd2
        Me.RcPwdSafeGrade1.Size = New System.Drawing.Size(160, 24)
        Me.RcPwdSafeGrade1.TabIndex = 29
        Me.RcPwdSafeGrade1.TabStop = False
        '
        'txtUserPwd
        '
        Me.txtUserPwd.BackColor = System.Drawing.Color.White
        Me.txtUserPwd.ForeColor = System.Drawing.Color.Black
        Me.txtUserPwd.Location = New System.Drawing.Point(120, 256)
        Me.txtUserPwd.MaxLength = 16
        Me.txtUserPwd.Name = "txtUserPwd"
        Me.txtUserPwd.PasswordChar = Global.Microsoft.VisualBasic.ChrW(9679)
        Me.txtUserPwd.SetBackColor = System.Drawing.Color.White
        Me.txtUserPwd.SetBackColorChange = True
        Me.txtUserPwd.SetEnterToTabTF = False
        Me.txtUserPwd.SetForeColor = System.Drawing.Color.Black
        Me.txtUserPwd.SetInputAutoComma = False
        Me.txtUserPwd.SetInputDecimalPoint = False
        Me.txtUserPwd.SetInputMinus = False
        Me.txtUserPwd.SetInputNumber = False
        Me.txtUserPwd.SetInputPlus = False
        Me.txtUserPwd.Size = New System.Drawing.Size(152, 25)
        Me.txtUserPwd.TabIndex = 26
        Me.txtUserPwd.TextDefault = ""
        '
        'txtUserPwd2
        '
        Me.txtUserPwd2.BackColor = System.Drawing.Color.White
        Me.txtUserPwd2.ForeColor = System.Drawing.Color.Black
        Me.txtUserPwd2.Location = New System.Drawing.Point(120, 288)
        Me.txtUserPwd2.MaxLength = 16
        Me.txtUserPwd2.Name = "txtUserPwd2"
        Me.txtUserPwd2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(9679)
        Me.txtUserPwd2.SetBackColor = System.Drawing.Color.White
        Me.txtUserPwd2.SetBackColorChange = True
        Me.txtUserPwd2.SetEnterToTabTF = False
        Me.txtUserPwd2.SetForeColor = System.Drawing.Color.Black
        Me.txtUserPwd2.SetInputAutoComma = False
        Me.txtUserPwd2.SetInputDecimalPoint = False
        Me.txtUserPwd2.SetInputMinus = False
        Me.txtUserPwd2.SetInputNumber = False
        Me.txtUserPwd2.SetInputPlus = False
        Me.txtUserPwd2.Size = New System.Drawing.Size(152, 25)
        Me.txtUserPwd2.TabIndex = 28
        Me.txtUserPwd2.TextDefault = ""
        '
        'frmHeadUserRegister
        '
        Me.ClientSize = New System.Drawing.Size(592, 616)
        Me.Name = "frmHeadUserRegister"
        Me.Text = "멀티스토어 등록"
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label15 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents txtHeadCompanyName As RiverControl.RiverTextBox
    Friend WithEvents txtAddressSido As RiverControl.RiverTextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents txtHeadEtcMemo As RiverControl.RiverTextBox
    Friend WithEvents Label44 As Label
    Friend WithEvents chkStatusUseTF As RiverControl.rcSwitch
    Friend WithEvents Label2 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents txtUserName As RiverControl.RiverTextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents txtUserMobile As RiverControl.RiverTextBox
    Friend WithEvents btnMobileAuth As RiverControl.RiverButton
    Friend WithEvents RcDottedLine1 As RiverControl.rcDottedLine
    Friend WithEvents cboUserDiv As RiverControl.RiverCombo
    Friend WithEvents RcCommentLabel3 As RiverControl.rcCommentLabel
    Friend WithEvents RcCommentLabel4 As RiverControl.rcCommentLabel
    Friend WithEvents RcDottedLine2 As RiverControl.rcDottedLine
    Friend WithEvents Label11 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents btnDupliCheck As RiverControl.RiverButton
    Friend WithEvents txtUserId As RiverControl.RiverTextBox
    Friend WithEvents RcPwdSafeGrade1 As RiverControl.rcPwdSafeGrade
    Friend WithEvents txtUserPwd As RiverControl.RiverTextBox
    Friend WithEvents txtUserPwd2 As RiverControl.RiverTextBox
End Class
