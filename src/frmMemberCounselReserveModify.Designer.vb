<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMemberCounselReserveModify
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
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.chkCounselTF = New RiverControl.rcCheckBox()
        Me.dtpCounselReserve = New System.Windows.Forms.DateTimePicker()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.dtpCounselReserveTime = New System.Windows.Forms.DateTimePicker()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(240, 128)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(128, 128)
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.dtpCounselReserveTime)
        Me.pnlMain.Controls.Add(Me.Label1)
        Me.pnlMain.Controls.Add(Me.Label38)
        Me.pnlMain.Controls.Add(Me.chkCounselTF)
        Me.pnlMain.Controls.Add(Me.dtpCounselReserve)
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Size = New System.Drawing.Size(336, 112)
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label14.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label14.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label14.Location = New System.Drawing.Point(8, 8)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(312, 23)
        Me.Label14.TabIndex = 1
        Me.Label14.Text = "상담 예정일 변경"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label38.ForeColor = System.Drawing.Color.DimGray
        Me.Label38.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label38.Location = New System.Drawing.Point(8, 72)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(80, 24)
        Me.Label38.TabIndex = 30
        Me.Label38.Text = "예정 일자"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkCounselTF
        '
        Me.chkCounselTF.BackColor = System.Drawing.Color.Transparent
        Me.chkCounselTF.Checked = False
        Me.chkCounselTF.EventEnabled = True
        Me.chkCounselTF.fnGetText = "예약"
        Me.chkCounselTF.Location = New System.Drawing.Point(96, 40)
        Me.chkCounselTF.Name = "chkCounselTF"
        Me.chkCounselTF.Size = New System.Drawing.Size(72, 24)
        Me.chkCounselTF.TabIndex = 32
        '
        'dtpCounselReserve
        '
        Me.dtpCounselReserve.Enabled = False
        Me.dtpCounselReserve.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpCounselReserve.Location = New System.Drawing.Point(96, 72)
        Me.dtpCounselReserve.Name = "dtpCounselReserve"
        Me.dtpCounselReserve.Size = New System.Drawing.Size(136, 25)
        Me.dtpCounselReserve.TabIndex = 31
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(8, 40)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(80, 24)
        Me.Label1.TabIndex = 33
        Me.Label1.Text = "상담 예정"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'dtpCounselReserveTime
        '
        Me.dtpCounselReserveTime.CustomFormat = "HH:mm"
        Me.dtpCounselReserveTime.Enabled = False
        Me.dtpCounselReserveTime.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpCounselReserveTime.Location = New System.Drawing.Point(240, 72)
        Me.dtpCounselReserveTime.Name = "dtpCounselReserveTime"
        Me.dtpCounselReserveTime.ShowUpDown = True
        Me.dtpCounselReserveTime.Size = New System.Drawing.Size(88, 25)
        Me.dtpCounselReserveTime.TabIndex = 34
        '
        'frmMemberCounselReserveModify
        '
        Me.ClientSize = New System.Drawing.Size(352, 168)
        Me.Name = "frmMemberCounselReserveModify"
        Me.Text = "상담 예정일 변경"
        Me.pnlMain.ResumeLayout(False)
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Label14 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents Label38 As Label
    Friend WithEvents chkCounselTF As RiverControl.rcCheckBox
    Friend WithEvents dtpCounselReserve As DateTimePicker
    Friend WithEvents dtpCounselReserveTime As DateTimePicker
End Class
