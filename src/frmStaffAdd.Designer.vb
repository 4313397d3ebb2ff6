Partial Class frmStaffAdd
    Inherits frm00ShowDialog

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmStaffAdd))
        Me.txtMessage = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtLoginName = New RiverControl.RiverTextBox()
        Me.txtStaffCode = New RiverControl.RiverTextBox()
        Me.lblMemberName = New System.Windows.Forms.Label()
        Me.lblMemberNo = New System.Windows.Forms.Label()
        Me.cboLoginGroupKey = New RiverControl.RiverCombo()
        Me.lblMemberGroup = New System.Windows.Forms.Label()
        Me.cboLoginPositionKey = New RiverControl.RiverCombo()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtLoginMobile = New RiverControl.RiverTextBox()
        Me.txtLoginEtcMemo = New RiverControl.RiverTextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.RcDottedLine2 = New RiverControl.rcDottedLine()
        Me.btnDupliCheck = New RiverControl.RiverButton()
        Me.chkMobileTF = New RiverControl.rcCheckBox()
        Me.chkUseTF = New RiverControl.rcCheckBox()
        Me.txtLoginId = New RiverControl.RiverTextBox()
        Me.RcPwdSafeGrade1 = New RiverControl.rcPwdSafeGrade()
        Me.txtLoginPwd = New RiverControl.RiverTextBox()
        Me.txtLoginPwd2 = New RiverControl.RiverTextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.chkPrintFormTF = New RiverControl.rcCheckBox()
        Me.chkMenuProductTF = New RiverControl.rcCheckBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.chkMenuLogisTF = New RiverControl.rcCheckBox()
        Me.chkMenuFileTF = New RiverControl.rcCheckBox()
        Me.chkMenuPointTF = New RiverControl.rcCheckBox()
        Me.chkMenuAccountTF = New RiverControl.rcCheckBox()
        Me.chkMenuAgentTF = New RiverControl.rcCheckBox()
        Me.chkMenuStockTF = New RiverControl.rcCheckBox()
        Me.chkOutReserveTF = New RiverControl.rcCheckBox()
        Me.chkAllMemberShowTF = New RiverControl.rcCheckBox()
        Me.chkPrintTF = New RiverControl.rcCheckBox()
        Me.chkAdminPermitTF = New RiverControl.rcCheckBox()
        Me.chkMenuMemberPaymentTF = New RiverControl.rcCheckBox()
        Me.chkExcelTF = New RiverControl.rcCheckBox()
        Me.chkSmsTF = New RiverControl.rcCheckBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.chkPermitInfoRemoveTF = New RiverControl.rcCheckBox()
        Me.chkPermitInfoAddTF = New RiverControl.rcCheckBox()
        Me.chkPermitMemberRemoveTF = New RiverControl.rcCheckBox()
        Me.chkPermitMemberAddTF = New RiverControl.rcCheckBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.chkMenuStatusTF = New RiverControl.rcCheckBox()
        Me.chkMenuPaymentTF = New RiverControl.rcCheckBox()
        Me.chkMenuAttendTF = New RiverControl.rcCheckBox()
        Me.chkMenuCounselTF = New RiverControl.rcCheckBox()
        Me.chkMenuReserveTF = New RiverControl.rcCheckBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.rcNameModifyTF = New RiverControl.rcCheckBox()
        Me.txtStaffAddr = New RiverControl.RiverTextBox()
        Me.btnZipSearch = New RiverControl.RiverButton()
        Me.txtStaffZip = New RiverControl.RiverTextBox()
        Me.chkLunarTF = New RiverControl.rcCheckBox()
        Me.cboBirthDay = New RiverControl.RiverCombo()
        Me.cboBirthMonth = New RiverControl.RiverCombo()
        Me.cboBirthYear = New RiverControl.RiverCombo()
        Me.lblBirth = New System.Windows.Forms.Label()
        Me.txtAccountNumber = New RiverControl.RiverTextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.cboBankName = New RiverControl.RiverCombo()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.dtpStartDate = New System.Windows.Forms.DateTimePicker()
        Me.chkEndTF = New RiverControl.rcCheckBox()
        Me.dtpEndDate = New System.Windows.Forms.DateTimePicker()
        Me.cboWorkTypeKey = New RiverControl.RiverCombo()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.txtLoginEmail = New RiverControl.RiverTextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtEtcInfo1 = New RiverControl.RiverTextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.txtEtcInfo2 = New RiverControl.RiverTextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.txtStaffTel = New RiverControl.RiverTextBox()
        Me.cboLoginGradeKey = New RiverControl.RiverCombo()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.txtMajorTask = New RiverControl.RiverTextBox()
        Me.chkMasterTF = New RiverControl.rcCheckBox()
        Me.chkMenuStaffTF = New RiverControl.rcCheckBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.txtHolidayCount = New RiverControl.RiverTextBox()
        Me.btnBankConfirm = New RiverControl.RiverButton()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.chkAllGroupShowTF = New RiverControl.rcCheckBox()
        Me.chkMaskingListTF = New RiverControl.rcCheckBox()
        Me.chkMaskingAllTF = New RiverControl.rcSwitch()
        Me.chkPermitMemberUserTF = New RiverControl.rcCheckBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.chkNameMaskingTF = New RiverControl.rcCheckBox()
        Me.chkNameMaskingTypeTF = New RiverControl.rcSwitch()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(992, 704)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(880, 704)
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.chkNameMaskingTypeTF)
        Me.pnlMain.Controls.Add(Me.chkNameMaskingTF)
        Me.pnlMain.Controls.Add(Me.Label25)
        Me.pnlMain.Controls.Add(Me.chkPermitMemberUserTF)
        Me.pnlMain.Controls.Add(Me.chkMaskingAllTF)
        Me.pnlMain.Controls.Add(Me.chkAllGroupShowTF)
        Me.pnlMain.Controls.Add(Me.Label16)
        Me.pnlMain.Controls.Add(Me.chkMaskingListTF)
        Me.pnlMain.Controls.Add(Me.btnBankConfirm)
        Me.pnlMain.Controls.Add(Me.Label24)
        Me.pnlMain.Controls.Add(Me.txtHolidayCount)
        Me.pnlMain.Controls.Add(Me.chkMenuStaffTF)
        Me.pnlMain.Controls.Add(Me.chkMasterTF)
        Me.pnlMain.Controls.Add(Me.Label22)
        Me.pnlMain.Controls.Add(Me.txtMajorTask)
        Me.pnlMain.Controls.Add(Me.cboLoginGradeKey)
        Me.pnlMain.Controls.Add(Me.Label12)
        Me.pnlMain.Controls.Add(Me.txtLoginEtcMemo)
        Me.pnlMain.Controls.Add(Me.Label21)
        Me.pnlMain.Controls.Add(Me.Label20)
        Me.pnlMain.Controls.Add(Me.Label18)
        Me.pnlMain.Controls.Add(Me.cboWorkTypeKey)
        Me.pnlMain.Controls.Add(Me.txtStaffTel)
        Me.pnlMain.Controls.Add(Me.Label19)
        Me.pnlMain.Controls.Add(Me.txtEtcInfo2)
        Me.pnlMain.Controls.Add(Me.Label7)
        Me.pnlMain.Controls.Add(Me.txtEtcInfo1)
        Me.pnlMain.Controls.Add(Me.Label3)
        Me.pnlMain.Controls.Add(Me.txtLoginEmail)
        Me.pnlMain.Controls.Add(Me.Label29)
        Me.pnlMain.Controls.Add(Me.Label17)
        Me.pnlMain.Controls.Add(Me.dtpStartDate)
        Me.pnlMain.Controls.Add(Me.chkEndTF)
        Me.pnlMain.Controls.Add(Me.dtpEndDate)
        Me.pnlMain.Controls.Add(Me.txtAccountNumber)
        Me.pnlMain.Controls.Add(Me.Label32)
        Me.pnlMain.Controls.Add(Me.cboBankName)
        Me.pnlMain.Controls.Add(Me.chkLunarTF)
        Me.pnlMain.Controls.Add(Me.cboBirthDay)
        Me.pnlMain.Controls.Add(Me.cboBirthMonth)
        Me.pnlMain.Controls.Add(Me.cboBirthYear)
        Me.pnlMain.Controls.Add(Me.lblBirth)
        Me.pnlMain.Controls.Add(Me.txtStaffAddr)
        Me.pnlMain.Controls.Add(Me.btnZipSearch)
        Me.pnlMain.Controls.Add(Me.txtStaffZip)
        Me.pnlMain.Controls.Add(Me.rcNameModifyTF)
        Me.pnlMain.Controls.Add(Me.chkPrintFormTF)
        Me.pnlMain.Controls.Add(Me.chkMenuProductTF)
        Me.pnlMain.Controls.Add(Me.Label11)
        Me.pnlMain.Controls.Add(Me.chkMenuLogisTF)
        Me.pnlMain.Controls.Add(Me.chkMenuFileTF)
        Me.pnlMain.Controls.Add(Me.chkMenuPointTF)
        Me.pnlMain.Controls.Add(Me.chkMenuAccountTF)
        Me.pnlMain.Controls.Add(Me.chkMenuAgentTF)
        Me.pnlMain.Controls.Add(Me.chkMenuStockTF)
        Me.pnlMain.Controls.Add(Me.chkOutReserveTF)
        Me.pnlMain.Controls.Add(Me.chkAllMemberShowTF)
        Me.pnlMain.Controls.Add(Me.chkPrintTF)
        Me.pnlMain.Controls.Add(Me.chkAdminPermitTF)
        Me.pnlMain.Controls.Add(Me.chkMenuMemberPaymentTF)
        Me.pnlMain.Controls.Add(Me.chkExcelTF)
        Me.pnlMain.Controls.Add(Me.chkSmsTF)
        Me.pnlMain.Controls.Add(Me.Label9)
        Me.pnlMain.Controls.Add(Me.chkPermitInfoRemoveTF)
        Me.pnlMain.Controls.Add(Me.chkPermitInfoAddTF)
        Me.pnlMain.Controls.Add(Me.chkPermitMemberRemoveTF)
        Me.pnlMain.Controls.Add(Me.chkPermitMemberAddTF)
        Me.pnlMain.Controls.Add(Me.Label8)
        Me.pnlMain.Controls.Add(Me.chkMenuStatusTF)
        Me.pnlMain.Controls.Add(Me.chkMenuPaymentTF)
        Me.pnlMain.Controls.Add(Me.chkMenuAttendTF)
        Me.pnlMain.Controls.Add(Me.chkMenuCounselTF)
        Me.pnlMain.Controls.Add(Me.chkMenuReserveTF)
        Me.pnlMain.Controls.Add(Me.Label13)
        Me.pnlMain.Controls.Add(Me.Label15)
        Me.pnlMain.Controls.Add(Me.Label6)
        Me.pnlMain.Controls.Add(Me.Label2)
        Me.pnlMain.Controls.Add(Me.btnDupliCheck)
        Me.pnlMain.Controls.Add(Me.chkMobileTF)
        Me.pnlMain.Controls.Add(Me.chkUseTF)
        Me.pnlMain.Controls.Add(Me.txtLoginId)
        Me.pnlMain.Controls.Add(Me.RcPwdSafeGrade1)
        Me.pnlMain.Controls.Add(Me.txtLoginPwd2)
        Me.pnlMain.Controls.Add(Me.Label4)
        Me.pnlMain.Controls.Add(Me.txtLoginPwd)
        Me.pnlMain.Controls.Add(Me.Label5)
        Me.pnlMain.Controls.Add(Me.RcDottedLine2)
        Me.pnlMain.Controls.Add(Me.Label23)
        Me.pnlMain.Controls.Add(Me.Label10)
        Me.pnlMain.Controls.Add(Me.txtLoginMobile)
        Me.pnlMain.Controls.Add(Me.cboLoginPositionKey)
        Me.pnlMain.Controls.Add(Me.Label1)
        Me.pnlMain.Controls.Add(Me.cboLoginGroupKey)
        Me.pnlMain.Controls.Add(Me.lblMemberGroup)
        Me.pnlMain.Controls.Add(Me.txtLoginName)
        Me.pnlMain.Controls.Add(Me.txtStaffCode)
        Me.pnlMain.Controls.Add(Me.lblMemberName)
        Me.pnlMain.Controls.Add(Me.lblMemberNo)
        Me.pnlMain.Controls.Add(Me.txtMessage)
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Size = New System.Drawing.Size(1088, 688)
        '
        'txtMessage
        '
        Me.txtMessage.BackColor = System.Drawing.Color.Transparent
        Me.txtMessage.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtMessage.ForeColor = System.Drawing.Color.DimGray
        Me.txtMessage.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtMessage.Location = New System.Drawing.Point(8, 32)
        Me.txtMessage.Name = "txtMessage"
        Me.txtMessage.Size = New System.Drawing.Size(592, 24)
        Me.txtMessage.TabIndex = 1
        Me.txtMessage.Text = "직원 등록시 담당자 목록에도 동일하게 표시됩니다. (담당자 등록과 동일한 기능)"
        Me.txtMessage.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label14.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label14.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label14.Location = New System.Drawing.Point(8, 8)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(592, 23)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "직원 등록"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtLoginName
        '
        Me.txtLoginName.BackColor = System.Drawing.Color.White
        Me.txtLoginName.ForeColor = System.Drawing.Color.Black
        Me.txtLoginName.Location = New System.Drawing.Point(96, 96)
        Me.txtLoginName.MaxLength = 40
        Me.txtLoginName.Name = "txtLoginName"
        Me.txtLoginName.SetBackColor = System.Drawing.Color.White
        Me.txtLoginName.SetBackColorChange = True
        Me.txtLoginName.SetEnterToTabTF = False
        Me.txtLoginName.SetForeColor = System.Drawing.Color.Black
        Me.txtLoginName.SetInputAutoComma = False
        Me.txtLoginName.SetInputDecimalPoint = False
        Me.txtLoginName.SetInputMinus = False
        Me.txtLoginName.SetInputNumber = False
        Me.txtLoginName.SetInputPlus = False
        Me.txtLoginName.Size = New System.Drawing.Size(136, 25)
        Me.txtLoginName.TabIndex = 5
        Me.txtLoginName.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtLoginName.TextDefault = ""
        '
        'txtStaffCode
        '
        Me.txtStaffCode.BackColor = System.Drawing.Color.White
        Me.txtStaffCode.ForeColor = System.Drawing.Color.Black
        Me.txtStaffCode.Location = New System.Drawing.Point(96, 64)
        Me.txtStaffCode.MaxLength = 20
        Me.txtStaffCode.Name = "txtStaffCode"
        Me.txtStaffCode.SetBackColor = System.Drawing.Color.White
        Me.txtStaffCode.SetBackColorChange = True
        Me.txtStaffCode.SetEnterToTabTF = False
        Me.txtStaffCode.SetForeColor = System.Drawing.Color.Black
        Me.txtStaffCode.SetInputAutoComma = False
        Me.txtStaffCode.SetInputDecimalPoint = False
        Me.txtStaffCode.SetInputMinus = False
        Me.txtStaffCode.SetInputNumber = False
        Me.txtStaffCode.SetInputPlus = False
        Me.txtStaffCode.Size = New System.Drawing.Size(136, 25)
        Me.txtStaffCode.TabIndex = 3
        Me.txtStaffCode.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtStaffCode.TextDefault = ""
        '
        'lblMemberName
        '
        Me.lblMemberName.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblMemberName.ForeColor = System.Drawing.Color.DimGray
        Me.lblMemberName.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMemberName.Location = New System.Drawing.Point(8, 96)
        Me.lblMemberName.Name = "lblMemberName"
        Me.lblMemberName.Size = New System.Drawing.Size(80, 24)
        Me.lblMemberName.TabIndex = 4
        Me.lblMemberName.Text = "이름"
        Me.lblMemberName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMemberNo
        '
        Me.lblMemberNo.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblMemberNo.ForeColor = System.Drawing.Color.DimGray
        Me.lblMemberNo.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMemberNo.Location = New System.Drawing.Point(8, 64)
        Me.lblMemberNo.Name = "lblMemberNo"
        Me.lblMemberNo.Size = New System.Drawing.Size(80, 24)
        Me.lblMemberNo.TabIndex = 2
        Me.lblMemberNo.Text = "직원 코드"
        Me.lblMemberNo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboLoginGroupKey
        '
        Me.cboLoginGroupKey.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboLoginGroupKey.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboLoginGroupKey.fnSetDefaultTextColor = True
        Me.cboLoginGroupKey.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboLoginGroupKey.ItemHeight = 19
        Me.cboLoginGroupKey.Location = New System.Drawing.Point(96, 128)
        Me.cboLoginGroupKey.Name = "cboLoginGroupKey"
        Me.cboLoginGroupKey.Size = New System.Drawing.Size(136, 25)
        Me.cboLoginGroupKey.TabIndex = 8
        '
        'lblMemberGroup
        '
        Me.lblMemberGroup.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblMemberGroup.ForeColor = System.Drawing.Color.DimGray
        Me.lblMemberGroup.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMemberGroup.Location = New System.Drawing.Point(8, 128)
        Me.lblMemberGroup.Name = "lblMemberGroup"
        Me.lblMemberGroup.Size = New System.Drawing.Size(80, 24)
        Me.lblMemberGroup.TabIndex = 7
        Me.lblMemberGroup.Text = "부서"
        Me.lblMemberGroup.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboLoginPositionKey
        '
        Me.cboLoginPositionKey.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboLoginPositionKey.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboLoginPositionKey.fnSetDefaultTextColor = True
        Me.cboLoginPositionKey.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboLoginPositionKey.ItemHeight = 19
        Me.cboLoginPositionKey.Location = New System.Drawing.Point(96, 160)
        Me.cboLoginPositionKey.Name = "cboLoginPositionKey"
        Me.cboLoginPositionKey.Size = New System.Drawing.Size(136, 25)
        Me.cboLoginPositionKey.TabIndex = 10
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(8, 160)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(80, 24)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "직책"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label23.ForeColor = System.Drawing.Color.DimGray
        Me.Label23.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label23.Location = New System.Drawing.Point(384, 128)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(80, 24)
        Me.Label23.TabIndex = 26
        Me.Label23.Text = "이메일"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label10.ForeColor = System.Drawing.Color.DimGray
        Me.Label10.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label10.Location = New System.Drawing.Point(384, 64)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(80, 24)
        Me.Label10.TabIndex = 22
        Me.Label10.Text = "휴대폰"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtLoginMobile
        '
        Me.txtLoginMobile.BackColor = System.Drawing.Color.White
        Me.txtLoginMobile.ForeColor = System.Drawing.Color.Black
        Me.txtLoginMobile.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtLoginMobile.Location = New System.Drawing.Point(472, 64)
        Me.txtLoginMobile.MaxLength = 16
        Me.txtLoginMobile.Name = "txtLoginMobile"
        Me.txtLoginMobile.SetBackColor = System.Drawing.Color.White
        Me.txtLoginMobile.SetBackColorChange = True
        Me.txtLoginMobile.SetEnterToTabTF = False
        Me.txtLoginMobile.SetForeColor = System.Drawing.Color.Black
        Me.txtLoginMobile.SetInputAutoComma = False
        Me.txtLoginMobile.SetInputDecimalPoint = False
        Me.txtLoginMobile.SetInputMinus = False
        Me.txtLoginMobile.SetInputNumber = True
        Me.txtLoginMobile.SetInputPlus = False
        Me.txtLoginMobile.Size = New System.Drawing.Size(136, 25)
        Me.txtLoginMobile.TabIndex = 23
        Me.txtLoginMobile.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtLoginMobile.TextDefault = ""
        '
        'txtLoginEtcMemo
        '
        Me.txtLoginEtcMemo.AcceptsReturn = True
        Me.txtLoginEtcMemo.BackColor = System.Drawing.Color.White
        Me.txtLoginEtcMemo.ForeColor = System.Drawing.Color.Black
        Me.txtLoginEtcMemo.Location = New System.Drawing.Point(472, 224)
        Me.txtLoginEtcMemo.MaxLength = 1000
        Me.txtLoginEtcMemo.Multiline = True
        Me.txtLoginEtcMemo.Name = "txtLoginEtcMemo"
        Me.txtLoginEtcMemo.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtLoginEtcMemo.SetBackColor = System.Drawing.Color.White
        Me.txtLoginEtcMemo.SetBackColorChange = True
        Me.txtLoginEtcMemo.SetEnterToTabTF = False
        Me.txtLoginEtcMemo.SetForeColor = System.Drawing.Color.Black
        Me.txtLoginEtcMemo.SetInputAutoComma = False
        Me.txtLoginEtcMemo.SetInputDecimalPoint = False
        Me.txtLoginEtcMemo.SetInputMinus = False
        Me.txtLoginEtcMemo.SetInputNumber = False
        Me.txtLoginEtcMemo.SetInputPlus = False
        Me.txtLoginEtcMemo.Size = New System.Drawing.Size(608, 88)
        Me.txtLoginEtcMemo.TabIndex = 46
        Me.txtLoginEtcMemo.TextDefault = ""
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label12.ForeColor = System.Drawing.Color.DimGray
        Me.Label12.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label12.Location = New System.Drawing.Point(384, 224)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(80, 24)
        Me.Label12.TabIndex = 45
        Me.Label12.Text = "메모"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RcDottedLine2
        '
        Me.RcDottedLine2.BackColor = System.Drawing.Color.Transparent
        Me.RcDottedLine2.BackgroundImage = CType(resources.GetObject("RcDottedLine2.BackgroundImage"), System.Drawing.Image)
        Me.RcDottedLine2.Location = New System.Drawing.Point(8, 352)
        Me.RcDottedLine2.Name = "RcDottedLine2"
        Me.RcDottedLine2.Size = New System.Drawing.Size(1072, 9)
        Me.RcDottedLine2.TabIndex = 47
        Me.RcDottedLine2.TabStop = False
        '
        'btnDupliCheck
        '
        Me.btnDupliCheck.ForeColor = System.Drawing.Color.Black
        Me.btnDupliCheck.Location = New System.Drawing.Point(240, 400)
        Me.btnDupliCheck.Name = "btnDupliCheck"
        Me.btnDupliCheck.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.ColorStyle6
        Me.btnDupliCheck.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnDupliCheck.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnDupliCheck.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnDupliCheck.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnDupliCheck.SetFocusMark = True
        Me.btnDupliCheck.SetImageXGap = 0
        Me.btnDupliCheck.SetImageYGap = 0
        Me.btnDupliCheck.SetLeftRounding = True
        Me.btnDupliCheck.SetOnOff = True
        Me.btnDupliCheck.SetRightRounding = True
        Me.btnDupliCheck.SetSubTextMode = False
        Me.btnDupliCheck.SetXGap = 0
        Me.btnDupliCheck.SetYGap = 0
        Me.btnDupliCheck.Size = New System.Drawing.Size(136, 24)
        Me.btnDupliCheck.TabIndex = 51
        Me.btnDupliCheck.Text = "중복 확인"
        Me.btnDupliCheck.UseVisualStyleBackColor = True
        '
        'chkMobileTF
        '
        Me.chkMobileTF.AutoSize = True
        Me.chkMobileTF.BackColor = System.Drawing.Color.Transparent
        Me.chkMobileTF.Checked = True
        Me.chkMobileTF.EventEnabled = True
        Me.chkMobileTF.fnGetText = "모바일 로그인"
        Me.chkMobileTF.Location = New System.Drawing.Point(528, 400)
        Me.chkMobileTF.Name = "chkMobileTF"
        Me.chkMobileTF.Size = New System.Drawing.Size(120, 24)
        Me.chkMobileTF.TabIndex = 53
        '
        'chkUseTF
        '
        Me.chkUseTF.AutoSize = True
        Me.chkUseTF.BackColor = System.Drawing.Color.Transparent
        Me.chkUseTF.Checked = True
        Me.chkUseTF.EventEnabled = True
        Me.chkUseTF.fnGetText = "PC 로그인"
        Me.chkUseTF.Location = New System.Drawing.Point(384, 400)
        Me.chkUseTF.Name = "chkUseTF"
        Me.chkUseTF.Size = New System.Drawing.Size(136, 24)
        Me.chkUseTF.TabIndex = 52
        '
        'txtLoginId
        '
        Me.txtLoginId.BackColor = System.Drawing.Color.White
        Me.txtLoginId.ForeColor = System.Drawing.Color.Black
        Me.txtLoginId.Location = New System.Drawing.Point(96, 400)
        Me.txtLoginId.MaxLength = 10
        Me.txtLoginId.Name = "txtLoginId"
        Me.txtLoginId.SetBackColor = System.Drawing.Color.White
        Me.txtLoginId.SetBackColorChange = True
        Me.txtLoginId.SetEnterToTabTF = False
        Me.txtLoginId.SetForeColor = System.Drawing.Color.Black
        Me.txtLoginId.SetInputAutoComma = False
        Me.txtLoginId.SetInputDecimalPoint = False
        Me.txtLoginId.SetInputMinus = False
        Me.txtLoginId.SetInputNumber = False
        Me.txtLoginId.SetInputPlus = False
        Me.txtLoginId.Size = New System.Drawing.Size(136, 25)
        Me.txtLoginId.TabIndex = 50
        Me.txtLoginId.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtLoginId.TextDefault = ""
        '
        'RcPwdSafeGrade1
        '
        Me.RcPwdSafeGrade1.BackColor = System.Drawing.Color.Transparent
        Me.RcPwdSafeGrade1.Location = New System.Drawing.Point(384, 432)
        Me.RcPwdSafeGrade1.Name = "RcPwdSafeGrade1"
        Me.RcPwdSafeGrade1.SetTextBox = Me.txtLoginPwd
        Me.RcPwdSafeGrade1.SetTextBoxPwd = Me.txtLoginPwd2
        Me.RcPwdSafeGrade1.Size = New System.Drawing.Size(160, 24)
        Me.RcPwdSafeGrade1.TabIndex = 57
        Me.RcPwdSafeGrade1.TabStop = False
        '
        'txtLoginPwd
        '
        Me.txtLoginPwd.BackColor = System.Drawing.Color.White
        Me.txtLoginPwd.ForeColor = System.Drawing.Color.Black
        Me.txtLoginPwd.Location = New System.Drawing.Point(96, 432)
        Me.txtLoginPwd.MaxLength = 16
        Me.txtLoginPwd.Name = "txtLoginPwd"
        Me.txtLoginPwd.PasswordChar = Global.Microsoft.VisualBasic.ChrW(9679)
        Me.txtLoginPwd.SetBackColor = System.Drawing.Color.White
        Me.txtLoginPwd.SetBackColorChange = True
        Me.txtLoginPwd.SetEnterToTabTF = False
        Me.txtLoginPwd.SetForeColor = System.Drawing.Color.Black
        Me.txtLoginPwd.SetInputAutoComma = False
        Me.txtLoginPwd.SetInputDecimalPoint = False
        Me.txtLoginPwd.SetInputMinus = False
        Me.txtLoginPwd.SetInputNumber = False
        Me.txtLoginPwd.SetInputPlus = False
        Me.txtLoginPwd.Size = New System.Drawing.Size(136, 25)
        Me.txtLoginPwd.TabIndex = 55
        Me.txtLoginPwd.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtLoginPwd.TextDefault = ""
        '
        'txtLoginPwd2
        '
        Me.txtLoginPwd2.BackColor = System.Drawing.Color.White
        Me.txtLoginPwd2.ForeColor = System.Drawing.Color.Black
        Me.txtLoginPwd2.Location = New System.Drawing.Point(240, 432)
        Me.txtLoginPwd2.MaxLength = 16
        Me.txtLoginPwd2.Name = "txtLoginPwd2"
        Me.txtLoginPwd2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(9679)
        Me.txtLoginPwd2.SetBackColor = System.Drawing.Color.White
        Me.txtLoginPwd2.SetBackColorChange = True
        Me.txtLoginPwd2.SetEnterToTabTF = False
        Me.txtLoginPwd2.SetForeColor = System.Drawing.Color.Black
        Me.txtLoginPwd2.SetInputAutoComma = False
        Me.txtLoginPwd2.SetInputDecimalPoint = False
        Me.txtLoginPwd2.SetInputMinus = False
        Me.txtLoginPwd2.SetInputNumber = False
        Me.txtLoginPwd2.SetInputPlus = False
        Me.txtLoginPwd2.Size = New System.Drawing.Size(136, 25)
        Me.txtLoginPwd2.TabIndex = 56
        Me.txtLoginPwd2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtLoginPwd2.TextDefault = ""
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label4.ForeColor = System.Drawing.Color.DimGray
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.Location = New System.Drawing.Point(8, 432)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(80, 24)
        Me.Label4.TabIndex = 54
        Me.Label4.Text = "비밀번호"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label5.ForeColor = System.Drawing.Color.DimGray
        Me.Label5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.Location = New System.Drawing.Point(8, 400)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(80, 24)
        Me.Label5.TabIndex = 49
        Me.Label5.Text = "아이디"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label6.Location = New System.Drawing.Point(8, 464)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(80, 24)
        Me.Label6.TabIndex = 58
        Me.Label6.Text = "권한"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkPrintFormTF
        '
        Me.chkPrintFormTF.BackColor = System.Drawing.Color.Transparent
        Me.chkPrintFormTF.Checked = True
        Me.chkPrintFormTF.EventEnabled = True
        Me.chkPrintFormTF.fnGetText = "폼 출력"
        Me.chkPrintFormTF.Location = New System.Drawing.Point(528, 656)
        Me.chkPrintFormTF.Name = "chkPrintFormTF"
        Me.chkPrintFormTF.Size = New System.Drawing.Size(120, 24)
        Me.chkPrintFormTF.TabIndex = 88
        '
        'chkMenuProductTF
        '
        Me.chkMenuProductTF.AutoSize = True
        Me.chkMenuProductTF.BackColor = System.Drawing.Color.Transparent
        Me.chkMenuProductTF.Checked = False
        Me.chkMenuProductTF.EventEnabled = True
        Me.chkMenuProductTF.fnGetText = "상품"
        Me.chkMenuProductTF.Location = New System.Drawing.Point(384, 560)
        Me.chkMenuProductTF.Name = "chkMenuProductTF"
        Me.chkMenuProductTF.Size = New System.Drawing.Size(120, 24)
        Me.chkMenuProductTF.TabIndex = 75
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label11.ForeColor = System.Drawing.Color.DimGray
        Me.Label11.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label11.Location = New System.Drawing.Point(8, 560)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(80, 24)
        Me.Label11.TabIndex = 72
        Me.Label11.Text = "메뉴 권한"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkMenuLogisTF
        '
        Me.chkMenuLogisTF.AutoSize = True
        Me.chkMenuLogisTF.BackColor = System.Drawing.Color.Transparent
        Me.chkMenuLogisTF.Checked = True
        Me.chkMenuLogisTF.EventEnabled = True
        Me.chkMenuLogisTF.fnGetText = "배송"
        Me.chkMenuLogisTF.Location = New System.Drawing.Point(960, 528)
        Me.chkMenuLogisTF.Name = "chkMenuLogisTF"
        Me.chkMenuLogisTF.Size = New System.Drawing.Size(120, 24)
        Me.chkMenuLogisTF.TabIndex = 71
        '
        'chkMenuFileTF
        '
        Me.chkMenuFileTF.AutoSize = True
        Me.chkMenuFileTF.BackColor = System.Drawing.Color.Transparent
        Me.chkMenuFileTF.Checked = True
        Me.chkMenuFileTF.EventEnabled = True
        Me.chkMenuFileTF.fnGetText = "문서"
        Me.chkMenuFileTF.Location = New System.Drawing.Point(816, 528)
        Me.chkMenuFileTF.Name = "chkMenuFileTF"
        Me.chkMenuFileTF.Size = New System.Drawing.Size(120, 24)
        Me.chkMenuFileTF.TabIndex = 70
        '
        'chkMenuPointTF
        '
        Me.chkMenuPointTF.AutoSize = True
        Me.chkMenuPointTF.BackColor = System.Drawing.Color.Transparent
        Me.chkMenuPointTF.Checked = True
        Me.chkMenuPointTF.EventEnabled = True
        Me.chkMenuPointTF.fnGetText = "포인트"
        Me.chkMenuPointTF.Location = New System.Drawing.Point(672, 528)
        Me.chkMenuPointTF.Name = "chkMenuPointTF"
        Me.chkMenuPointTF.Size = New System.Drawing.Size(120, 24)
        Me.chkMenuPointTF.TabIndex = 69
        '
        'chkMenuAccountTF
        '
        Me.chkMenuAccountTF.AutoSize = True
        Me.chkMenuAccountTF.BackColor = System.Drawing.Color.Transparent
        Me.chkMenuAccountTF.Checked = False
        Me.chkMenuAccountTF.EventEnabled = True
        Me.chkMenuAccountTF.fnGetText = "입출고"
        Me.chkMenuAccountTF.Location = New System.Drawing.Point(816, 560)
        Me.chkMenuAccountTF.Name = "chkMenuAccountTF"
        Me.chkMenuAccountTF.Size = New System.Drawing.Size(120, 24)
        Me.chkMenuAccountTF.TabIndex = 78
        '
        'chkMenuAgentTF
        '
        Me.chkMenuAgentTF.AutoSize = True
        Me.chkMenuAgentTF.BackColor = System.Drawing.Color.Transparent
        Me.chkMenuAgentTF.Checked = True
        Me.chkMenuAgentTF.EventEnabled = True
        Me.chkMenuAgentTF.fnGetText = "거래처"
        Me.chkMenuAgentTF.Location = New System.Drawing.Point(672, 560)
        Me.chkMenuAgentTF.Name = "chkMenuAgentTF"
        Me.chkMenuAgentTF.Size = New System.Drawing.Size(120, 24)
        Me.chkMenuAgentTF.TabIndex = 77
        '
        'chkMenuStockTF
        '
        Me.chkMenuStockTF.AutoSize = True
        Me.chkMenuStockTF.BackColor = System.Drawing.Color.Transparent
        Me.chkMenuStockTF.Checked = True
        Me.chkMenuStockTF.EventEnabled = True
        Me.chkMenuStockTF.fnGetText = "재고"
        Me.chkMenuStockTF.Location = New System.Drawing.Point(528, 560)
        Me.chkMenuStockTF.Name = "chkMenuStockTF"
        Me.chkMenuStockTF.Size = New System.Drawing.Size(120, 24)
        Me.chkMenuStockTF.TabIndex = 76
        '
        'chkOutReserveTF
        '
        Me.chkOutReserveTF.AutoSize = True
        Me.chkOutReserveTF.BackColor = System.Drawing.Color.Transparent
        Me.chkOutReserveTF.Checked = True
        Me.chkOutReserveTF.EventEnabled = True
        Me.chkOutReserveTF.fnGetText = "비타홈 담당자"
        Me.chkOutReserveTF.Location = New System.Drawing.Point(672, 496)
        Me.chkOutReserveTF.Name = "chkOutReserveTF"
        Me.chkOutReserveTF.Size = New System.Drawing.Size(152, 24)
        Me.chkOutReserveTF.TabIndex = 63
        '
        'chkAllMemberShowTF
        '
        Me.chkAllMemberShowTF.AutoSize = True
        Me.chkAllMemberShowTF.BackColor = System.Drawing.Color.Transparent
        Me.chkAllMemberShowTF.Checked = True
        Me.chkAllMemberShowTF.EventEnabled = True
        Me.chkAllMemberShowTF.fnGetText = "모든 회원 조회"
        Me.chkAllMemberShowTF.Location = New System.Drawing.Point(240, 496)
        Me.chkAllMemberShowTF.Name = "chkAllMemberShowTF"
        Me.chkAllMemberShowTF.Size = New System.Drawing.Size(120, 24)
        Me.chkAllMemberShowTF.TabIndex = 61
        '
        'chkPrintTF
        '
        Me.chkPrintTF.BackColor = System.Drawing.Color.Transparent
        Me.chkPrintTF.Checked = False
        Me.chkPrintTF.EventEnabled = True
        Me.chkPrintTF.fnGetText = "리스트 출력"
        Me.chkPrintTF.Location = New System.Drawing.Point(384, 656)
        Me.chkPrintTF.Name = "chkPrintTF"
        Me.chkPrintTF.Size = New System.Drawing.Size(120, 24)
        Me.chkPrintTF.TabIndex = 87
        '
        'chkAdminPermitTF
        '
        Me.chkAdminPermitTF.AutoSize = True
        Me.chkAdminPermitTF.BackColor = System.Drawing.Color.Transparent
        Me.chkAdminPermitTF.Checked = False
        Me.chkAdminPermitTF.EventEnabled = True
        Me.chkAdminPermitTF.fnGetText = "관리자 권한"
        Me.chkAdminPermitTF.Location = New System.Drawing.Point(96, 496)
        Me.chkAdminPermitTF.Name = "chkAdminPermitTF"
        Me.chkAdminPermitTF.Size = New System.Drawing.Size(120, 24)
        Me.chkAdminPermitTF.TabIndex = 60
        '
        'chkMenuMemberPaymentTF
        '
        Me.chkMenuMemberPaymentTF.AutoSize = True
        Me.chkMenuMemberPaymentTF.BackColor = System.Drawing.Color.Transparent
        Me.chkMenuMemberPaymentTF.Checked = True
        Me.chkMenuMemberPaymentTF.EventEnabled = True
        Me.chkMenuMemberPaymentTF.fnGetText = "판매"
        Me.chkMenuMemberPaymentTF.Location = New System.Drawing.Point(96, 528)
        Me.chkMenuMemberPaymentTF.Name = "chkMenuMemberPaymentTF"
        Me.chkMenuMemberPaymentTF.Size = New System.Drawing.Size(120, 24)
        Me.chkMenuMemberPaymentTF.TabIndex = 65
        '
        'chkExcelTF
        '
        Me.chkExcelTF.AutoSize = True
        Me.chkExcelTF.BackColor = System.Drawing.Color.Transparent
        Me.chkExcelTF.Checked = False
        Me.chkExcelTF.EventEnabled = True
        Me.chkExcelTF.fnGetText = "엑셀 저장"
        Me.chkExcelTF.Location = New System.Drawing.Point(240, 656)
        Me.chkExcelTF.Name = "chkExcelTF"
        Me.chkExcelTF.Size = New System.Drawing.Size(120, 24)
        Me.chkExcelTF.TabIndex = 86
        '
        'chkSmsTF
        '
        Me.chkSmsTF.AutoSize = True
        Me.chkSmsTF.BackColor = System.Drawing.Color.Transparent
        Me.chkSmsTF.Checked = True
        Me.chkSmsTF.EventEnabled = True
        Me.chkSmsTF.fnGetText = "메시지 전송"
        Me.chkSmsTF.Location = New System.Drawing.Point(96, 656)
        Me.chkSmsTF.Name = "chkSmsTF"
        Me.chkSmsTF.Size = New System.Drawing.Size(120, 24)
        Me.chkSmsTF.TabIndex = 85
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label9.ForeColor = System.Drawing.Color.DimGray
        Me.Label9.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label9.Location = New System.Drawing.Point(8, 656)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(80, 24)
        Me.Label9.TabIndex = 84
        Me.Label9.Text = "기타"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkPermitInfoRemoveTF
        '
        Me.chkPermitInfoRemoveTF.AutoSize = True
        Me.chkPermitInfoRemoveTF.BackColor = System.Drawing.Color.Transparent
        Me.chkPermitInfoRemoveTF.Checked = False
        Me.chkPermitInfoRemoveTF.EventEnabled = True
        Me.chkPermitInfoRemoveTF.fnGetText = "기타 삭제"
        Me.chkPermitInfoRemoveTF.Location = New System.Drawing.Point(528, 592)
        Me.chkPermitInfoRemoveTF.Name = "chkPermitInfoRemoveTF"
        Me.chkPermitInfoRemoveTF.Size = New System.Drawing.Size(120, 24)
        Me.chkPermitInfoRemoveTF.TabIndex = 83
        '
        'chkPermitInfoAddTF
        '
        Me.chkPermitInfoAddTF.AutoSize = True
        Me.chkPermitInfoAddTF.BackColor = System.Drawing.Color.Transparent
        Me.chkPermitInfoAddTF.Checked = True
        Me.chkPermitInfoAddTF.EventEnabled = True
        Me.chkPermitInfoAddTF.fnGetText = "기타 등록·수정"
        Me.chkPermitInfoAddTF.Location = New System.Drawing.Point(384, 592)
        Me.chkPermitInfoAddTF.Name = "chkPermitInfoAddTF"
        Me.chkPermitInfoAddTF.Size = New System.Drawing.Size(120, 24)
        Me.chkPermitInfoAddTF.TabIndex = 82
        '
        'chkPermitMemberRemoveTF
        '
        Me.chkPermitMemberRemoveTF.AutoSize = True
        Me.chkPermitMemberRemoveTF.BackColor = System.Drawing.Color.Transparent
        Me.chkPermitMemberRemoveTF.Checked = False
        Me.chkPermitMemberRemoveTF.EventEnabled = True
        Me.chkPermitMemberRemoveTF.fnGetText = "회원 삭제"
        Me.chkPermitMemberRemoveTF.Location = New System.Drawing.Point(240, 592)
        Me.chkPermitMemberRemoveTF.Name = "chkPermitMemberRemoveTF"
        Me.chkPermitMemberRemoveTF.Size = New System.Drawing.Size(120, 24)
        Me.chkPermitMemberRemoveTF.TabIndex = 81
        '
        'chkPermitMemberAddTF
        '
        Me.chkPermitMemberAddTF.AutoSize = True
        Me.chkPermitMemberAddTF.BackColor = System.Drawing.Color.Transparent
        Me.chkPermitMemberAddTF.Checked = True
        Me.chkPermitMemberAddTF.EventEnabled = True
        Me.chkPermitMemberAddTF.fnGetText = "회원 등록·수정"
        Me.chkPermitMemberAddTF.Location = New System.Drawing.Point(96, 592)
        Me.chkPermitMemberAddTF.Name = "chkPermitMemberAddTF"
        Me.chkPermitMemberAddTF.Size = New System.Drawing.Size(120, 24)
        Me.chkPermitMemberAddTF.TabIndex = 80
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label8.ForeColor = System.Drawing.Color.DimGray
        Me.Label8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label8.Location = New System.Drawing.Point(8, 592)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(80, 24)
        Me.Label8.TabIndex = 79
        Me.Label8.Text = "수정 권한"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkMenuStatusTF
        '
        Me.chkMenuStatusTF.AutoSize = True
        Me.chkMenuStatusTF.BackColor = System.Drawing.Color.Transparent
        Me.chkMenuStatusTF.Checked = False
        Me.chkMenuStatusTF.EventEnabled = True
        Me.chkMenuStatusTF.fnGetText = "통계"
        Me.chkMenuStatusTF.Location = New System.Drawing.Point(240, 560)
        Me.chkMenuStatusTF.Name = "chkMenuStatusTF"
        Me.chkMenuStatusTF.Size = New System.Drawing.Size(120, 24)
        Me.chkMenuStatusTF.TabIndex = 74
        '
        'chkMenuPaymentTF
        '
        Me.chkMenuPaymentTF.AutoSize = True
        Me.chkMenuPaymentTF.BackColor = System.Drawing.Color.Transparent
        Me.chkMenuPaymentTF.Checked = False
        Me.chkMenuPaymentTF.EventEnabled = True
        Me.chkMenuPaymentTF.fnGetText = "회계"
        Me.chkMenuPaymentTF.Location = New System.Drawing.Point(96, 560)
        Me.chkMenuPaymentTF.Name = "chkMenuPaymentTF"
        Me.chkMenuPaymentTF.Size = New System.Drawing.Size(120, 24)
        Me.chkMenuPaymentTF.TabIndex = 73
        '
        'chkMenuAttendTF
        '
        Me.chkMenuAttendTF.AutoSize = True
        Me.chkMenuAttendTF.BackColor = System.Drawing.Color.Transparent
        Me.chkMenuAttendTF.Checked = True
        Me.chkMenuAttendTF.EventEnabled = True
        Me.chkMenuAttendTF.fnGetText = "출입"
        Me.chkMenuAttendTF.Location = New System.Drawing.Point(528, 528)
        Me.chkMenuAttendTF.Name = "chkMenuAttendTF"
        Me.chkMenuAttendTF.Size = New System.Drawing.Size(120, 24)
        Me.chkMenuAttendTF.TabIndex = 68
        '
        'chkMenuCounselTF
        '
        Me.chkMenuCounselTF.AutoSize = True
        Me.chkMenuCounselTF.BackColor = System.Drawing.Color.Transparent
        Me.chkMenuCounselTF.Checked = True
        Me.chkMenuCounselTF.EventEnabled = True
        Me.chkMenuCounselTF.fnGetText = "상담"
        Me.chkMenuCounselTF.Location = New System.Drawing.Point(384, 528)
        Me.chkMenuCounselTF.Name = "chkMenuCounselTF"
        Me.chkMenuCounselTF.Size = New System.Drawing.Size(120, 24)
        Me.chkMenuCounselTF.TabIndex = 67
        '
        'chkMenuReserveTF
        '
        Me.chkMenuReserveTF.AutoSize = True
        Me.chkMenuReserveTF.BackColor = System.Drawing.Color.Transparent
        Me.chkMenuReserveTF.Checked = True
        Me.chkMenuReserveTF.EventEnabled = True
        Me.chkMenuReserveTF.fnGetText = "예약"
        Me.chkMenuReserveTF.Location = New System.Drawing.Point(240, 528)
        Me.chkMenuReserveTF.Name = "chkMenuReserveTF"
        Me.chkMenuReserveTF.Size = New System.Drawing.Size(120, 24)
        Me.chkMenuReserveTF.TabIndex = 66
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label13.ForeColor = System.Drawing.Color.DimGray
        Me.Label13.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label13.Location = New System.Drawing.Point(8, 528)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(80, 24)
        Me.Label13.TabIndex = 64
        Me.Label13.Text = "회원 정보"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label15.ForeColor = System.Drawing.Color.DimGray
        Me.Label15.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label15.Location = New System.Drawing.Point(8, 496)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(80, 24)
        Me.Label15.TabIndex = 59
        Me.Label15.Text = "사용"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'rcNameModifyTF
        '
        Me.rcNameModifyTF.BackColor = System.Drawing.Color.Transparent
        Me.rcNameModifyTF.Checked = False
        Me.rcNameModifyTF.Enabled = False
        Me.rcNameModifyTF.EventEnabled = True
        Me.rcNameModifyTF.fnGetText = "기존 데이터 변경"
        Me.rcNameModifyTF.Location = New System.Drawing.Point(240, 96)
        Me.rcNameModifyTF.Name = "rcNameModifyTF"
        Me.rcNameModifyTF.Size = New System.Drawing.Size(152, 24)
        Me.rcNameModifyTF.TabIndex = 6
        '
        'txtStaffAddr
        '
        Me.txtStaffAddr.BackColor = System.Drawing.Color.White
        Me.txtStaffAddr.ForeColor = System.Drawing.Color.Black
        Me.txtStaffAddr.Location = New System.Drawing.Point(616, 192)
        Me.txtStaffAddr.MaxLength = 100
        Me.txtStaffAddr.Name = "txtStaffAddr"
        Me.txtStaffAddr.SetBackColor = System.Drawing.Color.White
        Me.txtStaffAddr.SetBackColorChange = True
        Me.txtStaffAddr.SetEnterToTabTF = False
        Me.txtStaffAddr.SetForeColor = System.Drawing.Color.Black
        Me.txtStaffAddr.SetInputAutoComma = False
        Me.txtStaffAddr.SetInputDecimalPoint = False
        Me.txtStaffAddr.SetInputMinus = False
        Me.txtStaffAddr.SetInputNumber = False
        Me.txtStaffAddr.SetInputPlus = False
        Me.txtStaffAddr.Size = New System.Drawing.Size(464, 25)
        Me.txtStaffAddr.TabIndex = 37
        Me.txtStaffAddr.TextDefault = ""
        '
        'btnZipSearch
        '
        Me.btnZipSearch.BackColor = System.Drawing.Color.White
        Me.btnZipSearch.ForeColor = System.Drawing.Color.Black
        Me.btnZipSearch.Location = New System.Drawing.Point(552, 192)
        Me.btnZipSearch.Name = "btnZipSearch"
        Me.btnZipSearch.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.ColorStyle6
        Me.btnZipSearch.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnZipSearch.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnZipSearch.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnZipSearch.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnZipSearch.SetFocusMark = True
        Me.btnZipSearch.SetImageXGap = 0
        Me.btnZipSearch.SetImageYGap = 0
        Me.btnZipSearch.SetLeftRounding = True
        Me.btnZipSearch.SetOnOff = True
        Me.btnZipSearch.SetRightRounding = True
        Me.btnZipSearch.SetSubTextMode = False
        Me.btnZipSearch.SetXGap = 0
        Me.btnZipSearch.SetYGap = 0
        Me.btnZipSearch.Size = New System.Drawing.Size(56, 24)
        Me.btnZipSearch.TabIndex = 35
        Me.btnZipSearch.Text = "검색"
        Me.btnZipSearch.UseVisualStyleBackColor = False
        '
        'txtStaffZip
        '
        Me.txtStaffZip.BackColor = System.Drawing.Color.White
        Me.txtStaffZip.ForeColor = System.Drawing.Color.Black
        Me.txtStaffZip.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtStaffZip.Location = New System.Drawing.Point(472, 192)
        Me.txtStaffZip.MaxLength = 40
        Me.txtStaffZip.Name = "txtStaffZip"
        Me.txtStaffZip.SetBackColor = System.Drawing.Color.White
        Me.txtStaffZip.SetBackColorChange = True
        Me.txtStaffZip.SetEnterToTabTF = False
        Me.txtStaffZip.SetForeColor = System.Drawing.Color.Black
        Me.txtStaffZip.SetInputAutoComma = False
        Me.txtStaffZip.SetInputDecimalPoint = False
        Me.txtStaffZip.SetInputMinus = False
        Me.txtStaffZip.SetInputNumber = True
        Me.txtStaffZip.SetInputPlus = False
        Me.txtStaffZip.Size = New System.Drawing.Size(72, 25)
        Me.txtStaffZip.TabIndex = 34
        Me.txtStaffZip.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtStaffZip.TextDefault = ""
        '
        'chkLunarTF
        '
        Me.chkLunarTF.BackColor = System.Drawing.Color.Transparent
        Me.chkLunarTF.Checked = False
        Me.chkLunarTF.EventEnabled = True
        Me.chkLunarTF.fnGetText = "음력"
        Me.chkLunarTF.Location = New System.Drawing.Point(680, 160)
        Me.chkLunarTF.Name = "chkLunarTF"
        Me.chkLunarTF.Size = New System.Drawing.Size(64, 24)
        Me.chkLunarTF.TabIndex = 32
        '
        'cboBirthDay
        '
        Me.cboBirthDay.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboBirthDay.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboBirthDay.fnSetDefaultTextColor = True
        Me.cboBirthDay.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboBirthDay.ItemHeight = 19
        Me.cboBirthDay.Location = New System.Drawing.Point(616, 160)
        Me.cboBirthDay.Name = "cboBirthDay"
        Me.cboBirthDay.Size = New System.Drawing.Size(56, 25)
        Me.cboBirthDay.TabIndex = 31
        '
        'cboBirthMonth
        '
        Me.cboBirthMonth.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboBirthMonth.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboBirthMonth.fnSetDefaultTextColor = True
        Me.cboBirthMonth.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboBirthMonth.ItemHeight = 19
        Me.cboBirthMonth.Location = New System.Drawing.Point(552, 160)
        Me.cboBirthMonth.Name = "cboBirthMonth"
        Me.cboBirthMonth.Size = New System.Drawing.Size(56, 25)
        Me.cboBirthMonth.TabIndex = 30
        '
        'cboBirthYear
        '
        Me.cboBirthYear.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboBirthYear.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboBirthYear.fnSetDefaultTextColor = True
        Me.cboBirthYear.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboBirthYear.ItemHeight = 19
        Me.cboBirthYear.Location = New System.Drawing.Point(472, 160)
        Me.cboBirthYear.Name = "cboBirthYear"
        Me.cboBirthYear.Size = New System.Drawing.Size(72, 25)
        Me.cboBirthYear.TabIndex = 29
        '
        'lblBirth
        '
        Me.lblBirth.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblBirth.ForeColor = System.Drawing.Color.DimGray
        Me.lblBirth.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblBirth.Location = New System.Drawing.Point(384, 160)
        Me.lblBirth.Name = "lblBirth"
        Me.lblBirth.Size = New System.Drawing.Size(80, 24)
        Me.lblBirth.TabIndex = 28
        Me.lblBirth.Text = "생일"
        Me.lblBirth.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtAccountNumber
        '
        Me.txtAccountNumber.BackColor = System.Drawing.Color.White
        Me.txtAccountNumber.ForeColor = System.Drawing.Color.Black
        Me.txtAccountNumber.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtAccountNumber.Location = New System.Drawing.Point(840, 96)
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
        Me.txtAccountNumber.Size = New System.Drawing.Size(144, 25)
        Me.txtAccountNumber.TabIndex = 40
        Me.txtAccountNumber.TextDefault = ""
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label32.ForeColor = System.Drawing.Color.DimGray
        Me.Label32.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label32.Location = New System.Drawing.Point(752, 64)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(80, 24)
        Me.Label32.TabIndex = 38
        Me.Label32.Text = "은행"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboBankName
        '
        Me.cboBankName.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboBankName.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboBankName.fnSetDefaultTextColor = True
        Me.cboBankName.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboBankName.ItemHeight = 19
        Me.cboBankName.Location = New System.Drawing.Point(840, 64)
        Me.cboBankName.Name = "cboBankName"
        Me.cboBankName.Size = New System.Drawing.Size(144, 25)
        Me.cboBankName.TabIndex = 39
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label29.ForeColor = System.Drawing.Color.DimGray
        Me.Label29.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label29.Location = New System.Drawing.Point(8, 288)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(80, 24)
        Me.Label29.TabIndex = 17
        Me.Label29.Text = "입사 일자"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label17.ForeColor = System.Drawing.Color.DimGray
        Me.Label17.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label17.Location = New System.Drawing.Point(8, 320)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(80, 24)
        Me.Label17.TabIndex = 19
        Me.Label17.Text = "퇴사 일자"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'dtpStartDate
        '
        Me.dtpStartDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpStartDate.Location = New System.Drawing.Point(96, 288)
        Me.dtpStartDate.Name = "dtpStartDate"
        Me.dtpStartDate.Size = New System.Drawing.Size(136, 25)
        Me.dtpStartDate.TabIndex = 18
        '
        'chkEndTF
        '
        Me.chkEndTF.BackColor = System.Drawing.Color.Transparent
        Me.chkEndTF.Checked = False
        Me.chkEndTF.EventEnabled = True
        Me.chkEndTF.fnGetText = "퇴사"
        Me.chkEndTF.Location = New System.Drawing.Point(240, 320)
        Me.chkEndTF.Name = "chkEndTF"
        Me.chkEndTF.Size = New System.Drawing.Size(72, 24)
        Me.chkEndTF.TabIndex = 21
        '
        'dtpEndDate
        '
        Me.dtpEndDate.Enabled = False
        Me.dtpEndDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpEndDate.Location = New System.Drawing.Point(96, 320)
        Me.dtpEndDate.Name = "dtpEndDate"
        Me.dtpEndDate.Size = New System.Drawing.Size(136, 25)
        Me.dtpEndDate.TabIndex = 20
        '
        'cboWorkTypeKey
        '
        Me.cboWorkTypeKey.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboWorkTypeKey.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboWorkTypeKey.fnSetDefaultTextColor = True
        Me.cboWorkTypeKey.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboWorkTypeKey.ItemHeight = 19
        Me.cboWorkTypeKey.Location = New System.Drawing.Point(96, 256)
        Me.cboWorkTypeKey.Name = "cboWorkTypeKey"
        Me.cboWorkTypeKey.Size = New System.Drawing.Size(136, 25)
        Me.cboWorkTypeKey.TabIndex = 16
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label18.ForeColor = System.Drawing.Color.DimGray
        Me.Label18.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label18.Location = New System.Drawing.Point(8, 256)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(80, 24)
        Me.Label18.TabIndex = 15
        Me.Label18.Text = "고용 형태"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtLoginEmail
        '
        Me.txtLoginEmail.BackColor = System.Drawing.Color.White
        Me.txtLoginEmail.ForeColor = System.Drawing.Color.Black
        Me.txtLoginEmail.Location = New System.Drawing.Point(472, 128)
        Me.txtLoginEmail.MaxLength = 40
        Me.txtLoginEmail.Name = "txtLoginEmail"
        Me.txtLoginEmail.SetBackColor = System.Drawing.Color.White
        Me.txtLoginEmail.SetBackColorChange = True
        Me.txtLoginEmail.SetEnterToTabTF = False
        Me.txtLoginEmail.SetForeColor = System.Drawing.Color.Black
        Me.txtLoginEmail.SetInputAutoComma = False
        Me.txtLoginEmail.SetInputDecimalPoint = False
        Me.txtLoginEmail.SetInputMinus = False
        Me.txtLoginEmail.SetInputNumber = False
        Me.txtLoginEmail.SetInputPlus = False
        Me.txtLoginEmail.Size = New System.Drawing.Size(136, 25)
        Me.txtLoginEmail.TabIndex = 27
        Me.txtLoginEmail.TextDefault = ""
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label3.ForeColor = System.Drawing.Color.DimGray
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(384, 192)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(80, 24)
        Me.Label3.TabIndex = 36
        Me.Label3.Text = "주소"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label7.ForeColor = System.Drawing.Color.DimGray
        Me.Label7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label7.Location = New System.Drawing.Point(752, 128)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(80, 24)
        Me.Label7.TabIndex = 41
        Me.Label7.Text = "기타1"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtEtcInfo1
        '
        Me.txtEtcInfo1.BackColor = System.Drawing.Color.White
        Me.txtEtcInfo1.ForeColor = System.Drawing.Color.Black
        Me.txtEtcInfo1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtEtcInfo1.Location = New System.Drawing.Point(840, 128)
        Me.txtEtcInfo1.MaxLength = 20
        Me.txtEtcInfo1.Name = "txtEtcInfo1"
        Me.txtEtcInfo1.SetBackColor = System.Drawing.Color.White
        Me.txtEtcInfo1.SetBackColorChange = True
        Me.txtEtcInfo1.SetEnterToTabTF = False
        Me.txtEtcInfo1.SetForeColor = System.Drawing.Color.Black
        Me.txtEtcInfo1.SetInputAutoComma = False
        Me.txtEtcInfo1.SetInputDecimalPoint = False
        Me.txtEtcInfo1.SetInputMinus = True
        Me.txtEtcInfo1.SetInputNumber = True
        Me.txtEtcInfo1.SetInputPlus = False
        Me.txtEtcInfo1.Size = New System.Drawing.Size(240, 25)
        Me.txtEtcInfo1.TabIndex = 42
        Me.txtEtcInfo1.TextDefault = ""
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label19.ForeColor = System.Drawing.Color.DimGray
        Me.Label19.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label19.Location = New System.Drawing.Point(752, 160)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(80, 24)
        Me.Label19.TabIndex = 43
        Me.Label19.Text = "기타2"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtEtcInfo2
        '
        Me.txtEtcInfo2.BackColor = System.Drawing.Color.White
        Me.txtEtcInfo2.ForeColor = System.Drawing.Color.Black
        Me.txtEtcInfo2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtEtcInfo2.Location = New System.Drawing.Point(840, 160)
        Me.txtEtcInfo2.MaxLength = 20
        Me.txtEtcInfo2.Name = "txtEtcInfo2"
        Me.txtEtcInfo2.SetBackColor = System.Drawing.Color.White
        Me.txtEtcInfo2.SetBackColorChange = True
        Me.txtEtcInfo2.SetEnterToTabTF = False
        Me.txtEtcInfo2.SetForeColor = System.Drawing.Color.Black
        Me.txtEtcInfo2.SetInputAutoComma = False
        Me.txtEtcInfo2.SetInputDecimalPoint = False
        Me.txtEtcInfo2.SetInputMinus = True
        Me.txtEtcInfo2.SetInputNumber = True
        Me.txtEtcInfo2.SetInputPlus = False
        Me.txtEtcInfo2.Size = New System.Drawing.Size(240, 25)
        Me.txtEtcInfo2.TabIndex = 44
        Me.txtEtcInfo2.TextDefault = ""
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label20.ForeColor = System.Drawing.Color.DimGray
        Me.Label20.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label20.Location = New System.Drawing.Point(384, 96)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(80, 24)
        Me.Label20.TabIndex = 24
        Me.Label20.Text = "전화"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtStaffTel
        '
        Me.txtStaffTel.BackColor = System.Drawing.Color.White
        Me.txtStaffTel.ForeColor = System.Drawing.Color.Black
        Me.txtStaffTel.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtStaffTel.Location = New System.Drawing.Point(472, 96)
        Me.txtStaffTel.MaxLength = 16
        Me.txtStaffTel.Name = "txtStaffTel"
        Me.txtStaffTel.SetBackColor = System.Drawing.Color.White
        Me.txtStaffTel.SetBackColorChange = True
        Me.txtStaffTel.SetEnterToTabTF = False
        Me.txtStaffTel.SetForeColor = System.Drawing.Color.Black
        Me.txtStaffTel.SetInputAutoComma = False
        Me.txtStaffTel.SetInputDecimalPoint = False
        Me.txtStaffTel.SetInputMinus = False
        Me.txtStaffTel.SetInputNumber = True
        Me.txtStaffTel.SetInputPlus = False
        Me.txtStaffTel.Size = New System.Drawing.Size(136, 25)
        Me.txtStaffTel.TabIndex = 25
        Me.txtStaffTel.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtStaffTel.TextDefault = ""
        '
        'cboLoginGradeKey
        '
        Me.cboLoginGradeKey.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboLoginGradeKey.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboLoginGradeKey.fnSetDefaultTextColor = True
        Me.cboLoginGradeKey.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboLoginGradeKey.ItemHeight = 19
        Me.cboLoginGradeKey.Location = New System.Drawing.Point(96, 192)
        Me.cboLoginGradeKey.Name = "cboLoginGradeKey"
        Me.cboLoginGradeKey.Size = New System.Drawing.Size(136, 25)
        Me.cboLoginGradeKey.TabIndex = 12
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label21.ForeColor = System.Drawing.Color.DimGray
        Me.Label21.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label21.Location = New System.Drawing.Point(8, 192)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(80, 24)
        Me.Label21.TabIndex = 11
        Me.Label21.Text = "직위"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label22.ForeColor = System.Drawing.Color.DimGray
        Me.Label22.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label22.Location = New System.Drawing.Point(8, 224)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(80, 24)
        Me.Label22.TabIndex = 13
        Me.Label22.Text = "직무"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMajorTask
        '
        Me.txtMajorTask.BackColor = System.Drawing.Color.White
        Me.txtMajorTask.ForeColor = System.Drawing.Color.Black
        Me.txtMajorTask.Location = New System.Drawing.Point(96, 224)
        Me.txtMajorTask.MaxLength = 20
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
        Me.txtMajorTask.Size = New System.Drawing.Size(136, 25)
        Me.txtMajorTask.TabIndex = 14
        Me.txtMajorTask.TextDefault = ""
        '
        'chkMasterTF
        '
        Me.chkMasterTF.AutoSize = True
        Me.chkMasterTF.BackColor = System.Drawing.Color.Transparent
        Me.chkMasterTF.Checked = True
        Me.chkMasterTF.EventEnabled = True
        Me.chkMasterTF.fnGetText = "담당자로 표시"
        Me.chkMasterTF.Location = New System.Drawing.Point(528, 496)
        Me.chkMasterTF.Name = "chkMasterTF"
        Me.chkMasterTF.Size = New System.Drawing.Size(120, 24)
        Me.chkMasterTF.TabIndex = 62
        '
        'chkMenuStaffTF
        '
        Me.chkMenuStaffTF.AutoSize = True
        Me.chkMenuStaffTF.BackColor = System.Drawing.Color.Transparent
        Me.chkMenuStaffTF.Checked = False
        Me.chkMenuStaffTF.EventEnabled = True
        Me.chkMenuStaffTF.fnGetText = "직원"
        Me.chkMenuStaffTF.Location = New System.Drawing.Point(960, 560)
        Me.chkMenuStaffTF.Name = "chkMenuStaffTF"
        Me.chkMenuStaffTF.Size = New System.Drawing.Size(120, 24)
        Me.chkMenuStaffTF.TabIndex = 79
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Location = New System.Drawing.Point(8, 368)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(80, 24)
        Me.Label2.TabIndex = 48
        Me.Label2.Text = "로그인"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label24.ForeColor = System.Drawing.Color.DimGray
        Me.Label24.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label24.Location = New System.Drawing.Point(384, 320)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(80, 24)
        Me.Label24.TabIndex = 89
        Me.Label24.Text = "휴가 개수"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtHolidayCount
        '
        Me.txtHolidayCount.BackColor = System.Drawing.Color.White
        Me.txtHolidayCount.ForeColor = System.Drawing.Color.Black
        Me.txtHolidayCount.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtHolidayCount.Location = New System.Drawing.Point(472, 320)
        Me.txtHolidayCount.MaxLength = 20
        Me.txtHolidayCount.Name = "txtHolidayCount"
        Me.txtHolidayCount.SetBackColor = System.Drawing.Color.White
        Me.txtHolidayCount.SetBackColorChange = True
        Me.txtHolidayCount.SetEnterToTabTF = False
        Me.txtHolidayCount.SetForeColor = System.Drawing.Color.Black
        Me.txtHolidayCount.SetInputAutoComma = False
        Me.txtHolidayCount.SetInputDecimalPoint = False
        Me.txtHolidayCount.SetInputMinus = True
        Me.txtHolidayCount.SetInputNumber = True
        Me.txtHolidayCount.SetInputPlus = False
        Me.txtHolidayCount.Size = New System.Drawing.Size(136, 25)
        Me.txtHolidayCount.TabIndex = 90
        Me.txtHolidayCount.TextDefault = ""
        '
        'btnBankConfirm
        '
        Me.btnBankConfirm.BackColor = System.Drawing.Color.White
        Me.btnBankConfirm.ForeColor = System.Drawing.Color.Black
        Me.btnBankConfirm.Location = New System.Drawing.Point(992, 96)
        Me.btnBankConfirm.Name = "btnBankConfirm"
        Me.btnBankConfirm.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.ColorStyle6
        Me.btnBankConfirm.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnBankConfirm.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnBankConfirm.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnBankConfirm.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnBankConfirm.SetFocusMark = True
        Me.btnBankConfirm.SetImageXGap = 0
        Me.btnBankConfirm.SetImageYGap = 0
        Me.btnBankConfirm.SetLeftRounding = True
        Me.btnBankConfirm.SetOnOff = True
        Me.btnBankConfirm.SetRightRounding = True
        Me.btnBankConfirm.SetSubTextMode = False
        Me.btnBankConfirm.SetXGap = 0
        Me.btnBankConfirm.SetYGap = 0
        Me.btnBankConfirm.Size = New System.Drawing.Size(88, 24)
        Me.btnBankConfirm.TabIndex = 96
        Me.btnBankConfirm.Text = "계좌 확인"
        Me.btnBankConfirm.UseVisualStyleBackColor = False
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label16.ForeColor = System.Drawing.Color.DimGray
        Me.Label16.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label16.Location = New System.Drawing.Point(752, 96)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(80, 24)
        Me.Label16.TabIndex = 97
        Me.Label16.Text = "계좌번호"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkAllGroupShowTF
        '
        Me.chkAllGroupShowTF.AutoSize = True
        Me.chkAllGroupShowTF.BackColor = System.Drawing.Color.Transparent
        Me.chkAllGroupShowTF.Checked = True
        Me.chkAllGroupShowTF.EventEnabled = True
        Me.chkAllGroupShowTF.fnGetText = "모든 그룹 조회"
        Me.chkAllGroupShowTF.Location = New System.Drawing.Point(384, 496)
        Me.chkAllGroupShowTF.Name = "chkAllGroupShowTF"
        Me.chkAllGroupShowTF.Size = New System.Drawing.Size(120, 24)
        Me.chkAllGroupShowTF.TabIndex = 98
        '
        'chkMaskingListTF
        '
        Me.chkMaskingListTF.AutoSize = True
        Me.chkMaskingListTF.BackColor = System.Drawing.Color.Transparent
        Me.chkMaskingListTF.Checked = False
        Me.chkMaskingListTF.EventEnabled = True
        Me.chkMaskingListTF.fnGetText = "휴대폰 비식별"
        Me.chkMaskingListTF.Location = New System.Drawing.Point(528, 624)
        Me.chkMaskingListTF.Name = "chkMaskingListTF"
        Me.chkMaskingListTF.Size = New System.Drawing.Size(120, 24)
        Me.chkMaskingListTF.TabIndex = 99
        '
        'chkMaskingAllTF
        '
        Me.chkMaskingAllTF.BackColor = System.Drawing.Color.Transparent
        Me.chkMaskingAllTF.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.chkMaskingAllTF.Checked = True
        Me.chkMaskingAllTF.fn3rdStatus = False
        Me.chkMaskingAllTF.fnChecked = True
        Me.chkMaskingAllTF.fnSelected = RiverControl.rcSwitchState.On
        Me.chkMaskingAllTF.fnSet3rdText = "Center"
        Me.chkMaskingAllTF.fnSet3rdValue = "1"
        Me.chkMaskingAllTF.fnSetOffText = "모두 숨김"
        Me.chkMaskingAllTF.fnSetOffValue = "2"
        Me.chkMaskingAllTF.fnSetOnText = "리스트만 숨김"
        Me.chkMaskingAllTF.fnSetOnValue = "0"
        Me.chkMaskingAllTF.Location = New System.Drawing.Point(672, 624)
        Me.chkMaskingAllTF.Name = "chkMaskingAllTF"
        Me.chkMaskingAllTF.Selected = RiverControl.rcSwitchState.On
        Me.chkMaskingAllTF.Size = New System.Drawing.Size(264, 24)
        Me.chkMaskingAllTF.TabIndex = 102
        '
        'chkPermitMemberUserTF
        '
        Me.chkPermitMemberUserTF.AutoSize = True
        Me.chkPermitMemberUserTF.BackColor = System.Drawing.Color.Transparent
        Me.chkPermitMemberUserTF.Checked = True
        Me.chkPermitMemberUserTF.EventEnabled = True
        Me.chkPermitMemberUserTF.fnGetText = "담당자 변경"
        Me.chkPermitMemberUserTF.Location = New System.Drawing.Point(672, 592)
        Me.chkPermitMemberUserTF.Name = "chkPermitMemberUserTF"
        Me.chkPermitMemberUserTF.Size = New System.Drawing.Size(120, 24)
        Me.chkPermitMemberUserTF.TabIndex = 103
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label25.ForeColor = System.Drawing.Color.DimGray
        Me.Label25.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label25.Location = New System.Drawing.Point(8, 624)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(80, 24)
        Me.Label25.TabIndex = 104
        Me.Label25.Text = "개인 정보"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkNameMaskingTF
        '
        Me.chkNameMaskingTF.AutoSize = True
        Me.chkNameMaskingTF.BackColor = System.Drawing.Color.Transparent
        Me.chkNameMaskingTF.Checked = False
        Me.chkNameMaskingTF.EventEnabled = True
        Me.chkNameMaskingTF.fnGetText = "이름 비식별"
        Me.chkNameMaskingTF.Location = New System.Drawing.Point(96, 624)
        Me.chkNameMaskingTF.Name = "chkNameMaskingTF"
        Me.chkNameMaskingTF.Size = New System.Drawing.Size(120, 24)
        Me.chkNameMaskingTF.TabIndex = 105
        '
        'chkNameMaskingTypeTF
        '
        Me.chkNameMaskingTypeTF.BackColor = System.Drawing.Color.Transparent
        Me.chkNameMaskingTypeTF.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.chkNameMaskingTypeTF.Checked = True
        Me.chkNameMaskingTypeTF.fn3rdStatus = False
        Me.chkNameMaskingTypeTF.fnChecked = True
        Me.chkNameMaskingTypeTF.fnSelected = RiverControl.rcSwitchState.On
        Me.chkNameMaskingTypeTF.fnSet3rdText = "Center"
        Me.chkNameMaskingTypeTF.fnSet3rdValue = "1"
        Me.chkNameMaskingTypeTF.fnSetOffText = "마스킹"
        Me.chkNameMaskingTypeTF.fnSetOffValue = "2"
        Me.chkNameMaskingTypeTF.fnSetOnText = "가명화"
        Me.chkNameMaskingTypeTF.fnSetOnValue = "0"
        Me.chkNameMaskingTypeTF.Location = New System.Drawing.Point(240, 624)
        Me.chkNameMaskingTypeTF.Name = "chkNameMaskingTypeTF"
        Me.chkNameMaskingTypeTF.Selected = RiverControl.rcSwitchState.On
        Me.chkNameMaskingTypeTF.Size = New System.Drawing.Size(264, 24)
        Me.chkNameMaskingTypeTF.TabIndex = 106
        '
        'frmStaffAdd
        '
        Me.ClientSize = New System.Drawing.Size(1104, 744)
        Me.Name = "frmStaffAdd"
        Me.Text = "직원 등록"
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
