Partial Class ucReserveList
    Inherits RenriLia.uc00UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucReserveList))
        Me.btnOutReserveModify.Location = New System.Drawing.Point(256, 8)
        Me.btnOutReserveModify.Name = "btnOutReserveModify"
        Me.btnOutReserveModify.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Normal
        Me.btnOutReserveModify.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnOutReserveModify.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnOutReserveModify.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnOutReserveModify.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnOutReserveModify.SetFocusMark = True
        Me.btnOutReserveModify.SetImageXGap = 0
        Me.btnOutReserveModify.SetImageYGap = 0
        Me.btnOutReserveModify.SetLeftRounding = True
        Me.btnOutReserveModify.SetOnOff = True
        Me.btnOutReserveModify.SetRightRounding = True
        Me.btnOutReserveModify.SetSubTextMode = False
        Me.btnOutReserveModify.SetXGap = 0
        Me.btnOutReserveModify.SetYGap = 0
        Me.btnOutReserveModify.Size = New System.Drawing.Size(72, 32)
        Me.btnOutReserveModify.TabIndex = 3
        Me.btnOutReserveModify.Text = "예약 수정"
        Me.btnOutReserveModify.UseVisualStyleBackColor = False
        '
        'btnOutRefresh
        '
        Me.btnOutRefresh.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnOutRefresh.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.EtcB
        Me.btnOutRefresh.fnHelpButton = False
        Me.btnOutRefresh.fnRightPadding = 0
        Me.btnOutRefresh.fnSoftButton = True
        Me.btnOutRefresh.Image = My.Resources.Resources.arrow_refresh
        Me.btnOutRefresh.Location = New System.Drawing.Point(8, 8)
        Me.btnOutRefresh.Name = "btnOutRefresh"
        Me.btnOutRefresh.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Normal
        Me.btnOutRefresh.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnOutRefresh.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnOutRefresh.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnOutRefresh.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnOutRefresh.SetFocusMark = True
        Me.btnOutRefresh.SetImageXGap = 0
        Me.btnOutRefresh.SetImageYGap = 0
        Me.btnOutRefresh.SetLeftRounding = True
        Me.btnOutRefresh.SetOnOff = True
        Me.btnOutRefresh.SetRightRounding = True
        Me.btnOutRefresh.SetSubTextMode = False
        Me.btnOutRefresh.SetXGap = 0
        Me.btnOutRefresh.SetYGap = 0
        Me.btnOutRefresh.Size = New System.Drawing.Size(32, 32)
        Me.btnOutRefresh.TabIndex = 0
        Me.btnOutRefresh.Text = " "
        Me.btnOutRefresh.UseVisualStyleBackColor = False
        '
        'tabWeek
        '
        Me.tabWeek.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.tabWeek.Controls.Add(Me.RiverPanel4)
        Me.tabWeek.Location = New System.Drawing.Point(4, 34)
        Me.tabWeek.Margin = New System.Windows.Forms.Padding(0)
        Me.tabWeek.Name = "tabWeek"
        Me.tabWeek.Padding = New System.Windows.Forms.Padding(5, 7, 7, 6)
        Me.tabWeek.Size = New System.Drawing.Size(1326, 565)
        Me.tabWeek.TabIndex = 3
        Me.tabWeek.Text = "주간 현황"
        '
        'RiverPanel4
        '
        Me.RiverPanel4.Controls.Add(Me.dayWeek)
        Me.RiverPanel4.Controls.Add(Me.Panel7)
        Me.RiverPanel4.Controls.Add(Me.Panel8)
        Me.RiverPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RiverPanel4.fnSetDiameter = 0
        Me.RiverPanel4.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.RiverPanel4.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.RiverPanel4.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.RiverPanel4.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.RiverPanel4.Location = New System.Drawing.Point(5, 7)
        Me.RiverPanel4.Name = "RiverPanel4"
        Me.RiverPanel4.Padding = New System.Windows.Forms.Padding(1)
        Me.RiverPanel4.Size = New System.Drawing.Size(1314, 552)
        Me.RiverPanel4.TabIndex = 3
        '
        'dayWeek
        '
        Me.dayWeek.ArrangeOverlaps = True
        Me.dayWeek.Date = New Date(0L)
        Me.dayWeek.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dayWeek.HeaderNames = New String(-1) {}
        Me.dayWeek.Location = New System.Drawing.Point(1, 89)
        Me.dayWeek.Name = "dayWeek"
        Me.dayWeek.NumOfColumn = 7
        Me.dayWeek.RenderWorkingHoursOnly = True
        Me.dayWeek.Show24TF = True
        Me.dayWeek.ShowDay = True
        Me.dayWeek.Size = New System.Drawing.Size(1312, 462)
        Me.dayWeek.TabIndex = 33
        Me.dayWeek.Text = "DayScheduleControl1"
        Me.dayWeek.WorkEndHour = 0
        Me.dayWeek.WorkStartHour = 0
        '
        'Panel7
        '
        Me.Panel7.BackgroundImage = My.Resources.Resources.tab_search
        Me.Panel7.Controls.Add(Me.chkReserveCancelWeek)
        Me.Panel7.Controls.Add(Me.cboReserveRoomNameWeek)
        Me.Panel7.Controls.Add(Me.btnSearchKeywordWeek)
        Me.Panel7.Controls.Add(Me.dtpWeekDate)
        Me.Panel7.Controls.Add(Me.cboReserveUserNameWeek)
        Me.Panel7.Controls.Add(Me.cboReserveTypeWeek)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel7.Location = New System.Drawing.Point(1, 49)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(1312, 40)
        Me.Panel7.TabIndex = 1
        '
        'chkReserveCancelWeek
        '
        Me.chkReserveCancelWeek.BackColor = System.Drawing.Color.Transparent
        Me.chkReserveCancelWeek.Checked = True
        Me.chkReserveCancelWeek.EventEnabled = True
        Me.chkReserveCancelWeek.fnGetText = "취소·부도 보기"
        Me.chkReserveCancelWeek.Location = New System.Drawing.Point(768, 9)
        Me.chkReserveCancelWeek.Name = "chkReserveCancelWeek"
        Me.chkReserveCancelWeek.Size = New System.Drawing.Size(150, 23)
        Me.chkReserveCancelWeek.TabIndex = 12
        '
        'cboReserveRoomNameWeek
        '
        Me.cboReserveRoomNameWeek.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboReserveRoomNameWeek.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboReserveRoomNameWeek.fnSetDefaultTextColor = True
        Me.cboReserveRoomNameWeek.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboReserveRoomNameWeek.ItemHeight = 19
        Me.cboReserveRoomNameWeek.Location = New System.Drawing.Point(568, 8)
        Me.cboReserveRoomNameWeek.Name = "cboReserveRoomNameWeek"
        Me.cboReserveRoomNameWeek.Size = New System.Drawing.Size(120, 25)
        Me.cboReserveRoomNameWeek.TabIndex = 11
        '
        'btnSearchKeywordWeek
        '
        Me.btnSearchKeywordWeek.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnSearchKeywordWeek.ForeColor = System.Drawing.Color.Black
        Me.btnSearchKeywordWeek.Image = My.Resources.Resources.magnifier
        Me.btnSearchKeywordWeek.Location = New System.Drawing.Point(696, 8)
        Me.btnSearchKeywordWeek.Name = "btnSearchKeywordWeek"
        Me.btnSearchKeywordWeek.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Black
        Me.btnSearchKeywordWeek.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnSearchKeywordWeek.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnSearchKeywordWeek.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnSearchKeywordWeek.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnSearchKeywordWeek.SetFocusMark = True
        Me.btnSearchKeywordWeek.SetImageXGap = 0
        Me.btnSearchKeywordWeek.SetImageYGap = 0
        Me.btnSearchKeywordWeek.SetLeftRounding = True
        Me.btnSearchKeywordWeek.SetOnOff = True
        Me.btnSearchKeywordWeek.SetRightRounding = True
        Me.btnSearchKeywordWeek.SetSubTextMode = False
        Me.btnSearchKeywordWeek.SetXGap = 0
        Me.btnSearchKeywordWeek.SetYGap = 0
        Me.btnSearchKeywordWeek.Size = New System.Drawing.Size(64, 25)
        Me.btnSearchKeywordWeek.TabIndex = 10
        Me.btnSearchKeywordWeek.Text = "찾기"
        Me.btnSearchKeywordWeek.UseVisualStyleBackColor = False
        '
        'dtpWeekDate
        '
        Me.dtpWeekDate.BackColor = System.Drawing.Color.White
        Me.dtpWeekDate.fnSetFastDateView = True
        Me.dtpWeekDate.fnSetViewMode = RiverControl.rcDateTermSearch.ViewMode.Week
        Me.dtpWeekDate.Location = New System.Drawing.Point(8, 8)
        Me.dtpWeekDate.Name = "dtpWeekDate"
        Me.dtpWeekDate.Size = New System.Drawing.Size(304, 25)
        Me.dtpWeekDate.TabIndex = 9
        '
        'cboReserveUserNameWeek
        '
        Me.cboReserveUserNameWeek.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboReserveUserNameWeek.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboReserveUserNameWeek.fnSetDefaultTextColor = True
        Me.cboReserveUserNameWeek.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboReserveUserNameWeek.ItemHeight = 19
        Me.cboReserveUserNameWeek.Location = New System.Drawing.Point(440, 8)
        Me.cboReserveUserNameWeek.Name = "cboReserveUserNameWeek"
        Me.cboReserveUserNameWeek.Size = New System.Drawing.Size(120, 25)
        Me.cboReserveUserNameWeek.TabIndex = 8
        '
        'cboReserveTypeWeek
        '
        Me.cboReserveTypeWeek.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboReserveTypeWeek.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboReserveTypeWeek.fnSetDefaultTextColor = True
        Me.cboReserveTypeWeek.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboReserveTypeWeek.ItemHeight = 19
        Me.cboReserveTypeWeek.Location = New System.Drawing.Point(312, 8)
        Me.cboReserveTypeWeek.Name = "cboReserveTypeWeek"
        Me.cboReserveTypeWeek.Size = New System.Drawing.Size(120, 25)
        Me.cboReserveTypeWeek.TabIndex = 4
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel8.BackgroundImage = My.Resources.Resources.back_buttons
        Me.Panel8.Controls.Add(Me.btnReserveWeekClose)
        Me.Panel8.Controls.Add(Me.btnWeekPaymentServiceAdd)
        Me.Panel8.Controls.Add(Me.btnWeekPrint)
        Me.Panel8.Controls.Add(Me.btnWeekReserveStatus)
        Me.Panel8.Controls.Add(Me.btnReserveStatusWeek)
        Me.Panel8.Controls.Add(Me.Label11)
        Me.Panel8.Controls.Add(Me.btnMemberPopupWeek)
        Me.Panel8.Controls.Add(Me.btnWeekReserveAddNew)
        Me.Panel8.Controls.Add(Me.btnWeekSms)
        Me.Panel8.Controls.Add(Me.btnWeekCounselAdd)
        Me.Panel8.Controls.Add(Me.btnWeekPaymentAdd)
        Me.Panel8.Controls.Add(Me.Label7)
        Me.Panel8.Controls.Add(Me.btnWeekReserveAdd)
        Me.Panel8.Controls.Add(Me.Label8)
        Me.Panel8.Controls.Add(Me.btnWeekReserveRemove)
        Me.Panel8.Controls.Add(Me.btnWeekReserveModify)
        Me.Panel8.Controls.Add(Me.btnWeekRefresh)
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel8.Location = New System.Drawing.Point(1, 1)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(1312, 48)
        Me.Panel8.TabIndex = 0
        '
        'btnReserveWeekClose
        '
        Me.btnReserveWeekClose.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Delete
        Me.btnReserveWeekClose.fnHelpButton = False
        Me.btnReserveWeekClose.fnRightPadding = 0
        Me.btnReserveWeekClose.fnSoftButton = True
        Me.btnReserveWeekClose.Location = New System.Drawing.Point(976, 8)
        Me.btnReserveWeekClose.Name = "btnReserveWeekClose"
        Me.btnReserveWeekClose.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Normal
        Me.btnReserveWeekClose.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnReserveWeekClose.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnReserveWeekClose.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnReserveWeekClose.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnReserveWeekClose.SetFocusMark = True
        Me.btnReserveWeekClose.SetImageXGap = 0
        Me.btnReserveWeekClose.SetImageYGap = 0
        Me.btnReserveWeekClose.SetLeftRounding = True
        Me.btnReserveWeekClose.SetOnOff = True
        Me.btnReserveWeekClose.SetRightRounding = True
        Me.btnReserveWeekClose.SetSubTextMode = False
        Me.btnReserveWeekClose.SetXGap = 0
        Me.btnReserveWeekClose.SetYGap = 0
        Me.btnReserveWeekClose.Size = New System.Drawing.Size(104, 32)
        Me.btnReserveWeekClose.TabIndex = 36
        Me.btnReserveWeekClose.Text = "예약 불가 설정"
        '
        'btnWeekPaymentServiceAdd
        '
        Me.btnWeekPaymentServiceAdd.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnWeekPaymentServiceAdd.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.EtcA
        Me.btnWeekPaymentServiceAdd.fnHelpButton = False
        Me.btnWeekPaymentServiceAdd.fnRightPadding = 0
        Me.btnWeekPaymentServiceAdd.fnSoftButton = True
        Me.btnWeekPaymentServiceAdd.Location = New System.Drawing.Point(720, 8)
        Me.btnWeekPaymentServiceAdd.Name = "btnWeekPaymentServiceAdd"
        Me.btnWeekPaymentServiceAdd.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Normal
        Me.btnWeekPaymentServiceAdd.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnWeekPaymentServiceAdd.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnWeekPaymentServiceAdd.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnWeekPaymentServiceAdd.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnWeekPaymentServiceAdd.SetFocusMark = True
        Me.btnWeekPaymentServiceAdd.SetImageXGap = 0
        Me.btnWeekPaymentServiceAdd.SetImageYGap = 0
        Me.btnWeekPaymentServiceAdd.SetLeftRounding = True
        Me.btnWeekPaymentServiceAdd.SetOnOff = True
        Me.btnWeekPaymentServiceAdd.SetRightRounding = True
        Me.btnWeekPaymentServiceAdd.SetSubTextMode = False
        Me.btnWeekPaymentServiceAdd.SetXGap = 0
        Me.btnWeekPaymentServiceAdd.SetYGap = 0
        Me.btnWeekPaymentServiceAdd.Size = New System.Drawing.Size(72, 32)
        Me.btnWeekPaymentServiceAdd.TabIndex = 32
        Me.btnWeekPaymentServiceAdd.Text = "회원권"
        Me.btnWeekPaymentServiceAdd.UseVisualStyleBackColor = False
        '
        'btnWeekPrint
        '
        Me.btnWeekPrint.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnWeekPrint.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Delete
        Me.btnWeekPrint.fnHelpButton = False
        Me.btnWeekPrint.fnRightPadding = 0
        Me.btnWeekPrint.fnSoftButton = True
        Me.btnWeekPrint.Location = New System.Drawing.Point(1168, 8)
        Me.btnWeekPrint.Name = "btnWeekPrint"
        Me.btnWeekPrint.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Normal
        Me.btnWeekPrint.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnWeekPrint.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnWeekPrint.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnWeekPrint.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnWeekPrint.SetFocusMark = True
        Me.btnWeekPrint.SetImageXGap = 0
        Me.btnWeekPrint.SetImageYGap = 0
        Me.btnWeekPrint.SetLeftRounding = True
        Me.btnWeekPrint.SetOnOff = True
        Me.btnWeekPrint.SetRightRounding = True
        Me.btnWeekPrint.SetSubTextMode = False
        Me.btnWeekPrint.SetXGap = 0
        Me.btnWeekPrint.SetYGap = 0
        Me.btnWeekPrint.Size = New System.Drawing.Size(72, 32)
        Me.btnWeekPrint.TabIndex = 31
        Me.btnWeekPrint.Text = "출력"
        Me.btnWeekPrint.UseVisualStyleBackColor = False
        '
        'btnWeekReserveStatus
        '
        Me.btnWeekReserveStatus.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnWeekReserveStatus.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Normal
        Me.btnWeekReserveStatus.fnHelpButton = False
        Me.btnWeekReserveStatus.fnRightPadding = 0
        Me.btnWeekReserveStatus.fnSoftButton = True
        Me.btnWeekReserveStatus.Location = New System.Drawing.Point(544, 8)
        Me.btnWeekReserveStatus.Name = "btnWeekReserveStatus"
        Me.btnWeekReserveStatus.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Normal
        Me.btnWeekReserveStatus.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnWeekReserveStatus.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnWeekReserveStatus.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnWeekReserveStatus.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnWeekReserveStatus.SetFocusMark = True
        Me.btnWeekReserveStatus.SetImageXGap = 0
        Me.btnWeekReserveStatus.SetImageYGap = 0
        Me.btnWeekReserveStatus.SetLeftRounding = True
        Me.btnWeekReserveStatus.SetOnOff = True
        Me.btnWeekReserveStatus.SetRightRounding = True
        Me.btnWeekReserveStatus.SetSubTextMode = False
        Me.btnWeekReserveStatus.SetXGap = 0
        Me.btnWeekReserveStatus.SetYGap = 0
        Me.btnWeekReserveStatus.Size = New System.Drawing.Size(72, 32)
        Me.btnWeekReserveStatus.TabIndex = 28
        Me.btnWeekReserveStatus.Text = "상태 변경"
        Me.btnWeekReserveStatus.UseVisualStyleBackColor = False
        '
        'btnReserveStatusWeek
        '
        Me.btnReserveStatusWeek.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnReserveStatusWeek.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.EtcB
        Me.btnReserveStatusWeek.fnHelpButton = False
        Me.btnReserveStatusWeek.fnRightPadding = 0
        Me.btnReserveStatusWeek.fnSoftButton = True
        Me.btnReserveStatusWeek.Image = My.Resources.Resources.chart_pie
        Me.btnReserveStatusWeek.Location = New System.Drawing.Point(144, 8)
        Me.btnReserveStatusWeek.Name = "btnReserveStatusWeek"
        Me.btnReserveStatusWeek.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Normal
        Me.btnReserveStatusWeek.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnReserveStatusWeek.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnReserveStatusWeek.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnReserveStatusWeek.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnReserveStatusWeek.SetFocusMark = True
        Me.btnReserveStatusWeek.SetImageXGap = 0
        Me.btnReserveStatusWeek.SetImageYGap = 0
        Me.btnReserveStatusWeek.SetLeftRounding = True
        Me.btnReserveStatusWeek.SetOnOff = True
        Me.btnReserveStatusWeek.SetRightRounding = True
        Me.btnReserveStatusWeek.SetSubTextMode = False
        Me.btnReserveStatusWeek.SetXGap = 0
        Me.btnReserveStatusWeek.SetYGap = 0
        Me.btnReserveStatusWeek.Size = New System.Drawing.Size(88, 32)
        Me.btnReserveStatusWeek.TabIndex = 27
        Me.btnReserveStatusWeek.Text = "예약현황"
        Me.btnReserveStatusWeek.UseVisualStyleBackColor = False
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label11.Image = CType(resources.GetObject("Label11.Image"), System.Drawing.Image)
        Me.Label11.Location = New System.Drawing.Point(240, 8)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(8, 32)
        Me.Label11.TabIndex = 2
        '
        'btnMemberPopupWeek
        '
        Me.btnMemberPopupWeek.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnMemberPopupWeek.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.EtcB
        Me.btnMemberPopupWeek.fnHelpButton = False
        Me.btnMemberPopupWeek.fnRightPadding = 0
        Me.btnMemberPopupWeek.fnSoftButton = True
        Me.btnMemberPopupWeek.Image = My.Resources.Resources.application_double
        Me.btnMemberPopupWeek.Location = New System.Drawing.Point(48, 8)
        Me.btnMemberPopupWeek.Name = "btnMemberPopupWeek"
        Me.btnMemberPopupWeek.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Normal
        Me.btnMemberPopupWeek.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMemberPopupWeek.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMemberPopupWeek.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMemberPopupWeek.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMemberPopupWeek.SetFocusMark = True
        Me.btnMemberPopupWeek.SetImageXGap = 0
        Me.btnMemberPopupWeek.SetImageYGap = 0
        Me.btnMemberPopupWeek.SetLeftRounding = True
        Me.btnMemberPopupWeek.SetOnOff = True
        Me.btnMemberPopupWeek.SetRightRounding = True
        Me.btnMemberPopupWeek.SetSubTextMode = False
        Me.btnMemberPopupWeek.SetXGap = 0
        Me.btnMemberPopupWeek.SetYGap = 0
        Me.btnMemberPopupWeek.Size = New System.Drawing.Size(88, 32)
        Me.btnMemberPopupWeek.TabIndex = 1
        Me.btnMemberPopupWeek.Text = "회원정보"
        Me.btnMemberPopupWeek.UseVisualStyleBackColor = False
        '
        'btnWeekReserveAddNew
        '
        Me.btnWeekReserveAddNew.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnWeekReserveAddNew.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Normal
        Me.btnWeekReserveAddNew.fnHelpButton = False
        Me.btnWeekReserveAddNew.fnRightPadding = 0
        Me.btnWeekReserveAddNew.fnSoftButton = True
        Me.btnWeekReserveAddNew.Location = New System.Drawing.Point(360, 8)
        Me.btnWeekReserveAddNew.Name = "btnWeekReserveAddNew"
        Me.btnWeekReserveAddNew.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Normal
        Me.btnWeekReserveAddNew.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnWeekReserveAddNew.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnWeekReserveAddNew.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnWeekReserveAddNew.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnWeekReserveAddNew.SetFocusMark = True
        Me.btnWeekReserveAddNew.SetImageXGap = 0
        Me.btnWeekReserveAddNew.SetImageYGap = 0
        Me.btnWeekReserveAddNew.SetLeftRounding = True
        Me.btnWeekReserveAddNew.SetOnOff = True
        Me.btnWeekReserveAddNew.SetRightRounding = True
        Me.btnWeekReserveAddNew.SetSubTextMode = False
        Me.btnWeekReserveAddNew.SetXGap = 0
        Me.btnWeekReserveAddNew.SetYGap = 0
        Me.btnWeekReserveAddNew.Size = New System.Drawing.Size(96, 32)
        Me.btnWeekReserveAddNew.TabIndex = 4
        Me.btnWeekReserveAddNew.Text = "신규회원 예약"
        Me.btnWeekReserveAddNew.UseVisualStyleBackColor = False
        '
        'btnWeekSms
        '
        Me.btnWeekSms.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnWeekSms.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Delete
        Me.btnWeekSms.fnHelpButton = False
        Me.btnWeekSms.fnRightPadding = 0
        Me.btnWeekSms.fnSoftButton = True
        Me.btnWeekSms.Location = New System.Drawing.Point(1088, 8)
        Me.btnWeekSms.Name = "btnWeekSms"
        Me.btnWeekSms.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Normal
        Me.btnWeekSms.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnWeekSms.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnWeekSms.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnWeekSms.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnWeekSms.SetFocusMark = True
        Me.btnWeekSms.SetImageXGap = 0
        Me.btnWeekSms.SetImageYGap = 0
        Me.btnWeekSms.SetLeftRounding = True
        Me.btnWeekSms.SetOnOff = True
        Me.btnWeekSms.SetRightRounding = True
        Me.btnWeekSms.SetSubTextMode = False
        Me.btnWeekSms.SetXGap = 0
        Me.btnWeekSms.SetYGap = 0
        Me.btnWeekSms.Size = New System.Drawing.Size(72, 32)
        Me.btnWeekSms.TabIndex = 12
        Me.btnWeekSms.Text = "메시지"
        Me.btnWeekSms.UseVisualStyleBackColor = False
        '
        'btnWeekCounselAdd
        '
        Me.btnWeekCounselAdd.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnWeekCounselAdd.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.EtcA
        Me.btnWeekCounselAdd.fnHelpButton = False
        Me.btnWeekCounselAdd.fnRightPadding = 8
        Me.btnWeekCounselAdd.fnSoftButton = True
        Me.btnWeekCounselAdd.Location = New System.Drawing.Point(880, 8)
        Me.btnWeekCounselAdd.Name = "btnWeekCounselAdd"
        Me.btnWeekCounselAdd.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Normal
        Me.btnWeekCounselAdd.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnWeekCounselAdd.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnWeekCounselAdd.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnWeekCounselAdd.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnWeekCounselAdd.SetFocusMark = True
        Me.btnWeekCounselAdd.SetImageXGap = 0
        Me.btnWeekCounselAdd.SetImageYGap = 0
        Me.btnWeekCounselAdd.SetLeftRounding = True
        Me.btnWeekCounselAdd.SetOnOff = True
        Me.btnWeekCounselAdd.SetRightRounding = True
        Me.btnWeekCounselAdd.SetSubTextMode = False
        Me.btnWeekCounselAdd.SetXGap = 0
        Me.btnWeekCounselAdd.SetYGap = 0
        Me.btnWeekCounselAdd.Size = New System.Drawing.Size(80, 32)
        Me.btnWeekCounselAdd.TabIndex = 10
        Me.btnWeekCounselAdd.Text = "상담"
        Me.btnWeekCounselAdd.UseVisualStyleBackColor = False
        '
        'btnWeekPaymentAdd
        '
        Me.btnWeekPaymentAdd.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnWeekPaymentAdd.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.EtcA
        Me.btnWeekPaymentAdd.fnHelpButton = False
        Me.btnWeekPaymentAdd.fnRightPadding = 0
        Me.btnWeekPaymentAdd.fnSoftButton = True
        Me.btnWeekPaymentAdd.Location = New System.Drawing.Point(800, 8)
        Me.btnWeekPaymentAdd.Name = "btnWeekPaymentAdd"
        Me.btnWeekPaymentAdd.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Normal
        Me.btnWeekPaymentAdd.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnWeekPaymentAdd.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnWeekPaymentAdd.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnWeekPaymentAdd.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnWeekPaymentAdd.SetFocusMark = True
        Me.btnWeekPaymentAdd.SetImageXGap = 0
        Me.btnWeekPaymentAdd.SetImageYGap = 0
        Me.btnWeekPaymentAdd.SetLeftRounding = True
        Me.btnWeekPaymentAdd.SetOnOff = True
        Me.btnWeekPaymentAdd.SetRightRounding = True
        Me.btnWeekPaymentAdd.SetSubTextMode = False
        Me.btnWeekPaymentAdd.SetXGap = 0
        Me.btnWeekPaymentAdd.SetYGap = 0
        Me.btnWeekPaymentAdd.Size = New System.Drawing.Size(72, 32)
        Me.btnWeekPaymentAdd.TabIndex = 9
        Me.btnWeekPaymentAdd.Text = "판매"
        Me.btnWeekPaymentAdd.UseVisualStyleBackColor = False
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label7.Image = CType(resources.GetObject("Label7.Image"), System.Drawing.Image)
        Me.Label7.Location = New System.Drawing.Point(704, 8)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(8, 32)
        Me.Label7.TabIndex = 8
        '
        'btnWeekReserveAdd
        '
        Me.btnWeekReserveAdd.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnWeekReserveAdd.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Normal
        Me.btnWeekReserveAdd.fnHelpButton = False
        Me.btnWeekReserveAdd.fnRightPadding = 0
        Me.btnWeekReserveAdd.fnSoftButton = True
        Me.btnWeekReserveAdd.Location = New System.Drawing.Point(256, 8)
        Me.btnWeekReserveAdd.Name = "btnWeekReserveAdd"
        Me.btnWeekReserveAdd.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Normal
        Me.btnWeekReserveAdd.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnWeekReserveAdd.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnWeekReserveAdd.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnWeekReserveAdd.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnWeekReserveAdd.SetFocusMark = True
        Me.btnWeekReserveAdd.SetImageXGap = 0
        Me.btnWeekReserveAdd.SetImageYGap = 0
        Me.btnWeekReserveAdd.SetLeftRounding = True
        Me.btnWeekReserveAdd.SetOnOff = True
        Me.btnWeekReserveAdd.SetRightRounding = True
        Me.btnWeekReserveAdd.SetSubTextMode = False
        Me.btnWeekReserveAdd.SetXGap = 0
        Me.btnWeekReserveAdd.SetYGap = 0
        Me.btnWeekReserveAdd.Size = New System.Drawing.Size(96, 32)
        Me.btnWeekReserveAdd.TabIndex = 3
        Me.btnWeekReserveAdd.Text = "기존회원 예약"
        Me.btnWeekReserveAdd.UseVisualStyleBackColor = False
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label8.Image = CType(resources.GetObject("Label8.Image"), System.Drawing.Image)
        Me.Label8.Location = New System.Drawing.Point(960, 8)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(8, 32)
        Me.Label8.TabIndex = 11
        '
        'btnWeekReserveRemove
        '
        Me.btnWeekReserveRemove.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnWeekReserveRemove.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Normal
        Me.btnWeekReserveRemove.fnHelpButton = False
        Me.btnWeekReserveRemove.fnRightPadding = 0
        Me.btnWeekReserveRemove.fnSoftButton = True
        Me.btnWeekReserveRemove.Location = New System.Drawing.Point(624, 8)
        Me.btnWeekReserveRemove.Name = "btnWeekReserveRemove"
        Me.btnWeekReserveRemove.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Normal
        Me.btnWeekReserveRemove.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnWeekReserveRemove.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnWeekReserveRemove.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnWeekReserveRemove.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnWeekReserveRemove.SetFocusMark = True
        Me.btnWeekReserveRemove.SetImageXGap = 0
        Me.btnWeekReserveRemove.SetImageYGap = 0
        Me.btnWeekReserveRemove.SetLeftRounding = True
        Me.btnWeekReserveRemove.SetOnOff = True
        Me.btnWeekReserveRemove.SetRightRounding = True
        Me.btnWeekReserveRemove.SetSubTextMode = False
        Me.btnWeekReserveRemove.SetXGap = 0
        Me.btnWeekReserveRemove.SetYGap = 0
        Me.btnWeekReserveRemove.Size = New System.Drawing.Size(72, 32)
        Me.btnWeekReserveRemove.TabIndex = 7
        Me.btnWeekReserveRemove.Text = "예약 삭제"
        Me.btnWeekReserveRemove.UseVisualStyleBackColor = False
        '
        'btnWeekReserveModify
        '
        Me.btnWeekReserveModify.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnWeekReserveModify.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Normal
        Me.btnWeekReserveModify.fnHelpButton = False
        Me.btnWeekReserveModify.fnRightPadding = 0
        Me.btnWeekReserveModify.fnSoftButton = True
        Me.btnWeekReserveModify.Location = New System.Drawing.Point(464, 8)
        Me.btnWeekReserveModify.Name = "btnWeekReserveModify"
        Me.btnWeekReserveModify.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Normal
        Me.btnWeekReserveModify.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnWeekReserveModify.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnWeekReserveModify.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnWeekReserveModify.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnWeekReserveModify.SetFocusMark = True
        Me.btnWeekReserveModify.SetImageXGap = 0
        Me.btnWeekReserveModify.SetImageYGap = 0
        Me.btnWeekReserveModify.SetLeftRounding = True
        Me.btnWeekReserveModify.SetOnOff = True
        Me.btnWeekReserveModify.SetRightRounding = True
        Me.btnWeekReserveModify.SetSubTextMode = False
        Me.btnWeekReserveModify.SetXGap = 0
        Me.btnWeekReserveModify.SetYGap = 0
        Me.btnWeekReserveModify.Size = New System.Drawing.Size(72, 32)
        Me.btnWeekReserveModify.TabIndex = 5
        Me.btnWeekReserveModify.Text = "예약 수정"
        Me.btnWeekReserveModify.UseVisualStyleBackColor = False
        '
        'btnWeekRefresh
        '
        Me.btnWeekRefresh.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnWeekRefresh.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.EtcB
        Me.btnWeekRefresh.fnHelpButton = False
        Me.btnWeekRefresh.fnRightPadding = 0
        Me.btnWeekRefresh.fnSoftButton = True
        Me.btnWeekRefresh.Image = My.Resources.Resources.arrow_refresh
        Me.btnWeekRefresh.Location = New System.Drawing.Point(8, 8)
        Me.btnWeekRefresh.Name = "btnWeekRefresh"
        Me.btnWeekRefresh.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Normal
        Me.btnWeekRefresh.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnWeekRefresh.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnWeekRefresh.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnWeekRefresh.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnWeekRefresh.SetFocusMark = True
        Me.btnWeekRefresh.SetImageXGap = 0
        Me.btnWeekRefresh.SetImageYGap = 0
        Me.btnWeekRefresh.SetLeftRounding = True
        Me.btnWeekRefresh.SetOnOff = True
        Me.btnWeekRefresh.SetRightRounding = True
        Me.btnWeekRefresh.SetSubTextMode = False
        Me.btnWeekRefresh.SetXGap = 0
        Me.btnWeekRefresh.SetYGap = 0
        Me.btnWeekRefresh.Size = New System.Drawing.Size(32, 32)
        Me.btnWeekRefresh.TabIndex = 0
        Me.btnWeekRefresh.Text = " "
        Me.btnWeekRefresh.UseVisualStyleBackColor = False
        '
        'tabUserList
        '
        Me.tabUserList.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.tabUserList.Controls.Add(Me.RiverPanel5)
        Me.tabUserList.Location = New System.Drawing.Point(4, 34)
        Me.tabUserList.Margin = New System.Windows.Forms.Padding(0)
        Me.tabUserList.Name = "tabUserList"
        Me.tabUserList.Padding = New System.Windows.Forms.Padding(5, 7, 7, 6)
        Me.tabUserList.Size = New System.Drawing.Size(1326, 565)
        Me.tabUserList.TabIndex = 4
        Me.tabUserList.Text = "담당자 보기"
        '
        'RiverPanel5
        '
        Me.RiverPanel5.Controls.Add(Me.dayUser)
        Me.RiverPanel5.Controls.Add(Me.Panel9)
        Me.RiverPanel5.Controls.Add(Me.Panel10)
        Me.RiverPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RiverPanel5.fnSetDiameter = 0
        Me.RiverPanel5.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.RiverPanel5.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.RiverPanel5.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.RiverPanel5.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.RiverPanel5.Location = New System.Drawing.Point(5, 7)
        Me.RiverPanel5.Name = "RiverPanel5"
        Me.RiverPanel5.Padding = New System.Windows.Forms.Padding(1)
        Me.RiverPanel5.Size = New System.Drawing.Size(1314, 552)
        Me.RiverPanel5.TabIndex = 4
        '
        'dayUser
        '
        Me.dayUser.ArrangeOverlaps = True
        Me.dayUser.Date = New Date(0L)
        Me.dayUser.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dayUser.HeaderNames = New String(-1) {}
        Me.dayUser.Location = New System.Drawing.Point(1, 89)
        Me.dayUser.Name = "dayUser"
        Me.dayUser.NumOfColumn = 7
        Me.dayUser.RenderWorkingHoursOnly = True
        Me.dayUser.Show24TF = True
        Me.dayUser.ShowDay = True
        Me.dayUser.Size = New System.Drawing.Size(1312, 462)
        Me.dayUser.TabIndex = 31
        Me.dayUser.Text = "DayScheduleControl1"
        Me.dayUser.WorkEndHour = 0
        Me.dayUser.WorkStartHour = 0
        '
        'Panel9
        '
        Me.Panel9.BackgroundImage = My.Resources.Resources.tab_search
        Me.Panel9.Controls.Add(Me.chkReserveUserSpecific)
        Me.Panel9.Controls.Add(Me.chkReserveUserOnly)
        Me.Panel9.Controls.Add(Me.chkReserveCancelUser)
        Me.Panel9.Controls.Add(Me.cboReserveRoomNameUser)
        Me.Panel9.Controls.Add(Me.btnSearchKeywordUser)
        Me.Panel9.Controls.Add(Me.cboReserveTypeUser)
        Me.Panel9.Controls.Add(Me.dtpReserveDateUser)
        Me.Panel9.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel9.Location = New System.Drawing.Point(1, 49)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(1312, 40)
        Me.Panel9.TabIndex = 1
        '
        'chkReserveUserSpecific
        '
        Me.chkReserveUserSpecific.BackColor = System.Drawing.Color.Transparent
        Me.chkReserveUserSpecific.Checked = True
        Me.chkReserveUserSpecific.EventEnabled = True
        Me.chkReserveUserSpecific.fnGetText = "미지정 표시"
        Me.chkReserveUserSpecific.Location = New System.Drawing.Point(936, 9)
        Me.chkReserveUserSpecific.Name = "chkReserveUserSpecific"
        Me.chkReserveUserSpecific.Size = New System.Drawing.Size(150, 23)
        Me.chkReserveUserSpecific.TabIndex = 15
        '
        'chkReserveUserOnly
        '
        Me.chkReserveUserOnly.BackColor = System.Drawing.Color.Transparent
        Me.chkReserveUserOnly.Checked = True
        Me.chkReserveUserOnly.EventEnabled = True
        Me.chkReserveUserOnly.fnGetText = "예약 담당자만 표시"
        Me.chkReserveUserOnly.Location = New System.Drawing.Point(776, 9)
        Me.chkReserveUserOnly.Name = "chkReserveUserOnly"
        Me.chkReserveUserOnly.Size = New System.Drawing.Size(160, 23)
        Me.chkReserveUserOnly.TabIndex = 14
        '
        'chkReserveCancelUser
        '
        Me.chkReserveCancelUser.BackColor = System.Drawing.Color.Transparent
        Me.chkReserveCancelUser.Checked = True
        Me.chkReserveCancelUser.EventEnabled = True
        Me.chkReserveCancelUser.fnGetText = "취소·부도 보기"
        Me.chkReserveCancelUser.Location = New System.Drawing.Point(640, 9)
        Me.chkReserveCancelUser.Name = "chkReserveCancelUser"
        Me.chkReserveCancelUser.Size = New System.Drawing.Size(136, 23)
        Me.chkReserveCancelUser.TabIndex = 13
        '
        'cboReserveRoomNameUser
        '
        Me.cboReserveRoomNameUser.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboReserveRoomNameUser.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboReserveRoomNameUser.fnSetDefaultTextColor = True
        Me.cboReserveRoomNameUser.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboReserveRoomNameUser.ItemHeight = 19
        Me.cboReserveRoomNameUser.Location = New System.Drawing.Point(440, 8)
        Me.cboReserveRoomNameUser.Name = "cboReserveRoomNameUser"
        Me.cboReserveRoomNameUser.Size = New System.Drawing.Size(120, 25)
        Me.cboReserveRoomNameUser.TabIndex = 5
        '
        'btnSearchKeywordUser
        '
        Me.btnSearchKeywordUser.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnSearchKeywordUser.ForeColor = System.Drawing.Color.Black
        Me.btnSearchKeywordUser.Image = My.Resources.Resources.magnifier
        Me.btnSearchKeywordUser.Location = New System.Drawing.Point(568, 8)
        Me.btnSearchKeywordUser.Name = "btnSearchKeywordUser"
        Me.btnSearchKeywordUser.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Black
        Me.btnSearchKeywordUser.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnSearchKeywordUser.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnSearchKeywordUser.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnSearchKeywordUser.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnSearchKeywordUser.SetFocusMark = True
        Me.btnSearchKeywordUser.SetImageXGap = 0
        Me.btnSearchKeywordUser.SetImageYGap = 0
        Me.btnSearchKeywordUser.SetLeftRounding = True
        Me.btnSearchKeywordUser.SetOnOff = True
        Me.btnSearchKeywordUser.SetRightRounding = True
        Me.btnSearchKeywordUser.SetSubTextMode = False
        Me.btnSearchKeywordUser.SetXGap = 0
        Me.btnSearchKeywordUser.SetYGap = 0
        Me.btnSearchKeywordUser.Size = New System.Drawing.Size(64, 25)
        Me.btnSearchKeywordUser.TabIndex = 11
        Me.btnSearchKeywordUser.Text = "찾기"
        Me.btnSearchKeywordUser.UseVisualStyleBackColor = False
        '
        'cboReserveTypeUser
        '
        Me.cboReserveTypeUser.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboReserveTypeUser.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboReserveTypeUser.fnSetDefaultTextColor = True
        Me.cboReserveTypeUser.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboReserveTypeUser.ItemHeight = 19
        Me.cboReserveTypeUser.Location = New System.Drawing.Point(312, 8)
        Me.cboReserveTypeUser.Name = "cboReserveTypeUser"
        Me.cboReserveTypeUser.Size = New System.Drawing.Size(120, 25)
        Me.cboReserveTypeUser.TabIndex = 4
        '
        'dtpReserveDateUser
        '
        Me.dtpReserveDateUser.BackColor = System.Drawing.Color.White
        Me.dtpReserveDateUser.fnSetFastDateView = True
        Me.dtpReserveDateUser.fnSetViewMode = RiverControl.rcDateTermSearch.ViewMode.Week
        Me.dtpReserveDateUser.Location = New System.Drawing.Point(8, 8)
        Me.dtpReserveDateUser.Name = "dtpReserveDateUser"
        Me.dtpReserveDateUser.Size = New System.Drawing.Size(408, 25)
        Me.dtpReserveDateUser.TabIndex = 10
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel10.BackgroundImage = My.Resources.Resources.back_buttons
        Me.Panel10.Controls.Add(Me.btnReserveUserClose)
        Me.Panel10.Controls.Add(Me.btnUserPaymentServiceAdd)
        Me.Panel10.Controls.Add(Me.btnUserPrint)
        Me.Panel10.Controls.Add(Me.btnUserReserveStatus)
        Me.Panel10.Controls.Add(Me.btnReserveStatusUser)
        Me.Panel10.Controls.Add(Me.Label14)
        Me.Panel10.Controls.Add(Me.btnMemberPopupUser)
        Me.Panel10.Controls.Add(Me.btnUserReserveAddNew)
        Me.Panel10.Controls.Add(Me.btnUserSms)
        Me.Panel10.Controls.Add(Me.btnUserCounselAdd)
        Me.Panel10.Controls.Add(Me.btnUserPaymentAdd)
        Me.Panel10.Controls.Add(Me.Label15)
        Me.Panel10.Controls.Add(Me.btnUserReserveAdd)
        Me.Panel10.Controls.Add(Me.Label16)
        Me.Panel10.Controls.Add(Me.btnUserReserveRemove)
        Me.Panel10.Controls.Add(Me.btnUserReserveModify)
    End Sub

End Class
