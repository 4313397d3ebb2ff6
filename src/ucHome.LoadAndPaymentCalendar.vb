' Drives a home-screen user control: on load it shows or hides its buttons and panels from the
' login and menu flags, reads home settings, then fills the SMS balance, the month calendar and
' the side lists. The month calendar goes through a BackgroundWorker whose DoWork marshals the
' whole fill back onto the UI thread, so progress is reported while the appointment list is built.
' A load asked for during a running one sets a pending flag, and the completed handler starts it
' again. The payment calendar adds optional weather icons and two amount entries per day, and
' totals them into a status line.
Imports System.ComponentModel
Imports RiverControl.RcUserLib
Imports RiverSchedule.Data
Imports System.Data.SqlClient
Imports System.Globalization

Partial Public Class ucHome
    Inherits uc00UserControl

    Public WithEvents imgReserve As ImageList

    '환경설정사용

#Region "LOAD"
    ''' <summary> 폼로드 </summary>
    Private Sub ucHome_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.SetStyle(ControlStyles.OptimizedDoubleBuffer, True)
        Me.SetStyle(ControlStyles.EnableNotifyMessage, True)
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint, True)
        Me.UpdateStyles()

        ' Holds yesterday at midnight: today's date is built with a zero time and then one day is
        ' subtracted.
        dtpYes = New Date(Now.Year, Now.Month, Now.Day, 0, 0, 0)
        dtpYes = dtpYes.AddDays(-1)

        lblCalendar.Text = String.Format(" {0} 정산 달력", Now.ToString("yyyy년 MM월"))
        UcCalendar1.setDate = Now

        txtCompanyTitle.Text = VARS_LOGIN_COMPANY_TITLE
        If VARS_LOGIN_TEST_MODE_TF Then btnSmsRecharge.Enabled = False

        btnPay.Visible = VARS_USE_PAYMENT_TF And VARS_MENU_PAYMENT_TF
        btnReserve.Visible = VARS_USE_RESERVE_TF And VARS_MENU_RESERVE_TF
        btnCounsel.Visible = VARS_USE_COUNSEL_TF And VARS_MENU_COUNSEL_TF
        btnAttend.Visible = VARS_USE_ATTEND_TF And VARS_MENU_ATTEND_TF
        btnSchedule.Visible = VARS_USE_PLAN_TF

        ' With none of the four menus, the calendar side is hidden and the list table moves left
        ' to x=8 and widens by 592; otherwise it sits at x=600. Each branch runs only when the
        ' panel's visibility actually flips, so the 592 is never added or removed twice.
        If Not VARS_MENU_PAYMENT_TF And Not VARS_MENU_RESERVE_TF And Not VARS_MENU_COUNSEL_TF And Not VARS_MENU_ATTEND_TF Then
            If pnlPayment.Visible = True Then
                pnlPayment.Visible = False
                UcCalendar1.Visible = False
                TableLayoutPanel1.Location = New System.Drawing.Point(8, 72)
                TableLayoutPanel1.Size = New Size(TableLayoutPanel1.Size.Width + 592, TableLayoutPanel1.Size.Height)
            End If
        Else
            If pnlPayment.Visible = False Then
                pnlPayment.Visible = True
                UcCalendar1.Visible = True
                TableLayoutPanel1.Location = New System.Drawing.Point(600, 72)
                TableLayoutPanel1.Size = New Size(TableLayoutPanel1.Size.Width - 592, TableLayoutPanel1.Size.Height)
            End If
        End If

        ' The plan panel appears only when the logged-in user key equals the head user key.
        If VARS_LOGIN_HEADUSER_KEY = VARS_LOGIN_USER_KEY Then
            pnlUsePlan.Visible = True ' 본사만 사용
        Else
            pnlUsePlan.Visible = False ' 본사만 사용
        End If

        If VAR_INNOPAY_MID.Length = 0 Then
            pnlInnoPay.Visible = True ' if 이노페이사용
        Else
            pnlInnoPay.Visible = False ' if 이노페이사용
        End If

        ' Must run before the calendar and list loads, because it sets the weather flag and the
        ' day ranges that they read.
        UpdateList_HomeConfig() ''환경설정

        UpdateList_Sms() '' 문자 횟수
        UpdateList_MonthPay() '' 월달력 

        UpdateList_NewMember()
        UpdateList_Reserve()
        UpdateList_Notice()

        UpdateList_Payment()
        UpdateList_Counsel()

        ' Replaces the width set above with the saved setting, held to at least 300 pixels.
        TableLayoutPanel1.Size = New Size(Math.Max(300, My.Settings.CONFIG_HOMECALENDAR_BASE_SIZE), TableLayoutPanel1.Size.Height)

        ' The loaded flag is set last, once every list has been filled and sized.
        sbListSizeChanged()
        FORM_LOAD_COMPLETE_TF = True
    End Sub

#End Region

#Region "업데이트 완료"
    Public Sub sbUpdateComplete()
    End Sub

    ''' <summary>
    ''' Reloads only the SMS balance, the month calendar, reservations and counsels; the home
    ''' settings, new members, notices and payments keep their current data.
    ''' </summary>
    Public Sub fnCallRefresh()
        UpdateList_Sms()
        UpdateList_MonthPay()
        UpdateList_Reserve()
        UpdateList_Counsel()
    End Sub

#End Region

#Region "회원 정보 팝업 부모 상속"
    Public Sub fnCallMemberInfoPopup()
        ' A key of zero or below means no member is selected, so no popup opens.
        If intMemberKey > 0 Then
            Call fnMemberPopup(Me.ParentForm, intMemberKey)
        End If
    End Sub

#End Region

#Region "ListGrid : 조회"
    ''' <summary> 환경설정 </summary>
    Private Sub UpdateList_HomeConfig()
        Try
            Cursor = Cursors.WaitCursor

            dt = fnGetExecProcSelect(SV_MAIN, "CS_CFG_HOMECONFIG_SELECT",
                                      {New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY)})

            ' Each row overwrites the same fields, so the last row wins; with no rows, the flags
            ' and day counts keep their earlier values.
            If dt.Rows.Count > 0 Then
                For Each MyRecord As DataRow In dt.Rows
                    blnCalWeatherTF = CBool(MyRecord.Item("CalWeatherTF"))
                    blnCalEndMemberTF = CBool(MyRecord.Item("CalEndMemberTF"))
                    blnCalBirthMemberTF = CBool(MyRecord.Item("CalBirthMemberTF"))
                    blnCalCancelReserveTF = CBool(MyRecord.Item("CalCancelReserveTF"))
                    blnCalMemberPlanTF = CBool(MyRecord.Item("CalMemberPlanTF"))
                    intListCounselDay = CInt(MyRecord.Item("ListCounselDay"))
                    intListReserveDay = CInt(MyRecord.Item("ListReserveDay"))
                    intListNewMemberDay = CInt(MyRecord.Item("ListNewMemberDay"))
                Next
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary> 문자 </summary>
    Private Sub UpdateList_Sms()
        Try
            Cursor = Cursors.WaitCursor

            ' Refreshes the limit date first so the text below shows the current value rather than
            ' a stale one.
            Call fnRefreshLimitDate()

            txtLimitDate.Text = VARS_PRICE_LIMITDATE.ToString("yyyy-MM-dd")
            txtSmsMoney.Text = fnFormatComma(fnGetSmsMoney("SmsMoney").ToString) + "원"

        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            Cursor = Cursors.Default
        End Try
    End Sub

