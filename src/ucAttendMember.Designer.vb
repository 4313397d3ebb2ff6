<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucAttendMember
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

    '참고: 다음 프로시저는 Windows Form 디자이너에 필요합니다.
    '수정하려면 Windows Form 디자이너를 사용하십시오.  
    '코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucAttendMember))
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.mnuMemberNo = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuMemberName = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuNickName = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuMobile = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuAttendDate = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuMemberInfo = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuAttendDirect = New System.Windows.Forms.ToolStripMenuItem()
        Me.pnlAttendList = New System.Windows.Forms.Panel()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.btnClose = New System.Windows.Forms.Label()
        Me.btnRefresh = New System.Windows.Forms.Label()
        Me.FolderAttendMember = New System.Windows.Forms.Label()
        Me.pnlHomeList = New System.Windows.Forms.Panel()
        Me.FlowLayoutPanel2 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.FolderHomeMember = New System.Windows.Forms.Label()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.pnlAttendList.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.pnlHomeList.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuMemberNo, Me.mnuMemberName, Me.mnuNickName, Me.mnuMobile, Me.mnuAttendDate, Me.ToolStripSeparator1, Me.mnuMemberInfo, Me.mnuAttendDirect})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.ShowItemToolTips = False
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(155, 164)
        '
        'mnuMemberNo
        '
        Me.mnuMemberNo.BackColor = System.Drawing.SystemColors.Control
        Me.mnuMemberNo.ForeColor = System.Drawing.Color.Black
        Me.mnuMemberNo.Image = CType(resources.GetObject("mnuMemberNo.Image"), System.Drawing.Image)
        Me.mnuMemberNo.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.mnuMemberNo.Name = "mnuMemberNo"
        Me.mnuMemberNo.Size = New System.Drawing.Size(154, 22)
        Me.mnuMemberNo.Text = "회원번호"
        '
        'mnuMemberName
        '
        Me.mnuMemberName.BackColor = System.Drawing.SystemColors.Control
        Me.mnuMemberName.ForeColor = System.Drawing.Color.Black
        Me.mnuMemberName.Image = CType(resources.GetObject("mnuMemberName.Image"), System.Drawing.Image)
        Me.mnuMemberName.Name = "mnuMemberName"
        Me.mnuMemberName.Size = New System.Drawing.Size(154, 22)
        Me.mnuMemberName.Text = "회원 이름"
        '
        'mnuNickName
        '
        Me.mnuNickName.BackColor = System.Drawing.SystemColors.Control
        Me.mnuNickName.ForeColor = System.Drawing.Color.Black
        Me.mnuNickName.Image = CType(resources.GetObject("mnuNickName.Image"), System.Drawing.Image)
        Me.mnuNickName.Name = "mnuNickName"
        Me.mnuNickName.Size = New System.Drawing.Size(154, 22)
        Me.mnuNickName.Text = "닉네임"
        '
        'mnuMobile
        '
        Me.mnuMobile.BackColor = System.Drawing.SystemColors.Control
        Me.mnuMobile.ForeColor = System.Drawing.Color.Black
        Me.mnuMobile.Image = CType(resources.GetObject("mnuMobile.Image"), System.Drawing.Image)
        Me.mnuMobile.Name = "mnuMobile"
        Me.mnuMobile.Size = New System.Drawing.Size(154, 22)
        Me.mnuMobile.Text = "휴대폰"
        '
        'mnuAttendDate
        '
        Me.mnuAttendDate.Image = CType(resources.GetObject("mnuAttendDate.Image"), System.Drawing.Image)
        Me.mnuAttendDate.Name = "mnuAttendDate"
        Me.mnuAttendDate.Size = New System.Drawing.Size(154, 22)
        Me.mnuAttendDate.Text = "시간"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(151, 6)
        '
        'mnuMemberInfo
        '
        Me.mnuMemberInfo.BackColor = System.Drawing.SystemColors.Control
        Me.mnuMemberInfo.Image = My.Resources.Resources.application_double
        Me.mnuMemberInfo.Name = "mnuMemberInfo"
        Me.mnuMemberInfo.Size = New System.Drawing.Size(154, 22)
        Me.mnuMemberInfo.Text = "회원 정보 보기"
        '
        'mnuAttendDirect
        '
        Me.mnuAttendDirect.BackColor = System.Drawing.SystemColors.Control
        Me.mnuAttendDirect.Name = "mnuAttendDirect"
        Me.mnuAttendDirect.Size = New System.Drawing.Size(154, 22)
        Me.mnuAttendDirect.Text = "바로 퇴실"
        '
        'pnlAttendList
        '
        Me.pnlAttendList.BackColor = System.Drawing.Color.Transparent
        Me.pnlAttendList.Controls.Add(Me.FlowLayoutPanel1)
        Me.pnlAttendList.Controls.Add(Me.Panel1)
        Me.pnlAttendList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlAttendList.Location = New System.Drawing.Point(0, 0)
        Me.pnlAttendList.Name = "pnlAttendList"
        Me.pnlAttendList.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.pnlAttendList.Size = New System.Drawing.Size(176, 352)
        Me.pnlAttendList.TabIndex = 22
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.AutoScroll = True
        Me.FlowLayoutPanel1.BackColor = System.Drawing.Color.Transparent
        Me.FlowLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(0, 40)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(176, 312)
        Me.FlowLayoutPanel1.TabIndex = 1
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel1.Controls.Add(Me.btnClose)
        Me.Panel1.Controls.Add(Me.btnRefresh)
        Me.Panel1.Controls.Add(Me.FolderAttendMember)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 1)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(176, 39)
        Me.Panel1.TabIndex = 2
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Image = My.Resources.Resources.cross
        Me.btnClose.Location = New System.Drawing.Point(144, 8)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(24, 24)
        Me.btnClose.TabIndex = 2
        Me.btnClose.Text = " "
        '
        'btnRefresh
        '
        Me.btnRefresh.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnRefresh.Image = My.Resources.Resources.arrow_refresh
        Me.btnRefresh.Location = New System.Drawing.Point(120, 8)
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Size = New System.Drawing.Size(24, 24)
        Me.btnRefresh.TabIndex = 1
        Me.btnRefresh.Text = " "
        '
        'FolderAttendMember
        '
        Me.FolderAttendMember.BackColor = System.Drawing.Color.Transparent
        Me.FolderAttendMember.Cursor = System.Windows.Forms.Cursors.Default
        Me.FolderAttendMember.ForeColor = System.Drawing.Color.DimGray
        Me.FolderAttendMember.Image = My.Resources.Resources.ic_attend_in
        Me.FolderAttendMember.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.FolderAttendMember.Location = New System.Drawing.Point(0, 8)
        Me.FolderAttendMember.Margin = New System.Windows.Forms.Padding(0)
        Me.FolderAttendMember.Name = "FolderAttendMember"
        Me.FolderAttendMember.Size = New System.Drawing.Size(120, 25)
        Me.FolderAttendMember.TabIndex = 0
        Me.FolderAttendMember.Text = "    출석"
        Me.FolderAttendMember.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlHomeList
        '
        Me.pnlHomeList.BackColor = System.Drawing.Color.Transparent
        Me.pnlHomeList.Controls.Add(Me.FlowLayoutPanel2)
        Me.pnlHomeList.Controls.Add(Me.Panel2)
        Me.pnlHomeList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlHomeList.Location = New System.Drawing.Point(0, 0)
        Me.pnlHomeList.Name = "pnlHomeList"
        Me.pnlHomeList.Size = New System.Drawing.Size(176, 345)
        Me.pnlHomeList.TabIndex = 26
        '
        'FlowLayoutPanel2
        '
        Me.FlowLayoutPanel2.AutoScroll = True
        Me.FlowLayoutPanel2.BackColor = System.Drawing.Color.Transparent
        Me.FlowLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel2.Location = New System.Drawing.Point(0, 39)
        Me.FlowLayoutPanel2.Name = "FlowLayoutPanel2"
        Me.FlowLayoutPanel2.Size = New System.Drawing.Size(176, 306)
        Me.FlowLayoutPanel2.TabIndex = 2
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel2.Controls.Add(Me.FolderHomeMember)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(176, 39)
        Me.Panel2.TabIndex = 3
        '
        'FolderHomeMember
        '
        Me.FolderHomeMember.BackColor = System.Drawing.Color.Transparent
        Me.FolderHomeMember.Cursor = System.Windows.Forms.Cursors.Default
        Me.FolderHomeMember.ForeColor = System.Drawing.Color.DimGray
        Me.FolderHomeMember.Image = My.Resources.Resources.ic_attend_out
        Me.FolderHomeMember.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.FolderHomeMember.Location = New System.Drawing.Point(0, 8)
        Me.FolderHomeMember.Margin = New System.Windows.Forms.Padding(0)
        Me.FolderHomeMember.Name = "FolderHomeMember"
        Me.FolderHomeMember.Size = New System.Drawing.Size(160, 25)
        Me.FolderHomeMember.TabIndex = 0
        Me.FolderHomeMember.Text = "    다녀간 회원"
        Me.FolderHomeMember.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.pnlAttendList)
        Me.SplitContainer1.Panel1MinSize = 80
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.pnlHomeList)
        Me.SplitContainer1.Panel2MinSize = 80
        Me.SplitContainer1.Size = New System.Drawing.Size(176, 705)
        Me.SplitContainer1.SplitterDistance = 352
        Me.SplitContainer1.SplitterWidth = 8
        Me.SplitContainer1.TabIndex = 27
        '
        'ucAttendMember
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.SplitContainer1)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.Name = "ucAttendMember"
        Me.Size = New System.Drawing.Size(176, 705)
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.pnlAttendList.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.pnlHomeList.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents mnuMemberName As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuMemberInfo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuAttendDirect As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents pnlAttendList As System.Windows.Forms.Panel
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents FolderAttendMember As System.Windows.Forms.Label
    Friend WithEvents pnlHomeList As System.Windows.Forms.Panel
    Friend WithEvents FlowLayoutPanel2 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents FolderHomeMember As System.Windows.Forms.Label
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents btnClose As Label
    Friend WithEvents btnRefresh As Label
    Friend WithEvents mnuMemberNo As ToolStripMenuItem
    Friend WithEvents mnuNickName As ToolStripMenuItem
    Friend WithEvents mnuMobile As ToolStripMenuItem
    Friend WithEvents mnuAttendDate As ToolStripMenuItem
End Class
