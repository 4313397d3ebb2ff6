<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMemberLogisAdd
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
    '코드 편집기에서는 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMemberLogisAdd))
        Me.Label14 = New System.Windows.Forms.Label()
        Me.dtpSendDate = New System.Windows.Forms.DateTimePicker()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.cboLogisName = New RiverControl.RiverCombo()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.txtLogisNumber = New RiverControl.RiverTextBox()
        Me.RcDottedLine1 = New RiverControl.rcDottedLine()
        Me.btnZipSearch = New RiverControl.RiverButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtRcvMobile = New RiverControl.RiverTextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtRcvName = New RiverControl.RiverTextBox()
        Me.txtRcvAddress = New RiverControl.RiverTextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtEtcMemo = New RiverControl.RiverTextBox()
        Me.txtReqMsg = New RiverControl.RiverTextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.rdoLogisType1 = New System.Windows.Forms.RadioButton()
        Me.rdoLogisType3 = New System.Windows.Forms.RadioButton()
        Me.rdoLogisType2 = New System.Windows.Forms.RadioButton()
        Me.rdoLogisType4 = New System.Windows.Forms.RadioButton()
        Me.chkSmsSendTF = New RiverControl.rcCheckBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.RcDottedLine2 = New RiverControl.rcDottedLine()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.chkDeliveryCompTF = New RiverControl.rcCheckBox()
        Me.dtpDeliveryCompDate = New System.Windows.Forms.DateTimePicker()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtDeliveryName = New RiverControl.RiverTextBox()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(456, 552)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(344, 552)
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.Label10)
        Me.pnlMain.Controls.Add(Me.txtDeliveryName)
        Me.pnlMain.Controls.Add(Me.dtpDeliveryCompDate)
        Me.pnlMain.Controls.Add(Me.Label9)
        Me.pnlMain.Controls.Add(Me.chkDeliveryCompTF)
        Me.pnlMain.Controls.Add(Me.Label8)
        Me.pnlMain.Controls.Add(Me.RcDottedLine2)
        Me.pnlMain.Controls.Add(Me.Panel1)
        Me.pnlMain.Controls.Add(Me.Label7)
        Me.pnlMain.Controls.Add(Me.txtReqMsg)
        Me.pnlMain.Controls.Add(Me.Label5)
        Me.pnlMain.Controls.Add(Me.Label4)
        Me.pnlMain.Controls.Add(Me.txtEtcMemo)
        Me.pnlMain.Controls.Add(Me.btnZipSearch)
        Me.pnlMain.Controls.Add(Me.Label1)
        Me.pnlMain.Controls.Add(Me.txtRcvMobile)
        Me.pnlMain.Controls.Add(Me.Label2)
        Me.pnlMain.Controls.Add(Me.txtRcvName)
        Me.pnlMain.Controls.Add(Me.txtRcvAddress)
        Me.pnlMain.Controls.Add(Me.Label3)
        Me.pnlMain.Controls.Add(Me.RcDottedLine1)
        Me.pnlMain.Controls.Add(Me.Label20)
        Me.pnlMain.Controls.Add(Me.txtLogisNumber)
        Me.pnlMain.Controls.Add(Me.cboLogisName)
        Me.pnlMain.Controls.Add(Me.Label12)
        Me.pnlMain.Controls.Add(Me.dtpSendDate)
        Me.pnlMain.Controls.Add(Me.Label6)
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Size = New System.Drawing.Size(552, 536)
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label14.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label14.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label14.Location = New System.Drawing.Point(8, 8)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(520, 23)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "배송 정보 입력"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'dtpSendDate
        '
        Me.dtpSendDate.CustomFormat = "yyyy년 MM월 dd일"
        Me.dtpSendDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpSendDate.Location = New System.Drawing.Point(120, 136)
        Me.dtpSendDate.Name = "dtpSendDate"
        Me.dtpSendDate.Size = New System.Drawing.Size(144, 25)
        Me.dtpSendDate.TabIndex = 8
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label6.ForeColor = System.Drawing.Color.DimGray
        Me.Label6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label6.Location = New System.Drawing.Point(8, 136)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(104, 24)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "발송 일자"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboLogisName
        '
        Me.cboLogisName.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboLogisName.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboLogisName.fnSetDefaultTextColor = True
        Me.cboLogisName.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboLogisName.ItemHeight = 19
        Me.cboLogisName.Location = New System.Drawing.Point(120, 72)
        Me.cboLogisName.Name = "cboLogisName"
        Me.cboLogisName.Size = New System.Drawing.Size(144, 25)
        Me.cboLogisName.TabIndex = 4
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label12.ForeColor = System.Drawing.Color.DimGray
        Me.Label12.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label12.Location = New System.Drawing.Point(8, 72)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(104, 24)
        Me.Label12.TabIndex = 3
        Me.Label12.Text = "배송 회사"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label20.ForeColor = System.Drawing.Color.DimGray
        Me.Label20.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label20.Location = New System.Drawing.Point(8, 104)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(104, 24)
        Me.Label20.TabIndex = 5
        Me.Label20.Text = "운송장 번호"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtLogisNumber
        '
        Me.txtLogisNumber.BackColor = System.Drawing.Color.White
        Me.txtLogisNumber.ForeColor = System.Drawing.Color.Black
        Me.txtLogisNumber.Location = New System.Drawing.Point(120, 104)
        Me.txtLogisNumber.MaxLength = 20
        Me.txtLogisNumber.Name = "txtLogisNumber"
        Me.txtLogisNumber.SetBackColor = System.Drawing.Color.White
        Me.txtLogisNumber.SetBackColorChange = True
        Me.txtLogisNumber.SetEnterToTabTF = False
        Me.txtLogisNumber.SetForeColor = System.Drawing.Color.Black
        Me.txtLogisNumber.SetInputAutoComma = False
        Me.txtLogisNumber.SetInputDecimalPoint = False
        Me.txtLogisNumber.SetInputMinus = False
        Me.txtLogisNumber.SetInputNumber = False
        Me.txtLogisNumber.SetInputPlus = False
        Me.txtLogisNumber.Size = New System.Drawing.Size(144, 25)
        Me.txtLogisNumber.TabIndex = 6
        Me.txtLogisNumber.TextDefault = ""
        '
        'RcDottedLine1
        '
        Me.RcDottedLine1.BackColor = System.Drawing.Color.Transparent
        Me.RcDottedLine1.BackgroundImage = CType(resources.GetObject("RcDottedLine1.BackgroundImage"), System.Drawing.Image)
        Me.RcDottedLine1.Location = New System.Drawing.Point(8, 168)
        Me.RcDottedLine1.Name = "RcDottedLine1"
        Me.RcDottedLine1.Size = New System.Drawing.Size(536, 9)
        Me.RcDottedLine1.TabIndex = 9
        Me.RcDottedLine1.TabStop = False
        '
        'btnZipSearch
        '
        Me.btnZipSearch.BackColor = System.Drawing.Color.White
        Me.btnZipSearch.ForeColor = System.Drawing.Color.Black
        Me.btnZipSearch.Location = New System.Drawing.Point(488, 248)
        Me.btnZipSearch.Name = "btnZipSearch"
        Me.btnZipSearch.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Change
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
        Me.btnZipSearch.TabIndex = 16
        Me.btnZipSearch.Text = "검색"
        Me.btnZipSearch.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(8, 216)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 24)
        Me.Label1.TabIndex = 12
        Me.Label1.Text = "연락처"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtRcvMobile
        '
        Me.txtRcvMobile.BackColor = System.Drawing.Color.White
        Me.txtRcvMobile.ForeColor = System.Drawing.Color.Black
        Me.txtRcvMobile.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtRcvMobile.Location = New System.Drawing.Point(120, 216)
        Me.txtRcvMobile.MaxLength = 20
        Me.txtRcvMobile.Name = "txtRcvMobile"
        Me.txtRcvMobile.SetBackColor = System.Drawing.Color.White
        Me.txtRcvMobile.SetBackColorChange = True
        Me.txtRcvMobile.SetEnterToTabTF = False
        Me.txtRcvMobile.SetForeColor = System.Drawing.Color.Black
        Me.txtRcvMobile.SetInputAutoComma = False
        Me.txtRcvMobile.SetInputDecimalPoint = False
        Me.txtRcvMobile.SetInputMinus = False
        Me.txtRcvMobile.SetInputNumber = True
        Me.txtRcvMobile.SetInputPlus = False
        Me.txtRcvMobile.Size = New System.Drawing.Size(144, 25)
        Me.txtRcvMobile.TabIndex = 13
        Me.txtRcvMobile.TextDefault = ""
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.ForeColor = System.Drawing.Color.DimGray
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Location = New System.Drawing.Point(8, 184)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(104, 24)
        Me.Label2.TabIndex = 10
        Me.Label2.Text = "받는 사람"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtRcvName
        '
        Me.txtRcvName.BackColor = System.Drawing.Color.White
        Me.txtRcvName.ForeColor = System.Drawing.Color.Black
        Me.txtRcvName.Location = New System.Drawing.Point(120, 184)
        Me.txtRcvName.MaxLength = 20
        Me.txtRcvName.Name = "txtRcvName"
        Me.txtRcvName.SetBackColor = System.Drawing.Color.White
        Me.txtRcvName.SetBackColorChange = True
        Me.txtRcvName.SetEnterToTabTF = False
        Me.txtRcvName.SetForeColor = System.Drawing.Color.Black
        Me.txtRcvName.SetInputAutoComma = False
        Me.txtRcvName.SetInputDecimalPoint = False
        Me.txtRcvName.SetInputMinus = False
        Me.txtRcvName.SetInputNumber = False
        Me.txtRcvName.SetInputPlus = False
        Me.txtRcvName.Size = New System.Drawing.Size(144, 25)
        Me.txtRcvName.TabIndex = 11
        Me.txtRcvName.TextDefault = ""
        '
        'txtRcvAddress
        '
        Me.txtRcvAddress.BackColor = System.Drawing.Color.White
        Me.txtRcvAddress.ForeColor = System.Drawing.Color.Black
        Me.txtRcvAddress.Location = New System.Drawing.Point(120, 248)
        Me.txtRcvAddress.MaxLength = 100
        Me.txtRcvAddress.Name = "txtRcvAddress"
        Me.txtRcvAddress.SetBackColor = System.Drawing.Color.White
        Me.txtRcvAddress.SetBackColorChange = True
        Me.txtRcvAddress.SetEnterToTabTF = False
        Me.txtRcvAddress.SetForeColor = System.Drawing.Color.Black
        Me.txtRcvAddress.SetInputAutoComma = False
        Me.txtRcvAddress.SetInputDecimalPoint = False
        Me.txtRcvAddress.SetInputMinus = False
        Me.txtRcvAddress.SetInputNumber = False
        Me.txtRcvAddress.SetInputPlus = False
        Me.txtRcvAddress.Size = New System.Drawing.Size(360, 25)
        Me.txtRcvAddress.TabIndex = 15
        Me.txtRcvAddress.TextDefault = ""
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label3.ForeColor = System.Drawing.Color.DimGray
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(8, 248)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(104, 24)
        Me.Label3.TabIndex = 14
        Me.Label3.Text = "배송 주소"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label4.ForeColor = System.Drawing.Color.DimGray
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.Location = New System.Drawing.Point(8, 312)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(104, 24)
        Me.Label4.TabIndex = 19
        Me.Label4.Text = "기타 메모"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtEtcMemo
        '
        Me.txtEtcMemo.AcceptsReturn = True
        Me.txtEtcMemo.BackColor = System.Drawing.Color.White
        Me.txtEtcMemo.ForeColor = System.Drawing.Color.Black
        Me.txtEtcMemo.Location = New System.Drawing.Point(120, 312)
        Me.txtEtcMemo.MaxLength = 800
        Me.txtEtcMemo.Multiline = True
        Me.txtEtcMemo.Name = "txtEtcMemo"
        Me.txtEtcMemo.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtEtcMemo.SetBackColor = System.Drawing.Color.White
        Me.txtEtcMemo.SetBackColorChange = True
        Me.txtEtcMemo.SetEnterToTabTF = False
        Me.txtEtcMemo.SetForeColor = System.Drawing.Color.Black
        Me.txtEtcMemo.SetInputAutoComma = False
        Me.txtEtcMemo.SetInputDecimalPoint = False
        Me.txtEtcMemo.SetInputMinus = False
        Me.txtEtcMemo.SetInputNumber = False
        Me.txtEtcMemo.SetInputPlus = False
        Me.txtEtcMemo.Size = New System.Drawing.Size(424, 104)
        Me.txtEtcMemo.TabIndex = 20
        Me.txtEtcMemo.TextDefault = ""
        '
        'txtReqMsg
        '
        Me.txtReqMsg.BackColor = System.Drawing.Color.White
        Me.txtReqMsg.ForeColor = System.Drawing.Color.Black
        Me.txtReqMsg.Location = New System.Drawing.Point(120, 280)
        Me.txtReqMsg.MaxLength = 100
        Me.txtReqMsg.Name = "txtReqMsg"
        Me.txtReqMsg.SetBackColor = System.Drawing.Color.White
        Me.txtReqMsg.SetBackColorChange = True
        Me.txtReqMsg.SetEnterToTabTF = False
        Me.txtReqMsg.SetForeColor = System.Drawing.Color.Black
        Me.txtReqMsg.SetInputAutoComma = False
        Me.txtReqMsg.SetInputDecimalPoint = False
        Me.txtReqMsg.SetInputMinus = False
        Me.txtReqMsg.SetInputNumber = False
        Me.txtReqMsg.SetInputPlus = False
        Me.txtReqMsg.Size = New System.Drawing.Size(424, 25)
        Me.txtReqMsg.TabIndex = 18
        Me.txtReqMsg.TextDefault = ""
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label5.ForeColor = System.Drawing.Color.DimGray
        Me.Label5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.Location = New System.Drawing.Point(8, 280)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(104, 24)
        Me.Label5.TabIndex = 17
        Me.Label5.Text = "배송 요청사항"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label7.ForeColor = System.Drawing.Color.DimGray
        Me.Label7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label7.Location = New System.Drawing.Point(8, 40)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(104, 24)
        Me.Label7.TabIndex = 1
        Me.Label7.Text = "배송 구분"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'rdoLogisType1
        '
        Me.rdoLogisType1.AutoSize = True
        Me.rdoLogisType1.Checked = True
        Me.rdoLogisType1.Dock = System.Windows.Forms.DockStyle.Left
        Me.rdoLogisType1.Location = New System.Drawing.Point(0, 0)
        Me.rdoLogisType1.Name = "rdoLogisType1"
        Me.rdoLogisType1.Padding = New System.Windows.Forms.Padding(0, 0, 16, 0)
        Me.rdoLogisType1.Size = New System.Drawing.Size(68, 32)
        Me.rdoLogisType1.TabIndex = 0
        Me.rdoLogisType1.TabStop = True
        Me.rdoLogisType1.Text = "택배"
        Me.rdoLogisType1.UseVisualStyleBackColor = True
        '
        'rdoLogisType3
        '
        Me.rdoLogisType3.AutoSize = True
        Me.rdoLogisType3.Dock = System.Windows.Forms.DockStyle.Left
        Me.rdoLogisType3.Location = New System.Drawing.Point(136, 0)
        Me.rdoLogisType3.Name = "rdoLogisType3"
        Me.rdoLogisType3.Padding = New System.Windows.Forms.Padding(0, 0, 16, 0)
        Me.rdoLogisType3.Size = New System.Drawing.Size(94, 32)
        Me.rdoLogisType3.TabIndex = 2
        Me.rdoLogisType3.Text = "퀵서비스"
        Me.rdoLogisType3.UseVisualStyleBackColor = True
        '
        'rdoLogisType2
        '
        Me.rdoLogisType2.AutoSize = True
        Me.rdoLogisType2.Dock = System.Windows.Forms.DockStyle.Left
        Me.rdoLogisType2.Location = New System.Drawing.Point(68, 0)
        Me.rdoLogisType2.Name = "rdoLogisType2"
        Me.rdoLogisType2.Padding = New System.Windows.Forms.Padding(0, 0, 16, 0)
        Me.rdoLogisType2.Size = New System.Drawing.Size(68, 32)
        Me.rdoLogisType2.TabIndex = 1
        Me.rdoLogisType2.Text = "우편"
        Me.rdoLogisType2.UseVisualStyleBackColor = True
        '
        'rdoLogisType4
        '
        Me.rdoLogisType4.AutoSize = True
        Me.rdoLogisType4.Dock = System.Windows.Forms.DockStyle.Left
        Me.rdoLogisType4.Location = New System.Drawing.Point(230, 0)
        Me.rdoLogisType4.Name = "rdoLogisType4"
        Me.rdoLogisType4.Padding = New System.Windows.Forms.Padding(0, 0, 16, 0)
        Me.rdoLogisType4.Size = New System.Drawing.Size(94, 32)
        Me.rdoLogisType4.TabIndex = 3
        Me.rdoLogisType4.Text = "직접수령"
        Me.rdoLogisType4.UseVisualStyleBackColor = True
        '
        'chkSmsSendTF
        '
        Me.chkSmsSendTF.BackColor = System.Drawing.Color.Transparent
        Me.chkSmsSendTF.Checked = True
        Me.chkSmsSendTF.EventEnabled = True
        Me.chkSmsSendTF.fnGetText = "배송 알림 문자 전송"
        Me.chkSmsSendTF.Location = New System.Drawing.Point(8, 557)
        Me.chkSmsSendTF.Name = "chkSmsSendTF"
        Me.chkSmsSendTF.Size = New System.Drawing.Size(208, 23)
        Me.chkSmsSendTF.TabIndex = 3
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.rdoLogisType4)
        Me.Panel1.Controls.Add(Me.rdoLogisType3)
        Me.Panel1.Controls.Add(Me.rdoLogisType2)
        Me.Panel1.Controls.Add(Me.rdoLogisType1)
        Me.Panel1.Location = New System.Drawing.Point(120, 36)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(424, 32)
        Me.Panel1.TabIndex = 2
        '
        'RcDottedLine2
        '
        Me.RcDottedLine2.BackColor = System.Drawing.Color.Transparent
        Me.RcDottedLine2.BackgroundImage = CType(resources.GetObject("RcDottedLine2.BackgroundImage"), System.Drawing.Image)
        Me.RcDottedLine2.Location = New System.Drawing.Point(8, 424)
        Me.RcDottedLine2.Name = "RcDottedLine2"
        Me.RcDottedLine2.Size = New System.Drawing.Size(536, 9)
        Me.RcDottedLine2.TabIndex = 21
        Me.RcDottedLine2.TabStop = False
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label8.ForeColor = System.Drawing.Color.DimGray
        Me.Label8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label8.Location = New System.Drawing.Point(8, 440)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(104, 24)
        Me.Label8.TabIndex = 22
        Me.Label8.Text = "배송 상태"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkDeliveryCompTF
        '
        Me.chkDeliveryCompTF.BackColor = System.Drawing.Color.Transparent
        Me.chkDeliveryCompTF.Checked = False
        Me.chkDeliveryCompTF.EventEnabled = True
        Me.chkDeliveryCompTF.fnGetText = "배송 완료"
        Me.chkDeliveryCompTF.Location = New System.Drawing.Point(120, 440)
        Me.chkDeliveryCompTF.Name = "chkDeliveryCompTF"
        Me.chkDeliveryCompTF.Size = New System.Drawing.Size(150, 23)
        Me.chkDeliveryCompTF.TabIndex = 23
        '
        'dtpDeliveryCompDate
        '
        Me.dtpDeliveryCompDate.CustomFormat = "yyyy년 MM월 dd일"
        Me.dtpDeliveryCompDate.Enabled = False
        Me.dtpDeliveryCompDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDeliveryCompDate.Location = New System.Drawing.Point(120, 472)
        Me.dtpDeliveryCompDate.Name = "dtpDeliveryCompDate"
        Me.dtpDeliveryCompDate.Size = New System.Drawing.Size(144, 25)
        Me.dtpDeliveryCompDate.TabIndex = 25
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label9.ForeColor = System.Drawing.Color.DimGray
        Me.Label9.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label9.Location = New System.Drawing.Point(8, 472)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(104, 24)
        Me.Label9.TabIndex = 24
        Me.Label9.Text = "완료 일자"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label10.ForeColor = System.Drawing.Color.DimGray
        Me.Label10.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label10.Location = New System.Drawing.Point(8, 504)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(104, 24)
        Me.Label10.TabIndex = 26
        Me.Label10.Text = "수령인"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtDeliveryName
        '
        Me.txtDeliveryName.BackColor = System.Drawing.Color.White
        Me.txtDeliveryName.Enabled = False
        Me.txtDeliveryName.ForeColor = System.Drawing.Color.Black
        Me.txtDeliveryName.Location = New System.Drawing.Point(120, 504)
        Me.txtDeliveryName.MaxLength = 20
        Me.txtDeliveryName.Name = "txtDeliveryName"
        Me.txtDeliveryName.SetBackColor = System.Drawing.Color.White
        Me.txtDeliveryName.SetBackColorChange = True
        Me.txtDeliveryName.SetEnterToTabTF = False
        Me.txtDeliveryName.SetForeColor = System.Drawing.Color.Black
        Me.txtDeliveryName.SetInputAutoComma = False
        Me.txtDeliveryName.SetInputDecimalPoint = False
        Me.txtDeliveryName.SetInputMinus = False
        Me.txtDeliveryName.SetInputNumber = False
        Me.txtDeliveryName.SetInputPlus = False
        Me.txtDeliveryName.Size = New System.Drawing.Size(144, 25)
        Me.txtDeliveryName.TabIndex = 27
        Me.txtDeliveryName.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtDeliveryName.TextDefault = ""
        '
        'frmMemberLogisAdd
        '
        Me.ClientSize = New System.Drawing.Size(568, 592)
        Me.Controls.Add(Me.chkSmsSendTF)
        Me.Name = "frmMemberLogisAdd"
        Me.Text = "배송 정보 입력"
        Me.Controls.SetChildIndex(Me.pnlMain, 0)
        Me.Controls.SetChildIndex(Me.btnOk, 0)
        Me.Controls.SetChildIndex(Me.btnCancel, 0)
        Me.Controls.SetChildIndex(Me.chkSmsSendTF, 0)
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label14 As Label
    Friend WithEvents dtpSendDate As DateTimePicker
    Friend WithEvents Label6 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents Label20 As Label
    Friend WithEvents txtLogisNumber As RiverControl.RiverTextBox
    Friend WithEvents RcDottedLine1 As RiverControl.rcDottedLine
    Friend WithEvents btnZipSearch As RiverControl.RiverButton
    Friend WithEvents Label1 As Label
    Friend WithEvents txtRcvMobile As RiverControl.RiverTextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents txtRcvName As RiverControl.RiverTextBox
    Friend WithEvents txtRcvAddress As RiverControl.RiverTextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents txtEtcMemo As RiverControl.RiverTextBox
    Friend WithEvents txtReqMsg As RiverControl.RiverTextBox
    Friend WithEvents Label5 As Label
    Friend WithEvents rdoLogisType4 As RadioButton
    Friend WithEvents rdoLogisType2 As RadioButton
    Friend WithEvents rdoLogisType3 As RadioButton
    Friend WithEvents rdoLogisType1 As RadioButton
    Friend WithEvents Label7 As Label
    Friend WithEvents chkSmsSendTF As RiverControl.rcCheckBox
    Friend WithEvents cboLogisName As RiverControl.RiverCombo
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Label10 As Label
    Friend WithEvents txtDeliveryName As RiverControl.RiverTextBox
    Friend WithEvents dtpDeliveryCompDate As DateTimePicker
    Friend WithEvents Label9 As Label
    Friend WithEvents chkDeliveryCompTF As RiverControl.rcCheckBox
    Friend WithEvents Label8 As Label
    Friend WithEvents RcDottedLine2 As RiverControl.rcDottedLine
End Class
