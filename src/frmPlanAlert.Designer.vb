<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPlanAlert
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPlanAlert))
        Me.txtPlanMember = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtPlanTitle = New System.Windows.Forms.Label()
        Me.txtPlanPlace = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.btnPlanRemove = New RiverControl.RiverButton()
        Me.btnPlanModify = New RiverControl.RiverButton()
        Me.btnPin = New RiverControl.RiverButton()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtPlanDate = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtMemberName = New System.Windows.Forms.Label()
        Me.pnlMemberPhoto = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.pnlMove = New System.Windows.Forms.Panel()
        Me.btnClose = New System.Windows.Forms.Label()
        Me.lblFormTitle = New System.Windows.Forms.Label()
        Me.ProgressBar = New System.Windows.Forms.ProgressBar()
        Me.btnGiftSend = New RiverControl.RiverButton()
        Me.lvMemberJoin = New RiverControl.RiverLsitView()
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader9 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlMemberPhoto.SuspendLayout()
        Me.pnlMove.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(487, 447)
        Me.btnCancel.Visible = False
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(375, 447)
        Me.btnOk.Visible = False
        '
        'pnlMain
        '
        Me.pnlMain.Location = New System.Drawing.Point(280, 400)
        Me.pnlMain.Size = New System.Drawing.Size(80, 32)
        Me.pnlMain.Visible = False
        '
        'txtPlanMember
        '
        Me.txtPlanMember.BackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(44, Byte), Integer), CType(CType(44, Byte), Integer))
        Me.txtPlanMember.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtPlanMember.ForeColor = System.Drawing.Color.Gold
        Me.txtPlanMember.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtPlanMember.Location = New System.Drawing.Point(352, 248)
        Me.txtPlanMember.Name = "txtPlanMember"
        Me.txtPlanMember.Padding = New System.Windows.Forms.Padding(8, 8, 0, 8)
        Me.txtPlanMember.Size = New System.Drawing.Size(224, 40)
        Me.txtPlanMember.TabIndex = 115
        Me.txtPlanMember.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.Label9.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label9.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label9.Location = New System.Drawing.Point(272, 248)
        Me.Label9.Name = "Label9"
        Me.Label9.Padding = New System.Windows.Forms.Padding(8, 8, 0, 8)
        Me.Label9.Size = New System.Drawing.Size(80, 40)
        Me.Label9.TabIndex = 114
        Me.Label9.Text = "참석"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPlanTitle
        '
        Me.txtPlanTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(44, Byte), Integer), CType(CType(44, Byte), Integer))
        Me.txtPlanTitle.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtPlanTitle.ForeColor = System.Drawing.Color.Gold
        Me.txtPlanTitle.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtPlanTitle.Location = New System.Drawing.Point(352, 136)
        Me.txtPlanTitle.Name = "txtPlanTitle"
        Me.txtPlanTitle.Padding = New System.Windows.Forms.Padding(8, 8, 0, 8)
        Me.txtPlanTitle.Size = New System.Drawing.Size(224, 40)
        Me.txtPlanTitle.TabIndex = 99
        Me.txtPlanTitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPlanPlace
        '
        Me.txtPlanPlace.BackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(44, Byte), Integer), CType(CType(44, Byte), Integer))
        Me.txtPlanPlace.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtPlanPlace.ForeColor = System.Drawing.Color.Gold
        Me.txtPlanPlace.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtPlanPlace.Location = New System.Drawing.Point(352, 192)
        Me.txtPlanPlace.Name = "txtPlanPlace"
        Me.txtPlanPlace.Padding = New System.Windows.Forms.Padding(8, 8, 0, 8)
        Me.txtPlanPlace.Size = New System.Drawing.Size(224, 40)
        Me.txtPlanPlace.TabIndex = 111
        Me.txtPlanPlace.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.Label8.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label8.Location = New System.Drawing.Point(272, 136)
        Me.Label8.Name = "Label8"
        Me.Label8.Padding = New System.Windows.Forms.Padding(8, 8, 0, 8)
        Me.Label8.Size = New System.Drawing.Size(80, 40)
        Me.Label8.TabIndex = 110
        Me.Label8.Text = "제목"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnPlanRemove
        '
        Me.btnPlanRemove.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnPlanRemove.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.btnPlanRemove.ForeColor = System.Drawing.Color.Black
        Me.btnPlanRemove.Location = New System.Drawing.Point(424, 336)
        Me.btnPlanRemove.Name = "btnPlanRemove"
        Me.btnPlanRemove.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.NeonBold
        Me.btnPlanRemove.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnPlanRemove.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnPlanRemove.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnPlanRemove.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnPlanRemove.SetFocusMark = True
        Me.btnPlanRemove.SetImageXGap = 0
        Me.btnPlanRemove.SetImageYGap = 0
        Me.btnPlanRemove.SetLeftRounding = True
        Me.btnPlanRemove.SetOnOff = True
        Me.btnPlanRemove.SetRightRounding = True
        Me.btnPlanRemove.SetSubTextMode = False
        Me.btnPlanRemove.SetXGap = 0
        Me.btnPlanRemove.SetYGap = 0
        Me.btnPlanRemove.Size = New System.Drawing.Size(80, 32)
        Me.btnPlanRemove.TabIndex = 109
        Me.btnPlanRemove.Text = "일정 삭제"
        Me.btnPlanRemove.UseVisualStyleBackColor = False
        '
        'btnPlanModify
        '
        Me.btnPlanModify.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnPlanModify.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.btnPlanModify.ForeColor = System.Drawing.Color.Black
        Me.btnPlanModify.Location = New System.Drawing.Point(336, 336)
        Me.btnPlanModify.Name = "btnPlanModify"
        Me.btnPlanModify.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.NeonBold
        Me.btnPlanModify.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnPlanModify.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnPlanModify.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnPlanModify.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnPlanModify.SetFocusMark = True
        Me.btnPlanModify.SetImageXGap = 0
        Me.btnPlanModify.SetImageYGap = 0
        Me.btnPlanModify.SetLeftRounding = True
        Me.btnPlanModify.SetOnOff = True
        Me.btnPlanModify.SetRightRounding = True
        Me.btnPlanModify.SetSubTextMode = False
        Me.btnPlanModify.SetXGap = 0
        Me.btnPlanModify.SetYGap = 0
        Me.btnPlanModify.Size = New System.Drawing.Size(80, 32)
        Me.btnPlanModify.TabIndex = 107
        Me.btnPlanModify.Text = "일정 수정"
        Me.btnPlanModify.UseVisualStyleBackColor = False
        '
        'btnPin
        '
        Me.btnPin.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnPin.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.btnPin.ForeColor = System.Drawing.Color.Black
        Me.btnPin.Location = New System.Drawing.Point(512, 336)
        Me.btnPin.Name = "btnPin"
        Me.btnPin.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.NeonBold
        Me.btnPin.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnPin.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnPin.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnPin.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnPin.SetFocusMark = True
        Me.btnPin.SetImageXGap = 0
        Me.btnPin.SetImageYGap = 0
        Me.btnPin.SetLeftRounding = True
        Me.btnPin.SetOnOff = True
        Me.btnPin.SetRightRounding = True
        Me.btnPin.SetSubTextMode = False
        Me.btnPin.SetXGap = 0
        Me.btnPin.SetYGap = 0
        Me.btnPin.Size = New System.Drawing.Size(80, 32)
        Me.btnPin.TabIndex = 106
        Me.btnPin.Text = "창 고정"
        Me.btnPin.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.Label4.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.Location = New System.Drawing.Point(272, 192)
        Me.Label4.Name = "Label4"
        Me.Label4.Padding = New System.Windows.Forms.Padding(8, 8, 0, 8)
        Me.Label4.Size = New System.Drawing.Size(80, 40)
        Me.Label4.TabIndex = 98
        Me.Label4.Text = "장소"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPlanDate
        '
        Me.txtPlanDate.BackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(44, Byte), Integer), CType(CType(44, Byte), Integer))
        Me.txtPlanDate.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtPlanDate.ForeColor = System.Drawing.Color.Gold
        Me.txtPlanDate.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtPlanDate.Location = New System.Drawing.Point(352, 80)
        Me.txtPlanDate.Name = "txtPlanDate"
        Me.txtPlanDate.Padding = New System.Windows.Forms.Padding(8, 8, 0, 8)
        Me.txtPlanDate.Size = New System.Drawing.Size(224, 40)
        Me.txtPlanDate.TabIndex = 97
        Me.txtPlanDate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.Label5.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.Location = New System.Drawing.Point(272, 80)
        Me.Label5.Name = "Label5"
        Me.Label5.Padding = New System.Windows.Forms.Padding(8, 8, 0, 8)
        Me.Label5.Size = New System.Drawing.Size(80, 40)
        Me.Label5.TabIndex = 96
        Me.Label5.Text = "일시"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMemberName
        '
        Me.txtMemberName.BackColor = System.Drawing.Color.Transparent
        Me.txtMemberName.Font = New System.Drawing.Font("맑은 고딕", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtMemberName.ForeColor = System.Drawing.Color.White
        Me.txtMemberName.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtMemberName.Location = New System.Drawing.Point(8, 264)
        Me.txtMemberName.Name = "txtMemberName"
        Me.txtMemberName.Size = New System.Drawing.Size(224, 48)
        Me.txtMemberName.TabIndex = 92
        Me.txtMemberName.Text = "일정 알림"
        Me.txtMemberName.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlMemberPhoto
        '
        Me.pnlMemberPhoto.BackColor = System.Drawing.Color.White
        Me.pnlMemberPhoto.BackgroundImage = CType(resources.GetObject("pnlMemberPhoto.BackgroundImage"), System.Drawing.Image)
        Me.pnlMemberPhoto.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pnlMemberPhoto.Controls.Add(Me.Label1)
        Me.pnlMemberPhoto.Location = New System.Drawing.Point(32, 80)
        Me.pnlMemberPhoto.Name = "pnlMemberPhoto"
        Me.pnlMemberPhoto.Size = New System.Drawing.Size(180, 120)
        Me.pnlMemberPhoto.TabIndex = 91
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Image = CType(resources.GetObject("Label1.Image"), System.Drawing.Image)
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(180, 120)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = " "
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Timer1
        '
        '
        'pnlMove
        '
        Me.pnlMove.BackColor = System.Drawing.Color.Transparent
        Me.pnlMove.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.pnlMove.Controls.Add(Me.btnClose)
        Me.pnlMove.Controls.Add(Me.lblFormTitle)
        Me.pnlMove.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.pnlMove.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlMove.Location = New System.Drawing.Point(1, 1)
        Me.pnlMove.Name = "pnlMove"
        Me.pnlMove.Size = New System.Drawing.Size(598, 39)
        Me.pnlMove.TabIndex = 116
        '
        'btnClose
        '
        Me.btnClose.BackColor = System.Drawing.Color.Transparent
        Me.btnClose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnClose.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnClose.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnClose.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnClose.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnClose.Location = New System.Drawing.Point(560, 0)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(38, 39)
        Me.btnClose.TabIndex = 73
        Me.btnClose.Text = " "
        Me.btnClose.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFormTitle
        '
        Me.lblFormTitle.BackColor = System.Drawing.Color.Transparent
        Me.lblFormTitle.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblFormTitle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblFormTitle.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFormTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblFormTitle.Name = "lblFormTitle"
        Me.lblFormTitle.Size = New System.Drawing.Size(224, 24)
        Me.lblFormTitle.TabIndex = 1
        Me.lblFormTitle.Text = "일정 알림"
        Me.lblFormTitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ProgressBar
        '
        Me.ProgressBar.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ProgressBar.Location = New System.Drawing.Point(1, 375)
        Me.ProgressBar.Maximum = 300
        Me.ProgressBar.Name = "ProgressBar"
        Me.ProgressBar.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ProgressBar.RightToLeftLayout = True
        Me.ProgressBar.Size = New System.Drawing.Size(598, 4)
        Me.ProgressBar.TabIndex = 117
        '
        'btnGiftSend
        '
        Me.btnGiftSend.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnGiftSend.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnGiftSend.ForeColor = System.Drawing.Color.Orchid
        Me.btnGiftSend.Location = New System.Drawing.Point(248, 336)
        Me.btnGiftSend.Name = "btnGiftSend"
        Me.btnGiftSend.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.NeonBold
        Me.btnGiftSend.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnGiftSend.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnGiftSend.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnGiftSend.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnGiftSend.SetFocusMark = True
        Me.btnGiftSend.SetImageXGap = 0
        Me.btnGiftSend.SetImageYGap = 0
        Me.btnGiftSend.SetLeftRounding = True
        Me.btnGiftSend.SetOnOff = True
        Me.btnGiftSend.SetRightRounding = True
        Me.btnGiftSend.SetSubTextMode = False
        Me.btnGiftSend.SetXGap = 0
        Me.btnGiftSend.SetYGap = 0
        Me.btnGiftSend.Size = New System.Drawing.Size(80, 32)
        Me.btnGiftSend.TabIndex = 118
        Me.btnGiftSend.Text = "선물"
        Me.btnGiftSend.UseVisualStyleBackColor = False
        '
        'lvMemberJoin
        '
        Me.lvMemberJoin.AllowColumnReorder = True
        Me.lvMemberJoin.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lvMemberJoin.AutoNoResult = False
        Me.lvMemberJoin.AutoSort = True
        Me.lvMemberJoin.AutoSortEndUpdate = True
        Me.lvMemberJoin.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader3, Me.ColumnHeader9})
        Me.lvMemberJoin.fnSetColumnSizeSaveTF = True
        Me.lvMemberJoin.fnSetCopyTF = True
        Me.lvMemberJoin.fnSetDelTF = True
        Me.lvMemberJoin.fnUseFilterTF = False
        Me.lvMemberJoin.FullRowSelect = True
        Me.lvMemberJoin.GridLines = True
        Me.lvMemberJoin.HideSelection = False
        Me.lvMemberJoin.Location = New System.Drawing.Point(48, 144)
        Me.lvMemberJoin.Name = "lvMemberJoin"
        Me.lvMemberJoin.Size = New System.Drawing.Size(316, 146)
        Me.lvMemberJoin.TabIndex = 119
        Me.lvMemberJoin.UseCompatibleStateImageBehavior = False
        Me.lvMemberJoin.View = System.Windows.Forms.View.Details
        Me.lvMemberJoin.Visible = False
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "이름"
        Me.ColumnHeader3.Width = 80
        '
        'ColumnHeader9
        '
        Me.ColumnHeader9.Text = "휴대폰"
        Me.ColumnHeader9.Width = 100
        '
        'frmPlanAlert
        '
        Me.BackgroundImage = My.Resources.Resources.cid_back_4_2
        Me.ClientSize = New System.Drawing.Size(600, 380)
        Me.Controls.Add(Me.lvMemberJoin)
        Me.Controls.Add(Me.btnGiftSend)
        Me.Controls.Add(Me.ProgressBar)
        Me.Controls.Add(Me.pnlMove)
        Me.Controls.Add(Me.txtPlanMember)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.txtPlanTitle)
        Me.Controls.Add(Me.txtPlanPlace)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.btnPlanRemove)
        Me.Controls.Add(Me.btnPlanModify)
        Me.Controls.Add(Me.btnPin)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtPlanDate)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtMemberName)
        Me.Controls.Add(Me.pnlMemberPhoto)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmPlanAlert"
        Me.Padding = New System.Windows.Forms.Padding(1)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "일정 알림"
        Me.Controls.SetChildIndex(Me.pnlMain, 0)
        Me.Controls.SetChildIndex(Me.btnOk, 0)
        Me.Controls.SetChildIndex(Me.btnCancel, 0)
        Me.Controls.SetChildIndex(Me.pnlMemberPhoto, 0)
        Me.Controls.SetChildIndex(Me.txtMemberName, 0)
        Me.Controls.SetChildIndex(Me.Label5, 0)
        Me.Controls.SetChildIndex(Me.txtPlanDate, 0)
        Me.Controls.SetChildIndex(Me.Label4, 0)
        Me.Controls.SetChildIndex(Me.btnPin, 0)
        Me.Controls.SetChildIndex(Me.btnPlanModify, 0)
        Me.Controls.SetChildIndex(Me.btnPlanRemove, 0)
        Me.Controls.SetChildIndex(Me.Label8, 0)
        Me.Controls.SetChildIndex(Me.txtPlanPlace, 0)
        Me.Controls.SetChildIndex(Me.txtPlanTitle, 0)
        Me.Controls.SetChildIndex(Me.Label9, 0)
        Me.Controls.SetChildIndex(Me.txtPlanMember, 0)
        Me.Controls.SetChildIndex(Me.pnlMove, 0)
        Me.Controls.SetChildIndex(Me.ProgressBar, 0)
        Me.Controls.SetChildIndex(Me.btnGiftSend, 0)
        Me.Controls.SetChildIndex(Me.lvMemberJoin, 0)
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlMemberPhoto.ResumeLayout(False)
        Me.pnlMove.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents txtPlanMember As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtPlanTitle As System.Windows.Forms.Label
    Friend WithEvents txtPlanPlace As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents btnPlanRemove As RiverControl.RiverButton
    Friend WithEvents btnPlanModify As RiverControl.RiverButton
    Friend WithEvents btnPin As RiverControl.RiverButton
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtPlanDate As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtMemberName As System.Windows.Forms.Label
    Friend WithEvents pnlMemberPhoto As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents pnlMove As System.Windows.Forms.Panel
    Friend WithEvents ProgressBar As System.Windows.Forms.ProgressBar
    Friend WithEvents lblFormTitle As System.Windows.Forms.Label
    Friend WithEvents btnClose As System.Windows.Forms.Label
    Friend WithEvents btnGiftSend As RiverControl.RiverButton
    Friend WithEvents lvMemberJoin As RiverControl.RiverLsitView
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader9 As System.Windows.Forms.ColumnHeader
End Class
