Partial Class frmConfigReserve
    Inherits RenriLia.frm00ShowDialog

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        '
        'pnlReserveInfo
        '
        Me.pnlReserveInfo.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.pnlReserveInfo.Location = New System.Drawing.Point(208, 8)
        Me.pnlReserveInfo.Name = "pnlReserveInfo"
        Me.pnlReserveInfo.Size = New System.Drawing.Size(696, 496)
        Me.pnlReserveInfo.TabIndex = 3
        '
        'chkReserveNotifyAlarmTF
        '
        Me.chkReserveNotifyAlarmTF.BackColor = System.Drawing.Color.Transparent
        Me.chkReserveNotifyAlarmTF.Checked = False
        Me.chkReserveNotifyAlarmTF.EventEnabled = True
        Me.chkReserveNotifyAlarmTF.fnGetText = "팝업 시 알림음 출력"
        Me.chkReserveNotifyAlarmTF.Location = New System.Drawing.Point(120, 264)
        Me.chkReserveNotifyAlarmTF.Name = "chkReserveNotifyAlarmTF"
        Me.chkReserveNotifyAlarmTF.Size = New System.Drawing.Size(272, 24)
        Me.chkReserveNotifyAlarmTF.TabIndex = 75
        '
        'RcCommentLabel3
        '
        Me.RcCommentLabel3.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel3.fnSetText = "외부 예약을 통하여 예약이 접수되면 실시간 팝업 알림을 표시합니다."
        Me.RcCommentLabel3.Location = New System.Drawing.Point(120, 296)
        Me.RcCommentLabel3.Name = "RcCommentLabel3"
        Me.RcCommentLabel3.Size = New System.Drawing.Size(568, 24)
        Me.RcCommentLabel3.TabIndex = 19
        '
        'chkReserveNotifyTF
        '
        Me.chkReserveNotifyTF.BackColor = System.Drawing.Color.Transparent
        Me.chkReserveNotifyTF.Checked = False
        Me.chkReserveNotifyTF.EventEnabled = True
        Me.chkReserveNotifyTF.fnGetText = "비타홈 예약 팝업 알림"
        Me.chkReserveNotifyTF.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkReserveNotifyTF.Location = New System.Drawing.Point(120, 232)
        Me.chkReserveNotifyTF.Name = "chkReserveNotifyTF"
        Me.chkReserveNotifyTF.Size = New System.Drawing.Size(272, 24)
        Me.chkReserveNotifyTF.TabIndex = 18
        '
        'RcCommentLabel2
        '
        Me.RcCommentLabel2.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel2.fnSetText = "달력에 표시하는 항목을 선택합니다."
        Me.RcCommentLabel2.Location = New System.Drawing.Point(120, 96)
        Me.RcCommentLabel2.Name = "RcCommentLabel2"
        Me.RcCommentLabel2.Size = New System.Drawing.Size(568, 24)
        Me.RcCommentLabel2.TabIndex = 17
        '
        'Label61
        '
        Me.Label61.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label61.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label61.ForeColor = System.Drawing.Color.DimGray
        Me.Label61.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label61.Location = New System.Drawing.Point(8, 64)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(104, 24)
        Me.Label61.TabIndex = 15
        Me.Label61.Text = "달력 표시 방법"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboReserveCalendarView
        '
        Me.cboReserveCalendarView.BackColor = System.Drawing.SystemColors.Window
        Me.cboReserveCalendarView.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboReserveCalendarView.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboReserveCalendarView.fnSetDefaultTextColor = True
        Me.cboReserveCalendarView.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.cboReserveCalendarView.ItemHeight = 19
        Me.cboReserveCalendarView.Location = New System.Drawing.Point(120, 64)
        Me.cboReserveCalendarView.Name = "cboReserveCalendarView"
        Me.cboReserveCalendarView.Size = New System.Drawing.Size(232, 25)
        Me.cboReserveCalendarView.TabIndex = 16
        '
        'RcCommentLabel12
        '
        Me.RcCommentLabel12.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel12.fnSetText = "예약 시작 시간 5분 전 PC 팝업 알림창으로 알려줍니다."
        Me.RcCommentLabel12.Location = New System.Drawing.Point(120, 96)
        Me.RcCommentLabel12.Name = "RcCommentLabel12"
        Me.RcCommentLabel12.Size = New System.Drawing.Size(568, 24)
        Me.RcCommentLabel12.TabIndex = 14
        '
        'RcCommentLabel11
        '
        Me.RcCommentLabel11.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel11.fnSetText = "중복 체크를 할 수 있습니다."
        Me.RcCommentLabel11.Location = New System.Drawing.Point(120, 352)
        Me.RcCommentLabel11.Name = "RcCommentLabel11"
        Me.RcCommentLabel11.Size = New System.Drawing.Size(568, 24)
        Me.RcCommentLabel11.TabIndex = 11
        '
        'RcCommentLabel10
        '
        Me.RcCommentLabel10.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel10.fnSetText = "종료 시간을 설정하면, 오후 1시~오후 3시 형식의 예약 등록이 가능합니다."
        Me.RcCommentLabel10.Location = New System.Drawing.Point(120, 320)
        Me.RcCommentLabel10.Name = "RcCommentLabel10"
        Me.RcCommentLabel10.Size = New System.Drawing.Size(568, 24)
        Me.RcCommentLabel10.TabIndex = 10
        '
        'chkReservePopupTF
        '
        Me.chkReservePopupTF.BackColor = System.Drawing.Color.Transparent
        Me.chkReservePopupTF.Checked = False
        Me.chkReservePopupTF.EventEnabled = True
        Me.chkReservePopupTF.fnGetText = "사용"
        Me.chkReservePopupTF.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkReservePopupTF.Location = New System.Drawing.Point(120, 64)
        Me.chkReservePopupTF.Name = "chkReservePopupTF"
        Me.chkReservePopupTF.Size = New System.Drawing.Size(80, 24)
        Me.chkReservePopupTF.TabIndex = 13
        '
        'Label64
        '
        Me.Label64.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label64.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label64.ForeColor = System.Drawing.Color.DimGray
        Me.Label64.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label64.Location = New System.Drawing.Point(8, 160)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(104, 24)
        Me.Label64.TabIndex = 4
        Me.Label64.Text = "업무 종료 시간"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label123
        '
        Me.Label123.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label123.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label123.ForeColor = System.Drawing.Color.DimGray
        Me.Label123.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label123.Location = New System.Drawing.Point(8, 64)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(104, 24)
        Me.Label123.TabIndex = 12
        Me.Label123.Text = "팝업 알림"
        Me.Label123.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboBizHourEnd
        '
        Me.cboBizHourEnd.BackColor = System.Drawing.SystemColors.Window
        Me.cboBizHourEnd.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboBizHourEnd.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboBizHourEnd.fnSetDefaultTextColor = True
        Me.cboBizHourEnd.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.cboBizHourEnd.ItemHeight = 19
        Me.cboBizHourEnd.Location = New System.Drawing.Point(120, 160)
        Me.cboBizHourEnd.Name = "cboBizHourEnd"
        Me.cboBizHourEnd.Size = New System.Drawing.Size(232, 25)
        Me.cboBizHourEnd.TabIndex = 5
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label9.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.DimGray
        Me.Label9.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label9.Location = New System.Drawing.Point(8, 128)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(104, 24)
        Me.Label9.TabIndex = 2
        Me.Label9.Text = "업무 시작 시간"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label10.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.DimGray
        Me.Label10.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label10.Location = New System.Drawing.Point(8, 192)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(104, 24)
        Me.Label10.TabIndex = 6
        Me.Label10.Text = "예약 시간 단위"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkEndTimeTF
        '
        Me.chkEndTimeTF.BackColor = System.Drawing.Color.Transparent
        Me.chkEndTimeTF.Checked = False
        Me.chkEndTimeTF.EventEnabled = True
        Me.chkEndTimeTF.fnGetText = "사용"
        Me.chkEndTimeTF.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkEndTimeTF.Location = New System.Drawing.Point(120, 288)
        Me.chkEndTimeTF.Name = "chkEndTimeTF"
        Me.chkEndTimeTF.Size = New System.Drawing.Size(80, 24)
        Me.chkEndTimeTF.TabIndex = 9
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label38.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.DimGray
        Me.Label38.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label38.Location = New System.Drawing.Point(8, 288)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(104, 24)
        Me.Label38.TabIndex = 8
        Me.Label38.Text = "예약 종료 시간"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboBizHourStart
        '
        Me.cboBizHourStart.BackColor = System.Drawing.SystemColors.Window
        Me.cboBizHourStart.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboBizHourStart.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboBizHourStart.fnSetDefaultTextColor = True
        Me.cboBizHourStart.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.cboBizHourStart.ItemHeight = 19
        Me.cboBizHourStart.Location = New System.Drawing.Point(120, 128)
        Me.cboBizHourStart.Name = "cboBizHourStart"
        Me.cboBizHourStart.Size = New System.Drawing.Size(232, 25)
        Me.cboBizHourStart.TabIndex = 3
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.DimGray
        Me.Label8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label8.Location = New System.Drawing.Point(8, 32)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(680, 23)
        Me.Label8.TabIndex = 1
        Me.Label8.Text = "비타민CRM에서 예약 관리를 위한 기본 설정입니다."
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label5.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.Location = New System.Drawing.Point(8, 8)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(568, 23)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "예약 환경"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlKiosk
        '
        Me.pnlKiosk.Controls.Add(Me.txtReserveOneLineNotice)
        Me.pnlKiosk.Controls.Add(Me.Label42)
        Me.pnlKiosk.Controls.Add(Me.Label26)
        Me.pnlKiosk.Controls.Add(Me.cboReserveTableSize)
        Me.pnlKiosk.Controls.Add(Me.chkShowPhoneTF)
        Me.pnlKiosk.Controls.Add(Me.chkShowUserTF)
        Me.pnlKiosk.Controls.Add(Me.chkShowProductTF)
        Me.pnlKiosk.Controls.Add(Me.chkShowMemberCountTF)
        Me.pnlKiosk.Controls.Add(Me.chkShowNameTF)
        Me.pnlKiosk.Controls.Add(Me.chkShowTypeTF)
        Me.pnlKiosk.Controls.Add(Me.chkShowTimeTF)
        Me.pnlKiosk.Controls.Add(Me.chkShowNoTF)
        Me.pnlKiosk.Controls.Add(Me.chkShowPastReserveTF)
        Me.pnlKiosk.Controls.Add(Me.Label11)
        Me.pnlKiosk.Controls.Add(Me.chkShowPhoneMaskTF)
        Me.pnlKiosk.Controls.Add(Me.chkShowWaitCountTF)
        Me.pnlKiosk.Controls.Add(Me.Label131)
        Me.pnlKiosk.Controls.Add(Me.chkShowNameMaskTF)
        Me.pnlKiosk.Controls.Add(Me.txtReserveCompanyTel)
        Me.pnlKiosk.Controls.Add(Me.rsReserveCompanyTelColor)
        Me.pnlKiosk.Controls.Add(Me.chkReserveCompanyTelShowTF)
        Me.pnlKiosk.Controls.Add(Me.Label129)
        Me.pnlKiosk.Controls.Add(Me.txtReserveCompanyTitle)
        Me.pnlKiosk.Controls.Add(Me.Label125)
        Me.pnlKiosk.Controls.Add(Me.Label126)
        Me.pnlKiosk.Controls.Add(Me.chkReserveKioskTitleShowTF)
        Me.pnlKiosk.Controls.Add(Me.txtReserveKioskTitle)
        Me.pnlKiosk.Controls.Add(Me.Label128)
        Me.pnlKiosk.Controls.Add(Me.rsReserveKioskTitleColor)
        Me.pnlKiosk.Controls.Add(Me.chkReserveKioskAutoStart)
        Me.pnlKiosk.Controls.Add(Me.cboReserveTableColor)
        Me.pnlKiosk.Controls.Add(Me.chkReserveKioskTaskBar)
        Me.pnlKiosk.Controls.Add(Me.Label132)
        Me.pnlKiosk.Controls.Add(Me.chkReserveKioskTopMost)
        Me.pnlKiosk.Controls.Add(Me.btnOpenBackFileReserve)
        Me.pnlKiosk.Controls.Add(Me.cboReserveKioskBackType)
        Me.pnlKiosk.Controls.Add(Me.Label133)
        Me.pnlKiosk.Controls.Add(Me.Label134)
        Me.pnlKiosk.Controls.Add(Me.cboReserveTableAlign)
        Me.pnlKiosk.Controls.Add(Me.txtReserveKioskBackUserFile)
        Me.pnlKiosk.Controls.Add(Me.Label17)
        Me.pnlKiosk.Controls.Add(Me.Label18)
        Me.pnlKiosk.fnSetDiameter = 0
        Me.pnlKiosk.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.pnlKiosk.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.pnlKiosk.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.pnlKiosk.Location = New System.Drawing.Point(208, 8)
        Me.pnlKiosk.Name = "pnlKiosk"
        Me.pnlKiosk.Size = New System.Drawing.Size(696, 496)
        Me.pnlKiosk.TabIndex = 3
        '
        'txtReserveOneLineNotice
        '
        Me.txtReserveOneLineNotice.BackColor = System.Drawing.Color.White
        Me.txtReserveOneLineNotice.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtReserveOneLineNotice.ForeColor = System.Drawing.Color.Black
        Me.txtReserveOneLineNotice.Location = New System.Drawing.Point(120, 96)
        Me.txtReserveOneLineNotice.MaxLength = 100
        Me.txtReserveOneLineNotice.Name = "txtReserveOneLineNotice"
        Me.txtReserveOneLineNotice.SetBackColor = System.Drawing.Color.White
        Me.txtReserveOneLineNotice.SetBackColorChange = True
        Me.txtReserveOneLineNotice.SetEnterToTabTF = False
        Me.txtReserveOneLineNotice.SetForeColor = System.Drawing.Color.Black
        Me.txtReserveOneLineNotice.SetInputAutoComma = False
        Me.txtReserveOneLineNotice.SetInputDecimalPoint = False
        Me.txtReserveOneLineNotice.SetInputMinus = False
        Me.txtReserveOneLineNotice.SetInputNumber = False
        Me.txtReserveOneLineNotice.SetInputPlus = False
        Me.txtReserveOneLineNotice.Size = New System.Drawing.Size(568, 25)
        Me.txtReserveOneLineNotice.TabIndex = 43
        Me.txtReserveOneLineNotice.TextDefault = ""
        '
        'Label42
        '
        Me.Label42.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label42.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.DimGray
        Me.Label42.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label42.Location = New System.Drawing.Point(8, 96)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(104, 24)
        Me.Label42.TabIndex = 42
        Me.Label42.Text = "한줄 공지"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label26.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.DimGray
        Me.Label26.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label26.Location = New System.Drawing.Point(8, 192)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(104, 24)
        Me.Label26.TabIndex = 40
        Me.Label26.Text = "표 크기"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboReserveTableSize
        '
        Me.cboReserveTableSize.BackColor = System.Drawing.SystemColors.Window
        Me.cboReserveTableSize.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboReserveTableSize.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboReserveTableSize.fnSetDefaultTextColor = True
        Me.cboReserveTableSize.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.cboReserveTableSize.ItemHeight = 19
        Me.cboReserveTableSize.Location = New System.Drawing.Point(120, 192)
        Me.cboReserveTableSize.Name = "cboReserveTableSize"
        Me.cboReserveTableSize.Size = New System.Drawing.Size(136, 25)
        Me.cboReserveTableSize.TabIndex = 41
        '
        'chkShowPhoneTF
        '
        Me.chkShowPhoneTF.AutoSize = True
        Me.chkShowPhoneTF.BackColor = System.Drawing.Color.Transparent
        Me.chkShowPhoneTF.Checked = True
        Me.chkShowPhoneTF.EventEnabled = True
        Me.chkShowPhoneTF.fnGetText = "휴대폰"
        Me.chkShowPhoneTF.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkShowPhoneTF.Location = New System.Drawing.Point(376, 288)
        Me.chkShowPhoneTF.Name = "chkShowPhoneTF"
        Me.chkShowPhoneTF.Size = New System.Drawing.Size(72, 24)
        Me.chkShowPhoneTF.TabIndex = 22
        '
        'chkShowUserTF
        '
        Me.chkShowUserTF.AutoSize = True
        Me.chkShowUserTF.BackColor = System.Drawing.Color.Transparent
        Me.chkShowUserTF.Checked = False
        Me.chkShowUserTF.EventEnabled = True
        Me.chkShowUserTF.fnGetText = "담당자"
        Me.chkShowUserTF.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkShowUserTF.Location = New System.Drawing.Point(608, 288)
        Me.chkShowUserTF.Name = "chkShowUserTF"
        Me.chkShowUserTF.Size = New System.Drawing.Size(72, 24)
        Me.chkShowUserTF.TabIndex = 25
        '
        'chkShowProductTF
        '
        Me.chkShowProductTF.AutoSize = True
        Me.chkShowProductTF.BackColor = System.Drawing.Color.Transparent
        Me.chkShowProductTF.Checked = False
        Me.chkShowProductTF.EventEnabled = True
        Me.chkShowProductTF.fnGetText = "예약 상품"
        Me.chkShowProductTF.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkShowProductTF.Location = New System.Drawing.Point(512, 288)
        Me.chkShowProductTF.Name = "chkShowProductTF"
        Me.chkShowProductTF.Size = New System.Drawing.Size(88, 24)
        Me.chkShowProductTF.TabIndex = 24
        '
        'chkShowMemberCountTF
        '
        Me.chkShowMemberCountTF.AutoSize = True
        Me.chkShowMemberCountTF.BackColor = System.Drawing.Color.Transparent
        Me.chkShowMemberCountTF.Checked = False
        Me.chkShowMemberCountTF.EventEnabled = True
        Me.chkShowMemberCountTF.fnGetText = "인원"
        Me.chkShowMemberCountTF.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkShowMemberCountTF.Location = New System.Drawing.Point(448, 288)
        Me.chkShowMemberCountTF.Name = "chkShowMemberCountTF"
        Me.chkShowMemberCountTF.Size = New System.Drawing.Size(72, 24)
        Me.chkShowMemberCountTF.TabIndex = 23
        '
        'chkShowNameTF
        '
        Me.chkShowNameTF.AutoSize = True
        Me.chkShowNameTF.BackColor = System.Drawing.Color.Transparent
        Me.chkShowNameTF.Checked = True
        Me.chkShowNameTF.EventEnabled = True
        Me.chkShowNameTF.fnGetText = "이름"
        Me.chkShowNameTF.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkShowNameTF.Location = New System.Drawing.Point(312, 288)
        Me.chkShowNameTF.Name = "chkShowNameTF"
        Me.chkShowNameTF.Size = New System.Drawing.Size(72, 24)
        Me.chkShowNameTF.TabIndex = 21
        '
        'chkShowTypeTF
        '
        Me.chkShowTypeTF.AutoSize = True
        Me.chkShowTypeTF.BackColor = System.Drawing.Color.Transparent
        Me.chkShowTypeTF.Checked = True
        Me.chkShowTypeTF.EventEnabled = True
        Me.chkShowTypeTF.fnGetText = "유형"
        Me.chkShowTypeTF.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkShowTypeTF.Location = New System.Drawing.Point(248, 288)
        Me.chkShowTypeTF.Name = "chkShowTypeTF"
        Me.chkShowTypeTF.Size = New System.Drawing.Size(72, 24)
        Me.chkShowTypeTF.TabIndex = 20
        '
        'chkShowTimeTF
        '
        Me.chkShowTimeTF.AutoSize = True
        Me.chkShowTimeTF.BackColor = System.Drawing.Color.Transparent
        Me.chkShowTimeTF.Checked = True
        Me.chkShowTimeTF.EventEnabled = True
        Me.chkShowTimeTF.fnGetText = "시간"
        Me.chkShowTimeTF.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkShowTimeTF.Location = New System.Drawing.Point(184, 288)
        Me.chkShowTimeTF.Name = "chkShowTimeTF"
        Me.chkShowTimeTF.Size = New System.Drawing.Size(72, 24)
        Me.chkShowTimeTF.TabIndex = 19
        '
        'chkShowNoTF
        '
        Me.chkShowNoTF.AutoSize = True
        Me.chkShowNoTF.BackColor = System.Drawing.Color.Transparent
        Me.chkShowNoTF.Checked = True
        Me.chkShowNoTF.EventEnabled = True
        Me.chkShowNoTF.fnGetText = "순번"
        Me.chkShowNoTF.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkShowNoTF.Location = New System.Drawing.Point(120, 288)
        Me.chkShowNoTF.Name = "chkShowNoTF"
        Me.chkShowNoTF.Size = New System.Drawing.Size(72, 24)
        Me.chkShowNoTF.TabIndex = 39
        '
        'chkShowPastReserveTF
        '
        Me.chkShowPastReserveTF.AutoSize = True
        Me.chkShowPastReserveTF.BackColor = System.Drawing.Color.Transparent
        Me.chkShowPastReserveTF.Checked = False
        Me.chkShowPastReserveTF.EventEnabled = True
        Me.chkShowPastReserveTF.fnGetText = "지난 예약"
        Me.chkShowPastReserveTF.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkShowPastReserveTF.Location = New System.Drawing.Point(376, 352)
        Me.chkShowPastReserveTF.Name = "chkShowPastReserveTF"
        Me.chkShowPastReserveTF.Size = New System.Drawing.Size(104, 24)
        Me.chkShowPastReserveTF.TabIndex = 38
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label11.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.DimGray
        Me.Label11.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label11.Location = New System.Drawing.Point(8, 384)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(104, 24)
        Me.Label11.TabIndex = 34
        Me.Label11.Text = "기타 설정"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkShowPhoneMaskTF
        '
        Me.chkShowPhoneMaskTF.AutoSize = True
        Me.chkShowPhoneMaskTF.BackColor = System.Drawing.Color.Transparent
        Me.chkShowPhoneMaskTF.Checked = True
        Me.chkShowPhoneMaskTF.EventEnabled = True
        Me.chkShowPhoneMaskTF.fnGetText = "휴대폰 마스킹"
        Me.chkShowPhoneMaskTF.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkShowPhoneMaskTF.Location = New System.Drawing.Point(248, 352)
        Me.chkShowPhoneMaskTF.Name = "chkShowPhoneMaskTF"
        Me.chkShowPhoneMaskTF.Size = New System.Drawing.Size(120, 24)
        Me.chkShowPhoneMaskTF.TabIndex = 32
        '
        'chkShowWaitCountTF
        '
        Me.chkShowWaitCountTF.AutoSize = True
        Me.chkShowWaitCountTF.BackColor = System.Drawing.Color.Transparent
        Me.chkShowWaitCountTF.Checked = True
        Me.chkShowWaitCountTF.EventEnabled = True
        Me.chkShowWaitCountTF.fnGetText = "대기자"
        Me.chkShowWaitCountTF.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkShowWaitCountTF.Location = New System.Drawing.Point(488, 352)
        Me.chkShowWaitCountTF.Name = "chkShowWaitCountTF"
        Me.chkShowWaitCountTF.Size = New System.Drawing.Size(104, 24)
        Me.chkShowWaitCountTF.TabIndex = 33
        '
        'Label131
        '
        Me.Label131.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label131.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label131.ForeColor = System.Drawing.Color.DimGray
        Me.Label131.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label131.Location = New System.Drawing.Point(8, 352)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(104, 24)
        Me.Label131.TabIndex = 30
        Me.Label131.Text = "화면 표시 옵션"
        Me.Label131.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkShowNameMaskTF
        '
        Me.chkShowNameMaskTF.AutoSize = True
        Me.chkShowNameMaskTF.BackColor = System.Drawing.Color.Transparent
        Me.chkShowNameMaskTF.Checked = True
        Me.chkShowNameMaskTF.EventEnabled = True
        Me.chkShowNameMaskTF.fnGetText = "이름 마스킹"
        Me.chkShowNameMaskTF.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkShowNameMaskTF.Location = New System.Drawing.Point(120, 352)
        Me.chkShowNameMaskTF.Name = "chkShowNameMaskTF"
        Me.chkShowNameMaskTF.Size = New System.Drawing.Size(120, 24)
        Me.chkShowNameMaskTF.TabIndex = 31
        '
        'txtReserveCompanyTel
        '
        Me.txtReserveCompanyTel.BackColor = System.Drawing.Color.White
        Me.txtReserveCompanyTel.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtReserveCompanyTel.ForeColor = System.Drawing.Color.Black
        Me.txtReserveCompanyTel.Location = New System.Drawing.Point(120, 160)
        Me.txtReserveCompanyTel.MaxLength = 20
        Me.txtReserveCompanyTel.Name = "txtReserveCompanyTel"
        Me.txtReserveCompanyTel.SetBackColor = System.Drawing.Color.White
        Me.txtReserveCompanyTel.SetBackColorChange = True
        Me.txtReserveCompanyTel.SetEnterToTabTF = False
        Me.txtReserveCompanyTel.SetForeColor = System.Drawing.Color.Black
        Me.txtReserveCompanyTel.SetInputAutoComma = False
        Me.txtReserveCompanyTel.SetInputDecimalPoint = False
        Me.txtReserveCompanyTel.SetInputMinus = False
        Me.txtReserveCompanyTel.SetInputNumber = False
        Me.txtReserveCompanyTel.SetInputPlus = False
        Me.txtReserveCompanyTel.Size = New System.Drawing.Size(328, 25)
        Me.txtReserveCompanyTel.TabIndex = 11
        Me.txtReserveCompanyTel.TextDefault = ""
        '
        'rsReserveCompanyTelColor
        '
        Me.rsReserveCompanyTelColor.BackColor = System.Drawing.Color.Transparent
        Me.rsReserveCompanyTelColor.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.rsReserveCompanyTelColor.Checked = True
        Me.rsReserveCompanyTelColor.fn3rdStatus = False
        Me.rsReserveCompanyTelColor.fnChecked = True
        Me.rsReserveCompanyTelColor.fnSelected = 0
        Me.rsReserveCompanyTelColor.fnSet3rdText = "Center"
        Me.rsReserveCompanyTelColor.fnSet3rdValue = "1"
        Me.rsReserveCompanyTelColor.fnSetOffText = "검정색"
        Me.rsReserveCompanyTelColor.fnSetOffValue = "2"
        Me.rsReserveCompanyTelColor.fnSetOnText = "흰색"
        Me.rsReserveCompanyTelColor.fnSetOnValue = "0"
        Me.rsReserveCompanyTelColor.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.rsReserveCompanyTelColor.Location = New System.Drawing.Point(456, 160)
        Me.rsReserveCompanyTelColor.Name = "rsReserveCompanyTelColor"
        Me.rsReserveCompanyTelColor.Selected = 0
        Me.rsReserveCompanyTelColor.Size = New System.Drawing.Size(136, 24)
        Me.rsReserveCompanyTelColor.TabIndex = 12
        '
        'chkReserveCompanyTelShowTF
        '
        Me.chkReserveCompanyTelShowTF.AutoSize = True
        Me.chkReserveCompanyTelShowTF.BackColor = System.Drawing.Color.Transparent
        Me.chkReserveCompanyTelShowTF.Checked = True
        Me.chkReserveCompanyTelShowTF.EventEnabled = True
        Me.chkReserveCompanyTelShowTF.fnGetText = "화면 표시"
        Me.chkReserveCompanyTelShowTF.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkReserveCompanyTelShowTF.Location = New System.Drawing.Point(600, 160)
        Me.chkReserveCompanyTelShowTF.Name = "chkReserveCompanyTelShowTF"
        Me.chkReserveCompanyTelShowTF.Size = New System.Drawing.Size(88, 24)
        Me.chkReserveCompanyTelShowTF.TabIndex = 13
        '
        'Label129
        '
        Me.Label129.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label129.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label129.ForeColor = System.Drawing.Color.DimGray
        Me.Label129.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label129.Location = New System.Drawing.Point(8, 160)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(104, 24)
        Me.Label129.TabIndex = 10
        Me.Label129.Text = "예약 문의 문구"
        Me.Label129.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtReserveCompanyTitle
        '
        Me.txtReserveCompanyTitle.BackColor = System.Drawing.Color.White
        Me.txtReserveCompanyTitle.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtReserveCompanyTitle.ForeColor = System.Drawing.Color.Black
        Me.txtReserveCompanyTitle.Location = New System.Drawing.Point(120, 64)
        Me.txtReserveCompanyTitle.MaxLength = 20
        Me.txtReserveCompanyTitle.Name = "txtReserveCompanyTitle"
        Me.txtReserveCompanyTitle.SetBackColor = System.Drawing.Color.White
        Me.txtReserveCompanyTitle.SetBackColorChange = True
        Me.txtReserveCompanyTitle.SetEnterToTabTF = False
        Me.txtReserveCompanyTitle.SetForeColor = System.Drawing.Color.Black
        Me.txtReserveCompanyTitle.SetInputAutoComma = False
        Me.txtReserveCompanyTitle.SetInputDecimalPoint = False
        Me.txtReserveCompanyTitle.SetInputMinus = False
        Me.txtReserveCompanyTitle.SetInputNumber = False
        Me.txtReserveCompanyTitle.SetInputPlus = False
        Me.txtReserveCompanyTitle.Size = New System.Drawing.Size(568, 25)
        Me.txtReserveCompanyTitle.TabIndex = 3
        Me.txtReserveCompanyTitle.TextDefault = ""
        '
        'Label125
        '
        Me.Label125.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label125.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label125.ForeColor = System.Drawing.Color.DimGray
        Me.Label125.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label125.Location = New System.Drawing.Point(8, 128)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(104, 24)
        Me.Label125.TabIndex = 6
        Me.Label125.Text = "예약 현황 문구"
        Me.Label125.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label126
        '
        Me.Label126.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label126.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label126.ForeColor = System.Drawing.Color.DimGray
        Me.Label126.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label126.Location = New System.Drawing.Point(8, 288)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(104, 24)
        Me.Label126.TabIndex = 18
        Me.Label126.Text = "표시 옵션"
        Me.Label126.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkReserveKioskTitleShowTF
        '
        Me.chkReserveKioskTitleShowTF.AutoSize = True
        Me.chkReserveKioskTitleShowTF.BackColor = System.Drawing.Color.Transparent
        Me.chkReserveKioskTitleShowTF.Checked = True
        Me.chkReserveKioskTitleShowTF.EventEnabled = True
        Me.chkReserveKioskTitleShowTF.fnGetText = "화면 표시"
        Me.chkReserveKioskTitleShowTF.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkReserveKioskTitleShowTF.Location = New System.Drawing.Point(600, 128)
        Me.chkReserveKioskTitleShowTF.Name = "chkReserveKioskTitleShowTF"
        Me.chkReserveKioskTitleShowTF.Size = New System.Drawing.Size(88, 24)
        Me.chkReserveKioskTitleShowTF.TabIndex = 9
        '
        'txtReserveKioskTitle
        '
        Me.txtReserveKioskTitle.BackColor = System.Drawing.Color.White
        Me.txtReserveKioskTitle.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtReserveKioskTitle.ForeColor = System.Drawing.Color.Black
        Me.txtReserveKioskTitle.Location = New System.Drawing.Point(120, 128)
        Me.txtReserveKioskTitle.MaxLength = 20
        Me.txtReserveKioskTitle.Name = "txtReserveKioskTitle"
        Me.txtReserveKioskTitle.SetBackColor = System.Drawing.Color.White
        Me.txtReserveKioskTitle.SetBackColorChange = True
        Me.txtReserveKioskTitle.SetEnterToTabTF = False
        Me.txtReserveKioskTitle.SetForeColor = System.Drawing.Color.Black
        Me.txtReserveKioskTitle.SetInputAutoComma = False
        Me.txtReserveKioskTitle.SetInputDecimalPoint = False
        Me.txtReserveKioskTitle.SetInputMinus = False
        Me.txtReserveKioskTitle.SetInputNumber = False
        Me.txtReserveKioskTitle.SetInputPlus = False
        Me.txtReserveKioskTitle.Size = New System.Drawing.Size(328, 25)
        Me.txtReserveKioskTitle.TabIndex = 7
        Me.txtReserveKioskTitle.TextDefault = ""
        '
        'Label128
        '
        Me.Label128.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label128.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label128.ForeColor = System.Drawing.Color.DimGray
        Me.Label128.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label128.Location = New System.Drawing.Point(8, 64)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(104, 24)
        Me.Label128.TabIndex = 2
        Me.Label128.Text = "타이틀 문구"
        Me.Label128.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'rsReserveKioskTitleColor
        '
        Me.rsReserveKioskTitleColor.BackColor = System.Drawing.Color.Transparent
        Me.rsReserveKioskTitleColor.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.rsReserveKioskTitleColor.Checked = True
        Me.rsReserveKioskTitleColor.fn3rdStatus = False
        Me.rsReserveKioskTitleColor.fnChecked = True
        Me.rsReserveKioskTitleColor.fnSelected = 0
        Me.rsReserveKioskTitleColor.fnSet3rdText = "Center"
        Me.rsReserveKioskTitleColor.fnSet3rdValue = "1"
        Me.rsReserveKioskTitleColor.fnSetOffText = "검정색"
        Me.rsReserveKioskTitleColor.fnSetOffValue = "2"
        Me.rsReserveKioskTitleColor.fnSetOnText = "흰색"
        Me.rsReserveKioskTitleColor.fnSetOnValue = "0"
        Me.rsReserveKioskTitleColor.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.rsReserveKioskTitleColor.Location = New System.Drawing.Point(456, 128)
        Me.rsReserveKioskTitleColor.Name = "rsReserveKioskTitleColor"
        Me.rsReserveKioskTitleColor.Selected = 0
        Me.rsReserveKioskTitleColor.Size = New System.Drawing.Size(136, 24)
        Me.rsReserveKioskTitleColor.TabIndex = 8
        '
        'chkReserveKioskAutoStart
        '
        Me.chkReserveKioskAutoStart.AutoSize = True
        Me.chkReserveKioskAutoStart.BackColor = System.Drawing.Color.Transparent
        Me.chkReserveKioskAutoStart.Checked = False
        Me.chkReserveKioskAutoStart.EventEnabled = True
        Me.chkReserveKioskAutoStart.fnGetText = "키오스크 자동 실행"
        Me.chkReserveKioskAutoStart.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkReserveKioskAutoStart.Location = New System.Drawing.Point(120, 384)
        Me.chkReserveKioskAutoStart.Name = "chkReserveKioskAutoStart"
        Me.chkReserveKioskAutoStart.Size = New System.Drawing.Size(184, 24)
        Me.chkReserveKioskAutoStart.TabIndex = 35
        '
        'cboReserveTableColor
        '
        Me.cboReserveTableColor.BackColor = System.Drawing.SystemColors.Window
        Me.cboReserveTableColor.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboReserveTableColor.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboReserveTableColor.fnSetDefaultTextColor = True
        Me.cboReserveTableColor.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.cboReserveTableColor.ItemHeight = 19
        Me.cboReserveTableColor.Location = New System.Drawing.Point(120, 256)
        Me.cboReserveTableColor.Name = "cboReserveTableColor"
        Me.cboReserveTableColor.Size = New System.Drawing.Size(136, 25)
        Me.cboReserveTableColor.TabIndex = 17
        '
        'chkReserveKioskTaskBar
        '
        Me.chkReserveKioskTaskBar.AutoSize = True
        Me.chkReserveKioskTaskBar.BackColor = System.Drawing.Color.Transparent
        Me.chkReserveKioskTaskBar.Checked = False
        Me.chkReserveKioskTaskBar.EventEnabled = True
        Me.chkReserveKioskTaskBar.fnGetText = "작업표시줄 표시"
        Me.chkReserveKioskTaskBar.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkReserveKioskTaskBar.Location = New System.Drawing.Point(120, 416)
        Me.chkReserveKioskTaskBar.Name = "chkReserveKioskTaskBar"
        Me.chkReserveKioskTaskBar.Size = New System.Drawing.Size(184, 24)
        Me.chkReserveKioskTaskBar.TabIndex = 36
        '
        'Label132
        '
        Me.Label132.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label132.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label132.ForeColor = System.Drawing.Color.DimGray
        Me.Label132.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label132.Location = New System.Drawing.Point(8, 256)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(104, 24)
        Me.Label132.TabIndex = 16
        Me.Label132.Text = "표 색상"
        Me.Label132.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkReserveKioskTopMost
        '
        Me.chkReserveKioskTopMost.AutoSize = True
        Me.chkReserveKioskTopMost.BackColor = System.Drawing.Color.Transparent
        Me.chkReserveKioskTopMost.Checked = False
        Me.chkReserveKioskTopMost.EventEnabled = True
        Me.chkReserveKioskTopMost.fnGetText = "항상 위"
        Me.chkReserveKioskTopMost.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkReserveKioskTopMost.Location = New System.Drawing.Point(120, 448)
        Me.chkReserveKioskTopMost.Name = "chkReserveKioskTopMost"
        Me.chkReserveKioskTopMost.Size = New System.Drawing.Size(184, 24)
        Me.chkReserveKioskTopMost.TabIndex = 37
        '
        'btnOpenBackFileReserve
        '
        Me.btnOpenBackFileReserve.Enabled = False
        Me.btnOpenBackFileReserve.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnOpenBackFileReserve.ForeColor = System.Drawing.Color.Black
        Me.btnOpenBackFileReserve.Location = New System.Drawing.Point(600, 320)
        Me.btnOpenBackFileReserve.Name = "btnOpenBackFileReserve"
        Me.btnOpenBackFileReserve.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Flat_Gray_Small
        Me.btnOpenBackFileReserve.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnOpenBackFileReserve.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnOpenBackFileReserve.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnOpenBackFileReserve.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnOpenBackFileReserve.SetFocusMark = True
        Me.btnOpenBackFileReserve.SetImageXGap = 0
        Me.btnOpenBackFileReserve.SetImageYGap = 0
        Me.btnOpenBackFileReserve.SetLeftRounding = True
        Me.btnOpenBackFileReserve.SetOnOff = True
        Me.btnOpenBackFileReserve.SetRightRounding = True
        Me.btnOpenBackFileReserve.SetSubTextMode = False
        Me.btnOpenBackFileReserve.SetXGap = 0
        Me.btnOpenBackFileReserve.SetYGap = 0
        Me.btnOpenBackFileReserve.Size = New System.Drawing.Size(88, 24)
        Me.btnOpenBackFileReserve.TabIndex = 29
        Me.btnOpenBackFileReserve.Text = "파일 찾기"
        Me.btnOpenBackFileReserve.UseVisualStyleBackColor = True
        '
        'cboReserveKioskBackType
        '
        Me.cboReserveKioskBackType.BackColor = System.Drawing.SystemColors.Window
        Me.cboReserveKioskBackType.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboReserveKioskBackType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboReserveKioskBackType.fnSetDefaultTextColor = True
        Me.cboReserveKioskBackType.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.cboReserveKioskBackType.ItemHeight = 19
        Me.cboReserveKioskBackType.Location = New System.Drawing.Point(120, 320)
        Me.cboReserveKioskBackType.Name = "cboReserveKioskBackType"
        Me.cboReserveKioskBackType.Size = New System.Drawing.Size(136, 25)
        Me.cboReserveKioskBackType.TabIndex = 27
        '
        'Label133
        '
        Me.Label133.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label133.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label133.ForeColor = System.Drawing.Color.DimGray
        Me.Label133.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label133.Location = New System.Drawing.Point(8, 224)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(104, 24)
        Me.Label133.TabIndex = 14
        Me.Label133.Text = "표 정렬"
        Me.Label133.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label134
        '
        Me.Label134.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label134.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label134.ForeColor = System.Drawing.Color.DimGray
        Me.Label134.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label134.Location = New System.Drawing.Point(8, 320)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(104, 24)
        Me.Label134.TabIndex = 26
        Me.Label134.Text = "배경 화면"
        Me.Label134.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboReserveTableAlign
        '
        Me.cboReserveTableAlign.BackColor = System.Drawing.SystemColors.Window
        Me.cboReserveTableAlign.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboReserveTableAlign.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboReserveTableAlign.fnSetDefaultTextColor = True
        Me.cboReserveTableAlign.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.cboReserveTableAlign.ItemHeight = 19
        Me.cboReserveTableAlign.Location = New System.Drawing.Point(120, 224)
        Me.cboReserveTableAlign.Name = "cboReserveTableAlign"
        Me.cboReserveTableAlign.Size = New System.Drawing.Size(136, 25)
        Me.cboReserveTableAlign.TabIndex = 15
        '
        'txtReserveKioskBackUserFile
        '
        Me.txtReserveKioskBackUserFile.BackColor = System.Drawing.Color.White
        Me.txtReserveKioskBackUserFile.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtReserveKioskBackUserFile.ForeColor = System.Drawing.Color.Black
        Me.txtReserveKioskBackUserFile.Location = New System.Drawing.Point(264, 320)
        Me.txtReserveKioskBackUserFile.MaxLength = 10
        Me.txtReserveKioskBackUserFile.Name = "txtReserveKioskBackUserFile"
        Me.txtReserveKioskBackUserFile.ReadOnly = True
        Me.txtReserveKioskBackUserFile.SetBackColor = System.Drawing.Color.White
        Me.txtReserveKioskBackUserFile.SetBackColorChange = True
        Me.txtReserveKioskBackUserFile.SetEnterToTabTF = False
        Me.txtReserveKioskBackUserFile.SetForeColor = System.Drawing.Color.Black
        Me.txtReserveKioskBackUserFile.SetInputAutoComma = False
        Me.txtReserveKioskBackUserFile.SetInputDecimalPoint = False
        Me.txtReserveKioskBackUserFile.SetInputMinus = False
        Me.txtReserveKioskBackUserFile.SetInputNumber = False
        Me.txtReserveKioskBackUserFile.SetInputPlus = False
        Me.txtReserveKioskBackUserFile.Size = New System.Drawing.Size(328, 25)
        Me.txtReserveKioskBackUserFile.TabIndex = 28
        Me.txtReserveKioskBackUserFile.TabStop = False
    End Sub


End Class
