<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmStaffAttendAdd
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmStaffAttendAdd))
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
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
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtBodyTemp = New RiverControl.RiverTextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.rsTimeDiv = New RiverControl.rcSwitch()
        Me.rdoAttendType = New RiverControl.rcSwitch()
        Me.txtAttendResult = New RiverControl.RiverTextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.dtpAttendTime = New System.Windows.Forms.DateTimePicker()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.dtpAttendDate = New System.Windows.Forms.DateTimePicker()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtStaffCode = New System.Windows.Forms.Label()
        Me.lblMobile1 = New System.Windows.Forms.Label()
        Me.txtLoginName = New System.Windows.Forms.Label()
        Me.lblMemberName = New System.Windows.Forms.Label()
        Me.RcDottedLine2 = New RiverControl.rcDottedLine()
        Me.chkLateEarlyTF = New RiverControl.rcCheckBox()
        Me.txtLoginGroupName = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlCovid19.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(464, 560)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(352, 560)
        '
        'pnlMain
        '
        Me.pnlMain.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlMain.Controls.Add(Me.txtLoginGroupName)
        Me.pnlMain.Controls.Add(Me.Label1)
        Me.pnlMain.Controls.Add(Me.chkLateEarlyTF)
        Me.pnlMain.Controls.Add(Me.txtStaffCode)
        Me.pnlMain.Controls.Add(Me.lblMobile1)
        Me.pnlMain.Controls.Add(Me.txtLoginName)
        Me.pnlMain.Controls.Add(Me.lblMemberName)
        Me.pnlMain.Controls.Add(Me.RcDottedLine2)
        Me.pnlMain.Controls.Add(Me.Label13)
        Me.pnlMain.Controls.Add(Me.pnlCovid19)
        Me.pnlMain.Controls.Add(Me.chkCovid19CheckTF)
        Me.pnlMain.Controls.Add(Me.Label9)
        Me.pnlMain.Controls.Add(Me.txtBodyTemp)
        Me.pnlMain.Controls.Add(Me.Label8)
        Me.pnlMain.Controls.Add(Me.rsTimeDiv)
        Me.pnlMain.Controls.Add(Me.rdoAttendType)
        Me.pnlMain.Controls.Add(Me.txtAttendResult)
        Me.pnlMain.Controls.Add(Me.Label2)
        Me.pnlMain.Controls.Add(Me.dtpAttendTime)
        Me.pnlMain.Controls.Add(Me.Label5)
        Me.pnlMain.Controls.Add(Me.dtpAttendDate)
        Me.pnlMain.Controls.Add(Me.Label6)
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Size = New System.Drawing.Size(560, 544)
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
        Me.Label14.Text = "근태 등록"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label13.ForeColor = System.Drawing.Color.DimGray
        Me.Label13.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label13.Location = New System.Drawing.Point(8, 247)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(104, 24)
        Me.Label13.TabIndex = 15
        Me.Label13.Text = "코로나19 문진"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.pnlCovid19.Location = New System.Drawing.Point(120, 279)
        Me.pnlCovid19.Name = "pnlCovid19"
        Me.pnlCovid19.Size = New System.Drawing.Size(432, 224)
        Me.pnlCovid19.TabIndex = 17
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
        Me.chkAsk3No.TabIndex = 8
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
        Me.chkAsk3Yes.TabIndex = 7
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
        Me.Label11.TabIndex = 6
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
        Me.chkAsk2No.TabIndex = 5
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
        Me.chkAsk2Yes.TabIndex = 4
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
        Me.Label12.TabIndex = 3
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
        Me.chkAsk1No.TabIndex = 2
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
        Me.chkAsk1Yes.TabIndex = 1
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
        Me.chkCovid19CheckTF.Checked = True
        Me.chkCovid19CheckTF.EventEnabled = True
        Me.chkCovid19CheckTF.fnGetText = "코로나19 문진 작성"
        Me.chkCovid19CheckTF.Location = New System.Drawing.Point(120, 248)
        Me.chkCovid19CheckTF.Name = "chkCovid19CheckTF"
        Me.chkCovid19CheckTF.Size = New System.Drawing.Size(280, 23)
        Me.chkCovid19CheckTF.TabIndex = 16
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.ForeColor = System.Drawing.Color.DimGray
        Me.Label9.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label9.Location = New System.Drawing.Point(200, 215)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(104, 24)
        Me.Label9.TabIndex = 14
        Me.Label9.Text = "℃"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtBodyTemp
        '
        Me.txtBodyTemp.BackColor = System.Drawing.Color.White
        Me.txtBodyTemp.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtBodyTemp.ForeColor = System.Drawing.Color.Black
        Me.txtBodyTemp.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtBodyTemp.Location = New System.Drawing.Point(120, 215)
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
        Me.txtBodyTemp.TabIndex = 13
        Me.txtBodyTemp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtBodyTemp.TextDefault = ""
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label8.ForeColor = System.Drawing.Color.DimGray
        Me.Label8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label8.Location = New System.Drawing.Point(8, 215)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(104, 24)
        Me.Label8.TabIndex = 12
        Me.Label8.Text = "체온"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'rsTimeDiv
        '
        Me.rsTimeDiv.BackColor = System.Drawing.Color.Transparent
        Me.rsTimeDiv.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.rsTimeDiv.Checked = True
        Me.rsTimeDiv.fnChecked = True
        Me.rsTimeDiv.fnSetOffText = "임의 시간"
        Me.rsTimeDiv.fnSetOnText = "현재 시간"
        Me.rsTimeDiv.Location = New System.Drawing.Point(120, 151)
        Me.rsTimeDiv.Name = "rsTimeDiv"
        Me.rsTimeDiv.Size = New System.Drawing.Size(144, 24)
        Me.rsTimeDiv.TabIndex = 7
        '
        'rdoAttendType
        '
        Me.rdoAttendType.BackColor = System.Drawing.Color.Transparent
        Me.rdoAttendType.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.rdoAttendType.Checked = True
        Me.rdoAttendType.fnChecked = True
        Me.rdoAttendType.fnSetOffText = "퇴근"
        Me.rdoAttendType.fnSetOnText = "출근"
        Me.rdoAttendType.Location = New System.Drawing.Point(120, 183)
        Me.rdoAttendType.Name = "rdoAttendType"
        Me.rdoAttendType.Size = New System.Drawing.Size(144, 24)
        Me.rdoAttendType.TabIndex = 11
        '
        'txtAttendResult
        '
        Me.txtAttendResult.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtAttendResult.BackColor = System.Drawing.Color.White
        Me.txtAttendResult.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtAttendResult.ForeColor = System.Drawing.Color.Black
        Me.txtAttendResult.Location = New System.Drawing.Point(120, 512)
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
        Me.txtAttendResult.TabIndex = 19
        Me.txtAttendResult.TextDefault = ""
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.ForeColor = System.Drawing.Color.DimGray
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Location = New System.Drawing.Point(8, 512)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(104, 24)
        Me.Label2.TabIndex = 18
        Me.Label2.Text = "메모"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'dtpAttendTime
        '
        Me.dtpAttendTime.CustomFormat = "HH:mm"
        Me.dtpAttendTime.Enabled = False
        Me.dtpAttendTime.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpAttendTime.Location = New System.Drawing.Point(416, 151)
        Me.dtpAttendTime.Name = "dtpAttendTime"
        Me.dtpAttendTime.ShowUpDown = True
        Me.dtpAttendTime.Size = New System.Drawing.Size(136, 25)
        Me.dtpAttendTime.TabIndex = 9
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label5.ForeColor = System.Drawing.Color.DimGray
        Me.Label5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.Location = New System.Drawing.Point(8, 183)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(104, 24)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "구분"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'dtpAttendDate
        '
        Me.dtpAttendDate.CustomFormat = "yyyy-MM-dd"
        Me.dtpAttendDate.Enabled = False
        Me.dtpAttendDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpAttendDate.Location = New System.Drawing.Point(272, 151)
        Me.dtpAttendDate.Name = "dtpAttendDate"
        Me.dtpAttendDate.Size = New System.Drawing.Size(136, 25)
        Me.dtpAttendDate.TabIndex = 8
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label6.ForeColor = System.Drawing.Color.DimGray
        Me.Label6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label6.Location = New System.Drawing.Point(8, 151)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(104, 24)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "출입 일시"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.txtLoginName.TabIndex = 4
        Me.txtLoginName.Text = "[이름]"
        Me.txtLoginName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMemberName
        '
        Me.lblMemberName.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblMemberName.ForeColor = System.Drawing.Color.DimGray
        Me.lblMemberName.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMemberName.Location = New System.Drawing.Point(8, 103)
        Me.lblMemberName.Name = "lblMemberName"
        Me.lblMemberName.Size = New System.Drawing.Size(104, 24)
        Me.lblMemberName.TabIndex = 3
        Me.lblMemberName.Text = "이름"
        Me.lblMemberName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RcDottedLine2
        '
        Me.RcDottedLine2.BackColor = System.Drawing.Color.Transparent
        Me.RcDottedLine2.BackgroundImage = CType(resources.GetObject("RcDottedLine2.BackgroundImage"), System.Drawing.Image)
        Me.RcDottedLine2.Location = New System.Drawing.Point(8, 135)
        Me.RcDottedLine2.Name = "RcDottedLine2"
        Me.RcDottedLine2.Size = New System.Drawing.Size(544, 9)
        Me.RcDottedLine2.TabIndex = 5
        Me.RcDottedLine2.TabStop = False
        '
        'chkLateEarlyTF
        '
        Me.chkLateEarlyTF.BackColor = System.Drawing.Color.Transparent
        Me.chkLateEarlyTF.Checked = False
        Me.chkLateEarlyTF.EventEnabled = True
        Me.chkLateEarlyTF.fnGetText = "지각"
        Me.chkLateEarlyTF.Location = New System.Drawing.Point(272, 184)
        Me.chkLateEarlyTF.Name = "chkLateEarlyTF"
        Me.chkLateEarlyTF.Size = New System.Drawing.Size(136, 23)
        Me.chkLateEarlyTF.TabIndex = 20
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
        Me.txtLoginGroupName.TabIndex = 57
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
        Me.Label1.TabIndex = 56
        Me.Label1.Text = "부서"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmStaffAttendAdd
        '
        Me.ClientSize = New System.Drawing.Size(576, 600)
        Me.Name = "frmStaffAttendAdd"
        Me.Text = "근태 등록"
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlCovid19.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label14 As Label
    Friend WithEvents Label13 As Label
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
    Friend WithEvents Label9 As Label
    Friend WithEvents txtBodyTemp As RiverControl.RiverTextBox
    Friend WithEvents Label8 As Label
    Friend WithEvents rsTimeDiv As RiverControl.rcSwitch
    Friend WithEvents rdoAttendType As RiverControl.rcSwitch
    Friend WithEvents txtAttendResult As RiverControl.RiverTextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents dtpAttendTime As DateTimePicker
    Friend WithEvents Label5 As Label
    Friend WithEvents dtpAttendDate As DateTimePicker
    Friend WithEvents Label6 As Label
    Friend WithEvents txtStaffCode As Label
    Friend WithEvents lblMobile1 As Label
    Friend WithEvents txtLoginName As Label
    Friend WithEvents lblMemberName As Label
    Friend WithEvents RcDottedLine2 As RiverControl.rcDottedLine
    Friend WithEvents chkLateEarlyTF As RiverControl.rcCheckBox
    Friend WithEvents txtLoginGroupName As Label
    Friend WithEvents Label1 As Label
End Class
