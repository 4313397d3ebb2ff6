Imports System.IO
Imports System.Net.Sockets
Imports System.Text

Module FUNC_SOCKET
    Public Const READ_BUFFER_SIZE As Integer = 255

    Private client As TcpClient
    Private readBuffer(READ_BUFFER_SIZE) As Byte
    Private pendingText As New StringBuilder()
    Private utf8Decoder As Decoder = Encoding.UTF8.GetDecoder()

    '컨트롤 초기화 및 이벤트 핸들러 등록, 커넥션 연결
    Public Sub InitSocketOpen()
        Dim intErrPoint As Integer = 0
        Try
            'client 객체 생성 및 서버에 연결
            intErrPoint = 1
            client = New TcpClient(VAR_CID_MULTI_SERVER_IP, VAR_CID_MULTI_SERVER_PORT)

            '비동기적으로 데이터 읽기 (콜백 함수 DoRead 지정)
            intErrPoint = 2
            ' Reading starts before the login line is sent so that a reply such as REFUSE is not
            ' missed.
            client.GetStream().BeginRead(readBuffer, 0, READ_BUFFER_SIZE, AddressOf DoRead, Nothing)

            'Attempt login with current account data on loaded computer
            intErrPoint = 3
            If AttemptLogin() Then
                intErrPoint = 4
                ' Set only when AttemptLogin returns True.
                VAR_CID_MULTI_SERVER_SOCKET_OPEN_TF = True
            End If

        Catch ex As Exception
            VAR_CID_MULTI_SERVER_SOCKET_OPEN_TF = False
            ' And binds tighter than Or, so this is two three-word matches on the localized socket
            ' error text. Only those show the firewall dialog; any other error is reported with
            ' the last step reached.
            If InStr(ex.Message, "대상") > 0 And InStr(ex.Message, "연결") > 0 And InStr(ex.Message, "거부") > 0 Or
               InStr(ex.Message, "구성원") > 0 And InStr(ex.Message, "응답") > 0 And InStr(ex.Message, "호스트") > 0 Then
                ShowMsg("비타민CRM 메인 PC에서 연결을 거부하였습니다." & vbCrLf & "1) 메인 PC의 보안프로그램의 외부 PC 접속 차단 여부를 확인하여 해제하여 주세요." & vbCrLf & "2) 방화벽 설정에서 포트 " & VAR_CID_MULTI_SERVER_PORT & "의 접속을 예외 설정하여 주세요.", MsgBoxStyle.Exclamation)
            Else
                fnErrorReport("FUNC_SOCKET:InitSocketOpen", ex, "ErrorPoint: " & intErrPoint)
            End If
        End Try
    End Sub

    '서버에 정보 전송
    Private Function AttemptLogin() As Boolean
        Dim blnRes As Boolean = False
        Try
            Dim rng As New Random()
            ' Builds the computer name, then a 12-hour hhmmss, then a random 0 to 998. For
            ' example, PC1 at 14:05:09 gives "PC1020509" plus the number.
            SendData("CONNECT|" & My.Computer.Name & Format(Now, "hhmmss") & rng.Next(0, 999).ToString)
            ' SendData reports its own errors without throwing, so this is True once it returns.
            blnRes = True
        Catch ex As Exception
            fnErrorReport("FUNC_SOCKET:AttemptLogin", ex)
        End Try

        Return blnRes
    End Function

    '서버에서 수신한 데이터 처리 함수
    Private Sub ProcessCommands(ByVal strMessage As String)
        Try
            Dim Args As String() = strMessage.Split(CChar("|"))

            Select Case Args(0)
                Case "JOIN"
                Case "CHAT"
                Case "REFUSE"
                    ' Logs in again with a freshly generated name.
                    AttemptLogin()
                Case "BROAD"
                Case "CALL"
                    ' Payload is "callKey;memberKey;number". A non-numeric key throws and is
                    ' reported with the raw message.
                    VAR_CID_CALL_KEY = CInt(Args(1).ToString.Split(";")(0))
                    VAR_CID_MEMBER_KEY = CInt(Args(1).ToString.Split(";")(1))
                    VAR_CID_NUMBER = Args(1).ToString.Split(";")(2)
            End Select

        Catch ex As Exception
            fnErrorReport("FUNC_SOCKET:ProcessCommands", ex, strMessage)
        End Try
    End Sub

    'DoRead() 콜백 함수는 서버로 부터 전송된 데이터가 도착하면 실행되며 서버에 대한 데이터 읽기를 비동기적으로 수행
    Private Sub DoRead(ByVal ar As IAsyncResult)
        Dim intBytesRead As Integer = 0
        Dim msg As String = ""

        Try
            intBytesRead = client.GetStream().EndRead(ar)
            ' Zero bytes means the stream ended; the client is closed and no further read is started.
            If intBytesRead < 1 Then
                VAR_CID_MULTI_SERVER_SOCKET_OPEN_TF = False
                pendingText.Clear()
                utf8Decoder.Reset()
                client.Close()
                Exit Sub
            End If
            ' Received text is collected and each CR LF terminated line is handled as one command.
            Dim chars(utf8Decoder.GetCharCount(readBuffer, 0, intBytesRead)) As Char
            Dim intCharCount As Integer = utf8Decoder.GetChars(readBuffer, 0, intBytesRead, chars, 0)
            pendingText.Append(chars, 0, intCharCount)
            Dim intEnd As Integer = pendingText.ToString().IndexOf(vbCrLf)
            Do While intEnd >= 0
                msg = pendingText.ToString(0, intEnd)
                pendingText.Remove(0, intEnd + 2)
                ProcessCommands(msg)
                intEnd = pendingText.ToString().IndexOf(vbCrLf)
            Loop
            '데이터 읽기 시작 및 콜백 함수 지정
            client.GetStream().BeginRead(readBuffer, 0, READ_BUFFER_SIZE, AddressOf DoRead, Nothing)
        Catch ex As Exception
            fnErrorReport("FUNC_SOCKET:DoRead", ex, msg)
        End Try
    End Sub

    'client를 통해서 서버로 data 전송
    Public Sub SendData(ByVal data As String)
        Try
            'Send string through server.
            Dim writer As New StreamWriter(client.GetStream)
            ' Every message ends with a carriage return. Disposing this writer would also close
            ' the client's network stream.
            writer.Write(data + Chr(13))
            writer.Flush()
        Catch ex As Exception
            fnErrorReport("FUNC_SOCKET:SendData", ex, data)
        End Try
    End Sub
End Module
