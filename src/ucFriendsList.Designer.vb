<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ucFriendsList
    Inherits System.Windows.Forms.UserControl

    'UserControl은 구성 요소 목록을 정리하는 Dispose를 재정의합니다.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.mnuMemberInfo = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuFriendModify = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuFriendRemove = New System.Windows.Forms.ToolStripMenuItem()
        Me.pnlMemberFriends = New System.Windows.Forms.FlowLayoutPanel()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuMemberInfo, Me.ToolStripSeparator1, Me.mnuFriendModify, Me.mnuFriendRemove})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.ShowItemToolTips = False
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(155, 76)
        '
        'mnuMemberInfo
        '
        Me.mnuMemberInfo.BackColor = System.Drawing.SystemColors.Control
        Me.mnuMemberInfo.Image = My.Resources.Resources.application_double
        Me.mnuMemberInfo.Name = "mnuMemberInfo"
        Me.mnuMemberInfo.Size = New System.Drawing.Size(154, 22)
        Me.mnuMemberInfo.Text = "회원 정보 보기"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(151, 6)
        '
        'mnuFriendModify
        '
        Me.mnuFriendModify.Name = "mnuFriendModify"
        Me.mnuFriendModify.Size = New System.Drawing.Size(154, 22)
        Me.mnuFriendModify.Text = "관계 수정"
        '
        'mnuFriendRemove
        '
        Me.mnuFriendRemove.Name = "mnuFriendRemove"
        Me.mnuFriendRemove.Size = New System.Drawing.Size(154, 22)
        Me.mnuFriendRemove.Text = "관계 삭제"
        '
        'pnlMemberFriends
        '
        Me.pnlMemberFriends.AutoScroll = True
        Me.pnlMemberFriends.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlMemberFriends.Location = New System.Drawing.Point(0, 0)
        Me.pnlMemberFriends.Margin = New System.Windows.Forms.Padding(0)
        Me.pnlMemberFriends.Name = "pnlMemberFriends"
        Me.pnlMemberFriends.Size = New System.Drawing.Size(258, 168)
        Me.pnlMemberFriends.TabIndex = 1
        '
        'ucFriendsList
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.pnlMemberFriends)
        Me.DoubleBuffered = True
        Me.Name = "ucFriendsList"
        Me.Size = New System.Drawing.Size(258, 168)
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents mnuMemberInfo As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents mnuFriendModify As ToolStripMenuItem
    Friend WithEvents mnuFriendRemove As ToolStripMenuItem
    Friend WithEvents pnlMemberFriends As FlowLayoutPanel
End Class
