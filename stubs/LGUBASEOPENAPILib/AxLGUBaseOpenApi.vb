' Stand-in for the ActiveX host of LG U+'s caller-ID device (AxLGUBaseOpenApi), written from its
' callers in src/ (frmMainMdi5). A plain hidden control: its methods answer as a device that is
' not connected, and a test or a try raises the device's events (login result, a ringing or
' answered call, the channel list, a call ending, an SMS) with the Raise... methods, so the
' program's caller-ID handling runs. Each event carries the device's message text, fields
' separated by "|" as KEY:VALUE (e.g. "RINGEVENT|ISDIAL:0|INEXTEN:07012345678|CALLERID:01012345678").

Imports System.ComponentModel

Namespace Global.AxLGUBASEOPENAPILib

    Public Class AxLGUBaseOpenApi
        Inherits Control
        Implements ISupportInitialize

        Private ReadOnly device As New Global.Interop.LGUBASEOPENAPILib.LGUBaseOpenApi

        Public Event SendLoginResultEvent(sender As Object, e As _DLGUBaseOpenApiEvents_SendLoginResultEventEvent)
        Public Event SendRingEvent(sender As Object, e As _DLGUBaseOpenApiEvents_SendRingEventEvent)
        Public Event SendChannelListEvent(sender As Object, e As _DLGUBaseOpenApiEvents_SendChannelListEventEvent)
        Public Event SendChannelOutEvent(sender As Object, e As _DLGUBaseOpenApiEvents_SendChannelOutEventEvent)
        Public Event SendSMSEvent(sender As Object, e As _DLGUBaseOpenApiEvents_SendSMSEventEvent)
        Public Event SendCmdErrorEvent(sender As Object, e As _DLGUBaseOpenApiEvents_SendCmdErrorEventEvent)

        ''' <summary>Designer state of the ActiveX control: kept, never read (Nothing is fine).</summary>
        <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public Property OcxState As Object

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Public Function LoginServer(bstrId As String, bstrPassword As String, bstrExtra As String) As Boolean
            Return device.LoginServer(bstrId, bstrPassword, bstrExtra)
        End Function

        Public Function IsConnected() As Boolean
            Return device.IsConnected()
        End Function

        Public Sub DisconnectServer()
            device.DisconnectServer()
        End Sub

        Public Function Click2Call(bstrCallee As String, bstrExtra1 As String, bstrExtra2 As String) As Boolean
            Return device.Click2Call(bstrCallee, bstrExtra1, bstrExtra2)
        End Function

        Public Sub RaiseSendLoginResultEvent(e As _DLGUBaseOpenApiEvents_SendLoginResultEventEvent)
            RaiseEvent SendLoginResultEvent(Me, e)
        End Sub

        Public Sub RaiseSendRingEvent(e As _DLGUBaseOpenApiEvents_SendRingEventEvent)
            RaiseEvent SendRingEvent(Me, e)
        End Sub

        Public Sub RaiseSendChannelListEvent(e As _DLGUBaseOpenApiEvents_SendChannelListEventEvent)
            RaiseEvent SendChannelListEvent(Me, e)
        End Sub

        Public Sub RaiseSendChannelOutEvent(e As _DLGUBaseOpenApiEvents_SendChannelOutEventEvent)
            RaiseEvent SendChannelOutEvent(Me, e)
        End Sub

        Public Sub RaiseSendSMSEvent(e As _DLGUBaseOpenApiEvents_SendSMSEventEvent)
            RaiseEvent SendSMSEvent(Me, e)
        End Sub

        Public Sub RaiseSendCmdErrorEvent(e As _DLGUBaseOpenApiEvents_SendCmdErrorEventEvent)
            RaiseEvent SendCmdErrorEvent(Me, e)
        End Sub

    End Class

    ''' <summary>Login succeeded: "extension|CALLERID:..|ISDIAL:..|INEXTEN:..".</summary>
    Public Class _DLGUBaseOpenApiEvents_SendLoginResultEventEvent
        Public bstrLoginResult As String

        Public Sub New(bstrLoginResult As String)
            Me.bstrLoginResult = bstrLoginResult
        End Sub
    End Class

    ''' <summary>A call rings or is answered: ISDIAL:1 for an answered outgoing call, CALLERID the other party, INEXTEN the line.</summary>
    Public Class _DLGUBaseOpenApiEvents_SendRingEventEvent
        Public bstrRingEvent As String

        Public Sub New(bstrRingEvent As String)
            Me.bstrRingEvent = bstrRingEvent
        End Sub
    End Class

    ''' <summary>The lines in a call: CALLER1ID, CALLER2ID.</summary>
    Public Class _DLGUBaseOpenApiEvents_SendChannelListEventEvent
        Public bstrChannelList As String

        Public Sub New(bstrChannelList As String)
            Me.bstrChannelList = bstrChannelList
        End Sub
    End Class

    ''' <summary>A call ended on the line given.</summary>
    Public Class _DLGUBaseOpenApiEvents_SendChannelOutEventEvent
        Public bstrChannelOut As String

        Public Sub New(bstrChannelOut As String)
            Me.bstrChannelOut = bstrChannelOut
        End Sub
    End Class

    ''' <summary>An SMS came in: FROM, SMSTO, MSG.</summary>
    Public Class _DLGUBaseOpenApiEvents_SendSMSEventEvent
        Public bstrSMSValue As String

        Public Sub New(bstrSMSValue As String)
            Me.bstrSMSValue = bstrSMSValue
        End Sub
    End Class

    ''' <summary>A command failed: its name and the device's message.</summary>
    Public Class _DLGUBaseOpenApiEvents_SendCmdErrorEventEvent
        Public bstrEventName As String
        Public bstrMsgValue As String

        Public Sub New(bstrEventName As String, bstrMsgValue As String)
            Me.bstrEventName = bstrEventName
            Me.bstrMsgValue = bstrMsgValue
        End Sub
    End Class

    ''' <summary>A command's result text (no caller reads it).</summary>
    Public Class _DLGUBaseOpenApiEvents_SendCommandResultEventEvent
        Public bstrCommandResult As String

        Public Sub New(bstrCommandResult As String)
            Me.bstrCommandResult = bstrCommandResult
        End Sub
    End Class

End Namespace
