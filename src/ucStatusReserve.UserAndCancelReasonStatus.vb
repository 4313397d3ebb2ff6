' Draws two statistics charts for the reservation status control and connects its buttons, date
' pickers, combos and checkboxes to a refresh. UpdateList_ReserveUser runs one stored procedure
' for a chosen year, sorts the rows into twelve monthly slots for each of up to five selected
' users, and plots them. UpdateList_CancelReason plots one point per cancel reason over a date
' range. Both store the query result in the shared dt field, wrap chart changes in
' BeginInit/EndInit, and restore the cursor in Finally. Every handler in the events region calls
' update_list, while cboChartDivDaily only changes how the daily chart is drawn.
Imports RiverControl.RcCode
Partial Public Class ucStatusReserve
    Inherits RenriLia.uc00UserControl

#Region " GRID LIST "

    ''' <summary>
    ''' Fills chartStatusUser with monthly SumAddCount totals for the users picked in
    ''' cboReserveUser1 to 5. Each combo maps to a fixed series of the same number, for example
    ''' combo 3 to Series3. The method reports progress through BackgroundWorker1 while it builds
    ''' the points.
    ''' </summary>
    Private Sub UpdateList_ReserveUser()
        Try

            Cursor = Cursors.WaitCursor
            ' Only the year of the picker's start date is passed, so the query covers a whole
            ' registration year no matter which day is picked. The result overwrites the shared dt
            ' field.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, _
                                            "CS_MEMBER_RESERVE_SELECT_STATUS_USER", New SqlClient.SqlParameter() _
                                            {New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY), _
                                             New SqlClient.SqlParameter("@ShopKey", VARS_SHOP_KEY), _
                                             New SqlClient.SqlParameter("@AllMemberTF", VARS_ALL_MEMBER_TF), _
                                             New SqlClient.SqlParameter("@AllGroupTF", VARS_ALL_GROUP_TF), _
                                             New SqlClient.SqlParameter("@LoginUserKey", VARS_LOGIN_LOGINUSER_KEY), _
                                             New SqlClient.SqlParameter("@UserName1", cboReserveUser1.fnGetSelectedText), _
                                             New SqlClient.SqlParameter("@UserName2", cboReserveUser2.fnGetSelectedText), _
                                             New SqlClient.SqlParameter("@UserName3", cboReserveUser3.fnGetSelectedText), _
                                             New SqlClient.SqlParameter("@UserName4", cboReserveUser4.fnGetSelectedText), _
                                             New SqlClient.SqlParameter("@UserName5", cboReserveUser5.fnGetSelectedText), _
                                             New SqlClient.SqlParameter("@RegYear", CDate(dtpReserveUser.fnGetStartDate).Year)})

            chartStatusUser.BeginInit()
            ' All five series are cleared first so that points from an earlier refresh do not pile
            ' up under the new ones.
            chartStatusUser.Series("Series1").Points.Clear()
            chartStatusUser.Series("Series2").Points.Clear()
            chartStatusUser.Series("Series3").Points.Clear()
            chartStatusUser.Series("Series4").Points.Clear()
            chartStatusUser.Series("Series5").Points.Clear()

            ' An empty combo still gives its series a legend entry, using the fixed placeholder
            ' text, but that series gets no points further down.
            If fnGetComboTextValue(cboReserveUser1).Length > 0 Then
                chartStatusUser.Series("Series1").LegendText = fnGetComboTextValue(cboReserveUser1)
            Else
                chartStatusUser.Series("Series1").LegendText = "미선택"
            End If
            If fnGetComboTextValue(cboReserveUser2).Length > 0 Then
                chartStatusUser.Series("Series2").LegendText = fnGetComboTextValue(cboReserveUser2)
            Else
                chartStatusUser.Series("Series2").LegendText = "미선택"
            End If
            If fnGetComboTextValue(cboReserveUser3).Length > 0 Then
                chartStatusUser.Series("Series3").LegendText = fnGetComboTextValue(cboReserveUser3)
            Else
                chartStatusUser.Series("Series3").LegendText = "미선택"
            End If
            If fnGetComboTextValue(cboReserveUser4).Length > 0 Then
                chartStatusUser.Series("Series4").LegendText = fnGetComboTextValue(cboReserveUser4)
            Else
                chartStatusUser.Series("Series4").LegendText = "미선택"
            End If
            If fnGetComboTextValue(cboReserveUser5).Length > 0 Then
                chartStatusUser.Series("Series5").LegendText = fnGetComboTextValue(cboReserveUser5)
            Else
                chartStatusUser.Series("Series5").LegendText = "미선택"
            End If
            ' Each array holds twelve slots, index 0 for month 1 through index 11 for month 12. A
            ' month with no matching row keeps the default value of 0, so it plots as zero rather
            ' than being skipped.
            Dim intUser1(11) As Integer
            Dim intUser2(11) As Integer
            Dim intUser3(11) As Integer
            Dim intUser4(11) As Integer
            Dim intUser5(11) As Integer
            If dt.Rows.Count > 0 Then
                For Each rowData As DataRow In dt.Rows
                    ' A row is matched against all five combos separately, so if the same name is
                    ' picked twice, both series get the same values. Rows whose name matches no
                    ' combo are ignored.
                    If rowData("ReserveUserName") = fnGetComboTextValue(cboReserveUser1) Then
                        ' RegMonth 3 goes into index 2. If two rows share a user and month, the
                        ' later row replaces the earlier one rather than adding to it. A RegMonth
                        ' outside 1 to 12 raises an exception that the Catch block reports.
                        intUser1(CInt(rowData("RegMonth")) - 1) = CInt(rowData("SumAddCount"))
                    End If
                    If rowData("ReserveUserName") = fnGetComboTextValue(cboReserveUser2) Then
                        intUser2(CInt(rowData("RegMonth")) - 1) = CInt(rowData("SumAddCount"))
                    End If
                    If rowData("ReserveUserName") = fnGetComboTextValue(cboReserveUser3) Then
                        intUser3(CInt(rowData("RegMonth")) - 1) = CInt(rowData("SumAddCount"))
                    End If
                    If rowData("ReserveUserName") = fnGetComboTextValue(cboReserveUser4) Then
                        intUser4(CInt(rowData("RegMonth")) - 1) = CInt(rowData("SumAddCount"))
                    End If
                    If rowData("ReserveUserName") = fnGetComboTextValue(cboReserveUser5) Then
                        intUser5(CInt(rowData("RegMonth")) - 1) = CInt(rowData("SumAddCount"))
                    End If

                Next
            End If
            For usercount As Integer = 1 To 12
                ' VB's / operator divides in floating point, so month 1 reports Floor(8.33) = 8,
                ' month 6 reports 50, and month 12 reports 100.
                BackgroundWorker1.ReportProgress(Math.Floor((usercount / 12) * 100))


                ' Points are added only for series whose combo has a value, so each plotted series
                ' always gets exactly twelve points.
                If fnGetComboTextValue(cboReserveUser1).Length > 0 Then
                    ' The X value is the month number followed by the month suffix, for example 5
                    ' becomes the label for month 5. The Y value comes from the matching array
                    ' slot.
                    chartStatusUser.Series("Series1").Points.AddXY(usercount.ToString & "월", intUser1(usercount - 1))
                End If
                If fnGetComboTextValue(cboReserveUser2).Length > 0 Then
                    chartStatusUser.Series("Series2").Points.AddXY(usercount.ToString & "월", intUser2(usercount - 1))
                End If
                If fnGetComboTextValue(cboReserveUser3).Length > 0 Then
                    chartStatusUser.Series("Series3").Points.AddXY(usercount.ToString & "월", intUser3(usercount - 1))
                End If
                If fnGetComboTextValue(cboReserveUser4).Length > 0 Then
                    chartStatusUser.Series("Series4").Points.AddXY(usercount.ToString & "월", intUser4(usercount - 1))
                End If
                If fnGetComboTextValue(cboReserveUser5).Length > 0 Then
                    chartStatusUser.Series("Series5").Points.AddXY(usercount.ToString & "월", intUser5(usercount - 1))
                End If

            Next

        Catch ex As Exception
            ' Any failure, whether in the query, the bucketing or the plotting, is reported under
            ' the control's Text. The chart may then show only the points added before the error.
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            ' EndInit and the cursor reset sit in Finally so the chart and the cursor are restored
            ' even after an exception.
            chartStatusUser.EndInit()
            Cursor = Cursors.Default
        End Try

    End Sub
    ''' <summary>
    ''' Shows the count for each cancel reason as one series. It is filtered by reservation type,
    ''' room, user name and the start and end dates of dtpCancelReason.
    ''' </summary>
    Private Sub UpdateList_CancelReason()
        Try
            Cursor = Cursors.WaitCursor
            ' Unlike the user chart, this query takes the full start and end dates instead of just
            ' a year. The type and room filters are sent as selected keys, and the user filter as
            ' the combo's text value.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, _
                                            "CS_MEMBER_RESERVE_SELECT_STATUS_CANCELREASON", New SqlClient.SqlParameter() _
                                            {New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY), _
                                             New SqlClient.SqlParameter("@ShopKey", VARS_SHOP_KEY), _
                                             New SqlClient.SqlParameter("@AllMemberTF", VARS_ALL_MEMBER_TF), _
                                             New SqlClient.SqlParameter("@AllGroupTF", VARS_ALL_GROUP_TF), _
                                             New SqlClient.SqlParameter("@LoginUserKey", VARS_LOGIN_LOGINUSER_KEY), _
                                             New SqlClient.SqlParameter("@ReserveTypeKey", cboReserveTypeCancel.fnGetSelectedKey), _
                                             New SqlClient.SqlParameter("@ReserveRoomKey", cboReserveRoomCancel.fnGetSelectedKey), _
                                             New SqlClient.SqlParameter("@ReserveUserName", fnGetComboTextValue(cboReserveUserNameCancel)), _
                                             New SqlClient.SqlParameter("@StartDate", dtpCancelReason.fnGetStartDate), _
                                             New SqlClient.SqlParameter("@EndDate", dtpCancelReason.fnGetEndDate)})
            chartStatusCancel.BeginInit()
            chartStatusCancel.Series("Series1").Points.Clear()
            If dt.Rows.Count > 0 Then
                For Each rowData As DataRow In dt.Rows
                    ' Points follow the order of the rows returned, with CancelReasonText as the
                    ' label. If the query returns no rows, the chart is simply left empty after
                    ' the Clear.
                    chartStatusCancel.Series("Series1").Points.AddXY(rowData("CancelReasonText"), rowData("CancelReasonCount"))
                Next
            End If

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            chartStatusCancel.EndInit()
            Cursor = Cursors.Default
        End Try

    End Sub

