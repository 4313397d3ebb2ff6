Partial Class frmConfigReserve
    Inherits RenriLia.frm00ShowDialog

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmConfigReserve))
		Me.pnlReserveConfirm.Controls.Add(Me.chkConfirmRoomTF)
		Me.pnlReserveConfirm.Controls.Add(Me.chkConfirmTypeTF)
		Me.pnlReserveConfirm.Controls.Add(Me.Label33)
		Me.pnlReserveConfirm.Controls.Add(Me.chkConfirmStatusTF)
		Me.pnlReserveConfirm.Controls.Add(Me.Label31)
		Me.pnlReserveConfirm.Controls.Add(Me.txtConfirmMent)
		Me.pnlReserveConfirm.Controls.Add(Me.Label37)
		Me.pnlReserveConfirm.Controls.Add(Me.Label39)
		Me.pnlReserveConfirm.fnSetDiameter = 0
		Me.pnlReserveConfirm.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
		Me.pnlReserveConfirm.fnSetGradientColorEnd = System.Drawing.Color.White
		Me.pnlReserveConfirm.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
		Me.pnlReserveConfirm.Location = New System.Drawing.Point(208, 8)
		Me.pnlReserveConfirm.Name = "pnlReserveConfirm"
		Me.pnlReserveConfirm.Size = New System.Drawing.Size(696, 496)
		Me.pnlReserveConfirm.TabIndex = 6
		Me.pnlReserveConfirm.Visible = False
		'
		'chkConfirmCancelTodayTF
		'
		Me.chkConfirmCancelTodayTF.BackColor = System.Drawing.Color.Transparent
		Me.chkConfirmCancelTodayTF.Checked = True
		Me.chkConfirmCancelTodayTF.EventEnabled = True
		Me.chkConfirmCancelTodayTF.fnGetText = "당일 예약 취소 가능"
		Me.chkConfirmCancelTodayTF.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
		Me.chkConfirmCancelTodayTF.Location = New System.Drawing.Point(120, 400)
		Me.chkConfirmCancelTodayTF.Name = "chkConfirmCancelTodayTF"
		Me.chkConfirmCancelTodayTF.Size = New System.Drawing.Size(264, 24)
		Me.chkConfirmCancelTodayTF.TabIndex = 41
		'
		'chkConfirmAutoCloseTF
		'
		Me.chkConfirmAutoCloseTF.BackColor = System.Drawing.Color.Transparent
		Me.chkConfirmAutoCloseTF.Checked = True
		Me.chkConfirmAutoCloseTF.EventEnabled = True
		Me.chkConfirmAutoCloseTF.fnGetText = "예약이 종료되면 예약 내역 숨김"
		Me.chkConfirmAutoCloseTF.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
		Me.chkConfirmAutoCloseTF.Location = New System.Drawing.Point(120, 432)
		Me.chkConfirmAutoCloseTF.Name = "chkConfirmAutoCloseTF"
		Me.chkConfirmAutoCloseTF.Size = New System.Drawing.Size(264, 24)
		Me.chkConfirmAutoCloseTF.TabIndex = 40
		'
		'Label40
		'
		Me.Label40.BackColor = System.Drawing.Color.WhiteSmoke
		Me.Label40.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
		Me.Label40.ForeColor = System.Drawing.Color.DimGray
		Me.Label40.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Label40.Location = New System.Drawing.Point(8, 432)
		Me.Label40.Name = "Label40"
		Me.Label40.Size = New System.Drawing.Size(104, 24)
		Me.Label40.TabIndex = 39
		Me.Label40.Text = "예약 종료"
		Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label34
		'
		Me.Label34.BackColor = System.Drawing.Color.WhiteSmoke
		Me.Label34.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
		Me.Label34.ForeColor = System.Drawing.Color.DimGray
		Me.Label34.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Label34.Location = New System.Drawing.Point(8, 368)
		Me.Label34.Name = "Label34"
		Me.Label34.Size = New System.Drawing.Size(104, 24)
		Me.Label34.TabIndex = 37
		Me.Label34.Text = "예약 취소 버튼"
		Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'chkConfirmCancelTF
		'
		Me.chkConfirmCancelTF.BackColor = System.Drawing.Color.Transparent
		Me.chkConfirmCancelTF.Checked = True
		Me.chkConfirmCancelTF.EventEnabled = True
		Me.chkConfirmCancelTF.fnGetText = "취소 버튼 표시함"
		Me.chkConfirmCancelTF.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
		Me.chkConfirmCancelTF.Location = New System.Drawing.Point(120, 368)
		Me.chkConfirmCancelTF.Name = "chkConfirmCancelTF"
		Me.chkConfirmCancelTF.Size = New System.Drawing.Size(264, 24)
		Me.chkConfirmCancelTF.TabIndex = 38
		'
		'chkConfirmRequestTF
		'
		Me.chkConfirmRequestTF.BackColor = System.Drawing.Color.Transparent
		Me.chkConfirmRequestTF.Checked = True
		Me.chkConfirmRequestTF.EventEnabled = True
		Me.chkConfirmRequestTF.fnGetText = "별도 요청 사항"
		Me.chkConfirmRequestTF.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
		Me.chkConfirmRequestTF.Location = New System.Drawing.Point(120, 336)
		Me.chkConfirmRequestTF.Name = "chkConfirmRequestTF"
		Me.chkConfirmRequestTF.Size = New System.Drawing.Size(120, 24)
		Me.chkConfirmRequestTF.TabIndex = 36
		'
		'chkConfirmProductTF
		'
		Me.chkConfirmProductTF.BackColor = System.Drawing.Color.Transparent
		Me.chkConfirmProductTF.Checked = True
		Me.chkConfirmProductTF.EventEnabled = True
		Me.chkConfirmProductTF.fnGetText = "상품"
		Me.chkConfirmProductTF.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
		Me.chkConfirmProductTF.Location = New System.Drawing.Point(120, 304)
		Me.chkConfirmProductTF.Name = "chkConfirmProductTF"
		Me.chkConfirmProductTF.Size = New System.Drawing.Size(120, 24)
		Me.chkConfirmProductTF.TabIndex = 35
		'
		'chkConfirmUserNameTF
		'
		Me.chkConfirmUserNameTF.BackColor = System.Drawing.Color.Transparent
		Me.chkConfirmUserNameTF.Checked = True
		Me.chkConfirmUserNameTF.EventEnabled = True
		Me.chkConfirmUserNameTF.fnGetText = "담당자"
		Me.chkConfirmUserNameTF.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
		Me.chkConfirmUserNameTF.Location = New System.Drawing.Point(120, 272)
		Me.chkConfirmUserNameTF.Name = "chkConfirmUserNameTF"
		Me.chkConfirmUserNameTF.Size = New System.Drawing.Size(120, 24)
		Me.chkConfirmUserNameTF.TabIndex = 34
		'
		'chkConfirmGuestTF
		'
		Me.chkConfirmGuestTF.BackColor = System.Drawing.Color.Transparent
		Me.chkConfirmGuestTF.Checked = True
		Me.chkConfirmGuestTF.EventEnabled = True
		Me.chkConfirmGuestTF.fnGetText = "예약 인원"
		Me.chkConfirmGuestTF.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
		Me.chkConfirmGuestTF.Location = New System.Drawing.Point(120, 240)
		Me.chkConfirmGuestTF.Name = "chkConfirmGuestTF"
		Me.chkConfirmGuestTF.Size = New System.Drawing.Size(120, 24)
		Me.chkConfirmGuestTF.TabIndex = 33
		'
		'chkConfirmRoomTF
		'
		Me.chkConfirmRoomTF.BackColor = System.Drawing.Color.Transparent
		Me.chkConfirmRoomTF.Checked = True
		Me.chkConfirmRoomTF.EventEnabled = True
		Me.chkConfirmRoomTF.fnGetText = "예약 호실"
		Me.chkConfirmRoomTF.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
		Me.chkConfirmRoomTF.Location = New System.Drawing.Point(120, 208)
		Me.chkConfirmRoomTF.Name = "chkConfirmRoomTF"
		Me.chkConfirmRoomTF.Size = New System.Drawing.Size(120, 24)
		Me.chkConfirmRoomTF.TabIndex = 32
		'
		'chkConfirmTypeTF
		'
		Me.chkConfirmTypeTF.BackColor = System.Drawing.Color.Transparent
		Me.chkConfirmTypeTF.Checked = True
		Me.chkConfirmTypeTF.EventEnabled = True
		Me.chkConfirmTypeTF.fnGetText = "예약 유형"
		Me.chkConfirmTypeTF.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
		Me.chkConfirmTypeTF.Location = New System.Drawing.Point(120, 176)
		Me.chkConfirmTypeTF.Name = "chkConfirmTypeTF"
		Me.chkConfirmTypeTF.Size = New System.Drawing.Size(120, 24)
		Me.chkConfirmTypeTF.TabIndex = 31
		'
		'Label33
		'
		Me.Label33.BackColor = System.Drawing.Color.WhiteSmoke
		Me.Label33.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
		Me.Label33.ForeColor = System.Drawing.Color.DimGray
		Me.Label33.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Label33.Location = New System.Drawing.Point(8, 144)
		Me.Label33.Name = "Label33"
		Me.Label33.Size = New System.Drawing.Size(104, 24)
		Me.Label33.TabIndex = 29
		Me.Label33.Text = "표시 옵션"
		Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'chkConfirmStatusTF
		'
		Me.chkConfirmStatusTF.BackColor = System.Drawing.Color.Transparent
		Me.chkConfirmStatusTF.Checked = True
		Me.chkConfirmStatusTF.EventEnabled = True
		Me.chkConfirmStatusTF.fnGetText = "예약 상태"
		Me.chkConfirmStatusTF.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
		Me.chkConfirmStatusTF.Location = New System.Drawing.Point(120, 144)
		Me.chkConfirmStatusTF.Name = "chkConfirmStatusTF"
		Me.chkConfirmStatusTF.Size = New System.Drawing.Size(120, 24)
		Me.chkConfirmStatusTF.TabIndex = 30
		'
		'Label31
		'
		Me.Label31.BackColor = System.Drawing.Color.WhiteSmoke
		Me.Label31.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
		Me.Label31.ForeColor = System.Drawing.Color.DimGray
		Me.Label31.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Label31.Location = New System.Drawing.Point(8, 64)
		Me.Label31.Name = "Label31"
		Me.Label31.Size = New System.Drawing.Size(104, 24)
		Me.Label31.TabIndex = 11
		Me.Label31.Text = "예약 완료 안내"
		Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'txtConfirmMent
		'
		Me.txtConfirmMent.AcceptsReturn = True
		Me.txtConfirmMent.BackColor = System.Drawing.Color.White
		Me.txtConfirmMent.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
		Me.txtConfirmMent.ForeColor = System.Drawing.Color.Black
		Me.txtConfirmMent.Location = New System.Drawing.Point(120, 64)
		Me.txtConfirmMent.MaxLength = 400
		Me.txtConfirmMent.Multiline = True
		Me.txtConfirmMent.Name = "txtConfirmMent"
		Me.txtConfirmMent.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
		Me.txtConfirmMent.SetBackColor = System.Drawing.Color.White
		Me.txtConfirmMent.SetBackColorChange = True
		Me.txtConfirmMent.SetEnterToTabTF = False
		Me.txtConfirmMent.SetForeColor = System.Drawing.Color.Black
		Me.txtConfirmMent.SetInputAutoComma = False
		Me.txtConfirmMent.SetInputDecimalPoint = False
		Me.txtConfirmMent.SetInputMinus = False
		Me.txtConfirmMent.SetInputNumber = False
		Me.txtConfirmMent.SetInputPlus = False
		Me.txtConfirmMent.Size = New System.Drawing.Size(568, 72)
		Me.txtConfirmMent.TabIndex = 12
		Me.txtConfirmMent.TextDefault = ""
		'
		'Label37
		'
		Me.Label37.BackColor = System.Drawing.Color.Transparent
		Me.Label37.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
		Me.Label37.ForeColor = System.Drawing.Color.DimGray
		Me.Label37.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Label37.Location = New System.Drawing.Point(8, 32)
		Me.Label37.Name = "Label37"
		Me.Label37.Size = New System.Drawing.Size(680, 23)
		Me.Label37.TabIndex = 1
		Me.Label37.Text = "예약시 회원에게 전송되는 예약 확인 페이지를 설정합니다."
		Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label39
		'
		Me.Label39.BackColor = System.Drawing.Color.Transparent
		Me.Label39.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
		Me.Label39.ForeColor = System.Drawing.Color.SteelBlue
		Me.Label39.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Label39.Location = New System.Drawing.Point(8, 8)
		Me.Label39.Name = "Label39"
		Me.Label39.Size = New System.Drawing.Size(568, 23)
		Me.Label39.TabIndex = 0
		Me.Label39.Text = "예약 확인 설정"
		Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'pnlReserveMember
		'
		Me.pnlReserveMember.Controls.Add(Me.cboAuthSender)
		Me.pnlReserveMember.Controls.Add(Me.Label4)
		Me.pnlReserveMember.Controls.Add(Me.chkMobileAuthTF)
		Me.pnlReserveMember.Controls.Add(Me.RcDottedLine4)
		Me.pnlReserveMember.Controls.Add(Me.txtRequestMentDesc)
		Me.pnlReserveMember.Controls.Add(Me.Label45)
		Me.pnlReserveMember.Controls.Add(Me.txtRequestMentCustom)
		Me.pnlReserveMember.Controls.Add(Me.Label49)
		Me.pnlReserveMember.Controls.Add(Me.chkRequestMentTF)
		Me.pnlReserveMember.Controls.Add(Me.chkAddrUpdateTF)
		Me.pnlReserveMember.Controls.Add(Me.RcDottedLine1)
		Me.pnlReserveMember.Controls.Add(Me.txtAddrDesc)
		Me.pnlReserveMember.Controls.Add(Me.Label46)
		Me.pnlReserveMember.Controls.Add(Me.txtAddrCustom)
		Me.pnlReserveMember.Controls.Add(Me.Label60)
		Me.pnlReserveMember.Controls.Add(Me.chkAddrTF)
		Me.pnlReserveMember.Controls.Add(Me.chkNickNameUpdateTF)
		Me.pnlReserveMember.Controls.Add(Me.chkMemberNameUpdateTF)
		Me.pnlReserveMember.Controls.Add(Me.RcCommentLabel8)
		Me.pnlReserveMember.Controls.Add(Me.RcDottedLine3)
		Me.pnlReserveMember.Controls.Add(Me.RcDottedLine2)
		Me.pnlReserveMember.Controls.Add(Me.txtNickNameDesc)
		Me.pnlReserveMember.Controls.Add(Me.Label55)
		Me.pnlReserveMember.Controls.Add(Me.txtNickNameCustom)
		Me.pnlReserveMember.Controls.Add(Me.Label56)
		Me.pnlReserveMember.Controls.Add(Me.chkNickNameTF)
		Me.pnlReserveMember.Controls.Add(Me.txtMobileDesc)
		Me.pnlReserveMember.Controls.Add(Me.Label53)
		Me.pnlReserveMember.Controls.Add(Me.txtMobileCustom)
		Me.pnlReserveMember.Controls.Add(Me.Label54)
		Me.pnlReserveMember.Controls.Add(Me.RcCheckBox2)
		Me.pnlReserveMember.Controls.Add(Me.txtMemberNameDesc)
		Me.pnlReserveMember.Controls.Add(Me.Label43)
		Me.pnlReserveMember.Controls.Add(Me.txtMemberNameCustom)
		Me.pnlReserveMember.Controls.Add(Me.Label47)
		Me.pnlReserveMember.Controls.Add(Me.Label48)
		Me.pnlReserveMember.Controls.Add(Me.Label51)
		Me.pnlReserveMember.Controls.Add(Me.chkMemberNameTF)
		Me.pnlReserveMember.fnSetDiameter = 0
		Me.pnlReserveMember.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
		Me.pnlReserveMember.fnSetGradientColorEnd = System.Drawing.Color.White
		Me.pnlReserveMember.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
		Me.pnlReserveMember.Location = New System.Drawing.Point(208, 8)
		Me.pnlReserveMember.Name = "pnlReserveMember"
		Me.pnlReserveMember.Size = New System.Drawing.Size(696, 496)
		Me.pnlReserveMember.TabIndex = 7
		Me.pnlReserveMember.Visible = False
		'
		'cboAuthSender
		'
		Me.cboAuthSender.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
		Me.cboAuthSender.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cboAuthSender.fnSetDefaultTextColor = True
		Me.cboAuthSender.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
		Me.cboAuthSender.FormattingEnabled = True
		Me.cboAuthSender.ItemHeight = 19
		Me.cboAuthSender.Location = New System.Drawing.Point(240, 128)
		Me.cboAuthSender.Name = "cboAuthSender"
		Me.cboAuthSender.Size = New System.Drawing.Size(144, 25)
		Me.cboAuthSender.TabIndex = 126
		'
		'Label4
		'
		Me.Label4.BackColor = System.Drawing.Color.WhiteSmoke
		Me.Label4.ForeColor = System.Drawing.Color.DimGray
		Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Label4.Location = New System.Drawing.Point(8, 128)
		Me.Label4.Name = "Label4"
		Me.Label4.Size = New System.Drawing.Size(104, 24)
		Me.Label4.TabIndex = 124
		Me.Label4.Text = "문자 인증"
		Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'chkMobileAuthTF
		'
		Me.chkMobileAuthTF.BackColor = System.Drawing.Color.Transparent
		Me.chkMobileAuthTF.Checked = True
		Me.chkMobileAuthTF.EventEnabled = True
		Me.chkMobileAuthTF.fnGetText = "사용"
		Me.chkMobileAuthTF.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
		Me.chkMobileAuthTF.Location = New System.Drawing.Point(120, 128)
		Me.chkMobileAuthTF.Name = "chkMobileAuthTF"
		Me.chkMobileAuthTF.Size = New System.Drawing.Size(112, 24)
		Me.chkMobileAuthTF.TabIndex = 125
		'
		'RcDottedLine4
		'
		Me.RcDottedLine4.BackColor = System.Drawing.Color.Transparent
		Me.RcDottedLine4.BackgroundImage = CType(resources.GetObject("RcDottedLine4.BackgroundImage"), System.Drawing.Image)
		Me.RcDottedLine4.Location = New System.Drawing.Point(8, 400)
		Me.RcDottedLine4.Name = "RcDottedLine4"
		Me.RcDottedLine4.Size = New System.Drawing.Size(680, 9)
		Me.RcDottedLine4.TabIndex = 123
		Me.RcDottedLine4.TabStop = False
		'
		'txtRequestMentDesc
		'
		Me.txtRequestMentDesc.BackColor = System.Drawing.Color.White
		Me.txtRequestMentDesc.Enabled = False
		Me.txtRequestMentDesc.ForeColor = System.Drawing.Color.Black
		Me.txtRequestMentDesc.Location = New System.Drawing.Point(240, 448)
		Me.txtRequestMentDesc.MaxLength = 20
		Me.txtRequestMentDesc.Name = "txtRequestMentDesc"
		Me.txtRequestMentDesc.SetBackColor = System.Drawing.Color.White
		Me.txtRequestMentDesc.SetBackColorChange = True
		Me.txtRequestMentDesc.SetEnterToTabTF = False
		Me.txtRequestMentDesc.SetForeColor = System.Drawing.Color.Black
		Me.txtRequestMentDesc.SetInputAutoComma = False
		Me.txtRequestMentDesc.SetInputDecimalPoint = False
		Me.txtRequestMentDesc.SetInputMinus = False
		Me.txtRequestMentDesc.SetInputNumber = False
		Me.txtRequestMentDesc.SetInputPlus = False
		Me.txtRequestMentDesc.Size = New System.Drawing.Size(448, 25)
		Me.txtRequestMentDesc.TabIndex = 122
		Me.txtRequestMentDesc.TextDefault = "입력 도움말을 입력하여 주세요."
		'
		'Label45
		'
		Me.Label45.BackColor = System.Drawing.Color.WhiteSmoke
		Me.Label45.ForeColor = System.Drawing.Color.DimGray
		Me.Label45.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Label45.Location = New System.Drawing.Point(8, 448)
		Me.Label45.Name = "Label45"
		Me.Label45.Size = New System.Drawing.Size(104, 24)
		Me.Label45.TabIndex = 121
		Me.Label45.Text = "용어 변경"
		Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'txtRequestMentCustom
		'
		Me.txtRequestMentCustom.BackColor = System.Drawing.Color.White
		Me.txtRequestMentCustom.Enabled = False
		Me.txtRequestMentCustom.ForeColor = System.Drawing.Color.Black
		Me.txtRequestMentCustom.Location = New System.Drawing.Point(120, 448)
		Me.txtRequestMentCustom.MaxLength = 20
		Me.txtRequestMentCustom.Name = "txtRequestMentCustom"
		Me.txtRequestMentCustom.SetBackColor = System.Drawing.Color.White
		Me.txtRequestMentCustom.SetBackColorChange = True
		Me.txtRequestMentCustom.SetEnterToTabTF = False
		Me.txtRequestMentCustom.SetForeColor = System.Drawing.Color.Black
		Me.txtRequestMentCustom.SetInputAutoComma = False
		Me.txtRequestMentCustom.SetInputDecimalPoint = False
		Me.txtRequestMentCustom.SetInputMinus = False
		Me.txtRequestMentCustom.SetInputNumber = False
		Me.txtRequestMentCustom.SetInputPlus = False
		Me.txtRequestMentCustom.Size = New System.Drawing.Size(112, 25)
		Me.txtRequestMentCustom.TabIndex = 120
		Me.txtRequestMentCustom.TextDefault = "요청사항"
		'
		'Label49
		'
		Me.Label49.BackColor = System.Drawing.Color.WhiteSmoke
		Me.Label49.ForeColor = System.Drawing.Color.DimGray
		Me.Label49.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Label49.Location = New System.Drawing.Point(8, 416)
		Me.Label49.Name = "Label49"
		Me.Label49.Size = New System.Drawing.Size(104, 24)
		Me.Label49.TabIndex = 118
		Me.Label49.Text = "요청사항"
		Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'chkRequestMentTF
		'
		Me.chkRequestMentTF.BackColor = System.Drawing.Color.Transparent
		Me.chkRequestMentTF.Checked = False
		Me.chkRequestMentTF.EventEnabled = True
		Me.chkRequestMentTF.fnGetText = "입력"
		Me.chkRequestMentTF.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
		Me.chkRequestMentTF.Location = New System.Drawing.Point(120, 416)
		Me.chkRequestMentTF.Name = "chkRequestMentTF"
		Me.chkRequestMentTF.Size = New System.Drawing.Size(112, 24)
		Me.chkRequestMentTF.TabIndex = 119
		'
		'chkAddrUpdateTF
		'
		Me.chkAddrUpdateTF.BackColor = System.Drawing.Color.Transparent
		Me.chkAddrUpdateTF.Checked = False
		Me.chkAddrUpdateTF.Enabled = False
		Me.chkAddrUpdateTF.EventEnabled = True
		Me.chkAddrUpdateTF.fnGetText = "예약자가 입력한 정보로 주소를 변경"
		Me.chkAddrUpdateTF.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
		Me.chkAddrUpdateTF.Location = New System.Drawing.Point(240, 336)
		Me.chkAddrUpdateTF.Name = "chkAddrUpdateTF"
		Me.chkAddrUpdateTF.Size = New System.Drawing.Size(336, 24)
		Me.chkAddrUpdateTF.TabIndex = 117
		'
		'RcDottedLine1
		'
		Me.RcDottedLine1.BackColor = System.Drawing.Color.Transparent
		Me.RcDottedLine1.BackgroundImage = CType(resources.GetObject("RcDottedLine1.BackgroundImage"), System.Drawing.Image)
		Me.RcDottedLine1.Location = New System.Drawing.Point(8, 320)
		Me.RcDottedLine1.Name = "RcDottedLine1"
		Me.RcDottedLine1.Size = New System.Drawing.Size(680, 9)
		Me.RcDottedLine1.TabIndex = 116
		Me.RcDottedLine1.TabStop = False
		'
		'txtAddrDesc
		'
		Me.txtAddrDesc.BackColor = System.Drawing.Color.White
		Me.txtAddrDesc.Enabled = False
		Me.txtAddrDesc.ForeColor = System.Drawing.Color.Black
		Me.txtAddrDesc.Location = New System.Drawing.Point(240, 368)
		Me.txtAddrDesc.MaxLength = 20
		Me.txtAddrDesc.Name = "txtAddrDesc"
		Me.txtAddrDesc.SetBackColor = System.Drawing.Color.White
		Me.txtAddrDesc.SetBackColorChange = True
		Me.txtAddrDesc.SetEnterToTabTF = False
		Me.txtAddrDesc.SetForeColor = System.Drawing.Color.Black
		Me.txtAddrDesc.SetInputAutoComma = False
		Me.txtAddrDesc.SetInputDecimalPoint = False
		Me.txtAddrDesc.SetInputMinus = False
		Me.txtAddrDesc.SetInputNumber = False
		Me.txtAddrDesc.SetInputPlus = False
		Me.txtAddrDesc.Size = New System.Drawing.Size(448, 25)
		Me.txtAddrDesc.TabIndex = 115
		Me.txtAddrDesc.TextDefault = "입력 도움말을 입력하여 주세요."
		'
		'Label46
		'
		Me.Label46.BackColor = System.Drawing.Color.WhiteSmoke
		Me.Label46.ForeColor = System.Drawing.Color.DimGray
		Me.Label46.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Label46.Location = New System.Drawing.Point(8, 368)
		Me.Label46.Name = "Label46"
		Me.Label46.Size = New System.Drawing.Size(104, 24)
		Me.Label46.TabIndex = 113
		Me.Label46.Text = "용어 변경"
		Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'txtAddrCustom
		'
		Me.txtAddrCustom.BackColor = System.Drawing.Color.White
		Me.txtAddrCustom.Enabled = False
		Me.txtAddrCustom.ForeColor = System.Drawing.Color.Black
		Me.txtAddrCustom.Location = New System.Drawing.Point(120, 368)
		Me.txtAddrCustom.MaxLength = 20
		Me.txtAddrCustom.Name = "txtAddrCustom"
		Me.txtAddrCustom.SetBackColor = System.Drawing.Color.White
		Me.txtAddrCustom.SetBackColorChange = True
		Me.txtAddrCustom.SetEnterToTabTF = False
		Me.txtAddrCustom.SetForeColor = System.Drawing.Color.Black
		Me.txtAddrCustom.SetInputAutoComma = False
		Me.txtAddrCustom.SetInputDecimalPoint = False
		Me.txtAddrCustom.SetInputMinus = False
		Me.txtAddrCustom.SetInputNumber = False
		Me.txtAddrCustom.SetInputPlus = False
		Me.txtAddrCustom.Size = New System.Drawing.Size(112, 25)
		Me.txtAddrCustom.TabIndex = 112
		Me.txtAddrCustom.TextDefault = "주소"
		'
		'Label60
		'
		Me.Label60.BackColor = System.Drawing.Color.WhiteSmoke
		Me.Label60.ForeColor = System.Drawing.Color.DimGray
		Me.Label60.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Label60.Location = New System.Drawing.Point(8, 336)
		Me.Label60.Name = "Label60"
		Me.Label60.Size = New System.Drawing.Size(104, 24)
		Me.Label60.TabIndex = 110
		Me.Label60.Text = "주소"
		Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'chkAddrTF
		'
		Me.chkAddrTF.BackColor = System.Drawing.Color.Transparent
		Me.chkAddrTF.Checked = False
		Me.chkAddrTF.EventEnabled = True
		Me.chkAddrTF.fnGetText = "입력"
		Me.chkAddrTF.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
		Me.chkAddrTF.Location = New System.Drawing.Point(120, 336)
		Me.chkAddrTF.Name = "chkAddrTF"
		Me.chkAddrTF.Size = New System.Drawing.Size(112, 24)
		Me.chkAddrTF.TabIndex = 111
		'
		'chkNickNameUpdateTF
		'
		Me.chkNickNameUpdateTF.BackColor = System.Drawing.Color.Transparent
		Me.chkNickNameUpdateTF.Checked = False
		Me.chkNickNameUpdateTF.Enabled = False
		Me.chkNickNameUpdateTF.EventEnabled = True
		Me.chkNickNameUpdateTF.fnGetText = "예약자가 입력한 정보로 별명을 변경"
		Me.chkNickNameUpdateTF.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
		Me.chkNickNameUpdateTF.Location = New System.Drawing.Point(240, 256)
		Me.chkNickNameUpdateTF.Name = "chkNickNameUpdateTF"
		Me.chkNickNameUpdateTF.Size = New System.Drawing.Size(336, 24)
		Me.chkNickNameUpdateTF.TabIndex = 109
		'
		'chkMemberNameUpdateTF
		'
		Me.chkMemberNameUpdateTF.BackColor = System.Drawing.Color.Transparent
		Me.chkMemberNameUpdateTF.Checked = False
		Me.chkMemberNameUpdateTF.EventEnabled = True
		Me.chkMemberNameUpdateTF.fnGetText = "예약자가 입력한 정보로 이름을 변경"
		Me.chkMemberNameUpdateTF.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
		Me.chkMemberNameUpdateTF.Location = New System.Drawing.Point(240, 176)
		Me.chkMemberNameUpdateTF.Name = "chkMemberNameUpdateTF"
		Me.chkMemberNameUpdateTF.Size = New System.Drawing.Size(336, 24)
		Me.chkMemberNameUpdateTF.TabIndex = 107
		'
		'RcCommentLabel8
		'
		Me.RcCommentLabel8.BackColor = System.Drawing.Color.Transparent
		Me.RcCommentLabel8.fnSetText = "휴대폰 번호를 기준으로 기존 회원 여부를 확인합니다."
		Me.RcCommentLabel8.Location = New System.Drawing.Point(240, 64)
		Me.RcCommentLabel8.Name = "RcCommentLabel8"
		Me.RcCommentLabel8.Size = New System.Drawing.Size(448, 24)
		Me.RcCommentLabel8.TabIndex = 105
		'
		'RcDottedLine3
		'
		Me.RcDottedLine3.BackColor = System.Drawing.Color.Transparent
		Me.RcDottedLine3.BackgroundImage = CType(resources.GetObject("RcDottedLine3.BackgroundImage"), System.Drawing.Image)
		Me.RcDottedLine3.Location = New System.Drawing.Point(8, 240)
		Me.RcDottedLine3.Name = "RcDottedLine3"
		Me.RcDottedLine3.Size = New System.Drawing.Size(680, 9)
		Me.RcDottedLine3.TabIndex = 102
		Me.RcDottedLine3.TabStop = False
		'
		'RcDottedLine2
		'
		Me.RcDottedLine2.BackColor = System.Drawing.Color.Transparent
		Me.RcDottedLine2.BackgroundImage = CType(resources.GetObject("RcDottedLine2.BackgroundImage"), System.Drawing.Image)
		Me.RcDottedLine2.Location = New System.Drawing.Point(8, 160)
		Me.RcDottedLine2.Name = "RcDottedLine2"
		Me.RcDottedLine2.Size = New System.Drawing.Size(680, 9)
		Me.RcDottedLine2.TabIndex = 101
		Me.RcDottedLine2.TabStop = False
		'
		'txtNickNameDesc
		'
		Me.txtNickNameDesc.BackColor = System.Drawing.Color.White
		Me.txtNickNameDesc.Enabled = False
		Me.txtNickNameDesc.ForeColor = System.Drawing.Color.Black
		Me.txtNickNameDesc.Location = New System.Drawing.Point(240, 288)
		Me.txtNickNameDesc.MaxLength = 20
		Me.txtNickNameDesc.Name = "txtNickNameDesc"
		Me.txtNickNameDesc.SetBackColor = System.Drawing.Color.White
		Me.txtNickNameDesc.SetBackColorChange = True
		Me.txtNickNameDesc.SetEnterToTabTF = False
		Me.txtNickNameDesc.SetForeColor = System.Drawing.Color.Black
		Me.txtNickNameDesc.SetInputAutoComma = False
		Me.txtNickNameDesc.SetInputDecimalPoint = False
		Me.txtNickNameDesc.SetInputMinus = False
		Me.txtNickNameDesc.SetInputNumber = False
		Me.txtNickNameDesc.SetInputPlus = False
		Me.txtNickNameDesc.Size = New System.Drawing.Size(448, 25)
		Me.txtNickNameDesc.TabIndex = 96
		Me.txtNickNameDesc.TextDefault = "입력 도움말을 입력하여 주세요."
		'
		'Label55
		'
		Me.Label55.BackColor = System.Drawing.Color.WhiteSmoke
		Me.Label55.ForeColor = System.Drawing.Color.DimGray
		Me.Label55.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Label55.Location = New System.Drawing.Point(8, 288)
		Me.Label55.Name = "Label55"
		Me.Label55.Size = New System.Drawing.Size(104, 24)
		Me.Label55.TabIndex = 94
		Me.Label55.Text = "용어 변경"
		Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'txtNickNameCustom
		'
		Me.txtNickNameCustom.BackColor = System.Drawing.Color.White
		Me.txtNickNameCustom.Enabled = False
		Me.txtNickNameCustom.ForeColor = System.Drawing.Color.Black
		Me.txtNickNameCustom.Location = New System.Drawing.Point(120, 288)
		Me.txtNickNameCustom.MaxLength = 20
		Me.txtNickNameCustom.Name = "txtNickNameCustom"
		Me.txtNickNameCustom.SetBackColor = System.Drawing.Color.White
		Me.txtNickNameCustom.SetBackColorChange = True
		Me.txtNickNameCustom.SetEnterToTabTF = False
		Me.txtNickNameCustom.SetForeColor = System.Drawing.Color.Black
		Me.txtNickNameCustom.SetInputAutoComma = False
		Me.txtNickNameCustom.SetInputDecimalPoint = False
		Me.txtNickNameCustom.SetInputMinus = False
		Me.txtNickNameCustom.SetInputNumber = False
		Me.txtNickNameCustom.SetInputPlus = False
		Me.txtNickNameCustom.Size = New System.Drawing.Size(112, 25)
		Me.txtNickNameCustom.TabIndex = 93
		Me.txtNickNameCustom.TextDefault = "별명"
		'
		'Label56
		'
		Me.Label56.BackColor = System.Drawing.Color.WhiteSmoke
		Me.Label56.ForeColor = System.Drawing.Color.DimGray
		Me.Label56.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Label56.Location = New System.Drawing.Point(8, 256)
		Me.Label56.Name = "Label56"
		Me.Label56.Size = New System.Drawing.Size(104, 24)
		Me.Label56.TabIndex = 91
		Me.Label56.Text = "별명"
		Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'chkNickNameTF
		'
		Me.chkNickNameTF.BackColor = System.Drawing.Color.Transparent
		Me.chkNickNameTF.Checked = False
		Me.chkNickNameTF.EventEnabled = True
		Me.chkNickNameTF.fnGetText = "입력"
		Me.chkNickNameTF.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
		Me.chkNickNameTF.Location = New System.Drawing.Point(120, 256)
		Me.chkNickNameTF.Name = "chkNickNameTF"
		Me.chkNickNameTF.Size = New System.Drawing.Size(112, 24)
		Me.chkNickNameTF.TabIndex = 92
		'
		'txtMobileDesc
		'
		Me.txtMobileDesc.BackColor = System.Drawing.Color.White
		Me.txtMobileDesc.ForeColor = System.Drawing.Color.Black
		Me.txtMobileDesc.Location = New System.Drawing.Point(240, 96)
		Me.txtMobileDesc.MaxLength = 20
		Me.txtMobileDesc.Name = "txtMobileDesc"
		Me.txtMobileDesc.SetBackColor = System.Drawing.Color.White
		Me.txtMobileDesc.SetBackColorChange = True
		Me.txtMobileDesc.SetEnterToTabTF = False
		Me.txtMobileDesc.SetForeColor = System.Drawing.Color.Black
		Me.txtMobileDesc.SetInputAutoComma = False
		Me.txtMobileDesc.SetInputDecimalPoint = False
		Me.txtMobileDesc.SetInputMinus = False
		Me.txtMobileDesc.SetInputNumber = False
		Me.txtMobileDesc.SetInputPlus = False
		Me.txtMobileDesc.Size = New System.Drawing.Size(448, 25)
		Me.txtMobileDesc.TabIndex = 86
		Me.txtMobileDesc.Text = "예약자 휴대폰 번호를 입력하여 주세요."
		Me.txtMobileDesc.TextDefault = "입력 도움말을 입력하여 주세요."
		'
		'Label53
		'
		Me.Label53.BackColor = System.Drawing.Color.WhiteSmoke
		Me.Label53.ForeColor = System.Drawing.Color.DimGray
		Me.Label53.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Label53.Location = New System.Drawing.Point(8, 96)
		Me.Label53.Name = "Label53"
		Me.Label53.Size = New System.Drawing.Size(104, 24)
		Me.Label53.TabIndex = 84
		Me.Label53.Text = "용어 변경"
		Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'txtMobileCustom
		'
		Me.txtMobileCustom.BackColor = System.Drawing.Color.White
		Me.txtMobileCustom.ForeColor = System.Drawing.Color.Black
		Me.txtMobileCustom.Location = New System.Drawing.Point(120, 96)
		Me.txtMobileCustom.MaxLength = 20
		Me.txtMobileCustom.Name = "txtMobileCustom"
		Me.txtMobileCustom.SetBackColor = System.Drawing.Color.White
		Me.txtMobileCustom.SetBackColorChange = True
		Me.txtMobileCustom.SetEnterToTabTF = False
		Me.txtMobileCustom.SetForeColor = System.Drawing.Color.Black
		Me.txtMobileCustom.SetInputAutoComma = False
		Me.txtMobileCustom.SetInputDecimalPoint = False
		Me.txtMobileCustom.SetInputMinus = False
		Me.txtMobileCustom.SetInputNumber = False
		Me.txtMobileCustom.SetInputPlus = False
		Me.txtMobileCustom.Size = New System.Drawing.Size(112, 25)
		Me.txtMobileCustom.TabIndex = 83
		Me.txtMobileCustom.TextDefault = "휴대폰"
		'
		'Label54
		'
		Me.Label54.BackColor = System.Drawing.Color.WhiteSmoke
		Me.Label54.ForeColor = System.Drawing.Color.DimGray
		Me.Label54.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Label54.Location = New System.Drawing.Point(8, 64)
		Me.Label54.Name = "Label54"
		Me.Label54.Size = New System.Drawing.Size(104, 24)
		Me.Label54.TabIndex = 81
		Me.Label54.Text = "휴대폰(필수)"
		Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'RcCheckBox2
		'
		Me.RcCheckBox2.BackColor = System.Drawing.Color.Transparent
		Me.RcCheckBox2.Checked = True
		Me.RcCheckBox2.Enabled = False
		Me.RcCheckBox2.EventEnabled = True
		Me.RcCheckBox2.fnGetText = "입력"
		Me.RcCheckBox2.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
		Me.RcCheckBox2.Location = New System.Drawing.Point(120, 64)
		Me.RcCheckBox2.Name = "RcCheckBox2"
		Me.RcCheckBox2.Size = New System.Drawing.Size(112, 24)
		Me.RcCheckBox2.TabIndex = 82
		'
		'txtMemberNameDesc
		'
		Me.txtMemberNameDesc.BackColor = System.Drawing.Color.White
		Me.txtMemberNameDesc.ForeColor = System.Drawing.Color.Black
		Me.txtMemberNameDesc.Location = New System.Drawing.Point(240, 208)
		Me.txtMemberNameDesc.MaxLength = 20
		Me.txtMemberNameDesc.Name = "txtMemberNameDesc"
		Me.txtMemberNameDesc.SetBackColor = System.Drawing.Color.White
		Me.txtMemberNameDesc.SetBackColorChange = True
		Me.txtMemberNameDesc.SetEnterToTabTF = False
		Me.txtMemberNameDesc.SetForeColor = System.Drawing.Color.Black
		Me.txtMemberNameDesc.SetInputAutoComma = False
		Me.txtMemberNameDesc.SetInputDecimalPoint = False
		Me.txtMemberNameDesc.SetInputMinus = False
		Me.txtMemberNameDesc.SetInputNumber = False
		Me.txtMemberNameDesc.SetInputPlus = False
		Me.txtMemberNameDesc.Size = New System.Drawing.Size(448, 25)
		Me.txtMemberNameDesc.TabIndex = 80
		Me.txtMemberNameDesc.Text = "예약자 이름을 입력하여 주세요."
		Me.txtMemberNameDesc.TextDefault = "입력 도움말을 입력하여 주세요."
		'
		'Label43
		'
		Me.Label43.BackColor = System.Drawing.Color.WhiteSmoke
		Me.Label43.ForeColor = System.Drawing.Color.DimGray
		Me.Label43.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Label43.Location = New System.Drawing.Point(8, 208)
		Me.Label43.Name = "Label43"
		Me.Label43.Size = New System.Drawing.Size(104, 24)
		Me.Label43.TabIndex = 75
		Me.Label43.Text = "용어 변경"
		Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'txtMemberNameCustom
		'
		Me.txtMemberNameCustom.BackColor = System.Drawing.Color.White
		Me.txtMemberNameCustom.ForeColor = System.Drawing.Color.Black
		Me.txtMemberNameCustom.Location = New System.Drawing.Point(120, 208)
		Me.txtMemberNameCustom.MaxLength = 20
		Me.txtMemberNameCustom.Name = "txtMemberNameCustom"
		Me.txtMemberNameCustom.SetBackColor = System.Drawing.Color.White
		Me.txtMemberNameCustom.SetBackColorChange = True
		Me.txtMemberNameCustom.SetEnterToTabTF = False
		Me.txtMemberNameCustom.SetForeColor = System.Drawing.Color.Black
		Me.txtMemberNameCustom.SetInputAutoComma = False
		Me.txtMemberNameCustom.SetInputDecimalPoint = False
		Me.txtMemberNameCustom.SetInputMinus = False
		Me.txtMemberNameCustom.SetInputNumber = False
		Me.txtMemberNameCustom.SetInputPlus = False
		Me.txtMemberNameCustom.Size = New System.Drawing.Size(112, 25)
		Me.txtMemberNameCustom.TabIndex = 69
		Me.txtMemberNameCustom.TextDefault = "이름"
		'
		'Label47
		'
		Me.Label47.BackColor = System.Drawing.Color.Transparent
		Me.Label47.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
		Me.Label47.ForeColor = System.Drawing.Color.DimGray
		Me.Label47.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Label47.Location = New System.Drawing.Point(8, 32)
		Me.Label47.Name = "Label47"
		Me.Label47.Size = New System.Drawing.Size(680, 23)
		Me.Label47.TabIndex = 1
		Me.Label47.Text = "비타홈 예약시 입력할 회원 정보 항목을 설정합니다."
		Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label48
		'
		Me.Label48.BackColor = System.Drawing.Color.Transparent
		Me.Label48.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
		Me.Label48.ForeColor = System.Drawing.Color.SteelBlue
		Me.Label48.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Label48.Location = New System.Drawing.Point(8, 8)
		Me.Label48.Name = "Label48"
		Me.Label48.Size = New System.Drawing.Size(568, 23)
		Me.Label48.TabIndex = 0
		Me.Label48.Text = "예약 회원 정보"
		Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label51
		'
		Me.Label51.BackColor = System.Drawing.Color.WhiteSmoke
		Me.Label51.ForeColor = System.Drawing.Color.DimGray
		Me.Label51.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Label51.Location = New System.Drawing.Point(8, 176)
		Me.Label51.Name = "Label51"
		Me.Label51.Size = New System.Drawing.Size(104, 24)
		Me.Label51.TabIndex = 55
		Me.Label51.Text = "이름(필수)"
		Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'chkMemberNameTF
		'
		Me.chkMemberNameTF.BackColor = System.Drawing.Color.Transparent
		Me.chkMemberNameTF.Checked = True
		Me.chkMemberNameTF.Enabled = False
		Me.chkMemberNameTF.EventEnabled = True
		Me.chkMemberNameTF.fnGetText = "입력"
		Me.chkMemberNameTF.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
		Me.chkMemberNameTF.Location = New System.Drawing.Point(120, 176)
		Me.chkMemberNameTF.Name = "chkMemberNameTF"
		Me.chkMemberNameTF.Size = New System.Drawing.Size(112, 24)
		Me.chkMemberNameTF.TabIndex = 56
		'
		'Label44
		'
		Me.Label44.BackColor = System.Drawing.Color.Transparent
		Me.Label44.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
		Me.Label44.ForeColor = System.Drawing.Color.SteelBlue
		Me.Label44.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Label44.Location = New System.Drawing.Point(8, 8)
		Me.Label44.Name = "Label44"
		Me.Label44.Size = New System.Drawing.Size(680, 23)
		Me.Label44.TabIndex = 0
		Me.Label44.Text = "예약 연동"
		Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label30
		'
		Me.Label30.BackColor = System.Drawing.Color.Transparent
		Me.Label30.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
		Me.Label30.ForeColor = System.Drawing.Color.DimGray
		Me.Label30.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Label30.Location = New System.Drawing.Point(8, 32)
		Me.Label30.Name = "Label30"
		Me.Label30.Size = New System.Drawing.Size(680, 23)
		Me.Label30.TabIndex = 1
		Me.Label30.Text = "비타홈 서비스에 예약 버튼을 표시하여 예약 접수를 할 수 있습니다."
		Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label1
		'
		Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
		Me.Label1.ForeColor = System.Drawing.Color.DimGray
		Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Label1.Location = New System.Drawing.Point(8, 64)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(104, 24)
		Me.Label1.TabIndex = 2
		Me.Label1.Text = "예약 연동"
		Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'chkOutReserveTF
		'
		Me.chkOutReserveTF.BackColor = System.Drawing.Color.Transparent
		Me.chkOutReserveTF.Checked = False
		Me.chkOutReserveTF.EventEnabled = True
		Me.chkOutReserveTF.fnGetText = "사용"
		Me.chkOutReserveTF.Location = New System.Drawing.Point(120, 64)
		Me.chkOutReserveTF.Name = "chkOutReserveTF"
		Me.chkOutReserveTF.Size = New System.Drawing.Size(150, 24)
		Me.chkOutReserveTF.TabIndex = 3
		'
		'lblSmtpHelp
		'
		Me.lblSmtpHelp.BackColor = System.Drawing.Color.Transparent
		Me.lblSmtpHelp.fnSetText = "예약 완료시 화면에 표시할 문구를 입력해 주세요."
		Me.lblSmtpHelp.Location = New System.Drawing.Point(112, 224)
		Me.lblSmtpHelp.Name = "lblSmtpHelp"
		Me.lblSmtpHelp.Size = New System.Drawing.Size(568, 24)
		Me.lblSmtpHelp.TabIndex = 54
		Me.lblSmtpHelp.TabStop = False
		'
		'RcCommentLabel5
		'
		Me.RcCommentLabel5.BackColor = System.Drawing.Color.Transparent
		Me.RcCommentLabel5.fnSetText = "비타홈 화면에 예약 버튼이 표시됩니다."
		Me.RcCommentLabel5.Location = New System.Drawing.Point(120, 96)
		Me.RcCommentLabel5.Name = "RcCommentLabel5"
		Me.RcCommentLabel5.Size = New System.Drawing.Size(568, 24)
		Me.RcCommentLabel5.TabIndex = 55
		Me.RcCommentLabel5.TabStop = False
		'
		'pnlOutReserve
		'
		Me.pnlOutReserve.Controls.Add(Me.Label15)
		Me.pnlOutReserve.Controls.Add(Me.txtReserveAgreement)
		Me.pnlOutReserve.Controls.Add(Me.RcCommentLabel7)
		Me.pnlOutReserve.Controls.Add(Me.RcCommentLabel1)
		Me.pnlOutReserve.Controls.Add(Me.btnHolidayList)
		Me.pnlOutReserve.Controls.Add(Me.Label2)
		Me.pnlOutReserve.Controls.Add(Me.RcCommentLabel6)
		Me.pnlOutReserve.Controls.Add(Me.rsOutReserveStatusTF)
		Me.pnlOutReserve.Controls.Add(Me.Label50)
		Me.pnlOutReserve.Controls.Add(Me.Label21)
		Me.pnlOutReserve.Controls.Add(Me.txtCompleteMent)
		Me.pnlOutReserve.Controls.Add(Me.lblSmtpHelp)
		Me.pnlOutReserve.Location = New System.Drawing.Point(8, 128)
		Me.pnlOutReserve.Name = "pnlOutReserve"
		Me.pnlOutReserve.Size = New System.Drawing.Size(680, 360)
		Me.pnlOutReserve.TabIndex = 56
		'
		'Label15
		'
		Me.Label15.BackColor = System.Drawing.Color.WhiteSmoke
		Me.Label15.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
		Me.Label15.ForeColor = System.Drawing.Color.DimGray
		Me.Label15.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Label15.Location = New System.Drawing.Point(0, 64)
		Me.Label15.Name = "Label15"
		Me.Label15.Size = New System.Drawing.Size(104, 24)
		Me.Label15.TabIndex = 96
		Me.Label15.Text = "예약 동의문"
		Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'txtReserveAgreement
		'
		Me.txtReserveAgreement.AcceptsReturn = True
		Me.txtReserveAgreement.BackColor = System.Drawing.Color.White
		Me.txtReserveAgreement.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
		Me.txtReserveAgreement.ForeColor = System.Drawing.Color.Black
		Me.txtReserveAgreement.Location = New System.Drawing.Point(112, 64)
		Me.txtReserveAgreement.MaxLength = 1000
		Me.txtReserveAgreement.Multiline = True
		Me.txtReserveAgreement.Name = "txtReserveAgreement"
		Me.txtReserveAgreement.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
		Me.txtReserveAgreement.SetBackColor = System.Drawing.Color.White
		Me.txtReserveAgreement.SetBackColorChange = True
		Me.txtReserveAgreement.SetEnterToTabTF = False
		Me.txtReserveAgreement.SetForeColor = System.Drawing.Color.Black
		Me.txtReserveAgreement.SetInputAutoComma = False
		Me.txtReserveAgreement.SetInputDecimalPoint = False
		Me.txtReserveAgreement.SetInputMinus = False
		Me.txtReserveAgreement.SetInputNumber = False
		Me.txtReserveAgreement.SetInputPlus = False
		Me.txtReserveAgreement.Size = New System.Drawing.Size(568, 56)
		Me.txtReserveAgreement.TabIndex = 97
		Me.txtReserveAgreement.TextDefault = ""
		'
		'RcCommentLabel7
		'
		Me.RcCommentLabel7.BackColor = System.Drawing.Color.Transparent
		Me.RcCommentLabel7.fnSetText = "예약 진행시 팝업 동의문을 표시합니다."
		Me.RcCommentLabel7.Location = New System.Drawing.Point(112, 128)
		Me.RcCommentLabel7.Name = "RcCommentLabel7"
	End Sub

End Class
