' Fills the member-status screen's list views and charts from stored procedures, and handles each
' tab's date pickers and its refresh, member popup, SMS, Excel and print buttons. Each UpdateList_
' method loads its result into the shared dt field, then clears and refills one list view or chart
' between BeginUpdate/BeginInit and the matching EndUpdate/EndInit in Finally. Progress goes out
' through BackgroundWorker1.ReportProgress using the shared intWork and intWorkRate counters,
' compared against ProgressBar1. Date changes and refresh clicks all go back through update_list.
' The popup and SMS buttons pass intMemberKey, which the selection handler at the end sets from
' the selected row of lvStatusMemberNew.
Imports System.ComponentModel
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports System.Data.SqlClient
Imports RiverControl
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Windows.Forms.DataVisualization

Partial Public Class ucStatusMember
    Inherits uc00UserControl

#Region "   ListUpdate"
    ''' <summary>
    ''' Loads the monthly totals for the year of dtpMonthlyDate's start date. Each row plots total
    ''' and new members on the chart, and adds a list row that shows each count with its change from
    ''' the previous row.
    ''' </summary>
    Private Sub UpdateList_MemberMonthly()
        Try
            Cursor = Cursors.WaitCursor

            ' The result replaces the shared dt, so any earlier table held there is dropped.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_MEMBERSTATUS_SELECT",
                                            New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                            New SqlParameter("@RegYear", CDate(dtpMonthlyDate.fnGetStartDate).Year))

            lvStatusMemberMonthly.BeginUpdate()
            lvStatusMemberMonthly.Items.Clear()

            ' BeginInit holds chart redrawing while both series are cleared and refilled, and
            ' EndInit in Finally releases it.
            chartMemberMonthly.BeginInit()
            chartMemberMonthly.Series("Series1").Points.Clear()
            chartMemberMonthly.Series("Series2").Points.Clear()
            Dim longMemberAll As Integer = 0
            Dim longMemberNew As Integer = 0
            Dim longBefore_MemberAll As Integer = 0
            Dim longBefore_MemberNew As Integer = 0

            If dt.Rows.Count > 0 Then
                For Each drCopy As DataRow In dt.Rows
                    ' intWork is only incremented here, so the caller must reset it to 0 for the
                    ' rate to run from 0 to 100.
                    intWork += 1
                    ' The rate is this row's share of all rows as a percentage; with 4 rows it
                    ' goes 25, 50, 75, 100.
                    intWorkRate = (intWork / dt.Rows.Count) * 100

                    ' Reports when the whole-number rate differs from the bar's current value, and
                    ' always on the last row, so no update is sent when the percentage has not
                    ' moved.
                    If intWork = dt.Rows.Count Or Not Math.Floor(intWorkRate) = ProgressBar1.Value Then
                        BackgroundWorker1.ReportProgress(intWorkRate)
                    End If

                    ' Series1 gets the running total and Series2 the new-member count, both on the
                    ' same month label, so the two series line up point by point.
                    chartMemberMonthly.Series("Series1").Points.AddXY(Ctype(drCopy("RegMonth"), Integer) & "월", drCopy("MemberAll"))
                    chartMemberMonthly.Series("Series2").Points.AddXY(Ctype(drCopy("RegMonth"), Integer) & "월", drCopy("MemberNew"))

                    Dim lvItem As ListViewItem = lvStatusMemberMonthly.Items.Add("", 0)
                    ' Without this the subitems would take the item's style, and the colours set
                    ' below for the change columns would not show.
                    lvItem.UseItemStyleForSubItems = False
                    ' The tag keeps the whole source row, so handlers can read other columns such
                    ' as MemberKey later without another query.
                    lvItem.Tag = New RcCode("", drCopy)
                    lvItem.Text = drCopy("RegMonth").ToString & "월"

                    ' Each change is measured against the previous row in result order, and the
                    ' first row is measured against 0. With MemberAll 120 then 135, the first row
                    ' shows ▲ 120 and the second ▲ 15.
                    longBefore_MemberAll = CInt(drCopy("MemberAll")) - longMemberAll
                    longBefore_MemberNew = CInt(drCopy("MemberNew")) - longMemberNew

                    ' These become the baseline for the next row's change, so they must be set
                    ' after the changes are worked out above.
                    longMemberAll = drCopy("MemberAll")
                    longMemberNew = drCopy("MemberNew")

                    lvItem.SubItems.Add(RcUserLib.fnFormatComma(longMemberAll.ToString))
                    ' No change shows a gray dash, a rise shows ▲ in orange-red, and a fall shows
                    ' ▼ in blue with the absolute value, so 130 after 135 shows ▼ 5.
                    If longBefore_MemberAll = 0 Then
                        lvItem.SubItems.Add("-").ForeColor = Color.Gray
                    Else
                        If longBefore_MemberAll > 0 Then
                            lvItem.SubItems.Add("▲ " & longBefore_MemberAll).ForeColor = Color.OrangeRed
                        Else
                            lvItem.SubItems.Add("▼ " & Math.Abs(longBefore_MemberAll)).ForeColor = Color.DodgerBlue
                        End If
                    End If

                    lvItem.SubItems.Add(RcUserLib.fnFormatComma(longMemberNew.ToString))
                    If longBefore_MemberNew = 0 Then
                        lvItem.SubItems.Add("-").ForeColor = Color.Gray
                    Else
                        If longBefore_MemberNew > 0 Then
                            lvItem.SubItems.Add("▲ " & longBefore_MemberNew).ForeColor = Color.OrangeRed
                        Else
                            lvItem.SubItems.Add("▼ " & Math.Abs(longBefore_MemberNew)).ForeColor = Color.DodgerBlue
                        End If
                    End If

                    ' The last column is RegDate as the procedure returns it, with no date
                    ' formatting.
                    lvItem.SubItems.Add(drCopy("RegDate").ToString)
                Next
            End If
        Catch ex As Exception
            Call fnErrorReport(Me.Text, ex)
        Finally
            ' Runs even when the query or a row conversion throws, so the list and chart are not
            ' left frozen and the wait cursor is always cleared.
            lvStatusMemberMonthly.EndUpdate()
            chartMemberMonthly.EndInit()
            Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Fills the registration-reason list with one item per row, showing only the RegReason text
    ''' and keeping the row in the tag.
    ''' </summary>
    Private Sub UpdateList_RegReason()
        Try
            Cursor = Cursors.WaitCursor

            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_REGREASON_SELECT",
                                            New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY))

            lvStatusRegReason.BeginUpdate()
            lvStatusRegReason.Items.Clear()

            If dt.Rows.Count > 0 Then
                For Each drCopy As DataRow In dt.Rows
                    intWork += 1
                    intWorkRate = (intWork / dt.Rows.Count) * 100

                    If intWork = dt.Rows.Count Or Not Math.Floor(intWorkRate) = ProgressBar1.Value Then
                        BackgroundWorker1.ReportProgress(intWorkRate)
                    End If

                    Dim lvItem As ListViewItem = lvStatusRegReason.Items.Add("", 0)
                    lvItem.UseItemStyleForSubItems = False
                    lvItem.Tag = New RcCode("", drCopy)
                    ' Only the caption is set and no subitems are added, so any other columns of
                    ' this list stay blank.
                    lvItem.Text = drCopy("RegReason").ToString

                Next
            End If
        Catch ex As Exception
            Call fnErrorReport(Me.Text, ex)
        Finally
            lvStatusRegReason.EndUpdate()
            Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Plots twelve monthly registration counts for one registration reason, for the year of
    ''' dtpRegReason's start date. The reason key and the login scope flags are passed to the
    ''' procedure.
    ''' </summary>
    Private Sub UpdateList_RegReason_Chart(ByVal intRegReasonKey As Integer)
        Try
            Cursor = Cursors.WaitCursor

            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_REGREASON_SELECT_STATUS",
                                            New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                            New SqlParameter("@AllMemberTF", VARS_ALL_MEMBER_TF),
                                            New SqlParameter("@AllGroupTF", VARS_ALL_GROUP_TF),
                                            New SqlParameter("@LoginUserKey", VARS_LOGIN_LOGINUSER_KEY),
                                            New SqlParameter("@RegYear", CDate(dtpRegReason.fnGetStartDate).Year),
                                            New SqlParameter("@RegReasonKey", intRegReasonKey))

            chartRegReason.BeginInit()
            chartRegReason.Series("Series1").Points.Clear()
            ' Seeding twelve zero points makes months with no rows show 0, and lets month N be
            ' reached as point index N - 1.
            For intCopyOrder As Integer = 1 To 12
                chartRegReason.Series("Series1").Points.AddXY(intCopyOrder & "월", 0)
            Next

            If dt.Rows.Count > 0 Then
                For Each drCopy As DataRow In dt.Rows
                    ' RegMonth 3 with RegCount 7 sets point index 2 to 7. A month outside 1 to 12
                    ' gives an out-of-range index, which ends the loop in the Catch.
                    chartRegReason.Series("Series1").Points(ctype(drCopy("RegMonth"), Integer) - 1).SetValueY(ctype(drCopy("RegCount"), Integer))
                Next
            End If
        Catch ex As Exception
            Call fnErrorReport(Me.Text, ex)
        Finally
            chartRegReason.EndInit()
            Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Fills the advertising-channel list with one item per row, showing only the AdverChannel text
    ''' and keeping the row in the tag, the same way as the reason list.
    ''' </summary>
    Private Sub UpdateList_AdverChannel()
        Try
            Cursor = Cursors.WaitCursor

            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_ADVERCHANNEL_SELECT",
                                            New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY))

            lvStatusAdverChannel.BeginUpdate()
            lvStatusAdverChannel.Items.Clear()

            If dt.Rows.Count > 0 Then
                For Each drCopy As DataRow In dt.Rows
                    intWork += 1
                    intWorkRate = (intWork / dt.Rows.Count) * 100

                    If intWork = dt.Rows.Count Or Not Math.Floor(intWorkRate) = ProgressBar1.Value Then
                        BackgroundWorker1.ReportProgress(intWorkRate)
                    End If

                    Dim lvItem As ListViewItem = lvStatusAdverChannel.Items.Add("", 0)
                    lvItem.UseItemStyleForSubItems = False
                    lvItem.Tag = New RcCode("", drCopy)
                    lvItem.Text = drCopy("AdverChannel").ToString

                Next
            End If
        Catch ex As Exception
            Call fnErrorReport(Me.Text, ex)
        Finally
            lvStatusAdverChannel.EndUpdate()
            Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Plots twelve monthly registration counts for one advertising channel, for the year of
    ''' dtpAdverChannel's start date, using the same zero-seeded layout as the reason chart.
    ''' </summary>
    Private Sub UpdateList_AdverChannel_Chart(ByVal intAdverChannelKey As Integer)
        Try
            Cursor = Cursors.WaitCursor

            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_ADVERCHANNEL_SELECT_STATUS",
                                            New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                            New SqlParameter("@AllMemberTF", VARS_ALL_MEMBER_TF),
                                            New SqlParameter("@AllGroupTF", VARS_ALL_GROUP_TF),
                                            New SqlParameter("@LoginUserKey", VARS_LOGIN_LOGINUSER_KEY),
                                            New SqlParameter("@RegYear", CDate(dtpAdverChannel.fnGetStartDate).Year),
                                            New SqlParameter("@AdverChannelKey", intAdverChannelKey))

            chartAdverChannel.BeginInit()
            chartAdverChannel.Series("Series1").Points.Clear()
            ' The twelve zero points must exist before the loop below, because it addresses them
            ' by RegMonth - 1 and does not add new ones.
            For intCopyOrder As Integer = 1 To 12
                chartAdverChannel.Series("Series1").Points.AddXY(intCopyOrder & "월", 0)
            Next

            If dt.Rows.Count > 0 Then
                For Each drCopy As DataRow In dt.Rows
                    chartAdverChannel.Series("Series1").Points(ctype(drCopy("RegMonth"), Integer) - 1).SetValueY(ctype(drCopy("RegCount"), Integer))
                Next
            End If
        Catch ex As Exception
            Call fnErrorReport(Me.Text, ex)
        Finally
            chartAdverChannel.EndInit()
            Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Runs two queries in turn, gender then age, and fills Chart1 and Chart2. Progress is split so
    ''' the gender rows fill 0 to 50 and the age rows fill 50 to 100.
    ''' </summary>
    Private Sub UpdateList_MemberPie()
        Try
            Cursor = Cursors.WaitCursor

            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_SELECT_DISTRIBUTION_GENDER",
                                                   New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                                   New SqlParameter("@AllMemberTF", VARS_ALL_MEMBER_TF),
                                                   New SqlParameter("@AllGroupTF", VARS_ALL_GROUP_TF),
                                                   New SqlParameter("@LoginUserKey", VARS_LOGIN_LOGINUSER_KEY))

            Chart1.BeginInit()
            Chart1.Series("Series1").Points.Clear()
            Dim strGenderDesc As String = ""
            If dt.Rows.Count > 0 Then
                For Each drCopy As DataRow In dt.Rows
                    intWork += 1
                    ' Multiplying by 50 instead of 100 keeps the gender pass in the first half of
                    ' the bar; with 2 rows the rate goes 25, then 50.
                    intWorkRate = (intWork / dt.Rows.Count) * 50

                    If intWork = dt.Rows.Count Or Not Math.Floor(intWorkRate) = ProgressBar1.Value Then
                        BackgroundWorker1.ReportProgress(intWorkRate)
                    End If

                    ' Codes "-1", "1" and "0" map to the unknown, male and female labels. Any
                    ' other code keeps the label from the previous row, or the empty string on the
                    ' first row.
                    Select Case drCopy("Gender").ToString
                        Case "-1"
                            strGenderDesc = "모름"
                        Case "1"
                            strGenderDesc = "남자"
                        Case "0"
                            strGenderDesc = "여자"
                    End Select

                    Chart1.Series("Series1").Points.AddXY(strGenderDesc, ctype(drCopy("MemberCount"), Integer))
                Next
            End If

            ' Overwrites dt with the age distribution, so the gender rows are no longer held after
            ' this point.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_SELECT_DISTRIBUTION_AGE",
                                                   New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                                   New SqlParameter("@AllMemberTF", VARS_ALL_MEMBER_TF),
                                                   New SqlParameter("@AllGroupTF", VARS_ALL_GROUP_TF),
                                                   New SqlParameter("@LoginUserKey", VARS_LOGIN_LOGINUSER_KEY))


            Chart2.BeginInit()
            Chart2.Series("Series1").Points.Clear()

            ' Resetting intWork makes the age rows count from zero again, while the 50 offset
            ' below keeps the bar moving forward from where the gender pass stopped.
            intWork = 0
            If dt.Rows.Count > 0 Then
                For Each drCopy As DataRow In dt.Rows
                    intWork += 1
                    ' With 5 age rows the rate goes 60, 70, 80, 90, 100.
                    intWorkRate = 50 + (intWork / dt.Rows.Count) * 50

                    ' Caps the rate so ReportProgress never gets more than 100.
                    If intWorkRate > 100 Then intWorkRate = 100

                    If intWork = dt.Rows.Count Or Not Math.Floor(intWorkRate) = ProgressBar1.Value Then
                        BackgroundWorker1.ReportProgress(intWorkRate)
                    End If

                    ' AgeRangeName is used as the X label as returned, and MemberCount is
                    ' converted to Integer for the Y value.
                    Chart2.Series("Series1").Points.AddXY(drCopy("AgeRangeName"), ctype(drCopy("MemberCount"), Integer))
                Next
            End If
        Catch ex As Exception
            Call fnErrorReport(Me.Text, ex)
        Finally
            ' Both charts are closed here whichever query failed, so neither is left in init mode.
            Chart1.EndInit()
            Chart2.EndInit()
            Cursor = Cursors.Default
        End Try
    End Sub

