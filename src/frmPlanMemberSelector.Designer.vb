<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPlanMemberSelector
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
        Me.lvMemberJoin = New RiverControl.RiverLsitView()
        Me.chMemberNoJoin = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chMemberNameJoin = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chNickNameJoin = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chMemberGroupJoin = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chMobile1Join = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chUserNameJoin = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chMemberPointJoin = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader9 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lvMember = New RiverControl.RiverLsitView()
        Me.chMemberNo = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chMemberName = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chNickName = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chMemberGroup = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chMobile1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chUserName = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chMemberPoint = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chRegDate = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.btnMemberJoin = New RiverControl.RiverButton()
        Me.btnMemberExcept = New RiverControl.RiverButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.cboMemberStatus = New RiverControl.RiverCombo()
        Me.cboMemberTag = New RiverControl.RiverCombo()
        Me.cboMemberGroup = New RiverControl.RiverCombo()
        Me.cboUserName = New RiverControl.RiverCombo()
        Me.btnKeywordSearch = New RiverControl.RiverButton()
        Me.txtSearchKeywordAll = New RiverControl.RiverTextBox()
        Me.txtMemberCount = New System.Windows.Forms.Label()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(736, 656)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(624, 656)
        Me.btnOk.Visible = False
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.txtMemberCount)
        Me.pnlMain.Controls.Add(Me.cboUserName)
        Me.pnlMain.Controls.Add(Me.txtSearchKeywordAll)
        Me.pnlMain.Controls.Add(Me.btnKeywordSearch)
        Me.pnlMain.Controls.Add(Me.cboMemberStatus)
        Me.pnlMain.Controls.Add(Me.cboMemberTag)
        Me.pnlMain.Controls.Add(Me.cboMemberGroup)
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Controls.Add(Me.Label1)
        Me.pnlMain.Controls.Add(Me.btnMemberExcept)
        Me.pnlMain.Controls.Add(Me.btnMemberJoin)
        Me.pnlMain.Controls.Add(Me.lvMember)
        Me.pnlMain.Controls.Add(Me.lvMemberJoin)
        Me.pnlMain.Controls.Add(Me.Label4)
        Me.pnlMain.Size = New System.Drawing.Size(832, 640)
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
        Me.lvMemberJoin.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.chMemberNoJoin, Me.chMemberNameJoin, Me.chNickNameJoin, Me.chMemberGroupJoin, Me.chMobile1Join, Me.chUserNameJoin, Me.chMemberPointJoin, Me.ColumnHeader9})
        Me.lvMemberJoin.fnSetColumnSizeSaveTF = True
        Me.lvMemberJoin.fnSetCopyTF = True
        Me.lvMemberJoin.fnSetDelTF = True
        Me.lvMemberJoin.fnUseFilterTF = False
        Me.lvMemberJoin.FullRowSelect = True
        Me.lvMemberJoin.GridLines = True
        Me.lvMemberJoin.HideSelection = False
        Me.lvMemberJoin.Location = New System.Drawing.Point(8, 392)
        Me.lvMemberJoin.Name = "lvMemberJoin"
        Me.lvMemberJoin.Size = New System.Drawing.Size(816, 240)
        Me.lvMemberJoin.TabIndex = 13
        Me.lvMemberJoin.UseCompatibleStateImageBehavior = False
        Me.lvMemberJoin.View = System.Windows.Forms.View.Details
        '
        'chMemberNoJoin
        '
        Me.chMemberNoJoin.Text = "회원번호"
        Me.chMemberNoJoin.Width = 100
        '
        'chMemberNameJoin
        '
        Me.chMemberNameJoin.Text = "이름"
        Me.chMemberNameJoin.Width = 80
        '
        'chNickNameJoin
        '
        Me.chNickNameJoin.Text = "별명"
        Me.chNickNameJoin.Width = 100
        '
        'chMemberGroupJoin
        '
        Me.chMemberGroupJoin.Text = "그룹"
        Me.chMemberGroupJoin.Width = 100
        '
        'chMobile1Join
        '
        Me.chMobile1Join.Text = "휴대폰"
        Me.chMobile1Join.Width = 100
        '
        'chUserNameJoin
        '
        Me.chUserNameJoin.Text = "담당자"
        Me.chUserNameJoin.Width = 100
        '
        'chMemberPointJoin
        '
        Me.chMemberPointJoin.Text = "포인트"
        Me.chMemberPointJoin.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.chMemberPointJoin.Width = 80
        '
        'ColumnHeader9
        '
        Me.ColumnHeader9.Text = "등록일자"
        Me.ColumnHeader9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader9.Width = 100
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label4.ForeColor = System.Drawing.Color.DimGray
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.Location = New System.Drawing.Point(8, 360)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(104, 24)
        Me.Label4.TabIndex = 11
        Me.Label4.Text = "참석 회원"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lvMember
        '
        Me.lvMember.AllowColumnReorder = True
        Me.lvMember.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lvMember.AutoNoResult = False
        Me.lvMember.AutoSort = True
        Me.lvMember.AutoSortEndUpdate = True
        Me.lvMember.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.chMemberNo, Me.chMemberName, Me.chNickName, Me.chMemberGroup, Me.chMobile1, Me.chUserName, Me.chMemberPoint, Me.chRegDate})
        Me.lvMember.fnSetColumnSizeSaveTF = True
        Me.lvMember.fnSetCopyTF = True
        Me.lvMember.fnSetDelTF = True
        Me.lvMember.fnUseFilterTF = False
        Me.lvMember.FullRowSelect = True
        Me.lvMember.GridLines = True
        Me.lvMember.HideSelection = False
        Me.lvMember.Location = New System.Drawing.Point(8, 72)
        Me.lvMember.Name = "lvMember"
        Me.lvMember.Size = New System.Drawing.Size(816, 256)
        Me.lvMember.TabIndex = 8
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
        Me.chNickName.Width = 100
        '
        'chMemberGroup
        '
        Me.chMemberGroup.Text = "그룹"
        Me.chMemberGroup.Width = 100
        '
        'chMobile1
        '
        Me.chMobile1.Text = "휴대폰"
        Me.chMobile1.Width = 100
        '
        'chUserName
        '
        Me.chUserName.Text = "담당자"
        Me.chUserName.Width = 100
        '
        'chMemberPoint
        '
        Me.chMemberPoint.Text = "포인트"
        Me.chMemberPoint.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.chMemberPoint.Width = 80
        '
        'chRegDate
        '
        Me.chRegDate.Text = "등록일자"
        Me.chRegDate.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.chRegDate.Width = 100
        '
        'btnMemberJoin
        '
        Me.btnMemberJoin.ForeColor = System.Drawing.Color.Black
        Me.btnMemberJoin.Image = Global.RenriLia.My.Resources.Resources.arrow_down
        Me.btnMemberJoin.Location = New System.Drawing.Point(288, 336)
        Me.btnMemberJoin.Name = "btnMemberJoin"
        Me.btnMemberJoin.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Blue_Flat
        Me.btnMemberJoin.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMemberJoin.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMemberJoin.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMemberJoin.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMemberJoin.SetFocusMark = True
        Me.btnMemberJoin.SetImageXGap = 0
        Me.btnMemberJoin.SetImageYGap = 0
        Me.btnMemberJoin.SetLeftRounding = True
        Me.btnMemberJoin.SetOnOff = True
        Me.btnMemberJoin.SetRightRounding = True
        Me.btnMemberJoin.SetSubTextMode = False
        Me.btnMemberJoin.SetXGap = 0
        Me.btnMemberJoin.SetYGap = 0
        Me.btnMemberJoin.Size = New System.Drawing.Size(112, 32)
        Me.btnMemberJoin.TabIndex = 9
        Me.btnMemberJoin.Text = "참석자 추가"
        Me.btnMemberJoin.UseVisualStyleBackColor = True
        '
        'btnMemberExcept
        '
        Me.btnMemberExcept.ForeColor = System.Drawing.Color.Black
        Me.btnMemberExcept.Image = Global.RenriLia.My.Resources.Resources.arrow_up
        Me.btnMemberExcept.Location = New System.Drawing.Point(408, 336)
        Me.btnMemberExcept.Name = "btnMemberExcept"
        Me.btnMemberExcept.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Blue_Flat
        Me.btnMemberExcept.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMemberExcept.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMemberExcept.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMemberExcept.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMemberExcept.SetFocusMark = True
        Me.btnMemberExcept.SetImageXGap = 0
        Me.btnMemberExcept.SetImageYGap = 0
        Me.btnMemberExcept.SetLeftRounding = True
        Me.btnMemberExcept.SetOnOff = True
        Me.btnMemberExcept.SetRightRounding = True
        Me.btnMemberExcept.SetSubTextMode = False
        Me.btnMemberExcept.SetXGap = 0
        Me.btnMemberExcept.SetYGap = 0
        Me.btnMemberExcept.Size = New System.Drawing.Size(112, 32)
        Me.btnMemberExcept.TabIndex = 10
        Me.btnMemberExcept.Text = "참석자 제외"
        Me.btnMemberExcept.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(8, 40)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 24)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "회원 검색"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label14.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label14.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label14.Location = New System.Drawing.Point(8, 8)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(432, 23)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "참석 회원 추가"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboMemberStatus
        '
        Me.cboMemberStatus.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboMemberStatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMemberStatus.fnSetDefaultTextColor = False
        Me.cboMemberStatus.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboMemberStatus.ItemHeight = 19
        Me.cboMemberStatus.Location = New System.Drawing.Point(120, 40)
        Me.cboMemberStatus.Name = "cboMemberStatus"
        Me.cboMemberStatus.Size = New System.Drawing.Size(120, 25)
        Me.cboMemberStatus.TabIndex = 2
        '
        'cboMemberTag
        '
        Me.cboMemberTag.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboMemberTag.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMemberTag.fnSetDefaultTextColor = True
        Me.cboMemberTag.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboMemberTag.ItemHeight = 19
        Me.cboMemberTag.Location = New System.Drawing.Point(376, 40)
        Me.cboMemberTag.Name = "cboMemberTag"
        Me.cboMemberTag.Size = New System.Drawing.Size(120, 25)
        Me.cboMemberTag.TabIndex = 4
        '
        'cboMemberGroup
        '
        Me.cboMemberGroup.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboMemberGroup.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMemberGroup.fnSetDefaultTextColor = True
        Me.cboMemberGroup.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboMemberGroup.ItemHeight = 19
        Me.cboMemberGroup.Location = New System.Drawing.Point(248, 40)
        Me.cboMemberGroup.Name = "cboMemberGroup"
        Me.cboMemberGroup.Size = New System.Drawing.Size(120, 25)
        Me.cboMemberGroup.TabIndex = 3
        '
        'cboUserName
        '
        Me.cboUserName.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboUserName.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboUserName.fnSetDefaultTextColor = True
        Me.cboUserName.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboUserName.ItemHeight = 19
        Me.cboUserName.Location = New System.Drawing.Point(504, 40)
        Me.cboUserName.Name = "cboUserName"
        Me.cboUserName.Size = New System.Drawing.Size(120, 25)
        Me.cboUserName.TabIndex = 5
        '
        'btnKeywordSearch
        '
        Me.btnKeywordSearch.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnKeywordSearch.ForeColor = System.Drawing.Color.Black
        Me.btnKeywordSearch.Image = Global.RenriLia.My.Resources.Resources.magnifier
        Me.btnKeywordSearch.Location = New System.Drawing.Point(760, 40)
        Me.btnKeywordSearch.Name = "btnKeywordSearch"
        Me.btnKeywordSearch.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Blue_Flat
        Me.btnKeywordSearch.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnKeywordSearch.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnKeywordSearch.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnKeywordSearch.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnKeywordSearch.SetFocusMark = True
        Me.btnKeywordSearch.SetImageXGap = 0
        Me.btnKeywordSearch.SetImageYGap = 0
        Me.btnKeywordSearch.SetLeftRounding = True
        Me.btnKeywordSearch.SetOnOff = True
        Me.btnKeywordSearch.SetRightRounding = True
        Me.btnKeywordSearch.SetSubTextMode = False
        Me.btnKeywordSearch.SetXGap = 0
        Me.btnKeywordSearch.SetYGap = 0
        Me.btnKeywordSearch.Size = New System.Drawing.Size(64, 25)
        Me.btnKeywordSearch.TabIndex = 7
        Me.btnKeywordSearch.Text = "찾기"
        Me.btnKeywordSearch.UseVisualStyleBackColor = False
        '
        'txtSearchKeywordAll
        '
        Me.txtSearchKeywordAll.BackColor = System.Drawing.Color.White
        Me.txtSearchKeywordAll.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtSearchKeywordAll.ForeColor = System.Drawing.Color.Black
        Me.txtSearchKeywordAll.Location = New System.Drawing.Point(632, 40)
        Me.txtSearchKeywordAll.MaxLength = 40
        Me.txtSearchKeywordAll.Name = "txtSearchKeywordAll"
        Me.txtSearchKeywordAll.SetBackColor = System.Drawing.Color.White
        Me.txtSearchKeywordAll.SetBackColorChange = True
        Me.txtSearchKeywordAll.SetEnterToTabTF = False
        Me.txtSearchKeywordAll.SetForeColor = System.Drawing.Color.Black
        Me.txtSearchKeywordAll.SetInputAutoComma = False
        Me.txtSearchKeywordAll.SetInputDecimalPoint = False
        Me.txtSearchKeywordAll.SetInputMinus = False
        Me.txtSearchKeywordAll.SetInputNumber = False
        Me.txtSearchKeywordAll.SetInputPlus = False
        Me.txtSearchKeywordAll.Size = New System.Drawing.Size(120, 25)
        Me.txtSearchKeywordAll.TabIndex = 6
        Me.txtSearchKeywordAll.TextDefault = "통합 검색"
        '
        'txtMemberCount
        '
        Me.txtMemberCount.BackColor = System.Drawing.Color.Transparent
        Me.txtMemberCount.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtMemberCount.ForeColor = System.Drawing.Color.SteelBlue
        Me.txtMemberCount.Location = New System.Drawing.Point(120, 361)
        Me.txtMemberCount.Name = "txtMemberCount"
        Me.txtMemberCount.Size = New System.Drawing.Size(120, 23)
        Me.txtMemberCount.TabIndex = 12
        Me.txtMemberCount.Text = "0명"
        Me.txtMemberCount.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmPlanMemberSelector
        '
        Me.ClientSize = New System.Drawing.Size(848, 696)
        Me.Name = "frmPlanMemberSelector"
        Me.Text = "회원 추가"
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents lvMemberJoin As RiverControl.RiverLsitView
    Friend WithEvents chMemberNoJoin As System.Windows.Forms.ColumnHeader
    Friend WithEvents chMemberNameJoin As System.Windows.Forms.ColumnHeader
    Friend WithEvents chNickNameJoin As System.Windows.Forms.ColumnHeader
    Friend WithEvents chMemberGroupJoin As System.Windows.Forms.ColumnHeader
    Friend WithEvents chMobile1Join As System.Windows.Forms.ColumnHeader
    Friend WithEvents chUserNameJoin As System.Windows.Forms.ColumnHeader
    Friend WithEvents chMemberPointJoin As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader9 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lvMember As RiverControl.RiverLsitView
    Friend WithEvents chMemberNo As System.Windows.Forms.ColumnHeader
    Friend WithEvents chMemberName As System.Windows.Forms.ColumnHeader
    Friend WithEvents chNickName As System.Windows.Forms.ColumnHeader
    Friend WithEvents chMemberGroup As System.Windows.Forms.ColumnHeader
    Friend WithEvents chMobile1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents chUserName As System.Windows.Forms.ColumnHeader
    Friend WithEvents chMemberPoint As System.Windows.Forms.ColumnHeader
    Friend WithEvents chRegDate As System.Windows.Forms.ColumnHeader
    Friend WithEvents btnMemberExcept As RiverControl.RiverButton
    Friend WithEvents btnMemberJoin As RiverControl.RiverButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents cboMemberStatus As RiverControl.RiverCombo
    Friend WithEvents cboMemberTag As RiverControl.RiverCombo
    Friend WithEvents cboMemberGroup As RiverControl.RiverCombo
    Friend WithEvents cboUserName As RiverControl.RiverCombo
    Friend WithEvents txtSearchKeywordAll As RiverControl.RiverTextBox
    Friend WithEvents btnKeywordSearch As RiverControl.RiverButton
    Friend WithEvents txtMemberCount As System.Windows.Forms.Label
End Class
