<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmConfigSenderNumAdd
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
        Me.lblInfo = New System.Windows.Forms.Label()
        Me.lblSenderName = New System.Windows.Forms.Label()
        Me.txtSenderName = New RiverControl.RiverTextBox()
        Me.lblSenderNumber = New System.Windows.Forms.Label()
        Me.txtSenderNumber = New RiverControl.RiverTextBox()
        Me.pnlMain.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(320, 160)
        Me.btnCancel.Text = "취소"
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(208, 160)
        Me.btnOk.Text = "등록"
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.lblInfo)
        Me.pnlMain.Controls.Add(Me.lblSenderName)
        Me.pnlMain.Controls.Add(Me.txtSenderName)
        Me.pnlMain.Controls.Add(Me.lblSenderNumber)
        Me.pnlMain.Controls.Add(Me.txtSenderNumber)
        Me.pnlMain.Size = New System.Drawing.Size(416, 144)
        '
        'lblInfo
        '
        Me.lblInfo.BackColor = System.Drawing.Color.Transparent
        Me.lblInfo.ForeColor = System.Drawing.Color.Gray
        Me.lblInfo.Location = New System.Drawing.Point(16, 16)
        Me.lblInfo.Name = "lblInfo"
        Me.lblInfo.Size = New System.Drawing.Size(384, 40)
        Me.lblInfo.TabIndex = 0
        Me.lblInfo.Text = "문자 발송에 사용할 발신번호를 입력하여 주세요. 등록 후 서류를 제출하여 주세요."
        Me.lblInfo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSenderName
        '
        Me.lblSenderName.BackColor = System.Drawing.Color.Transparent
        Me.lblSenderName.Location = New System.Drawing.Point(16, 64)
        Me.lblSenderName.Name = "lblSenderName"
        Me.lblSenderName.Size = New System.Drawing.Size(120, 28)
        Me.lblSenderName.TabIndex = 1
        Me.lblSenderName.Text = "이름"
        Me.lblSenderName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtSenderName
        '
        Me.txtSenderName.Location = New System.Drawing.Point(144, 64)
        Me.txtSenderName.MaxLength = 20
        Me.txtSenderName.Name = "txtSenderName"
        Me.txtSenderName.Size = New System.Drawing.Size(240, 28)
        Me.txtSenderName.TabIndex = 2
        Me.txtSenderName.Text = ""
        '
        'lblSenderNumber
        '
        Me.lblSenderNumber.BackColor = System.Drawing.Color.Transparent
        Me.lblSenderNumber.Location = New System.Drawing.Point(16, 100)
        Me.lblSenderNumber.Name = "lblSenderNumber"
        Me.lblSenderNumber.Size = New System.Drawing.Size(120, 28)
        Me.lblSenderNumber.TabIndex = 3
        Me.lblSenderNumber.Text = "발신번호"
        Me.lblSenderNumber.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtSenderNumber
        '
        Me.txtSenderNumber.Location = New System.Drawing.Point(144, 100)
        Me.txtSenderNumber.MaxLength = 13
        Me.txtSenderNumber.Name = "txtSenderNumber"
        Me.txtSenderNumber.Size = New System.Drawing.Size(240, 28)
        Me.txtSenderNumber.TabIndex = 4
        Me.txtSenderNumber.Text = ""
        '
        'frmConfigSenderNumAdd
        '
        Me.ClientSize = New System.Drawing.Size(432, 200)
        Me.Name = "frmConfigSenderNumAdd"
        Me.Text = "발신번호 등록"
        Me.pnlMain.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblInfo As System.Windows.Forms.Label
    Friend WithEvents lblSenderName As System.Windows.Forms.Label
    Friend WithEvents txtSenderName As RiverControl.RiverTextBox
    Friend WithEvents lblSenderNumber As System.Windows.Forms.Label
    Friend WithEvents txtSenderNumber As RiverControl.RiverTextBox
End Class
