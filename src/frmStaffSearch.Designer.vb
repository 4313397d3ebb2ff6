<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmStaffSearch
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
        Me.lvStaff = New RiverControl.RiverLsitView()
        Me.chLoginName = New System.Windows.Forms.ColumnHeader()
        Me.chLoginMobile = New System.Windows.Forms.ColumnHeader()
        Me.chLoginEmail = New System.Windows.Forms.ColumnHeader()
        Me.pnlMain.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(368, 400)
        Me.btnOk.Text = "선택"
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(480, 400)
        Me.btnCancel.Text = "창 닫기"
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.lvStaff)
        Me.pnlMain.Controls.Add(Me.btnSearch)
        Me.pnlMain.Controls.Add(Me.txtKeyword)
        Me.pnlMain.Controls.Add(Me.lblKeyword)
        Me.pnlMain.Controls.Add(Me.lblTitle)
        Me.pnlMain.Size = New System.Drawing.Size(576, 384)
        '
        'lblTitle
        '
        Me.lblTitle.BackColor = System.Drawing.Color.Transparent
        Me.lblTitle.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.lblTitle.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblTitle.Size = New System.Drawing.Size(432, 23)
        Me.lblTitle.Text = "직원 검색"
        Me.lblTitle.Name = "lblTitle"
        '
        'lblKeyword
        '
        Me.lblKeyword.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblKeyword.ForeColor = System.Drawing.Color.DimGray
        Me.lblKeyword.Location = New System.Drawing.Point(8, 40)
        Me.lblKeyword.Size = New System.Drawing.Size(104, 32)
        Me.lblKeyword.Text = "이름"
        Me.lblKeyword.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblKeyword.Name = "lblKeyword"
        '
        'txtKeyword
        '
        Me.txtKeyword.Location = New System.Drawing.Point(120, 40)
        Me.txtKeyword.Size = New System.Drawing.Size(216, 32)
        Me.txtKeyword.Name = "txtKeyword"
        Me.txtKeyword.TabIndex = 0
        '
        'btnSearch
        '
        Me.btnSearch.Location = New System.Drawing.Point(344, 40)
        Me.btnSearch.Size = New System.Drawing.Size(104, 32)
        Me.btnSearch.Text = "찾기"
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.TabIndex = 1
        '
        'lvStaff
        '
        Me.lvStaff.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.chLoginName, Me.chLoginMobile, Me.chLoginEmail})
        Me.lvStaff.Location = New System.Drawing.Point(8, 80)
        Me.lvStaff.Size = New System.Drawing.Size(560, 296)
        Me.lvStaff.MultiSelect = False
        Me.lvStaff.Name = "lvStaff"
        Me.lvStaff.TabIndex = 2
        Me.lvStaff.FullRowSelect = True
        Me.lvStaff.GridLines = True
        Me.lvStaff.HideSelection = False
        Me.lvStaff.View = System.Windows.Forms.View.Details
        Me.chLoginName.Text = "이름"
        Me.chLoginName.Width = 120
        Me.chLoginMobile.Text = "휴대폰"
        Me.chLoginMobile.Width = 140
        Me.chLoginEmail.Text = "이메일"
        Me.chLoginEmail.Width = 200
        '
        'frmStaffSearch
        '
        Me.ClientSize = New System.Drawing.Size(592, 440)
        Me.Name = "frmStaffSearch"
        Me.Text = "직원 검색"
        Me.pnlMain.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents lblKeyword As System.Windows.Forms.Label
    Friend WithEvents txtKeyword As RiverControl.RiverTextBox
    Friend WithEvents btnSearch As RiverControl.RiverButton
    Friend WithEvents lvStaff As RiverControl.RiverLsitView
    Friend WithEvents chLoginName As System.Windows.Forms.ColumnHeader
    Friend WithEvents chLoginMobile As System.Windows.Forms.ColumnHeader
    Friend WithEvents chLoginEmail As System.Windows.Forms.ColumnHeader
End Class
