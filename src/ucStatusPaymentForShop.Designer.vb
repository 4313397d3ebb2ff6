<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucStatusPaymentForShop
    Inherits RenriLia.uc00UserControl

    'UserControl은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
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
    '코드 편집기에는 절대 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ChartArea7 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend7 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series7 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series8 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim ChartArea8 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend8 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series9 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series10 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.tabPayment = New System.Windows.Forms.TabPage()
        Me.RiverPanel1 = New RiverControl.RiverPanel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.chartPaymentMonth = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Splitter1 = New System.Windows.Forms.Splitter()
        Me.chartPaymentYear = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Splitter3 = New System.Windows.Forms.Splitter()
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
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.dtpPayDaily = New RiverControl.rcDateTermSearch()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.btnDailyRefresh = New RiverControl.RiverButtonTop()
        Me.ColumnHeader15 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.tabPayment.SuspendLayout()
        Me.RiverPanel1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.chartPaymentMonth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chartPaymentYear, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlProgress
        '
        Me.pnlProgress.Location = New System.Drawing.Point(501, 221)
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
        Me.TabControl1.Controls.Add(Me.tabPayment)
        Me.TabControl1.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(-1, -1)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.Padding = New System.Drawing.Point(12, 8)
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1334, 603)
        Me.TabControl1.TabIndex = 2
        '
        'tabPayment
        '
        Me.tabPayment.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.tabPayment.Controls.Add(Me.RiverPanel1)
        Me.tabPayment.Location = New System.Drawing.Point(4, 34)
        Me.tabPayment.Margin = New System.Windows.Forms.Padding(0)
        Me.tabPayment.Name = "tabPayment"
        Me.tabPayment.Padding = New System.Windows.Forms.Padding(5, 7, 7, 6)
        Me.tabPayment.Size = New System.Drawing.Size(1326, 565)
        Me.tabPayment.TabIndex = 13
        Me.tabPayment.Text = "판매 현황"
        '
        'RiverPanel1
        '
        Me.RiverPanel1.Controls.Add(Me.Panel3)
        Me.RiverPanel1.Controls.Add(Me.Splitter3)
        Me.RiverPanel1.Controls.Add(Me.lvPayGraphProduct)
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
        Me.RiverPanel1.Size = New System.Drawing.Size(1314, 552)
        Me.RiverPanel1.TabIndex = 5
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.chartPaymentMonth)
        Me.Panel3.Controls.Add(Me.Splitter1)
        Me.Panel3.Controls.Add(Me.chartPaymentYear)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(1, 257)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1312, 294)
        Me.Panel3.TabIndex = 64
        '
        'chartPaymentMonth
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
        Me.chartPaymentMonth.ChartAreas.Add(ChartArea7)
        Me.chartPaymentMonth.Dock = System.Windows.Forms.DockStyle.Fill
        Legend7.Alignment = System.Drawing.StringAlignment.Center
        Legend7.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Bottom
        Legend7.Name = "Legend1"
        Me.chartPaymentMonth.Legends.Add(Legend7)
        Me.chartPaymentMonth.Location = New System.Drawing.Point(0, 0)
        Me.chartPaymentMonth.Name = "chartPaymentMonth"
        Me.chartPaymentMonth.Palette = System.Windows.Forms.DataVisualization.Charting.ChartColorPalette.None
        Me.chartPaymentMonth.PaletteCustomColors = New System.Drawing.Color() {System.Drawing.Color.DimGray, System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(113, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.SteelBlue, System.Drawing.Color.MediumOrchid}
        Series7.BorderWidth = 2
        Series7.ChartArea = "ChartArea1"
        Series7.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series7.IsValueShownAsLabel = True
        Series7.Legend = "Legend1"
        Series7.LegendText = "전체"
        Series7.MarkerSize = 8
        Series7.MarkerStyle = System.Windows.Forms.DataVisualization.Charting.MarkerStyle.Circle
        Series7.Name = "SeriesAll"
        Series7.YValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.Int32
        Series8.BorderWidth = 2
        Series8.ChartArea = "ChartArea1"
        Series8.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series8.IsValueShownAsLabel = True
        Series8.Legend = "Legend1"
        Series8.LegendText = "매장을 선택하세요"
        Series8.MarkerSize = 8
        Series8.MarkerStyle = System.Windows.Forms.DataVisualization.Charting.MarkerStyle.Circle
        Series8.Name = "Series1"
        Series8.YValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.Int32
        Me.chartPaymentMonth.Series.Add(Series7)
        Me.chartPaymentMonth.Series.Add(Series8)
        Me.chartPaymentMonth.Size = New System.Drawing.Size(905, 294)
        Me.chartPaymentMonth.TabIndex = 61
        Me.chartPaymentMonth.Text = "차트"
        '
        'Splitter1
        '
        Me.Splitter1.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.Splitter1.Dock = System.Windows.Forms.DockStyle.Right
        Me.Splitter1.Location = New System.Drawing.Point(905, 0)
        Me.Splitter1.Name = "Splitter1"
        Me.Splitter1.Size = New System.Drawing.Size(1, 294)
        Me.Splitter1.TabIndex = 64
        Me.Splitter1.TabStop = False
        '
        'chartPaymentYear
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
        Me.chartPaymentYear.ChartAreas.Add(ChartArea8)
        Me.chartPaymentYear.Dock = System.Windows.Forms.DockStyle.Right
        Legend8.Alignment = System.Drawing.StringAlignment.Center
        Legend8.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Bottom
        Legend8.Name = "Legend1"
        Me.chartPaymentYear.Legends.Add(Legend8)
        Me.chartPaymentYear.Location = New System.Drawing.Point(906, 0)
        Me.chartPaymentYear.Name = "chartPaymentYear"
        Me.chartPaymentYear.Palette = System.Windows.Forms.DataVisualization.Charting.ChartColorPalette.None
        Me.chartPaymentYear.PaletteCustomColors = New System.Drawing.Color() {System.Drawing.Color.DimGray, System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(113, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.SteelBlue, System.Drawing.Color.MediumOrchid}
        Series9.BorderWidth = 2
        Series9.ChartArea = "ChartArea1"
        Series9.IsValueShownAsLabel = True
        Series9.Legend = "Legend1"
        Series9.LegendText = "전체"
        Series9.MarkerSize = 8
        Series9.Name = "SeriesAll"
        Series9.YValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.Int32
        Series10.BorderWidth = 2
        Series10.ChartArea = "ChartArea1"
        Series10.IsValueShownAsLabel = True
        Series10.Legend = "Legend1"
        Series10.LegendText = "매장1"
        Series10.MarkerSize = 8
        Series10.Name = "Series1"
        Series10.YValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.Int32
        Me.chartPaymentYear.Series.Add(Series9)
        Me.chartPaymentYear.Series.Add(Series10)
        Me.chartPaymentYear.Size = New System.Drawing.Size(406, 294)
        Me.chartPaymentYear.TabIndex = 62
        Me.chartPaymentYear.Text = "차트"
        '
        'Splitter3
        '
        Me.Splitter3.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.Splitter3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Splitter3.Location = New System.Drawing.Point(1, 256)
        Me.Splitter3.Name = "Splitter3"
        Me.Splitter3.Size = New System.Drawing.Size(1312, 1)
        Me.Splitter3.TabIndex = 63
        Me.Splitter3.TabStop = False
        '
        'lvPayGraphProduct
        '
        Me.lvPayGraphProduct.AllowColumnReorder = True
        Me.lvPayGraphProduct.AutoNoResult = False
        Me.lvPayGraphProduct.AutoSort = True
        Me.lvPayGraphProduct.AutoSortEndUpdate = True
        Me.lvPayGraphProduct.BorderStyle = System.Windows.Forms.BorderStyle.None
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
        Me.lvPayGraphProduct.Location = New System.Drawing.Point(1, 89)
        Me.lvPayGraphProduct.Name = "lvPayGraphProduct"
        Me.lvPayGraphProduct.Size = New System.Drawing.Size(1312, 167)
        Me.lvPayGraphProduct.TabIndex = 62
        Me.lvPayGraphProduct.UseCompatibleStateImageBehavior = False
        Me.lvPayGraphProduct.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "매장"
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
        'Panel1
        '
        Me.Panel1.BackgroundImage = My.Resources.Resources.tab_search
        Me.Panel1.Controls.Add(Me.dtpPayDaily)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(1, 49)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1312, 40)
        Me.Panel1.TabIndex = 1
        '
        'dtpPayDaily
        '
        Me.dtpPayDaily.BackColor = System.Drawing.Color.White
        Me.dtpPayDaily.fnSetFastDateView = True
        Me.dtpPayDaily.fnSetViewMode = RiverControl.rcDateTermSearch.ViewMode.Days
        Me.dtpPayDaily.Location = New System.Drawing.Point(8, 8)
        Me.dtpPayDaily.Name = "dtpPayDaily"
        Me.dtpPayDaily.Size = New System.Drawing.Size(304, 25)
        Me.dtpPayDaily.TabIndex = 13
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.DarkGray
        Me.Panel2.BackgroundImage = My.Resources.Resources.back_buttons
        Me.Panel2.Controls.Add(Me.btnDailyRefresh)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(1, 1)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1312, 48)
        Me.Panel2.TabIndex = 0
        '
        'btnDailyRefresh
        '
        Me.btnDailyRefresh.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnDailyRefresh.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Forward
        Me.btnDailyRefresh.fnHelpButton = False
        Me.btnDailyRefresh.fnRightPadding = 0
        Me.btnDailyRefresh.fnSoftButton = True
        Me.btnDailyRefresh.Image = My.Resources.Resources.arrow_refresh
        Me.btnDailyRefresh.Location = New System.Drawing.Point(8, 8)
        Me.btnDailyRefresh.Name = "btnDailyRefresh"
        Me.btnDailyRefresh.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Custom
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
        'ColumnHeader15
        '
        Me.ColumnHeader15.Text = " "
        '
        'ucStatusPaymentForShop
        '
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "ucStatusPaymentForShop"
        Me.Size = New System.Drawing.Size(1330, 600)
        Me.Controls.SetChildIndex(Me.pnlProgress, 0)
        Me.Controls.SetChildIndex(Me.TabControl1, 0)
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.tabPayment.ResumeLayout(False)
        Me.RiverPanel1.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        CType(Me.chartPaymentMonth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chartPaymentYear, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents tabPayment As TabPage
    Friend WithEvents RiverPanel1 As RiverControl.RiverPanel
    Friend WithEvents chartPaymentMonth As System.Windows.Forms.DataVisualization.Charting.Chart
    Public WithEvents Panel1 As Panel
    Friend WithEvents dtpPayDaily As RiverControl.rcDateTermSearch
    Public WithEvents Panel2 As Panel
    Public WithEvents btnDailyRefresh As RiverControl.RiverButtonTop
    Friend WithEvents lvPayGraphProduct As RiverControl.RiverLsitView
    Friend WithEvents ColumnHeader1 As ColumnHeader
    Friend WithEvents ColumnHeader2 As ColumnHeader
    Friend WithEvents ColumnHeader3 As ColumnHeader
    Friend WithEvents ColumnHeader4 As ColumnHeader
    Friend WithEvents ColumnHeader5 As ColumnHeader
    Friend WithEvents ColumnHeader6 As ColumnHeader
    Friend WithEvents ColumnHeader7 As ColumnHeader
    Friend WithEvents ColumnHeader8 As ColumnHeader
    Friend WithEvents ColumnHeader9 As ColumnHeader
    Friend WithEvents ColumnHeader10 As ColumnHeader
    Friend WithEvents ColumnHeader11 As ColumnHeader
    Friend WithEvents ColumnHeader12 As ColumnHeader
    Friend WithEvents ColumnHeader13 As ColumnHeader
    Friend WithEvents ColumnHeader14 As ColumnHeader
    Friend WithEvents Splitter3 As Splitter
    Friend WithEvents Panel3 As Panel
    Friend WithEvents Splitter1 As Splitter
    Friend WithEvents chartPaymentYear As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents ColumnHeader15 As ColumnHeader
End Class