#End Region


    ''' <summary>
    ''' Changing the date reloads through update_list instead of refreshing only this tab.
    ''' </summary>
    Private Sub dtpMemberDate_DateValueChanged(sender As Object, e As EventArgs) Handles dtpMemberDate.DateValueChanged
        Call update_list()
    End Sub

    Private Sub btnMemberRefresh_Click(sender As Object, e As EventArgs) Handles btnMemberRefresh.Click
        Call update_list()
    End Sub

    Private Sub lvMemberPopup_Click(sender As Object, e As EventArgs) Handles lvMemberPopup.Click
        ' Opens the popup for intMemberKey, which is 0 when the new-member list has no selection.
        Call fnMemberPopup(Me.ParentForm, Me.intMemberKey)
    End Sub

    Private Sub lvMember_DoubleClick(sender As Object, e As EventArgs) Handles lvStatusMemberNew.DoubleClick
        Call fnMemberPopup(Me.ParentForm, Me.intMemberKey)
    End Sub

    Private Sub btnMemberSms_Click(sender As Object, e As EventArgs) Handles btnMemberSms.Click
        ' Sends SMS from the new-member list view. The False flag is passed unchanged to
        ' fnMemberSmsSend.
        Call fnMemberSmsSend(Me.ParentForm, Me.intMemberKey, lvStatusMemberNew, False)
    End Sub

    Private Sub btnMemberExcel_Click(sender As Object, e As EventArgs) Handles btnMemberExcel.Click
        ' Exports the list with the code page from settings, then records the export through
        ' fnAddWorking with zero counts.
        Call RcExcel.fnExcelOutput(lvStatusMemberNew, "신규회원", My.Settings.CONFIG_EXCEL_CODEPAGE)
        Call fnAddWorking(WORK_RUN, "신규 회원 엑셀 변환", 0, 0, 0, 0, False)
    End Sub

    Private Sub btnMemberPrint_Click(sender As Object, e As EventArgs) Handles btnMemberPrint.Click
        Dim strSearchKeyWord As String
        strSearchKeyWord = ""
        strSearchKeyWord = strSearchKeyWord.Trim.TrimEnd("/")

        ' Prints the list with its title, the picker's print date, the item count followed by the
        ' people-count suffix, and the company title. sbPrintDocument runs on the new instance at
        ' once, so nothing else holds it afterward.
        Call New RcPrintV2(lvStatusMemberNew, "신규회원", dtpMemberDate.fnGetPrintDate,
                           strSearchKeyWord, "", lvStatusMemberNew.Items.Count & "명",
                           VARS_LOGIN_COMPANY_TITLE, True).sbPrintDocument
    End Sub


    ''' <summary>
    ''' Like the other date pickers, this reloads through update_list.
    ''' </summary>
    Private Sub dtpSecedeDate_DateValueChanged(sender As Object, e As EventArgs) Handles dtpSecedeDate.DateValueChanged
        Call update_list()
    End Sub

    Private Sub btnSecedeRefresh_Click(sender As Object, e As EventArgs) Handles btnSecedeRefresh.Click
        Call update_list()
    End Sub

    Private Sub btnSecedeMemberPopup_Click(sender As Object, e As EventArgs) Handles btnSecedeMemberPopup.Click
        ' Uses the same intMemberKey as the other popup buttons, so it depends on whatever
        ' selection last set that field.
        Call fnMemberPopup(Me.ParentForm, Me.intMemberKey)
    End Sub

    Private Sub lvSecede_DoubleClick(sender As Object, e As EventArgs) Handles lvStatusMemberSecede.DoubleClick
        Call fnMemberPopup(Me.ParentForm, Me.intMemberKey)
    End Sub

    Private Sub btnSecedeSms_Click(sender As Object, e As EventArgs) Handles btnSecedeSms.Click
        ' Sends SMS from the expired-member list view with the same arguments used by the other
        ' tabs.
        Call fnMemberSmsSend(Me.ParentForm, Me.intMemberKey, lvStatusMemberSecede, False)
    End Sub

    Private Sub btnSecedeExcel_Click(sender As Object, e As EventArgs) Handles btnSecedeExcel.Click
        ' Exports the expired-member list with the configured code page and logs the export.
        Call RcExcel.fnExcelOutput(lvStatusMemberSecede, "만기회원", My.Settings.CONFIG_EXCEL_CODEPAGE)
        Call fnAddWorking(WORK_RUN, "만기 회원 엑셀 변환", 0, 0, 0, 0, False)
    End Sub

    Private Sub btnSecedePrint_Click(sender As Object, e As EventArgs) Handles btnSecedePrint.Click
        Dim strSearchKeyWord As String
        strSearchKeyWord = ""
        strSearchKeyWord = strSearchKeyWord.Trim.TrimEnd("/")

        ' Builds and prints the expired-member report at once, counting the rows of
        ' lvStatusMemberSecede for the summary.
        Call New RcPrintV2(lvStatusMemberSecede, "만기회원", dtpSecedeDate.fnGetPrintDate,
                           strSearchKeyWord, "", lvStatusMemberSecede.Items.Count & "명",
                           VARS_LOGIN_COMPANY_TITLE, True).sbPrintDocument
    End Sub

    Private Sub dtpPaymentSecedeDate_DateValueChanged(sender As Object, e As EventArgs) Handles dtpPaymentSecedeDate.DateValueChanged
        Call update_list()
    End Sub

    Private Sub btnPaymentRefresh_Click(sender As Object, e As EventArgs) Handles btnPaymentRefresh.Click
        Call update_list()
    End Sub


    Private Sub btnPaymentMemberPopup_Click(sender As Object, e As EventArgs) Handles btnPaymentMemberPopup.Click
        ' Opens the member popup for the shared intMemberKey, not for the row selected in
        ' lvStatusPaymentSecede.
        Call fnMemberPopup(Me.ParentForm, Me.intMemberKey)
    End Sub

    Private Sub lvStatusPaymentSecede_DoubleClick(sender As Object, e As EventArgs) Handles lvStatusPaymentSecede.DoubleClick
        Call fnMemberPopup(Me.ParentForm, Me.intMemberKey)
    End Sub

    Private Sub btnPaymentSms_Click(sender As Object, e As EventArgs) Handles btnPaymentSms.Click
        ' Sends SMS from the expired-membership list view.
        Call fnMemberSmsSend(Me.ParentForm, Me.intMemberKey, lvStatusPaymentSecede, False)
    End Sub

    Private Sub btnPaymentExccel_Click(sender As Object, e As EventArgs) Handles btnPaymentExcel.Click
        ' Exports the expired-membership list and logs it under its own work description.
        Call RcExcel.fnExcelOutput(lvStatusPaymentSecede, "만기회원권", My.Settings.CONFIG_EXCEL_CODEPAGE)
        Call fnAddWorking(WORK_RUN, "만기 회원권 엑셀 변환", 0, 0, 0, 0, False)
    End Sub

    Private Sub btnPaymentPrint_Click(sender As Object, e As EventArgs) Handles btnPaymentPrint.Click
        Dim strSearchKeyWord As String
        strSearchKeyWord = ""
        strSearchKeyWord = strSearchKeyWord.Trim.TrimEnd("/")
        ' Prints the expired-membership list with the date from dtpPaymentSecedeDate and the row
        ' count of that list.
        Call New RcPrintV2(lvStatusPaymentSecede, "만기회원권", dtpPaymentSecedeDate.fnGetPrintDate,
                           strSearchKeyWord, "", lvStatusPaymentSecede.Items.Count & "명",
                           VARS_LOGIN_COMPANY_TITLE, True).sbPrintDocument
    End Sub


    Private Sub dtpPaymentReDate_DateValueChanged(sender As Object, e As EventArgs) Handles dtpPaymentReDate.DateValueChanged
        Call update_list()
    End Sub

    Private Sub btnPaymentReRefresh_Click(sender As Object, e As EventArgs) Handles btnPaymentReRefresh.Click
        Call update_list()
    End Sub

    Private Sub btnPaymentReMemberPopup_Click(sender As Object, e As EventArgs) Handles btnPaymentReMemberPopup.Click
        ' Opens the popup for the shared intMemberKey, the same as the other popup buttons.
        Call fnMemberPopup(Me.ParentForm, Me.intMemberKey)
    End Sub

    Private Sub lvStatusPaymentRe_DoubleClick(sender As Object, e As EventArgs) Handles lvStatusPaymentRe.DoubleClick
        Call fnMemberPopup(Me.ParentForm, Me.intMemberKey)
    End Sub

    Private Sub btnPaymentReSms_Click(sender As Object, e As EventArgs) Handles btnPaymentReSms.Click
        ' Sends SMS from the re-registration list view.
        Call fnMemberSmsSend(Me.ParentForm, Me.intMemberKey, lvStatusPaymentRe, False)
    End Sub

    Private Sub btnPaymentReExcel_Click(sender As Object, e As EventArgs) Handles btnPaymentReExcel.Click
        ' Exports the re-registration list with the configured code page and logs it.
        Call RcExcel.fnExcelOutput(lvStatusPaymentRe, "재등록회원권", My.Settings.CONFIG_EXCEL_CODEPAGE)
        Call fnAddWorking(WORK_RUN, "재등록 회원권 엑셀 변환", 0, 0, 0, 0, False)
    End Sub

    Private Sub btnPaymentRePrint_Click(sender As Object, e As EventArgs) Handles btnPaymentRePrint.Click
        Dim strSearchKeyWord As String
        strSearchKeyWord = ""
        strSearchKeyWord = strSearchKeyWord.Trim.TrimEnd("/")

        ' Prints the re-registration list with the date from dtpPaymentReDate and the list's row
        ' count.
        Call New RcPrintV2(lvStatusPaymentRe, "재등록회원권", dtpPaymentReDate.fnGetPrintDate,
                           strSearchKeyWord, "", lvStatusPaymentRe.Items.Count & "명",
                           VARS_LOGIN_COMPANY_TITLE, True).sbPrintDocument
    End Sub


    Private Sub btnMonthlyRefresh_Click(sender As Object, e As EventArgs) Handles btnMonthlyRefresh.Click
        ' Refreshing the monthly tab goes through update_list, which is expected to call
        ' UpdateList_MemberMonthly.
        Call update_list()
    End Sub

    Private Sub btnMonthlyExcel_Click(sender As Object, e As EventArgs) Handles btnMonthlyExcel.Click
        ' Exports the monthly list, including its change columns as displayed, and logs the
        ' export.
        Call RcExcel.fnExcelOutput(lvStatusMemberMonthly, "월별인원현황", My.Settings.CONFIG_EXCEL_CODEPAGE)
        Call fnAddWorking(WORK_RUN, "월별 인원 현황 엑셀 변환", 0, 0, 0, 0, False)
    End Sub

    Private Sub dtpMonthlyDate_DateValueChanged(sender As Object, e As EventArgs) Handles dtpMonthlyDate.DateValueChanged
        Call update_list()
    End Sub

    Private Sub btnRegReasonRefresh_Click(sender As Object, e As EventArgs) Handles btnRegReasonRefresh.Click
        Call update_list()
    End Sub

    Private Sub btnRegReasonExcel_Click(sender As Object, e As EventArgs) Handles btnRegReasonExcel.Click
        ' Exports the registration-reason list and logs the export.
        Call RcExcel.fnExcelOutput(lvStatusRegReason, "등록목적별", My.Settings.CONFIG_EXCEL_CODEPAGE)
        Call fnAddWorking(WORK_RUN, "등록목적별 회원 엑셀 변환", 0, 0, 0, 0, False)
    End Sub

    ''' <summary>
    ''' A new year here affects the reason chart, because UpdateList_RegReason_Chart reads its year
    ''' from this picker.
    ''' </summary>
    Private Sub dtpRegReason_DateValueChanged(sender As Object, e As EventArgs) Handles dtpRegReason.DateValueChanged
        Call update_list()
    End Sub

    Private Sub btnAdverChannelRefresh_Click(sender As Object, e As EventArgs) Handles btnAdverChannelRefresh.Click
        Call update_list()
    End Sub

    Private Sub btnAdverChannelExcel_Click(sender As Object, e As EventArgs) Handles btnAdverChannelExcel.Click
        ' Exports the advertising-channel list and logs the export.
        Call RcExcel.fnExcelOutput(lvStatusAdverChannel, "유입경로별", My.Settings.CONFIG_EXCEL_CODEPAGE)
        Call fnAddWorking(WORK_RUN, "유입경로별 회원 엑셀 변환", 0, 0, 0, 0, False)
    End Sub

    ''' <summary>
    ''' A new year here affects the channel chart, because UpdateList_AdverChannel_Chart reads its
    ''' year from this picker.
    ''' </summary>
    Private Sub dtpAdverChannel_DateValueChanged(sender As Object, e As EventArgs) Handles dtpAdverChannel.DateValueChanged
        Call update_list()
    End Sub

    ''' <summary>
    ''' Sets intMemberKey for the popup and SMS handlers. With no selection, the key falls back to 0
    ''' so no earlier member stays selected.
    ''' </summary>
    Private Sub lvMember_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvStatusMemberNew.SelectedIndexChanged
        If lvStatusMemberNew.SelectedItems.Count = 0 Then
            intMemberKey = 0
            Exit Sub
        End If

        Try
            ' Reads MemberKey from the row stored in the item's tag. If the tag is not an RcCode
            ' row or lacks that column, the error is reported and intMemberKey keeps its previous
            ' value.
            intMemberKey = RcCode.fnCtype(lvStatusMemberNew.SelectedItems(0).Tag).fnCodeRow.Item("MemberKey")
        Catch ex As Exception
            Call fnErrorReport(Me.Text, ex)
        End Try
    End Sub
End Class
