<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmKsNetPrintPaperReq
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
        Me.lblPaperCount = New System.Windows.Forms.Label()
        Me.cboPaperCount = New RiverControl.RiverCombo()
        Me.lblRecvName = New System.Windows.Forms.Label()
        Me.txtRecvName = New RiverControl.RiverTextBox()
        Me.lblRecvMobile = New System.Windows.Forms.Label()
        Me.txtRecvMobile = New RiverControl.RiverTextBox()
        Me.lblRecvAddress = New System.Windows.Forms.Label()
        Me.txtRecvAddress = New RiverControl.RiverTextBox()
        Me.lblEtcMemo = New System.Windows.Forms.Label()
        Me.txtEtcMemo = New RiverControl.RiverTextBox()
        Me.pnlMain.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(384, 268)
        Me.btnCancel.Text = "취소"
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(272, 268)
        Me.btnOk.Text = "신청"
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.lblInfo)
        Me.pnlMain.Controls.Add(Me.lblPaperCount)
        Me.pnlMain.Controls.Add(Me.cboPaperCount)
        Me.pnlMain.Controls.Add(Me.lblRecvName)
        Me.pnlMain.Controls.Add(Me.txtRecvName)
        Me.pnlMain.Controls.Add(Me.lblRecvMobile)
        Me.pnlMain.Controls.Add(Me.txtRecvMobile)
        Me.pnlMain.Controls.Add(Me.lblRecvAddress)
        Me.pnlMain.Controls.Add(Me.txtRecvAddress)
        Me.pnlMain.Controls.Add(Me.lblEtcMemo)
        Me.pnlMain.Controls.Add(Me.txtEtcMemo)
        Me.pnlMain.Size = New System.Drawing.Size(480, 252)
        '
        'lblInfo
        '
        Me.lblInfo.BackColor = System.Drawing.Color.Transparent
        Me.lblInfo.ForeColor = System.Drawing.Color.Gray
        Me.lblInfo.Location = New System.Drawing.Point(16, 16)
        Me.lblInfo.Name = "lblInfo"
        Me.lblInfo.Size = New System.Drawing.Size(448, 40)
        Me.lblInfo.TabIndex = 0
        Me.lblInfo.Text = "카드 단말기 영수증 용지를 신청합니다. 신청 내용 확인 후 발송해 드립니다."
        Me.lblInfo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPaperCount
        '
        Me.lblPaperCount.BackColor = System.Drawing.Color.Transparent
        Me.lblPaperCount.Location = New System.Drawing.Point(16, 64)
        Me.lblPaperCount.Name = "lblPaperCount"
        Me.lblPaperCount.Size = New System.Drawing.Size(120, 28)
        Me.lblPaperCount.TabIndex = 1
        Me.lblPaperCount.Text = "신청 수량"
        Me.lblPaperCount.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboPaperCount
        '
        Me.cboPaperCount.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPaperCount.Location = New System.Drawing.Point(144, 64)
        Me.cboPaperCount.Name = "cboPaperCount"
        Me.cboPaperCount.Size = New System.Drawing.Size(240, 28)
        Me.cboPaperCount.TabIndex = 2
        '
        'lblRecvName
        '
        Me.lblRecvName.BackColor = System.Drawing.Color.Transparent
        Me.lblRecvName.Location = New System.Drawing.Point(16, 100)
        Me.lblRecvName.Name = "lblRecvName"
        Me.lblRecvName.Size = New System.Drawing.Size(120, 28)
        Me.lblRecvName.TabIndex = 3
        Me.lblRecvName.Text = "받는 분"
        Me.lblRecvName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtRecvName
        '
        Me.txtRecvName.Location = New System.Drawing.Point(144, 100)
        Me.txtRecvName.MaxLength = 20
        Me.txtRecvName.Name = "txtRecvName"
        Me.txtRecvName.Size = New System.Drawing.Size(240, 28)
        Me.txtRecvName.TabIndex = 4
        Me.txtRecvName.Text = ""
        '
        'lblRecvMobile
        '
        Me.lblRecvMobile.BackColor = System.Drawing.Color.Transparent
        Me.lblRecvMobile.Location = New System.Drawing.Point(16, 136)
        Me.lblRecvMobile.Name = "lblRecvMobile"
        Me.lblRecvMobile.Size = New System.Drawing.Size(120, 28)
        Me.lblRecvMobile.TabIndex = 5
        Me.lblRecvMobile.Text = "연락처"
        Me.lblRecvMobile.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtRecvMobile
        '
        Me.txtRecvMobile.Location = New System.Drawing.Point(144, 136)
        Me.txtRecvMobile.MaxLength = 13
        Me.txtRecvMobile.Name = "txtRecvMobile"
        Me.txtRecvMobile.Size = New System.Drawing.Size(240, 28)
        Me.txtRecvMobile.TabIndex = 6
        Me.txtRecvMobile.Text = ""
        '
        'lblRecvAddress
        '
        Me.lblRecvAddress.BackColor = System.Drawing.Color.Transparent
        Me.lblRecvAddress.Location = New System.Drawing.Point(16, 172)
        Me.lblRecvAddress.Name = "lblRecvAddress"
        Me.lblRecvAddress.Size = New System.Drawing.Size(120, 28)
        Me.lblRecvAddress.TabIndex = 7
        Me.lblRecvAddress.Text = "받는 주소"
        Me.lblRecvAddress.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtRecvAddress
        '
        Me.txtRecvAddress.Location = New System.Drawing.Point(144, 172)
        Me.txtRecvAddress.MaxLength = 100
        Me.txtRecvAddress.Name = "txtRecvAddress"
        Me.txtRecvAddress.Size = New System.Drawing.Size(320, 28)
        Me.txtRecvAddress.TabIndex = 8
        Me.txtRecvAddress.Text = ""
        '
        'lblEtcMemo
        '
        Me.lblEtcMemo.BackColor = System.Drawing.Color.Transparent
        Me.lblEtcMemo.Location = New System.Drawing.Point(16, 208)
        Me.lblEtcMemo.Name = "lblEtcMemo"
        Me.lblEtcMemo.Size = New System.Drawing.Size(120, 28)
        Me.lblEtcMemo.TabIndex = 9
        Me.lblEtcMemo.Text = "메모"
        Me.lblEtcMemo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtEtcMemo
        '
        Me.txtEtcMemo.Location = New System.Drawing.Point(144, 208)
        Me.txtEtcMemo.MaxLength = 100
        Me.txtEtcMemo.Name = "txtEtcMemo"
        Me.txtEtcMemo.Size = New System.Drawing.Size(320, 28)
        Me.txtEtcMemo.TabIndex = 10
        Me.txtEtcMemo.Text = ""
        '
        'frmKsNetPrintPaperReq
        '
        Me.ClientSize = New System.Drawing.Size(496, 308)
        Me.Name = "frmKsNetPrintPaperReq"
        Me.Text = "영수증 용지 신청"
        Me.pnlMain.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblInfo As System.Windows.Forms.Label
    Friend WithEvents lblPaperCount As System.Windows.Forms.Label
    Friend WithEvents cboPaperCount As RiverControl.RiverCombo
    Friend WithEvents lblRecvName As System.Windows.Forms.Label
    Friend WithEvents txtRecvName As RiverControl.RiverTextBox
    Friend WithEvents lblRecvMobile As System.Windows.Forms.Label
    Friend WithEvents txtRecvMobile As RiverControl.RiverTextBox
    Friend WithEvents lblRecvAddress As System.Windows.Forms.Label
    Friend WithEvents txtRecvAddress As RiverControl.RiverTextBox
    Friend WithEvents lblEtcMemo As System.Windows.Forms.Label
    Friend WithEvents txtEtcMemo As RiverControl.RiverTextBox
End Class
