Partial Class ucMemberInfoDetail
    Inherits System.Windows.Forms.UserControl

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Me.txtEmail.SetBackColor = System.Drawing.Color.White
        Me.txtEmail.SetBackColorChange = True
        Me.txtEmail.SetEnterToTabTF = False
        Me.txtEmail.SetForeColor = System.Drawing.Color.Black
        Me.txtEmail.SetInputAutoComma = False
        Me.txtEmail.SetInputDecimalPoint = False
        Me.txtEmail.SetInputMinus = False
        Me.txtEmail.SetInputNumber = False
        Me.txtEmail.SetInputPlus = False
        Me.txtEmail.Size = New System.Drawing.Size(120, 25)
        Me.txtEmail.TabIndex = 37
        Me.txtEmail.TextDefault = ""
        '
        'btnHomepageView
        '
        Me.btnHomepageView.BackColor = System.Drawing.Color.White
        Me.btnHomepageView.ForeColor = System.Drawing.Color.Black
        Me.btnHomepageView.Location = New System.Drawing.Point(688, 200)
        Me.btnHomepageView.Name = "btnHomepageView"
        Me.btnHomepageView.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Flat
        Me.btnHomepageView.SetFlatColorClick = System.Drawing.Color.FromArgb(29, 99, 164)
        Me.btnHomepageView.SetFlatColorNormal = System.Drawing.Color.FromArgb(42, 42, 42)
        Me.btnHomepageView.SetFlatColorOutline = System.Drawing.Color.FromArgb(204, 204, 204)
        Me.btnHomepageView.SetFlatColorOver = System.Drawing.Color.FromArgb(70, 146, 216)
        Me.btnHomepageView.SetFocusMark = True
        Me.btnHomepageView.SetImageXGap = 0
        Me.btnHomepageView.SetImageYGap = 0
        Me.btnHomepageView.SetLeftRounding = True
        Me.btnHomepageView.SetOnOff = True
        Me.btnHomepageView.SetRightRounding = True
        Me.btnHomepageView.SetSubTextMode = False
        Me.btnHomepageView.SetXGap = 0
        Me.btnHomepageView.SetYGap = 0
        Me.btnHomepageView.Size = New System.Drawing.Size(48, 24)
        Me.btnHomepageView.TabIndex = 40
        Me.btnHomepageView.Text = "접속"
        Me.btnHomepageView.UseVisualStyleBackColor = False
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label11.ForeColor = System.Drawing.Color.DimGray
        Me.Label11.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label11.Location = New System.Drawing.Point(480, 168)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(72, 24)
        Me.Label11.TabIndex = 36
        Me.Label11.Text = "이메일"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMsgRcvInfo
        '
        Me.txtMsgRcvInfo.BackColor = System.Drawing.Color.White
        Me.txtMsgRcvInfo.ForeColor = System.Drawing.Color.Black
        Me.txtMsgRcvInfo.Location = New System.Drawing.Point(288, 328)
        Me.txtMsgRcvInfo.MaxLength = 40
        Me.txtMsgRcvInfo.Name = "txtMsgRcvInfo"
        Me.txtMsgRcvInfo.ReadOnly = True
        Me.txtMsgRcvInfo.SetBackColor = System.Drawing.Color.White
        Me.txtMsgRcvInfo.SetBackColorChange = True
        Me.txtMsgRcvInfo.SetEnterToTabTF = False
        Me.txtMsgRcvInfo.SetForeColor = System.Drawing.Color.Black
        Me.txtMsgRcvInfo.SetInputAutoComma = False
        Me.txtMsgRcvInfo.SetInputDecimalPoint = False
        Me.txtMsgRcvInfo.SetInputMinus = False
        Me.txtMsgRcvInfo.SetInputNumber = False
        Me.txtMsgRcvInfo.SetInputPlus = False
        Me.txtMsgRcvInfo.Size = New System.Drawing.Size(120, 25)
        Me.txtMsgRcvInfo.TabIndex = 91
        Me.txtMsgRcvInfo.TextDefault = ""
        '
        'btnMsgRcvInfoModify
        '
        Me.btnMsgRcvInfoModify.BackColor = System.Drawing.Color.White
        Me.btnMsgRcvInfoModify.ForeColor = System.Drawing.Color.Black
        Me.btnMsgRcvInfoModify.Location = New System.Drawing.Point(416, 328)
        Me.btnMsgRcvInfoModify.Name = "btnMsgRcvInfoModify"
        Me.btnMsgRcvInfoModify.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Flat
        Me.btnMsgRcvInfoModify.SetFlatColorClick = System.Drawing.Color.FromArgb(29, 99, 164)
        Me.btnMsgRcvInfoModify.SetFlatColorNormal = System.Drawing.Color.FromArgb(42, 42, 42)
        Me.btnMsgRcvInfoModify.SetFlatColorOutline = System.Drawing.Color.FromArgb(204, 204, 204)
        Me.btnMsgRcvInfoModify.SetFlatColorOver = System.Drawing.Color.FromArgb(70, 146, 216)
        Me.btnMsgRcvInfoModify.SetFocusMark = True
        Me.btnMsgRcvInfoModify.SetImageXGap = 0
        Me.btnMsgRcvInfoModify.SetImageYGap = 0
        Me.btnMsgRcvInfoModify.SetLeftRounding = True
        Me.btnMsgRcvInfoModify.SetOnOff = True
        Me.btnMsgRcvInfoModify.SetRightRounding = True
        Me.btnMsgRcvInfoModify.SetSubTextMode = False
        Me.btnMsgRcvInfoModify.SetXGap = 0
        Me.btnMsgRcvInfoModify.SetYGap = 0
        Me.btnMsgRcvInfoModify.Size = New System.Drawing.Size(48, 24)
        Me.btnMsgRcvInfoModify.TabIndex = 92
        Me.btnMsgRcvInfoModify.Text = "변경"
        Me.btnMsgRcvInfoModify.UseVisualStyleBackColor = False
        '
        'btnCounselReserveModify
        '
        Me.btnCounselReserveModify.BackColor = System.Drawing.Color.White
        Me.btnCounselReserveModify.ForeColor = System.Drawing.Color.Black
        Me.btnCounselReserveModify.Location = New System.Drawing.Point(416, 296)
        Me.btnCounselReserveModify.Name = "btnCounselReserveModify"
        Me.btnCounselReserveModify.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Flat
        Me.btnCounselReserveModify.SetFlatColorClick = System.Drawing.Color.FromArgb(29, 99, 164)
        Me.btnCounselReserveModify.SetFlatColorNormal = System.Drawing.Color.FromArgb(42, 42, 42)
        Me.btnCounselReserveModify.SetFlatColorOutline = System.Drawing.Color.FromArgb(204, 204, 204)
        Me.btnCounselReserveModify.SetFlatColorOver = System.Drawing.Color.FromArgb(70, 146, 216)
        Me.btnCounselReserveModify.SetFocusMark = True
        Me.btnCounselReserveModify.SetImageXGap = 0
        Me.btnCounselReserveModify.SetImageYGap = 0
        Me.btnCounselReserveModify.SetLeftRounding = True
        Me.btnCounselReserveModify.SetOnOff = True
        Me.btnCounselReserveModify.SetRightRounding = True
        Me.btnCounselReserveModify.SetSubTextMode = False
        Me.btnCounselReserveModify.SetXGap = 0
        Me.btnCounselReserveModify.SetYGap = 0
        Me.btnCounselReserveModify.Size = New System.Drawing.Size(48, 24)
        Me.btnCounselReserveModify.TabIndex = 94
        Me.btnCounselReserveModify.Text = "변경"
        Me.btnCounselReserveModify.UseVisualStyleBackColor = False
        '
        'pnlMemberPlan
        '
        Me.pnlMemberPlan.BackColor = System.Drawing.Color.LightYellow
        Me.pnlMemberPlan.Controls.Add(Me.lblMemberPlanLine)
        Me.pnlMemberPlan.Controls.Add(Me.btnMemberPlanDetail)
        Me.pnlMemberPlan.Controls.Add(Me.txtMemberPlan)
        Me.pnlMemberPlan.Controls.Add(Me.Label6)
        Me.pnlMemberPlan.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlMemberPlan.Location = New System.Drawing.Point(0, 0)
        Me.pnlMemberPlan.Name = "pnlMemberPlan"
        Me.pnlMemberPlan.Size = New System.Drawing.Size(1348, 40)
        Me.pnlMemberPlan.TabIndex = 94
        '
        'lblMemberPlanLine
        '
        Me.lblMemberPlanLine.BackColor = System.Drawing.Color.FromArgb(180, 180, 180)
        Me.lblMemberPlanLine.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lblMemberPlanLine.Location = New System.Drawing.Point(0, 39)
        Me.lblMemberPlanLine.Name = "lblMemberPlanLine"
        Me.lblMemberPlanLine.Size = New System.Drawing.Size(1348, 1)
        Me.lblMemberPlanLine.TabIndex = 49
        '
        'btnMemberPlanDetail
        '
        Me.btnMemberPlanDetail.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.btnMemberPlanDetail.BackColor = System.Drawing.Color.White
        Me.btnMemberPlanDetail.ForeColor = System.Drawing.Color.Black
        Me.btnMemberPlanDetail.Location = New System.Drawing.Point(1258, 8)
        Me.btnMemberPlanDetail.Name = "btnMemberPlanDetail"
        Me.btnMemberPlanDetail.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Flat
        Me.btnMemberPlanDetail.SetFlatColorClick = System.Drawing.Color.FromArgb(29, 99, 164)
        Me.btnMemberPlanDetail.SetFlatColorNormal = System.Drawing.Color.FromArgb(42, 42, 42)
        Me.btnMemberPlanDetail.SetFlatColorOutline = System.Drawing.Color.FromArgb(204, 204, 204)
        Me.btnMemberPlanDetail.SetFlatColorOver = System.Drawing.Color.FromArgb(70, 146, 216)
        Me.btnMemberPlanDetail.SetFocusMark = True
        Me.btnMemberPlanDetail.SetImageXGap = 0
        Me.btnMemberPlanDetail.SetImageYGap = 0
        Me.btnMemberPlanDetail.SetLeftRounding = True
        Me.btnMemberPlanDetail.SetOnOff = True
        Me.btnMemberPlanDetail.SetRightRounding = True
        Me.btnMemberPlanDetail.SetSubTextMode = False
        Me.btnMemberPlanDetail.SetXGap = 0
        Me.btnMemberPlanDetail.SetYGap = 0
        Me.btnMemberPlanDetail.Size = New System.Drawing.Size(80, 24)
        Me.btnMemberPlanDetail.TabIndex = 48
        Me.btnMemberPlanDetail.Tag = "0"
        Me.btnMemberPlanDetail.Text = "일정 상세"
        Me.btnMemberPlanDetail.UseVisualStyleBackColor = False
        '
        'txtMemberPlan
        '
        Me.txtMemberPlan.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.txtMemberPlan.BackColor = System.Drawing.Color.Transparent
        Me.txtMemberPlan.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtMemberPlan.ForeColor = System.Drawing.Color.Black
        Me.txtMemberPlan.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtMemberPlan.Location = New System.Drawing.Point(32, 8)
        Me.txtMemberPlan.Name = "txtMemberPlan"
        Me.txtMemberPlan.Size = New System.Drawing.Size(1216, 24)
        Me.txtMemberPlan.TabIndex = 3
        Me.txtMemberPlan.Text = "{회원일정}"
        Me.txtMemberPlan.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Image = My.Resources.information
        Me.Label6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label6.Location = New System.Drawing.Point(8, 8)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(72, 24)
        Me.Label6.TabIndex = 2
        Me.Label6.Text = " "
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlMemberMemo
        '
        Me.pnlMemberMemo.Controls.Add(Me.txtMemberMemo)
        Me.pnlMemberMemo.fnSetDiameter = 0
        Me.pnlMemberMemo.fnSetGradientColor = System.Drawing.Color.FromArgb(246, 245, 242)
        Me.pnlMemberMemo.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.pnlMemberMemo.fnSetOutLineColor = System.Drawing.Color.FromArgb(180, 180, 180)
        Me.pnlMemberMemo.Location = New System.Drawing.Point(8, 224)
        Me.pnlMemberMemo.Name = "pnlMemberMemo"
        Me.pnlMemberMemo.Padding = New System.Windows.Forms.Padding(1)
        Me.pnlMemberMemo.Size = New System.Drawing.Size(192, 256)
        Me.pnlMemberMemo.TabIndex = 73
        '
        'txtMemberMemo
        '
        Me.txtMemberMemo.AcceptsReturn = True
        Me.txtMemberMemo.BackColor = System.Drawing.Color.White
        Me.txtMemberMemo.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtMemberMemo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtMemberMemo.ForeColor = System.Drawing.Color.Black
        Me.txtMemberMemo.Location = New System.Drawing.Point(1, 1)
        Me.txtMemberMemo.MaxLength = 1000
        Me.txtMemberMemo.Multiline = True
        Me.txtMemberMemo.Name = "txtMemberMemo"
        Me.txtMemberMemo.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtMemberMemo.SetBackColor = System.Drawing.Color.White
        Me.txtMemberMemo.SetBackColorChange = False
        Me.txtMemberMemo.SetEnterToTabTF = False
        Me.txtMemberMemo.SetForeColor = System.Drawing.Color.Black
        Me.txtMemberMemo.SetInputAutoComma = False
        Me.txtMemberMemo.SetInputDecimalPoint = False
        Me.txtMemberMemo.SetInputMinus = False
        Me.txtMemberMemo.SetInputNumber = False
        Me.txtMemberMemo.SetInputPlus = False
        Me.txtMemberMemo.Size = New System.Drawing.Size(190, 254)
        Me.txtMemberMemo.TabIndex = 70
        Me.txtMemberMemo.TextDefault = ""
        '
        'pnlMemberMemoModify
        '
        Me.pnlMemberMemoModify.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Me.pnlMemberMemoModify.Controls.Add(Me.txtMemoStatus)
        Me.pnlMemberMemoModify.Controls.Add(Me.btnMemoSave)
        Me.pnlMemberMemoModify.fnSetDiameter = 0
        Me.pnlMemberMemoModify.fnSetGradientColor = System.Drawing.Color.LightCyan
        Me.pnlMemberMemoModify.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.pnlMemberMemoModify.fnSetOutLineColor = System.Drawing.Color.SteelBlue
        Me.pnlMemberMemoModify.Location = New System.Drawing.Point(8, 224)
        Me.pnlMemberMemoModify.Name = "pnlMemberMemoModify"
        Me.pnlMemberMemoModify.Size = New System.Drawing.Size(456, 192)
        Me.pnlMemberMemoModify.TabIndex = 72
        Me.pnlMemberMemoModify.Visible = False
        '
        'txtMemoStatus
        '
        Me.txtMemoStatus.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Me.txtMemoStatus.BackColor = System.Drawing.Color.Transparent
        Me.txtMemoStatus.ForeColor = System.Drawing.Color.OrangeRed
        Me.txtMemoStatus.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtMemoStatus.Location = New System.Drawing.Point(8, 161)
        Me.txtMemoStatus.Name = "txtMemoStatus"
        Me.txtMemoStatus.Size = New System.Drawing.Size(80, 23)
        Me.txtMemoStatus.TabIndex = 4
        Me.txtMemoStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnMemoSave
        '
        Me.btnMemoSave.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right
        Me.btnMemoSave.BackColor = System.Drawing.Color.White
        Me.btnMemoSave.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btnMemoSave.ForeColor = System.Drawing.Color.SteelBlue
        Me.btnMemoSave.Location = New System.Drawing.Point(336, 160)
        Me.btnMemoSave.Name = "btnMemoSave"
        Me.btnMemoSave.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Flat
        Me.btnMemoSave.SetFlatColorClick = System.Drawing.Color.FromArgb(29, 99, 164)
        Me.btnMemoSave.SetFlatColorNormal = System.Drawing.Color.FromArgb(42, 42, 42)
        Me.btnMemoSave.SetFlatColorOutline = System.Drawing.Color.FromArgb(204, 204, 204)
        Me.btnMemoSave.SetFlatColorOver = System.Drawing.Color.FromArgb(70, 146, 216)
        Me.btnMemoSave.SetFocusMark = True
        Me.btnMemoSave.SetImageXGap = 0
        Me.btnMemoSave.SetImageYGap = 0
        Me.btnMemoSave.SetLeftRounding = True
        Me.btnMemoSave.SetOnOff = True
        Me.btnMemoSave.SetRightRounding = True
        Me.btnMemoSave.SetSubTextMode = False
        Me.btnMemoSave.SetXGap = 0
        Me.btnMemoSave.SetYGap = 0
        Me.btnMemoSave.Size = New System.Drawing.Size(112, 24)
        Me.btnMemoSave.TabIndex = 3
        Me.btnMemoSave.Text = "메모 저장(Ctrl+S)"
        Me.btnMemoSave.UseVisualStyleBackColor = False
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.TabControl1.Controls.Add(Me.tabMemberPayNewService)
        Me.TabControl1.Controls.Add(Me.tabMemberPayRent)
        Me.TabControl1.Controls.Add(Me.tabMemberPayNew)
        Me.TabControl1.Controls.Add(Me.tabMemberPayTransaction)
        Me.TabControl1.Controls.Add(Me.tabMemberPayment)
        Me.TabControl1.Controls.Add(Me.tabMemberPlan)
        Me.TabControl1.Controls.Add(Me.tabMemberMemo)
        Me.TabControl1.Controls.Add(Me.tabMemberReserve)
        Me.TabControl1.Controls.Add(Me.tabMemberCounsel)
        Me.TabControl1.Controls.Add(Me.tabMemberAttend)
        Me.TabControl1.Controls.Add(Me.tabMemberPoint)
        Me.TabControl1.Controls.Add(Me.tabMemberFile)
        Me.TabControl1.Controls.Add(Me.tabMemberLogis)
        Me.TabControl1.Controls.Add(Me.tabMemberMessage)
        Me.TabControl1.Controls.Add(Me.tabMemberCall)
        Me.TabControl1.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(-1, -1)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.Padding = New System.Drawing.Point(12, 8)
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1352, 281)
        Me.TabControl1.TabIndex = 0
        '
        'tabMemberPayNewService
        '
        Me.tabMemberPayNewService.BackColor = System.Drawing.Color.FromArgb(249, 249, 249)
        Me.tabMemberPayNewService.Controls.Add(Me.RiverPanel13)
        Me.tabMemberPayNewService.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.tabMemberPayNewService.Location = New System.Drawing.Point(4, 34)
        Me.tabMemberPayNewService.Margin = New System.Windows.Forms.Padding(0)
        Me.tabMemberPayNewService.Name = "tabMemberPayNewService"
        Me.tabMemberPayNewService.Padding = New System.Windows.Forms.Padding(5, 7, 7, 6)
        Me.tabMemberPayNewService.Size = New System.Drawing.Size(1344, 243)
        Me.tabMemberPayNewService.TabIndex = 16
        Me.tabMemberPayNewService.Text = "회원권"
        '
        'RiverPanel13
        '
        Me.RiverPanel13.Controls.Add(Me.lvPayNewService)
        Me.RiverPanel13.Controls.Add(Me.stMemberPayNewService)
        Me.RiverPanel13.Controls.Add(Me.Panel1)
        Me.RiverPanel13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RiverPanel13.fnSetDiameter = 0
        Me.RiverPanel13.fnSetGradientColor = System.Drawing.Color.FromArgb(246, 245, 242)
        Me.RiverPanel13.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.RiverPanel13.fnSetOutLineColor = System.Drawing.Color.FromArgb(180, 180, 180)
        Me.RiverPanel13.Location = New System.Drawing.Point(5, 7)
        Me.RiverPanel13.Name = "RiverPanel13"
        Me.RiverPanel13.Padding = New System.Windows.Forms.Padding(1)
        Me.RiverPanel13.Size = New System.Drawing.Size(1332, 230)
        Me.RiverPanel13.TabIndex = 41
        '
        'lvPayNewService
        '
        Me.lvPayNewService.AllowColumnReorder = True
        Me.lvPayNewService.AutoNoResult = False
        Me.lvPayNewService.AutoSort = True
        Me.lvPayNewService.AutoSortEndUpdate = True
        Me.lvPayNewService.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lvPayNewService.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader85, Me.ColumnHeader86, Me.ColumnHeader87, Me.ColumnHeader88, Me.ColumnHeader92, Me.ColumnHeader97, Me.ColumnHeader98, Me.ColumnHeader99})
        Me.lvPayNewService.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lvPayNewService.fnSetColumnSizeSaveTF = True
        Me.lvPayNewService.fnSetCopyTF = True
        Me.lvPayNewService.fnSetDelTF = True
        Me.lvPayNewService.fnUseFilterTF = False
        Me.lvPayNewService.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lvPayNewService.FullRowSelect = True
        Me.lvPayNewService.GridLines = True
        Me.lvPayNewService.HideSelection = False
        Me.lvPayNewService.Location = New System.Drawing.Point(1, 41)
        Me.lvPayNewService.MultiSelect = False
        Me.lvPayNewService.Name = "lvPayNewService"
        Me.lvPayNewService.Size = New System.Drawing.Size(1330, 165)
        Me.lvPayNewService.TabIndex = 1
        Me.lvPayNewService.UseCompatibleStateImageBehavior = False
        Me.lvPayNewService.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader85
        '
        Me.ColumnHeader85.Text = "유형"
        '
        'ColumnHeader86
        '
        Me.ColumnHeader86.Text = "회원권"
        Me.ColumnHeader86.Width = 180
        '
        'ColumnHeader87
        '
        Me.ColumnHeader87.Text = "옵션"
        Me.ColumnHeader87.Width = 80
        '
        'ColumnHeader88
        '
        Me.ColumnHeader88.Text = "수량"
        Me.ColumnHeader88.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ColumnHeader92
        '
        Me.ColumnHeader92.Text = "시작일자"
        Me.ColumnHeader92.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader92.Width = 100
        '
        'ColumnHeader97
        '
        Me.ColumnHeader97.Text = "이용기간"
        Me.ColumnHeader97.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader97.Width = 100
        '
        'ColumnHeader98
        '
        Me.ColumnHeader98.Text = "남은횟수"
        Me.ColumnHeader98.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader98.Width = 100
        '
        'ColumnHeader99
        '
        Me.ColumnHeader99.Text = "메모"
        Me.ColumnHeader99.Width = 200
        '
        'stMemberPayNewService
        '
        Me.stMemberPayNewService.BackColor = System.Drawing.Color.Transparent
        Me.stMemberPayNewService.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.stMemberPayNewService.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.stMemberPayNewService.Location = New System.Drawing.Point(1, 206)
        Me.stMemberPayNewService.Name = "stMemberPayNewService"
        Me.stMemberPayNewService.Size = New System.Drawing.Size(1330, 23)
        Me.stMemberPayNewService.TabIndex = 2
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel1.Controls.Add(Me.btnPayNewServiceAdd)
        Me.Panel1.Controls.Add(Me.btnPayNewServiceMore)
        Me.Panel1.Controls.Add(Me.chkProductStatusTF)
        Me.Panel1.Controls.Add(Me.btnPayNewServiceCouponUseList)
        Me.Panel1.Controls.Add(Me.btnPayNewServicePrint)
        Me.Panel1.Controls.Add(Me.btnPayNewServiceExcel)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(1, 1)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1330, 40)
        Me.Panel1.TabIndex = 0
        '
        'btnPayNewServiceAdd
        '
        Me.btnPayNewServiceAdd.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.btnPayNewServiceAdd.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnPayNewServiceAdd.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnPayNewServiceAdd.ForeColor = System.Drawing.Color.SteelBlue
        Me.btnPayNewServiceAdd.Location = New System.Drawing.Point(986, 8)
        Me.btnPayNewServiceAdd.Name = "btnPayNewServiceAdd"
        Me.btnPayNewServiceAdd.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Flat
        Me.btnPayNewServiceAdd.SetFlatColorClick = System.Drawing.Color.FromArgb(29, 99, 164)
        Me.btnPayNewServiceAdd.SetFlatColorNormal = System.Drawing.Color.FromArgb(42, 42, 42)
        Me.btnPayNewServiceAdd.SetFlatColorOutline = System.Drawing.Color.FromArgb(204, 204, 204)
        Me.btnPayNewServiceAdd.SetFlatColorOver = System.Drawing.Color.FromArgb(70, 146, 216)
        Me.btnPayNewServiceAdd.SetFocusMark = True
        Me.btnPayNewServiceAdd.SetImageXGap = 0
        Me.btnPayNewServiceAdd.SetImageYGap = 0
        Me.btnPayNewServiceAdd.SetLeftRounding = True
        Me.btnPayNewServiceAdd.SetOnOff = True
        Me.btnPayNewServiceAdd.SetRightRounding = True
        Me.btnPayNewServiceAdd.SetSubTextMode = False
        Me.btnPayNewServiceAdd.SetXGap = 0
        Me.btnPayNewServiceAdd.SetYGap = 0
        Me.btnPayNewServiceAdd.Size = New System.Drawing.Size(81, 24)
        Me.btnPayNewServiceAdd.TabIndex = 43
        Me.btnPayNewServiceAdd.Text = "회원권"
        Me.btnPayNewServiceAdd.UseVisualStyleBackColor = False
        '
        'btnPayNewServiceMore
        '
        Me.btnPayNewServiceMore.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.btnPayNewServiceMore.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnPayNewServiceMore.ForeColor = System.Drawing.Color.Black
        Me.btnPayNewServiceMore.Image = My.Resources.resultset_down
        Me.btnPayNewServiceMore.Location = New System.Drawing.Point(1162, 8)
        Me.btnPayNewServiceMore.Name = "btnPayNewServiceMore"
        Me.btnPayNewServiceMore.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Flat
        Me.btnPayNewServiceMore.SetFlatColorClick = System.Drawing.Color.FromArgb(29, 99, 164)
        Me.btnPayNewServiceMore.SetFlatColorNormal = System.Drawing.Color.FromArgb(42, 42, 42)
        Me.btnPayNewServiceMore.SetFlatColorOutline = System.Drawing.Color.FromArgb(204, 204, 204)
        Me.btnPayNewServiceMore.SetFlatColorOver = System.Drawing.Color.FromArgb(70, 146, 216)
        Me.btnPayNewServiceMore.SetFocusMark = True
        Me.btnPayNewServiceMore.SetImageXGap = 0
        Me.btnPayNewServiceMore.SetImageYGap = 0
        Me.btnPayNewServiceMore.SetLeftRounding = True
        Me.btnPayNewServiceMore.SetOnOff = True
        Me.btnPayNewServiceMore.SetRightRounding = True
        Me.btnPayNewServiceMore.SetSubTextMode = False
        Me.btnPayNewServiceMore.SetXGap = 0
        Me.btnPayNewServiceMore.SetYGap = 0
        Me.btnPayNewServiceMore.Size = New System.Drawing.Size(80, 24)
        Me.btnPayNewServiceMore.TabIndex = 42
        Me.btnPayNewServiceMore.Text = "더보기"
        Me.btnPayNewServiceMore.UseVisualStyleBackColor = False
        '
        'chkProductStatusTF
        '
        Me.chkProductStatusTF.BackColor = System.Drawing.Color.Transparent
        Me.chkProductStatusTF.Checked = False
        Me.chkProductStatusTF.EventEnabled = True
        Me.chkProductStatusTF.fnGetText = "만기 내역"
        Me.chkProductStatusTF.Location = New System.Drawing.Point(8, 9)
        Me.chkProductStatusTF.Name = "chkProductStatusTF"
        Me.chkProductStatusTF.Size = New System.Drawing.Size(112, 23)
        Me.chkProductStatusTF.TabIndex = 37
        '
        'btnPayNewServiceCouponUseList
        '
        Me.btnPayNewServiceCouponUseList.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.btnPayNewServiceCouponUseList.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnPayNewServiceCouponUseList.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnPayNewServiceCouponUseList.ForeColor = System.Drawing.Color.SteelBlue
        Me.btnPayNewServiceCouponUseList.Location = New System.Drawing.Point(1074, 8)
        Me.btnPayNewServiceCouponUseList.Name = "btnPayNewServiceCouponUseList"
        Me.btnPayNewServiceCouponUseList.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Flat
        Me.btnPayNewServiceCouponUseList.SetFlatColorClick = System.Drawing.Color.FromArgb(29, 99, 164)
        Me.btnPayNewServiceCouponUseList.SetFlatColorNormal = System.Drawing.Color.FromArgb(42, 42, 42)
        Me.btnPayNewServiceCouponUseList.SetFlatColorOutline = System.Drawing.Color.FromArgb(204, 204, 204)
        Me.btnPayNewServiceCouponUseList.SetFlatColorOver = System.Drawing.Color.FromArgb(70, 146, 216)
        Me.btnPayNewServiceCouponUseList.SetFocusMark = True
        Me.btnPayNewServiceCouponUseList.SetImageXGap = 0
        Me.btnPayNewServiceCouponUseList.SetImageYGap = 0
        Me.btnPayNewServiceCouponUseList.SetLeftRounding = True
        Me.btnPayNewServiceCouponUseList.SetOnOff = True
        Me.btnPayNewServiceCouponUseList.SetRightRounding = True
        Me.btnPayNewServiceCouponUseList.SetSubTextMode = False
        Me.btnPayNewServiceCouponUseList.SetXGap = 0
        Me.btnPayNewServiceCouponUseList.SetYGap = 0
        Me.btnPayNewServiceCouponUseList.Size = New System.Drawing.Size(81, 24)
        Me.btnPayNewServiceCouponUseList.TabIndex = 3
        Me.btnPayNewServiceCouponUseList.Text = "쿠폰 차감"
        Me.btnPayNewServiceCouponUseList.UseVisualStyleBackColor = False
        '
        'btnPayNewServicePrint
        '
        Me.btnPayNewServicePrint.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.btnPayNewServicePrint.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnPayNewServicePrint.ForeColor = System.Drawing.Color.Black
        Me.btnPayNewServicePrint.Image = My.Resources.printer
        Me.btnPayNewServicePrint.Location = New System.Drawing.Point(1290, 8)
        Me.btnPayNewServicePrint.Name = "btnPayNewServicePrint"
        Me.btnPayNewServicePrint.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Flat
        Me.btnPayNewServicePrint.SetFlatColorClick = System.Drawing.Color.FromArgb(29, 99, 164)
        Me.btnPayNewServicePrint.SetFlatColorNormal = System.Drawing.Color.FromArgb(42, 42, 42)
        Me.btnPayNewServicePrint.SetFlatColorOutline = System.Drawing.Color.FromArgb(204, 204, 204)
        Me.btnPayNewServicePrint.SetFlatColorOver = System.Drawing.Color.FromArgb(70, 146, 216)
        Me.btnPayNewServicePrint.SetFocusMark = True
        Me.btnPayNewServicePrint.SetImageXGap = 0
        Me.btnPayNewServicePrint.SetImageYGap = 0
        Me.btnPayNewServicePrint.SetLeftRounding = True
        Me.btnPayNewServicePrint.SetOnOff = True
        Me.btnPayNewServicePrint.SetRightRounding = True
        Me.btnPayNewServicePrint.SetSubTextMode = False
        Me.btnPayNewServicePrint.SetXGap = 0
        Me.btnPayNewServicePrint.SetYGap = 0
        Me.btnPayNewServicePrint.Size = New System.Drawing.Size(32, 24)
        Me.btnPayNewServicePrint.TabIndex = 7
        Me.btnPayNewServicePrint.Text = " "
        Me.btnPayNewServicePrint.UseVisualStyleBackColor = False
        '
        'btnPayNewServiceExcel
        '
        Me.btnPayNewServiceExcel.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.btnPayNewServiceExcel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnPayNewServiceExcel.ForeColor = System.Drawing.Color.Black
        Me.btnPayNewServiceExcel.Image = My.Resources.excel
        Me.btnPayNewServiceExcel.Location = New System.Drawing.Point(1250, 8)
        Me.btnPayNewServiceExcel.Name = "btnPayNewServiceExcel"
        Me.btnPayNewServiceExcel.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Flat
        Me.btnPayNewServiceExcel.SetFlatColorClick = System.Drawing.Color.FromArgb(29, 99, 164)
        Me.btnPayNewServiceExcel.SetFlatColorNormal = System.Drawing.Color.FromArgb(42, 42, 42)
        Me.btnPayNewServiceExcel.SetFlatColorOutline = System.Drawing.Color.FromArgb(204, 204, 204)
        Me.btnPayNewServiceExcel.SetFlatColorOver = System.Drawing.Color.FromArgb(70, 146, 216)
        Me.btnPayNewServiceExcel.SetFocusMark = True
        Me.btnPayNewServiceExcel.SetImageXGap = 0
        Me.btnPayNewServiceExcel.SetImageYGap = 0
        Me.btnPayNewServiceExcel.SetLeftRounding = True
        Me.btnPayNewServiceExcel.SetOnOff = True
        Me.btnPayNewServiceExcel.SetRightRounding = True
        Me.btnPayNewServiceExcel.SetSubTextMode = False
        Me.btnPayNewServiceExcel.SetXGap = 0
        Me.btnPayNewServiceExcel.SetYGap = 0
        Me.btnPayNewServiceExcel.Size = New System.Drawing.Size(32, 24)
        Me.btnPayNewServiceExcel.TabIndex = 6
        Me.btnPayNewServiceExcel.Text = " "
        Me.btnPayNewServiceExcel.UseVisualStyleBackColor = False
        '
        'tabMemberPayRent
        '
        Me.tabMemberPayRent.BackColor = System.Drawing.Color.FromArgb(249, 249, 249)
        Me.tabMemberPayRent.Controls.Add(Me.RiverPanel15)
        Me.tabMemberPayRent.Location = New System.Drawing.Point(4, 34)
        Me.tabMemberPayRent.Margin = New System.Windows.Forms.Padding(0)
        Me.tabMemberPayRent.Name = "tabMemberPayRent"
        Me.tabMemberPayRent.Padding = New System.Windows.Forms.Padding(5, 7, 7, 6)
        Me.tabMemberPayRent.Size = New System.Drawing.Size(1344, 243)
        Me.tabMemberPayRent.TabIndex = 18
        Me.tabMemberPayRent.Text = "대여"
        '
        'RiverPanel15
        '
        Me.RiverPanel15.Controls.Add(Me.lvPayNewRent)
        Me.RiverPanel15.Controls.Add(Me.stPayNewRent)
        Me.RiverPanel15.Controls.Add(Me.Panel17)
        Me.RiverPanel15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RiverPanel15.fnSetDiameter = 0
        Me.RiverPanel15.fnSetGradientColor = System.Drawing.Color.FromArgb(246, 245, 242)
        Me.RiverPanel15.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.RiverPanel15.fnSetOutLineColor = System.Drawing.Color.FromArgb(180, 180, 180)
        Me.RiverPanel15.Location = New System.Drawing.Point(5, 7)
        Me.RiverPanel15.Name = "RiverPanel15"
        Me.RiverPanel15.Padding = New System.Windows.Forms.Padding(1)
        Me.RiverPanel15.Size = New System.Drawing.Size(1332, 230)
        Me.RiverPanel15.TabIndex = 41
        '
        'lvPayNewRent
        '
        Me.lvPayNewRent.AllowColumnReorder = True
        Me.lvPayNewRent.AutoNoResult = False
        Me.lvPayNewRent.AutoSort = True
        Me.lvPayNewRent.AutoSortEndUpdate = True
        Me.lvPayNewRent.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lvPayNewRent.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader103, Me.ColumnHeader95, Me.ColumnHeader96, Me.ColumnHeader100, Me.ColumnHeader104, Me.ColumnHeader109, Me.ColumnHeader110, Me.ColumnHeader102, Me.ColumnHeader112})
        Me.lvPayNewRent.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lvPayNewRent.fnSetColumnSizeSaveTF = True
        Me.lvPayNewRent.fnSetCopyTF = True
        Me.lvPayNewRent.fnSetDelTF = True
        Me.lvPayNewRent.fnUseFilterTF = False
        Me.lvPayNewRent.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lvPayNewRent.FullRowSelect = True
        Me.lvPayNewRent.GridLines = True
        Me.lvPayNewRent.HideSelection = False
        Me.lvPayNewRent.Location = New System.Drawing.Point(1, 41)
        Me.lvPayNewRent.MultiSelect = False
        Me.lvPayNewRent.Name = "lvPayNewRent"
        Me.lvPayNewRent.Size = New System.Drawing.Size(1330, 165)
        Me.lvPayNewRent.TabIndex = 1
        Me.lvPayNewRent.UseCompatibleStateImageBehavior = False
        Me.lvPayNewRent.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader103
        '
        Me.ColumnHeader103.Text = "상태"
        Me.ColumnHeader103.Width = 80
        '
        'ColumnHeader95
        '
        Me.ColumnHeader95.Text = "대여 상품"
        Me.ColumnHeader95.Width = 180
        '
        'ColumnHeader96
        '
        Me.ColumnHeader96.Text = "옵션"
        Me.ColumnHeader96.Width = 83
        '
        'ColumnHeader100
        '
        Me.ColumnHeader100.Text = "수량"
        Me.ColumnHeader100.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ColumnHeader104
        '
        Me.ColumnHeader104.Text = "대여시작"
        Me.ColumnHeader104.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader104.Width = 100
        '
        'ColumnHeader109
        '
        Me.ColumnHeader109.Text = "대여기간"
        Me.ColumnHeader109.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader109.Width = 100
        '
        'ColumnHeader110
        '
        Me.ColumnHeader110.Text = "남은일수"
        Me.ColumnHeader110.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader110.Width = 80
        '
        'ColumnHeader102
        '
        Me.ColumnHeader102.Text = "반납일자"
        Me.ColumnHeader102.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader102.Width = 100
        '
        'ColumnHeader112
        '
        Me.ColumnHeader112.Text = "메모"
        Me.ColumnHeader112.Width = 200
        '
        'stPayNewRent
        '
        Me.stPayNewRent.BackColor = System.Drawing.Color.Transparent
        Me.stPayNewRent.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.stPayNewRent.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.stPayNewRent.Location = New System.Drawing.Point(1, 206)
        Me.stPayNewRent.Name = "stPayNewRent"
        Me.stPayNewRent.Size = New System.Drawing.Size(1330, 23)
        Me.stPayNewRent.TabIndex = 2
        '
        'Panel17
        '
        Me.Panel17.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel17.Controls.Add(Me.chkMemberInfoRent)
        Me.Panel17.Controls.Add(Me.dtpMemberInfoRent)
        Me.Panel17.Controls.Add(Me.btnPayNewRentAdd)
        Me.Panel17.Controls.Add(Me.btnPayNewRentMore)
        Me.Panel17.Controls.Add(Me.btnPayNewRentReturn)
        Me.Panel17.Controls.Add(Me.chkRentStatusTF)
        Me.Panel17.Controls.Add(Me.btnPayNewRentPrint)
        Me.Panel17.Controls.Add(Me.btnPayNewRentExcel)
        Me.Panel17.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel17.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Panel17.Location = New System.Drawing.Point(1, 1)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(1330, 40)
        Me.Panel17.TabIndex = 0
        '
        'btnPayNewRentAdd
        '
        Me.btnPayNewRentAdd.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.btnPayNewRentAdd.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnPayNewRentAdd.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnPayNewRentAdd.ForeColor = System.Drawing.Color.SteelBlue
        Me.btnPayNewRentAdd.Location = New System.Drawing.Point(986, 8)
        Me.btnPayNewRentAdd.Name = "btnPayNewRentAdd"
        Me.btnPayNewRentAdd.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Flat
        Me.btnPayNewRentAdd.SetFlatColorClick = System.Drawing.Color.FromArgb(29, 99, 164)
        Me.btnPayNewRentAdd.SetFlatColorNormal = System.Drawing.Color.FromArgb(42, 42, 42)
        Me.btnPayNewRentAdd.SetFlatColorOutline = System.Drawing.Color.FromArgb(204, 204, 204)
        Me.btnPayNewRentAdd.SetFlatColorOver = System.Drawing.Color.FromArgb(70, 146, 216)
        Me.btnPayNewRentAdd.SetFocusMark = True
        Me.btnPayNewRentAdd.SetImageXGap = 0
        Me.btnPayNewRentAdd.SetImageYGap = 0
        Me.btnPayNewRentAdd.SetLeftRounding = True
        Me.btnPayNewRentAdd.SetOnOff = True
        Me.btnPayNewRentAdd.SetRightRounding = True
        Me.btnPayNewRentAdd.SetSubTextMode = False
        Me.btnPayNewRentAdd.SetXGap = 0
        Me.btnPayNewRentAdd.SetYGap = 0
        Me.btnPayNewRentAdd.Size = New System.Drawing.Size(80, 24)
        Me.btnPayNewRentAdd.TabIndex = 44
        Me.btnPayNewRentAdd.Text = "대여"
        Me.btnPayNewRentAdd.UseVisualStyleBackColor = False
        '
        'btnPayNewRentMore
        '
        Me.btnPayNewRentMore.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.btnPayNewRentMore.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnPayNewRentMore.ForeColor = System.Drawing.Color.Black
        Me.btnPayNewRentMore.Image = My.Resources.resultset_down
        Me.btnPayNewRentMore.Location = New System.Drawing.Point(1162, 8)
        Me.btnPayNewRentMore.Name = "btnPayNewRentMore"
        Me.btnPayNewRentMore.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Flat
        Me.btnPayNewRentMore.SetFlatColorClick = System.Drawing.Color.FromArgb(29, 99, 164)
        Me.btnPayNewRentMore.SetFlatColorNormal = System.Drawing.Color.FromArgb(42, 42, 42)
        Me.btnPayNewRentMore.SetFlatColorOutline = System.Drawing.Color.FromArgb(204, 204, 204)
        Me.btnPayNewRentMore.SetFlatColorOver = System.Drawing.Color.FromArgb(70, 146, 216)
        Me.btnPayNewRentMore.SetFocusMark = True
        Me.btnPayNewRentMore.SetImageXGap = 0
        Me.btnPayNewRentMore.SetImageYGap = 0
        Me.btnPayNewRentMore.SetLeftRounding = True
        Me.btnPayNewRentMore.SetOnOff = True
        Me.btnPayNewRentMore.SetRightRounding = True
        Me.btnPayNewRentMore.SetSubTextMode = False
        Me.btnPayNewRentMore.SetXGap = 0
        Me.btnPayNewRentMore.SetYGap = 0
        Me.btnPayNewRentMore.Size = New System.Drawing.Size(80, 24)
        Me.btnPayNewRentMore.TabIndex = 43
        Me.btnPayNewRentMore.Text = "더보기"
        Me.btnPayNewRentMore.UseVisualStyleBackColor = False
        '
        'btnPayNewRentReturn
        '
        Me.btnPayNewRentReturn.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.btnPayNewRentReturn.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnPayNewRentReturn.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnPayNewRentReturn.ForeColor = System.Drawing.Color.SteelBlue
        Me.btnPayNewRentReturn.Location = New System.Drawing.Point(1074, 8)
        Me.btnPayNewRentReturn.Name = "btnPayNewRentReturn"
        Me.btnPayNewRentReturn.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Flat
        Me.btnPayNewRentReturn.SetFlatColorClick = System.Drawing.Color.FromArgb(29, 99, 164)
        Me.btnPayNewRentReturn.SetFlatColorNormal = System.Drawing.Color.FromArgb(42, 42, 42)
        Me.btnPayNewRentReturn.SetFlatColorOutline = System.Drawing.Color.FromArgb(204, 204, 204)
        Me.btnPayNewRentReturn.SetFlatColorOver = System.Drawing.Color.FromArgb(70, 146, 216)
        Me.btnPayNewRentReturn.SetFocusMark = True
        Me.btnPayNewRentReturn.SetImageXGap = 0
        Me.btnPayNewRentReturn.SetImageYGap = 0
        Me.btnPayNewRentReturn.SetLeftRounding = True
        Me.btnPayNewRentReturn.SetOnOff = True
        Me.btnPayNewRentReturn.SetRightRounding = True
        Me.btnPayNewRentReturn.SetSubTextMode = False
        Me.btnPayNewRentReturn.SetXGap = 0
        Me.btnPayNewRentReturn.SetYGap = 0
        Me.btnPayNewRentReturn.Size = New System.Drawing.Size(81, 24)
        Me.btnPayNewRentReturn.TabIndex = 39
        Me.btnPayNewRentReturn.Text = "상품 반납"
        Me.btnPayNewRentReturn.UseVisualStyleBackColor = False
        '
        'chkRentStatusTF
        '
        Me.chkRentStatusTF.BackColor = System.Drawing.Color.Transparent
        Me.chkRentStatusTF.Checked = False
        Me.chkRentStatusTF.EventEnabled = True
        Me.chkRentStatusTF.fnGetText = "반납 내역"
        Me.chkRentStatusTF.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkRentStatusTF.Location = New System.Drawing.Point(336, 9)
        Me.chkRentStatusTF.Name = "chkRentStatusTF"
        Me.chkRentStatusTF.Size = New System.Drawing.Size(120, 23)
        Me.chkRentStatusTF.TabIndex = 37
        '
        'btnPayNewRentPrint
        '
        Me.btnPayNewRentPrint.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.btnPayNewRentPrint.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnPayNewRentPrint.ForeColor = System.Drawing.Color.Black
        Me.btnPayNewRentPrint.Image = My.Resources.printer
        Me.btnPayNewRentPrint.Location = New System.Drawing.Point(1290, 8)
        Me.btnPayNewRentPrint.Name = "btnPayNewRentPrint"
        Me.btnPayNewRentPrint.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Flat
        Me.btnPayNewRentPrint.SetFlatColorClick = System.Drawing.Color.FromArgb(29, 99, 164)
        Me.btnPayNewRentPrint.SetFlatColorNormal = System.Drawing.Color.FromArgb(42, 42, 42)
        Me.btnPayNewRentPrint.SetFlatColorOutline = System.Drawing.Color.FromArgb(204, 204, 204)
        Me.btnPayNewRentPrint.SetFlatColorOver = System.Drawing.Color.FromArgb(70, 146, 216)
        Me.btnPayNewRentPrint.SetFocusMark = True
        Me.btnPayNewRentPrint.SetImageXGap = 0
        Me.btnPayNewRentPrint.SetImageYGap = 0
        Me.btnPayNewRentPrint.SetLeftRounding = True
        Me.btnPayNewRentPrint.SetOnOff = True
        Me.btnPayNewRentPrint.SetRightRounding = True
        Me.btnPayNewRentPrint.SetSubTextMode = False
        Me.btnPayNewRentPrint.SetXGap = 0
        Me.btnPayNewRentPrint.SetYGap = 0
        Me.btnPayNewRentPrint.Size = New System.Drawing.Size(32, 24)
        Me.btnPayNewRentPrint.TabIndex = 7
        Me.btnPayNewRentPrint.Text = " "
        Me.btnPayNewRentPrint.UseVisualStyleBackColor = False
        '
        'btnPayNewRentExcel
        '
        Me.btnPayNewRentExcel.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.btnPayNewRentExcel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnPayNewRentExcel.ForeColor = System.Drawing.Color.Black
        Me.btnPayNewRentExcel.Image = My.Resources.excel
        Me.btnPayNewRentExcel.Location = New System.Drawing.Point(1250, 8)
        Me.btnPayNewRentExcel.Name = "btnPayNewRentExcel"
        Me.btnPayNewRentExcel.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Flat
        Me.btnPayNewRentExcel.SetFlatColorClick = System.Drawing.Color.FromArgb(29, 99, 164)
        Me.btnPayNewRentExcel.SetFlatColorNormal = System.Drawing.Color.FromArgb(42, 42, 42)
        Me.btnPayNewRentExcel.SetFlatColorOutline = System.Drawing.Color.FromArgb(204, 204, 204)
        Me.btnPayNewRentExcel.SetFlatColorOver = System.Drawing.Color.FromArgb(70, 146, 216)
        Me.btnPayNewRentExcel.SetFocusMark = True
        Me.btnPayNewRentExcel.SetImageXGap = 0
        Me.btnPayNewRentExcel.SetImageYGap = 0
        Me.btnPayNewRentExcel.SetLeftRounding = True
        Me.btnPayNewRentExcel.SetOnOff = True
        Me.btnPayNewRentExcel.SetRightRounding = True
        Me.btnPayNewRentExcel.SetSubTextMode = False
        Me.btnPayNewRentExcel.SetXGap = 0
        Me.btnPayNewRentExcel.SetYGap = 0
        Me.btnPayNewRentExcel.Size = New System.Drawing.Size(32, 24)
        Me.btnPayNewRentExcel.TabIndex = 6
        Me.btnPayNewRentExcel.Text = " "
        Me.btnPayNewRentExcel.UseVisualStyleBackColor = False
        '
        'tabMemberPayNew
        '
        Me.tabMemberPayNew.BackColor = System.Drawing.Color.FromArgb(249, 249, 249)
        Me.tabMemberPayNew.Controls.Add(Me.RiverPanel14)
        Me.tabMemberPayNew.Location = New System.Drawing.Point(4, 34)
        Me.tabMemberPayNew.Margin = New System.Windows.Forms.Padding(0)
        Me.tabMemberPayNew.Name = "tabMemberPayNew"
        Me.tabMemberPayNew.Padding = New System.Windows.Forms.Padding(5, 7, 7, 6)
        Me.tabMemberPayNew.Size = New System.Drawing.Size(1344, 243)
        Me.tabMemberPayNew.TabIndex = 17
        Me.tabMemberPayNew.Text = "판매"
        '
        'RiverPanel14
        '
        Me.RiverPanel14.Controls.Add(Me.Panel16)
        Me.RiverPanel14.Controls.Add(Me.stPayNewProduct)
        Me.RiverPanel14.Controls.Add(Me.Panel15)
        Me.RiverPanel14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RiverPanel14.fnSetDiameter = 0
        Me.RiverPanel14.fnSetGradientColor = System.Drawing.Color.FromArgb(246, 245, 242)
        Me.RiverPanel14.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.RiverPanel14.fnSetOutLineColor = System.Drawing.Color.FromArgb(180, 180, 180)
        Me.RiverPanel14.Location = New System.Drawing.Point(5, 7)
        Me.RiverPanel14.Name = "RiverPanel14"
        Me.RiverPanel14.Padding = New System.Windows.Forms.Padding(1)
        Me.RiverPanel14.Size = New System.Drawing.Size(1332, 230)
        Me.RiverPanel14.TabIndex = 41
        '
        'Panel16
        '
        Me.Panel16.Controls.Add(Me.lvPayNewProduct)
        Me.Panel16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel16.Location = New System.Drawing.Point(1, 41)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(1330, 165)
        Me.Panel16.TabIndex = 3
        '
        'lvPayNewProduct
        '
        Me.lvPayNewProduct.AllowColumnReorder = True
        Me.lvPayNewProduct.AutoNoResult = False
        Me.lvPayNewProduct.AutoSort = True
        Me.lvPayNewProduct.AutoSortEndUpdate = True
        Me.lvPayNewProduct.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lvPayNewProduct.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader119, Me.ColumnHeader94, Me.ColumnHeader121, Me.ColumnHeader122, Me.ColumnHeader116, Me.ColumnHeader117, Me.ColumnHeader118, Me.ColumnHeader123, Me.ColumnHeader89, Me.ColumnHeader90, Me.ColumnHeader91, Me.ColumnHeader126, Me.chUserNameProduct, Me.ColumnHeader128, Me.ColumnHeader129, Me.chLogisPayNew})
        Me.lvPayNewProduct.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lvPayNewProduct.fnSetColumnSizeSaveTF = True
        Me.lvPayNewProduct.fnSetCopyTF = True
        Me.lvPayNewProduct.fnSetDelTF = True
        Me.lvPayNewProduct.fnUseFilterTF = False
        Me.lvPayNewProduct.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lvPayNewProduct.FullRowSelect = True
        Me.lvPayNewProduct.GridLines = True
        Me.lvPayNewProduct.HideSelection = False
        Me.lvPayNewProduct.Location = New System.Drawing.Point(0, 0)
        Me.lvPayNewProduct.MultiSelect = False
        Me.lvPayNewProduct.Name = "lvPayNewProduct"
        Me.lvPayNewProduct.Size = New System.Drawing.Size(1330, 165)
        Me.lvPayNewProduct.TabIndex = 2
        Me.lvPayNewProduct.UseCompatibleStateImageBehavior = False
        Me.lvPayNewProduct.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader119
        '
        Me.ColumnHeader119.Text = "판매일자"
        Me.ColumnHeader119.Width = 100
    End Sub

End Class
