<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPlanAddMember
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.lblPlanDate = New System.Windows.Forms.Label()
        Me.dtpStartDate = New System.Windows.Forms.DateTimePicker()
        Me.dtpEndDate = New System.Windows.Forms.DateTimePicker()
        Me.btnSearch = New RiverControl.RiverButton()
        Me.lvPlan = New RiverControl.RiverLsitView()
        Me.chPlanDate = New System.Windows.Forms.ColumnHeader()
        Me.chPlanTitle = New System.Windows.Forms.ColumnHeader()
        Me.chPlanPlace = New System.Windows.Forms.ColumnHeader()
        Me.pnlMain.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(368, 400)
        Me.btnOk.Text = "추가"
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(480, 400)
        Me.btnCancel.Text = "취소"
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.lvPlan)
        Me.pnlMain.Controls.Add(Me.btnSearch)
        Me.pnlMain.Controls.Add(Me.dtpEndDate)
        Me.pnlMain.Controls.Add(Me.dtpStartDate)
        Me.pnlMain.Controls.Add(Me.lblPlanDate)
        Me.pnlMain.Controls.Add(Me.lblTitle)
        Me.pnlMain.Size = New System.Drawing.Size(576, 384)
        '
        'lblTitle
        '
        Me.lblTitle.BackColor = System.Drawing.Color.Transparent
        Me.lblTitle.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.lblTitle.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblTitle.Size = New System.Drawing.Size(432, 23)
        Me.lblTitle.Text = "일정에 회원 추가"
        Me.lblTitle.Name = "lblTitle"
        '
        'lblPlanDate
        '
        Me.lblPlanDate.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblPlanDate.ForeColor = System.Drawing.Color.DimGray
        Me.lblPlanDate.Location = New System.Drawing.Point(8, 40)
        Me.lblPlanDate.Size = New System.Drawing.Size(104, 24)
        Me.lblPlanDate.Text = "일정 기간"
        Me.lblPlanDate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPlanDate.Name = "lblPlanDate"
        '
        'dtpStartDate
        '
        Me.dtpStartDate.Location = New System.Drawing.Point(120, 40)
        Me.dtpStartDate.Size = New System.Drawing.Size(128, 24)
        Me.dtpStartDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpStartDate.Name = "dtpStartDate"
        Me.dtpStartDate.TabIndex = 0
        '
        'dtpEndDate
        '
        Me.dtpEndDate.Location = New System.Drawing.Point(256, 40)
        Me.dtpEndDate.Size = New System.Drawing.Size(128, 24)
        Me.dtpEndDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpEndDate.Name = "dtpEndDate"
        Me.dtpEndDate.TabIndex = 1
        '
        'btnSearch
        '
        Me.btnSearch.Location = New System.Drawing.Point(392, 36)
        Me.btnSearch.Size = New System.Drawing.Size(104, 32)
        Me.btnSearch.Text = "찾기"
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.TabIndex = 2
        '
        'lvPlan
        '
        Me.lvPlan.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.chPlanDate, Me.chPlanTitle, Me.chPlanPlace})
        Me.lvPlan.Location = New System.Drawing.Point(8, 80)
        Me.lvPlan.Size = New System.Drawing.Size(560, 296)
        Me.lvPlan.MultiSelect = False
        Me.lvPlan.Name = "lvPlan"
        Me.lvPlan.TabIndex = 3
        Me.lvPlan.FullRowSelect = True
        Me.lvPlan.GridLines = True
        Me.lvPlan.HideSelection = False
        Me.lvPlan.View = System.Windows.Forms.View.Details
        Me.chPlanDate.Text = "일시"
        Me.chPlanDate.Width = 140
        Me.chPlanTitle.Text = "일정"
        Me.chPlanTitle.Width = 220
        Me.chPlanPlace.Text = "장소"
        Me.chPlanPlace.Width = 180
        '
        'frmPlanAddMember
        '
        Me.ClientSize = New System.Drawing.Size(592, 440)
        Me.Name = "frmPlanAddMember"
        Me.Text = "일정에 회원 추가"
        Me.pnlMain.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents lblPlanDate As System.Windows.Forms.Label
    Friend WithEvents dtpStartDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpEndDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents btnSearch As RiverControl.RiverButton
    Friend WithEvents lvPlan As RiverControl.RiverLsitView
    Friend WithEvents chPlanDate As System.Windows.Forms.ColumnHeader
    Friend WithEvents chPlanTitle As System.Windows.Forms.ColumnHeader
    Friend WithEvents chPlanPlace As System.Windows.Forms.ColumnHeader
End Class
