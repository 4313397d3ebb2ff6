<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSmsPayStep1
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
    '수정하려면 Windows Form 디자이너를 사용하십시오.  
    '코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.lblInfo = New System.Windows.Forms.Label()
        Me.lblPayPrice = New System.Windows.Forms.Label()
        Me.cboPayPrice = New RiverControl.RiverCombo()
        Me.lblPayPriceTitle = New System.Windows.Forms.Label()
        Me.txtPayPrice = New System.Windows.Forms.Label()
        Me.pnlMain.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(320, 160)
        Me.btnCancel.Text = "취소"
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(208, 160)
        Me.btnOk.Text = "다음"
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.lblInfo)
        Me.pnlMain.Controls.Add(Me.lblPayPrice)
        Me.pnlMain.Controls.Add(Me.cboPayPrice)
        Me.pnlMain.Controls.Add(Me.lblPayPriceTitle)
        Me.pnlMain.Controls.Add(Me.txtPayPrice)
        Me.pnlMain.Size = New System.Drawing.Size(416, 144)
        '
        'lblInfo
        '
        Me.lblInfo.BackColor = System.Drawing.Color.Transparent
        Me.lblInfo.ForeColor = System.Drawing.Color.Gray
        Me.lblInfo.Location = New System.Drawing.Point(16, 16)
        Me.lblInfo.Name = "lblInfo"
        Me.lblInfo.Size = New System.Drawing.Size(384, 40)
        Me.lblInfo.TabIndex = 0
        Me.lblInfo.Text = "충전할 금액을 선택하여 주세요. 금액은 부가세 포함입니다."
        Me.lblInfo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPayPrice
        '
        Me.lblPayPrice.BackColor = System.Drawing.Color.Transparent
        Me.lblPayPrice.Location = New System.Drawing.Point(16, 64)
        Me.lblPayPrice.Name = "lblPayPrice"
        Me.lblPayPrice.Size = New System.Drawing.Size(120, 28)
        Me.lblPayPrice.TabIndex = 1
        Me.lblPayPrice.Text = "충전 금액"
        Me.lblPayPrice.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboPayPrice
        '
        Me.cboPayPrice.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPayPrice.Location = New System.Drawing.Point(144, 64)
        Me.cboPayPrice.Name = "cboPayPrice"
        Me.cboPayPrice.Size = New System.Drawing.Size(240, 28)
        Me.cboPayPrice.TabIndex = 2
        '
        'lblPayPriceTitle
        '
        Me.lblPayPriceTitle.BackColor = System.Drawing.Color.Transparent
        Me.lblPayPriceTitle.Location = New System.Drawing.Point(16, 100)
        Me.lblPayPriceTitle.Name = "lblPayPriceTitle"
        Me.lblPayPriceTitle.Size = New System.Drawing.Size(120, 28)
        Me.lblPayPriceTitle.TabIndex = 3
        Me.lblPayPriceTitle.Text = "결제 금액"
        Me.lblPayPriceTitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPayPrice
        '
        Me.txtPayPrice.BackColor = System.Drawing.Color.Transparent
        Me.txtPayPrice.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtPayPrice.Location = New System.Drawing.Point(144, 100)
        Me.txtPayPrice.Name = "txtPayPrice"
        Me.txtPayPrice.Size = New System.Drawing.Size(240, 28)
        Me.txtPayPrice.TabIndex = 4
        Me.txtPayPrice.Text = ""
        Me.txtPayPrice.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmSmsPayStep1
        '
        Me.ClientSize = New System.Drawing.Size(432, 200)
        Me.Name = "frmSmsPayStep1"
        Me.Text = "잔액 충전 (1/3) - 금액 선택"
        Me.pnlMain.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblInfo As System.Windows.Forms.Label
    Friend WithEvents lblPayPrice As System.Windows.Forms.Label
    Friend WithEvents cboPayPrice As RiverControl.RiverCombo
    Friend WithEvents lblPayPriceTitle As System.Windows.Forms.Label
    Friend WithEvents txtPayPrice As System.Windows.Forms.Label
End Class
