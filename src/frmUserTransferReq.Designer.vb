<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmUserTransferReq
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
        Me.components = New System.ComponentModel.Container()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtUserName = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.txtUserMobile = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.btnSendAuthNum = New RiverControl.RiverButton()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtAuthNum = New RiverControl.RiverTextBox()
        Me.btnAuthConfirm = New RiverControl.RiverButton()
        Me.RcCommentLabel1 = New RiverControl.rcCommentLabel()
        Me.RcCommentLabel2 = New RiverControl.rcCommentLabel()
        Me.RcCommentLabel3 = New RiverControl.rcCommentLabel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.btnDupliCheck = New RiverControl.RiverButton()
        Me.txtUserId = New RiverControl.RiverTextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.btnNewUserAuth = New RiverControl.RiverButton()
        Me.txtNewUserName = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.RcCommentLabel4 = New RiverControl.rcCommentLabel()
        Me.Timer_1000 = New System.Windows.Forms.Timer(Me.components)
        Me.txtRemainTime = New RiverControl.rcCommentLabel()
        Me.btnUserIdNotChange = New RiverControl.RiverButton()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(480, 584)
        '
        'btnOk
        '
        Me.btnOk.Enabled = False
        Me.btnOk.Location = New System.Drawing.Point(368, 584)
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.btnUserIdNotChange)
        Me.pnlMain.Controls.Add(Me.txtRemainTime)
        Me.pnlMain.Controls.Add(Me.RcCommentLabel4)
        Me.pnlMain.Controls.Add(Me.txtNewUserName)
        Me.pnlMain.Controls.Add(Me.Label12)
        Me.pnlMain.Controls.Add(Me.btnNewUserAuth)
        Me.pnlMain.Controls.Add(Me.Label10)
        Me.pnlMain.Controls.Add(Me.Label7)
        Me.pnlMain.Controls.Add(Me.Label15)
        Me.pnlMain.Controls.Add(Me.btnDupliCheck)
        Me.pnlMain.Controls.Add(Me.txtUserId)
        Me.pnlMain.Controls.Add(Me.Label8)
        Me.pnlMain.Controls.Add(Me.Label9)
        Me.pnlMain.Controls.Add(Me.Label5)
        Me.pnlMain.Controls.Add(Me.RcCommentLabel3)
        Me.pnlMain.Controls.Add(Me.RcCommentLabel2)
        Me.pnlMain.Controls.Add(Me.RcCommentLabel1)
        Me.pnlMain.Controls.Add(Me.btnAuthConfirm)
        Me.pnlMain.Controls.Add(Me.Label4)
        Me.pnlMain.Controls.Add(Me.txtAuthNum)
        Me.pnlMain.Controls.Add(Me.btnSendAuthNum)
        Me.pnlMain.Controls.Add(Me.txtUserMobile)
        Me.pnlMain.Controls.Add(Me.Label3)
        Me.pnlMain.Controls.Add(Me.txtUserName)
        Me.pnlMain.Controls.Add(Me.Label31)
        Me.pnlMain.Controls.Add(Me.Label6)
        Me.pnlMain.Controls.Add(Me.Label2)
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Size = New System.Drawing.Size(576, 568)
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.DimGray
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Location = New System.Drawing.Point(8, 32)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(560, 40)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "비타민CRM의 관리자가 변경되는 경우 인증을 통하여 관리자 정보를 변경할 수 있습니다. 변경 신청시 즉시 반영되며 " &
    "복구는 불가합니다. 처리 후 자동 로그아웃되니 주의하시기 바랍니다."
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
        Me.Label14.TabIndex = 2
        Me.Label14.Text = "명의 변경"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label6.Location = New System.Drawing.Point(8, 216)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(103, 20)
        Me.Label6.TabIndex = 32
        Me.Label6.Text = "1 양도인 확인"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtUserName
        '
        Me.txtUserName.BackColor = System.Drawing.Color.Transparent
        Me.txtUserName.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtUserName.ForeColor = System.Drawing.Color.Black
        Me.txtUserName.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtUserName.Location = New System.Drawing.Point(120, 248)
        Me.txtUserName.Name = "txtUserName"
        Me.txtUserName.Size = New System.Drawing.Size(152, 24)
        Me.txtUserName.TabIndex = 101
        Me.txtUserName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label31.ForeColor = System.Drawing.Color.DimGray
        Me.Label31.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label31.Location = New System.Drawing.Point(8, 248)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(104, 24)
        Me.Label31.TabIndex = 100
        Me.Label31.Text = "양도인 이름"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtUserMobile
        '
        Me.txtUserMobile.BackColor = System.Drawing.Color.Transparent
        Me.txtUserMobile.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtUserMobile.ForeColor = System.Drawing.Color.Black
        Me.txtUserMobile.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtUserMobile.Location = New System.Drawing.Point(120, 280)
        Me.txtUserMobile.Name = "txtUserMobile"
        Me.txtUserMobile.Size = New System.Drawing.Size(152, 24)
        Me.txtUserMobile.TabIndex = 103
        Me.txtUserMobile.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label3.ForeColor = System.Drawing.Color.DimGray
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(8, 280)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(104, 24)
        Me.Label3.TabIndex = 102
        Me.Label3.Text = "휴대폰 인증"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnSendAuthNum
        '
        Me.btnSendAuthNum.BackColor = System.Drawing.Color.White
        Me.btnSendAuthNum.ForeColor = System.Drawing.Color.Black
        Me.btnSendAuthNum.Location = New System.Drawing.Point(280, 280)
        Me.btnSendAuthNum.Name = "btnSendAuthNum"
        Me.btnSendAuthNum.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.GrayWhite
        Me.btnSendAuthNum.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnSendAuthNum.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnSendAuthNum.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnSendAuthNum.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnSendAuthNum.SetImageXGap = 0
        Me.btnSendAuthNum.SetImageYGap = 0
        Me.btnSendAuthNum.SetLeftRounding = True
        Me.btnSendAuthNum.SetOnOff = True
        Me.btnSendAuthNum.SetRightRounding = True
        Me.btnSendAuthNum.SetSubTextMode = False
        Me.btnSendAuthNum.SetXGap = 0
        Me.btnSendAuthNum.SetYGap = 0
        Me.btnSendAuthNum.Size = New System.Drawing.Size(104, 24)
        Me.btnSendAuthNum.TabIndex = 104
        Me.btnSendAuthNum.Text = "인증번호 발송"
        Me.btnSendAuthNum.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label4.ForeColor = System.Drawing.Color.DimGray
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.Location = New System.Drawing.Point(8, 312)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(104, 24)
        Me.Label4.TabIndex = 105
        Me.Label4.Text = "인증번호"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtAuthNum
        '
        Me.txtAuthNum.BackColor = System.Drawing.Color.White
        Me.txtAuthNum.Enabled = False
        Me.txtAuthNum.ForeColor = System.Drawing.Color.Black
        Me.txtAuthNum.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtAuthNum.Location = New System.Drawing.Point(120, 312)
        Me.txtAuthNum.MaxLength = 40
        Me.txtAuthNum.Name = "txtAuthNum"
        Me.txtAuthNum.SetBackColor = System.Drawing.Color.White
        Me.txtAuthNum.SetBackColorChange = True
        Me.txtAuthNum.SetEnterToTabTF = False
        Me.txtAuthNum.SetForeColor = System.Drawing.Color.Black
        Me.txtAuthNum.SetInputAutoComma = False
        Me.txtAuthNum.SetInputDecimalPoint = False
        Me.txtAuthNum.SetInputMinus = False
        Me.txtAuthNum.SetInputNumber = True
        Me.txtAuthNum.SetInputPlus = False
        Me.txtAuthNum.Size = New System.Drawing.Size(152, 25)
        Me.txtAuthNum.TabIndex = 106
        Me.txtAuthNum.TextDefault = ""
        '
        'btnAuthConfirm
        '
        Me.btnAuthConfirm.BackColor = System.Drawing.Color.White
        Me.btnAuthConfirm.Enabled = False
        Me.btnAuthConfirm.ForeColor = System.Drawing.Color.Black
        Me.btnAuthConfirm.Location = New System.Drawing.Point(280, 312)
        Me.btnAuthConfirm.Name = "btnAuthConfirm"
        Me.btnAuthConfirm.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.GrayWhite
        Me.btnAuthConfirm.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnAuthConfirm.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnAuthConfirm.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnAuthConfirm.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnAuthConfirm.SetImageXGap = 0
        Me.btnAuthConfirm.SetImageYGap = 0
        Me.btnAuthConfirm.SetLeftRounding = True
        Me.btnAuthConfirm.SetOnOff = True
        Me.btnAuthConfirm.SetRightRounding = True
        Me.btnAuthConfirm.SetSubTextMode = False
        Me.btnAuthConfirm.SetXGap = 0
        Me.btnAuthConfirm.SetYGap = 0
        Me.btnAuthConfirm.Size = New System.Drawing.Size(104, 24)
        Me.btnAuthConfirm.TabIndex = 107
        Me.btnAuthConfirm.Text = "인증번호 확인"
        Me.btnAuthConfirm.UseVisualStyleBackColor = False
        '
        'RcCommentLabel1
        '
        Me.RcCommentLabel1.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel1.fnSetText = "2. 기존 등록된 모든 발신번호, 카카오채널은 삭제됩니다."
        Me.RcCommentLabel1.Location = New System.Drawing.Point(8, 112)
        Me.RcCommentLabel1.Name = "RcCommentLabel1"
        Me.RcCommentLabel1.Size = New System.Drawing.Size(560, 24)
        Me.RcCommentLabel1.TabIndex = 108
        '
        'RcCommentLabel2
        '
        Me.RcCommentLabel2.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel2.fnSetText = "1. 사업자 정보는 삭제되며 새로 등록을 하셔야 합니다."
        Me.RcCommentLabel2.Location = New System.Drawing.Point(8, 80)
        Me.RcCommentLabel2.Name = "RcCommentLabel2"
        Me.RcCommentLabel2.Size = New System.Drawing.Size(560, 24)
        Me.RcCommentLabel2.TabIndex = 109
        '
        'RcCommentLabel3
        '
        Me.RcCommentLabel3.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel3.fnSetText = "3. 명의 변경 이전 결제한 내역은 조회할 수 없습니다."
        Me.RcCommentLabel3.Location = New System.Drawing.Point(8, 144)
        Me.RcCommentLabel3.Name = "RcCommentLabel3"
        Me.RcCommentLabel3.Size = New System.Drawing.Size(560, 24)
        Me.RcCommentLabel3.TabIndex = 110
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.Location = New System.Drawing.Point(8, 360)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(103, 20)
        Me.Label5.TabIndex = 111
        Me.Label5.Text = "2 아이디 변경"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnDupliCheck
        '
        Me.btnDupliCheck.Enabled = False
        Me.btnDupliCheck.ForeColor = System.Drawing.Color.Black
        Me.btnDupliCheck.Location = New System.Drawing.Point(280, 392)
        Me.btnDupliCheck.Name = "btnDupliCheck"
        Me.btnDupliCheck.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.GrayWhite
        Me.btnDupliCheck.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnDupliCheck.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnDupliCheck.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnDupliCheck.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnDupliCheck.SetImageXGap = 0
        Me.btnDupliCheck.SetImageYGap = 0
        Me.btnDupliCheck.SetLeftRounding = True
        Me.btnDupliCheck.SetOnOff = True
        Me.btnDupliCheck.SetRightRounding = True
        Me.btnDupliCheck.SetSubTextMode = False
        Me.btnDupliCheck.SetXGap = 0
        Me.btnDupliCheck.SetYGap = 0
        Me.btnDupliCheck.Size = New System.Drawing.Size(104, 24)
        Me.btnDupliCheck.TabIndex = 114
        Me.btnDupliCheck.Text = "중복 확인"
        Me.btnDupliCheck.UseVisualStyleBackColor = True
        '
        'txtUserId
        '
        Me.txtUserId.BackColor = System.Drawing.Color.White
        Me.txtUserId.Enabled = False
        Me.txtUserId.ForeColor = System.Drawing.Color.Black
        Me.txtUserId.Location = New System.Drawing.Point(120, 392)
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
        Me.txtUserId.TabIndex = 113
        Me.txtUserId.TextDefault = ""
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label8.ForeColor = System.Drawing.Color.DimGray
        Me.Label8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label8.Location = New System.Drawing.Point(8, 424)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(104, 24)
        Me.Label8.TabIndex = 115
        Me.Label8.Text = "비밀번호"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label9.ForeColor = System.Drawing.Color.DimGray
        Me.Label9.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label9.Location = New System.Drawing.Point(8, 392)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(104, 24)
        Me.Label9.TabIndex = 112
        Me.Label9.Text = "아이디"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label15.Location = New System.Drawing.Point(8, 472)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(138, 20)
        Me.Label15.TabIndex = 120
        Me.Label15.Text = "3 양수인 본인 확인"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Silver
        Me.Label7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label7.Location = New System.Drawing.Point(120, 424)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(448, 24)
        Me.Label7.TabIndex = 121
        Me.Label7.Text = "*양수인 본인 확인 후 인증 받으신 휴대폰으로 전송됩니다."
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label10.ForeColor = System.Drawing.Color.DimGray
        Me.Label10.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label10.Location = New System.Drawing.Point(8, 504)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(104, 24)
        Me.Label10.TabIndex = 122
        Me.Label10.Text = "본인 확인"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnNewUserAuth
        '
        Me.btnNewUserAuth.Enabled = False
        Me.btnNewUserAuth.ForeColor = System.Drawing.Color.Black
        Me.btnNewUserAuth.Location = New System.Drawing.Point(120, 504)
        Me.btnNewUserAuth.Name = "btnNewUserAuth"
        Me.btnNewUserAuth.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.GrayWhite
        Me.btnNewUserAuth.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnNewUserAuth.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnNewUserAuth.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnNewUserAuth.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnNewUserAuth.SetImageXGap = 0
        Me.btnNewUserAuth.SetImageYGap = 0
        Me.btnNewUserAuth.SetLeftRounding = True
        Me.btnNewUserAuth.SetOnOff = True
        Me.btnNewUserAuth.SetRightRounding = True
        Me.btnNewUserAuth.SetSubTextMode = False
        Me.btnNewUserAuth.SetXGap = 0
        Me.btnNewUserAuth.SetYGap = 0
        Me.btnNewUserAuth.Size = New System.Drawing.Size(104, 24)
        Me.btnNewUserAuth.TabIndex = 123
        Me.btnNewUserAuth.Text = "본인 확인"
        Me.btnNewUserAuth.UseVisualStyleBackColor = True
        '
        'txtNewUserName
        '
        Me.txtNewUserName.BackColor = System.Drawing.Color.Transparent
        Me.txtNewUserName.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtNewUserName.ForeColor = System.Drawing.Color.Black
        Me.txtNewUserName.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtNewUserName.Location = New System.Drawing.Point(120, 536)
        Me.txtNewUserName.Name = "txtNewUserName"
        Me.txtNewUserName.Size = New System.Drawing.Size(152, 24)
        Me.txtNewUserName.TabIndex = 125
        Me.txtNewUserName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label12.ForeColor = System.Drawing.Color.DimGray
        Me.Label12.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label12.Location = New System.Drawing.Point(8, 536)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(104, 24)
        Me.Label12.TabIndex = 124
        Me.Label12.Text = "양수인 이름"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RcCommentLabel4
        '
        Me.RcCommentLabel4.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel4.fnSetText = "4. 명의 변경 후 한달간 다시 명의 변경은 불가합니다."
        Me.RcCommentLabel4.Location = New System.Drawing.Point(8, 176)
        Me.RcCommentLabel4.Name = "RcCommentLabel4"
        Me.RcCommentLabel4.Size = New System.Drawing.Size(560, 24)
        Me.RcCommentLabel4.TabIndex = 126
        '
        'Timer_1000
        '
        Me.Timer_1000.Interval = 1000
        '
        'txtRemainTime
        '
        Me.txtRemainTime.BackColor = System.Drawing.Color.Transparent
        Me.txtRemainTime.fnSetText = "제한 시간 03분 00초"
        Me.txtRemainTime.Location = New System.Drawing.Point(392, 312)
        Me.txtRemainTime.Name = "txtRemainTime"
        Me.txtRemainTime.Size = New System.Drawing.Size(176, 24)
        Me.txtRemainTime.TabIndex = 127
        Me.txtRemainTime.Visible = False
        '
        'btnUserIdNotChange
        '
        Me.btnUserIdNotChange.Enabled = False
        Me.btnUserIdNotChange.ForeColor = System.Drawing.Color.Black
        Me.btnUserIdNotChange.Location = New System.Drawing.Point(392, 392)
        Me.btnUserIdNotChange.Name = "btnUserIdNotChange"
        Me.btnUserIdNotChange.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.GrayWhite
        Me.btnUserIdNotChange.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnUserIdNotChange.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnUserIdNotChange.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnUserIdNotChange.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnUserIdNotChange.SetImageXGap = 0
        Me.btnUserIdNotChange.SetImageYGap = 0
        Me.btnUserIdNotChange.SetLeftRounding = True
        Me.btnUserIdNotChange.SetOnOff = True
        Me.btnUserIdNotChange.SetRightRounding = True
        Me.btnUserIdNotChange.SetSubTextMode = False
        Me.btnUserIdNotChange.SetXGap = 0
        Me.btnUserIdNotChange.SetYGap = 0
        Me.btnUserIdNotChange.Size = New System.Drawing.Size(176, 24)
        Me.btnUserIdNotChange.TabIndex = 128
        Me.btnUserIdNotChange.Text = "아이디 그대로 사용"
        Me.btnUserIdNotChange.UseVisualStyleBackColor = True
        '
        'frmUserTransferReq
        '
        Me.ClientSize = New System.Drawing.Size(592, 624)
        Me.Name = "frmUserTransferReq"
        Me.Text = "명의 변경"
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Label2 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents txtUserMobile As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents txtUserName As Label
    Friend WithEvents Label31 As Label
    Friend WithEvents btnSendAuthNum As RiverControl.RiverButton
    Friend WithEvents btnAuthConfirm As RiverControl.RiverButton
    Friend WithEvents Label4 As Label
    Friend WithEvents txtAuthNum As RiverControl.RiverTextBox
    Friend WithEvents RcCommentLabel3 As RiverControl.rcCommentLabel
    Friend WithEvents RcCommentLabel2 As RiverControl.rcCommentLabel
    Friend WithEvents RcCommentLabel1 As RiverControl.rcCommentLabel
    Friend WithEvents Label5 As Label
    Friend WithEvents btnDupliCheck As RiverControl.RiverButton
    Friend WithEvents txtUserId As RiverControl.RiverTextBox
    Friend WithEvents Label8 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents txtNewUserName As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents btnNewUserAuth As RiverControl.RiverButton
    Friend WithEvents Label10 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Label15 As Label
    Friend WithEvents RcCommentLabel4 As RiverControl.rcCommentLabel
    Friend WithEvents Timer_1000 As Timer
    Friend WithEvents txtRemainTime As RiverControl.rcCommentLabel
    Friend WithEvents btnUserIdNotChange As RiverControl.RiverButton
End Class
