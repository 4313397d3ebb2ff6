<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMemberRemoveAll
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
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.chkAttendRemoveTF = New RiverControl.rcCheckBox()
        Me.chkCounselRemoveTF = New RiverControl.rcCheckBox()
        Me.chkReserveRemoveTF = New RiverControl.rcCheckBox()
        Me.chkPayRemoveTF = New RiverControl.rcCheckBox()
        Me.chkMemberTF = New RiverControl.rcCheckBox()
        Me.RcCommentLabel2 = New RiverControl.rcCommentLabel()
        Me.RcCommentLabel1 = New RiverControl.rcCommentLabel()
        Me.RcCheckBox1 = New RiverControl.rcCheckBox()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(328, 336)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(216, 336)
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.RcCheckBox1)
        Me.pnlMain.Controls.Add(Me.RcCommentLabel2)
        Me.pnlMain.Controls.Add(Me.RcCommentLabel1)
        Me.pnlMain.Controls.Add(Me.chkAttendRemoveTF)
        Me.pnlMain.Controls.Add(Me.chkCounselRemoveTF)
        Me.pnlMain.Controls.Add(Me.chkReserveRemoveTF)
        Me.pnlMain.Controls.Add(Me.chkPayRemoveTF)
        Me.pnlMain.Controls.Add(Me.chkMemberTF)
        Me.pnlMain.Controls.Add(Me.Label25)
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Size = New System.Drawing.Size(424, 320)
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.DimGray
        Me.Label25.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label25.Location = New System.Drawing.Point(8, 32)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(408, 23)
        Me.Label25.TabIndex = 3
        Me.Label25.Text = "회원 정보 삭제시 판매, 예약, 상담 내역은 남겨둘 수 있습니다."
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label14.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label14.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label14.Location = New System.Drawing.Point(8, 8)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(408, 23)
        Me.Label14.TabIndex = 2
        Me.Label14.Text = "회원 일괄 삭제"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkAttendRemoveTF
        '
        Me.chkAttendRemoveTF.BackColor = System.Drawing.Color.Transparent
        Me.chkAttendRemoveTF.Checked = True
        Me.chkAttendRemoveTF.Enabled = False
        Me.chkAttendRemoveTF.EventEnabled = False
        Me.chkAttendRemoveTF.fnGetText = "회원 출입 내역 함께 삭제"
        Me.chkAttendRemoveTF.Location = New System.Drawing.Point(8, 192)
        Me.chkAttendRemoveTF.Name = "chkAttendRemoveTF"
        Me.chkAttendRemoveTF.Size = New System.Drawing.Size(272, 24)
        Me.chkAttendRemoveTF.TabIndex = 20
        '
        'chkCounselRemoveTF
        '
        Me.chkCounselRemoveTF.BackColor = System.Drawing.Color.Transparent
        Me.chkCounselRemoveTF.Checked = True
        Me.chkCounselRemoveTF.EventEnabled = False
        Me.chkCounselRemoveTF.fnGetText = "회원 상담 내역 함께 삭제"
        Me.chkCounselRemoveTF.Location = New System.Drawing.Point(8, 160)
        Me.chkCounselRemoveTF.Name = "chkCounselRemoveTF"
        Me.chkCounselRemoveTF.Size = New System.Drawing.Size(272, 24)
        Me.chkCounselRemoveTF.TabIndex = 19
        '
        'chkReserveRemoveTF
        '
        Me.chkReserveRemoveTF.BackColor = System.Drawing.Color.Transparent
        Me.chkReserveRemoveTF.Checked = True
        Me.chkReserveRemoveTF.EventEnabled = False
        Me.chkReserveRemoveTF.fnGetText = "회원 예약 내역 함께 삭제"
        Me.chkReserveRemoveTF.Location = New System.Drawing.Point(8, 128)
        Me.chkReserveRemoveTF.Name = "chkReserveRemoveTF"
        Me.chkReserveRemoveTF.Size = New System.Drawing.Size(272, 24)
        Me.chkReserveRemoveTF.TabIndex = 18
        '
        'chkPayRemoveTF
        '
        Me.chkPayRemoveTF.BackColor = System.Drawing.Color.Transparent
        Me.chkPayRemoveTF.Checked = True
        Me.chkPayRemoveTF.EventEnabled = False
        Me.chkPayRemoveTF.fnGetText = "회원 판매 내역 함께 삭제"
        Me.chkPayRemoveTF.Location = New System.Drawing.Point(8, 96)
        Me.chkPayRemoveTF.Name = "chkPayRemoveTF"
        Me.chkPayRemoveTF.Size = New System.Drawing.Size(272, 24)
        Me.chkPayRemoveTF.TabIndex = 17
        '
        'chkMemberTF
        '
        Me.chkMemberTF.BackColor = System.Drawing.Color.Transparent
        Me.chkMemberTF.Checked = True
        Me.chkMemberTF.Enabled = False
        Me.chkMemberTF.EventEnabled = True
        Me.chkMemberTF.fnGetText = "회원 정보 즉시 삭제"
        Me.chkMemberTF.Location = New System.Drawing.Point(8, 64)
        Me.chkMemberTF.Name = "chkMemberTF"
        Me.chkMemberTF.Size = New System.Drawing.Size(272, 24)
        Me.chkMemberTF.TabIndex = 16
        '
        'RcCommentLabel2
        '
        Me.RcCommentLabel2.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel2.fnSetText = "아래 확인을 누르면, 바로 삭제됩니다. (마지막 확인 질문)"
        Me.RcCommentLabel2.Location = New System.Drawing.Point(8, 288)
        Me.RcCommentLabel2.Name = "RcCommentLabel2"
        Me.RcCommentLabel2.Size = New System.Drawing.Size(408, 24)
        Me.RcCommentLabel2.TabIndex = 22
        '
        'RcCommentLabel1
        '
        Me.RcCommentLabel1.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel1.fnSetText = "회원 정보는 즉시 삭제됩니다."
        Me.RcCommentLabel1.Location = New System.Drawing.Point(8, 256)
        Me.RcCommentLabel1.Name = "RcCommentLabel1"
        Me.RcCommentLabel1.Size = New System.Drawing.Size(408, 24)
        Me.RcCommentLabel1.TabIndex = 21
        '
        'RcCheckBox1
        '
        Me.RcCheckBox1.BackColor = System.Drawing.Color.Transparent
        Me.RcCheckBox1.Checked = True
        Me.RcCheckBox1.Enabled = False
        Me.RcCheckBox1.EventEnabled = False
        Me.RcCheckBox1.fnGetText = "회원 포인트, 문서 등 내역 함께 삭제"
        Me.RcCheckBox1.Location = New System.Drawing.Point(8, 224)
        Me.RcCheckBox1.Name = "RcCheckBox1"
        Me.RcCheckBox1.Size = New System.Drawing.Size(272, 24)
        Me.RcCheckBox1.TabIndex = 23
        '
        'frmMemberRemoveAll
        '
        Me.ClientSize = New System.Drawing.Size(440, 376)
        Me.Name = "frmMemberRemoveAll"
        Me.Text = "회원 일괄 삭제"
        Me.pnlMain.ResumeLayout(False)
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Label25 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents chkAttendRemoveTF As RiverControl.rcCheckBox
    Friend WithEvents chkCounselRemoveTF As RiverControl.rcCheckBox
    Friend WithEvents chkReserveRemoveTF As RiverControl.rcCheckBox
    Friend WithEvents chkPayRemoveTF As RiverControl.rcCheckBox
    Friend WithEvents chkMemberTF As RiverControl.rcCheckBox
    Friend WithEvents RcCommentLabel2 As RiverControl.rcCommentLabel
    Friend WithEvents RcCommentLabel1 As RiverControl.rcCommentLabel
    Friend WithEvents RcCheckBox1 As RiverControl.rcCheckBox
End Class
