<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMemberRemove
    Inherits frm00ShowDialog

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMemberRemove))
        Me.RcDottedLine2 = New RiverControl.rcDottedLine()
        Me.txtMemberMobile = New System.Windows.Forms.Label()
        Me.lblMobile1 = New System.Windows.Forms.Label()
        Me.txtMemberName = New System.Windows.Forms.Label()
        Me.txtMemberPoint = New System.Windows.Forms.Label()
        Me.lblMemberName = New System.Windows.Forms.Label()
        Me.lblMemberPoint = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtMemberNo = New System.Windows.Forms.Label()
        Me.lblMemberNo = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.chkMemberTF = New RiverControl.rcCheckBox()
        Me.chkPayRemoveTF = New RiverControl.rcCheckBox()
        Me.chkReserveRemoveTF = New RiverControl.rcCheckBox()
        Me.chkCounselRemoveTF = New RiverControl.rcCheckBox()
        Me.chkAttendRemoveTF = New RiverControl.rcCheckBox()
        Me.RcCommentLabel1 = New RiverControl.rcCommentLabel()
        Me.RcCommentLabel2 = New RiverControl.rcCommentLabel()
        Me.RcCheckBox1 = New RiverControl.rcCheckBox()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(328, 480)
        Me.btnCancel.TabIndex = 1
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(216, 480)
        Me.btnOk.TabIndex = 0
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
        Me.pnlMain.Controls.Add(Me.txtMemberNo)
        Me.pnlMain.Controls.Add(Me.lblMemberNo)
        Me.pnlMain.Controls.Add(Me.RcDottedLine2)
        Me.pnlMain.Controls.Add(Me.txtMemberMobile)
        Me.pnlMain.Controls.Add(Me.lblMobile1)
        Me.pnlMain.Controls.Add(Me.txtMemberName)
        Me.pnlMain.Controls.Add(Me.txtMemberPoint)
        Me.pnlMain.Controls.Add(Me.lblMemberName)
        Me.pnlMain.Controls.Add(Me.lblMemberPoint)
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Size = New System.Drawing.Size(424, 464)
        Me.pnlMain.TabIndex = 2
        '
        'RcDottedLine2
        '
        Me.RcDottedLine2.BackColor = System.Drawing.Color.Transparent
        Me.RcDottedLine2.BackgroundImage = CType(resources.GetObject("RcDottedLine2.BackgroundImage"), System.Drawing.Image)
        Me.RcDottedLine2.Location = New System.Drawing.Point(8, 192)
        Me.RcDottedLine2.Name = "RcDottedLine2"
        Me.RcDottedLine2.Size = New System.Drawing.Size(408, 9)
        Me.RcDottedLine2.TabIndex = 10
        Me.RcDottedLine2.TabStop = False
        '
        'txtMemberMobile
        '
        Me.txtMemberMobile.BackColor = System.Drawing.Color.Transparent
        Me.txtMemberMobile.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtMemberMobile.ForeColor = System.Drawing.Color.Black
        Me.txtMemberMobile.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtMemberMobile.Location = New System.Drawing.Point(120, 128)
        Me.txtMemberMobile.Name = "txtMemberMobile"
        Me.txtMemberMobile.Size = New System.Drawing.Size(160, 24)
        Me.txtMemberMobile.TabIndex = 7
        Me.txtMemberMobile.Text = "[휴대폰]"
        Me.txtMemberMobile.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMobile1
        '
        Me.lblMobile1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblMobile1.ForeColor = System.Drawing.Color.DimGray
        Me.lblMobile1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMobile1.Location = New System.Drawing.Point(8, 128)
        Me.lblMobile1.Name = "lblMobile1"
        Me.lblMobile1.Size = New System.Drawing.Size(104, 24)
        Me.lblMobile1.TabIndex = 6
        Me.lblMobile1.Text = "휴대폰"
        Me.lblMobile1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMemberName
        '
        Me.txtMemberName.BackColor = System.Drawing.Color.Transparent
        Me.txtMemberName.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtMemberName.ForeColor = System.Drawing.Color.Black
        Me.txtMemberName.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtMemberName.Location = New System.Drawing.Point(120, 96)
        Me.txtMemberName.Name = "txtMemberName"
        Me.txtMemberName.Size = New System.Drawing.Size(160, 24)
        Me.txtMemberName.TabIndex = 5
        Me.txtMemberName.Text = "[이름]"
        Me.txtMemberName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMemberPoint
        '
        Me.txtMemberPoint.BackColor = System.Drawing.Color.Transparent
        Me.txtMemberPoint.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtMemberPoint.ForeColor = System.Drawing.Color.Black
        Me.txtMemberPoint.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtMemberPoint.Location = New System.Drawing.Point(120, 160)
        Me.txtMemberPoint.Name = "txtMemberPoint"
        Me.txtMemberPoint.Size = New System.Drawing.Size(160, 24)
        Me.txtMemberPoint.TabIndex = 9
        Me.txtMemberPoint.Text = "[포인트]"
        Me.txtMemberPoint.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMemberName
        '
        Me.lblMemberName.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblMemberName.ForeColor = System.Drawing.Color.DimGray
        Me.lblMemberName.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMemberName.Location = New System.Drawing.Point(8, 96)
        Me.lblMemberName.Name = "lblMemberName"
        Me.lblMemberName.Size = New System.Drawing.Size(104, 24)
        Me.lblMemberName.TabIndex = 4
        Me.lblMemberName.Text = "이름"
        Me.lblMemberName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMemberPoint
        '
        Me.lblMemberPoint.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblMemberPoint.ForeColor = System.Drawing.Color.DimGray
        Me.lblMemberPoint.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMemberPoint.Location = New System.Drawing.Point(8, 160)
        Me.lblMemberPoint.Name = "lblMemberPoint"
        Me.lblMemberPoint.Size = New System.Drawing.Size(104, 24)
        Me.lblMemberPoint.TabIndex = 8
        Me.lblMemberPoint.Text = "회원 포인트"
        Me.lblMemberPoint.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "회원 삭제"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMemberNo
        '
        Me.txtMemberNo.BackColor = System.Drawing.Color.Transparent
        Me.txtMemberNo.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtMemberNo.ForeColor = System.Drawing.Color.Black
        Me.txtMemberNo.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtMemberNo.Location = New System.Drawing.Point(120, 64)
        Me.txtMemberNo.Name = "txtMemberNo"
        Me.txtMemberNo.Size = New System.Drawing.Size(160, 24)
        Me.txtMemberNo.TabIndex = 3
        Me.txtMemberNo.Text = "[회원번호]"
        Me.txtMemberNo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMemberNo
        '
        Me.lblMemberNo.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblMemberNo.ForeColor = System.Drawing.Color.DimGray
        Me.lblMemberNo.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMemberNo.Location = New System.Drawing.Point(8, 64)
        Me.lblMemberNo.Name = "lblMemberNo"
        Me.lblMemberNo.Size = New System.Drawing.Size(104, 24)
        Me.lblMemberNo.TabIndex = 2
        Me.lblMemberNo.Text = "회원번호"
        Me.lblMemberNo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.Label25.TabIndex = 1
        Me.Label25.Text = "아래의 회원을 삭제합니다. 삭제시 실데이터가 즉시 삭제됩니다."
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkMemberTF
        '
        Me.chkMemberTF.BackColor = System.Drawing.Color.Transparent
        Me.chkMemberTF.Checked = True
        Me.chkMemberTF.Enabled = False
        Me.chkMemberTF.EventEnabled = True
        Me.chkMemberTF.fnGetText = "회원 정보 즉시 삭제"
        Me.chkMemberTF.Location = New System.Drawing.Point(8, 208)
        Me.chkMemberTF.Name = "chkMemberTF"
        Me.chkMemberTF.Size = New System.Drawing.Size(272, 24)
        Me.chkMemberTF.TabIndex = 11
        '
        'chkPayRemoveTF
        '
        Me.chkPayRemoveTF.BackColor = System.Drawing.Color.Transparent
        Me.chkPayRemoveTF.Checked = True
        Me.chkPayRemoveTF.EventEnabled = False
        Me.chkPayRemoveTF.fnGetText = "회원 판매 내역 함께 삭제"
        Me.chkPayRemoveTF.Location = New System.Drawing.Point(8, 240)
        Me.chkPayRemoveTF.Name = "chkPayRemoveTF"
        Me.chkPayRemoveTF.Size = New System.Drawing.Size(272, 24)
        Me.chkPayRemoveTF.TabIndex = 12
        '
        'chkReserveRemoveTF
        '
        Me.chkReserveRemoveTF.BackColor = System.Drawing.Color.Transparent
        Me.chkReserveRemoveTF.Checked = True
        Me.chkReserveRemoveTF.EventEnabled = False
        Me.chkReserveRemoveTF.fnGetText = "회원 예약 내역 함께 삭제"
        Me.chkReserveRemoveTF.Location = New System.Drawing.Point(8, 272)
        Me.chkReserveRemoveTF.Name = "chkReserveRemoveTF"
        Me.chkReserveRemoveTF.Size = New System.Drawing.Size(272, 24)
        Me.chkReserveRemoveTF.TabIndex = 13
        '
        'chkCounselRemoveTF
        '
        Me.chkCounselRemoveTF.BackColor = System.Drawing.Color.Transparent
        Me.chkCounselRemoveTF.Checked = True
        Me.chkCounselRemoveTF.EventEnabled = False
        Me.chkCounselRemoveTF.fnGetText = "회원 상담 내역 함께 삭제"
        Me.chkCounselRemoveTF.Location = New System.Drawing.Point(8, 304)
        Me.chkCounselRemoveTF.Name = "chkCounselRemoveTF"
        Me.chkCounselRemoveTF.Size = New System.Drawing.Size(272, 24)
        Me.chkCounselRemoveTF.TabIndex = 14
        '
        'chkAttendRemoveTF
        '
        Me.chkAttendRemoveTF.BackColor = System.Drawing.Color.Transparent
        Me.chkAttendRemoveTF.Checked = True
        Me.chkAttendRemoveTF.Enabled = False
        Me.chkAttendRemoveTF.EventEnabled = False
        Me.chkAttendRemoveTF.fnGetText = "회원 출입 내역 함께 삭제"
        Me.chkAttendRemoveTF.Location = New System.Drawing.Point(8, 336)
        Me.chkAttendRemoveTF.Name = "chkAttendRemoveTF"
        Me.chkAttendRemoveTF.Size = New System.Drawing.Size(272, 24)
        Me.chkAttendRemoveTF.TabIndex = 15
        '
        'RcCommentLabel1
        '
        Me.RcCommentLabel1.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel1.fnSetText = "회원 정보는 즉시 삭제됩니다."
        Me.RcCommentLabel1.Location = New System.Drawing.Point(8, 400)
        Me.RcCommentLabel1.Name = "RcCommentLabel1"
        Me.RcCommentLabel1.Size = New System.Drawing.Size(408, 24)
        Me.RcCommentLabel1.TabIndex = 16
        '
        'RcCommentLabel2
        '
        Me.RcCommentLabel2.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel2.fnSetText = "아래 확인을 누르면, 바로 삭제됩니다. (마지막 확인 질문)"
        Me.RcCommentLabel2.Location = New System.Drawing.Point(8, 432)
        Me.RcCommentLabel2.Name = "RcCommentLabel2"
        Me.RcCommentLabel2.Size = New System.Drawing.Size(408, 24)
        Me.RcCommentLabel2.TabIndex = 17
        '
        'RcCheckBox1
        '
        Me.RcCheckBox1.BackColor = System.Drawing.Color.Transparent
        Me.RcCheckBox1.Checked = True
        Me.RcCheckBox1.Enabled = False
        Me.RcCheckBox1.EventEnabled = False
        Me.RcCheckBox1.fnGetText = "회원 포인트, 문서 등 내역 함께 삭제"
        Me.RcCheckBox1.Location = New System.Drawing.Point(8, 368)
        Me.RcCheckBox1.Name = "RcCheckBox1"
        Me.RcCheckBox1.Size = New System.Drawing.Size(272, 24)
        Me.RcCheckBox1.TabIndex = 24
        '
        'frmMemberRemove
        '
        Me.ClientSize = New System.Drawing.Size(440, 520)
        Me.Name = "frmMemberRemove"
        Me.Text = "회원 삭제"
        Me.pnlMain.ResumeLayout(False)
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents txtMemberNo As Label
    Friend WithEvents lblMemberNo As Label
    Friend WithEvents RcDottedLine2 As RiverControl.rcDottedLine
    Friend WithEvents txtMemberMobile As Label
    Friend WithEvents lblMobile1 As Label
    Friend WithEvents txtMemberName As Label
    Friend WithEvents txtMemberPoint As Label
    Friend WithEvents lblMemberName As Label
    Friend WithEvents lblMemberPoint As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents Label25 As Label
    Friend WithEvents RcCommentLabel2 As RiverControl.rcCommentLabel
    Friend WithEvents RcCommentLabel1 As RiverControl.rcCommentLabel
    Friend WithEvents chkAttendRemoveTF As RiverControl.rcCheckBox
    Friend WithEvents chkCounselRemoveTF As RiverControl.rcCheckBox
    Friend WithEvents chkReserveRemoveTF As RiverControl.rcCheckBox
    Friend WithEvents chkPayRemoveTF As RiverControl.rcCheckBox
    Friend WithEvents chkMemberTF As RiverControl.rcCheckBox
    Friend WithEvents RcCheckBox1 As RiverControl.rcCheckBox
End Class
