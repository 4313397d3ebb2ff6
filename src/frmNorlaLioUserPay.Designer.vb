<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNorlaLioUserPay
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmNorlaLioUserPay))
        Me.txtCurrentDate = New RiverControl.RiverTextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.RcDottedLine1 = New RiverControl.rcDottedLine()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtPaymentMoney = New RiverControl.RiverTextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtLimitDate = New RiverControl.RiverTextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.cboPremiumPrice = New RiverControl.RiverCombo()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(408, 240)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(296, 240)
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.txtCurrentDate)
        Me.pnlMain.Controls.Add(Me.Label31)
        Me.pnlMain.Controls.Add(Me.RcDottedLine1)
        Me.pnlMain.Controls.Add(Me.Label3)
        Me.pnlMain.Controls.Add(Me.txtPaymentMoney)
        Me.pnlMain.Controls.Add(Me.Label4)
        Me.pnlMain.Controls.Add(Me.txtLimitDate)
        Me.pnlMain.Controls.Add(Me.Label10)
        Me.pnlMain.Controls.Add(Me.cboPremiumPrice)
        Me.pnlMain.Controls.Add(Me.Label1)
        Me.pnlMain.Controls.Add(Me.Label2)
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Size = New System.Drawing.Size(504, 224)
        '
        'txtCurrentDate
        '
        Me.txtCurrentDate.BackColor = System.Drawing.Color.White
        Me.txtCurrentDate.ForeColor = System.Drawing.Color.Black
        Me.txtCurrentDate.Location = New System.Drawing.Point(120, 80)
        Me.txtCurrentDate.MaxLength = 10
        Me.txtCurrentDate.Name = "txtCurrentDate"
        Me.txtCurrentDate.ReadOnly = True
        Me.txtCurrentDate.SetBackColor = System.Drawing.Color.White
        Me.txtCurrentDate.SetBackColorChange = True
        Me.txtCurrentDate.SetEnterToTabTF = False
        Me.txtCurrentDate.SetForeColor = System.Drawing.Color.Black
        Me.txtCurrentDate.SetInputAutoComma = False
        Me.txtCurrentDate.SetInputDecimalPoint = False
        Me.txtCurrentDate.SetInputMinus = False
        Me.txtCurrentDate.SetInputNumber = False
        Me.txtCurrentDate.SetInputPlus = False
        Me.txtCurrentDate.Size = New System.Drawing.Size(128, 25)
        Me.txtCurrentDate.TabIndex = 56
        Me.txtCurrentDate.TabStop = False
        Me.txtCurrentDate.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtCurrentDate.TextDefault = ""
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label31.ForeColor = System.Drawing.Color.DimGray
        Me.Label31.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label31.Location = New System.Drawing.Point(8, 80)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(104, 24)
        Me.Label31.TabIndex = 55
        Me.Label31.Text = "현재 기간"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RcDottedLine1
        '
        Me.RcDottedLine1.BackColor = System.Drawing.Color.Transparent
        Me.RcDottedLine1.BackgroundImage = CType(resources.GetObject("RcDottedLine1.BackgroundImage"), System.Drawing.Image)
        Me.RcDottedLine1.Location = New System.Drawing.Point(8, 112)
        Me.RcDottedLine1.Name = "RcDottedLine1"
        Me.RcDottedLine1.Size = New System.Drawing.Size(488, 9)
        Me.RcDottedLine1.TabIndex = 54
        Me.RcDottedLine1.TabStop = False
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.DimGray
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(256, 192)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(128, 24)
        Me.Label3.TabIndex = 53
        Me.Label3.Text = "*부가세 포함 금액"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPaymentMoney
        '
        Me.txtPaymentMoney.BackColor = System.Drawing.Color.White
        Me.txtPaymentMoney.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtPaymentMoney.ForeColor = System.Drawing.Color.OrangeRed
        Me.txtPaymentMoney.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtPaymentMoney.Location = New System.Drawing.Point(120, 192)
        Me.txtPaymentMoney.MaxLength = 10
        Me.txtPaymentMoney.Name = "txtPaymentMoney"
        Me.txtPaymentMoney.ReadOnly = True
        Me.txtPaymentMoney.SetBackColor = System.Drawing.Color.White
        Me.txtPaymentMoney.SetBackColorChange = True
        Me.txtPaymentMoney.SetEnterToTabTF = False
        Me.txtPaymentMoney.SetForeColor = System.Drawing.Color.OrangeRed
        Me.txtPaymentMoney.SetInputAutoComma = True
        Me.txtPaymentMoney.SetInputDecimalPoint = False
        Me.txtPaymentMoney.SetInputMinus = False
        Me.txtPaymentMoney.SetInputNumber = True
        Me.txtPaymentMoney.SetInputPlus = False
        Me.txtPaymentMoney.Size = New System.Drawing.Size(128, 25)
        Me.txtPaymentMoney.TabIndex = 51
        Me.txtPaymentMoney.TabStop = False
        Me.txtPaymentMoney.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtPaymentMoney.TextDefault = ""
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label4.ForeColor = System.Drawing.Color.DimGray
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.Location = New System.Drawing.Point(8, 192)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(104, 24)
        Me.Label4.TabIndex = 50
        Me.Label4.Text = "결제할 금액"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtLimitDate
        '
        Me.txtLimitDate.BackColor = System.Drawing.Color.White
        Me.txtLimitDate.ForeColor = System.Drawing.Color.Black
        Me.txtLimitDate.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtLimitDate.Location = New System.Drawing.Point(120, 160)
        Me.txtLimitDate.MaxLength = 10
        Me.txtLimitDate.Name = "txtLimitDate"
        Me.txtLimitDate.ReadOnly = True
        Me.txtLimitDate.SetBackColor = System.Drawing.Color.White
        Me.txtLimitDate.SetBackColorChange = True
        Me.txtLimitDate.SetEnterToTabTF = False
        Me.txtLimitDate.SetForeColor = System.Drawing.Color.Black
        Me.txtLimitDate.SetInputAutoComma = True
        Me.txtLimitDate.SetInputDecimalPoint = False
        Me.txtLimitDate.SetInputMinus = False
        Me.txtLimitDate.SetInputNumber = True
        Me.txtLimitDate.SetInputPlus = False
        Me.txtLimitDate.Size = New System.Drawing.Size(128, 25)
        Me.txtLimitDate.TabIndex = 49
        Me.txtLimitDate.TabStop = False
        Me.txtLimitDate.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtLimitDate.TextDefault = ""
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label10.ForeColor = System.Drawing.Color.DimGray
        Me.Label10.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label10.Location = New System.Drawing.Point(8, 160)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(104, 24)
        Me.Label10.TabIndex = 48
        Me.Label10.Text = "이용 기간"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboPremiumPrice
        '
        Me.cboPremiumPrice.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboPremiumPrice.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPremiumPrice.fnSetDefaultTextColor = True
        Me.cboPremiumPrice.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboPremiumPrice.ItemHeight = 19
        Me.cboPremiumPrice.Location = New System.Drawing.Point(120, 128)
        Me.cboPremiumPrice.Name = "cboPremiumPrice"
        Me.cboPremiumPrice.Size = New System.Drawing.Size(128, 25)
        Me.cboPremiumPrice.TabIndex = 47
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(8, 128)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 24)
        Me.Label1.TabIndex = 46
        Me.Label1.Text = "결제 플랜"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.DimGray
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Location = New System.Drawing.Point(8, 32)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(488, 40)
        Me.Label2.TabIndex = 45
        Me.Label2.Text = "비타라이프 회원연동 서비스를 결제합니다. 회원 정보를 제공할 수 있는 커뮤니티 앱으로 푸시 전송이 가능합니다."
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label14.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label14.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label14.Location = New System.Drawing.Point(8, 8)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(488, 23)
        Me.Label14.TabIndex = 44
        Me.Label14.Text = "비타라이프 결제"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmNorlaLioUserPay
        '
        Me.ClientSize = New System.Drawing.Size(520, 280)
        Me.Name = "frmNorlaLioUserPay"
        Me.Text = "비타라이프 결제"
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents txtCurrentDate As RiverControl.RiverTextBox
    Friend WithEvents Label31 As Label
    Friend WithEvents RcDottedLine1 As RiverControl.rcDottedLine
    Friend WithEvents Label3 As Label
    Friend WithEvents txtPaymentMoney As RiverControl.RiverTextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents txtLimitDate As RiverControl.RiverTextBox
    Friend WithEvents Label10 As Label
    Friend WithEvents cboPremiumPrice As RiverControl.RiverCombo
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label14 As Label
End Class
