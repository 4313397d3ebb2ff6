<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucComment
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucComment))
        Me.imgComment = New System.Windows.Forms.ImageList(Me.components)
        Me.txtUserNickName = New System.Windows.Forms.Label()
        Me.txtCommentContents = New System.Windows.Forms.Label()
        Me.txtUserIcon = New System.Windows.Forms.Label()
        Me.txtRegDate = New System.Windows.Forms.Label()
        Me.RcDottedLine1 = New RiverControl.rcDottedLine()
        Me.SuspendLayout()
        '
        'imgComment
        '
        Me.imgComment.ImageStream = CType(resources.GetObject("imgComment.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgComment.TransparentColor = System.Drawing.Color.Transparent
        Me.imgComment.Images.SetKeyName(0, "default_comment.png")
        Me.imgComment.Images.SetKeyName(1, "default_comment_me.png")
        Me.imgComment.Images.SetKeyName(2, "default_comment_csid.png")
        '
        'txtUserNickName
        '
        Me.txtUserNickName.BackColor = System.Drawing.Color.Transparent
        Me.txtUserNickName.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtUserNickName.ForeColor = System.Drawing.Color.DimGray
        Me.txtUserNickName.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtUserNickName.Location = New System.Drawing.Point(32, 6)
        Me.txtUserNickName.Name = "txtUserNickName"
        Me.txtUserNickName.Size = New System.Drawing.Size(144, 23)
        Me.txtUserNickName.TabIndex = 4
        Me.txtUserNickName.Text = "[작성자]"
        Me.txtUserNickName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtCommentContents
        '
        Me.txtCommentContents.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtCommentContents.BackColor = System.Drawing.Color.Transparent
        Me.txtCommentContents.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtCommentContents.ForeColor = System.Drawing.Color.Black
        Me.txtCommentContents.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtCommentContents.Location = New System.Drawing.Point(32, 30)
        Me.txtCommentContents.Name = "txtCommentContents"
        Me.txtCommentContents.Size = New System.Drawing.Size(560, 34)
        Me.txtCommentContents.TabIndex = 5
        Me.txtCommentContents.Text = "가나"
        '
        'txtUserIcon
        '
        Me.txtUserIcon.BackColor = System.Drawing.Color.Transparent
        Me.txtUserIcon.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtUserIcon.ForeColor = System.Drawing.Color.DimGray
        Me.txtUserIcon.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtUserIcon.ImageIndex = 0
        Me.txtUserIcon.ImageList = Me.imgComment
        Me.txtUserIcon.Location = New System.Drawing.Point(8, 6)
        Me.txtUserIcon.Name = "txtUserIcon"
        Me.txtUserIcon.Size = New System.Drawing.Size(24, 23)
        Me.txtUserIcon.TabIndex = 6
        Me.txtUserIcon.Text = " "
        Me.txtUserIcon.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtRegDate
        '
        Me.txtRegDate.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtRegDate.BackColor = System.Drawing.Color.Transparent
        Me.txtRegDate.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtRegDate.ForeColor = System.Drawing.Color.DimGray
        Me.txtRegDate.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtRegDate.Location = New System.Drawing.Point(456, 6)
        Me.txtRegDate.Name = "txtRegDate"
        Me.txtRegDate.Size = New System.Drawing.Size(136, 23)
        Me.txtRegDate.TabIndex = 7
        Me.txtRegDate.Text = "[작성일자]"
        Me.txtRegDate.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'RcDottedLine1
        '
        Me.RcDottedLine1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RcDottedLine1.BackColor = System.Drawing.Color.Transparent
        Me.RcDottedLine1.BackgroundImage = CType(resources.GetObject("RcDottedLine1.BackgroundImage"), System.Drawing.Image)
        Me.RcDottedLine1.Location = New System.Drawing.Point(0, -3)
        Me.RcDottedLine1.Name = "RcDottedLine1"
        Me.RcDottedLine1.Size = New System.Drawing.Size(600, 9)
        Me.RcDottedLine1.TabIndex = 8
        Me.RcDottedLine1.TabStop = False
        '
        'ucComment
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.RcDottedLine1)
        Me.Controls.Add(Me.txtRegDate)
        Me.Controls.Add(Me.txtUserIcon)
        Me.Controls.Add(Me.txtUserNickName)
        Me.Controls.Add(Me.txtCommentContents)
        Me.DoubleBuffered = True
        Me.Name = "ucComment"
        Me.Size = New System.Drawing.Size(600, 64)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents imgComment As ImageList
    Friend WithEvents txtUserNickName As Label
    Friend WithEvents txtCommentContents As Label
    Friend WithEvents txtUserIcon As Label
    Friend WithEvents txtRegDate As Label
    Friend WithEvents RcDottedLine1 As RiverControl.rcDottedLine
End Class
