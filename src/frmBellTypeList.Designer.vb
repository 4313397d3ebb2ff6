<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBellTypeList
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
        Me.btnBellTypeRemove = New RiverControl.RiverButton()
        Me.btnBellTypeModify = New RiverControl.RiverButton()
        Me.btnBellTypeAdd = New RiverControl.RiverButton()
        Me.lvBellType = New RiverControl.RiverLsitView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Label14 = New System.Windows.Forms.Label()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(432, 344)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(320, 344)
        Me.btnOk.Visible = False
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.btnBellTypeRemove)
        Me.pnlMain.Controls.Add(Me.btnBellTypeModify)
        Me.pnlMain.Controls.Add(Me.btnBellTypeAdd)
        Me.pnlMain.Controls.Add(Me.lvBellType)
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Size = New System.Drawing.Size(528, 328)
        '
        'btnBellTypeRemove
        '
        Me.btnBellTypeRemove.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnBellTypeRemove.BackColor = System.Drawing.Color.White
        Me.btnBellTypeRemove.ForeColor = System.Drawing.Color.Black
        Me.btnBellTypeRemove.Location = New System.Drawing.Point(200, 296)
        Me.btnBellTypeRemove.Name = "btnBellTypeRemove"
        Me.btnBellTypeRemove.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.White
        Me.btnBellTypeRemove.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnBellTypeRemove.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnBellTypeRemove.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnBellTypeRemove.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnBellTypeRemove.SetImageXGap = 0
        Me.btnBellTypeRemove.SetImageYGap = 0
        Me.btnBellTypeRemove.SetOnOff = True
        Me.btnBellTypeRemove.SetSubTextMode = False
        Me.btnBellTypeRemove.SetXGap = 0
        Me.btnBellTypeRemove.SetYGap = 0
        Me.btnBellTypeRemove.Size = New System.Drawing.Size(88, 24)
        Me.btnBellTypeRemove.TabIndex = 4
        Me.btnBellTypeRemove.Text = "삭제"
        Me.btnBellTypeRemove.UseVisualStyleBackColor = False
        '
        'btnBellTypeModify
        '
        Me.btnBellTypeModify.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnBellTypeModify.BackColor = System.Drawing.Color.White
        Me.btnBellTypeModify.ForeColor = System.Drawing.Color.Black
        Me.btnBellTypeModify.Location = New System.Drawing.Point(104, 296)
        Me.btnBellTypeModify.Name = "btnBellTypeModify"
        Me.btnBellTypeModify.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.White
        Me.btnBellTypeModify.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnBellTypeModify.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnBellTypeModify.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnBellTypeModify.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnBellTypeModify.SetImageXGap = 0
        Me.btnBellTypeModify.SetImageYGap = 0
        Me.btnBellTypeModify.SetOnOff = True
        Me.btnBellTypeModify.SetSubTextMode = False
        Me.btnBellTypeModify.SetXGap = 0
        Me.btnBellTypeModify.SetYGap = 0
        Me.btnBellTypeModify.Size = New System.Drawing.Size(88, 24)
        Me.btnBellTypeModify.TabIndex = 3
        Me.btnBellTypeModify.Text = "수정"
        Me.btnBellTypeModify.UseVisualStyleBackColor = False
        '
        'btnBellTypeAdd
        '
        Me.btnBellTypeAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnBellTypeAdd.BackColor = System.Drawing.Color.White
        Me.btnBellTypeAdd.ForeColor = System.Drawing.Color.Black
        Me.btnBellTypeAdd.Location = New System.Drawing.Point(8, 296)
        Me.btnBellTypeAdd.Name = "btnBellTypeAdd"
        Me.btnBellTypeAdd.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.White
        Me.btnBellTypeAdd.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnBellTypeAdd.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnBellTypeAdd.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnBellTypeAdd.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnBellTypeAdd.SetImageXGap = 0
        Me.btnBellTypeAdd.SetImageYGap = 0
        Me.btnBellTypeAdd.SetOnOff = True
        Me.btnBellTypeAdd.SetSubTextMode = False
        Me.btnBellTypeAdd.SetXGap = 0
        Me.btnBellTypeAdd.SetYGap = 0
        Me.btnBellTypeAdd.Size = New System.Drawing.Size(88, 24)
        Me.btnBellTypeAdd.TabIndex = 2
        Me.btnBellTypeAdd.Text = "추가"
        Me.btnBellTypeAdd.UseVisualStyleBackColor = False
        '
        'lvBellType
        '
        Me.lvBellType.AllowColumnReorder = True
        Me.lvBellType.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvBellType.AutoSort = True
        Me.lvBellType.AutoSortEndUpdate = True
        Me.lvBellType.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2})
        Me.lvBellType.fnSetColumnSizeSaveTF = True
        Me.lvBellType.FullRowSelect = True
        Me.lvBellType.GridLines = True
        Me.lvBellType.HideSelection = False
        Me.lvBellType.Location = New System.Drawing.Point(8, 40)
        Me.lvBellType.Name = "lvBellType"
        Me.lvBellType.Size = New System.Drawing.Size(512, 248)
        Me.lvBellType.TabIndex = 1
        Me.lvBellType.UseCompatibleStateImageBehavior = False
        Me.lvBellType.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "벨소리명"
        Me.ColumnHeader1.Width = 300
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "유효성"
        Me.ColumnHeader2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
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
        Me.Label14.Text = "벨소리 설정"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmBellTypeList
        '
        Me.ClientSize = New System.Drawing.Size(544, 384)
        Me.Name = "frmBellTypeList"
        Me.Text = "벨소리 설정"
        Me.pnlMain.ResumeLayout(False)
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents btnBellTypeRemove As RiverControl.RiverButton
    Friend WithEvents btnBellTypeModify As RiverControl.RiverButton
    Friend WithEvents btnBellTypeAdd As RiverControl.RiverButton
    Friend WithEvents lvBellType As RiverControl.RiverLsitView
    Friend WithEvents ColumnHeader1 As ColumnHeader
    Friend WithEvents Label14 As Label
    Friend WithEvents ColumnHeader2 As ColumnHeader
End Class
