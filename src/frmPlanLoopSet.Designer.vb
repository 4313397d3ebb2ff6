<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPlanLoopSet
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
        Me.lblLoopType = New System.Windows.Forms.Label()
        Me.cboLoopType = New RiverControl.RiverCombo()
        Me.lblInterval = New System.Windows.Forms.Label()
        Me.numInterval = New System.Windows.Forms.NumericUpDown()
        Me.lblStartDate = New System.Windows.Forms.Label()
        Me.dtpStartDate = New System.Windows.Forms.DateTimePicker()
        Me.lblEndDate = New System.Windows.Forms.Label()
        Me.dtpEndDate = New System.Windows.Forms.DateTimePicker()
        Me.pnlMain.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(112, 184)
        Me.btnOk.Text = "확인"
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(224, 184)
        Me.btnCancel.Text = "취소"
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.dtpEndDate)
        Me.pnlMain.Controls.Add(Me.lblEndDate)
        Me.pnlMain.Controls.Add(Me.dtpStartDate)
        Me.pnlMain.Controls.Add(Me.lblStartDate)
        Me.pnlMain.Controls.Add(Me.numInterval)
        Me.pnlMain.Controls.Add(Me.lblInterval)
        Me.pnlMain.Controls.Add(Me.cboLoopType)
        Me.pnlMain.Controls.Add(Me.lblLoopType)
        Me.pnlMain.Controls.Add(Me.lblTitle)
        Me.pnlMain.Size = New System.Drawing.Size(320, 168)
        '
        'lblTitle
        '
        Me.lblTitle.BackColor = System.Drawing.Color.Transparent
        Me.lblTitle.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.lblTitle.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblTitle.Size = New System.Drawing.Size(300, 23)
        Me.lblTitle.Text = "반복 설정"
        Me.lblTitle.Name = "lblTitle"
        '
        'lblLoopType
        '
        Me.lblLoopType.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblLoopType.ForeColor = System.Drawing.Color.DimGray
        Me.lblLoopType.Location = New System.Drawing.Point(8, 40)
        Me.lblLoopType.Size = New System.Drawing.Size(104, 24)
        Me.lblLoopType.Text = "반복 주기"
        Me.lblLoopType.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLoopType.Name = "lblLoopType"
        '
        'cboLoopType
        '
        Me.cboLoopType.Location = New System.Drawing.Point(120, 40)
        Me.cboLoopType.Size = New System.Drawing.Size(192, 24)
        Me.cboLoopType.Name = "cboLoopType"
        Me.cboLoopType.TabIndex = 0
        '
        'lblInterval
        '
        Me.lblInterval.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblInterval.ForeColor = System.Drawing.Color.DimGray
        Me.lblInterval.Location = New System.Drawing.Point(8, 72)
        Me.lblInterval.Size = New System.Drawing.Size(104, 24)
        Me.lblInterval.Text = "간격"
        Me.lblInterval.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblInterval.Name = "lblInterval"
        '
        'numInterval
        '
        Me.numInterval.Location = New System.Drawing.Point(120, 72)
        Me.numInterval.Size = New System.Drawing.Size(80, 24)
        Me.numInterval.Minimum = 1
        Me.numInterval.Maximum = 99
        Me.numInterval.Value = 1
        Me.numInterval.Name = "numInterval"
        Me.numInterval.TabIndex = 1
        '
        'lblStartDate
        '
        Me.lblStartDate.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblStartDate.ForeColor = System.Drawing.Color.DimGray
        Me.lblStartDate.Location = New System.Drawing.Point(8, 104)
        Me.lblStartDate.Size = New System.Drawing.Size(104, 24)
        Me.lblStartDate.Text = "시작일"
        Me.lblStartDate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblStartDate.Name = "lblStartDate"
        '
        'dtpStartDate
        '
        Me.dtpStartDate.Location = New System.Drawing.Point(120, 104)
        Me.dtpStartDate.Size = New System.Drawing.Size(192, 24)
        Me.dtpStartDate.Enabled = False
        Me.dtpStartDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpStartDate.Name = "dtpStartDate"
        Me.dtpStartDate.TabIndex = 2
        '
        'lblEndDate
        '
        Me.lblEndDate.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblEndDate.ForeColor = System.Drawing.Color.DimGray
        Me.lblEndDate.Location = New System.Drawing.Point(8, 136)
        Me.lblEndDate.Size = New System.Drawing.Size(104, 24)
        Me.lblEndDate.Text = "종료일"
        Me.lblEndDate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblEndDate.Name = "lblEndDate"
        '
        'dtpEndDate
        '
        Me.dtpEndDate.Location = New System.Drawing.Point(120, 136)
        Me.dtpEndDate.Size = New System.Drawing.Size(192, 24)
        Me.dtpEndDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpEndDate.Name = "dtpEndDate"
        Me.dtpEndDate.TabIndex = 3
        '
        'frmPlanLoopSet
        '
        Me.ClientSize = New System.Drawing.Size(336, 224)
        Me.Name = "frmPlanLoopSet"
        Me.Text = "반복 설정"
        Me.pnlMain.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents lblLoopType As System.Windows.Forms.Label
    Friend WithEvents cboLoopType As RiverControl.RiverCombo
    Friend WithEvents lblInterval As System.Windows.Forms.Label
    Friend WithEvents numInterval As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblStartDate As System.Windows.Forms.Label
    Friend WithEvents dtpStartDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblEndDate As System.Windows.Forms.Label
    Friend WithEvents dtpEndDate As System.Windows.Forms.DateTimePicker
End Class
