<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmProductStdList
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmProductStdList))
        Me.btnStdDown = New RiverControl.RiverButton()
        Me.btnStdUp = New RiverControl.RiverButton()
        Me.btnStdRemove = New RiverControl.RiverButton()
        Me.btnStdModify = New RiverControl.RiverButton()
        Me.btnStdAdd = New RiverControl.RiverButton()
        Me.lvProductStd = New RiverControl.RiverLsitView()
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
        Me.pnlMain.Controls.Add(Me.btnStdDown)
        Me.pnlMain.Controls.Add(Me.btnStdUp)
        Me.pnlMain.Controls.Add(Me.btnStdRemove)
        Me.pnlMain.Controls.Add(Me.btnStdModify)
        Me.pnlMain.Controls.Add(Me.btnStdAdd)
        Me.pnlMain.Controls.Add(Me.lvProductStd)
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Size = New System.Drawing.Size(456, 384)
        '
        'btnStdDown
        '
        Me.btnStdDown.ForeColor = System.Drawing.Color.Black
        Me.btnStdDown.Image = CType(resources.GetObject("btnStdDown.Image"), System.Drawing.Image)
        Me.btnStdDown.Location = New System.Drawing.Point(416, 352)
        Me.btnStdDown.Name = "btnStdDown"
        Me.btnStdDown.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.DotNet
        Me.btnStdDown.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnStdDown.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnStdDown.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnStdDown.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnStdDown.SetImageXGap = 0
        Me.btnStdDown.SetImageYGap = 0
        Me.btnStdDown.SetOnOff = True
        Me.btnStdDown.SetSubTextMode = False
        Me.btnStdDown.SetXGap = 0
        Me.btnStdDown.SetYGap = 0
        Me.btnStdDown.Size = New System.Drawing.Size(32, 24)
        Me.btnStdDown.TabIndex = 13
        Me.btnStdDown.Text = " "
        Me.btnStdDown.UseVisualStyleBackColor = True
        '
        'btnStdUp
        '
        Me.btnStdUp.ForeColor = System.Drawing.Color.Black
        Me.btnStdUp.Image = CType(resources.GetObject("btnStdUp.Image"), System.Drawing.Image)
        Me.btnStdUp.Location = New System.Drawing.Point(376, 352)
        Me.btnStdUp.Name = "btnStdUp"
        Me.btnStdUp.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.DotNet
        Me.btnStdUp.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnStdUp.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnStdUp.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnStdUp.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnStdUp.SetImageXGap = 0
        Me.btnStdUp.SetImageYGap = 0
        Me.btnStdUp.SetOnOff = True
        Me.btnStdUp.SetSubTextMode = False
        Me.btnStdUp.SetXGap = 0
        Me.btnStdUp.SetYGap = 0
        Me.btnStdUp.Size = New System.Drawing.Size(32, 24)
        Me.btnStdUp.TabIndex = 12
        Me.btnStdUp.Text = " "
        Me.btnStdUp.UseVisualStyleBackColor = True
        '
        'btnStdRemove
        '
        Me.btnStdRemove.BackColor = System.Drawing.Color.White
        Me.btnStdRemove.ForeColor = System.Drawing.Color.Black
        Me.btnStdRemove.Location = New System.Drawing.Point(200, 352)
        Me.btnStdRemove.Name = "btnStdRemove"
        Me.btnStdRemove.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.DotNet
        Me.btnStdRemove.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnStdRemove.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnStdRemove.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnStdRemove.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnStdRemove.SetImageXGap = 0
        Me.btnStdRemove.SetImageYGap = 0
        Me.btnStdRemove.SetOnOff = True
        Me.btnStdRemove.SetSubTextMode = False
        Me.btnStdRemove.SetXGap = 0
        Me.btnStdRemove.SetYGap = 0
        Me.btnStdRemove.Size = New System.Drawing.Size(88, 24)
        Me.btnStdRemove.TabIndex = 11
        Me.btnStdRemove.Text = "삭제"
        Me.btnStdRemove.UseVisualStyleBackColor = False
        '
        'btnStdModify
        '
        Me.btnStdModify.BackColor = System.Drawing.Color.White
        Me.btnStdModify.ForeColor = System.Drawing.Color.Black
        Me.btnStdModify.Location = New System.Drawing.Point(104, 352)
        Me.btnStdModify.Name = "btnStdModify"
        Me.btnStdModify.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.DotNet
        Me.btnStdModify.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnStdModify.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnStdModify.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnStdModify.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnStdModify.SetImageXGap = 0
        Me.btnStdModify.SetImageYGap = 0
        Me.btnStdModify.SetOnOff = True
        Me.btnStdModify.SetSubTextMode = False
        Me.btnStdModify.SetXGap = 0
        Me.btnStdModify.SetYGap = 0
        Me.btnStdModify.Size = New System.Drawing.Size(88, 24)
        Me.btnStdModify.TabIndex = 10
        Me.btnStdModify.Text = "수정"
        Me.btnStdModify.UseVisualStyleBackColor = False
        '
        'btnStdAdd
        '
        Me.btnStdAdd.BackColor = System.Drawing.Color.White
        Me.btnStdAdd.ForeColor = System.Drawing.Color.Black
        Me.btnStdAdd.Location = New System.Drawing.Point(8, 352)
        Me.btnStdAdd.Name = "btnStdAdd"
        Me.btnStdAdd.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.DotNet
        Me.btnStdAdd.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnStdAdd.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnStdAdd.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnStdAdd.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnStdAdd.SetImageXGap = 0
        Me.btnStdAdd.SetImageYGap = 0
        Me.btnStdAdd.SetOnOff = True
        Me.btnStdAdd.SetSubTextMode = False
        Me.btnStdAdd.SetXGap = 0
        Me.btnStdAdd.SetYGap = 0
        Me.btnStdAdd.Size = New System.Drawing.Size(88, 24)
        Me.btnStdAdd.TabIndex = 9
        Me.btnStdAdd.Text = "추가"
        Me.btnStdAdd.UseVisualStyleBackColor = False
        '
        'lvProductStd
        '
        Me.lvProductStd.AllowColumnReorder = True
        Me.lvProductStd.AutoSort = True
        Me.lvProductStd.AutoSortEndUpdate = True
        Me.lvProductStd.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1})
        Me.lvProductStd.fnSetColumnSizeSaveTF = True
        Me.lvProductStd.FullRowSelect = True
        Me.lvProductStd.GridLines = True
        Me.lvProductStd.HideSelection = False
        Me.lvProductStd.Location = New System.Drawing.Point(8, 40)
        Me.lvProductStd.Name = "lvProductStd"
        Me.lvProductStd.Size = New System.Drawing.Size(440, 304)
        Me.lvProductStd.TabIndex = 8
        Me.lvProductStd.UseCompatibleStateImageBehavior = False
        Me.lvProductStd.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "규격명"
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
        Me.Label14.Text = "규격 관리"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmProductStdList
        '
        Me.ClientSize = New System.Drawing.Size(472, 440)
        Me.Name = "frmProductStdList"
        Me.Text = "규격 관리"
        Me.pnlMain.ResumeLayout(False)
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnStdDown As RiverControl.RiverButton
    Friend WithEvents btnStdUp As RiverControl.RiverButton
    Friend WithEvents btnStdRemove As RiverControl.RiverButton
    Friend WithEvents btnStdModify As RiverControl.RiverButton
    Friend WithEvents btnStdAdd As RiverControl.RiverButton
    Friend WithEvents lvProductStd As RiverControl.RiverLsitView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Label14 As System.Windows.Forms.Label
End Class
