<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHeadUserList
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHeadUserList))
        Me.Label14 = New System.Windows.Forms.Label()
        Me.RcDottedLine1 = New RiverControl.rcDottedLine()
        Me.txtKeyword = New RiverControl.RiverTextBox()
        Me.btnSearch = New RiverControl.RiverButton()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cboStatusUseTF = New RiverControl.RiverCombo()
        Me.lvHeadUser = New RiverControl.RiverLsitView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader7 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader8 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader9 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader10 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader6 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.btnHeadUserDown = New RiverControl.RiverButton()
        Me.btnHeadUserUp = New RiverControl.RiverButton()
        Me.btnHeadUserModify = New RiverControl.RiverButton()
        Me.btnHeadUserAdd = New RiverControl.RiverButton()
        Me.btnExcel = New RiverControl.RiverButton()
        Me.btnSmsMoneySend = New RiverControl.RiverButton()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.txtHeadUserCount = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtHeadUserLimit = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtCurrentStoreName = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnMemberLimitAdjust = New RiverControl.RiverButton()
        Me.btnHeadUserStockMove = New RiverControl.RiverButton()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(936, 544)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(776, 544)
        Me.btnOk.Size = New System.Drawing.Size(152, 32)
        Me.btnOk.Text = "현재 스토어 변경"
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.btnHeadUserStockMove)
        Me.pnlMain.Controls.Add(Me.btnMemberLimitAdjust)
        Me.pnlMain.Controls.Add(Me.Panel4)
        Me.pnlMain.Controls.Add(Me.btnSmsMoneySend)
        Me.pnlMain.Controls.Add(Me.btnExcel)
        Me.pnlMain.Controls.Add(Me.btnHeadUserDown)
        Me.pnlMain.Controls.Add(Me.btnHeadUserUp)
        Me.pnlMain.Controls.Add(Me.btnHeadUserModify)
        Me.pnlMain.Controls.Add(Me.btnHeadUserAdd)
        Me.pnlMain.Controls.Add(Me.lvHeadUser)
        Me.pnlMain.Controls.Add(Me.cboStatusUseTF)
        Me.pnlMain.Controls.Add(Me.RcDottedLine1)
        Me.pnlMain.Controls.Add(Me.txtKeyword)
        Me.pnlMain.Controls.Add(Me.btnSearch)
        Me.pnlMain.Controls.Add(Me.Label4)
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Size = New System.Drawing.Size(1032, 528)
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
        Me.Label14.TabIndex = 6
        Me.Label14.Text = "멀티스토어 관리"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RcDottedLine1
        '
        Me.RcDottedLine1.BackColor = System.Drawing.Color.Transparent
        Me.RcDottedLine1.BackgroundImage = CType(resources.GetObject("RcDottedLine1.BackgroundImage"), System.Drawing.Image)
        Me.RcDottedLine1.Location = New System.Drawing.Point(8, 72)
        Me.RcDottedLine1.Name = "RcDottedLine1"
        Me.RcDottedLine1.Size = New System.Drawing.Size(1016, 9)
        Me.RcDottedLine1.TabIndex = 11
        Me.RcDottedLine1.TabStop = False
        '
        'txtKeyword
        '
        Me.txtKeyword.BackColor = System.Drawing.Color.White
        Me.txtKeyword.ForeColor = System.Drawing.Color.Black
        Me.txtKeyword.Location = New System.Drawing.Point(248, 40)
        Me.txtKeyword.MaxLength = 40
        Me.txtKeyword.Name = "txtKeyword"
        Me.txtKeyword.SetBackColor = System.Drawing.Color.White
        Me.txtKeyword.SetBackColorChange = True
        Me.txtKeyword.SetEnterToTabTF = False
        Me.txtKeyword.SetForeColor = System.Drawing.Color.Black
        Me.txtKeyword.SetInputAutoComma = False
        Me.txtKeyword.SetInputDecimalPoint = False
        Me.txtKeyword.SetInputMinus = False
        Me.txtKeyword.SetInputNumber = False
        Me.txtKeyword.SetInputPlus = False
        Me.txtKeyword.Size = New System.Drawing.Size(128, 25)
        Me.txtKeyword.TabIndex = 9
        Me.txtKeyword.TextDefault = "검색어"
        '
        'btnSearch
        '
        Me.btnSearch.ForeColor = System.Drawing.Color.Black
        Me.btnSearch.Image = My.Resources.Resources.magnifier
        Me.btnSearch.Location = New System.Drawing.Point(384, 40)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.GlassWhite
        Me.btnSearch.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnSearch.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnSearch.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnSearch.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnSearch.SetFocusMark = True
        Me.btnSearch.SetImageXGap = 0
        Me.btnSearch.SetImageYGap = 0
        Me.btnSearch.SetLeftRounding = True
        Me.btnSearch.SetOnOff = True
        Me.btnSearch.SetRightRounding = True
        Me.btnSearch.SetSubTextMode = False
        Me.btnSearch.SetXGap = 0
        Me.btnSearch.SetYGap = 0
        Me.btnSearch.Size = New System.Drawing.Size(88, 24)
        Me.btnSearch.TabIndex = 10
        Me.btnSearch.Text = "찾기"
        Me.btnSearch.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label4.ForeColor = System.Drawing.Color.DimGray
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.Location = New System.Drawing.Point(8, 40)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(104, 24)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "검색어"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboStatusUseTF
        '
        Me.cboStatusUseTF.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboStatusUseTF.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboStatusUseTF.fnSetDefaultTextColor = True
        Me.cboStatusUseTF.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboStatusUseTF.ItemHeight = 19
        Me.cboStatusUseTF.Location = New System.Drawing.Point(120, 40)
        Me.cboStatusUseTF.Name = "cboStatusUseTF"
        Me.cboStatusUseTF.Size = New System.Drawing.Size(120, 25)
        Me.cboStatusUseTF.TabIndex = 8
        '
        'lvHeadUser
        '
        Me.lvHeadUser.AllowColumnReorder = True
        Me.lvHeadUser.AutoNoResult = True
        Me.lvHeadUser.AutoSort = True
        Me.lvHeadUser.AutoSortEndUpdate = True
        Me.lvHeadUser.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader7, Me.ColumnHeader8, Me.ColumnHeader9, Me.ColumnHeader4, Me.ColumnHeader10, Me.ColumnHeader5, Me.ColumnHeader6, Me.ColumnHeader3})
        Me.lvHeadUser.fnSetColumnSizeSaveTF = True
        Me.lvHeadUser.fnSetCopyTF = True
        Me.lvHeadUser.fnSetDelTF = True
        Me.lvHeadUser.fnUseFilterTF = False
        Me.lvHeadUser.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lvHeadUser.FullRowSelect = True
        Me.lvHeadUser.GridLines = True
        Me.lvHeadUser.HideSelection = False
        Me.lvHeadUser.Location = New System.Drawing.Point(8, 160)
        Me.lvHeadUser.MultiSelect = False
        Me.lvHeadUser.Name = "lvHeadUser"
        Me.lvHeadUser.Size = New System.Drawing.Size(1016, 328)
        Me.lvHeadUser.TabIndex = 0
        Me.lvHeadUser.UseCompatibleStateImageBehavior = False
        Me.lvHeadUser.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "스토어"
        Me.ColumnHeader1.Width = 200
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "지역명"
        Me.ColumnHeader2.Width = 100
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = "이름"
        Me.ColumnHeader7.Width = 80
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Text = "아이디"
        Me.ColumnHeader8.Width = 80
        '
        'ColumnHeader9
        '
        Me.ColumnHeader9.Text = "잔액"
        Me.ColumnHeader9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader9.Width = 80
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "회원수"
        Me.ColumnHeader4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader4.Width = 80
        '
        'ColumnHeader10
        '
        Me.ColumnHeader10.Text = "회원제한"
        Me.ColumnHeader10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader10.Width = 80
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "전일매출"
        Me.ColumnHeader5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader5.Width = 80
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "전월매출"
        Me.ColumnHeader6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader6.Width = 100
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "등록일자"
        Me.ColumnHeader3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader3.Width = 100
        '
        'btnHeadUserDown
        '
        Me.btnHeadUserDown.ForeColor = System.Drawing.Color.Black
        Me.btnHeadUserDown.Image = My.Resources.Resources.arrow_down
        Me.btnHeadUserDown.Location = New System.Drawing.Point(568, 496)
        Me.btnHeadUserDown.Name = "btnHeadUserDown"
        Me.btnHeadUserDown.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.GlassWhite
        Me.btnHeadUserDown.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnHeadUserDown.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnHeadUserDown.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnHeadUserDown.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnHeadUserDown.SetFocusMark = True
        Me.btnHeadUserDown.SetImageXGap = 0
        Me.btnHeadUserDown.SetImageYGap = 0
        Me.btnHeadUserDown.SetLeftRounding = True
        Me.btnHeadUserDown.SetOnOff = True
        Me.btnHeadUserDown.SetRightRounding = True
        Me.btnHeadUserDown.SetSubTextMode = False
        Me.btnHeadUserDown.SetXGap = 0
        Me.btnHeadUserDown.SetYGap = 0
        Me.btnHeadUserDown.Size = New System.Drawing.Size(32, 24)
        Me.btnHeadUserDown.TabIndex = 5
        Me.btnHeadUserDown.Text = " "
        Me.btnHeadUserDown.UseVisualStyleBackColor = True
        '
        'btnHeadUserUp
        '
        Me.btnHeadUserUp.ForeColor = System.Drawing.Color.Black
        Me.btnHeadUserUp.Image = My.Resources.Resources.arrow_up
        Me.btnHeadUserUp.Location = New System.Drawing.Point(528, 496)
        Me.btnHeadUserUp.Name = "btnHeadUserUp"
        Me.btnHeadUserUp.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.GlassWhite
        Me.btnHeadUserUp.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnHeadUserUp.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnHeadUserUp.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnHeadUserUp.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnHeadUserUp.SetFocusMark = True
        Me.btnHeadUserUp.SetImageXGap = 0
        Me.btnHeadUserUp.SetImageYGap = 0
        Me.btnHeadUserUp.SetLeftRounding = True
        Me.btnHeadUserUp.SetOnOff = True
        Me.btnHeadUserUp.SetRightRounding = True
        Me.btnHeadUserUp.SetSubTextMode = False
        Me.btnHeadUserUp.SetXGap = 0
        Me.btnHeadUserUp.SetYGap = 0
        Me.btnHeadUserUp.Size = New System.Drawing.Size(32, 24)
        Me.btnHeadUserUp.TabIndex = 4
        Me.btnHeadUserUp.Text = " "
        Me.btnHeadUserUp.UseVisualStyleBackColor = True
        '
        'btnHeadUserModify
        '
        Me.btnHeadUserModify.ForeColor = System.Drawing.Color.Black
        Me.btnHeadUserModify.Location = New System.Drawing.Point(112, 496)
        Me.btnHeadUserModify.Name = "btnHeadUserModify"
        Me.btnHeadUserModify.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.GlassWhite
        Me.btnHeadUserModify.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnHeadUserModify.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnHeadUserModify.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnHeadUserModify.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnHeadUserModify.SetFocusMark = True
        Me.btnHeadUserModify.SetImageXGap = 0
        Me.btnHeadUserModify.SetImageYGap = 0
        Me.btnHeadUserModify.SetLeftRounding = True
        Me.btnHeadUserModify.SetOnOff = True
        Me.btnHeadUserModify.SetRightRounding = True
        Me.btnHeadUserModify.SetSubTextMode = False
        Me.btnHeadUserModify.SetXGap = 0
        Me.btnHeadUserModify.SetYGap = 0
        Me.btnHeadUserModify.Size = New System.Drawing.Size(96, 24)
        Me.btnHeadUserModify.TabIndex = 2
        Me.btnHeadUserModify.Text = "수정"
        Me.btnHeadUserModify.UseVisualStyleBackColor = True
        '
        'btnHeadUserAdd
        '
        Me.btnHeadUserAdd.ForeColor = System.Drawing.Color.Black
        Me.btnHeadUserAdd.Location = New System.Drawing.Point(8, 496)
        Me.btnHeadUserAdd.Name = "btnHeadUserAdd"
        Me.btnHeadUserAdd.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.GlassWhite
        Me.btnHeadUserAdd.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnHeadUserAdd.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnHeadUserAdd.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnHeadUserAdd.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnHeadUserAdd.SetFocusMark = True
        Me.btnHeadUserAdd.SetImageXGap = 0
        Me.btnHeadUserAdd.SetImageYGap = 0
        Me.btnHeadUserAdd.SetLeftRounding = True
        Me.btnHeadUserAdd.SetOnOff = True
        Me.btnHeadUserAdd.SetRightRounding = True
        Me.btnHeadUserAdd.SetSubTextMode = False
        Me.btnHeadUserAdd.SetXGap = 0
        Me.btnHeadUserAdd.SetYGap = 0
        Me.btnHeadUserAdd.Size = New System.Drawing.Size(96, 24)
        Me.btnHeadUserAdd.TabIndex = 1
        Me.btnHeadUserAdd.Text = "스토어 등록"
        Me.btnHeadUserAdd.UseVisualStyleBackColor = True
        '
        'btnExcel
        '
        Me.btnExcel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnExcel.ForeColor = System.Drawing.Color.Black
        Me.btnExcel.Image = My.Resources.Resources.excel
        Me.btnExcel.Location = New System.Drawing.Point(608, 496)
        Me.btnExcel.Name = "btnExcel"
        Me.btnExcel.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.GlassWhite
        Me.btnExcel.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnExcel.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnExcel.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnExcel.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnExcel.SetFocusMark = True
        Me.btnExcel.SetImageXGap = 0
        Me.btnExcel.SetImageYGap = 0
        Me.btnExcel.SetLeftRounding = True
        Me.btnExcel.SetOnOff = True
        Me.btnExcel.SetRightRounding = True
        Me.btnExcel.SetSubTextMode = False
        Me.btnExcel.SetXGap = 0
        Me.btnExcel.SetYGap = 0
        Me.btnExcel.Size = New System.Drawing.Size(32, 24)
        Me.btnExcel.TabIndex = 67
        Me.btnExcel.Text = " "
        Me.btnExcel.UseVisualStyleBackColor = False
        '
        'btnSmsMoneySend
        '
        Me.btnSmsMoneySend.ForeColor = System.Drawing.Color.Black
        Me.btnSmsMoneySend.Location = New System.Drawing.Point(216, 496)
        Me.btnSmsMoneySend.Name = "btnSmsMoneySend"
        Me.btnSmsMoneySend.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.GlassWhite
        Me.btnSmsMoneySend.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnSmsMoneySend.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnSmsMoneySend.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnSmsMoneySend.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnSmsMoneySend.SetFocusMark = True
        Me.btnSmsMoneySend.SetImageXGap = 0
        Me.btnSmsMoneySend.SetImageYGap = 0
        Me.btnSmsMoneySend.SetLeftRounding = True
        Me.btnSmsMoneySend.SetOnOff = True
        Me.btnSmsMoneySend.SetRightRounding = True
        Me.btnSmsMoneySend.SetSubTextMode = False
        Me.btnSmsMoneySend.SetXGap = 0
        Me.btnSmsMoneySend.SetYGap = 0
        Me.btnSmsMoneySend.Size = New System.Drawing.Size(96, 24)
        Me.btnSmsMoneySend.TabIndex = 70
        Me.btnSmsMoneySend.Text = "잔액 보내기"
        Me.btnSmsMoneySend.UseVisualStyleBackColor = True
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.DimGray
        Me.Panel4.Controls.Add(Me.Panel1)
        Me.Panel4.Controls.Add(Me.Label3)
        Me.Panel4.Controls.Add(Me.txtCurrentStoreName)
        Me.Panel4.Controls.Add(Me.Label1)
        Me.Panel4.Location = New System.Drawing.Point(8, 88)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(1016, 64)
        Me.Panel4.TabIndex = 71
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.txtHeadUserCount)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.txtHeadUserLimit)
        Me.Panel1.Location = New System.Drawing.Point(808, 24)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(200, 32)
        Me.Panel1.TabIndex = 4
        '
        'txtHeadUserCount
        '
        Me.txtHeadUserCount.AutoSize = True
        Me.txtHeadUserCount.BackColor = System.Drawing.Color.Transparent
        Me.txtHeadUserCount.Dock = System.Windows.Forms.DockStyle.Right
        Me.txtHeadUserCount.Font = New System.Drawing.Font("맑은 고딕", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtHeadUserCount.ForeColor = System.Drawing.Color.White
        Me.txtHeadUserCount.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtHeadUserCount.Location = New System.Drawing.Point(121, 0)
        Me.txtHeadUserCount.Name = "txtHeadUserCount"
        Me.txtHeadUserCount.Size = New System.Drawing.Size(29, 32)
        Me.txtHeadUserCount.TabIndex = 4
        Me.txtHeadUserCount.Text = "0"
        Me.txtHeadUserCount.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label5.Font = New System.Drawing.Font("맑은 고딕", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Silver
        Me.Label5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.Location = New System.Drawing.Point(150, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(21, 30)
        Me.Label5.TabIndex = 3
        Me.Label5.Text = "/"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtHeadUserLimit
        '
        Me.txtHeadUserLimit.AutoSize = True
        Me.txtHeadUserLimit.BackColor = System.Drawing.Color.Transparent
        Me.txtHeadUserLimit.Dock = System.Windows.Forms.DockStyle.Right
        Me.txtHeadUserLimit.Font = New System.Drawing.Font("맑은 고딕", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtHeadUserLimit.ForeColor = System.Drawing.Color.White
        Me.txtHeadUserLimit.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtHeadUserLimit.Location = New System.Drawing.Point(171, 0)
        Me.txtHeadUserLimit.Name = "txtHeadUserLimit"
        Me.txtHeadUserLimit.Size = New System.Drawing.Size(29, 32)
        Me.txtHeadUserLimit.TabIndex = 2
        Me.txtHeadUserLimit.Text = "1"
        Me.txtHeadUserLimit.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.Label3.ForeColor = System.Drawing.Color.Silver
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(872, 8)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(134, 40)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "스토어 현황/제한"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtCurrentStoreName
        '
        Me.txtCurrentStoreName.BackColor = System.Drawing.Color.Transparent
        Me.txtCurrentStoreName.Font = New System.Drawing.Font("맑은 고딕", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtCurrentStoreName.ForeColor = System.Drawing.Color.Gold
        Me.txtCurrentStoreName.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtCurrentStoreName.Location = New System.Drawing.Point(4, 24)
        Me.txtCurrentStoreName.Name = "txtCurrentStoreName"
        Me.txtCurrentStoreName.Size = New System.Drawing.Size(732, 32)
        Me.txtCurrentStoreName.TabIndex = 0
        Me.txtCurrentStoreName.Text = "스토어명"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.Label1.ForeColor = System.Drawing.Color.Silver
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(8, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(424, 40)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "활성 스토어"
        '
        'btnMemberLimitAdjust
        '
        Me.btnMemberLimitAdjust.ForeColor = System.Drawing.Color.Black
        Me.btnMemberLimitAdjust.Location = New System.Drawing.Point(320, 496)
        Me.btnMemberLimitAdjust.Name = "btnMemberLimitAdjust"
        Me.btnMemberLimitAdjust.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.GlassWhite
        Me.btnMemberLimitAdjust.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMemberLimitAdjust.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMemberLimitAdjust.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMemberLimitAdjust.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMemberLimitAdjust.SetFocusMark = True
        Me.btnMemberLimitAdjust.SetImageXGap = 0
        Me.btnMemberLimitAdjust.SetImageYGap = 0
        Me.btnMemberLimitAdjust.SetLeftRounding = True
        Me.btnMemberLimitAdjust.SetOnOff = True
        Me.btnMemberLimitAdjust.SetRightRounding = True
        Me.btnMemberLimitAdjust.SetSubTextMode = False
        Me.btnMemberLimitAdjust.SetXGap = 0
        Me.btnMemberLimitAdjust.SetYGap = 0
        Me.btnMemberLimitAdjust.Size = New System.Drawing.Size(96, 24)
        Me.btnMemberLimitAdjust.TabIndex = 72
        Me.btnMemberLimitAdjust.Text = "회원제한 조정"
        Me.btnMemberLimitAdjust.UseVisualStyleBackColor = True
        '
        'btnHeadUserStockMove
        '
        Me.btnHeadUserStockMove.ForeColor = System.Drawing.Color.Black
        Me.btnHeadUserStockMove.Location = New System.Drawing.Point(424, 496)
        Me.btnHeadUserStockMove.Name = "btnHeadUserStockMove"
        Me.btnHeadUserStockMove.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.GlassWhite
        Me.btnHeadUserStockMove.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnHeadUserStockMove.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnHeadUserStockMove.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnHeadUserStockMove.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnHeadUserStockMove.SetFocusMark = True
        Me.btnHeadUserStockMove.SetImageXGap = 0
        Me.btnHeadUserStockMove.SetImageYGap = 0
        Me.btnHeadUserStockMove.SetLeftRounding = True
        Me.btnHeadUserStockMove.SetOnOff = True
        Me.btnHeadUserStockMove.SetRightRounding = True
        Me.btnHeadUserStockMove.SetSubTextMode = False
        Me.btnHeadUserStockMove.SetXGap = 0
        Me.btnHeadUserStockMove.SetYGap = 0
        Me.btnHeadUserStockMove.Size = New System.Drawing.Size(96, 24)
        Me.btnHeadUserStockMove.TabIndex = 73
        Me.btnHeadUserStockMove.Text = "재고 이동"
        Me.btnHeadUserStockMove.UseVisualStyleBackColor = True
        '
        'frmHeadUserList
        '
        Me.ClientSize = New System.Drawing.Size(1048, 584)
        Me.Name = "frmHeadUserList"
        Me.Text = "멀티스토어 관리"
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label14 As Label
    Friend WithEvents RcDottedLine1 As RiverControl.rcDottedLine
    Friend WithEvents txtKeyword As RiverControl.RiverTextBox
    Friend WithEvents btnSearch As RiverControl.RiverButton
    Friend WithEvents Label4 As Label
    Friend WithEvents cboStatusUseTF As RiverControl.RiverCombo
    Friend WithEvents lvHeadUser As RiverControl.RiverLsitView
    Friend WithEvents ColumnHeader1 As ColumnHeader
    Friend WithEvents ColumnHeader2 As ColumnHeader
    Friend WithEvents ColumnHeader4 As ColumnHeader
    Friend WithEvents btnHeadUserDown As RiverControl.RiverButton
    Friend WithEvents btnHeadUserUp As RiverControl.RiverButton
    Friend WithEvents btnHeadUserModify As RiverControl.RiverButton
    Friend WithEvents btnHeadUserAdd As RiverControl.RiverButton
    Friend WithEvents ColumnHeader5 As ColumnHeader
    Friend WithEvents ColumnHeader6 As ColumnHeader
    Friend WithEvents ColumnHeader3 As ColumnHeader
    Friend WithEvents btnExcel As RiverControl.RiverButton
    Friend WithEvents ColumnHeader7 As ColumnHeader
    Friend WithEvents ColumnHeader8 As ColumnHeader
    Friend WithEvents ColumnHeader9 As ColumnHeader
    Friend WithEvents btnSmsMoneySend As RiverControl.RiverButton
    Friend WithEvents Panel4 As Panel
    Friend WithEvents txtCurrentStoreName As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents Panel1 As Panel
    Friend WithEvents txtHeadUserCount As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents txtHeadUserLimit As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents ColumnHeader10 As ColumnHeader
    Friend WithEvents btnMemberLimitAdjust As RiverControl.RiverButton
    Friend WithEvents btnHeadUserStockMove As RiverControl.RiverButton
End Class
