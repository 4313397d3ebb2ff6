<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmMemberPaymentProductCountModify
    Inherits RenriLia.frm00ShowDialog

    'Form은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.txtProductName = New System.Windows.Forms.Label()
        Me.txtProductCount = New RiverControl.RiverTextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtProductPrice = New RiverControl.RiverTextBox()
        Me.cboProductOption = New RiverControl.RiverCombo()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtProductPriceSum = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtSalePrice = New RiverControl.RiverTextBox()
        Me.txtUnPayPrice = New RiverControl.RiverTextBox()
        Me.Label5 = New System.Windows.Forms.Label()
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
        Me.pnlMain.Controls.Add(Me.txtUnPayPrice)
        Me.pnlMain.Controls.Add(Me.Label5)
        Me.pnlMain.Controls.Add(Me.txtSalePrice)
        Me.pnlMain.Controls.Add(Me.Label7)
        Me.pnlMain.Controls.Add(Me.txtProductPriceSum)
        Me.pnlMain.Controls.Add(Me.Label3)
        Me.pnlMain.Controls.Add(Me.cboProductOption)
        Me.pnlMain.Controls.Add(Me.Label2)
        Me.pnlMain.Controls.Add(Me.Label1)
        Me.pnlMain.Controls.Add(Me.txtProductPrice)
        Me.pnlMain.Controls.Add(Me.Label8)
        Me.pnlMain.Controls.Add(Me.txtProductName)
        Me.pnlMain.Controls.Add(Me.Label11)
        Me.pnlMain.Controls.Add(Me.txtProductCount)
        Me.pnlMain.Controls.Add(Me.Label4)
        Me.pnlMain.Size = New System.Drawing.Size(472, 264)
        '
        'txtProductName
        '
        Me.txtProductName.BackColor = System.Drawing.Color.Transparent
        Me.txtProductName.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtProductName.ForeColor = System.Drawing.Color.Black
        Me.txtProductName.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtProductName.Location = New System.Drawing.Point(120, 40)
        Me.txtProductName.Name = "txtProductName"
        Me.txtProductName.Size = New System.Drawing.Size(344, 24)
        Me.txtProductName.TabIndex = 2
        Me.txtProductName.Text = "[상품명]"
        Me.txtProductName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtProductCount
        '
        Me.txtProductCount.BackColor = System.Drawing.Color.White
        Me.txtProductCount.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtProductCount.ForeColor = System.Drawing.Color.Black
        Me.txtProductCount.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtProductCount.Location = New System.Drawing.Point(120, 104)
        Me.txtProductCount.MaxLength = 10
        Me.txtProductCount.Name = "txtProductCount"
        Me.txtProductCount.SetBackColor = System.Drawing.Color.White
        Me.txtProductCount.SetBackColorChange = True
        Me.txtProductCount.SetEnterToTabTF = False
        Me.txtProductCount.SetForeColor = System.Drawing.Color.Black
        Me.txtProductCount.SetInputAutoComma = True
        Me.txtProductCount.SetInputDecimalPoint = False
        Me.txtProductCount.SetInputMinus = False
        Me.txtProductCount.SetInputNumber = True
        Me.txtProductCount.SetInputPlus = False
        Me.txtProductCount.Size = New System.Drawing.Size(128, 25)
        Me.txtProductCount.TabIndex = 6
        Me.txtProductCount.Text = "0"
        Me.txtProductCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtProductCount.TextDefault = ""
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label11.ForeColor = System.Drawing.Color.DimGray
        Me.Label11.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label11.Location = New System.Drawing.Point(8, 104)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(104, 24)
        Me.Label11.TabIndex = 5
        Me.Label11.Text = "수량"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label4.ForeColor = System.Drawing.Color.DimGray
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.Location = New System.Drawing.Point(8, 40)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(104, 24)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "상품"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label8.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label8.Location = New System.Drawing.Point(8, 8)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(328, 23)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "개별 상품 변경"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(8, 136)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 24)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "가격"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtProductPrice
        '
        Me.txtProductPrice.BackColor = System.Drawing.Color.White
        Me.txtProductPrice.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtProductPrice.ForeColor = System.Drawing.Color.Black
        Me.txtProductPrice.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtProductPrice.Location = New System.Drawing.Point(120, 136)
        Me.txtProductPrice.MaxLength = 10
        Me.txtProductPrice.Name = "txtProductPrice"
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
        Me.txtProductPrice.TabIndex = 8
        Me.txtProductPrice.Text = "0"
        Me.txtProductPrice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtProductPrice.TextDefault = ""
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
        Me.cboProductOption.Size = New System.Drawing.Size(344, 25)
        Me.cboProductOption.TabIndex = 4
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.ForeColor = System.Drawing.Color.DimGray
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Location = New System.Drawing.Point(8, 72)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(104, 24)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "옵션"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label3.ForeColor = System.Drawing.Color.DimGray
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(8, 232)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(104, 24)
        Me.Label3.TabIndex = 13
        Me.Label3.Text = "합계 금액"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtProductPriceSum
        '
        Me.txtProductPriceSum.BackColor = System.Drawing.Color.LavenderBlush
        Me.txtProductPriceSum.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtProductPriceSum.ForeColor = System.Drawing.Color.OrangeRed
        Me.txtProductPriceSum.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtProductPriceSum.Location = New System.Drawing.Point(120, 233)
        Me.txtProductPriceSum.Name = "txtProductPriceSum"
        Me.txtProductPriceSum.Size = New System.Drawing.Size(128, 23)
        Me.txtProductPriceSum.TabIndex = 14
        Me.txtProductPriceSum.Text = "[합계]"
        Me.txtProductPriceSum.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label7.ForeColor = System.Drawing.Color.DimGray
        Me.Label7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label7.Location = New System.Drawing.Point(8, 168)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(104, 24)
        Me.Label7.TabIndex = 9
        Me.Label7.Text = "할인 금액"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtSalePrice
        '
        Me.txtSalePrice.BackColor = System.Drawing.Color.Honeydew
        Me.txtSalePrice.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtSalePrice.ForeColor = System.Drawing.Color.MediumSeaGreen
        Me.txtSalePrice.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSalePrice.Location = New System.Drawing.Point(120, 168)
        Me.txtSalePrice.MaxLength = 10
        Me.txtSalePrice.Name = "txtSalePrice"
        Me.txtSalePrice.SetBackColor = System.Drawing.Color.Honeydew
        Me.txtSalePrice.SetBackColorChange = False
        Me.txtSalePrice.SetEnterToTabTF = False
        Me.txtSalePrice.SetForeColor = System.Drawing.Color.MediumSeaGreen
        Me.txtSalePrice.SetInputAutoComma = True
        Me.txtSalePrice.SetInputDecimalPoint = False
        Me.txtSalePrice.SetInputMinus = False
        Me.txtSalePrice.SetInputNumber = True
        Me.txtSalePrice.SetInputPlus = False
        Me.txtSalePrice.Size = New System.Drawing.Size(128, 25)
        Me.txtSalePrice.TabIndex = 10
        Me.txtSalePrice.Text = "0"
        Me.txtSalePrice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSalePrice.TextDefault = ""
        '
        'txtUnPayPrice
        '
        Me.txtUnPayPrice.BackColor = System.Drawing.Color.AliceBlue
        Me.txtUnPayPrice.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtUnPayPrice.ForeColor = System.Drawing.Color.DodgerBlue
        Me.txtUnPayPrice.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtUnPayPrice.Location = New System.Drawing.Point(120, 200)
        Me.txtUnPayPrice.MaxLength = 10
        Me.txtUnPayPrice.Name = "txtUnPayPrice"
        Me.txtUnPayPrice.SetBackColor = System.Drawing.Color.AliceBlue
        Me.txtUnPayPrice.SetBackColorChange = False
        Me.txtUnPayPrice.SetEnterToTabTF = False
        Me.txtUnPayPrice.SetForeColor = System.Drawing.Color.DodgerBlue
        Me.txtUnPayPrice.SetInputAutoComma = True
        Me.txtUnPayPrice.SetInputDecimalPoint = False
        Me.txtUnPayPrice.SetInputMinus = False
        Me.txtUnPayPrice.SetInputNumber = True
        Me.txtUnPayPrice.SetInputPlus = False
        Me.txtUnPayPrice.Size = New System.Drawing.Size(128, 25)
        Me.txtUnPayPrice.TabIndex = 12
        Me.txtUnPayPrice.Text = "0"
        Me.txtUnPayPrice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtUnPayPrice.TextDefault = ""
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label5.ForeColor = System.Drawing.Color.DimGray
        Me.Label5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.Location = New System.Drawing.Point(8, 200)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(104, 24)
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "미납 금액"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmMemberPaymentProductCountModify
        '
        Me.ClientSize = New System.Drawing.Size(488, 320)
        Me.Name = "frmMemberPaymentProductCountModify"
        Me.Text = "개별 상품 변경"
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents txtProductName As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents txtProductCount As RiverControl.RiverTextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents txtProductPrice As RiverControl.RiverTextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents txtProductPriceSum As Label
    Friend WithEvents txtSalePrice As RiverControl.RiverTextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents txtUnPayPrice As RiverControl.RiverTextBox
    Friend WithEvents Label5 As Label
    Friend WithEvents cboProductOption As RiverControl.RiverCombo
End Class
