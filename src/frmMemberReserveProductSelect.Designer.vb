<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMemberReserveProductSelect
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
        Me.Label4 = New System.Windows.Forms.Label()
        Me.chkGroupViewTF = New RiverControl.rcCheckBox()
        Me.cboProductType = New RiverControl.RiverCombo()
        Me.lvProduct = New RiverControl.RiverLsitView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chProductStock = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chProductOption = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader7 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader10 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.btnKeywordSearch = New RiverControl.RiverButton()
        Me.txtSearchKeyword = New RiverControl.RiverTextBox()
        Me.cboProductGroup = New RiverControl.RiverCombo()
        Me.btnBarCodeSearch = New RiverControl.RiverButton()
        Me.btnProductAdd = New RiverControl.RiverButton()
        Me.btnProductRemove = New RiverControl.RiverButton()
        Me.btnProductModify = New RiverControl.RiverButton()
        Me.lvBuyList = New RiverControl.RiverLsitView()
        Me.chProduct = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chOption = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chPrice = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chCount = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chSale = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chPriceSum = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chkReserveOnlyTF = New RiverControl.rcCheckBox()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(520, 600)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(408, 600)
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.chkReserveOnlyTF)
        Me.pnlMain.Controls.Add(Me.lvBuyList)
        Me.pnlMain.Controls.Add(Me.btnBarCodeSearch)
        Me.pnlMain.Controls.Add(Me.btnProductAdd)
        Me.pnlMain.Controls.Add(Me.btnProductRemove)
        Me.pnlMain.Controls.Add(Me.btnProductModify)
        Me.pnlMain.Controls.Add(Me.chkGroupViewTF)
        Me.pnlMain.Controls.Add(Me.cboProductType)
        Me.pnlMain.Controls.Add(Me.btnKeywordSearch)
        Me.pnlMain.Controls.Add(Me.lvProduct)
        Me.pnlMain.Controls.Add(Me.txtSearchKeyword)
        Me.pnlMain.Controls.Add(Me.cboProductGroup)
        Me.pnlMain.Controls.Add(Me.Label4)
        Me.pnlMain.Size = New System.Drawing.Size(616, 584)
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label4.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.Location = New System.Drawing.Point(8, 8)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(504, 23)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "예약 상품 선택"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkGroupViewTF
        '
        Me.chkGroupViewTF.BackColor = System.Drawing.Color.Transparent
        Me.chkGroupViewTF.Checked = True
        Me.chkGroupViewTF.EventEnabled = True
        Me.chkGroupViewTF.fnGetText = "그룹"
        Me.chkGroupViewTF.Location = New System.Drawing.Point(448, 38)
        Me.chkGroupViewTF.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.chkGroupViewTF.Name = "chkGroupViewTF"
        Me.chkGroupViewTF.Size = New System.Drawing.Size(64, 29)
        Me.chkGroupViewTF.TabIndex = 11
        '
        'cboProductType
        '
        Me.cboProductType.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboProductType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboProductType.fnSetDefaultTextColor = True
        Me.cboProductType.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboProductType.ItemHeight = 19
        Me.cboProductType.Location = New System.Drawing.Point(8, 40)
        Me.cboProductType.Name = "cboProductType"
        Me.cboProductType.Size = New System.Drawing.Size(112, 25)
        Me.cboProductType.TabIndex = 7
        '
        'lvProduct
        '
        Me.lvProduct.AllowColumnReorder = True
        Me.lvProduct.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lvProduct.AutoNoResult = False
        Me.lvProduct.AutoSort = True
        Me.lvProduct.AutoSortEndUpdate = True
        Me.lvProduct.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.chProductStock, Me.chProductOption, Me.ColumnHeader7, Me.ColumnHeader10})
        Me.lvProduct.fnSetColumnSizeSaveTF = True
        Me.lvProduct.FullRowSelect = True
        Me.lvProduct.GridLines = True
        Me.lvProduct.HideSelection = False
        Me.lvProduct.Location = New System.Drawing.Point(8, 72)
        Me.lvProduct.MultiSelect = False
        Me.lvProduct.Name = "lvProduct"
        Me.lvProduct.Size = New System.Drawing.Size(600, 272)
        Me.lvProduct.TabIndex = 0
        Me.lvProduct.UseCompatibleStateImageBehavior = False
        Me.lvProduct.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "유형"
        Me.ColumnHeader1.Width = 80
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "상품명"
        Me.ColumnHeader2.Width = 120
        '
        'chProductStock
        '
        Me.chProductStock.Text = "재고"
        Me.chProductStock.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'chProductOption
        '
        Me.chProductOption.Text = "옵션"
        Me.chProductOption.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = "가격"
        Me.ColumnHeader7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader7.Width = 80
        '
        'ColumnHeader10
        '
        Me.ColumnHeader10.Text = "이용"
        Me.ColumnHeader10.Width = 160
        '
        'btnKeywordSearch
        '
        Me.btnKeywordSearch.BackColor = System.Drawing.Color.White
        Me.btnKeywordSearch.ForeColor = System.Drawing.Color.Black
        Me.btnKeywordSearch.Image = My.Resources.Resources.magnifier
        Me.btnKeywordSearch.Location = New System.Drawing.Point(368, 40)
        Me.btnKeywordSearch.Name = "btnKeywordSearch"
        Me.btnKeywordSearch.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.StyleFlatPink_03
        Me.btnKeywordSearch.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnKeywordSearch.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnKeywordSearch.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnKeywordSearch.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnKeywordSearch.SetImageXGap = 0
        Me.btnKeywordSearch.SetImageYGap = 0
        Me.btnKeywordSearch.SetLeftRounding = True
        Me.btnKeywordSearch.SetOnOff = True
        Me.btnKeywordSearch.SetRightRounding = True
        Me.btnKeywordSearch.SetSubTextMode = False
        Me.btnKeywordSearch.SetXGap = 0
        Me.btnKeywordSearch.SetYGap = 0
        Me.btnKeywordSearch.Size = New System.Drawing.Size(72, 24)
        Me.btnKeywordSearch.TabIndex = 10
        Me.btnKeywordSearch.Text = "찾기"
        Me.btnKeywordSearch.UseVisualStyleBackColor = False
        '
        'txtSearchKeyword
        '
        Me.txtSearchKeyword.BackColor = System.Drawing.Color.White
        Me.txtSearchKeyword.ForeColor = System.Drawing.Color.Black
        Me.txtSearchKeyword.Location = New System.Drawing.Point(248, 40)
        Me.txtSearchKeyword.MaxLength = 200
        Me.txtSearchKeyword.Name = "txtSearchKeyword"
        Me.txtSearchKeyword.SetBackColor = System.Drawing.Color.White
        Me.txtSearchKeyword.SetBackColorChange = True
        Me.txtSearchKeyword.SetEnterToTabTF = False
        Me.txtSearchKeyword.SetForeColor = System.Drawing.Color.Black
        Me.txtSearchKeyword.SetInputAutoComma = False
        Me.txtSearchKeyword.SetInputDecimalPoint = False
        Me.txtSearchKeyword.SetInputMinus = False
        Me.txtSearchKeyword.SetInputNumber = False
        Me.txtSearchKeyword.SetInputPlus = False
        Me.txtSearchKeyword.Size = New System.Drawing.Size(112, 25)
        Me.txtSearchKeyword.TabIndex = 9
        Me.txtSearchKeyword.TextDefault = "검색어"
        '
        'cboProductGroup
        '
        Me.cboProductGroup.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboProductGroup.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboProductGroup.fnSetDefaultTextColor = True
        Me.cboProductGroup.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboProductGroup.ItemHeight = 19
        Me.cboProductGroup.Location = New System.Drawing.Point(128, 40)
        Me.cboProductGroup.Name = "cboProductGroup"
        Me.cboProductGroup.Size = New System.Drawing.Size(112, 25)
        Me.cboProductGroup.TabIndex = 8
        '
        'btnBarCodeSearch
        '
        Me.btnBarCodeSearch.BackColor = System.Drawing.Color.White
        Me.btnBarCodeSearch.ForeColor = System.Drawing.Color.Black
        Me.btnBarCodeSearch.Image = My.Resources.Resources.barcode
        Me.btnBarCodeSearch.Location = New System.Drawing.Point(8, 352)
        Me.btnBarCodeSearch.Name = "btnBarCodeSearch"
        Me.btnBarCodeSearch.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.StyleFlatPink_03
        Me.btnBarCodeSearch.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnBarCodeSearch.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnBarCodeSearch.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnBarCodeSearch.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnBarCodeSearch.SetImageXGap = 0
        Me.btnBarCodeSearch.SetImageYGap = 0
        Me.btnBarCodeSearch.SetLeftRounding = True
        Me.btnBarCodeSearch.SetOnOff = True
        Me.btnBarCodeSearch.SetRightRounding = True
        Me.btnBarCodeSearch.SetSubTextMode = False
        Me.btnBarCodeSearch.SetXGap = 0
        Me.btnBarCodeSearch.SetYGap = 0
        Me.btnBarCodeSearch.Size = New System.Drawing.Size(88, 24)
        Me.btnBarCodeSearch.TabIndex = 1
        Me.btnBarCodeSearch.Text = "바코드"
        Me.btnBarCodeSearch.UseVisualStyleBackColor = False
        '
        'btnProductAdd
        '
        Me.btnProductAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnProductAdd.ForeColor = System.Drawing.Color.Black
        Me.btnProductAdd.Image = My.Resources.Resources.add
        Me.btnProductAdd.Location = New System.Drawing.Point(104, 352)
        Me.btnProductAdd.Name = "btnProductAdd"
        Me.btnProductAdd.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.StyleFlatPink_03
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
        Me.btnProductAdd.Size = New System.Drawing.Size(88, 24)
        Me.btnProductAdd.TabIndex = 2
        Me.btnProductAdd.Text = "추가"
        Me.btnProductAdd.UseVisualStyleBackColor = True
        '
        'btnProductRemove
        '
        Me.btnProductRemove.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnProductRemove.ForeColor = System.Drawing.Color.Black
        Me.btnProductRemove.Image = My.Resources.Resources.delete
        Me.btnProductRemove.Location = New System.Drawing.Point(200, 352)
        Me.btnProductRemove.Name = "btnProductRemove"
        Me.btnProductRemove.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.StyleFlatPink_03
        Me.btnProductRemove.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnProductRemove.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnProductRemove.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnProductRemove.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnProductRemove.SetImageXGap = 0
        Me.btnProductRemove.SetImageYGap = 0
        Me.btnProductRemove.SetLeftRounding = True
        Me.btnProductRemove.SetOnOff = True
        Me.btnProductRemove.SetRightRounding = True
        Me.btnProductRemove.SetSubTextMode = False
        Me.btnProductRemove.SetXGap = 0
        Me.btnProductRemove.SetYGap = 0
        Me.btnProductRemove.Size = New System.Drawing.Size(88, 24)
        Me.btnProductRemove.TabIndex = 3
        Me.btnProductRemove.Text = "삭제"
        Me.btnProductRemove.UseVisualStyleBackColor = True
        '
        'btnProductModify
        '
        Me.btnProductModify.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnProductModify.ForeColor = System.Drawing.Color.Black
        Me.btnProductModify.Location = New System.Drawing.Point(464, 352)
        Me.btnProductModify.Name = "btnProductModify"
        Me.btnProductModify.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.StyleFlatPink_03
        Me.btnProductModify.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnProductModify.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnProductModify.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnProductModify.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnProductModify.SetImageXGap = 0
        Me.btnProductModify.SetImageYGap = 0
        Me.btnProductModify.SetLeftRounding = True
        Me.btnProductModify.SetOnOff = True
        Me.btnProductModify.SetRightRounding = True
        Me.btnProductModify.SetSubTextMode = False
        Me.btnProductModify.SetXGap = 0
        Me.btnProductModify.SetYGap = 0
        Me.btnProductModify.Size = New System.Drawing.Size(144, 24)
        Me.btnProductModify.TabIndex = 4
        Me.btnProductModify.Text = "수량 및 옵션 변경"
        Me.btnProductModify.UseVisualStyleBackColor = True
        '
        'lvBuyList
        '
        Me.lvBuyList.AllowColumnReorder = True
        Me.lvBuyList.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvBuyList.AutoNoResult = False
        Me.lvBuyList.AutoSort = True
        Me.lvBuyList.AutoSortEndUpdate = True
        Me.lvBuyList.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.chProduct, Me.chOption, Me.chPrice, Me.chCount, Me.chSale, Me.chPriceSum})
        Me.lvBuyList.fnSetColumnSizeSaveTF = True
        Me.lvBuyList.FullRowSelect = True
        Me.lvBuyList.GridLines = True
        Me.lvBuyList.HideSelection = False
        Me.lvBuyList.Location = New System.Drawing.Point(8, 384)
        Me.lvBuyList.Name = "lvBuyList"
        Me.lvBuyList.Size = New System.Drawing.Size(600, 192)
        Me.lvBuyList.TabIndex = 5
        Me.lvBuyList.UseCompatibleStateImageBehavior = False
        Me.lvBuyList.View = System.Windows.Forms.View.Details
        '
        'chProduct
        '
        Me.chProduct.Text = "선택한 상품"
        Me.chProduct.Width = 200
        '
        'chOption
        '
        Me.chOption.Text = "옵션"
        '
        'chPrice
        '
        Me.chPrice.Text = "가격"
        Me.chPrice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.chPrice.Width = 80
        '
        'chCount
        '
        Me.chCount.Text = "수량"
        Me.chCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'chSale
        '
        Me.chSale.Text = "할인"
        Me.chSale.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.chSale.Width = 80
        '
        'chPriceSum
        '
        Me.chPriceSum.Text = "합계"
        Me.chPriceSum.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.chPriceSum.Width = 80
        '
        'chkReserveOnlyTF
        '
        Me.chkReserveOnlyTF.BackColor = System.Drawing.Color.Transparent
        Me.chkReserveOnlyTF.Checked = False
        Me.chkReserveOnlyTF.EventEnabled = True
        Me.chkReserveOnlyTF.fnGetText = "예약 전용"
        Me.chkReserveOnlyTF.Location = New System.Drawing.Point(512, 38)
        Me.chkReserveOnlyTF.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.chkReserveOnlyTF.Name = "chkReserveOnlyTF"
        Me.chkReserveOnlyTF.Size = New System.Drawing.Size(96, 29)
        Me.chkReserveOnlyTF.TabIndex = 12
        '
        'frmMemberReserveProductSelect
        '
        Me.ClientSize = New System.Drawing.Size(632, 640)
        Me.Name = "frmMemberReserveProductSelect"
        Me.Text = "예약 상품 선택"
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label4 As Label
    Friend WithEvents chkGroupViewTF As RiverControl.rcCheckBox
    Friend WithEvents cboProductType As RiverControl.RiverCombo
    Friend WithEvents btnKeywordSearch As RiverControl.RiverButton
    Friend WithEvents lvProduct As RiverControl.RiverLsitView
    Friend WithEvents ColumnHeader2 As ColumnHeader
    Friend WithEvents ColumnHeader7 As ColumnHeader
    Friend WithEvents ColumnHeader10 As ColumnHeader
    Friend WithEvents txtSearchKeyword As RiverControl.RiverTextBox
    Friend WithEvents cboProductGroup As RiverControl.RiverCombo
    Friend WithEvents btnBarCodeSearch As RiverControl.RiverButton
    Friend WithEvents btnProductAdd As RiverControl.RiverButton
    Friend WithEvents btnProductRemove As RiverControl.RiverButton
    Friend WithEvents btnProductModify As RiverControl.RiverButton
    Friend WithEvents lvBuyList As RiverControl.RiverLsitView
    Friend WithEvents chProduct As ColumnHeader
    Friend WithEvents chCount As ColumnHeader
    Friend WithEvents chPrice As ColumnHeader
    Friend WithEvents chOption As ColumnHeader
    Friend WithEvents chSale As ColumnHeader
    Friend WithEvents chPriceSum As ColumnHeader
    Friend WithEvents ColumnHeader1 As ColumnHeader
    Friend WithEvents chProductStock As ColumnHeader
    Friend WithEvents chProductOption As ColumnHeader
    Friend WithEvents chkReserveOnlyTF As RiverControl.rcCheckBox
End Class
