''' <summary>
''' The labels keep these defaults until another value is assigned.
''' </summary>
Module VARS_ATTEND
    ' 출결/입퇴장 명칭 설정
    Public VARS_ATTEND_IN_NAME As String = "입장"
    Public VARS_ATTEND_OUT_NAME As String = "퇴장"
End Module
