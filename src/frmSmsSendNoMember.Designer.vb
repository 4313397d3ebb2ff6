<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmSmsSendNoMember
    Inherits frm00ShowDialog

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSmsSendNoMember))
        Me.btnSenderList = New RiverControl.RiverButton()
        Me.btnSmsRecharge = New RiverControl.RiverButton()
        Me.cboSender = New RiverControl.RiverCombo()
        Me.chkAdverTF = New RiverControl.rcCheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtRemidInfo = New System.Windows.Forms.Label()
        Me.dtpReserveDate = New System.Windows.Forms.DateTimePicker()
        Me.dtpReserveTime = New System.Windows.Forms.DateTimePicker()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.chkReserveTF = New RiverControl.rcCheckBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.pnlMsgInfo = New RiverControl.RiverPanel()
        Me.clNoMoney = New RiverControl.rcCommentLabel()
        Me.RcDottedLine3 = New RiverControl.rcDottedLine()
        Me.btnSavedMessage = New RiverControl.RiverButton()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.txtTimeTableDesc = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txtUnMemberMobile = New RiverControl.RiverTextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtUnMemberName = New RiverControl.RiverTextBox()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.UcMsgBox1 = New RenriLia.ucMsgBox()
        Me.pbUpload = New System.Windows.Forms.ProgressBar()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlMsgInfo.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(648, 432)
        Me.btnCancel.TabIndex = 1
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(471, 432)
        Me.btnOk.Size = New System.Drawing.Size(168, 32)
        Me.btnOk.TabIndex = 0
        Me.btnOk.Text = "비회원 메시지 전송"
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.UcMsgBox1)
        Me.pnlMain.Size = New System.Drawing.Size(368, 416)
        Me.pnlMain.TabIndex = 2
        '
        'btnSenderList
        '
        Me.btnSenderList.BackColor = System.Drawing.Color.White
        Me.btnSenderList.ForeColor = System.Drawing.Color.Black
        Me.btnSenderList.Location = New System.Drawing.Point(248, 248)
        Me.btnSenderList.Name = "btnSenderList"
        Me.btnSenderList.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.BlackStyle
        Me.btnSenderList.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnSenderList.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnSenderList.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnSenderList.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnSenderList.SetFocusMark = True
        Me.btnSenderList.SetImageXGap = 0
        Me.btnSenderList.SetImageYGap = 0
        Me.btnSenderList.SetLeftRounding = True
        Me.btnSenderList.SetOnOff = True
        Me.btnSenderList.SetRightRounding = True
        Me.btnSenderList.SetSubTextMode = False
        Me.btnSenderList.SetXGap = 0
        Me.btnSenderList.SetYGap = 0
        Me.btnSenderList.Size = New System.Drawing.Size(112, 24)
        Me.btnSenderList.TabIndex = 18
        Me.btnSenderList.Text = "발신번호 등록"
        Me.btnSenderList.UseVisualStyleBackColor = False
        '
        'btnSmsRecharge
        '
        Me.btnSmsRecharge.BackColor = System.Drawing.Color.White
        Me.btnSmsRecharge.ForeColor = System.Drawing.Color.Black
        Me.btnSmsRecharge.Location = New System.Drawing.Point(128, 248)
        Me.btnSmsRecharge.Name = "btnSmsRecharge"
        Me.btnSmsRecharge.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.BlackStyle
        Me.btnSmsRecharge.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnSmsRecharge.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnSmsRecharge.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnSmsRecharge.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnSmsRecharge.SetFocusMark = True
        Me.btnSmsRecharge.SetImageXGap = 0
        Me.btnSmsRecharge.SetImageYGap = 0
        Me.btnSmsRecharge.SetLeftRounding = True
        Me.btnSmsRecharge.SetOnOff = True
        Me.btnSmsRecharge.SetRightRounding = True
        Me.btnSmsRecharge.SetSubTextMode = False
        Me.btnSmsRecharge.SetXGap = 0
        Me.btnSmsRecharge.SetYGap = 0
        Me.btnSmsRecharge.Size = New System.Drawing.Size(112, 24)
        Me.btnSmsRecharge.TabIndex = 17
        Me.btnSmsRecharge.Text = "충전 신청"
        Me.btnSmsRecharge.UseVisualStyleBackColor = False
        '
        'cboSender
        '
        Me.cboSender.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboSender.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSender.fnSetDefaultTextColor = True
        Me.cboSender.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.cboSender.FormattingEnabled = True
        Me.cboSender.ItemHeight = 19
        Me.cboSender.Location = New System.Drawing.Point(120, 135)
        Me.cboSender.Name = "cboSender"
        Me.cboSender.Size = New System.Drawing.Size(240, 25)
        Me.cboSender.TabIndex = 8
        '
        'chkAdverTF
        '
        Me.chkAdverTF.BackColor = System.Drawing.Color.Transparent
        Me.chkAdverTF.Checked = False
        Me.chkAdverTF.EventEnabled = True
        Me.chkAdverTF.fnGetText = "광고 메시지"
        Me.chkAdverTF.Location = New System.Drawing.Point(120, 201)
        Me.chkAdverTF.Name = "chkAdverTF"
        Me.chkAdverTF.Size = New System.Drawing.Size(104, 23)
        Me.chkAdverTF.TabIndex = 14
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(8, 40)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 23)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "현금성 잔액"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtRemidInfo
        '
        Me.txtRemidInfo.BackColor = System.Drawing.Color.Transparent
        Me.txtRemidInfo.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtRemidInfo.ForeColor = System.Drawing.Color.SteelBlue
        Me.txtRemidInfo.Location = New System.Drawing.Point(120, 39)
        Me.txtRemidInfo.Name = "txtRemidInfo"
        Me.txtRemidInfo.Size = New System.Drawing.Size(240, 24)
        Me.txtRemidInfo.TabIndex = 2
        Me.txtRemidInfo.Text = "0원"
        Me.txtRemidInfo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'dtpReserveDate
        '
        Me.dtpReserveDate.Enabled = False
        Me.dtpReserveDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpReserveDate.Location = New System.Drawing.Point(144, 168)
        Me.dtpReserveDate.Name = "dtpReserveDate"
        Me.dtpReserveDate.Size = New System.Drawing.Size(88, 25)
        Me.dtpReserveDate.TabIndex = 11
        '
        'dtpReserveTime
        '
        Me.dtpReserveTime.CustomFormat = "tt hh시 mm분"
        Me.dtpReserveTime.Enabled = False
        Me.dtpReserveTime.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpReserveTime.Location = New System.Drawing.Point(240, 168)
        Me.dtpReserveTime.Name = "dtpReserveTime"
        Me.dtpReserveTime.ShowUpDown = True
        Me.dtpReserveTime.Size = New System.Drawing.Size(120, 25)
        Me.dtpReserveTime.TabIndex = 12
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label5.ForeColor = System.Drawing.Color.DimGray
        Me.Label5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.Location = New System.Drawing.Point(8, 136)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(104, 23)
        Me.Label5.TabIndex = 7
        Me.Label5.Text = "보내는 사람"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkReserveTF
        '
        Me.chkReserveTF.BackColor = System.Drawing.Color.Transparent
        Me.chkReserveTF.Checked = False
        Me.chkReserveTF.EventEnabled = True
        Me.chkReserveTF.fnGetText = " "
        Me.chkReserveTF.Location = New System.Drawing.Point(120, 169)
        Me.chkReserveTF.Name = "chkReserveTF"
        Me.chkReserveTF.Size = New System.Drawing.Size(80, 23)
        Me.chkReserveTF.TabIndex = 10
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.ForeColor = System.Drawing.Color.DimGray
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Location = New System.Drawing.Point(8, 72)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(104, 23)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "이름"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlMsgInfo
        '
        Me.pnlMsgInfo.Controls.Add(Me.clNoMoney)
        Me.pnlMsgInfo.Controls.Add(Me.RcDottedLine3)
        Me.pnlMsgInfo.Controls.Add(Me.btnSavedMessage)
        Me.pnlMsgInfo.Controls.Add(Me.Label6)
        Me.pnlMsgInfo.Controls.Add(Me.Label4)
        Me.pnlMsgInfo.Controls.Add(Me.Panel4)
        Me.pnlMsgInfo.Controls.Add(Me.Label15)
        Me.pnlMsgInfo.Controls.Add(Me.txtUnMemberMobile)
        Me.pnlMsgInfo.Controls.Add(Me.Label3)
        Me.pnlMsgInfo.Controls.Add(Me.txtUnMemberName)
        Me.pnlMsgInfo.Controls.Add(Me.Label2)
        Me.pnlMsgInfo.Controls.Add(Me.Label1)
        Me.pnlMsgInfo.Controls.Add(Me.btnSenderList)
        Me.pnlMsgInfo.Controls.Add(Me.Label5)
        Me.pnlMsgInfo.Controls.Add(Me.dtpReserveTime)
        Me.pnlMsgInfo.Controls.Add(Me.dtpReserveDate)
        Me.pnlMsgInfo.Controls.Add(Me.btnSmsRecharge)
        Me.pnlMsgInfo.Controls.Add(Me.chkAdverTF)
        Me.pnlMsgInfo.Controls.Add(Me.cboSender)
        Me.pnlMsgInfo.Controls.Add(Me.txtRemidInfo)
        Me.pnlMsgInfo.Controls.Add(Me.chkReserveTF)
        Me.pnlMsgInfo.fnSetDiameter = 0
        Me.pnlMsgInfo.fnSetGradientColor = System.Drawing.Color.Honeydew
        Me.pnlMsgInfo.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.pnlMsgInfo.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.pnlMsgInfo.Location = New System.Drawing.Point(384, 8)
        Me.pnlMsgInfo.Name = "pnlMsgInfo"
        Me.pnlMsgInfo.Size = New System.Drawing.Size(368, 416)
        Me.pnlMsgInfo.TabIndex = 3
        '
        'clNoMoney
        '
        Me.clNoMoney.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.clNoMoney.BackColor = System.Drawing.Color.Transparent
        Me.clNoMoney.fnSetText = "잔액부족"
        Me.clNoMoney.Location = New System.Drawing.Point(280, 39)
        Me.clNoMoney.Name = "clNoMoney"
        Me.clNoMoney.Size = New System.Drawing.Size(80, 24)
        Me.clNoMoney.TabIndex = 64
        Me.clNoMoney.Visible = False
        '
        'RcDottedLine3
        '
        Me.RcDottedLine3.BackColor = System.Drawing.Color.Transparent
        Me.RcDottedLine3.BackgroundImage = CType(resources.GetObject("RcDottedLine3.BackgroundImage"), System.Drawing.Image)
        Me.RcDottedLine3.Location = New System.Drawing.Point(8, 232)
        Me.RcDottedLine3.Name = "RcDottedLine3"
        Me.RcDottedLine3.Size = New System.Drawing.Size(352, 9)
        Me.RcDottedLine3.TabIndex = 15
        Me.RcDottedLine3.TabStop = False
        '
        'btnSavedMessage
        '
        Me.btnSavedMessage.BackColor = System.Drawing.Color.White
        Me.btnSavedMessage.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.btnSavedMessage.ForeColor = System.Drawing.Color.Black
        Me.btnSavedMessage.Location = New System.Drawing.Point(8, 248)
        Me.btnSavedMessage.Name = "btnSavedMessage"
        Me.btnSavedMessage.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.BlackStyle
        Me.btnSavedMessage.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnSavedMessage.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnSavedMessage.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnSavedMessage.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnSavedMessage.SetFocusMark = True
        Me.btnSavedMessage.SetImageXGap = 0
        Me.btnSavedMessage.SetImageYGap = 0
        Me.btnSavedMessage.SetLeftRounding = True
        Me.btnSavedMessage.SetOnOff = True
        Me.btnSavedMessage.SetRightRounding = True
        Me.btnSavedMessage.SetSubTextMode = False
        Me.btnSavedMessage.SetXGap = 0
        Me.btnSavedMessage.SetYGap = 0
        Me.btnSavedMessage.Size = New System.Drawing.Size(112, 24)
        Me.btnSavedMessage.TabIndex = 0
        Me.btnSavedMessage.Text = "저장 메시지"
        Me.btnSavedMessage.UseVisualStyleBackColor = False
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label6.ForeColor = System.Drawing.Color.DimGray
        Me.Label6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label6.Location = New System.Drawing.Point(8, 200)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(104, 24)
        Me.Label6.TabIndex = 13
        Me.Label6.Text = "전송 옵션"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label4.ForeColor = System.Drawing.Color.DimGray
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.Location = New System.Drawing.Point(8, 168)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(104, 24)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "예약 전송"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.DimGray
        Me.Panel4.Controls.Add(Me.txtTimeTableDesc)
        Me.Panel4.Location = New System.Drawing.Point(8, 344)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(352, 64)
        Me.Panel4.TabIndex = 19
        '
        'txtTimeTableDesc
        '
        Me.txtTimeTableDesc.BackColor = System.Drawing.Color.Transparent
        Me.txtTimeTableDesc.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.txtTimeTableDesc.ForeColor = System.Drawing.Color.Gold
        Me.txtTimeTableDesc.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtTimeTableDesc.Location = New System.Drawing.Point(8, 8)
        Me.txtTimeTableDesc.Name = "txtTimeTableDesc"
        Me.txtTimeTableDesc.Size = New System.Drawing.Size(336, 64)
        Me.txtTimeTableDesc.TabIndex = 0
        Me.txtTimeTableDesc.Text = "수신자의 수신 동의를 받지 않은 상태에서 전송되는 광고성 메시지는 수신자가 스팸 메시지로 신고할 수 있으며, 스팸 문자" &
    " 발송에 대한 책임은 발송 당사자에 있습니다."
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label15.ForeColor = System.Drawing.Color.MediumSeaGreen
        Me.Label15.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label15.Location = New System.Drawing.Point(8, 8)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(352, 23)
        Me.Label15.TabIndex = 0
        Me.Label15.Text = "메시지 전송 정보"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtUnMemberMobile
        '
        Me.txtUnMemberMobile.BackColor = System.Drawing.Color.White
        Me.txtUnMemberMobile.ForeColor = System.Drawing.Color.Black
        Me.txtUnMemberMobile.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtUnMemberMobile.Location = New System.Drawing.Point(120, 103)
        Me.txtUnMemberMobile.MaxLength = 20
        Me.txtUnMemberMobile.Name = "txtUnMemberMobile"
        Me.txtUnMemberMobile.SetBackColor = System.Drawing.Color.White
        Me.txtUnMemberMobile.SetBackColorChange = True
        Me.txtUnMemberMobile.SetEnterToTabTF = False
        Me.txtUnMemberMobile.SetForeColor = System.Drawing.Color.Black
        Me.txtUnMemberMobile.SetInputAutoComma = False
        Me.txtUnMemberMobile.SetInputDecimalPoint = False
        Me.txtUnMemberMobile.SetInputMinus = False
        Me.txtUnMemberMobile.SetInputNumber = True
        Me.txtUnMemberMobile.SetInputPlus = False
        Me.txtUnMemberMobile.Size = New System.Drawing.Size(240, 25)
        Me.txtUnMemberMobile.TabIndex = 6
        Me.txtUnMemberMobile.TextDefault = ""
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label3.ForeColor = System.Drawing.Color.DimGray
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(8, 104)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(104, 23)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "받는 사람"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtUnMemberName
        '
        Me.txtUnMemberName.BackColor = System.Drawing.Color.White
        Me.txtUnMemberName.ForeColor = System.Drawing.Color.Black
        Me.txtUnMemberName.Location = New System.Drawing.Point(120, 71)
        Me.txtUnMemberName.MaxLength = 40
        Me.txtUnMemberName.Name = "txtUnMemberName"
        Me.txtUnMemberName.SetBackColor = System.Drawing.Color.White
        Me.txtUnMemberName.SetBackColorChange = True
        Me.txtUnMemberName.SetEnterToTabTF = False
        Me.txtUnMemberName.SetForeColor = System.Drawing.Color.Black
        Me.txtUnMemberName.SetInputAutoComma = False
        Me.txtUnMemberName.SetInputDecimalPoint = False
        Me.txtUnMemberName.SetInputMinus = False
        Me.txtUnMemberName.SetInputNumber = False
        Me.txtUnMemberName.SetInputPlus = False
        Me.txtUnMemberName.Size = New System.Drawing.Size(240, 25)
        Me.txtUnMemberName.TabIndex = 4
        Me.txtUnMemberName.TextDefault = ""
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "이미지 파일|*.jpg;"
        Me.OpenFileDialog1.Title = "이미지 선택"
        '
        'UcMsgBox1
        '
        Me.UcMsgBox1.BackColor = System.Drawing.Color.White
        Me.UcMsgBox1.fnSetAdverTF = False
        Me.UcMsgBox1.fnSetContents = ""
        Me.UcMsgBox1.fnSetMsgDiv = True
        Me.UcMsgBox1.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.UcMsgBox1.Location = New System.Drawing.Point(8, 8)
        Me.UcMsgBox1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.UcMsgBox1.Name = "UcMsgBox1"
        Me.UcMsgBox1.Size = New System.Drawing.Size(352, 400)
        Me.UcMsgBox1.TabIndex = 11
        '
        'pbUpload
        '
        Me.pbUpload.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pbUpload.Location = New System.Drawing.Point(0, 468)
        Me.pbUpload.Name = "pbUpload"
        Me.pbUpload.Size = New System.Drawing.Size(760, 4)
        Me.pbUpload.TabIndex = 15
        Me.pbUpload.Value = 40
        Me.pbUpload.Visible = False
        '
        'frmSmsSendNoMember
        '
        Me.ClientSize = New System.Drawing.Size(760, 472)
        Me.Controls.Add(Me.pbUpload)
        Me.Controls.Add(Me.pnlMsgInfo)
        Me.Name = "frmSmsSendNoMember"
        Me.Text = "비회원 메시지 전송"
        Me.Controls.SetChildIndex(Me.pnlMain, 0)
        Me.Controls.SetChildIndex(Me.btnOk, 0)
        Me.Controls.SetChildIndex(Me.btnCancel, 0)
        Me.Controls.SetChildIndex(Me.pnlMsgInfo, 0)
        Me.Controls.SetChildIndex(Me.pbUpload, 0)
        Me.pnlMain.ResumeLayout(False)
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlMsgInfo.ResumeLayout(False)
        Me.pnlMsgInfo.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents btnSenderList As RiverControl.RiverButton
    Friend WithEvents btnSmsRecharge As RiverControl.RiverButton
    Friend WithEvents cboSender As RiverControl.RiverCombo
    Friend WithEvents chkAdverTF As RiverControl.rcCheckBox
    Friend WithEvents Label1 As Label
    Friend WithEvents txtRemidInfo As Label
    Friend WithEvents dtpReserveDate As DateTimePicker
    Friend WithEvents dtpReserveTime As DateTimePicker
    Friend WithEvents Label5 As Label
    Friend WithEvents chkReserveTF As RiverControl.rcCheckBox
    Friend WithEvents Label2 As Label
    Friend WithEvents pnlMsgInfo As RiverControl.RiverPanel
    Friend WithEvents Label3 As Label
    Friend WithEvents txtUnMemberMobile As RiverControl.RiverTextBox
    Friend WithEvents txtUnMemberName As RiverControl.RiverTextBox
    Friend WithEvents Label15 As Label
    Friend WithEvents Panel4 As Panel
    Friend WithEvents txtTimeTableDesc As Label
    Friend WithEvents btnSavedMessage As RiverControl.RiverButton
    Friend WithEvents OpenFileDialog1 As OpenFileDialog
    Friend WithEvents Label6 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents RcDottedLine3 As RiverControl.rcDottedLine
    Friend WithEvents UcMsgBox1 As RenriLia.ucMsgBox
    Friend WithEvents pbUpload As ProgressBar
    Friend WithEvents clNoMoney As RiverControl.rcCommentLabel
End Class
