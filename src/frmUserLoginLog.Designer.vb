<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmUserLoginLog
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
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmUserLoginLog))
    Me.cboUserName = New RiverControl.RiverCombo()
    Me.dtpWorkDate = New RiverControl.rcDateTermSearch()
    Me.RcDottedLine1 = New RiverControl.rcDottedLine()
    Me.Label2 = New System.Windows.Forms.Label()
    Me.Label1 = New System.Windows.Forms.Label()
    Me.btnKeywordSearch = New RiverControl.RiverButton()
    Me.lvWorkLog = New RiverControl.RiverLsitView()
    Me.ColumnHeader7 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
    Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
    Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
    Me.ColumnHeader8 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
    Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
    Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
    Me.ColumnHeader6 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
    Me.txtSearchKeyword = New RiverControl.RiverTextBox()
    Me.Label16 = New System.Windows.Forms.Label()
    Me.Label33 = New System.Windows.Forms.Label()
    Me.pnlMain.SuspendLayout()
    CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
    '
    'btnCancel
    '
    Me.btnCancel.Location = New System.Drawing.Point(912, 656)
    '
    'btnOk
    '
    Me.btnOk.Enabled = False
    Me.btnOk.Location = New System.Drawing.Point(800, 656)
    Me.btnOk.Visible = False
    '
    'pnlMain
    '
    Me.pnlMain.Controls.Add(Me.cboUserName)
    Me.pnlMain.Controls.Add(Me.dtpWorkDate)
    Me.pnlMain.Controls.Add(Me.RcDottedLine1)
    Me.pnlMain.Controls.Add(Me.Label2)
    Me.pnlMain.Controls.Add(Me.Label1)
    Me.pnlMain.Controls.Add(Me.btnKeywordSearch)
    Me.pnlMain.Controls.Add(Me.lvWorkLog)
    Me.pnlMain.Controls.Add(Me.txtSearchKeyword)
    Me.pnlMain.Controls.Add(Me.Label16)
    Me.pnlMain.Controls.Add(Me.Label33)
    Me.pnlMain.Size = New System.Drawing.Size(1008, 640)
    '
    'cboUserName
    '
    Me.cboUserName.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
    Me.cboUserName.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
    Me.cboUserName.fnSetDefaultTextColor = True
    Me.cboUserName.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
    Me.cboUserName.ItemHeight = 19
    Me.cboUserName.Location = New System.Drawing.Point(120, 96)
    Me.cboUserName.Name = "cboUserName"
    Me.cboUserName.Size = New System.Drawing.Size(96, 25)
    Me.cboUserName.TabIndex = 19
    '
    'dtpWorkDate
    '
    Me.dtpWorkDate.BackColor = System.Drawing.Color.White
    Me.dtpWorkDate.fnSetFastDateView = True
    Me.dtpWorkDate.fnSetViewMode = RiverControl.rcDateTermSearch.ViewMode.DateOnly
    Me.dtpWorkDate.Location = New System.Drawing.Point(120, 64)
    Me.dtpWorkDate.Name = "dtpWorkDate"
    Me.dtpWorkDate.Size = New System.Drawing.Size(424, 25)
    Me.dtpWorkDate.TabIndex = 13
    '
    'RcDottedLine1
    '
    Me.RcDottedLine1.BackColor = System.Drawing.Color.Transparent
    Me.RcDottedLine1.BackgroundImage = CType(resources.GetObject("RcDottedLine1.BackgroundImage"), System.Drawing.Image)
    Me.RcDottedLine1.Location = New System.Drawing.Point(8, 128)
    Me.RcDottedLine1.Name = "RcDottedLine1"
    Me.RcDottedLine1.Size = New System.Drawing.Size(992, 9)
    Me.RcDottedLine1.TabIndex = 17
    Me.RcDottedLine1.TabStop = False
    '
    'Label2
    '
    Me.Label2.BackColor = System.Drawing.Color.WhiteSmoke
    Me.Label2.ForeColor = System.Drawing.Color.DimGray
    Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.Label2.Location = New System.Drawing.Point(8, 96)
    Me.Label2.Name = "Label2"
    Me.Label2.Size = New System.Drawing.Size(104, 24)
    Me.Label2.TabIndex = 14
    Me.Label2.Text = "검색어"
    Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'Label1
    '
    Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
    Me.Label1.ForeColor = System.Drawing.Color.DimGray
    Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.Label1.Location = New System.Drawing.Point(8, 64)
    Me.Label1.Name = "Label1"
    Me.Label1.Size = New System.Drawing.Size(104, 24)
    Me.Label1.TabIndex = 12
    Me.Label1.Text = "작업일자"
    Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'btnKeywordSearch
    '
    Me.btnKeywordSearch.BackColor = System.Drawing.Color.White
    Me.btnKeywordSearch.ForeColor = System.Drawing.Color.Black
    Me.btnKeywordSearch.Image = My.Resources.Resources.magnifier
    Me.btnKeywordSearch.Location = New System.Drawing.Point(424, 96)
    Me.btnKeywordSearch.Name = "btnKeywordSearch"
    Me.btnKeywordSearch.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.All2
    Me.btnKeywordSearch.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
    Me.btnKeywordSearch.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
    Me.btnKeywordSearch.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
    Me.btnKeywordSearch.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
    Me.btnKeywordSearch.SetImageXGap = 0
    Me.btnKeywordSearch.SetImageYGap = 0
    Me.btnKeywordSearch.SetLeftRounding = True
    Me.btnKeywordSearch.SetOnOff = True
    Me.btnKeywordSearch.SetRightRounding = True
    Me.btnKeywordSearch.SetSubTextMode = False
    Me.btnKeywordSearch.SetXGap = 0
    Me.btnKeywordSearch.SetYGap = 0
    Me.btnKeywordSearch.Size = New System.Drawing.Size(96, 24)
    Me.btnKeywordSearch.TabIndex = 16
    Me.btnKeywordSearch.Text = "찾기"
    Me.btnKeywordSearch.UseVisualStyleBackColor = False
    '
    'lvWorkLog
    '
    Me.lvWorkLog.AllowColumnReorder = True
    Me.lvWorkLog.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.lvWorkLog.AutoNoResult = False
    Me.lvWorkLog.AutoSort = True
    Me.lvWorkLog.AutoSortEndUpdate = True
    Me.lvWorkLog.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader7, Me.ColumnHeader1, Me.ColumnHeader3, Me.ColumnHeader8, Me.ColumnHeader4, Me.ColumnHeader5, Me.ColumnHeader6})
    Me.lvWorkLog.fnSetColumnSizeSaveTF = True
    Me.lvWorkLog.fnSetCopyTF = True
    Me.lvWorkLog.fnSetDelTF = True
    Me.lvWorkLog.fnUseFilterTF = False
    Me.lvWorkLog.FullRowSelect = True
    Me.lvWorkLog.GridLines = True
    Me.lvWorkLog.HideSelection = False
    Me.lvWorkLog.Location = New System.Drawing.Point(8, 144)
    Me.lvWorkLog.MultiSelect = False
    Me.lvWorkLog.Name = "lvWorkLog"
    Me.lvWorkLog.Size = New System.Drawing.Size(992, 488)
    Me.lvWorkLog.TabIndex = 18
    Me.lvWorkLog.UseCompatibleStateImageBehavior = False
    Me.lvWorkLog.View = System.Windows.Forms.View.Details
    '
    'ColumnHeader7
    '
    Me.ColumnHeader7.Text = "일자"
    Me.ColumnHeader7.Width = 100
    '
    'ColumnHeader1
    '
    Me.ColumnHeader1.Text = "시간"
    Me.ColumnHeader1.Width = 80
    '
    'ColumnHeader3
    '
    Me.ColumnHeader3.Text = "계정"
    Me.ColumnHeader3.Width = 100
    '
    'ColumnHeader8
    '
    Me.ColumnHeader8.Text = "아이디"
    Me.ColumnHeader8.Width = 100
    '
    'ColumnHeader4
    '
    Me.ColumnHeader4.Text = "앱"
    Me.ColumnHeader4.Width = 150
    '
    'ColumnHeader5
    '
    Me.ColumnHeader5.Text = "디바이스"
    Me.ColumnHeader5.Width = 150
    '
    'ColumnHeader6
    '
    Me.ColumnHeader6.Text = "아이피"
    Me.ColumnHeader6.Width = 150
    '
    'txtSearchKeyword
    '
    Me.txtSearchKeyword.BackColor = System.Drawing.Color.White
    Me.txtSearchKeyword.ForeColor = System.Drawing.Color.Black
    Me.txtSearchKeyword.Location = New System.Drawing.Point(224, 96)
    Me.txtSearchKeyword.MaxLength = 40
    Me.txtSearchKeyword.Name = "txtSearchKeyword"
    Me.txtSearchKeyword.SetBackColor = System.Drawing.Color.White
    Me.txtSearchKeyword.SetBackColorChange = True
    Me.txtSearchKeyword.SetEnterToTabTF = False
    Me.txtSearchKeyword.SetForeColor = System.Drawing.Color.Black
    Me.txtSearchKeyword.SetInputAutoComma = False
    Me.txtSearchKeyword.SetInputDecimalPoint = False
    Me.txtSearchKeyword.SetInputMinus = False
    Me.txtSearchKeyword.SetInputNumber = False
    Me.txtSearchKeyword.SetInputPlus = False
    Me.txtSearchKeyword.Size = New System.Drawing.Size(192, 25)
    Me.txtSearchKeyword.TabIndex = 15
    Me.txtSearchKeyword.TextDefault = "작업 내용"
    '
    'Label16
    '
    Me.Label16.BackColor = System.Drawing.Color.Transparent
    Me.Label16.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
    Me.Label16.ForeColor = System.Drawing.Color.DimGray
    Me.Label16.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.Label16.Location = New System.Drawing.Point(8, 32)
    Me.Label16.Name = "Label16"
    Me.Label16.Size = New System.Drawing.Size(800, 23)
    Me.Label16.TabIndex = 11
    Me.Label16.Text = "비타민CRM에 접속한 내역을 최대 3개월까지 조회할 수 있습니다."
    Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'Label33
    '
    Me.Label33.BackColor = System.Drawing.Color.Transparent
    Me.Label33.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
    Me.Label33.ForeColor = System.Drawing.Color.SteelBlue
    Me.Label33.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.Label33.Location = New System.Drawing.Point(8, 8)
    Me.Label33.Name = "Label33"
    Me.Label33.Size = New System.Drawing.Size(800, 23)
    Me.Label33.TabIndex = 10
    Me.Label33.Text = "접속 로그"
    Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'frmUserLoginLog
    '
    Me.ClientSize = New System.Drawing.Size(1024, 696)
    Me.Name = "frmUserLoginLog"
    Me.Text = "접속 로그"
    Me.pnlMain.ResumeLayout(False)
    Me.pnlMain.PerformLayout()
    CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ResumeLayout(False)

  End Sub

    Friend WithEvents cboUserName As RiverControl.RiverCombo
    Friend WithEvents dtpWorkDate As RiverControl.rcDateTermSearch
    Friend WithEvents RcDottedLine1 As RiverControl.rcDottedLine
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents btnKeywordSearch As RiverControl.RiverButton
    Friend WithEvents lvWorkLog As RiverControl.RiverLsitView
    Friend WithEvents ColumnHeader7 As ColumnHeader
    Friend WithEvents ColumnHeader1 As ColumnHeader
    Friend WithEvents ColumnHeader3 As ColumnHeader
    Friend WithEvents ColumnHeader8 As ColumnHeader
    Friend WithEvents ColumnHeader4 As ColumnHeader
    Friend WithEvents ColumnHeader5 As ColumnHeader
    Friend WithEvents ColumnHeader6 As ColumnHeader
    Friend WithEvents txtSearchKeyword As RiverControl.RiverTextBox
    Friend WithEvents Label16 As Label
    Friend WithEvents Label33 As Label
End Class
