<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmProductSetProductAdd
    Inherits RenriLia.frm00ShowDialog

    'form은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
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
        Me.Label14 = New System.Windows.Forms.Label()
        Me.cboSetProduct = New RiverControl.RiverCombo()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.cboProductOption = New RiverControl.RiverCombo()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtSetProductCount = New RiverControl.RiverTextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtSetProductPrice = New RiverControl.RiverTextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtSetProductSale = New RiverControl.RiverTextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtProductPrice = New RiverControl.RiverTextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtSetProductPay = New RiverControl.RiverTextBox()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(376, 280)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(264, 280)
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.Label6)
        Me.pnlMain.Controls.Add(Me.txtSetProductPay)
        Me.pnlMain.Controls.Add(Me.Label5)
        Me.pnlMain.Controls.Add(Me.txtProductPrice)
        Me.pnlMain.Controls.Add(Me.Label4)
        Me.pnlMain.Controls.Add(Me.txtSetProductSale)
        Me.pnlMain.Controls.Add(Me.Label3)
        Me.pnlMain.Controls.Add(Me.txtSetProductPrice)
        Me.pnlMain.Controls.Add(Me.Label2)
        Me.pnlMain.Controls.Add(Me.txtSetProductCount)
        Me.pnlMain.Controls.Add(Me.cboProductOption)
        Me.pnlMain.Controls.Add(Me.Label1)
        Me.pnlMain.Controls.Add(Me.cboSetProduct)
        Me.pnlMain.Controls.Add(Me.Label11)
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Size = New System.Drawing.Size(472, 264)
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label14.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label14.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label14.Location = New System.Drawing.Point(8, 8)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(456, 23)
        Me.Label14.TabIndex = 1
        Me.Label14.Text = "세트상품 구성 추가"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboSetProduct
        '
        Me.cboSetProduct.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboSetProduct.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSetProduct.fnSetDefaultTextColor = True
        Me.cboSetProduct.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboSetProduct.ItemHeight = 19
        Me.cboSetProduct.Location = New System.Drawing.Point(120, 40)
        Me.cboSetProduct.Name = "cboSetProduct"
        Me.cboSetProduct.Size = New System.Drawing.Size(344, 25)
        Me.cboSetProduct.TabIndex = 4
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label11.ForeColor = System.Drawing.Color.DimGray
        Me.Label11.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label11.Location = New System.Drawing.Point(8, 40)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(104, 24)
        Me.Label11.TabIndex = 3
        Me.Label11.Text = "상품"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboProductOption
        '
        Me.cboProductOption.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboProductOption.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboProductOption.fnSetDefaultTextColor = True
        Me.cboProductOption.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboProductOption.ItemHeight = 19
        Me.cboProductOption.Location = New System.Drawing.Point(120, 72)
        Me.cboProductOption.Name = "cboProductOption"
        Me.cboProductOption.Size = New System.Drawing.Size(128, 25)
        Me.cboProductOption.TabIndex = 6
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(8, 72)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 24)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "상품 옵션"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.ForeColor = System.Drawing.Color.DimGray
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Location = New System.Drawing.Point(8, 136)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(104, 24)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "수량"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtSetProductCount
        '
        Me.txtSetProductCount.BackColor = System.Drawing.Color.White
        Me.txtSetProductCount.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtSetProductCount.ForeColor = System.Drawing.Color.Black
        Me.txtSetProductCount.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSetProductCount.Location = New System.Drawing.Point(120, 136)
        Me.txtSetProductCount.MaxLength = 8
        Me.txtSetProductCount.Name = "txtSetProductCount"
        Me.txtSetProductCount.SetBackColor = System.Drawing.Color.White
        Me.txtSetProductCount.SetBackColorChange = True
        Me.txtSetProductCount.SetEnterToTabTF = False
        Me.txtSetProductCount.SetForeColor = System.Drawing.Color.Black
        Me.txtSetProductCount.SetInputAutoComma = True
        Me.txtSetProductCount.SetInputDecimalPoint = False
        Me.txtSetProductCount.SetInputMinus = False
        Me.txtSetProductCount.SetInputNumber = True
        Me.txtSetProductCount.SetInputPlus = False
        Me.txtSetProductCount.Size = New System.Drawing.Size(128, 25)
        Me.txtSetProductCount.TabIndex = 8
        Me.txtSetProductCount.Text = "1"
        Me.txtSetProductCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtSetProductCount.TextDefault = ""
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label3.ForeColor = System.Drawing.Color.DimGray
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(8, 168)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(104, 24)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "정상가"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtSetProductPrice
        '
        Me.txtSetProductPrice.BackColor = System.Drawing.Color.White
        Me.txtSetProductPrice.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtSetProductPrice.ForeColor = System.Drawing.Color.Black
        Me.txtSetProductPrice.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSetProductPrice.Location = New System.Drawing.Point(120, 168)
        Me.txtSetProductPrice.MaxLength = 8
        Me.txtSetProductPrice.Name = "txtSetProductPrice"
        Me.txtSetProductPrice.ReadOnly = True
        Me.txtSetProductPrice.SetBackColor = System.Drawing.Color.White
        Me.txtSetProductPrice.SetBackColorChange = True
        Me.txtSetProductPrice.SetEnterToTabTF = False
        Me.txtSetProductPrice.SetForeColor = System.Drawing.Color.Black
        Me.txtSetProductPrice.SetInputAutoComma = True
        Me.txtSetProductPrice.SetInputDecimalPoint = False
        Me.txtSetProductPrice.SetInputMinus = False
        Me.txtSetProductPrice.SetInputNumber = True
        Me.txtSetProductPrice.SetInputPlus = False
        Me.txtSetProductPrice.Size = New System.Drawing.Size(128, 25)
        Me.txtSetProductPrice.TabIndex = 10
        Me.txtSetProductPrice.TabStop = False
        Me.txtSetProductPrice.Text = "0"
        Me.txtSetProductPrice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSetProductPrice.TextDefault = ""
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label4.ForeColor = System.Drawing.Color.DimGray
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.Location = New System.Drawing.Point(8, 200)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(104, 24)
        Me.Label4.TabIndex = 11
        Me.Label4.Text = "할인"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtSetProductSale
        '
        Me.txtSetProductSale.BackColor = System.Drawing.Color.White
        Me.txtSetProductSale.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtSetProductSale.ForeColor = System.Drawing.Color.Black
        Me.txtSetProductSale.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSetProductSale.Location = New System.Drawing.Point(120, 200)
        Me.txtSetProductSale.MaxLength = 8
        Me.txtSetProductSale.Name = "txtSetProductSale"
        Me.txtSetProductSale.SetBackColor = System.Drawing.Color.White
        Me.txtSetProductSale.SetBackColorChange = True
        Me.txtSetProductSale.SetEnterToTabTF = False
        Me.txtSetProductSale.SetForeColor = System.Drawing.Color.Black
        Me.txtSetProductSale.SetInputAutoComma = True
        Me.txtSetProductSale.SetInputDecimalPoint = False
        Me.txtSetProductSale.SetInputMinus = False
        Me.txtSetProductSale.SetInputNumber = True
        Me.txtSetProductSale.SetInputPlus = False
        Me.txtSetProductSale.Size = New System.Drawing.Size(128, 25)
        Me.txtSetProductSale.TabIndex = 12
        Me.txtSetProductSale.Text = "0"
        Me.txtSetProductSale.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSetProductSale.TextDefault = ""
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label5.ForeColor = System.Drawing.Color.DimGray
        Me.Label5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.Location = New System.Drawing.Point(8, 104)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(104, 24)
        Me.Label5.TabIndex = 13
        Me.Label5.Text = "판매가"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtProductPrice
        '
        Me.txtProductPrice.BackColor = System.Drawing.Color.White
        Me.txtProductPrice.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtProductPrice.ForeColor = System.Drawing.Color.Black
        Me.txtProductPrice.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtProductPrice.Location = New System.Drawing.Point(120, 104)
        Me.txtProductPrice.MaxLength = 8
        Me.txtProductPrice.Name = "txtProductPrice"
        Me.txtProductPrice.ReadOnly = True
        Me.txtProductPrice.SetBackColor = System.Drawing.Color.White
        Me.txtProductPrice.SetBackColorChange = True
        Me.txtProductPrice.SetEnterToTabTF = False
        Me.txtProductPrice.SetForeColor = System.Drawing.Color.Black
        Me.txtProductPrice.SetInputAutoComma = True
        Me.txtProductPrice.SetInputDecimalPoint = False
        Me.txtProductPrice.SetInputMinus = False
        Me.txtProductPrice.SetInputNumber = True
        Me.txtProductPrice.SetInputPlus = False
        Me.txtProductPrice.Size = New System.Drawing.Size(128, 25)
        Me.txtProductPrice.TabIndex = 14
        Me.txtProductPrice.TabStop = False
        Me.txtProductPrice.Text = "0"
        Me.txtProductPrice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtProductPrice.TextDefault = ""
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label6.ForeColor = System.Drawing.Color.DimGray
        Me.Label6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label6.Location = New System.Drawing.Point(8, 232)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(104, 24)
        Me.Label6.TabIndex = 15
        Me.Label6.Text = "할인가"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtSetProductPay
        '
        Me.txtSetProductPay.BackColor = System.Drawing.Color.White
        Me.txtSetProductPay.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtSetProductPay.ForeColor = System.Drawing.Color.OrangeRed
        Me.txtSetProductPay.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSetProductPay.Location = New System.Drawing.Point(120, 232)
        Me.txtSetProductPay.MaxLength = 8
        Me.txtSetProductPay.Name = "txtSetProductPay"
        Me.txtSetProductPay.ReadOnly = True
        Me.txtSetProductPay.SetBackColor = System.Drawing.Color.White
        Me.txtSetProductPay.SetBackColorChange = True
        Me.txtSetProductPay.SetEnterToTabTF = False
        Me.txtSetProductPay.SetForeColor = System.Drawing.Color.OrangeRed
        Me.txtSetProductPay.SetInputAutoComma = True
        Me.txtSetProductPay.SetInputDecimalPoint = False
        Me.txtSetProductPay.SetInputMinus = False
        Me.txtSetProductPay.SetInputNumber = True
        Me.txtSetProductPay.SetInputPlus = False
        Me.txtSetProductPay.Size = New System.Drawing.Size(128, 25)
        Me.txtSetProductPay.TabIndex = 16
        Me.txtSetProductPay.TabStop = False
        Me.txtSetProductPay.Text = "0"
        Me.txtSetProductPay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSetProductPay.TextDefault = ""
        '
        'frmProductSetProductAdd
        '
        Me.ClientSize = New System.Drawing.Size(488, 320)
        Me.Name = "frmProductSetProductAdd"
        Me.Text = "세트상품 구성 추가"
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label14 As Label
    Friend WithEvents cboProductOption As RiverControl.RiverCombo
    Friend WithEvents Label1 As Label
    Friend WithEvents cboSetProduct As RiverControl.RiverCombo
    Friend WithEvents Label11 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents txtSetProductPay As RiverControl.RiverTextBox
    Friend WithEvents Label5 As Label
    Friend WithEvents txtProductPrice As RiverControl.RiverTextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents txtSetProductSale As RiverControl.RiverTextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents txtSetProductPrice As RiverControl.RiverTextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents txtSetProductCount As RiverControl.RiverTextBox
End Class
