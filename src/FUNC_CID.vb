' Records caller-ID activity: the user's caller-ID login and logout, and the life cycle of each
' phone call in the database. A call runs through fnPhoneInsert, optionally fnPhoneStart, then
' fnPhoneUpdate, which files the call as timed if fnPhoneStart ran and as missed if not. These
' share state through the VAR_CID_* variables, chiefly VAR_CID_CALL_KEY and VAR_CID_START_CALL_TF.
' fnPhoneUpdate clears that state, so each new call must begin with fnPhoneInsert.
' fnPhoneInsertSms logs a text message through the same insert procedure without touching the
' shared state.
Imports System.Data.SqlClient

Module FUNC_CID

    Public Sub fnCidLogin(strCidUserDiv As String, strCidUserId As String, strCidLoginResult As String)
        Dim intResult As Integer
        Try
            intResult = CInt(fnGetExecProcScalar(SV_MAIN, "CS_USER_CID_UPDATE_LOGIN",
                                            New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                            New SqlParameter("@CidDiv", strCidUserDiv),
                                            New SqlParameter("@CidId", strCidUserId),
                                            New SqlParameter("@CidLoginDate", strCidLoginResult),
                                            New SqlParameter("@MultiCidOnTF", VAR_CID_MULTI_ON_TF),
                                            New SqlParameter("@MultiCidServerIp", VAR_CID_MULTI_SERVER_IP)))
        Catch ex As Exception
            fnErrorReport("FUNC_CID:fnCidLogin", ex)
        End Try
    End Sub

    Public Sub fnCidLogout()
        Dim intResult As Integer
        Try
            intResult = CInt(fnGetExecProcScalar(SV_MAIN, "CS_USER_CID_UPDATE_LOGOUT",
                                            New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY)))
        Catch ex As Exception
            fnErrorReport("FUNC_CID:fnCidLogout", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Logs a call flagged by ReceiveTF and returns the member key answered in the last row, or 0
    ''' with no row or on error. Hyphens are stripped from both numbers before sending, but
    ''' VAR_CID_NUMBER keeps the number as given.
    ''' </summary>
    Public Function fnPhoneInsert(strPhoneNumber As String, strRcvTelNumber As String, ReceiveTF As Boolean, Optional intMemberKey As Integer = 0) As Integer
        fnPhoneInsert = 0

        Dim dt As New DataTable
        Try
            dt = fnGetExecProcSelect(SV_MAIN, "CS_MEMBER_CALL_INSERT",
                                     New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                     New SqlParameter("@MemberKey", intMemberKey),
                                     New SqlParameter("@ReceiveTF", ReceiveTF),
                                     New SqlParameter("@PhoneNumber", strPhoneNumber.Replace("-", "")),
                                     New SqlParameter("@RcvTelNumber", strRcvTelNumber.Replace("-", "")),
                                     New SqlParameter("@RcvUserName", ""))

            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    VAR_CID_NUMBER = strPhoneNumber
                    VAR_CID_RECEIVE_TF = ReceiveTF
                    VAR_CID_CALL_KEY = CInt(dr.Item("CallKey"))
                    VAR_CID_MEMBER_KEY = CInt(dr.Item("MemberKey"))
                    ' Resets the started flag, so the new call counts as not started until
                    ' fnPhoneStart runs.
                    VAR_CID_START_CALL_TF = False
                    fnPhoneInsert = CInt(dr.Item("MemberKey"))

                    '-- 첫 수신인 경우 문자 발송
                    If CInt(dr.Item("FirstCall")) = 1 And VAR_CID_UNREG_SMS_SEND_TF = True Then
                        ' The length check keeps Substring(0, 3) in range. For example, "0701234"
                        ' has 7 characters and prefix "070", so it qualifies, while a 6-character
                        ' number never does. The prefix is read from the number before hyphens are
                        ' removed.
                        If strPhoneNumber.Length > 6 Then
                            Select Case strPhoneNumber.Substring(0, 3)
                                Case "010", "011", "016", "017", "018", "019", "070"
                                    ' Sends from VAR_CID_UNREG_SMS_NUMBER with the configured
                                    ' message, passing a time ten minutes ahead of now.
                                    fnSmsSend(strPhoneNumber, VAR_CID_UNREG_SMS_NUMBER, VAR_CID_UNREG_SMS_MESSAGE, 0, "", Now.AddMinutes(10), "", True)
                            End Select
                        End If
                    End If
                Next
            End If
        Catch ex As Exception
            fnErrorReport("FUNC_CID:fnPhoneInsert", ex)
        End Try
    End Function

    Public Function fnPhoneInsertSms(strPhoneNumber As String, strRcvTelNumber As String, strMsg As String) As Integer
        fnPhoneInsertSms = 0

        Dim dt As New DataTable
        Try
            dt = fnGetExecProcSelect(SV_MAIN, "CS_MEMBER_CALL_INSERT",
                                     New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                     New SqlParameter("@SmsTF", True),
                                     New SqlParameter("@PhoneNumber", strPhoneNumber.Replace("-", "")),
                                     New SqlParameter("@RcvTelNumber", strRcvTelNumber.Replace("-", "")),
                                     New SqlParameter("@CallEtcMemo", strMsg))

            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    fnPhoneInsertSms = CInt(dr.Item("CallKey"))
                Next
            End If
        Catch ex As Exception
            fnErrorReport("FUNC_CID:fnPhoneInsertSms", ex)
        End Try
    End Function

    ''' <summary>
    ''' The body runs only once per call, because the flag blocks repeats until fnPhoneInsert or
    ''' fnPhoneUpdate clears it. The start time set here feeds the duration in fnPhoneUpdate. There
    ''' is no error handler, so a failing procedure call reaches the caller after the flag is
    ''' already set.
    ''' </summary>
    Public Sub fnPhoneStart()
        If VAR_CID_START_CALL_TF = False Then
            VAR_CID_START_CALL_TF = True
            VAR_CID_START_TIME = Now
            fnGetExecProcScalar(SV_MAIN, "CS_MEMBER_CALL_UPDATE_USER",
                               New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                               New SqlParameter("@CallKey", VAR_CID_CALL_KEY),
                               New SqlParameter("@RcvUserName", VARS_LOGIN_USER_NAME))
        End If
    End Sub

    Public Function fnPhoneUpdate(strPhoneNumber As String) As Integer
        fnPhoneUpdate = 0

        Dim dt As New DataTable

        Try
            If VAR_CID_START_CALL_TF = True Then
                ' DateInterval.Second makes this a count of seconds: a start at 10:00:00 and an
                ' end at 10:02:30 send 150.
                Dim intCallTimeMinute As Integer = CInt(DateDiff(DateInterval.Second, VAR_CID_START_TIME, Now))

                dt = fnGetExecProcSelect(SV_MAIN, "CS_MEMBER_CALL_UPDATE_TIME",
                                     New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                     New SqlParameter("@CallKey", VAR_CID_CALL_KEY),
                                     New SqlParameter("@CallTimeMinute", intCallTimeMinute))
            Else
                ' Without fnPhoneStart, the call is filed through the missed-call procedure.
                dt = fnGetExecProcSelect(SV_MAIN, "CS_MEMBER_CALL_UPDATE_MISS",
                                     New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                     New SqlParameter("@CallKey", VAR_CID_CALL_KEY))
            End If
        Catch ex As Exception
            fnErrorReport("FUNC_CID:fnPhoneUpdate", ex)
        Finally
            ' Runs on success and failure alike, so the next call starts from a cleared key,
            ' number and flags. The function itself always returns 0.
            VAR_CID_CALL_KEY = 0
            VAR_CID_NUMBER = ""
            VAR_CID_RECEIVE_TF = False
            VAR_CID_START_CALL_TF = False
        End Try
    End Function

End Module
