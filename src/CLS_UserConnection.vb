Imports System.Net.Sockets
Imports System.Text

' One client of the servers that frmMainMdi5 runs for other PCs and the app: it reads the lines
' the client sends (each ends with a carriage return, as FUNC_SOCKET.SendData writes them) and
' raises LineReceived for each; SendData writes a line back, ended as FUNC_SOCKET.DoRead expects.
Public Class CLS_UserConnection
    Public Event LineReceived(ByVal sender As CLS_UserConnection, ByVal data As String)
    Public Property Name As String = ""

    Private ReadOnly client As TcpClient
    Private ReadOnly readBuffer(READ_BUFFER_SIZE) As Byte
    Private ReadOnly decoder As Decoder = Encoding.UTF8.GetDecoder()
    Private strReceived As String = ""

    Public Sub New(ByVal client As TcpClient)
        Me.client = client
        client.GetStream().BeginRead(readBuffer, 0, READ_BUFFER_SIZE, AddressOf DoRead, Nothing)
    End Sub

    Private Sub DoRead(ByVal ar As IAsyncResult)
        Try
            Dim intBytesRead As Integer = client.GetStream().EndRead(ar)
            If intBytesRead < 1 Then
                client.Close()
                Exit Sub
            End If

            Dim chars(decoder.GetCharCount(readBuffer, 0, intBytesRead) - 1) As Char
            decoder.GetChars(readBuffer, 0, intBytesRead, chars, 0)
            strReceived &= New String(chars)
            Dim intEnd As Integer = strReceived.IndexOfAny({ControlChars.Cr, ControlChars.Lf})
            While intEnd >= 0
                Dim strLine As String = strReceived.Substring(0, intEnd)
                strReceived = strReceived.Substring(intEnd + 1)
                If strLine.Length > 0 Then RaiseEvent LineReceived(Me, strLine)
                intEnd = strReceived.IndexOfAny({ControlChars.Cr, ControlChars.Lf})
            End While

            client.GetStream().BeginRead(readBuffer, 0, READ_BUFFER_SIZE, AddressOf DoRead, Nothing)
        Catch ex As Exception
            client.Close()
        End Try
    End Sub

    Public Sub SendData(ByVal data As String)
        SyncLock client
            Dim bytData As Byte() = Encoding.UTF8.GetBytes(data & vbCrLf)
            client.GetStream().Write(bytData, 0, bytData.Length)
        End SyncLock
    End Sub
End Class
