Partial Class ucMemberInfoDetail
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucMemberInfoDetail))
        Me.txtMemberStatus.Font = New System.Drawing.Font("맑은 고딕", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtMemberStatus.ForeColor = System.Drawing.Color.White
        Me.txtMemberStatus.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtMemberStatus.Location = New System.Drawing.Point(8, 104)
        Me.txtMemberStatus.Name = "txtMemberStatus"
        Me.txtMemberStatus.Size = New System.Drawing.Size(130, 16)
        Me.txtMemberStatus.TabIndex = 95
        Me.txtMemberStatus.Text = "만기 회원"
        Me.txtMemberStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnMemberPhotoModify
        '
        Me.btnMemberPhotoModify.BackColor = System.Drawing.Color.Transparent
        Me.btnMemberPhotoModify.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnMemberPhotoModify.Image = CType(resources.GetObject("btnMemberPhotoModify.Image"), System.Drawing.Image)
        Me.btnMemberPhotoModify.Location = New System.Drawing.Point(146, 104)
        Me.btnMemberPhotoModify.Name = "btnMemberPhotoModify"
        Me.btnMemberPhotoModify.Size = New System.Drawing.Size(16, 16)
        Me.btnMemberPhotoModify.TabIndex = 0
        Me.btnMemberPhotoModify.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'UcMemberPhoto1
        '
        Me.UcMemberPhoto1.BackColor = System.Drawing.Color.Black
        Me.UcMemberPhoto1.Location = New System.Drawing.Point(0, 0)
        Me.UcMemberPhoto1.Name = "UcMemberPhoto1"
        Me.UcMemberPhoto1.Size = New System.Drawing.Size(192, 128)
        Me.UcMemberPhoto1.TabIndex = 93
        '
        'btnGiftSend
        '
        Me.btnGiftSend.BackColor = System.Drawing.Color.White
        Me.btnGiftSend.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnGiftSend.ForeColor = System.Drawing.Color.Orchid
        Me.btnGiftSend.Location = New System.Drawing.Point(416, 8)
        Me.btnGiftSend.Name = "btnGiftSend"
        Me.btnGiftSend.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.ColorBlue1
        Me.btnGiftSend.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnGiftSend.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnGiftSend.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnGiftSend.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnGiftSend.SetFocusMark = True
        Me.btnGiftSend.SetImageXGap = 0
        Me.btnGiftSend.SetImageYGap = 0
        Me.btnGiftSend.SetLeftRounding = True
        Me.btnGiftSend.SetOnOff = True
        Me.btnGiftSend.SetRightRounding = True
        Me.btnGiftSend.SetSubTextMode = False
        Me.btnGiftSend.SetXGap = 0
        Me.btnGiftSend.SetYGap = 0
        Me.btnGiftSend.Size = New System.Drawing.Size(48, 24)
        Me.btnGiftSend.TabIndex = 96
        Me.btnGiftSend.Text = "선물"
        Me.btnGiftSend.UseVisualStyleBackColor = False
        '
        'txtAge
        '
        Me.txtAge.BackColor = System.Drawing.Color.White
        Me.txtAge.ForeColor = System.Drawing.Color.Black
        Me.txtAge.Location = New System.Drawing.Point(416, 104)
        Me.txtAge.MaxLength = 40
        Me.txtAge.Name = "txtAge"
        Me.txtAge.ReadOnly = True
        Me.txtAge.SetBackColor = System.Drawing.Color.White
        Me.txtAge.SetBackColorChange = True
        Me.txtAge.SetEnterToTabTF = False
        Me.txtAge.SetForeColor = System.Drawing.Color.Black
        Me.txtAge.SetInputAutoComma = False
        Me.txtAge.SetInputDecimalPoint = False
        Me.txtAge.SetInputMinus = False
        Me.txtAge.SetInputNumber = False
        Me.txtAge.SetInputPlus = False
        Me.txtAge.Size = New System.Drawing.Size(48, 25)
        Me.txtAge.TabIndex = 10
        Me.txtAge.TextDefault = ""
        '
        'btnCopyAccount
        '
        Me.btnCopyAccount.BackColor = System.Drawing.Color.White
        Me.btnCopyAccount.ForeColor = System.Drawing.Color.Black
        Me.btnCopyAccount.Location = New System.Drawing.Point(960, 296)
        Me.btnCopyAccount.Name = "btnCopyAccount"
        Me.btnCopyAccount.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.ColorBlue1
        Me.btnCopyAccount.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnCopyAccount.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnCopyAccount.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnCopyAccount.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnCopyAccount.SetFocusMark = True
        Me.btnCopyAccount.SetImageXGap = 0
        Me.btnCopyAccount.SetImageYGap = 0
        Me.btnCopyAccount.SetLeftRounding = True
        Me.btnCopyAccount.SetOnOff = True
        Me.btnCopyAccount.SetRightRounding = True
        Me.btnCopyAccount.SetSubTextMode = False
        Me.btnCopyAccount.SetXGap = 0
        Me.btnCopyAccount.SetYGap = 0
        Me.btnCopyAccount.Size = New System.Drawing.Size(48, 24)
        Me.btnCopyAccount.TabIndex = 89
        Me.btnCopyAccount.Text = "복사"
        Me.btnCopyAccount.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.ForeColor = System.Drawing.Color.DimGray
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Location = New System.Drawing.Point(208, 328)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(72, 24)
        Me.Label2.TabIndex = 66
        Me.Label2.Text = "동의"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTel
        '
        Me.lblTel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblTel.ForeColor = System.Drawing.Color.DimGray
        Me.lblTel.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblTel.Location = New System.Drawing.Point(480, 72)
        Me.lblTel.Name = "lblTel"
        Me.lblTel.Size = New System.Drawing.Size(72, 24)
        Me.lblTel.TabIndex = 28
        Me.lblTel.Text = "전화"
        Me.lblTel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMobile2
        '
        Me.lblMobile2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblMobile2.ForeColor = System.Drawing.Color.DimGray
        Me.lblMobile2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMobile2.Location = New System.Drawing.Point(480, 40)
        Me.lblMobile2.Name = "lblMobile2"
        Me.lblMobile2.Size = New System.Drawing.Size(72, 24)
        Me.lblMobile2.TabIndex = 25
        Me.lblMobile2.Text = "휴대폰2"
        Me.lblMobile2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlSummaryInfo
        '
        Me.pnlSummaryInfo.Controls.Add(Me.btnSummaryLoad)
        Me.pnlSummaryInfo.Controls.Add(Me.txtMemberCounselDoing)
        Me.pnlSummaryInfo.Controls.Add(Me.Label31)
        Me.pnlSummaryInfo.Controls.Add(Me.txtMemberReserveNoShow)
        Me.pnlSummaryInfo.Controls.Add(Me.Label21)
        Me.pnlSummaryInfo.Controls.Add(Me.txtMemberPayCnt)
        Me.pnlSummaryInfo.Controls.Add(Me.Label19)
        Me.pnlSummaryInfo.Controls.Add(Me.txtMemberCounselCnt)
        Me.pnlSummaryInfo.Controls.Add(Me.Label18)
        Me.pnlSummaryInfo.Controls.Add(Me.txtMemberReserveCnt)
        Me.pnlSummaryInfo.Controls.Add(Me.Label14)
        Me.pnlSummaryInfo.Controls.Add(Me.txtMemberPaySum)
        Me.pnlSummaryInfo.Controls.Add(Me.RcDottedLine2)
        Me.pnlSummaryInfo.Controls.Add(Me.Label13)
        Me.pnlSummaryInfo.Location = New System.Drawing.Point(200, 368)
        Me.pnlSummaryInfo.Name = "pnlSummaryInfo"
        Me.pnlSummaryInfo.Size = New System.Drawing.Size(816, 88)
        Me.pnlSummaryInfo.TabIndex = 74
        '
        'btnSummaryLoad
        '
        Me.btnSummaryLoad.BackColor = System.Drawing.Color.White
        Me.btnSummaryLoad.ForeColor = System.Drawing.Color.Black
        Me.btnSummaryLoad.Location = New System.Drawing.Point(216, 15)
        Me.btnSummaryLoad.Name = "btnSummaryLoad"
        Me.btnSummaryLoad.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.ColorBlue1
        Me.btnSummaryLoad.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnSummaryLoad.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnSummaryLoad.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnSummaryLoad.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnSummaryLoad.SetFocusMark = True
        Me.btnSummaryLoad.SetImageXGap = 0
        Me.btnSummaryLoad.SetImageYGap = 0
        Me.btnSummaryLoad.SetLeftRounding = True
        Me.btnSummaryLoad.SetOnOff = True
        Me.btnSummaryLoad.SetRightRounding = True
        Me.btnSummaryLoad.SetSubTextMode = False
        Me.btnSummaryLoad.SetXGap = 0
        Me.btnSummaryLoad.SetYGap = 0
        Me.btnSummaryLoad.Size = New System.Drawing.Size(48, 24)
        Me.btnSummaryLoad.TabIndex = 76
        Me.btnSummaryLoad.Text = "조회"
        Me.btnSummaryLoad.UseVisualStyleBackColor = False
        '
        'txtMemberCounselDoing
        '
        Me.txtMemberCounselDoing.BackColor = System.Drawing.Color.White
        Me.txtMemberCounselDoing.ForeColor = System.Drawing.Color.Black
        Me.txtMemberCounselDoing.Location = New System.Drawing.Point(632, 48)
        Me.txtMemberCounselDoing.MaxLength = 40
        Me.txtMemberCounselDoing.Name = "txtMemberCounselDoing"
        Me.txtMemberCounselDoing.ReadOnly = True
        Me.txtMemberCounselDoing.SetBackColor = System.Drawing.Color.White
        Me.txtMemberCounselDoing.SetBackColorChange = True
        Me.txtMemberCounselDoing.SetEnterToTabTF = False
        Me.txtMemberCounselDoing.SetForeColor = System.Drawing.Color.Black
        Me.txtMemberCounselDoing.SetInputAutoComma = False
        Me.txtMemberCounselDoing.SetInputDecimalPoint = False
        Me.txtMemberCounselDoing.SetInputMinus = False
        Me.txtMemberCounselDoing.SetInputNumber = False
        Me.txtMemberCounselDoing.SetInputPlus = False
        Me.txtMemberCounselDoing.Size = New System.Drawing.Size(120, 25)
        Me.txtMemberCounselDoing.TabIndex = 75
        Me.txtMemberCounselDoing.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtMemberCounselDoing.TextDefault = ""
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label31.ForeColor = System.Drawing.Color.DimGray
        Me.Label31.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label31.Location = New System.Drawing.Point(552, 48)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(72, 24)
        Me.Label31.TabIndex = 74
        Me.Label31.Text = "상담중"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMemberReserveNoShow
        '
        Me.txtMemberReserveNoShow.BackColor = System.Drawing.Color.White
        Me.txtMemberReserveNoShow.ForeColor = System.Drawing.Color.Black
        Me.txtMemberReserveNoShow.Location = New System.Drawing.Point(360, 48)
        Me.txtMemberReserveNoShow.MaxLength = 40
        Me.txtMemberReserveNoShow.Name = "txtMemberReserveNoShow"
        Me.txtMemberReserveNoShow.ReadOnly = True
        Me.txtMemberReserveNoShow.SetBackColor = System.Drawing.Color.White
        Me.txtMemberReserveNoShow.SetBackColorChange = True
        Me.txtMemberReserveNoShow.SetEnterToTabTF = False
        Me.txtMemberReserveNoShow.SetForeColor = System.Drawing.Color.Black
        Me.txtMemberReserveNoShow.SetInputAutoComma = False
        Me.txtMemberReserveNoShow.SetInputDecimalPoint = False
        Me.txtMemberReserveNoShow.SetInputMinus = False
        Me.txtMemberReserveNoShow.SetInputNumber = False
        Me.txtMemberReserveNoShow.SetInputPlus = False
        Me.txtMemberReserveNoShow.Size = New System.Drawing.Size(120, 25)
        Me.txtMemberReserveNoShow.TabIndex = 73
        Me.txtMemberReserveNoShow.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtMemberReserveNoShow.TextDefault = ""
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label21.ForeColor = System.Drawing.Color.DimGray
        Me.Label21.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label21.Location = New System.Drawing.Point(280, 48)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(72, 24)
        Me.Label21.TabIndex = 72
        Me.Label21.Text = "예약부도"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMemberPayCnt
        '
        Me.txtMemberPayCnt.BackColor = System.Drawing.Color.White
        Me.txtMemberPayCnt.ForeColor = System.Drawing.Color.Black
        Me.txtMemberPayCnt.Location = New System.Drawing.Point(88, 15)
        Me.txtMemberPayCnt.MaxLength = 40
        Me.txtMemberPayCnt.Name = "txtMemberPayCnt"
        Me.txtMemberPayCnt.ReadOnly = True
        Me.txtMemberPayCnt.SetBackColor = System.Drawing.Color.White
        Me.txtMemberPayCnt.SetBackColorChange = True
        Me.txtMemberPayCnt.SetEnterToTabTF = False
        Me.txtMemberPayCnt.SetForeColor = System.Drawing.Color.Black
        Me.txtMemberPayCnt.SetInputAutoComma = False
        Me.txtMemberPayCnt.SetInputDecimalPoint = False
        Me.txtMemberPayCnt.SetInputMinus = False
        Me.txtMemberPayCnt.SetInputNumber = False
        Me.txtMemberPayCnt.SetInputPlus = False
        Me.txtMemberPayCnt.Size = New System.Drawing.Size(120, 25)
        Me.txtMemberPayCnt.TabIndex = 71
        Me.txtMemberPayCnt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtMemberPayCnt.TextDefault = ""
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label19.ForeColor = System.Drawing.Color.DimGray
        Me.Label19.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label19.Location = New System.Drawing.Point(8, 15)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(72, 24)
        Me.Label19.TabIndex = 70
        Me.Label19.Text = "총판매건"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMemberCounselCnt
        '
        Me.txtMemberCounselCnt.BackColor = System.Drawing.Color.White
        Me.txtMemberCounselCnt.ForeColor = System.Drawing.Color.Black
        Me.txtMemberCounselCnt.Location = New System.Drawing.Point(632, 15)
        Me.txtMemberCounselCnt.MaxLength = 40
        Me.txtMemberCounselCnt.Name = "txtMemberCounselCnt"
        Me.txtMemberCounselCnt.ReadOnly = True
        Me.txtMemberCounselCnt.SetBackColor = System.Drawing.Color.White
        Me.txtMemberCounselCnt.SetBackColorChange = True
        Me.txtMemberCounselCnt.SetEnterToTabTF = False
        Me.txtMemberCounselCnt.SetForeColor = System.Drawing.Color.Black
        Me.txtMemberCounselCnt.SetInputAutoComma = False
        Me.txtMemberCounselCnt.SetInputDecimalPoint = False
        Me.txtMemberCounselCnt.SetInputMinus = False
        Me.txtMemberCounselCnt.SetInputNumber = False
        Me.txtMemberCounselCnt.SetInputPlus = False
        Me.txtMemberCounselCnt.Size = New System.Drawing.Size(120, 25)
        Me.txtMemberCounselCnt.TabIndex = 69
        Me.txtMemberCounselCnt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtMemberCounselCnt.TextDefault = ""
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label18.ForeColor = System.Drawing.Color.DimGray
        Me.Label18.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label18.Location = New System.Drawing.Point(552, 15)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(72, 24)
        Me.Label18.TabIndex = 68
        Me.Label18.Text = "총상담건"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMemberReserveCnt
        '
        Me.txtMemberReserveCnt.BackColor = System.Drawing.Color.White
        Me.txtMemberReserveCnt.ForeColor = System.Drawing.Color.Black
        Me.txtMemberReserveCnt.Location = New System.Drawing.Point(360, 15)
        Me.txtMemberReserveCnt.MaxLength = 40
        Me.txtMemberReserveCnt.Name = "txtMemberReserveCnt"
        Me.txtMemberReserveCnt.ReadOnly = True
        Me.txtMemberReserveCnt.SetBackColor = System.Drawing.Color.White
        Me.txtMemberReserveCnt.SetBackColorChange = True
        Me.txtMemberReserveCnt.SetEnterToTabTF = False
        Me.txtMemberReserveCnt.SetForeColor = System.Drawing.Color.Black
        Me.txtMemberReserveCnt.SetInputAutoComma = False
        Me.txtMemberReserveCnt.SetInputDecimalPoint = False
        Me.txtMemberReserveCnt.SetInputMinus = False
        Me.txtMemberReserveCnt.SetInputNumber = False
        Me.txtMemberReserveCnt.SetInputPlus = False
        Me.txtMemberReserveCnt.Size = New System.Drawing.Size(120, 25)
        Me.txtMemberReserveCnt.TabIndex = 67
        Me.txtMemberReserveCnt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtMemberReserveCnt.TextDefault = ""
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label14.ForeColor = System.Drawing.Color.DimGray
        Me.Label14.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label14.Location = New System.Drawing.Point(280, 15)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(72, 24)
        Me.Label14.TabIndex = 66
        Me.Label14.Text = "총예약건"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMemberPaySum
        '
        Me.txtMemberPaySum.BackColor = System.Drawing.Color.White
        Me.txtMemberPaySum.ForeColor = System.Drawing.Color.Black
        Me.txtMemberPaySum.Location = New System.Drawing.Point(88, 48)
        Me.txtMemberPaySum.MaxLength = 40
        Me.txtMemberPaySum.Name = "txtMemberPaySum"
        Me.txtMemberPaySum.ReadOnly = True
        Me.txtMemberPaySum.SetBackColor = System.Drawing.Color.White
        Me.txtMemberPaySum.SetBackColorChange = True
        Me.txtMemberPaySum.SetEnterToTabTF = False
        Me.txtMemberPaySum.SetForeColor = System.Drawing.Color.Black
        Me.txtMemberPaySum.SetInputAutoComma = False
        Me.txtMemberPaySum.SetInputDecimalPoint = False
        Me.txtMemberPaySum.SetInputMinus = False
        Me.txtMemberPaySum.SetInputNumber = False
        Me.txtMemberPaySum.SetInputPlus = False
        Me.txtMemberPaySum.Size = New System.Drawing.Size(120, 25)
        Me.txtMemberPaySum.TabIndex = 65
        Me.txtMemberPaySum.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtMemberPaySum.TextDefault = ""
        '
        'RcDottedLine2
        '
        Me.RcDottedLine2.BackColor = System.Drawing.Color.Transparent
        Me.RcDottedLine2.BackgroundImage = CType(resources.GetObject("RcDottedLine2.BackgroundImage"), System.Drawing.Image)
        Me.RcDottedLine2.Location = New System.Drawing.Point(8, 0)
        Me.RcDottedLine2.Name = "RcDottedLine2"
        Me.RcDottedLine2.Size = New System.Drawing.Size(800, 9)
        Me.RcDottedLine2.TabIndex = 0
        Me.RcDottedLine2.TabStop = False
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label13.ForeColor = System.Drawing.Color.DimGray
        Me.Label13.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label13.Location = New System.Drawing.Point(8, 48)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(72, 24)
        Me.Label13.TabIndex = 64
        Me.Label13.Text = "누적판매"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMobile1
        '
        Me.lblMobile1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblMobile1.ForeColor = System.Drawing.Color.DimGray
        Me.lblMobile1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMobile1.Location = New System.Drawing.Point(480, 8)
        Me.lblMobile1.Name = "lblMobile1"
        Me.lblMobile1.Size = New System.Drawing.Size(72, 24)
        Me.lblMobile1.TabIndex = 22
        Me.lblMobile1.Text = "휴대폰1"
        Me.lblMobile1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlCompanyInfo
        '
        Me.pnlCompanyInfo.Controls.Add(Me.txtCompanyOwner)
        Me.pnlCompanyInfo.Controls.Add(Me.Label5)
        Me.pnlCompanyInfo.Controls.Add(Me.txtCompanyNum)
        Me.pnlCompanyInfo.Controls.Add(Me.Label4)
        Me.pnlCompanyInfo.Controls.Add(Me.txtMajorTask)
        Me.pnlCompanyInfo.Controls.Add(Me.Label15)
        Me.pnlCompanyInfo.Controls.Add(Me.btnCallCompanyTel)
        Me.pnlCompanyInfo.Controls.Add(Me.btnFaxSendCompany)
        Me.pnlCompanyInfo.Controls.Add(Me.txtCompanyTel)
        Me.pnlCompanyInfo.Controls.Add(Me.RcDottedLine1)
        Me.pnlCompanyInfo.Controls.Add(Me.txtCompanyFax)
        Me.pnlCompanyInfo.Controls.Add(Me.txtCompanyAddr)
        Me.pnlCompanyInfo.Controls.Add(Me.txtJobPart)
        Me.pnlCompanyInfo.Controls.Add(Me.txtJobPosition)
        Me.pnlCompanyInfo.Controls.Add(Me.txtJobName)
        Me.pnlCompanyInfo.Controls.Add(Me.txtCompanyTitle)
        Me.pnlCompanyInfo.Controls.Add(Me.Label22)
        Me.pnlCompanyInfo.Controls.Add(Me.btnMapViewCompany)
        Me.pnlCompanyInfo.Controls.Add(Me.Label36)
        Me.pnlCompanyInfo.Controls.Add(Me.Label35)
        Me.pnlCompanyInfo.Controls.Add(Me.Label24)
        Me.pnlCompanyInfo.Controls.Add(Me.Label34)
        Me.pnlCompanyInfo.Controls.Add(Me.Label29)
        Me.pnlCompanyInfo.Controls.Add(Me.Label23)
        Me.pnlCompanyInfo.Location = New System.Drawing.Point(200, 392)
        Me.pnlCompanyInfo.Name = "pnlCompanyInfo"
        Me.pnlCompanyInfo.Size = New System.Drawing.Size(816, 152)
        Me.pnlCompanyInfo.TabIndex = 69
        '
        'txtCompanyOwner
        '
        Me.txtCompanyOwner.BackColor = System.Drawing.Color.White
        Me.txtCompanyOwner.ForeColor = System.Drawing.Color.Black
        Me.txtCompanyOwner.Location = New System.Drawing.Point(632, 48)
        Me.txtCompanyOwner.MaxLength = 40
        Me.txtCompanyOwner.Name = "txtCompanyOwner"
        Me.txtCompanyOwner.ReadOnly = True
        Me.txtCompanyOwner.SetBackColor = System.Drawing.Color.White
        Me.txtCompanyOwner.SetBackColorChange = True
        Me.txtCompanyOwner.SetEnterToTabTF = False
        Me.txtCompanyOwner.SetForeColor = System.Drawing.Color.Black
        Me.txtCompanyOwner.SetInputAutoComma = False
        Me.txtCompanyOwner.SetInputDecimalPoint = False
        Me.txtCompanyOwner.SetInputMinus = False
        Me.txtCompanyOwner.SetInputNumber = False
        Me.txtCompanyOwner.SetInputPlus = False
        Me.txtCompanyOwner.Size = New System.Drawing.Size(120, 25)
        Me.txtCompanyOwner.TabIndex = 23
        Me.txtCompanyOwner.TextDefault = ""
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label5.ForeColor = System.Drawing.Color.DimGray
        Me.Label5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.Location = New System.Drawing.Point(552, 48)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(72, 24)
        Me.Label5.TabIndex = 22
        Me.Label5.Text = "대표"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtCompanyNum
        '
        Me.txtCompanyNum.BackColor = System.Drawing.Color.White
        Me.txtCompanyNum.ForeColor = System.Drawing.Color.Black
        Me.txtCompanyNum.Location = New System.Drawing.Point(360, 48)
        Me.txtCompanyNum.MaxLength = 40
        Me.txtCompanyNum.Name = "txtCompanyNum"
        Me.txtCompanyNum.ReadOnly = True
        Me.txtCompanyNum.SetBackColor = System.Drawing.Color.White
        Me.txtCompanyNum.SetBackColorChange = True
        Me.txtCompanyNum.SetEnterToTabTF = False
        Me.txtCompanyNum.SetForeColor = System.Drawing.Color.Black
        Me.txtCompanyNum.SetInputAutoComma = False
        Me.txtCompanyNum.SetInputDecimalPoint = False
        Me.txtCompanyNum.SetInputMinus = False
        Me.txtCompanyNum.SetInputNumber = False
        Me.txtCompanyNum.SetInputPlus = False
        Me.txtCompanyNum.Size = New System.Drawing.Size(120, 25)
        Me.txtCompanyNum.TabIndex = 21
        Me.txtCompanyNum.TextDefault = ""
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label4.ForeColor = System.Drawing.Color.DimGray
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.Location = New System.Drawing.Point(280, 48)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(72, 24)
        Me.Label4.TabIndex = 20
        Me.Label4.Text = "등록번호"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMajorTask
        '
        Me.txtMajorTask.BackColor = System.Drawing.Color.White
        Me.txtMajorTask.ForeColor = System.Drawing.Color.Black
        Me.txtMajorTask.Location = New System.Drawing.Point(88, 80)
        Me.txtMajorTask.MaxLength = 40
        Me.txtMajorTask.Name = "txtMajorTask"
        Me.txtMajorTask.SetBackColor = System.Drawing.Color.White
        Me.txtMajorTask.SetBackColorChange = True
        Me.txtMajorTask.SetEnterToTabTF = False
        Me.txtMajorTask.SetForeColor = System.Drawing.Color.Black
        Me.txtMajorTask.SetInputAutoComma = False
        Me.txtMajorTask.SetInputDecimalPoint = False
        Me.txtMajorTask.SetInputMinus = False
        Me.txtMajorTask.SetInputNumber = False
        Me.txtMajorTask.SetInputPlus = False
        Me.txtMajorTask.Size = New System.Drawing.Size(120, 25)
        Me.txtMajorTask.TabIndex = 19
        Me.txtMajorTask.TextDefault = ""
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label15.ForeColor = System.Drawing.Color.DimGray
        Me.Label15.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label15.Location = New System.Drawing.Point(8, 80)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(72, 24)
        Me.Label15.TabIndex = 18
        Me.Label15.Text = "주요 업무"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnCallCompanyTel
        '
        Me.btnCallCompanyTel.BackColor = System.Drawing.Color.White
        Me.btnCallCompanyTel.Enabled = False
        Me.btnCallCompanyTel.ForeColor = System.Drawing.Color.Black
        Me.btnCallCompanyTel.Location = New System.Drawing.Point(488, 80)
        Me.btnCallCompanyTel.Name = "btnCallCompanyTel"
        Me.btnCallCompanyTel.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.ColorBlue1
        Me.btnCallCompanyTel.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnCallCompanyTel.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnCallCompanyTel.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnCallCompanyTel.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnCallCompanyTel.SetFocusMark = True
        Me.btnCallCompanyTel.SetImageXGap = 0
        Me.btnCallCompanyTel.SetImageYGap = 0
        Me.btnCallCompanyTel.SetLeftRounding = True
        Me.btnCallCompanyTel.SetOnOff = True
        Me.btnCallCompanyTel.SetRightRounding = True
        Me.btnCallCompanyTel.SetSubTextMode = False
        Me.btnCallCompanyTel.SetXGap = 0
        Me.btnCallCompanyTel.SetYGap = 0
        Me.btnCallCompanyTel.Size = New System.Drawing.Size(48, 24)
        Me.btnCallCompanyTel.TabIndex = 7
        Me.btnCallCompanyTel.Text = "전화"
        Me.btnCallCompanyTel.UseVisualStyleBackColor = False
        Me.btnCallCompanyTel.Visible = False
        '
        'btnFaxSendCompany
        '
        Me.btnFaxSendCompany.BackColor = System.Drawing.Color.White
        Me.btnFaxSendCompany.ForeColor = System.Drawing.Color.Black
        Me.btnFaxSendCompany.Location = New System.Drawing.Point(760, 80)
        Me.btnFaxSendCompany.Name = "btnFaxSendCompany"
        Me.btnFaxSendCompany.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.ColorBlue1
        Me.btnFaxSendCompany.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnFaxSendCompany.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnFaxSendCompany.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnFaxSendCompany.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnFaxSendCompany.SetFocusMark = True
        Me.btnFaxSendCompany.SetImageXGap = 0
        Me.btnFaxSendCompany.SetImageYGap = 0
        Me.btnFaxSendCompany.SetLeftRounding = True
        Me.btnFaxSendCompany.SetOnOff = True
        Me.btnFaxSendCompany.SetRightRounding = True
        Me.btnFaxSendCompany.SetSubTextMode = False
        Me.btnFaxSendCompany.SetXGap = 0
        Me.btnFaxSendCompany.SetYGap = 0
        Me.btnFaxSendCompany.Size = New System.Drawing.Size(48, 24)
        Me.btnFaxSendCompany.TabIndex = 14
        Me.btnFaxSendCompany.Text = "전송"
        Me.btnFaxSendCompany.UseVisualStyleBackColor = False
        '
        'txtCompanyTel
        '
        Me.txtCompanyTel.BackColor = System.Drawing.Color.White
        Me.txtCompanyTel.ForeColor = System.Drawing.Color.Black
        Me.txtCompanyTel.Location = New System.Drawing.Point(360, 80)
        Me.txtCompanyTel.MaxLength = 40
        Me.txtCompanyTel.Name = "txtCompanyTel"
        Me.txtCompanyTel.ReadOnly = True
        Me.txtCompanyTel.SetBackColor = System.Drawing.Color.White
        Me.txtCompanyTel.SetBackColorChange = True
        Me.txtCompanyTel.SetEnterToTabTF = False
        Me.txtCompanyTel.SetForeColor = System.Drawing.Color.Black
        Me.txtCompanyTel.SetInputAutoComma = False
        Me.txtCompanyTel.SetInputDecimalPoint = False
        Me.txtCompanyTel.SetInputMinus = False
        Me.txtCompanyTel.SetInputNumber = False
        Me.txtCompanyTel.SetInputPlus = False
        Me.txtCompanyTel.Size = New System.Drawing.Size(120, 25)
        Me.txtCompanyTel.TabIndex = 6
        Me.txtCompanyTel.TextDefault = ""
        '
        'RcDottedLine1
        '
        Me.RcDottedLine1.BackColor = System.Drawing.Color.Transparent
        Me.RcDottedLine1.BackgroundImage = CType(resources.GetObject("RcDottedLine1.BackgroundImage"), System.Drawing.Image)
        Me.RcDottedLine1.Location = New System.Drawing.Point(8, 0)
        Me.RcDottedLine1.Name = "RcDottedLine1"
        Me.RcDottedLine1.Size = New System.Drawing.Size(800, 9)
        Me.RcDottedLine1.TabIndex = 0
        Me.RcDottedLine1.TabStop = False
        '
        'txtCompanyFax
        '
        Me.txtCompanyFax.BackColor = System.Drawing.Color.White
        Me.txtCompanyFax.ForeColor = System.Drawing.Color.Black
        Me.txtCompanyFax.Location = New System.Drawing.Point(632, 80)
        Me.txtCompanyFax.MaxLength = 40
        Me.txtCompanyFax.Name = "txtCompanyFax"
        Me.txtCompanyFax.ReadOnly = True
        Me.txtCompanyFax.SetBackColor = System.Drawing.Color.White
        Me.txtCompanyFax.SetBackColorChange = True
        Me.txtCompanyFax.SetEnterToTabTF = False
        Me.txtCompanyFax.SetForeColor = System.Drawing.Color.Black
        Me.txtCompanyFax.SetInputAutoComma = False
        Me.txtCompanyFax.SetInputDecimalPoint = False
        Me.txtCompanyFax.SetInputMinus = False
        Me.txtCompanyFax.SetInputNumber = False
        Me.txtCompanyFax.SetInputPlus = False
        Me.txtCompanyFax.Size = New System.Drawing.Size(120, 25)
        Me.txtCompanyFax.TabIndex = 13
        Me.txtCompanyFax.TextDefault = ""
        '
        'txtCompanyAddr
        '
        Me.txtCompanyAddr.BackColor = System.Drawing.Color.White
        Me.txtCompanyAddr.ForeColor = System.Drawing.Color.Black
        Me.txtCompanyAddr.Location = New System.Drawing.Point(360, 112)
        Me.txtCompanyAddr.MaxLength = 40
        Me.txtCompanyAddr.Name = "txtCompanyAddr"
        Me.txtCompanyAddr.ReadOnly = True
        Me.txtCompanyAddr.SetBackColor = System.Drawing.Color.White
        Me.txtCompanyAddr.SetBackColorChange = True
        Me.txtCompanyAddr.SetEnterToTabTF = False
        Me.txtCompanyAddr.SetForeColor = System.Drawing.Color.Black
        Me.txtCompanyAddr.SetInputAutoComma = False
        Me.txtCompanyAddr.SetInputDecimalPoint = False
        Me.txtCompanyAddr.SetInputMinus = False
        Me.txtCompanyAddr.SetInputNumber = False
        Me.txtCompanyAddr.SetInputPlus = False
        Me.txtCompanyAddr.Size = New System.Drawing.Size(392, 25)
        Me.txtCompanyAddr.TabIndex = 16
        Me.txtCompanyAddr.TextDefault = ""
        '
        'txtJobPart
        '
        Me.txtJobPart.BackColor = System.Drawing.Color.White
        Me.txtJobPart.ForeColor = System.Drawing.Color.Black
        Me.txtJobPart.Location = New System.Drawing.Point(360, 16)
        Me.txtJobPart.MaxLength = 40
        Me.txtJobPart.Name = "txtJobPart"
        Me.txtJobPart.ReadOnly = True
        Me.txtJobPart.SetBackColor = System.Drawing.Color.White
        Me.txtJobPart.SetBackColorChange = True
        Me.txtJobPart.SetEnterToTabTF = False
        Me.txtJobPart.SetForeColor = System.Drawing.Color.Black
        Me.txtJobPart.SetInputAutoComma = False
        Me.txtJobPart.SetInputDecimalPoint = False
        Me.txtJobPart.SetInputMinus = False
        Me.txtJobPart.SetInputNumber = False
        Me.txtJobPart.SetInputPlus = False
        Me.txtJobPart.Size = New System.Drawing.Size(120, 25)
        Me.txtJobPart.TabIndex = 4
        Me.txtJobPart.TextDefault = ""
        '
        'txtJobPosition
        '
        Me.txtJobPosition.BackColor = System.Drawing.Color.White
        Me.txtJobPosition.ForeColor = System.Drawing.Color.Black
        Me.txtJobPosition.Location = New System.Drawing.Point(632, 16)
        Me.txtJobPosition.MaxLength = 40
        Me.txtJobPosition.Name = "txtJobPosition"
        Me.txtJobPosition.ReadOnly = True
        Me.txtJobPosition.SetBackColor = System.Drawing.Color.White
        Me.txtJobPosition.SetBackColorChange = True
        Me.txtJobPosition.SetEnterToTabTF = False
        Me.txtJobPosition.SetForeColor = System.Drawing.Color.Black
        Me.txtJobPosition.SetInputAutoComma = False
        Me.txtJobPosition.SetInputDecimalPoint = False
        Me.txtJobPosition.SetInputMinus = False
        Me.txtJobPosition.SetInputNumber = False
        Me.txtJobPosition.SetInputPlus = False
        Me.txtJobPosition.Size = New System.Drawing.Size(120, 25)
        Me.txtJobPosition.TabIndex = 11
        Me.txtJobPosition.TextDefault = ""
        '
        'txtJobName
        '
        Me.txtJobName.BackColor = System.Drawing.Color.White
        Me.txtJobName.ForeColor = System.Drawing.Color.Black
        Me.txtJobName.Location = New System.Drawing.Point(88, 16)
        Me.txtJobName.MaxLength = 40
        Me.txtJobName.Name = "txtJobName"
        Me.txtJobName.ReadOnly = True
        Me.txtJobName.SetBackColor = System.Drawing.Color.White
        Me.txtJobName.SetBackColorChange = True
        Me.txtJobName.SetEnterToTabTF = False
        Me.txtJobName.SetForeColor = System.Drawing.Color.Black
        Me.txtJobName.SetInputAutoComma = False
        Me.txtJobName.SetInputDecimalPoint = False
        Me.txtJobName.SetInputMinus = False
        Me.txtJobName.SetInputNumber = False
        Me.txtJobName.SetInputPlus = False
        Me.txtJobName.Size = New System.Drawing.Size(120, 25)
        Me.txtJobName.TabIndex = 2
        Me.txtJobName.TextDefault = ""
        '
        'txtCompanyTitle
        '
        Me.txtCompanyTitle.BackColor = System.Drawing.Color.White
        Me.txtCompanyTitle.ForeColor = System.Drawing.Color.Black
        Me.txtCompanyTitle.Location = New System.Drawing.Point(88, 48)
        Me.txtCompanyTitle.MaxLength = 40
        Me.txtCompanyTitle.Name = "txtCompanyTitle"
        Me.txtCompanyTitle.ReadOnly = True
        Me.txtCompanyTitle.SetBackColor = System.Drawing.Color.White
        Me.txtCompanyTitle.SetBackColorChange = True
        Me.txtCompanyTitle.SetEnterToTabTF = False
        Me.txtCompanyTitle.SetForeColor = System.Drawing.Color.Black
        Me.txtCompanyTitle.SetInputAutoComma = False
        Me.txtCompanyTitle.SetInputDecimalPoint = False
        Me.txtCompanyTitle.SetInputMinus = False
        Me.txtCompanyTitle.SetInputNumber = False
        Me.txtCompanyTitle.SetInputPlus = False
        Me.txtCompanyTitle.Size = New System.Drawing.Size(120, 25)
        Me.txtCompanyTitle.TabIndex = 9
        Me.txtCompanyTitle.TextDefault = ""
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label22.ForeColor = System.Drawing.Color.DimGray
        Me.Label22.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label22.Location = New System.Drawing.Point(8, 16)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(72, 24)
        Me.Label22.TabIndex = 1
        Me.Label22.Text = "직업"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnMapViewCompany
        '
        Me.btnMapViewCompany.BackColor = System.Drawing.Color.White
        Me.btnMapViewCompany.ForeColor = System.Drawing.Color.Black
        Me.btnMapViewCompany.Location = New System.Drawing.Point(760, 112)
        Me.btnMapViewCompany.Name = "btnMapViewCompany"
        Me.btnMapViewCompany.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.ColorBlue1
        Me.btnMapViewCompany.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMapViewCompany.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMapViewCompany.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMapViewCompany.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMapViewCompany.SetFocusMark = True
        Me.btnMapViewCompany.SetImageXGap = 0
        Me.btnMapViewCompany.SetImageYGap = 0
        Me.btnMapViewCompany.SetLeftRounding = True
        Me.btnMapViewCompany.SetOnOff = True
        Me.btnMapViewCompany.SetRightRounding = True
        Me.btnMapViewCompany.SetSubTextMode = False
        Me.btnMapViewCompany.SetXGap = 0
        Me.btnMapViewCompany.SetYGap = 0
        Me.btnMapViewCompany.Size = New System.Drawing.Size(48, 24)
        Me.btnMapViewCompany.TabIndex = 17
        Me.btnMapViewCompany.Text = "지도"
        Me.btnMapViewCompany.UseVisualStyleBackColor = False
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label36.ForeColor = System.Drawing.Color.DimGray
        Me.Label36.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label36.Location = New System.Drawing.Point(8, 48)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(72, 24)
        Me.Label36.TabIndex = 8
        Me.Label36.Text = "회사명"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label35.ForeColor = System.Drawing.Color.DimGray
        Me.Label35.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label35.Location = New System.Drawing.Point(552, 16)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(72, 24)
        Me.Label35.TabIndex = 10
        Me.Label35.Text = "직급"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label24.ForeColor = System.Drawing.Color.DimGray
        Me.Label24.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label24.Location = New System.Drawing.Point(280, 16)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(72, 24)
        Me.Label24.TabIndex = 3
        Me.Label24.Text = "부서"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label34.ForeColor = System.Drawing.Color.DimGray
        Me.Label34.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label34.Location = New System.Drawing.Point(280, 80)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(72, 24)
        Me.Label34.TabIndex = 5
        Me.Label34.Text = "직장 전화"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label29.ForeColor = System.Drawing.Color.DimGray
        Me.Label29.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label29.Location = New System.Drawing.Point(552, 80)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(72, 24)
        Me.Label29.TabIndex = 12
        Me.Label29.Text = "직장 팩스"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label23.ForeColor = System.Drawing.Color.DimGray
        Me.Label23.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label23.Location = New System.Drawing.Point(280, 112)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(72, 24)
        Me.Label23.TabIndex = 15
        Me.Label23.Text = "직장 주소"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblFax
        '
        Me.lblFax.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblFax.ForeColor = System.Drawing.Color.DimGray
        Me.lblFax.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFax.Location = New System.Drawing.Point(480, 104)
        Me.lblFax.Name = "lblFax"
        Me.lblFax.Size = New System.Drawing.Size(72, 24)
        Me.lblFax.TabIndex = 31
        Me.lblFax.Text = "팩스"
        Me.lblFax.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnPwdView
        '
        Me.btnPwdView.BackColor = System.Drawing.Color.White
        Me.btnPwdView.ForeColor = System.Drawing.Color.Black
        Me.btnPwdView.Location = New System.Drawing.Point(960, 72)
        Me.btnPwdView.Name = "btnPwdView"
        Me.btnPwdView.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.ColorBlue1
        Me.btnPwdView.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnPwdView.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnPwdView.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnPwdView.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnPwdView.SetFocusMark = True
        Me.btnPwdView.SetImageXGap = 0
        Me.btnPwdView.SetImageYGap = 0
        Me.btnPwdView.SetLeftRounding = True
        Me.btnPwdView.SetOnOff = True
        Me.btnPwdView.SetRightRounding = True
        Me.btnPwdView.SetSubTextMode = False
        Me.btnPwdView.SetXGap = 0
        Me.btnPwdView.SetYGap = 0
        Me.btnPwdView.Size = New System.Drawing.Size(48, 24)
        Me.btnPwdView.TabIndex = 90
        Me.btnPwdView.Text = "보기"
        Me.btnPwdView.UseVisualStyleBackColor = False
        '
        'lblMemberPoint
        '
        Me.lblMemberPoint.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblMemberPoint.ForeColor = System.Drawing.Color.DimGray
        Me.lblMemberPoint.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMemberPoint.Location = New System.Drawing.Point(752, 8)
        Me.lblMemberPoint.Name = "lblMemberPoint"
        Me.lblMemberPoint.Size = New System.Drawing.Size(72, 24)
        Me.lblMemberPoint.TabIndex = 45
        Me.lblMemberPoint.Text = "포인트"
        Me.lblMemberPoint.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtLastSmsMessage
        '
        Me.txtLastSmsMessage.BackColor = System.Drawing.Color.White
        Me.txtLastSmsMessage.ForeColor = System.Drawing.Color.Black
        Me.txtLastSmsMessage.Location = New System.Drawing.Point(288, 360)
        Me.txtLastSmsMessage.MaxLength = 40
        Me.txtLastSmsMessage.Name = "txtLastSmsMessage"
        Me.txtLastSmsMessage.ReadOnly = True
        Me.txtLastSmsMessage.SetBackColor = System.Drawing.Color.White
        Me.txtLastSmsMessage.SetBackColorChange = True
        Me.txtLastSmsMessage.SetEnterToTabTF = False
        Me.txtLastSmsMessage.SetForeColor = System.Drawing.Color.Black
        Me.txtLastSmsMessage.SetInputAutoComma = False
        Me.txtLastSmsMessage.SetInputDecimalPoint = False
        Me.txtLastSmsMessage.SetInputMinus = False
        Me.txtLastSmsMessage.SetInputNumber = False
        Me.txtLastSmsMessage.SetInputPlus = False
        Me.txtLastSmsMessage.Size = New System.Drawing.Size(664, 25)
        Me.txtLastSmsMessage.TabIndex = 76
        Me.txtLastSmsMessage.TextDefault = ""
        '
        'lblMemberNo
        '
        Me.lblMemberNo.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblMemberNo.ForeColor = System.Drawing.Color.DimGray
        Me.lblMemberNo.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMemberNo.Location = New System.Drawing.Point(208, 8)
        Me.lblMemberNo.Name = "lblMemberNo"
        Me.lblMemberNo.Size = New System.Drawing.Size(72, 24)
        Me.lblMemberNo.TabIndex = 1
        Me.lblMemberNo.Text = "회원번호"
        Me.lblMemberNo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label37.ForeColor = System.Drawing.Color.DimGray
        Me.Label37.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label37.Location = New System.Drawing.Point(208, 360)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(72, 24)
        Me.Label37.TabIndex = 75
        Me.Label37.Text = "최근 문자"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCardNumber
        '
        Me.lblCardNumber.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblCardNumber.ForeColor = System.Drawing.Color.DimGray
        Me.lblCardNumber.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblCardNumber.Location = New System.Drawing.Point(752, 40)
        Me.lblCardNumber.Name = "lblCardNumber"
        Me.lblCardNumber.Size = New System.Drawing.Size(72, 24)
        Me.lblCardNumber.TabIndex = 48
        Me.lblCardNumber.Text = "출입 카드"
        Me.lblCardNumber.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtBankName
        '
        Me.txtBankName.BackColor = System.Drawing.Color.White
        Me.txtBankName.ForeColor = System.Drawing.Color.Black
        Me.txtBankName.Location = New System.Drawing.Point(832, 232)
        Me.txtBankName.MaxLength = 20
        Me.txtBankName.Name = "txtBankName"
        Me.txtBankName.SetBackColor = System.Drawing.Color.White
        Me.txtBankName.SetBackColorChange = True
        Me.txtBankName.SetEnterToTabTF = False
        Me.txtBankName.SetForeColor = System.Drawing.Color.Black
        Me.txtBankName.SetInputAutoComma = False
        Me.txtBankName.SetInputDecimalPoint = False
        Me.txtBankName.SetInputMinus = False
        Me.txtBankName.SetInputNumber = False
        Me.txtBankName.SetInputPlus = False
        Me.txtBankName.Size = New System.Drawing.Size(120, 25)
        Me.txtBankName.TabIndex = 89
        Me.txtBankName.TextDefault = ""
        '
        'lblNickName
        '
        Me.lblNickName.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblNickName.ForeColor = System.Drawing.Color.DimGray
        Me.lblNickName.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblNickName.Location = New System.Drawing.Point(208, 40)
        Me.lblNickName.Name = "lblNickName"
        Me.lblNickName.Size = New System.Drawing.Size(72, 24)
        Me.lblNickName.TabIndex = 3
        Me.lblNickName.Text = "별명"
        Me.lblNickName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnMapView
        '
        Me.btnMapView.BackColor = System.Drawing.Color.White
        Me.btnMapView.ForeColor = System.Drawing.Color.Black
        Me.btnMapView.Location = New System.Drawing.Point(960, 328)
        Me.btnMapView.Name = "btnMapView"
        Me.btnMapView.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.ColorBlue1
        Me.btnMapView.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMapView.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMapView.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMapView.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMapView.SetFocusMark = True
        Me.btnMapView.SetImageXGap = 0
        Me.btnMapView.SetImageYGap = 0
        Me.btnMapView.SetLeftRounding = True
        Me.btnMapView.SetOnOff = True
        Me.btnMapView.SetRightRounding = True
        Me.btnMapView.SetSubTextMode = False
        Me.btnMapView.SetXGap = 0
        Me.btnMapView.SetYGap = 0
        Me.btnMapView.Size = New System.Drawing.Size(48, 24)
        Me.btnMapView.TabIndex = 22
        Me.btnMapView.Text = "지도"
        Me.btnMapView.UseVisualStyleBackColor = False
        '
        'lblLockerInfo
        '
        Me.lblLockerInfo.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblLockerInfo.ForeColor = System.Drawing.Color.DimGray
        Me.lblLockerInfo.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLockerInfo.Location = New System.Drawing.Point(752, 103)
        Me.lblLockerInfo.Name = "lblLockerInfo"
        Me.lblLockerInfo.Size = New System.Drawing.Size(72, 24)
        Me.lblLockerInfo.TabIndex = 51
        Me.lblLockerInfo.Text = "사물함"
        Me.lblLockerInfo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label41
        '
        Me.Label41.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label41.ForeColor = System.Drawing.Color.DimGray
        Me.Label41.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label41.Location = New System.Drawing.Point(752, 296)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(72, 24)
        Me.Label41.TabIndex = 87
        Me.Label41.Text = "계좌번호"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMemberGroup
        '
        Me.lblMemberGroup.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblMemberGroup.ForeColor = System.Drawing.Color.DimGray
        Me.lblMemberGroup.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMemberGroup.Location = New System.Drawing.Point(208, 72)
        Me.lblMemberGroup.Name = "lblMemberGroup"
        Me.lblMemberGroup.Size = New System.Drawing.Size(72, 24)
        Me.lblMemberGroup.TabIndex = 5
        Me.lblMemberGroup.Text = "그룹"
        Me.lblMemberGroup.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label20.ForeColor = System.Drawing.Color.DimGray
    End Sub
End Class
