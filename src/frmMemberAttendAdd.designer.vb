<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMemberAttendAdd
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMemberAttendAdd))
        Me.dtpAttendTime = New System.Windows.Forms.DateTimePicker()
        Me.dtpAttendDate = New System.Windows.Forms.DateTimePicker()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtAttendResult = New RiverControl.RiverTextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.rdoAttendType = New RiverControl.rcSwitch()
        Me.chkSmsSendTF = New RiverControl.rcCheckBox()
        Me.nudMinusTime = New System.Windows.Forms.NumericUpDown()
        Me.lblMinusTime = New System.Windows.Forms.Label()
        Me.nudMinusCount = New System.Windows.Forms.NumericUpDown()
        Me.lblMinusCount = New System.Windows.Forms.Label()
        Me.cboMemberPayment = New RiverControl.RiverCombo()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.rsTimeDiv = New RiverControl.rcSwitch()
        Me.txtMemberMobile = New System.Windows.Forms.Label()
        Me.lblMobile1 = New System.Windows.Forms.Label()
        Me.txtMemberName = New System.Windows.Forms.Label()
        Me.lblMemberName = New System.Windows.Forms.Label()
        Me.RcDottedLine2 = New RiverControl.rcDottedLine()
        Me.rsModal = New RiverControl.rcSwitch()
        Me.txtModalMsg = New RiverControl.rcCommentLabel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtBodyTemp = New RiverControl.RiverTextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.pnlCovid19 = New System.Windows.Forms.Panel()
        Me.chkAsk3No = New RiverControl.rcCheckBox()
        Me.chkAsk3Yes = New RiverControl.rcCheckBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.chkAsk2No = New RiverControl.rcCheckBox()
        Me.chkAsk2Yes = New RiverControl.rcCheckBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.chkAsk1No = New RiverControl.rcCheckBox()
        Me.chkAsk1Yes = New RiverControl.rcCheckBox()
        Me.txtProdctTypeDesc = New System.Windows.Forms.Label()
        Me.chkCovid19CheckTF = New RiverControl.rcCheckBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtRemainTime = New System.Windows.Forms.Label()
        Me.txtRemainCount = New System.Windows.Forms.Label()
        Me.txtProductName = New System.Windows.Forms.Label()
        Me.txtUseCount1 = New System.Windows.Forms.Label()
        Me.txtUseCount2 = New System.Windows.Forms.Label()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudMinusTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudMinusCount, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlCovid19.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(464, 392)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(352, 392)
        '
        'pnlMain
        '
        Me.pnlMain.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlMain.Controls.Add(Me.txtProductName)
        Me.pnlMain.Controls.Add(Me.txtRemainTime)
        Me.pnlMain.Controls.Add(Me.txtRemainCount)
        Me.pnlMain.Controls.Add(Me.Label9)
        Me.pnlMain.Controls.Add(Me.Label7)
        Me.pnlMain.Controls.Add(Me.txtBodyTemp)
        Me.pnlMain.Controls.Add(Me.Label13)
        Me.pnlMain.Controls.Add(Me.Label8)
        Me.pnlMain.Controls.Add(Me.pnlCovid19)
        Me.pnlMain.Controls.Add(Me.Label4)
        Me.pnlMain.Controls.Add(Me.chkCovid19CheckTF)
        Me.pnlMain.Controls.Add(Me.chkSmsSendTF)
        Me.pnlMain.Controls.Add(Me.txtMemberMobile)
        Me.pnlMain.Controls.Add(Me.lblMobile1)
        Me.pnlMain.Controls.Add(Me.txtMemberName)
        Me.pnlMain.Controls.Add(Me.lblMemberName)
        Me.pnlMain.Controls.Add(Me.RcDottedLine2)
        Me.pnlMain.Controls.Add(Me.rsTimeDiv)
        Me.pnlMain.Controls.Add(Me.nudMinusTime)
        Me.pnlMain.Controls.Add(Me.lblMinusTime)
        Me.pnlMain.Controls.Add(Me.nudMinusCount)
        Me.pnlMain.Controls.Add(Me.lblMinusCount)
        Me.pnlMain.Controls.Add(Me.cboMemberPayment)
        Me.pnlMain.Controls.Add(Me.Label1)
        Me.pnlMain.Controls.Add(Me.rdoAttendType)
        Me.pnlMain.Controls.Add(Me.txtAttendResult)
        Me.pnlMain.Controls.Add(Me.Label2)
        Me.pnlMain.Controls.Add(Me.dtpAttendTime)
        Me.pnlMain.Controls.Add(Me.Label5)
        Me.pnlMain.Controls.Add(Me.dtpAttendDate)
        Me.pnlMain.Controls.Add(Me.Label6)
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Controls.Add(Me.txtUseCount2)
        Me.pnlMain.Controls.Add(Me.txtUseCount1)
        Me.pnlMain.Size = New System.Drawing.Size(560, 376)
        '
        'dtpAttendTime
        '
        Me.dtpAttendTime.CustomFormat = "HH:mm"
        Me.dtpAttendTime.Enabled = False
        Me.dtpAttendTime.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpAttendTime.Location = New System.Drawing.Point(416, 120)
        Me.dtpAttendTime.Name = "dtpAttendTime"
        Me.dtpAttendTime.ShowUpDown = True
        Me.dtpAttendTime.Size = New System.Drawing.Size(136, 25)
        Me.dtpAttendTime.TabIndex = 10
        '
        'dtpAttendDate
        '
        Me.dtpAttendDate.CustomFormat = "yyyy-MM-dd"
        Me.dtpAttendDate.Enabled = False
        Me.dtpAttendDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpAttendDate.Location = New System.Drawing.Point(272, 120)
        Me.dtpAttendDate.Name = "dtpAttendDate"
        Me.dtpAttendDate.Size = New System.Drawing.Size(136, 25)
        Me.dtpAttendDate.TabIndex = 9
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label14.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label14.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label14.Location = New System.Drawing.Point(8, 8)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(528, 23)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "출입 등록"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label5.ForeColor = System.Drawing.Color.DimGray
        Me.Label5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.Location = New System.Drawing.Point(8, 152)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(104, 24)
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "구분"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label6.ForeColor = System.Drawing.Color.DimGray
        Me.Label6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label6.Location = New System.Drawing.Point(8, 120)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(104, 24)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "출입 일시"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtAttendResult
        '
        Me.txtAttendResult.BackColor = System.Drawing.Color.White
        Me.txtAttendResult.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtAttendResult.ForeColor = System.Drawing.Color.Black
        Me.txtAttendResult.Location = New System.Drawing.Point(120, 312)
        Me.txtAttendResult.MaxLength = 200
        Me.txtAttendResult.Name = "txtAttendResult"
        Me.txtAttendResult.SetBackColor = System.Drawing.Color.White
        Me.txtAttendResult.SetBackColorChange = True
        Me.txtAttendResult.SetEnterToTabTF = False
        Me.txtAttendResult.SetForeColor = System.Drawing.Color.Black
        Me.txtAttendResult.SetInputAutoComma = True
        Me.txtAttendResult.SetInputDecimalPoint = False
        Me.txtAttendResult.SetInputMinus = False
        Me.txtAttendResult.SetInputNumber = False
        Me.txtAttendResult.SetInputPlus = False
        Me.txtAttendResult.Size = New System.Drawing.Size(432, 25)
        Me.txtAttendResult.TabIndex = 17
        Me.txtAttendResult.TextDefault = ""
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.ForeColor = System.Drawing.Color.DimGray
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Location = New System.Drawing.Point(8, 312)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(104, 24)
        Me.Label2.TabIndex = 16
        Me.Label2.Text = "메모"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'rdoAttendType
        '
        Me.rdoAttendType.BackColor = System.Drawing.Color.Transparent
        Me.rdoAttendType.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.rdoAttendType.Checked = True
        Me.rdoAttendType.fn3rdStatus = False
        Me.rdoAttendType.fnChecked = True
        Me.rdoAttendType.fnSelected = 0
        Me.rdoAttendType.fnSet3rdText = "Center"
        Me.rdoAttendType.fnSet3rdValue = "1"
        Me.rdoAttendType.fnSetOffText = "퇴장"
        Me.rdoAttendType.fnSetOffValue = "2"
        Me.rdoAttendType.fnSetOnText = "입장"
        Me.rdoAttendType.fnSetOnValue = "0"
        Me.rdoAttendType.Location = New System.Drawing.Point(120, 152)
        Me.rdoAttendType.Name = "rdoAttendType"
        Me.rdoAttendType.Selected = 0
        Me.rdoAttendType.Size = New System.Drawing.Size(144, 24)
        Me.rdoAttendType.TabIndex = 12
        '
        'chkSmsSendTF
        '
        Me.chkSmsSendTF.BackColor = System.Drawing.Color.Transparent
        Me.chkSmsSendTF.Checked = True
        Me.chkSmsSendTF.EventEnabled = True
        Me.chkSmsSendTF.fnGetText = "출입 등록 알림"
        Me.chkSmsSendTF.Location = New System.Drawing.Point(272, 72)
        Me.chkSmsSendTF.Name = "chkSmsSendTF"
        Me.chkSmsSendTF.Size = New System.Drawing.Size(208, 24)
        Me.chkSmsSendTF.TabIndex = 5
        '
        'nudMinusTime
        '
        Me.nudMinusTime.Enabled = False
        Me.nudMinusTime.Location = New System.Drawing.Point(120, 248)
        Me.nudMinusTime.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.nudMinusTime.Name = "nudMinusTime"
        Me.nudMinusTime.Size = New System.Drawing.Size(72, 25)
        Me.nudMinusTime.TabIndex = 28
        Me.nudMinusTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nudMinusTime.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'lblMinusTime
        '
        Me.lblMinusTime.BackColor = System.Drawing.Color.Transparent
        Me.lblMinusTime.ForeColor = System.Drawing.Color.DimGray
        Me.lblMinusTime.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMinusTime.Location = New System.Drawing.Point(192, 248)
        Me.lblMinusTime.Name = "lblMinusTime"
        Me.lblMinusTime.Size = New System.Drawing.Size(80, 24)
        Me.lblMinusTime.TabIndex = 29
        Me.lblMinusTime.Text = "시간 차감"
        Me.lblMinusTime.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'nudMinusCount
        '
        Me.nudMinusCount.Enabled = False
        Me.nudMinusCount.Location = New System.Drawing.Point(120, 216)
        Me.nudMinusCount.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.nudMinusCount.Name = "nudMinusCount"
        Me.nudMinusCount.Size = New System.Drawing.Size(72, 25)
        Me.nudMinusCount.TabIndex = 22
        Me.nudMinusCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nudMinusCount.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'lblMinusCount
        '
        Me.lblMinusCount.BackColor = System.Drawing.Color.Transparent
        Me.lblMinusCount.ForeColor = System.Drawing.Color.DimGray
        Me.lblMinusCount.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMinusCount.Location = New System.Drawing.Point(192, 216)
        Me.lblMinusCount.Name = "lblMinusCount"
        Me.lblMinusCount.Size = New System.Drawing.Size(80, 24)
        Me.lblMinusCount.TabIndex = 23
        Me.lblMinusCount.Text = "회 차감"
        Me.lblMinusCount.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboMemberPayment
        '
        Me.cboMemberPayment.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboMemberPayment.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMemberPayment.fnSetDefaultTextColor = True
        Me.cboMemberPayment.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboMemberPayment.ItemHeight = 19
        Me.cboMemberPayment.Location = New System.Drawing.Point(120, 184)
        Me.cboMemberPayment.Name = "cboMemberPayment"
        Me.cboMemberPayment.Size = New System.Drawing.Size(432, 25)
        Me.cboMemberPayment.TabIndex = 20
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(8, 184)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 24)
        Me.Label1.TabIndex = 19
        Me.Label1.Text = "회원권"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'rsTimeDiv
        '
        Me.rsTimeDiv.BackColor = System.Drawing.Color.Transparent
        Me.rsTimeDiv.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.rsTimeDiv.Checked = True
        Me.rsTimeDiv.fn3rdStatus = False
        Me.rsTimeDiv.fnChecked = True
        Me.rsTimeDiv.fnSelected = 0
        Me.rsTimeDiv.fnSet3rdText = "Center"
        Me.rsTimeDiv.fnSet3rdValue = "1"
        Me.rsTimeDiv.fnSetOffText = "임의 시간"
        Me.rsTimeDiv.fnSetOffValue = "2"
        Me.rsTimeDiv.fnSetOnText = "현재 시간"
        Me.rsTimeDiv.fnSetOnValue = "0"
        Me.rsTimeDiv.Location = New System.Drawing.Point(120, 120)
        Me.rsTimeDiv.Name = "rsTimeDiv"
        Me.rsTimeDiv.Selected = 0
        Me.rsTimeDiv.Size = New System.Drawing.Size(144, 24)
        Me.rsTimeDiv.TabIndex = 8
        '
        'txtMemberMobile
        '
        Me.txtMemberMobile.BackColor = System.Drawing.Color.Transparent
        Me.txtMemberMobile.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtMemberMobile.ForeColor = System.Drawing.Color.Black
        Me.txtMemberMobile.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtMemberMobile.Location = New System.Drawing.Point(120, 73)
        Me.txtMemberMobile.Name = "txtMemberMobile"
        Me.txtMemberMobile.Size = New System.Drawing.Size(160, 23)
        Me.txtMemberMobile.TabIndex = 4
        Me.txtMemberMobile.Text = "[휴대폰]"
        Me.txtMemberMobile.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMobile1
        '
        Me.lblMobile1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblMobile1.ForeColor = System.Drawing.Color.DimGray
        Me.lblMobile1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMobile1.Location = New System.Drawing.Point(8, 72)
        Me.lblMobile1.Name = "lblMobile1"
        Me.lblMobile1.Size = New System.Drawing.Size(104, 24)
        Me.lblMobile1.TabIndex = 3
        Me.lblMobile1.Text = "휴대폰"
        Me.lblMobile1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMemberName
        '
        Me.txtMemberName.BackColor = System.Drawing.Color.Transparent
        Me.txtMemberName.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtMemberName.ForeColor = System.Drawing.Color.Black
        Me.txtMemberName.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtMemberName.Location = New System.Drawing.Point(120, 41)
        Me.txtMemberName.Name = "txtMemberName"
        Me.txtMemberName.Size = New System.Drawing.Size(160, 23)
        Me.txtMemberName.TabIndex = 2
        Me.txtMemberName.Text = "[이름]"
        Me.txtMemberName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMemberName
        '
        Me.lblMemberName.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblMemberName.ForeColor = System.Drawing.Color.DimGray
        Me.lblMemberName.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMemberName.Location = New System.Drawing.Point(8, 40)
        Me.lblMemberName.Name = "lblMemberName"
        Me.lblMemberName.Size = New System.Drawing.Size(104, 24)
        Me.lblMemberName.TabIndex = 1
        Me.lblMemberName.Text = "이름"
        Me.lblMemberName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RcDottedLine2
        '
        Me.RcDottedLine2.BackColor = System.Drawing.Color.Transparent
        Me.RcDottedLine2.BackgroundImage = CType(resources.GetObject("RcDottedLine2.BackgroundImage"), System.Drawing.Image)
        Me.RcDottedLine2.Location = New System.Drawing.Point(8, 104)
        Me.RcDottedLine2.Name = "RcDottedLine2"
        Me.RcDottedLine2.Size = New System.Drawing.Size(544, 9)
        Me.RcDottedLine2.TabIndex = 6
        Me.RcDottedLine2.TabStop = False
        '
        'rsModal
        '
        Me.rsModal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.rsModal.BackColor = System.Drawing.Color.Transparent
        Me.rsModal.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.rsModal.Checked = True
        Me.rsModal.fn3rdStatus = False
        Me.rsModal.fnChecked = True
        Me.rsModal.fnSelected = 0
        Me.rsModal.fnSet3rdText = "Center"
        Me.rsModal.fnSet3rdValue = "1"
        Me.rsModal.fnSetOffText = "해제"
        Me.rsModal.fnSetOffValue = "2"
        Me.rsModal.fnSetOnText = "고정"
        Me.rsModal.fnSetOnValue = "0"
        Me.rsModal.Location = New System.Drawing.Point(8, 396)
        Me.rsModal.Name = "rsModal"
        Me.rsModal.Selected = 0
        Me.rsModal.Size = New System.Drawing.Size(80, 24)
        Me.rsModal.TabIndex = 3
        '
        'txtModalMsg
        '
        Me.txtModalMsg.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtModalMsg.BackColor = System.Drawing.Color.Transparent
        Me.txtModalMsg.fnSetText = "창 고정이 해제되었습니다."
        Me.txtModalMsg.Location = New System.Drawing.Point(8, 396)
        Me.txtModalMsg.Name = "txtModalMsg"
        Me.txtModalMsg.Size = New System.Drawing.Size(200, 24)
        Me.txtModalMsg.TabIndex = 4
        Me.txtModalMsg.Visible = False
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label4.ForeColor = System.Drawing.Color.DimGray
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.Location = New System.Drawing.Point(8, 216)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(104, 24)
        Me.Label4.TabIndex = 21
        Me.Label4.Text = "쿠폰 사용"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label7.ForeColor = System.Drawing.Color.DimGray
        Me.Label7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label7.Location = New System.Drawing.Point(8, 248)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(104, 24)
        Me.Label7.TabIndex = 27
        Me.Label7.Text = "시간 사용"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label8.ForeColor = System.Drawing.Color.DimGray
        Me.Label8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label8.Location = New System.Drawing.Point(8, 280)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(104, 24)
        Me.Label8.TabIndex = 13
        Me.Label8.Text = "체온"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtBodyTemp
        '
        Me.txtBodyTemp.BackColor = System.Drawing.Color.White
        Me.txtBodyTemp.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtBodyTemp.ForeColor = System.Drawing.Color.Black
        Me.txtBodyTemp.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtBodyTemp.Location = New System.Drawing.Point(120, 280)
        Me.txtBodyTemp.MaxLength = 4
        Me.txtBodyTemp.Name = "txtBodyTemp"
        Me.txtBodyTemp.SetBackColor = System.Drawing.Color.White
        Me.txtBodyTemp.SetBackColorChange = True
        Me.txtBodyTemp.SetEnterToTabTF = False
        Me.txtBodyTemp.SetForeColor = System.Drawing.Color.Black
        Me.txtBodyTemp.SetInputAutoComma = False
        Me.txtBodyTemp.SetInputDecimalPoint = True
        Me.txtBodyTemp.SetInputMinus = False
        Me.txtBodyTemp.SetInputNumber = True
        Me.txtBodyTemp.SetInputPlus = False
        Me.txtBodyTemp.Size = New System.Drawing.Size(72, 25)
        Me.txtBodyTemp.TabIndex = 14
        Me.txtBodyTemp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtBodyTemp.TextDefault = ""
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.ForeColor = System.Drawing.Color.DimGray
        Me.Label9.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label9.Location = New System.Drawing.Point(192, 280)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(104, 24)
        Me.Label9.TabIndex = 15
        Me.Label9.Text = "℃"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlCovid19
        '
        Me.pnlCovid19.BackColor = System.Drawing.Color.DimGray
        Me.pnlCovid19.Controls.Add(Me.chkAsk3No)
        Me.pnlCovid19.Controls.Add(Me.chkAsk3Yes)
        Me.pnlCovid19.Controls.Add(Me.Label11)
        Me.pnlCovid19.Controls.Add(Me.chkAsk2No)
        Me.pnlCovid19.Controls.Add(Me.chkAsk2Yes)
        Me.pnlCovid19.Controls.Add(Me.Label12)
        Me.pnlCovid19.Controls.Add(Me.chkAsk1No)
        Me.pnlCovid19.Controls.Add(Me.chkAsk1Yes)
        Me.pnlCovid19.Controls.Add(Me.txtProdctTypeDesc)
        Me.pnlCovid19.Location = New System.Drawing.Point(120, 376)
        Me.pnlCovid19.Name = "pnlCovid19"
        Me.pnlCovid19.Size = New System.Drawing.Size(432, 224)
        Me.pnlCovid19.TabIndex = 32
        Me.pnlCovid19.Visible = False
        '
        'chkAsk3No
        '
        Me.chkAsk3No.BackColor = System.Drawing.Color.Transparent
        Me.chkAsk3No.Checked = False
        Me.chkAsk3No.EventEnabled = True
        Me.chkAsk3No.fnGetText = "아니오"
        Me.chkAsk3No.ForeColor = System.Drawing.Color.White
        Me.chkAsk3No.Location = New System.Drawing.Point(352, 192)
        Me.chkAsk3No.Name = "chkAsk3No"
        Me.chkAsk3No.Size = New System.Drawing.Size(72, 23)
        Me.chkAsk3No.TabIndex = 9
        '
        'chkAsk3Yes
        '
        Me.chkAsk3Yes.BackColor = System.Drawing.Color.Transparent
        Me.chkAsk3Yes.Checked = False
        Me.chkAsk3Yes.EventEnabled = True
        Me.chkAsk3Yes.fnGetText = "예"
        Me.chkAsk3Yes.ForeColor = System.Drawing.Color.White
        Me.chkAsk3Yes.Location = New System.Drawing.Point(272, 192)
        Me.chkAsk3Yes.Name = "chkAsk3Yes"
        Me.chkAsk3Yes.Size = New System.Drawing.Size(72, 23)
        Me.chkAsk3Yes.TabIndex = 8
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.Label11.ForeColor = System.Drawing.Color.Gold
        Me.Label11.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label11.Location = New System.Drawing.Point(8, 168)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(408, 32)
        Me.Label11.TabIndex = 7
        Me.Label11.Text = "3) 국내 집단발생과 연관성이 있으며 14일 이내에 발열 또는 호흡기 증상이 있나요?"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkAsk2No
        '
        Me.chkAsk2No.BackColor = System.Drawing.Color.Transparent
        Me.chkAsk2No.Checked = False
        Me.chkAsk2No.EventEnabled = True
        Me.chkAsk2No.fnGetText = "아니오"
        Me.chkAsk2No.ForeColor = System.Drawing.Color.White
        Me.chkAsk2No.Location = New System.Drawing.Point(352, 112)
        Me.chkAsk2No.Name = "chkAsk2No"
        Me.chkAsk2No.Size = New System.Drawing.Size(72, 23)
        Me.chkAsk2No.TabIndex = 6
        '
        'chkAsk2Yes
        '
        Me.chkAsk2Yes.BackColor = System.Drawing.Color.Transparent
        Me.chkAsk2Yes.Checked = False
        Me.chkAsk2Yes.EventEnabled = True
        Me.chkAsk2Yes.fnGetText = "예"
        Me.chkAsk2Yes.ForeColor = System.Drawing.Color.White
        Me.chkAsk2Yes.Location = New System.Drawing.Point(272, 112)
        Me.chkAsk2Yes.Name = "chkAsk2Yes"
        Me.chkAsk2Yes.Size = New System.Drawing.Size(72, 23)
        Me.chkAsk2Yes.TabIndex = 5
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.Label12.ForeColor = System.Drawing.Color.Gold
        Me.Label12.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label12.Location = New System.Drawing.Point(8, 88)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(408, 32)
        Me.Label12.TabIndex = 4
        Me.Label12.Text = "2) 해외 방문력이 있으며 귀국 후 14일 이내에 발열 또는 호흡기 증상이 있나요?"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkAsk1No
        '
        Me.chkAsk1No.BackColor = System.Drawing.Color.Transparent
        Me.chkAsk1No.Checked = False
        Me.chkAsk1No.EventEnabled = True
        Me.chkAsk1No.fnGetText = "아니오"
        Me.chkAsk1No.ForeColor = System.Drawing.Color.White
        Me.chkAsk1No.Location = New System.Drawing.Point(352, 40)
        Me.chkAsk1No.Name = "chkAsk1No"
        Me.chkAsk1No.Size = New System.Drawing.Size(72, 23)
        Me.chkAsk1No.TabIndex = 3
        '
        'chkAsk1Yes
        '
        Me.chkAsk1Yes.BackColor = System.Drawing.Color.Transparent
        Me.chkAsk1Yes.Checked = False
        Me.chkAsk1Yes.EventEnabled = True
        Me.chkAsk1Yes.fnGetText = "예"
        Me.chkAsk1Yes.ForeColor = System.Drawing.Color.White
        Me.chkAsk1Yes.Location = New System.Drawing.Point(272, 40)
        Me.chkAsk1Yes.Name = "chkAsk1Yes"
        Me.chkAsk1Yes.Size = New System.Drawing.Size(72, 23)
        Me.chkAsk1Yes.TabIndex = 2
        '
        'txtProdctTypeDesc
        '
        Me.txtProdctTypeDesc.BackColor = System.Drawing.Color.Transparent
        Me.txtProdctTypeDesc.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.txtProdctTypeDesc.ForeColor = System.Drawing.Color.Gold
        Me.txtProdctTypeDesc.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtProdctTypeDesc.Location = New System.Drawing.Point(8, 8)
        Me.txtProdctTypeDesc.Name = "txtProdctTypeDesc"
        Me.txtProdctTypeDesc.Size = New System.Drawing.Size(408, 32)
        Me.txtProdctTypeDesc.TabIndex = 0
        Me.txtProdctTypeDesc.Text = "1) 확진환자와 접촉한 후 14일 이내에 발열 또는 호흡기 증상이 있나요?"
        Me.txtProdctTypeDesc.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkCovid19CheckTF
        '
        Me.chkCovid19CheckTF.BackColor = System.Drawing.Color.Transparent
        Me.chkCovid19CheckTF.Checked = False
        Me.chkCovid19CheckTF.EventEnabled = True
        Me.chkCovid19CheckTF.fnGetText = "문진 작성"
        Me.chkCovid19CheckTF.Location = New System.Drawing.Point(120, 344)
        Me.chkCovid19CheckTF.Name = "chkCovid19CheckTF"
        Me.chkCovid19CheckTF.Size = New System.Drawing.Size(280, 23)
        Me.chkCovid19CheckTF.TabIndex = 31
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label13.ForeColor = System.Drawing.Color.DimGray
        Me.Label13.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label13.Location = New System.Drawing.Point(8, 344)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(104, 24)
        Me.Label13.TabIndex = 33
        Me.Label13.Text = "감염병 문진"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtRemainTime
        '
        Me.txtRemainTime.BackColor = System.Drawing.Color.Transparent
        Me.txtRemainTime.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtRemainTime.ForeColor = System.Drawing.Color.Black
        Me.txtRemainTime.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtRemainTime.Location = New System.Drawing.Point(272, 248)
        Me.txtRemainTime.Name = "txtRemainTime"
        Me.txtRemainTime.Size = New System.Drawing.Size(136, 24)
        Me.txtRemainTime.TabIndex = 37
        Me.txtRemainTime.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtRemainCount
        '
        Me.txtRemainCount.BackColor = System.Drawing.Color.Transparent
        Me.txtRemainCount.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtRemainCount.ForeColor = System.Drawing.Color.Black
        Me.txtRemainCount.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtRemainCount.Location = New System.Drawing.Point(272, 216)
        Me.txtRemainCount.Name = "txtRemainCount"
        Me.txtRemainCount.Size = New System.Drawing.Size(136, 24)
        Me.txtRemainCount.TabIndex = 35
        Me.txtRemainCount.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtProductName
        '
        Me.txtProductName.BackColor = System.Drawing.Color.Transparent
        Me.txtProductName.ForeColor = System.Drawing.Color.Black
        Me.txtProductName.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtProductName.Location = New System.Drawing.Point(120, 184)
        Me.txtProductName.Name = "txtProductName"
        Me.txtProductName.Size = New System.Drawing.Size(336, 24)
        Me.txtProductName.TabIndex = 38
        Me.txtProductName.Text = "회원권"
        Me.txtProductName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtProductName.Visible = False
        '
        'txtUseCount1
        '
        Me.txtUseCount1.BackColor = System.Drawing.Color.Transparent
        Me.txtUseCount1.ForeColor = System.Drawing.Color.Black
        Me.txtUseCount1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtUseCount1.Location = New System.Drawing.Point(120, 216)
        Me.txtUseCount1.Name = "txtUseCount1"
        Me.txtUseCount1.Size = New System.Drawing.Size(336, 24)
        Me.txtUseCount1.TabIndex = 39
        Me.txtUseCount1.Text = "회원권"
        Me.txtUseCount1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtUseCount1.Visible = False
        '
        'txtUseCount2
        '
        Me.txtUseCount2.BackColor = System.Drawing.Color.Transparent
        Me.txtUseCount2.ForeColor = System.Drawing.Color.Black
        Me.txtUseCount2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtUseCount2.Location = New System.Drawing.Point(120, 248)
        Me.txtUseCount2.Name = "txtUseCount2"
        Me.txtUseCount2.Size = New System.Drawing.Size(336, 24)
        Me.txtUseCount2.TabIndex = 40
        Me.txtUseCount2.Text = "회원권"
        Me.txtUseCount2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtUseCount2.Visible = False
        '
        'frmMemberAttendAdd
        '
        Me.ClientSize = New System.Drawing.Size(576, 432)
        Me.Controls.Add(Me.rsModal)
        Me.Controls.Add(Me.txtModalMsg)
        Me.Name = "frmMemberAttendAdd"
        Me.Text = "출입 등록"
        Me.Controls.SetChildIndex(Me.txtModalMsg, 0)
        Me.Controls.SetChildIndex(Me.pnlMain, 0)
        Me.Controls.SetChildIndex(Me.btnOk, 0)
        Me.Controls.SetChildIndex(Me.btnCancel, 0)
        Me.Controls.SetChildIndex(Me.rsModal, 0)
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudMinusTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudMinusCount, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlCovid19.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents dtpAttendTime As DateTimePicker
    Friend WithEvents Label5 As Label
    Friend WithEvents dtpAttendDate As DateTimePicker
    Friend WithEvents Label6 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents txtAttendResult As RiverControl.RiverTextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents rdoAttendType As RiverControl.rcSwitch
    Friend WithEvents chkSmsSendTF As RiverControl.rcCheckBox
    Friend WithEvents rsTimeDiv As RiverControl.rcSwitch
    Friend WithEvents nudMinusTime As NumericUpDown
    Friend WithEvents lblMinusTime As Label
    Friend WithEvents nudMinusCount As NumericUpDown
    Friend WithEvents lblMinusCount As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents txtMemberMobile As Label
    Friend WithEvents lblMobile1 As Label
    Friend WithEvents txtMemberName As Label
    Friend WithEvents lblMemberName As Label
    Friend WithEvents RcDottedLine2 As RiverControl.rcDottedLine
    Friend WithEvents rsModal As RiverControl.rcSwitch
    Friend WithEvents cboMemberPayment As RiverControl.RiverCombo
    Friend WithEvents txtModalMsg As RiverControl.rcCommentLabel
    Friend WithEvents Label7 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents txtBodyTemp As RiverControl.RiverTextBox
    Friend WithEvents Label8 As Label
    Friend WithEvents pnlCovid19 As Panel
    Friend WithEvents chkAsk3No As RiverControl.rcCheckBox
    Friend WithEvents chkAsk3Yes As RiverControl.rcCheckBox
    Friend WithEvents Label11 As Label
    Friend WithEvents chkAsk2No As RiverControl.rcCheckBox
    Friend WithEvents chkAsk2Yes As RiverControl.rcCheckBox
    Friend WithEvents Label12 As Label
    Friend WithEvents chkAsk1No As RiverControl.rcCheckBox
    Friend WithEvents chkAsk1Yes As RiverControl.rcCheckBox
    Friend WithEvents txtProdctTypeDesc As Label
    Friend WithEvents chkCovid19CheckTF As RiverControl.rcCheckBox
    Friend WithEvents Label13 As Label
    Friend WithEvents txtRemainTime As Label
    Friend WithEvents txtRemainCount As Label
    Friend WithEvents txtProductName As Label
    Friend WithEvents txtUseCount2 As Label
    Friend WithEvents txtUseCount1 As Label
End Class
