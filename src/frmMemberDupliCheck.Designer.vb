<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMemberDupliCheck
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
        Me.lblInfo = New System.Windows.Forms.Label()
        Me.lvMember = New RiverControl.RiverLsitView()
        Me.chMemberNo = New System.Windows.Forms.ColumnHeader()
        Me.chMemberName = New System.Windows.Forms.ColumnHeader()
        Me.chNickName = New System.Windows.Forms.ColumnHeader()
        Me.chGroupName = New System.Windows.Forms.ColumnHeader()
        Me.chMobile1 = New System.Windows.Forms.ColumnHeader()
        Me.chUserName = New System.Windows.Forms.ColumnHeader()
        Me.chRegDate = New System.Windows.Forms.ColumnHeader()
        Me.pnlMain.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(576, 400)
        Me.btnOk.Text = "선택"
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(688, 400)
        Me.btnCancel.Text = "창 닫기"
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.lvMember)
        Me.pnlMain.Controls.Add(Me.lblInfo)
        Me.pnlMain.Controls.Add(Me.lblTitle)
        Me.pnlMain.Size = New System.Drawing.Size(784, 384)
        '
        'lblTitle
        '
        Me.lblTitle.BackColor = System.Drawing.Color.Transparent
        Me.lblTitle.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.lblTitle.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblTitle.Size = New System.Drawing.Size(432, 23)
        Me.lblTitle.Text = "중복 회원 확인"
        Me.lblTitle.Name = "lblTitle"
        '
        'lblInfo
        '
        Me.lblInfo.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblInfo.ForeColor = System.Drawing.Color.DimGray
        Me.lblInfo.Location = New System.Drawing.Point(8, 40)
        Me.lblInfo.Size = New System.Drawing.Size(768, 24)
        Me.lblInfo.Text = "같은 이름 또는 번호로 등록된 회원입니다. 기존 회원을 선택하면 그 회원 정보를 불러옵니다."
        Me.lblInfo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblInfo.Name = "lblInfo"
        '
        'lvMember
        '
        Me.lvMember.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.chMemberNo, Me.chMemberName, Me.chNickName, Me.chGroupName, Me.chMobile1, Me.chUserName, Me.chRegDate})
        Me.lvMember.Location = New System.Drawing.Point(8, 72)
        Me.lvMember.Size = New System.Drawing.Size(768, 304)
        Me.lvMember.MultiSelect = False
        Me.lvMember.Name = "lvMember"
        Me.lvMember.TabIndex = 0
        Me.lvMember.FullRowSelect = True
        Me.lvMember.GridLines = True
        Me.lvMember.HideSelection = False
        Me.lvMember.View = System.Windows.Forms.View.Details
        Me.chMemberNo.Text = "회원번호"
        Me.chMemberNo.Width = 80
        Me.chMemberName.Text = "이름"
        Me.chMemberName.Width = 100
        Me.chNickName.Text = "별칭"
        Me.chNickName.Width = 90
        Me.chGroupName.Text = "그룹"
        Me.chGroupName.Width = 100
        Me.chMobile1.Text = "휴대폰"
        Me.chMobile1.Width = 120
        Me.chUserName.Text = "담당자"
        Me.chUserName.Width = 90
        Me.chRegDate.Text = "등록일"
        Me.chRegDate.Width = 100
        '
        'frmMemberDupliCheck
        '
        Me.ClientSize = New System.Drawing.Size(800, 440)
        Me.Name = "frmMemberDupliCheck"
        Me.Text = "중복 회원 확인"
        Me.pnlMain.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents lblInfo As System.Windows.Forms.Label
    Friend WithEvents lvMember As RiverControl.RiverLsitView
    Friend WithEvents chMemberNo As System.Windows.Forms.ColumnHeader
    Friend WithEvents chMemberName As System.Windows.Forms.ColumnHeader
    Friend WithEvents chNickName As System.Windows.Forms.ColumnHeader
    Friend WithEvents chGroupName As System.Windows.Forms.ColumnHeader
    Friend WithEvents chMobile1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents chUserName As System.Windows.Forms.ColumnHeader
    Friend WithEvents chRegDate As System.Windows.Forms.ColumnHeader
End Class
