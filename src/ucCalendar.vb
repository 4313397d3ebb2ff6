''' <summary>
''' Wraps a RiverSchedule month view as a reusable control that relays its appointment and slot
''' events unchanged to the host under its own event names, and paints holidays onto it. Holidays
''' for the displayed year come from three sources merged into one list: fixed dates built in code,
''' a shared holiday table and the logged-in user's own holidays, both read through
''' fnGetExecProcSelect. The list is built on Load and rebuilt only when setDate moves to a
''' different year. dtpDate and intCurrentYear carry the shown date and the loaded year between
''' those calls.
''' </summary>
Public Class ucCalendar

    ''' <summary>
    ''' Holds the result of whichever query ran last; it is reassigned by each query in
    ''' UpdateList_Holiday and never read elsewhere.
    ''' </summary>
    Dim dtHoliday As New DataTable
    ''' <summary>
    ''' Year whose holidays are currently loaded; setDate compares against it to decide whether a
    ''' reload is needed.
    ''' </summary>
    Dim intCurrentYear As Integer = Now.Year
    ''' <summary>
    ''' Date shown on the month view; UpdateList_Holiday builds every holiday from this value's
    ''' year.
    ''' </summary>
    Dim dtpDate As Date = Now

    '월간 달력 추가
    Public Event PlanAdd(sender As Object, e As RiverSchedule.Events.AppointmentCreateEventArgs)
    'AppointmentEdit
    Public Event PlanEdit(sender As Object, e As RiverSchedule.Events.AppointmentEditEventArgs)
    '드래그드롭
    Public Event PlanMove(sender As Object, e As RiverSchedule.Events.AppointmentMoveEventArgs)
    'AppointmentSelected
    Public Event PlanSelected(sender As Object, e As RiverSchedule.Events.AppointmentEditEventArgs)
    '달력 클릭 (드래그 시 /  우클릭 시)
    Public Event SlotSelected(sender As Object, e As RiverSchedule.Events.SlotEventArgs)


    Private Sub ucCalendar_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Double buffering with all painting in WM_PAINT reduces flicker when the month grid
        ' repaints.
        Me.SetStyle(ControlStyles.OptimizedDoubleBuffer, True)
        Me.SetStyle(ControlStyles.EnableNotifyMessage, True)
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint, True)
        Me.UpdateStyles()

        ' Both fields start from Now, so the first load covers the current year and matches
        ' intCurrentYear.
        UpdateList_Holiday()

    End Sub


    ''' <summary>
    ''' Each handler below forwards the inner control's sender and event args as they are, so
    ''' handlers of the host see the month view as sender.
    ''' </summary>
    Private Sub MonthScheduleControl1_AppointmentCreate(sender As Object, e As RiverSchedule.Events.AppointmentCreateEventArgs) Handles MonthScheduleControl1.AppointmentCreate
        RaiseEvent PlanAdd(sender, e)
    End Sub

    Private Sub MonthScheduleControl1_AppointmentEdit(sender As Object, e As RiverSchedule.Events.AppointmentEditEventArgs) Handles MonthScheduleControl1.AppointmentEdit
        RaiseEvent PlanEdit(sender, e)

    End Sub

    Private Sub MonthScheduleControl1_AppointmentMove(sender As Object, e As RiverSchedule.Events.AppointmentMoveEventArgs) Handles MonthScheduleControl1.AppointmentMove
        RaiseEvent PlanMove(sender, e)
    End Sub

    Private Sub MonthScheduleControl1_AppointmentSelected(sender As Object, e As RiverSchedule.Events.AppointmentEditEventArgs) Handles MonthScheduleControl1.AppointmentSelected
        RaiseEvent PlanSelected(sender, e)
    End Sub

    Private Sub MonthScheduleControl1_SlotSelected(sender As Object, e As RiverSchedule.Events.SlotEventArgs) Handles MonthScheduleControl1.SlotSelected
        RaiseEvent SlotSelected(sender, e)
    End Sub


    Public WriteOnly Property setDate()
        Set(value)

            dtpDate = value
            ' dtpDate must be assigned first because UpdateList_Holiday reads its year; moving
            ' from March to December of the same year skips the reload, while crossing into
            ' January of the next year triggers it.
            If intCurrentYear <> dtpDate.Year Then UpdateList_Holiday()
            intCurrentYear = dtpDate.Year

            MonthScheduleControl1.Date = dtpDate
        End Set
    End Property

    ''' <summary>
    ''' Exposes the inner month view so callers can set appointments or other options directly.
    ''' </summary>
    Public ReadOnly Property getCalendar As RiverSchedule.MonthScheduleControl
        Get
            Return MonthScheduleControl1
        End Get
    End Property


    ''' <summary>
    ''' Builds one HolidayList for dtpDate's year and replaces the month view's holidays with it; on
    ''' any exception the previous list stays in place.
    ''' </summary>
    Private Sub UpdateList_Holiday()
        ' Skips database access while the control is hosted in the designer.
        If Me.DesignMode Then Return

        Try

            Me.Cursor = Cursors.WaitCursor

            Dim holidayList As New RiverSchedule.Data.HolidayList()

            ' Fixed holidays: OrangeRed marks days off, Black marks commemorative days.
            holidayList.Add(New RiverSchedule.Data.Holiday(New Date(dtpDate.Year, 1, 1), "신정", New SolidBrush(Color.OrangeRed)))
            holidayList.Add(New RiverSchedule.Data.Holiday(New Date(dtpDate.Year, 3, 1), "삼일절", New SolidBrush(Color.OrangeRed)))
            holidayList.Add(New RiverSchedule.Data.Holiday(New Date(dtpDate.Year, 4, 5), "식목일", New SolidBrush(Color.Black)))
            holidayList.Add(New RiverSchedule.Data.Holiday(New Date(dtpDate.Year, 5, 1), "근로자의날", New SolidBrush(Color.Black)))
            holidayList.Add(New RiverSchedule.Data.Holiday(New Date(dtpDate.Year, 5, 5), "어린이날", New SolidBrush(Color.OrangeRed)))
            holidayList.Add(New RiverSchedule.Data.Holiday(New Date(dtpDate.Year, 5, 8), "어버이날", New SolidBrush(Color.Black)))
            holidayList.Add(New RiverSchedule.Data.Holiday(New Date(dtpDate.Year, 5, 15), "스승의날", New SolidBrush(Color.Black)))
            holidayList.Add(New RiverSchedule.Data.Holiday(New Date(dtpDate.Year, 6, 6), "현충일", New SolidBrush(Color.OrangeRed)))
            holidayList.Add(New RiverSchedule.Data.Holiday(New Date(dtpDate.Year, 6, 25), "한국전쟁", New SolidBrush(Color.Black)))
            holidayList.Add(New RiverSchedule.Data.Holiday(New Date(dtpDate.Year, 7, 17), "제헌절", New SolidBrush(Color.Black)))
            holidayList.Add(New RiverSchedule.Data.Holiday(New Date(dtpDate.Year, 8, 15), "광복절", New SolidBrush(Color.OrangeRed)))
            holidayList.Add(New RiverSchedule.Data.Holiday(New Date(dtpDate.Year, 10, 3), "개천절", New SolidBrush(Color.OrangeRed)))
            holidayList.Add(New RiverSchedule.Data.Holiday(New Date(dtpDate.Year, 10, 9), "한글날", New SolidBrush(Color.OrangeRed)))
            holidayList.Add(New RiverSchedule.Data.Holiday(New Date(dtpDate.Year, 12, 25), "크리스마스", New SolidBrush(Color.OrangeRed)))

            ' Rows from the shared holiday table for the year; each supplies HolidayDate,
            ' HolidayName and a TextColor code.
            dtHoliday = fnGetExecProcSelect(SV_CSID, "CO_CALROFEN..CS_HOLIDAY_SELECT", New SqlClient.SqlParameter("@RegYear", dtpDate.Year))

            If dtHoliday.Rows.Count > 0 Then
                For Each drRow As DataRow In dtHoliday.Rows
                    Dim item As New RiverSchedule.Data.Holiday
                    item.DateStart = drRow("HolidayDate")
                    item.Subject = drRow("HolidayName")
                    ' TextColor codes R, G and B map to OrangeRed, Gray and Black; any other
                    ' value, including empty, falls back to Black.
                    Select Case drRow("TextColor").ToString
                        Case "R"
                            item.ForeColorBrush = New SolidBrush(Color.OrangeRed)
                        Case "G"
                            item.ForeColorBrush = New SolidBrush(Color.Gray)
                        Case "B"
                            item.ForeColorBrush = New SolidBrush(Color.Black)
                        Case Else
                            item.ForeColorBrush = New SolidBrush(Color.Black)
                    End Select
                    holidayList.Add(item)
                Next
            End If

            ' The user's own holidays overlapping the year, keyed by the logged-in user and
            ' bounded by January 1 and December 31 of dtpDate's year.
            dtHoliday = fnGetExecProcSelect(SV_MAIN,
                                            "CS_USER_HOLIDAY_SELECT",
                                            New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                            New SqlClient.SqlParameter("@StartDate", CDate(dtpDate.ToString("yyyy-01-01"))),
                                            New SqlClient.SqlParameter("@EndDate", CDate(dtpDate.ToString("yyyy-12-31"))))

            If dtHoliday.Rows.Count > 0 Then
                For Each drRow As DataRow In dtHoliday.Rows
                    ' A zero-day difference means a single-day entry; any other difference goes to
                    ' the range loop.
                    If DateDiff(DateInterval.Day, drRow("HoliDate"), drRow("HoliEndDate")) = 0 Then
                        Dim item As New RiverSchedule.Data.Holiday
                        item.DateStart = drRow("HoliDate")
                        item.Subject = drRow("HoliName")
                        item.ForeColorBrush = New SolidBrush(Color.Orange)
                        holidayList.Add(item)
                    Else
                        Dim iLoop As Date = CType(drRow("HoliDate"), Date)
                        Dim dtEnd As Date = CType(drRow("HoliEndDate"), Date)
                        Dim intLoop As Integer = 0
                        ' Adds one entry per day from HoliDate through HoliEndDate, so a three-day
                        ' range gives three entries; the loop body always runs at least once and
                        ' stops after 101 entries at most.
                        Do
                            Dim item As New RiverSchedule.Data.Holiday
                            item.DateStart = CDate(drRow("HoliDate")).AddDays(intLoop)
                            item.Subject = drRow("HoliName")
                            item.ForeColorBrush = New SolidBrush(Color.Orange)
                            holidayList.Add(item)

                            iLoop = iLoop.AddDays(1)
                            intLoop += 1
                        Loop Until iLoop > dtEnd Or intLoop > 100

                    End If
                Next
            End If

            ' Assigned only after all three sources are merged, so the view never shows a partial
            ' list.
            MonthScheduleControl1.Holidays = holidayList

        Catch ex As Exception
            ' Reported under the control's Text; the Finally block still restores the cursor.
            Call fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try

    End Sub

End Class