#End Region

#Region " CONTROLS EVENTS "


    Private Sub btnDailyRefresh_Click(sender As Object, e As EventArgs) Handles btnDailyRefresh.Click
        ' update_list decides which chart to rebuild, so every refresh and search button in this
        ' region uses that single entry point.
        Call update_list()
    End Sub
    Private Sub cboStatusDiv_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboStatusDiv.SelectedIndexChanged
        ' Keys 2 and 3 both switch to day view, and any other key leaves the view mode unchanged.
        ' The list is refreshed after every selection change, without checking
        ' FORM_LOAD_COMPLETE_TF.
        Select Case cboStatusDiv.fnGetSelectedKey
            Case 0
                dtpBookingDaily.fnSetViewMode = RiverControl.rcDateTermSearch.ViewMode.Months
            Case 1
                dtpBookingDaily.fnSetViewMode = RiverControl.rcDateTermSearch.ViewMode.Years
            Case 2
                dtpBookingDaily.fnSetViewMode = RiverControl.rcDateTermSearch.ViewMode.Days
            Case 3
                dtpBookingDaily.fnSetViewMode = RiverControl.rcDateTermSearch.ViewMode.Days
        End Select
        Call update_list()
    End Sub

    Private Sub dtpBookingDaily_DateValueChanged(sender As Object, e As EventArgs) Handles dtpBookingDaily.DateValueChanged
        ' The check on FORM_LOAD_COMPLETE_TF stops date changes made while the form is still
        ' loading from starting a refresh.
        If FORM_LOAD_COMPLETE_TF = True Then
            update_list()
        End If
    End Sub
    Private Sub btnSearchDaily_Click(sender As Object, e As EventArgs) Handles btnSearchDaily.Click
        Call update_list()
    End Sub
    Private Sub chkStatusAll_CheckedChanged() Handles chkStatusAll.CheckedChanged
        ' All six status checkboxes use the same guard, so toggles made during loading do not
        ' trigger a query.
        If FORM_LOAD_COMPLETE_TF = True Then
            update_list()
        End If
    End Sub
    Private Sub chkStatusA_CheckedChanged() Handles chkStatusA.CheckedChanged
        If FORM_LOAD_COMPLETE_TF = True Then
            update_list()
        End If
    End Sub
    Private Sub chkStatusD_CheckedChanged() Handles chkStatusD.CheckedChanged
        If FORM_LOAD_COMPLETE_TF = True Then
            update_list()
        End If
    End Sub
    Private Sub chkStatusX_CheckedChanged() Handles chkStatusX.CheckedChanged
        If FORM_LOAD_COMPLETE_TF = True Then
            update_list()
        End If
    End Sub
    Private Sub chkStatusDRate_CheckedChanged() Handles chkStatusDRate.CheckedChanged
        If FORM_LOAD_COMPLETE_TF = True Then
            update_list()
        End If
    End Sub
    Private Sub chkStatusXRate_CheckedChanged() Handles chkStatusXRate.CheckedChanged
        If FORM_LOAD_COMPLETE_TF = True Then
            update_list()
        End If
    End Sub

    Private Sub btnReserveTypeRefresh_Click(sender As Object, e As EventArgs) Handles btnReserveTypeRefresh.Click
        Call update_list()
    End Sub
    Private Sub dtpReserveType_DateValueChanged(sender As Object, e As EventArgs) Handles dtpReserveType.DateValueChanged
        ' The date pickers for type, room, user and cancel reason refresh without checking the
        ' load flag, so any date change on them, including one made during loading, calls
        ' update_list.
        Call update_list()
    End Sub
    Private Sub btnReserveRoomRefresh_Click(sender As Object, e As EventArgs) Handles btnReserveRoomRefresh.Click
        Call update_list()
    End Sub
    Private Sub dtpReserveRoom_DateValueChanged(sender As Object, e As EventArgs) Handles dtpReserveRoom.DateValueChanged
        Call update_list()
    End Sub
    Private Sub btnReserveUserRefresh_Click(sender As Object, e As EventArgs) Handles btnReserveUserRefresh.Click
        Call update_list()
    End Sub
    Private Sub dtpReserveUser_DateValueChanged(sender As Object, e As EventArgs) Handles dtpReserveUser.DateValueChanged
        Call update_list()
    End Sub

    Private Sub btnCancelReasonRefresh_Click(sender As Object, e As EventArgs) Handles btnCancelReasonRefresh.Click
        Call update_list()
    End Sub
    Private Sub dtpCancelReason_DateValueChanged(sender As Object, e As EventArgs) Handles dtpCancelReason.DateValueChanged
        Call update_list()
    End Sub
    Private Sub btnSearchCancel_Click(sender As Object, e As EventArgs) Handles btnSearchCancel.Click
        Call update_list()
    End Sub

