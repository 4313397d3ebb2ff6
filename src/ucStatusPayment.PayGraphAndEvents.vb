' Fills the payment-analysis charts and wires the control's buttons, pickers, checkboxes and combo
' boxes to the refresh and print routines. UpdateList_PayGraph runs four stored-procedure queries
' over the dtpPayGraphDate range and plots each result as label/amount points. Most handlers just
' call update_list, which rebuilds data. The chart-type and list-check handlers only redraw an
' existing chart. The checkbox and daily date handlers wait for FORM_LOAD_COMPLETE_TF so they do
' not reload during initial setup.
Imports System.Data.SqlClient
Imports System.Windows.Forms.DataVisualization.Charting
Imports RiverControl

Partial Public Class ucStatusPayment
    Inherits RenriLia.uc00UserControl

    ''' <summary>
    ''' Rebuilds the gender, age, registration-reason and advertising-channel charts from four
    ''' procedures that share one parameter set: login user, shop, menu-scope flags and the
    ''' dtpPayGraphDate start/end. Each query reuses the shared dt field, so dt holds only the
    ''' channel result afterwards. Any exception jumps to the error report, so charts queried before
    ''' the failure keep their new points and later ones stay empty.
    ''' </summary>
    Private Sub UpdateList_PayGraph()
        Try
            Me.Cursor = Cursors.WaitCursor

            ' BeginInit suspends chart updates while points are cleared and added. The Finally
            ' block pairs each call with EndInit, so the charts resume even when a query throws.
            chartGender.BeginInit()
            chartAge.BeginInit()
            chartReason.BeginInit()
            chartChannel.BeginInit()

            ' Clearing all four series first means a failed or empty query leaves a blank chart
            ' rather than stale points from the previous date range.
            chartGender.Series("Series1").Points.Clear()
            chartAge.Series("Series1").Points.Clear()
            chartReason.Series("Series1").Points.Clear()
            chartChannel.Series("Series1").Points.Clear()

            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_PAYMENT_SELECT_GRAPH_GENDER",
            New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
            New SqlParameter("@ShopKey", VARS.VARS_SHOP_KEY),
                New SqlParameter("@AllMemberTF", VARS_MENUUSE.VARS_ALL_MEMBER_TF),
                New SqlParameter("@AllGroupTF", VARS_MENUUSE.VARS_ALL_GROUP_TF),
                New SqlParameter("@LoginUserKey", VARS.VARS_LOGIN_LOGINUSER_KEY),
                                New SqlParameter("@StartDate", dtpPayGraphDate.fnGetStartDate),
                                        New SqlParameter("@EndDate", dtpPayGraphDate.fnGetEndDate))

            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    ' Gender codes map to fixed labels: -2 non-member, -1 unknown, 0 female, 1
                    ' male. There is no Case Else, so any other code adds no point. For example, a
                    ' row with Gender 0 and PayPrice 15000 adds the point ("여", 15000).
                    Select Case CType(dr("Gender"), Integer)
                        Case -2
                            chartGender.Series("Series1").Points.AddXY("비회원", CType(dr("PayPrice"), Integer))
                        Case -1
                            chartGender.Series("Series1").Points.AddXY("알수없음", CType(dr("PayPrice"), Integer))
                        Case 0
                            chartGender.Series("Series1").Points.AddXY("여", CType(dr("PayPrice"), Integer))
                        Case 1
                            chartGender.Series("Series1").Points.AddXY("남", CType(dr("PayPrice"), Integer))
                    End Select
                Next
            End If

            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_PAYMENT_SELECT_GRAPH_AGE",
            New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
            New SqlParameter("@ShopKey", VARS.VARS_SHOP_KEY),
                New SqlParameter("@AllMemberTF", VARS_MENUUSE.VARS_ALL_MEMBER_TF),
                New SqlParameter("@AllGroupTF", VARS_MENUUSE.VARS_ALL_GROUP_TF),
                New SqlParameter("@LoginUserKey", VARS.VARS_LOGIN_LOGINUSER_KEY),
                                New SqlParameter("@StartDate", dtpPayGraphDate.fnGetStartDate),
                                        New SqlParameter("@EndDate", dtpPayGraphDate.fnGetEndDate))

            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    ' Age rows are plotted as returned, using the procedure's AgeRangeName text as
                    ' the label, so the order and naming of ranges come entirely from the query.
                    chartAge.Series("Series1").Points.AddXY(dr("AgeRangeName").ToString, CType(dr("PayPrice"), Integer))
                Next
            End If

            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_PAYMENT_SELECT_GRAPH_REASON",
            New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
            New SqlParameter("@ShopKey", VARS.VARS_SHOP_KEY),
                New SqlParameter("@AllMemberTF", VARS_MENUUSE.VARS_ALL_MEMBER_TF),
                New SqlParameter("@AllGroupTF", VARS_MENUUSE.VARS_ALL_GROUP_TF),
                New SqlParameter("@LoginUserKey", VARS.VARS_LOGIN_LOGINUSER_KEY),
                                New SqlParameter("@StartDate", dtpPayGraphDate.fnGetStartDate),
                                        New SqlParameter("@EndDate", dtpPayGraphDate.fnGetEndDate))

            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    ' RegReason is compared as text. "-2" and "-1" get the non-member and unknown
                    ' labels, and any other value becomes the label itself. A reason "Referral"
                    ' with PayPrice 30000 adds ("Referral", 30000).
                    Select Case dr("RegReason").ToString
                        Case "-2"
                            chartReason.Series("Series1").Points.AddXY("비회원", CType(dr("PayPrice"), Integer))
                        Case "-1"
                            chartReason.Series("Series1").Points.AddXY("알수없음", CType(dr("PayPrice"), Integer))
                        Case Else
                            chartReason.Series("Series1").Points.AddXY(dr("RegReason").ToString, CType(dr("PayPrice"), Integer))
                    End Select
                Next
            End If


            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_PAYMENT_SELECT_GRAPH_ADVERCHANNEL",
            New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
            New SqlParameter("@ShopKey", VARS.VARS_SHOP_KEY),
                New SqlParameter("@AllMemberTF", VARS_MENUUSE.VARS_ALL_MEMBER_TF),
                New SqlParameter("@AllGroupTF", VARS_MENUUSE.VARS_ALL_GROUP_TF),
                New SqlParameter("@LoginUserKey", VARS.VARS_LOGIN_LOGINUSER_KEY),
                                New SqlParameter("@StartDate", dtpPayGraphDate.fnGetStartDate),
                                        New SqlParameter("@EndDate", dtpPayGraphDate.fnGetEndDate))

            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    ' Same mapping as the reason chart, applied to AdverChannel: the two negative
                    ' codes get fixed labels and every other value is shown as-is.
                    Select Case dr("AdverChannel").ToString
                        Case "-2"
                            chartChannel.Series("Series1").Points.AddXY("비회원", CType(dr("PayPrice"), Integer))
                        Case "-1"
                            chartChannel.Series("Series1").Points.AddXY("알수없음", CType(dr("PayPrice"), Integer))
                        Case Else
                            chartChannel.Series("Series1").Points.AddXY(dr("AdverChannel").ToString, CType(dr("PayPrice"), Integer))
                    End Select
                Next
            End If

        Catch ex As Exception
            ' Reports with the control's Text as context. It does not rethrow, so the caller
            ' continues as if the refresh finished.
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            chartGender.EndInit()
            chartAge.EndInit()
            chartReason.EndInit()
            chartChannel.EndInit()

            ' Restored in Finally so the wait cursor never sticks after an error.
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub dtpPaymentDate_DateValueChanged(sender As Object, e As EventArgs) Handles dtpPaymentDate.DateValueChanged
        ' Moves the calendar to the picker's start date before reloading, so the calendar view and
        ' the list follow the same period.
        UcCalendar1.setDate = dtpPaymentDate.fnGetStartDate
        update_list()
    End Sub

    Private Sub btnPaymentRefresh_Click(sender As Object, e As EventArgs) Handles btnPaymentRefresh.Click
        update_list()
    End Sub



    Private Sub btnAccountDetail_Click(sender As Object, e As EventArgs) Handles btnAccountDetail.Click
        ' Opens the detail dialog for the date selected in the calendar. Using disposes the form
        ' once the modal dialog closes.
        Using frmStatusPaymentDetail As New frmStatusPaymentDetail(UcCalendar1.getCalendar.DateSelected)
            frmStatusPaymentDetail.ShowDialog()
        End Using
    End Sub

    Private Sub UcCalendar1_PlanAdd(sender As Object, e As RiverSchedule.Events.AppointmentCreateEventArgs) Handles UcCalendar1.PlanAdd
        ' Creating a calendar entry is redirected to the detail dialog for the clicked date.
        ' e.Date is nullable, so .Value requires the event to carry a date.
        Using frmStatusPaymentDetail As New frmStatusPaymentDetail(e.Date.Value)
            frmStatusPaymentDetail.ShowDialog()
        End Using
    End Sub

    Private Sub UcCalendar1_PlanEdit(sender As Object, e As RiverSchedule.Events.AppointmentEditEventArgs) Handles UcCalendar1.PlanEdit
        ' Editing an entry also opens the detail dialog, keyed by the appointment's start date
        ' rather than the appointment itself.
        Using frmStatusPaymentDetail As New frmStatusPaymentDetail(e.Appointment.DateStart)
            frmStatusPaymentDetail.ShowDialog()
        End Using
    End Sub

    Private Sub btnPaymentExcel_Click(sender As Object, e As EventArgs) Handles btnPaymentExcel.Click
        ' Exports the list view's current rows, titled "정산달력", using the code page from
        ' application settings. A work-log entry is then recorded for the export.
        RcExcel.fnExcelOutput(lvStatusPayment, "정산달력", My.Settings.CONFIG_EXCEL_CODEPAGE)
        FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_RUN, "정산 달력 엑셀 변환", 0, 0, 0, 0, False)
    End Sub

    Private Sub btnPaymentPrint_Click(sender As Object, e As EventArgs) Handles btnPaymentPrint.Click
        ' Prints the calendar control as drawn, which differs from the list-based print below.
        UcCalendar1.getCalendar.Print()
    End Sub

    Private Sub btnPaymentPrintRight_Click(sender As Object, e As EventArgs) Handles btnPaymentPrintRight.Click
        Dim strFooter As String = ""
        strFooter = strFooter.Trim.TrimEnd("/"c)
        ' Prints the list view with the same title, the picker's print-date text, the company
        ' title and an empty footer. sbPrintDocument runs the print immediately.
        Dim _RcPrint As RcPrintV2 = New RcPrintV2(lvStatusPayment, "정산달력", dtpPaymentDate.fnGetPrintDate, strFooter, "", "", VARS.VARS_LOGIN_COMPANY_TITLE, False)
        _RcPrint.sbPrintDocument()
    End Sub


    Private Sub btnDailyRefresh_Click(sender As Object, e As EventArgs) Handles btnDailyRefresh.Click
        update_list()
    End Sub

    Private Sub cboStatusDiv_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboStatusDiv.SelectedIndexChanged

        ' Keys 0 and 1 switch the daily picker to month and week selection. Keys 2 and 3 both use
        ' single-date selection. Any other key leaves the mode unchanged but still reloads.
        Select Case cboStatusDiv.fnGetSelectedKey()
            Case 0
                dtpPayDaily.fnSetViewMode = rcDateTermSearch.ViewMode.View_MonthOnly
            Case 1
                dtpPayDaily.fnSetViewMode = rcDateTermSearch.ViewMode.View_WeekOnly
            Case 2
                dtpPayDaily.fnSetViewMode = rcDateTermSearch.ViewMode.View_DateOnly
            Case 3
                dtpPayDaily.fnSetViewMode = rcDateTermSearch.ViewMode.View_DateOnly
        End Select
        update_list()
    End Sub

    Private Sub dtpPayDaily_DateValueChanged(sender As Object, e As EventArgs) Handles dtpPayDaily.DateValueChanged
        ' The guard skips reloads fired while the form is still assigning initial values; once
        ' loading completes every date change requeries.
        If FORM_LOAD_COMPLETE_TF = True Then
            update_list()
        End If
    End Sub

    Private Sub btnSearchDaily_Click(sender As Object, e As EventArgs) Handles btnSearchDaily.Click
        update_list()
    End Sub

    ''' <summary>
    ''' Has no parameters because the handler ignores sender and event data; VB allows this relaxed
    ''' signature for Handles.
    ''' </summary>
    Private Sub chkStatusAll_CheckedChanged() Handles chkStatusAll.CheckedChanged
        If FORM_LOAD_COMPLETE_TF = True Then
            update_list()
        End If
    End Sub

    Private Sub chkStatusA_CheckedChanged() Handles chkStatusA.CheckedChanged
        If FORM_LOAD_COMPLETE_TF = True Then
            update_list()
        End If
    End Sub

    Private Sub chkStatusB_CheckedChanged() Handles chkStatusB.CheckedChanged
        ' The product, staff and member-group filters are enabled whenever B or C is checked. Both
        ' handlers compute the same expression, so the state is consistent whichever box changed.
        ' The enabling runs even before loading completes, and only the reload is guarded.
        cboProductDaily.Enabled = chkStatusB.Checked Or chkStatusC.Checked
        cboUserNameDaily.Enabled = chkStatusB.Checked Or chkStatusC.Checked
        cboMemberGroupDaily.Enabled = chkStatusB.Checked Or chkStatusC.Checked
        If FORM_LOAD_COMPLETE_TF = True Then
            update_list()
        End If
    End Sub

    Private Sub chkStatusC_CheckedChanged() Handles chkStatusC.CheckedChanged
        cboProductDaily.Enabled = chkStatusB.Checked Or chkStatusC.Checked
        cboUserNameDaily.Enabled = chkStatusB.Checked Or chkStatusC.Checked
        cboMemberGroupDaily.Enabled = chkStatusB.Checked Or chkStatusC.Checked
        If FORM_LOAD_COMPLETE_TF = True Then
            update_list()
        End If
    End Sub

    Private Sub dtpPayGraphProduct_DateValueChanged(sender As Object, e As EventArgs) Handles dtpPayGraphProduct.DateValueChanged
        update_list()
    End Sub

    Private Sub cboProductGroup_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboProductGroup.SelectedIndexChanged
        update_list()
    End Sub

    Private Sub cboChartDivProduct_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboChartDivProduct.SelectedIndexChanged
        ' Only redraws from already-loaded list data. The chart style changes without a new
        ' database query.
        UpdateList_ProductGraph_Chart()
    End Sub

    Private Sub lvPayGraphProduct_CheckedCountChange(ByVal CheckedCount As Integer) Handles lvPayGraphProduct.CheckedCountChange
        ' Redraws whenever the number of checked product rows changes, so the chart shows just the
        ' checked items.
        UpdateList_ProductGraph_Chart()
    End Sub

    Private Sub btnPrintPayGraphProduct_Click(sender As Object, e As EventArgs) Handles btnPrintPayGraphProduct.Click
        ' Forces landscape on the chart's own print document before preview. The setting persists
        ' on that document for later prints.
        Dim _p As PrintingManager = chartProduct.Printing
        _p.PrintDocument.DefaultPageSettings.Landscape = True
        _p.PrintPreview()
    End Sub

    Private Sub dtpPayGraphGroup_DateValueChanged(sender As Object, e As EventArgs) Handles dtpPayGraphGroup.DateValueChanged
        update_list()
    End Sub

    Private Sub cboChartDivGroup_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboChartDivGroup.SelectedIndexChanged
        UpdateList_GroupGraph_Chart()
    End Sub

    Private Sub lvPayGraphGroup_CheckedCountChange(ByVal CheckedCount As Integer) Handles lvPayGraphGroup.CheckedCountChange
        UpdateList_GroupGraph_Chart()
    End Sub

    Private Sub btnPrintPayGraphGroup_Click(sender As Object, e As EventArgs) Handles btnPrintPayGraphGroup.Click
        Dim _p As PrintingManager = chartGroup.Printing
        _p.PrintDocument.DefaultPageSettings.Landscape = True
        _p.PrintPreview()
    End Sub

    Private Sub dtpPayGraphUser_DateValueChanged(sender As Object, e As EventArgs) Handles dtpPayGraphUser.DateValueChanged
        update_list()
    End Sub

    ''' <summary>
    ''' Toggling this switch changes what the user graph loads, so it needs a full update_list
    ''' rather than a chart redraw.
    ''' </summary>
    Private Sub rsPayUserTF_CheckedChanged() Handles rsPayUserTF.CheckedChanged
        update_list()
    End Sub

    Private Sub cboChartDivUser_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboChartDivUser.SelectedIndexChanged
        UpdateList_UserGraph_Chart()
    End Sub

    Private Sub lvPayGraphUser_CheckedCountChange(ByVal CheckedCount As Integer) Handles lvPayGraphUser.CheckedCountChange
        UpdateList_UserGraph_Chart()
    End Sub

    Private Sub btnPrintPayGraphUser_Click(sender As Object, e As EventArgs) Handles btnPrintPayGraphUser.Click
        Dim _p As PrintingManager = chartUser.Printing
        _p.PrintDocument.DefaultPageSettings.Landscape = True
        _p.PrintPreview()
    End Sub

    Private Sub dtpPayGraphWeather_DateValueChanged(sender As Object, e As EventArgs) Handles dtpPayGraphWeather.DateValueChanged
        update_list()
    End Sub

    Private Sub dtpPayGraphDate_DateValueChanged(sender As Object, e As EventArgs) Handles dtpPayGraphDate.DateValueChanged
        update_list()
    End Sub

    Private Sub cboChartDivDaily_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboChartDivDaily.SelectedIndexChanged
        '꺾은선 "Line"
        '영역형 "Area"
        '묶은 막대형 "Bar"
        '묶은 세로 막대형 "Column"
        If cboChartDivDaily.fnGetSelectedKey() = 0 Then
            chartPaymentDaily.Series("Series1").ChartType = SeriesChartType.Spline
            chartPaymentDaily.Series("Series2").ChartType = SeriesChartType.SplineArea
            chartPaymentDaily.Series("Series3").ChartType = SeriesChartType.Spline
            chartPaymentDaily.Series("Series4").ChartType = SeriesChartType.SplineArea
        ElseIf cboChartDivDaily.fnGetSelectedKey() = 1 Then
            chartPaymentDaily.Series("Series1").ChartType = SeriesChartType.Column
            chartPaymentDaily.Series("Series2").ChartType = SeriesChartType.Column
            chartPaymentDaily.Series("Series3").ChartType = SeriesChartType.Column
            chartPaymentDaily.Series("Series4").ChartType = SeriesChartType.Column
        Else
            chartPaymentDaily.Series("Series1").ChartType = SeriesChartType.Line
            chartPaymentDaily.Series("Series2").ChartType = SeriesChartType.Area
            chartPaymentDaily.Series("Series3").ChartType = SeriesChartType.Line
            chartPaymentDaily.Series("Series4").ChartType = SeriesChartType.Area
        End If
    End Sub

End Class
