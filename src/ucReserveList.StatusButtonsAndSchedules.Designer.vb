Partial Class ucReserveList
    Inherits RenriLia.uc00UserControl

    Public WithEvents imgNew As ImageList
    Friend WithEvents chUserNameCalendar As ColumnHeader
    Public WithEvents btnTodayCall As RiverControl.RiverButtonTop
    Public WithEvents btnOutReserveCall As RiverControl.RiverButtonTop
    Public WithEvents btnListCall As RiverControl.RiverButtonTop
    Public WithEvents btnTodayBookingText As RiverControl.RiverButtonTop
    Public WithEvents btnTodayPrintForm As RiverControl.RiverButtonTop
    Public WithEvents btnListPrintForm As RiverControl.RiverButtonTop
    Friend WithEvents ColumnHeader4 As ColumnHeader
    Friend WithEvents ColumnHeader8 As ColumnHeader
    Friend WithEvents ColumnHeader9 As ColumnHeader
    Public WithEvents btnTodayReserveStatus As RiverControl.RiverButtonTop
    Friend WithEvents ColumnHeader14 As ColumnHeader
    Friend WithEvents ColumnHeader21 As ColumnHeader
    Friend WithEvents ColumnHeader22 As ColumnHeader
    Friend WithEvents ColumnHeader23 As ColumnHeader
    Public WithEvents btnReserveStatusToday As RiverControl.RiverButtonTop
    Public WithEvents btnReserveStatusOut As RiverControl.RiverButtonTop
    Public WithEvents btnReserveStatusCalendar As RiverControl.RiverButtonTop
    Public WithEvents btnReserveStatusList As RiverControl.RiverButtonTop
    Public WithEvents btnReserveStatusWeek As RiverControl.RiverButtonTop
    Public WithEvents btnReserveStatusUser As RiverControl.RiverButtonTop
    Public WithEvents btnReserveStatusRoom As RiverControl.RiverButtonTop
    Public WithEvents btnWeekReserveStatus As RiverControl.RiverButtonTop
    Public WithEvents btnUserReserveStatus As RiverControl.RiverButtonTop
    Public WithEvents btnRoomReserveStatus As RiverControl.RiverButtonTop
    Public WithEvents btnCalendarReserveStatus As RiverControl.RiverButtonTop
    Public WithEvents btnListReserveStatus As RiverControl.RiverButtonTop
    Public WithEvents Label22 As Label
    Public WithEvents btnCalendarCall As RiverControl.RiverButtonTop
    Public WithEvents btnCalendarPrint2 As RiverControl.RiverButtonTop
    Friend WithEvents txtReserveKeywordCalendar As RiverControl.RiverTextBox
    Friend WithEvents UcCalendar1 As ucCalendar
    Friend WithEvents Splitter1 As Splitter
    Friend WithEvents dayUser As RiverSchedule.DayScheduleControl
    Public WithEvents btnUserPrint As RiverControl.RiverButtonTop
    Friend WithEvents dayRoom As RiverSchedule.DayScheduleControl
    Public WithEvents btnRoomPrint As RiverControl.RiverButtonTop
End Class
