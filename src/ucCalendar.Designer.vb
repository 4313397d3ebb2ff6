<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucCalendar
    Inherits System.Windows.Forms.UserControl

    'UserControl은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    '참고: 다음 프로시저는 Windows Form 디자이너에 필요합니다.
    '수정하려면 Windows Form 디자이너를 사용하십시오.  
    '코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.MonthScheduleControl1 = New RiverSchedule.MonthScheduleControl
        CType(Me.MonthScheduleControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MonthScheduleControl1
        '
        Me.MonthScheduleControl1.Date = New Date(2022, 1, 1, 0, 0, 0, 0)
        Me.MonthScheduleControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MonthScheduleControl1.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.MonthScheduleControl1.Location = New System.Drawing.Point(0, 0)
        Me.MonthScheduleControl1.Name = "MonthScheduleControl1"
        Me.MonthScheduleControl1.Size = New System.Drawing.Size(1362, 742)
        Me.MonthScheduleControl1.TabIndex = 54
        Me.MonthScheduleControl1.Text = "MonthScheduleControl1"
        '
        'ucCalendar
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.MonthScheduleControl1)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.Name = "ucCalendar"
        Me.Size = New System.Drawing.Size(1362, 742)
        CType(Me.MonthScheduleControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents MonthScheduleControl1 As RiverSchedule.MonthScheduleControl
End Class
