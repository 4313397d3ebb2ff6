<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmProductAddSet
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
	'코드 편집기을 사용하여 수정하지 마십시오.
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
		Me.Label14 = New System.Windows.Forms.Label()
		Me.btnProductDescUrl = New RiverControl.RiverButton()
		Me.txtProductDescUrl = New RiverControl.RiverTextBox()
		Me.Label5 = New System.Windows.Forms.Label()
		Me.RcCommentLabel1 = New RiverControl.rcCommentLabel()
		Me.chkUseTF = New RiverControl.rcCheckBox()
		Me.txtProductDesc = New RiverControl.RiverTextBox()
		Me.Label12 = New System.Windows.Forms.Label()
		Me.cboProductGroup = New RiverControl.RiverCombo()
		Me.Label11 = New System.Windows.Forms.Label()
		Me.txtProductName = New RiverControl.RiverTextBox()
		Me.Label10 = New System.Windows.Forms.Label()
		Me.Label2 = New System.Windows.Forms.Label()
		Me.txtSetProductPrice = New RiverControl.RiverTextBox()
		Me.lblProductPrice = New System.Windows.Forms.Label()
		Me.Label16 = New System.Windows.Forms.Label()
		Me.txtSetProductSale = New RiverControl.RiverTextBox()
		Me.Label3 = New System.Windows.Forms.Label()
		Me.Label4 = New System.Windows.Forms.Label()
		Me.txtSetProductPay = New RiverControl.RiverTextBox()
		Me.Label6 = New System.Windows.Forms.Label()
		Me.Label7 = New System.Windows.Forms.Label()
		Me.chkFavorTF = New RiverControl.rcCheckBox()
		Me.txtSetProductCount = New RiverControl.RiverTextBox()
		Me.Label1 = New System.Windows.Forms.Label()
		Me.pnlMain.SuspendLayout()
		CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'btnCancel
		'
		Me.btnCancel.Location = New System.Drawing.Point(472, 344)
		'
		'btnOk
		'
		Me.btnOk.Location = New System.Drawing.Point(360, 344)
		'
		'pnlMain
		'
		Me.pnlMain.Controls.Add(Me.txtSetProductCount)
		Me.pnlMain.Controls.Add(Me.Label1)
		Me.pnlMain.Controls.Add(Me.chkFavorTF)
		Me.pnlMain.Controls.Add(Me.txtSetProductPay)
		Me.pnlMain.Controls.Add(Me.Label6)
		Me.pnlMain.Controls.Add(Me.Label7)
		Me.pnlMain.Controls.Add(Me.txtSetProductSale)
		Me.pnlMain.Controls.Add(Me.Label3)
		Me.pnlMain.Controls.Add(Me.Label4)
		Me.pnlMain.Controls.Add(Me.txtSetProductPrice)
		Me.pnlMain.Controls.Add(Me.lblProductPrice)
		Me.pnlMain.Controls.Add(Me.Label16)
		Me.pnlMain.Controls.Add(Me.btnProductDescUrl)
		Me.pnlMain.Controls.Add(Me.txtProductDescUrl)
		Me.pnlMain.Controls.Add(Me.Label5)
		Me.pnlMain.Controls.Add(Me.RcCommentLabel1)
		Me.pnlMain.Controls.Add(Me.chkUseTF)
		Me.pnlMain.Controls.Add(Me.txtProductDesc)
		Me.pnlMain.Controls.Add(Me.Label12)
		Me.pnlMain.Controls.Add(Me.cboProductGroup)
		Me.pnlMain.Controls.Add(Me.Label11)
		Me.pnlMain.Controls.Add(Me.txtProductName)
		Me.pnlMain.Controls.Add(Me.Label10)
		Me.pnlMain.Controls.Add(Me.Label2)
		Me.pnlMain.Controls.Add(Me.Label14)
		Me.pnlMain.Size = New System.Drawing.Size(568, 328)
		'
		'Label14
		'
		Me.Label14.BackColor = System.Drawing.Color.Transparent
		Me.Label14.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
		Me.Label14.ForeColor = System.Drawing.Color.SteelBlue
		Me.Label14.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Label14.Location = New System.Drawing.Point(8, 8)
		Me.Label14.Name = "Label14"
		Me.Label14.Size = New System.Drawing.Size(552, 23)
		Me.Label14.TabIndex = 0
		Me.Label14.Text = "세트상품 등록"
		Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'btnProductDescUrl
		'
		Me.btnProductDescUrl.BackColor = System.Drawing.Color.White
		Me.btnProductDescUrl.ForeColor = System.Drawing.Color.Black
		Me.btnProductDescUrl.Location = New System.Drawing.Point(472, 136)
		Me.btnProductDescUrl.Name = "btnProductDescUrl"
		Me.btnProductDescUrl.SetButtonStyle = CType(6, RiverControl.RiverButton.ButtonColorStyle)
		Me.btnProductDescUrl.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
		Me.btnProductDescUrl.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
		Me.btnProductDescUrl.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
		Me.btnProductDescUrl.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
		Me.btnProductDescUrl.SetFocusMark = True
		Me.btnProductDescUrl.SetImageXGap = 0
		Me.btnProductDescUrl.SetImageYGap = 0
		Me.btnProductDescUrl.SetLeftRounding = True
		Me.btnProductDescUrl.SetOnOff = True
		Me.btnProductDescUrl.SetRightRounding = True
		Me.btnProductDescUrl.SetSubTextMode = False
		Me.btnProductDescUrl.SetXGap = 0
		Me.btnProductDescUrl.SetYGap = 0
		Me.btnProductDescUrl.Size = New System.Drawing.Size(88, 24)
		Me.btnProductDescUrl.TabIndex = 10
		Me.btnProductDescUrl.Text = "링크 확인"
		Me.btnProductDescUrl.UseVisualStyleBackColor = False
		'
		'txtProductDescUrl
		'
		Me.txtProductDescUrl.BackColor = System.Drawing.Color.White
		Me.txtProductDescUrl.ForeColor = System.Drawing.Color.Black
		Me.txtProductDescUrl.Location = New System.Drawing.Point(120, 136)
		Me.txtProductDescUrl.MaxLength = 100
		Me.txtProductDescUrl.Name = "txtProductDescUrl"
		Me.txtProductDescUrl.SetBackColor = System.Drawing.Color.White
		Me.txtProductDescUrl.SetBackColorChange = True
		Me.txtProductDescUrl.SetEnterToTabTF = False
		Me.txtProductDescUrl.SetForeColor = System.Drawing.Color.Black
		Me.txtProductDescUrl.SetInputAutoComma = False
		Me.txtProductDescUrl.SetInputDecimalPoint = False
		Me.txtProductDescUrl.SetInputMinus = False
		Me.txtProductDescUrl.SetInputNumber = False
		Me.txtProductDescUrl.SetInputPlus = False
		Me.txtProductDescUrl.Size = New System.Drawing.Size(344, 25)
		Me.txtProductDescUrl.TabIndex = 9
		Me.txtProductDescUrl.TextDefault = ""
		'
		'Label5
		'
		Me.Label5.BackColor = System.Drawing.Color.WhiteSmoke
		Me.Label5.ForeColor = System.Drawing.Color.DimGray
		Me.Label5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Label5.Location = New System.Drawing.Point(8, 136)
		Me.Label5.Name = "Label5"
		Me.Label5.Size = New System.Drawing.Size(104, 24)
		Me.Label5.TabIndex = 8
		Me.Label5.Text = "세트상품 링크"
		Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'RcCommentLabel1
		'
		Me.RcCommentLabel1.BackColor = System.Drawing.Color.Transparent
		Me.RcCommentLabel1.fnSetText = "해제시 이 상품을 목록에 표시하지 않습니다."
		Me.RcCommentLabel1.Location = New System.Drawing.Point(256, 296)
		Me.RcCommentLabel1.Name = "RcCommentLabel1"
		Me.RcCommentLabel1.Size = New System.Drawing.Size(304, 24)
		Me.RcCommentLabel1.TabIndex = 22
		'
		'chkUseTF
		'
		Me.chkUseTF.BackColor = System.Drawing.Color.Transparent
		Me.chkUseTF.Checked = True
		Me.chkUseTF.EventEnabled = True
		Me.chkUseTF.fnGetText = "회원 판매 상품"
		Me.chkUseTF.Location = New System.Drawing.Point(120, 296)
		Me.chkUseTF.Name = "chkUseTF"
		Me.chkUseTF.Size = New System.Drawing.Size(128, 24)
		Me.chkUseTF.TabIndex = 21
		'
		'txtProductDesc
		'
		Me.txtProductDesc.BackColor = System.Drawing.Color.White
		Me.txtProductDesc.ForeColor = System.Drawing.Color.Black
		Me.txtProductDesc.Location = New System.Drawing.Point(120, 104)
		Me.txtProductDesc.MaxLength = 100
		Me.txtProductDesc.Name = "txtProductDesc"
		Me.txtProductDesc.SetBackColor = System.Drawing.Color.White
		Me.txtProductDesc.SetBackColorChange = True
		Me.txtProductDesc.SetEnterToTabTF = False
		Me.txtProductDesc.SetForeColor = System.Drawing.Color.Black
		Me.txtProductDesc.SetInputAutoComma = False
		Me.txtProductDesc.SetInputDecimalPoint = False
		Me.txtProductDesc.SetInputMinus = False
		Me.txtProductDesc.SetInputNumber = False
		Me.txtProductDesc.SetInputPlus = False
		Me.txtProductDesc.Size = New System.Drawing.Size(440, 25)
		Me.txtProductDesc.TabIndex = 7
		Me.txtProductDesc.TextDefault = ""
		'
		'Label12
		'
		Me.Label12.BackColor = System.Drawing.Color.WhiteSmoke
		Me.Label12.ForeColor = System.Drawing.Color.DimGray
		Me.Label12.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Label12.Location = New System.Drawing.Point(8, 104)
		Me.Label12.Name = "Label12"
		Me.Label12.Size = New System.Drawing.Size(104, 24)
		Me.Label12.TabIndex = 6
		Me.Label12.Text = "간략 설명"
		Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'cboProductGroup
		'
		Me.cboProductGroup.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
		Me.cboProductGroup.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cboProductGroup.fnSetDefaultTextColor = True
		Me.cboProductGroup.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
		Me.cboProductGroup.ItemHeight = 19
		Me.cboProductGroup.Location = New System.Drawing.Point(120, 40)
		Me.cboProductGroup.Name = "cboProductGroup"
		Me.cboProductGroup.Size = New System.Drawing.Size(128, 25)
		Me.cboProductGroup.TabIndex = 2
		'
		'Label11
		'
		Me.Label11.BackColor = System.Drawing.Color.WhiteSmoke
		Me.Label11.ForeColor = System.Drawing.Color.DimGray
		Me.Label11.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Label11.Location = New System.Drawing.Point(8, 40)
		Me.Label11.Name = "Label11"
		Me.Label11.Size = New System.Drawing.Size(104, 24)
		Me.Label11.TabIndex = 1
		Me.Label11.Text = "세트상품 그룹"
		Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'txtProductName
		'
		Me.txtProductName.BackColor = System.Drawing.Color.White
		Me.txtProductName.ForeColor = System.Drawing.Color.Black
		Me.txtProductName.Location = New System.Drawing.Point(120, 72)
		Me.txtProductName.MaxLength = 40
		Me.txtProductName.Name = "txtProductName"
		Me.txtProductName.SetBackColor = System.Drawing.Color.White
		Me.txtProductName.SetBackColorChange = True
		Me.txtProductName.SetEnterToTabTF = False
		Me.txtProductName.SetForeColor = System.Drawing.Color.Black
		Me.txtProductName.SetInputAutoComma = False
		Me.txtProductName.SetInputDecimalPoint = False
		Me.txtProductName.SetInputMinus = False
		Me.txtProductName.SetInputNumber = False
		Me.txtProductName.SetInputPlus = False
		Me.txtProductName.Size = New System.Drawing.Size(344, 25)
		Me.txtProductName.TabIndex = 4
		Me.txtProductName.TextDefault = ""
		'
		'Label10
		'
		Me.Label10.BackColor = System.Drawing.Color.WhiteSmoke
		Me.Label10.ForeColor = System.Drawing.Color.DimGray
		Me.Label10.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Label10.Location = New System.Drawing.Point(8, 296)
		Me.Label10.Name = "Label10"
		Me.Label10.Size = New System.Drawing.Size(104, 24)
		Me.Label10.TabIndex = 20
		Me.Label10.Text = "옵션"
		Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
		Me.Label2.Text = "세트상품명"
		Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'txtSetProductPrice
		'
		Me.txtSetProductPrice.BackColor = System.Drawing.Color.White
		Me.txtSetProductPrice.ForeColor = System.Drawing.Color.Black
		Me.txtSetProductPrice.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.txtSetProductPrice.Location = New System.Drawing.Point(120, 200)
		Me.txtSetProductPrice.MaxLength = 8
		Me.txtSetProductPrice.Name = "txtSetProductPrice"
		Me.txtSetProductPrice.ReadOnly = True
		Me.txtSetProductPrice.SetBackColor = System.Drawing.Color.White
		Me.txtSetProductPrice.SetBackColorChange = True
		Me.txtSetProductPrice.SetEnterToTabTF = False
		Me.txtSetProductPrice.SetForeColor = System.Drawing.Color.Black
		Me.txtSetProductPrice.SetInputAutoComma = True
		Me.txtSetProductPrice.SetInputDecimalPoint = False
		Me.txtSetProductPrice.SetInputMinus = True
		Me.txtSetProductPrice.SetInputNumber = True
		Me.txtSetProductPrice.SetInputPlus = False
		Me.txtSetProductPrice.Size = New System.Drawing.Size(128, 25)
		Me.txtSetProductPrice.TabIndex = 12
		Me.txtSetProductPrice.TabStop = False
		Me.txtSetProductPrice.Text = "0"
		Me.txtSetProductPrice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.txtSetProductPrice.TextDefault = ""
		'
		'lblProductPrice
		'
		Me.lblProductPrice.BackColor = System.Drawing.Color.WhiteSmoke
		Me.lblProductPrice.ForeColor = System.Drawing.Color.DimGray
		Me.lblProductPrice.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.lblProductPrice.Location = New System.Drawing.Point(8, 200)
		Me.lblProductPrice.Name = "lblProductPrice"
		Me.lblProductPrice.Size = New System.Drawing.Size(104, 24)
		Me.lblProductPrice.TabIndex = 11
		Me.lblProductPrice.Text = "정상가"
		Me.lblProductPrice.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label16
		'
		Me.Label16.BackColor = System.Drawing.Color.Transparent
		Me.Label16.ForeColor = System.Drawing.Color.DimGray
		Me.Label16.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Label16.Location = New System.Drawing.Point(248, 200)
		Me.Label16.Name = "Label16"
		Me.Label16.Size = New System.Drawing.Size(48, 24)
		Me.Label16.TabIndex = 13
		Me.Label16.Text = "원"
		Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'txtSetProductSale
		'
		Me.txtSetProductSale.BackColor = System.Drawing.Color.White
		Me.txtSetProductSale.ForeColor = System.Drawing.Color.Black
		Me.txtSetProductSale.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.txtSetProductSale.Location = New System.Drawing.Point(120, 232)
		Me.txtSetProductSale.MaxLength = 8
		Me.txtSetProductSale.Name = "txtSetProductSale"
		Me.txtSetProductSale.ReadOnly = True
		Me.txtSetProductSale.SetBackColor = System.Drawing.Color.White
		Me.txtSetProductSale.SetBackColorChange = True
		Me.txtSetProductSale.SetEnterToTabTF = False
		Me.txtSetProductSale.SetForeColor = System.Drawing.Color.Black
		Me.txtSetProductSale.SetInputAutoComma = True
		Me.txtSetProductSale.SetInputDecimalPoint = False
		Me.txtSetProductSale.SetInputMinus = True
		Me.txtSetProductSale.SetInputNumber = True
		Me.txtSetProductSale.SetInputPlus = False
		Me.txtSetProductSale.Size = New System.Drawing.Size(128, 25)
		Me.txtSetProductSale.TabIndex = 15
		Me.txtSetProductSale.TabStop = False
		Me.txtSetProductSale.Text = "0"
		Me.txtSetProductSale.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.txtSetProductSale.TextDefault = ""
		'
		'Label3
		'
		Me.Label3.BackColor = System.Drawing.Color.WhiteSmoke
		Me.Label3.ForeColor = System.Drawing.Color.DimGray
		Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Label3.Location = New System.Drawing.Point(8, 232)
		Me.Label3.Name = "Label3"
		Me.Label3.Size = New System.Drawing.Size(104, 24)
		Me.Label3.TabIndex = 14
		Me.Label3.Text = "할인"
		Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label4
		'
		Me.Label4.BackColor = System.Drawing.Color.Transparent
		Me.Label4.ForeColor = System.Drawing.Color.DimGray
		Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Label4.Location = New System.Drawing.Point(248, 232)
		Me.Label4.Name = "Label4"
		Me.Label4.Size = New System.Drawing.Size(48, 24)
		Me.Label4.TabIndex = 16
		Me.Label4.Text = "원"
		Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'txtSetProductPay
		'
		Me.txtSetProductPay.BackColor = System.Drawing.Color.White
		Me.txtSetProductPay.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
		Me.txtSetProductPay.ForeColor = System.Drawing.Color.OrangeRed
		Me.txtSetProductPay.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.txtSetProductPay.Location = New System.Drawing.Point(120, 264)
		Me.txtSetProductPay.MaxLength = 8
		Me.txtSetProductPay.Name = "txtSetProductPay"
		Me.txtSetProductPay.ReadOnly = True
		Me.txtSetProductPay.SetBackColor = System.Drawing.Color.White
		Me.txtSetProductPay.SetBackColorChange = True
		Me.txtSetProductPay.SetEnterToTabTF = False
		Me.txtSetProductPay.SetForeColor = System.Drawing.Color.OrangeRed
		Me.txtSetProductPay.SetInputAutoComma = True
		Me.txtSetProductPay.SetInputDecimalPoint = False
		Me.txtSetProductPay.SetInputMinus = True
		Me.txtSetProductPay.SetInputNumber = True
		Me.txtSetProductPay.SetInputPlus = False
		Me.txtSetProductPay.Size = New System.Drawing.Size(128, 25)
		Me.txtSetProductPay.TabIndex = 18
		Me.txtSetProductPay.TabStop = False
		Me.txtSetProductPay.Text = "0"
		Me.txtSetProductPay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.txtSetProductPay.TextDefault = ""
		'
		'Label6
		'
		Me.Label6.BackColor = System.Drawing.Color.WhiteSmoke
		Me.Label6.ForeColor = System.Drawing.Color.DimGray
		Me.Label6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Label6.Location = New System.Drawing.Point(8, 264)
		Me.Label6.Name = "Label6"
		Me.Label6.Size = New System.Drawing.Size(104, 24)
		Me.Label6.TabIndex = 17
		Me.Label6.Text = "할인가"
		Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label7
		'
		Me.Label7.BackColor = System.Drawing.Color.Transparent
		Me.Label7.ForeColor = System.Drawing.Color.DimGray
		Me.Label7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Label7.Location = New System.Drawing.Point(248, 264)
		Me.Label7.Name = "Label7"
		Me.Label7.Size = New System.Drawing.Size(48, 24)
		Me.Label7.TabIndex = 19
		Me.Label7.Text = "원"
		Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'chkFavorTF
		'
		Me.chkFavorTF.BackColor = System.Drawing.Color.Transparent
		Me.chkFavorTF.Checked = False
		Me.chkFavorTF.EventEnabled = True
		Me.chkFavorTF.fnGetText = "인기 상품"
		Me.chkFavorTF.Location = New System.Drawing.Point(472, 72)
		Me.chkFavorTF.Name = "chkFavorTF"
		Me.chkFavorTF.Size = New System.Drawing.Size(88, 24)
		Me.chkFavorTF.TabIndex = 5
		'
		'txtSetProductCount
		'
		Me.txtSetProductCount.BackColor = System.Drawing.Color.White
		Me.txtSetProductCount.ForeColor = System.Drawing.Color.Black
		Me.txtSetProductCount.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.txtSetProductCount.Location = New System.Drawing.Point(120, 168)
		Me.txtSetProductCount.MaxLength = 8
		Me.txtSetProductCount.Name = "txtSetProductCount"
		Me.txtSetProductCount.ReadOnly = True
		Me.txtSetProductCount.SetBackColor = System.Drawing.Color.White
		Me.txtSetProductCount.SetBackColorChange = True
		Me.txtSetProductCount.SetEnterToTabTF = False
		Me.txtSetProductCount.SetForeColor = System.Drawing.Color.Black
		Me.txtSetProductCount.SetInputAutoComma = True
		Me.txtSetProductCount.SetInputDecimalPoint = False
		Me.txtSetProductCount.SetInputMinus = True
		Me.txtSetProductCount.SetInputNumber = True
		Me.txtSetProductCount.SetInputPlus = False
		Me.txtSetProductCount.Size = New System.Drawing.Size(128, 25)
		Me.txtSetProductCount.TabIndex = 24
		Me.txtSetProductCount.TabStop = False
		Me.txtSetProductCount.Text = "0"
		Me.txtSetProductCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.txtSetProductCount.TextDefault = ""
		'
		'Label1
		'
		Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
		Me.Label1.ForeColor = System.Drawing.Color.DimGray
		Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Label1.Location = New System.Drawing.Point(8, 168)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(104, 24)
		Me.Label1.TabIndex = 23
		Me.Label1.Text = "세트상품 수"
		Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'frmProductAddSet
		'
		Me.ClientSize = New System.Drawing.Size(584, 384)
		Me.Name = "frmProductAddSet"
		Me.Text = "세트상품 등록"
		Me.pnlMain.ResumeLayout(False)
		Me.pnlMain.PerformLayout()
		CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)

	End Sub

	Friend WithEvents Label14 As Label
	Friend WithEvents btnProductDescUrl As RiverControl.RiverButton
	Friend WithEvents txtProductDescUrl As RiverControl.RiverTextBox
	Friend WithEvents Label5 As Label
	Friend WithEvents RcCommentLabel1 As RiverControl.rcCommentLabel
	Friend WithEvents chkUseTF As RiverControl.rcCheckBox
	Friend WithEvents txtProductDesc As RiverControl.RiverTextBox
	Friend WithEvents Label12 As Label
	Friend WithEvents cboProductGroup As RiverControl.RiverCombo
	Friend WithEvents Label11 As Label
	Friend WithEvents txtProductName As RiverControl.RiverTextBox
	Friend WithEvents Label10 As Label
	Friend WithEvents Label2 As Label
	Friend WithEvents txtSetProductPay As RiverControl.RiverTextBox
	Friend WithEvents Label6 As Label
	Friend WithEvents Label7 As Label
	Friend WithEvents txtSetProductSale As RiverControl.RiverTextBox
	Friend WithEvents Label3 As Label
	Friend WithEvents Label4 As Label
	Friend WithEvents txtSetProductPrice As RiverControl.RiverTextBox
	Friend WithEvents lblProductPrice As Label
	Friend WithEvents Label16 As Label
	Friend WithEvents chkFavorTF As RiverControl.rcCheckBox
	Friend WithEvents txtSetProductCount As RiverControl.RiverTextBox
	Friend WithEvents Label1 As Label
End Class
