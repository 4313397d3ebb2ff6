<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucSideMemberInfo
    Inherits System.Windows.Forms.UserControl

    'UserControl은 구성 요소 목록을 정리하는 데 사용하는 Dispose를 재정의합니다.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    '참고: 다음 프로시저는 Windows Form 디자이너에 필요합니다.
    '수정하려면 Windows Form 디자이너를 사용하십시오.  
    '코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucSideMemberInfo))
        Me.RiverPanel1 = New RiverControl.RiverPanel()
        Me.btnMemberInfo = New RiverControl.RiverButton()
        Me.lblMemberPoint = New System.Windows.Forms.Label()
        Me.txtMemberPoint = New System.Windows.Forms.Label()
        Me.txtMemberMemo = New RiverControl.RiverTextBox()
        Me.lblUserName = New System.Windows.Forms.Label()
        Me.txtUserName = New System.Windows.Forms.Label()
        Me.lblMemberGroup = New System.Windows.Forms.Label()
        Me.txtMemberGroup = New System.Windows.Forms.Label()
        Me.lblNickName = New System.Windows.Forms.Label()
        Me.txtNickName = New System.Windows.Forms.Label()
        Me.lblCallName = New System.Windows.Forms.Label()
        Me.txtCallName = New System.Windows.Forms.Label()
        Me.lblMemberNo = New System.Windows.Forms.Label()
        Me.txtMemberNo = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.lblMemberName = New System.Windows.Forms.Label()
        Me.txtMemberName = New System.Windows.Forms.Label()
        Me.lblMobile1 = New System.Windows.Forms.Label()
        Me.txtMemberMobile = New System.Windows.Forms.Label()
        Me.chkSmsSendTF = New RiverControl.rcCheckBox()
        Me.pnlCounselInfo = New System.Windows.Forms.Panel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtCounselApply = New System.Windows.Forms.Label()
        Me.RcDottedLine3 = New RiverControl.rcDottedLine()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtCounselCnt = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtCounselDoing = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtCounselCancel = New System.Windows.Forms.Label()
        Me.pnlReserveInfo = New System.Windows.Forms.Panel()
        Me.RcDottedLine1 = New RiverControl.rcDottedLine()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.txtReserveCount = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtReserveNoShow = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txtReserveCancel = New System.Windows.Forms.Label()
        Me.pnlPaymentInfo = New System.Windows.Forms.Panel()
        Me.RcDottedLine2 = New RiverControl.rcDottedLine()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtPayCnt = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtPaySum = New System.Windows.Forms.Label()
        Me.RiverPanel1.SuspendLayout()
        Me.pnlCounselInfo.SuspendLayout()
        Me.pnlReserveInfo.SuspendLayout()
        Me.pnlPaymentInfo.SuspendLayout()
        Me.SuspendLayout()
        '
        'RiverPanel1
        '
        Me.RiverPanel1.Controls.Add(Me.btnMemberInfo)
        Me.RiverPanel1.Controls.Add(Me.lblMemberPoint)
        Me.RiverPanel1.Controls.Add(Me.txtMemberPoint)
        Me.RiverPanel1.Controls.Add(Me.txtMemberMemo)
        Me.RiverPanel1.Controls.Add(Me.lblUserName)
        Me.RiverPanel1.Controls.Add(Me.txtUserName)
        Me.RiverPanel1.Controls.Add(Me.lblMemberGroup)
        Me.RiverPanel1.Controls.Add(Me.txtMemberGroup)
        Me.RiverPanel1.Controls.Add(Me.lblNickName)
        Me.RiverPanel1.Controls.Add(Me.txtNickName)
        Me.RiverPanel1.Controls.Add(Me.lblCallName)
        Me.RiverPanel1.Controls.Add(Me.txtCallName)
        Me.RiverPanel1.Controls.Add(Me.lblMemberNo)
        Me.RiverPanel1.Controls.Add(Me.txtMemberNo)
        Me.RiverPanel1.Controls.Add(Me.Label17)
        Me.RiverPanel1.Controls.Add(Me.Label14)
        Me.RiverPanel1.Controls.Add(Me.lblMemberName)
        Me.RiverPanel1.Controls.Add(Me.txtMemberName)
        Me.RiverPanel1.Controls.Add(Me.lblMobile1)
        Me.RiverPanel1.Controls.Add(Me.txtMemberMobile)
        Me.RiverPanel1.Controls.Add(Me.chkSmsSendTF)
        Me.RiverPanel1.Controls.Add(Me.pnlCounselInfo)
        Me.RiverPanel1.Controls.Add(Me.pnlReserveInfo)
        Me.RiverPanel1.Controls.Add(Me.pnlPaymentInfo)
        Me.RiverPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RiverPanel1.fnSetDiameter = 0
        Me.RiverPanel1.fnSetGradientColor = System.Drawing.Color.Honeydew
        Me.RiverPanel1.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.RiverPanel1.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.RiverPanel1.Location = New System.Drawing.Point(0, 0)
        Me.RiverPanel1.Name = "RiverPanel1"
        Me.RiverPanel1.Padding = New System.Windows.Forms.Padding(0, 0, 0, 1)
        Me.RiverPanel1.Size = New System.Drawing.Size(232, 677)
        Me.RiverPanel1.TabIndex = 8
        '
        'btnMemberInfo
        '
        Me.btnMemberInfo.BackColor = System.Drawing.Color.White
        Me.btnMemberInfo.ForeColor = System.Drawing.Color.Black
        Me.btnMemberInfo.Location = New System.Drawing.Point(168, 7)
        Me.btnMemberInfo.Name = "btnMemberInfo"
        Me.btnMemberInfo.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Skyblue
        Me.btnMemberInfo.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMemberInfo.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMemberInfo.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMemberInfo.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMemberInfo.SetFocusMark = True
        Me.btnMemberInfo.SetImageXGap = 0
        Me.btnMemberInfo.SetImageYGap = 0
        Me.btnMemberInfo.SetLeftRounding = True
        Me.btnMemberInfo.SetOnOff = True
        Me.btnMemberInfo.SetRightRounding = True
        Me.btnMemberInfo.SetSubTextMode = False
        Me.btnMemberInfo.SetXGap = 0
        Me.btnMemberInfo.SetYGap = 0
        Me.btnMemberInfo.Size = New System.Drawing.Size(56, 24)
        Me.btnMemberInfo.TabIndex = 89
        Me.btnMemberInfo.TabStop = False
        Me.btnMemberInfo.Text = "회원정보"
        Me.btnMemberInfo.UseVisualStyleBackColor = False
        '
        'lblMemberPoint
        '
        Me.lblMemberPoint.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblMemberPoint.ForeColor = System.Drawing.Color.DimGray
        Me.lblMemberPoint.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMemberPoint.Location = New System.Drawing.Point(8, 232)
        Me.lblMemberPoint.Name = "lblMemberPoint"
        Me.lblMemberPoint.Size = New System.Drawing.Size(80, 24)
        Me.lblMemberPoint.TabIndex = 86
        Me.lblMemberPoint.Text = "포인트"
        Me.lblMemberPoint.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMemberPoint
        '
        Me.txtMemberPoint.BackColor = System.Drawing.Color.Transparent
        Me.txtMemberPoint.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtMemberPoint.ForeColor = System.Drawing.Color.Black
        Me.txtMemberPoint.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtMemberPoint.Location = New System.Drawing.Point(96, 232)
        Me.txtMemberPoint.Name = "txtMemberPoint"
        Me.txtMemberPoint.Size = New System.Drawing.Size(128, 24)
        Me.txtMemberPoint.TabIndex = 87
        Me.txtMemberPoint.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMemberMemo
        '
        Me.txtMemberMemo.AcceptsReturn = True
        Me.txtMemberMemo.BackColor = System.Drawing.Color.White
        Me.txtMemberMemo.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.txtMemberMemo.ForeColor = System.Drawing.Color.Black
        Me.txtMemberMemo.Location = New System.Drawing.Point(8, 328)
        Me.txtMemberMemo.MaxLength = 1000
        Me.txtMemberMemo.Multiline = True
        Me.txtMemberMemo.Name = "txtMemberMemo"
        Me.txtMemberMemo.ReadOnly = True
        Me.txtMemberMemo.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtMemberMemo.SetBackColor = System.Drawing.Color.White
        Me.txtMemberMemo.SetBackColorChange = True
        Me.txtMemberMemo.SetEnterToTabTF = False
        Me.txtMemberMemo.SetForeColor = System.Drawing.Color.Black
        Me.txtMemberMemo.SetInputAutoComma = False
        Me.txtMemberMemo.SetInputDecimalPoint = False
        Me.txtMemberMemo.SetInputMinus = False
        Me.txtMemberMemo.SetInputNumber = False
        Me.txtMemberMemo.SetInputPlus = False
        Me.txtMemberMemo.Size = New System.Drawing.Size(216, 88)
        Me.txtMemberMemo.TabIndex = 84
        Me.txtMemberMemo.TabStop = False
        Me.txtMemberMemo.TextDefault = ""
        '
        'lblUserName
        '
        Me.lblUserName.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblUserName.ForeColor = System.Drawing.Color.DimGray
        Me.lblUserName.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblUserName.Location = New System.Drawing.Point(8, 200)
        Me.lblUserName.Name = "lblUserName"
        Me.lblUserName.Size = New System.Drawing.Size(80, 24)
        Me.lblUserName.TabIndex = 54
        Me.lblUserName.Text = "담당자"
        Me.lblUserName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtUserName
        '
        Me.txtUserName.BackColor = System.Drawing.Color.Transparent
        Me.txtUserName.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtUserName.ForeColor = System.Drawing.Color.Black
        Me.txtUserName.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtUserName.Location = New System.Drawing.Point(96, 200)
        Me.txtUserName.Name = "txtUserName"
        Me.txtUserName.Size = New System.Drawing.Size(128, 24)
        Me.txtUserName.TabIndex = 55
        Me.txtUserName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMemberGroup
        '
        Me.lblMemberGroup.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblMemberGroup.ForeColor = System.Drawing.Color.DimGray
        Me.lblMemberGroup.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMemberGroup.Location = New System.Drawing.Point(8, 168)
        Me.lblMemberGroup.Name = "lblMemberGroup"
        Me.lblMemberGroup.Size = New System.Drawing.Size(80, 24)
        Me.lblMemberGroup.TabIndex = 48
        Me.lblMemberGroup.Text = "그룹"
        Me.lblMemberGroup.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMemberGroup
        '
        Me.txtMemberGroup.BackColor = System.Drawing.Color.Transparent
        Me.txtMemberGroup.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtMemberGroup.ForeColor = System.Drawing.Color.Black
        Me.txtMemberGroup.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtMemberGroup.Location = New System.Drawing.Point(96, 168)
        Me.txtMemberGroup.Name = "txtMemberGroup"
        Me.txtMemberGroup.Size = New System.Drawing.Size(128, 24)
        Me.txtMemberGroup.TabIndex = 49
        Me.txtMemberGroup.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblNickName
        '
        Me.lblNickName.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblNickName.ForeColor = System.Drawing.Color.DimGray
        Me.lblNickName.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblNickName.Location = New System.Drawing.Point(8, 136)
        Me.lblNickName.Name = "lblNickName"
        Me.lblNickName.Size = New System.Drawing.Size(80, 24)
        Me.lblNickName.TabIndex = 46
        Me.lblNickName.Text = "별명"
        Me.lblNickName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtNickName
        '
        Me.txtNickName.BackColor = System.Drawing.Color.Transparent
        Me.txtNickName.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtNickName.ForeColor = System.Drawing.Color.Black
        Me.txtNickName.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtNickName.Location = New System.Drawing.Point(96, 136)
        Me.txtNickName.Name = "txtNickName"
        Me.txtNickName.Size = New System.Drawing.Size(128, 24)
        Me.txtNickName.TabIndex = 47
        Me.txtNickName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCallName
        '
        Me.lblCallName.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblCallName.ForeColor = System.Drawing.Color.DimGray
        Me.lblCallName.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblCallName.Location = New System.Drawing.Point(8, 104)
        Me.lblCallName.Name = "lblCallName"
        Me.lblCallName.Size = New System.Drawing.Size(80, 24)
        Me.lblCallName.TabIndex = 44
        Me.lblCallName.Text = "호칭"
        Me.lblCallName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtCallName
        '
        Me.txtCallName.BackColor = System.Drawing.Color.Transparent
        Me.txtCallName.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtCallName.ForeColor = System.Drawing.Color.Black
        Me.txtCallName.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtCallName.Location = New System.Drawing.Point(96, 104)
        Me.txtCallName.Name = "txtCallName"
        Me.txtCallName.Size = New System.Drawing.Size(128, 24)
        Me.txtCallName.TabIndex = 45
        Me.txtCallName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMemberNo
        '
        Me.lblMemberNo.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblMemberNo.ForeColor = System.Drawing.Color.DimGray
        Me.lblMemberNo.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMemberNo.Location = New System.Drawing.Point(8, 40)
        Me.lblMemberNo.Name = "lblMemberNo"
        Me.lblMemberNo.Size = New System.Drawing.Size(80, 24)
        Me.lblMemberNo.TabIndex = 42
        Me.lblMemberNo.Text = "회원 번호"
        Me.lblMemberNo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMemberNo
        '
        Me.txtMemberNo.BackColor = System.Drawing.Color.Transparent
        Me.txtMemberNo.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtMemberNo.ForeColor = System.Drawing.Color.Black
        Me.txtMemberNo.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtMemberNo.Location = New System.Drawing.Point(96, 40)
        Me.txtMemberNo.Name = "txtMemberNo"
        Me.txtMemberNo.Size = New System.Drawing.Size(128, 24)
        Me.txtMemberNo.TabIndex = 43
        Me.txtMemberNo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label17.ForeColor = System.Drawing.Color.DimGray
        Me.Label17.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label17.Location = New System.Drawing.Point(8, 296)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(80, 24)
        Me.Label17.TabIndex = 41
        Me.Label17.Text = "회원 알림"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label14.ForeColor = System.Drawing.Color.MediumSeaGreen
        Me.Label14.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label14.Location = New System.Drawing.Point(8, 8)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(216, 23)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "회원 정보"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMemberName
        '
        Me.lblMemberName.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblMemberName.ForeColor = System.Drawing.Color.DimGray
        Me.lblMemberName.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMemberName.Location = New System.Drawing.Point(8, 72)
        Me.lblMemberName.Name = "lblMemberName"
        Me.lblMemberName.Size = New System.Drawing.Size(80, 24)
        Me.lblMemberName.TabIndex = 1
        Me.lblMemberName.Text = "이름"
        Me.lblMemberName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMemberName
        '
        Me.txtMemberName.BackColor = System.Drawing.Color.Transparent
        Me.txtMemberName.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtMemberName.ForeColor = System.Drawing.Color.Black
        Me.txtMemberName.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtMemberName.Location = New System.Drawing.Point(96, 72)
        Me.txtMemberName.Name = "txtMemberName"
        Me.txtMemberName.Size = New System.Drawing.Size(128, 24)
        Me.txtMemberName.TabIndex = 2
        Me.txtMemberName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMobile1
        '
        Me.lblMobile1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblMobile1.ForeColor = System.Drawing.Color.DimGray
        Me.lblMobile1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMobile1.Location = New System.Drawing.Point(8, 264)
        Me.lblMobile1.Name = "lblMobile1"
        Me.lblMobile1.Size = New System.Drawing.Size(80, 24)
        Me.lblMobile1.TabIndex = 3
        Me.lblMobile1.Text = "휴대폰"
        Me.lblMobile1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMemberMobile
        '
        Me.txtMemberMobile.BackColor = System.Drawing.Color.Transparent
        Me.txtMemberMobile.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtMemberMobile.ForeColor = System.Drawing.Color.Black
        Me.txtMemberMobile.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtMemberMobile.Location = New System.Drawing.Point(96, 264)
        Me.txtMemberMobile.Name = "txtMemberMobile"
        Me.txtMemberMobile.Size = New System.Drawing.Size(128, 24)
        Me.txtMemberMobile.TabIndex = 4
        Me.txtMemberMobile.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkSmsSendTF
        '
        Me.chkSmsSendTF.BackColor = System.Drawing.Color.Transparent
        Me.chkSmsSendTF.Checked = True
        Me.chkSmsSendTF.EventEnabled = True
        Me.chkSmsSendTF.fnGetText = "예약 알림 전송"
        Me.chkSmsSendTF.Location = New System.Drawing.Point(96, 296)
        Me.chkSmsSendTF.Name = "chkSmsSendTF"
        Me.chkSmsSendTF.Size = New System.Drawing.Size(128, 23)
        Me.chkSmsSendTF.TabIndex = 5
        Me.chkSmsSendTF.TabStop = False
        '
        'pnlCounselInfo
        '
        Me.pnlCounselInfo.BackColor = System.Drawing.Color.Transparent
        Me.pnlCounselInfo.Controls.Add(Me.Label4)
        Me.pnlCounselInfo.Controls.Add(Me.txtCounselApply)
        Me.pnlCounselInfo.Controls.Add(Me.RcDottedLine3)
        Me.pnlCounselInfo.Controls.Add(Me.Label2)
        Me.pnlCounselInfo.Controls.Add(Me.txtCounselCnt)
        Me.pnlCounselInfo.Controls.Add(Me.Label5)
        Me.pnlCounselInfo.Controls.Add(Me.txtCounselDoing)
        Me.pnlCounselInfo.Controls.Add(Me.Label9)
        Me.pnlCounselInfo.Controls.Add(Me.txtCounselCancel)
        Me.pnlCounselInfo.Location = New System.Drawing.Point(8, 416)
        Me.pnlCounselInfo.Name = "pnlCounselInfo"
        Me.pnlCounselInfo.Size = New System.Drawing.Size(216, 160)
        Me.pnlCounselInfo.TabIndex = 88
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label4.ForeColor = System.Drawing.Color.DimGray
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.Location = New System.Drawing.Point(0, 56)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(88, 23)
        Me.Label4.TabIndex = 59
        Me.Label4.Text = "접수"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtCounselApply
        '
        Me.txtCounselApply.BackColor = System.Drawing.Color.Transparent
        Me.txtCounselApply.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtCounselApply.ForeColor = System.Drawing.Color.Black
        Me.txtCounselApply.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtCounselApply.Location = New System.Drawing.Point(96, 56)
        Me.txtCounselApply.Name = "txtCounselApply"
        Me.txtCounselApply.Size = New System.Drawing.Size(112, 23)
        Me.txtCounselApply.TabIndex = 60
        Me.txtCounselApply.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RcDottedLine3
        '
        Me.RcDottedLine3.BackColor = System.Drawing.Color.Transparent
        Me.RcDottedLine3.BackgroundImage = CType(resources.GetObject("RcDottedLine3.BackgroundImage"), System.Drawing.Image)
        Me.RcDottedLine3.Location = New System.Drawing.Point(0, 8)
        Me.RcDottedLine3.Name = "RcDottedLine3"
        Me.RcDottedLine3.Size = New System.Drawing.Size(216, 9)
        Me.RcDottedLine3.TabIndex = 58
        Me.RcDottedLine3.TabStop = False
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.ForeColor = System.Drawing.Color.DimGray
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Location = New System.Drawing.Point(0, 24)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(88, 23)
        Me.Label2.TabIndex = 56
        Me.Label2.Text = "총 상담"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtCounselCnt
        '
        Me.txtCounselCnt.BackColor = System.Drawing.Color.Transparent
        Me.txtCounselCnt.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtCounselCnt.ForeColor = System.Drawing.Color.Black
        Me.txtCounselCnt.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtCounselCnt.Location = New System.Drawing.Point(96, 24)
        Me.txtCounselCnt.Name = "txtCounselCnt"
        Me.txtCounselCnt.Size = New System.Drawing.Size(112, 23)
        Me.txtCounselCnt.TabIndex = 57
        Me.txtCounselCnt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label5.ForeColor = System.Drawing.Color.DimGray
        Me.Label5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.Location = New System.Drawing.Point(0, 88)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(88, 23)
        Me.Label5.TabIndex = 37
        Me.Label5.Text = "상담중"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtCounselDoing
        '
        Me.txtCounselDoing.BackColor = System.Drawing.Color.Transparent
        Me.txtCounselDoing.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtCounselDoing.ForeColor = System.Drawing.Color.Black
        Me.txtCounselDoing.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtCounselDoing.Location = New System.Drawing.Point(96, 88)
        Me.txtCounselDoing.Name = "txtCounselDoing"
        Me.txtCounselDoing.Size = New System.Drawing.Size(112, 23)
        Me.txtCounselDoing.TabIndex = 38
        Me.txtCounselDoing.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label9.ForeColor = System.Drawing.Color.DimGray
        Me.Label9.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label9.Location = New System.Drawing.Point(0, 120)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(88, 23)
        Me.Label9.TabIndex = 39
        Me.Label9.Text = "취소"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtCounselCancel
        '
        Me.txtCounselCancel.BackColor = System.Drawing.Color.Transparent
        Me.txtCounselCancel.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtCounselCancel.ForeColor = System.Drawing.Color.Black
        Me.txtCounselCancel.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtCounselCancel.Location = New System.Drawing.Point(96, 120)
        Me.txtCounselCancel.Name = "txtCounselCancel"
        Me.txtCounselCancel.Size = New System.Drawing.Size(112, 23)
        Me.txtCounselCancel.TabIndex = 40
        Me.txtCounselCancel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlReserveInfo
        '
        Me.pnlReserveInfo.BackColor = System.Drawing.Color.Transparent
        Me.pnlReserveInfo.Controls.Add(Me.RcDottedLine1)
        Me.pnlReserveInfo.Controls.Add(Me.Label34)
        Me.pnlReserveInfo.Controls.Add(Me.txtReserveCount)
        Me.pnlReserveInfo.Controls.Add(Me.Label13)
        Me.pnlReserveInfo.Controls.Add(Me.txtReserveNoShow)
        Me.pnlReserveInfo.Controls.Add(Me.Label15)
        Me.pnlReserveInfo.Controls.Add(Me.txtReserveCancel)
        Me.pnlReserveInfo.Location = New System.Drawing.Point(8, 416)
        Me.pnlReserveInfo.Name = "pnlReserveInfo"
        Me.pnlReserveInfo.Size = New System.Drawing.Size(216, 112)
        Me.pnlReserveInfo.TabIndex = 58
        '
        'RcDottedLine1
        '
        Me.RcDottedLine1.BackColor = System.Drawing.Color.Transparent
        Me.RcDottedLine1.BackgroundImage = CType(resources.GetObject("RcDottedLine1.BackgroundImage"), System.Drawing.Image)
        Me.RcDottedLine1.Location = New System.Drawing.Point(0, 8)
        Me.RcDottedLine1.Name = "RcDottedLine1"
        Me.RcDottedLine1.Size = New System.Drawing.Size(216, 9)
        Me.RcDottedLine1.TabIndex = 58
        Me.RcDottedLine1.TabStop = False
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label34.ForeColor = System.Drawing.Color.DimGray
        Me.Label34.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label34.Location = New System.Drawing.Point(0, 24)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(88, 24)
        Me.Label34.TabIndex = 56
        Me.Label34.Text = "총 예약"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtReserveCount
        '
        Me.txtReserveCount.BackColor = System.Drawing.Color.Transparent
        Me.txtReserveCount.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtReserveCount.ForeColor = System.Drawing.Color.Black
        Me.txtReserveCount.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtReserveCount.Location = New System.Drawing.Point(96, 24)
        Me.txtReserveCount.Name = "txtReserveCount"
        Me.txtReserveCount.Size = New System.Drawing.Size(112, 24)
        Me.txtReserveCount.TabIndex = 57
        Me.txtReserveCount.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label13.ForeColor = System.Drawing.Color.DimGray
        Me.Label13.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label13.Location = New System.Drawing.Point(0, 56)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(88, 24)
        Me.Label13.TabIndex = 37
        Me.Label13.Text = "예약 부도"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtReserveNoShow
        '
        Me.txtReserveNoShow.BackColor = System.Drawing.Color.Transparent
        Me.txtReserveNoShow.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtReserveNoShow.ForeColor = System.Drawing.Color.Black
        Me.txtReserveNoShow.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtReserveNoShow.Location = New System.Drawing.Point(96, 56)
        Me.txtReserveNoShow.Name = "txtReserveNoShow"
        Me.txtReserveNoShow.Size = New System.Drawing.Size(112, 24)
        Me.txtReserveNoShow.TabIndex = 38
        Me.txtReserveNoShow.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label15.ForeColor = System.Drawing.Color.DimGray
        Me.Label15.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label15.Location = New System.Drawing.Point(0, 88)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(88, 24)
        Me.Label15.TabIndex = 39
        Me.Label15.Text = "예약 취소"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtReserveCancel
        '
        Me.txtReserveCancel.BackColor = System.Drawing.Color.Transparent
        Me.txtReserveCancel.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtReserveCancel.ForeColor = System.Drawing.Color.Black
        Me.txtReserveCancel.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtReserveCancel.Location = New System.Drawing.Point(96, 88)
        Me.txtReserveCancel.Name = "txtReserveCancel"
        Me.txtReserveCancel.Size = New System.Drawing.Size(112, 24)
        Me.txtReserveCancel.TabIndex = 40
        Me.txtReserveCancel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlPaymentInfo
        '
        Me.pnlPaymentInfo.BackColor = System.Drawing.Color.Transparent
        Me.pnlPaymentInfo.Controls.Add(Me.RcDottedLine2)
        Me.pnlPaymentInfo.Controls.Add(Me.Label1)
        Me.pnlPaymentInfo.Controls.Add(Me.txtPayCnt)
        Me.pnlPaymentInfo.Controls.Add(Me.Label3)
        Me.pnlPaymentInfo.Controls.Add(Me.txtPaySum)
        Me.pnlPaymentInfo.Location = New System.Drawing.Point(8, 416)
        Me.pnlPaymentInfo.Name = "pnlPaymentInfo"
        Me.pnlPaymentInfo.Size = New System.Drawing.Size(216, 112)
        Me.pnlPaymentInfo.TabIndex = 85
        '
        'RcDottedLine2
        '
        Me.RcDottedLine2.BackColor = System.Drawing.Color.Transparent
        Me.RcDottedLine2.BackgroundImage = CType(resources.GetObject("RcDottedLine2.BackgroundImage"), System.Drawing.Image)
        Me.RcDottedLine2.Location = New System.Drawing.Point(0, 8)
        Me.RcDottedLine2.Name = "RcDottedLine2"
        Me.RcDottedLine2.Size = New System.Drawing.Size(216, 9)
        Me.RcDottedLine2.TabIndex = 58
        Me.RcDottedLine2.TabStop = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(0, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(88, 24)
        Me.Label1.TabIndex = 56
        Me.Label1.Text = "총 구매"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPayCnt
        '
        Me.txtPayCnt.BackColor = System.Drawing.Color.Transparent
        Me.txtPayCnt.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtPayCnt.ForeColor = System.Drawing.Color.Black
        Me.txtPayCnt.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtPayCnt.Location = New System.Drawing.Point(96, 24)
        Me.txtPayCnt.Name = "txtPayCnt"
        Me.txtPayCnt.Size = New System.Drawing.Size(112, 24)
        Me.txtPayCnt.TabIndex = 57
        Me.txtPayCnt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label3.ForeColor = System.Drawing.Color.DimGray
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(0, 56)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(88, 24)
        Me.Label3.TabIndex = 37
        Me.Label3.Text = "총 금액"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPaySum
        '
        Me.txtPaySum.BackColor = System.Drawing.Color.Transparent
        Me.txtPaySum.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtPaySum.ForeColor = System.Drawing.Color.Black
        Me.txtPaySum.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtPaySum.Location = New System.Drawing.Point(96, 56)
        Me.txtPaySum.Name = "txtPaySum"
        Me.txtPaySum.Size = New System.Drawing.Size(112, 24)
        Me.txtPaySum.TabIndex = 38
        Me.txtPaySum.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ucSideMemberInfo
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.RiverPanel1)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.Name = "ucSideMemberInfo"
        Me.Size = New System.Drawing.Size(232, 677)
        Me.RiverPanel1.ResumeLayout(False)
        Me.RiverPanel1.PerformLayout()
        Me.pnlCounselInfo.ResumeLayout(False)
        Me.pnlReserveInfo.ResumeLayout(False)
        Me.pnlPaymentInfo.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents RiverPanel1 As RiverControl.RiverPanel
    Friend WithEvents txtReserveCount As Label
    Friend WithEvents Label34 As Label
    Friend WithEvents lblUserName As Label
    Friend WithEvents txtUserName As Label
    Friend WithEvents lblMemberGroup As Label
    Friend WithEvents txtMemberGroup As Label
    Friend WithEvents lblNickName As Label
    Friend WithEvents txtNickName As Label
    Friend WithEvents lblCallName As Label
    Friend WithEvents txtCallName As Label
    Friend WithEvents lblMemberNo As Label
    Friend WithEvents txtMemberNo As Label
    Friend WithEvents Label17 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents txtReserveCancel As Label
    Friend WithEvents lblMemberName As Label
    Friend WithEvents Label15 As Label
    Friend WithEvents txtMemberName As Label
    Friend WithEvents txtReserveNoShow As Label
    Friend WithEvents lblMobile1 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents txtMemberMobile As Label
    Friend WithEvents chkSmsSendTF As RiverControl.rcCheckBox
    Friend WithEvents pnlReserveInfo As Panel
    Friend WithEvents txtMemberMemo As RiverControl.RiverTextBox
    Friend WithEvents RcDottedLine1 As RiverControl.rcDottedLine
    Friend WithEvents lblMemberPoint As Label
    Friend WithEvents txtMemberPoint As Label
    Friend WithEvents pnlPaymentInfo As Panel
    Friend WithEvents RcDottedLine2 As RiverControl.rcDottedLine
    Friend WithEvents Label1 As Label
    Friend WithEvents txtPayCnt As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents txtPaySum As Label
    Friend WithEvents pnlCounselInfo As Panel
    Friend WithEvents RcDottedLine3 As RiverControl.rcDottedLine
    Friend WithEvents Label2 As Label
    Friend WithEvents txtCounselCnt As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents txtCounselDoing As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents txtCounselCancel As Label
    Friend WithEvents btnMemberInfo As RiverControl.RiverButton
    Friend WithEvents Label4 As Label
    Friend WithEvents txtCounselApply As Label
End Class
