Partial Class ucReserveList
    Inherits uc00UserControl

    Friend WithEvents dayWeek As RiverSchedule.DayScheduleControl
    Public WithEvents btnWeekPrint As RiverControl.RiverButtonTop
    Friend WithEvents cboReserveRoomNameUser As RiverControl.RiverCombo
    Friend WithEvents cboReserveRoomNameWeek As RiverControl.RiverCombo
    Friend WithEvents cboReserveUserNameRoom As RiverControl.RiverCombo
    Friend WithEvents ColumnHeader42 As ColumnHeader
    Friend WithEvents chkReserveCancelWeek As RiverControl.rcCheckBox
    Friend WithEvents chkReserveCancelUser As RiverControl.rcCheckBox
    Friend WithEvents chkReserveCancelRoom As RiverControl.rcCheckBox
    Friend WithEvents chkReserveCancelCalendar As RiverControl.rcCheckBox
    Public WithEvents btnTodayPaymentServiceAdd As RiverControl.RiverButtonTop
    Public WithEvents btnWeekPaymentServiceAdd As RiverControl.RiverButtonTop
    Public WithEvents btnUserPaymentServiceAdd As RiverControl.RiverButtonTop
    Public WithEvents btnRoomPaymentServiceAdd As RiverControl.RiverButtonTop
    Public WithEvents btnCalendarPaymentServiceAdd As RiverControl.RiverButtonTop
    Public WithEvents btnListPaymentServiceAdd As RiverControl.RiverButtonTop
    Public WithEvents btnTodayReserveView As RiverControl.RiverButtonTop
    Friend WithEvents chNickNameList As ColumnHeader
    Friend WithEvents chMemberNoList As ColumnHeader
    Friend WithEvents chMemberNoCalendar As ColumnHeader
    Friend WithEvents chNickNameCalendar As ColumnHeader
    Friend WithEvents chMemberNoToday As ColumnHeader
    Friend WithEvents chNickNameToday As ColumnHeader
    Friend WithEvents chMemberNoOut As ColumnHeader
    Friend WithEvents chNickNameOut As ColumnHeader
    Public WithEvents btnListReserveView As RiverControl.RiverButtonTop
    Friend WithEvents ColumnHeader44 As ColumnHeader
    Friend WithEvents ColumnHeader48 As ColumnHeader
    Friend WithEvents ColumnHeader50 As ColumnHeader
    Public WithEvents Label9 As Label


    Public WithEvents btnOutReserveView As RiverControl.RiverButtonTop
    Friend WithEvents ColumnHeader52 As ColumnHeader
    Friend WithEvents ColumnHeader53 As ColumnHeader
    Friend WithEvents ColumnHeader54 As ColumnHeader

    Public WithEvents btnListReserveText As RiverControl.RiverButtonTop
    Friend WithEvents chkReserveUserOnly As RiverControl.rcCheckBox
    Friend WithEvents ColumnHeader55 As ColumnHeader
    Friend WithEvents ColumnHeader56 As ColumnHeader
    Friend WithEvents chkReserveUserSpecific As RiverControl.rcCheckBox
    Friend WithEvents chkReserveCancelSpecific As RiverControl.rcCheckBox
    Public WithEvents btnReserveUserClose As RiverControl.RiverButtonTop
    Public WithEvents btnReserveRoomClose As RiverControl.RiverButtonTop
    Public WithEvents btnReserveWeekClose As RiverControl.RiverButtonTop
    Public WithEvents btnListReserveRemoveAll As RiverControl.RiverButtonTop
End Class
