<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucMemberPhoto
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
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.picMemberPhoto = New System.Windows.Forms.PictureBox()
        Me.Panel1.SuspendLayout()
        CType(Me.picMemberPhoto, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel1.Controls.Add(Me.picMemberPhoto)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(192, 128)
        Me.Panel1.TabIndex = 22
        '
        'picMemberPhoto
        '
        Me.picMemberPhoto.BackColor = System.Drawing.Color.Transparent
        Me.picMemberPhoto.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.picMemberPhoto.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picMemberPhoto.Location = New System.Drawing.Point(8, 8)
        Me.picMemberPhoto.Name = "picMemberPhoto"
        Me.picMemberPhoto.Size = New System.Drawing.Size(192, 128)
        Me.picMemberPhoto.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picMemberPhoto.TabIndex = 21
        Me.picMemberPhoto.TabStop = False
        '
        'ucMemberPhoto
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.Panel1)
        Me.DoubleBuffered = True
        Me.Name = "ucMemberPhoto"
        Me.Size = New System.Drawing.Size(192, 128)
        Me.Panel1.ResumeLayout(False)
        CType(Me.picMemberPhoto, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents picMemberPhoto As PictureBox
    Friend WithEvents Panel1 As Panel
End Class
