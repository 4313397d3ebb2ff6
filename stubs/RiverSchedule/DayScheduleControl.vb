' Stand-in for the maker's schedule library (RiverSchedule), written from its callers in src/:
' the day schedule control (ucReserveList's week, staff and room views). Time runs down in
' half-hour slots, NumOfColumn columns run across: with HeaderNames each column is one header
' (staff or room) on the day Date, and an entry goes to the column of its HeaderText; without
' them column i is the day Date + i.

Imports RiverSchedule.Data

Namespace Global.RiverSchedule

    Public Class DayScheduleControl
        Inherits ScheduleControlBase

        Private Const TimeColumnWidth As Integer = 64
        Private Const HeaderHeight As Integer = 24
        Private Const MinColumnWidth As Integer = 80
        Private Const MinSlotHeight As Integer = 20
        Private Const SlotMinutes As Integer = 30

        Private _numOfColumn As Integer = 7
        Private _headerNames As String() = New String() {}
        Private _workStartHour As Integer
        Private _workEndHour As Integer
        Private _renderWorkingHoursOnly As Boolean

        Public Sub New()
            AutoScroll = True
            UpdateMinSize()
        End Sub

        Public Property NumOfColumn As Integer
            Get
                Return _numOfColumn
            End Get
            Set(value As Integer)
                _numOfColumn = value
                UpdateMinSize()
            End Set
        End Property

        Public Property HeaderNames As String()
            Get
                Return _headerNames
            End Get
            Set(value As String())
                _headerNames = If(value, New String() {})
                Invalidate()
            End Set
        End Property

        Public Property WorkStartHour As Integer
            Get
                Return _workStartHour
            End Get
            Set(value As Integer)
                _workStartHour = value
                UpdateMinSize()
            End Set
        End Property

        Public Property WorkEndHour As Integer
            Get
                Return _workEndHour
            End Get
            Set(value As Integer)
                _workEndHour = value
                UpdateMinSize()
            End Set
        End Property

        ''' <summary>Shows only WorkStartHour to WorkEndHour (when that span is set) instead of the whole day.</summary>
        Public Property RenderWorkingHoursOnly As Boolean
            Get
                Return _renderWorkingHoursOnly
            End Get
            Set(value As Boolean)
                _renderWorkingHoursOnly = value
                UpdateMinSize()
            End Set
        End Property

        ''' <summary>Times as 24-hour clock (14:30) or 12-hour clock with AM/PM.</summary>
        Public Property Show24TF As Boolean = True

        ''' <summary>Day columns show the weekday beside the date.</summary>
        Public Property ShowDay As Boolean = True

        ''' <summary>Entries that overlap in one column are set side by side instead of on top of each other.</summary>
        Public Property ArrangeOverlaps As Boolean = True

        Private ReadOnly Property FirstHour As Integer
            Get
                If RenderWorkingHoursOnly AndAlso WorkStartHour >= 0 AndAlso WorkEndHour > WorkStartHour AndAlso WorkEndHour <= 24 Then Return WorkStartHour
                Return 0
            End Get
        End Property

        Private ReadOnly Property LastHour As Integer
            Get
                If RenderWorkingHoursOnly AndAlso WorkStartHour >= 0 AndAlso WorkEndHour > WorkStartHour AndAlso WorkEndHour <= 24 Then Return WorkEndHour
                Return 24
            End Get
        End Property

        Private ReadOnly Property ColumnCount As Integer
            Get
                Return Math.Max(1, NumOfColumn)
            End Get
        End Property

        Private ReadOnly Property SlotCount As Integer
            Get
                Return (LastHour - FirstHour) * 60 \ SlotMinutes
            End Get
        End Property

        Private ReadOnly Property HasHeaders As Boolean
            Get
                Return HeaderNames.Length > 0
            End Get
        End Property

        Private Sub UpdateMinSize()
            AutoScrollMinSize = New Size(TimeColumnWidth + ColumnCount * MinColumnWidth, HeaderHeight + SlotCount * MinSlotHeight)
            Invalidate()
        End Sub

        Private Function HeaderOf(column As Integer) As String
            If column < HeaderNames.Length Then Return If(HeaderNames(column), "")
            Return ""
        End Function

        Private Function ColumnTitle(column As Integer) As String
            If HasHeaders Then Return HeaderOf(column)
            Dim day As Date = [Date].Date.AddDays(column)
            Return If(ShowDay, day.ToString("MM/dd (ddd)"), day.ToString("MM/dd"))
        End Function

        Private Function ColumnOf(appt As Appointment) As Integer
            If HasHeaders Then
                If appt.DateStart.Date <> [Date].Date Then Return -1
                For i As Integer = 0 To ColumnCount - 1
                    If HeaderOf(i) = If(appt.HeaderText, "") Then Return i
                Next
                Return -1
            End If
            Dim offset As Integer = CInt((appt.DateStart.Date - [Date].Date).TotalDays)
            Return If(offset >= 0 AndAlso offset < ColumnCount, offset, -1)
        End Function

        Private Sub Measure(area As Size, ByRef columnWidth As Single, ByRef slotHeight As Single)
            columnWidth = CSng(area.Width - TimeColumnWidth) / ColumnCount
            slotHeight = CSng(area.Height - HeaderHeight) / Math.Max(1, SlotCount)
        End Sub

        Protected Overrides Sub PaintContent(g As Graphics, area As Size, hits As List(Of HitArea))
            Dim columnWidth, slotHeight As Single
            Measure(area, columnWidth, slotHeight)
            Dim gridBottom As Single = HeaderHeight + SlotCount * slotHeight

            Using linePen As New Pen(Color.Gainsboro), hourPen As New Pen(Color.Silver), headerFill As New SolidBrush(Color.WhiteSmoke)
                g.FillRectangle(headerFill, 0, 0, area.Width, HeaderHeight)
                g.FillRectangle(headerFill, 0, 0, TimeColumnWidth, gridBottom)
                Using sf As New StringFormat()
                    sf.Alignment = StringAlignment.Center
                    sf.LineAlignment = StringAlignment.Center
                    sf.Trimming = StringTrimming.EllipsisCharacter
                    For c As Integer = 0 To ColumnCount - 1
                        Dim x As Single = TimeColumnWidth + c * columnWidth
                        g.DrawString(ColumnTitle(c), Font, Brushes.Black, New RectangleF(x, 0, columnWidth, HeaderHeight), sf)
                        g.DrawLine(hourPen, x, 0, x, gridBottom)
                    Next
                End Using
                For s As Integer = 0 To SlotCount
                    Dim y As Single = HeaderHeight + s * slotHeight
                    Dim onHour As Boolean = (s * SlotMinutes) Mod 60 = 0
                    g.DrawLine(If(onHour, hourPen, linePen), If(onHour, 0, TimeColumnWidth), y, area.Width, y)
                    If onHour AndAlso s < SlotCount Then
                        Dim time As Date = Date.Today.AddHours(FirstHour + s * SlotMinutes \ 60)
                        g.DrawString(time.ToString(If(Show24TF, "HH:mm", "tt h:mm")), Font, Brushes.DimGray, 4, y + 2)
                    End If
                Next
            End Using

            Dim first As Date, last As Date
            For c As Integer = 0 To ColumnCount - 1
                Dim column As Integer = c
                Dim items As List(Of Appointment) = Appointments.Where(Function(a) ColumnOf(a) = column).OrderBy(Function(a) a.DateStart).ToList()
                Dim lanes As Integer() = Nothing, laneCounts As Integer() = Nothing
                ArrangeLanes(items, lanes, laneCounts)
                For i As Integer = 0 To items.Count - 1
                    Dim appt As Appointment = items(i)
                    first = appt.DateStart.Date.AddHours(FirstHour)
                    last = appt.DateStart.Date.AddHours(LastHour)
                    Dim startTime As Date = appt.DateStart
                    Dim endTime As Date = If(appt.DateEnd > appt.DateStart, appt.DateEnd, appt.DateStart.AddMinutes(SlotMinutes))
                    If endTime <= first OrElse startTime >= last Then Continue For
                    If startTime < first Then startTime = first
                    If endTime > last Then endTime = last
                    Dim top As Single = HeaderHeight + CSng((startTime - first).TotalMinutes / SlotMinutes) * slotHeight
                    Dim bottom As Single = HeaderHeight + CSng((endTime - first).TotalMinutes / SlotMinutes) * slotHeight
                    Dim laneWidth As Single = (columnWidth - 4) / laneCounts(i)
                    Dim r As New Rectangle(CInt(TimeColumnWidth + column * columnWidth + 2 + lanes(i) * laneWidth), CInt(top) + 1,
                                           CInt(laneWidth) - 1, CInt(bottom - top) - 1)
                    DrawAppointment(g, appt, r)
                    If hits IsNot Nothing Then hits.Add(New HitArea With {.Bounds = r, .Appointment = appt})
                Next
            Next
        End Sub

        ''' <summary>Gives each entry a lane and each entry the number of lanes of its group of overlapping entries (one lane each unless ArrangeOverlaps).</summary>
        Private Sub ArrangeLanes(items As List(Of Appointment), ByRef lanes As Integer(), ByRef laneCounts As Integer())
            lanes = New Integer(items.Count - 1) {}
            laneCounts = New Integer(items.Count - 1) {}
            Dim groupStart As Integer = 0
            Dim groupEnd As Date = Date.MinValue
            Dim laneEnds As New List(Of Date)
            For i As Integer = 0 To items.Count
                Dim atEnd As Boolean = i = items.Count
                If Not ArrangeOverlaps AndAlso Not atEnd Then
                    lanes(i) = 0
                    laneCounts(i) = 1
                    Continue For
                End If
                If atEnd OrElse items(i).DateStart >= groupEnd Then
                    For j As Integer = groupStart To i - 1
                        laneCounts(j) = Math.Max(1, laneEnds.Count)
                    Next
                    If atEnd Then Exit For
                    groupStart = i
                    laneEnds.Clear()
                End If
                Dim itemStart As Date = items(i).DateStart
                Dim itemEnd As Date = If(items(i).DateEnd > itemStart, items(i).DateEnd, itemStart.AddMinutes(SlotMinutes))
                Dim lane As Integer = laneEnds.FindIndex(Function(e) e <= itemStart)
                If lane < 0 Then
                    laneEnds.Add(itemEnd)
                    lane = laneEnds.Count - 1
                Else
                    laneEnds(lane) = itemEnd
                End If
                lanes(i) = lane
                If itemEnd > groupEnd Then groupEnd = itemEnd
            Next
        End Sub

        Protected Overrides Function SlotAt(p As Point, ByRef headerText As String) As Date?
            Dim columnWidth, slotHeight As Single
            Measure(ContentSize, columnWidth, slotHeight)
            If p.X < TimeColumnWidth OrElse p.Y < HeaderHeight Then Return Nothing
            Dim column As Integer = CInt(Math.Floor((p.X - TimeColumnWidth) / columnWidth))
            Dim slot As Integer = CInt(Math.Floor((p.Y - HeaderHeight) / slotHeight))
            If column >= ColumnCount OrElse slot >= SlotCount Then Return Nothing
            Dim day As Date = If(HasHeaders, [Date].Date, [Date].Date.AddDays(column))
            headerText = If(HasHeaders, HeaderOf(column), "")
            Return day.AddHours(FirstHour).AddMinutes(slot * SlotMinutes)
        End Function

    End Class

End Namespace
