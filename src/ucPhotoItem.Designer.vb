<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucPhotoItem
    Inherits System.Windows.Forms.UserControl

    'UserControl은 구성 요소 목록을 정리하는 Dispose를 재정의합니다.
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
        Me.lblRegDate = New System.Windows.Forms.Label()
        Me.picMemberPhoto = New System.Windows.Forms.PictureBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.BackgroundWorkerPhoto = New System.ComponentModel.BackgroundWorker()
        CType(Me.picMemberPhoto, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblRegDate
        '
        Me.lblRegDate.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblRegDate.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lblRegDate.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblRegDate.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblRegDate.Location = New System.Drawing.Point(1, 116)
        Me.lblRegDate.Name = "lblRegDate"
        Me.lblRegDate.Size = New System.Drawing.Size(198, 23)
        Me.lblRegDate.TabIndex = 12
        Me.lblRegDate.Text = "[등록일자]"
        Me.lblRegDate.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'picMemberPhoto
        '
        Me.picMemberPhoto.BackColor = System.Drawing.Color.White
        Me.picMemberPhoto.Location = New System.Drawing.Point(16, 16)
        Me.picMemberPhoto.Name = "picMemberPhoto"
        Me.picMemberPhoto.Size = New System.Drawing.Size(158, 135)
        Me.picMemberPhoto.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picMemberPhoto.TabIndex = 11
        Me.picMemberPhoto.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.picMemberPhoto)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(1, 1)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(198, 115)
        Me.Panel1.TabIndex = 23
        '
        'BackgroundWorkerPhoto
        '
        Me.BackgroundWorkerPhoto.WorkerSupportsCancellation = True
        '
        'ucPhotoItem
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.LightBlue
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.lblRegDate)
        Me.DoubleBuffered = True
        Me.Margin = New System.Windows.Forms.Padding(8, 8, 4, 4)
        Me.Name = "ucPhotoItem"
        Me.Padding = New System.Windows.Forms.Padding(1)
        Me.Size = New System.Drawing.Size(200, 140)
        CType(Me.picMemberPhoto, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents picMemberPhoto As PictureBox
    Friend WithEvents lblRegDate As Label
    Friend WithEvents Panel1 As Panel
    Friend WithEvents BackgroundWorkerPhoto As System.ComponentModel.BackgroundWorker
End Class
