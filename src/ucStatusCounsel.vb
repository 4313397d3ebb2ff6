' Shows counseling statistics in four tabs: one trend chart by day, month, hour or weekday with
' summary figures, and three charts comparing up to five counsel divisions, methods or users month
' by month for one year. Every trigger leads to update_list: a tab change, a button, a date
' picker, a series checkbox or the public refresh call. update_list either starts
' BackgroundWorker1 or, if the worker is busy, queues one reload. DoWork sends the whole load back
' to the UI thread and picks one UpdateList_ method by the selected tab's Name; each method
' queries a stored procedure into the shared dt field and rebuilds its chart. RunWorkerCompleted
' hides the progress panel and starts any queued reload, and all requests are dropped until Load
' has filled the combos and set FORM_LOAD_COMPLETE_TF.
Option Explicit On
Imports RiverControl
Public Class ucStatusCounsel
    ''' <summary>
    ''' Gate for update_list. It stays False while Load fills and preselects the combos, so the
    ''' change events those steps raise start no queries. It is set True once, just before the first
    ''' refresh.
    ''' </summary>
    Dim FORM_LOAD_COMPLETE_TF As Boolean = False
    ''' <summary>
    ''' Set when a refresh is asked for while the worker is busy. Any number of such requests
    ''' collapse into the single reload that RunWorkerCompleted starts.
    ''' </summary>
    Dim blnReloadPending As Boolean = False
    ''' <summary>
    ''' Fills every combo, preselects the comparison slots, then opens the gate and runs the first
    ''' refresh for the tab selected at start. Setting SelectedIndex to 0 on cboStatusDiv and
    ''' cboChartDivDaily raises their SelectedIndexChanged handlers during Load. Those handlers set
    ''' the picker to Day view and all four daily series to Spline; the update_list call from the
    ''' first handler is dropped because the gate is still closed.
    ''' </summary>
    Private Sub ucReserveList_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Runs first so the checkbox texts, legends and tab caption carry the configured user-name
        ' label before any data is drawn.
        sbInitCustomName()

        '1. 코드 불러오기
        Me.cboStatusDiv.Items.Add(New RcCode("일별 상담 현황", 0))
        ' Keys 0 to 3 mean day, month, hour and weekday. cboStatusDiv_SelectedIndexChanged and
        ' UpdateList_Daily switch on the key, not on the list position.
        Me.cboStatusDiv.Items.Add(New RcCode("월별 상담 현황", 1))
        Me.cboStatusDiv.Items.Add(New RcCode("시간별 상담 현황", 2))
        Me.cboStatusDiv.Items.Add(New RcCode("요일별 상담 현황", 3))
        Me.cboStatusDiv.SelectedIndex = 0

        ' cboChartDivDaily_SelectedIndexChanged maps key 0 to Spline, key 1 to Column and any
        ' other key to Line.
        Me.cboChartDivDaily.Items.Add(New RcCode("곡선 차트", 0))
        Me.cboChartDivDaily.Items.Add(New RcCode("막대 차트", 1))
        Me.cboChartDivDaily.Items.Add(New RcCode("꺾은선 차트", 2))
        Me.cboChartDivDaily.SelectedIndex = 0

        '2. 일반 콤보박스
        FUNC_COMBO.fnSetAutoComboCounselDiv(cboCounselDivDaily, "상담 구분")
        FUNC_COMBO.fnSetAutoComboLoginUserName(cboCounselUserDaily, VARS_CUSTOMNAME.CUSTOM_NAME_USERNAME + " 선택", False)

        ' Slot 1 of each comparison tab gets its own list with an empty text argument. Slots 2 to
        ' 5 take the list built for slot 2 through fnSetComboCopy, so those four always offer the
        ' same entries.
        FUNC_COMBO.fnSetAutoComboCounselDiv(cboCounselStatusDiv1, "")
        FUNC_COMBO.fnSetAutoComboCounselDiv(cboCounselStatusDiv2, "상담 구분")
        RcCode.fnSetComboCopy(cboCounselStatusDiv2, cboCounselStatusDiv3)
        RcCode.fnSetComboCopy(cboCounselStatusDiv2, cboCounselStatusDiv4)
        RcCode.fnSetComboCopy(cboCounselStatusDiv2, cboCounselStatusDiv5)

        FUNC_COMBO.fnSetAutoComboCounselMethod(cboCounselStatusMethod1, "")
        FUNC_COMBO.fnSetAutoComboCounselMethod(cboCounselStatusMethod2, "상담 방법")
        RcCode.fnSetComboCopy(cboCounselStatusMethod2, cboCounselStatusMethod3)
        RcCode.fnSetComboCopy(cboCounselStatusMethod2, cboCounselStatusMethod4)
        RcCode.fnSetComboCopy(cboCounselStatusMethod2, cboCounselStatusMethod5)

        FUNC_COMBO.fnSetAutoComboLoginUserName(cboCounselUser1, "", False)
        FUNC_COMBO.fnSetAutoComboLoginUserName(cboCounselUser2, VARS_CUSTOMNAME.CUSTOM_NAME_USERNAME + " 선택", False)
        RcCode.fnSetComboCopy(cboCounselUser2, cboCounselUser3)
        RcCode.fnSetComboCopy(cboCounselUser2, cboCounselUser4)
        RcCode.fnSetComboCopy(cboCounselUser2, cboCounselUser5)

        '3. 콤보박스 선택
        Try
            ' Slot k (2 to 5) preselects item k, so the comparison series start on different
            ' entries. The Count guard skips a slot whose list is too short and leaves its default
            ' selection; slot 1 is never preselected.
            If Me.cboCounselStatusDiv2.Items.Count > 2 Then Me.cboCounselStatusDiv2.SelectedIndex = 2
            If Me.cboCounselStatusDiv3.Items.Count > 3 Then Me.cboCounselStatusDiv3.SelectedIndex = 3
            If Me.cboCounselStatusDiv4.Items.Count > 4 Then Me.cboCounselStatusDiv4.SelectedIndex = 4
            If Me.cboCounselStatusDiv5.Items.Count > 5 Then Me.cboCounselStatusDiv5.SelectedIndex = 5
        Catch ex As Exception

        End Try
        ' Each group has its own Try, so a failure in one group leaves the other groups'
        ' preselection intact. Exceptions are discarded so Load still reaches the gate and the
        ' first refresh.
        Try
            If Me.cboCounselStatusMethod2.Items.Count > 2 Then Me.cboCounselStatusMethod2.SelectedIndex = 2
            If Me.cboCounselStatusMethod3.Items.Count > 3 Then Me.cboCounselStatusMethod3.SelectedIndex = 3
            If Me.cboCounselStatusMethod4.Items.Count > 4 Then Me.cboCounselStatusMethod4.SelectedIndex = 4
            If Me.cboCounselStatusMethod5.Items.Count > 5 Then Me.cboCounselStatusMethod5.SelectedIndex = 5
        Catch ex As Exception

        End Try
        Try
            If Me.cboCounselUser2.Items.Count > 2 Then Me.cboCounselUser2.SelectedIndex = 2
            If Me.cboCounselUser3.Items.Count > 3 Then Me.cboCounselUser3.SelectedIndex = 3
            If Me.cboCounselUser4.Items.Count > 4 Then Me.cboCounselUser4.SelectedIndex = 4
            If Me.cboCounselUser5.Items.Count > 5 Then Me.cboCounselUser5.SelectedIndex = 5
        Catch ex As Exception

        End Try

        ' Opened only after every combo holds its final selection, so the first query reads
        ' settled filter values.
        FORM_LOAD_COMPLETE_TF = True
        update_list()
    End Sub
    ''' <summary>
    ''' Series3 and Series4 are the series fed by ChartDiv 2 and 3 in UpdateList_Daily, so their
    ''' legends carry the same labels as the B and C checkboxes that toggle them.
    ''' </summary>
    Private Sub sbInitCustomName()
        With Me
            chkDailyStatusB.Text = VARS_CUSTOMNAME.CUSTOM_NAME_USERNAME
            chkDailyStatusC.Text = "구분+" + VARS_CUSTOMNAME.CUSTOM_NAME_USERNAME
            chartReserveDaily.Series("Series3").LegendText = VARS_CUSTOMNAME.CUSTOM_NAME_USERNAME
            chartReserveDaily.Series("Series4").LegendText = "구분+" + VARS_CUSTOMNAME.CUSTOM_NAME_USERNAME
            tabStatusUser.Text = VARS_CUSTOMNAME.CUSTOM_NAME_USERNAME + " 통계"
        End With
    End Sub
    ''' <summary>
    ''' Public entry for the host control. It goes through the same gate and busy check as the
    ''' internal triggers.
    ''' </summary>
    Public Sub fnCallRefresh()
        update_list()
    End Sub
    Public Sub fnCallMemberInfoPopup()

    End Sub
    ''' <summary>
    ''' While a load is running, a new request signals cancellation and marks a reload, which
    ''' starts when the running load completes. Before Load finishes, every request is dropped.
    ''' </summary>
    Private Sub update_list()
        ' A request made before Load completes is discarded, not queued; Load's own call to
        ' update_list covers it.
        If Not FORM_LOAD_COMPLETE_TF Then Return
        If BackgroundWorker1.IsBusy() Then
            blnReloadPending = True
            ' DoWork never reads CancellationPending, so the running load still completes in full.
            ' The pending flag is what makes the newer request take effect afterwards.
            BackgroundWorker1.CancelAsync()
        Else
            ' Resets the row counter and rate that UpdateList_Daily uses for its percentage, so
            ' each run starts from 0.
            intWork = 0
            intWorkRate = 0
            Me.txtRate.Text = "0"
            ' The progress panel is shown here and hidden only in RunWorkerCompleted, so it covers
            ' the whole run including any error path.
            Me.pnlProgress.Visible = True
            Me.pnlProgress.BringToFront()
            BackgroundWorker1.RunWorkerAsync()
        End If
    End Sub

    ''' <summary>
    ''' The worker thread only posts the load to the UI thread with Invoke and blocks until it
    ''' returns. All queries and chart updates therefore run on the UI thread, one after another
    ''' with other UI events. If the selected tab matches none of the four cases, nothing is loaded
    ''' and the run completes at once.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        ' The lists are filled on the UI thread: Mono does not survive controls filled from the worker's own.
        Invoke(New MethodInvoker(Sub()
        Try
            '1. 전체 데이터 읽기
            Select Case Me.TabControl1.SelectedTab.Name
                Case Me.tabCounselDaily.Name
                    UpdateList_Daily()
                Case Me.tabStatusDiv.Name
                    UpdateList_CounselStatusDiv()
                Case Me.tabStatusMethod.Name
                    UpdateList_CounselStatusMethod()
                Case Me.tabStatusUser.Name
                    UpdateList_CounselUser()
            End Select
        Catch ex As Exception
            ' Errors are reported with the control's Text as title, and DoWork still returns
            ' normally. RunWorkerCompleted then hides the panel and honours any pending reload.
            FUNC_COMMON.fnErrorReport(Text, ex)
        End Try
                                 End Sub))
    End Sub
    Private Sub BackgroundWorker1_ProgressChanged(sender As Object, e As System.ComponentModel.ProgressChangedEventArgs) Handles BackgroundWorker1.ProgressChanged
        ' The percentage comes from ReportProgress calls in the UpdateList_ methods, which pass
        ' values from 0 to 100. txtRate mirrors the bar, so both show the same number.
        Me.ProgressBar1.Value = e.ProgressPercentage
        Me.txtRate.Text = Me.ProgressBar1.Value.ToString
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        ' Runs after every load, including one that ended in a reported error.
        Me.pnlProgress.Visible = False
        If blnReloadPending Then
            ' Cleared before calling update_list, so a request that arrives during the reload can
            ' set it again and schedule one more.
            blnReloadPending = False
            update_list()
        End If
    End Sub

    Private Sub TabControl1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TabControl1.SelectedIndexChanged
        update_list()
    End Sub
    ''' <summary>
    ''' Runs one of four procedures chosen by the cboStatusDiv key, filtered by division, user and
    ''' date range, then splits the rows into four series by ChartDiv. ChartDiv 0 is the total
    ''' series and also feeds the total, maximum and average boxes. ChartDiv 1, 2 and 3 go to
    ''' Series2, Series3 and Series4 when the A, B and C checkboxes are ticked. A second query fills
    ''' the visit-rate box for the same dates.
    ''' </summary>
    Private Sub UpdateList_Daily()
        Try
            Me.Cursor = Cursors.WaitCursor
            Dim strProc = ""
            ' A key outside 0 to 3 leaves strProc empty.
            Select Case Me.cboStatusDiv.fnGetSelectedKey()
                Case 0
                    strProc = "CS_MEMBER_COUNSEL_SELECT_STATUS_DAY"
                Case 1
                    strProc = "CS_MEMBER_COUNSEL_SELECT_STATUS_MONTHLY"
                Case 2
                    strProc = "CS_MEMBER_COUNSEL_SELECT_STATUS_HOUR"
                Case 3
                    strProc = "CS_MEMBER_COUNSEL_SELECT_STATUS_WEEKLY"
            End Select
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, strProc,
               New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
               New SqlClient.SqlParameter("@CounselDivName", RcCode.fnGetComboTextValue(Me.cboCounselDivDaily)),
               New SqlClient.SqlParameter("@CounselUserName", RcCode.fnGetComboTextValue(Me.cboCounselUserDaily)),
               New SqlClient.SqlParameter("@StartDate", Me.dtpBookingDaily.fnGetStartDate()),
               New SqlClient.SqlParameter("@EndDate", Me.dtpBookingDaily.fnGetEndDate())
            )
            ' BeginInit batches the chart changes. The matching EndInit sits in Finally, so the
            ' chart leaves init state even when a query or a cast throws.
            Me.chartReserveDaily.BeginInit()

            Me.chartReserveDaily.Series("Series1").Points.Clear()
            Me.chartReserveDaily.Series("Series2").Points.Clear()
            Me.chartReserveDaily.Series("Series3").Points.Clear()
            Me.chartReserveDaily.Series("Series4").Points.Clear()
            ' Indexed by TimeHour, so values 0 to 31 fit. A larger value throws, and the Catch
            ' ends the pass.
            Dim timeArr(31) As Integer
            Dim timeArrStr As String = ""
            Dim timeTotal As Integer = 0
            Dim timeTotalCount As Integer = 0
            Dim timeTotalAvg As String = ""
            Dim nMaxCount As Integer = 0
            If dt.Rows.Count > 0 Then
                For Each _dr As DataRow In dt.Rows
                    ' intWork is a field reset only in update_list, so it counts the rows of this
                    ' run. With 8 rows, row 3 gives 37.5; its floor, 37, differs from the bar, so
                    ' 38 is reported, because CType rounds halves to the even integer.
                    intWork = intWork + 1
                    intWorkRate = (intWork / dt.Rows.Count) * 100
                    ' Reports only when the whole percent changes, or at the last row, which
                    ' always reports 100. This keeps the number of progress messages near one per
                    ' percent.
                    If (intWork = dt.Rows.Count) Or Math.Floor(intWorkRate) <> Me.ProgressBar1.Value Then
                        BackgroundWorker1.ReportProgress(CType(intWorkRate, Integer))
                    End If
                    ' Builds the X-axis label: the number with a day, month or hour suffix, or for
                    ' key 3 a weekday name from 1 for Sunday to 7 for Saturday. A weekday value
                    ' outside 1 to 7 keeps the previous row's label, because timeArrStr is
                    ' declared outside the loop.
                    Select Case Me.cboStatusDiv.fnGetSelectedKey()
                        Case 0
                            timeArrStr = _dr.item("TimeHour") & "일"
                        Case 1
                            timeArrStr = _dr.item("TimeHour") & "월"
                        Case 2
                            timeArrStr = _dr.item("TimeHour") & "시"
                        Case 3
                            Select Case CType(_dr.item("TimeHour"), Integer)
                                Case 1
                                    timeArrStr = "일"
                                Case 2
                                    timeArrStr = "월"
                                Case 3
                                    timeArrStr = "화"
                                Case 4
                                    timeArrStr = "수"
                                Case 5
                                    timeArrStr = "목"
                                Case 6
                                    timeArrStr = "금"
                                Case 7
                                    timeArrStr = "토"
                            End Select
                    End Select
                    Select Case CType(_dr.item("ChartDiv"), Integer)
                        Case 0
                            timeArr(CType(_dr.item("TimeHour"), Integer)) = CType(_dr.item("CounselCount"), Integer)
                            ' Only rows with a positive count enter the average, so empty periods
                            ' do not lower it. Counts 4, 0 and 6 give a total of 10,
                            ' timeTotalCount 2, an average of 5 and a maximum of 6.
                            If CType(_dr.item("CounselCount"), Integer) > 0 Then
                                nMaxCount = Math.Max(nMaxCount, CType(_dr.item("CounselCount"), Integer))
                                timeTotal = timeTotal + _dr.item("CounselCount")
                                timeTotalCount = timeTotalCount + 1
                            End If
                            ' The total series gets points only while the All box is ticked, but
                            ' the summary figures are accumulated either way.
                            If Me.chkDailyStatusAll.Checked Then
                                Me.chartReserveDaily.Series("Series1").Points.AddXY(timeArrStr, _dr.item("CounselCount"))
                            End If
                        Case 1
                            If Me.chkDailyStatusA.Checked Then
                                Me.chartReserveDaily.Series("Series2").Points.AddXY(timeArrStr, _dr.item("CounselCount"))
                            End If
                        Case 2
                            If Me.chkDailyStatusB.Checked Then
                                Me.chartReserveDaily.Series("Series3").Points.AddXY(timeArrStr, _dr.item("CounselCount"))
                            End If
                        Case 3
                            If Me.chkDailyStatusC.Checked Then
                                Me.chartReserveDaily.Series("Series4").Points.AddXY(timeArrStr, _dr.item("CounselCount"))
                            End If
                    End Select
                Next
            End If
            '전체 건수
            Me.txtStatusDailyA.Text = RcUserLib.fnFormatComma(timeTotal) + "건"
            '최대건수
            Me.txtStatusDailyC.Text = RcUserLib.fnFormatComma(nMaxCount) + "건"
            '평균
            If timeTotalCount > 0 Then
                ' Rounded to one decimal and stored as text, so a total of 10 over 3 counted rows
                ' shows 3.3건.
                timeTotalAvg = Math.Round(timeTotal / timeTotalCount, 1)
                Me.txtStatusDailyB.Text = timeTotalAvg + "건"
            Else
                ' A dash means no ChartDiv 0 row had a positive count, which also avoids dividing
                ' by zero.
                Me.txtStatusDailyB.Text = "-"
            End If

            ' Replaces dt. This query takes only the user key and the dates, not the division or
            ' user filters, so the rate ignores those combos.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_COUNSEL_SELECT_STATUS_RATE",
               New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
               New SqlClient.SqlParameter("@StartDate", Me.dtpBookingDaily.fnGetStartDate()),
               New SqlClient.SqlParameter("@EndDate", Me.dtpBookingDaily.fnGetEndDate())
            )
            If dt.Rows.Count > 0 Then
                For Each _dr As DataRow In dt.Rows
                    ' Each row overwrites the box, so when several rows come back the last row's
                    ' VisitRate is shown.
                    Me.txtStatusDailyD.Text = _dr("VisitRate").ToString() + "%"
                Next
            Else
                Me.txtStatusDailyD.Text = "-"
            End If

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.chartReserveDaily.EndInit()
            Me.Cursor = Cursors.Default
        End Try
    End Sub
    ''' <summary>
    ''' Compares up to five counsel divisions month by month for the year of the picker's start
    ''' date. Rows are matched to slots by CounselDivName and stored by RegMonth in 12-entry arrays.
    ''' Each slot with a selection then gets exactly 12 points, with zero for months that have no
    ''' row; an empty slot gets no points and the legend 미선택.
    ''' </summary>
    Private Sub UpdateList_CounselStatusDiv()
        Try
            Me.Cursor = Cursors.WaitCursor
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_COUNSEL_SELECT_STATUS_DIV",
               New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
               New SqlClient.SqlParameter("@AllMemberTF", VARS_MENUUSE.VARS_ALL_MEMBER_TF),
               New SqlClient.SqlParameter("@AllGroupTF", VARS_MENUUSE.VARS_ALL_GROUP_TF),
               New SqlClient.SqlParameter("@LoginUserKey", VARS.VARS_LOGIN_LOGINUSER_KEY),
               New SqlClient.SqlParameter("@CounselStatusDiv1", RcCode.fnGetComboTextValue(Me.cboCounselStatusDiv1)),
               New SqlClient.SqlParameter("@CounselStatusDiv2", RcCode.fnGetComboTextValue(Me.cboCounselStatusDiv2)),
               New SqlClient.SqlParameter("@CounselStatusDiv3", RcCode.fnGetComboTextValue(Me.cboCounselStatusDiv3)),
               New SqlClient.SqlParameter("@CounselStatusDiv4", RcCode.fnGetComboTextValue(Me.cboCounselStatusDiv4)),
               New SqlClient.SqlParameter("@CounselStatusDiv5", RcCode.fnGetComboTextValue(Me.cboCounselStatusDiv5)),
               New SqlClient.SqlParameter("@RegYear", CType(Me.dtpCounselStatusDiv.fnGetStartDate(), Date).Year)
            )
            Me.chartStatusDiv.BeginInit()
            Me.chartStatusDiv.Series("Series1").Points.Clear()
            Me.chartStatusDiv.Series("Series2").Points.Clear()
            Me.chartStatusDiv.Series("Series3").Points.Clear()
            Me.chartStatusDiv.Series("Series4").Points.Clear()
            Me.chartStatusDiv.Series("Series5").Points.Clear()
            ' An empty slot still keeps its series, labelled 미선택, but the month loop below adds no
            ' points to it.
            If RcCode.fnGetComboTextValue(Me.cboCounselStatusDiv1).Length > 0 Then Me.chartStatusDiv.Series("Series1").LegendText = RcCode.fnGetComboTextValue(Me.cboCounselStatusDiv1) Else Me.chartStatusDiv.Series("Series1").LegendText = "미선택"
            If RcCode.fnGetComboTextValue(Me.cboCounselStatusDiv2).Length > 0 Then Me.chartStatusDiv.Series("Series2").LegendText = RcCode.fnGetComboTextValue(Me.cboCounselStatusDiv2) Else Me.chartStatusDiv.Series("Series2").LegendText = "미선택"
            If RcCode.fnGetComboTextValue(Me.cboCounselStatusDiv3).Length > 0 Then Me.chartStatusDiv.Series("Series3").LegendText = RcCode.fnGetComboTextValue(Me.cboCounselStatusDiv3) Else Me.chartStatusDiv.Series("Series3").LegendText = "미선택"
            If RcCode.fnGetComboTextValue(Me.cboCounselStatusDiv4).Length > 0 Then Me.chartStatusDiv.Series("Series4").LegendText = RcCode.fnGetComboTextValue(Me.cboCounselStatusDiv4) Else Me.chartStatusDiv.Series("Series4").LegendText = "미선택"
            If RcCode.fnGetComboTextValue(Me.cboCounselStatusDiv5).Length > 0 Then Me.chartStatusDiv.Series("Series5").LegendText = RcCode.fnGetComboTextValue(Me.cboCounselStatusDiv5) Else Me.chartStatusDiv.Series("Series5").LegendText = "미선택"
            ' Index is RegMonth minus 1, so months 1 to 12 map to 0 to 11. A month outside that
            ' range throws into the Catch.
            Dim dt1(11) As Integer
            Dim dt2(11) As Integer
            Dim dt3(11) As Integer
            Dim dt4(11) As Integer
            Dim dt5(11) As Integer
            If dt.Rows.Count > 0 Then
                For Each _dr As DataRow In dt.Rows
                    ' Each row is tested against all five slots, so a division chosen in two slots
                    ' fills both arrays. If two rows share a month for one name, the later row
                    ' wins, because the value is assigned, not added.
                    If _dr("CounselDivName") = RcCode.fnGetComboTextValue(Me.cboCounselStatusDiv1) Then
                        dt1(CType(_dr("RegMonth"), Integer) - 1) = _dr("SumAddCount")
                    End If
                    If _dr("CounselDivName") = RcCode.fnGetComboTextValue(Me.cboCounselStatusDiv2) Then
                        dt2(CType(_dr("RegMonth"), Integer) - 1) = _dr("SumAddCount")
                    End If
                    If _dr("CounselDivName") = RcCode.fnGetComboTextValue(Me.cboCounselStatusDiv3) Then
                        dt3(CType(_dr("RegMonth"), Integer) - 1) = _dr("SumAddCount")
                    End If
                    If _dr("CounselDivName") = RcCode.fnGetComboTextValue(Me.cboCounselStatusDiv4) Then
                        dt4(CType(_dr("RegMonth"), Integer) - 1) = _dr("SumAddCount")
                    End If
                    If _dr("CounselDivName") = RcCode.fnGetComboTextValue(Me.cboCounselStatusDiv5) Then
                        dt5(CType(_dr("RegMonth"), Integer) - 1) = _dr("SumAddCount")
                    End If

                Next
            End If
            ' Progress follows the month loop: Math.Floor(n / 12 * 100) gives 8 for January, 50
            ' for June and 100 for December.
            For n As Integer = 1 To 12 Step 1
                BackgroundWorker1.ReportProgress(Math.Floor(n / 12 * 100))
                If RcCode.fnGetComboTextValue(Me.cboCounselStatusDiv1).Length > 0 Then Me.chartStatusDiv.Series("Series1").Points.AddXY(n.ToString + "월", dt1(n - 1))
                If RcCode.fnGetComboTextValue(Me.cboCounselStatusDiv2).Length > 0 Then Me.chartStatusDiv.Series("Series2").Points.AddXY(n.ToString + "월", dt2(n - 1))
                If RcCode.fnGetComboTextValue(Me.cboCounselStatusDiv3).Length > 0 Then Me.chartStatusDiv.Series("Series3").Points.AddXY(n.ToString + "월", dt3(n - 1))
                If RcCode.fnGetComboTextValue(Me.cboCounselStatusDiv4).Length > 0 Then Me.chartStatusDiv.Series("Series4").Points.AddXY(n.ToString + "월", dt4(n - 1))
                If RcCode.fnGetComboTextValue(Me.cboCounselStatusDiv5).Length > 0 Then Me.chartStatusDiv.Series("Series5").Points.AddXY(n.ToString + "월", dt5(n - 1))
            Next
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.chartStatusDiv.EndInit()
            Me.Cursor = Cursors.Default
        End Try
    End Sub
    ''' <summary>
    ''' Same flow as the division tab, keyed on CounselMethod and the five method slots, with the
    ''' year taken from dtpCounselStatusMethod's start date.
    ''' </summary>
    Private Sub UpdateList_CounselStatusMethod()
        Try
            Me.Cursor = Cursors.WaitCursor
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_COUNSEL_SELECT_STATUS_METHOD",
               New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
               New SqlClient.SqlParameter("@AllMemberTF", VARS_MENUUSE.VARS_ALL_MEMBER_TF),
               New SqlClient.SqlParameter("@AllGroupTF", VARS_MENUUSE.VARS_ALL_GROUP_TF),
               New SqlClient.SqlParameter("@LoginUserKey", VARS.VARS_LOGIN_LOGINUSER_KEY),
               New SqlClient.SqlParameter("@CounselStatusMethod1", RcCode.fnGetComboTextValue(Me.cboCounselStatusMethod1)),
               New SqlClient.SqlParameter("@CounselStatusMethod2", RcCode.fnGetComboTextValue(Me.cboCounselStatusMethod2)),
               New SqlClient.SqlParameter("@CounselStatusMethod3", RcCode.fnGetComboTextValue(Me.cboCounselStatusMethod3)),
               New SqlClient.SqlParameter("@CounselStatusMethod4", RcCode.fnGetComboTextValue(Me.cboCounselStatusMethod4)),
               New SqlClient.SqlParameter("@CounselStatusMethod5", RcCode.fnGetComboTextValue(Me.cboCounselStatusMethod5)),
               New SqlClient.SqlParameter("@RegYear", CType(Me.dtpCounselStatusMethod.fnGetStartDate(), Date).Year)
            )
            Me.chartStatusMethod.BeginInit()
            Me.chartStatusMethod.Series("Series1").Points.Clear()
            Me.chartStatusMethod.Series("Series2").Points.Clear()
            Me.chartStatusMethod.Series("Series3").Points.Clear()
            Me.chartStatusMethod.Series("Series4").Points.Clear()
            Me.chartStatusMethod.Series("Series5").Points.Clear()
            If RcCode.fnGetComboTextValue(Me.cboCounselStatusMethod1).Length > 0 Then Me.chartStatusMethod.Series("Series1").LegendText = RcCode.fnGetComboTextValue(Me.cboCounselStatusMethod1) Else Me.chartStatusMethod.Series("Series1").LegendText = "미선택"
            If RcCode.fnGetComboTextValue(Me.cboCounselStatusMethod2).Length > 0 Then Me.chartStatusMethod.Series("Series2").LegendText = RcCode.fnGetComboTextValue(Me.cboCounselStatusMethod2) Else Me.chartStatusMethod.Series("Series2").LegendText = "미선택"
            If RcCode.fnGetComboTextValue(Me.cboCounselStatusMethod3).Length > 0 Then Me.chartStatusMethod.Series("Series3").LegendText = RcCode.fnGetComboTextValue(Me.cboCounselStatusMethod3) Else Me.chartStatusMethod.Series("Series3").LegendText = "미선택"
            If RcCode.fnGetComboTextValue(Me.cboCounselStatusMethod4).Length > 0 Then Me.chartStatusMethod.Series("Series4").LegendText = RcCode.fnGetComboTextValue(Me.cboCounselStatusMethod4) Else Me.chartStatusMethod.Series("Series4").LegendText = "미선택"
            If RcCode.fnGetComboTextValue(Me.cboCounselStatusMethod5).Length > 0 Then Me.chartStatusMethod.Series("Series5").LegendText = RcCode.fnGetComboTextValue(Me.cboCounselStatusMethod5) Else Me.chartStatusMethod.Series("Series5").LegendText = "미선택"
            Dim dt1(11) As Integer
            Dim dt2(11) As Integer
            Dim dt3(11) As Integer
            Dim dt4(11) As Integer
            Dim dt5(11) As Integer
            If dt.Rows.Count > 0 Then
                For Each _dr As DataRow In dt.Rows
                    ' As in the division tab, a method chosen in two slots fills both arrays, and
                    ' a repeated month keeps the later row's count.
                    If _dr("CounselMethod") = RcCode.fnGetComboTextValue(Me.cboCounselStatusMethod1) Then
                        dt1(CType(_dr("RegMonth"), Integer) - 1) = _dr("SumAddCount")
                    End If
                    If _dr("CounselMethod") = RcCode.fnGetComboTextValue(Me.cboCounselStatusMethod2) Then
                        dt2(CType(_dr("RegMonth"), Integer) - 1) = _dr("SumAddCount")
                    End If
                    If _dr("CounselMethod") = RcCode.fnGetComboTextValue(Me.cboCounselStatusMethod3) Then
                        dt3(CType(_dr("RegMonth"), Integer) - 1) = _dr("SumAddCount")
                    End If
                    If _dr("CounselMethod") = RcCode.fnGetComboTextValue(Me.cboCounselStatusMethod4) Then
                        dt4(CType(_dr("RegMonth"), Integer) - 1) = _dr("SumAddCount")
                    End If
                    If _dr("CounselMethod") = RcCode.fnGetComboTextValue(Me.cboCounselStatusMethod5) Then
                        dt5(CType(_dr("RegMonth"), Integer) - 1) = _dr("SumAddCount")
                    End If
                Next
            End If
            ' Months without a matching row stay zero in the arrays, so each selected method still
            ' gets a full run of 12 points.
            For n As Integer = 1 To 12 Step 1
                BackgroundWorker1.ReportProgress(Math.Floor(n / 12 * 100))
                If RcCode.fnGetComboTextValue(Me.cboCounselStatusMethod1).Length > 0 Then Me.chartStatusMethod.Series("Series1").Points.AddXY(n.ToString + "월", dt1(n - 1))
                If RcCode.fnGetComboTextValue(Me.cboCounselStatusMethod2).Length > 0 Then Me.chartStatusMethod.Series("Series2").Points.AddXY(n.ToString + "월", dt2(n - 1))
                If RcCode.fnGetComboTextValue(Me.cboCounselStatusMethod3).Length > 0 Then Me.chartStatusMethod.Series("Series3").Points.AddXY(n.ToString + "월", dt3(n - 1))
                If RcCode.fnGetComboTextValue(Me.cboCounselStatusMethod4).Length > 0 Then Me.chartStatusMethod.Series("Series4").Points.AddXY(n.ToString + "월", dt4(n - 1))
                If RcCode.fnGetComboTextValue(Me.cboCounselStatusMethod5).Length > 0 Then Me.chartStatusMethod.Series("Series5").Points.AddXY(n.ToString + "월", dt5(n - 1))
            Next
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.chartStatusMethod.EndInit()
            Me.Cursor = Cursors.Default
        End Try
    End Sub
    ''' <summary>
    ''' Same monthly comparison for up to five users, with the year from dtpCounselUser. The
    ''' procedure receives the names from fnGetSelectedText. The legends, the row matching on
    ''' CounselUserName and the empty-slot test use RcCode.fnGetComboTextValue.
    ''' </summary>
    Private Sub UpdateList_CounselUser()
        Try
            Me.Cursor = Cursors.WaitCursor
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_COUNSEL_SELECT_STATUS_USER",
               New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
               New SqlClient.SqlParameter("@AllMemberTF", VARS_MENUUSE.VARS_ALL_MEMBER_TF),
               New SqlClient.SqlParameter("@AllGroupTF", VARS_MENUUSE.VARS_ALL_GROUP_TF),
               New SqlClient.SqlParameter("@LoginUserKey", VARS.VARS_LOGIN_LOGINUSER_KEY),
               New SqlClient.SqlParameter("@UserName1", Me.cboCounselUser1.fnGetSelectedText()),
               New SqlClient.SqlParameter("@UserName2", Me.cboCounselUser2.fnGetSelectedText()),
               New SqlClient.SqlParameter("@UserName3", Me.cboCounselUser3.fnGetSelectedText()),
               New SqlClient.SqlParameter("@UserName4", Me.cboCounselUser4.fnGetSelectedText()),
               New SqlClient.SqlParameter("@UserName5", Me.cboCounselUser5.fnGetSelectedText()),
               New SqlClient.SqlParameter("@RegYear", CType(Me.dtpCounselUser.fnGetStartDate(), Date).Year)
            )
            Me.chartStatusUser.BeginInit()
            Me.chartStatusUser.Series("Series1").Points.Clear()
            Me.chartStatusUser.Series("Series2").Points.Clear()
            Me.chartStatusUser.Series("Series3").Points.Clear()
            Me.chartStatusUser.Series("Series4").Points.Clear()
            Me.chartStatusUser.Series("Series5").Points.Clear()
            If RcCode.fnGetComboTextValue(Me.cboCounselUser1).Length > 0 Then Me.chartStatusUser.Series("Series1").LegendText = RcCode.fnGetComboTextValue(Me.cboCounselUser1) Else Me.chartStatusUser.Series("Series1").LegendText = "미선택"
            If RcCode.fnGetComboTextValue(Me.cboCounselUser2).Length > 0 Then Me.chartStatusUser.Series("Series2").LegendText = RcCode.fnGetComboTextValue(Me.cboCounselUser2) Else Me.chartStatusUser.Series("Series2").LegendText = "미선택"
            If RcCode.fnGetComboTextValue(Me.cboCounselUser3).Length > 0 Then Me.chartStatusUser.Series("Series3").LegendText = RcCode.fnGetComboTextValue(Me.cboCounselUser3) Else Me.chartStatusUser.Series("Series3").LegendText = "미선택"
            If RcCode.fnGetComboTextValue(Me.cboCounselUser4).Length > 0 Then Me.chartStatusUser.Series("Series4").LegendText = RcCode.fnGetComboTextValue(Me.cboCounselUser4) Else Me.chartStatusUser.Series("Series4").LegendText = "미선택"
            If RcCode.fnGetComboTextValue(Me.cboCounselUser5).Length > 0 Then Me.chartStatusUser.Series("Series5").LegendText = RcCode.fnGetComboTextValue(Me.cboCounselUser5) Else Me.chartStatusUser.Series("Series5").LegendText = "미선택"
            Dim dt1(11) As Integer
            Dim dt2(11) As Integer
            Dim dt3(11) As Integer
            Dim dt4(11) As Integer
            Dim dt5(11) As Integer
            If dt.Rows.Count > 0 Then
                For Each _dr As DataRow In dt.Rows
                    If _dr("CounselUserName") = RcCode.fnGetComboTextValue(Me.cboCounselUser1) Then
                        dt1(CType(_dr("RegMonth"), Integer) - 1) = _dr("SumAddCount")
                    End If
                    If _dr("CounselUserName") = RcCode.fnGetComboTextValue(Me.cboCounselUser2) Then
                        dt2(CType(_dr("RegMonth"), Integer) - 1) = _dr("SumAddCount")
                    End If
                    If _dr("CounselUserName") = RcCode.fnGetComboTextValue(Me.cboCounselUser3) Then
                        dt3(CType(_dr("RegMonth"), Integer) - 1) = _dr("SumAddCount")
                    End If
                    If _dr("CounselUserName") = RcCode.fnGetComboTextValue(Me.cboCounselUser4) Then
                        dt4(CType(_dr("RegMonth"), Integer) - 1) = _dr("SumAddCount")
                    End If
                    If _dr("CounselUserName") = RcCode.fnGetComboTextValue(Me.cboCounselUser5) Then
                        dt5(CType(_dr("RegMonth"), Integer) - 1) = _dr("SumAddCount")
                    End If
                Next
            End If
            ' Progress again steps through 8, 16 up to 100 as the months are drawn.
            For n As Integer = 1 To 12 Step 1
                BackgroundWorker1.ReportProgress(Math.Floor(n / 12 * 100))
                If RcCode.fnGetComboTextValue(Me.cboCounselUser1).Length > 0 Then Me.chartStatusUser.Series("Series1").Points.AddXY(n.ToString + "월", dt1(n - 1))
                If RcCode.fnGetComboTextValue(Me.cboCounselUser2).Length > 0 Then Me.chartStatusUser.Series("Series2").Points.AddXY(n.ToString + "월", dt2(n - 1))
                If RcCode.fnGetComboTextValue(Me.cboCounselUser3).Length > 0 Then Me.chartStatusUser.Series("Series3").Points.AddXY(n.ToString + "월", dt3(n - 1))
                If RcCode.fnGetComboTextValue(Me.cboCounselUser4).Length > 0 Then Me.chartStatusUser.Series("Series4").Points.AddXY(n.ToString + "월", dt4(n - 1))
                If RcCode.fnGetComboTextValue(Me.cboCounselUser5).Length > 0 Then Me.chartStatusUser.Series("Series5").Points.AddXY(n.ToString + "월", dt5(n - 1))
            Next
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            ' EndInit runs on every path, so the user chart is never left half-initialised after
            ' an error.
            Me.chartStatusUser.EndInit()
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub btnDailyRefresh_Click(sender As Object, e As EventArgs) Handles btnDailyRefresh.Click
        update_list()
    End Sub

    ''' <summary>
    ''' Switches the range picker to suit the chosen breakdown: day view for daily, month view for
    ''' monthly, and week view for both hourly and weekday. It then refreshes, and during Load that
    ''' refresh is dropped by the gate.
    ''' </summary>
    Private Sub cboStatusDiv_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboStatusDiv.SelectedIndexChanged
        Select Case Me.cboStatusDiv.fnGetSelectedKey()
            Case 0
                dtpBookingDaily.fnSetViewMode = rcDateTermSearch.ViewMode.Day
            Case 1
                dtpBookingDaily.fnSetViewMode = rcDateTermSearch.ViewMode.Month
            Case 2
                dtpBookingDaily.fnSetViewMode = rcDateTermSearch.ViewMode.Week
            Case 3
                dtpBookingDaily.fnSetViewMode = rcDateTermSearch.ViewMode.Week
        End Select
        update_list()
    End Sub

    Private Sub dtpBookingDaily_DateValueChanged(sender As Object, e As EventArgs) Handles dtpBookingDaily.DateValueChanged
        ' update_list repeats this check, so before Load completes the request is dropped either
        ' way.
        If FORM_LOAD_COMPLETE_TF = True Then
            update_list()
        End If
    End Sub

    Private Sub btnSearchDaily_Click(sender As Object, e As EventArgs) Handles btnSearchDaily.Click
        update_list()
    End Sub

    ''' <summary>
    ''' Unticking a series box reruns the query instead of hiding the series, because points are
    ''' only added for ticked boxes.
    ''' </summary>
    Private Sub chkDailyStatusAll_CheckedChanged() Handles chkDailyStatusAll.CheckedChanged
        update_list()
    End Sub

    Private Sub chkDailyStatusA_CheckedChanged() Handles chkDailyStatusA.CheckedChanged
        ' The division filter applies to series A and C, and the user filter to B and C. Each
        ' combo is enabled while at least one series that uses it is ticked.
        Me.cboCounselDivDaily.Enabled = Me.chkDailyStatusA.Checked Or Me.chkDailyStatusC.Checked
        update_list()
    End Sub

    Private Sub chkDailyStatusB_CheckedChanged() Handles chkDailyStatusB.CheckedChanged
        Me.cboCounselUserDaily.Enabled = Me.chkDailyStatusB.Checked Or Me.chkDailyStatusC.Checked
        update_list()
    End Sub
    Private Sub chkDailyStatusC_CheckedChanged() Handles chkDailyStatusC.CheckedChanged
        Me.cboCounselDivDaily.Enabled = Me.chkDailyStatusA.Checked Or Me.chkDailyStatusC.Checked
        Me.cboCounselUserDaily.Enabled = Me.chkDailyStatusB.Checked Or Me.chkDailyStatusC.Checked
        update_list()
    End Sub
    ''' <summary>
    ''' Every button and picker refreshes through update_list, and DoWork loads only the tab that is
    ''' selected at that moment.
    ''' </summary>
    Private Sub btnCounselStatusDivRefresh_Click(sender As Object, e As EventArgs) Handles btnCounselStatusDivRefresh.Click
        update_list()
    End Sub

    Private Sub dtpCounselStatusDiv_DateValueChanged(sender As Object, e As EventArgs) Handles dtpCounselStatusDiv.DateValueChanged
        update_list()
    End Sub

    Private Sub btnCounselStatusMethodRefresh_Click(sender As Object, e As EventArgs) Handles btnCounselStatusMethodRefresh.Click
        update_list()
    End Sub

    Private Sub dtpCounselStatusMethod_DateValueChanged(sender As Object, e As EventArgs) Handles dtpCounselStatusMethod.DateValueChanged
        update_list()
    End Sub

    Private Sub btnReserveUserRefresh_Click(sender As Object, e As EventArgs) Handles btnCounselUserRefresh.Click
        update_list()
    End Sub

    Private Sub dtpReserveUser_DateValueChanged(sender As Object, e As EventArgs) Handles dtpCounselUser.DateValueChanged
        update_list()
    End Sub

    ''' <summary>
    ''' Changes only the series type of points already drawn and runs no query. Key 0 gives Spline,
    ''' key 1 Column and anything else Line; Load's SelectedIndex = 0 sets Spline at startup.
    ''' </summary>
    Private Sub cboChartDivDaily_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboChartDivDaily.SelectedIndexChanged
        If Me.cboChartDivDaily.fnGetSelectedKey() = 0 Then
            Me.chartReserveDaily.Series("Series1").ChartType = DataVisualization.Charting.SeriesChartType.Spline
            Me.chartReserveDaily.Series("Series2").ChartType = DataVisualization.Charting.SeriesChartType.Spline
            Me.chartReserveDaily.Series("Series3").ChartType = DataVisualization.Charting.SeriesChartType.Spline
            Me.chartReserveDaily.Series("Series4").ChartType = DataVisualization.Charting.SeriesChartType.Spline
        ElseIf Me.cboChartDivDaily.fnGetSelectedKey() = 1 Then
            Me.chartReserveDaily.Series("Series1").ChartType = DataVisualization.Charting.SeriesChartType.Column
            Me.chartReserveDaily.Series("Series2").ChartType = DataVisualization.Charting.SeriesChartType.Column
            Me.chartReserveDaily.Series("Series3").ChartType = DataVisualization.Charting.SeriesChartType.Column
            Me.chartReserveDaily.Series("Series4").ChartType = DataVisualization.Charting.SeriesChartType.Column
        Else
            Me.chartReserveDaily.Series("Series1").ChartType = DataVisualization.Charting.SeriesChartType.Line
            Me.chartReserveDaily.Series("Series2").ChartType = DataVisualization.Charting.SeriesChartType.Line
            Me.chartReserveDaily.Series("Series3").ChartType = DataVisualization.Charting.SeriesChartType.Line
            Me.chartReserveDaily.Series("Series4").ChartType = DataVisualization.Charting.SeriesChartType.Line
        End If
    End Sub
End Class
