' Stand-in for the maker's schedule library (RiverSchedule), written from its callers in src/:
' the event arguments that the day and month schedule controls raise.

Namespace Global.RiverSchedule.Events

    ''' <summary>A click on an empty place: the day (and time, in a day view) under the mouse.</summary>
    Public Class SlotEventArgs
        Inherits EventArgs

        Public ReadOnly Property [Date] As Date?
        ''' <summary>Header of the column clicked in a day view with headers, else "".</summary>
        Public ReadOnly Property HeaderText As String

        Public Sub New(slotDate As Date?, headerText As String)
            Me.Date = slotDate
            Me.HeaderText = headerText
        End Sub
    End Class

    ''' <summary>A double-click on an empty place, asking for a new entry there.</summary>
    Public Class AppointmentCreateEventArgs
        Inherits SlotEventArgs

        Public Sub New(slotDate As Date?, headerText As String)
            MyBase.New(slotDate, headerText)
        End Sub
    End Class

    ''' <summary>An entry that was clicked (selected) or double-clicked (edit).</summary>
    Public Class AppointmentEditEventArgs
        Inherits EventArgs

        Public ReadOnly Property Appointment As Data.Appointment

        Public Sub New(appointment As Data.Appointment)
            Me.Appointment = appointment
        End Sub
    End Class

    ''' <summary>An entry dragged to another place: the new start and the header of the column it was dropped on.</summary>
    Public Class AppointmentMoveEventArgs
        Inherits AppointmentEditEventArgs

        Public ReadOnly Property NewDate As Date
        Public ReadOnly Property HeaderText As String

        Public Sub New(appointment As Data.Appointment, newDate As Date, headerText As String)
            MyBase.New(appointment)
            Me.NewDate = newDate
            Me.HeaderText = headerText
        End Sub
    End Class

End Namespace
