' Stand-in for the maker's data service (V3_SelectData.aspx), which can't be had here: a console
' program that answers DBREQ's requests on 127.0.0.1 from a plain data folder, as schema.txt says.
' Given an FTP folder, it also stands in for the maker's file web server: a GET answers the file of
' that folder at the request's path (what the program uploaded by FTP and reads back by HTTP).
' Usage: CrmServer.exe <port> <data folder> [<FTP folder>]   (schema.txt and CrmServer.conf beside the exe)
Imports System.IO
Imports System.Net
Imports System.Text

Module Program

    Public Config As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
    ' The file web server's address of the FTP paths the program builds (FtpDirBase and on), where
    ' the stand-in serves an FTP folder.
    Public FilesUrl As String = ""

    Function Main(args As String()) As Integer
        If args.Length < 2 Then
            Console.Error.WriteLine("usage: CrmServer.exe <port> <data folder> [<FTP folder>]")
            Return 2
        End If
        Dim strBase As String = AppDomain.CurrentDomain.BaseDirectory
        For Each strLine As String In File.ReadAllLines(Path.Combine(strBase, "CrmServer.conf"))
            Dim intEq As Integer = strLine.IndexOf("="c)
            If strLine.TrimStart().StartsWith("#") OrElse intEq < 0 Then Continue For
            Config(strLine.Substring(0, intEq).Trim()) = strLine.Substring(intEq + 1).Trim()
        Next
        Schema.Load(Path.Combine(strBase, "schema.txt"))
        Store.Folder = args(1)
        Directory.CreateDirectory(Store.Folder)

        Dim listener As New HttpListener()
        listener.Prefixes.Add("http://127.0.0.1:" & args(0) & "/")
        listener.Start()
        If args.Length > 2 Then FilesUrl = "http://127.0.0.1:" & args(0) & "/" & If(Config.ContainsKey("FtpDirBase"), Config("FtpDirBase").TrimStart("/"c), "")
        Console.WriteLine("CrmServer: listening on http://127.0.0.1:{0}/, {1} procedures, data in {2}", args(0), Schema.Procs.Count, Store.Folder)

        ' One request at a time: the data files are never written by two requests at once.
        Do
            Dim ctx As HttpListenerContext = listener.GetContext()
            If ctx.Request.HttpMethod = "GET" AndAlso args.Length > 2 Then
                SendFile(ctx, args(2))
                Continue Do
            End If
            Dim strXml As String
            Try
                strXml = Answer(ctx.Request)
            Catch ex As Exception
                Console.WriteLine("ERROR: " & ex.ToString())
                strXml = Verbs.ToXml(New DataTable("item"))
            End Try
            Dim bytes As Byte() = Encoding.UTF8.GetBytes(strXml)
            ' DBREQ never closes its responses. Under Mono the client frees its connection (two per
            ' host) only once it has read the answer's end, which a chunked answer on a closed
            ' connection gives it.
            ctx.Response.KeepAlive = False
            ctx.Response.ContentType = "text/xml; charset=utf-8"
            ctx.Response.SendChunked = True
            ctx.Response.OutputStream.Write(bytes, 0, bytes.Length)
            ctx.Response.Close()
        Loop
    End Function

    ' The file of the FTP folder at the request's path (slashes that meet taken as one), or 404.
    Private Sub SendFile(ctx As HttpListenerContext, strFolder As String)
        Dim strRoot As String = Path.GetFullPath(strFolder).TrimEnd("/"c) & "/"
        Dim strFile As String = Path.GetFullPath(Path.Combine(strRoot, Uri.UnescapeDataString(ctx.Request.Url.AbsolutePath).TrimStart("/"c)))
        ctx.Response.KeepAlive = False
        If strFile.StartsWith(strRoot) AndAlso File.Exists(strFile) Then
            Dim bytes As Byte() = File.ReadAllBytes(strFile)
            ctx.Response.ContentLength64 = bytes.Length
            ctx.Response.OutputStream.Write(bytes, 0, bytes.Length)
        Else
            ctx.Response.StatusCode = 404
        End If
        ctx.Response.Close()
    End Sub

    ' Body: p=URL-encoded AES(qry=PROC&auth=..&time=..&p=..&Name=value...), each value URL-encoded.
    Private Function Answer(rq As HttpListenerRequest) As String
        Dim strBody As String
        Using sr As New StreamReader(rq.InputStream, Encoding.ASCII)
            strBody = sr.ReadToEnd()
        End Using
        Dim strCipher As String = ""
        For Each strField As String In strBody.Split("&"c)
            If strField.StartsWith("p=") Then strCipher = Uri.UnescapeDataString(strField.Substring(2))
        Next
        Dim strQuery As String = RiverControl.RcUserLib.fnGetDecryptAES(strCipher, Config("AesKey"))

        Dim strProc As String = ""
        Dim params As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
        Dim fields As String() = strQuery.Split("&"c)
        For i As Integer = 0 To fields.Length - 1
            Dim intEq As Integer = fields(i).IndexOf("="c)
            If intEq < 0 Then Continue For
            ' A name is taken without the spaces around it, as a database takes "@PaymentKey ".
            Dim strName As String = fields(i).Substring(0, intEq).Trim()
            Dim strValue As String = Uri.UnescapeDataString(fields(i).Substring(intEq + 1))
            If i = 0 Then
                strProc = strValue
            ElseIf i > 3 Then
                params(strName) = strValue
            End If
        Next
        Return Verbs.ToXml(Verbs.Run(strProc, params))
    End Function

End Module