#End Region

    ''' <summary>
    ''' Changes only the chart type of all six daily series and does not call update_list. The
    ''' existing points stay in place and are drawn in the new style.
    ''' </summary>
    Private Sub cboChartDivDaily_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboChartDivDaily.SelectedIndexChanged
        ' Key 0 selects Spline and key 1 selects Column. Any other key, including an unexpected
        ' one, falls through to Line.
        If cboChartDivDaily.fnGetSelectedKey = 0 Then
            chartReserveDaily.Series("Series1").ChartType = DataVisualization.Charting.SeriesChartType.Spline
            chartReserveDaily.Series("Series2").ChartType = DataVisualization.Charting.SeriesChartType.Spline
            chartReserveDaily.Series("Series3").ChartType = DataVisualization.Charting.SeriesChartType.Spline
            chartReserveDaily.Series("Series4").ChartType = DataVisualization.Charting.SeriesChartType.Spline
            chartReserveDaily.Series("Series5").ChartType = DataVisualization.Charting.SeriesChartType.Spline
            chartReserveDaily.Series("Series6").ChartType = DataVisualization.Charting.SeriesChartType.Spline
        ElseIf cboChartDivDaily.fnGetSelectedKey = 1 Then
            chartReserveDaily.Series("Series1").ChartType = DataVisualization.Charting.SeriesChartType.Column
            chartReserveDaily.Series("Series2").ChartType = DataVisualization.Charting.SeriesChartType.Column
            chartReserveDaily.Series("Series3").ChartType = DataVisualization.Charting.SeriesChartType.Column
            chartReserveDaily.Series("Series4").ChartType = DataVisualization.Charting.SeriesChartType.Column
            chartReserveDaily.Series("Series5").ChartType = DataVisualization.Charting.SeriesChartType.Column
            chartReserveDaily.Series("Series6").ChartType = DataVisualization.Charting.SeriesChartType.Column
        Else
            chartReserveDaily.Series("Series1").ChartType = DataVisualization.Charting.SeriesChartType.Line
            chartReserveDaily.Series("Series2").ChartType = DataVisualization.Charting.SeriesChartType.Line
            chartReserveDaily.Series("Series3").ChartType = DataVisualization.Charting.SeriesChartType.Line
            chartReserveDaily.Series("Series4").ChartType = DataVisualization.Charting.SeriesChartType.Line
            chartReserveDaily.Series("Series5").ChartType = DataVisualization.Charting.SeriesChartType.Line
            chartReserveDaily.Series("Series6").ChartType = DataVisualization.Charting.SeriesChartType.Line
        End If
    End Sub


End Class
