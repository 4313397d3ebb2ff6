<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmConfigStaff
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmConfigStaff))
        Me.imgConfigType = New System.Windows.Forms.ImageList(Me.components)
        Me.lvConfig = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.pnlGroupList = New RiverControl.RiverPanel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.btnGroupDown = New RiverControl.RiverButton()
        Me.btnGroupUp = New RiverControl.RiverButton()
        Me.btnGroupRemove = New RiverControl.RiverButton()
        Me.btnGroupModify = New RiverControl.RiverButton()
        Me.lvGroup = New RiverControl.RiverLsitView()
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.btnGroupAdd = New RiverControl.RiverButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.pnlGradeList = New RiverControl.RiverPanel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.btnGradeDown = New RiverControl.RiverButton()
        Me.btnGradeUp = New RiverControl.RiverButton()
        Me.btnGradeRemove = New RiverControl.RiverButton()
        Me.btnGradeModify = New RiverControl.RiverButton()
        Me.lvGrade = New RiverControl.RiverLsitView()
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.btnGradeAdd = New RiverControl.RiverButton()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.pnlPositionList = New RiverControl.RiverPanel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.btnPositionDown = New RiverControl.RiverButton()
        Me.btnPositionUp = New RiverControl.RiverButton()
        Me.btnPositionRemove = New RiverControl.RiverButton()
        Me.btnPositionModify = New RiverControl.RiverButton()
        Me.lvPosition = New RiverControl.RiverLsitView()
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.btnPositionAdd = New RiverControl.RiverButton()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.pnlWorkTypeList = New RiverControl.RiverPanel()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.btnWorkTypeDown = New RiverControl.RiverButton()
        Me.btnWorkTypeUp = New RiverControl.RiverButton()
        Me.btnWorkTypeRemove = New RiverControl.RiverButton()
        Me.btnWorkTypeModify = New RiverControl.RiverButton()
        Me.lvWorkType = New RiverControl.RiverLsitView()
        Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.btnWorkTypeAdd = New RiverControl.RiverButton()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.pnlPayDetailList = New RiverControl.RiverPanel()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.btnPayItemDown = New RiverControl.RiverButton()
        Me.btnPayItemUp = New RiverControl.RiverButton()
        Me.btnPayItemRemove = New RiverControl.RiverButton()
        Me.btnPayItemModify = New RiverControl.RiverButton()
        Me.lvPayItem = New RiverControl.RiverLsitView()
        Me.ColumnHeader6 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader7 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.btnPayItemAdd = New RiverControl.RiverButton()
        Me.Label10 = New System.Windows.Forms.Label()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlGroupList.SuspendLayout()
        Me.pnlGradeList.SuspendLayout()
        Me.pnlPositionList.SuspendLayout()
        Me.pnlWorkTypeList.SuspendLayout()
        Me.pnlPayDetailList.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(800, 512)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(688, 512)
        Me.btnOk.Visible = False
        '
        'pnlMain
        '
        Me.pnlMain.Location = New System.Drawing.Point(8, 512)
        Me.pnlMain.Size = New System.Drawing.Size(112, 32)
        Me.pnlMain.Visible = False
        '
        'imgConfigType
        '
        Me.imgConfigType.ImageStream = CType(resources.GetObject("imgConfigType.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgConfigType.TransparentColor = System.Drawing.Color.Transparent
        Me.imgConfigType.Images.SetKeyName(0, "default_1arrow.png")
        '
        'lvConfig
        '
        Me.lvConfig.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1})
        Me.lvConfig.FullRowSelect = True
        Me.lvConfig.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.lvConfig.HideSelection = False
        Me.lvConfig.Location = New System.Drawing.Point(8, 8)
        Me.lvConfig.MultiSelect = False
        Me.lvConfig.Name = "lvConfig"
        Me.lvConfig.Size = New System.Drawing.Size(192, 496)
        Me.lvConfig.SmallImageList = Me.imgConfigType
        Me.lvConfig.TabIndex = 4
        Me.lvConfig.UseCompatibleStateImageBehavior = False
        Me.lvConfig.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "설정"
        Me.ColumnHeader1.Width = 144
        '
        'pnlGroupList
        '
        Me.pnlGroupList.Controls.Add(Me.Label6)
        Me.pnlGroupList.Controls.Add(Me.btnGroupDown)
        Me.pnlGroupList.Controls.Add(Me.btnGroupUp)
        Me.pnlGroupList.Controls.Add(Me.btnGroupRemove)
        Me.pnlGroupList.Controls.Add(Me.btnGroupModify)
        Me.pnlGroupList.Controls.Add(Me.lvGroup)
        Me.pnlGroupList.Controls.Add(Me.btnGroupAdd)
        Me.pnlGroupList.Controls.Add(Me.Label1)
        Me.pnlGroupList.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.pnlGroupList.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.pnlGroupList.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.pnlGroupList.Location = New System.Drawing.Point(208, 8)
        Me.pnlGroupList.Name = "pnlGroupList"
        Me.pnlGroupList.Size = New System.Drawing.Size(696, 496)
        Me.pnlGroupList.TabIndex = 37
        Me.pnlGroupList.Visible = False
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.DimGray
        Me.Label6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label6.Location = New System.Drawing.Point(8, 32)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(680, 23)
        Me.Label6.TabIndex = 40
        Me.Label6.Text = "직원 관리에 필요한 부서를 설정합니다."
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnGroupDown
        '
        Me.btnGroupDown.ForeColor = System.Drawing.Color.Black
        Me.btnGroupDown.Image = My.Resources.Resources.arrow_down
        Me.btnGroupDown.Location = New System.Drawing.Point(656, 464)
        Me.btnGroupDown.Name = "btnGroupDown"
        Me.btnGroupDown.SetButtonStyle = CType(6, RiverControl.RiverButton.ButtonColorStyle)
        Me.btnGroupDown.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnGroupDown.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnGroupDown.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnGroupDown.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnGroupDown.SetImageXGap = 0
        Me.btnGroupDown.SetImageYGap = 0
        Me.btnGroupDown.SetLeftRounding = True
        Me.btnGroupDown.SetOnOff = True
        Me.btnGroupDown.SetRightRounding = True
        Me.btnGroupDown.SetSubTextMode = False
        Me.btnGroupDown.SetXGap = 0
        Me.btnGroupDown.SetYGap = 0
        Me.btnGroupDown.Size = New System.Drawing.Size(32, 24)
        Me.btnGroupDown.TabIndex = 35
        Me.btnGroupDown.Text = " "
        Me.btnGroupDown.UseVisualStyleBackColor = True
        '
        'btnGroupUp
        '
        Me.btnGroupUp.ForeColor = System.Drawing.Color.Black
        Me.btnGroupUp.Image = My.Resources.Resources.arrow_up
        Me.btnGroupUp.Location = New System.Drawing.Point(616, 464)
        Me.btnGroupUp.Name = "btnGroupUp"
        Me.btnGroupUp.SetButtonStyle = CType(6, RiverControl.RiverButton.ButtonColorStyle)
        Me.btnGroupUp.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnGroupUp.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnGroupUp.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnGroupUp.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnGroupUp.SetImageXGap = 0
        Me.btnGroupUp.SetImageYGap = 0
        Me.btnGroupUp.SetLeftRounding = True
        Me.btnGroupUp.SetOnOff = True
        Me.btnGroupUp.SetRightRounding = True
        Me.btnGroupUp.SetSubTextMode = False
        Me.btnGroupUp.SetXGap = 0
        Me.btnGroupUp.SetYGap = 0
        Me.btnGroupUp.Size = New System.Drawing.Size(32, 24)
        Me.btnGroupUp.TabIndex = 34
        Me.btnGroupUp.Text = " "
        Me.btnGroupUp.UseVisualStyleBackColor = True
        '
        'btnGroupRemove
        '
        Me.btnGroupRemove.ForeColor = System.Drawing.Color.Black
        Me.btnGroupRemove.Location = New System.Drawing.Point(200, 464)
        Me.btnGroupRemove.Name = "btnGroupRemove"
        Me.btnGroupRemove.SetButtonStyle = CType(6, RiverControl.RiverButton.ButtonColorStyle)
        Me.btnGroupRemove.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnGroupRemove.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnGroupRemove.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnGroupRemove.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnGroupRemove.SetImageXGap = 0
        Me.btnGroupRemove.SetImageYGap = 0
        Me.btnGroupRemove.SetLeftRounding = True
        Me.btnGroupRemove.SetOnOff = True
        Me.btnGroupRemove.SetRightRounding = True
        Me.btnGroupRemove.SetSubTextMode = False
        Me.btnGroupRemove.SetXGap = 0
        Me.btnGroupRemove.SetYGap = 0
        Me.btnGroupRemove.Size = New System.Drawing.Size(88, 24)
        Me.btnGroupRemove.TabIndex = 33
        Me.btnGroupRemove.Text = "삭제"
        Me.btnGroupRemove.UseVisualStyleBackColor = True
        '
        'btnGroupModify
        '
        Me.btnGroupModify.ForeColor = System.Drawing.Color.Black
        Me.btnGroupModify.Location = New System.Drawing.Point(104, 464)
        Me.btnGroupModify.Name = "btnGroupModify"
        Me.btnGroupModify.SetButtonStyle = CType(6, RiverControl.RiverButton.ButtonColorStyle)
        Me.btnGroupModify.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnGroupModify.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnGroupModify.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnGroupModify.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnGroupModify.SetImageXGap = 0
        Me.btnGroupModify.SetImageYGap = 0
        Me.btnGroupModify.SetLeftRounding = True
        Me.btnGroupModify.SetOnOff = True
        Me.btnGroupModify.SetRightRounding = True
        Me.btnGroupModify.SetSubTextMode = False
        Me.btnGroupModify.SetXGap = 0
        Me.btnGroupModify.SetYGap = 0
        Me.btnGroupModify.Size = New System.Drawing.Size(88, 24)
        Me.btnGroupModify.TabIndex = 32
        Me.btnGroupModify.Text = "수정"
        Me.btnGroupModify.UseVisualStyleBackColor = True
        '
        'lvGroup
        '
        Me.lvGroup.AllowColumnReorder = True
        Me.lvGroup.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvGroup.AutoNoResult = False
        Me.lvGroup.AutoSort = True
        Me.lvGroup.AutoSortEndUpdate = True
        Me.lvGroup.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader2})
        Me.lvGroup.fnSetColumnSizeSaveTF = True
        Me.lvGroup.FullRowSelect = True
        Me.lvGroup.GridLines = True
        Me.lvGroup.HideSelection = False
        Me.lvGroup.Location = New System.Drawing.Point(8, 64)
        Me.lvGroup.MultiSelect = False
        Me.lvGroup.Name = "lvGroup"
        Me.lvGroup.Size = New System.Drawing.Size(680, 392)
        Me.lvGroup.TabIndex = 31
        Me.lvGroup.UseCompatibleStateImageBehavior = False
        Me.lvGroup.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "부서"
        Me.ColumnHeader2.Width = 150
        '
        'btnGroupAdd
        '
        Me.btnGroupAdd.ForeColor = System.Drawing.Color.Black
        Me.btnGroupAdd.Location = New System.Drawing.Point(8, 464)
        Me.btnGroupAdd.Name = "btnGroupAdd"
        Me.btnGroupAdd.SetButtonStyle = CType(6, RiverControl.RiverButton.ButtonColorStyle)
        Me.btnGroupAdd.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnGroupAdd.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnGroupAdd.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnGroupAdd.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnGroupAdd.SetImageXGap = 0
        Me.btnGroupAdd.SetImageYGap = 0
        Me.btnGroupAdd.SetLeftRounding = True
        Me.btnGroupAdd.SetOnOff = True
        Me.btnGroupAdd.SetRightRounding = True
        Me.btnGroupAdd.SetSubTextMode = False
        Me.btnGroupAdd.SetXGap = 0
        Me.btnGroupAdd.SetYGap = 0
        Me.btnGroupAdd.Size = New System.Drawing.Size(88, 24)
        Me.btnGroupAdd.TabIndex = 4
        Me.btnGroupAdd.Text = "등록"
        Me.btnGroupAdd.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(8, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(568, 23)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "부서 설정"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlGradeList
        '
        Me.pnlGradeList.Controls.Add(Me.Label2)
        Me.pnlGradeList.Controls.Add(Me.btnGradeDown)
        Me.pnlGradeList.Controls.Add(Me.btnGradeUp)
        Me.pnlGradeList.Controls.Add(Me.btnGradeRemove)
        Me.pnlGradeList.Controls.Add(Me.btnGradeModify)
        Me.pnlGradeList.Controls.Add(Me.lvGrade)
        Me.pnlGradeList.Controls.Add(Me.btnGradeAdd)
        Me.pnlGradeList.Controls.Add(Me.Label3)
        Me.pnlGradeList.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.pnlGradeList.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.pnlGradeList.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.pnlGradeList.Location = New System.Drawing.Point(208, 8)
        Me.pnlGradeList.Name = "pnlGradeList"
        Me.pnlGradeList.Size = New System.Drawing.Size(696, 496)
        Me.pnlGradeList.TabIndex = 38
        Me.pnlGradeList.Visible = False
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.DimGray
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Location = New System.Drawing.Point(8, 32)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(680, 23)
        Me.Label2.TabIndex = 40
        Me.Label2.Text = "직원 관리에 필요한 직위를 설정합니다."
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnGradeDown
        '
        Me.btnGradeDown.ForeColor = System.Drawing.Color.Black
        Me.btnGradeDown.Image = My.Resources.Resources.arrow_down
        Me.btnGradeDown.Location = New System.Drawing.Point(656, 464)
        Me.btnGradeDown.Name = "btnGradeDown"
        Me.btnGradeDown.SetButtonStyle = CType(6, RiverControl.RiverButton.ButtonColorStyle)
        Me.btnGradeDown.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnGradeDown.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnGradeDown.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnGradeDown.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnGradeDown.SetImageXGap = 0
        Me.btnGradeDown.SetImageYGap = 0
        Me.btnGradeDown.SetLeftRounding = True
        Me.btnGradeDown.SetOnOff = True
        Me.btnGradeDown.SetRightRounding = True
        Me.btnGradeDown.SetSubTextMode = False
        Me.btnGradeDown.SetXGap = 0
        Me.btnGradeDown.SetYGap = 0
        Me.btnGradeDown.Size = New System.Drawing.Size(32, 24)
        Me.btnGradeDown.TabIndex = 35
        Me.btnGradeDown.Text = " "
        Me.btnGradeDown.UseVisualStyleBackColor = True
        '
        'btnGradeUp
        '
        Me.btnGradeUp.ForeColor = System.Drawing.Color.Black
        Me.btnGradeUp.Image = My.Resources.Resources.arrow_up
        Me.btnGradeUp.Location = New System.Drawing.Point(616, 464)
        Me.btnGradeUp.Name = "btnGradeUp"
        Me.btnGradeUp.SetButtonStyle = CType(6, RiverControl.RiverButton.ButtonColorStyle)
        Me.btnGradeUp.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnGradeUp.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnGradeUp.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnGradeUp.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnGradeUp.SetImageXGap = 0
        Me.btnGradeUp.SetImageYGap = 0
        Me.btnGradeUp.SetLeftRounding = True
        Me.btnGradeUp.SetOnOff = True
        Me.btnGradeUp.SetRightRounding = True
        Me.btnGradeUp.SetSubTextMode = False
        Me.btnGradeUp.SetXGap = 0
        Me.btnGradeUp.SetYGap = 0
        Me.btnGradeUp.Size = New System.Drawing.Size(32, 24)
        Me.btnGradeUp.TabIndex = 34
        Me.btnGradeUp.Text = " "
        Me.btnGradeUp.UseVisualStyleBackColor = True
        '
        'btnGradeRemove
        '
        Me.btnGradeRemove.ForeColor = System.Drawing.Color.Black
        Me.btnGradeRemove.Location = New System.Drawing.Point(200, 464)
        Me.btnGradeRemove.Name = "btnGradeRemove"
        Me.btnGradeRemove.SetButtonStyle = CType(6, RiverControl.RiverButton.ButtonColorStyle)
        Me.btnGradeRemove.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnGradeRemove.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnGradeRemove.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnGradeRemove.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnGradeRemove.SetImageXGap = 0
        Me.btnGradeRemove.SetImageYGap = 0
        Me.btnGradeRemove.SetLeftRounding = True
        Me.btnGradeRemove.SetOnOff = True
        Me.btnGradeRemove.SetRightRounding = True
        Me.btnGradeRemove.SetSubTextMode = False
        Me.btnGradeRemove.SetXGap = 0
        Me.btnGradeRemove.SetYGap = 0
        Me.btnGradeRemove.Size = New System.Drawing.Size(88, 24)
        Me.btnGradeRemove.TabIndex = 33
        Me.btnGradeRemove.Text = "삭제"
        Me.btnGradeRemove.UseVisualStyleBackColor = True
        '
        'btnGradeModify
        '
        Me.btnGradeModify.ForeColor = System.Drawing.Color.Black
        Me.btnGradeModify.Location = New System.Drawing.Point(104, 464)
        Me.btnGradeModify.Name = "btnGradeModify"
        Me.btnGradeModify.SetButtonStyle = CType(6, RiverControl.RiverButton.ButtonColorStyle)
        Me.btnGradeModify.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnGradeModify.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnGradeModify.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnGradeModify.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnGradeModify.SetImageXGap = 0
        Me.btnGradeModify.SetImageYGap = 0
        Me.btnGradeModify.SetLeftRounding = True
        Me.btnGradeModify.SetOnOff = True
        Me.btnGradeModify.SetRightRounding = True
        Me.btnGradeModify.SetSubTextMode = False
        Me.btnGradeModify.SetXGap = 0
        Me.btnGradeModify.SetYGap = 0
        Me.btnGradeModify.Size = New System.Drawing.Size(88, 24)
        Me.btnGradeModify.TabIndex = 32
        Me.btnGradeModify.Text = "수정"
        Me.btnGradeModify.UseVisualStyleBackColor = True
        '
        'lvGrade
        '
        Me.lvGrade.AllowColumnReorder = True
        Me.lvGrade.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvGrade.AutoNoResult = False
        Me.lvGrade.AutoSort = True
        Me.lvGrade.AutoSortEndUpdate = True
        Me.lvGrade.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader3})
        Me.lvGrade.fnSetColumnSizeSaveTF = True
        Me.lvGrade.FullRowSelect = True
        Me.lvGrade.GridLines = True
        Me.lvGrade.HideSelection = False
        Me.lvGrade.Location = New System.Drawing.Point(8, 64)
        Me.lvGrade.MultiSelect = False
        Me.lvGrade.Name = "lvGrade"
        Me.lvGrade.Size = New System.Drawing.Size(680, 392)
        Me.lvGrade.TabIndex = 31
        Me.lvGrade.UseCompatibleStateImageBehavior = False
        Me.lvGrade.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "직위"
        Me.ColumnHeader3.Width = 150
        '
        'btnGradeAdd
        '
        Me.btnGradeAdd.ForeColor = System.Drawing.Color.Black
        Me.btnGradeAdd.Location = New System.Drawing.Point(8, 464)
        Me.btnGradeAdd.Name = "btnGradeAdd"
        Me.btnGradeAdd.SetButtonStyle = CType(6, RiverControl.RiverButton.ButtonColorStyle)
        Me.btnGradeAdd.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnGradeAdd.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnGradeAdd.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnGradeAdd.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnGradeAdd.SetImageXGap = 0
        Me.btnGradeAdd.SetImageYGap = 0
        Me.btnGradeAdd.SetLeftRounding = True
        Me.btnGradeAdd.SetOnOff = True
        Me.btnGradeAdd.SetRightRounding = True
        Me.btnGradeAdd.SetSubTextMode = False
        Me.btnGradeAdd.SetXGap = 0
        Me.btnGradeAdd.SetYGap = 0
        Me.btnGradeAdd.Size = New System.Drawing.Size(88, 24)
        Me.btnGradeAdd.TabIndex = 4
        Me.btnGradeAdd.Text = "등록"
        Me.btnGradeAdd.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label3.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(8, 8)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(568, 23)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "직위 설정"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlPositionList
        '
        Me.pnlPositionList.Controls.Add(Me.Label4)
        Me.pnlPositionList.Controls.Add(Me.btnPositionDown)
        Me.pnlPositionList.Controls.Add(Me.btnPositionUp)
        Me.pnlPositionList.Controls.Add(Me.btnPositionRemove)
        Me.pnlPositionList.Controls.Add(Me.btnPositionModify)
        Me.pnlPositionList.Controls.Add(Me.lvPosition)
        Me.pnlPositionList.Controls.Add(Me.btnPositionAdd)
        Me.pnlPositionList.Controls.Add(Me.Label5)
        Me.pnlPositionList.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.pnlPositionList.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.pnlPositionList.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.pnlPositionList.Location = New System.Drawing.Point(208, 8)
        Me.pnlPositionList.Name = "pnlPositionList"
        Me.pnlPositionList.Size = New System.Drawing.Size(696, 496)
        Me.pnlPositionList.TabIndex = 39
        Me.pnlPositionList.Visible = False
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.DimGray
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.Location = New System.Drawing.Point(8, 32)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(680, 23)
        Me.Label4.TabIndex = 40
        Me.Label4.Text = "직원 관리에 필요한 직책을 설정합니다."
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnPositionDown
        '
        Me.btnPositionDown.ForeColor = System.Drawing.Color.Black
        Me.btnPositionDown.Image = My.Resources.Resources.arrow_down
        Me.btnPositionDown.Location = New System.Drawing.Point(656, 464)
        Me.btnPositionDown.Name = "btnPositionDown"
        Me.btnPositionDown.SetButtonStyle = CType(6, RiverControl.RiverButton.ButtonColorStyle)
        Me.btnPositionDown.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnPositionDown.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnPositionDown.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnPositionDown.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnPositionDown.SetImageXGap = 0
        Me.btnPositionDown.SetImageYGap = 0
        Me.btnPositionDown.SetLeftRounding = True
        Me.btnPositionDown.SetOnOff = True
        Me.btnPositionDown.SetRightRounding = True
        Me.btnPositionDown.SetSubTextMode = False
        Me.btnPositionDown.SetXGap = 0
        Me.btnPositionDown.SetYGap = 0
        Me.btnPositionDown.Size = New System.Drawing.Size(32, 24)
        Me.btnPositionDown.TabIndex = 35
        Me.btnPositionDown.Text = " "
        Me.btnPositionDown.UseVisualStyleBackColor = True
        '
        'btnPositionUp
        '
        Me.btnPositionUp.ForeColor = System.Drawing.Color.Black
        Me.btnPositionUp.Image = My.Resources.Resources.arrow_up
        Me.btnPositionUp.Location = New System.Drawing.Point(616, 464)
        Me.btnPositionUp.Name = "btnPositionUp"
        Me.btnPositionUp.SetButtonStyle = CType(6, RiverControl.RiverButton.ButtonColorStyle)
        Me.btnPositionUp.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnPositionUp.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnPositionUp.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnPositionUp.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnPositionUp.SetImageXGap = 0
        Me.btnPositionUp.SetImageYGap = 0
        Me.btnPositionUp.SetLeftRounding = True
        Me.btnPositionUp.SetOnOff = True
        Me.btnPositionUp.SetRightRounding = True
        Me.btnPositionUp.SetSubTextMode = False
        Me.btnPositionUp.SetXGap = 0
        Me.btnPositionUp.SetYGap = 0
        Me.btnPositionUp.Size = New System.Drawing.Size(32, 24)
        Me.btnPositionUp.TabIndex = 34
        Me.btnPositionUp.Text = " "
        Me.btnPositionUp.UseVisualStyleBackColor = True
        '
        'btnPositionRemove
        '
        Me.btnPositionRemove.ForeColor = System.Drawing.Color.Black
        Me.btnPositionRemove.Location = New System.Drawing.Point(200, 464)
        Me.btnPositionRemove.Name = "btnPositionRemove"
        Me.btnPositionRemove.SetButtonStyle = CType(6, RiverControl.RiverButton.ButtonColorStyle)
        Me.btnPositionRemove.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnPositionRemove.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnPositionRemove.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnPositionRemove.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnPositionRemove.SetImageXGap = 0
        Me.btnPositionRemove.SetImageYGap = 0
        Me.btnPositionRemove.SetLeftRounding = True
        Me.btnPositionRemove.SetOnOff = True
        Me.btnPositionRemove.SetRightRounding = True
        Me.btnPositionRemove.SetSubTextMode = False
        Me.btnPositionRemove.SetXGap = 0
        Me.btnPositionRemove.SetYGap = 0
        Me.btnPositionRemove.Size = New System.Drawing.Size(88, 24)
        Me.btnPositionRemove.TabIndex = 33
        Me.btnPositionRemove.Text = "삭제"
        Me.btnPositionRemove.UseVisualStyleBackColor = True
        '
        'btnPositionModify
        '
        Me.btnPositionModify.ForeColor = System.Drawing.Color.Black
        Me.btnPositionModify.Location = New System.Drawing.Point(104, 464)
        Me.btnPositionModify.Name = "btnPositionModify"
        Me.btnPositionModify.SetButtonStyle = CType(6, RiverControl.RiverButton.ButtonColorStyle)
        Me.btnPositionModify.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnPositionModify.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnPositionModify.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnPositionModify.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnPositionModify.SetImageXGap = 0
        Me.btnPositionModify.SetImageYGap = 0
        Me.btnPositionModify.SetLeftRounding = True
        Me.btnPositionModify.SetOnOff = True
        Me.btnPositionModify.SetRightRounding = True
        Me.btnPositionModify.SetSubTextMode = False
        Me.btnPositionModify.SetXGap = 0
        Me.btnPositionModify.SetYGap = 0
        Me.btnPositionModify.Size = New System.Drawing.Size(88, 24)
        Me.btnPositionModify.TabIndex = 32
        Me.btnPositionModify.Text = "수정"
        Me.btnPositionModify.UseVisualStyleBackColor = True
        '
        'lvPosition
        '
        Me.lvPosition.AllowColumnReorder = True
        Me.lvPosition.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvPosition.AutoNoResult = False
        Me.lvPosition.AutoSort = True
        Me.lvPosition.AutoSortEndUpdate = True
        Me.lvPosition.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader4})
        Me.lvPosition.fnSetColumnSizeSaveTF = True
        Me.lvPosition.FullRowSelect = True
        Me.lvPosition.GridLines = True
        Me.lvPosition.HideSelection = False
        Me.lvPosition.Location = New System.Drawing.Point(8, 64)
        Me.lvPosition.MultiSelect = False
        Me.lvPosition.Name = "lvPosition"
        Me.lvPosition.Size = New System.Drawing.Size(680, 392)
        Me.lvPosition.TabIndex = 31
        Me.lvPosition.UseCompatibleStateImageBehavior = False
        Me.lvPosition.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "직책"
        Me.ColumnHeader4.Width = 150
        '
        'btnPositionAdd
        '
        Me.btnPositionAdd.ForeColor = System.Drawing.Color.Black
        Me.btnPositionAdd.Location = New System.Drawing.Point(8, 464)
        Me.btnPositionAdd.Name = "btnPositionAdd"
        Me.btnPositionAdd.SetButtonStyle = CType(6, RiverControl.RiverButton.ButtonColorStyle)
        Me.btnPositionAdd.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnPositionAdd.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnPositionAdd.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnPositionAdd.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnPositionAdd.SetImageXGap = 0
        Me.btnPositionAdd.SetImageYGap = 0
        Me.btnPositionAdd.SetLeftRounding = True
        Me.btnPositionAdd.SetOnOff = True
        Me.btnPositionAdd.SetRightRounding = True
        Me.btnPositionAdd.SetSubTextMode = False
        Me.btnPositionAdd.SetXGap = 0
        Me.btnPositionAdd.SetYGap = 0
        Me.btnPositionAdd.Size = New System.Drawing.Size(88, 24)
        Me.btnPositionAdd.TabIndex = 4
        Me.btnPositionAdd.Text = "등록"
        Me.btnPositionAdd.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label5.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.Location = New System.Drawing.Point(8, 8)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(568, 23)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "직책 설정"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlWorkTypeList
        '
        Me.pnlWorkTypeList.Controls.Add(Me.Label7)
        Me.pnlWorkTypeList.Controls.Add(Me.btnWorkTypeDown)
        Me.pnlWorkTypeList.Controls.Add(Me.btnWorkTypeUp)
        Me.pnlWorkTypeList.Controls.Add(Me.btnWorkTypeRemove)
        Me.pnlWorkTypeList.Controls.Add(Me.btnWorkTypeModify)
        Me.pnlWorkTypeList.Controls.Add(Me.lvWorkType)
        Me.pnlWorkTypeList.Controls.Add(Me.btnWorkTypeAdd)
        Me.pnlWorkTypeList.Controls.Add(Me.Label8)
        Me.pnlWorkTypeList.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.pnlWorkTypeList.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.pnlWorkTypeList.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.pnlWorkTypeList.Location = New System.Drawing.Point(208, 8)
        Me.pnlWorkTypeList.Name = "pnlWorkTypeList"
        Me.pnlWorkTypeList.Size = New System.Drawing.Size(696, 496)
        Me.pnlWorkTypeList.TabIndex = 40
        Me.pnlWorkTypeList.Visible = False
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.DimGray
        Me.Label7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label7.Location = New System.Drawing.Point(8, 32)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(680, 23)
        Me.Label7.TabIndex = 40
        Me.Label7.Text = "직원 관리에 필요한 고용 형태를 설정합니다."
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnWorkTypeDown
        '
        Me.btnWorkTypeDown.ForeColor = System.Drawing.Color.Black
        Me.btnWorkTypeDown.Image = My.Resources.Resources.arrow_down
        Me.btnWorkTypeDown.Location = New System.Drawing.Point(656, 464)
        Me.btnWorkTypeDown.Name = "btnWorkTypeDown"
        Me.btnWorkTypeDown.SetButtonStyle = CType(6, RiverControl.RiverButton.ButtonColorStyle)
        Me.btnWorkTypeDown.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnWorkTypeDown.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnWorkTypeDown.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnWorkTypeDown.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnWorkTypeDown.SetImageXGap = 0
        Me.btnWorkTypeDown.SetImageYGap = 0
        Me.btnWorkTypeDown.SetLeftRounding = True
        Me.btnWorkTypeDown.SetOnOff = True
        Me.btnWorkTypeDown.SetRightRounding = True
        Me.btnWorkTypeDown.SetSubTextMode = False
        Me.btnWorkTypeDown.SetXGap = 0
        Me.btnWorkTypeDown.SetYGap = 0
        Me.btnWorkTypeDown.Size = New System.Drawing.Size(32, 24)
        Me.btnWorkTypeDown.TabIndex = 35
        Me.btnWorkTypeDown.Text = " "
        Me.btnWorkTypeDown.UseVisualStyleBackColor = True
        '
        'btnWorkTypeUp
        '
        Me.btnWorkTypeUp.ForeColor = System.Drawing.Color.Black
        Me.btnWorkTypeUp.Image = My.Resources.Resources.arrow_up
        Me.btnWorkTypeUp.Location = New System.Drawing.Point(616, 464)
        Me.btnWorkTypeUp.Name = "btnWorkTypeUp"
        Me.btnWorkTypeUp.SetButtonStyle = CType(6, RiverControl.RiverButton.ButtonColorStyle)
        Me.btnWorkTypeUp.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnWorkTypeUp.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnWorkTypeUp.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnWorkTypeUp.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnWorkTypeUp.SetImageXGap = 0
        Me.btnWorkTypeUp.SetImageYGap = 0
        Me.btnWorkTypeUp.SetLeftRounding = True
        Me.btnWorkTypeUp.SetOnOff = True
        Me.btnWorkTypeUp.SetRightRounding = True
        Me.btnWorkTypeUp.SetSubTextMode = False
        Me.btnWorkTypeUp.SetXGap = 0
        Me.btnWorkTypeUp.SetYGap = 0
        Me.btnWorkTypeUp.Size = New System.Drawing.Size(32, 24)
        Me.btnWorkTypeUp.TabIndex = 34
        Me.btnWorkTypeUp.Text = " "
        Me.btnWorkTypeUp.UseVisualStyleBackColor = True
        '
        'btnWorkTypeRemove
        '
        Me.btnWorkTypeRemove.ForeColor = System.Drawing.Color.Black
        Me.btnWorkTypeRemove.Location = New System.Drawing.Point(200, 464)
        Me.btnWorkTypeRemove.Name = "btnWorkTypeRemove"
        Me.btnWorkTypeRemove.SetButtonStyle = CType(6, RiverControl.RiverButton.ButtonColorStyle)
        Me.btnWorkTypeRemove.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnWorkTypeRemove.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnWorkTypeRemove.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnWorkTypeRemove.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnWorkTypeRemove.SetImageXGap = 0
        Me.btnWorkTypeRemove.SetImageYGap = 0
        Me.btnWorkTypeRemove.SetLeftRounding = True
        Me.btnWorkTypeRemove.SetOnOff = True
        Me.btnWorkTypeRemove.SetRightRounding = True
        Me.btnWorkTypeRemove.SetSubTextMode = False
        Me.btnWorkTypeRemove.SetXGap = 0
        Me.btnWorkTypeRemove.SetYGap = 0
        Me.btnWorkTypeRemove.Size = New System.Drawing.Size(88, 24)
        Me.btnWorkTypeRemove.TabIndex = 33
        Me.btnWorkTypeRemove.Text = "삭제"
        Me.btnWorkTypeRemove.UseVisualStyleBackColor = True
        '
        'btnWorkTypeModify
        '
        Me.btnWorkTypeModify.ForeColor = System.Drawing.Color.Black
        Me.btnWorkTypeModify.Location = New System.Drawing.Point(104, 464)
        Me.btnWorkTypeModify.Name = "btnWorkTypeModify"
        Me.btnWorkTypeModify.SetButtonStyle = CType(6, RiverControl.RiverButton.ButtonColorStyle)
        Me.btnWorkTypeModify.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnWorkTypeModify.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnWorkTypeModify.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnWorkTypeModify.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnWorkTypeModify.SetImageXGap = 0
        Me.btnWorkTypeModify.SetImageYGap = 0
        Me.btnWorkTypeModify.SetLeftRounding = True
        Me.btnWorkTypeModify.SetOnOff = True
        Me.btnWorkTypeModify.SetRightRounding = True
        Me.btnWorkTypeModify.SetSubTextMode = False
        Me.btnWorkTypeModify.SetXGap = 0
        Me.btnWorkTypeModify.SetYGap = 0
        Me.btnWorkTypeModify.Size = New System.Drawing.Size(88, 24)
        Me.btnWorkTypeModify.TabIndex = 32
        Me.btnWorkTypeModify.Text = "수정"
        Me.btnWorkTypeModify.UseVisualStyleBackColor = True
        '
        'lvWorkType
        '
        Me.lvWorkType.AllowColumnReorder = True
        Me.lvWorkType.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvWorkType.AutoNoResult = False
        Me.lvWorkType.AutoSort = True
        Me.lvWorkType.AutoSortEndUpdate = True
        Me.lvWorkType.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader5})
        Me.lvWorkType.fnSetColumnSizeSaveTF = True
        Me.lvWorkType.FullRowSelect = True
        Me.lvWorkType.GridLines = True
        Me.lvWorkType.HideSelection = False
        Me.lvWorkType.Location = New System.Drawing.Point(8, 64)
        Me.lvWorkType.MultiSelect = False
        Me.lvWorkType.Name = "lvWorkType"
        Me.lvWorkType.Size = New System.Drawing.Size(680, 392)
        Me.lvWorkType.TabIndex = 31
        Me.lvWorkType.UseCompatibleStateImageBehavior = False
        Me.lvWorkType.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "고용 형태"
        Me.ColumnHeader5.Width = 150
        '
        'btnWorkTypeAdd
        '
        Me.btnWorkTypeAdd.ForeColor = System.Drawing.Color.Black
        Me.btnWorkTypeAdd.Location = New System.Drawing.Point(8, 464)
        Me.btnWorkTypeAdd.Name = "btnWorkTypeAdd"
        Me.btnWorkTypeAdd.SetButtonStyle = CType(6, RiverControl.RiverButton.ButtonColorStyle)
        Me.btnWorkTypeAdd.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnWorkTypeAdd.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnWorkTypeAdd.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnWorkTypeAdd.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnWorkTypeAdd.SetImageXGap = 0
        Me.btnWorkTypeAdd.SetImageYGap = 0
        Me.btnWorkTypeAdd.SetLeftRounding = True
        Me.btnWorkTypeAdd.SetOnOff = True
        Me.btnWorkTypeAdd.SetRightRounding = True
        Me.btnWorkTypeAdd.SetSubTextMode = False
        Me.btnWorkTypeAdd.SetXGap = 0
        Me.btnWorkTypeAdd.SetYGap = 0
        Me.btnWorkTypeAdd.Size = New System.Drawing.Size(88, 24)
        Me.btnWorkTypeAdd.TabIndex = 4
        Me.btnWorkTypeAdd.Text = "등록"
        Me.btnWorkTypeAdd.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label8.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label8.Location = New System.Drawing.Point(8, 8)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(568, 23)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "고용 형태 설정"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlPayDetailList
        '
        Me.pnlPayDetailList.Controls.Add(Me.Label9)
        Me.pnlPayDetailList.Controls.Add(Me.btnPayItemDown)
        Me.pnlPayDetailList.Controls.Add(Me.btnPayItemUp)
        Me.pnlPayDetailList.Controls.Add(Me.btnPayItemRemove)
        Me.pnlPayDetailList.Controls.Add(Me.btnPayItemModify)
        Me.pnlPayDetailList.Controls.Add(Me.lvPayItem)
        Me.pnlPayDetailList.Controls.Add(Me.btnPayItemAdd)
        Me.pnlPayDetailList.Controls.Add(Me.Label10)
        Me.pnlPayDetailList.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.pnlPayDetailList.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.pnlPayDetailList.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.pnlPayDetailList.Location = New System.Drawing.Point(208, 8)
        Me.pnlPayDetailList.Name = "pnlPayDetailList"
        Me.pnlPayDetailList.Size = New System.Drawing.Size(696, 496)
        Me.pnlPayDetailList.TabIndex = 41
        Me.pnlPayDetailList.Visible = False
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.DimGray
        Me.Label9.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label9.Location = New System.Drawing.Point(8, 32)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(680, 23)
        Me.Label9.TabIndex = 40
        Me.Label9.Text = "직원 관리에 필요한 급여 항목을 설정합니다."
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnPayItemDown
        '
        Me.btnPayItemDown.ForeColor = System.Drawing.Color.Black
        Me.btnPayItemDown.Image = My.Resources.Resources.arrow_down
        Me.btnPayItemDown.Location = New System.Drawing.Point(656, 464)
        Me.btnPayItemDown.Name = "btnPayItemDown"
        Me.btnPayItemDown.SetButtonStyle = CType(6, RiverControl.RiverButton.ButtonColorStyle)
        Me.btnPayItemDown.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnPayItemDown.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnPayItemDown.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnPayItemDown.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnPayItemDown.SetImageXGap = 0
        Me.btnPayItemDown.SetImageYGap = 0
        Me.btnPayItemDown.SetLeftRounding = True
        Me.btnPayItemDown.SetOnOff = True
        Me.btnPayItemDown.SetRightRounding = True
        Me.btnPayItemDown.SetSubTextMode = False
        Me.btnPayItemDown.SetXGap = 0
        Me.btnPayItemDown.SetYGap = 0
        Me.btnPayItemDown.Size = New System.Drawing.Size(32, 24)
        Me.btnPayItemDown.TabIndex = 35
        Me.btnPayItemDown.Text = " "
        Me.btnPayItemDown.UseVisualStyleBackColor = True
        '
        'btnPayItemUp
        '
        Me.btnPayItemUp.ForeColor = System.Drawing.Color.Black
        Me.btnPayItemUp.Image = My.Resources.Resources.arrow_up
        Me.btnPayItemUp.Location = New System.Drawing.Point(616, 464)
        Me.btnPayItemUp.Name = "btnPayItemUp"
        Me.btnPayItemUp.SetButtonStyle = CType(6, RiverControl.RiverButton.ButtonColorStyle)
        Me.btnPayItemUp.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnPayItemUp.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnPayItemUp.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnPayItemUp.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnPayItemUp.SetImageXGap = 0
        Me.btnPayItemUp.SetImageYGap = 0
        Me.btnPayItemUp.SetLeftRounding = True
        Me.btnPayItemUp.SetOnOff = True
        Me.btnPayItemUp.SetRightRounding = True
        Me.btnPayItemUp.SetSubTextMode = False
        Me.btnPayItemUp.SetXGap = 0
        Me.btnPayItemUp.SetYGap = 0
        Me.btnPayItemUp.Size = New System.Drawing.Size(32, 24)
        Me.btnPayItemUp.TabIndex = 34
        Me.btnPayItemUp.Text = " "
        Me.btnPayItemUp.UseVisualStyleBackColor = True
        '
        'btnPayItemRemove
        '
        Me.btnPayItemRemove.ForeColor = System.Drawing.Color.Black
        Me.btnPayItemRemove.Location = New System.Drawing.Point(200, 464)
        Me.btnPayItemRemove.Name = "btnPayItemRemove"
        Me.btnPayItemRemove.SetButtonStyle = CType(6, RiverControl.RiverButton.ButtonColorStyle)
        Me.btnPayItemRemove.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnPayItemRemove.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnPayItemRemove.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnPayItemRemove.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnPayItemRemove.SetImageXGap = 0
        Me.btnPayItemRemove.SetImageYGap = 0
        Me.btnPayItemRemove.SetLeftRounding = True
        Me.btnPayItemRemove.SetOnOff = True
        Me.btnPayItemRemove.SetRightRounding = True
        Me.btnPayItemRemove.SetSubTextMode = False
        Me.btnPayItemRemove.SetXGap = 0
        Me.btnPayItemRemove.SetYGap = 0
        Me.btnPayItemRemove.Size = New System.Drawing.Size(88, 24)
        Me.btnPayItemRemove.TabIndex = 33
        Me.btnPayItemRemove.Text = "삭제"
        Me.btnPayItemRemove.UseVisualStyleBackColor = True
        '
        'btnPayItemModify
        '
        Me.btnPayItemModify.ForeColor = System.Drawing.Color.Black
        Me.btnPayItemModify.Location = New System.Drawing.Point(104, 464)
        Me.btnPayItemModify.Name = "btnPayItemModify"
        Me.btnPayItemModify.SetButtonStyle = CType(6, RiverControl.RiverButton.ButtonColorStyle)
        Me.btnPayItemModify.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnPayItemModify.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnPayItemModify.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnPayItemModify.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnPayItemModify.SetImageXGap = 0
        Me.btnPayItemModify.SetImageYGap = 0
        Me.btnPayItemModify.SetLeftRounding = True
        Me.btnPayItemModify.SetOnOff = True
        Me.btnPayItemModify.SetRightRounding = True
        Me.btnPayItemModify.SetSubTextMode = False
        Me.btnPayItemModify.SetXGap = 0
        Me.btnPayItemModify.SetYGap = 0
        Me.btnPayItemModify.Size = New System.Drawing.Size(88, 24)
        Me.btnPayItemModify.TabIndex = 32
        Me.btnPayItemModify.Text = "수정"
        Me.btnPayItemModify.UseVisualStyleBackColor = True
        '
        'lvPayItem
        '
        Me.lvPayItem.AllowColumnReorder = True
        Me.lvPayItem.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvPayItem.AutoNoResult = False
        Me.lvPayItem.AutoSort = True
        Me.lvPayItem.AutoSortEndUpdate = True
        Me.lvPayItem.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader6, Me.ColumnHeader7})
        Me.lvPayItem.fnSetColumnSizeSaveTF = True
        Me.lvPayItem.FullRowSelect = True
        Me.lvPayItem.GridLines = True
        Me.lvPayItem.HideSelection = False
        Me.lvPayItem.Location = New System.Drawing.Point(8, 64)
        Me.lvPayItem.MultiSelect = False
        Me.lvPayItem.Name = "lvPayItem"
        Me.lvPayItem.Size = New System.Drawing.Size(680, 392)
        Me.lvPayItem.TabIndex = 31
        Me.lvPayItem.UseCompatibleStateImageBehavior = False
        Me.lvPayItem.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "구분"
        Me.ColumnHeader6.Width = 100
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = "급여 항목"
        Me.ColumnHeader7.Width = 100
        '
        'btnPayItemAdd
        '
        Me.btnPayItemAdd.ForeColor = System.Drawing.Color.Black
        Me.btnPayItemAdd.Location = New System.Drawing.Point(8, 464)
        Me.btnPayItemAdd.Name = "btnPayItemAdd"
        Me.btnPayItemAdd.SetButtonStyle = CType(6, RiverControl.RiverButton.ButtonColorStyle)
        Me.btnPayItemAdd.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnPayItemAdd.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnPayItemAdd.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnPayItemAdd.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnPayItemAdd.SetImageXGap = 0
        Me.btnPayItemAdd.SetImageYGap = 0
        Me.btnPayItemAdd.SetLeftRounding = True
        Me.btnPayItemAdd.SetOnOff = True
        Me.btnPayItemAdd.SetRightRounding = True
        Me.btnPayItemAdd.SetSubTextMode = False
        Me.btnPayItemAdd.SetXGap = 0
        Me.btnPayItemAdd.SetYGap = 0
        Me.btnPayItemAdd.Size = New System.Drawing.Size(88, 24)
        Me.btnPayItemAdd.TabIndex = 4
        Me.btnPayItemAdd.Text = "등록"
        Me.btnPayItemAdd.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label10.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label10.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label10.Location = New System.Drawing.Point(8, 8)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(568, 23)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "급여 항목 설정"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmConfigStaff
        '
        Me.ClientSize = New System.Drawing.Size(912, 552)
        Me.Controls.Add(Me.lvConfig)
        Me.Controls.Add(Me.pnlPayDetailList)
        Me.Controls.Add(Me.pnlWorkTypeList)
        Me.Controls.Add(Me.pnlPositionList)
        Me.Controls.Add(Me.pnlGradeList)
        Me.Controls.Add(Me.pnlGroupList)
        Me.Name = "frmConfigStaff"
        Me.Text = "직원 기초 자료"
        Me.Controls.SetChildIndex(Me.pnlGroupList, 0)
        Me.Controls.SetChildIndex(Me.pnlGradeList, 0)
        Me.Controls.SetChildIndex(Me.pnlPositionList, 0)
        Me.Controls.SetChildIndex(Me.pnlWorkTypeList, 0)
        Me.Controls.SetChildIndex(Me.pnlPayDetailList, 0)
        Me.Controls.SetChildIndex(Me.pnlMain, 0)
        Me.Controls.SetChildIndex(Me.btnOk, 0)
        Me.Controls.SetChildIndex(Me.btnCancel, 0)
        Me.Controls.SetChildIndex(Me.lvConfig, 0)
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlGroupList.ResumeLayout(False)
        Me.pnlGradeList.ResumeLayout(False)
        Me.pnlPositionList.ResumeLayout(False)
        Me.pnlWorkTypeList.ResumeLayout(False)
        Me.pnlPayDetailList.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents imgConfigType As ImageList
    Friend WithEvents lvConfig As ListView
    Friend WithEvents ColumnHeader1 As ColumnHeader
    Friend WithEvents pnlGroupList As RiverControl.RiverPanel
    Friend WithEvents Label6 As Label
    Friend WithEvents btnGroupDown As RiverControl.RiverButton
    Friend WithEvents btnGroupUp As RiverControl.RiverButton
    Friend WithEvents btnGroupRemove As RiverControl.RiverButton
    Friend WithEvents btnGroupModify As RiverControl.RiverButton
    Friend WithEvents lvGroup As RiverControl.RiverLsitView
    Friend WithEvents btnGroupAdd As RiverControl.RiverButton
    Friend WithEvents Label1 As Label
    Friend WithEvents ColumnHeader2 As ColumnHeader
    Friend WithEvents pnlGradeList As RiverControl.RiverPanel
    Friend WithEvents Label2 As Label
    Friend WithEvents btnGradeDown As RiverControl.RiverButton
    Friend WithEvents btnGradeUp As RiverControl.RiverButton
    Friend WithEvents btnGradeRemove As RiverControl.RiverButton
    Friend WithEvents btnGradeModify As RiverControl.RiverButton
    Friend WithEvents lvGrade As RiverControl.RiverLsitView
    Friend WithEvents ColumnHeader3 As ColumnHeader
    Friend WithEvents btnGradeAdd As RiverControl.RiverButton
    Friend WithEvents Label3 As Label
    Friend WithEvents pnlPositionList As RiverControl.RiverPanel
    Friend WithEvents Label4 As Label
    Friend WithEvents btnPositionDown As RiverControl.RiverButton
    Friend WithEvents btnPositionUp As RiverControl.RiverButton
    Friend WithEvents btnPositionRemove As RiverControl.RiverButton
    Friend WithEvents btnPositionModify As RiverControl.RiverButton
    Friend WithEvents lvPosition As RiverControl.RiverLsitView
    Friend WithEvents ColumnHeader4 As ColumnHeader
    Friend WithEvents btnPositionAdd As RiverControl.RiverButton
    Friend WithEvents Label5 As Label
    Friend WithEvents pnlWorkTypeList As RiverControl.RiverPanel
    Friend WithEvents Label7 As Label
    Friend WithEvents btnWorkTypeDown As RiverControl.RiverButton
    Friend WithEvents btnWorkTypeUp As RiverControl.RiverButton
    Friend WithEvents btnWorkTypeRemove As RiverControl.RiverButton
    Friend WithEvents btnWorkTypeModify As RiverControl.RiverButton
    Friend WithEvents lvWorkType As RiverControl.RiverLsitView
    Friend WithEvents ColumnHeader5 As ColumnHeader
    Friend WithEvents btnWorkTypeAdd As RiverControl.RiverButton
    Friend WithEvents Label8 As Label
    Friend WithEvents pnlPayDetailList As RiverControl.RiverPanel
    Friend WithEvents Label9 As Label
    Friend WithEvents btnPayItemDown As RiverControl.RiverButton
    Friend WithEvents btnPayItemUp As RiverControl.RiverButton
    Friend WithEvents btnPayItemRemove As RiverControl.RiverButton
    Friend WithEvents btnPayItemModify As RiverControl.RiverButton
    Friend WithEvents lvPayItem As RiverControl.RiverLsitView
    Friend WithEvents ColumnHeader6 As ColumnHeader
    Friend WithEvents ColumnHeader7 As ColumnHeader
    Friend WithEvents btnPayItemAdd As RiverControl.RiverButton
    Friend WithEvents Label10 As Label
End Class
