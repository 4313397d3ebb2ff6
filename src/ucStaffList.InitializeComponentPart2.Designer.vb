Partial Class ucStaffList
    Inherits RenriLia.uc00UserControl

    '참고: 다음 프로시저는 Windows Form 디자이너에 필요합니다.
    '수정하려면 Windows Form 디자이너를 사용하십시오. 
    '코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim ChartArea2 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend2 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series3 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series4 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtStaffAddr.BackColor = System.Drawing.Color.White
        Me.txtStaffAddr.ForeColor = System.Drawing.Color.Black
        Me.txtStaffAddr.Location = New System.Drawing.Point(360, 168)
        Me.txtStaffAddr.MaxLength = 40
        Me.txtStaffAddr.Name = "txtStaffAddr"
        Me.txtStaffAddr.ReadOnly = True
        Me.txtStaffAddr.SetBackColor = System.Drawing.Color.White
        Me.txtStaffAddr.SetBackColorChange = True
        Me.txtStaffAddr.SetEnterToTabTF = False
        Me.txtStaffAddr.SetForeColor = System.Drawing.Color.Black
        Me.txtStaffAddr.SetInputAutoComma = False
        Me.txtStaffAddr.SetInputDecimalPoint = False
        Me.txtStaffAddr.SetInputMinus = False
        Me.txtStaffAddr.SetInputNumber = False
        Me.txtStaffAddr.SetInputPlus = False
        Me.txtStaffAddr.Size = New System.Drawing.Size(392, 25)
        Me.txtStaffAddr.TabIndex = 21
        Me.txtStaffAddr.TextDefault = ""
        '
        'txtAccountNumber
        '
        Me.txtAccountNumber.BackColor = System.Drawing.Color.White
        Me.txtAccountNumber.ForeColor = System.Drawing.Color.Black
        Me.txtAccountNumber.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtAccountNumber.Location = New System.Drawing.Point(632, 40)
        Me.txtAccountNumber.MaxLength = 20
        Me.txtAccountNumber.Name = "txtAccountNumber"
        Me.txtAccountNumber.ReadOnly = True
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
        'txtStaffCode
        '
        Me.txtStaffCode.BackColor = System.Drawing.Color.White
        Me.txtStaffCode.ForeColor = System.Drawing.Color.Black
        Me.txtStaffCode.Location = New System.Drawing.Point(88, 8)
        Me.txtStaffCode.MaxLength = 40
        Me.txtStaffCode.Name = "txtStaffCode"
        Me.txtStaffCode.ReadOnly = True
        Me.txtStaffCode.SetBackColor = System.Drawing.Color.White
        Me.txtStaffCode.SetBackColorChange = True
        Me.txtStaffCode.SetEnterToTabTF = False
        Me.txtStaffCode.SetForeColor = System.Drawing.Color.Black
        Me.txtStaffCode.SetInputAutoComma = False
        Me.txtStaffCode.SetInputDecimalPoint = False
        Me.txtStaffCode.SetInputMinus = False
        Me.txtStaffCode.SetInputNumber = False
        Me.txtStaffCode.SetInputPlus = False
        Me.txtStaffCode.Size = New System.Drawing.Size(120, 25)
        Me.txtStaffCode.TabIndex = 2
        Me.txtStaffCode.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtStaffCode.TextDefault = ""
        '
        'Label39
        '
        Me.Label39.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label39.ForeColor = System.Drawing.Color.DimGray
        Me.Label39.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label39.Location = New System.Drawing.Point(552, 8)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(72, 24)
        Me.Label39.TabIndex = 83
        Me.Label39.Text = "은행"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label30.ForeColor = System.Drawing.Color.DimGray
        Me.Label30.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label30.Location = New System.Drawing.Point(8, 72)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(72, 24)
        Me.Label30.TabIndex = 10
        Me.Label30.Text = "부서"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblRegReason
        '
        Me.lblRegReason.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblRegReason.ForeColor = System.Drawing.Color.DimGray
        Me.lblRegReason.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRegReason.Location = New System.Drawing.Point(8, 104)
        Me.lblRegReason.Name = "lblRegReason"
        Me.lblRegReason.Size = New System.Drawing.Size(72, 24)
        Me.lblRegReason.TabIndex = 12
        Me.lblRegReason.Text = "직책"
        Me.lblRegReason.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtLoginName
        '
        Me.txtLoginName.BackColor = System.Drawing.Color.White
        Me.txtLoginName.ForeColor = System.Drawing.Color.Black
        Me.txtLoginName.Location = New System.Drawing.Point(88, 40)
        Me.txtLoginName.MaxLength = 40
        Me.txtLoginName.Name = "txtLoginName"
        Me.txtLoginName.ReadOnly = True
        Me.txtLoginName.SetBackColor = System.Drawing.Color.White
        Me.txtLoginName.SetBackColorChange = True
        Me.txtLoginName.SetEnterToTabTF = False
        Me.txtLoginName.SetForeColor = System.Drawing.Color.Black
        Me.txtLoginName.SetInputAutoComma = False
        Me.txtLoginName.SetInputDecimalPoint = False
        Me.txtLoginName.SetInputMinus = False
        Me.txtLoginName.SetInputNumber = False
        Me.txtLoginName.SetInputPlus = False
        Me.txtLoginName.Size = New System.Drawing.Size(120, 25)
        Me.txtLoginName.TabIndex = 4
        Me.txtLoginName.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtLoginName.TextDefault = ""
        '
        'txtLoginGroup
        '
        Me.txtLoginGroup.BackColor = System.Drawing.Color.White
        Me.txtLoginGroup.ForeColor = System.Drawing.Color.Black
        Me.txtLoginGroup.Location = New System.Drawing.Point(88, 72)
        Me.txtLoginGroup.MaxLength = 40
        Me.txtLoginGroup.Name = "txtLoginGroup"
        Me.txtLoginGroup.ReadOnly = True
        Me.txtLoginGroup.SetBackColor = System.Drawing.Color.White
        Me.txtLoginGroup.SetBackColorChange = True
        Me.txtLoginGroup.SetEnterToTabTF = False
        Me.txtLoginGroup.SetForeColor = System.Drawing.Color.Black
        Me.txtLoginGroup.SetInputAutoComma = False
        Me.txtLoginGroup.SetInputDecimalPoint = False
        Me.txtLoginGroup.SetInputMinus = False
        Me.txtLoginGroup.SetInputNumber = False
        Me.txtLoginGroup.SetInputPlus = False
        Me.txtLoginGroup.Size = New System.Drawing.Size(120, 25)
        Me.txtLoginGroup.TabIndex = 11
        Me.txtLoginGroup.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtLoginGroup.TextDefault = ""
        '
        'lblAdverChannel
        '
        Me.lblAdverChannel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblAdverChannel.ForeColor = System.Drawing.Color.DimGray
        Me.lblAdverChannel.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblAdverChannel.Location = New System.Drawing.Point(8, 200)
        Me.lblAdverChannel.Name = "lblAdverChannel"
        Me.lblAdverChannel.Size = New System.Drawing.Size(72, 24)
        Me.lblAdverChannel.TabIndex = 14
        Me.lblAdverChannel.Text = "고용 형태"
        Me.lblAdverChannel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtStaffTel
        '
        Me.txtStaffTel.BackColor = System.Drawing.Color.White
        Me.txtStaffTel.ForeColor = System.Drawing.Color.Black
        Me.txtStaffTel.Location = New System.Drawing.Point(360, 40)
        Me.txtStaffTel.MaxLength = 40
        Me.txtStaffTel.Name = "txtStaffTel"
        Me.txtStaffTel.ReadOnly = True
        Me.txtStaffTel.SetBackColor = System.Drawing.Color.White
        Me.txtStaffTel.SetBackColorChange = True
        Me.txtStaffTel.SetEnterToTabTF = False
        Me.txtStaffTel.SetForeColor = System.Drawing.Color.Black
        Me.txtStaffTel.SetInputAutoComma = False
        Me.txtStaffTel.SetInputDecimalPoint = False
        Me.txtStaffTel.SetInputMinus = False
        Me.txtStaffTel.SetInputNumber = False
        Me.txtStaffTel.SetInputPlus = False
        Me.txtStaffTel.Size = New System.Drawing.Size(120, 25)
        Me.txtStaffTel.TabIndex = 29
        Me.txtStaffTel.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtStaffTel.TextDefault = ""
        '
        'btnCallTel
        '
        Me.btnCallTel.BackColor = System.Drawing.Color.White
        Me.btnCallTel.Enabled = False
        Me.btnCallTel.ForeColor = System.Drawing.Color.Black
        Me.btnCallTel.Location = New System.Drawing.Point(488, 72)
        Me.btnCallTel.Name = "btnCallTel"
        Me.btnCallTel.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Flat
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
        'txtLoginMobile
        '
        Me.txtLoginMobile.BackColor = System.Drawing.Color.White
        Me.txtLoginMobile.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtLoginMobile.ForeColor = System.Drawing.Color.Black
        Me.txtLoginMobile.Location = New System.Drawing.Point(360, 8)
        Me.txtLoginMobile.MaxLength = 40
        Me.txtLoginMobile.Name = "txtLoginMobile"
        Me.txtLoginMobile.ReadOnly = True
        Me.txtLoginMobile.SetBackColor = System.Drawing.Color.White
        Me.txtLoginMobile.SetBackColorChange = True
        Me.txtLoginMobile.SetEnterToTabTF = False
        Me.txtLoginMobile.SetForeColor = System.Drawing.Color.Black
        Me.txtLoginMobile.SetInputAutoComma = False
        Me.txtLoginMobile.SetInputDecimalPoint = False
        Me.txtLoginMobile.SetInputMinus = False
        Me.txtLoginMobile.SetInputNumber = False
        Me.txtLoginMobile.SetInputPlus = False
        Me.txtLoginMobile.Size = New System.Drawing.Size(120, 25)
        Me.txtLoginMobile.TabIndex = 23
        Me.txtLoginMobile.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtLoginMobile.TextDefault = ""
        '
        'txtLoginPosition
        '
        Me.txtLoginPosition.BackColor = System.Drawing.Color.White
        Me.txtLoginPosition.ForeColor = System.Drawing.Color.Black
        Me.txtLoginPosition.Location = New System.Drawing.Point(88, 104)
        Me.txtLoginPosition.MaxLength = 40
        Me.txtLoginPosition.Name = "txtLoginPosition"
        Me.txtLoginPosition.ReadOnly = True
        Me.txtLoginPosition.SetBackColor = System.Drawing.Color.White
        Me.txtLoginPosition.SetBackColorChange = True
        Me.txtLoginPosition.SetEnterToTabTF = False
        Me.txtLoginPosition.SetForeColor = System.Drawing.Color.Black
        Me.txtLoginPosition.SetInputAutoComma = False
        Me.txtLoginPosition.SetInputDecimalPoint = False
        Me.txtLoginPosition.SetInputMinus = False
        Me.txtLoginPosition.SetInputNumber = False
        Me.txtLoginPosition.SetInputPlus = False
        Me.txtLoginPosition.Size = New System.Drawing.Size(120, 25)
        Me.txtLoginPosition.TabIndex = 13
        Me.txtLoginPosition.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtLoginPosition.TextDefault = ""
        '
        'txtWorkType
        '
        Me.txtWorkType.BackColor = System.Drawing.Color.White
        Me.txtWorkType.ForeColor = System.Drawing.Color.Black
        Me.txtWorkType.Location = New System.Drawing.Point(88, 200)
        Me.txtWorkType.MaxLength = 40
        Me.txtWorkType.Name = "txtWorkType"
        Me.txtWorkType.ReadOnly = True
        Me.txtWorkType.SetBackColor = System.Drawing.Color.White
        Me.txtWorkType.SetBackColorChange = True
        Me.txtWorkType.SetEnterToTabTF = False
        Me.txtWorkType.SetForeColor = System.Drawing.Color.Black
        Me.txtWorkType.SetInputAutoComma = False
        Me.txtWorkType.SetInputDecimalPoint = False
        Me.txtWorkType.SetInputMinus = False
        Me.txtWorkType.SetInputNumber = False
        Me.txtWorkType.SetInputPlus = False
        Me.txtWorkType.Size = New System.Drawing.Size(120, 25)
        Me.txtWorkType.TabIndex = 15
        Me.txtWorkType.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtWorkType.TextDefault = ""
        '
        'txtBirthday
        '
        Me.txtBirthday.BackColor = System.Drawing.Color.White
        Me.txtBirthday.ForeColor = System.Drawing.Color.Black
        Me.txtBirthday.Location = New System.Drawing.Point(360, 104)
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
        Me.txtBirthday.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtBirthday.TextDefault = ""
        '
        'txtEndDate
        '
        Me.txtEndDate.BackColor = System.Drawing.Color.White
        Me.txtEndDate.ForeColor = System.Drawing.Color.Black
        Me.txtEndDate.Location = New System.Drawing.Point(88, 264)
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
        Me.txtEndDate.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtEndDate.TextDefault = ""
        '
        'txtStartDate
        '
        Me.txtStartDate.BackColor = System.Drawing.Color.White
        Me.txtStartDate.ForeColor = System.Drawing.Color.Black
        Me.txtStartDate.Location = New System.Drawing.Point(88, 232)
        Me.txtStartDate.MaxLength = 40
        Me.txtStartDate.Name = "txtStartDate"
        Me.txtStartDate.ReadOnly = True
        Me.txtStartDate.SetBackColor = System.Drawing.Color.White
        Me.txtStartDate.SetBackColorChange = True
        Me.txtStartDate.SetEnterToTabTF = False
        Me.txtStartDate.SetForeColor = System.Drawing.Color.Black
        Me.txtStartDate.SetInputAutoComma = False
        Me.txtStartDate.SetInputDecimalPoint = False
        Me.txtStartDate.SetInputMinus = False
        Me.txtStartDate.SetInputNumber = False
        Me.txtStartDate.SetInputPlus = False
        Me.txtStartDate.Size = New System.Drawing.Size(120, 25)
        Me.txtStartDate.TabIndex = 59
        Me.txtStartDate.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtStartDate.TextDefault = ""
        '
        'lblEtc1
        '
        Me.lblEtc1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblEtc1.ForeColor = System.Drawing.Color.DimGray
        Me.lblEtc1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblEtc1.Location = New System.Drawing.Point(552, 72)
        Me.lblEtc1.Name = "lblEtc1"
        Me.lblEtc1.Size = New System.Drawing.Size(72, 24)
        Me.lblEtc1.TabIndex = 54
        Me.lblEtc1.Text = "기타1"
        Me.lblEtc1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnCallMobile
        '
        Me.btnCallMobile.BackColor = System.Drawing.Color.White
        Me.btnCallMobile.Enabled = False
        Me.btnCallMobile.ForeColor = System.Drawing.Color.Black
        Me.btnCallMobile.Location = New System.Drawing.Point(488, 40)
        Me.btnCallMobile.Name = "btnCallMobile"
        Me.btnCallMobile.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Flat
        Me.btnCallMobile.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnCallMobile.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnCallMobile.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnCallMobile.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnCallMobile.SetFocusMark = True
        Me.btnCallMobile.SetImageXGap = 0
        Me.btnCallMobile.SetImageYGap = 0
        Me.btnCallMobile.SetLeftRounding = True
        Me.btnCallMobile.SetOnOff = True
        Me.btnCallMobile.SetRightRounding = True
        Me.btnCallMobile.SetSubTextMode = False
        Me.btnCallMobile.SetXGap = 0
        Me.btnCallMobile.SetYGap = 0
        Me.btnCallMobile.Size = New System.Drawing.Size(48, 24)
        Me.btnCallMobile.TabIndex = 24
        Me.btnCallMobile.Text = "전화"
        Me.btnCallMobile.UseVisualStyleBackColor = False
        Me.btnCallMobile.Visible = False
        '
        'lblEtc2
        '
        Me.lblEtc2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblEtc2.ForeColor = System.Drawing.Color.DimGray
        Me.lblEtc2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblEtc2.Location = New System.Drawing.Point(552, 104)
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
        Me.txtEtcInfo1.Location = New System.Drawing.Point(632, 72)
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
        Me.txtEtcInfo1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtEtcInfo1.TextDefault = ""
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label32.ForeColor = System.Drawing.Color.DimGray
        Me.Label32.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label32.Location = New System.Drawing.Point(8, 264)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(72, 24)
        Me.Label32.TabIndex = 60
        Me.Label32.Text = "퇴사 일자"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblBirth
        '
        Me.lblBirth.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblBirth.ForeColor = System.Drawing.Color.DimGray
        Me.lblBirth.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblBirth.Location = New System.Drawing.Point(280, 104)
        Me.lblBirth.Name = "lblBirth"
        Me.lblBirth.Size = New System.Drawing.Size(72, 24)
        Me.lblBirth.TabIndex = 41
        Me.lblBirth.Text = "생일"
        Me.lblBirth.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtEtcInfo2
        '
        Me.txtEtcInfo2.BackColor = System.Drawing.Color.White
        Me.txtEtcInfo2.ForeColor = System.Drawing.Color.Black
        Me.txtEtcInfo2.Location = New System.Drawing.Point(632, 104)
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
        Me.txtEtcInfo2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtEtcInfo2.TextDefault = ""
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label17.ForeColor = System.Drawing.Color.DimGray
        Me.Label17.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label17.Location = New System.Drawing.Point(8, 232)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(72, 24)
        Me.Label17.TabIndex = 58
        Me.Label17.Text = "입사 일자"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtLoginEmail
        '
        Me.txtLoginEmail.BackColor = System.Drawing.Color.White
        Me.txtLoginEmail.ForeColor = System.Drawing.Color.Black
        Me.txtLoginEmail.Location = New System.Drawing.Point(360, 72)
        Me.txtLoginEmail.MaxLength = 40
        Me.txtLoginEmail.Name = "txtLoginEmail"
        Me.txtLoginEmail.ReadOnly = True
        Me.txtLoginEmail.SetBackColor = System.Drawing.Color.White
        Me.txtLoginEmail.SetBackColorChange = True
        Me.txtLoginEmail.SetEnterToTabTF = False
        Me.txtLoginEmail.SetForeColor = System.Drawing.Color.Black
        Me.txtLoginEmail.SetInputAutoComma = False
        Me.txtLoginEmail.SetInputDecimalPoint = False
        Me.txtLoginEmail.SetInputMinus = False
        Me.txtLoginEmail.SetInputNumber = False
        Me.txtLoginEmail.SetInputPlus = False
        Me.txtLoginEmail.Size = New System.Drawing.Size(120, 25)
        Me.txtLoginEmail.TabIndex = 37
        Me.txtLoginEmail.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtLoginEmail.TextDefault = ""
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label11.ForeColor = System.Drawing.Color.DimGray
        Me.Label11.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label11.Location = New System.Drawing.Point(280, 72)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(72, 24)
        Me.Label11.TabIndex = 36
        Me.Label11.Text = "이메일"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Splitter2
        '
        Me.Splitter2.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.Splitter2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Splitter2.Location = New System.Drawing.Point(457, 384)
        Me.Splitter2.Name = "Splitter2"
        Me.Splitter2.Size = New System.Drawing.Size(1182, 1)
        Me.Splitter2.TabIndex = 6
        Me.Splitter2.TabStop = False
        '
        'pnlDetail
        '
        Me.pnlDetail.Controls.Add(Me.Panel13)
        Me.pnlDetail.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlDetail.Location = New System.Drawing.Point(457, 385)
        Me.pnlDetail.Name = "pnlDetail"
        Me.pnlDetail.Size = New System.Drawing.Size(1182, 360)
        Me.pnlDetail.TabIndex = 7
        '
        'Panel13
        '
        Me.Panel13.Controls.Add(Me.TabControl1)
        Me.Panel13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel13.Location = New System.Drawing.Point(0, 0)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(1182, 360)
        Me.Panel13.TabIndex = 1
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.tabMember)
        Me.TabControl1.Controls.Add(Me.tabStaffAttend)
        Me.TabControl1.Controls.Add(Me.tabStaffHoliday)
        Me.TabControl1.Controls.Add(Me.tabStaffPay)
        Me.TabControl1.Controls.Add(Me.tabStaffSalary)
        Me.TabControl1.Controls.Add(Me.tabStaffFile)
        Me.TabControl1.Controls.Add(Me.tabWorkLog)
        Me.TabControl1.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(-1, -1)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.Padding = New System.Drawing.Point(12, 8)
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1186, 363)
        Me.TabControl1.TabIndex = 0
        '
        'tabMember
        '
        Me.tabMember.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.tabMember.Controls.Add(Me.RiverPanel5)
        Me.tabMember.Location = New System.Drawing.Point(4, 34)
        Me.tabMember.Margin = New System.Windows.Forms.Padding(0)
        Me.tabMember.Name = "tabMember"
        Me.tabMember.Padding = New System.Windows.Forms.Padding(5, 7, 7, 6)
        Me.tabMember.Size = New System.Drawing.Size(1178, 325)
        Me.tabMember.TabIndex = 13
        Me.tabMember.Text = "회원관리"
        '
        'RiverPanel5
        '
        Me.RiverPanel5.Controls.Add(Me.chartMemberData)
        Me.RiverPanel5.Controls.Add(Me.Panel3)
        Me.RiverPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RiverPanel5.fnSetDiameter = 0
        Me.RiverPanel5.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.RiverPanel5.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.RiverPanel5.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.RiverPanel5.Location = New System.Drawing.Point(5, 7)
        Me.RiverPanel5.Name = "RiverPanel5"
        Me.RiverPanel5.Padding = New System.Windows.Forms.Padding(1)
        Me.RiverPanel5.Size = New System.Drawing.Size(1166, 312)
        Me.RiverPanel5.TabIndex = 44
        '
        'chartMemberData
        '
        ChartArea2.AxisX.LineColor = System.Drawing.Color.Gray
        ChartArea2.AxisX.MajorGrid.LineColor = System.Drawing.Color.Gainsboro
        ChartArea2.AxisX.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea2.AxisX.MajorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea2.AxisX.MinorGrid.LineColor = System.Drawing.Color.Gray
        ChartArea2.AxisX.MinorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea2.AxisX2.LineColor = System.Drawing.Color.Gray
        ChartArea2.AxisX2.MajorGrid.LineColor = System.Drawing.Color.Gainsboro
        ChartArea2.AxisX2.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea2.AxisX2.MajorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea2.AxisX2.MinorGrid.LineColor = System.Drawing.Color.Gray
        ChartArea2.AxisX2.MinorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea2.AxisY.LineColor = System.Drawing.Color.Gray
        ChartArea2.AxisY.MajorGrid.LineColor = System.Drawing.Color.Gainsboro
        ChartArea2.AxisY.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea2.AxisY.MajorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea2.AxisY.MinorGrid.LineColor = System.Drawing.Color.Gray
        ChartArea2.AxisY.MinorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea2.AxisY2.LineColor = System.Drawing.Color.Gray
        ChartArea2.AxisY2.MajorGrid.LineColor = System.Drawing.Color.Gainsboro
        ChartArea2.AxisY2.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea2.AxisY2.MajorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea2.AxisY2.MinorGrid.LineColor = System.Drawing.Color.Gray
        ChartArea2.AxisY2.MinorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea2.Name = "ChartArea1"
        Me.chartMemberData.ChartAreas.Add(ChartArea2)
        Me.chartMemberData.Dock = System.Windows.Forms.DockStyle.Fill
        Legend2.Alignment = System.Drawing.StringAlignment.Center
        Legend2.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Bottom
        Legend2.Name = "Legend1"
        Me.chartMemberData.Legends.Add(Legend2)
        Me.chartMemberData.Location = New System.Drawing.Point(1, 41)
        Me.chartMemberData.Name = "chartMemberData"
        Me.chartMemberData.Palette = System.Windows.Forms.DataVisualization.Charting.ChartColorPalette.None
        Me.chartMemberData.PaletteCustomColors = New System.Drawing.Color() {System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(113, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(113, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(0, Byte), Integer))}
        Series3.BorderWidth = 2
        Series3.ChartArea = "ChartArea1"
        Series3.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series3.IsValueShownAsLabel = True
        Series3.Legend = "Legend1"
        Series3.LegendText = "전체 건수"
        Series3.MarkerSize = 8
        Series3.MarkerStyle = System.Windows.Forms.DataVisualization.Charting.MarkerStyle.Circle
        Series3.Name = "Series1"
        Series3.YValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.Int32
        Series4.BorderWidth = 2
        Series4.ChartArea = "ChartArea1"
        Series4.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.SplineArea
        Series4.IsValueShownAsLabel = True
        Series4.Legend = "Legend1"
        Series4.LegendText = "전체 금액(천원)"
        Series4.MarkerSize = 8
        Series4.MarkerStyle = System.Windows.Forms.DataVisualization.Charting.MarkerStyle.Circle
        Series4.Name = "Series2"
        Series4.YAxisType = System.Windows.Forms.DataVisualization.Charting.AxisType.Secondary
        Series4.YValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.Int64
        Me.chartMemberData.Series.Add(Series3)
        Me.chartMemberData.Series.Add(Series4)
        Me.chartMemberData.Size = New System.Drawing.Size(1164, 270)
        Me.chartMemberData.TabIndex = 62
        Me.chartMemberData.Text = "차트"
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel3.Controls.Add(Me.cboStatusDiv)
        Me.Panel3.Controls.Add(Me.dtpMemberDate)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(1, 1)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1164, 40)
        Me.Panel3.TabIndex = 0
        '
        'cboStatusDiv
        '
        Me.cboStatusDiv.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboStatusDiv.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboStatusDiv.fnSetDefaultTextColor = False
        Me.cboStatusDiv.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboStatusDiv.ItemHeight = 19
        Me.cboStatusDiv.Location = New System.Drawing.Point(8, 8)
        Me.cboStatusDiv.Name = "cboStatusDiv"
        Me.cboStatusDiv.Size = New System.Drawing.Size(152, 25)
        Me.cboStatusDiv.TabIndex = 32
        '
        'dtpMemberDate
        '
        Me.dtpMemberDate.BackColor = System.Drawing.Color.WhiteSmoke
        Me.dtpMemberDate.fnSetFastDateView = True
        Me.dtpMemberDate.fnSetViewMode = RiverControl.rcDateTermSearch.ViewMode.Days
        Me.dtpMemberDate.Location = New System.Drawing.Point(168, 8)
        Me.dtpMemberDate.Name = "dtpMemberDate"
        Me.dtpMemberDate.Size = New System.Drawing.Size(304, 25)
        Me.dtpMemberDate.TabIndex = 31
        '
        'tabStaffAttend
        '
        Me.tabStaffAttend.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.tabStaffAttend.Controls.Add(Me.RiverPanel3)
        Me.tabStaffAttend.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.tabStaffAttend.Location = New System.Drawing.Point(4, 34)
        Me.tabStaffAttend.Margin = New System.Windows.Forms.Padding(0)
        Me.tabStaffAttend.Name = "tabStaffAttend"
        Me.tabStaffAttend.Padding = New System.Windows.Forms.Padding(5, 7, 7, 6)
        Me.tabStaffAttend.Size = New System.Drawing.Size(1178, 325)
        Me.tabStaffAttend.TabIndex = 10
        Me.tabStaffAttend.Text = "근태"
        '
        'RiverPanel3
        '
        Me.RiverPanel3.Controls.Add(Me.calStaffAttend)
        Me.RiverPanel3.Controls.Add(Me.lvStaffAttend)
        Me.RiverPanel3.Controls.Add(Me.stStaffAttend)
        Me.RiverPanel3.Controls.Add(Me.Panel8)
        Me.RiverPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RiverPanel3.fnSetDiameter = 0
        Me.RiverPanel3.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.RiverPanel3.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.RiverPanel3.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.RiverPanel3.Location = New System.Drawing.Point(5, 7)
        Me.RiverPanel3.Name = "RiverPanel3"
        Me.RiverPanel3.Padding = New System.Windows.Forms.Padding(1)
        Me.RiverPanel3.Size = New System.Drawing.Size(1166, 312)
        Me.RiverPanel3.TabIndex = 41
        '
        'calStaffAttend
        '
        Me.calStaffAttend.BackColor = System.Drawing.Color.White
        Me.calStaffAttend.Cursor = System.Windows.Forms.Cursors.Default
        Me.calStaffAttend.Dock = System.Windows.Forms.DockStyle.Fill
        Me.calStaffAttend.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.calStaffAttend.Location = New System.Drawing.Point(1, 41)
        Me.calStaffAttend.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.calStaffAttend.Name = "calStaffAttend"
        Me.calStaffAttend.Size = New System.Drawing.Size(1164, 247)
        Me.calStaffAttend.TabIndex = 56
        '
        'lvStaffAttend
        '
        Me.lvStaffAttend.AllowColumnReorder = True
        Me.lvStaffAttend.AutoNoResult = False
        Me.lvStaffAttend.AutoSort = True
        Me.lvStaffAttend.AutoSortEndUpdate = True
        Me.lvStaffAttend.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lvStaffAttend.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader35, Me.ColumnHeader38, Me.ColumnHeader39, Me.ColumnHeader9, Me.ColumnHeader40, Me.ColumnHeader113, Me.ColumnHeader30, Me.ColumnHeader31, Me.ColumnHeader32, Me.ColumnHeader33})
        Me.lvStaffAttend.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lvStaffAttend.fnSetColumnSizeSaveTF = True
        Me.lvStaffAttend.fnSetCopyTF = True
        Me.lvStaffAttend.fnSetDelTF = True
        Me.lvStaffAttend.fnUseFilterTF = False
        Me.lvStaffAttend.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lvStaffAttend.FullRowSelect = True
        Me.lvStaffAttend.GridLines = True
        Me.lvStaffAttend.HideSelection = False
        Me.lvStaffAttend.Location = New System.Drawing.Point(1, 41)
        Me.lvStaffAttend.MultiSelect = False
        Me.lvStaffAttend.Name = "lvStaffAttend"
        Me.lvStaffAttend.Size = New System.Drawing.Size(1164, 247)
        Me.lvStaffAttend.TabIndex = 20
        Me.lvStaffAttend.UseCompatibleStateImageBehavior = False
        Me.lvStaffAttend.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader35
        '
        Me.ColumnHeader35.Text = "일자"
        '
        'ColumnHeader38
        '
        Me.ColumnHeader38.Text = "시간"
        Me.ColumnHeader38.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ColumnHeader39
        '
        Me.ColumnHeader39.Text = "구분"
        Me.ColumnHeader39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader39.Width = 80
        '
        'ColumnHeader9
        '
        Me.ColumnHeader9.Text = "기록"
        Me.ColumnHeader9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader9.Width = 80
        '
        'ColumnHeader40
        '
        Me.ColumnHeader40.Text = "메모"
        Me.ColumnHeader40.Width = 300
        '
        'ColumnHeader113
        '
        Me.ColumnHeader113.Text = "체온"
        Me.ColumnHeader113.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader113.Width = 80
        '
        'ColumnHeader30
        '
        Me.ColumnHeader30.Text = "문진 여부"
        Me.ColumnHeader30.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader30.Width = 80
        '
        'ColumnHeader31
        '
        Me.ColumnHeader31.Text = "확진자 접촉"
        Me.ColumnHeader31.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader31.Width = 80
        '
        'ColumnHeader32
        '
        Me.ColumnHeader32.Text = "해외 방문"
        Me.ColumnHeader32.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader32.Width = 80
        '
        'ColumnHeader33
        '
        Me.ColumnHeader33.Text = "집단 발병"
        Me.ColumnHeader33.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader33.Width = 80
        '
        'stStaffAttend
        '
        Me.stStaffAttend.BackColor = System.Drawing.Color.Transparent
        Me.stStaffAttend.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.stStaffAttend.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.stStaffAttend.Location = New System.Drawing.Point(1, 288)
        Me.stStaffAttend.Name = "stStaffAttend"
        Me.stStaffAttend.Size = New System.Drawing.Size(1164, 23)
        Me.stStaffAttend.TabIndex = 2
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel8.Controls.Add(Me.dtpAttendDate)
        Me.Panel8.Controls.Add(Me.btnMemberAttendExcel)
        Me.Panel8.Controls.Add(Me.btnMemberAttendPrint)
        Me.Panel8.Controls.Add(Me.rsAttendView)
        Me.Panel8.Controls.Add(Me.btnMemberAttendRemove)
        Me.Panel8.Controls.Add(Me.btnMemberAttendModify)
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel8.Location = New System.Drawing.Point(1, 1)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(1164, 40)
        Me.Panel8.TabIndex = 0
        '
        'dtpAttendDate
        '
        Me.dtpAttendDate.BackColor = System.Drawing.Color.WhiteSmoke
        Me.dtpAttendDate.fnSetFastDateView = True
        Me.dtpAttendDate.fnSetViewMode = RiverControl.rcDateTermSearch.ViewMode.Weeks
        Me.dtpAttendDate.Location = New System.Drawing.Point(8, 8)
        Me.dtpAttendDate.Name = "dtpAttendDate"
        Me.dtpAttendDate.Size = New System.Drawing.Size(304, 25)
        Me.dtpAttendDate.TabIndex = 7
        '
        'btnMemberAttendExcel
        '
        Me.btnMemberAttendExcel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnMemberAttendExcel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnMemberAttendExcel.ForeColor = System.Drawing.Color.Black
        Me.btnMemberAttendExcel.Image = My.Resources.Resources.excel
        Me.btnMemberAttendExcel.Location = New System.Drawing.Point(1084, 8)
        Me.btnMemberAttendExcel.Name = "btnMemberAttendExcel"
        Me.btnMemberAttendExcel.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Flat
        Me.btnMemberAttendExcel.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMemberAttendExcel.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMemberAttendExcel.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMemberAttendExcel.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMemberAttendExcel.SetFocusMark = True
        Me.btnMemberAttendExcel.SetImageXGap = 0
        Me.btnMemberAttendExcel.SetImageYGap = 0
        Me.btnMemberAttendExcel.SetLeftRounding = True
        Me.btnMemberAttendExcel.SetOnOff = True
        Me.btnMemberAttendExcel.SetRightRounding = True
        Me.btnMemberAttendExcel.SetSubTextMode = False
        Me.btnMemberAttendExcel.SetXGap = 0
        Me.btnMemberAttendExcel.SetYGap = 0
        Me.btnMemberAttendExcel.Size = New System.Drawing.Size(32, 24)
        Me.btnMemberAttendExcel.TabIndex = 6
        Me.btnMemberAttendExcel.Text = " "
        Me.btnMemberAttendExcel.UseVisualStyleBackColor = False
        '
        'btnMemberAttendPrint
        '
        Me.btnMemberAttendPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnMemberAttendPrint.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnMemberAttendPrint.ForeColor = System.Drawing.Color.Black
        Me.btnMemberAttendPrint.Image = My.Resources.Resources.printer
        Me.btnMemberAttendPrint.Location = New System.Drawing.Point(1124, 8)
        Me.btnMemberAttendPrint.Name = "btnMemberAttendPrint"
        Me.btnMemberAttendPrint.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Flat
        Me.btnMemberAttendPrint.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMemberAttendPrint.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMemberAttendPrint.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMemberAttendPrint.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMemberAttendPrint.SetFocusMark = True
        Me.btnMemberAttendPrint.SetImageXGap = 0
        Me.btnMemberAttendPrint.SetImageYGap = 0
        Me.btnMemberAttendPrint.SetLeftRounding = True
        Me.btnMemberAttendPrint.SetOnOff = True
        Me.btnMemberAttendPrint.SetRightRounding = True
        Me.btnMemberAttendPrint.SetSubTextMode = False
        Me.btnMemberAttendPrint.SetXGap = 0
        Me.btnMemberAttendPrint.SetYGap = 0
        Me.btnMemberAttendPrint.Size = New System.Drawing.Size(32, 24)
        Me.btnMemberAttendPrint.TabIndex = 0
        Me.btnMemberAttendPrint.Text = " "
        Me.btnMemberAttendPrint.UseVisualStyleBackColor = False
        '
        'rsAttendView
        '
        Me.rsAttendView.BackColor = System.Drawing.Color.Transparent
        Me.rsAttendView.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.rsAttendView.Checked = True
        Me.rsAttendView.fn3rdStatus = False
        Me.rsAttendView.fnChecked = True
        Me.rsAttendView.fnSelected = 0
        Me.rsAttendView.fnSet3rdText = "Center"
        Me.rsAttendView.fnSet3rdValue = "1"
        Me.rsAttendView.fnSetOffText = "달력"
        Me.rsAttendView.fnSetOffValue = "2"
        Me.rsAttendView.fnSetOnText = "목록"
        Me.rsAttendView.fnSetOnValue = "0"
        Me.rsAttendView.Location = New System.Drawing.Point(312, 8)
        Me.rsAttendView.Name = "rsAttendView"
        Me.rsAttendView.Selected = 0
        Me.rsAttendView.Size = New System.Drawing.Size(128, 24)
        Me.rsAttendView.TabIndex = 0
        '
        'btnMemberAttendRemove
        '
        Me.btnMemberAttendRemove.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnMemberAttendRemove.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnMemberAttendRemove.ForeColor = System.Drawing.Color.Black
        Me.btnMemberAttendRemove.Location = New System.Drawing.Point(996, 8)
        Me.btnMemberAttendRemove.Name = "btnMemberAttendRemove"
        Me.btnMemberAttendRemove.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Flat
        Me.btnMemberAttendRemove.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMemberAttendRemove.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMemberAttendRemove.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMemberAttendRemove.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMemberAttendRemove.SetFocusMark = True
        Me.btnMemberAttendRemove.SetImageXGap = 0
        Me.btnMemberAttendRemove.SetImageYGap = 0
        Me.btnMemberAttendRemove.SetLeftRounding = True
        Me.btnMemberAttendRemove.SetOnOff = True
        Me.btnMemberAttendRemove.SetRightRounding = True
        Me.btnMemberAttendRemove.SetSubTextMode = False
        Me.btnMemberAttendRemove.SetXGap = 0
        Me.btnMemberAttendRemove.SetYGap = 0
        Me.btnMemberAttendRemove.Size = New System.Drawing.Size(80, 24)
        Me.btnMemberAttendRemove.TabIndex = 4
        Me.btnMemberAttendRemove.Text = "삭제"
        Me.btnMemberAttendRemove.UseVisualStyleBackColor = False
        '
        'btnMemberAttendModify
        '
        Me.btnMemberAttendModify.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnMemberAttendModify.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnMemberAttendModify.ForeColor = System.Drawing.Color.Black
        Me.btnMemberAttendModify.Location = New System.Drawing.Point(908, 8)
        Me.btnMemberAttendModify.Name = "btnMemberAttendModify"
        Me.btnMemberAttendModify.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Flat
        Me.btnMemberAttendModify.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMemberAttendModify.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMemberAttendModify.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMemberAttendModify.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMemberAttendModify.SetFocusMark = True
        Me.btnMemberAttendModify.SetImageXGap = 0
        Me.btnMemberAttendModify.SetImageYGap = 0
        Me.btnMemberAttendModify.SetLeftRounding = True
        Me.btnMemberAttendModify.SetOnOff = True
        Me.btnMemberAttendModify.SetRightRounding = True
        Me.btnMemberAttendModify.SetSubTextMode = False
        Me.btnMemberAttendModify.SetXGap = 0
        Me.btnMemberAttendModify.SetYGap = 0
        Me.btnMemberAttendModify.Size = New System.Drawing.Size(80, 24)
        Me.btnMemberAttendModify.TabIndex = 3
        Me.btnMemberAttendModify.Text = "수정"
        Me.btnMemberAttendModify.UseVisualStyleBackColor = False
        '
        'tabStaffHoliday
        '
        Me.tabStaffHoliday.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.tabStaffHoliday.Controls.Add(Me.RiverPanel1)
        Me.tabStaffHoliday.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.tabStaffHoliday.Location = New System.Drawing.Point(4, 34)
        Me.tabStaffHoliday.Margin = New System.Windows.Forms.Padding(0)
        Me.tabStaffHoliday.Name = "tabStaffHoliday"
        Me.tabStaffHoliday.Padding = New System.Windows.Forms.Padding(5, 7, 7, 6)
        Me.tabStaffHoliday.Size = New System.Drawing.Size(1178, 325)
        Me.tabStaffHoliday.TabIndex = 6
        Me.tabStaffHoliday.Text = "휴가"
        '
        'RiverPanel1
        '
        Me.RiverPanel1.Controls.Add(Me.lvStaffHoliday)
        Me.RiverPanel1.Controls.Add(Me.stStaffHoliday)
        Me.RiverPanel1.Controls.Add(Me.Panel6)
        Me.RiverPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RiverPanel1.fnSetDiameter = 0
        Me.RiverPanel1.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.RiverPanel1.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.RiverPanel1.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.RiverPanel1.Location = New System.Drawing.Point(5, 7)
        Me.RiverPanel1.Name = "RiverPanel1"
        Me.RiverPanel1.Padding = New System.Windows.Forms.Padding(1)
        Me.RiverPanel1.Size = New System.Drawing.Size(1166, 312)
        Me.RiverPanel1.TabIndex = 41
        '
        'lvStaffHoliday
        '
        Me.lvStaffHoliday.AllowColumnReorder = True
        Me.lvStaffHoliday.AutoNoResult = False
        Me.lvStaffHoliday.AutoSort = True
        Me.lvStaffHoliday.AutoSortEndUpdate = True
        Me.lvStaffHoliday.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lvStaffHoliday.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader34, Me.ColumnHeader46, Me.ColumnHeader36, Me.ColumnHeader37, Me.ColumnHeader41, Me.ColumnHeader42, Me.ColumnHeader45, Me.ColumnHeader43, Me.ColumnHeader44})
        Me.lvStaffHoliday.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lvStaffHoliday.fnSetColumnSizeSaveTF = True
        Me.lvStaffHoliday.fnSetCopyTF = True
        Me.lvStaffHoliday.fnSetDelTF = True
        Me.lvStaffHoliday.fnUseFilterTF = False
        Me.lvStaffHoliday.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lvStaffHoliday.FullRowSelect = True
        Me.lvStaffHoliday.GridLines = True
    End Sub

End Class
