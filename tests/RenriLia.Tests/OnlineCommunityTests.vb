' Issue 20 (online members, member app, community and boards): board articles (one with an
' attachment over FTP, uploaded and downloaded again), a comment, a private memo in a group and an
' online notice, through the program's own windows against the server stand-in and a local FTP
' server (Debian's vsftpd, run here on a free port of 127.0.0.1 in a temp folder).
Imports System.IO
Imports System.Net
Imports System.Net.Sockets

<Collection("Program")>
Public Class OnlineCommunityTests
    Private ReadOnly fixture As ServerFixture

    Public Sub New(fixture As ServerFixture)
        Me.fixture = fixture
    End Sub

    ' A host window for a list control, as the main window shows it.
    Private Shared Function fnHost(uc As Control) As Form
        Dim host As New Form With {.Width = 1300, .Height = 800}
        uc.Dock = DockStyle.Fill
        host.Controls.Add(uc)
        host.Show()
        Return host
    End Function

    Private Shared Sub WaitWorker(worker As ComponentModel.BackgroundWorker)
        Dim sw As Stopwatch = Stopwatch.StartNew()
        Do
            Dialogs.Pump(200)
        Loop While worker.IsBusy AndAlso sw.ElapsedMilliseconds < 10000
        Dialogs.Pump(300)
    End Sub

    ' Runs vsftpd on a free port with anonymous uploads into a temp folder, as start.sh does, and
    ' points the program's FTP settings at it (the stand-in hands out start.sh's port).
    Private Class LocalFtp
        Implements IDisposable
        Public ReadOnly Root As String = Path.Combine(Path.GetTempPath(), "renrilia-ftp-" & Guid.NewGuid().ToString("N"))
        Private ReadOnly ftpd As Process
        Private ReadOnly strOld() As String

        Public Sub New()
            Directory.CreateDirectory(Path.Combine(Root, "ftp"))
            Directory.CreateDirectory(Path.Combine(Root, "empty"))
            Dim tcp As New TcpListener(IPAddress.Loopback, 0)
            tcp.Start()
            Dim intPort As Integer = CType(tcp.LocalEndpoint, IPEndPoint).Port
            tcp.Stop()
            Dim strConf As String = Path.Combine(Root, "vsftpd.conf")
            File.WriteAllText(strConf, String.Join(vbLf, {
                "listen=YES", "listen_ipv6=NO", "listen_address=127.0.0.1", "listen_port=" & intPort, "background=NO",
                "run_as_launching_user=YES", "anonymous_enable=YES", "local_enable=NO", "no_anon_password=YES",
                "anon_root=" & Path.Combine(Root, "ftp"), "write_enable=YES", "anon_upload_enable=YES",
                "anon_mkdir_write_enable=YES", "anon_other_write_enable=YES", "anon_world_readable_only=NO",
                "anon_umask=022", "pasv_enable=YES", "pasv_address=127.0.0.1",
                "secure_chroot_dir=" & Path.Combine(Root, "empty"), "seccomp_sandbox=NO", "xferlog_enable=NO"}) & vbLf)
            ftpd = Process.Start(New ProcessStartInfo("/usr/sbin/vsftpd", strConf) With {.UseShellExecute = False})
            For i As Integer = 1 To 50
                Try
                    Using New TcpClient("127.0.0.1", intPort)
                    End Using
                    Exit For
                Catch ex As SocketException
                    Threading.Thread.Sleep(100)
                End Try
            Next
            VARS_FTP.initFtpInfo()
            strOld = {VARS_FTP.FtpHostname, CStr(VARS_FTP.FtpPort)}
            VARS_FTP.FtpHostname = "127.0.0.1"
            VARS_FTP.FtpPort = intPort
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            VARS_FTP.FtpHostname = strOld(0)
            VARS_FTP.FtpPort = CInt(strOld(1))
            If Not ftpd.HasExited Then ftpd.Kill()
            Try
                Directory.Delete(Root, True)
            Catch ex As IOException
            End Try
        End Sub
    End Class

    ' The window of Mono's file dialogs.
    Private Shared ReadOnly fileDialogForm As Type = GetType(CommonDialog).Assembly.GetTypes().First(Function(t) t.Name = "DialogForm")

    ' Types the path into the file dialog's "File name" box and clicks its Open/Save button, as a
    ' user picking a file does.
    Private Shared Sub sbPickFile(f As Form, strPath As String)
        Dim all As New List(Of Control)
        Dim walk As Action(Of Control) = Sub(c)
                                             all.Add(c)
                                             For Each k As Control In c.Controls
                                                 walk(k)
                                             Next
                                         End Sub
        walk(f)
        Dim lbl As Control = all.First(Function(c) TypeOf c Is Label AndAlso c.Text.StartsWith("File name"))
        Dim box As Control = all.Where(Function(c) TypeOf c Is ComboBox).OrderBy(Function(c) Math.Abs(c.Top - lbl.Top)).First()
        box.Text = strPath
        CType(all.First(Function(c) TypeOf c Is Button AndAlso (c.Text.Contains("Open") OrElse c.Text.Contains("Save"))), Button).PerformClick()
    End Sub

    <Fact>
    Public Sub BoardArticlesCommentAndGroupMemoShowInTheirLists()
        Session.SignIn()
        Dim strTag As String = "OC" & Guid.NewGuid().ToString("N").Substring(0, 6)
        Dim strFile As String = Path.Combine(Path.GetTempPath(), strTag & "-견적서.txt")
        Dim strPick As String = strFile
        Using ftp As New LocalFtp(), ans As New ReserveTests.Answers()
            ans.Fill(fileDialogForm) = Sub(f)
                                           ' Mono's dialog lists its folder on a thread of its own first.
                                           Dim wait As New Timer With {.Interval = 1500}
                                           AddHandler wait.Tick, Sub()
                                                                     wait.Dispose()
                                                                     sbPickFile(f, strPick)
                                                                 End Sub
                                           wait.Start()
                                       End Sub
            ' A board, through the board list's own Add dialog.
            Dim cat As New frmBoardCategoryAdd()
            cat.Show()
            Dialogs.Pump(200)
            cat.txtCategoryName.Text = strTag & " 자유게시판"
            Dialogs.Click(cat.btnOk)
            Dialogs.Pump(200)
            Assert.Equal(DialogResult.OK, cat.DialogResult)
            cat.Dispose()

            File.WriteAllText(strFile, "견적 " & strTag)

            ' Two articles: the second with an attachment.
            For i As Integer = 1 To 2
                Dim add As New frmBoardArticleAdd(0, Nothing)
                add.Show()
                Dialogs.Pump(300)
                ReserveTests.SelectText(add.cboBoardCategory, strTag & " 자유게시판")
                add.txtBoardTitle.Text = strTag & " 글" & i
                add.txtBoardContents.Text = "내용 " & i
                If i = 2 Then
                    Dialogs.Click(add.btnFileOpen)
                    Dialogs.Pump(300)
                    Assert.Equal(Path.GetFileName(strFile), add.txtBoardImageFile.Text)
                End If
                Dialogs.Click(add.btnOk)
                Dialogs.Pump(500)
                Assert.Equal(DialogResult.OK, add.DialogResult)
                add.Dispose()
            Next

            Dim list As New ucCommunityList("tabBoard")
            Dim host As Form = fnHost(list)
            WaitWorker(list.BackgroundWorker1)
            Dim titles As List(Of String) = list.lvBoard.Items.Cast(Of ListViewItem)().Select(Function(it) it.SubItems(1).Text).ToList()
            Assert.Contains(strTag & " 글1", titles)
            Assert.Contains(strTag & " 글2", titles)
            Dim item As ListViewItem = list.lvBoard.Items.Cast(Of ListViewItem)().First(Function(it) it.SubItems(1).Text = strTag & " 글2")
            Assert.Equal("@", item.SubItems(2).Text)
            item.Selected = True
            Dialogs.Pump(200)

            ' The article's detail: comment on it, and download its attachment.
            ' Its detail, as the list opens it: comment on it, and download its attachment.
            Dim strSaved As String = Path.Combine(ftp.Root, "받은 " & Path.GetFileName(strFile))
            Dim comments As New List(Of String)
            ans.Fill(GetType(frmBoardArticleDetail)) = Sub(f)
                                                           Dim detail As frmBoardArticleDetail = CType(f, frmBoardArticleDetail)
                                                           detail.txtCommentText.Text = strTag & " 댓글"
                                                           Dialogs.Click(detail.btnCommentAdd)
                                                           Dialogs.Pump(300)
                                                           comments.AddRange(detail.pnlCommentList.Controls.OfType(Of ucComment)().Select(Function(c) c.txtCommentContents.Text))
                                                           strPick = strSaved
                                                           Dialogs.Click(detail.txtDocFileName)
                                                           Dialogs.Pump(2500)
                                                           detail.DialogResult = DialogResult.OK
                                                       End Sub
            Dialogs.Click(list.btnBoardDetail)
            Dialogs.Pump(500)
            host.Dispose()
            Assert.Equal({strTag & " 댓글"}, comments)
            Assert.Equal(File.ReadAllText(strFile), File.ReadAllText(strSaved))

            ' A private memo in a group of its own, through the memo tab's group list and Add.
            ans.Fill(GetType(frmPrivateMemoGroupAdd)) = Sub(f)
                                                            CType(f, frmPrivateMemoGroupAdd).txtMemoGroupName.Text = strTag & " 거래처"
                                                            Dialogs.Click(CType(f, frmPrivateMemoGroupAdd).btnOk)
                                                        End Sub
            ans.Fill(GetType(frmPrivateMemoGroupList)) = Sub(f)
                                                             Dialogs.Click(CType(f, frmPrivateMemoGroupList).btnMemoGroupAdd)
                                                             Dialogs.Pump(500)
                                                             f.DialogResult = DialogResult.OK
                                                         End Sub
            ans.Fill(GetType(frmPrivateMemoAdd)) = Sub(f)
                                                       Dim memo As frmPrivateMemoAdd = CType(f, frmPrivateMemoAdd)
                                                       ReserveTests.SelectText(memo.cboMemoGroup, strTag & " 거래처")
                                                       memo.txtMemoContents.Text = strTag & " 납품일 확인"
                                                       Dialogs.Click(memo.btnOk)
                                                   End Sub
            list = New ucCommunityList("tabMemo")
            host = fnHost(list)
            WaitWorker(list.BackgroundWorker1)
            Dialogs.Click(list.btnMemoGroup)
            Dialogs.Pump(500)
            Dialogs.Click(list.btnMemoAdd)
            WaitWorker(list.BackgroundWorker1)
            Dim memoRow As ListViewItem = list.lvMemo.Items.Cast(Of ListViewItem)().Single(Function(it) it.SubItems(2).Text = strTag & " 납품일 확인")
            Assert.Equal(strTag & " 거래처", memoRow.SubItems(1).Text)
            host.Dispose()
            Assert.Contains(ans.Seen, Function(s) s.Contains("메모 등록이 완료되었습니다"))
        End Using
    End Sub
    <Fact>
    Public Sub OnlineNoticeShowsInNoticeList()
        Session.SignIn()
        Dim strTitle As String = "OC" & Guid.NewGuid().ToString("N").Substring(0, 6) & " 휴무 안내"
        Using ans As New ReserveTests.Answers()
            ans.Fill(GetType(frmOnlineNoticeAdd)) = Sub(f)
                                                        Dim add As frmOnlineNoticeAdd = CType(f, frmOnlineNoticeAdd)
                                                        add.txtNoticeTitle.Text = strTitle
                                                        add.txtNoticeContents.Text = "이번 주 일요일은 쉽니다."
                                                        Dialogs.Click(add.btnOk)
                                                    End Sub
            ' A new shop has no member-app setting: the screen says so and opens the setting (left
            ' as it is here), then its notice tab takes a new notice.
            Dim list As New ucOnlineList()
            Dim host As Form = fnHost(list)
            WaitWorker(list.BackgroundWorker1)
            Assert.Contains(ans.Seen, Function(s) s.Contains("설정을 완료하여 주세요"))
            list.TabControl1.SelectedTab = list.tabNotice
            WaitWorker(list.BackgroundWorker1)
            Dialogs.Click(list.btnNoticeAdd)
            WaitWorker(list.BackgroundWorker1)
            Assert.Contains(list.lvNotice.Items.Cast(Of ListViewItem)(), Function(it) it.SubItems(1).Text = strTitle)
            Assert.Contains(ans.Seen, Function(s) s.Contains("공지사항 작성이 완료되었습니다"))
            host.Dispose()
        End Using
    End Sub
End Class
