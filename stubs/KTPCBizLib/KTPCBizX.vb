' Stand-in for KT's caller-ID and click-to-call device library (the KTPCBizX COM object), written
' from its callers in src/ (frmMainMdi5, frmConfigService). There is no device or KT service
' here: every method answers as a device that is not connected.

Namespace Global.KTPCBizLib

    ''' <summary>The device: login, click-to-call and the lists it keeps, all answering "not connected".</summary>
    Public Class KTPCBizX

        ''' <summary>KT's result code for "other request failure", the answer of a device that is not connected.</summary>
        Public Const ResultNotConnected As Integer = -999

        Public Function GetApiVer() As String
            Return ""
        End Function

        ''' <summary>Answers -999 (other request failure): there is no KT service to log in to.</summary>
        Public Function Login(nServerType As Integer, sAuthKey As String, sUserId As String, sPassword As String) As Integer
            Return ResultNotConnected
        End Function

        Public Sub Logout()
        End Sub

        Public Sub LoginKickOut()
        End Sub

        ''' <summary>The missed calls kept by the device: none while it is not connected.</summary>
        Public Function GetAbsenceCallList() As Object()
            Return Nothing
        End Function

        ''' <summary>The phones of the line (KTDPhone items): none while it is not connected.</summary>
        Public Function GetPhoneList() As Object
            Return Nothing
        End Function

        ''' <summary>Answers -999 (other request failure): no call can be placed.</summary>
        Public Function SendCTC(sCaller As String, sCallee As String) As Integer
            Return ResultNotConnected
        End Function

        ''' <summary>The device's own settings window: nothing to show while it is not connected.</summary>
        Public Sub SetMyInfo()
        End Sub

        ''' <summary>KT's password-finding page: not reachable here.</summary>
        Public Sub FindPasswdEx(nServerType As Integer)
        End Sub

        ''' <summary>KT's line sign-up page: not reachable here.</summary>
        Public Sub LineJoin(sAuthKey As String)
        End Sub

    End Class

    Public Class KTPCBizXClass
        Inherits KTPCBizX
    End Class

    ''' <summary>One missed call in GetAbsenceCallList.</summary>
    Public Interface IKTDCallDataEx
        ReadOnly Property Caller As String
        ReadOnly Property Callee As String
        ReadOnly Property [Date] As Date
    End Interface

    ''' <summary>One phone of the line in GetPhoneList; Ctc = 1 when it can place calls.</summary>
    Public Interface IKTDPhone
        ReadOnly Property Ctc As Integer
        ReadOnly Property Telnum As String
    End Interface

    Public Class KTDPhone
        Implements IKTDPhone

        Public ReadOnly Property Ctc As Integer Implements IKTDPhone.Ctc
        Public ReadOnly Property Telnum As String Implements IKTDPhone.Telnum

        Public Sub New(ctc As Integer, telnum As String)
            Me.Ctc = ctc
            Me.Telnum = telnum
        End Sub
    End Class

End Namespace
