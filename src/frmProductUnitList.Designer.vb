<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmProductUnitList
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmProductUnitList))
        Me.btnUnitDown = New RiverControl.RiverButton()
        Me.btnUnitUp = New RiverControl.RiverButton()
        Me.btnUnitRemove = New RiverControl.RiverButton()
        Me.btnUnitModify = New RiverControl.RiverButton()
        Me.btnUnitAdd = New RiverControl.RiverButton()
        Me.lvUnit = New RiverControl.RiverLsitView()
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
        Me.pnlMain.Controls.Add(Me.btnUnitDown)
        Me.pnlMain.Controls.Add(Me.btnUnitUp)
        Me.pnlMain.Controls.Add(Me.btnUnitRemove)
        Me.pnlMain.Controls.Add(Me.btnUnitModify)
        Me.pnlMain.Controls.Add(Me.btnUnitAdd)
        Me.pnlMain.Controls.Add(Me.lvUnit)
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Size = New System.Drawing.Size(456, 384)
        '
        'btnUnitDown
        '
        Me.btnUnitDown.ForeColor = System.Drawing.Color.Black
        Me.btnUnitDown.Image = CType(resources.GetObject("btnUnitDown.Image"), System.Drawing.Image)
        Me.btnUnitDown.Location = New System.Drawing.Point(416, 352)
        Me.btnUnitDown.Name = "btnUnitDown"
        Me.btnUnitDown.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Green
        Me.btnUnitDown.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnUnitDown.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnUnitDown.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnUnitDown.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnUnitDown.SetImageXGap = 0
        Me.btnUnitDown.SetImageYGap = 0
        Me.btnUnitDown.SetOnOff = True
        Me.btnUnitDown.SetSubTextMode = False
        Me.btnUnitDown.SetXGap = 0
        Me.btnUnitDown.SetYGap = 0
        Me.btnUnitDown.Size = New System.Drawing.Size(32, 24)
        Me.btnUnitDown.TabIndex = 13
        Me.btnUnitDown.Text = " "
        Me.btnUnitDown.UseVisualStyleBackColor = True
        '
        'btnUnitUp
        '
        Me.btnUnitUp.ForeColor = System.Drawing.Color.Black
        Me.btnUnitUp.Image = CType(resources.GetObject("btnUnitUp.Image"), System.Drawing.Image)
        Me.btnUnitUp.Location = New System.Drawing.Point(376, 352)
        Me.btnUnitUp.Name = "btnUnitUp"
        Me.btnUnitUp.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Green
        Me.btnUnitUp.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnUnitUp.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnUnitUp.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnUnitUp.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnUnitUp.SetImageXGap = 0
        Me.btnUnitUp.SetImageYGap = 0
        Me.btnUnitUp.SetOnOff = True
        Me.btnUnitUp.SetSubTextMode = False
        Me.btnUnitUp.SetXGap = 0
        Me.btnUnitUp.SetYGap = 0
        Me.btnUnitUp.Size = New System.Drawing.Size(32, 24)
        Me.btnUnitUp.TabIndex = 12
        Me.btnUnitUp.Text = " "
        Me.btnUnitUp.UseVisualStyleBackColor = True
        '
        'btnUnitRemove
        '
        Me.btnUnitRemove.BackColor = System.Drawing.Color.White
        Me.btnUnitRemove.ForeColor = System.Drawing.Color.Black
        Me.btnUnitRemove.Location = New System.Drawing.Point(200, 352)
        Me.btnUnitRemove.Name = "btnUnitRemove"
        Me.btnUnitRemove.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Green
        Me.btnUnitRemove.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnUnitRemove.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnUnitRemove.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnUnitRemove.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnUnitRemove.SetImageXGap = 0
        Me.btnUnitRemove.SetImageYGap = 0
        Me.btnUnitRemove.SetOnOff = True
        Me.btnUnitRemove.SetSubTextMode = False
        Me.btnUnitRemove.SetXGap = 0
        Me.btnUnitRemove.SetYGap = 0
        Me.btnUnitRemove.Size = New System.Drawing.Size(88, 24)
        Me.btnUnitRemove.TabIndex = 11
        Me.btnUnitRemove.Text = "삭제"
        Me.btnUnitRemove.UseVisualStyleBackColor = False
        '
        'btnUnitModify
        '
        Me.btnUnitModify.BackColor = System.Drawing.Color.White
        Me.btnUnitModify.ForeColor = System.Drawing.Color.Black
        Me.btnUnitModify.Location = New System.Drawing.Point(104, 352)
        Me.btnUnitModify.Name = "btnUnitModify"
        Me.btnUnitModify.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Green
        Me.btnUnitModify.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnUnitModify.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnUnitModify.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnUnitModify.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnUnitModify.SetImageXGap = 0
        Me.btnUnitModify.SetImageYGap = 0
        Me.btnUnitModify.SetOnOff = True
        Me.btnUnitModify.SetSubTextMode = False
        Me.btnUnitModify.SetXGap = 0
        Me.btnUnitModify.SetYGap = 0
        Me.btnUnitModify.Size = New System.Drawing.Size(88, 24)
        Me.btnUnitModify.TabIndex = 10
        Me.btnUnitModify.Text = "수정"
        Me.btnUnitModify.UseVisualStyleBackColor = False
        '
        'btnUnitAdd
        '
        Me.btnUnitAdd.BackColor = System.Drawing.Color.White
        Me.btnUnitAdd.ForeColor = System.Drawing.Color.Black
        Me.btnUnitAdd.Location = New System.Drawing.Point(8, 352)
        Me.btnUnitAdd.Name = "btnUnitAdd"
        Me.btnUnitAdd.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Green
        Me.btnUnitAdd.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnUnitAdd.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnUnitAdd.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnUnitAdd.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnUnitAdd.SetImageXGap = 0
        Me.btnUnitAdd.SetImageYGap = 0
        Me.btnUnitAdd.SetOnOff = True
        Me.btnUnitAdd.SetSubTextMode = False
        Me.btnUnitAdd.SetXGap = 0
        Me.btnUnitAdd.SetYGap = 0
        Me.btnUnitAdd.Size = New System.Drawing.Size(88, 24)
        Me.btnUnitAdd.TabIndex = 9
        Me.btnUnitAdd.Text = "추가"
        Me.btnUnitAdd.UseVisualStyleBackColor = False
        '
        'lvUnit
        '
        Me.lvUnit.AllowColumnReorder = True
        Me.lvUnit.AutoSort = True
        Me.lvUnit.AutoSortEndUpdate = True
        Me.lvUnit.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1})
        Me.lvUnit.fnSetColumnSizeSaveTF = True
        Me.lvUnit.FullRowSelect = True
        Me.lvUnit.GridLines = True
        Me.lvUnit.HideSelection = False
        Me.lvUnit.Location = New System.Drawing.Point(8, 40)
        Me.lvUnit.Name = "lvUnit"
        Me.lvUnit.Size = New System.Drawing.Size(440, 304)
        Me.lvUnit.TabIndex = 8
        Me.lvUnit.UseCompatibleStateImageBehavior = False
        Me.lvUnit.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "단위명"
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
        Me.Label14.TabIndex = 7
        Me.Label14.Text = "단위 관리"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmProductUnitList
        '
        Me.ClientSize = New System.Drawing.Size(472, 440)
        Me.Name = "frmProductUnitList"
        Me.Text = "단위 관리"
        Me.pnlMain.ResumeLayout(False)
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents btnUnitDown As RiverControl.RiverButton
    Friend WithEvents btnUnitUp As RiverControl.RiverButton
    Friend WithEvents btnUnitRemove As RiverControl.RiverButton
    Friend WithEvents btnUnitModify As RiverControl.RiverButton
    Friend WithEvents btnUnitAdd As RiverControl.RiverButton
    Friend WithEvents lvUnit As RiverControl.RiverLsitView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Label14 As System.Windows.Forms.Label
End Class
