<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucProductItem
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
        Me.pnlProduct = New System.Windows.Forms.Panel()
        Me.btnProductDescUrl = New System.Windows.Forms.Label()
        Me.btnProductCountModify = New System.Windows.Forms.Label()
        Me.txtPriceSum = New System.Windows.Forms.Label()
        Me.txtProductCount = New System.Windows.Forms.Label()
        Me.txtOptionName = New System.Windows.Forms.Label()
        Me.txtProductTitle = New System.Windows.Forms.Label()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.mnuProductModify = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.pnlProduct.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlProduct
        '
        Me.pnlProduct.BackColor = System.Drawing.Color.White
        Me.pnlProduct.Controls.Add(Me.btnProductDescUrl)
        Me.pnlProduct.Controls.Add(Me.btnProductCountModify)
        Me.pnlProduct.Controls.Add(Me.txtPriceSum)
        Me.pnlProduct.Controls.Add(Me.txtProductCount)
        Me.pnlProduct.Controls.Add(Me.txtOptionName)
        Me.pnlProduct.Controls.Add(Me.txtProductTitle)
        Me.pnlProduct.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlProduct.Location = New System.Drawing.Point(1, 1)
        Me.pnlProduct.Name = "pnlProduct"
        Me.pnlProduct.Size = New System.Drawing.Size(153, 70)
        Me.pnlProduct.TabIndex = 0
        '
        'btnProductDescUrl
        '
        Me.btnProductDescUrl.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnProductDescUrl.BackColor = System.Drawing.Color.Transparent
        Me.btnProductDescUrl.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnProductDescUrl.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnProductDescUrl.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnProductDescUrl.Image = My.Resources.Resources.information
        Me.btnProductDescUrl.Location = New System.Drawing.Point(128, 8)
        Me.btnProductDescUrl.Name = "btnProductDescUrl"
        Me.btnProductDescUrl.Size = New System.Drawing.Size(16, 16)
        Me.btnProductDescUrl.TabIndex = 23
        Me.btnProductDescUrl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.btnProductDescUrl, "상품 상세 정보 보기")
        Me.btnProductDescUrl.Visible = False
        '
        'btnProductCountModify
        '
        Me.btnProductCountModify.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnProductCountModify.BackColor = System.Drawing.Color.Transparent
        Me.btnProductCountModify.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnProductCountModify.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnProductCountModify.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnProductCountModify.Image = My.Resources.Resources.cog
        Me.btnProductCountModify.Location = New System.Drawing.Point(128, 8)
        Me.btnProductCountModify.Name = "btnProductCountModify"
        Me.btnProductCountModify.Size = New System.Drawing.Size(16, 16)
        Me.btnProductCountModify.TabIndex = 22
        Me.btnProductCountModify.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnProductCountModify.Visible = False
        '
        'txtPriceSum
        '
        Me.txtPriceSum.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPriceSum.BackColor = System.Drawing.Color.Transparent
        Me.txtPriceSum.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtPriceSum.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtPriceSum.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtPriceSum.Location = New System.Drawing.Point(64, 48)
        Me.txtPriceSum.Name = "txtPriceSum"
        Me.txtPriceSum.Size = New System.Drawing.Size(80, 16)
        Me.txtPriceSum.TabIndex = 21
        Me.txtPriceSum.Text = "30,000"
        Me.txtPriceSum.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtProductCount
        '
        Me.txtProductCount.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtProductCount.BackColor = System.Drawing.Color.Transparent
        Me.txtProductCount.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtProductCount.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtProductCount.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtProductCount.Location = New System.Drawing.Point(8, 48)
        Me.txtProductCount.Name = "txtProductCount"
        Me.txtProductCount.Size = New System.Drawing.Size(48, 16)
        Me.txtProductCount.TabIndex = 20
        Me.txtProductCount.Text = "x 1"
        Me.txtProductCount.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtOptionName
        '
        Me.txtOptionName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtOptionName.BackColor = System.Drawing.Color.Transparent
        Me.txtOptionName.Font = New System.Drawing.Font("맑은 고딕", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtOptionName.ForeColor = System.Drawing.Color.Gray
        Me.txtOptionName.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtOptionName.Location = New System.Drawing.Point(8, 24)
        Me.txtOptionName.Name = "txtOptionName"
        Me.txtOptionName.Size = New System.Drawing.Size(136, 16)
        Me.txtOptionName.TabIndex = 19
        Me.txtOptionName.Text = "옵션명"
        Me.txtOptionName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtProductTitle
        '
        Me.txtProductTitle.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtProductTitle.BackColor = System.Drawing.Color.Transparent
        Me.txtProductTitle.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtProductTitle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtProductTitle.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtProductTitle.Location = New System.Drawing.Point(8, 8)
        Me.txtProductTitle.Name = "txtProductTitle"
        Me.txtProductTitle.Size = New System.Drawing.Size(144, 18)
        Me.txtProductTitle.TabIndex = 18
        Me.txtProductTitle.Text = "상품명"
        Me.txtProductTitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuProductModify})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(127, 26)
        '
        'mnuProductModify
        '
        Me.mnuProductModify.Name = "mnuProductModify"
        Me.mnuProductModify.Size = New System.Drawing.Size(126, 22)
        Me.mnuProductModify.Text = "상품 수정"
        '
        'ToolTip1
        '
        Me.ToolTip1.ShowAlways = True
        Me.ToolTip1.StripAmpersands = True
        Me.ToolTip1.UseAnimation = False
        '
        'ucProductItem
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.Red
        Me.Controls.Add(Me.pnlProduct)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.Margin = New System.Windows.Forms.Padding(0)
        Me.Name = "ucProductItem"
        Me.Padding = New System.Windows.Forms.Padding(1)
        Me.Size = New System.Drawing.Size(155, 72)
        Me.pnlProduct.ResumeLayout(False)
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents pnlProduct As Panel
    Friend WithEvents txtProductTitle As Label
    Friend WithEvents txtPriceSum As Label
    Friend WithEvents txtProductCount As Label
    Friend WithEvents txtOptionName As Label
    Friend WithEvents btnProductCountModify As Label
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents mnuProductModify As ToolStripMenuItem
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents btnProductDescUrl As Label
End Class
