''' <summary>
''' Holds seven shared integer push flags; six start at 1 and PUSH_NEWDELAY_TF starts at 0, and any
''' code can change them.
''' </summary>
Module VARS_AUTOSMS

    Public PUSH_LOGIN_TF As Integer = 1               '-- 로그인 사용자 
    Public PUSH_NEWMEM_TF As Integer = 1           '-- 매출직원설정 
    Public PUSH_NEWPAY_TF As Integer = 1           '-- 매출직원설정 
    Public PUSH_NEWRESERVE_TF As Integer = 1       '-- 수강대기설정 
    Public PUSH_NEWCOUNSEL_TF As Integer = 1       '-- 즉시상담배정
    Public PUSH_NEWATTEND_TF As Integer = 1        '-- 운동실시설정
    Public PUSH_NEWDELAY_TF As Integer = 0         '-- 지연운동요약

End Module
