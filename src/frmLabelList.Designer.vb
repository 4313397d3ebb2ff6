<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLabelList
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
        Me.Label14 = New System.Windows.Forms.Label()
        Me.btnLabelRemove = New RiverControl.RiverButton()
        Me.btnLabelModify = New RiverControl.RiverButton()
        Me.btnLabelAdd = New RiverControl.RiverButton()
        Me.lvLabel = New RiverControl.RiverLsitView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(480, 344)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(368, 344)
        Me.btnOk.Visible = False
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.btnLabelRemove)
        Me.pnlMain.Controls.Add(Me.btnLabelModify)
        Me.pnlMain.Controls.Add(Me.btnLabelAdd)
        Me.pnlMain.Controls.Add(Me.lvLabel)
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Size = New System.Drawing.Size(576, 328)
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
        Me.Label14.Text = "라벨 설정"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnLabelRemove
        '
        Me.btnLabelRemove.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnLabelRemove.BackColor = System.Drawing.Color.White
        Me.btnLabelRemove.ForeColor = System.Drawing.Color.Black
        Me.btnLabelRemove.Location = New System.Drawing.Point(200, 296)
        Me.btnLabelRemove.Name = "btnLabelRemove"
        Me.btnLabelRemove.SetButtonStyle = 6
        Me.btnLabelRemove.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnLabelRemove.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnLabelRemove.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnLabelRemove.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnLabelRemove.SetImageXGap = 0
        Me.btnLabelRemove.SetImageYGap = 0
        Me.btnLabelRemove.SetOnOff = True
        Me.btnLabelRemove.SetSubTextMode = False
        Me.btnLabelRemove.SetXGap = 0
        Me.btnLabelRemove.SetYGap = 0
        Me.btnLabelRemove.Size = New System.Drawing.Size(88, 24)
        Me.btnLabelRemove.TabIndex = 4
        Me.btnLabelRemove.Text = "삭제"
        Me.btnLabelRemove.UseVisualStyleBackColor = False
        '
        'btnLabelModify
        '
        Me.btnLabelModify.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnLabelModify.BackColor = System.Drawing.Color.White
        Me.btnLabelModify.ForeColor = System.Drawing.Color.Black
        Me.btnLabelModify.Location = New System.Drawing.Point(104, 296)
        Me.btnLabelModify.Name = "btnLabelModify"
        Me.btnLabelModify.SetButtonStyle = 6
        Me.btnLabelModify.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnLabelModify.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnLabelModify.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnLabelModify.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnLabelModify.SetImageXGap = 0
        Me.btnLabelModify.SetImageYGap = 0
        Me.btnLabelModify.SetOnOff = True
        Me.btnLabelModify.SetSubTextMode = False
        Me.btnLabelModify.SetXGap = 0
        Me.btnLabelModify.SetYGap = 0
        Me.btnLabelModify.Size = New System.Drawing.Size(88, 24)
        Me.btnLabelModify.TabIndex = 3
        Me.btnLabelModify.Text = "수정"
        Me.btnLabelModify.UseVisualStyleBackColor = False
        '
        'btnLabelAdd
        '
        Me.btnLabelAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnLabelAdd.BackColor = System.Drawing.Color.White
        Me.btnLabelAdd.ForeColor = System.Drawing.Color.Black
        Me.btnLabelAdd.Location = New System.Drawing.Point(8, 296)
        Me.btnLabelAdd.Name = "btnLabelAdd"
        Me.btnLabelAdd.SetButtonStyle = 6
        Me.btnLabelAdd.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnLabelAdd.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnLabelAdd.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnLabelAdd.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnLabelAdd.SetImageXGap = 0
        Me.btnLabelAdd.SetImageYGap = 0
        Me.btnLabelAdd.SetOnOff = True
        Me.btnLabelAdd.SetSubTextMode = False
        Me.btnLabelAdd.SetXGap = 0
        Me.btnLabelAdd.SetYGap = 0
        Me.btnLabelAdd.Size = New System.Drawing.Size(88, 24)
        Me.btnLabelAdd.TabIndex = 2
        Me.btnLabelAdd.Text = "추가"
        Me.btnLabelAdd.UseVisualStyleBackColor = False
        '
        'lvLabel
        '
        Me.lvLabel.AllowColumnReorder = True
        Me.lvLabel.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvLabel.AutoSort = True
        Me.lvLabel.AutoSortEndUpdate = True
        Me.lvLabel.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3})
        Me.lvLabel.fnSetColumnSizeSaveTF = True
        Me.lvLabel.FullRowSelect = True
        Me.lvLabel.GridLines = True
        Me.lvLabel.HideSelection = False
        Me.lvLabel.Location = New System.Drawing.Point(8, 40)
        Me.lvLabel.Name = "lvLabel"
        Me.lvLabel.Size = New System.Drawing.Size(560, 248)
        Me.lvLabel.TabIndex = 1
        Me.lvLabel.UseCompatibleStateImageBehavior = False
        Me.lvLabel.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "라벨명"
        Me.ColumnHeader1.Width = 150
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "라벨 수"
        Me.ColumnHeader2.Width = 150
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "라벨 크기"
        Me.ColumnHeader3.Width = 150
        '
        'frmLabelList
        '
        Me.ClientSize = New System.Drawing.Size(592, 384)
        Me.Name = "frmLabelList"
        Me.Text = "라벨 설정"
        Me.pnlMain.ResumeLayout(False)
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label14 As Label
    Friend WithEvents btnLabelRemove As RiverControl.RiverButton
    Friend WithEvents btnLabelModify As RiverControl.RiverButton
    Friend WithEvents btnLabelAdd As RiverControl.RiverButton
    Friend WithEvents lvLabel As RiverControl.RiverLsitView
    Friend WithEvents ColumnHeader1 As ColumnHeader
    Friend WithEvents ColumnHeader2 As ColumnHeader
    Friend WithEvents ColumnHeader3 As ColumnHeader
End Class
