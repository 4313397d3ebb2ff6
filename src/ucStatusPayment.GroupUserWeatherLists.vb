' Builds the yearly payment screens of this control: per-group and per-login monthly totals, and
' average payment by weather and temperature band. UpdateList_GroupGraph and UpdateList_UserGraph
' query a stored procedure into the shared dt field and fill a list view with one row per group or
' login, twelve month columns, a year total and a yellow totals row. They also report progress
' through BackgroundWorker1. UpdateList_GroupGraph_Chart and UpdateList_UserGraph_Chart then turn
' the checked rows into chart series, reading each row's DataRow back from its RcCode tag, so the
' list must be filled first. UpdateList_PayWeather runs three queries that fill three lists and
' three single-series charts.
Imports RiverControl

Partial Public Class ucStatusPayment
    Inherits uc00UserControl

#Region "Method"

#Region "그룹별 리스트"

    ''' <summary>
    ''' Fills lvPayGraphGroup with the selected year's monthly payment amounts per group, plus a
    ''' totals row built by summing each month column as rows are added.
    ''' </summary>
    Private Sub UpdateList_GroupGraph()

        Try
            Me.Cursor = Cursors.WaitCursor

            ' dt is a class-level field shared by every method here and is overwritten on each
            ' call. The year comes from the picker's start date only, so any date in 2023 queries
            ' all of 2023.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_PAYMENT_SELECT_GRAPH_GROUP",
                                            New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                            New SqlClient.SqlParameter("@ShopKey", VARS.VARS_SHOP_KEY),
                                            New SqlClient.SqlParameter("@AllMemberTF", VARS_MENUUSE.VARS_ALL_MEMBER_TF),
                                            New SqlClient.SqlParameter("@AllGroupTF", VARS_MENUUSE.VARS_ALL_GROUP_TF),
                                            New SqlClient.SqlParameter("@LoginUserKey", VARS.VARS_LOGIN_LOGINUSER_KEY),
                                            New SqlClient.SqlParameter("@PayYear", CDate(dtpPayGraphGroup.fnGetStartDate).Year))

            '년 결제금액
            Dim arrPriceTotal(11) As Long
            ' Widened to Long because the year totals of all rows are summed here, which could
            ' exceed the Integer range used for single month values.
            Dim longPriceYearTotal As Long = 0
            Dim i As Integer = 0

            ' BeginUpdate holds repainting while the list is rebuilt; the matching EndUpdate is in
            ' Finally so the list repaints even if the query or a row throws.
            lvPayGraphGroup.BeginUpdate()
            lvPayGraphGroup.Items.Clear()

            ' With no rows the list stays empty and no totals row is added.
            If dt.Rows.Count > 0 Then
                For Each drow As DataRow In dt.Rows
                    'ProgressBar
                    intWork += 1
                    ' intWork is not reset here, so the rate reaches 100 at the last row only if
                    ' it was 0 before this call. With 8 rows, the third gives 3 / 8 * 100 = 37.5.
                    ' Floor 37 is compared with the bar, and CInt rounds half to even, reporting
                    ' 38. A report is sent only when the whole percent changes or on the last row,
                    ' which avoids flooding the worker with identical values.
                    intWorkRate = (intWork / dt.Rows.Count) * 100
                    If intWork = dt.Rows.Count Or Math.Floor(intWorkRate) <> Me.ProgressBar1.Value Then BackgroundWorker1.ReportProgress(CInt(intWorkRate))

                    With lvPayGraphGroup.Items.Add("", 0)
                        ' Turning off item style lets each month cell keep its own colour (silver
                        ' zeros, orange-red year total) instead of inheriting the row's style.
                        .UseItemStyleForSubItems = False
                        ' The source DataRow is kept in the tag; the chart method reads the
                        ' monthly prices back from it rather than from the displayed text.
                        .Tag = New RcCode("", drow)

                        .Text = drow("GroupName").ToString

                        '6건씩만 체크~
                        If lvPayGraphGroup.CheckedItems.Count < 6 Then
                            .Checked = True
                        End If

                        For i = 1 To 12
                            ' Months with zero or negative amounts are still shown, but in silver
                            ' so the non-empty months stand out.
                            If CInt(drow("Price" & i)) > 0 Then
                                .SubItems.Add(RcUserLib.fnFormatComma(drow("Price" & i).ToString))
                            Else
                                .SubItems.Add(RcUserLib.fnFormatComma(drow("Price" & i).ToString)).ForeColor = Color.Silver
                            End If
                            ' Month i is stored at slot i - 1, so Price1 goes to arrPriceTotal(0)
                            ' and Price12 to arrPriceTotal(11), matching the 0 to 11 array.
                            arrPriceTotal(i - 1) += drow("Price" & i)
                        Next

                        .SubItems.Add(RcUserLib.fnFormatComma(drow("PriceYear").ToString)).ForeColor = Color.OrangeRed
                        ' Trailing unit column, matching the same column on the totals row.
                        .SubItems.Add("천원")

                        longPriceYearTotal += drow("PriceYear")

                    End With
                Next

                ' Image index 3 marks the totals row; both chart methods skip items with this
                ' index, so its tag, which holds no DataRow, is never read.
                With lvPayGraphGroup.Items.Add("", 3)
                    .UseItemStyleForSubItems = False
                    .Tag = New RcCode("")
                    .Text = "합계"
                    .BackColor = Color.LightYellow

                    For i = 1 To 12
                        .SubItems.Add(RcUserLib.fnFormatComma(arrPriceTotal(i - 1).ToString)).BackColor = Color.LightYellow
                    Next

                    ' This overload sets fore colour, back colour and font together, so the year
                    ' total keeps the orange-red text on the row's yellow background.
                    .SubItems.Add(RcUserLib.fnFormatComma(longPriceYearTotal.ToString),
                                    Color.OrangeRed, Color.LightYellow, .Font)
                    .SubItems.Add("천원")

                End With
            End If

        Catch ex As System.Exception
            ' Errors are reported and swallowed, so the caller continues with whatever rows were
            ' added before the failure.
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            lvPayGraphGroup.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try

    End Sub

    ''' <summary>
    ''' Rebuilds chartGroup from the checked, non-total rows of lvPayGraphGroup, one series per
    ''' group with twelve monthly points.
    ''' </summary>
    Private Sub UpdateList_GroupGraph_Chart()

        Try
            Me.Cursor = Cursors.WaitCursor

            chartGroup.BeginInit()
            ' Clearing all series first means unchecked groups disappear from the chart on every
            ' refresh.
            chartGroup.Series.Clear()

            Dim drRow As DataRow
            Dim intMonth As Integer = 0

            For Each lvi As ListViewItem In lvPayGraphGroup.CheckedItems
                ' The ImageIndex test excludes the totals row even when it is checked, so only
                ' real group rows become series.
                If lvi.Checked And Not lvi.ImageIndex = 3 Then
                    drRow = RcCode.fnCtype(lvi.Tag).fnCodeRow

                    ' Series are named "S" plus the GroupKey, so GroupKey 7 gives "S7". Because
                    ' the collection was just cleared, the Else branch runs only when two checked
                    ' rows share a GroupKey. It then empties the existing series so the later
                    ' row's points replace the earlier ones.
                    If chartGroup.Series.FindByName("S" & drRow("GroupKey").ToString) Is Nothing Then
                        With chartGroup.Series.Add("S" & drRow("GroupKey").ToString)
                            .LegendText = drRow("GroupName").ToString
                            .LabelFormat = "#,###"
                            .ChartArea = chartGroup.ChartAreas(0).Name
                            .ChartType = DataVisualization.Charting.SeriesChartType.StackedColumn
                            .BorderWidth = 2
                            .MarkerSize = 9
                            .MarkerStyle = DataVisualization.Charting.MarkerStyle.Circle
                        End With
                    Else
                        chartGroup.Series("S" & drRow("GroupKey").ToString).Points.Clear()
                    End If

                    ' The combo key picks the drawing style: 0 spline, 1 stacked column, 2 line.
                    ' Any other key leaves the StackedColumn type set at creation.
                    Select Case cboChartDivGroup.fnGetSelectedKey
                        Case 0
                            chartGroup.Series("S" & drRow("GroupKey").ToString).ChartType = DataVisualization.Charting.SeriesChartType.Spline
                        Case 1
                            chartGroup.Series("S" & drRow("GroupKey").ToString).ChartType = DataVisualization.Charting.SeriesChartType.StackedColumn
                        Case 2
                            chartGroup.Series("S" & drRow("GroupKey").ToString).ChartType = DataVisualization.Charting.SeriesChartType.Line
                    End Select

                    For intMonth = 1 To 12
                        ' X labels are "1월" to "12월", and the Y value is the month's price rounded
                        ' to an integer by CInt. The name is built without ToString, which still
                        ' concatenates to the same "S" key used above.
                        chartGroup.Series.Item("S" & drRow("GroupKey")).Points.AddXY(intMonth & "월", CInt(drRow("Price" & intMonth)))
                    Next


                End If
            Next

        Catch ex As System.Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            ' EndInit in Finally lets the chart redraw once, whether or not building the series
            ' failed.
            chartGroup.EndInit()

            Me.Cursor = Cursors.Default
        End Try

    End Sub

