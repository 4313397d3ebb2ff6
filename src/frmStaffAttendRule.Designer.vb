<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmStaffAttendRule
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmStaffAttendRule))
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.chkPcLoginTF = New RiverControl.rcCheckBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.nudLateMinute = New System.Windows.Forms.NumericUpDown()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.nudEarlyMinute = New System.Windows.Forms.NumericUpDown()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.RcDottedLine1 = New RiverControl.rcDottedLine()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.chkSunTF = New RiverControl.rcCheckBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.dtpSunEnd = New System.Windows.Forms.DateTimePicker()
        Me.dtpSunStart = New System.Windows.Forms.DateTimePicker()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.dtpMonEnd = New System.Windows.Forms.DateTimePicker()
        Me.dtpMonStart = New System.Windows.Forms.DateTimePicker()
        Me.chkMonTF = New RiverControl.rcCheckBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.dtpTueEnd = New System.Windows.Forms.DateTimePicker()
        Me.dtpTueStart = New System.Windows.Forms.DateTimePicker()
        Me.chkTueTF = New RiverControl.rcCheckBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.dtpWedEnd = New System.Windows.Forms.DateTimePicker()
        Me.dtpWedStart = New System.Windows.Forms.DateTimePicker()
        Me.chkWedTF = New RiverControl.rcCheckBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.dtpThuEnd = New System.Windows.Forms.DateTimePicker()
        Me.dtpThuStart = New System.Windows.Forms.DateTimePicker()
        Me.chkThuTF = New RiverControl.rcCheckBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.dtpFriEnd = New System.Windows.Forms.DateTimePicker()
        Me.dtpFriStart = New System.Windows.Forms.DateTimePicker()
        Me.chkFriTF = New RiverControl.rcCheckBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.dtpSatEnd = New System.Windows.Forms.DateTimePicker()
        Me.dtpSatStart = New System.Windows.Forms.DateTimePicker()
        Me.chkSatTF = New RiverControl.rcCheckBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txtWorkHoursSum = New RiverControl.RiverTextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.dtpAllEnd = New System.Windows.Forms.DateTimePicker()
        Me.dtpAllStart = New System.Windows.Forms.DateTimePicker()
        Me.RcCommentLabel1 = New RiverControl.rcCommentLabel()
        Me.chk24HoursTF = New RiverControl.rcCheckBox()
        Me.RcDottedLine2 = New RiverControl.rcDottedLine()
        Me.btnGetOtherStaff = New RiverControl.RiverButton()
        Me.txtLoginGroupName = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.txtStaffCode = New System.Windows.Forms.Label()
        Me.lblMobile1 = New System.Windows.Forms.Label()
        Me.txtLoginName = New System.Windows.Forms.Label()
        Me.lblMemberName = New System.Windows.Forms.Label()
        Me.RcDottedLine3 = New RiverControl.rcDottedLine()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudLateMinute, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudEarlyMinute, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(408, 616)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(296, 616)
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.txtLoginGroupName)
        Me.pnlMain.Controls.Add(Me.Label18)
        Me.pnlMain.Controls.Add(Me.txtStaffCode)
        Me.pnlMain.Controls.Add(Me.lblMobile1)
        Me.pnlMain.Controls.Add(Me.txtLoginName)
        Me.pnlMain.Controls.Add(Me.lblMemberName)
        Me.pnlMain.Controls.Add(Me.RcDottedLine3)
        Me.pnlMain.Controls.Add(Me.RcDottedLine2)
        Me.pnlMain.Controls.Add(Me.RcCommentLabel1)
        Me.pnlMain.Controls.Add(Me.Label17)
        Me.pnlMain.Controls.Add(Me.dtpAllEnd)
        Me.pnlMain.Controls.Add(Me.dtpAllStart)
        Me.pnlMain.Controls.Add(Me.Label16)
        Me.pnlMain.Controls.Add(Me.txtWorkHoursSum)
        Me.pnlMain.Controls.Add(Me.Label15)
        Me.pnlMain.Controls.Add(Me.Label12)
        Me.pnlMain.Controls.Add(Me.dtpSatEnd)
        Me.pnlMain.Controls.Add(Me.dtpSatStart)
        Me.pnlMain.Controls.Add(Me.chkSatTF)
        Me.pnlMain.Controls.Add(Me.Label11)
        Me.pnlMain.Controls.Add(Me.dtpFriEnd)
        Me.pnlMain.Controls.Add(Me.dtpFriStart)
        Me.pnlMain.Controls.Add(Me.chkFriTF)
        Me.pnlMain.Controls.Add(Me.Label9)
        Me.pnlMain.Controls.Add(Me.dtpThuEnd)
        Me.pnlMain.Controls.Add(Me.dtpThuStart)
        Me.pnlMain.Controls.Add(Me.chkThuTF)
        Me.pnlMain.Controls.Add(Me.Label8)
        Me.pnlMain.Controls.Add(Me.dtpWedEnd)
        Me.pnlMain.Controls.Add(Me.dtpWedStart)
        Me.pnlMain.Controls.Add(Me.chkWedTF)
        Me.pnlMain.Controls.Add(Me.Label7)
        Me.pnlMain.Controls.Add(Me.dtpTueEnd)
        Me.pnlMain.Controls.Add(Me.dtpTueStart)
        Me.pnlMain.Controls.Add(Me.chkTueTF)
        Me.pnlMain.Controls.Add(Me.Label6)
        Me.pnlMain.Controls.Add(Me.dtpMonEnd)
        Me.pnlMain.Controls.Add(Me.dtpMonStart)
        Me.pnlMain.Controls.Add(Me.chkMonTF)
        Me.pnlMain.Controls.Add(Me.Label5)
        Me.pnlMain.Controls.Add(Me.dtpSunEnd)
        Me.pnlMain.Controls.Add(Me.dtpSunStart)
        Me.pnlMain.Controls.Add(Me.chkSunTF)
        Me.pnlMain.Controls.Add(Me.Label10)
        Me.pnlMain.Controls.Add(Me.RcDottedLine1)
        Me.pnlMain.Controls.Add(Me.nudEarlyMinute)
        Me.pnlMain.Controls.Add(Me.Label4)
        Me.pnlMain.Controls.Add(Me.nudLateMinute)
        Me.pnlMain.Controls.Add(Me.Label13)
        Me.pnlMain.Controls.Add(Me.Label3)
        Me.pnlMain.Controls.Add(Me.Label2)
        Me.pnlMain.Controls.Add(Me.Label1)
        Me.pnlMain.Controls.Add(Me.chkPcLoginTF)
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Controls.Add(Me.chk24HoursTF)
        Me.pnlMain.Size = New System.Drawing.Size(504, 600)
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label14.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label14.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label14.Location = New System.Drawing.Point(8, 8)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(488, 23)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "근무 시간 설정"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(8, 152)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 24)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "근태 체크"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkPcLoginTF
        '
        Me.chkPcLoginTF.BackColor = System.Drawing.Color.Transparent
        Me.chkPcLoginTF.Checked = True
        Me.chkPcLoginTF.EventEnabled = True
        Me.chkPcLoginTF.fnGetText = "PC 프로그램 로그인"
        Me.chkPcLoginTF.Location = New System.Drawing.Point(120, 153)
        Me.chkPcLoginTF.Name = "chkPcLoginTF"
        Me.chkPcLoginTF.Size = New System.Drawing.Size(168, 23)
        Me.chkPcLoginTF.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.ForeColor = System.Drawing.Color.DimGray
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Location = New System.Drawing.Point(8, 216)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(104, 24)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "지각 판단 기준"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label3.ForeColor = System.Drawing.Color.DimGray
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(8, 248)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(104, 24)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "조퇴 판단 기준"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'nudLateMinute
        '
        Me.nudLateMinute.Location = New System.Drawing.Point(120, 216)
        Me.nudLateMinute.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.nudLateMinute.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudLateMinute.Name = "nudLateMinute"
        Me.nudLateMinute.Size = New System.Drawing.Size(80, 25)
        Me.nudLateMinute.TabIndex = 5
        Me.nudLateMinute.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nudLateMinute.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.ForeColor = System.Drawing.Color.DimGray
        Me.Label13.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label13.Location = New System.Drawing.Point(200, 216)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(48, 24)
        Me.Label13.TabIndex = 6
        Me.Label13.Text = "분"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'nudEarlyMinute
        '
        Me.nudEarlyMinute.Location = New System.Drawing.Point(120, 248)
        Me.nudEarlyMinute.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.nudEarlyMinute.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudEarlyMinute.Name = "nudEarlyMinute"
        Me.nudEarlyMinute.Size = New System.Drawing.Size(80, 25)
        Me.nudEarlyMinute.TabIndex = 8
        Me.nudEarlyMinute.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nudEarlyMinute.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.ForeColor = System.Drawing.Color.DimGray
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.Location = New System.Drawing.Point(200, 248)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(48, 24)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "분"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RcDottedLine1
        '
        Me.RcDottedLine1.BackColor = System.Drawing.Color.Transparent
        Me.RcDottedLine1.BackgroundImage = CType(resources.GetObject("RcDottedLine1.BackgroundImage"), System.Drawing.Image)
        Me.RcDottedLine1.Location = New System.Drawing.Point(8, 280)
        Me.RcDottedLine1.Name = "RcDottedLine1"
        Me.RcDottedLine1.Size = New System.Drawing.Size(488, 9)
        Me.RcDottedLine1.TabIndex = 10
        Me.RcDottedLine1.TabStop = False
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label10.ForeColor = System.Drawing.Color.DimGray
        Me.Label10.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label10.Location = New System.Drawing.Point(8, 344)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(104, 24)
        Me.Label10.TabIndex = 17
        Me.Label10.Text = "근무 시간"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkSunTF
        '
        Me.chkSunTF.BackColor = System.Drawing.Color.Transparent
        Me.chkSunTF.Checked = False
        Me.chkSunTF.EventEnabled = True
        Me.chkSunTF.fnGetText = "일요일"
        Me.chkSunTF.ForeColor = System.Drawing.Color.OrangeRed
        Me.chkSunTF.Location = New System.Drawing.Point(120, 344)
        Me.chkSunTF.Name = "chkSunTF"
        Me.chkSunTF.Size = New System.Drawing.Size(80, 24)
        Me.chkSunTF.TabIndex = 18
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.ForeColor = System.Drawing.Color.DimGray
        Me.Label5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.Location = New System.Drawing.Point(336, 344)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(32, 24)
        Me.Label5.TabIndex = 20
        Me.Label5.Text = "~"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'dtpSunEnd
        '
        Me.dtpSunEnd.CustomFormat = "HH시 mm분"
        Me.dtpSunEnd.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpSunEnd.Location = New System.Drawing.Point(368, 344)
        Me.dtpSunEnd.Name = "dtpSunEnd"
        Me.dtpSunEnd.Size = New System.Drawing.Size(128, 25)
        Me.dtpSunEnd.TabIndex = 21
        Me.dtpSunEnd.Value = New Date(2020, 9, 23, 18, 0, 0, 0)
        '
        'dtpSunStart
        '
        Me.dtpSunStart.CustomFormat = "HH시 mm분"
        Me.dtpSunStart.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpSunStart.Location = New System.Drawing.Point(208, 344)
        Me.dtpSunStart.Name = "dtpSunStart"
        Me.dtpSunStart.Size = New System.Drawing.Size(128, 25)
        Me.dtpSunStart.TabIndex = 19
        Me.dtpSunStart.Value = New Date(2020, 9, 23, 9, 0, 0, 0)
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.ForeColor = System.Drawing.Color.DimGray
        Me.Label6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label6.Location = New System.Drawing.Point(336, 376)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(32, 24)
        Me.Label6.TabIndex = 24
        Me.Label6.Text = "~"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'dtpMonEnd
        '
        Me.dtpMonEnd.CustomFormat = "HH시 mm분"
        Me.dtpMonEnd.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpMonEnd.Location = New System.Drawing.Point(368, 376)
        Me.dtpMonEnd.Name = "dtpMonEnd"
        Me.dtpMonEnd.Size = New System.Drawing.Size(128, 25)
        Me.dtpMonEnd.TabIndex = 25
        Me.dtpMonEnd.Value = New Date(2020, 9, 23, 18, 0, 0, 0)
        '
        'dtpMonStart
        '
        Me.dtpMonStart.CustomFormat = "HH시 mm분"
        Me.dtpMonStart.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpMonStart.Location = New System.Drawing.Point(208, 376)
        Me.dtpMonStart.Name = "dtpMonStart"
        Me.dtpMonStart.Size = New System.Drawing.Size(128, 25)
        Me.dtpMonStart.TabIndex = 23
        Me.dtpMonStart.Value = New Date(2020, 9, 23, 9, 0, 0, 0)
        '
        'chkMonTF
        '
        Me.chkMonTF.BackColor = System.Drawing.Color.Transparent
        Me.chkMonTF.Checked = True
        Me.chkMonTF.EventEnabled = True
        Me.chkMonTF.fnGetText = "월요일"
        Me.chkMonTF.Location = New System.Drawing.Point(120, 376)
        Me.chkMonTF.Name = "chkMonTF"
        Me.chkMonTF.Size = New System.Drawing.Size(80, 24)
        Me.chkMonTF.TabIndex = 22
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.ForeColor = System.Drawing.Color.DimGray
        Me.Label7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label7.Location = New System.Drawing.Point(336, 408)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(32, 24)
        Me.Label7.TabIndex = 28
        Me.Label7.Text = "~"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'dtpTueEnd
        '
        Me.dtpTueEnd.CustomFormat = "HH시 mm분"
        Me.dtpTueEnd.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpTueEnd.Location = New System.Drawing.Point(368, 408)
        Me.dtpTueEnd.Name = "dtpTueEnd"
        Me.dtpTueEnd.Size = New System.Drawing.Size(128, 25)
        Me.dtpTueEnd.TabIndex = 29
        Me.dtpTueEnd.Value = New Date(2020, 9, 23, 18, 0, 0, 0)
        '
        'dtpTueStart
        '
        Me.dtpTueStart.CustomFormat = "HH시 mm분"
        Me.dtpTueStart.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpTueStart.Location = New System.Drawing.Point(208, 408)
        Me.dtpTueStart.Name = "dtpTueStart"
        Me.dtpTueStart.Size = New System.Drawing.Size(128, 25)
        Me.dtpTueStart.TabIndex = 27
        Me.dtpTueStart.Value = New Date(2020, 9, 23, 9, 0, 0, 0)
        '
        'chkTueTF
        '
        Me.chkTueTF.BackColor = System.Drawing.Color.Transparent
        Me.chkTueTF.Checked = True
        Me.chkTueTF.EventEnabled = True
        Me.chkTueTF.fnGetText = "화요일"
        Me.chkTueTF.Location = New System.Drawing.Point(120, 408)
        Me.chkTueTF.Name = "chkTueTF"
        Me.chkTueTF.Size = New System.Drawing.Size(80, 24)
        Me.chkTueTF.TabIndex = 26
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.ForeColor = System.Drawing.Color.DimGray
        Me.Label8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label8.Location = New System.Drawing.Point(336, 440)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(32, 24)
        Me.Label8.TabIndex = 32
        Me.Label8.Text = "~"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'dtpWedEnd
        '
        Me.dtpWedEnd.CustomFormat = "HH시 mm분"
        Me.dtpWedEnd.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpWedEnd.Location = New System.Drawing.Point(368, 440)
        Me.dtpWedEnd.Name = "dtpWedEnd"
        Me.dtpWedEnd.Size = New System.Drawing.Size(128, 25)
        Me.dtpWedEnd.TabIndex = 33
        Me.dtpWedEnd.Value = New Date(2020, 9, 23, 18, 0, 0, 0)
        '
        'dtpWedStart
        '
        Me.dtpWedStart.CustomFormat = "HH시 mm분"
        Me.dtpWedStart.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpWedStart.Location = New System.Drawing.Point(208, 440)
        Me.dtpWedStart.Name = "dtpWedStart"
        Me.dtpWedStart.Size = New System.Drawing.Size(128, 25)
        Me.dtpWedStart.TabIndex = 31
        Me.dtpWedStart.Value = New Date(2020, 9, 23, 9, 0, 0, 0)
        '
        'chkWedTF
        '
        Me.chkWedTF.BackColor = System.Drawing.Color.Transparent
        Me.chkWedTF.Checked = True
        Me.chkWedTF.EventEnabled = True
        Me.chkWedTF.fnGetText = "수요일"
        Me.chkWedTF.Location = New System.Drawing.Point(120, 440)
        Me.chkWedTF.Name = "chkWedTF"
        Me.chkWedTF.Size = New System.Drawing.Size(80, 24)
        Me.chkWedTF.TabIndex = 30
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.ForeColor = System.Drawing.Color.DimGray
        Me.Label9.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label9.Location = New System.Drawing.Point(336, 472)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(32, 24)
        Me.Label9.TabIndex = 36
        Me.Label9.Text = "~"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'dtpThuEnd
        '
        Me.dtpThuEnd.CustomFormat = "HH시 mm분"
        Me.dtpThuEnd.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpThuEnd.Location = New System.Drawing.Point(368, 472)
        Me.dtpThuEnd.Name = "dtpThuEnd"
        Me.dtpThuEnd.Size = New System.Drawing.Size(128, 25)
        Me.dtpThuEnd.TabIndex = 37
        Me.dtpThuEnd.Value = New Date(2020, 9, 23, 18, 0, 0, 0)
        '
        'dtpThuStart
        '
        Me.dtpThuStart.CustomFormat = "HH시 mm분"
        Me.dtpThuStart.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpThuStart.Location = New System.Drawing.Point(208, 472)
        Me.dtpThuStart.Name = "dtpThuStart"
        Me.dtpThuStart.Size = New System.Drawing.Size(128, 25)
        Me.dtpThuStart.TabIndex = 35
        Me.dtpThuStart.Value = New Date(2020, 9, 23, 9, 0, 0, 0)
        '
        'chkThuTF
        '
        Me.chkThuTF.BackColor = System.Drawing.Color.Transparent
        Me.chkThuTF.Checked = True
        Me.chkThuTF.EventEnabled = True
        Me.chkThuTF.fnGetText = "목요일"
        Me.chkThuTF.Location = New System.Drawing.Point(120, 472)
        Me.chkThuTF.Name = "chkThuTF"
        Me.chkThuTF.Size = New System.Drawing.Size(80, 24)
        Me.chkThuTF.TabIndex = 34
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.ForeColor = System.Drawing.Color.DimGray
        Me.Label11.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label11.Location = New System.Drawing.Point(336, 504)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(32, 24)
        Me.Label11.TabIndex = 40
        Me.Label11.Text = "~"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'dtpFriEnd
        '
        Me.dtpFriEnd.CustomFormat = "HH시 mm분"
        Me.dtpFriEnd.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpFriEnd.Location = New System.Drawing.Point(368, 504)
        Me.dtpFriEnd.Name = "dtpFriEnd"
        Me.dtpFriEnd.Size = New System.Drawing.Size(128, 25)
        Me.dtpFriEnd.TabIndex = 41
        Me.dtpFriEnd.Value = New Date(2020, 9, 23, 18, 0, 0, 0)
        '
        'dtpFriStart
        '
        Me.dtpFriStart.CustomFormat = "HH시 mm분"
        Me.dtpFriStart.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpFriStart.Location = New System.Drawing.Point(208, 504)
        Me.dtpFriStart.Name = "dtpFriStart"
        Me.dtpFriStart.Size = New System.Drawing.Size(128, 25)
        Me.dtpFriStart.TabIndex = 39
        Me.dtpFriStart.Value = New Date(2020, 9, 23, 9, 0, 0, 0)
        '
        'chkFriTF
        '
        Me.chkFriTF.BackColor = System.Drawing.Color.Transparent
        Me.chkFriTF.Checked = True
        Me.chkFriTF.EventEnabled = True
        Me.chkFriTF.fnGetText = "금요일"
        Me.chkFriTF.Location = New System.Drawing.Point(120, 504)
        Me.chkFriTF.Name = "chkFriTF"
        Me.chkFriTF.Size = New System.Drawing.Size(80, 24)
        Me.chkFriTF.TabIndex = 38
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.ForeColor = System.Drawing.Color.DimGray
        Me.Label12.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label12.Location = New System.Drawing.Point(336, 536)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(32, 24)
        Me.Label12.TabIndex = 44
        Me.Label12.Text = "~"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'dtpSatEnd
        '
        Me.dtpSatEnd.CustomFormat = "HH시 mm분"
        Me.dtpSatEnd.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpSatEnd.Location = New System.Drawing.Point(368, 536)
        Me.dtpSatEnd.Name = "dtpSatEnd"
        Me.dtpSatEnd.Size = New System.Drawing.Size(128, 25)
        Me.dtpSatEnd.TabIndex = 45
        Me.dtpSatEnd.Value = New Date(2020, 9, 23, 18, 0, 0, 0)
        '
        'dtpSatStart
        '
        Me.dtpSatStart.CustomFormat = "HH시 mm분"
        Me.dtpSatStart.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpSatStart.Location = New System.Drawing.Point(208, 536)
        Me.dtpSatStart.Name = "dtpSatStart"
        Me.dtpSatStart.Size = New System.Drawing.Size(128, 25)
        Me.dtpSatStart.TabIndex = 43
        Me.dtpSatStart.Value = New Date(2020, 9, 23, 9, 0, 0, 0)
        '
        'chkSatTF
        '
        Me.chkSatTF.BackColor = System.Drawing.Color.Transparent
        Me.chkSatTF.Checked = False
        Me.chkSatTF.EventEnabled = True
        Me.chkSatTF.fnGetText = "토요일"
        Me.chkSatTF.ForeColor = System.Drawing.Color.DodgerBlue
        Me.chkSatTF.Location = New System.Drawing.Point(120, 536)
        Me.chkSatTF.Name = "chkSatTF"
        Me.chkSatTF.Size = New System.Drawing.Size(80, 24)
        Me.chkSatTF.TabIndex = 42
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label15.ForeColor = System.Drawing.Color.DimGray
        Me.Label15.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label15.Location = New System.Drawing.Point(8, 568)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(104, 24)
        Me.Label15.TabIndex = 46
        Me.Label15.Text = "총 근무 시간"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtWorkHoursSum
        '
        Me.txtWorkHoursSum.BackColor = System.Drawing.Color.White
        Me.txtWorkHoursSum.ForeColor = System.Drawing.Color.Black
        Me.txtWorkHoursSum.Location = New System.Drawing.Point(120, 568)
        Me.txtWorkHoursSum.MaxLength = 8
        Me.txtWorkHoursSum.Name = "txtWorkHoursSum"
        Me.txtWorkHoursSum.ReadOnly = True
        Me.txtWorkHoursSum.SetBackColor = System.Drawing.Color.White
        Me.txtWorkHoursSum.SetBackColorChange = True
        Me.txtWorkHoursSum.SetEnterToTabTF = False
        Me.txtWorkHoursSum.SetForeColor = System.Drawing.Color.Black
        Me.txtWorkHoursSum.SetInputAutoComma = False
        Me.txtWorkHoursSum.SetInputDecimalPoint = False
        Me.txtWorkHoursSum.SetInputMinus = True
        Me.txtWorkHoursSum.SetInputNumber = False
        Me.txtWorkHoursSum.SetInputPlus = False
        Me.txtWorkHoursSum.Size = New System.Drawing.Size(128, 25)
        Me.txtWorkHoursSum.TabIndex = 47
        Me.txtWorkHoursSum.TabStop = False
        Me.txtWorkHoursSum.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtWorkHoursSum.TextDefault = ""
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label16.ForeColor = System.Drawing.Color.DimGray
        Me.Label16.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label16.Location = New System.Drawing.Point(8, 296)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(104, 24)
        Me.Label16.TabIndex = 11
        Me.Label16.Text = "일괄 변경"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.ForeColor = System.Drawing.Color.DimGray
        Me.Label17.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label17.Location = New System.Drawing.Point(336, 296)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(32, 24)
        Me.Label17.TabIndex = 14
        Me.Label17.Text = "~"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'dtpAllEnd
        '
        Me.dtpAllEnd.CustomFormat = "HH시 mm분"
        Me.dtpAllEnd.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpAllEnd.Location = New System.Drawing.Point(368, 296)
        Me.dtpAllEnd.Name = "dtpAllEnd"
        Me.dtpAllEnd.Size = New System.Drawing.Size(128, 25)
        Me.dtpAllEnd.TabIndex = 15
        Me.dtpAllEnd.Value = New Date(2020, 9, 23, 18, 0, 0, 0)
        '
        'dtpAllStart
        '
        Me.dtpAllStart.CustomFormat = "HH시 mm분"
        Me.dtpAllStart.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpAllStart.Location = New System.Drawing.Point(208, 296)
        Me.dtpAllStart.Name = "dtpAllStart"
        Me.dtpAllStart.Size = New System.Drawing.Size(128, 25)
        Me.dtpAllStart.TabIndex = 13
        Me.dtpAllStart.Value = New Date(2020, 9, 23, 9, 0, 0, 0)
        '
        'RcCommentLabel1
        '
        Me.RcCommentLabel1.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel1.fnSetText = "비타민CRM PC버전 로그인/로그아웃시 근태체크가 됩니다."
        Me.RcCommentLabel1.Location = New System.Drawing.Point(120, 184)
        Me.RcCommentLabel1.Name = "RcCommentLabel1"
        Me.RcCommentLabel1.Size = New System.Drawing.Size(376, 24)
        Me.RcCommentLabel1.TabIndex = 3
        '
        'chk24HoursTF
        '
        Me.chk24HoursTF.BackColor = System.Drawing.Color.Transparent
        Me.chk24HoursTF.Checked = True
        Me.chk24HoursTF.EventEnabled = True
        Me.chk24HoursTF.fnGetText = "24시간제"
        Me.chk24HoursTF.Location = New System.Drawing.Point(120, 296)
        Me.chk24HoursTF.Name = "chk24HoursTF"
        Me.chk24HoursTF.Size = New System.Drawing.Size(96, 24)
        Me.chk24HoursTF.TabIndex = 12
        '
        'RcDottedLine2
        '
        Me.RcDottedLine2.BackColor = System.Drawing.Color.Transparent
        Me.RcDottedLine2.BackgroundImage = CType(resources.GetObject("RcDottedLine2.BackgroundImage"), System.Drawing.Image)
        Me.RcDottedLine2.Location = New System.Drawing.Point(8, 328)
        Me.RcDottedLine2.Name = "RcDottedLine2"
        Me.RcDottedLine2.Size = New System.Drawing.Size(488, 9)
        Me.RcDottedLine2.TabIndex = 16
        Me.RcDottedLine2.TabStop = False
        '
        'btnGetOtherStaff
        '
        Me.btnGetOtherStaff.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnGetOtherStaff.BackColor = System.Drawing.Color.White
        Me.btnGetOtherStaff.ForeColor = System.Drawing.Color.White
        Me.btnGetOtherStaff.Location = New System.Drawing.Point(8, 616)
        Me.btnGetOtherStaff.Name = "btnGetOtherStaff"
        Me.btnGetOtherStaff.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.WHITE
        Me.btnGetOtherStaff.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnGetOtherStaff.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnGetOtherStaff.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnGetOtherStaff.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnGetOtherStaff.SetImageXGap = 0
        Me.btnGetOtherStaff.SetImageYGap = 0
        Me.btnGetOtherStaff.SetLeftRounding = True
        Me.btnGetOtherStaff.SetOnOff = True
        Me.btnGetOtherStaff.SetRightRounding = True
        Me.btnGetOtherStaff.SetSubTextMode = False
        Me.btnGetOtherStaff.SetXGap = 0
        Me.btnGetOtherStaff.SetYGap = 0
        Me.btnGetOtherStaff.Size = New System.Drawing.Size(168, 32)
        Me.btnGetOtherStaff.TabIndex = 3
        Me.btnGetOtherStaff.Text = "다른 직원 시간 가져오기"
        Me.btnGetOtherStaff.UseVisualStyleBackColor = False
        '
        'txtLoginGroupName
        '
        Me.txtLoginGroupName.BackColor = System.Drawing.Color.Transparent
        Me.txtLoginGroupName.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtLoginGroupName.ForeColor = System.Drawing.Color.Black
        Me.txtLoginGroupName.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtLoginGroupName.Location = New System.Drawing.Point(120, 72)
        Me.txtLoginGroupName.Name = "txtLoginGroupName"
        Me.txtLoginGroupName.Size = New System.Drawing.Size(240, 24)
        Me.txtLoginGroupName.TabIndex = 62
        Me.txtLoginGroupName.Text = "[부서]"
        Me.txtLoginGroupName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label18.ForeColor = System.Drawing.Color.DimGray
        Me.Label18.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label18.Location = New System.Drawing.Point(8, 72)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(104, 24)
        Me.Label18.TabIndex = 61
        Me.Label18.Text = "부서"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtStaffCode
        '
        Me.txtStaffCode.BackColor = System.Drawing.Color.Transparent
        Me.txtStaffCode.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtStaffCode.ForeColor = System.Drawing.Color.Black
        Me.txtStaffCode.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtStaffCode.Location = New System.Drawing.Point(120, 40)
        Me.txtStaffCode.Name = "txtStaffCode"
        Me.txtStaffCode.Size = New System.Drawing.Size(240, 24)
        Me.txtStaffCode.TabIndex = 57
        Me.txtStaffCode.Text = "[직원 코드]"
        Me.txtStaffCode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMobile1
        '
        Me.lblMobile1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblMobile1.ForeColor = System.Drawing.Color.DimGray
        Me.lblMobile1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMobile1.Location = New System.Drawing.Point(8, 40)
        Me.lblMobile1.Name = "lblMobile1"
        Me.lblMobile1.Size = New System.Drawing.Size(104, 24)
        Me.lblMobile1.TabIndex = 56
        Me.lblMobile1.Text = "직원 코드"
        Me.lblMobile1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtLoginName
        '
        Me.txtLoginName.BackColor = System.Drawing.Color.Transparent
        Me.txtLoginName.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtLoginName.ForeColor = System.Drawing.Color.Black
        Me.txtLoginName.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtLoginName.Location = New System.Drawing.Point(120, 104)
        Me.txtLoginName.Name = "txtLoginName"
        Me.txtLoginName.Size = New System.Drawing.Size(240, 24)
        Me.txtLoginName.TabIndex = 59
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
        Me.lblMemberName.TabIndex = 58
        Me.lblMemberName.Text = "이름"
        Me.lblMemberName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RcDottedLine3
        '
        Me.RcDottedLine3.BackColor = System.Drawing.Color.Transparent
        Me.RcDottedLine3.BackgroundImage = CType(resources.GetObject("RcDottedLine3.BackgroundImage"), System.Drawing.Image)
        Me.RcDottedLine3.Location = New System.Drawing.Point(8, 136)
        Me.RcDottedLine3.Name = "RcDottedLine3"
        Me.RcDottedLine3.Size = New System.Drawing.Size(488, 9)
        Me.RcDottedLine3.TabIndex = 60
        Me.RcDottedLine3.TabStop = False
        '
        'frmStaffAttendRule
        '
        Me.ClientSize = New System.Drawing.Size(520, 656)
        Me.Controls.Add(Me.btnGetOtherStaff)
        Me.Name = "frmStaffAttendRule"
        Me.Text = "근무 시간 설정"
        Me.Controls.SetChildIndex(Me.pnlMain, 0)
        Me.Controls.SetChildIndex(Me.btnOk, 0)
        Me.Controls.SetChildIndex(Me.btnCancel, 0)
        Me.Controls.SetChildIndex(Me.btnGetOtherStaff, 0)
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudLateMinute, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudEarlyMinute, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label14 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents chkPcLoginTF As RiverControl.rcCheckBox
    Friend WithEvents RcDottedLine1 As RiverControl.rcDottedLine
    Friend WithEvents nudEarlyMinute As NumericUpDown
    Friend WithEvents Label4 As Label
    Friend WithEvents nudLateMinute As NumericUpDown
    Friend WithEvents Label13 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents chkSunTF As RiverControl.rcCheckBox
    Friend WithEvents Label5 As Label
    Friend WithEvents dtpSunEnd As DateTimePicker
    Friend WithEvents dtpSunStart As DateTimePicker
    Friend WithEvents Label15 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents dtpSatEnd As DateTimePicker
    Friend WithEvents dtpSatStart As DateTimePicker
    Friend WithEvents chkSatTF As RiverControl.rcCheckBox
    Friend WithEvents Label11 As Label
    Friend WithEvents dtpFriEnd As DateTimePicker
    Friend WithEvents dtpFriStart As DateTimePicker
    Friend WithEvents chkFriTF As RiverControl.rcCheckBox
    Friend WithEvents Label9 As Label
    Friend WithEvents dtpThuEnd As DateTimePicker
    Friend WithEvents dtpThuStart As DateTimePicker
    Friend WithEvents chkThuTF As RiverControl.rcCheckBox
    Friend WithEvents Label8 As Label
    Friend WithEvents dtpWedEnd As DateTimePicker
    Friend WithEvents dtpWedStart As DateTimePicker
    Friend WithEvents chkWedTF As RiverControl.rcCheckBox
    Friend WithEvents Label7 As Label
    Friend WithEvents dtpTueEnd As DateTimePicker
    Friend WithEvents dtpTueStart As DateTimePicker
    Friend WithEvents chkTueTF As RiverControl.rcCheckBox
    Friend WithEvents Label6 As Label
    Friend WithEvents dtpMonEnd As DateTimePicker
    Friend WithEvents dtpMonStart As DateTimePicker
    Friend WithEvents chkMonTF As RiverControl.rcCheckBox
    Friend WithEvents RcCommentLabel1 As RiverControl.rcCommentLabel
    Friend WithEvents Label17 As Label
    Friend WithEvents dtpAllEnd As DateTimePicker
    Friend WithEvents dtpAllStart As DateTimePicker
    Friend WithEvents Label16 As Label
    Friend WithEvents txtWorkHoursSum As RiverControl.RiverTextBox
    Friend WithEvents chk24HoursTF As RiverControl.rcCheckBox
    Friend WithEvents RcDottedLine2 As RiverControl.rcDottedLine
    Friend WithEvents btnGetOtherStaff As RiverControl.RiverButton
    Friend WithEvents txtLoginGroupName As Label
    Friend WithEvents Label18 As Label
    Friend WithEvents txtStaffCode As Label
    Friend WithEvents lblMobile1 As Label
    Friend WithEvents txtLoginName As Label
    Friend WithEvents lblMemberName As Label
    Friend WithEvents RcDottedLine3 As RiverControl.rcDottedLine
End Class
