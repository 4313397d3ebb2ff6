<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmUserUsePlanUpgrade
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
        Me.txtPriceName = New System.Windows.Forms.Label()
        Me.txtCurrentDate = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.lvPricceTable = New RiverControl.RiverLsitView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader10 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader11 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader6 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cboPremiumPrice = New RiverControl.RiverCombo()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtPaymentMoney = New RiverControl.RiverTextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtLimitPriceName = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.cboPriceMemberLimit = New RiverControl.RiverCombo()
        Me.txtMonthPrice = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtMonthPriceAfter = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.rsUpgradeDiv = New RiverControl.rcSwitch()
        Me.txtPriceGuide = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.lvMemberLimit = New RiverControl.RiverLsitView()
        Me.ColumnHeader7 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader8 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader9 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader12 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader13 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader14 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader15 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader16 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.txtSelectPlan = New RiverControl.rcCommentLabel()
        Me.txtSelectLimit = New RiverControl.rcCommentLabel()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(543, 632)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(431, 632)
        Me.btnOk.Text = "다음"
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.txtSelectLimit)
        Me.pnlMain.Controls.Add(Me.txtSelectPlan)
        Me.pnlMain.Controls.Add(Me.lvMemberLimit)
        Me.pnlMain.Controls.Add(Me.Label11)
        Me.pnlMain.Controls.Add(Me.Label7)
        Me.pnlMain.Controls.Add(Me.txtPriceGuide)
        Me.pnlMain.Controls.Add(Me.rsUpgradeDiv)
        Me.pnlMain.Controls.Add(Me.Label13)
        Me.pnlMain.Controls.Add(Me.txtMonthPriceAfter)
        Me.pnlMain.Controls.Add(Me.Label12)
        Me.pnlMain.Controls.Add(Me.txtMonthPrice)
        Me.pnlMain.Controls.Add(Me.Label10)
        Me.pnlMain.Controls.Add(Me.cboPriceMemberLimit)
        Me.pnlMain.Controls.Add(Me.Label9)
        Me.pnlMain.Controls.Add(Me.txtLimitPriceName)
        Me.pnlMain.Controls.Add(Me.Label8)
        Me.pnlMain.Controls.Add(Me.Label5)
        Me.pnlMain.Controls.Add(Me.txtPaymentMoney)
        Me.pnlMain.Controls.Add(Me.Label6)
        Me.pnlMain.Controls.Add(Me.cboPremiumPrice)
        Me.pnlMain.Controls.Add(Me.Label4)
        Me.pnlMain.Controls.Add(Me.Label3)
        Me.pnlMain.Controls.Add(Me.Label1)
        Me.pnlMain.Controls.Add(Me.lvPricceTable)
        Me.pnlMain.Controls.Add(Me.txtPriceName)
        Me.pnlMain.Controls.Add(Me.txtCurrentDate)
        Me.pnlMain.Controls.Add(Me.Label2)
        Me.pnlMain.Controls.Add(Me.Label31)
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Size = New System.Drawing.Size(640, 616)
        '
        'txtPriceName
        '
        Me.txtPriceName.BackColor = System.Drawing.Color.Transparent
        Me.txtPriceName.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtPriceName.ForeColor = System.Drawing.Color.Black
        Me.txtPriceName.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtPriceName.Location = New System.Drawing.Point(120, 256)
        Me.txtPriceName.Name = "txtPriceName"
        Me.txtPriceName.Size = New System.Drawing.Size(216, 24)
        Me.txtPriceName.TabIndex = 4
        Me.txtPriceName.Text = "플랜"
        Me.txtPriceName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtCurrentDate
        '
        Me.txtCurrentDate.BackColor = System.Drawing.Color.Transparent
        Me.txtCurrentDate.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtCurrentDate.ForeColor = System.Drawing.Color.Black
        Me.txtCurrentDate.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtCurrentDate.Location = New System.Drawing.Point(120, 320)
        Me.txtCurrentDate.Name = "txtCurrentDate"
        Me.txtCurrentDate.Size = New System.Drawing.Size(216, 24)
        Me.txtCurrentDate.TabIndex = 8
        Me.txtCurrentDate.Text = "현재 기간"
        Me.txtCurrentDate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.ForeColor = System.Drawing.Color.DimGray
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Location = New System.Drawing.Point(8, 256)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(104, 24)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "플랜"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label31.ForeColor = System.Drawing.Color.DimGray
        Me.Label31.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label31.Location = New System.Drawing.Point(8, 320)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(104, 24)
        Me.Label31.TabIndex = 7
        Me.Label31.Text = "현재 기간"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label14.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label14.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label14.Location = New System.Drawing.Point(8, 224)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(488, 23)
        Me.Label14.TabIndex = 2
        Me.Label14.Text = "이용 플랜"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lvPricceTable
        '
        Me.lvPricceTable.AllowColumnReorder = True
        Me.lvPricceTable.AutoNoResult = False
        Me.lvPricceTable.AutoSort = True
        Me.lvPricceTable.AutoSortEndUpdate = True
        Me.lvPricceTable.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader10, Me.ColumnHeader11, Me.ColumnHeader4, Me.ColumnHeader5, Me.ColumnHeader6, Me.ColumnHeader3})
        Me.lvPricceTable.fnSetColumnSizeSaveTF = True
        Me.lvPricceTable.fnSetCopyTF = True
        Me.lvPricceTable.fnSetDelTF = True
        Me.lvPricceTable.fnUseFilterTF = False
        Me.lvPricceTable.FullRowSelect = True
        Me.lvPricceTable.GridLines = True
        Me.lvPricceTable.HideSelection = False
        Me.lvPricceTable.Location = New System.Drawing.Point(8, 40)
        Me.lvPricceTable.MultiSelect = False
        Me.lvPricceTable.Name = "lvPricceTable"
        Me.lvPricceTable.Scrollable = False
        Me.lvPricceTable.Size = New System.Drawing.Size(624, 120)
        Me.lvPricceTable.TabIndex = 1
        Me.lvPricceTable.UseCompatibleStateImageBehavior = False
        Me.lvPricceTable.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "플랜"
        Me.ColumnHeader1.Width = 100
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "월이용료"
        Me.ColumnHeader2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader2.Width = 90
        '
        'ColumnHeader10
        '
        Me.ColumnHeader10.Text = "알림톡"
        Me.ColumnHeader10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ColumnHeader11
        '
        Me.ColumnHeader11.Text = "친구톡"
        Me.ColumnHeader11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "SMS"
        Me.ColumnHeader4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "LMS"
        Me.ColumnHeader5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "MMS"
        Me.ColumnHeader6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "직원"
        Me.ColumnHeader3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(8, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(488, 23)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "플랜 안내"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label3.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(8, 392)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(488, 23)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "변경 플랜"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label4.ForeColor = System.Drawing.Color.DimGray
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.Location = New System.Drawing.Point(8, 456)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(104, 24)
        Me.Label4.TabIndex = 14
        Me.Label4.Text = "플랜"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboPremiumPrice
        '
        Me.cboPremiumPrice.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboPremiumPrice.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPremiumPrice.fnSetDefaultTextColor = True
        Me.cboPremiumPrice.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboPremiumPrice.ItemHeight = 19
        Me.cboPremiumPrice.Location = New System.Drawing.Point(120, 456)
        Me.cboPremiumPrice.Name = "cboPremiumPrice"
        Me.cboPremiumPrice.Size = New System.Drawing.Size(168, 25)
        Me.cboPremiumPrice.TabIndex = 15
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.DimGray
        Me.Label5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.Location = New System.Drawing.Point(296, 552)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(128, 24)
        Me.Label5.TabIndex = 22
        Me.Label5.Text = "*부가세 포함 금액"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPaymentMoney
        '
        Me.txtPaymentMoney.BackColor = System.Drawing.Color.White
        Me.txtPaymentMoney.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtPaymentMoney.ForeColor = System.Drawing.Color.OrangeRed
        Me.txtPaymentMoney.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtPaymentMoney.Location = New System.Drawing.Point(120, 552)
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
        Me.txtPaymentMoney.Size = New System.Drawing.Size(168, 25)
        Me.txtPaymentMoney.TabIndex = 21
        Me.txtPaymentMoney.TabStop = False
        Me.txtPaymentMoney.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtPaymentMoney.TextDefault = ""
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label6.ForeColor = System.Drawing.Color.DimGray
        Me.Label6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label6.Location = New System.Drawing.Point(8, 552)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(104, 24)
        Me.Label6.TabIndex = 20
        Me.Label6.Text = "결제할 금액"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtLimitPriceName
        '
        Me.txtLimitPriceName.BackColor = System.Drawing.Color.Transparent
        Me.txtLimitPriceName.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtLimitPriceName.ForeColor = System.Drawing.Color.Black
        Me.txtLimitPriceName.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtLimitPriceName.Location = New System.Drawing.Point(120, 288)
        Me.txtLimitPriceName.Name = "txtLimitPriceName"
        Me.txtLimitPriceName.Size = New System.Drawing.Size(216, 24)
        Me.txtLimitPriceName.TabIndex = 6
        Me.txtLimitPriceName.Text = "회원 제한"
        Me.txtLimitPriceName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label8.ForeColor = System.Drawing.Color.DimGray
        Me.Label8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label8.Location = New System.Drawing.Point(8, 288)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(104, 24)
        Me.Label8.TabIndex = 5
        Me.Label8.Text = "회원 제한"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label9.ForeColor = System.Drawing.Color.DimGray
        Me.Label9.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label9.Location = New System.Drawing.Point(8, 488)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(104, 24)
        Me.Label9.TabIndex = 16
        Me.Label9.Text = "회원 제한"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboPriceMemberLimit
        '
        Me.cboPriceMemberLimit.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboPriceMemberLimit.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPriceMemberLimit.fnSetDefaultTextColor = True
        Me.cboPriceMemberLimit.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboPriceMemberLimit.ItemHeight = 19
        Me.cboPriceMemberLimit.Location = New System.Drawing.Point(120, 488)
        Me.cboPriceMemberLimit.Name = "cboPriceMemberLimit"
        Me.cboPriceMemberLimit.Size = New System.Drawing.Size(168, 25)
        Me.cboPriceMemberLimit.TabIndex = 17
        '
        'txtMonthPrice
        '
        Me.txtMonthPrice.BackColor = System.Drawing.Color.Transparent
        Me.txtMonthPrice.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtMonthPrice.ForeColor = System.Drawing.Color.Black
        Me.txtMonthPrice.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtMonthPrice.Location = New System.Drawing.Point(120, 352)
        Me.txtMonthPrice.Name = "txtMonthPrice"
        Me.txtMonthPrice.Size = New System.Drawing.Size(128, 24)
        Me.txtMonthPrice.TabIndex = 10
        Me.txtMonthPrice.Text = "현재 기간"
        Me.txtMonthPrice.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label10.ForeColor = System.Drawing.Color.DimGray
        Me.Label10.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label10.Location = New System.Drawing.Point(8, 352)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(104, 24)
        Me.Label10.TabIndex = 9
        Me.Label10.Text = "현재 이용료"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMonthPriceAfter
        '
        Me.txtMonthPriceAfter.BackColor = System.Drawing.Color.Transparent
        Me.txtMonthPriceAfter.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtMonthPriceAfter.ForeColor = System.Drawing.Color.Black
        Me.txtMonthPriceAfter.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtMonthPriceAfter.Location = New System.Drawing.Point(120, 520)
        Me.txtMonthPriceAfter.Name = "txtMonthPriceAfter"
        Me.txtMonthPriceAfter.Size = New System.Drawing.Size(512, 24)
        Me.txtMonthPriceAfter.TabIndex = 19
        Me.txtMonthPriceAfter.Text = "변경 이용료"
        Me.txtMonthPriceAfter.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label12.ForeColor = System.Drawing.Color.DimGray
        Me.Label12.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label12.Location = New System.Drawing.Point(8, 520)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(104, 24)
        Me.Label12.TabIndex = 18
        Me.Label12.Text = "변경 이용료"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label13.ForeColor = System.Drawing.Color.DimGray
        Me.Label13.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label13.Location = New System.Drawing.Point(8, 424)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(104, 24)
        Me.Label13.TabIndex = 12
        Me.Label13.Text = "구분"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'rsUpgradeDiv
        '
        Me.rsUpgradeDiv.BackColor = System.Drawing.Color.Transparent
        Me.rsUpgradeDiv.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.rsUpgradeDiv.Checked = True
        Me.rsUpgradeDiv.fn3rdStatus = False
        Me.rsUpgradeDiv.fnChecked = True
        Me.rsUpgradeDiv.fnSelected = RiverControl.rcSwitchValues.[On]
        Me.rsUpgradeDiv.fnSet3rdText = "Center"
        Me.rsUpgradeDiv.fnSet3rdValue = "1"
        Me.rsUpgradeDiv.fnSetOffText = "회원 제한"
        Me.rsUpgradeDiv.fnSetOffValue = "2"
        Me.rsUpgradeDiv.fnSetOnText = "이용 플랜"
        Me.rsUpgradeDiv.fnSetOnValue = "0"
        Me.rsUpgradeDiv.Location = New System.Drawing.Point(120, 424)
        Me.rsUpgradeDiv.Name = "rsUpgradeDiv"
        Me.rsUpgradeDiv.Selected = RiverControl.rcSwitchValues.[On]
        Me.rsUpgradeDiv.Size = New System.Drawing.Size(168, 24)
        Me.rsUpgradeDiv.TabIndex = 13
        '
        'txtPriceGuide
        '
        Me.txtPriceGuide.BackColor = System.Drawing.Color.Transparent
        Me.txtPriceGuide.Font = New System.Drawing.Font("맑은 고딕", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtPriceGuide.ForeColor = System.Drawing.Color.SteelBlue
        Me.txtPriceGuide.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtPriceGuide.Location = New System.Drawing.Point(120, 584)
        Me.txtPriceGuide.Name = "txtPriceGuide"
        Me.txtPriceGuide.Size = New System.Drawing.Size(512, 24)
        Me.txtPriceGuide.TabIndex = 23
        Me.txtPriceGuide.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Gray
        Me.Label7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label7.Location = New System.Drawing.Point(8, 160)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(624, 24)
        Me.Label7.TabIndex = 24
        Me.Label7.Text = "*부가세(VAT) 포함 금액입니다."
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Gray
        Me.Label11.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label11.Location = New System.Drawing.Point(8, 184)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(624, 24)
        Me.Label11.TabIndex = 25
        Me.Label11.Text = "*메시지 발송은 충전 후 사용한 건당 금액이 차감됩니다."
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lvMemberLimit
        '
        Me.lvMemberLimit.AllowColumnReorder = True
        Me.lvMemberLimit.AutoNoResult = False
        Me.lvMemberLimit.AutoSort = True
        Me.lvMemberLimit.AutoSortEndUpdate = True
        Me.lvMemberLimit.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader7, Me.ColumnHeader8, Me.ColumnHeader9, Me.ColumnHeader12, Me.ColumnHeader13, Me.ColumnHeader14, Me.ColumnHeader15, Me.ColumnHeader16})
        Me.lvMemberLimit.fnSetColumnSizeSaveTF = True
        Me.lvMemberLimit.fnSetCopyTF = True
        Me.lvMemberLimit.fnSetDelTF = True
        Me.lvMemberLimit.fnUseFilterTF = False
        Me.lvMemberLimit.FullRowSelect = True
        Me.lvMemberLimit.GridLines = True
        Me.lvMemberLimit.HideSelection = False
        Me.lvMemberLimit.Location = New System.Drawing.Point(8, 40)
        Me.lvMemberLimit.MultiSelect = False
        Me.lvMemberLimit.Name = "lvMemberLimit"
        Me.lvMemberLimit.Scrollable = False
        Me.lvMemberLimit.Size = New System.Drawing.Size(624, 120)
        Me.lvMemberLimit.TabIndex = 26
        Me.lvMemberLimit.UseCompatibleStateImageBehavior = False
        Me.lvMemberLimit.View = System.Windows.Forms.View.Details
        Me.lvMemberLimit.Visible = False
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = "회원제한"
        Me.ColumnHeader7.Width = 100
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Text = "1단계"
        Me.ColumnHeader8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader8.Width = 70
        '
        'ColumnHeader9
        '
        Me.ColumnHeader9.Text = "2단계"
        Me.ColumnHeader9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader9.Width = 70
        '
        'ColumnHeader12
        '
        Me.ColumnHeader12.Text = "3단계"
        Me.ColumnHeader12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader12.Width = 70
        '
        'ColumnHeader13
        '
        Me.ColumnHeader13.Text = "4단계"
        Me.ColumnHeader13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader13.Width = 70
        '
        'ColumnHeader14
        '
        Me.ColumnHeader14.Text = "5단계"
        Me.ColumnHeader14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader14.Width = 70
        '
        'ColumnHeader15
        '
        Me.ColumnHeader15.Text = "6단계"
        Me.ColumnHeader15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader15.Width = 70
        '
        'ColumnHeader16
        '
        Me.ColumnHeader16.Text = "7단계"
        Me.ColumnHeader16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader16.Width = 70
        '
        'txtSelectPlan
        '
        Me.txtSelectPlan.BackColor = System.Drawing.Color.Transparent
        Me.txtSelectPlan.fnSetText = "변경할 플랜을 선택해 주세요."
        Me.txtSelectPlan.Location = New System.Drawing.Point(296, 456)
        Me.txtSelectPlan.Name = "txtSelectPlan"
        Me.txtSelectPlan.Size = New System.Drawing.Size(336, 24)
        Me.txtSelectPlan.TabIndex = 27
        Me.txtSelectPlan.Visible = False
        '
        'txtSelectLimit
        '
        Me.txtSelectLimit.BackColor = System.Drawing.Color.Transparent
        Me.txtSelectLimit.fnSetText = "변경할 단계를 선택해 주세요."
        Me.txtSelectLimit.Location = New System.Drawing.Point(296, 488)
        Me.txtSelectLimit.Name = "txtSelectLimit"
        Me.txtSelectLimit.Size = New System.Drawing.Size(336, 24)
        Me.txtSelectLimit.TabIndex = 28
        Me.txtSelectLimit.Visible = False
        '
        'frmUserUsePlanUpgrade
        '
        Me.ClientSize = New System.Drawing.Size(655, 672)
        Me.Name = "frmUserUsePlanUpgrade"
        Me.Text = "플랜 변경"
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents lvPricceTable As RiverControl.RiverLsitView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader10 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader11 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader6 As System.Windows.Forms.ColumnHeader
    Friend WithEvents txtPriceName As System.Windows.Forms.Label
    Friend WithEvents txtCurrentDate As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cboPremiumPrice As RiverControl.RiverCombo
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtPaymentMoney As RiverControl.RiverTextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents cboPriceMemberLimit As RiverControl.RiverCombo
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtLimitPriceName As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents rsUpgradeDiv As RiverControl.rcSwitch
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtMonthPriceAfter As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtMonthPrice As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents txtPriceGuide As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents lvMemberLimit As RiverControl.RiverLsitView
    Friend WithEvents ColumnHeader7 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader8 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader9 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader12 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader13 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader14 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader15 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader16 As System.Windows.Forms.ColumnHeader
    Friend WithEvents txtSelectLimit As RiverControl.rcCommentLabel
    Friend WithEvents txtSelectPlan As RiverControl.rcCommentLabel
End Class
