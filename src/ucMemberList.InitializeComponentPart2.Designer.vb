Partial Class ucMemberList
    Inherits uc00UserControl

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucMemberList))
        Me.chLastPayDate.Width = 100
        Me.chLastPayType.Text = "이용기간"
        Me.chLastPayType.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.chLastPayType.Width = 80
        Me.chLastPayRemain.Text = "남은횟수"
        Me.chLastPayRemain.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.chLastPayRemain.Width = 80
        Me.chAttendToday.Text = "오늘출입"
        Me.chAttendToday.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.chAttendToday.Width = 80
        Me.chAttendLast.Text = "마지막출입"
        Me.chAttendLast.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.chAttendLast.Width = 80
        Me.chMemberPointAll.Text = "포인트"
        Me.chMemberPointAll.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.chMemberPointAll.Width = 80
        Me.chRegReasonAll.Text = "등록 목적"
        Me.chRegReasonAll.Width = 100
        Me.chAdverChannelAll.Text = "유입 경로"
        Me.chAdverChannelAll.Width = 100
        Me.chMemberMemoAll.Text = "메모"
        Me.chMemberMemoAll.Width = 200
        Me.chRegDateAll.Text = "등록일자"
        Me.chRegDateAll.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.chRegDateAll.Width = 100
        Me.chEndDateAll.Text = "만기일자"
        Me.chEndDateAll.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.chEndDateAll.Width = 100
        '
        'statusMember0
        '
        Me.statusMember0.BackColor = System.Drawing.Color.Transparent
        Me.statusMember0.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.statusMember0.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.statusMember0.Location = New System.Drawing.Point(1, 528)
        Me.statusMember0.Name = "statusMember0"
        Me.statusMember0.Size = New System.Drawing.Size(1498, 23)
        Me.statusMember0.TabIndex = 47
        '
        'Panel2
        '
        Me.Panel2.BackgroundImage = My.Resources.Resources.tab_search
        Me.Panel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel2.Controls.Add(Me.btnMemberSearchDetailAll)
        Me.Panel2.Controls.Add(Me.cboMemberAreaAll)
        Me.Panel2.Controls.Add(Me.cboMemberTagAll)
        Me.Panel2.Controls.Add(Me.cboMemberStatusAll)
        Me.Panel2.Controls.Add(Me.btnMemberSearchAll)
        Me.Panel2.Controls.Add(Me.txtMemberSearchAll)
        Me.Panel2.Controls.Add(Me.cboUserNameAll)
        Me.Panel2.Controls.Add(Me.cboMemberGroupAll)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(1, 49)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1498, 40)
        Me.Panel2.TabIndex = 1
        '
        'btnMemberSearchDetailAll
        '
        Me.btnMemberSearchDetailAll.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnMemberSearchDetailAll.ForeColor = System.Drawing.Color.Black
        Me.btnMemberSearchDetailAll.Image = My.Resources.Resources.magnifier_zoom_in
        Me.btnMemberSearchDetailAll.Location = New System.Drawing.Point(848, 8)
        Me.btnMemberSearchDetailAll.Name = "btnMemberSearchDetailAll"
        Me.btnMemberSearchDetailAll.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.ImageTextCenterTop
        Me.btnMemberSearchDetailAll.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMemberSearchDetailAll.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMemberSearchDetailAll.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMemberSearchDetailAll.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMemberSearchDetailAll.SetFocusMark = True
        Me.btnMemberSearchDetailAll.SetImageXGap = 0
        Me.btnMemberSearchDetailAll.SetImageYGap = 0
        Me.btnMemberSearchDetailAll.SetLeftRounding = True
        Me.btnMemberSearchDetailAll.SetOnOff = True
        Me.btnMemberSearchDetailAll.SetRightRounding = True
        Me.btnMemberSearchDetailAll.SetSubTextMode = False
        Me.btnMemberSearchDetailAll.SetXGap = 0
        Me.btnMemberSearchDetailAll.SetYGap = 0
        Me.btnMemberSearchDetailAll.Size = New System.Drawing.Size(96, 25)
        Me.btnMemberSearchDetailAll.TabIndex = 11
        Me.btnMemberSearchDetailAll.Text = "상세 검색"
        Me.btnMemberSearchDetailAll.UseVisualStyleBackColor = False
        '
        'cboMemberAreaAll
        '
        Me.cboMemberAreaAll.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboMemberAreaAll.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMemberAreaAll.fnSetDefaultTextColor = True
        Me.cboMemberAreaAll.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboMemberAreaAll.ItemHeight = 19
        Me.cboMemberAreaAll.Location = New System.Drawing.Point(520, 8)
        Me.cboMemberAreaAll.Name = "cboMemberAreaAll"
        Me.cboMemberAreaAll.Size = New System.Drawing.Size(120, 25)
        Me.cboMemberAreaAll.TabIndex = 6
        '
        'cboMemberTagAll
        '
        Me.cboMemberTagAll.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboMemberTagAll.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMemberTagAll.fnSetDefaultTextColor = True
        Me.cboMemberTagAll.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboMemberTagAll.ItemHeight = 19
        Me.cboMemberTagAll.Location = New System.Drawing.Point(264, 8)
        Me.cboMemberTagAll.Name = "cboMemberTagAll"
        Me.cboMemberTagAll.Size = New System.Drawing.Size(120, 25)
        Me.cboMemberTagAll.TabIndex = 2
        '
        'cboMemberStatusAll
        '
        Me.cboMemberStatusAll.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboMemberStatusAll.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMemberStatusAll.fnSetDefaultTextColor = False
        Me.cboMemberStatusAll.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboMemberStatusAll.ItemHeight = 19
        Me.cboMemberStatusAll.Location = New System.Drawing.Point(8, 8)
        Me.cboMemberStatusAll.Name = "cboMemberStatusAll"
        Me.cboMemberStatusAll.Size = New System.Drawing.Size(120, 25)
        Me.cboMemberStatusAll.TabIndex = 0
        '
        'btnMemberSearchAll
        '
        Me.btnMemberSearchAll.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnMemberSearchAll.ForeColor = System.Drawing.Color.Black
        Me.btnMemberSearchAll.Image = My.Resources.Resources.magnifier
        Me.btnMemberSearchAll.Location = New System.Drawing.Point(776, 8)
        Me.btnMemberSearchAll.Name = "btnMemberSearchAll"
        Me.btnMemberSearchAll.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.ImageTextCenterTop
        Me.btnMemberSearchAll.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMemberSearchAll.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMemberSearchAll.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMemberSearchAll.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMemberSearchAll.SetFocusMark = True
        Me.btnMemberSearchAll.SetImageXGap = 0
        Me.btnMemberSearchAll.SetImageYGap = 0
        Me.btnMemberSearchAll.SetLeftRounding = True
        Me.btnMemberSearchAll.SetOnOff = True
        Me.btnMemberSearchAll.SetRightRounding = True
        Me.btnMemberSearchAll.SetSubTextMode = False
        Me.btnMemberSearchAll.SetXGap = 0
        Me.btnMemberSearchAll.SetYGap = 0
        Me.btnMemberSearchAll.Size = New System.Drawing.Size(64, 25)
        Me.btnMemberSearchAll.TabIndex = 10
        Me.btnMemberSearchAll.Text = "찾기"
        Me.btnMemberSearchAll.UseVisualStyleBackColor = False
        '
        'txtMemberSearchAll
        '
        Me.txtMemberSearchAll.BackColor = System.Drawing.Color.White
        Me.txtMemberSearchAll.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtMemberSearchAll.ForeColor = System.Drawing.Color.Black
        Me.txtMemberSearchAll.Location = New System.Drawing.Point(648, 8)
        Me.txtMemberSearchAll.MaxLength = 40
        Me.txtMemberSearchAll.Name = "txtMemberSearchAll"
        Me.txtMemberSearchAll.SetBackColor = System.Drawing.Color.White
        Me.txtMemberSearchAll.SetBackColorChange = True
        Me.txtMemberSearchAll.SetEnterToTabTF = False
        Me.txtMemberSearchAll.SetForeColor = System.Drawing.Color.Black
        Me.txtMemberSearchAll.SetInputAutoComma = False
        Me.txtMemberSearchAll.SetInputDecimalPoint = False
        Me.txtMemberSearchAll.SetInputMinus = False
        Me.txtMemberSearchAll.SetInputNumber = False
        Me.txtMemberSearchAll.SetInputPlus = False
        Me.txtMemberSearchAll.Size = New System.Drawing.Size(120, 25)
        Me.txtMemberSearchAll.TabIndex = 9
        Me.txtMemberSearchAll.TextDefault = "검색어"
        '
        'cboUserNameAll
        '
        Me.cboUserNameAll.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboUserNameAll.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboUserNameAll.fnSetDefaultTextColor = True
        Me.cboUserNameAll.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboUserNameAll.ItemHeight = 19
        Me.cboUserNameAll.Location = New System.Drawing.Point(392, 8)
        Me.cboUserNameAll.Name = "cboUserNameAll"
        Me.cboUserNameAll.Size = New System.Drawing.Size(120, 25)
        Me.cboUserNameAll.TabIndex = 3
        '
        'cboMemberGroupAll
        '
        Me.cboMemberGroupAll.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboMemberGroupAll.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMemberGroupAll.fnSetDefaultTextColor = True
        Me.cboMemberGroupAll.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboMemberGroupAll.ItemHeight = 19
        Me.cboMemberGroupAll.Location = New System.Drawing.Point(136, 8)
        Me.cboMemberGroupAll.Name = "cboMemberGroupAll"
        Me.cboMemberGroupAll.Size = New System.Drawing.Size(120, 25)
        Me.cboMemberGroupAll.TabIndex = 1
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel3.BackgroundImage = My.Resources.Resources.back_buttons
        Me.Panel3.Controls.Add(Me.btnAllPrint)
        Me.Panel3.Controls.Add(Me.btnAllFormPrint)
        Me.Panel3.Controls.Add(Me.btnAllExcel)
        Me.Panel3.Controls.Add(Me.btnEmailSend)
        Me.Panel3.Controls.Add(Me.btnAllSms)
        Me.Panel3.Controls.Add(Me.btnAllCall)
        Me.Panel3.Controls.Add(Me.Label35)
        Me.Panel3.Controls.Add(Me.btnTagSet)
        Me.Panel3.Controls.Add(Me.btnMemberPoint)
        Me.Panel3.Controls.Add(Me.btnMemberAttend)
        Me.Panel3.Controls.Add(Me.btnCounselAdd)
        Me.Panel3.Controls.Add(Me.btnReserveAdd)
        Me.Panel3.Controls.Add(Me.btnPaymentAdd)
        Me.Panel3.Controls.Add(Me.btnPaymentAddService)
        Me.Panel3.Controls.Add(Me.lblLine2)
        Me.Panel3.Controls.Add(Me.btnMemberRemoveAll)
        Me.Panel3.Controls.Add(Me.btnMemberModifyAll)
        Me.Panel3.Controls.Add(Me.btnMemberAddAll)
        Me.Panel3.Controls.Add(Me.lblLine1)
        Me.Panel3.Controls.Add(Me.btnAllMemberInfoPopup)
        Me.Panel3.Controls.Add(Me.btnAllRefresh)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(1, 1)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Padding = New System.Windows.Forms.Padding(8)
        Me.Panel3.Size = New System.Drawing.Size(1498, 48)
        Me.Panel3.TabIndex = 0
        '
        'btnAllPrint
        '
        Me.btnAllPrint.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnAllPrint.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnAllPrint.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.ImageTextLeft
        Me.btnAllPrint.fnHelpButton = False
        Me.btnAllPrint.fnRightPadding = 8
        Me.btnAllPrint.fnSoftButton = True
        Me.btnAllPrint.Location = New System.Drawing.Point(1392, 8)
        Me.btnAllPrint.Name = "btnAllPrint"
        Me.btnAllPrint.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.NonImageTextCenter
        Me.btnAllPrint.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnAllPrint.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnAllPrint.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnAllPrint.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnAllPrint.SetFocusMark = True
        Me.btnAllPrint.SetImageXGap = 0
        Me.btnAllPrint.SetImageYGap = 0
        Me.btnAllPrint.SetLeftRounding = True
        Me.btnAllPrint.SetOnOff = True
        Me.btnAllPrint.SetRightRounding = True
        Me.btnAllPrint.SetSubTextMode = False
        Me.btnAllPrint.SetXGap = 0
        Me.btnAllPrint.SetYGap = 0
        Me.btnAllPrint.Size = New System.Drawing.Size(80, 32)
        Me.btnAllPrint.TabIndex = 15
        Me.btnAllPrint.Text = "출력"
        Me.btnAllPrint.UseVisualStyleBackColor = False
        '
        'btnAllFormPrint
        '
        Me.btnAllFormPrint.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnAllFormPrint.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnAllFormPrint.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.ImageTextLeft
        Me.btnAllFormPrint.fnHelpButton = False
        Me.btnAllFormPrint.fnRightPadding = 8
        Me.btnAllFormPrint.fnSoftButton = True
        Me.btnAllFormPrint.Location = New System.Drawing.Point(1312, 8)
        Me.btnAllFormPrint.Name = "btnAllFormPrint"
        Me.btnAllFormPrint.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.NonImageTextCenter
        Me.btnAllFormPrint.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnAllFormPrint.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnAllFormPrint.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnAllFormPrint.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnAllFormPrint.SetFocusMark = True
        Me.btnAllFormPrint.SetImageXGap = 0
        Me.btnAllFormPrint.SetImageYGap = 0
        Me.btnAllFormPrint.SetLeftRounding = True
        Me.btnAllFormPrint.SetOnOff = True
        Me.btnAllFormPrint.SetRightRounding = True
        Me.btnAllFormPrint.SetSubTextMode = False
        Me.btnAllFormPrint.SetXGap = 0
        Me.btnAllFormPrint.SetYGap = 0
        Me.btnAllFormPrint.Size = New System.Drawing.Size(80, 32)
        Me.btnAllFormPrint.TabIndex = 17
        Me.btnAllFormPrint.Text = "폼출력"
        Me.btnAllFormPrint.UseVisualStyleBackColor = False
        '
        'btnAllExcel
        '
        Me.btnAllExcel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnAllExcel.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnAllExcel.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.ImageTextLeft
        Me.btnAllExcel.fnHelpButton = False
        Me.btnAllExcel.fnRightPadding = 8
        Me.btnAllExcel.fnSoftButton = True
        Me.btnAllExcel.Location = New System.Drawing.Point(1232, 8)
        Me.btnAllExcel.Name = "btnAllExcel"
        Me.btnAllExcel.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.NonImageTextCenter
        Me.btnAllExcel.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnAllExcel.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnAllExcel.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnAllExcel.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnAllExcel.SetFocusMark = True
        Me.btnAllExcel.SetImageXGap = 0
        Me.btnAllExcel.SetImageYGap = 0
        Me.btnAllExcel.SetLeftRounding = True
        Me.btnAllExcel.SetOnOff = True
        Me.btnAllExcel.SetRightRounding = True
        Me.btnAllExcel.SetSubTextMode = False
        Me.btnAllExcel.SetXGap = 0
        Me.btnAllExcel.SetYGap = 0
        Me.btnAllExcel.Size = New System.Drawing.Size(80, 32)
        Me.btnAllExcel.TabIndex = 14
        Me.btnAllExcel.Text = "엑셀"
        Me.btnAllExcel.UseVisualStyleBackColor = False
        '
        'btnEmailSend
        '
        Me.btnEmailSend.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnEmailSend.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.ImageTextLeft
        Me.btnEmailSend.fnHelpButton = False
        Me.btnEmailSend.fnRightPadding = 8
        Me.btnEmailSend.fnSoftButton = True
        Me.btnEmailSend.Location = New System.Drawing.Point(1152, 8)
        Me.btnEmailSend.Name = "btnEmailSend"
        Me.btnEmailSend.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.NonImageTextCenter
        Me.btnEmailSend.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnEmailSend.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnEmailSend.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnEmailSend.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnEmailSend.SetFocusMark = True
        Me.btnEmailSend.SetImageXGap = 0
        Me.btnEmailSend.SetImageYGap = 0
        Me.btnEmailSend.SetLeftRounding = True
        Me.btnEmailSend.SetOnOff = True
        Me.btnEmailSend.SetRightRounding = True
        Me.btnEmailSend.SetSubTextMode = False
        Me.btnEmailSend.SetXGap = 0
        Me.btnEmailSend.SetYGap = 0
        Me.btnEmailSend.Size = New System.Drawing.Size(80, 32)
        Me.btnEmailSend.TabIndex = 19
        Me.btnEmailSend.Text = "이메일"
        '
        'btnAllSms
        '
        Me.btnAllSms.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnAllSms.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnAllSms.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.ImageTextLeft
        Me.btnAllSms.fnHelpButton = False
        Me.btnAllSms.fnRightPadding = 8
        Me.btnAllSms.fnSoftButton = True
        Me.btnAllSms.Location = New System.Drawing.Point(1072, 8)
        Me.btnAllSms.Name = "btnAllSms"
        Me.btnAllSms.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.NonImageTextCenter
        Me.btnAllSms.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnAllSms.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnAllSms.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnAllSms.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnAllSms.SetFocusMark = True
        Me.btnAllSms.SetImageXGap = 0
        Me.btnAllSms.SetImageYGap = 0
        Me.btnAllSms.SetLeftRounding = True
        Me.btnAllSms.SetOnOff = True
        Me.btnAllSms.SetRightRounding = True
        Me.btnAllSms.SetSubTextMode = False
        Me.btnAllSms.SetXGap = 0
        Me.btnAllSms.SetYGap = 0
        Me.btnAllSms.Size = New System.Drawing.Size(80, 32)
        Me.btnAllSms.TabIndex = 13
        Me.btnAllSms.Text = "메시지"
        Me.btnAllSms.UseVisualStyleBackColor = False
        '
        'btnAllCall
        '
        Me.btnAllCall.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnAllCall.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnAllCall.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.ImageTextLeft
        Me.btnAllCall.fnHelpButton = False
        Me.btnAllCall.fnRightPadding = 8
        Me.btnAllCall.fnSoftButton = True
        Me.btnAllCall.Location = New System.Drawing.Point(992, 8)
        Me.btnAllCall.Name = "btnAllCall"
        Me.btnAllCall.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.NonImageTextCenter
        Me.btnAllCall.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnAllCall.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnAllCall.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnAllCall.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnAllCall.SetFocusMark = True
        Me.btnAllCall.SetImageXGap = 0
        Me.btnAllCall.SetImageYGap = 0
        Me.btnAllCall.SetLeftRounding = True
        Me.btnAllCall.SetOnOff = True
        Me.btnAllCall.SetRightRounding = True
        Me.btnAllCall.SetSubTextMode = False
        Me.btnAllCall.SetXGap = 0
        Me.btnAllCall.SetYGap = 0
        Me.btnAllCall.Size = New System.Drawing.Size(80, 32)
        Me.btnAllCall.TabIndex = 21
        Me.btnAllCall.Text = "전화걸기"
        Me.btnAllCall.UseVisualStyleBackColor = False
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label35.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label35.Image = CType(resources.GetObject("Label35.Image"), System.Drawing.Image)
        Me.Label35.Location = New System.Drawing.Point(976, 8)
        Me.Label35.Name = "Label35"
        Me.Label35.Padding = New System.Windows.Forms.Padding(0, 0, 8, 0)
        Me.Label35.Size = New System.Drawing.Size(16, 32)
        Me.Label35.TabIndex = 18
        '
        'btnTagSet
        '
        Me.btnTagSet.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnTagSet.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.ImageTextCenter
        Me.btnTagSet.fnHelpButton = False
        Me.btnTagSet.fnRightPadding = 8
        Me.btnTagSet.fnSoftButton = True
        Me.btnTagSet.Location = New System.Drawing.Point(896, 8)
        Me.btnTagSet.Name = "btnTagSet"
        Me.btnTagSet.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.NonImageTextCenter
        Me.btnTagSet.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnTagSet.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnTagSet.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnTagSet.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnTagSet.SetFocusMark = True
        Me.btnTagSet.SetImageXGap = 0
        Me.btnTagSet.SetImageYGap = 0
        Me.btnTagSet.SetLeftRounding = True
        Me.btnTagSet.SetOnOff = True
        Me.btnTagSet.SetRightRounding = True
        Me.btnTagSet.SetSubTextMode = False
        Me.btnTagSet.SetXGap = 0
        Me.btnTagSet.SetYGap = 0
        Me.btnTagSet.Size = New System.Drawing.Size(80, 32)
        Me.btnTagSet.TabIndex = 16
        Me.btnTagSet.Text = "태그"
        '
        'btnMemberPoint
        '
        Me.btnMemberPoint.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnMemberPoint.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnMemberPoint.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.ImageTextCenter
        Me.btnMemberPoint.fnHelpButton = False
        Me.btnMemberPoint.fnRightPadding = 8
        Me.btnMemberPoint.fnSoftButton = True
        Me.btnMemberPoint.Location = New System.Drawing.Point(816, 8)
        Me.btnMemberPoint.Name = "btnMemberPoint"
        Me.btnMemberPoint.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.NonImageTextCenter
        Me.btnMemberPoint.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMemberPoint.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMemberPoint.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMemberPoint.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMemberPoint.SetFocusMark = True
        Me.btnMemberPoint.SetImageXGap = 0
        Me.btnMemberPoint.SetImageYGap = 0
        Me.btnMemberPoint.SetLeftRounding = True
        Me.btnMemberPoint.SetOnOff = True
        Me.btnMemberPoint.SetRightRounding = True
        Me.btnMemberPoint.SetSubTextMode = False
        Me.btnMemberPoint.SetXGap = 0
        Me.btnMemberPoint.SetYGap = 0
        Me.btnMemberPoint.Size = New System.Drawing.Size(80, 32)
        Me.btnMemberPoint.TabIndex = 11
        Me.btnMemberPoint.Text = "포인트"
        Me.btnMemberPoint.UseVisualStyleBackColor = False
        '
        'btnMemberAttend
        '
        Me.btnMemberAttend.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnMemberAttend.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnMemberAttend.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.ImageTextCenter
        Me.btnMemberAttend.fnHelpButton = False
        Me.btnMemberAttend.fnRightPadding = 8
        Me.btnMemberAttend.fnSoftButton = True
        Me.btnMemberAttend.Location = New System.Drawing.Point(736, 8)
        Me.btnMemberAttend.Name = "btnMemberAttend"
        Me.btnMemberAttend.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.NonImageTextCenter
        Me.btnMemberAttend.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMemberAttend.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMemberAttend.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMemberAttend.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMemberAttend.SetFocusMark = True
        Me.btnMemberAttend.SetImageXGap = 0
        Me.btnMemberAttend.SetImageYGap = 0
        Me.btnMemberAttend.SetLeftRounding = True
        Me.btnMemberAttend.SetOnOff = True
        Me.btnMemberAttend.SetRightRounding = True
        Me.btnMemberAttend.SetSubTextMode = False
        Me.btnMemberAttend.SetXGap = 0
        Me.btnMemberAttend.SetYGap = 0
        Me.btnMemberAttend.Size = New System.Drawing.Size(80, 32)
        Me.btnMemberAttend.TabIndex = 10
        Me.btnMemberAttend.Text = "출입"
        Me.btnMemberAttend.UseVisualStyleBackColor = False
        '
        'btnCounselAdd
        '
        Me.btnCounselAdd.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnCounselAdd.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnCounselAdd.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.ImageTextCenter
        Me.btnCounselAdd.fnHelpButton = False
        Me.btnCounselAdd.fnRightPadding = 8
        Me.btnCounselAdd.fnSoftButton = True
        Me.btnCounselAdd.Location = New System.Drawing.Point(656, 8)
        Me.btnCounselAdd.Name = "btnCounselAdd"
        Me.btnCounselAdd.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.NonImageTextCenter
        Me.btnCounselAdd.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnCounselAdd.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnCounselAdd.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnCounselAdd.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnCounselAdd.SetFocusMark = True
        Me.btnCounselAdd.SetImageXGap = 0
        Me.btnCounselAdd.SetImageYGap = 0
        Me.btnCounselAdd.SetLeftRounding = True
        Me.btnCounselAdd.SetOnOff = True
        Me.btnCounselAdd.SetRightRounding = True
        Me.btnCounselAdd.SetSubTextMode = False
        Me.btnCounselAdd.SetXGap = 0
        Me.btnCounselAdd.SetYGap = 0
        Me.btnCounselAdd.Size = New System.Drawing.Size(80, 32)
        Me.btnCounselAdd.TabIndex = 9
        Me.btnCounselAdd.Text = "상담"
        Me.btnCounselAdd.UseVisualStyleBackColor = False
        '
        'btnReserveAdd
        '
        Me.btnReserveAdd.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnReserveAdd.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnReserveAdd.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.ImageTextCenter
        Me.btnReserveAdd.fnHelpButton = False
        Me.btnReserveAdd.fnRightPadding = 8
        Me.btnReserveAdd.fnSoftButton = True
        Me.btnReserveAdd.Location = New System.Drawing.Point(576, 8)
        Me.btnReserveAdd.Name = "btnReserveAdd"
        Me.btnReserveAdd.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.NonImageTextCenter
        Me.btnReserveAdd.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnReserveAdd.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnReserveAdd.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnReserveAdd.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnReserveAdd.SetFocusMark = True
        Me.btnReserveAdd.SetImageXGap = 0
        Me.btnReserveAdd.SetImageYGap = 0
        Me.btnReserveAdd.SetLeftRounding = True
        Me.btnReserveAdd.SetOnOff = True
        Me.btnReserveAdd.SetRightRounding = True
        Me.btnReserveAdd.SetSubTextMode = False
        Me.btnReserveAdd.SetXGap = 0
        Me.btnReserveAdd.SetYGap = 0
        Me.btnReserveAdd.Size = New System.Drawing.Size(80, 32)
        Me.btnReserveAdd.TabIndex = 8
        Me.btnReserveAdd.Text = "예약"
        Me.btnReserveAdd.UseVisualStyleBackColor = False
        '
        'btnPaymentAdd
        '
        Me.btnPaymentAdd.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnPaymentAdd.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnPaymentAdd.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.ImageTextCenter
        Me.btnPaymentAdd.fnHelpButton = False
        Me.btnPaymentAdd.fnRightPadding = 8
        Me.btnPaymentAdd.fnSoftButton = True
        Me.btnPaymentAdd.Location = New System.Drawing.Point(496, 8)
        Me.btnPaymentAdd.Name = "btnPaymentAdd"
        Me.btnPaymentAdd.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.NonImageTextCenter
        Me.btnPaymentAdd.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnPaymentAdd.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnPaymentAdd.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnPaymentAdd.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnPaymentAdd.SetFocusMark = True
        Me.btnPaymentAdd.SetImageXGap = 0
        Me.btnPaymentAdd.SetImageYGap = 0
        Me.btnPaymentAdd.SetLeftRounding = True
        Me.btnPaymentAdd.SetOnOff = True
        Me.btnPaymentAdd.SetRightRounding = True
        Me.btnPaymentAdd.SetSubTextMode = False
        Me.btnPaymentAdd.SetXGap = 0
        Me.btnPaymentAdd.SetYGap = 0
        Me.btnPaymentAdd.Size = New System.Drawing.Size(80, 32)
        Me.btnPaymentAdd.TabIndex = 7
        Me.btnPaymentAdd.Text = "판매"
        Me.btnPaymentAdd.UseVisualStyleBackColor = False
        '
        'btnPaymentAddService
        '
        Me.btnPaymentAddService.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnPaymentAddService.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnPaymentAddService.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.ImageTextCenter
        Me.btnPaymentAddService.fnHelpButton = False
        Me.btnPaymentAddService.fnRightPadding = 8
        Me.btnPaymentAddService.fnSoftButton = True
        Me.btnPaymentAddService.Location = New System.Drawing.Point(416, 8)
        Me.btnPaymentAddService.Name = "btnPaymentAddService"
        Me.btnPaymentAddService.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.NonImageTextCenter
        Me.btnPaymentAddService.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnPaymentAddService.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnPaymentAddService.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnPaymentAddService.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnPaymentAddService.SetFocusMark = True
        Me.btnPaymentAddService.SetImageXGap = 0
        Me.btnPaymentAddService.SetImageYGap = 0
        Me.btnPaymentAddService.SetLeftRounding = True
        Me.btnPaymentAddService.SetOnOff = True
        Me.btnPaymentAddService.SetRightRounding = True
        Me.btnPaymentAddService.SetSubTextMode = False
        Me.btnPaymentAddService.SetXGap = 0
        Me.btnPaymentAddService.SetYGap = 0
        Me.btnPaymentAddService.Size = New System.Drawing.Size(80, 32)
        Me.btnPaymentAddService.TabIndex = 20
        Me.btnPaymentAddService.Text = "회원권"
        Me.btnPaymentAddService.UseVisualStyleBackColor = False
        '
        'lblLine2
        '
        Me.lblLine2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblLine2.Dock = System.Windows.Forms.DockStyle.Left
        Me.lblLine2.Image = CType(resources.GetObject("lblLine2.Image"), System.Drawing.Image)
        Me.lblLine2.Location = New System.Drawing.Point(400, 8)
        Me.lblLine2.Name = "lblLine2"
        Me.lblLine2.Padding = New System.Windows.Forms.Padding(0, 0, 8, 0)
        Me.lblLine2.Size = New System.Drawing.Size(16, 32)
        Me.lblLine2.TabIndex = 6
        '
        'btnMemberRemoveAll
        '
        Me.btnMemberRemoveAll.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnMemberRemoveAll.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnMemberRemoveAll.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.ImageCenter
        Me.btnMemberRemoveAll.fnHelpButton = False
        Me.btnMemberRemoveAll.fnRightPadding = 8
        Me.btnMemberRemoveAll.fnSoftButton = True
        Me.btnMemberRemoveAll.Location = New System.Drawing.Point(320, 8)
        Me.btnMemberRemoveAll.Name = "btnMemberRemoveAll"
        Me.btnMemberRemoveAll.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.NonImageTextCenter
        Me.btnMemberRemoveAll.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMemberRemoveAll.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMemberRemoveAll.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMemberRemoveAll.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMemberRemoveAll.SetFocusMark = True
        Me.btnMemberRemoveAll.SetImageXGap = 0
        Me.btnMemberRemoveAll.SetImageYGap = 0
        Me.btnMemberRemoveAll.SetLeftRounding = True
        Me.btnMemberRemoveAll.SetOnOff = True
        Me.btnMemberRemoveAll.SetRightRounding = True
        Me.btnMemberRemoveAll.SetSubTextMode = False
        Me.btnMemberRemoveAll.SetXGap = 0
        Me.btnMemberRemoveAll.SetYGap = 0
        Me.btnMemberRemoveAll.Size = New System.Drawing.Size(80, 32)
        Me.btnMemberRemoveAll.TabIndex = 5
        Me.btnMemberRemoveAll.Text = "삭제"
        Me.btnMemberRemoveAll.UseVisualStyleBackColor = False
        '
        'btnMemberModifyAll
        '
        Me.btnMemberModifyAll.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnMemberModifyAll.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnMemberModifyAll.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.ImageCenter
        Me.btnMemberModifyAll.fnHelpButton = False
        Me.btnMemberModifyAll.fnRightPadding = 8
        Me.btnMemberModifyAll.fnSoftButton = True
        Me.btnMemberModifyAll.Location = New System.Drawing.Point(240, 8)
        Me.btnMemberModifyAll.Name = "btnMemberModifyAll"
        Me.btnMemberModifyAll.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.NonImageTextCenter
        Me.btnMemberModifyAll.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMemberModifyAll.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMemberModifyAll.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMemberModifyAll.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMemberModifyAll.SetFocusMark = True
        Me.btnMemberModifyAll.SetImageXGap = 0
        Me.btnMemberModifyAll.SetImageYGap = 0
        Me.btnMemberModifyAll.SetLeftRounding = True
        Me.btnMemberModifyAll.SetOnOff = True
        Me.btnMemberModifyAll.SetRightRounding = True
        Me.btnMemberModifyAll.SetSubTextMode = False
        Me.btnMemberModifyAll.SetXGap = 0
        Me.btnMemberModifyAll.SetYGap = 0
        Me.btnMemberModifyAll.Size = New System.Drawing.Size(80, 32)
        Me.btnMemberModifyAll.TabIndex = 4
        Me.btnMemberModifyAll.Text = "정보 수정"
        Me.btnMemberModifyAll.UseVisualStyleBackColor = False
        '
        'btnMemberAddAll
        '
        Me.btnMemberAddAll.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnMemberAddAll.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnMemberAddAll.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.ImageCenter
        Me.btnMemberAddAll.fnHelpButton = False
        Me.btnMemberAddAll.fnRightPadding = 8
        Me.btnMemberAddAll.fnSoftButton = True
        Me.btnMemberAddAll.Location = New System.Drawing.Point(160, 8)
        Me.btnMemberAddAll.Name = "btnMemberAddAll"
        Me.btnMemberAddAll.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.NonImageTextCenter
        Me.btnMemberAddAll.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMemberAddAll.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMemberAddAll.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMemberAddAll.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMemberAddAll.SetFocusMark = True
        Me.btnMemberAddAll.SetImageXGap = 0
        Me.btnMemberAddAll.SetImageYGap = 0
        Me.btnMemberAddAll.SetLeftRounding = True
        Me.btnMemberAddAll.SetOnOff = True
        Me.btnMemberAddAll.SetRightRounding = True
        Me.btnMemberAddAll.SetSubTextMode = False
        Me.btnMemberAddAll.SetXGap = 0
        Me.btnMemberAddAll.SetYGap = 0
        Me.btnMemberAddAll.Size = New System.Drawing.Size(80, 32)
        Me.btnMemberAddAll.TabIndex = 3
        Me.btnMemberAddAll.Text = "회원 등록"
        Me.btnMemberAddAll.UseVisualStyleBackColor = False
        '
        'lblLine1
        '
        Me.lblLine1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblLine1.Dock = System.Windows.Forms.DockStyle.Left
        Me.lblLine1.Image = CType(resources.GetObject("lblLine1.Image"), System.Drawing.Image)
        Me.lblLine1.Location = New System.Drawing.Point(144, 8)
        Me.lblLine1.Name = "lblLine1"
        Me.lblLine1.Padding = New System.Windows.Forms.Padding(0, 0, 8, 0)
        Me.lblLine1.Size = New System.Drawing.Size(16, 32)
        Me.lblLine1.TabIndex = 2
        '
        'btnAllMemberInfoPopup
        '
        Me.btnAllMemberInfoPopup.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnAllMemberInfoPopup.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnAllMemberInfoPopup.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.ImageImageTextLeft
        Me.btnAllMemberInfoPopup.fnHelpButton = False
        Me.btnAllMemberInfoPopup.fnRightPadding = 8
        Me.btnAllMemberInfoPopup.fnSoftButton = True
        Me.btnAllMemberInfoPopup.Image = My.Resources.Resources.application_double
        Me.btnAllMemberInfoPopup.Location = New System.Drawing.Point(48, 8)
        Me.btnAllMemberInfoPopup.Name = "btnAllMemberInfoPopup"
        Me.btnAllMemberInfoPopup.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.NonImageTextCenter
        Me.btnAllMemberInfoPopup.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnAllMemberInfoPopup.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnAllMemberInfoPopup.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnAllMemberInfoPopup.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnAllMemberInfoPopup.SetFocusMark = True
        Me.btnAllMemberInfoPopup.SetImageXGap = 0
        Me.btnAllMemberInfoPopup.SetImageYGap = 0
        Me.btnAllMemberInfoPopup.SetLeftRounding = True
        Me.btnAllMemberInfoPopup.SetOnOff = True
        Me.btnAllMemberInfoPopup.SetRightRounding = True
        Me.btnAllMemberInfoPopup.SetSubTextMode = False
        Me.btnAllMemberInfoPopup.SetXGap = 0
        Me.btnAllMemberInfoPopup.SetYGap = 0
        Me.btnAllMemberInfoPopup.Size = New System.Drawing.Size(96, 32)
        Me.btnAllMemberInfoPopup.TabIndex = 1
        Me.btnAllMemberInfoPopup.Text = "회원정보"
        Me.btnAllMemberInfoPopup.UseVisualStyleBackColor = False
        '
        'btnAllRefresh
        '
        Me.btnAllRefresh.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnAllRefresh.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnAllRefresh.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.ImageImageTextLeft
        Me.btnAllRefresh.fnHelpButton = False
        Me.btnAllRefresh.fnRightPadding = 8
        Me.btnAllRefresh.fnSoftButton = True
        Me.btnAllRefresh.Image = My.Resources.Resources.arrow_refresh
        Me.btnAllRefresh.Location = New System.Drawing.Point(8, 8)
        Me.btnAllRefresh.Name = "btnAllRefresh"
        Me.btnAllRefresh.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.NonImageTextCenter
        Me.btnAllRefresh.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnAllRefresh.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnAllRefresh.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnAllRefresh.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnAllRefresh.SetFocusMark = True
        Me.btnAllRefresh.SetImageXGap = 0
        Me.btnAllRefresh.SetImageYGap = 0
        Me.btnAllRefresh.SetLeftRounding = True
        Me.btnAllRefresh.SetOnOff = True
        Me.btnAllRefresh.SetRightRounding = True
        Me.btnAllRefresh.SetSubTextMode = False
        Me.btnAllRefresh.SetXGap = 0
        Me.btnAllRefresh.SetYGap = 0
        Me.btnAllRefresh.Size = New System.Drawing.Size(40, 32)
        Me.btnAllRefresh.TabIndex = 0
        Me.btnAllRefresh.Text = " "
        Me.btnAllRefresh.UseVisualStyleBackColor = False
        '
        'tabMemberListTerm
        '
        Me.tabMemberListTerm.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.tabMemberListTerm.Controls.Add(Me.RiverPanel7)
        Me.tabMemberListTerm.Location = New System.Drawing.Point(4, 34)
        Me.tabMemberListTerm.Margin = New System.Windows.Forms.Padding(0)
        Me.tabMemberListTerm.Name = "tabMemberListTerm"
        Me.tabMemberListTerm.Padding = New System.Windows.Forms.Padding(5, 7, 7, 6)
        Me.tabMemberListTerm.Size = New System.Drawing.Size(1512, 565)
        Me.tabMemberListTerm.TabIndex = 8
        Me.tabMemberListTerm.Text = "회원권 회원"
        '
        'RiverPanel7
        '
        Me.RiverPanel7.Controls.Add(Me.Panel16)
        Me.RiverPanel7.Controls.Add(Me.statusMemberTerm)
        Me.RiverPanel7.Controls.Add(Me.Panel12)
        Me.RiverPanel7.Controls.Add(Me.Panel13)
        Me.RiverPanel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RiverPanel7.fnSetDiameter = 0
        Me.RiverPanel7.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.RiverPanel7.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.RiverPanel7.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.RiverPanel7.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.RiverPanel7.Location = New System.Drawing.Point(5, 7)
        Me.RiverPanel7.Name = "RiverPanel7"
        Me.RiverPanel7.Padding = New System.Windows.Forms.Padding(1)
        Me.RiverPanel7.Size = New System.Drawing.Size(1500, 552)
        Me.RiverPanel7.TabIndex = 1
        '
        'Panel16
        '
        Me.Panel16.Controls.Add(Me.lvMemberListTerm)
        Me.Panel16.Controls.Add(Me.Panel30)
        Me.Panel16.Controls.Add(Me.LineSplitter)
        Me.Panel16.Controls.Add(Me.Panel17)
        Me.Panel16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel16.Location = New System.Drawing.Point(1, 89)
        Me.Panel16.Name = "Panel16"
    End Sub

End Class
