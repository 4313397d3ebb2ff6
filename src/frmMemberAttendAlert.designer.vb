<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmMemberAttendAlert
    Inherits RenriLia.frm00ShowDialog

    'Form은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMemberAttendAlert))
        Me.pnlMemberPhoto = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtMemberName = New System.Windows.Forms.Label()
        Me.txtMemberGroup = New System.Windows.Forms.Label()
        Me.txtCompanyTitle = New System.Windows.Forms.Label()
        Me.btnMemberAdd = New RiverControl.RiverButton()
        Me.btnPin = New RiverControl.RiverButton()
        Me.btnReserveAdd = New RiverControl.RiverButton()
        Me.btnCounselAdd = New RiverControl.RiverButton()
        Me.txtProductName = New System.Windows.Forms.Label()
        Me.lblProductName = New System.Windows.Forms.Label()
        Me.txtMemberNo = New System.Windows.Forms.Label()
        Me.lblMemberNo = New System.Windows.Forms.Label()
        Me.txtNickName = New System.Windows.Forms.Label()
        Me.lblNickName = New System.Windows.Forms.Label()
        Me.txtPaymentInfo = New System.Windows.Forms.Label()
        Me.lblPaymentInfo = New System.Windows.Forms.Label()
        Me.txtUserName = New System.Windows.Forms.Label()
        Me.lblUserName = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.lblFormTitle = New System.Windows.Forms.Label()
        Me.btnMsgSend = New RiverControl.RiverButton()
        Me.ProgressBar = New System.Windows.Forms.ProgressBar()
        Me.pnlMove = New System.Windows.Forms.Panel()
        Me.btnClose = New System.Windows.Forms.Label()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlMemberPhoto.SuspendLayout()
        Me.pnlMove.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(503, 395)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(407, 395)
        '
        'pnlMain
        '
        Me.pnlMain.Location = New System.Drawing.Point(312, 416)
        Me.pnlMain.Size = New System.Drawing.Size(88, 24)
        '
        'pnlMemberPhoto
        '
        Me.pnlMemberPhoto.BackColor = System.Drawing.Color.White
        Me.pnlMemberPhoto.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pnlMemberPhoto.Controls.Add(Me.Label1)
        Me.pnlMemberPhoto.Location = New System.Drawing.Point(32, 80)
        Me.pnlMemberPhoto.Name = "pnlMemberPhoto"
        Me.pnlMemberPhoto.Size = New System.Drawing.Size(180, 120)
        Me.pnlMemberPhoto.TabIndex = 46
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Image = CType(resources.GetObject("Label1.Image"), System.Drawing.Image)
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(180, 120)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = " "
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtMemberName
        '
        Me.txtMemberName.BackColor = System.Drawing.Color.Transparent
        Me.txtMemberName.Font = New System.Drawing.Font("맑은 고딕", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtMemberName.ForeColor = System.Drawing.Color.White
        Me.txtMemberName.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtMemberName.Location = New System.Drawing.Point(8, 264)
        Me.txtMemberName.Name = "txtMemberName"
        Me.txtMemberName.Size = New System.Drawing.Size(224, 48)
        Me.txtMemberName.TabIndex = 2
        Me.txtMemberName.Text = "이름"
        Me.txtMemberName.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtMemberGroup
        '
        Me.txtMemberGroup.BackColor = System.Drawing.Color.Transparent
        Me.txtMemberGroup.Font = New System.Drawing.Font("맑은 고딕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtMemberGroup.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtMemberGroup.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtMemberGroup.Location = New System.Drawing.Point(8, 232)
        Me.txtMemberGroup.Name = "txtMemberGroup"
        Me.txtMemberGroup.Size = New System.Drawing.Size(224, 32)
        Me.txtMemberGroup.TabIndex = 1
        Me.txtMemberGroup.Text = "그룹"
        Me.txtMemberGroup.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtCompanyTitle
        '
        Me.txtCompanyTitle.BackColor = System.Drawing.Color.Transparent
        Me.txtCompanyTitle.Font = New System.Drawing.Font("맑은 고딕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtCompanyTitle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtCompanyTitle.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtCompanyTitle.Location = New System.Drawing.Point(8, 312)
        Me.txtCompanyTitle.Name = "txtCompanyTitle"
        Me.txtCompanyTitle.Size = New System.Drawing.Size(224, 32)
        Me.txtCompanyTitle.TabIndex = 3
        Me.txtCompanyTitle.Text = "회사이름"
        Me.txtCompanyTitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnMemberAdd
        '
        Me.btnMemberAdd.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnMemberAdd.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnMemberAdd.ForeColor = System.Drawing.Color.Black
        Me.btnMemberAdd.Location = New System.Drawing.Point(248, 334)
        Me.btnMemberAdd.Name = "btnMemberAdd"
        Me.btnMemberAdd.SetButtonStyle = CType(6, RiverControl.RiverButton.ButtonColorStyle)
        Me.btnMemberAdd.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMemberAdd.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMemberAdd.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMemberAdd.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMemberAdd.SetImageXGap = 0
        Me.btnMemberAdd.SetImageYGap = 0
        Me.btnMemberAdd.SetLeftRounding = True
        Me.btnMemberAdd.SetOnOff = True
        Me.btnMemberAdd.SetRightRounding = True
        Me.btnMemberAdd.SetSubTextMode = False
        Me.btnMemberAdd.SetXGap = 0
        Me.btnMemberAdd.SetYGap = 0
        Me.btnMemberAdd.Size = New System.Drawing.Size(64, 32)
        Me.btnMemberAdd.TabIndex = 14
        Me.btnMemberAdd.Text = "회원 정보"
        Me.btnMemberAdd.UseVisualStyleBackColor = False
        '
        'btnPin
        '
        Me.btnPin.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnPin.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnPin.ForeColor = System.Drawing.Color.Black
        Me.btnPin.Location = New System.Drawing.Point(536, 334)
        Me.btnPin.Name = "btnPin"
        Me.btnPin.SetButtonStyle = CType(6, RiverControl.RiverButton.ButtonColorStyle)
        Me.btnPin.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnPin.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnPin.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnPin.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnPin.SetImageXGap = 0
        Me.btnPin.SetImageYGap = 0
        Me.btnPin.SetLeftRounding = True
        Me.btnPin.SetOnOff = True
        Me.btnPin.SetRightRounding = True
        Me.btnPin.SetSubTextMode = False
        Me.btnPin.SetXGap = 0
        Me.btnPin.SetYGap = 0
        Me.btnPin.Size = New System.Drawing.Size(56, 32)
        Me.btnPin.TabIndex = 18
        Me.btnPin.Text = "창 고정"
        Me.btnPin.UseVisualStyleBackColor = False
        '
        'btnReserveAdd
        '
        Me.btnReserveAdd.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnReserveAdd.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnReserveAdd.ForeColor = System.Drawing.Color.Black
        Me.btnReserveAdd.Location = New System.Drawing.Point(320, 334)
        Me.btnReserveAdd.Name = "btnReserveAdd"
        Me.btnReserveAdd.SetButtonStyle = CType(6, RiverControl.RiverButton.ButtonColorStyle)
        Me.btnReserveAdd.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnReserveAdd.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnReserveAdd.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnReserveAdd.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnReserveAdd.SetImageXGap = 0
        Me.btnReserveAdd.SetImageYGap = 0
        Me.btnReserveAdd.SetLeftRounding = True
        Me.btnReserveAdd.SetOnOff = True
        Me.btnReserveAdd.SetRightRounding = True
        Me.btnReserveAdd.SetSubTextMode = False
        Me.btnReserveAdd.SetXGap = 0
        Me.btnReserveAdd.SetYGap = 0
        Me.btnReserveAdd.Size = New System.Drawing.Size(64, 32)
        Me.btnReserveAdd.TabIndex = 15
        Me.btnReserveAdd.Text = "예약 등록"
        Me.btnReserveAdd.UseVisualStyleBackColor = False
        '
        'btnCounselAdd
        '
        Me.btnCounselAdd.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnCounselAdd.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnCounselAdd.ForeColor = System.Drawing.Color.Black
        Me.btnCounselAdd.Location = New System.Drawing.Point(392, 334)
        Me.btnCounselAdd.Name = "btnCounselAdd"
        Me.btnCounselAdd.SetButtonStyle = CType(6, RiverControl.RiverButton.ButtonColorStyle)
        Me.btnCounselAdd.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnCounselAdd.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnCounselAdd.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnCounselAdd.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnCounselAdd.SetImageXGap = 0
        Me.btnCounselAdd.SetImageYGap = 0
        Me.btnCounselAdd.SetLeftRounding = True
        Me.btnCounselAdd.SetOnOff = True
        Me.btnCounselAdd.SetRightRounding = True
        Me.btnCounselAdd.SetSubTextMode = False
        Me.btnCounselAdd.SetXGap = 0
        Me.btnCounselAdd.SetYGap = 0
        Me.btnCounselAdd.Size = New System.Drawing.Size(64, 32)
        Me.btnCounselAdd.TabIndex = 16
        Me.btnCounselAdd.Text = "상담 등록"
        Me.btnCounselAdd.UseVisualStyleBackColor = False
        '
        'txtProductName
        '
        Me.txtProductName.BackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(44, Byte), Integer), CType(CType(44, Byte), Integer))
        Me.txtProductName.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtProductName.ForeColor = System.Drawing.Color.Gold
        Me.txtProductName.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtProductName.Location = New System.Drawing.Point(352, 108)
        Me.txtProductName.Name = "txtProductName"
        Me.txtProductName.Padding = New System.Windows.Forms.Padding(8, 8, 0, 8)
        Me.txtProductName.Size = New System.Drawing.Size(224, 40)
        Me.txtProductName.TabIndex = 7
        Me.txtProductName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblProductName
        '
        Me.lblProductName.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.lblProductName.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblProductName.ForeColor = System.Drawing.Color.Gainsboro
        Me.lblProductName.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblProductName.Location = New System.Drawing.Point(264, 108)
        Me.lblProductName.Name = "lblProductName"
        Me.lblProductName.Padding = New System.Windows.Forms.Padding(8, 8, 0, 8)
        Me.lblProductName.Size = New System.Drawing.Size(88, 40)
        Me.lblProductName.TabIndex = 6
        Me.lblProductName.Text = "회원권"
        Me.lblProductName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMemberNo
        '
        Me.txtMemberNo.BackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(44, Byte), Integer), CType(CType(44, Byte), Integer))
        Me.txtMemberNo.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtMemberNo.ForeColor = System.Drawing.Color.Gold
        Me.txtMemberNo.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtMemberNo.Location = New System.Drawing.Point(352, 60)
        Me.txtMemberNo.Name = "txtMemberNo"
        Me.txtMemberNo.Padding = New System.Windows.Forms.Padding(8, 8, 0, 8)
        Me.txtMemberNo.Size = New System.Drawing.Size(224, 40)
        Me.txtMemberNo.TabIndex = 5
        Me.txtMemberNo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMemberNo
        '
        Me.lblMemberNo.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.lblMemberNo.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblMemberNo.ForeColor = System.Drawing.Color.Gainsboro
        Me.lblMemberNo.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMemberNo.Location = New System.Drawing.Point(264, 60)
        Me.lblMemberNo.Name = "lblMemberNo"
        Me.lblMemberNo.Padding = New System.Windows.Forms.Padding(8, 8, 0, 8)
        Me.lblMemberNo.Size = New System.Drawing.Size(88, 40)
        Me.lblMemberNo.TabIndex = 4
        Me.lblMemberNo.Text = "회원번호"
        Me.lblMemberNo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtNickName
        '
        Me.txtNickName.BackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(44, Byte), Integer), CType(CType(44, Byte), Integer))
        Me.txtNickName.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtNickName.ForeColor = System.Drawing.Color.Gold
        Me.txtNickName.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtNickName.Location = New System.Drawing.Point(352, 204)
        Me.txtNickName.Name = "txtNickName"
        Me.txtNickName.Padding = New System.Windows.Forms.Padding(8, 8, 0, 8)
        Me.txtNickName.Size = New System.Drawing.Size(224, 40)
        Me.txtNickName.TabIndex = 11
        Me.txtNickName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblNickName
        '
        Me.lblNickName.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.lblNickName.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblNickName.ForeColor = System.Drawing.Color.Gainsboro
        Me.lblNickName.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblNickName.Location = New System.Drawing.Point(264, 204)
        Me.lblNickName.Name = "lblNickName"
        Me.lblNickName.Padding = New System.Windows.Forms.Padding(8, 8, 0, 8)
        Me.lblNickName.Size = New System.Drawing.Size(88, 40)
        Me.lblNickName.TabIndex = 10
        Me.lblNickName.Text = "별명"
        Me.lblNickName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPaymentInfo
        '
        Me.txtPaymentInfo.BackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(44, Byte), Integer), CType(CType(44, Byte), Integer))
        Me.txtPaymentInfo.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtPaymentInfo.ForeColor = System.Drawing.Color.Gold
        Me.txtPaymentInfo.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtPaymentInfo.Location = New System.Drawing.Point(352, 156)
        Me.txtPaymentInfo.Name = "txtPaymentInfo"
        Me.txtPaymentInfo.Padding = New System.Windows.Forms.Padding(8, 8, 0, 8)
        Me.txtPaymentInfo.Size = New System.Drawing.Size(224, 40)
        Me.txtPaymentInfo.TabIndex = 9
        Me.txtPaymentInfo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPaymentInfo
        '
        Me.lblPaymentInfo.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.lblPaymentInfo.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblPaymentInfo.ForeColor = System.Drawing.Color.Gainsboro
        Me.lblPaymentInfo.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPaymentInfo.Location = New System.Drawing.Point(264, 156)
        Me.lblPaymentInfo.Name = "lblPaymentInfo"
        Me.lblPaymentInfo.Padding = New System.Windows.Forms.Padding(8, 8, 0, 8)
        Me.lblPaymentInfo.Size = New System.Drawing.Size(88, 40)
        Me.lblPaymentInfo.TabIndex = 8
        Me.lblPaymentInfo.Text = "이용정보"
        Me.lblPaymentInfo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtUserName
        '
        Me.txtUserName.BackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(44, Byte), Integer), CType(CType(44, Byte), Integer))
        Me.txtUserName.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtUserName.ForeColor = System.Drawing.Color.Gold
        Me.txtUserName.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtUserName.Location = New System.Drawing.Point(352, 252)
        Me.txtUserName.Name = "txtUserName"
        Me.txtUserName.Padding = New System.Windows.Forms.Padding(8, 8, 0, 8)
        Me.txtUserName.Size = New System.Drawing.Size(224, 40)
        Me.txtUserName.TabIndex = 13
        Me.txtUserName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblUserName
        '
        Me.lblUserName.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.lblUserName.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblUserName.ForeColor = System.Drawing.Color.Gainsboro
        Me.lblUserName.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblUserName.Location = New System.Drawing.Point(264, 252)
        Me.lblUserName.Name = "lblUserName"
        Me.lblUserName.Padding = New System.Windows.Forms.Padding(8, 8, 0, 8)
        Me.lblUserName.Size = New System.Drawing.Size(88, 40)
        Me.lblUserName.TabIndex = 12
        Me.lblUserName.Text = "담당자"
        Me.lblUserName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Timer1
        '
        '
        'lblFormTitle
        '
        Me.lblFormTitle.BackColor = System.Drawing.Color.Transparent
        Me.lblFormTitle.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblFormTitle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblFormTitle.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFormTitle.Location = New System.Drawing.Point(7, 7)
        Me.lblFormTitle.Name = "lblFormTitle"
        Me.lblFormTitle.Size = New System.Drawing.Size(224, 24)
        Me.lblFormTitle.TabIndex = 0
        Me.lblFormTitle.Text = "출입 알림"
        Me.lblFormTitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnMsgSend
        '
        Me.btnMsgSend.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnMsgSend.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnMsgSend.ForeColor = System.Drawing.Color.Black
        Me.btnMsgSend.Location = New System.Drawing.Point(464, 334)
        Me.btnMsgSend.Name = "btnMsgSend"
        Me.btnMsgSend.SetButtonStyle = CType(6, RiverControl.RiverButton.ButtonColorStyle)
        Me.btnMsgSend.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMsgSend.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMsgSend.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMsgSend.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMsgSend.SetImageXGap = 0
        Me.btnMsgSend.SetImageYGap = 0
        Me.btnMsgSend.SetLeftRounding = True
        Me.btnMsgSend.SetOnOff = True
        Me.btnMsgSend.SetRightRounding = True
        Me.btnMsgSend.SetSubTextMode = False
        Me.btnMsgSend.SetXGap = 0
        Me.btnMsgSend.SetYGap = 0
        Me.btnMsgSend.Size = New System.Drawing.Size(64, 32)
        Me.btnMsgSend.TabIndex = 17
        Me.btnMsgSend.Text = "메시지"
        Me.btnMsgSend.UseVisualStyleBackColor = False
        '
        'ProgressBar
        '
        Me.ProgressBar.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ProgressBar.Location = New System.Drawing.Point(1, 375)
        Me.ProgressBar.Maximum = 300
        Me.ProgressBar.Name = "ProgressBar"
        Me.ProgressBar.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ProgressBar.RightToLeftLayout = True
        Me.ProgressBar.Size = New System.Drawing.Size(598, 4)
        Me.ProgressBar.TabIndex = 94
        '
        'pnlMove
        '
        Me.pnlMove.BackColor = System.Drawing.Color.Transparent
        Me.pnlMove.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.pnlMove.Controls.Add(Me.btnClose)
        Me.pnlMove.Controls.Add(Me.lblFormTitle)
        Me.pnlMove.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.pnlMove.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlMove.Location = New System.Drawing.Point(1, 1)
        Me.pnlMove.Name = "pnlMove"
        Me.pnlMove.Size = New System.Drawing.Size(598, 39)
        Me.pnlMove.TabIndex = 95
        '
        'btnClose
        '
        Me.btnClose.BackColor = System.Drawing.Color.Transparent
        Me.btnClose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnClose.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnClose.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnClose.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnClose.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnClose.Location = New System.Drawing.Point(560, 0)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(38, 39)
        Me.btnClose.TabIndex = 72
        Me.btnClose.Text = " "
        Me.btnClose.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmMemberAttendAlert
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.BackgroundImage = My.Resources.Resources.cid_back_4_2
        Me.ClientSize = New System.Drawing.Size(600, 380)
        Me.Controls.Add(Me.pnlMove)
        Me.Controls.Add(Me.ProgressBar)
        Me.Controls.Add(Me.btnMsgSend)
        Me.Controls.Add(Me.txtUserName)
        Me.Controls.Add(Me.lblUserName)
        Me.Controls.Add(Me.txtPaymentInfo)
        Me.Controls.Add(Me.lblPaymentInfo)
        Me.Controls.Add(Me.txtNickName)
        Me.Controls.Add(Me.lblNickName)
        Me.Controls.Add(Me.txtMemberNo)
        Me.Controls.Add(Me.lblMemberNo)
        Me.Controls.Add(Me.txtProductName)
        Me.Controls.Add(Me.lblProductName)
        Me.Controls.Add(Me.btnCounselAdd)
        Me.Controls.Add(Me.btnReserveAdd)
        Me.Controls.Add(Me.btnPin)
        Me.Controls.Add(Me.btnMemberAdd)
        Me.Controls.Add(Me.txtMemberName)
        Me.Controls.Add(Me.txtCompanyTitle)
        Me.Controls.Add(Me.txtMemberGroup)
        Me.Controls.Add(Me.pnlMemberPhoto)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmMemberAttendAlert"
        Me.Padding = New System.Windows.Forms.Padding(1)
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "발신 표시"
        Me.TopMost = True
        Me.Controls.SetChildIndex(Me.pnlMain, 0)
        Me.Controls.SetChildIndex(Me.btnOk, 0)
        Me.Controls.SetChildIndex(Me.btnCancel, 0)
        Me.Controls.SetChildIndex(Me.pnlMemberPhoto, 0)
        Me.Controls.SetChildIndex(Me.txtMemberGroup, 0)
        Me.Controls.SetChildIndex(Me.txtCompanyTitle, 0)
        Me.Controls.SetChildIndex(Me.txtMemberName, 0)
        Me.Controls.SetChildIndex(Me.btnMemberAdd, 0)
        Me.Controls.SetChildIndex(Me.btnPin, 0)
        Me.Controls.SetChildIndex(Me.btnReserveAdd, 0)
        Me.Controls.SetChildIndex(Me.btnCounselAdd, 0)
        Me.Controls.SetChildIndex(Me.lblProductName, 0)
        Me.Controls.SetChildIndex(Me.txtProductName, 0)
        Me.Controls.SetChildIndex(Me.lblMemberNo, 0)
        Me.Controls.SetChildIndex(Me.txtMemberNo, 0)
        Me.Controls.SetChildIndex(Me.lblNickName, 0)
        Me.Controls.SetChildIndex(Me.txtNickName, 0)
        Me.Controls.SetChildIndex(Me.lblPaymentInfo, 0)
        Me.Controls.SetChildIndex(Me.txtPaymentInfo, 0)
        Me.Controls.SetChildIndex(Me.lblUserName, 0)
        Me.Controls.SetChildIndex(Me.txtUserName, 0)
        Me.Controls.SetChildIndex(Me.btnMsgSend, 0)
        Me.Controls.SetChildIndex(Me.ProgressBar, 0)
        Me.Controls.SetChildIndex(Me.pnlMove, 0)
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlMemberPhoto.ResumeLayout(False)
        Me.pnlMove.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents pnlMemberPhoto As Panel
    Friend WithEvents Label1 As Label
    Friend WithEvents txtMemberName As Label
    Friend WithEvents txtMemberGroup As Label
    Friend WithEvents txtCompanyTitle As Label
    Friend WithEvents btnMemberAdd As RiverControl.RiverButton
    Friend WithEvents btnPin As RiverControl.RiverButton
    Friend WithEvents btnReserveAdd As RiverControl.RiverButton
    Friend WithEvents btnCounselAdd As RiverControl.RiverButton
    Friend WithEvents txtProductName As Label
    Friend WithEvents lblProductName As Label
    Friend WithEvents txtMemberNo As Label
    Friend WithEvents lblMemberNo As Label
    Friend WithEvents txtNickName As Label
    Friend WithEvents lblNickName As Label
    Friend WithEvents txtPaymentInfo As Label
    Friend WithEvents lblPaymentInfo As Label
    Friend WithEvents txtUserName As Label
    Friend WithEvents lblUserName As Label
    Friend WithEvents Timer1 As Timer
    Friend WithEvents lblFormTitle As Label
    Friend WithEvents btnMsgSend As RiverControl.RiverButton
    Friend WithEvents ProgressBar As ProgressBar
    Friend WithEvents pnlMove As Panel
    Friend WithEvents btnClose As Label
End Class
