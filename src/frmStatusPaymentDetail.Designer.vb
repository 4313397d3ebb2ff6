<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmStatusPaymentDetail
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
        Me.lvPayment = New RiverControl.RiverLsitView()
        Me.chPayDate = New System.Windows.Forms.ColumnHeader()
        Me.chMemberName = New System.Windows.Forms.ColumnHeader()
        Me.chProductName = New System.Windows.Forms.ColumnHeader()
        Me.chPayCount = New System.Windows.Forms.ColumnHeader()
        Me.chPayMethod = New System.Windows.Forms.ColumnHeader()
        Me.chPayPrice = New System.Windows.Forms.ColumnHeader()
        Me.lblTotal = New System.Windows.Forms.Label()
        Me.txtTotal = New System.Windows.Forms.Label()
        Me.pnlMain.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(576, 400)
        Me.btnOk.Text = "확인"
        Me.btnOk.Visible = False
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(688, 400)
        Me.btnCancel.Text = "창 닫기"
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.txtTotal)
        Me.pnlMain.Controls.Add(Me.lblTotal)
        Me.pnlMain.Controls.Add(Me.lvPayment)
        Me.pnlMain.Controls.Add(Me.lblTitle)
        Me.pnlMain.Size = New System.Drawing.Size(784, 384)
        '
        'lblTitle
        '
        Me.lblTitle.BackColor = System.Drawing.Color.Transparent
        Me.lblTitle.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.lblTitle.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblTitle.Size = New System.Drawing.Size(432, 23)
        Me.lblTitle.Text = "판매 상세"
        Me.lblTitle.Name = "lblTitle"
        '
        'lvPayment
        '
        Me.lvPayment.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.chPayDate, Me.chMemberName, Me.chProductName, Me.chPayCount, Me.chPayMethod, Me.chPayPrice})
        Me.lvPayment.Location = New System.Drawing.Point(8, 40)
        Me.lvPayment.Size = New System.Drawing.Size(768, 304)
        Me.lvPayment.MultiSelect = False
        Me.lvPayment.Name = "lvPayment"
        Me.lvPayment.TabIndex = 0
        Me.lvPayment.FullRowSelect = True
        Me.lvPayment.GridLines = True
        Me.lvPayment.HideSelection = False
        Me.lvPayment.View = System.Windows.Forms.View.Details
        Me.chPayDate.Text = "결제일시"
        Me.chPayDate.Width = 130
        Me.chMemberName.Text = "회원"
        Me.chMemberName.Width = 100
        Me.chProductName.Text = "상품"
        Me.chProductName.Width = 200
        Me.chPayCount.Text = "수량"
        Me.chPayCount.Width = 60
        Me.chPayMethod.Text = "결제 방법"
        Me.chPayMethod.Width = 90
        Me.chPayPrice.Text = "결제 금액"
        Me.chPayPrice.Width = 100
        '
        'lblTotal
        '
        Me.lblTotal.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblTotal.ForeColor = System.Drawing.Color.DimGray
        Me.lblTotal.Location = New System.Drawing.Point(8, 352)
        Me.lblTotal.Size = New System.Drawing.Size(104, 24)
        Me.lblTotal.Text = "합계"
        Me.lblTotal.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblTotal.Name = "lblTotal"
        '
        'txtTotal
        '
        Me.txtTotal.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtTotal.ForeColor = System.Drawing.Color.OrangeRed
        Me.txtTotal.Location = New System.Drawing.Point(120, 352)
        Me.txtTotal.Size = New System.Drawing.Size(200, 24)
        Me.txtTotal.Text = "0"
        Me.txtTotal.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtTotal.Name = "txtTotal"
        '
        'frmStatusPaymentDetail
        '
        Me.ClientSize = New System.Drawing.Size(800, 440)
        Me.Name = "frmStatusPaymentDetail"
        Me.Text = "판매 상세"
        Me.pnlMain.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents lvPayment As RiverControl.RiverLsitView
    Friend WithEvents chPayDate As System.Windows.Forms.ColumnHeader
    Friend WithEvents chMemberName As System.Windows.Forms.ColumnHeader
    Friend WithEvents chProductName As System.Windows.Forms.ColumnHeader
    Friend WithEvents chPayCount As System.Windows.Forms.ColumnHeader
    Friend WithEvents chPayMethod As System.Windows.Forms.ColumnHeader
    Friend WithEvents chPayPrice As System.Windows.Forms.ColumnHeader
    Friend WithEvents lblTotal As System.Windows.Forms.Label
    Friend WithEvents txtTotal As System.Windows.Forms.Label
End Class
