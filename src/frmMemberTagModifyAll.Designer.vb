<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMemberTagModifyAll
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
        Me.lvTag = New RiverControl.RiverLsitView()
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.lblPayTitle = New System.Windows.Forms.Label()
        Me.btnTagAdd = New RiverControl.RiverButton()
        Me.RcCommentLabel1 = New RiverControl.rcCommentLabel()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(248, 504)
        Me.btnCancel.Size = New System.Drawing.Size(112, 32)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(128, 504)
        Me.btnOk.Size = New System.Drawing.Size(112, 32)
        Me.btnOk.Text = "태그 삭제"
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.RcCommentLabel1)
        Me.pnlMain.Controls.Add(Me.lblPayTitle)
        Me.pnlMain.Controls.Add(Me.lvTag)
        Me.pnlMain.Size = New System.Drawing.Size(352, 488)
        '
        'lvTag
        '
        Me.lvTag.AllowColumnReorder = True
        Me.lvTag.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lvTag.AutoNoResult = False
        Me.lvTag.AutoSort = True
        Me.lvTag.AutoSortEndUpdate = True
        Me.lvTag.CheckBoxes = True
        Me.lvTag.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader2})
        Me.lvTag.fnSetColumnSizeSaveTF = False
        Me.lvTag.fnUseFilterTF = False
        Me.lvTag.FullRowSelect = True
        Me.lvTag.GridLines = True
        Me.lvTag.HideSelection = False
        Me.lvTag.Location = New System.Drawing.Point(8, 72)
        Me.lvTag.Name = "lvTag"
        Me.lvTag.Size = New System.Drawing.Size(336, 408)
        Me.lvTag.TabIndex = 8
        Me.lvTag.UseCompatibleStateImageBehavior = False
        Me.lvTag.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "회원태그명"
        Me.ColumnHeader2.Width = 200
        '
        'lblPayTitle
        '
        Me.lblPayTitle.BackColor = System.Drawing.Color.Transparent
        Me.lblPayTitle.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.lblPayTitle.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblPayTitle.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPayTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblPayTitle.Name = "lblPayTitle"
        Me.lblPayTitle.Size = New System.Drawing.Size(336, 23)
        Me.lblPayTitle.TabIndex = 9
        Me.lblPayTitle.Text = "회원 태그 변경"
        Me.lblPayTitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnTagAdd
        '
        Me.btnTagAdd.ForeColor = System.Drawing.Color.White
        Me.btnTagAdd.Location = New System.Drawing.Point(8, 504)
        Me.btnTagAdd.Name = "btnTagAdd"
        Me.btnTagAdd.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Orange
        Me.btnTagAdd.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnTagAdd.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnTagAdd.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnTagAdd.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnTagAdd.SetImageXGap = 0
        Me.btnTagAdd.SetImageYGap = 0
        Me.btnTagAdd.SetLeftRounding = True
        Me.btnTagAdd.SetOnOff = True
        Me.btnTagAdd.SetRightRounding = True
        Me.btnTagAdd.SetSubTextMode = False
        Me.btnTagAdd.SetXGap = 0
        Me.btnTagAdd.SetYGap = 0
        Me.btnTagAdd.Size = New System.Drawing.Size(112, 32)
        Me.btnTagAdd.TabIndex = 3
        Me.btnTagAdd.Text = "태그 추가"
        Me.btnTagAdd.UseVisualStyleBackColor = True
        '
        'RcCommentLabel1
        '
        Me.RcCommentLabel1.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel1.fnSetText = "변경할 태그를 체크하여 주세요."
        Me.RcCommentLabel1.Location = New System.Drawing.Point(8, 40)
        Me.RcCommentLabel1.Name = "RcCommentLabel1"
        Me.RcCommentLabel1.Size = New System.Drawing.Size(336, 24)
        Me.RcCommentLabel1.TabIndex = 10
        '
        'frmMemberTagModifyAll
        '
        Me.ClientSize = New System.Drawing.Size(368, 544)
        Me.Controls.Add(Me.btnTagAdd)
        Me.Name = "frmMemberTagModifyAll"
        Me.Text = "회원 태그 일괄 변경"
        Me.Controls.SetChildIndex(Me.pnlMain, 0)
        Me.Controls.SetChildIndex(Me.btnOk, 0)
        Me.Controls.SetChildIndex(Me.btnCancel, 0)
        Me.Controls.SetChildIndex(Me.btnTagAdd, 0)
        Me.pnlMain.ResumeLayout(False)
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents lvTag As RiverControl.RiverLsitView
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents lblPayTitle As System.Windows.Forms.Label
    Friend WithEvents btnTagAdd As RiverControl.RiverButton
    Friend WithEvents RcCommentLabel1 As RiverControl.rcCommentLabel

End Class
