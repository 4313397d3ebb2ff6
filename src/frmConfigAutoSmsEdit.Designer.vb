<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmConfigAutoSmsEdit
    Inherits frm00ShowDialog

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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmConfigAutoSmsEdit))
        Me.cboSendTime = New RiverControl.RiverCombo()
        Me.txtSmsMessage = New System.Windows.Forms.TextBox()
        Me.cboReceiver = New RiverControl.RiverCombo()
        Me.txtSmsTypeDesc = New System.Windows.Forms.Label()
        Me.txtSmsTypeName = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.RcDottedLine1 = New RiverControl.rcDottedLine()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cboSender = New RiverControl.RiverCombo()
        Me.chkLmsTF = New RiverControl.rcCheckBox()
        Me.chkUseTF = New RiverControl.rcCheckBox()
        Me.lvMacro = New RiverControl.RiverLsitView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.RcCommentLabel2 = New RiverControl.rcCommentLabel()
        Me.RcCommentLabel3 = New RiverControl.rcCommentLabel()
        Me.txtRealTimeSmsType = New RiverControl.rcCommentLabel()
        Me.RiverPanel1 = New RiverControl.RiverPanel()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.RcCommentLabel1 = New RiverControl.rcCommentLabel()
        Me.chkReserveUrlTF = New RiverControl.rcCheckBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.btnRestoreDefault = New RiverControl.RiverButton()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.btnMmsImage = New RiverControl.RiverButton()
        Me.txtMmsImage = New RiverControl.RiverTextBox()
        Me.ProgressBar = New System.Windows.Forms.ProgressBar()
        Me.RcCommentLabel4 = New RiverControl.rcCommentLabel()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.txtSmsDiv = New System.Windows.Forms.Label()
        Me.pnlMain.SuspendLayout()
        CType(dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RiverPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(960, 664)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(848, 664)
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.txtSmsDiv)
        Me.pnlMain.Controls.Add(Me.RcCommentLabel4)
        Me.pnlMain.Controls.Add(Me.btnRestoreDefault)
        Me.pnlMain.Controls.Add(Me.RcCommentLabel1)
        Me.pnlMain.Controls.Add(Me.btnMmsImage)
        Me.pnlMain.Controls.Add(Me.chkReserveUrlTF)
        Me.pnlMain.Controls.Add(Me.Label6)
        Me.pnlMain.Controls.Add(Me.txtMmsImage)
        Me.pnlMain.Controls.Add(Me.txtRealTimeSmsType)
        Me.pnlMain.Controls.Add(Me.RcCommentLabel3)
        Me.pnlMain.Controls.Add(Me.Label11)
        Me.pnlMain.Controls.Add(Me.chkUseTF)
        Me.pnlMain.Controls.Add(Me.chkLmsTF)
        Me.pnlMain.Controls.Add(Me.cboSender)
        Me.pnlMain.Controls.Add(Me.Label4)
        Me.pnlMain.Controls.Add(Me.Label3)
        Me.pnlMain.Controls.Add(Me.cboSendTime)
        Me.pnlMain.Controls.Add(Me.Label1)
        Me.pnlMain.Controls.Add(Me.txtSmsMessage)
        Me.pnlMain.Controls.Add(Me.cboReceiver)
        Me.pnlMain.Controls.Add(Me.txtSmsTypeDesc)
        Me.pnlMain.Controls.Add(Me.txtSmsTypeName)
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Controls.Add(Me.RcDottedLine1)
        Me.pnlMain.Controls.Add(Me.Label10)
        Me.pnlMain.Controls.Add(Me.Label9)
        Me.pnlMain.Controls.Add(Me.Label7)
        Me.pnlMain.Controls.Add(Me.Label5)
        Me.pnlMain.Controls.Add(Me.Label2)
        Me.pnlMain.Size = New System.Drawing.Size(560, 648)
        '
        'cboSendTime
        '
        Me.cboSendTime.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboSendTime.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSendTime.fnSetDefaultTextColor = True
        Me.cboSendTime.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboSendTime.ItemHeight = 19
        Me.cboSendTime.Location = New System.Drawing.Point(120, 392)
        Me.cboSendTime.Name = "cboSendTime"
        Me.cboSendTime.Size = New System.Drawing.Size(184, 25)
        Me.cboSendTime.TabIndex = 18
        '
        'txtSmsMessage
        '
        Me.txtSmsMessage.AcceptsReturn = True
        Me.txtSmsMessage.Font = New System.Drawing.Font("맑은 고딕", 12.0!)
        Me.txtSmsMessage.Location = New System.Drawing.Point(120, 152)
        Me.txtSmsMessage.MaxLength = 1000
        Me.txtSmsMessage.Multiline = True
        Me.txtSmsMessage.Name = "txtSmsMessage"
        Me.txtSmsMessage.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtSmsMessage.Size = New System.Drawing.Size(432, 144)
        Me.txtSmsMessage.TabIndex = 9
        '
        'cboReceiver
        '
        Me.cboReceiver.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboReceiver.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboReceiver.fnSetDefaultTextColor = False
        Me.cboReceiver.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboReceiver.ItemHeight = 19
        Me.cboReceiver.Location = New System.Drawing.Point(120, 328)
        Me.cboReceiver.Name = "cboReceiver"
        Me.cboReceiver.Size = New System.Drawing.Size(184, 25)
        Me.cboReceiver.TabIndex = 14
        '
        'txtSmsTypeDesc
        '
        Me.txtSmsTypeDesc.BackColor = System.Drawing.Color.Transparent
        Me.txtSmsTypeDesc.ForeColor = System.Drawing.Color.Black
        Me.txtSmsTypeDesc.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtSmsTypeDesc.Location = New System.Drawing.Point(120, 72)
        Me.txtSmsTypeDesc.Name = "txtSmsTypeDesc"
        Me.txtSmsTypeDesc.Size = New System.Drawing.Size(432, 24)
        Me.txtSmsTypeDesc.TabIndex = 4
        Me.txtSmsTypeDesc.Text = " "
        Me.txtSmsTypeDesc.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtSmsTypeName
        '
        Me.txtSmsTypeName.BackColor = System.Drawing.Color.Transparent
        Me.txtSmsTypeName.ForeColor = System.Drawing.Color.Black
        Me.txtSmsTypeName.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtSmsTypeName.Location = New System.Drawing.Point(120, 40)
        Me.txtSmsTypeName.Name = "txtSmsTypeName"
        Me.txtSmsTypeName.Size = New System.Drawing.Size(432, 24)
        Me.txtSmsTypeName.TabIndex = 2
        Me.txtSmsTypeName.Text = " "
        Me.txtSmsTypeName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label14.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label14.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label14.Location = New System.Drawing.Point(8, 8)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(544, 23)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "자동 문자 설정"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label3.ForeColor = System.Drawing.Color.DimGray
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(8, 360)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(104, 24)
        Me.Label3.TabIndex = 15
        Me.Label3.Text = "발신 번호"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(8, 392)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 24)
        Me.Label1.TabIndex = 17
        Me.Label1.Text = "발송 시간"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RcDottedLine1
        '
        Me.RcDottedLine1.BackColor = System.Drawing.Color.Transparent
        Me.RcDottedLine1.BackgroundImage = CType(resources.GetObject("RcDottedLine1.BackgroundImage"), System.Drawing.Image)
        Me.RcDottedLine1.Location = New System.Drawing.Point(8, 104)
        Me.RcDottedLine1.Name = "RcDottedLine1"
        Me.RcDottedLine1.Size = New System.Drawing.Size(544, 9)
        Me.RcDottedLine1.TabIndex = 5
        Me.RcDottedLine1.TabStop = False
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label10.ForeColor = System.Drawing.Color.DimGray
        Me.Label10.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label10.Location = New System.Drawing.Point(8, 120)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(104, 24)
        Me.Label10.TabIndex = 6
        Me.Label10.Text = "사용"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label9.ForeColor = System.Drawing.Color.DimGray
        Me.Label9.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label9.Location = New System.Drawing.Point(8, 152)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(104, 24)
        Me.Label9.TabIndex = 8
        Me.Label9.Text = "발송 내용"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label7.ForeColor = System.Drawing.Color.DimGray
        Me.Label7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label7.Location = New System.Drawing.Point(8, 328)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(104, 24)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "발송 대상"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label5.ForeColor = System.Drawing.Color.DimGray
        Me.Label5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.Location = New System.Drawing.Point(8, 72)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(104, 24)
        Me.Label5.TabIndex = 3
        Me.Label5.Text = "설명"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.ForeColor = System.Drawing.Color.DimGray
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Location = New System.Drawing.Point(8, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(104, 24)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "항목"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label4.ForeColor = System.Drawing.Color.DimGray
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.Location = New System.Drawing.Point(8, 456)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(104, 24)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "장문 전송"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboSender
        '
        Me.cboSender.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboSender.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSender.fnSetDefaultTextColor = True
        Me.cboSender.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboSender.ItemHeight = 19
        Me.cboSender.Location = New System.Drawing.Point(120, 360)
        Me.cboSender.Name = "cboSender"
        Me.cboSender.Size = New System.Drawing.Size(184, 25)
        Me.cboSender.TabIndex = 16
        '
        'chkLmsTF
        '
        Me.chkLmsTF.BackColor = System.Drawing.Color.Transparent
        Me.chkLmsTF.Checked = True
        Me.chkLmsTF.EventEnabled = True
        Me.chkLmsTF.fnGetText = "장문 메시지 전송"
        Me.chkLmsTF.Location = New System.Drawing.Point(120, 456)
        Me.chkLmsTF.Name = "chkLmsTF"
        Me.chkLmsTF.Size = New System.Drawing.Size(288, 24)
        Me.chkLmsTF.TabIndex = 11
        '
        'chkUseTF
        '
        Me.chkUseTF.BackColor = System.Drawing.Color.Transparent
        Me.chkUseTF.Checked = True
        Me.chkUseTF.EventEnabled = True
        Me.chkUseTF.fnGetText = "사용"
        Me.chkUseTF.Location = New System.Drawing.Point(120, 120)
        Me.chkUseTF.Name = "chkUseTF"
        Me.chkUseTF.Size = New System.Drawing.Size(56, 24)
        Me.chkUseTF.TabIndex = 7
        '
        'lvMacro
        '
        Me.lvMacro.AllowColumnReorder = True
        Me.lvMacro.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lvMacro.AutoNoResult = False
        Me.lvMacro.AutoSort = True
        Me.lvMacro.AutoSortEndUpdate = True
        Me.lvMacro.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2})
        Me.lvMacro.fnSetColumnSizeSaveTF = True
        Me.lvMacro.fnSetCopyTF = True
        Me.lvMacro.fnSetDelTF = True
        Me.lvMacro.fnUseFilterTF = False
        Me.lvMacro.FullRowSelect = True
        Me.lvMacro.GridLines = True
        Me.lvMacro.HideSelection = False
        Me.lvMacro.Location = New System.Drawing.Point(8, 64)
        Me.lvMacro.MultiSelect = False
        Me.lvMacro.Name = "lvMacro"
        Me.lvMacro.Size = New System.Drawing.Size(472, 544)
        Me.lvMacro.TabIndex = 21
        Me.lvMacro.UseCompatibleStateImageBehavior = False
        Me.lvMacro.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "매크로"
        Me.ColumnHeader1.Width = 150
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "설명"
        Me.ColumnHeader2.Width = 300
        '
        'RcCommentLabel2
        '
        Me.RcCommentLabel2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.RcCommentLabel2.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel2.fnSetText = "문자 항목별로 작동하지 않는 매크로가 있으니 테스트를 해보시기 바랍니다."
        Me.RcCommentLabel2.Location = New System.Drawing.Point(8, 616)
        Me.RcCommentLabel2.Name = "RcCommentLabel2"
        Me.RcCommentLabel2.Size = New System.Drawing.Size(472, 24)
        Me.RcCommentLabel2.TabIndex = 23
        '
        'RcCommentLabel3
        '
        Me.RcCommentLabel3.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel3.fnSetText = "단문 메시지 전송시 긴 내용은 일부 소실될 수 있습니다."
        Me.RcCommentLabel3.Location = New System.Drawing.Point(120, 488)
        Me.RcCommentLabel3.Name = "RcCommentLabel3"
        Me.RcCommentLabel3.Size = New System.Drawing.Size(432, 24)
        Me.RcCommentLabel3.TabIndex = 12
        '
        'txtRealTimeSmsType
        '
        Me.txtRealTimeSmsType.BackColor = System.Drawing.Color.Transparent
        Me.txtRealTimeSmsType.fnSetText = "해당 이벤트 발생시 즉시 전송됩니다."
        Me.txtRealTimeSmsType.Location = New System.Drawing.Point(120, 424)
        Me.txtRealTimeSmsType.Name = "txtRealTimeSmsType"
        Me.txtRealTimeSmsType.Size = New System.Drawing.Size(432, 24)
        Me.txtRealTimeSmsType.TabIndex = 19
        '
        'RiverPanel1
        '
        Me.RiverPanel1.Controls.Add(Me.Label22)
        Me.RiverPanel1.Controls.Add(Me.Label8)
        Me.RiverPanel1.Controls.Add(Me.RcCommentLabel2)
        Me.RiverPanel1.Controls.Add(Me.lvMacro)
        Me.RiverPanel1.fnSetDiameter = 0
        Me.RiverPanel1.fnSetGradientColor = System.Drawing.Color.Honeydew
        Me.RiverPanel1.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.RiverPanel1.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.RiverPanel1.Location = New System.Drawing.Point(576, 8)
        Me.RiverPanel1.Name = "RiverPanel1"
        Me.RiverPanel1.Size = New System.Drawing.Size(488, 648)
        Me.RiverPanel1.TabIndex = 3
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.DimGray
        Me.Label22.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label22.Location = New System.Drawing.Point(8, 32)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(376, 23)
        Me.Label22.TabIndex = 22
        Me.Label22.Text = "매크로는 전송 시점에 실제 해당 내용으로 치환됩니다."
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label8.ForeColor = System.Drawing.Color.MediumSeaGreen
        Me.Label8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label8.Location = New System.Drawing.Point(8, 8)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(376, 23)
        Me.Label8.TabIndex = 1
        Me.Label8.Text = "매크로"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RcCommentLabel1
        '
        Me.RcCommentLabel1.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel1.fnSetText = "외부 예약 사용시 회원 확인용 URL 발송이 가능합니다."
        Me.RcCommentLabel1.Location = New System.Drawing.Point(120, 616)
        Me.RcCommentLabel1.Name = "RcCommentLabel1"
        Me.RcCommentLabel1.Size = New System.Drawing.Size(432, 24)
        Me.RcCommentLabel1.TabIndex = 22
        '
        'chkReserveUrlTF
        '
        Me.chkReserveUrlTF.BackColor = System.Drawing.Color.Transparent
        Me.chkReserveUrlTF.Checked = True
        Me.chkReserveUrlTF.EventEnabled = True
        Me.chkReserveUrlTF.fnGetText = "예약 확인 URL 첨부"
        Me.chkReserveUrlTF.Location = New System.Drawing.Point(120, 584)
        Me.chkReserveUrlTF.Name = "chkReserveUrlTF"
        Me.chkReserveUrlTF.Size = New System.Drawing.Size(288, 24)
        Me.chkReserveUrlTF.TabIndex = 21
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label6.ForeColor = System.Drawing.Color.DimGray
        Me.Label6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label6.Location = New System.Drawing.Point(8, 584)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(104, 24)
        Me.Label6.TabIndex = 20
        Me.Label6.Text = "옵션"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnRestoreDefault
        '
        Me.btnRestoreDefault.ForeColor = System.Drawing.Color.Black
        Me.btnRestoreDefault.Location = New System.Drawing.Point(464, 328)
        Me.btnRestoreDefault.Name = "btnRestoreDefault"
        Me.btnRestoreDefault.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Blue_GrayFont
        Me.btnRestoreDefault.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnRestoreDefault.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnRestoreDefault.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnRestoreDefault.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnRestoreDefault.SetFocusMark = True
        Me.btnRestoreDefault.SetImageXGap = 0
        Me.btnRestoreDefault.SetImageYGap = 0
        Me.btnRestoreDefault.SetLeftRounding = True
        Me.btnRestoreDefault.SetOnOff = True
        Me.btnRestoreDefault.SetRightRounding = True
        Me.btnRestoreDefault.SetSubTextMode = False
        Me.btnRestoreDefault.SetXGap = 0
        Me.btnRestoreDefault.SetYGap = 0
        Me.btnRestoreDefault.Size = New System.Drawing.Size(88, 24)
        Me.btnRestoreDefault.TabIndex = 23
        Me.btnRestoreDefault.Text = "기본값 복구"
        Me.btnRestoreDefault.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label11.ForeColor = System.Drawing.Color.DimGray
        Me.Label11.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label11.Location = New System.Drawing.Point(8, 520)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(104, 24)
        Me.Label11.TabIndex = 24
        Me.Label11.Text = "이미지 첨부"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnMmsImage
        '
        Me.btnMmsImage.ForeColor = System.Drawing.Color.Black
        Me.btnMmsImage.Location = New System.Drawing.Point(464, 520)
        Me.btnMmsImage.Name = "btnMmsImage"
        Me.btnMmsImage.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Blue_GrayFont
        Me.btnMmsImage.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMmsImage.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMmsImage.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMmsImage.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMmsImage.SetFocusMark = True
        Me.btnMmsImage.SetImageXGap = 0
        Me.btnMmsImage.SetImageYGap = 0
        Me.btnMmsImage.SetLeftRounding = True
        Me.btnMmsImage.SetOnOff = True
        Me.btnMmsImage.SetRightRounding = True
        Me.btnMmsImage.SetSubTextMode = False
        Me.btnMmsImage.SetXGap = 0
        Me.btnMmsImage.SetYGap = 0
        Me.btnMmsImage.Size = New System.Drawing.Size(88, 24)
        Me.btnMmsImage.TabIndex = 53
        Me.btnMmsImage.Text = "불러오기"
        Me.btnMmsImage.UseVisualStyleBackColor = True
        '
        'txtMmsImage
        '
        Me.txtMmsImage.BackColor = System.Drawing.Color.White
        Me.txtMmsImage.ForeColor = System.Drawing.Color.Black
        Me.txtMmsImage.Location = New System.Drawing.Point(120, 520)
        Me.txtMmsImage.MaxLength = 20
        Me.txtMmsImage.Name = "txtMmsImage"
        Me.txtMmsImage.ReadOnly = True
        Me.txtMmsImage.SetBackColor = System.Drawing.Color.White
        Me.txtMmsImage.SetBackColorChange = True
        Me.txtMmsImage.SetEnterToTabTF = False
        Me.txtMmsImage.SetForeColor = System.Drawing.Color.Black
        Me.txtMmsImage.SetInputAutoComma = False
        Me.txtMmsImage.SetInputDecimalPoint = False
        Me.txtMmsImage.SetInputMinus = False
        Me.txtMmsImage.SetInputNumber = False
        Me.txtMmsImage.SetInputPlus = False
        Me.txtMmsImage.Size = New System.Drawing.Size(336, 25)
        Me.txtMmsImage.TabIndex = 52
        Me.txtMmsImage.TextDefault = ""
        '
        'ProgressBar
        '
        Me.ProgressBar.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ProgressBar.Location = New System.Drawing.Point(0, 700)
        Me.ProgressBar.Name = "ProgressBar"
        Me.ProgressBar.Size = New System.Drawing.Size(1072, 4)
        Me.ProgressBar.TabIndex = 43
        Me.ProgressBar.Visible = False
        '
        'RcCommentLabel4
        '
        Me.RcCommentLabel4.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel4.fnSetText = "이미지 첨부시 멀티미디어 메시지 요금이 부가됩니다."
        Me.RcCommentLabel4.Location = New System.Drawing.Point(120, 552)
        Me.RcCommentLabel4.Name = "RcCommentLabel4"
        Me.RcCommentLabel4.Size = New System.Drawing.Size(432, 24)
        Me.RcCommentLabel4.TabIndex = 54
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "jpg 파일|*.jpg"
        Me.OpenFileDialog1.Title = "파일 선택"
        '
        'txtSmsDiv
        '
        Me.txtSmsDiv.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtSmsDiv.BackColor = System.Drawing.Color.Transparent
        Me.txtSmsDiv.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtSmsDiv.ForeColor = System.Drawing.Color.SteelBlue
        Me.txtSmsDiv.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtSmsDiv.Location = New System.Drawing.Point(120, 296)
        Me.txtSmsDiv.Name = "txtSmsDiv"
        Me.txtSmsDiv.Size = New System.Drawing.Size(136, 24)
        Me.txtSmsDiv.TabIndex = 65
        Me.txtSmsDiv.Text = "단문"
        Me.txtSmsDiv.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmConfigAutoSmsEdit
        '
        Me.ClientSize = New System.Drawing.Size(1072, 704)
        Me.Controls.Add(Me.ProgressBar)
        Me.Controls.Add(Me.RiverPanel1)
        Me.Name = "frmConfigAutoSmsEdit"
        Me.Text = "자동 문자 설정"
        Me.Controls.SetChildIndex(Me.pnlMain, 0)
        Me.Controls.SetChildIndex(Me.btnOk, 0)
        Me.Controls.SetChildIndex(Me.btnCancel, 0)
        Me.Controls.SetChildIndex(Me.RiverPanel1, 0)
        Me.Controls.SetChildIndex(Me.ProgressBar, 0)
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RiverPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label3 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents txtSmsMessage As TextBox
    Friend WithEvents txtSmsTypeDesc As Label
    Friend WithEvents txtSmsTypeName As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents RcDottedLine1 As RiverControl.rcDottedLine
    Friend WithEvents Label10 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents chkLmsTF As RiverControl.rcCheckBox
    Friend WithEvents chkUseTF As RiverControl.rcCheckBox
    Friend WithEvents cboSendTime As RiverControl.RiverCombo
    Friend WithEvents cboReceiver As RiverControl.RiverCombo
    Friend WithEvents cboSender As RiverControl.RiverCombo
    Friend WithEvents lvMacro As RiverControl.RiverLsitView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents txtRealTimeSmsType As RiverControl.rcCommentLabel
    Friend WithEvents RcCommentLabel3 As RiverControl.rcCommentLabel
    Friend WithEvents RcCommentLabel2 As RiverControl.rcCommentLabel
    Friend WithEvents RiverPanel1 As RiverControl.RiverPanel
    Friend WithEvents Label8 As Label
    Friend WithEvents Label22 As Label
    Friend WithEvents RcCommentLabel1 As RiverControl.rcCommentLabel
    Friend WithEvents chkReserveUrlTF As RiverControl.rcCheckBox
    Friend WithEvents Label6 As Label
    Friend WithEvents btnRestoreDefault As RiverControl.RiverButton
    Friend WithEvents Label11 As Label
    Friend WithEvents btnMmsImage As RiverControl.RiverButton
    Friend WithEvents txtMmsImage As RiverControl.RiverTextBox
    Friend WithEvents RcCommentLabel4 As RiverControl.rcCommentLabel
    Friend WithEvents ProgressBar As System.Windows.Forms.ProgressBar
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents txtSmsDiv As Label
End Class
