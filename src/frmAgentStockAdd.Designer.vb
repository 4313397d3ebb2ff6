<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAgentStockAdd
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAgentStockAdd))
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtAgentMobile = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.txtAgentFax = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.txtAgentUserName = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtAgentTel = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtAgentTitle = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtBusinessNum = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.txtBankInfo = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.RcDottedLine1 = New RiverControl.rcDottedLine()
        Me.lvProductStock = New RiverControl.RiverLsitView()
        Me.ColumnHeader13 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader14 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader15 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader23 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader17 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader18 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chCount = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chPriceOne = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chPriceSum = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chPriceVat = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.txteSeroEmail = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.btnBarCode = New RiverControl.RiverButton()
        Me.btnProductAdd = New RiverControl.RiverButton()
        Me.btnProductDelete = New RiverControl.RiverButton()
        Me.RcDottedLine2 = New RiverControl.rcDottedLine()
        Me.dtpPayTime = New System.Windows.Forms.DateTimePicker()
        Me.dtpPayDate = New System.Windows.Forms.DateTimePicker()
        Me.lblPayDate = New System.Windows.Forms.Label()
        Me.chkStateTF = New RiverControl.rcCheckBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtPriceVat = New RiverControl.RiverTextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.dtpStockTime = New System.Windows.Forms.DateTimePicker()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.dtpStockDate = New System.Windows.Forms.DateTimePicker()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.chkTaxTF = New RiverControl.rcCheckBox()
        Me.cboBank = New RiverControl.RiverCombo()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.cboPayMethod = New RiverControl.RiverCombo()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtPriceSum = New RiverControl.RiverTextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.chkPayTF = New RiverControl.rcCheckBox()
        Me.rsStockDiv = New RiverControl.rcSwitch()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cboCreditInstall = New RiverControl.RiverCombo()
        Me.chkCashTF = New RiverControl.rcCheckBox()
        Me.pnlMain.SuspendLayout()
        CType(dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(840, 648)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(728, 648)
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.chkCashTF)
        Me.pnlMain.Controls.Add(Me.cboCreditInstall)
        Me.pnlMain.Controls.Add(Me.rsStockDiv)
        Me.pnlMain.Controls.Add(Me.Label1)
        Me.pnlMain.Controls.Add(Me.Label15)
        Me.pnlMain.Controls.Add(Me.chkPayTF)
        Me.pnlMain.Controls.Add(Me.dtpPayTime)
        Me.pnlMain.Controls.Add(Me.dtpPayDate)
        Me.pnlMain.Controls.Add(Me.lblPayDate)
        Me.pnlMain.Controls.Add(Me.chkStateTF)
        Me.pnlMain.Controls.Add(Me.Label9)
        Me.pnlMain.Controls.Add(Me.Label12)
        Me.pnlMain.Controls.Add(Me.txtPriceVat)
        Me.pnlMain.Controls.Add(Me.Label20)
        Me.pnlMain.Controls.Add(Me.dtpStockTime)
        Me.pnlMain.Controls.Add(Me.Label3)
        Me.pnlMain.Controls.Add(Me.dtpStockDate)
        Me.pnlMain.Controls.Add(Me.Label19)
        Me.pnlMain.Controls.Add(Me.chkTaxTF)
        Me.pnlMain.Controls.Add(Me.cboBank)
        Me.pnlMain.Controls.Add(Me.Label6)
        Me.pnlMain.Controls.Add(Me.cboPayMethod)
        Me.pnlMain.Controls.Add(Me.Label5)
        Me.pnlMain.Controls.Add(Me.txtPriceSum)
        Me.pnlMain.Controls.Add(Me.RcDottedLine2)
        Me.pnlMain.Controls.Add(Me.btnProductDelete)
        Me.pnlMain.Controls.Add(Me.btnProductAdd)
        Me.pnlMain.Controls.Add(Me.btnBarCode)
        Me.pnlMain.Controls.Add(Me.txteSeroEmail)
        Me.pnlMain.Controls.Add(Me.Label2)
        Me.pnlMain.Controls.Add(Me.lvProductStock)
        Me.pnlMain.Controls.Add(Me.RcDottedLine1)
        Me.pnlMain.Controls.Add(Me.txtBusinessNum)
        Me.pnlMain.Controls.Add(Me.Label24)
        Me.pnlMain.Controls.Add(Me.txtBankInfo)
        Me.pnlMain.Controls.Add(Me.Label16)
        Me.pnlMain.Controls.Add(Me.txtAgentMobile)
        Me.pnlMain.Controls.Add(Me.Label27)
        Me.pnlMain.Controls.Add(Me.txtAgentFax)
        Me.pnlMain.Controls.Add(Me.Label26)
        Me.pnlMain.Controls.Add(Me.txtAgentUserName)
        Me.pnlMain.Controls.Add(Me.Label13)
        Me.pnlMain.Controls.Add(Me.txtAgentTel)
        Me.pnlMain.Controls.Add(Me.Label10)
        Me.pnlMain.Controls.Add(Me.txtAgentTitle)
        Me.pnlMain.Controls.Add(Me.Label4)
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Size = New System.Drawing.Size(936, 632)
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label14.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label14.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label14.Location = New System.Drawing.Point(8, 8)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(512, 23)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "거래처 거래 등록"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtAgentMobile
        '
        Me.txtAgentMobile.BackColor = System.Drawing.Color.Transparent
        Me.txtAgentMobile.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtAgentMobile.ForeColor = System.Drawing.Color.Black
        Me.txtAgentMobile.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtAgentMobile.Location = New System.Drawing.Point(664, 72)
        Me.txtAgentMobile.Name = "txtAgentMobile"
        Me.txtAgentMobile.Size = New System.Drawing.Size(264, 24)
        Me.txtAgentMobile.TabIndex = 8
        Me.txtAgentMobile.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label27.ForeColor = System.Drawing.Color.DimGray
        Me.Label27.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label27.Location = New System.Drawing.Point(552, 72)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(104, 24)
        Me.Label27.TabIndex = 7
        Me.Label27.Text = "휴대폰"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtAgentFax
        '
        Me.txtAgentFax.BackColor = System.Drawing.Color.Transparent
        Me.txtAgentFax.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtAgentFax.ForeColor = System.Drawing.Color.Black
        Me.txtAgentFax.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtAgentFax.Location = New System.Drawing.Point(120, 104)
        Me.txtAgentFax.Name = "txtAgentFax"
        Me.txtAgentFax.Size = New System.Drawing.Size(320, 24)
        Me.txtAgentFax.TabIndex = 10
        Me.txtAgentFax.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label26.ForeColor = System.Drawing.Color.DimGray
        Me.Label26.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label26.Location = New System.Drawing.Point(8, 104)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(104, 24)
        Me.Label26.TabIndex = 9
        Me.Label26.Text = "팩스번호"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtAgentUserName
        '
        Me.txtAgentUserName.BackColor = System.Drawing.Color.Transparent
        Me.txtAgentUserName.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtAgentUserName.ForeColor = System.Drawing.Color.Black
        Me.txtAgentUserName.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtAgentUserName.Location = New System.Drawing.Point(664, 40)
        Me.txtAgentUserName.Name = "txtAgentUserName"
        Me.txtAgentUserName.Size = New System.Drawing.Size(264, 24)
        Me.txtAgentUserName.TabIndex = 4
        Me.txtAgentUserName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label13.ForeColor = System.Drawing.Color.DimGray
        Me.Label13.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label13.Location = New System.Drawing.Point(552, 40)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(104, 24)
        Me.Label13.TabIndex = 3
        Me.Label13.Text = "담당자"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtAgentTel
        '
        Me.txtAgentTel.BackColor = System.Drawing.Color.Transparent
        Me.txtAgentTel.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtAgentTel.ForeColor = System.Drawing.Color.Black
        Me.txtAgentTel.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtAgentTel.Location = New System.Drawing.Point(120, 72)
        Me.txtAgentTel.Name = "txtAgentTel"
        Me.txtAgentTel.Size = New System.Drawing.Size(320, 24)
        Me.txtAgentTel.TabIndex = 6
        Me.txtAgentTel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label10.ForeColor = System.Drawing.Color.DimGray
        Me.Label10.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label10.Location = New System.Drawing.Point(8, 72)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(104, 24)
        Me.Label10.TabIndex = 5
        Me.Label10.Text = "전화번호"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtAgentTitle
        '
        Me.txtAgentTitle.BackColor = System.Drawing.Color.Transparent
        Me.txtAgentTitle.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtAgentTitle.ForeColor = System.Drawing.Color.Black
        Me.txtAgentTitle.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtAgentTitle.Location = New System.Drawing.Point(120, 40)
        Me.txtAgentTitle.Name = "txtAgentTitle"
        Me.txtAgentTitle.Size = New System.Drawing.Size(320, 24)
        Me.txtAgentTitle.TabIndex = 2
        Me.txtAgentTitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.Label4.Text = "거래처"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtBusinessNum
        '
        Me.txtBusinessNum.BackColor = System.Drawing.Color.Transparent
        Me.txtBusinessNum.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtBusinessNum.ForeColor = System.Drawing.Color.Black
        Me.txtBusinessNum.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtBusinessNum.Location = New System.Drawing.Point(120, 136)
        Me.txtBusinessNum.Name = "txtBusinessNum"
        Me.txtBusinessNum.Size = New System.Drawing.Size(320, 24)
        Me.txtBusinessNum.TabIndex = 14
        Me.txtBusinessNum.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label24.ForeColor = System.Drawing.Color.DimGray
        Me.Label24.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label24.Location = New System.Drawing.Point(8, 136)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(104, 24)
        Me.Label24.TabIndex = 13
        Me.Label24.Text = "사업자등록번호"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtBankInfo
        '
        Me.txtBankInfo.BackColor = System.Drawing.Color.Transparent
        Me.txtBankInfo.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtBankInfo.ForeColor = System.Drawing.Color.Black
        Me.txtBankInfo.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtBankInfo.Location = New System.Drawing.Point(664, 136)
        Me.txtBankInfo.Name = "txtBankInfo"
        Me.txtBankInfo.Size = New System.Drawing.Size(264, 24)
        Me.txtBankInfo.TabIndex = 16
        Me.txtBankInfo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label16.ForeColor = System.Drawing.Color.DimGray
        Me.Label16.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label16.Location = New System.Drawing.Point(552, 136)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(104, 24)
        Me.Label16.TabIndex = 15
        Me.Label16.Text = "계좌번호"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RcDottedLine1
        '
        Me.RcDottedLine1.BackColor = System.Drawing.Color.Transparent
        Me.RcDottedLine1.BackgroundImage = CType(resources.GetObject("RcDottedLine1.BackgroundImage"), System.Drawing.Image)
        Me.RcDottedLine1.Location = New System.Drawing.Point(8, 168)
        Me.RcDottedLine1.Name = "RcDottedLine1"
        Me.RcDottedLine1.Size = New System.Drawing.Size(920, 9)
        Me.RcDottedLine1.TabIndex = 17
        Me.RcDottedLine1.TabStop = False
        '
        'lvProductStock
        '
        Me.lvProductStock.AllowColumnReorder = True
        Me.lvProductStock.AutoNoResult = False
        Me.lvProductStock.AutoSort = True
        Me.lvProductStock.AutoSortEndUpdate = True
        Me.lvProductStock.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader13, Me.ColumnHeader14, Me.ColumnHeader15, Me.ColumnHeader23, Me.ColumnHeader17, Me.ColumnHeader18, Me.chCount, Me.chPriceOne, Me.chPriceSum, Me.chPriceVat})
        Me.lvProductStock.fnSetColumnSizeSaveTF = True
        Me.lvProductStock.FullRowSelect = True
        Me.lvProductStock.GridLines = True
        Me.lvProductStock.HideSelection = False
        Me.lvProductStock.Location = New System.Drawing.Point(8, 184)
        Me.lvProductStock.MultiSelect = False
        Me.lvProductStock.Name = "lvProductStock"
        Me.lvProductStock.Size = New System.Drawing.Size(920, 232)
        Me.lvProductStock.TabIndex = 18
        Me.lvProductStock.UseCompatibleStateImageBehavior = False
        Me.lvProductStock.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader13
        '
        Me.ColumnHeader13.Text = "상품 코드"
        Me.ColumnHeader13.Width = 80
        '
        'ColumnHeader14
        '
        Me.ColumnHeader14.Text = "상품명"
        Me.ColumnHeader14.Width = 150
        '
        'ColumnHeader15
        '
        Me.ColumnHeader15.Text = "규격"
        Me.ColumnHeader15.Width = 80
        '
        'ColumnHeader23
        '
        Me.ColumnHeader23.Text = "단위"
        Me.ColumnHeader23.Width = 80
        '
        'ColumnHeader17
        '
        Me.ColumnHeader17.Text = "브랜드"
        Me.ColumnHeader17.Width = 100
        '
        'ColumnHeader18
        '
        Me.ColumnHeader18.Text = "현재고"
        Me.ColumnHeader18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader18.Width = 80
        '
        'chCount
        '
        Me.chCount.Text = "거래수량"
        Me.chCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.chCount.Width = 80
        '
        'chPriceOne
        '
        Me.chPriceOne.Text = "단가"
        Me.chPriceOne.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.chPriceOne.Width = 80
        '
        'chPriceSum
        '
        Me.chPriceSum.Text = "합계"
        Me.chPriceSum.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.chPriceSum.Width = 80
        '
        'chPriceVat
        '
        Me.chPriceVat.Text = "부가세"
        Me.chPriceVat.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.chPriceVat.Width = 80
        '
        'txteSeroEmail
        '
        Me.txteSeroEmail.BackColor = System.Drawing.Color.Transparent
        Me.txteSeroEmail.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txteSeroEmail.ForeColor = System.Drawing.Color.Black
        Me.txteSeroEmail.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txteSeroEmail.Location = New System.Drawing.Point(664, 104)
        Me.txteSeroEmail.Name = "txteSeroEmail"
        Me.txteSeroEmail.Size = New System.Drawing.Size(264, 24)
        Me.txteSeroEmail.TabIndex = 12
        Me.txteSeroEmail.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.ForeColor = System.Drawing.Color.DimGray
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Location = New System.Drawing.Point(552, 104)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(104, 24)
        Me.Label2.TabIndex = 11
        Me.Label2.Text = "이메일"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnBarCode
        '
        Me.btnBarCode.BackColor = System.Drawing.Color.White
        Me.btnBarCode.ForeColor = System.Drawing.Color.Black
        Me.btnBarCode.Image = My.Resources.Resources.barcode
        Me.btnBarCode.Location = New System.Drawing.Point(8, 424)
        Me.btnBarCode.Name = "btnBarCode"
        Me.btnBarCode.SetButtonStyle = CType(6, RiverControl.RiverButton.ButtonColorStyle)
        Me.btnBarCode.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnBarCode.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnBarCode.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnBarCode.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnBarCode.SetImageXGap = 0
        Me.btnBarCode.SetImageYGap = 0
        Me.btnBarCode.SetLeftRounding = True
        Me.btnBarCode.SetOnOff = True
        Me.btnBarCode.SetRightRounding = True
        Me.btnBarCode.SetSubTextMode = False
        Me.btnBarCode.SetXGap = 0
        Me.btnBarCode.SetYGap = 0
        Me.btnBarCode.Size = New System.Drawing.Size(88, 24)
        Me.btnBarCode.TabIndex = 19
        Me.btnBarCode.Text = "바코드"
        Me.btnBarCode.UseVisualStyleBackColor = False
        '
        'btnProductAdd
        '
        Me.btnProductAdd.BackColor = System.Drawing.Color.White
        Me.btnProductAdd.ForeColor = System.Drawing.Color.Black
        Me.btnProductAdd.Image = My.Resources.Resources.add
        Me.btnProductAdd.Location = New System.Drawing.Point(104, 424)
        Me.btnProductAdd.Name = "btnProductAdd"
        Me.btnProductAdd.SetButtonStyle = CType(6, RiverControl.RiverButton.ButtonColorStyle)
        Me.btnProductAdd.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnProductAdd.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnProductAdd.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnProductAdd.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnProductAdd.SetImageXGap = 0
        Me.btnProductAdd.SetImageYGap = 0
        Me.btnProductAdd.SetLeftRounding = True
        Me.btnProductAdd.SetOnOff = True
        Me.btnProductAdd.SetRightRounding = True
        Me.btnProductAdd.SetSubTextMode = False
        Me.btnProductAdd.SetXGap = 0
        Me.btnProductAdd.SetYGap = 0
        Me.btnProductAdd.Size = New System.Drawing.Size(128, 24)
        Me.btnProductAdd.TabIndex = 20
        Me.btnProductAdd.Text = "거래 상품 추가"
        Me.btnProductAdd.UseVisualStyleBackColor = False
        '
        'btnProductDelete
        '
        Me.btnProductDelete.BackColor = System.Drawing.Color.White
        Me.btnProductDelete.ForeColor = System.Drawing.Color.Black
        Me.btnProductDelete.Image = My.Resources.Resources.delete
        Me.btnProductDelete.Location = New System.Drawing.Point(240, 424)
        Me.btnProductDelete.Name = "btnProductDelete"
        Me.btnProductDelete.SetButtonStyle = CType(6, RiverControl.RiverButton.ButtonColorStyle)
        Me.btnProductDelete.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnProductDelete.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnProductDelete.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnProductDelete.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnProductDelete.SetImageXGap = 0
        Me.btnProductDelete.SetImageYGap = 0
        Me.btnProductDelete.SetLeftRounding = True
        Me.btnProductDelete.SetOnOff = True
        Me.btnProductDelete.SetRightRounding = True
        Me.btnProductDelete.SetSubTextMode = False
        Me.btnProductDelete.SetXGap = 0
        Me.btnProductDelete.SetYGap = 0
        Me.btnProductDelete.Size = New System.Drawing.Size(128, 24)
        Me.btnProductDelete.TabIndex = 21
        Me.btnProductDelete.Text = "거래 상품 삭제"
        Me.btnProductDelete.UseVisualStyleBackColor = False
        '
        'RcDottedLine2
        '
        Me.RcDottedLine2.BackColor = System.Drawing.Color.Transparent
        Me.RcDottedLine2.BackgroundImage = CType(resources.GetObject("RcDottedLine2.BackgroundImage"), System.Drawing.Image)
        Me.RcDottedLine2.Location = New System.Drawing.Point(8, 456)
        Me.RcDottedLine2.Name = "RcDottedLine2"
        Me.RcDottedLine2.Size = New System.Drawing.Size(920, 9)
        Me.RcDottedLine2.TabIndex = 22
        Me.RcDottedLine2.TabStop = False
        '
        'dtpPayTime
        '
        Me.dtpPayTime.CustomFormat = "HH:mm"
        Me.dtpPayTime.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpPayTime.Location = New System.Drawing.Point(672, 568)
        Me.dtpPayTime.Name = "dtpPayTime"
        Me.dtpPayTime.ShowUpDown = True
        Me.dtpPayTime.Size = New System.Drawing.Size(128, 25)
        Me.dtpPayTime.TabIndex = 42
        '
        'dtpPayDate
        '
        Me.dtpPayDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpPayDate.Location = New System.Drawing.Point(536, 568)
        Me.dtpPayDate.Name = "dtpPayDate"
        Me.dtpPayDate.Size = New System.Drawing.Size(128, 25)
        Me.dtpPayDate.TabIndex = 41
        '
        'lblPayDate
        '
        Me.lblPayDate.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblPayDate.ForeColor = System.Drawing.Color.DimGray
        Me.lblPayDate.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPayDate.Location = New System.Drawing.Point(424, 568)
        Me.lblPayDate.Name = "lblPayDate"
        Me.lblPayDate.Size = New System.Drawing.Size(104, 24)
        Me.lblPayDate.TabIndex = 40
        Me.lblPayDate.Text = "결제 일자"
        Me.lblPayDate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkStateTF
        '
        Me.chkStateTF.BackColor = System.Drawing.Color.Transparent
        Me.chkStateTF.Checked = False
        Me.chkStateTF.EventEnabled = True
        Me.chkStateTF.fnGetText = "거래명세서"
        Me.chkStateTF.Location = New System.Drawing.Point(392, 600)
        Me.chkStateTF.Name = "chkStateTF"
        Me.chkStateTF.Size = New System.Drawing.Size(128, 24)
        Me.chkStateTF.TabIndex = 46
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.ForeColor = System.Drawing.Color.DimGray
        Me.Label9.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label9.Location = New System.Drawing.Point(248, 536)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(48, 24)
        Me.Label9.TabIndex = 32
        Me.Label9.Text = "원"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label12.ForeColor = System.Drawing.Color.DimGray
        Me.Label12.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label12.Location = New System.Drawing.Point(8, 536)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(104, 24)
        Me.Label12.TabIndex = 30
        Me.Label12.Text = "부가세"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPriceVat
        '
        Me.txtPriceVat.BackColor = System.Drawing.Color.White
        Me.txtPriceVat.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtPriceVat.ForeColor = System.Drawing.Color.Black
        Me.txtPriceVat.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtPriceVat.Location = New System.Drawing.Point(120, 536)
        Me.txtPriceVat.MaxLength = 10
        Me.txtPriceVat.Name = "txtPriceVat"
        Me.txtPriceVat.ReadOnly = True
        Me.txtPriceVat.SetBackColor = System.Drawing.Color.White
        Me.txtPriceVat.SetBackColorChange = True
        Me.txtPriceVat.SetEnterToTabTF = False
        Me.txtPriceVat.SetForeColor = System.Drawing.Color.Black
        Me.txtPriceVat.SetInputAutoComma = True
        Me.txtPriceVat.SetInputDecimalPoint = False
        Me.txtPriceVat.SetInputMinus = False
        Me.txtPriceVat.SetInputNumber = True
        Me.txtPriceVat.SetInputPlus = False
        Me.txtPriceVat.Size = New System.Drawing.Size(128, 25)
        Me.txtPriceVat.TabIndex = 31
        Me.txtPriceVat.TabStop = False
        Me.txtPriceVat.Text = "0"
        Me.txtPriceVat.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtPriceVat.TextDefault = ""
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.ForeColor = System.Drawing.Color.DimGray
        Me.Label20.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label20.Location = New System.Drawing.Point(248, 504)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(48, 24)
        Me.Label20.TabIndex = 27
        Me.Label20.Text = "원"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'dtpStockTime
        '
        Me.dtpStockTime.CustomFormat = "HH:mm"
        Me.dtpStockTime.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpStockTime.Location = New System.Drawing.Point(256, 568)
        Me.dtpStockTime.Name = "dtpStockTime"
        Me.dtpStockTime.ShowUpDown = True
        Me.dtpStockTime.Size = New System.Drawing.Size(128, 25)
        Me.dtpStockTime.TabIndex = 39
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label3.ForeColor = System.Drawing.Color.DimGray
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(8, 600)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(104, 24)
        Me.Label3.TabIndex = 43
        Me.Label3.Text = "영수증"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'dtpStockDate
        '
        Me.dtpStockDate.CustomFormat = "yyyy-MM-dd"
        Me.dtpStockDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpStockDate.Location = New System.Drawing.Point(120, 568)
        Me.dtpStockDate.Name = "dtpStockDate"
        Me.dtpStockDate.Size = New System.Drawing.Size(128, 25)
        Me.dtpStockDate.TabIndex = 38
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label19.ForeColor = System.Drawing.Color.DimGray
        Me.Label19.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label19.Location = New System.Drawing.Point(8, 568)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(104, 24)
        Me.Label19.TabIndex = 37
        Me.Label19.Text = "거래 일자"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkTaxTF
        '
        Me.chkTaxTF.BackColor = System.Drawing.Color.Transparent
        Me.chkTaxTF.Checked = False
        Me.chkTaxTF.EventEnabled = True
        Me.chkTaxTF.fnGetText = "세금계산서"
        Me.chkTaxTF.Location = New System.Drawing.Point(256, 600)
        Me.chkTaxTF.Name = "chkTaxTF"
        Me.chkTaxTF.Size = New System.Drawing.Size(128, 24)
        Me.chkTaxTF.TabIndex = 45
        '
        'cboBank
        '
        Me.cboBank.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboBank.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboBank.Enabled = False
        Me.cboBank.fnSetDefaultTextColor = True
        Me.cboBank.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboBank.ItemHeight = 19
        Me.cboBank.Location = New System.Drawing.Point(672, 536)
        Me.cboBank.Name = "cboBank"
        Me.cboBank.Size = New System.Drawing.Size(128, 25)
        Me.cboBank.TabIndex = 35
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label6.ForeColor = System.Drawing.Color.DimGray
        Me.Label6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label6.Location = New System.Drawing.Point(424, 536)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(104, 24)
        Me.Label6.TabIndex = 33
        Me.Label6.Text = "결제 방법"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboPayMethod
        '
        Me.cboPayMethod.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboPayMethod.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPayMethod.fnSetDefaultTextColor = True
        Me.cboPayMethod.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboPayMethod.ItemHeight = 19
        Me.cboPayMethod.Location = New System.Drawing.Point(536, 536)
        Me.cboPayMethod.Name = "cboPayMethod"
        Me.cboPayMethod.Size = New System.Drawing.Size(128, 25)
        Me.cboPayMethod.TabIndex = 34
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label5.ForeColor = System.Drawing.Color.DimGray
        Me.Label5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.Location = New System.Drawing.Point(8, 504)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(104, 24)
        Me.Label5.TabIndex = 25
        Me.Label5.Text = "합계 금액"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPriceSum
        '
        Me.txtPriceSum.BackColor = System.Drawing.Color.White
        Me.txtPriceSum.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtPriceSum.ForeColor = System.Drawing.Color.Black
        Me.txtPriceSum.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtPriceSum.Location = New System.Drawing.Point(120, 504)
        Me.txtPriceSum.MaxLength = 10
        Me.txtPriceSum.Name = "txtPriceSum"
        Me.txtPriceSum.ReadOnly = True
        Me.txtPriceSum.SetBackColor = System.Drawing.Color.White
        Me.txtPriceSum.SetBackColorChange = True
        Me.txtPriceSum.SetEnterToTabTF = False
        Me.txtPriceSum.SetForeColor = System.Drawing.Color.Black
        Me.txtPriceSum.SetInputAutoComma = True
        Me.txtPriceSum.SetInputDecimalPoint = False
        Me.txtPriceSum.SetInputMinus = False
        Me.txtPriceSum.SetInputNumber = True
        Me.txtPriceSum.SetInputPlus = False
        Me.txtPriceSum.Size = New System.Drawing.Size(128, 25)
        Me.txtPriceSum.TabIndex = 26
        Me.txtPriceSum.TabStop = False
        Me.txtPriceSum.Text = "0"
        Me.txtPriceSum.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtPriceSum.TextDefault = ""
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label15.ForeColor = System.Drawing.Color.DimGray
        Me.Label15.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label15.Location = New System.Drawing.Point(424, 504)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(104, 24)
        Me.Label15.TabIndex = 28
        Me.Label15.Text = "결제 여부"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkPayTF
        '
        Me.chkPayTF.BackColor = System.Drawing.Color.Transparent
        Me.chkPayTF.Checked = True
        Me.chkPayTF.EventEnabled = True
        Me.chkPayTF.fnGetText = "결제 완료"
        Me.chkPayTF.Location = New System.Drawing.Point(536, 504)
        Me.chkPayTF.Name = "chkPayTF"
        Me.chkPayTF.Size = New System.Drawing.Size(128, 24)
        Me.chkPayTF.TabIndex = 29
        '
        'rsStockDiv
        '
        Me.rsStockDiv.BackColor = System.Drawing.Color.Transparent
        Me.rsStockDiv.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.rsStockDiv.Checked = True
        Me.rsStockDiv.fnChecked = True
        Me.rsStockDiv.fnSetOffText = "출고"
        Me.rsStockDiv.fnSetOnText = "입고"
        Me.rsStockDiv.Location = New System.Drawing.Point(120, 472)
        Me.rsStockDiv.Name = "rsStockDiv"
        Me.rsStockDiv.Size = New System.Drawing.Size(128, 24)
        Me.rsStockDiv.TabIndex = 24
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(8, 472)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 24)
        Me.Label1.TabIndex = 23
        Me.Label1.Text = "거래 구분"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboCreditInstall
        '
        Me.cboCreditInstall.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboCreditInstall.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCreditInstall.Enabled = False
        Me.cboCreditInstall.fnSetDefaultTextColor = True
        Me.cboCreditInstall.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboCreditInstall.ItemHeight = 19
        Me.cboCreditInstall.Location = New System.Drawing.Point(808, 536)
        Me.cboCreditInstall.Name = "cboCreditInstall"
        Me.cboCreditInstall.Size = New System.Drawing.Size(120, 25)
        Me.cboCreditInstall.TabIndex = 36
        '
        'chkCashTF
        '
        Me.chkCashTF.BackColor = System.Drawing.Color.Transparent
        Me.chkCashTF.Checked = False
        Me.chkCashTF.EventEnabled = True
        Me.chkCashTF.fnGetText = "현금영수증"
        Me.chkCashTF.Location = New System.Drawing.Point(120, 600)
        Me.chkCashTF.Name = "chkCashTF"
        Me.chkCashTF.Size = New System.Drawing.Size(128, 24)
        Me.chkCashTF.TabIndex = 44
        '
        'frmAgentStockAdd
        '
        Me.ClientSize = New System.Drawing.Size(952, 688)
        Me.Name = "frmAgentStockAdd"
        Me.Text = "거래처 거래 등록"
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label14 As Label
    Friend WithEvents txtAgentMobile As Label
    Friend WithEvents Label27 As Label
    Friend WithEvents txtAgentFax As Label
    Friend WithEvents Label26 As Label
    Friend WithEvents txtAgentUserName As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents txtAgentTel As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents txtAgentTitle As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents txtBusinessNum As Label
    Friend WithEvents Label24 As Label
    Friend WithEvents txtBankInfo As Label
    Friend WithEvents Label16 As Label
    Friend WithEvents RcDottedLine1 As RiverControl.rcDottedLine
    Friend WithEvents lvProductStock As RiverControl.RiverLsitView
    Friend WithEvents ColumnHeader13 As ColumnHeader
    Friend WithEvents ColumnHeader14 As ColumnHeader
    Friend WithEvents ColumnHeader15 As ColumnHeader
    Friend WithEvents ColumnHeader23 As ColumnHeader
    Friend WithEvents ColumnHeader17 As ColumnHeader
    Friend WithEvents ColumnHeader18 As ColumnHeader
    Friend WithEvents chCount As ColumnHeader
    Friend WithEvents chPriceOne As ColumnHeader
    Friend WithEvents chPriceSum As ColumnHeader
    Friend WithEvents chPriceVat As ColumnHeader
    Friend WithEvents txteSeroEmail As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents btnProductDelete As RiverControl.RiverButton
    Friend WithEvents btnProductAdd As RiverControl.RiverButton
    Friend WithEvents btnBarCode As RiverControl.RiverButton
    Friend WithEvents RcDottedLine2 As RiverControl.rcDottedLine
    Friend WithEvents dtpPayTime As DateTimePicker
    Friend WithEvents dtpPayDate As DateTimePicker
    Friend WithEvents lblPayDate As Label
    Friend WithEvents chkStateTF As RiverControl.rcCheckBox
    Friend WithEvents Label9 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents txtPriceVat As RiverControl.RiverTextBox
    Friend WithEvents Label20 As Label
    Friend WithEvents dtpStockTime As DateTimePicker
    Friend WithEvents Label3 As Label
    Friend WithEvents dtpStockDate As DateTimePicker
    Friend WithEvents Label19 As Label
    Friend WithEvents chkTaxTF As RiverControl.rcCheckBox
    Friend WithEvents cboBank As RiverControl.RiverCombo
    Friend WithEvents Label6 As Label
    Friend WithEvents cboPayMethod As RiverControl.RiverCombo
    Friend WithEvents Label5 As Label
    Friend WithEvents txtPriceSum As RiverControl.RiverTextBox
    Friend WithEvents Label15 As Label
    Friend WithEvents chkPayTF As RiverControl.rcCheckBox
    Friend WithEvents rsStockDiv As RiverControl.rcSwitch
    Friend WithEvents Label1 As Label
    Friend WithEvents cboCreditInstall As RiverControl.RiverCombo
    Friend WithEvents chkCashTF As RiverControl.rcCheckBox
End Class
