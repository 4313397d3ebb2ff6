Partial Class frmKiosk
    Inherits RenriLia.frm00ShowDialog

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmKiosk))
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.imgAttendWeek = New System.Windows.Forms.ImageList(Me.components)
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.mnuWinNormal = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuWinMax = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuKioskConfig = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuWinClose = New System.Windows.Forms.ToolStripMenuItem()
        Me.pnlKiosk = New System.Windows.Forms.Panel()
        Me.pnlOneLineNotice = New System.Windows.Forms.Panel()
        Me.txtOneLineNotice = New System.Windows.Forms.Label()
        Me.pnlCompanyTitle = New System.Windows.Forms.Panel()
        Me.btnToStart = New System.Windows.Forms.Label()
        Me.txtCompanyTitle = New System.Windows.Forms.Label()
        Me.pnlHeadMove = New System.Windows.Forms.Panel()
        Me.pnlCovid19Check = New System.Windows.Forms.Panel()
        Me.chkAsk3No = New RiverControl.RiverButton()
        Me.chkAsk3Yes = New RiverControl.RiverButton()
        Me.chkAsk2No = New RiverControl.RiverButton()
        Me.chkAsk2Yes = New RiverControl.RiverButton()
        Me.chkAsk1No = New RiverControl.RiverButton()
        Me.chkAsk1Yes = New RiverControl.RiverButton()
        Me.lblQ3 = New System.Windows.Forms.Label()
        Me.btnSave = New RiverControl.RiverButton()
        Me.lblQ2 = New System.Windows.Forms.Label()
        Me.lblQ1 = New System.Windows.Forms.Label()
        Me.pnlInputMember = New System.Windows.Forms.Panel()
        Me.pnlBodyTemp = New System.Windows.Forms.Panel()
        Me.txtTitleBodyTempDesc = New System.Windows.Forms.Label()
        Me.pnlBodyTempActive = New System.Windows.Forms.Panel()
        Me.RiverPanel5 = New RiverControl.RiverPanel()
        Me.txtBodyTemp = New System.Windows.Forms.Label()
        Me.txtTitleBodyTemp = New System.Windows.Forms.Label()
        Me.btnConfirm = New RiverControl.RiverButton()
        Me.pnlMemberPwd = New System.Windows.Forms.Panel()
        Me.pnlMemberPwdBack = New RiverControl.RiverPanel()
        Me.txtMemberPwd = New System.Windows.Forms.Label()
        Me.pnlMemberMobile = New System.Windows.Forms.Panel()
        Me.pnlMemberMobileBack = New RiverControl.RiverPanel()
        Me.txtMemberMobile = New System.Windows.Forms.Label()
        Me.btnNum0 = New RiverControl.RiverButton()
        Me.btnDel = New RiverControl.RiverButton()
        Me.btnNum9 = New RiverControl.RiverButton()
        Me.btnNum8 = New RiverControl.RiverButton()
        Me.btnNum7 = New RiverControl.RiverButton()
        Me.btnNum6 = New RiverControl.RiverButton()
        Me.btnNum5 = New RiverControl.RiverButton()
        Me.btnNum4 = New RiverControl.RiverButton()
        Me.txtitlePwd = New System.Windows.Forms.Label()
        Me.txtTitlePhone = New System.Windows.Forms.Label()
        Me.btnNum3 = New RiverControl.RiverButton()
        Me.btnNum2 = New RiverControl.RiverButton()
        Me.btnNum1 = New RiverControl.RiverButton()
        Me.pnlMemberInfo = New System.Windows.Forms.Panel()
        Me.pnlTodayAttend = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.imgAttSum = New System.Windows.Forms.Label()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.imgAttSat = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.imgAttFri = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.imgAttThu = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.imgAttWed = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.imgAttTue = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.imgAttMon = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.imgAttSun = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.btnBackToInput = New RiverControl.RiverButton()
        Me.txtAttendMessage = New System.Windows.Forms.Label()
        Me.pnlLockerInfo = New RiverControl.RiverPanel()
        Me.txtLockInfo = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.RiverPanel3 = New RiverControl.RiverPanel()
        Me.txtProgramInfo = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.RiverPanel2 = New RiverControl.RiverPanel()
        Me.txtProgramName = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.RiverPanel1 = New RiverControl.RiverPanel()
        Me.txtMemberName = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.picMemberPhoto = New System.Windows.Forms.PictureBox()
        Me.pnlMessage = New RiverControl.RiverPanel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.txtMessage = New System.Windows.Forms.Label()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.pnlKiosk.SuspendLayout()
        Me.pnlOneLineNotice.SuspendLayout()
        Me.pnlCompanyTitle.SuspendLayout()
        Me.pnlCovid19Check.SuspendLayout()
        Me.pnlInputMember.SuspendLayout()
        Me.pnlBodyTemp.SuspendLayout()
        Me.pnlBodyTempActive.SuspendLayout()
        Me.RiverPanel5.SuspendLayout()
        Me.pnlMemberPwd.SuspendLayout()
        Me.pnlMemberPwdBack.SuspendLayout()
        Me.pnlMemberMobile.SuspendLayout()
        Me.pnlMemberMobileBack.SuspendLayout()
        Me.pnlMemberInfo.SuspendLayout()
        Me.pnlTodayAttend.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.pnlLockerInfo.SuspendLayout()
        Me.RiverPanel3.SuspendLayout()
        Me.RiverPanel2.SuspendLayout()
        Me.RiverPanel1.SuspendLayout()
        CType(Me.picMemberPhoto, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlMessage.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(1270, 736)
        Me.btnCancel.Visible = False
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(1174, 736)
        Me.btnOk.Visible = False
        '
        'pnlMain
        '
        Me.pnlMain.Location = New System.Drawing.Point(1080, 736)
        Me.pnlMain.Size = New System.Drawing.Size(88, 24)
        Me.pnlMain.Visible = False
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'imgAttendWeek
        '
        Me.imgAttendWeek.ImageStream = CType(resources.GetObject("imgAttendWeek.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgAttendWeek.TransparentColor = System.Drawing.Color.Transparent
        Me.imgAttendWeek.Images.SetKeyName(0, "at_cross.png")
        Me.imgAttendWeek.Images.SetKeyName(1, "at_check.png")
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuWinNormal, Me.mnuWinMax, Me.ToolStripSeparator1, Me.mnuKioskConfig, Me.ToolStripSeparator2, Me.mnuWinClose})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(192, 104)
        '
        'mnuWinNormal
        '
        Me.mnuWinNormal.Name = "mnuWinNormal"
        Me.mnuWinNormal.Size = New System.Drawing.Size(191, 22)
        Me.mnuWinNormal.Text = "이전 크기로 복원(Esc)"
        '
        'mnuWinMax
        '
        Me.mnuWinMax.Name = "mnuWinMax"
        Me.mnuWinMax.Size = New System.Drawing.Size(191, 22)
        Me.mnuWinMax.Text = "최대화(Alt+Enter)"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(188, 6)
        '
        'mnuKioskConfig
        '
        Me.mnuKioskConfig.Name = "mnuKioskConfig"
        Me.mnuKioskConfig.Size = New System.Drawing.Size(191, 22)
        Me.mnuKioskConfig.Text = "환경설정"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(188, 6)
        '
        'mnuWinClose
        '
        Me.mnuWinClose.Name = "mnuWinClose"
        Me.mnuWinClose.Size = New System.Drawing.Size(191, 22)
        Me.mnuWinClose.Text = "창닫기(Alt+F4)"
        '
        'pnlKiosk
        '
        Me.pnlKiosk.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pnlKiosk.ContextMenuStrip = Me.ContextMenuStrip1
        Me.pnlKiosk.Controls.Add(Me.pnlOneLineNotice)
        Me.pnlKiosk.Controls.Add(Me.pnlCompanyTitle)
        Me.pnlKiosk.Controls.Add(Me.pnlCovid19Check)
        Me.pnlKiosk.Controls.Add(Me.pnlInputMember)
        Me.pnlKiosk.Controls.Add(Me.pnlMemberInfo)
        Me.pnlKiosk.Location = New System.Drawing.Point(8, 8)
        Me.pnlKiosk.Name = "pnlKiosk"
        Me.pnlKiosk.Size = New System.Drawing.Size(1320, 752)
        Me.pnlKiosk.TabIndex = 7
        '
        'pnlOneLineNotice
        '
        Me.pnlOneLineNotice.BackColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(62, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.pnlOneLineNotice.ContextMenuStrip = Me.ContextMenuStrip1
        Me.pnlOneLineNotice.Controls.Add(Me.txtOneLineNotice)
        Me.pnlOneLineNotice.Cursor = System.Windows.Forms.Cursors.Default
        Me.pnlOneLineNotice.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlOneLineNotice.Location = New System.Drawing.Point(0, 96)
        Me.pnlOneLineNotice.Name = "pnlOneLineNotice"
        Me.pnlOneLineNotice.Size = New System.Drawing.Size(1320, 48)
        Me.pnlOneLineNotice.TabIndex = 11
        '
        'txtOneLineNotice
        '
        Me.txtOneLineNotice.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtOneLineNotice.Font = New System.Drawing.Font("맑은 고딕", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtOneLineNotice.ForeColor = System.Drawing.Color.White
        Me.txtOneLineNotice.Location = New System.Drawing.Point(16, 8)
        Me.txtOneLineNotice.Name = "txtOneLineNotice"
        Me.txtOneLineNotice.Size = New System.Drawing.Size(1296, 32)
        Me.txtOneLineNotice.TabIndex = 8
        Me.txtOneLineNotice.Text = "{한줄공지}"
        '
        'pnlCompanyTitle
        '
        Me.pnlCompanyTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(41, Byte), Integer))
        Me.pnlCompanyTitle.ContextMenuStrip = Me.ContextMenuStrip1
        Me.pnlCompanyTitle.Controls.Add(Me.btnToStart)
        Me.pnlCompanyTitle.Controls.Add(Me.txtCompanyTitle)
        Me.pnlCompanyTitle.Controls.Add(Me.pnlHeadMove)
        Me.pnlCompanyTitle.Cursor = System.Windows.Forms.Cursors.Default
        Me.pnlCompanyTitle.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlCompanyTitle.Location = New System.Drawing.Point(0, 0)
        Me.pnlCompanyTitle.Name = "pnlCompanyTitle"
        Me.pnlCompanyTitle.Size = New System.Drawing.Size(1320, 96)
        Me.pnlCompanyTitle.TabIndex = 6
        '
        'btnToStart
        '
        Me.btnToStart.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnToStart.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnToStart.Font = New System.Drawing.Font("맑은 고딕", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnToStart.ForeColor = System.Drawing.Color.White
        Me.btnToStart.Location = New System.Drawing.Point(1216, 8)
        Me.btnToStart.Name = "btnToStart"
        Me.btnToStart.Size = New System.Drawing.Size(88, 88)
        Me.btnToStart.TabIndex = 9
        Me.btnToStart.Text = "×"
        Me.btnToStart.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtCompanyTitle
        '
        Me.txtCompanyTitle.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtCompanyTitle.Font = New System.Drawing.Font("맑은 고딕", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtCompanyTitle.ForeColor = System.Drawing.Color.White
        Me.txtCompanyTitle.Location = New System.Drawing.Point(16, 8)
        Me.txtCompanyTitle.Name = "txtCompanyTitle"
        Me.txtCompanyTitle.Size = New System.Drawing.Size(872, 88)
        Me.txtCompanyTitle.TabIndex = 8
        Me.txtCompanyTitle.Text = "{회사명}"
        Me.txtCompanyTitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlHeadMove
        '
        Me.pnlHeadMove.BackColor = System.Drawing.Color.Transparent
        Me.pnlHeadMove.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.pnlHeadMove.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlHeadMove.Location = New System.Drawing.Point(0, 0)
        Me.pnlHeadMove.Name = "pnlHeadMove"
        Me.pnlHeadMove.Size = New System.Drawing.Size(1320, 16)
        Me.pnlHeadMove.TabIndex = 5
        '
        'pnlCovid19Check
        '
        Me.pnlCovid19Check.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.pnlCovid19Check.BackColor = System.Drawing.Color.Transparent
        Me.pnlCovid19Check.ContextMenuStrip = Me.ContextMenuStrip1
        Me.pnlCovid19Check.Controls.Add(Me.chkAsk3No)
        Me.pnlCovid19Check.Controls.Add(Me.chkAsk3Yes)
        Me.pnlCovid19Check.Controls.Add(Me.chkAsk2No)
        Me.pnlCovid19Check.Controls.Add(Me.chkAsk2Yes)
        Me.pnlCovid19Check.Controls.Add(Me.chkAsk1No)
        Me.pnlCovid19Check.Controls.Add(Me.chkAsk1Yes)
        Me.pnlCovid19Check.Controls.Add(Me.lblQ3)
        Me.pnlCovid19Check.Controls.Add(Me.btnSave)
        Me.pnlCovid19Check.Controls.Add(Me.lblQ2)
        Me.pnlCovid19Check.Controls.Add(Me.lblQ1)
        Me.pnlCovid19Check.Location = New System.Drawing.Point(136, 184)
        Me.pnlCovid19Check.Name = "pnlCovid19Check"
        Me.pnlCovid19Check.Size = New System.Drawing.Size(1048, 512)
        Me.pnlCovid19Check.TabIndex = 10
        Me.pnlCovid19Check.Visible = False
        '
        'chkAsk3No
        '
        Me.chkAsk3No.Font = New System.Drawing.Font("맑은 고딕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkAsk3No.ForeColor = System.Drawing.Color.White
        Me.chkAsk3No.Location = New System.Drawing.Point(888, 304)
        Me.chkAsk3No.Name = "chkAsk3No"
        Me.chkAsk3No.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.bsCheckButton
        Me.chkAsk3No.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.chkAsk3No.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.chkAsk3No.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.chkAsk3No.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.chkAsk3No.SetFocusMark = True
        Me.chkAsk3No.SetImageXGap = 0
        Me.chkAsk3No.SetImageYGap = 0
        Me.chkAsk3No.SetLeftRounding = True
        Me.chkAsk3No.SetOnOff = False
        Me.chkAsk3No.SetRightRounding = True
        Me.chkAsk3No.SetSubTextMode = False
        Me.chkAsk3No.SetXGap = 0
        Me.chkAsk3No.SetYGap = 0
        Me.chkAsk3No.Size = New System.Drawing.Size(104, 48)
        Me.chkAsk3No.TabIndex = 28
        Me.chkAsk3No.Text = "아니오"
        Me.chkAsk3No.UseVisualStyleBackColor = True
        '
        'chkAsk3Yes
        '
        Me.chkAsk3Yes.Font = New System.Drawing.Font("맑은 고딕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkAsk3Yes.ForeColor = System.Drawing.Color.White
        Me.chkAsk3Yes.Location = New System.Drawing.Point(785, 304)
        Me.chkAsk3Yes.Name = "chkAsk3Yes"
        Me.chkAsk3Yes.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.bsCheckButton
        Me.chkAsk3Yes.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.chkAsk3Yes.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.chkAsk3Yes.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.chkAsk3Yes.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.chkAsk3Yes.SetFocusMark = True
        Me.chkAsk3Yes.SetImageXGap = 0
        Me.chkAsk3Yes.SetImageYGap = 0
        Me.chkAsk3Yes.SetLeftRounding = True
        Me.chkAsk3Yes.SetOnOff = False
        Me.chkAsk3Yes.SetRightRounding = True
        Me.chkAsk3Yes.SetSubTextMode = False
        Me.chkAsk3Yes.SetXGap = 0
        Me.chkAsk3Yes.SetYGap = 0
        Me.chkAsk3Yes.Size = New System.Drawing.Size(104, 48)
        Me.chkAsk3Yes.TabIndex = 27
        Me.chkAsk3Yes.Text = "예"
        Me.chkAsk3Yes.UseVisualStyleBackColor = True
        '
        'chkAsk2No
        '
        Me.chkAsk2No.Font = New System.Drawing.Font("맑은 고딕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkAsk2No.ForeColor = System.Drawing.Color.White
        Me.chkAsk2No.Location = New System.Drawing.Point(888, 176)
        Me.chkAsk2No.Name = "chkAsk2No"
        Me.chkAsk2No.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.bsCheckButton
        Me.chkAsk2No.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.chkAsk2No.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.chkAsk2No.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.chkAsk2No.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.chkAsk2No.SetFocusMark = True
        Me.chkAsk2No.SetImageXGap = 0
        Me.chkAsk2No.SetImageYGap = 0
        Me.chkAsk2No.SetLeftRounding = True
        Me.chkAsk2No.SetOnOff = False
        Me.chkAsk2No.SetRightRounding = True
        Me.chkAsk2No.SetSubTextMode = False
        Me.chkAsk2No.SetXGap = 0
        Me.chkAsk2No.SetYGap = 0
        Me.chkAsk2No.Size = New System.Drawing.Size(104, 48)
        Me.chkAsk2No.TabIndex = 26
        Me.chkAsk2No.Text = "아니오"
        Me.chkAsk2No.UseVisualStyleBackColor = True
        '
        'chkAsk2Yes
        '
        Me.chkAsk2Yes.Font = New System.Drawing.Font("맑은 고딕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkAsk2Yes.ForeColor = System.Drawing.Color.White
        Me.chkAsk2Yes.Location = New System.Drawing.Point(785, 176)
        Me.chkAsk2Yes.Name = "chkAsk2Yes"
        Me.chkAsk2Yes.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.bsCheckButton
        Me.chkAsk2Yes.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.chkAsk2Yes.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.chkAsk2Yes.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.chkAsk2Yes.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.chkAsk2Yes.SetFocusMark = True
        Me.chkAsk2Yes.SetImageXGap = 0
        Me.chkAsk2Yes.SetImageYGap = 0
        Me.chkAsk2Yes.SetLeftRounding = True
        Me.chkAsk2Yes.SetOnOff = False
        Me.chkAsk2Yes.SetRightRounding = True
        Me.chkAsk2Yes.SetSubTextMode = False
        Me.chkAsk2Yes.SetXGap = 0
        Me.chkAsk2Yes.SetYGap = 0
        Me.chkAsk2Yes.Size = New System.Drawing.Size(104, 48)
        Me.chkAsk2Yes.TabIndex = 25
        Me.chkAsk2Yes.Text = "예"
        Me.chkAsk2Yes.UseVisualStyleBackColor = True
        '
        'chkAsk1No
        '
        Me.chkAsk1No.Font = New System.Drawing.Font("맑은 고딕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkAsk1No.ForeColor = System.Drawing.Color.White
        Me.chkAsk1No.Location = New System.Drawing.Point(888, 48)
        Me.chkAsk1No.Name = "chkAsk1No"
        Me.chkAsk1No.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.bsCheckButton
        Me.chkAsk1No.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.chkAsk1No.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.chkAsk1No.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.chkAsk1No.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.chkAsk1No.SetFocusMark = True
        Me.chkAsk1No.SetImageXGap = 0
        Me.chkAsk1No.SetImageYGap = 0
        Me.chkAsk1No.SetLeftRounding = True
        Me.chkAsk1No.SetOnOff = False
        Me.chkAsk1No.SetRightRounding = True
        Me.chkAsk1No.SetSubTextMode = False
        Me.chkAsk1No.SetXGap = 0
        Me.chkAsk1No.SetYGap = 0
        Me.chkAsk1No.Size = New System.Drawing.Size(104, 48)
        Me.chkAsk1No.TabIndex = 24
        Me.chkAsk1No.Text = "아니오"
        Me.chkAsk1No.UseVisualStyleBackColor = True
        '
        'chkAsk1Yes
        '
        Me.chkAsk1Yes.Font = New System.Drawing.Font("맑은 고딕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkAsk1Yes.ForeColor = System.Drawing.Color.White
        Me.chkAsk1Yes.Location = New System.Drawing.Point(785, 48)
        Me.chkAsk1Yes.Name = "chkAsk1Yes"
        Me.chkAsk1Yes.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.bsCheckButton
        Me.chkAsk1Yes.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.chkAsk1Yes.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.chkAsk1Yes.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.chkAsk1Yes.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.chkAsk1Yes.SetFocusMark = True
        Me.chkAsk1Yes.SetImageXGap = 0
        Me.chkAsk1Yes.SetImageYGap = 0
        Me.chkAsk1Yes.SetLeftRounding = True
        Me.chkAsk1Yes.SetOnOff = False
        Me.chkAsk1Yes.SetRightRounding = True
        Me.chkAsk1Yes.SetSubTextMode = False
        Me.chkAsk1Yes.SetXGap = 0
        Me.chkAsk1Yes.SetYGap = 0
        Me.chkAsk1Yes.Size = New System.Drawing.Size(104, 48)
        Me.chkAsk1Yes.TabIndex = 23
        Me.chkAsk1Yes.Text = "예"
        Me.chkAsk1Yes.UseVisualStyleBackColor = True
        '
        'lblQ3
        '
        Me.lblQ3.Font = New System.Drawing.Font("맑은 고딕", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblQ3.ForeColor = System.Drawing.Color.Black
        Me.lblQ3.Location = New System.Drawing.Point(56, 304)
        Me.lblQ3.Name = "lblQ3"
        Me.lblQ3.Size = New System.Drawing.Size(712, 72)
        Me.lblQ3.TabIndex = 22
        Me.lblQ3.Text = "3) 국내 집단발생과 연관성이 있으며 14일 이내에 발열 또는 호흡기 증상이 있나요?"
        '
        'btnSave
        '
        Me.btnSave.Font = New System.Drawing.Font("맑은 고딕", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnSave.ForeColor = System.Drawing.Color.White
        Me.btnSave.Location = New System.Drawing.Point(388, 416)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.bsRoundedCorner
        Me.btnSave.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnSave.SetFlatColorNormal = System.Drawing.Color.DimGray
        Me.btnSave.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnSave.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnSave.SetFocusMark = True
        Me.btnSave.SetImageXGap = 0
        Me.btnSave.SetImageYGap = 0
        Me.btnSave.SetLeftRounding = True
        Me.btnSave.SetOnOff = True
        Me.btnSave.SetRightRounding = True
        Me.btnSave.SetSubTextMode = False
        Me.btnSave.SetXGap = 0
        Me.btnSave.SetYGap = 0
        Me.btnSave.Size = New System.Drawing.Size(224, 64)
        Me.btnSave.TabIndex = 21
        Me.btnSave.TabStop = False
        Me.btnSave.Text = "확인"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'lblQ2
        '
        Me.lblQ2.Font = New System.Drawing.Font("맑은 고딕", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblQ2.ForeColor = System.Drawing.Color.Black
        Me.lblQ2.Location = New System.Drawing.Point(56, 176)
        Me.lblQ2.Name = "lblQ2"
        Me.lblQ2.Size = New System.Drawing.Size(712, 72)
        Me.lblQ2.TabIndex = 9
        Me.lblQ2.Text = "2) 해외 방문력이 있으며 귀국 후 14일 이내에 발열 또는 호흡기 증상이 있나요?"
        '
        'lblQ1
        '
        Me.lblQ1.Font = New System.Drawing.Font("맑은 고딕", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblQ1.ForeColor = System.Drawing.Color.Black
        Me.lblQ1.Location = New System.Drawing.Point(56, 48)
        Me.lblQ1.Name = "lblQ1"
        Me.lblQ1.Size = New System.Drawing.Size(712, 72)
        Me.lblQ1.TabIndex = 7
        Me.lblQ1.Text = "1) 확진환자와 접촉한 후 14일 이내에 발열 또는 호흡기 증상이 있나요?"
        '
        'pnlInputMember
        '
        Me.pnlInputMember.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.pnlInputMember.BackColor = System.Drawing.Color.Transparent
        Me.pnlInputMember.ContextMenuStrip = Me.ContextMenuStrip1
        Me.pnlInputMember.Controls.Add(Me.pnlBodyTemp)
        Me.pnlInputMember.Controls.Add(Me.btnConfirm)
        Me.pnlInputMember.Controls.Add(Me.pnlMemberPwd)
        Me.pnlInputMember.Controls.Add(Me.pnlMemberMobile)
        Me.pnlInputMember.Controls.Add(Me.btnNum0)
        Me.pnlInputMember.Controls.Add(Me.btnDel)
        Me.pnlInputMember.Controls.Add(Me.btnNum9)
        Me.pnlInputMember.Controls.Add(Me.btnNum8)
        Me.pnlInputMember.Controls.Add(Me.btnNum7)
        Me.pnlInputMember.Controls.Add(Me.btnNum6)
        Me.pnlInputMember.Controls.Add(Me.btnNum5)
        Me.pnlInputMember.Controls.Add(Me.btnNum4)
        Me.pnlInputMember.Controls.Add(Me.txtitlePwd)
        Me.pnlInputMember.Controls.Add(Me.txtTitlePhone)
        Me.pnlInputMember.Controls.Add(Me.btnNum3)
        Me.pnlInputMember.Controls.Add(Me.btnNum2)
        Me.pnlInputMember.Controls.Add(Me.btnNum1)
        Me.pnlInputMember.Location = New System.Drawing.Point(136, 192)
        Me.pnlInputMember.Name = "pnlInputMember"
        Me.pnlInputMember.Size = New System.Drawing.Size(1048, 512)
        Me.pnlInputMember.TabIndex = 8
        '
        'pnlBodyTemp
        '
        Me.pnlBodyTemp.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.pnlBodyTemp.BackColor = System.Drawing.Color.Transparent
        Me.pnlBodyTemp.ContextMenuStrip = Me.ContextMenuStrip1
        Me.pnlBodyTemp.Controls.Add(Me.txtTitleBodyTempDesc)
        Me.pnlBodyTemp.Controls.Add(Me.pnlBodyTempActive)
        Me.pnlBodyTemp.Controls.Add(Me.txtTitleBodyTemp)
        Me.pnlBodyTemp.Location = New System.Drawing.Point(8, 0)
        Me.pnlBodyTemp.Name = "pnlBodyTemp"
        Me.pnlBodyTemp.Size = New System.Drawing.Size(512, 504)
        Me.pnlBodyTemp.TabIndex = 22
        Me.pnlBodyTemp.Visible = False
        '
        'txtTitleBodyTempDesc
        '
        Me.txtTitleBodyTempDesc.Font = New System.Drawing.Font("맑은 고딕", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtTitleBodyTempDesc.ForeColor = System.Drawing.Color.Black
        Me.txtTitleBodyTempDesc.Location = New System.Drawing.Point(40, 216)
        Me.txtTitleBodyTempDesc.Name = "txtTitleBodyTempDesc"
        Me.txtTitleBodyTempDesc.Size = New System.Drawing.Size(464, 40)
        Me.txtTitleBodyTempDesc.TabIndex = 20
        Me.txtTitleBodyTempDesc.Text = "측정하신 체온을 입력하여 주세요."
        '
        'pnlBodyTempActive
        '
        Me.pnlBodyTempActive.BackColor = System.Drawing.Color.Lime
        Me.pnlBodyTempActive.Controls.Add(Me.RiverPanel5)
        Me.pnlBodyTempActive.Location = New System.Drawing.Point(40, 120)
        Me.pnlBodyTempActive.Name = "pnlBodyTempActive"
        Me.pnlBodyTempActive.Padding = New System.Windows.Forms.Padding(8)
        Me.pnlBodyTempActive.Size = New System.Drawing.Size(464, 88)
        Me.pnlBodyTempActive.TabIndex = 19
        '
        'RiverPanel5
        '
        Me.RiverPanel5.BackColor = System.Drawing.Color.White
        Me.RiverPanel5.Controls.Add(Me.txtBodyTemp)
        Me.RiverPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RiverPanel5.fnSetDiameter = CType(0, Byte)
        Me.RiverPanel5.fnSetGradientColor = System.Drawing.Color.Silver
        Me.RiverPanel5.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.RiverPanel5.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.RiverPanel5.Location = New System.Drawing.Point(8, 8)
        Me.RiverPanel5.Name = "RiverPanel5"
        Me.RiverPanel5.Padding = New System.Windows.Forms.Padding(4)
        Me.RiverPanel5.Size = New System.Drawing.Size(448, 72)
        Me.RiverPanel5.TabIndex = 6
        '
        'txtBodyTemp
        '
        Me.txtBodyTemp.BackColor = System.Drawing.Color.Transparent
        Me.txtBodyTemp.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtBodyTemp.Font = New System.Drawing.Font("맑은 고딕", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtBodyTemp.ForeColor = System.Drawing.Color.Black
        Me.txtBodyTemp.Location = New System.Drawing.Point(4, 4)
        Me.txtBodyTemp.Name = "txtBodyTemp"
        Me.txtBodyTemp.Size = New System.Drawing.Size(440, 64)
        Me.txtBodyTemp.TabIndex = 0
        Me.txtBodyTemp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtTitleBodyTemp
        '
        Me.txtTitleBodyTemp.Font = New System.Drawing.Font("맑은 고딕", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtTitleBodyTemp.ForeColor = System.Drawing.Color.Black
        Me.txtTitleBodyTemp.Location = New System.Drawing.Point(40, 48)
        Me.txtTitleBodyTemp.Name = "txtTitleBodyTemp"
        Me.txtTitleBodyTemp.Size = New System.Drawing.Size(240, 72)
        Me.txtTitleBodyTemp.TabIndex = 7
        Me.txtTitleBodyTemp.Text = "체온"
        Me.txtTitleBodyTemp.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'btnConfirm
        '
        Me.btnConfirm.Font = New System.Drawing.Font("맑은 고딕", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnConfirm.ForeColor = System.Drawing.Color.White
        Me.btnConfirm.Location = New System.Drawing.Point(872, 376)
        Me.btnConfirm.Name = "btnConfirm"
        Me.btnConfirm.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.bsRoundedCorner
        Me.btnConfirm.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnConfirm.SetFlatColorNormal = System.Drawing.Color.DimGray
        Me.btnConfirm.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnConfirm.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnConfirm.SetFocusMark = True
        Me.btnConfirm.SetImageXGap = 0
        Me.btnConfirm.SetImageYGap = 0
        Me.btnConfirm.SetLeftRounding = True
        Me.btnConfirm.SetOnOff = True
        Me.btnConfirm.SetRightRounding = True
        Me.btnConfirm.SetSubTextMode = False
        Me.btnConfirm.SetXGap = 0
        Me.btnConfirm.SetYGap = 0
        Me.btnConfirm.Size = New System.Drawing.Size(136, 104)
        Me.btnConfirm.TabIndex = 21
        Me.btnConfirm.TabStop = False
        Me.btnConfirm.Text = "확인"
        Me.btnConfirm.UseVisualStyleBackColor = True
        '
        'pnlMemberPwd
        '
        Me.pnlMemberPwd.BackColor = System.Drawing.Color.Transparent
        Me.pnlMemberPwd.Controls.Add(Me.pnlMemberPwdBack)
        Me.pnlMemberPwd.Location = New System.Drawing.Point(48, 344)
        Me.pnlMemberPwd.Name = "pnlMemberPwd"
        Me.pnlMemberPwd.Padding = New System.Windows.Forms.Padding(8)
        Me.pnlMemberPwd.Size = New System.Drawing.Size(464, 88)
        Me.pnlMemberPwd.TabIndex = 20
        '
        'pnlMemberPwdBack
        '
        Me.pnlMemberPwdBack.BackColor = System.Drawing.Color.White
        Me.pnlMemberPwdBack.Controls.Add(Me.txtMemberPwd)
        Me.pnlMemberPwdBack.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlMemberPwdBack.fnSetDiameter = CType(0, Byte)
        Me.pnlMemberPwdBack.fnSetGradientColor = System.Drawing.Color.WhiteSmoke
        Me.pnlMemberPwdBack.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.pnlMemberPwdBack.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.pnlMemberPwdBack.Location = New System.Drawing.Point(8, 8)
        Me.pnlMemberPwdBack.Name = "pnlMemberPwdBack"
        Me.pnlMemberPwdBack.Padding = New System.Windows.Forms.Padding(4)
        Me.pnlMemberPwdBack.Size = New System.Drawing.Size(448, 72)
        Me.pnlMemberPwdBack.TabIndex = 6
        '
        'txtMemberPwd
        '
        Me.txtMemberPwd.BackColor = System.Drawing.Color.Transparent
        Me.txtMemberPwd.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtMemberPwd.Font = New System.Drawing.Font("맑은 고딕", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtMemberPwd.ForeColor = System.Drawing.Color.DarkGray
        Me.txtMemberPwd.Location = New System.Drawing.Point(4, 4)
        Me.txtMemberPwd.Name = "txtMemberPwd"
        Me.txtMemberPwd.Size = New System.Drawing.Size(440, 64)
        Me.txtMemberPwd.TabIndex = 0
        Me.txtMemberPwd.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlMemberMobile
        '
        Me.pnlMemberMobile.BackColor = System.Drawing.Color.Lime
        Me.pnlMemberMobile.Controls.Add(Me.pnlMemberMobileBack)
        Me.pnlMemberMobile.Location = New System.Drawing.Point(48, 120)
        Me.pnlMemberMobile.Name = "pnlMemberMobile"
        Me.pnlMemberMobile.Padding = New System.Windows.Forms.Padding(8)
        Me.pnlMemberMobile.Size = New System.Drawing.Size(464, 88)
        Me.pnlMemberMobile.TabIndex = 19
        '
        'pnlMemberMobileBack
        '
        Me.pnlMemberMobileBack.BackColor = System.Drawing.Color.White
        Me.pnlMemberMobileBack.Controls.Add(Me.txtMemberMobile)
        Me.pnlMemberMobileBack.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlMemberMobileBack.fnSetDiameter = CType(0, Byte)
        Me.pnlMemberMobileBack.fnSetGradientColor = System.Drawing.Color.Silver
        Me.pnlMemberMobileBack.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.pnlMemberMobileBack.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.pnlMemberMobileBack.Location = New System.Drawing.Point(8, 8)
        Me.pnlMemberMobileBack.Name = "pnlMemberMobileBack"
        Me.pnlMemberMobileBack.Padding = New System.Windows.Forms.Padding(4)
        Me.pnlMemberMobileBack.Size = New System.Drawing.Size(448, 72)
        Me.pnlMemberMobileBack.TabIndex = 6
        '
        'txtMemberMobile
        '
        Me.txtMemberMobile.BackColor = System.Drawing.Color.Transparent
        Me.txtMemberMobile.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtMemberMobile.Font = New System.Drawing.Font("맑은 고딕", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtMemberMobile.ForeColor = System.Drawing.Color.Black
        Me.txtMemberMobile.Location = New System.Drawing.Point(4, 4)
        Me.txtMemberMobile.Name = "txtMemberMobile"
        Me.txtMemberMobile.Size = New System.Drawing.Size(440, 64)
        Me.txtMemberMobile.TabIndex = 0
        Me.txtMemberMobile.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnNum0
        '
        Me.btnNum0.Font = New System.Drawing.Font("맑은 고딕", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnNum0.ForeColor = System.Drawing.Color.White
        Me.btnNum0.Location = New System.Drawing.Point(728, 376)
        Me.btnNum0.Name = "btnNum0"
        Me.btnNum0.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.bsRoundedCorner
        Me.btnNum0.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnNum0.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnNum0.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnNum0.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnNum0.SetFocusMark = True
        Me.btnNum0.SetImageXGap = 0
        Me.btnNum0.SetImageYGap = 0
        Me.btnNum0.SetLeftRounding = True
        Me.btnNum0.SetOnOff = True
        Me.btnNum0.SetRightRounding = True
        Me.btnNum0.SetSubTextMode = False
        Me.btnNum0.SetXGap = 0
        Me.btnNum0.SetYGap = 0
        Me.btnNum0.Size = New System.Drawing.Size(136, 104)
        Me.btnNum0.TabIndex = 17
        Me.btnNum0.TabStop = False
        Me.btnNum0.Text = "0"
        Me.btnNum0.UseVisualStyleBackColor = True
        '
        'btnDel
        '
        Me.btnDel.Font = New System.Drawing.Font("맑은 고딕", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnDel.ForeColor = System.Drawing.Color.White
        Me.btnDel.Location = New System.Drawing.Point(584, 376)
        Me.btnDel.Name = "btnDel"
        Me.btnDel.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.bsRoundedCorner
        Me.btnDel.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnDel.SetFlatColorNormal = System.Drawing.Color.DimGray
        Me.btnDel.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnDel.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnDel.SetFocusMark = True
        Me.btnDel.SetImageXGap = 0
        Me.btnDel.SetImageYGap = 0
        Me.btnDel.SetLeftRounding = True
        Me.btnDel.SetOnOff = True
        Me.btnDel.SetRightRounding = True
        Me.btnDel.SetSubTextMode = False
        Me.btnDel.SetXGap = 0
        Me.btnDel.SetYGap = 0
        Me.btnDel.Size = New System.Drawing.Size(136, 104)
        Me.btnDel.TabIndex = 16
        Me.btnDel.TabStop = False
        Me.btnDel.Text = "◀"
        Me.btnDel.UseVisualStyleBackColor = True
        '
        'btnNum9
        '
        Me.btnNum9.Font = New System.Drawing.Font("맑은 고딕", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnNum9.ForeColor = System.Drawing.Color.White
        Me.btnNum9.Location = New System.Drawing.Point(872, 264)
        Me.btnNum9.Name = "btnNum9"
        Me.btnNum9.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.bsRoundedCorner
        Me.btnNum9.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnNum9.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnNum9.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnNum9.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnNum9.SetFocusMark = True
        Me.btnNum9.SetImageXGap = 0
        Me.btnNum9.SetImageYGap = 0
        Me.btnNum9.SetLeftRounding = True
        Me.btnNum9.SetOnOff = True
        Me.btnNum9.SetRightRounding = True
        Me.btnNum9.SetSubTextMode = False
        Me.btnNum9.SetXGap = 0
        Me.btnNum9.SetYGap = 0
        Me.btnNum9.Size = New System.Drawing.Size(136, 104)
        Me.btnNum9.TabIndex = 15
        Me.btnNum9.TabStop = False
        Me.btnNum9.Text = "9"
        Me.btnNum9.UseVisualStyleBackColor = True
        '
        'btnNum8
        '
        Me.btnNum8.Font = New System.Drawing.Font("맑은 고딕", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnNum8.ForeColor = System.Drawing.Color.White
        Me.btnNum8.Location = New System.Drawing.Point(728, 264)
        Me.btnNum8.Name = "btnNum8"
        Me.btnNum8.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.bsRoundedCorner
        Me.btnNum8.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnNum8.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnNum8.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnNum8.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnNum8.SetFocusMark = True
        Me.btnNum8.SetImageXGap = 0
        Me.btnNum8.SetImageYGap = 0
        Me.btnNum8.SetLeftRounding = True
        Me.btnNum8.SetOnOff = True
        Me.btnNum8.SetRightRounding = True
        Me.btnNum8.SetSubTextMode = False
        Me.btnNum8.SetXGap = 0
        Me.btnNum8.SetYGap = 0
        Me.btnNum8.Size = New System.Drawing.Size(136, 104)
        Me.btnNum8.TabIndex = 14
        Me.btnNum8.TabStop = False
        Me.btnNum8.Text = "8"
        Me.btnNum8.UseVisualStyleBackColor = True
        '
        'btnNum7
        '
        Me.btnNum7.Font = New System.Drawing.Font("맑은 고딕", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnNum7.ForeColor = System.Drawing.Color.White
        Me.btnNum7.Location = New System.Drawing.Point(584, 264)
        Me.btnNum7.Name = "btnNum7"
        Me.btnNum7.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.bsRoundedCorner
        Me.btnNum7.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnNum7.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnNum7.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnNum7.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnNum7.SetFocusMark = True
        Me.btnNum7.SetImageXGap = 0
        Me.btnNum7.SetImageYGap = 0
        Me.btnNum7.SetLeftRounding = True
        Me.btnNum7.SetOnOff = True
        Me.btnNum7.SetRightRounding = True
        Me.btnNum7.SetSubTextMode = False
        Me.btnNum7.SetXGap = 0
        Me.btnNum7.SetYGap = 0
        Me.btnNum7.Size = New System.Drawing.Size(136, 104)
        Me.btnNum7.TabIndex = 13
        Me.btnNum7.TabStop = False
        Me.btnNum7.Text = "7"
        Me.btnNum7.UseVisualStyleBackColor = True
        '
        'btnNum6
        '
        Me.btnNum6.Font = New System.Drawing.Font("맑은 고딕", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnNum6.ForeColor = System.Drawing.Color.White
        Me.btnNum6.Location = New System.Drawing.Point(872, 152)
        Me.btnNum6.Name = "btnNum6"
        Me.btnNum6.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.bsRoundedCorner
        Me.btnNum6.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnNum6.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnNum6.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnNum6.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnNum6.SetFocusMark = True
        Me.btnNum6.SetImageXGap = 0
        Me.btnNum6.SetImageYGap = 0
        Me.btnNum6.SetLeftRounding = True
        Me.btnNum6.SetOnOff = True
        Me.btnNum6.SetRightRounding = True
        Me.btnNum6.SetSubTextMode = False
        Me.btnNum6.SetXGap = 0
        Me.btnNum6.SetYGap = 0
        Me.btnNum6.Size = New System.Drawing.Size(136, 104)
        Me.btnNum6.TabIndex = 12
        Me.btnNum6.TabStop = False
        Me.btnNum6.Text = "6"
        Me.btnNum6.UseVisualStyleBackColor = True
        '
        'btnNum5
        '
        Me.btnNum5.Font = New System.Drawing.Font("맑은 고딕", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnNum5.ForeColor = System.Drawing.Color.White
        Me.btnNum5.Location = New System.Drawing.Point(728, 152)
        Me.btnNum5.Name = "btnNum5"
        Me.btnNum5.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.bsRoundedCorner
        Me.btnNum5.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnNum5.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnNum5.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnNum5.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnNum5.SetFocusMark = True
        Me.btnNum5.SetImageXGap = 0
        Me.btnNum5.SetImageYGap = 0
        Me.btnNum5.SetLeftRounding = True
        Me.btnNum5.SetOnOff = True
        Me.btnNum5.SetRightRounding = True
        Me.btnNum5.SetSubTextMode = False
        Me.btnNum5.SetXGap = 0
        Me.btnNum5.SetYGap = 0
        Me.btnNum5.Size = New System.Drawing.Size(136, 104)
        Me.btnNum5.TabIndex = 11
        Me.btnNum5.TabStop = False
        Me.btnNum5.Text = "5"
        Me.btnNum5.UseVisualStyleBackColor = True
        '
        'btnNum4
        '
        Me.btnNum4.Font = New System.Drawing.Font("맑은 고딕", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnNum4.ForeColor = System.Drawing.Color.White
        Me.btnNum4.Location = New System.Drawing.Point(584, 152)
        Me.btnNum4.Name = "btnNum4"
        Me.btnNum4.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.bsRoundedCorner
        Me.btnNum4.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnNum4.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnNum4.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnNum4.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnNum4.SetFocusMark = True
        Me.btnNum4.SetImageXGap = 0
        Me.btnNum4.SetImageYGap = 0
        Me.btnNum4.SetLeftRounding = True
        Me.btnNum4.SetOnOff = True
        Me.btnNum4.SetRightRounding = True
        Me.btnNum4.SetSubTextMode = False
        Me.btnNum4.SetXGap = 0
        Me.btnNum4.SetYGap = 0
        Me.btnNum4.Size = New System.Drawing.Size(136, 104)
        Me.btnNum4.TabIndex = 10
        Me.btnNum4.TabStop = False
        Me.btnNum4.Text = "4"
        Me.btnNum4.UseVisualStyleBackColor = True
        '
        'txtitlePwd
        '
        Me.txtitlePwd.Font = New System.Drawing.Font("맑은 고딕", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtitlePwd.ForeColor = System.Drawing.Color.Black
        Me.txtitlePwd.Location = New System.Drawing.Point(48, 272)
        Me.txtitlePwd.Name = "txtitlePwd"
        Me.txtitlePwd.Size = New System.Drawing.Size(240, 72)
        Me.txtitlePwd.TabIndex = 9
        Me.txtitlePwd.Text = "비밀번호"
        Me.txtitlePwd.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'txtTitlePhone
        '
        Me.txtTitlePhone.Font = New System.Drawing.Font("맑은 고딕", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtTitlePhone.ForeColor = System.Drawing.Color.Black
        Me.txtTitlePhone.Location = New System.Drawing.Point(48, 48)
        Me.txtTitlePhone.Name = "txtTitlePhone"
        Me.txtTitlePhone.Size = New System.Drawing.Size(240, 72)
        Me.txtTitlePhone.TabIndex = 7
        Me.txtTitlePhone.Text = "휴대폰번호"
        Me.txtTitlePhone.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'btnNum3
        '
        Me.btnNum3.Font = New System.Drawing.Font("맑은 고딕", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnNum3.ForeColor = System.Drawing.Color.White
        Me.btnNum3.Location = New System.Drawing.Point(872, 40)
        Me.btnNum3.Name = "btnNum3"
        Me.btnNum3.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.bsRoundedCorner
        Me.btnNum3.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnNum3.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnNum3.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnNum3.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnNum3.SetFocusMark = True
        Me.btnNum3.SetImageXGap = 0
        Me.btnNum3.SetImageYGap = 0
        Me.btnNum3.SetLeftRounding = True
        Me.btnNum3.SetOnOff = True
        Me.btnNum3.SetRightRounding = True
        Me.btnNum3.SetSubTextMode = False
        Me.btnNum3.SetXGap = 0
        Me.btnNum3.SetYGap = 0
        Me.btnNum3.Size = New System.Drawing.Size(136, 104)
        Me.btnNum3.TabIndex = 5
        Me.btnNum3.TabStop = False
        Me.btnNum3.Text = "3"
        Me.btnNum3.UseVisualStyleBackColor = True
        '
        'btnNum2
        '
        Me.btnNum2.Font = New System.Drawing.Font("맑은 고딕", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnNum2.ForeColor = System.Drawing.Color.White
        Me.btnNum2.Location = New System.Drawing.Point(728, 40)
        Me.btnNum2.Name = "btnNum2"
        Me.btnNum2.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.bsRoundedCorner
        Me.btnNum2.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnNum2.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnNum2.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnNum2.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnNum2.SetFocusMark = True
        Me.btnNum2.SetImageXGap = 0
        Me.btnNum2.SetImageYGap = 0
        Me.btnNum2.SetLeftRounding = True
        Me.btnNum2.SetOnOff = True
        Me.btnNum2.SetRightRounding = True
        Me.btnNum2.SetSubTextMode = False
        Me.btnNum2.SetXGap = 0
        Me.btnNum2.SetYGap = 0
        Me.btnNum2.Size = New System.Drawing.Size(136, 104)
        Me.btnNum2.TabIndex = 4
        Me.btnNum2.TabStop = False
        Me.btnNum2.Text = "2"
        Me.btnNum2.UseVisualStyleBackColor = True
        '
        'btnNum1
        '
        Me.btnNum1.Font = New System.Drawing.Font("맑은 고딕", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnNum1.ForeColor = System.Drawing.Color.White
        Me.btnNum1.Location = New System.Drawing.Point(584, 40)
        Me.btnNum1.Name = "btnNum1"
        Me.btnNum1.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.bsRoundedCorner
        Me.btnNum1.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnNum1.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnNum1.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnNum1.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnNum1.SetFocusMark = True
        Me.btnNum1.SetImageXGap = 0
        Me.btnNum1.SetImageYGap = 0
        Me.btnNum1.SetLeftRounding = True
        Me.btnNum1.SetOnOff = True
        Me.btnNum1.SetRightRounding = True
        Me.btnNum1.SetSubTextMode = False
        Me.btnNum1.SetXGap = 0
        Me.btnNum1.SetYGap = 0
        Me.btnNum1.Size = New System.Drawing.Size(136, 104)
        Me.btnNum1.TabIndex = 3
        Me.btnNum1.TabStop = False
        Me.btnNum1.Text = "1"
        Me.btnNum1.UseVisualStyleBackColor = True
        '
        'pnlMemberInfo
        '
        Me.pnlMemberInfo.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.pnlMemberInfo.BackColor = System.Drawing.Color.Transparent
        Me.pnlMemberInfo.Controls.Add(Me.pnlTodayAttend)
        Me.pnlMemberInfo.Controls.Add(Me.btnBackToInput)
        Me.pnlMemberInfo.Controls.Add(Me.txtAttendMessage)
        Me.pnlMemberInfo.Controls.Add(Me.pnlLockerInfo)
        Me.pnlMemberInfo.Controls.Add(Me.RiverPanel3)
        Me.pnlMemberInfo.Controls.Add(Me.RiverPanel2)
        Me.pnlMemberInfo.Controls.Add(Me.RiverPanel1)
        Me.pnlMemberInfo.Controls.Add(Me.picMemberPhoto)
        Me.pnlMemberInfo.Location = New System.Drawing.Point(136, 160)
        Me.pnlMemberInfo.Name = "pnlMemberInfo"
        Me.pnlMemberInfo.Size = New System.Drawing.Size(1048, 544)
        Me.pnlMemberInfo.TabIndex = 9
        Me.pnlMemberInfo.Visible = False
        '
        'pnlTodayAttend
        '
        Me.pnlTodayAttend.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.pnlTodayAttend.ColumnCount = 8
        Me.pnlTodayAttend.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.pnlTodayAttend.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.pnlTodayAttend.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.pnlTodayAttend.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.pnlTodayAttend.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.pnlTodayAttend.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.pnlTodayAttend.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.pnlTodayAttend.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.pnlTodayAttend.Controls.Add(Me.Panel11, 7, 0)
        Me.pnlTodayAttend.Controls.Add(Me.Panel10, 6, 0)
        Me.pnlTodayAttend.Controls.Add(Me.Panel9, 5, 0)
        Me.pnlTodayAttend.Controls.Add(Me.Panel8, 4, 0)
        Me.pnlTodayAttend.Controls.Add(Me.Panel7, 3, 0)
        Me.pnlTodayAttend.Controls.Add(Me.Panel6, 2, 0)
        Me.pnlTodayAttend.Controls.Add(Me.Panel5, 1, 0)
        Me.pnlTodayAttend.Controls.Add(Me.Panel3, 0, 0)
        Me.pnlTodayAttend.Location = New System.Drawing.Point(88, 424)
        Me.pnlTodayAttend.Margin = New System.Windows.Forms.Padding(0)
        Me.pnlTodayAttend.Name = "pnlTodayAttend"
        Me.pnlTodayAttend.RowCount = 1
        Me.pnlTodayAttend.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.pnlTodayAttend.Size = New System.Drawing.Size(568, 72)
        Me.pnlTodayAttend.TabIndex = 31
        '
        'Panel11
        '
        Me.Panel11.BackgroundImage = CType(resources.GetObject("Panel11.BackgroundImage"), System.Drawing.Image)
        Me.Panel11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel11.Controls.Add(Me.Label38)
        Me.Panel11.Controls.Add(Me.imgAttSum)
        Me.Panel11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel11.Location = New System.Drawing.Point(499, 2)
        Me.Panel11.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(67, 68)
        Me.Panel11.TabIndex = 7
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.Color.Transparent
        Me.Label38.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label38.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.White
        Me.Label38.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label38.Location = New System.Drawing.Point(0, 0)
        Me.Label38.Margin = New System.Windows.Forms.Padding(0)
        Me.Label38.Name = "Label38"
        Me.Label38.Padding = New System.Windows.Forms.Padding(2, 6, 2, 2)
        Me.Label38.Size = New System.Drawing.Size(67, 24)
        Me.Label38.TabIndex = 67
        Me.Label38.Text = "총"
        '
        'imgAttSum
        '
        Me.imgAttSum.BackColor = System.Drawing.Color.Transparent
        Me.imgAttSum.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.imgAttSum.Font = New System.Drawing.Font("굴림", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.imgAttSum.ForeColor = System.Drawing.Color.White
        Me.imgAttSum.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.imgAttSum.Location = New System.Drawing.Point(0, 16)
        Me.imgAttSum.Margin = New System.Windows.Forms.Padding(0)
        Me.imgAttSum.Name = "imgAttSum"
        Me.imgAttSum.Padding = New System.Windows.Forms.Padding(2, 6, 2, 2)
        Me.imgAttSum.Size = New System.Drawing.Size(67, 52)
        Me.imgAttSum.TabIndex = 68
        Me.imgAttSum.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel10
        '
        Me.Panel10.BackgroundImage = CType(resources.GetObject("Panel10.BackgroundImage"), System.Drawing.Image)
        Me.Panel10.Controls.Add(Me.imgAttSat)
        Me.Panel10.Controls.Add(Me.Label37)
        Me.Panel10.Location = New System.Drawing.Point(428, 2)
        Me.Panel10.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(67, 68)
        Me.Panel10.TabIndex = 6
        '
        'imgAttSat
        '
        Me.imgAttSat.BackColor = System.Drawing.Color.Transparent
        Me.imgAttSat.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.imgAttSat.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.imgAttSat.ForeColor = System.Drawing.Color.Black
        Me.imgAttSat.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.imgAttSat.ImageList = Me.imgAttendWeek
        Me.imgAttSat.Location = New System.Drawing.Point(0, 24)
        Me.imgAttSat.Margin = New System.Windows.Forms.Padding(0)
        Me.imgAttSat.Name = "imgAttSat"
        Me.imgAttSat.Padding = New System.Windows.Forms.Padding(2, 6, 2, 2)
        Me.imgAttSat.Size = New System.Drawing.Size(67, 44)
        Me.imgAttSat.TabIndex = 68
        Me.imgAttSat.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.Color.Transparent
        Me.Label37.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label37.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Label37.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label37.Location = New System.Drawing.Point(0, 0)
        Me.Label37.Margin = New System.Windows.Forms.Padding(0)
        Me.Label37.Name = "Label37"
        Me.Label37.Padding = New System.Windows.Forms.Padding(2, 6, 2, 2)
        Me.Label37.Size = New System.Drawing.Size(67, 24)
        Me.Label37.TabIndex = 67
        Me.Label37.Text = "토"
        '
        'Panel9
        '
        Me.Panel9.BackgroundImage = CType(resources.GetObject("Panel9.BackgroundImage"), System.Drawing.Image)
        Me.Panel9.Controls.Add(Me.imgAttFri)
        Me.Panel9.Controls.Add(Me.Label36)
        Me.Panel9.Location = New System.Drawing.Point(357, 2)
        Me.Panel9.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(67, 68)
        Me.Panel9.TabIndex = 5
        '
        'imgAttFri
        '
        Me.imgAttFri.BackColor = System.Drawing.Color.Transparent
        Me.imgAttFri.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.imgAttFri.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.imgAttFri.ForeColor = System.Drawing.Color.Black
        Me.imgAttFri.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.imgAttFri.ImageList = Me.imgAttendWeek
        Me.imgAttFri.Location = New System.Drawing.Point(0, 24)
        Me.imgAttFri.Margin = New System.Windows.Forms.Padding(0)
        Me.imgAttFri.Name = "imgAttFri"
        Me.imgAttFri.Padding = New System.Windows.Forms.Padding(2, 6, 2, 2)
        Me.imgAttFri.Size = New System.Drawing.Size(67, 44)
        Me.imgAttFri.TabIndex = 68
        Me.imgAttFri.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.Color.Transparent
        Me.Label36.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label36.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.Black
        Me.Label36.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label36.Location = New System.Drawing.Point(0, 0)
        Me.Label36.Margin = New System.Windows.Forms.Padding(0)
        Me.Label36.Name = "Label36"
        Me.Label36.Padding = New System.Windows.Forms.Padding(2, 6, 2, 2)
        Me.Label36.Size = New System.Drawing.Size(67, 24)
        Me.Label36.TabIndex = 67
        Me.Label36.Text = "금"
        '
        'Panel8
        '
        Me.Panel8.BackgroundImage = CType(resources.GetObject("Panel8.BackgroundImage"), System.Drawing.Image)
        Me.Panel8.Controls.Add(Me.imgAttThu)
        Me.Panel8.Controls.Add(Me.Label35)
        Me.Panel8.Location = New System.Drawing.Point(286, 2)
        Me.Panel8.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(67, 68)
        Me.Panel8.TabIndex = 4
        '
        'imgAttThu
        '
        Me.imgAttThu.BackColor = System.Drawing.Color.Transparent
        Me.imgAttThu.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.imgAttThu.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.imgAttThu.ForeColor = System.Drawing.Color.Black
        Me.imgAttThu.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.imgAttThu.ImageList = Me.imgAttendWeek
        Me.imgAttThu.Location = New System.Drawing.Point(0, 24)
        Me.imgAttThu.Margin = New System.Windows.Forms.Padding(0)
        Me.imgAttThu.Name = "imgAttThu"
        Me.imgAttThu.Padding = New System.Windows.Forms.Padding(2, 6, 2, 2)
        Me.imgAttThu.Size = New System.Drawing.Size(67, 44)
        Me.imgAttThu.TabIndex = 68
        Me.imgAttThu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.Color.Transparent
        Me.Label35.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label35.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.Black
        Me.Label35.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label35.Location = New System.Drawing.Point(0, 0)
        Me.Label35.Margin = New System.Windows.Forms.Padding(0)
        Me.Label35.Name = "Label35"
        Me.Label35.Padding = New System.Windows.Forms.Padding(2, 6, 2, 2)
        Me.Label35.Size = New System.Drawing.Size(67, 24)
        Me.Label35.TabIndex = 67
        Me.Label35.Text = "목"
        '
        'Panel7
        '
        Me.Panel7.BackgroundImage = CType(resources.GetObject("Panel7.BackgroundImage"), System.Drawing.Image)
        Me.Panel7.Controls.Add(Me.imgAttWed)
        Me.Panel7.Controls.Add(Me.Label34)
        Me.Panel7.Location = New System.Drawing.Point(215, 2)
        Me.Panel7.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(67, 68)
        Me.Panel7.TabIndex = 3
        '
        'imgAttWed
        '
        Me.imgAttWed.BackColor = System.Drawing.Color.Transparent
        Me.imgAttWed.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.imgAttWed.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.imgAttWed.ForeColor = System.Drawing.Color.Black
        Me.imgAttWed.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.imgAttWed.ImageList = Me.imgAttendWeek
        Me.imgAttWed.Location = New System.Drawing.Point(0, 24)
        Me.imgAttWed.Margin = New System.Windows.Forms.Padding(0)
        Me.imgAttWed.Name = "imgAttWed"
        Me.imgAttWed.Padding = New System.Windows.Forms.Padding(2, 6, 2, 2)
        Me.imgAttWed.Size = New System.Drawing.Size(67, 44)
        Me.imgAttWed.TabIndex = 68
        Me.imgAttWed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.Color.Transparent
        Me.Label34.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label34.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.Black
        Me.Label34.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label34.Location = New System.Drawing.Point(0, 0)
        Me.Label34.Margin = New System.Windows.Forms.Padding(0)
        Me.Label34.Name = "Label34"
        Me.Label34.Padding = New System.Windows.Forms.Padding(2, 6, 2, 2)
        Me.Label34.Size = New System.Drawing.Size(67, 24)
        Me.Label34.TabIndex = 67
        Me.Label34.Text = "수"
        '
        'Panel6
        '
        Me.Panel6.BackgroundImage = CType(resources.GetObject("Panel6.BackgroundImage"), System.Drawing.Image)
        Me.Panel6.Controls.Add(Me.imgAttTue)
        Me.Panel6.Controls.Add(Me.Label33)
        Me.Panel6.Location = New System.Drawing.Point(144, 2)
        Me.Panel6.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(67, 68)
        Me.Panel6.TabIndex = 2
        '
        'imgAttTue
        '
        Me.imgAttTue.BackColor = System.Drawing.Color.Transparent
        Me.imgAttTue.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.imgAttTue.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.imgAttTue.ForeColor = System.Drawing.Color.Black
        Me.imgAttTue.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.imgAttTue.ImageList = Me.imgAttendWeek
        Me.imgAttTue.Location = New System.Drawing.Point(0, 24)
        Me.imgAttTue.Margin = New System.Windows.Forms.Padding(0)
        Me.imgAttTue.Name = "imgAttTue"
        Me.imgAttTue.Padding = New System.Windows.Forms.Padding(2, 6, 2, 2)
        Me.imgAttTue.Size = New System.Drawing.Size(67, 44)
        Me.imgAttTue.TabIndex = 68
        Me.imgAttTue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label33.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.Black
        Me.Label33.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label33.Location = New System.Drawing.Point(0, 0)
        Me.Label33.Margin = New System.Windows.Forms.Padding(0)
        Me.Label33.Name = "Label33"
        Me.Label33.Padding = New System.Windows.Forms.Padding(2, 6, 2, 2)
        Me.Label33.Size = New System.Drawing.Size(67, 24)
        Me.Label33.TabIndex = 67
        Me.Label33.Text = "화"
        '
        'Panel5
        '
        Me.Panel5.BackgroundImage = CType(resources.GetObject("Panel5.BackgroundImage"), System.Drawing.Image)
        Me.Panel5.Controls.Add(Me.imgAttMon)
        Me.Panel5.Controls.Add(Me.Label31)
        Me.Panel5.Location = New System.Drawing.Point(73, 2)
        Me.Panel5.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(67, 68)
        Me.Panel5.TabIndex = 1
        '
        'imgAttMon
        '
        Me.imgAttMon.BackColor = System.Drawing.Color.Transparent
        Me.imgAttMon.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.imgAttMon.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.imgAttMon.ForeColor = System.Drawing.Color.Black
        Me.imgAttMon.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.imgAttMon.ImageList = Me.imgAttendWeek
        Me.imgAttMon.Location = New System.Drawing.Point(0, 24)
        Me.imgAttMon.Margin = New System.Windows.Forms.Padding(0)
        Me.imgAttMon.Name = "imgAttMon"
        Me.imgAttMon.Padding = New System.Windows.Forms.Padding(2, 6, 2, 2)
        Me.imgAttMon.Size = New System.Drawing.Size(67, 44)
        Me.imgAttMon.TabIndex = 68
        Me.imgAttMon.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label31.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.Black
        Me.Label31.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label31.Location = New System.Drawing.Point(0, 0)
        Me.Label31.Margin = New System.Windows.Forms.Padding(0)
        Me.Label31.Name = "Label31"
        Me.Label31.Padding = New System.Windows.Forms.Padding(2, 6, 2, 2)
        Me.Label31.Size = New System.Drawing.Size(67, 24)
        Me.Label31.TabIndex = 67
        Me.Label31.Text = "월"
        '
        'Panel3
        '
        Me.Panel3.BackgroundImage = CType(resources.GetObject("Panel3.BackgroundImage"), System.Drawing.Image)
        Me.Panel3.Controls.Add(Me.imgAttSun)
        Me.Panel3.Controls.Add(Me.Label25)
        Me.Panel3.Location = New System.Drawing.Point(2, 2)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(67, 68)
        Me.Panel3.TabIndex = 0
        '
        'imgAttSun
        '
        Me.imgAttSun.BackColor = System.Drawing.Color.Transparent
        Me.imgAttSun.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.imgAttSun.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.imgAttSun.ForeColor = System.Drawing.Color.Black
        Me.imgAttSun.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.imgAttSun.ImageList = Me.imgAttendWeek
        Me.imgAttSun.Location = New System.Drawing.Point(0, 24)
        Me.imgAttSun.Margin = New System.Windows.Forms.Padding(0)
        Me.imgAttSun.Name = "imgAttSun"
        Me.imgAttSun.Padding = New System.Windows.Forms.Padding(2, 6, 2, 2)
        Me.imgAttSun.Size = New System.Drawing.Size(67, 44)
        Me.imgAttSun.TabIndex = 67
        Me.imgAttSun.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label25.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.OrangeRed
        Me.Label25.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label25.Location = New System.Drawing.Point(0, 0)
        Me.Label25.Margin = New System.Windows.Forms.Padding(0)
        Me.Label25.Name = "Label25"
        Me.Label25.Padding = New System.Windows.Forms.Padding(2, 6, 2, 2)
        Me.Label25.Size = New System.Drawing.Size(67, 24)
        Me.Label25.TabIndex = 66
        Me.Label25.Text = "일"
        '
        'btnBackToInput
        '
        Me.btnBackToInput.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnBackToInput.Font = New System.Drawing.Font("맑은 고딕", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnBackToInput.ForeColor = System.Drawing.Color.White
        Me.btnBackToInput.Location = New System.Drawing.Point(664, 424)
        Me.btnBackToInput.Name = "btnBackToInput"
        Me.btnBackToInput.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.bsRoundedCorner
        Me.btnBackToInput.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnBackToInput.SetFlatColorNormal = System.Drawing.Color.DimGray
        Me.btnBackToInput.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnBackToInput.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnBackToInput.SetFocusMark = True
        Me.btnBackToInput.SetImageXGap = 0
        Me.btnBackToInput.SetImageYGap = 0
        Me.btnBackToInput.SetLeftRounding = True
        Me.btnBackToInput.SetOnOff = True
        Me.btnBackToInput.SetRightRounding = True
        Me.btnBackToInput.SetSubTextMode = False
        Me.btnBackToInput.SetXGap = 0
        Me.btnBackToInput.SetYGap = 0
        Me.btnBackToInput.Size = New System.Drawing.Size(296, 72)
        Me.btnBackToInput.TabIndex = 29
        Me.btnBackToInput.Text = "처음으로(←)"
        Me.btnBackToInput.UseVisualStyleBackColor = True
        '
        'txtAttendMessage
        '
        Me.txtAttendMessage.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAttendMessage.Font = New System.Drawing.Font("맑은 고딕", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtAttendMessage.ForeColor = System.Drawing.Color.Black
        Me.txtAttendMessage.Location = New System.Drawing.Point(64, 16)
        Me.txtAttendMessage.Name = "txtAttendMessage"
        Me.txtAttendMessage.Size = New System.Drawing.Size(920, 56)
        Me.txtAttendMessage.TabIndex = 28
        Me.txtAttendMessage.Text = "어서오세요!"
        Me.txtAttendMessage.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlLockerInfo
        '
        Me.pnlLockerInfo.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.pnlLockerInfo.BackColor = System.Drawing.Color.White
        Me.pnlLockerInfo.Controls.Add(Me.txtLockInfo)
        Me.pnlLockerInfo.Controls.Add(Me.Label6)
        Me.pnlLockerInfo.fnSetDiameter = CType(0, Byte)
        Me.pnlLockerInfo.fnSetGradientColor = System.Drawing.Color.WhiteSmoke
        Me.pnlLockerInfo.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.pnlLockerInfo.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.pnlLockerInfo.Location = New System.Drawing.Point(448, 344)
        Me.pnlLockerInfo.Name = "pnlLockerInfo"
        Me.pnlLockerInfo.Padding = New System.Windows.Forms.Padding(4)
        Me.pnlLockerInfo.Size = New System.Drawing.Size(512, 72)
        Me.pnlLockerInfo.TabIndex = 26
        Me.pnlLockerInfo.Visible = False
        '
        'txtLockInfo
        '
        Me.txtLockInfo.BackColor = System.Drawing.Color.Transparent
        Me.txtLockInfo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtLockInfo.Font = New System.Drawing.Font("맑은 고딕", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtLockInfo.ForeColor = System.Drawing.Color.Black
        Me.txtLockInfo.Location = New System.Drawing.Point(68, 4)
        Me.txtLockInfo.Name = "txtLockInfo"
        Me.txtLockInfo.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.txtLockInfo.Size = New System.Drawing.Size(440, 64)
        Me.txtLockInfo.TabIndex = 0
        Me.txtLockInfo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label6.Font = New System.Drawing.Font("맑은 고딕", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Image = CType(resources.GetObject("Label6.Image"), System.Drawing.Image)
        Me.Label6.Location = New System.Drawing.Point(4, 4)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(64, 64)
        Me.Label6.TabIndex = 2
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RiverPanel3
        '
        Me.RiverPanel3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RiverPanel3.BackColor = System.Drawing.Color.White
        Me.RiverPanel3.Controls.Add(Me.txtProgramInfo)
        Me.RiverPanel3.Controls.Add(Me.Label5)
        Me.RiverPanel3.fnSetDiameter = CType(0, Byte)
        Me.RiverPanel3.fnSetGradientColor = System.Drawing.Color.WhiteSmoke
        Me.RiverPanel3.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.RiverPanel3.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.RiverPanel3.Location = New System.Drawing.Point(448, 264)
        Me.RiverPanel3.Name = "RiverPanel3"
        Me.RiverPanel3.Padding = New System.Windows.Forms.Padding(4)
        Me.RiverPanel3.Size = New System.Drawing.Size(512, 72)
        Me.RiverPanel3.TabIndex = 25
        '
        'txtProgramInfo
        '
        Me.txtProgramInfo.BackColor = System.Drawing.Color.Transparent
        Me.txtProgramInfo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtProgramInfo.Font = New System.Drawing.Font("맑은 고딕", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtProgramInfo.ForeColor = System.Drawing.Color.Black
        Me.txtProgramInfo.Location = New System.Drawing.Point(68, 4)
        Me.txtProgramInfo.Name = "txtProgramInfo"
        Me.txtProgramInfo.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.txtProgramInfo.Size = New System.Drawing.Size(440, 64)
        Me.txtProgramInfo.TabIndex = 0
        Me.txtProgramInfo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label5.Font = New System.Drawing.Font("맑은 고딕", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Image = CType(resources.GetObject("Label5.Image"), System.Drawing.Image)
        Me.Label5.Location = New System.Drawing.Point(4, 4)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(64, 64)
        Me.Label5.TabIndex = 2
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RiverPanel2
        '
        Me.RiverPanel2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RiverPanel2.BackColor = System.Drawing.Color.White
        Me.RiverPanel2.Controls.Add(Me.txtProgramName)
        Me.RiverPanel2.Controls.Add(Me.Label4)
        Me.RiverPanel2.fnSetDiameter = CType(0, Byte)
        Me.RiverPanel2.fnSetGradientColor = System.Drawing.Color.WhiteSmoke
        Me.RiverPanel2.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.RiverPanel2.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.RiverPanel2.Location = New System.Drawing.Point(448, 176)
        Me.RiverPanel2.Name = "RiverPanel2"
        Me.RiverPanel2.Padding = New System.Windows.Forms.Padding(4)
        Me.RiverPanel2.Size = New System.Drawing.Size(512, 72)
        Me.RiverPanel2.TabIndex = 24
        '
        'txtProgramName
        '
        Me.txtProgramName.BackColor = System.Drawing.Color.Transparent
        Me.txtProgramName.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtProgramName.Font = New System.Drawing.Font("맑은 고딕", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtProgramName.ForeColor = System.Drawing.Color.Black
        Me.txtProgramName.Location = New System.Drawing.Point(68, 4)
        Me.txtProgramName.Name = "txtProgramName"
        Me.txtProgramName.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.txtProgramName.Size = New System.Drawing.Size(440, 64)
        Me.txtProgramName.TabIndex = 0
        Me.txtProgramName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label4.Font = New System.Drawing.Font("맑은 고딕", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Image = CType(resources.GetObject("Label4.Image"), System.Drawing.Image)
        Me.Label4.Location = New System.Drawing.Point(4, 4)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(64, 64)
        Me.Label4.TabIndex = 2
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RiverPanel1
        '
        Me.RiverPanel1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RiverPanel1.BackColor = System.Drawing.Color.White
        Me.RiverPanel1.Controls.Add(Me.txtMemberName)
        Me.RiverPanel1.Controls.Add(Me.Label1)
        Me.RiverPanel1.fnSetDiameter = CType(0, Byte)
        Me.RiverPanel1.fnSetGradientColor = System.Drawing.Color.WhiteSmoke
        Me.RiverPanel1.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.RiverPanel1.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.RiverPanel1.Location = New System.Drawing.Point(448, 88)
        Me.RiverPanel1.Name = "RiverPanel1"
        Me.RiverPanel1.Padding = New System.Windows.Forms.Padding(4)
        Me.RiverPanel1.Size = New System.Drawing.Size(512, 72)
        Me.RiverPanel1.TabIndex = 22
        '
        'txtMemberName
        '
        Me.txtMemberName.BackColor = System.Drawing.Color.Transparent
        Me.txtMemberName.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtMemberName.Font = New System.Drawing.Font("맑은 고딕", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtMemberName.ForeColor = System.Drawing.Color.Black
        Me.txtMemberName.Location = New System.Drawing.Point(68, 4)
        Me.txtMemberName.Name = "txtMemberName"
        Me.txtMemberName.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.txtMemberName.Size = New System.Drawing.Size(440, 64)
        Me.txtMemberName.TabIndex = 0
        Me.txtMemberName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label1.Font = New System.Drawing.Font("맑은 고딕", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Image = CType(resources.GetObject("Label1.Image"), System.Drawing.Image)
        Me.Label1.Location = New System.Drawing.Point(4, 4)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(64, 64)
        Me.Label1.TabIndex = 1
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'picMemberPhoto
        '
        Me.picMemberPhoto.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.picMemberPhoto.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.picMemberPhoto.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.picMemberPhoto.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picMemberPhoto.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.picMemberPhoto.Location = New System.Drawing.Point(88, 88)
        Me.picMemberPhoto.Name = "picMemberPhoto"
        Me.picMemberPhoto.Size = New System.Drawing.Size(352, 328)
        Me.picMemberPhoto.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.picMemberPhoto.TabIndex = 21
        Me.picMemberPhoto.TabStop = False
        '
        'pnlMessage
        '
        Me.pnlMessage.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.pnlMessage.Controls.Add(Me.Panel2)
        Me.pnlMessage.fnSetDiameter = CType(0, Byte)
        Me.pnlMessage.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.pnlMessage.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.pnlMessage.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.pnlMessage.Location = New System.Drawing.Point(256, 472)
        Me.pnlMessage.Name = "pnlMessage"
        Me.pnlMessage.Padding = New System.Windows.Forms.Padding(1)
        Me.pnlMessage.Size = New System.Drawing.Size(855, 92)
        Me.pnlMessage.TabIndex = 8
        Me.pnlMessage.Visible = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.LightYellow
        Me.Panel2.Controls.Add(Me.txtMessage)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(1, 1)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Padding = New System.Windows.Forms.Padding(8)
        Me.Panel2.Size = New System.Drawing.Size(853, 90)
        Me.Panel2.TabIndex = 0
        '
        'txtMessage
        '
        Me.txtMessage.BackColor = System.Drawing.Color.Transparent
        Me.txtMessage.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtMessage.Font = New System.Drawing.Font("맑은 고딕", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtMessage.Location = New System.Drawing.Point(8, 8)
        Me.txtMessage.Name = "txtMessage"
        Me.txtMessage.Size = New System.Drawing.Size(837, 74)
        Me.txtMessage.TabIndex = 1
        Me.txtMessage.Text = "[메시지]"
        Me.txtMessage.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmKiosk
        '
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1366, 768)
        Me.Controls.Add(Me.pnlMessage)
        Me.Controls.Add(Me.pnlKiosk)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "frmKiosk"
        Me.Text = "출석 체크"
        Me.Controls.SetChildIndex(Me.pnlKiosk, 0)
        Me.Controls.SetChildIndex(Me.pnlMessage, 0)
        Me.Controls.SetChildIndex(Me.pnlMain, 0)
        Me.Controls.SetChildIndex(Me.btnOk, 0)
        Me.Controls.SetChildIndex(Me.btnCancel, 0)
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.pnlKiosk.ResumeLayout(False)
        Me.pnlOneLineNotice.ResumeLayout(False)
        Me.pnlCompanyTitle.ResumeLayout(False)
        Me.pnlCovid19Check.ResumeLayout(False)
        Me.pnlInputMember.ResumeLayout(False)
        Me.pnlBodyTemp.ResumeLayout(False)
        Me.pnlBodyTempActive.ResumeLayout(False)
        Me.RiverPanel5.ResumeLayout(False)
        Me.pnlMemberPwd.ResumeLayout(False)
        Me.pnlMemberPwdBack.ResumeLayout(False)
        Me.pnlMemberMobile.ResumeLayout(False)
        Me.pnlMemberMobileBack.ResumeLayout(False)
        Me.pnlMemberInfo.ResumeLayout(False)
        Me.pnlTodayAttend.ResumeLayout(False)
        Me.Panel11.ResumeLayout(False)
        Me.Panel10.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.pnlLockerInfo.ResumeLayout(False)
        Me.RiverPanel3.ResumeLayout(False)
        Me.RiverPanel2.ResumeLayout(False)
        Me.RiverPanel1.ResumeLayout(False)
        CType(Me.picMemberPhoto, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlMessage.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
