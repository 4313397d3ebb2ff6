Partial Class frmConfigReserve
    Inherits frm00ShowDialog

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        '
        'txtReserveKioskBackUserFile
        '
        Me.txtReserveKioskBackUserFile.TextDefault = ""
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.DimGray
        Me.Label17.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label17.Location = New System.Drawing.Point(8, 32)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(680, 23)
        Me.Label17.TabIndex = 1
        Me.Label17.Text = "예약 현황을 외부모니터를 활용하여 실시간으로 표시할 수 있습니다."
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label18.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label18.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label18.Location = New System.Drawing.Point(8, 8)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(568, 23)
        Me.Label18.TabIndex = 0
        Me.Label18.Text = "키오스크"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlReserveProduct
        '
        Me.pnlReserveProduct.Controls.Add(Me.Label14)
        Me.pnlReserveProduct.Controls.Add(Me.btnProductDown)
        Me.pnlReserveProduct.Controls.Add(Me.btnProductUp)
        Me.pnlReserveProduct.Controls.Add(Me.btnProductModify)
        Me.pnlReserveProduct.Controls.Add(Me.lvProduct)
        Me.pnlReserveProduct.Controls.Add(Me.Label13)
        Me.pnlReserveProduct.fnSetDiameter = 0
        Me.pnlReserveProduct.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.pnlReserveProduct.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.pnlReserveProduct.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.pnlReserveProduct.Location = New System.Drawing.Point(208, 8)
        Me.pnlReserveProduct.Name = "pnlReserveProduct"
        Me.pnlReserveProduct.Size = New System.Drawing.Size(696, 496)
        Me.pnlReserveProduct.TabIndex = 3
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.DimGray
        Me.Label14.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label14.Location = New System.Drawing.Point(8, 32)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(680, 23)
        Me.Label14.TabIndex = 1
        Me.Label14.Text = "비타홈 예약시 선택할 상품을 설정합니다. 상품 설정에서 비타홈 예약을 체크하여 주세요."
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnProductDown
        '
        Me.btnProductDown.ForeColor = System.Drawing.Color.Black
        Me.btnProductDown.Image = My.Resources.Resources.arrow_down
        Me.btnProductDown.Location = New System.Drawing.Point(656, 464)
        Me.btnProductDown.Name = "btnProductDown"
        Me.btnProductDown.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Light
        Me.btnProductDown.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnProductDown.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnProductDown.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnProductDown.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnProductDown.SetFocusMark = True
        Me.btnProductDown.SetImageXGap = 0
        Me.btnProductDown.SetImageYGap = 0
        Me.btnProductDown.SetLeftRounding = True
        Me.btnProductDown.SetOnOff = True
        Me.btnProductDown.SetRightRounding = True
        Me.btnProductDown.SetSubTextMode = False
        Me.btnProductDown.SetXGap = 0
        Me.btnProductDown.SetYGap = 0
        Me.btnProductDown.Size = New System.Drawing.Size(32, 24)
        Me.btnProductDown.TabIndex = 7
        Me.btnProductDown.Text = " "
        Me.btnProductDown.UseVisualStyleBackColor = True
        '
        'btnProductUp
        '
        Me.btnProductUp.ForeColor = System.Drawing.Color.Black
        Me.btnProductUp.Image = My.Resources.Resources.arrow_up
        Me.btnProductUp.Location = New System.Drawing.Point(616, 464)
        Me.btnProductUp.Name = "btnProductUp"
        Me.btnProductUp.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Light
        Me.btnProductUp.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnProductUp.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnProductUp.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnProductUp.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnProductUp.SetFocusMark = True
        Me.btnProductUp.SetImageXGap = 0
        Me.btnProductUp.SetImageYGap = 0
        Me.btnProductUp.SetLeftRounding = True
        Me.btnProductUp.SetOnOff = True
        Me.btnProductUp.SetRightRounding = True
        Me.btnProductUp.SetSubTextMode = False
        Me.btnProductUp.SetXGap = 0
        Me.btnProductUp.SetYGap = 0
        Me.btnProductUp.Size = New System.Drawing.Size(32, 24)
        Me.btnProductUp.TabIndex = 6
        Me.btnProductUp.Text = " "
        Me.btnProductUp.UseVisualStyleBackColor = True
        '
        'btnProductModify
        '
        Me.btnProductModify.ForeColor = System.Drawing.Color.Black
        Me.btnProductModify.Location = New System.Drawing.Point(8, 464)
        Me.btnProductModify.Name = "btnProductModify"
        Me.btnProductModify.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Light
        Me.btnProductModify.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnProductModify.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnProductModify.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnProductModify.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnProductModify.SetFocusMark = True
        Me.btnProductModify.SetImageXGap = 0
        Me.btnProductModify.SetImageYGap = 0
        Me.btnProductModify.SetLeftRounding = True
        Me.btnProductModify.SetOnOff = True
        Me.btnProductModify.SetRightRounding = True
        Me.btnProductModify.SetSubTextMode = False
        Me.btnProductModify.SetXGap = 0
        Me.btnProductModify.SetYGap = 0
        Me.btnProductModify.Size = New System.Drawing.Size(88, 24)
        Me.btnProductModify.TabIndex = 4
        Me.btnProductModify.Text = "수정"
        Me.btnProductModify.UseVisualStyleBackColor = True
        '
        'lvProduct
        '
        Me.lvProduct.AllowColumnReorder = True
        Me.lvProduct.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvProduct.AutoNoResult = False
        Me.lvProduct.AutoSort = True
        Me.lvProduct.AutoSortEndUpdate = True
        Me.lvProduct.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader5, Me.ColumnHeader4})
        Me.lvProduct.fnSetColumnSizeSaveTF = True
        Me.lvProduct.fnSetCopyTF = True
        Me.lvProduct.fnSetDelTF = True
        Me.lvProduct.fnUseFilterTF = False
        Me.lvProduct.FullRowSelect = True
        Me.lvProduct.GridLines = True
        Me.lvProduct.HideSelection = False
        Me.lvProduct.Location = New System.Drawing.Point(8, 64)
        Me.lvProduct.MultiSelect = False
        Me.lvProduct.Name = "lvProduct"
        Me.lvProduct.Size = New System.Drawing.Size(680, 392)
        Me.lvProduct.TabIndex = 2
        Me.lvProduct.UseCompatibleStateImageBehavior = False
        Me.lvProduct.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "노출 상품명"
        Me.ColumnHeader2.Width = 150
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "상품명"
        Me.ColumnHeader3.Width = 150
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "시간"
        Me.ColumnHeader5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader5.Width = 80
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "이미지"
        Me.ColumnHeader4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label13.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label13.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label13.Location = New System.Drawing.Point(8, 8)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(568, 23)
        Me.Label13.TabIndex = 0
        Me.Label13.Text = "비타홈 상품"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "jpg 파일|*.jpg"
        Me.OpenFileDialog1.Title = "파일 선택"
        '
        'cboOutMinuteGap
        '
        Me.cboOutMinuteGap.BackColor = System.Drawing.SystemColors.Window
        Me.cboOutMinuteGap.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboOutMinuteGap.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboOutMinuteGap.fnSetDefaultTextColor = True
        Me.cboOutMinuteGap.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.cboOutMinuteGap.ItemHeight = 19
        Me.cboOutMinuteGap.Location = New System.Drawing.Point(120, 472)
        Me.cboOutMinuteGap.Name = "cboOutMinuteGap"
        Me.cboOutMinuteGap.Size = New System.Drawing.Size(112, 25)
        Me.cboOutMinuteGap.TabIndex = 54
        Me.cboOutMinuteGap.Visible = False
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label21.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.DimGray
        Me.Label21.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label21.Location = New System.Drawing.Point(0, 160)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(104, 24)
        Me.Label21.TabIndex = 52
        Me.Label21.Text = "예약 접수 문구"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtCompleteMent
        '
        Me.txtCompleteMent.AcceptsReturn = True
        Me.txtCompleteMent.BackColor = System.Drawing.Color.White
        Me.txtCompleteMent.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtCompleteMent.ForeColor = System.Drawing.Color.Black
        Me.txtCompleteMent.Location = New System.Drawing.Point(112, 160)
        Me.txtCompleteMent.MaxLength = 800
        Me.txtCompleteMent.Multiline = True
        Me.txtCompleteMent.Name = "txtCompleteMent"
        Me.txtCompleteMent.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtCompleteMent.SetBackColor = System.Drawing.Color.White
        Me.txtCompleteMent.SetBackColorChange = True
        Me.txtCompleteMent.SetEnterToTabTF = False
        Me.txtCompleteMent.SetForeColor = System.Drawing.Color.Black
        Me.txtCompleteMent.SetInputAutoComma = False
        Me.txtCompleteMent.SetInputDecimalPoint = False
        Me.txtCompleteMent.SetInputMinus = False
        Me.txtCompleteMent.SetInputNumber = False
        Me.txtCompleteMent.SetInputPlus = False
        Me.txtCompleteMent.Size = New System.Drawing.Size(568, 56)
        Me.txtCompleteMent.TabIndex = 53
        Me.txtCompleteMent.TextDefault = ""
        '
        'RcCommentLabel4
        '
        Me.RcCommentLabel4.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel4.fnSetText = "SMS, LMS는 충전 잔액이 있을 경우만 발송되며, 전송 비용이 차감됩니다."
        Me.RcCommentLabel4.Location = New System.Drawing.Point(120, 392)
        Me.RcCommentLabel4.Name = "RcCommentLabel4"
        Me.RcCommentLabel4.Size = New System.Drawing.Size(568, 24)
        Me.RcCommentLabel4.TabIndex = 25
        Me.RcCommentLabel4.TabStop = False
        '
        'cboSmsReserveCancel
        '
        Me.cboSmsReserveCancel.BackColor = System.Drawing.SystemColors.Window
        Me.cboSmsReserveCancel.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboSmsReserveCancel.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSmsReserveCancel.fnSetDefaultTextColor = True
        Me.cboSmsReserveCancel.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.cboSmsReserveCancel.ItemHeight = 19
        Me.cboSmsReserveCancel.Location = New System.Drawing.Point(120, 360)
        Me.cboSmsReserveCancel.Name = "cboSmsReserveCancel"
        Me.cboSmsReserveCancel.Size = New System.Drawing.Size(176, 25)
        Me.cboSmsReserveCancel.TabIndex = 24
        '
        'cboSmsReserveAdd
        '
        Me.cboSmsReserveAdd.BackColor = System.Drawing.SystemColors.Window
        Me.cboSmsReserveAdd.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboSmsReserveAdd.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSmsReserveAdd.fnSetDefaultTextColor = True
        Me.cboSmsReserveAdd.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.cboSmsReserveAdd.ItemHeight = 19
        Me.cboSmsReserveAdd.Location = New System.Drawing.Point(120, 328)
        Me.cboSmsReserveAdd.Name = "cboSmsReserveAdd"
        Me.cboSmsReserveAdd.Size = New System.Drawing.Size(176, 25)
        Me.cboSmsReserveAdd.TabIndex = 23
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label23.ForeColor = System.Drawing.Color.DimGray
        Me.Label23.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label23.Location = New System.Drawing.Point(8, 360)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(104, 24)
        Me.Label23.TabIndex = 22
        Me.Label23.Text = "예약 취소시"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label22.ForeColor = System.Drawing.Color.DimGray
        Me.Label22.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label22.Location = New System.Drawing.Point(8, 328)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(104, 24)
        Me.Label22.TabIndex = 21
        Me.Label22.Text = "예약 요청시"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlOutDetail
        '
        Me.pnlOutDetail.Controls.Add(Me.btnReserveClose)
        Me.pnlOutDetail.Controls.Add(Me.chkOutUseProductPhotoTF)
        Me.pnlOutDetail.Controls.Add(Me.cboFixedRunTime)
        Me.pnlOutDetail.Controls.Add(Me.cboTimeCalcMethod)
        Me.pnlOutDetail.Controls.Add(Me.Label52)
        Me.pnlOutDetail.Controls.Add(Me.cboOutDupliCheckMax)
        Me.pnlOutDetail.Controls.Add(Me.chkOut24hourTF)
        Me.pnlOutDetail.Controls.Add(Me.Label59)
        Me.pnlOutDetail.Controls.Add(Me.btnReserveWeekTimeSet)
        Me.pnlOutDetail.Controls.Add(Me.cboTotalCalcMethod)
        Me.pnlOutDetail.Controls.Add(Me.chkOutUseTypeTF)
        Me.pnlOutDetail.Controls.Add(Me.Label58)
        Me.pnlOutDetail.Controls.Add(Me.chkOutUseRoomTF)
        Me.pnlOutDetail.Controls.Add(Me.cboOutDupliCheckTF)
        Me.pnlOutDetail.Controls.Add(Me.chkOutUseCountTF)
        Me.pnlOutDetail.Controls.Add(Me.chkOutReserveTodayTF)
        Me.pnlOutDetail.Controls.Add(Me.cboOutUseCountMax)
        Me.pnlOutDetail.Controls.Add(Me.Label19)
        Me.pnlOutDetail.Controls.Add(Me.chkOutUseUserTF)
        Me.pnlOutDetail.Controls.Add(Me.Label12)
        Me.pnlOutDetail.Controls.Add(Me.chkOutUseProductRequireTF)
        Me.pnlOutDetail.Controls.Add(Me.Label16)
        Me.pnlOutDetail.Controls.Add(Me.chkOutUseProductTF)
        Me.pnlOutDetail.Controls.Add(Me.Label27)
        Me.pnlOutDetail.Controls.Add(Me.txtOutUseTypeName)
        Me.pnlOutDetail.Controls.Add(Me.Label29)
        Me.pnlOutDetail.Controls.Add(Me.Label57)
        Me.pnlOutDetail.Controls.Add(Me.txtOutUseRoomName)
        Me.pnlOutDetail.Controls.Add(Me.chkOutReserveSunTF)
        Me.pnlOutDetail.Controls.Add(Me.chkOutReserveMonTF)
        Me.pnlOutDetail.Controls.Add(Me.txtOutUseCountName)
        Me.pnlOutDetail.Controls.Add(Me.chkOutReserveTueTF)
        Me.pnlOutDetail.Controls.Add(Me.cboOutMinuteGap)
        Me.pnlOutDetail.Controls.Add(Me.txtOutUseUserName)
        Me.pnlOutDetail.Controls.Add(Me.chkOutReserveWedTF)
        Me.pnlOutDetail.Controls.Add(Me.cboOutReserveLimit)
        Me.pnlOutDetail.Controls.Add(Me.txtOutUseProductName)
        Me.pnlOutDetail.Controls.Add(Me.chkOutReserveThuTF)
        Me.pnlOutDetail.Controls.Add(Me.chkOutReserveFriTF)
        Me.pnlOutDetail.Controls.Add(Me.Label32)
        Me.pnlOutDetail.Controls.Add(Me.chkOutReserveSatTF)
        Me.pnlOutDetail.Controls.Add(Me.Label3)
        Me.pnlOutDetail.fnSetDiameter = 0
        Me.pnlOutDetail.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.pnlOutDetail.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.pnlOutDetail.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.pnlOutDetail.Location = New System.Drawing.Point(208, 8)
        Me.pnlOutDetail.Name = "pnlOutDetail"
        Me.pnlOutDetail.Size = New System.Drawing.Size(696, 496)
        Me.pnlOutDetail.TabIndex = 4
        Me.pnlOutDetail.Visible = False
        '
        'btnReserveClose
        '
        Me.btnReserveClose.ForeColor = System.Drawing.Color.Black
        Me.btnReserveClose.Location = New System.Drawing.Point(240, 96)
        Me.btnReserveClose.Name = "btnReserveClose"
        Me.btnReserveClose.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Light
        Me.btnReserveClose.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnReserveClose.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnReserveClose.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnReserveClose.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnReserveClose.SetFocusMark = True
        Me.btnReserveClose.SetImageXGap = 0
        Me.btnReserveClose.SetImageYGap = 0
        Me.btnReserveClose.SetLeftRounding = True
        Me.btnReserveClose.SetOnOff = True
        Me.btnReserveClose.SetRightRounding = True
        Me.btnReserveClose.SetSubTextMode = False
        Me.btnReserveClose.SetXGap = 0
        Me.btnReserveClose.SetYGap = 0
        Me.btnReserveClose.Size = New System.Drawing.Size(112, 24)
        Me.btnReserveClose.TabIndex = 97
        Me.btnReserveClose.Text = "예약 불가 설정"
        Me.btnReserveClose.UseVisualStyleBackColor = True
        '
        'chkOutUseProductPhotoTF
        '
        Me.chkOutUseProductPhotoTF.BackColor = System.Drawing.Color.Transparent
        Me.chkOutUseProductPhotoTF.Checked = False
        Me.chkOutUseProductPhotoTF.EventEnabled = True
        Me.chkOutUseProductPhotoTF.fnGetText = "사진 표시"
        Me.chkOutUseProductPhotoTF.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkOutUseProductPhotoTF.Location = New System.Drawing.Point(456, 384)
        Me.chkOutUseProductPhotoTF.Name = "chkOutUseProductPhotoTF"
        Me.chkOutUseProductPhotoTF.Size = New System.Drawing.Size(104, 24)
        Me.chkOutUseProductPhotoTF.TabIndex = 96
        '
        'cboFixedRunTime
        '
        Me.cboFixedRunTime.BackColor = System.Drawing.SystemColors.Window
        Me.cboFixedRunTime.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboFixedRunTime.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboFixedRunTime.fnSetDefaultTextColor = True
        Me.cboFixedRunTime.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.cboFixedRunTime.ItemHeight = 19
        Me.cboFixedRunTime.Location = New System.Drawing.Point(360, 224)
        Me.cboFixedRunTime.Name = "cboFixedRunTime"
        Me.cboFixedRunTime.Size = New System.Drawing.Size(104, 25)
        Me.cboFixedRunTime.TabIndex = 95
        '
        'cboTimeCalcMethod
        '
        Me.cboTimeCalcMethod.BackColor = System.Drawing.SystemColors.Window
        Me.cboTimeCalcMethod.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboTimeCalcMethod.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTimeCalcMethod.fnSetDefaultTextColor = False
        Me.cboTimeCalcMethod.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.cboTimeCalcMethod.ItemHeight = 19
        Me.cboTimeCalcMethod.Location = New System.Drawing.Point(120, 224)
        Me.cboTimeCalcMethod.Name = "cboTimeCalcMethod"
        Me.cboTimeCalcMethod.Size = New System.Drawing.Size(232, 25)
        Me.cboTimeCalcMethod.TabIndex = 93
        '
        'Label52
        '
        Me.Label52.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label52.ForeColor = System.Drawing.Color.DimGray
        Me.Label52.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label52.Location = New System.Drawing.Point(8, 224)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(104, 24)
        Me.Label52.TabIndex = 92
        Me.Label52.Text = "시간 계산"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboOutDupliCheckMax
        '
        Me.cboOutDupliCheckMax.BackColor = System.Drawing.SystemColors.Window
        Me.cboOutDupliCheckMax.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboOutDupliCheckMax.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboOutDupliCheckMax.fnSetDefaultTextColor = True
        Me.cboOutDupliCheckMax.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.cboOutDupliCheckMax.ItemHeight = 19
        Me.cboOutDupliCheckMax.Location = New System.Drawing.Point(360, 192)
        Me.cboOutDupliCheckMax.Name = "cboOutDupliCheckMax"
        Me.cboOutDupliCheckMax.Size = New System.Drawing.Size(104, 25)
        Me.cboOutDupliCheckMax.TabIndex = 89
        '
        'chkOut24hourTF
        '
        Me.chkOut24hourTF.BackColor = System.Drawing.Color.Transparent
        Me.chkOut24hourTF.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.chkOut24hourTF.Checked = True
        Me.chkOut24hourTF.fn3rdStatus = False
        Me.chkOut24hourTF.fnChecked = True
        Me.chkOut24hourTF.fnSelected = 0
        Me.chkOut24hourTF.fnSet3rdText = "Center"
        Me.chkOut24hourTF.fnSet3rdValue = "1"
        Me.chkOut24hourTF.fnSetOffText = "오전/오후 표시"
        Me.chkOut24hourTF.fnSetOffValue = "2"
        Me.chkOut24hourTF.fnSetOnText = "24시간제"
        Me.chkOut24hourTF.fnSetOnValue = "0"
        Me.chkOut24hourTF.Location = New System.Drawing.Point(120, 160)
        Me.chkOut24hourTF.Name = "chkOut24hourTF"
        Me.chkOut24hourTF.Selected = 0
        Me.chkOut24hourTF.Size = New System.Drawing.Size(232, 24)
        Me.chkOut24hourTF.TabIndex = 85
        '
        'Label59
        '
        Me.Label59.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label59.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label59.ForeColor = System.Drawing.Color.DimGray
        Me.Label59.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label59.Location = New System.Drawing.Point(8, 160)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(104, 24)
        Me.Label59.TabIndex = 84
        Me.Label59.Text = "시간 표시"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnReserveWeekTimeSet
        '
        Me.btnReserveWeekTimeSet.ForeColor = System.Drawing.Color.Black
        Me.btnReserveWeekTimeSet.Location = New System.Drawing.Point(120, 96)
        Me.btnReserveWeekTimeSet.Name = "btnReserveWeekTimeSet"
        Me.btnReserveWeekTimeSet.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Light
        Me.btnReserveWeekTimeSet.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnReserveWeekTimeSet.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnReserveWeekTimeSet.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnReserveWeekTimeSet.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnReserveWeekTimeSet.SetFocusMark = True
        Me.btnReserveWeekTimeSet.SetImageXGap = 0
        Me.btnReserveWeekTimeSet.SetImageYGap = 0
        Me.btnReserveWeekTimeSet.SetLeftRounding = True
        Me.btnReserveWeekTimeSet.SetOnOff = True
        Me.btnReserveWeekTimeSet.SetRightRounding = True
        Me.btnReserveWeekTimeSet.SetSubTextMode = False
        Me.btnReserveWeekTimeSet.SetXGap = 0
        Me.btnReserveWeekTimeSet.SetYGap = 0
        Me.btnReserveWeekTimeSet.Size = New System.Drawing.Size(112, 24)
        Me.btnReserveWeekTimeSet.TabIndex = 83
        Me.btnReserveWeekTimeSet.Text = "시간 설정"
        Me.btnReserveWeekTimeSet.UseVisualStyleBackColor = True
        '
        'cboTotalCalcMethod
        '
        Me.cboTotalCalcMethod.BackColor = System.Drawing.SystemColors.Window
        Me.cboTotalCalcMethod.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboTotalCalcMethod.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTotalCalcMethod.fnSetDefaultTextColor = False
        Me.cboTotalCalcMethod.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.cboTotalCalcMethod.ItemHeight = 19
        Me.cboTotalCalcMethod.Location = New System.Drawing.Point(120, 448)
        Me.cboTotalCalcMethod.Name = "cboTotalCalcMethod"
        Me.cboTotalCalcMethod.Size = New System.Drawing.Size(232, 25)
        Me.cboTotalCalcMethod.TabIndex = 80
        Me.cboTotalCalcMethod.Visible = False
        '
        'Label58
        '
        Me.Label58.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label58.ForeColor = System.Drawing.Color.DimGray
        Me.Label58.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label58.Location = New System.Drawing.Point(8, 448)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(104, 24)
        Me.Label58.TabIndex = 79
        Me.Label58.Text = "금액 계산"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label58.Visible = False
        '
        'cboOutDupliCheckTF
        '
        Me.cboOutDupliCheckTF.BackColor = System.Drawing.SystemColors.Window
        Me.cboOutDupliCheckTF.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboOutDupliCheckTF.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboOutDupliCheckTF.fnSetDefaultTextColor = True
        Me.cboOutDupliCheckTF.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.cboOutDupliCheckTF.ItemHeight = 19
        Me.cboOutDupliCheckTF.Location = New System.Drawing.Point(120, 192)
        Me.cboOutDupliCheckTF.Name = "cboOutDupliCheckTF"
        Me.cboOutDupliCheckTF.Size = New System.Drawing.Size(232, 25)
        Me.cboOutDupliCheckTF.TabIndex = 78
        '
        'chkOutReserveTodayTF
        '
        Me.chkOutReserveTodayTF.BackColor = System.Drawing.Color.Transparent
        Me.chkOutReserveTodayTF.Checked = True
        Me.chkOutReserveTodayTF.EventEnabled = True
        Me.chkOutReserveTodayTF.fnGetText = "당일 예약 가능"
        Me.chkOutReserveTodayTF.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkOutReserveTodayTF.Location = New System.Drawing.Point(248, 128)
        Me.chkOutReserveTodayTF.Name = "chkOutReserveTodayTF"
        Me.chkOutReserveTodayTF.Size = New System.Drawing.Size(128, 24)
        Me.chkOutReserveTodayTF.TabIndex = 76
        '
        'cboOutUseCountMax
        '
        Me.cboOutUseCountMax.BackColor = System.Drawing.SystemColors.Window
        Me.cboOutUseCountMax.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboOutUseCountMax.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboOutUseCountMax.fnSetDefaultTextColor = True
        Me.cboOutUseCountMax.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.cboOutUseCountMax.ItemHeight = 19
        Me.cboOutUseCountMax.Location = New System.Drawing.Point(360, 320)
        Me.cboOutUseCountMax.Name = "cboOutUseCountMax"
        Me.cboOutUseCountMax.Size = New System.Drawing.Size(104, 25)
        Me.cboOutUseCountMax.TabIndex = 88
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label19.ForeColor = System.Drawing.Color.DimGray
        Me.Label19.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label19.Location = New System.Drawing.Point(8, 192)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(104, 24)
        Me.Label19.TabIndex = 65
        Me.Label19.Text = "중복 예약"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkOutUseProductRequireTF
        '
        Me.chkOutUseProductRequireTF.BackColor = System.Drawing.Color.Transparent
        Me.chkOutUseProductRequireTF.Checked = False
        Me.chkOutUseProductRequireTF.EventEnabled = True
        Me.chkOutUseProductRequireTF.fnGetText = "상품 필수"
        Me.chkOutUseProductRequireTF.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkOutUseProductRequireTF.Location = New System.Drawing.Point(360, 384)
        Me.chkOutUseProductRequireTF.Name = "chkOutUseProductRequireTF"
        Me.chkOutUseProductRequireTF.Size = New System.Drawing.Size(104, 24)
        Me.chkOutUseProductRequireTF.TabIndex = 86
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label16.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.DimGray
        Me.Label16.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label16.Location = New System.Drawing.Point(8, 472)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(104, 24)
        Me.Label16.TabIndex = 61
        Me.Label16.Text = "시간 단위"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label16.Visible = False
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.DimGray
        Me.Label27.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label27.Location = New System.Drawing.Point(8, 32)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(680, 23)
        Me.Label27.TabIndex = 1
        Me.Label27.Text = "비타홈 예약 기능의 기간, 시간 등의 세부 내용을 설정합니다."
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtOutUseTypeName
        '
        Me.txtOutUseTypeName.BackColor = System.Drawing.Color.White
        Me.txtOutUseTypeName.Enabled = False
        Me.txtOutUseTypeName.ForeColor = System.Drawing.Color.Black
        Me.txtOutUseTypeName.Location = New System.Drawing.Point(216, 256)
        Me.txtOutUseTypeName.MaxLength = 20
        Me.txtOutUseTypeName.Name = "txtOutUseTypeName"
        Me.txtOutUseTypeName.SetBackColor = System.Drawing.Color.White
        Me.txtOutUseTypeName.SetBackColorChange = True
        Me.txtOutUseTypeName.SetEnterToTabTF = False
        Me.txtOutUseTypeName.SetForeColor = System.Drawing.Color.Black
        Me.txtOutUseTypeName.SetInputAutoComma = False
        Me.txtOutUseTypeName.SetInputDecimalPoint = False
        Me.txtOutUseTypeName.SetInputMinus = False
        Me.txtOutUseTypeName.SetInputNumber = False
        Me.txtOutUseTypeName.SetInputPlus = False
        Me.txtOutUseTypeName.Size = New System.Drawing.Size(136, 25)
        Me.txtOutUseTypeName.TabIndex = 69
        Me.txtOutUseTypeName.TextDefault = "유형"
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label29.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label29.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label29.Location = New System.Drawing.Point(8, 8)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(568, 23)
        Me.Label29.TabIndex = 0
        Me.Label29.Text = "예약 연동 옵션"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtOutUseRoomName
        '
        Me.txtOutUseRoomName.BackColor = System.Drawing.Color.White
        Me.txtOutUseRoomName.Enabled = False
        Me.txtOutUseRoomName.ForeColor = System.Drawing.Color.Black
        Me.txtOutUseRoomName.Location = New System.Drawing.Point(216, 288)
        Me.txtOutUseRoomName.MaxLength = 20
        Me.txtOutUseRoomName.Name = "txtOutUseRoomName"
        Me.txtOutUseRoomName.SetBackColor = System.Drawing.Color.White
        Me.txtOutUseRoomName.SetBackColorChange = True
        Me.txtOutUseRoomName.SetEnterToTabTF = False
        Me.txtOutUseRoomName.SetForeColor = System.Drawing.Color.Black
        Me.txtOutUseRoomName.SetInputAutoComma = False
        Me.txtOutUseRoomName.SetInputDecimalPoint = False
        Me.txtOutUseRoomName.SetInputMinus = False
        Me.txtOutUseRoomName.SetInputNumber = False
        Me.txtOutUseRoomName.SetInputPlus = False
        Me.txtOutUseRoomName.Size = New System.Drawing.Size(136, 25)
        Me.txtOutUseRoomName.TabIndex = 70
        Me.txtOutUseRoomName.TextDefault = "호실"
        '
        'txtOutUseCountName
        '
        Me.txtOutUseCountName.BackColor = System.Drawing.Color.White
        Me.txtOutUseCountName.Enabled = False
        Me.txtOutUseCountName.ForeColor = System.Drawing.Color.Black
        Me.txtOutUseCountName.Location = New System.Drawing.Point(216, 320)
        Me.txtOutUseCountName.MaxLength = 20
        Me.txtOutUseCountName.Name = "txtOutUseCountName"
        Me.txtOutUseCountName.SetBackColor = System.Drawing.Color.White
        Me.txtOutUseCountName.SetBackColorChange = True
        Me.txtOutUseCountName.SetEnterToTabTF = False
        Me.txtOutUseCountName.SetForeColor = System.Drawing.Color.Black
        Me.txtOutUseCountName.SetInputAutoComma = False
        Me.txtOutUseCountName.SetInputDecimalPoint = False
        Me.txtOutUseCountName.SetInputMinus = False
        Me.txtOutUseCountName.SetInputNumber = False
        Me.txtOutUseCountName.SetInputPlus = False
        Me.txtOutUseCountName.Size = New System.Drawing.Size(136, 25)
        Me.txtOutUseCountName.TabIndex = 71
        Me.txtOutUseCountName.TextDefault = "인원"
        '
        'txtOutUseUserName
        '
        Me.txtOutUseUserName.BackColor = System.Drawing.Color.White
        Me.txtOutUseUserName.Enabled = False
        Me.txtOutUseUserName.ForeColor = System.Drawing.Color.Black
        Me.txtOutUseUserName.Location = New System.Drawing.Point(216, 352)
        Me.txtOutUseUserName.MaxLength = 20
        Me.txtOutUseUserName.Name = "txtOutUseUserName"
        Me.txtOutUseUserName.SetBackColor = System.Drawing.Color.White
        Me.txtOutUseUserName.SetBackColorChange = True
        Me.txtOutUseUserName.SetEnterToTabTF = False
        Me.txtOutUseUserName.SetForeColor = System.Drawing.Color.Black
        Me.txtOutUseUserName.SetInputAutoComma = False
        Me.txtOutUseUserName.SetInputDecimalPoint = False
        Me.txtOutUseUserName.SetInputMinus = False
        Me.txtOutUseUserName.SetInputNumber = False
        Me.txtOutUseUserName.SetInputPlus = False
        Me.txtOutUseUserName.Size = New System.Drawing.Size(136, 25)
        Me.txtOutUseUserName.TabIndex = 72
        Me.txtOutUseUserName.TextDefault = "담당자"
        '
        'txtOutUseProductName
        '
        Me.txtOutUseProductName.BackColor = System.Drawing.Color.White
        Me.txtOutUseProductName.Enabled = False
        Me.txtOutUseProductName.ForeColor = System.Drawing.Color.Black
        Me.txtOutUseProductName.Location = New System.Drawing.Point(216, 384)
        Me.txtOutUseProductName.MaxLength = 20
        Me.txtOutUseProductName.Name = "txtOutUseProductName"
        Me.txtOutUseProductName.SetBackColor = System.Drawing.Color.White
        Me.txtOutUseProductName.SetBackColorChange = True
        Me.txtOutUseProductName.SetEnterToTabTF = False
        Me.txtOutUseProductName.SetForeColor = System.Drawing.Color.Black
        Me.txtOutUseProductName.SetInputAutoComma = False
        Me.txtOutUseProductName.SetInputDecimalPoint = False
        Me.txtOutUseProductName.SetInputMinus = False
        Me.txtOutUseProductName.SetInputNumber = False
        Me.txtOutUseProductName.SetInputPlus = False
        Me.txtOutUseProductName.Size = New System.Drawing.Size(136, 25)
        Me.txtOutUseProductName.TabIndex = 73
        Me.txtOutUseProductName.TextDefault = "상품"
        '
        'rsOutReserveStatusTF
        '
        Me.rsOutReserveStatusTF.BackColor = System.Drawing.Color.Transparent
        Me.rsOutReserveStatusTF.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.rsOutReserveStatusTF.Checked = True
        Me.rsOutReserveStatusTF.fn3rdStatus = False
        Me.rsOutReserveStatusTF.fnChecked = True
        Me.rsOutReserveStatusTF.fnSelected = 0
        Me.rsOutReserveStatusTF.fnSet3rdText = "Center"
        Me.rsOutReserveStatusTF.fnSet3rdValue = "1"
        Me.rsOutReserveStatusTF.fnSetOffText = "예약 확정"
        Me.rsOutReserveStatusTF.fnSetOffValue = "2"
        Me.rsOutReserveStatusTF.fnSetOnText = "예약 요청"
        Me.rsOutReserveStatusTF.fnSetOnValue = "0"
        Me.rsOutReserveStatusTF.Location = New System.Drawing.Point(112, 0)
        Me.rsOutReserveStatusTF.Name = "rsOutReserveStatusTF"
        Me.rsOutReserveStatusTF.Selected = 0
        Me.rsOutReserveStatusTF.Size = New System.Drawing.Size(232, 24)
        Me.rsOutReserveStatusTF.TabIndex = 91
        '
        'Label50
        '
        Me.Label50.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label50.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label50.ForeColor = System.Drawing.Color.DimGray
        Me.Label50.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label50.Location = New System.Drawing.Point(0, 0)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(104, 24)
        Me.Label50.TabIndex = 90
        Me.Label50.Text = "예약 상태"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlOutReserveNotify
        '
        Me.pnlOutReserveNotify.Controls.Add(Me.Label28)
        Me.pnlOutReserveNotify.Controls.Add(Me.RcCommentLabel9)
        Me.pnlOutReserveNotify.Controls.Add(Me.chkReservePrePushTF)
        Me.pnlOutReserveNotify.Controls.Add(Me.Label25)
        Me.pnlOutReserveNotify.Controls.Add(Me.Label24)
        Me.pnlOutReserveNotify.Controls.Add(Me.chkReserveNotifyAlarmTF)
        Me.pnlOutReserveNotify.Controls.Add(Me.cboSmsReserveCancelType)
        Me.pnlOutReserveNotify.Controls.Add(Me.cboSmsReserveAddType)
        Me.pnlOutReserveNotify.Controls.Add(Me.RcCommentLabel3)
        Me.pnlOutReserveNotify.Controls.Add(Me.cboSmsReserveCancelSender)
        Me.pnlOutReserveNotify.Controls.Add(Me.cboSmsReserveAddSender)
        Me.pnlOutReserveNotify.Controls.Add(Me.chkReserveNotifyTF)
        Me.pnlOutReserveNotify.Controls.Add(Me.Label35)
        Me.pnlOutReserveNotify.Controls.Add(Me.Label36)
        Me.pnlOutReserveNotify.Controls.Add(Me.RcCommentLabel12)
        Me.pnlOutReserveNotify.Controls.Add(Me.Label22)
        Me.pnlOutReserveNotify.Controls.Add(Me.chkReservePopupTF)
        Me.pnlOutReserveNotify.Controls.Add(Me.Label23)
        Me.pnlOutReserveNotify.Controls.Add(Me.Label123)
        Me.pnlOutReserveNotify.Controls.Add(Me.cboSmsReserveAdd)
        Me.pnlOutReserveNotify.Controls.Add(Me.RcCommentLabel4)
        Me.pnlOutReserveNotify.Controls.Add(Me.cboSmsReserveCancel)
        Me.pnlOutReserveNotify.fnSetDiameter = 0
        Me.pnlOutReserveNotify.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.pnlOutReserveNotify.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.pnlOutReserveNotify.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.pnlOutReserveNotify.Location = New System.Drawing.Point(208, 8)
        Me.pnlOutReserveNotify.Name = "pnlOutReserveNotify"
        Me.pnlOutReserveNotify.Size = New System.Drawing.Size(696, 496)
        Me.pnlOutReserveNotify.TabIndex = 5
        Me.pnlOutReserveNotify.Visible = False
        '
        'cboSmsReserveCancelType
        '
        Me.cboSmsReserveCancelType.BackColor = System.Drawing.SystemColors.Window
        Me.cboSmsReserveCancelType.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboSmsReserveCancelType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSmsReserveCancelType.fnSetDefaultTextColor = False
        Me.cboSmsReserveCancelType.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.cboSmsReserveCancelType.ItemHeight = 19
        Me.cboSmsReserveCancelType.Location = New System.Drawing.Point(488, 360)
        Me.cboSmsReserveCancelType.Name = "cboSmsReserveCancelType"
        Me.cboSmsReserveCancelType.Size = New System.Drawing.Size(200, 25)
        Me.cboSmsReserveCancelType.TabIndex = 30
        '
        'cboSmsReserveAddType
        '
        Me.cboSmsReserveAddType.BackColor = System.Drawing.SystemColors.Window
        Me.cboSmsReserveAddType.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboSmsReserveAddType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSmsReserveAddType.fnSetDefaultTextColor = False
        Me.cboSmsReserveAddType.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.cboSmsReserveAddType.ItemHeight = 19
        Me.cboSmsReserveAddType.Location = New System.Drawing.Point(488, 328)
        Me.cboSmsReserveAddType.Name = "cboSmsReserveAddType"
        Me.cboSmsReserveAddType.Size = New System.Drawing.Size(200, 25)
        Me.cboSmsReserveAddType.TabIndex = 29
        '
        'cboSmsReserveCancelSender
        '
        Me.cboSmsReserveCancelSender.BackColor = System.Drawing.SystemColors.Window
        Me.cboSmsReserveCancelSender.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboSmsReserveCancelSender.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSmsReserveCancelSender.fnSetDefaultTextColor = True
        Me.cboSmsReserveCancelSender.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.cboSmsReserveCancelSender.ItemHeight = 19
        Me.cboSmsReserveCancelSender.Location = New System.Drawing.Point(304, 360)
        Me.cboSmsReserveCancelSender.Name = "cboSmsReserveCancelSender"
        Me.cboSmsReserveCancelSender.Size = New System.Drawing.Size(176, 25)
        Me.cboSmsReserveCancelSender.TabIndex = 28
        '
        'cboSmsReserveAddSender
        '
        Me.cboSmsReserveAddSender.BackColor = System.Drawing.SystemColors.Window
        Me.cboSmsReserveAddSender.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboSmsReserveAddSender.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSmsReserveAddSender.fnSetDefaultTextColor = True
        Me.cboSmsReserveAddSender.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.cboSmsReserveAddSender.ItemHeight = 19
        Me.cboSmsReserveAddSender.Location = New System.Drawing.Point(304, 328)
        Me.cboSmsReserveAddSender.Name = "cboSmsReserveAddSender"
        Me.cboSmsReserveAddSender.Size = New System.Drawing.Size(176, 25)
        Me.cboSmsReserveAddSender.TabIndex = 27
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.Color.Transparent
        Me.Label35.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.DimGray
        Me.Label35.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label35.Location = New System.Drawing.Point(8, 32)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(680, 23)
        Me.Label35.TabIndex = 1
        Me.Label35.Text = "예약 사전 알림 및 비타홈 예약 접수, 취소시 관리자에게 알림 전송을 설정합니다."
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.Color.Transparent
        Me.Label36.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label36.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label36.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label36.Location = New System.Drawing.Point(8, 8)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(568, 23)
        Me.Label36.TabIndex = 0
        Me.Label36.Text = "예약 알림 설정"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlReserveConfirm
        '
        Me.pnlReserveConfirm.Controls.Add(Me.chkConfirmCancelTodayTF)
        Me.pnlReserveConfirm.Controls.Add(Me.chkConfirmAutoCloseTF)
        Me.pnlReserveConfirm.Controls.Add(Me.Label40)
        Me.pnlReserveConfirm.Controls.Add(Me.Label34)
        Me.pnlReserveConfirm.Controls.Add(Me.chkConfirmCancelTF)
        Me.pnlReserveConfirm.Controls.Add(Me.chkConfirmRequestTF)
        Me.pnlReserveConfirm.Controls.Add(Me.chkConfirmProductTF)
        Me.pnlReserveConfirm.Controls.Add(Me.chkConfirmUserNameTF)
        Me.pnlReserveConfirm.Controls.Add(Me.chkConfirmGuestTF)
    End Sub

End Class
