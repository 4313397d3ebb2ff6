Partial Class ucPaymentList
    Inherits RenriLia.uc00UserControl

    'NOTE: 다음 프로시저는 디자이너에 필요합니다.
    'Windows Form 디자이너를 사용하여 수정할 수 있습니다.  
    'File.vb 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucPaymentList))
        Me.Panel4.Controls.Add(Me.btnMemberTrans)
        Me.Panel4.Controls.Add(Me.Label29)
        Me.Panel4.Controls.Add(Me.btneReceiptCash)
        Me.Panel4.Controls.Add(Me.btnPaymentCall)
        Me.Panel4.Controls.Add(Me.btnPrintPaymentReceipt)
        Me.Panel4.Controls.Add(Me.btneReceiptPublish)
        Me.Panel4.Controls.Add(Me.btneReceiptView)
        Me.Panel4.Controls.Add(Me.btnPaymentRemoveAll)
        Me.Panel4.Controls.Add(Me.btnPrintPaymentRight)
        Me.Panel4.Controls.Add(Me.btnPrintPayment)
        Me.Panel4.Controls.Add(Me.Label17)
        Me.Panel4.Controls.Add(Me.btnMemberPopup)
        Me.Panel4.Controls.Add(Me.btnLogisAdd)
        Me.Panel4.Controls.Add(Me.btnPaymentSms)
        Me.Panel4.Controls.Add(Me.btnPaymentRefund)
        Me.Panel4.Controls.Add(Me.Label2)
        Me.Panel4.Controls.Add(Me.btnPaymentExcel)
        Me.Panel4.Controls.Add(Me.btnPaymentRemove)
        Me.Panel4.Controls.Add(Me.btnPaymentModify)
        Me.Panel4.Controls.Add(Me.btnPaymentRefresh)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel4.Location = New System.Drawing.Point(1, 1)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(1382, 48)
        Me.Panel4.TabIndex = 0
        '
        'btnMemberTrans
        '
        Me.btnMemberTrans.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Top
        Me.btnMemberTrans.fnHelpButton = False
        Me.btnMemberTrans.fnRightPadding = 0
        Me.btnMemberTrans.fnSoftButton = True
        Me.btnMemberTrans.Location = New System.Drawing.Point(800, 8)
        Me.btnMemberTrans.Name = "btnMemberTrans"
        Me.btnMemberTrans.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Custom
        Me.btnMemberTrans.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMemberTrans.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMemberTrans.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMemberTrans.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMemberTrans.SetFocusMark = True
        Me.btnMemberTrans.SetImageXGap = 0
        Me.btnMemberTrans.SetImageYGap = 0
        Me.btnMemberTrans.SetLeftRounding = True
        Me.btnMemberTrans.SetOnOff = True
        Me.btnMemberTrans.SetRightRounding = True
        Me.btnMemberTrans.SetSubTextMode = False
        Me.btnMemberTrans.SetXGap = 0
        Me.btnMemberTrans.SetYGap = 0
        Me.btnMemberTrans.Size = New System.Drawing.Size(72, 32)
        Me.btnMemberTrans.TabIndex = 24
        Me.btnMemberTrans.Text = "회원 변경"
        '
        'Label29
        '
        Me.Label29.Image = CType(resources.GetObject("Label29.Image"), System.Drawing.Image)
        Me.Label29.Location = New System.Drawing.Point(880, 8)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(8, 32)
        Me.Label29.TabIndex = 23
        '
        'btneReceiptCash
        '
        Me.btneReceiptCash.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Top
        Me.btneReceiptCash.fnHelpButton = False
        Me.btneReceiptCash.fnRightPadding = 0
        Me.btneReceiptCash.fnSoftButton = True
        Me.btneReceiptCash.Location = New System.Drawing.Point(416, 8)
        Me.btneReceiptCash.Name = "btneReceiptCash"
        Me.btneReceiptCash.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Custom
        Me.btneReceiptCash.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btneReceiptCash.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btneReceiptCash.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btneReceiptCash.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btneReceiptCash.SetFocusMark = True
        Me.btneReceiptCash.SetImageXGap = 0
        Me.btneReceiptCash.SetImageYGap = 0
        Me.btneReceiptCash.SetLeftRounding = True
        Me.btneReceiptCash.SetOnOff = True
        Me.btneReceiptCash.SetRightRounding = True
        Me.btneReceiptCash.SetSubTextMode = False
        Me.btneReceiptCash.SetXGap = 0
        Me.btneReceiptCash.SetYGap = 0
        Me.btneReceiptCash.Size = New System.Drawing.Size(104, 32)
        Me.btneReceiptCash.TabIndex = 22
        Me.btneReceiptCash.Text = "현금영수증 발행"
        '
        'btnPaymentCall
        '
        Me.btnPaymentCall.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnPaymentCall.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.BottomAndTop
        Me.btnPaymentCall.fnHelpButton = False
        Me.btnPaymentCall.fnRightPadding = 0
        Me.btnPaymentCall.fnSoftButton = True
        Me.btnPaymentCall.Location = New System.Drawing.Point(1104, 8)
        Me.btnPaymentCall.Name = "btnPaymentCall"
        Me.btnPaymentCall.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Custom
        Me.btnPaymentCall.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnPaymentCall.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnPaymentCall.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnPaymentCall.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnPaymentCall.SetFocusMark = True
        Me.btnPaymentCall.SetImageXGap = 0
        Me.btnPaymentCall.SetImageYGap = 0
        Me.btnPaymentCall.SetLeftRounding = True
        Me.btnPaymentCall.SetOnOff = True
        Me.btnPaymentCall.SetRightRounding = True
        Me.btnPaymentCall.SetSubTextMode = False
        Me.btnPaymentCall.SetXGap = 0
        Me.btnPaymentCall.SetYGap = 0
        Me.btnPaymentCall.Size = New System.Drawing.Size(72, 32)
        Me.btnPaymentCall.TabIndex = 21
        Me.btnPaymentCall.Text = "전화걸기"
        Me.btnPaymentCall.UseVisualStyleBackColor = False
        '
        'btnPrintPaymentReceipt
        '
        Me.btnPrintPaymentReceipt.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.BottomAndTop
        Me.btnPrintPaymentReceipt.fnHelpButton = False
        Me.btnPrintPaymentReceipt.fnRightPadding = 0
        Me.btnPrintPaymentReceipt.fnSoftButton = True
        Me.btnPrintPaymentReceipt.Location = New System.Drawing.Point(896, 8)
        Me.btnPrintPaymentReceipt.Name = "btnPrintPaymentReceipt"
        Me.btnPrintPaymentReceipt.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Custom
        Me.btnPrintPaymentReceipt.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnPrintPaymentReceipt.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnPrintPaymentReceipt.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnPrintPaymentReceipt.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnPrintPaymentReceipt.SetFocusMark = True
        Me.btnPrintPaymentReceipt.SetImageXGap = 0
        Me.btnPrintPaymentReceipt.SetImageYGap = 0
        Me.btnPrintPaymentReceipt.SetLeftRounding = True
        Me.btnPrintPaymentReceipt.SetOnOff = True
        Me.btnPrintPaymentReceipt.SetRightRounding = True
        Me.btnPrintPaymentReceipt.SetSubTextMode = False
        Me.btnPrintPaymentReceipt.SetXGap = 0
        Me.btnPrintPaymentReceipt.SetYGap = 0
        Me.btnPrintPaymentReceipt.Size = New System.Drawing.Size(88, 32)
        Me.btnPrintPaymentReceipt.TabIndex = 17
        Me.btnPrintPaymentReceipt.Text = "영수증 출력"
        '
        'btneReceiptPublish
        '
        Me.btneReceiptPublish.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Top
        Me.btneReceiptPublish.fnHelpButton = False
        Me.btneReceiptPublish.fnRightPadding = 0
        Me.btneReceiptPublish.fnSoftButton = True
        Me.btneReceiptPublish.Location = New System.Drawing.Point(528, 8)
        Me.btneReceiptPublish.Name = "btneReceiptPublish"
        Me.btneReceiptPublish.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Custom
        Me.btneReceiptPublish.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btneReceiptPublish.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btneReceiptPublish.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btneReceiptPublish.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btneReceiptPublish.SetFocusMark = True
        Me.btneReceiptPublish.SetImageXGap = 0
        Me.btneReceiptPublish.SetImageYGap = 0
        Me.btneReceiptPublish.SetLeftRounding = True
        Me.btneReceiptPublish.SetOnOff = True
        Me.btneReceiptPublish.SetRightRounding = True
        Me.btneReceiptPublish.SetSubTextMode = False
        Me.btneReceiptPublish.SetXGap = 0
        Me.btneReceiptPublish.SetYGap = 0
        Me.btneReceiptPublish.Size = New System.Drawing.Size(104, 32)
        Me.btneReceiptPublish.TabIndex = 16
        Me.btneReceiptPublish.Text = "전자영수증 발행"
        '
        'btneReceiptView
        '
        Me.btneReceiptView.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.BottomAndTop
        Me.btneReceiptView.fnHelpButton = False
        Me.btneReceiptView.fnRightPadding = 0
        Me.btneReceiptView.fnSoftButton = True
        Me.btneReceiptView.Location = New System.Drawing.Point(992, 8)
        Me.btneReceiptView.Name = "btneReceiptView"
        Me.btneReceiptView.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Custom
        Me.btneReceiptView.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btneReceiptView.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btneReceiptView.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btneReceiptView.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btneReceiptView.SetFocusMark = True
        Me.btneReceiptView.SetImageXGap = 0
        Me.btneReceiptView.SetImageYGap = 0
        Me.btneReceiptView.SetLeftRounding = True
        Me.btneReceiptView.SetOnOff = True
        Me.btneReceiptView.SetRightRounding = True
        Me.btneReceiptView.SetSubTextMode = False
        Me.btneReceiptView.SetXGap = 0
        Me.btneReceiptView.SetYGap = 0
        Me.btneReceiptView.Size = New System.Drawing.Size(104, 32)
        Me.btneReceiptView.TabIndex = 15
        Me.btneReceiptView.Text = "전자영수증 보기"
        '
        'btnPaymentRemoveAll
        '
        Me.btnPaymentRemoveAll.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Left
        Me.btnPaymentRemoveAll.fnHelpButton = False
        Me.btnPaymentRemoveAll.fnRightPadding = 0
        Me.btnPaymentRemoveAll.fnSoftButton = True
        Me.btnPaymentRemoveAll.Location = New System.Drawing.Point(320, 8)
        Me.btnPaymentRemoveAll.Name = "btnPaymentRemoveAll"
        Me.btnPaymentRemoveAll.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Custom
        Me.btnPaymentRemoveAll.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnPaymentRemoveAll.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnPaymentRemoveAll.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnPaymentRemoveAll.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnPaymentRemoveAll.SetFocusMark = True
        Me.btnPaymentRemoveAll.SetImageXGap = 0
        Me.btnPaymentRemoveAll.SetImageYGap = 0
        Me.btnPaymentRemoveAll.SetLeftRounding = True
        Me.btnPaymentRemoveAll.SetOnOff = True
        Me.btnPaymentRemoveAll.SetRightRounding = True
        Me.btnPaymentRemoveAll.SetSubTextMode = False
        Me.btnPaymentRemoveAll.SetXGap = 0
        Me.btnPaymentRemoveAll.SetYGap = 0
        Me.btnPaymentRemoveAll.Size = New System.Drawing.Size(72, 32)
        Me.btnPaymentRemoveAll.TabIndex = 14
        Me.btnPaymentRemoveAll.Text = "일괄 삭제"
        '
        'btnPrintPaymentRight
        '
        Me.btnPrintPaymentRight.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.BottomAndTop
        Me.btnPrintPaymentRight.fnHelpButton = False
        Me.btnPrintPaymentRight.fnRightPadding = 0
        Me.btnPrintPaymentRight.fnSoftButton = True
        Me.btnPrintPaymentRight.Location = New System.Drawing.Point(1424, 8)
        Me.btnPrintPaymentRight.Name = "btnPrintPaymentRight"
        Me.btnPrintPaymentRight.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Custom
        Me.btnPrintPaymentRight.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnPrintPaymentRight.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnPrintPaymentRight.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnPrintPaymentRight.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnPrintPaymentRight.SetFocusMark = True
        Me.btnPrintPaymentRight.SetImageXGap = 0
        Me.btnPrintPaymentRight.SetImageYGap = 0
        Me.btnPrintPaymentRight.SetLeftRounding = True
        Me.btnPrintPaymentRight.SetOnOff = True
        Me.btnPrintPaymentRight.SetRightRounding = True
        Me.btnPrintPaymentRight.SetSubTextMode = False
        Me.btnPrintPaymentRight.SetXGap = 0
        Me.btnPrintPaymentRight.SetYGap = 0
        Me.btnPrintPaymentRight.Size = New System.Drawing.Size(72, 32)
        Me.btnPrintPaymentRight.TabIndex = 13
        Me.btnPrintPaymentRight.Text = "출력→"
        '
        'btnPrintPayment
        '
        Me.btnPrintPayment.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.BottomAndTop
        Me.btnPrintPayment.fnHelpButton = False
        Me.btnPrintPayment.fnRightPadding = 0
        Me.btnPrintPayment.fnSoftButton = True
        Me.btnPrintPayment.Location = New System.Drawing.Point(1344, 8)
        Me.btnPrintPayment.Name = "btnPrintPayment"
        Me.btnPrintPayment.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Custom
        Me.btnPrintPayment.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnPrintPayment.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnPrintPayment.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnPrintPayment.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnPrintPayment.SetFocusMark = True
        Me.btnPrintPayment.SetImageXGap = 0
        Me.btnPrintPayment.SetImageYGap = 0
        Me.btnPrintPayment.SetLeftRounding = True
        Me.btnPrintPayment.SetOnOff = True
        Me.btnPrintPayment.SetRightRounding = True
        Me.btnPrintPayment.SetSubTextMode = False
        Me.btnPrintPayment.SetXGap = 0
        Me.btnPrintPayment.SetYGap = 0
        Me.btnPrintPayment.Size = New System.Drawing.Size(72, 32)
        Me.btnPrintPayment.TabIndex = 11
        Me.btnPrintPayment.Text = "출력"
        '
        'Label17
        '
        Me.Label17.Image = CType(resources.GetObject("Label17.Image"), System.Drawing.Image)
        Me.Label17.Location = New System.Drawing.Point(144, 8)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(8, 32)
        Me.Label17.TabIndex = 2
        '
        'btnMemberPopup
        '
        Me.btnMemberPopup.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Standalone
        Me.btnMemberPopup.fnHelpButton = False
        Me.btnMemberPopup.fnRightPadding = 0
        Me.btnMemberPopup.fnSoftButton = True
        Me.btnMemberPopup.Image = My.Resources.Resources.application_double
        Me.btnMemberPopup.Location = New System.Drawing.Point(48, 8)
        Me.btnMemberPopup.Name = "btnMemberPopup"
        Me.btnMemberPopup.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Custom
        Me.btnMemberPopup.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMemberPopup.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMemberPopup.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMemberPopup.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMemberPopup.SetFocusMark = True
        Me.btnMemberPopup.SetImageXGap = 0
        Me.btnMemberPopup.SetImageYGap = 0
        Me.btnMemberPopup.SetLeftRounding = True
        Me.btnMemberPopup.SetOnOff = True
        Me.btnMemberPopup.SetRightRounding = True
        Me.btnMemberPopup.SetSubTextMode = False
        Me.btnMemberPopup.SetXGap = 0
        Me.btnMemberPopup.SetYGap = 0
        Me.btnMemberPopup.Size = New System.Drawing.Size(88, 32)
        Me.btnMemberPopup.TabIndex = 1
        Me.btnMemberPopup.Text = "회원정보"
        '
        'btnLogisAdd
        '
        Me.btnLogisAdd.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Top
        Me.btnLogisAdd.fnHelpButton = False
        Me.btnLogisAdd.fnRightPadding = 0
        Me.btnLogisAdd.fnSoftButton = True
        Me.btnLogisAdd.Location = New System.Drawing.Point(720, 8)
        Me.btnLogisAdd.Name = "btnLogisAdd"
        Me.btnLogisAdd.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Custom
        Me.btnLogisAdd.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnLogisAdd.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnLogisAdd.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnLogisAdd.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnLogisAdd.SetFocusMark = True
        Me.btnLogisAdd.SetImageXGap = 0
        Me.btnLogisAdd.SetImageYGap = 0
        Me.btnLogisAdd.SetLeftRounding = True
        Me.btnLogisAdd.SetOnOff = True
        Me.btnLogisAdd.SetRightRounding = True
        Me.btnLogisAdd.SetSubTextMode = False
        Me.btnLogisAdd.SetXGap = 0
        Me.btnLogisAdd.SetYGap = 0
        Me.btnLogisAdd.Size = New System.Drawing.Size(72, 32)
        Me.btnLogisAdd.TabIndex = 7
        Me.btnLogisAdd.Text = "발송"
        '
        'btnPaymentSms
        '
        Me.btnPaymentSms.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.BottomAndTop
        Me.btnPaymentSms.fnHelpButton = False
        Me.btnPaymentSms.fnRightPadding = 0
        Me.btnPaymentSms.fnSoftButton = True
        Me.btnPaymentSms.Location = New System.Drawing.Point(1184, 8)
        Me.btnPaymentSms.Name = "btnPaymentSms"
        Me.btnPaymentSms.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Custom
        Me.btnPaymentSms.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnPaymentSms.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnPaymentSms.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnPaymentSms.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnPaymentSms.SetFocusMark = True
        Me.btnPaymentSms.SetImageXGap = 0
        Me.btnPaymentSms.SetImageYGap = 0
        Me.btnPaymentSms.SetLeftRounding = True
        Me.btnPaymentSms.SetOnOff = True
        Me.btnPaymentSms.SetRightRounding = True
        Me.btnPaymentSms.SetSubTextMode = False
        Me.btnPaymentSms.SetXGap = 0
        Me.btnPaymentSms.SetYGap = 0
        Me.btnPaymentSms.Size = New System.Drawing.Size(72, 32)
        Me.btnPaymentSms.TabIndex = 9
        Me.btnPaymentSms.Text = "메시지"
        '
        'btnPaymentRefund
        '
        Me.btnPaymentRefund.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Top
        Me.btnPaymentRefund.fnHelpButton = False
        Me.btnPaymentRefund.fnRightPadding = 0
        Me.btnPaymentRefund.fnSoftButton = True
        Me.btnPaymentRefund.Location = New System.Drawing.Point(640, 8)
        Me.btnPaymentRefund.Name = "btnPaymentRefund"
        Me.btnPaymentRefund.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Custom
        Me.btnPaymentRefund.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnPaymentRefund.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnPaymentRefund.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnPaymentRefund.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnPaymentRefund.SetFocusMark = True
        Me.btnPaymentRefund.SetImageXGap = 0
        Me.btnPaymentRefund.SetImageYGap = 0
        Me.btnPaymentRefund.SetLeftRounding = True
        Me.btnPaymentRefund.SetOnOff = True
        Me.btnPaymentRefund.SetRightRounding = True
        Me.btnPaymentRefund.SetSubTextMode = False
        Me.btnPaymentRefund.SetXGap = 0
        Me.btnPaymentRefund.SetYGap = 0
        Me.btnPaymentRefund.Size = New System.Drawing.Size(72, 32)
        Me.btnPaymentRefund.TabIndex = 6
        Me.btnPaymentRefund.Text = "환불"
        '
        'Label2
        '
        Me.Label2.Image = CType(resources.GetObject("Label2.Image"), System.Drawing.Image)
        Me.Label2.Location = New System.Drawing.Point(400, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(8, 32)
        Me.Label2.TabIndex = 5
        '
        'btnPaymentExcel
        '
        Me.btnPaymentExcel.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.BottomAndTop
        Me.btnPaymentExcel.fnHelpButton = False
        Me.btnPaymentExcel.fnRightPadding = 0
        Me.btnPaymentExcel.fnSoftButton = True
        Me.btnPaymentExcel.Location = New System.Drawing.Point(1264, 8)
        Me.btnPaymentExcel.Name = "btnPaymentExcel"
        Me.btnPaymentExcel.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Custom
        Me.btnPaymentExcel.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnPaymentExcel.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnPaymentExcel.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnPaymentExcel.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnPaymentExcel.SetFocusMark = True
        Me.btnPaymentExcel.SetImageXGap = 0
        Me.btnPaymentExcel.SetImageYGap = 0
        Me.btnPaymentExcel.SetLeftRounding = True
        Me.btnPaymentExcel.SetOnOff = True
        Me.btnPaymentExcel.SetRightRounding = True
        Me.btnPaymentExcel.SetSubTextMode = False
        Me.btnPaymentExcel.SetXGap = 0
        Me.btnPaymentExcel.SetYGap = 0
        Me.btnPaymentExcel.Size = New System.Drawing.Size(72, 32)
        Me.btnPaymentExcel.TabIndex = 10
        Me.btnPaymentExcel.Text = "엑셀"
        '
        'btnPaymentRemove
        '
        Me.btnPaymentRemove.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Left
        Me.btnPaymentRemove.fnHelpButton = False
        Me.btnPaymentRemove.fnRightPadding = 0
        Me.btnPaymentRemove.fnSoftButton = True
        Me.btnPaymentRemove.Location = New System.Drawing.Point(240, 8)
        Me.btnPaymentRemove.Name = "btnPaymentRemove"
        Me.btnPaymentRemove.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Custom
        Me.btnPaymentRemove.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnPaymentRemove.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnPaymentRemove.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnPaymentRemove.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnPaymentRemove.SetFocusMark = True
        Me.btnPaymentRemove.SetImageXGap = 0
        Me.btnPaymentRemove.SetImageYGap = 0
        Me.btnPaymentRemove.SetLeftRounding = True
        Me.btnPaymentRemove.SetOnOff = True
        Me.btnPaymentRemove.SetRightRounding = True
        Me.btnPaymentRemove.SetSubTextMode = False
        Me.btnPaymentRemove.SetXGap = 0
        Me.btnPaymentRemove.SetYGap = 0
        Me.btnPaymentRemove.Size = New System.Drawing.Size(72, 32)
        Me.btnPaymentRemove.TabIndex = 4
        Me.btnPaymentRemove.Text = "삭제"
        '
        'btnPaymentModify
        '
        Me.btnPaymentModify.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Left
        Me.btnPaymentModify.fnHelpButton = False
        Me.btnPaymentModify.fnRightPadding = 0
        Me.btnPaymentModify.fnSoftButton = True
        Me.btnPaymentModify.Location = New System.Drawing.Point(160, 8)
        Me.btnPaymentModify.Name = "btnPaymentModify"
        Me.btnPaymentModify.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Custom
        Me.btnPaymentModify.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnPaymentModify.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnPaymentModify.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnPaymentModify.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnPaymentModify.SetFocusMark = True
        Me.btnPaymentModify.SetImageXGap = 0
        Me.btnPaymentModify.SetImageYGap = 0
        Me.btnPaymentModify.SetLeftRounding = True
        Me.btnPaymentModify.SetOnOff = True
        Me.btnPaymentModify.SetRightRounding = True
        Me.btnPaymentModify.SetSubTextMode = False
        Me.btnPaymentModify.SetXGap = 0
        Me.btnPaymentModify.SetYGap = 0
        Me.btnPaymentModify.Size = New System.Drawing.Size(72, 32)
        Me.btnPaymentModify.TabIndex = 3
        Me.btnPaymentModify.Text = "판매 수정"
        '
        'btnPaymentRefresh
        '
        Me.btnPaymentRefresh.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Standalone
        Me.btnPaymentRefresh.fnHelpButton = False
        Me.btnPaymentRefresh.fnRightPadding = 0
        Me.btnPaymentRefresh.fnSoftButton = True
        Me.btnPaymentRefresh.Image = My.Resources.Resources.arrow_refresh
        Me.btnPaymentRefresh.Location = New System.Drawing.Point(8, 8)
        Me.btnPaymentRefresh.Name = "btnPaymentRefresh"
        Me.btnPaymentRefresh.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Custom
        Me.btnPaymentRefresh.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnPaymentRefresh.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnPaymentRefresh.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnPaymentRefresh.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnPaymentRefresh.SetFocusMark = True
        Me.btnPaymentRefresh.SetImageXGap = 0
        Me.btnPaymentRefresh.SetImageYGap = 0
        Me.btnPaymentRefresh.SetLeftRounding = True
        Me.btnPaymentRefresh.SetOnOff = True
        Me.btnPaymentRefresh.SetRightRounding = True
        Me.btnPaymentRefresh.SetSubTextMode = False
        Me.btnPaymentRefresh.SetXGap = 0
        Me.btnPaymentRefresh.SetYGap = 0
        Me.btnPaymentRefresh.Size = New System.Drawing.Size(32, 32)
        Me.btnPaymentRefresh.TabIndex = 0
        Me.btnPaymentRefresh.Text = " "
        '
        'tabBanking
        '
        Me.tabBanking.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.tabBanking.Controls.Add(Me.RiverPanel10)
        Me.tabBanking.Location = New System.Drawing.Point(4, 34)
        Me.tabBanking.Margin = New System.Windows.Forms.Padding(0)
        Me.tabBanking.Name = "tabBanking"
        Me.tabBanking.Padding = New System.Windows.Forms.Padding(5, 7, 7, 6)
        Me.tabBanking.Size = New System.Drawing.Size(1396, 565)
        Me.tabBanking.TabIndex = 10
        Me.tabBanking.Text = "통장 내역"
        '
        'RiverPanel10
        '
        Me.RiverPanel10.Controls.Add(Me.lvPaymentBanking)
        Me.RiverPanel10.Controls.Add(Me.Label25)
        Me.RiverPanel10.Controls.Add(Me.lvPaymentBankingStatus)
        Me.RiverPanel10.Controls.Add(Me.Panel19)
        Me.RiverPanel10.Controls.Add(Me.Panel20)
        Me.RiverPanel10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RiverPanel10.fnSetDiameter = 0
        Me.RiverPanel10.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.RiverPanel10.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.RiverPanel10.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.RiverPanel10.Location = New System.Drawing.Point(5, 7)
        Me.RiverPanel10.Name = "RiverPanel10"
        Me.RiverPanel10.Padding = New System.Windows.Forms.Padding(1)
        Me.RiverPanel10.Size = New System.Drawing.Size(1384, 552)
        Me.RiverPanel10.TabIndex = 2
        '
        'lvPaymentBanking
        '
        Me.lvPaymentBanking.AllowColumnReorder = True
        Me.lvPaymentBanking.AutoNoResult = True
        Me.lvPaymentBanking.AutoSort = True
        Me.lvPaymentBanking.AutoSortEndUpdate = True
        Me.lvPaymentBanking.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lvPaymentBanking.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader263, Me.ColumnHeader264, Me.ColumnHeader265, Me.ColumnHeader266, Me.ColumnHeader267, Me.ColumnHeader268, Me.ColumnHeader269, Me.ColumnHeader271, Me.ColumnHeader272, Me.ColumnHeader279})
        Me.lvPaymentBanking.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lvPaymentBanking.fnSetColumnSizeSaveTF = True
        Me.lvPaymentBanking.fnSetCopyTF = True
        Me.lvPaymentBanking.fnSetDelTF = True
        Me.lvPaymentBanking.fnUseFilterTF = False
        Me.lvPaymentBanking.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lvPaymentBanking.FullRowSelect = True
        Me.lvPaymentBanking.GridLines = True
        Me.lvPaymentBanking.HideSelection = False
        Me.lvPaymentBanking.Location = New System.Drawing.Point(1, 89)
        Me.lvPaymentBanking.Name = "lvPaymentBanking"
        Me.lvPaymentBanking.Size = New System.Drawing.Size(1061, 462)
        Me.lvPaymentBanking.TabIndex = 2
        Me.lvPaymentBanking.UseCompatibleStateImageBehavior = False
        Me.lvPaymentBanking.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader263
        '
        Me.ColumnHeader263.Text = "일자"
        Me.ColumnHeader263.Width = 120
        '
        'ColumnHeader264
        '
        Me.ColumnHeader264.Text = "은행"
        Me.ColumnHeader264.Width = 80
        '
        'ColumnHeader265
        '
        Me.ColumnHeader265.Text = "계정"
        Me.ColumnHeader265.Width = 100
        '
        'ColumnHeader266
        '
        Me.ColumnHeader266.Text = "적요"
        Me.ColumnHeader266.Width = 150
        '
        'ColumnHeader267
        '
        Me.ColumnHeader267.Text = "입금"
        Me.ColumnHeader267.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader267.Width = 80
        '
        'ColumnHeader268
        '
        Me.ColumnHeader268.Text = "출금"
        Me.ColumnHeader268.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader268.Width = 80
        '
        'ColumnHeader269
        '
        Me.ColumnHeader269.Text = "잔액"
        Me.ColumnHeader269.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader269.Width = 80
        '
        'ColumnHeader271
        '
        Me.ColumnHeader271.Text = "보낸분/받는분"
        Me.ColumnHeader271.Width = 100
        '
        'ColumnHeader272
        '
        Me.ColumnHeader272.Text = "송금 메모"
        Me.ColumnHeader272.Width = 150
        '
        'ColumnHeader279
        '
        Me.ColumnHeader279.Text = "기타 메모"
        Me.ColumnHeader279.Width = 150
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.Label25.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label25.Location = New System.Drawing.Point(1062, 89)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(1, 462)
        Me.Label25.TabIndex = 55
        '
        'lvPaymentBankingStatus
        '
        Me.lvPaymentBankingStatus.AllowColumnReorder = True
        Me.lvPaymentBankingStatus.AutoNoResult = False
        Me.lvPaymentBankingStatus.AutoSort = True
        Me.lvPaymentBankingStatus.AutoSortEndUpdate = True
        Me.lvPaymentBankingStatus.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lvPaymentBankingStatus.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader280, Me.ColumnHeader281, Me.ColumnHeader282})
        Me.lvPaymentBankingStatus.Dock = System.Windows.Forms.DockStyle.Right
        Me.lvPaymentBankingStatus.fnSetColumnSizeSaveTF = True
        Me.lvPaymentBankingStatus.fnSetCopyTF = True
        Me.lvPaymentBankingStatus.fnSetDelTF = True
        Me.lvPaymentBankingStatus.fnUseFilterTF = False
        Me.lvPaymentBankingStatus.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lvPaymentBankingStatus.FullRowSelect = True
        Me.lvPaymentBankingStatus.GridLines = True
        Me.lvPaymentBankingStatus.HideSelection = False
        Me.lvPaymentBankingStatus.Location = New System.Drawing.Point(1063, 89)
        Me.lvPaymentBankingStatus.MultiSelect = False
        Me.lvPaymentBankingStatus.Name = "lvPaymentBankingStatus"
        Me.lvPaymentBankingStatus.Size = New System.Drawing.Size(320, 462)
        Me.lvPaymentBankingStatus.TabIndex = 3
        Me.lvPaymentBankingStatus.UseCompatibleStateImageBehavior = False
        Me.lvPaymentBankingStatus.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader280
        '
        Me.ColumnHeader280.Text = "구분"
        Me.ColumnHeader280.Width = 150
        '
        'ColumnHeader281
        '
        Me.ColumnHeader281.Text = "수량"
        Me.ColumnHeader281.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ColumnHeader282
        '
        Me.ColumnHeader282.Text = "금액"
        Me.ColumnHeader282.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader282.Width = 80
        '
        'Panel19
        '
        Me.Panel19.BackgroundImage = My.Resources.Resources.tab_search
        Me.Panel19.Controls.Add(Me.cboBankingBank)
        Me.Panel19.Controls.Add(Me.btnBankingKeyword)
        Me.Panel19.Controls.Add(Me.txtBankingKeyword)
        Me.Panel19.Controls.Add(Me.cboBankingAccountDiv)
        Me.Panel19.Controls.Add(Me.cboBankingAccountDivName)
        Me.Panel19.Controls.Add(Me.dtpBankingDate)
        Me.Panel19.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel19.Location = New System.Drawing.Point(1, 49)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(1382, 40)
        Me.Panel19.TabIndex = 1
        '
        'cboBankingBank
        '
        Me.cboBankingBank.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboBankingBank.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboBankingBank.fnSetDefaultTextColor = True
        Me.cboBankingBank.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboBankingBank.ItemHeight = 19
        Me.cboBankingBank.Location = New System.Drawing.Point(312, 8)
        Me.cboBankingBank.Name = "cboBankingBank"
        Me.cboBankingBank.Size = New System.Drawing.Size(120, 25)
        Me.cboBankingBank.TabIndex = 1
        '
        'btnBankingKeyword
        '
        Me.btnBankingKeyword.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnBankingKeyword.ForeColor = System.Drawing.Color.Black
        Me.btnBankingKeyword.Image = My.Resources.Resources.magnifier
        Me.btnBankingKeyword.Location = New System.Drawing.Point(824, 8)
        Me.btnBankingKeyword.Name = "btnBankingKeyword"
        Me.btnBankingKeyword.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Img_And_Txt
        Me.btnBankingKeyword.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnBankingKeyword.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnBankingKeyword.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnBankingKeyword.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnBankingKeyword.SetFocusMark = True
        Me.btnBankingKeyword.SetImageXGap = 0
        Me.btnBankingKeyword.SetImageYGap = 0
        Me.btnBankingKeyword.SetLeftRounding = True
        Me.btnBankingKeyword.SetOnOff = True
        Me.btnBankingKeyword.SetRightRounding = True
        Me.btnBankingKeyword.SetSubTextMode = False
        Me.btnBankingKeyword.SetXGap = 0
        Me.btnBankingKeyword.SetYGap = 0
        Me.btnBankingKeyword.Size = New System.Drawing.Size(64, 25)
        Me.btnBankingKeyword.TabIndex = 5
        Me.btnBankingKeyword.Text = "찾기"
        Me.btnBankingKeyword.UseVisualStyleBackColor = False
        '
        'txtBankingKeyword
        '
        Me.txtBankingKeyword.BackColor = System.Drawing.Color.White
        Me.txtBankingKeyword.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtBankingKeyword.ForeColor = System.Drawing.Color.Black
        Me.txtBankingKeyword.Location = New System.Drawing.Point(696, 8)
        Me.txtBankingKeyword.MaxLength = 40
        Me.txtBankingKeyword.Name = "txtBankingKeyword"
        Me.txtBankingKeyword.SetBackColor = System.Drawing.Color.White
        Me.txtBankingKeyword.SetBackColorChange = True
        Me.txtBankingKeyword.SetEnterToTabTF = False
        Me.txtBankingKeyword.SetForeColor = System.Drawing.Color.Black
        Me.txtBankingKeyword.SetInputAutoComma = False
        Me.txtBankingKeyword.SetInputDecimalPoint = False
        Me.txtBankingKeyword.SetInputMinus = False
        Me.txtBankingKeyword.SetInputNumber = False
        Me.txtBankingKeyword.SetInputPlus = False
        Me.txtBankingKeyword.Size = New System.Drawing.Size(120, 25)
        Me.txtBankingKeyword.TabIndex = 4
        Me.txtBankingKeyword.TextDefault = "검색어"
        '
        'cboBankingAccountDiv
        '
        Me.cboBankingAccountDiv.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboBankingAccountDiv.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboBankingAccountDiv.fnSetDefaultTextColor = True
        Me.cboBankingAccountDiv.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboBankingAccountDiv.ItemHeight = 19
        Me.cboBankingAccountDiv.Location = New System.Drawing.Point(440, 8)
        Me.cboBankingAccountDiv.Name = "cboBankingAccountDiv"
        Me.cboBankingAccountDiv.Size = New System.Drawing.Size(120, 25)
        Me.cboBankingAccountDiv.TabIndex = 2
        '
        'cboBankingAccountDivName
        '
        Me.cboBankingAccountDivName.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboBankingAccountDivName.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboBankingAccountDivName.fnSetDefaultTextColor = True
        Me.cboBankingAccountDivName.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboBankingAccountDivName.ItemHeight = 19
        Me.cboBankingAccountDivName.Location = New System.Drawing.Point(568, 8)
        Me.cboBankingAccountDivName.Name = "cboBankingAccountDivName"
        Me.cboBankingAccountDivName.Size = New System.Drawing.Size(120, 25)
        Me.cboBankingAccountDivName.TabIndex = 3
        '
        'dtpBankingDate
        '
        Me.dtpBankingDate.BackColor = System.Drawing.Color.White
        Me.dtpBankingDate.fnSetFastDateView = False
        Me.dtpBankingDate.fnSetViewMode = RiverControl.rcDateTermSearch.ViewMode.DateOnly
        Me.dtpBankingDate.Location = New System.Drawing.Point(8, 8)
        Me.dtpBankingDate.Name = "dtpBankingDate"
        Me.dtpBankingDate.Size = New System.Drawing.Size(304, 25)
        Me.dtpBankingDate.TabIndex = 7
        '
        'Panel20
        '
        Me.Panel20.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel20.BackgroundImage = My.Resources.Resources.back_buttons
        Me.Panel20.Controls.Add(Me.btnBankingBaroErpAdd)
        Me.Panel20.Controls.Add(Me.RiverButtonTop5)
        Me.Panel20.Controls.Add(Me.btnBankingExcelAdd)
        Me.Panel20.Controls.Add(Me.btnBankingAccountDivModify)
        Me.Panel20.Controls.Add(Me.btnBankingPrintRight)
        Me.Panel20.Controls.Add(Me.btnBankingPrint)
        Me.Panel20.Controls.Add(Me.Label26)
        Me.Panel20.Controls.Add(Me.Label27)
        Me.Panel20.Controls.Add(Me.btnBankingRemove)
        Me.Panel20.Controls.Add(Me.btnBankingModify)
        Me.Panel20.Controls.Add(Me.Label28)
        Me.Panel20.Controls.Add(Me.btnBankingExcel)
        Me.Panel20.Controls.Add(Me.btnBankingAdd)
        Me.Panel20.Controls.Add(Me.btnBankingRefresh)
        Me.Panel20.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel20.Location = New System.Drawing.Point(1, 1)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(1382, 48)
        Me.Panel20.TabIndex = 0
        '
        'btnBankingBaroErpAdd
        '
        Me.btnBankingBaroErpAdd.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnBankingBaroErpAdd.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Top
        Me.btnBankingBaroErpAdd.fnHelpButton = False
        Me.btnBankingBaroErpAdd.fnRightPadding = 0
        Me.btnBankingBaroErpAdd.fnSoftButton = True
        Me.btnBankingBaroErpAdd.Location = New System.Drawing.Point(416, 8)
        Me.btnBankingBaroErpAdd.Name = "btnBankingBaroErpAdd"
        Me.btnBankingBaroErpAdd.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Custom
        Me.btnBankingBaroErpAdd.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnBankingBaroErpAdd.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnBankingBaroErpAdd.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnBankingBaroErpAdd.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnBankingBaroErpAdd.SetFocusMark = True
        Me.btnBankingBaroErpAdd.SetImageXGap = 0
        Me.btnBankingBaroErpAdd.SetImageYGap = 0
        Me.btnBankingBaroErpAdd.SetLeftRounding = True
        Me.btnBankingBaroErpAdd.SetOnOff = True
        Me.btnBankingBaroErpAdd.SetRightRounding = True
        Me.btnBankingBaroErpAdd.SetSubTextMode = False
        Me.btnBankingBaroErpAdd.SetXGap = 0
        Me.btnBankingBaroErpAdd.SetYGap = 0
        Me.btnBankingBaroErpAdd.Size = New System.Drawing.Size(120, 32)
        Me.btnBankingBaroErpAdd.TabIndex = 19
        Me.btnBankingBaroErpAdd.Text = "바로ERP 가져오기"
        Me.btnBankingBaroErpAdd.UseVisualStyleBackColor = False
        '
        'RiverButtonTop5
        '
        Me.RiverButtonTop5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RiverButtonTop5.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Top
        Me.RiverButtonTop5.fnHelpButton = False
        Me.RiverButtonTop5.fnRightPadding = 0
        Me.RiverButtonTop5.fnSoftButton = True
        Me.RiverButtonTop5.Location = New System.Drawing.Point(1032, 8)
        Me.RiverButtonTop5.Name = "RiverButtonTop5"
        Me.RiverButtonTop5.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Custom
        Me.RiverButtonTop5.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.RiverButtonTop5.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.RiverButtonTop5.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.RiverButtonTop5.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.RiverButtonTop5.SetFocusMark = True
        Me.RiverButtonTop5.SetImageXGap = 0
        Me.RiverButtonTop5.SetImageYGap = 0
        Me.RiverButtonTop5.SetLeftRounding = True
        Me.RiverButtonTop5.SetOnOff = True
        Me.RiverButtonTop5.SetRightRounding = True
        Me.RiverButtonTop5.SetSubTextMode = False
        Me.RiverButtonTop5.SetXGap = 0
        Me.RiverButtonTop5.SetYGap = 0
        Me.RiverButtonTop5.Size = New System.Drawing.Size(88, 32)
        Me.RiverButtonTop5.TabIndex = 18
        Me.RiverButtonTop5.Text = "입출금 문자"
        Me.RiverButtonTop5.UseVisualStyleBackColor = False
        Me.RiverButtonTop5.Visible = False
        '
        'btnBankingExcelAdd
        '
        Me.btnBankingExcelAdd.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnBankingExcelAdd.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Top
        Me.btnBankingExcelAdd.fnHelpButton = False
        Me.btnBankingExcelAdd.fnRightPadding = 0
        Me.btnBankingExcelAdd.fnSoftButton = True
        Me.btnBankingExcelAdd.Location = New System.Drawing.Point(544, 8)
        Me.btnBankingExcelAdd.Name = "btnBankingExcelAdd"
        Me.btnBankingExcelAdd.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Custom
        Me.btnBankingExcelAdd.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnBankingExcelAdd.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnBankingExcelAdd.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnBankingExcelAdd.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnBankingExcelAdd.SetFocusMark = True
        Me.btnBankingExcelAdd.SetImageXGap = 0
    End Sub

End Class
