''' <summary>
''' Shared settings for reservation-based counsel help: an enable flag, a day count, and popup and
''' member-split flags.
''' </summary>
Module VARS_COUNSEL
    ' 상담 도우미 - 예약기반 vars
    Public VARS_COUNSEL_RESERVE_TF As Boolean = False
    Public VARS_COUNSEL_RESERVE_DAY As Integer = 15
    Public VARS_COUNSEL_RESERVE_POPUP_TF As Boolean = True
    Public VARS_COUNSEL_RESERVE_MEMBER_DIV_TF As Boolean = True
End Module
