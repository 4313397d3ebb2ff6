''' <summary>
''' Form instances created once when the module initializes, shared program-wide.
''' </summary>
Module VARS_FORM
    ' Form 전역 변수
    Public frmCard As New frmRfCardModify(0)
    Public frmAppPointMin As New frmAppPointMinButton
    Public frmAppPoint As New frmAppPointSend
End Module
