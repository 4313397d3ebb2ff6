<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmUserUsePlanPay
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmUserUsePlanPay))
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.RcDottedLine1 = New RiverControl.rcDottedLine()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtPaymentMoney = New RiverControl.RiverTextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtLimitDate = New RiverControl.RiverTextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.cboPayMonth = New RiverControl.RiverCombo()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtPriceName = New System.Windows.Forms.Label()
        Me.txtCurrentDate = New System.Windows.Forms.Label()
        Me.txtMonthPrice = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(408, 264)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(296, 264)
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.txtMonthPrice)
        Me.pnlMain.Controls.Add(Me.Label7)
        Me.pnlMain.Controls.Add(Me.txtPriceName)
        Me.pnlMain.Controls.Add(Me.txtCurrentDate)
        Me.pnlMain.Controls.Add(Me.Label2)
        Me.pnlMain.Controls.Add(Me.Label31)
        Me.pnlMain.Controls.Add(Me.RcDottedLine1)
        Me.pnlMain.Controls.Add(Me.Label3)
        Me.pnlMain.Controls.Add(Me.txtPaymentMoney)
        Me.pnlMain.Controls.Add(Me.Label4)
        Me.pnlMain.Controls.Add(Me.txtLimitDate)
        Me.pnlMain.Controls.Add(Me.Label10)
        Me.pnlMain.Controls.Add(Me.cboPayMonth)
        Me.pnlMain.Controls.Add(Me.Label1)
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Size = New System.Drawing.Size(504, 248)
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
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "이용 플랜"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label31.ForeColor = System.Drawing.Color.DimGray
        Me.Label31.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label31.Location = New System.Drawing.Point(8, 72)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(104, 24)
        Me.Label31.TabIndex = 5
        Me.Label31.Text = "기간"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RcDottedLine1
        '
        Me.RcDottedLine1.BackColor = System.Drawing.Color.Transparent
        Me.RcDottedLine1.BackgroundImage = CType(resources.GetObject("RcDottedLine1.BackgroundImage"), System.Drawing.Image)
        Me.RcDottedLine1.Location = New System.Drawing.Point(8, 136)
        Me.RcDottedLine1.Name = "RcDottedLine1"
        Me.RcDottedLine1.Size = New System.Drawing.Size(488, 9)
        Me.RcDottedLine1.TabIndex = 7
        Me.RcDottedLine1.TabStop = False
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.DimGray
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(256, 216)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(128, 24)
        Me.Label3.TabIndex = 14
        Me.Label3.Text = "*부가세 포함 금액"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPaymentMoney
        '
        Me.txtPaymentMoney.BackColor = System.Drawing.Color.White
        Me.txtPaymentMoney.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtPaymentMoney.ForeColor = System.Drawing.Color.OrangeRed
        Me.txtPaymentMoney.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtPaymentMoney.Location = New System.Drawing.Point(120, 216)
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
        Me.txtPaymentMoney.TabIndex = 13
        Me.txtPaymentMoney.TabStop = False
        Me.txtPaymentMoney.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtPaymentMoney.TextDefault = ""
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label4.ForeColor = System.Drawing.Color.DimGray
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.Location = New System.Drawing.Point(8, 216)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(104, 24)
        Me.Label4.TabIndex = 12
        Me.Label4.Text = "결제할 금액"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtLimitDate
        '
        Me.txtLimitDate.BackColor = System.Drawing.Color.White
        Me.txtLimitDate.ForeColor = System.Drawing.Color.Black
        Me.txtLimitDate.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtLimitDate.Location = New System.Drawing.Point(120, 184)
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
        Me.txtLimitDate.TabIndex = 11
        Me.txtLimitDate.TabStop = False
        Me.txtLimitDate.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtLimitDate.TextDefault = ""
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label10.ForeColor = System.Drawing.Color.DimGray
        Me.Label10.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label10.Location = New System.Drawing.Point(8, 184)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(104, 24)
        Me.Label10.TabIndex = 10
        Me.Label10.Text = "결제후 기간"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboPayMonth
        '
        Me.cboPayMonth.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboPayMonth.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPayMonth.fnSetDefaultTextColor = True
        Me.cboPayMonth.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboPayMonth.ItemHeight = 19
        Me.cboPayMonth.Location = New System.Drawing.Point(120, 152)
        Me.cboPayMonth.Name = "cboPayMonth"
        Me.cboPayMonth.Size = New System.Drawing.Size(128, 25)
        Me.cboPayMonth.TabIndex = 9
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(8, 152)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 24)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "결제 기간"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.ForeColor = System.Drawing.Color.DimGray
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Location = New System.Drawing.Point(8, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(104, 24)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "플랜"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPriceName
        '
        Me.txtPriceName.BackColor = System.Drawing.Color.Transparent
        Me.txtPriceName.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtPriceName.ForeColor = System.Drawing.Color.Black
        Me.txtPriceName.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtPriceName.Location = New System.Drawing.Point(120, 40)
        Me.txtPriceName.Name = "txtPriceName"
        Me.txtPriceName.Size = New System.Drawing.Size(128, 24)
        Me.txtPriceName.TabIndex = 2
        Me.txtPriceName.Text = "플랜"
        Me.txtPriceName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtCurrentDate
        '
        Me.txtCurrentDate.BackColor = System.Drawing.Color.Transparent
        Me.txtCurrentDate.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtCurrentDate.ForeColor = System.Drawing.Color.Black
        Me.txtCurrentDate.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtCurrentDate.Location = New System.Drawing.Point(120, 72)
        Me.txtCurrentDate.Name = "txtCurrentDate"
        Me.txtCurrentDate.Size = New System.Drawing.Size(128, 24)
        Me.txtCurrentDate.TabIndex = 6
        Me.txtCurrentDate.Text = "현재 기간"
        Me.txtCurrentDate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMonthPrice
        '
        Me.txtMonthPrice.BackColor = System.Drawing.Color.Transparent
        Me.txtMonthPrice.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtMonthPrice.ForeColor = System.Drawing.Color.Black
        Me.txtMonthPrice.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtMonthPrice.Location = New System.Drawing.Point(120, 104)
        Me.txtMonthPrice.Name = "txtMonthPrice"
        Me.txtMonthPrice.Size = New System.Drawing.Size(128, 24)
        Me.txtMonthPrice.TabIndex = 16
        Me.txtMonthPrice.Text = "현재 기간"
        Me.txtMonthPrice.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label7.ForeColor = System.Drawing.Color.DimGray
        Me.Label7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label7.Location = New System.Drawing.Point(8, 104)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(104, 24)
        Me.Label7.TabIndex = 15
        Me.Label7.Text = "이용료"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmUserUsePlanPay
        '
        Me.ClientSize = New System.Drawing.Size(520, 304)
        Me.Name = "frmUserUsePlanPay"
        Me.Text = "이용 플랜"
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label14 As Label
    Friend WithEvents Label31 As Label
    Friend WithEvents RcDottedLine1 As RiverControl.rcDottedLine
    Friend WithEvents Label3 As Label
    Friend WithEvents txtPaymentMoney As RiverControl.RiverTextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents txtLimitDate As RiverControl.RiverTextBox
    Friend WithEvents Label10 As Label
    Friend WithEvents cboPayMonth As RiverControl.RiverCombo
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents txtPriceName As Label
    Friend WithEvents txtCurrentDate As Label
    Friend WithEvents txtMonthPrice As Label
    Friend WithEvents Label7 As Label
End Class
