' Stand-in for LG U+'s caller-ID device library (the LGUBaseOpenApi COM object), written from its
' callers in src/ (frmMainMdi5; ucCounselList.LoadAndPermissions imports this namespace). There is no device or
' LG U+ service here: every method answers as a device that is not connected.

Namespace Global.Interop.LGUBASEOPENAPILib

    Public Class LGUBaseOpenApi

        ''' <summary>Answers False: there is no LG U+ service to log in to.</summary>
        Public Function LoginServer(bstrId As String, bstrPassword As String, bstrExtra As String) As Boolean
            Return False
        End Function

        Public Function IsConnected() As Boolean
            Return False
        End Function

        Public Sub DisconnectServer()
        End Sub

        ''' <summary>Answers False: no call can be placed.</summary>
        Public Function Click2Call(bstrCallee As String, bstrExtra1 As String, bstrExtra2 As String) As Boolean
            Return False
        End Function

    End Class

End Namespace
