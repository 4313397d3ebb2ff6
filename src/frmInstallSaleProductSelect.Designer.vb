<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmInstallSaleProductSelect
    Inherits RenriLia.frm00ShowDialog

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
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.lvProduct = New RiverControl.RiverLsitView()
        Me.chProductName = New System.Windows.Forms.ColumnHeader()
        Me.chRemainTime = New System.Windows.Forms.ColumnHeader()
        Me.chLimitDate = New System.Windows.Forms.ColumnHeader()
        Me.pnlMain.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(368, 296)
        Me.btnOk.Text = "선택"
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(480, 296)
        Me.btnCancel.Text = "취소"
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.lvProduct)
        Me.pnlMain.Controls.Add(Me.lblTitle)
        Me.pnlMain.Size = New System.Drawing.Size(576, 280)
        '
        'lblTitle
        '
        Me.lblTitle.BackColor = System.Drawing.Color.Transparent
        Me.lblTitle.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.lblTitle.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblTitle.Size = New System.Drawing.Size(432, 23)
        Me.lblTitle.Text = "회원권 선택"
        Me.lblTitle.Name = "lblTitle"
        '
        'lvProduct
        '
        Me.lvProduct.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.chProductName, Me.chRemainTime, Me.chLimitDate})
        Me.lvProduct.Location = New System.Drawing.Point(8, 40)
        Me.lvProduct.Size = New System.Drawing.Size(560, 232)
        Me.lvProduct.MultiSelect = False
        Me.lvProduct.Name = "lvProduct"
        Me.lvProduct.TabIndex = 0
        Me.lvProduct.FullRowSelect = True
        Me.lvProduct.GridLines = True
        Me.lvProduct.HideSelection = False
        Me.lvProduct.View = System.Windows.Forms.View.Details
        Me.chProductName.Text = "회원권"
        Me.chProductName.Width = 200
        Me.chRemainTime.Text = "남은 시간"
        Me.chRemainTime.Width = 100
        Me.chLimitDate.Text = "유효기간"
        Me.chLimitDate.Width = 120
        '
        'frmInstallSaleProductSelect
        '
        Me.ClientSize = New System.Drawing.Size(592, 336)
        Me.Name = "frmInstallSaleProductSelect"
        Me.Text = "회원권 선택"
        Me.pnlMain.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents lvProduct As RiverControl.RiverLsitView
    Friend WithEvents chProductName As System.Windows.Forms.ColumnHeader
    Friend WithEvents chRemainTime As System.Windows.Forms.ColumnHeader
    Friend WithEvents chLimitDate As System.Windows.Forms.ColumnHeader
End Class
