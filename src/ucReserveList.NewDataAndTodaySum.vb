' Refreshes two parts of the reservation screen from stored procedures on the main server.
' update_newdata polls for new counts at most once every five minutes during daytime hours and
' marks the today and outside-reservation tabs with an icon. UpdateList_TodaySum fills the today
' summary list with one row per hour and reports progress through BackgroundWorker1 as it reads
' rows. Both show a wait cursor while working, pass any exception to FUNC_COMMON.fnErrorReport,
' and restore the cursor in Finally.
Imports System.Data.SqlClient
Imports RiverControl
Imports RiverControl.RcSpread

Partial Public Class ucReserveList
    Inherits uc00UserControl

    ''' <summary>
    ''' Polls only when the last check is at least five minutes old. Calls outside the time window
    ''' exit before the timestamp is set, so the next call checks again.
    ''' </summary>
    Private Sub update_newdata()
        Dim dt As DataTable

        If dtpLastCheckNewData <= Now.AddMinutes(-5) Then

            ' Runs for hours 7 through 22, that is from 07:00 to 22:59.
            If Now.Hour < 7 Or Now.Hour > 22 Then Exit Sub

            Try
                Me.Cursor = Cursors.WaitCursor

                dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_APPINFO_SELECT_NEWDATA", _
                                         New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY))

                If dt.Rows.Count > 0 Then
                    ' Each row overwrites both tab icons, so when there are several rows the last
                    ' one decides. When there are no rows the icons keep their previous state.
                    For Each dr As DataRow In dt.Rows
                        If dr.Item("CntReserve") = 0 Then
                            ' Index -1 clears the tab image; index 0 shows the first image in the
                            ' tab control's image list.
                            tabToday.ImageIndex = -1
                        Else
                            tabToday.ImageIndex = 0
                        End If

                        If dr.Item("CntReserveReq") = 0 Then
                            tabOutReserve.ImageIndex = -1
                        Else
                            tabOutReserve.ImageIndex = 0
                        End If
                    Next
                End If

            Catch ex As Exception
                Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
            Finally
                ' Set in Finally so that a failed query also waits the full five minutes before
                ' the next attempt.
                dtpLastCheckNewData = Now
                Me.Cursor = Cursors.Default

            End Try

        End If

    End Sub

    ''' <summary>
    ''' Builds the hourly summary from the today filter controls. When the count-only box is
    ''' unchecked, hours with no returned row get grey placeholder rows, from the business start
    ''' hour through the end hour inclusive.
    ''' </summary>
    Private Sub UpdateList_TodaySum()

        Try
            Me.Cursor = Cursors.WaitCursor

            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_RESERVE_SELECT_TODAY", _
                                     New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY), _
                                     New SqlClient.SqlParameter("@ShopKey", VARS_SHOP_KEY), _
                                     New SqlClient.SqlParameter("@AllMemberTF", VARS_ALL_MEMBER_TF), _
                                     New SqlClient.SqlParameter("@AllGroupTF", VARS_ALL_GROUP_TF), _
                                     New SqlClient.SqlParameter("@LoginUserKey", VARS_LOGIN_LOGINUSER_KEY), _
                                     New SqlClient.SqlParameter("@ReserveTypeKey", cboReserveTypeToday.fnGetSelectedKey), _
                                     New SqlClient.SqlParameter("@ReserveStatus", RcCode.fnGetComboValue(cboReserveStatusToday)), _
                                     New SqlClient.SqlParameter("@ReserveUserName", RcCode.fnGetComboTextValue(cboReserveUserNameToday)), _
                                     New SqlClient.SqlParameter("@StartDate", dtpReserveDateToday.fnGetStartDate), _
                                     New SqlClient.SqlParameter("@EndDate", dtpReserveDateToday.fnGetEndDate))

            lvReserveTodaySum.BeginUpdate()
            lvReserveTodaySum.Items.Clear()

            ' intBizHour is the next hour still to be shown, and the gap fill relies on rows
            ' arriving in ascending hour order with one row per hour. For example, with start 9
            ' and rows for 10 and 13 the list shows placeholder 9, row 10, placeholders 11 and 12,
            ' row 13, and the tail loop then adds 14 up to the end hour.
            Dim intBizHour As Integer = VARS_RESERVE_BIZ_HOUR_START
            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows

                    intWork += 1
                    ' Percentage of rows read. With 3 rows the first gives 33.33, which is
                    ' reported when its floor differs from the progress bar value; the last row is
                    ' reported regardless.
                    intWorkRate = (CDbl(intWork) / CDbl(dt.Rows.Count)) * 100
                    If intWork = dt.Rows.Count Or Math.Floor(intWorkRate) <> Me.ProgressBar1.Value Then
                        BackgroundWorker1.ReportProgress(intWorkRate)
                    End If

                    If chkViewReserveCountTF.Checked = False Then
                        'Reserve Data 가 없는 시간 Base Rows를 표시해준다.
                        Do While intBizHour < CInt(dr.Item("ReserveTime"))
                            Dim bi As ListViewItem = lvReserveTodaySum.Items.Add("", 0)
                            ' Needed so the per-subitem ForeColor settings below take effect
                            ' instead of the item's own style.
                            bi.UseItemStyleForSubItems = False
                            bi.Tag = New RcCode(intBizHour.ToString)
                            ' In 24-hour mode the label reads, for example, 13시. Otherwise hours
                            ' below 12 get the 오전 prefix, 12 stays 오후12시, and later hours subtract
                            ' 12, so 13 becomes 오후1시.
                            If VARS_RESERVE_24HOUR_TF = True Then
                                bi.Text = intBizHour.ToString + "시"

                            ElseIf intBizHour < 12 Then
                                bi.Text = "오전" + intBizHour.ToString + "시"
                            ElseIf intBizHour = 12 Then
                                bi.Text = "오후12시"
                            Else
                                bi.Text = "오후" + (intBizHour - 12).ToString + "시"
                            End If
                            bi.SubItems.Add("-").ForeColor = Color.Gray
                            bi.SubItems.Add("-").ForeColor = Color.Gray
                            bi = Nothing

                            intBizHour += 1
                        Loop
                    End If

                    Dim li As ListViewItem = lvReserveTodaySum.Items.Add("", 0)
                    li.UseItemStyleForSubItems = False
                    ' Unlike placeholders, data rows carry the DataRow in the tag as well as the
                    ' hour.
                    li.Tag = New RcCode(dr.Item("ReserveTime").ToString, dr)

                    If VARS_RESERVE_24HOUR_TF = True Then
                        li.Text = dr.Item("ReserveTime").ToString + "시"

                    ElseIf CInt(dr.Item("ReserveTime")) < 12 Then
                        li.Text = "오전" + dr.Item("ReserveTime").ToString + "시"
                    ElseIf CInt(dr.Item("ReserveTime")) = 12 Then
                        li.Text = "오후12시"
                    Else
                        li.Text = "오후" + (dr.Item("ReserveTime") - 12).ToString + "시"
                    End If

                    ' A zero count shows a grey dash, the same as placeholder rows.
                    If dr.Item("ReserveCount") > 0 Then
                        li.SubItems.Add(dr.Item("ReserveCount").ToString + "건").ForeColor = Color.MediumSeaGreen
                    Else
                        li.SubItems.Add("-").ForeColor = Color.Gray
                    End If

                    If dr.Item("CancelCount") > 0 Then
                        li.SubItems.Add(dr.Item("CancelCount").ToString + "건").ForeColor = Color.OrangeRed
                    Else
                        li.SubItems.Add("-").ForeColor = Color.Gray
                    End If

                    li = Nothing
                    ' Moves past this row's hour so the next gap fill starts after it.
                    intBizHour += 1

                Next
            End If

            ' Pads the hours after the last row; when there are no rows at all this covers the
            ' whole business day.
            If chkViewReserveCountTF.Checked = False Then
                '최대 시간까지 Reserve Data 가 없는 시간 Base Rows를 표시해준다.
                Do While intBizHour <= VARS_RESERVE_BIZ_HOUR_END
                    Dim bi As ListViewItem = lvReserveTodaySum.Items.Add("", 0)
                    bi.UseItemStyleForSubItems = False
                    bi.Tag = New RcCode(intBizHour.ToString)
                    If VARS_RESERVE_24HOUR_TF = True Then
                        bi.Text = intBizHour.ToString + "시"

                    ElseIf intBizHour < 12 Then
                        bi.Text = "오전" + intBizHour.ToString + "시"
                    ElseIf intBizHour = 12 Then
                        bi.Text = "오후12시"
                    Else
                        bi.Text = "오후" + (intBizHour - 12).ToString + "시"
                    End If
                    bi.SubItems.Add("-").ForeColor = Color.Gray
                    bi.SubItems.Add("-").ForeColor = Color.Gray
                    bi = Nothing

                    intBizHour += 1
                Loop
            End If

        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            ' Called in Finally so the list repaints even when a row fails partway through.
            lvReserveTodaySum.EndUpdate()
            Me.Cursor = Cursors.Default

        End Try
    End Sub


End Class
