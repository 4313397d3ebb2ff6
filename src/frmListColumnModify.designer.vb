<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmListColumnModify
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
        Me.btnVisibleChange = New RiverControl.RiverButton()
        Me.btnOrderDown = New RiverControl.RiverButton()
        Me.btnOrderUp = New RiverControl.RiverButton()
        Me.lvListColumn = New RiverControl.RiverLsitView()
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader6 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.btnWidthChange = New RiverControl.RiverButton()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(392, 648)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(280, 648)
        Me.btnOk.Visible = False
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.btnWidthChange)
        Me.pnlMain.Controls.Add(Me.Label25)
        Me.pnlMain.Controls.Add(Me.btnVisibleChange)
        Me.pnlMain.Controls.Add(Me.btnOrderDown)
        Me.pnlMain.Controls.Add(Me.btnOrderUp)
        Me.pnlMain.Controls.Add(Me.lvListColumn)
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Size = New System.Drawing.Size(488, 632)
        '
        'btnVisibleChange
        '
        Me.btnVisibleChange.BackColor = System.Drawing.Color.White
        Me.btnVisibleChange.ForeColor = System.Drawing.Color.Black
        Me.btnVisibleChange.Location = New System.Drawing.Point(104, 600)
        Me.btnVisibleChange.Name = "btnVisibleChange"
        Me.btnVisibleChange.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.BT_KTPC
        Me.btnVisibleChange.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnVisibleChange.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnVisibleChange.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnVisibleChange.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnVisibleChange.SetImageXGap = 0
        Me.btnVisibleChange.SetImageYGap = 0
        Me.btnVisibleChange.SetLeftRounding = True
        Me.btnVisibleChange.SetOnOff = True
        Me.btnVisibleChange.SetRightRounding = True
        Me.btnVisibleChange.SetSubTextMode = False
        Me.btnVisibleChange.SetXGap = 0
        Me.btnVisibleChange.SetYGap = 0
        Me.btnVisibleChange.Size = New System.Drawing.Size(88, 24)
        Me.btnVisibleChange.TabIndex = 4
        Me.btnVisibleChange.Text = "표시 변경"
        Me.btnVisibleChange.UseVisualStyleBackColor = False
        '
        'btnOrderDown
        '
        Me.btnOrderDown.BackColor = System.Drawing.Color.White
        Me.btnOrderDown.ForeColor = System.Drawing.Color.Black
        Me.btnOrderDown.Image = My.Resources.Resources.arrow_down
        Me.btnOrderDown.Location = New System.Drawing.Point(448, 600)
        Me.btnOrderDown.Name = "btnOrderDown"
        Me.btnOrderDown.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.BT_KTPC
        Me.btnOrderDown.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnOrderDown.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnOrderDown.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnOrderDown.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnOrderDown.SetImageXGap = 0
        Me.btnOrderDown.SetImageYGap = 0
        Me.btnOrderDown.SetLeftRounding = True
        Me.btnOrderDown.SetOnOff = True
        Me.btnOrderDown.SetRightRounding = True
        Me.btnOrderDown.SetSubTextMode = False
        Me.btnOrderDown.SetXGap = 0
        Me.btnOrderDown.SetYGap = 0
        Me.btnOrderDown.Size = New System.Drawing.Size(32, 24)
        Me.btnOrderDown.TabIndex = 6
        Me.btnOrderDown.Text = " "
        Me.btnOrderDown.UseVisualStyleBackColor = False
        '
        'btnOrderUp
        '
        Me.btnOrderUp.BackColor = System.Drawing.Color.White
        Me.btnOrderUp.ForeColor = System.Drawing.Color.Black
        Me.btnOrderUp.Image = My.Resources.Resources.arrow_up
        Me.btnOrderUp.Location = New System.Drawing.Point(408, 600)
        Me.btnOrderUp.Name = "btnOrderUp"
        Me.btnOrderUp.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.BT_KTPC
        Me.btnOrderUp.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnOrderUp.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnOrderUp.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnOrderUp.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnOrderUp.SetImageXGap = 0
        Me.btnOrderUp.SetImageYGap = 0
        Me.btnOrderUp.SetLeftRounding = True
        Me.btnOrderUp.SetOnOff = True
        Me.btnOrderUp.SetRightRounding = True
        Me.btnOrderUp.SetSubTextMode = False
        Me.btnOrderUp.SetXGap = 0
        Me.btnOrderUp.SetYGap = 0
        Me.btnOrderUp.Size = New System.Drawing.Size(32, 24)
        Me.btnOrderUp.TabIndex = 5
        Me.btnOrderUp.Text = " "
        Me.btnOrderUp.UseVisualStyleBackColor = False
        '
        'lvListColumn
        '
        Me.lvListColumn.AllowColumnReorder = True
        Me.lvListColumn.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvListColumn.AutoNoResult = False
        Me.lvListColumn.AutoSort = True
        Me.lvListColumn.AutoSortEndUpdate = True
        Me.lvListColumn.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader4, Me.ColumnHeader1, Me.ColumnHeader5, Me.ColumnHeader6})
        Me.lvListColumn.fnSetColumnSizeSaveTF = True
        Me.lvListColumn.fnSetCopyTF = True
        Me.lvListColumn.fnSetDelTF = True
        Me.lvListColumn.fnUseFilterTF = False
        Me.lvListColumn.FullRowSelect = True
        Me.lvListColumn.GridLines = True
        Me.lvListColumn.HideSelection = False
        Me.lvListColumn.Location = New System.Drawing.Point(8, 64)
        Me.lvListColumn.Name = "lvListColumn"
        Me.lvListColumn.Size = New System.Drawing.Size(472, 528)
        Me.lvListColumn.TabIndex = 2
        Me.lvListColumn.UseCompatibleStateImageBehavior = False
        Me.lvListColumn.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "항목 이름"
        Me.ColumnHeader4.Width = 120
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "너비"
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "표시"
        Me.ColumnHeader5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "비고"
        Me.ColumnHeader6.Width = 200
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label14.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label14.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label14.Location = New System.Drawing.Point(8, 8)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(472, 23)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "리스트 항목 편집"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.DimGray
        Me.Label25.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label25.Location = New System.Drawing.Point(8, 32)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(472, 23)
        Me.Label25.TabIndex = 1
        Me.Label25.Text = "회원 정보 좌측 목록에 표시되는 정보와 순서를 설정합니다."
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnWidthChange
        '
        Me.btnWidthChange.BackColor = System.Drawing.Color.White
        Me.btnWidthChange.ForeColor = System.Drawing.Color.Black
        Me.btnWidthChange.Location = New System.Drawing.Point(8, 600)
        Me.btnWidthChange.Name = "btnWidthChange"
        Me.btnWidthChange.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.BT_KTPC
        Me.btnWidthChange.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnWidthChange.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnWidthChange.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnWidthChange.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnWidthChange.SetImageXGap = 0
        Me.btnWidthChange.SetImageYGap = 0
        Me.btnWidthChange.SetLeftRounding = True
        Me.btnWidthChange.SetOnOff = True
        Me.btnWidthChange.SetRightRounding = True
        Me.btnWidthChange.SetSubTextMode = False
        Me.btnWidthChange.SetXGap = 0
        Me.btnWidthChange.SetYGap = 0
        Me.btnWidthChange.Size = New System.Drawing.Size(88, 24)
        Me.btnWidthChange.TabIndex = 3
        Me.btnWidthChange.Text = "너비 변경"
        Me.btnWidthChange.UseVisualStyleBackColor = False
        '
        'frmListColumnModify
        '
        Me.ClientSize = New System.Drawing.Size(504, 688)
        Me.Name = "frmListColumnModify"
        Me.Text = "리스트 항목 편집"
        Me.pnlMain.ResumeLayout(False)
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnVisibleChange As RiverControl.RiverButton
    Friend WithEvents btnOrderDown As RiverControl.RiverButton
    Friend WithEvents btnOrderUp As RiverControl.RiverButton
    Friend WithEvents lvListColumn As RiverControl.RiverLsitView
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader6 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents btnWidthChange As RiverControl.RiverButton
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
End Class