#End Region

#Region "ListGrid : UpdateList_Month 월 달력"
    Private Sub UpdateList_MonthPay()
        ' A request while the worker is busy asks it to cancel and returns. Another load then
        ' starts when that run completes, so the calendar shows the month asked for last.
        If BackgroundWorker1.IsBusy() Then
            blnReloadPending = True
            BackgroundWorker1.CancelAsync()
            Exit Sub
        End If

        ' Resets the progress counters and the displayed rate, because the payment fill adds to
        ' intWork on each run.
        intWork = 0
        intWorkRate = 0
        txtRate.Text = "0"
        pnlProgress.Visible = True
        pnlProgress.BringToFront()

        Me.BackgroundWorker1.RunWorkerAsync()
    End Sub

    Private Sub BackgroundWorker1_DoWork(sender As Object, e As DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        ' The lists are filled on the UI thread: Mono does not survive controls filled from the worker's own.
        Invoke(New MethodInvoker(Sub()
        Call UpdateList_Month()
                                 End Sub))
    End Sub

    Private Sub BackgroundWorker1_ProgressChanged(sender As Object, e As ProgressChangedEventArgs) Handles BackgroundWorker1.ProgressChanged
        Me.ProgressBar1.Value = e.ProgressPercentage
        txtRate.Text = ProgressBar1.Value.ToString
        txtRate.Update()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        pnlProgress.Visible = False
        ' Clears the flag before restarting, so the restarted run does not loop back here unless
        ' another request arrives during it.
        If blnReloadPending Then
            blnReloadPending = False
            UpdateList_MonthPay()
        End If
    End Sub

    Private Sub UpdateList_Month()
        ' Unlike the layout check in the load handler, this one leaves out the attend menu, so
        ' attend alone does not fill the calendar.
        If Not VARS_MENU_PAYMENT_TF And Not VARS_MENU_RESERVE_TF And Not VARS_MENU_COUNSEL_TF Then Exit Sub

        Try
            Cursor = Cursors.WaitCursor

            UcCalendar1.setDate = dtpCalendar

            Dim appts As AppointmentList = New AppointmentList

            ' Picks one source from the saved home default. An empty value or "A" means payments,
            ' but only with the payment menu; "F" and "D" are not gated by any menu flag. For
            ' example, "A" with the payment menu off matches no branch, and the calendar gets an
            ' empty list.
            If VARS_MENU_PAYMENT_TF And (My.Settings.CONFIG_HOME_DEFAULT.Length = 0 Or My.Settings.CONFIG_HOME_DEFAULT = "A") Then
                Call update_calendar_payment(appts)
            ElseIf My.Settings.CONFIG_HOME_DEFAULT = "F" Then
                Call update_calendar_member(appts)
            ElseIf VARS_MENU_RESERVE_TF And My.Settings.CONFIG_HOME_DEFAULT = "B" Then
                Call update_calendar_reserve(appts)
            ElseIf VARS_MENU_COUNSEL_TF And My.Settings.CONFIG_HOME_DEFAULT = "C" Then
                Call update_calendar_counsel(appts)
            ElseIf VARS_MENU_ATTEND_TF And My.Settings.CONFIG_HOME_DEFAULT = "E" Then
                Call update_calendar_attend(appts)
            ElseIf My.Settings.CONFIG_HOME_DEFAULT = "D" Then
                Call update_calendar_plan(appts)
            End If

            ' Appointments are sorted after the selected source has added them all, so weather
            ' entries and amount entries are merged in one order.
            appts.SortAppointments()

            UcCalendar1.getCalendar.Appointments = appts

        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            ' Repainting in Finally redraws the calendar even when the fill failed partway.
            UcCalendar1.getCalendar.Invalidate()
            Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub update_calendar_payment(ByVal appts As AppointmentList)
        Dim dt As DataTable ' the worker's own: the lists read the control's dt on the screen's thread meanwhile
        Dim appt As Appointment

        Try
            If blnCalWeatherTF Then
                Dim dtWeather As DataTable = fnGetExecProcSelect(SV_CSID, "CO_CALROFEN..CS_WEATHER_SELECT",
                                                {New SqlParameter("@RegYear", dtpCalendar.Year),
                                                 New SqlParameter("@RegMonth", dtpCalendar.Month)})

                Dim strWeatherText As String = ""

                ' Each weather row's text is matched against keyword groups in order, and the
                ' first match wins. The groups give 0 to 5, and text with no keyword gives 6.
                Dim intImage As Integer = 3
                If dtWeather.Rows.Count > 0 Then
                    For Each MyRecord As DataRow In dtWeather.Rows
                        strWeatherText = MyRecord("WeatherText").ToString()

                        '사진 배경색에 따라 변환
                        If InStr(strWeatherText, "맑음") > 0 Or InStr(strWeatherText, "쾌청") > 0 Then
                            intImage = 0
                        ElseIf InStr(strWeatherText, "구름") > 0 Then
                            intImage = 1
                        ElseIf InStr(strWeatherText, "흐림") > 0 Or InStr(strWeatherText, "안개") > 0 Or InStr(strWeatherText, "먼지") > 0 Then
                            intImage = 2
                        ElseIf InStr(strWeatherText, "비") > 0 Or InStr(strWeatherText, "소나기") > 0 Or InStr(strWeatherText, "폭풍") > 0 Then
                            intImage = 3
                        ElseIf InStr(strWeatherText, "눈") > 0 Then
                            intImage = 4
                        ElseIf InStr(strWeatherText, "뇌우") > 0 Or InStr(strWeatherText, "천둥") > 0 Then
                            intImage = 5
                        Else
                            intImage = 6
                        End If

                        '아이콘은 기본 9개
                        intImage = intImage + 3
                        If intImage < 9 Then
                            appt = New Appointment
                            appt.Tag = MyRecord
                            ' Weather entries are display-only and cannot take focus, unlike the
                            ' amount entries below.
                            appt.Focusable = False
                            ' The row's day is combined with the shown year and month, so a day
                            ' outside that month raises an error and lands in the Catch.
                            appt.DateStart = New DateTime(dtpCalendar.Year, dtpCalendar.Month, CInt(MyRecord("RegDay")))
                            appt.DateEnd = New DateTime(dtpCalendar.Year, dtpCalendar.Month, CInt(MyRecord("RegDay")))
                            appt.Subject = strWeatherText
                            appt.IconImage = imgPay.Images(intImage)
                            appt.ColorTextBrush = New SolidBrush(Color.Black)
                            appt.ColorBlockBrushLight = New SolidBrush(Color.White)
                            appts.Add(appt)
                        End If
                    Next
                End If
            End If

            lblCalendar.Text = String.Format(" {0} 정산 달력", dtpCalendar.ToString("yyyy년 MM월"))

            dt = fnGetExecProcSelect(SV_MAIN, "CS_ACCOUNT_SELECT_LIST_PAYCAL",
                                           {New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                            New SqlParameter("@AllMemberTF", VARS_ALL_MEMBER_TF),
                                            New SqlParameter("@AllGroupTF", VARS_ALL_GROUP_TF),
                                            New SqlParameter("@LoginUserKey", VARS_LOGIN_LOGINUSER_KEY),
                                            New SqlParameter("@RegYear", dtpCalendar.Year),
                                            New SqlParameter("@RegMonth", dtpCalendar.Month)})

            Dim intInSumAll As Long = 0
            Dim intOutSumAll As Long = 0
            If dt.Rows.Count > 0 Then
                For Each MyRecord As DataRow In dt.Rows
                    intWork += 1
                    ' Progress is a share of the rows: with 40 rows, the 10th gives 10 / 40 * 100
                    ' = 25. It is reported only when the whole percent differs from the bar's
                    ' value, or on the last row, so that row always sends the final value.
                    intWorkRate = intWork / dt.Rows.Count * 100
                    If intWork = dt.Rows.Count Or Math.Floor(intWorkRate) <> ProgressBar1.Value Then
                        BackgroundWorker1.ReportProgress(intWorkRate)
                    End If

                    ' Each day row gives two entries on the same date: income in orange-red, then
                    ' expenses in blue, each showing the comma-formatted sum and the count.
                    appt = New Appointment
                    appt.Tag = MyRecord
                    appt.DateStart = New DateTime(dtpCalendar.Year, dtpCalendar.Month, CInt(MyRecord("AccountDay")))
                    appt.DateEnd = New DateTime(dtpCalendar.Year, dtpCalendar.Month, CInt(MyRecord("AccountDay")))
                    appt.Subject = fnFormatComma(MyRecord("PriceInSum").ToString()) + " (" & MyRecord("PriceInCount") & "건)"
                    appt.ColorTextBrush = New SolidBrush(Color.OrangeRed)
                    appt.ColorBlockBrush = New SolidBrush(Color.OrangeRed)
                    appt.ColorBlockBrushLight = New SolidBrush(Color.White)
                    appts.Add(appt)

                    appt = New Appointment
                    appt.Tag = MyRecord
                    appt.DateStart = New DateTime(dtpCalendar.Year, dtpCalendar.Month, CInt(MyRecord("AccountDay")))
                    appt.DateEnd = New DateTime(dtpCalendar.Year, dtpCalendar.Month, CInt(MyRecord("AccountDay")))
                    appt.Subject = fnFormatComma(MyRecord("PriceOutSum").ToString()) + " (" & MyRecord("PriceOutCount") & "건)"
                    appt.ColorTextBrush = New SolidBrush(Color.DodgerBlue)
                    appt.ColorBlockBrush = New SolidBrush(Color.DodgerBlue)
                    appt.ColorBlockBrushLight = New SolidBrush(Color.White)
                    appts.Add(appt)

                    ' Monthly totals are summed in Long variables and shown in the status line
                    ' once the loop ends; with no rows, both totals show zero.
                    intInSumAll += MyRecord("PriceInSum")
                    intOutSumAll += MyRecord("PriceOutSum")
                Next
            End If
            txtCalendarStatus.Text = "수입 " & fnFormatComma(intInSumAll) & "원 / " & "지출 " & fnFormatComma(intOutSumAll) & "원"

        Catch ex As Exception
            ' The error report carries the shown month as yyyy-MM. Entries already added stay in
            ' the list, and the caller still sorts and shows them.
            Call fnErrorReport(Me.Text, ex, String.Format("{0:yyyy-MM}", dtpCalendar))
        End Try
    End Sub

#End Region

End Class
