<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBoardCategoryList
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBoardCategoryList))
        Me.btnCategoryDown = New RiverControl.RiverButton()
        Me.btnCategoryUp = New RiverControl.RiverButton()
        Me.btnCategoryRemove = New RiverControl.RiverButton()
        Me.btnCategoryModify = New RiverControl.RiverButton()
        Me.btnCategoryAdd = New RiverControl.RiverButton()
        Me.lvBoardCategory = New RiverControl.RiverLsitView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Label14 = New System.Windows.Forms.Label()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(360, 400)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(248, 400)
        Me.btnOk.Visible = False
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.btnCategoryDown)
        Me.pnlMain.Controls.Add(Me.btnCategoryUp)
        Me.pnlMain.Controls.Add(Me.btnCategoryRemove)
        Me.pnlMain.Controls.Add(Me.btnCategoryModify)
        Me.pnlMain.Controls.Add(Me.btnCategoryAdd)
        Me.pnlMain.Controls.Add(Me.lvBoardCategory)
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Size = New System.Drawing.Size(456, 384)
        '
        'btnCategoryDown
        '
        Me.btnCategoryDown.ForeColor = System.Drawing.Color.Black
        Me.btnCategoryDown.Image = CType(resources.GetObject("btnCategoryDown.Image"), System.Drawing.Image)
        Me.btnCategoryDown.Location = New System.Drawing.Point(416, 352)
        Me.btnCategoryDown.Name = "btnCategoryDown"
        Me.btnCategoryDown.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Gray
        Me.btnCategoryDown.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnCategoryDown.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnCategoryDown.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnCategoryDown.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnCategoryDown.SetImageXGap = 0
        Me.btnCategoryDown.SetImageYGap = 0
        Me.btnCategoryDown.SetLeftRounding = True
        Me.btnCategoryDown.SetOnOff = True
        Me.btnCategoryDown.SetRightRounding = True
        Me.btnCategoryDown.SetSubTextMode = False
        Me.btnCategoryDown.SetXGap = 0
        Me.btnCategoryDown.SetYGap = 0
        Me.btnCategoryDown.Size = New System.Drawing.Size(32, 24)
        Me.btnCategoryDown.TabIndex = 6
        Me.btnCategoryDown.Text = " "
        Me.btnCategoryDown.UseVisualStyleBackColor = True
        '
        'btnCategoryUp
        '
        Me.btnCategoryUp.ForeColor = System.Drawing.Color.Black
        Me.btnCategoryUp.Image = CType(resources.GetObject("btnCategoryUp.Image"), System.Drawing.Image)
        Me.btnCategoryUp.Location = New System.Drawing.Point(376, 352)
        Me.btnCategoryUp.Name = "btnCategoryUp"
        Me.btnCategoryUp.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Gray
        Me.btnCategoryUp.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnCategoryUp.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnCategoryUp.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnCategoryUp.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnCategoryUp.SetImageXGap = 0
        Me.btnCategoryUp.SetImageYGap = 0
        Me.btnCategoryUp.SetLeftRounding = True
        Me.btnCategoryUp.SetOnOff = True
        Me.btnCategoryUp.SetRightRounding = True
        Me.btnCategoryUp.SetSubTextMode = False
        Me.btnCategoryUp.SetXGap = 0
        Me.btnCategoryUp.SetYGap = 0
        Me.btnCategoryUp.Size = New System.Drawing.Size(32, 24)
        Me.btnCategoryUp.TabIndex = 5
        Me.btnCategoryUp.Text = " "
        Me.btnCategoryUp.UseVisualStyleBackColor = True
        '
        'btnCategoryRemove
        '
        Me.btnCategoryRemove.BackColor = System.Drawing.Color.White
        Me.btnCategoryRemove.ForeColor = System.Drawing.Color.Black
        Me.btnCategoryRemove.Location = New System.Drawing.Point(200, 352)
        Me.btnCategoryRemove.Name = "btnCategoryRemove"
        Me.btnCategoryRemove.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Gray
        Me.btnCategoryRemove.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnCategoryRemove.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnCategoryRemove.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnCategoryRemove.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnCategoryRemove.SetImageXGap = 0
        Me.btnCategoryRemove.SetImageYGap = 0
        Me.btnCategoryRemove.SetLeftRounding = True
        Me.btnCategoryRemove.SetOnOff = True
        Me.btnCategoryRemove.SetRightRounding = True
        Me.btnCategoryRemove.SetSubTextMode = False
        Me.btnCategoryRemove.SetXGap = 0
        Me.btnCategoryRemove.SetYGap = 0
        Me.btnCategoryRemove.Size = New System.Drawing.Size(88, 24)
        Me.btnCategoryRemove.TabIndex = 4
        Me.btnCategoryRemove.Text = "삭제"
        Me.btnCategoryRemove.UseVisualStyleBackColor = False
        '
        'btnCategoryModify
        '
        Me.btnCategoryModify.BackColor = System.Drawing.Color.White
        Me.btnCategoryModify.ForeColor = System.Drawing.Color.Black
        Me.btnCategoryModify.Location = New System.Drawing.Point(104, 352)
        Me.btnCategoryModify.Name = "btnCategoryModify"
        Me.btnCategoryModify.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Gray
        Me.btnCategoryModify.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnCategoryModify.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnCategoryModify.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnCategoryModify.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnCategoryModify.SetImageXGap = 0
        Me.btnCategoryModify.SetImageYGap = 0
        Me.btnCategoryModify.SetLeftRounding = True
        Me.btnCategoryModify.SetOnOff = True
        Me.btnCategoryModify.SetRightRounding = True
        Me.btnCategoryModify.SetSubTextMode = False
        Me.btnCategoryModify.SetXGap = 0
        Me.btnCategoryModify.SetYGap = 0
        Me.btnCategoryModify.Size = New System.Drawing.Size(88, 24)
        Me.btnCategoryModify.TabIndex = 3
        Me.btnCategoryModify.Text = "수정"
        Me.btnCategoryModify.UseVisualStyleBackColor = False
        '
        'btnCategoryAdd
        '
        Me.btnCategoryAdd.BackColor = System.Drawing.Color.White
        Me.btnCategoryAdd.ForeColor = System.Drawing.Color.Black
        Me.btnCategoryAdd.Location = New System.Drawing.Point(8, 352)
        Me.btnCategoryAdd.Name = "btnCategoryAdd"
        Me.btnCategoryAdd.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Gray
        Me.btnCategoryAdd.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnCategoryAdd.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnCategoryAdd.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnCategoryAdd.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnCategoryAdd.SetImageXGap = 0
        Me.btnCategoryAdd.SetImageYGap = 0
        Me.btnCategoryAdd.SetLeftRounding = True
        Me.btnCategoryAdd.SetOnOff = True
        Me.btnCategoryAdd.SetRightRounding = True
        Me.btnCategoryAdd.SetSubTextMode = False
        Me.btnCategoryAdd.SetXGap = 0
        Me.btnCategoryAdd.SetYGap = 0
        Me.btnCategoryAdd.Size = New System.Drawing.Size(88, 24)
        Me.btnCategoryAdd.TabIndex = 2
        Me.btnCategoryAdd.Text = "추가"
        Me.btnCategoryAdd.UseVisualStyleBackColor = False
        '
        'lvBoardCategory
        '
        Me.lvBoardCategory.AllowColumnReorder = True
        Me.lvBoardCategory.AutoNoResult = False
        Me.lvBoardCategory.AutoSort = True
        Me.lvBoardCategory.AutoSortEndUpdate = True
        Me.lvBoardCategory.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1})
        Me.lvBoardCategory.fnSetColumnSizeSaveTF = True
        Me.lvBoardCategory.FullRowSelect = True
        Me.lvBoardCategory.GridLines = True
        Me.lvBoardCategory.HideSelection = False
        Me.lvBoardCategory.Location = New System.Drawing.Point(8, 40)
        Me.lvBoardCategory.Name = "lvBoardCategory"
        Me.lvBoardCategory.Size = New System.Drawing.Size(440, 304)
        Me.lvBoardCategory.TabIndex = 1
        Me.lvBoardCategory.UseCompatibleStateImageBehavior = False
        Me.lvBoardCategory.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "게시판"
        Me.ColumnHeader1.Width = 300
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
        Me.Label14.Text = "게시판 설정"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmBoardCategoryList
        '
        Me.ClientSize = New System.Drawing.Size(472, 440)
        Me.Name = "frmBoardCategoryList"
        Me.Text = "게시판 설정"
        Me.pnlMain.ResumeLayout(False)
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnCategoryDown As RiverControl.RiverButton
    Friend WithEvents btnCategoryUp As RiverControl.RiverButton
    Friend WithEvents btnCategoryRemove As RiverControl.RiverButton
    Friend WithEvents btnCategoryModify As RiverControl.RiverButton
    Friend WithEvents btnCategoryAdd As RiverControl.RiverButton
    Friend WithEvents lvBoardCategory As RiverControl.RiverLsitView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Label14 As System.Windows.Forms.Label
End Class
