<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucKioskPayItem
    Inherits System.Windows.Forms.UserControl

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
        Me.pnlBack = New System.Windows.Forms.Panel()
        Me.lblProductName = New System.Windows.Forms.Label()
        Me.lblOptionName = New System.Windows.Forms.Label()
        Me.lblProductCount = New System.Windows.Forms.Label()
        Me.lblProductPrice = New System.Windows.Forms.Label()
        Me.pnlBack.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlBack
        '
        Me.pnlBack.Controls.Add(Me.lblProductPrice)
        Me.pnlBack.Controls.Add(Me.lblProductCount)
        Me.pnlBack.Controls.Add(Me.lblOptionName)
        Me.pnlBack.Controls.Add(Me.lblProductName)
        Me.pnlBack.BackColor = System.Drawing.Color.White
        Me.pnlBack.Location = New System.Drawing.Point(2, 2)
        Me.pnlBack.Size = New System.Drawing.Size(516, 84)
        Me.pnlBack.Name = "pnlBack"
        Me.pnlBack.TabIndex = 0
        '
        'lblProductName
        '
        Me.lblProductName.BackColor = System.Drawing.Color.White
        Me.lblProductName.ForeColor = System.Drawing.Color.Black
        Me.lblProductName.Location = New System.Drawing.Point(8, 8)
        Me.lblProductName.Size = New System.Drawing.Size(360, 28)
        Me.lblProductName.Text = ""
        Me.lblProductName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblProductName.Font = New System.Drawing.Font("맑은 고딕", 14!, System.Drawing.FontStyle.Bold)
        Me.lblProductName.Name = "lblProductName"
        '
        'lblOptionName
        '
        Me.lblOptionName.BackColor = System.Drawing.Color.White
        Me.lblOptionName.ForeColor = System.Drawing.Color.DimGray
        Me.lblOptionName.Location = New System.Drawing.Point(8, 44)
        Me.lblOptionName.Size = New System.Drawing.Size(360, 24)
        Me.lblOptionName.Text = ""
        Me.lblOptionName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblOptionName.Name = "lblOptionName"
        '
        'lblProductCount
        '
        Me.lblProductCount.BackColor = System.Drawing.Color.White
        Me.lblProductCount.ForeColor = System.Drawing.Color.DimGray
        Me.lblProductCount.Location = New System.Drawing.Point(376, 8)
        Me.lblProductCount.Size = New System.Drawing.Size(132, 28)
        Me.lblProductCount.Text = ""
        Me.lblProductCount.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblProductCount.Name = "lblProductCount"
        '
        'lblProductPrice
        '
        Me.lblProductPrice.BackColor = System.Drawing.Color.White
        Me.lblProductPrice.ForeColor = System.Drawing.Color.Black
        Me.lblProductPrice.Location = New System.Drawing.Point(376, 44)
        Me.lblProductPrice.Size = New System.Drawing.Size(132, 28)
        Me.lblProductPrice.Text = ""
        Me.lblProductPrice.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblProductPrice.Font = New System.Drawing.Font("맑은 고딕", 12!, System.Drawing.FontStyle.Bold)
        Me.lblProductPrice.Name = "lblProductPrice"
        '
        'ucKioskPayItem
        '
        Me.Controls.Add(Me.pnlBack)
        Me.BackColor = System.Drawing.Color.Silver
        Me.Size = New System.Drawing.Size(520, 88)
        Me.Name = "ucKioskPayItem"
        Me.pnlBack.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents pnlBack As System.Windows.Forms.Panel
    Friend WithEvents lblProductName As System.Windows.Forms.Label
    Friend WithEvents lblOptionName As System.Windows.Forms.Label
    Friend WithEvents lblProductCount As System.Windows.Forms.Label
    Friend WithEvents lblProductPrice As System.Windows.Forms.Label
End Class
