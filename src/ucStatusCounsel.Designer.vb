<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucStatusCounsel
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
    '코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim ChartArea1 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend1 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series1 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series2 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series3 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series4 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucStatusCounsel))
        Dim ChartArea2 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend2 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series5 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series6 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series7 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series8 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series9 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim ChartArea3 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend3 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series10 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series11 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series12 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series13 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series14 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim ChartArea4 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend4 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series15 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series16 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series17 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series18 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series19 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.tabCounselDaily = New System.Windows.Forms.TabPage()
        Me.RiverPanel1 = New RiverControl.RiverPanel()
        Me.chartReserveDaily = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.cboStatusDiv = New RiverControl.RiverCombo()
        Me.btnSearchDaily = New RiverControl.RiverButton()
        Me.cboCounselUserDaily = New RiverControl.RiverCombo()
        Me.cboCounselDivDaily = New RiverControl.RiverCombo()
        Me.cboChartDivDaily = New RiverControl.RiverCombo()
        Me.dtpBookingDaily = New RiverControl.rcDateTermSearch()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.chkDailyStatusC = New RiverControl.rcCheckBox()
        Me.chkDailyStatusAll = New RiverControl.rcCheckBox()
        Me.chkDailyStatusA = New RiverControl.rcCheckBox()
        Me.chkDailyStatusB = New RiverControl.rcCheckBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.btnDailyRefresh = New RiverControl.RiverButtonTop()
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
        Me.tabStatusDiv = New System.Windows.Forms.TabPage()
        Me.RiverPanel3 = New RiverControl.RiverPanel()
        Me.chartStatusDiv = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.dtpCounselStatusDiv = New RiverControl.rcDateTermSearch()
        Me.cboCounselStatusDiv5 = New RiverControl.RiverCombo()
        Me.cboCounselStatusDiv4 = New RiverControl.RiverCombo()
        Me.cboCounselStatusDiv3 = New RiverControl.RiverCombo()
        Me.cboCounselStatusDiv2 = New RiverControl.RiverCombo()
        Me.cboCounselStatusDiv1 = New RiverControl.RiverCombo()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.btnCounselStatusDivRefresh = New RiverControl.RiverButtonTop()
        Me.tabStatusMethod = New System.Windows.Forms.TabPage()
        Me.RiverPanel4 = New RiverControl.RiverPanel()
        Me.chartStatusMethod = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.dtpCounselStatusMethod = New RiverControl.rcDateTermSearch()
        Me.cboCounselStatusMethod5 = New RiverControl.RiverCombo()
        Me.cboCounselStatusMethod4 = New RiverControl.RiverCombo()
        Me.cboCounselStatusMethod3 = New RiverControl.RiverCombo()
        Me.cboCounselStatusMethod2 = New RiverControl.RiverCombo()
        Me.cboCounselStatusMethod1 = New RiverControl.RiverCombo()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.btnCounselStatusMethodRefresh = New RiverControl.RiverButtonTop()
        Me.tabStatusUser = New System.Windows.Forms.TabPage()
        Me.RiverPanel5 = New RiverControl.RiverPanel()
        Me.chartStatusUser = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.dtpCounselUser = New RiverControl.rcDateTermSearch()
        Me.cboCounselUser5 = New RiverControl.RiverCombo()
        Me.cboCounselUser4 = New RiverControl.RiverCombo()
        Me.cboCounselUser3 = New RiverControl.RiverCombo()
        Me.cboCounselUser2 = New RiverControl.RiverCombo()
        Me.cboCounselUser1 = New RiverControl.RiverCombo()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.btnCounselUserRefresh = New RiverControl.RiverButtonTop()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.tabCounselDaily.SuspendLayout()
        Me.RiverPanel1.SuspendLayout()
        CType(Me.chartReserveDaily, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.RiverPanel2.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.tabStatusDiv.SuspendLayout()
        Me.RiverPanel3.SuspendLayout()
        CType(Me.chartStatusDiv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel5.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.tabStatusMethod.SuspendLayout()
        Me.RiverPanel4.SuspendLayout()
        CType(Me.chartStatusMethod, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel7.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.tabStatusUser.SuspendLayout()
        Me.RiverPanel5.SuspendLayout()
        CType(Me.chartStatusUser, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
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
        Me.TabControl1.Controls.Add(Me.tabCounselDaily)
        Me.TabControl1.Controls.Add(Me.tabStatusDiv)
        Me.TabControl1.Controls.Add(Me.tabStatusMethod)
        Me.TabControl1.Controls.Add(Me.tabStatusUser)
        Me.TabControl1.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(-1, -1)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.Padding = New System.Drawing.Point(12, 8)
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1334, 603)
        Me.TabControl1.TabIndex = 1
        '
        'tabCounselDaily
        '
        Me.tabCounselDaily.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.tabCounselDaily.Controls.Add(Me.RiverPanel1)
        Me.tabCounselDaily.Controls.Add(Me.RiverPanel2)
        Me.tabCounselDaily.Location = New System.Drawing.Point(4, 34)
        Me.tabCounselDaily.Margin = New System.Windows.Forms.Padding(0)
        Me.tabCounselDaily.Name = "tabCounselDaily"
        Me.tabCounselDaily.Padding = New System.Windows.Forms.Padding(5, 7, 7, 6)
        Me.tabCounselDaily.Size = New System.Drawing.Size(1326, 565)
        Me.tabCounselDaily.TabIndex = 4
        Me.tabCounselDaily.Text = "상담 통계"
        '
        'RiverPanel1
        '
        Me.RiverPanel1.Controls.Add(Me.chartReserveDaily)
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
        'chartReserveDaily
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
        Me.chartReserveDaily.ChartAreas.Add(ChartArea1)
        Me.chartReserveDaily.Dock = System.Windows.Forms.DockStyle.Fill
        Legend1.Alignment = System.Drawing.StringAlignment.Center
        Legend1.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Bottom
        Legend1.Name = "Legend1"
        Me.chartReserveDaily.Legends.Add(Legend1)
        Me.chartReserveDaily.Location = New System.Drawing.Point(1, 89)
        Me.chartReserveDaily.Name = "chartReserveDaily"
        Me.chartReserveDaily.Palette = System.Windows.Forms.DataVisualization.Charting.ChartColorPalette.None
        Me.chartReserveDaily.PaletteCustomColors = New System.Drawing.Color() {System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(113, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(255, Byte), Integer))}
        Series1.BorderWidth = 2
        Series1.ChartArea = "ChartArea1"
        Series1.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series1.IsValueShownAsLabel = True
        Series1.Legend = "Legend1"
        Series1.LegendText = "전체"
        Series1.MarkerSize = 8
        Series1.MarkerStyle = System.Windows.Forms.DataVisualization.Charting.MarkerStyle.Circle
        Series1.Name = "Series1"
        Series1.YValuesPerPoint = 6
        Series1.YValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.Int32
        Series2.BorderWidth = 2
        Series2.ChartArea = "ChartArea1"
        Series2.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series2.IsValueShownAsLabel = True
        Series2.Legend = "Legend1"
        Series2.LegendText = "구분"
        Series2.MarkerSize = 8
        Series2.MarkerStyle = System.Windows.Forms.DataVisualization.Charting.MarkerStyle.Circle
        Series2.Name = "Series2"
        Series2.YValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.Int32
        Series3.BorderWidth = 2
        Series3.ChartArea = "ChartArea1"
        Series3.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series3.IsValueShownAsLabel = True
        Series3.Legend = "Legend1"
        Series3.LegendText = "담당자"
        Series3.MarkerSize = 8
        Series3.MarkerStyle = System.Windows.Forms.DataVisualization.Charting.MarkerStyle.Circle
        Series3.Name = "Series3"
        Series3.YValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.Int32
        Series4.BorderWidth = 2
        Series4.ChartArea = "ChartArea1"
        Series4.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series4.IsValueShownAsLabel = True
        Series4.Legend = "Legend1"
        Series4.LegendText = "구분+담당자"
        Series4.MarkerSize = 8
        Series4.MarkerStyle = System.Windows.Forms.DataVisualization.Charting.MarkerStyle.Circle
        Series4.Name = "Series4"
        Series4.YValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.Int32
        Me.chartReserveDaily.Series.Add(Series1)
        Me.chartReserveDaily.Series.Add(Series2)
        Me.chartReserveDaily.Series.Add(Series3)
        Me.chartReserveDaily.Series.Add(Series4)
        Me.chartReserveDaily.Size = New System.Drawing.Size(1106, 462)
        Me.chartReserveDaily.TabIndex = 60
        Me.chartReserveDaily.Text = "차트"
        '
        'Panel1
        '
        Me.Panel1.BackgroundImage = My.Resources.Resources.tab_search
        Me.Panel1.Controls.Add(Me.cboStatusDiv)
        Me.Panel1.Controls.Add(Me.btnSearchDaily)
        Me.Panel1.Controls.Add(Me.cboCounselUserDaily)
        Me.Panel1.Controls.Add(Me.cboCounselDivDaily)
        Me.Panel1.Controls.Add(Me.cboChartDivDaily)
        Me.Panel1.Controls.Add(Me.dtpBookingDaily)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(1, 49)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1106, 40)
        Me.Panel1.TabIndex = 1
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
        Me.cboStatusDiv.TabIndex = 28
        '
        'btnSearchDaily
        '
        Me.btnSearchDaily.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnSearchDaily.ForeColor = System.Drawing.Color.Black
        Me.btnSearchDaily.Image = My.Resources.Resources.magnifier
        Me.btnSearchDaily.Location = New System.Drawing.Point(856, 8)
        Me.btnSearchDaily.Name = "btnSearchDaily"
        Me.btnSearchDaily.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Tool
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
        Me.btnSearchDaily.TabIndex = 27
        Me.btnSearchDaily.Text = "찾기"
        Me.btnSearchDaily.UseVisualStyleBackColor = False
        '
        'cboCounselUserDaily
        '
        Me.cboCounselUserDaily.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboCounselUserDaily.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCounselUserDaily.fnSetDefaultTextColor = False
        Me.cboCounselUserDaily.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboCounselUserDaily.ItemHeight = 19
        Me.cboCounselUserDaily.Location = New System.Drawing.Point(728, 8)
        Me.cboCounselUserDaily.Name = "cboCounselUserDaily"
        Me.cboCounselUserDaily.Size = New System.Drawing.Size(120, 25)
        Me.cboCounselUserDaily.TabIndex = 22
        '
        'cboCounselDivDaily
        '
        Me.cboCounselDivDaily.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboCounselDivDaily.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCounselDivDaily.fnSetDefaultTextColor = False
        Me.cboCounselDivDaily.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboCounselDivDaily.ItemHeight = 19
        Me.cboCounselDivDaily.Location = New System.Drawing.Point(600, 8)
        Me.cboCounselDivDaily.Name = "cboCounselDivDaily"
        Me.cboCounselDivDaily.Size = New System.Drawing.Size(120, 25)
        Me.cboCounselDivDaily.TabIndex = 21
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
        Me.dtpBookingDaily.fnSetViewMode = RiverControl.rcDateTermSearch.ViewMode.Day
        Me.dtpBookingDaily.Location = New System.Drawing.Point(168, 8)
        Me.dtpBookingDaily.Name = "dtpBookingDaily"
        Me.dtpBookingDaily.Size = New System.Drawing.Size(304, 25)
        Me.dtpBookingDaily.TabIndex = 13
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.DarkGray
        Me.Panel2.BackgroundImage = My.Resources.Resources.back_buttons
        Me.Panel2.Controls.Add(Me.chkDailyStatusC)
        Me.Panel2.Controls.Add(Me.chkDailyStatusAll)
        Me.Panel2.Controls.Add(Me.chkDailyStatusA)
        Me.Panel2.Controls.Add(Me.chkDailyStatusB)
        Me.Panel2.Controls.Add(Me.Label14)
        Me.Panel2.Controls.Add(Me.btnDailyRefresh)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(1, 1)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1106, 48)
        Me.Panel2.TabIndex = 0
        '
        'chkDailyStatusC
        '
        Me.chkDailyStatusC.BackColor = System.Drawing.Color.Transparent
        Me.chkDailyStatusC.Checked = False
        Me.chkDailyStatusC.EventEnabled = True
        Me.chkDailyStatusC.fnGetText = "구분+담당자"
        Me.chkDailyStatusC.Location = New System.Drawing.Point(336, 13)
        Me.chkDailyStatusC.Name = "chkDailyStatusC"
        Me.chkDailyStatusC.Size = New System.Drawing.Size(128, 23)
        Me.chkDailyStatusC.TabIndex = 31
        '
        'chkDailyStatusAll
        '
        Me.chkDailyStatusAll.BackColor = System.Drawing.Color.Transparent
        Me.chkDailyStatusAll.Checked = True
        Me.chkDailyStatusAll.EventEnabled = True
        Me.chkDailyStatusAll.fnGetText = "전체"
        Me.chkDailyStatusAll.Location = New System.Drawing.Point(64, 13)
        Me.chkDailyStatusAll.Name = "chkDailyStatusAll"
        Me.chkDailyStatusAll.Size = New System.Drawing.Size(88, 23)
        Me.chkDailyStatusAll.TabIndex = 28
        '
        'chkDailyStatusA
        '
        Me.chkDailyStatusA.BackColor = System.Drawing.Color.Transparent
        Me.chkDailyStatusA.Checked = False
        Me.chkDailyStatusA.EventEnabled = True
        Me.chkDailyStatusA.fnGetText = "구분"
        Me.chkDailyStatusA.Location = New System.Drawing.Point(152, 13)
        Me.chkDailyStatusA.Name = "chkDailyStatusA"
        Me.chkDailyStatusA.Size = New System.Drawing.Size(88, 23)
        Me.chkDailyStatusA.TabIndex = 29
        '
        'chkDailyStatusB
        '
        Me.chkDailyStatusB.BackColor = System.Drawing.Color.Transparent
        Me.chkDailyStatusB.Checked = False
        Me.chkDailyStatusB.EventEnabled = True
        Me.chkDailyStatusB.fnGetText = "담당자"
        Me.chkDailyStatusB.Location = New System.Drawing.Point(240, 13)
        Me.chkDailyStatusB.Name = "chkDailyStatusB"
        Me.chkDailyStatusB.Size = New System.Drawing.Size(96, 23)
        Me.chkDailyStatusB.TabIndex = 30
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label14.Image = CType(resources.GetObject("Label14.Image"), System.Drawing.Image)
        Me.Label14.Location = New System.Drawing.Point(48, 8)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(8, 32)
        Me.Label14.TabIndex = 7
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
        Me.RiverPanel2.TabIndex = 4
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
        Me.txtStatusDailyD.TabIndex = 16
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
        Me.Label4.TabIndex = 15
        Me.Label4.Text = "재상담율"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tabStatusDiv
        '
        Me.tabStatusDiv.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.tabStatusDiv.Controls.Add(Me.RiverPanel3)
        Me.tabStatusDiv.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.tabStatusDiv.Location = New System.Drawing.Point(4, 34)
        Me.tabStatusDiv.Margin = New System.Windows.Forms.Padding(0)
        Me.tabStatusDiv.Name = "tabStatusDiv"
        Me.tabStatusDiv.Padding = New System.Windows.Forms.Padding(5, 7, 7, 6)
        Me.tabStatusDiv.Size = New System.Drawing.Size(1326, 565)
        Me.tabStatusDiv.TabIndex = 2
        Me.tabStatusDiv.Text = "상담구분 통계"
        '
        'RiverPanel3
        '
        Me.RiverPanel3.Controls.Add(Me.chartStatusDiv)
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
        Me.RiverPanel3.Size = New System.Drawing.Size(1314, 552)
        Me.RiverPanel3.TabIndex = 1
        '
        'chartStatusDiv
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
        Me.chartStatusDiv.ChartAreas.Add(ChartArea2)
        Me.chartStatusDiv.Dock = System.Windows.Forms.DockStyle.Fill
        Legend2.Alignment = System.Drawing.StringAlignment.Center
        Legend2.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Bottom
        Legend2.Name = "Legend1"
        Me.chartStatusDiv.Legends.Add(Legend2)
        Me.chartStatusDiv.Location = New System.Drawing.Point(1, 89)
        Me.chartStatusDiv.Name = "chartStatusDiv"
        Me.chartStatusDiv.Palette = System.Windows.Forms.DataVisualization.Charting.ChartColorPalette.None
        Me.chartStatusDiv.PaletteCustomColors = New System.Drawing.Color() {System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(255, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(113, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(186, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(211, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(0, Byte), Integer))}
        Series5.BorderWidth = 2
        Series5.ChartArea = "ChartArea1"
        Series5.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series5.Legend = "Legend1"
        Series5.MarkerSize = 8
        Series5.MarkerStyle = System.Windows.Forms.DataVisualization.Charting.MarkerStyle.Circle
        Series5.Name = "Series1"
        Series5.YValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.UInt32
        Series6.BorderWidth = 2
        Series6.ChartArea = "ChartArea1"
        Series6.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series6.Legend = "Legend1"
        Series6.MarkerSize = 8
        Series6.MarkerStyle = System.Windows.Forms.DataVisualization.Charting.MarkerStyle.Circle
        Series6.Name = "Series2"
        Series7.BorderWidth = 2
        Series7.ChartArea = "ChartArea1"
        Series7.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series7.Legend = "Legend1"
        Series7.MarkerSize = 8
        Series7.MarkerStyle = System.Windows.Forms.DataVisualization.Charting.MarkerStyle.Circle
        Series7.Name = "Series3"
        Series8.BorderWidth = 2
        Series8.ChartArea = "ChartArea1"
        Series8.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series8.Legend = "Legend1"
        Series8.MarkerSize = 8
        Series8.MarkerStyle = System.Windows.Forms.DataVisualization.Charting.MarkerStyle.Circle
        Series8.Name = "Series4"
        Series9.BorderWidth = 2
        Series9.ChartArea = "ChartArea1"
        Series9.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series9.Legend = "Legend1"
        Series9.MarkerSize = 8
        Series9.MarkerStyle = System.Windows.Forms.DataVisualization.Charting.MarkerStyle.Circle
        Series9.Name = "Series5"
        Me.chartStatusDiv.Series.Add(Series5)
        Me.chartStatusDiv.Series.Add(Series6)
        Me.chartStatusDiv.Series.Add(Series7)
        Me.chartStatusDiv.Series.Add(Series8)
        Me.chartStatusDiv.Series.Add(Series9)
        Me.chartStatusDiv.Size = New System.Drawing.Size(1312, 462)
        Me.chartStatusDiv.TabIndex = 0
        Me.chartStatusDiv.Text = "차트"
        '
        'Panel5
        '
        Me.Panel5.BackgroundImage = My.Resources.Resources.tab_search
        Me.Panel5.Controls.Add(Me.dtpCounselStatusDiv)
        Me.Panel5.Controls.Add(Me.cboCounselStatusDiv5)
        Me.Panel5.Controls.Add(Me.cboCounselStatusDiv4)
        Me.Panel5.Controls.Add(Me.cboCounselStatusDiv3)
        Me.Panel5.Controls.Add(Me.cboCounselStatusDiv2)
        Me.Panel5.Controls.Add(Me.cboCounselStatusDiv1)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel5.Location = New System.Drawing.Point(1, 49)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(1312, 40)
        Me.Panel5.TabIndex = 1
        '
        'dtpCounselStatusDiv
        '
        Me.dtpCounselStatusDiv.BackColor = System.Drawing.Color.White
        Me.dtpCounselStatusDiv.fnSetFastDateView = True
        Me.dtpCounselStatusDiv.fnSetViewMode = RiverControl.rcDateTermSearch.ViewMode.Month
        Me.dtpCounselStatusDiv.Location = New System.Drawing.Point(8, 8)
        Me.dtpCounselStatusDiv.Name = "dtpCounselStatusDiv"
        Me.dtpCounselStatusDiv.Size = New System.Drawing.Size(304, 25)
        Me.dtpCounselStatusDiv.TabIndex = 13
        '
        'cboCounselStatusDiv5
        '
        Me.cboCounselStatusDiv5.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboCounselStatusDiv5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCounselStatusDiv5.fnSetDefaultTextColor = True
        Me.cboCounselStatusDiv5.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboCounselStatusDiv5.ItemHeight = 19
        Me.cboCounselStatusDiv5.Location = New System.Drawing.Point(824, 8)
        Me.cboCounselStatusDiv5.Name = "cboCounselStatusDiv5"
        Me.cboCounselStatusDiv5.Size = New System.Drawing.Size(120, 25)
        Me.cboCounselStatusDiv5.TabIndex = 5
        '
        'cboCounselStatusDiv4
        '
        Me.cboCounselStatusDiv4.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboCounselStatusDiv4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCounselStatusDiv4.fnSetDefaultTextColor = True
        Me.cboCounselStatusDiv4.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboCounselStatusDiv4.ItemHeight = 19
        Me.cboCounselStatusDiv4.Location = New System.Drawing.Point(696, 8)
        Me.cboCounselStatusDiv4.Name = "cboCounselStatusDiv4"
        Me.cboCounselStatusDiv4.Size = New System.Drawing.Size(120, 25)
        Me.cboCounselStatusDiv4.TabIndex = 4
        '
        'cboCounselStatusDiv3
        '
        Me.cboCounselStatusDiv3.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboCounselStatusDiv3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCounselStatusDiv3.fnSetDefaultTextColor = True
        Me.cboCounselStatusDiv3.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboCounselStatusDiv3.ItemHeight = 19
        Me.cboCounselStatusDiv3.Location = New System.Drawing.Point(568, 8)
        Me.cboCounselStatusDiv3.Name = "cboCounselStatusDiv3"
        Me.cboCounselStatusDiv3.Size = New System.Drawing.Size(120, 25)
        Me.cboCounselStatusDiv3.TabIndex = 3
        '
        'cboCounselStatusDiv2
        '
        Me.cboCounselStatusDiv2.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboCounselStatusDiv2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCounselStatusDiv2.fnSetDefaultTextColor = True
        Me.cboCounselStatusDiv2.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboCounselStatusDiv2.ItemHeight = 19
        Me.cboCounselStatusDiv2.Location = New System.Drawing.Point(440, 8)
        Me.cboCounselStatusDiv2.Name = "cboCounselStatusDiv2"
        Me.cboCounselStatusDiv2.Size = New System.Drawing.Size(120, 25)
        Me.cboCounselStatusDiv2.TabIndex = 2
        '
        'cboCounselStatusDiv1
        '
        Me.cboCounselStatusDiv1.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboCounselStatusDiv1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCounselStatusDiv1.fnSetDefaultTextColor = True
        Me.cboCounselStatusDiv1.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboCounselStatusDiv1.ItemHeight = 19
        Me.cboCounselStatusDiv1.Location = New System.Drawing.Point(312, 8)
        Me.cboCounselStatusDiv1.Name = "cboCounselStatusDiv1"
        Me.cboCounselStatusDiv1.Size = New System.Drawing.Size(120, 25)
        Me.cboCounselStatusDiv1.TabIndex = 1
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.DarkGray
        Me.Panel6.BackgroundImage = My.Resources.Resources.back_buttons
        Me.Panel6.Controls.Add(Me.btnCounselStatusDivRefresh)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel6.Location = New System.Drawing.Point(1, 1)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(1312, 48)
        Me.Panel6.TabIndex = 0
        '
        'btnCounselStatusDivRefresh
        '
        Me.btnCounselStatusDivRefresh.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnCounselStatusDivRefresh.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Refresh
        Me.btnCounselStatusDivRefresh.fnHelpButton = False
        Me.btnCounselStatusDivRefresh.fnRightPadding = 0
        Me.btnCounselStatusDivRefresh.fnSoftButton = True
        Me.btnCounselStatusDivRefresh.Image = My.Resources.Resources.arrow_refresh
        Me.btnCounselStatusDivRefresh.Location = New System.Drawing.Point(8, 8)
        Me.btnCounselStatusDivRefresh.Name = "btnCounselStatusDivRefresh"
        Me.btnCounselStatusDivRefresh.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Normal
        Me.btnCounselStatusDivRefresh.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnCounselStatusDivRefresh.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnCounselStatusDivRefresh.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnCounselStatusDivRefresh.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnCounselStatusDivRefresh.SetFocusMark = True
        Me.btnCounselStatusDivRefresh.SetImageXGap = 0
        Me.btnCounselStatusDivRefresh.SetImageYGap = 0
        Me.btnCounselStatusDivRefresh.SetLeftRounding = True
        Me.btnCounselStatusDivRefresh.SetOnOff = True
        Me.btnCounselStatusDivRefresh.SetRightRounding = True
        Me.btnCounselStatusDivRefresh.SetSubTextMode = False
        Me.btnCounselStatusDivRefresh.SetXGap = 0
        Me.btnCounselStatusDivRefresh.SetYGap = 0
        Me.btnCounselStatusDivRefresh.Size = New System.Drawing.Size(32, 32)
        Me.btnCounselStatusDivRefresh.TabIndex = 0
        Me.btnCounselStatusDivRefresh.Text = " "
        Me.btnCounselStatusDivRefresh.UseVisualStyleBackColor = False
        '
        'tabStatusMethod
        '
        Me.tabStatusMethod.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.tabStatusMethod.Controls.Add(Me.RiverPanel4)
        Me.tabStatusMethod.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.tabStatusMethod.Location = New System.Drawing.Point(4, 34)
        Me.tabStatusMethod.Margin = New System.Windows.Forms.Padding(0)
        Me.tabStatusMethod.Name = "tabStatusMethod"
        Me.tabStatusMethod.Padding = New System.Windows.Forms.Padding(5, 7, 7, 6)
        Me.tabStatusMethod.Size = New System.Drawing.Size(1326, 565)
        Me.tabStatusMethod.TabIndex = 3
        Me.tabStatusMethod.Text = "상담방법 통계"
        '
        'RiverPanel4
        '
        Me.RiverPanel4.Controls.Add(Me.chartStatusMethod)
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
        Me.RiverPanel4.TabIndex = 2
        '
        'chartStatusMethod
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
        Me.chartStatusMethod.ChartAreas.Add(ChartArea3)
        Me.chartStatusMethod.Dock = System.Windows.Forms.DockStyle.Fill
        Legend3.Alignment = System.Drawing.StringAlignment.Center
        Legend3.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Bottom
        Legend3.Name = "Legend1"
        Me.chartStatusMethod.Legends.Add(Legend3)
        Me.chartStatusMethod.Location = New System.Drawing.Point(1, 89)
        Me.chartStatusMethod.Name = "chartStatusMethod"
        Me.chartStatusMethod.Palette = System.Windows.Forms.DataVisualization.Charting.ChartColorPalette.None
        Me.chartStatusMethod.PaletteCustomColors = New System.Drawing.Color() {System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(255, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(113, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(186, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(211, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(0, Byte), Integer))}
        Series10.BorderWidth = 2
        Series10.ChartArea = "ChartArea1"
        Series10.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series10.Legend = "Legend1"
        Series10.MarkerSize = 8
        Series10.MarkerStyle = System.Windows.Forms.DataVisualization.Charting.MarkerStyle.Circle
        Series10.Name = "Series1"
        Series10.YValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.UInt32
        Series11.BorderWidth = 2
        Series11.ChartArea = "ChartArea1"
        Series11.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series11.Legend = "Legend1"
        Series11.MarkerSize = 8
        Series11.MarkerStyle = System.Windows.Forms.DataVisualization.Charting.MarkerStyle.Circle
        Series11.Name = "Series2"
        Series12.BorderWidth = 2
        Series12.ChartArea = "ChartArea1"
        Series12.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series12.Legend = "Legend1"
        Series12.MarkerSize = 8
        Series12.MarkerStyle = System.Windows.Forms.DataVisualization.Charting.MarkerStyle.Circle
        Series12.Name = "Series3"
        Series13.BorderWidth = 2
        Series13.ChartArea = "ChartArea1"
        Series13.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series13.Legend = "Legend1"
        Series13.MarkerSize = 8
        Series13.MarkerStyle = System.Windows.Forms.DataVisualization.Charting.MarkerStyle.Circle
        Series13.Name = "Series4"
        Series14.BorderWidth = 2
        Series14.ChartArea = "ChartArea1"
        Series14.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series14.Legend = "Legend1"
        Series14.MarkerSize = 8
        Series14.MarkerStyle = System.Windows.Forms.DataVisualization.Charting.MarkerStyle.Circle
        Series14.Name = "Series5"
        Me.chartStatusMethod.Series.Add(Series10)
        Me.chartStatusMethod.Series.Add(Series11)
        Me.chartStatusMethod.Series.Add(Series12)
        Me.chartStatusMethod.Series.Add(Series13)
        Me.chartStatusMethod.Series.Add(Series14)
        Me.chartStatusMethod.Size = New System.Drawing.Size(1312, 462)
        Me.chartStatusMethod.TabIndex = 2
        Me.chartStatusMethod.Text = "차트"
        '
        'Panel7
        '
        Me.Panel7.BackgroundImage = My.Resources.Resources.tab_search
        Me.Panel7.Controls.Add(Me.dtpCounselStatusMethod)
        Me.Panel7.Controls.Add(Me.cboCounselStatusMethod5)
        Me.Panel7.Controls.Add(Me.cboCounselStatusMethod4)
        Me.Panel7.Controls.Add(Me.cboCounselStatusMethod3)
        Me.Panel7.Controls.Add(Me.cboCounselStatusMethod2)
        Me.Panel7.Controls.Add(Me.cboCounselStatusMethod1)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel7.Location = New System.Drawing.Point(1, 49)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(1312, 40)
        Me.Panel7.TabIndex = 1
        '
        'dtpCounselStatusMethod
        '
        Me.dtpCounselStatusMethod.BackColor = System.Drawing.Color.White
        Me.dtpCounselStatusMethod.fnSetFastDateView = True
        Me.dtpCounselStatusMethod.fnSetViewMode = RiverControl.rcDateTermSearch.ViewMode.Month
        Me.dtpCounselStatusMethod.Location = New System.Drawing.Point(8, 8)
        Me.dtpCounselStatusMethod.Name = "dtpCounselStatusMethod"
        Me.dtpCounselStatusMethod.Size = New System.Drawing.Size(304, 25)
        Me.dtpCounselStatusMethod.TabIndex = 14
        '
        'cboCounselStatusMethod5
        '
        Me.cboCounselStatusMethod5.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboCounselStatusMethod5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCounselStatusMethod5.fnSetDefaultTextColor = True
        Me.cboCounselStatusMethod5.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboCounselStatusMethod5.ItemHeight = 19
        Me.cboCounselStatusMethod5.Location = New System.Drawing.Point(824, 8)
        Me.cboCounselStatusMethod5.Name = "cboCounselStatusMethod5"
        Me.cboCounselStatusMethod5.Size = New System.Drawing.Size(120, 25)
        Me.cboCounselStatusMethod5.TabIndex = 5
        '
        'cboCounselStatusMethod4
        '
        Me.cboCounselStatusMethod4.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboCounselStatusMethod4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCounselStatusMethod4.fnSetDefaultTextColor = True
        Me.cboCounselStatusMethod4.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboCounselStatusMethod4.ItemHeight = 19
        Me.cboCounselStatusMethod4.Location = New System.Drawing.Point(696, 8)
        Me.cboCounselStatusMethod4.Name = "cboCounselStatusMethod4"
        Me.cboCounselStatusMethod4.Size = New System.Drawing.Size(120, 25)
        Me.cboCounselStatusMethod4.TabIndex = 4
        '
        'cboCounselStatusMethod3
        '
        Me.cboCounselStatusMethod3.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboCounselStatusMethod3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCounselStatusMethod3.fnSetDefaultTextColor = True
        Me.cboCounselStatusMethod3.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboCounselStatusMethod3.ItemHeight = 19
        Me.cboCounselStatusMethod3.Location = New System.Drawing.Point(568, 8)
        Me.cboCounselStatusMethod3.Name = "cboCounselStatusMethod3"
        Me.cboCounselStatusMethod3.Size = New System.Drawing.Size(120, 25)
        Me.cboCounselStatusMethod3.TabIndex = 3
        '
        'cboCounselStatusMethod2
        '
        Me.cboCounselStatusMethod2.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboCounselStatusMethod2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCounselStatusMethod2.fnSetDefaultTextColor = True
        Me.cboCounselStatusMethod2.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboCounselStatusMethod2.ItemHeight = 19
        Me.cboCounselStatusMethod2.Location = New System.Drawing.Point(440, 8)
        Me.cboCounselStatusMethod2.Name = "cboCounselStatusMethod2"
        Me.cboCounselStatusMethod2.Size = New System.Drawing.Size(120, 25)
        Me.cboCounselStatusMethod2.TabIndex = 2
        '
        'cboCounselStatusMethod1
        '
        Me.cboCounselStatusMethod1.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboCounselStatusMethod1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCounselStatusMethod1.fnSetDefaultTextColor = True
        Me.cboCounselStatusMethod1.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboCounselStatusMethod1.ItemHeight = 19
        Me.cboCounselStatusMethod1.Location = New System.Drawing.Point(312, 8)
        Me.cboCounselStatusMethod1.Name = "cboCounselStatusMethod1"
        Me.cboCounselStatusMethod1.Size = New System.Drawing.Size(120, 25)
        Me.cboCounselStatusMethod1.TabIndex = 1
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.DarkGray
        Me.Panel8.BackgroundImage = My.Resources.Resources.back_buttons
        Me.Panel8.Controls.Add(Me.btnCounselStatusMethodRefresh)
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel8.Location = New System.Drawing.Point(1, 1)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(1312, 48)
        Me.Panel8.TabIndex = 0
        '
        'btnCounselStatusMethodRefresh
        '
        Me.btnCounselStatusMethodRefresh.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnCounselStatusMethodRefresh.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Refresh
        Me.btnCounselStatusMethodRefresh.fnHelpButton = False
        Me.btnCounselStatusMethodRefresh.fnRightPadding = 0
        Me.btnCounselStatusMethodRefresh.fnSoftButton = True
        Me.btnCounselStatusMethodRefresh.Image = My.Resources.Resources.arrow_refresh
        Me.btnCounselStatusMethodRefresh.Location = New System.Drawing.Point(8, 8)
        Me.btnCounselStatusMethodRefresh.Name = "btnCounselStatusMethodRefresh"
        Me.btnCounselStatusMethodRefresh.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Normal
        Me.btnCounselStatusMethodRefresh.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnCounselStatusMethodRefresh.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnCounselStatusMethodRefresh.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnCounselStatusMethodRefresh.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnCounselStatusMethodRefresh.SetFocusMark = True
        Me.btnCounselStatusMethodRefresh.SetImageXGap = 0
        Me.btnCounselStatusMethodRefresh.SetImageYGap = 0
        Me.btnCounselStatusMethodRefresh.SetLeftRounding = True
        Me.btnCounselStatusMethodRefresh.SetOnOff = True
        Me.btnCounselStatusMethodRefresh.SetRightRounding = True
        Me.btnCounselStatusMethodRefresh.SetSubTextMode = False
        Me.btnCounselStatusMethodRefresh.SetXGap = 0
        Me.btnCounselStatusMethodRefresh.SetYGap = 0
        Me.btnCounselStatusMethodRefresh.Size = New System.Drawing.Size(32, 32)
        Me.btnCounselStatusMethodRefresh.TabIndex = 0
        Me.btnCounselStatusMethodRefresh.Text = " "
        Me.btnCounselStatusMethodRefresh.UseVisualStyleBackColor = False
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
        Me.RiverPanel5.TabIndex = 5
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
        Series15.BorderWidth = 2
        Series15.ChartArea = "ChartArea1"
        Series15.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series15.Legend = "Legend1"
        Series15.MarkerSize = 8
        Series15.MarkerStyle = System.Windows.Forms.DataVisualization.Charting.MarkerStyle.Circle
        Series15.Name = "Series1"
        Series15.YValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.UInt32
        Series16.BorderWidth = 2
        Series16.ChartArea = "ChartArea1"
        Series16.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series16.Legend = "Legend1"
        Series16.MarkerSize = 8
        Series16.MarkerStyle = System.Windows.Forms.DataVisualization.Charting.MarkerStyle.Circle
        Series16.Name = "Series2"
        Series17.BorderWidth = 2
        Series17.ChartArea = "ChartArea1"
        Series17.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series17.Legend = "Legend1"
        Series17.MarkerSize = 8
        Series17.MarkerStyle = System.Windows.Forms.DataVisualization.Charting.MarkerStyle.Circle
        Series17.Name = "Series3"
        Series18.BorderWidth = 2
        Series18.ChartArea = "ChartArea1"
        Series18.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series18.Legend = "Legend1"
        Series18.MarkerSize = 8
        Series18.MarkerStyle = System.Windows.Forms.DataVisualization.Charting.MarkerStyle.Circle
        Series18.Name = "Series4"
        Series19.BorderWidth = 2
        Series19.ChartArea = "ChartArea1"
        Series19.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series19.Legend = "Legend1"
        Series19.MarkerSize = 8
        Series19.MarkerStyle = System.Windows.Forms.DataVisualization.Charting.MarkerStyle.Circle
        Series19.Name = "Series5"
        Me.chartStatusUser.Series.Add(Series15)
        Me.chartStatusUser.Series.Add(Series16)
        Me.chartStatusUser.Series.Add(Series17)
        Me.chartStatusUser.Series.Add(Series18)
        Me.chartStatusUser.Series.Add(Series19)
        Me.chartStatusUser.Size = New System.Drawing.Size(1312, 462)
        Me.chartStatusUser.TabIndex = 2
        Me.chartStatusUser.Text = "차트"
        '
        'Panel3
        '
        Me.Panel3.BackgroundImage = My.Resources.Resources.tab_search
        Me.Panel3.Controls.Add(Me.dtpCounselUser)
        Me.Panel3.Controls.Add(Me.cboCounselUser5)
        Me.Panel3.Controls.Add(Me.cboCounselUser4)
        Me.Panel3.Controls.Add(Me.cboCounselUser3)
        Me.Panel3.Controls.Add(Me.cboCounselUser2)
        Me.Panel3.Controls.Add(Me.cboCounselUser1)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(1, 49)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1312, 40)
        Me.Panel3.TabIndex = 1
        '
        'dtpCounselUser
        '
        Me.dtpCounselUser.BackColor = System.Drawing.Color.White
        Me.dtpCounselUser.fnSetFastDateView = True
        Me.dtpCounselUser.fnSetViewMode = RiverControl.rcDateTermSearch.ViewMode.Month
        Me.dtpCounselUser.Location = New System.Drawing.Point(8, 8)
        Me.dtpCounselUser.Name = "dtpCounselUser"
        Me.dtpCounselUser.Size = New System.Drawing.Size(304, 25)
        Me.dtpCounselUser.TabIndex = 14
        '
        'cboCounselUser5
        '
        Me.cboCounselUser5.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboCounselUser5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCounselUser5.fnSetDefaultTextColor = True
        Me.cboCounselUser5.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboCounselUser5.ItemHeight = 19
        Me.cboCounselUser5.Location = New System.Drawing.Point(824, 8)
        Me.cboCounselUser5.Name = "cboCounselUser5"
        Me.cboCounselUser5.Size = New System.Drawing.Size(120, 25)
        Me.cboCounselUser5.TabIndex = 5
        '
        'cboCounselUser4
        '
        Me.cboCounselUser4.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboCounselUser4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCounselUser4.fnSetDefaultTextColor = True
        Me.cboCounselUser4.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboCounselUser4.ItemHeight = 19
        Me.cboCounselUser4.Location = New System.Drawing.Point(696, 8)
        Me.cboCounselUser4.Name = "cboCounselUser4"
        Me.cboCounselUser4.Size = New System.Drawing.Size(120, 25)
        Me.cboCounselUser4.TabIndex = 4
        '
        'cboCounselUser3
        '
        Me.cboCounselUser3.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboCounselUser3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCounselUser3.fnSetDefaultTextColor = True
        Me.cboCounselUser3.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboCounselUser3.ItemHeight = 19
        Me.cboCounselUser3.Location = New System.Drawing.Point(568, 8)
        Me.cboCounselUser3.Name = "cboCounselUser3"
        Me.cboCounselUser3.Size = New System.Drawing.Size(120, 25)
        Me.cboCounselUser3.TabIndex = 3
        '
        'cboCounselUser2
        '
        Me.cboCounselUser2.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboCounselUser2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCounselUser2.fnSetDefaultTextColor = True
        Me.cboCounselUser2.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboCounselUser2.ItemHeight = 19
        Me.cboCounselUser2.Location = New System.Drawing.Point(440, 8)
        Me.cboCounselUser2.Name = "cboCounselUser2"
        Me.cboCounselUser2.Size = New System.Drawing.Size(120, 25)
        Me.cboCounselUser2.TabIndex = 2
        '
        'cboCounselUser1
        '
        Me.cboCounselUser1.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboCounselUser1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCounselUser1.fnSetDefaultTextColor = True
        Me.cboCounselUser1.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboCounselUser1.ItemHeight = 19
        Me.cboCounselUser1.Location = New System.Drawing.Point(312, 8)
        Me.cboCounselUser1.Name = "cboCounselUser1"
        Me.cboCounselUser1.Size = New System.Drawing.Size(120, 25)
        Me.cboCounselUser1.TabIndex = 1
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.DarkGray
        Me.Panel4.BackgroundImage = My.Resources.Resources.back_buttons
        Me.Panel4.Controls.Add(Me.btnCounselUserRefresh)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel4.Location = New System.Drawing.Point(1, 1)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(1312, 48)
        Me.Panel4.TabIndex = 0
        '
        'btnCounselUserRefresh
        '
        Me.btnCounselUserRefresh.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnCounselUserRefresh.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Refresh
        Me.btnCounselUserRefresh.fnHelpButton = False
        Me.btnCounselUserRefresh.fnRightPadding = 0
        Me.btnCounselUserRefresh.fnSoftButton = True
        Me.btnCounselUserRefresh.Image = My.Resources.Resources.arrow_refresh
        Me.btnCounselUserRefresh.Location = New System.Drawing.Point(8, 8)
        Me.btnCounselUserRefresh.Name = "btnCounselUserRefresh"
        Me.btnCounselUserRefresh.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Normal
        Me.btnCounselUserRefresh.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnCounselUserRefresh.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnCounselUserRefresh.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnCounselUserRefresh.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnCounselUserRefresh.SetFocusMark = True
        Me.btnCounselUserRefresh.SetImageXGap = 0
        Me.btnCounselUserRefresh.SetImageYGap = 0
        Me.btnCounselUserRefresh.SetLeftRounding = True
        Me.btnCounselUserRefresh.SetOnOff = True
        Me.btnCounselUserRefresh.SetRightRounding = True
        Me.btnCounselUserRefresh.SetSubTextMode = False
        Me.btnCounselUserRefresh.SetXGap = 0
        Me.btnCounselUserRefresh.SetYGap = 0
        Me.btnCounselUserRefresh.Size = New System.Drawing.Size(32, 32)
        Me.btnCounselUserRefresh.TabIndex = 0
        Me.btnCounselUserRefresh.Text = " "
        Me.btnCounselUserRefresh.UseVisualStyleBackColor = False
        '
        'ucStatusCounsel
        '
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "ucStatusCounsel"
        Me.Size = New System.Drawing.Size(1330, 600)
        Me.Controls.SetChildIndex(Me.pnlProgress, 0)
        Me.Controls.SetChildIndex(Me.TabControl1, 0)
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.tabCounselDaily.ResumeLayout(False)
        Me.RiverPanel1.ResumeLayout(False)
        CType(Me.chartReserveDaily, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.RiverPanel2.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.tabStatusDiv.ResumeLayout(False)
        Me.RiverPanel3.ResumeLayout(False)
        CType(Me.chartStatusDiv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel5.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.tabStatusMethod.ResumeLayout(False)
        Me.RiverPanel4.ResumeLayout(False)
        CType(Me.chartStatusMethod, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel7.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.tabStatusUser.ResumeLayout(False)
        Me.RiverPanel5.ResumeLayout(False)
        CType(Me.chartStatusUser, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents tabStatusDiv As System.Windows.Forms.TabPage
    Friend WithEvents RiverPanel3 As RiverControl.RiverPanel
    Friend WithEvents chartStatusDiv As System.Windows.Forms.DataVisualization.Charting.Chart
    Public WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents dtpCounselStatusDiv As RiverControl.rcDateTermSearch
    Friend WithEvents cboCounselStatusDiv5 As RiverControl.RiverCombo
    Friend WithEvents cboCounselStatusDiv4 As RiverControl.RiverCombo
    Friend WithEvents cboCounselStatusDiv3 As RiverControl.RiverCombo
    Friend WithEvents cboCounselStatusDiv2 As RiverControl.RiverCombo
    Friend WithEvents cboCounselStatusDiv1 As RiverControl.RiverCombo
    Public WithEvents Panel6 As System.Windows.Forms.Panel
    Public WithEvents btnCounselStatusDivRefresh As RiverControl.RiverButtonTop
    Friend WithEvents tabStatusMethod As System.Windows.Forms.TabPage
    Friend WithEvents RiverPanel4 As RiverControl.RiverPanel
    Public WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents dtpCounselStatusMethod As RiverControl.rcDateTermSearch
    Friend WithEvents cboCounselStatusMethod5 As RiverControl.RiverCombo
    Friend WithEvents cboCounselStatusMethod4 As RiverControl.RiverCombo
    Friend WithEvents cboCounselStatusMethod3 As RiverControl.RiverCombo
    Friend WithEvents cboCounselStatusMethod2 As RiverControl.RiverCombo
    Friend WithEvents cboCounselStatusMethod1 As RiverControl.RiverCombo
    Public WithEvents Panel8 As System.Windows.Forms.Panel
    Public WithEvents btnCounselStatusMethodRefresh As RiverControl.RiverButtonTop
    Friend WithEvents chartStatusMethod As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents tabCounselDaily As System.Windows.Forms.TabPage
    Friend WithEvents RiverPanel2 As RiverControl.RiverPanel
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents txtStatusDailyC As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtStatusDailyA As System.Windows.Forms.Label
    Friend WithEvents txtStatusDailyB As System.Windows.Forms.Label
    Friend WithEvents RiverPanel1 As RiverControl.RiverPanel
    Friend WithEvents chartReserveDaily As System.Windows.Forms.DataVisualization.Charting.Chart
    Public WithEvents Panel2 As System.Windows.Forms.Panel
    Public WithEvents btnDailyRefresh As RiverControl.RiverButtonTop
    Public WithEvents Label14 As System.Windows.Forms.Label
    Public WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents cboCounselUserDaily As RiverControl.RiverCombo
    Friend WithEvents cboCounselDivDaily As RiverControl.RiverCombo
    Friend WithEvents cboChartDivDaily As RiverControl.RiverCombo
    Friend WithEvents dtpBookingDaily As RiverControl.rcDateTermSearch
    Friend WithEvents chkDailyStatusC As RiverControl.rcCheckBox
    Friend WithEvents chkDailyStatusAll As RiverControl.rcCheckBox
    Friend WithEvents chkDailyStatusA As RiverControl.rcCheckBox
    Friend WithEvents chkDailyStatusB As RiverControl.rcCheckBox
    Friend WithEvents btnSearchDaily As RiverControl.RiverButton
    Friend WithEvents cboStatusDiv As RiverControl.RiverCombo
    Friend WithEvents tabStatusUser As System.Windows.Forms.TabPage
    Friend WithEvents RiverPanel5 As RiverControl.RiverPanel
    Friend WithEvents chartStatusUser As System.Windows.Forms.DataVisualization.Charting.Chart
    Public WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents dtpCounselUser As RiverControl.rcDateTermSearch
    Friend WithEvents cboCounselUser5 As RiverControl.RiverCombo
    Friend WithEvents cboCounselUser4 As RiverControl.RiverCombo
    Friend WithEvents cboCounselUser3 As RiverControl.RiverCombo
    Friend WithEvents cboCounselUser2 As RiverControl.RiverCombo
    Friend WithEvents cboCounselUser1 As RiverControl.RiverCombo
    Public WithEvents Panel4 As System.Windows.Forms.Panel
    Public WithEvents btnCounselUserRefresh As RiverControl.RiverButtonTop
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtStatusDailyD As System.Windows.Forms.Label
End Class
