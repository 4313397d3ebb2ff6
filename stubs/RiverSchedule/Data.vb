' Stand-in for the maker's schedule library (RiverSchedule), written from its callers in src/:
' the appointment and holiday data that the day and month schedule controls lay out.

Namespace Global.RiverSchedule.Data

    ''' <summary>One entry on a schedule control: a time span with its text, icon and colours.</summary>
    Public Class Appointment
        Public Property Tag As Object
        Public Property DateStart As Date
        Public Property DateEnd As Date
        Public Property Subject As String = ""
        ''' <summary>Details shown as a tooltip over the entry.</summary>
        Public Property Contents As String = ""
        ''' <summary>Column of a day view that shows headers (staff or room name).</summary>
        Public Property HeaderText As String = ""
        Public Property IconImage As Image
        Public Property ColorTextBrush As Brush = Brushes.Black
        ''' <summary>Border and side bar of the entry.</summary>
        Public Property ColorBlockBrush As Brush = Brushes.Gainsboro
        ''' <summary>Fill of the entry.</summary>
        Public Property ColorBlockBrushLight As Brush = Brushes.White
        ''' <summary>False: the entry is drawn but cannot be selected, edited or dragged.</summary>
        Public Property Focusable As Boolean = True
    End Class

    Public Class AppointmentList
        Inherits List(Of Appointment)

        ''' <summary>Orders the entries by start, then end; entries that tie keep the order they were added in.</summary>
        Public Sub SortAppointments()
            Dim sorted As List(Of Appointment) = Me.OrderBy(Function(a) a.DateStart).ThenBy(Function(a) a.DateEnd).ToList()
            Clear()
            AddRange(sorted)
        End Sub
    End Class

    ''' <summary>A day that the month control marks with a name and a colour.</summary>
    Public Class Holiday
        Public Property DateStart As Date
        Public Property Subject As String = ""
        Public Property ForeColorBrush As Brush = Brushes.OrangeRed

        Public Sub New()
        End Sub

        Public Sub New(dateStart As Date, subject As String, foreColorBrush As Brush)
            Me.DateStart = dateStart
            Me.Subject = subject
            Me.ForeColorBrush = foreColorBrush
        End Sub
    End Class

    Public Class HolidayList
        Inherits List(Of Holiday)
    End Class

End Namespace
