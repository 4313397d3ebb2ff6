' Fills a payment-status user control from stored procedures: a month calendar with a per-day
' income and expense list, a count and amount chart by day, month, hour or weekday with summary
' text boxes, and a yearly per-product price list with a chart of its checked rows. Each loader
' stores its query result in the dt field, walks the rows while advancing the intWork counter
' field and reporting progress through BackgroundWorker1, and sends any exception to
' FUNC_COMMON.fnErrorReport. UpdateList_ProductGraph_Chart reads the DataRow kept in each list
' item's Tag, so UpdateList_ProductGraph must fill lvPayGraphProduct first.
Imports RiverControl
Imports RiverSchedule
Imports RiverSchedule.Data
Imports RenriLia.VARS

Partial Public Class ucStatusPayment
    Inherits uc00UserControl

    ''' <summary>
    ''' Loads one month of daily income and expense sums into both the calendar control and
    ''' lvStatusPayment, then appends a yellow total row.
    ''' </summary>
    Private Sub UpdateList_PayCalendar()
        Try
            Me.Cursor = Cursors.WaitCursor
            ' Year and month come from the start date of dtpPaymentDate, so only that month is
            ' queried; each row is read as one day with AccountDay, PriceInSum and PriceOutSum
            ' columns.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_ACCOUNT_SELECT_LIST_PAYCAL",
                                            New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                            New SqlClient.SqlParameter("@ShopKey", VARS_SHOP_KEY),
                                            New SqlClient.SqlParameter("@AllMemberTF", VARS_MENUUSE.VARS_ALL_MEMBER_TF),
                                            New SqlClient.SqlParameter("@AllGroupTF", VARS_MENUUSE.VARS_ALL_GROUP_TF),
                                            New SqlClient.SqlParameter("@LoginUserKey", VARS_LOGIN_LOGINUSER_KEY),
                                            New SqlClient.SqlParameter("@RegYear", CDate(dtpPaymentDate.fnGetStartDate).Year),
                                            New SqlClient.SqlParameter("@RegMonth", CDate(dtpPaymentDate.fnGetStartDate).Month)
                                            )


            Dim objAppointmentList As New AppointmentList
            Dim objAppointment As Appointment

            ' MonthSubtotal holds the net of the current row only and is overwritten on each row;
            ' TotalSubtotal carries the running net for the month.
            Dim MonthSubtotal As Long = 0
            Dim MonthSubtotalPriceIn As Long = 0
            Dim MonthSubtotalPriceOut As Long = 0
            Dim TotalSubtotal As Long = 0

            ' BeginUpdate suspends redrawing while rows are added; the matching EndUpdate sits in
            ' Finally so the list repaints even after an error.
            lvStatusPayment.BeginUpdate()
            lvStatusPayment.Items.Clear()

            If dt.Rows.Count > 0 Then
                For Each dw As DataRow In dt.Rows
                    ' Progress is intWork divided by the row count times 100, e.g. with 4 rows it
                    ' steps 25, 50, 75, 100; a report goes out when the floored rate differs from
                    ' ProgressBar1.Value or on the last row, which avoids one report per row.
                    intWork += 1
                    intWorkRate = intWork / dt.Rows.Count * 100
                    If intWork = dt.Rows.Count Or Math.Floor(intWorkRate) <> ProgressBar1.Value Then
                        BackgroundWorker1.ReportProgress(intWorkRate)
                    End If


                    ' Each day yields two appointments on the same date: income in OrangeRed,
                    ' carrying the row in Tag, then expense in DodgerBlue without a Tag.
                    objAppointment = New Appointment
                    objAppointment.Tag = dw
                    ' Start and end are the same day built from AccountDay; a day that does not
                    ' exist in the chosen month makes New Date throw, which the Catch reports and
                    ' the list stays partly filled.
                    objAppointment.DateStart = New Date(CDate(dtpPaymentDate.fnGetStartDate).Year, CDate(dtpPaymentDate.fnGetStartDate).Month, dw("AccountDay"))
                    objAppointment.DateEnd = New Date(CDate(dtpPaymentDate.fnGetStartDate).Year, CDate(dtpPaymentDate.fnGetStartDate).Month, dw("AccountDay"))
                    objAppointment.Subject = RcUserLib.fnFormatComma(dw("PriceInSum").ToString)

                    objAppointment.ColorTextBrush = New SolidBrush(Color.OrangeRed)
                    objAppointment.ColorBlockBrush = New SolidBrush(Color.OrangeRed)
                    objAppointment.ColorBlockBrushLight = New SolidBrush(Color.White)
                    objAppointmentList.Add(objAppointment)
                    objAppointment = New Appointment
                    objAppointment.DateStart = New Date(CDate(dtpPaymentDate.fnGetStartDate).Year, CDate(dtpPaymentDate.fnGetStartDate).Month, dw("AccountDay"))
                    objAppointment.DateEnd = New Date(CDate(dtpPaymentDate.fnGetStartDate).Year, CDate(dtpPaymentDate.fnGetStartDate).Month, dw("AccountDay"))
                    objAppointment.Subject = RcUserLib.fnFormatComma(dw("PriceOutSum").ToString)
                    objAppointment.ColorTextBrush = New SolidBrush(Color.DodgerBlue)
                    objAppointment.ColorBlockBrush = New SolidBrush(Color.DodgerBlue)
                    objAppointment.ColorBlockBrushLight = New SolidBrush(Color.White)
                    objAppointmentList.Add(objAppointment)


                    ' Subitems are kept in column order: day, income, expense, net;
                    ' UseItemStyleForSubItems is off so each subitem keeps its own colour.
                    With lvStatusPayment.Items.Add("", 0)
                        .UseItemStyleForSubItems = False
                        .Text = dw("AccountDay").ToString
                        .SubItems.Add(RcUserLib.fnFormatComma(dw("PriceInSum").ToString)).ForeColor = Color.OrangeRed
                        .SubItems.Add(RcUserLib.fnFormatComma(dw("PriceOutSum").ToString)).ForeColor = Color.DodgerBlue
                        ' Net for the day is income minus expense, e.g. PriceInSum 50,000 and
                        ' PriceOutSum 12,000 give 38,000, which is also added to TotalSubtotal.
                        MonthSubtotal = dw("PriceInSum") - dw("PriceOutSum")
                        .SubItems.Add(RcUserLib.fnFormatComma(MonthSubtotal.ToString))
                        MonthSubtotalPriceIn += dw("PriceInSum")
                        MonthSubtotalPriceOut += dw("PriceOutSum")
                        TotalSubtotal = TotalSubtotal + MonthSubtotal
                    End With
                Next
            End If
            ' The total row is always added, even when the query returns no rows, in which case
            ' every total shows zero; its Tag is 0 and it uses image index 7.
            With lvStatusPayment.Items.Add("합계", 7)
                .UseItemStyleForSubItems = False

                .BackColor = Color.LightYellow
                .Tag = 0
                .SubItems.Add(RcUserLib.fnFormatComma(MonthSubtotalPriceIn.ToString)).BackColor = Color.LightYellow
                .SubItems.Add(RcUserLib.fnFormatComma(MonthSubtotalPriceOut.ToString)).BackColor = Color.LightYellow
                .SubItems.Add(RcUserLib.fnFormatComma(TotalSubtotal.ToString)).BackColor = Color.LightYellow

            End With
            ' The list is sorted before it is handed to the calendar, then Invalidate in Finally
            ' forces the calendar to redraw with the new appointments.
            objAppointmentList.SortAppointments()
            UcCalendar1.getCalendar.Appointments = objAppointmentList

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            lvStatusPayment.EndUpdate()
            UcCalendar1.getCalendar.Invalidate()
            Me.Cursor = Cursors.Default
        End Try
    End Sub
    ''' <summary>
    ''' Fills chartPaymentDaily and the daily summary text boxes for the chosen product or group,
    ''' member filters and date range, then reads a visit rate with a second query.
    ''' </summary>
    Private Sub UpdateList_Daily()
        Try
            Me.Cursor = Cursors.WaitCursor


            Dim GroupWork As Integer = 0
            Dim ProductWork As Integer = 0

            ' The selected combo entry is a product when its PType code is "P" and a group when
            ' "G"; only one key is sent and the other stays 0, and any other PType sends 0 for
            ' both.
            If cboProductDaily.fnGetSelectedRcCode.fnCode("PType") = "P" Then
                GroupWork = 0
                ProductWork = cboProductDaily.fnGetSelectedKey
            ElseIf cboProductDaily.fnGetSelectedRcCode.fnCode("PType") = "G" Then
                GroupWork = cboProductDaily.fnGetSelectedKey
                ProductWork = 0
            End If

            Dim ProName As String = ""
            ' cboStatusDiv picks the bucket size: 0 day, 1 month, 2 hour, 3 weekday; a key outside
            ' 0 to 3 leaves ProName empty and the query call gets no procedure name.
            Select Case cboStatusDiv.fnGetSelectedKey
                Case 0
                    ProName = "CS_MEMBER_PAYMENT_SELECT_STATUS_DAY"
                Case 1
                    ProName = "CS_MEMBER_PAYMENT_SELECT_STATUS_MONTHLY"
                Case 2
                    ProName = "CS_MEMBER_PAYMENT_SELECT_STATUS_HOUR"
                Case 3
                    ProName = "CS_MEMBER_PAYMENT_SELECT_STATUS_WEEKLY"
            End Select
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, ProName,
                                            New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                            New SqlClient.SqlParameter("@ShopKey", VARS_SHOP_KEY),
                                            New SqlClient.SqlParameter("@UserName", RcCode.fnGetComboTextValue(cboUserNameDaily)),
                                            New SqlClient.SqlParameter("@MemberGroupKey", cboMemberGroupDaily.fnGetSelectedKey),
                                            New SqlClient.SqlParameter("@GroupKey", GroupWork),
                                            New SqlClient.SqlParameter("@ProductKey", ProductWork),
                                            New SqlClient.SqlParameter("@StartDate", dtpPayDaily.fnGetStartDate),
                                            New SqlClient.SqlParameter("@EndDate", dtpPayDaily.fnGetEndDate)
                                            )

            ' BeginInit and the EndInit in Finally bracket the rebuild; all five series are
            ' emptied first so points from the last run do not remain.
            chartPaymentDaily.BeginInit()
            chartPaymentDaily.Series("Series1").Points.Clear()
            chartPaymentDaily.Series("Series2").Points.Clear()
            chartPaymentDaily.Series("Series3").Points.Clear()
            chartPaymentDaily.Series("Series4").Points.Clear()
            chartPaymentDaily.Series("Series5").Points.Clear()

            ' DayArray has slots 0 to 31 indexed by TimeHour for ChartDiv 0 rows; a TimeHour above
            ' 31 throws and ends the loop through the Catch.
            Dim DayArray As Integer() = New Integer(32 - 1) {}

            Dim HourChk As String = ""
            Dim TotalACount As Integer = 0
            Dim TotalBCount As Integer = 0
            Dim TotalAvg As String = ""
            Dim TotalMax As Integer = 0


            Dim TotalAmount As Integer = 0
            Dim TotalACountPrice As Integer = 0
            Dim PayAvg As Integer = 0


            If dt.Rows.Count > 0 Then
                For Each dw As DataRow In dt.Rows
                    intWork += 1
                    intWorkRate = intWork / dt.Rows.Count * 100
                    If intWork = dt.Rows.Count Or Math.Floor(intWorkRate) <> ProgressBar1.Value Then
                        BackgroundWorker1.ReportProgress(intWorkRate)
                    End If
                    ' Builds the X label from TimeHour with a Korean unit suffix for day, month or
                    ' hour; in weekday mode values 1 to 7 map to the weekday names Sunday through
                    ' Saturday, and any other value keeps the previous row's label.
                    Select Case cboStatusDiv.fnGetSelectedKey
                        Case 0
                            HourChk = dw("TimeHour") & "일"
                        Case 1
                            HourChk = dw("TimeHour") & "월"
                        Case 2
                            HourChk = dw("TimeHour") & "시"
                        Case 3
                            Select Case dw("TimeHour")
                                Case 1
                                    HourChk = "일"
                                Case 2
                                    HourChk = "월"
                                Case 3
                                    HourChk = "화"
                                Case 4
                                    HourChk = "수"
                                Case 5
                                    HourChk = "목"
                                Case 6
                                    HourChk = "금"
                                Case 7
                                    HourChk = "토"
                            End Select
                    End Select

                    ' ChartDiv splits rows into series: 0 is counts feeding the count totals and
                    ' Series1, 1 is amounts feeding the amount totals and Series2, 2 and 3 only
                    ' feed Series3 and Series4; each series is drawn only when its check box is
                    ' ticked.
                    Select Case dw("ChartDiv")
                        Case 0
                            DayArray(dw("TimeHour")) = dw("PayInfo")
                            ' Only buckets with a positive count are counted in TotalBCount, so
                            ' empty buckets do not lower the average.
                            If dw("PayInfo") > 0 Then
                                TotalMax = Math.Max(TotalMax, dw("PayInfo"))
                                TotalACount += dw("PayInfo")
                                TotalBCount = TotalBCount + 1
                            End If

                            If chkStatusAll.Checked = True Then
                                chartPaymentDaily.Series("Series1").Points.AddXY(HourChk, dw("PayInfo"))
                            End If
                        Case 1
                            TotalACountPrice += dw("PayInfo")
                            TotalAmount = TotalAmount + 1
                            If chkStatusA.Checked = True Then
                                chartPaymentDaily.Series("Series2").Points.AddXY(HourChk, dw("PayInfo"))
                            End If
                        Case 2
                            If chkStatusB.Checked = True Then
                                chartPaymentDaily.Series("Series3").Points.AddXY(HourChk, dw("PayInfo"))
                            End If
                        Case 3
                            If chkStatusC.Checked = True Then
                                chartPaymentDaily.Series("Series4").Points.AddXY(HourChk, dw("PayInfo"))
                            End If
                    End Select


                Next
            End If

            txtStatusDailyA.Text = RcUserLib.fnFormatComma(TotalACount) & "건"
            txtStatusDailyC.Text = RcUserLib.fnFormatComma(TotalMax) & "건"

            If TotalBCount > 0 Then
                ' Average count per non-empty bucket, rounded to one decimal, e.g. counts 4, 0 and
                ' 6 give 10 / 2 = 5.
                TotalAvg = Math.Round(TotalACount / TotalBCount, 1)
                txtStatusDailyB.Text = TotalAvg & "건"
            Else
                ' With no non-empty bucket a dash is shown instead of dividing by zero.
                txtStatusDailyB.Text = "-"
            End If


            If TotalAmount > 0 Then

                ' PayAvg is an Integer, so the rounded average is stored as a whole number, e.g.
                ' amounts 100, 150 and 200 give 450 / 3 = 150; the text boxes show the values in
                ' thousands of won.
                PayAvg = Math.Round(TotalACountPrice / TotalAmount, 1)
                txtStatusDailyA2.Text = RcUserLib.fnFormatComma(TotalACountPrice) & "천원"
                txtStatusDailyB2.Text = RcUserLib.fnFormatComma(PayAvg) & "천원"


                ' Series5 gets PayAvg once per amount row with AddY, so it is indexed like the
                ' Series2 points and draws a flat average line across them.
                For i As Integer = 0 To TotalAmount - 1
                    chartPaymentDaily.Series("Series5").Points.AddY(PayAvg)
                Next

            End If


            ' A second query replaces dt with the visit rate for the same date range; it runs only
            ' if the first part finished without an exception.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_PAYMENT_SELECT_STATUS_RATE",
                                            New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                            New SqlClient.SqlParameter("@ShopKey", VARS_SHOP_KEY),
                                            New SqlClient.SqlParameter("@StartDate", dtpPayDaily.fnGetStartDate),
                                            New SqlClient.SqlParameter("@EndDate", dtpPayDaily.fnGetEndDate)
                                            )
            If dt.Rows.Count > 0 Then
                ' When several rows come back, the text box ends up showing the last row's
                ' VisitRate.
                For Each dw As DataRow In dt.Rows
                    txtStatusDailyD.Text = dw("VisitRate").ToString & "%"
                Next

            Else
                txtStatusDailyD.Text = "-"
            End If


        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            chartPaymentDaily.EndInit()
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Loads one year of monthly prices per product for the chosen product group into
    ''' lvPayGraphProduct, checking the first six products for the chart and appending a yellow
    ''' total row.
    ''' </summary>
    Private Sub UpdateList_ProductGraph()
        Try
            Me.Cursor = Cursors.WaitCursor


            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_PAYMENT_SELECT_GRAPH_PRODUCT",
                                            New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                            New SqlClient.SqlParameter("@ShopKey", VARS_SHOP_KEY),
                                            New SqlClient.SqlParameter("@ProductGroupKey", cboProductGroup.fnGetSelectedKey),
                                             New SqlClient.SqlParameter("@PayYear", CDate(dtpPayGraphProduct.fnGetStartDate).Year)
                                            )


            ' TotalPrice holds 12 monthly column totals, index 0 for month 1, summed across all
            ' product rows.
            Dim TotalPrice(12 - 1) As Long
            Dim TotalYear As Long = 0
            Dim work As Integer = 0
            lvPayGraphProduct.BeginUpdate()
            lvPayGraphProduct.Items.Clear()
            If dt.Rows.Count > 0 Then
                For Each dw As DataRow In dt.Rows
                    intWork += 1
                    intWorkRate = intWork / dt.Rows.Count * 100
                    If intWork = dt.Rows.Count Or Math.Floor(intWorkRate) <> ProgressBar1.Value Then
                        BackgroundWorker1.ReportProgress(intWorkRate)
                    End If
                    With lvPayGraphProduct.Items.Add("", 0)
                        .UseItemStyleForSubItems = False
                        ' The Tag wraps the whole DataRow in an RcCode, and
                        ' UpdateList_ProductGraph_Chart reads ProductKey, ProductName and Price1
                        ' to Price12 back from it.
                        .Tag = New RcCode("", dw)
                        .Text = dw("ProductName").ToString

                        '최대 6개까지만 체크해서 그래프에 표시

                        If lvPayGraphProduct.CheckedItems.Count < 6 Then
                            ' CheckedItems grows as each new item is checked, so only the first
                            ' six products start checked and later ones start unchecked.
                            .Checked = True
                        End If

                        ' Price1 to Price12 columns become twelve subitems; zero or negative
                        ' months are shown in silver.
                        For work = 1 To 12

                            If dw("Price" & work) > 0 Then
                                .SubItems.Add(RcUserLib.fnFormatComma(dw("Price" & work).ToString))
                            Else
                                .SubItems.Add(RcUserLib.fnFormatComma(dw("Price" & work).ToString)).ForeColor = Color.Silver
                            End If
                            TotalPrice(work - 1) += dw("Price" & work)
                        Next


                        ' The year total is added in OrangeRed, then a unit column for thousands
                        ' of won.
                        .SubItems.Add(RcUserLib.fnFormatComma(dw("PriceYear").ToString)).ForeColor = Color.OrangeRed
                        .SubItems.Add("천원")

                        TotalYear += dw("PriceYear")

                    End With

                Next

                ' The total row is added only when rows exist; image index 3 marks it so the chart
                ' builder skips it, and its Tag is an RcCode without a row.
                With lvPayGraphProduct.Items.Add("", 3)
                    .UseItemStyleForSubItems = False
                    .Tag = New RcCode("")
                    .Text = "합계"
                    .BackColor = Color.LightYellow

                    For work = 1 To 12
                        .SubItems.Add(RcUserLib.fnFormatComma(TotalPrice(work - 1).ToString)).BackColor = Color.LightYellow
                    Next
                    ' This overload sets OrangeRed text on a LightYellow background in one call,
                    ' keeping the row's font.
                    .SubItems.Add(RcUserLib.fnFormatComma(TotalYear.ToString), Color.OrangeRed, Color.LightYellow, .Font)
                    .SubItems.Add("천원")
                End With

            End If



        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            lvPayGraphProduct.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try
    End Sub
    ''' <summary>
    ''' Rebuilds chartProduct with one series per checked product row, each holding twelve monthly
    ''' points from the row kept in the item's Tag.
    ''' </summary>
    Private Sub UpdateList_ProductGraph_Chart()

        Dim dr As DataRow
        Dim Work As Integer = 0
        Try
            Me.Cursor = Cursors.WaitCursor
            chartProduct.BeginInit()
            ' All series are removed first, so the Else branch below only runs when two checked
            ' items share a ProductKey, and then the later item replaces the earlier item's
            ' points.
            chartProduct.Series.Clear()

            Work = 0
            For Each lvItem As ListViewItem In lvPayGraphProduct.CheckedItems
                ' The total row is skipped by its image index 3 because its Tag holds no data row.
                If lvItem.Checked = True And lvItem.ImageIndex <> 3 Then
                    dr = RcCode.fnCtype(lvItem.Tag).fnCodeRow
                    If chartProduct.Series.FindByName("S" & dr("ProductKey").ToString) Is Nothing Then
                        ' Series are named "S" plus ProductKey so a product can be found again by
                        ' name; the legend shows the product name.
                        Dim cp As DataVisualization.Charting.Series = chartProduct.Series.Add("S" & dr("ProductKey").ToString)
                        cp.LegendText = dr("ProductName").ToString
                        cp.LabelFormat = "#,###"
                        cp.ChartArea = chartProduct.ChartAreas(0).Name
                        cp.ChartType = DataVisualization.Charting.SeriesChartType.StackedColumn
                        cp.BorderWidth = 2
                        cp.MarkerSize = 9
                        cp.MarkerStyle = DataVisualization.Charting.MarkerStyle.Circle
                    Else
                        chartProduct.Series("S" & dr("ProductKey").ToString).Points.Clear()
                    End If

                    ' The chart type chosen in cboChartDivProduct overrides the StackedColumn
                    ' default: 0 spline, 1 stacked column, 2 line; any other key keeps the
                    ' existing type.
                    Select Case cboChartDivProduct.fnGetSelectedKey
                        Case 0
                            chartProduct.Series("S" & dr("ProductKey").ToString).ChartType = DataVisualization.Charting.SeriesChartType.Spline
                        Case 1
                            chartProduct.Series("S" & dr("ProductKey").ToString).ChartType = DataVisualization.Charting.SeriesChartType.StackedColumn
                        Case 2
                            chartProduct.Series("S" & dr("ProductKey").ToString).ChartType = DataVisualization.Charting.SeriesChartType.Line
                    End Select
                    ' X labels are the month number with the Korean month suffix; each Price
                    ' column is converted with CInt, so a null value throws and the Catch reports
                    ' it.
                    For Work = 1 To 12
                        chartProduct.Series("S" & dr("ProductKey")).Points.AddXY(Work & "월", CInt(dr("Price" & Work)))
                    Next
                End If
            Next
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally

            chartProduct.EndInit()
            Me.Cursor = Cursors.Default
        End Try
    End Sub



End Class
