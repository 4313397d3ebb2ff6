<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmCouponAdd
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
	'Windows Form 디자이너를 사용하여 수정할 수 있습니다.  
	'코드 편집기를 사용하여 수정하지 마십시오.
	<System.Diagnostics.DebuggerStepThrough()>
	Private Sub InitializeComponent()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCouponAdd))
		Me.Label14 = New System.Windows.Forms.Label()
		Me.txtCouponTitle = New RiverControl.RiverTextBox()
		Me.Label2 = New System.Windows.Forms.Label()
		Me.txtCouponDesc = New RiverControl.RiverTextBox()
		Me.Label3 = New System.Windows.Forms.Label()
		Me.rdoSaleType = New RiverControl.rcSwitch()
		Me.Label10 = New System.Windows.Forms.Label()
		Me.txtSaleRate = New RiverControl.RiverTextBox()
		Me.Label1 = New System.Windows.Forms.Label()
		Me.txtMaxSalePrice = New RiverControl.RiverTextBox()
		Me.Label4 = New System.Windows.Forms.Label()
		Me.txtSalePrice = New RiverControl.RiverTextBox()
		Me.Label5 = New System.Windows.Forms.Label()
		Me.txtMinPayPrice = New RiverControl.RiverTextBox()
		Me.Label6 = New System.Windows.Forms.Label()
		Me.dtpLimitDate = New System.Windows.Forms.DateTimePicker()
		Me.Label7 = New System.Windows.Forms.Label()
		Me.txtEtcMemo = New RiverControl.RiverTextBox()
		Me.Label8 = New System.Windows.Forms.Label()
		Me.RcDottedLine1 = New RiverControl.rcDottedLine()
		Me.Label25 = New System.Windows.Forms.Label()
		Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
		Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
		Me.btnAutoCouponList = New RiverControl.RiverButton()
		Me.pnlMain.SuspendLayout()
		CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'btnCancel
		'
		Me.btnCancel.Location = New System.Drawing.Point(416, 576)
		'
		'btnOk
		'
		Me.btnOk.Location = New System.Drawing.Point(304, 576)
		'
		'pnlMain
		'
		Me.pnlMain.Controls.Add(Me.btnAutoCouponList)
		Me.pnlMain.Controls.Add(Me.Label25)
		Me.pnlMain.Controls.Add(Me.RcDottedLine1)
		Me.pnlMain.Controls.Add(Me.txtEtcMemo)
		Me.pnlMain.Controls.Add(Me.Label8)
		Me.pnlMain.Controls.Add(Me.dtpLimitDate)
		Me.pnlMain.Controls.Add(Me.Label7)
		Me.pnlMain.Controls.Add(Me.Label6)
		Me.pnlMain.Controls.Add(Me.txtMinPayPrice)
		Me.pnlMain.Controls.Add(Me.txtSalePrice)
		Me.pnlMain.Controls.Add(Me.Label5)
		Me.pnlMain.Controls.Add(Me.txtMaxSalePrice)
		Me.pnlMain.Controls.Add(Me.Label4)
		Me.pnlMain.Controls.Add(Me.txtSaleRate)
		Me.pnlMain.Controls.Add(Me.Label1)
		Me.pnlMain.Controls.Add(Me.rdoSaleType)
		Me.pnlMain.Controls.Add(Me.Label10)
		Me.pnlMain.Controls.Add(Me.txtCouponDesc)
		Me.pnlMain.Controls.Add(Me.Label3)
		Me.pnlMain.Controls.Add(Me.txtCouponTitle)
		Me.pnlMain.Controls.Add(Me.Label2)
		Me.pnlMain.Controls.Add(Me.Label14)
		Me.pnlMain.Size = New System.Drawing.Size(512, 560)
		'
		'Label14
		'
		Me.Label14.BackColor = System.Drawing.Color.Transparent
		Me.Label14.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
		Me.Label14.ForeColor = System.Drawing.Color.SteelBlue
		Me.Label14.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Label14.Location = New System.Drawing.Point(8, 8)
		Me.Label14.Name = "Label14"
		Me.Label14.Size = New System.Drawing.Size(496, 23)
		Me.Label14.TabIndex = 0
		Me.Label14.Text = "할인쿠폰 발행"
		Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'txtCouponTitle
		'
		Me.txtCouponTitle.BackColor = System.Drawing.Color.White
		Me.txtCouponTitle.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
		Me.txtCouponTitle.ForeColor = System.Drawing.Color.Black
		Me.txtCouponTitle.Location = New System.Drawing.Point(120, 64)
		Me.txtCouponTitle.MaxLength = 100
		Me.txtCouponTitle.Name = "txtCouponTitle"
		Me.txtCouponTitle.SetBackColorChange = True
		Me.txtCouponTitle.SetEnterToTabTF = False
		Me.txtCouponTitle.SetForeColor = System.Drawing.Color.Black
		Me.txtCouponTitle.SetInputAutoComma = True
		Me.txtCouponTitle.SetInputDecimalPoint = False
		Me.txtCouponTitle.SetInputMinus = False
		Me.txtCouponTitle.SetInputNumber = False
		Me.txtCouponTitle.SetInputPlus = False
		Me.txtCouponTitle.Size = New System.Drawing.Size(384, 25)
		Me.txtCouponTitle.TabIndex = 3
		Me.txtCouponTitle.TextDefault = ""
		'
		'Label2
		'
		Me.Label2.BackColor = System.Drawing.Color.WhiteSmoke
		Me.Label2.ForeColor = System.Drawing.Color.DimGray
		Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Label2.Location = New System.Drawing.Point(8, 64)
		Me.Label2.Name = "Label2"
		Me.Label2.Size = New System.Drawing.Size(104, 24)
		Me.Label2.TabIndex = 2
		Me.Label2.Text = "쿠폰 제목"
		Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'txtCouponDesc
		'
		Me.txtCouponDesc.AcceptsReturn = True
		Me.txtCouponDesc.BackColor = System.Drawing.Color.White
		Me.txtCouponDesc.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
		Me.txtCouponDesc.ForeColor = System.Drawing.Color.Black
		Me.txtCouponDesc.Location = New System.Drawing.Point(120, 128)
		Me.txtCouponDesc.MaxLength = 400
		Me.txtCouponDesc.Multiline = True
		Me.txtCouponDesc.Name = "txtCouponDesc"
		Me.txtCouponDesc.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
		Me.txtCouponDesc.SetBackColorChange = True
		Me.txtCouponDesc.SetEnterToTabTF = False
		Me.txtCouponDesc.SetForeColor = System.Drawing.Color.Black
		Me.txtCouponDesc.SetInputAutoComma = True
		Me.txtCouponDesc.SetInputDecimalPoint = False
		Me.txtCouponDesc.SetInputMinus = False
		Me.txtCouponDesc.SetInputNumber = False
		Me.txtCouponDesc.SetInputPlus = False
		Me.txtCouponDesc.Size = New System.Drawing.Size(384, 112)
		Me.txtCouponDesc.TabIndex = 6
		Me.txtCouponDesc.TextDefault = ""
		'
		'Label3
		'
		Me.Label3.BackColor = System.Drawing.Color.WhiteSmoke
		Me.Label3.ForeColor = System.Drawing.Color.DimGray
		Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Label3.Location = New System.Drawing.Point(8, 128)
		Me.Label3.Name = "Label3"
		Me.Label3.Size = New System.Drawing.Size(104, 24)
		Me.Label3.TabIndex = 5
		Me.Label3.Text = "쿠폰 내용"
		Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'rdoSaleType
		'
		Me.rdoSaleType.BackColor = System.Drawing.Color.Transparent
		Me.rdoSaleType.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
		Me.rdoSaleType.Checked = True
		Me.rdoSaleType.fnChecked = True
		Me.rdoSaleType.fnSetOffText = "금액 할인"
		Me.rdoSaleType.fnSetOnText = "퍼센트 할인"
		Me.rdoSaleType.Location = New System.Drawing.Point(120, 248)
		Me.rdoSaleType.Name = "rdoSaleType"
		Me.rdoSaleType.Size = New System.Drawing.Size(224, 24)
		Me.rdoSaleType.TabIndex = 8
		'
		'Label10
		'
		Me.Label10.BackColor = System.Drawing.Color.WhiteSmoke
		Me.Label10.ForeColor = System.Drawing.Color.DimGray
		Me.Label10.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Label10.Location = New System.Drawing.Point(8, 248)
		Me.Label10.Name = "Label10"
		Me.Label10.Size = New System.Drawing.Size(104, 24)
		Me.Label10.TabIndex = 7
		Me.Label10.Text = "할인 설정"
		Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'txtSaleRate
		'
		Me.txtSaleRate.BackColor = System.Drawing.Color.White
		Me.txtSaleRate.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
		Me.txtSaleRate.ForeColor = System.Drawing.Color.Black
		Me.txtSaleRate.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.txtSaleRate.Location = New System.Drawing.Point(120, 280)
		Me.txtSaleRate.MaxLength = 10
		Me.txtSaleRate.Name = "txtSaleRate"
		Me.txtSaleRate.SetBackColorChange = True
		Me.txtSaleRate.SetEnterToTabTF = False
		Me.txtSaleRate.SetForeColor = System.Drawing.Color.Black
		Me.txtSaleRate.SetInputAutoComma = True
		Me.txtSaleRate.SetInputDecimalPoint = False
		Me.txtSaleRate.SetInputMinus = False
		Me.txtSaleRate.SetInputNumber = True
		Me.txtSaleRate.SetInputPlus = False
		Me.txtSaleRate.Size = New System.Drawing.Size(112, 25)
		Me.txtSaleRate.TabIndex = 10
		Me.txtSaleRate.Text = "0"
		Me.txtSaleRate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.txtSaleRate.TextDefault = ""
		'
		'Label1
		'
		Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
		Me.Label1.ForeColor = System.Drawing.Color.DimGray
		Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Label1.Location = New System.Drawing.Point(8, 280)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(104, 24)
		Me.Label1.TabIndex = 9
		Me.Label1.Text = "할인율"
		Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'txtMaxSalePrice
		'
		Me.txtMaxSalePrice.BackColor = System.Drawing.Color.White
		Me.txtMaxSalePrice.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
		Me.txtMaxSalePrice.ForeColor = System.Drawing.Color.Black
		Me.txtMaxSalePrice.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.txtMaxSalePrice.Location = New System.Drawing.Point(120, 312)
		Me.txtMaxSalePrice.MaxLength = 10
		Me.txtMaxSalePrice.Name = "txtMaxSalePrice"
		Me.txtMaxSalePrice.SetBackColorChange = True
		Me.txtMaxSalePrice.SetEnterToTabTF = False
		Me.txtMaxSalePrice.SetForeColor = System.Drawing.Color.Black
		Me.txtMaxSalePrice.SetInputAutoComma = True
		Me.txtMaxSalePrice.SetInputDecimalPoint = False
		Me.txtMaxSalePrice.SetInputMinus = False
		Me.txtMaxSalePrice.SetInputNumber = True
		Me.txtMaxSalePrice.SetInputPlus = False
		Me.txtMaxSalePrice.Size = New System.Drawing.Size(112, 25)
		Me.txtMaxSalePrice.TabIndex = 12
		Me.txtMaxSalePrice.Text = "0"
		Me.txtMaxSalePrice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.txtMaxSalePrice.TextDefault = ""
		'
		'Label4
		'
		Me.Label4.BackColor = System.Drawing.Color.WhiteSmoke
		Me.Label4.ForeColor = System.Drawing.Color.DimGray
		Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Label4.Location = New System.Drawing.Point(8, 312)
		Me.Label4.Name = "Label4"
		Me.Label4.Size = New System.Drawing.Size(104, 24)
		Me.Label4.TabIndex = 11
		Me.Label4.Text = "최대 할인 금액"
		Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'txtSalePrice
		'
		Me.txtSalePrice.BackColor = System.Drawing.Color.White
		Me.txtSalePrice.Enabled = False
		Me.txtSalePrice.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
		Me.txtSalePrice.ForeColor = System.Drawing.Color.Black
		Me.txtSalePrice.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.txtSalePrice.Location = New System.Drawing.Point(120, 344)
		Me.txtSalePrice.MaxLength = 10
		Me.txtSalePrice.Name = "txtSalePrice"
		Me.txtSalePrice.SetBackColorChange = True
		Me.txtSalePrice.SetEnterToTabTF = False
		Me.txtSalePrice.SetForeColor = System.Drawing.Color.Black
		Me.txtSalePrice.SetInputAutoComma = True
		Me.txtSalePrice.SetInputDecimalPoint = False
		Me.txtSalePrice.SetInputMinus = False
		Me.txtSalePrice.SetInputNumber = True
		Me.txtSalePrice.SetInputPlus = False
		Me.txtSalePrice.Size = New System.Drawing.Size(112, 25)
		Me.txtSalePrice.TabIndex = 14
		Me.txtSalePrice.Text = "0"
		Me.txtSalePrice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.txtSalePrice.TextDefault = ""
		'
		'Label5
		'
		Me.Label5.BackColor = System.Drawing.Color.WhiteSmoke
		Me.Label5.ForeColor = System.Drawing.Color.DimGray
		Me.Label5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Label5.Location = New System.Drawing.Point(8, 344)
		Me.Label5.Name = "Label5"
		Me.Label5.Size = New System.Drawing.Size(104, 24)
		Me.Label5.TabIndex = 13
		Me.Label5.Text = "할인 금액"
		Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'txtMinPayPrice
		'
		Me.txtMinPayPrice.BackColor = System.Drawing.Color.White
		Me.txtMinPayPrice.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
		Me.txtMinPayPrice.ForeColor = System.Drawing.Color.Black
		Me.txtMinPayPrice.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.txtMinPayPrice.Location = New System.Drawing.Point(120, 376)
		Me.txtMinPayPrice.MaxLength = 10
		Me.txtMinPayPrice.Name = "txtMinPayPrice"
		Me.txtMinPayPrice.SetBackColorChange = True
		Me.txtMinPayPrice.SetEnterToTabTF = False
		Me.txtMinPayPrice.SetForeColor = System.Drawing.Color.Black
		Me.txtMinPayPrice.SetInputAutoComma = True
		Me.txtMinPayPrice.SetInputDecimalPoint = False
		Me.txtMinPayPrice.SetInputMinus = False
		Me.txtMinPayPrice.SetInputNumber = True
		Me.txtMinPayPrice.SetInputPlus = False
		Me.txtMinPayPrice.Size = New System.Drawing.Size(112, 25)
		Me.txtMinPayPrice.TabIndex = 16
		Me.txtMinPayPrice.Text = "0"
		Me.txtMinPayPrice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.txtMinPayPrice.TextDefault = ""
		'
		'Label6
		'
		Me.Label6.BackColor = System.Drawing.Color.WhiteSmoke
		Me.Label6.ForeColor = System.Drawing.Color.DimGray
		Me.Label6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Label6.Location = New System.Drawing.Point(8, 376)
		Me.Label6.Name = "Label6"
		Me.Label6.Size = New System.Drawing.Size(104, 24)
		Me.Label6.TabIndex = 15
		Me.Label6.Text = "최소 결제 금액"
		Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'dtpLimitDate
		'
		Me.dtpLimitDate.CustomFormat = "yyyy-MM-dd"
		Me.dtpLimitDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
		Me.dtpLimitDate.Location = New System.Drawing.Point(120, 408)
		Me.dtpLimitDate.Name = "dtpLimitDate"
		Me.dtpLimitDate.Size = New System.Drawing.Size(112, 25)
		Me.dtpLimitDate.TabIndex = 18
		'
		'Label7
		'
		Me.Label7.BackColor = System.Drawing.Color.WhiteSmoke
		Me.Label7.ForeColor = System.Drawing.Color.DimGray
		Me.Label7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Label7.Location = New System.Drawing.Point(8, 408)
		Me.Label7.Name = "Label7"
		Me.Label7.Size = New System.Drawing.Size(104, 24)
		Me.Label7.TabIndex = 17
		Me.Label7.Text = "유효 기간"
		Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'txtEtcMemo
		'
		Me.txtEtcMemo.AcceptsReturn = True
		Me.txtEtcMemo.BackColor = System.Drawing.Color.White
		Me.txtEtcMemo.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
		Me.txtEtcMemo.ForeColor = System.Drawing.Color.Black
		Me.txtEtcMemo.Location = New System.Drawing.Point(120, 456)
		Me.txtEtcMemo.MaxLength = 400
		Me.txtEtcMemo.Multiline = True
		Me.txtEtcMemo.Name = "txtEtcMemo"
		Me.txtEtcMemo.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
		Me.txtEtcMemo.SetBackColorChange = True
		Me.txtEtcMemo.SetEnterToTabTF = False
		Me.txtEtcMemo.SetForeColor = System.Drawing.Color.Black
		Me.txtEtcMemo.SetInputAutoComma = True
		Me.txtEtcMemo.SetInputDecimalPoint = False
		Me.txtEtcMemo.SetInputMinus = False
		Me.txtEtcMemo.SetInputNumber = False
		Me.txtEtcMemo.SetInputPlus = False
		Me.txtEtcMemo.Size = New System.Drawing.Size(384, 96)
		Me.txtEtcMemo.TabIndex = 21
		Me.txtEtcMemo.TextDefault = ""
		'
		'Label8
		'
		Me.Label8.BackColor = System.Drawing.Color.WhiteSmoke
		Me.Label8.ForeColor = System.Drawing.Color.DimGray
		Me.Label8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Label8.Location = New System.Drawing.Point(8, 456)
		Me.Label8.Name = "Label8"
		Me.Label8.Size = New System.Drawing.Size(104, 24)
		Me.Label8.TabIndex = 20
		Me.Label8.Text = "사용자 메모"
		Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'RcDottedLine1
		'
		Me.RcDottedLine1.BackColor = System.Drawing.Color.Transparent
		Me.RcDottedLine1.BackgroundImage = CType(resources.GetObject("RcDottedLine1.BackgroundImage"), System.Drawing.Image)
		Me.RcDottedLine1.Location = New System.Drawing.Point(8, 440)
		Me.RcDottedLine1.Name = "RcDottedLine1"
		Me.RcDottedLine1.Size = New System.Drawing.Size(496, 9)
		Me.RcDottedLine1.TabIndex = 19
		Me.RcDottedLine1.TabStop = False
		'
		'Label25
		'
		Me.Label25.BackColor = System.Drawing.Color.Transparent
		Me.Label25.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
		Me.Label25.ForeColor = System.Drawing.Color.DimGray
		Me.Label25.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Label25.Location = New System.Drawing.Point(8, 32)
		Me.Label25.Name = "Label25"
		Me.Label25.Size = New System.Drawing.Size(496, 23)
		Me.Label25.TabIndex = 1
		Me.Label25.Text = "고객에게 문자 메시지로 할인쿠폰을 발행합니다. 쿠폰 내용과 할일률을 설정하여 주세요."
		Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'ColumnHeader1
		'
		Me.ColumnHeader1.Text = "자동"
		Me.ColumnHeader1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'ColumnHeader2
		'
		Me.ColumnHeader2.Text = "자동 발행 조건"
		Me.ColumnHeader2.Width = 150
		'
		'btnAutoCouponList
		'
		Me.btnAutoCouponList.ForeColor = System.Drawing.Color.Black
		Me.btnAutoCouponList.Location = New System.Drawing.Point(400, 96)
		Me.btnAutoCouponList.Name = "btnAutoCouponList"
		Me.btnAutoCouponList.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.ColorBlack
		Me.btnAutoCouponList.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
		Me.btnAutoCouponList.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
		Me.btnAutoCouponList.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
		Me.btnAutoCouponList.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
		Me.btnAutoCouponList.SetImageXGap = 0
		Me.btnAutoCouponList.SetImageYGap = 0
		Me.btnAutoCouponList.SetOnOff = True
		Me.btnAutoCouponList.SetSubTextMode = False
		Me.btnAutoCouponList.SetXGap = 0
		Me.btnAutoCouponList.SetYGap = 0
		Me.btnAutoCouponList.Size = New System.Drawing.Size(104, 24)
		Me.btnAutoCouponList.TabIndex = 4
		Me.btnAutoCouponList.Text = "쿠폰 가져오기"
		Me.btnAutoCouponList.UseVisualStyleBackColor = True
		'
		'frmCouponAdd
		'
		Me.ClientSize = New System.Drawing.Size(528, 616)
		Me.Name = "frmCouponAdd"
		Me.Text = "할인쿠폰 발행"
		Me.pnlMain.ResumeLayout(False)
		Me.pnlMain.PerformLayout()
		CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)

	End Sub

	Friend WithEvents Label14 As Label
	Friend WithEvents txtCouponTitle As RiverControl.RiverTextBox
	Friend WithEvents Label2 As Label
	Friend WithEvents txtCouponDesc As RiverControl.RiverTextBox
	Friend WithEvents Label3 As Label
	Friend WithEvents rdoSaleType As RiverControl.rcSwitch
	Friend WithEvents Label10 As Label
	Friend WithEvents txtMaxSalePrice As RiverControl.RiverTextBox
	Friend WithEvents Label4 As Label
	Friend WithEvents txtSaleRate As RiverControl.RiverTextBox
	Friend WithEvents Label1 As Label
	Friend WithEvents Label6 As Label
	Friend WithEvents txtMinPayPrice As RiverControl.RiverTextBox
	Friend WithEvents txtSalePrice As RiverControl.RiverTextBox
	Friend WithEvents Label5 As Label
	Friend WithEvents txtEtcMemo As RiverControl.RiverTextBox
	Friend WithEvents Label8 As Label
	Friend WithEvents dtpLimitDate As DateTimePicker
	Friend WithEvents Label7 As Label
	Friend WithEvents RcDottedLine1 As RiverControl.rcDottedLine
	Friend WithEvents Label25 As Label
	Friend WithEvents ColumnHeader1 As ColumnHeader
	Friend WithEvents ColumnHeader2 As ColumnHeader
	Friend WithEvents btnAutoCouponList As RiverControl.RiverButton
End Class
