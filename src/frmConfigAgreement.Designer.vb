<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmConfigAgreement
    Inherits frm00ShowDialog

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmConfigAgreement))
        Me.imgConfigType = New System.Windows.Forms.ImageList(Me.components)
        Me.lvConfig = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.pnlAgreement = New RiverControl.RiverPanel()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.chkUseDefaultTF = New RiverControl.rcCheckBox()
        Me.txtAgreement = New RiverControl.RiverTextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txtPolicy = New RiverControl.RiverTextBox()
        Me.pnlPolicy = New RiverControl.RiverPanel()
        Me.RcCommentLabel1 = New RiverControl.rcCommentLabel()
        Me.RcDottedLine1 = New RiverControl.rcDottedLine()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.chkPrivacyDefaultTF = New RiverControl.rcCheckBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.dtpUpdateDate = New System.Windows.Forms.DateTimePicker()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtPrivacyPeriod = New RiverControl.RiverTextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtPrivacyPurpose = New RiverControl.RiverTextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtPrivacyItem = New RiverControl.RiverTextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.pnlExtraAgree = New RiverControl.RiverPanel()
        Me.chkUseExtraTF = New RiverControl.rcCheckBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txtExtraAgreeContents = New RiverControl.RiverTextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.txtExtraAgreeTitle = New RiverControl.RiverTextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlAgreement.SuspendLayout()
        Me.pnlPolicy.SuspendLayout()
        Me.pnlExtraAgree.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(800, 512)
        Me.btnCancel.TabIndex = 4
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(688, 512)
        Me.btnOk.TabIndex = 3
        '
        'pnlMain
        '
        Me.pnlMain.Location = New System.Drawing.Point(80, 520)
        Me.pnlMain.Size = New System.Drawing.Size(576, 24)
        Me.pnlMain.TabIndex = 5
        Me.pnlMain.Visible = False
        '
        'imgConfigType
        '
        Me.imgConfigType.ImageStream = CType(resources.GetObject("imgConfigType.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgConfigType.TransparentColor = System.Drawing.Color.Transparent
        Me.imgConfigType.Images.SetKeyName(0, "default_1arrow.png")
        '
        'lvConfig
        '
        Me.lvConfig.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1})
        Me.lvConfig.FullRowSelect = True
        Me.lvConfig.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.lvConfig.HideSelection = False
        Me.lvConfig.Location = New System.Drawing.Point(8, 8)
        Me.lvConfig.MultiSelect = False
        Me.lvConfig.Name = "lvConfig"
        Me.lvConfig.Size = New System.Drawing.Size(192, 496)
        Me.lvConfig.SmallImageList = Me.imgConfigType
        Me.lvConfig.TabIndex = 0
        Me.lvConfig.UseCompatibleStateImageBehavior = False
        Me.lvConfig.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "설정"
        Me.ColumnHeader1.Width = 144
        '
        'pnlAgreement
        '
        Me.pnlAgreement.Controls.Add(Me.Label10)
        Me.pnlAgreement.Controls.Add(Me.Label9)
        Me.pnlAgreement.Controls.Add(Me.chkUseDefaultTF)
        Me.pnlAgreement.Controls.Add(Me.txtAgreement)
        Me.pnlAgreement.Controls.Add(Me.Label12)
        Me.pnlAgreement.Controls.Add(Me.Label15)
        Me.pnlAgreement.fnSetDiameter = 0
        Me.pnlAgreement.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.pnlAgreement.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.pnlAgreement.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.pnlAgreement.Location = New System.Drawing.Point(208, 8)
        Me.pnlAgreement.Name = "pnlAgreement"
        Me.pnlAgreement.Size = New System.Drawing.Size(696, 496)
        Me.pnlAgreement.TabIndex = 49
        Me.pnlAgreement.Visible = False
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label10.ForeColor = System.Drawing.Color.DimGray
        Me.Label10.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label10.Location = New System.Drawing.Point(8, 96)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(112, 24)
        Me.Label10.TabIndex = 26
        Me.Label10.Text = "이용약관"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label9.ForeColor = System.Drawing.Color.DimGray
        Me.Label9.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label9.Location = New System.Drawing.Point(8, 64)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(112, 24)
        Me.Label9.TabIndex = 25
        Me.Label9.Text = "개별수정"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkUseDefaultTF
        '
        Me.chkUseDefaultTF.BackColor = System.Drawing.Color.Transparent
        Me.chkUseDefaultTF.Checked = True
        Me.chkUseDefaultTF.EventEnabled = True
        Me.chkUseDefaultTF.fnGetText = "기본값 사용"
        Me.chkUseDefaultTF.Location = New System.Drawing.Point(128, 65)
        Me.chkUseDefaultTF.Name = "chkUseDefaultTF"
        Me.chkUseDefaultTF.Size = New System.Drawing.Size(150, 23)
        Me.chkUseDefaultTF.TabIndex = 24
        '
        'txtAgreement
        '
        Me.txtAgreement.AcceptsReturn = True
        Me.txtAgreement.BackColor = System.Drawing.Color.White
        Me.txtAgreement.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtAgreement.ForeColor = System.Drawing.Color.Black
        Me.txtAgreement.Location = New System.Drawing.Point(128, 96)
        Me.txtAgreement.MaxLength = 4000
        Me.txtAgreement.Multiline = True
        Me.txtAgreement.Name = "txtAgreement"
        Me.txtAgreement.ReadOnly = True
        Me.txtAgreement.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtAgreement.SetBackColor = System.Drawing.Color.White
        Me.txtAgreement.SetBackColorChange = True
        Me.txtAgreement.SetEnterToTabTF = False
        Me.txtAgreement.SetForeColor = System.Drawing.Color.Black
        Me.txtAgreement.SetInputAutoComma = True
        Me.txtAgreement.SetInputDecimalPoint = False
        Me.txtAgreement.SetInputMinus = False
        Me.txtAgreement.SetInputNumber = False
        Me.txtAgreement.SetInputPlus = False
        Me.txtAgreement.Size = New System.Drawing.Size(560, 392)
        Me.txtAgreement.TabIndex = 22
        Me.txtAgreement.TextDefault = ""
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.Label12.ForeColor = System.Drawing.Color.DimGray
        Me.Label12.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label12.Location = New System.Drawing.Point(8, 32)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(680, 23)
        Me.Label12.TabIndex = 2
        Me.Label12.Text = "비타민CRM 카다로그, 포인트, 외부예약 등을 통한 회원 정보 수집시 표시되는 약관 정보입니다."
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label15.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label15.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label15.Location = New System.Drawing.Point(8, 8)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(680, 23)
        Me.Label15.TabIndex = 1
        Me.Label15.Text = "이용 약관"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPolicy
        '
        Me.txtPolicy.AcceptsReturn = True
        Me.txtPolicy.BackColor = System.Drawing.Color.White
        Me.txtPolicy.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtPolicy.ForeColor = System.Drawing.Color.Black
        Me.txtPolicy.Location = New System.Drawing.Point(128, 304)
        Me.txtPolicy.MaxLength = 4000
        Me.txtPolicy.Multiline = True
        Me.txtPolicy.Name = "txtPolicy"
        Me.txtPolicy.ReadOnly = True
        Me.txtPolicy.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtPolicy.SetBackColor = System.Drawing.Color.White
        Me.txtPolicy.SetBackColorChange = True
        Me.txtPolicy.SetEnterToTabTF = False
        Me.txtPolicy.SetForeColor = System.Drawing.Color.Black
        Me.txtPolicy.SetInputAutoComma = True
        Me.txtPolicy.SetInputDecimalPoint = False
        Me.txtPolicy.SetInputMinus = False
        Me.txtPolicy.SetInputNumber = False
        Me.txtPolicy.SetInputPlus = False
        Me.txtPolicy.Size = New System.Drawing.Size(560, 152)
        Me.txtPolicy.TabIndex = 3
        Me.txtPolicy.TextDefault = ""
        '
        'pnlPolicy
        '
        Me.pnlPolicy.Controls.Add(Me.RcCommentLabel1)
        Me.pnlPolicy.Controls.Add(Me.RcDottedLine1)
        Me.pnlPolicy.Controls.Add(Me.Label8)
        Me.pnlPolicy.Controls.Add(Me.chkPrivacyDefaultTF)
        Me.pnlPolicy.Controls.Add(Me.Label2)
        Me.pnlPolicy.Controls.Add(Me.dtpUpdateDate)
        Me.pnlPolicy.Controls.Add(Me.Label7)
        Me.pnlPolicy.Controls.Add(Me.Label6)
        Me.pnlPolicy.Controls.Add(Me.txtPrivacyPeriod)
        Me.pnlPolicy.Controls.Add(Me.Label4)
        Me.pnlPolicy.Controls.Add(Me.txtPrivacyPurpose)
        Me.pnlPolicy.Controls.Add(Me.Label3)
        Me.pnlPolicy.Controls.Add(Me.txtPrivacyItem)
        Me.pnlPolicy.Controls.Add(Me.Label1)
        Me.pnlPolicy.Controls.Add(Me.Label5)
        Me.pnlPolicy.Controls.Add(Me.txtPolicy)
        Me.pnlPolicy.fnSetDiameter = 0
        Me.pnlPolicy.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.pnlPolicy.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.pnlPolicy.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.pnlPolicy.Location = New System.Drawing.Point(208, 8)
        Me.pnlPolicy.Name = "pnlPolicy"
        Me.pnlPolicy.Size = New System.Drawing.Size(696, 496)
        Me.pnlPolicy.TabIndex = 2
        Me.pnlPolicy.Visible = False
        '
        'RcCommentLabel1
        '
        Me.RcCommentLabel1.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel1.fnSetText = "위 수집항목, 목적, 보유기간을 수정하면 개인정보처리방침에 반영됩니다."
        Me.RcCommentLabel1.Location = New System.Drawing.Point(128, 464)
        Me.RcCommentLabel1.Name = "RcCommentLabel1"
        Me.RcCommentLabel1.Size = New System.Drawing.Size(560, 24)
        Me.RcCommentLabel1.TabIndex = 16
        '
        'RcDottedLine1
        '
        Me.RcDottedLine1.BackColor = System.Drawing.Color.Transparent
        Me.RcDottedLine1.BackgroundImage = CType(resources.GetObject("RcDottedLine1.BackgroundImage"), System.Drawing.Image)
        Me.RcDottedLine1.Location = New System.Drawing.Point(8, 288)
        Me.RcDottedLine1.Name = "RcDottedLine1"
        Me.RcDottedLine1.Size = New System.Drawing.Size(680, 9)
        Me.RcDottedLine1.TabIndex = 15
        Me.RcDottedLine1.TabStop = False
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label8.ForeColor = System.Drawing.Color.DimGray
        Me.Label8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label8.Location = New System.Drawing.Point(8, 304)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(112, 24)
        Me.Label8.TabIndex = 14
        Me.Label8.Text = "개인정보처리방침"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkPrivacyDefaultTF
        '
        Me.chkPrivacyDefaultTF.BackColor = System.Drawing.Color.Transparent
        Me.chkPrivacyDefaultTF.Checked = True
        Me.chkPrivacyDefaultTF.EventEnabled = True
        Me.chkPrivacyDefaultTF.fnGetText = "기본값 사용"
        Me.chkPrivacyDefaultTF.Location = New System.Drawing.Point(128, 64)
        Me.chkPrivacyDefaultTF.Name = "chkPrivacyDefaultTF"
        Me.chkPrivacyDefaultTF.Size = New System.Drawing.Size(150, 23)
        Me.chkPrivacyDefaultTF.TabIndex = 13
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.ForeColor = System.Drawing.Color.DimGray
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Location = New System.Drawing.Point(8, 64)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(112, 24)
        Me.Label2.TabIndex = 12
        Me.Label2.Text = "개별수정"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'dtpUpdateDate
        '
        Me.dtpUpdateDate.CustomFormat = "yyyy-MM-dd"
        Me.dtpUpdateDate.Enabled = False
        Me.dtpUpdateDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpUpdateDate.Location = New System.Drawing.Point(128, 256)
        Me.dtpUpdateDate.Name = "dtpUpdateDate"
        Me.dtpUpdateDate.Size = New System.Drawing.Size(128, 25)
        Me.dtpUpdateDate.TabIndex = 11
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label7.ForeColor = System.Drawing.Color.DimGray
        Me.Label7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label7.Location = New System.Drawing.Point(8, 256)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(112, 24)
        Me.Label7.TabIndex = 10
        Me.Label7.Text = "최종 수정"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label6.ForeColor = System.Drawing.Color.DimGray
        Me.Label6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label6.Location = New System.Drawing.Point(8, 192)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(112, 24)
        Me.Label6.TabIndex = 8
        Me.Label6.Text = "보유기간"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPrivacyPeriod
        '
        Me.txtPrivacyPeriod.AcceptsReturn = True
        Me.txtPrivacyPeriod.BackColor = System.Drawing.Color.White
        Me.txtPrivacyPeriod.Enabled = False
        Me.txtPrivacyPeriod.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtPrivacyPeriod.ForeColor = System.Drawing.Color.Black
        Me.txtPrivacyPeriod.Location = New System.Drawing.Point(128, 192)
        Me.txtPrivacyPeriod.MaxLength = 200
        Me.txtPrivacyPeriod.Multiline = True
        Me.txtPrivacyPeriod.Name = "txtPrivacyPeriod"
        Me.txtPrivacyPeriod.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtPrivacyPeriod.SetBackColor = System.Drawing.Color.White
        Me.txtPrivacyPeriod.SetBackColorChange = True
        Me.txtPrivacyPeriod.SetEnterToTabTF = False
        Me.txtPrivacyPeriod.SetForeColor = System.Drawing.Color.Black
        Me.txtPrivacyPeriod.SetInputAutoComma = True
        Me.txtPrivacyPeriod.SetInputDecimalPoint = False
        Me.txtPrivacyPeriod.SetInputMinus = False
        Me.txtPrivacyPeriod.SetInputNumber = False
        Me.txtPrivacyPeriod.SetInputPlus = False
        Me.txtPrivacyPeriod.Size = New System.Drawing.Size(560, 56)
        Me.txtPrivacyPeriod.TabIndex = 9
        Me.txtPrivacyPeriod.TextDefault = ""
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label4.ForeColor = System.Drawing.Color.DimGray
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.Location = New System.Drawing.Point(8, 128)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(112, 24)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "수집목적"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPrivacyPurpose
        '
        Me.txtPrivacyPurpose.AcceptsReturn = True
        Me.txtPrivacyPurpose.BackColor = System.Drawing.Color.White
        Me.txtPrivacyPurpose.Enabled = False
        Me.txtPrivacyPurpose.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtPrivacyPurpose.ForeColor = System.Drawing.Color.Black
        Me.txtPrivacyPurpose.Location = New System.Drawing.Point(128, 128)
        Me.txtPrivacyPurpose.MaxLength = 200
        Me.txtPrivacyPurpose.Multiline = True
        Me.txtPrivacyPurpose.Name = "txtPrivacyPurpose"
        Me.txtPrivacyPurpose.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtPrivacyPurpose.SetBackColor = System.Drawing.Color.White
        Me.txtPrivacyPurpose.SetBackColorChange = True
        Me.txtPrivacyPurpose.SetEnterToTabTF = False
        Me.txtPrivacyPurpose.SetForeColor = System.Drawing.Color.Black
        Me.txtPrivacyPurpose.SetInputAutoComma = True
        Me.txtPrivacyPurpose.SetInputDecimalPoint = False
        Me.txtPrivacyPurpose.SetInputMinus = False
        Me.txtPrivacyPurpose.SetInputNumber = False
        Me.txtPrivacyPurpose.SetInputPlus = False
        Me.txtPrivacyPurpose.Size = New System.Drawing.Size(560, 56)
        Me.txtPrivacyPurpose.TabIndex = 7
        Me.txtPrivacyPurpose.TextDefault = ""
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label3.ForeColor = System.Drawing.Color.DimGray
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(8, 96)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(112, 24)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "수집항목"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPrivacyItem
        '
        Me.txtPrivacyItem.BackColor = System.Drawing.Color.White
        Me.txtPrivacyItem.Enabled = False
        Me.txtPrivacyItem.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtPrivacyItem.ForeColor = System.Drawing.Color.Black
        Me.txtPrivacyItem.Location = New System.Drawing.Point(128, 96)
        Me.txtPrivacyItem.MaxLength = 200
        Me.txtPrivacyItem.Name = "txtPrivacyItem"
        Me.txtPrivacyItem.SetBackColor = System.Drawing.Color.White
        Me.txtPrivacyItem.SetBackColorChange = True
        Me.txtPrivacyItem.SetEnterToTabTF = False
        Me.txtPrivacyItem.SetForeColor = System.Drawing.Color.Black
        Me.txtPrivacyItem.SetInputAutoComma = True
        Me.txtPrivacyItem.SetInputDecimalPoint = False
        Me.txtPrivacyItem.SetInputMinus = False
        Me.txtPrivacyItem.SetInputNumber = False
        Me.txtPrivacyItem.SetInputPlus = False
        Me.txtPrivacyItem.Size = New System.Drawing.Size(560, 25)
        Me.txtPrivacyItem.TabIndex = 5
        Me.txtPrivacyItem.TextDefault = ""
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(8, 32)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(680, 23)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "비타민CRM 카다로그, 포인트, 외부예약 등을 통한 회원 정보 수집시 표시되는 개인정보처리방침입니다."
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label5.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.Location = New System.Drawing.Point(8, 8)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(680, 23)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "개인정보처리방침"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlExtraAgree
        '
        Me.pnlExtraAgree.Controls.Add(Me.chkUseExtraTF)
        Me.pnlExtraAgree.Controls.Add(Me.Label13)
        Me.pnlExtraAgree.Controls.Add(Me.Label17)
        Me.pnlExtraAgree.Controls.Add(Me.txtExtraAgreeContents)
        Me.pnlExtraAgree.Controls.Add(Me.Label18)
        Me.pnlExtraAgree.Controls.Add(Me.txtExtraAgreeTitle)
        Me.pnlExtraAgree.Controls.Add(Me.Label19)
        Me.pnlExtraAgree.Controls.Add(Me.Label20)
        Me.pnlExtraAgree.fnSetDiameter = 0
        Me.pnlExtraAgree.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.pnlExtraAgree.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.pnlExtraAgree.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.pnlExtraAgree.Location = New System.Drawing.Point(208, 8)
        Me.pnlExtraAgree.Name = "pnlExtraAgree"
        Me.pnlExtraAgree.Size = New System.Drawing.Size(696, 496)
        Me.pnlExtraAgree.TabIndex = 50
        Me.pnlExtraAgree.Visible = False
        '
        'chkUseExtraTF
        '
        Me.chkUseExtraTF.BackColor = System.Drawing.Color.Transparent
        Me.chkUseExtraTF.Checked = True
        Me.chkUseExtraTF.EventEnabled = True
        Me.chkUseExtraTF.fnGetText = "사용"
        Me.chkUseExtraTF.Location = New System.Drawing.Point(128, 64)
        Me.chkUseExtraTF.Name = "chkUseExtraTF"
        Me.chkUseExtraTF.Size = New System.Drawing.Size(150, 23)
        Me.chkUseExtraTF.TabIndex = 13
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label13.ForeColor = System.Drawing.Color.DimGray
        Me.Label13.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label13.Location = New System.Drawing.Point(8, 64)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(112, 24)
        Me.Label13.TabIndex = 12
        Me.Label13.Text = "개별 동의문"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label17.ForeColor = System.Drawing.Color.DimGray
        Me.Label17.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label17.Location = New System.Drawing.Point(8, 128)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(112, 24)
        Me.Label17.TabIndex = 6
        Me.Label17.Text = "동의문 내용"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtExtraAgreeContents
        '
        Me.txtExtraAgreeContents.AcceptsReturn = True
        Me.txtExtraAgreeContents.BackColor = System.Drawing.Color.White
        Me.txtExtraAgreeContents.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtExtraAgreeContents.ForeColor = System.Drawing.Color.Black
        Me.txtExtraAgreeContents.Location = New System.Drawing.Point(128, 128)
        Me.txtExtraAgreeContents.MaxLength = 2000
        Me.txtExtraAgreeContents.Multiline = True
        Me.txtExtraAgreeContents.Name = "txtExtraAgreeContents"
        Me.txtExtraAgreeContents.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtExtraAgreeContents.SetBackColor = System.Drawing.Color.White
        Me.txtExtraAgreeContents.SetBackColorChange = True
        Me.txtExtraAgreeContents.SetEnterToTabTF = False
        Me.txtExtraAgreeContents.SetForeColor = System.Drawing.Color.Black
        Me.txtExtraAgreeContents.SetInputAutoComma = True
        Me.txtExtraAgreeContents.SetInputDecimalPoint = False
        Me.txtExtraAgreeContents.SetInputMinus = False
        Me.txtExtraAgreeContents.SetInputNumber = False
        Me.txtExtraAgreeContents.SetInputPlus = False
        Me.txtExtraAgreeContents.Size = New System.Drawing.Size(560, 360)
        Me.txtExtraAgreeContents.TabIndex = 7
        Me.txtExtraAgreeContents.TextDefault = ""
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label18.ForeColor = System.Drawing.Color.DimGray
        Me.Label18.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label18.Location = New System.Drawing.Point(8, 96)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(112, 24)
        Me.Label18.TabIndex = 4
        Me.Label18.Text = "동의문 제목"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtExtraAgreeTitle
        '
        Me.txtExtraAgreeTitle.BackColor = System.Drawing.Color.White
        Me.txtExtraAgreeTitle.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtExtraAgreeTitle.ForeColor = System.Drawing.Color.Black
        Me.txtExtraAgreeTitle.Location = New System.Drawing.Point(128, 96)
        Me.txtExtraAgreeTitle.MaxLength = 200
        Me.txtExtraAgreeTitle.Name = "txtExtraAgreeTitle"
        Me.txtExtraAgreeTitle.SetBackColor = System.Drawing.Color.White
        Me.txtExtraAgreeTitle.SetBackColorChange = True
        Me.txtExtraAgreeTitle.SetEnterToTabTF = False
        Me.txtExtraAgreeTitle.SetForeColor = System.Drawing.Color.Black
        Me.txtExtraAgreeTitle.SetInputAutoComma = True
        Me.txtExtraAgreeTitle.SetInputDecimalPoint = False
        Me.txtExtraAgreeTitle.SetInputMinus = False
        Me.txtExtraAgreeTitle.SetInputNumber = False
        Me.txtExtraAgreeTitle.SetInputPlus = False
        Me.txtExtraAgreeTitle.Size = New System.Drawing.Size(560, 25)
        Me.txtExtraAgreeTitle.TabIndex = 5
        Me.txtExtraAgreeTitle.TextDefault = ""
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.Label19.ForeColor = System.Drawing.Color.DimGray
        Me.Label19.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label19.Location = New System.Drawing.Point(8, 32)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(680, 23)
        Me.Label19.TabIndex = 1
        Me.Label19.Text = "기본 약관 외에 사용자가 별도의 특별 동의문을 만들어 동의를 받을 수 있습니다."
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label20.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label20.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label20.Location = New System.Drawing.Point(8, 8)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(680, 23)
        Me.Label20.TabIndex = 0
        Me.Label20.Text = "사용자정의동의문"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmConfigAgreement
        '
        Me.ClientSize = New System.Drawing.Size(912, 552)
        Me.Controls.Add(Me.lvConfig)
        Me.Controls.Add(Me.pnlPolicy)
        Me.Controls.Add(Me.pnlAgreement)
        Me.Controls.Add(Me.pnlExtraAgree)
        Me.Name = "frmConfigAgreement"
        Me.Text = "이용약관 설정"
        Me.Controls.SetChildIndex(Me.pnlExtraAgree, 0)
        Me.Controls.SetChildIndex(Me.pnlAgreement, 0)
        Me.Controls.SetChildIndex(Me.pnlPolicy, 0)
        Me.Controls.SetChildIndex(Me.pnlMain, 0)
        Me.Controls.SetChildIndex(Me.btnOk, 0)
        Me.Controls.SetChildIndex(Me.btnCancel, 0)
        Me.Controls.SetChildIndex(Me.lvConfig, 0)
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlAgreement.ResumeLayout(False)
        Me.pnlAgreement.PerformLayout()
        Me.pnlPolicy.ResumeLayout(False)
        Me.pnlPolicy.PerformLayout()
        Me.pnlExtraAgree.ResumeLayout(False)
        Me.pnlExtraAgree.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents imgConfigType As ImageList
    Friend WithEvents lvConfig As ListView
    Friend WithEvents ColumnHeader1 As ColumnHeader
    Friend WithEvents pnlAgreement As RiverControl.RiverPanel
    Friend WithEvents txtPolicy As RiverControl.RiverTextBox
    Friend WithEvents txtAgreement As RiverControl.RiverTextBox
    Friend WithEvents Label12 As Label
    Friend WithEvents Label15 As Label
    Friend WithEvents pnlPolicy As RiverControl.RiverPanel
    Friend WithEvents dtpUpdateDate As DateTimePicker
    Friend WithEvents Label7 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents txtPrivacyPeriod As RiverControl.RiverTextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents txtPrivacyPurpose As RiverControl.RiverTextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents txtPrivacyItem As RiverControl.RiverTextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents chkPrivacyDefaultTF As RiverControl.rcCheckBox
    Friend WithEvents RcDottedLine1 As RiverControl.rcDottedLine
    Friend WithEvents RcCommentLabel1 As RiverControl.rcCommentLabel
    Friend WithEvents chkUseDefaultTF As RiverControl.rcCheckBox
    Friend WithEvents Label10 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents pnlExtraAgree As RiverControl.RiverPanel
    Friend WithEvents chkUseExtraTF As RiverControl.rcCheckBox
    Friend WithEvents Label13 As Label
    Friend WithEvents Label17 As Label
    Friend WithEvents txtExtraAgreeContents As RiverControl.RiverTextBox
    Friend WithEvents Label18 As Label
    Friend WithEvents txtExtraAgreeTitle As RiverControl.RiverTextBox
    Friend WithEvents Label19 As Label
    Friend WithEvents Label20 As Label
End Class
