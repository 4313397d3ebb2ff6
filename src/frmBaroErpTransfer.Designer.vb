<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBaroErpTransfer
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
    '코드 편집기에서는 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBaroErpTransfer))
    Me.Label3 = New System.Windows.Forms.Label()
    Me.Label14 = New System.Windows.Forms.Label()
    Me.DataGrid1 = New System.Windows.Forms.DataGridView()
    Me.RiverPanel1 = New RiverControl.RiverPanel()
    Me.txtRemark = New RiverControl.RiverTextBox()
    Me.lblRemark = New System.Windows.Forms.Label()
    Me.Label5 = New System.Windows.Forms.Label()
    Me.Label6 = New System.Windows.Forms.Label()
    Me.txtTranPrice = New RiverControl.RiverTextBox()
    Me.Label1 = New System.Windows.Forms.Label()
    Me.txtTranCount = New RiverControl.RiverTextBox()
    Me.lblNickName = New System.Windows.Forms.Label()
    Me.btnInsertAll = New RiverControl.RiverButton()
    Me.RiverPanel4 = New RiverControl.RiverPanel()
    Me.pnlSearchPanel = New System.Windows.Forms.Panel()
    Me.cboUserNameBank = New RiverControl.RiverCombo()
    Me.cboMemberTagBank = New RiverControl.RiverCombo()
    Me.cboMemberStatusBank = New RiverControl.RiverCombo()
    Me.cboBankName = New RiverControl.RiverCombo()
    Me.btnSearchKeywordBank = New RiverControl.RiverButton()
    Me.txtSearchKeywordBank = New RiverControl.RiverTextBox()
    Me.cboMemberGroupBank = New RiverControl.RiverCombo()
    Me.RcDottedLine3 = New RiverControl.rcDottedLine()
    Me.btnAllSelect = New RiverControl.RiverButton()
    Me.btnAllUnSelect = New RiverControl.RiverButton()
    Me.btnAllInvert = New RiverControl.RiverButton()
    Me.pnlMain.SuspendLayout()
    CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.DataGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.RiverPanel1.SuspendLayout()
    Me.RiverPanel4.SuspendLayout()
    Me.pnlSearchPanel.SuspendLayout()
    Me.SuspendLayout()
    '
    'btnCancel
    '
    Me.btnCancel.Location = New System.Drawing.Point(1016, 648)
    Me.btnCancel.TabIndex = 3
    '
    'btnOk
    '
    Me.btnOk.Location = New System.Drawing.Point(904, 648)
    Me.btnOk.TabIndex = 2
    '
    'pnlMain
    '
    Me.pnlMain.Controls.Add(Me.btnAllInvert)
    Me.pnlMain.Controls.Add(Me.btnAllUnSelect)
    Me.pnlMain.Controls.Add(Me.btnAllSelect)
    Me.pnlMain.Controls.Add(Me.RcDottedLine3)
    Me.pnlMain.Controls.Add(Me.RiverPanel4)
    Me.pnlMain.Controls.Add(Me.btnInsertAll)
    Me.pnlMain.Controls.Add(Me.Label3)
    Me.pnlMain.Controls.Add(Me.Label14)
    Me.pnlMain.Size = New System.Drawing.Size(1112, 584)
    '
    'Label3
    '
    Me.Label3.BackColor = System.Drawing.Color.White
    Me.Label3.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
    Me.Label3.ForeColor = System.Drawing.Color.DimGray
    Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.Label3.Location = New System.Drawing.Point(8, 32)
    Me.Label3.Name = "Label3"
    Me.Label3.Size = New System.Drawing.Size(904, 23)
    Me.Label3.TabIndex = 1
    Me.Label3.Text = "KB국민은행 바로ERP를 이용하여 빠르게 계좌 이체를 실행합니다."
    Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'Label14
    '
    Me.Label14.BackColor = System.Drawing.Color.Transparent
    Me.Label14.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
    Me.Label14.ForeColor = System.Drawing.Color.SteelBlue
    Me.Label14.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.Label14.Location = New System.Drawing.Point(8, 8)
    Me.Label14.Name = "Label14"
    Me.Label14.Size = New System.Drawing.Size(904, 23)
    Me.Label14.TabIndex = 0
    Me.Label14.Text = "바로ERP 대량이체"
    Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'DataGrid1
    '
    Me.DataGrid1.AllowUserToAddRows = False
    Me.DataGrid1.AllowUserToDeleteRows = False
    Me.DataGrid1.BackgroundColor = System.Drawing.Color.White
    Me.DataGrid1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.DataGrid1.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
    Me.DataGrid1.ColumnHeadersHeight = 24
    Me.DataGrid1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
    Me.DataGrid1.Dock = System.Windows.Forms.DockStyle.Fill
    Me.DataGrid1.GridColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
    Me.DataGrid1.Location = New System.Drawing.Point(1, 41)
    Me.DataGrid1.Name = "DataGrid1"
    Me.DataGrid1.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
    Me.DataGrid1.RowHeadersWidth = 30
    Me.DataGrid1.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
    Me.DataGrid1.RowTemplate.Height = 23
    Me.DataGrid1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
    Me.DataGrid1.ShowCellToolTips = False
    Me.DataGrid1.ShowEditingIcon = False
    Me.DataGrid1.ShowRowErrors = False
    Me.DataGrid1.Size = New System.Drawing.Size(1094, 422)
    Me.DataGrid1.TabIndex = 1
    '
    'RiverPanel1
    '
    Me.RiverPanel1.Controls.Add(Me.txtRemark)
    Me.RiverPanel1.Controls.Add(Me.lblRemark)
    Me.RiverPanel1.Controls.Add(Me.Label5)
    Me.RiverPanel1.Controls.Add(Me.Label6)
    Me.RiverPanel1.Controls.Add(Me.txtTranPrice)
    Me.RiverPanel1.Controls.Add(Me.Label1)
    Me.RiverPanel1.Controls.Add(Me.txtTranCount)
    Me.RiverPanel1.Controls.Add(Me.lblNickName)
    Me.RiverPanel1.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
    Me.RiverPanel1.fnSetGradientColorEnd = System.Drawing.Color.White
    Me.RiverPanel1.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
    Me.RiverPanel1.Location = New System.Drawing.Point(8, 600)
    Me.RiverPanel1.Name = "RiverPanel1"
    Me.RiverPanel1.Size = New System.Drawing.Size(1112, 40)
    Me.RiverPanel1.TabIndex = 1
    '
    'txtRemark
    '
    Me.txtRemark.BackColor = System.Drawing.Color.White
    Me.txtRemark.ForeColor = System.Drawing.Color.Black
    Me.txtRemark.Location = New System.Drawing.Point(96, 8)
    Me.txtRemark.MaxLength = 20
    Me.txtRemark.Name = "txtRemark"
    Me.txtRemark.SetBackColor = System.Drawing.Color.White
    Me.txtRemark.SetBackColorChange = True
    Me.txtRemark.SetEnterToTabTF = False
    Me.txtRemark.SetForeColor = System.Drawing.Color.Black
    Me.txtRemark.SetInputAutoComma = False
    Me.txtRemark.SetInputDecimalPoint = False
    Me.txtRemark.SetInputMinus = False
    Me.txtRemark.SetInputNumber = False
    Me.txtRemark.SetInputPlus = False
    Me.txtRemark.Size = New System.Drawing.Size(216, 25)
    Me.txtRemark.TabIndex = 3
    Me.txtRemark.TextDefault = ""
    '
    'lblRemark
    '
    Me.lblRemark.BackColor = System.Drawing.Color.WhiteSmoke
    Me.lblRemark.ForeColor = System.Drawing.Color.DimGray
    Me.lblRemark.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.lblRemark.Location = New System.Drawing.Point(8, 8)
    Me.lblRemark.Name = "lblRemark"
    Me.lblRemark.Size = New System.Drawing.Size(80, 24)
    Me.lblRemark.TabIndex = 2
    Me.lblRemark.Text = "입금자"
    Me.lblRemark.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.lblRemark.Visible = False
    '
    'Label5
    '
    Me.Label5.BackColor = System.Drawing.Color.Transparent
    Me.Label5.ForeColor = System.Drawing.Color.DimGray
    Me.Label5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.Label5.Location = New System.Drawing.Point(888, 8)
    Me.Label5.Name = "Label5"
    Me.Label5.Size = New System.Drawing.Size(80, 24)
    Me.Label5.TabIndex = 9
    Me.Label5.Text = "원"
    Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'Label6
    '
    Me.Label6.BackColor = System.Drawing.Color.Transparent
    Me.Label6.ForeColor = System.Drawing.Color.DimGray
    Me.Label6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.Label6.Location = New System.Drawing.Point(576, 8)
    Me.Label6.Name = "Label6"
    Me.Label6.Size = New System.Drawing.Size(80, 24)
    Me.Label6.TabIndex = 6
    Me.Label6.Text = "건"
    Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'txtTranPrice
    '
    Me.txtTranPrice.BackColor = System.Drawing.Color.White
    Me.txtTranPrice.ForeColor = System.Drawing.Color.Black
    Me.txtTranPrice.ImeMode = System.Windows.Forms.ImeMode.Disable
    Me.txtTranPrice.Location = New System.Drawing.Point(752, 8)
    Me.txtTranPrice.MaxLength = 40
    Me.txtTranPrice.Name = "txtTranPrice"
    Me.txtTranPrice.ReadOnly = True
    Me.txtTranPrice.SetBackColor = System.Drawing.Color.White
    Me.txtTranPrice.SetBackColorChange = True
    Me.txtTranPrice.SetEnterToTabTF = False
    Me.txtTranPrice.SetForeColor = System.Drawing.Color.Black
    Me.txtTranPrice.SetInputAutoComma = True
    Me.txtTranPrice.SetInputDecimalPoint = False
    Me.txtTranPrice.SetInputMinus = False
    Me.txtTranPrice.SetInputNumber = True
    Me.txtTranPrice.SetInputPlus = False
    Me.txtTranPrice.Size = New System.Drawing.Size(136, 25)
    Me.txtTranPrice.TabIndex = 8
    Me.txtTranPrice.TabStop = False
    Me.txtTranPrice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    Me.txtTranPrice.TextDefault = ""
    '
    'Label1
    '
    Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
    Me.Label1.ForeColor = System.Drawing.Color.DimGray
    Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.Label1.Location = New System.Drawing.Point(664, 8)
    Me.Label1.Name = "Label1"
    Me.Label1.Size = New System.Drawing.Size(80, 24)
    Me.Label1.TabIndex = 7
    Me.Label1.Text = "이체 금액"
    Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'txtTranCount
    '
    Me.txtTranCount.BackColor = System.Drawing.Color.White
    Me.txtTranCount.ForeColor = System.Drawing.Color.Black
    Me.txtTranCount.ImeMode = System.Windows.Forms.ImeMode.Disable
    Me.txtTranCount.Location = New System.Drawing.Point(440, 8)
    Me.txtTranCount.MaxLength = 40
    Me.txtTranCount.Name = "txtTranCount"
    Me.txtTranCount.ReadOnly = True
    Me.txtTranCount.SetBackColor = System.Drawing.Color.White
    Me.txtTranCount.SetBackColorChange = True
    Me.txtTranCount.SetEnterToTabTF = False
    Me.txtTranCount.SetForeColor = System.Drawing.Color.Black
    Me.txtTranCount.SetInputAutoComma = True
    Me.txtTranCount.SetInputDecimalPoint = False
    Me.txtTranCount.SetInputMinus = False
    Me.txtTranCount.SetInputNumber = True
    Me.txtTranCount.SetInputPlus = False
    Me.txtTranCount.Size = New System.Drawing.Size(136, 25)
    Me.txtTranCount.TabIndex = 5
    Me.txtTranCount.TabStop = False
    Me.txtTranCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    Me.txtTranCount.TextDefault = ""
    '
    'lblNickName
    '
    Me.lblNickName.BackColor = System.Drawing.Color.WhiteSmoke
    Me.lblNickName.ForeColor = System.Drawing.Color.DimGray
    Me.lblNickName.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.lblNickName.Location = New System.Drawing.Point(352, 8)
    Me.lblNickName.Name = "lblNickName"
    Me.lblNickName.Size = New System.Drawing.Size(80, 24)
    Me.lblNickName.TabIndex = 4
    Me.lblNickName.Text = "이체 대상"
    Me.lblNickName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'btnInsertAll
    '
    Me.btnInsertAll.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.btnInsertAll.BackColor = System.Drawing.Color.White
    Me.btnInsertAll.ForeColor = System.Drawing.Color.Black
    Me.btnInsertAll.Location = New System.Drawing.Point(976, 552)
    Me.btnInsertAll.Name = "btnInsertAll"
    Me.btnInsertAll.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.riverstyle_Micro_HotColor
    Me.btnInsertAll.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
    Me.btnInsertAll.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
    Me.btnInsertAll.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
    Me.btnInsertAll.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
    Me.btnInsertAll.SetImageXGap = 0
    Me.btnInsertAll.SetImageYGap = 0
    Me.btnInsertAll.SetLeftRounding = True
    Me.btnInsertAll.SetOnOff = True
    Me.btnInsertAll.SetRightRounding = True
    Me.btnInsertAll.SetSubTextMode = False
    Me.btnInsertAll.SetXGap = 0
    Me.btnInsertAll.SetYGap = 0
    Me.btnInsertAll.Size = New System.Drawing.Size(128, 24)
    Me.btnInsertAll.TabIndex = 4
    Me.btnInsertAll.Text = "일괄 입력"
    Me.btnInsertAll.UseVisualStyleBackColor = False
    '
    'RiverPanel4
    '
    Me.RiverPanel4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.RiverPanel4.Controls.Add(Me.DataGrid1)
    Me.RiverPanel4.Controls.Add(Me.pnlSearchPanel)
    Me.RiverPanel4.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
    Me.RiverPanel4.fnSetGradientColorEnd = System.Drawing.Color.White
    Me.RiverPanel4.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
    Me.RiverPanel4.Location = New System.Drawing.Point(8, 80)
    Me.RiverPanel4.Name = "RiverPanel4"
    Me.RiverPanel4.Padding = New System.Windows.Forms.Padding(1)
    Me.RiverPanel4.Size = New System.Drawing.Size(1096, 464)
    Me.RiverPanel4.TabIndex = 3
    '
    'pnlSearchPanel
    '
    Me.pnlSearchPanel.BackColor = System.Drawing.Color.WhiteSmoke
    Me.pnlSearchPanel.Controls.Add(Me.cboUserNameBank)
    Me.pnlSearchPanel.Controls.Add(Me.cboMemberTagBank)
    Me.pnlSearchPanel.Controls.Add(Me.cboMemberStatusBank)
    Me.pnlSearchPanel.Controls.Add(Me.cboBankName)
    Me.pnlSearchPanel.Controls.Add(Me.btnSearchKeywordBank)
    Me.pnlSearchPanel.Controls.Add(Me.txtSearchKeywordBank)
    Me.pnlSearchPanel.Controls.Add(Me.cboMemberGroupBank)
    Me.pnlSearchPanel.Dock = System.Windows.Forms.DockStyle.Top
    Me.pnlSearchPanel.Location = New System.Drawing.Point(1, 1)
    Me.pnlSearchPanel.Name = "pnlSearchPanel"
    Me.pnlSearchPanel.Size = New System.Drawing.Size(1094, 40)
    Me.pnlSearchPanel.TabIndex = 0
    '
    'cboUserNameBank
    '
    Me.cboUserNameBank.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
    Me.cboUserNameBank.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
    Me.cboUserNameBank.fnSetDefaultTextColor = True
    Me.cboUserNameBank.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
    Me.cboUserNameBank.ItemHeight = 19
    Me.cboUserNameBank.Location = New System.Drawing.Point(392, 8)
    Me.cboUserNameBank.Name = "cboUserNameBank"
    Me.cboUserNameBank.Size = New System.Drawing.Size(120, 25)
    Me.cboUserNameBank.TabIndex = 3
    '
    'cboMemberTagBank
    '
    Me.cboMemberTagBank.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
    Me.cboMemberTagBank.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
    Me.cboMemberTagBank.fnSetDefaultTextColor = True
    Me.cboMemberTagBank.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
    Me.cboMemberTagBank.ItemHeight = 19
    Me.cboMemberTagBank.Location = New System.Drawing.Point(264, 8)
    Me.cboMemberTagBank.Name = "cboMemberTagBank"
    Me.cboMemberTagBank.Size = New System.Drawing.Size(120, 25)
    Me.cboMemberTagBank.TabIndex = 2
    '
    'cboMemberStatusBank
    '
    Me.cboMemberStatusBank.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
    Me.cboMemberStatusBank.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
    Me.cboMemberStatusBank.fnSetDefaultTextColor = False
    Me.cboMemberStatusBank.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
    Me.cboMemberStatusBank.ItemHeight = 19
    Me.cboMemberStatusBank.Location = New System.Drawing.Point(8, 8)
    Me.cboMemberStatusBank.Name = "cboMemberStatusBank"
    Me.cboMemberStatusBank.Size = New System.Drawing.Size(120, 25)
    Me.cboMemberStatusBank.TabIndex = 0
    '
    'cboBankName
    '
    Me.cboBankName.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
    Me.cboBankName.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
    Me.cboBankName.fnSetDefaultTextColor = True
    Me.cboBankName.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
    Me.cboBankName.ItemHeight = 19
    Me.cboBankName.Location = New System.Drawing.Point(520, 8)
    Me.cboBankName.Name = "cboBankName"
    Me.cboBankName.Size = New System.Drawing.Size(120, 25)
    Me.cboBankName.TabIndex = 4
    '
    'btnSearchKeywordBank
    '
    Me.btnSearchKeywordBank.BackColor = System.Drawing.Color.WhiteSmoke
    Me.btnSearchKeywordBank.ForeColor = System.Drawing.Color.Black
    Me.btnSearchKeywordBank.Image = My.Resources.Resources.magnifier
    Me.btnSearchKeywordBank.Location = New System.Drawing.Point(776, 8)
    Me.btnSearchKeywordBank.Name = "btnSearchKeywordBank"
    Me.btnSearchKeywordBank.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.riverstyle_Micro_HotColor
    Me.btnSearchKeywordBank.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
    Me.btnSearchKeywordBank.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
    Me.btnSearchKeywordBank.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
    Me.btnSearchKeywordBank.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
    Me.btnSearchKeywordBank.SetImageXGap = 0
    Me.btnSearchKeywordBank.SetImageYGap = 0
    Me.btnSearchKeywordBank.SetLeftRounding = True
    Me.btnSearchKeywordBank.SetOnOff = True
    Me.btnSearchKeywordBank.SetRightRounding = True
    Me.btnSearchKeywordBank.SetSubTextMode = False
    Me.btnSearchKeywordBank.SetXGap = 0
    Me.btnSearchKeywordBank.SetYGap = 0
    Me.btnSearchKeywordBank.Size = New System.Drawing.Size(64, 25)
    Me.btnSearchKeywordBank.TabIndex = 6
    Me.btnSearchKeywordBank.Text = "찾기"
    Me.btnSearchKeywordBank.UseVisualStyleBackColor = False
    '
    'txtSearchKeywordBank
    '
    Me.txtSearchKeywordBank.BackColor = System.Drawing.Color.White
    Me.txtSearchKeywordBank.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
    Me.txtSearchKeywordBank.ForeColor = System.Drawing.Color.Black
    Me.txtSearchKeywordBank.Location = New System.Drawing.Point(648, 8)
    Me.txtSearchKeywordBank.MaxLength = 40
    Me.txtSearchKeywordBank.Name = "txtSearchKeywordBank"
    Me.txtSearchKeywordBank.SetBackColor = System.Drawing.Color.White
    Me.txtSearchKeywordBank.SetBackColorChange = True
    Me.txtSearchKeywordBank.SetEnterToTabTF = False
    Me.txtSearchKeywordBank.SetForeColor = System.Drawing.Color.Black
    Me.txtSearchKeywordBank.SetInputAutoComma = False
    Me.txtSearchKeywordBank.SetInputDecimalPoint = False
    Me.txtSearchKeywordBank.SetInputMinus = False
    Me.txtSearchKeywordBank.SetInputNumber = False
    Me.txtSearchKeywordBank.SetInputPlus = False
    Me.txtSearchKeywordBank.Size = New System.Drawing.Size(120, 25)
    Me.txtSearchKeywordBank.TabIndex = 5
    Me.txtSearchKeywordBank.TextDefault = "검색어"
    '
    'cboMemberGroupBank
    '
    Me.cboMemberGroupBank.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
    Me.cboMemberGroupBank.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
    Me.cboMemberGroupBank.fnSetDefaultTextColor = True
    Me.cboMemberGroupBank.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
    Me.cboMemberGroupBank.ItemHeight = 19
    Me.cboMemberGroupBank.Location = New System.Drawing.Point(136, 8)
    Me.cboMemberGroupBank.Name = "cboMemberGroupBank"
    Me.cboMemberGroupBank.Size = New System.Drawing.Size(120, 25)
    Me.cboMemberGroupBank.TabIndex = 1
    '
    'RcDottedLine3
    '
    Me.RcDottedLine3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.RcDottedLine3.BackColor = System.Drawing.Color.Transparent
    Me.RcDottedLine3.BackgroundImage = CType(resources.GetObject("RcDottedLine3.BackgroundImage"), System.Drawing.Image)
    Me.RcDottedLine3.Location = New System.Drawing.Point(8, 64)
    Me.RcDottedLine3.Name = "RcDottedLine3"
    Me.RcDottedLine3.Size = New System.Drawing.Size(1096, 9)
    Me.RcDottedLine3.TabIndex = 2
    Me.RcDottedLine3.TabStop = False
    '
    'btnAllSelect
    '
    Me.btnAllSelect.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.btnAllSelect.BackColor = System.Drawing.Color.White
    Me.btnAllSelect.ForeColor = System.Drawing.Color.Black
    Me.btnAllSelect.Location = New System.Drawing.Point(8, 552)
    Me.btnAllSelect.Name = "btnAllSelect"
    Me.btnAllSelect.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.riverstyle_Micro_HotColor
    Me.btnAllSelect.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
    Me.btnAllSelect.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
    Me.btnAllSelect.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
    Me.btnAllSelect.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
    Me.btnAllSelect.SetImageXGap = 0
    Me.btnAllSelect.SetImageYGap = 0
    Me.btnAllSelect.SetLeftRounding = True
    Me.btnAllSelect.SetOnOff = True
    Me.btnAllSelect.SetRightRounding = True
    Me.btnAllSelect.SetSubTextMode = False
    Me.btnAllSelect.SetXGap = 0
    Me.btnAllSelect.SetYGap = 0
    Me.btnAllSelect.Size = New System.Drawing.Size(80, 24)
    Me.btnAllSelect.TabIndex = 5
    Me.btnAllSelect.Text = "전체 선택"
    Me.btnAllSelect.UseVisualStyleBackColor = False
    '
    'btnAllUnSelect
    '
    Me.btnAllUnSelect.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.btnAllUnSelect.BackColor = System.Drawing.Color.White
    Me.btnAllUnSelect.ForeColor = System.Drawing.Color.Black
    Me.btnAllUnSelect.Location = New System.Drawing.Point(96, 552)
    Me.btnAllUnSelect.Name = "btnAllUnSelect"
    Me.btnAllUnSelect.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.riverstyle_Micro_HotColor
    Me.btnAllUnSelect.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
    Me.btnAllUnSelect.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
    Me.btnAllUnSelect.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
    Me.btnAllUnSelect.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
    Me.btnAllUnSelect.SetImageXGap = 0
    Me.btnAllUnSelect.SetImageYGap = 0
    Me.btnAllUnSelect.SetLeftRounding = True
    Me.btnAllUnSelect.SetOnOff = True
    Me.btnAllUnSelect.SetRightRounding = True
    Me.btnAllUnSelect.SetSubTextMode = False
    Me.btnAllUnSelect.SetXGap = 0
    Me.btnAllUnSelect.SetYGap = 0
    Me.btnAllUnSelect.Size = New System.Drawing.Size(80, 24)
    Me.btnAllUnSelect.TabIndex = 6
    Me.btnAllUnSelect.Text = "전체 해제"
    Me.btnAllUnSelect.UseVisualStyleBackColor = False
    '
    'btnAllInvert
    '
    Me.btnAllInvert.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.btnAllInvert.BackColor = System.Drawing.Color.White
    Me.btnAllInvert.ForeColor = System.Drawing.Color.Black
    Me.btnAllInvert.Location = New System.Drawing.Point(184, 552)
    Me.btnAllInvert.Name = "btnAllInvert"
    Me.btnAllInvert.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.riverstyle_Micro_HotColor
    Me.btnAllInvert.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
    Me.btnAllInvert.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
    Me.btnAllInvert.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
    Me.btnAllInvert.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
    Me.btnAllInvert.SetImageXGap = 0
    Me.btnAllInvert.SetImageYGap = 0
    Me.btnAllInvert.SetLeftRounding = True
    Me.btnAllInvert.SetOnOff = True
    Me.btnAllInvert.SetRightRounding = True
    Me.btnAllInvert.SetSubTextMode = False
    Me.btnAllInvert.SetXGap = 0
    Me.btnAllInvert.SetYGap = 0
    Me.btnAllInvert.Size = New System.Drawing.Size(80, 24)
    Me.btnAllInvert.TabIndex = 7
    Me.btnAllInvert.Text = "선택 반전"
    Me.btnAllInvert.UseVisualStyleBackColor = False
    '
    'frmBaroErpTransfer
    '
    Me.ClientSize = New System.Drawing.Size(1128, 688)
    Me.Controls.Add(Me.RiverPanel1)
    Me.Name = "frmBaroErpTransfer"
    Me.Text = "바로ERP 대량이체"
    Me.Controls.SetChildIndex(Me.pnlMain, 0)
    Me.Controls.SetChildIndex(Me.btnOk, 0)
    Me.Controls.SetChildIndex(Me.btnCancel, 0)
    Me.Controls.SetChildIndex(Me.RiverPanel1, 0)
    Me.pnlMain.ResumeLayout(False)
    CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.DataGrid1, System.ComponentModel.ISupportInitialize).EndInit()
    Me.RiverPanel1.ResumeLayout(False)
    Me.RiverPanel1.PerformLayout()
    Me.RiverPanel4.ResumeLayout(False)
    Me.pnlSearchPanel.ResumeLayout(False)
    Me.pnlSearchPanel.PerformLayout()
    Me.ResumeLayout(False)

