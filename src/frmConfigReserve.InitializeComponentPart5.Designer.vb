Partial Class frmConfigReserve
    Inherits frm00ShowDialog

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        '
        'RcCommentLabel7
        '
        Me.RcCommentLabel7.Size = New System.Drawing.Size(568, 24)
        Me.RcCommentLabel7.TabIndex = 98
        Me.RcCommentLabel7.TabStop = False
        '
        'RcCommentLabel1
        '
        Me.RcCommentLabel1.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel1.fnSetText = "휴무일로 등록하면 특정일 예약을 받지 않을 수 있습니다."
        Me.RcCommentLabel1.Location = New System.Drawing.Point(112, 288)
        Me.RcCommentLabel1.Name = "RcCommentLabel1"
        Me.RcCommentLabel1.Size = New System.Drawing.Size(568, 24)
        Me.RcCommentLabel1.TabIndex = 95
        Me.RcCommentLabel1.TabStop = False
        '
        'btnHolidayList
        '
        Me.btnHolidayList.ForeColor = System.Drawing.Color.Black
        Me.btnHolidayList.Location = New System.Drawing.Point(112, 256)
        Me.btnHolidayList.Name = "btnHolidayList"
        Me.btnHolidayList.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Classic
        Me.btnHolidayList.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnHolidayList.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnHolidayList.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnHolidayList.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnHolidayList.SetFocusMark = True
        Me.btnHolidayList.SetImageXGap = 0
        Me.btnHolidayList.SetImageYGap = 0
        Me.btnHolidayList.SetLeftRounding = True
        Me.btnHolidayList.SetOnOff = True
        Me.btnHolidayList.SetRightRounding = True
        Me.btnHolidayList.SetSubTextMode = False
        Me.btnHolidayList.SetXGap = 0
        Me.btnHolidayList.SetYGap = 0
        Me.btnHolidayList.Size = New System.Drawing.Size(112, 24)
        Me.btnHolidayList.TabIndex = 94
        Me.btnHolidayList.Text = "휴무일 설정"
        Me.btnHolidayList.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.DimGray
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Location = New System.Drawing.Point(0, 256)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(104, 24)
        Me.Label2.TabIndex = 93
        Me.Label2.Text = "예약 불가 지정"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RcCommentLabel6
        '
        Me.RcCommentLabel6.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel6.fnSetText = "예약 접수시 예약 상태를 설정합니다."
        Me.RcCommentLabel6.Location = New System.Drawing.Point(112, 32)
        Me.RcCommentLabel6.Name = "RcCommentLabel6"
        Me.RcCommentLabel6.Size = New System.Drawing.Size(568, 24)
        Me.RcCommentLabel6.TabIndex = 92
        Me.RcCommentLabel6.TabStop = False
        '
        'pnlCancelReason
        '
        Me.pnlCancelReason.Controls.Add(Me.btnCancelReasonDown)
        Me.pnlCancelReason.Controls.Add(Me.btnCancelReasonUp)
        Me.pnlCancelReason.Controls.Add(Me.btnCancelReasonRemove)
        Me.pnlCancelReason.Controls.Add(Me.btnCancelReasonModify)
        Me.pnlCancelReason.Controls.Add(Me.lvCancelReason)
        Me.pnlCancelReason.Controls.Add(Me.btnCancelReasonAdd)
        Me.pnlCancelReason.Controls.Add(Me.Label20)
        Me.pnlCancelReason.fnSetDiameter = 0
        Me.pnlCancelReason.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.pnlCancelReason.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.pnlCancelReason.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.pnlCancelReason.Location = New System.Drawing.Point(208, 8)
        Me.pnlCancelReason.Name = "pnlCancelReason"
        Me.pnlCancelReason.Size = New System.Drawing.Size(696, 496)
        Me.pnlCancelReason.TabIndex = 8
        '
        'btnCancelReasonDown
        '
        Me.btnCancelReasonDown.ForeColor = System.Drawing.Color.Black
        Me.btnCancelReasonDown.Image = My.Resources.Resources.arrow_down
        Me.btnCancelReasonDown.Location = New System.Drawing.Point(656, 464)
        Me.btnCancelReasonDown.Name = "btnCancelReasonDown"
        Me.btnCancelReasonDown.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Classic
        Me.btnCancelReasonDown.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnCancelReasonDown.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnCancelReasonDown.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnCancelReasonDown.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnCancelReasonDown.SetFocusMark = True
        Me.btnCancelReasonDown.SetImageXGap = 0
        Me.btnCancelReasonDown.SetImageYGap = 0
        Me.btnCancelReasonDown.SetLeftRounding = True
        Me.btnCancelReasonDown.SetOnOff = True
        Me.btnCancelReasonDown.SetRightRounding = True
        Me.btnCancelReasonDown.SetSubTextMode = False
        Me.btnCancelReasonDown.SetXGap = 0
        Me.btnCancelReasonDown.SetYGap = 0
        Me.btnCancelReasonDown.Size = New System.Drawing.Size(32, 24)
        Me.btnCancelReasonDown.TabIndex = 6
        Me.btnCancelReasonDown.Text = " "
        Me.btnCancelReasonDown.UseVisualStyleBackColor = True
        '
        'btnCancelReasonUp
        '
        Me.btnCancelReasonUp.ForeColor = System.Drawing.Color.Black
        Me.btnCancelReasonUp.Image = My.Resources.Resources.arrow_up
        Me.btnCancelReasonUp.Location = New System.Drawing.Point(616, 464)
        Me.btnCancelReasonUp.Name = "btnCancelReasonUp"
        Me.btnCancelReasonUp.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Classic
        Me.btnCancelReasonUp.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnCancelReasonUp.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnCancelReasonUp.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnCancelReasonUp.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnCancelReasonUp.SetFocusMark = True
        Me.btnCancelReasonUp.SetImageXGap = 0
        Me.btnCancelReasonUp.SetImageYGap = 0
        Me.btnCancelReasonUp.SetLeftRounding = True
        Me.btnCancelReasonUp.SetOnOff = True
        Me.btnCancelReasonUp.SetRightRounding = True
        Me.btnCancelReasonUp.SetSubTextMode = False
        Me.btnCancelReasonUp.SetXGap = 0
        Me.btnCancelReasonUp.SetYGap = 0
        Me.btnCancelReasonUp.Size = New System.Drawing.Size(32, 24)
        Me.btnCancelReasonUp.TabIndex = 5
        Me.btnCancelReasonUp.Text = " "
        Me.btnCancelReasonUp.UseVisualStyleBackColor = True
        '
        'btnCancelReasonRemove
        '
        Me.btnCancelReasonRemove.ForeColor = System.Drawing.Color.Black
        Me.btnCancelReasonRemove.Location = New System.Drawing.Point(200, 464)
        Me.btnCancelReasonRemove.Name = "btnCancelReasonRemove"
        Me.btnCancelReasonRemove.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Classic
        Me.btnCancelReasonRemove.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnCancelReasonRemove.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnCancelReasonRemove.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnCancelReasonRemove.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnCancelReasonRemove.SetFocusMark = True
        Me.btnCancelReasonRemove.SetImageXGap = 0
        Me.btnCancelReasonRemove.SetImageYGap = 0
        Me.btnCancelReasonRemove.SetLeftRounding = True
        Me.btnCancelReasonRemove.SetOnOff = True
        Me.btnCancelReasonRemove.SetRightRounding = True
        Me.btnCancelReasonRemove.SetSubTextMode = False
        Me.btnCancelReasonRemove.SetXGap = 0
        Me.btnCancelReasonRemove.SetYGap = 0
        Me.btnCancelReasonRemove.Size = New System.Drawing.Size(88, 24)
        Me.btnCancelReasonRemove.TabIndex = 4
        Me.btnCancelReasonRemove.Text = "삭제"
        Me.btnCancelReasonRemove.UseVisualStyleBackColor = True
        '
        'btnCancelReasonModify
        '
        Me.btnCancelReasonModify.ForeColor = System.Drawing.Color.Black
        Me.btnCancelReasonModify.Location = New System.Drawing.Point(104, 464)
        Me.btnCancelReasonModify.Name = "btnCancelReasonModify"
        Me.btnCancelReasonModify.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Classic
        Me.btnCancelReasonModify.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnCancelReasonModify.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnCancelReasonModify.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnCancelReasonModify.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnCancelReasonModify.SetFocusMark = True
        Me.btnCancelReasonModify.SetImageXGap = 0
        Me.btnCancelReasonModify.SetImageYGap = 0
        Me.btnCancelReasonModify.SetLeftRounding = True
        Me.btnCancelReasonModify.SetOnOff = True
        Me.btnCancelReasonModify.SetRightRounding = True
        Me.btnCancelReasonModify.SetSubTextMode = False
        Me.btnCancelReasonModify.SetXGap = 0
        Me.btnCancelReasonModify.SetYGap = 0
        Me.btnCancelReasonModify.Size = New System.Drawing.Size(88, 24)
        Me.btnCancelReasonModify.TabIndex = 3
        Me.btnCancelReasonModify.Text = "수정"
        Me.btnCancelReasonModify.UseVisualStyleBackColor = True
        '
        'lvCancelReason
        '
        Me.lvCancelReason.AllowColumnReorder = True
        Me.lvCancelReason.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lvCancelReason.AutoNoResult = False
        Me.lvCancelReason.AutoSort = True
        Me.lvCancelReason.AutoSortEndUpdate = True
        Me.lvCancelReason.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader7, Me.ColumnHeader11})
        Me.lvCancelReason.fnSetColumnSizeSaveTF = True
        Me.lvCancelReason.fnSetCopyTF = True
        Me.lvCancelReason.fnSetDelTF = True
        Me.lvCancelReason.fnUseFilterTF = False
        Me.lvCancelReason.FullRowSelect = True
        Me.lvCancelReason.GridLines = True
        Me.lvCancelReason.HideSelection = False
        Me.lvCancelReason.Location = New System.Drawing.Point(8, 40)
        Me.lvCancelReason.MultiSelect = False
        Me.lvCancelReason.Name = "lvCancelReason"
        Me.lvCancelReason.Size = New System.Drawing.Size(680, 416)
        Me.lvCancelReason.TabIndex = 1
        Me.lvCancelReason.UseCompatibleStateImageBehavior = False
        Me.lvCancelReason.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = "취소사유"
        Me.ColumnHeader7.Width = 150
        '
        'ColumnHeader11
        '
        Me.ColumnHeader11.Text = "배경색"
        Me.ColumnHeader11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader11.Width = 100
        '
        'btnCancelReasonAdd
        '
        Me.btnCancelReasonAdd.ForeColor = System.Drawing.Color.Black
        Me.btnCancelReasonAdd.Location = New System.Drawing.Point(8, 464)
        Me.btnCancelReasonAdd.Name = "btnCancelReasonAdd"
        Me.btnCancelReasonAdd.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Classic
        Me.btnCancelReasonAdd.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnCancelReasonAdd.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnCancelReasonAdd.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnCancelReasonAdd.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnCancelReasonAdd.SetFocusMark = True
        Me.btnCancelReasonAdd.SetImageXGap = 0
        Me.btnCancelReasonAdd.SetImageYGap = 0
        Me.btnCancelReasonAdd.SetLeftRounding = True
        Me.btnCancelReasonAdd.SetOnOff = True
        Me.btnCancelReasonAdd.SetRightRounding = True
        Me.btnCancelReasonAdd.SetSubTextMode = False
        Me.btnCancelReasonAdd.SetXGap = 0
        Me.btnCancelReasonAdd.SetYGap = 0
        Me.btnCancelReasonAdd.Size = New System.Drawing.Size(88, 24)
        Me.btnCancelReasonAdd.TabIndex = 2
        Me.btnCancelReasonAdd.Text = "등록"
        Me.btnCancelReasonAdd.UseVisualStyleBackColor = True
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label20.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label20.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label20.Location = New System.Drawing.Point(8, 8)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(568, 23)
        Me.Label20.TabIndex = 0
        Me.Label20.Text = "취소 사유 설정"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label24.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.DimGray
        Me.Label24.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label24.Location = New System.Drawing.Point(8, 232)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(104, 24)
        Me.Label24.TabIndex = 76
        Me.Label24.Text = "팝업 알림"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label25.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.DimGray
        Me.Label25.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label25.Location = New System.Drawing.Point(8, 128)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(104, 24)
        Me.Label25.TabIndex = 77
        Me.Label25.Text = "사전 알림"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RcCommentLabel9
        '
        Me.RcCommentLabel9.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel9.fnSetText = "예약 시작 시간 30분 전 모바일앱 푸시알림을 전송합니다."
        Me.RcCommentLabel9.Location = New System.Drawing.Point(120, 160)
        Me.RcCommentLabel9.Name = "RcCommentLabel9"
        Me.RcCommentLabel9.Size = New System.Drawing.Size(568, 24)
        Me.RcCommentLabel9.TabIndex = 79
        '
        'chkReservePrePushTF
        '
        Me.chkReservePrePushTF.BackColor = System.Drawing.Color.Transparent
        Me.chkReservePrePushTF.Checked = False
        Me.chkReservePrePushTF.EventEnabled = True
        Me.chkReservePrePushTF.fnGetText = "사용"
        Me.chkReservePrePushTF.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkReservePrePushTF.Location = New System.Drawing.Point(120, 128)
        Me.chkReservePrePushTF.Name = "chkReservePrePushTF"
        Me.chkReservePrePushTF.Size = New System.Drawing.Size(80, 24)
        Me.chkReservePrePushTF.TabIndex = 78
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.Black
        Me.Label28.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label28.Location = New System.Drawing.Point(8, 200)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(568, 23)
        Me.Label28.TabIndex = 80
        Me.Label28.Text = "비타홈 예약 알림"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkReserve24hourTF
        '
        Me.chkReserve24hourTF.BackColor = System.Drawing.Color.Transparent
        Me.chkReserve24hourTF.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.chkReserve24hourTF.Checked = True
        Me.chkReserve24hourTF.fn3rdStatus = False
        Me.chkReserve24hourTF.fnChecked = True
        Me.chkReserve24hourTF.fnSelected = CType(0, Short)
        Me.chkReserve24hourTF.fnSet3rdText = "Center"
        Me.chkReserve24hourTF.fnSet3rdValue = "1"
        Me.chkReserve24hourTF.fnSetOffText = "오전/오후 표시"
        Me.chkReserve24hourTF.fnSetOffValue = "2"
        Me.chkReserve24hourTF.fnSetOnText = "24시간제"
        Me.chkReserve24hourTF.fnSetOnValue = "0"
        Me.chkReserve24hourTF.Location = New System.Drawing.Point(120, 224)
        Me.chkReserve24hourTF.Name = "chkReserve24hourTF"
        Me.chkReserve24hourTF.Selected = CType(0, Short)
        Me.chkReserve24hourTF.Size = New System.Drawing.Size(232, 24)
        Me.chkReserve24hourTF.TabIndex = 87
        '
        'Label41
        '
        Me.Label41.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label41.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.DimGray
        Me.Label41.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label41.Location = New System.Drawing.Point(8, 224)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(104, 24)
        Me.Label41.TabIndex = 86
        Me.Label41.Text = "시간 표시"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RcCommentLabel13
        '
        Me.RcCommentLabel13.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel13.fnSetText = "PC 화면에 표시되는 시간 표기 방법입니다."
        Me.RcCommentLabel13.Location = New System.Drawing.Point(120, 256)
        Me.RcCommentLabel13.Name = "RcCommentLabel13"
        Me.RcCommentLabel13.Size = New System.Drawing.Size(568, 24)
        Me.RcCommentLabel13.TabIndex = 88
        '
        'frmConfigReserve
        '
        Me.ClientSize = New System.Drawing.Size(912, 552)
        Me.Controls.Add(Me.pnlReserveInfo)
        Me.Controls.Add(Me.pnlOutReserveNotify)
        Me.Controls.Add(Me.lvConfig)
        Me.Controls.Add(Me.pnlReserveMember)
        Me.Controls.Add(Me.pnlOutDetail)
        Me.Controls.Add(Me.pnlKiosk)
        Me.Controls.Add(Me.pnlReserveProduct)
        Me.Controls.Add(Me.pnlCancelReason)
        Me.Controls.Add(Me.pnlReserveType)
        Me.Controls.Add(Me.pnlReserveRoom)
        Me.Controls.Add(Me.pnlReserveConfirm)
        Me.Name = "frmConfigReserve"
        Me.Text = "예약 설정"
        Me.Controls.SetChildIndex(Me.pnlReserveConfirm, 0)
        Me.Controls.SetChildIndex(Me.pnlReserveRoom, 0)
        Me.Controls.SetChildIndex(Me.pnlReserveType, 0)
        Me.Controls.SetChildIndex(Me.pnlCancelReason, 0)
        Me.Controls.SetChildIndex(Me.pnlReserveProduct, 0)
        Me.Controls.SetChildIndex(Me.pnlKiosk, 0)
        Me.Controls.SetChildIndex(Me.pnlOutDetail, 0)
        Me.Controls.SetChildIndex(Me.pnlReserveMember, 0)
        Me.Controls.SetChildIndex(Me.lvConfig, 0)
        Me.Controls.SetChildIndex(Me.btnOk, 0)
        Me.Controls.SetChildIndex(Me.btnCancel, 0)
        Me.Controls.SetChildIndex(Me.pnlOutReserveNotify, 0)
        Me.Controls.SetChildIndex(Me.pnlMain, 0)
        Me.Controls.SetChildIndex(Me.pnlReserveInfo, 0)
        Me.pnlMain.ResumeLayout(False)
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlReserveRoom.ResumeLayout(False)
        Me.pnlReserveType.ResumeLayout(False)
        Me.pnlReserveInfo.ResumeLayout(False)
        Me.pnlKiosk.ResumeLayout(False)
        Me.pnlKiosk.PerformLayout()
        Me.pnlReserveProduct.ResumeLayout(False)
        Me.pnlOutDetail.ResumeLayout(False)
        Me.pnlOutDetail.PerformLayout()
        Me.pnlOutReserveNotify.ResumeLayout(False)
        Me.pnlReserveConfirm.ResumeLayout(False)
        Me.pnlReserveConfirm.PerformLayout()
        Me.pnlReserveMember.ResumeLayout(False)
        Me.pnlReserveMember.PerformLayout()
        Me.pnlOutReserve.ResumeLayout(False)
        Me.pnlOutReserve.PerformLayout()
        Me.pnlCancelReason.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
