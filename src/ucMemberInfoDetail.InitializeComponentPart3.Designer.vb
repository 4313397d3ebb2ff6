Partial Class ucMemberInfoDetail
    Inherits System.Windows.Forms.UserControl

    'Windows Form Designer를 사용하여 수정할 수 있습니다.  
    '코드 편집기를 사용하여 수정하지 마십시오. 
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Me.Label20.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label20.Location = New System.Drawing.Point(480, 328)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(72, 24)
        Me.Label20.TabIndex = 20
        Me.Label20.Text = "주소"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnCardModify
        '
        Me.btnCardModify.BackColor = System.Drawing.Color.White
        Me.btnCardModify.ForeColor = System.Drawing.Color.Black
        Me.btnCardModify.Location = New System.Drawing.Point(960, 40)
        Me.btnCardModify.Name = "btnCardModify"
        Me.btnCardModify.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Style2
        Me.btnCardModify.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnCardModify.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnCardModify.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnCardModify.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnCardModify.SetFocusMark = True
        Me.btnCardModify.SetImageXGap = 0
        Me.btnCardModify.SetImageYGap = 0
        Me.btnCardModify.SetLeftRounding = True
        Me.btnCardModify.SetOnOff = True
        Me.btnCardModify.SetRightRounding = True
        Me.btnCardModify.SetSubTextMode = False
        Me.btnCardModify.SetXGap = 0
        Me.btnCardModify.SetYGap = 0
        Me.btnCardModify.Size = New System.Drawing.Size(48, 24)
        Me.btnCardModify.TabIndex = 50
        Me.btnCardModify.Text = "변경"
        Me.btnCardModify.UseVisualStyleBackColor = False
        '
        'txtMemberAddr
        '
        Me.txtMemberAddr.BackColor = System.Drawing.Color.White
        Me.txtMemberAddr.ForeColor = System.Drawing.Color.Black
        Me.txtMemberAddr.Location = New System.Drawing.Point(560, 328)
        Me.txtMemberAddr.MaxLength = 40
        Me.txtMemberAddr.Name = "txtMemberAddr"
        Me.txtMemberAddr.ReadOnly = True
        Me.txtMemberAddr.SetBackColor = System.Drawing.Color.White
        Me.txtMemberAddr.SetBackColorChange = True
        Me.txtMemberAddr.SetEnterToTabTF = False
        Me.txtMemberAddr.SetForeColor = System.Drawing.Color.Black
        Me.txtMemberAddr.SetInputAutoComma = False
        Me.txtMemberAddr.SetInputDecimalPoint = False
        Me.txtMemberAddr.SetInputMinus = False
        Me.txtMemberAddr.SetInputNumber = False
        Me.txtMemberAddr.SetInputPlus = False
        Me.txtMemberAddr.Size = New System.Drawing.Size(392, 25)
        Me.txtMemberAddr.TabIndex = 21
        Me.txtMemberAddr.TextDefault = ""
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label38.ForeColor = System.Drawing.Color.DimGray
        Me.Label38.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label38.Location = New System.Drawing.Point(752, 264)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(72, 24)
        Me.Label38.TabIndex = 85
        Me.Label38.Text = "예금주"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnMemberPointAdd
        '
        Me.btnMemberPointAdd.BackColor = System.Drawing.Color.White
        Me.btnMemberPointAdd.ForeColor = System.Drawing.Color.Black
        Me.btnMemberPointAdd.Location = New System.Drawing.Point(960, 8)
        Me.btnMemberPointAdd.Name = "btnMemberPointAdd"
        Me.btnMemberPointAdd.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Style2
        Me.btnMemberPointAdd.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMemberPointAdd.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMemberPointAdd.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMemberPointAdd.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMemberPointAdd.SetFocusMark = True
        Me.btnMemberPointAdd.SetImageXGap = 0
        Me.btnMemberPointAdd.SetImageYGap = 0
        Me.btnMemberPointAdd.SetLeftRounding = True
        Me.btnMemberPointAdd.SetOnOff = True
        Me.btnMemberPointAdd.SetRightRounding = True
        Me.btnMemberPointAdd.SetSubTextMode = False
        Me.btnMemberPointAdd.SetXGap = 0
        Me.btnMemberPointAdd.SetYGap = 0
        Me.btnMemberPointAdd.Size = New System.Drawing.Size(48, 24)
        Me.btnMemberPointAdd.TabIndex = 47
        Me.btnMemberPointAdd.Text = "적립"
        Me.btnMemberPointAdd.UseVisualStyleBackColor = False
        '
        'txtAccountNumber
        '
        Me.txtAccountNumber.BackColor = System.Drawing.Color.White
        Me.txtAccountNumber.ForeColor = System.Drawing.Color.Black
        Me.txtAccountNumber.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtAccountNumber.Location = New System.Drawing.Point(832, 296)
        Me.txtAccountNumber.MaxLength = 20
        Me.txtAccountNumber.Name = "txtAccountNumber"
        Me.txtAccountNumber.SetBackColor = System.Drawing.Color.White
        Me.txtAccountNumber.SetBackColorChange = True
        Me.txtAccountNumber.SetEnterToTabTF = False
        Me.txtAccountNumber.SetForeColor = System.Drawing.Color.Black
        Me.txtAccountNumber.SetInputAutoComma = False
        Me.txtAccountNumber.SetInputDecimalPoint = False
        Me.txtAccountNumber.SetInputMinus = True
        Me.txtAccountNumber.SetInputNumber = True
        Me.txtAccountNumber.SetInputPlus = False
        Me.txtAccountNumber.Size = New System.Drawing.Size(120, 25)
        Me.txtAccountNumber.TabIndex = 88
        Me.txtAccountNumber.TextDefault = ""
        '
        'btnLockerModify
        '
        Me.btnLockerModify.BackColor = System.Drawing.Color.White
        Me.btnLockerModify.ForeColor = System.Drawing.Color.Black
        Me.btnLockerModify.Location = New System.Drawing.Point(960, 103)
        Me.btnLockerModify.Name = "btnLockerModify"
        Me.btnLockerModify.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Style2
        Me.btnLockerModify.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnLockerModify.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnLockerModify.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnLockerModify.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnLockerModify.SetFocusMark = True
        Me.btnLockerModify.SetImageXGap = 0
        Me.btnLockerModify.SetImageYGap = 0
        Me.btnLockerModify.SetLeftRounding = True
        Me.btnLockerModify.SetOnOff = True
        Me.btnLockerModify.SetRightRounding = True
        Me.btnLockerModify.SetSubTextMode = False
        Me.btnLockerModify.SetXGap = 0
        Me.btnLockerModify.SetYGap = 0
        Me.btnLockerModify.Size = New System.Drawing.Size(48, 24)
        Me.btnLockerModify.TabIndex = 53
        Me.btnLockerModify.Text = "변경"
        Me.btnLockerModify.UseVisualStyleBackColor = False
        '
        'txtBankOwner
        '
        Me.txtBankOwner.BackColor = System.Drawing.Color.White
        Me.txtBankOwner.ForeColor = System.Drawing.Color.Black
        Me.txtBankOwner.Location = New System.Drawing.Point(832, 264)
        Me.txtBankOwner.MaxLength = 20
        Me.txtBankOwner.Name = "txtBankOwner"
        Me.txtBankOwner.SetBackColor = System.Drawing.Color.White
        Me.txtBankOwner.SetBackColorChange = True
        Me.txtBankOwner.SetEnterToTabTF = False
        Me.txtBankOwner.SetForeColor = System.Drawing.Color.Black
        Me.txtBankOwner.SetInputAutoComma = False
        Me.txtBankOwner.SetInputDecimalPoint = False
        Me.txtBankOwner.SetInputMinus = False
        Me.txtBankOwner.SetInputNumber = False
        Me.txtBankOwner.SetInputPlus = False
        Me.txtBankOwner.Size = New System.Drawing.Size(120, 25)
        Me.txtBankOwner.TabIndex = 86
        Me.txtBankOwner.TextDefault = ""
        '
        'txtMemberNo
        '
        Me.txtMemberNo.BackColor = System.Drawing.Color.White
        Me.txtMemberNo.ForeColor = System.Drawing.Color.Black
        Me.txtMemberNo.Location = New System.Drawing.Point(288, 8)
        Me.txtMemberNo.MaxLength = 40
        Me.txtMemberNo.Name = "txtMemberNo"
        Me.txtMemberNo.ReadOnly = True
        Me.txtMemberNo.SetBackColor = System.Drawing.Color.White
        Me.txtMemberNo.SetBackColorChange = True
        Me.txtMemberNo.SetEnterToTabTF = False
        Me.txtMemberNo.SetForeColor = System.Drawing.Color.Black
        Me.txtMemberNo.SetInputAutoComma = False
        Me.txtMemberNo.SetInputDecimalPoint = False
        Me.txtMemberNo.SetInputMinus = False
        Me.txtMemberNo.SetInputNumber = False
        Me.txtMemberNo.SetInputPlus = False
        Me.txtMemberNo.Size = New System.Drawing.Size(120, 25)
        Me.txtMemberNo.TabIndex = 2
        Me.txtMemberNo.TextDefault = ""
        '
        'Label39
        '
        Me.Label39.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label39.ForeColor = System.Drawing.Color.DimGray
        Me.Label39.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label39.Location = New System.Drawing.Point(752, 232)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(72, 24)
        Me.Label39.TabIndex = 83
        Me.Label39.Text = "은행"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnFaxSend
        '
        Me.btnFaxSend.BackColor = System.Drawing.Color.White
        Me.btnFaxSend.ForeColor = System.Drawing.Color.Black
        Me.btnFaxSend.Location = New System.Drawing.Point(688, 104)
        Me.btnFaxSend.Name = "btnFaxSend"
        Me.btnFaxSend.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Style2
        Me.btnFaxSend.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnFaxSend.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnFaxSend.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnFaxSend.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnFaxSend.SetFocusMark = True
        Me.btnFaxSend.SetImageXGap = 0
        Me.btnFaxSend.SetImageYGap = 0
        Me.btnFaxSend.SetLeftRounding = True
        Me.btnFaxSend.SetOnOff = True
        Me.btnFaxSend.SetRightRounding = True
        Me.btnFaxSend.SetSubTextMode = False
        Me.btnFaxSend.SetXGap = 0
        Me.btnFaxSend.SetYGap = 0
        Me.btnFaxSend.Size = New System.Drawing.Size(48, 24)
        Me.btnFaxSend.TabIndex = 33
        Me.btnFaxSend.Text = "전송"
        Me.btnFaxSend.UseVisualStyleBackColor = False
        '
        'Label42
        '
        Me.Label42.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label42.ForeColor = System.Drawing.Color.DimGray
        Me.Label42.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label42.Location = New System.Drawing.Point(752, 200)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(72, 24)
        Me.Label42.TabIndex = 81
        Me.Label42.Text = "계좌 별칭"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMemberGroup
        '
        Me.txtMemberGroup.BackColor = System.Drawing.Color.White
        Me.txtMemberGroup.ForeColor = System.Drawing.Color.Black
        Me.txtMemberGroup.Location = New System.Drawing.Point(288, 72)
        Me.txtMemberGroup.MaxLength = 40
        Me.txtMemberGroup.Name = "txtMemberGroup"
        Me.txtMemberGroup.ReadOnly = True
        Me.txtMemberGroup.SetBackColor = System.Drawing.Color.White
        Me.txtMemberGroup.SetBackColorChange = True
        Me.txtMemberGroup.SetEnterToTabTF = False
        Me.txtMemberGroup.SetForeColor = System.Drawing.Color.Black
        Me.txtMemberGroup.SetInputAutoComma = False
        Me.txtMemberGroup.SetInputDecimalPoint = False
        Me.txtMemberGroup.SetInputMinus = False
        Me.txtMemberGroup.SetInputNumber = False
        Me.txtMemberGroup.SetInputPlus = False
        Me.txtMemberGroup.Size = New System.Drawing.Size(120, 25)
        Me.txtMemberGroup.TabIndex = 6
        Me.txtMemberGroup.TextDefault = ""
        '
        'txtBankNickname
        '
        Me.txtBankNickname.BackColor = System.Drawing.Color.White
        Me.txtBankNickname.ForeColor = System.Drawing.Color.Black
        Me.txtBankNickname.Location = New System.Drawing.Point(832, 200)
        Me.txtBankNickname.MaxLength = 20
        Me.txtBankNickname.Name = "txtBankNickname"
        Me.txtBankNickname.SetBackColor = System.Drawing.Color.White
        Me.txtBankNickname.SetBackColorChange = True
        Me.txtBankNickname.SetEnterToTabTF = False
        Me.txtBankNickname.SetForeColor = System.Drawing.Color.Black
        Me.txtBankNickname.SetInputAutoComma = False
        Me.txtBankNickname.SetInputDecimalPoint = False
        Me.txtBankNickname.SetInputMinus = False
        Me.txtBankNickname.SetInputNumber = False
        Me.txtBankNickname.SetInputPlus = False
        Me.txtBankNickname.Size = New System.Drawing.Size(120, 25)
        Me.txtBankNickname.TabIndex = 82
        Me.txtBankNickname.TextDefault = ""
        '
        'lblUserName
        '
        Me.lblUserName.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblUserName.ForeColor = System.Drawing.Color.DimGray
        Me.lblUserName.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblUserName.Location = New System.Drawing.Point(208, 136)
        Me.lblUserName.Name = "lblUserName"
        Me.lblUserName.Size = New System.Drawing.Size(72, 24)
        Me.lblUserName.TabIndex = 10
        Me.lblUserName.Text = "담당자"
        Me.lblUserName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtKioskPwd
        '
        Me.txtKioskPwd.BackColor = System.Drawing.Color.White
        Me.txtKioskPwd.ForeColor = System.Drawing.Color.Black
        Me.txtKioskPwd.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtKioskPwd.Location = New System.Drawing.Point(832, 72)
        Me.txtKioskPwd.MaxLength = 4
        Me.txtKioskPwd.Name = "txtKioskPwd"
        Me.txtKioskPwd.PasswordChar = Global.Microsoft.VisualBasic.ChrW(9679)
        Me.txtKioskPwd.ReadOnly = True
        Me.txtKioskPwd.SetBackColor = System.Drawing.Color.White
        Me.txtKioskPwd.SetBackColorChange = True
        Me.txtKioskPwd.SetEnterToTabTF = False
        Me.txtKioskPwd.SetForeColor = System.Drawing.Color.Black
        Me.txtKioskPwd.SetInputAutoComma = False
        Me.txtKioskPwd.SetInputDecimalPoint = False
        Me.txtKioskPwd.SetInputMinus = False
        Me.txtKioskPwd.SetInputNumber = True
        Me.txtKioskPwd.SetInputPlus = False
        Me.txtKioskPwd.Size = New System.Drawing.Size(120, 25)
        Me.txtKioskPwd.TabIndex = 80
        Me.txtKioskPwd.TextDefault = "미설정"
        '
        'lblRegReason
        '
        Me.lblRegReason.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblRegReason.ForeColor = System.Drawing.Color.DimGray
        Me.lblRegReason.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRegReason.Location = New System.Drawing.Point(208, 168)
        Me.lblRegReason.Name = "lblRegReason"
        Me.lblRegReason.Size = New System.Drawing.Size(72, 24)
        Me.lblRegReason.TabIndex = 12
        Me.lblRegReason.Text = "등록 목적"
        Me.lblRegReason.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtNickName
        '
        Me.txtNickName.BackColor = System.Drawing.Color.White
        Me.txtNickName.ForeColor = System.Drawing.Color.Black
        Me.txtNickName.Location = New System.Drawing.Point(288, 40)
        Me.txtNickName.MaxLength = 40
        Me.txtNickName.Name = "txtNickName"
        Me.txtNickName.ReadOnly = True
        Me.txtNickName.SetBackColor = System.Drawing.Color.White
        Me.txtNickName.SetBackColorChange = True
        Me.txtNickName.SetEnterToTabTF = False
        Me.txtNickName.SetForeColor = System.Drawing.Color.Black
        Me.txtNickName.SetInputAutoComma = False
        Me.txtNickName.SetInputDecimalPoint = False
        Me.txtNickName.SetInputMinus = False
        Me.txtNickName.SetInputNumber = False
        Me.txtNickName.SetInputPlus = False
        Me.txtNickName.Size = New System.Drawing.Size(120, 25)
        Me.txtNickName.TabIndex = 4
        Me.txtNickName.TextDefault = ""
        '
        'Label40
        '
        Me.Label40.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label40.ForeColor = System.Drawing.Color.DimGray
        Me.Label40.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label40.Location = New System.Drawing.Point(752, 72)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(72, 24)
        Me.Label40.TabIndex = 79
        Me.Label40.Text = "출입 비번"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtUserName
        '
        Me.txtUserName.BackColor = System.Drawing.Color.White
        Me.txtUserName.ForeColor = System.Drawing.Color.Black
        Me.txtUserName.Location = New System.Drawing.Point(288, 136)
        Me.txtUserName.MaxLength = 40
        Me.txtUserName.Name = "txtUserName"
        Me.txtUserName.ReadOnly = True
        Me.txtUserName.SetBackColor = System.Drawing.Color.White
        Me.txtUserName.SetBackColorChange = True
        Me.txtUserName.SetEnterToTabTF = False
        Me.txtUserName.SetForeColor = System.Drawing.Color.Black
        Me.txtUserName.SetInputAutoComma = False
        Me.txtUserName.SetInputDecimalPoint = False
        Me.txtUserName.SetInputMinus = False
        Me.txtUserName.SetInputNumber = False
        Me.txtUserName.SetInputPlus = False
        Me.txtUserName.Size = New System.Drawing.Size(120, 25)
        Me.txtUserName.TabIndex = 11
        Me.txtUserName.TextDefault = ""
        '
        'lblAdverChannel
        '
        Me.lblAdverChannel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblAdverChannel.ForeColor = System.Drawing.Color.DimGray
        Me.lblAdverChannel.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblAdverChannel.Location = New System.Drawing.Point(208, 200)
        Me.lblAdverChannel.Name = "lblAdverChannel"
        Me.lblAdverChannel.Size = New System.Drawing.Size(72, 24)
        Me.lblAdverChannel.TabIndex = 14
        Me.lblAdverChannel.Text = "유입 경로"
        Me.lblAdverChannel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCarName
        '
        Me.lblCarName.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblCarName.ForeColor = System.Drawing.Color.DimGray
        Me.lblCarName.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblCarName.Location = New System.Drawing.Point(480, 232)
        Me.lblCarName.Name = "lblCarName"
        Me.lblCarName.Size = New System.Drawing.Size(72, 24)
        Me.lblCarName.TabIndex = 18
        Me.lblCarName.Text = "자동차"
        Me.lblCarName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMemberPoint
        '
        Me.txtMemberPoint.BackColor = System.Drawing.Color.White
        Me.txtMemberPoint.ForeColor = System.Drawing.Color.Black
        Me.txtMemberPoint.Location = New System.Drawing.Point(832, 8)
        Me.txtMemberPoint.MaxLength = 40
        Me.txtMemberPoint.Name = "txtMemberPoint"
        Me.txtMemberPoint.ReadOnly = True
        Me.txtMemberPoint.SetBackColor = System.Drawing.Color.White
        Me.txtMemberPoint.SetBackColorChange = True
        Me.txtMemberPoint.SetEnterToTabTF = False
        Me.txtMemberPoint.SetForeColor = System.Drawing.Color.Black
        Me.txtMemberPoint.SetInputAutoComma = False
        Me.txtMemberPoint.SetInputDecimalPoint = False
        Me.txtMemberPoint.SetInputMinus = False
        Me.txtMemberPoint.SetInputNumber = False
        Me.txtMemberPoint.SetInputPlus = False
        Me.txtMemberPoint.Size = New System.Drawing.Size(120, 25)
        Me.txtMemberPoint.TabIndex = 46
        Me.txtMemberPoint.TextDefault = ""
        '
        'txtCarInfo
        '
        Me.txtCarInfo.BackColor = System.Drawing.Color.White
        Me.txtCarInfo.ForeColor = System.Drawing.Color.Black
        Me.txtCarInfo.Location = New System.Drawing.Point(560, 232)
        Me.txtCarInfo.MaxLength = 40
        Me.txtCarInfo.Name = "txtCarInfo"
        Me.txtCarInfo.ReadOnly = True
        Me.txtCarInfo.SetBackColor = System.Drawing.Color.White
        Me.txtCarInfo.SetBackColorChange = True
        Me.txtCarInfo.SetEnterToTabTF = False
        Me.txtCarInfo.SetForeColor = System.Drawing.Color.Black
        Me.txtCarInfo.SetInputAutoComma = False
        Me.txtCarInfo.SetInputDecimalPoint = False
        Me.txtCarInfo.SetInputMinus = False
        Me.txtCarInfo.SetInputNumber = False
        Me.txtCarInfo.SetInputPlus = False
        Me.txtCarInfo.Size = New System.Drawing.Size(120, 25)
        Me.txtCarInfo.TabIndex = 19
        Me.txtCarInfo.TextDefault = ""
        '
        'txtCardNumber
        '
        Me.txtCardNumber.BackColor = System.Drawing.Color.White
        Me.txtCardNumber.ForeColor = System.Drawing.Color.Black
        Me.txtCardNumber.Location = New System.Drawing.Point(832, 40)
        Me.txtCardNumber.MaxLength = 40
        Me.txtCardNumber.Name = "txtCardNumber"
        Me.txtCardNumber.ReadOnly = True
        Me.txtCardNumber.SetBackColor = System.Drawing.Color.White
        Me.txtCardNumber.SetBackColorChange = True
        Me.txtCardNumber.SetEnterToTabTF = False
        Me.txtCardNumber.SetForeColor = System.Drawing.Color.Black
        Me.txtCardNumber.SetInputAutoComma = False
        Me.txtCardNumber.SetInputDecimalPoint = False
        Me.txtCardNumber.SetInputMinus = False
        Me.txtCardNumber.SetInputNumber = False
        Me.txtCardNumber.SetInputPlus = False
        Me.txtCardNumber.Size = New System.Drawing.Size(120, 25)
        Me.txtCardNumber.TabIndex = 49
        Me.txtCardNumber.TextDefault = ""
        '
        'txtLockerInfo
        '
        Me.txtLockerInfo.BackColor = System.Drawing.Color.White
        Me.txtLockerInfo.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtLockerInfo.ForeColor = System.Drawing.Color.Black
        Me.txtLockerInfo.Location = New System.Drawing.Point(832, 103)
        Me.txtLockerInfo.MaxLength = 40
        Me.txtLockerInfo.Name = "txtLockerInfo"
        Me.txtLockerInfo.ReadOnly = True
        Me.txtLockerInfo.SetBackColor = System.Drawing.Color.White
        Me.txtLockerInfo.SetBackColorChange = True
        Me.txtLockerInfo.SetEnterToTabTF = False
        Me.txtLockerInfo.SetForeColor = System.Drawing.Color.Black
        Me.txtLockerInfo.SetInputAutoComma = False
        Me.txtLockerInfo.SetInputDecimalPoint = False
        Me.txtLockerInfo.SetInputMinus = False
        Me.txtLockerInfo.SetInputNumber = False
        Me.txtLockerInfo.SetInputPlus = False
        Me.txtLockerInfo.Size = New System.Drawing.Size(120, 25)
        Me.txtLockerInfo.TabIndex = 52
        Me.txtLockerInfo.TextDefault = ""
        '
        'txtTelNum
        '
        Me.txtTelNum.BackColor = System.Drawing.Color.White
        Me.txtTelNum.ForeColor = System.Drawing.Color.Black
        Me.txtTelNum.Location = New System.Drawing.Point(560, 72)
        Me.txtTelNum.MaxLength = 40
        Me.txtTelNum.Name = "txtTelNum"
        Me.txtTelNum.ReadOnly = True
        Me.txtTelNum.SetBackColor = System.Drawing.Color.White
        Me.txtTelNum.SetBackColorChange = True
        Me.txtTelNum.SetEnterToTabTF = False
        Me.txtTelNum.SetForeColor = System.Drawing.Color.Black
        Me.txtTelNum.SetInputAutoComma = False
        Me.txtTelNum.SetInputDecimalPoint = False
        Me.txtTelNum.SetInputMinus = False
        Me.txtTelNum.SetInputNumber = False
        Me.txtTelNum.SetInputPlus = False
        Me.txtTelNum.Size = New System.Drawing.Size(120, 25)
        Me.txtTelNum.TabIndex = 29
        Me.txtTelNum.TextDefault = ""
        '
        'txtAgeRangeName
        '
        Me.txtAgeRangeName.BackColor = System.Drawing.Color.White
        Me.txtAgeRangeName.ForeColor = System.Drawing.Color.Black
        Me.txtAgeRangeName.Location = New System.Drawing.Point(288, 104)
        Me.txtAgeRangeName.MaxLength = 40
        Me.txtAgeRangeName.Name = "txtAgeRangeName"
        Me.txtAgeRangeName.ReadOnly = True
        Me.txtAgeRangeName.SetBackColor = System.Drawing.Color.White
        Me.txtAgeRangeName.SetBackColorChange = True
        Me.txtAgeRangeName.SetEnterToTabTF = False
        Me.txtAgeRangeName.SetForeColor = System.Drawing.Color.Black
        Me.txtAgeRangeName.SetInputAutoComma = False
        Me.txtAgeRangeName.SetInputDecimalPoint = False
        Me.txtAgeRangeName.SetInputMinus = False
        Me.txtAgeRangeName.SetInputNumber = False
        Me.txtAgeRangeName.SetInputPlus = False
        Me.txtAgeRangeName.Size = New System.Drawing.Size(120, 25)
        Me.txtAgeRangeName.TabIndex = 9
        Me.txtAgeRangeName.TextDefault = ""
        '
        'txtMobile2
        '
        Me.txtMobile2.BackColor = System.Drawing.Color.White
        Me.txtMobile2.ForeColor = System.Drawing.Color.Black
        Me.txtMobile2.Location = New System.Drawing.Point(560, 40)
        Me.txtMobile2.MaxLength = 40
        Me.txtMobile2.Name = "txtMobile2"
        Me.txtMobile2.ReadOnly = True
        Me.txtMobile2.SetBackColor = System.Drawing.Color.White
        Me.txtMobile2.SetBackColorChange = True
        Me.txtMobile2.SetEnterToTabTF = False
        Me.txtMobile2.SetForeColor = System.Drawing.Color.Black
        Me.txtMobile2.SetInputAutoComma = False
        Me.txtMobile2.SetInputDecimalPoint = False
        Me.txtMobile2.SetInputMinus = False
        Me.txtMobile2.SetInputNumber = False
        Me.txtMobile2.SetInputPlus = False
        Me.txtMobile2.Size = New System.Drawing.Size(120, 25)
        Me.txtMobile2.TabIndex = 26
        Me.txtMobile2.TextDefault = ""
        '
        'lblAgeRange
        '
        Me.lblAgeRange.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblAgeRange.ForeColor = System.Drawing.Color.DimGray
        Me.lblAgeRange.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblAgeRange.Location = New System.Drawing.Point(208, 104)
        Me.lblAgeRange.Name = "lblAgeRange"
        Me.lblAgeRange.Size = New System.Drawing.Size(72, 24)
        Me.lblAgeRange.TabIndex = 8
        Me.lblAgeRange.Text = "연령"
        Me.lblAgeRange.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnCallTel
        '
        Me.btnCallTel.BackColor = System.Drawing.Color.White
        Me.btnCallTel.Enabled = False
        Me.btnCallTel.ForeColor = System.Drawing.Color.Black
        Me.btnCallTel.Location = New System.Drawing.Point(688, 72)
        Me.btnCallTel.Name = "btnCallTel"
        Me.btnCallTel.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Style2
        Me.btnCallTel.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnCallTel.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnCallTel.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnCallTel.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnCallTel.SetFocusMark = True
        Me.btnCallTel.SetImageXGap = 0
        Me.btnCallTel.SetImageYGap = 0
        Me.btnCallTel.SetLeftRounding = True
        Me.btnCallTel.SetOnOff = True
        Me.btnCallTel.SetRightRounding = True
        Me.btnCallTel.SetSubTextMode = False
        Me.btnCallTel.SetXGap = 0
        Me.btnCallTel.SetYGap = 0
        Me.btnCallTel.Size = New System.Drawing.Size(48, 24)
        Me.btnCallTel.TabIndex = 30
        Me.btnCallTel.Text = "전화"
        Me.btnCallTel.UseVisualStyleBackColor = False
        Me.btnCallTel.Visible = False
        '
        'txtMobile1
        '
        Me.txtMobile1.BackColor = System.Drawing.Color.White
        Me.txtMobile1.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtMobile1.ForeColor = System.Drawing.Color.Black
        Me.txtMobile1.Location = New System.Drawing.Point(560, 8)
        Me.txtMobile1.MaxLength = 40
        Me.txtMobile1.Name = "txtMobile1"
        Me.txtMobile1.ReadOnly = True
        Me.txtMobile1.SetBackColor = System.Drawing.Color.White
        Me.txtMobile1.SetBackColorChange = True
        Me.txtMobile1.SetEnterToTabTF = False
        Me.txtMobile1.SetForeColor = System.Drawing.Color.Black
        Me.txtMobile1.SetInputAutoComma = False
        Me.txtMobile1.SetInputDecimalPoint = False
        Me.txtMobile1.SetInputMinus = False
        Me.txtMobile1.SetInputNumber = False
        Me.txtMobile1.SetInputPlus = False
        Me.txtMobile1.Size = New System.Drawing.Size(120, 25)
        Me.txtMobile1.TabIndex = 23
        Me.txtMobile1.TextDefault = ""
        '
        'btnCallMobile2
        '
        Me.btnCallMobile2.BackColor = System.Drawing.Color.White
        Me.btnCallMobile2.Enabled = False
        Me.btnCallMobile2.ForeColor = System.Drawing.Color.Black
        Me.btnCallMobile2.Location = New System.Drawing.Point(688, 40)
        Me.btnCallMobile2.Name = "btnCallMobile2"
        Me.btnCallMobile2.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Style2
        Me.btnCallMobile2.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnCallMobile2.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnCallMobile2.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnCallMobile2.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnCallMobile2.SetFocusMark = True
        Me.btnCallMobile2.SetImageXGap = 0
        Me.btnCallMobile2.SetImageYGap = 0
        Me.btnCallMobile2.SetLeftRounding = True
        Me.btnCallMobile2.SetOnOff = True
        Me.btnCallMobile2.SetRightRounding = True
        Me.btnCallMobile2.SetSubTextMode = False
        Me.btnCallMobile2.SetXGap = 0
        Me.btnCallMobile2.SetYGap = 0
        Me.btnCallMobile2.Size = New System.Drawing.Size(48, 24)
        Me.btnCallMobile2.TabIndex = 27
        Me.btnCallMobile2.Text = "전화"
        Me.btnCallMobile2.UseVisualStyleBackColor = False
        Me.btnCallMobile2.Visible = False
        '
        'txtFaxNum
        '
        Me.txtFaxNum.BackColor = System.Drawing.Color.White
        Me.txtFaxNum.ForeColor = System.Drawing.Color.Black
        Me.txtFaxNum.Location = New System.Drawing.Point(560, 104)
        Me.txtFaxNum.MaxLength = 40
        Me.txtFaxNum.Name = "txtFaxNum"
        Me.txtFaxNum.ReadOnly = True
        Me.txtFaxNum.SetBackColor = System.Drawing.Color.White
        Me.txtFaxNum.SetBackColorChange = True
        Me.txtFaxNum.SetEnterToTabTF = False
        Me.txtFaxNum.SetForeColor = System.Drawing.Color.Black
        Me.txtFaxNum.SetInputAutoComma = False
        Me.txtFaxNum.SetInputDecimalPoint = False
        Me.txtFaxNum.SetInputMinus = False
        Me.txtFaxNum.SetInputNumber = False
        Me.txtFaxNum.SetInputPlus = False
        Me.txtFaxNum.Size = New System.Drawing.Size(120, 25)
        Me.txtFaxNum.TabIndex = 32
        Me.txtFaxNum.TextDefault = ""
        '
        'txtWeddingDay
        '
        Me.txtWeddingDay.BackColor = System.Drawing.Color.White
        Me.txtWeddingDay.ForeColor = System.Drawing.Color.Black
        Me.txtWeddingDay.Location = New System.Drawing.Point(560, 296)
        Me.txtWeddingDay.MaxLength = 40
        Me.txtWeddingDay.Name = "txtWeddingDay"
        Me.txtWeddingDay.ReadOnly = True
        Me.txtWeddingDay.SetBackColor = System.Drawing.Color.White
        Me.txtWeddingDay.SetBackColorChange = True
        Me.txtWeddingDay.SetEnterToTabTF = False
        Me.txtWeddingDay.SetForeColor = System.Drawing.Color.Black
        Me.txtWeddingDay.SetInputAutoComma = False
        Me.txtWeddingDay.SetInputDecimalPoint = False
        Me.txtWeddingDay.SetInputMinus = False
        Me.txtWeddingDay.SetInputNumber = False
        Me.txtWeddingDay.SetInputPlus = False
        Me.txtWeddingDay.Size = New System.Drawing.Size(120, 25)
        Me.txtWeddingDay.TabIndex = 44
        Me.txtWeddingDay.TextDefault = ""
        '
        'txtRegReason
        '
        Me.txtRegReason.BackColor = System.Drawing.Color.White
        Me.txtRegReason.ForeColor = System.Drawing.Color.Black
        Me.txtRegReason.Location = New System.Drawing.Point(288, 168)
        Me.txtRegReason.MaxLength = 40
        Me.txtRegReason.Name = "txtRegReason"
        Me.txtRegReason.ReadOnly = True
        Me.txtRegReason.SetBackColor = System.Drawing.Color.White
        Me.txtRegReason.SetBackColorChange = True
        Me.txtRegReason.SetEnterToTabTF = False
        Me.txtRegReason.SetForeColor = System.Drawing.Color.Black
        Me.txtRegReason.SetInputAutoComma = False
        Me.txtRegReason.SetInputDecimalPoint = False
        Me.txtRegReason.SetInputMinus = False
        Me.txtRegReason.SetInputNumber = False
        Me.txtRegReason.SetInputPlus = False
        Me.txtRegReason.Size = New System.Drawing.Size(120, 25)
        Me.txtRegReason.TabIndex = 13
        Me.txtRegReason.TextDefault = ""
        '
        'txtCounselReserve
        '
        Me.txtCounselReserve.BackColor = System.Drawing.Color.White
        Me.txtCounselReserve.ForeColor = System.Drawing.Color.Black
        Me.txtCounselReserve.Location = New System.Drawing.Point(288, 296)
        Me.txtCounselReserve.MaxLength = 40
        Me.txtCounselReserve.Name = "txtCounselReserve"
        Me.txtCounselReserve.ReadOnly = True
        Me.txtCounselReserve.SetBackColor = System.Drawing.Color.White
        Me.txtCounselReserve.SetBackColorChange = True
        Me.txtCounselReserve.SetEnterToTabTF = False
        Me.txtCounselReserve.SetForeColor = System.Drawing.Color.Black
        Me.txtCounselReserve.SetInputAutoComma = False
        Me.txtCounselReserve.SetInputDecimalPoint = False
        Me.txtCounselReserve.SetInputMinus = False
        Me.txtCounselReserve.SetInputNumber = False
        Me.txtCounselReserve.SetInputPlus = False
        Me.txtCounselReserve.Size = New System.Drawing.Size(120, 25)
        Me.txtCounselReserve.TabIndex = 63
        Me.txtCounselReserve.TextDefault = ""
        '
        'txtAdverChannel
        '
        Me.txtAdverChannel.BackColor = System.Drawing.Color.White
        Me.txtAdverChannel.ForeColor = System.Drawing.Color.Black
        Me.txtAdverChannel.Location = New System.Drawing.Point(288, 200)
        Me.txtAdverChannel.MaxLength = 40
        Me.txtAdverChannel.Name = "txtAdverChannel"
        Me.txtAdverChannel.ReadOnly = True
        Me.txtAdverChannel.SetBackColor = System.Drawing.Color.White
        Me.txtAdverChannel.SetBackColorChange = True
        Me.txtAdverChannel.SetEnterToTabTF = False
        Me.txtAdverChannel.SetForeColor = System.Drawing.Color.Black
        Me.txtAdverChannel.SetInputAutoComma = False
        Me.txtAdverChannel.SetInputDecimalPoint = False
        Me.txtAdverChannel.SetInputMinus = False
        Me.txtAdverChannel.SetInputNumber = False
        Me.txtAdverChannel.SetInputPlus = False
        Me.txtAdverChannel.Size = New System.Drawing.Size(120, 25)
        Me.txtAdverChannel.TabIndex = 15
        Me.txtAdverChannel.TextDefault = ""
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label33.ForeColor = System.Drawing.Color.DimGray
        Me.Label33.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label33.Location = New System.Drawing.Point(208, 296)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(72, 24)
        Me.Label33.TabIndex = 62
        Me.Label33.Text = "상담 예정"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnMemberGroupModify
        '
        Me.btnMemberGroupModify.BackColor = System.Drawing.Color.White
        Me.btnMemberGroupModify.ForeColor = System.Drawing.Color.Black
        Me.btnMemberGroupModify.Location = New System.Drawing.Point(416, 72)
        Me.btnMemberGroupModify.Name = "btnMemberGroupModify"
        Me.btnMemberGroupModify.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Style2
        Me.btnMemberGroupModify.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMemberGroupModify.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMemberGroupModify.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMemberGroupModify.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMemberGroupModify.SetFocusMark = True
        Me.btnMemberGroupModify.SetImageXGap = 0
        Me.btnMemberGroupModify.SetImageYGap = 0
        Me.btnMemberGroupModify.SetLeftRounding = True
        Me.btnMemberGroupModify.SetOnOff = True
        Me.btnMemberGroupModify.SetRightRounding = True
        Me.btnMemberGroupModify.SetSubTextMode = False
        Me.btnMemberGroupModify.SetXGap = 0
        Me.btnMemberGroupModify.SetYGap = 0
        Me.btnMemberGroupModify.Size = New System.Drawing.Size(48, 24)
        Me.btnMemberGroupModify.TabIndex = 7
        Me.btnMemberGroupModify.Text = "변경"
        Me.btnMemberGroupModify.UseVisualStyleBackColor = False
        '
        'lblWedding
        '
        Me.lblWedding.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblWedding.ForeColor = System.Drawing.Color.DimGray
        Me.lblWedding.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblWedding.Location = New System.Drawing.Point(480, 296)
        Me.lblWedding.Name = "lblWedding"
        Me.lblWedding.Size = New System.Drawing.Size(72, 24)
        Me.lblWedding.TabIndex = 43
        Me.lblWedding.Text = "결혼"
        Me.lblWedding.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTelMemo
        '
        Me.lblTelMemo.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblTelMemo.ForeColor = System.Drawing.Color.DimGray
        Me.lblTelMemo.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblTelMemo.Location = New System.Drawing.Point(480, 136)
        Me.lblTelMemo.Name = "lblTelMemo"
        Me.lblTelMemo.Size = New System.Drawing.Size(72, 24)
        Me.lblTelMemo.TabIndex = 34
        Me.lblTelMemo.Text = "전화 메모"
        Me.lblTelMemo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtBirthday
        '
        Me.txtBirthday.BackColor = System.Drawing.Color.White
        Me.txtBirthday.ForeColor = System.Drawing.Color.Black
        Me.txtBirthday.Location = New System.Drawing.Point(560, 264)
        Me.txtBirthday.MaxLength = 40
        Me.txtBirthday.Name = "txtBirthday"
        Me.txtBirthday.ReadOnly = True
        Me.txtBirthday.SetBackColor = System.Drawing.Color.White
        Me.txtBirthday.SetBackColorChange = True
        Me.txtBirthday.SetEnterToTabTF = False
        Me.txtBirthday.SetForeColor = System.Drawing.Color.Black
        Me.txtBirthday.SetInputAutoComma = False
        Me.txtBirthday.SetInputDecimalPoint = False
        Me.txtBirthday.SetInputMinus = False
        Me.txtBirthday.SetInputNumber = False
        Me.txtBirthday.SetInputPlus = False
        Me.txtBirthday.Size = New System.Drawing.Size(120, 25)
        Me.txtBirthday.TabIndex = 42
        Me.txtBirthday.TextDefault = ""
        '
        'txtEndDate
        '
        Me.txtEndDate.BackColor = System.Drawing.Color.White
        Me.txtEndDate.ForeColor = System.Drawing.Color.Black
        Me.txtEndDate.Location = New System.Drawing.Point(288, 264)
        Me.txtEndDate.MaxLength = 40
        Me.txtEndDate.Name = "txtEndDate"
        Me.txtEndDate.ReadOnly = True
        Me.txtEndDate.SetBackColor = System.Drawing.Color.White
        Me.txtEndDate.SetBackColorChange = True
        Me.txtEndDate.SetEnterToTabTF = False
        Me.txtEndDate.SetForeColor = System.Drawing.Color.Black
        Me.txtEndDate.SetInputAutoComma = False
        Me.txtEndDate.SetInputDecimalPoint = False
        Me.txtEndDate.SetInputMinus = False
        Me.txtEndDate.SetInputNumber = False
        Me.txtEndDate.SetInputPlus = False
        Me.txtEndDate.Size = New System.Drawing.Size(120, 25)
        Me.txtEndDate.TabIndex = 61
        Me.txtEndDate.TextDefault = ""
        '
        'txtTelMemo
        '
        Me.txtTelMemo.BackColor = System.Drawing.Color.White
        Me.txtTelMemo.ForeColor = System.Drawing.Color.Black
        Me.txtTelMemo.Location = New System.Drawing.Point(560, 136)
        Me.txtTelMemo.MaxLength = 40
        Me.txtTelMemo.Name = "txtTelMemo"
        Me.txtTelMemo.ReadOnly = True
        Me.txtTelMemo.SetBackColor = System.Drawing.Color.White
        Me.txtTelMemo.SetBackColorChange = True
        Me.txtTelMemo.SetEnterToTabTF = False
        Me.txtTelMemo.SetForeColor = System.Drawing.Color.Black
        Me.txtTelMemo.SetInputAutoComma = False
        Me.txtTelMemo.SetInputDecimalPoint = False
        Me.txtTelMemo.SetInputMinus = False
        Me.txtTelMemo.SetInputNumber = False
        Me.txtTelMemo.SetInputPlus = False
        Me.txtTelMemo.Size = New System.Drawing.Size(120, 25)
        Me.txtTelMemo.TabIndex = 35
        Me.txtTelMemo.TextDefault = ""
        '
        'txtRegDate
        '
        Me.txtRegDate.BackColor = System.Drawing.Color.White
        Me.txtRegDate.ForeColor = System.Drawing.Color.Black
        Me.txtRegDate.Location = New System.Drawing.Point(288, 232)
        Me.txtRegDate.MaxLength = 40
        Me.txtRegDate.Name = "txtRegDate"
        Me.txtRegDate.ReadOnly = True
        Me.txtRegDate.SetBackColor = System.Drawing.Color.White
        Me.txtRegDate.SetBackColorChange = True
        Me.txtRegDate.SetEnterToTabTF = False
        Me.txtRegDate.SetForeColor = System.Drawing.Color.Black
        Me.txtRegDate.SetInputAutoComma = False
        Me.txtRegDate.SetInputDecimalPoint = False
        Me.txtRegDate.SetInputMinus = False
        Me.txtRegDate.SetInputNumber = False
        Me.txtRegDate.SetInputPlus = False
        Me.txtRegDate.Size = New System.Drawing.Size(120, 25)
        Me.txtRegDate.TabIndex = 59
        Me.txtRegDate.TextDefault = ""
        '
        'lblEtc1
        '
        Me.lblEtc1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblEtc1.ForeColor = System.Drawing.Color.DimGray
        Me.lblEtc1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblEtc1.Location = New System.Drawing.Point(752, 135)
        Me.lblEtc1.Name = "lblEtc1"
        Me.lblEtc1.Size = New System.Drawing.Size(72, 24)
        Me.lblEtc1.TabIndex = 54
        Me.lblEtc1.Text = "기타1"
        Me.lblEtc1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnCallMobile1
        '
        Me.btnCallMobile1.BackColor = System.Drawing.Color.White
        Me.btnCallMobile1.Enabled = False
        Me.btnCallMobile1.ForeColor = System.Drawing.Color.Black
        Me.btnCallMobile1.Location = New System.Drawing.Point(688, 8)
        Me.btnCallMobile1.Name = "btnCallMobile1"
        Me.btnCallMobile1.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Style2
        Me.btnCallMobile1.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnCallMobile1.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnCallMobile1.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnCallMobile1.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnCallMobile1.SetFocusMark = True
        Me.btnCallMobile1.SetImageXGap = 0
        Me.btnCallMobile1.SetImageYGap = 0
        Me.btnCallMobile1.SetLeftRounding = True
        Me.btnCallMobile1.SetOnOff = True
        Me.btnCallMobile1.SetRightRounding = True
        Me.btnCallMobile1.SetSubTextMode = False
        Me.btnCallMobile1.SetXGap = 0
        Me.btnCallMobile1.SetYGap = 0
        Me.btnCallMobile1.Size = New System.Drawing.Size(48, 24)
        Me.btnCallMobile1.TabIndex = 24
        Me.btnCallMobile1.Text = "전화"
        Me.btnCallMobile1.UseVisualStyleBackColor = False
        Me.btnCallMobile1.Visible = False
        '
        'lblEtc2
        '
        Me.lblEtc2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblEtc2.ForeColor = System.Drawing.Color.DimGray
        Me.lblEtc2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblEtc2.Location = New System.Drawing.Point(752, 167)
        Me.lblEtc2.Name = "lblEtc2"
        Me.lblEtc2.Size = New System.Drawing.Size(72, 24)
        Me.lblEtc2.TabIndex = 56
        Me.lblEtc2.Text = "기타2"
        Me.lblEtc2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtEtcInfo1
        '
        Me.txtEtcInfo1.BackColor = System.Drawing.Color.White
        Me.txtEtcInfo1.ForeColor = System.Drawing.Color.Black
        Me.txtEtcInfo1.Location = New System.Drawing.Point(832, 135)
        Me.txtEtcInfo1.MaxLength = 40
        Me.txtEtcInfo1.Name = "txtEtcInfo1"
        Me.txtEtcInfo1.ReadOnly = True
        Me.txtEtcInfo1.SetBackColor = System.Drawing.Color.White
        Me.txtEtcInfo1.SetBackColorChange = True
        Me.txtEtcInfo1.SetEnterToTabTF = False
        Me.txtEtcInfo1.SetForeColor = System.Drawing.Color.Black
        Me.txtEtcInfo1.SetInputAutoComma = False
        Me.txtEtcInfo1.SetInputDecimalPoint = False
        Me.txtEtcInfo1.SetInputMinus = False
        Me.txtEtcInfo1.SetInputNumber = False
        Me.txtEtcInfo1.SetInputPlus = False
        Me.txtEtcInfo1.Size = New System.Drawing.Size(120, 25)
        Me.txtEtcInfo1.TabIndex = 55
        Me.txtEtcInfo1.TextDefault = ""
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label32.ForeColor = System.Drawing.Color.DimGray
        Me.Label32.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label32.Location = New System.Drawing.Point(208, 264)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(72, 24)
        Me.Label32.TabIndex = 60
        Me.Label32.Text = "만기 일자"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblBirth
        '
        Me.lblBirth.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblBirth.ForeColor = System.Drawing.Color.DimGray
        Me.lblBirth.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblBirth.Location = New System.Drawing.Point(480, 264)
        Me.lblBirth.Name = "lblBirth"
        Me.lblBirth.Size = New System.Drawing.Size(72, 24)
        Me.lblBirth.TabIndex = 41
        Me.lblBirth.Text = "생일"
        Me.lblBirth.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtHomepage
        '
        Me.txtHomepage.BackColor = System.Drawing.Color.White
        Me.txtHomepage.ForeColor = System.Drawing.Color.Black
        Me.txtHomepage.Location = New System.Drawing.Point(560, 200)
        Me.txtHomepage.MaxLength = 40
        Me.txtHomepage.Name = "txtHomepage"
        Me.txtHomepage.ReadOnly = True
        Me.txtHomepage.SetBackColor = System.Drawing.Color.White
        Me.txtHomepage.SetBackColorChange = True
        Me.txtHomepage.SetEnterToTabTF = False
        Me.txtHomepage.SetForeColor = System.Drawing.Color.Black
        Me.txtHomepage.SetInputAutoComma = False
        Me.txtHomepage.SetInputDecimalPoint = False
        Me.txtHomepage.SetInputMinus = False
        Me.txtHomepage.SetInputNumber = False
        Me.txtHomepage.SetInputPlus = False
        Me.txtHomepage.Size = New System.Drawing.Size(120, 25)
        Me.txtHomepage.TabIndex = 39
        Me.txtHomepage.TextDefault = ""
        '
        'txtEtcInfo2
        '
        Me.txtEtcInfo2.BackColor = System.Drawing.Color.White
        Me.txtEtcInfo2.ForeColor = System.Drawing.Color.Black
        Me.txtEtcInfo2.Location = New System.Drawing.Point(832, 167)
        Me.txtEtcInfo2.MaxLength = 40
        Me.txtEtcInfo2.Name = "txtEtcInfo2"
        Me.txtEtcInfo2.ReadOnly = True
        Me.txtEtcInfo2.SetBackColor = System.Drawing.Color.White
        Me.txtEtcInfo2.SetBackColorChange = True
        Me.txtEtcInfo2.SetEnterToTabTF = False
        Me.txtEtcInfo2.SetForeColor = System.Drawing.Color.Black
        Me.txtEtcInfo2.SetInputAutoComma = False
        Me.txtEtcInfo2.SetInputDecimalPoint = False
        Me.txtEtcInfo2.SetInputMinus = False
        Me.txtEtcInfo2.SetInputNumber = False
        Me.txtEtcInfo2.SetInputPlus = False
        Me.txtEtcInfo2.Size = New System.Drawing.Size(120, 25)
        Me.txtEtcInfo2.TabIndex = 57
        Me.txtEtcInfo2.TextDefault = ""
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label12.ForeColor = System.Drawing.Color.DimGray
        Me.Label12.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label12.Location = New System.Drawing.Point(480, 200)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(72, 24)
        Me.Label12.TabIndex = 38
        Me.Label12.Text = "홈페이지"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label17.ForeColor = System.Drawing.Color.DimGray
        Me.Label17.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label17.Location = New System.Drawing.Point(208, 232)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(72, 24)
        Me.Label17.TabIndex = 58
        Me.Label17.Text = "등록 일자"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtEmail
        '
        Me.txtEmail.BackColor = System.Drawing.Color.White
        Me.txtEmail.ForeColor = System.Drawing.Color.Black
        Me.txtEmail.Location = New System.Drawing.Point(560, 168)
        Me.txtEmail.MaxLength = 40
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.ReadOnly = True

    End Sub


End Class
