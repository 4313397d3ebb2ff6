Partial Class ucSms
    Inherits RenriLia.uc00UserControl

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucSms))
        Me.btnSmsExcel.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnSmsExcel.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnSmsExcel.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnSmsExcel.SetFocusMark = True
        Me.btnSmsExcel.SetImageXGap = 0
        Me.btnSmsExcel.SetImageYGap = 0
        Me.btnSmsExcel.SetLeftRounding = True
        Me.btnSmsExcel.SetOnOff = True
        Me.btnSmsExcel.SetRightRounding = True
        Me.btnSmsExcel.SetSubTextMode = False
        Me.btnSmsExcel.SetXGap = 0
        Me.btnSmsExcel.SetYGap = 0
        Me.btnSmsExcel.Size = New System.Drawing.Size(72, 32)
        Me.btnSmsExcel.TabIndex = 3
        Me.btnSmsExcel.Text = "엑셀"
        Me.btnSmsExcel.UseVisualStyleBackColor = False
        '
        'tabSmsSend
        '
        Me.tabSmsSend.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.tabSmsSend.Controls.Add(Me.RiverPanel1)
        Me.tabSmsSend.Location = New System.Drawing.Point(4, 34)
        Me.tabSmsSend.Margin = New System.Windows.Forms.Padding(0)
        Me.tabSmsSend.Name = "tabSmsSend"
        Me.tabSmsSend.Padding = New System.Windows.Forms.Padding(5, 7, 7, 6)
        Me.tabSmsSend.Size = New System.Drawing.Size(1408, 625)
        Me.tabSmsSend.TabIndex = 0
        Me.tabSmsSend.Text = "메시지 전송"
        '
        'RiverPanel1
        '
        Me.RiverPanel1.Controls.Add(Me.lvSmsMember)
        Me.RiverPanel1.Controls.Add(Me.Label4)
        Me.RiverPanel1.Controls.Add(Me.Panel15)
        Me.RiverPanel1.Controls.Add(Me.Panel2)
        Me.RiverPanel1.Controls.Add(Me.Panel4)
        Me.RiverPanel1.Controls.Add(Me.slSmsMember)
        Me.RiverPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RiverPanel1.fnSetDiameter = 0
        Me.RiverPanel1.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.RiverPanel1.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.RiverPanel1.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.RiverPanel1.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.RiverPanel1.Location = New System.Drawing.Point(5, 7)
        Me.RiverPanel1.Name = "RiverPanel1"
        Me.RiverPanel1.Padding = New System.Windows.Forms.Padding(1)
        Me.RiverPanel1.Size = New System.Drawing.Size(1396, 612)
        Me.RiverPanel1.TabIndex = 0
        '
        'lvSmsMember
        '
        Me.lvSmsMember.AllowColumnReorder = True
        Me.lvSmsMember.AutoNoResult = True
        Me.lvSmsMember.AutoSort = True
        Me.lvSmsMember.AutoSortEndUpdate = True
        Me.lvSmsMember.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lvSmsMember.CheckBoxes = True
        Me.lvSmsMember.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.chMemberNo, Me.chMemberName, Me.chNickName, Me.chMemberGroup, Me.chMobile1, Me.chMobile2, Me.ColumnHeader29, Me.ColumnHeader1, Me.chMemberPoint, Me.chEtcInfo1, Me.chEtcInfo2, Me.ColumnHeader28})
        Me.lvSmsMember.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lvSmsMember.fnSetColumnSizeSaveTF = True
        Me.lvSmsMember.fnSetCopyTF = True
        Me.lvSmsMember.fnSetDelTF = True
        Me.lvSmsMember.fnUseFilterTF = False
        Me.lvSmsMember.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lvSmsMember.FullRowSelect = True
        Me.lvSmsMember.GridLines = True
        Me.lvSmsMember.HideSelection = False
        Me.lvSmsMember.Location = New System.Drawing.Point(370, 89)
        Me.lvSmsMember.Name = "lvSmsMember"
        Me.lvSmsMember.Size = New System.Drawing.Size(1025, 499)
        Me.lvSmsMember.TabIndex = 33
        Me.lvSmsMember.UseCompatibleStateImageBehavior = False
        Me.lvSmsMember.View = System.Windows.Forms.View.Details
        '
        'chMemberNo
        '
        Me.chMemberNo.Text = "회원번호"
        Me.chMemberNo.Width = 100
        '
        'chMemberName
        '
        Me.chMemberName.Text = "이름"
        Me.chMemberName.Width = 80
        '
        'chNickName
        '
        Me.chNickName.Text = "별명"
        Me.chNickName.Width = 80
        '
        'chMemberGroup
        '
        Me.chMemberGroup.Text = "그룹"
        Me.chMemberGroup.Width = 80
        '
        'chMobile1
        '
        Me.chMobile1.Text = "휴대폰1"
        Me.chMobile1.Width = 100
        '
        'chMobile2
        '
        Me.chMobile2.Text = "휴대폰2"
        Me.chMobile2.Width = 100
        '
        'ColumnHeader29
        '
        Me.ColumnHeader29.Text = "수신"
        Me.ColumnHeader29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader29.Width = 50
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "광고"
        Me.ColumnHeader1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader1.Width = 50
        '
        'chMemberPoint
        '
        Me.chMemberPoint.Text = "포인트"
        Me.chMemberPoint.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.chMemberPoint.Width = 80
        '
        'chEtcInfo1
        '
        Me.chEtcInfo1.Text = "기타정보1"
        Me.chEtcInfo1.Width = 100
        '
        'chEtcInfo2
        '
        Me.chEtcInfo2.Text = "기타정보2"
        Me.chEtcInfo2.Width = 100
        '
        'ColumnHeader28
        '
        Me.ColumnHeader28.Text = "최근 전송 메시지"
        Me.ColumnHeader28.Width = 300
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label4.Location = New System.Drawing.Point(369, 89)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(1, 499)
        Me.Label4.TabIndex = 35
        '
        'Panel15
        '
        Me.Panel15.Controls.Add(Me.pbUpload)
        Me.Panel15.Controls.Add(Me.UcMsgBox1)
        Me.Panel15.Controls.Add(Me.RcCheckBox1)
        Me.Panel15.Controls.Add(Me.clNoMoney)
        Me.Panel15.Controls.Add(Me.Label25)
        Me.Panel15.Controls.Add(Me.Label26)
        Me.Panel15.Controls.Add(Me.RcDottedLine2)
        Me.Panel15.Controls.Add(Me.cboSender)
        Me.Panel15.Controls.Add(Me.btnSmsSend)
        Me.Panel15.Controls.Add(Me.chkDelayTF)
        Me.Panel15.Controls.Add(Me.chkAdverTF)
        Me.Panel15.Controls.Add(Me.txtMemberCount)
        Me.Panel15.Controls.Add(Me.Label13)
        Me.Panel15.Controls.Add(Me.dtpReserveDate)
        Me.Panel15.Controls.Add(Me.chkReserveTF)
        Me.Panel15.Controls.Add(Me.dtpReserveTime)
        Me.Panel15.Controls.Add(Me.Label3)
        Me.Panel15.Controls.Add(Me.Label5)
        Me.Panel15.Controls.Add(Me.cboReceiver)
        Me.Panel15.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel15.Location = New System.Drawing.Point(1, 89)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(368, 499)
        Me.Panel15.TabIndex = 34
        '
        'pbUpload
        '
        Me.pbUpload.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pbUpload.Location = New System.Drawing.Point(0, 495)
        Me.pbUpload.Name = "pbUpload"
        Me.pbUpload.Size = New System.Drawing.Size(368, 4)
        Me.pbUpload.TabIndex = 65
        Me.pbUpload.Value = 40
        Me.pbUpload.Visible = False
        '
        'UcMsgBox1
        '
        Me.UcMsgBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UcMsgBox1.BackColor = System.Drawing.Color.White
        Me.UcMsgBox1.fnSetAdverTF = False
        Me.UcMsgBox1.fnSetContents = ""
        Me.UcMsgBox1.fnSetMsgDiv = True
        Me.UcMsgBox1.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.UcMsgBox1.Location = New System.Drawing.Point(8, 8)
        Me.UcMsgBox1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.UcMsgBox1.Name = "UcMsgBox1"
        Me.UcMsgBox1.Size = New System.Drawing.Size(352, 274)
        Me.UcMsgBox1.TabIndex = 64
        '
        'RcCheckBox1
        '
        Me.RcCheckBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.RcCheckBox1.BackColor = System.Drawing.Color.Transparent
        Me.RcCheckBox1.Checked = True
        Me.RcCheckBox1.Enabled = False
        Me.RcCheckBox1.EventEnabled = True
        Me.RcCheckBox1.fnGetText = "중복 제거"
        Me.RcCheckBox1.Location = New System.Drawing.Point(280, 430)
        Me.RcCheckBox1.Name = "RcCheckBox1"
        Me.RcCheckBox1.Size = New System.Drawing.Size(96, 23)
        Me.RcCheckBox1.TabIndex = 58
        '
        'clNoMoney
        '
        Me.clNoMoney.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.clNoMoney.BackColor = System.Drawing.Color.Transparent
        Me.clNoMoney.fnSetText = "잔액부족"
        Me.clNoMoney.Location = New System.Drawing.Point(280, 301)
        Me.clNoMoney.Name = "clNoMoney"
        Me.clNoMoney.Size = New System.Drawing.Size(80, 24)
        Me.clNoMoney.TabIndex = 57
        Me.clNoMoney.Visible = False
        '
        'Label25
        '
        Me.Label25.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label25.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label25.ForeColor = System.Drawing.Color.DimGray
        Me.Label25.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label25.Location = New System.Drawing.Point(8, 429)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(104, 24)
        Me.Label25.TabIndex = 56
        Me.Label25.Text = "전송 옵션"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label26
        '
        Me.Label26.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label26.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label26.ForeColor = System.Drawing.Color.DimGray
        Me.Label26.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label26.Location = New System.Drawing.Point(8, 397)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(104, 24)
        Me.Label26.TabIndex = 55
        Me.Label26.Text = "예약 전송"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RcDottedLine2
        '
        Me.RcDottedLine2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.RcDottedLine2.BackColor = System.Drawing.Color.Transparent
        Me.RcDottedLine2.BackgroundImage = CType(resources.GetObject("RcDottedLine2.BackgroundImage"), System.Drawing.Image)
        Me.RcDottedLine2.Location = New System.Drawing.Point(8, 285)
        Me.RcDottedLine2.Name = "RcDottedLine2"
        Me.RcDottedLine2.Size = New System.Drawing.Size(352, 9)
        Me.RcDottedLine2.TabIndex = 6
        Me.RcDottedLine2.TabStop = False
        '
        'cboSender
        '
        Me.cboSender.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cboSender.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboSender.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSender.fnSetDefaultTextColor = True
        Me.cboSender.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.cboSender.FormattingEnabled = True
        Me.cboSender.ItemHeight = 19
        Me.cboSender.Location = New System.Drawing.Point(120, 365)
        Me.cboSender.Name = "cboSender"
        Me.cboSender.Size = New System.Drawing.Size(240, 25)
        Me.cboSender.TabIndex = 12
        '
        'btnSmsSend
        '
        Me.btnSmsSend.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnSmsSend.BackColor = System.Drawing.Color.White
        Me.btnSmsSend.ForeColor = System.Drawing.Color.White
        Me.btnSmsSend.Location = New System.Drawing.Point(8, 461)
        Me.btnSmsSend.Name = "btnSmsSend"
        Me.btnSmsSend.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Style2
        Me.btnSmsSend.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnSmsSend.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnSmsSend.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnSmsSend.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnSmsSend.SetFocusMark = True
        Me.btnSmsSend.SetImageXGap = 0
        Me.btnSmsSend.SetImageYGap = 0
        Me.btnSmsSend.SetLeftRounding = True
        Me.btnSmsSend.SetOnOff = True
        Me.btnSmsSend.SetRightRounding = True
        Me.btnSmsSend.SetSubTextMode = False
        Me.btnSmsSend.SetXGap = 0
        Me.btnSmsSend.SetYGap = 0
        Me.btnSmsSend.Size = New System.Drawing.Size(352, 31)
        Me.btnSmsSend.TabIndex = 3
        Me.btnSmsSend.Text = "메시지 전송"
        Me.btnSmsSend.UseVisualStyleBackColor = False
        '
        'chkDelayTF
        '
        Me.chkDelayTF.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.chkDelayTF.BackColor = System.Drawing.Color.Transparent
        Me.chkDelayTF.Checked = False
        Me.chkDelayTF.EventEnabled = True
        Me.chkDelayTF.fnGetText = "지연 전송"
        Me.chkDelayTF.Location = New System.Drawing.Point(184, 430)
        Me.chkDelayTF.Name = "chkDelayTF"
        Me.chkDelayTF.Size = New System.Drawing.Size(96, 23)
        Me.chkDelayTF.TabIndex = 17
        '
        'chkAdverTF
        '
        Me.chkAdverTF.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.chkAdverTF.BackColor = System.Drawing.Color.Transparent
        Me.chkAdverTF.Checked = False
        Me.chkAdverTF.EventEnabled = True
        Me.chkAdverTF.fnGetText = "광고"
        Me.chkAdverTF.Location = New System.Drawing.Point(120, 430)
        Me.chkAdverTF.Name = "chkAdverTF"
        Me.chkAdverTF.Size = New System.Drawing.Size(64, 23)
        Me.chkAdverTF.TabIndex = 16
        '
        'txtMemberCount
        '
        Me.txtMemberCount.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtMemberCount.BackColor = System.Drawing.Color.Transparent
        Me.txtMemberCount.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtMemberCount.ForeColor = System.Drawing.Color.SteelBlue
        Me.txtMemberCount.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtMemberCount.Location = New System.Drawing.Point(120, 301)
        Me.txtMemberCount.Name = "txtMemberCount"
        Me.txtMemberCount.Size = New System.Drawing.Size(240, 24)
        Me.txtMemberCount.TabIndex = 8
        Me.txtMemberCount.Text = "0명"
        Me.txtMemberCount.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label13.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label13.ForeColor = System.Drawing.Color.DimGray
        Me.Label13.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label13.Location = New System.Drawing.Point(8, 301)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(104, 24)
        Me.Label13.TabIndex = 7
        Me.Label13.Text = "선택 인원"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'dtpReserveDate
        '
        Me.dtpReserveDate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dtpReserveDate.Enabled = False
        Me.dtpReserveDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpReserveDate.Location = New System.Drawing.Point(144, 397)
        Me.dtpReserveDate.Name = "dtpReserveDate"
        Me.dtpReserveDate.Size = New System.Drawing.Size(96, 25)
        Me.dtpReserveDate.TabIndex = 14
        '
        'chkReserveTF
        '
        Me.chkReserveTF.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.chkReserveTF.BackColor = System.Drawing.Color.Transparent
        Me.chkReserveTF.Checked = False
        Me.chkReserveTF.EventEnabled = True
        Me.chkReserveTF.fnGetText = " "
        Me.chkReserveTF.Location = New System.Drawing.Point(120, 398)
        Me.chkReserveTF.Name = "chkReserveTF"
        Me.chkReserveTF.Size = New System.Drawing.Size(48, 23)
        Me.chkReserveTF.TabIndex = 13
        '
        'dtpReserveTime
        '
        Me.dtpReserveTime.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dtpReserveTime.CustomFormat = "tt hh시 mm분"
        Me.dtpReserveTime.Enabled = False
        Me.dtpReserveTime.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpReserveTime.Location = New System.Drawing.Point(248, 397)
        Me.dtpReserveTime.Name = "dtpReserveTime"
        Me.dtpReserveTime.ShowUpDown = True
        Me.dtpReserveTime.Size = New System.Drawing.Size(112, 25)
        Me.dtpReserveTime.TabIndex = 15
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label3.ForeColor = System.Drawing.Color.DimGray
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(8, 333)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(104, 24)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "받는 사람"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label5.ForeColor = System.Drawing.Color.DimGray
        Me.Label5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.Location = New System.Drawing.Point(8, 365)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(104, 24)
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "보내는 사람"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboReceiver
        '
        Me.cboReceiver.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cboReceiver.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboReceiver.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboReceiver.fnSetDefaultTextColor = False
        Me.cboReceiver.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboReceiver.ItemHeight = 19
        Me.cboReceiver.Location = New System.Drawing.Point(120, 333)
        Me.cboReceiver.Name = "cboReceiver"
        Me.cboReceiver.Size = New System.Drawing.Size(240, 25)
        Me.cboReceiver.TabIndex = 10
        '
        'Panel2
        '
        Me.Panel2.BackgroundImage = My.Resources.Resources.tab_search
        Me.Panel2.Controls.Add(Me.btnMemberSearchDetailAll)
        Me.Panel2.Controls.Add(Me.cboMarketingTF)
        Me.Panel2.Controls.Add(Me.cboMemberTag)
        Me.Panel2.Controls.Add(Me.cboMemberStatus)
        Me.Panel2.Controls.Add(Me.btnKeywordSearch)
        Me.Panel2.Controls.Add(Me.txtSearchKeyword)
        Me.Panel2.Controls.Add(Me.cboUserName)
        Me.Panel2.Controls.Add(Me.cboMemberGroup)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(1, 49)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1394, 40)
        Me.Panel2.TabIndex = 1
        '
        'btnMemberSearchDetailAll
        '
        Me.btnMemberSearchDetailAll.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnMemberSearchDetailAll.ForeColor = System.Drawing.Color.Black
        Me.btnMemberSearchDetailAll.Image = My.Resources.Resources.magnifier_zoom_in
        Me.btnMemberSearchDetailAll.Location = New System.Drawing.Point(848, 8)
        Me.btnMemberSearchDetailAll.Name = "btnMemberSearchDetailAll"
        Me.btnMemberSearchDetailAll.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Style6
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
        Me.btnMemberSearchDetailAll.TabIndex = 12
        Me.btnMemberSearchDetailAll.Text = "상세 검색"
        Me.btnMemberSearchDetailAll.UseVisualStyleBackColor = False
        '
        'cboMarketingTF
        '
        Me.cboMarketingTF.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboMarketingTF.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMarketingTF.fnSetDefaultTextColor = True
        Me.cboMarketingTF.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboMarketingTF.ItemHeight = 19
        Me.cboMarketingTF.Location = New System.Drawing.Point(520, 8)
        Me.cboMarketingTF.Name = "cboMarketingTF"
        Me.cboMarketingTF.Size = New System.Drawing.Size(120, 25)
        Me.cboMarketingTF.TabIndex = 10
        '
        'cboMemberTag
        '
        Me.cboMemberTag.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboMemberTag.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMemberTag.fnSetDefaultTextColor = True
        Me.cboMemberTag.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboMemberTag.ItemHeight = 19
        Me.cboMemberTag.Location = New System.Drawing.Point(264, 8)
        Me.cboMemberTag.Name = "cboMemberTag"
        Me.cboMemberTag.Size = New System.Drawing.Size(120, 25)
        Me.cboMemberTag.TabIndex = 2
        '
        'cboMemberStatus
        '
        Me.cboMemberStatus.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboMemberStatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMemberStatus.fnSetDefaultTextColor = False
        Me.cboMemberStatus.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboMemberStatus.ItemHeight = 19
        Me.cboMemberStatus.Location = New System.Drawing.Point(8, 8)
        Me.cboMemberStatus.Name = "cboMemberStatus"
        Me.cboMemberStatus.Size = New System.Drawing.Size(120, 25)
        Me.cboMemberStatus.TabIndex = 0
        '
        'btnKeywordSearch
        '
        Me.btnKeywordSearch.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnKeywordSearch.ForeColor = System.Drawing.Color.Black
        Me.btnKeywordSearch.Image = My.Resources.Resources.magnifier
        Me.btnKeywordSearch.Location = New System.Drawing.Point(776, 8)
        Me.btnKeywordSearch.Name = "btnKeywordSearch"
        Me.btnKeywordSearch.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Style6
        Me.btnKeywordSearch.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnKeywordSearch.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnKeywordSearch.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnKeywordSearch.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnKeywordSearch.SetFocusMark = True
        Me.btnKeywordSearch.SetImageXGap = 0
        Me.btnKeywordSearch.SetImageYGap = 0
        Me.btnKeywordSearch.SetLeftRounding = True
        Me.btnKeywordSearch.SetOnOff = True
        Me.btnKeywordSearch.SetRightRounding = True
        Me.btnKeywordSearch.SetSubTextMode = False
        Me.btnKeywordSearch.SetXGap = 0
        Me.btnKeywordSearch.SetYGap = 0
        Me.btnKeywordSearch.Size = New System.Drawing.Size(64, 25)
        Me.btnKeywordSearch.TabIndex = 9
        Me.btnKeywordSearch.Text = "찾기"
        Me.btnKeywordSearch.UseVisualStyleBackColor = False
        '
        'txtSearchKeyword
        '
        Me.txtSearchKeyword.BackColor = System.Drawing.Color.White
        Me.txtSearchKeyword.ForeColor = System.Drawing.Color.Black
        Me.txtSearchKeyword.Location = New System.Drawing.Point(648, 8)
        Me.txtSearchKeyword.MaxLength = 40
        Me.txtSearchKeyword.Name = "txtSearchKeyword"
        Me.txtSearchKeyword.SetBackColor = System.Drawing.Color.White
        Me.txtSearchKeyword.SetBackColorChange = True
        Me.txtSearchKeyword.SetEnterToTabTF = False
        Me.txtSearchKeyword.SetForeColor = System.Drawing.Color.Black
        Me.txtSearchKeyword.SetInputAutoComma = False
        Me.txtSearchKeyword.SetInputDecimalPoint = False
        Me.txtSearchKeyword.SetInputMinus = False
        Me.txtSearchKeyword.SetInputNumber = False
        Me.txtSearchKeyword.SetInputPlus = False
        Me.txtSearchKeyword.Size = New System.Drawing.Size(120, 25)
        Me.txtSearchKeyword.TabIndex = 8
        Me.txtSearchKeyword.TextDefault = "검색어"
        '
        'cboUserName
        '
        Me.cboUserName.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboUserName.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboUserName.fnSetDefaultTextColor = True
        Me.cboUserName.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboUserName.ItemHeight = 19
        Me.cboUserName.Location = New System.Drawing.Point(392, 8)
        Me.cboUserName.Name = "cboUserName"
        Me.cboUserName.Size = New System.Drawing.Size(120, 25)
        Me.cboUserName.TabIndex = 3
        '
        'cboMemberGroup
        '
        Me.cboMemberGroup.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboMemberGroup.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMemberGroup.fnSetDefaultTextColor = True
        Me.cboMemberGroup.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboMemberGroup.ItemHeight = 19
        Me.cboMemberGroup.Location = New System.Drawing.Point(136, 8)
        Me.cboMemberGroup.Name = "cboMemberGroup"
        Me.cboMemberGroup.Size = New System.Drawing.Size(120, 25)
        Me.cboMemberGroup.TabIndex = 1
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.DarkGray
        Me.Panel4.BackgroundImage = My.Resources.Resources.back_buttons
        Me.Panel4.Controls.Add(Me.Label37)
        Me.Panel4.Controls.Add(Me.btnAutoReleaseDenyMarketing)
        Me.Panel4.Controls.Add(Me.btnAutoReleaseDeny)
        Me.Panel4.Controls.Add(Me.Label20)
        Me.Panel4.Controls.Add(Me.btnMemberPopup)
        Me.Panel4.Controls.Add(Me.btnSenderList)
        Me.Panel4.Controls.Add(Me.btnSelectReverse)
        Me.Panel4.Controls.Add(Me.btnDeSelectAll)
        Me.Panel4.Controls.Add(Me.btnSelectAll)
        Me.Panel4.Controls.Add(Me.btnSavedMessage)
        Me.Panel4.Controls.Add(Me.Label9)
        Me.Panel4.Controls.Add(Me.btnAutoCheckParent)
        Me.Panel4.Controls.Add(Me.btnAutoCheckMember)
        Me.Panel4.Controls.Add(Me.btnSmsRecharge)
        Me.Panel4.Controls.Add(Me.btnSmsSendRefresh)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel4.Location = New System.Drawing.Point(1, 1)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(1394, 48)
        Me.Panel4.TabIndex = 0
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label37.Image = CType(resources.GetObject("Label37.Image"), System.Drawing.Image)
        Me.Label37.Location = New System.Drawing.Point(800, 8)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(8, 32)
        Me.Label37.TabIndex = 17
        '
        'btnAutoReleaseDenyMarketing
        '
        Me.btnAutoReleaseDenyMarketing.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnAutoReleaseDenyMarketing.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Style0
        Me.btnAutoReleaseDenyMarketing.fnHelpButton = False
        Me.btnAutoReleaseDenyMarketing.fnRightPadding = 0
        Me.btnAutoReleaseDenyMarketing.fnSoftButton = True
        Me.btnAutoReleaseDenyMarketing.Location = New System.Drawing.Point(448, 8)
        Me.btnAutoReleaseDenyMarketing.Name = "btnAutoReleaseDenyMarketing"
        Me.btnAutoReleaseDenyMarketing.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Style0
        Me.btnAutoReleaseDenyMarketing.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnAutoReleaseDenyMarketing.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnAutoReleaseDenyMarketing.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnAutoReleaseDenyMarketing.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnAutoReleaseDenyMarketing.SetFocusMark = True
        Me.btnAutoReleaseDenyMarketing.SetImageXGap = 0
        Me.btnAutoReleaseDenyMarketing.SetImageYGap = 0
        Me.btnAutoReleaseDenyMarketing.SetLeftRounding = True
        Me.btnAutoReleaseDenyMarketing.SetOnOff = True
        Me.btnAutoReleaseDenyMarketing.SetRightRounding = True
        Me.btnAutoReleaseDenyMarketing.SetSubTextMode = False
        Me.btnAutoReleaseDenyMarketing.SetXGap = 0
        Me.btnAutoReleaseDenyMarketing.SetYGap = 0
        Me.btnAutoReleaseDenyMarketing.Size = New System.Drawing.Size(88, 32)
        Me.btnAutoReleaseDenyMarketing.TabIndex = 8
        Me.btnAutoReleaseDenyMarketing.Text = "광고거부제외"
        Me.btnAutoReleaseDenyMarketing.UseVisualStyleBackColor = False
        '
        'btnAutoReleaseDeny
        '
        Me.btnAutoReleaseDeny.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnAutoReleaseDeny.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Style0
        Me.btnAutoReleaseDeny.fnHelpButton = False
        Me.btnAutoReleaseDeny.fnRightPadding = 0
        Me.btnAutoReleaseDeny.fnSoftButton = True
        Me.btnAutoReleaseDeny.Location = New System.Drawing.Point(352, 8)
        Me.btnAutoReleaseDeny.Name = "btnAutoReleaseDeny"
        Me.btnAutoReleaseDeny.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Style0
        Me.btnAutoReleaseDeny.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnAutoReleaseDeny.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnAutoReleaseDeny.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnAutoReleaseDeny.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnAutoReleaseDeny.SetFocusMark = True
        Me.btnAutoReleaseDeny.SetImageXGap = 0
        Me.btnAutoReleaseDeny.SetImageYGap = 0
        Me.btnAutoReleaseDeny.SetLeftRounding = True
        Me.btnAutoReleaseDeny.SetOnOff = True
        Me.btnAutoReleaseDeny.SetRightRounding = True
        Me.btnAutoReleaseDeny.SetSubTextMode = False
        Me.btnAutoReleaseDeny.SetXGap = 0
        Me.btnAutoReleaseDeny.SetYGap = 0
        Me.btnAutoReleaseDeny.Size = New System.Drawing.Size(88, 32)
        Me.btnAutoReleaseDeny.TabIndex = 7
        Me.btnAutoReleaseDeny.Text = "수신거부제외"
        Me.btnAutoReleaseDeny.UseVisualStyleBackColor = False
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label20.Image = CType(resources.GetObject("Label20.Image"), System.Drawing.Image)
        Me.Label20.Location = New System.Drawing.Point(144, 8)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(8, 32)
        Me.Label20.TabIndex = 2
        '
        'btnMemberPopup
        '
        Me.btnMemberPopup.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnMemberPopup.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Style3
        Me.btnMemberPopup.fnHelpButton = False
        Me.btnMemberPopup.fnRightPadding = 0
        Me.btnMemberPopup.fnSoftButton = True
        Me.btnMemberPopup.Image = My.Resources.Resources.application_double
        Me.btnMemberPopup.Location = New System.Drawing.Point(48, 8)
        Me.btnMemberPopup.Name = "btnMemberPopup"
        Me.btnMemberPopup.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Style0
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
        Me.btnMemberPopup.UseVisualStyleBackColor = False
        '
        'btnSenderList
        '
        Me.btnSenderList.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnSenderList.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Style2
        Me.btnSenderList.fnHelpButton = False
        Me.btnSenderList.fnRightPadding = 0
        Me.btnSenderList.fnSoftButton = True
        Me.btnSenderList.Location = New System.Drawing.Point(1008, 8)
        Me.btnSenderList.Name = "btnSenderList"
        Me.btnSenderList.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Style0
        Me.btnSenderList.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnSenderList.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnSenderList.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnSenderList.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnSenderList.SetFocusMark = True
        Me.btnSenderList.SetImageXGap = 0
        Me.btnSenderList.SetImageYGap = 0
        Me.btnSenderList.SetLeftRounding = True
        Me.btnSenderList.SetOnOff = True
        Me.btnSenderList.SetRightRounding = True
        Me.btnSenderList.SetSubTextMode = False
        Me.btnSenderList.SetXGap = 0
        Me.btnSenderList.SetYGap = 0
        Me.btnSenderList.Size = New System.Drawing.Size(96, 32)
        Me.btnSenderList.TabIndex = 16
        Me.btnSenderList.Text = "발신번호 등록"
        Me.btnSenderList.UseVisualStyleBackColor = False
        '
        'btnSelectReverse
        '
        Me.btnSelectReverse.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnSelectReverse.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Style1
        Me.btnSelectReverse.fnHelpButton = False
        Me.btnSelectReverse.fnRightPadding = 0
        Me.btnSelectReverse.fnSoftButton = True
        Me.btnSelectReverse.Location = New System.Drawing.Point(720, 8)
        Me.btnSelectReverse.Name = "btnSelectReverse"
        Me.btnSelectReverse.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Style0
        Me.btnSelectReverse.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnSelectReverse.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnSelectReverse.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnSelectReverse.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnSelectReverse.SetFocusMark = True
        Me.btnSelectReverse.SetImageXGap = 0
        Me.btnSelectReverse.SetImageYGap = 0
        Me.btnSelectReverse.SetLeftRounding = True
        Me.btnSelectReverse.SetOnOff = True
        Me.btnSelectReverse.SetRightRounding = True
        Me.btnSelectReverse.SetSubTextMode = False
        Me.btnSelectReverse.SetXGap = 0
        Me.btnSelectReverse.SetYGap = 0
        Me.btnSelectReverse.Size = New System.Drawing.Size(72, 32)
        Me.btnSelectReverse.TabIndex = 12
        Me.btnSelectReverse.Text = "선택 반전"
        Me.btnSelectReverse.UseVisualStyleBackColor = False
        '
        'btnDeSelectAll
        '
        Me.btnDeSelectAll.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnDeSelectAll.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Style1
        Me.btnDeSelectAll.fnHelpButton = False
        Me.btnDeSelectAll.fnRightPadding = 0
        Me.btnDeSelectAll.fnSoftButton = True
        Me.btnDeSelectAll.Location = New System.Drawing.Point(640, 8)
        Me.btnDeSelectAll.Name = "btnDeSelectAll"
        Me.btnDeSelectAll.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Style0
        Me.btnDeSelectAll.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnDeSelectAll.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnDeSelectAll.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnDeSelectAll.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnDeSelectAll.SetFocusMark = True
        Me.btnDeSelectAll.SetImageXGap = 0
        Me.btnDeSelectAll.SetImageYGap = 0
        Me.btnDeSelectAll.SetLeftRounding = True
        Me.btnDeSelectAll.SetOnOff = True
        Me.btnDeSelectAll.SetRightRounding = True
        Me.btnDeSelectAll.SetSubTextMode = False
        Me.btnDeSelectAll.SetXGap = 0
        Me.btnDeSelectAll.SetYGap = 0
        Me.btnDeSelectAll.Size = New System.Drawing.Size(72, 32)
        Me.btnDeSelectAll.TabIndex = 11
        Me.btnDeSelectAll.Text = "전체 해제"
        Me.btnDeSelectAll.UseVisualStyleBackColor = False
        '
        'btnSelectAll
        '
        Me.btnSelectAll.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnSelectAll.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Style1
        Me.btnSelectAll.fnHelpButton = False
        Me.btnSelectAll.fnRightPadding = 0
        Me.btnSelectAll.fnSoftButton = True
        Me.btnSelectAll.Location = New System.Drawing.Point(560, 8)
        Me.btnSelectAll.Name = "btnSelectAll"
        Me.btnSelectAll.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Style0
        Me.btnSelectAll.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnSelectAll.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnSelectAll.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnSelectAll.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnSelectAll.SetFocusMark = True
        Me.btnSelectAll.SetImageXGap = 0
        Me.btnSelectAll.SetImageYGap = 0
        Me.btnSelectAll.SetLeftRounding = True
        Me.btnSelectAll.SetOnOff = True
        Me.btnSelectAll.SetRightRounding = True
        Me.btnSelectAll.SetSubTextMode = False
        Me.btnSelectAll.SetXGap = 0
        Me.btnSelectAll.SetYGap = 0
        Me.btnSelectAll.Size = New System.Drawing.Size(72, 32)
        Me.btnSelectAll.TabIndex = 10
        Me.btnSelectAll.Text = "전체 선택"
        Me.btnSelectAll.UseVisualStyleBackColor = False
        '
        'btnSavedMessage
        '
        Me.btnSavedMessage.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnSavedMessage.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Style2
        Me.btnSavedMessage.fnHelpButton = False
        Me.btnSavedMessage.fnRightPadding = 0
        Me.btnSavedMessage.fnSoftButton = True
        Me.btnSavedMessage.Location = New System.Drawing.Point(816, 8)
        Me.btnSavedMessage.Name = "btnSavedMessage"
        Me.btnSavedMessage.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Style0
        Me.btnSavedMessage.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnSavedMessage.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnSavedMessage.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnSavedMessage.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnSavedMessage.SetFocusMark = True
        Me.btnSavedMessage.SetImageXGap = 0
        Me.btnSavedMessage.SetImageYGap = 0
        Me.btnSavedMessage.SetLeftRounding = True
        Me.btnSavedMessage.SetOnOff = True
        Me.btnSavedMessage.SetRightRounding = True
        Me.btnSavedMessage.SetSubTextMode = False
        Me.btnSavedMessage.SetXGap = 0
        Me.btnSavedMessage.SetYGap = 0
        Me.btnSavedMessage.Size = New System.Drawing.Size(88, 32)
        Me.btnSavedMessage.TabIndex = 13
        Me.btnSavedMessage.Text = "저장 메시지"
        Me.btnSavedMessage.UseVisualStyleBackColor = False
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label9.Image = CType(resources.GetObject("Label9.Image"), System.Drawing.Image)
        Me.Label9.Location = New System.Drawing.Point(544, 8)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(8, 32)
        Me.Label9.TabIndex = 9
        '
        'btnAutoCheckParent
        '
        Me.btnAutoCheckParent.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnAutoCheckParent.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Style0
        Me.btnAutoCheckParent.fnHelpButton = False
        Me.btnAutoCheckParent.fnRightPadding = 0
        Me.btnAutoCheckParent.fnSoftButton = True
        Me.btnAutoCheckParent.Location = New System.Drawing.Point(256, 8)
        Me.btnAutoCheckParent.Name = "btnAutoCheckParent"
        Me.btnAutoCheckParent.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Style0
        Me.btnAutoCheckParent.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnAutoCheckParent.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnAutoCheckParent.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnAutoCheckParent.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnAutoCheckParent.SetFocusMark = True
        Me.btnAutoCheckParent.SetImageXGap = 0
        Me.btnAutoCheckParent.SetImageYGap = 0
        Me.btnAutoCheckParent.SetLeftRounding = True
        Me.btnAutoCheckParent.SetOnOff = True
        Me.btnAutoCheckParent.SetRightRounding = True
        Me.btnAutoCheckParent.SetSubTextMode = False
        Me.btnAutoCheckParent.SetXGap = 0
        Me.btnAutoCheckParent.SetYGap = 0
        Me.btnAutoCheckParent.Size = New System.Drawing.Size(88, 32)
        Me.btnAutoCheckParent.TabIndex = 6
        Me.btnAutoCheckParent.Text = "휴대폰2선택"
        Me.btnAutoCheckParent.UseVisualStyleBackColor = False
        '
        'btnAutoCheckMember
        '
        Me.btnAutoCheckMember.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnAutoCheckMember.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Style0
        Me.btnAutoCheckMember.fnHelpButton = False
        Me.btnAutoCheckMember.fnRightPadding = 0
        Me.btnAutoCheckMember.fnSoftButton = True
        Me.btnAutoCheckMember.Location = New System.Drawing.Point(160, 8)
        Me.btnAutoCheckMember.Name = "btnAutoCheckMember"
        Me.btnAutoCheckMember.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Style0
        Me.btnAutoCheckMember.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnAutoCheckMember.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnAutoCheckMember.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnAutoCheckMember.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnAutoCheckMember.SetFocusMark = True
        Me.btnAutoCheckMember.SetImageXGap = 0
        Me.btnAutoCheckMember.SetImageYGap = 0
        Me.btnAutoCheckMember.SetLeftRounding = True
        Me.btnAutoCheckMember.SetOnOff = True
        Me.btnAutoCheckMember.SetRightRounding = True
        Me.btnAutoCheckMember.SetSubTextMode = False
        Me.btnAutoCheckMember.SetXGap = 0
        Me.btnAutoCheckMember.SetYGap = 0
        Me.btnAutoCheckMember.Size = New System.Drawing.Size(88, 32)
        Me.btnAutoCheckMember.TabIndex = 5
        Me.btnAutoCheckMember.Text = "휴대폰1선택"
        Me.btnAutoCheckMember.UseVisualStyleBackColor = False
        '
        'btnSmsRecharge
        '
        Me.btnSmsRecharge.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnSmsRecharge.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Style2
        Me.btnSmsRecharge.fnHelpButton = False
        Me.btnSmsRecharge.fnRightPadding = 0
        Me.btnSmsRecharge.fnSoftButton = True
        Me.btnSmsRecharge.Location = New System.Drawing.Point(912, 8)
        Me.btnSmsRecharge.Name = "btnSmsRecharge"
        Me.btnSmsRecharge.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Style0
        Me.btnSmsRecharge.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnSmsRecharge.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnSmsRecharge.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnSmsRecharge.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnSmsRecharge.SetFocusMark = True
        Me.btnSmsRecharge.SetImageXGap = 0
        Me.btnSmsRecharge.SetImageYGap = 0
    End Sub

End Class
