Partial Class frmConfigAttend
    Inherits frm00ShowDialog

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmConfigAttend))
        Me.imgConfigType = New System.Windows.Forms.ImageList(Me.components)
        Me.lvConfig = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.RcCommentLabel18 = New RiverControl.rcCommentLabel()
        Me.txtAttendOutName = New RiverControl.RiverTextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.txtAttendInName = New RiverControl.RiverTextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.chkAttendEndMemberTF = New RiverControl.rcCheckBox()
        Me.chkAttendReturnCheckTF = New RiverControl.rcCheckBox()
        Me.chkAttendViewMemberTF = New RiverControl.rcCheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.pnlApp = New RiverControl.RiverPanel()
        Me.RcCommentLabel6 = New RiverControl.rcCommentLabel()
        Me.RcCommentLabel2 = New RiverControl.rcCommentLabel()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.RcCommentLabel7 = New RiverControl.rcCommentLabel()
        Me.btnAppLogo = New RiverControl.RiverButton()
        Me.txtAppLogo = New RiverControl.RiverTextBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.btnVitaminAppAttendView = New RiverControl.RiverButton()
        Me.txtAppNoticeText = New RiverControl.RiverTextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.pnlKiosk = New RiverControl.RiverPanel()
        Me.btnActiveBoxColor = New RiverControl.rcColorPicker()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.chkKioskTopMost = New RiverControl.rcCheckBox()
        Me.chkKioskTaskBar = New RiverControl.rcCheckBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.chkCheckCovid19 = New RiverControl.rcCheckBox()
        Me.txtOneLineNotice = New RiverControl.RiverTextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.RcCommentLabel3 = New RiverControl.rcCommentLabel()
        Me.chkCheckBodyTemp = New RiverControl.rcCheckBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.cboKeypadAuthType = New RiverControl.RiverCombo()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.chkShowAttendTF = New RiverControl.rcCheckBox()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.txtKioskTitle = New RiverControl.RiverTextBox()
        Me.rsColorMainText = New RiverControl.rcSwitch()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.chkKioskAutoStart = New RiverControl.rcCheckBox()
        Me.cboKeypadColor = New RiverControl.RiverCombo()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.btnOpenBackFile = New RiverControl.RiverButton()
        Me.chkKeypadHiddenTF = New RiverControl.rcCheckBox()
        Me.cboKioskBackType = New RiverControl.RiverCombo()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.cboKeypadAlign = New RiverControl.RiverCombo()
        Me.txtKioskBackUserFile = New RiverControl.RiverTextBox()
        Me.chkKeypadPwdTF = New RiverControl.rcCheckBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ProgressBar = New System.Windows.Forms.ProgressBar()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.OpenFileDialog2 = New System.Windows.Forms.OpenFileDialog()
        Me.pnlCard = New RiverControl.RiverPanel()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.RcCommentLabel15 = New RiverControl.rcCommentLabel()
        Me.RcCommentLabel14 = New RiverControl.rcCommentLabel()
        Me.RcCommentLabel13 = New RiverControl.rcCommentLabel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.chkAttendTopMost = New RiverControl.rcCheckBox()
        Me.cboSerialPort2 = New RiverControl.RiverCombo()
        Me.cboSerialPort1 = New RiverControl.RiverCombo()
        Me.chkAttendTaskBar = New RiverControl.rcCheckBox()
        Me.chkAttendAutoStart = New RiverControl.rcCheckBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.btnPortConfirm = New RiverControl.RiverButton()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.pnlVoice = New RiverControl.RiverPanel()
        Me.btnPlayDelay = New RiverControl.RiverButton()
        Me.btnVoiceDelay = New RiverControl.RiverButton()
        Me.txtVoiceDelay = New RiverControl.RiverTextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.cboVoiceDelay = New RiverControl.RiverCombo()
        Me.chkVoiceSelectTempTF = New RiverControl.rcCheckBox()
        Me.chkVoiceSelectProgramTF = New RiverControl.rcCheckBox()
        Me.chkVoiceSelectMemberTF = New RiverControl.rcCheckBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.RcDottedLine2 = New RiverControl.rcDottedLine()
        Me.RcDottedLine1 = New RiverControl.rcDottedLine()
        Me.btnPlayReIn = New RiverControl.RiverButton()
        Me.btnVoiceReIn = New RiverControl.RiverButton()
        Me.txtVoiceReIn = New RiverControl.RiverTextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.cboVoiceReIn = New RiverControl.RiverCombo()
        Me.btnPlayNoInput = New RiverControl.RiverButton()
        Me.btnVoiceNoInput = New RiverControl.RiverButton()
        Me.txtVoiceNoInput = New RiverControl.RiverTextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.cboVoiceNoInput = New RiverControl.RiverCombo()
        Me.btnPlayOver = New RiverControl.RiverButton()
        Me.btnPlayNoResult = New RiverControl.RiverButton()
        Me.btnPlayOut = New RiverControl.RiverButton()
        Me.btnPlayIn = New RiverControl.RiverButton()
        Me.RcCommentLabel1 = New RiverControl.rcCommentLabel()
        Me.RcCommentLabel17 = New RiverControl.rcCommentLabel()
        Me.RcCommentLabel16 = New RiverControl.rcCommentLabel()
        Me.btnVoiceOver = New RiverControl.RiverButton()
        Me.txtVoiceOver = New RiverControl.RiverTextBox()
        Me.btnVoiceNoResult = New RiverControl.RiverButton()
        Me.txtVoiceNoResult = New RiverControl.RiverTextBox()
        Me.btnVoiceOut = New RiverControl.RiverButton()
        Me.txtVoiceOut = New RiverControl.RiverTextBox()
        Me.btnVoiceIn = New RiverControl.RiverButton()
        Me.txtVoiceIn = New RiverControl.RiverTextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.cboVoiceOver = New RiverControl.RiverCombo()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.cboVoiceNoResult = New RiverControl.RiverCombo()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.cboVoiceOut = New RiverControl.RiverCombo()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.cboVoiceIn = New RiverControl.RiverCombo()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.OpenFileDialog3 = New System.Windows.Forms.OpenFileDialog()
        Me.chkAttendOnePerDayCheckTF = New RiverControl.rcCheckBox()
        Me.pnlVisitPurpose = New RiverControl.RiverPanel()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.btnVisitDown = New RiverControl.RiverButton()
        Me.btnVisitUp = New RiverControl.RiverButton()
        Me.btnVisitRemove = New RiverControl.RiverButton()
        Me.btnVisitModify = New RiverControl.RiverButton()
        Me.lvVisitPurpose = New RiverControl.RiverLsitView()
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.btnVisitAdd = New RiverControl.RiverButton()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.chkAttendStaffCheckTF = New RiverControl.rcCheckBox()
        Me.lblAttendStaffCheckTF = New RiverControl.rcCommentLabel()
        Me.RcCommentLabel4 = New RiverControl.rcCommentLabel()
        Me.chkAttendNotifyTF = New RiverControl.rcCheckBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.chkAttendEndDayTF = New RiverControl.rcCheckBox()
        Me.chkAttendNotifyAlarmTF = New RiverControl.rcCheckBox()
        Me.chkAttendNotifyOneTF = New RiverControl.rcCheckBox()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlApp.SuspendLayout()
        Me.pnlKiosk.SuspendLayout()
        Me.pnlCard.SuspendLayout()
        Me.pnlVoice.SuspendLayout()
        Me.pnlVisitPurpose.SuspendLayout()
        Me.SuspendLayout()
        'btnCancel
        Me.btnCancel.Location = New System.Drawing.Point(800, 512)
        'btnOk
        Me.btnOk.Location = New System.Drawing.Point(688, 512)
        'pnlMain
        Me.pnlMain.Controls.Add(Me.chkAttendNotifyOneTF)
        Me.pnlMain.Controls.Add(Me.chkAttendNotifyAlarmTF)
        Me.pnlMain.Controls.Add(Me.chkAttendEndDayTF)
        Me.pnlMain.Controls.Add(Me.RcCommentLabel4)
        Me.pnlMain.Controls.Add(Me.chkAttendNotifyTF)
        Me.pnlMain.Controls.Add(Me.Label33)
        Me.pnlMain.Controls.Add(Me.lblAttendStaffCheckTF)
        Me.pnlMain.Controls.Add(Me.chkAttendStaffCheckTF)
        Me.pnlMain.Controls.Add(Me.Label21)
        Me.pnlMain.Controls.Add(Me.chkAttendOnePerDayCheckTF)
        Me.pnlMain.Controls.Add(Me.Label1)
        Me.pnlMain.Controls.Add(Me.chkAttendEndMemberTF)
        Me.pnlMain.Controls.Add(Me.chkAttendReturnCheckTF)
        Me.pnlMain.Controls.Add(Me.chkAttendViewMemberTF)
        Me.pnlMain.Controls.Add(Me.RcCommentLabel18)
        Me.pnlMain.Controls.Add(Me.txtAttendOutName)
        Me.pnlMain.Controls.Add(Me.Label27)
        Me.pnlMain.Controls.Add(Me.txtAttendInName)
        Me.pnlMain.Controls.Add(Me.Label26)
        Me.pnlMain.Controls.Add(Me.Label4)
        Me.pnlMain.Controls.Add(Me.Label25)
        Me.pnlMain.Location = New System.Drawing.Point(208, 8)
        Me.pnlMain.Size = New System.Drawing.Size(696, 496)
        'imgConfigType
        Me.imgConfigType.ImageStream = CType(resources.GetObject("imgConfigType.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgConfigType.TransparentColor = System.Drawing.Color.Transparent
        Me.imgConfigType.Images.SetKeyName(0, "default_1arrow.png")
        'lvConfig
        Me.lvConfig.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1})
        Me.lvConfig.FullRowSelect = True
        Me.lvConfig.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.lvConfig.HideSelection = False
        Me.lvConfig.Location = New System.Drawing.Point(8, 8)
        Me.lvConfig.MultiSelect = False
        Me.lvConfig.Name = "lvConfig"
        Me.lvConfig.Size = New System.Drawing.Size(192, 496)
        Me.lvConfig.SmallImageList = Me.imgConfigType
        Me.lvConfig.TabIndex = 11
        Me.lvConfig.UseCompatibleStateImageBehavior = False
        Me.lvConfig.View = System.Windows.Forms.View.Details
        'ColumnHeader1
        Me.ColumnHeader1.Text = "설정"
        Me.ColumnHeader1.Width = 144
        'Label25
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label25.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label25.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label25.Location = New System.Drawing.Point(8, 8)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(568, 23)
        Me.Label25.TabIndex = 41
        Me.Label25.Text = "기본 설정"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label4
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.Label4.ForeColor = System.Drawing.Color.DimGray
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.Location = New System.Drawing.Point(8, 32)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(680, 23)
        Me.Label4.TabIndex = 49
        Me.Label4.Text = "출석 체크시 공통 적용되는 환경을 설정합니다."
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'RcCommentLabel18
        Me.RcCommentLabel18.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel18.fnSetText = "출석시 용어를 입장, 입실, 출근, 등원, 등교등으로 변경할 수 있습니다."
        Me.RcCommentLabel18.Location = New System.Drawing.Point(120, 128)
        Me.RcCommentLabel18.Name = "RcCommentLabel18"
        Me.RcCommentLabel18.Size = New System.Drawing.Size(560, 24)
        Me.RcCommentLabel18.TabIndex = 54
        'txtAttendOutName
        Me.txtAttendOutName.BackColor = System.Drawing.Color.White
        Me.txtAttendOutName.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtAttendOutName.ForeColor = System.Drawing.Color.Black
        Me.txtAttendOutName.Location = New System.Drawing.Point(120, 96)
        Me.txtAttendOutName.MaxLength = 20
        Me.txtAttendOutName.Name = "txtAttendOutName"
        Me.txtAttendOutName.SetBackColor = System.Drawing.Color.White
        Me.txtAttendOutName.SetBackColorChange = True
        Me.txtAttendOutName.SetEnterToTabTF = False
        Me.txtAttendOutName.SetForeColor = System.Drawing.Color.Black
        Me.txtAttendOutName.SetInputAutoComma = False
        Me.txtAttendOutName.SetInputDecimalPoint = False
        Me.txtAttendOutName.SetInputMinus = False
        Me.txtAttendOutName.SetInputNumber = False
        Me.txtAttendOutName.SetInputPlus = False
        Me.txtAttendOutName.Size = New System.Drawing.Size(160, 25)
        Me.txtAttendOutName.TabIndex = 53
        Me.txtAttendOutName.TextDefault = ""
        'Label27
        Me.Label27.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label27.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.DimGray
        Me.Label27.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label27.Location = New System.Drawing.Point(8, 96)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(104, 24)
        Me.Label27.TabIndex = 52
        Me.Label27.Text = "퇴장"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'txtAttendInName
        Me.txtAttendInName.BackColor = System.Drawing.Color.White
        Me.txtAttendInName.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtAttendInName.ForeColor = System.Drawing.Color.Black
        Me.txtAttendInName.Location = New System.Drawing.Point(120, 64)
        Me.txtAttendInName.MaxLength = 20
        Me.txtAttendInName.Name = "txtAttendInName"
        Me.txtAttendInName.SetBackColor = System.Drawing.Color.White
        Me.txtAttendInName.SetBackColorChange = True
        Me.txtAttendInName.SetEnterToTabTF = False
        Me.txtAttendInName.SetForeColor = System.Drawing.Color.Black
        Me.txtAttendInName.SetInputAutoComma = False
        Me.txtAttendInName.SetInputDecimalPoint = False
        Me.txtAttendInName.SetInputMinus = False
        Me.txtAttendInName.SetInputNumber = False
        Me.txtAttendInName.SetInputPlus = False
        Me.txtAttendInName.Size = New System.Drawing.Size(160, 25)
        Me.txtAttendInName.TabIndex = 51
        Me.txtAttendInName.TextDefault = ""
        'Label26
        Me.Label26.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label26.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.DimGray
        Me.Label26.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label26.Location = New System.Drawing.Point(8, 64)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(104, 24)
        Me.Label26.TabIndex = 50
        Me.Label26.Text = "입장"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'chkAttendEndMemberTF
        Me.chkAttendEndMemberTF.BackColor = System.Drawing.Color.Transparent
        Me.chkAttendEndMemberTF.Checked = True
        Me.chkAttendEndMemberTF.EventEnabled = True
        Me.chkAttendEndMemberTF.fnGetText = "만기 회원 출석 가능"
        Me.chkAttendEndMemberTF.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkAttendEndMemberTF.Location = New System.Drawing.Point(120, 192)
        Me.chkAttendEndMemberTF.Name = "chkAttendEndMemberTF"
        Me.chkAttendEndMemberTF.Size = New System.Drawing.Size(184, 24)
        Me.chkAttendEndMemberTF.TabIndex = 56
        'chkAttendReturnCheckTF
        Me.chkAttendReturnCheckTF.BackColor = System.Drawing.Color.Transparent
        Me.chkAttendReturnCheckTF.Checked = True
        Me.chkAttendReturnCheckTF.EventEnabled = True
        Me.chkAttendReturnCheckTF.fnGetText = "퇴장 체크 사용"
        Me.chkAttendReturnCheckTF.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkAttendReturnCheckTF.Location = New System.Drawing.Point(120, 256)
        Me.chkAttendReturnCheckTF.Name = "chkAttendReturnCheckTF"
        Me.chkAttendReturnCheckTF.Size = New System.Drawing.Size(184, 24)
        Me.chkAttendReturnCheckTF.TabIndex = 57
        'chkAttendViewMemberTF
        Me.chkAttendViewMemberTF.AutoSize = True
        Me.chkAttendViewMemberTF.BackColor = System.Drawing.Color.Transparent
        Me.chkAttendViewMemberTF.Checked = True
        Me.chkAttendViewMemberTF.EventEnabled = True
        Me.chkAttendViewMemberTF.fnGetText = "출입 회원 자동 선택"
        Me.chkAttendViewMemberTF.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkAttendViewMemberTF.Location = New System.Drawing.Point(120, 160)
        Me.chkAttendViewMemberTF.Name = "chkAttendViewMemberTF"
        Me.chkAttendViewMemberTF.Size = New System.Drawing.Size(184, 24)
        Me.chkAttendViewMemberTF.TabIndex = 55
        'Label1
        Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(8, 160)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 24)
        Me.Label1.TabIndex = 58
        Me.Label1.Text = "옵션"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'pnlApp
        Me.pnlApp.Controls.Add(Me.RcCommentLabel6)
        Me.pnlApp.Controls.Add(Me.RcCommentLabel2)
        Me.pnlApp.Controls.Add(Me.Label19)
        Me.pnlApp.Controls.Add(Me.RcCommentLabel7)
        Me.pnlApp.Controls.Add(Me.btnAppLogo)
        Me.pnlApp.Controls.Add(Me.txtAppLogo)
        Me.pnlApp.Controls.Add(Me.Label39)
        Me.pnlApp.Controls.Add(Me.btnVitaminAppAttendView)
        Me.pnlApp.Controls.Add(Me.txtAppNoticeText)
        Me.pnlApp.Controls.Add(Me.Label20)
        Me.pnlApp.Controls.Add(Me.Label2)
        Me.pnlApp.Controls.Add(Me.Label55)
        Me.pnlApp.fnSetDiameter = 0
        Me.pnlApp.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.pnlApp.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.pnlApp.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.pnlApp.Location = New System.Drawing.Point(208, 8)
        Me.pnlApp.Name = "pnlApp"
        Me.pnlApp.Size = New System.Drawing.Size(696, 496)
        Me.pnlApp.TabIndex = 47
        Me.pnlApp.Visible = False
        'RcCommentLabel6
        Me.RcCommentLabel6.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel6.fnSetText = "번호 입력 화면에 로고 등의 이미지를 표시할 수 있습니다."
        Me.RcCommentLabel6.Location = New System.Drawing.Point(128, 224)
        Me.RcCommentLabel6.Name = "RcCommentLabel6"
        Me.RcCommentLabel6.Size = New System.Drawing.Size(560, 24)
        Me.RcCommentLabel6.TabIndex = 65
        'RcCommentLabel2
        Me.RcCommentLabel2.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel2.fnSetText = "세로 UI에서는 로고 표시를 지원하지 않습니다."
        Me.RcCommentLabel2.Location = New System.Drawing.Point(128, 288)
        Me.RcCommentLabel2.Name = "RcCommentLabel2"
        Me.RcCommentLabel2.Size = New System.Drawing.Size(560, 24)
        Me.RcCommentLabel2.TabIndex = 64
        'Label19
        Me.Label19.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label19.ForeColor = System.Drawing.Color.DimGray
        Me.Label19.Image = CType(resources.GetObject("Label19.Image"), System.Drawing.Image)
        Me.Label19.Location = New System.Drawing.Point(128, 320)
        Me.Label19.Margin = New System.Windows.Forms.Padding(0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(264, 171)
        Me.Label19.TabIndex = 63
        Me.Label19.Text = " "
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'RcCommentLabel7
        Me.RcCommentLabel7.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel7.fnSetText = "투명도가 있는 PNG 이미지를 등록할 수 있습니다."
        Me.RcCommentLabel7.Location = New System.Drawing.Point(128, 256)
        Me.RcCommentLabel7.Name = "RcCommentLabel7"
        Me.RcCommentLabel7.Size = New System.Drawing.Size(560, 24)
        Me.RcCommentLabel7.TabIndex = 62
        'btnAppLogo
        Me.btnAppLogo.ForeColor = System.Drawing.Color.Black
        Me.btnAppLogo.Location = New System.Drawing.Point(600, 192)
        Me.btnAppLogo.Name = "btnAppLogo"
        Me.btnAppLogo.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.styleJelly
        Me.btnAppLogo.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnAppLogo.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnAppLogo.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnAppLogo.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnAppLogo.SetFocusMark = True
        Me.btnAppLogo.SetImageXGap = 0
        Me.btnAppLogo.SetImageYGap = 0
        Me.btnAppLogo.SetLeftRounding = True
        Me.btnAppLogo.SetOnOff = True
        Me.btnAppLogo.SetRightRounding = True
        Me.btnAppLogo.SetSubTextMode = False
        Me.btnAppLogo.SetXGap = 0
        Me.btnAppLogo.SetYGap = 0
        Me.btnAppLogo.Size = New System.Drawing.Size(88, 24)
        Me.btnAppLogo.TabIndex = 61
        Me.btnAppLogo.Text = "불러오기"
        Me.btnAppLogo.UseVisualStyleBackColor = True
        'txtAppLogo
        Me.txtAppLogo.BackColor = System.Drawing.Color.White
        Me.txtAppLogo.ForeColor = System.Drawing.Color.Black
        Me.txtAppLogo.Location = New System.Drawing.Point(128, 192)
        Me.txtAppLogo.MaxLength = 20
        Me.txtAppLogo.Name = "txtAppLogo"
        Me.txtAppLogo.ReadOnly = True
        Me.txtAppLogo.SetBackColor = System.Drawing.Color.White
        Me.txtAppLogo.SetBackColorChange = True
        Me.txtAppLogo.SetEnterToTabTF = False
        Me.txtAppLogo.SetForeColor = System.Drawing.Color.Black
        Me.txtAppLogo.SetInputAutoComma = False
        Me.txtAppLogo.SetInputDecimalPoint = False
        Me.txtAppLogo.SetInputMinus = False
        Me.txtAppLogo.SetInputNumber = False
        Me.txtAppLogo.SetInputPlus = False
        Me.txtAppLogo.Size = New System.Drawing.Size(464, 25)
        Me.txtAppLogo.TabIndex = 60
        Me.txtAppLogo.TextDefault = ""
        'Label39
        Me.Label39.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label39.ForeColor = System.Drawing.Color.DimGray
        Me.Label39.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label39.Location = New System.Drawing.Point(8, 192)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(112, 24)
        Me.Label39.TabIndex = 59
        Me.Label39.Text = "로고 이미지"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'btnVitaminAppAttendView
        Me.btnVitaminAppAttendView.ForeColor = System.Drawing.Color.Black
        Me.btnVitaminAppAttendView.Location = New System.Drawing.Point(488, 464)
        Me.btnVitaminAppAttendView.Name = "btnVitaminAppAttendView"
        Me.btnVitaminAppAttendView.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.styleJelly
        Me.btnVitaminAppAttendView.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnVitaminAppAttendView.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnVitaminAppAttendView.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnVitaminAppAttendView.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnVitaminAppAttendView.SetFocusMark = True
        Me.btnVitaminAppAttendView.SetImageXGap = 0
        Me.btnVitaminAppAttendView.SetImageYGap = 0
        Me.btnVitaminAppAttendView.SetLeftRounding = True
        Me.btnVitaminAppAttendView.SetOnOff = True
        Me.btnVitaminAppAttendView.SetRightRounding = True
        Me.btnVitaminAppAttendView.SetSubTextMode = False
        Me.btnVitaminAppAttendView.SetXGap = 0
        Me.btnVitaminAppAttendView.SetYGap = 0
        Me.btnVitaminAppAttendView.Size = New System.Drawing.Size(200, 24)
        Me.btnVitaminAppAttendView.TabIndex = 51
        Me.btnVitaminAppAttendView.Text = "비타민CRM어텐드 바로가기"
        Me.btnVitaminAppAttendView.UseVisualStyleBackColor = True
        'txtAppNoticeText
        Me.txtAppNoticeText.AcceptsReturn = True
        Me.txtAppNoticeText.BackColor = System.Drawing.Color.White
        Me.txtAppNoticeText.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtAppNoticeText.ForeColor = System.Drawing.Color.Black
        Me.txtAppNoticeText.Location = New System.Drawing.Point(128, 64)
        Me.txtAppNoticeText.MaxLength = 200
        Me.txtAppNoticeText.Multiline = True
        Me.txtAppNoticeText.Name = "txtAppNoticeText"
        Me.txtAppNoticeText.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtAppNoticeText.SetBackColor = System.Drawing.Color.White
        Me.txtAppNoticeText.SetBackColorChange = True
        Me.txtAppNoticeText.SetEnterToTabTF = False
        Me.txtAppNoticeText.SetForeColor = System.Drawing.Color.Black
        Me.txtAppNoticeText.SetInputAutoComma = True
        Me.txtAppNoticeText.SetInputDecimalPoint = False
        Me.txtAppNoticeText.SetInputMinus = False
        Me.txtAppNoticeText.SetInputNumber = False
        Me.txtAppNoticeText.SetInputPlus = False
        Me.txtAppNoticeText.Size = New System.Drawing.Size(560, 120)
        Me.txtAppNoticeText.TabIndex = 50
        Me.txtAppNoticeText.TextDefault = ""
        'Label20
        Me.Label20.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label20.ForeColor = System.Drawing.Color.DimGray
        Me.Label20.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label20.Location = New System.Drawing.Point(8, 64)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(112, 24)
        Me.Label20.TabIndex = 49
        Me.Label20.Text = "안내문"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label2
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.Label2.ForeColor = System.Drawing.Color.DimGray
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Location = New System.Drawing.Point(8, 32)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(680, 23)
        Me.Label2.TabIndex = 48
        Me.Label2.Text = "비타민CRM어텐드 앱의 작동에 관련한 기본 설정입니다."
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label55
        Me.Label55.BackColor = System.Drawing.Color.Transparent
        Me.Label55.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label55.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label55.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label55.Location = New System.Drawing.Point(8, 8)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(680, 23)
        Me.Label55.TabIndex = 7
        Me.Label55.Text = "어텐드앱 설정"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'pnlKiosk
        Me.pnlKiosk.Controls.Add(Me.btnActiveBoxColor)
        Me.pnlKiosk.Controls.Add(Me.Label28)
        Me.pnlKiosk.Controls.Add(Me.chkKioskTopMost)
        Me.pnlKiosk.Controls.Add(Me.chkKioskTaskBar)
        Me.pnlKiosk.Controls.Add(Me.Label18)
        Me.pnlKiosk.Controls.Add(Me.chkCheckCovid19)
        Me.pnlKiosk.Controls.Add(Me.txtOneLineNotice)
        Me.pnlKiosk.Controls.Add(Me.Label16)
        Me.pnlKiosk.Controls.Add(Me.RcCommentLabel3)
        Me.pnlKiosk.Controls.Add(Me.chkCheckBodyTemp)
        Me.pnlKiosk.Controls.Add(Me.Label9)
        Me.pnlKiosk.Controls.Add(Me.cboKeypadAuthType)
        Me.pnlKiosk.Controls.Add(Me.Label40)
        Me.pnlKiosk.Controls.Add(Me.chkShowAttendTF)
        Me.pnlKiosk.Controls.Add(Me.Label99)
        Me.pnlKiosk.Controls.Add(Me.txtKioskTitle)
        Me.pnlKiosk.Controls.Add(Me.rsColorMainText)
        Me.pnlKiosk.Controls.Add(Me.Label101)
        Me.pnlKiosk.Controls.Add(Me.Label102)
        Me.pnlKiosk.Controls.Add(Me.chkKioskAutoStart)
        Me.pnlKiosk.Controls.Add(Me.cboKeypadColor)
        Me.pnlKiosk.Controls.Add(Me.Label105)
        Me.pnlKiosk.Controls.Add(Me.btnOpenBackFile)
        Me.pnlKiosk.Controls.Add(Me.chkKeypadHiddenTF)
        Me.pnlKiosk.Controls.Add(Me.cboKioskBackType)
        Me.pnlKiosk.Controls.Add(Me.Label106)
        Me.pnlKiosk.Controls.Add(Me.Label107)
        Me.pnlKiosk.Controls.Add(Me.cboKeypadAlign)
        Me.pnlKiosk.Controls.Add(Me.txtKioskBackUserFile)
        Me.pnlKiosk.Controls.Add(Me.chkKeypadPwdTF)
        Me.pnlKiosk.Controls.Add(Me.Label5)
        Me.pnlKiosk.Controls.Add(Me.Label6)
        Me.pnlKiosk.fnSetDiameter = 0
        Me.pnlKiosk.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.pnlKiosk.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.pnlKiosk.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.pnlKiosk.Location = New System.Drawing.Point(208, 8)
        Me.pnlKiosk.Name = "pnlKiosk"
        Me.pnlKiosk.Size = New System.Drawing.Size(696, 496)
        Me.pnlKiosk.TabIndex = 48
        Me.pnlKiosk.Visible = False
        'btnActiveBoxColor
        Me.btnActiveBoxColor.BackColor = System.Drawing.SystemColors.Control
        Me.btnActiveBoxColor.fnSetText = "변경"
        Me.btnActiveBoxColor.Location = New System.Drawing.Point(120, 224)
        Me.btnActiveBoxColor.Name = "btnActiveBoxColor"
        Me.btnActiveBoxColor.Size = New System.Drawing.Size(88, 24)
        Me.btnActiveBoxColor.TabIndex = 88
        'Label28
        Me.Label28.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label28.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.DimGray
        Me.Label28.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label28.Location = New System.Drawing.Point(8, 224)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(104, 24)
        Me.Label28.TabIndex = 87
        Me.Label28.Text = "활성 입력창"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'chkKioskTopMost
        Me.chkKioskTopMost.AutoSize = True
        Me.chkKioskTopMost.BackColor = System.Drawing.Color.Transparent
        Me.chkKioskTopMost.Checked = False
        Me.chkKioskTopMost.EventEnabled = True
        Me.chkKioskTopMost.fnGetText = "항상 위"
        Me.chkKioskTopMost.Location = New System.Drawing.Point(416, 416)
        Me.chkKioskTopMost.Name = "chkKioskTopMost"
        Me.chkKioskTopMost.Size = New System.Drawing.Size(184, 24)
        Me.chkKioskTopMost.TabIndex = 70
        'chkKioskTaskBar
        Me.chkKioskTaskBar.AutoSize = True
        Me.chkKioskTaskBar.BackColor = System.Drawing.Color.Transparent
        Me.chkKioskTaskBar.Checked = False
        Me.chkKioskTaskBar.EventEnabled = True
        Me.chkKioskTaskBar.fnGetText = "작업표시줄 표시"
        Me.chkKioskTaskBar.Location = New System.Drawing.Point(264, 416)
        Me.chkKioskTaskBar.Name = "chkKioskTaskBar"
        Me.chkKioskTaskBar.Size = New System.Drawing.Size(184, 24)
        Me.chkKioskTaskBar.TabIndex = 69
        'Label18
        Me.Label18.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label18.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.Label18.ForeColor = System.Drawing.Color.DimGray
        Me.Label18.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label18.Location = New System.Drawing.Point(8, 384)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(104, 24)
        Me.Label18.TabIndex = 86
        Me.Label18.Text = "출석 현황"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'chkCheckCovid19
        Me.chkCheckCovid19.AutoSize = True
        Me.chkCheckCovid19.BackColor = System.Drawing.Color.Transparent
        Me.chkCheckCovid19.Checked = False
        Me.chkCheckCovid19.EventEnabled = True
        Me.chkCheckCovid19.fnGetText = "코로나19 문진"
        Me.chkCheckCovid19.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkCheckCovid19.Location = New System.Drawing.Point(120, 352)
        Me.chkCheckCovid19.Name = "chkCheckCovid19"
        Me.chkCheckCovid19.Size = New System.Drawing.Size(152, 24)
        Me.chkCheckCovid19.TabIndex = 85
        'txtOneLineNotice
        Me.txtOneLineNotice.BackColor = System.Drawing.Color.White
        Me.txtOneLineNotice.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtOneLineNotice.ForeColor = System.Drawing.Color.Black
        Me.txtOneLineNotice.Location = New System.Drawing.Point(120, 96)
        Me.txtOneLineNotice.MaxLength = 100
        Me.txtOneLineNotice.Name = "txtOneLineNotice"
        Me.txtOneLineNotice.SetBackColor = System.Drawing.Color.White
        Me.txtOneLineNotice.SetBackColorChange = True
        Me.txtOneLineNotice.SetEnterToTabTF = False
        Me.txtOneLineNotice.SetForeColor = System.Drawing.Color.Black
        Me.txtOneLineNotice.SetInputAutoComma = False
        Me.txtOneLineNotice.SetInputDecimalPoint = False
        Me.txtOneLineNotice.SetInputMinus = False
        Me.txtOneLineNotice.SetInputNumber = False
        Me.txtOneLineNotice.SetInputPlus = False
        Me.txtOneLineNotice.Size = New System.Drawing.Size(568, 25)
        Me.txtOneLineNotice.TabIndex = 84
        Me.txtOneLineNotice.TextDefault = ""
        'Label16
        Me.Label16.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label16.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.DimGray
        Me.Label16.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label16.Location = New System.Drawing.Point(8, 96)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(104, 24)
        Me.Label16.TabIndex = 83
        Me.Label16.Text = "한줄 공지"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'RcCommentLabel3
        Me.RcCommentLabel3.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel3.fnSetText = "별도의 체온계로 측정한 체온을 기록합니다."
        Me.RcCommentLabel3.Location = New System.Drawing.Point(264, 320)
        Me.RcCommentLabel3.Name = "RcCommentLabel3"
        Me.RcCommentLabel3.Size = New System.Drawing.Size(424, 24)
        Me.RcCommentLabel3.TabIndex = 82
        'chkCheckBodyTemp
        Me.chkCheckBodyTemp.AutoSize = True
        Me.chkCheckBodyTemp.BackColor = System.Drawing.Color.Transparent
        Me.chkCheckBodyTemp.Checked = False
        Me.chkCheckBodyTemp.EventEnabled = True
        Me.chkCheckBodyTemp.fnGetText = "체온 기록"
        Me.chkCheckBodyTemp.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkCheckBodyTemp.Location = New System.Drawing.Point(120, 320)
        Me.chkCheckBodyTemp.Name = "chkCheckBodyTemp"
        Me.chkCheckBodyTemp.Size = New System.Drawing.Size(152, 24)
        Me.chkCheckBodyTemp.TabIndex = 75
        'Label9
        Me.Label9.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label9.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.DimGray
        Me.Label9.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label9.Location = New System.Drawing.Point(8, 320)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(104, 24)
        Me.Label9.TabIndex = 74
        Me.Label9.Text = "체온 측정"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'cboKeypadAuthType
        Me.cboKeypadAuthType.BackColor = System.Drawing.SystemColors.Window
        Me.cboKeypadAuthType.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboKeypadAuthType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboKeypadAuthType.fnSetDefaultTextColor = True
        Me.cboKeypadAuthType.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.cboKeypadAuthType.ItemHeight = 19
        Me.cboKeypadAuthType.Location = New System.Drawing.Point(120, 128)
        Me.cboKeypadAuthType.Name = "cboKeypadAuthType"
        Me.cboKeypadAuthType.Size = New System.Drawing.Size(136, 25)
        Me.cboKeypadAuthType.TabIndex = 52
        'Label40
        Me.Label40.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label40.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.DimGray
        Me.Label40.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label40.Location = New System.Drawing.Point(8, 128)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(104, 24)
        Me.Label40.TabIndex = 73
        Me.Label40.Text = "인증 방법"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'chkShowAttendTF
        Me.chkShowAttendTF.AutoSize = True
        Me.chkShowAttendTF.BackColor = System.Drawing.Color.Transparent
        Me.chkShowAttendTF.Checked = True
        Me.chkShowAttendTF.EventEnabled = True
        Me.chkShowAttendTF.fnGetText = "주간 출석 현황"
        Me.chkShowAttendTF.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkShowAttendTF.Location = New System.Drawing.Point(120, 384)
        Me.chkShowAttendTF.Name = "chkShowAttendTF"
        Me.chkShowAttendTF.Size = New System.Drawing.Size(152, 24)
        Me.chkShowAttendTF.TabIndex = 72
        'Label99
        Me.Label99.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label99.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label99.ForeColor = System.Drawing.Color.DimGray
        Me.Label99.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label99.Location = New System.Drawing.Point(8, 416)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(104, 24)
        Me.Label99.TabIndex = 71
        Me.Label99.Text = "옵션"
        Me.Label99.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'txtKioskTitle
        Me.txtKioskTitle.BackColor = System.Drawing.Color.White
        Me.txtKioskTitle.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtKioskTitle.ForeColor = System.Drawing.Color.Black
        Me.txtKioskTitle.Location = New System.Drawing.Point(120, 64)
        Me.txtKioskTitle.MaxLength = 20
        Me.txtKioskTitle.Name = "txtKioskTitle"
        Me.txtKioskTitle.SetBackColor = System.Drawing.Color.White
        Me.txtKioskTitle.SetBackColorChange = True
        Me.txtKioskTitle.SetEnterToTabTF = False
        Me.txtKioskTitle.SetForeColor = System.Drawing.Color.Black
        Me.txtKioskTitle.SetInputAutoComma = False
        Me.txtKioskTitle.SetInputDecimalPoint = False
        Me.txtKioskTitle.SetInputMinus = False
        Me.txtKioskTitle.SetInputNumber = False
        Me.txtKioskTitle.SetInputPlus = False
        Me.txtKioskTitle.Size = New System.Drawing.Size(568, 25)
        Me.txtKioskTitle.TabIndex = 50
        Me.txtKioskTitle.TextDefault = ""
        'rsColorMainText
        Me.rsColorMainText.BackColor = System.Drawing.Color.Transparent
        Me.rsColorMainText.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.rsColorMainText.Checked = True
        Me.rsColorMainText.fn3rdStatus = False
        Me.rsColorMainText.fnChecked = True
        Me.rsColorMainText.fnSelected = RiverControl.rcSwitch.SelectMode.이전
        Me.rsColorMainText.fnSet3rdText = "Center"
        Me.rsColorMainText.fnSet3rdValue = "1"
        Me.rsColorMainText.fnSetOffText = "검정색"
        Me.rsColorMainText.fnSetOffValue = "2"
        Me.rsColorMainText.fnSetOnText = "흰색"
        Me.rsColorMainText.fnSetOnValue = "0"
        Me.rsColorMainText.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.rsColorMainText.Location = New System.Drawing.Point(120, 288)
        Me.rsColorMainText.Name = "rsColorMainText"
        Me.rsColorMainText.Selected = RiverControl.rcSwitch.SelectMode.이전
        Me.rsColorMainText.Size = New System.Drawing.Size(136, 24)
        Me.rsColorMainText.TabIndex = 66
        'Label101
        Me.Label101.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label101.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label101.ForeColor = System.Drawing.Color.DimGray
        Me.Label101.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label101.Location = New System.Drawing.Point(8, 64)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(104, 24)
        Me.Label101.TabIndex = 49
        Me.Label101.Text = "타이틀 문구"
        Me.Label101.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label102
        Me.Label102.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label102.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label102.ForeColor = System.Drawing.Color.DimGray
        Me.Label102.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label102.Location = New System.Drawing.Point(8, 288)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(104, 24)
        Me.Label102.TabIndex = 65
        Me.Label102.Text = "글씨 색상"
        Me.Label102.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'chkKioskAutoStart
        Me.chkKioskAutoStart.AutoSize = True
        Me.chkKioskAutoStart.BackColor = System.Drawing.Color.Transparent
        Me.chkKioskAutoStart.Checked = False
        Me.chkKioskAutoStart.EventEnabled = True
        Me.chkKioskAutoStart.fnGetText = "키오스크 자동 실행"
        Me.chkKioskAutoStart.Location = New System.Drawing.Point(120, 416)
        Me.chkKioskAutoStart.Name = "chkKioskAutoStart"
        Me.chkKioskAutoStart.Size = New System.Drawing.Size(184, 24)
        Me.chkKioskAutoStart.TabIndex = 68
        'cboKeypadColor
        Me.cboKeypadColor.BackColor = System.Drawing.SystemColors.Window
        Me.cboKeypadColor.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboKeypadColor.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboKeypadColor.fnSetDefaultTextColor = True
        Me.cboKeypadColor.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.cboKeypadColor.ItemHeight = 19
        Me.cboKeypadColor.Location = New System.Drawing.Point(120, 192)
        Me.cboKeypadColor.Name = "cboKeypadColor"
        Me.cboKeypadColor.Size = New System.Drawing.Size(136, 25)
        Me.cboKeypadColor.TabIndex = 58
        'Label105
        Me.Label105.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label105.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label105.ForeColor = System.Drawing.Color.DimGray
        Me.Label105.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label105.Location = New System.Drawing.Point(8, 192)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(104, 24)
        Me.Label105.TabIndex = 56
        Me.Label105.Text = "키패드 색상"
        Me.Label105.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'btnOpenBackFile
        Me.btnOpenBackFile.Enabled = False
        Me.btnOpenBackFile.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnOpenBackFile.ForeColor = System.Drawing.Color.Black
        Me.btnOpenBackFile.Location = New System.Drawing.Point(600, 256)
        Me.btnOpenBackFile.Name = "btnOpenBackFile"
        Me.btnOpenBackFile.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.styleJelly
        Me.btnOpenBackFile.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnOpenBackFile.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnOpenBackFile.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnOpenBackFile.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnOpenBackFile.SetFocusMark = True
        Me.btnOpenBackFile.SetImageXGap = 0
        Me.btnOpenBackFile.SetImageYGap = 0
        Me.btnOpenBackFile.SetLeftRounding = True
        Me.btnOpenBackFile.SetOnOff = True
        Me.btnOpenBackFile.SetRightRounding = True
        Me.btnOpenBackFile.SetSubTextMode = False
        Me.btnOpenBackFile.SetXGap = 0
        Me.btnOpenBackFile.SetYGap = 0
        Me.btnOpenBackFile.Size = New System.Drawing.Size(88, 24)
        Me.btnOpenBackFile.TabIndex = 62
        Me.btnOpenBackFile.Text = "파일 찾기"
        Me.btnOpenBackFile.UseVisualStyleBackColor = True
        'chkKeypadHiddenTF
        Me.chkKeypadHiddenTF.AutoSize = True
        Me.chkKeypadHiddenTF.BackColor = System.Drawing.Color.Transparent
        Me.chkKeypadHiddenTF.Checked = False
        Me.chkKeypadHiddenTF.EventEnabled = True
        Me.chkKeypadHiddenTF.fnGetText = "자동 숨김 사용"
        Me.chkKeypadHiddenTF.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkKeypadHiddenTF.Location = New System.Drawing.Point(264, 160)
        Me.chkKeypadHiddenTF.Name = "chkKeypadHiddenTF"
        Me.chkKeypadHiddenTF.Size = New System.Drawing.Size(128, 24)
        Me.chkKeypadHiddenTF.TabIndex = 57
        'cboKioskBackType
        Me.cboKioskBackType.BackColor = System.Drawing.SystemColors.Window
        Me.cboKioskBackType.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboKioskBackType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboKioskBackType.fnSetDefaultTextColor = True
        Me.cboKioskBackType.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.cboKioskBackType.ItemHeight = 19
        Me.cboKioskBackType.Location = New System.Drawing.Point(120, 256)
        Me.cboKioskBackType.Name = "cboKioskBackType"
        Me.cboKioskBackType.Size = New System.Drawing.Size(136, 25)
        Me.cboKioskBackType.TabIndex = 60
        'Label106
        Me.Label106.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label106.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label106.ForeColor = System.Drawing.Color.DimGray
        Me.Label106.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label106.Location = New System.Drawing.Point(8, 160)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(104, 24)
        Me.Label106.TabIndex = 53
        Me.Label106.Text = "키패드 정렬"
        Me.Label106.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label107
        Me.Label107.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label107.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label107.ForeColor = System.Drawing.Color.DimGray
        Me.Label107.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label107.Location = New System.Drawing.Point(8, 256)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(104, 24)
        Me.Label107.TabIndex = 59
        Me.Label107.Text = "배경 화면"
        Me.Label107.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'cboKeypadAlign
        Me.cboKeypadAlign.BackColor = System.Drawing.SystemColors.Window
        Me.cboKeypadAlign.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboKeypadAlign.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboKeypadAlign.fnSetDefaultTextColor = True
        Me.cboKeypadAlign.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.cboKeypadAlign.ItemHeight = 19
        Me.cboKeypadAlign.Location = New System.Drawing.Point(120, 160)
        Me.cboKeypadAlign.Name = "cboKeypadAlign"
        Me.cboKeypadAlign.Size = New System.Drawing.Size(136, 25)
        Me.cboKeypadAlign.TabIndex = 55
        'txtKioskBackUserFile
        Me.txtKioskBackUserFile.BackColor = System.Drawing.Color.White
        Me.txtKioskBackUserFile.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtKioskBackUserFile.ForeColor = System.Drawing.Color.Black
        Me.txtKioskBackUserFile.Location = New System.Drawing.Point(264, 256)
        Me.txtKioskBackUserFile.MaxLength = 10
        Me.txtKioskBackUserFile.Name = "txtKioskBackUserFile"
        Me.txtKioskBackUserFile.ReadOnly = True
        Me.txtKioskBackUserFile.SetBackColor = System.Drawing.Color.White
        Me.txtKioskBackUserFile.SetBackColorChange = True
        Me.txtKioskBackUserFile.SetEnterToTabTF = False
        Me.txtKioskBackUserFile.SetForeColor = System.Drawing.Color.Black
        Me.txtKioskBackUserFile.SetInputAutoComma = False
        Me.txtKioskBackUserFile.SetInputDecimalPoint = False
        Me.txtKioskBackUserFile.SetInputMinus = False
        Me.txtKioskBackUserFile.SetInputNumber = False
        Me.txtKioskBackUserFile.SetInputPlus = False
        Me.txtKioskBackUserFile.Size = New System.Drawing.Size(328, 25)
        Me.txtKioskBackUserFile.TabIndex = 61
        Me.txtKioskBackUserFile.TabStop = False
        Me.txtKioskBackUserFile.TextDefault = ""
        'chkKeypadPwdTF
        Me.chkKeypadPwdTF.AutoSize = True
        Me.chkKeypadPwdTF.BackColor = System.Drawing.Color.Transparent
        Me.chkKeypadPwdTF.Checked = False
        Me.chkKeypadPwdTF.EventEnabled = True
        Me.chkKeypadPwdTF.fnGetText = "비밀번호 사용"
        Me.chkKeypadPwdTF.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkKeypadPwdTF.Location = New System.Drawing.Point(264, 128)
        Me.chkKeypadPwdTF.Name = "chkKeypadPwdTF"
        Me.chkKeypadPwdTF.Size = New System.Drawing.Size(128, 24)
        Me.chkKeypadPwdTF.TabIndex = 54
        'Label5
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.Label5.ForeColor = System.Drawing.Color.DimGray
        Me.Label5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.Location = New System.Drawing.Point(8, 32)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(680, 23)
        Me.Label5.TabIndex = 48
        Me.Label5.Text = "PC의 터치모니터로 출석처리를 할 수 있습니다."
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label6
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label6.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label6.Location = New System.Drawing.Point(8, 8)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(680, 23)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "키오스크 설정"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'ProgressBar
        Me.ProgressBar.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ProgressBar.Location = New System.Drawing.Point(0, 548)
        Me.ProgressBar.Name = "ProgressBar"
        Me.ProgressBar.Size = New System.Drawing.Size(912, 4)
        Me.ProgressBar.TabIndex = 50
        Me.ProgressBar.Visible = False
        'OpenFileDialog1
        Me.OpenFileDialog1.Filter = "jpg 파일|*.jpg"
        Me.OpenFileDialog1.Title = "파일 선택"
        'OpenFileDialog2
        Me.OpenFileDialog2.Filter = "mp3 파일|*.mp3"
        Me.OpenFileDialog2.Title = "파일 선택"
        'pnlCard
        Me.pnlCard.Controls.Add(Me.Label8)
        Me.pnlCard.Controls.Add(Me.RcCommentLabel15)
        Me.pnlCard.Controls.Add(Me.RcCommentLabel14)
        Me.pnlCard.Controls.Add(Me.RcCommentLabel13)
        Me.pnlCard.Controls.Add(Me.Label3)
        Me.pnlCard.Controls.Add(Me.chkAttendTopMost)
        Me.pnlCard.Controls.Add(Me.cboSerialPort2)
        Me.pnlCard.Controls.Add(Me.cboSerialPort1)
        Me.pnlCard.Controls.Add(Me.chkAttendTaskBar)
        Me.pnlCard.Controls.Add(Me.chkAttendAutoStart)
        Me.pnlCard.Controls.Add(Me.Label7)
        Me.pnlCard.Controls.Add(Me.btnPortConfirm)
        Me.pnlCard.Controls.Add(Me.Label14)
        Me.pnlCard.Controls.Add(Me.Label15)
        Me.pnlCard.fnSetDiameter = 0
        Me.pnlCard.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.pnlCard.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.pnlCard.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.pnlCard.Location = New System.Drawing.Point(208, 8)
        Me.pnlCard.Name = "pnlCard"
        Me.pnlCard.Size = New System.Drawing.Size(696, 496)
        Me.pnlCard.TabIndex = 51
        Me.pnlCard.Visible = False
        'Label8
        Me.Label8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label8.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.DimGray
        Me.Label8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label8.Location = New System.Drawing.Point(8, 224)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(104, 24)
        Me.Label8.TabIndex = 62
        Me.Label8.Text = "옵션"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'RcCommentLabel15
        Me.RcCommentLabel15.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel15.fnSetText = "장치를 구매하시기 전에 호환 여부를 확인하시기 바랍니다."
        Me.RcCommentLabel15.Location = New System.Drawing.Point(120, 192)
        Me.RcCommentLabel15.Name = "RcCommentLabel15"
        Me.RcCommentLabel15.Size = New System.Drawing.Size(568, 24)
        Me.RcCommentLabel15.TabIndex = 61
        'RcCommentLabel14
        Me.RcCommentLabel14.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel14.fnSetText = "키보드 형태로 작동하는 장치는 포트 설정이 불필요합니다."
        Me.RcCommentLabel14.Location = New System.Drawing.Point(120, 160)
        Me.RcCommentLabel14.Name = "RcCommentLabel14"
        Me.RcCommentLabel14.Size = New System.Drawing.Size(568, 24)
        Me.RcCommentLabel14.TabIndex = 60
        'RcCommentLabel13
        Me.RcCommentLabel13.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel13.fnSetText = "PC 버전에서는 RF 카드 또는 마그네틱등을 이용하여 출석 체크를 할 수 있습니다."
        Me.RcCommentLabel13.Location = New System.Drawing.Point(120, 128)
        Me.RcCommentLabel13.Name = "RcCommentLabel13"
        Me.RcCommentLabel13.Size = New System.Drawing.Size(568, 24)
        Me.RcCommentLabel13.TabIndex = 59
        'Label3
        Me.Label3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label3.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.DimGray
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(8, 96)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(104, 24)
        Me.Label3.TabIndex = 58
        Me.Label3.Text = "시리얼 포트2 "
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'chkAttendTopMost
        Me.chkAttendTopMost.AutoSize = True
        Me.chkAttendTopMost.BackColor = System.Drawing.Color.Transparent
        Me.chkAttendTopMost.Checked = False
        Me.chkAttendTopMost.EventEnabled = True
        Me.chkAttendTopMost.fnGetText = "항상 위"
        Me.chkAttendTopMost.Location = New System.Drawing.Point(120, 288)
        Me.chkAttendTopMost.Name = "chkAttendTopMost"
        Me.chkAttendTopMost.Size = New System.Drawing.Size(184, 24)
        Me.chkAttendTopMost.TabIndex = 57
        'cboSerialPort2
        Me.cboSerialPort2.BackColor = System.Drawing.SystemColors.Window
        Me.cboSerialPort2.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboSerialPort2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSerialPort2.fnSetDefaultTextColor = True
        Me.cboSerialPort2.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.cboSerialPort2.ItemHeight = 19
        Me.cboSerialPort2.Items.AddRange(New Object() {"COM 1", "COM 2", "COM 3", "COM 4", "COM 5", "COM 6", "COM 7", "COM 8", "COM 9", "COM 10", "COM 11", "COM 12", "COM 13", "COM 14", "COM 15"})
        Me.cboSerialPort2.Location = New System.Drawing.Point(120, 96)
        Me.cboSerialPort2.Name = "cboSerialPort2"
        Me.cboSerialPort2.Size = New System.Drawing.Size(136, 25)
        Me.cboSerialPort2.TabIndex = 51
        'cboSerialPort1
        Me.cboSerialPort1.BackColor = System.Drawing.SystemColors.Window
        Me.cboSerialPort1.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboSerialPort1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSerialPort1.fnSetDefaultTextColor = True
        Me.cboSerialPort1.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.cboSerialPort1.ItemHeight = 19
        Me.cboSerialPort1.Items.AddRange(New Object() {"COM 1", "COM 2", "COM 3", "COM 4", "COM 5", "COM 6", "COM 7", "COM 8", "COM 9", "COM 10", "COM 11", "COM 12", "COM 13", "COM 14", "COM 15"})
        Me.cboSerialPort1.Location = New System.Drawing.Point(120, 64)
        Me.cboSerialPort1.Name = "cboSerialPort1"
        Me.cboSerialPort1.Size = New System.Drawing.Size(136, 25)
        Me.cboSerialPort1.TabIndex = 50
        'chkAttendTaskBar
        Me.chkAttendTaskBar.AutoSize = True
        Me.chkAttendTaskBar.BackColor = System.Drawing.Color.Transparent
        Me.chkAttendTaskBar.Checked = False
        Me.chkAttendTaskBar.EventEnabled = True
        Me.chkAttendTaskBar.fnGetText = "작업표시줄 표시"
        Me.chkAttendTaskBar.Location = New System.Drawing.Point(120, 256)
        Me.chkAttendTaskBar.Name = "chkAttendTaskBar"
        Me.chkAttendTaskBar.Size = New System.Drawing.Size(184, 24)
        Me.chkAttendTaskBar.TabIndex = 56
        'chkAttendAutoStart
        Me.chkAttendAutoStart.AutoSize = True
        Me.chkAttendAutoStart.BackColor = System.Drawing.Color.Transparent
        Me.chkAttendAutoStart.Checked = False
        Me.chkAttendAutoStart.EventEnabled = True
        Me.chkAttendAutoStart.fnGetText = "카드 출석 자동 실행"
        Me.chkAttendAutoStart.Location = New System.Drawing.Point(120, 224)
        Me.chkAttendAutoStart.Name = "chkAttendAutoStart"
        Me.chkAttendAutoStart.Size = New System.Drawing.Size(184, 24)
        Me.chkAttendAutoStart.TabIndex = 55
        'Label7
        Me.Label7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label7.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.DimGray
        Me.Label7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label7.Location = New System.Drawing.Point(8, 64)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(104, 24)
        Me.Label7.TabIndex = 52
        Me.Label7.Text = "시리얼 포트1"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'btnPortConfirm
        Me.btnPortConfirm.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnPortConfirm.ForeColor = System.Drawing.Color.Black
        Me.btnPortConfirm.Location = New System.Drawing.Point(264, 64)
        Me.btnPortConfirm.Name = "btnPortConfirm"
        Me.btnPortConfirm.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.styleJelly
        Me.btnPortConfirm.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnPortConfirm.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnPortConfirm.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnPortConfirm.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnPortConfirm.SetFocusMark = True
        Me.btnPortConfirm.SetImageXGap = 0
        Me.btnPortConfirm.SetImageYGap = 0
        Me.btnPortConfirm.SetLeftRounding = True
        Me.btnPortConfirm.SetOnOff = True
        Me.btnPortConfirm.SetRightRounding = True
        Me.btnPortConfirm.SetSubTextMode = False
        Me.btnPortConfirm.SetXGap = 0
        Me.btnPortConfirm.SetYGap = 0
        Me.btnPortConfirm.Size = New System.Drawing.Size(88, 24)
        Me.btnPortConfirm.TabIndex = 53
        Me.btnPortConfirm.Text = "장치관리자"
        Me.btnPortConfirm.UseVisualStyleBackColor = True
        'Label14
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.Label14.ForeColor = System.Drawing.Color.DimGray
        Me.Label14.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label14.Location = New System.Drawing.Point(8, 32)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(680, 23)
        Me.Label14.TabIndex = 48
        Me.Label14.Text = "마그네틱 리더, RF 리더 등의 RS232 시리얼 통신 장치로 출석 체크를 할 수 있습니다."
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label15
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label15.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label15.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label15.Location = New System.Drawing.Point(8, 8)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(680, 23)
        Me.Label15.TabIndex = 7
        Me.Label15.Text = "카드출석 설정"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'pnlVoice
        Me.pnlVoice.Controls.Add(Me.btnPlayDelay)
        Me.pnlVoice.Controls.Add(Me.btnVoiceDelay)
        Me.pnlVoice.Controls.Add(Me.txtVoiceDelay)
        Me.pnlVoice.Controls.Add(Me.Label32)
        Me.pnlVoice.Controls.Add(Me.cboVoiceDelay)
        Me.pnlVoice.Controls.Add(Me.chkVoiceSelectTempTF)
        Me.pnlVoice.Controls.Add(Me.chkVoiceSelectProgramTF)
        Me.pnlVoice.Controls.Add(Me.chkVoiceSelectMemberTF)
        Me.pnlVoice.Controls.Add(Me.Label31)
        Me.pnlVoice.Controls.Add(Me.RcDottedLine2)
        Me.pnlVoice.Controls.Add(Me.RcDottedLine1)
        Me.pnlVoice.Controls.Add(Me.btnPlayReIn)
        Me.pnlVoice.Controls.Add(Me.btnVoiceReIn)
        Me.pnlVoice.Controls.Add(Me.txtVoiceReIn)
        Me.pnlVoice.Controls.Add(Me.Label30)
        Me.pnlVoice.Controls.Add(Me.cboVoiceReIn)
        Me.pnlVoice.Controls.Add(Me.btnPlayNoInput)
        Me.pnlVoice.Controls.Add(Me.btnVoiceNoInput)
        Me.pnlVoice.Controls.Add(Me.txtVoiceNoInput)
        Me.pnlVoice.Controls.Add(Me.Label29)
        Me.pnlVoice.Controls.Add(Me.cboVoiceNoInput)
        Me.pnlVoice.Controls.Add(Me.btnPlayOver)
        Me.pnlVoice.Controls.Add(Me.btnPlayNoResult)
        Me.pnlVoice.Controls.Add(Me.btnPlayOut)
        Me.pnlVoice.Controls.Add(Me.btnPlayIn)
        Me.pnlVoice.Controls.Add(Me.RcCommentLabel1)
        Me.pnlVoice.Controls.Add(Me.RcCommentLabel17)
        Me.pnlVoice.Controls.Add(Me.RcCommentLabel16)
        Me.pnlVoice.Controls.Add(Me.btnVoiceOver)
        Me.pnlVoice.Controls.Add(Me.txtVoiceOver)
        Me.pnlVoice.Controls.Add(Me.btnVoiceNoResult)
        Me.pnlVoice.Controls.Add(Me.txtVoiceNoResult)
        Me.pnlVoice.Controls.Add(Me.btnVoiceOut)
        Me.pnlVoice.Controls.Add(Me.txtVoiceOut)
        Me.pnlVoice.Controls.Add(Me.btnVoiceIn)
        Me.pnlVoice.Controls.Add(Me.txtVoiceIn)
        Me.pnlVoice.Controls.Add(Me.Label24)
        Me.pnlVoice.Controls.Add(Me.cboVoiceOver)
        Me.pnlVoice.Controls.Add(Me.Label23)
        Me.pnlVoice.Controls.Add(Me.cboVoiceNoResult)
        Me.pnlVoice.Controls.Add(Me.Label22)
        Me.pnlVoice.Controls.Add(Me.cboVoiceOut)
        Me.pnlVoice.Controls.Add(Me.Label17)
        Me.pnlVoice.Controls.Add(Me.cboVoiceIn)
        Me.pnlVoice.Controls.Add(Me.Label12)
        Me.pnlVoice.Controls.Add(Me.Label13)
        Me.pnlVoice.fnSetDiameter = 0
        Me.pnlVoice.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.pnlVoice.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.pnlVoice.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.pnlVoice.Location = New System.Drawing.Point(208, 8)
        Me.pnlVoice.Name = "pnlVoice"
        Me.pnlVoice.Size = New System.Drawing.Size(696, 496)
        Me.pnlVoice.TabIndex = 52
        Me.pnlVoice.Visible = False
        'btnPlayDelay
        Me.btnPlayDelay.Enabled = False
        Me.btnPlayDelay.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnPlayDelay.ForeColor = System.Drawing.Color.Black
        Me.btnPlayDelay.Location = New System.Drawing.Point(600, 160)
        Me.btnPlayDelay.Name = "btnPlayDelay"
        Me.btnPlayDelay.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.styleJelly
        Me.btnPlayDelay.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnPlayDelay.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnPlayDelay.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnPlayDelay.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnPlayDelay.SetFocusMark = True
        Me.btnPlayDelay.SetImageXGap = 0
        Me.btnPlayDelay.SetImageYGap = 0
        Me.btnPlayDelay.SetLeftRounding = True
        Me.btnPlayDelay.SetOnOff = True
        Me.btnPlayDelay.SetRightRounding = True
        Me.btnPlayDelay.SetSubTextMode = False
        Me.btnPlayDelay.SetXGap = 0
        Me.btnPlayDelay.SetYGap = 0
        Me.btnPlayDelay.Size = New System.Drawing.Size(88, 24)
        Me.btnPlayDelay.TabIndex = 98
        Me.btnPlayDelay.Text = "미리 듣기"
        Me.btnPlayDelay.UseVisualStyleBackColor = True
        'btnVoiceDelay
        Me.btnVoiceDelay.Enabled = False
        Me.btnVoiceDelay.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnVoiceDelay.ForeColor = System.Drawing.Color.Black
        Me.btnVoiceDelay.Location = New System.Drawing.Point(504, 160)
        Me.btnVoiceDelay.Name = "btnVoiceDelay"
        Me.btnVoiceDelay.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.styleJelly
        Me.btnVoiceDelay.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnVoiceDelay.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnVoiceDelay.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnVoiceDelay.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnVoiceDelay.SetFocusMark = True
        Me.btnVoiceDelay.SetImageXGap = 0
        Me.btnVoiceDelay.SetImageYGap = 0
        Me.btnVoiceDelay.SetLeftRounding = True
        Me.btnVoiceDelay.SetOnOff = True
        Me.btnVoiceDelay.SetRightRounding = True
        Me.btnVoiceDelay.SetSubTextMode = False
        Me.btnVoiceDelay.SetXGap = 0
        Me.btnVoiceDelay.SetYGap = 0
        Me.btnVoiceDelay.Size = New System.Drawing.Size(88, 24)
        Me.btnVoiceDelay.TabIndex = 97
        Me.btnVoiceDelay.Text = "파일 찾기"
        Me.btnVoiceDelay.UseVisualStyleBackColor = True
        'txtVoiceDelay
        Me.txtVoiceDelay.BackColor = System.Drawing.Color.White
        Me.txtVoiceDelay.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtVoiceDelay.ForeColor = System.Drawing.Color.Black
        Me.txtVoiceDelay.Location = New System.Drawing.Point(296, 160)
        Me.txtVoiceDelay.MaxLength = 10
        Me.txtVoiceDelay.Name = "txtVoiceDelay"
        Me.txtVoiceDelay.ReadOnly = True
        Me.txtVoiceDelay.SetBackColor = System.Drawing.Color.White
        Me.txtVoiceDelay.SetBackColorChange = True
        Me.txtVoiceDelay.SetEnterToTabTF = False
        Me.txtVoiceDelay.SetForeColor = System.Drawing.Color.Black
        Me.txtVoiceDelay.SetInputAutoComma = False
        Me.txtVoiceDelay.SetInputDecimalPoint = False
        Me.txtVoiceDelay.SetInputMinus = False
        Me.txtVoiceDelay.SetInputNumber = False
        Me.txtVoiceDelay.SetInputPlus = False
        Me.txtVoiceDelay.Size = New System.Drawing.Size(200, 25)
        Me.txtVoiceDelay.TabIndex = 96
        Me.txtVoiceDelay.TabStop = False
        Me.txtVoiceDelay.TextDefault = ""
        'Label32
        Me.Label32.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label32.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.DimGray
        Me.Label32.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label32.Location = New System.Drawing.Point(8, 160)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(104, 24)
        Me.Label32.TabIndex = 95
        Me.Label32.Text = "연기"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'cboVoiceDelay
        Me.cboVoiceDelay.BackColor = System.Drawing.SystemColors.Window
        Me.cboVoiceDelay.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboVoiceDelay.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboVoiceDelay.fnSetDefaultTextColor = True
        Me.cboVoiceDelay.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.cboVoiceDelay.ItemHeight = 19
        Me.cboVoiceDelay.Location = New System.Drawing.Point(120, 160)
        Me.cboVoiceDelay.Name = "cboVoiceDelay"
        Me.cboVoiceDelay.Size = New System.Drawing.Size(168, 25)
        Me.cboVoiceDelay.TabIndex = 94
        'chkVoiceSelectTempTF
        Me.chkVoiceSelectTempTF.BackColor = System.Drawing.Color.Transparent
        Me.chkVoiceSelectTempTF.Checked = True
        Me.chkVoiceSelectTempTF.EventEnabled = True
        Me.chkVoiceSelectTempTF.fnGetText = "체온 측정"
        Me.chkVoiceSelectTempTF.Location = New System.Drawing.Point(120, 352)
        Me.chkVoiceSelectTempTF.Name = "chkVoiceSelectTempTF"
        Me.chkVoiceSelectTempTF.Size = New System.Drawing.Size(150, 23)
        Me.chkVoiceSelectTempTF.TabIndex = 93
        'chkVoiceSelectProgramTF
        Me.chkVoiceSelectProgramTF.BackColor = System.Drawing.Color.Transparent
        Me.chkVoiceSelectProgramTF.Checked = True
        Me.chkVoiceSelectProgramTF.EventEnabled = True
        Me.chkVoiceSelectProgramTF.fnGetText = "회원권 선택"
        Me.chkVoiceSelectProgramTF.Location = New System.Drawing.Point(296, 320)
        Me.chkVoiceSelectProgramTF.Name = "chkVoiceSelectProgramTF"
        Me.chkVoiceSelectProgramTF.Size = New System.Drawing.Size(150, 23)
        Me.chkVoiceSelectProgramTF.TabIndex = 92
        'chkVoiceSelectMemberTF
        Me.chkVoiceSelectMemberTF.BackColor = System.Drawing.Color.Transparent
        Me.chkVoiceSelectMemberTF.Checked = True
        Me.chkVoiceSelectMemberTF.EventEnabled = True
        Me.chkVoiceSelectMemberTF.fnGetText = "회원 선택"
        Me.chkVoiceSelectMemberTF.Location = New System.Drawing.Point(120, 320)
        Me.chkVoiceSelectMemberTF.Name = "chkVoiceSelectMemberTF"
        Me.chkVoiceSelectMemberTF.Size = New System.Drawing.Size(150, 23)
        Me.chkVoiceSelectMemberTF.TabIndex = 91
        'Label31
        Me.Label31.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label31.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.DimGray
        Me.Label31.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label31.Location = New System.Drawing.Point(8, 319)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(104, 24)
        Me.Label31.TabIndex = 90
        Me.Label31.Text = "기타 음성"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'RcDottedLine2
        Me.RcDottedLine2.BackColor = System.Drawing.Color.Transparent
        Me.RcDottedLine2.BackgroundImage = CType(resources.GetObject("RcDottedLine2.BackgroundImage"), System.Drawing.Image)
        Me.RcDottedLine2.Location = New System.Drawing.Point(8, 303)
        Me.RcDottedLine2.Name = "RcDottedLine2"
        Me.RcDottedLine2.Size = New System.Drawing.Size(680, 9)
        Me.RcDottedLine2.TabIndex = 89
        Me.RcDottedLine2.TabStop = False
        'RcDottedLine1
        Me.RcDottedLine1.BackColor = System.Drawing.Color.Transparent
        Me.RcDottedLine1.BackgroundImage = CType(resources.GetObject("RcDottedLine1.BackgroundImage"), System.Drawing.Image)
        Me.RcDottedLine1.Location = New System.Drawing.Point(8, 223)
        Me.RcDottedLine1.Name = "RcDottedLine1"
        Me.RcDottedLine1.Size = New System.Drawing.Size(680, 9)
        Me.RcDottedLine1.TabIndex = 88
        Me.RcDottedLine1.TabStop = False
        'btnPlayReIn
        Me.btnPlayReIn.Enabled = False
        Me.btnPlayReIn.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnPlayReIn.ForeColor = System.Drawing.Color.Black
        Me.btnPlayReIn.Location = New System.Drawing.Point(600, 191)
        Me.btnPlayReIn.Name = "btnPlayReIn"
        Me.btnPlayReIn.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.styleJelly
        Me.btnPlayReIn.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnPlayReIn.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnPlayReIn.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnPlayReIn.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnPlayReIn.SetFocusMark = True
        Me.btnPlayReIn.SetImageXGap = 0
        Me.btnPlayReIn.SetImageYGap = 0
        Me.btnPlayReIn.SetLeftRounding = True
        Me.btnPlayReIn.SetOnOff = True
        Me.btnPlayReIn.SetRightRounding = True
        Me.btnPlayReIn.SetSubTextMode = False
        Me.btnPlayReIn.SetXGap = 0
        Me.btnPlayReIn.SetYGap = 0
        Me.btnPlayReIn.Size = New System.Drawing.Size(88, 24)
        Me.btnPlayReIn.TabIndex = 87
        Me.btnPlayReIn.Text = "미리 듣기"
        Me.btnPlayReIn.UseVisualStyleBackColor = True
        'btnVoiceReIn
        Me.btnVoiceReIn.Enabled = False
        Me.btnVoiceReIn.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnVoiceReIn.ForeColor = System.Drawing.Color.Black
        Me.btnVoiceReIn.Location = New System.Drawing.Point(504, 191)
        Me.btnVoiceReIn.Name = "btnVoiceReIn"
        Me.btnVoiceReIn.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.styleJelly
        Me.btnVoiceReIn.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnVoiceReIn.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnVoiceReIn.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnVoiceReIn.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnVoiceReIn.SetFocusMark = True
        Me.btnVoiceReIn.SetImageXGap = 0
        Me.btnVoiceReIn.SetImageYGap = 0
        Me.btnVoiceReIn.SetLeftRounding = True
        Me.btnVoiceReIn.SetOnOff = True
        Me.btnVoiceReIn.SetRightRounding = True
        Me.btnVoiceReIn.SetSubTextMode = False
        Me.btnVoiceReIn.SetXGap = 0
        Me.btnVoiceReIn.SetYGap = 0
        Me.btnVoiceReIn.Size = New System.Drawing.Size(88, 24)
        Me.btnVoiceReIn.TabIndex = 86
        Me.btnVoiceReIn.Text = "파일 찾기"
        Me.btnVoiceReIn.UseVisualStyleBackColor = True
        'txtVoiceReIn
        Me.txtVoiceReIn.BackColor = System.Drawing.Color.White
        Me.txtVoiceReIn.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtVoiceReIn.ForeColor = System.Drawing.Color.Black
        Me.txtVoiceReIn.Location = New System.Drawing.Point(296, 191)
        Me.txtVoiceReIn.MaxLength = 10
        Me.txtVoiceReIn.Name = "txtVoiceReIn"
        Me.txtVoiceReIn.ReadOnly = True
        Me.txtVoiceReIn.SetBackColor = System.Drawing.Color.White
        Me.txtVoiceReIn.SetBackColorChange = True
        Me.txtVoiceReIn.SetEnterToTabTF = False
        Me.txtVoiceReIn.SetForeColor = System.Drawing.Color.Black
        Me.txtVoiceReIn.SetInputAutoComma = False
        Me.txtVoiceReIn.SetInputDecimalPoint = False
        Me.txtVoiceReIn.SetInputMinus = False
        Me.txtVoiceReIn.SetInputNumber = False
        Me.txtVoiceReIn.SetInputPlus = False
        Me.txtVoiceReIn.Size = New System.Drawing.Size(200, 25)
        Me.txtVoiceReIn.TabIndex = 85
        Me.txtVoiceReIn.TabStop = False
        Me.txtVoiceReIn.TextDefault = ""
        'Label30
        Me.Label30.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label30.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.DimGray
        Me.Label30.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label30.Location = New System.Drawing.Point(8, 191)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(104, 24)
        Me.Label30.TabIndex = 84
        Me.Label30.Text = "재입장"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'cboVoiceReIn
        Me.cboVoiceReIn.BackColor = System.Drawing.SystemColors.Window
        Me.cboVoiceReIn.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboVoiceReIn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboVoiceReIn.fnSetDefaultTextColor = True
        Me.cboVoiceReIn.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.cboVoiceReIn.ItemHeight = 19
        Me.cboVoiceReIn.Location = New System.Drawing.Point(120, 191)
        Me.cboVoiceReIn.Name = "cboVoiceReIn"
        Me.cboVoiceReIn.Size = New System.Drawing.Size(168, 25)
        Me.cboVoiceReIn.TabIndex = 83
        'btnPlayNoInput
        Me.btnPlayNoInput.Enabled = False
        Me.btnPlayNoInput.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnPlayNoInput.ForeColor = System.Drawing.Color.Black
        Me.btnPlayNoInput.Location = New System.Drawing.Point(600, 239)
        Me.btnPlayNoInput.Name = "btnPlayNoInput"
        Me.btnPlayNoInput.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.styleJelly
        Me.btnPlayNoInput.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnPlayNoInput.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnPlayNoInput.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnPlayNoInput.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnPlayNoInput.SetFocusMark = True
        Me.btnPlayNoInput.SetImageXGap = 0
        Me.btnPlayNoInput.SetImageYGap = 0
        Me.btnPlayNoInput.SetLeftRounding = True
        Me.btnPlayNoInput.SetOnOff = True
        Me.btnPlayNoInput.SetRightRounding = True
        Me.btnPlayNoInput.SetSubTextMode = False
        Me.btnPlayNoInput.SetXGap = 0
        Me.btnPlayNoInput.SetYGap = 0
        Me.btnPlayNoInput.Size = New System.Drawing.Size(88, 24)
        Me.btnPlayNoInput.TabIndex = 82
        Me.btnPlayNoInput.Text = "미리 듣기"
        Me.btnPlayNoInput.UseVisualStyleBackColor = True
        'btnVoiceNoInput
        Me.btnVoiceNoInput.Enabled = False
        Me.btnVoiceNoInput.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnVoiceNoInput.ForeColor = System.Drawing.Color.Black
        Me.btnVoiceNoInput.Location = New System.Drawing.Point(504, 239)
        Me.btnVoiceNoInput.Name = "btnVoiceNoInput"
        Me.btnVoiceNoInput.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.styleJelly
        Me.btnVoiceNoInput.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnVoiceNoInput.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnVoiceNoInput.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnVoiceNoInput.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnVoiceNoInput.SetFocusMark = True
        Me.btnVoiceNoInput.SetImageXGap = 0
        Me.btnVoiceNoInput.SetImageYGap = 0
        Me.btnVoiceNoInput.SetLeftRounding = True
        Me.btnVoiceNoInput.SetOnOff = True
        Me.btnVoiceNoInput.SetRightRounding = True
        Me.btnVoiceNoInput.SetSubTextMode = False
        Me.btnVoiceNoInput.SetXGap = 0
        Me.btnVoiceNoInput.SetYGap = 0
        Me.btnVoiceNoInput.Size = New System.Drawing.Size(88, 24)
        Me.btnVoiceNoInput.TabIndex = 81
        Me.btnVoiceNoInput.Text = "파일 찾기"
        Me.btnVoiceNoInput.UseVisualStyleBackColor = True
        'txtVoiceNoInput
        Me.txtVoiceNoInput.BackColor = System.Drawing.Color.White
        Me.txtVoiceNoInput.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtVoiceNoInput.ForeColor = System.Drawing.Color.Black
        Me.txtVoiceNoInput.Location = New System.Drawing.Point(296, 239)
        Me.txtVoiceNoInput.MaxLength = 10
        Me.txtVoiceNoInput.Name = "txtVoiceNoInput"
        Me.txtVoiceNoInput.ReadOnly = True
        Me.txtVoiceNoInput.SetBackColor = System.Drawing.Color.White
        Me.txtVoiceNoInput.SetBackColorChange = True
        Me.txtVoiceNoInput.SetEnterToTabTF = False
        Me.txtVoiceNoInput.SetForeColor = System.Drawing.Color.Black
        Me.txtVoiceNoInput.SetInputAutoComma = False
        Me.txtVoiceNoInput.SetInputDecimalPoint = False
        Me.txtVoiceNoInput.SetInputMinus = False
        Me.txtVoiceNoInput.SetInputNumber = False
        Me.txtVoiceNoInput.SetInputPlus = False
        Me.txtVoiceNoInput.Size = New System.Drawing.Size(200, 25)
        Me.txtVoiceNoInput.TabIndex = 80
        Me.txtVoiceNoInput.TabStop = False
        Me.txtVoiceNoInput.TextDefault = ""
        'Label29
        Me.Label29.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label29.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.DimGray
        Me.Label29.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label29.Location = New System.Drawing.Point(8, 239)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(104, 24)
        Me.Label29.TabIndex = 79
        Me.Label29.Text = "미입력"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'cboVoiceNoInput
        Me.cboVoiceNoInput.BackColor = System.Drawing.SystemColors.Window
        Me.cboVoiceNoInput.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboVoiceNoInput.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboVoiceNoInput.fnSetDefaultTextColor = True
        Me.cboVoiceNoInput.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.cboVoiceNoInput.ItemHeight = 19
        Me.cboVoiceNoInput.Location = New System.Drawing.Point(120, 239)
        Me.cboVoiceNoInput.Name = "cboVoiceNoInput"
        Me.cboVoiceNoInput.Size = New System.Drawing.Size(168, 25)
        Me.cboVoiceNoInput.TabIndex = 78
        'btnPlayOver
        Me.btnPlayOver.Enabled = False
        Me.btnPlayOver.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnPlayOver.ForeColor = System.Drawing.Color.Black
        Me.btnPlayOver.Location = New System.Drawing.Point(600, 128)
        Me.btnPlayOver.Name = "btnPlayOver"
        Me.btnPlayOver.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.styleJelly
        Me.btnPlayOver.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnPlayOver.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnPlayOver.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnPlayOver.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnPlayOver.SetFocusMark = True
        Me.btnPlayOver.SetImageXGap = 0
        Me.btnPlayOver.SetImageYGap = 0
        Me.btnPlayOver.SetLeftRounding = True
        Me.btnPlayOver.SetOnOff = True
        Me.btnPlayOver.SetRightRounding = True
        Me.btnPlayOver.SetSubTextMode = False
        Me.btnPlayOver.SetXGap = 0
        Me.btnPlayOver.SetYGap = 0
        Me.btnPlayOver.Size = New System.Drawing.Size(88, 24)
        Me.btnPlayOver.TabIndex = 77
        Me.btnPlayOver.Text = "미리 듣기"
        Me.btnPlayOver.UseVisualStyleBackColor = True
        'btnPlayNoResult
        Me.btnPlayNoResult.Enabled = False
        Me.btnPlayNoResult.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnPlayNoResult.ForeColor = System.Drawing.Color.Black
        Me.btnPlayNoResult.Location = New System.Drawing.Point(600, 271)
        Me.btnPlayNoResult.Name = "btnPlayNoResult"
        Me.btnPlayNoResult.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.styleJelly
        Me.btnPlayNoResult.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnPlayNoResult.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnPlayNoResult.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnPlayNoResult.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnPlayNoResult.SetFocusMark = True
        Me.btnPlayNoResult.SetImageXGap = 0
        Me.btnPlayNoResult.SetImageYGap = 0
        Me.btnPlayNoResult.SetLeftRounding = True
        Me.btnPlayNoResult.SetOnOff = True
        Me.btnPlayNoResult.SetRightRounding = True
        Me.btnPlayNoResult.SetSubTextMode = False
        Me.btnPlayNoResult.SetXGap = 0
        Me.btnPlayNoResult.SetYGap = 0
        Me.btnPlayNoResult.Size = New System.Drawing.Size(88, 24)
        Me.btnPlayNoResult.TabIndex = 76
        Me.btnPlayNoResult.Text = "미리 듣기"
        Me.btnPlayNoResult.UseVisualStyleBackColor = True
        'btnPlayOut
        Me.btnPlayOut.Enabled = False
        Me.btnPlayOut.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnPlayOut.ForeColor = System.Drawing.Color.Black
        Me.btnPlayOut.Location = New System.Drawing.Point(600, 96)
        Me.btnPlayOut.Name = "btnPlayOut"
        Me.btnPlayOut.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.styleJelly
        Me.btnPlayOut.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnPlayOut.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnPlayOut.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnPlayOut.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnPlayOut.SetFocusMark = True
        Me.btnPlayOut.SetImageXGap = 0
        Me.btnPlayOut.SetImageYGap = 0
        Me.btnPlayOut.SetLeftRounding = True
        Me.btnPlayOut.SetOnOff = True
        Me.btnPlayOut.SetRightRounding = True
        Me.btnPlayOut.SetSubTextMode = False
        Me.btnPlayOut.SetXGap = 0
        Me.btnPlayOut.SetYGap = 0
        Me.btnPlayOut.Size = New System.Drawing.Size(88, 24)
        Me.btnPlayOut.TabIndex = 75
        Me.btnPlayOut.Text = "미리 듣기"
        Me.btnPlayOut.UseVisualStyleBackColor = True
        'btnPlayIn
        Me.btnPlayIn.Enabled = False
        Me.btnPlayIn.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnPlayIn.ForeColor = System.Drawing.Color.Black
        Me.btnPlayIn.Location = New System.Drawing.Point(600, 64)
        Me.btnPlayIn.Name = "btnPlayIn"
        Me.btnPlayIn.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.styleJelly
        Me.btnPlayIn.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnPlayIn.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnPlayIn.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnPlayIn.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnPlayIn.SetFocusMark = True
        Me.btnPlayIn.SetImageXGap = 0
        Me.btnPlayIn.SetImageYGap = 0
        Me.btnPlayIn.SetLeftRounding = True
        Me.btnPlayIn.SetOnOff = True
        Me.btnPlayIn.SetRightRounding = True
        Me.btnPlayIn.SetSubTextMode = False
        Me.btnPlayIn.SetXGap = 0
        Me.btnPlayIn.SetYGap = 0
        Me.btnPlayIn.Size = New System.Drawing.Size(88, 24)
        Me.btnPlayIn.TabIndex = 74
        Me.btnPlayIn.Text = "미리 듣기"
        Me.btnPlayIn.UseVisualStyleBackColor = True
        'RcCommentLabel1
        Me.RcCommentLabel1.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel1.fnSetText = "어텐드앱은 앱 환경설정에서 개별 설정을 해주셔야 합니다."
        Me.RcCommentLabel1.Location = New System.Drawing.Point(8, 464)
        Me.RcCommentLabel1.Name = "RcCommentLabel1"
        Me.RcCommentLabel1.Size = New System.Drawing.Size(680, 24)
        Me.RcCommentLabel1.TabIndex = 73
        'RcCommentLabel17
        Me.RcCommentLabel17.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel17.fnSetText = "따라서, 여러 PC에서 사용시 각각 PC에서 설정을 해주셔야 합니다."
        Me.RcCommentLabel17.Location = New System.Drawing.Point(8, 432)
        Me.RcCommentLabel17.Name = "RcCommentLabel17"
        Me.RcCommentLabel17.Size = New System.Drawing.Size(680, 24)
        Me.RcCommentLabel17.TabIndex = 72
        'RcCommentLabel16
        Me.RcCommentLabel16.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel16.fnSetText = "개별 파일 선택시 파일을 서버로 업로드 하지 않습니다."
        Me.RcCommentLabel16.Location = New System.Drawing.Point(8, 400)
        Me.RcCommentLabel16.Name = "RcCommentLabel16"
        Me.RcCommentLabel16.Size = New System.Drawing.Size(680, 24)
        Me.RcCommentLabel16.TabIndex = 71
        'btnVoiceOver
        Me.btnVoiceOver.Enabled = False
        Me.btnVoiceOver.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnVoiceOver.ForeColor = System.Drawing.Color.Black
        Me.btnVoiceOver.Location = New System.Drawing.Point(504, 128)
        Me.btnVoiceOver.Name = "btnVoiceOver"
        Me.btnVoiceOver.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.styleJelly
        Me.btnVoiceOver.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnVoiceOver.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnVoiceOver.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnVoiceOver.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnVoiceOver.SetFocusMark = True
        Me.btnVoiceOver.SetImageXGap = 0
        Me.btnVoiceOver.SetImageYGap = 0
        Me.btnVoiceOver.SetLeftRounding = True
        Me.btnVoiceOver.SetOnOff = True
        Me.btnVoiceOver.SetRightRounding = True
        Me.btnVoiceOver.SetSubTextMode = False
        Me.btnVoiceOver.SetXGap = 0
        Me.btnVoiceOver.SetYGap = 0
        Me.btnVoiceOver.Size = New System.Drawing.Size(88, 24)
        Me.btnVoiceOver.TabIndex = 70
        Me.btnVoiceOver.Text = "파일 찾기"
        Me.btnVoiceOver.UseVisualStyleBackColor = True
        'txtVoiceOver
        Me.txtVoiceOver.BackColor = System.Drawing.Color.White
        Me.txtVoiceOver.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtVoiceOver.ForeColor = System.Drawing.Color.Black
        Me.txtVoiceOver.Location = New System.Drawing.Point(296, 128)
        Me.txtVoiceOver.MaxLength = 10
        Me.txtVoiceOver.Name = "txtVoiceOver"
        Me.txtVoiceOver.ReadOnly = True
        Me.txtVoiceOver.SetBackColor = System.Drawing.Color.White
        Me.txtVoiceOver.SetBackColorChange = True
        Me.txtVoiceOver.SetEnterToTabTF = False
        Me.txtVoiceOver.SetForeColor = System.Drawing.Color.Black
        Me.txtVoiceOver.SetInputAutoComma = False
        Me.txtVoiceOver.SetInputDecimalPoint = False
        Me.txtVoiceOver.SetInputMinus = False
        Me.txtVoiceOver.SetInputNumber = False
        Me.txtVoiceOver.SetInputPlus = False
        Me.txtVoiceOver.Size = New System.Drawing.Size(200, 25)
        Me.txtVoiceOver.TabIndex = 69
        Me.txtVoiceOver.TabStop = False
        Me.txtVoiceOver.TextDefault = ""
        'btnVoiceNoResult
        Me.btnVoiceNoResult.Enabled = False
        Me.btnVoiceNoResult.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnVoiceNoResult.ForeColor = System.Drawing.Color.Black
        Me.btnVoiceNoResult.Location = New System.Drawing.Point(504, 271)
        Me.btnVoiceNoResult.Name = "btnVoiceNoResult"
        Me.btnVoiceNoResult.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.styleJelly
        Me.btnVoiceNoResult.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnVoiceNoResult.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnVoiceNoResult.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnVoiceNoResult.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnVoiceNoResult.SetFocusMark = True
        Me.btnVoiceNoResult.SetImageXGap = 0
        Me.btnVoiceNoResult.SetImageYGap = 0
        Me.btnVoiceNoResult.SetLeftRounding = True
        Me.btnVoiceNoResult.SetOnOff = True
        Me.btnVoiceNoResult.SetRightRounding = True
        Me.btnVoiceNoResult.SetSubTextMode = False
        Me.btnVoiceNoResult.SetXGap = 0
        Me.btnVoiceNoResult.SetYGap = 0
        Me.btnVoiceNoResult.Size = New System.Drawing.Size(88, 24)
        Me.btnVoiceNoResult.TabIndex = 68
        Me.btnVoiceNoResult.Text = "파일 찾기"
        Me.btnVoiceNoResult.UseVisualStyleBackColor = True
        'txtVoiceNoResult
        Me.txtVoiceNoResult.BackColor = System.Drawing.Color.White
        Me.txtVoiceNoResult.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtVoiceNoResult.ForeColor = System.Drawing.Color.Black
        Me.txtVoiceNoResult.Location = New System.Drawing.Point(296, 271)
        Me.txtVoiceNoResult.MaxLength = 10
        Me.txtVoiceNoResult.Name = "txtVoiceNoResult"
        Me.txtVoiceNoResult.ReadOnly = True
        Me.txtVoiceNoResult.SetBackColor = System.Drawing.Color.White
        Me.txtVoiceNoResult.SetBackColorChange = True
        Me.txtVoiceNoResult.SetEnterToTabTF = False
        Me.txtVoiceNoResult.SetForeColor = System.Drawing.Color.Black
        Me.txtVoiceNoResult.SetInputAutoComma = False
        Me.txtVoiceNoResult.SetInputDecimalPoint = False
        Me.txtVoiceNoResult.SetInputMinus = False
        Me.txtVoiceNoResult.SetInputNumber = False
        Me.txtVoiceNoResult.SetInputPlus = False
        Me.txtVoiceNoResult.Size = New System.Drawing.Size(200, 25)
        Me.txtVoiceNoResult.TabIndex = 67
        Me.txtVoiceNoResult.TabStop = False
        Me.txtVoiceNoResult.TextDefault = ""
        'btnVoiceOut
        Me.btnVoiceOut.Enabled = False
        Me.btnVoiceOut.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnVoiceOut.ForeColor = System.Drawing.Color.Black
        Me.btnVoiceOut.Location = New System.Drawing.Point(504, 96)
        Me.btnVoiceOut.Name = "btnVoiceOut"
        Me.btnVoiceOut.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.styleJelly
        Me.btnVoiceOut.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnVoiceOut.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnVoiceOut.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnVoiceOut.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnVoiceOut.SetFocusMark = True
        Me.btnVoiceOut.SetImageXGap = 0
        Me.btnVoiceOut.SetImageYGap = 0
        Me.btnVoiceOut.SetLeftRounding = True
        Me.btnVoiceOut.SetOnOff = True
        Me.btnVoiceOut.SetRightRounding = True
        Me.btnVoiceOut.SetSubTextMode = False
        Me.btnVoiceOut.SetXGap = 0
        Me.btnVoiceOut.SetYGap = 0
        Me.btnVoiceOut.Size = New System.Drawing.Size(88, 24)
        Me.btnVoiceOut.TabIndex = 66
        Me.btnVoiceOut.Text = "파일 찾기"
        Me.btnVoiceOut.UseVisualStyleBackColor = True
        'txtVoiceOut
        Me.txtVoiceOut.BackColor = System.Drawing.Color.White
        Me.txtVoiceOut.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtVoiceOut.ForeColor = System.Drawing.Color.Black
        Me.txtVoiceOut.Location = New System.Drawing.Point(296, 96)
        Me.txtVoiceOut.MaxLength = 10
        Me.txtVoiceOut.Name = "txtVoiceOut"
        Me.txtVoiceOut.ReadOnly = True
        Me.txtVoiceOut.SetBackColor = System.Drawing.Color.White
        Me.txtVoiceOut.SetBackColorChange = True
        Me.txtVoiceOut.SetEnterToTabTF = False
        Me.txtVoiceOut.SetForeColor = System.Drawing.Color.Black
        Me.txtVoiceOut.SetInputAutoComma = False
        Me.txtVoiceOut.SetInputDecimalPoint = False
        Me.txtVoiceOut.SetInputMinus = False
        Me.txtVoiceOut.SetInputNumber = False
        Me.txtVoiceOut.SetInputPlus = False
        Me.txtVoiceOut.Size = New System.Drawing.Size(200, 25)
        Me.txtVoiceOut.TabIndex = 65
        Me.txtVoiceOut.TabStop = False
        Me.txtVoiceOut.TextDefault = ""
        'btnVoiceIn
        Me.btnVoiceIn.Enabled = False
        Me.btnVoiceIn.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnVoiceIn.ForeColor = System.Drawing.Color.Black
        Me.btnVoiceIn.Location = New System.Drawing.Point(504, 64)
        Me.btnVoiceIn.Name = "btnVoiceIn"
        Me.btnVoiceIn.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.styleJelly
        Me.btnVoiceIn.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnVoiceIn.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnVoiceIn.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnVoiceIn.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnVoiceIn.SetFocusMark = True
        Me.btnVoiceIn.SetImageXGap = 0
        Me.btnVoiceIn.SetImageYGap = 0
        Me.btnVoiceIn.SetLeftRounding = True
        Me.btnVoiceIn.SetOnOff = True
        Me.btnVoiceIn.SetRightRounding = True
        Me.btnVoiceIn.SetSubTextMode = False
        Me.btnVoiceIn.SetXGap = 0
        Me.btnVoiceIn.SetYGap = 0
        Me.btnVoiceIn.Size = New System.Drawing.Size(88, 24)
        Me.btnVoiceIn.TabIndex = 64
        Me.btnVoiceIn.Text = "파일 찾기"
        Me.btnVoiceIn.UseVisualStyleBackColor = True
        'txtVoiceIn
        Me.txtVoiceIn.BackColor = System.Drawing.Color.White
        Me.txtVoiceIn.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtVoiceIn.ForeColor = System.Drawing.Color.Black
        Me.txtVoiceIn.Location = New System.Drawing.Point(296, 64)
        Me.txtVoiceIn.MaxLength = 10
        Me.txtVoiceIn.Name = "txtVoiceIn"
        Me.txtVoiceIn.ReadOnly = True
        Me.txtVoiceIn.SetBackColor = System.Drawing.Color.White
        Me.txtVoiceIn.SetBackColorChange = True
        Me.txtVoiceIn.SetEnterToTabTF = False
        Me.txtVoiceIn.SetForeColor = System.Drawing.Color.Black
        Me.txtVoiceIn.SetInputAutoComma = False
        Me.txtVoiceIn.SetInputDecimalPoint = False
        Me.txtVoiceIn.SetInputMinus = False
        Me.txtVoiceIn.SetInputNumber = False
        Me.txtVoiceIn.SetInputPlus = False
        Me.txtVoiceIn.Size = New System.Drawing.Size(200, 25)
        Me.txtVoiceIn.TabIndex = 63
        Me.txtVoiceIn.TabStop = False
        Me.txtVoiceIn.TextDefault = ""
        'Label24
        Me.Label24.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label24.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.DimGray
        Me.Label24.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label24.Location = New System.Drawing.Point(8, 128)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(104, 24)
        Me.Label24.TabIndex = 62
        Me.Label24.Text = "만기"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'cboVoiceOver
        Me.cboVoiceOver.BackColor = System.Drawing.SystemColors.Window
        Me.cboVoiceOver.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboVoiceOver.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboVoiceOver.fnSetDefaultTextColor = True
        Me.cboVoiceOver.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.cboVoiceOver.ItemHeight = 19
        Me.cboVoiceOver.Location = New System.Drawing.Point(120, 128)
        Me.cboVoiceOver.Name = "cboVoiceOver"
        Me.cboVoiceOver.Size = New System.Drawing.Size(168, 25)
        Me.cboVoiceOver.TabIndex = 61
        'Label23
        Me.Label23.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label23.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.DimGray
        Me.Label23.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label23.Location = New System.Drawing.Point(8, 271)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(104, 24)
        Me.Label23.TabIndex = 60
        Me.Label23.Text = "불일치"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'cboVoiceNoResult
        Me.cboVoiceNoResult.BackColor = System.Drawing.SystemColors.Window
        Me.cboVoiceNoResult.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboVoiceNoResult.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboVoiceNoResult.fnSetDefaultTextColor = True
        Me.cboVoiceNoResult.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.cboVoiceNoResult.ItemHeight = 19
        Me.cboVoiceNoResult.Location = New System.Drawing.Point(120, 271)
        Me.cboVoiceNoResult.Name = "cboVoiceNoResult"
        Me.cboVoiceNoResult.Size = New System.Drawing.Size(168, 25)
        Me.cboVoiceNoResult.TabIndex = 59
        'Label22
        Me.Label22.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label22.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.DimGray
        Me.Label22.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label22.Location = New System.Drawing.Point(8, 96)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(104, 24)
        Me.Label22.TabIndex = 58
        Me.Label22.Text = "퇴장"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'cboVoiceOut
        Me.cboVoiceOut.BackColor = System.Drawing.SystemColors.Window
        Me.cboVoiceOut.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboVoiceOut.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboVoiceOut.fnSetDefaultTextColor = True
        Me.cboVoiceOut.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.cboVoiceOut.ItemHeight = 19
        Me.cboVoiceOut.Location = New System.Drawing.Point(120, 96)
        Me.cboVoiceOut.Name = "cboVoiceOut"
        Me.cboVoiceOut.Size = New System.Drawing.Size(168, 25)
        Me.cboVoiceOut.TabIndex = 57
        'Label17
        Me.Label17.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label17.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.DimGray
        Me.Label17.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label17.Location = New System.Drawing.Point(8, 64)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(104, 24)
        Me.Label17.TabIndex = 56
        Me.Label17.Text = "입장"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'cboVoiceIn
        Me.cboVoiceIn.BackColor = System.Drawing.SystemColors.Window
        Me.cboVoiceIn.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboVoiceIn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboVoiceIn.fnSetDefaultTextColor = True
        Me.cboVoiceIn.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.cboVoiceIn.ItemHeight = 19
        Me.cboVoiceIn.Location = New System.Drawing.Point(120, 64)
        Me.cboVoiceIn.Name = "cboVoiceIn"
        Me.cboVoiceIn.Size = New System.Drawing.Size(168, 25)
        Me.cboVoiceIn.TabIndex = 55
        'Label12
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.Label12.ForeColor = System.Drawing.Color.DimGray
        Me.Label12.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label12.Location = New System.Drawing.Point(8, 32)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(680, 23)
        Me.Label12.TabIndex = 48
        Me.Label12.Text = "PC에서 자동 출석시 출력될 음성 멘트를 설정합니다."
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label13
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label13.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label13.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label13.Location = New System.Drawing.Point(8, 8)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(680, 23)
        Me.Label13.TabIndex = 7
        Me.Label13.Text = "음성출력 설정"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'OpenFileDialog3
        Me.OpenFileDialog3.Filter = "png 파일|*.png"
        Me.OpenFileDialog3.Title = "파일 선택"
        'chkAttendOnePerDayCheckTF
        Me.chkAttendOnePerDayCheckTF.BackColor = System.Drawing.Color.Transparent
        Me.chkAttendOnePerDayCheckTF.Checked = True
        Me.chkAttendOnePerDayCheckTF.EventEnabled = True
        Me.chkAttendOnePerDayCheckTF.fnGetText = "하루 한번만 출석 가능"
        Me.chkAttendOnePerDayCheckTF.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkAttendOnePerDayCheckTF.Location = New System.Drawing.Point(120, 224)
        Me.chkAttendOnePerDayCheckTF.Name = "chkAttendOnePerDayCheckTF"
        Me.chkAttendOnePerDayCheckTF.Size = New System.Drawing.Size(184, 24)
        Me.chkAttendOnePerDayCheckTF.TabIndex = 59
        'pnlVisitPurpose
        Me.pnlVisitPurpose.Controls.Add(Me.Label10)
        Me.pnlVisitPurpose.Controls.Add(Me.btnVisitDown)
        Me.pnlVisitPurpose.Controls.Add(Me.btnVisitUp)
        Me.pnlVisitPurpose.Controls.Add(Me.btnVisitRemove)
        Me.pnlVisitPurpose.Controls.Add(Me.btnVisitModify)
        Me.pnlVisitPurpose.Controls.Add(Me.lvVisitPurpose)
        Me.pnlVisitPurpose.Controls.Add(Me.btnVisitAdd)
        Me.pnlVisitPurpose.Controls.Add(Me.Label11)
        Me.pnlVisitPurpose.fnSetDiameter = 0
        Me.pnlVisitPurpose.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.pnlVisitPurpose.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.pnlVisitPurpose.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.pnlVisitPurpose.Location = New System.Drawing.Point(208, 8)
        Me.pnlVisitPurpose.Name = "pnlVisitPurpose"
        Me.pnlVisitPurpose.Size = New System.Drawing.Size(696, 496)
        Me.pnlVisitPurpose.TabIndex = 53
        Me.pnlVisitPurpose.Visible = False
        'Label10
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.DimGray
        Me.Label10.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label10.Location = New System.Drawing.Point(8, 32)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(680, 23)
        Me.Label10.TabIndex = 38
        Me.Label10.Text = "비회원 출입시 방문 목적을 선택하여 기록·관리할 수 있습니다."
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'btnVisitDown
        Me.btnVisitDown.ForeColor = System.Drawing.Color.Black
        Me.btnVisitDown.Image = My.Resources.Resources.arrow_down
        Me.btnVisitDown.Location = New System.Drawing.Point(656, 464)
        Me.btnVisitDown.Name = "btnVisitDown"
        Me.btnVisitDown.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.styleJelly
        Me.btnVisitDown.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnVisitDown.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnVisitDown.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnVisitDown.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnVisitDown.SetFocusMark = True
        Me.btnVisitDown.SetImageXGap = 0
        Me.btnVisitDown.SetImageYGap = 0
        Me.btnVisitDown.SetLeftRounding = True
        Me.btnVisitDown.SetOnOff = True
        Me.btnVisitDown.SetRightRounding = True
        Me.btnVisitDown.SetSubTextMode = False
        Me.btnVisitDown.SetXGap = 0
        Me.btnVisitDown.SetYGap = 0
        Me.btnVisitDown.Size = New System.Drawing.Size(32, 24)
        Me.btnVisitDown.TabIndex = 37
        Me.btnVisitDown.Text = " "
        Me.btnVisitDown.UseVisualStyleBackColor = True
        'btnVisitUp
        Me.btnVisitUp.ForeColor = System.Drawing.Color.Black
        Me.btnVisitUp.Image = My.Resources.Resources.arrow_up
        Me.btnVisitUp.Location = New System.Drawing.Point(616, 464)
        Me.btnVisitUp.Name = "btnVisitUp"
        Me.btnVisitUp.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.styleJelly
        Me.btnVisitUp.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnVisitUp.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnVisitUp.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnVisitUp.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnVisitUp.SetFocusMark = True
        Me.btnVisitUp.SetImageXGap = 0
        Me.btnVisitUp.SetImageYGap = 0
        Me.btnVisitUp.SetLeftRounding = True
        Me.btnVisitUp.SetOnOff = True
        Me.btnVisitUp.SetRightRounding = True
        Me.btnVisitUp.SetSubTextMode = False
        Me.btnVisitUp.SetXGap = 0
        Me.btnVisitUp.SetYGap = 0
        Me.btnVisitUp.Size = New System.Drawing.Size(32, 24)
        Me.btnVisitUp.TabIndex = 36
        Me.btnVisitUp.Text = " "
        Me.btnVisitUp.UseVisualStyleBackColor = True
        'btnVisitRemove
        Me.btnVisitRemove.ForeColor = System.Drawing.Color.Black
        Me.btnVisitRemove.Location = New System.Drawing.Point(200, 464)
        Me.btnVisitRemove.Name = "btnVisitRemove"
        Me.btnVisitRemove.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.styleJelly
        Me.btnVisitRemove.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnVisitRemove.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnVisitRemove.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnVisitRemove.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnVisitRemove.SetFocusMark = True
        Me.btnVisitRemove.SetImageXGap = 0
        Me.btnVisitRemove.SetImageYGap = 0
        Me.btnVisitRemove.SetLeftRounding = True
        Me.btnVisitRemove.SetOnOff = True
        Me.btnVisitRemove.SetRightRounding = True
        Me.btnVisitRemove.SetSubTextMode = False
        Me.btnVisitRemove.SetXGap = 0
        Me.btnVisitRemove.SetYGap = 0
        Me.btnVisitRemove.Size = New System.Drawing.Size(88, 24)
        Me.btnVisitRemove.TabIndex = 33
        Me.btnVisitRemove.Text = "삭제"
        Me.btnVisitRemove.UseVisualStyleBackColor = True
        'btnVisitModify
        Me.btnVisitModify.ForeColor = System.Drawing.Color.Black
        Me.btnVisitModify.Location = New System.Drawing.Point(104, 464)
        Me.btnVisitModify.Name = "btnVisitModify"
        Me.btnVisitModify.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.styleJelly
        Me.btnVisitModify.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnVisitModify.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnVisitModify.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnVisitModify.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnVisitModify.SetFocusMark = True
        Me.btnVisitModify.SetImageXGap = 0
        Me.btnVisitModify.SetImageYGap = 0
        Me.btnVisitModify.SetLeftRounding = True
        Me.btnVisitModify.SetOnOff = True
        Me.btnVisitModify.SetRightRounding = True
        Me.btnVisitModify.SetSubTextMode = False
        Me.btnVisitModify.SetXGap = 0
        Me.btnVisitModify.SetYGap = 0
        Me.btnVisitModify.Size = New System.Drawing.Size(88, 24)
        Me.btnVisitModify.TabIndex = 32
        Me.btnVisitModify.Text = "수정"
        Me.btnVisitModify.UseVisualStyleBackColor = True
        'lvVisitPurpose
        Me.lvVisitPurpose.AllowColumnReorder = True
        Me.lvVisitPurpose.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvVisitPurpose.AutoNoResult = False
        Me.lvVisitPurpose.AutoSort = True
        Me.lvVisitPurpose.AutoSortEndUpdate = True
        Me.lvVisitPurpose.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader4})
        Me.lvVisitPurpose.fnSetColumnSizeSaveTF = True
        Me.lvVisitPurpose.fnSetCopyTF = True
        Me.lvVisitPurpose.fnSetDelTF = True
        Me.lvVisitPurpose.fnUseFilterTF = False
        Me.lvVisitPurpose.FullRowSelect = True
        Me.lvVisitPurpose.GridLines = True
        Me.lvVisitPurpose.HideSelection = False
        Me.lvVisitPurpose.Location = New System.Drawing.Point(8, 64)
        Me.lvVisitPurpose.MultiSelect = False
        Me.lvVisitPurpose.Name = "lvVisitPurpose"
        Me.lvVisitPurpose.Size = New System.Drawing.Size(680, 392)
        Me.lvVisitPurpose.TabIndex = 31
        Me.lvVisitPurpose.UseCompatibleStateImageBehavior = False
        Me.lvVisitPurpose.View = System.Windows.Forms.View.Details
        'ColumnHeader4
        Me.ColumnHeader4.Text = "방문 목적"
        Me.ColumnHeader4.Width = 150
        'btnVisitAdd
        Me.btnVisitAdd.ForeColor = System.Drawing.Color.Black
        Me.btnVisitAdd.Location = New System.Drawing.Point(8, 464)
        Me.btnVisitAdd.Name = "btnVisitAdd"
        Me.btnVisitAdd.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.styleJelly
        Me.btnVisitAdd.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnVisitAdd.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnVisitAdd.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnVisitAdd.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnVisitAdd.SetFocusMark = True
        Me.btnVisitAdd.SetImageXGap = 0
        Me.btnVisitAdd.SetImageYGap = 0
        Me.btnVisitAdd.SetLeftRounding = True
        Me.btnVisitAdd.SetOnOff = True
        Me.btnVisitAdd.SetRightRounding = True
        Me.btnVisitAdd.SetSubTextMode = False
        Me.btnVisitAdd.SetXGap = 0
        Me.btnVisitAdd.SetYGap = 0
        Me.btnVisitAdd.Size = New System.Drawing.Size(88, 24)
        Me.btnVisitAdd.TabIndex = 4
        Me.btnVisitAdd.Text = "등록"
        Me.btnVisitAdd.UseVisualStyleBackColor = True
        'Label11
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label11.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label11.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label11.Location = New System.Drawing.Point(8, 8)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(568, 23)
        Me.Label11.TabIndex = 0
        Me.Label11.Text = "방문목적 설정"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label21
        Me.Label21.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label21.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.DimGray
        Me.Label21.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label21.Location = New System.Drawing.Point(8, 416)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(104, 24)
        Me.Label21.TabIndex = 60
        Me.Label21.Text = "직원 근태"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'chkAttendStaffCheckTF
        Me.chkAttendStaffCheckTF.BackColor = System.Drawing.Color.Transparent
        Me.chkAttendStaffCheckTF.Checked = True
        Me.chkAttendStaffCheckTF.EventEnabled = True
        Me.chkAttendStaffCheckTF.fnGetText = "직원 근태 사용"
        Me.chkAttendStaffCheckTF.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkAttendStaffCheckTF.Location = New System.Drawing.Point(120, 416)
        Me.chkAttendStaffCheckTF.Name = "chkAttendStaffCheckTF"
        Me.chkAttendStaffCheckTF.Size = New System.Drawing.Size(184, 24)
        Me.chkAttendStaffCheckTF.TabIndex = 61
        'lblAttendStaffCheckTF
        Me.lblAttendStaffCheckTF.BackColor = System.Drawing.Color.Transparent
        Me.lblAttendStaffCheckTF.fnSetText = "어텐드앱에서 휴대폰 번호로 입력하여 근태 체크를 할 수 있습니다."
        Me.lblAttendStaffCheckTF.Location = New System.Drawing.Point(120, 448)
        Me.lblAttendStaffCheckTF.Name = "lblAttendStaffCheckTF"
        Me.lblAttendStaffCheckTF.Size = New System.Drawing.Size(560, 24)
        Me.lblAttendStaffCheckTF.TabIndex = 62
        'RcCommentLabel4
        Me.RcCommentLabel4.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel4.fnSetText = "어텐드앱에서 출입시 PC에서 알림을 표시합니다. 재시작 후 적용됩니다."
        Me.RcCommentLabel4.Location = New System.Drawing.Point(120, 384)
        Me.RcCommentLabel4.Name = "RcCommentLabel4"
        Me.RcCommentLabel4.Size = New System.Drawing.Size(560, 24)
        Me.RcCommentLabel4.TabIndex = 65
        'chkAttendNotifyTF
        Me.chkAttendNotifyTF.BackColor = System.Drawing.Color.Transparent
        Me.chkAttendNotifyTF.Checked = True
        Me.chkAttendNotifyTF.EventEnabled = True
        Me.chkAttendNotifyTF.fnGetText = "어텐드앱 출입 팝업 알림"
        Me.chkAttendNotifyTF.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkAttendNotifyTF.Location = New System.Drawing.Point(120, 288)
        Me.chkAttendNotifyTF.Name = "chkAttendNotifyTF"
        Me.chkAttendNotifyTF.Size = New System.Drawing.Size(272, 24)
        Me.chkAttendNotifyTF.TabIndex = 64
        'Label33
        Me.Label33.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label33.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.DimGray
        Me.Label33.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label33.Location = New System.Drawing.Point(8, 288)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(104, 24)
        Me.Label33.TabIndex = 63
        Me.Label33.Text = "알림"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'chkAttendEndDayTF
        Me.chkAttendEndDayTF.BackColor = System.Drawing.Color.Transparent
        Me.chkAttendEndDayTF.Checked = False
        Me.chkAttendEndDayTF.Enabled = False
        Me.chkAttendEndDayTF.EventEnabled = True
        Me.chkAttendEndDayTF.fnGetText = "만기 당일 출석 가능"
        Me.chkAttendEndDayTF.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkAttendEndDayTF.Location = New System.Drawing.Point(312, 192)
        Me.chkAttendEndDayTF.Name = "chkAttendEndDayTF"
        Me.chkAttendEndDayTF.Size = New System.Drawing.Size(184, 24)
        Me.chkAttendEndDayTF.TabIndex = 66
        'chkAttendNotifyAlarmTF
        Me.chkAttendNotifyAlarmTF.BackColor = System.Drawing.Color.Transparent
        Me.chkAttendNotifyAlarmTF.Checked = False
        Me.chkAttendNotifyAlarmTF.EventEnabled = True
        Me.chkAttendNotifyAlarmTF.fnGetText = "팝업 시 알림음 출력"
        Me.chkAttendNotifyAlarmTF.Location = New System.Drawing.Point(120, 352)
        Me.chkAttendNotifyAlarmTF.Name = "chkAttendNotifyAlarmTF"
        Me.chkAttendNotifyAlarmTF.Size = New System.Drawing.Size(272, 24)
        Me.chkAttendNotifyAlarmTF.TabIndex = 77
        'chkAttendNotifyOneTF
        Me.chkAttendNotifyOneTF.BackColor = System.Drawing.Color.Transparent
        Me.chkAttendNotifyOneTF.Checked = False
        Me.chkAttendNotifyOneTF.EventEnabled = True
        Me.chkAttendNotifyOneTF.fnGetText = "여러명 동시 출입 시 하나만 표시"
        Me.chkAttendNotifyOneTF.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkAttendNotifyOneTF.Location = New System.Drawing.Point(120, 320)
        Me.chkAttendNotifyOneTF.Name = "chkAttendNotifyOneTF"
        Me.chkAttendNotifyOneTF.Size = New System.Drawing.Size(272, 24)
        Me.chkAttendNotifyOneTF.TabIndex = 78
        'frmConfigAttend
        Me.ClientSize = New System.Drawing.Size(912, 552)
        Me.Controls.Add(Me.ProgressBar)
        Me.Controls.Add(Me.lvConfig)
        Me.Controls.Add(Me.pnlVoice)
        Me.Controls.Add(Me.pnlCard)
        Me.Controls.Add(Me.pnlVisitPurpose)
        Me.Controls.Add(Me.pnlKiosk)
        Me.Controls.Add(Me.pnlApp)
        Me.Name = "frmConfigAttend"
        Me.Text = "출입 설정"
        Me.Controls.SetChildIndex(Me.pnlApp, 0)
        Me.Controls.SetChildIndex(Me.pnlKiosk, 0)
        Me.Controls.SetChildIndex(Me.pnlVisitPurpose, 0)
        Me.Controls.SetChildIndex(Me.pnlCard, 0)
        Me.Controls.SetChildIndex(Me.pnlVoice, 0)
        Me.Controls.SetChildIndex(Me.pnlMain, 0)
        Me.Controls.SetChildIndex(Me.btnOk, 0)
        Me.Controls.SetChildIndex(Me.btnCancel, 0)
        Me.Controls.SetChildIndex(Me.lvConfig, 0)
        Me.Controls.SetChildIndex(Me.ProgressBar, 0)
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlApp.ResumeLayout(False)
        Me.pnlApp.PerformLayout()
        Me.pnlKiosk.ResumeLayout(False)
        Me.pnlKiosk.PerformLayout()
        Me.pnlCard.ResumeLayout(False)
        Me.pnlCard.PerformLayout()
        Me.pnlVoice.ResumeLayout(False)
        Me.pnlVoice.PerformLayout()
        Me.pnlVisitPurpose.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
