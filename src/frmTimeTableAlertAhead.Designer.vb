<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTimeTableAlertAhead
    Inherits System.Windows.Forms.Form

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
        Me.lblFormTitle = New System.Windows.Forms.Label()
        Me.txtMessage = New RiverControl.RiverTextBox()
        Me.btnPin = New RiverControl.RiverButton()
        Me.btnClose = New RiverControl.RiverButton()
        Me.ProgressBar = New System.Windows.Forms.ProgressBar()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'lblFormTitle
        '
        Me.lblFormTitle.BackColor = System.Drawing.Color.SteelBlue
        Me.lblFormTitle.ForeColor = System.Drawing.Color.White
        Me.lblFormTitle.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.lblFormTitle.Location = New System.Drawing.Point(0, 0)
        Me.lblFormTitle.Size = New System.Drawing.Size(400, 32)
        Me.lblFormTitle.Text = "타임테이블 알림"
        Me.lblFormTitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFormTitle.Name = "lblFormTitle"
        '
        'txtMessage
        '
        Me.txtMessage.Location = New System.Drawing.Point(16, 44)
        Me.txtMessage.Size = New System.Drawing.Size(368, 48)
        Me.txtMessage.Multiline = True
        Me.txtMessage.ReadOnly = True
        Me.txtMessage.BackColor = System.Drawing.Color.White
        Me.txtMessage.Name = "txtMessage"
        Me.txtMessage.TabIndex = 0
        '
        'btnPin
        '
        Me.btnPin.Location = New System.Drawing.Point(160, 88)
        Me.btnPin.Size = New System.Drawing.Size(104, 32)
        Me.btnPin.Text = "고정"
        Me.btnPin.Name = "btnPin"
        Me.btnPin.TabIndex = 1
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(272, 88)
        Me.btnClose.Size = New System.Drawing.Size(112, 32)
        Me.btnClose.Text = "닫기"
        Me.btnClose.Name = "btnClose"
        Me.btnClose.TabIndex = 2
        '
        'ProgressBar
        '
        Me.ProgressBar.Location = New System.Drawing.Point(0, 152)
        Me.ProgressBar.Size = New System.Drawing.Size(400, 8)
        Me.ProgressBar.Name = "ProgressBar"
        Me.ProgressBar.TabIndex = 3
        '
        'Timer1
        '
        '
        'frmTimeTableAlertAhead
        '
        Me.Controls.Add(Me.ProgressBar)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnPin)
        Me.Controls.Add(Me.txtMessage)
        Me.Controls.Add(Me.lblFormTitle)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(400, 160)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.TopMost = True
        Me.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.Name = "frmTimeTableAlertAhead"
        Me.Text = "타임테이블 알림"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents lblFormTitle As System.Windows.Forms.Label
    Friend WithEvents txtMessage As RiverControl.RiverTextBox
    Friend WithEvents btnPin As RiverControl.RiverButton
    Friend WithEvents btnClose As RiverControl.RiverButton
    Friend WithEvents ProgressBar As System.Windows.Forms.ProgressBar
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
End Class
