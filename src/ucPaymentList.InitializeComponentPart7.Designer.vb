Partial Class ucPaymentList
    Inherits uc00UserControl

    'NOTE: 다음 프로시저는 Windows Form 디자이너에 필요합니다.
    '수정하려면 Windows Form 디자이너를 사용하십시오.  
    '코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart7()
        Dim resources As ComponentModel.ComponentResourceManager = New ComponentModel.ComponentResourceManager(GetType(ucPaymentList))
        Me.lvPaymentCashCredit.fnSetColumnSizeSaveTF = True
        Me.lvPaymentCashCredit.fnSetCopyTF = True
        Me.lvPaymentCashCredit.fnSetDelTF = True
        Me.lvPaymentCashCredit.fnUseFilterTF = False
        Me.lvPaymentCashCredit.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lvPaymentCashCredit.FullRowSelect = True
        Me.lvPaymentCashCredit.GridLines = True
        Me.lvPaymentCashCredit.HideSelection = False
        Me.lvPaymentCashCredit.Location = New System.Drawing.Point(1, 89)
        Me.lvPaymentCashCredit.Name = "lvPaymentCashCredit"
        Me.lvPaymentCashCredit.Size = New System.Drawing.Size(1061, 462)
        Me.lvPaymentCashCredit.TabIndex = 2
        Me.lvPaymentCashCredit.UseCompatibleStateImageBehavior = False
        Me.lvPaymentCashCredit.View = System.Windows.Forms.View.Details
        '
        'chMemberNoCashCredit
        '
        Me.chMemberNoCashCredit.Text = "회원번호"
        Me.chMemberNoCashCredit.Width = 100
        '
        'chMemberNameCashCredit
        '
        Me.chMemberNameCashCredit.Text = "이름"
        Me.chMemberNameCashCredit.Width = 80
        '
        'chNickNameCashCredit
        '
        Me.chNickNameCashCredit.Text = "별명"
        Me.chNickNameCashCredit.Width = 80
        '
        'chMobile1CashCredit
        '
        Me.chMobile1CashCredit.Text = "휴대폰"
        Me.chMobile1CashCredit.Width = 100
        '
        'ColumnHeader67
        '
        Me.ColumnHeader67.Text = "유형"
        '
        'ColumnHeader68
        '
        Me.ColumnHeader68.Text = "판매내역"
        Me.ColumnHeader68.Width = 150
        '
        'ColumnHeader69
        '
        Me.ColumnHeader69.Text = "수량"
        Me.ColumnHeader69.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ColumnHeader70
        '
        Me.ColumnHeader70.Text = "할인"
        Me.ColumnHeader70.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader70.Width = 80
        '
        'ColumnHeader71
        '
        Me.ColumnHeader71.Text = "미납"
        Me.ColumnHeader71.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader71.Width = 80
        '
        'ColumnHeader72
        '
        Me.ColumnHeader72.Text = "금액"
        Me.ColumnHeader72.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader72.Width = 80
        '
        'ColumnHeader75
        '
        Me.ColumnHeader75.Text = "판매일자"
        Me.ColumnHeader75.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader75.Width = 100
        '
        'ColumnHeader77
        '
        Me.ColumnHeader77.Text = "메모"
        Me.ColumnHeader77.Width = 200
        '
        'chUserNameCashCredit
        '
        Me.chUserNameCashCredit.Text = "담당자"
        Me.chUserNameCashCredit.Width = 80
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.Label13.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label13.Location = New System.Drawing.Point(1062, 89)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(1, 462)
        Me.Label13.TabIndex = 55
        '
        'lvPaymentCashCreditStatus
        '
        Me.lvPaymentCashCreditStatus.AllowColumnReorder = True
        Me.lvPaymentCashCreditStatus.AutoNoResult = False
        Me.lvPaymentCashCreditStatus.AutoSort = True
        Me.lvPaymentCashCreditStatus.AutoSortEndUpdate = True
        Me.lvPaymentCashCreditStatus.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lvPaymentCashCreditStatus.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader61, Me.ColumnHeader62, Me.ColumnHeader63})
        Me.lvPaymentCashCreditStatus.Dock = System.Windows.Forms.DockStyle.Right
        Me.lvPaymentCashCreditStatus.fnSetColumnSizeSaveTF = True
        Me.lvPaymentCashCreditStatus.fnSetCopyTF = True
        Me.lvPaymentCashCreditStatus.fnSetDelTF = True
        Me.lvPaymentCashCreditStatus.fnUseFilterTF = False
        Me.lvPaymentCashCreditStatus.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lvPaymentCashCreditStatus.FullRowSelect = True
        Me.lvPaymentCashCreditStatus.GridLines = True
        Me.lvPaymentCashCreditStatus.HideSelection = False
        Me.lvPaymentCashCreditStatus.Location = New System.Drawing.Point(1063, 89)
        Me.lvPaymentCashCreditStatus.MultiSelect = False
        Me.lvPaymentCashCreditStatus.Name = "lvPaymentCashCreditStatus"
        Me.lvPaymentCashCreditStatus.Size = New System.Drawing.Size(320, 462)
        Me.lvPaymentCashCreditStatus.TabIndex = 3
        Me.lvPaymentCashCreditStatus.UseCompatibleStateImageBehavior = False
        Me.lvPaymentCashCreditStatus.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader61
        '
        Me.ColumnHeader61.Text = "구분"
        Me.ColumnHeader61.Width = 150
        '
        'ColumnHeader62
        '
        Me.ColumnHeader62.Text = "수량"
        Me.ColumnHeader62.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ColumnHeader63
        '
        Me.ColumnHeader63.Text = "금액"
        Me.ColumnHeader63.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader63.Width = 80
        '
        'Panel11
        '
        Me.Panel11.BackgroundImage = My.Resources.Resources.tab_search
        Me.Panel11.Controls.Add(Me.cboUserNameCashCredit)
        Me.Panel11.Controls.Add(Me.cboMemberGroupCashCredit)
        Me.Panel11.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel11.Location = New System.Drawing.Point(1, 49)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(1382, 40)
        Me.Panel11.TabIndex = 1
        '
        'cboUserNameCashCredit
        '
        Me.cboUserNameCashCredit.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboUserNameCashCredit.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboUserNameCashCredit.fnSetDefaultTextColor = True
        Me.cboUserNameCashCredit.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboUserNameCashCredit.ItemHeight = 19
        Me.cboUserNameCashCredit.Location = New System.Drawing.Point(8, 8)
        Me.cboUserNameCashCredit.Name = "cboUserNameCashCredit"
        Me.cboUserNameCashCredit.Size = New System.Drawing.Size(120, 25)
        Me.cboUserNameCashCredit.TabIndex = 0
        '
        'cboMemberGroupCashCredit
        '
        Me.cboMemberGroupCashCredit.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboMemberGroupCashCredit.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMemberGroupCashCredit.fnSetDefaultTextColor = True
        Me.cboMemberGroupCashCredit.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboMemberGroupCashCredit.ItemHeight = 19
        Me.cboMemberGroupCashCredit.Location = New System.Drawing.Point(136, 8)
        Me.cboMemberGroupCashCredit.Name = "cboMemberGroupCashCredit"
        Me.cboMemberGroupCashCredit.Size = New System.Drawing.Size(120, 25)
        Me.cboMemberGroupCashCredit.TabIndex = 1
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel12.BackgroundImage = My.Resources.Resources.back_buttons
        Me.Panel12.Controls.Add(Me.Label31)
        Me.Panel12.Controls.Add(Me.btnCashCreditModify)
        Me.Panel12.Controls.Add(Me.btnCashCreditCall)
        Me.Panel12.Controls.Add(Me.btnCashCreditPrintRight)
        Me.Panel12.Controls.Add(Me.Label19)
        Me.Panel12.Controls.Add(Me.btnCashCreditMemberPopup)
        Me.Panel12.Controls.Add(Me.btnCashCreditPrint)
        Me.Panel12.Controls.Add(Me.btnCashCreditSms)
        Me.Panel12.Controls.Add(Me.Label8)
        Me.Panel12.Controls.Add(Me.btnCashCreditExcel)
        Me.Panel12.Controls.Add(Me.btnCashCreditPaymentRemove)
        Me.Panel12.Controls.Add(Me.btnCashCreditPaymentModify)
        Me.Panel12.Controls.Add(Me.btnCashCreditRefresh)
        Me.Panel12.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel12.Location = New System.Drawing.Point(1, 1)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(1382, 48)
        Me.Panel12.TabIndex = 0
        '
        'Label31
        '
        Me.Label31.Image = CType(resources.GetObject("Label31.Image"), System.Drawing.Image)
        Me.Label31.Location = New System.Drawing.Point(320, 8)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(8, 32)
        Me.Label31.TabIndex = 23
        '
        'btnCashCreditModify
        '
        Me.btnCashCreditModify.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.ButtonNMLR
        Me.btnCashCreditModify.fnHelpButton = False
        Me.btnCashCreditModify.fnRightPadding = 0
        Me.btnCashCreditModify.fnSoftButton = True
        Me.btnCashCreditModify.Location = New System.Drawing.Point(336, 8)
        Me.btnCashCreditModify.Name = "btnCashCreditModify"
        Me.btnCashCreditModify.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.River_Both
        Me.btnCashCreditModify.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnCashCreditModify.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnCashCreditModify.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnCashCreditModify.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnCashCreditModify.SetFocusMark = True
        Me.btnCashCreditModify.SetImageXGap = 0
        Me.btnCashCreditModify.SetImageYGap = 0
        Me.btnCashCreditModify.SetLeftRounding = True
        Me.btnCashCreditModify.SetOnOff = True
        Me.btnCashCreditModify.SetRightRounding = True
        Me.btnCashCreditModify.SetSubTextMode = False
        Me.btnCashCreditModify.SetXGap = 0
        Me.btnCashCreditModify.SetYGap = 0
        Me.btnCashCreditModify.Size = New System.Drawing.Size(72, 32)
        Me.btnCashCreditModify.TabIndex = 22
        Me.btnCashCreditModify.Text = "일괄 납부"
        '
        'btnCashCreditCall
        '
        Me.btnCashCreditCall.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnCashCreditCall.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.ButtonINS
        Me.btnCashCreditCall.fnHelpButton = False
        Me.btnCashCreditCall.fnRightPadding = 0
        Me.btnCashCreditCall.fnSoftButton = True
        Me.btnCashCreditCall.Location = New System.Drawing.Point(432, 8)
        Me.btnCashCreditCall.Name = "btnCashCreditCall"
        Me.btnCashCreditCall.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.River_Both
        Me.btnCashCreditCall.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnCashCreditCall.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnCashCreditCall.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnCashCreditCall.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnCashCreditCall.SetFocusMark = True
        Me.btnCashCreditCall.SetImageXGap = 0
        Me.btnCashCreditCall.SetImageYGap = 0
        Me.btnCashCreditCall.SetLeftRounding = True
        Me.btnCashCreditCall.SetOnOff = True
        Me.btnCashCreditCall.SetRightRounding = True
        Me.btnCashCreditCall.SetSubTextMode = False
        Me.btnCashCreditCall.SetXGap = 0
        Me.btnCashCreditCall.SetYGap = 0
        Me.btnCashCreditCall.Size = New System.Drawing.Size(72, 32)
        Me.btnCashCreditCall.TabIndex = 21
        Me.btnCashCreditCall.Text = "전화걸기"
        Me.btnCashCreditCall.UseVisualStyleBackColor = False
        '
        'btnCashCreditPrintRight
        '
        Me.btnCashCreditPrintRight.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.ButtonINS
        Me.btnCashCreditPrintRight.fnHelpButton = False
        Me.btnCashCreditPrintRight.fnRightPadding = 0
        Me.btnCashCreditPrintRight.fnSoftButton = True
        Me.btnCashCreditPrintRight.Location = New System.Drawing.Point(752, 8)
        Me.btnCashCreditPrintRight.Name = "btnCashCreditPrintRight"
        Me.btnCashCreditPrintRight.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.River_Both
        Me.btnCashCreditPrintRight.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnCashCreditPrintRight.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnCashCreditPrintRight.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnCashCreditPrintRight.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnCashCreditPrintRight.SetFocusMark = True
        Me.btnCashCreditPrintRight.SetImageXGap = 0
        Me.btnCashCreditPrintRight.SetImageYGap = 0
        Me.btnCashCreditPrintRight.SetLeftRounding = True
        Me.btnCashCreditPrintRight.SetOnOff = True
        Me.btnCashCreditPrintRight.SetRightRounding = True
        Me.btnCashCreditPrintRight.SetSubTextMode = False
        Me.btnCashCreditPrintRight.SetXGap = 0
        Me.btnCashCreditPrintRight.SetYGap = 0
        Me.btnCashCreditPrintRight.Size = New System.Drawing.Size(72, 32)
        Me.btnCashCreditPrintRight.TabIndex = 15
        Me.btnCashCreditPrintRight.Text = "출력→"
        '
        'Label19
        '
        Me.Label19.Image = CType(resources.GetObject("Label19.Image"), System.Drawing.Image)
        Me.Label19.Location = New System.Drawing.Point(144, 8)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(8, 32)
        Me.Label19.TabIndex = 2
        '
        'btnCashCreditMemberPopup
        '
        Me.btnCashCreditMemberPopup.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.ButtonNMLL
        Me.btnCashCreditMemberPopup.fnHelpButton = False
        Me.btnCashCreditMemberPopup.fnRightPadding = 0
        Me.btnCashCreditMemberPopup.fnSoftButton = True
        Me.btnCashCreditMemberPopup.Image = My.Resources.Resources.application_double
        Me.btnCashCreditMemberPopup.Location = New System.Drawing.Point(48, 8)
        Me.btnCashCreditMemberPopup.Name = "btnCashCreditMemberPopup"
        Me.btnCashCreditMemberPopup.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.River_Both
        Me.btnCashCreditMemberPopup.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnCashCreditMemberPopup.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnCashCreditMemberPopup.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnCashCreditMemberPopup.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnCashCreditMemberPopup.SetFocusMark = True
        Me.btnCashCreditMemberPopup.SetImageXGap = 0
        Me.btnCashCreditMemberPopup.SetImageYGap = 0
        Me.btnCashCreditMemberPopup.SetLeftRounding = True
        Me.btnCashCreditMemberPopup.SetOnOff = True
        Me.btnCashCreditMemberPopup.SetRightRounding = True
        Me.btnCashCreditMemberPopup.SetSubTextMode = False
        Me.btnCashCreditMemberPopup.SetXGap = 0
        Me.btnCashCreditMemberPopup.SetYGap = 0
        Me.btnCashCreditMemberPopup.Size = New System.Drawing.Size(88, 32)
        Me.btnCashCreditMemberPopup.TabIndex = 1
        Me.btnCashCreditMemberPopup.Text = "회원정보"
        '
        'btnCashCreditPrint
        '
        Me.btnCashCreditPrint.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.ButtonINS
        Me.btnCashCreditPrint.fnHelpButton = False
        Me.btnCashCreditPrint.fnRightPadding = 0
        Me.btnCashCreditPrint.fnSoftButton = True
        Me.btnCashCreditPrint.Location = New System.Drawing.Point(672, 8)
        Me.btnCashCreditPrint.Name = "btnCashCreditPrint"
        Me.btnCashCreditPrint.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.River_Both
        Me.btnCashCreditPrint.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnCashCreditPrint.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnCashCreditPrint.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnCashCreditPrint.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnCashCreditPrint.SetFocusMark = True
        Me.btnCashCreditPrint.SetImageXGap = 0
        Me.btnCashCreditPrint.SetImageYGap = 0
        Me.btnCashCreditPrint.SetLeftRounding = True
        Me.btnCashCreditPrint.SetOnOff = True
        Me.btnCashCreditPrint.SetRightRounding = True
        Me.btnCashCreditPrint.SetSubTextMode = False
        Me.btnCashCreditPrint.SetXGap = 0
        Me.btnCashCreditPrint.SetYGap = 0
        Me.btnCashCreditPrint.Size = New System.Drawing.Size(72, 32)
        Me.btnCashCreditPrint.TabIndex = 8
        Me.btnCashCreditPrint.Text = "출력"
        '
        'btnCashCreditSms
        '
        Me.btnCashCreditSms.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.ButtonINS
        Me.btnCashCreditSms.fnHelpButton = False
        Me.btnCashCreditSms.fnRightPadding = 0
        Me.btnCashCreditSms.fnSoftButton = True
        Me.btnCashCreditSms.Location = New System.Drawing.Point(512, 8)
        Me.btnCashCreditSms.Name = "btnCashCreditSms"
        Me.btnCashCreditSms.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.River_Both
        Me.btnCashCreditSms.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnCashCreditSms.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnCashCreditSms.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnCashCreditSms.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnCashCreditSms.SetFocusMark = True
        Me.btnCashCreditSms.SetImageXGap = 0
        Me.btnCashCreditSms.SetImageYGap = 0
        Me.btnCashCreditSms.SetLeftRounding = True
        Me.btnCashCreditSms.SetOnOff = True
        Me.btnCashCreditSms.SetRightRounding = True
        Me.btnCashCreditSms.SetSubTextMode = False
        Me.btnCashCreditSms.SetXGap = 0
        Me.btnCashCreditSms.SetYGap = 0
        Me.btnCashCreditSms.Size = New System.Drawing.Size(72, 32)
        Me.btnCashCreditSms.TabIndex = 6
        Me.btnCashCreditSms.Text = "메시지"
        '
        'Label8
        '
        Me.Label8.Image = CType(resources.GetObject("Label8.Image"), System.Drawing.Image)
        Me.Label8.Location = New System.Drawing.Point(416, 8)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(8, 32)
        Me.Label8.TabIndex = 5
        '
        'btnCashCreditExcel
        '
        Me.btnCashCreditExcel.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.ButtonINS
        Me.btnCashCreditExcel.fnHelpButton = False
        Me.btnCashCreditExcel.fnRightPadding = 0
        Me.btnCashCreditExcel.fnSoftButton = True
        Me.btnCashCreditExcel.Location = New System.Drawing.Point(592, 8)
        Me.btnCashCreditExcel.Name = "btnCashCreditExcel"
        Me.btnCashCreditExcel.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.River_Both
        Me.btnCashCreditExcel.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnCashCreditExcel.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnCashCreditExcel.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnCashCreditExcel.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnCashCreditExcel.SetFocusMark = True
        Me.btnCashCreditExcel.SetImageXGap = 0
        Me.btnCashCreditExcel.SetImageYGap = 0
        Me.btnCashCreditExcel.SetLeftRounding = True
        Me.btnCashCreditExcel.SetOnOff = True
        Me.btnCashCreditExcel.SetRightRounding = True
        Me.btnCashCreditExcel.SetSubTextMode = False
        Me.btnCashCreditExcel.SetXGap = 0
        Me.btnCashCreditExcel.SetYGap = 0
        Me.btnCashCreditExcel.Size = New System.Drawing.Size(72, 32)
        Me.btnCashCreditExcel.TabIndex = 7
        Me.btnCashCreditExcel.Text = "엑셀"
        '
        'btnCashCreditPaymentRemove
        '
        Me.btnCashCreditPaymentRemove.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.ButtonNML
        Me.btnCashCreditPaymentRemove.fnHelpButton = False
        Me.btnCashCreditPaymentRemove.fnRightPadding = 0
        Me.btnCashCreditPaymentRemove.fnSoftButton = True
        Me.btnCashCreditPaymentRemove.Location = New System.Drawing.Point(240, 8)
        Me.btnCashCreditPaymentRemove.Name = "btnCashCreditPaymentRemove"
        Me.btnCashCreditPaymentRemove.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.River_Both
        Me.btnCashCreditPaymentRemove.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnCashCreditPaymentRemove.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnCashCreditPaymentRemove.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnCashCreditPaymentRemove.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnCashCreditPaymentRemove.SetFocusMark = True
        Me.btnCashCreditPaymentRemove.SetImageXGap = 0
        Me.btnCashCreditPaymentRemove.SetImageYGap = 0
        Me.btnCashCreditPaymentRemove.SetLeftRounding = True
        Me.btnCashCreditPaymentRemove.SetOnOff = True
        Me.btnCashCreditPaymentRemove.SetRightRounding = True
        Me.btnCashCreditPaymentRemove.SetSubTextMode = False
        Me.btnCashCreditPaymentRemove.SetXGap = 0
        Me.btnCashCreditPaymentRemove.SetYGap = 0
        Me.btnCashCreditPaymentRemove.Size = New System.Drawing.Size(72, 32)
        Me.btnCashCreditPaymentRemove.TabIndex = 4
        Me.btnCashCreditPaymentRemove.Text = "내역 삭제"
        '
        'btnCashCreditPaymentModify
        '
        Me.btnCashCreditPaymentModify.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.ButtonNML
        Me.btnCashCreditPaymentModify.fnHelpButton = False
        Me.btnCashCreditPaymentModify.fnRightPadding = 0
        Me.btnCashCreditPaymentModify.fnSoftButton = True
        Me.btnCashCreditPaymentModify.Location = New System.Drawing.Point(160, 8)
        Me.btnCashCreditPaymentModify.Name = "btnCashCreditPaymentModify"
        Me.btnCashCreditPaymentModify.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.River_Both
        Me.btnCashCreditPaymentModify.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnCashCreditPaymentModify.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnCashCreditPaymentModify.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnCashCreditPaymentModify.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnCashCreditPaymentModify.SetFocusMark = True
        Me.btnCashCreditPaymentModify.SetImageXGap = 0
        Me.btnCashCreditPaymentModify.SetImageYGap = 0
        Me.btnCashCreditPaymentModify.SetLeftRounding = True
        Me.btnCashCreditPaymentModify.SetOnOff = True
        Me.btnCashCreditPaymentModify.SetRightRounding = True
        Me.btnCashCreditPaymentModify.SetSubTextMode = False
        Me.btnCashCreditPaymentModify.SetXGap = 0
        Me.btnCashCreditPaymentModify.SetYGap = 0
        Me.btnCashCreditPaymentModify.Size = New System.Drawing.Size(72, 32)
        Me.btnCashCreditPaymentModify.TabIndex = 3
        Me.btnCashCreditPaymentModify.Text = "판매 수정"
        '
        'btnCashCreditRefresh
        '
        Me.btnCashCreditRefresh.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.ButtonNMLL
        Me.btnCashCreditRefresh.fnHelpButton = False
        Me.btnCashCreditRefresh.fnRightPadding = 0
        Me.btnCashCreditRefresh.fnSoftButton = True
        Me.btnCashCreditRefresh.Image = My.Resources.Resources.arrow_refresh
        Me.btnCashCreditRefresh.Location = New System.Drawing.Point(8, 8)
        Me.btnCashCreditRefresh.Name = "btnCashCreditRefresh"
        Me.btnCashCreditRefresh.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.River_Both
        Me.btnCashCreditRefresh.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnCashCreditRefresh.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnCashCreditRefresh.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnCashCreditRefresh.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnCashCreditRefresh.SetFocusMark = True
        Me.btnCashCreditRefresh.SetImageXGap = 0
        Me.btnCashCreditRefresh.SetImageYGap = 0
        Me.btnCashCreditRefresh.SetLeftRounding = True
        Me.btnCashCreditRefresh.SetOnOff = True
        Me.btnCashCreditRefresh.SetRightRounding = True
        Me.btnCashCreditRefresh.SetSubTextMode = False
        Me.btnCashCreditRefresh.SetXGap = 0
        Me.btnCashCreditRefresh.SetYGap = 0
        Me.btnCashCreditRefresh.Size = New System.Drawing.Size(32, 32)
        Me.btnCashCreditRefresh.TabIndex = 0
        Me.btnCashCreditRefresh.Text = " "
        '
        'tabLogis
        '
        Me.tabLogis.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.tabLogis.Controls.Add(Me.RiverPanel9)
        Me.tabLogis.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.tabLogis.Location = New System.Drawing.Point(4, 34)
        Me.tabLogis.Margin = New System.Windows.Forms.Padding(0)
        Me.tabLogis.Name = "tabLogis"
        Me.tabLogis.Padding = New System.Windows.Forms.Padding(5, 7, 7, 6)
        Me.tabLogis.Size = New System.Drawing.Size(1396, 565)
        Me.tabLogis.TabIndex = 7
        Me.tabLogis.Text = "배송 현황"
        '
        'RiverPanel9
        '
        Me.RiverPanel9.Controls.Add(Me.lvPaymentLogis)
        Me.RiverPanel9.Controls.Add(Me.stLogis)
        Me.RiverPanel9.Controls.Add(Me.Panel15)
        Me.RiverPanel9.Controls.Add(Me.Panel16)
        Me.RiverPanel9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RiverPanel9.fnSetDiameter = 0
        Me.RiverPanel9.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.RiverPanel9.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.RiverPanel9.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.RiverPanel9.Location = New System.Drawing.Point(5, 7)
        Me.RiverPanel9.Name = "RiverPanel9"
        Me.RiverPanel9.Padding = New System.Windows.Forms.Padding(1)
        Me.RiverPanel9.Size = New System.Drawing.Size(1384, 552)
        Me.RiverPanel9.TabIndex = 1
        '
        'lvPaymentLogis
        '
        Me.lvPaymentLogis.AllowColumnReorder = True
        Me.lvPaymentLogis.AutoNoResult = True
        Me.lvPaymentLogis.AutoSort = True
        Me.lvPaymentLogis.AutoSortEndUpdate = True
        Me.lvPaymentLogis.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lvPaymentLogis.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.chMemberNoLogis, Me.chMemberNameLogis, Me.chNickNameLogis, Me.chMobile1Logis, Me.ColumnHeader86, Me.ColumnHeader87, Me.ColumnHeader92, Me.ColumnHeader93, Me.ColumnHeader120, Me.ColumnHeader121, Me.ColumnHeader122, Me.ColumnHeader130, Me.ColumnHeader18, Me.ColumnHeader22, Me.ColumnHeader23})
        Me.lvPaymentLogis.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lvPaymentLogis.fnSetColumnSizeSaveTF = True
        Me.lvPaymentLogis.fnSetCopyTF = True
        Me.lvPaymentLogis.fnSetDelTF = True
        Me.lvPaymentLogis.fnUseFilterTF = False
        Me.lvPaymentLogis.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lvPaymentLogis.FullRowSelect = True
        Me.lvPaymentLogis.GridLines = True
        Me.lvPaymentLogis.HideSelection = False
        Me.lvPaymentLogis.Location = New System.Drawing.Point(1, 89)
        Me.lvPaymentLogis.MultiSelect = False
        Me.lvPaymentLogis.Name = "lvPaymentLogis"
        Me.lvPaymentLogis.Size = New System.Drawing.Size(1382, 439)
        Me.lvPaymentLogis.TabIndex = 2
        Me.lvPaymentLogis.UseCompatibleStateImageBehavior = False
        Me.lvPaymentLogis.View = System.Windows.Forms.View.Details
        '
        'chMemberNoLogis
        '
        Me.chMemberNoLogis.Text = "회원번호"
        Me.chMemberNoLogis.Width = 100
        '
        'chMemberNameLogis
        '
        Me.chMemberNameLogis.Text = "이름"
        Me.chMemberNameLogis.Width = 80
        '
        'chNickNameLogis
        '
        Me.chNickNameLogis.Text = "별명"
        Me.chNickNameLogis.Width = 80
        '
        'chMobile1Logis
        '
        Me.chMobile1Logis.Text = "휴대폰"
        Me.chMobile1Logis.Width = 100
        '
        'ColumnHeader86
        '
        Me.ColumnHeader86.Text = "구분"
        '
        'ColumnHeader87
        '
        Me.ColumnHeader87.Text = "배송회사"
        Me.ColumnHeader87.Width = 100
        '
        'ColumnHeader92
        '
        Me.ColumnHeader92.Text = "운송장번호"
        Me.ColumnHeader92.Width = 100
        '
        'ColumnHeader93
        '
        Me.ColumnHeader93.Text = "받는사람"
        Me.ColumnHeader93.Width = 80
        '
        'ColumnHeader120
        '
        Me.ColumnHeader120.Text = "연락처"
        Me.ColumnHeader120.Width = 100
        '
        'ColumnHeader121
        '
        Me.ColumnHeader121.Text = "배송주소"
        Me.ColumnHeader121.Width = 200
        '
        'ColumnHeader122
        '
        Me.ColumnHeader122.Text = "판매내역"
        Me.ColumnHeader122.Width = 150
        '
        'ColumnHeader130
        '
        Me.ColumnHeader130.Text = "발송일자"
        Me.ColumnHeader130.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader130.Width = 100
        '
        'ColumnHeader18
        '
        Me.ColumnHeader18.Text = "배송완료"
        Me.ColumnHeader18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader18.Width = 100
        '
        'ColumnHeader22
        '
        Me.ColumnHeader22.Text = "인수자"
        Me.ColumnHeader22.Width = 100
        '
        'ColumnHeader23
        '
        Me.ColumnHeader23.Text = "기타메모"
        Me.ColumnHeader23.Width = 300
        '
        'stLogis
        '
        Me.stLogis.BackColor = System.Drawing.Color.Transparent
        Me.stLogis.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.stLogis.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.stLogis.Location = New System.Drawing.Point(1, 528)
        Me.stLogis.Name = "stLogis"
        Me.stLogis.Size = New System.Drawing.Size(1382, 23)
        Me.stLogis.TabIndex = 54
        '
        'Panel15
        '
        Me.Panel15.BackgroundImage = My.Resources.Resources.tab_search
        Me.Panel15.Controls.Add(Me.dtpLogisDate)
        Me.Panel15.Controls.Add(Me.btnLogisKeywordSearch)
        Me.Panel15.Controls.Add(Me.txtLogisKeyword)
        Me.Panel15.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel15.Location = New System.Drawing.Point(1, 49)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(1382, 40)
        Me.Panel15.TabIndex = 1
        '
        'dtpLogisDate
        '
        Me.dtpLogisDate.BackColor = System.Drawing.Color.White
        Me.dtpLogisDate.fnSetFastDateView = True
        Me.dtpLogisDate.fnSetViewMode = RiverControl.rcDateTermSearch.ViewMode.ViewNomal
        Me.dtpLogisDate.Location = New System.Drawing.Point(8, 8)
        Me.dtpLogisDate.Name = "dtpLogisDate"
        Me.dtpLogisDate.Size = New System.Drawing.Size(408, 25)
        Me.dtpLogisDate.TabIndex = 14
        '
        'btnLogisKeywordSearch
        '
        Me.btnLogisKeywordSearch.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnLogisKeywordSearch.ForeColor = System.Drawing.Color.Black
        Me.btnLogisKeywordSearch.Image = My.Resources.Resources.magnifier
        Me.btnLogisKeywordSearch.Location = New System.Drawing.Point(544, 8)
        Me.btnLogisKeywordSearch.Name = "btnLogisKeywordSearch"
        Me.btnLogisKeywordSearch.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.COK
        Me.btnLogisKeywordSearch.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnLogisKeywordSearch.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnLogisKeywordSearch.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnLogisKeywordSearch.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnLogisKeywordSearch.SetFocusMark = True
        Me.btnLogisKeywordSearch.SetImageXGap = 0
        Me.btnLogisKeywordSearch.SetImageYGap = 0
        Me.btnLogisKeywordSearch.SetLeftRounding = True
        Me.btnLogisKeywordSearch.SetOnOff = True
        Me.btnLogisKeywordSearch.SetRightRounding = True
        Me.btnLogisKeywordSearch.SetSubTextMode = False
        Me.btnLogisKeywordSearch.SetXGap = 0
        Me.btnLogisKeywordSearch.SetYGap = 0
        Me.btnLogisKeywordSearch.Size = New System.Drawing.Size(64, 25)
        Me.btnLogisKeywordSearch.TabIndex = 2
        Me.btnLogisKeywordSearch.Text = "찾기"
        Me.btnLogisKeywordSearch.UseVisualStyleBackColor = False
        '
        'txtLogisKeyword
        '
        Me.txtLogisKeyword.BackColor = System.Drawing.Color.White
        Me.txtLogisKeyword.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtLogisKeyword.ForeColor = System.Drawing.Color.Black
        Me.txtLogisKeyword.Location = New System.Drawing.Point(416, 8)
        Me.txtLogisKeyword.MaxLength = 40
        Me.txtLogisKeyword.Name = "txtLogisKeyword"
        Me.txtLogisKeyword.SetBackColor = System.Drawing.Color.White
        Me.txtLogisKeyword.SetBackColorChange = True
        Me.txtLogisKeyword.SetEnterToTabTF = False
        Me.txtLogisKeyword.SetForeColor = System.Drawing.Color.Black
        Me.txtLogisKeyword.SetInputAutoComma = False
        Me.txtLogisKeyword.SetInputDecimalPoint = False
        Me.txtLogisKeyword.SetInputMinus = False
        Me.txtLogisKeyword.SetInputNumber = False
        Me.txtLogisKeyword.SetInputPlus = False
        Me.txtLogisKeyword.Size = New System.Drawing.Size(120, 25)
        Me.txtLogisKeyword.TabIndex = 1
        Me.txtLogisKeyword.TextDefault = "검색어"
        '
        'Panel16
        '
        Me.Panel16.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel16.BackgroundImage = My.Resources.Resources.back_buttons
        Me.Panel16.Controls.Add(Me.btnLogisCall)
        Me.Panel16.Controls.Add(Me.btnLogisSearch)
        Me.Panel16.Controls.Add(Me.Label21)
        Me.Panel16.Controls.Add(Me.btnPrintLogis)
        Me.Panel16.Controls.Add(Me.Label20)
        Me.Panel16.Controls.Add(Me.btnLogisMemberPopup)
        Me.Panel16.Controls.Add(Me.btnLogisSms)
        Me.Panel16.Controls.Add(Me.Label10)
        Me.Panel16.Controls.Add(Me.btnLogisExcel)
        Me.Panel16.Controls.Add(Me.btnLogisRemove)
        Me.Panel16.Controls.Add(Me.btnLogisModify)
        Me.Panel16.Controls.Add(Me.btnLogisRefresh)
        Me.Panel16.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel16.Location = New System.Drawing.Point(1, 1)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(1382, 48)
        Me.Panel16.TabIndex = 0
        '
        'btnLogisCall
        '
        Me.btnLogisCall.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnLogisCall.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.ButtonINS
        Me.btnLogisCall.fnHelpButton = False
        Me.btnLogisCall.fnRightPadding = 0
        Me.btnLogisCall.fnSoftButton = True
        Me.btnLogisCall.Location = New System.Drawing.Point(432, 8)
        Me.btnLogisCall.Name = "btnLogisCall"
        Me.btnLogisCall.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.River_Both
        Me.btnLogisCall.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnLogisCall.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnLogisCall.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnLogisCall.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnLogisCall.SetFocusMark = True
        Me.btnLogisCall.SetImageXGap = 0
        Me.btnLogisCall.SetImageYGap = 0
        Me.btnLogisCall.SetLeftRounding = True
        Me.btnLogisCall.SetOnOff = True
        Me.btnLogisCall.SetRightRounding = True
        Me.btnLogisCall.SetSubTextMode = False
        Me.btnLogisCall.SetXGap = 0
        Me.btnLogisCall.SetYGap = 0
        Me.btnLogisCall.Size = New System.Drawing.Size(72, 32)
        Me.btnLogisCall.TabIndex = 21
        Me.btnLogisCall.Text = "전화걸기"
        Me.btnLogisCall.UseVisualStyleBackColor = False
        '
        'btnLogisSearch
        '
        Me.btnLogisSearch.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.ButtonNMLR
        Me.btnLogisSearch.fnHelpButton = False
        Me.btnLogisSearch.fnRightPadding = 0
        Me.btnLogisSearch.fnSoftButton = True
        Me.btnLogisSearch.Location = New System.Drawing.Point(336, 8)
        Me.btnLogisSearch.Name = "btnLogisSearch"
        Me.btnLogisSearch.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.River_Both
        Me.btnLogisSearch.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnLogisSearch.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnLogisSearch.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnLogisSearch.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnLogisSearch.SetFocusMark = True
        Me.btnLogisSearch.SetImageXGap = 0
        Me.btnLogisSearch.SetImageYGap = 0
        Me.btnLogisSearch.SetLeftRounding = True
        Me.btnLogisSearch.SetOnOff = True
        Me.btnLogisSearch.SetRightRounding = True
        Me.btnLogisSearch.SetSubTextMode = False
        Me.btnLogisSearch.SetXGap = 0
        Me.btnLogisSearch.SetYGap = 0
        Me.btnLogisSearch.Size = New System.Drawing.Size(72, 32)
        Me.btnLogisSearch.TabIndex = 10
        Me.btnLogisSearch.Text = "배송 조회"
        '
        'Label21
        '
        Me.Label21.Image = CType(resources.GetObject("Label21.Image"), System.Drawing.Image)
        Me.Label21.Location = New System.Drawing.Point(320, 8)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(8, 32)
        Me.Label21.TabIndex = 9
        '
        'btnPrintLogis
        '
        Me.btnPrintLogis.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.ButtonINS
        Me.btnPrintLogis.fnHelpButton = False
        Me.btnPrintLogis.fnRightPadding = 0
        Me.btnPrintLogis.fnSoftButton = True
        Me.btnPrintLogis.Location = New System.Drawing.Point(672, 8)
        Me.btnPrintLogis.Name = "btnPrintLogis"
        Me.btnPrintLogis.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.River_Both
        Me.btnPrintLogis.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnPrintLogis.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnPrintLogis.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnPrintLogis.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnPrintLogis.SetFocusMark = True
        Me.btnPrintLogis.SetImageXGap = 0
        Me.btnPrintLogis.SetImageYGap = 0
        Me.btnPrintLogis.SetLeftRounding = True
        Me.btnPrintLogis.SetOnOff = True
        Me.btnPrintLogis.SetRightRounding = True
        Me.btnPrintLogis.SetSubTextMode = False
        Me.btnPrintLogis.SetXGap = 0
        Me.btnPrintLogis.SetYGap = 0
        Me.btnPrintLogis.Size = New System.Drawing.Size(72, 32)
        Me.btnPrintLogis.TabIndex = 8
        Me.btnPrintLogis.Text = "출력"
        '
        'Label20
        '
        Me.Label20.Image = CType(resources.GetObject("Label20.Image"), System.Drawing.Image)
        Me.Label20.Location = New System.Drawing.Point(144, 8)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(8, 32)
        Me.Label20.TabIndex = 2
        '
        'btnLogisMemberPopup
        '
        Me.btnLogisMemberPopup.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.ButtonNMLL
        Me.btnLogisMemberPopup.fnHelpButton = False
        Me.btnLogisMemberPopup.fnRightPadding = 0
        Me.btnLogisMemberPopup.fnSoftButton = True
        Me.btnLogisMemberPopup.Image = My.Resources.Resources.application_double
        Me.btnLogisMemberPopup.Location = New System.Drawing.Point(48, 8)
        Me.btnLogisMemberPopup.Name = "btnLogisMemberPopup"
        Me.btnLogisMemberPopup.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.River_Both
        Me.btnLogisMemberPopup.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnLogisMemberPopup.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnLogisMemberPopup.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnLogisMemberPopup.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnLogisMemberPopup.SetFocusMark = True
        Me.btnLogisMemberPopup.SetImageXGap = 0
        Me.btnLogisMemberPopup.SetImageYGap = 0
        Me.btnLogisMemberPopup.SetLeftRounding = True
        Me.btnLogisMemberPopup.SetOnOff = True
        Me.btnLogisMemberPopup.SetRightRounding = True
        Me.btnLogisMemberPopup.SetSubTextMode = False
        Me.btnLogisMemberPopup.SetXGap = 0
        Me.btnLogisMemberPopup.SetYGap = 0
        Me.btnLogisMemberPopup.Size = New System.Drawing.Size(88, 32)
        Me.btnLogisMemberPopup.TabIndex = 1
        Me.btnLogisMemberPopup.Text = "회원정보"
        '
        'btnLogisSms
        '
        Me.btnLogisSms.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.ButtonINS
        Me.btnLogisSms.fnHelpButton = False
        Me.btnLogisSms.fnRightPadding = 0
        Me.btnLogisSms.fnSoftButton = True
        Me.btnLogisSms.Location = New System.Drawing.Point(512, 8)
        Me.btnLogisSms.Name = "btnLogisSms"
        Me.btnLogisSms.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.River_Both
        Me.btnLogisSms.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnLogisSms.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnLogisSms.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnLogisSms.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnLogisSms.SetFocusMark = True
        Me.btnLogisSms.SetImageXGap = 0
        Me.btnLogisSms.SetImageYGap = 0
        Me.btnLogisSms.SetLeftRounding = True
        Me.btnLogisSms.SetOnOff = True
        Me.btnLogisSms.SetRightRounding = True
        Me.btnLogisSms.SetSubTextMode = False
        Me.btnLogisSms.SetXGap = 0
        Me.btnLogisSms.SetYGap = 0
        Me.btnLogisSms.Size = New System.Drawing.Size(72, 32)
        Me.btnLogisSms.TabIndex = 6
        Me.btnLogisSms.Text = "메시지"
        '
        'Label10
        '
        Me.Label10.Image = CType(resources.GetObject("Label10.Image"), System.Drawing.Image)
        Me.Label10.Location = New System.Drawing.Point(416, 8)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(8, 32)
        Me.Label10.TabIndex = 5
        '
        'btnLogisExcel
        '
        Me.btnLogisExcel.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.ButtonINS
        Me.btnLogisExcel.fnHelpButton = False
        Me.btnLogisExcel.fnRightPadding = 0
        Me.btnLogisExcel.fnSoftButton = True
        Me.btnLogisExcel.Location = New System.Drawing.Point(592, 8)
        Me.btnLogisExcel.Name = "btnLogisExcel"
        Me.btnLogisExcel.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.River_Both
        Me.btnLogisExcel.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnLogisExcel.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnLogisExcel.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnLogisExcel.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnLogisExcel.SetFocusMark = True
        Me.btnLogisExcel.SetImageXGap = 0
        Me.btnLogisExcel.SetImageYGap = 0
        Me.btnLogisExcel.SetLeftRounding = True
        Me.btnLogisExcel.SetOnOff = True
        Me.btnLogisExcel.SetRightRounding = True
        Me.btnLogisExcel.SetSubTextMode = False
        Me.btnLogisExcel.SetXGap = 0
        Me.btnLogisExcel.SetYGap = 0
        Me.btnLogisExcel.Size = New System.Drawing.Size(72, 32)
        Me.btnLogisExcel.TabIndex = 7
        Me.btnLogisExcel.Text = "엑셀"
        '
        'btnLogisRemove
        '
        Me.btnLogisRemove.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.ButtonNML
        Me.btnLogisRemove.fnHelpButton = False
        Me.btnLogisRemove.fnRightPadding = 0
        Me.btnLogisRemove.fnSoftButton = True
        Me.btnLogisRemove.Location = New System.Drawing.Point(240, 8)
        Me.btnLogisRemove.Name = "btnLogisRemove"
        Me.btnLogisRemove.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.River_Both
        Me.btnLogisRemove.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnLogisRemove.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnLogisRemove.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnLogisRemove.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnLogisRemove.SetFocusMark = True
        Me.btnLogisRemove.SetImageXGap = 0
        Me.btnLogisRemove.SetImageYGap = 0
        Me.btnLogisRemove.SetLeftRounding = True
        Me.btnLogisRemove.SetOnOff = True
        Me.btnLogisRemove.SetRightRounding = True
        Me.btnLogisRemove.SetSubTextMode = False
        Me.btnLogisRemove.SetXGap = 0
        Me.btnLogisRemove.SetYGap = 0
        Me.btnLogisRemove.Size = New System.Drawing.Size(72, 32)
        Me.btnLogisRemove.TabIndex = 4
        Me.btnLogisRemove.Text = "내역 삭제"
        '
        'btnLogisModify
        '
        Me.btnLogisModify.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.ButtonNML
        Me.btnLogisModify.fnHelpButton = False
        Me.btnLogisModify.fnRightPadding = 0
        Me.btnLogisModify.fnSoftButton = True
        Me.btnLogisModify.Location = New System.Drawing.Point(160, 8)
        Me.btnLogisModify.Name = "btnLogisModify"
        Me.btnLogisModify.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.River_Both
        Me.btnLogisModify.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnLogisModify.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnLogisModify.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnLogisModify.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnLogisModify.SetFocusMark = True
        Me.btnLogisModify.SetImageXGap = 0
        Me.btnLogisModify.SetImageYGap = 0
    End Sub

End Class
