''' <summary>
''' Both account fields start empty until they are assigned.
''' </summary>
Module VARS_BAROERP
    ' 바로Erp 프로그램 계정정보
    Public VAR_BAROERP_ID As String = ""
    Public VAR_BAROERP_PWD As String = ""
End Module
