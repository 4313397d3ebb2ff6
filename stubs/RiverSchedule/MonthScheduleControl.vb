' Stand-in for the maker's schedule library (RiverSchedule), written from its callers in src/:
' the month schedule control (ucCalendar). Six weeks from Sunday cover the month of Date; each
' day lists the entries that start on it, one line each, and shows its holidays beside the
' day number. DateSelected is the day last clicked.

Imports RiverSchedule.Data

Namespace Global.RiverSchedule

    Public Class MonthScheduleControl
        Inherits ScheduleControlBase

        Private Const WeekdayHeight As Integer = 22
        Private Const Weeks As Integer = 6

        Private _holidays As New HolidayList
        Private _dateSelected As Date = Date.Today

        Public Property Holidays As HolidayList
            Get
                Return _holidays
            End Get
            Set(value As HolidayList)
                _holidays = If(value, New HolidayList)
                Invalidate()
            End Set
        End Property

        Public Property DateSelected As Date
            Get
                Return _dateSelected
            End Get
            Set(value As Date)
                _dateSelected = value
                Invalidate()
            End Set
        End Property

        Private ReadOnly Property FirstShown As Date
            Get
                Dim first As New Date([Date].Year, [Date].Month, 1)
                Return first.AddDays(-CInt(first.DayOfWeek))
            End Get
        End Property

        Private Function CellOf(area As Size, index As Integer) As Rectangle
            Dim cellWidth As Single = CSng(area.Width) / 7
            Dim cellHeight As Single = CSng(area.Height - WeekdayHeight) / Weeks
            Dim col As Integer = index Mod 7, row As Integer = index \ 7
            Dim x As Integer = CInt(col * cellWidth), y As Integer = CInt(WeekdayHeight + row * cellHeight)
            Return New Rectangle(x, y, CInt((col + 1) * cellWidth) - x, CInt(WeekdayHeight + (row + 1) * cellHeight) - y)
        End Function

        Protected Overrides Sub PaintContent(g As Graphics, area As Size, hits As List(Of HitArea))
            Dim first As Date = FirstShown
            Dim names As String() = Globalization.CultureInfo.CurrentCulture.DateTimeFormat.AbbreviatedDayNames
            Dim lineHeight As Integer = Font.Height + 2

            Using gridPen As New Pen(Color.Gainsboro), headerFill As New SolidBrush(Color.WhiteSmoke),
                  selectedFill As New SolidBrush(Color.FromArgb(235, 244, 255)), otherMonth As New SolidBrush(Color.Silver),
                  sf As New StringFormat()
                sf.Alignment = StringAlignment.Center
                sf.LineAlignment = StringAlignment.Center
                g.FillRectangle(headerFill, 0, 0, area.Width, WeekdayHeight)
                For d As Integer = 0 To 6
                    Dim r As Rectangle = CellOf(area, d)
                    Dim dayBrush As Brush = If(d = 0, Brushes.OrangeRed, If(d = 6, Brushes.DodgerBlue, Brushes.Black))
                    g.DrawString(names(d), Font, dayBrush, New RectangleF(r.X, 0, r.Width, WeekdayHeight), sf)
                Next

                For i As Integer = 0 To Weeks * 7 - 1
                    Dim day As Date = first.AddDays(i)
                    Dim cell As Rectangle = CellOf(area, i)
                    If day = DateSelected.Date Then g.FillRectangle(selectedFill, cell)
                    g.DrawRectangle(gridPen, cell.X, cell.Y, cell.Width, cell.Height)

                    Dim numberBrush As Brush
                    If day.Month <> [Date].Month Then
                        numberBrush = otherMonth
                    ElseIf day.DayOfWeek = DayOfWeek.Sunday Then
                        numberBrush = Brushes.OrangeRed
                    ElseIf day.DayOfWeek = DayOfWeek.Saturday Then
                        numberBrush = Brushes.DodgerBlue
                    Else
                        numberBrush = Brushes.Black
                    End If
                    Dim dayHolidays As List(Of Holiday) = Holidays.Where(Function(h) h.DateStart.Date = day).ToList()
                    If dayHolidays.Count > 0 AndAlso day.Month = [Date].Month Then numberBrush = If(dayHolidays(0).ForeColorBrush, numberBrush)
                    Dim number As String = day.Day.ToString()
                    g.DrawString(number, Font, numberBrush, cell.X + 2, cell.Y + 2)
                    Dim x As Single = cell.X + 6 + g.MeasureString(number, Font).Width
                    Using oneLine As New StringFormat(StringFormatFlags.NoWrap)
                        For Each h As Holiday In dayHolidays
                            Dim text As String = If(h.Subject, "")
                            g.DrawString(text, Font, If(h.ForeColorBrush, Brushes.OrangeRed), New RectangleF(x, cell.Y + 2, Math.Max(0, cell.Right - x), lineHeight), oneLine)
                            x += g.MeasureString(text, Font).Width + 4
                        Next
                    End Using

                    Dim y As Integer = cell.Y + lineHeight + 4
                    For Each appt As Appointment In Appointments.Where(Function(a) a.DateStart.Date = day)
                        If y + lineHeight > cell.Bottom Then Exit For
                        Dim r As New Rectangle(cell.X + 2, y, cell.Width - 4, lineHeight)
                        DrawAppointment(g, appt, r)
                        If hits IsNot Nothing Then hits.Add(New HitArea With {.Bounds = r, .Appointment = appt})
                        y += lineHeight + 1
                    Next
                Next
            End Using
        End Sub

        Protected Overrides Function SlotAt(p As Point, ByRef headerText As String) As Date?
            Dim area As Size = ContentSize
            For i As Integer = 0 To Weeks * 7 - 1
                If CellOf(area, i).Contains(p) Then Return FirstShown.AddDays(i)
            Next
            Return Nothing
        End Function

        ''' <summary>An entry dropped on another day keeps its time of day.</summary>
        Protected Overrides Function DropDate(appointment As Appointment, slot As Date) As Date
            Return slot.Date.Add(appointment.DateStart.TimeOfDay)
        End Function

        Protected Overrides Sub OnSlotClicked(slot As Date)
            DateSelected = slot
        End Sub

    End Class

End Namespace
