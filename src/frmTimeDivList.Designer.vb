<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTimeDivList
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
        Me.btnTimeDivRemove = New RiverControl.RiverButton()
        Me.btnTimeDivModify = New RiverControl.RiverButton()
        Me.btnTimeDivAdd = New RiverControl.RiverButton()
        Me.lvTimeDiv = New RiverControl.RiverLsitView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.btnTimeDivActivate = New RiverControl.RiverButton()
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
        Me.btnOk.Enabled = False
        Me.btnOk.Location = New System.Drawing.Point(320, 344)
        Me.btnOk.Visible = False
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.btnTimeDivActivate)
        Me.pnlMain.Controls.Add(Me.btnTimeDivRemove)
        Me.pnlMain.Controls.Add(Me.btnTimeDivModify)
        Me.pnlMain.Controls.Add(Me.btnTimeDivAdd)
        Me.pnlMain.Controls.Add(Me.lvTimeDiv)
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Size = New System.Drawing.Size(528, 328)
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label14.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label14.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label14.Location = New System.Drawing.Point(8, 8)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(512, 23)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "시간 구성 설정"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnTimeDivRemove
        '
        Me.btnTimeDivRemove.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnTimeDivRemove.BackColor = System.Drawing.Color.White
        Me.btnTimeDivRemove.ForeColor = System.Drawing.Color.Black
        Me.btnTimeDivRemove.Location = New System.Drawing.Point(200, 296)
        Me.btnTimeDivRemove.Name = "btnTimeDivRemove"
        Me.btnTimeDivRemove.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.eFlatColor
        Me.btnTimeDivRemove.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnTimeDivRemove.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnTimeDivRemove.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnTimeDivRemove.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnTimeDivRemove.SetImageXGap = 0
        Me.btnTimeDivRemove.SetImageYGap = 0
        Me.btnTimeDivRemove.SetOnOff = True
        Me.btnTimeDivRemove.SetSubTextMode = False
        Me.btnTimeDivRemove.SetXGap = 0
        Me.btnTimeDivRemove.SetYGap = 0
        Me.btnTimeDivRemove.Size = New System.Drawing.Size(88, 24)
        Me.btnTimeDivRemove.TabIndex = 4
        Me.btnTimeDivRemove.Text = "삭제"
        Me.btnTimeDivRemove.UseVisualStyleBackColor = False
        '
        'btnTimeDivModify
        '
        Me.btnTimeDivModify.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnTimeDivModify.BackColor = System.Drawing.Color.White
        Me.btnTimeDivModify.ForeColor = System.Drawing.Color.Black
        Me.btnTimeDivModify.Location = New System.Drawing.Point(104, 296)
        Me.btnTimeDivModify.Name = "btnTimeDivModify"
        Me.btnTimeDivModify.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.eFlatColor
        Me.btnTimeDivModify.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnTimeDivModify.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnTimeDivModify.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnTimeDivModify.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnTimeDivModify.SetImageXGap = 0
        Me.btnTimeDivModify.SetImageYGap = 0
        Me.btnTimeDivModify.SetOnOff = True
        Me.btnTimeDivModify.SetSubTextMode = False
        Me.btnTimeDivModify.SetXGap = 0
        Me.btnTimeDivModify.SetYGap = 0
        Me.btnTimeDivModify.Size = New System.Drawing.Size(88, 24)
        Me.btnTimeDivModify.TabIndex = 3
        Me.btnTimeDivModify.Text = "수정"
        Me.btnTimeDivModify.UseVisualStyleBackColor = False
        '
        'btnTimeDivAdd
        '
        Me.btnTimeDivAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnTimeDivAdd.BackColor = System.Drawing.Color.White
        Me.btnTimeDivAdd.ForeColor = System.Drawing.Color.Black
        Me.btnTimeDivAdd.Location = New System.Drawing.Point(8, 296)
        Me.btnTimeDivAdd.Name = "btnTimeDivAdd"
        Me.btnTimeDivAdd.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.eFlatColor
        Me.btnTimeDivAdd.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnTimeDivAdd.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnTimeDivAdd.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnTimeDivAdd.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnTimeDivAdd.SetImageXGap = 0
        Me.btnTimeDivAdd.SetImageYGap = 0
        Me.btnTimeDivAdd.SetOnOff = True
        Me.btnTimeDivAdd.SetSubTextMode = False
        Me.btnTimeDivAdd.SetXGap = 0
        Me.btnTimeDivAdd.SetYGap = 0
        Me.btnTimeDivAdd.Size = New System.Drawing.Size(88, 24)
        Me.btnTimeDivAdd.TabIndex = 2
        Me.btnTimeDivAdd.Text = "추가"
        Me.btnTimeDivAdd.UseVisualStyleBackColor = False
        '
        'lvTimeDiv
        '
        Me.lvTimeDiv.AllowColumnReorder = True
        Me.lvTimeDiv.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvTimeDiv.AutoSort = True
        Me.lvTimeDiv.AutoSortEndUpdate = True
        Me.lvTimeDiv.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2})
        Me.lvTimeDiv.fnSetColumnSizeSaveTF = True
        Me.lvTimeDiv.FullRowSelect = True
        Me.lvTimeDiv.GridLines = True
        Me.lvTimeDiv.HideSelection = False
        Me.lvTimeDiv.Location = New System.Drawing.Point(8, 40)
        Me.lvTimeDiv.Name = "lvTimeDiv"
        Me.lvTimeDiv.Size = New System.Drawing.Size(512, 248)
        Me.lvTimeDiv.TabIndex = 1
        Me.lvTimeDiv.UseCompatibleStateImageBehavior = False
        Me.lvTimeDiv.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "시간 구성"
        Me.ColumnHeader1.Width = 300
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "활성"
        Me.ColumnHeader2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnTimeDivActivate
        '
        Me.btnTimeDivActivate.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnTimeDivActivate.BackColor = System.Drawing.Color.White
        Me.btnTimeDivActivate.ForeColor = System.Drawing.Color.Black
        Me.btnTimeDivActivate.Location = New System.Drawing.Point(392, 296)
        Me.btnTimeDivActivate.Name = "btnTimeDivActivate"
        Me.btnTimeDivActivate.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.eFlatColor
        Me.btnTimeDivActivate.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnTimeDivActivate.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnTimeDivActivate.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnTimeDivActivate.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnTimeDivActivate.SetImageXGap = 0
        Me.btnTimeDivActivate.SetImageYGap = 0
        Me.btnTimeDivActivate.SetOnOff = True
        Me.btnTimeDivActivate.SetSubTextMode = False
        Me.btnTimeDivActivate.SetXGap = 0
        Me.btnTimeDivActivate.SetYGap = 0
        Me.btnTimeDivActivate.Size = New System.Drawing.Size(128, 24)
        Me.btnTimeDivActivate.TabIndex = 5
        Me.btnTimeDivActivate.Text = "활성 구성 설정"
        Me.btnTimeDivActivate.UseVisualStyleBackColor = False
        '
        'frmTimeDivList
        '
        Me.ClientSize = New System.Drawing.Size(544, 384)
        Me.Name = "frmTimeDivList"
        Me.Text = "시간 구성 설정"
        Me.pnlMain.ResumeLayout(False)
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Label14 As Label
    Friend WithEvents btnTimeDivRemove As RiverControl.RiverButton
    Friend WithEvents btnTimeDivModify As RiverControl.RiverButton
    Friend WithEvents btnTimeDivAdd As RiverControl.RiverButton
    Friend WithEvents lvTimeDiv As RiverControl.RiverLsitView
    Friend WithEvents ColumnHeader1 As ColumnHeader
    Friend WithEvents btnTimeDivActivate As RiverControl.RiverButton
    Friend WithEvents ColumnHeader2 As ColumnHeader
End Class
