<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmConfigPlanCalendar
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
        Me.txtPlanTitle = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.RcCommentLabel1 = New RiverControl.rcCommentLabel()
        Me.cboPlanCalendarCount = New RiverControl.RiverCombo()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(384, 232)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(272, 232)
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.cboPlanCalendarCount)
        Me.pnlMain.Controls.Add(Me.RcCommentLabel1)
        Me.pnlMain.Controls.Add(Me.Label1)
        Me.pnlMain.Controls.Add(Me.txtPlanTitle)
        Me.pnlMain.Size = New System.Drawing.Size(480, 216)
        '
        'txtPlanTitle
        '
        Me.txtPlanTitle.BackColor = System.Drawing.Color.Transparent
        Me.txtPlanTitle.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.txtPlanTitle.ForeColor = System.Drawing.Color.SteelBlue
        Me.txtPlanTitle.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtPlanTitle.Location = New System.Drawing.Point(8, 8)
        Me.txtPlanTitle.Name = "txtPlanTitle"
        Me.txtPlanTitle.Size = New System.Drawing.Size(256, 23)
        Me.txtPlanTitle.TabIndex = 2
        Me.txtPlanTitle.Text = "달력 설정"
        Me.txtPlanTitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(8, 40)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 24)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "표시"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RcCommentLabel1
        '
        Me.RcCommentLabel1.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel1.fnSetText = "달력 한 칸에 표시되는 일정 개수를 설정합니다."
        Me.RcCommentLabel1.Location = New System.Drawing.Point(120, 72)
        Me.RcCommentLabel1.Name = "RcCommentLabel1"
        Me.RcCommentLabel1.Size = New System.Drawing.Size(352, 24)
        Me.RcCommentLabel1.TabIndex = 10
        '
        'cboPlanCalendarCount
        '
        Me.cboPlanCalendarCount.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboPlanCalendarCount.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPlanCalendarCount.fnSetDefaultTextColor = True
        Me.cboPlanCalendarCount.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboPlanCalendarCount.ItemHeight = 19
        Me.cboPlanCalendarCount.Location = New System.Drawing.Point(120, 40)
        Me.cboPlanCalendarCount.Name = "cboPlanCalendarCount"
        Me.cboPlanCalendarCount.Size = New System.Drawing.Size(120, 25)
        Me.cboPlanCalendarCount.TabIndex = 11
        '
        'frmConfigPlanCalendar
        '
        Me.ClientSize = New System.Drawing.Size(496, 272)
        Me.Name = "frmConfigPlanCalendar"
        Me.Text = "달력 설정"
        Me.pnlMain.ResumeLayout(False)
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents txtPlanTitle As Label
    Friend WithEvents RcCommentLabel1 As RiverControl.rcCommentLabel
    Friend WithEvents Label1 As Label
    Friend WithEvents cboPlanCalendarCount As RiverControl.RiverCombo
End Class
