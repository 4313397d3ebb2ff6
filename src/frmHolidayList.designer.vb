Imports RiverControl

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHolidayList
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHolidayList))
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.dtpHoliDate = New RiverControl.rcDateTermSearch()
        Me.RcDottedLine1 = New RiverControl.rcDottedLine()
        Me.lvHoliday = New RiverControl.RiverLsitView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.btnHoliRemove = New RiverControl.RiverButton()
        Me.btnHoliModify = New RiverControl.RiverButton()
        Me.btnHoliAdd = New RiverControl.RiverButton()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(480, 480)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(368, 480)
        Me.btnOk.Visible = False
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.btnHoliRemove)
        Me.pnlMain.Controls.Add(Me.btnHoliModify)
        Me.pnlMain.Controls.Add(Me.btnHoliAdd)
        Me.pnlMain.Controls.Add(Me.lvHoliday)
        Me.pnlMain.Controls.Add(Me.RcDottedLine1)
        Me.pnlMain.Controls.Add(Me.dtpHoliDate)
        Me.pnlMain.Controls.Add(Me.Label4)
        Me.pnlMain.Controls.Add(Me.Label3)
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Size = New System.Drawing.Size(576, 464)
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
        Me.Label14.TabIndex = 1
        Me.Label14.Text = "휴뮤일 설정"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "휴무일은 휴무일 알림 메시지 전송 및 외부 예약 페이지에서 예약 불가 날짜로 설정됩니다."
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label4.ForeColor = System.Drawing.Color.DimGray
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.Location = New System.Drawing.Point(8, 64)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(104, 24)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "기간"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'dtpHoliDate
        '
        Me.dtpHoliDate.BackColor = System.Drawing.Color.White
        Me.dtpHoliDate.fnSetFastDateView = True
        Me.dtpHoliDate.fnSetViewMode = RiverControl.rcDateTermSearch.ViewMode.DateTerm
        Me.dtpHoliDate.Location = New System.Drawing.Point(120, 64)
        Me.dtpHoliDate.Name = "dtpHoliDate"
        Me.dtpHoliDate.Size = New System.Drawing.Size(408, 25)
        Me.dtpHoliDate.TabIndex = 4
        '
        'RcDottedLine1
        '
        Me.RcDottedLine1.BackColor = System.Drawing.Color.Transparent
        Me.RcDottedLine1.BackgroundImage = CType(resources.GetObject("RcDottedLine1.BackgroundImage"), System.Drawing.Image)
        Me.RcDottedLine1.Location = New System.Drawing.Point(8, 96)
        Me.RcDottedLine1.Name = "RcDottedLine1"
        Me.RcDottedLine1.Size = New System.Drawing.Size(560, 9)
        Me.RcDottedLine1.TabIndex = 5
        Me.RcDottedLine1.TabStop = False
        '
        'lvHoliday
        '
        Me.lvHoliday.AllowColumnReorder = True
        Me.lvHoliday.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lvHoliday.AutoNoResult = False
        Me.lvHoliday.AutoSort = True
        Me.lvHoliday.AutoSortEndUpdate = True
        Me.lvHoliday.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4, Me.ColumnHeader5})
        Me.lvHoliday.fnSetColumnSizeSaveTF = True
        Me.lvHoliday.FullRowSelect = True
        Me.lvHoliday.GridLines = True
        Me.lvHoliday.HideSelection = False
        Me.lvHoliday.Location = New System.Drawing.Point(8, 112)
        Me.lvHoliday.Name = "lvHoliday"
        Me.lvHoliday.Size = New System.Drawing.Size(560, 312)
        Me.lvHoliday.TabIndex = 6
        Me.lvHoliday.UseCompatibleStateImageBehavior = False
        Me.lvHoliday.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "휴무명"
        Me.ColumnHeader1.Width = 150
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "휴무시작"
        Me.ColumnHeader2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader2.Width = 100
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "휴무종료"
        Me.ColumnHeader3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader3.Width = 100
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "휴무기간"
        Me.ColumnHeader4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader4.Width = 80
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "휴무알림"
        Me.ColumnHeader5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader5.Width = 80
        '
        'btnHoliRemove
        '
        Me.btnHoliRemove.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnHoliRemove.BackColor = System.Drawing.Color.White
        Me.btnHoliRemove.ForeColor = System.Drawing.Color.Black
        Me.btnHoliRemove.Location = New System.Drawing.Point(200, 432)
        Me.btnHoliRemove.Name = "btnHoliRemove"
        Me.btnHoliRemove.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Legacy
        Me.btnHoliRemove.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnHoliRemove.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnHoliRemove.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnHoliRemove.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnHoliRemove.SetImageXGap = 0
        Me.btnHoliRemove.SetImageYGap = 0
        Me.btnHoliRemove.SetLeftRounding = True
        Me.btnHoliRemove.SetOnOff = True
        Me.btnHoliRemove.SetRightRounding = True
        Me.btnHoliRemove.SetSubTextMode = False
        Me.btnHoliRemove.SetXGap = 0
        Me.btnHoliRemove.SetYGap = 0
        Me.btnHoliRemove.Size = New System.Drawing.Size(88, 24)
        Me.btnHoliRemove.TabIndex = 9
        Me.btnHoliRemove.Text = "삭제"
        Me.btnHoliRemove.UseVisualStyleBackColor = False
        '
        'btnHoliModify
        '
        Me.btnHoliModify.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnHoliModify.BackColor = System.Drawing.Color.White
        Me.btnHoliModify.ForeColor = System.Drawing.Color.Black
        Me.btnHoliModify.Location = New System.Drawing.Point(104, 432)
        Me.btnHoliModify.Name = "btnHoliModify"
        Me.btnHoliModify.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Legacy
        Me.btnHoliModify.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnHoliModify.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnHoliModify.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnHoliModify.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnHoliModify.SetImageXGap = 0
        Me.btnHoliModify.SetImageYGap = 0
        Me.btnHoliModify.SetLeftRounding = True
        Me.btnHoliModify.SetOnOff = True
        Me.btnHoliModify.SetRightRounding = True
        Me.btnHoliModify.SetSubTextMode = False
        Me.btnHoliModify.SetXGap = 0
        Me.btnHoliModify.SetYGap = 0
        Me.btnHoliModify.Size = New System.Drawing.Size(88, 24)
        Me.btnHoliModify.TabIndex = 8
        Me.btnHoliModify.Text = "수정"
        Me.btnHoliModify.UseVisualStyleBackColor = False
        '
        'btnHoliAdd
        '
        Me.btnHoliAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnHoliAdd.BackColor = System.Drawing.Color.White
        Me.btnHoliAdd.ForeColor = System.Drawing.Color.Black
        Me.btnHoliAdd.Location = New System.Drawing.Point(8, 432)
        Me.btnHoliAdd.Name = "btnHoliAdd"
        Me.btnHoliAdd.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Legacy
        Me.btnHoliAdd.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnHoliAdd.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnHoliAdd.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnHoliAdd.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnHoliAdd.SetImageXGap = 0
        Me.btnHoliAdd.SetImageYGap = 0
        Me.btnHoliAdd.SetLeftRounding = True
        Me.btnHoliAdd.SetOnOff = True
        Me.btnHoliAdd.SetRightRounding = True
        Me.btnHoliAdd.SetSubTextMode = False
        Me.btnHoliAdd.SetXGap = 0
        Me.btnHoliAdd.SetYGap = 0
        Me.btnHoliAdd.Size = New System.Drawing.Size(88, 24)
        Me.btnHoliAdd.TabIndex = 7
        Me.btnHoliAdd.Text = "추가"
        Me.btnHoliAdd.UseVisualStyleBackColor = False
        '
        'frmHolidayList
        '
        Me.ClientSize = New System.Drawing.Size(592, 520)
        Me.Name = "frmHolidayList"
        Me.Text = "휴무일 설정"
        Me.pnlMain.ResumeLayout(False)
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label14 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents dtpHoliDate As rcDateTermSearch
    Friend WithEvents RcDottedLine1 As rcDottedLine
    Friend WithEvents lvHoliday As RiverLsitView
    Friend WithEvents btnHoliRemove As RiverButton
    Friend WithEvents btnHoliModify As RiverButton
    Friend WithEvents btnHoliAdd As RiverButton
    Friend WithEvents ColumnHeader1 As ColumnHeader
    Friend WithEvents ColumnHeader2 As ColumnHeader
    Friend WithEvents ColumnHeader3 As ColumnHeader
    Friend WithEvents ColumnHeader4 As ColumnHeader
    Friend WithEvents ColumnHeader5 As ColumnHeader
End Class
