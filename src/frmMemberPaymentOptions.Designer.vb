<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMemberPaymentOptions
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
        Me.lblFormTitle = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.txtPayPrice = New System.Windows.Forms.Label()
        Me.lblPayPrice = New System.Windows.Forms.Label()
        Me.txtCash = New RiverControl.RiverTextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtCredit = New RiverControl.RiverTextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cboBank = New RiverControl.RiverCombo()
        Me.cboCreditInstall = New RiverControl.RiverCombo()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(392, 176)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(280, 176)
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.cboBank)
        Me.pnlMain.Controls.Add(Me.cboCreditInstall)
        Me.pnlMain.Controls.Add(Me.txtCredit)
        Me.pnlMain.Controls.Add(Me.Label1)
        Me.pnlMain.Controls.Add(Me.txtCash)
        Me.pnlMain.Controls.Add(Me.Label2)
        Me.pnlMain.Controls.Add(Me.txtPayPrice)
        Me.pnlMain.Controls.Add(Me.lblPayPrice)
        Me.pnlMain.Controls.Add(Me.Label51)
        Me.pnlMain.Controls.Add(Me.lblFormTitle)
        Me.pnlMain.Size = New System.Drawing.Size(488, 160)
        '
        'lblFormTitle
        '
        Me.lblFormTitle.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblFormTitle.BackColor = System.Drawing.Color.Transparent
        Me.lblFormTitle.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.lblFormTitle.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblFormTitle.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFormTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblFormTitle.Name = "lblFormTitle"
        Me.lblFormTitle.Size = New System.Drawing.Size(384, 23)
        Me.lblFormTitle.TabIndex = 7
        Me.lblFormTitle.Text = "복합 결제"
        Me.lblFormTitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label51
        '
        Me.Label51.BackColor = System.Drawing.Color.Transparent
        Me.Label51.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label51.ForeColor = System.Drawing.Color.DimGray
        Me.Label51.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label51.Location = New System.Drawing.Point(8, 32)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(472, 23)
        Me.Label51.TabIndex = 8
        Me.Label51.Text = "각 결제 방법별 금액을 입력하여 주세요."
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPayPrice
        '
        Me.txtPayPrice.BackColor = System.Drawing.Color.LavenderBlush
        Me.txtPayPrice.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtPayPrice.ForeColor = System.Drawing.Color.OrangeRed
        Me.txtPayPrice.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtPayPrice.Location = New System.Drawing.Point(104, 64)
        Me.txtPayPrice.Name = "txtPayPrice"
        Me.txtPayPrice.Size = New System.Drawing.Size(120, 24)
        Me.txtPayPrice.TabIndex = 15
        Me.txtPayPrice.Text = "0"
        Me.txtPayPrice.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPayPrice
        '
        Me.lblPayPrice.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblPayPrice.ForeColor = System.Drawing.Color.DimGray
        Me.lblPayPrice.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPayPrice.Location = New System.Drawing.Point(8, 64)
        Me.lblPayPrice.Name = "lblPayPrice"
        Me.lblPayPrice.Size = New System.Drawing.Size(88, 24)
        Me.lblPayPrice.TabIndex = 14
        Me.lblPayPrice.Text = "총 금액"
        Me.lblPayPrice.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtCash
        '
        Me.txtCash.BackColor = System.Drawing.Color.White
        Me.txtCash.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtCash.ForeColor = System.Drawing.Color.Black
        Me.txtCash.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtCash.Location = New System.Drawing.Point(104, 96)
        Me.txtCash.MaxLength = 10
        Me.txtCash.Name = "txtCash"
        Me.txtCash.SetBackColor = System.Drawing.Color.White
        Me.txtCash.SetBackColorChange = True
        Me.txtCash.SetEnterToTabTF = False
        Me.txtCash.SetForeColor = System.Drawing.Color.Black
        Me.txtCash.SetInputAutoComma = True
        Me.txtCash.SetInputDecimalPoint = False
        Me.txtCash.SetInputMinus = False
        Me.txtCash.SetInputNumber = True
        Me.txtCash.SetInputPlus = False
        Me.txtCash.Size = New System.Drawing.Size(120, 25)
        Me.txtCash.TabIndex = 17
        Me.txtCash.Text = "0"
        Me.txtCash.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtCash.TextDefault = ""
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.ForeColor = System.Drawing.Color.DimGray
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Location = New System.Drawing.Point(8, 96)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(88, 24)
        Me.Label2.TabIndex = 16
        Me.Label2.Text = "현금"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtCredit
        '
        Me.txtCredit.BackColor = System.Drawing.Color.White
        Me.txtCredit.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtCredit.ForeColor = System.Drawing.Color.Black
        Me.txtCredit.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtCredit.Location = New System.Drawing.Point(104, 128)
        Me.txtCredit.MaxLength = 10
        Me.txtCredit.Name = "txtCredit"
        Me.txtCredit.SetBackColor = System.Drawing.Color.White
        Me.txtCredit.SetBackColorChange = True
        Me.txtCredit.SetEnterToTabTF = False
        Me.txtCredit.SetForeColor = System.Drawing.Color.Black
        Me.txtCredit.SetInputAutoComma = True
        Me.txtCredit.SetInputDecimalPoint = False
        Me.txtCredit.SetInputMinus = False
        Me.txtCredit.SetInputNumber = True
        Me.txtCredit.SetInputPlus = False
        Me.txtCredit.Size = New System.Drawing.Size(120, 25)
        Me.txtCredit.TabIndex = 19
        Me.txtCredit.Text = "0"
        Me.txtCredit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtCredit.TextDefault = ""
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(8, 128)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(88, 24)
        Me.Label1.TabIndex = 18
        Me.Label1.Text = "카드"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboBank
        '
        Me.cboBank.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboBank.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboBank.Enabled = False
        Me.cboBank.fnSetDefaultTextColor = True
        Me.cboBank.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboBank.ItemHeight = 19
        Me.cboBank.Location = New System.Drawing.Point(232, 128)
        Me.cboBank.Name = "cboBank"
        Me.cboBank.Size = New System.Drawing.Size(120, 25)
        Me.cboBank.TabIndex = 24
        '
        'cboCreditInstall
        '
        Me.cboCreditInstall.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboCreditInstall.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCreditInstall.fnSetDefaultTextColor = True
        Me.cboCreditInstall.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboCreditInstall.ItemHeight = 19
        Me.cboCreditInstall.Location = New System.Drawing.Point(360, 128)
        Me.cboCreditInstall.Name = "cboCreditInstall"
        Me.cboCreditInstall.Size = New System.Drawing.Size(120, 25)
        Me.cboCreditInstall.TabIndex = 25
        '
        'frmMemberPaymentOptions
        '
        Me.ClientSize = New System.Drawing.Size(504, 216)
        Me.Name = "frmMemberPaymentOptions"
        Me.Text = "복합 결제"
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblFormTitle As Label
    Friend WithEvents Label51 As Label
    Friend WithEvents txtPayPrice As Label
    Friend WithEvents lblPayPrice As Label
    Friend WithEvents txtCredit As RiverControl.RiverTextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents txtCash As RiverControl.RiverTextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents cboBank As RiverControl.RiverCombo
    Friend WithEvents cboCreditInstall As RiverControl.RiverCombo
End Class
