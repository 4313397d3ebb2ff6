' Holds the four database connection strings and runs stored procedures with them, either directly
' over SqlClient or through the HTTP path in DBREQ. initServerInfo fetches the server rows over
' HTTP and decrypts each row's login, password and address to build the strings. Both exec
' functions first check that all four strings are set. If any is empty, they load the strings and
' answer that one call over HTTP, so direct SQL starts on the next call. A login failure during a
' direct call triggers the same reload and HTTP fallback.
Imports System.Data.SqlClient

Module DBCONN

    Public Property ConnectionStringMain As String = ""

    Public Property ConnectionStringCsid As String = ""
    Public Property ConnectionStringMsg As String = ""
    Public Property ConnectionStringNotify As String = ""

    ''' <summary>
    ''' These values match the ServerKey column read in initServerInfo and the intServer argument of
    ''' the exec functions.
    ''' </summary>
    Public Const SV_MAIN As Integer = 0
    Public Const SV_CSID As Integer = 1
    Public Const SV_MSG As Integer = 2
    Public Const SV_NOTIFY As Integer = 3

    ''' <summary>
    ''' Rows whose ServerKey is outside 0 to 3 are ignored, and a repeated key keeps the last row.
    ''' Any exception is swallowed, so the strings keep their previous values, which are empty on
    ''' first use.
    ''' </summary>
    Public Sub initServerInfo()
        Try

            Dim dtReq As DataTable
            ' The server list has to come over HTTP because no direct connection string exists
            ' yet.
            dtReq = fnGetServerReqSelect("CS_DEF_SERVER_SELECT")
            Dim strEncryptKey As String = "CSID_DECRYPT_KEY_PLACEHOLDER"
            Dim strConnId As String = ""
            Dim strConnPwd As String = ""
            Dim strServerAddr As String = ""
            If dtReq.Rows.Count > 0 Then
                For Each dr As DataRow In dtReq.Rows
                    ' ConnDb is used as stored, while the login, password and address are
                    ' decrypted with the same key.
                    strConnId = RiverControl.RcUserLib.fnGetDecryptAES(dr("ConnId"), strEncryptKey)
                    strConnPwd = RiverControl.RcUserLib.fnGetDecryptAES(dr("ConnPwd"), strEncryptKey)
                    strServerAddr = RiverControl.RcUserLib.fnGetDecryptAES(dr("ServerAddr"), strEncryptKey)
                    Select Case CInt(dr("ServerKey"))
                        Case SV_MAIN
                            ConnectionStringMain = String.Format("User ID={0}; Password={1}; Initial Catalog={2}; Data Source={3}", strConnId, strConnPwd, dr("ConnDb"), strServerAddr)
                        Case SV_CSID
                            ConnectionStringCsid = String.Format("User ID={0}; Password={1}; Initial Catalog={2}; Data Source={3}", strConnId, strConnPwd, dr("ConnDb"), strServerAddr)
                        Case SV_MSG
                            ConnectionStringMsg = String.Format("User ID={0}; Password={1}; Initial Catalog={2}; Data Source={3}", strConnId, strConnPwd, dr("ConnDb"), strServerAddr)
                        Case SV_NOTIFY
                            ConnectionStringNotify = String.Format("User ID={0}; Password={1}; Initial Catalog={2}; Data Source={3}", strConnId, strConnPwd, dr("ConnDb"), strServerAddr)
                    End Select
                Next
            End If
        Catch ex As Exception
        End Try

    End Sub

    Public Function fnSetParam(strName As String, objValue As Object) As SqlParameter
        Return New SqlParameter(strName, objValue)
    End Function

    ''' <summary>
    ''' Any intServer other than 0, 1 or 2 falls to Case Else, so 7 uses the notify connection.
    ''' </summary>
    Public Function fnGetExecProcSelect(intServer As Integer, strProc As String, ParamArray pa() As SqlParameter) As DataTable
        ' All four strings must be set before any direct call, even though only one is used.
        If (ConnectionStringMain.Length = 0 Or
            ConnectionStringCsid.Length = 0 Or
            ConnectionStringMsg.Length = 0 Or
            ConnectionStringNotify.Length = 0) Then
            initServerInfo()
            Return fnGetServerReqSelect(strProc, pa)
        End If


        Dim cn As SqlConnection
        Select Case intServer
            Case SV_MAIN
                cn = New SqlConnection(ConnectionStringMain)
            Case SV_CSID
                cn = New SqlConnection(ConnectionStringCsid)
            Case SV_MSG
                cn = New SqlConnection(ConnectionStringMsg)
            Case Else
                cn = New SqlConnection(ConnectionStringNotify)
        End Select


        Dim dt As New DataTable
        Try
            cn.Open()

            ' This runs on the same open connection so that the session setting applies to the
            ' procedure that follows.
            Dim cmd As New SqlCommand("SET ARITHABORT ON", cn)
            cmd.ExecuteNonQuery()

            Dim da As New SqlDataAdapter(strProc, cn)
            da.SelectCommand.CommandTimeout = 300
            da.SelectCommand.CommandType = CommandType.StoredProcedure
            da.SelectCommand.Parameters.AddRange(pa)

            dt.Clear()
            da.Fill(dt)
        Catch ex As Exception
            ' This matches the localized SQL Server login-failure text. The credentials are
            ' reloaded and this call is answered over HTTP, and Finally still closes the
            ' connection.
            If ex.Message.Contains("로그인에서 요청한 데이터베이스") And ex.Message.Contains("로그인이 실패") Then
                initServerInfo()
                Return fnGetServerReqSelect(strProc, pa)
            End If

            ' Builds log text such as @UserKey='5', @Name=null, then trims off the trailing comma
            ' and space.
            Dim strParam As String = ""
            For Each p As SqlParameter In pa
                If p.Value IsNot Nothing Then
                    strParam += p.ParameterName.ToString() + "='" + p.Value.ToString() + "', "
                Else
                    strParam += p.ParameterName.ToString() + "=null, "
                End If
            Next
            strParam = strParam.Trim().TrimEnd(",")

            ' After reporting, the table is returned as it stands, which is empty if the failure
            ' came before Fill.
            fnErrorReport("DBCONN:fnGetExecProcSelect", ex, strProc & " " & strParam)
        Finally
            cn.Close()
        End Try

        Return dt
    End Function

    ''' <summary>
    ''' Uses the same server selection, fallback and error handling as fnGetExecProcSelect. It
    ''' returns the first cell of the result, or Nothing when no row comes back or the call fails.
    ''' </summary>
    Public Function fnGetExecProcScalar(intServer As Integer, strProc As String, ParamArray pa() As SqlParameter) As Object
        If (ConnectionStringMain.Length = 0 Or
            ConnectionStringCsid.Length = 0 Or
            ConnectionStringMsg.Length = 0 Or
            ConnectionStringNotify.Length = 0) Then
            initServerInfo()
            Return fnGetServerReqScalar(strProc, pa)
        End If

        Dim cn As SqlConnection
        Select Case intServer
            Case SV_MAIN
                cn = New SqlConnection(ConnectionStringMain)
            Case SV_CSID
                cn = New SqlConnection(ConnectionStringCsid)
            Case SV_MSG
                cn = New SqlConnection(ConnectionStringMsg)
            Case Else
                cn = New SqlConnection(ConnectionStringNotify)
        End Select

        Dim result As Object = Nothing
        Dim cmd As SqlClient.SqlCommand = cn.CreateCommand
        Try
            cmd.CommandType = CommandType.StoredProcedure
            cmd.CommandText = strProc
            cmd.Parameters.AddRange(pa)

            cn.Open()
            result = cmd.ExecuteScalar()
        Catch ex As Exception
            If ex.Message.Contains("로그인에서 요청한 데이터베이스") And ex.Message.Contains("로그인이 실패") Then
                initServerInfo()
                Return fnGetServerReqScalar(strProc, pa)
            End If

            Dim strParam As String = ""
            For Each p As SqlParameter In pa
                If p.Value IsNot Nothing Then
                    strParam += p.ParameterName.ToString() + "='" + p.Value.ToString() + "', "
                Else
                    strParam += p.ParameterName.ToString() + "=null, "
                End If
            Next
            strParam = strParam.Trim().TrimEnd(",")

            fnErrorReport("DBCONN:fnGetExecProcScalar", ex, strProc & " " & strParam)
        Finally
            cn.Close()
        End Try

        Return result
    End Function


End Module
