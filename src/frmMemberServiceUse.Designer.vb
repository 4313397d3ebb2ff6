<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMemberServiceUse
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMemberServiceUse))
        Me.txtAttendResult = New RiverControl.RiverTextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.nudMinusTime = New System.Windows.Forms.NumericUpDown()
        Me.txtMinusTime = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.nudMinusCount = New System.Windows.Forms.NumericUpDown()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.dtpAttendTime = New System.Windows.Forms.DateTimePicker()
        Me.dtpAttendDate = New System.Windows.Forms.DateTimePicker()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.RcDottedLine2 = New RiverControl.rcDottedLine()
        Me.txtProductName = New System.Windows.Forms.Label()
        Me.txtProductType = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.lvMemberListTerm = New RiverControl.RiverLsitView()
        Me.chMemberNoTerm = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chMemberNameTerm = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chNickNameTerm = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chMemberGroupTerm = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader78 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chRemainCount = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chRemainTime = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.RiverPanel1 = New RiverControl.RiverPanel()
        Me.btnReverseAll = New RiverControl.RiverButton()
        Me.btnReleaseAll = New RiverControl.RiverButton()
        Me.btnSelectAll = New RiverControl.RiverButton()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudMinusTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudMinusCount, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RiverPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(496, 672)
        Me.btnCancel.TabIndex = 3
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(384, 672)
        Me.btnOk.TabIndex = 2
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.txtAttendResult)
        Me.pnlMain.Controls.Add(Me.Label9)
        Me.pnlMain.Controls.Add(Me.nudMinusTime)
        Me.pnlMain.Controls.Add(Me.txtMinusTime)
        Me.pnlMain.Controls.Add(Me.Label8)
        Me.pnlMain.Controls.Add(Me.nudMinusCount)
        Me.pnlMain.Controls.Add(Me.Label10)
        Me.pnlMain.Controls.Add(Me.Label4)
        Me.pnlMain.Controls.Add(Me.dtpAttendTime)
        Me.pnlMain.Controls.Add(Me.dtpAttendDate)
        Me.pnlMain.Controls.Add(Me.Label6)
        Me.pnlMain.Controls.Add(Me.RcDottedLine2)
        Me.pnlMain.Controls.Add(Me.txtProductName)
        Me.pnlMain.Controls.Add(Me.txtProductType)
        Me.pnlMain.Controls.Add(Me.Label1)
        Me.pnlMain.Controls.Add(Me.Label7)
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Size = New System.Drawing.Size(592, 240)
        '
        'txtAttendResult
        '
        Me.txtAttendResult.BackColor = System.Drawing.Color.White
        Me.txtAttendResult.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtAttendResult.ForeColor = System.Drawing.Color.Black
        Me.txtAttendResult.Location = New System.Drawing.Point(120, 208)
        Me.txtAttendResult.MaxLength = 200
        Me.txtAttendResult.Name = "txtAttendResult"
        Me.txtAttendResult.SetBackColor = System.Drawing.Color.White
        Me.txtAttendResult.SetBackColorChange = True
        Me.txtAttendResult.SetEnterToTabTF = False
        Me.txtAttendResult.SetForeColor = System.Drawing.Color.Black
        Me.txtAttendResult.SetInputAutoComma = True
        Me.txtAttendResult.SetInputDecimalPoint = False
        Me.txtAttendResult.SetInputMinus = False
        Me.txtAttendResult.SetInputNumber = False
        Me.txtAttendResult.SetInputPlus = False
        Me.txtAttendResult.Size = New System.Drawing.Size(464, 25)
        Me.txtAttendResult.TabIndex = 16
        Me.txtAttendResult.TextDefault = ""
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label9.ForeColor = System.Drawing.Color.DimGray
        Me.Label9.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label9.Location = New System.Drawing.Point(8, 208)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(104, 24)
        Me.Label9.TabIndex = 15
        Me.Label9.Text = "메모"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'nudMinusTime
        '
        Me.nudMinusTime.Enabled = False
        Me.nudMinusTime.Location = New System.Drawing.Point(120, 176)
        Me.nudMinusTime.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.nudMinusTime.Name = "nudMinusTime"
        Me.nudMinusTime.Size = New System.Drawing.Size(80, 25)
        Me.nudMinusTime.TabIndex = 13
        Me.nudMinusTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nudMinusTime.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'txtMinusTime
        '
        Me.txtMinusTime.BackColor = System.Drawing.Color.Transparent
        Me.txtMinusTime.ForeColor = System.Drawing.Color.DimGray
        Me.txtMinusTime.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtMinusTime.Location = New System.Drawing.Point(200, 177)
        Me.txtMinusTime.Name = "txtMinusTime"
        Me.txtMinusTime.Size = New System.Drawing.Size(104, 23)
        Me.txtMinusTime.TabIndex = 14
        Me.txtMinusTime.Text = "시간 차감"
        Me.txtMinusTime.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label8.ForeColor = System.Drawing.Color.DimGray
        Me.Label8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label8.Location = New System.Drawing.Point(8, 176)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(104, 24)
        Me.Label8.TabIndex = 12
        Me.Label8.Text = "시간 사용"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'nudMinusCount
        '
        Me.nudMinusCount.Enabled = False
        Me.nudMinusCount.Location = New System.Drawing.Point(120, 144)
        Me.nudMinusCount.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.nudMinusCount.Name = "nudMinusCount"
        Me.nudMinusCount.Size = New System.Drawing.Size(80, 25)
        Me.nudMinusCount.TabIndex = 10
        Me.nudMinusCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nudMinusCount.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.ForeColor = System.Drawing.Color.DimGray
        Me.Label10.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label10.Location = New System.Drawing.Point(200, 145)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(104, 23)
        Me.Label10.TabIndex = 11
        Me.Label10.Text = "회 차감"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label4.ForeColor = System.Drawing.Color.DimGray
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.Location = New System.Drawing.Point(8, 144)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(104, 24)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "쿠폰 사용"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'dtpAttendTime
        '
        Me.dtpAttendTime.CustomFormat = "HH:mm"
        Me.dtpAttendTime.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpAttendTime.Location = New System.Drawing.Point(248, 112)
        Me.dtpAttendTime.Name = "dtpAttendTime"
        Me.dtpAttendTime.ShowUpDown = True
        Me.dtpAttendTime.Size = New System.Drawing.Size(120, 25)
        Me.dtpAttendTime.TabIndex = 8
        '
        'dtpAttendDate
        '
        Me.dtpAttendDate.CustomFormat = "yyyy-MM-dd"
        Me.dtpAttendDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpAttendDate.Location = New System.Drawing.Point(120, 112)
        Me.dtpAttendDate.Name = "dtpAttendDate"
        Me.dtpAttendDate.Size = New System.Drawing.Size(120, 25)
        Me.dtpAttendDate.TabIndex = 7
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label6.ForeColor = System.Drawing.Color.DimGray
        Me.Label6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label6.Location = New System.Drawing.Point(8, 112)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(104, 24)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "사용 일시"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RcDottedLine2
        '
        Me.RcDottedLine2.BackColor = System.Drawing.Color.Transparent
        Me.RcDottedLine2.BackgroundImage = CType(resources.GetObject("RcDottedLine2.BackgroundImage"), System.Drawing.Image)
        Me.RcDottedLine2.Location = New System.Drawing.Point(8, 96)
        Me.RcDottedLine2.Name = "RcDottedLine2"
        Me.RcDottedLine2.Size = New System.Drawing.Size(576, 9)
        Me.RcDottedLine2.TabIndex = 5
        Me.RcDottedLine2.TabStop = False
        '
        'txtProductName
        '
        Me.txtProductName.BackColor = System.Drawing.Color.Transparent
        Me.txtProductName.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtProductName.ForeColor = System.Drawing.Color.Black
        Me.txtProductName.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtProductName.Location = New System.Drawing.Point(160, 64)
        Me.txtProductName.Name = "txtProductName"
        Me.txtProductName.Size = New System.Drawing.Size(416, 24)
        Me.txtProductName.TabIndex = 4
        Me.txtProductName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtProductType
        '
        Me.txtProductType.BackColor = System.Drawing.Color.Transparent
        Me.txtProductType.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtProductType.ForeColor = System.Drawing.Color.Black
        Me.txtProductType.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtProductType.Location = New System.Drawing.Point(120, 64)
        Me.txtProductType.Name = "txtProductType"
        Me.txtProductType.Size = New System.Drawing.Size(48, 24)
        Me.txtProductType.TabIndex = 3
        Me.txtProductType.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(8, 64)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 24)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "상품"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.Label7.ForeColor = System.Drawing.Color.DimGray
        Me.Label7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label7.Location = New System.Drawing.Point(8, 32)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(576, 23)
        Me.Label7.TabIndex = 1
        Me.Label7.Text = "상품 등록시 쿠폰 및 시간형으로 설정된 상품의 남은 이용 기간을 차감합니다."
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label14.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label14.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label14.Location = New System.Drawing.Point(8, 8)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(400, 23)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "쿠폰 일괄 차감"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lvMemberListTerm
        '
        Me.lvMemberListTerm.AllowColumnReorder = True
        Me.lvMemberListTerm.AutoNoResult = True
        Me.lvMemberListTerm.AutoSort = True
        Me.lvMemberListTerm.AutoSortEndUpdate = True
        Me.lvMemberListTerm.CheckBoxes = True
        Me.lvMemberListTerm.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.chMemberNoTerm, Me.chMemberNameTerm, Me.chNickNameTerm, Me.chMemberGroupTerm, Me.ColumnHeader78, Me.chRemainCount, Me.chRemainTime})
        Me.lvMemberListTerm.fnSetColumnSizeSaveTF = True
        Me.lvMemberListTerm.fnUseFilterTF = False
        Me.lvMemberListTerm.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lvMemberListTerm.FullRowSelect = True
        Me.lvMemberListTerm.GridLines = True
        Me.lvMemberListTerm.HideSelection = False
        Me.lvMemberListTerm.Location = New System.Drawing.Point(8, 40)
        Me.lvMemberListTerm.Name = "lvMemberListTerm"
        Me.lvMemberListTerm.Size = New System.Drawing.Size(576, 328)
        Me.lvMemberListTerm.TabIndex = 1
        Me.lvMemberListTerm.UseCompatibleStateImageBehavior = False
        Me.lvMemberListTerm.View = System.Windows.Forms.View.Details
        '
        'chMemberNoTerm
        '
        Me.chMemberNoTerm.Text = "회원번호"
        Me.chMemberNoTerm.Width = 100
        '
        'chMemberNameTerm
        '
        Me.chMemberNameTerm.Text = "이름"
        Me.chMemberNameTerm.Width = 80
        '
        'chNickNameTerm
        '
        Me.chNickNameTerm.Text = "별명"
        Me.chNickNameTerm.Width = 80
        '
        'chMemberGroupTerm
        '
        Me.chMemberGroupTerm.Text = "그룹"
        Me.chMemberGroupTerm.Width = 80
        '
        'ColumnHeader78
        '
        Me.ColumnHeader78.Text = "이용기간"
        Me.ColumnHeader78.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader78.Width = 100
        '
        'chRemainCount
        '
        Me.chRemainCount.Text = "남은횟수"
        Me.chRemainCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.chRemainCount.Width = 80
        '
        'chRemainTime
        '
        Me.chRemainTime.Text = "남은시간"
        Me.chRemainTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.chRemainTime.Width = 0
        '
        'RiverPanel1
        '
        Me.RiverPanel1.Controls.Add(Me.btnReverseAll)
        Me.RiverPanel1.Controls.Add(Me.btnReleaseAll)
        Me.RiverPanel1.Controls.Add(Me.btnSelectAll)
        Me.RiverPanel1.Controls.Add(Me.Label2)
        Me.RiverPanel1.Controls.Add(Me.lvMemberListTerm)
        Me.RiverPanel1.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.RiverPanel1.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.RiverPanel1.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.RiverPanel1.Location = New System.Drawing.Point(8, 256)
        Me.RiverPanel1.Name = "RiverPanel1"
        Me.RiverPanel1.Size = New System.Drawing.Size(592, 408)
        Me.RiverPanel1.TabIndex = 1
        '
        'btnReverseAll
        '
        Me.btnReverseAll.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnReverseAll.BackColor = System.Drawing.Color.White
        Me.btnReverseAll.ForeColor = System.Drawing.Color.Black
        Me.btnReverseAll.Location = New System.Drawing.Point(200, 376)
        Me.btnReverseAll.Name = "btnReverseAll"
        Me.btnReverseAll.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Raised_Ckeck_Change_Back
        Me.btnReverseAll.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnReverseAll.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnReverseAll.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnReverseAll.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnReverseAll.SetImageXGap = 0
        Me.btnReverseAll.SetImageYGap = 0
        Me.btnReverseAll.SetLeftRounding = True
        Me.btnReverseAll.SetOnOff = True
        Me.btnReverseAll.SetRightRounding = True
        Me.btnReverseAll.SetSubTextMode = False
        Me.btnReverseAll.SetXGap = 0
        Me.btnReverseAll.SetYGap = 0
        Me.btnReverseAll.Size = New System.Drawing.Size(88, 24)
        Me.btnReverseAll.TabIndex = 4
        Me.btnReverseAll.Text = "선택 반전"
        Me.btnReverseAll.UseVisualStyleBackColor = False
        '
        'btnReleaseAll
        '
        Me.btnReleaseAll.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnReleaseAll.BackColor = System.Drawing.Color.White
        Me.btnReleaseAll.ForeColor = System.Drawing.Color.Black
        Me.btnReleaseAll.Location = New System.Drawing.Point(104, 376)
        Me.btnReleaseAll.Name = "btnReleaseAll"
        Me.btnReleaseAll.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Raised_Ckeck_Change_Back
        Me.btnReleaseAll.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnReleaseAll.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnReleaseAll.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnReleaseAll.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnReleaseAll.SetImageXGap = 0
        Me.btnReleaseAll.SetImageYGap = 0
        Me.btnReleaseAll.SetLeftRounding = True
        Me.btnReleaseAll.SetOnOff = True
        Me.btnReleaseAll.SetRightRounding = True
        Me.btnReleaseAll.SetSubTextMode = False
        Me.btnReleaseAll.SetXGap = 0
        Me.btnReleaseAll.SetYGap = 0
        Me.btnReleaseAll.Size = New System.Drawing.Size(88, 24)
        Me.btnReleaseAll.TabIndex = 3
        Me.btnReleaseAll.Text = "전체 해제"
        Me.btnReleaseAll.UseVisualStyleBackColor = False
        '
        'btnSelectAll
        '
        Me.btnSelectAll.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSelectAll.BackColor = System.Drawing.Color.White
        Me.btnSelectAll.ForeColor = System.Drawing.Color.Black
        Me.btnSelectAll.Location = New System.Drawing.Point(8, 376)
        Me.btnSelectAll.Name = "btnSelectAll"
        Me.btnSelectAll.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Raised_Ckeck_Change_Back
        Me.btnSelectAll.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnSelectAll.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnSelectAll.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnSelectAll.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnSelectAll.SetImageXGap = 0
        Me.btnSelectAll.SetImageYGap = 0
        Me.btnSelectAll.SetLeftRounding = True
        Me.btnSelectAll.SetOnOff = True
        Me.btnSelectAll.SetRightRounding = True
        Me.btnSelectAll.SetSubTextMode = False
        Me.btnSelectAll.SetXGap = 0
        Me.btnSelectAll.SetYGap = 0
        Me.btnSelectAll.Size = New System.Drawing.Size(88, 24)
        Me.btnSelectAll.TabIndex = 2
        Me.btnSelectAll.Text = "전체 선택"
        Me.btnSelectAll.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label2.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Location = New System.Drawing.Point(8, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(400, 23)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "대상 선택"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmMemberServiceUse
        '
        Me.ClientSize = New System.Drawing.Size(608, 712)
        Me.Controls.Add(Me.RiverPanel1)
        Me.Name = "frmMemberServiceUse"
        Me.Text = "쿠폰 일괄 차감"
        Me.Controls.SetChildIndex(Me.pnlMain, 0)
        Me.Controls.SetChildIndex(Me.btnOk, 0)
        Me.Controls.SetChildIndex(Me.btnCancel, 0)
        Me.Controls.SetChildIndex(Me.RiverPanel1, 0)
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudMinusTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudMinusCount, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RiverPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents txtAttendResult As RiverControl.RiverTextBox
    Friend WithEvents Label9 As Label
    Friend WithEvents nudMinusTime As NumericUpDown
    Friend WithEvents txtMinusTime As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents nudMinusCount As NumericUpDown
    Friend WithEvents Label10 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents dtpAttendTime As DateTimePicker
    Friend WithEvents dtpAttendDate As DateTimePicker
    Friend WithEvents Label6 As Label
    Friend WithEvents RcDottedLine2 As RiverControl.rcDottedLine
    Friend WithEvents txtProductName As Label
    Friend WithEvents txtProductType As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents lvMemberListTerm As RiverControl.RiverLsitView
    Friend WithEvents chMemberNoTerm As ColumnHeader
    Friend WithEvents chMemberNameTerm As ColumnHeader
    Friend WithEvents chNickNameTerm As ColumnHeader
    Friend WithEvents chMemberGroupTerm As ColumnHeader
    Friend WithEvents ColumnHeader78 As ColumnHeader
    Friend WithEvents chRemainCount As ColumnHeader
    Friend WithEvents chRemainTime As ColumnHeader
    Friend WithEvents RiverPanel1 As RiverControl.RiverPanel
    Friend WithEvents Label2 As Label
    Friend WithEvents btnReverseAll As RiverControl.RiverButton
    Friend WithEvents btnReleaseAll As RiverControl.RiverButton
    Friend WithEvents btnSelectAll As RiverControl.RiverButton
End Class
