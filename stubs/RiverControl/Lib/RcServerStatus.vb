' Stand-in for RcServerStatus and RcAutoUpdate of the maker's RiverControl library (not served
' anywhere), written from their callers in src/ (Main, frmLogin, frmMainMdi5). The maker's status
' and update services can't be had: the status check reports what it can see (no notice from the
' maker, so "ON"), and the update check never finds an update.

Namespace RiverControl
    Public Module RcServerStatus

        ''' <summary>What a status check found: Result is "ON", "NOTICE", "OFF", "UNABLE" or "LOGOUT".</summary>
        Public Class ServerStatus
            Public Property Result As String = "ON"
            Public Property Title As String = ""
            Public Property Message As String = ""
        End Class

        ''' <summary>
        ''' Asks the maker's status service on the given port. That service is not here, so no
        ''' outage or notice is known: the answer is "ON".
        ''' </summary>
        Public Function fnServerStatusCheck(intPort As Integer) As ServerStatus
            Return New ServerStatus With {.Result = "ON"}
        End Function

    End Module

    Public Module RcAutoUpdate

        ''' <summary>
        ''' The maker's update check. "1" would mean an update was started and the program must
        ''' stop; there is no update service here, so the answer is always "0" (no update).
        ''' </summary>
        Public Function fnAutoUpdateCheck(strProgramName As String, strExeName As String, blnRemoteUpdateTF As Boolean,
                                          Optional blnBetaTF As Boolean = False, Optional strDownloadUrl As String = "") As String
            Return "0"
        End Function

    End Module
End Namespace
