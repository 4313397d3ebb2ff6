Module VARS_RESERVE
    ' 예약 관련 환경변수
    Public VARS_RESERVE_CALENDAR_VIEW As Integer = 0 '0:주간 1: 일간 2: 월간
    ''' <summary>
    ''' Times are hours*100+minutes; -1 matches no such value, so it cannot pass for a real time.
    ''' </summary>
    Public VARS_RESERVE_BIZ_HOUR_START As Integer = -1 '영업시간 시작시분 840 => 08:40
    Public VARS_RESERVE_BIZ_HOUR_END As Integer = -1 '영업시간 종료시분 2000 => 20:00
    Public VARS_RESERVE_MINUTE_GAP As Integer = 5 '예약 간격
    Public VARS_RESERVE_24HOUR_TF As Boolean = False
    ''' <summary>
    ''' "HH" is the 24-hour pattern, giving 20:00 rather than 08:00.
    ''' </summary>
    Public VARS_RESERVE_24HOUR_FORMAT As String = "HH:mm"
    Public VARS_RESERVE_END_TIME_TF As Boolean = False
    Public VARS_RESERVE_POPUP_TF As Boolean = True
    Public VARS_RESERVE_PREPUSH_TF As Boolean = True

End Module
