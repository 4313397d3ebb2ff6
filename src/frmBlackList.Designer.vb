<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBlackList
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBlackList))
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtKeyword = New RiverControl.RiverTextBox()
        Me.btnSearch = New RiverControl.RiverButton()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.RcDottedLine1 = New RiverControl.rcDottedLine()
        Me.lvBlacklist = New RiverControl.RiverLsitView()
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader()
        Me.btnBlackRemove = New RiverControl.RiverButton()
        Me.btnBlackModify = New RiverControl.RiverButton()
        Me.btnBlackAdd = New RiverControl.RiverButton()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(480, 536)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(368, 536)
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.btnBlackRemove)
        Me.pnlMain.Controls.Add(Me.btnBlackModify)
        Me.pnlMain.Controls.Add(Me.btnBlackAdd)
        Me.pnlMain.Controls.Add(Me.lvBlacklist)
        Me.pnlMain.Controls.Add(Me.RcDottedLine1)
        Me.pnlMain.Controls.Add(Me.txtKeyword)
        Me.pnlMain.Controls.Add(Me.btnSearch)
        Me.pnlMain.Controls.Add(Me.Label4)
        Me.pnlMain.Controls.Add(Me.Label3)
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Size = New System.Drawing.Size(576, 520)
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.White
        Me.Label3.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.DimGray
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(8, 32)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(560, 23)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "휴대폰 번호를 기반으로 블랙리스트를 등록 및 관리할 수 있습니다."
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.Label14.TabIndex = 3
        Me.Label14.Text = "블랙리스트 관리"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtKeyword
        '
        Me.txtKeyword.BackColor = System.Drawing.Color.White
        Me.txtKeyword.ForeColor = System.Drawing.Color.Black
        Me.txtKeyword.Location = New System.Drawing.Point(120, 64)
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
        Me.txtKeyword.TabIndex = 13
        Me.txtKeyword.TextDefault = "검색어"
        '
        'btnSearch
        '
        Me.btnSearch.ForeColor = System.Drawing.Color.Black
        Me.btnSearch.Image = My.Resources.Resources.magnifier
        Me.btnSearch.Location = New System.Drawing.Point(256, 64)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Flat_Hover_Border
        Me.btnSearch.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnSearch.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnSearch.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnSearch.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnSearch.SetImageXGap = 0
        Me.btnSearch.SetImageYGap = 0
        Me.btnSearch.SetLeftRounding = True
        Me.btnSearch.SetOnOff = True
        Me.btnSearch.SetRightRounding = True
        Me.btnSearch.SetSubTextMode = False
        Me.btnSearch.SetXGap = 0
        Me.btnSearch.SetYGap = 0
        Me.btnSearch.Size = New System.Drawing.Size(88, 24)
        Me.btnSearch.TabIndex = 14
        Me.btnSearch.Text = "찾기"
        Me.btnSearch.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label4.ForeColor = System.Drawing.Color.DimGray
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.Location = New System.Drawing.Point(8, 64)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(104, 24)
        Me.Label4.TabIndex = 11
        Me.Label4.Text = "검색어"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RcDottedLine1
        '
        Me.RcDottedLine1.BackColor = System.Drawing.Color.Transparent
        Me.RcDottedLine1.BackgroundImage = CType(resources.GetObject("RcDottedLine1.BackgroundImage"), System.Drawing.Image)
        Me.RcDottedLine1.Location = New System.Drawing.Point(8, 96)
        Me.RcDottedLine1.Name = "RcDottedLine1"
        Me.RcDottedLine1.Size = New System.Drawing.Size(560, 9)
        Me.RcDottedLine1.TabIndex = 15
        Me.RcDottedLine1.TabStop = False
        '
        'lvBlacklist
        '
        Me.lvBlacklist.AllowColumnReorder = True
        Me.lvBlacklist.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvBlacklist.AutoNoResult = False
        Me.lvBlacklist.AutoSort = True
        Me.lvBlacklist.AutoSortEndUpdate = True
        Me.lvBlacklist.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3})
        Me.lvBlacklist.fnSetColumnSizeSaveTF = True
        Me.lvBlacklist.FullRowSelect = True
        Me.lvBlacklist.GridLines = True
        Me.lvBlacklist.HideSelection = False
        Me.lvBlacklist.Location = New System.Drawing.Point(8, 112)
        Me.lvBlacklist.Name = "lvBlacklist"
        Me.lvBlacklist.Size = New System.Drawing.Size(560, 368)
        Me.lvBlacklist.TabIndex = 16
        Me.lvBlacklist.UseCompatibleStateImageBehavior = False
        Me.lvBlacklist.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "등록번호"
        Me.ColumnHeader1.Width = 120
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "등록 사유"
        Me.ColumnHeader2.Width = 300
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "등록일자"
        Me.ColumnHeader3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader3.Width = 100
        '
        'btnBlackRemove
        '
        Me.btnBlackRemove.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnBlackRemove.BackColor = System.Drawing.Color.White
        Me.btnBlackRemove.ForeColor = System.Drawing.Color.Black
        Me.btnBlackRemove.Location = New System.Drawing.Point(200, 488)
        Me.btnBlackRemove.Name = "btnBlackRemove"
        Me.btnBlackRemove.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Flat_Hover_Border
        Me.btnBlackRemove.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnBlackRemove.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnBlackRemove.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnBlackRemove.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnBlackRemove.SetImageXGap = 0
        Me.btnBlackRemove.SetImageYGap = 0
        Me.btnBlackRemove.SetLeftRounding = True
        Me.btnBlackRemove.SetOnOff = True
        Me.btnBlackRemove.SetRightRounding = True
        Me.btnBlackRemove.SetSubTextMode = False
        Me.btnBlackRemove.SetXGap = 0
        Me.btnBlackRemove.SetYGap = 0
        Me.btnBlackRemove.Size = New System.Drawing.Size(88, 24)
        Me.btnBlackRemove.TabIndex = 19
        Me.btnBlackRemove.Text = "삭제"
        Me.btnBlackRemove.UseVisualStyleBackColor = False
        '
        'btnBlackModify
        '
        Me.btnBlackModify.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnBlackModify.BackColor = System.Drawing.Color.White
        Me.btnBlackModify.ForeColor = System.Drawing.Color.Black
        Me.btnBlackModify.Location = New System.Drawing.Point(104, 488)
        Me.btnBlackModify.Name = "btnBlackModify"
        Me.btnBlackModify.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Flat_Hover_Border
        Me.btnBlackModify.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnBlackModify.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnBlackModify.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnBlackModify.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnBlackModify.SetImageXGap = 0
        Me.btnBlackModify.SetImageYGap = 0
        Me.btnBlackModify.SetLeftRounding = True
        Me.btnBlackModify.SetOnOff = True
        Me.btnBlackModify.SetRightRounding = True
        Me.btnBlackModify.SetSubTextMode = False
        Me.btnBlackModify.SetXGap = 0
        Me.btnBlackModify.SetYGap = 0
        Me.btnBlackModify.Size = New System.Drawing.Size(88, 24)
        Me.btnBlackModify.TabIndex = 18
        Me.btnBlackModify.Text = "수정"
        Me.btnBlackModify.UseVisualStyleBackColor = False
        '
        'btnBlackAdd
        '
        Me.btnBlackAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnBlackAdd.BackColor = System.Drawing.Color.White
        Me.btnBlackAdd.ForeColor = System.Drawing.Color.Black
        Me.btnBlackAdd.Location = New System.Drawing.Point(8, 488)
        Me.btnBlackAdd.Name = "btnBlackAdd"
        Me.btnBlackAdd.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Flat_Hover_Border
        Me.btnBlackAdd.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnBlackAdd.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnBlackAdd.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnBlackAdd.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnBlackAdd.SetImageXGap = 0
        Me.btnBlackAdd.SetImageYGap = 0
        Me.btnBlackAdd.SetLeftRounding = True
        Me.btnBlackAdd.SetOnOff = True
        Me.btnBlackAdd.SetRightRounding = True
        Me.btnBlackAdd.SetSubTextMode = False
        Me.btnBlackAdd.SetXGap = 0
        Me.btnBlackAdd.SetYGap = 0
        Me.btnBlackAdd.Size = New System.Drawing.Size(88, 24)
        Me.btnBlackAdd.TabIndex = 17
        Me.btnBlackAdd.Text = "추가"
        Me.btnBlackAdd.UseVisualStyleBackColor = False
        '
        'frmBlackList
        '
        Me.ClientSize = New System.Drawing.Size(592, 576)
        Me.Name = "frmBlackList"
        Me.Text = "블랙리스트 관리"
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label3 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents txtKeyword As RiverControl.RiverTextBox
    Friend WithEvents btnSearch As RiverControl.RiverButton
    Friend WithEvents Label4 As Label
    Friend WithEvents RcDottedLine1 As RiverControl.rcDottedLine
    Friend WithEvents lvBlacklist As RiverControl.RiverLsitView
    Friend WithEvents btnBlackRemove As RiverControl.RiverButton
    Friend WithEvents btnBlackModify As RiverControl.RiverButton
    Friend WithEvents btnBlackAdd As RiverControl.RiverButton
    Friend WithEvents ColumnHeader1 As ColumnHeader
    Friend WithEvents ColumnHeader2 As ColumnHeader
    Friend WithEvents ColumnHeader3 As ColumnHeader
End Class
