' Stand-in for the ActiveX host of KT's caller-ID device (AxKTPCBizX), written from its callers in
' src/ (frmMainMdi5). A plain hidden control: its methods answer as a device that is not
' connected, and a test or a try raises the device's events (an incoming call, a placed call, an
' SMS, a login or network result) with the Raise... methods, so the program's caller-ID handling
' runs.

Imports System.ComponentModel

Namespace Global.AxKTPCBizLib

    Public Class AxKTPCBizX
        Inherits Control
        Implements ISupportInitialize

        Private ReadOnly device As New KTPCBizLib.KTPCBizX

        ''' <summary>Incoming call and its progress; sResult "201" = ringing.</summary>
        Public Event EventCID(sender As Object, e As _IKTPCBizXEvents_EventCIDEvent)
        ''' <summary>Call placed by click-to-call and its progress; sResult "000" = placed.</summary>
        Public Event EventCTC(sender As Object, e As _IKTPCBizXEvents_EventCTCEvent)
        Public Event EventSMS(sender As Object, e As _IKTPCBizXEvents_EventSMSEvent)
        ''' <summary>Login and logout results; nResult 200 = logged in.</summary>
        Public Event EventLogin(sender As Object, e As _IKTPCBizXEvents_EventLoginEvent)
        ''' <summary>Network state; nResult 1 = connected, 2 = connection failed.</summary>
        Public Event EventConnect(sender As Object, e As _IKTPCBizXEvents_EventConnectEvent)

        ''' <summary>Designer state of the ActiveX control: kept, never read (Nothing is fine).</summary>
        <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public Property OcxState As Object

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Public Function GetApiVer() As String
            Return device.GetApiVer()
        End Function

        Public Function Login(nServerType As Integer, sAuthKey As String, sUserId As String, sPassword As String) As Integer
            Return device.Login(nServerType, sAuthKey, sUserId, sPassword)
        End Function

        Public Sub Logout()
            device.Logout()
        End Sub

        Public Sub LoginKickOut()
            device.LoginKickOut()
        End Sub

        Public Function GetAbsenceCallList() As Object()
            Return device.GetAbsenceCallList()
        End Function

        Public Function GetPhoneList() As Object
            Return device.GetPhoneList()
        End Function

        Public Function SendCTC(sCaller As String, sCallee As String) As Integer
            Return device.SendCTC(sCaller, sCallee)
        End Function

        Public Sub SetMyInfo()
            device.SetMyInfo()
        End Sub

        Public Sub RaiseEventCID(e As _IKTPCBizXEvents_EventCIDEvent)
            RaiseEvent EventCID(Me, e)
        End Sub

        Public Sub RaiseEventCTC(e As _IKTPCBizXEvents_EventCTCEvent)
            RaiseEvent EventCTC(Me, e)
        End Sub

        Public Sub RaiseEventSMS(e As _IKTPCBizXEvents_EventSMSEvent)
            RaiseEvent EventSMS(Me, e)
        End Sub

        Public Sub RaiseEventLogin(e As _IKTPCBizXEvents_EventLoginEvent)
            RaiseEvent EventLogin(Me, e)
        End Sub

        Public Sub RaiseEventConnect(e As _IKTPCBizXEvents_EventConnectEvent)
            RaiseEvent EventConnect(Me, e)
        End Sub

    End Class

    ''' <summary>An incoming call: the caller's number, the line called, the result code and two more strings that no caller reads.</summary>
    Public Class _IKTPCBizXEvents_EventCIDEvent
        Public sCaller As String
        Public sCallee As String
        Public sResult As String
        Public sExtra1 As String
        Public sExtra2 As String

        Public Sub New(sCaller As String, sCallee As String, sResult As String, sExtra1 As String, sExtra2 As String)
            Me.sCaller = sCaller
            Me.sCallee = sCallee
            Me.sResult = sResult
            Me.sExtra1 = sExtra1
            Me.sExtra2 = sExtra2
        End Sub
    End Class

    ''' <summary>A placed call: the line it went out on, the number called and the result code.</summary>
    Public Class _IKTPCBizXEvents_EventCTCEvent
        Public sCaller As String
        Public sCallee As String
        Public sResult As String

        Public Sub New(sCaller As String, sCallee As String, sResult As String)
            Me.sCaller = sCaller
            Me.sCallee = sCallee
            Me.sResult = sResult
        End Sub
    End Class

    Public Class _IKTPCBizXEvents_EventSMSEvent
        Public sCaller As String
        Public sCallee As String
        Public sMessage As String

        Public Sub New(sCaller As String, sCallee As String, sMessage As String)
            Me.sCaller = sCaller
            Me.sCallee = sCallee
            Me.sMessage = sMessage
        End Sub
    End Class

    Public Class _IKTPCBizXEvents_EventLoginEvent
        Public nResult As Integer

        Public Sub New(nResult As Integer)
            Me.nResult = nResult
        End Sub
    End Class

    Public Class _IKTPCBizXEvents_EventConnectEvent
        Public nResult As Integer

        Public Sub New(nResult As Integer)
            Me.nResult = nResult
        End Sub
    End Class

End Namespace
