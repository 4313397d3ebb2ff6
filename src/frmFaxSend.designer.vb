<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFaxSend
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmFaxSend))
        Me.cboFaxSender = New RiverControl.RiverCombo()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtRemidInfo = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.dtpReserveDate = New System.Windows.Forms.DateTimePicker()
        Me.dtpReserveTime = New System.Windows.Forms.DateTimePicker()
        Me.btnAttachImage = New RiverControl.RiverButton()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.chkReserveTF = New RiverControl.rcCheckBox()
        Me.btnSmsRecharge = New RiverControl.RiverButton()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtFaxTitle = New RiverControl.RiverTextBox()
        Me.RiverPanel1 = New RiverControl.RiverPanel()
        Me.txtErrorMsg = New RiverControl.RiverTextBox()
        Me.picMmsImage = New System.Windows.Forms.PictureBox()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ProgressBar = New System.Windows.Forms.ProgressBar()
        Me.pnlTarget = New RiverControl.RiverPanel()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.cboSmsSender = New RiverControl.RiverCombo()
        Me.RcDottedLine2 = New RiverControl.rcDottedLine()
        Me.txtSmsMessage = New RiverControl.RiverTextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.chkSmsSendTF = New RiverControl.rcCheckBox()
        Me.txtFaxNum = New RiverControl.RiverTextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtMemberName = New RiverControl.RiverTextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RiverPanel1.SuspendLayout()
        CType(Me.picMmsImage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlTarget.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(592, 432)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(480, 432)
        Me.btnOk.Text = "팩스 전송"
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.RiverPanel1)
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Controls.Add(Me.btnAttachImage)
        Me.pnlMain.Size = New System.Drawing.Size(312, 416)
        '
        'cboFaxSender
        '
        Me.cboFaxSender.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboFaxSender.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboFaxSender.fnSetDefaultTextColor = True
        Me.cboFaxSender.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.cboFaxSender.FormattingEnabled = True
        Me.cboFaxSender.ItemHeight = 19
        Me.cboFaxSender.Location = New System.Drawing.Point(120, 136)
        Me.cboFaxSender.Name = "cboFaxSender"
        Me.cboFaxSender.Size = New System.Drawing.Size(240, 25)
        Me.cboFaxSender.TabIndex = 11
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(8, 200)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 24)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "충전 잔액"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtRemidInfo
        '
        Me.txtRemidInfo.BackColor = System.Drawing.Color.Transparent
        Me.txtRemidInfo.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtRemidInfo.ForeColor = System.Drawing.Color.SteelBlue
        Me.txtRemidInfo.Location = New System.Drawing.Point(120, 200)
        Me.txtRemidInfo.Name = "txtRemidInfo"
        Me.txtRemidInfo.Size = New System.Drawing.Size(184, 24)
        Me.txtRemidInfo.TabIndex = 5
        Me.txtRemidInfo.Text = "0원"
        Me.txtRemidInfo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label14.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label14.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label14.Location = New System.Drawing.Point(8, 8)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(296, 23)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "팩스 전송"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'dtpReserveDate
        '
        Me.dtpReserveDate.Enabled = False
        Me.dtpReserveDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpReserveDate.Location = New System.Drawing.Point(144, 168)
        Me.dtpReserveDate.Name = "dtpReserveDate"
        Me.dtpReserveDate.Size = New System.Drawing.Size(88, 25)
        Me.dtpReserveDate.TabIndex = 14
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
        Me.dtpReserveTime.TabIndex = 15
        '
        'btnAttachImage
        '
        Me.btnAttachImage.BackColor = System.Drawing.Color.White
        Me.btnAttachImage.ForeColor = System.Drawing.Color.Black
        Me.btnAttachImage.Location = New System.Drawing.Point(8, 384)
        Me.btnAttachImage.Name = "btnAttachImage"
        Me.btnAttachImage.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.MemberMap
        Me.btnAttachImage.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnAttachImage.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnAttachImage.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnAttachImage.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnAttachImage.SetFocusMark = True
        Me.btnAttachImage.SetImageXGap = 0
        Me.btnAttachImage.SetImageYGap = 0
        Me.btnAttachImage.SetLeftRounding = True
        Me.btnAttachImage.SetOnOff = True
        Me.btnAttachImage.SetRightRounding = True
        Me.btnAttachImage.SetSubTextMode = False
        Me.btnAttachImage.SetXGap = 0
        Me.btnAttachImage.SetYGap = 0
        Me.btnAttachImage.Size = New System.Drawing.Size(296, 24)
        Me.btnAttachImage.TabIndex = 2
        Me.btnAttachImage.Text = "파일 첨부"
        Me.btnAttachImage.UseVisualStyleBackColor = False
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label5.ForeColor = System.Drawing.Color.DimGray
        Me.Label5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.Location = New System.Drawing.Point(8, 136)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(104, 24)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "발신 번호"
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
        Me.chkReserveTF.Size = New System.Drawing.Size(56, 23)
        Me.chkReserveTF.TabIndex = 13
        '
        'btnSmsRecharge
        '
        Me.btnSmsRecharge.BackColor = System.Drawing.Color.White
        Me.btnSmsRecharge.ForeColor = System.Drawing.Color.Black
        Me.btnSmsRecharge.Location = New System.Drawing.Point(240, 200)
        Me.btnSmsRecharge.Name = "btnSmsRecharge"
        Me.btnSmsRecharge.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.MemberMap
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
        Me.btnSmsRecharge.Size = New System.Drawing.Size(120, 24)
        Me.btnSmsRecharge.TabIndex = 18
        Me.btnSmsRecharge.Text = "충전 신청"
        Me.btnSmsRecharge.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.ForeColor = System.Drawing.Color.DimGray
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Location = New System.Drawing.Point(8, 104)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(104, 24)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "팩스 제목"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtFaxTitle
        '
        Me.txtFaxTitle.BackColor = System.Drawing.Color.White
        Me.txtFaxTitle.ForeColor = System.Drawing.Color.Black
        Me.txtFaxTitle.Location = New System.Drawing.Point(120, 104)
        Me.txtFaxTitle.MaxLength = 40
        Me.txtFaxTitle.Name = "txtFaxTitle"
        Me.txtFaxTitle.SetBackColor = System.Drawing.Color.White
        Me.txtFaxTitle.SetBackColorChange = True
        Me.txtFaxTitle.SetEnterToTabTF = False
        Me.txtFaxTitle.SetForeColor = System.Drawing.Color.Black
        Me.txtFaxTitle.SetInputAutoComma = False
        Me.txtFaxTitle.SetInputDecimalPoint = False
        Me.txtFaxTitle.SetInputMinus = False
        Me.txtFaxTitle.SetInputNumber = False
        Me.txtFaxTitle.SetInputPlus = False
        Me.txtFaxTitle.Size = New System.Drawing.Size(240, 25)
        Me.txtFaxTitle.TabIndex = 7
        Me.txtFaxTitle.TextDefault = ""
        '
        'RiverPanel1
        '
        Me.RiverPanel1.Controls.Add(Me.txtErrorMsg)
        Me.RiverPanel1.Controls.Add(Me.picMmsImage)
        Me.RiverPanel1.fnSetDiameter = 0
        Me.RiverPanel1.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.RiverPanel1.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.RiverPanel1.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.RiverPanel1.Location = New System.Drawing.Point(8, 40)
        Me.RiverPanel1.Name = "RiverPanel1"
        Me.RiverPanel1.Padding = New System.Windows.Forms.Padding(1)
        Me.RiverPanel1.Size = New System.Drawing.Size(296, 336)
        Me.RiverPanel1.TabIndex = 1
        '
        'txtErrorMsg
        '
        Me.txtErrorMsg.AcceptsReturn = True
        Me.txtErrorMsg.BackColor = System.Drawing.Color.White
        Me.txtErrorMsg.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtErrorMsg.Dock = System.Windows.Forms.DockStyle.Top
        Me.txtErrorMsg.ForeColor = System.Drawing.Color.Black
        Me.txtErrorMsg.Location = New System.Drawing.Point(1, 1)
        Me.txtErrorMsg.MaxLength = 40
        Me.txtErrorMsg.Multiline = True
        Me.txtErrorMsg.Name = "txtErrorMsg"
        Me.txtErrorMsg.SetBackColor = System.Drawing.Color.White
        Me.txtErrorMsg.SetBackColorChange = True
        Me.txtErrorMsg.SetEnterToTabTF = False
        Me.txtErrorMsg.SetForeColor = System.Drawing.Color.Black
        Me.txtErrorMsg.SetInputAutoComma = False
        Me.txtErrorMsg.SetInputDecimalPoint = False
        Me.txtErrorMsg.SetInputMinus = False
        Me.txtErrorMsg.SetInputNumber = False
        Me.txtErrorMsg.SetInputPlus = False
        Me.txtErrorMsg.Size = New System.Drawing.Size(294, 167)
        Me.txtErrorMsg.TabIndex = 0
        Me.txtErrorMsg.TextDefault = ""
        Me.txtErrorMsg.Visible = False
        '
        'picMmsImage
        '
        Me.picMmsImage.BackColor = System.Drawing.Color.White
        Me.picMmsImage.Dock = System.Windows.Forms.DockStyle.Fill
        Me.picMmsImage.Location = New System.Drawing.Point(1, 1)
        Me.picMmsImage.Name = "picMmsImage"
        Me.picMmsImage.Size = New System.Drawing.Size(294, 334)
        Me.picMmsImage.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picMmsImage.TabIndex = 34
        Me.picMmsImage.TabStop = False
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "이미지 파일|*.jpg;"
        Me.OpenFileDialog1.Title = "이미지 선택"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label4.ForeColor = System.Drawing.Color.DimGray
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.Location = New System.Drawing.Point(8, 168)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(104, 24)
        Me.Label4.TabIndex = 12
        Me.Label4.Text = "예약 전송"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ProgressBar
        '
        Me.ProgressBar.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ProgressBar.Location = New System.Drawing.Point(0, 468)
        Me.ProgressBar.Name = "ProgressBar"
        Me.ProgressBar.Size = New System.Drawing.Size(704, 4)
        Me.ProgressBar.TabIndex = 6
        Me.ProgressBar.Value = 40
        Me.ProgressBar.Visible = False
        '
        'pnlTarget
        '
        Me.pnlTarget.Controls.Add(Me.Label10)
        Me.pnlTarget.Controls.Add(Me.cboSmsSender)
        Me.pnlTarget.Controls.Add(Me.RcDottedLine2)
        Me.pnlTarget.Controls.Add(Me.txtSmsMessage)
        Me.pnlTarget.Controls.Add(Me.Label3)
        Me.pnlTarget.Controls.Add(Me.Label9)
        Me.pnlTarget.Controls.Add(Me.chkSmsSendTF)
        Me.pnlTarget.Controls.Add(Me.btnSmsRecharge)
        Me.pnlTarget.Controls.Add(Me.dtpReserveDate)
        Me.pnlTarget.Controls.Add(Me.txtFaxNum)
        Me.pnlTarget.Controls.Add(Me.Label8)
        Me.pnlTarget.Controls.Add(Me.txtMemberName)
        Me.pnlTarget.Controls.Add(Me.Label1)
        Me.pnlTarget.Controls.Add(Me.txtRemidInfo)
        Me.pnlTarget.Controls.Add(Me.Label7)
        Me.pnlTarget.Controls.Add(Me.Label6)
        Me.pnlTarget.Controls.Add(Me.chkReserveTF)
        Me.pnlTarget.Controls.Add(Me.Label4)
        Me.pnlTarget.Controls.Add(Me.Label5)
        Me.pnlTarget.Controls.Add(Me.dtpReserveTime)
        Me.pnlTarget.Controls.Add(Me.cboFaxSender)
        Me.pnlTarget.Controls.Add(Me.txtFaxTitle)
        Me.pnlTarget.Controls.Add(Me.Label2)
        Me.pnlTarget.fnSetDiameter = 0
        Me.pnlTarget.fnSetGradientColor = System.Drawing.Color.Honeydew
        Me.pnlTarget.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.pnlTarget.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.pnlTarget.Location = New System.Drawing.Point(328, 8)
        Me.pnlTarget.Name = "pnlTarget"
        Me.pnlTarget.Size = New System.Drawing.Size(368, 416)
        Me.pnlTarget.TabIndex = 7
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label10.ForeColor = System.Drawing.Color.DimGray
        Me.Label10.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label10.Location = New System.Drawing.Point(8, 384)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(104, 24)
        Me.Label10.TabIndex = 64
        Me.Label10.Text = "발신 번호"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboSmsSender
        '
        Me.cboSmsSender.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboSmsSender.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSmsSender.fnSetDefaultTextColor = True
        Me.cboSmsSender.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.cboSmsSender.FormattingEnabled = True
        Me.cboSmsSender.ItemHeight = 19
        Me.cboSmsSender.Location = New System.Drawing.Point(120, 384)
        Me.cboSmsSender.Name = "cboSmsSender"
        Me.cboSmsSender.Size = New System.Drawing.Size(240, 25)
        Me.cboSmsSender.TabIndex = 65
        '
        'RcDottedLine2
        '
        Me.RcDottedLine2.BackColor = System.Drawing.Color.Transparent
        Me.RcDottedLine2.BackgroundImage = CType(resources.GetObject("RcDottedLine2.BackgroundImage"), System.Drawing.Image)
        Me.RcDottedLine2.Location = New System.Drawing.Point(8, 232)
        Me.RcDottedLine2.Name = "RcDottedLine2"
        Me.RcDottedLine2.Size = New System.Drawing.Size(352, 9)
        Me.RcDottedLine2.TabIndex = 63
        Me.RcDottedLine2.TabStop = False
        '
        'txtSmsMessage
        '
        Me.txtSmsMessage.AcceptsReturn = True
        Me.txtSmsMessage.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtSmsMessage.BackColor = System.Drawing.Color.White
        Me.txtSmsMessage.ForeColor = System.Drawing.Color.Black
        Me.txtSmsMessage.Location = New System.Drawing.Point(120, 280)
        Me.txtSmsMessage.MaxLength = 1000
        Me.txtSmsMessage.Multiline = True
        Me.txtSmsMessage.Name = "txtSmsMessage"
        Me.txtSmsMessage.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtSmsMessage.SetBackColor = System.Drawing.Color.White
        Me.txtSmsMessage.SetBackColorChange = True
        Me.txtSmsMessage.SetEnterToTabTF = False
        Me.txtSmsMessage.SetForeColor = System.Drawing.Color.Black
        Me.txtSmsMessage.SetInputAutoComma = False
        Me.txtSmsMessage.SetInputDecimalPoint = False
        Me.txtSmsMessage.SetInputMinus = False
        Me.txtSmsMessage.SetInputNumber = False
        Me.txtSmsMessage.SetInputPlus = False
        Me.txtSmsMessage.Size = New System.Drawing.Size(240, 96)
        Me.txtSmsMessage.TabIndex = 62
        Me.txtSmsMessage.TextDefault = ""
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label3.ForeColor = System.Drawing.Color.DimGray
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(8, 280)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(104, 24)
        Me.Label3.TabIndex = 61
        Me.Label3.Text = "문자 메시지"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label9.ForeColor = System.Drawing.Color.DimGray
        Me.Label9.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label9.Location = New System.Drawing.Point(8, 248)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(104, 24)
        Me.Label9.TabIndex = 59
        Me.Label9.Text = "문자 알림"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkSmsSendTF
        '
        Me.chkSmsSendTF.BackColor = System.Drawing.Color.Transparent
        Me.chkSmsSendTF.Checked = True
        Me.chkSmsSendTF.EventEnabled = True
        Me.chkSmsSendTF.fnGetText = "문자 알림 전송"
        Me.chkSmsSendTF.Location = New System.Drawing.Point(120, 248)
        Me.chkSmsSendTF.Name = "chkSmsSendTF"
        Me.chkSmsSendTF.Size = New System.Drawing.Size(144, 24)
        Me.chkSmsSendTF.TabIndex = 60
        '
        'txtFaxNum
        '
        Me.txtFaxNum.BackColor = System.Drawing.Color.White
        Me.txtFaxNum.ForeColor = System.Drawing.Color.Black
        Me.txtFaxNum.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtFaxNum.Location = New System.Drawing.Point(120, 72)
        Me.txtFaxNum.MaxLength = 20
        Me.txtFaxNum.Name = "txtFaxNum"
        Me.txtFaxNum.SetBackColor = System.Drawing.Color.White
        Me.txtFaxNum.SetBackColorChange = True
        Me.txtFaxNum.SetEnterToTabTF = False
        Me.txtFaxNum.SetForeColor = System.Drawing.Color.Black
        Me.txtFaxNum.SetInputAutoComma = False
        Me.txtFaxNum.SetInputDecimalPoint = False
        Me.txtFaxNum.SetInputMinus = False
        Me.txtFaxNum.SetInputNumber = True
        Me.txtFaxNum.SetInputPlus = False
        Me.txtFaxNum.Size = New System.Drawing.Size(240, 25)
        Me.txtFaxNum.TabIndex = 23
        Me.txtFaxNum.TextDefault = ""
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label8.ForeColor = System.Drawing.Color.DimGray
        Me.Label8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label8.Location = New System.Drawing.Point(8, 72)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(104, 24)
        Me.Label8.TabIndex = 22
        Me.Label8.Text = "팩스 번호"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMemberName
        '
        Me.txtMemberName.BackColor = System.Drawing.Color.White
        Me.txtMemberName.ForeColor = System.Drawing.Color.Black
        Me.txtMemberName.Location = New System.Drawing.Point(120, 40)
        Me.txtMemberName.MaxLength = 20
        Me.txtMemberName.Name = "txtMemberName"
        Me.txtMemberName.SetBackColor = System.Drawing.Color.White
        Me.txtMemberName.SetBackColorChange = True
        Me.txtMemberName.SetEnterToTabTF = False
        Me.txtMemberName.SetForeColor = System.Drawing.Color.Black
        Me.txtMemberName.SetInputAutoComma = False
        Me.txtMemberName.SetInputDecimalPoint = False
        Me.txtMemberName.SetInputMinus = False
        Me.txtMemberName.SetInputNumber = False
        Me.txtMemberName.SetInputPlus = False
        Me.txtMemberName.Size = New System.Drawing.Size(240, 25)
        Me.txtMemberName.TabIndex = 21
        Me.txtMemberName.TextDefault = ""
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label7.ForeColor = System.Drawing.Color.DimGray
        Me.Label7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label7.Location = New System.Drawing.Point(8, 40)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(104, 24)
        Me.Label7.TabIndex = 20
        Me.Label7.Text = "이름"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label6.ForeColor = System.Drawing.Color.MediumSeaGreen
        Me.Label6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label6.Location = New System.Drawing.Point(8, 8)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(344, 23)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "팩스 전송 정보"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmFaxSend
        '
        Me.ClientSize = New System.Drawing.Size(704, 472)
        Me.Controls.Add(Me.pnlTarget)
        Me.Controls.Add(Me.ProgressBar)
        Me.Name = "frmFaxSend"
        Me.Text = "팩스 전송"
        Me.Controls.SetChildIndex(Me.pnlMain, 0)
        Me.Controls.SetChildIndex(Me.btnOk, 0)
        Me.Controls.SetChildIndex(Me.btnCancel, 0)
        Me.Controls.SetChildIndex(Me.ProgressBar, 0)
        Me.Controls.SetChildIndex(Me.pnlTarget, 0)
        Me.pnlMain.ResumeLayout(False)
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RiverPanel1.ResumeLayout(False)
        Me.RiverPanel1.PerformLayout()
        CType(Me.picMmsImage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlTarget.ResumeLayout(False)
        Me.pnlTarget.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtRemidInfo As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents dtpReserveDate As Windows.Forms.DateTimePicker
    Friend WithEvents dtpReserveTime As Windows.Forms.DateTimePicker
    Friend WithEvents btnAttachImage As RiverControl.RiverButton
    Friend WithEvents Label5 As Label
    Friend WithEvents chkReserveTF As RiverControl.rcCheckBox
    Friend WithEvents Label2 As Label
    Friend WithEvents btnSmsRecharge As RiverControl.RiverButton
    Friend WithEvents RiverPanel1 As RiverControl.RiverPanel
    Friend WithEvents txtErrorMsg As RiverControl.RiverTextBox
    Friend WithEvents picMmsImage As PictureBox
    Friend WithEvents txtFaxTitle As RiverControl.RiverTextBox
    Friend WithEvents OpenFileDialog1 As OpenFileDialog
    Friend WithEvents cboFaxSender As RiverControl.RiverCombo
    Friend WithEvents Label4 As Label
    Friend WithEvents ProgressBar As Windows.Forms.ProgressBar
    Friend WithEvents pnlTarget As RiverControl.RiverPanel
    Friend WithEvents Label6 As Label
    Friend WithEvents txtFaxNum As RiverControl.RiverTextBox
    Friend WithEvents Label8 As Label
    Friend WithEvents txtMemberName As RiverControl.RiverTextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents txtSmsMessage As RiverControl.RiverTextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents chkSmsSendTF As RiverControl.rcCheckBox
    Friend WithEvents RcDottedLine2 As RiverControl.rcDottedLine
    Friend WithEvents Label10 As Label
    Friend WithEvents cboSmsSender As RiverControl.RiverCombo
End Class
