<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmNonMemberAttendAdd
    Inherits RenriLia.frm00ShowDialog

    'Form은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.Label14 = New System.Windows.Forms.Label()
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
        Me.txtNonMemberName = New RiverControl.RiverTextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtNonMemberMobile = New RiverControl.RiverTextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.chkAutoRemoveTF = New RiverControl.rcCheckBox()
        Me.chkCovid19CheckTF = New RiverControl.rcCheckBox()
        Me.pnlCovid19 = New System.Windows.Forms.Panel()
        Me.chkAsk3No = New RiverControl.rcCheckBox()
        Me.chkAsk3Yes = New RiverControl.rcCheckBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.chkAsk2No = New RiverControl.rcCheckBox()
        Me.chkAsk2Yes = New RiverControl.rcCheckBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.chkAsk1No = New RiverControl.rcCheckBox()
        Me.chkAsk1Yes = New RiverControl.rcCheckBox()
        Me.txtProdctTypeDesc = New System.Windows.Forms.Label()
        Me.rsModal = New RiverControl.rcSwitch()
        Me.txtModalMsg = New RiverControl.rcCommentLabel()
        Me.cboVisitKey = New RiverControl.RiverCombo()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlCovid19.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(464, 576)
        '
        'btnOK
        '
        Me.btnOk.Location = New System.Drawing.Point(352, 576)
        '
        'pnlMain
        '
        Me.pnlMain.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Top), System.Windows.Forms.AnchorStyles)
        Me.pnlMain.Controls.Add(Me.cboVisitKey)
        Me.pnlMain.Controls.Add(Me.Label11)
        Me.pnlMain.Controls.Add(Me.pnlCovid19)
        Me.pnlMain.Controls.Add(Me.chkCovid19CheckTF)
        Me.pnlMain.Controls.Add(Me.chkAutoRemoveTF)
        Me.pnlMain.Controls.Add(Me.Label4)
        Me.pnlMain.Controls.Add(Me.txtNonMemberMobile)
        Me.pnlMain.Controls.Add(Me.Label3)
        Me.pnlMain.Controls.Add(Me.txtNonMemberName)
        Me.pnlMain.Controls.Add(Me.Label1)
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
        Me.pnlMain.Size = New System.Drawing.Size(560, 560)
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
        Me.Label14.Text = "비회원 출입 등록"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.ForeColor = System.Drawing.Color.DimGray
        Me.Label9.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label9.Location = New System.Drawing.Point(200, 200)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(104, 24)
        Me.Label9.TabIndex = 13
        Me.Label9.Text = "℃"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtBodyTemp
        '
        Me.txtBodyTemp.BackColor = System.Drawing.Color.White
        Me.txtBodyTemp.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtBodyTemp.ForeColor = System.Drawing.Color.Black
        Me.txtBodyTemp.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtBodyTemp.Location = New System.Drawing.Point(120, 200)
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
        Me.txtBodyTemp.TabIndex = 12
        Me.txtBodyTemp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtBodyTemp.TextDefault = ""
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label8.ForeColor = System.Drawing.Color.DimGray
        Me.Label8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label8.Location = New System.Drawing.Point(8, 200)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(104, 24)
        Me.Label8.TabIndex = 11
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
        Me.rsTimeDiv.Location = New System.Drawing.Point(120, 40)
        Me.rsTimeDiv.Name = "rsTimeDiv"
        Me.rsTimeDiv.Size = New System.Drawing.Size(144, 24)
        Me.rsTimeDiv.TabIndex = 2
        '
        'rdoAttendType
        '
        Me.rdoAttendType.BackColor = System.Drawing.Color.Transparent
        Me.rdoAttendType.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.rdoAttendType.Checked = True
        Me.rdoAttendType.fnChecked = True
        Me.rdoAttendType.fnSetOffText = "퇴장"
        Me.rdoAttendType.fnSetOnText = "입장"
        Me.rdoAttendType.Location = New System.Drawing.Point(120, 72)
        Me.rdoAttendType.Name = "rdoAttendType"
        Me.rdoAttendType.Size = New System.Drawing.Size(144, 24)
        Me.rdoAttendType.TabIndex = 6
        '
        'txtAttendResult
        '
        Me.txtAttendResult.BackColor = System.Drawing.Color.White
        Me.txtAttendResult.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtAttendResult.ForeColor = System.Drawing.Color.Black
        Me.txtAttendResult.Location = New System.Drawing.Point(120, 232)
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
        Me.txtAttendResult.TabIndex = 15
        Me.txtAttendResult.TextDefault = ""
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.ForeColor = System.Drawing.Color.DimGray
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Location = New System.Drawing.Point(8, 232)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(104, 24)
        Me.Label2.TabIndex = 14
        Me.Label2.Text = "메모"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'dtpAttendTime
        '
        Me.dtpAttendTime.CustomFormat = "HH:mm"
        Me.dtpAttendTime.Enabled = False
        Me.dtpAttendTime.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpAttendTime.Location = New System.Drawing.Point(416, 40)
        Me.dtpAttendTime.Name = "dtpAttendTime"
        Me.dtpAttendTime.ShowUpDown = True
        Me.dtpAttendTime.Size = New System.Drawing.Size(136, 25)
        Me.dtpAttendTime.TabIndex = 4
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label5.ForeColor = System.Drawing.Color.DimGray
        Me.Label5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.Location = New System.Drawing.Point(8, 72)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(104, 24)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "구분"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'dtpAttendDate
        '
        Me.dtpAttendDate.CustomFormat = "yyyy-MM-dd"
        Me.dtpAttendDate.Enabled = False
        Me.dtpAttendDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpAttendDate.Location = New System.Drawing.Point(272, 40)
        Me.dtpAttendDate.Name = "dtpAttendDate"
        Me.dtpAttendDate.Size = New System.Drawing.Size(136, 25)
        Me.dtpAttendDate.TabIndex = 3
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label6.ForeColor = System.Drawing.Color.DimGray
        Me.Label6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label6.Location = New System.Drawing.Point(8, 40)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(104, 24)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "출입 일시"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtNonMemberName
        '
        Me.txtNonMemberName.BackColor = System.Drawing.Color.White
        Me.txtNonMemberName.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtNonMemberName.ForeColor = System.Drawing.Color.Black
        Me.txtNonMemberName.Location = New System.Drawing.Point(120, 104)
        Me.txtNonMemberName.MaxLength = 20
        Me.txtNonMemberName.Name = "txtNonMemberName"
        Me.txtNonMemberName.SetBackColor = System.Drawing.Color.White
        Me.txtNonMemberName.SetBackColorChange = True
        Me.txtNonMemberName.SetEnterToTabTF = False
        Me.txtNonMemberName.SetForeColor = System.Drawing.Color.Black
        Me.txtNonMemberName.SetInputAutoComma = True
        Me.txtNonMemberName.SetInputDecimalPoint = False
        Me.txtNonMemberName.SetInputMinus = False
        Me.txtNonMemberName.SetInputNumber = False
        Me.txtNonMemberName.SetInputPlus = False
        Me.txtNonMemberName.Size = New System.Drawing.Size(144, 25)
        Me.txtNonMemberName.TabIndex = 8
        Me.txtNonMemberName.TextDefault = ""
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(8, 104)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 24)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "이름"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtNonMemberMobile
        '
        Me.txtNonMemberMobile.BackColor = System.Drawing.Color.White
        Me.txtNonMemberMobile.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtNonMemberMobile.ForeColor = System.Drawing.Color.Black
        Me.txtNonMemberMobile.Location = New System.Drawing.Point(120, 136)
        Me.txtNonMemberMobile.MaxLength = 20
        Me.txtNonMemberMobile.Name = "txtNonMemberMobile"
        Me.txtNonMemberMobile.SetBackColor = System.Drawing.Color.White
        Me.txtNonMemberMobile.SetBackColorChange = True
        Me.txtNonMemberMobile.SetEnterToTabTF = False
        Me.txtNonMemberMobile.SetForeColor = System.Drawing.Color.Black
        Me.txtNonMemberMobile.SetInputAutoComma = True
        Me.txtNonMemberMobile.SetInputDecimalPoint = False
        Me.txtNonMemberMobile.SetInputMinus = False
        Me.txtNonMemberMobile.SetInputNumber = False
        Me.txtNonMemberMobile.SetInputPlus = False
        Me.txtNonMemberMobile.Size = New System.Drawing.Size(144, 25)
        Me.txtNonMemberMobile.TabIndex = 10
        Me.txtNonMemberMobile.TextDefault = ""
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label3.ForeColor = System.Drawing.Color.DimGray
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(8, 136)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(104, 24)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "연락처"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label4.ForeColor = System.Drawing.Color.DimGray
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.Location = New System.Drawing.Point(8, 263)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(104, 24)
        Me.Label4.TabIndex = 16
        Me.Label4.Text = "옵션"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkAutoRemoveTF
        '
        Me.chkAutoRemoveTF.BackColor = System.Drawing.Color.Transparent
        Me.chkAutoRemoveTF.Checked = True
        Me.chkAutoRemoveTF.EventEnabled = True
        Me.chkAutoRemoveTF.fnGetText = "4주 후 내역 자동 삭제"
        Me.chkAutoRemoveTF.Location = New System.Drawing.Point(120, 264)
        Me.chkAutoRemoveTF.Name = "chkAutoRemoveTF"
        Me.chkAutoRemoveTF.Size = New System.Drawing.Size(280, 23)
        Me.chkAutoRemoveTF.TabIndex = 17
        '
        'chkCovid19CheckTF
        '
        Me.chkCovid19CheckTF.BackColor = System.Drawing.Color.Transparent
        Me.chkCovid19CheckTF.Checked = True
        Me.chkCovid19CheckTF.EventEnabled = True
        Me.chkCovid19CheckTF.fnGetText = "코로나19 문진 작성"
        Me.chkCovid19CheckTF.Location = New System.Drawing.Point(120, 296)
        Me.chkCovid19CheckTF.Name = "chkCovid19CheckTF"
        Me.chkCovid19CheckTF.Size = New System.Drawing.Size(280, 23)
        Me.chkCovid19CheckTF.TabIndex = 21
        '
        'pnlCovid19
        '
        Me.pnlCovid19.BackColor = System.Drawing.Color.DimGray
        Me.pnlCovid19.Controls.Add(Me.chkAsk3No)
        Me.pnlCovid19.Controls.Add(Me.chkAsk3Yes)
        Me.pnlCovid19.Controls.Add(Me.Label10)
        Me.pnlCovid19.Controls.Add(Me.chkAsk2No)
        Me.pnlCovid19.Controls.Add(Me.chkAsk2Yes)
        Me.pnlCovid19.Controls.Add(Me.Label7)
        Me.pnlCovid19.Controls.Add(Me.chkAsk1No)
        Me.pnlCovid19.Controls.Add(Me.chkAsk1Yes)
        Me.pnlCovid19.Controls.Add(Me.txtProdctTypeDesc)
        Me.pnlCovid19.Location = New System.Drawing.Point(120, 328)
        Me.pnlCovid19.Name = "pnlCovid19"
        Me.pnlCovid19.Size = New System.Drawing.Size(432, 224)
        Me.pnlCovid19.TabIndex = 22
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
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.Label10.ForeColor = System.Drawing.Color.Gold
        Me.Label10.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label10.Location = New System.Drawing.Point(8, 168)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(408, 32)
        Me.Label10.TabIndex = 7
        Me.Label10.Text = "3) 국내 집단발생과 연관성이 있으며 14일 이내에 발열 또는 호흡기 증상이 있나요?"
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
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.Label7.ForeColor = System.Drawing.Color.Gold
        Me.Label7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label7.Location = New System.Drawing.Point(8, 88)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(408, 32)
        Me.Label7.TabIndex = 4
        Me.Label7.Text = "2) 해외 방문력이 있으며 귀국 후 14일 이내에 발열 또는 호흡기 증상이 있나요?"
        '
        'chkAsk1No
        '
        Me.chkAsk1No.BackColor = System.Drawing.Color.Transparent
        Me.chkAsk1No.Checked = False
        Me.chkAsk1No.EventEnabled = True
        Me.chkAsk1No.fnGetText = "아니오"
        Me.chkAsk1No.ForeColor = System.Drawing.Color.White
        Me.chkAsk1No.Location = New System.Drawing.Point(352, 32)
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
        Me.chkAsk1Yes.Location = New System.Drawing.Point(272, 32)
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
        '
        'rsModal
        '
        Me.rsModal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.rsModal.BackColor = System.Drawing.Color.Transparent
        Me.rsModal.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.rsModal.Checked = True
        Me.rsModal.fnChecked = True
        Me.rsModal.fnSetOffText = "해제"
        Me.rsModal.fnSetOnText = "고정"
        Me.rsModal.Location = New System.Drawing.Point(8, 580)
        Me.rsModal.Name = "rsModal"
        Me.rsModal.Size = New System.Drawing.Size(80, 24)
        Me.rsModal.TabIndex = 5
        '
        'txtModalMsg
        '
        Me.txtModalMsg.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtModalMsg.BackColor = System.Drawing.Color.Transparent
        Me.txtModalMsg.fnSetText = "창 고정이 해제되었습니다."
        Me.txtModalMsg.Location = New System.Drawing.Point(8, 580)
        Me.txtModalMsg.Name = "txtModalMsg"
        Me.txtModalMsg.Size = New System.Drawing.Size(200, 24)
        Me.txtModalMsg.TabIndex = 6
        Me.txtModalMsg.Visible = False
        '
        'cboVisitKey
        '
        Me.cboVisitKey.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboVisitKey.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboVisitKey.fnSetDefaultTextColor = True
        Me.cboVisitKey.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboVisitKey.ItemHeight = 19
        Me.cboVisitKey.Location = New System.Drawing.Point(120, 168)
        Me.cboVisitKey.Name = "cboVisitKey"
        Me.cboVisitKey.Size = New System.Drawing.Size(144, 25)
        Me.cboVisitKey.TabIndex = 24
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label11.ForeColor = System.Drawing.Color.DimGray
        Me.Label11.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label11.Location = New System.Drawing.Point(8, 168)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(104, 24)
        Me.Label11.TabIndex = 23
        Me.Label11.Text = "방문 목적"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmNonMemberAttendAdd
        '
        Me.ClientSize = New System.Drawing.Size(576, 616)
        Me.Controls.Add(Me.rsModal)
        Me.Controls.Add(Me.txtModalMsg)
        Me.Name = "frmNonMemberAttendAdd"
        Me.Text = "비회원 출입 등록"
        Me.Controls.SetChildIndex(Me.pnlMain, 0)
        Me.Controls.SetChildIndex(Me.btnOk, 0)
        Me.Controls.SetChildIndex(Me.btnCancel, 0)
        Me.Controls.SetChildIndex(Me.txtModalMsg, 0)
        Me.Controls.SetChildIndex(Me.rsModal, 0)
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlCovid19.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label14 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents txtNonMemberMobile As RiverControl.RiverTextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents txtNonMemberName As RiverControl.RiverTextBox
    Friend WithEvents Label1 As Label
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
    Friend WithEvents chkAutoRemoveTF As RiverControl.rcCheckBox
    Friend WithEvents chkCovid19CheckTF As RiverControl.rcCheckBox
    Friend WithEvents pnlCovid19 As Panel
    Friend WithEvents chkAsk3No As RiverControl.rcCheckBox
    Friend WithEvents chkAsk3Yes As RiverControl.rcCheckBox
    Friend WithEvents Label10 As Label
    Friend WithEvents chkAsk2No As RiverControl.rcCheckBox
    Friend WithEvents chkAsk2Yes As RiverControl.rcCheckBox
    Friend WithEvents Label7 As Label
    Friend WithEvents chkAsk1No As RiverControl.rcCheckBox
    Friend WithEvents chkAsk1Yes As RiverControl.rcCheckBox
    Friend WithEvents txtProdctTypeDesc As Label
    Friend WithEvents rsModal As RiverControl.rcSwitch
    Friend WithEvents txtModalMsg As RiverControl.rcCommentLabel
    Friend WithEvents cboVisitKey As RiverControl.RiverCombo
    Friend WithEvents Label11 As Label
End Class
