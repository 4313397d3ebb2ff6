<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucCounselItem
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
        Me.pnlAttachImage = New System.Windows.Forms.Panel()
        Me.btnImage = New System.Windows.Forms.Label()
        Me.pnlCounselDate = New System.Windows.Forms.Panel()
        Me.txtNickName = New System.Windows.Forms.Label()
        Me.txtCounselContents = New System.Windows.Forms.Label()
        Me.txtMemberName = New System.Windows.Forms.Label()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.BackgroundWorker2 = New System.ComponentModel.BackgroundWorker()
        Me.pnlAttachImage.SuspendLayout()
        Me.pnlCounselDate.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlAttachImage
        '
        Me.pnlAttachImage.BackColor = System.Drawing.Color.White
        Me.pnlAttachImage.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pnlAttachImage.Controls.Add(Me.btnImage)
        Me.pnlAttachImage.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlAttachImage.Location = New System.Drawing.Point(0, 0)
        Me.pnlAttachImage.Name = "pnlAttachImage"
        Me.pnlAttachImage.Size = New System.Drawing.Size(320, 180)
        Me.pnlAttachImage.TabIndex = 0
        '
        'btnImage
        '
        Me.btnImage.BackColor = System.Drawing.Color.Transparent
        Me.btnImage.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnImage.Image = Global.RenriLia.My.Resources.Resources.counsel_gallery_top
        Me.btnImage.Location = New System.Drawing.Point(0, 0)
        Me.btnImage.Name = "btnImage"
        Me.btnImage.Size = New System.Drawing.Size(320, 180)
        Me.btnImage.TabIndex = 0
        Me.btnImage.Text = " "
        Me.btnImage.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlCounselDate
        '
        Me.pnlCounselDate.BackgroundImage = Global.RenriLia.My.Resources.Resources.counsel_gallery_bottom
        Me.pnlCounselDate.Controls.Add(Me.txtNickName)
        Me.pnlCounselDate.Controls.Add(Me.txtCounselContents)
        Me.pnlCounselDate.Controls.Add(Me.txtMemberName)
        Me.pnlCounselDate.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlCounselDate.Location = New System.Drawing.Point(0, 180)
        Me.pnlCounselDate.Name = "pnlCounselDate"
        Me.pnlCounselDate.Size = New System.Drawing.Size(320, 60)
        Me.pnlCounselDate.TabIndex = 1
        '
        'txtNickName
        '
        Me.txtNickName.BackColor = System.Drawing.Color.Transparent
        Me.txtNickName.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtNickName.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtNickName.Location = New System.Drawing.Point(160, 8)
        Me.txtNickName.Name = "txtNickName"
        Me.txtNickName.Size = New System.Drawing.Size(152, 23)
        Me.txtNickName.TabIndex = 2
        Me.txtNickName.Text = "[별명]"
        Me.txtNickName.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtCounselContents
        '
        Me.txtCounselContents.BackColor = System.Drawing.Color.Transparent
        Me.txtCounselContents.Location = New System.Drawing.Point(8, 32)
        Me.txtCounselContents.Name = "txtCounselContents"
        Me.txtCounselContents.Size = New System.Drawing.Size(304, 23)
        Me.txtCounselContents.TabIndex = 1
        Me.txtCounselContents.Text = "[내용]"
        Me.txtCounselContents.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMemberName
        '
        Me.txtMemberName.BackColor = System.Drawing.Color.Transparent
        Me.txtMemberName.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtMemberName.Font = New System.Drawing.Font("맑은 고딕", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtMemberName.Location = New System.Drawing.Point(8, 8)
        Me.txtMemberName.Name = "txtMemberName"
        Me.txtMemberName.Size = New System.Drawing.Size(168, 23)
        Me.txtMemberName.TabIndex = 0
        Me.txtMemberName.Text = "[이름]"
        Me.txtMemberName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ucCounselItem
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Controls.Add(Me.pnlCounselDate)
        Me.Controls.Add(Me.pnlAttachImage)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.Name = "ucCounselItem"
        Me.Size = New System.Drawing.Size(320, 240)
        Me.pnlAttachImage.ResumeLayout(False)
        Me.pnlCounselDate.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents pnlAttachImage As Panel
    Friend WithEvents btnImage As Label
    Friend WithEvents pnlCounselDate As Panel
    Friend WithEvents txtCounselContents As Label
    Friend WithEvents txtMemberName As Label
    Friend WithEvents txtNickName As Label
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents BackgroundWorker2 As System.ComponentModel.BackgroundWorker
End Class
