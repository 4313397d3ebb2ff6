<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMemberCounselAlert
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMemberCounselAlert))
        Me.lblFormTitle = New System.Windows.Forms.Label()
        Me.txtMemberName = New System.Windows.Forms.Label()
        Me.txtNickName = New System.Windows.Forms.Label()
        Me.txtMemberGroup = New System.Windows.Forms.Label()
        Me.pnlMemberPhoto = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtCounselReserve = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtMemberMobile = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.btnCounselChart = New RiverControl.RiverButton()
        Me.btnPin = New RiverControl.RiverButton()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.btnCounselAdd = New RiverControl.RiverButton()
        Me.txtCounselDate = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtCounselContents = New System.Windows.Forms.Label()
        Me.btnCounselReserveModify = New RiverControl.RiverButton()
        Me.txtCounselInfo = New System.Windows.Forms.Label()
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
        Me.btnCancel.Location = New System.Drawing.Point(503, 439)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(407, 439)
        '
        'pnlMain
        '
        Me.pnlMain.Location = New System.Drawing.Point(304, 404)
        Me.pnlMain.Size = New System.Drawing.Size(96, 16)
        '
        'lblFormTitle
        '
        Me.lblFormTitle.BackColor = System.Drawing.Color.Transparent
        Me.lblFormTitle.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblFormTitle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblFormTitle.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFormTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblFormTitle.Name = "lblFormTitle"
        Me.lblFormTitle.Size = New System.Drawing.Size(224, 24)
        Me.lblFormTitle.TabIndex = 70
        Me.lblFormTitle.Text = "상담 예정 알림"
        Me.lblFormTitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.txtMemberName.TabIndex = 67
        Me.txtMemberName.Text = "이름"
        Me.txtMemberName.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtNickName
        '
        Me.txtNickName.BackColor = System.Drawing.Color.Transparent
        Me.txtNickName.Font = New System.Drawing.Font("맑은 고딕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtNickName.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNickName.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtNickName.Location = New System.Drawing.Point(8, 312)
        Me.txtNickName.Name = "txtNickName"
        Me.txtNickName.Size = New System.Drawing.Size(224, 32)
        Me.txtNickName.TabIndex = 69
        Me.txtNickName.Text = "별명"
        Me.txtNickName.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.txtMemberGroup.TabIndex = 68
        Me.txtMemberGroup.Text = "그룹"
        Me.txtMemberGroup.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlMemberPhoto
        '
        Me.pnlMemberPhoto.BackColor = System.Drawing.Color.White
        Me.pnlMemberPhoto.BackgroundImage = CType(resources.GetObject("pnlMemberPhoto.BackgroundImage"), System.Drawing.Image)
        Me.pnlMemberPhoto.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pnlMemberPhoto.Controls.Add(Me.Label1)
        Me.pnlMemberPhoto.Location = New System.Drawing.Point(32, 80)
        Me.pnlMemberPhoto.Name = "pnlMemberPhoto"
        Me.pnlMemberPhoto.Size = New System.Drawing.Size(180, 120)
        Me.pnlMemberPhoto.TabIndex = 66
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
        'txtCounselReserve
        '
        Me.txtCounselReserve.BackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(44, Byte), Integer), CType(CType(44, Byte), Integer))
        Me.txtCounselReserve.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtCounselReserve.ForeColor = System.Drawing.Color.Gold
        Me.txtCounselReserve.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtCounselReserve.Location = New System.Drawing.Point(344, 84)
        Me.txtCounselReserve.Name = "txtCounselReserve"
        Me.txtCounselReserve.Padding = New System.Windows.Forms.Padding(8, 8, 0, 8)
        Me.txtCounselReserve.Size = New System.Drawing.Size(240, 32)
        Me.txtCounselReserve.TabIndex = 74
        Me.txtCounselReserve.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.Label4.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.Location = New System.Drawing.Point(256, 118)
        Me.Label4.Name = "Label4"
        Me.Label4.Padding = New System.Windows.Forms.Padding(8, 8, 0, 8)
        Me.Label4.Size = New System.Drawing.Size(88, 32)
        Me.Label4.TabIndex = 73
        Me.Label4.Text = "이전 상담"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMemberMobile
        '
        Me.txtMemberMobile.BackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(44, Byte), Integer), CType(CType(44, Byte), Integer))
        Me.txtMemberMobile.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtMemberMobile.ForeColor = System.Drawing.Color.Gold
        Me.txtMemberMobile.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtMemberMobile.Location = New System.Drawing.Point(344, 50)
        Me.txtMemberMobile.Name = "txtMemberMobile"
        Me.txtMemberMobile.Padding = New System.Windows.Forms.Padding(8, 8, 0, 8)
        Me.txtMemberMobile.Size = New System.Drawing.Size(240, 32)
        Me.txtMemberMobile.TabIndex = 72
        Me.txtMemberMobile.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.Label5.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.Location = New System.Drawing.Point(256, 50)
        Me.Label5.Name = "Label5"
        Me.Label5.Padding = New System.Windows.Forms.Padding(8, 8, 0, 8)
        Me.Label5.Size = New System.Drawing.Size(88, 32)
        Me.Label5.TabIndex = 71
        Me.Label5.Text = "휴대폰"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnCounselChart
        '
        Me.btnCounselChart.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnCounselChart.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.btnCounselChart.ForeColor = System.Drawing.Color.Black
        Me.btnCounselChart.Location = New System.Drawing.Point(248, 334)
        Me.btnCounselChart.Name = "btnCounselChart"
        Me.btnCounselChart.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Navy
        Me.btnCounselChart.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnCounselChart.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnCounselChart.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnCounselChart.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnCounselChart.SetImageXGap = 0
        Me.btnCounselChart.SetImageYGap = 0
        Me.btnCounselChart.SetLeftRounding = True
        Me.btnCounselChart.SetOnOff = True
        Me.btnCounselChart.SetRightRounding = True
        Me.btnCounselChart.SetSubTextMode = False
        Me.btnCounselChart.SetXGap = 0
        Me.btnCounselChart.SetYGap = 0
        Me.btnCounselChart.Size = New System.Drawing.Size(80, 32)
        Me.btnCounselChart.TabIndex = 82
        Me.btnCounselChart.Text = "상담 차트"
        Me.btnCounselChart.UseVisualStyleBackColor = False
        '
        'btnPin
        '
        Me.btnPin.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnPin.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.btnPin.ForeColor = System.Drawing.Color.Black
        Me.btnPin.Location = New System.Drawing.Point(512, 334)
        Me.btnPin.Name = "btnPin"
        Me.btnPin.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Blue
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
        Me.btnPin.Size = New System.Drawing.Size(80, 32)
        Me.btnPin.TabIndex = 81
        Me.btnPin.Text = "창 고정"
        Me.btnPin.UseVisualStyleBackColor = False
        '
        'Timer1
        '
        '
        'btnCounselAdd
        '
        Me.btnCounselAdd.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnCounselAdd.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.btnCounselAdd.ForeColor = System.Drawing.Color.Black
        Me.btnCounselAdd.Location = New System.Drawing.Point(336, 334)
        Me.btnCounselAdd.Name = "btnCounselAdd"
        Me.btnCounselAdd.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Navy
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
        Me.btnCounselAdd.Size = New System.Drawing.Size(80, 32)
        Me.btnCounselAdd.TabIndex = 83
        Me.btnCounselAdd.Text = "상담 등록"
        Me.btnCounselAdd.UseVisualStyleBackColor = False
        '
        'txtCounselDate
        '
        Me.txtCounselDate.BackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(44, Byte), Integer), CType(CType(44, Byte), Integer))
        Me.txtCounselDate.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtCounselDate.ForeColor = System.Drawing.Color.Gold
        Me.txtCounselDate.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtCounselDate.Location = New System.Drawing.Point(344, 118)
        Me.txtCounselDate.Name = "txtCounselDate"
        Me.txtCounselDate.Padding = New System.Windows.Forms.Padding(8, 8, 0, 8)
        Me.txtCounselDate.Size = New System.Drawing.Size(240, 32)
        Me.txtCounselDate.TabIndex = 86
        Me.txtCounselDate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.Label8.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label8.Location = New System.Drawing.Point(256, 84)
        Me.Label8.Name = "Label8"
        Me.Label8.Padding = New System.Windows.Forms.Padding(8, 8, 0, 8)
        Me.Label8.Size = New System.Drawing.Size(88, 32)
        Me.Label8.TabIndex = 85
        Me.Label8.Text = "예정 일시"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtCounselContents
        '
        Me.txtCounselContents.BackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(44, Byte), Integer), CType(CType(44, Byte), Integer))
        Me.txtCounselContents.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtCounselContents.ForeColor = System.Drawing.Color.Gold
        Me.txtCounselContents.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtCounselContents.Location = New System.Drawing.Point(256, 178)
        Me.txtCounselContents.Name = "txtCounselContents"
        Me.txtCounselContents.Padding = New System.Windows.Forms.Padding(8, 8, 0, 8)
        Me.txtCounselContents.Size = New System.Drawing.Size(328, 144)
        Me.txtCounselContents.TabIndex = 90
        '
        'btnCounselReserveModify
        '
        Me.btnCounselReserveModify.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnCounselReserveModify.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.btnCounselReserveModify.ForeColor = System.Drawing.Color.Black
        Me.btnCounselReserveModify.Location = New System.Drawing.Point(424, 334)
        Me.btnCounselReserveModify.Name = "btnCounselReserveModify"
        Me.btnCounselReserveModify.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Navy
        Me.btnCounselReserveModify.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnCounselReserveModify.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnCounselReserveModify.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnCounselReserveModify.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnCounselReserveModify.SetImageXGap = 0
        Me.btnCounselReserveModify.SetImageYGap = 0
        Me.btnCounselReserveModify.SetLeftRounding = True
        Me.btnCounselReserveModify.SetOnOff = True
        Me.btnCounselReserveModify.SetRightRounding = True
        Me.btnCounselReserveModify.SetSubTextMode = False
        Me.btnCounselReserveModify.SetXGap = 0
        Me.btnCounselReserveModify.SetYGap = 0
        Me.btnCounselReserveModify.Size = New System.Drawing.Size(80, 32)
        Me.btnCounselReserveModify.TabIndex = 84
        Me.btnCounselReserveModify.Text = "예정 변경"
        Me.btnCounselReserveModify.UseVisualStyleBackColor = False
        '
        'txtCounselInfo
        '
        Me.txtCounselInfo.BackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(44, Byte), Integer), CType(CType(44, Byte), Integer))
        Me.txtCounselInfo.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtCounselInfo.ForeColor = System.Drawing.Color.Gold
        Me.txtCounselInfo.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtCounselInfo.Location = New System.Drawing.Point(256, 152)
        Me.txtCounselInfo.Name = "txtCounselInfo"
        Me.txtCounselInfo.Padding = New System.Windows.Forms.Padding(8, 8, 0, 8)
        Me.txtCounselInfo.Size = New System.Drawing.Size(328, 32)
        Me.txtCounselInfo.TabIndex = 91
        Me.txtCounselInfo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.ProgressBar.TabIndex = 92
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
        Me.pnlMove.TabIndex = 93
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
        Me.btnClose.TabIndex = 71
        Me.btnClose.Text = " "
        Me.btnClose.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmMemberCounselAlert
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackgroundImage = My.Resources.Resources.cid_back_4_2
        Me.ClientSize = New System.Drawing.Size(600, 380)
        Me.Controls.Add(Me.pnlMove)
        Me.Controls.Add(Me.ProgressBar)
        Me.Controls.Add(Me.txtCounselInfo)
        Me.Controls.Add(Me.txtCounselContents)
        Me.Controls.Add(Me.txtCounselReserve)
        Me.Controls.Add(Me.txtCounselDate)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.btnCounselReserveModify)
        Me.Controls.Add(Me.btnCounselAdd)
        Me.Controls.Add(Me.btnCounselChart)
        Me.Controls.Add(Me.btnPin)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtMemberMobile)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtMemberName)
        Me.Controls.Add(Me.txtNickName)
        Me.Controls.Add(Me.txtMemberGroup)
        Me.Controls.Add(Me.pnlMemberPhoto)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmMemberCounselAlert"
        Me.Padding = New System.Windows.Forms.Padding(1)
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "예약 알림"
        Me.TopMost = True
        Me.Controls.SetChildIndex(Me.pnlMemberPhoto, 0)
        Me.Controls.SetChildIndex(Me.txtMemberGroup, 0)
        Me.Controls.SetChildIndex(Me.txtNickName, 0)
        Me.Controls.SetChildIndex(Me.txtMemberName, 0)
        Me.Controls.SetChildIndex(Me.Label5, 0)
        Me.Controls.SetChildIndex(Me.txtMemberMobile, 0)
        Me.Controls.SetChildIndex(Me.Label4, 0)
        Me.Controls.SetChildIndex(Me.btnPin, 0)
        Me.Controls.SetChildIndex(Me.btnCounselChart, 0)
        Me.Controls.SetChildIndex(Me.btnCounselAdd, 0)
        Me.Controls.SetChildIndex(Me.btnCounselReserveModify, 0)
        Me.Controls.SetChildIndex(Me.Label8, 0)
        Me.Controls.SetChildIndex(Me.txtCounselDate, 0)
        Me.Controls.SetChildIndex(Me.txtCounselReserve, 0)
        Me.Controls.SetChildIndex(Me.txtCounselContents, 0)
        Me.Controls.SetChildIndex(Me.pnlMain, 0)
        Me.Controls.SetChildIndex(Me.btnOk, 0)
        Me.Controls.SetChildIndex(Me.btnCancel, 0)
        Me.Controls.SetChildIndex(Me.txtCounselInfo, 0)
        Me.Controls.SetChildIndex(Me.ProgressBar, 0)
        Me.Controls.SetChildIndex(Me.pnlMove, 0)
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlMemberPhoto.ResumeLayout(False)
        Me.pnlMove.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblFormTitle As Label
    Friend WithEvents txtMemberName As Label
    Friend WithEvents txtNickName As Label
    Friend WithEvents txtMemberGroup As Label
    Friend WithEvents pnlMemberPhoto As Panel
    Friend WithEvents Label1 As Label
    Friend WithEvents txtCounselReserve As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents txtMemberMobile As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents btnCounselChart As RiverControl.RiverButton
    Friend WithEvents btnPin As RiverControl.RiverButton
    Friend WithEvents Timer1 As Timer
    Friend WithEvents btnCounselAdd As RiverControl.RiverButton
    Friend WithEvents txtCounselDate As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents txtCounselContents As Label
    Friend WithEvents btnCounselReserveModify As RiverControl.RiverButton
    Friend WithEvents txtCounselInfo As Label
    Friend WithEvents ProgressBar As ProgressBar
    Friend WithEvents pnlMove As Panel
    Friend WithEvents btnClose As Label
End Class
