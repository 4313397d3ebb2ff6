<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSmsSendExcel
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSmsSendExcel))
        Me.btnLoad = New RiverControl.RiverButton()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.UcMsgBox1 = New RenriLia.ucMsgBox()
        Me.pnlMsgInfo = New RiverControl.RiverPanel()
        Me.cboExcelColumnName = New RiverControl.RiverCombo()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.btnSavedMessage = New RiverControl.RiverButton()
        Me.chkDelayTF = New RiverControl.rcCheckBox()
        Me.clNoMoney = New RiverControl.rcCommentLabel()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtMemberCount = New System.Windows.Forms.Label()
        Me.cboExcelColumnMobile = New RiverControl.RiverCombo()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cboExcelSheet = New RiverControl.RiverCombo()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.RcDottedLine3 = New RiverControl.rcDottedLine()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.txtTimeTableDesc = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.btnSenderList = New RiverControl.RiverButton()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.dtpReserveTime = New System.Windows.Forms.DateTimePicker()
        Me.dtpReserveDate = New System.Windows.Forms.DateTimePicker()
        Me.btnSmsRecharge = New RiverControl.RiverButton()
        Me.chkAdverTF = New RiverControl.rcCheckBox()
        Me.cboSender = New RiverControl.RiverCombo()
        Me.txtRemidInfo = New System.Windows.Forms.Label()
        Me.chkReserveTF = New RiverControl.rcCheckBox()
        Me.btnExcelError = New RiverControl.RiverButton()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.pbUpload = New System.Windows.Forms.ProgressBar()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlMsgInfo.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(648, 488)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(472, 488)
        Me.btnOk.Size = New System.Drawing.Size(168, 32)
        Me.btnOk.Text = "메시지 전송"
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.UcMsgBox1)
        Me.pnlMain.Size = New System.Drawing.Size(368, 472)
        '
        'btnLoad
        '
        Me.btnLoad.BackColor = System.Drawing.Color.White
        Me.btnLoad.ForeColor = System.Drawing.Color.Black
        Me.btnLoad.Location = New System.Drawing.Point(120, 72)
        Me.btnLoad.Name = "btnLoad"
        Me.btnLoad.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Green1
        Me.btnLoad.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnLoad.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnLoad.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnLoad.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnLoad.SetFocusMark = True
        Me.btnLoad.SetImageXGap = 0
        Me.btnLoad.SetImageYGap = 0
        Me.btnLoad.SetLeftRounding = True
        Me.btnLoad.SetOnOff = True
        Me.btnLoad.SetRightRounding = True
        Me.btnLoad.SetSubTextMode = False
        Me.btnLoad.SetXGap = 0
        Me.btnLoad.SetYGap = 0
        Me.btnLoad.Size = New System.Drawing.Size(240, 24)
        Me.btnLoad.TabIndex = 12
        Me.btnLoad.Text = "엑셀 파일 불러오기"
        Me.btnLoad.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.ForeColor = System.Drawing.Color.DimGray
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Location = New System.Drawing.Point(8, 72)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(104, 24)
        Me.Label2.TabIndex = 10
        Me.Label2.Text = "파일"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.UcMsgBox1.Size = New System.Drawing.Size(352, 456)
        Me.UcMsgBox1.TabIndex = 10
        '
        'pnlMsgInfo
        '
        Me.pnlMsgInfo.Controls.Add(Me.cboExcelColumnName)
        Me.pnlMsgInfo.Controls.Add(Me.Label9)
        Me.pnlMsgInfo.Controls.Add(Me.btnSavedMessage)
        Me.pnlMsgInfo.Controls.Add(Me.chkDelayTF)
        Me.pnlMsgInfo.Controls.Add(Me.clNoMoney)
        Me.pnlMsgInfo.Controls.Add(Me.Label8)
        Me.pnlMsgInfo.Controls.Add(Me.txtMemberCount)
        Me.pnlMsgInfo.Controls.Add(Me.cboExcelColumnMobile)
        Me.pnlMsgInfo.Controls.Add(Me.Label3)
        Me.pnlMsgInfo.Controls.Add(Me.cboExcelSheet)
        Me.pnlMsgInfo.Controls.Add(Me.Label1)
        Me.pnlMsgInfo.Controls.Add(Me.RcDottedLine3)
        Me.pnlMsgInfo.Controls.Add(Me.btnLoad)
        Me.pnlMsgInfo.Controls.Add(Me.Label2)
        Me.pnlMsgInfo.Controls.Add(Me.Label6)
        Me.pnlMsgInfo.Controls.Add(Me.Label4)
        Me.pnlMsgInfo.Controls.Add(Me.Panel4)
        Me.pnlMsgInfo.Controls.Add(Me.Label15)
        Me.pnlMsgInfo.Controls.Add(Me.Label5)
        Me.pnlMsgInfo.Controls.Add(Me.btnSenderList)
        Me.pnlMsgInfo.Controls.Add(Me.Label7)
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
        Me.pnlMsgInfo.Size = New System.Drawing.Size(368, 472)
        Me.pnlMsgInfo.TabIndex = 13
        '
        'cboExcelColumnName
        '
        Me.cboExcelColumnName.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboExcelColumnName.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboExcelColumnName.Enabled = False
        Me.cboExcelColumnName.fnSetDefaultTextColor = True
        Me.cboExcelColumnName.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.cboExcelColumnName.FormattingEnabled = True
        Me.cboExcelColumnName.ItemHeight = 19
        Me.cboExcelColumnName.Location = New System.Drawing.Point(120, 136)
        Me.cboExcelColumnName.Name = "cboExcelColumnName"
        Me.cboExcelColumnName.Size = New System.Drawing.Size(240, 25)
        Me.cboExcelColumnName.TabIndex = 67
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label9.ForeColor = System.Drawing.Color.DimGray
        Me.Label9.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label9.Location = New System.Drawing.Point(8, 136)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(104, 24)
        Me.Label9.TabIndex = 66
        Me.Label9.Text = "이름 선택"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnSavedMessage
        '
        Me.btnSavedMessage.BackColor = System.Drawing.Color.White
        Me.btnSavedMessage.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.btnSavedMessage.ForeColor = System.Drawing.Color.Black
        Me.btnSavedMessage.Location = New System.Drawing.Point(8, 344)
        Me.btnSavedMessage.Name = "btnSavedMessage"
        Me.btnSavedMessage.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Green1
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
        Me.btnSavedMessage.TabIndex = 65
        Me.btnSavedMessage.Text = "저장 메시지"
        Me.btnSavedMessage.UseVisualStyleBackColor = False
        '
        'chkDelayTF
        '
        Me.chkDelayTF.BackColor = System.Drawing.Color.Transparent
        Me.chkDelayTF.Checked = False
        Me.chkDelayTF.EventEnabled = True
        Me.chkDelayTF.fnGetText = "지연 전송"
        Me.chkDelayTF.Location = New System.Drawing.Point(240, 296)
        Me.chkDelayTF.Name = "chkDelayTF"
        Me.chkDelayTF.Size = New System.Drawing.Size(104, 24)
        Me.chkDelayTF.TabIndex = 64
        '
        'clNoMoney
        '
        Me.clNoMoney.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.clNoMoney.BackColor = System.Drawing.Color.Transparent
        Me.clNoMoney.fnSetText = "잔액부족"
        Me.clNoMoney.Location = New System.Drawing.Point(280, 199)
        Me.clNoMoney.Name = "clNoMoney"
        Me.clNoMoney.Size = New System.Drawing.Size(80, 24)
        Me.clNoMoney.TabIndex = 63
        Me.clNoMoney.Visible = False
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label8.ForeColor = System.Drawing.Color.DimGray
        Me.Label8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label8.Location = New System.Drawing.Point(8, 200)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(104, 23)
        Me.Label8.TabIndex = 24
        Me.Label8.Text = "전송 대상"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMemberCount
        '
        Me.txtMemberCount.BackColor = System.Drawing.Color.Transparent
        Me.txtMemberCount.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtMemberCount.ForeColor = System.Drawing.Color.SteelBlue
        Me.txtMemberCount.Location = New System.Drawing.Point(120, 199)
        Me.txtMemberCount.Name = "txtMemberCount"
        Me.txtMemberCount.Size = New System.Drawing.Size(240, 24)
        Me.txtMemberCount.TabIndex = 25
        Me.txtMemberCount.Text = "0명"
        Me.txtMemberCount.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboExcelColumnMobile
        '
        Me.cboExcelColumnMobile.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboExcelColumnMobile.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboExcelColumnMobile.Enabled = False
        Me.cboExcelColumnMobile.fnSetDefaultTextColor = True
        Me.cboExcelColumnMobile.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.cboExcelColumnMobile.FormattingEnabled = True
        Me.cboExcelColumnMobile.ItemHeight = 19
        Me.cboExcelColumnMobile.Location = New System.Drawing.Point(120, 168)
        Me.cboExcelColumnMobile.Name = "cboExcelColumnMobile"
        Me.cboExcelColumnMobile.Size = New System.Drawing.Size(240, 25)
        Me.cboExcelColumnMobile.TabIndex = 23
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label3.ForeColor = System.Drawing.Color.DimGray
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(8, 168)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(104, 24)
        Me.Label3.TabIndex = 22
        Me.Label3.Text = "전화번호 선택"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboExcelSheet
        '
        Me.cboExcelSheet.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboExcelSheet.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboExcelSheet.Enabled = False
        Me.cboExcelSheet.fnSetDefaultTextColor = True
        Me.cboExcelSheet.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.cboExcelSheet.FormattingEnabled = True
        Me.cboExcelSheet.ItemHeight = 19
        Me.cboExcelSheet.Location = New System.Drawing.Point(120, 104)
        Me.cboExcelSheet.Name = "cboExcelSheet"
        Me.cboExcelSheet.Size = New System.Drawing.Size(240, 25)
        Me.cboExcelSheet.TabIndex = 21
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(8, 104)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 24)
        Me.Label1.TabIndex = 20
        Me.Label1.Text = "시트 선택"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RcDottedLine3
        '
        Me.RcDottedLine3.BackColor = System.Drawing.Color.Transparent
        Me.RcDottedLine3.BackgroundImage = CType(resources.GetObject("RcDottedLine3.BackgroundImage"), System.Drawing.Image)
        Me.RcDottedLine3.Location = New System.Drawing.Point(8, 328)
        Me.RcDottedLine3.Name = "RcDottedLine3"
        Me.RcDottedLine3.Size = New System.Drawing.Size(352, 9)
        Me.RcDottedLine3.TabIndex = 15
        Me.RcDottedLine3.TabStop = False
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label6.ForeColor = System.Drawing.Color.DimGray
        Me.Label6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label6.Location = New System.Drawing.Point(8, 296)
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
        Me.Label4.Location = New System.Drawing.Point(8, 264)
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
        Me.Panel4.Location = New System.Drawing.Point(8, 400)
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
        Me.txtTimeTableDesc.Text = "수신자의 수신 동의를 받지 않은 상태에서 전송되는 광고성 메시지는 수신자가 스팸 메시지로 신고할 수 있으며, 스팸 문자 발송에 대한 책임은 " &
    "발송 당사자에 있습니다."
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
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label5.ForeColor = System.Drawing.Color.DimGray
        Me.Label5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.Location = New System.Drawing.Point(8, 40)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(104, 23)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "현금성 잔액"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnSenderList
        '
        Me.btnSenderList.BackColor = System.Drawing.Color.White
        Me.btnSenderList.ForeColor = System.Drawing.Color.Black
        Me.btnSenderList.Location = New System.Drawing.Point(248, 344)
        Me.btnSenderList.Name = "btnSenderList"
        Me.btnSenderList.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Green1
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
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label7.ForeColor = System.Drawing.Color.DimGray
        Me.Label7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label7.Location = New System.Drawing.Point(8, 232)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(104, 23)
        Me.Label7.TabIndex = 7
        Me.Label7.Text = "보내는 사람"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'dtpReserveTime
        '
        Me.dtpReserveTime.CustomFormat = "tt hh시 mm분"
        Me.dtpReserveTime.Enabled = False
        Me.dtpReserveTime.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpReserveTime.Location = New System.Drawing.Point(240, 264)
        Me.dtpReserveTime.Name = "dtpReserveTime"
        Me.dtpReserveTime.ShowUpDown = True
        Me.dtpReserveTime.Size = New System.Drawing.Size(120, 25)
        Me.dtpReserveTime.TabIndex = 12
        '
        'dtpReserveDate
        '
        Me.dtpReserveDate.Enabled = False
        Me.dtpReserveDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpReserveDate.Location = New System.Drawing.Point(144, 264)
        Me.dtpReserveDate.Name = "dtpReserveDate"
        Me.dtpReserveDate.Size = New System.Drawing.Size(88, 25)
        Me.dtpReserveDate.TabIndex = 11
        '
        'btnSmsRecharge
        '
        Me.btnSmsRecharge.BackColor = System.Drawing.Color.White
        Me.btnSmsRecharge.ForeColor = System.Drawing.Color.Black
        Me.btnSmsRecharge.Location = New System.Drawing.Point(128, 344)
        Me.btnSmsRecharge.Name = "btnSmsRecharge"
        Me.btnSmsRecharge.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Green1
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
        'chkAdverTF
        '
        Me.chkAdverTF.BackColor = System.Drawing.Color.Transparent
        Me.chkAdverTF.Checked = False
        Me.chkAdverTF.EventEnabled = True
        Me.chkAdverTF.fnGetText = "광고 메시지"
        Me.chkAdverTF.Location = New System.Drawing.Point(120, 297)
        Me.chkAdverTF.Name = "chkAdverTF"
        Me.chkAdverTF.Size = New System.Drawing.Size(104, 23)
        Me.chkAdverTF.TabIndex = 14
        '
        'cboSender
        '
        Me.cboSender.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboSender.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSender.fnSetDefaultTextColor = True
        Me.cboSender.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.cboSender.FormattingEnabled = True
        Me.cboSender.ItemHeight = 19
        Me.cboSender.Location = New System.Drawing.Point(120, 231)
        Me.cboSender.Name = "cboSender"
        Me.cboSender.Size = New System.Drawing.Size(240, 25)
        Me.cboSender.TabIndex = 8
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
        'chkReserveTF
        '
        Me.chkReserveTF.BackColor = System.Drawing.Color.Transparent
        Me.chkReserveTF.Checked = False
        Me.chkReserveTF.EventEnabled = True
        Me.chkReserveTF.fnGetText = " "
        Me.chkReserveTF.Location = New System.Drawing.Point(120, 265)
        Me.chkReserveTF.Name = "chkReserveTF"
        Me.chkReserveTF.Size = New System.Drawing.Size(80, 23)
        Me.chkReserveTF.TabIndex = 10
        '
        'btnExcelError
        '
        Me.btnExcelError.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnExcelError.BackColor = System.Drawing.Color.White
        Me.btnExcelError.ForeColor = System.Drawing.Color.White
        Me.btnExcelError.Location = New System.Drawing.Point(8, 488)
        Me.btnExcelError.Name = "btnExcelError"
        Me.btnExcelError.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.GrayBlack
        Me.btnExcelError.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnExcelError.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnExcelError.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnExcelError.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnExcelError.SetFocusMark = True
        Me.btnExcelError.SetImageXGap = 0
        Me.btnExcelError.SetImageYGap = 0
        Me.btnExcelError.SetLeftRounding = True
        Me.btnExcelError.SetOnOff = True
        Me.btnExcelError.SetRightRounding = True
        Me.btnExcelError.SetSubTextMode = False
        Me.btnExcelError.SetXGap = 0
        Me.btnExcelError.SetYGap = 0
        Me.btnExcelError.Size = New System.Drawing.Size(152, 32)
        Me.btnExcelError.TabIndex = 6
        Me.btnExcelError.Text = "엑셀 등록이 안될 경우"
        Me.btnExcelError.UseVisualStyleBackColor = False
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Title = "파일 선택"
        '
        'pbUpload
        '
        Me.pbUpload.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pbUpload.Location = New System.Drawing.Point(0, 524)
        Me.pbUpload.Name = "pbUpload"
        Me.pbUpload.Size = New System.Drawing.Size(760, 4)
        Me.pbUpload.TabIndex = 14
        Me.pbUpload.Value = 40
        Me.pbUpload.Visible = False
        '
        'frmSmsSendExcel
        '
        Me.ClientSize = New System.Drawing.Size(760, 528)
        Me.Controls.Add(Me.pbUpload)
        Me.Controls.Add(Me.pnlMsgInfo)
        Me.Controls.Add(Me.btnExcelError)
        Me.Name = "frmSmsSendExcel"
        Me.Text = "엑셀 문자 전송"
        Me.Controls.SetChildIndex(Me.btnExcelError, 0)
        Me.Controls.SetChildIndex(Me.pnlMsgInfo, 0)
        Me.Controls.SetChildIndex(Me.pnlMain, 0)
        Me.Controls.SetChildIndex(Me.btnOk, 0)
        Me.Controls.SetChildIndex(Me.btnCancel, 0)
        Me.Controls.SetChildIndex(Me.pbUpload, 0)
        Me.pnlMain.ResumeLayout(False)
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlMsgInfo.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnLoad As RiverControl.RiverButton
    Friend WithEvents Label2 As Label
    Friend WithEvents UcMsgBox1 As ucMsgBox
    Friend WithEvents pnlMsgInfo As RiverControl.RiverPanel
    Friend WithEvents RcDottedLine3 As RiverControl.rcDottedLine
    Friend WithEvents Label6 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Panel4 As Panel
    Friend WithEvents txtTimeTableDesc As Label
    Friend WithEvents Label15 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents btnSenderList As RiverControl.RiverButton
    Friend WithEvents Label7 As Label
    Friend WithEvents dtpReserveTime As DateTimePicker
    Friend WithEvents dtpReserveDate As DateTimePicker
    Friend WithEvents btnSmsRecharge As RiverControl.RiverButton
    Friend WithEvents chkAdverTF As RiverControl.rcCheckBox
    Friend WithEvents cboSender As RiverControl.RiverCombo
    Friend WithEvents txtRemidInfo As Label
    Friend WithEvents chkReserveTF As RiverControl.rcCheckBox
    Friend WithEvents cboExcelSheet As RiverControl.RiverCombo
    Friend WithEvents Label1 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents txtMemberCount As Label
    Friend WithEvents cboExcelColumnMobile As RiverControl.RiverCombo
    Friend WithEvents Label3 As Label
    Friend WithEvents clNoMoney As RiverControl.rcCommentLabel
    Friend WithEvents btnExcelError As RiverControl.RiverButton
    Friend WithEvents chkDelayTF As RiverControl.rcCheckBox
    Friend WithEvents OpenFileDialog1 As OpenFileDialog
    Friend WithEvents btnSavedMessage As RiverControl.RiverButton
    Friend WithEvents pbUpload As ProgressBar
    Friend WithEvents cboExcelColumnName As RiverControl.RiverCombo
    Friend WithEvents Label9 As Label
End Class
