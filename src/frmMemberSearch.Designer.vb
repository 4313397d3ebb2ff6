<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMemberSearch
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
        Me.lblKeyword = New System.Windows.Forms.Label()
        Me.txtKeyword = New RiverControl.RiverTextBox()
        Me.btnSearch = New RiverControl.RiverButton()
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
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(688, 456)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(576, 456)
        Me.btnOk.Text = "선택"
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.lvMember)
        Me.pnlMain.Controls.Add(Me.btnSearch)
        Me.pnlMain.Controls.Add(Me.txtKeyword)
        Me.pnlMain.Controls.Add(Me.lblKeyword)
        Me.pnlMain.Controls.Add(Me.lblTitle)
        Me.pnlMain.Size = New System.Drawing.Size(784, 440)
        '
        'lblTitle
        '
        Me.lblTitle.BackColor = System.Drawing.Color.Transparent
        Me.lblTitle.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.lblTitle.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(432, 23)
        Me.lblTitle.TabIndex = 0
        Me.lblTitle.Text = "회원 검색"
        '
        'lblKeyword
        '
        Me.lblKeyword.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblKeyword.ForeColor = System.Drawing.Color.DimGray
        Me.lblKeyword.Location = New System.Drawing.Point(8, 40)
        Me.lblKeyword.Name = "lblKeyword"
        Me.lblKeyword.Size = New System.Drawing.Size(104, 32)
        Me.lblKeyword.TabIndex = 1
        Me.lblKeyword.Text = "이름/번호"
        Me.lblKeyword.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtKeyword
        '
        Me.txtKeyword.BackColor = System.Drawing.Color.White
        Me.txtKeyword.Font = New System.Drawing.Font("맑은 고딕", 14.0!, System.Drawing.FontStyle.Bold)
        Me.txtKeyword.Location = New System.Drawing.Point(120, 40)
        Me.txtKeyword.MaxLength = 40
        Me.txtKeyword.Name = "txtKeyword"
        Me.txtKeyword.Size = New System.Drawing.Size(240, 32)
        Me.txtKeyword.TabIndex = 2
        '
        'btnSearch
        '
        Me.btnSearch.Location = New System.Drawing.Point(368, 40)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(104, 32)
        Me.btnSearch.TabIndex = 3
        Me.btnSearch.Text = "찾기"
        '
        'lvMember
        '
        Me.lvMember.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.chMemberNo, Me.chMemberName, Me.chNickName, Me.chGroupName, Me.chMobile1, Me.chUserName, Me.chRegDate})
        Me.lvMember.FullRowSelect = True
        Me.lvMember.GridLines = True
        Me.lvMember.HideSelection = False
        Me.lvMember.Location = New System.Drawing.Point(8, 80)
        Me.lvMember.MultiSelect = False
        Me.lvMember.Name = "lvMember"
        Me.lvMember.Size = New System.Drawing.Size(768, 352)
        Me.lvMember.TabIndex = 4
        Me.lvMember.View = System.Windows.Forms.View.Details
        '
        'chMemberNo
        '
        Me.chMemberNo.Text = "회원번호"
        Me.chMemberNo.Width = 80
        '
        'chMemberName
        '
        Me.chMemberName.Text = "이름"
        Me.chMemberName.Width = 100
        '
        'chNickName
        '
        Me.chNickName.Text = "별칭"
        Me.chNickName.Width = 90
        '
        'chGroupName
        '
        Me.chGroupName.Text = "그룹"
        Me.chGroupName.Width = 100
        '
        'chMobile1
        '
        Me.chMobile1.Text = "휴대폰"
        Me.chMobile1.Width = 120
        '
        'chUserName
        '
        Me.chUserName.Text = "담당자"
        Me.chUserName.Width = 90
        '
        'chRegDate
        '
        Me.chRegDate.Text = "등록일"
        Me.chRegDate.Width = 100
        '
        'frmMemberSearch
        '
        Me.ClientSize = New System.Drawing.Size(800, 496)
        Me.Name = "frmMemberSearch"
        Me.Text = "회원 검색"
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents lblKeyword As System.Windows.Forms.Label
    Friend WithEvents txtKeyword As RiverControl.RiverTextBox
    Friend WithEvents btnSearch As RiverControl.RiverButton
    Friend WithEvents lvMember As RiverControl.RiverLsitView
    Friend WithEvents chMemberNo As System.Windows.Forms.ColumnHeader
    Friend WithEvents chMemberName As System.Windows.Forms.ColumnHeader
    Friend WithEvents chNickName As System.Windows.Forms.ColumnHeader
    Friend WithEvents chGroupName As System.Windows.Forms.ColumnHeader
    Friend WithEvents chMobile1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents chUserName As System.Windows.Forms.ColumnHeader
    Friend WithEvents chRegDate As System.Windows.Forms.ColumnHeader
End Class
