' Sends a stored procedure name and its parameters to a web service and reads the answer back as
' XML into a DataTable. The request text is built as a query string, AES-encrypted, URL-encoded
' and posted as the single form field p. URL_TYPE is shared by all calls and picks the primary or
' secondary address. It advances on failure, so a failing call retries itself recursively. The
' scalar helper reuses this select path and takes the first cell.
Imports System.Data.SqlClient
Imports System.IO
Imports System.Net
Imports System.Text

Module DBREQ

    Private PROJECT_NAME As String = "Vitamin"
    ''' <summary>
    ''' Both addresses read the same environment variable, so when it is set the primary and
    ''' secondary URLs are identical.
    ''' </summary>
    Private BASE_URL As String = If(Environment.GetEnvironmentVariable("RENRILIA_SERVER_URL"), "http://crm-service.example/Service/App/V3_SelectData.aspx")
    Private SUB_URL As String = If(Environment.GetEnvironmentVariable("RENRILIA_SERVER_URL"), "http://backup-service.example/Service/App/V3_SelectData.aspx")
    ''' <summary>
    ''' Values 0 and 2 use BASE_URL, and 1 uses SUB_URL. The value is never reset here, so a first
    ''' failure goes from 0 to 1 to 2, giving at most three attempts. After that, failures are
    ''' reported without retry.
    ''' </summary>
    Private URL_TYPE As Integer = 0
    Private AES_KEY As String = "AES_KEY_PLACEHOLDER"
    Private SHOW_MSG As Boolean = False
    Private TARGET_PROC As String = ""
    Public VARS_SERVER_AUTH_ID As String = ""
    ''' <summary>
    ''' Holds result_code from the last response that carried a result table.
    ''' </summary>
    Public VARS_DBREQ_ERROR_CODE As String = ""

    Public Function fnGetServerReqScalar(strProc As String, ParamArray pa() As SqlParameter) As Object
        Dim result As Object = Nothing

        Dim dt As DataTable = fnGetServerReqSelect(strProc, pa)
        ' An empty result gives Nothing rather than an error.
        If dt.Rows.Count > 0 Then
            result = dt.Rows(0).Item(0)
        End If

        Return result
    End Function

    Public Function fnGetServerReqSelect(strProc As String, ParamArray pa() As SqlParameter) As DataTable
        Dim dstResult As DataTable = New DataTable("item")

        Dim strBaseUrl As String = ""
        Dim strMsgBox As String = ""
        Dim strParam As String = ""
        Dim timeStr As String = Now.ToString("yyyyMMddHHmm")
        Try
            If URL_TYPE = 0 Or URL_TYPE = 2 Then
                strBaseUrl = BASE_URL
            Else
                strBaseUrl = SUB_URL
            End If

            ' A parameter is skipped if its name is empty after its leading @ is dropped, or if
            ' its value is Nothing or DBNull. Values are URL-encoded before the whole string is
            ' encrypted.
            strMsgBox = "qry=" & strProc & "&auth=" & VARS_SERVER_AUTH_ID & "&time=" & timeStr & "&p=" & PROJECT_NAME
            For Each p As SqlParameter In pa
                If p.ParameterName.TrimStart("@").Length > 0 Then
                    If p.Value IsNot Nothing AndAlso p.Value IsNot DBNull.Value Then
                        strMsgBox += "&" & p.ParameterName.TrimStart("@") & "=" & RiverControl.RcUserLib.fnGetUrlEncodeUtf8(p.Value.ToString())
                    End If
                End If
            Next
        Catch ex As Exception
            fnErrorReport("DBREQ:fnGetServerReqSelect - 1", ex, strMsgBox)
        End Try

        Try
            strParam = "p=" & RiverControl.RcUserLib.fnGetUrlEncodeUtf8(RiverControl.RcUserLib.fnGetEncryptAES(strMsgBox, AES_KEY))
            If (SHOW_MSG And (TARGET_PROC.Length = 0 Or TARGET_PROC.ToUpper().Equals(strProc.ToUpper()))) Then
                MsgBox("qryString: " & strMsgBox & vbCrLf & vbCrLf & "fullUrl: " & strBaseUrl & "?" & strParam)
            End If

            Dim dsResult As New DataSet
            Dim rq As HttpWebRequest = WebRequest.Create(strBaseUrl)
            rq.Credentials = CredentialCache.DefaultCredentials
            rq.Method = "POST"
            rq.KeepAlive = True
            rq.AllowAutoRedirect = True
            rq.Referer = strBaseUrl
            rq.ContentType = "application/x-www-form-urlencoded"

            Dim re As HttpWebResponse
            Dim sm As Stream
            Dim pstr As String = strParam

            Dim ascii As ASCIIEncoding = New ASCIIEncoding()
            Dim bytes As Byte() = ascii.GetBytes(pstr)
            ' ContentLength must equal the number of bytes written, so it is taken from the
            ' encoded array.
            rq.ContentLength = bytes.Length

            Dim rstr As Stream = rq.GetRequestStream()
            rstr.Write(bytes, 0, bytes.Length)
            rstr.Close()

            re = rq.GetResponse()
            Using re
            ' Error status codes usually make GetResponse raise a WebException, which lands in the
            ' outer Catch. This Else only sees other non-OK codes.
            If re.StatusCode = HttpStatusCode.OK Then
                sm = re.GetResponseStream
                dsResult.ReadXml(sm)

                ' A missing row or column here is ignored, so the item table is still returned.
                Try
                    If (dsResult.Tables.Contains("result")) Then
                        VARS_DBREQ_ERROR_CODE = dsResult.Tables("result").Rows(0).Item("result_code").ToString()
                    End If
                Catch ex As Exception

                End Try


                ' If the response has no item table, the caller gets the empty table created at
                ' the start.
                If dsResult.Tables.Contains("item") Then
                    dstResult = dsResult.Tables("item")
                End If
            Else
                If URL_TYPE < 2 Then
                    URL_TYPE += 1
                    Return fnGetServerReqSelect(strProc, pa)
                End If
            End If
            End Using
        Catch ex As Exception
            If URL_TYPE < 2 Then
                URL_TYPE += 1
                Return fnGetServerReqSelect(strProc, pa)
            End If

            fnErrorReport("DBREQ:fnGetServerReqSelect - 2", ex, strMsgBox)
        End Try

        Return dstResult
    End Function

End Module
