''' <summary>
''' Declares an empty class that adds no fields, methods or behaviour.
''' </summary>
Public Class frmConfigPlanCalendar

End Class
