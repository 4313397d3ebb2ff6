Partial Class ucStatusMember
    Inherits uc00UserControl

    '참고: 아래 프로시저는 Windows 폼 디자이너에 필요합니다.
    '수정하려면 Windows 폼 디자이너를 사용합니다.
    '코드 편집기를 사용하여 수정하지 마세요.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ChartArea1 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Series1 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series2 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim ChartArea7 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Series5 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim ChartArea8 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Series6 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim ChartArea9 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend1 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series7 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title1 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim ChartArea10 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend2 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series8 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title2 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.tabMemberNew = New System.Windows.Forms.TabPage()
        Me.RiverPanel3 = New RiverControl.RiverPanel()
        Me.lvStatusMemberNew = New RiverControl.RiverLsitView()
        Me.chMemberNoNew = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chMemberNameNew = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chCallNameNew = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chNickNameNew = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chMemberGroupNew = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chGenderNew = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chAgeRangeNew = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chMobile1New = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chMobile2New = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chTelNew = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chFaxNew = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chBirthNew = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chEtc1New = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chEtc2New = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chMemberPointNew = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chRegReasonNew = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chAdverChannelNew = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chRegDateNew = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.stStatusMemberNew = New RiverControl.rcStatusLabel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.dtpMemberDate = New RiverControl.rcDateTermSearch()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.lvMemberPopup = New RiverControl.RiverButtonTop()
        Me.btnMemberPrint = New RiverControl.RiverButtonTop()
        Me.btnMemberSms = New RiverControl.RiverButtonTop()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.btnMemberExcel = New RiverControl.RiverButtonTop()
        Me.btnMemberRefresh = New RiverControl.RiverButtonTop()
        Me.tabMemberSecede = New System.Windows.Forms.TabPage()
        Me.RiverPanel5 = New RiverControl.RiverPanel()
        Me.lvStatusMemberSecede = New RiverControl.RiverLsitView()
        Me.chMemberNoSecede = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chMemberNameSecede = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chCallNameSecede = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chNickNameSecede = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chMemberGroupSecede = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chGenderSecede = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chAgeRangeSecede = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chMobile1Secede = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chMobile2Secede = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chTelSecede = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chFaxSecede = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chBirthSecede = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chEtc1Secede = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chEtc2Secede = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chMemberPointSecede = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chEndDateSecede = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.stStatusMemberSecede = New RiverControl.rcStatusLabel()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.dtpSecedeDate = New RiverControl.rcDateTermSearch()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.btnSecedeMemberPopup = New RiverControl.RiverButtonTop()
        Me.btnSecedePrint = New RiverControl.RiverButtonTop()
        Me.btnSecedeSms = New RiverControl.RiverButtonTop()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.btnSecedeExcel = New RiverControl.RiverButtonTop()
        Me.btnSecedeRefresh = New RiverControl.RiverButtonTop()
        Me.tabPaymentSecede = New System.Windows.Forms.TabPage()
        Me.RiverPanel2 = New RiverControl.RiverPanel()
        Me.lvStatusPaymentSecede = New RiverControl.RiverLsitView()
        Me.chMemberNoPayment = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chMemberNamePayment = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chCallNamePayment = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chNickNamePayment = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chMemberGroupPayment = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader22 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chAgeRangePayment = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chMobile1Payment = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader8 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader9 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader10 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader11 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader12 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader13 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chUserNamePayment = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader14 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader15 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.stStatusPaymentSecede = New RiverControl.rcStatusLabel()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.dtpPaymentSecedeDate = New RiverControl.rcDateTermSearch()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.btnPaymentMemberPopup = New RiverControl.RiverButtonTop()
        Me.btnPaymentPrint = New RiverControl.RiverButtonTop()
        Me.btnPaymentSms = New RiverControl.RiverButtonTop()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.btnPaymentExcel = New RiverControl.RiverButtonTop()
        Me.btnPaymentRefresh = New RiverControl.RiverButtonTop()
        Me.tabPaymentRe = New System.Windows.Forms.TabPage()
        Me.RiverPanel1 = New RiverControl.RiverPanel()
        Me.lvStatusPaymentRe = New RiverControl.RiverLsitView()
        Me.chMemberNoPaymentRe = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chMemberNamePaymentRe = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chCallNamePaymentRe = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chNickNamePaymentRe = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chMemberGroupPaymentRe = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chAgeRangePaymentRe = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chMobile1PaymentRe = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader16 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader17 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader18 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader19 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader20 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader21 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chUserNamePaymentRe = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader25 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader26 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.stStatusPaymentRe = New RiverControl.rcStatusLabel()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.dtpPaymentReDate = New RiverControl.rcDateTermSearch()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.btnPaymentReMemberPopup = New RiverControl.RiverButtonTop()
        Me.btnPaymentRePrint = New RiverControl.RiverButtonTop()
        Me.btnPaymentReSms = New RiverControl.RiverButtonTop()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.btnPaymentReExcel = New RiverControl.RiverButtonTop()
        Me.btnPaymentReRefresh = New RiverControl.RiverButtonTop()
        Me.tabMonthMember = New System.Windows.Forms.TabPage()
        Me.RiverPanel7 = New RiverControl.RiverPanel()
        Me.chartMemberMonthly = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.lvStatusMemberMonthly = New RiverControl.RiverLsitView()
        Me.ColumnHeader37 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader40 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader42 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader45 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader46 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader49 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.dtpMonthlyDate = New RiverControl.rcDateTermSearch()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.btnMonthlyExcel = New RiverControl.RiverButtonTop()
        Me.btnMonthlyRefresh = New RiverControl.RiverButtonTop()
        Me.tabRegReason = New System.Windows.Forms.TabPage()
        Me.RiverPanel10 = New RiverControl.RiverPanel()
        Me.chartRegReason = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.lvStatusRegReason = New RiverControl.RiverLsitView()
        Me.chRegReason = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.dtpRegReason = New RiverControl.rcDateTermSearch()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.btnRegReasonExcel = New RiverControl.RiverButtonTop()
        Me.btnRegReasonRefresh = New RiverControl.RiverButtonTop()
        Me.tabAdverChannel = New System.Windows.Forms.TabPage()
        Me.RiverPanel9 = New RiverControl.RiverPanel()
        Me.chartAdverChannel = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.lvStatusAdverChannel = New RiverControl.RiverLsitView()
        Me.chAdverChannel = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.dtpAdverChannel = New RiverControl.rcDateTermSearch()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.btnAdverChannelExcel = New RiverControl.RiverButtonTop()
        Me.btnAdverChannelRefresh = New RiverControl.RiverButtonTop()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.RiverPanel4 = New RiverControl.RiverPanel()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Chart2 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Chart1 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Label1 = New System.Windows.Forms.Label()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.tabMemberNew.SuspendLayout()
        Me.RiverPanel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.tabMemberSecede.SuspendLayout()
        Me.RiverPanel5.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.tabPaymentSecede.SuspendLayout()
        Me.RiverPanel2.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.tabPaymentRe.SuspendLayout()
        Me.RiverPanel1.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.tabMonthMember.SuspendLayout()
        Me.RiverPanel7.SuspendLayout()
        CType(Me.chartMemberMonthly, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel8.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.tabRegReason.SuspendLayout()
        Me.RiverPanel10.SuspendLayout()
        CType(Me.chartRegReason, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.tabAdverChannel.SuspendLayout()
        Me.RiverPanel9.SuspendLayout()
        CType(Me.chartAdverChannel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.RiverPanel4.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.Chart2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BackgroundWorker1
        '
        Me.BackgroundWorker1.WorkerReportsProgress = True
        Me.BackgroundWorker1.WorkerSupportsCancellation = True
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.tabMemberNew)
        Me.TabControl1.Controls.Add(Me.tabMemberSecede)
        Me.TabControl1.Controls.Add(Me.tabPaymentSecede)
        Me.TabControl1.Controls.Add(Me.tabPaymentRe)
        Me.TabControl1.Controls.Add(Me.tabMonthMember)
        Me.TabControl1.Controls.Add(Me.tabRegReason)
        Me.TabControl1.Controls.Add(Me.tabAdverChannel)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(-1, -1)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.Padding = New System.Drawing.Point(12, 8)
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1204, 603)
        Me.TabControl1.TabIndex = 1
        '
        'tabMemberNew
        '
        Me.tabMemberNew.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.tabMemberNew.Controls.Add(Me.RiverPanel3)
        Me.tabMemberNew.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.tabMemberNew.Location = New System.Drawing.Point(4, 34)
        Me.tabMemberNew.Margin = New System.Windows.Forms.Padding(0)
        Me.tabMemberNew.Name = "tabMemberNew"
        Me.tabMemberNew.Padding = New System.Windows.Forms.Padding(5, 7, 7, 6)
        Me.tabMemberNew.Size = New System.Drawing.Size(1196, 565)
        Me.tabMemberNew.TabIndex = 1
        Me.tabMemberNew.Text = "신규 회원"
        '
        'RiverPanel3
        '
        Me.RiverPanel3.Controls.Add(Me.lvStatusMemberNew)
        Me.RiverPanel3.Controls.Add(Me.stStatusMemberNew)
        Me.RiverPanel3.Controls.Add(Me.Panel4)
        Me.RiverPanel3.Controls.Add(Me.Panel5)
        Me.RiverPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RiverPanel3.fnSetDiameter = 0
        Me.RiverPanel3.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.RiverPanel3.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.RiverPanel3.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.RiverPanel3.Location = New System.Drawing.Point(5, 7)
        Me.RiverPanel3.Name = "RiverPanel3"
        Me.RiverPanel3.Padding = New System.Windows.Forms.Padding(1)
        Me.RiverPanel3.Size = New System.Drawing.Size(1184, 552)
        Me.RiverPanel3.TabIndex = 0
        '
        'lvStatusMemberNew
        '
        Me.lvStatusMemberNew.AllowColumnReorder = True
        Me.lvStatusMemberNew.AutoNoResult = True
        Me.lvStatusMemberNew.AutoSort = True
        Me.lvStatusMemberNew.AutoSortEndUpdate = True
        Me.lvStatusMemberNew.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lvStatusMemberNew.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.chMemberNoNew, Me.chMemberNameNew, Me.chCallNameNew, Me.chNickNameNew, Me.chMemberGroupNew, Me.chGenderNew, Me.chAgeRangeNew, Me.chMobile1New, Me.chMobile2New, Me.chTelNew, Me.chFaxNew, Me.chBirthNew, Me.chEtc1New, Me.chEtc2New, Me.chMemberPointNew, Me.chRegReasonNew, Me.chAdverChannelNew, Me.chRegDateNew})
        Me.lvStatusMemberNew.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lvStatusMemberNew.fnSetColumnSizeSaveTF = True
        Me.lvStatusMemberNew.fnSetCopyTF = True
        Me.lvStatusMemberNew.fnSetDelTF = True
        Me.lvStatusMemberNew.fnUseFilterTF = False
        Me.lvStatusMemberNew.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lvStatusMemberNew.FullRowSelect = True
        Me.lvStatusMemberNew.GridLines = True
        Me.lvStatusMemberNew.HideSelection = False
        Me.lvStatusMemberNew.Location = New System.Drawing.Point(1, 89)
        Me.lvStatusMemberNew.Name = "lvStatusMemberNew"
        Me.lvStatusMemberNew.Size = New System.Drawing.Size(1182, 439)
        Me.lvStatusMemberNew.TabIndex = 2
        Me.lvStatusMemberNew.UseCompatibleStateImageBehavior = False
        Me.lvStatusMemberNew.View = System.Windows.Forms.View.Details
        '
        'chMemberNoNew
        '
        Me.chMemberNoNew.Text = "회원번호"
        Me.chMemberNoNew.Width = 100
        '
        'chMemberNameNew
        '
        Me.chMemberNameNew.Text = "이름"
        Me.chMemberNameNew.Width = 80
        '
        'chCallNameNew
        '
        Me.chCallNameNew.Text = "호칭"
        '
        'chNickNameNew
        '
        Me.chNickNameNew.Text = "별명"
        Me.chNickNameNew.Width = 80
        '
        'chMemberGroupNew
        '
        Me.chMemberGroupNew.Text = "그룹"
        Me.chMemberGroupNew.Width = 80
        '
        'chGenderNew
        '
        Me.chGenderNew.Text = "성별"
        Me.chGenderNew.Width = 50
        '
        'chAgeRangeNew
        '
        Me.chAgeRangeNew.Text = "연령"
        Me.chAgeRangeNew.Width = 50
        '
        'chMobile1New
        '
        Me.chMobile1New.Text = "휴대폰1"
        Me.chMobile1New.Width = 100
        '
        'chMobile2New
        '
        Me.chMobile2New.Text = "휴대폰2"
        Me.chMobile2New.Width = 100
        '
        'chTelNew
        '
        Me.chTelNew.Text = "전화"
        Me.chTelNew.Width = 100
        '
        'chFaxNew
        '
        Me.chFaxNew.Text = "팩스"
        Me.chFaxNew.Width = 100
        '
        'chBirthNew
        '
        Me.chBirthNew.Text = "생일"
        Me.chBirthNew.Width = 100
        '
        'chEtc1New
        '
        Me.chEtc1New.Text = "기타1"
        Me.chEtc1New.Width = 100
        '
        'chEtc2New
        '
        Me.chEtc2New.Text = "기타2"
        Me.chEtc2New.Width = 100
        '
        'chMemberPointNew
        '
        Me.chMemberPointNew.Text = "포인트"
        Me.chMemberPointNew.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.chMemberPointNew.Width = 80
        '
        'chRegReasonNew
        '
        Me.chRegReasonNew.Text = "등록 목적"
        Me.chRegReasonNew.Width = 100
        '
        'chAdverChannelNew
        '
        Me.chAdverChannelNew.Text = "유입 경로"
        Me.chAdverChannelNew.Width = 100
        '
        'chRegDateNew
        '
        Me.chRegDateNew.Text = "등록일자"
        Me.chRegDateNew.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.chRegDateNew.Width = 100
        '
        'stStatusMemberNew
        '
        Me.stStatusMemberNew.BackColor = System.Drawing.Color.Transparent
        Me.stStatusMemberNew.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.stStatusMemberNew.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.stStatusMemberNew.Location = New System.Drawing.Point(1, 528)
        Me.stStatusMemberNew.Name = "stStatusMemberNew"
        Me.stStatusMemberNew.Size = New System.Drawing.Size(1182, 23)
        Me.stStatusMemberNew.TabIndex = 4
        '
        'Panel4
        '
        Me.Panel4.BackgroundImage = My.Resources.Resources.tab_search
        Me.Panel4.Controls.Add(Me.dtpMemberDate)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel4.Location = New System.Drawing.Point(1, 49)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(1182, 40)
        Me.Panel4.TabIndex = 1
        '
        'dtpMemberDate
        '
        Me.dtpMemberDate.BackColor = System.Drawing.Color.White
        Me.dtpMemberDate.fnSetFastDateView = True
        Me.dtpMemberDate.fnSetViewMode = RiverControl.rcDateTermSearch.ViewMode.Daily
        Me.dtpMemberDate.Location = New System.Drawing.Point(8, 8)
        Me.dtpMemberDate.Name = "dtpMemberDate"
        Me.dtpMemberDate.Size = New System.Drawing.Size(304, 25)
        Me.dtpMemberDate.TabIndex = 44
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel5.BackgroundImage = My.Resources.Resources.back_buttons
        Me.Panel5.Controls.Add(Me.lvMemberPopup)
        Me.Panel5.Controls.Add(Me.btnMemberPrint)
        Me.Panel5.Controls.Add(Me.btnMemberSms)
        Me.Panel5.Controls.Add(Me.Label2)
        Me.Panel5.Controls.Add(Me.btnMemberExcel)
        Me.Panel5.Controls.Add(Me.btnMemberRefresh)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel5.Location = New System.Drawing.Point(1, 1)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(1182, 48)
        Me.Panel5.TabIndex = 0
        '
        'lvMemberPopup
        '
        Me.lvMemberPopup.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Blue
        Me.lvMemberPopup.fnHelpButton = False
        Me.lvMemberPopup.fnRightPadding = 0
        Me.lvMemberPopup.fnSoftButton = True
        Me.lvMemberPopup.Image = My.Resources.Resources.application_double
        Me.lvMemberPopup.Location = New System.Drawing.Point(48, 8)
        Me.lvMemberPopup.Name = "lvMemberPopup"
        Me.lvMemberPopup.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Normal
        Me.lvMemberPopup.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.lvMemberPopup.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.lvMemberPopup.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.lvMemberPopup.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.lvMemberPopup.SetFocusMark = True
        Me.lvMemberPopup.SetImageXGap = 0
        Me.lvMemberPopup.SetImageYGap = 0
        Me.lvMemberPopup.SetLeftRounding = True
        Me.lvMemberPopup.SetOnOff = True
        Me.lvMemberPopup.SetRightRounding = True
        Me.lvMemberPopup.SetSubTextMode = False
        Me.lvMemberPopup.SetXGap = 0
        Me.lvMemberPopup.SetYGap = 0
        Me.lvMemberPopup.Size = New System.Drawing.Size(88, 32)
        Me.lvMemberPopup.TabIndex = 26
        Me.lvMemberPopup.Text = "회원정보"
        '
        'btnMemberPrint
        '
        Me.btnMemberPrint.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Normal
        Me.btnMemberPrint.fnHelpButton = False
        Me.btnMemberPrint.fnRightPadding = 0
        Me.btnMemberPrint.fnSoftButton = True
        Me.btnMemberPrint.Location = New System.Drawing.Point(320, 8)
        Me.btnMemberPrint.Name = "btnMemberPrint"
        Me.btnMemberPrint.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Normal
        Me.btnMemberPrint.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMemberPrint.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMemberPrint.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMemberPrint.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMemberPrint.SetFocusMark = True
        Me.btnMemberPrint.SetImageXGap = 0
        Me.btnMemberPrint.SetImageYGap = 0
        Me.btnMemberPrint.SetLeftRounding = True
        Me.btnMemberPrint.SetOnOff = True
        Me.btnMemberPrint.SetRightRounding = True
        Me.btnMemberPrint.SetSubTextMode = False
        Me.btnMemberPrint.SetXGap = 0
        Me.btnMemberPrint.SetYGap = 0
        Me.btnMemberPrint.Size = New System.Drawing.Size(72, 32)
        Me.btnMemberPrint.TabIndex = 25
        Me.btnMemberPrint.Text = "출력"
        '
        'btnMemberSms
        '
        Me.btnMemberSms.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Normal
        Me.btnMemberSms.fnHelpButton = False
        Me.btnMemberSms.fnRightPadding = 0
        Me.btnMemberSms.fnSoftButton = True
        Me.btnMemberSms.Location = New System.Drawing.Point(160, 8)
        Me.btnMemberSms.Name = "btnMemberSms"
        Me.btnMemberSms.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Normal
        Me.btnMemberSms.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMemberSms.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMemberSms.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMemberSms.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMemberSms.SetFocusMark = True
        Me.btnMemberSms.SetImageXGap = 0
        Me.btnMemberSms.SetImageYGap = 0
        Me.btnMemberSms.SetLeftRounding = True
        Me.btnMemberSms.SetOnOff = True
        Me.btnMemberSms.SetRightRounding = True
        Me.btnMemberSms.SetSubTextMode = False
        Me.btnMemberSms.SetXGap = 0
        Me.btnMemberSms.SetYGap = 0
        Me.btnMemberSms.Size = New System.Drawing.Size(72, 32)
        Me.btnMemberSms.TabIndex = 3
        Me.btnMemberSms.Text = "메시지"
        '
        'Label2
        '
        Me.Label2.Image = My.Resources.Resources.menu_div
        Me.Label2.Location = New System.Drawing.Point(144, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(8, 32)
        Me.Label2.TabIndex = 2
        '
        'btnMemberExcel
        '
        Me.btnMemberExcel.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Normal
        Me.btnMemberExcel.fnHelpButton = False
        Me.btnMemberExcel.fnRightPadding = 0
        Me.btnMemberExcel.fnSoftButton = True
        Me.btnMemberExcel.Location = New System.Drawing.Point(240, 8)
        Me.btnMemberExcel.Name = "btnMemberExcel"
        Me.btnMemberExcel.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Normal
        Me.btnMemberExcel.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMemberExcel.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMemberExcel.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMemberExcel.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMemberExcel.SetFocusMark = True
        Me.btnMemberExcel.SetImageXGap = 0
        Me.btnMemberExcel.SetImageYGap = 0
        Me.btnMemberExcel.SetLeftRounding = True
        Me.btnMemberExcel.SetOnOff = True
        Me.btnMemberExcel.SetRightRounding = True
        Me.btnMemberExcel.SetSubTextMode = False
        Me.btnMemberExcel.SetXGap = 0
        Me.btnMemberExcel.SetYGap = 0
        Me.btnMemberExcel.Size = New System.Drawing.Size(72, 32)
        Me.btnMemberExcel.TabIndex = 4
        Me.btnMemberExcel.Text = "엑셀"
        '
        'btnMemberRefresh
        '
        Me.btnMemberRefresh.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Blue
        Me.btnMemberRefresh.fnHelpButton = False
        Me.btnMemberRefresh.fnRightPadding = 0
        Me.btnMemberRefresh.fnSoftButton = True
        Me.btnMemberRefresh.Image = My.Resources.Resources.arrow_refresh
        Me.btnMemberRefresh.Location = New System.Drawing.Point(8, 8)
        Me.btnMemberRefresh.Name = "btnMemberRefresh"
        Me.btnMemberRefresh.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Normal
        Me.btnMemberRefresh.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMemberRefresh.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMemberRefresh.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMemberRefresh.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMemberRefresh.SetFocusMark = True
        Me.btnMemberRefresh.SetImageXGap = 0
        Me.btnMemberRefresh.SetImageYGap = 0
        Me.btnMemberRefresh.SetLeftRounding = True
        Me.btnMemberRefresh.SetOnOff = True
        Me.btnMemberRefresh.SetRightRounding = True
        Me.btnMemberRefresh.SetSubTextMode = False
        Me.btnMemberRefresh.SetXGap = 0
        Me.btnMemberRefresh.SetYGap = 0
        Me.btnMemberRefresh.Size = New System.Drawing.Size(32, 32)
        Me.btnMemberRefresh.TabIndex = 0
        Me.btnMemberRefresh.Text = " "
        '
        'tabMemberSecede
        '
        Me.tabMemberSecede.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.tabMemberSecede.Controls.Add(Me.RiverPanel5)
        Me.tabMemberSecede.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.tabMemberSecede.Location = New System.Drawing.Point(4, 34)
        Me.tabMemberSecede.Margin = New System.Windows.Forms.Padding(0)
        Me.tabMemberSecede.Name = "tabMemberSecede"
        Me.tabMemberSecede.Padding = New System.Windows.Forms.Padding(5, 7, 7, 6)
        Me.tabMemberSecede.Size = New System.Drawing.Size(1196, 565)
        Me.tabMemberSecede.TabIndex = 0
        Me.tabMemberSecede.Text = "만기 회원"
        '
        'RiverPanel5
        '
        Me.RiverPanel5.Controls.Add(Me.lvStatusMemberSecede)
        Me.RiverPanel5.Controls.Add(Me.stStatusMemberSecede)
        Me.RiverPanel5.Controls.Add(Me.Panel6)
        Me.RiverPanel5.Controls.Add(Me.Panel7)
        Me.RiverPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RiverPanel5.fnSetDiameter = 0
        Me.RiverPanel5.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.RiverPanel5.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.RiverPanel5.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.RiverPanel5.Location = New System.Drawing.Point(5, 7)
        Me.RiverPanel5.Name = "RiverPanel5"
        Me.RiverPanel5.Padding = New System.Windows.Forms.Padding(1)
        Me.RiverPanel5.Size = New System.Drawing.Size(1184, 552)
        Me.RiverPanel5.TabIndex = 0
        '
        'lvStatusMemberSecede
        '
        Me.lvStatusMemberSecede.AllowColumnReorder = True
        Me.lvStatusMemberSecede.AutoNoResult = True
        Me.lvStatusMemberSecede.AutoSort = True
        Me.lvStatusMemberSecede.AutoSortEndUpdate = True
        Me.lvStatusMemberSecede.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lvStatusMemberSecede.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.chMemberNoSecede, Me.chMemberNameSecede, Me.chCallNameSecede, Me.chNickNameSecede, Me.chMemberGroupSecede, Me.chGenderSecede, Me.chAgeRangeSecede, Me.chMobile1Secede, Me.chMobile2Secede, Me.chTelSecede, Me.chFaxSecede, Me.chBirthSecede, Me.chEtc1Secede, Me.chEtc2Secede, Me.chMemberPointSecede, Me.chEndDateSecede})
        Me.lvStatusMemberSecede.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lvStatusMemberSecede.fnSetColumnSizeSaveTF = True
        Me.lvStatusMemberSecede.fnSetCopyTF = True
        Me.lvStatusMemberSecede.fnSetDelTF = True
        Me.lvStatusMemberSecede.fnUseFilterTF = False
        Me.lvStatusMemberSecede.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lvStatusMemberSecede.FullRowSelect = True
        Me.lvStatusMemberSecede.GridLines = True
        Me.lvStatusMemberSecede.HideSelection = False
        Me.lvStatusMemberSecede.Location = New System.Drawing.Point(1, 89)
        Me.lvStatusMemberSecede.Name = "lvStatusMemberSecede"
        Me.lvStatusMemberSecede.Size = New System.Drawing.Size(1182, 439)
        Me.lvStatusMemberSecede.TabIndex = 2
        Me.lvStatusMemberSecede.UseCompatibleStateImageBehavior = False
        Me.lvStatusMemberSecede.View = System.Windows.Forms.View.Details
        '
        'chMemberNoSecede
        '
        Me.chMemberNoSecede.Text = "회원번호"
        Me.chMemberNoSecede.Width = 100
        '
        'chMemberNameSecede
        '
        Me.chMemberNameSecede.Text = "이름"
        Me.chMemberNameSecede.Width = 80
        '
        'chCallNameSecede
        '
        Me.chCallNameSecede.Text = "호칭"
        '
        'chNickNameSecede
        '
        Me.chNickNameSecede.Text = "별명"
        Me.chNickNameSecede.Width = 80
        '
        'chMemberGroupSecede
        '
        Me.chMemberGroupSecede.Text = "그룹"
        Me.chMemberGroupSecede.Width = 80
        '
        'chGenderSecede
        '
        Me.chGenderSecede.Text = "성별"
        Me.chGenderSecede.Width = 50
        '
        'chAgeRangeSecede
        '
        Me.chAgeRangeSecede.Text = "연령"
        Me.chAgeRangeSecede.Width = 50
        '
        'chMobile1Secede
        '
        Me.chMobile1Secede.Text = "휴대폰1"
        Me.chMobile1Secede.Width = 100
        '
        'chMobile2Secede
        '
        Me.chMobile2Secede.Text = "휴대폰2"
        Me.chMobile2Secede.Width = 100
        '
        'chTelSecede
        '
        Me.chTelSecede.Text = "전화"
        Me.chTelSecede.Width = 100
        '
        'chFaxSecede
        '
        Me.chFaxSecede.Text = "팩스"
        Me.chFaxSecede.Width = 100
        '
        'chBirthSecede
        '
        Me.chBirthSecede.Text = "생일"
        Me.chBirthSecede.Width = 100
        '
        'chEtc1Secede
        '
        Me.chEtc1Secede.Text = "기타1"
        Me.chEtc1Secede.Width = 100
        '
        'chEtc2Secede
        '
        Me.chEtc2Secede.Text = "기타2"
        Me.chEtc2Secede.Width = 100
        '
        'chMemberPointSecede
        '
        Me.chMemberPointSecede.Text = "포인트"
        Me.chMemberPointSecede.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.chMemberPointSecede.Width = 80
        '
        'chEndDateSecede
        '
        Me.chEndDateSecede.Text = "만기일자"
        Me.chEndDateSecede.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.chEndDateSecede.Width = 100
        '
        'stStatusMemberSecede
        '
        Me.stStatusMemberSecede.BackColor = System.Drawing.Color.Transparent
        Me.stStatusMemberSecede.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.stStatusMemberSecede.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.stStatusMemberSecede.Location = New System.Drawing.Point(1, 528)
        Me.stStatusMemberSecede.Name = "stStatusMemberSecede"
        Me.stStatusMemberSecede.Size = New System.Drawing.Size(1182, 23)
        Me.stStatusMemberSecede.TabIndex = 4
        '
        'Panel6
        '
        Me.Panel6.BackgroundImage = My.Resources.Resources.tab_search
        Me.Panel6.Controls.Add(Me.dtpSecedeDate)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel6.Location = New System.Drawing.Point(1, 49)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(1182, 40)
        Me.Panel6.TabIndex = 1
        '
        'dtpSecedeDate
        '
        Me.dtpSecedeDate.BackColor = System.Drawing.Color.White
        Me.dtpSecedeDate.fnSetFastDateView = True
        Me.dtpSecedeDate.fnSetViewMode = RiverControl.rcDateTermSearch.ViewMode.Daily
        Me.dtpSecedeDate.Location = New System.Drawing.Point(8, 8)
        Me.dtpSecedeDate.Name = "dtpSecedeDate"
        Me.dtpSecedeDate.Size = New System.Drawing.Size(304, 25)
        Me.dtpSecedeDate.TabIndex = 45
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel7.BackgroundImage = My.Resources.Resources.back_buttons
        Me.Panel7.Controls.Add(Me.btnSecedeMemberPopup)
        Me.Panel7.Controls.Add(Me.btnSecedePrint)
        Me.Panel7.Controls.Add(Me.btnSecedeSms)
        Me.Panel7.Controls.Add(Me.Label3)
        Me.Panel7.Controls.Add(Me.btnSecedeExcel)
        Me.Panel7.Controls.Add(Me.btnSecedeRefresh)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel7.Location = New System.Drawing.Point(1, 1)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(1182, 48)
        Me.Panel7.TabIndex = 0
        '
        'btnSecedeMemberPopup
        '
        Me.btnSecedeMemberPopup.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Blue
        Me.btnSecedeMemberPopup.fnHelpButton = False
        Me.btnSecedeMemberPopup.fnRightPadding = 0
        Me.btnSecedeMemberPopup.fnSoftButton = True
        Me.btnSecedeMemberPopup.Image = My.Resources.Resources.application_double
        Me.btnSecedeMemberPopup.Location = New System.Drawing.Point(48, 8)
        Me.btnSecedeMemberPopup.Name = "btnSecedeMemberPopup"
        Me.btnSecedeMemberPopup.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Normal
        Me.btnSecedeMemberPopup.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnSecedeMemberPopup.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnSecedeMemberPopup.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnSecedeMemberPopup.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnSecedeMemberPopup.SetFocusMark = True
        Me.btnSecedeMemberPopup.SetImageXGap = 0
        Me.btnSecedeMemberPopup.SetImageYGap = 0
        Me.btnSecedeMemberPopup.SetLeftRounding = True
        Me.btnSecedeMemberPopup.SetOnOff = True
        Me.btnSecedeMemberPopup.SetRightRounding = True
        Me.btnSecedeMemberPopup.SetSubTextMode = False
        Me.btnSecedeMemberPopup.SetXGap = 0
        Me.btnSecedeMemberPopup.SetYGap = 0
        Me.btnSecedeMemberPopup.Size = New System.Drawing.Size(88, 32)
        Me.btnSecedeMemberPopup.TabIndex = 26
        Me.btnSecedeMemberPopup.Text = "회원정보"
        '
        'btnSecedePrint
        '
        Me.btnSecedePrint.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Normal
        Me.btnSecedePrint.fnHelpButton = False
        Me.btnSecedePrint.fnRightPadding = 0
        Me.btnSecedePrint.fnSoftButton = True
        Me.btnSecedePrint.Location = New System.Drawing.Point(320, 8)
        Me.btnSecedePrint.Name = "btnSecedePrint"
        Me.btnSecedePrint.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Normal
        Me.btnSecedePrint.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnSecedePrint.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnSecedePrint.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnSecedePrint.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnSecedePrint.SetFocusMark = True
        Me.btnSecedePrint.SetImageXGap = 0
        Me.btnSecedePrint.SetImageYGap = 0
        Me.btnSecedePrint.SetLeftRounding = True
        Me.btnSecedePrint.SetOnOff = True
        Me.btnSecedePrint.SetRightRounding = True
        Me.btnSecedePrint.SetSubTextMode = False
        Me.btnSecedePrint.SetXGap = 0
        Me.btnSecedePrint.SetYGap = 0
        Me.btnSecedePrint.Size = New System.Drawing.Size(72, 32)
        Me.btnSecedePrint.TabIndex = 25
        Me.btnSecedePrint.Text = "출력"
        '
        'btnSecedeSms
        '
        Me.btnSecedeSms.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Normal
        Me.btnSecedeSms.fnHelpButton = False
        Me.btnSecedeSms.fnRightPadding = 0
        Me.btnSecedeSms.fnSoftButton = True
        Me.btnSecedeSms.Location = New System.Drawing.Point(160, 8)
        Me.btnSecedeSms.Name = "btnSecedeSms"
        Me.btnSecedeSms.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Normal
        Me.btnSecedeSms.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnSecedeSms.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnSecedeSms.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnSecedeSms.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnSecedeSms.SetFocusMark = True
        Me.btnSecedeSms.SetImageXGap = 0
        Me.btnSecedeSms.SetImageYGap = 0
        Me.btnSecedeSms.SetLeftRounding = True
        Me.btnSecedeSms.SetOnOff = True
        Me.btnSecedeSms.SetRightRounding = True
        Me.btnSecedeSms.SetSubTextMode = False
        Me.btnSecedeSms.SetXGap = 0
        Me.btnSecedeSms.SetYGap = 0
        Me.btnSecedeSms.Size = New System.Drawing.Size(72, 32)
        Me.btnSecedeSms.TabIndex = 3
        Me.btnSecedeSms.Text = "메시지"
        '
        'Label3
        '
        Me.Label3.Image = My.Resources.Resources.menu_div
        Me.Label3.Location = New System.Drawing.Point(144, 8)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(8, 32)
        Me.Label3.TabIndex = 2
        '
        'btnSecedeExcel
        '
        Me.btnSecedeExcel.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Normal
        Me.btnSecedeExcel.fnHelpButton = False
        Me.btnSecedeExcel.fnRightPadding = 0
        Me.btnSecedeExcel.fnSoftButton = True
        Me.btnSecedeExcel.Location = New System.Drawing.Point(240, 8)
        Me.btnSecedeExcel.Name = "btnSecedeExcel"
        Me.btnSecedeExcel.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Normal
        Me.btnSecedeExcel.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnSecedeExcel.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnSecedeExcel.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnSecedeExcel.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnSecedeExcel.SetFocusMark = True
        Me.btnSecedeExcel.SetImageXGap = 0
        Me.btnSecedeExcel.SetImageYGap = 0
        Me.btnSecedeExcel.SetLeftRounding = True
        Me.btnSecedeExcel.SetOnOff = True
        Me.btnSecedeExcel.SetRightRounding = True
        Me.btnSecedeExcel.SetSubTextMode = False
        Me.btnSecedeExcel.SetXGap = 0
        Me.btnSecedeExcel.SetYGap = 0
        Me.btnSecedeExcel.Size = New System.Drawing.Size(72, 32)
        Me.btnSecedeExcel.TabIndex = 4
        Me.btnSecedeExcel.Text = "엑셀"
        '
        'btnSecedeRefresh
        '
        Me.btnSecedeRefresh.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Blue
        Me.btnSecedeRefresh.fnHelpButton = False
        Me.btnSecedeRefresh.fnRightPadding = 0
        Me.btnSecedeRefresh.fnSoftButton = True
        Me.btnSecedeRefresh.Image = My.Resources.Resources.arrow_refresh
        Me.btnSecedeRefresh.Location = New System.Drawing.Point(8, 8)
        Me.btnSecedeRefresh.Name = "btnSecedeRefresh"
        Me.btnSecedeRefresh.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Normal
        Me.btnSecedeRefresh.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnSecedeRefresh.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnSecedeRefresh.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnSecedeRefresh.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnSecedeRefresh.SetFocusMark = True
        Me.btnSecedeRefresh.SetImageXGap = 0
        Me.btnSecedeRefresh.SetImageYGap = 0
        Me.btnSecedeRefresh.SetLeftRounding = True
        Me.btnSecedeRefresh.SetOnOff = True
        Me.btnSecedeRefresh.SetRightRounding = True
        Me.btnSecedeRefresh.SetSubTextMode = False
        Me.btnSecedeRefresh.SetXGap = 0
        Me.btnSecedeRefresh.SetYGap = 0
        Me.btnSecedeRefresh.Size = New System.Drawing.Size(32, 32)
        Me.btnSecedeRefresh.TabIndex = 0
        Me.btnSecedeRefresh.Text = " "
        '
        'tabPaymentSecede
        '
        Me.tabPaymentSecede.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.tabPaymentSecede.Controls.Add(Me.RiverPanel2)
        Me.tabPaymentSecede.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.tabPaymentSecede.Location = New System.Drawing.Point(4, 34)
        Me.tabPaymentSecede.Margin = New System.Windows.Forms.Padding(0)
        Me.tabPaymentSecede.Name = "tabPaymentSecede"
        Me.tabPaymentSecede.Padding = New System.Windows.Forms.Padding(5, 7, 7, 6)
        Me.tabPaymentSecede.Size = New System.Drawing.Size(1196, 565)
        Me.tabPaymentSecede.TabIndex = 8
        Me.tabPaymentSecede.Text = "만기 회원권"
        '
        'RiverPanel2
        '
        Me.RiverPanel2.Controls.Add(Me.lvStatusPaymentSecede)
        Me.RiverPanel2.Controls.Add(Me.stStatusPaymentSecede)
        Me.RiverPanel2.Controls.Add(Me.Panel13)
        Me.RiverPanel2.Controls.Add(Me.Panel14)
        Me.RiverPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RiverPanel2.fnSetDiameter = 0
        Me.RiverPanel2.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.RiverPanel2.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.RiverPanel2.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.RiverPanel2.Location = New System.Drawing.Point(5, 7)
        Me.RiverPanel2.Name = "RiverPanel2"
        Me.RiverPanel2.Padding = New System.Windows.Forms.Padding(1)
        Me.RiverPanel2.Size = New System.Drawing.Size(1184, 552)
        Me.RiverPanel2.TabIndex = 1
        '
        'lvStatusPaymentSecede
        '
        Me.lvStatusPaymentSecede.AllowColumnReorder = True
        Me.lvStatusPaymentSecede.AutoNoResult = True
        Me.lvStatusPaymentSecede.AutoSort = True
        Me.lvStatusPaymentSecede.AutoSortEndUpdate = True
        Me.lvStatusPaymentSecede.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lvStatusPaymentSecede.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.chMemberNoPayment, Me.chMemberNamePayment, Me.chCallNamePayment, Me.chNickNamePayment, Me.chMemberGroupPayment, Me.ColumnHeader22, Me.chAgeRangePayment, Me.chMobile1Payment, Me.ColumnHeader8, Me.ColumnHeader9, Me.ColumnHeader10, Me.ColumnHeader11, Me.ColumnHeader12, Me.ColumnHeader13, Me.chUserNamePayment, Me.ColumnHeader14, Me.ColumnHeader15})
        Me.lvStatusPaymentSecede.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lvStatusPaymentSecede.fnSetColumnSizeSaveTF = True
        Me.lvStatusPaymentSecede.fnSetCopyTF = True
        Me.lvStatusPaymentSecede.fnSetDelTF = True
        Me.lvStatusPaymentSecede.fnUseFilterTF = False
        Me.lvStatusPaymentSecede.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lvStatusPaymentSecede.FullRowSelect = True
        Me.lvStatusPaymentSecede.GridLines = True
        Me.lvStatusPaymentSecede.HideSelection = False
        Me.lvStatusPaymentSecede.Location = New System.Drawing.Point(1, 89)
        Me.lvStatusPaymentSecede.Name = "lvStatusPaymentSecede"
        Me.lvStatusPaymentSecede.Size = New System.Drawing.Size(1182, 439)
        Me.lvStatusPaymentSecede.TabIndex = 2
        Me.lvStatusPaymentSecede.UseCompatibleStateImageBehavior = False
        Me.lvStatusPaymentSecede.View = System.Windows.Forms.View.Details
        '
        'chMemberNoPayment
        '
        Me.chMemberNoPayment.Text = "회원번호"
        Me.chMemberNoPayment.Width = 100
        '
        'chMemberNamePayment
        '
        Me.chMemberNamePayment.Text = "이름"
        Me.chMemberNamePayment.Width = 80
        '
        'chCallNamePayment
        '
        Me.chCallNamePayment.Text = "호칭"
        '
        'chNickNamePayment
        '
        Me.chNickNamePayment.Text = "별명"
        Me.chNickNamePayment.Width = 80
        '
        'chMemberGroupPayment
        '
        Me.chMemberGroupPayment.Text = "그룹"
        Me.chMemberGroupPayment.Width = 80
        '
        'ColumnHeader22
        '
        Me.ColumnHeader22.Text = "성별"
        Me.ColumnHeader22.Width = 50
        '
        'chAgeRangePayment
        '
        Me.chAgeRangePayment.Text = "연령"
        Me.chAgeRangePayment.Width = 50
        '
        'chMobile1Payment
        '
        Me.chMobile1Payment.Text = "휴대폰"
        Me.chMobile1Payment.Width = 100
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Text = "구분"
        '
        'ColumnHeader9
        '
        Me.ColumnHeader9.Text = "상품명"
        Me.ColumnHeader9.Width = 150
        '
        'ColumnHeader10
        '
        Me.ColumnHeader10.Text = "이용료"
        Me.ColumnHeader10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader10.Width = 100
        '
        'ColumnHeader11
        '
        Me.ColumnHeader11.Text = "이용기간"
        Me.ColumnHeader11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader11.Width = 100
        '
        'ColumnHeader12
        '
        Me.ColumnHeader12.Text = "남은횟수"
        Me.ColumnHeader12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader12.Width = 80
        '
        'ColumnHeader13
        '
        Me.ColumnHeader13.Text = "남은시간"
        Me.ColumnHeader13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader13.Width = 80
        '
        'chUserNamePayment
        '
        Me.chUserNamePayment.Text = "담당자"
        Me.chUserNamePayment.Width = 80
        '
        'ColumnHeader14
        '
        Me.ColumnHeader14.Text = "판매일자"
        Me.ColumnHeader14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader14.Width = 100
        '
        'ColumnHeader15
        '
        Me.ColumnHeader15.Text = "납부일자"
        Me.ColumnHeader15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader15.Width = 100
        '
        'stStatusPaymentSecede
        '
        Me.stStatusPaymentSecede.BackColor = System.Drawing.Color.Transparent
        Me.stStatusPaymentSecede.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.stStatusPaymentSecede.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.stStatusPaymentSecede.Location = New System.Drawing.Point(1, 528)
        Me.stStatusPaymentSecede.Name = "stStatusPaymentSecede"
        Me.stStatusPaymentSecede.Size = New System.Drawing.Size(1182, 23)
        Me.stStatusPaymentSecede.TabIndex = 4
        '
        'Panel13
        '
        Me.Panel13.BackgroundImage = My.Resources.Resources.tab_search
        Me.Panel13.Controls.Add(Me.dtpPaymentSecedeDate)
        Me.Panel13.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel13.Location = New System.Drawing.Point(1, 49)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(1182, 40)
        Me.Panel13.TabIndex = 1
        '
        'dtpPaymentSecedeDate
        '
        Me.dtpPaymentSecedeDate.BackColor = System.Drawing.Color.White
        Me.dtpPaymentSecedeDate.fnSetFastDateView = True
        Me.dtpPaymentSecedeDate.fnSetViewMode = RiverControl.rcDateTermSearch.ViewMode.Daily
        Me.dtpPaymentSecedeDate.Location = New System.Drawing.Point(8, 8)
        Me.dtpPaymentSecedeDate.Name = "dtpPaymentSecedeDate"
        Me.dtpPaymentSecedeDate.Size = New System.Drawing.Size(304, 25)
        Me.dtpPaymentSecedeDate.TabIndex = 45
        '
        'Panel14
        '
        Me.Panel14.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel14.BackgroundImage = My.Resources.Resources.back_buttons
        Me.Panel14.Controls.Add(Me.btnPaymentMemberPopup)
        Me.Panel14.Controls.Add(Me.btnPaymentPrint)
        Me.Panel14.Controls.Add(Me.btnPaymentSms)
        Me.Panel14.Controls.Add(Me.Label10)
        Me.Panel14.Controls.Add(Me.btnPaymentExcel)
        Me.Panel14.Controls.Add(Me.btnPaymentRefresh)
        Me.Panel14.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel14.Location = New System.Drawing.Point(1, 1)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(1182, 48)
        Me.Panel14.TabIndex = 0
        '
        'btnPaymentMemberPopup
        '
        Me.btnPaymentMemberPopup.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Blue
        Me.btnPaymentMemberPopup.fnHelpButton = False
        Me.btnPaymentMemberPopup.fnRightPadding = 0
        Me.btnPaymentMemberPopup.fnSoftButton = True
        Me.btnPaymentMemberPopup.Image = My.Resources.Resources.application_double
        Me.btnPaymentMemberPopup.Location = New System.Drawing.Point(48, 8)
        Me.btnPaymentMemberPopup.Name = "btnPaymentMemberPopup"
        Me.btnPaymentMemberPopup.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Normal
        Me.btnPaymentMemberPopup.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnPaymentMemberPopup.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnPaymentMemberPopup.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnPaymentMemberPopup.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnPaymentMemberPopup.SetFocusMark = True
        Me.btnPaymentMemberPopup.SetImageXGap = 0
        Me.btnPaymentMemberPopup.SetImageYGap = 0
        Me.btnPaymentMemberPopup.SetLeftRounding = True
        Me.btnPaymentMemberPopup.SetOnOff = True
        Me.btnPaymentMemberPopup.SetRightRounding = True
        Me.btnPaymentMemberPopup.SetSubTextMode = False
        Me.btnPaymentMemberPopup.SetXGap = 0
        Me.btnPaymentMemberPopup.SetYGap = 0
        Me.btnPaymentMemberPopup.Size = New System.Drawing.Size(88, 32)
        Me.btnPaymentMemberPopup.TabIndex = 26
        Me.btnPaymentMemberPopup.Text = "회원정보"
        '
        'btnPaymentPrint
        '
        Me.btnPaymentPrint.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Normal
        Me.btnPaymentPrint.fnHelpButton = False
        Me.btnPaymentPrint.fnRightPadding = 0
        Me.btnPaymentPrint.fnSoftButton = True
        Me.btnPaymentPrint.Location = New System.Drawing.Point(320, 8)
        Me.btnPaymentPrint.Name = "btnPaymentPrint"
        Me.btnPaymentPrint.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Normal
        Me.btnPaymentPrint.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnPaymentPrint.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnPaymentPrint.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnPaymentPrint.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnPaymentPrint.SetFocusMark = True
        Me.btnPaymentPrint.SetImageXGap = 0
        Me.btnPaymentPrint.SetImageYGap = 0
        Me.btnPaymentPrint.SetLeftRounding = True
        Me.btnPaymentPrint.SetOnOff = True
        Me.btnPaymentPrint.SetRightRounding = True
        Me.btnPaymentPrint.SetSubTextMode = False
        Me.btnPaymentPrint.SetXGap = 0
        Me.btnPaymentPrint.SetYGap = 0
        Me.btnPaymentPrint.Size = New System.Drawing.Size(72, 32)
        Me.btnPaymentPrint.TabIndex = 25
        Me.btnPaymentPrint.Text = "출력"
        '
        'btnPaymentSms
        '
        Me.btnPaymentSms.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Normal
        Me.btnPaymentSms.fnHelpButton = False
        Me.btnPaymentSms.fnRightPadding = 0
        Me.btnPaymentSms.fnSoftButton = True
        Me.btnPaymentSms.Location = New System.Drawing.Point(160, 8)
        Me.btnPaymentSms.Name = "btnPaymentSms"
        Me.btnPaymentSms.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Normal
        Me.btnPaymentSms.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnPaymentSms.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnPaymentSms.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnPaymentSms.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnPaymentSms.SetFocusMark = True
        Me.btnPaymentSms.SetImageXGap = 0
        Me.btnPaymentSms.SetImageYGap = 0
        Me.btnPaymentSms.SetLeftRounding = True
        Me.btnPaymentSms.SetOnOff = True
        Me.btnPaymentSms.SetRightRounding = True
        Me.btnPaymentSms.SetSubTextMode = False
        Me.btnPaymentSms.SetXGap = 0
        Me.btnPaymentSms.SetYGap = 0
        Me.btnPaymentSms.Size = New System.Drawing.Size(72, 32)
        Me.btnPaymentSms.TabIndex = 3
        Me.btnPaymentSms.Text = "메시지"
        '
        'Label10
        '
        Me.Label10.Image = My.Resources.Resources.menu_div
        Me.Label10.Location = New System.Drawing.Point(144, 8)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(8, 32)
        Me.Label10.TabIndex = 2
        '
        'btnPaymentExcel
        '
        Me.btnPaymentExcel.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Normal
        Me.btnPaymentExcel.fnHelpButton = False
        Me.btnPaymentExcel.fnRightPadding = 0
        Me.btnPaymentExcel.fnSoftButton = True
        Me.btnPaymentExcel.Location = New System.Drawing.Point(240, 8)
        Me.btnPaymentExcel.Name = "btnPaymentExcel"
        Me.btnPaymentExcel.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Normal
        Me.btnPaymentExcel.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnPaymentExcel.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnPaymentExcel.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnPaymentExcel.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnPaymentExcel.SetFocusMark = True
        Me.btnPaymentExcel.SetImageXGap = 0
        Me.btnPaymentExcel.SetImageYGap = 0
        Me.btnPaymentExcel.SetLeftRounding = True
        Me.btnPaymentExcel.SetOnOff = True
        Me.btnPaymentExcel.SetRightRounding = True
        Me.btnPaymentExcel.SetSubTextMode = False
        Me.btnPaymentExcel.SetXGap = 0
        Me.btnPaymentExcel.SetYGap = 0
        Me.btnPaymentExcel.Size = New System.Drawing.Size(72, 32)
        Me.btnPaymentExcel.TabIndex = 4
        Me.btnPaymentExcel.Text = "엑셀"
        '
        'btnPaymentRefresh
        '
        Me.btnPaymentRefresh.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Blue
        Me.btnPaymentRefresh.fnHelpButton = False
        Me.btnPaymentRefresh.fnRightPadding = 0
        Me.btnPaymentRefresh.fnSoftButton = True
        Me.btnPaymentRefresh.Image = My.Resources.Resources.arrow_refresh
        Me.btnPaymentRefresh.Location = New System.Drawing.Point(8, 8)
        Me.btnPaymentRefresh.Name = "btnPaymentRefresh"
        Me.btnPaymentRefresh.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Normal
        Me.btnPaymentRefresh.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnPaymentRefresh.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnPaymentRefresh.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnPaymentRefresh.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnPaymentRefresh.SetFocusMark = True
        Me.btnPaymentRefresh.SetImageXGap = 0
        Me.btnPaymentRefresh.SetImageYGap = 0
        Me.btnPaymentRefresh.SetLeftRounding = True
        Me.btnPaymentRefresh.SetOnOff = True
        Me.btnPaymentRefresh.SetRightRounding = True
        Me.btnPaymentRefresh.SetSubTextMode = False
        Me.btnPaymentRefresh.SetXGap = 0
        Me.btnPaymentRefresh.SetYGap = 0
        Me.btnPaymentRefresh.Size = New System.Drawing.Size(32, 32)
        Me.btnPaymentRefresh.TabIndex = 0
        Me.btnPaymentRefresh.Text = " "
        '
        'tabPaymentRe
        '
        Me.tabPaymentRe.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.tabPaymentRe.Controls.Add(Me.RiverPanel1)
        Me.tabPaymentRe.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.tabPaymentRe.Location = New System.Drawing.Point(4, 34)
        Me.tabPaymentRe.Margin = New System.Windows.Forms.Padding(0)
        Me.tabPaymentRe.Name = "tabPaymentRe"
        Me.tabPaymentRe.Padding = New System.Windows.Forms.Padding(5, 7, 7, 6)
        Me.tabPaymentRe.Size = New System.Drawing.Size(1196, 565)
        Me.tabPaymentRe.TabIndex = 7
        Me.tabPaymentRe.Text = "재등록 회원권"
        '
        'RiverPanel1
        '
        Me.RiverPanel1.Controls.Add(Me.lvStatusPaymentRe)
        Me.RiverPanel1.Controls.Add(Me.stStatusPaymentRe)
        Me.RiverPanel1.Controls.Add(Me.Panel9)
        Me.RiverPanel1.Controls.Add(Me.Panel10)
        Me.RiverPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RiverPanel1.fnSetDiameter = 0
        Me.RiverPanel1.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.RiverPanel1.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.RiverPanel1.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.RiverPanel1.Location = New System.Drawing.Point(5, 7)
        Me.RiverPanel1.Name = "RiverPanel1"
        Me.RiverPanel1.Padding = New System.Windows.Forms.Padding(1)
        Me.RiverPanel1.Size = New System.Drawing.Size(1184, 552)
        Me.RiverPanel1.TabIndex = 1
        '
        'lvStatusPaymentRe
        '
        Me.lvStatusPaymentRe.AllowColumnReorder = True
        Me.lvStatusPaymentRe.AutoNoResult = True
        Me.lvStatusPaymentRe.AutoSort = True
        Me.lvStatusPaymentRe.AutoSortEndUpdate = True
        Me.lvStatusPaymentRe.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lvStatusPaymentRe.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.chMemberNoPaymentRe, Me.chMemberNamePaymentRe, Me.chCallNamePaymentRe, Me.chNickNamePaymentRe, Me.chMemberGroupPaymentRe, Me.ColumnHeader5, Me.chAgeRangePaymentRe, Me.chMobile1PaymentRe, Me.ColumnHeader16, Me.ColumnHeader17, Me.ColumnHeader18, Me.ColumnHeader19, Me.ColumnHeader20, Me.ColumnHeader21, Me.chUserNamePaymentRe, Me.ColumnHeader25, Me.ColumnHeader26})
        Me.lvStatusPaymentRe.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lvStatusPaymentRe.fnSetColumnSizeSaveTF = True
        Me.lvStatusPaymentRe.fnSetCopyTF = True
        Me.lvStatusPaymentRe.fnSetDelTF = True
        Me.lvStatusPaymentRe.fnUseFilterTF = False
        Me.lvStatusPaymentRe.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lvStatusPaymentRe.FullRowSelect = True
        Me.lvStatusPaymentRe.GridLines = True
        Me.lvStatusPaymentRe.HideSelection = False
        Me.lvStatusPaymentRe.Location = New System.Drawing.Point(1, 89)
        Me.lvStatusPaymentRe.Name = "lvStatusPaymentRe"
        Me.lvStatusPaymentRe.Size = New System.Drawing.Size(1182, 439)
        Me.lvStatusPaymentRe.TabIndex = 2
        Me.lvStatusPaymentRe.UseCompatibleStateImageBehavior = False
        Me.lvStatusPaymentRe.View = System.Windows.Forms.View.Details
        '
        'chMemberNoPaymentRe
        '
        Me.chMemberNoPaymentRe.Text = "회원번호"
        Me.chMemberNoPaymentRe.Width = 100
        '
        'chMemberNamePaymentRe
        '
        Me.chMemberNamePaymentRe.Text = "이름"
        Me.chMemberNamePaymentRe.Width = 80
        '
        'chCallNamePaymentRe
        '
        Me.chCallNamePaymentRe.Text = "호칭"
        '
        'chNickNamePaymentRe
        '
        Me.chNickNamePaymentRe.Text = "별명"
        Me.chNickNamePaymentRe.Width = 80
        '
        'chMemberGroupPaymentRe
        '
        Me.chMemberGroupPaymentRe.Text = "그룹"
        Me.chMemberGroupPaymentRe.Width = 80
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "성별"
        Me.ColumnHeader5.Width = 50
        '
        'chAgeRangePaymentRe
        '
        Me.chAgeRangePaymentRe.Text = "연령"
        Me.chAgeRangePaymentRe.Width = 50
        '
        'chMobile1PaymentRe
        '
        Me.chMobile1PaymentRe.Text = "휴대폰"
        Me.chMobile1PaymentRe.Width = 100
        '
        'ColumnHeader16
        '
        Me.ColumnHeader16.Text = "구분"
        '
        'ColumnHeader17
        '
        Me.ColumnHeader17.Text = "상품명"
        Me.ColumnHeader17.Width = 150
        '
        'ColumnHeader18
        '
        Me.ColumnHeader18.Text = "이용료"
        Me.ColumnHeader18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader18.Width = 80
        '
        'ColumnHeader19
        '
        Me.ColumnHeader19.Text = "이용기간"
        Me.ColumnHeader19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader19.Width = 100
        '
        'ColumnHeader20
        '
        Me.ColumnHeader20.Text = "남은횟수"
        Me.ColumnHeader20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader20.Width = 80
        '
        'ColumnHeader21
        '
        Me.ColumnHeader21.Text = "남은시간"
        Me.ColumnHeader21.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader21.Width = 80
        '
        'chUserNamePaymentRe
        '
        Me.chUserNamePaymentRe.Text = "담당자"
        Me.chUserNamePaymentRe.Width = 80
        '
        'ColumnHeader25
        '
        Me.ColumnHeader25.Text = "판매일자"
        Me.ColumnHeader25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader25.Width = 100
        '
        'ColumnHeader26
        '
        Me.ColumnHeader26.Text = "납부일자"
        Me.ColumnHeader26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader26.Width = 100
        '
        'stStatusPaymentRe
        '
        Me.stStatusPaymentRe.BackColor = System.Drawing.Color.Transparent
        Me.stStatusPaymentRe.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.stStatusPaymentRe.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.stStatusPaymentRe.Location = New System.Drawing.Point(1, 528)
        Me.stStatusPaymentRe.Name = "stStatusPaymentRe"
        Me.stStatusPaymentRe.Size = New System.Drawing.Size(1182, 23)
        Me.stStatusPaymentRe.TabIndex = 4
        '
        'Panel9
        '
        Me.Panel9.BackgroundImage = My.Resources.Resources.tab_search
        Me.Panel9.Controls.Add(Me.dtpPaymentReDate)
        Me.Panel9.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel9.Location = New System.Drawing.Point(1, 49)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(1182, 40)
        Me.Panel9.TabIndex = 1
        '
        'dtpPaymentReDate
        '
        Me.dtpPaymentReDate.BackColor = System.Drawing.Color.White
        Me.dtpPaymentReDate.fnSetFastDateView = True
        Me.dtpPaymentReDate.fnSetViewMode = RiverControl.rcDateTermSearch.ViewMode.Daily
        Me.dtpPaymentReDate.Location = New System.Drawing.Point(8, 8)
        Me.dtpPaymentReDate.Name = "dtpPaymentReDate"
        Me.dtpPaymentReDate.Size = New System.Drawing.Size(304, 25)
        Me.dtpPaymentReDate.TabIndex = 44
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel10.BackgroundImage = My.Resources.Resources.back_buttons
        Me.Panel10.Controls.Add(Me.btnPaymentReMemberPopup)
        Me.Panel10.Controls.Add(Me.btnPaymentRePrint)
        Me.Panel10.Controls.Add(Me.btnPaymentReSms)
        Me.Panel10.Controls.Add(Me.Label6)
        Me.Panel10.Controls.Add(Me.btnPaymentReExcel)
        Me.Panel10.Controls.Add(Me.btnPaymentReRefresh)
        Me.Panel10.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel10.Location = New System.Drawing.Point(1, 1)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(1182, 48)
        Me.Panel10.TabIndex = 0
        '
        'btnPaymentReMemberPopup
        '
        Me.btnPaymentReMemberPopup.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Blue
        Me.btnPaymentReMemberPopup.fnHelpButton = False
        Me.btnPaymentReMemberPopup.fnRightPadding = 0
        Me.btnPaymentReMemberPopup.fnSoftButton = True
        Me.btnPaymentReMemberPopup.Image = My.Resources.Resources.application_double
        Me.btnPaymentReMemberPopup.Location = New System.Drawing.Point(48, 8)
        Me.btnPaymentReMemberPopup.Name = "btnPaymentReMemberPopup"
        Me.btnPaymentReMemberPopup.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Normal
        Me.btnPaymentReMemberPopup.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnPaymentReMemberPopup.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnPaymentReMemberPopup.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnPaymentReMemberPopup.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnPaymentReMemberPopup.SetFocusMark = True
        Me.btnPaymentReMemberPopup.SetImageXGap = 0
        Me.btnPaymentReMemberPopup.SetImageYGap = 0
        Me.btnPaymentReMemberPopup.SetLeftRounding = True
        Me.btnPaymentReMemberPopup.SetOnOff = True
        Me.btnPaymentReMemberPopup.SetRightRounding = True
        Me.btnPaymentReMemberPopup.SetSubTextMode = False
        Me.btnPaymentReMemberPopup.SetXGap = 0
        Me.btnPaymentReMemberPopup.SetYGap = 0
        Me.btnPaymentReMemberPopup.Size = New System.Drawing.Size(88, 32)
        Me.btnPaymentReMemberPopup.TabIndex = 26
        Me.btnPaymentReMemberPopup.Text = "회원정보"
        '
        'btnPaymentRePrint
        '
        Me.btnPaymentRePrint.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Normal
        Me.btnPaymentRePrint.fnHelpButton = False
        Me.btnPaymentRePrint.fnRightPadding = 0
        Me.btnPaymentRePrint.fnSoftButton = True
        Me.btnPaymentRePrint.Location = New System.Drawing.Point(320, 8)
        Me.btnPaymentRePrint.Name = "btnPaymentRePrint"
        Me.btnPaymentRePrint.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Normal
        Me.btnPaymentRePrint.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnPaymentRePrint.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnPaymentRePrint.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnPaymentRePrint.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnPaymentRePrint.SetFocusMark = True
        Me.btnPaymentRePrint.SetImageXGap = 0
        Me.btnPaymentRePrint.SetImageYGap = 0
        Me.btnPaymentRePrint.SetLeftRounding = True
        Me.btnPaymentRePrint.SetOnOff = True
        Me.btnPaymentRePrint.SetRightRounding = True
        Me.btnPaymentRePrint.SetSubTextMode = False
        Me.btnPaymentRePrint.SetXGap = 0
        Me.btnPaymentRePrint.SetYGap = 0
        Me.btnPaymentRePrint.Size = New System.Drawing.Size(72, 32)
        Me.btnPaymentRePrint.TabIndex = 25
        Me.btnPaymentRePrint.Text = "출력"
        '
        'btnPaymentReSms
        '
        Me.btnPaymentReSms.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Normal
        Me.btnPaymentReSms.fnHelpButton = False
        Me.btnPaymentReSms.fnRightPadding = 0
        Me.btnPaymentReSms.fnSoftButton = True
        Me.btnPaymentReSms.Location = New System.Drawing.Point(160, 8)
        Me.btnPaymentReSms.Name = "btnPaymentReSms"
        Me.btnPaymentReSms.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Normal
        Me.btnPaymentReSms.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnPaymentReSms.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnPaymentReSms.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnPaymentReSms.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnPaymentReSms.SetFocusMark = True
        Me.btnPaymentReSms.SetImageXGap = 0
        Me.btnPaymentReSms.SetImageYGap = 0
        Me.btnPaymentReSms.SetLeftRounding = True
        Me.btnPaymentReSms.SetOnOff = True
        Me.btnPaymentReSms.SetRightRounding = True
        Me.btnPaymentReSms.SetSubTextMode = False
        Me.btnPaymentReSms.SetXGap = 0
        Me.btnPaymentReSms.SetYGap = 0
        Me.btnPaymentReSms.Size = New System.Drawing.Size(72, 32)
        Me.btnPaymentReSms.TabIndex = 3
        Me.btnPaymentReSms.Text = "메시지"
        '
        'Label6
        '
        Me.Label6.Image = My.Resources.Resources.menu_div
        Me.Label6.Location = New System.Drawing.Point(144, 8)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(8, 32)
        Me.Label6.TabIndex = 2
        '
        'btnPaymentReExcel
        '
        Me.btnPaymentReExcel.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Normal
        Me.btnPaymentReExcel.fnHelpButton = False
        Me.btnPaymentReExcel.fnRightPadding = 0
        Me.btnPaymentReExcel.fnSoftButton = True
        Me.btnPaymentReExcel.Location = New System.Drawing.Point(240, 8)
        Me.btnPaymentReExcel.Name = "btnPaymentReExcel"
        Me.btnPaymentReExcel.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Normal
        Me.btnPaymentReExcel.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnPaymentReExcel.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnPaymentReExcel.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnPaymentReExcel.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnPaymentReExcel.SetFocusMark = True
        Me.btnPaymentReExcel.SetImageXGap = 0
        Me.btnPaymentReExcel.SetImageYGap = 0
        Me.btnPaymentReExcel.SetLeftRounding = True
        Me.btnPaymentReExcel.SetOnOff = True
        Me.btnPaymentReExcel.SetRightRounding = True
        Me.btnPaymentReExcel.SetSubTextMode = False
        Me.btnPaymentReExcel.SetXGap = 0
        Me.btnPaymentReExcel.SetYGap = 0
        Me.btnPaymentReExcel.Size = New System.Drawing.Size(72, 32)
        Me.btnPaymentReExcel.TabIndex = 4
        Me.btnPaymentReExcel.Text = "엑셀"
        '
        'btnPaymentReRefresh
        '
        Me.btnPaymentReRefresh.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Blue
        Me.btnPaymentReRefresh.fnHelpButton = False
        Me.btnPaymentReRefresh.fnRightPadding = 0
        Me.btnPaymentReRefresh.fnSoftButton = True
        Me.btnPaymentReRefresh.Image = My.Resources.Resources.arrow_refresh
        Me.btnPaymentReRefresh.Location = New System.Drawing.Point(8, 8)
        Me.btnPaymentReRefresh.Name = "btnPaymentReRefresh"
        Me.btnPaymentReRefresh.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Normal
        Me.btnPaymentReRefresh.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnPaymentReRefresh.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnPaymentReRefresh.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnPaymentReRefresh.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnPaymentReRefresh.SetFocusMark = True
        Me.btnPaymentReRefresh.SetImageXGap = 0
        Me.btnPaymentReRefresh.SetImageYGap = 0
        Me.btnPaymentReRefresh.SetLeftRounding = True
        Me.btnPaymentReRefresh.SetOnOff = True
        Me.btnPaymentReRefresh.SetRightRounding = True
        Me.btnPaymentReRefresh.SetSubTextMode = False
        Me.btnPaymentReRefresh.SetXGap = 0
        Me.btnPaymentReRefresh.SetYGap = 0
        Me.btnPaymentReRefresh.Size = New System.Drawing.Size(32, 32)
        Me.btnPaymentReRefresh.TabIndex = 0
        Me.btnPaymentReRefresh.Text = " "
        '
        'tabMonthMember
        '
        Me.tabMonthMember.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.tabMonthMember.Controls.Add(Me.RiverPanel7)
        Me.tabMonthMember.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.tabMonthMember.Location = New System.Drawing.Point(4, 34)
        Me.tabMonthMember.Margin = New System.Windows.Forms.Padding(0)
        Me.tabMonthMember.Name = "tabMonthMember"
        Me.tabMonthMember.Padding = New System.Windows.Forms.Padding(5, 7, 7, 6)
        Me.tabMonthMember.Size = New System.Drawing.Size(1196, 565)
        Me.tabMonthMember.TabIndex = 3
        Me.tabMonthMember.Text = "월별 인원 현황"
        '
        'RiverPanel7
        '
        Me.RiverPanel7.Controls.Add(Me.chartMemberMonthly)
        Me.RiverPanel7.Controls.Add(Me.Label7)
        Me.RiverPanel7.Controls.Add(Me.lvStatusMemberMonthly)
        Me.RiverPanel7.Controls.Add(Me.Panel8)
        Me.RiverPanel7.Controls.Add(Me.Panel11)
        Me.RiverPanel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RiverPanel7.fnSetDiameter = 0
        Me.RiverPanel7.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.RiverPanel7.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.RiverPanel7.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.RiverPanel7.Location = New System.Drawing.Point(5, 7)
        Me.RiverPanel7.Name = "RiverPanel7"
        Me.RiverPanel7.Padding = New System.Windows.Forms.Padding(1)
        Me.RiverPanel7.Size = New System.Drawing.Size(1184, 552)
        Me.RiverPanel7.TabIndex = 37
        '
        'chartMemberMonthly
        '
        ChartArea1.AxisX.LineColor = System.Drawing.Color.Gray
        ChartArea1.AxisX.MajorGrid.LineColor = System.Drawing.Color.Gainsboro
        ChartArea1.AxisX.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea1.AxisX.MajorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea1.AxisX.MinorGrid.LineColor = System.Drawing.Color.Gray
        ChartArea1.AxisX.MinorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea1.AxisX2.LineColor = System.Drawing.Color.Gray
        ChartArea1.AxisX2.MajorGrid.LineColor = System.Drawing.Color.Gainsboro
        ChartArea1.AxisX2.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea1.AxisX2.MajorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea1.AxisX2.MinorGrid.LineColor = System.Drawing.Color.Gray
        ChartArea1.AxisX2.MinorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea1.AxisY.LineColor = System.Drawing.Color.Gray
        ChartArea1.AxisY.MajorGrid.LineColor = System.Drawing.Color.Gainsboro
        ChartArea1.AxisY.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea1.AxisY.MajorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea1.AxisY.MinorGrid.LineColor = System.Drawing.Color.Gray
        ChartArea1.AxisY.MinorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea1.AxisY2.LineColor = System.Drawing.Color.Gray
        ChartArea1.AxisY2.MajorGrid.LineColor = System.Drawing.Color.Gainsboro
        ChartArea1.AxisY2.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea1.AxisY2.MajorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea1.AxisY2.MinorGrid.LineColor = System.Drawing.Color.Gray
        ChartArea1.AxisY2.MinorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea1.Name = "ChartArea1"
        Me.chartMemberMonthly.ChartAreas.Add(ChartArea1)
        Me.chartMemberMonthly.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chartMemberMonthly.Location = New System.Drawing.Point(522, 89)
        Me.chartMemberMonthly.Name = "chartMemberMonthly"
        Me.chartMemberMonthly.Palette = System.Windows.Forms.DataVisualization.Charting.ChartColorPalette.None
        Me.chartMemberMonthly.PaletteCustomColors = New System.Drawing.Color() {System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(255, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(0, Byte), Integer))}
        Series1.ChartArea = "ChartArea1"
        Series1.Legend = "Legend1"
        Series1.Name = "Series1"
        Series2.BorderWidth = 2
        Series2.ChartArea = "ChartArea1"
        Series2.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series2.MarkerSize = 8
        Series2.MarkerStyle = System.Windows.Forms.DataVisualization.Charting.MarkerStyle.Circle
        Series2.Name = "Series2"
        Series2.YAxisType = System.Windows.Forms.DataVisualization.Charting.AxisType.Secondary
        Me.chartMemberMonthly.Series.Add(Series1)
        Me.chartMemberMonthly.Series.Add(Series2)
        Me.chartMemberMonthly.Size = New System.Drawing.Size(661, 462)
        Me.chartMemberMonthly.TabIndex = 2
        Me.chartMemberMonthly.Text = "차트"
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.Label7.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label7.Location = New System.Drawing.Point(521, 89)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(1, 462)
        Me.Label7.TabIndex = 53
        '
        'lvStatusMemberMonthly
        '
        Me.lvStatusMemberMonthly.AllowColumnReorder = True
        Me.lvStatusMemberMonthly.AutoNoResult = False
        Me.lvStatusMemberMonthly.AutoSort = True
        Me.lvStatusMemberMonthly.AutoSortEndUpdate = True
        Me.lvStatusMemberMonthly.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lvStatusMemberMonthly.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader37, Me.ColumnHeader40, Me.ColumnHeader42, Me.ColumnHeader45, Me.ColumnHeader46, Me.ColumnHeader49})
        Me.lvStatusMemberMonthly.Dock = System.Windows.Forms.DockStyle.Left
        Me.lvStatusMemberMonthly.fnSetColumnSizeSaveTF = True
        Me.lvStatusMemberMonthly.fnSetCopyTF = True
        Me.lvStatusMemberMonthly.fnSetDelTF = True
        Me.lvStatusMemberMonthly.fnUseFilterTF = False
        Me.lvStatusMemberMonthly.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lvStatusMemberMonthly.FullRowSelect = True
        Me.lvStatusMemberMonthly.GridLines = True
        Me.lvStatusMemberMonthly.HideSelection = False
        Me.lvStatusMemberMonthly.Location = New System.Drawing.Point(1, 89)
        Me.lvStatusMemberMonthly.Name = "lvStatusMemberMonthly"
        Me.lvStatusMemberMonthly.Size = New System.Drawing.Size(520, 462)
        Me.lvStatusMemberMonthly.TabIndex = 6
        Me.lvStatusMemberMonthly.UseCompatibleStateImageBehavior = False
        Me.lvStatusMemberMonthly.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader37
        '
        Me.ColumnHeader37.Text = "월"
        '
        'ColumnHeader40
        '
        Me.ColumnHeader40.Text = "전체"
        Me.ColumnHeader40.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader40.Width = 80
        '
        'ColumnHeader42
        '
        Me.ColumnHeader42.Text = "증감"
        '
        'ColumnHeader45
        '
        Me.ColumnHeader45.Text = "신규"
        Me.ColumnHeader45.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader45.Width = 80
        '
        'ColumnHeader46
        '
        Me.ColumnHeader46.Text = "증감"
        '
        'ColumnHeader49
        '
        Me.ColumnHeader49.Text = "통계 작성 일시"
        Me.ColumnHeader49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader49.Width = 150
        '
        'Panel8
        '
        Me.Panel8.BackgroundImage = My.Resources.Resources.tab_search
        Me.Panel8.Controls.Add(Me.dtpMonthlyDate)
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel8.Location = New System.Drawing.Point(1, 49)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(1182, 40)
        Me.Panel8.TabIndex = 1
        '
        'dtpMonthlyDate
        '
        Me.dtpMonthlyDate.BackColor = System.Drawing.Color.White
        Me.dtpMonthlyDate.fnSetFastDateView = True
        Me.dtpMonthlyDate.fnSetViewMode = RiverControl.rcDateTermSearch.ViewMode.Monthly
        Me.dtpMonthlyDate.Location = New System.Drawing.Point(8, 8)
        Me.dtpMonthlyDate.Name = "dtpMonthlyDate"
        Me.dtpMonthlyDate.Size = New System.Drawing.Size(304, 25)
        Me.dtpMonthlyDate.TabIndex = 46
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel11.BackgroundImage = My.Resources.Resources.back_buttons
        Me.Panel11.Controls.Add(Me.Label4)
        Me.Panel11.Controls.Add(Me.btnMonthlyExcel)
        Me.Panel11.Controls.Add(Me.btnMonthlyRefresh)
        Me.Panel11.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel11.Location = New System.Drawing.Point(1, 1)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(1182, 48)
        Me.Panel11.TabIndex = 0
        '
        'Label4
        '
        Me.Label4.Image = My.Resources.Resources.menu_div
        Me.Label4.Location = New System.Drawing.Point(48, 8)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(8, 32)
        Me.Label4.TabIndex = 3
        '
        'btnMonthlyExcel
        '
        Me.btnMonthlyExcel.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Normal
        Me.btnMonthlyExcel.fnHelpButton = False
        Me.btnMonthlyExcel.fnRightPadding = 0
        Me.btnMonthlyExcel.fnSoftButton = True
        Me.btnMonthlyExcel.Location = New System.Drawing.Point(64, 8)
        Me.btnMonthlyExcel.Name = "btnMonthlyExcel"
        Me.btnMonthlyExcel.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Normal
        Me.btnMonthlyExcel.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMonthlyExcel.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMonthlyExcel.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMonthlyExcel.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMonthlyExcel.SetFocusMark = True
        Me.btnMonthlyExcel.SetImageXGap = 0
        Me.btnMonthlyExcel.SetImageYGap = 0
        Me.btnMonthlyExcel.SetLeftRounding = True
        Me.btnMonthlyExcel.SetOnOff = True
        Me.btnMonthlyExcel.SetRightRounding = True
        Me.btnMonthlyExcel.SetSubTextMode = False
        Me.btnMonthlyExcel.SetXGap = 0
        Me.btnMonthlyExcel.SetYGap = 0
        Me.btnMonthlyExcel.Size = New System.Drawing.Size(72, 32)
        Me.btnMonthlyExcel.TabIndex = 6
        Me.btnMonthlyExcel.Text = "엑셀"
        '
        'btnMonthlyRefresh
        '
        Me.btnMonthlyRefresh.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Blue
        Me.btnMonthlyRefresh.fnHelpButton = False
        Me.btnMonthlyRefresh.fnRightPadding = 0
        Me.btnMonthlyRefresh.fnSoftButton = True
        Me.btnMonthlyRefresh.Image = My.Resources.Resources.arrow_refresh
        Me.btnMonthlyRefresh.Location = New System.Drawing.Point(8, 8)
        Me.btnMonthlyRefresh.Name = "btnMonthlyRefresh"
        Me.btnMonthlyRefresh.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Normal
        Me.btnMonthlyRefresh.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMonthlyRefresh.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMonthlyRefresh.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMonthlyRefresh.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMonthlyRefresh.SetFocusMark = True
        Me.btnMonthlyRefresh.SetImageXGap = 0
        Me.btnMonthlyRefresh.SetImageYGap = 0
        Me.btnMonthlyRefresh.SetLeftRounding = True
        Me.btnMonthlyRefresh.SetOnOff = True
        Me.btnMonthlyRefresh.SetRightRounding = True
        Me.btnMonthlyRefresh.SetSubTextMode = False
        Me.btnMonthlyRefresh.SetXGap = 0
        Me.btnMonthlyRefresh.SetYGap = 0
        Me.btnMonthlyRefresh.Size = New System.Drawing.Size(32, 32)
        Me.btnMonthlyRefresh.TabIndex = 0
        Me.btnMonthlyRefresh.Text = " "
        '
        'tabRegReason
        '
        Me.tabRegReason.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.tabRegReason.Controls.Add(Me.RiverPanel10)
        Me.tabRegReason.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.tabRegReason.Location = New System.Drawing.Point(4, 34)
        Me.tabRegReason.Margin = New System.Windows.Forms.Padding(0)
        Me.tabRegReason.Name = "tabRegReason"
        Me.tabRegReason.Padding = New System.Windows.Forms.Padding(5, 7, 7, 6)
        Me.tabRegReason.Size = New System.Drawing.Size(1196, 565)
        Me.tabRegReason.TabIndex = 5
        Me.tabRegReason.Text = "등록 목적별"
        '
        'RiverPanel10
        '
        Me.RiverPanel10.Controls.Add(Me.chartRegReason)
        Me.RiverPanel10.Controls.Add(Me.Label8)
        Me.RiverPanel10.Controls.Add(Me.lvStatusRegReason)
        Me.RiverPanel10.Controls.Add(Me.Panel3)
        Me.RiverPanel10.Controls.Add(Me.Panel12)
        Me.RiverPanel10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RiverPanel10.fnSetDiameter = 0
        Me.RiverPanel10.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.RiverPanel10.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.RiverPanel10.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.RiverPanel10.Location = New System.Drawing.Point(5, 7)
        Me.RiverPanel10.Name = "RiverPanel10"
        Me.RiverPanel10.Padding = New System.Windows.Forms.Padding(1)
        Me.RiverPanel10.Size = New System.Drawing.Size(1184, 552)
        Me.RiverPanel10.TabIndex = 42
        '
        'chartRegReason
        '
        ChartArea7.AxisX.LineColor = System.Drawing.Color.Gray
        ChartArea7.AxisX.MajorGrid.LineColor = System.Drawing.Color.Gainsboro
        ChartArea7.AxisX.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea7.AxisX.MajorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea7.AxisX.MinorGrid.LineColor = System.Drawing.Color.Gray
        ChartArea7.AxisX.MinorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea7.AxisX2.LineColor = System.Drawing.Color.Gray
        ChartArea7.AxisX2.MajorGrid.LineColor = System.Drawing.Color.Gainsboro
        ChartArea7.AxisX2.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea7.AxisX2.MajorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea7.AxisX2.MinorGrid.LineColor = System.Drawing.Color.Gray
        ChartArea7.AxisX2.MinorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea7.AxisY.LineColor = System.Drawing.Color.Gray
        ChartArea7.AxisY.MajorGrid.LineColor = System.Drawing.Color.Gainsboro
        ChartArea7.AxisY.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea7.AxisY.MajorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea7.AxisY.MinorGrid.LineColor = System.Drawing.Color.Gray
        ChartArea7.AxisY.MinorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea7.AxisY2.LineColor = System.Drawing.Color.Gray
        ChartArea7.AxisY2.MajorGrid.LineColor = System.Drawing.Color.Gainsboro
        ChartArea7.AxisY2.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea7.AxisY2.MajorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea7.AxisY2.MinorGrid.LineColor = System.Drawing.Color.Gray
        ChartArea7.AxisY2.MinorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea7.Name = "ChartArea1"
        Me.chartRegReason.ChartAreas.Add(ChartArea7)
        Me.chartRegReason.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chartRegReason.Location = New System.Drawing.Point(226, 89)
        Me.chartRegReason.Name = "chartRegReason"
        Me.chartRegReason.Palette = System.Windows.Forms.DataVisualization.Charting.ChartColorPalette.None
        Me.chartRegReason.PaletteCustomColors = New System.Drawing.Color() {System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(113, Byte), Integer))}
        Series5.BorderWidth = 2
        Series5.ChartArea = "ChartArea1"
        Series5.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series5.Legend = "Legend1"
        Series5.MarkerSize = 8
        Series5.MarkerStyle = System.Windows.Forms.DataVisualization.Charting.MarkerStyle.Circle
        Series5.Name = "Series1"
        Series5.XValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.UInt32
        Series5.YValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.UInt32
        Me.chartRegReason.Series.Add(Series5)
        Me.chartRegReason.Size = New System.Drawing.Size(957, 462)
        Me.chartRegReason.TabIndex = 3
        Me.chartRegReason.Text = "차트"
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.Label8.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label8.Location = New System.Drawing.Point(225, 89)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(1, 462)
        Me.Label8.TabIndex = 53
        '
        'lvStatusRegReason
        '
        Me.lvStatusRegReason.AllowColumnReorder = True
        Me.lvStatusRegReason.AutoNoResult = False
        Me.lvStatusRegReason.AutoSort = True
        Me.lvStatusRegReason.AutoSortEndUpdate = True
        Me.lvStatusRegReason.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lvStatusRegReason.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.chRegReason})
        Me.lvStatusRegReason.Dock = System.Windows.Forms.DockStyle.Left
        Me.lvStatusRegReason.fnSetColumnSizeSaveTF = True
        Me.lvStatusRegReason.fnSetCopyTF = True
        Me.lvStatusRegReason.fnSetDelTF = True
        Me.lvStatusRegReason.fnUseFilterTF = False
        Me.lvStatusRegReason.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lvStatusRegReason.FullRowSelect = True
        Me.lvStatusRegReason.GridLines = True
        Me.lvStatusRegReason.HideSelection = False
        Me.lvStatusRegReason.Location = New System.Drawing.Point(1, 89)
        Me.lvStatusRegReason.Name = "lvStatusRegReason"
        Me.lvStatusRegReason.Size = New System.Drawing.Size(224, 462)
        Me.lvStatusRegReason.TabIndex = 7
        Me.lvStatusRegReason.UseCompatibleStateImageBehavior = False
        Me.lvStatusRegReason.View = System.Windows.Forms.View.Details
        '
        'chRegReason
        '
        Me.chRegReason.Text = "등록 목적"
        Me.chRegReason.Width = 150
        '
        'Panel3
        '
        Me.Panel3.BackgroundImage = My.Resources.Resources.tab_search
        Me.Panel3.Controls.Add(Me.dtpRegReason)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(1, 49)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1182, 40)
        Me.Panel3.TabIndex = 1
        '
        'dtpRegReason
        '
        Me.dtpRegReason.BackColor = System.Drawing.Color.White
        Me.dtpRegReason.fnSetFastDateView = True
        Me.dtpRegReason.fnSetViewMode = RiverControl.rcDateTermSearch.ViewMode.Monthly
        Me.dtpRegReason.Location = New System.Drawing.Point(8, 8)
        Me.dtpRegReason.Name = "dtpRegReason"
        Me.dtpRegReason.Size = New System.Drawing.Size(304, 25)
        Me.dtpRegReason.TabIndex = 47
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel12.BackgroundImage = My.Resources.Resources.back_buttons
        Me.Panel12.Controls.Add(Me.Label5)
        Me.Panel12.Controls.Add(Me.btnRegReasonExcel)
        Me.Panel12.Controls.Add(Me.btnRegReasonRefresh)
        Me.Panel12.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel12.Location = New System.Drawing.Point(1, 1)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(1182, 48)
        Me.Panel12.TabIndex = 0
        '
        'Label5
        '
        Me.Label5.Image = My.Resources.Resources.menu_div
        Me.Label5.Location = New System.Drawing.Point(48, 8)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(8, 32)
        Me.Label5.TabIndex = 3
        '
        'btnRegReasonExcel
        '
        Me.btnRegReasonExcel.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Normal
        Me.btnRegReasonExcel.fnHelpButton = False
        Me.btnRegReasonExcel.fnRightPadding = 0
        Me.btnRegReasonExcel.fnSoftButton = True
        Me.btnRegReasonExcel.Location = New System.Drawing.Point(64, 8)
        Me.btnRegReasonExcel.Name = "btnRegReasonExcel"
        Me.btnRegReasonExcel.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Normal
        Me.btnRegReasonExcel.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnRegReasonExcel.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnRegReasonExcel.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnRegReasonExcel.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnRegReasonExcel.SetFocusMark = True
        Me.btnRegReasonExcel.SetImageXGap = 0
        Me.btnRegReasonExcel.SetImageYGap = 0
        Me.btnRegReasonExcel.SetLeftRounding = True
        Me.btnRegReasonExcel.SetOnOff = True
        Me.btnRegReasonExcel.SetRightRounding = True
        Me.btnRegReasonExcel.SetSubTextMode = False
        Me.btnRegReasonExcel.SetXGap = 0
        Me.btnRegReasonExcel.SetYGap = 0
        Me.btnRegReasonExcel.Size = New System.Drawing.Size(72, 32)
        Me.btnRegReasonExcel.TabIndex = 6
        Me.btnRegReasonExcel.Text = "엑셀"
        '
        'btnRegReasonRefresh
        '
        Me.btnRegReasonRefresh.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Blue
        Me.btnRegReasonRefresh.fnHelpButton = False
        Me.btnRegReasonRefresh.fnRightPadding = 0
        Me.btnRegReasonRefresh.fnSoftButton = True
        Me.btnRegReasonRefresh.Image = My.Resources.Resources.arrow_refresh
        Me.btnRegReasonRefresh.Location = New System.Drawing.Point(8, 8)
        Me.btnRegReasonRefresh.Name = "btnRegReasonRefresh"
        Me.btnRegReasonRefresh.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Normal
        Me.btnRegReasonRefresh.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnRegReasonRefresh.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnRegReasonRefresh.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnRegReasonRefresh.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnRegReasonRefresh.SetFocusMark = True
        Me.btnRegReasonRefresh.SetImageXGap = 0
        Me.btnRegReasonRefresh.SetImageYGap = 0
        Me.btnRegReasonRefresh.SetLeftRounding = True
        Me.btnRegReasonRefresh.SetOnOff = True
        Me.btnRegReasonRefresh.SetRightRounding = True
        Me.btnRegReasonRefresh.SetSubTextMode = False
        Me.btnRegReasonRefresh.SetXGap = 0
        Me.btnRegReasonRefresh.SetYGap = 0
        Me.btnRegReasonRefresh.Size = New System.Drawing.Size(32, 32)
        Me.btnRegReasonRefresh.TabIndex = 0
        Me.btnRegReasonRefresh.Text = " "
        '
        'tabAdverChannel
        '
        Me.tabAdverChannel.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.tabAdverChannel.Controls.Add(Me.RiverPanel9)
        Me.tabAdverChannel.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.tabAdverChannel.Location = New System.Drawing.Point(4, 34)
        Me.tabAdverChannel.Margin = New System.Windows.Forms.Padding(0)
        Me.tabAdverChannel.Name = "tabAdverChannel"
        Me.tabAdverChannel.Padding = New System.Windows.Forms.Padding(5, 7, 7, 6)
        Me.tabAdverChannel.Size = New System.Drawing.Size(1196, 565)
        Me.tabAdverChannel.TabIndex = 6
        Me.tabAdverChannel.Text = "유입 경로별"
        '
        'RiverPanel9
        '
        Me.RiverPanel9.Controls.Add(Me.chartAdverChannel)
        Me.RiverPanel9.Controls.Add(Me.Label9)
        Me.RiverPanel9.Controls.Add(Me.lvStatusAdverChannel)
        Me.RiverPanel9.Controls.Add(Me.Panel1)
        Me.RiverPanel9.Controls.Add(Me.Panel2)
        Me.RiverPanel9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RiverPanel9.fnSetDiameter = 0
        Me.RiverPanel9.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.RiverPanel9.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.RiverPanel9.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.RiverPanel9.Location = New System.Drawing.Point(5, 7)
        Me.RiverPanel9.Name = "RiverPanel9"
        Me.RiverPanel9.Padding = New System.Windows.Forms.Padding(1)
        Me.RiverPanel9.Size = New System.Drawing.Size(1184, 552)
        Me.RiverPanel9.TabIndex = 41
        '
        'chartAdverChannel
        '
        ChartArea8.AxisX.LineColor = System.Drawing.Color.Gray
        ChartArea8.AxisX.MajorGrid.LineColor = System.Drawing.Color.Gainsboro
        ChartArea8.AxisX.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea8.AxisX.MajorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea8.AxisX.MinorGrid.LineColor = System.Drawing.Color.Gray
        ChartArea8.AxisX.MinorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea8.AxisX2.LineColor = System.Drawing.Color.Gray
        ChartArea8.AxisX2.MajorGrid.LineColor = System.Drawing.Color.Gainsboro
        ChartArea8.AxisX2.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea8.AxisX2.MajorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea8.AxisX2.MinorGrid.LineColor = System.Drawing.Color.Gray
        ChartArea8.AxisX2.MinorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea8.AxisY.LineColor = System.Drawing.Color.Gray
        ChartArea8.AxisY.MajorGrid.LineColor = System.Drawing.Color.Gainsboro
        ChartArea8.AxisY.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea8.AxisY.MajorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea8.AxisY.MinorGrid.LineColor = System.Drawing.Color.Gray
        ChartArea8.AxisY.MinorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea8.AxisY2.LineColor = System.Drawing.Color.Gray
        ChartArea8.AxisY2.MajorGrid.LineColor = System.Drawing.Color.Gainsboro
        ChartArea8.AxisY2.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea8.AxisY2.MajorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea8.AxisY2.MinorGrid.LineColor = System.Drawing.Color.Gray
        ChartArea8.AxisY2.MinorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea8.Name = "ChartArea1"
        Me.chartAdverChannel.ChartAreas.Add(ChartArea8)
        Me.chartAdverChannel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chartAdverChannel.Location = New System.Drawing.Point(226, 89)
        Me.chartAdverChannel.Name = "chartAdverChannel"
        Me.chartAdverChannel.Palette = System.Windows.Forms.DataVisualization.Charting.ChartColorPalette.None
        Me.chartAdverChannel.PaletteCustomColors = New System.Drawing.Color() {System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(113, Byte), Integer))}
        Series6.BorderWidth = 2
        Series6.ChartArea = "ChartArea1"
        Series6.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series6.Legend = "Legend1"
        Series6.MarkerSize = 8
        Series6.MarkerStyle = System.Windows.Forms.DataVisualization.Charting.MarkerStyle.Circle
        Series6.Name = "Series1"
        Series6.XValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.UInt32
        Series6.YValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.UInt32
        Me.chartAdverChannel.Series.Add(Series6)
        Me.chartAdverChannel.Size = New System.Drawing.Size(957, 462)
        Me.chartAdverChannel.TabIndex = 3
        Me.chartAdverChannel.Text = "차트"
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.Label9.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label9.Location = New System.Drawing.Point(225, 89)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(1, 462)
        Me.Label9.TabIndex = 53
        '
        'lvStatusAdverChannel
        '
        Me.lvStatusAdverChannel.AllowColumnReorder = True
        Me.lvStatusAdverChannel.AutoNoResult = False
        Me.lvStatusAdverChannel.AutoSort = True
        Me.lvStatusAdverChannel.AutoSortEndUpdate = True
        Me.lvStatusAdverChannel.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lvStatusAdverChannel.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.chAdverChannel})
        Me.lvStatusAdverChannel.Dock = System.Windows.Forms.DockStyle.Left
        Me.lvStatusAdverChannel.fnSetColumnSizeSaveTF = True
        Me.lvStatusAdverChannel.fnSetCopyTF = True
        Me.lvStatusAdverChannel.fnSetDelTF = True
        Me.lvStatusAdverChannel.fnUseFilterTF = False
        Me.lvStatusAdverChannel.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lvStatusAdverChannel.FullRowSelect = True
        Me.lvStatusAdverChannel.GridLines = True
        Me.lvStatusAdverChannel.HideSelection = False
        Me.lvStatusAdverChannel.Location = New System.Drawing.Point(1, 89)
        Me.lvStatusAdverChannel.Name = "lvStatusAdverChannel"
        Me.lvStatusAdverChannel.Size = New System.Drawing.Size(224, 462)
        Me.lvStatusAdverChannel.TabIndex = 38
        Me.lvStatusAdverChannel.UseCompatibleStateImageBehavior = False
        Me.lvStatusAdverChannel.View = System.Windows.Forms.View.Details
        '
        'chAdverChannel
        '
        Me.chAdverChannel.Text = "유입 경로"
        Me.chAdverChannel.Width = 150
        '
        'Panel1
        '
        Me.Panel1.BackgroundImage = My.Resources.Resources.tab_search
        Me.Panel1.Controls.Add(Me.dtpAdverChannel)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(1, 49)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1182, 40)
        Me.Panel1.TabIndex = 1
        '
        'dtpAdverChannel
        '
        Me.dtpAdverChannel.BackColor = System.Drawing.Color.White
        Me.dtpAdverChannel.fnSetFastDateView = True
        Me.dtpAdverChannel.fnSetViewMode = RiverControl.rcDateTermSearch.ViewMode.Monthly
        Me.dtpAdverChannel.Location = New System.Drawing.Point(8, 8)
        Me.dtpAdverChannel.Name = "dtpAdverChannel"
        Me.dtpAdverChannel.Size = New System.Drawing.Size(304, 25)
        Me.dtpAdverChannel.TabIndex = 48
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel2.BackgroundImage = My.Resources.Resources.back_buttons
        Me.Panel2.Controls.Add(Me.btnAdverChannelExcel)
        Me.Panel2.Controls.Add(Me.btnAdverChannelRefresh)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(1, 1)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1182, 48)
        Me.Panel2.TabIndex = 0
        '
        'btnAdverChannelExcel
        '
        Me.btnAdverChannelExcel.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Normal
        Me.btnAdverChannelExcel.fnHelpButton = False
        Me.btnAdverChannelExcel.fnRightPadding = 0
        Me.btnAdverChannelExcel.fnSoftButton = True
        Me.btnAdverChannelExcel.Location = New System.Drawing.Point(64, 8)
        Me.btnAdverChannelExcel.Name = "btnAdverChannelExcel"
        Me.btnAdverChannelExcel.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Normal
        Me.btnAdverChannelExcel.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnAdverChannelExcel.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnAdverChannelExcel.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnAdverChannelExcel.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnAdverChannelExcel.SetFocusMark = True
        Me.btnAdverChannelExcel.SetImageXGap = 0
        Me.btnAdverChannelExcel.SetImageYGap = 0
        Me.btnAdverChannelExcel.SetLeftRounding = True
        Me.btnAdverChannelExcel.SetOnOff = True
        Me.btnAdverChannelExcel.SetRightRounding = True
        Me.btnAdverChannelExcel.SetSubTextMode = False
        Me.btnAdverChannelExcel.SetXGap = 0
        Me.btnAdverChannelExcel.SetYGap = 0
        Me.btnAdverChannelExcel.Size = New System.Drawing.Size(72, 32)
        Me.btnAdverChannelExcel.TabIndex = 6
        Me.btnAdverChannelExcel.Text = "엑셀"
        '
        'btnAdverChannelRefresh
        '
        Me.btnAdverChannelRefresh.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Blue
        Me.btnAdverChannelRefresh.fnHelpButton = False
        Me.btnAdverChannelRefresh.fnRightPadding = 0
        Me.btnAdverChannelRefresh.fnSoftButton = True
        Me.btnAdverChannelRefresh.Image = My.Resources.Resources.arrow_refresh
        Me.btnAdverChannelRefresh.Location = New System.Drawing.Point(8, 8)
        Me.btnAdverChannelRefresh.Name = "btnAdverChannelRefresh"
        Me.btnAdverChannelRefresh.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Normal
        Me.btnAdverChannelRefresh.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnAdverChannelRefresh.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnAdverChannelRefresh.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnAdverChannelRefresh.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnAdverChannelRefresh.SetFocusMark = True
        Me.btnAdverChannelRefresh.SetImageXGap = 0
        Me.btnAdverChannelRefresh.SetImageYGap = 0
        Me.btnAdverChannelRefresh.SetLeftRounding = True
        Me.btnAdverChannelRefresh.SetOnOff = True
        Me.btnAdverChannelRefresh.SetRightRounding = True
        Me.btnAdverChannelRefresh.SetSubTextMode = False
        Me.btnAdverChannelRefresh.SetXGap = 0
        Me.btnAdverChannelRefresh.SetYGap = 0
        Me.btnAdverChannelRefresh.Size = New System.Drawing.Size(32, 32)
        Me.btnAdverChannelRefresh.TabIndex = 0
        Me.btnAdverChannelRefresh.Text = " "
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.TabPage3.Controls.Add(Me.RiverPanel4)
        Me.TabPage3.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.TabPage3.Location = New System.Drawing.Point(4, 34)
        Me.TabPage3.Margin = New System.Windows.Forms.Padding(0)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(5, 7, 7, 6)
        Me.TabPage3.Size = New System.Drawing.Size(1196, 565)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "회원 분포"
        '
        'RiverPanel4
        '
        Me.RiverPanel4.Controls.Add(Me.TableLayoutPanel1)
        Me.RiverPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RiverPanel4.fnSetDiameter = 0
        Me.RiverPanel4.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.RiverPanel4.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.RiverPanel4.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.RiverPanel4.Location = New System.Drawing.Point(5, 7)
        Me.RiverPanel4.Margin = New System.Windows.Forms.Padding(0)
        Me.RiverPanel4.Name = "RiverPanel4"
        Me.RiverPanel4.Padding = New System.Windows.Forms.Padding(1)
        Me.RiverPanel4.Size = New System.Drawing.Size(1184, 552)
        Me.RiverPanel4.TabIndex = 37
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Chart2, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Chart1, 0, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(1, 1)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1182, 550)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'Chart2
        '
        ChartArea9.AxisX.LineColor = System.Drawing.Color.Gray
        ChartArea9.AxisX.MajorGrid.LineColor = System.Drawing.Color.Gainsboro
        ChartArea9.AxisX.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea9.AxisX.MajorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea9.AxisX.MinorGrid.LineColor = System.Drawing.Color.Gray
        ChartArea9.AxisX.MinorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea9.AxisX2.LineColor = System.Drawing.Color.Gray
        ChartArea9.AxisX2.MajorGrid.LineColor = System.Drawing.Color.Gainsboro
        ChartArea9.AxisX2.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea9.AxisX2.MajorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea9.AxisX2.MinorGrid.LineColor = System.Drawing.Color.Gray
        ChartArea9.AxisX2.MinorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea9.AxisY.LineColor = System.Drawing.Color.Gray
        ChartArea9.AxisY.MajorGrid.LineColor = System.Drawing.Color.Gainsboro
        ChartArea9.AxisY.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea9.AxisY.MajorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea9.AxisY.MinorGrid.LineColor = System.Drawing.Color.Gray
        ChartArea9.AxisY.MinorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea9.AxisY2.LineColor = System.Drawing.Color.Gray
        ChartArea9.AxisY2.MajorGrid.LineColor = System.Drawing.Color.Gainsboro
        ChartArea9.AxisY2.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea9.AxisY2.MajorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea9.AxisY2.MinorGrid.LineColor = System.Drawing.Color.Gray
        ChartArea9.AxisY2.MinorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea9.Name = "ChartArea1"
        Me.Chart2.ChartAreas.Add(ChartArea9)
        Me.Chart2.Dock = System.Windows.Forms.DockStyle.Fill
        Legend1.Alignment = System.Drawing.StringAlignment.Center
        Legend1.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Bottom
        Legend1.Name = "Legend1"
        Me.Chart2.Legends.Add(Legend1)
        Me.Chart2.Location = New System.Drawing.Point(591, 0)
        Me.Chart2.Margin = New System.Windows.Forms.Padding(0)
        Me.Chart2.Name = "Chart2"
        Me.Chart2.Palette = System.Windows.Forms.DataVisualization.Charting.ChartColorPalette.None
        Me.Chart2.PaletteCustomColors = New System.Drawing.Color() {System.Drawing.Color.SteelBlue, System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(90, Byte), Integer), CType(CType(90, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(110, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(110, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(130, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(130, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(170, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(190, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(210, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))}
        Series7.ChartArea = "ChartArea1"
        Series7.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Pie
        Series7.IsValueShownAsLabel = True
        Series7.LabelForeColor = System.Drawing.Color.White
        Series7.Legend = "Legend1"
        Series7.Name = "Series1"
        Series7.YAxisType = System.Windows.Forms.DataVisualization.Charting.AxisType.Secondary
        Me.Chart2.Series.Add(Series7)
        Me.Chart2.Size = New System.Drawing.Size(591, 550)
        Me.Chart2.TabIndex = 0
        Me.Chart2.Text = "차트"
        Title1.Font = New System.Drawing.Font("맑은 고딕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Title1.Name = "Title1"
        Title1.Text = "연령 분포"
        Me.Chart2.Titles.Add(Title1)
        '
        'Chart1
        '
        ChartArea10.AxisX.LineColor = System.Drawing.Color.Gray
        ChartArea10.AxisX.MajorGrid.LineColor = System.Drawing.Color.Gainsboro
        ChartArea10.AxisX.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea10.AxisX.MajorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea10.AxisX.MinorGrid.LineColor = System.Drawing.Color.Gray
        ChartArea10.AxisX.MinorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea10.AxisX2.LineColor = System.Drawing.Color.Gray
        ChartArea10.AxisX2.MajorGrid.LineColor = System.Drawing.Color.Gainsboro
        ChartArea10.AxisX2.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea10.AxisX2.MajorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea10.AxisX2.MinorGrid.LineColor = System.Drawing.Color.Gray
        ChartArea10.AxisX2.MinorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea10.AxisY.LineColor = System.Drawing.Color.Gray
        ChartArea10.AxisY.MajorGrid.LineColor = System.Drawing.Color.Gainsboro
        ChartArea10.AxisY.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea10.AxisY.MajorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea10.AxisY.MinorGrid.LineColor = System.Drawing.Color.Gray
        ChartArea10.AxisY.MinorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea10.AxisY2.LineColor = System.Drawing.Color.Gray
        ChartArea10.AxisY2.MajorGrid.LineColor = System.Drawing.Color.Gainsboro
        ChartArea10.AxisY2.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea10.AxisY2.MajorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea10.AxisY2.MinorGrid.LineColor = System.Drawing.Color.Gray
        ChartArea10.AxisY2.MinorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea10.Name = "ChartArea1"
        Me.Chart1.ChartAreas.Add(ChartArea10)
        Me.Chart1.Dock = System.Windows.Forms.DockStyle.Fill
        Legend2.Alignment = System.Drawing.StringAlignment.Center
        Legend2.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Bottom
        Legend2.Name = "Legend1"
        Me.Chart1.Legends.Add(Legend2)
        Me.Chart1.Location = New System.Drawing.Point(0, 0)
        Me.Chart1.Margin = New System.Windows.Forms.Padding(0)
        Me.Chart1.Name = "Chart1"
        Me.Chart1.Palette = System.Windows.Forms.DataVisualization.Charting.ChartColorPalette.None
        Me.Chart1.PaletteCustomColors = New System.Drawing.Color() {System.Drawing.Color.MediumSeaGreen, System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(90, Byte), Integer), CType(CType(90, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(120, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(120, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(210, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))}
        Series8.ChartArea = "ChartArea1"
        Series8.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Pie
        Series8.IsValueShownAsLabel = True
        Series8.LabelForeColor = System.Drawing.Color.White
        Series8.Legend = "Legend1"
        Series8.Name = "Series1"
        Series8.YAxisType = System.Windows.Forms.DataVisualization.Charting.AxisType.Secondary
        Me.Chart1.Series.Add(Series8)
        Me.Chart1.Size = New System.Drawing.Size(591, 550)
        Me.Chart1.TabIndex = 0
        Me.Chart1.Text = "차트"
        Title2.Font = New System.Drawing.Font("맑은 고딕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Title2.Name = "Title1"
        Title2.Text = "성별 분포"
        Me.Chart1.Titles.Add(Title2)
        '
        'Label1
        '
        Me.Label1.Image = My.Resources.Resources.menu_div
        Me.Label1.Location = New System.Drawing.Point(48, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(8, 32)
        Me.Label1.TabIndex = 3
        '
        'ucStatusMember
        '
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "ucStatusMember"
        Me.Controls.SetChildIndex(Me.pnlProgress, 0)
        Me.Controls.SetChildIndex(Me.TabControl1, 0)
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.tabMemberNew.ResumeLayout(False)
        Me.RiverPanel3.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.tabMemberSecede.ResumeLayout(False)
        Me.RiverPanel5.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.tabPaymentSecede.ResumeLayout(False)
        Me.RiverPanel2.ResumeLayout(False)
        Me.Panel13.ResumeLayout(False)
        Me.Panel14.ResumeLayout(False)
        Me.tabPaymentRe.ResumeLayout(False)
        Me.RiverPanel1.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        Me.Panel10.ResumeLayout(False)
        Me.tabMonthMember.ResumeLayout(False)
        Me.RiverPanel7.ResumeLayout(False)
        CType(Me.chartMemberMonthly, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel8.ResumeLayout(False)
        Me.Panel11.ResumeLayout(False)
        Me.tabRegReason.ResumeLayout(False)
        Me.RiverPanel10.ResumeLayout(False)
        CType(Me.chartRegReason, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel12.ResumeLayout(False)
        Me.tabAdverChannel.ResumeLayout(False)
        Me.RiverPanel9.ResumeLayout(False)
        CType(Me.chartAdverChannel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.RiverPanel4.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.Chart2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
