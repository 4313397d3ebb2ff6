Partial Class frmConfigSystem
    Inherits RenriLia.frm00ShowDialog

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Me.txtOutReserveUrl.MaxLength = 40
        Me.txtOutReserveUrl.Name = "txtOutReserveUrl"
        Me.txtOutReserveUrl.SetBackColor = System.Drawing.Color.White
        Me.txtOutReserveUrl.SetBackColorChange = True
        Me.txtOutReserveUrl.SetEnterToTabTF = False
        Me.txtOutReserveUrl.SetForeColor = System.Drawing.Color.Black
        Me.txtOutReserveUrl.SetInputAutoComma = False
        Me.txtOutReserveUrl.SetInputDecimalPoint = False
        Me.txtOutReserveUrl.SetInputMinus = False
        Me.txtOutReserveUrl.SetInputNumber = False
        Me.txtOutReserveUrl.SetInputPlus = False
        Me.txtOutReserveUrl.Size = New System.Drawing.Size(152, 25)
        Me.txtOutReserveUrl.TabIndex = 5
        Me.txtOutReserveUrl.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtOutReserveUrl.TextDefault = ""
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label3.ForeColor = System.Drawing.Color.DimGray
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(0, 40)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(104, 24)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "비타홈 주소"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.White
        Me.Label5.Font = New System.Drawing.Font("맑은 고딕", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.Location = New System.Drawing.Point(112, 41)
        Me.Label5.Name = "Label5"
        Me.Label5.Padding = New System.Windows.Forms.Padding(0, 0, 0, 2)
        Me.Label5.Size = New System.Drawing.Size(160, 23)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "http://reserve.example/"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnOutReserveUrlDupliCheck
        '
        Me.btnOutReserveUrlDupliCheck.BackColor = System.Drawing.Color.White
        Me.btnOutReserveUrlDupliCheck.ForeColor = System.Drawing.Color.Black
        Me.btnOutReserveUrlDupliCheck.Location = New System.Drawing.Point(400, 40)
        Me.btnOutReserveUrlDupliCheck.Name = "btnOutReserveUrlDupliCheck"
        Me.btnOutReserveUrlDupliCheck.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Flat_Normal_GrayOutline_DarkGray
        Me.btnOutReserveUrlDupliCheck.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnOutReserveUrlDupliCheck.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnOutReserveUrlDupliCheck.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnOutReserveUrlDupliCheck.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnOutReserveUrlDupliCheck.SetFocusMark = True
        Me.btnOutReserveUrlDupliCheck.SetImageXGap = 0
        Me.btnOutReserveUrlDupliCheck.SetImageYGap = 0
        Me.btnOutReserveUrlDupliCheck.SetLeftRounding = True
        Me.btnOutReserveUrlDupliCheck.SetOnOff = True
        Me.btnOutReserveUrlDupliCheck.SetRightRounding = True
        Me.btnOutReserveUrlDupliCheck.SetSubTextMode = False
        Me.btnOutReserveUrlDupliCheck.SetXGap = 0
        Me.btnOutReserveUrlDupliCheck.SetYGap = 0
        Me.btnOutReserveUrlDupliCheck.Size = New System.Drawing.Size(88, 24)
        Me.btnOutReserveUrlDupliCheck.TabIndex = 6
        Me.btnOutReserveUrlDupliCheck.Text = "중복 확인"
        Me.btnOutReserveUrlDupliCheck.UseVisualStyleBackColor = False
        '
        'lblSmtpHelp
        '
        Me.lblSmtpHelp.BackColor = System.Drawing.Color.Transparent
        Me.lblSmtpHelp.fnSetText = "주소는 한번 설정 후 변경할 수 없습니다."
        Me.lblSmtpHelp.Location = New System.Drawing.Point(112, 72)
        Me.lblSmtpHelp.Name = "lblSmtpHelp"
        Me.lblSmtpHelp.Size = New System.Drawing.Size(568, 24)
        Me.lblSmtpHelp.TabIndex = 9
        Me.lblSmtpHelp.TabStop = False
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label11.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.DimGray
        Me.Label11.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label11.Location = New System.Drawing.Point(0, 104)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(104, 24)
        Me.Label11.TabIndex = 17
        Me.Label11.Text = "알림 사항"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtNoticeMent
        '
        Me.txtNoticeMent.AcceptsReturn = True
        Me.txtNoticeMent.BackColor = System.Drawing.Color.White
        Me.txtNoticeMent.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtNoticeMent.ForeColor = System.Drawing.Color.Black
        Me.txtNoticeMent.Location = New System.Drawing.Point(112, 104)
        Me.txtNoticeMent.MaxLength = 800
        Me.txtNoticeMent.Multiline = True
        Me.txtNoticeMent.Name = "txtNoticeMent"
        Me.txtNoticeMent.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtNoticeMent.SetBackColor = System.Drawing.Color.White
        Me.txtNoticeMent.SetBackColorChange = True
        Me.txtNoticeMent.SetEnterToTabTF = False
        Me.txtNoticeMent.SetForeColor = System.Drawing.Color.Black
        Me.txtNoticeMent.SetInputAutoComma = False
        Me.txtNoticeMent.SetInputDecimalPoint = False
        Me.txtNoticeMent.SetInputMinus = False
        Me.txtNoticeMent.SetInputNumber = False
        Me.txtNoticeMent.SetInputPlus = False
        Me.txtNoticeMent.Size = New System.Drawing.Size(568, 72)
        Me.txtNoticeMent.TabIndex = 18
        Me.txtNoticeMent.TextDefault = ""
        '
        'chkVitaHomeTF
        '
        Me.chkVitaHomeTF.BackColor = System.Drawing.Color.Transparent
        Me.chkVitaHomeTF.Checked = False
        Me.chkVitaHomeTF.EventEnabled = True
        Me.chkVitaHomeTF.fnGetText = "사용"
        Me.chkVitaHomeTF.Location = New System.Drawing.Point(120, 64)
        Me.chkVitaHomeTF.Name = "chkVitaHomeTF"
        Me.chkVitaHomeTF.Size = New System.Drawing.Size(150, 24)
        Me.chkVitaHomeTF.TabIndex = 3
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label12.ForeColor = System.Drawing.Color.DimGray
        Me.Label12.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label12.Location = New System.Drawing.Point(8, 64)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(104, 24)
        Me.Label12.TabIndex = 2
        Me.Label12.Text = "비타홈 사용"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.Label14.Text = "비타홈 서비스는 간단하게 홈페이지를 생성하고 예약 접수 등의 서비스를 할 수 있습니다."
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.Label44.Text = "비타홈 설정"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlKiosk
        '
        Me.pnlKiosk.Controls.Add(Me.Label40)
        Me.pnlKiosk.Controls.Add(Me.cboPaymentTableAlign)
        Me.pnlKiosk.Controls.Add(Me.RcCommentLabel2)
        Me.pnlKiosk.Controls.Add(Me.Label35)
        Me.pnlKiosk.Controls.Add(Me.chkKeypadHiddenTF)
        Me.pnlKiosk.Controls.Add(Me.txtFooterTitle)
        Me.pnlKiosk.Controls.Add(Me.Label29)
        Me.pnlKiosk.Controls.Add(Me.Label25)
        Me.pnlKiosk.Controls.Add(Me.chkShowPointTF)
        Me.pnlKiosk.Controls.Add(Me.Label26)
        Me.pnlKiosk.Controls.Add(Me.cboPaymentTableSize)
        Me.pnlKiosk.Controls.Add(Me.chkKioskTopMost)
        Me.pnlKiosk.Controls.Add(Me.chkKioskTaskBar)
        Me.pnlKiosk.Controls.Add(Me.txtOneLineNotice)
        Me.pnlKiosk.Controls.Add(Me.Label27)
        Me.pnlKiosk.Controls.Add(Me.Label32)
        Me.pnlKiosk.Controls.Add(Me.txtKioskTitle)
        Me.pnlKiosk.Controls.Add(Me.Label101)
        Me.pnlKiosk.Controls.Add(Me.chkKioskAutoStart)
        Me.pnlKiosk.Controls.Add(Me.btnOpenBackFile)
        Me.pnlKiosk.Controls.Add(Me.cboKioskBackType)
        Me.pnlKiosk.Controls.Add(Me.Label36)
        Me.pnlKiosk.Controls.Add(Me.txtKioskBackUserFile)
        Me.pnlKiosk.Controls.Add(Me.Label38)
        Me.pnlKiosk.Controls.Add(Me.Label39)
        Me.pnlKiosk.Controls.Add(Me.chkShowMemberNameTF)
        Me.pnlKiosk.fnSetDiameter = 0
        Me.pnlKiosk.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.pnlKiosk.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.pnlKiosk.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.pnlKiosk.Location = New System.Drawing.Point(208, 8)
        Me.pnlKiosk.Name = "pnlKiosk"
        Me.pnlKiosk.Size = New System.Drawing.Size(696, 496)
        Me.pnlKiosk.TabIndex = 0
        Me.pnlKiosk.Visible = False
        '
        'Label40
        '
        Me.Label40.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label40.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.DimGray
        Me.Label40.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label40.Location = New System.Drawing.Point(8, 192)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(104, 24)
        Me.Label40.TabIndex = 10
        Me.Label40.Text = "표 정렬"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboPaymentTableAlign
        '
        Me.cboPaymentTableAlign.BackColor = System.Drawing.SystemColors.Window
        Me.cboPaymentTableAlign.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboPaymentTableAlign.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPaymentTableAlign.fnSetDefaultTextColor = True
        Me.cboPaymentTableAlign.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.cboPaymentTableAlign.ItemHeight = 19
        Me.cboPaymentTableAlign.Location = New System.Drawing.Point(120, 192)
        Me.cboPaymentTableAlign.Name = "cboPaymentTableAlign"
        Me.cboPaymentTableAlign.Size = New System.Drawing.Size(136, 25)
        Me.cboPaymentTableAlign.TabIndex = 11
        '
        'RcCommentLabel2
        '
        Me.RcCommentLabel2.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel2.fnSetText = "결제 대기 상태일때 표를 숨겨 배경 이미지를 보여줍니다."
        Me.RcCommentLabel2.Location = New System.Drawing.Point(120, 256)
        Me.RcCommentLabel2.Name = "RcCommentLabel2"
        Me.RcCommentLabel2.Size = New System.Drawing.Size(568, 24)
        Me.RcCommentLabel2.TabIndex = 14
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label35.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.DimGray
        Me.Label35.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label35.Location = New System.Drawing.Point(8, 224)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(104, 24)
        Me.Label35.TabIndex = 12
        Me.Label35.Text = "표 숨김"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkKeypadHiddenTF
        '
        Me.chkKeypadHiddenTF.AutoSize = True
        Me.chkKeypadHiddenTF.BackColor = System.Drawing.Color.Transparent
        Me.chkKeypadHiddenTF.Checked = False
        Me.chkKeypadHiddenTF.EventEnabled = True
        Me.chkKeypadHiddenTF.fnGetText = "자동 숨김 사용"
        Me.chkKeypadHiddenTF.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkKeypadHiddenTF.Location = New System.Drawing.Point(120, 224)
        Me.chkKeypadHiddenTF.Name = "chkKeypadHiddenTF"
        Me.chkKeypadHiddenTF.Size = New System.Drawing.Size(128, 24)
        Me.chkKeypadHiddenTF.TabIndex = 13
        '
        'txtFooterTitle
        '
        Me.txtFooterTitle.BackColor = System.Drawing.Color.White
        Me.txtFooterTitle.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtFooterTitle.ForeColor = System.Drawing.Color.Black
        Me.txtFooterTitle.Location = New System.Drawing.Point(120, 128)
        Me.txtFooterTitle.MaxLength = 100
        Me.txtFooterTitle.Name = "txtFooterTitle"
        Me.txtFooterTitle.SetBackColor = System.Drawing.Color.White
        Me.txtFooterTitle.SetBackColorChange = True
        Me.txtFooterTitle.SetEnterToTabTF = False
        Me.txtFooterTitle.SetForeColor = System.Drawing.Color.Black
        Me.txtFooterTitle.SetInputAutoComma = False
        Me.txtFooterTitle.SetInputDecimalPoint = False
        Me.txtFooterTitle.SetInputMinus = False
        Me.txtFooterTitle.SetInputNumber = False
        Me.txtFooterTitle.SetInputPlus = False
        Me.txtFooterTitle.Size = New System.Drawing.Size(568, 25)
        Me.txtFooterTitle.TabIndex = 7
        Me.txtFooterTitle.TextDefault = ""
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label29.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.DimGray
        Me.Label29.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label29.Location = New System.Drawing.Point(8, 128)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(104, 24)
        Me.Label29.TabIndex = 6
        Me.Label29.Text = "하단 문구"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label25.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.DimGray
        Me.Label25.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label25.Location = New System.Drawing.Point(8, 320)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(104, 24)
        Me.Label25.TabIndex = 19
        Me.Label25.Text = "화면 표시 옵션"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkShowPointTF
        '
        Me.chkShowPointTF.AutoSize = True
        Me.chkShowPointTF.BackColor = System.Drawing.Color.Transparent
        Me.chkShowPointTF.Checked = True
        Me.chkShowPointTF.EventEnabled = True
        Me.chkShowPointTF.fnGetText = "회원 현재 포인트"
        Me.chkShowPointTF.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkShowPointTF.Location = New System.Drawing.Point(224, 320)
        Me.chkShowPointTF.Name = "chkShowPointTF"
        Me.chkShowPointTF.Size = New System.Drawing.Size(144, 24)
        Me.chkShowPointTF.TabIndex = 21
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label26.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.DimGray
        Me.Label26.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label26.Location = New System.Drawing.Point(8, 160)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(104, 24)
        Me.Label26.TabIndex = 8
        Me.Label26.Text = "표 크기"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboPaymentTableSize
        '
        Me.cboPaymentTableSize.BackColor = System.Drawing.SystemColors.Window
        Me.cboPaymentTableSize.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboPaymentTableSize.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPaymentTableSize.fnSetDefaultTextColor = True
        Me.cboPaymentTableSize.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.cboPaymentTableSize.ItemHeight = 19
        Me.cboPaymentTableSize.Location = New System.Drawing.Point(120, 160)
        Me.cboPaymentTableSize.Name = "cboPaymentTableSize"
        Me.cboPaymentTableSize.Size = New System.Drawing.Size(136, 25)
        Me.cboPaymentTableSize.TabIndex = 9
        '
        'chkKioskTopMost
        '
        Me.chkKioskTopMost.AutoSize = True
        Me.chkKioskTopMost.BackColor = System.Drawing.Color.Transparent
        Me.chkKioskTopMost.Checked = False
        Me.chkKioskTopMost.EventEnabled = True
        Me.chkKioskTopMost.fnGetText = "항상 위"
        Me.chkKioskTopMost.Location = New System.Drawing.Point(120, 416)
        Me.chkKioskTopMost.Name = "chkKioskTopMost"
        Me.chkKioskTopMost.Size = New System.Drawing.Size(184, 24)
        Me.chkKioskTopMost.TabIndex = 25
        '
        'chkKioskTaskBar
        '
        Me.chkKioskTaskBar.AutoSize = True
        Me.chkKioskTaskBar.BackColor = System.Drawing.Color.Transparent
        Me.chkKioskTaskBar.Checked = False
        Me.chkKioskTaskBar.EventEnabled = True
        Me.chkKioskTaskBar.fnGetText = "작업표시줄 표시"
        Me.chkKioskTaskBar.Location = New System.Drawing.Point(120, 384)
        Me.chkKioskTaskBar.Name = "chkKioskTaskBar"
        Me.chkKioskTaskBar.Size = New System.Drawing.Size(184, 24)
        Me.chkKioskTaskBar.TabIndex = 24
        '
        'txtOneLineNotice
        '
        Me.txtOneLineNotice.BackColor = System.Drawing.Color.White
        Me.txtOneLineNotice.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtOneLineNotice.ForeColor = System.Drawing.Color.Black
        Me.txtOneLineNotice.Location = New System.Drawing.Point(120, 96)
        Me.txtOneLineNotice.MaxLength = 100
        Me.txtOneLineNotice.Name = "txtOneLineNotice"
        Me.txtOneLineNotice.SetBackColor = System.Drawing.Color.White
        Me.txtOneLineNotice.SetBackColorChange = True
        Me.txtOneLineNotice.SetEnterToTabTF = False
        Me.txtOneLineNotice.SetForeColor = System.Drawing.Color.Black
        Me.txtOneLineNotice.SetInputAutoComma = False
        Me.txtOneLineNotice.SetInputDecimalPoint = False
        Me.txtOneLineNotice.SetInputMinus = False
        Me.txtOneLineNotice.SetInputNumber = False
        Me.txtOneLineNotice.SetInputPlus = False
        Me.txtOneLineNotice.Size = New System.Drawing.Size(568, 25)
        Me.txtOneLineNotice.TabIndex = 5
        Me.txtOneLineNotice.TextDefault = ""
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label27.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.DimGray
        Me.Label27.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label27.Location = New System.Drawing.Point(8, 96)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(104, 24)
        Me.Label27.TabIndex = 4
        Me.Label27.Text = "한줄 공지"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label32.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.DimGray
        Me.Label32.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label32.Location = New System.Drawing.Point(8, 352)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(104, 24)
        Me.Label32.TabIndex = 22
        Me.Label32.Text = "옵션"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtKioskTitle
        '
        Me.txtKioskTitle.BackColor = System.Drawing.Color.White
        Me.txtKioskTitle.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtKioskTitle.ForeColor = System.Drawing.Color.Black
        Me.txtKioskTitle.Location = New System.Drawing.Point(120, 64)
        Me.txtKioskTitle.MaxLength = 20
        Me.txtKioskTitle.Name = "txtKioskTitle"
        Me.txtKioskTitle.SetBackColor = System.Drawing.Color.White
        Me.txtKioskTitle.SetBackColorChange = True
        Me.txtKioskTitle.SetEnterToTabTF = False
        Me.txtKioskTitle.SetForeColor = System.Drawing.Color.Black
        Me.txtKioskTitle.SetInputAutoComma = False
        Me.txtKioskTitle.SetInputDecimalPoint = False
        Me.txtKioskTitle.SetInputMinus = False
        Me.txtKioskTitle.SetInputNumber = False
        Me.txtKioskTitle.SetInputPlus = False
        Me.txtKioskTitle.Size = New System.Drawing.Size(568, 25)
        Me.txtKioskTitle.TabIndex = 3
        Me.txtKioskTitle.TextDefault = ""
        '
        'Label101
        '
        Me.Label101.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label101.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label101.ForeColor = System.Drawing.Color.DimGray
        Me.Label101.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label101.Location = New System.Drawing.Point(8, 64)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(104, 24)
        Me.Label101.TabIndex = 2
        Me.Label101.Text = "타이틀 문구"
        Me.Label101.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkKioskAutoStart
        '
        Me.chkKioskAutoStart.AutoSize = True
        Me.chkKioskAutoStart.BackColor = System.Drawing.Color.Transparent
        Me.chkKioskAutoStart.Checked = False
        Me.chkKioskAutoStart.EventEnabled = True
        Me.chkKioskAutoStart.fnGetText = "키오스크 자동 실행"
        Me.chkKioskAutoStart.Location = New System.Drawing.Point(120, 352)
        Me.chkKioskAutoStart.Name = "chkKioskAutoStart"
        Me.chkKioskAutoStart.Size = New System.Drawing.Size(184, 24)
        Me.chkKioskAutoStart.TabIndex = 23
        '
        'btnOpenBackFile
        '
        Me.btnOpenBackFile.Enabled = False
        Me.btnOpenBackFile.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnOpenBackFile.ForeColor = System.Drawing.Color.Black
        Me.btnOpenBackFile.Location = New System.Drawing.Point(600, 288)
        Me.btnOpenBackFile.Name = "btnOpenBackFile"
        Me.btnOpenBackFile.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Flat_Normal_GrayOutline_DarkGray
        Me.btnOpenBackFile.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnOpenBackFile.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnOpenBackFile.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnOpenBackFile.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnOpenBackFile.SetFocusMark = True
        Me.btnOpenBackFile.SetImageXGap = 0
        Me.btnOpenBackFile.SetImageYGap = 0
        Me.btnOpenBackFile.SetLeftRounding = True
        Me.btnOpenBackFile.SetOnOff = True
        Me.btnOpenBackFile.SetRightRounding = True
        Me.btnOpenBackFile.SetSubTextMode = False
        Me.btnOpenBackFile.SetXGap = 0
        Me.btnOpenBackFile.SetYGap = 0
        Me.btnOpenBackFile.Size = New System.Drawing.Size(88, 24)
        Me.btnOpenBackFile.TabIndex = 18
        Me.btnOpenBackFile.Text = "파일 찾기"
        Me.btnOpenBackFile.UseVisualStyleBackColor = True
        '
        'cboKioskBackType
        '
        Me.cboKioskBackType.BackColor = System.Drawing.SystemColors.Window
        Me.cboKioskBackType.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboKioskBackType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboKioskBackType.fnSetDefaultTextColor = True
        Me.cboKioskBackType.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.cboKioskBackType.ItemHeight = 19
        Me.cboKioskBackType.Location = New System.Drawing.Point(120, 288)
        Me.cboKioskBackType.Name = "cboKioskBackType"
        Me.cboKioskBackType.Size = New System.Drawing.Size(136, 25)
        Me.cboKioskBackType.TabIndex = 16
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label36.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.DimGray
        Me.Label36.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label36.Location = New System.Drawing.Point(8, 288)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(104, 24)
        Me.Label36.TabIndex = 15
        Me.Label36.Text = "배경 화면"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtKioskBackUserFile
        '
        Me.txtKioskBackUserFile.BackColor = System.Drawing.Color.White
        Me.txtKioskBackUserFile.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtKioskBackUserFile.ForeColor = System.Drawing.Color.Black
        Me.txtKioskBackUserFile.Location = New System.Drawing.Point(264, 288)
        Me.txtKioskBackUserFile.MaxLength = 10
        Me.txtKioskBackUserFile.Name = "txtKioskBackUserFile"
        Me.txtKioskBackUserFile.ReadOnly = True
        Me.txtKioskBackUserFile.SetBackColor = System.Drawing.Color.White
        Me.txtKioskBackUserFile.SetBackColorChange = True
        Me.txtKioskBackUserFile.SetEnterToTabTF = False
        Me.txtKioskBackUserFile.SetForeColor = System.Drawing.Color.Black
        Me.txtKioskBackUserFile.SetInputAutoComma = False
        Me.txtKioskBackUserFile.SetInputDecimalPoint = False
        Me.txtKioskBackUserFile.SetInputMinus = False
        Me.txtKioskBackUserFile.SetInputNumber = False
        Me.txtKioskBackUserFile.SetInputPlus = False
        Me.txtKioskBackUserFile.Size = New System.Drawing.Size(328, 25)
        Me.txtKioskBackUserFile.TabIndex = 17
        Me.txtKioskBackUserFile.TabStop = False
        Me.txtKioskBackUserFile.TextDefault = ""
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.Color.Transparent
        Me.Label38.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.Label38.ForeColor = System.Drawing.Color.DimGray
        Me.Label38.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label38.Location = New System.Drawing.Point(8, 32)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(680, 23)
        Me.Label38.TabIndex = 1
        Me.Label38.Text = "판매 등록시 판매할 제품을 고객용 화면으로 표시합니다."
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label39
        '
        Me.Label39.BackColor = System.Drawing.Color.Transparent
        Me.Label39.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label39.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label39.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label39.Location = New System.Drawing.Point(8, 8)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(680, 23)
        Me.Label39.TabIndex = 0
        Me.Label39.Text = "판매 키오스크"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkShowMemberNameTF
        '
        Me.chkShowMemberNameTF.AutoSize = True
        Me.chkShowMemberNameTF.BackColor = System.Drawing.Color.Transparent
        Me.chkShowMemberNameTF.Checked = True
        Me.chkShowMemberNameTF.EventEnabled = True
        Me.chkShowMemberNameTF.fnGetText = "회원 이름"
        Me.chkShowMemberNameTF.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkShowMemberNameTF.Location = New System.Drawing.Point(120, 320)
        Me.chkShowMemberNameTF.Name = "chkShowMemberNameTF"
        Me.chkShowMemberNameTF.Size = New System.Drawing.Size(104, 24)
        Me.chkShowMemberNameTF.TabIndex = 20
        '
        'pnlVitaHomeGallery
        '
        Me.pnlVitaHomeGallery.Controls.Add(Me.Label41)
        Me.pnlVitaHomeGallery.Controls.Add(Me.btnGalleryDown)
        Me.pnlVitaHomeGallery.Controls.Add(Me.btnGalleryUp)
        Me.pnlVitaHomeGallery.Controls.Add(Me.btnGalleryRemove)
        Me.pnlVitaHomeGallery.Controls.Add(Me.btnGalleryModify)
        Me.pnlVitaHomeGallery.Controls.Add(Me.lvGallery)
        Me.pnlVitaHomeGallery.Controls.Add(Me.btnGalleryAdd)
        Me.pnlVitaHomeGallery.Controls.Add(Me.Label42)
        Me.pnlVitaHomeGallery.fnSetDiameter = 0
        Me.pnlVitaHomeGallery.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.pnlVitaHomeGallery.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.pnlVitaHomeGallery.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.pnlVitaHomeGallery.Location = New System.Drawing.Point(208, 8)
        Me.pnlVitaHomeGallery.Name = "pnlVitaHomeGallery"
        Me.pnlVitaHomeGallery.Size = New System.Drawing.Size(696, 496)
        Me.pnlVitaHomeGallery.TabIndex = 59
        Me.pnlVitaHomeGallery.Visible = False
        '
        'Label41
        '
        Me.Label41.BackColor = System.Drawing.Color.Transparent
        Me.Label41.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.DimGray
        Me.Label41.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label41.Location = New System.Drawing.Point(8, 32)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(680, 23)
        Me.Label41.TabIndex = 39
        Me.Label41.Text = "비타홈에 추가로 표시하고 싶은 사진을 20장까지 등록할 수 있습니다."
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnGalleryDown
        '
        Me.btnGalleryDown.ForeColor = System.Drawing.Color.Black
        Me.btnGalleryDown.Image = My.Resources.Resources.arrow_down
        Me.btnGalleryDown.Location = New System.Drawing.Point(656, 464)
        Me.btnGalleryDown.Name = "btnGalleryDown"
        Me.btnGalleryDown.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Flat_Normal_GrayOutline_DarkGray
        Me.btnGalleryDown.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnGalleryDown.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnGalleryDown.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnGalleryDown.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnGalleryDown.SetFocusMark = True
        Me.btnGalleryDown.SetImageXGap = 0
        Me.btnGalleryDown.SetImageYGap = 0
        Me.btnGalleryDown.SetLeftRounding = True
        Me.btnGalleryDown.SetOnOff = True
        Me.btnGalleryDown.SetRightRounding = True
        Me.btnGalleryDown.SetSubTextMode = False
        Me.btnGalleryDown.SetXGap = 0
        Me.btnGalleryDown.SetYGap = 0
        Me.btnGalleryDown.Size = New System.Drawing.Size(32, 24)
        Me.btnGalleryDown.TabIndex = 37
        Me.btnGalleryDown.Text = " "
        Me.btnGalleryDown.UseVisualStyleBackColor = True
        '
        'btnGalleryUp
        '
        Me.btnGalleryUp.ForeColor = System.Drawing.Color.Black
        Me.btnGalleryUp.Image = My.Resources.Resources.arrow_up
        Me.btnGalleryUp.Location = New System.Drawing.Point(616, 464)
        Me.btnGalleryUp.Name = "btnGalleryUp"
        Me.btnGalleryUp.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Flat_Normal_GrayOutline_DarkGray
        Me.btnGalleryUp.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnGalleryUp.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnGalleryUp.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnGalleryUp.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnGalleryUp.SetFocusMark = True
        Me.btnGalleryUp.SetImageXGap = 0
        Me.btnGalleryUp.SetImageYGap = 0
        Me.btnGalleryUp.SetLeftRounding = True
        Me.btnGalleryUp.SetOnOff = True
        Me.btnGalleryUp.SetRightRounding = True
        Me.btnGalleryUp.SetSubTextMode = False
        Me.btnGalleryUp.SetXGap = 0
        Me.btnGalleryUp.SetYGap = 0
        Me.btnGalleryUp.Size = New System.Drawing.Size(32, 24)
        Me.btnGalleryUp.TabIndex = 36
        Me.btnGalleryUp.Text = " "
        Me.btnGalleryUp.UseVisualStyleBackColor = True
        '
        'btnGalleryRemove
        '
        Me.btnGalleryRemove.ForeColor = System.Drawing.Color.Black
        Me.btnGalleryRemove.Location = New System.Drawing.Point(200, 464)
        Me.btnGalleryRemove.Name = "btnGalleryRemove"
        Me.btnGalleryRemove.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Flat_Normal_GrayOutline_DarkGray
        Me.btnGalleryRemove.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnGalleryRemove.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnGalleryRemove.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnGalleryRemove.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnGalleryRemove.SetFocusMark = True
        Me.btnGalleryRemove.SetImageXGap = 0
        Me.btnGalleryRemove.SetImageYGap = 0
        Me.btnGalleryRemove.SetLeftRounding = True
        Me.btnGalleryRemove.SetOnOff = True
        Me.btnGalleryRemove.SetRightRounding = True
        Me.btnGalleryRemove.SetSubTextMode = False
        Me.btnGalleryRemove.SetXGap = 0
        Me.btnGalleryRemove.SetYGap = 0
        Me.btnGalleryRemove.Size = New System.Drawing.Size(88, 24)
        Me.btnGalleryRemove.TabIndex = 33
        Me.btnGalleryRemove.Text = "삭제"
        Me.btnGalleryRemove.UseVisualStyleBackColor = True
        '
        'btnGalleryModify
        '
        Me.btnGalleryModify.ForeColor = System.Drawing.Color.Black
        Me.btnGalleryModify.Location = New System.Drawing.Point(104, 464)
        Me.btnGalleryModify.Name = "btnGalleryModify"
        Me.btnGalleryModify.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Flat_Normal_GrayOutline_DarkGray
        Me.btnGalleryModify.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnGalleryModify.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnGalleryModify.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnGalleryModify.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnGalleryModify.SetFocusMark = True
        Me.btnGalleryModify.SetImageXGap = 0
        Me.btnGalleryModify.SetImageYGap = 0
        Me.btnGalleryModify.SetLeftRounding = True
        Me.btnGalleryModify.SetOnOff = True
        Me.btnGalleryModify.SetRightRounding = True
        Me.btnGalleryModify.SetSubTextMode = False
        Me.btnGalleryModify.SetXGap = 0
        Me.btnGalleryModify.SetYGap = 0
        Me.btnGalleryModify.Size = New System.Drawing.Size(88, 24)
        Me.btnGalleryModify.TabIndex = 32
        Me.btnGalleryModify.Text = "수정"
        Me.btnGalleryModify.UseVisualStyleBackColor = True
        '
        'lvGallery
        '
        Me.lvGallery.AllowColumnReorder = True
        Me.lvGallery.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lvGallery.AutoNoResult = False
        Me.lvGallery.AutoSort = True
        Me.lvGallery.AutoSortEndUpdate = True
        Me.lvGallery.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader13, Me.ColumnHeader4, Me.ColumnHeader25, Me.ColumnHeader3})
        Me.lvGallery.fnSetColumnSizeSaveTF = True
        Me.lvGallery.fnSetCopyTF = True
        Me.lvGallery.fnSetDelTF = True
        Me.lvGallery.fnUseFilterTF = False
        Me.lvGallery.FullRowSelect = True
        Me.lvGallery.GridLines = True
        Me.lvGallery.HideSelection = False
        Me.lvGallery.Location = New System.Drawing.Point(8, 64)
        Me.lvGallery.MultiSelect = False
        Me.lvGallery.Name = "lvGallery"
        Me.lvGallery.Size = New System.Drawing.Size(680, 392)
        Me.lvGallery.TabIndex = 31
        Me.lvGallery.UseCompatibleStateImageBehavior = False
        Me.lvGallery.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader13
        '
        Me.ColumnHeader13.Text = "제목"
        Me.ColumnHeader13.Width = 200
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "파일"
        Me.ColumnHeader4.Width = 200
        '
        'ColumnHeader25
        '
        Me.ColumnHeader25.Text = "표시"
        Me.ColumnHeader25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "등록일자"
        Me.ColumnHeader3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader3.Width = 100
        '
        'btnGalleryAdd
        '
        Me.btnGalleryAdd.ForeColor = System.Drawing.Color.Black
        Me.btnGalleryAdd.Location = New System.Drawing.Point(8, 464)
        Me.btnGalleryAdd.Name = "btnGalleryAdd"
        Me.btnGalleryAdd.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Flat_Normal_GrayOutline_DarkGray
        Me.btnGalleryAdd.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnGalleryAdd.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnGalleryAdd.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnGalleryAdd.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnGalleryAdd.SetFocusMark = True
        Me.btnGalleryAdd.SetImageXGap = 0
        Me.btnGalleryAdd.SetImageYGap = 0
        Me.btnGalleryAdd.SetLeftRounding = True
        Me.btnGalleryAdd.SetOnOff = True
        Me.btnGalleryAdd.SetRightRounding = True
        Me.btnGalleryAdd.SetSubTextMode = False
        Me.btnGalleryAdd.SetXGap = 0
        Me.btnGalleryAdd.SetYGap = 0
        Me.btnGalleryAdd.Size = New System.Drawing.Size(88, 24)
        Me.btnGalleryAdd.TabIndex = 4
        Me.btnGalleryAdd.Text = "등록"
        Me.btnGalleryAdd.UseVisualStyleBackColor = True
        '
        'Label42
        '
        Me.Label42.BackColor = System.Drawing.Color.Transparent
        Me.Label42.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label42.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label42.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label42.Location = New System.Drawing.Point(8, 8)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(568, 23)
        Me.Label42.TabIndex = 0
        Me.Label42.Text = "비타홈 갤러리"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmConfigSystem
        '
        Me.ClientSize = New System.Drawing.Size(912, 552)
        Me.Controls.Add(Me.ProgressBar)
        Me.Controls.Add(Me.lvConfig)
        Me.Controls.Add(Me.pnlMenuUse)
        Me.Controls.Add(Me.pnlKiosk)
        Me.Controls.Add(Me.pnlLoginLogo)
        Me.Controls.Add(Me.pnlUiUx)
        Me.Controls.Add(Me.pnlStartUp)
        Me.Controls.Add(Me.pnlLoginUser)
        Me.Controls.Add(Me.pnlCustomeName)
        Me.Controls.Add(Me.pnlInstallSale)
        Me.Controls.Add(Me.pnlVitaHomeGallery)
        Me.Controls.Add(Me.pnlVitaHome)
        Me.HelpButton = True
        Me.Name = "frmConfigSystem"
        Me.Text = "시스템 설정"
        Me.Controls.SetChildIndex(Me.pnlVitaHome, 0)
        Me.Controls.SetChildIndex(Me.pnlVitaHomeGallery, 0)
        Me.Controls.SetChildIndex(Me.pnlInstallSale, 0)
        Me.Controls.SetChildIndex(Me.pnlCustomeName, 0)
        Me.Controls.SetChildIndex(Me.pnlLoginUser, 0)
        Me.Controls.SetChildIndex(Me.pnlStartUp, 0)
        Me.Controls.SetChildIndex(Me.pnlUiUx, 0)
        Me.Controls.SetChildIndex(Me.pnlLoginLogo, 0)
        Me.Controls.SetChildIndex(Me.pnlKiosk, 0)
        Me.Controls.SetChildIndex(Me.pnlMenuUse, 0)
        Me.Controls.SetChildIndex(Me.lvConfig, 0)
        Me.Controls.SetChildIndex(Me.ProgressBar, 0)
        Me.Controls.SetChildIndex(Me.btnOk, 0)
        Me.Controls.SetChildIndex(Me.btnCancel, 0)
        Me.Controls.SetChildIndex(Me.pnlMain, 0)
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlStartUp.ResumeLayout(False)
        Me.pnlLoginUser.ResumeLayout(False)
        Me.pnlLoginUser.PerformLayout()
        Me.pnlMenuUse.ResumeLayout(False)
        Me.pnlCustomeName.ResumeLayout(False)
        Me.pnlCustomeName.PerformLayout()
        Me.pnlLoginLogo.ResumeLayout(False)
        Me.pnlLoginLogo.PerformLayout()
        Me.RiverPanel2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.RiverPanel1.ResumeLayout(False)
        Me.pnlLoginLogoPreview.ResumeLayout(False)
        CType(Me.picVitaminLogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlInstallSale.ResumeLayout(False)
        Me.pnlUiUx.ResumeLayout(False)
        Me.pnlUiUx.PerformLayout()
        Me.pnlVitaHome.ResumeLayout(False)
        Me.pnlOutReserve.ResumeLayout(False)
        Me.pnlOutReserve.PerformLayout()
        Me.pnlKiosk.ResumeLayout(False)
        Me.pnlKiosk.PerformLayout()
        Me.pnlVitaHomeGallery.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
