<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmReserveCloseList
    Inherits RenriLia.frm00ShowDialog

    'Form은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmReserveCloseList))
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.btnCloseRemove = New RiverControl.RiverButton()
        Me.btnCloseAdd = New RiverControl.RiverButton()
        Me.lvReserveClose = New RiverControl.RiverLsitView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader6 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.RcDottedLine1 = New RiverControl.rcDottedLine()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.dtpCloseDate = New RiverControl.rcDateTermSearch()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(712, 480)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(600, 480)
        Me.btnOk.Visible = False
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.dtpCloseDate)
        Me.pnlMain.Controls.Add(Me.Label16)
        Me.pnlMain.Controls.Add(Me.RcDottedLine1)
        Me.pnlMain.Controls.Add(Me.btnCloseRemove)
        Me.pnlMain.Controls.Add(Me.btnCloseAdd)
        Me.pnlMain.Controls.Add(Me.lvReserveClose)
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Controls.Add(Me.Label25)
        Me.pnlMain.Size = New System.Drawing.Size(808, 464)
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.DimGray
        Me.Label25.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label25.Location = New System.Drawing.Point(8, 32)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(608, 23)
        Me.Label25.TabIndex = 40
        Me.Label25.Text = "특정 일시에 예약을 할 수 없도록 등록할 수 있습니다."
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label14.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label14.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label14.Location = New System.Drawing.Point(8, 8)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(608, 23)
        Me.Label14.TabIndex = 41
        Me.Label14.Text = "예약 불가 호실 설정"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnCloseRemove
        '
        Me.btnCloseRemove.BackColor = System.Drawing.Color.White
        Me.btnCloseRemove.ForeColor = System.Drawing.Color.Black
        Me.btnCloseRemove.Location = New System.Drawing.Point(104, 432)
        Me.btnCloseRemove.Name = "btnCloseRemove"
        Me.btnCloseRemove.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle._style_04_Basic
        Me.btnCloseRemove.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnCloseRemove.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnCloseRemove.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnCloseRemove.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnCloseRemove.SetFocusMark = True
        Me.btnCloseRemove.SetImageXGap = 0
        Me.btnCloseRemove.SetImageYGap = 0
        Me.btnCloseRemove.SetLeftRounding = True
        Me.btnCloseRemove.SetOnOff = True
        Me.btnCloseRemove.SetRightRounding = True
        Me.btnCloseRemove.SetSubTextMode = False
        Me.btnCloseRemove.SetXGap = 0
        Me.btnCloseRemove.SetYGap = 0
        Me.btnCloseRemove.Size = New System.Drawing.Size(88, 24)
        Me.btnCloseRemove.TabIndex = 45
        Me.btnCloseRemove.Text = "삭제"
        Me.btnCloseRemove.UseVisualStyleBackColor = False
        '
        'btnCloseAdd
        '
        Me.btnCloseAdd.BackColor = System.Drawing.Color.White
        Me.btnCloseAdd.ForeColor = System.Drawing.Color.Black
        Me.btnCloseAdd.Location = New System.Drawing.Point(8, 432)
        Me.btnCloseAdd.Name = "btnCloseAdd"
        Me.btnCloseAdd.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle._style_04_Basic
        Me.btnCloseAdd.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnCloseAdd.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnCloseAdd.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnCloseAdd.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnCloseAdd.SetFocusMark = True
        Me.btnCloseAdd.SetImageXGap = 0
        Me.btnCloseAdd.SetImageYGap = 0
        Me.btnCloseAdd.SetLeftRounding = True
        Me.btnCloseAdd.SetOnOff = True
        Me.btnCloseAdd.SetRightRounding = True
        Me.btnCloseAdd.SetSubTextMode = False
        Me.btnCloseAdd.SetXGap = 0
        Me.btnCloseAdd.SetYGap = 0
        Me.btnCloseAdd.Size = New System.Drawing.Size(88, 24)
        Me.btnCloseAdd.TabIndex = 43
        Me.btnCloseAdd.Text = "추가"
        Me.btnCloseAdd.UseVisualStyleBackColor = False
        '
        'lvReserveClose
        '
        Me.lvReserveClose.AllowColumnReorder = True
        Me.lvReserveClose.AutoNoResult = False
        Me.lvReserveClose.AutoSort = True
        Me.lvReserveClose.AutoSortEndUpdate = True
        Me.lvReserveClose.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader6, Me.ColumnHeader4, Me.ColumnHeader5})
        Me.lvReserveClose.fnSetColumnSizeSaveTF = True
        Me.lvReserveClose.fnSetCopyTF = True
        Me.lvReserveClose.fnSetDelTF = True
        Me.lvReserveClose.fnUseFilterTF = False
        Me.lvReserveClose.FullRowSelect = True
        Me.lvReserveClose.GridLines = True
        Me.lvReserveClose.HideSelection = False
        Me.lvReserveClose.Location = New System.Drawing.Point(8, 112)
        Me.lvReserveClose.Name = "lvReserveClose"
        Me.lvReserveClose.Size = New System.Drawing.Size(792, 312)
        Me.lvReserveClose.TabIndex = 42
        Me.lvReserveClose.UseCompatibleStateImageBehavior = False
        Me.lvReserveClose.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "예약불가"
        Me.ColumnHeader1.Width = 120
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "시간"
        Me.ColumnHeader2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader2.Width = 120
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "구분"
        Me.ColumnHeader3.Width = 80
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "항목"
        Me.ColumnHeader6.Width = 100
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "등록 메모"
        Me.ColumnHeader4.Width = 200
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "등록일자"
        Me.ColumnHeader5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader5.Width = 100
        '
        'RcDottedLine1
        '
        Me.RcDottedLine1.BackColor = System.Drawing.Color.Transparent
        Me.RcDottedLine1.BackgroundImage = CType(resources.GetObject("RcDottedLine1.BackgroundImage"), System.Drawing.Image)
        Me.RcDottedLine1.Location = New System.Drawing.Point(8, 96)
        Me.RcDottedLine1.Name = "RcDottedLine1"
        Me.RcDottedLine1.Size = New System.Drawing.Size(792, 9)
        Me.RcDottedLine1.TabIndex = 46
        Me.RcDottedLine1.TabStop = False
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label16.ForeColor = System.Drawing.Color.DimGray
        Me.Label16.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label16.Location = New System.Drawing.Point(8, 64)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(104, 24)
        Me.Label16.TabIndex = 47
        Me.Label16.Text = "검색기간"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'dtpCloseDate
        '
        Me.dtpCloseDate.BackColor = System.Drawing.Color.White
        Me.dtpCloseDate.fnSetFastDateView = True
        Me.dtpCloseDate.fnSetViewMode = RiverControl.rcDateTermSearch.ViewMode.MONTH
        Me.dtpCloseDate.Location = New System.Drawing.Point(120, 64)
        Me.dtpCloseDate.Name = "dtpCloseDate"
        Me.dtpCloseDate.Size = New System.Drawing.Size(352, 25)
        Me.dtpCloseDate.TabIndex = 48
        '
        'frmReserveCloseList
        '
        Me.ClientSize = New System.Drawing.Size(824, 520)
        Me.Name = "frmReserveCloseList"
        Me.Text = "예약 불가 호실 설정"
        Me.pnlMain.ResumeLayout(False)
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label25 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents btnCloseRemove As RiverControl.RiverButton
    Friend WithEvents btnCloseAdd As RiverControl.RiverButton
    Friend WithEvents lvReserveClose As RiverControl.RiverLsitView
    Friend WithEvents RcDottedLine1 As RiverControl.rcDottedLine
    Friend WithEvents Label16 As Label
    Friend WithEvents dtpCloseDate As RiverControl.rcDateTermSearch
    Friend WithEvents ColumnHeader1 As ColumnHeader
    Friend WithEvents ColumnHeader2 As ColumnHeader
    Friend WithEvents ColumnHeader3 As ColumnHeader
    Friend WithEvents ColumnHeader4 As ColumnHeader
    Friend WithEvents ColumnHeader5 As ColumnHeader
    Friend WithEvents ColumnHeader6 As ColumnHeader
End Class
