' Fills three reservation-status charts on this user control from stored-procedure results. One is
' a per-period chart with summary text boxes; the other two are year-long monthly charts comparing
' up to five chosen reservation types or up to five chosen rooms. Each method runs a query through
' DBCONN with the login user, the shop and the current filter controls, clears its chart's series
' between BeginInit and EndInit, turns the rows into chart points, and reports progress through
' BackgroundWorker1. All three assign the same dt table, and UpdateList_Daily overwrites it a
' second time, so dt only ever holds the most recent query's rows. Errors go to
' FUNC_COMMON.fnErrorReport, and each Finally block ends chart init and restores the default
' cursor.
Imports System.ComponentModel
Imports System.Windows.Forms.DataVisualization.Charting

Partial Public Class ucStatusReserve
    Inherits uc00UserControl

    ''' <summary>
    ''' Builds the period chart and the four summary text boxes. Rows carry a TimeHour bucket, a
    ''' ChartDiv category and a BookingCount; ChartDiv 0 rows supply the totals that the rate series
    ''' of categories 2 and 3 divide by.
    ''' </summary>
    Private Sub UpdateList_Daily()
        ' Holds the ChartDiv 0 booking count for each TimeHour bucket (slots 0 to 31), which later
        ' serves as the denominator of the Series5 and Series6 rates.
        Dim intDayCount(31) As Integer

        Try
            Me.Cursor = Cursors.WaitCursor

            Dim strProcName As String = ""

            ' The status-division key picks both the procedure and, further down, the axis label:
            ' 0 is per day, 1 per month, 2 per hour and 3 per weekday. Only keys 0 through 3 map
            ' to a procedure name.
            Select Case cboStatusDiv.fnGetSelectedKey
                Case 0
                    strProcName = "CS_MEMBER_RESERVE_SELECT_STATUS_DAY"

                Case 1
                    strProcName = "CS_MEMBER_RESERVE_SELECT_STATUS_MONTHLY"

                Case 2
                    strProcName = "CS_MEMBER_RESERVE_SELECT_STATUS_HOUR"

                Case 3
                    strProcName = "CS_MEMBER_RESERVE_SELECT_STATUS_WEEKLY"
            End Select


            ' The same date range from dtpBookingDaily is sent here and again to the visit-rate
            ' query below, so both results describe the same period.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, strProcName, New SqlClient.SqlParameter() {
                                             New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                             New SqlClient.SqlParameter("@ShopKey", VARS.VARS_SHOP_KEY),
                                             New SqlClient.SqlParameter("@ReserveTypeKey", cboReserveType.fnGetSelectedKey),
                                             New SqlClient.SqlParameter("@ReserveRoomKey", cboReserveRoom.fnGetSelectedKey),
                                             New SqlClient.SqlParameter("@ReserveUserName", RiverControl.RcCode.fnGetComboTextValue(cboReserveUserName)),
                                             New SqlClient.SqlParameter("@StartDate", Me.dtpBookingDaily.fnGetStartDate),
                                             New SqlClient.SqlParameter("@EndDate", Me.dtpBookingDaily.fnGetEndDate)})


            ' Series are cleared before being refilled, so a new query replaces the points instead
            ' of appending to them; EndInit is paired with this call in the Finally block.
            chartReserveDaily.BeginInit()
            chartReserveDaily.Series("Series1").Points.Clear()
            chartReserveDaily.Series("Series2").Points.Clear()
            chartReserveDaily.Series("Series3").Points.Clear()
            chartReserveDaily.Series("Series4").Points.Clear()
            chartReserveDaily.Series("Series5").Points.Clear()
            chartReserveDaily.Series("Series6").Points.Clear()

            Dim strDayText As String = ""

            Dim intAverageTotalSum As Integer = 0
            Dim intAverageCount As Integer = 0
            Dim strAverage As String = ""

            Dim intDayCountMAX As Integer = 0


            ' With no rows the loop is skipped, the series stay empty, and the totals below show
            ' 0, 0 and "-".
            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    ' intWork counts processed rows, and intWork divided by the row count gives a
                    ' percentage; for example, row 3 of 8 gives 37.5.
                    intWork += 1

                    intWorkRate = CType((intWork / dt.Rows.Count * 100), Single)

                    ' Progress is reported only when the whole percent differs from the bar's
                    ' current value, or on the last row, which keeps ReportProgress calls to at
                    ' most about one per percent.
                    If intWork = dt.Rows.Count Or Math.Floor(intWorkRate) <> Me.ProgressBar1.Value Then
                        BackgroundWorker1.ReportProgress(intWorkRate)
                    End If



                    ' The axis label is the TimeHour number plus a unit suffix for day, month or
                    ' hour; in weekly mode, values 1 through 7 map to Sunday through Saturday. A
                    ' value with no matching case keeps the label from the previous row.
                    Select Case cboStatusDiv.fnGetSelectedKey
                        Case 0
                            strDayText = dr("TimeHour") & "일"

                        Case 1
                            strDayText = dr("TimeHour") & "월"

                        Case 2
                            strDayText = dr("TimeHour") & "시"

                        Case 3
                            Select Case CInt(dr("TimeHour"))
                                Case 1
                                    strDayText = "일"

                                Case 2
                                    strDayText = "월"

                                Case 3
                                    strDayText = "화"

                                Case 4
                                    strDayText = "수"

                                Case 5
                                    strDayText = "목"

                                Case 6
                                    strDayText = "금"

                                Case 7
                                    strDayText = "토"

                            End Select
                    End Select


                    ' Each ChartDiv value feeds its own series and only when its checkbox is
                    ' ticked. The statistics under case 0 are gathered whether or not chkStatusAll
                    ' is checked.
                    Select Case CInt(dr("ChartDiv"))
                        Case 0
                            ' The total is stored before any ratio is taken. A rate for a bucket
                            ' is non-zero only if that bucket's ChartDiv 0 row appears earlier in
                            ' the result than its ChartDiv 2 or 3 row.
                            intDayCount(dr("TimeHour")) = dr("BookingCount")

                            ' Only buckets with bookings count toward the maximum and the average.
                            ' For example, totals 4, 0 and 6 give a maximum of 6, a sum of 10 and
                            ' a count of 2.
                            If CInt(dr("BookingCount")) > 0 Then
                                intDayCountMAX = Math.Max(intDayCountMAX, CInt(dr("BookingCount")))
                                intAverageTotalSum += dr("BookingCount")
                                '평균
                                intAverageCount += 1
                            End If

                            If chkStatusAll.Checked = True Then
                                chartReserveDaily.Series("Series1").Points.AddXY(strDayText, dr("BookingCount"))
                            End If

                        Case 1
                            If chkStatusA.Checked = True Then
                                chartReserveDaily.Series("Series2").Points.AddXY(strDayText, dr("BookingCount"))
                            End If

                        Case 2
                            If chkStatusD.Checked = True Then
                                chartReserveDaily.Series("Series3").Points.AddXY(strDayText, dr("BookingCount"))
                            End If

                            If chkStatusDRate.Checked = True Then
                                If intDayCount(dr("TimeHour")) > 0 Then
                                    ' The percentage is kept to one decimal by scaling by 1000,
                                    ' rounding to an integer and dividing by 10; for example, 3 of
                                    ' 8 gives 375 and then 37.5. Rounding goes through CType to
                                    ' Integer, so 2 of 3 gives 666.67, then 667, then 66.7.
                                    chartReserveDaily.Series("Series5").Points.AddXY(strDayText, CType(dr("BookingCount") / intDayCount(dr("TimeHour")) * 1000, Integer) / 10)
                                Else
                                    ' A bucket with no stored total still gets a point at 0, so
                                    ' the rate series keeps one point per row of its category.
                                    chartReserveDaily.Series("Series5").Points.AddXY(strDayText, 0)
                                End If
                            End If

                        Case 3
                            If chkStatusX.Checked = True Then
                                chartReserveDaily.Series("Series4").Points.AddXY(strDayText, dr("BookingCount"))
                            End If

                            ' Series6 computes the same one-decimal percentage for ChartDiv 3
                            ' against the same per-bucket totals.
                            If chkStatusXRate.Checked = True Then
                                If intDayCount(dr("TimeHour")) > 0 Then
                                    chartReserveDaily.Series("Series6").Points.AddXY(strDayText, CType(dr("BookingCount") / intDayCount(dr("TimeHour")) * 1000, Integer) / 10)
                                Else
                                    chartReserveDaily.Series("Series6").Points.AddXY(strDayText, 0)
                                End If
                            End If

                    End Select
                Next
            End If

            ' Box A shows the summed totals and box C the largest single bucket, both
            ' comma-formatted with a count suffix.
            txtStatusDailyA.Text = RiverControl.RcUserLib.fnFormatComma(intAverageTotalSum) & "건"
            txtStatusDailyC.Text = RiverControl.RcUserLib.fnFormatComma(intDayCountMAX) & "건"
            '예약건수
            If intAverageCount > 0 Then
                ' Math.Round to one decimal uses round-half-to-even by default. With a sum of 10
                ' over 3 buckets the result is 3.3, and the value is stored as a string before the
                ' suffix is added.
                strAverage = Math.Round(intAverageTotalSum / intAverageCount, 1)

                txtStatusDailyB.Text = strAverage & "건"
            Else
                ' Box B shows "-" when no bucket had bookings, which also avoids a division by
                ' zero.
                txtStatusDailyB.Text = "-"
            End If

            '방문율
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_RESERVE_SELECT_STATUS_RATE", New SqlClient.SqlParameter() {
                                             New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                             New SqlClient.SqlParameter("@ShopKey", VARS.VARS_SHOP_KEY),
                                             New SqlClient.SqlParameter("@StartDate", Me.dtpBookingDaily.fnGetStartDate),
                                             New SqlClient.SqlParameter("@EndDate", Me.dtpBookingDaily.fnGetEndDate)})

            ' Each row overwrites box D, so if the procedure returns several rows, only the last
            ' row's VisitRate stays on screen.
            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    txtStatusDailyD.Text = dr("VisitRate").ToString & "%"
                Next
            Else
                txtStatusDailyD.Text = "-"
            End If


        Catch ex As Exception
            ' Exit Sub leaves the rest of the method, but the Finally block still runs, so EndInit
            ' and the cursor reset still happen after an error.
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
            Exit Sub

        Finally
            chartReserveDaily.EndInit()
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Builds the monthly chart for one year, with one series for each of the five reservation-type
    ''' combo boxes. The year is taken from dtpReserveType's start date, and all five selected keys
    ''' are sent in a single query.
    ''' </summary>
    Private Sub UpdateList_ReserveType()
        Try
            Me.Cursor = Cursors.WaitCursor

            '12개월 누적 신규 예약건수
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_RESERVE_SELECT_STATUS_TYPE", New SqlClient.SqlParameter() {
                                             New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                             New SqlClient.SqlParameter("@ShopKey", VARS.VARS_SHOP_KEY),
                                             New SqlClient.SqlParameter("@AllMemberTF", VARS_MENUUSE.VARS_ALL_MEMBER_TF),
                                             New SqlClient.SqlParameter("@AllGroupTF", VARS_MENUUSE.VARS_ALL_GROUP_TF),
                                             New SqlClient.SqlParameter("@LoginUserKey", VARS.VARS_LOGIN_LOGINUSER_KEY),
                                             New SqlClient.SqlParameter("@ReserveType1", cboReserveType1.fnGetSelectedKey),
                                             New SqlClient.SqlParameter("@ReserveType2", cboReserveType2.fnGetSelectedKey),
                                             New SqlClient.SqlParameter("@ReserveType3", cboReserveType3.fnGetSelectedKey),
                                             New SqlClient.SqlParameter("@ReserveType4", cboReserveType4.fnGetSelectedKey),
                                             New SqlClient.SqlParameter("@ReserveType5", cboReserveType5.fnGetSelectedKey),
                                             New SqlClient.SqlParameter("@RegYear", CType(dtpReserveType.fnGetStartDate, Date).Year)})

            chartStatusType.BeginInit()
            chartStatusType.Series("Series1").Points.Clear()
            chartStatusType.Series("Series2").Points.Clear()
            chartStatusType.Series("Series3").Points.Clear()
            chartStatusType.Series("Series4").Points.Clear()
            chartStatusType.Series("Series5").Points.Clear()

            ' An empty combo still gets a legend entry, with the placeholder text instead of a
            ' type name, but its series receives no points in the loop below.
            If RiverControl.RcCode.fnGetComboTextValue(cboReserveType1).Length > 0 Then
                chartStatusType.Series("Series1").LegendText = RiverControl.RcCode.fnGetComboTextValue(cboReserveType1)
            Else
                chartStatusType.Series("Series1").LegendText = "미선택"
            End If

            If RiverControl.RcCode.fnGetComboTextValue(cboReserveType2).Length > 0 Then
                chartStatusType.Series("Series2").LegendText = RiverControl.RcCode.fnGetComboTextValue(cboReserveType2)
            Else
                chartStatusType.Series("Series2").LegendText = "미선택"
            End If

            If RiverControl.RcCode.fnGetComboTextValue(cboReserveType3).Length > 0 Then
                chartStatusType.Series("Series3").LegendText = RiverControl.RcCode.fnGetComboTextValue(cboReserveType3)
            Else
                chartStatusType.Series("Series3").LegendText = "미선택"
            End If

            If RiverControl.RcCode.fnGetComboTextValue(cboReserveType4).Length > 0 Then
                chartStatusType.Series("Series4").LegendText = RiverControl.RcCode.fnGetComboTextValue(cboReserveType4)
            Else
                chartStatusType.Series("Series4").LegendText = "미선택"
            End If

            If RiverControl.RcCode.fnGetComboTextValue(cboReserveType5).Length > 0 Then
                chartStatusType.Series("Series5").LegendText = RiverControl.RcCode.fnGetComboTextValue(cboReserveType5)
            Else
                chartStatusType.Series("Series5").LegendText = "미선택"
            End If

            ' There is one 12-slot array per combo, indexed by month minus one. Any month missing
            ' from the result stays 0, so every drawn series has all twelve points.
            Dim arrInt1(11) As Integer
            Dim arrInt2(11) As Integer
            Dim arrInt3(11) As Integer
            Dim arrInt4(11) As Integer
            Dim arrInt5(11) As Integer

            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    ' Rows are matched to combos by display name, not by key. If the same type is
                    ' chosen in two combos, both arrays get the same values, and a RegMonth
                    ' outside 1 to 12 throws and ends up in the Catch.
                    If dr("ReserveTypeName") = RiverControl.RcCode.fnGetComboTextValue(cboReserveType1) Then
                        arrInt1(CInt(dr("RegMonth")) - 1) = dr("SumAddCount")

                    End If
                    If dr("ReserveTypeName") = RiverControl.RcCode.fnGetComboTextValue(cboReserveType2) Then
                        arrInt2(CInt(dr("RegMonth")) - 1) = dr("SumAddCount")

                    End If
                    If dr("ReserveTypeName") = RiverControl.RcCode.fnGetComboTextValue(cboReserveType3) Then
                        arrInt3(CInt(dr("RegMonth")) - 1) = dr("SumAddCount")

                    End If
                    If dr("ReserveTypeName") = RiverControl.RcCode.fnGetComboTextValue(cboReserveType4) Then
                        arrInt4(CInt(dr("RegMonth")) - 1) = dr("SumAddCount")

                    End If
                    If dr("ReserveTypeName") = RiverControl.RcCode.fnGetComboTextValue(cboReserveType5) Then
                        arrInt5(CInt(dr("RegMonth")) - 1) = dr("SumAddCount")

                    End If

                Next
            End If


            ' Progress goes up in twelfths, floored to whole percents, giving 8, 16, 25 and so on
            ' up to 100 on the twelfth month.
            For intLoop = 1 To 12
                BackgroundWorker1.ReportProgress(Math.Floor((intLoop / 12) * 100))

                ' The combo text is checked again for every month, so a series gets either all
                ' twelve points or none.
                If RiverControl.RcCode.fnGetComboTextValue(cboReserveType1).Length > 0 Then
                    chartStatusType.Series("Series1").Points.AddXY(intLoop.ToString & "월", arrInt1(intLoop - 1))
                End If
                If RiverControl.RcCode.fnGetComboTextValue(cboReserveType2).Length > 0 Then
                    chartStatusType.Series("Series2").Points.AddXY(intLoop.ToString & "월", arrInt2(intLoop - 1))
                End If
                If RiverControl.RcCode.fnGetComboTextValue(cboReserveType3).Length > 0 Then
                    chartStatusType.Series("Series3").Points.AddXY(intLoop.ToString & "월", arrInt3(intLoop - 1))
                End If
                If RiverControl.RcCode.fnGetComboTextValue(cboReserveType4).Length > 0 Then
                    chartStatusType.Series("Series4").Points.AddXY(intLoop.ToString & "월", arrInt4(intLoop - 1))
                End If
                If RiverControl.RcCode.fnGetComboTextValue(cboReserveType5).Length > 0 Then
                    chartStatusType.Series("Series5").Points.AddXY(intLoop.ToString & "월", arrInt5(intLoop - 1))
                End If

            Next

        Catch ex As Exception
            ' The error is reported and nothing else runs; the Finally block still closes chart
            ' init.
            FUNC_COMMON.fnErrorReport(Me.Text, ex)

        Finally
            ' EndInit is paired with BeginInit so the chart redraws once, with all new points in
            ' place.
            chartStatusType.EndInit()
            Me.Cursor = Cursors.Default
        End Try
    End Sub


    ''' <summary>
    ''' Mirrors the reservation-type chart but for rooms. It uses the room combos, the room
    ''' procedure, the ReserveRoomName column and dtpReserveRoom's year, and draws on
    ''' chartStatusRoom.
    ''' </summary>
    Private Sub UpdateList_ReserveRoom()
        Try
            Me.Cursor = Cursors.WaitCursor

            '12개월 누적 신규 예약건수
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_RESERVE_SELECT_STATUS_ROOM", New SqlClient.SqlParameter() {
                                             New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                             New SqlClient.SqlParameter("@ShopKey", VARS.VARS_SHOP_KEY),
                                             New SqlClient.SqlParameter("@AllMemberTF", VARS_MENUUSE.VARS_ALL_MEMBER_TF),
                                             New SqlClient.SqlParameter("@AllGroupTF", VARS_MENUUSE.VARS_ALL_GROUP_TF),
                                             New SqlClient.SqlParameter("@LoginUserKey", VARS.VARS_LOGIN_LOGINUSER_KEY),
                                             New SqlClient.SqlParameter("@ReserveRoom1", cboReserveRoom1.fnGetSelectedKey),
                                             New SqlClient.SqlParameter("@ReserveRoom2", cboReserveRoom2.fnGetSelectedKey),
                                             New SqlClient.SqlParameter("@ReserveRoom3", cboReserveRoom3.fnGetSelectedKey),
                                             New SqlClient.SqlParameter("@ReserveRoom4", cboReserveRoom4.fnGetSelectedKey),
                                             New SqlClient.SqlParameter("@ReserveRoom5", cboReserveRoom5.fnGetSelectedKey),
                                             New SqlClient.SqlParameter("@RegYear", CType(dtpReserveRoom.fnGetStartDate, Date).Year)})

            chartStatusRoom.BeginInit()
            chartStatusRoom.Series("Series1").Points.Clear()
            chartStatusRoom.Series("Series2").Points.Clear()
            chartStatusRoom.Series("Series3").Points.Clear()
            chartStatusRoom.Series("Series4").Points.Clear()
            chartStatusRoom.Series("Series5").Points.Clear()


            ' An unselected room slot gets the placeholder legend text and no points, just as for
            ' types.
            If RiverControl.RcCode.fnGetComboTextValue(cboReserveRoom1).Length > 0 Then
                chartStatusRoom.Series("Series1").LegendText = RiverControl.RcCode.fnGetComboTextValue(cboReserveRoom1)
            Else
                chartStatusRoom.Series("Series1").LegendText = "미선택"
            End If

            If RiverControl.RcCode.fnGetComboTextValue(cboReserveRoom2).Length > 0 Then
                chartStatusRoom.Series("Series2").LegendText = RiverControl.RcCode.fnGetComboTextValue(cboReserveRoom2)
            Else
                chartStatusRoom.Series("Series2").LegendText = "미선택"
            End If

            If RiverControl.RcCode.fnGetComboTextValue(cboReserveRoom3).Length > 0 Then
                chartStatusRoom.Series("Series3").LegendText = RiverControl.RcCode.fnGetComboTextValue(cboReserveRoom3)
            Else
                chartStatusRoom.Series("Series3").LegendText = "미선택"
            End If

            If RiverControl.RcCode.fnGetComboTextValue(cboReserveRoom4).Length > 0 Then
                chartStatusRoom.Series("Series4").LegendText = RiverControl.RcCode.fnGetComboTextValue(cboReserveRoom4)
            Else
                chartStatusRoom.Series("Series4").LegendText = "미선택"
            End If

            If RiverControl.RcCode.fnGetComboTextValue(cboReserveRoom5).Length > 0 Then
                chartStatusRoom.Series("Series5").LegendText = RiverControl.RcCode.fnGetComboTextValue(cboReserveRoom5)
            Else
                chartStatusRoom.Series("Series5").LegendText = "미선택"
            End If

            ' The month arrays start at zero, so months without a row are drawn as 0 rather than
            ' skipped.
            Dim arrInt1(11) As Integer
            Dim arrInt2(11) As Integer
            Dim arrInt3(11) As Integer
            Dim arrInt4(11) As Integer
            Dim arrInt5(11) As Integer

            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    ' Matching is by room name against each combo's text. Each row can fill
                    ' several arrays when combos share a room, and later rows for the same month
                    ' overwrite earlier ones.
                    If dr("ReserveRoomName") = RiverControl.RcCode.fnGetComboTextValue(cboReserveRoom1) Then
                        arrInt1(CInt(dr("RegMonth")) - 1) = dr("SumAddCount")

                    End If
                    If dr("ReserveRoomName") = RiverControl.RcCode.fnGetComboTextValue(cboReserveRoom2) Then
                        arrInt2(CInt(dr("RegMonth")) - 1) = dr("SumAddCount")

                    End If
                    If dr("ReserveRoomName") = RiverControl.RcCode.fnGetComboTextValue(cboReserveRoom3) Then
                        arrInt3(CInt(dr("RegMonth")) - 1) = dr("SumAddCount")

                    End If
                    If dr("ReserveRoomName") = RiverControl.RcCode.fnGetComboTextValue(cboReserveRoom4) Then
                        arrInt4(CInt(dr("RegMonth")) - 1) = dr("SumAddCount")

                    End If
                    If dr("ReserveRoomName") = RiverControl.RcCode.fnGetComboTextValue(cboReserveRoom5) Then
                        arrInt5(CInt(dr("RegMonth")) - 1) = dr("SumAddCount")

                    End If
                Next
            End If


            ' The progress steps are the same as in the type chart, floor(month / 12 × 100),
            ' reaching 100 on month 12.
            For intLoop = 1 To 12
                BackgroundWorker1.ReportProgress(Math.Floor((intLoop / 12) * 100))

                ' Points are labelled with the month number plus the month suffix, so both monthly
                ' charts share the same twelve category labels.
                If RiverControl.RcCode.fnGetComboTextValue(cboReserveRoom1).Length > 0 Then
                    chartStatusRoom.Series("Series1").Points.AddXY(intLoop.ToString & "월", arrInt1(intLoop - 1))
                End If
                If RiverControl.RcCode.fnGetComboTextValue(cboReserveRoom2).Length > 0 Then
                    chartStatusRoom.Series("Series2").Points.AddXY(intLoop.ToString & "월", arrInt2(intLoop - 1))
                End If
                If RiverControl.RcCode.fnGetComboTextValue(cboReserveRoom3).Length > 0 Then
                    chartStatusRoom.Series("Series3").Points.AddXY(intLoop.ToString & "월", arrInt3(intLoop - 1))
                End If
                If RiverControl.RcCode.fnGetComboTextValue(cboReserveRoom4).Length > 0 Then
                    chartStatusRoom.Series("Series4").Points.AddXY(intLoop.ToString & "월", arrInt4(intLoop - 1))
                End If
                If RiverControl.RcCode.fnGetComboTextValue(cboReserveRoom5).Length > 0 Then
                    chartStatusRoom.Series("Series5").Points.AddXY(intLoop.ToString & "월", arrInt5(intLoop - 1))
                End If

            Next

        Catch ex As Exception
            ' No Exit Sub is needed here because nothing follows the Try block; the Finally block
            ' still runs.
            FUNC_COMMON.fnErrorReport(Me.Text, ex)

        Finally
            chartStatusRoom.EndInit()
            Me.Cursor = Cursors.Default
        End Try
    End Sub
End Class
