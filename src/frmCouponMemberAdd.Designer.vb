<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCouponMemberAdd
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCouponMemberAdd))
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cboUserName = New RiverControl.RiverCombo()
        Me.cboGender = New RiverControl.RiverCombo()
        Me.cboAgeRange = New RiverControl.RiverCombo()
        Me.cboMemberGroup = New RiverControl.RiverCombo()
        Me.lvMember = New RiverControl.RiverLsitView()
        Me.chMemberNo = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chMemberName = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chNickName = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chMemberGroup = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chGender = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chAgeRange = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chUserName = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chMobile1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chMemberPoint = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chMemberMemo = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chBirth = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chRegDate = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.imgEmoticon = New System.Windows.Forms.ImageList(Me.components)
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtMemberCount = New System.Windows.Forms.Label()
        Me.btnMemberSearch = New RiverControl.RiverButton()
        Me.RcDottedLine1 = New RiverControl.rcDottedLine()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.btnSelectReverse = New RiverControl.RiverButton()
        Me.btnDeSelectAll = New RiverControl.RiverButton()
        Me.btnSelectAll = New RiverControl.RiverButton()
        Me.cboMemberStatus = New RiverControl.RiverCombo()
        Me.cboMemberTag = New RiverControl.RiverCombo()
        Me.cboEventMonth = New RiverControl.RiverCombo()
        Me.cboAdverChannelAll = New RiverControl.RiverCombo()
        Me.cboRegReasonAll = New RiverControl.RiverCombo()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(1000, 616)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(888, 616)
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.cboAdverChannelAll)
        Me.pnlMain.Controls.Add(Me.cboRegReasonAll)
        Me.pnlMain.Controls.Add(Me.cboEventMonth)
        Me.pnlMain.Controls.Add(Me.cboMemberTag)
        Me.pnlMain.Controls.Add(Me.cboMemberStatus)
        Me.pnlMain.Controls.Add(Me.btnSelectReverse)
        Me.pnlMain.Controls.Add(Me.btnDeSelectAll)
        Me.pnlMain.Controls.Add(Me.btnSelectAll)
        Me.pnlMain.Controls.Add(Me.Label25)
        Me.pnlMain.Controls.Add(Me.RcDottedLine1)
        Me.pnlMain.Controls.Add(Me.btnMemberSearch)
        Me.pnlMain.Controls.Add(Me.txtMemberCount)
        Me.pnlMain.Controls.Add(Me.Label2)
        Me.pnlMain.Controls.Add(Me.lvMember)
        Me.pnlMain.Controls.Add(Me.cboUserName)
        Me.pnlMain.Controls.Add(Me.cboGender)
        Me.pnlMain.Controls.Add(Me.cboAgeRange)
        Me.pnlMain.Controls.Add(Me.cboMemberGroup)
        Me.pnlMain.Controls.Add(Me.Label1)
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Size = New System.Drawing.Size(1096, 600)
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label14.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label14.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label14.Location = New System.Drawing.Point(8, 8)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(576, 23)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "할인쿠폰 발행 대상 선택"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(8, 64)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 56)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "검색 조건"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboUserName
        '
        Me.cboUserName.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboUserName.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboUserName.fnSetDefaultTextColor = True
        Me.cboUserName.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboUserName.ItemHeight = 19
        Me.cboUserName.Location = New System.Drawing.Point(504, 64)
        Me.cboUserName.Name = "cboUserName"
        Me.cboUserName.Size = New System.Drawing.Size(120, 25)
        Me.cboUserName.TabIndex = 6
        '
        'cboGender
        '
        Me.cboGender.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboGender.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboGender.fnSetDefaultTextColor = True
        Me.cboGender.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboGender.ItemHeight = 19
        Me.cboGender.Location = New System.Drawing.Point(760, 64)
        Me.cboGender.Name = "cboGender"
        Me.cboGender.Size = New System.Drawing.Size(120, 25)
        Me.cboGender.TabIndex = 8
        '
        'cboAgeRange
        '
        Me.cboAgeRange.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboAgeRange.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboAgeRange.fnSetDefaultTextColor = True
        Me.cboAgeRange.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboAgeRange.ItemHeight = 19
        Me.cboAgeRange.Location = New System.Drawing.Point(632, 64)
        Me.cboAgeRange.Name = "cboAgeRange"
        Me.cboAgeRange.Size = New System.Drawing.Size(120, 25)
        Me.cboAgeRange.TabIndex = 7
        '
        'cboMemberGroup
        '
        Me.cboMemberGroup.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboMemberGroup.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMemberGroup.fnSetDefaultTextColor = True
        Me.cboMemberGroup.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboMemberGroup.ItemHeight = 19
        Me.cboMemberGroup.Location = New System.Drawing.Point(248, 64)
        Me.cboMemberGroup.Name = "cboMemberGroup"
        Me.cboMemberGroup.Size = New System.Drawing.Size(120, 25)
        Me.cboMemberGroup.TabIndex = 4
        '
        'lvMember
        '
        Me.lvMember.AllowColumnReorder = True
        Me.lvMember.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvMember.AutoNoResult = False
        Me.lvMember.AutoSort = True
        Me.lvMember.AutoSortEndUpdate = True
        Me.lvMember.CheckBoxes = True
        Me.lvMember.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.chMemberNo, Me.chMemberName, Me.chNickName, Me.chMemberGroup, Me.chGender, Me.chAgeRange, Me.chUserName, Me.chMobile1, Me.chMemberPoint, Me.chMemberMemo, Me.chBirth, Me.chRegDate})
        Me.lvMember.fnSetColumnSizeSaveTF = True
        Me.lvMember.fnSetCopyTF = True
        Me.lvMember.fnSetDelTF = True
        Me.lvMember.fnUseFilterTF = False
        Me.lvMember.FullRowSelect = True
        Me.lvMember.GridLines = True
        Me.lvMember.HideSelection = False
        Me.lvMember.Location = New System.Drawing.Point(8, 176)
        Me.lvMember.Name = "lvMember"
        Me.lvMember.Size = New System.Drawing.Size(1080, 384)
        Me.lvMember.SmallImageList = Me.imgEmoticon
        Me.lvMember.TabIndex = 13
        Me.lvMember.UseCompatibleStateImageBehavior = False
        Me.lvMember.View = System.Windows.Forms.View.Details
        '
        'chMemberNo
        '
        Me.chMemberNo.Text = "회원번호"
        Me.chMemberNo.Width = 100
        '
        'chMemberName
        '
        Me.chMemberName.Text = "이름"
        Me.chMemberName.Width = 80
        '
        'chNickName
        '
        Me.chNickName.Text = "별명"
        Me.chNickName.Width = 80
        '
        'chMemberGroup
        '
        Me.chMemberGroup.Text = "그룹"
        Me.chMemberGroup.Width = 80
        '
        'chGender
        '
        Me.chGender.Text = "성별"
        Me.chGender.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'chAgeRange
        '
        Me.chAgeRange.Text = "연령"
        Me.chAgeRange.Width = 80
        '
        'chUserName
        '
        Me.chUserName.Text = "담당자"
        Me.chUserName.Width = 80
        '
        'chMobile1
        '
        Me.chMobile1.Text = "휴대폰"
        Me.chMobile1.Width = 100
        '
        'chMemberPoint
        '
        Me.chMemberPoint.Text = "포인트"
        Me.chMemberPoint.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.chMemberPoint.Width = 80
        '
        'chMemberMemo
        '
        Me.chMemberMemo.Text = "메모"
        Me.chMemberMemo.Width = 190
        '
        'chBirth
        '
        Me.chBirth.Text = "생일"
        Me.chBirth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.chBirth.Width = 100
        '
        'chRegDate
        '
        Me.chRegDate.Text = "등록일자"
        Me.chRegDate.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.chRegDate.Width = 100
        '
        'imgEmoticon
        '
        Me.imgEmoticon.ImageStream = CType(resources.GetObject("imgEmoticon.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgEmoticon.TransparentColor = System.Drawing.Color.Transparent
        Me.imgEmoticon.Images.SetKeyName(0, "emo_m2.png")
        Me.imgEmoticon.Images.SetKeyName(1, "emo_w2.png")
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.ForeColor = System.Drawing.Color.DimGray
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Location = New System.Drawing.Point(8, 128)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(104, 24)
        Me.Label2.TabIndex = 10
        Me.Label2.Text = "대상 인원"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMemberCount
        '
        Me.txtMemberCount.BackColor = System.Drawing.Color.Transparent
        Me.txtMemberCount.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtMemberCount.ForeColor = System.Drawing.Color.SteelBlue
        Me.txtMemberCount.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtMemberCount.Location = New System.Drawing.Point(120, 128)
        Me.txtMemberCount.Name = "txtMemberCount"
        Me.txtMemberCount.Size = New System.Drawing.Size(104, 23)
        Me.txtMemberCount.TabIndex = 11
        Me.txtMemberCount.Text = "0명"
        Me.txtMemberCount.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnMemberSearch
        '
        Me.btnMemberSearch.BackColor = System.Drawing.Color.White
        Me.btnMemberSearch.ForeColor = System.Drawing.Color.Black
        Me.btnMemberSearch.Image = My.Resources.Resources.magnifier
        Me.btnMemberSearch.Location = New System.Drawing.Point(888, 64)
        Me.btnMemberSearch.Name = "btnMemberSearch"
        Me.btnMemberSearch.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.River6
        Me.btnMemberSearch.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMemberSearch.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMemberSearch.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMemberSearch.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMemberSearch.SetFocusMark = True
        Me.btnMemberSearch.SetImageXGap = 0
        Me.btnMemberSearch.SetImageYGap = 0
        Me.btnMemberSearch.SetLeftRounding = True
        Me.btnMemberSearch.SetOnOff = True
        Me.btnMemberSearch.SetRightRounding = True
        Me.btnMemberSearch.SetSubTextMode = False
        Me.btnMemberSearch.SetXGap = 0
        Me.btnMemberSearch.SetYGap = 0
        Me.btnMemberSearch.Size = New System.Drawing.Size(96, 24)
        Me.btnMemberSearch.TabIndex = 9
        Me.btnMemberSearch.Text = "찾기"
        Me.btnMemberSearch.UseVisualStyleBackColor = False
        '
        'RcDottedLine1
        '
        Me.RcDottedLine1.BackColor = System.Drawing.Color.Transparent
        Me.RcDottedLine1.BackgroundImage = CType(resources.GetObject("RcDottedLine1.BackgroundImage"), System.Drawing.Image)
        Me.RcDottedLine1.Location = New System.Drawing.Point(8, 160)
        Me.RcDottedLine1.Name = "RcDottedLine1"
        Me.RcDottedLine1.Size = New System.Drawing.Size(1080, 9)
        Me.RcDottedLine1.TabIndex = 12
        Me.RcDottedLine1.TabStop = False
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.DimGray
        Me.Label25.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label25.Location = New System.Drawing.Point(8, 32)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(576, 23)
        Me.Label25.TabIndex = 1
        Me.Label25.Text = "발송 대상을 선택하여 주세요. 체크된 회원에게만 쿠폰이 전송됩니다."
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnSelectReverse
        '
        Me.btnSelectReverse.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnSelectReverse.BackColor = System.Drawing.Color.White
        Me.btnSelectReverse.ForeColor = System.Drawing.Color.Black
        Me.btnSelectReverse.Location = New System.Drawing.Point(200, 568)
        Me.btnSelectReverse.Name = "btnSelectReverse"
        Me.btnSelectReverse.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.River6
        Me.btnSelectReverse.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnSelectReverse.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnSelectReverse.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnSelectReverse.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnSelectReverse.SetFocusMark = True
        Me.btnSelectReverse.SetImageXGap = 0
        Me.btnSelectReverse.SetImageYGap = 0
        Me.btnSelectReverse.SetLeftRounding = True
        Me.btnSelectReverse.SetOnOff = True
        Me.btnSelectReverse.SetRightRounding = True
        Me.btnSelectReverse.SetSubTextMode = False
        Me.btnSelectReverse.SetXGap = 0
        Me.btnSelectReverse.SetYGap = 0
        Me.btnSelectReverse.Size = New System.Drawing.Size(88, 24)
        Me.btnSelectReverse.TabIndex = 16
        Me.btnSelectReverse.Text = "선택 반전"
        Me.btnSelectReverse.UseVisualStyleBackColor = False
        '
        'btnDeSelectAll
        '
        Me.btnDeSelectAll.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnDeSelectAll.BackColor = System.Drawing.Color.White
        Me.btnDeSelectAll.ForeColor = System.Drawing.Color.Black
        Me.btnDeSelectAll.Location = New System.Drawing.Point(104, 568)
        Me.btnDeSelectAll.Name = "btnDeSelectAll"
        Me.btnDeSelectAll.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.River6
        Me.btnDeSelectAll.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnDeSelectAll.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnDeSelectAll.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnDeSelectAll.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnDeSelectAll.SetFocusMark = True
        Me.btnDeSelectAll.SetImageXGap = 0
        Me.btnDeSelectAll.SetImageYGap = 0
        Me.btnDeSelectAll.SetLeftRounding = True
        Me.btnDeSelectAll.SetOnOff = True
        Me.btnDeSelectAll.SetRightRounding = True
        Me.btnDeSelectAll.SetSubTextMode = False
        Me.btnDeSelectAll.SetXGap = 0
        Me.btnDeSelectAll.SetYGap = 0
        Me.btnDeSelectAll.Size = New System.Drawing.Size(88, 24)
        Me.btnDeSelectAll.TabIndex = 15
        Me.btnDeSelectAll.Text = "전체 해제"
        Me.btnDeSelectAll.UseVisualStyleBackColor = False
        '
        'btnSelectAll
        '
        Me.btnSelectAll.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnSelectAll.BackColor = System.Drawing.Color.White
        Me.btnSelectAll.ForeColor = System.Drawing.Color.Black
        Me.btnSelectAll.Location = New System.Drawing.Point(8, 568)
        Me.btnSelectAll.Name = "btnSelectAll"
        Me.btnSelectAll.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.River6
        Me.btnSelectAll.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnSelectAll.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnSelectAll.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnSelectAll.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnSelectAll.SetFocusMark = True
        Me.btnSelectAll.SetImageXGap = 0
        Me.btnSelectAll.SetImageYGap = 0
        Me.btnSelectAll.SetLeftRounding = True
        Me.btnSelectAll.SetOnOff = True
        Me.btnSelectAll.SetRightRounding = True
        Me.btnSelectAll.SetSubTextMode = False
        Me.btnSelectAll.SetXGap = 0
        Me.btnSelectAll.SetYGap = 0
        Me.btnSelectAll.Size = New System.Drawing.Size(88, 24)
        Me.btnSelectAll.TabIndex = 14
        Me.btnSelectAll.Text = "전체 선택"
        Me.btnSelectAll.UseVisualStyleBackColor = False
        '
        'cboMemberStatus
        '
        Me.cboMemberStatus.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboMemberStatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMemberStatus.fnSetDefaultTextColor = False
        Me.cboMemberStatus.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboMemberStatus.ItemHeight = 19
        Me.cboMemberStatus.Location = New System.Drawing.Point(120, 64)
        Me.cboMemberStatus.Name = "cboMemberStatus"
        Me.cboMemberStatus.Size = New System.Drawing.Size(120, 25)
        Me.cboMemberStatus.TabIndex = 3
        '
        'cboMemberTag
        '
        Me.cboMemberTag.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboMemberTag.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMemberTag.fnSetDefaultTextColor = True
        Me.cboMemberTag.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboMemberTag.ItemHeight = 19
        Me.cboMemberTag.Location = New System.Drawing.Point(376, 64)
        Me.cboMemberTag.Name = "cboMemberTag"
        Me.cboMemberTag.Size = New System.Drawing.Size(120, 25)
        Me.cboMemberTag.TabIndex = 5
        '
        'cboEventMonth
        '
        Me.cboEventMonth.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboEventMonth.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboEventMonth.fnSetDefaultTextColor = True
        Me.cboEventMonth.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboEventMonth.ItemHeight = 19
        Me.cboEventMonth.Location = New System.Drawing.Point(120, 96)
        Me.cboEventMonth.Name = "cboEventMonth"
        Me.cboEventMonth.Size = New System.Drawing.Size(120, 25)
        Me.cboEventMonth.TabIndex = 17
        '
        'cboAdverChannelAll
        '
        Me.cboAdverChannelAll.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboAdverChannelAll.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboAdverChannelAll.fnSetDefaultTextColor = True
        Me.cboAdverChannelAll.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboAdverChannelAll.ItemHeight = 19
        Me.cboAdverChannelAll.Location = New System.Drawing.Point(376, 96)
        Me.cboAdverChannelAll.Name = "cboAdverChannelAll"
        Me.cboAdverChannelAll.Size = New System.Drawing.Size(120, 25)
        Me.cboAdverChannelAll.TabIndex = 19
        '
        'cboRegReasonAll
        '
        Me.cboRegReasonAll.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboRegReasonAll.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboRegReasonAll.fnSetDefaultTextColor = True
        Me.cboRegReasonAll.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboRegReasonAll.ItemHeight = 19
        Me.cboRegReasonAll.Location = New System.Drawing.Point(248, 96)
        Me.cboRegReasonAll.Name = "cboRegReasonAll"
        Me.cboRegReasonAll.Size = New System.Drawing.Size(120, 25)
        Me.cboRegReasonAll.TabIndex = 18
        '
        'frmCouponMemberAdd
        '
        Me.ClientSize = New System.Drawing.Size(1112, 656)
        Me.Name = "frmCouponMemberAdd"
        Me.Text = "할인쿠폰 발행 대상 선택"
        Me.pnlMain.ResumeLayout(False)
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lvMember As RiverControl.RiverLsitView
    Friend WithEvents chMemberNo As System.Windows.Forms.ColumnHeader
    Friend WithEvents chMemberName As System.Windows.Forms.ColumnHeader
    Friend WithEvents chNickName As System.Windows.Forms.ColumnHeader
    Friend WithEvents chMemberGroup As System.Windows.Forms.ColumnHeader
    Friend WithEvents chGender As System.Windows.Forms.ColumnHeader
    Friend WithEvents chAgeRange As System.Windows.Forms.ColumnHeader
    Friend WithEvents chMobile1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents txtMemberCount As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnMemberSearch As RiverControl.RiverButton
    Public WithEvents imgEmoticon As System.Windows.Forms.ImageList
    Friend WithEvents cboUserName As RiverControl.RiverCombo
    Friend WithEvents cboGender As RiverControl.RiverCombo
    Friend WithEvents cboAgeRange As RiverControl.RiverCombo
    Friend WithEvents cboMemberGroup As RiverControl.RiverCombo
    Friend WithEvents RcDottedLine1 As RiverControl.rcDottedLine
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents btnSelectReverse As RiverControl.RiverButton
    Friend WithEvents btnDeSelectAll As RiverControl.RiverButton
    Friend WithEvents btnSelectAll As RiverControl.RiverButton
    Friend WithEvents chUserName As System.Windows.Forms.ColumnHeader
    Friend WithEvents chRegDate As System.Windows.Forms.ColumnHeader
    Friend WithEvents cboMemberStatus As RiverControl.RiverCombo
    Friend WithEvents chMemberMemo As System.Windows.Forms.ColumnHeader
    Friend WithEvents cboMemberTag As RiverControl.RiverCombo
    Friend WithEvents cboEventMonth As RiverControl.RiverCombo
    Friend WithEvents cboAdverChannelAll As RiverControl.RiverCombo
    Friend WithEvents cboRegReasonAll As RiverControl.RiverCombo
    Friend WithEvents chBirth As System.Windows.Forms.ColumnHeader
    Friend WithEvents chMemberPoint As System.Windows.Forms.ColumnHeader
End Class
