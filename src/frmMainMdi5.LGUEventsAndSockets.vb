' Handles events from the telephony ActiveX control and runs two loopback TCP servers for the main
' MDI form. The login event stores the caller number that later ring events use. Ring, channel and
' SMS events are recorded through FUNC_CID, and settings decide which member screens, popups,
' alerts and pushes follow. DoListen and DoListenApp block on AcceptTcpClient and wire each
' CLS_UserConnection to a line handler. CONNECT lines register the client under its name in the
' clients or clientsApp table, and the broadcast functions send to every entry in those tables.
' Status text from socket threads reaches the log only through Me.Invoke onto the UI thread.
Imports System.Net
Imports System.Net.Sockets
Imports System.Threading

Partial Public Class frmMainMdi5
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The result arrives as "|"-separated "KEY:value" fields. Only CALLERID is kept, in
    ''' strLGCallerNumber, which SendRingEvent later passes to fnPhoneInsert in its ISDIAL=1 branch.
    ''' For example, "CALLERID:A|ISDIAL:0" leaves strLGCallerNumber = "A".
    ''' </summary>
    Private Sub AxLGUBaseOpenApi1_SendLoginResultEvent(sender As Object, e As AxLGUBASEOPENAPILib._DLGUBaseOpenApiEvents_SendLoginResultEventEvent)
        '@param bstrLoginResult -
        '이벤트파라미터 : 로그인 성공시 로그인 번호 알림 (CALLERID)
        'bstrLoginResult（내선번호）
        'LGU+ Open API 모듈에 로그인이 성공할 경우 발생. bstrLoginResult 는 로그인 응답 결과 집합으로서 CALLERID, ISDIAL, INEXTEN 속성을 포함합니다.
        Dim strMessage As String = e.bstrLoginResult
        '내선번호( 로그인시에 넣었던 내선번호와 같음)|CALLERID(사용자의 대표번호 / 개인비서 서비스 사용시 회선번호를 적어야 함)|ISDIAL|INEXTEN
        'LGU+ Open API로부터 수신된 전문

        For Each strLine As String In strMessage.Split("|")
            ' The key is the text before the first colon. Keys other than CALLERID are ignored.
            Dim strKey As String = strLine.Split(":")(0)
            Select Case strKey
                Case "CALLERID"
                    strLGCallerNumber = strLine.Split(":")(1)
            End Select
        Next

    End Sub

    ''' <summary>
    ''' The ring message is parsed the same way as the login result. ISDIAL decides which branch
    ''' runs. When ISDIAL is "1", the call is stored with the login caller number and the third
    ''' argument False, and the CONFIG_CALL_* settings apply. Otherwise it is stored with the
    ''' INEXTEN line and the third argument True, which its own comment marks as received, and the
    ''' CONFIG_CID_* settings apply.
    ''' </summary>
    Private Sub AxLGUBaseOpenApi1_SendRingEvent(sender As Object, e As AxLGUBASEOPENAPILib._DLGUBaseOpenApiEvents_SendRingEventEvent)
        Dim strMessage As String = e.bstrRingEvent
        Dim strPhone As String = ""
        Dim strLine As String = ""
        Dim blnCallIn As Boolean = False

        ' The control's name goes into the log so that entries from more than one control can be
        ' told apart.
        Dim strCtrlName As String = DirectCast(sender, AxLGUBASEOPENAPILib.AxLGUBaseOpenApi).Name

        fnUpdateLog("SendRingEvent:" & strCtrlName & "/" & strMessage)

        '내선번호|NETIP|INEXTEN|CALLERID|ISDIAL|INEXTEN|OUTEXTEN|CALLERIDNAME

        Try
            For Each strData As String In strMessage.Split("|")
                Dim strKey As String = strData.Split(":")(0)
                Select Case strKey
                    Case "CALLERID"
                        strPhone = strData.Split(":")(1)
                    Case "ISDIAL"
                        ' Only the exact value "1" sets the flag. A missing ISDIAL field or any
                        ' other value leads to the received-call branch.
                        blnCallIn = strData.Split(":")(1) = "1"
                    Case "INEXTEN"
                        strLine = strData.Split(":")(1)
                End Select
            Next

            If blnCallIn Then
                ' A key above zero gates the member-info and popup steps. The alert below is still
                ' shown when the key is zero or less.
                Dim keyMember As Integer = FUNC_CID.fnPhoneInsert(strPhone, strLGCallerNumber, False, 0) '통화채택

                If keyMember > 0 Then
                    If My.Settings.CONFIG_CALL_MEMBER_TF Then
                        sbInitMenuActive()
                        btnMemberInfo.fnSetActiveTF = True '본사정보 버튼 활성
                        sbCallMemberInfo(keyMember, strPhone) '본사 데이터
                    End If

                    If My.Settings.CONFIG_CALL_POPUP_TF Then sbMemberInfoPopup(keyMember)
                End If

                If My.Settings.CONFIG_CALL_ALERT_TF Then
                    sbViewMemberAlert(keyMember, strPhone, False, False, False, False, "") '통화채택

                End If

                ' The SMS screen refreshes its caller list only when it is the view currently
                ' shown.
                If Not CurrentForm Is Nothing AndAlso CType(CurrentForm, UserControl).Name = "ucSms" Then
                    CType(CurrentForm, ucSms).fnCallRefreshCID()
                End If
            Else
                Dim intPhone As Integer = FUNC_CID.fnPhoneInsert(strPhone, strLine, True, 0) '수신

                ' The broadcast runs before the key check, so connected clients are sent the call
                ' even when intPhone is zero.
                If VARS_CID.VAR_CID_MULTI_TF And VARS_CID.VAR_CID_MULTI_SERVER_TF Then sbBroadcastToCallCenter(intPhone, strPhone)

                If intPhone > 0 Then
                    If My.Settings.CONFIG_CID_MEMBER_TF Then
                        sbInitMenuActive()
                        btnMemberInfo.fnSetActiveTF = True '본사정보 버튼 활성
                        sbCallMemberInfo(intPhone, strPhone) '본사 데이터
                    End If
                    If My.Settings.CONFIG_CID_POPUP_TF Then sbMemberInfoPopup(intPhone)
                End If

                If My.Settings.CONFIG_CID_ALERT_TF Then
                    sbViewMemberAlert(intPhone, strPhone, True, False, False, False, "") '수신전화 알림 활성화
                End If

                ' The app push is sent on every received ring, whatever the settings and the key.
                sbSendAppPush(intPhone, strPhone)

                If Not CurrentForm Is Nothing AndAlso CType(CurrentForm, UserControl).Name = "ucSms" Then
                    CType(CurrentForm, ucSms).fnCallRefreshCID()
                End If
            End If

        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    ''' <summary>
    ''' CALLER1ID and CALLER2ID are read from the channel list. After that, FUNC_CID.fnPhoneStart is
    ''' called.
    ''' </summary>
    Private Sub AxLGUBaseOpenApi1_SendChannelListEvent(sender As Object, e As AxLGUBASEOPENAPILib._DLGUBaseOpenApiEvents_SendChannelListEventEvent)
        'LGU+ Open API 모듈로부터 통화중인 회선 번호 리스트를 받았을 때 발생 합니다.
        Dim strMessage As String = e.bstrChannelList
        Dim strPhone1 As String = ""
        Dim strPhone2 As String = ""

        Dim strCtrlName As String = DirectCast(sender, AxLGUBASEOPENAPILib.AxLGUBaseOpenApi).Name

        fnUpdateLog("SendChannelListEvent:" & strCtrlName & "/" & strMessage)


        Try

            For Each strLine In strMessage.Split("|")
                Dim strKey As String = strLine.Split(":")(0)
                Select Case strKey
                    Case "CALLER1ID"
                        strPhone1 = strLine.Split(":")(1)
                    Case "CALLER2ID"
                        strPhone2 = strLine.Split(":")(1)
                End Select
            Next

            FUNC_CID.fnPhoneStart()

        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    ''' <summary>
    ''' A missed-call push goes to the admin registration id only when every one of these holds: the
    ''' call was not started, a CID number is held, receiving is on, missed-call push is on, and the
    ''' admin id is not empty. fnPhoneUpdate runs in every case that does not throw.
    ''' </summary>
    Private Sub AxLGUBaseOpenApi1_SendChannelOutEvent(sender As Object, e As AxLGUBASEOPENAPILib._DLGUBaseOpenApiEvents_SendChannelOutEventEvent)
        '전화가 종료되었을 때 발생합니다. bstrChannelOut 처리해야할 개별 전화회선 번호입니다.

        Dim strMessage As String = e.bstrChannelOut
        Dim strOutPhone As String = ""

        Dim strCtrlName As String = DirectCast(sender, AxLGUBASEOPENAPILib.AxLGUBaseOpenApi).Name

        fnUpdateLog("SendChannelOutEvent:" & strCtrlName & "/" & strMessage)

        Try
            If VARS_CID.VAR_CID_START_CALL_TF = False And VARS_CID.VAR_CID_NUMBER.Length > 0 Then
                If VARS_CID.VAR_CID_RECEIVE_TF Then
                    If VARS_CID.VAR_CID_MISS_CALL_PUSH_TF Then
                        If VARS.VARS_LOGIN_USER_REGID_ADMIN.Length > 0 Then
                            strMessage = "부재중 전화가 1건 있습니다. (" & RiverControl.RcUserLib.fnFormatPhoneNumber(VARS_CID.VAR_CID_NUMBER) & ")"
                            ' A new rcFcm client is built for each push from the stored key and
                            ' sender id. strMessage is reused as the notification body.
                            Dim cFcm As New RiverControl.rcFcm(VARS.VARS_FCM_APIKEY, VARS.VARS_FCM_SENDERID)
                            cFcm.SendNotify(VARS.VARS_LOGIN_USER_REGID_ADMIN, "부재중", strMessage, Nothing)
                        End If
                    End If
                End If
            End If

            FUNC_CID.fnPhoneUpdate(strOutPhone)

        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try


    End Sub

    ''' <summary>
    ''' Keys are upper-cased, so matching ignores case. Either MSG or MESSAGE fills the message
    ''' body. The SMSFROM field is not read.
    ''' </summary>
    Private Sub AxLGUBaseOpenApi1_SendSmsEvent(sender As Object, e As AxLGUBASEOPENAPILib._DLGUBaseOpenApiEvents_SendSMSEventEvent)


        'FROM|SMSFROM|SMSTO|MSG
        Try
            Dim strSms As String = e.bstrSMSValue
            Dim strFrom As String = ""
            Dim strTo As String = ""
            Dim strMessage As String = ""

            For Each strLine In strSms.Split("|")
                Dim strKey As String = strLine.Split(":")(0).ToUpper
                Select Case strKey
                    Case "FROM"
                        strFrom = strLine.Split(":")(1)
                    Case "SMSTO"
                        strTo = strLine.Split(":")(1)
                    Case "MSG", "MESSAGE"
                        strMessage = strLine.Split(":")(1)
                End Select
            Next

            ' The SMS alert appears only when fnPhoneInsertSms returns a key above zero.
            Dim intPhone As Integer = FUNC_CID.fnPhoneInsertSms(strFrom, strTo, strMessage)

            If intPhone > 0 Then
                sbViewSmsAlert(intPhone, strFrom)
            End If

        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try

    End Sub

    ''' <summary>
    ''' Builds "CALL|callKey;memberKey;phone" and returns how many clients it reached. For example,
    ''' call key 7, member 12 and phone "X" give "CALL|7;12;X". The result is 0 if building the
    ''' message throws.
    ''' </summary>
    Private Function sbBroadcastToCallCenter(ByVal intMemberKey As Integer, ByVal strPhoneNumber As String) As Integer

        sbBroadcastToCallCenter = 0

        Dim strValue As String = ""
        Try

            strValue = "CALL|"
            strValue &= VARS_CID.VAR_CID_CALL_KEY & ";" & intMemberKey & ";" & strPhoneNumber

            sbBroadcastToCallCenter = sbBroadcastString(strValue)

        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport("fnlBroadcastTC", ex)
        End Try

    End Function

    ''' <summary>
    ''' Returns the number of successful sends, or -1 if any send failed, even when other clients
    ''' did receive the message. For example, with three clients and one failure, the count reaches
    ''' 2 and is then replaced by -1.
    ''' </summary>
    Private Function sbBroadcastString(ByVal strMessage As String) As Integer
        sbBroadcastString = 0

        Dim blnException As Boolean = False
        Dim objEntry As DictionaryEntry
        Dim objConnection As CLS_UserConnection = Nothing

        Try
            ' A copy of the table is enumerated so that removing a failed client inside the loop
            ' does not break the enumeration.
            Dim objEnumerator As System.Collections.IDictionaryEnumerator = New System.Collections.Hashtable(clients).GetEnumerator()
            While objEnumerator.MoveNext()
                objEntry = objEnumerator.Current
                Try
                    objConnection = objEntry.Value
                    objConnection.SendData(strMessage)

                    sbBroadcastString += 1
                Catch ex As Exception
                    blnException = True

                    Try
                        If Not objConnection Is Nothing Then
                            ' A client whose send fails is dropped from the live table by its
                            ' name, and it gets no further broadcasts.
                            clients.Remove(objConnection.Name)

                            fnUpdateStatus("접속", "오류 클라이언트 접속 해지되었습니다.", False)
                        End If
                    Catch ex2 As Exception
                    End Try
                End Try
            End While

        Catch ex As Exception
            blnException = True
        End Try

        If blnException = True Then
            sbBroadcastString = -1
        End If

    End Function
    ''' <summary>
    ''' lfnReceiveShowTempString uses this delegate to marshal a log line onto the UI thread.
    ''' </summary>
    Public Delegate Sub lfnReceiveShowDeleTemp(ByVal strMessage As String)

    ''' <summary>
    ''' Names are the keys of clients, so a second CONNECT with a name already in use is answered
    ''' REFUSE and is not registered. On success the connection takes that name, is added, and is
    ''' answered JOIN.
    ''' </summary>
    Private Sub ConnectUser(ByVal userName As String, ByVal sender As CLS_UserConnection)
        If clients.Contains(userName) Then
            ReplyToSender("REFUSE", sender)
            Return
        End If

        sender.Name = userName
        fnUpdateStatus("접속", userName & "에서 접속하였습니다.", False)
        clients.Add(userName, sender)
        ReplyToSender("JOIN", sender)
    End Sub

    ''' <summary>
    ''' Removes the client by the name it registered with.
    ''' </summary>
    Private Sub DisconnectUser(ByVal sender As CLS_UserConnection)
        fnUpdateStatus("접속", sender.Name & "에서 서버 접속해지되었습니다.", False)
        clients.Remove(sender.Name)
    End Sub

    Private Sub DoListen()
        Try
            ' The listener binds to loopback only, so only processes on this PC can connect.
            ' ReuseAddress lets the port be bound again soon after a restart.
            listener = New TcpListener(IPAddress.Parse("127.0.0.1"), VARS_CID.VAR_CID_MULTI_SERVER_PORT)
            listener.Server.SetSocketOption(SocketOptionLevel.Socket, SocketOptionName.ReuseAddress, True)
            listener.Start()
            fnUpdateStatus("접속", "서버가 실행되었습니다.", False)
            ' The flag is set only after listening has started. The catch block uses it to decide
            ' whether the CID status must be reset and the CID logged out. If Start itself fails,
            ' only the error report runs.
            VARS_CID.VAR_CID_MULTI_ON_TF = True
            'ADMIN PC의 서버모드에서만 CID장비 연결가능
            Call FUNC_CID.fnCidLogin(My.Settings.CONFIG_CID_USEDIV.ToUpper, My.Settings.CONFIG_CID_ID, "")

            sslCidStatus.Text = "CID SERVER"
            sslCidStatus.Image = imgCid.Images(1)
            sslCidStatus.ToolTipText = "발신번호가 서버 모드로 실행중입니다."

            ' The flag is checked only after AcceptTcpClient returns. Clearing it therefore stops
            ' the loop at the next connection, not at once. Each connection is reached only
            ' through its LineReceived handler until a CONNECT line puts it into clients.
            Do
                Dim client As CLS_UserConnection = New CLS_UserConnection(listener.AcceptTcpClient())
                AddHandler client.LineReceived, AddressOf OnLineReceived
            Loop While blnSocketRunTF

        Catch ex As Exception
            blnSocketRunTF = False

            If VARS_CID.VAR_CID_MULTI_ON_TF = True Then
                sslCidStatus.Text = "CID ERROR"
                sslCidStatus.Image = imgCid.Images(3)
                sslCidStatus.ToolTipText = "발신번호가 서버 모드로 실행할 수 없습니다."
                VARS_CID.VAR_CID_MULTI_ON_TF = False
                Call FUNC_CID.fnCidLogout()
            End If

            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            ' The listener is stopped on every exit from the accept loop, including the error
            ' path.
            listener.Stop()
        End Try
    End Sub

    ''' <summary>
    ''' Lines are dispatched on the upper-cased first "|" field, for example "CONNECT|name".
    ''' REQUESTUSERS, CHAT and CALL are accepted and do nothing. The unknown-message status is
    ''' passed with blnDetail True, and fnUpdateStatus drops such messages, so it never reaches the
    ''' log.
    ''' </summary>
    Private Sub OnLineReceived(ByVal sender As CLS_UserConnection, ByVal data As String)
        Dim parts() As String = data.Split("|")
        Dim command As String = parts(0).ToUpper

        Select Case command
            Case "CONNECT"
                ConnectUser(parts(1), sender)
            Case "DISCONNECT"
                DisconnectUser(sender)
            Case "REQUESTUSERS"

            Case "CHAT"

            Case "CALL"

            Case Else
                fnUpdateStatus("SOCKET", "Unknown message:" & data, True)
        End Select
    End Sub

    Private Sub ReplyToSender(ByVal strMessage As String, ByVal sender As CLS_UserConnection)
        sender.SendData(strMessage)
    End Sub

    ''' <summary>
    ''' Sends to every registered client except those whose name equals the sender's.
    ''' </summary>
    Private Sub SendToClients(ByVal strMessage As String, ByVal sender As CLS_UserConnection)
        Dim objClient As CLS_UserConnection
        Dim objEntry As DictionaryEntry

        Dim objEnumerator As System.Collections.IDictionaryEnumerator = clients.GetEnumerator()
        While objEnumerator.MoveNext()
            objEntry = objEnumerator.Current
            objClient = objEntry.Value
            If objClient.Name <> sender.Name Then objClient.SendData(strMessage)
        End While
    End Sub

    ''' <summary>
    ''' Only messages with blnDetail False are logged, as the category and the text joined by a tab.
    ''' </summary>
    Private Sub fnUpdateStatus(ByVal strDiv As String, ByVal strMessage As String, ByVal blnDetail As Boolean)
        If blnDetail = False Then
            Call lfnReceiveShowTempString(strDiv & vbTab & strMessage)
        End If

    End Sub

    ''' <summary>
    ''' Me.Invoke runs lfnReceiveShowRealTemp on the UI thread and blocks the socket thread until it
    ''' finishes. Without it, the listener threads would touch form controls from the wrong thread.
    ''' </summary>
    Private Sub lfnReceiveShowTempString(ByVal strMessage As String)
        Dim myDelegate = New lfnReceiveShowDeleTemp(AddressOf lfnReceiveShowRealTemp)
        Dim myParams(0) As Object : myParams(0) = strMessage
        Me.Invoke(myDelegate, myParams)
    End Sub

    Private Sub lfnReceiveShowRealTemp(ByVal strMessage As String)
        Call fnUpdateLog(strMessage)
    End Sub

    ''' <summary>
    ''' The point-app server starts only when app use is on, the connection type is 2 and this PC is
    ''' set as the server. The thread is a background thread, so it does not keep the process alive
    ''' when the form closes.
    ''' </summary>
    Private Sub sbInitSocketApp()
        Try
            If VARS_APP_POINT.VARS_APP_USE_TF AndAlso VARS_APP_POINT.VARS_APP_CONN_TYPE = 2 Then
                If My.Settings.CONFIG_APP_POINT_SERVER_TF Then
                    blnAppSocketRunTF = True
                    listenerThreadApp = New Thread(AddressOf DoListenApp)
                    listenerThreadApp.Name = "PointApp"
                    listenerThreadApp.IsBackground = True
                    listenerThreadApp.Start()
                End If
            End If
        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    'APP에 포인트 보냄
    Public Function sbBroadcastToPointReq(ByVal strPointTiele As String, ByVal intPayCash As Integer, ByVal intPayCredit As Integer, ByVal intRegPoint As Integer, ByVal strEtcMemo As String) As Integer

        ' Sends "POINT|UserKey=..|PointTitle=..|PayCash=..|PayCredit=..|MemberPoint=..|EtcMemo=.."
        ' to all app clients. sbBroadcastStringApp does not report failures, so the result is the
        ' count reached. It becomes -1 only when there are no app clients at all, and it is 0 if
        ' building the message throws. For example, with two clients where one fails, the result
        ' is 1.
        sbBroadcastToPointReq = 0
        Try
            Dim strValue As String = ""

            strValue = "POINT|"
            strValue &= "UserKey=" & VARS.VARS_LOGIN_USER_KEY & "|"
            strValue &= "PointTitle=" & strPointTiele & "|"
            strValue &= "PayCash=" & intPayCash & "|"
            strValue &= "PayCredit=" & intPayCredit & "|"
            strValue &= "MemberPoint=" & intRegPoint & "|"
            strValue &= "EtcMemo=" & strEtcMemo

            sbBroadcastToPointReq = sbBroadcastStringApp(strValue)

            If sbBroadcastToPointReq = 0 Then
                If clientsApp.Count = 0 Then sbBroadcastToPointReq = -1
            End If

        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport("sbBroadcastToPointReq", ex)
        End Try

    End Function
    Public Function sbBroadcastToPointRes(ByVal intRegPoint As Integer, ByVal intMemberPointSum As Integer) As Integer

        ' The result rules are the same as sbBroadcastToPointReq: the count reached, or -1 when
        ' clientsApp is empty.
        sbBroadcastToPointRes = 0
        Try
            Dim strValue As String = ""

            strValue = "POINTRES|"
            strValue &= "UserKey=" & VARS.VARS_LOGIN_USER_KEY & "|"
            strValue &= "MemberPoint=" & intRegPoint & "|"
            strValue &= "MemberPointSum=" & intMemberPointSum

            sbBroadcastToPointRes = sbBroadcastStringApp(strValue)
            If sbBroadcastToPointRes = 0 Then
                If clientsApp.Count = 0 Then sbBroadcastToPointRes = -1
            End If

        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport("sbBroadcastToPointRes", ex)
        End Try

    End Function


    ''' <summary>
    ''' Unlike sbBroadcastString, a failed send only drops that client and logs it, and the result
    ''' never becomes -1. The copied table again keeps the removals from disturbing the enumeration.
    ''' Each target is logged before it is sent to.
    ''' </summary>
    Private Function sbBroadcastStringApp(ByVal strMessage As String) As Integer


        sbBroadcastStringApp = 0
        Dim objConnection As CLS_UserConnection = Nothing
        fnUpdateStatus("메시지", strMessage, False)
        Dim objEntry As DictionaryEntry
        Dim objEnumerator As System.Collections.IDictionaryEnumerator = New System.Collections.Hashtable(clientsApp).GetEnumerator()
        While objEnumerator.MoveNext()
            objEntry = objEnumerator.Current
            Try
                objConnection = objEntry.Value
                fnUpdateStatus("메시지", objConnection.Name & " 전송", False)
                objConnection.SendData(strMessage)
                sbBroadcastStringApp += 1
            Catch ex As Exception


                Try
                    If Not objConnection Is Nothing Then
                        clientsApp.Remove(objConnection.Name)
                        fnUpdateStatus("오류", objConnection.Name & " 접속 해지", False)
                    End If
                Catch ex2 As Exception
                End Try
            End Try
        End While


    End Function

    ''' <summary>
    ''' Follows the same REFUSE/JOIN rules as ConnectUser, against the clientsApp table.
    ''' </summary>
    Private Sub ConnectUserApp(ByVal userName As String, ByVal sender As CLS_UserConnection)
        If clientsApp.Contains(userName) Then
            ReplyToSender("REFUSE", sender)
            Return
        End If

        sender.Name = userName
        fnUpdateStatus("접속", userName & "에서 접속하였습니다.", False)
        clientsApp.Add(userName, sender)
        ReplyToSender("JOIN", sender)
    End Sub

    Private Sub DisconnectUserApp(ByVal sender As CLS_UserConnection)
        fnUpdateStatus("접속", sender.Name & "에서 서버 접속해지되었습니다.", False)
        clientsApp.Remove(sender.Name)
    End Sub

    ''' <summary>
    ''' Follows the same accept loop as DoListen, on the app port and under blnAppSocketRunTF, and
    ''' it changes no CID status.
    ''' </summary>
    Private Sub DoListenApp()
        Try
            listenerApp = New TcpListener(IPAddress.Parse("127.0.0.1"), VARS_APP_POINT.VARS_APP_SERVER_PORT)
            listenerApp.Server.SetSocketOption(SocketOptionLevel.Socket, SocketOptionName.ReuseAddress, True)
            listenerApp.Start()
            fnUpdateStatus("접속", "서버가 실행되었습니다.", False)

            Do
                Dim client As CLS_UserConnection = New CLS_UserConnection(listenerApp.AcceptTcpClient())
                AddHandler client.LineReceived, AddressOf OnLineReceivedApp
            Loop While blnAppSocketRunTF

        Catch ex As Exception
            blnAppSocketRunTF = False
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            listenerApp.Stop()
        End Try
    End Sub

    Private Sub OnLineReceivedApp(ByVal sender As CLS_UserConnection, ByVal data As String)
        fnUpdateStatus("수신", "전문: " & data, False)
        Dim parts() As String

        ' A line without "|" is padded to four fields so that parts(1) exists. For example,
        ' "DISCONNECT" becomes {"DISCONNECT","","",""}, and a bare "CONNECT" would register an
        ' empty name.
        If InStr(data, "|") > 0 Then
            parts = data.Split("|")
        Else
            parts = {data, "", "", ""}
        End If

        Dim command As String = parts(0).ToUpper

        Select Case command
            Case "CONNECT"
                ConnectUserApp(parts(1).ToString, sender)
            Case "DISCONNECT"
                DisconnectUserApp(sender)
            ' POINT lines from clients are accepted and do nothing.
            Case "POINT"

            Case Else
                fnUpdateStatus("수신", "Sender: " & sender.Name, False)
                fnUpdateStatus("수신", "Unknown: " & data, False)
        End Select
    End Sub

    ''' <summary>
    ''' Sends to every app client except those whose name equals the sender's.
    ''' </summary>
    Private Sub SendToClientsApp(ByVal strMessage As String, ByVal sender As CLS_UserConnection)
        Dim objClient As CLS_UserConnection
        Dim objEntry As DictionaryEntry

        Dim objEnumerator As System.Collections.IDictionaryEnumerator = clientsApp.GetEnumerator()
        While objEnumerator.MoveNext()
            objEntry = objEnumerator.Current
            objClient = objEntry.Value
            If objClient.Name <> sender.Name Then objClient.SendData(strMessage)
        End While
    End Sub

    ''' <summary>
    ''' The hidden state is saved to settings, so the attend list stays hidden on the next start.
    ''' </summary>
    Private Sub UcAttendMember1_AttendMemberHide() Handles UcAttendMember1.AttendMemberHide
        My.Settings.CONFIG_MAIN_MEMBER_LIST_TF = False
        My.Settings.Save()

        UcAttendMember1.Visible = False
        splMemberAttend.Visible = False
    End Sub

    ''' <summary>
    ''' blnMdiFormActiveTF follows whether the main form is in the foreground. It is set here and
    ''' cleared on Deactivate.
    ''' </summary>
    Private Sub frmMainMdi_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        Call fnUpdateLog("MID Activated")
        blnMdiFormActiveTF = True
    End Sub

    Private Sub frmMainMdi_Deactivate(sender As Object, e As EventArgs) Handles Me.Deactivate
        Call fnUpdateLog("MID Deactivate")
        blnMdiFormActiveTF = False
    End Sub

End Class
