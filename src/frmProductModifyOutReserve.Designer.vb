<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmProductModifyOutReserve
    Inherits frm00ShowDialog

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmProductModifyOutReserve))
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtProductPrice = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.RcDottedLine1 = New RiverControl.rcDottedLine()
        Me.txtProductName = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtOutProductName = New RiverControl.RiverTextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.RcCommentLabel1 = New RiverControl.rcCommentLabel()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.ProgressBar = New System.Windows.Forms.ProgressBar()
        Me.btnFileOpen = New RiverControl.RiverButton()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.RcCommentLabel2 = New RiverControl.rcCommentLabel()
        Me.txtOutProductDetail = New RiverControl.RiverTextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.RcCommentLabel3 = New RiverControl.rcCommentLabel()
        Me.btnFileRemove = New RiverControl.RiverButton()
        Me.RcCommentLabel4 = New RiverControl.rcCommentLabel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cboRunTimeMinute = New RiverControl.RiverCombo()
        Me.RcCommentLabel5 = New RiverControl.rcCommentLabel()
        Me.txtProductPriceSale = New RiverControl.RiverTextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.RcCommentLabel6 = New RiverControl.rcCommentLabel()
        Me.chkPriceHiddenTF = New RiverControl.rcCheckBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.cboPointIcon = New RiverControl.RiverCombo()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(392, 640)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(280, 640)
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.cboPointIcon)
        Me.pnlMain.Controls.Add(Me.Label7)
        Me.pnlMain.Controls.Add(Me.Label6)
        Me.pnlMain.Controls.Add(Me.chkPriceHiddenTF)
        Me.pnlMain.Controls.Add(Me.RcCommentLabel6)
        Me.pnlMain.Controls.Add(Me.txtProductPriceSale)
        Me.pnlMain.Controls.Add(Me.Label5)
        Me.pnlMain.Controls.Add(Me.Label16)
        Me.pnlMain.Controls.Add(Me.RcCommentLabel5)
        Me.pnlMain.Controls.Add(Me.cboRunTimeMinute)
        Me.pnlMain.Controls.Add(Me.Label4)
        Me.pnlMain.Controls.Add(Me.RcCommentLabel4)
        Me.pnlMain.Controls.Add(Me.btnFileRemove)
        Me.pnlMain.Controls.Add(Me.RcCommentLabel3)
        Me.pnlMain.Controls.Add(Me.txtOutProductDetail)
        Me.pnlMain.Controls.Add(Me.Label1)
        Me.pnlMain.Controls.Add(Me.RcCommentLabel2)
        Me.pnlMain.Controls.Add(Me.btnFileOpen)
        Me.pnlMain.Controls.Add(Me.Label3)
        Me.pnlMain.Controls.Add(Me.RcCommentLabel1)
        Me.pnlMain.Controls.Add(Me.txtOutProductName)
        Me.pnlMain.Controls.Add(Me.Label12)
        Me.pnlMain.Controls.Add(Me.txtProductPrice)
        Me.pnlMain.Controls.Add(Me.Label8)
        Me.pnlMain.Controls.Add(Me.RcDottedLine1)
        Me.pnlMain.Controls.Add(Me.txtProductName)
        Me.pnlMain.Controls.Add(Me.Label2)
        Me.pnlMain.Controls.Add(Me.Label25)
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Size = New System.Drawing.Size(488, 624)
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.DimGray
        Me.Label25.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label25.Location = New System.Drawing.Point(8, 32)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(472, 23)
        Me.Label25.TabIndex = 1
        Me.Label25.Text = "비타홈 예약 상품의 노출 정보를 별도로 설정합니다."
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label14.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label14.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label14.Location = New System.Drawing.Point(8, 8)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(472, 23)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "예약 상품 설정"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtProductPrice
        '
        Me.txtProductPrice.BackColor = System.Drawing.Color.White
        Me.txtProductPrice.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtProductPrice.ForeColor = System.Drawing.Color.Black
        Me.txtProductPrice.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtProductPrice.Location = New System.Drawing.Point(120, 96)
        Me.txtProductPrice.Name = "txtProductPrice"
        Me.txtProductPrice.Size = New System.Drawing.Size(360, 24)
        Me.txtProductPrice.TabIndex = 5
        Me.txtProductPrice.Text = "0원"
        Me.txtProductPrice.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label8.ForeColor = System.Drawing.Color.DimGray
        Me.Label8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label8.Location = New System.Drawing.Point(8, 96)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(104, 24)
        Me.Label8.TabIndex = 4
        Me.Label8.Text = "판매가"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RcDottedLine1
        '
        Me.RcDottedLine1.BackColor = System.Drawing.Color.Transparent
        Me.RcDottedLine1.BackgroundImage = CType(resources.GetObject("RcDottedLine1.BackgroundImage"), System.Drawing.Image)
        Me.RcDottedLine1.Location = New System.Drawing.Point(8, 128)
        Me.RcDottedLine1.Name = "RcDottedLine1"
        Me.RcDottedLine1.Size = New System.Drawing.Size(472, 9)
        Me.RcDottedLine1.TabIndex = 6
        Me.RcDottedLine1.TabStop = False
        '
        'txtProductName
        '
        Me.txtProductName.BackColor = System.Drawing.Color.White
        Me.txtProductName.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtProductName.ForeColor = System.Drawing.Color.Black
        Me.txtProductName.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtProductName.Location = New System.Drawing.Point(120, 64)
        Me.txtProductName.Name = "txtProductName"
        Me.txtProductName.Size = New System.Drawing.Size(360, 24)
        Me.txtProductName.TabIndex = 3
        Me.txtProductName.Text = "상품명"
        Me.txtProductName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.Label2.Text = "상품명"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtOutProductName
        '
        Me.txtOutProductName.BackColor = System.Drawing.Color.White
        Me.txtOutProductName.ForeColor = System.Drawing.Color.Black
        Me.txtOutProductName.Location = New System.Drawing.Point(120, 240)
        Me.txtOutProductName.MaxLength = 20
        Me.txtOutProductName.Name = "txtOutProductName"
        Me.txtOutProductName.SetBackColor = System.Drawing.Color.White
        Me.txtOutProductName.SetBackColorChange = True
        Me.txtOutProductName.SetEnterToTabTF = False
        Me.txtOutProductName.SetForeColor = System.Drawing.Color.Black
        Me.txtOutProductName.SetInputAutoComma = False
        Me.txtOutProductName.SetInputDecimalPoint = False
        Me.txtOutProductName.SetInputMinus = False
        Me.txtOutProductName.SetInputNumber = False
        Me.txtOutProductName.SetInputPlus = False
        Me.txtOutProductName.Size = New System.Drawing.Size(360, 25)
        Me.txtOutProductName.TabIndex = 13
        Me.txtOutProductName.TextDefault = ""
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label12.ForeColor = System.Drawing.Color.DimGray
        Me.Label12.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label12.Location = New System.Drawing.Point(8, 240)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(104, 24)
        Me.Label12.TabIndex = 12
        Me.Label12.Text = "노출 상품명"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RcCommentLabel1
        '
        Me.RcCommentLabel1.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel1.fnSetText = "예약 페이지에서 표시되는 상품명입니다."
        Me.RcCommentLabel1.Location = New System.Drawing.Point(120, 272)
        Me.RcCommentLabel1.Name = "RcCommentLabel1"
        Me.RcCommentLabel1.Size = New System.Drawing.Size(360, 24)
        Me.RcCommentLabel1.TabIndex = 14
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "이미지 파일|*.jpg;*.png"
        Me.OpenFileDialog1.Title = "파일 선택"
        '
        'ProgressBar
        '
        Me.ProgressBar.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ProgressBar.Location = New System.Drawing.Point(0, 676)
        Me.ProgressBar.Name = "ProgressBar"
        Me.ProgressBar.Size = New System.Drawing.Size(504, 4)
        Me.ProgressBar.TabIndex = 3
        Me.ProgressBar.Value = 40
        Me.ProgressBar.Visible = False
        '
        'btnFileOpen
        '
        Me.btnFileOpen.BackColor = System.Drawing.Color.White
        Me.btnFileOpen.ForeColor = System.Drawing.Color.Black
        Me.btnFileOpen.Location = New System.Drawing.Point(120, 144)
        Me.btnFileOpen.Name = "btnFileOpen"
        Me.btnFileOpen.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Custom
        Me.btnFileOpen.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnFileOpen.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnFileOpen.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnFileOpen.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnFileOpen.SetFocusMark = True
        Me.btnFileOpen.SetImageXGap = 0
        Me.btnFileOpen.SetImageYGap = 0
        Me.btnFileOpen.SetLeftRounding = True
        Me.btnFileOpen.SetOnOff = True
        Me.btnFileOpen.SetRightRounding = True
        Me.btnFileOpen.SetSubTextMode = False
        Me.btnFileOpen.SetXGap = 0
        Me.btnFileOpen.SetYGap = 0
        Me.btnFileOpen.Size = New System.Drawing.Size(96, 24)
        Me.btnFileOpen.TabIndex = 8
        Me.btnFileOpen.Text = "사진 등록"
        Me.btnFileOpen.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label3.ForeColor = System.Drawing.Color.DimGray
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(8, 144)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(104, 24)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "상품 이미지"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RcCommentLabel2
        '
        Me.RcCommentLabel2.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel2.fnSetText = "예약 페이지에서 표시되는 이미지입니다."
        Me.RcCommentLabel2.Location = New System.Drawing.Point(120, 176)
        Me.RcCommentLabel2.Name = "RcCommentLabel2"
        Me.RcCommentLabel2.Size = New System.Drawing.Size(360, 24)
        Me.RcCommentLabel2.TabIndex = 10
        '
        'txtOutProductDetail
        '
        Me.txtOutProductDetail.AcceptsReturn = True
        Me.txtOutProductDetail.BackColor = System.Drawing.Color.White
        Me.txtOutProductDetail.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.txtOutProductDetail.ForeColor = System.Drawing.Color.Black
        Me.txtOutProductDetail.Location = New System.Drawing.Point(120, 400)
        Me.txtOutProductDetail.MaxLength = 1000
        Me.txtOutProductDetail.Multiline = True
        Me.txtOutProductDetail.Name = "txtOutProductDetail"
        Me.txtOutProductDetail.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtOutProductDetail.SetBackColor = System.Drawing.Color.White
        Me.txtOutProductDetail.SetBackColorChange = True
        Me.txtOutProductDetail.SetEnterToTabTF = False
        Me.txtOutProductDetail.SetForeColor = System.Drawing.Color.Black
        Me.txtOutProductDetail.SetInputAutoComma = True
        Me.txtOutProductDetail.SetInputDecimalPoint = False
        Me.txtOutProductDetail.SetInputMinus = False
        Me.txtOutProductDetail.SetInputNumber = False
        Me.txtOutProductDetail.SetInputPlus = False
        Me.txtOutProductDetail.Size = New System.Drawing.Size(360, 88)
        Me.txtOutProductDetail.TabIndex = 20
        Me.txtOutProductDetail.TextDefault = ""
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(8, 400)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 24)
        Me.Label1.TabIndex = 19
        Me.Label1.Text = "상품 설명"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RcCommentLabel3
        '
        Me.RcCommentLabel3.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel3.fnSetText = "예약 페이지에서 표시되는 상품 설명입니다."
        Me.RcCommentLabel3.Location = New System.Drawing.Point(120, 496)
        Me.RcCommentLabel3.Name = "RcCommentLabel3"
        Me.RcCommentLabel3.Size = New System.Drawing.Size(360, 24)
        Me.RcCommentLabel3.TabIndex = 21
        '
        'btnFileRemove
        '
        Me.btnFileRemove.BackColor = System.Drawing.Color.White
        Me.btnFileRemove.ForeColor = System.Drawing.Color.Black
        Me.btnFileRemove.Location = New System.Drawing.Point(224, 144)
        Me.btnFileRemove.Name = "btnFileRemove"
        Me.btnFileRemove.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Custom
        Me.btnFileRemove.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnFileRemove.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnFileRemove.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnFileRemove.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnFileRemove.SetFocusMark = True
        Me.btnFileRemove.SetImageXGap = 0
        Me.btnFileRemove.SetImageYGap = 0
        Me.btnFileRemove.SetLeftRounding = True
        Me.btnFileRemove.SetOnOff = True
        Me.btnFileRemove.SetRightRounding = True
        Me.btnFileRemove.SetSubTextMode = False
        Me.btnFileRemove.SetXGap = 0
        Me.btnFileRemove.SetYGap = 0
        Me.btnFileRemove.Size = New System.Drawing.Size(96, 24)
        Me.btnFileRemove.TabIndex = 9
        Me.btnFileRemove.Text = "사진 삭제"
        Me.btnFileRemove.UseVisualStyleBackColor = False
        '
        'RcCommentLabel4
        '
        Me.RcCommentLabel4.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel4.fnSetText = "900 × 600 사이즈 이미지를 권장합니다."
        Me.RcCommentLabel4.Location = New System.Drawing.Point(120, 208)
        Me.RcCommentLabel4.Name = "RcCommentLabel4"
        Me.RcCommentLabel4.Size = New System.Drawing.Size(360, 24)
        Me.RcCommentLabel4.TabIndex = 11
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label4.ForeColor = System.Drawing.Color.DimGray
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.Location = New System.Drawing.Point(8, 528)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(104, 24)
        Me.Label4.TabIndex = 22
        Me.Label4.Text = "소요 시간"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboRunTimeMinute
        '
        Me.cboRunTimeMinute.BackColor = System.Drawing.SystemColors.Window
        Me.cboRunTimeMinute.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboRunTimeMinute.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboRunTimeMinute.fnSetDefaultTextColor = True
        Me.cboRunTimeMinute.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.cboRunTimeMinute.ItemHeight = 19
        Me.cboRunTimeMinute.Location = New System.Drawing.Point(120, 528)
        Me.cboRunTimeMinute.Name = "cboRunTimeMinute"
        Me.cboRunTimeMinute.Size = New System.Drawing.Size(128, 25)
        Me.cboRunTimeMinute.TabIndex = 23
        '
        'RcCommentLabel5
        '
        Me.RcCommentLabel5.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel5.fnSetText = "예약 소요 시간으로 예약 종료 시간이 설정됩니다."
        Me.RcCommentLabel5.Location = New System.Drawing.Point(120, 560)
        Me.RcCommentLabel5.Name = "RcCommentLabel5"
        Me.RcCommentLabel5.Size = New System.Drawing.Size(360, 24)
        Me.RcCommentLabel5.TabIndex = 24
        '
        'txtProductPriceSale
        '
        Me.txtProductPriceSale.BackColor = System.Drawing.Color.White
        Me.txtProductPriceSale.ForeColor = System.Drawing.Color.Black
        Me.txtProductPriceSale.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtProductPriceSale.Location = New System.Drawing.Point(120, 336)
        Me.txtProductPriceSale.MaxLength = 10
        Me.txtProductPriceSale.Name = "txtProductPriceSale"
        Me.txtProductPriceSale.SetBackColor = System.Drawing.Color.White
        Me.txtProductPriceSale.SetBackColorChange = True
        Me.txtProductPriceSale.SetEnterToTabTF = False
        Me.txtProductPriceSale.SetForeColor = System.Drawing.Color.Black
        Me.txtProductPriceSale.SetInputAutoComma = True
        Me.txtProductPriceSale.SetInputDecimalPoint = False
        Me.txtProductPriceSale.SetInputMinus = True
        Me.txtProductPriceSale.SetInputNumber = True
        Me.txtProductPriceSale.SetInputPlus = False
        Me.txtProductPriceSale.Size = New System.Drawing.Size(128, 25)
        Me.txtProductPriceSale.TabIndex = 16
        Me.txtProductPriceSale.Text = "0"
        Me.txtProductPriceSale.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtProductPriceSale.TextDefault = ""
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label5.ForeColor = System.Drawing.Color.DimGray
        Me.Label5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.Location = New System.Drawing.Point(8, 336)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(104, 24)
        Me.Label5.TabIndex = 15
        Me.Label5.Text = "할인가"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.ForeColor = System.Drawing.Color.DimGray
        Me.Label16.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label16.Location = New System.Drawing.Point(248, 336)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(48, 24)
        Me.Label16.TabIndex = 17
        Me.Label16.Text = "원"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RcCommentLabel6
        '
        Me.RcCommentLabel6.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel6.fnSetText = "예약시 적용되는 할인 가격입니다.  (할인 적용된 최종 금액)"
        Me.RcCommentLabel6.Location = New System.Drawing.Point(120, 368)
        Me.RcCommentLabel6.Name = "RcCommentLabel6"
        Me.RcCommentLabel6.Size = New System.Drawing.Size(360, 24)
        Me.RcCommentLabel6.TabIndex = 18
        '
        'chkPriceHiddenTF
        '
        Me.chkPriceHiddenTF.BackColor = System.Drawing.Color.Transparent
        Me.chkPriceHiddenTF.Checked = False
        Me.chkPriceHiddenTF.EventEnabled = True
        Me.chkPriceHiddenTF.fnGetText = "가격 숨김"
        Me.chkPriceHiddenTF.Location = New System.Drawing.Point(120, 592)
        Me.chkPriceHiddenTF.Name = "chkPriceHiddenTF"
        Me.chkPriceHiddenTF.Size = New System.Drawing.Size(150, 24)
        Me.chkPriceHiddenTF.TabIndex = 26
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label6.ForeColor = System.Drawing.Color.DimGray
        Me.Label6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label6.Location = New System.Drawing.Point(8, 592)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(104, 24)
        Me.Label6.TabIndex = 25
        Me.Label6.Text = "옵션"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label7.ForeColor = System.Drawing.Color.DimGray
        Me.Label7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label7.Location = New System.Drawing.Point(8, 304)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(104, 24)
        Me.Label7.TabIndex = 28
        Me.Label7.Text = "강조 아이콘"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboPointIcon
        '
        Me.cboPointIcon.BackColor = System.Drawing.SystemColors.Window
        Me.cboPointIcon.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboPointIcon.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPointIcon.fnSetDefaultTextColor = True
        Me.cboPointIcon.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.cboPointIcon.ItemHeight = 19
        Me.cboPointIcon.Location = New System.Drawing.Point(120, 304)
        Me.cboPointIcon.Name = "cboPointIcon"
        Me.cboPointIcon.Size = New System.Drawing.Size(128, 25)
        Me.cboPointIcon.TabIndex = 29
        '
        'frmProductModifyOutReserve
        '
        Me.ClientSize = New System.Drawing.Size(504, 680)
        Me.Controls.Add(Me.ProgressBar)
        Me.Name = "frmProductModifyOutReserve"
        Me.Text = "예약 상품 설정"
        Me.Controls.SetChildIndex(Me.pnlMain, 0)
        Me.Controls.SetChildIndex(Me.btnOk, 0)
        Me.Controls.SetChildIndex(Me.btnCancel, 0)
        Me.Controls.SetChildIndex(Me.ProgressBar, 0)
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Label25 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents txtProductPrice As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents RcDottedLine1 As RiverControl.rcDottedLine
    Friend WithEvents txtProductName As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents txtOutProductName As RiverControl.RiverTextBox
    Friend WithEvents Label12 As Label
    Friend WithEvents RcCommentLabel1 As RiverControl.rcCommentLabel
    Friend WithEvents OpenFileDialog1 As OpenFileDialog
    Friend WithEvents ProgressBar As ProgressBar
    Friend WithEvents RcCommentLabel2 As RiverControl.rcCommentLabel
    Friend WithEvents btnFileOpen As RiverControl.RiverButton
    Friend WithEvents Label3 As Label
    Friend WithEvents RcCommentLabel3 As RiverControl.rcCommentLabel
    Friend WithEvents txtOutProductDetail As RiverControl.RiverTextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents btnFileRemove As RiverControl.RiverButton
    Friend WithEvents RcCommentLabel4 As RiverControl.rcCommentLabel
    Friend WithEvents Label4 As Label
    Friend WithEvents RcCommentLabel5 As RiverControl.rcCommentLabel
    Friend WithEvents cboRunTimeMinute As RiverControl.RiverCombo
    Friend WithEvents Label6 As Label
    Friend WithEvents chkPriceHiddenTF As RiverControl.rcCheckBox
    Friend WithEvents RcCommentLabel6 As RiverControl.rcCommentLabel
    Friend WithEvents txtProductPriceSale As RiverControl.RiverTextBox
    Friend WithEvents Label5 As Label
    Friend WithEvents Label16 As Label
    Friend WithEvents cboPointIcon As RiverControl.RiverCombo
    Friend WithEvents Label7 As Label
End Class
