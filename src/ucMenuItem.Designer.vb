<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucMenuItem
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucMenuItem))
        Me.lblMenuItem = New System.Windows.Forms.Label()
        Me.imgMenuBack = New System.Windows.Forms.ImageList(Me.components)
        Me.SuspendLayout()
        '
        'lblMenuItem
        '
        Me.lblMenuItem.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblMenuItem.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMenuItem.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblMenuItem.ForeColor = System.Drawing.Color.Gainsboro
        Me.lblMenuItem.ImageIndex = 0
        Me.lblMenuItem.ImageList = Me.imgMenuBack
        Me.lblMenuItem.Location = New System.Drawing.Point(0, 0)
        Me.lblMenuItem.Margin = New System.Windows.Forms.Padding(0)
        Me.lblMenuItem.Name = "lblMenuItem"
        Me.lblMenuItem.Padding = New System.Windows.Forms.Padding(0, 4, 4, 4)
        Me.lblMenuItem.Size = New System.Drawing.Size(112, 40)
        Me.lblMenuItem.TabIndex = 50
        Me.lblMenuItem.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'imgMenuBack
        '
        Me.imgMenuBack.ImageStream = CType(resources.GetObject("imgMenuBack.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgMenuBack.TransparentColor = System.Drawing.Color.Transparent
        Me.imgMenuBack.Images.SetKeyName(0, "mi_back.png")
        Me.imgMenuBack.Images.SetKeyName(1, "mi_back_new.png")
        Me.imgMenuBack.Images.SetKeyName(2, "mi_back_tutorial.png")
        '
        'ucMenuItem
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.Controls.Add(Me.lblMenuItem)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.Margin = New System.Windows.Forms.Padding(0)
        Me.Name = "ucMenuItem"
        Me.Size = New System.Drawing.Size(112, 40)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents lblMenuItem As Label
    Friend WithEvents imgMenuBack As ImageList
End Class
