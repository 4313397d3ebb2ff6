''' <summary>
''' Shared fields for a KSNET validation flag, status text and VAR_INNOPAY_MID.
''' </summary>
Module VARS_KSNET
    ' K-Micro 검증대행 정보
    Public VAR_KSNET_VALID_TF As Boolean = False
    Public VAR_KSNET_STATUS As String = ""
    Public VAR_INNOPAY_MID As String = ""
End Module
