' Holds the client's message routines: stored-procedure calls that queue SMS/MMS and talk
' messages, check text for spam keywords, record suspected phishing text, and read the logged-in
' account's plan, balance, block state and real-name flag. Most routines call DBCONN helpers with
' a user key taken from VARS. They catch every exception, pass it to fnErrorReport, and return a
' default (False, 0, "" or -4) instead of throwing. The two send functions build their own
' SqlCommand and use DBREQ when no main connection string is set. fnCheckSmsValidate is the
' UI-side gate run before a send, and fnGetServiceBlock throttles its server check through
' dtpLastCheckBlock.
Imports System.Data.SqlClient
Module FUNC_SMS
    ''' <summary>
    ''' Starting ten minutes in the past lets the first fnGetServiceBlock call pass the five-minute
    ''' throttle and query the server at once.
    ''' </summary>
    Private dtpLastCheckBlock As Date = Now.AddMinutes(-10)

#Region "사용자 광고메시지"
    '광고메시지 업데이트
    Public Sub fnUpdateAdverMsg()
        ' Runs for the logged-in user only; the scalar result is discarded and any failure is only
        ' reported.
        Try
            'CS_USER_UPDATE_ADVERMSG : 광고메시지 업데이트
            DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_UPDATE_ADVERMSG",
                New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY))
        Catch ex As Exception
            fnErrorReport("FUNC_SMS_NEW:fnUpdateAdverMsg", ex)
        End Try
    End Sub

    'CS_USER_MANAGE_SELECT:사용자 정보 로드
    Public Function fnGetAdverMsgDate() As Boolean
        ' Stays False unless some row meets all three conditions, so no rows or an error both give
        ' False.
        Dim blnCheckRes As Boolean = False
        Try
            Dim dtbSource As DataTable = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_MANAGE_SELECT", New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY))
            If dtbSource.Rows.Count > 0 Then
                For Each dtrSource As DataRow In dtbSource.Rows
                    ' True needs the flag set, a send count above zero and a last send date within
                    ' the past year; a last send 13 months ago gives False. VB And evaluates every
                    ' operand, so a null date throws even when the flag is False, and the catch
                    ' then returns the current value.
                    If CBool(dtrSource("AdverMsgTF")) And CInt(dtrSource("AdverMsgSendCount")) > 0 And CDate(dtrSource("AdverMsgLastSendDate")) > Now.AddYears(-1) Then
                        blnCheckRes = True
                    End If
                Next
            End If
        Catch ex As Exception
            fnErrorReport("FUNC_SMS_NEW:fnGetAdverMsgDate", ex)
        End Try
        Return blnCheckRes
    End Function
#End Region

    '보이스피싱 의심 메시지
    Public Sub fnUpdateFishingMsg(ByVal strMessage As String)
        Try
            'CS_USER_UPDATE_FISHINGMSG : 보이스피싱 의심 메시지 저장
            DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_UPDATE_FISHINGMSG",
                New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                New SqlClient.SqlParameter("@FishingMsgText", strMessage))

            ' The text for the admin push is built from the logged-in user's name, key, id and
            ' mobile number, one item per CR LF line.
            Dim strMsgText As String = "보이스피싱 메시지 여부를 확인해 주세요." & vbCrLf
            strMsgText &= "▶솔루션: 비타민CRM" & vbCrLf
            strMsgText &= "▶사용자: " & VARS.VARS_LOGIN_USER_NAME & " (UserKey: " & VARS.VARS_LOGIN_USER_KEY & ")" & vbCrLf
            strMsgText &= "▶아이디: " & VARS.VARS_LOGIN_USER_ID & vbCrLf
            strMsgText &= "▶연락처: " & VARS.VARS_LOGIN_USER_MOBILE & vbCrLf

            ' The push payload tags the message as user info and carries the project and user
            ' keys, with etcKey fixed to "0".
            Dim dctPushData As New Dictionary(Of String, String)
            dctPushData.Add("msgType", "userinfo")
            dctPushData.Add("projectKey", VARS.VARS_PROJECT_KEY.ToString)
            dctPushData.Add("userKey", VARS.VARS_LOGIN_USER_KEY.ToString)
            dctPushData.Add("etcKey", "0")
            ' The same title, text and payload are pushed to two admin numbers in turn; the second
            ' call overwrites the first result, and neither result is read.
            Dim strPushRes As String = RiverControl.RcSms.fnPushSendAdmin("01000000001", "보이스피싱 의심", strMsgText, dctPushData)
            strPushRes = RiverControl.RcSms.fnPushSendAdmin("01000000002", "보이스피싱 의심", strMsgText, dctPushData)
        Catch ex As Exception
            fnErrorReport("FUNC_SMS_NEW:fnUpdateFishingMsg", ex)
        End Try
    End Sub

