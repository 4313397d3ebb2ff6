Partial Class ucStatusPayment
    Inherits uc00UserControl

    '''<summary>
    '''NOTE: The following procedure is required by the Windows Form Designer
    '''It can be modified using the Windows Form Designer.  
    '''Do not modify it using the code editor.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucStatusPayment))
        Dim ChartArea1 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend1 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series1 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series2 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series3 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series4 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series5 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim ChartArea2 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend2 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim ChartArea3 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend3 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim ChartArea4 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend4 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim ChartArea5 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend5 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series6 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title1 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim ChartArea6 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend6 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series7 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title2 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim ChartArea7 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend7 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series8 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title3 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim ChartArea8 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend8 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series9 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title4 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim ChartArea9 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend9 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series10 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title5 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim ChartArea10 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend10 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series11 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title6 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim ChartArea11 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend11 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series12 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title7 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.tabPayCalendar = New System.Windows.Forms.TabPage()
        Me.RiverPanel6 = New RiverControl.RiverPanel()
        Me.UcCalendar1 = New RenriLia.ucCalendar()
        Me.LineSplitter = New System.Windows.Forms.Label()
        Me.lvStatusPayment = New RiverControl.RiverLsitView()
        Me.ColumnHeader20 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader21 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader27 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader28 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.imgWeather = New System.Windows.Forms.ImageList(Me.components)
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.dtpPaymentDate = New RiverControl.rcDateTermSearch()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.btnAccountDetail = New RiverControl.RiverButtonTop()
        Me.btnPaymentPrintRight = New RiverControl.RiverButtonTop()
        Me.btnPaymentPrint = New RiverControl.RiverButtonTop()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.btnPaymentExcel = New RiverControl.RiverButtonTop()
        Me.btnPaymentRefresh = New RiverControl.RiverButtonTop()
        Me.tabPayDaily = New System.Windows.Forms.TabPage()
        Me.RiverPanel1 = New RiverControl.RiverPanel()
        Me.chartPaymentDaily = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.btnSearchDaily = New RiverControl.RiverButton()
        Me.cboUserNameDaily = New RiverControl.RiverCombo()
        Me.cboMemberGroupDaily = New RiverControl.RiverCombo()
        Me.cboStatusDiv = New RiverControl.RiverCombo()
        Me.cboProductDaily = New RiverControl.RiverCombo()
        Me.cboChartDivDaily = New RiverControl.RiverCombo()
        Me.dtpPayDaily = New RiverControl.rcDateTermSearch()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.chkStatusC = New RiverControl.rcCheckBox()
        Me.chkStatusB = New RiverControl.rcCheckBox()
        Me.chkStatusA = New RiverControl.rcCheckBox()
        Me.chkStatusAll = New RiverControl.rcCheckBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.btnDailyRefresh = New RiverControl.RiverButtonTop()
        Me.RiverPanel2 = New RiverControl.RiverPanel()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.txtStatusDailyC = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtStatusDailyD = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.txtStatusDailyA2 = New System.Windows.Forms.Label()
        Me.txtStatusDailyA = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.txtStatusDailyB2 = New System.Windows.Forms.Label()
        Me.txtStatusDailyB = New System.Windows.Forms.Label()
        Me.tabPayProduct = New System.Windows.Forms.TabPage()
        Me.RiverPanel3 = New RiverControl.RiverPanel()
        Me.Splitter3 = New System.Windows.Forms.Splitter()
        Me.chartProduct = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.lvPayGraphProduct = New RiverControl.RiverLsitView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader6 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader7 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader8 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader9 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader10 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader11 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader12 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader13 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader14 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader15 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.btnPrintPayGraphProduct = New RiverControl.RiverButton()
        Me.cboProductGroup = New RiverControl.RiverCombo()
        Me.dtpPayGraphProduct = New RiverControl.rcDateTermSearch()
        Me.cboChartDivProduct = New RiverControl.RiverCombo()
        Me.tabPayGroup = New System.Windows.Forms.TabPage()
        Me.RiverPanel10 = New RiverControl.RiverPanel()
        Me.Splitter2 = New System.Windows.Forms.Splitter()
        Me.chartGroup = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.lvPayGraphGroup = New RiverControl.RiverLsitView()
        Me.chMemberGroupGroup = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader159 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader160 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader161 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader162 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader163 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader164 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader165 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader166 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader167 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader168 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader169 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader170 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader133 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader16 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Panel18 = New System.Windows.Forms.Panel()
        Me.btnPrintPayGraphGroup = New RiverControl.RiverButton()
        Me.dtpPayGraphGroup = New RiverControl.rcDateTermSearch()
        Me.cboChartDivGroup = New RiverControl.RiverCombo()
        Me.tabPayUser = New System.Windows.Forms.TabPage()
        Me.RiverPanel11 = New RiverControl.RiverPanel()
        Me.Splitter1 = New System.Windows.Forms.Splitter()
        Me.chartUser = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.lvPayGraphUser = New RiverControl.RiverLsitView()
        Me.chUserNameUser = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader135 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader136 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader137 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader138 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader139 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader140 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader141 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader142 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader143 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader144 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader145 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader146 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader147 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader17 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Panel19 = New System.Windows.Forms.Panel()
        Me.btnPrintPayGraphUser = New RiverControl.RiverButton()
        Me.rsPayUserTF = New RiverControl.rcSwitch()
        Me.dtpPayGraphUser = New RiverControl.rcDateTermSearch()
        Me.cboChartDivUser = New RiverControl.RiverCombo()
        Me.tabPayWeather = New System.Windows.Forms.TabPage()
        Me.RiverPanel12 = New RiverControl.RiverPanel()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.lvPaymentWeather = New RiverControl.RiverLsitView()
        Me.ColumnHeader152 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader154 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader153 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader157 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.lvPaymentTempHigh = New RiverControl.RiverLsitView()
        Me.ColumnHeader150 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader155 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader151 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader171 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.lvPaymentTempLow = New RiverControl.RiverLsitView()
        Me.ColumnHeader148 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader156 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader149 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader172 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chartTempHigh = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.chartWeather = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.chartTempLow = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Panel20 = New System.Windows.Forms.Panel()
        Me.dtpPayGraphWeather = New RiverControl.rcDateTermSearch()
        Me.tabPayGraph = New System.Windows.Forms.TabPage()
        Me.RiverPanel4 = New RiverControl.RiverPanel()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.chartReason = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.chartChannel = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.chartGender = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.chartAge = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.dtpPayGraphDate = New RiverControl.rcDateTermSearch()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.tabPayCalendar.SuspendLayout()
        Me.RiverPanel6.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.tabPayDaily.SuspendLayout()
        Me.RiverPanel1.SuspendLayout()
        CType(Me.chartPaymentDaily, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.RiverPanel2.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.tabPayProduct.SuspendLayout()
        Me.RiverPanel3.SuspendLayout()
        CType(Me.chartProduct, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        Me.tabPayGroup.SuspendLayout()
        Me.RiverPanel10.SuspendLayout()
        CType(Me.chartGroup, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel18.SuspendLayout()
        Me.tabPayUser.SuspendLayout()
        Me.RiverPanel11.SuspendLayout()
        CType(Me.chartUser, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel19.SuspendLayout()
        Me.tabPayWeather.SuspendLayout()
        Me.RiverPanel12.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        CType(Me.chartTempHigh, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chartWeather, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chartTempLow, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel20.SuspendLayout()
        Me.tabPayGraph.SuspendLayout()
        Me.RiverPanel4.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.chartReason, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chartChannel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chartGender, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chartAge, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel17.SuspendLayout()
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
        Me.TabControl1.Controls.Add(Me.tabPayCalendar)
        Me.TabControl1.Controls.Add(Me.tabPayDaily)
        Me.TabControl1.Controls.Add(Me.tabPayProduct)
        Me.TabControl1.Controls.Add(Me.tabPayGroup)
        Me.TabControl1.Controls.Add(Me.tabPayUser)
        Me.TabControl1.Controls.Add(Me.tabPayWeather)
        Me.TabControl1.Controls.Add(Me.tabPayGraph)
        Me.TabControl1.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(-1, -1)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.Padding = New System.Drawing.Point(12, 8)
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1334, 603)
        Me.TabControl1.TabIndex = 1
        '
        'tabPayCalendar
        '
        Me.tabPayCalendar.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.tabPayCalendar.Controls.Add(Me.RiverPanel6)
        Me.tabPayCalendar.Location = New System.Drawing.Point(4, 34)
        Me.tabPayCalendar.Margin = New System.Windows.Forms.Padding(0)
        Me.tabPayCalendar.Name = "tabPayCalendar"
        Me.tabPayCalendar.Padding = New System.Windows.Forms.Padding(5, 7, 7, 6)
        Me.tabPayCalendar.Size = New System.Drawing.Size(1326, 565)
        Me.tabPayCalendar.TabIndex = 15
        Me.tabPayCalendar.Text = "정산 달력"
        '
        'RiverPanel6
        '
        Me.RiverPanel6.Controls.Add(Me.UcCalendar1)
        Me.RiverPanel6.Controls.Add(Me.LineSplitter)
        Me.RiverPanel6.Controls.Add(Me.lvStatusPayment)
        Me.RiverPanel6.Controls.Add(Me.Panel9)
        Me.RiverPanel6.Controls.Add(Me.Panel10)
        Me.RiverPanel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RiverPanel6.fnSetDiameter = 0
        Me.RiverPanel6.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.RiverPanel6.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.RiverPanel6.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.RiverPanel6.Location = New System.Drawing.Point(5, 7)
        Me.RiverPanel6.Name = "RiverPanel6"
        Me.RiverPanel6.Padding = New System.Windows.Forms.Padding(1)
        Me.RiverPanel6.Size = New System.Drawing.Size(1314, 552)
        Me.RiverPanel6.TabIndex = 36
        '
        'UcCalendar1
        '
        Me.UcCalendar1.BackColor = System.Drawing.Color.White
        Me.UcCalendar1.Cursor = System.Windows.Forms.Cursors.Default
        Me.UcCalendar1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UcCalendar1.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.UcCalendar1.Location = New System.Drawing.Point(1, 89)
        Me.UcCalendar1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.UcCalendar1.Name = "UcCalendar1"
        Me.UcCalendar1.Size = New System.Drawing.Size(912, 462)
        Me.UcCalendar1.TabIndex = 56
        '
        'LineSplitter
        '
        Me.LineSplitter.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.LineSplitter.Dock = System.Windows.Forms.DockStyle.Right
        Me.LineSplitter.Location = New System.Drawing.Point(913, 89)
        Me.LineSplitter.Name = "LineSplitter"
        Me.LineSplitter.Size = New System.Drawing.Size(1, 462)
        Me.LineSplitter.TabIndex = 53
        '
        'lvStatusPayment
        '
        Me.lvStatusPayment.AllowColumnReorder = True
        Me.lvStatusPayment.AutoNoResult = False
        Me.lvStatusPayment.AutoSort = True
        Me.lvStatusPayment.AutoSortEndUpdate = True
        Me.lvStatusPayment.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lvStatusPayment.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader20, Me.ColumnHeader21, Me.ColumnHeader27, Me.ColumnHeader28})
        Me.lvStatusPayment.Dock = System.Windows.Forms.DockStyle.Right
        Me.lvStatusPayment.fnSetColumnSizeSaveTF = True
        Me.lvStatusPayment.fnSetCopyTF = True
        Me.lvStatusPayment.fnSetDelTF = True
        Me.lvStatusPayment.fnUseFilterTF = False
        Me.lvStatusPayment.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lvStatusPayment.FullRowSelect = True
        Me.lvStatusPayment.GridLines = True
        Me.lvStatusPayment.HideSelection = False
        Me.lvStatusPayment.Location = New System.Drawing.Point(914, 89)
        Me.lvStatusPayment.Name = "lvStatusPayment"
        Me.lvStatusPayment.Size = New System.Drawing.Size(399, 462)
        Me.lvStatusPayment.SmallImageList = Me.imgWeather
        Me.lvStatusPayment.TabIndex = 34
        Me.lvStatusPayment.UseCompatibleStateImageBehavior = False
        Me.lvStatusPayment.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader20
        '
        Me.ColumnHeader20.Text = "일"
        '
        'ColumnHeader21
        '
        Me.ColumnHeader21.Text = "수입"
        Me.ColumnHeader21.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader21.Width = 100
        '
        'ColumnHeader27
        '
        Me.ColumnHeader27.Text = "지출"
        Me.ColumnHeader27.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader27.Width = 100
        '
        'ColumnHeader28
        '
        Me.ColumnHeader28.Text = "잔액"
        Me.ColumnHeader28.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader28.Width = 100
        '
        'imgWeather
        '
        Me.imgWeather.ImageStream = CType(resources.GetObject("imgWeather.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgWeather.TransparentColor = System.Drawing.Color.Transparent
        Me.imgWeather.Images.SetKeyName(0, "ic_weather_1.png")
        Me.imgWeather.Images.SetKeyName(1, "ic_weather_2.png")
        Me.imgWeather.Images.SetKeyName(2, "ic_weather_3.png")
        Me.imgWeather.Images.SetKeyName(3, "ic_weather_4.png")
        Me.imgWeather.Images.SetKeyName(4, "ic_weather_5.png")
        Me.imgWeather.Images.SetKeyName(5, "ic_weather_6.png")
        Me.imgWeather.Images.SetKeyName(6, "ic_weather_7.png")
        Me.imgWeather.Images.SetKeyName(7, "ic_status.png")
        '
        'Panel9
        '
        Me.Panel9.BackgroundImage = My.Resources.Resources.tab_search
        Me.Panel9.Controls.Add(Me.dtpPaymentDate)
        Me.Panel9.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel9.Location = New System.Drawing.Point(1, 49)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(1312, 40)
        Me.Panel9.TabIndex = 1
        '
        'dtpPaymentDate
        '
        Me.dtpPaymentDate.BackColor = System.Drawing.Color.White
        Me.dtpPaymentDate.fnSetFastDateView = True
        Me.dtpPaymentDate.fnSetViewMode = RiverControl.rcDateTermSearch.ViewMode.vmMonthly
        Me.dtpPaymentDate.Location = New System.Drawing.Point(8, 8)
        Me.dtpPaymentDate.Name = "dtpPaymentDate"
        Me.dtpPaymentDate.Size = New System.Drawing.Size(304, 25)
        Me.dtpPaymentDate.TabIndex = 43
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel10.BackgroundImage = My.Resources.Resources.back_buttons
        Me.Panel10.Controls.Add(Me.Label10)
        Me.Panel10.Controls.Add(Me.btnAccountDetail)
        Me.Panel10.Controls.Add(Me.btnPaymentPrintRight)
        Me.Panel10.Controls.Add(Me.btnPaymentPrint)
        Me.Panel10.Controls.Add(Me.Label6)
        Me.Panel10.Controls.Add(Me.btnPaymentExcel)
        Me.Panel10.Controls.Add(Me.btnPaymentRefresh)
        Me.Panel10.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel10.Location = New System.Drawing.Point(1, 1)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(1312, 48)
        Me.Panel10.TabIndex = 0
        '
        'Label10
        '
        Me.Label10.Image = CType(resources.GetObject("Label10.Image"), System.Drawing.Image)
        Me.Label10.Location = New System.Drawing.Point(176, 8)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(8, 32)
        Me.Label10.TabIndex = 28
        '
        'btnAccountDetail
        '
        Me.btnAccountDetail.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Default
        Me.btnAccountDetail.fnHelpButton = False
        Me.btnAccountDetail.fnRightPadding = 0
        Me.btnAccountDetail.fnSoftButton = True
        Me.btnAccountDetail.Location = New System.Drawing.Point(64, 8)
        Me.btnAccountDetail.Name = "btnAccountDetail"
        Me.btnAccountDetail.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.None
        Me.btnAccountDetail.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnAccountDetail.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnAccountDetail.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnAccountDetail.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnAccountDetail.SetFocusMark = True
        Me.btnAccountDetail.SetImageXGap = 0
        Me.btnAccountDetail.SetImageYGap = 0
        Me.btnAccountDetail.SetLeftRounding = True
        Me.btnAccountDetail.SetOnOff = True
        Me.btnAccountDetail.SetRightRounding = True
        Me.btnAccountDetail.SetSubTextMode = False
        Me.btnAccountDetail.SetXGap = 0
        Me.btnAccountDetail.SetYGap = 0
        Me.btnAccountDetail.Size = New System.Drawing.Size(104, 32)
        Me.btnAccountDetail.TabIndex = 27
        Me.btnAccountDetail.Text = "일별 세부 내역"
        '
        'btnPaymentPrintRight
        '
        Me.btnPaymentPrintRight.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Right
        Me.btnPaymentPrintRight.fnHelpButton = False
        Me.btnPaymentPrintRight.fnRightPadding = 0
        Me.btnPaymentPrintRight.fnSoftButton = True
        Me.btnPaymentPrintRight.Location = New System.Drawing.Point(352, 8)
        Me.btnPaymentPrintRight.Name = "btnPaymentPrintRight"
        Me.btnPaymentPrintRight.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.None
        Me.btnPaymentPrintRight.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnPaymentPrintRight.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnPaymentPrintRight.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnPaymentPrintRight.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnPaymentPrintRight.SetFocusMark = True
        Me.btnPaymentPrintRight.SetImageXGap = 0
        Me.btnPaymentPrintRight.SetImageYGap = 0
        Me.btnPaymentPrintRight.SetLeftRounding = True
        Me.btnPaymentPrintRight.SetOnOff = True
        Me.btnPaymentPrintRight.SetRightRounding = True
        Me.btnPaymentPrintRight.SetSubTextMode = False
        Me.btnPaymentPrintRight.SetXGap = 0
        Me.btnPaymentPrintRight.SetYGap = 0
        Me.btnPaymentPrintRight.Size = New System.Drawing.Size(72, 32)
        Me.btnPaymentPrintRight.TabIndex = 26
        Me.btnPaymentPrintRight.Text = "출력→"
        '
        'btnPaymentPrint
        '
        Me.btnPaymentPrint.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Right
        Me.btnPaymentPrint.fnHelpButton = False
        Me.btnPaymentPrint.fnRightPadding = 0
        Me.btnPaymentPrint.fnSoftButton = True
        Me.btnPaymentPrint.Location = New System.Drawing.Point(272, 8)
        Me.btnPaymentPrint.Name = "btnPaymentPrint"
        Me.btnPaymentPrint.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.None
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
        'Label6
        '
        Me.Label6.Image = My.Resources.Resources.menu_div
        Me.Label6.Location = New System.Drawing.Point(48, 8)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(8, 32)
        Me.Label6.TabIndex = 3
        '
        'btnPaymentExcel
        '
        Me.btnPaymentExcel.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Right
        Me.btnPaymentExcel.fnHelpButton = False
        Me.btnPaymentExcel.fnRightPadding = 0
        Me.btnPaymentExcel.fnSoftButton = True
        Me.btnPaymentExcel.Location = New System.Drawing.Point(192, 8)
        Me.btnPaymentExcel.Name = "btnPaymentExcel"
        Me.btnPaymentExcel.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.None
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
        Me.btnPaymentExcel.TabIndex = 6
        Me.btnPaymentExcel.Text = "엑셀"
        '
        'btnPaymentRefresh
        '
        Me.btnPaymentRefresh.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Left
        Me.btnPaymentRefresh.fnHelpButton = False
        Me.btnPaymentRefresh.fnRightPadding = 0
        Me.btnPaymentRefresh.fnSoftButton = True
        Me.btnPaymentRefresh.Image = My.Resources.Resources.arrow_refresh
        Me.btnPaymentRefresh.Location = New System.Drawing.Point(8, 8)
        Me.btnPaymentRefresh.Name = "btnPaymentRefresh"
        Me.btnPaymentRefresh.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.None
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
        Me.btnPaymentRefresh.Text = "확인"
        '
        'tabPayDaily
        '
        Me.tabPayDaily.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.tabPayDaily.Controls.Add(Me.RiverPanel1)
        Me.tabPayDaily.Controls.Add(Me.RiverPanel2)
        Me.tabPayDaily.Location = New System.Drawing.Point(4, 34)
        Me.tabPayDaily.Margin = New System.Windows.Forms.Padding(0)
        Me.tabPayDaily.Name = "tabPayDaily"
        Me.tabPayDaily.Padding = New System.Windows.Forms.Padding(5, 7, 7, 6)
        Me.tabPayDaily.Size = New System.Drawing.Size(1326, 565)
        Me.tabPayDaily.TabIndex = 13
        Me.tabPayDaily.Text = "판매 통계"
        '
        'RiverPanel1
        '
        Me.RiverPanel1.Controls.Add(Me.chartPaymentDaily)
        Me.RiverPanel1.Controls.Add(Me.Panel1)
        Me.RiverPanel1.Controls.Add(Me.Panel2)
        Me.RiverPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RiverPanel1.fnSetDiameter = 0
        Me.RiverPanel1.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.RiverPanel1.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.RiverPanel1.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.RiverPanel1.Location = New System.Drawing.Point(5, 7)
        Me.RiverPanel1.Name = "RiverPanel1"
        Me.RiverPanel1.Padding = New System.Windows.Forms.Padding(1)
        Me.RiverPanel1.Size = New System.Drawing.Size(1108, 552)
        Me.RiverPanel1.TabIndex = 5
        '
        'chartPaymentDaily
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
        Me.chartPaymentDaily.ChartAreas.Add(ChartArea1)
        Me.chartPaymentDaily.Dock = System.Windows.Forms.DockStyle.Fill
        Legend1.Alignment = System.Drawing.StringAlignment.Center
        Legend1.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Bottom
        Legend1.Name = "Legend1"
        Me.chartPaymentDaily.Legends.Add(Legend1)
        Me.chartPaymentDaily.Location = New System.Drawing.Point(1, 89)
        Me.chartPaymentDaily.Name = "chartPaymentDaily"
        Me.chartPaymentDaily.Palette = System.Windows.Forms.DataVisualization.Charting.ChartColorPalette.None
        Me.chartPaymentDaily.PaletteCustomColors = New System.Drawing.Color() {System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(113, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(113, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(186, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(211, Byte), Integer))}
        Series1.BorderWidth = 2
        Series1.ChartArea = "ChartArea1"
        Series1.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series1.IsValueShownAsLabel = True
        Series1.Legend = "Legend1"
        Series1.LegendText = "전체 건수"
        Series1.MarkerSize = 8
        Series1.MarkerStyle = System.Windows.Forms.DataVisualization.Charting.MarkerStyle.Circle
        Series1.Name = "Series1"
        Series1.YValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.Int32
        Series2.BorderWidth = 2
        Series2.ChartArea = "ChartArea1"
        Series2.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.SplineArea
        Series2.IsValueShownAsLabel = True
        Series2.Legend = "Legend1"
        Series2.LegendText = "전체 금액(천원)"
        Series2.MarkerSize = 8
        Series2.MarkerStyle = System.Windows.Forms.DataVisualization.Charting.MarkerStyle.Circle
        Series2.Name = "Series2"
        Series2.YAxisType = System.Windows.Forms.DataVisualization.Charting.AxisType.Secondary
        Series2.YValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.Int64
        Series3.BorderWidth = 2
        Series3.ChartArea = "ChartArea1"
        Series3.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series3.IsValueShownAsLabel = True
        Series3.Legend = "Legend1"
        Series3.LegendText = "선택 건수"
        Series3.MarkerSize = 8
        Series3.MarkerStyle = System.Windows.Forms.DataVisualization.Charting.MarkerStyle.Circle
        Series3.Name = "Series3"
        Series3.YValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.Int32
        Series4.BorderWidth = 2
        Series4.ChartArea = "ChartArea1"
        Series4.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.SplineArea
        Series4.IsValueShownAsLabel = True
        Series4.Legend = "Legend1"
        Series4.LegendText = "선택 금액(천원)"
        Series4.MarkerSize = 8
        Series4.MarkerStyle = System.Windows.Forms.DataVisualization.Charting.MarkerStyle.Circle
        Series4.Name = "Series4"
        Series4.YAxisType = System.Windows.Forms.DataVisualization.Charting.AxisType.Secondary
        Series4.YValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.Int64
        Series5.BorderDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        Series5.BorderWidth = 2
        Series5.ChartArea = "ChartArea1"
        Series5.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series5.Legend = "Legend1"
        Series5.LegendText = "매출 평균(천원)"
        Series5.Name = "Series5"
        Series5.YAxisType = System.Windows.Forms.DataVisualization.Charting.AxisType.Secondary
        Series5.YValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.Int32
        Me.chartPaymentDaily.Series.Add(Series1)
        Me.chartPaymentDaily.Series.Add(Series2)
        Me.chartPaymentDaily.Series.Add(Series3)
        Me.chartPaymentDaily.Series.Add(Series4)
        Me.chartPaymentDaily.Series.Add(Series5)
        Me.chartPaymentDaily.Size = New System.Drawing.Size(1106, 462)
        Me.chartPaymentDaily.TabIndex = 61
        Me.chartPaymentDaily.Text = "차트"
        '
        'Panel1
        '
        Me.Panel1.BackgroundImage = My.Resources.Resources.tab_search
        Me.Panel1.Controls.Add(Me.btnSearchDaily)
        Me.Panel1.Controls.Add(Me.cboUserNameDaily)
        Me.Panel1.Controls.Add(Me.cboMemberGroupDaily)
        Me.Panel1.Controls.Add(Me.cboStatusDiv)
        Me.Panel1.Controls.Add(Me.cboProductDaily)
        Me.Panel1.Controls.Add(Me.cboChartDivDaily)
        Me.Panel1.Controls.Add(Me.dtpPayDaily)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(1, 49)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1106, 40)
        Me.Panel1.TabIndex = 1
        '
        'btnSearchDaily
        '
        Me.btnSearchDaily.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnSearchDaily.ForeColor = System.Drawing.Color.Black
        Me.btnSearchDaily.Image = My.Resources.Resources.magnifier
        Me.btnSearchDaily.Location = New System.Drawing.Point(984, 8)
        Me.btnSearchDaily.Name = "btnSearchDaily"
        Me.btnSearchDaily.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Ubuntu
        Me.btnSearchDaily.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnSearchDaily.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnSearchDaily.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnSearchDaily.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnSearchDaily.SetFocusMark = True
        Me.btnSearchDaily.SetImageXGap = 0
        Me.btnSearchDaily.SetImageYGap = 0
        Me.btnSearchDaily.SetLeftRounding = True
        Me.btnSearchDaily.SetOnOff = True
        Me.btnSearchDaily.SetRightRounding = True
        Me.btnSearchDaily.SetSubTextMode = False
        Me.btnSearchDaily.SetXGap = 0
        Me.btnSearchDaily.SetYGap = 0
        Me.btnSearchDaily.Size = New System.Drawing.Size(64, 25)
        Me.btnSearchDaily.TabIndex = 33
        Me.btnSearchDaily.Text = "찾기"
        Me.btnSearchDaily.UseVisualStyleBackColor = False
        '
        'cboUserNameDaily
        '
        Me.cboUserNameDaily.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboUserNameDaily.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboUserNameDaily.fnSetDefaultTextColor = True
        Me.cboUserNameDaily.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboUserNameDaily.ItemHeight = 19
        Me.cboUserNameDaily.Location = New System.Drawing.Point(728, 8)
        Me.cboUserNameDaily.Name = "cboUserNameDaily"
        Me.cboUserNameDaily.Size = New System.Drawing.Size(120, 25)
        Me.cboUserNameDaily.TabIndex = 31
        '
        'cboMemberGroupDaily
        '
        Me.cboMemberGroupDaily.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboMemberGroupDaily.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMemberGroupDaily.fnSetDefaultTextColor = True
        Me.cboMemberGroupDaily.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboMemberGroupDaily.ItemHeight = 19
        Me.cboMemberGroupDaily.Location = New System.Drawing.Point(856, 8)
        Me.cboMemberGroupDaily.Name = "cboMemberGroupDaily"
        Me.cboMemberGroupDaily.Size = New System.Drawing.Size(120, 25)
        Me.cboMemberGroupDaily.TabIndex = 32
        '
        'cboStatusDiv
        '
        Me.cboStatusDiv.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboStatusDiv.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboStatusDiv.fnSetDefaultTextColor = False
        Me.cboStatusDiv.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboStatusDiv.ItemHeight = 19
        Me.cboStatusDiv.Location = New System.Drawing.Point(8, 8)
        Me.cboStatusDiv.Name = "cboStatusDiv"
        Me.cboStatusDiv.Size = New System.Drawing.Size(152, 25)
        Me.cboStatusDiv.TabIndex = 30
        '
        'cboProductDaily
        '
        Me.cboProductDaily.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboProductDaily.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboProductDaily.DropDownWidth = 248
        Me.cboProductDaily.fnSetDefaultTextColor = True
        Me.cboProductDaily.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboProductDaily.ItemHeight = 19
        Me.cboProductDaily.Location = New System.Drawing.Point(600, 8)
        Me.cboProductDaily.Name = "cboProductDaily"
        Me.cboProductDaily.Size = New System.Drawing.Size(120, 25)
        Me.cboProductDaily.TabIndex = 21
        '
        'cboChartDivDaily
        '
        Me.cboChartDivDaily.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboChartDivDaily.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboChartDivDaily.fnSetDefaultTextColor = False
        Me.cboChartDivDaily.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboChartDivDaily.ItemHeight = 19
        Me.cboChartDivDaily.Location = New System.Drawing.Point(472, 8)
        Me.cboChartDivDaily.Name = "cboChartDivDaily"
        Me.cboChartDivDaily.Size = New System.Drawing.Size(120, 25)
        Me.cboChartDivDaily.TabIndex = 20
        '
        'dtpPayDaily
        '
        Me.dtpPayDaily.BackColor = System.Drawing.Color.White
        Me.dtpPayDaily.fnSetFastDateView = True
        Me.dtpPayDaily.fnSetViewMode = RiverControl.rcDateTermSearch.ViewMode.vmMonthly
        Me.dtpPayDaily.Location = New System.Drawing.Point(168, 8)
        Me.dtpPayDaily.Name = "dtpPayDaily"
        Me.dtpPayDaily.Size = New System.Drawing.Size(304, 25)
        Me.dtpPayDaily.TabIndex = 13
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.DarkGray
        Me.Panel2.BackgroundImage = My.Resources.Resources.back_buttons
        Me.Panel2.Controls.Add(Me.chkStatusC)
        Me.Panel2.Controls.Add(Me.chkStatusB)
        Me.Panel2.Controls.Add(Me.chkStatusA)
        Me.Panel2.Controls.Add(Me.chkStatusAll)
        Me.Panel2.Controls.Add(Me.Label11)
        Me.Panel2.Controls.Add(Me.btnDailyRefresh)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(1, 1)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1106, 48)
        Me.Panel2.TabIndex = 0
        '
        'chkStatusC
        '
        Me.chkStatusC.BackColor = System.Drawing.Color.Transparent
        Me.chkStatusC.Checked = False
        Me.chkStatusC.EventEnabled = True
        Me.chkStatusC.fnGetText = "선택 금액"
        Me.chkStatusC.Location = New System.Drawing.Point(328, 13)
        Me.chkStatusC.Name = "chkStatusC"
        Me.chkStatusC.Size = New System.Drawing.Size(96, 23)
        Me.chkStatusC.TabIndex = 25
        '
        'chkStatusB
        '
        Me.chkStatusB.BackColor = System.Drawing.Color.Transparent
        Me.chkStatusB.Checked = False
        Me.chkStatusB.EventEnabled = True
        Me.chkStatusB.fnGetText = "선택 건수"
        Me.chkStatusB.Location = New System.Drawing.Point(240, 13)
        Me.chkStatusB.Name = "chkStatusB"
        Me.chkStatusB.Size = New System.Drawing.Size(96, 23)
        Me.chkStatusB.TabIndex = 23
        '
        'chkStatusA
        '
        Me.chkStatusA.BackColor = System.Drawing.Color.Transparent
        Me.chkStatusA.Checked = True
        Me.chkStatusA.EventEnabled = True
        Me.chkStatusA.fnGetText = "전체 금액"
        Me.chkStatusA.Location = New System.Drawing.Point(152, 13)
        Me.chkStatusA.Name = "chkStatusA"
        Me.chkStatusA.Size = New System.Drawing.Size(96, 23)
        Me.chkStatusA.TabIndex = 24
        '
        'chkStatusAll
        '
        Me.chkStatusAll.BackColor = System.Drawing.Color.Transparent
        Me.chkStatusAll.Checked = True
        Me.chkStatusAll.EventEnabled = True
        Me.chkStatusAll.fnGetText = "전체 건수"
        Me.chkStatusAll.Location = New System.Drawing.Point(64, 13)
        Me.chkStatusAll.Name = "chkStatusAll"
        Me.chkStatusAll.Size = New System.Drawing.Size(96, 23)
        Me.chkStatusAll.TabIndex = 22
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label11.Image = CType(resources.GetObject("Label11.Image"), System.Drawing.Image)
        Me.Label11.Location = New System.Drawing.Point(48, 8)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(8, 32)
        Me.Label11.TabIndex = 21
        '
        'btnDailyRefresh
        '
        Me.btnDailyRefresh.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnDailyRefresh.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Left
        Me.btnDailyRefresh.fnHelpButton = False
        Me.btnDailyRefresh.fnRightPadding = 0
        Me.btnDailyRefresh.fnSoftButton = True
        Me.btnDailyRefresh.Image = My.Resources.Resources.arrow_refresh
        Me.btnDailyRefresh.Location = New System.Drawing.Point(8, 8)
        Me.btnDailyRefresh.Name = "btnDailyRefresh"
        Me.btnDailyRefresh.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.None
        Me.btnDailyRefresh.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnDailyRefresh.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnDailyRefresh.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnDailyRefresh.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnDailyRefresh.SetFocusMark = True
        Me.btnDailyRefresh.SetImageXGap = 0
        Me.btnDailyRefresh.SetImageYGap = 0
        Me.btnDailyRefresh.SetLeftRounding = True
        Me.btnDailyRefresh.SetOnOff = True
        Me.btnDailyRefresh.SetRightRounding = True
        Me.btnDailyRefresh.SetSubTextMode = False
        Me.btnDailyRefresh.SetXGap = 0
        Me.btnDailyRefresh.SetYGap = 0
        Me.btnDailyRefresh.Size = New System.Drawing.Size(32, 32)
        Me.btnDailyRefresh.TabIndex = 0
        Me.btnDailyRefresh.Text = " "
        Me.btnDailyRefresh.UseVisualStyleBackColor = False
        '
        'RiverPanel2
        '
        Me.RiverPanel2.Controls.Add(Me.TableLayoutPanel4)
        Me.RiverPanel2.Dock = System.Windows.Forms.DockStyle.Right
        Me.RiverPanel2.fnSetDiameter = 0
        Me.RiverPanel2.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.RiverPanel2.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.RiverPanel2.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.RiverPanel2.Location = New System.Drawing.Point(1113, 7)
        Me.RiverPanel2.Name = "RiverPanel2"
        Me.RiverPanel2.Padding = New System.Windows.Forms.Padding(0, 1, 1, 1)
        Me.RiverPanel2.Size = New System.Drawing.Size(206, 552)
        Me.RiverPanel2.TabIndex = 4
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.ColumnCount = 1
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel4.Controls.Add(Me.txtStatusDailyC, 0, 5)
        Me.TableLayoutPanel4.Controls.Add(Me.Label1, 0, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.Label2, 0, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.Label3, 0, 4)
        Me.TableLayoutPanel4.Controls.Add(Me.Label4, 0, 6)
        Me.TableLayoutPanel4.Controls.Add(Me.txtStatusDailyD, 0, 7)
        Me.TableLayoutPanel4.Controls.Add(Me.Panel4, 0, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.Panel5, 0, 3)
        Me.TableLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(0, 1)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 8
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 48.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.00001!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 48.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.00001!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 48.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.00001!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 48.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 24.99997!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(205, 550)
        Me.TableLayoutPanel4.TabIndex = 2
        '
        'txtStatusDailyC
        '
        Me.txtStatusDailyC.BackColor = System.Drawing.Color.White
        Me.txtStatusDailyC.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtStatusDailyC.Font = New System.Drawing.Font("맑은 고딕", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtStatusDailyC.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtStatusDailyC.Location = New System.Drawing.Point(0, 322)
        Me.txtStatusDailyC.Margin = New System.Windows.Forms.Padding(0)
        Me.txtStatusDailyC.Name = "txtStatusDailyC"
        Me.txtStatusDailyC.Size = New System.Drawing.Size(205, 89)
        Me.txtStatusDailyC.TabIndex = 12
        Me.txtStatusDailyC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.SteelBlue
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Font = New System.Drawing.Font("맑은 고딕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Margin = New System.Windows.Forms.Padding(0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(205, 48)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "합계"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.SteelBlue
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label2.Font = New System.Drawing.Font("맑은 고딕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(0, 137)
        Me.Label2.Margin = New System.Windows.Forms.Padding(0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(205, 48)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "평균"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Salmon
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label3.Font = New System.Drawing.Font("맑은 고딕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(0, 274)
        Me.Label3.Margin = New System.Windows.Forms.Padding(0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(205, 48)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "최대"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label4.Font = New System.Drawing.Font("맑은 고딕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(0, 411)
        Me.Label4.Margin = New System.Windows.Forms.Padding(0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(205, 48)
        Me.Label4.TabIndex = 13
        Me.Label4.Text = "재구매율"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtStatusDailyD
        '
        Me.txtStatusDailyD.BackColor = System.Drawing.Color.White
        Me.txtStatusDailyD.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtStatusDailyD.Font = New System.Drawing.Font("맑은 고딕", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtStatusDailyD.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtStatusDailyD.Location = New System.Drawing.Point(0, 459)
        Me.txtStatusDailyD.Margin = New System.Windows.Forms.Padding(0)
        Me.txtStatusDailyD.Name = "txtStatusDailyD"
        Me.txtStatusDailyD.Size = New System.Drawing.Size(205, 91)
        Me.txtStatusDailyD.TabIndex = 14
        Me.txtStatusDailyD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.White
        Me.Panel4.Controls.Add(Me.txtStatusDailyA2)
        Me.Panel4.Controls.Add(Me.txtStatusDailyA)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel4.Location = New System.Drawing.Point(0, 48)
        Me.Panel4.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(205, 89)
        Me.Panel4.TabIndex = 15
        '
        'txtStatusDailyA2
        '
        Me.txtStatusDailyA2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtStatusDailyA2.BackColor = System.Drawing.Color.White
        Me.txtStatusDailyA2.Font = New System.Drawing.Font("맑은 고딕", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtStatusDailyA2.ForeColor = System.Drawing.Color.Gainsboro
        Me.txtStatusDailyA2.Location = New System.Drawing.Point(0, 48)
        Me.txtStatusDailyA2.Margin = New System.Windows.Forms.Padding(0)
        Me.txtStatusDailyA2.Name = "txtStatusDailyA2"
        Me.txtStatusDailyA2.Size = New System.Drawing.Size(205, 41)
        Me.txtStatusDailyA2.TabIndex = 11
        Me.txtStatusDailyA2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'txtStatusDailyA
        '
        Me.txtStatusDailyA.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtStatusDailyA.BackColor = System.Drawing.Color.White
        Me.txtStatusDailyA.Font = New System.Drawing.Font("맑은 고딕", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtStatusDailyA.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtStatusDailyA.Location = New System.Drawing.Point(0, 0)
        Me.txtStatusDailyA.Margin = New System.Windows.Forms.Padding(0)
        Me.txtStatusDailyA.Name = "txtStatusDailyA"
        Me.txtStatusDailyA.Size = New System.Drawing.Size(205, 48)
        Me.txtStatusDailyA.TabIndex = 10
        Me.txtStatusDailyA.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.White
        Me.Panel5.Controls.Add(Me.txtStatusDailyB2)
        Me.Panel5.Controls.Add(Me.txtStatusDailyB)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel5.Location = New System.Drawing.Point(0, 185)
        Me.Panel5.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(205, 89)
        Me.Panel5.TabIndex = 16
        '
        'txtStatusDailyB2
        '
        Me.txtStatusDailyB2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtStatusDailyB2.BackColor = System.Drawing.Color.White
        Me.txtStatusDailyB2.Font = New System.Drawing.Font("맑은 고딕", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtStatusDailyB2.ForeColor = System.Drawing.Color.Gainsboro
        Me.txtStatusDailyB2.Location = New System.Drawing.Point(0, 48)
        Me.txtStatusDailyB2.Margin = New System.Windows.Forms.Padding(0)
        Me.txtStatusDailyB2.Name = "txtStatusDailyB2"
        Me.txtStatusDailyB2.Size = New System.Drawing.Size(205, 41)
        Me.txtStatusDailyB2.TabIndex = 12
        Me.txtStatusDailyB2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'txtStatusDailyB
        '
        Me.txtStatusDailyB.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtStatusDailyB.BackColor = System.Drawing.Color.White
        Me.txtStatusDailyB.Font = New System.Drawing.Font("맑은 고딕", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtStatusDailyB.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtStatusDailyB.Location = New System.Drawing.Point(0, 0)
        Me.txtStatusDailyB.Margin = New System.Windows.Forms.Padding(0)
        Me.txtStatusDailyB.Name = "txtStatusDailyB"
        Me.txtStatusDailyB.Size = New System.Drawing.Size(205, 48)
        Me.txtStatusDailyB.TabIndex = 11
        Me.txtStatusDailyB.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'tabPayProduct
        '
        Me.tabPayProduct.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.tabPayProduct.Controls.Add(Me.RiverPanel3)
        Me.tabPayProduct.Location = New System.Drawing.Point(4, 34)
        Me.tabPayProduct.Margin = New System.Windows.Forms.Padding(0)
        Me.tabPayProduct.Name = "tabPayProduct"
        Me.tabPayProduct.Padding = New System.Windows.Forms.Padding(5, 7, 7, 6)
        Me.tabPayProduct.Size = New System.Drawing.Size(1326, 565)
        Me.tabPayProduct.TabIndex = 14
        Me.tabPayProduct.Text = "상품별 판매"
        '
        'RiverPanel3
        '
        Me.RiverPanel3.Controls.Add(Me.Splitter3)
        Me.RiverPanel3.Controls.Add(Me.chartProduct)
        Me.RiverPanel3.Controls.Add(Me.lvPayGraphProduct)
        Me.RiverPanel3.Controls.Add(Me.Panel3)
        Me.RiverPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RiverPanel3.fnSetDiameter = 0
        Me.RiverPanel3.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.RiverPanel3.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.RiverPanel3.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.RiverPanel3.Location = New System.Drawing.Point(5, 7)
        Me.RiverPanel3.Name = "RiverPanel3"
        Me.RiverPanel3.Padding = New System.Windows.Forms.Padding(1)
        Me.RiverPanel3.Size = New System.Drawing.Size(1314, 552)
        Me.RiverPanel3.TabIndex = 2
        '
        'Splitter3
        '
        Me.Splitter3.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.Splitter3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Splitter3.Location = New System.Drawing.Point(1, 264)
        Me.Splitter3.Name = "Splitter3"
        Me.Splitter3.Size = New System.Drawing.Size(1312, 1)
        Me.Splitter3.TabIndex = 58
        Me.Splitter3.TabStop = False
        '
        'chartProduct
        '
        ChartArea2.AxisX.LineColor = System.Drawing.Color.Gray
        ChartArea2.AxisX.MajorGrid.LineColor = System.Drawing.Color.Gainsboro
        ChartArea2.AxisX.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea2.AxisX.MajorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea2.AxisX.MinorGrid.LineColor = System.Drawing.Color.Gray
        ChartArea2.AxisX.MinorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea2.AxisX2.LineColor = System.Drawing.Color.Gray
        ChartArea2.AxisX2.MajorGrid.LineColor = System.Drawing.Color.Gainsboro
        ChartArea2.AxisX2.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea2.AxisX2.MajorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea2.AxisX2.MinorGrid.LineColor = System.Drawing.Color.Gray
        ChartArea2.AxisX2.MinorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea2.AxisY.LineColor = System.Drawing.Color.Gray
        ChartArea2.AxisY.MajorGrid.LineColor = System.Drawing.Color.Gainsboro
        ChartArea2.AxisY.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea2.AxisY.MajorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea2.AxisY.MinorGrid.LineColor = System.Drawing.Color.Gray
        ChartArea2.AxisY.MinorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea2.AxisY2.LineColor = System.Drawing.Color.Gray
        ChartArea2.AxisY2.MajorGrid.LineColor = System.Drawing.Color.Gainsboro
        ChartArea2.AxisY2.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea2.AxisY2.MajorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea2.AxisY2.MinorGrid.LineColor = System.Drawing.Color.Gray
        ChartArea2.AxisY2.MinorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea2.Name = "ChartArea1"
        Me.chartProduct.ChartAreas.Add(ChartArea2)
        Me.chartProduct.Dock = System.Windows.Forms.DockStyle.Fill
        Legend2.Alignment = System.Drawing.StringAlignment.Center
        Legend2.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Bottom
        Legend2.Name = "Legend1"
        Me.chartProduct.Legends.Add(Legend2)
        Me.chartProduct.Location = New System.Drawing.Point(1, 264)
        Me.chartProduct.Name = "chartProduct"
        Me.chartProduct.Palette = System.Windows.Forms.DataVisualization.Charting.ChartColorPalette.None
        Me.chartProduct.PaletteCustomColors = New System.Drawing.Color() {System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(255, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(113, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(186, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(211, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))}
        Me.chartProduct.Size = New System.Drawing.Size(1312, 287)
        Me.chartProduct.TabIndex = 56
        Me.chartProduct.Text = "차트"
        '
        'lvPayGraphProduct
        '
        Me.lvPayGraphProduct.AllowColumnReorder = True
        Me.lvPayGraphProduct.AutoNoResult = False
        Me.lvPayGraphProduct.AutoSort = True
        Me.lvPayGraphProduct.AutoSortEndUpdate = True
        Me.lvPayGraphProduct.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lvPayGraphProduct.CheckBoxes = True
        Me.lvPayGraphProduct.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4, Me.ColumnHeader5, Me.ColumnHeader6, Me.ColumnHeader7, Me.ColumnHeader8, Me.ColumnHeader9, Me.ColumnHeader10, Me.ColumnHeader11, Me.ColumnHeader12, Me.ColumnHeader13, Me.ColumnHeader14, Me.ColumnHeader15})
        Me.lvPayGraphProduct.Dock = System.Windows.Forms.DockStyle.Top
        Me.lvPayGraphProduct.fnSetColumnSizeSaveTF = True
        Me.lvPayGraphProduct.fnSetCopyTF = True
        Me.lvPayGraphProduct.fnSetDelTF = True
        Me.lvPayGraphProduct.fnUseFilterTF = False
        Me.lvPayGraphProduct.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lvPayGraphProduct.FullRowSelect = True
        Me.lvPayGraphProduct.GridLines = True
        Me.lvPayGraphProduct.HideSelection = False
        Me.lvPayGraphProduct.Location = New System.Drawing.Point(1, 41)
        Me.lvPayGraphProduct.Name = "lvPayGraphProduct"
        Me.lvPayGraphProduct.Size = New System.Drawing.Size(1312, 223)
        Me.lvPayGraphProduct.TabIndex = 2
        Me.lvPayGraphProduct.UseCompatibleStateImageBehavior = False
        Me.lvPayGraphProduct.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "상품"
        Me.ColumnHeader1.Width = 100
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "1월"
        Me.ColumnHeader2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader2.Width = 80
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "2월"
        Me.ColumnHeader3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader3.Width = 80
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "3월"
        Me.ColumnHeader4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader4.Width = 80
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "4월"
        Me.ColumnHeader5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader5.Width = 80
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "5월"
        Me.ColumnHeader6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader6.Width = 80
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = "6월"
        Me.ColumnHeader7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader7.Width = 80
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Text = "7월"
        Me.ColumnHeader8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader8.Width = 80
        '
        'ColumnHeader9
        '
        Me.ColumnHeader9.Text = "8월"
        Me.ColumnHeader9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader9.Width = 80
        '
        'ColumnHeader10
        '
        Me.ColumnHeader10.Text = "9월"
        Me.ColumnHeader10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader10.Width = 80
        '
        'ColumnHeader11
        '
        Me.ColumnHeader11.Text = "10월"
        Me.ColumnHeader11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader11.Width = 80
        '
        'ColumnHeader12
        '
        Me.ColumnHeader12.Text = "11월"
        Me.ColumnHeader12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader12.Width = 80
        '
        'ColumnHeader13
        '
        Me.ColumnHeader13.Text = "12월"
        Me.ColumnHeader13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader13.Width = 80
        '
        'ColumnHeader14
        '
        Me.ColumnHeader14.Text = "합계"
        Me.ColumnHeader14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader14.Width = 100
        '
        'ColumnHeader15
        '
        Me.ColumnHeader15.Text = " "
        '
        'Panel3
        '
        Me.Panel3.BackgroundImage = My.Resources.Resources.tab_search
        Me.Panel3.Controls.Add(Me.btnPrintPayGraphProduct)
        Me.Panel3.Controls.Add(Me.cboProductGroup)
        Me.Panel3.Controls.Add(Me.dtpPayGraphProduct)
        Me.Panel3.Controls.Add(Me.cboChartDivProduct)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(1, 1)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1312, 40)
        Me.Panel3.TabIndex = 1
        '
        'btnPrintPayGraphProduct
        '
        Me.btnPrintPayGraphProduct.BackColor = System.Drawing.Color.White
        Me.btnPrintPayGraphProduct.ForeColor = System.Drawing.Color.Black
        Me.btnPrintPayGraphProduct.Location = New System.Drawing.Point(568, 8)
        Me.btnPrintPayGraphProduct.Name = "btnPrintPayGraphProduct"
        Me.btnPrintPayGraphProduct.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Ubuntu
        Me.btnPrintPayGraphProduct.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnPrintPayGraphProduct.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnPrintPayGraphProduct.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnPrintPayGraphProduct.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnPrintPayGraphProduct.SetFocusMark = True
        Me.btnPrintPayGraphProduct.SetImageXGap = 0
        Me.btnPrintPayGraphProduct.SetImageYGap = 0
        Me.btnPrintPayGraphProduct.SetLeftRounding = True
        Me.btnPrintPayGraphProduct.SetOnOff = True
        Me.btnPrintPayGraphProduct.SetRightRounding = True
        Me.btnPrintPayGraphProduct.SetSubTextMode = False
        Me.btnPrintPayGraphProduct.SetXGap = 0
        Me.btnPrintPayGraphProduct.SetYGap = 0
        Me.btnPrintPayGraphProduct.Size = New System.Drawing.Size(88, 24)
        Me.btnPrintPayGraphProduct.TabIndex = 56
        Me.btnPrintPayGraphProduct.Text = "차트 출력"
        Me.btnPrintPayGraphProduct.UseVisualStyleBackColor = False
        '
        'cboProductGroup
        '
        Me.cboProductGroup.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboProductGroup.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboProductGroup.fnSetDefaultTextColor = False
        Me.cboProductGroup.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboProductGroup.ItemHeight = 19
        Me.cboProductGroup.Location = New System.Drawing.Point(440, 8)
        Me.cboProductGroup.Name = "cboProductGroup"
        Me.cboProductGroup.Size = New System.Drawing.Size(120, 25)
        Me.cboProductGroup.TabIndex = 10
        '
        'dtpPayGraphProduct
        '
        Me.dtpPayGraphProduct.BackColor = System.Drawing.Color.White
        Me.dtpPayGraphProduct.fnSetFastDateView = True
        Me.dtpPayGraphProduct.fnSetViewMode = RiverControl.rcDateTermSearch.ViewMode.vmDaily
        Me.dtpPayGraphProduct.Location = New System.Drawing.Point(8, 8)
        Me.dtpPayGraphProduct.Name = "dtpPayGraphProduct"
        Me.dtpPayGraphProduct.Size = New System.Drawing.Size(304, 25)
        Me.dtpPayGraphProduct.TabIndex = 9
        '
        'cboChartDivProduct
        '
        Me.cboChartDivProduct.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboChartDivProduct.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboChartDivProduct.fnSetDefaultTextColor = False
        Me.cboChartDivProduct.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboChartDivProduct.ItemHeight = 19
        Me.cboChartDivProduct.Location = New System.Drawing.Point(312, 8)
        Me.cboChartDivProduct.Name = "cboChartDivProduct"
        Me.cboChartDivProduct.Size = New System.Drawing.Size(120, 25)
        Me.cboChartDivProduct.TabIndex = 3
        '
        'tabPayGroup
        '
        Me.tabPayGroup.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.tabPayGroup.Controls.Add(Me.RiverPanel10)
        Me.tabPayGroup.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.tabPayGroup.Location = New System.Drawing.Point(4, 34)
        Me.tabPayGroup.Margin = New System.Windows.Forms.Padding(0)
        Me.tabPayGroup.Name = "tabPayGroup"
        Me.tabPayGroup.Padding = New System.Windows.Forms.Padding(5, 7, 7, 6)
        Me.tabPayGroup.Size = New System.Drawing.Size(1326, 565)
        Me.tabPayGroup.TabIndex = 9
        Me.tabPayGroup.Text = "그룹별 판매"
        '
        'RiverPanel10
        '
        Me.RiverPanel10.Controls.Add(Me.Splitter2)
        Me.RiverPanel10.Controls.Add(Me.chartGroup)
        Me.RiverPanel10.Controls.Add(Me.lvPayGraphGroup)
        Me.RiverPanel10.Controls.Add(Me.Panel18)
        Me.RiverPanel10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RiverPanel10.fnSetDiameter = 0
        Me.RiverPanel10.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.RiverPanel10.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.RiverPanel10.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.RiverPanel10.Location = New System.Drawing.Point(5, 7)
        Me.RiverPanel10.Name = "RiverPanel10"
        Me.RiverPanel10.Padding = New System.Windows.Forms.Padding(1)
        Me.RiverPanel10.Size = New System.Drawing.Size(1314, 552)
        Me.RiverPanel10.TabIndex = 1
        '
        'Splitter2
        '
        Me.Splitter2.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.Splitter2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Splitter2.Location = New System.Drawing.Point(1, 264)
        Me.Splitter2.Name = "Splitter2"
        Me.Splitter2.Size = New System.Drawing.Size(1312, 1)
        Me.Splitter2.TabIndex = 58
        Me.Splitter2.TabStop = False
        '
        'chartGroup
        '
        ChartArea3.AxisX.LineColor = System.Drawing.Color.Gray
        ChartArea3.AxisX.MajorGrid.LineColor = System.Drawing.Color.Gainsboro
        ChartArea3.AxisX.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea3.AxisX.MajorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea3.AxisX.MinorGrid.LineColor = System.Drawing.Color.Gray
        ChartArea3.AxisX.MinorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea3.AxisX2.LineColor = System.Drawing.Color.Gray
        ChartArea3.AxisX2.MajorGrid.LineColor = System.Drawing.Color.Gainsboro
        ChartArea3.AxisX2.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea3.AxisX2.MajorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea3.AxisX2.MinorGrid.LineColor = System.Drawing.Color.Gray
        ChartArea3.AxisX2.MinorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea3.AxisY.LineColor = System.Drawing.Color.Gray
        ChartArea3.AxisY.MajorGrid.LineColor = System.Drawing.Color.Gainsboro
        ChartArea3.AxisY.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea3.AxisY.MajorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea3.AxisY.MinorGrid.LineColor = System.Drawing.Color.Gray
        ChartArea3.AxisY.MinorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea3.AxisY2.LineColor = System.Drawing.Color.Gray
        ChartArea3.AxisY2.MajorGrid.LineColor = System.Drawing.Color.Gainsboro
        ChartArea3.AxisY2.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea3.AxisY2.MajorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea3.AxisY2.MinorGrid.LineColor = System.Drawing.Color.Gray
        ChartArea3.AxisY2.MinorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea3.Name = "ChartArea1"
        Me.chartGroup.ChartAreas.Add(ChartArea3)
        Me.chartGroup.Dock = System.Windows.Forms.DockStyle.Fill
        Legend3.Alignment = System.Drawing.StringAlignment.Center
        Legend3.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Bottom
        Legend3.Name = "Legend1"
        Me.chartGroup.Legends.Add(Legend3)
        Me.chartGroup.Location = New System.Drawing.Point(1, 264)
        Me.chartGroup.Name = "chartGroup"
        Me.chartGroup.Palette = System.Windows.Forms.DataVisualization.Charting.ChartColorPalette.None
        Me.chartGroup.PaletteCustomColors = New System.Drawing.Color() {System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(255, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(113, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(186, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(211, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))}
        Me.chartGroup.Size = New System.Drawing.Size(1312, 287)
        Me.chartGroup.TabIndex = 56
        Me.chartGroup.Text = "차트"
        '
        'lvPayGraphGroup
        '
        Me.lvPayGraphGroup.AllowColumnReorder = True
        Me.lvPayGraphGroup.AutoNoResult = False
        Me.lvPayGraphGroup.AutoSort = True
        Me.lvPayGraphGroup.AutoSortEndUpdate = True
        Me.lvPayGraphGroup.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lvPayGraphGroup.CheckBoxes = True
        Me.lvPayGraphGroup.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.chMemberGroupGroup, Me.ColumnHeader159, Me.ColumnHeader160, Me.ColumnHeader161, Me.ColumnHeader162, Me.ColumnHeader163, Me.ColumnHeader164, Me.ColumnHeader165, Me.ColumnHeader166, Me.ColumnHeader167, Me.ColumnHeader168, Me.ColumnHeader169, Me.ColumnHeader170, Me.ColumnHeader133, Me.ColumnHeader16})
        Me.lvPayGraphGroup.Dock = System.Windows.Forms.DockStyle.Top
        Me.lvPayGraphGroup.fnSetColumnSizeSaveTF = True
        Me.lvPayGraphGroup.fnSetCopyTF = True
        Me.lvPayGraphGroup.fnSetDelTF = True
        Me.lvPayGraphGroup.fnUseFilterTF = False
        Me.lvPayGraphGroup.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lvPayGraphGroup.FullRowSelect = True
        Me.lvPayGraphGroup.GridLines = True
        Me.lvPayGraphGroup.HideSelection = False
        Me.lvPayGraphGroup.Location = New System.Drawing.Point(1, 41)
        Me.lvPayGraphGroup.Name = "lvPayGraphGroup"
        Me.lvPayGraphGroup.Size = New System.Drawing.Size(1312, 223)
        Me.lvPayGraphGroup.TabIndex = 2
        Me.lvPayGraphGroup.UseCompatibleStateImageBehavior = False
        Me.lvPayGraphGroup.View = System.Windows.Forms.View.Details
        '
        'chMemberGroupGroup
        '
        Me.chMemberGroupGroup.Text = "그룹"
        Me.chMemberGroupGroup.Width = 100
        '
        'ColumnHeader159
        '
        Me.ColumnHeader159.Text = "1월"
        Me.ColumnHeader159.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader159.Width = 80
        '
        'ColumnHeader160
        '
        Me.ColumnHeader160.Text = "2월"
        Me.ColumnHeader160.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader160.Width = 80
        '
        'ColumnHeader161
        '
        Me.ColumnHeader161.Text = "3월"
        Me.ColumnHeader161.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader161.Width = 80
        '
        'ColumnHeader162
        '
        Me.ColumnHeader162.Text = "4월"
        Me.ColumnHeader162.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader162.Width = 80
        '
        'ColumnHeader163
        '
        Me.ColumnHeader163.Text = "5월"
        Me.ColumnHeader163.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader163.Width = 80
        '
        'ColumnHeader164
        '
        Me.ColumnHeader164.Text = "6월"
        Me.ColumnHeader164.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader164.Width = 80
        '
        'ColumnHeader165
        '
        Me.ColumnHeader165.Text = "7월"
        Me.ColumnHeader165.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader165.Width = 80
        '
        'ColumnHeader166
        '
        Me.ColumnHeader166.Text = "8월"
        Me.ColumnHeader166.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader166.Width = 80
        '
        'ColumnHeader167
        '
        Me.ColumnHeader167.Text = "9월"
        Me.ColumnHeader167.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader167.Width = 80
        '
        'ColumnHeader168
        '
        Me.ColumnHeader168.Text = "10월"
        Me.ColumnHeader168.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader168.Width = 80
        '
        'ColumnHeader169
        '
        Me.ColumnHeader169.Text = "11월"
        Me.ColumnHeader169.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader169.Width = 80
        '
        'ColumnHeader170
        '
        Me.ColumnHeader170.Text = "12월"
        Me.ColumnHeader170.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader170.Width = 80
        '
        'ColumnHeader133
        '
        Me.ColumnHeader133.Text = "합계"
        Me.ColumnHeader133.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader133.Width = 100
        '
        'ColumnHeader16
        '
        Me.ColumnHeader16.Text = " "
        '
        'Panel18
        '
        Me.Panel18.BackgroundImage = My.Resources.Resources.tab_search
        Me.Panel18.Controls.Add(Me.btnPrintPayGraphGroup)
        Me.Panel18.Controls.Add(Me.dtpPayGraphGroup)
        Me.Panel18.Controls.Add(Me.cboChartDivGroup)
        Me.Panel18.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel18.Location = New System.Drawing.Point(1, 1)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(1312, 40)
        Me.Panel18.TabIndex = 1
        '
        'btnPrintPayGraphGroup
        '
        Me.btnPrintPayGraphGroup.BackColor = System.Drawing.Color.White
        Me.btnPrintPayGraphGroup.ForeColor = System.Drawing.Color.Black
        Me.btnPrintPayGraphGroup.Location = New System.Drawing.Point(440, 8)
        Me.btnPrintPayGraphGroup.Name = "btnPrintPayGraphGroup"
        Me.btnPrintPayGraphGroup.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Ubuntu
        Me.btnPrintPayGraphGroup.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnPrintPayGraphGroup.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnPrintPayGraphGroup.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnPrintPayGraphGroup.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnPrintPayGraphGroup.SetFocusMark = True
        Me.btnPrintPayGraphGroup.SetImageXGap = 0
        Me.btnPrintPayGraphGroup.SetImageYGap = 0
        Me.btnPrintPayGraphGroup.SetLeftRounding = True
        Me.btnPrintPayGraphGroup.SetOnOff = True
        Me.btnPrintPayGraphGroup.SetRightRounding = True
        Me.btnPrintPayGraphGroup.SetSubTextMode = False
        Me.btnPrintPayGraphGroup.SetXGap = 0
        Me.btnPrintPayGraphGroup.SetYGap = 0
        Me.btnPrintPayGraphGroup.Size = New System.Drawing.Size(88, 24)
        Me.btnPrintPayGraphGroup.TabIndex = 57
        Me.btnPrintPayGraphGroup.Text = "차트 출력"
        Me.btnPrintPayGraphGroup.UseVisualStyleBackColor = False
        '
        'dtpPayGraphGroup
        '
        Me.dtpPayGraphGroup.BackColor = System.Drawing.Color.White
        Me.dtpPayGraphGroup.fnSetFastDateView = True
        Me.dtpPayGraphGroup.fnSetViewMode = RiverControl.rcDateTermSearch.ViewMode.vmDaily
        Me.dtpPayGraphGroup.Location = New System.Drawing.Point(8, 8)
        Me.dtpPayGraphGroup.Name = "dtpPayGraphGroup"
        Me.dtpPayGraphGroup.Size = New System.Drawing.Size(304, 25)
        Me.dtpPayGraphGroup.TabIndex = 9
        '
        'cboChartDivGroup
        '
        Me.cboChartDivGroup.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboChartDivGroup.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboChartDivGroup.fnSetDefaultTextColor = False
        Me.cboChartDivGroup.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboChartDivGroup.ItemHeight = 19
        Me.cboChartDivGroup.Location = New System.Drawing.Point(312, 8)
        Me.cboChartDivGroup.Name = "cboChartDivGroup"
        Me.cboChartDivGroup.Size = New System.Drawing.Size(120, 25)
        Me.cboChartDivGroup.TabIndex = 3
        '
        'tabPayUser
        '
        Me.tabPayUser.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.tabPayUser.Controls.Add(Me.RiverPanel11)
        Me.tabPayUser.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.tabPayUser.Location = New System.Drawing.Point(4, 34)
        Me.tabPayUser.Margin = New System.Windows.Forms.Padding(0)
        Me.tabPayUser.Name = "tabPayUser"
        Me.tabPayUser.Padding = New System.Windows.Forms.Padding(5, 7, 7, 6)
        Me.tabPayUser.Size = New System.Drawing.Size(1326, 565)
        Me.tabPayUser.TabIndex = 10
        Me.tabPayUser.Text = "담당자별 판매"
        '
        'RiverPanel11
        '
        Me.RiverPanel11.Controls.Add(Me.Splitter1)
        Me.RiverPanel11.Controls.Add(Me.chartUser)
        Me.RiverPanel11.Controls.Add(Me.lvPayGraphUser)
        Me.RiverPanel11.Controls.Add(Me.Panel19)
        Me.RiverPanel11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RiverPanel11.fnSetDiameter = 0
        Me.RiverPanel11.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.RiverPanel11.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.RiverPanel11.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.RiverPanel11.Location = New System.Drawing.Point(5, 7)
        Me.RiverPanel11.Name = "RiverPanel11"
        Me.RiverPanel11.Padding = New System.Windows.Forms.Padding(1)
        Me.RiverPanel11.Size = New System.Drawing.Size(1314, 552)
        Me.RiverPanel11.TabIndex = 2
        '
        'Splitter1
        '
        Me.Splitter1.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.Splitter1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Splitter1.Location = New System.Drawing.Point(1, 264)
        Me.Splitter1.Name = "Splitter1"
        Me.Splitter1.Size = New System.Drawing.Size(1312, 1)
        Me.Splitter1.TabIndex = 57
        Me.Splitter1.TabStop = False
        '
        'chartUser
        '
        ChartArea4.AxisX.LineColor = System.Drawing.Color.Gray
        ChartArea4.AxisX.MajorGrid.LineColor = System.Drawing.Color.Gainsboro
        ChartArea4.AxisX.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea4.AxisX.MajorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea4.AxisX.MinorGrid.LineColor = System.Drawing.Color.Gray
        ChartArea4.AxisX.MinorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea4.AxisX2.LineColor = System.Drawing.Color.Gray
        ChartArea4.AxisX2.MajorGrid.LineColor = System.Drawing.Color.Gainsboro
        ChartArea4.AxisX2.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea4.AxisX2.MajorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea4.AxisX2.MinorGrid.LineColor = System.Drawing.Color.Gray
        ChartArea4.AxisX2.MinorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea4.AxisY.LineColor = System.Drawing.Color.Gray
        ChartArea4.AxisY.MajorGrid.LineColor = System.Drawing.Color.Gainsboro
        ChartArea4.AxisY.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea4.AxisY.MajorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea4.AxisY.MinorGrid.LineColor = System.Drawing.Color.Gray
        ChartArea4.AxisY.MinorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea4.AxisY2.LineColor = System.Drawing.Color.Gray
        ChartArea4.AxisY2.MajorGrid.LineColor = System.Drawing.Color.Gainsboro
        ChartArea4.AxisY2.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea4.AxisY2.MajorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea4.AxisY2.MinorGrid.LineColor = System.Drawing.Color.Gray
        ChartArea4.AxisY2.MinorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea4.Name = "ChartArea1"
        Me.chartUser.ChartAreas.Add(ChartArea4)
        Me.chartUser.Dock = System.Windows.Forms.DockStyle.Fill
        Legend4.Alignment = System.Drawing.StringAlignment.Center
        Legend4.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Bottom
        Legend4.Name = "Legend1"
        Me.chartUser.Legends.Add(Legend4)
        Me.chartUser.Location = New System.Drawing.Point(1, 264)
        Me.chartUser.Name = "chartUser"
        Me.chartUser.Palette = System.Windows.Forms.DataVisualization.Charting.ChartColorPalette.None
        Me.chartUser.PaletteCustomColors = New System.Drawing.Color() {System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(255, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(113, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(186, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(211, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))}
        Me.chartUser.Size = New System.Drawing.Size(1312, 287)
        Me.chartUser.TabIndex = 56
        Me.chartUser.Text = "차트"
        '
        'lvPayGraphUser
        '
        Me.lvPayGraphUser.AllowColumnReorder = True
        Me.lvPayGraphUser.AutoNoResult = False
        Me.lvPayGraphUser.AutoSort = True
        Me.lvPayGraphUser.AutoSortEndUpdate = True
        Me.lvPayGraphUser.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lvPayGraphUser.CheckBoxes = True
        Me.lvPayGraphUser.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.chUserNameUser, Me.ColumnHeader135, Me.ColumnHeader136, Me.ColumnHeader137, Me.ColumnHeader138, Me.ColumnHeader139, Me.ColumnHeader140, Me.ColumnHeader141, Me.ColumnHeader142, Me.ColumnHeader143, Me.ColumnHeader144, Me.ColumnHeader145, Me.ColumnHeader146, Me.ColumnHeader147, Me.ColumnHeader17})
        Me.lvPayGraphUser.Dock = System.Windows.Forms.DockStyle.Top
        Me.lvPayGraphUser.fnSetColumnSizeSaveTF = True
        Me.lvPayGraphUser.fnSetCopyTF = True
        Me.lvPayGraphUser.fnSetDelTF = True
        Me.lvPayGraphUser.fnUseFilterTF = False
        Me.lvPayGraphUser.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lvPayGraphUser.FullRowSelect = True
        Me.lvPayGraphUser.GridLines = True
        Me.lvPayGraphUser.HideSelection = False
        Me.lvPayGraphUser.Location = New System.Drawing.Point(1, 41)
        Me.lvPayGraphUser.Name = "lvPayGraphUser"
        Me.lvPayGraphUser.Size = New System.Drawing.Size(1312, 223)
        Me.lvPayGraphUser.TabIndex = 2
        Me.lvPayGraphUser.UseCompatibleStateImageBehavior = False
        Me.lvPayGraphUser.View = System.Windows.Forms.View.Details
        '
        'chUserNameUser
        '
        Me.chUserNameUser.Text = "담당자"
        Me.chUserNameUser.Width = 100
        '
        'ColumnHeader135
        '
        Me.ColumnHeader135.Text = "1월"
        Me.ColumnHeader135.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader135.Width = 80
        '
        'ColumnHeader136
        '
        Me.ColumnHeader136.Text = "2월"
        Me.ColumnHeader136.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader136.Width = 80
        '
        'ColumnHeader137
        '
        Me.ColumnHeader137.Text = "3월"
        Me.ColumnHeader137.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader137.Width = 80
        '
        'ColumnHeader138
        '
        Me.ColumnHeader138.Text = "4월"
        Me.ColumnHeader138.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader138.Width = 80
        '
        'ColumnHeader139
        '
        Me.ColumnHeader139.Text = "5월"
        Me.ColumnHeader139.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader139.Width = 80
        '
        'ColumnHeader140
        '
        Me.ColumnHeader140.Text = "6월"
        Me.ColumnHeader140.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader140.Width = 80
        '
        'ColumnHeader141
        '
        Me.ColumnHeader141.Text = "7월"
        Me.ColumnHeader141.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader141.Width = 80
        '
        'ColumnHeader142
        '
        Me.ColumnHeader142.Text = "8월"
        Me.ColumnHeader142.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader142.Width = 80
        '
        'ColumnHeader143
        '
        Me.ColumnHeader143.Text = "9월"
        Me.ColumnHeader143.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader143.Width = 80
        '
        'ColumnHeader144
        '
        Me.ColumnHeader144.Text = "10월"
        Me.ColumnHeader144.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader144.Width = 80
        '
        'ColumnHeader145
        '
        Me.ColumnHeader145.Text = "11월"
        Me.ColumnHeader145.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader145.Width = 80
        '
        'ColumnHeader146
        '
        Me.ColumnHeader146.Text = "12월"
        Me.ColumnHeader146.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader146.Width = 80
        '
        'ColumnHeader147
        '
        Me.ColumnHeader147.Text = "합계"
        Me.ColumnHeader147.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader147.Width = 100
        '
        'ColumnHeader17
        '
        Me.ColumnHeader17.Text = " "
        '
        'Panel19
        '
        Me.Panel19.BackgroundImage = My.Resources.Resources.tab_search
        Me.Panel19.Controls.Add(Me.btnPrintPayGraphUser)
        Me.Panel19.Controls.Add(Me.rsPayUserTF)
        Me.Panel19.Controls.Add(Me.dtpPayGraphUser)
        Me.Panel19.Controls.Add(Me.cboChartDivUser)
        Me.Panel19.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel19.Location = New System.Drawing.Point(1, 1)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(1312, 40)
        Me.Panel19.TabIndex = 1
        '
        'btnPrintPayGraphUser
        '
        Me.btnPrintPayGraphUser.BackColor = System.Drawing.Color.White
        Me.btnPrintPayGraphUser.ForeColor = System.Drawing.Color.Black
        Me.btnPrintPayGraphUser.Location = New System.Drawing.Point(672, 8)
        Me.btnPrintPayGraphUser.Name = "btnPrintPayGraphUser"
        Me.btnPrintPayGraphUser.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Ubuntu
        Me.btnPrintPayGraphUser.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnPrintPayGraphUser.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnPrintPayGraphUser.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnPrintPayGraphUser.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnPrintPayGraphUser.SetFocusMark = True
        Me.btnPrintPayGraphUser.SetImageXGap = 0
        Me.btnPrintPayGraphUser.SetImageYGap = 0
        Me.btnPrintPayGraphUser.SetLeftRounding = True
        Me.btnPrintPayGraphUser.SetOnOff = True
        Me.btnPrintPayGraphUser.SetRightRounding = True
        Me.btnPrintPayGraphUser.SetSubTextMode = False
        Me.btnPrintPayGraphUser.SetXGap = 0
        Me.btnPrintPayGraphUser.SetYGap = 0
        Me.btnPrintPayGraphUser.Size = New System.Drawing.Size(88, 24)
        Me.btnPrintPayGraphUser.TabIndex = 57
        Me.btnPrintPayGraphUser.Text = "차트 출력"
        Me.btnPrintPayGraphUser.UseVisualStyleBackColor = False
        '
        'rsPayUserTF
        '
        Me.rsPayUserTF.BackColor = System.Drawing.Color.Transparent
        Me.rsPayUserTF.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.rsPayUserTF.Checked = True
        Me.rsPayUserTF.fn3rdStatus = False
        Me.rsPayUserTF.fnChecked = True
        Me.rsPayUserTF.fnSelected = 0
        Me.rsPayUserTF.fnSet3rdText = "Center"
        Me.rsPayUserTF.fnSet3rdValue = "1"
        Me.rsPayUserTF.fnSetOffText = "수납자"
        Me.rsPayUserTF.fnSetOffValue = "2"
        Me.rsPayUserTF.fnSetOnText = "담당자"
        Me.rsPayUserTF.fnSetOnValue = "0"
        Me.rsPayUserTF.Location = New System.Drawing.Point(440, 8)
        Me.rsPayUserTF.Name = "rsPayUserTF"
        Me.rsPayUserTF.Selected = 0
        Me.rsPayUserTF.Size = New System.Drawing.Size(224, 24)
        Me.rsPayUserTF.TabIndex = 11
        '
        'dtpPayGraphUser
        '
        Me.dtpPayGraphUser.BackColor = System.Drawing.Color.White
        Me.dtpPayGraphUser.fnSetFastDateView = True
        Me.dtpPayGraphUser.fnSetViewMode = RiverControl.rcDateTermSearch.ViewMode.vmDaily
        Me.dtpPayGraphUser.Location = New System.Drawing.Point(8, 8)
        Me.dtpPayGraphUser.Name = "dtpPayGraphUser"
        Me.dtpPayGraphUser.Size = New System.Drawing.Size(304, 25)
        Me.dtpPayGraphUser.TabIndex = 10
        '
        'cboChartDivUser
        '
        Me.cboChartDivUser.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboChartDivUser.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboChartDivUser.fnSetDefaultTextColor = False
        Me.cboChartDivUser.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboChartDivUser.ItemHeight = 19
        Me.cboChartDivUser.Location = New System.Drawing.Point(312, 8)
        Me.cboChartDivUser.Name = "cboChartDivUser"
        Me.cboChartDivUser.Size = New System.Drawing.Size(120, 25)
        Me.cboChartDivUser.TabIndex = 2
        '
        'tabPayWeather
        '
        Me.tabPayWeather.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.tabPayWeather.Controls.Add(Me.RiverPanel12)
        Me.tabPayWeather.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.tabPayWeather.Location = New System.Drawing.Point(4, 34)
        Me.tabPayWeather.Margin = New System.Windows.Forms.Padding(0)
        Me.tabPayWeather.Name = "tabPayWeather"
        Me.tabPayWeather.Padding = New System.Windows.Forms.Padding(5, 7, 7, 6)
        Me.tabPayWeather.Size = New System.Drawing.Size(1326, 565)
        Me.tabPayWeather.TabIndex = 11
        Me.tabPayWeather.Text = "날씨별 판매"
        '
        'RiverPanel12
        '
        Me.RiverPanel12.Controls.Add(Me.TableLayoutPanel2)
        Me.RiverPanel12.Controls.Add(Me.Panel20)
        Me.RiverPanel12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RiverPanel12.fnSetDiameter = 0
        Me.RiverPanel12.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.RiverPanel12.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.RiverPanel12.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.RiverPanel12.Location = New System.Drawing.Point(5, 7)
        Me.RiverPanel12.Name = "RiverPanel12"
        Me.RiverPanel12.Padding = New System.Windows.Forms.Padding(1)
        Me.RiverPanel12.Size = New System.Drawing.Size(1314, 552)
        Me.RiverPanel12.TabIndex = 2
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.TableLayoutPanel2.ColumnCount = 3
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel2.Controls.Add(Me.lvPaymentWeather, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.lvPaymentTempHigh, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.lvPaymentTempLow, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.chartTempHigh, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.chartWeather, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.chartTempLow, 2, 0)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(1, 41)
        Me.TableLayoutPanel2.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 2
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(1312, 510)
        Me.TableLayoutPanel2.TabIndex = 56
        '
        'lvPaymentWeather
        '
        Me.lvPaymentWeather.AllowColumnReorder = True
        Me.lvPaymentWeather.AutoNoResult = False
        Me.lvPaymentWeather.AutoSort = True
        Me.lvPaymentWeather.AutoSortEndUpdate = True
        Me.lvPaymentWeather.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lvPaymentWeather.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader152, Me.ColumnHeader154, Me.ColumnHeader153, Me.ColumnHeader157})
        Me.lvPaymentWeather.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lvPaymentWeather.fnSetColumnSizeSaveTF = True
        Me.lvPaymentWeather.fnSetCopyTF = True
        Me.lvPaymentWeather.fnSetDelTF = True
        Me.lvPaymentWeather.fnUseFilterTF = False
        Me.lvPaymentWeather.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lvPaymentWeather.FullRowSelect = True
        Me.lvPaymentWeather.GridLines = True
        Me.lvPaymentWeather.HideSelection = False
        Me.lvPaymentWeather.Location = New System.Drawing.Point(0, 256)
        Me.lvPaymentWeather.Margin = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.lvPaymentWeather.MultiSelect = False
        Me.lvPaymentWeather.Name = "lvPaymentWeather"
        Me.lvPaymentWeather.Size = New System.Drawing.Size(437, 254)
        Me.lvPaymentWeather.TabIndex = 6
        Me.lvPaymentWeather.UseCompatibleStateImageBehavior = False
        Me.lvPaymentWeather.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader152
        '
        Me.ColumnHeader152.Text = "구분"
        Me.ColumnHeader152.Width = 120
        '
        'ColumnHeader154
        '
        Me.ColumnHeader154.Text = "일수"
        Me.ColumnHeader154.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ColumnHeader153
        '
        Me.ColumnHeader153.Text = "합계 금액"
        Me.ColumnHeader153.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader153.Width = 100
        '
        'ColumnHeader157
        '
        Me.ColumnHeader157.Text = "평균 금액"
        Me.ColumnHeader157.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader157.Width = 100
        '
        'lvPaymentTempHigh
        '
        Me.lvPaymentTempHigh.AllowColumnReorder = True
        Me.lvPaymentTempHigh.AutoNoResult = False
        Me.lvPaymentTempHigh.AutoSort = True
        Me.lvPaymentTempHigh.AutoSortEndUpdate = True
        Me.lvPaymentTempHigh.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lvPaymentTempHigh.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader150, Me.ColumnHeader155, Me.ColumnHeader151, Me.ColumnHeader171})
        Me.lvPaymentTempHigh.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lvPaymentTempHigh.fnSetColumnSizeSaveTF = True
        Me.lvPaymentTempHigh.fnSetCopyTF = True
        Me.lvPaymentTempHigh.fnSetDelTF = True
        Me.lvPaymentTempHigh.fnUseFilterTF = False
        Me.lvPaymentTempHigh.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lvPaymentTempHigh.FullRowSelect = True
        Me.lvPaymentTempHigh.GridLines = True
        Me.lvPaymentTempHigh.HideSelection = False
        Me.lvPaymentTempHigh.Location = New System.Drawing.Point(438, 256)
        Me.lvPaymentTempHigh.Margin = New System.Windows.Forms.Padding(1, 1, 0, 0)
        Me.lvPaymentTempHigh.MultiSelect = False
        Me.lvPaymentTempHigh.Name = "lvPaymentTempHigh"
        Me.lvPaymentTempHigh.Size = New System.Drawing.Size(436, 254)
        Me.lvPaymentTempHigh.TabIndex = 5
        Me.lvPaymentTempHigh.UseCompatibleStateImageBehavior = False
        Me.lvPaymentTempHigh.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader150
        '
        Me.ColumnHeader150.Text = "구분"
        Me.ColumnHeader150.Width = 120
        '
        'ColumnHeader155
        '
        Me.ColumnHeader155.Text = "일수"
        Me.ColumnHeader155.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ColumnHeader151
        '
        Me.ColumnHeader151.Text = "합계 금액"
        Me.ColumnHeader151.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader151.Width = 100
        '
        'ColumnHeader171
        '
        Me.ColumnHeader171.Text = "평균 금액"
        Me.ColumnHeader171.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader171.Width = 100
        '
        'lvPaymentTempLow
        '
        Me.lvPaymentTempLow.AllowColumnReorder = True
        Me.lvPaymentTempLow.AutoNoResult = False
        Me.lvPaymentTempLow.AutoSort = True
        Me.lvPaymentTempLow.AutoSortEndUpdate = True
        Me.lvPaymentTempLow.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lvPaymentTempLow.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader148, Me.ColumnHeader156, Me.ColumnHeader149, Me.ColumnHeader172})
        Me.lvPaymentTempLow.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lvPaymentTempLow.fnSetColumnSizeSaveTF = True
        Me.lvPaymentTempLow.fnSetCopyTF = True
        Me.lvPaymentTempLow.fnSetDelTF = True
        Me.lvPaymentTempLow.fnUseFilterTF = False
        Me.lvPaymentTempLow.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lvPaymentTempLow.FullRowSelect = True
        Me.lvPaymentTempLow.GridLines = True
        Me.lvPaymentTempLow.HideSelection = False
        Me.lvPaymentTempLow.Location = New System.Drawing.Point(875, 256)
        Me.lvPaymentTempLow.Margin = New System.Windows.Forms.Padding(1, 1, 0, 0)
        Me.lvPaymentTempLow.MultiSelect = False
        Me.lvPaymentTempLow.Name = "lvPaymentTempLow"
        Me.lvPaymentTempLow.Size = New System.Drawing.Size(437, 254)
        Me.lvPaymentTempLow.TabIndex = 4
        Me.lvPaymentTempLow.UseCompatibleStateImageBehavior = False
        Me.lvPaymentTempLow.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader148
        '
        Me.ColumnHeader148.Text = "구분"
        Me.ColumnHeader148.Width = 120
        '
        'ColumnHeader156
        '
        Me.ColumnHeader156.Text = "일수"
        Me.ColumnHeader156.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ColumnHeader149
        '
        Me.ColumnHeader149.Text = "합계 금액"
        Me.ColumnHeader149.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader149.Width = 100
        '
        'ColumnHeader172
        '
        Me.ColumnHeader172.Text = "평균 금액"
        Me.ColumnHeader172.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader172.Width = 100
        '
        'chartTempHigh
        '
        ChartArea5.AxisX.LineColor = System.Drawing.Color.Gray
        ChartArea5.AxisX.MajorGrid.LineColor = System.Drawing.Color.Gainsboro
        ChartArea5.AxisX.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea5.AxisX.MajorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea5.AxisX.MinorGrid.LineColor = System.Drawing.Color.Gray
        ChartArea5.AxisX.MinorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea5.AxisX2.LineColor = System.Drawing.Color.Gray
        ChartArea5.AxisX2.MajorGrid.LineColor = System.Drawing.Color.Gainsboro
        ChartArea5.AxisX2.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea5.AxisX2.MajorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea5.AxisX2.MinorGrid.LineColor = System.Drawing.Color.Gray
        ChartArea5.AxisX2.MinorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea5.AxisY.LineColor = System.Drawing.Color.Gray
        ChartArea5.AxisY.MajorGrid.LineColor = System.Drawing.Color.Gainsboro
        ChartArea5.AxisY.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea5.AxisY.MajorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea5.AxisY.MinorGrid.LineColor = System.Drawing.Color.Gray
        ChartArea5.AxisY.MinorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea5.AxisY2.LineColor = System.Drawing.Color.Gray
        ChartArea5.AxisY2.MajorGrid.LineColor = System.Drawing.Color.Gainsboro
        ChartArea5.AxisY2.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea5.AxisY2.MajorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea5.AxisY2.MinorGrid.LineColor = System.Drawing.Color.Gray
        ChartArea5.AxisY2.MinorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea5.Name = "ChartArea1"
        Me.chartTempHigh.ChartAreas.Add(ChartArea5)
        Me.chartTempHigh.Dock = System.Windows.Forms.DockStyle.Fill
        Legend5.Alignment = System.Drawing.StringAlignment.Center
        Legend5.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Bottom
        Legend5.Name = "Legend1"
        Me.chartTempHigh.Legends.Add(Legend5)
        Me.chartTempHigh.Location = New System.Drawing.Point(438, 0)
        Me.chartTempHigh.Margin = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.chartTempHigh.Name = "chartTempHigh"
        Me.chartTempHigh.Palette = System.Windows.Forms.DataVisualization.Charting.ChartColorPalette.None
        Me.chartTempHigh.PaletteCustomColors = New System.Drawing.Color() {System.Drawing.Color.OrangeRed, System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(90, Byte), Integer), CType(CType(90, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(110, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(110, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(130, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(130, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(170, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(190, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(210, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))}
        Series6.ChartArea = "ChartArea1"
        Series6.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Pie
        Series6.IsValueShownAsLabel = True
        Series6.LabelForeColor = System.Drawing.Color.White
        Series6.LabelFormat = "#,###"
        Series6.Legend = "Legend1"
        Series6.Name = "Series1"
        Series6.YAxisType = System.Windows.Forms.DataVisualization.Charting.AxisType.Secondary
        Me.chartTempHigh.Series.Add(Series6)
        Me.chartTempHigh.Size = New System.Drawing.Size(436, 255)
        Me.chartTempHigh.TabIndex = 1
        Me.chartTempHigh.Text = "차트"
        Title1.Font = New System.Drawing.Font("맑은 고딕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Title1.Name = "Title1"
        Title1.Text = "최고 기온"
        Me.chartTempHigh.Titles.Add(Title1)
        '
        'chartWeather
        '
        ChartArea6.AxisX.LineColor = System.Drawing.Color.Gray
        ChartArea6.AxisX.MajorGrid.LineColor = System.Drawing.Color.Gainsboro
        ChartArea6.AxisX.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea6.AxisX.MajorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea6.AxisX.MinorGrid.LineColor = System.Drawing.Color.Gray
        ChartArea6.AxisX.MinorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea6.AxisX2.LineColor = System.Drawing.Color.Gray
        ChartArea6.AxisX2.MajorGrid.LineColor = System.Drawing.Color.Gainsboro
        ChartArea6.AxisX2.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea6.AxisX2.MajorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea6.AxisX2.MinorGrid.LineColor = System.Drawing.Color.Gray
        ChartArea6.AxisX2.MinorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea6.AxisY.LineColor = System.Drawing.Color.Gray
        ChartArea6.AxisY.MajorGrid.LineColor = System.Drawing.Color.Gainsboro
        ChartArea6.AxisY.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea6.AxisY.MajorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea6.AxisY.MinorGrid.LineColor = System.Drawing.Color.Gray
        ChartArea6.AxisY.MinorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea6.AxisY2.LineColor = System.Drawing.Color.Gray
        ChartArea6.AxisY2.MajorGrid.LineColor = System.Drawing.Color.Gainsboro
        ChartArea6.AxisY2.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea6.AxisY2.MajorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea6.AxisY2.MinorGrid.LineColor = System.Drawing.Color.Gray
        ChartArea6.AxisY2.MinorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea6.Name = "ChartArea1"
        Me.chartWeather.ChartAreas.Add(ChartArea6)
        Me.chartWeather.Dock = System.Windows.Forms.DockStyle.Fill
        Legend6.Alignment = System.Drawing.StringAlignment.Center
        Legend6.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Bottom
        Legend6.Name = "Legend1"
        Me.chartWeather.Legends.Add(Legend6)
        Me.chartWeather.Location = New System.Drawing.Point(0, 0)
        Me.chartWeather.Margin = New System.Windows.Forms.Padding(0)
        Me.chartWeather.Name = "chartWeather"
        Me.chartWeather.Palette = System.Windows.Forms.DataVisualization.Charting.ChartColorPalette.None
        Me.chartWeather.PaletteCustomColors = New System.Drawing.Color() {System.Drawing.Color.MediumSeaGreen, System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(130, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(130, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(160, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(160, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(190, Byte), Integer)), System.Drawing.Color.Gainsboro, System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer))}
        Series7.ChartArea = "ChartArea1"
        Series7.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Pie
        Series7.IsValueShownAsLabel = True
        Series7.LabelForeColor = System.Drawing.Color.White
        Series7.LabelFormat = "#,###"
        Series7.Legend = "Legend1"
        Series7.Name = "Series1"
        Series7.YAxisType = System.Windows.Forms.DataVisualization.Charting.AxisType.Secondary
        Me.chartWeather.Series.Add(Series7)
        Me.chartWeather.Size = New System.Drawing.Size(437, 255)
        Me.chartWeather.TabIndex = 0
        Me.chartWeather.Text = "차트"
        Title2.Font = New System.Drawing.Font("맑은 고딕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Title2.Name = "Title1"
        Title2.Text = "날씨"
        Me.chartWeather.Titles.Add(Title2)
        '
        'chartTempLow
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
        Me.chartTempLow.ChartAreas.Add(ChartArea7)
        Me.chartTempLow.Dock = System.Windows.Forms.DockStyle.Fill
        Legend7.Alignment = System.Drawing.StringAlignment.Center
        Legend7.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Bottom
        Legend7.Name = "Legend1"
        Me.chartTempLow.Legends.Add(Legend7)
        Me.chartTempLow.Location = New System.Drawing.Point(875, 0)
        Me.chartTempLow.Margin = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.chartTempLow.Name = "chartTempLow"
        Me.chartTempLow.Palette = System.Windows.Forms.DataVisualization.Charting.ChartColorPalette.None
        Me.chartTempLow.PaletteCustomColors = New System.Drawing.Color() {System.Drawing.Color.DodgerBlue, System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(90, Byte), Integer), CType(CType(90, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(110, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(110, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(130, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(130, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(170, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(190, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(210, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))}
        Series8.ChartArea = "ChartArea1"
        Series8.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Pie
        Series8.IsValueShownAsLabel = True
        Series8.LabelForeColor = System.Drawing.Color.White
        Series8.LabelFormat = "#,###"
        Series8.Legend = "Legend1"
        Series8.Name = "Series1"
        Series8.YAxisType = System.Windows.Forms.DataVisualization.Charting.AxisType.Secondary
        Me.chartTempLow.Series.Add(Series8)
        Me.chartTempLow.Size = New System.Drawing.Size(437, 255)
        Me.chartTempLow.TabIndex = 3
        Me.chartTempLow.Text = "차트"
        Title3.Font = New System.Drawing.Font("맑은 고딕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Title3.Name = "Title1"
        Title3.Text = "최저 기온"
        Me.chartTempLow.Titles.Add(Title3)
        '
        'Panel20
        '
        Me.Panel20.BackgroundImage = My.Resources.Resources.tab_search
        Me.Panel20.Controls.Add(Me.dtpPayGraphWeather)
        Me.Panel20.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel20.Location = New System.Drawing.Point(1, 1)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(1312, 40)
        Me.Panel20.TabIndex = 1
        '
        'dtpPayGraphWeather
        '
        Me.dtpPayGraphWeather.BackColor = System.Drawing.Color.White
        Me.dtpPayGraphWeather.fnSetFastDateView = True
        Me.dtpPayGraphWeather.fnSetViewMode = RiverControl.rcDateTermSearch.ViewMode.vmYearly
        Me.dtpPayGraphWeather.Location = New System.Drawing.Point(8, 8)
        Me.dtpPayGraphWeather.Name = "dtpPayGraphWeather"
        Me.dtpPayGraphWeather.Size = New System.Drawing.Size(408, 25)
        Me.dtpPayGraphWeather.TabIndex = 11
        '
        'tabPayGraph
        '
        Me.tabPayGraph.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.tabPayGraph.Controls.Add(Me.RiverPanel4)
        Me.tabPayGraph.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.tabPayGraph.Location = New System.Drawing.Point(4, 34)
        Me.tabPayGraph.Margin = New System.Windows.Forms.Padding(0)
        Me.tabPayGraph.Name = "tabPayGraph"
        Me.tabPayGraph.Padding = New System.Windows.Forms.Padding(5, 7, 7, 6)
        Me.tabPayGraph.Size = New System.Drawing.Size(1326, 565)
        Me.tabPayGraph.TabIndex = 8
        Me.tabPayGraph.Text = "유형별 판매"
        '
        'RiverPanel4
        '
        Me.RiverPanel4.Controls.Add(Me.TableLayoutPanel1)
        Me.RiverPanel4.Controls.Add(Me.Panel17)
        Me.RiverPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RiverPanel4.fnSetDiameter = 0
        Me.RiverPanel4.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.RiverPanel4.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.RiverPanel4.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.RiverPanel4.Location = New System.Drawing.Point(5, 7)
        Me.RiverPanel4.Name = "RiverPanel4"
        Me.RiverPanel4.Padding = New System.Windows.Forms.Padding(1)
        Me.RiverPanel4.Size = New System.Drawing.Size(1314, 552)
        Me.RiverPanel4.TabIndex = 1
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel1.Controls.Add(Me.chartReason, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.chartChannel, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.chartGender, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.chartAge, 0, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(1, 41)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1312, 510)
        Me.TableLayoutPanel1.TabIndex = 56
        '
        'chartReason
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
        Me.chartReason.ChartAreas.Add(ChartArea8)
        Me.chartReason.Dock = System.Windows.Forms.DockStyle.Fill
        Legend8.Alignment = System.Drawing.StringAlignment.Center
        Legend8.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Bottom
        Legend8.Name = "Legend1"
        Me.chartReason.Legends.Add(Legend8)
        Me.chartReason.Location = New System.Drawing.Point(0, 256)
        Me.chartReason.Margin = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.chartReason.Name = "chartReason"
        Me.chartReason.Palette = System.Windows.Forms.DataVisualization.Charting.ChartColorPalette.None
        Me.chartReason.PaletteCustomColors = New System.Drawing.Color() {System.Drawing.Color.Orange, System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(90, Byte), Integer), CType(CType(90, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(110, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(110, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(130, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(130, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(170, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(190, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(210, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))}
        Series9.ChartArea = "ChartArea1"
        Series9.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Pie
        Series9.IsValueShownAsLabel = True
        Series9.LabelForeColor = System.Drawing.Color.White
        Series9.LabelFormat = "#,###"
        Series9.Legend = "Legend1"
        Series9.Name = "Series1"
        Series9.YAxisType = System.Windows.Forms.DataVisualization.Charting.AxisType.Secondary
        Me.chartReason.Series.Add(Series9)
        Me.chartReason.Size = New System.Drawing.Size(656, 254)
        Me.chartReason.TabIndex = 3
        Me.chartReason.Text = "차트"
        Title4.Font = New System.Drawing.Font("맑은 고딕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Title4.Name = "Title1"
        Title4.Text = "등록 목적"
        Me.chartReason.Titles.Add(Title4)
        '
        'chartChannel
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
        Me.chartChannel.ChartAreas.Add(ChartArea9)
        Me.chartChannel.Dock = System.Windows.Forms.DockStyle.Fill
        Legend9.Alignment = System.Drawing.StringAlignment.Center
        Legend9.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Bottom
        Legend9.Name = "Legend1"
        Me.chartChannel.Legends.Add(Legend9)
        Me.chartChannel.Location = New System.Drawing.Point(657, 256)
        Me.chartChannel.Margin = New System.Windows.Forms.Padding(1, 1, 0, 0)
        Me.chartChannel.Name = "chartChannel"
        Me.chartChannel.Palette = System.Windows.Forms.DataVisualization.Charting.ChartColorPalette.None
        Me.chartChannel.PaletteCustomColors = New System.Drawing.Color() {System.Drawing.Color.Salmon, System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(90, Byte), Integer), CType(CType(90, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(110, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(110, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(130, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(130, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(170, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(190, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(210, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))}
        Series10.ChartArea = "ChartArea1"
        Series10.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Pie
        Series10.IsValueShownAsLabel = True
        Series10.LabelForeColor = System.Drawing.Color.White
        Series10.LabelFormat = "#,###"
        Series10.Legend = "Legend1"
        Series10.Name = "Series1"
        Series10.YAxisType = System.Windows.Forms.DataVisualization.Charting.AxisType.Secondary
        Me.chartChannel.Series.Add(Series10)
        Me.chartChannel.Size = New System.Drawing.Size(655, 254)
        Me.chartChannel.TabIndex = 2
        Me.chartChannel.Text = "차트"
        Title5.Font = New System.Drawing.Font("맑은 고딕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Title5.Name = "Title1"
        Title5.Text = "유입 경로"
        Me.chartChannel.Titles.Add(Title5)
        '
        'chartGender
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
        Me.chartGender.ChartAreas.Add(ChartArea10)
        Me.chartGender.Dock = System.Windows.Forms.DockStyle.Fill
        Legend10.Alignment = System.Drawing.StringAlignment.Center
        Legend10.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Bottom
        Legend10.Name = "Legend1"
        Me.chartGender.Legends.Add(Legend10)
        Me.chartGender.Location = New System.Drawing.Point(0, 0)
        Me.chartGender.Margin = New System.Windows.Forms.Padding(0)
        Me.chartGender.Name = "chartGender"
        Me.chartGender.Palette = System.Windows.Forms.DataVisualization.Charting.ChartColorPalette.None
        Me.chartGender.PaletteCustomColors = New System.Drawing.Color() {System.Drawing.Color.SteelBlue, System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(110, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(110, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(190, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))}
        Series11.ChartArea = "ChartArea1"
        Series11.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Pie
        Series11.IsValueShownAsLabel = True
        Series11.LabelForeColor = System.Drawing.Color.White
        Series11.LabelFormat = "#,###"
        Series11.Legend = "Legend1"
        Series11.Name = "Series1"
        Series11.YAxisType = System.Windows.Forms.DataVisualization.Charting.AxisType.Secondary
        Me.chartGender.Series.Add(Series11)
        Me.chartGender.Size = New System.Drawing.Size(656, 255)
        Me.chartGender.TabIndex = 1
        Me.chartGender.Text = "차트"
        Title6.Font = New System.Drawing.Font("맑은 고딕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Title6.Name = "Title1"
        Title6.Text = "성별"
        Me.chartGender.Titles.Add(Title6)
        '
        'chartAge
        '
        ChartArea11.AxisX.LineColor = System.Drawing.Color.Gray
        ChartArea11.AxisX.MajorGrid.LineColor = System.Drawing.Color.Gainsboro
        ChartArea11.AxisX.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea11.AxisX.MajorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea11.AxisX.MinorGrid.LineColor = System.Drawing.Color.Gray
        ChartArea11.AxisX.MinorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea11.AxisX2.LineColor = System.Drawing.Color.Gray
        ChartArea11.AxisX2.MajorGrid.LineColor = System.Drawing.Color.Gainsboro
        ChartArea11.AxisX2.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea11.AxisX2.MajorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea11.AxisX2.MinorGrid.LineColor = System.Drawing.Color.Gray
        ChartArea11.AxisX2.MinorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea11.AxisY.LineColor = System.Drawing.Color.Gray
        ChartArea11.AxisY.MajorGrid.LineColor = System.Drawing.Color.Gainsboro
        ChartArea11.AxisY.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea11.AxisY.MajorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea11.AxisY.MinorGrid.LineColor = System.Drawing.Color.Gray
        ChartArea11.AxisY.MinorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea11.AxisY2.LineColor = System.Drawing.Color.Gray
        ChartArea11.AxisY2.MajorGrid.LineColor = System.Drawing.Color.Gainsboro
        ChartArea11.AxisY2.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea11.AxisY2.MajorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea11.AxisY2.MinorGrid.LineColor = System.Drawing.Color.Gray
        ChartArea11.AxisY2.MinorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea11.Name = "ChartArea1"
        Me.chartAge.ChartAreas.Add(ChartArea11)
        Me.chartAge.Dock = System.Windows.Forms.DockStyle.Fill
        Legend11.Alignment = System.Drawing.StringAlignment.Center
        Legend11.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Bottom
        Legend11.Name = "Legend1"
        Me.chartAge.Legends.Add(Legend11)
        Me.chartAge.Location = New System.Drawing.Point(657, 0)
        Me.chartAge.Margin = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.chartAge.Name = "chartAge"
        Me.chartAge.Palette = System.Windows.Forms.DataVisualization.Charting.ChartColorPalette.None
        Me.chartAge.PaletteCustomColors = New System.Drawing.Color() {System.Drawing.Color.MediumSeaGreen, System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(90, Byte), Integer), CType(CType(90, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(110, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(110, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(130, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(130, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(170, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(190, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(210, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))}
        Series12.ChartArea = "ChartArea1"
        Series12.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Pie
        Series12.IsValueShownAsLabel = True
        Series12.LabelForeColor = System.Drawing.Color.White
        Series12.LabelFormat = "#,###"
        Series12.Legend = "Legend1"
        Series12.Name = "Series1"
        Series12.YAxisType = System.Windows.Forms.DataVisualization.Charting.AxisType.Secondary
        Me.chartAge.Series.Add(Series12)
        Me.chartAge.Size = New System.Drawing.Size(655, 255)
        Me.chartAge.TabIndex = 0
        Me.chartAge.Text = "차트"
        Title7.Font = New System.Drawing.Font("맑은 고딕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Title7.Name = "Title1"
        Title7.Text = "연령"
        Me.chartAge.Titles.Add(Title7)
        '
        'Panel17
        '
        Me.Panel17.BackgroundImage = My.Resources.Resources.tab_search
        Me.Panel17.Controls.Add(Me.dtpPayGraphDate)
        Me.Panel17.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel17.Location = New System.Drawing.Point(1, 1)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(1312, 40)
        Me.Panel17.TabIndex = 1
        '
        'dtpPayGraphDate
        '
        Me.dtpPayGraphDate.BackColor = System.Drawing.Color.White
        Me.dtpPayGraphDate.fnSetFastDateView = True
        Me.dtpPayGraphDate.fnSetViewMode = RiverControl.rcDateTermSearch.ViewMode.vmYearly
        Me.dtpPayGraphDate.Location = New System.Drawing.Point(8, 8)
        Me.dtpPayGraphDate.Name = "dtpPayGraphDate"
        Me.dtpPayGraphDate.Size = New System.Drawing.Size(408, 25)
        Me.dtpPayGraphDate.TabIndex = 12
        '
        'ucStatusPayment
        '
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "ucStatusPayment"
        Me.Size = New System.Drawing.Size(1330, 600)
        Me.Controls.SetChildIndex(Me.pnlProgress, 0)
        Me.Controls.SetChildIndex(Me.TabControl1, 0)
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.tabPayCalendar.ResumeLayout(False)
        Me.RiverPanel6.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        Me.Panel10.ResumeLayout(False)
        Me.tabPayDaily.ResumeLayout(False)
        Me.RiverPanel1.ResumeLayout(False)
        CType(Me.chartPaymentDaily, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.RiverPanel2.ResumeLayout(False)
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.tabPayProduct.ResumeLayout(False)
        Me.RiverPanel3.ResumeLayout(False)
        CType(Me.chartProduct, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.tabPayGroup.ResumeLayout(False)
        Me.RiverPanel10.ResumeLayout(False)
        CType(Me.chartGroup, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel18.ResumeLayout(False)
        Me.tabPayUser.ResumeLayout(False)
        Me.RiverPanel11.ResumeLayout(False)
        CType(Me.chartUser, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel19.ResumeLayout(False)
        Me.tabPayWeather.ResumeLayout(False)
        Me.RiverPanel12.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        CType(Me.chartTempHigh, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chartWeather, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chartTempLow, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel20.ResumeLayout(False)
        Me.tabPayGraph.ResumeLayout(False)
        Me.RiverPanel4.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.chartReason, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chartChannel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chartGender, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chartAge, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel17.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
