<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmOnlineMemberAppConfig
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmOnlineMemberAppConfig))
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.chkAppUseTF = New RiverControl.rcCheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cboAppDivKey = New RiverControl.RiverCombo()
        Me.btnIosApp = New RiverControl.RiverButton()
        Me.btnAndroidApp = New RiverControl.RiverButton()
        Me.cboJoinMethod = New RiverControl.RiverCombo()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.RcCommentLabel1 = New RiverControl.rcCommentLabel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.chkUseAttendTF = New RiverControl.rcCheckBox()
        Me.chkUseCounselTF = New RiverControl.rcCheckBox()
        Me.chkUseAlbumTF = New RiverControl.rcCheckBox()
        Me.txtNameAttend = New RiverControl.RiverTextBox()
        Me.txtNameCounsel = New RiverControl.RiverTextBox()
        Me.txtNameAlbum = New RiverControl.RiverTextBox()
        Me.RcCommentLabel3 = New RiverControl.rcCommentLabel()
        Me.txtNamePayment = New RiverControl.RiverTextBox()
        Me.chkUsePaymentTF = New RiverControl.rcCheckBox()
        Me.chkUseReserveTF = New RiverControl.rcCheckBox()
        Me.chkUseCustomerTF = New RiverControl.rcCheckBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtMemPopName = New RiverControl.RiverTextBox()
        Me.RcCommentLabel4 = New RiverControl.rcCommentLabel()
        Me.RcDottedLine1 = New RiverControl.rcDottedLine()
        Me.txtNamePoint = New RiverControl.RiverTextBox()
        Me.chkUsePointTF = New RiverControl.rcCheckBox()
        Me.btnConfigReserve = New RiverControl.RiverButton()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.chkVisibleMemberNoTF = New RiverControl.rcCheckBox()
        Me.chkVisibleGroupTF = New RiverControl.rcCheckBox()
        Me.chkVisibleUserNameTF = New RiverControl.rcCheckBox()
        Me.chkVisibleUserInfoTF = New RiverControl.rcCheckBox()
        Me.chkVisibleAdverChannelTF = New RiverControl.rcCheckBox()
        Me.chkVisibleRegReasonTF = New RiverControl.rcCheckBox()
        Me.chkVisibleMembershipTF = New RiverControl.rcCheckBox()
        Me.chkMembershipBarCodeType = New RiverControl.rcSwitch()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(480, 608)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(368, 608)
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.chkMembershipBarCodeType)
        Me.pnlMain.Controls.Add(Me.chkVisibleMembershipTF)
        Me.pnlMain.Controls.Add(Me.btnIosApp)
        Me.pnlMain.Controls.Add(Me.chkVisibleAdverChannelTF)
        Me.pnlMain.Controls.Add(Me.chkVisibleRegReasonTF)
        Me.pnlMain.Controls.Add(Me.btnAndroidApp)
        Me.pnlMain.Controls.Add(Me.chkVisibleUserInfoTF)
        Me.pnlMain.Controls.Add(Me.chkVisibleUserNameTF)
        Me.pnlMain.Controls.Add(Me.chkVisibleGroupTF)
        Me.pnlMain.Controls.Add(Me.chkVisibleMemberNoTF)
        Me.pnlMain.Controls.Add(Me.Label6)
        Me.pnlMain.Controls.Add(Me.btnConfigReserve)
        Me.pnlMain.Controls.Add(Me.txtNamePoint)
        Me.pnlMain.Controls.Add(Me.chkUsePointTF)
        Me.pnlMain.Controls.Add(Me.RcDottedLine1)
        Me.pnlMain.Controls.Add(Me.RcCommentLabel4)
        Me.pnlMain.Controls.Add(Me.txtMemPopName)
        Me.pnlMain.Controls.Add(Me.Label5)
        Me.pnlMain.Controls.Add(Me.Label4)
        Me.pnlMain.Controls.Add(Me.chkUseCustomerTF)
        Me.pnlMain.Controls.Add(Me.chkUseReserveTF)
        Me.pnlMain.Controls.Add(Me.txtNamePayment)
        Me.pnlMain.Controls.Add(Me.chkUsePaymentTF)
        Me.pnlMain.Controls.Add(Me.RcCommentLabel3)
        Me.pnlMain.Controls.Add(Me.txtNameAlbum)
        Me.pnlMain.Controls.Add(Me.txtNameCounsel)
        Me.pnlMain.Controls.Add(Me.txtNameAttend)
        Me.pnlMain.Controls.Add(Me.chkUseAlbumTF)
        Me.pnlMain.Controls.Add(Me.chkUseCounselTF)
        Me.pnlMain.Controls.Add(Me.chkUseAttendTF)
        Me.pnlMain.Controls.Add(Me.Label3)
        Me.pnlMain.Controls.Add(Me.RcCommentLabel1)
        Me.pnlMain.Controls.Add(Me.cboJoinMethod)
        Me.pnlMain.Controls.Add(Me.Label2)
        Me.pnlMain.Controls.Add(Me.cboAppDivKey)
        Me.pnlMain.Controls.Add(Me.Label1)
        Me.pnlMain.Controls.Add(Me.Label19)
        Me.pnlMain.Controls.Add(Me.chkAppUseTF)
        Me.pnlMain.Controls.Add(Me.Label7)
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Size = New System.Drawing.Size(576, 592)
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.Label7.ForeColor = System.Drawing.Color.DimGray
        Me.Label7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label7.Location = New System.Drawing.Point(8, 32)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(560, 23)
        Me.Label7.TabIndex = 1
        Me.Label7.Text = "회원앱을 설정하면 회원이 전용앱을 통하여 우리 매장을 조회할 수 있습니다."
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label14.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label14.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label14.Location = New System.Drawing.Point(8, 8)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(400, 23)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "회원앱 설정"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label19.ForeColor = System.Drawing.Color.DimGray
        Me.Label19.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label19.Location = New System.Drawing.Point(8, 64)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(104, 24)
        Me.Label19.TabIndex = 2
        Me.Label19.Text = "사용"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkAppUseTF
        '
        Me.chkAppUseTF.BackColor = System.Drawing.Color.Transparent
        Me.chkAppUseTF.Checked = False
        Me.chkAppUseTF.EventEnabled = True
        Me.chkAppUseTF.fnGetText = "회원앱에 우리 매장을 표시합니다."
        Me.chkAppUseTF.Location = New System.Drawing.Point(120, 64)
        Me.chkAppUseTF.Name = "chkAppUseTF"
        Me.chkAppUseTF.Size = New System.Drawing.Size(256, 24)
        Me.chkAppUseTF.TabIndex = 3
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(8, 96)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 24)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "앱 구분"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboAppDivKey
        '
        Me.cboAppDivKey.BackColor = System.Drawing.SystemColors.Window
        Me.cboAppDivKey.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboAppDivKey.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboAppDivKey.fnSetDefaultTextColor = True
        Me.cboAppDivKey.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.cboAppDivKey.ItemHeight = 19
        Me.cboAppDivKey.Location = New System.Drawing.Point(120, 96)
        Me.cboAppDivKey.Name = "cboAppDivKey"
        Me.cboAppDivKey.Size = New System.Drawing.Size(184, 25)
        Me.cboAppDivKey.TabIndex = 5
        '
        'btnIosApp
        '
        Me.btnIosApp.BackColor = System.Drawing.Color.White
        Me.btnIosApp.ForeColor = System.Drawing.Color.Black
        Me.btnIosApp.Location = New System.Drawing.Point(408, 96)
        Me.btnIosApp.Name = "btnIosApp"
        Me.btnIosApp.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Custom2
        Me.btnIosApp.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnIosApp.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnIosApp.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnIosApp.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnIosApp.SetFocusMark = True
        Me.btnIosApp.SetImageXGap = 0
        Me.btnIosApp.SetImageYGap = 0
        Me.btnIosApp.SetLeftRounding = True
        Me.btnIosApp.SetOnOff = True
        Me.btnIosApp.SetRightRounding = True
        Me.btnIosApp.SetSubTextMode = False
        Me.btnIosApp.SetXGap = 0
        Me.btnIosApp.SetYGap = 0
        Me.btnIosApp.Size = New System.Drawing.Size(88, 24)
        Me.btnIosApp.TabIndex = 3
        Me.btnIosApp.Text = "iOS"
        Me.btnIosApp.UseVisualStyleBackColor = False
        '
        'btnAndroidApp
        '
        Me.btnAndroidApp.BackColor = System.Drawing.Color.White
        Me.btnAndroidApp.ForeColor = System.Drawing.Color.Black
        Me.btnAndroidApp.Location = New System.Drawing.Point(312, 96)
        Me.btnAndroidApp.Name = "btnAndroidApp"
        Me.btnAndroidApp.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Custom2
        Me.btnAndroidApp.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnAndroidApp.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnAndroidApp.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnAndroidApp.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnAndroidApp.SetFocusMark = True
        Me.btnAndroidApp.SetImageXGap = 0
        Me.btnAndroidApp.SetImageYGap = 0
        Me.btnAndroidApp.SetLeftRounding = True
        Me.btnAndroidApp.SetOnOff = True
        Me.btnAndroidApp.SetRightRounding = True
        Me.btnAndroidApp.SetSubTextMode = False
        Me.btnAndroidApp.SetXGap = 0
        Me.btnAndroidApp.SetYGap = 0
        Me.btnAndroidApp.Size = New System.Drawing.Size(88, 24)
        Me.btnAndroidApp.TabIndex = 2
        Me.btnAndroidApp.Text = "안드로이드"
        Me.btnAndroidApp.UseVisualStyleBackColor = False
        '
        'cboJoinMethod
        '
        Me.cboJoinMethod.BackColor = System.Drawing.SystemColors.Window
        Me.cboJoinMethod.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboJoinMethod.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboJoinMethod.fnSetDefaultTextColor = True
        Me.cboJoinMethod.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.cboJoinMethod.ItemHeight = 19
        Me.cboJoinMethod.Location = New System.Drawing.Point(120, 128)
        Me.cboJoinMethod.Name = "cboJoinMethod"
        Me.cboJoinMethod.Size = New System.Drawing.Size(184, 25)
        Me.cboJoinMethod.TabIndex = 9
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.ForeColor = System.Drawing.Color.DimGray
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Location = New System.Drawing.Point(8, 128)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(104, 24)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "연결 방법"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RcCommentLabel1
        '
        Me.RcCommentLabel1.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel1.fnSetText = "휴대폰 인증 비용은 무료입니다. (beltarix 부담)"
        Me.RcCommentLabel1.Location = New System.Drawing.Point(120, 160)
        Me.RcCommentLabel1.Name = "RcCommentLabel1"
        Me.RcCommentLabel1.Size = New System.Drawing.Size(448, 24)
        Me.RcCommentLabel1.TabIndex = 10
        Me.RcCommentLabel1.TabStop = False
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label3.ForeColor = System.Drawing.Color.DimGray
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(8, 400)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(104, 24)
        Me.Label3.TabIndex = 15
        Me.Label3.Text = "연동 기능"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkUseAttendTF
        '
        Me.chkUseAttendTF.BackColor = System.Drawing.Color.Transparent
        Me.chkUseAttendTF.Checked = False
        Me.chkUseAttendTF.EventEnabled = True
        Me.chkUseAttendTF.fnGetText = "출석"
        Me.chkUseAttendTF.Location = New System.Drawing.Point(120, 400)
        Me.chkUseAttendTF.Name = "chkUseAttendTF"
        Me.chkUseAttendTF.Size = New System.Drawing.Size(88, 24)
        Me.chkUseAttendTF.TabIndex = 16
        '
        'chkUseCounselTF
        '
        Me.chkUseCounselTF.BackColor = System.Drawing.Color.Transparent
        Me.chkUseCounselTF.Checked = False
        Me.chkUseCounselTF.EventEnabled = True
        Me.chkUseCounselTF.fnGetText = "상담"
        Me.chkUseCounselTF.Location = New System.Drawing.Point(120, 432)
        Me.chkUseCounselTF.Name = "chkUseCounselTF"
        Me.chkUseCounselTF.Size = New System.Drawing.Size(88, 24)
        Me.chkUseCounselTF.TabIndex = 20
        '
        'chkUseAlbumTF
        '
        Me.chkUseAlbumTF.BackColor = System.Drawing.Color.Transparent
        Me.chkUseAlbumTF.Checked = False
        Me.chkUseAlbumTF.EventEnabled = True
        Me.chkUseAlbumTF.fnGetText = "앨범"
        Me.chkUseAlbumTF.Location = New System.Drawing.Point(120, 464)
        Me.chkUseAlbumTF.Name = "chkUseAlbumTF"
        Me.chkUseAlbumTF.Size = New System.Drawing.Size(88, 24)
        Me.chkUseAlbumTF.TabIndex = 24
        '
        'txtNameAttend
        '
        Me.txtNameAttend.BackColor = System.Drawing.Color.White
        Me.txtNameAttend.ForeColor = System.Drawing.Color.Black
        Me.txtNameAttend.Location = New System.Drawing.Point(200, 400)
        Me.txtNameAttend.MaxLength = 80
        Me.txtNameAttend.Name = "txtNameAttend"
        Me.txtNameAttend.SetBackColor = System.Drawing.Color.White
        Me.txtNameAttend.SetBackColorChange = True
        Me.txtNameAttend.SetEnterToTabTF = False
        Me.txtNameAttend.SetForeColor = System.Drawing.Color.Black
        Me.txtNameAttend.SetInputAutoComma = False
        Me.txtNameAttend.SetInputDecimalPoint = False
        Me.txtNameAttend.SetInputMinus = False
        Me.txtNameAttend.SetInputNumber = False
        Me.txtNameAttend.SetInputPlus = False
        Me.txtNameAttend.Size = New System.Drawing.Size(104, 25)
        Me.txtNameAttend.TabIndex = 17
        Me.txtNameAttend.TextDefault = "출석"
        '
        'txtNameCounsel
        '
        Me.txtNameCounsel.BackColor = System.Drawing.Color.White
        Me.txtNameCounsel.ForeColor = System.Drawing.Color.Black
        Me.txtNameCounsel.Location = New System.Drawing.Point(200, 432)
        Me.txtNameCounsel.MaxLength = 80
        Me.txtNameCounsel.Name = "txtNameCounsel"
        Me.txtNameCounsel.SetBackColor = System.Drawing.Color.White
        Me.txtNameCounsel.SetBackColorChange = True
        Me.txtNameCounsel.SetEnterToTabTF = False
        Me.txtNameCounsel.SetForeColor = System.Drawing.Color.Black
        Me.txtNameCounsel.SetInputAutoComma = False
        Me.txtNameCounsel.SetInputDecimalPoint = False
        Me.txtNameCounsel.SetInputMinus = False
        Me.txtNameCounsel.SetInputNumber = False
        Me.txtNameCounsel.SetInputPlus = False
        Me.txtNameCounsel.Size = New System.Drawing.Size(104, 25)
        Me.txtNameCounsel.TabIndex = 21
        Me.txtNameCounsel.TextDefault = "상담"
        '
        'txtNameAlbum
        '
        Me.txtNameAlbum.BackColor = System.Drawing.Color.White
        Me.txtNameAlbum.ForeColor = System.Drawing.Color.Black
        Me.txtNameAlbum.Location = New System.Drawing.Point(200, 464)
        Me.txtNameAlbum.MaxLength = 80
        Me.txtNameAlbum.Name = "txtNameAlbum"
        Me.txtNameAlbum.SetBackColor = System.Drawing.Color.White
        Me.txtNameAlbum.SetBackColorChange = True
        Me.txtNameAlbum.SetEnterToTabTF = False
        Me.txtNameAlbum.SetForeColor = System.Drawing.Color.Black
        Me.txtNameAlbum.SetInputAutoComma = False
        Me.txtNameAlbum.SetInputDecimalPoint = False
        Me.txtNameAlbum.SetInputMinus = False
        Me.txtNameAlbum.SetInputNumber = False
        Me.txtNameAlbum.SetInputPlus = False
        Me.txtNameAlbum.Size = New System.Drawing.Size(104, 25)
        Me.txtNameAlbum.TabIndex = 25
        Me.txtNameAlbum.TextDefault = "앨범"
        '
        'RcCommentLabel3
        '
        Me.RcCommentLabel3.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel3.fnSetText = "설정에 따라 불필요한 기능을 잠그고, 용어를 변경할 수 있습니다."
        Me.RcCommentLabel3.Location = New System.Drawing.Point(120, 496)
        Me.RcCommentLabel3.Name = "RcCommentLabel3"
        Me.RcCommentLabel3.Size = New System.Drawing.Size(448, 24)
        Me.RcCommentLabel3.TabIndex = 26
        Me.RcCommentLabel3.TabStop = False
        '
        'txtNamePayment
        '
        Me.txtNamePayment.BackColor = System.Drawing.Color.White
        Me.txtNamePayment.ForeColor = System.Drawing.Color.Black
        Me.txtNamePayment.Location = New System.Drawing.Point(464, 400)
        Me.txtNamePayment.MaxLength = 80
        Me.txtNamePayment.Name = "txtNamePayment"
        Me.txtNamePayment.SetBackColor = System.Drawing.Color.White
        Me.txtNamePayment.SetBackColorChange = True
        Me.txtNamePayment.SetEnterToTabTF = False
        Me.txtNamePayment.SetForeColor = System.Drawing.Color.Black
        Me.txtNamePayment.SetInputAutoComma = False
        Me.txtNamePayment.SetInputDecimalPoint = False
        Me.txtNamePayment.SetInputMinus = False
        Me.txtNamePayment.SetInputNumber = False
        Me.txtNamePayment.SetInputPlus = False
        Me.txtNamePayment.Size = New System.Drawing.Size(104, 25)
        Me.txtNamePayment.TabIndex = 19
        Me.txtNamePayment.TextDefault = "수납"
        '
        'chkUsePaymentTF
        '
        Me.chkUsePaymentTF.BackColor = System.Drawing.Color.Transparent
        Me.chkUsePaymentTF.Checked = False
        Me.chkUsePaymentTF.EventEnabled = True
        Me.chkUsePaymentTF.fnGetText = "수납"
        Me.chkUsePaymentTF.Location = New System.Drawing.Point(384, 400)
        Me.chkUsePaymentTF.Name = "chkUsePaymentTF"
        Me.chkUsePaymentTF.Size = New System.Drawing.Size(88, 24)
        Me.chkUsePaymentTF.TabIndex = 18
        '
        'chkUseReserveTF
        '
        Me.chkUseReserveTF.BackColor = System.Drawing.Color.Transparent
        Me.chkUseReserveTF.Checked = False
        Me.chkUseReserveTF.EventEnabled = True
        Me.chkUseReserveTF.fnGetText = "예약"
        Me.chkUseReserveTF.Location = New System.Drawing.Point(120, 528)
        Me.chkUseReserveTF.Name = "chkUseReserveTF"
        Me.chkUseReserveTF.Size = New System.Drawing.Size(184, 24)
        Me.chkUseReserveTF.TabIndex = 28
        '
        'chkUseCustomerTF
        '
        Me.chkUseCustomerTF.BackColor = System.Drawing.Color.Transparent
        Me.chkUseCustomerTF.Checked = False
        Me.chkUseCustomerTF.EventEnabled = True
        Me.chkUseCustomerTF.fnGetText = "이용문의"
        Me.chkUseCustomerTF.Location = New System.Drawing.Point(120, 560)
        Me.chkUseCustomerTF.Name = "chkUseCustomerTF"
        Me.chkUseCustomerTF.Size = New System.Drawing.Size(184, 24)
        Me.chkUseCustomerTF.TabIndex = 29
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label4.ForeColor = System.Drawing.Color.DimGray
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.Location = New System.Drawing.Point(8, 528)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(104, 24)
        Me.Label4.TabIndex = 27
        Me.Label4.Text = "접수 기능"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label5.ForeColor = System.Drawing.Color.DimGray
        Me.Label5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.Location = New System.Drawing.Point(8, 192)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(104, 24)
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "회원 통칭명"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMemPopName
        '
        Me.txtMemPopName.BackColor = System.Drawing.Color.White
        Me.txtMemPopName.ForeColor = System.Drawing.Color.Black
        Me.txtMemPopName.Location = New System.Drawing.Point(120, 192)
        Me.txtMemPopName.MaxLength = 80
        Me.txtMemPopName.Name = "txtMemPopName"
        Me.txtMemPopName.SetBackColor = System.Drawing.Color.White
        Me.txtMemPopName.SetBackColorChange = True
        Me.txtMemPopName.SetEnterToTabTF = False
        Me.txtMemPopName.SetForeColor = System.Drawing.Color.Black
        Me.txtMemPopName.SetInputAutoComma = False
        Me.txtMemPopName.SetInputDecimalPoint = False
        Me.txtMemPopName.SetInputMinus = False
        Me.txtMemPopName.SetInputNumber = False
        Me.txtMemPopName.SetInputPlus = False
        Me.txtMemPopName.Size = New System.Drawing.Size(184, 25)
        Me.txtMemPopName.TabIndex = 12
        Me.txtMemPopName.TextDefault = "회원님"
        '
        'RcCommentLabel4
        '
        Me.RcCommentLabel4.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel4.fnSetText = "우리 매장에 맞는 회원님, 고객님, 학생, 원생, 유아 등의 통칭을 입력합니다."
        Me.RcCommentLabel4.Location = New System.Drawing.Point(120, 224)
        Me.RcCommentLabel4.Name = "RcCommentLabel4"
        Me.RcCommentLabel4.Size = New System.Drawing.Size(448, 24)
        Me.RcCommentLabel4.TabIndex = 13
        Me.RcCommentLabel4.TabStop = False
        '
        'RcDottedLine1
        '
        Me.RcDottedLine1.BackColor = System.Drawing.Color.Transparent
        Me.RcDottedLine1.BackgroundImage = CType(resources.GetObject("RcDottedLine1.BackgroundImage"), System.Drawing.Image)
        Me.RcDottedLine1.Location = New System.Drawing.Point(8, 384)
        Me.RcDottedLine1.Name = "RcDottedLine1"
        Me.RcDottedLine1.Size = New System.Drawing.Size(560, 9)
        Me.RcDottedLine1.TabIndex = 14
        Me.RcDottedLine1.TabStop = False
        '
        'txtNamePoint
        '
        Me.txtNamePoint.BackColor = System.Drawing.Color.White
        Me.txtNamePoint.ForeColor = System.Drawing.Color.Black
        Me.txtNamePoint.Location = New System.Drawing.Point(464, 432)
        Me.txtNamePoint.MaxLength = 80
        Me.txtNamePoint.Name = "txtNamePoint"
        Me.txtNamePoint.SetBackColor = System.Drawing.Color.White
        Me.txtNamePoint.SetBackColorChange = True
        Me.txtNamePoint.SetEnterToTabTF = False
        Me.txtNamePoint.SetForeColor = System.Drawing.Color.Black
        Me.txtNamePoint.SetInputAutoComma = False
        Me.txtNamePoint.SetInputDecimalPoint = False
        Me.txtNamePoint.SetInputMinus = False
        Me.txtNamePoint.SetInputNumber = False
        Me.txtNamePoint.SetInputPlus = False
        Me.txtNamePoint.Size = New System.Drawing.Size(104, 25)
        Me.txtNamePoint.TabIndex = 23
        Me.txtNamePoint.TextDefault = "포인트"
        '
        'chkUsePointTF
        '
        Me.chkUsePointTF.BackColor = System.Drawing.Color.Transparent
        Me.chkUsePointTF.Checked = False
        Me.chkUsePointTF.EventEnabled = True
        Me.chkUsePointTF.fnGetText = "포인트"
        Me.chkUsePointTF.Location = New System.Drawing.Point(384, 432)
        Me.chkUsePointTF.Name = "chkUsePointTF"
        Me.chkUsePointTF.Size = New System.Drawing.Size(88, 24)
        Me.chkUsePointTF.TabIndex = 22
        '
        'btnConfigReserve
        '
        Me.btnConfigReserve.ForeColor = System.Drawing.Color.Black
        Me.btnConfigReserve.Location = New System.Drawing.Point(200, 528)
        Me.btnConfigReserve.Name = "btnConfigReserve"
        Me.btnConfigReserve.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Custom2
        Me.btnConfigReserve.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnConfigReserve.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnConfigReserve.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnConfigReserve.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnConfigReserve.SetFocusMark = True
        Me.btnConfigReserve.SetImageXGap = 0
        Me.btnConfigReserve.SetImageYGap = 0
        Me.btnConfigReserve.SetLeftRounding = True
        Me.btnConfigReserve.SetOnOff = True
        Me.btnConfigReserve.SetRightRounding = True
        Me.btnConfigReserve.SetSubTextMode = False
        Me.btnConfigReserve.SetXGap = 0
        Me.btnConfigReserve.SetYGap = 0
        Me.btnConfigReserve.Size = New System.Drawing.Size(104, 24)
        Me.btnConfigReserve.TabIndex = 84
        Me.btnConfigReserve.Text = "예약 설정"
        Me.btnConfigReserve.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label6.ForeColor = System.Drawing.Color.DimGray
        Me.Label6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label6.Location = New System.Drawing.Point(8, 256)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(104, 24)
        Me.Label6.TabIndex = 85
        Me.Label6.Text = "표시 항목"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkVisibleMemberNoTF
        '
        Me.chkVisibleMemberNoTF.BackColor = System.Drawing.Color.Transparent
        Me.chkVisibleMemberNoTF.Checked = False
        Me.chkVisibleMemberNoTF.EventEnabled = True
        Me.chkVisibleMemberNoTF.fnGetText = "회원 번호"
        Me.chkVisibleMemberNoTF.Location = New System.Drawing.Point(120, 256)
        Me.chkVisibleMemberNoTF.Name = "chkVisibleMemberNoTF"
        Me.chkVisibleMemberNoTF.Size = New System.Drawing.Size(184, 24)
        Me.chkVisibleMemberNoTF.TabIndex = 86
        '
        'chkVisibleGroupTF
        '
        Me.chkVisibleGroupTF.BackColor = System.Drawing.Color.Transparent
        Me.chkVisibleGroupTF.Checked = False
        Me.chkVisibleGroupTF.EventEnabled = True
        Me.chkVisibleGroupTF.fnGetText = "그룹"
        Me.chkVisibleGroupTF.Location = New System.Drawing.Point(384, 256)
        Me.chkVisibleGroupTF.Name = "chkVisibleGroupTF"
        Me.chkVisibleGroupTF.Size = New System.Drawing.Size(184, 24)
        Me.chkVisibleGroupTF.TabIndex = 87
        '
        'chkVisibleUserNameTF
        '
        Me.chkVisibleUserNameTF.BackColor = System.Drawing.Color.Transparent
        Me.chkVisibleUserNameTF.Checked = False
        Me.chkVisibleUserNameTF.EventEnabled = True
        Me.chkVisibleUserNameTF.fnGetText = "담당자"
        Me.chkVisibleUserNameTF.Location = New System.Drawing.Point(120, 288)
        Me.chkVisibleUserNameTF.Name = "chkVisibleUserNameTF"
        Me.chkVisibleUserNameTF.Size = New System.Drawing.Size(184, 24)
        Me.chkVisibleUserNameTF.TabIndex = 88
        '
        'chkVisibleUserInfoTF
        '
        Me.chkVisibleUserInfoTF.BackColor = System.Drawing.Color.Transparent
        Me.chkVisibleUserInfoTF.Checked = False
        Me.chkVisibleUserInfoTF.EventEnabled = True
        Me.chkVisibleUserInfoTF.fnGetText = "담당자 정보"
        Me.chkVisibleUserInfoTF.Location = New System.Drawing.Point(384, 288)
        Me.chkVisibleUserInfoTF.Name = "chkVisibleUserInfoTF"
        Me.chkVisibleUserInfoTF.Size = New System.Drawing.Size(184, 24)
        Me.chkVisibleUserInfoTF.TabIndex = 89
        '
        'chkVisibleAdverChannelTF
        '
        Me.chkVisibleAdverChannelTF.BackColor = System.Drawing.Color.Transparent
        Me.chkVisibleAdverChannelTF.Checked = False
        Me.chkVisibleAdverChannelTF.EventEnabled = True
        Me.chkVisibleAdverChannelTF.fnGetText = "유입 경로"
        Me.chkVisibleAdverChannelTF.Location = New System.Drawing.Point(384, 320)
        Me.chkVisibleAdverChannelTF.Name = "chkVisibleAdverChannelTF"
        Me.chkVisibleAdverChannelTF.Size = New System.Drawing.Size(184, 24)
        Me.chkVisibleAdverChannelTF.TabIndex = 91
        '
        'chkVisibleRegReasonTF
        '
        Me.chkVisibleRegReasonTF.BackColor = System.Drawing.Color.Transparent
        Me.chkVisibleRegReasonTF.Checked = False
        Me.chkVisibleRegReasonTF.EventEnabled = True
        Me.chkVisibleRegReasonTF.fnGetText = "등록 목적"
        Me.chkVisibleRegReasonTF.Location = New System.Drawing.Point(120, 320)
        Me.chkVisibleRegReasonTF.Name = "chkVisibleRegReasonTF"
        Me.chkVisibleRegReasonTF.Size = New System.Drawing.Size(184, 24)
        Me.chkVisibleRegReasonTF.TabIndex = 90
        '
        'chkVisibleMembershipTF
        '
        Me.chkVisibleMembershipTF.BackColor = System.Drawing.Color.Transparent
        Me.chkVisibleMembershipTF.Checked = True
        Me.chkVisibleMembershipTF.EventEnabled = True
        Me.chkVisibleMembershipTF.fnGetText = "회원 바코드"
        Me.chkVisibleMembershipTF.Location = New System.Drawing.Point(120, 352)
        Me.chkVisibleMembershipTF.Name = "chkVisibleMembershipTF"
        Me.chkVisibleMembershipTF.Size = New System.Drawing.Size(184, 24)
        Me.chkVisibleMembershipTF.TabIndex = 92
        '
        'chkMembershipBarCodeType
        '
        Me.chkMembershipBarCodeType.BackColor = System.Drawing.Color.Transparent
        Me.chkMembershipBarCodeType.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.chkMembershipBarCodeType.Checked = True
        Me.chkMembershipBarCodeType.fn3rdStatus = False
        Me.chkMembershipBarCodeType.fnChecked = True
        Me.chkMembershipBarCodeType.fnSelected = 0
        Me.chkMembershipBarCodeType.fnSet3rdText = "Center"
        Me.chkMembershipBarCodeType.fnSet3rdValue = "1"
        Me.chkMembershipBarCodeType.fnSetOffText = "휴대폰번호"
        Me.chkMembershipBarCodeType.fnSetOffValue = "2"
        Me.chkMembershipBarCodeType.fnSetOnText = "카드번호"
        Me.chkMembershipBarCodeType.fnSetOnValue = "0"
        Me.chkMembershipBarCodeType.Location = New System.Drawing.Point(384, 352)
        Me.chkMembershipBarCodeType.Name = "chkMembershipBarCodeType"
        Me.chkMembershipBarCodeType.Selected = 0
        Me.chkMembershipBarCodeType.Size = New System.Drawing.Size(184, 24)
        Me.chkMembershipBarCodeType.TabIndex = 106
        '
        'frmOnlineMemberAppConfig
        '
        Me.ClientSize = New System.Drawing.Size(592, 648)
        Me.Name = "frmOnlineMemberAppConfig"
        Me.Text = "회원앱 설정"
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label7 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents Label19 As Label
    Friend WithEvents chkAppUseTF As RiverControl.rcCheckBox
    Friend WithEvents cboAppDivKey As RiverControl.RiverCombo
    Friend WithEvents btnAndroidApp As RiverControl.RiverButton
    Friend WithEvents btnIosApp As RiverControl.RiverButton
    Friend WithEvents cboJoinMethod As RiverControl.RiverCombo
    Friend WithEvents Label2 As Label
    Friend WithEvents RcCommentLabel1 As RiverControl.rcCommentLabel
    Friend WithEvents chkUseCounselTF As RiverControl.rcCheckBox
    Friend WithEvents chkUseAttendTF As RiverControl.rcCheckBox
    Friend WithEvents Label3 As Label
    Friend WithEvents chkUseAlbumTF As RiverControl.rcCheckBox
    Friend WithEvents txtNameAlbum As RiverControl.RiverTextBox
    Friend WithEvents txtNameCounsel As RiverControl.RiverTextBox
    Friend WithEvents txtNameAttend As RiverControl.RiverTextBox
    Friend WithEvents RcCommentLabel3 As RiverControl.rcCommentLabel
    Friend WithEvents chkUseCustomerTF As RiverControl.rcCheckBox
    Friend WithEvents chkUseReserveTF As RiverControl.rcCheckBox
    Friend WithEvents txtNamePayment As RiverControl.RiverTextBox
    Friend WithEvents chkUsePaymentTF As RiverControl.rcCheckBox
    Friend WithEvents Label4 As Label
    Friend WithEvents RcDottedLine1 As RiverControl.rcDottedLine
    Friend WithEvents RcCommentLabel4 As RiverControl.rcCommentLabel
    Friend WithEvents txtMemPopName As RiverControl.RiverTextBox
    Friend WithEvents Label5 As Label
    Friend WithEvents txtNamePoint As RiverControl.RiverTextBox
    Friend WithEvents chkUsePointTF As RiverControl.rcCheckBox
    Friend WithEvents btnConfigReserve As RiverControl.RiverButton
    Friend WithEvents chkVisibleAdverChannelTF As RiverControl.rcCheckBox
    Friend WithEvents chkVisibleRegReasonTF As RiverControl.rcCheckBox
    Friend WithEvents chkVisibleUserInfoTF As RiverControl.rcCheckBox
    Friend WithEvents chkVisibleUserNameTF As RiverControl.rcCheckBox
    Friend WithEvents chkVisibleGroupTF As RiverControl.rcCheckBox
    Friend WithEvents chkVisibleMemberNoTF As RiverControl.rcCheckBox
    Friend WithEvents Label6 As Label
    Friend WithEvents chkVisibleMembershipTF As RiverControl.rcCheckBox
    Friend WithEvents chkMembershipBarCodeType As RiverControl.rcSwitch
End Class
