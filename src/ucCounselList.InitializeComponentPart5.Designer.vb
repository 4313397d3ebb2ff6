Partial Class ucCounselList
    Inherits RenriLia.uc00UserControl

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucCounselList))
        Me.Panel6.Size = New System.Drawing.Size(1312, 48)
        Me.Panel6.TabIndex = 0
        Me.btnQuesListDetail.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnQuesListDetail.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.NORMAL
        Me.btnQuesListDetail.fnHelpButton = False
        Me.btnQuesListDetail.fnRightPadding = 0
        Me.btnQuesListDetail.fnSoftButton = True
        Me.btnQuesListDetail.Image = Global.RenriLia.My.Resources.Resources.chart_pie
        Me.btnQuesListDetail.Location = New System.Drawing.Point(144, 8)
        Me.btnQuesListDetail.Name = "btnQuesListDetail"
        Me.btnQuesListDetail.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.River1
        Me.btnQuesListDetail.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnQuesListDetail.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnQuesListDetail.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnQuesListDetail.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnQuesListDetail.SetFocusMark = True
        Me.btnQuesListDetail.SetImageXGap = 0
        Me.btnQuesListDetail.SetImageYGap = 0
        Me.btnQuesListDetail.SetLeftRounding = True
        Me.btnQuesListDetail.SetOnOff = True
        Me.btnQuesListDetail.SetRightRounding = True
        Me.btnQuesListDetail.SetSubTextMode = False
        Me.btnQuesListDetail.SetXGap = 0
        Me.btnQuesListDetail.SetYGap = 0
        Me.btnQuesListDetail.Size = New System.Drawing.Size(88, 32)
        Me.btnQuesListDetail.TabIndex = 24
        Me.btnQuesListDetail.Text = "상담차트"
        Me.btnQuesListDetail.UseVisualStyleBackColor = False
        '
        'btnQuesListCall
        '
        Me.btnQuesListCall.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnQuesListCall.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.START
        Me.btnQuesListCall.fnHelpButton = False
        Me.btnQuesListCall.fnRightPadding = 0
        Me.btnQuesListCall.fnSoftButton = True
        Me.btnQuesListCall.Location = New System.Drawing.Point(816, 8)
        Me.btnQuesListCall.Name = "btnQuesListCall"
        Me.btnQuesListCall.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.River1
        Me.btnQuesListCall.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnQuesListCall.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnQuesListCall.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnQuesListCall.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnQuesListCall.SetFocusMark = True
        Me.btnQuesListCall.SetImageXGap = 0
        Me.btnQuesListCall.SetImageYGap = 0
        Me.btnQuesListCall.SetLeftRounding = True
        Me.btnQuesListCall.SetOnOff = True
        Me.btnQuesListCall.SetRightRounding = True
        Me.btnQuesListCall.SetSubTextMode = False
        Me.btnQuesListCall.SetXGap = 0
        Me.btnQuesListCall.SetYGap = 0
        Me.btnQuesListCall.Size = New System.Drawing.Size(72, 32)
        Me.btnQuesListCall.TabIndex = 18
        Me.btnQuesListCall.Text = "전화걸기"
        Me.btnQuesListCall.UseVisualStyleBackColor = False
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label18.Image = CType(resources.GetObject("Label18.Image"), System.Drawing.Image)
        Me.Label18.Location = New System.Drawing.Point(240, 8)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(8, 32)
        Me.Label18.TabIndex = 2
        '
        'btnQuesListMemberPopup
        '
        Me.btnQuesListMemberPopup.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnQuesListMemberPopup.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.END
        Me.btnQuesListMemberPopup.fnHelpButton = False
        Me.btnQuesListMemberPopup.fnRightPadding = 0
        Me.btnQuesListMemberPopup.fnSoftButton = True
        Me.btnQuesListMemberPopup.Image = Global.RenriLia.My.Resources.Resources.application_double
        Me.btnQuesListMemberPopup.Location = New System.Drawing.Point(48, 8)
        Me.btnQuesListMemberPopup.Name = "btnQuesListMemberPopup"
        Me.btnQuesListMemberPopup.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.River1
        Me.btnQuesListMemberPopup.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnQuesListMemberPopup.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnQuesListMemberPopup.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnQuesListMemberPopup.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnQuesListMemberPopup.SetFocusMark = True
        Me.btnQuesListMemberPopup.SetImageXGap = 0
        Me.btnQuesListMemberPopup.SetImageYGap = 0
        Me.btnQuesListMemberPopup.SetLeftRounding = True
        Me.btnQuesListMemberPopup.SetOnOff = True
        Me.btnQuesListMemberPopup.SetRightRounding = True
        Me.btnQuesListMemberPopup.SetSubTextMode = False
        Me.btnQuesListMemberPopup.SetXGap = 0
        Me.btnQuesListMemberPopup.SetYGap = 0
        Me.btnQuesListMemberPopup.Size = New System.Drawing.Size(88, 32)
        Me.btnQuesListMemberPopup.TabIndex = 1
        Me.btnQuesListMemberPopup.Text = "회원정보"
        Me.btnQuesListMemberPopup.UseVisualStyleBackColor = False
        '
        'btnQuesListAttachFile
        '
        Me.btnQuesListAttachFile.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnQuesListAttachFile.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.NORMAL
        Me.btnQuesListAttachFile.fnHelpButton = False
        Me.btnQuesListAttachFile.fnRightPadding = 0
        Me.btnQuesListAttachFile.fnSoftButton = True
        Me.btnQuesListAttachFile.Location = New System.Drawing.Point(336, 8)
        Me.btnQuesListAttachFile.Name = "btnQuesListAttachFile"
        Me.btnQuesListAttachFile.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.River1
        Me.btnQuesListAttachFile.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnQuesListAttachFile.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnQuesListAttachFile.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnQuesListAttachFile.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnQuesListAttachFile.SetFocusMark = True
        Me.btnQuesListAttachFile.SetImageXGap = 0
        Me.btnQuesListAttachFile.SetImageYGap = 0
        Me.btnQuesListAttachFile.SetLeftRounding = True
        Me.btnQuesListAttachFile.SetOnOff = True
        Me.btnQuesListAttachFile.SetRightRounding = True
        Me.btnQuesListAttachFile.SetSubTextMode = False
        Me.btnQuesListAttachFile.SetXGap = 0
        Me.btnQuesListAttachFile.SetYGap = 0
        Me.btnQuesListAttachFile.Size = New System.Drawing.Size(72, 32)
        Me.btnQuesListAttachFile.TabIndex = 6
        Me.btnQuesListAttachFile.Text = "첨부 파일"
        Me.btnQuesListAttachFile.UseVisualStyleBackColor = False
        '
        'btnQuesListCancel
        '
        Me.btnQuesListCancel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnQuesListCancel.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.STOP
        Me.btnQuesListCancel.fnHelpButton = False
        Me.btnQuesListCancel.fnRightPadding = 0
        Me.btnQuesListCancel.fnSoftButton = True
        Me.btnQuesListCancel.Location = New System.Drawing.Point(728, 8)
        Me.btnQuesListCancel.Name = "btnQuesListCancel"
        Me.btnQuesListCancel.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.River1
        Me.btnQuesListCancel.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnQuesListCancel.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnQuesListCancel.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnQuesListCancel.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnQuesListCancel.SetFocusMark = True
        Me.btnQuesListCancel.SetImageXGap = 0
        Me.btnQuesListCancel.SetImageYGap = 0
        Me.btnQuesListCancel.SetLeftRounding = True
        Me.btnQuesListCancel.SetOnOff = True
        Me.btnQuesListCancel.SetRightRounding = True
        Me.btnQuesListCancel.SetSubTextMode = False
        Me.btnQuesListCancel.SetXGap = 0
        Me.btnQuesListCancel.SetYGap = 0
        Me.btnQuesListCancel.Size = New System.Drawing.Size(64, 32)
        Me.btnQuesListCancel.TabIndex = 11
        Me.btnQuesListCancel.Text = "취소"
        Me.btnQuesListCancel.UseVisualStyleBackColor = False
        '
        'btnQuesListSms
        '
        Me.btnQuesListSms.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnQuesListSms.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.START
        Me.btnQuesListSms.fnHelpButton = False
        Me.btnQuesListSms.fnRightPadding = 0
        Me.btnQuesListSms.fnSoftButton = True
        Me.btnQuesListSms.Location = New System.Drawing.Point(896, 8)
        Me.btnQuesListSms.Name = "btnQuesListSms"
        Me.btnQuesListSms.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.River1
        Me.btnQuesListSms.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnQuesListSms.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnQuesListSms.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnQuesListSms.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnQuesListSms.SetFocusMark = True
        Me.btnQuesListSms.SetImageXGap = 0
        Me.btnQuesListSms.SetImageYGap = 0
        Me.btnQuesListSms.SetLeftRounding = True
        Me.btnQuesListSms.SetOnOff = True
        Me.btnQuesListSms.SetRightRounding = True
        Me.btnQuesListSms.SetSubTextMode = False
        Me.btnQuesListSms.SetXGap = 0
        Me.btnQuesListSms.SetYGap = 0
        Me.btnQuesListSms.Size = New System.Drawing.Size(72, 32)
        Me.btnQuesListSms.TabIndex = 13
        Me.btnQuesListSms.Text = "메시지"
        Me.btnQuesListSms.UseVisualStyleBackColor = False
        '
        'btnQuesListProcess
        '
        Me.btnQuesListProcess.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnQuesListProcess.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.STOP
        Me.btnQuesListProcess.fnHelpButton = False
        Me.btnQuesListProcess.fnRightPadding = 0
        Me.btnQuesListProcess.fnSoftButton = True
        Me.btnQuesListProcess.Location = New System.Drawing.Point(584, 8)
        Me.btnQuesListProcess.Name = "btnQuesListProcess"
        Me.btnQuesListProcess.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.River1
        Me.btnQuesListProcess.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnQuesListProcess.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnQuesListProcess.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnQuesListProcess.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnQuesListProcess.SetFocusMark = True
        Me.btnQuesListProcess.SetImageXGap = 0
        Me.btnQuesListProcess.SetImageYGap = 0
        Me.btnQuesListProcess.SetLeftRounding = True
        Me.btnQuesListProcess.SetOnOff = True
        Me.btnQuesListProcess.SetRightRounding = True
        Me.btnQuesListProcess.SetSubTextMode = False
        Me.btnQuesListProcess.SetXGap = 0
        Me.btnQuesListProcess.SetYGap = 0
        Me.btnQuesListProcess.Size = New System.Drawing.Size(64, 32)
        Me.btnQuesListProcess.TabIndex = 9
        Me.btnQuesListProcess.Text = "처리중"
        Me.btnQuesListProcess.UseVisualStyleBackColor = False
        '
        'btnQuesListReceipt
        '
        Me.btnQuesListReceipt.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnQuesListReceipt.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.STOP
        Me.btnQuesListReceipt.fnHelpButton = False
        Me.btnQuesListReceipt.fnRightPadding = 0
        Me.btnQuesListReceipt.fnSoftButton = True
        Me.btnQuesListReceipt.Location = New System.Drawing.Point(512, 8)
        Me.btnQuesListReceipt.Name = "btnQuesListReceipt"
        Me.btnQuesListReceipt.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.River1
        Me.btnQuesListReceipt.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnQuesListReceipt.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnQuesListReceipt.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnQuesListReceipt.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnQuesListReceipt.SetFocusMark = True
        Me.btnQuesListReceipt.SetImageXGap = 0
        Me.btnQuesListReceipt.SetImageYGap = 0
        Me.btnQuesListReceipt.SetLeftRounding = True
        Me.btnQuesListReceipt.SetOnOff = True
        Me.btnQuesListReceipt.SetRightRounding = True
        Me.btnQuesListReceipt.SetSubTextMode = False
        Me.btnQuesListReceipt.SetXGap = 0
        Me.btnQuesListReceipt.SetYGap = 0
        Me.btnQuesListReceipt.Size = New System.Drawing.Size(64, 32)
        Me.btnQuesListReceipt.TabIndex = 8
        Me.btnQuesListReceipt.Text = "접수"
        Me.btnQuesListReceipt.UseVisualStyleBackColor = False
        '
        'btnQuesListComplete
        '
        Me.btnQuesListComplete.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnQuesListComplete.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.STOP
        Me.btnQuesListComplete.fnHelpButton = False
        Me.btnQuesListComplete.fnRightPadding = 0
        Me.btnQuesListComplete.fnSoftButton = True
        Me.btnQuesListComplete.Location = New System.Drawing.Point(656, 8)
        Me.btnQuesListComplete.Name = "btnQuesListComplete"
        Me.btnQuesListComplete.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.River1
        Me.btnQuesListComplete.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnQuesListComplete.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnQuesListComplete.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnQuesListComplete.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnQuesListComplete.SetFocusMark = True
        Me.btnQuesListComplete.SetImageXGap = 0
        Me.btnQuesListComplete.SetImageYGap = 0
        Me.btnQuesListComplete.SetLeftRounding = True
        Me.btnQuesListComplete.SetOnOff = True
        Me.btnQuesListComplete.SetRightRounding = True
        Me.btnQuesListComplete.SetSubTextMode = False
        Me.btnQuesListComplete.SetXGap = 0
        Me.btnQuesListComplete.SetYGap = 0
        Me.btnQuesListComplete.Size = New System.Drawing.Size(64, 32)
        Me.btnQuesListComplete.TabIndex = 10
        Me.btnQuesListComplete.Text = "완료"
        Me.btnQuesListComplete.UseVisualStyleBackColor = False
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label19.Image = CType(resources.GetObject("Label19.Image"), System.Drawing.Image)
        Me.Label19.Location = New System.Drawing.Point(496, 8)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(8, 32)
        Me.Label19.TabIndex = 7
        '
        'btnQuesListExcel
        '
        Me.btnQuesListExcel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnQuesListExcel.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.START
        Me.btnQuesListExcel.fnHelpButton = False
        Me.btnQuesListExcel.fnRightPadding = 0
        Me.btnQuesListExcel.fnSoftButton = True
        Me.btnQuesListExcel.Location = New System.Drawing.Point(976, 8)
        Me.btnQuesListExcel.Name = "btnQuesListExcel"
        Me.btnQuesListExcel.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.River1
        Me.btnQuesListExcel.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnQuesListExcel.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnQuesListExcel.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnQuesListExcel.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnQuesListExcel.SetFocusMark = True
        Me.btnQuesListExcel.SetImageXGap = 0
        Me.btnQuesListExcel.SetImageYGap = 0
        Me.btnQuesListExcel.SetLeftRounding = True
        Me.btnQuesListExcel.SetOnOff = True
        Me.btnQuesListExcel.SetRightRounding = True
        Me.btnQuesListExcel.SetSubTextMode = False
        Me.btnQuesListExcel.SetXGap = 0
        Me.btnQuesListExcel.SetYGap = 0
        Me.btnQuesListExcel.Size = New System.Drawing.Size(72, 32)
        Me.btnQuesListExcel.TabIndex = 14
        Me.btnQuesListExcel.Text = "엑셀"
        Me.btnQuesListExcel.UseVisualStyleBackColor = False
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label20.Image = CType(resources.GetObject("Label20.Image"), System.Drawing.Image)
        Me.Label20.Location = New System.Drawing.Point(800, 8)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(8, 32)
        Me.Label20.TabIndex = 12
        '
        'btnQuesListRemove
        '
        Me.btnQuesListRemove.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnQuesListRemove.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.NORMAL
        Me.btnQuesListRemove.fnHelpButton = False
        Me.btnQuesListRemove.fnRightPadding = 0
        Me.btnQuesListRemove.fnSoftButton = True
        Me.btnQuesListRemove.Location = New System.Drawing.Point(416, 8)
        Me.btnQuesListRemove.Name = "btnQuesListRemove"
        Me.btnQuesListRemove.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.River1
        Me.btnQuesListRemove.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnQuesListRemove.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnQuesListRemove.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnQuesListRemove.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnQuesListRemove.SetFocusMark = True
        Me.btnQuesListRemove.SetImageXGap = 0
        Me.btnQuesListRemove.SetImageYGap = 0
        Me.btnQuesListRemove.SetLeftRounding = True
        Me.btnQuesListRemove.SetOnOff = True
        Me.btnQuesListRemove.SetRightRounding = True
        Me.btnQuesListRemove.SetSubTextMode = False
        Me.btnQuesListRemove.SetXGap = 0
        Me.btnQuesListRemove.SetYGap = 0
        Me.btnQuesListRemove.Size = New System.Drawing.Size(72, 32)
        Me.btnQuesListRemove.TabIndex = 5
        Me.btnQuesListRemove.Text = "상담 삭제"
        Me.btnQuesListRemove.UseVisualStyleBackColor = False
        '
        'btnQuesListModify
        '
        Me.btnQuesListModify.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnQuesListModify.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.NORMAL
        Me.btnQuesListModify.fnHelpButton = False
        Me.btnQuesListModify.fnRightPadding = 0
        Me.btnQuesListModify.fnSoftButton = True
        Me.btnQuesListModify.Location = New System.Drawing.Point(256, 8)
        Me.btnQuesListModify.Name = "btnQuesListModify"
        Me.btnQuesListModify.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.River1
        Me.btnQuesListModify.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnQuesListModify.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnQuesListModify.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnQuesListModify.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnQuesListModify.SetFocusMark = True
        Me.btnQuesListModify.SetImageXGap = 0
        Me.btnQuesListModify.SetImageYGap = 0
        Me.btnQuesListModify.SetLeftRounding = True
        Me.btnQuesListModify.SetOnOff = True
        Me.btnQuesListModify.SetRightRounding = True
        Me.btnQuesListModify.SetSubTextMode = False
        Me.btnQuesListModify.SetXGap = 0
        Me.btnQuesListModify.SetYGap = 0
        Me.btnQuesListModify.Size = New System.Drawing.Size(72, 32)
        Me.btnQuesListModify.TabIndex = 4
        Me.btnQuesListModify.Text = "상담 수정"
        Me.btnQuesListModify.UseVisualStyleBackColor = False
        '
        'btnQuesListRefresh
        '
        Me.btnQuesListRefresh.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnQuesListRefresh.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.END
        Me.btnQuesListRefresh.fnHelpButton = False
        Me.btnQuesListRefresh.fnRightPadding = 0
        Me.btnQuesListRefresh.fnSoftButton = True
        Me.btnQuesListRefresh.Image = Global.RenriLia.My.Resources.Resources.arrow_refresh
        Me.btnQuesListRefresh.Location = New System.Drawing.Point(8, 8)
        Me.btnQuesListRefresh.Name = "btnQuesListRefresh"
        Me.btnQuesListRefresh.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.River1
        Me.btnQuesListRefresh.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnQuesListRefresh.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnQuesListRefresh.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnQuesListRefresh.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnQuesListRefresh.SetFocusMark = True
        Me.btnQuesListRefresh.SetImageXGap = 0
        Me.btnQuesListRefresh.SetImageYGap = 0
        Me.btnQuesListRefresh.SetLeftRounding = True
        Me.btnQuesListRefresh.SetOnOff = True
        Me.btnQuesListRefresh.SetRightRounding = True
        Me.btnQuesListRefresh.SetSubTextMode = False
        Me.btnQuesListRefresh.SetXGap = 0
        Me.btnQuesListRefresh.SetYGap = 0
        Me.btnQuesListRefresh.Size = New System.Drawing.Size(32, 32)
        Me.btnQuesListRefresh.TabIndex = 0
        Me.btnQuesListRefresh.Text = " "
        Me.btnQuesListRefresh.UseVisualStyleBackColor = False
        '
        'tabQues
        '
        Me.tabQues.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.tabQues.Controls.Add(Me.RiverPanel8)
        Me.tabQues.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.tabQues.Location = New System.Drawing.Point(4, 34)
        Me.tabQues.Margin = New System.Windows.Forms.Padding(0)
        Me.tabQues.Name = "tabQues"
        Me.tabQues.Padding = New System.Windows.Forms.Padding(5, 7, 7, 6)
        Me.tabQues.Size = New System.Drawing.Size(1326, 565)
        Me.tabQues.TabIndex = 5
        Me.tabQues.Text = "항목 통계"
        '
        'RiverPanel8
        '
        Me.RiverPanel8.Controls.Add(Me.lvCounselQuesMember)
        Me.RiverPanel8.Controls.Add(Me.LineSplitter)
        Me.RiverPanel8.Controls.Add(Me.Panel17)
        Me.RiverPanel8.Controls.Add(Me.Panel11)
        Me.RiverPanel8.Controls.Add(Me.stCounselQues)
        Me.RiverPanel8.Controls.Add(Me.Panel12)
        Me.RiverPanel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RiverPanel8.fnSetDiameter = 0
        Me.RiverPanel8.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.RiverPanel8.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.RiverPanel8.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.RiverPanel8.Location = New System.Drawing.Point(5, 7)
        Me.RiverPanel8.Name = "RiverPanel8"
        Me.RiverPanel8.Padding = New System.Windows.Forms.Padding(1)
        Me.RiverPanel8.Size = New System.Drawing.Size(1314, 552)
        Me.RiverPanel8.TabIndex = 1
        '
        'lvCounselQuesMember
        '
        Me.lvCounselQuesMember.AllowColumnReorder = True
        Me.lvCounselQuesMember.AutoNoResult = False
        Me.lvCounselQuesMember.AutoSort = True
        Me.lvCounselQuesMember.AutoSortEndUpdate = True
        Me.lvCounselQuesMember.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lvCounselQuesMember.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.chMemberNoQues, Me.chMemberNameQues, Me.chCallNameQues, Me.chNickNameQues, Me.chMemberGroupQues, Me.ColumnHeader3, Me.chAgeRangeQues, Me.chMobile1Ques, Me.ColumnHeader52, Me.ColumnHeader53, Me.ColumnHeader54, Me.ColumnHeader55, Me.ColumnHeader56, Me.ColumnHeader57, Me.ColumnHeader58, Me.chUserNameQues, Me.ColumnHeader60})
        Me.lvCounselQuesMember.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lvCounselQuesMember.fnSetColumnSizeSaveTF = True
        Me.lvCounselQuesMember.fnSetCopyTF = True
        Me.lvCounselQuesMember.fnSetDelTF = True
        Me.lvCounselQuesMember.fnUseFilterTF = False
        Me.lvCounselQuesMember.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lvCounselQuesMember.FullRowSelect = True
        Me.lvCounselQuesMember.GridLines = True
        Me.lvCounselQuesMember.HideSelection = False
        Me.lvCounselQuesMember.Location = New System.Drawing.Point(249, 89)
        Me.lvCounselQuesMember.MultiSelect = False
        Me.lvCounselQuesMember.Name = "lvCounselQuesMember"
        Me.lvCounselQuesMember.Size = New System.Drawing.Size(1064, 439)
        Me.lvCounselQuesMember.TabIndex = 2
        Me.lvCounselQuesMember.UseCompatibleStateImageBehavior = False
        Me.lvCounselQuesMember.View = System.Windows.Forms.View.Details
        '
        'chMemberNoQues
        '
        Me.chMemberNoQues.Text = "회원번호"
        Me.chMemberNoQues.Width = 100
        '
        'chMemberNameQues
        '
        Me.chMemberNameQues.Text = "이름"
        Me.chMemberNameQues.Width = 80
        '
        'chCallNameQues
        '
        Me.chCallNameQues.Text = "호칭"
        '
        'chNickNameQues
        '
        Me.chNickNameQues.Text = "별명"
        Me.chNickNameQues.Width = 80
        '
        'chMemberGroupQues
        '
        Me.chMemberGroupQues.Text = "그룹"
        Me.chMemberGroupQues.Width = 80
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "성별"
        Me.ColumnHeader3.Width = 50
        '
        'chAgeRangeQues
        '
        Me.chAgeRangeQues.Text = "연령"
        Me.chAgeRangeQues.Width = 50
        '
        'chMobile1Ques
        '
        Me.chMobile1Ques.Text = "휴대폰"
        Me.chMobile1Ques.Width = 100
        '
        'ColumnHeader52
        '
        Me.ColumnHeader52.Text = "상담일시"
        Me.ColumnHeader52.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader52.Width = 120
        '
        'ColumnHeader53
        '
        Me.ColumnHeader53.Text = "상담상태"
        Me.ColumnHeader53.Width = 80
        '
        'ColumnHeader54
        '
        Me.ColumnHeader54.Text = "상담구분"
        Me.ColumnHeader54.Width = 80
        '
        'ColumnHeader55
        '
        Me.ColumnHeader55.Text = "상담방법"
        Me.ColumnHeader55.Width = 80
        '
        'ColumnHeader56
        '
        Me.ColumnHeader56.Text = "상담내용"
        Me.ColumnHeader56.Width = 300
        '
        'ColumnHeader57
        '
        Me.ColumnHeader57.Text = "첨부"
        Me.ColumnHeader57.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader57.Width = 40
        '
        'ColumnHeader58
        '
        Me.ColumnHeader58.Text = "중요"
        Me.ColumnHeader58.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader58.Width = 40
        '
        'chUserNameQues
        '
        Me.chUserNameQues.Text = "담당자"
        Me.chUserNameQues.Width = 80
        '
        'ColumnHeader60
        '
        Me.ColumnHeader60.Text = "상담예정일시"
        Me.ColumnHeader60.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader60.Width = 120
        '
        'LineSplitter
        '
        Me.LineSplitter.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.LineSplitter.Dock = System.Windows.Forms.DockStyle.Left
        Me.LineSplitter.Location = New System.Drawing.Point(248, 89)
        Me.LineSplitter.Name = "LineSplitter"
        Me.LineSplitter.Size = New System.Drawing.Size(1, 439)
        Me.LineSplitter.TabIndex = 52
        '
        'Panel17
        '
        Me.Panel17.Controls.Add(Me.lvCounselQuesAnswer)
        Me.Panel17.Controls.Add(Me.Panel18)
        Me.Panel17.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel17.Location = New System.Drawing.Point(1, 89)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(247, 439)
        Me.Panel17.TabIndex = 51
        '
        'lvCounselQuesAnswer
        '
        Me.lvCounselQuesAnswer.AllowColumnReorder = True
        Me.lvCounselQuesAnswer.AutoNoResult = False
        Me.lvCounselQuesAnswer.AutoSort = True
        Me.lvCounselQuesAnswer.AutoSortEndUpdate = True
        Me.lvCounselQuesAnswer.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lvCounselQuesAnswer.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader61, Me.ColumnHeader62})
        Me.lvCounselQuesAnswer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lvCounselQuesAnswer.fnSetColumnSizeSaveTF = True
        Me.lvCounselQuesAnswer.fnSetCopyTF = True
        Me.lvCounselQuesAnswer.fnSetDelTF = True
        Me.lvCounselQuesAnswer.fnUseFilterTF = False
        Me.lvCounselQuesAnswer.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lvCounselQuesAnswer.FullRowSelect = True
        Me.lvCounselQuesAnswer.GridLines = True
        Me.lvCounselQuesAnswer.HideSelection = False
        Me.lvCounselQuesAnswer.Location = New System.Drawing.Point(0, 40)
        Me.lvCounselQuesAnswer.MultiSelect = False
        Me.lvCounselQuesAnswer.Name = "lvCounselQuesAnswer"
        Me.lvCounselQuesAnswer.Size = New System.Drawing.Size(247, 399)
        Me.lvCounselQuesAnswer.TabIndex = 1
        Me.lvCounselQuesAnswer.UseCompatibleStateImageBehavior = False
        Me.lvCounselQuesAnswer.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader61
        '
        Me.ColumnHeader61.Text = "답변"
        Me.ColumnHeader61.Width = 120
        '
        'ColumnHeader62
        '
        Me.ColumnHeader62.Text = "선택"
        Me.ColumnHeader62.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel18
        '
        Me.Panel18.BackColor = System.Drawing.Color.Transparent
        Me.Panel18.BackgroundImage = CType(resources.GetObject("Panel18.BackgroundImage"), System.Drawing.Image)
        Me.Panel18.Controls.Add(Me.cboCounselQues)
        Me.Panel18.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel18.Location = New System.Drawing.Point(0, 0)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(247, 40)
        Me.Panel18.TabIndex = 0
        '
        'cboCounselQues
        '
        Me.cboCounselQues.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboCounselQues.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCounselQues.fnSetDefaultTextColor = True
        Me.cboCounselQues.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboCounselQues.ItemHeight = 19
        Me.cboCounselQues.Location = New System.Drawing.Point(8, 8)
        Me.cboCounselQues.Name = "cboCounselQues"
        Me.cboCounselQues.Size = New System.Drawing.Size(232, 25)
        Me.cboCounselQues.TabIndex = 0
        '
        'Panel11
        '
        Me.Panel11.BackgroundImage = Global.RenriLia.My.Resources.Resources.tab_search
        Me.Panel11.Controls.Add(Me.dtpQuesDate)
        Me.Panel11.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel11.Location = New System.Drawing.Point(1, 49)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(1312, 40)
        Me.Panel11.TabIndex = 1
        '
        'dtpQuesDate
        '
        Me.dtpQuesDate.BackColor = System.Drawing.Color.White
        Me.dtpQuesDate.fnSetFastDateView = True
        Me.dtpQuesDate.fnSetViewMode = RiverControl.rcDateTermSearch.ViewMode.VM_NORMAL01
        Me.dtpQuesDate.Location = New System.Drawing.Point(8, 8)
        Me.dtpQuesDate.Name = "dtpQuesDate"
        Me.dtpQuesDate.Size = New System.Drawing.Size(408, 25)
        Me.dtpQuesDate.TabIndex = 11
        '
        'stCounselQues
        '
        Me.stCounselQues.BackColor = System.Drawing.Color.Transparent
        Me.stCounselQues.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.stCounselQues.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.stCounselQues.Location = New System.Drawing.Point(1, 528)
        Me.stCounselQues.Name = "stCounselQues"
        Me.stCounselQues.Size = New System.Drawing.Size(1312, 23)
        Me.stCounselQues.TabIndex = 3
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.Color.DarkGray
        Me.Panel12.BackgroundImage = Global.RenriLia.My.Resources.Resources.back_buttons
        Me.Panel12.Controls.Add(Me.btnQuesDetail)
        Me.Panel12.Controls.Add(Me.Label8)
        Me.Panel12.Controls.Add(Me.btnCounselQuesMemberPopup)
        Me.Panel12.Controls.Add(Me.btnQuesAttachFile)
        Me.Panel12.Controls.Add(Me.btnQuesSms)
        Me.Panel12.Controls.Add(Me.Label7)
        Me.Panel12.Controls.Add(Me.btnQuesExcel)
        Me.Panel12.Controls.Add(Me.btnQuesRemove)
        Me.Panel12.Controls.Add(Me.btnQuesModify)
        Me.Panel12.Controls.Add(Me.btnQuesRefresh)
        Me.Panel12.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel12.Location = New System.Drawing.Point(1, 1)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(1312, 48)
        Me.Panel12.TabIndex = 0
        '
        'btnQuesDetail
        '
        Me.btnQuesDetail.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnQuesDetail.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.NORMAL
        Me.btnQuesDetail.fnHelpButton = False
        Me.btnQuesDetail.fnRightPadding = 0
        Me.btnQuesDetail.fnSoftButton = True
        Me.btnQuesDetail.Image = Global.RenriLia.My.Resources.Resources.chart_pie
        Me.btnQuesDetail.Location = New System.Drawing.Point(144, 8)
        Me.btnQuesDetail.Name = "btnQuesDetail"
        Me.btnQuesDetail.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.River1
        Me.btnQuesDetail.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnQuesDetail.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnQuesDetail.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnQuesDetail.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnQuesDetail.SetFocusMark = True
        Me.btnQuesDetail.SetImageXGap = 0
        Me.btnQuesDetail.SetImageYGap = 0
        Me.btnQuesDetail.SetLeftRounding = True
        Me.btnQuesDetail.SetOnOff = True
        Me.btnQuesDetail.SetRightRounding = True
        Me.btnQuesDetail.SetSubTextMode = False
        Me.btnQuesDetail.SetXGap = 0
        Me.btnQuesDetail.SetYGap = 0
        Me.btnQuesDetail.Size = New System.Drawing.Size(88, 32)
        Me.btnQuesDetail.TabIndex = 25
        Me.btnQuesDetail.Text = "상담차트"
        Me.btnQuesDetail.UseVisualStyleBackColor = False
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label8.Image = CType(resources.GetObject("Label8.Image"), System.Drawing.Image)
        Me.Label8.Location = New System.Drawing.Point(240, 8)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(8, 32)
        Me.Label8.TabIndex = 2
        '
        'btnCounselQuesMemberPopup
        '
        Me.btnCounselQuesMemberPopup.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnCounselQuesMemberPopup.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.END
        Me.btnCounselQuesMemberPopup.fnHelpButton = False
        Me.btnCounselQuesMemberPopup.fnRightPadding = 0
        Me.btnCounselQuesMemberPopup.fnSoftButton = True
        Me.btnCounselQuesMemberPopup.Image = Global.RenriLia.My.Resources.Resources.application_double
        Me.btnCounselQuesMemberPopup.Location = New System.Drawing.Point(48, 8)
        Me.btnCounselQuesMemberPopup.Name = "btnCounselQuesMemberPopup"
        Me.btnCounselQuesMemberPopup.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.River1
        Me.btnCounselQuesMemberPopup.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnCounselQuesMemberPopup.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnCounselQuesMemberPopup.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnCounselQuesMemberPopup.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnCounselQuesMemberPopup.SetFocusMark = True
        Me.btnCounselQuesMemberPopup.SetImageXGap = 0
        Me.btnCounselQuesMemberPopup.SetImageYGap = 0
        Me.btnCounselQuesMemberPopup.SetLeftRounding = True
        Me.btnCounselQuesMemberPopup.SetOnOff = True
        Me.btnCounselQuesMemberPopup.SetRightRounding = True
        Me.btnCounselQuesMemberPopup.SetSubTextMode = False
        Me.btnCounselQuesMemberPopup.SetXGap = 0
        Me.btnCounselQuesMemberPopup.SetYGap = 0
        Me.btnCounselQuesMemberPopup.Size = New System.Drawing.Size(88, 32)
        Me.btnCounselQuesMemberPopup.TabIndex = 1
        Me.btnCounselQuesMemberPopup.Text = "회원정보"
        Me.btnCounselQuesMemberPopup.UseVisualStyleBackColor = False
        '
        'btnQuesAttachFile
        '
        Me.btnQuesAttachFile.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnQuesAttachFile.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.NORMAL
        Me.btnQuesAttachFile.fnHelpButton = False
        Me.btnQuesAttachFile.fnRightPadding = 0
        Me.btnQuesAttachFile.fnSoftButton = True
        Me.btnQuesAttachFile.Location = New System.Drawing.Point(336, 8)
        Me.btnQuesAttachFile.Name = "btnQuesAttachFile"
        Me.btnQuesAttachFile.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.River1
        Me.btnQuesAttachFile.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnQuesAttachFile.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnQuesAttachFile.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnQuesAttachFile.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnQuesAttachFile.SetFocusMark = True
        Me.btnQuesAttachFile.SetImageXGap = 0
        Me.btnQuesAttachFile.SetImageYGap = 0
        Me.btnQuesAttachFile.SetLeftRounding = True
        Me.btnQuesAttachFile.SetOnOff = True
        Me.btnQuesAttachFile.SetRightRounding = True
        Me.btnQuesAttachFile.SetSubTextMode = False
        Me.btnQuesAttachFile.SetXGap = 0
        Me.btnQuesAttachFile.SetYGap = 0
        Me.btnQuesAttachFile.Size = New System.Drawing.Size(72, 32)
        Me.btnQuesAttachFile.TabIndex = 5
        Me.btnQuesAttachFile.Text = "첨부 파일"
        Me.btnQuesAttachFile.UseVisualStyleBackColor = False
        '
        'btnQuesSms
        '
        Me.btnQuesSms.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnQuesSms.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.START
        Me.btnQuesSms.fnHelpButton = False
        Me.btnQuesSms.fnRightPadding = 0
        Me.btnQuesSms.fnSoftButton = True
        Me.btnQuesSms.Location = New System.Drawing.Point(512, 8)
        Me.btnQuesSms.Name = "btnQuesSms"
        Me.btnQuesSms.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.River1
        Me.btnQuesSms.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnQuesSms.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnQuesSms.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnQuesSms.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnQuesSms.SetFocusMark = True
        Me.btnQuesSms.SetImageXGap = 0
        Me.btnQuesSms.SetImageYGap = 0
        Me.btnQuesSms.SetLeftRounding = True
        Me.btnQuesSms.SetOnOff = True
        Me.btnQuesSms.SetRightRounding = True
        Me.btnQuesSms.SetSubTextMode = False
        Me.btnQuesSms.SetXGap = 0
        Me.btnQuesSms.SetYGap = 0
        Me.btnQuesSms.Size = New System.Drawing.Size(72, 32)
        Me.btnQuesSms.TabIndex = 7
        Me.btnQuesSms.Text = "메시지"
        Me.btnQuesSms.UseVisualStyleBackColor = False
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label7.Image = CType(resources.GetObject("Label7.Image"), System.Drawing.Image)
        Me.Label7.Location = New System.Drawing.Point(496, 8)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(8, 32)
        Me.Label7.TabIndex = 6
        '
        'btnQuesExcel
        '
        Me.btnQuesExcel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnQuesExcel.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.START
        Me.btnQuesExcel.fnHelpButton = False
        Me.btnQuesExcel.fnRightPadding = 0
        Me.btnQuesExcel.fnSoftButton = True
        Me.btnQuesExcel.Location = New System.Drawing.Point(592, 8)
        Me.btnQuesExcel.Name = "btnQuesExcel"
        Me.btnQuesExcel.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.River1
        Me.btnQuesExcel.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnQuesExcel.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnQuesExcel.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnQuesExcel.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnQuesExcel.SetFocusMark = True
        Me.btnQuesExcel.SetImageXGap = 0
        Me.btnQuesExcel.SetImageYGap = 0
        Me.btnQuesExcel.SetLeftRounding = True
        Me.btnQuesExcel.SetOnOff = True
        Me.btnQuesExcel.SetRightRounding = True
        Me.btnQuesExcel.SetSubTextMode = False
        Me.btnQuesExcel.SetXGap = 0
        Me.btnQuesExcel.SetYGap = 0
        Me.btnQuesExcel.Size = New System.Drawing.Size(72, 32)
        Me.btnQuesExcel.TabIndex = 8
        Me.btnQuesExcel.Text = "엑셀"
        Me.btnQuesExcel.UseVisualStyleBackColor = False
        '
        'btnQuesRemove
        '
        Me.btnQuesRemove.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnQuesRemove.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.NORMAL
        Me.btnQuesRemove.fnHelpButton = False
        Me.btnQuesRemove.fnRightPadding = 0
        Me.btnQuesRemove.fnSoftButton = True
        Me.btnQuesRemove.Location = New System.Drawing.Point(416, 8)
        Me.btnQuesRemove.Name = "btnQuesRemove"
        Me.btnQuesRemove.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.River1
        Me.btnQuesRemove.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnQuesRemove.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnQuesRemove.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnQuesRemove.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnQuesRemove.SetFocusMark = True
        Me.btnQuesRemove.SetImageXGap = 0
        Me.btnQuesRemove.SetImageYGap = 0
        Me.btnQuesRemove.SetLeftRounding = True
        Me.btnQuesRemove.SetOnOff = True
        Me.btnQuesRemove.SetRightRounding = True
        Me.btnQuesRemove.SetSubTextMode = False
        Me.btnQuesRemove.SetXGap = 0
        Me.btnQuesRemove.SetYGap = 0
        Me.btnQuesRemove.Size = New System.Drawing.Size(72, 32)
        Me.btnQuesRemove.TabIndex = 4
        Me.btnQuesRemove.Text = "상담 삭제"
        Me.btnQuesRemove.UseVisualStyleBackColor = False
        '
        'btnQuesModify
        '
        Me.btnQuesModify.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnQuesModify.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.NORMAL
        Me.btnQuesModify.fnHelpButton = False
        Me.btnQuesModify.fnRightPadding = 0
        Me.btnQuesModify.fnSoftButton = True
        Me.btnQuesModify.Location = New System.Drawing.Point(256, 8)
        Me.btnQuesModify.Name = "btnQuesModify"
        Me.btnQuesModify.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.River1
        Me.btnQuesModify.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnQuesModify.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnQuesModify.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnQuesModify.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnQuesModify.SetFocusMark = True
        Me.btnQuesModify.SetImageXGap = 0
        Me.btnQuesModify.SetImageYGap = 0
        Me.btnQuesModify.SetLeftRounding = True
        Me.btnQuesModify.SetOnOff = True
        Me.btnQuesModify.SetRightRounding = True
        Me.btnQuesModify.SetSubTextMode = False
        Me.btnQuesModify.SetXGap = 0
        Me.btnQuesModify.SetYGap = 0
        Me.btnQuesModify.Size = New System.Drawing.Size(72, 32)
        Me.btnQuesModify.TabIndex = 3
        Me.btnQuesModify.Text = "상담 수정"
        Me.btnQuesModify.UseVisualStyleBackColor = False
        '
        'btnQuesRefresh
        '
        Me.btnQuesRefresh.BackColor = System.Drawing.Color.WhiteSmoke
    End Sub
End Class
