' Runs the server stand-in (stubs/CrmServer) on 127.0.0.1 for the tests, in a fresh data folder,
' and points the program's DBREQ at it, and its file addresses at the tests' FTP folder
' (OnlineCommunityTests.LocalFtp's), whose files it serves too. The account the tests sign in with
' is the tests' own data: its identity check is marked done and its usage period runs a month past
' today; its plan is the one the sign-up gives a new account (PriceKey 1 of the service's plans,
' data/VITAMIN_PRICETABLE).
Imports System.IO
Imports System.Net
Imports System.Net.Sockets

Public Class ServerFixture
    Implements IDisposable

    Public Const UserId As String = "owner@shop.test"
    Public Const UserPwd As String = "pw1234"
    Public Const UserKey As Integer = 7
    Public ReadOnly DataFolder As String = Path.Combine(Path.GetTempPath(), "renrilia-test-" & Guid.NewGuid().ToString("N"))
    Public Shared ReadOnly FtpRoot As String = Path.Combine(Path.GetTempPath(), "renrilia-ftp-" & Guid.NewGuid().ToString("N"))
    Private ReadOnly server As Process

    Public Sub New()
        Directory.CreateDirectory(DataFolder)
        Dim dtUser As New DataTable("USER")
        For Each strCol As String In {"_Time", "UserKey", "UserEmailId", "UserPwd", "UserName", "CompanyTitle", "UserMobile", "NameAuthTF", "LimitDate", "PriceKey"}
            dtUser.Columns.Add(strCol)
        Next
        dtUser.Rows.Add(Now.ToString("s"), UserKey, UserId, RiverControl.RcUserLib.fnGetMD5("ho" & UserPwd & "use"),
                        "김대표", "테스트 공방", "01012345678", "True", Now.AddMonths(1).ToString("s"), "1")
        dtUser.WriteXml(Path.Combine(DataFolder, "USER.xml"), XmlWriteMode.WriteSchema)

        Dim tcp As New TcpListener(IPAddress.Loopback, 0)
        tcp.Start()
        Dim intPort As Integer = CType(tcp.LocalEndpoint, IPEndPoint).Port
        tcp.Stop()
        Dim strExe As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "CrmServer.exe")
        server = Process.Start(New ProcessStartInfo("mono", $"""{strExe}"" {intPort} ""{DataFolder}"" ""{Path.Combine(FtpRoot, "ftp")}""") With {.UseShellExecute = False})
        For i As Integer = 1 To 100
            Try
                Using New TcpClient("127.0.0.1", intPort)
                End Using
                Exit For
            Catch ex As SocketException
                Threading.Thread.Sleep(100)
            End Try
        Next
        Environment.SetEnvironmentVariable("RENRILIA_SERVER_URL", $"http://127.0.0.1:{intPort}/Service/App/V3_SelectData.aspx")
        Environment.SetEnvironmentVariable("RENRILIA_FILES_URL", $"http://127.0.0.1:{intPort}/")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If Not server.HasExited Then server.Kill()
        Directory.Delete(DataFolder, True)
    End Sub
End Class

<CollectionDefinition("Program")>
Public Class ProgramCollection
    Implements ICollectionFixture(Of ServerFixture)
End Class
