<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmProductBrandList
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmProductBrandList))
        Me.btnBrandDown = New RiverControl.RiverButton()
        Me.btnBrandUp = New RiverControl.RiverButton()
        Me.btnBrandRemove = New RiverControl.RiverButton()
        Me.btnBrandModify = New RiverControl.RiverButton()
        Me.btnBrandAdd = New RiverControl.RiverButton()
        Me.lvBrand = New RiverControl.RiverLsitView()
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
        Me.pnlMain.Controls.Add(Me.btnBrandDown)
        Me.pnlMain.Controls.Add(Me.btnBrandUp)
        Me.pnlMain.Controls.Add(Me.btnBrandRemove)
        Me.pnlMain.Controls.Add(Me.btnBrandModify)
        Me.pnlMain.Controls.Add(Me.btnBrandAdd)
        Me.pnlMain.Controls.Add(Me.lvBrand)
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Size = New System.Drawing.Size(456, 384)
        '
        'btnBrandDown
        '
        Me.btnBrandDown.ForeColor = System.Drawing.Color.Black
        Me.btnBrandDown.Image = CType(resources.GetObject("btnBrandDown.Image"), System.Drawing.Image)
        Me.btnBrandDown.Location = New System.Drawing.Point(416, 352)
        Me.btnBrandDown.Name = "btnBrandDown"
        Me.btnBrandDown.SetButtonStyle = CType(6, Byte)
        Me.btnBrandDown.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnBrandDown.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnBrandDown.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnBrandDown.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnBrandDown.SetImageXGap = 0
        Me.btnBrandDown.SetImageYGap = 0
        Me.btnBrandDown.SetOnOff = True
        Me.btnBrandDown.SetSubTextMode = False
        Me.btnBrandDown.SetXGap = 0
        Me.btnBrandDown.SetYGap = 0
        Me.btnBrandDown.Size = New System.Drawing.Size(32, 24)
        Me.btnBrandDown.TabIndex = 13
        Me.btnBrandDown.Text = " "
        Me.btnBrandDown.UseVisualStyleBackColor = True
        '
        'btnBrandUp
        '
        Me.btnBrandUp.ForeColor = System.Drawing.Color.Black
        Me.btnBrandUp.Image = CType(resources.GetObject("btnBrandUp.Image"), System.Drawing.Image)
        Me.btnBrandUp.Location = New System.Drawing.Point(376, 352)
        Me.btnBrandUp.Name = "btnBrandUp"
        Me.btnBrandUp.SetButtonStyle = CType(6, Byte)
        Me.btnBrandUp.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnBrandUp.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnBrandUp.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnBrandUp.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnBrandUp.SetImageXGap = 0
        Me.btnBrandUp.SetImageYGap = 0
        Me.btnBrandUp.SetOnOff = True
        Me.btnBrandUp.SetSubTextMode = False
        Me.btnBrandUp.SetXGap = 0
        Me.btnBrandUp.SetYGap = 0
        Me.btnBrandUp.Size = New System.Drawing.Size(32, 24)
        Me.btnBrandUp.TabIndex = 12
        Me.btnBrandUp.Text = " "
        Me.btnBrandUp.UseVisualStyleBackColor = True
        '
        'btnBrandRemove
        '
        Me.btnBrandRemove.BackColor = System.Drawing.Color.White
        Me.btnBrandRemove.ForeColor = System.Drawing.Color.Black
        Me.btnBrandRemove.Location = New System.Drawing.Point(200, 352)
        Me.btnBrandRemove.Name = "btnBrandRemove"
        Me.btnBrandRemove.SetButtonStyle = CType(6, Byte)
        Me.btnBrandRemove.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnBrandRemove.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnBrandRemove.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnBrandRemove.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnBrandRemove.SetImageXGap = 0
        Me.btnBrandRemove.SetImageYGap = 0
        Me.btnBrandRemove.SetOnOff = True
        Me.btnBrandRemove.SetSubTextMode = False
        Me.btnBrandRemove.SetXGap = 0
        Me.btnBrandRemove.SetYGap = 0
        Me.btnBrandRemove.Size = New System.Drawing.Size(88, 24)
        Me.btnBrandRemove.TabIndex = 11
        Me.btnBrandRemove.Text = "삭제"
        Me.btnBrandRemove.UseVisualStyleBackColor = False
        '
        'btnBrandModify
        '
        Me.btnBrandModify.BackColor = System.Drawing.Color.White
        Me.btnBrandModify.ForeColor = System.Drawing.Color.Black
        Me.btnBrandModify.Location = New System.Drawing.Point(104, 352)
        Me.btnBrandModify.Name = "btnBrandModify"
        Me.btnBrandModify.SetButtonStyle = CType(6, Byte)
        Me.btnBrandModify.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnBrandModify.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnBrandModify.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnBrandModify.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnBrandModify.SetImageXGap = 0
        Me.btnBrandModify.SetImageYGap = 0
        Me.btnBrandModify.SetOnOff = True
        Me.btnBrandModify.SetSubTextMode = False
        Me.btnBrandModify.SetXGap = 0
        Me.btnBrandModify.SetYGap = 0
        Me.btnBrandModify.Size = New System.Drawing.Size(88, 24)
        Me.btnBrandModify.TabIndex = 10
        Me.btnBrandModify.Text = "수정"
        Me.btnBrandModify.UseVisualStyleBackColor = False
        '
        'btnBrandAdd
        '
        Me.btnBrandAdd.BackColor = System.Drawing.Color.White
        Me.btnBrandAdd.ForeColor = System.Drawing.Color.Black
        Me.btnBrandAdd.Location = New System.Drawing.Point(8, 352)
        Me.btnBrandAdd.Name = "btnBrandAdd"
        Me.btnBrandAdd.SetButtonStyle = CType(6, Byte)
        Me.btnBrandAdd.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnBrandAdd.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnBrandAdd.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnBrandAdd.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnBrandAdd.SetImageXGap = 0
        Me.btnBrandAdd.SetImageYGap = 0
        Me.btnBrandAdd.SetOnOff = True
        Me.btnBrandAdd.SetSubTextMode = False
        Me.btnBrandAdd.SetXGap = 0
        Me.btnBrandAdd.SetYGap = 0
        Me.btnBrandAdd.Size = New System.Drawing.Size(88, 24)
        Me.btnBrandAdd.TabIndex = 9
        Me.btnBrandAdd.Text = "추가"
        Me.btnBrandAdd.UseVisualStyleBackColor = False
        '
        'lvBrand
        '
        Me.lvBrand.AllowColumnReorder = True
        Me.lvBrand.AutoSort = True
        Me.lvBrand.AutoSortEndUpdate = True
        Me.lvBrand.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1})
        Me.lvBrand.fnSetColumnSizeSaveTF = True
        Me.lvBrand.FullRowSelect = True
        Me.lvBrand.GridLines = True
        Me.lvBrand.HideSelection = False
        Me.lvBrand.Location = New System.Drawing.Point(8, 40)
        Me.lvBrand.Name = "lvBrand"
        Me.lvBrand.Size = New System.Drawing.Size(440, 304)
        Me.lvBrand.TabIndex = 8
        Me.lvBrand.UseCompatibleStateImageBehavior = False
        Me.lvBrand.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "브랜드명"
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
        Me.Label14.Text = "브랜드 관리"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmProductBrandList
        '
        Me.ClientSize = New System.Drawing.Size(472, 440)
        Me.Name = "frmProductBrandList"
        Me.Text = "브랜드 관리"
        Me.pnlMain.ResumeLayout(False)
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents btnBrandDown As RiverControl.RiverButton
    Friend WithEvents btnBrandUp As RiverControl.RiverButton
    Friend WithEvents btnBrandRemove As RiverControl.RiverButton
    Friend WithEvents btnBrandModify As RiverControl.RiverButton
    Friend WithEvents btnBrandAdd As RiverControl.RiverButton
    Friend WithEvents lvBrand As RiverControl.RiverLsitView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Label14 As System.Windows.Forms.Label
End Class
