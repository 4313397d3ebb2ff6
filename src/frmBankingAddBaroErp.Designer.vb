<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBankingAddBaroErp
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
        Me.btnBaroErpLogin = New RiverControl.RiverButton()
        Me.btnTranCheck = New RiverControl.RiverButton()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.dtpAccountDate = New RiverControl.rcDateTermSearch()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cboBankingBankIn = New RiverControl.RiverCombo()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtResultMessage = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lvBankingBank = New RiverControl.RiverLsitView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(),System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(),System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(),System.Windows.Forms.ColumnHeader)
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.RcCommentLabel1 = New RiverControl.rcCommentLabel()
        Me.txtAccountMessage = New System.Windows.Forms.Label()
        Me.pnlProcessing = New System.Windows.Forms.Panel()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.ProgressBar = New System.Windows.Forms.ProgressBar()
        Me.pnlMain.SuspendLayout
        CType(Me.dt,System.ComponentModel.ISupportInitialize).BeginInit
        Me.pnlProcessing.SuspendLayout
        Me.SuspendLayout
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(568, 552)
        Me.btnCancel.TabIndex = 3
        '
        'btnOk
        '
        Me.btnOk.Enabled = false
        Me.btnOk.Location = New System.Drawing.Point(456, 552)
        Me.btnOk.TabIndex = 2
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.txtAccountMessage)
        Me.pnlMain.Controls.Add(Me.RcCommentLabel1)
        Me.pnlMain.Controls.Add(Me.Label8)
        Me.pnlMain.Controls.Add(Me.Label10)
        Me.pnlMain.Controls.Add(Me.Label7)
        Me.pnlMain.Controls.Add(Me.Label5)
        Me.pnlMain.Controls.Add(Me.lvBankingBank)
        Me.pnlMain.Controls.Add(Me.Label4)
        Me.pnlMain.Controls.Add(Me.txtResultMessage)
        Me.pnlMain.Controls.Add(Me.Label3)
        Me.pnlMain.Controls.Add(Me.cboBankingBankIn)
        Me.pnlMain.Controls.Add(Me.Label2)
        Me.pnlMain.Controls.Add(Me.Label1)
        Me.pnlMain.Controls.Add(Me.dtpAccountDate)
        Me.pnlMain.Controls.Add(Me.btnTranCheck)
        Me.pnlMain.Controls.Add(Me.Label79)
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Size = New System.Drawing.Size(664,536)
        '
        'btnBaroErpLogin
        '
        Me.btnBaroErpLogin.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnBaroErpLogin.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129,Byte))
        Me.btnBaroErpLogin.ForeColor = System.Drawing.Color.Black
        Me.btnBaroErpLogin.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnBaroErpLogin.Location = New System.Drawing.Point(180, 200)
        Me.btnBaroErpLogin.Name = "btnBaroErpLogin"
        Me.btnBaroErpLogin.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Style_Gray
        Me.btnBaroErpLogin.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29,Byte),Integer), CType(CType(99,Byte),Integer), CType(CType(164,Byte),Integer))
        Me.btnBaroErpLogin.SetFlatColorNormal = System.Drawing.Color.White
        Me.btnBaroErpLogin.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204,Byte),Integer), CType(CType(204,Byte),Integer), CType(CType(204,Byte),Integer))
        Me.btnBaroErpLogin.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70,Byte),Integer), CType(CType(146,Byte),Integer), CType(CType(216,Byte),Integer))
        Me.btnBaroErpLogin.SetImageXGap = 0
        Me.btnBaroErpLogin.SetImageYGap = 0
        Me.btnBaroErpLogin.SetLeftRounding = true
        Me.btnBaroErpLogin.SetOnOff = true
        Me.btnBaroErpLogin.SetRightRounding = true
        Me.btnBaroErpLogin.SetSubTextMode = false
        Me.btnBaroErpLogin.SetXGap = 0
        Me.btnBaroErpLogin.SetYGap = 0
        Me.btnBaroErpLogin.Size = New System.Drawing.Size(144, 40)
        Me.btnBaroErpLogin.TabIndex = 4
        Me.btnBaroErpLogin.Text = "바로ERP 로그인"
        Me.btnBaroErpLogin.UseVisualStyleBackColor = true
        '
        'btnTranCheck
        '
        Me.btnTranCheck.Enabled = false
        Me.btnTranCheck.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129,Byte))
        Me.btnTranCheck.ForeColor = System.Drawing.Color.Black
        Me.btnTranCheck.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnTranCheck.Location = New System.Drawing.Point(120, 368)
        Me.btnTranCheck.Name = "btnTranCheck"
        Me.btnTranCheck.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Style_Gray
        Me.btnTranCheck.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29,Byte),Integer), CType(CType(99,Byte),Integer), CType(CType(164,Byte),Integer))
        Me.btnTranCheck.SetFlatColorNormal = System.Drawing.Color.White
        Me.btnTranCheck.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204,Byte),Integer), CType(CType(204,Byte),Integer), CType(CType(204,Byte),Integer))
        Me.btnTranCheck.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70,Byte),Integer), CType(CType(146,Byte),Integer), CType(CType(216,Byte),Integer))
        Me.btnTranCheck.SetImageXGap = 0
        Me.btnTranCheck.SetImageYGap = 0
        Me.btnTranCheck.SetLeftRounding = true
        Me.btnTranCheck.SetOnOff = true
        Me.btnTranCheck.SetRightRounding = true
        Me.btnTranCheck.SetSubTextMode = false
        Me.btnTranCheck.SetXGap = 0
        Me.btnTranCheck.SetYGap = 0
        Me.btnTranCheck.Size = New System.Drawing.Size(144, 24)
        Me.btnTranCheck.TabIndex = 10
        Me.btnTranCheck.Text = "거래내역 가져오기"
        Me.btnTranCheck.UseVisualStyleBackColor = true
        '
        'Label79
        '
        Me.Label79.BackColor = System.Drawing.Color.Transparent
        Me.Label79.Font = New System.Drawing.Font("맑은 고딕", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129,Byte))
        Me.Label79.ForeColor = System.Drawing.Color.DimGray
        Me.Label79.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label79.Location = New System.Drawing.Point(8, 32)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(560, 23)
        Me.Label79.TabIndex = 1
        Me.Label79.Text = "KB국민은행의 바로ERP 서비스로 거래 내역을 조회합니다."
        Me.Label79.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label14.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label14.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label14.Location = New System.Drawing.Point(8, 8)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(376, 23)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "바로ERP 거래내역조회"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'dtpAccountDate
        '
        Me.dtpAccountDate.BackColor = System.Drawing.Color.White
        Me.dtpAccountDate.fnSetFastDateView = false
        Me.dtpAccountDate.fnSetViewMode = RiverControl.rcDateTermSearch.ViewMode.Normal
        Me.dtpAccountDate.Location = New System.Drawing.Point(120, 336)
        Me.dtpAccountDate.Name = "dtpAccountDate"
        Me.dtpAccountDate.Size = New System.Drawing.Size(312, 25)
        Me.dtpAccountDate.TabIndex = 8
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(8, 336)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 24)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "조회 기간"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.ForeColor = System.Drawing.Color.DimGray
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Location = New System.Drawing.Point(8, 472)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(104, 24)
        Me.Label2.TabIndex = 14
        Me.Label2.Text = "은행"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboBankingBankIn
        '
        Me.cboBankingBankIn.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboBankingBankIn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboBankingBankIn.fnSetDefaultTextColor = true
        Me.cboBankingBankIn.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboBankingBankIn.ItemHeight = 19
        Me.cboBankingBankIn.Location = New System.Drawing.Point(120, 472)
        Me.cboBankingBankIn.Name = "cboBankingBankIn"
        Me.cboBankingBankIn.Size = New System.Drawing.Size(128, 25)
        Me.cboBankingBankIn.TabIndex = 15
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label3.ForeColor = System.Drawing.Color.DimGray
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(8, 368)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(104, 24)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "거래 조회"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtResultMessage
        '
        Me.txtResultMessage.BackColor = System.Drawing.Color.Transparent
        Me.txtResultMessage.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129,Byte))
        Me.txtResultMessage.ForeColor = System.Drawing.Color.OrangeRed
        Me.txtResultMessage.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtResultMessage.Location = New System.Drawing.Point(120, 400)
        Me.txtResultMessage.Name = "txtResultMessage"
        Me.txtResultMessage.Size = New System.Drawing.Size(536, 24)
        Me.txtResultMessage.TabIndex = 12
        Me.txtResultMessage.Text = "거래 내역 가져오기를 실행해 주세요."
        Me.txtResultMessage.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.AutoSize = true
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.Location = New System.Drawing.Point(8, 64)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(88, 20)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "1 계좌 선택"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lvBankingBank
        '
        Me.lvBankingBank.AllowColumnReorder = true
        Me.lvBankingBank.AutoNoResult = false
        Me.lvBankingBank.AutoSort = true
        Me.lvBankingBank.AutoSortEndUpdate = true
        Me.lvBankingBank.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3})
        Me.lvBankingBank.Enabled = false
        Me.lvBankingBank.fnSetColumnSizeSaveTF = true
        Me.lvBankingBank.fnUseFilterTF = false
        Me.lvBankingBank.FullRowSelect = true
        Me.lvBankingBank.GridLines = true
        Me.lvBankingBank.HideSelection = false
        Me.lvBankingBank.Location = New System.Drawing.Point(8, 96)
        Me.lvBankingBank.Name = "lvBankingBank"
        Me.lvBankingBank.Size = New System.Drawing.Size(648, 160)
        Me.lvBankingBank.TabIndex = 3
        Me.lvBankingBank.UseCompatibleStateImageBehavior = false
        Me.lvBankingBank.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "은행"
        Me.ColumnHeader1.Width = 80
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "통장이름"
        Me.ColumnHeader2.Width = 300
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "계좌번호"
        Me.ColumnHeader3.Width = 200
        '
        'Label5
        '
        Me.Label5.AutoSize = true
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.Location = New System.Drawing.Point(8, 272)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(88, 20)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "2 거래 조회"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.AutoSize = true
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label7.Location = New System.Drawing.Point(8, 440)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(53, 20)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "3 입력"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label10.ForeColor = System.Drawing.Color.DimGray
        Me.Label10.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label10.Location = New System.Drawing.Point(8, 304)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(104, 24)
        Me.Label10.TabIndex = 5
        Me.Label10.Text = "선택 계좌"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label8.ForeColor = System.Drawing.Color.DimGray
        Me.Label8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label8.Location = New System.Drawing.Point(8, 400)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(104, 24)
        Me.Label8.TabIndex = 11
        Me.Label8.Text = "거래 내역"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RcCommentLabel1
        '
        Me.RcCommentLabel1.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel1.fnSetText = "선택한 계좌를 비타민CRM에 설정된 은행으로 매칭하여 입력합니다."
        Me.RcCommentLabel1.Location = New System.Drawing.Point(120, 504)
        Me.RcCommentLabel1.Name = "RcCommentLabel1"
        Me.RcCommentLabel1.Size = New System.Drawing.Size(536, 24)
        Me.RcCommentLabel1.TabIndex = 16
        '
        'txtAccountMessage
        '
        Me.txtAccountMessage.BackColor = System.Drawing.Color.Transparent
        Me.txtAccountMessage.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129,Byte))
        Me.txtAccountMessage.ForeColor = System.Drawing.Color.OrangeRed
        Me.txtAccountMessage.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtAccountMessage.Location = New System.Drawing.Point(120, 304)
        Me.txtAccountMessage.Name = "txtAccountMessage"
        Me.txtAccountMessage.Size = New System.Drawing.Size(536, 24)
        Me.txtAccountMessage.TabIndex = 6
        Me.txtAccountMessage.Text = "계좌를 선택하여 주세요."
        Me.txtAccountMessage.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlProcessing
        '
        Me.pnlProcessing.Controls.Add(Me.Label15)
        Me.pnlProcessing.Controls.Add(Me.Label11)
        Me.pnlProcessing.Controls.Add(Me.ProgressBar)
        Me.pnlProcessing.Controls.Add(Me.btnBaroErpLogin)
        Me.pnlProcessing.Location = New System.Drawing.Point(8, 552)
        Me.pnlProcessing.Name = "pnlProcessing"
        Me.pnlProcessing.Size = New System.Drawing.Size(504, 317)
        Me.pnlProcessing.TabIndex = 1
        Me.pnlProcessing.Visible = false
        '
        'Label15
        '
        Me.Label15.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("맑은 고딕", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129,Byte))
        Me.Label15.ForeColor = System.Drawing.Color.DimGray
        Me.Label15.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label15.Location = New System.Drawing.Point(80, 120)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(344, 23)
        Me.Label15.TabIndex = 69
        Me.Label15.Text = "바로ERP 서비스 로그인을 하여 주세요."
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label11.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label11.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label11.Location = New System.Drawing.Point(80, 64)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(344, 72)
        Me.Label11.TabIndex = 68
        Me.Label11.Text = "Star CMS 로그인"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ProgressBar
        '
        Me.ProgressBar.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ProgressBar.Location = New System.Drawing.Point(136, 172)
        Me.ProgressBar.MarqueeAnimationSpeed = 40
        Me.ProgressBar.Name = "ProgressBar"
        Me.ProgressBar.Size = New System.Drawing.Size(232, 4)
        Me.ProgressBar.Style = System.Windows.Forms.ProgressBarStyle.Marquee
        Me.ProgressBar.TabIndex = 67
        Me.ProgressBar.Value = 30
        '
        'frmBankingAddBaroErp
        '
        Me.ClientSize = New System.Drawing.Size(680, 592)
        Me.Controls.Add(Me.pnlProcessing)
        Me.Name = "frmBankingAddBaroErp"
        Me.Text = "바로ERP 거래내역조회"
        Me.Controls.SetChildIndex(Me.pnlMain, 0)
        Me.Controls.SetChildIndex(Me.btnOk, 0)
        Me.Controls.SetChildIndex(Me.btnCancel, 0)
        Me.Controls.SetChildIndex(Me.pnlProcessing, 0)
        Me.pnlMain.ResumeLayout(false)
        Me.pnlMain.PerformLayout
        CType(Me.dt,System.ComponentModel.ISupportInitialize).EndInit
        Me.pnlProcessing.ResumeLayout(false)
        Me.ResumeLayout(false)

End Sub

    Friend WithEvents btnBaroErpLogin As RiverControl.RiverButton
    Friend WithEvents btnTranCheck As RiverControl.RiverButton
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents dtpAccountDate As RiverControl.rcDateTermSearch
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtResultMessage As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cboBankingBankIn As RiverControl.RiverCombo
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents RcCommentLabel1 As RiverControl.rcCommentLabel
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lvBankingBank As RiverControl.RiverLsitView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents txtAccountMessage As System.Windows.Forms.Label
    Friend WithEvents pnlProcessing As System.Windows.Forms.Panel
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents ProgressBar As System.Windows.Forms.ProgressBar
End Class
