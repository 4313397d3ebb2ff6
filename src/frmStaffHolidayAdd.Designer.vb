<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmStaffHolidayAdd
    Inherits RenriLia.frm00ShowDialog

    'Form은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    '참고: 다음 프로시저는 Windows Form 디자이너에 필요합니다.
    '수정하려면 Windows Form 디자이너를 사용하십시오.  
    '코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmStaffHolidayAdd))
        Me.txtLoginGroupName = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtStaffCode = New System.Windows.Forms.Label()
        Me.lblMobile1 = New System.Windows.Forms.Label()
        Me.txtLoginName = New System.Windows.Forms.Label()
        Me.lblMemberName = New System.Windows.Forms.Label()
        Me.RcDottedLine2 = New RiverControl.rcDottedLine()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.chkHolidayDiv1 = New RiverControl.rcCheckBox()
        Me.chkHolidayDiv2 = New RiverControl.rcCheckBox()
        Me.chkHolidayDiv6 = New RiverControl.rcCheckBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.dtpStartDate = New System.Windows.Forms.DateTimePicker()
        Me.dtpEndDate = New System.Windows.Forms.DateTimePicker()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtUseDays = New RiverControl.RiverTextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtUseReason = New RiverControl.RiverTextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.chkHolidayDiv3 = New RiverControl.rcCheckBox()
        Me.chkHolidayDiv7 = New RiverControl.rcCheckBox()
        Me.chkHolidayDiv4 = New RiverControl.rcCheckBox()
        Me.chkHolidayDiv5 = New RiverControl.rcCheckBox()
        Me.chkHolidayDiv8 = New RiverControl.rcCheckBox()
        Me.txtEtcMemo = New RiverControl.RiverTextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtEmergencyCall = New RiverControl.RiverTextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.dtpApplyDate = New System.Windows.Forms.DateTimePicker()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtHolidayInfo = New System.Windows.Forms.Label()
        Me.txtStartDate = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.RcDottedLine1 = New RiverControl.rcDottedLine()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(344, 504)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(232, 504)
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.RcDottedLine1)
        Me.pnlMain.Controls.Add(Me.txtStartDate)
        Me.pnlMain.Controls.Add(Me.Label15)
        Me.pnlMain.Controls.Add(Me.txtHolidayInfo)
        Me.pnlMain.Controls.Add(Me.Label11)
        Me.pnlMain.Controls.Add(Me.dtpApplyDate)
        Me.pnlMain.Controls.Add(Me.Label10)
        Me.pnlMain.Controls.Add(Me.txtEmergencyCall)
        Me.pnlMain.Controls.Add(Me.Label7)
        Me.pnlMain.Controls.Add(Me.txtEtcMemo)
        Me.pnlMain.Controls.Add(Me.Label6)
        Me.pnlMain.Controls.Add(Me.chkHolidayDiv8)
        Me.pnlMain.Controls.Add(Me.chkHolidayDiv5)
        Me.pnlMain.Controls.Add(Me.chkHolidayDiv4)
        Me.pnlMain.Controls.Add(Me.chkHolidayDiv7)
        Me.pnlMain.Controls.Add(Me.chkHolidayDiv3)
        Me.pnlMain.Controls.Add(Me.txtUseReason)
        Me.pnlMain.Controls.Add(Me.Label3)
        Me.pnlMain.Controls.Add(Me.Label9)
        Me.pnlMain.Controls.Add(Me.txtUseDays)
        Me.pnlMain.Controls.Add(Me.Label8)
        Me.pnlMain.Controls.Add(Me.Label5)
        Me.pnlMain.Controls.Add(Me.dtpStartDate)
        Me.pnlMain.Controls.Add(Me.dtpEndDate)
        Me.pnlMain.Controls.Add(Me.Label4)
        Me.pnlMain.Controls.Add(Me.chkHolidayDiv6)
        Me.pnlMain.Controls.Add(Me.chkHolidayDiv2)
        Me.pnlMain.Controls.Add(Me.chkHolidayDiv1)
        Me.pnlMain.Controls.Add(Me.Label2)
        Me.pnlMain.Controls.Add(Me.txtLoginGroupName)
        Me.pnlMain.Controls.Add(Me.Label1)
        Me.pnlMain.Controls.Add(Me.txtStaffCode)
        Me.pnlMain.Controls.Add(Me.lblMobile1)
        Me.pnlMain.Controls.Add(Me.txtLoginName)
        Me.pnlMain.Controls.Add(Me.lblMemberName)
        Me.pnlMain.Controls.Add(Me.RcDottedLine2)
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Size = New System.Drawing.Size(440, 488)
        '
        'txtLoginGroupName
        '
        Me.txtLoginGroupName.BackColor = System.Drawing.Color.Transparent
        Me.txtLoginGroupName.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtLoginGroupName.ForeColor = System.Drawing.Color.Black
        Me.txtLoginGroupName.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtLoginGroupName.Location = New System.Drawing.Point(120, 71)
        Me.txtLoginGroupName.Name = "txtLoginGroupName"
        Me.txtLoginGroupName.Size = New System.Drawing.Size(240, 24)
        Me.txtLoginGroupName.TabIndex = 4
        Me.txtLoginGroupName.Text = "[부서]"
        Me.txtLoginGroupName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(8, 71)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 24)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "부서"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtStaffCode
        '
        Me.txtStaffCode.BackColor = System.Drawing.Color.Transparent
        Me.txtStaffCode.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtStaffCode.ForeColor = System.Drawing.Color.Black
        Me.txtStaffCode.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtStaffCode.Location = New System.Drawing.Point(120, 39)
        Me.txtStaffCode.Name = "txtStaffCode"
        Me.txtStaffCode.Size = New System.Drawing.Size(240, 24)
        Me.txtStaffCode.TabIndex = 2
        Me.txtStaffCode.Text = "[직원 코드]"
        Me.txtStaffCode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMobile1
        '
        Me.lblMobile1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblMobile1.ForeColor = System.Drawing.Color.DimGray
        Me.lblMobile1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMobile1.Location = New System.Drawing.Point(8, 39)
        Me.lblMobile1.Name = "lblMobile1"
        Me.lblMobile1.Size = New System.Drawing.Size(104, 24)
        Me.lblMobile1.TabIndex = 1
        Me.lblMobile1.Text = "직원 코드"
        Me.lblMobile1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtLoginName
        '
        Me.txtLoginName.BackColor = System.Drawing.Color.Transparent
        Me.txtLoginName.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtLoginName.ForeColor = System.Drawing.Color.Black
        Me.txtLoginName.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtLoginName.Location = New System.Drawing.Point(120, 103)
        Me.txtLoginName.Name = "txtLoginName"
        Me.txtLoginName.Size = New System.Drawing.Size(240, 24)
        Me.txtLoginName.TabIndex = 6
        Me.txtLoginName.Text = "[이름]"
        Me.txtLoginName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMemberName
        '
        Me.lblMemberName.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblMemberName.ForeColor = System.Drawing.Color.DimGray
        Me.lblMemberName.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMemberName.Location = New System.Drawing.Point(8, 104)
        Me.lblMemberName.Name = "lblMemberName"
        Me.lblMemberName.Size = New System.Drawing.Size(104, 24)
        Me.lblMemberName.TabIndex = 5
        Me.lblMemberName.Text = "이름"
        Me.lblMemberName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RcDottedLine2
        '
        Me.RcDottedLine2.BackColor = System.Drawing.Color.Transparent
        Me.RcDottedLine2.BackgroundImage = CType(resources.GetObject("RcDottedLine2.BackgroundImage"), System.Drawing.Image)
        Me.RcDottedLine2.Location = New System.Drawing.Point(8, 136)
        Me.RcDottedLine2.Name = "RcDottedLine2"
        Me.RcDottedLine2.Size = New System.Drawing.Size(424, 9)
        Me.RcDottedLine2.TabIndex = 7
        Me.RcDottedLine2.TabStop = False
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label14.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label14.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label14.Location = New System.Drawing.Point(8, 8)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(424, 23)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "휴가 등록"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.ForeColor = System.Drawing.Color.DimGray
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Location = New System.Drawing.Point(8, 232)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(104, 24)
        Me.Label2.TabIndex = 13
        Me.Label2.Text = "구분"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkHolidayDiv1
        '
        Me.chkHolidayDiv1.BackColor = System.Drawing.Color.Transparent
        Me.chkHolidayDiv1.Checked = False
        Me.chkHolidayDiv1.EventEnabled = True
        Me.chkHolidayDiv1.fnGetText = "연차"
        Me.chkHolidayDiv1.Location = New System.Drawing.Point(120, 233)
        Me.chkHolidayDiv1.Name = "chkHolidayDiv1"
        Me.chkHolidayDiv1.Size = New System.Drawing.Size(72, 23)
        Me.chkHolidayDiv1.TabIndex = 14
        '
        'chkHolidayDiv2
        '
        Me.chkHolidayDiv2.BackColor = System.Drawing.Color.Transparent
        Me.chkHolidayDiv2.Checked = False
        Me.chkHolidayDiv2.EventEnabled = True
        Me.chkHolidayDiv2.fnGetText = "월차"
        Me.chkHolidayDiv2.Location = New System.Drawing.Point(200, 233)
        Me.chkHolidayDiv2.Name = "chkHolidayDiv2"
        Me.chkHolidayDiv2.Size = New System.Drawing.Size(72, 23)
        Me.chkHolidayDiv2.TabIndex = 15
        '
        'chkHolidayDiv6
        '
        Me.chkHolidayDiv6.BackColor = System.Drawing.Color.Transparent
        Me.chkHolidayDiv6.Checked = False
        Me.chkHolidayDiv6.EventEnabled = True
        Me.chkHolidayDiv6.fnGetText = "포상"
        Me.chkHolidayDiv6.Location = New System.Drawing.Point(200, 264)
        Me.chkHolidayDiv6.Name = "chkHolidayDiv6"
        Me.chkHolidayDiv6.Size = New System.Drawing.Size(72, 23)
        Me.chkHolidayDiv6.TabIndex = 19
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.ForeColor = System.Drawing.Color.DimGray
        Me.Label5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.Location = New System.Drawing.Point(256, 296)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(24, 24)
        Me.Label5.TabIndex = 24
        Me.Label5.Text = "~"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'dtpStartDate
        '
        Me.dtpStartDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpStartDate.Location = New System.Drawing.Point(120, 296)
        Me.dtpStartDate.Name = "dtpStartDate"
        Me.dtpStartDate.Size = New System.Drawing.Size(136, 25)
        Me.dtpStartDate.TabIndex = 23
        '
        'dtpEndDate
        '
        Me.dtpEndDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpEndDate.Location = New System.Drawing.Point(280, 296)
        Me.dtpEndDate.Name = "dtpEndDate"
        Me.dtpEndDate.Size = New System.Drawing.Size(136, 25)
        Me.dtpEndDate.TabIndex = 25
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label4.ForeColor = System.Drawing.Color.DimGray
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.Location = New System.Drawing.Point(8, 296)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(104, 24)
        Me.Label4.TabIndex = 22
        Me.Label4.Text = "기간"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.ForeColor = System.Drawing.Color.DimGray
        Me.Label9.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label9.Location = New System.Drawing.Point(192, 328)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(104, 24)
        Me.Label9.TabIndex = 28
        Me.Label9.Text = "일간 사용"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtUseDays
        '
        Me.txtUseDays.BackColor = System.Drawing.Color.White
        Me.txtUseDays.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtUseDays.ForeColor = System.Drawing.Color.Black
        Me.txtUseDays.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtUseDays.Location = New System.Drawing.Point(120, 328)
        Me.txtUseDays.MaxLength = 4
        Me.txtUseDays.Name = "txtUseDays"
        Me.txtUseDays.SetBackColor = System.Drawing.Color.White
        Me.txtUseDays.SetBackColorChange = True
        Me.txtUseDays.SetEnterToTabTF = False
        Me.txtUseDays.SetForeColor = System.Drawing.Color.Black
        Me.txtUseDays.SetInputAutoComma = False
        Me.txtUseDays.SetInputDecimalPoint = True
        Me.txtUseDays.SetInputMinus = False
        Me.txtUseDays.SetInputNumber = True
        Me.txtUseDays.SetInputPlus = False
        Me.txtUseDays.Size = New System.Drawing.Size(72, 25)
        Me.txtUseDays.TabIndex = 27
        Me.txtUseDays.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtUseDays.TextDefault = ""
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label8.ForeColor = System.Drawing.Color.DimGray
        Me.Label8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label8.Location = New System.Drawing.Point(8, 328)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(104, 24)
        Me.Label8.TabIndex = 26
        Me.Label8.Text = "사용"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtUseReason
        '
        Me.txtUseReason.BackColor = System.Drawing.Color.White
        Me.txtUseReason.ForeColor = System.Drawing.Color.Black
        Me.txtUseReason.Location = New System.Drawing.Point(120, 360)
        Me.txtUseReason.MaxLength = 80
        Me.txtUseReason.Name = "txtUseReason"
        Me.txtUseReason.SetBackColor = System.Drawing.Color.White
        Me.txtUseReason.SetBackColorChange = True
        Me.txtUseReason.SetEnterToTabTF = False
        Me.txtUseReason.SetForeColor = System.Drawing.Color.Black
        Me.txtUseReason.SetInputAutoComma = False
        Me.txtUseReason.SetInputDecimalPoint = False
        Me.txtUseReason.SetInputMinus = False
        Me.txtUseReason.SetInputNumber = False
        Me.txtUseReason.SetInputPlus = False
        Me.txtUseReason.Size = New System.Drawing.Size(312, 25)
        Me.txtUseReason.TabIndex = 30
        Me.txtUseReason.TextDefault = ""
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label3.ForeColor = System.Drawing.Color.DimGray
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(8, 360)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(104, 24)
        Me.Label3.TabIndex = 29
        Me.Label3.Text = "사유"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkHolidayDiv3
        '
        Me.chkHolidayDiv3.BackColor = System.Drawing.Color.Transparent
        Me.chkHolidayDiv3.Checked = False
        Me.chkHolidayDiv3.EventEnabled = True
        Me.chkHolidayDiv3.fnGetText = "경조"
        Me.chkHolidayDiv3.Location = New System.Drawing.Point(280, 232)
        Me.chkHolidayDiv3.Name = "chkHolidayDiv3"
        Me.chkHolidayDiv3.Size = New System.Drawing.Size(72, 23)
        Me.chkHolidayDiv3.TabIndex = 16
        '
        'chkHolidayDiv7
        '
        Me.chkHolidayDiv7.BackColor = System.Drawing.Color.Transparent
        Me.chkHolidayDiv7.Checked = False
        Me.chkHolidayDiv7.EventEnabled = True
        Me.chkHolidayDiv7.fnGetText = "특별"
        Me.chkHolidayDiv7.Location = New System.Drawing.Point(280, 264)
        Me.chkHolidayDiv7.Name = "chkHolidayDiv7"
        Me.chkHolidayDiv7.Size = New System.Drawing.Size(72, 23)
        Me.chkHolidayDiv7.TabIndex = 20
        '
        'chkHolidayDiv4
        '
        Me.chkHolidayDiv4.BackColor = System.Drawing.Color.Transparent
        Me.chkHolidayDiv4.Checked = False
        Me.chkHolidayDiv4.EventEnabled = True
        Me.chkHolidayDiv4.fnGetText = "공가"
        Me.chkHolidayDiv4.Location = New System.Drawing.Point(360, 232)
        Me.chkHolidayDiv4.Name = "chkHolidayDiv4"
        Me.chkHolidayDiv4.Size = New System.Drawing.Size(72, 23)
        Me.chkHolidayDiv4.TabIndex = 17
        '
        'chkHolidayDiv5
        '
        Me.chkHolidayDiv5.BackColor = System.Drawing.Color.Transparent
        Me.chkHolidayDiv5.Checked = False
        Me.chkHolidayDiv5.EventEnabled = True
        Me.chkHolidayDiv5.fnGetText = "병가"
        Me.chkHolidayDiv5.Location = New System.Drawing.Point(120, 264)
        Me.chkHolidayDiv5.Name = "chkHolidayDiv5"
        Me.chkHolidayDiv5.Size = New System.Drawing.Size(72, 23)
        Me.chkHolidayDiv5.TabIndex = 18
        '
        'chkHolidayDiv8
        '
        Me.chkHolidayDiv8.BackColor = System.Drawing.Color.Transparent
        Me.chkHolidayDiv8.Checked = False
        Me.chkHolidayDiv8.EventEnabled = True
        Me.chkHolidayDiv8.fnGetText = "기타"
        Me.chkHolidayDiv8.Location = New System.Drawing.Point(360, 264)
        Me.chkHolidayDiv8.Name = "chkHolidayDiv8"
        Me.chkHolidayDiv8.Size = New System.Drawing.Size(72, 23)
        Me.chkHolidayDiv8.TabIndex = 21
        '
        'txtEtcMemo
        '
        Me.txtEtcMemo.BackColor = System.Drawing.Color.White
        Me.txtEtcMemo.ForeColor = System.Drawing.Color.Black
        Me.txtEtcMemo.Location = New System.Drawing.Point(120, 424)
        Me.txtEtcMemo.MaxLength = 80
        Me.txtEtcMemo.Name = "txtEtcMemo"
        Me.txtEtcMemo.SetBackColor = System.Drawing.Color.White
        Me.txtEtcMemo.SetBackColorChange = True
        Me.txtEtcMemo.SetEnterToTabTF = False
        Me.txtEtcMemo.SetForeColor = System.Drawing.Color.Black
        Me.txtEtcMemo.SetInputAutoComma = False
        Me.txtEtcMemo.SetInputDecimalPoint = False
        Me.txtEtcMemo.SetInputMinus = False
        Me.txtEtcMemo.SetInputNumber = False
        Me.txtEtcMemo.SetInputPlus = False
        Me.txtEtcMemo.Size = New System.Drawing.Size(312, 25)
        Me.txtEtcMemo.TabIndex = 34
        Me.txtEtcMemo.TextDefault = ""
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label6.ForeColor = System.Drawing.Color.DimGray
        Me.Label6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label6.Location = New System.Drawing.Point(8, 424)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(104, 24)
        Me.Label6.TabIndex = 33
        Me.Label6.Text = "기타 메모"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtEmergencyCall
        '
        Me.txtEmergencyCall.BackColor = System.Drawing.Color.White
        Me.txtEmergencyCall.ForeColor = System.Drawing.Color.Black
        Me.txtEmergencyCall.Location = New System.Drawing.Point(120, 392)
        Me.txtEmergencyCall.MaxLength = 80
        Me.txtEmergencyCall.Name = "txtEmergencyCall"
        Me.txtEmergencyCall.SetBackColor = System.Drawing.Color.White
        Me.txtEmergencyCall.SetBackColorChange = True
        Me.txtEmergencyCall.SetEnterToTabTF = False
        Me.txtEmergencyCall.SetForeColor = System.Drawing.Color.Black
        Me.txtEmergencyCall.SetInputAutoComma = False
        Me.txtEmergencyCall.SetInputDecimalPoint = False
        Me.txtEmergencyCall.SetInputMinus = False
        Me.txtEmergencyCall.SetInputNumber = False
        Me.txtEmergencyCall.SetInputPlus = False
        Me.txtEmergencyCall.Size = New System.Drawing.Size(312, 25)
        Me.txtEmergencyCall.TabIndex = 32
        Me.txtEmergencyCall.TextDefault = ""
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label7.ForeColor = System.Drawing.Color.DimGray
        Me.Label7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label7.Location = New System.Drawing.Point(8, 392)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(104, 24)
        Me.Label7.TabIndex = 31
        Me.Label7.Text = "비상연락망"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'dtpApplyDate
        '
        Me.dtpApplyDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpApplyDate.Location = New System.Drawing.Point(120, 456)
        Me.dtpApplyDate.Name = "dtpApplyDate"
        Me.dtpApplyDate.Size = New System.Drawing.Size(136, 25)
        Me.dtpApplyDate.TabIndex = 36
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label10.ForeColor = System.Drawing.Color.DimGray
        Me.Label10.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label10.Location = New System.Drawing.Point(8, 456)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(104, 24)
        Me.Label10.TabIndex = 35
        Me.Label10.Text = "신청 일자"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label11.ForeColor = System.Drawing.Color.DimGray
        Me.Label11.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label11.Location = New System.Drawing.Point(8, 152)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(104, 24)
        Me.Label11.TabIndex = 8
        Me.Label11.Text = "사용/연차"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtHolidayInfo
        '
        Me.txtHolidayInfo.BackColor = System.Drawing.Color.Transparent
        Me.txtHolidayInfo.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtHolidayInfo.ForeColor = System.Drawing.Color.Black
        Me.txtHolidayInfo.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtHolidayInfo.Location = New System.Drawing.Point(120, 152)
        Me.txtHolidayInfo.Name = "txtHolidayInfo"
        Me.txtHolidayInfo.Size = New System.Drawing.Size(240, 24)
        Me.txtHolidayInfo.TabIndex = 9
        Me.txtHolidayInfo.Text = "[사용/연차]"
        Me.txtHolidayInfo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtStartDate
        '
        Me.txtStartDate.BackColor = System.Drawing.Color.Transparent
        Me.txtStartDate.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtStartDate.ForeColor = System.Drawing.Color.Black
        Me.txtStartDate.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtStartDate.Location = New System.Drawing.Point(120, 184)
        Me.txtStartDate.Name = "txtStartDate"
        Me.txtStartDate.Size = New System.Drawing.Size(240, 24)
        Me.txtStartDate.TabIndex = 11
        Me.txtStartDate.Text = "[입사일자]"
        Me.txtStartDate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label15.ForeColor = System.Drawing.Color.DimGray
        Me.Label15.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label15.Location = New System.Drawing.Point(8, 184)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(104, 24)
        Me.Label15.TabIndex = 10
        Me.Label15.Text = "입사 일자"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RcDottedLine1
        '
        Me.RcDottedLine1.BackColor = System.Drawing.Color.Transparent
        Me.RcDottedLine1.BackgroundImage = CType(resources.GetObject("RcDottedLine1.BackgroundImage"), System.Drawing.Image)
        Me.RcDottedLine1.Location = New System.Drawing.Point(8, 216)
        Me.RcDottedLine1.Name = "RcDottedLine1"
        Me.RcDottedLine1.Size = New System.Drawing.Size(424, 9)
        Me.RcDottedLine1.TabIndex = 12
        Me.RcDottedLine1.TabStop = False
        '
        'frmStaffHolidayAdd
        '
        Me.ClientSize = New System.Drawing.Size(456, 544)
        Me.Name = "frmStaffHolidayAdd"
        Me.Text = "휴가 등록"
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents txtLoginGroupName As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents txtStaffCode As Label
    Friend WithEvents lblMobile1 As Label
    Friend WithEvents txtLoginName As Label
    Friend WithEvents lblMemberName As Label
    Friend WithEvents RcDottedLine2 As RiverControl.rcDottedLine
    Friend WithEvents Label14 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents chkHolidayDiv6 As RiverControl.rcCheckBox
    Friend WithEvents chkHolidayDiv2 As RiverControl.rcCheckBox
    Friend WithEvents chkHolidayDiv1 As RiverControl.rcCheckBox
    Friend WithEvents Label5 As Label
    Friend WithEvents dtpStartDate As DateTimePicker
    Friend WithEvents dtpEndDate As DateTimePicker
    Friend WithEvents Label4 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents txtUseDays As RiverControl.RiverTextBox
    Friend WithEvents Label8 As Label
    Friend WithEvents txtUseReason As RiverControl.RiverTextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents dtpApplyDate As DateTimePicker
    Friend WithEvents Label10 As Label
    Friend WithEvents txtEmergencyCall As RiverControl.RiverTextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents txtEtcMemo As RiverControl.RiverTextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents chkHolidayDiv8 As RiverControl.rcCheckBox
    Friend WithEvents chkHolidayDiv5 As RiverControl.rcCheckBox
    Friend WithEvents chkHolidayDiv4 As RiverControl.rcCheckBox
    Friend WithEvents chkHolidayDiv7 As RiverControl.rcCheckBox
    Friend WithEvents chkHolidayDiv3 As RiverControl.rcCheckBox
    Friend WithEvents txtHolidayInfo As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents txtStartDate As Label
    Friend WithEvents Label15 As Label
    Friend WithEvents RcDottedLine1 As RiverControl.rcDottedLine
End Class