#End Region

#Region "유저별 리스트"

    ''' <summary>
    ''' Same layout and totals logic as the group list, but with one row per login user read from a
    ''' different procedure.
    ''' </summary>
    Private Sub UpdateList_UserGraph()

        Try
            Me.Cursor = Cursors.WaitCursor

            ' @PayUserTF receives the inverse of the rsPayUserTF check state.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_PAYMENT_SELECT_GRAPH_USER",
                                            New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                            New SqlClient.SqlParameter("@ShopKey", VARS.VARS_SHOP_KEY),
                                            New SqlClient.SqlParameter("@AllMemberTF", VARS_MENUUSE.VARS_ALL_MEMBER_TF),
                                            New SqlClient.SqlParameter("@AllGroupTF", VARS_MENUUSE.VARS_ALL_GROUP_TF),
                                            New SqlClient.SqlParameter("@LoginUserKey", VARS.VARS_LOGIN_LOGINUSER_KEY),
                                            New SqlClient.SqlParameter("@PayYear", CDate(dtpPayGraphUser.fnGetStartDate).Year),
                                            New SqlClient.SqlParameter("@PayUserTF", Not rsPayUserTF.Checked))

            '년 결제금액
            Dim arrPriceTotal(11) As Long
            Dim longPriceYearTotal As Long = 0
            Dim i As Integer = 0

            lvPayGraphUser.BeginUpdate()
            lvPayGraphUser.Items.Clear()

            If dt.Rows.Count > 0 Then
                For Each drow As DataRow In dt.Rows
                    'ProgressBar
                    intWork += 1
                    intWorkRate = (intWork / dt.Rows.Count) * 100
                    If intWork = dt.Rows.Count Or Math.Floor(intWorkRate) <> Me.ProgressBar1.Value Then BackgroundWorker1.ReportProgress(CInt(intWorkRate))

                    With lvPayGraphUser.Items.Add("", 0)
                        .UseItemStyleForSubItems = False
                        .Tag = New RcCode("", drow)
                        ' Rows with an empty LoginName get a placeholder label in light gray.
                        ' Because item style is off, only the name column is grayed and the
                        ' amounts keep their own colours.
                        If drow("LoginName").ToString.Length = 0 Then
                            .Text = "(미지정)"
                            .ForeColor = Color.LightGray
                        Else
                            .Text = drow("LoginName").ToString
                        End If

                        '6건씩만 체크~
                        If lvPayGraphUser.CheckedItems.Count < 6 Then
                            .Checked = True
                        End If

                        For i = 1 To 12
                            If CInt(drow("Price" & i)) > 0 Then
                                .SubItems.Add(RcUserLib.fnFormatComma(drow("Price" & i).ToString))
                            Else
                                .SubItems.Add(RcUserLib.fnFormatComma(drow("Price" & i).ToString)).ForeColor = Color.Silver
                            End If
                            ' Month i accumulates into slot i - 1 of the column totals.
                            arrPriceTotal(i - 1) += drow("Price" & i)
                        Next

                        .SubItems.Add(RcUserLib.fnFormatComma(drow("PriceYear").ToString)).ForeColor = Color.OrangeRed
                        .SubItems.Add("천원")

                        longPriceYearTotal += drow("PriceYear")

                    End With
                Next

                ' Totals row tagged with image index 3, which UpdateList_UserGraph_Chart skips.
                With lvPayGraphUser.Items.Add("", 3)
                    .UseItemStyleForSubItems = False
                    .Tag = New RcCode("")
                    .Text = "합계"
                    .BackColor = Color.LightYellow

                    For i = 1 To 12
                        .SubItems.Add(RcUserLib.fnFormatComma(arrPriceTotal(i - 1).ToString)).BackColor = Color.LightYellow
                    Next

                    .SubItems.Add(RcUserLib.fnFormatComma(longPriceYearTotal.ToString),
                                    Color.OrangeRed, Color.LightYellow, .Font)
                    .SubItems.Add("천원")

                End With
            End If

        Catch ex As System.Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            lvPayGraphUser.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try

    End Sub


    ''' <summary>
    ''' Rebuilds chartUser from the checked, non-total rows of lvPayGraphUser, one series per login
    ''' with twelve monthly points.
    ''' </summary>
    Private Sub UpdateList_UserGraph_Chart()

        Try
            Me.Cursor = Cursors.WaitCursor

            chartUser.BeginInit()
            chartUser.Series.Clear()

            Dim drRow As DataRow
            Dim intMonth As Integer = 0

            For Each lvi As ListViewItem In lvPayGraphUser.CheckedItems
                ' Excludes the image-index-3 totals row, whose tag carries no DataRow.
                If lvi.Checked And Not lvi.ImageIndex = 3 Then
                    drRow = RcCode.fnCtype(lvi.Tag).fnCodeRow

                    ' Series are keyed "S" plus LoginKey. The Else branch only runs if two checked
                    ' rows share a LoginKey, since the collection was cleared above.
                    If chartUser.Series.FindByName("S" & drRow("LoginKey").ToString) Is Nothing Then
                        With chartUser.Series.Add("S" & drRow("LoginKey").ToString)
                            ' Uses the same placeholder as the list for empty login names, so
                            ' legend and list match.
                            If drRow("LoginName").ToString.Length = 0 Then
                                .LegendText = "(미지정)"
                            Else
                                .LegendText = drRow("LoginName").ToString
                            End If
                            .LabelFormat = "#,###"
                            .ChartArea = chartUser.ChartAreas(0).Name
                            .ChartType = DataVisualization.Charting.SeriesChartType.StackedColumn
                            .BorderWidth = 2
                            .MarkerSize = 9
                            .MarkerStyle = DataVisualization.Charting.MarkerStyle.Circle
                        End With
                    Else
                        chartUser.Series("S" & drRow("LoginKey").ToString).Points.Clear()
                    End If

                    ' 0 spline, 1 stacked column, 2 line; other keys keep StackedColumn.
                    Select Case cboChartDivUser.fnGetSelectedKey
                        Case 0
                            chartUser.Series("S" & drRow("LoginKey").ToString).ChartType = DataVisualization.Charting.SeriesChartType.Spline
                        Case 1
                            chartUser.Series("S" & drRow("LoginKey").ToString).ChartType = DataVisualization.Charting.SeriesChartType.StackedColumn
                        Case 2
                            chartUser.Series("S" & drRow("LoginKey").ToString).ChartType = DataVisualization.Charting.SeriesChartType.Line
                    End Select

                    For intMonth = 1 To 12
                        ' Twelve points per series, labelled "1월" to "12월", with values rounded by
                        ' CInt.
                        chartUser.Series.Item("S" & drRow("LoginKey")).Points.AddXY(intMonth & "월", CInt(drRow("Price" & intMonth)))
                    Next


                End If
            Next

        Catch ex As System.Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            chartUser.EndInit()

            Me.Cursor = Cursors.Default
        End Try

    End Sub