End Sub
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents DataGrid1 As System.Windows.Forms.DataGridView
    Friend WithEvents RiverPanel1 As RiverControl.RiverPanel
    Friend WithEvents txtTranPrice As RiverControl.RiverTextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtTranCount As RiverControl.RiverTextBox
    Friend WithEvents lblNickName As System.Windows.Forms.Label
    Friend WithEvents btnInsertAll As RiverControl.RiverButton
    Friend WithEvents RiverPanel4 As RiverControl.RiverPanel
    Public WithEvents pnlSearchPanel As System.Windows.Forms.Panel
    Friend WithEvents RcDottedLine3 As RiverControl.rcDottedLine
    Friend WithEvents cboUserNameBank As RiverControl.RiverCombo
    Friend WithEvents cboMemberTagBank As RiverControl.RiverCombo
    Friend WithEvents cboMemberStatusBank As RiverControl.RiverCombo
    Friend WithEvents cboBankName As RiverControl.RiverCombo
    Friend WithEvents btnSearchKeywordBank As RiverControl.RiverButton
    Friend WithEvents txtSearchKeywordBank As RiverControl.RiverTextBox
    Friend WithEvents cboMemberGroupBank As RiverControl.RiverCombo
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lblRemark As System.Windows.Forms.Label
    Friend WithEvents txtRemark As RiverControl.RiverTextBox
    Friend WithEvents btnAllInvert As RiverControl.RiverButton
    Friend WithEvents btnAllUnSelect As RiverControl.RiverButton
    Friend WithEvents btnAllSelect As RiverControl.RiverButton
End Class
