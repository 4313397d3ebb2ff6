Partial Class ucReserveList
    Inherits RenriLia.uc00UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucReserveList))
        Me.Panel10.Controls.Add(Me.btnRefreshUser)
        Me.Panel10.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel10.Location = New System.Drawing.Point(1, 1)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(1312, 48)
        Me.Panel10.TabIndex = 0
        '
        'btnReserveUserClose
        '
        Me.btnReserveUserClose.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.None_Left_Right
        Me.btnReserveUserClose.fnHelpButton = False
        Me.btnReserveUserClose.fnRightPadding = 0
        Me.btnReserveUserClose.fnSoftButton = True
        Me.btnReserveUserClose.Location = New System.Drawing.Point(976, 8)
        Me.btnReserveUserClose.Name = "btnReserveUserClose"
        Me.btnReserveUserClose.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Default
        Me.btnReserveUserClose.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnReserveUserClose.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnReserveUserClose.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnReserveUserClose.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnReserveUserClose.SetFocusMark = True
        Me.btnReserveUserClose.SetImageXGap = 0
        Me.btnReserveUserClose.SetImageYGap = 0
        Me.btnReserveUserClose.SetLeftRounding = True
        Me.btnReserveUserClose.SetOnOff = True
        Me.btnReserveUserClose.SetRightRounding = True
        Me.btnReserveUserClose.SetSubTextMode = False
        Me.btnReserveUserClose.SetXGap = 0
        Me.btnReserveUserClose.SetYGap = 0
        Me.btnReserveUserClose.Size = New System.Drawing.Size(104, 32)
        Me.btnReserveUserClose.TabIndex = 34
        Me.btnReserveUserClose.Text = "예약 불가 설정"
        '
        'btnUserPaymentServiceAdd
        '
        Me.btnUserPaymentServiceAdd.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnUserPaymentServiceAdd.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.None_Left
        Me.btnUserPaymentServiceAdd.fnHelpButton = False
        Me.btnUserPaymentServiceAdd.fnRightPadding = 0
        Me.btnUserPaymentServiceAdd.fnSoftButton = True
        Me.btnUserPaymentServiceAdd.Location = New System.Drawing.Point(720, 8)
        Me.btnUserPaymentServiceAdd.Name = "btnUserPaymentServiceAdd"
        Me.btnUserPaymentServiceAdd.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Default
        Me.btnUserPaymentServiceAdd.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnUserPaymentServiceAdd.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnUserPaymentServiceAdd.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnUserPaymentServiceAdd.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnUserPaymentServiceAdd.SetFocusMark = True
        Me.btnUserPaymentServiceAdd.SetImageXGap = 0
        Me.btnUserPaymentServiceAdd.SetImageYGap = 0
        Me.btnUserPaymentServiceAdd.SetLeftRounding = True
        Me.btnUserPaymentServiceAdd.SetOnOff = True
        Me.btnUserPaymentServiceAdd.SetRightRounding = True
        Me.btnUserPaymentServiceAdd.SetSubTextMode = False
        Me.btnUserPaymentServiceAdd.SetXGap = 0
        Me.btnUserPaymentServiceAdd.SetYGap = 0
        Me.btnUserPaymentServiceAdd.Size = New System.Drawing.Size(72, 32)
        Me.btnUserPaymentServiceAdd.TabIndex = 33
        Me.btnUserPaymentServiceAdd.Text = "회원권"
        Me.btnUserPaymentServiceAdd.UseVisualStyleBackColor = False
        '
        'btnUserPrint
        '
        Me.btnUserPrint.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnUserPrint.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.None_Left_Right
        Me.btnUserPrint.fnHelpButton = False
        Me.btnUserPrint.fnRightPadding = 0
        Me.btnUserPrint.fnSoftButton = True
        Me.btnUserPrint.Location = New System.Drawing.Point(1168, 8)
        Me.btnUserPrint.Name = "btnUserPrint"
        Me.btnUserPrint.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Default
        Me.btnUserPrint.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnUserPrint.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnUserPrint.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnUserPrint.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnUserPrint.SetFocusMark = True
        Me.btnUserPrint.SetImageXGap = 0
        Me.btnUserPrint.SetImageYGap = 0
        Me.btnUserPrint.SetLeftRounding = True
        Me.btnUserPrint.SetOnOff = True
        Me.btnUserPrint.SetRightRounding = True
        Me.btnUserPrint.SetSubTextMode = False
        Me.btnUserPrint.SetXGap = 0
        Me.btnUserPrint.SetYGap = 0
        Me.btnUserPrint.Size = New System.Drawing.Size(72, 32)
        Me.btnUserPrint.TabIndex = 30
        Me.btnUserPrint.Text = "출력"
        Me.btnUserPrint.UseVisualStyleBackColor = False
        '
        'btnUserReserveStatus
        '
        Me.btnUserReserveStatus.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnUserReserveStatus.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.None_None
        Me.btnUserReserveStatus.fnHelpButton = False
        Me.btnUserReserveStatus.fnRightPadding = 0
        Me.btnUserReserveStatus.fnSoftButton = True
        Me.btnUserReserveStatus.Location = New System.Drawing.Point(544, 8)
        Me.btnUserReserveStatus.Name = "btnUserReserveStatus"
        Me.btnUserReserveStatus.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Default
        Me.btnUserReserveStatus.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnUserReserveStatus.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnUserReserveStatus.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnUserReserveStatus.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnUserReserveStatus.SetFocusMark = True
        Me.btnUserReserveStatus.SetImageXGap = 0
        Me.btnUserReserveStatus.SetImageYGap = 0
        Me.btnUserReserveStatus.SetLeftRounding = True
        Me.btnUserReserveStatus.SetOnOff = True
        Me.btnUserReserveStatus.SetRightRounding = True
        Me.btnUserReserveStatus.SetSubTextMode = False
        Me.btnUserReserveStatus.SetXGap = 0
        Me.btnUserReserveStatus.SetYGap = 0
        Me.btnUserReserveStatus.Size = New System.Drawing.Size(72, 32)
        Me.btnUserReserveStatus.TabIndex = 29
        Me.btnUserReserveStatus.Text = "상태 변경"
        Me.btnUserReserveStatus.UseVisualStyleBackColor = False
        '
        'btnReserveStatusUser
        '
        Me.btnReserveStatusUser.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnReserveStatusUser.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.CalendarList
        Me.btnReserveStatusUser.fnHelpButton = False
        Me.btnReserveStatusUser.fnRightPadding = 0
        Me.btnReserveStatusUser.fnSoftButton = True
        Me.btnReserveStatusUser.Image = My.Resources.Resources.chart_pie
        Me.btnReserveStatusUser.Location = New System.Drawing.Point(144, 8)
        Me.btnReserveStatusUser.Name = "btnReserveStatusUser"
        Me.btnReserveStatusUser.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Default
        Me.btnReserveStatusUser.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnReserveStatusUser.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnReserveStatusUser.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnReserveStatusUser.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnReserveStatusUser.SetFocusMark = True
        Me.btnReserveStatusUser.SetImageXGap = 0
        Me.btnReserveStatusUser.SetImageYGap = 0
        Me.btnReserveStatusUser.SetLeftRounding = True
        Me.btnReserveStatusUser.SetOnOff = True
        Me.btnReserveStatusUser.SetRightRounding = True
        Me.btnReserveStatusUser.SetSubTextMode = False
        Me.btnReserveStatusUser.SetXGap = 0
        Me.btnReserveStatusUser.SetYGap = 0
        Me.btnReserveStatusUser.Size = New System.Drawing.Size(88, 32)
        Me.btnReserveStatusUser.TabIndex = 27
        Me.btnReserveStatusUser.Text = "예약현황"
        Me.btnReserveStatusUser.UseVisualStyleBackColor = False
        '
        'Label14
        '
        Me.Label14.Image = CType(resources.GetObject("Label14.Image"), System.Drawing.Image)
        Me.Label14.Location = New System.Drawing.Point(240, 8)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(8, 32)
        Me.Label14.TabIndex = 2
        '
        'btnMemberPopupUser
        '
        Me.btnMemberPopupUser.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.CalendarList
        Me.btnMemberPopupUser.fnHelpButton = False
        Me.btnMemberPopupUser.fnRightPadding = 0
        Me.btnMemberPopupUser.fnSoftButton = True
        Me.btnMemberPopupUser.Image = My.Resources.Resources.application_double
        Me.btnMemberPopupUser.Location = New System.Drawing.Point(48, 8)
        Me.btnMemberPopupUser.Name = "btnMemberPopupUser"
        Me.btnMemberPopupUser.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Default
        Me.btnMemberPopupUser.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMemberPopupUser.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMemberPopupUser.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMemberPopupUser.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMemberPopupUser.SetFocusMark = True
        Me.btnMemberPopupUser.SetImageXGap = 0
        Me.btnMemberPopupUser.SetImageYGap = 0
        Me.btnMemberPopupUser.SetLeftRounding = True
        Me.btnMemberPopupUser.SetOnOff = True
        Me.btnMemberPopupUser.SetRightRounding = True
        Me.btnMemberPopupUser.SetSubTextMode = False
        Me.btnMemberPopupUser.SetXGap = 0
        Me.btnMemberPopupUser.SetYGap = 0
        Me.btnMemberPopupUser.Size = New System.Drawing.Size(88, 32)
        Me.btnMemberPopupUser.TabIndex = 1
        Me.btnMemberPopupUser.Text = "회원정보"
        '
        'btnUserReserveAddNew
        '
        Me.btnUserReserveAddNew.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.None_None
        Me.btnUserReserveAddNew.fnHelpButton = False
        Me.btnUserReserveAddNew.fnRightPadding = 0
        Me.btnUserReserveAddNew.fnSoftButton = True
        Me.btnUserReserveAddNew.Location = New System.Drawing.Point(360, 8)
        Me.btnUserReserveAddNew.Name = "btnUserReserveAddNew"
        Me.btnUserReserveAddNew.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Default
        Me.btnUserReserveAddNew.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnUserReserveAddNew.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnUserReserveAddNew.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnUserReserveAddNew.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnUserReserveAddNew.SetFocusMark = True
        Me.btnUserReserveAddNew.SetImageXGap = 0
        Me.btnUserReserveAddNew.SetImageYGap = 0
        Me.btnUserReserveAddNew.SetLeftRounding = True
        Me.btnUserReserveAddNew.SetOnOff = True
        Me.btnUserReserveAddNew.SetRightRounding = True
        Me.btnUserReserveAddNew.SetSubTextMode = False
        Me.btnUserReserveAddNew.SetXGap = 0
        Me.btnUserReserveAddNew.SetYGap = 0
        Me.btnUserReserveAddNew.Size = New System.Drawing.Size(96, 32)
        Me.btnUserReserveAddNew.TabIndex = 4
        Me.btnUserReserveAddNew.Text = "신규회원 예약"
        '
        'btnUserSms
        '
        Me.btnUserSms.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.None_Left_Right
        Me.btnUserSms.fnHelpButton = False
        Me.btnUserSms.fnRightPadding = 0
        Me.btnUserSms.fnSoftButton = True
        Me.btnUserSms.Location = New System.Drawing.Point(1088, 8)
        Me.btnUserSms.Name = "btnUserSms"
        Me.btnUserSms.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Default
        Me.btnUserSms.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnUserSms.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnUserSms.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnUserSms.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnUserSms.SetFocusMark = True
        Me.btnUserSms.SetImageXGap = 0
        Me.btnUserSms.SetImageYGap = 0
        Me.btnUserSms.SetLeftRounding = True
        Me.btnUserSms.SetOnOff = True
        Me.btnUserSms.SetRightRounding = True
        Me.btnUserSms.SetSubTextMode = False
        Me.btnUserSms.SetXGap = 0
        Me.btnUserSms.SetYGap = 0
        Me.btnUserSms.Size = New System.Drawing.Size(72, 32)
        Me.btnUserSms.TabIndex = 12
        Me.btnUserSms.Text = "메시지"
        '
        'btnUserCounselAdd
        '
        Me.btnUserCounselAdd.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.None_Left
        Me.btnUserCounselAdd.fnHelpButton = False
        Me.btnUserCounselAdd.fnRightPadding = 8
        Me.btnUserCounselAdd.fnSoftButton = True
        Me.btnUserCounselAdd.Location = New System.Drawing.Point(880, 8)
        Me.btnUserCounselAdd.Name = "btnUserCounselAdd"
        Me.btnUserCounselAdd.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Default
        Me.btnUserCounselAdd.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnUserCounselAdd.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnUserCounselAdd.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnUserCounselAdd.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnUserCounselAdd.SetFocusMark = True
        Me.btnUserCounselAdd.SetImageXGap = 0
        Me.btnUserCounselAdd.SetImageYGap = 0
        Me.btnUserCounselAdd.SetLeftRounding = True
        Me.btnUserCounselAdd.SetOnOff = True
        Me.btnUserCounselAdd.SetRightRounding = True
        Me.btnUserCounselAdd.SetSubTextMode = False
        Me.btnUserCounselAdd.SetXGap = 0
        Me.btnUserCounselAdd.SetYGap = 0
        Me.btnUserCounselAdd.Size = New System.Drawing.Size(80, 32)
        Me.btnUserCounselAdd.TabIndex = 10
        Me.btnUserCounselAdd.Text = "상담"
        '
        'btnUserPaymentAdd
        '
        Me.btnUserPaymentAdd.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.None_Left
        Me.btnUserPaymentAdd.fnHelpButton = False
        Me.btnUserPaymentAdd.fnRightPadding = 0
        Me.btnUserPaymentAdd.fnSoftButton = True
        Me.btnUserPaymentAdd.Location = New System.Drawing.Point(800, 8)
        Me.btnUserPaymentAdd.Name = "btnUserPaymentAdd"
        Me.btnUserPaymentAdd.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Default
        Me.btnUserPaymentAdd.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnUserPaymentAdd.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnUserPaymentAdd.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnUserPaymentAdd.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnUserPaymentAdd.SetFocusMark = True
        Me.btnUserPaymentAdd.SetImageXGap = 0
        Me.btnUserPaymentAdd.SetImageYGap = 0
        Me.btnUserPaymentAdd.SetLeftRounding = True
        Me.btnUserPaymentAdd.SetOnOff = True
        Me.btnUserPaymentAdd.SetRightRounding = True
        Me.btnUserPaymentAdd.SetSubTextMode = False
        Me.btnUserPaymentAdd.SetXGap = 0
        Me.btnUserPaymentAdd.SetYGap = 0
        Me.btnUserPaymentAdd.Size = New System.Drawing.Size(72, 32)
        Me.btnUserPaymentAdd.TabIndex = 9
        Me.btnUserPaymentAdd.Text = "판매"
        '
        'Label15
        '
        Me.Label15.Image = CType(resources.GetObject("Label15.Image"), System.Drawing.Image)
        Me.Label15.Location = New System.Drawing.Point(704, 8)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(8, 32)
        Me.Label15.TabIndex = 8
        '
        'btnUserReserveAdd
        '
        Me.btnUserReserveAdd.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.None_None
        Me.btnUserReserveAdd.fnHelpButton = False
        Me.btnUserReserveAdd.fnRightPadding = 0
        Me.btnUserReserveAdd.fnSoftButton = True
        Me.btnUserReserveAdd.Location = New System.Drawing.Point(256, 8)
        Me.btnUserReserveAdd.Name = "btnUserReserveAdd"
        Me.btnUserReserveAdd.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Default
        Me.btnUserReserveAdd.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnUserReserveAdd.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnUserReserveAdd.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnUserReserveAdd.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnUserReserveAdd.SetFocusMark = True
        Me.btnUserReserveAdd.SetImageXGap = 0
        Me.btnUserReserveAdd.SetImageYGap = 0
        Me.btnUserReserveAdd.SetLeftRounding = True
        Me.btnUserReserveAdd.SetOnOff = True
        Me.btnUserReserveAdd.SetRightRounding = True
        Me.btnUserReserveAdd.SetSubTextMode = False
        Me.btnUserReserveAdd.SetXGap = 0
        Me.btnUserReserveAdd.SetYGap = 0
        Me.btnUserReserveAdd.Size = New System.Drawing.Size(96, 32)
        Me.btnUserReserveAdd.TabIndex = 3
        Me.btnUserReserveAdd.Text = "기존회원 예약"
        '
        'Label16
        '
        Me.Label16.Image = CType(resources.GetObject("Label16.Image"), System.Drawing.Image)
        Me.Label16.Location = New System.Drawing.Point(960, 8)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(8, 32)
        Me.Label16.TabIndex = 11
        '
        'btnUserReserveRemove
        '
        Me.btnUserReserveRemove.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.None_None
        Me.btnUserReserveRemove.fnHelpButton = False
        Me.btnUserReserveRemove.fnRightPadding = 0
        Me.btnUserReserveRemove.fnSoftButton = True
        Me.btnUserReserveRemove.Location = New System.Drawing.Point(624, 8)
        Me.btnUserReserveRemove.Name = "btnUserReserveRemove"
        Me.btnUserReserveRemove.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Default
        Me.btnUserReserveRemove.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnUserReserveRemove.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnUserReserveRemove.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnUserReserveRemove.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnUserReserveRemove.SetFocusMark = True
        Me.btnUserReserveRemove.SetImageXGap = 0
        Me.btnUserReserveRemove.SetImageYGap = 0
        Me.btnUserReserveRemove.SetLeftRounding = True
        Me.btnUserReserveRemove.SetOnOff = True
        Me.btnUserReserveRemove.SetRightRounding = True
        Me.btnUserReserveRemove.SetSubTextMode = False
        Me.btnUserReserveRemove.SetXGap = 0
        Me.btnUserReserveRemove.SetYGap = 0
        Me.btnUserReserveRemove.Size = New System.Drawing.Size(72, 32)
        Me.btnUserReserveRemove.TabIndex = 7
        Me.btnUserReserveRemove.Text = "예약 삭제"
        '
        'btnUserReserveModify
        '
        Me.btnUserReserveModify.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.None_None
        Me.btnUserReserveModify.fnHelpButton = False
        Me.btnUserReserveModify.fnRightPadding = 0
        Me.btnUserReserveModify.fnSoftButton = True
        Me.btnUserReserveModify.Location = New System.Drawing.Point(464, 8)
        Me.btnUserReserveModify.Name = "btnUserReserveModify"
        Me.btnUserReserveModify.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Default
        Me.btnUserReserveModify.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnUserReserveModify.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnUserReserveModify.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnUserReserveModify.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnUserReserveModify.SetFocusMark = True
        Me.btnUserReserveModify.SetImageXGap = 0
        Me.btnUserReserveModify.SetImageYGap = 0
        Me.btnUserReserveModify.SetLeftRounding = True
        Me.btnUserReserveModify.SetOnOff = True
        Me.btnUserReserveModify.SetRightRounding = True
        Me.btnUserReserveModify.SetSubTextMode = False
        Me.btnUserReserveModify.SetXGap = 0
        Me.btnUserReserveModify.SetYGap = 0
        Me.btnUserReserveModify.Size = New System.Drawing.Size(72, 32)
        Me.btnUserReserveModify.TabIndex = 5
        Me.btnUserReserveModify.Text = "예약 수정"
        '
        'btnRefreshUser
        '
        Me.btnRefreshUser.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.CalendarList
        Me.btnRefreshUser.fnHelpButton = False
        Me.btnRefreshUser.fnRightPadding = 0
        Me.btnRefreshUser.fnSoftButton = True
        Me.btnRefreshUser.Image = My.Resources.Resources.arrow_refresh
        Me.btnRefreshUser.Location = New System.Drawing.Point(8, 8)
        Me.btnRefreshUser.Name = "btnRefreshUser"
        Me.btnRefreshUser.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Default
        Me.btnRefreshUser.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnRefreshUser.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnRefreshUser.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnRefreshUser.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnRefreshUser.SetFocusMark = True
        Me.btnRefreshUser.SetImageXGap = 0
        Me.btnRefreshUser.SetImageYGap = 0
        Me.btnRefreshUser.SetLeftRounding = True
        Me.btnRefreshUser.SetOnOff = True
        Me.btnRefreshUser.SetRightRounding = True
        Me.btnRefreshUser.SetSubTextMode = False
        Me.btnRefreshUser.SetXGap = 0
        Me.btnRefreshUser.SetYGap = 0
        Me.btnRefreshUser.Size = New System.Drawing.Size(32, 32)
        Me.btnRefreshUser.TabIndex = 0
        Me.btnRefreshUser.Text = " "
        '
        'tabRoom
        '
        Me.tabRoom.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.tabRoom.Controls.Add(Me.RiverPanel6)
        Me.tabRoom.Location = New System.Drawing.Point(4, 34)
        Me.tabRoom.Margin = New System.Windows.Forms.Padding(0)
        Me.tabRoom.Name = "tabRoom"
        Me.tabRoom.Padding = New System.Windows.Forms.Padding(5, 7, 7, 6)
        Me.tabRoom.Size = New System.Drawing.Size(1326, 565)
        Me.tabRoom.TabIndex = 5
        Me.tabRoom.Text = "호실 보기"
        '
        'RiverPanel6
        '
        Me.RiverPanel6.Controls.Add(Me.dayRoom)
        Me.RiverPanel6.Controls.Add(Me.Panel11)
        Me.RiverPanel6.Controls.Add(Me.Panel12)
        Me.RiverPanel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RiverPanel6.fnSetDiameter = 0
        Me.RiverPanel6.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.RiverPanel6.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.RiverPanel6.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.RiverPanel6.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.RiverPanel6.Location = New System.Drawing.Point(5, 7)
        Me.RiverPanel6.Name = "RiverPanel6"
        Me.RiverPanel6.Padding = New System.Windows.Forms.Padding(1)
        Me.RiverPanel6.Size = New System.Drawing.Size(1314, 552)
        Me.RiverPanel6.TabIndex = 5
        '
        'dayRoom
        '
        Me.dayRoom.ArrangeOverlaps = True
        Me.dayRoom.Date = New Date(CType(0, Long))
        Me.dayRoom.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dayRoom.HeaderNames = New String(-1) {}
        Me.dayRoom.Location = New System.Drawing.Point(1, 89)
        Me.dayRoom.Name = "dayRoom"
        Me.dayRoom.NumOfColumn = 7
        Me.dayRoom.RenderWorkingHoursOnly = True
        Me.dayRoom.Show24TF = True
        Me.dayRoom.ShowDay = True
        Me.dayRoom.Size = New System.Drawing.Size(1312, 462)
        Me.dayRoom.TabIndex = 32
        Me.dayRoom.Text = "DayScheduleControl1"
        Me.dayRoom.WorkEndHour = 0
        Me.dayRoom.WorkStartHour = 0
        '
        'Panel11
        '
        Me.Panel11.BackgroundImage = My.Resources.Resources.tab_search
        Me.Panel11.Controls.Add(Me.chkReserveCancelSpecific)
        Me.Panel11.Controls.Add(Me.chkReserveCancelRoom)
        Me.Panel11.Controls.Add(Me.cboReserveUserNameRoom)
        Me.Panel11.Controls.Add(Me.btnSearchKeywordRoom)
        Me.Panel11.Controls.Add(Me.cboReserveTypeRoom)
        Me.Panel11.Controls.Add(Me.dtpReserveDateRoom)
        Me.Panel11.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel11.Location = New System.Drawing.Point(1, 49)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(1312, 40)
        Me.Panel11.TabIndex = 1
        '
        'chkReserveCancelSpecific
        '
        Me.chkReserveCancelSpecific.BackColor = System.Drawing.Color.Transparent
        Me.chkReserveCancelSpecific.Checked = True
        Me.chkReserveCancelSpecific.EventEnabled = True
        Me.chkReserveCancelSpecific.fnGetText = "미지정 표시"
        Me.chkReserveCancelSpecific.Location = New System.Drawing.Point(768, 9)
        Me.chkReserveCancelSpecific.Name = "chkReserveCancelSpecific"
        Me.chkReserveCancelSpecific.Size = New System.Drawing.Size(150, 23)
        Me.chkReserveCancelSpecific.TabIndex = 16
        '
        'chkReserveCancelRoom
        '
        Me.chkReserveCancelRoom.BackColor = System.Drawing.Color.Transparent
        Me.chkReserveCancelRoom.Checked = True
        Me.chkReserveCancelRoom.EventEnabled = True
        Me.chkReserveCancelRoom.fnGetText = "취소·부도 보기"
        Me.chkReserveCancelRoom.Location = New System.Drawing.Point(640, 9)
        Me.chkReserveCancelRoom.Name = "chkReserveCancelRoom"
        Me.chkReserveCancelRoom.Size = New System.Drawing.Size(150, 23)
        Me.chkReserveCancelRoom.TabIndex = 14
        '
        'cboReserveUserNameRoom
        '
        Me.cboReserveUserNameRoom.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboReserveUserNameRoom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboReserveUserNameRoom.fnSetDefaultTextColor = True
        Me.cboReserveUserNameRoom.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboReserveUserNameRoom.ItemHeight = 19
        Me.cboReserveUserNameRoom.Location = New System.Drawing.Point(440, 8)
        Me.cboReserveUserNameRoom.Name = "cboReserveUserNameRoom"
        Me.cboReserveUserNameRoom.Size = New System.Drawing.Size(120, 25)
        Me.cboReserveUserNameRoom.TabIndex = 13
        '
        'btnSearchKeywordRoom
        '
        Me.btnSearchKeywordRoom.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnSearchKeywordRoom.ForeColor = System.Drawing.Color.Black
        Me.btnSearchKeywordRoom.Image = My.Resources.Resources.magnifier
        Me.btnSearchKeywordRoom.Location = New System.Drawing.Point(568, 8)
        Me.btnSearchKeywordRoom.Name = "btnSearchKeywordRoom"
        Me.btnSearchKeywordRoom.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.BrownButton
        Me.btnSearchKeywordRoom.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnSearchKeywordRoom.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnSearchKeywordRoom.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnSearchKeywordRoom.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnSearchKeywordRoom.SetFocusMark = True
        Me.btnSearchKeywordRoom.SetImageXGap = 0
        Me.btnSearchKeywordRoom.SetImageYGap = 0
        Me.btnSearchKeywordRoom.SetLeftRounding = True
        Me.btnSearchKeywordRoom.SetOnOff = True
        Me.btnSearchKeywordRoom.SetRightRounding = True
        Me.btnSearchKeywordRoom.SetSubTextMode = False
        Me.btnSearchKeywordRoom.SetXGap = 0
        Me.btnSearchKeywordRoom.SetYGap = 0
        Me.btnSearchKeywordRoom.Size = New System.Drawing.Size(64, 25)
        Me.btnSearchKeywordRoom.TabIndex = 12
        Me.btnSearchKeywordRoom.Text = "찾기"
        Me.btnSearchKeywordRoom.UseVisualStyleBackColor = False
        '
        'cboReserveTypeRoom
        '
        Me.cboReserveTypeRoom.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboReserveTypeRoom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboReserveTypeRoom.fnSetDefaultTextColor = True
        Me.cboReserveTypeRoom.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboReserveTypeRoom.ItemHeight = 19
        Me.cboReserveTypeRoom.Location = New System.Drawing.Point(312, 8)
        Me.cboReserveTypeRoom.Name = "cboReserveTypeRoom"
        Me.cboReserveTypeRoom.Size = New System.Drawing.Size(120, 25)
        Me.cboReserveTypeRoom.TabIndex = 4
        '
        'dtpReserveDateRoom
        '
        Me.dtpReserveDateRoom.BackColor = System.Drawing.Color.White
        Me.dtpReserveDateRoom.fnSetFastDateView = True
        Me.dtpReserveDateRoom.fnSetViewMode = RiverControl.rcDateTermSearch.ViewMode.DayView
        Me.dtpReserveDateRoom.Location = New System.Drawing.Point(8, 8)
        Me.dtpReserveDateRoom.Name = "dtpReserveDateRoom"
        Me.dtpReserveDateRoom.Size = New System.Drawing.Size(408, 25)
        Me.dtpReserveDateRoom.TabIndex = 11
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel12.BackgroundImage = My.Resources.Resources.back_buttons
        Me.Panel12.Controls.Add(Me.btnReserveRoomClose)
        Me.Panel12.Controls.Add(Me.btnRoomPaymentServiceAdd)
        Me.Panel12.Controls.Add(Me.btnRoomPrint)
        Me.Panel12.Controls.Add(Me.btnRoomReserveStatus)
        Me.Panel12.Controls.Add(Me.btnReserveStatusRoom)
        Me.Panel12.Controls.Add(Me.Label17)
        Me.Panel12.Controls.Add(Me.btnMemberPopupRoom)
        Me.Panel12.Controls.Add(Me.btnNewReserveAddRoom)
        Me.Panel12.Controls.Add(Me.btnRoomSms)
        Me.Panel12.Controls.Add(Me.btnRoomCounselAdd)
        Me.Panel12.Controls.Add(Me.btnRoomPaymentAdd)
        Me.Panel12.Controls.Add(Me.Label18)
        Me.Panel12.Controls.Add(Me.btnRoomReserveAdd)
        Me.Panel12.Controls.Add(Me.Label19)
        Me.Panel12.Controls.Add(Me.btnRoomReserveRemove)
        Me.Panel12.Controls.Add(Me.btnRoomReserveModify)
        Me.Panel12.Controls.Add(Me.btnRefreshRoom)
        Me.Panel12.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel12.Location = New System.Drawing.Point(1, 1)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(1312, 48)
        Me.Panel12.TabIndex = 0
        '
        'btnReserveRoomClose
        '
        Me.btnReserveRoomClose.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.None_Left_Right
        Me.btnReserveRoomClose.fnHelpButton = False
        Me.btnReserveRoomClose.fnRightPadding = 0
        Me.btnReserveRoomClose.fnSoftButton = True
        Me.btnReserveRoomClose.Location = New System.Drawing.Point(976, 8)
        Me.btnReserveRoomClose.Name = "btnReserveRoomClose"
        Me.btnReserveRoomClose.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Default
        Me.btnReserveRoomClose.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnReserveRoomClose.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnReserveRoomClose.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnReserveRoomClose.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnReserveRoomClose.SetFocusMark = True
        Me.btnReserveRoomClose.SetImageXGap = 0
        Me.btnReserveRoomClose.SetImageYGap = 0
        Me.btnReserveRoomClose.SetLeftRounding = True
        Me.btnReserveRoomClose.SetOnOff = True
        Me.btnReserveRoomClose.SetRightRounding = True
        Me.btnReserveRoomClose.SetSubTextMode = False
        Me.btnReserveRoomClose.SetXGap = 0
        Me.btnReserveRoomClose.SetYGap = 0
        Me.btnReserveRoomClose.Size = New System.Drawing.Size(104, 32)
        Me.btnReserveRoomClose.TabIndex = 35
        Me.btnReserveRoomClose.Text = "예약 불가 설정"
        '
        'btnRoomPaymentServiceAdd
        '
        Me.btnRoomPaymentServiceAdd.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnRoomPaymentServiceAdd.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.None_Left
        Me.btnRoomPaymentServiceAdd.fnHelpButton = False
        Me.btnRoomPaymentServiceAdd.fnRightPadding = 0
        Me.btnRoomPaymentServiceAdd.fnSoftButton = True
        Me.btnRoomPaymentServiceAdd.Location = New System.Drawing.Point(720, 8)
        Me.btnRoomPaymentServiceAdd.Name = "btnRoomPaymentServiceAdd"
        Me.btnRoomPaymentServiceAdd.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Default
        Me.btnRoomPaymentServiceAdd.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnRoomPaymentServiceAdd.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnRoomPaymentServiceAdd.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnRoomPaymentServiceAdd.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnRoomPaymentServiceAdd.SetFocusMark = True
        Me.btnRoomPaymentServiceAdd.SetImageXGap = 0
        Me.btnRoomPaymentServiceAdd.SetImageYGap = 0
        Me.btnRoomPaymentServiceAdd.SetLeftRounding = True
        Me.btnRoomPaymentServiceAdd.SetOnOff = True
        Me.btnRoomPaymentServiceAdd.SetRightRounding = True
        Me.btnRoomPaymentServiceAdd.SetSubTextMode = False
        Me.btnRoomPaymentServiceAdd.SetXGap = 0
        Me.btnRoomPaymentServiceAdd.SetYGap = 0
        Me.btnRoomPaymentServiceAdd.Size = New System.Drawing.Size(72, 32)
        Me.btnRoomPaymentServiceAdd.TabIndex = 34
        Me.btnRoomPaymentServiceAdd.Text = "회원권"
        Me.btnRoomPaymentServiceAdd.UseVisualStyleBackColor = False
        '
        'btnRoomPrint
        '
        Me.btnRoomPrint.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnRoomPrint.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.None_Left_Right
        Me.btnRoomPrint.fnHelpButton = False
        Me.btnRoomPrint.fnRightPadding = 0
        Me.btnRoomPrint.fnSoftButton = True
        Me.btnRoomPrint.Location = New System.Drawing.Point(1168, 8)
        Me.btnRoomPrint.Name = "btnRoomPrint"
        Me.btnRoomPrint.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Default
        Me.btnRoomPrint.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnRoomPrint.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnRoomPrint.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnRoomPrint.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnRoomPrint.SetFocusMark = True
        Me.btnRoomPrint.SetImageXGap = 0
        Me.btnRoomPrint.SetImageYGap = 0
        Me.btnRoomPrint.SetLeftRounding = True
        Me.btnRoomPrint.SetOnOff = True
        Me.btnRoomPrint.SetRightRounding = True
        Me.btnRoomPrint.SetSubTextMode = False
        Me.btnRoomPrint.SetXGap = 0
        Me.btnRoomPrint.SetYGap = 0
        Me.btnRoomPrint.Size = New System.Drawing.Size(72, 32)
        Me.btnRoomPrint.TabIndex = 31
        Me.btnRoomPrint.Text = "출력"
        Me.btnRoomPrint.UseVisualStyleBackColor = False
        '
        'btnRoomReserveStatus
        '
        Me.btnRoomReserveStatus.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnRoomReserveStatus.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.None_None
        Me.btnRoomReserveStatus.fnHelpButton = False
        Me.btnRoomReserveStatus.fnRightPadding = 0
        Me.btnRoomReserveStatus.fnSoftButton = True
        Me.btnRoomReserveStatus.Location = New System.Drawing.Point(544, 8)
        Me.btnRoomReserveStatus.Name = "btnRoomReserveStatus"
        Me.btnRoomReserveStatus.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Default
        Me.btnRoomReserveStatus.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnRoomReserveStatus.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnRoomReserveStatus.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnRoomReserveStatus.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnRoomReserveStatus.SetFocusMark = True
        Me.btnRoomReserveStatus.SetImageXGap = 0
        Me.btnRoomReserveStatus.SetImageYGap = 0
        Me.btnRoomReserveStatus.SetLeftRounding = True
        Me.btnRoomReserveStatus.SetOnOff = True
        Me.btnRoomReserveStatus.SetRightRounding = True
        Me.btnRoomReserveStatus.SetSubTextMode = False
        Me.btnRoomReserveStatus.SetXGap = 0
        Me.btnRoomReserveStatus.SetYGap = 0
        Me.btnRoomReserveStatus.Size = New System.Drawing.Size(72, 32)
        Me.btnRoomReserveStatus.TabIndex = 30
        Me.btnRoomReserveStatus.Text = "상태 변경"
        Me.btnRoomReserveStatus.UseVisualStyleBackColor = False
        '
        'btnReserveStatusRoom
        '
        Me.btnReserveStatusRoom.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnReserveStatusRoom.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.CalendarList
        Me.btnReserveStatusRoom.fnHelpButton = False
        Me.btnReserveStatusRoom.fnRightPadding = 0
        Me.btnReserveStatusRoom.fnSoftButton = True
        Me.btnReserveStatusRoom.Image = My.Resources.Resources.chart_pie
        Me.btnReserveStatusRoom.Location = New System.Drawing.Point(144, 8)
        Me.btnReserveStatusRoom.Name = "btnReserveStatusRoom"
        Me.btnReserveStatusRoom.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Default
        Me.btnReserveStatusRoom.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnReserveStatusRoom.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnReserveStatusRoom.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnReserveStatusRoom.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnReserveStatusRoom.SetFocusMark = True
        Me.btnReserveStatusRoom.SetImageXGap = 0
        Me.btnReserveStatusRoom.SetImageYGap = 0
        Me.btnReserveStatusRoom.SetLeftRounding = True
        Me.btnReserveStatusRoom.SetOnOff = True
        Me.btnReserveStatusRoom.SetRightRounding = True
        Me.btnReserveStatusRoom.SetSubTextMode = False
        Me.btnReserveStatusRoom.SetXGap = 0
        Me.btnReserveStatusRoom.SetYGap = 0
        Me.btnReserveStatusRoom.Size = New System.Drawing.Size(88, 32)
        Me.btnReserveStatusRoom.TabIndex = 27
        Me.btnReserveStatusRoom.Text = "예약현황"
        Me.btnReserveStatusRoom.UseVisualStyleBackColor = False
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label17.Image = CType(resources.GetObject("Label17.Image"), System.Drawing.Image)
        Me.Label17.Location = New System.Drawing.Point(240, 8)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(8, 32)
        Me.Label17.TabIndex = 2
        '
        'btnMemberPopupRoom
        '
        Me.btnMemberPopupRoom.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnMemberPopupRoom.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.CalendarList
        Me.btnMemberPopupRoom.fnHelpButton = False
        Me.btnMemberPopupRoom.fnRightPadding = 0
        Me.btnMemberPopupRoom.fnSoftButton = True
        Me.btnMemberPopupRoom.Image = My.Resources.Resources.application_double
        Me.btnMemberPopupRoom.Location = New System.Drawing.Point(48, 8)
        Me.btnMemberPopupRoom.Name = "btnMemberPopupRoom"
        Me.btnMemberPopupRoom.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Default
        Me.btnMemberPopupRoom.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMemberPopupRoom.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMemberPopupRoom.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMemberPopupRoom.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMemberPopupRoom.SetFocusMark = True
        Me.btnMemberPopupRoom.SetImageXGap = 0
        Me.btnMemberPopupRoom.SetImageYGap = 0
        Me.btnMemberPopupRoom.SetLeftRounding = True
        Me.btnMemberPopupRoom.SetOnOff = True
        Me.btnMemberPopupRoom.SetRightRounding = True
        Me.btnMemberPopupRoom.SetSubTextMode = False
        Me.btnMemberPopupRoom.SetXGap = 0
        Me.btnMemberPopupRoom.SetYGap = 0
        Me.btnMemberPopupRoom.Size = New System.Drawing.Size(88, 32)
        Me.btnMemberPopupRoom.TabIndex = 1
        Me.btnMemberPopupRoom.Text = "회원정보"
        Me.btnMemberPopupRoom.UseVisualStyleBackColor = False
        '
        'btnNewReserveAddRoom
        '
        Me.btnNewReserveAddRoom.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnNewReserveAddRoom.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.None_None
        Me.btnNewReserveAddRoom.fnHelpButton = False
        Me.btnNewReserveAddRoom.fnRightPadding = 0
        Me.btnNewReserveAddRoom.fnSoftButton = True
        Me.btnNewReserveAddRoom.Location = New System.Drawing.Point(360, 8)
        Me.btnNewReserveAddRoom.Name = "btnNewReserveAddRoom"
        Me.btnNewReserveAddRoom.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Default
        Me.btnNewReserveAddRoom.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnNewReserveAddRoom.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnNewReserveAddRoom.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnNewReserveAddRoom.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnNewReserveAddRoom.SetFocusMark = True
        Me.btnNewReserveAddRoom.SetImageXGap = 0
        Me.btnNewReserveAddRoom.SetImageYGap = 0
        Me.btnNewReserveAddRoom.SetLeftRounding = True
        Me.btnNewReserveAddRoom.SetOnOff = True
        Me.btnNewReserveAddRoom.SetRightRounding = True
        Me.btnNewReserveAddRoom.SetSubTextMode = False
        Me.btnNewReserveAddRoom.SetXGap = 0
        Me.btnNewReserveAddRoom.SetYGap = 0
        Me.btnNewReserveAddRoom.Size = New System.Drawing.Size(96, 32)
        Me.btnNewReserveAddRoom.TabIndex = 4
        Me.btnNewReserveAddRoom.Text = "신규회원 예약"
        Me.btnNewReserveAddRoom.UseVisualStyleBackColor = False
        '
        'btnRoomSms
        '
        Me.btnRoomSms.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnRoomSms.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.None_Left_Right
        Me.btnRoomSms.fnHelpButton = False
        Me.btnRoomSms.fnRightPadding = 0
        Me.btnRoomSms.fnSoftButton = True
        Me.btnRoomSms.Location = New System.Drawing.Point(1088, 8)
        Me.btnRoomSms.Name = "btnRoomSms"
        Me.btnRoomSms.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Default
        Me.btnRoomSms.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnRoomSms.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnRoomSms.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnRoomSms.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnRoomSms.SetFocusMark = True
        Me.btnRoomSms.SetImageXGap = 0
        Me.btnRoomSms.SetImageYGap = 0
    End Sub

End Class
