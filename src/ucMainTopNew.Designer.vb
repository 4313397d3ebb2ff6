<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucMainTopNew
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.lblMenu = New System.Windows.Forms.Label()
        Me.lblCompanyTitle = New System.Windows.Forms.Label()
        Me.lblLogout = New System.Windows.Forms.Label()
        Me.lblMyPage = New System.Windows.Forms.Label()
        Me.lblHeadUser = New System.Windows.Forms.Label()
        Me.lblConfig = New System.Windows.Forms.Label()
        Me.lblTutorial = New System.Windows.Forms.Label()
        Me.lblCustomerBoard = New System.Windows.Forms.Label()
        Me.lblInstallSale = New System.Windows.Forms.Label()
        Me.lblSearch = New System.Windows.Forms.Label()
        Me.lblAdd = New System.Windows.Forms.Label()
        Me.cmsHeadUser = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.cmsConfig = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.SuspendLayout()
        '
        'lblMenu
        '
        Me.lblMenu.Dock = System.Windows.Forms.DockStyle.Left
        Me.lblMenu.Name = "lblMenu"
        Me.lblMenu.Size = New System.Drawing.Size(48, 72)
        Me.lblMenu.Text = "≡"
        Me.lblMenu.Font = New System.Drawing.Font("맑은 고딕", 18.0!, System.Drawing.FontStyle.Bold)
        '
        'lblCompanyTitle
        '
        Me.lblCompanyTitle.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblCompanyTitle.Name = "lblCompanyTitle"
        Me.lblCompanyTitle.Font = New System.Drawing.Font("맑은 고딕", 14.25!, System.Drawing.FontStyle.Bold)
        Me.lblCompanyTitle.Cursor = System.Windows.Forms.Cursors.Default
        '
        'lblLogout, lblMyPage, lblConfig, lblHeadUser, lblTutorial, lblCustomerBoard, lblInstallSale, lblSearch, lblAdd
        '
        Me.lblLogout.Name = "lblLogout"
        Me.lblLogout.Text = "로그아웃"
        Me.lblMyPage.Name = "lblMyPage"
        Me.lblMyPage.Text = "마이페이지"
        Me.lblHeadUser.Name = "lblHeadUser"
        Me.lblHeadUser.Text = "매장변경"
        Me.lblHeadUser.Visible = False
        Me.lblConfig.Name = "lblConfig"
        Me.lblConfig.Text = "설정"
        Me.lblTutorial.Name = "lblTutorial"
        Me.lblTutorial.Text = "사용법"
        Me.lblCustomerBoard.Name = "lblCustomerBoard"
        Me.lblCustomerBoard.Text = "고객센터"
        Me.lblInstallSale.Name = "lblInstallSale"
        Me.lblInstallSale.Text = "후불판매"
        Me.lblSearch.Name = "lblSearch"
        Me.lblSearch.Text = "회원검색"
        Me.lblAdd.Name = "lblAdd"
        Me.lblAdd.Text = "회원등록"
        For Each lblButton As System.Windows.Forms.Label In New System.Windows.Forms.Label() {Me.lblLogout, Me.lblMyPage, Me.lblConfig, Me.lblHeadUser, Me.lblTutorial, Me.lblCustomerBoard, Me.lblInstallSale, Me.lblSearch, Me.lblAdd}
            lblButton.Dock = System.Windows.Forms.DockStyle.Right
            lblButton.Size = New System.Drawing.Size(80, 72)
        Next
        For Each lblItem As System.Windows.Forms.Label In New System.Windows.Forms.Label() {Me.lblMenu, Me.lblCompanyTitle, Me.lblLogout, Me.lblMyPage, Me.lblConfig, Me.lblHeadUser, Me.lblTutorial, Me.lblCustomerBoard, Me.lblInstallSale, Me.lblSearch, Me.lblAdd}
            lblItem.Cursor = If(lblItem Is Me.lblCompanyTitle, System.Windows.Forms.Cursors.Default, System.Windows.Forms.Cursors.Hand)
            lblItem.ForeColor = System.Drawing.Color.White
            lblItem.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Next
        Me.lblCompanyTitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmsHeadUser
        '
        Me.cmsHeadUser.Name = "cmsHeadUser"
        '
        'cmsConfig: the settings windows, by their titles
        '
        Me.cmsConfig.Name = "cmsConfig"
        For Each kvWindow As KeyValuePair(Of String, Func(Of Form)) In configWindows
            Me.cmsConfig.Items.Add(kvWindow.Key).Tag = kvWindow.Value
        Next
        '
        'ucMainTopNew
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(101, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.Controls.Add(Me.lblCompanyTitle)
        Me.Controls.Add(Me.lblMenu)
        Me.Controls.Add(Me.lblAdd)
        Me.Controls.Add(Me.lblSearch)
        Me.Controls.Add(Me.lblInstallSale)
        Me.Controls.Add(Me.lblCustomerBoard)
        Me.Controls.Add(Me.lblTutorial)
        Me.Controls.Add(Me.lblHeadUser)
        Me.Controls.Add(Me.lblConfig)
        Me.Controls.Add(Me.lblMyPage)
        Me.Controls.Add(Me.lblLogout)
        Me.Name = "ucMainTopNew"
        Me.Size = New System.Drawing.Size(1273, 72)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents lblMenu As System.Windows.Forms.Label
    Friend WithEvents lblCompanyTitle As System.Windows.Forms.Label
    Friend WithEvents lblLogout As System.Windows.Forms.Label
    Friend WithEvents lblMyPage As System.Windows.Forms.Label
    Friend WithEvents lblHeadUser As System.Windows.Forms.Label
    Friend WithEvents lblConfig As System.Windows.Forms.Label
    Friend WithEvents lblTutorial As System.Windows.Forms.Label
    Friend WithEvents lblCustomerBoard As System.Windows.Forms.Label
    Friend WithEvents lblInstallSale As System.Windows.Forms.Label
    Friend WithEvents lblSearch As System.Windows.Forms.Label
    Friend WithEvents lblAdd As System.Windows.Forms.Label
    Friend WithEvents cmsHeadUser As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents cmsConfig As System.Windows.Forms.ContextMenuStrip

End Class
