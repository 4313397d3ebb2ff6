Partial Class ucStatusReserve
    Inherits RenriLia.uc00UserControl

    'Windows Form 디자이너에 필요한 메서드입니다.
    'Windows Form 디자이너를 사용하여 수정할 수 있습니다.

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim ChartArea1 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend1 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series1 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series2 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series3 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series4 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series5 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series6 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucStatusReserve))
        Dim ChartArea2 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend2 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series7 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series8 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series9 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series10 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series11 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim ChartArea3 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend3 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series12 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series13 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series14 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series15 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series16 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim ChartArea4 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend4 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series17 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series18 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series19 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series20 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series21 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim ChartArea5 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Series22 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.tabReserveDaily = New System.Windows.Forms.TabPage()
        Me.RiverPanel3 = New RiverControl.RiverPanel()
        Me.chartReserveDaily = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.cboReserveUserName = New RiverControl.RiverCombo()
        Me.cboReserveRoom = New RiverControl.RiverCombo()
        Me.cboReserveType = New RiverControl.RiverCombo()
        Me.btnSearchDaily = New RiverControl.RiverButton()
        Me.cboStatusDiv = New RiverControl.RiverCombo()
        Me.cboChartDivDaily = New RiverControl.RiverCombo()
        Me.dtpBookingDaily = New RiverControl.rcDateTermSearch()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.chkStatusXRate = New RiverControl.rcCheckBox()
        Me.btnDailyRefresh = New RiverControl.RiverButtonTop()
        Me.chkStatusDRate = New RiverControl.rcCheckBox()
        Me.chkStatusAll = New RiverControl.rcCheckBox()
        Me.chkStatusA = New RiverControl.rcCheckBox()
        Me.chkStatusX = New RiverControl.rcCheckBox()
        Me.chkStatusD = New RiverControl.rcCheckBox()
        Me.RiverPanel2 = New RiverControl.RiverPanel()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.txtStatusDailyD = New System.Windows.Forms.Label()
        Me.txtStatusDailyC = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtStatusDailyA = New System.Windows.Forms.Label()
        Me.txtStatusDailyB = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.tabStatusType = New System.Windows.Forms.TabPage()
        Me.RiverPanel1 = New RiverControl.RiverPanel()
        Me.chartStatusType = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.dtpReserveType = New RiverControl.rcDateTermSearch()
        Me.cboReserveType5 = New RiverControl.RiverCombo()
        Me.cboReserveType4 = New RiverControl.RiverCombo()
        Me.cboReserveType3 = New RiverControl.RiverCombo()
        Me.cboReserveType2 = New RiverControl.RiverCombo()
        Me.cboReserveType1 = New RiverControl.RiverCombo()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.btnReserveTypeRefresh = New RiverControl.RiverButtonTop()
        Me.tabStatusRoom = New System.Windows.Forms.TabPage()
        Me.RiverPanel4 = New RiverControl.RiverPanel()
        Me.chartStatusRoom = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.dtpReserveRoom = New RiverControl.rcDateTermSearch()
        Me.cboReserveRoom5 = New RiverControl.RiverCombo()
        Me.cboReserveRoom4 = New RiverControl.RiverCombo()
        Me.cboReserveRoom3 = New RiverControl.RiverCombo()
        Me.cboReserveRoom2 = New RiverControl.RiverCombo()
        Me.cboReserveRoom1 = New RiverControl.RiverCombo()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.btnReserveRoomRefresh = New RiverControl.RiverButtonTop()
        Me.tabStatusUser = New System.Windows.Forms.TabPage()
        Me.RiverPanel5 = New RiverControl.RiverPanel()
        Me.chartStatusUser = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.dtpReserveUser = New RiverControl.rcDateTermSearch()
        Me.cboReserveUser5 = New RiverControl.RiverCombo()
        Me.cboReserveUser4 = New RiverControl.RiverCombo()
        Me.cboReserveUser3 = New RiverControl.RiverCombo()
        Me.cboReserveUser2 = New RiverControl.RiverCombo()
        Me.cboReserveUser1 = New RiverControl.RiverCombo()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.btnReserveUserRefresh = New RiverControl.RiverButtonTop()
        Me.tabStatusCancel = New System.Windows.Forms.TabPage()
        Me.RiverPanel6 = New RiverControl.RiverPanel()
        Me.chartStatusCancel = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.cboReserveUserNameCancel = New RiverControl.RiverCombo()
        Me.cboReserveRoomCancel = New RiverControl.RiverCombo()
        Me.cboReserveTypeCancel = New RiverControl.RiverCombo()
        Me.btnSearchCancel = New RiverControl.RiverButton()
        Me.dtpCancelReason = New RiverControl.rcDateTermSearch()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.btnCancelReasonRefresh = New RiverControl.RiverButtonTop()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.tabReserveDaily.SuspendLayout()
        Me.RiverPanel3.SuspendLayout()
        CType(Me.chartReserveDaily, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel5.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.RiverPanel2.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.tabStatusType.SuspendLayout()
        Me.RiverPanel1.SuspendLayout()
        CType(Me.chartStatusType, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.tabStatusRoom.SuspendLayout()
        Me.RiverPanel4.SuspendLayout()
        CType(Me.chartStatusRoom, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel7.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.tabStatusUser.SuspendLayout()
        Me.RiverPanel5.SuspendLayout()
        CType(Me.chartStatusUser, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.tabStatusCancel.SuspendLayout()
        Me.RiverPanel6.SuspendLayout()
        CType(Me.chartStatusCancel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel9.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.SuspendLayout()
        '
        'BackgroundWorker1
        '
        Me.BackgroundWorker1.WorkerReportsProgress = True
        Me.BackgroundWorker1.WorkerSupportsCancellation = True
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.tabReserveDaily)
        Me.TabControl1.Controls.Add(Me.tabStatusType)
        Me.TabControl1.Controls.Add(Me.tabStatusRoom)
        Me.TabControl1.Controls.Add(Me.tabStatusUser)
        Me.TabControl1.Controls.Add(Me.tabStatusCancel)
        Me.TabControl1.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(-1, -1)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.Padding = New System.Drawing.Point(12, 8)
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1334, 603)
        Me.TabControl1.TabIndex = 2
        '
        'tabReserveDaily
        '
        Me.tabReserveDaily.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.tabReserveDaily.Controls.Add(Me.RiverPanel3)
        Me.tabReserveDaily.Controls.Add(Me.RiverPanel2)
        Me.tabReserveDaily.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.tabReserveDaily.Location = New System.Drawing.Point(4, 34)
        Me.tabReserveDaily.Margin = New System.Windows.Forms.Padding(0)
        Me.tabReserveDaily.Name = "tabReserveDaily"
        Me.tabReserveDaily.Padding = New System.Windows.Forms.Padding(5, 7, 7, 6)
        Me.tabReserveDaily.Size = New System.Drawing.Size(1326, 565)
        Me.tabReserveDaily.TabIndex = 2
        Me.tabReserveDaily.Text = "예약 통계"
        '
        'RiverPanel3
        '
        Me.RiverPanel3.Controls.Add(Me.chartReserveDaily)
        Me.RiverPanel3.Controls.Add(Me.Panel5)
        Me.RiverPanel3.Controls.Add(Me.Panel6)
        Me.RiverPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RiverPanel3.fnSetDiameter = 0
        Me.RiverPanel3.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.RiverPanel3.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.RiverPanel3.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.RiverPanel3.Location = New System.Drawing.Point(5, 7)
        Me.RiverPanel3.Name = "RiverPanel3"
        Me.RiverPanel3.Padding = New System.Windows.Forms.Padding(1)
        Me.RiverPanel3.Size = New System.Drawing.Size(1108, 552)
        Me.RiverPanel3.TabIndex = 1
        '
        'chartReserveDaily
        '
        ChartArea1.AxisX.LabelStyle.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        ChartArea1.AxisX.LineColor = System.Drawing.Color.Gray
        ChartArea1.AxisX.MajorGrid.LineColor = System.Drawing.Color.Gainsboro
        ChartArea1.AxisX.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea1.AxisX.MajorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea1.AxisX.MinorGrid.LineColor = System.Drawing.Color.Gray
        ChartArea1.AxisX.MinorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea1.AxisX2.LabelStyle.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        ChartArea1.AxisX2.LineColor = System.Drawing.Color.Gray
        ChartArea1.AxisX2.MajorGrid.LineColor = System.Drawing.Color.Gainsboro
        ChartArea1.AxisX2.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea1.AxisX2.MajorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea1.AxisX2.MinorGrid.LineColor = System.Drawing.Color.Gray
        ChartArea1.AxisX2.MinorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea1.AxisY.LabelStyle.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        ChartArea1.AxisY.LineColor = System.Drawing.Color.Gray
        ChartArea1.AxisY.MajorGrid.LineColor = System.Drawing.Color.Gainsboro
        ChartArea1.AxisY.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea1.AxisY.MajorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea1.AxisY.MinorGrid.LineColor = System.Drawing.Color.Gray
        ChartArea1.AxisY.MinorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea1.AxisY2.LabelStyle.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        ChartArea1.AxisY2.LineColor = System.Drawing.Color.Gray
        ChartArea1.AxisY2.MajorGrid.LineColor = System.Drawing.Color.Gainsboro
        ChartArea1.AxisY2.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea1.AxisY2.MajorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea1.AxisY2.Maximum = 100.0R
        ChartArea1.AxisY2.Minimum = 0.0R
        ChartArea1.AxisY2.MinorGrid.LineColor = System.Drawing.Color.Gray
        ChartArea1.AxisY2.MinorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea1.Name = "ChartArea1"
        Me.chartReserveDaily.ChartAreas.Add(ChartArea1)
        Me.chartReserveDaily.Dock = System.Windows.Forms.DockStyle.Fill
        Legend1.Alignment = System.Drawing.StringAlignment.Center
        Legend1.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Bottom
        Legend1.Name = "Legend1"
        Me.chartReserveDaily.Legends.Add(Legend1)
        Me.chartReserveDaily.Location = New System.Drawing.Point(1, 89)
        Me.chartReserveDaily.Name = "chartReserveDaily"
        Me.chartReserveDaily.Palette = System.Windows.Forms.DataVisualization.Charting.ChartColorPalette.None
        Me.chartReserveDaily.PaletteCustomColors = New System.Drawing.Color() {System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(113, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(255, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(255, Byte), Integer))}
        Series1.BorderWidth = 2
        Series1.ChartArea = "ChartArea1"
        Series1.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series1.IsValueShownAsLabel = True
        Series1.Legend = "Legend1"
        Series1.LegendText = "전체"
        Series1.MarkerSize = 8
        Series1.MarkerStyle = System.Windows.Forms.DataVisualization.Charting.MarkerStyle.Circle
        Series1.Name = "Series1"
        Series1.YValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.Int32
        Series2.BorderWidth = 2
        Series2.ChartArea = "ChartArea1"
        Series2.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series2.IsValueShownAsLabel = True
        Series2.Legend = "Legend1"
        Series2.LegendText = "접수·완료"
        Series2.MarkerSize = 8
        Series2.MarkerStyle = System.Windows.Forms.DataVisualization.Charting.MarkerStyle.Circle
        Series2.Name = "Series2"
        Series2.YValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.Int32
        Series3.BorderWidth = 2
        Series3.ChartArea = "ChartArea1"
        Series3.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series3.IsValueShownAsLabel = True
        Series3.Legend = "Legend1"
        Series3.LegendText = "취소"
        Series3.MarkerSize = 8
        Series3.MarkerStyle = System.Windows.Forms.DataVisualization.Charting.MarkerStyle.Circle
        Series3.Name = "Series3"
        Series3.YValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.Int32
        Series4.BorderWidth = 2
        Series4.ChartArea = "ChartArea1"
        Series4.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series4.IsValueShownAsLabel = True
        Series4.Legend = "Legend1"
        Series4.LegendText = "부도"
        Series4.MarkerSize = 8
        Series4.MarkerStyle = System.Windows.Forms.DataVisualization.Charting.MarkerStyle.Circle
        Series4.Name = "Series4"
        Series4.YValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.Int32
        Series5.BorderWidth = 2
        Series5.ChartArea = "ChartArea1"
        Series5.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series5.IsValueShownAsLabel = True
        Series5.Legend = "Legend1"
        Series5.LegendText = "취소률"
        Series5.MarkerSize = 8
        Series5.MarkerStyle = System.Windows.Forms.DataVisualization.Charting.MarkerStyle.Circle
        Series5.Name = "Series5"
        Series5.YAxisType = System.Windows.Forms.DataVisualization.Charting.AxisType.Secondary
        Series5.YValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.Int32
        Series6.BorderWidth = 2
        Series6.ChartArea = "ChartArea1"
        Series6.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series6.IsValueShownAsLabel = True
        Series6.Legend = "Legend1"
        Series6.LegendText = "부도률"
        Series6.MarkerSize = 8
        Series6.MarkerStyle = System.Windows.Forms.DataVisualization.Charting.MarkerStyle.Circle
        Series6.Name = "Series6"
        Series6.YAxisType = System.Windows.Forms.DataVisualization.Charting.AxisType.Secondary
        Series6.YValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.Int32
        Me.chartReserveDaily.Series.Add(Series1)
        Me.chartReserveDaily.Series.Add(Series2)
        Me.chartReserveDaily.Series.Add(Series3)
        Me.chartReserveDaily.Series.Add(Series4)
        Me.chartReserveDaily.Series.Add(Series5)
        Me.chartReserveDaily.Series.Add(Series6)
        Me.chartReserveDaily.Size = New System.Drawing.Size(1106, 462)
        Me.chartReserveDaily.TabIndex = 60
        Me.chartReserveDaily.Text = "차트"
        '
        'Panel5
        '
        Me.Panel5.BackgroundImage = My.Resources.Resources.tab_search
        Me.Panel5.Controls.Add(Me.cboReserveUserName)
        Me.Panel5.Controls.Add(Me.cboReserveRoom)
        Me.Panel5.Controls.Add(Me.cboReserveType)
        Me.Panel5.Controls.Add(Me.btnSearchDaily)
        Me.Panel5.Controls.Add(Me.cboStatusDiv)
        Me.Panel5.Controls.Add(Me.cboChartDivDaily)
        Me.Panel5.Controls.Add(Me.dtpBookingDaily)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel5.Location = New System.Drawing.Point(1, 49)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(1106, 40)
        Me.Panel5.TabIndex = 1
        '
        'cboReserveUserName
        '
        Me.cboReserveUserName.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboReserveUserName.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboReserveUserName.fnSetDefaultTextColor = False
        Me.cboReserveUserName.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboReserveUserName.ItemHeight = 19
        Me.cboReserveUserName.Location = New System.Drawing.Point(856, 8)
        Me.cboReserveUserName.Name = "cboReserveUserName"
        Me.cboReserveUserName.Size = New System.Drawing.Size(120, 25)
        Me.cboReserveUserName.TabIndex = 33
        '
        'cboReserveRoom
        '
        Me.cboReserveRoom.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboReserveRoom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboReserveRoom.fnSetDefaultTextColor = False
        Me.cboReserveRoom.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboReserveRoom.ItemHeight = 19
        Me.cboReserveRoom.Location = New System.Drawing.Point(728, 8)
        Me.cboReserveRoom.Name = "cboReserveRoom"
        Me.cboReserveRoom.Size = New System.Drawing.Size(120, 25)
        Me.cboReserveRoom.TabIndex = 32
        '
        'cboReserveType
        '
        Me.cboReserveType.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboReserveType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboReserveType.fnSetDefaultTextColor = False
        Me.cboReserveType.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboReserveType.ItemHeight = 19
        Me.cboReserveType.Location = New System.Drawing.Point(600, 8)
        Me.cboReserveType.Name = "cboReserveType"
        Me.cboReserveType.Size = New System.Drawing.Size(120, 25)
        Me.cboReserveType.TabIndex = 31
        '
        'btnSearchDaily
        '
        Me.btnSearchDaily.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnSearchDaily.ForeColor = System.Drawing.Color.Black
        Me.btnSearchDaily.Image = My.Resources.Resources.magnifier
        Me.btnSearchDaily.Location = New System.Drawing.Point(984, 8)
        Me.btnSearchDaily.Name = "btnSearchDaily"
        Me.btnSearchDaily.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.NormalBlackSearchButton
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
        Me.btnSearchDaily.TabIndex = 30
        Me.btnSearchDaily.Text = "찾기"
        Me.btnSearchDaily.UseVisualStyleBackColor = False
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
        Me.cboStatusDiv.TabIndex = 29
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
        'dtpBookingDaily
        '
        Me.dtpBookingDaily.BackColor = System.Drawing.Color.White
        Me.dtpBookingDaily.fnSetFastDateView = True
        Me.dtpBookingDaily.fnSetViewMode = RiverControl.rcDateTermSearch.ViewMode.YearMonth
        Me.dtpBookingDaily.Location = New System.Drawing.Point(168, 8)
        Me.dtpBookingDaily.Name = "dtpBookingDaily"
        Me.dtpBookingDaily.Size = New System.Drawing.Size(304, 25)
        Me.dtpBookingDaily.TabIndex = 13
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.DarkGray
        Me.Panel6.BackgroundImage = My.Resources.Resources.back_buttons
        Me.Panel6.Controls.Add(Me.Label16)
        Me.Panel6.Controls.Add(Me.chkStatusXRate)
        Me.Panel6.Controls.Add(Me.btnDailyRefresh)
        Me.Panel6.Controls.Add(Me.chkStatusDRate)
        Me.Panel6.Controls.Add(Me.chkStatusAll)
        Me.Panel6.Controls.Add(Me.chkStatusA)
        Me.Panel6.Controls.Add(Me.chkStatusX)
        Me.Panel6.Controls.Add(Me.chkStatusD)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel6.Location = New System.Drawing.Point(1, 1)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(1106, 48)
        Me.Panel6.TabIndex = 0
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label16.Image = CType(resources.GetObject("Label16.Image"), System.Drawing.Image)
        Me.Label16.Location = New System.Drawing.Point(48, 8)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(8, 32)
        Me.Label16.TabIndex = 6
        '
        'chkStatusXRate
        '
        Me.chkStatusXRate.BackColor = System.Drawing.Color.Transparent
        Me.chkStatusXRate.Checked = False
        Me.chkStatusXRate.EventEnabled = True
        Me.chkStatusXRate.fnGetText = "부도률"
        Me.chkStatusXRate.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkStatusXRate.Location = New System.Drawing.Point(432, 13)
        Me.chkStatusXRate.Name = "chkStatusXRate"
        Me.chkStatusXRate.Size = New System.Drawing.Size(72, 23)
        Me.chkStatusXRate.TabIndex = 19
        '
        'btnDailyRefresh
        '
        Me.btnDailyRefresh.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnDailyRefresh.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Refresh
        Me.btnDailyRefresh.fnHelpButton = False
        Me.btnDailyRefresh.fnRightPadding = 0
        Me.btnDailyRefresh.fnSoftButton = True
        Me.btnDailyRefresh.Image = My.Resources.Resources.arrow_refresh
        Me.btnDailyRefresh.Location = New System.Drawing.Point(8, 8)
        Me.btnDailyRefresh.Name = "btnDailyRefresh"
        Me.btnDailyRefresh.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Normal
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
        'chkStatusDRate
        '
        Me.chkStatusDRate.BackColor = System.Drawing.Color.Transparent
        Me.chkStatusDRate.Checked = False
        Me.chkStatusDRate.EventEnabled = True
        Me.chkStatusDRate.fnGetText = "취소률"
        Me.chkStatusDRate.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkStatusDRate.Location = New System.Drawing.Point(280, 13)
        Me.chkStatusDRate.Name = "chkStatusDRate"
        Me.chkStatusDRate.Size = New System.Drawing.Size(72, 23)
        Me.chkStatusDRate.TabIndex = 18
        '
        'chkStatusAll
        '
        Me.chkStatusAll.BackColor = System.Drawing.Color.Transparent
        Me.chkStatusAll.Checked = False
        Me.chkStatusAll.EventEnabled = True
        Me.chkStatusAll.fnGetText = "전체"
        Me.chkStatusAll.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkStatusAll.Location = New System.Drawing.Point(64, 13)
        Me.chkStatusAll.Name = "chkStatusAll"
        Me.chkStatusAll.Size = New System.Drawing.Size(64, 23)
        Me.chkStatusAll.TabIndex = 14
        '
        'chkStatusA
        '
        Me.chkStatusA.BackColor = System.Drawing.Color.Transparent
        Me.chkStatusA.Checked = True
        Me.chkStatusA.EventEnabled = True
        Me.chkStatusA.fnGetText = "접수"
        Me.chkStatusA.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkStatusA.Location = New System.Drawing.Point(136, 13)
        Me.chkStatusA.Name = "chkStatusA"
        Me.chkStatusA.Size = New System.Drawing.Size(64, 23)
        Me.chkStatusA.TabIndex = 15
        '
        'chkStatusX
        '
        Me.chkStatusX.BackColor = System.Drawing.Color.Transparent
        Me.chkStatusX.Checked = False
        Me.chkStatusX.EventEnabled = True
        Me.chkStatusX.fnGetText = "부도"
        Me.chkStatusX.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkStatusX.Location = New System.Drawing.Point(360, 13)
        Me.chkStatusX.Name = "chkStatusX"
        Me.chkStatusX.Size = New System.Drawing.Size(64, 23)
        Me.chkStatusX.TabIndex = 17
        '
        'chkStatusD
        '
        Me.chkStatusD.BackColor = System.Drawing.Color.Transparent
        Me.chkStatusD.Checked = False
        Me.chkStatusD.EventEnabled = True
        Me.chkStatusD.fnGetText = "취소"
        Me.chkStatusD.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkStatusD.Location = New System.Drawing.Point(208, 13)
        Me.chkStatusD.Name = "chkStatusD"
        Me.chkStatusD.Size = New System.Drawing.Size(64, 23)
        Me.chkStatusD.TabIndex = 16
        '
        'RiverPanel2
        '
        Me.RiverPanel2.Controls.Add(Me.TableLayoutPanel1)
        Me.RiverPanel2.Dock = System.Windows.Forms.DockStyle.Right
        Me.RiverPanel2.fnSetDiameter = 0
        Me.RiverPanel2.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.RiverPanel2.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.RiverPanel2.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.RiverPanel2.Location = New System.Drawing.Point(1113, 7)
        Me.RiverPanel2.Name = "RiverPanel2"
        Me.RiverPanel2.Padding = New System.Windows.Forms.Padding(0, 1, 1, 1)
        Me.RiverPanel2.Size = New System.Drawing.Size(206, 552)
        Me.RiverPanel2.TabIndex = 3
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.txtStatusDailyD, 0, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.txtStatusDailyC, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label2, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label3, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.txtStatusDailyA, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.txtStatusDailyB, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label4, 0, 6)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 1)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 8
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 48.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.00062!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 48.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.00062!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 48.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.00062!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 48.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 24.99813!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(205, 550)
        Me.TableLayoutPanel1.TabIndex = 2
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
        Me.txtStatusDailyD.TabIndex = 15
        Me.txtStatusDailyD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        'txtStatusDailyA
        '
        Me.txtStatusDailyA.BackColor = System.Drawing.Color.White
        Me.txtStatusDailyA.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtStatusDailyA.Font = New System.Drawing.Font("맑은 고딕", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtStatusDailyA.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtStatusDailyA.Location = New System.Drawing.Point(0, 48)
        Me.txtStatusDailyA.Margin = New System.Windows.Forms.Padding(0)
        Me.txtStatusDailyA.Name = "txtStatusDailyA"
        Me.txtStatusDailyA.Size = New System.Drawing.Size(205, 89)
        Me.txtStatusDailyA.TabIndex = 10
        Me.txtStatusDailyA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtStatusDailyB
        '
        Me.txtStatusDailyB.BackColor = System.Drawing.Color.White
        Me.txtStatusDailyB.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtStatusDailyB.Font = New System.Drawing.Font("맑은 고딕", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtStatusDailyB.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtStatusDailyB.Location = New System.Drawing.Point(0, 185)
        Me.txtStatusDailyB.Margin = New System.Windows.Forms.Padding(0)
        Me.txtStatusDailyB.Name = "txtStatusDailyB"
        Me.txtStatusDailyB.Size = New System.Drawing.Size(205, 89)
        Me.txtStatusDailyB.TabIndex = 11
        Me.txtStatusDailyB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.Label4.TabIndex = 14
        Me.Label4.Text = "재예약율"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tabStatusType
        '
        Me.tabStatusType.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.tabStatusType.Controls.Add(Me.RiverPanel1)
        Me.tabStatusType.Location = New System.Drawing.Point(4, 34)
        Me.tabStatusType.Margin = New System.Windows.Forms.Padding(0)
        Me.tabStatusType.Name = "tabStatusType"
        Me.tabStatusType.Padding = New System.Windows.Forms.Padding(5, 7, 7, 6)
        Me.tabStatusType.Size = New System.Drawing.Size(1326, 565)
        Me.tabStatusType.TabIndex = 3
        Me.tabStatusType.Text = "예약유형 통계"
        '
        'RiverPanel1
        '
        Me.RiverPanel1.Controls.Add(Me.chartStatusType)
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
        Me.RiverPanel1.TabIndex = 2
        '
        'chartStatusType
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
        Me.chartStatusType.ChartAreas.Add(ChartArea2)
        Me.chartStatusType.Dock = System.Windows.Forms.DockStyle.Fill
        Legend2.Alignment = System.Drawing.StringAlignment.Center
        Legend2.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Bottom
        Legend2.Name = "Legend1"
        Me.chartStatusType.Legends.Add(Legend2)
        Me.chartStatusType.Location = New System.Drawing.Point(1, 89)
        Me.chartStatusType.Name = "chartStatusType"
        Me.chartStatusType.Palette = System.Windows.Forms.DataVisualization.Charting.ChartColorPalette.None
        Me.chartStatusType.PaletteCustomColors = New System.Drawing.Color() {System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(255, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(113, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(186, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(211, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(0, Byte), Integer))}
        Series7.BorderWidth = 2
        Series7.ChartArea = "ChartArea1"
        Series7.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series7.Legend = "Legend1"
        Series7.MarkerSize = 8
        Series7.MarkerStyle = System.Windows.Forms.DataVisualization.Charting.MarkerStyle.Circle
        Series7.Name = "Series1"
        Series7.YValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.UInt32
        Series8.BorderWidth = 2
        Series8.ChartArea = "ChartArea1"
        Series8.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series8.Legend = "Legend1"
        Series8.MarkerSize = 8
        Series8.MarkerStyle = System.Windows.Forms.DataVisualization.Charting.MarkerStyle.Circle
        Series8.Name = "Series2"
        Series9.BorderWidth = 2
        Series9.ChartArea = "ChartArea1"
        Series9.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series9.Legend = "Legend1"
        Series9.MarkerSize = 8
        Series9.MarkerStyle = System.Windows.Forms.DataVisualization.Charting.MarkerStyle.Circle
        Series9.Name = "Series3"
        Series10.BorderWidth = 2
        Series10.ChartArea = "ChartArea1"
        Series10.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series10.Legend = "Legend1"
        Series10.MarkerSize = 8
        Series10.MarkerStyle = System.Windows.Forms.DataVisualization.Charting.MarkerStyle.Circle
        Series10.Name = "Series4"
        Series11.BorderWidth = 2
        Series11.ChartArea = "ChartArea1"
        Series11.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series11.Legend = "Legend1"
        Series11.MarkerSize = 8
        Series11.MarkerStyle = System.Windows.Forms.DataVisualization.Charting.MarkerStyle.Circle
        Series11.Name = "Series5"
        Me.chartStatusType.Series.Add(Series7)
        Me.chartStatusType.Series.Add(Series8)
        Me.chartStatusType.Series.Add(Series9)
        Me.chartStatusType.Series.Add(Series10)
        Me.chartStatusType.Series.Add(Series11)
        Me.chartStatusType.Size = New System.Drawing.Size(1312, 462)
        Me.chartStatusType.TabIndex = 0
        Me.chartStatusType.Text = "차트"
        '
        'Panel1
        '
        Me.Panel1.BackgroundImage = My.Resources.Resources.tab_search
        Me.Panel1.Controls.Add(Me.dtpReserveType)
        Me.Panel1.Controls.Add(Me.cboReserveType5)
        Me.Panel1.Controls.Add(Me.cboReserveType4)
        Me.Panel1.Controls.Add(Me.cboReserveType3)
        Me.Panel1.Controls.Add(Me.cboReserveType2)
        Me.Panel1.Controls.Add(Me.cboReserveType1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(1, 49)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1312, 40)
        Me.Panel1.TabIndex = 1
        '
        'dtpReserveType
        '
        Me.dtpReserveType.BackColor = System.Drawing.Color.White
        Me.dtpReserveType.fnSetFastDateView = True
        Me.dtpReserveType.fnSetViewMode = RiverControl.rcDateTermSearch.ViewMode.YearOnly
        Me.dtpReserveType.Location = New System.Drawing.Point(8, 8)
        Me.dtpReserveType.Name = "dtpReserveType"
        Me.dtpReserveType.Size = New System.Drawing.Size(304, 25)
        Me.dtpReserveType.TabIndex = 13
        '
        'cboReserveType5
        '
        Me.cboReserveType5.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboReserveType5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboReserveType5.fnSetDefaultTextColor = True
        Me.cboReserveType5.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboReserveType5.ItemHeight = 19
        Me.cboReserveType5.Location = New System.Drawing.Point(824, 8)
        Me.cboReserveType5.Name = "cboReserveType5"
        Me.cboReserveType5.Size = New System.Drawing.Size(120, 25)
        Me.cboReserveType5.TabIndex = 5
        '
        'cboReserveType4
        '
        Me.cboReserveType4.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboReserveType4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboReserveType4.fnSetDefaultTextColor = True
        Me.cboReserveType4.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboReserveType4.ItemHeight = 19
        Me.cboReserveType4.Location = New System.Drawing.Point(696, 8)
        Me.cboReserveType4.Name = "cboReserveType4"
        Me.cboReserveType4.Size = New System.Drawing.Size(120, 25)
        Me.cboReserveType4.TabIndex = 4
        '
        'cboReserveType3
        '
        Me.cboReserveType3.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboReserveType3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboReserveType3.fnSetDefaultTextColor = True
        Me.cboReserveType3.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboReserveType3.ItemHeight = 19
        Me.cboReserveType3.Location = New System.Drawing.Point(568, 8)
        Me.cboReserveType3.Name = "cboReserveType3"
        Me.cboReserveType3.Size = New System.Drawing.Size(120, 25)
        Me.cboReserveType3.TabIndex = 3
        '
        'cboReserveType2
        '
        Me.cboReserveType2.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboReserveType2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboReserveType2.fnSetDefaultTextColor = True
        Me.cboReserveType2.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboReserveType2.ItemHeight = 19
        Me.cboReserveType2.Location = New System.Drawing.Point(440, 8)
        Me.cboReserveType2.Name = "cboReserveType2"
        Me.cboReserveType2.Size = New System.Drawing.Size(120, 25)
        Me.cboReserveType2.TabIndex = 2
        '
        'cboReserveType1
        '
        Me.cboReserveType1.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboReserveType1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboReserveType1.fnSetDefaultTextColor = True
        Me.cboReserveType1.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboReserveType1.ItemHeight = 19
        Me.cboReserveType1.Location = New System.Drawing.Point(312, 8)
        Me.cboReserveType1.Name = "cboReserveType1"
        Me.cboReserveType1.Size = New System.Drawing.Size(120, 25)
        Me.cboReserveType1.TabIndex = 1
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.DarkGray
        Me.Panel2.BackgroundImage = My.Resources.Resources.back_buttons
        Me.Panel2.Controls.Add(Me.btnReserveTypeRefresh)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(1, 1)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1312, 48)
        Me.Panel2.TabIndex = 0
        '
        'btnReserveTypeRefresh
        '
        Me.btnReserveTypeRefresh.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnReserveTypeRefresh.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Refresh
        Me.btnReserveTypeRefresh.fnHelpButton = False
        Me.btnReserveTypeRefresh.fnRightPadding = 0
        Me.btnReserveTypeRefresh.fnSoftButton = True
        Me.btnReserveTypeRefresh.Image = My.Resources.Resources.arrow_refresh
        Me.btnReserveTypeRefresh.Location = New System.Drawing.Point(8, 8)
        Me.btnReserveTypeRefresh.Name = "btnReserveTypeRefresh"
        Me.btnReserveTypeRefresh.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Normal
        Me.btnReserveTypeRefresh.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnReserveTypeRefresh.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnReserveTypeRefresh.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnReserveTypeRefresh.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnReserveTypeRefresh.SetFocusMark = True
        Me.btnReserveTypeRefresh.SetImageXGap = 0
        Me.btnReserveTypeRefresh.SetImageYGap = 0
        Me.btnReserveTypeRefresh.SetLeftRounding = True
        Me.btnReserveTypeRefresh.SetOnOff = True
        Me.btnReserveTypeRefresh.SetRightRounding = True
        Me.btnReserveTypeRefresh.SetSubTextMode = False
        Me.btnReserveTypeRefresh.SetXGap = 0
        Me.btnReserveTypeRefresh.SetYGap = 0
        Me.btnReserveTypeRefresh.Size = New System.Drawing.Size(32, 32)
        Me.btnReserveTypeRefresh.TabIndex = 0
        Me.btnReserveTypeRefresh.Text = " "
        Me.btnReserveTypeRefresh.UseVisualStyleBackColor = False
        '
        'tabStatusRoom
        '
        Me.tabStatusRoom.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.tabStatusRoom.Controls.Add(Me.RiverPanel4)
        Me.tabStatusRoom.Location = New System.Drawing.Point(4, 34)
        Me.tabStatusRoom.Margin = New System.Windows.Forms.Padding(0)
        Me.tabStatusRoom.Name = "tabStatusRoom"
        Me.tabStatusRoom.Padding = New System.Windows.Forms.Padding(5, 7, 7, 6)
        Me.tabStatusRoom.Size = New System.Drawing.Size(1326, 565)
        Me.tabStatusRoom.TabIndex = 4
        Me.tabStatusRoom.Text = "예약호실 통계"
        '
        'RiverPanel4
        '
        Me.RiverPanel4.Controls.Add(Me.chartStatusRoom)
        Me.RiverPanel4.Controls.Add(Me.Panel7)
        Me.RiverPanel4.Controls.Add(Me.Panel8)
        Me.RiverPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RiverPanel4.fnSetDiameter = 0
        Me.RiverPanel4.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.RiverPanel4.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.RiverPanel4.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.RiverPanel4.Location = New System.Drawing.Point(5, 7)
        Me.RiverPanel4.Name = "RiverPanel4"
        Me.RiverPanel4.Padding = New System.Windows.Forms.Padding(1)
        Me.RiverPanel4.Size = New System.Drawing.Size(1314, 552)
        Me.RiverPanel4.TabIndex = 3
        '
        'chartStatusRoom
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
        Me.chartStatusRoom.ChartAreas.Add(ChartArea3)
        Me.chartStatusRoom.Dock = System.Windows.Forms.DockStyle.Fill
        Legend3.Alignment = System.Drawing.StringAlignment.Center
        Legend3.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Bottom
        Legend3.Name = "Legend1"
        Me.chartStatusRoom.Legends.Add(Legend3)
        Me.chartStatusRoom.Location = New System.Drawing.Point(1, 89)
        Me.chartStatusRoom.Name = "chartStatusRoom"
        Me.chartStatusRoom.Palette = System.Windows.Forms.DataVisualization.Charting.ChartColorPalette.None
        Me.chartStatusRoom.PaletteCustomColors = New System.Drawing.Color() {System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(255, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(113, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(186, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(211, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(0, Byte), Integer))}
        Series12.BorderWidth = 2
        Series12.ChartArea = "ChartArea1"
        Series12.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series12.Legend = "Legend1"
        Series12.MarkerSize = 8
        Series12.MarkerStyle = System.Windows.Forms.DataVisualization.Charting.MarkerStyle.Circle
        Series12.Name = "Series1"
        Series12.YValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.UInt32
        Series13.BorderWidth = 2
        Series13.ChartArea = "ChartArea1"
        Series13.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series13.Legend = "Legend1"
        Series13.MarkerSize = 8
        Series13.MarkerStyle = System.Windows.Forms.DataVisualization.Charting.MarkerStyle.Circle
        Series13.Name = "Series2"
        Series14.BorderWidth = 2
        Series14.ChartArea = "ChartArea1"
        Series14.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series14.Legend = "Legend1"
        Series14.MarkerSize = 8
        Series14.MarkerStyle = System.Windows.Forms.DataVisualization.Charting.MarkerStyle.Circle
        Series14.Name = "Series3"
        Series15.BorderWidth = 2
        Series15.ChartArea = "ChartArea1"
        Series15.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series15.Legend = "Legend1"
        Series15.MarkerSize = 8
        Series15.MarkerStyle = System.Windows.Forms.DataVisualization.Charting.MarkerStyle.Circle
        Series15.Name = "Series4"
        Series16.BorderWidth = 2
        Series16.ChartArea = "ChartArea1"
        Series16.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series16.Legend = "Legend1"
        Series16.MarkerSize = 8
        Series16.MarkerStyle = System.Windows.Forms.DataVisualization.Charting.MarkerStyle.Circle
        Series16.Name = "Series5"
        Me.chartStatusRoom.Series.Add(Series12)
        Me.chartStatusRoom.Series.Add(Series13)
        Me.chartStatusRoom.Series.Add(Series14)
        Me.chartStatusRoom.Series.Add(Series15)
        Me.chartStatusRoom.Series.Add(Series16)
        Me.chartStatusRoom.Size = New System.Drawing.Size(1312, 462)
        Me.chartStatusRoom.TabIndex = 2
        Me.chartStatusRoom.Text = "차트"
        '
        'Panel7
        '
        Me.Panel7.BackgroundImage = My.Resources.Resources.tab_search
        Me.Panel7.Controls.Add(Me.dtpReserveRoom)
        Me.Panel7.Controls.Add(Me.cboReserveRoom5)
        Me.Panel7.Controls.Add(Me.cboReserveRoom4)
        Me.Panel7.Controls.Add(Me.cboReserveRoom3)
        Me.Panel7.Controls.Add(Me.cboReserveRoom2)
        Me.Panel7.Controls.Add(Me.cboReserveRoom1)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel7.Location = New System.Drawing.Point(1, 49)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(1312, 40)
        Me.Panel7.TabIndex = 1
        '
        'dtpReserveRoom
        '
        Me.dtpReserveRoom.BackColor = System.Drawing.Color.White
        Me.dtpReserveRoom.fnSetFastDateView = True
        Me.dtpReserveRoom.fnSetViewMode = RiverControl.rcDateTermSearch.ViewMode.YearOnly
        Me.dtpReserveRoom.Location = New System.Drawing.Point(8, 8)
        Me.dtpReserveRoom.Name = "dtpReserveRoom"
        Me.dtpReserveRoom.Size = New System.Drawing.Size(304, 25)
        Me.dtpReserveRoom.TabIndex = 14
        '
        'cboReserveRoom5
        '
        Me.cboReserveRoom5.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboReserveRoom5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboReserveRoom5.fnSetDefaultTextColor = True
        Me.cboReserveRoom5.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboReserveRoom5.ItemHeight = 19
        Me.cboReserveRoom5.Location = New System.Drawing.Point(824, 8)
        Me.cboReserveRoom5.Name = "cboReserveRoom5"
        Me.cboReserveRoom5.Size = New System.Drawing.Size(120, 25)
        Me.cboReserveRoom5.TabIndex = 5
        '
        'cboReserveRoom4
        '
        Me.cboReserveRoom4.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboReserveRoom4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboReserveRoom4.fnSetDefaultTextColor = True
        Me.cboReserveRoom4.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboReserveRoom4.ItemHeight = 19
        Me.cboReserveRoom4.Location = New System.Drawing.Point(696, 8)
        Me.cboReserveRoom4.Name = "cboReserveRoom4"
        Me.cboReserveRoom4.Size = New System.Drawing.Size(120, 25)
        Me.cboReserveRoom4.TabIndex = 4
        '
        'cboReserveRoom3
        '
        Me.cboReserveRoom3.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboReserveRoom3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboReserveRoom3.fnSetDefaultTextColor = True
        Me.cboReserveRoom3.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboReserveRoom3.ItemHeight = 19
        Me.cboReserveRoom3.Location = New System.Drawing.Point(568, 8)
        Me.cboReserveRoom3.Name = "cboReserveRoom3"
        Me.cboReserveRoom3.Size = New System.Drawing.Size(120, 25)
        Me.cboReserveRoom3.TabIndex = 3
        '
        'cboReserveRoom2
        '
        Me.cboReserveRoom2.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboReserveRoom2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboReserveRoom2.fnSetDefaultTextColor = True
        Me.cboReserveRoom2.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboReserveRoom2.ItemHeight = 19
        Me.cboReserveRoom2.Location = New System.Drawing.Point(440, 8)
        Me.cboReserveRoom2.Name = "cboReserveRoom2"
        Me.cboReserveRoom2.Size = New System.Drawing.Size(120, 25)
        Me.cboReserveRoom2.TabIndex = 2
        '
        'cboReserveRoom1
        '
        Me.cboReserveRoom1.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboReserveRoom1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboReserveRoom1.fnSetDefaultTextColor = True
        Me.cboReserveRoom1.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboReserveRoom1.ItemHeight = 19
        Me.cboReserveRoom1.Location = New System.Drawing.Point(312, 8)
        Me.cboReserveRoom1.Name = "cboReserveRoom1"
        Me.cboReserveRoom1.Size = New System.Drawing.Size(120, 25)
        Me.cboReserveRoom1.TabIndex = 1
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.DarkGray
        Me.Panel8.BackgroundImage = My.Resources.Resources.back_buttons
        Me.Panel8.Controls.Add(Me.btnReserveRoomRefresh)
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel8.Location = New System.Drawing.Point(1, 1)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(1312, 48)
        Me.Panel8.TabIndex = 0
        '
        'btnReserveRoomRefresh
        '
        Me.btnReserveRoomRefresh.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnReserveRoomRefresh.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Refresh
        Me.btnReserveRoomRefresh.fnHelpButton = False
        Me.btnReserveRoomRefresh.fnRightPadding = 0
        Me.btnReserveRoomRefresh.fnSoftButton = True
        Me.btnReserveRoomRefresh.Image = My.Resources.Resources.arrow_refresh
        Me.btnReserveRoomRefresh.Location = New System.Drawing.Point(8, 8)
        Me.btnReserveRoomRefresh.Name = "btnReserveRoomRefresh"
        Me.btnReserveRoomRefresh.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Normal
        Me.btnReserveRoomRefresh.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnReserveRoomRefresh.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnReserveRoomRefresh.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnReserveRoomRefresh.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnReserveRoomRefresh.SetFocusMark = True
        Me.btnReserveRoomRefresh.SetImageXGap = 0
        Me.btnReserveRoomRefresh.SetImageYGap = 0
        Me.btnReserveRoomRefresh.SetLeftRounding = True
        Me.btnReserveRoomRefresh.SetOnOff = True
        Me.btnReserveRoomRefresh.SetRightRounding = True
        Me.btnReserveRoomRefresh.SetSubTextMode = False
        Me.btnReserveRoomRefresh.SetXGap = 0
        Me.btnReserveRoomRefresh.SetYGap = 0
        Me.btnReserveRoomRefresh.Size = New System.Drawing.Size(32, 32)
        Me.btnReserveRoomRefresh.TabIndex = 0
        Me.btnReserveRoomRefresh.Text = " "
        Me.btnReserveRoomRefresh.UseVisualStyleBackColor = False
        '
        'tabStatusUser
        '
        Me.tabStatusUser.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.tabStatusUser.Controls.Add(Me.RiverPanel5)
        Me.tabStatusUser.Location = New System.Drawing.Point(4, 34)
        Me.tabStatusUser.Margin = New System.Windows.Forms.Padding(0)
        Me.tabStatusUser.Name = "tabStatusUser"
        Me.tabStatusUser.Padding = New System.Windows.Forms.Padding(5, 7, 7, 6)
        Me.tabStatusUser.Size = New System.Drawing.Size(1326, 565)
        Me.tabStatusUser.TabIndex = 5
        Me.tabStatusUser.Text = "담당자 통계"
        '
        'RiverPanel5
        '
        Me.RiverPanel5.Controls.Add(Me.chartStatusUser)
        Me.RiverPanel5.Controls.Add(Me.Panel3)
        Me.RiverPanel5.Controls.Add(Me.Panel4)
        Me.RiverPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RiverPanel5.fnSetDiameter = 0
        Me.RiverPanel5.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.RiverPanel5.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.RiverPanel5.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.RiverPanel5.Location = New System.Drawing.Point(5, 7)
        Me.RiverPanel5.Name = "RiverPanel5"
        Me.RiverPanel5.Padding = New System.Windows.Forms.Padding(1)
        Me.RiverPanel5.Size = New System.Drawing.Size(1314, 552)
        Me.RiverPanel5.TabIndex = 4
        '
        'chartStatusUser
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
        Me.chartStatusUser.ChartAreas.Add(ChartArea4)
        Me.chartStatusUser.Dock = System.Windows.Forms.DockStyle.Fill
        Legend4.Alignment = System.Drawing.StringAlignment.Center
        Legend4.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Bottom
        Legend4.Name = "Legend1"
        Me.chartStatusUser.Legends.Add(Legend4)
        Me.chartStatusUser.Location = New System.Drawing.Point(1, 89)
        Me.chartStatusUser.Name = "chartStatusUser"
        Me.chartStatusUser.Palette = System.Windows.Forms.DataVisualization.Charting.ChartColorPalette.None
        Me.chartStatusUser.PaletteCustomColors = New System.Drawing.Color() {System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(255, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(113, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(186, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(211, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(0, Byte), Integer))}
        Series17.BorderWidth = 2
        Series17.ChartArea = "ChartArea1"
        Series17.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series17.Legend = "Legend1"
        Series17.MarkerSize = 8
        Series17.MarkerStyle = System.Windows.Forms.DataVisualization.Charting.MarkerStyle.Circle
        Series17.Name = "Series1"
        Series17.YValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.UInt32
        Series18.BorderWidth = 2
        Series18.ChartArea = "ChartArea1"
        Series18.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series18.Legend = "Legend1"
        Series18.MarkerSize = 8
        Series18.MarkerStyle = System.Windows.Forms.DataVisualization.Charting.MarkerStyle.Circle
        Series18.Name = "Series2"
        Series19.BorderWidth = 2
        Series19.ChartArea = "ChartArea1"
        Series19.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series19.Legend = "Legend1"
        Series19.MarkerSize = 8
        Series19.MarkerStyle = System.Windows.Forms.DataVisualization.Charting.MarkerStyle.Circle
        Series19.Name = "Series3"
        Series20.BorderWidth = 2
        Series20.ChartArea = "ChartArea1"
        Series20.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series20.Legend = "Legend1"
        Series20.MarkerSize = 8
        Series20.MarkerStyle = System.Windows.Forms.DataVisualization.Charting.MarkerStyle.Circle
        Series20.Name = "Series4"
        Series21.BorderWidth = 2
        Series21.ChartArea = "ChartArea1"
        Series21.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series21.Legend = "Legend1"
        Series21.MarkerSize = 8
        Series21.MarkerStyle = System.Windows.Forms.DataVisualization.Charting.MarkerStyle.Circle
        Series21.Name = "Series5"
        Me.chartStatusUser.Series.Add(Series17)
        Me.chartStatusUser.Series.Add(Series18)
        Me.chartStatusUser.Series.Add(Series19)
        Me.chartStatusUser.Series.Add(Series20)
        Me.chartStatusUser.Series.Add(Series21)
        Me.chartStatusUser.Size = New System.Drawing.Size(1312, 462)
        Me.chartStatusUser.TabIndex = 2
        Me.chartStatusUser.Text = "차트"
        '
        'Panel3
        '
        Me.Panel3.BackgroundImage = My.Resources.Resources.tab_search
        Me.Panel3.Controls.Add(Me.dtpReserveUser)
        Me.Panel3.Controls.Add(Me.cboReserveUser5)
        Me.Panel3.Controls.Add(Me.cboReserveUser4)
        Me.Panel3.Controls.Add(Me.cboReserveUser3)
        Me.Panel3.Controls.Add(Me.cboReserveUser2)
        Me.Panel3.Controls.Add(Me.cboReserveUser1)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(1, 49)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1312, 40)
        Me.Panel3.TabIndex = 1
        '
        'dtpReserveUser
        '
        Me.dtpReserveUser.BackColor = System.Drawing.Color.White
        Me.dtpReserveUser.fnSetFastDateView = True
        Me.dtpReserveUser.fnSetViewMode = RiverControl.rcDateTermSearch.ViewMode.YearOnly
        Me.dtpReserveUser.Location = New System.Drawing.Point(8, 8)
        Me.dtpReserveUser.Name = "dtpReserveUser"
        Me.dtpReserveUser.Size = New System.Drawing.Size(304, 25)
        Me.dtpReserveUser.TabIndex = 14
        '
        'cboReserveUser5
        '
        Me.cboReserveUser5.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboReserveUser5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboReserveUser5.fnSetDefaultTextColor = True
        Me.cboReserveUser5.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboReserveUser5.ItemHeight = 19
        Me.cboReserveUser5.Location = New System.Drawing.Point(824, 8)
        Me.cboReserveUser5.Name = "cboReserveUser5"
        Me.cboReserveUser5.Size = New System.Drawing.Size(120, 25)
        Me.cboReserveUser5.TabIndex = 5
        '
        'cboReserveUser4
        '
        Me.cboReserveUser4.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboReserveUser4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboReserveUser4.fnSetDefaultTextColor = True
        Me.cboReserveUser4.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboReserveUser4.ItemHeight = 19
        Me.cboReserveUser4.Location = New System.Drawing.Point(696, 8)
        Me.cboReserveUser4.Name = "cboReserveUser4"
        Me.cboReserveUser4.Size = New System.Drawing.Size(120, 25)
        Me.cboReserveUser4.TabIndex = 4
        '
        'cboReserveUser3
        '
        Me.cboReserveUser3.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboReserveUser3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboReserveUser3.fnSetDefaultTextColor = True
        Me.cboReserveUser3.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboReserveUser3.ItemHeight = 19
        Me.cboReserveUser3.Location = New System.Drawing.Point(568, 8)
        Me.cboReserveUser3.Name = "cboReserveUser3"
        Me.cboReserveUser3.Size = New System.Drawing.Size(120, 25)
        Me.cboReserveUser3.TabIndex = 3
        '
        'cboReserveUser2
        '
        Me.cboReserveUser2.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboReserveUser2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboReserveUser2.fnSetDefaultTextColor = True
        Me.cboReserveUser2.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboReserveUser2.ItemHeight = 19
        Me.cboReserveUser2.Location = New System.Drawing.Point(440, 8)
        Me.cboReserveUser2.Name = "cboReserveUser2"
        Me.cboReserveUser2.Size = New System.Drawing.Size(120, 25)
        Me.cboReserveUser2.TabIndex = 2
        '
        'cboReserveUser1
        '
        Me.cboReserveUser1.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboReserveUser1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboReserveUser1.fnSetDefaultTextColor = True
        Me.cboReserveUser1.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboReserveUser1.ItemHeight = 19
        Me.cboReserveUser1.Location = New System.Drawing.Point(312, 8)
        Me.cboReserveUser1.Name = "cboReserveUser1"
        Me.cboReserveUser1.Size = New System.Drawing.Size(120, 25)
        Me.cboReserveUser1.TabIndex = 1
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.DarkGray
        Me.Panel4.BackgroundImage = My.Resources.Resources.back_buttons
        Me.Panel4.Controls.Add(Me.btnReserveUserRefresh)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel4.Location = New System.Drawing.Point(1, 1)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(1312, 48)
        Me.Panel4.TabIndex = 0
        '
        'btnReserveUserRefresh
        '
        Me.btnReserveUserRefresh.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnReserveUserRefresh.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Refresh
        Me.btnReserveUserRefresh.fnHelpButton = False
        Me.btnReserveUserRefresh.fnRightPadding = 0
        Me.btnReserveUserRefresh.fnSoftButton = True
        Me.btnReserveUserRefresh.Image = My.Resources.Resources.arrow_refresh
        Me.btnReserveUserRefresh.Location = New System.Drawing.Point(8, 8)
        Me.btnReserveUserRefresh.Name = "btnReserveUserRefresh"
        Me.btnReserveUserRefresh.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Normal
        Me.btnReserveUserRefresh.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnReserveUserRefresh.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnReserveUserRefresh.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnReserveUserRefresh.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnReserveUserRefresh.SetFocusMark = True
        Me.btnReserveUserRefresh.SetImageXGap = 0
        Me.btnReserveUserRefresh.SetImageYGap = 0
        Me.btnReserveUserRefresh.SetLeftRounding = True
        Me.btnReserveUserRefresh.SetOnOff = True
        Me.btnReserveUserRefresh.SetRightRounding = True
        Me.btnReserveUserRefresh.SetSubTextMode = False
        Me.btnReserveUserRefresh.SetXGap = 0
        Me.btnReserveUserRefresh.SetYGap = 0
        Me.btnReserveUserRefresh.Size = New System.Drawing.Size(32, 32)
        Me.btnReserveUserRefresh.TabIndex = 0
        Me.btnReserveUserRefresh.Text = " "
        Me.btnReserveUserRefresh.UseVisualStyleBackColor = False
        '
        'tabStatusCancel
        '
        Me.tabStatusCancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.tabStatusCancel.Controls.Add(Me.RiverPanel6)
        Me.tabStatusCancel.Location = New System.Drawing.Point(4, 34)
        Me.tabStatusCancel.Margin = New System.Windows.Forms.Padding(0)
        Me.tabStatusCancel.Name = "tabStatusCancel"
        Me.tabStatusCancel.Padding = New System.Windows.Forms.Padding(5, 7, 7, 6)
        Me.tabStatusCancel.Size = New System.Drawing.Size(1326, 565)
        Me.tabStatusCancel.TabIndex = 6
        Me.tabStatusCancel.Text = "취소사유 통계"
        '
        'RiverPanel6
        '
        Me.RiverPanel6.Controls.Add(Me.chartStatusCancel)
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
        Me.RiverPanel6.TabIndex = 5
        '
        'chartStatusCancel
        '
        ChartArea5.AxisX.LineColor = System.Drawing.Color.Gray
        ChartArea5.AxisX.MajorGrid.LineColor = System.Drawing.Color.Gainsboro
        ChartArea5.AxisX.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea5.AxisX.MajorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea5.AxisX.MinorGrid.LineColor = System.Drawing.Color.Gray
        ChartArea5.AxisX.MinorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea5.AxisX.TitleFont = New System.Drawing.Font("맑은 고딕", 9.0!)
        ChartArea5.AxisX2.LineColor = System.Drawing.Color.Gray
        ChartArea5.AxisX2.MajorGrid.LineColor = System.Drawing.Color.Gainsboro
        ChartArea5.AxisX2.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea5.AxisX2.MajorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea5.AxisX2.MinorGrid.LineColor = System.Drawing.Color.Gray
        ChartArea5.AxisX2.MinorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea5.AxisX2.TitleFont = New System.Drawing.Font("맑은 고딕", 9.0!)
        ChartArea5.AxisY.LineColor = System.Drawing.Color.Gray
        ChartArea5.AxisY.MajorGrid.LineColor = System.Drawing.Color.Gainsboro
        ChartArea5.AxisY.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea5.AxisY.MajorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea5.AxisY.MinorGrid.LineColor = System.Drawing.Color.Gray
        ChartArea5.AxisY.MinorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea5.AxisY.TitleFont = New System.Drawing.Font("맑은 고딕", 9.0!)
        ChartArea5.AxisY2.LineColor = System.Drawing.Color.Gray
        ChartArea5.AxisY2.MajorGrid.LineColor = System.Drawing.Color.Gainsboro
        ChartArea5.AxisY2.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea5.AxisY2.MajorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea5.AxisY2.MinorGrid.LineColor = System.Drawing.Color.Gray
        ChartArea5.AxisY2.MinorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea5.AxisY2.TitleFont = New System.Drawing.Font("맑은 고딕", 9.0!)
        ChartArea5.Name = "ChartArea1"
        Me.chartStatusCancel.ChartAreas.Add(ChartArea5)
        Me.chartStatusCancel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chartStatusCancel.Location = New System.Drawing.Point(1, 89)
        Me.chartStatusCancel.Name = "chartStatusCancel"
        Me.chartStatusCancel.Palette = System.Windows.Forms.DataVisualization.Charting.ChartColorPalette.None
        Me.chartStatusCancel.PaletteCustomColors = New System.Drawing.Color() {System.Drawing.Color.MediumSeaGreen}
        Series22.BorderWidth = 2
        Series22.ChartArea = "ChartArea1"
        Series22.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Series22.Legend = ""
        Series22.MarkerSize = 8
        Series22.Name = "Series1"
        Series22.YValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.UInt32
        Me.chartStatusCancel.Series.Add(Series22)
        Me.chartStatusCancel.Size = New System.Drawing.Size(1312, 462)
        Me.chartStatusCancel.TabIndex = 2
        Me.chartStatusCancel.Text = "차트"
        '
        'Panel9
        '
        Me.Panel9.BackgroundImage = My.Resources.Resources.tab_search
        Me.Panel9.Controls.Add(Me.cboReserveUserNameCancel)
        Me.Panel9.Controls.Add(Me.cboReserveRoomCancel)
        Me.Panel9.Controls.Add(Me.cboReserveTypeCancel)
        Me.Panel9.Controls.Add(Me.btnSearchCancel)
        Me.Panel9.Controls.Add(Me.dtpCancelReason)
        Me.Panel9.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel9.Location = New System.Drawing.Point(1, 49)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(1312, 40)
        Me.Panel9.TabIndex = 1
        '
        'cboReserveUserNameCancel
        '
        Me.cboReserveUserNameCancel.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboReserveUserNameCancel.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboReserveUserNameCancel.fnSetDefaultTextColor = False
        Me.cboReserveUserNameCancel.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboReserveUserNameCancel.ItemHeight = 19
        Me.cboReserveUserNameCancel.Location = New System.Drawing.Point(672, 8)
        Me.cboReserveUserNameCancel.Name = "cboReserveUserNameCancel"
        Me.cboReserveUserNameCancel.Size = New System.Drawing.Size(120, 25)
        Me.cboReserveUserNameCancel.TabIndex = 37
        '
        'cboReserveRoomCancel
        '
        Me.cboReserveRoomCancel.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboReserveRoomCancel.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboReserveRoomCancel.fnSetDefaultTextColor = False
        Me.cboReserveRoomCancel.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboReserveRoomCancel.ItemHeight = 19
        Me.cboReserveRoomCancel.Location = New System.Drawing.Point(544, 8)
        Me.cboReserveRoomCancel.Name = "cboReserveRoomCancel"
        Me.cboReserveRoomCancel.Size = New System.Drawing.Size(120, 25)
        Me.cboReserveRoomCancel.TabIndex = 36
        '
        'cboReserveTypeCancel
        '
        Me.cboReserveTypeCancel.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboReserveTypeCancel.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboReserveTypeCancel.fnSetDefaultTextColor = False
        Me.cboReserveTypeCancel.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboReserveTypeCancel.ItemHeight = 19
        Me.cboReserveTypeCancel.Location = New System.Drawing.Point(416, 8)
        Me.cboReserveTypeCancel.Name = "cboReserveTypeCancel"
        Me.cboReserveTypeCancel.Size = New System.Drawing.Size(120, 25)
        Me.cboReserveTypeCancel.TabIndex = 35
        '
        'btnSearchCancel
        '
        Me.btnSearchCancel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnSearchCancel.ForeColor = System.Drawing.Color.Black
        Me.btnSearchCancel.Image = My.Resources.Resources.magnifier
        Me.btnSearchCancel.Location = New System.Drawing.Point(800, 8)
        Me.btnSearchCancel.Name = "btnSearchCancel"
        Me.btnSearchCancel.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.NormalBlackSearchButton
        Me.btnSearchCancel.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnSearchCancel.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnSearchCancel.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnSearchCancel.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnSearchCancel.SetFocusMark = True
        Me.btnSearchCancel.SetImageXGap = 0
        Me.btnSearchCancel.SetImageYGap = 0
        Me.btnSearchCancel.SetLeftRounding = True
        Me.btnSearchCancel.SetOnOff = True
        Me.btnSearchCancel.SetRightRounding = True
        Me.btnSearchCancel.SetSubTextMode = False
        Me.btnSearchCancel.SetXGap = 0
        Me.btnSearchCancel.SetYGap = 0
        Me.btnSearchCancel.Size = New System.Drawing.Size(64, 25)
        Me.btnSearchCancel.TabIndex = 34
        Me.btnSearchCancel.Text = "찾기"
        Me.btnSearchCancel.UseVisualStyleBackColor = False
        '
        'dtpCancelReason
        '
        Me.dtpCancelReason.BackColor = System.Drawing.Color.White
        Me.dtpCancelReason.fnSetFastDateView = True
        Me.dtpCancelReason.fnSetViewMode = RiverControl.rcDateTermSearch.ViewMode.All
        Me.dtpCancelReason.Location = New System.Drawing.Point(8, 8)
        Me.dtpCancelReason.Name = "dtpCancelReason"
        Me.dtpCancelReason.Size = New System.Drawing.Size(416, 25)
        Me.dtpCancelReason.TabIndex = 14
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.DarkGray
        Me.Panel10.BackgroundImage = My.Resources.Resources.back_buttons
        Me.Panel10.Controls.Add(Me.btnCancelReasonRefresh)
        Me.Panel10.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel10.Location = New System.Drawing.Point(1, 1)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(1312, 48)
        Me.Panel10.TabIndex = 0
        '
        'btnCancelReasonRefresh
        '
        Me.btnCancelReasonRefresh.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnCancelReasonRefresh.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Refresh
        Me.btnCancelReasonRefresh.fnHelpButton = False
        Me.btnCancelReasonRefresh.fnRightPadding = 0
        Me.btnCancelReasonRefresh.fnSoftButton = True
        Me.btnCancelReasonRefresh.Image = My.Resources.Resources.arrow_refresh
        Me.btnCancelReasonRefresh.Location = New System.Drawing.Point(8, 8)
        Me.btnCancelReasonRefresh.Name = "btnCancelReasonRefresh"
        Me.btnCancelReasonRefresh.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Normal
        Me.btnCancelReasonRefresh.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnCancelReasonRefresh.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnCancelReasonRefresh.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnCancelReasonRefresh.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnCancelReasonRefresh.SetFocusMark = True
        Me.btnCancelReasonRefresh.SetImageXGap = 0
        Me.btnCancelReasonRefresh.SetImageYGap = 0
        Me.btnCancelReasonRefresh.SetLeftRounding = True
        Me.btnCancelReasonRefresh.SetOnOff = True
        Me.btnCancelReasonRefresh.SetRightRounding = True
        Me.btnCancelReasonRefresh.SetSubTextMode = False
        Me.btnCancelReasonRefresh.SetXGap = 0
        Me.btnCancelReasonRefresh.SetYGap = 0
        Me.btnCancelReasonRefresh.Size = New System.Drawing.Size(32, 32)
        Me.btnCancelReasonRefresh.TabIndex = 0
        Me.btnCancelReasonRefresh.Text = " "
        Me.btnCancelReasonRefresh.UseVisualStyleBackColor = False
        '
        'ucStatusReserve
        '
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "ucStatusReserve"
        Me.Size = New System.Drawing.Size(1330, 600)
        Me.Controls.SetChildIndex(Me.pnlProgress, 0)
        Me.Controls.SetChildIndex(Me.TabControl1, 0)
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.tabReserveDaily.ResumeLayout(False)
        Me.RiverPanel3.ResumeLayout(False)
        CType(Me.chartReserveDaily, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel5.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.RiverPanel2.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.tabStatusType.ResumeLayout(False)
        Me.RiverPanel1.ResumeLayout(False)
        CType(Me.chartStatusType, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.tabStatusRoom.ResumeLayout(False)
        Me.RiverPanel4.ResumeLayout(False)
        CType(Me.chartStatusRoom, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel7.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.tabStatusUser.ResumeLayout(False)
        Me.RiverPanel5.ResumeLayout(False)
        CType(Me.chartStatusUser, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.tabStatusCancel.ResumeLayout(False)
        Me.RiverPanel6.ResumeLayout(False)
        CType(Me.chartStatusCancel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel9.ResumeLayout(False)
        Me.Panel10.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
