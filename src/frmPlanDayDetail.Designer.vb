<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPlanDayDetail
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
        Me.txtPlanTitle = New System.Windows.Forms.Label()
        Me.lvPlan = New RiverControl.RiverLsitView()
        Me.ColumnHeader18 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader19 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader28 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader10 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader11 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader12 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.btnPlanModify = New RiverControl.RiverButton()
        Me.btnPlanRemove = New RiverControl.RiverButton()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(728, 560)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(616, 560)
        Me.btnOk.Visible = False
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.btnPlanRemove)
        Me.pnlMain.Controls.Add(Me.btnPlanModify)
        Me.pnlMain.Controls.Add(Me.lvPlan)
        Me.pnlMain.Controls.Add(Me.txtPlanTitle)
        Me.pnlMain.Size = New System.Drawing.Size(824, 544)
        '
        'txtPlanTitle
        '
        Me.txtPlanTitle.BackColor = System.Drawing.Color.Transparent
        Me.txtPlanTitle.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.txtPlanTitle.ForeColor = System.Drawing.Color.SteelBlue
        Me.txtPlanTitle.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtPlanTitle.Location = New System.Drawing.Point(8, 8)
        Me.txtPlanTitle.Name = "txtPlanTitle"
        Me.txtPlanTitle.Size = New System.Drawing.Size(488, 23)
        Me.txtPlanTitle.TabIndex = 1
        Me.txtPlanTitle.Text = "일정 더보기"
        Me.txtPlanTitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lvPlan
        '
        Me.lvPlan.AllowColumnReorder = True
        Me.lvPlan.AutoNoResult = False
        Me.lvPlan.AutoSort = True
        Me.lvPlan.AutoSortEndUpdate = True
        Me.lvPlan.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader18, Me.ColumnHeader19, Me.ColumnHeader28, Me.ColumnHeader1, Me.ColumnHeader10, Me.ColumnHeader11, Me.ColumnHeader12})
        Me.lvPlan.fnSetColumnSizeSaveTF = True
        Me.lvPlan.fnSetCopyTF = True
        Me.lvPlan.fnSetDelTF = True
        Me.lvPlan.fnUseFilterTF = False
        Me.lvPlan.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lvPlan.FullRowSelect = True
        Me.lvPlan.GridLines = True
        Me.lvPlan.HideSelection = False
        Me.lvPlan.Location = New System.Drawing.Point(8, 40)
        Me.lvPlan.MultiSelect = False
        Me.lvPlan.Name = "lvPlan"
        Me.lvPlan.Size = New System.Drawing.Size(808, 464)
        Me.lvPlan.TabIndex = 33
        Me.lvPlan.UseCompatibleStateImageBehavior = False
        Me.lvPlan.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader18
        '
        Me.ColumnHeader18.Text = "일정"
        Me.ColumnHeader18.Width = 100
        '
        'ColumnHeader19
        '
        Me.ColumnHeader19.Text = "제목"
        Me.ColumnHeader19.Width = 240
        '
        'ColumnHeader28
        '
        Me.ColumnHeader28.Text = "장소"
        Me.ColumnHeader28.Width = 100
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "대상"
        Me.ColumnHeader1.Width = 100
        '
        'ColumnHeader10
        '
        Me.ColumnHeader10.Text = "중요"
        Me.ColumnHeader10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ColumnHeader11
        '
        Me.ColumnHeader11.Text = "완료"
        Me.ColumnHeader11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ColumnHeader12
        '
        Me.ColumnHeader12.Text = "작성자"
        Me.ColumnHeader12.Width = 100
        '
        'btnPlanModify
        '
        Me.btnPlanModify.ForeColor = System.Drawing.Color.Black
        Me.btnPlanModify.Location = New System.Drawing.Point(8, 512)
        Me.btnPlanModify.Name = "btnPlanModify"
        Me.btnPlanModify.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Orange
        Me.btnPlanModify.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnPlanModify.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnPlanModify.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnPlanModify.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnPlanModify.SetFocusMark = True
        Me.btnPlanModify.SetImageXGap = 0
        Me.btnPlanModify.SetImageYGap = 0
        Me.btnPlanModify.SetLeftRounding = True
        Me.btnPlanModify.SetOnOff = True
        Me.btnPlanModify.SetRightRounding = True
        Me.btnPlanModify.SetSubTextMode = False
        Me.btnPlanModify.SetXGap = 0
        Me.btnPlanModify.SetYGap = 0
        Me.btnPlanModify.Size = New System.Drawing.Size(80, 24)
        Me.btnPlanModify.TabIndex = 34
        Me.btnPlanModify.Text = "수정"
        Me.btnPlanModify.UseVisualStyleBackColor = True
        '
        'btnPlanRemove
        '
        Me.btnPlanRemove.ForeColor = System.Drawing.Color.Black
        Me.btnPlanRemove.Location = New System.Drawing.Point(96, 512)
        Me.btnPlanRemove.Name = "btnPlanRemove"
        Me.btnPlanRemove.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Orange
        Me.btnPlanRemove.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnPlanRemove.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnPlanRemove.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnPlanRemove.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnPlanRemove.SetFocusMark = True
        Me.btnPlanRemove.SetImageXGap = 0
        Me.btnPlanRemove.SetImageYGap = 0
        Me.btnPlanRemove.SetLeftRounding = True
        Me.btnPlanRemove.SetOnOff = True
        Me.btnPlanRemove.SetRightRounding = True
        Me.btnPlanRemove.SetSubTextMode = False
        Me.btnPlanRemove.SetXGap = 0
        Me.btnPlanRemove.SetYGap = 0
        Me.btnPlanRemove.Size = New System.Drawing.Size(80, 24)
        Me.btnPlanRemove.TabIndex = 35
        Me.btnPlanRemove.Text = "삭제"
        Me.btnPlanRemove.UseVisualStyleBackColor = True
        '
        'frmPlanDayDetail
        '
        Me.ClientSize = New System.Drawing.Size(840, 600)
        Me.Name = "frmPlanDayDetail"
        Me.Text = "일정 더보기"
        Me.pnlMain.ResumeLayout(False)
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

End Sub
    Friend WithEvents txtPlanTitle As Label
    Friend WithEvents lvPlan As RiverControl.RiverLsitView
    Friend WithEvents ColumnHeader18 As ColumnHeader
    Friend WithEvents ColumnHeader19 As ColumnHeader
    Friend WithEvents ColumnHeader28 As ColumnHeader
    Friend WithEvents ColumnHeader1 As ColumnHeader
    Friend WithEvents ColumnHeader10 As ColumnHeader
    Friend WithEvents ColumnHeader11 As ColumnHeader
    Friend WithEvents ColumnHeader12 As ColumnHeader
    Friend WithEvents btnPlanRemove As RiverControl.RiverButton
    Friend WithEvents btnPlanModify As RiverControl.RiverButton
End Class