#End Region

#Region "결제Graph - 기온리스트"

    ''' <summary>
    ''' Loads payment statistics for the picked date range grouped by weather text, by
    ''' high-temperature band and by low-temperature band. Each grouping fills one list and one
    ''' chart.
    ''' </summary>
    Private Sub UpdateList_PayWeather()

        Try
            Me.Cursor = Cursors.WaitCursor
            ' All three lists and charts are put into update mode before any query, and Finally
            ' ends all six. A failure in an early query therefore skips the later ones but leaves
            ' no control stuck.
            lvPaymentWeather.BeginUpdate()
            lvPaymentTempHigh.BeginUpdate()
            lvPaymentTempLow.BeginUpdate()
            chartWeather.BeginInit()
            chartTempHigh.BeginInit()
            chartTempLow.BeginInit()

            lvPaymentWeather.Items.Clear()
            lvPaymentTempHigh.Items.Clear()
            lvPaymentTempLow.Items.Clear()
            ' Each chart must already have a series named "Series1"; only its points are replaced,
            ' so styling set on that series is kept.
            chartWeather.Series("Series1").Points.Clear()
            chartTempHigh.Series("Series1").Points.Clear()
            chartTempLow.Series("Series1").Points.Clear()

            Dim item As ListViewItem

            ' ==================================================================
            '   Weather Graph
            ' ==================================================================
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_PAYMENT_SELECT_GRAPH_WEATHER",
                                                New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                                New SqlClient.SqlParameter("@ShopKey", VARS.VARS_SHOP_KEY),
                                                New SqlClient.SqlParameter("@AllMemberTF", VARS_MENUUSE.VARS_ALL_MEMBER_TF),
                                                New SqlClient.SqlParameter("@AllGroupTF", VARS_MENUUSE.VARS_ALL_GROUP_TF),
                                                New SqlClient.SqlParameter("@LoginUserKey", VARS.VARS_LOGIN_LOGINUSER_KEY),
                                                New SqlClient.SqlParameter("@StartDate", dtpPayGraphWeather.fnGetStartDate),
                                                New SqlClient.SqlParameter("@EndDate", dtpPayGraphWeather.fnGetEndDate))

            ' dt is overwritten by each of the three queries, so each block uses only its own
            ' result set.
            If dt.Rows.Count > 0 Then
                For Each drRow As DataRow In dt.Rows

                    ' X is the weather text and Y is the average payment rounded to an integer, so
                    ' the chart shows average rather than total per weather type.
                    chartWeather.Series("Series1").Points.AddXY(drRow("WeatherText").ToString, CInt(drRow("PayPriceAvg")))

                    ' Columns are count, total payment and average payment, all comma formatted
                    ' from the row values.
                    item = lvPaymentWeather.Items.Add("", 0)
                    item.UseItemStyleForSubItems = False
                    item.Tag = New RcCode("", drRow)

                    item.Text = drRow("WeatherText").ToString
                    item.SubItems.Add(RcUserLib.fnFormatComma(drRow("WeatherCnt").ToString))
                    item.SubItems.Add(RcUserLib.fnFormatComma(drRow("PayPrice").ToString))
                    item.SubItems.Add(RcUserLib.fnFormatComma(drRow("PayPriceAvg").ToString))

                Next
            End If

            ' ==================================================================
            '   Temp(High) Graph
            ' ==================================================================
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_PAYMENT_SELECT_GRAPH_TEMPHIGH",
                                                New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                                New SqlClient.SqlParameter("@ShopKey", VARS.VARS_SHOP_KEY),
                                                New SqlClient.SqlParameter("@AllMemberTF", VARS_MENUUSE.VARS_ALL_MEMBER_TF),
                                                New SqlClient.SqlParameter("@AllGroupTF", VARS_MENUUSE.VARS_ALL_GROUP_TF),
                                                New SqlClient.SqlParameter("@LoginUserKey", VARS.VARS_LOGIN_LOGINUSER_KEY),
                                                New SqlClient.SqlParameter("@StartDate", dtpPayGraphWeather.fnGetStartDate),
                                                New SqlClient.SqlParameter("@EndDate", dtpPayGraphWeather.fnGetEndDate))

            ' Same start and end dates as the weather query, so all three groupings cover the same
            ' period.
            If dt.Rows.Count > 0 Then
                For Each drRow As DataRow In dt.Rows

                    chartTempHigh.Series("Series1").Points.AddXY(drRow("TempHigh").ToString, CInt(drRow("PayPriceAvg")))

                    item = lvPaymentTempHigh.Items.Add("", 0)
                    item.UseItemStyleForSubItems = False
                    item.Tag = New RcCode("", drRow)

                    ' Each row is labelled as a 5-degree band starting at its TempHigh value; 20
                    ' gives "20℃ ~ 25℃". The + 5 is done late-bound on the row value before
                    ' formatting.
                    item.Text = drRow("TempHigh").ToString & "℃ ~ " & (drRow("TempHigh") + 5).ToString & "℃"
                    ' High-temperature rows are shown in orange-red and low-temperature rows in
                    ' dodger blue, to tell the two lists apart.
                    item.ForeColor = Color.OrangeRed
                    item.SubItems.Add(RcUserLib.fnFormatComma(drRow("WeatherCnt").ToString))
                    item.SubItems.Add(RcUserLib.fnFormatComma(drRow("PayPrice").ToString))
                    item.SubItems.Add(RcUserLib.fnFormatComma(drRow("PayPriceAvg").ToString))
                Next
            End If

            ' ==================================================================
            '   Temp(Low) Graph
            ' ==================================================================
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_PAYMENT_SELECT_GRAPH_TEMPLOW",
                                                New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                                New SqlClient.SqlParameter("@ShopKey", VARS.VARS_SHOP_KEY),
                                                New SqlClient.SqlParameter("@AllMemberTF", VARS_MENUUSE.VARS_ALL_MEMBER_TF),
                                                New SqlClient.SqlParameter("@AllGroupTF", VARS_MENUUSE.VARS_ALL_GROUP_TF),
                                                New SqlClient.SqlParameter("@LoginUserKey", VARS.VARS_LOGIN_LOGINUSER_KEY),
                                                New SqlClient.SqlParameter("@StartDate", dtpPayGraphWeather.fnGetStartDate),
                                                New SqlClient.SqlParameter("@EndDate", dtpPayGraphWeather.fnGetEndDate))

            If dt.Rows.Count > 0 Then
                For Each drRow As DataRow In dt.Rows

                    ' The chart X value is the band's lower bound only, while the list shows the
                    ' full band text.
                    chartTempLow.Series("Series1").Points.AddXY(drRow("TempLow").ToString, CInt(drRow("PayPriceAvg")))

                    item = lvPaymentTempLow.Items.Add("", 0)
                    item.UseItemStyleForSubItems = False
                    item.Tag = New RcCode("", drRow)

                    ' Same 5-degree band labelling as the high list, based on TempLow; 3 gives "3℃
                    ' ~ 8℃".
                    item.Text = drRow("TempLow").ToString & "℃ ~ " & (drRow("TempLow") + 5).ToString & "℃"
                    item.ForeColor = Color.DodgerBlue
                    item.SubItems.Add(RcUserLib.fnFormatComma(drRow("WeatherCnt").ToString))
                    item.SubItems.Add(RcUserLib.fnFormatComma(drRow("PayPrice").ToString))
                    item.SubItems.Add(RcUserLib.fnFormatComma(drRow("PayPriceAvg").ToString))
                Next
            End If

        Catch ex As System.Exception
            ' The error is reported once; points and rows already added by earlier queries stay
            ' visible.
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            lvPaymentWeather.EndUpdate()
            lvPaymentTempHigh.EndUpdate()
            lvPaymentTempLow.EndUpdate()
            chartWeather.EndInit()
            chartTempHigh.EndInit()
            chartTempLow.EndInit()

            Me.Cursor = Cursors.Default
        End Try

    End Sub

#End Region


#End Region

End Class
