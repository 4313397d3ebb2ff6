Imports System.Data.SqlClient

Module VARS_FTP
    ' WebFtp에 접속하기 위한 Ftp 정보를 외부 DB에서 취득한다.
    Public FtpHostname As String = ""
    Public FtpUsername As String = ""
    Public FtpPassword As String = ""
    Public FtpPort As Integer = 0
    Public FtpWorkDir As String = ""
    Public FtpHostnameFax As String = ""
    Public FtpUsernameFax As String = ""
    Public FtpPasswordFax As String = ""
    Public FtpPortFax As Integer = 0
    Public FtpWorkDirFax As String = ""

    ''' <summary>
    ''' The web address under which the file web server serves what was uploaded by FTP: strUrl
    ''' (the address the program names, up to where the FTP folder's paths begin), or the one the
    ''' setting RENRILIA_FILES_URL gives.
    ''' </summary>
    Public Function fnFilesUrl(strUrl As String) As String
        Return If(Environment.GetEnvironmentVariable("RENRILIA_FILES_URL"), strUrl)
    End Function

    ''' <summary>
    ''' The query runs only while FtpHostname is empty, so if only a fax row comes back, every call
    ''' queries again.
    ''' </summary>
    Public Sub initFtpInfo()
        Try
            If FtpHostname.Length = 0 Then
                Dim dt As DataTable = DBREQ.fnGetServerReqSelect("CO_CALROFEN..CS_DEF_FTP_SELECT", New SqlParameter("@ProjectKey", VARS_PROJECT_KEY))

                If dt.Rows.Count > 0 Then
                    For Each dr As DataRow In dt.Rows
                        ' An empty or "default" FtpDiv, in any case, fills the main set and "fax"
                        ' fills the fax set; other values are ignored, and later rows of a kind
                        ' overwrite earlier ones.
                        If dr("FtpDiv").ToString.Length = 0 Or dr("FtpDiv").ToString.ToLower.Equals("default") Then
                            FtpHostname = dr("FtpHost")
                            FtpUsername = dr("FtpId")
                            FtpPassword = dr("FtpPwd")
                            ' A DBNull here cannot convert; the exception is traced and every
                            ' setting is cleared, so the next call loads again.
                            FtpPort = dr("FtpPort")
                            FtpWorkDir = dr("FtpDirBase")
                        ElseIf dr("FtpDiv").ToString.ToLower.Equals("fax") Then
                            FtpHostnameFax = dr("FtpHost")
                            FtpUsernameFax = dr("FtpId")
                            FtpPasswordFax = dr("FtpPwd")
                            FtpPortFax = dr("FtpPort")
                            FtpWorkDirFax = dr("FtpDirBase")
                        End If
                    Next
                End If
            End If
        Catch ex As Exception
            System.Diagnostics.Trace.WriteLine(ex.ToString())
            FtpHostname = ""
            FtpUsername = ""
            FtpPassword = ""
            FtpPort = 0
            FtpWorkDir = ""
            FtpHostnameFax = ""
            FtpUsernameFax = ""
            FtpPasswordFax = ""
            FtpPortFax = 0
            FtpWorkDirFax = ""

        End Try
    End Sub
End Module