#Region "SMS 메시지 발송"
    ''' <summary>
    ''' Overload for callers that do not pass FreeTF; it forwards with FreeTF False.
    ''' </summary>
    Public Function fnSmsSend(ByVal Phone As String,
                              ByVal Sender As String,
                              ByVal Message As String,
                              ByVal MemberKey As Integer,
                              ByVal MsgDiv As String,
                              ByVal SendDate As Date,
                              ByVal MmsFile As String,
                              ByVal AutoTF As Boolean) As Integer
        Return fnSmsSend(Phone, Sender, Message, MemberKey, MsgDiv, SendDate, MmsFile, AutoTF, False)
    End Function
    Public Function fnSmsSend(ByVal Phone As String,
                              ByVal Sender As String,
                              ByVal Message As String,
                              ByVal MemberKey As Integer,
                              ByVal MsgDiv As String,
                              ByVal SendDate As Date,
                              ByVal MmsFile As String,
                              ByVal AutoTF As Boolean,
                              ByVal FreeTF As Boolean) As Integer
        ' A phone shorter than six characters returns -3 before any database work; -4 below means
        ' an exception, so both codes stay apart from the procedure's own return value.
        If Phone.Length < 6 Then
            '폰번호 길이가 6글자 미만
            Return -3
        End If

        Dim cnMain As New SqlConnection(DBCONN.ConnectionStringMain)
        Dim cmdMain As SqlCommand = cnMain.CreateCommand
        ' Stays 0 unless the procedure or DBREQ returns a value.
        Dim result As Integer = 0
        ' The send type defaults to "S" and switches to "M" for long text or an attached file.
        Dim strSendDiv As String = "S"

        ' Byte count in the Korean code page (949), not character count. For example, 80
        ' single-byte characters stay "S" and 81 become "M"; a Hangul syllable takes two bytes, so 41
        ' of them already give 82 bytes.
        If CInt(System.Text.Encoding.GetEncoding(949).GetByteCount(Message).ToString) > 80 Then
            strSendDiv = "M"
        End If
        ' Any attached file name forces "M", whatever the byte count of the text.
        If MmsFile.Length > 0 Then
            strSendDiv = "M"
        End If

        Try
            cmdMain.CommandType = CommandType.StoredProcedure
            cmdMain.CommandText = "CS_SMS_SEND"

            ' Clear removes nothing on a new command but keeps the list exact if this block is
            ' reused; the parameter names must match CS_SMS_SEND.
            With cmdMain.Parameters
                .Clear()
                .Add("@UserKey", SqlDbType.Int).Value = VARS.VARS_LOGIN_USER_KEY
                .Add("@Phone", SqlDbType.VarChar).Value = Phone
                .Add("@Sender", SqlDbType.VarChar).Value = Sender
                .Add("@Message", SqlDbType.VarChar).Value = Message
                .Add("@SendDate", SqlDbType.DateTime).Value = SendDate
                .Add("@MemberKey", SqlDbType.Int).Value = MemberKey
                .Add("@MsgDiv", SqlDbType.VarChar).Value = MsgDiv
                .Add("@SendDiv", SqlDbType.VarChar).Value = strSendDiv
                .Add("@MmsFile", SqlDbType.VarChar).Value = MmsFile
                .Add("@AutoTF", SqlDbType.Bit).Value = AutoTF
                .Add("@FreeTF", SqlDbType.Bit).Value = FreeTF
            End With

            If DBCONN.ConnectionStringMain.Length = 0 Then
                ' No SQL Server named (the service answered no server list): the service takes the call, as DBCONN's do.
                result = DBREQ.fnGetServerReqScalar(cmdMain.CommandText, cmdMain.Parameters.Cast(Of SqlParameter)().ToArray())
            Else
                cnMain.Open()
                ' ExecuteScalar returns an Object that is converted to Integer; no row gives
                ' Nothing, which becomes 0, while a DBNull throws and ends as -4.
                result = cmdMain.ExecuteScalar()
            End If
        Catch ex As Exception
            result = -4
            fnErrorReport("FUNC_SMS:fnSmsSend", ex)
        Finally
            ' Close also runs on the DBREQ path and after an early failure, when the connection
            ' was never opened; closing a closed SqlConnection does nothing.
            cnMain.Close()
        End Try
        Return result
    End Function

    ''' <summary>
    ''' Same flow and return codes as fnSmsSend, but there is no byte-length classification. The
    ''' procedure gets the template code, button, image and advertising fields.
    ''' </summary>
    Public Function fnTalkSend(ByVal Phone As String,
                               ByVal Sender As String,
                               ByVal Message As String,
                               ByVal MemberKey As Integer,
                               ByVal MsgDiv As String,
                               ByVal SendDate As Date,
                               ByVal ButtonName As String,
                               ByVal ButtonUrl As String,
                               ByVal TempCode As String,
                               ByVal AdverTF As Boolean,
                               ByVal AutoTF As Boolean,
                               ByVal ImageUrl As String,
                               ByVal ImageLink As String) As Integer
        ' Same rule as fnSmsSend: under six characters returns -3 before any database work.
        If Phone.Length < 6 Then
            '폰번호 길이가 6글자 미만
            Return -3
        End If

        Dim cnMain As New SqlConnection(DBCONN.ConnectionStringMain)
        Dim cmdMain As SqlCommand = cnMain.CreateCommand
        Dim result As Integer = 0

        Try
            cmdMain.CommandType = CommandType.StoredProcedure
            cmdMain.CommandText = "CS_TALK_SEND"

            With cmdMain.Parameters
                .Clear()
                .Add("@UserKey", SqlDbType.Int).Value = VARS.VARS_LOGIN_USER_KEY
                .Add("@Phone", SqlDbType.VarChar).Value = Phone
                .Add("@Sender", SqlDbType.VarChar).Value = Sender
                .Add("@Message", SqlDbType.VarChar).Value = Message
                .Add("@SendDate", SqlDbType.DateTime).Value = SendDate
                .Add("@MsgDiv", SqlDbType.VarChar).Value = MsgDiv
                .Add("@MemberKey", SqlDbType.Int).Value = MemberKey
                .Add("@ButtonName", SqlDbType.VarChar).Value = ButtonName
                .Add("@ButtonUrl", SqlDbType.VarChar).Value = ButtonUrl
                .Add("@TempCode", SqlDbType.VarChar).Value = TempCode
                .Add("@AdverTF", SqlDbType.Bit).Value = AdverTF
                .Add("@AutoTF", SqlDbType.Bit).Value = AutoTF
                .Add("@ImageUrl", SqlDbType.VarChar).Value = ImageUrl
                .Add("@ImageLink", SqlDbType.VarChar).Value = ImageLink
            End With

            ' Same branch as in fnSmsSend: an empty main connection string sends the procedure
            ' name and parameters through DBREQ.
            If DBCONN.ConnectionStringMain.Length = 0 Then
                ' No SQL Server named (the service answered no server list): the service takes the call, as DBCONN's do.
                result = DBREQ.fnGetServerReqScalar(cmdMain.CommandText, cmdMain.Parameters.Cast(Of SqlParameter)().ToArray())
            Else
                cnMain.Open()
                result = cmdMain.ExecuteScalar()
            End If
        Catch ex As Exception
            result = -4
            fnErrorReport("FUNC_SMS:fnTalkSend", ex)
        Finally
            cnMain.Close()
        End Try
        Return result
    End Function
#End Region

#Region "SMS 메시지 스팸키워드 체크"
    ''' <summary>
    ''' Returns "" for clean text, otherwise a label naming the kind of hit. The check runs on the
    ''' SV_CSID server under a database-qualified procedure name.
    ''' </summary>
    Public Function fnCheckSmsSpamKeyword(ByVal strMessage As String) As String
        Dim strRes As String = ""

        Try
            Dim dtbSource As DataTable = DBCONN.fnGetExecProcSelect(DBCONN.SV_CSID, "CO_CALROFEN..CS_SPAM_KEYWORD_CHECK",
                                                                    New SqlClient.SqlParameter("@Message", strMessage))
            If dtbSource.Rows.Count > 0 Then
                For Each dtrSource As DataRow In dtbSource.Rows
                    ' Each row that matches overwrites strRes, so the last matching row decides. A
                    ' phishing label needs one SpamCnt or at least two SpamCombiCnt; SpamCnt 0,
                    ' SpamCombiCnt 1, StockCnt 2 gives the stock-investment label.
                    If dtrSource("SpamCnt") > 0 Or dtrSource("SpamCombiCnt") > 1 Then
                        strRes = "보이스피싱"
                    ElseIf dtrSource("StockCnt") > 0 Then
                        strRes = "주식투자"
                    End If
                Next
            End If
        Catch ex As Exception
            fnErrorReport("FUNC_SMS_NEW:fnCheckSmsSpamKeyword", ex)
        End Try
        Return strRes
    End Function

    '스팸 베이스에 등록되지 않는 경우
    Public Sub fnSpamSupposedMsgAdd(ByVal strMsgDiv As String, ByVal strMessage As String, ByVal strSender As String, ByVal intRcvCount As Integer)
        ' Stores the text with project key, user key, message kind, sender and receiver count on
        ' the SV_CSID server; the result is ignored.
        Try
            'CS_SPAM_MESSAGE_INSERT : 스팸 베이스에 등록
            DBCONN.fnGetExecProcScalar(DBCONN.SV_CSID, "CO_CALROFEN..CS_SPAM_MESSAGE_INSERT",
                New SqlClient.SqlParameter("@ProjectKey", VARS.VARS_PROJECT_KEY),
                New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                New SqlClient.SqlParameter("@MsgDiv", strMsgDiv),
                New SqlClient.SqlParameter("@MsgText", strMessage),
                New SqlClient.SqlParameter("@Sender", strSender),
                New SqlClient.SqlParameter("@RcvCount", intRcvCount))
        Catch ex As Exception
            fnErrorReport("FUNC_SMS_NEW:fnSpamSupposedMsgAdd", ex)
        End Try
    End Sub

    '샌더넘버 체크
    Public Sub fnSenderFakePreventUpdate(ByVal strSenderNum As String, Optional ByVal blnFakePreventTF As Boolean = False)
        ' Updates the flag by sender number alone, with no user key sent; leaving out the second
        ' argument sends False.
        Try
            'CS_USER_SENDERNUM_UPDATE_FAKE : 이용자 발송번호 Fake신청
            DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_SENDERNUM_UPDATE_FAKE",
                New SqlClient.SqlParameter("@SenderNumber", strSenderNum),
                New SqlClient.SqlParameter("@FakePreventTF", blnFakePreventTF))
        Catch ex As Exception
            fnErrorReport("FUNC_SMS_NEW:fnSenderFakePreventUpdate", ex)
        End Try
    End Sub
#End Region

#Region "메시지 발송 체크"
    '메시지 발송 가능 여부 체크
    Public Function fnCheckSmsValidate(ByVal intMemberCount As Integer, ByVal strMessage As String, ByVal strPhoneDiv As String, ByVal chkReserveTF As Boolean, ByVal dtpReserveDate As Date) As Integer
        ' Checks run in a fixed order, and only the first failure is shown and returned: -1 no
        ' members, -2 empty message, -3 no target type, -4 clock check failed, -6 reservation in
        ' the past. 0 means the send may go on, and no -5 is produced here.
        Dim intRes As Integer = 0
        If intMemberCount = 0 Then
            ShowMsg("전송 대상 고객을 체크하여 주세요.", MsgBoxStyle.Exclamation)
            intRes = -1
        ElseIf strMessage.Length = 0 Then
            ShowMsg("전송할 메시지를 입력하여 주세요.", MsgBoxStyle.Exclamation)
            intRes = -2
        ElseIf strPhoneDiv.Length = 0 Then
            ShowMsg("전송 대상을 선택하여 주세요.", MsgBoxStyle.Exclamation)
            intRes = -3
        ElseIf Not fnCheckingCurrentTime() Then
            ShowMsg("현재 컴퓨터의 설정 시간이 서버 시간과 차이가 많아서 SMS를 발송할 수 없습니다.", MsgBoxStyle.Exclamation)
            intRes = -4
        ElseIf chkReserveTF Then
            ' A reservation at or after the current local time passes; without a reservation the
            ' date is not looked at.
            If dtpReserveDate < Now Then
                ShowMsg("메시지 전송 예약은 과거 일시를 지정할 수 없습니다.", MsgBoxStyle.Exclamation)
                intRes = -6
            End If
        End If
        Return intRes
    End Function
#End Region

#Region "로그인 사용자 시간 설정"
    Public Sub fnRefreshLimitDate()
        Try
            ' Reads with the head user key, not the logged-in user key, so the plan values belong
            ' to the account owner. With several rows the last one wins, and with none the earlier
            ' values stay.
            Dim dtbSource As DataTable = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_USEINFO_SELECT", New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_HEADUSER_KEY))
            If dtbSource.Rows.Count > 0 Then
                For Each dtrSource As DataRow In dtbSource.Rows
                    VARS_USEPLAN.VARS_PRICE_KEY = dtrSource("PriceKey")
                    VARS_USEPLAN.VARS_PRICE_LIMITDATE = dtrSource("LimitDate")
                    VARS_USEPLAN.VARS_PRICE_TALK_TEMPLATE_TF = dtrSource("TalkTemplateTF")
                    VARS_USEPLAN.VARS_PRICE_NOWDATE = dtrSource("NowDate")
                Next
            End If
        Catch ex As Exception
            fnErrorReport("FUNC_SMS:fnRefreshLimitDate", ex)
        End Try
    End Sub
#End Region

#Region "사용가능한 메시지 수 로드"
    ''' <summary>
    ''' strMoneyType is used as a column name of the usage row; a missing column, a failed query or
    ''' no rows all return 0.
    ''' </summary>
    Public Function fnGetSmsMoney(ByVal strMoneyType As String) As Integer
        Dim intMoney As Integer = 0
        Try
            ' Unlike fnRefreshLimitDate, this reads with the logged-in user's key.
            Dim dtbSource As DataTable = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_USEINFO_SELECT", New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY))
            If dtbSource.Rows.Count > 0 Then
                For Each dtrSource As DataRow In dtbSource.Rows
                    intMoney = dtrSource(strMoneyType)
                Next
            End If
        Catch ex As Exception
            fnErrorReport("FUNC_SMS:fnGetSmsMoney", ex)
        End Try
        Return intMoney
    End Function
#End Region

#Region "서버 블럭 체크"
    Public Function fnGetServiceBlock() As Boolean
        Dim blnBlockTF As Boolean = False

        ' Within five minutes of the last check it returns False without asking the server, even
        ' if that check found a block. With a last check at 10:00, a call at 10:04 returns False
        ' and one at 10:06 queries.
        If dtpLastCheckBlock > Now.AddMinutes(-5) Then
            Return blnBlockTF
        End If

        Try
            Dim dtbSource As DataTable = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_SELECT_BLOCK",
                                                                    New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                                                    New SqlClient.SqlParameter("@LoginKey", VARS.VARS_LOGIN_LOGINUSER_KEY))
            If dtbSource.Rows.Count > 0 Then
                For Each dtrSource As DataRow In dtbSource.Rows
                    blnBlockTF = dtrSource("BlockTF")
                    ' Each check that finds the block writes a run entry to the work log, at most
                    ' once per five-minute window.
                    If blnBlockTF Then
                        'BlockTF 설정 시 작업 로그 테이블에 RUN으로 메시지 남겨라.
                        fnAddWorking(WORK_RUN, "시스템 접속 오류 발생", 0, 0, 0, 0, False)
                    End If
                Next
            End If
        Catch ex As Exception
            fnErrorReport("FUNC_SMS:fnGetServiceBlock", ex)
        Finally
            ' The time is stamped in Finally, so a failed query also waits five minutes before the
            ' next try.
            dtpLastCheckBlock = Now
        End Try

        Return blnBlockTF
    End Function
#End Region

#Region "본인인증"
    ''' <summary>
    ''' With no key given, only the head account (sub-login key 0) may authenticate, and the head
    ''' key and login id are used. A caller that passes a key skips that check.
    ''' </summary>
    Public Function fnAuthRealName(Optional ByVal intUserKey As Integer = 0, Optional ByVal strUserId As String = "") As Boolean
        Dim blnAuth As Boolean = False

        If intUserKey = 0 Then
            If VARS_LOGIN_LOGINUSER_KEY <> 0 Then
                ShowMsg("관리자로 로그인 후 본인 인증을 받을 수 있습니다.", MsgBoxStyle.Exclamation)
                Return False
            End If
            intUserKey = VARS_LOGIN_HEADUSER_KEY
            strUserId = VARS_LOGIN_USER_ID
        End If

        Try
            Dim strAuthUrl As String = ""
            Dim strAuthKey As String = ""
            Dim strHash As String = ""

            'hash
            strHash = RiverControl.RcUserLib.fnGetMD5("VC" & intUserKey & strUserId & "HASH_SALT_PLACEHOLDER")
            strAuthKey = RiverControl.RcUserLib.fnGetEncryptAES("ProgramDiv=VC&UserKey=" & intUserKey & "&hash=" & strHash, "AES_KEY_PLACEHOLDER")

            'url
            strAuthUrl = "https://auth.example/auth/?q=" & strAuthKey

            'PJ_RenriLia CS_USER_NAMEAUTH_SELECT
            Dim frmNameAuthWaiting As New RiverControl.frmNameAuthWaiting(My.Resources.vitamin_icon, DBCONN.ConnectionStringMain, "PJ_RenriLia", "CS_USER_NAMEAUTH_SELECT", intUserKey, strAuthUrl)
            ' ShowDialog blocks until the waiting form closes. The form is given the main
            ' connection string, a database name and the procedure that is run again below.
            frmNameAuthWaiting.ShowDialog()

            'PJ_RenriLia CS_USER_NAMEAUTH_SELECT
            Try
                ' The flag is read again after the dialog. True sets the global auth flag and the
                ' result, while False leaves any earlier global True in place.
                Dim dtbSource As DataTable = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_NAMEAUTH_SELECT", New SqlClient.SqlParameter("@UserKey", intUserKey))
                If dtbSource.Rows.Count > 0 Then
                    For Each dtrSource As DataRow In dtbSource.Rows
                        If dtrSource("NameAuthTF") Then
                            VARS_LOGIN_NAME_AUTH_TF = True
                            blnAuth = True
                        End If
                    Next
                End If
            Catch ex As Exception
                fnErrorReport("FUNC_SMS:fnAuthRealName", ex)
            End Try

        Catch ex As Exception
            ' The outer catch covers the hash, encryption and dialog steps; the inner one covers
            ' only the flag query, so a query error still returns False.
            fnErrorReport("FUNC_SMS:sbAuthRealName", ex)
        End Try

        Return blnAuth
    End Function

    ''' <summary>
    ''' Only the head account may remove the authentication, and removal uses the head user key.
    ''' </summary>
    Public Function fnAuthRealNameRemove() As Boolean
        Dim blnRes As Boolean = False

        If VARS_LOGIN_LOGINUSER_KEY <> 0 Then
            ShowMsg("관리자로 로그인 후 본인 인증을 삭제할 수 있습니다.", MsgBoxStyle.Exclamation)
            Return False
        End If

        Try
            Dim intExecScalar As Integer = DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_NAMEAUTH_DELETE", New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_HEADUSER_KEY))
            ' Success only when the procedure returns exactly 1; any other count or an error
            ' returns False.
            If intExecScalar = 1 Then
                blnRes = True
            End If
        Catch ex As Exception
            fnErrorReport("FUNC_SMS:fnAuthRealNameRemove", ex)
        End Try

        Return blnRes
    End Function
#End Region
End Module
