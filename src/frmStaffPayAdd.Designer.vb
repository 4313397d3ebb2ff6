<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmStaffPayAdd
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmStaffPayAdd))
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.dtpPayDate = New System.Windows.Forms.DateTimePicker()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.txtPayYearMonth = New RiverControl.RiverTextBox()
        Me.RcDottedLine3 = New RiverControl.rcDottedLine()
        Me.DataGrid1 = New System.Windows.Forms.DataGridView()
        Me.RiverPanel4 = New RiverControl.RiverPanel()
        Me.pnlSearchPanel = New System.Windows.Forms.Panel()
        Me.btnKeywordSearch = New RiverControl.RiverButton()
        Me.txtLoginName = New RiverControl.RiverTextBox()
        Me.txtStaffCode = New RiverControl.RiverTextBox()
        Me.cboWorkTypeKey = New RiverControl.RiverCombo()
        Me.cboLoginGroupKey = New RiverControl.RiverCombo()
        Me.btnBaroErpLogin = New RiverControl.RiverButton()
        Me.cboRemark = New RiverControl.RiverCombo()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RiverPanel4.SuspendLayout()
        Me.pnlSearchPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(1144, 600)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(1032, 600)
        '
        'pnlMain
        '
        Me.pnlMain.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlMain.Controls.Add(Me.Label1)
        Me.pnlMain.Controls.Add(Me.cboRemark)
        Me.pnlMain.Controls.Add(Me.btnBaroErpLogin)
        Me.pnlMain.Controls.Add(Me.RiverPanel4)
        Me.pnlMain.Controls.Add(Me.RcDottedLine3)
        Me.pnlMain.Controls.Add(Me.Label22)
        Me.pnlMain.Controls.Add(Me.txtPayYearMonth)
        Me.pnlMain.Controls.Add(Me.Label29)
        Me.pnlMain.Controls.Add(Me.dtpPayDate)
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Size = New System.Drawing.Size(1240, 584)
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
        Me.Label14.TabIndex = 63
        Me.Label14.Text = "급여 지급"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label29.ForeColor = System.Drawing.Color.DimGray
        Me.Label29.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label29.Location = New System.Drawing.Point(8, 40)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(104, 24)
        Me.Label29.TabIndex = 71
        Me.Label29.Text = "지급 일자"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'dtpPayDate
        '
        Me.dtpPayDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpPayDate.Location = New System.Drawing.Point(120, 40)
        Me.dtpPayDate.Name = "dtpPayDate"
        Me.dtpPayDate.Size = New System.Drawing.Size(136, 25)
        Me.dtpPayDate.TabIndex = 72
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label22.ForeColor = System.Drawing.Color.DimGray
        Me.Label22.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label22.Location = New System.Drawing.Point(264, 40)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(104, 24)
        Me.Label22.TabIndex = 73
        Me.Label22.Text = "월분"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPayYearMonth
        '
        Me.txtPayYearMonth.BackColor = System.Drawing.Color.White
        Me.txtPayYearMonth.ForeColor = System.Drawing.Color.Black
        Me.txtPayYearMonth.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtPayYearMonth.Location = New System.Drawing.Point(376, 40)
        Me.txtPayYearMonth.MaxLength = 20
        Me.txtPayYearMonth.Name = "txtPayYearMonth"
        Me.txtPayYearMonth.SetBackColor = System.Drawing.Color.White
        Me.txtPayYearMonth.SetBackColorChange = True
        Me.txtPayYearMonth.SetEnterToTabTF = False
        Me.txtPayYearMonth.SetForeColor = System.Drawing.Color.Black
        Me.txtPayYearMonth.SetInputAutoComma = False
        Me.txtPayYearMonth.SetInputDecimalPoint = False
        Me.txtPayYearMonth.SetInputMinus = True
        Me.txtPayYearMonth.SetInputNumber = True
        Me.txtPayYearMonth.SetInputPlus = False
        Me.txtPayYearMonth.Size = New System.Drawing.Size(216, 25)
        Me.txtPayYearMonth.TabIndex = 74
        Me.txtPayYearMonth.TextDefault = ""
        '
        'RcDottedLine3
        '
        Me.RcDottedLine3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RcDottedLine3.BackColor = System.Drawing.Color.Transparent
        Me.RcDottedLine3.BackgroundImage = CType(resources.GetObject("RcDottedLine3.BackgroundImage"), System.Drawing.Image)
        Me.RcDottedLine3.Location = New System.Drawing.Point(8, 72)
        Me.RcDottedLine3.Name = "RcDottedLine3"
        Me.RcDottedLine3.Size = New System.Drawing.Size(1224, 9)
        Me.RcDottedLine3.TabIndex = 75
        Me.RcDottedLine3.TabStop = False
        '
        'DataGrid1
        '
        Me.DataGrid1.AllowUserToAddRows = False
        Me.DataGrid1.AllowUserToDeleteRows = False
        Me.DataGrid1.AllowUserToResizeRows = False
        Me.DataGrid1.BackgroundColor = System.Drawing.Color.White
        Me.DataGrid1.BorderStyle = System.Windows.Forms.BorderStyle.None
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
        Me.DataGrid1.Size = New System.Drawing.Size(1222, 446)
        Me.DataGrid1.TabIndex = 76
        '
        'RiverPanel4
        '
        Me.RiverPanel4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RiverPanel4.Controls.Add(Me.DataGrid1)
        Me.RiverPanel4.Controls.Add(Me.pnlSearchPanel)
        Me.RiverPanel4.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.RiverPanel4.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.RiverPanel4.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.RiverPanel4.Location = New System.Drawing.Point(8, 88)
        Me.RiverPanel4.Name = "RiverPanel4"
        Me.RiverPanel4.Padding = New System.Windows.Forms.Padding(1)
        Me.RiverPanel4.Size = New System.Drawing.Size(1224, 488)
        Me.RiverPanel4.TabIndex = 77
        '
        'pnlSearchPanel
        '
        Me.pnlSearchPanel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.pnlSearchPanel.Controls.Add(Me.btnKeywordSearch)
        Me.pnlSearchPanel.Controls.Add(Me.txtLoginName)
        Me.pnlSearchPanel.Controls.Add(Me.txtStaffCode)
        Me.pnlSearchPanel.Controls.Add(Me.cboWorkTypeKey)
        Me.pnlSearchPanel.Controls.Add(Me.cboLoginGroupKey)
        Me.pnlSearchPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlSearchPanel.Location = New System.Drawing.Point(1, 1)
        Me.pnlSearchPanel.Name = "pnlSearchPanel"
        Me.pnlSearchPanel.Size = New System.Drawing.Size(1222, 40)
        Me.pnlSearchPanel.TabIndex = 0
        '
        'btnKeywordSearch
        '
        Me.btnKeywordSearch.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnKeywordSearch.ForeColor = System.Drawing.Color.Black
        Me.btnKeywordSearch.Image = My.Resources.Resources.magnifier
        Me.btnKeywordSearch.Location = New System.Drawing.Point(584, 8)
        Me.btnKeywordSearch.Name = "btnKeywordSearch"
        Me.btnKeywordSearch.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Button3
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
        Me.btnKeywordSearch.Size = New System.Drawing.Size(64, 25)
        Me.btnKeywordSearch.TabIndex = 20
        Me.btnKeywordSearch.Text = "찾기"
        Me.btnKeywordSearch.UseVisualStyleBackColor = False
        '
        'txtLoginName
        '
        Me.txtLoginName.BackColor = System.Drawing.Color.White
        Me.txtLoginName.ForeColor = System.Drawing.Color.Black
        Me.txtLoginName.Location = New System.Drawing.Point(440, 8)
        Me.txtLoginName.MaxLength = 40
        Me.txtLoginName.Name = "txtLoginName"
        Me.txtLoginName.SetBackColor = System.Drawing.Color.White
        Me.txtLoginName.SetBackColorChange = True
        Me.txtLoginName.SetEnterToTabTF = False
        Me.txtLoginName.SetForeColor = System.Drawing.Color.Black
        Me.txtLoginName.SetInputAutoComma = False
        Me.txtLoginName.SetInputDecimalPoint = False
        Me.txtLoginName.SetInputMinus = False
        Me.txtLoginName.SetInputNumber = False
        Me.txtLoginName.SetInputPlus = False
        Me.txtLoginName.Size = New System.Drawing.Size(136, 25)
        Me.txtLoginName.TabIndex = 19
        Me.txtLoginName.TextDefault = "이름"
        '
        'txtStaffCode
        '
        Me.txtStaffCode.BackColor = System.Drawing.Color.White
        Me.txtStaffCode.ForeColor = System.Drawing.Color.Black
        Me.txtStaffCode.Location = New System.Drawing.Point(296, 8)
        Me.txtStaffCode.MaxLength = 20
        Me.txtStaffCode.Name = "txtStaffCode"
        Me.txtStaffCode.SetBackColor = System.Drawing.Color.White
        Me.txtStaffCode.SetBackColorChange = True
        Me.txtStaffCode.SetEnterToTabTF = False
        Me.txtStaffCode.SetForeColor = System.Drawing.Color.Black
        Me.txtStaffCode.SetInputAutoComma = False
        Me.txtStaffCode.SetInputDecimalPoint = False
        Me.txtStaffCode.SetInputMinus = False
        Me.txtStaffCode.SetInputNumber = False
        Me.txtStaffCode.SetInputPlus = False
        Me.txtStaffCode.Size = New System.Drawing.Size(136, 25)
        Me.txtStaffCode.TabIndex = 18
        Me.txtStaffCode.TextDefault = "직원 코드"
        '
        'cboWorkTypeKey
        '
        Me.cboWorkTypeKey.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboWorkTypeKey.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboWorkTypeKey.fnSetDefaultTextColor = True
        Me.cboWorkTypeKey.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboWorkTypeKey.ItemHeight = 19
        Me.cboWorkTypeKey.Location = New System.Drawing.Point(152, 8)
        Me.cboWorkTypeKey.Name = "cboWorkTypeKey"
        Me.cboWorkTypeKey.Size = New System.Drawing.Size(136, 25)
        Me.cboWorkTypeKey.TabIndex = 17
        '
        'cboLoginGroupKey
        '
        Me.cboLoginGroupKey.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboLoginGroupKey.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboLoginGroupKey.fnSetDefaultTextColor = True
        Me.cboLoginGroupKey.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboLoginGroupKey.ItemHeight = 19
        Me.cboLoginGroupKey.Location = New System.Drawing.Point(8, 8)
        Me.cboLoginGroupKey.Name = "cboLoginGroupKey"
        Me.cboLoginGroupKey.Size = New System.Drawing.Size(136, 25)
        Me.cboLoginGroupKey.TabIndex = 9
        '
        'btnBaroErpLogin
        '
        Me.btnBaroErpLogin.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnBaroErpLogin.ForeColor = System.Drawing.Color.Black
        Me.btnBaroErpLogin.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnBaroErpLogin.Location = New System.Drawing.Point(712, 40)
        Me.btnBaroErpLogin.Name = "btnBaroErpLogin"
        Me.btnBaroErpLogin.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Button3
        Me.btnBaroErpLogin.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnBaroErpLogin.SetFlatColorNormal = System.Drawing.Color.White
        Me.btnBaroErpLogin.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnBaroErpLogin.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnBaroErpLogin.SetImageXGap = 0
        Me.btnBaroErpLogin.SetImageYGap = 0
        Me.btnBaroErpLogin.SetLeftRounding = True
        Me.btnBaroErpLogin.SetOnOff = True
        Me.btnBaroErpLogin.SetRightRounding = True
        Me.btnBaroErpLogin.SetSubTextMode = False
        Me.btnBaroErpLogin.SetXGap = 0
        Me.btnBaroErpLogin.SetYGap = 0
        Me.btnBaroErpLogin.Size = New System.Drawing.Size(136, 24)
        Me.btnBaroErpLogin.TabIndex = 78
        Me.btnBaroErpLogin.Text = "바로ERP 로그인"
        Me.btnBaroErpLogin.UseVisualStyleBackColor = True
        '
        'cboRemark
        '
        Me.cboRemark.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboRemark.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboRemark.Enabled = False
        Me.cboRemark.fnSetDefaultTextColor = False
        Me.cboRemark.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboRemark.ItemHeight = 19
        Me.cboRemark.Location = New System.Drawing.Point(856, 40)
        Me.cboRemark.Name = "cboRemark"
        Me.cboRemark.Size = New System.Drawing.Size(216, 25)
        Me.cboRemark.TabIndex = 81
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(600, 40)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 24)
        Me.Label1.TabIndex = 82
        Me.Label1.Text = "바로ERP"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmStaffPayAdd
        '
        Me.ClientSize = New System.Drawing.Size(1256, 640)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Sizable
        Me.MaximizeBox = True
        Me.MinimizeBox = True
        Me.Name = "frmStaffPayAdd"
        Me.Text = "급여 지급"
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RiverPanel4.ResumeLayout(False)
        Me.pnlSearchPanel.ResumeLayout(False)
        Me.pnlSearchPanel.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label14 As Label
    Friend WithEvents Label29 As Label
    Friend WithEvents dtpPayDate As DateTimePicker
    Friend WithEvents Label22 As Label
    Friend WithEvents txtPayYearMonth As RiverControl.RiverTextBox
    Friend WithEvents RcDottedLine3 As RiverControl.rcDottedLine
    Friend WithEvents DataGrid1 As DataGridView
    Friend WithEvents RiverPanel4 As RiverControl.RiverPanel
    Public WithEvents pnlSearchPanel As Panel
    Friend WithEvents cboLoginGroupKey As RiverControl.RiverCombo
    Friend WithEvents cboWorkTypeKey As RiverControl.RiverCombo
    Friend WithEvents txtStaffCode As RiverControl.RiverTextBox
    Friend WithEvents txtLoginName As RiverControl.RiverTextBox
    Friend WithEvents btnKeywordSearch As RiverControl.RiverButton
    Friend WithEvents btnBaroErpLogin As RiverControl.RiverButton
    Friend WithEvents Label1 As Label
    Friend WithEvents cboRemark As RiverControl.RiverCombo
End Class
